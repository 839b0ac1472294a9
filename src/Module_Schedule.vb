' Moves one weld schedule between the Schedule_data table and the controls of an EN6001 form. Each
' Load_ helper tests a stored value with Check_Schedule_Invalid, then either shows it in black or
' shows a fallback in red. Each matching Save_ helper writes the control's value back only when it
' passes the same test. Currents are stored in hundredths and the offset with a bias of 50, so
' each load and save pair applies opposite conversions. Load_Schedule_Page walks one schedule row,
' decodes the flag word in column 22 into control states, and relabels fields from a mode held in
' Config_Data(15).
Option Strict Off
Option Explicit On

Module Module_Schedule
	
	Public Sub Refresh_Page_Schedule(ByRef MF As EN6001)

	End Sub
	
	''' <summary>
	''' Schedule_Position is both the column of the value and the key for the validity test. An
	''' invalid value is replaced on screen by Sch_Max_Min(Schedule_Position * 2 + 1), the odd entry
	''' of that position's pair, and the control is coloured red.
	''' </summary>
	Public Sub Load_Schedule_NumericUpDown(ByRef Schedule_Object As Object, ByVal Input_Data As Integer, ByVal Schedule_Position As Integer)
		If Check_Schedule_Invalid(Input_Data, Schedule_Position) = False Then
			Schedule_Object.Value = Input_Data
			Schedule_Object.ForeColor = System.Drawing.Color.Black
		Else
			Schedule_Object.Value = Sch_Max_Min(Schedule_Position * 2 + 1)
			Schedule_Object.ForeColor = System.Drawing.Color.Red
		End If
		
	End Sub
	
	''' <summary>
	''' Input_Data is ByRef and is assigned only when the control's value is valid. On invalid input
	''' the stored value is left as it was, and only the red colour signals the rejection.
	''' </summary>
	Public Sub Save_Schedule_NumericUpDown(ByRef Schedule_Object As Object, ByRef Input_Data As Integer, ByVal Schedule_Position As Integer)
		If Check_Schedule_Invalid(Schedule_Object.Value, Schedule_Position) = False Then
			Input_Data = Schedule_Object.Value
			Schedule_Object.ForeColor = System.Drawing.Color.Black
		Else
			Schedule_Object.ForeColor = System.Drawing.Color.Red
		End If
	End Sub
	
	''' <summary>
	''' Stored currents are integers in hundredths, and "/" is floating division, so a stored 1250
	''' is shown as 12.5. The red fallback is scaled the same way.
	''' </summary>
	Public Sub Load_Schedule_Current(ByRef Schedule_Object As Object, ByVal Input_Data As Integer, ByVal Schedule_Position As Integer)
		If Check_Schedule_Invalid(Input_Data, Schedule_Position) = False Then
			Schedule_Object.Value = Input_Data / 100
			Schedule_Object.ForeColor = System.Drawing.Color.Black
		Else
			Schedule_Object.Value = Sch_Max_Min(Schedule_Position * 2 + 1) / 100
			Schedule_Object.ForeColor = System.Drawing.Color.Red
		End If
		
	End Sub
	
	Public Sub Save_Schedule_Current(ByRef Schedule_Object As Object, ByRef Input_Data As Integer, ByVal Schedule_Position As Integer)
		' The displayed value is scaled back to hundredths before the test, so the check sees the
		' same units that Load_Schedule_Current tested; 12.5 becomes 1250. With Option Strict Off,
		' the product is converted implicitly to Integer on assignment.
		If Check_Schedule_Invalid(Schedule_Object.Value * 100, Schedule_Position) = False Then
			Input_Data = Schedule_Object.Value * 100
			Schedule_Object.ForeColor = System.Drawing.Color.Black
		Else
			Schedule_Object.ForeColor = System.Drawing.Color.Red
		End If
	End Sub
	
	Public Sub Load_Schedule_Offset(ByRef Schedule_Object As Object, ByVal Input_Data As Integer, ByVal Schedule_Position As Integer)
		' The range is set to plus or minus Config_Data(11) before any Value is assigned, so the
		' value written below falls within the limits that apply at that moment.
		Schedule_Object.Maximum = Config_Data(11)
		Schedule_Object.Minimum = -Config_Data(11)
		Schedule_Object.Increment = 1
		Schedule_Object.decimalplaces = 0
		If Check_Schedule_Invalid(Input_Data, Schedule_Position) = False Then
			' The offset is stored with a bias of 50: a stored 47 is shown as -3, and a stored 50
			' is shown as 0. The invalid fallback of 0 is therefore the stored value 50.
			Schedule_Object.Value = Input_Data - 50
			Schedule_Object.ForeColor = System.Drawing.Color.Black
		Else
			Schedule_Object.Value = 0
			Schedule_Object.ForeColor = System.Drawing.Color.Red
		End If
		
	End Sub
	
	Public Sub Save_Schedule_Offset(ByRef Schedule_Object As Object, ByRef Input_Data As Integer, ByVal Schedule_Position As Integer)
		' The bias is added back before the test, so a displayed -3 is tested and saved as 47.
		If Check_Schedule_Invalid(Schedule_Object.Value + 50, Schedule_Position) = False Then
			Input_Data = Schedule_Object.Value + 50
			Schedule_Object.ForeColor = System.Drawing.Color.Black
		Else
			Schedule_Object.ForeColor = System.Drawing.Color.Red
		End If
	End Sub
	
	''' <summary>
	''' The stored value is used directly as the list position. The invalid fallback also comes from
	''' the Sch_Max_Min pair, as in the numeric case.
	''' </summary>
	Public Sub Load_Schedule_ComboBox(ByRef Schedule_Object As Object, ByVal Input_Data As Integer, ByVal Schedule_Position As Integer)
		If Check_Schedule_Invalid(Input_Data, Schedule_Position) = False Then
			Schedule_Object.SelectedIndex = Input_Data
			Schedule_Object.ForeColor = System.Drawing.Color.Black
		Else
			Schedule_Object.SelectedIndex = Sch_Max_Min(Schedule_Position * 2 + 1)
			Schedule_Object.ForeColor = System.Drawing.Color.Red
		End If
	End Sub
	
	Public Sub Save_Schedule_ComboBox(ByRef Schedule_Object As Object, ByRef Input_Data As Integer, ByVal Schedule_Position As Integer)
		If Check_Schedule_Invalid(Schedule_Object.SelectedIndex, Schedule_Position) = False Then
			Input_Data = Schedule_Object.SelectedIndex
			Schedule_Object.ForeColor = System.Drawing.Color.Black
		Else
			Schedule_Object.ForeColor = System.Drawing.Color.Red
		End If
	End Sub
	
	Public Sub Load_Schedule_Page(ByRef MF As EN6001, ByVal Schedule_Number As Short)
		Dim Air_Over_Oil_Mode As Integer
		' Page_Loading is a shared flag that stays True while the controls are filled and is set
		' back to False at the end of this method.
		Page_Loading = True
		
		' Each call passes the same number as both the column and the position, so every validity
		' test runs against its own column. Columns 2 to 5 and 31 are not loaded here.
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Squeeze_Time, Schedule_data(Schedule_Number, 0), 0)
		Load_Schedule_ComboBox(MF.ComboBox_Valve_Mode, Schedule_data(Schedule_Number, 1), 1)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Weld1_Time, Schedule_data(Schedule_Number, 6), 6)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Weld1_Heat, Schedule_data(Schedule_Number, 7), 7)
		Load_Schedule_Current(MF.NumericUpDown_Weld1_Current, Schedule_data(Schedule_Number, 8), 8)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Weld1_High, Schedule_data(Schedule_Number, 9), 9)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Weld1_Low, Schedule_data(Schedule_Number, 10), 10)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Cool1_Time, Schedule_data(Schedule_Number, 11), 11)
		
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Slope_Time, Schedule_data(Schedule_Number, 12), 12)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Weld2_time, Schedule_data(Schedule_Number, 13), 13)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Weld2_Heat, Schedule_data(Schedule_Number, 14), 14)
		Load_Schedule_Current(MF.NumericUpDown_Weld2_Current, Schedule_data(Schedule_Number, 15), 15)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Weld2_High, Schedule_data(Schedule_Number, 16), 16)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Weld2_Low, Schedule_data(Schedule_Number, 17), 17)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Cool2_Time, Schedule_data(Schedule_Number, 18), 18)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Hold_Time, Schedule_data(Schedule_Number, 19), 19)
		
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Off_Time, Schedule_data(Schedule_Number, 20), 20)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Impulse, Schedule_data(Schedule_Number, 21), 21)
		
		' Column 22 is a bit field. Bit &H1 selects weld 1 mode: when it is clear, PW is checked
		' and Heat is enabled; when it is set, CC is checked and Heat is disabled. Current stays
		' enabled either way.
		If (Schedule_data(Schedule_Number, 22) And &H1) = 0 Then
			MF.RadioButton_Weld1_PW.Checked = True : MF.RadioButton_Weld1_CC.Checked = False : MF.NumericUpDown_Weld1_Heat.Enabled = True : MF.NumericUpDown_Weld1_Current.Enabled = True
		Else
			MF.RadioButton_Weld1_PW.Checked = False : MF.RadioButton_Weld1_CC.Checked = True : MF.NumericUpDown_Weld1_Heat.Enabled = False : MF.NumericUpDown_Weld1_Current.Enabled = True
		End If
		
		' Bit &H2 turns on current monitoring for weld 1, which enables its high and low limits
		' and its pre-count and pre-limit fields together.
		If (Schedule_data(Schedule_Number, 22) And &H2) = 0 Then
			MF.CheckBox_Current1_Monitor.Checked = False : MF.NumericUpDown_Weld1_High.Enabled = False : MF.NumericUpDown_Weld1_Low.Enabled = False : MF.NumericUpDown_Current1_Pre_Count.Enabled = False : MF.NumericUpDown_Current1_Pre_Limit.Enabled = False
		Else
			MF.CheckBox_Current1_Monitor.Checked = True : MF.NumericUpDown_Weld1_High.Enabled = True : MF.NumericUpDown_Weld1_Low.Enabled = True : MF.NumericUpDown_Current1_Pre_Count.Enabled = True : MF.NumericUpDown_Current1_Pre_Limit.Enabled = True
		End If
		
		' Bits &H4 and &H8 repeat the mode and monitor logic for weld 2. For example, a flag word
		' of 133 (&H85) has bits &H1, &H4 and &H80 set, which gives CC on both welds, PW1
		' monitoring on, and both current monitors off.
		If (Schedule_data(Schedule_Number, 22) And &H4) = 0 Then
			MF.RadioButton_Weld2_PW.Checked = True : MF.RadioButton_Weld2_CC.Checked = False : MF.NumericUpDown_Weld2_Heat.Enabled = True : MF.NumericUpDown_Weld2_Current.Enabled = True
		Else
			MF.RadioButton_Weld2_PW.Checked = False : MF.RadioButton_Weld2_CC.Checked = True : MF.NumericUpDown_Weld2_Heat.Enabled = False : MF.NumericUpDown_Weld2_Current.Enabled = True
		End If
		If (Schedule_data(Schedule_Number, 22) And &H8) = 0 Then
			MF.CheckBox_Weld2_Monitor.Checked = False : MF.NumericUpDown_Weld2_High.Enabled = False : MF.NumericUpDown_Weld2_Low.Enabled = False : MF.NumericUpDown_Current2_Pre_Count.Enabled = False : MF.NumericUpDown_Current2_Pre_Limit.Enabled = False
		Else
			MF.CheckBox_Weld2_Monitor.Checked = True : MF.NumericUpDown_Weld2_High.Enabled = True : MF.NumericUpDown_Weld2_Low.Enabled = True : MF.NumericUpDown_Current2_Pre_Count.Enabled = True : MF.NumericUpDown_Current2_Pre_Limit.Enabled = True
		End If
		
		' Bits &H80 and &H100 enable the pulse-width limit fields for weld 1 and weld 2. These
		' checks only change Enabled, so the values loaded later are not affected.
		If (Schedule_data(Schedule_Number, 22) And &H80) = 0 Then
			MF.CheckBox_PW1_Monitor.Checked = False : MF.NumericUpDown_W1_PW_High.Enabled = False : MF.NumericUpDown_W1_PW_Low.Enabled = False
		Else
			MF.CheckBox_PW1_Monitor.Checked = True : MF.NumericUpDown_W1_PW_High.Enabled = True : MF.NumericUpDown_W1_PW_Low.Enabled = True
		End If
		If (Schedule_data(Schedule_Number, 22) And &H100) = 0 Then
			MF.CheckBox_PW2_Monitor.Checked = False : MF.NumericUpDown_W2_PW_High.Enabled = False : MF.NumericUpDown_W2_PW_Low.Enabled = False
		Else
			MF.CheckBox_PW2_Monitor.Checked = True : MF.NumericUpDown_W2_PW_High.Enabled = True : MF.NumericUpDown_W2_PW_Low.Enabled = True
		End If
		
		Load_Schedule_ComboBox(MF.ComboBox_Cycle_Mode, Schedule_data(Schedule_Number, 23), 23)
		
		Load_Schedule_NumericUpDown(MF.NumericUpDown_W1_PW_High, Schedule_data(Schedule_Number, 24), 24)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_W1_PW_Low, Schedule_data(Schedule_Number, 25), 25)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_W2_PW_High, Schedule_data(Schedule_Number, 26), 26)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_W2_PW_Low, Schedule_data(Schedule_Number, 27), 27)
		' Column 28 goes through the offset helper, which also sets the control's range, step and
		' decimal places before loading the value.
		Load_Schedule_Offset(MF.NumericUpDown_Current_Offset, Schedule_data(Schedule_Number, 28), 28)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Squeeze_Delay_Time, Schedule_data(Schedule_Number, 29), 29)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Block_Delay_Time, Schedule_data(Schedule_Number, 30), 30)
		
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Current1_Pre_Limit, Schedule_data(Schedule_Number, 32), 32)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Current2_Pre_Limit, Schedule_data(Schedule_Number, 33), 33)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Current1_Pre_Count, Schedule_data(Schedule_Number, 34), 34)
		Load_Schedule_NumericUpDown(MF.NumericUpDown_Current2_Pre_Count, Schedule_data(Schedule_Number, 35), 35)
		
		' Integer division by 8 shifts out the low three bits, and And 3 keeps the next two bits,
		' giving a mode from 0 to 3. For example, Config_Data(15) = 24 gives 24 \ 8 = 3, and 3 And
		' 3 = 3.
		Air_Over_Oil_Mode = (Config_Data(15) \ 8) And 3
		' In mode 0, the squeeze labels are kept and the retract and block-delay times are
		' disabled. Mode 1 relabels the fields to Advance and Intensify. Modes 2 and 3 both fall
		' to the Else branch, which also enables the retract and block-delay times.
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
		Page_Loading = False
		
	End Sub
End Module
