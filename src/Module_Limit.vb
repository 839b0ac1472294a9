' Range checks for each group of settings, each returning True when a value is invalid. Each limit
' table stores pairs, with the maximum at Parameter_Position*2 and the minimum at
' Parameter_Position*2+1, both inclusive. Schedule parameter 28, the error-map entries and
' calibration entry 0 use rules computed here, in addition to or instead of the tables.
Option Explicit On
Public Module Module_Limit
    Public Function Check_Schedule_Invalid(ByVal Value As Integer, ByVal Parameter_Position As Integer) As Boolean
        'this function is modified because the reset of layline limit.

        Select Case Parameter_Position
            ' With Config_Data(11) = 10, a value must lie between 40 and 60 and also inside the
            ' Sch_Max_Min pair, so the tighter bound wins on each side.
            Case 28
                'This a special check for the Laser-Control schedule ( layline openning )
                If (Sch_Max_Min(Parameter_Position * 2) >= Value) And (Config_Data(11) + 50 >= Value) And (Sch_Max_Min(Parameter_Position * 2 + 1) <= Value) And (50 - Config_Data(11) <= Value) Then
                    Return False
                End If
            Case Else
                If (Sch_Max_Min(Parameter_Position * 2) >= Value) And (Sch_Max_Min(Parameter_Position * 2 + 1) <= Value) Then
                    Return False
                End If
        End Select
        Return True
    End Function
    Public Function Check_Counter_Invalid(ByVal Value As Integer, ByVal Parameter_Position As Integer) As Boolean
        ' All range checks here use And rather than AndAlso, so both table reads always happen.
        ' Parameter_Position*2+1 must stay inside the table, or the array read throws.
        If (Cun_Max_Min(Parameter_Position * 2) >= Value) And (Cun_Max_Min(Parameter_Position * 2 + 1) <= Value) Then
            Return False
        End If
        Return True
    End Function
    Public Function Check_Stepper_Invalid(ByVal Value As Integer, ByVal Parameter_Position As Integer) As Boolean
        If (Stp_Max_Min(Parameter_Position * 2) >= Value) And (Stp_Max_Min(Parameter_Position * 2 + 1) <= Value) Then
            Return False
        End If
        Return True
    End Function
    Public Function Check_Config_Invalid(ByVal Value As Integer, ByVal Parameter_Position As Integer) As Boolean
        If (Cfg_Max_Min(Parameter_Position * 2) >= Value) And (Cfg_Max_Min(Parameter_Position * 2 + 1) <= Value) Then
            Return False
        End If
        Return True
    End Function
    Public Function Check_IOMap_Invalid(ByVal Value As Integer, ByVal Parameter_Position As Integer) As Boolean
        If (IOMap_Max_Min(Parameter_Position * 2) >= Value) And (IOMap_Max_Min(Parameter_Position * 2 + 1) <= Value) Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Positions 48 and above pass without any check. Below that, only 0, 1 and 2 are valid,
    ''' matching the indexes the error-map grid uses into Error_Type_List; the error-map routines
    ''' pass position 0.
    ''' </summary>
    Public Function Check_ErrorMap_Invalid(ByVal Value As Integer, ByVal Parameter_Position As Integer) As Boolean
        If Parameter_Position > 48 - 1 Then
            Return False
        End If
        If (3 - 1 >= Value) And (0 <= Value) Then
            Return False
        End If
        Return True
    End Function
    Public Function Check_Calibration_Invalid(ByVal Value As Integer, ByVal Parameter_Position As Integer) As Boolean
        Dim Max_Cal As Integer
        Dim Min_Cal As Integer
        Select Case Parameter_Position
            ' Calibration entry 0 ignores Cal_Max_Min. Its range is 126 to 154 when Config_Data(6)
            ' is 0, and 135 to 165 for any other value.
            Case 0
                If Config_Data(6) = 0 Then
                    Max_Cal = 154
                    Min_Cal = 126
                Else
                    Max_Cal = 154 + 11
                    Min_Cal = 126 + 9
                End If
                If Max_Cal >= Value And Min_Cal <= Value Then
                    Return False
                Else
                    Return True
                End If
            Case Else
                If Cal_Max_Min(Parameter_Position * 2) >= Value And Cal_Max_Min(Parameter_Position * 2 + 1) <= Value Then
                    Return False
                Else
                    Return True
                End If
        End Select

        Return True
    End Function
End Module
