' Shows the IO map page. Ten combo boxes take their selection directly from IOMap_Data entries 0
' to 9, and entries 10 to 12 are bit fields spread over on/off combo boxes. Out-of-range entries
' are shown in red, based on the limits in Check_IOMap_Invalid. The load and save helpers take
' each control as Object, so their property accesses resolve by late binding at run time.
Option Explicit On
Module Module_IOMap
    ''' <summary>
    ''' A valid value becomes the selection, shown in black. An invalid one shows the range minimum,
    ''' IOMap_Max_Min at Data_Position*2+1, in red, and the stored value stays as it was.
    ''' </summary>
    Public Sub Load_IOMap_ComboBox(ByRef Interface_Object As Object, ByVal Input_Data As Integer, ByVal Data_Position As Integer)
        If Check_IOMap_Invalid(Input_Data, Data_Position) = False Then
            Interface_Object.SelectedIndex = Input_Data
            Interface_Object.ForeColor = Color.Black
        Else
            Interface_Object.SelectedIndex = IOMap_Max_Min(Data_Position * 2 + 1)
            Interface_Object.ForeColor = Color.Red
        End If
    End Sub
    ''' <summary>
    ''' Writes the selection back only when it passes the range check. Otherwise Input_Data keeps
    ''' its old value and the box turns red, so this routine stores only in-range indexes.
    ''' </summary>
    Public Sub Save_IOMap_ComboBox(ByRef Interface_Object As Object, ByRef Input_Data As Integer, ByVal Data_Position As Integer)
        If Check_IOMap_Invalid(Interface_Object.SelectedIndex, Data_Position) = False Then
            Input_Data = Interface_Object.SelectedIndex
            Interface_Object.ForeColor = Color.Black
        Else
            Interface_Object.ForeColor = Color.Red
        End If
    End Sub
    Public Sub Load_IOMap_Page(ByRef MF As EN6001)
        ' Page_Loading stays True through every control change below and is cleared only at the
        ' end.
        Page_Loading = True
        With MF
            ' Inputs 1 to 6 are checked against limit pair 0, and outputs 1 to 4 against limit
            ' pair 1.
            Load_IOMap_ComboBox(.ComboBox_Input_01, IOMap_Data(0), 0)
            Load_IOMap_ComboBox(.ComboBox_Input_02, IOMap_Data(1), 0)
            Load_IOMap_ComboBox(.ComboBox_Input_03, IOMap_Data(2), 0)
            Load_IOMap_ComboBox(.ComboBox_Input_04, IOMap_Data(3), 0)
            Load_IOMap_ComboBox(.ComboBox_Input_05, IOMap_Data(4), 0)
            Load_IOMap_ComboBox(.ComboBox_Input_06, IOMap_Data(5), 0)
            Load_IOMap_ComboBox(.ComboBox_Output_01, IOMap_Data(6), 1)
            Load_IOMap_ComboBox(.ComboBox_Output_02, IOMap_Data(7), 1)
            Load_IOMap_ComboBox(.ComboBox_Output_03, IOMap_Data(8), 1)
            Load_IOMap_ComboBox(.ComboBox_Output_04, IOMap_Data(9), 1)
        End With
        ' Bits 0 to 5 of entry 10 set the six resource boxes. Dividing by 2^k and masking with 1
        ' reads bit k, so each box needs items at index 0 and 1.
        MF.ComboBox_Resource01.SelectedIndex = (IOMap_Data(10) \ 1) And 1
        MF.ComboBox_Resource02.SelectedIndex = (IOMap_Data(10) \ 2) And 1
        MF.ComboBox_Resource03.SelectedIndex = (IOMap_Data(10) \ 4) And 1
        MF.ComboBox_Resource04.SelectedIndex = (IOMap_Data(10) \ 8) And 1
        MF.ComboBox_Resource05.SelectedIndex = (IOMap_Data(10) \ 16) And 1
        MF.ComboBox_Resource06.SelectedIndex = (IOMap_Data(10) \ 32) And 1
        ' Entry 11 packs 14 flags into bits 0 to 13. For example, 37 (binary 100101) sets FS1, PS1
        ' and Error_RST to 1 and FS2, Retraction and PCTR_RST to 0.
        MF.ComboBox_Signal_Source_FS1.SelectedIndex = (IOMap_Data(11) \ 1) And 1
        MF.ComboBox_Signal_Source_FS2.SelectedIndex = (IOMap_Data(11) \ 2) And 1
        MF.ComboBox_Signal_Source_PS1.SelectedIndex = (IOMap_Data(11) \ 4) And 1
        MF.ComboBox_Signal_Source_Retraction.SelectedIndex = (IOMap_Data(11) \ 8) And 1
        MF.ComboBox_Signal_Source_PCTR_RST.SelectedIndex = (IOMap_Data(11) \ 16) And 1
        MF.ComboBox_Signal_Source_Error_RST.SelectedIndex = (IOMap_Data(11) \ 32) And 1
        MF.ComboBox_Signal_Source_TT1.SelectedIndex = (IOMap_Data(11) \ 64) And 1
        MF.ComboBox_Signal_Source_Interlock.SelectedIndex = (IOMap_Data(11) \ 128) And 1
        MF.ComboBox_Signal_Source_Edit_Lock.SelectedIndex = (IOMap_Data(11) \ 256) And 1
        MF.ComboBox_Signal_Source_Escape.SelectedIndex = (IOMap_Data(11) \ 512) And 1
        MF.ComboBox_Signal_Source_Back_Step.SelectedIndex = (IOMap_Data(11) \ 1024) And 1
        MF.ComboBox_Signal_Source_2nd_Stage.SelectedIndex = (IOMap_Data(11) \ 2048) And 1
        MF.ComboBox_Signal_Source_WCTR_RST.SelectedIndex = (IOMap_Data(11) \ 4096) And 1
        MF.ComboBox_Signal_Source_Stepper_RST.SelectedIndex = (IOMap_Data(11) \ 8192) And 1
        ' For bits 0 to 5 of entry 12, each divisor equals the number in its box's name.
        MF.ComboBox_Signal_Source_Sch_Select1.SelectedIndex = (IOMap_Data(12) \ 1) And 1
        MF.ComboBox_Signal_Source_Sch_Select2.SelectedIndex = (IOMap_Data(12) \ 2) And 1
        MF.ComboBox_Signal_Source_Sch_Select4.SelectedIndex = (IOMap_Data(12) \ 4) And 1
        MF.ComboBox_Signal_Source_Sch_Select8.SelectedIndex = (IOMap_Data(12) \ 8) And 1
        MF.ComboBox_Signal_Source_Sch_Select16.SelectedIndex = (IOMap_Data(12) \ 16) And 1
        MF.ComboBox_Signal_Source_Sch_Select32.SelectedIndex = (IOMap_Data(12) \ 32) And 1
        Page_Loading = False
    End Sub


End Module
