''' <summary>
''' Reflects a controller's status words onto a hardware-status form: each Display_ helper tests one
''' bit of a Hardware_Status word, paints the indicator red when it is set or WhiteSmoke when it is
''' clear, and writes "[On] " or "[Off]". Refresh_Page_Hardware is the single entry point that
''' copies scalar readings into text boxes, maps fixed bits to fixed controls and then refreshes the
''' signal grid. The two grids are filled once with fixed row counts (64 errors, 25 signals), and
''' the refresh routines change only visibility or values, guarded by those row counts. So each
''' Fill_ routine must run before its Refresh_ counterpart has any effect.
''' </summary>
Module Module_Status
    Public Sub Display_Main_Control_Status2(ByRef Indicator_Number As Object, ByRef Label_name As Object, ByRef Label_Status As Object, ByVal Bit_Number As Integer)

        If (Hardware_Status(0) And (2 ^ Bit_Number)) = 0 Then
            Indicator_Number.BackColor = Color.WhiteSmoke
            Label_Status.Text = "[Off]"
        Else
            Indicator_Number.BackColor = Color.Red
            Label_Status.Text = "[On] "
        End If

        ' Bit_Number indexes Main_Control_Function_Text directly. The caller uses bits 0 to 4 of
        ' Hardware_Status(0).
        Label_name.Text = Main_Control_Function_Text(Bit_Number)

    End Sub
    Public Sub Display_PI_Port_Status(ByRef Indicator_Number As Object, ByRef Label_name As Object, ByRef Label_Status As Object, ByVal Port_Number As Integer, ByVal Map_Setting As Integer)

        ' PI ports 0 to 5 occupy bits 6 to 11 of Hardware_Status(0). Port 2, for example, tests
        ' bit 8.
        Dim Bit_Number As Integer
        Bit_Number = Port_Number + 6
        ' Any out-of-range port or map setting leaves all three controls unchanged.
        If Map_Setting < 4 And Port_Number < 6 Then
            If (Hardware_Status(0) And (2 ^ Bit_Number)) = 0 Then
                Indicator_Number.BackColor = Color.WhiteSmoke
                Label_Status.Text = "[Off]"
            Else
                Indicator_Number.BackColor = Color.Red
                Label_name.Text = Main_Control_Function_Text(Bit_Number)
                Label_Status.Text = "[On] "
            End If
            ' Each port has four name entries, one per map setting. Port 2 with setting 3 reads
            ' PI_Function_Text(11).
            Label_name.Text = PI_Function_Text(Port_Number * 4 + Map_Setting)
        End If

    End Sub
    Public Sub Display_Valve_Status(ByRef Indicator_Number As Object, ByRef Label_Status As Object, ByVal Bit_Number As Integer)

        ' Valves use the low bits of Hardware_Status(2). The caller passes bits 0 to 2.
        If (Hardware_Status(2) And (2 ^ Bit_Number)) = 0 Then
            Indicator_Number.BackColor = Color.WhiteSmoke
            Label_Status.Text = "[Off]"
        Else
            Indicator_Number.BackColor = Color.Red
            Label_Status.Text = "[On] "
        End If

    End Sub
    Public Sub Display_PO_Port_Status(ByRef Indicator_Number As Object, ByRef Label_name As Object, ByRef Label_Status As Object, ByVal Port_Number As Integer, ByVal Map_Setting As Integer)

        Dim Bit_Number As Integer

        ' PO ports 0 to 3 occupy bits 4 to 7 of Hardware_Status(2), above the valve bits.
        Bit_Number = Port_Number + 4
        If Map_Setting < 5 And Port_Number < 4 Then
            If (Hardware_Status(2) And (2 ^ Bit_Number)) = 0 Then
                Indicator_Number.BackColor = Color.WhiteSmoke
                Label_Status.Text = "[Off]"
            Else
                Indicator_Number.BackColor = Color.Red
                Label_name.Text = Main_Control_Function_Text(Bit_Number)
                Label_Status.Text = "[On] "
            End If
            ' Each port has five entries. Port 3 with setting 4 reads PO_Function_Text(19).
            Label_name.Text = PO_Function_Text(Port_Number * 5 + Map_Setting)
        End If

    End Sub
    Private Sub Display_AC_Voltage(ByRef ProgressBar_Number As Object, ByRef Label_name As Object, ByVal V_Value As Integer, ByVal F_Value As Integer)
        ProgressBar_Number.Maximum = 850
        ProgressBar_Number.Minimum = 0
        ' Only the upper bound is clamped, so the bar stops at 850 while the label still shows the
        ' full reading.
        If V_Value > 850 Then
            ProgressBar_Number.Value = 850
        Else
            ProgressBar_Number.Value = V_Value
        End If

        ' Adding 5 before integer division rounds to the nearest whole. An F_Value of 498 gives
        ' 503 \ 10 = 50.
        Label_name.Text = V_Value.ToString + " V" + "      " + ((F_Value + 5) \ 10).ToString + " Hz"
    End Sub
    Public Sub Fill_Datagridview_Error_Status(ByRef MF As EN6001)
        Dim I_Count As Integer
        I_Count = 0
        ' Each call appends 64 rows numbered 1 to 64 without clearing existing rows.
        Do
            MF.DataGridView_Error_Status.Rows.Add((I_Count + 1).ToString, Error_Code_Description(I_Count))

            I_Count = I_Count + 1
        Loop Until (I_Count >= 64)
    End Sub
    Public Sub Refresh_error_Status(ByRef MF As EN6001)
        Dim I_Count As Integer
        Dim J_Count As Integer

        ' The grid must already hold the 64 rows added by Fill_Datagridview_Error_Status.
        ' Otherwise nothing is changed.
        If MF.DataGridView_Error_Status.Rows.Count > 63 Then
            I_Count = 0
            Do
                J_Count = 0
                Do
                    If (Error_Flag(I_Count) And (2 ^ J_Count)) = 0 Then
                        MF.DataGridView_Error_Status.Rows(I_Count * 16 + J_Count).Visible = False
                    Else
                        MF.DataGridView_Error_Status.Rows(I_Count * 16 + J_Count).Visible = True
                    End If
                    J_Count = J_Count + 1
                Loop Until (J_Count >= 16)
                I_Count = I_Count + 1
            Loop Until (I_Count >= 4)
        End If

    End Sub

    Public Sub Fill_Datagridview_Control_Signal_Status(ByRef MF As EN6001)

        Dim I_Count As Integer
        I_Count = 0
        ' Each call appends 25 rows, all starting as "Off".
        Do
            MF.DataGridView_Signal_Status.Rows.Add(Control_Signal_Text(I_Count), "Off")
            I_Count = I_Count + 1
        Loop Until (I_Count >= 25)

    End Sub
    Public Sub Refresh_Control_Signal_Status(ByRef MF As EN6001)
        Dim I_Count As Integer
        ' Row count must cover all 25 signals, or the grid is left untouched.
        If MF.DataGridView_Signal_Status.Rows.Count > 24 Then
            I_Count = 0
            Do
                ' Bits 0 to 15 of Control_Signal_Status(0) map to rows 0 to 15.
                If (Control_Signal_Status(0) And (2 ^ I_Count)) = 0 Then
                    MF.DataGridView_Signal_Status(1, I_Count).Value = "Off"
                Else
                    MF.DataGridView_Signal_Status(1, I_Count).Value = "On"
                End If
                I_Count = I_Count + 1
            Loop Until (I_Count >= 16)

            I_Count = 0
            Do
                ' Only bits 0 to 8 of the second word are used. They map to rows 16 to 24.
                If (Control_Signal_Status(1) And (2 ^ I_Count)) = 0 Then
                    MF.DataGridView_Signal_Status(1, 16 + I_Count).Value = "Off"
                Else
                    MF.DataGridView_Signal_Status(1, 16 + I_Count).Value = "On"
                End If
                I_Count = I_Count + 1
            Loop Until (I_Count >= 9)
        End If

    End Sub
    Public Sub Refresh_Page_Hardware(ByRef MF As EN6001)
        MF.TextBox_Selected_Schedule.Text = Real_Schedule_Selected_Number.ToString
        MF.TextBox_Power_Factor_Delay.Text = Power_Factor_Delay.ToString
        ' Both current readings are divided by 100 for display, so 1234 shows as 12.34.
        MF.TextBox_Averaging_Current1.Text = ((Real_Average_Current1 / 100)).ToString
        MF.TextBox_Averaging_PW1.Text = Real_Average_PW1.ToString
        MF.TextBox_Conduction_Angle1.Text = Conduction_Angle1.ToString
        MF.TextBox_Averaging_Current2.Text = ((Real_Average_Current2 / 100)).ToString
        MF.TextBox_Averaging_PW2.Text = Real_Average_PW2.ToString
        MF.TextBox_Conduction_Angle2.Text = Conduction_Angle2.ToString

        Display_Main_Control_Status2(MF.Button_HW_FS1, MF.Label_HW_FS1, MF.Label_HW_Status_FS1, 0)
        Display_Main_Control_Status2(MF.Button_HW_FS2, MF.Label_HW_FS2, MF.Label_HW_Status_FS2, 1)
        Display_Main_Control_Status2(MF.Button_HW_TC1, MF.Label_HW_TC1, MF.Label_HW_STATUS_TC1, 2)
        Display_Main_Control_Status2(MF.Button_HW_ES1, MF.Label_HW_ES1, MF.Label_HW_Status_ES1, 3)
        Display_Main_Control_Status2(MF.Button_HW_NW1, MF.Label_HW_NW1, MF.Label_HW_Status_NW1, 4)

        ' IOMap_Data(0) to IOMap_Data(5) select the name table entry for PI ports 0 to 5.
        Display_PI_Port_Status(MF.Button_HW_PI1, MF.Label_HW_PI1, MF.Label_HW_STATUS_PI1, 0, IOMap_Data(0))
        Display_PI_Port_Status(MF.Button_HW_PI2, MF.Label_HW_PI2, MF.Label_HW_STATUS_PI2, 1, IOMap_Data(1))
        Display_PI_Port_Status(MF.Button_HW_PI3, MF.Label_HW_PI3, MF.Label_HW_STATUS_PI3, 2, IOMap_Data(2))
        Display_PI_Port_Status(MF.Button_HW_PI4, MF.Label_HW_PI4, MF.Label_HW_STATUS_PI4, 3, IOMap_Data(3))
        Display_PI_Port_Status(MF.Button_HW_PI5, MF.Label_HW_PI5, MF.Label_HW_STATUS_PI5, 4, IOMap_Data(4))
        Display_PI_Port_Status(MF.Button_HW_PI6, MF.Label_HW_PI6, MF.Label_HW_STATUS_PI6, 5, IOMap_Data(5))

        Display_Valve_Status(MF.Button_HW_Valve1, MF.Label_HW_Status_Valve1, 0)
        Display_Valve_Status(MF.Button_HW_Valve2, MF.Label_HW_Status_Valve2, 1)
        Display_Valve_Status(MF.Button_HW_Valve3, MF.Label_HW_Status_Valve3, 2)

        ' IOMap_Data(6) to IOMap_Data(9) hold the map settings for PO ports 0 to 3.
        Display_PO_Port_Status(MF.Button_HW_PO1, MF.Label_HW_PO1, MF.Label_HW_Status_PO1, 0, IOMap_Data(6))
        Display_PO_Port_Status(MF.Button_HW_PO2, MF.Label_HW_PO2, MF.Label_HW_Status_PO2, 1, IOMap_Data(7))
        Display_PO_Port_Status(MF.Button_HW_PO3, MF.Label_HW_PO3, MF.Label_HW_Status_PO3, 2, IOMap_Data(8))
        Display_PO_Port_Status(MF.Button_HW_PO4, MF.Label_HW_PO4, MF.Label_HW_Status_PO4, 3, IOMap_Data(9))

        ' Hardware_Status(4) carries the voltage and Hardware_Status(5) the value the label rounds
        ' to whole hertz.
        Display_AC_Voltage(MF.ProgressBar_AC_Voltage, MF.Label_AC_Voltage, Hardware_Status(4), Hardware_Status(5))

        Refresh_Control_Signal_Status(MF)

    End Sub
End Module
