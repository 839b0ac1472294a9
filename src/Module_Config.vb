' Moves configuration and calibration values between the shared Config_Data and Calibration_Data
' arrays and the controls on an EN6001 form, checking each value with a validity test and painting
' rejected values red. Load routines fill controls from the arrays, and Save routines copy a
' control's value back only when it passes the check. The two page loaders set Page_Loading True
' while they fill controls and False once they finish. Config_Data(15) packs several settings into
' bit fields, which are unpacked both in Load_Config_Page and in Enable_Config_Fields.
Imports System.IO.Ports

Module Module_Config
    ''' <summary>
    ''' A value that fails Check_Config_Invalid is not shown; the control instead gets the odd
    ''' element of that position's pair in Cfg_Max_Min, index Data_Position*2+1, so position 9 reads
    ''' element 19. Config_Data itself is not changed here.
    ''' </summary>
    Public Sub Load_Config_NumericUpDown(ByRef Interface_Object As Object, ByVal Input_Data As Integer, ByVal Data_Position As Integer)
        If Check_Config_Invalid(Input_Data, Data_Position) = False Then
            Interface_Object.Value = Input_Data
            Interface_Object.ForeColor = Color.Black
        Else
            Interface_Object.Value = Cfg_Max_Min((Data_Position * 2) + 1)
            Interface_Object.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Input_Data is ByRef, so a passing value is written straight into the caller's array slot,
    ''' while a failing one leaves the slot at its previous value and only turns the control red.
    ''' </summary>
    Public Sub Save_Config_NumericUpDown(ByRef Interface_Object As Object, ByRef Input_Data As Integer, ByVal Data_Position As Integer)
        If Check_Config_Invalid(Interface_Object.Value, Data_Position) = False Then
            Input_Data = Interface_Object.Value
            Interface_Object.ForeColor = Color.Black
        Else
            Interface_Object.ForeColor = Color.Red
        End If
    End Sub
    ''' <summary>
    ''' Same rule as the numeric loader, but the value and the fallback are used as a list index, so
    ''' they must lie inside the ComboBox's item range.
    ''' </summary>
    Public Sub Load_Config_ComboBox(ByRef Interface_Object As Object, ByVal Input_Data As Integer, ByVal Data_Position As Integer)
        If Check_Config_Invalid(Input_Data, Data_Position) = False Then
            Interface_Object.SelectedIndex = Input_Data
            Interface_Object.ForeColor = Color.Black
        Else
            Interface_Object.SelectedIndex = Cfg_Max_Min((Data_Position * 2) + 1)
            Interface_Object.ForeColor = Color.Red
        End If
    End Sub
    Public Sub Save_Config_ComboBox(ByRef Interface_Object As Object, ByRef Input_Data As Integer, ByVal Data_Position As Integer)
        If Check_Config_Invalid(Interface_Object.SelectedIndex, Data_Position) = False Then
            Input_Data = Interface_Object.SelectedIndex
            Interface_Object.ForeColor = Color.Black
        Else
            Interface_Object.ForeColor = Color.Red
        End If
    End Sub
    Public Sub Load_Config_Page(ByRef MF As EN6001)
        Dim Temp As Integer
        Page_Loading = True

        ' The position argument always equals the array index, so each value is checked against
        ' its own slot's limits; positions 4, 5, 14 and 15 are not loaded through these helpers.
        Call Load_Config_ComboBox(MF.ComboBox_Weld_Mode, Config_Data(0), 0)
        Call Load_Config_ComboBox(MF.ComboBox_Retract_Mode, Config_Data(1), 1)
        Call Load_Config_ComboBox(MF.ComboBox_Schedule_Select, Config_Data(2), 2)
        Call Load_Config_ComboBox(MF.ComboBox_Second_Stage, Config_Data(3), 3)
        Call Load_Config_ComboBox(MF.ComboBox_Current_Feedback, Config_Data(6), 6)
        Call Load_Config_ComboBox(MF.ComboBox_Beat_Mode, Config_Data(7), 7)
        Call Load_Config_ComboBox(MF.ComboBox_AVC_Mode, Config_Data(8), 8)
        Call Load_Config_NumericUpDown(MF.NumericUpDown_Voltage_High, Config_Data(9), 9)
        Call Load_Config_NumericUpDown(MF.NumericUpDown_Voltage_Low, Config_Data(10), 10)
        Call Load_Config_NumericUpDown(MF.NumericUpDown_Heat_Offset_Limit, Config_Data(11), 11)
        Call Load_Config_NumericUpDown(MF.NumericUpDown_Contactor_Off_Delay, Config_Data(12), 12)
        Call Load_Config_ComboBox(MF.ComboBox_Half_Cycle, Config_Data(13), 13)

        ' Bits 0-1 give the fault action, bits 3-4 the air-over-oil mode, bit 5 the line voltage
        ' monitor and bit 7 the 87 delay; for example 41 gives fault 1, mode 1 (41\8=5, And 3),
        ' monitor on (41\32=1) and delay 0. This word is not range-checked.
        Temp = Config_Data(15)
        MF.ComboBox_On_Fault.SelectedIndex = Temp And &H3
        MF.ComboBox_87_Delay.SelectedIndex = ((Temp \ 128) And &H1)
        MF.ComboBox_Air_Over_Oil_Mode.SelectedIndex = (Temp \ 8) And &H3

        If ((Temp \ 32) And &H1) = 0 Then
            MF.CheckBox_Line_Voltage_Monitor.Checked = False
        Else
            MF.CheckBox_Line_Voltage_Monitor.Checked = True
        End If

        Call Load_Config_ComboBox(MF.ComboBox_EOS_Mode, Config_Data(16), 16)

        Call Load_Config_NumericUpDown(MF.NumericUpDown_Blanking, Config_Data(17), 17)

        Call Load_Config_NumericUpDown(MF.NumericUpDown_AVC_Nominal_Voltage, Config_Data(18), 18)

        ' Enable_Config_Fields reads the line voltage checkbox and the heat offset limit control,
        ' so it must run after those have been filled above.
        Enable_Config_Fields(MF)

        Call Load_Config_NumericUpDown(MF.NumericUpDown_Air_Oil_Retract_Open_Time, Config_Data(19), 19)

        Call Load_Config_NumericUpDown(MF.NumericUpDown_Air_Oil_Retract_Close_Time, Config_Data(20), 20)

        Call Load_Config_NumericUpDown(MF.NumericUpDown_Display_Return, Config_Data(21), 21)

        Call Load_Config_ComboBox(MF.ComboBox_Easy_Screen_Mode, Config_Data(22), 22)

        Call Load_Config_NumericUpDown(MF.NumericUpDown_Power_Factor, Config_Data(23), 23)
        Page_Loading = False

    End Sub

    ''' <summary>
    ''' Enables the fields that depend on other config values and sets the schedule page's labels
    ''' for the valve setup, both on load and after each edit.
    ''' </summary>
    Public Sub Enable_Config_Fields(ByRef MF As EN6001)
        Dim Air_Over_Oil_Mode As Integer

        ' An AVC mode of 0 disables the nominal voltage entry; any other value enables it.
        If Config_Data(8) = 0 Then
            MF.NumericUpDown_AVC_Nominal_Voltage.Enabled = False
        Else
            MF.NumericUpDown_AVC_Nominal_Voltage.Enabled = True
        End If

        If MF.CheckBox_Line_Voltage_Monitor.Checked = True Then
            MF.NumericUpDown_Voltage_High.Enabled = True
            MF.NumericUpDown_Voltage_Low.Enabled = True
        Else
            MF.NumericUpDown_Voltage_High.Enabled = False
            MF.NumericUpDown_Voltage_Low.Enabled = False

        End If

        ' A heat offset limit of zero disables both current offset controls.
        If MF.NumericUpDown_Heat_Offset_Limit.Value = 0 Then
            MF.NumericUpDown_Current_Offset.Enabled = False
            MF.CheckBox_Current_Offset_All.Enabled = False
        Else
            MF.NumericUpDown_Current_Offset.Enabled = True
            MF.CheckBox_Current_Offset_All.Enabled = True
        End If

        ' Modes 0 and 1 disable the retract times and block delay, and differ only in the labels;
        ' modes 2 and 3 enable all three, so Config_Data(15)=16 gives 16\8=2 and enables them.
        Air_Over_Oil_Mode = ((Config_Data(15) \ 8) And &H3)
        If Air_Over_Oil_Mode = 0 Then
            MF.NumericUpDown_Air_Oil_Retract_Open_Time.Enabled = False
            MF.NumericUpDown_Air_Oil_Retract_Close_Time.Enabled = False
            MF.Label_Squeeze_Delay.Text = "Squeeze delay"
            MF.Label_Squeeze.Text = "Squeeze"
            MF.NumericUpDown_Block_Delay_Time.Enabled = False
        ElseIf Air_Over_Oil_Mode = 1 Then
            MF.NumericUpDown_Air_Oil_Retract_Open_Time.Enabled = False
            MF.NumericUpDown_Air_Oil_Retract_Close_Time.Enabled = False
            MF.Label_Squeeze_Delay.Text = "Advance"
            MF.Label_Squeeze.Text = "Intensify"
            MF.NumericUpDown_Block_Delay_Time.Enabled = False
        Else
            MF.NumericUpDown_Air_Oil_Retract_Open_Time.Enabled = True
            MF.NumericUpDown_Air_Oil_Retract_Close_Time.Enabled = True
            MF.Label_Squeeze_Delay.Text = "Advance"
            MF.Label_Squeeze.Text = "Intensify"
            MF.NumericUpDown_Block_Delay_Time.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Calibration fields are stored times their scale, so the AC line scale 1.05 is stored as 105.
    ''' </summary>
    Public Sub Load_Calibration_Page(ByRef MF As EN6001)
        Page_Loading = True
        ' Every call shares Check_Calibration_Invalid and Cal_Max_Min, so only the position and
        ' the last argument differ between them, and only the AC line scale passes 100 rather than
        ' 1.
        MF.Load_Field(MF.NumericUpDown_Coil_Sensitivity, Calibration_Data(0), AddressOf Check_Calibration_Invalid, Cal_Max_Min, 0, 1)
        MF.Load_Field(MF.NumericUpDown_Max_Current, Calibration_Data(1), AddressOf Check_Calibration_Invalid, Cal_Max_Min, 1, 1)
        MF.Load_Field(MF.NumericUpDown_AC_Line_Scale, Calibration_Data(2), AddressOf Check_Calibration_Invalid, Cal_Max_Min, 2, 100)
        MF.Load_Field(MF.NumericUpDown_Turns_Ratio, Calibration_Data(3), AddressOf Check_Calibration_Invalid, Cal_Max_Min, 3, 1)
        Page_Loading = False
    End Sub

End Module
