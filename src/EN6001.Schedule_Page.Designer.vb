Partial Class EN6001
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EN6001))
        '
        'LinkLabel_Open_File
        '
        Me.LinkLabel_Open_File.Location = New System.Drawing.Point(300, 276)
        Me.LinkLabel_Open_File.Name = "LinkLabel_Open_File"
        Me.LinkLabel_Open_File.Size = New System.Drawing.Size(162, 25)
        Me.LinkLabel_Open_File.TabIndex = 1
        Me.LinkLabel_Open_File.TabStop = True
        Me.LinkLabel_Open_File.Text = "     Open a file"
        Me.LinkLabel_Open_File.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel_New_File
        '
        Me.LinkLabel_New_File.AutoSize = True
        Me.LinkLabel_New_File.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel_New_File.Image = CType(resources.GetObject("LinkLabel_New_File.Image"), System.Drawing.Image)
        Me.LinkLabel_New_File.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_New_File.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel_New_File.Location = New System.Drawing.Point(300, 227)
        Me.LinkLabel_New_File.Name = "LinkLabel_New_File"
        Me.LinkLabel_New_File.Size = New System.Drawing.Size(225, 25)
        Me.LinkLabel_New_File.TabIndex = 0
        Me.LinkLabel_New_File.TabStop = True
        Me.LinkLabel_New_File.Text = "     Create a new file"
        '
        'TabPage_Schedule
        '
        Me.TabPage_Schedule.Controls.Add(Me.Panel4)
        Me.TabPage_Schedule.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabPage_Schedule.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Schedule.Name = "TabPage_Schedule"
        Me.TabPage_Schedule.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Schedule.Size = New System.Drawing.Size(992, 546)
        Me.TabPage_Schedule.TabIndex = 0
        Me.TabPage_Schedule.Text = "Schedule"
        Me.TabPage_Schedule.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.GroupBox_Squeeze)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.Label_Cycle_Mode)
        Me.Panel4.Controls.Add(Me.NumericUpDown_Impulse)
        Me.Panel4.Controls.Add(Me.ComboBox_Cycle_Mode)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.NumericUpDown_Off_Time)
        Me.Panel4.Controls.Add(Me.NumericUpDown_Hold_Time)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.NumericUpDown_Cool2_Time)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.GroupBox_Air_Over_Oil)
        Me.Panel4.Controls.Add(Me.GroupBox_Current_Offset)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.NumericUpDown_Slope_Time)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.NumericUpDown_Cool1_Time)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.MyPanel1)
        Me.Panel4.Controls.Add(Me.MyPanel_Weld1)
        Me.Panel4.Controls.Add(Me.NumericUpDown_Schedule_Number)
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(986, 540)
        Me.Panel4.TabIndex = 164
        '
        'GroupBox_Squeeze
        '
        Me.GroupBox_Squeeze.Controls.Add(Me.Label_Squeeze_Delay)
        Me.GroupBox_Squeeze.Controls.Add(Me.ComboBox_Valve_Mode)
        Me.GroupBox_Squeeze.Controls.Add(Me.Label9)
        Me.GroupBox_Squeeze.Controls.Add(Me.Label_Squeeze)
        Me.GroupBox_Squeeze.Controls.Add(Me.Label210)
        Me.GroupBox_Squeeze.Controls.Add(Me.NumericUpDown_Squeeze_Time)
        Me.GroupBox_Squeeze.Controls.Add(Me.Label7)
        Me.GroupBox_Squeeze.Controls.Add(Me.NumericUpDown_Squeeze_Delay_Time)
        Me.GroupBox_Squeeze.Location = New System.Drawing.Point(280, 6)
        Me.GroupBox_Squeeze.Name = "GroupBox_Squeeze"
        Me.GroupBox_Squeeze.Size = New System.Drawing.Size(354, 102)
        Me.GroupBox_Squeeze.TabIndex = 168
        Me.GroupBox_Squeeze.TabStop = False
        Me.GroupBox_Squeeze.Text = "Squeeze"
        '
        'Label_Squeeze_Delay
        '
        Me.Label_Squeeze_Delay.AutoSize = True
        Me.Label_Squeeze_Delay.Location = New System.Drawing.Point(24, 21)
        Me.Label_Squeeze_Delay.Name = "Label_Squeeze_Delay"
        Me.Label_Squeeze_Delay.Size = New System.Drawing.Size(120, 17)
        Me.Label_Squeeze_Delay.TabIndex = 161
        Me.Label_Squeeze_Delay.Text = " Squeeze delay"
        '
        'ComboBox_Valve_Mode
        '
        Me.ComboBox_Valve_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Valve_Mode.FormattingEnabled = True
        Me.ComboBox_Valve_Mode.Items.AddRange(New Object() {"(No valve)", "V1", "V2", "V1+V2", "V3", "V1+V3", "V2+V3", "V1+V2+V3"})
        Me.ComboBox_Valve_Mode.Location = New System.Drawing.Point(146, 77)
        Me.ComboBox_Valve_Mode.Name = "ComboBox_Valve_Mode"
        Me.ComboBox_Valve_Mode.Size = New System.Drawing.Size(144, 24)
        Me.ComboBox_Valve_Mode.TabIndex = 160
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(24, 77)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 17)
        Me.Label9.TabIndex = 95
        Me.Label9.Text = "Valve"
        '
        'Label_Squeeze
        '
        Me.Label_Squeeze.AutoSize = True
        Me.Label_Squeeze.Location = New System.Drawing.Point(24, 50)
        Me.Label_Squeeze.Name = "Label_Squeeze"
        Me.Label_Squeeze.Size = New System.Drawing.Size(71, 17)
        Me.Label_Squeeze.TabIndex = 90
        Me.Label_Squeeze.Text = "Squeeze"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(262, 21)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(55, 17)
        Me.Label210.TabIndex = 159
        Me.Label210.Text = "Cycles"
        '
        'NumericUpDown_Squeeze_Time
        '
        Me.NumericUpDown_Squeeze_Time.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDown_Squeeze_Time.Location = New System.Drawing.Point(145, 48)
        Me.NumericUpDown_Squeeze_Time.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Squeeze_Time.Name = "NumericUpDown_Squeeze_Time"
        Me.NumericUpDown_Squeeze_Time.Size = New System.Drawing.Size(83, 23)
        Me.NumericUpDown_Squeeze_Time.TabIndex = 89
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(262, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 17)
        Me.Label7.TabIndex = 94
        Me.Label7.Text = "Cycles"
        '
        'NumericUpDown_Squeeze_Delay_Time
        '
        Me.NumericUpDown_Squeeze_Delay_Time.Location = New System.Drawing.Point(145, 19)
        Me.NumericUpDown_Squeeze_Delay_Time.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Squeeze_Delay_Time.Name = "NumericUpDown_Squeeze_Delay_Time"
        Me.NumericUpDown_Squeeze_Delay_Time.Size = New System.Drawing.Size(83, 23)
        Me.NumericUpDown_Squeeze_Delay_Time.TabIndex = 157
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(291, 510)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(71, 17)
        Me.Label37.TabIndex = 75
        Me.Label37.Text = "Impulses"
        '
        'Label_Cycle_Mode
        '
        Me.Label_Cycle_Mode.AutoSize = True
        Me.Label_Cycle_Mode.Location = New System.Drawing.Point(472, 510)
        Me.Label_Cycle_Mode.Name = "Label_Cycle_Mode"
        Me.Label_Cycle_Mode.Size = New System.Drawing.Size(91, 17)
        Me.Label_Cycle_Mode.TabIndex = 147
        Me.Label_Cycle_Mode.Text = "Cycle mode"
        '
        'NumericUpDown_Impulse
        '
        Me.NumericUpDown_Impulse.Location = New System.Drawing.Point(368, 508)
        Me.NumericUpDown_Impulse.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Impulse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Impulse.Name = "NumericUpDown_Impulse"
        Me.NumericUpDown_Impulse.Size = New System.Drawing.Size(57, 23)
        Me.NumericUpDown_Impulse.TabIndex = 39
        Me.NumericUpDown_Impulse.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox_Cycle_Mode
        '
        Me.ComboBox_Cycle_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Cycle_Mode.FormattingEnabled = True
        Me.ComboBox_Cycle_Mode.Items.AddRange(New Object() {"Non repeat", "Repeat", "Chained", "Successive", "Wait-here"})
        Me.ComboBox_Cycle_Mode.Location = New System.Drawing.Point(569, 507)
        Me.ComboBox_Cycle_Mode.Name = "ComboBox_Cycle_Mode"
        Me.ComboBox_Cycle_Mode.Size = New System.Drawing.Size(139, 24)
        Me.ComboBox_Cycle_Mode.TabIndex = 146
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(52, 444)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 17)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Cool2"
        '
        'NumericUpDown_Off_Time
        '
        Me.NumericUpDown_Off_Time.Location = New System.Drawing.Point(110, 508)
        Me.NumericUpDown_Off_Time.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Off_Time.Name = "NumericUpDown_Off_Time"
        Me.NumericUpDown_Off_Time.Size = New System.Drawing.Size(78, 23)
        Me.NumericUpDown_Off_Time.TabIndex = 46
        '
        'NumericUpDown_Hold_Time
        '
        Me.NumericUpDown_Hold_Time.Location = New System.Drawing.Point(108, 476)
        Me.NumericUpDown_Hold_Time.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Hold_Time.Name = "NumericUpDown_Hold_Time"
        Me.NumericUpDown_Hold_Time.Size = New System.Drawing.Size(78, 23)
        Me.NumericUpDown_Hold_Time.TabIndex = 43
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(192, 478)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 17)
        Me.Label18.TabIndex = 107
        Me.Label18.Text = "Cycles"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(194, 510)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 17)
        Me.Label32.TabIndex = 70
        Me.Label32.Text = "Cycles"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(192, 444)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 17)
        Me.Label17.TabIndex = 106
        Me.Label17.Text = "Cycles"
        '
        'NumericUpDown_Cool2_Time
        '
        Me.NumericUpDown_Cool2_Time.Location = New System.Drawing.Point(108, 442)
        Me.NumericUpDown_Cool2_Time.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Cool2_Time.Name = "NumericUpDown_Cool2_Time"
        Me.NumericUpDown_Cool2_Time.Size = New System.Drawing.Size(78, 23)
        Me.NumericUpDown_Cool2_Time.TabIndex = 40
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(53, 510)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 17)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Off"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(53, 478)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 17)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Hold"
        '
        'GroupBox_Air_Over_Oil
        '
        Me.GroupBox_Air_Over_Oil.Controls.Add(Me.Label211)
        Me.GroupBox_Air_Over_Oil.Controls.Add(Me.NumericUpDown_Block_Delay_Time)
        Me.GroupBox_Air_Over_Oil.Controls.Add(Me.Label208)
        Me.GroupBox_Air_Over_Oil.Location = New System.Drawing.Point(466, 444)
        Me.GroupBox_Air_Over_Oil.Name = "GroupBox_Air_Over_Oil"
        Me.GroupBox_Air_Over_Oil.Size = New System.Drawing.Size(259, 53)
        Me.GroupBox_Air_Over_Oil.TabIndex = 158
        Me.GroupBox_Air_Over_Oil.TabStop = False
        Me.GroupBox_Air_Over_Oil.Text = "Air over Oil"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(198, 27)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(55, 17)
        Me.Label211.TabIndex = 160
        Me.Label211.Text = "Cycles"
        '
        'NumericUpDown_Block_Delay_Time
        '
        Me.NumericUpDown_Block_Delay_Time.Location = New System.Drawing.Point(125, 25)
        Me.NumericUpDown_Block_Delay_Time.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Block_Delay_Time.Name = "NumericUpDown_Block_Delay_Time"
        Me.NumericUpDown_Block_Delay_Time.Size = New System.Drawing.Size(67, 23)
        Me.NumericUpDown_Block_Delay_Time.TabIndex = 158
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(6, 27)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(113, 17)
        Me.Label208.TabIndex = 154
        Me.Label208.Text = "Blocking delay"
        '
        'GroupBox_Current_Offset
        '
        Me.GroupBox_Current_Offset.Controls.Add(Me.Label140)
        Me.GroupBox_Current_Offset.Controls.Add(Me.CheckBox_Current_Offset_All)
        Me.GroupBox_Current_Offset.Controls.Add(Me.NumericUpDown_Current_Offset)
        Me.GroupBox_Current_Offset.Controls.Add(Me.Label261)
        Me.GroupBox_Current_Offset.Location = New System.Drawing.Point(737, 444)
        Me.GroupBox_Current_Offset.Name = "GroupBox_Current_Offset"
        Me.GroupBox_Current_Offset.Size = New System.Drawing.Size(202, 87)
        Me.GroupBox_Current_Offset.TabIndex = 157
        Me.GroupBox_Current_Offset.TabStop = False
        Me.GroupBox_Current_Offset.Text = "Current offset"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(181, 29)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(21, 17)
        Me.Label140.TabIndex = 156
        Me.Label140.Text = "%"
        '
        'CheckBox_Current_Offset_All
        '
        Me.CheckBox_Current_Offset_All.AutoSize = True
        Me.CheckBox_Current_Offset_All.Location = New System.Drawing.Point(12, 57)
        Me.CheckBox_Current_Offset_All.Name = "CheckBox_Current_Offset_All"
        Me.CheckBox_Current_Offset_All.Size = New System.Drawing.Size(182, 21)
        Me.CheckBox_Current_Offset_All.TabIndex = 155
        Me.CheckBox_Current_Offset_All.Text = "Change all schedules"
        Me.CheckBox_Current_Offset_All.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Current_Offset
        '
        Me.NumericUpDown_Current_Offset.Location = New System.Drawing.Point(113, 27)
        Me.NumericUpDown_Current_Offset.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown_Current_Offset.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown_Current_Offset.Name = "NumericUpDown_Current_Offset"
        Me.NumericUpDown_Current_Offset.Size = New System.Drawing.Size(67, 23)
        Me.NumericUpDown_Current_Offset.TabIndex = 151
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Location = New System.Drawing.Point(9, 28)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(96, 17)
        Me.Label261.TabIndex = 150
        Me.Label261.Text = "Offset value"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(53, 250)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 17)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "Cool1"
        '
        'NumericUpDown_Slope_Time
        '
        Me.NumericUpDown_Slope_Time.Location = New System.Drawing.Point(116, 277)
        Me.NumericUpDown_Slope_Time.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Slope_Time.Name = "NumericUpDown_Slope_Time"
        Me.NumericUpDown_Slope_Time.Size = New System.Drawing.Size(80, 23)
        Me.NumericUpDown_Slope_Time.TabIndex = 83
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(209, 279)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 17)
        Me.Label10.TabIndex = 99
        Me.Label10.Text = "Cycles"
        '
        'NumericUpDown_Cool1_Time
        '
        Me.NumericUpDown_Cool1_Time.Location = New System.Drawing.Point(115, 248)
        Me.NumericUpDown_Cool1_Time.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Cool1_Time.Name = "NumericUpDown_Cool1_Time"
        Me.NumericUpDown_Cool1_Time.Size = New System.Drawing.Size(80, 23)
        Me.NumericUpDown_Cool1_Time.TabIndex = 109
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(209, 250)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 17)
        Me.Label16.TabIndex = 105
        Me.Label16.Text = "Cycles"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(53, 279)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "Slope"
        '
        'MyPanel1
        '
        Me.MyPanel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MyPanel1.BorderCornerRadius = 10
        Me.MyPanel1.BorderWidth = 2
        Me.MyPanel1.Controls.Add(Me.Label3)
        Me.MyPanel1.Controls.Add(Me.Label31)
        Me.MyPanel1.Controls.Add(Me.NumericUpDown_Weld2_time)
        Me.MyPanel1.Controls.Add(Me.GroupBox2)
        Me.MyPanel1.Controls.Add(Me.GroupBox_PW2_Monitor)
        Me.MyPanel1.Controls.Add(Me.GroupBox_Current2_Monitor)
        Me.MyPanel1.Location = New System.Drawing.Point(43, 306)
        Me.MyPanel1.Name = "MyPanel1"
        Me.MyPanel1.Size = New System.Drawing.Size(812, 123)
        Me.MyPanel1.TabIndex = 167
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 17)
        Me.Label3.TabIndex = 79
        Me.Label3.Text = "Weld2"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(153, 6)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 17)
        Me.Label31.TabIndex = 69
        Me.Label31.Text = "Cycles"
        '
        'NumericUpDown_Weld2_time
        '
        Me.NumericUpDown_Weld2_time.Location = New System.Drawing.Point(69, 5)
        Me.NumericUpDown_Weld2_time.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Weld2_time.Name = "NumericUpDown_Weld2_time"
        Me.NumericUpDown_Weld2_time.Size = New System.Drawing.Size(80, 23)
        Me.NumericUpDown_Weld2_time.TabIndex = 102
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton_Weld2_CC)
        Me.GroupBox2.Controls.Add(Me.RadioButton_Weld2_PW)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown_Weld2_Heat)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown_Weld2_Current)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 33)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(277, 81)
        Me.GroupBox2.TabIndex = 113
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Regulation mode"
        '
        'RadioButton_Weld2_CC
        '
        Me.RadioButton_Weld2_CC.AutoSize = True
        Me.RadioButton_Weld2_CC.Location = New System.Drawing.Point(6, 50)
        Me.RadioButton_Weld2_CC.Name = "RadioButton_Weld2_CC"
        Me.RadioButton_Weld2_CC.Size = New System.Drawing.Size(147, 21)
        Me.RadioButton_Weld2_CC.TabIndex = 88
        Me.RadioButton_Weld2_CC.TabStop = True
        Me.RadioButton_Weld2_CC.Text = "Constant current"
        Me.RadioButton_Weld2_CC.UseVisualStyleBackColor = True
        '
        'RadioButton_Weld2_PW
        '
        Me.RadioButton_Weld2_PW.AutoSize = True
        Me.RadioButton_Weld2_PW.Checked = True
        Me.RadioButton_Weld2_PW.Location = New System.Drawing.Point(6, 25)
        Me.RadioButton_Weld2_PW.Name = "RadioButton_Weld2_PW"
        Me.RadioButton_Weld2_PW.Size = New System.Drawing.Size(144, 21)
        Me.RadioButton_Weld2_PW.TabIndex = 87
        Me.RadioButton_Weld2_PW.TabStop = True
        Me.RadioButton_Weld2_PW.Text = "Phase shift heat"
        Me.RadioButton_Weld2_PW.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Weld2_Heat
        '
        Me.NumericUpDown_Weld2_Heat.Location = New System.Drawing.Point(160, 22)
        Me.NumericUpDown_Weld2_Heat.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Weld2_Heat.Name = "NumericUpDown_Weld2_Heat"
        Me.NumericUpDown_Weld2_Heat.Size = New System.Drawing.Size(78, 23)
        Me.NumericUpDown_Weld2_Heat.TabIndex = 100
        '
        'NumericUpDown_Weld2_Current
        '
        Me.NumericUpDown_Weld2_Current.DecimalPlaces = 2
        Me.NumericUpDown_Weld2_Current.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_Weld2_Current.Location = New System.Drawing.Point(160, 52)
        Me.NumericUpDown_Weld2_Current.Name = "NumericUpDown_Weld2_Current"
        Me.NumericUpDown_Weld2_Current.Size = New System.Drawing.Size(78, 23)
        Me.NumericUpDown_Weld2_Current.TabIndex = 85
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(244, 25)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(21, 17)
        Me.Label23.TabIndex = 111
        Me.Label23.Text = "%"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(247, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 17)
        Me.Label11.TabIndex = 101
        Me.Label11.Text = "kA"
        '
        'GroupBox_PW2_Monitor
        '
        Me.GroupBox_PW2_Monitor.Controls.Add(Me.Label173)
        Me.GroupBox_PW2_Monitor.Controls.Add(Me.Label172)
        Me.GroupBox_PW2_Monitor.Controls.Add(Me.NumericUpDown_W2_PW_Low)
        Me.GroupBox_PW2_Monitor.Controls.Add(Me.NumericUpDown_W2_PW_High)
        Me.GroupBox_PW2_Monitor.Controls.Add(Me.Label171)
        Me.GroupBox_PW2_Monitor.Controls.Add(Me.Label170)
        Me.GroupBox_PW2_Monitor.Controls.Add(Me.CheckBox_PW2_Monitor)
        Me.GroupBox_PW2_Monitor.Location = New System.Drawing.Point(303, 5)
        Me.GroupBox_PW2_Monitor.Name = "GroupBox_PW2_Monitor"
        Me.GroupBox_PW2_Monitor.Size = New System.Drawing.Size(168, 110)
        Me.GroupBox_PW2_Monitor.TabIndex = 162
        Me.GroupBox_PW2_Monitor.TabStop = False
        Me.GroupBox_PW2_Monitor.Text = "Pulse width monitor"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(132, 84)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(21, 17)
        Me.Label173.TabIndex = 145
        Me.Label173.Text = "%"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(132, 54)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(21, 17)
        Me.Label172.TabIndex = 144
        Me.Label172.Text = "%"
        '
        'NumericUpDown_W2_PW_Low
        '
        Me.NumericUpDown_W2_PW_Low.Location = New System.Drawing.Point(59, 82)
        Me.NumericUpDown_W2_PW_Low.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_W2_PW_Low.Name = "NumericUpDown_W2_PW_Low"
        Me.NumericUpDown_W2_PW_Low.Size = New System.Drawing.Size(67, 23)
        Me.NumericUpDown_W2_PW_Low.TabIndex = 143
        '
        'NumericUpDown_W2_PW_High
        '
        Me.NumericUpDown_W2_PW_High.Location = New System.Drawing.Point(59, 52)
        Me.NumericUpDown_W2_PW_High.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_W2_PW_High.Name = "NumericUpDown_W2_PW_High"
        Me.NumericUpDown_W2_PW_High.Size = New System.Drawing.Size(67, 23)
        Me.NumericUpDown_W2_PW_High.TabIndex = 142
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(16, 84)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(36, 17)
        Me.Label171.TabIndex = 141
        Me.Label171.Text = "Low"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(13, 54)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(41, 17)
        Me.Label170.TabIndex = 140
        Me.Label170.Text = "High"
        '
        'CheckBox_PW2_Monitor
        '
        Me.CheckBox_PW2_Monitor.AutoSize = True
        Me.CheckBox_PW2_Monitor.Location = New System.Drawing.Point(15, 22)
        Me.CheckBox_PW2_Monitor.Name = "CheckBox_PW2_Monitor"
        Me.CheckBox_PW2_Monitor.Size = New System.Drawing.Size(77, 21)
        Me.CheckBox_PW2_Monitor.TabIndex = 139
        Me.CheckBox_PW2_Monitor.Text = "Enable"
        Me.CheckBox_PW2_Monitor.UseVisualStyleBackColor = True
        '
        'GroupBox_Current2_Monitor
        '
        Me.GroupBox_Current2_Monitor.Controls.Add(Me.NumericUpDown_Current2_Pre_Count)
        Me.GroupBox_Current2_Monitor.Controls.Add(Me.Label217)
        Me.GroupBox_Current2_Monitor.Controls.Add(Me.NumericUpDown_Current2_Pre_Limit)
        Me.GroupBox_Current2_Monitor.Controls.Add(Me.CheckBox_Weld2_Monitor)
        Me.GroupBox_Current2_Monitor.Controls.Add(Me.NumericUpDown_Weld2_High)
        Me.GroupBox_Current2_Monitor.Controls.Add(Me.NumericUpDown_Weld2_Low)
        Me.GroupBox_Current2_Monitor.Controls.Add(Me.Label35)
        Me.GroupBox_Current2_Monitor.Controls.Add(Me.Label34)
        Me.GroupBox_Current2_Monitor.Controls.Add(Me.Label36)
        Me.GroupBox_Current2_Monitor.Controls.Add(Me.Label33)
        Me.GroupBox_Current2_Monitor.Location = New System.Drawing.Point(477, 6)
        Me.GroupBox_Current2_Monitor.Name = "GroupBox_Current2_Monitor"
        Me.GroupBox_Current2_Monitor.Size = New System.Drawing.Size(320, 112)
        Me.GroupBox_Current2_Monitor.TabIndex = 163
        Me.GroupBox_Current2_Monitor.TabStop = False
        Me.GroupBox_Current2_Monitor.Text = "Current monitor"
        '
        'NumericUpDown_Current2_Pre_Count
        '
        Me.NumericUpDown_Current2_Pre_Count.Location = New System.Drawing.Point(250, 52)
        Me.NumericUpDown_Current2_Pre_Count.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Current2_Pre_Count.Name = "NumericUpDown_Current2_Pre_Count"
        Me.NumericUpDown_Current2_Pre_Count.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDown_Current2_Pre_Count.TabIndex = 129
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(283, 84)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(21, 17)
        Me.Label217.TabIndex = 128
        Me.Label217.Text = "%"
        '
        'NumericUpDown_Current2_Pre_Limit
        '
        Me.NumericUpDown_Current2_Pre_Limit.Location = New System.Drawing.Point(217, 82)
        Me.NumericUpDown_Current2_Pre_Limit.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Current2_Pre_Limit.Name = "NumericUpDown_Current2_Pre_Limit"
        Me.NumericUpDown_Current2_Pre_Limit.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDown_Current2_Pre_Limit.TabIndex = 127
        '
        'CheckBox_Weld2_Monitor
        '
        Me.CheckBox_Weld2_Monitor.AutoSize = True
        Me.CheckBox_Weld2_Monitor.Location = New System.Drawing.Point(8, 22)
        Me.CheckBox_Weld2_Monitor.Name = "CheckBox_Weld2_Monitor"
        Me.CheckBox_Weld2_Monitor.Size = New System.Drawing.Size(77, 21)
        Me.CheckBox_Weld2_Monitor.TabIndex = 110
        Me.CheckBox_Weld2_Monitor.Text = "Enable"
        Me.CheckBox_Weld2_Monitor.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Weld2_High
        '
        Me.NumericUpDown_Weld2_High.Location = New System.Drawing.Point(52, 52)
        Me.NumericUpDown_Weld2_High.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Weld2_High.Name = "NumericUpDown_Weld2_High"
        Me.NumericUpDown_Weld2_High.Size = New System.Drawing.Size(62, 23)
        Me.NumericUpDown_Weld2_High.TabIndex = 86
        '
        'NumericUpDown_Weld2_Low
        '
        Me.NumericUpDown_Weld2_Low.Location = New System.Drawing.Point(52, 83)
        Me.NumericUpDown_Weld2_Low.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Weld2_Low.Name = "NumericUpDown_Weld2_Low"
        Me.NumericUpDown_Weld2_Low.Size = New System.Drawing.Size(62, 23)
        Me.NumericUpDown_Weld2_Low.TabIndex = 38
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(120, 54)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(130, 17)
        Me.Label35.TabIndex = 73
        Me.Label35.Text = "%  Pre-low count"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(5, 82)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(36, 17)
        Me.Label34.TabIndex = 72
        Me.Label34.Text = "Low"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(120, 83)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(85, 17)
        Me.Label36.TabIndex = 74
        Me.Label36.Text = "%  Pre-low"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(5, 54)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 17)
        Me.Label33.TabIndex = 71
        Me.Label33.Text = "High"
        '
        'MyPanel_Weld1
        '
        Me.MyPanel_Weld1.BorderColor = System.Drawing.Color.Green
        Me.MyPanel_Weld1.BorderCornerRadius = 10
        Me.MyPanel_Weld1.BorderWidth = 2
        Me.MyPanel_Weld1.Controls.Add(Me.GroupBox1)
        Me.MyPanel_Weld1.Controls.Add(Me.GroupBox_Current1_Monitor)
        Me.MyPanel_Weld1.Controls.Add(Me.GroupBox_PW1_Monitor)
        Me.MyPanel_Weld1.Controls.Add(Me.Label1)
        Me.MyPanel_Weld1.Controls.Add(Me.Label12)
        Me.MyPanel_Weld1.Controls.Add(Me.NumericUpDown_Weld1_Time)
        Me.MyPanel_Weld1.Location = New System.Drawing.Point(43, 114)
        Me.MyPanel_Weld1.Name = "MyPanel_Weld1"
        Me.MyPanel_Weld1.Size = New System.Drawing.Size(812, 123)
        Me.MyPanel_Weld1.TabIndex = 166
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton_Weld1_PW)
        Me.GroupBox1.Controls.Add(Me.RadioButton_Weld1_CC)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_Weld1_Heat)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_Weld1_Current)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(279, 75)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Regulation mode"
        '
        'RadioButton_Weld1_PW
        '
        Me.RadioButton_Weld1_PW.AutoSize = True
        Me.RadioButton_Weld1_PW.Checked = True
        Me.RadioButton_Weld1_PW.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton_Weld1_PW.Name = "RadioButton_Weld1_PW"
        Me.RadioButton_Weld1_PW.Size = New System.Drawing.Size(144, 21)
        Me.RadioButton_Weld1_PW.TabIndex = 8
        Me.RadioButton_Weld1_PW.TabStop = True
        Me.RadioButton_Weld1_PW.Text = "Phase shift heat"
        Me.RadioButton_Weld1_PW.UseVisualStyleBackColor = True
        '
        'RadioButton_Weld1_CC
        '
        Me.RadioButton_Weld1_CC.AutoSize = True
        Me.RadioButton_Weld1_CC.Location = New System.Drawing.Point(6, 46)
        Me.RadioButton_Weld1_CC.Name = "RadioButton_Weld1_CC"
        Me.RadioButton_Weld1_CC.Size = New System.Drawing.Size(147, 21)
        Me.RadioButton_Weld1_CC.TabIndex = 9
        Me.RadioButton_Weld1_CC.TabStop = True
        Me.RadioButton_Weld1_CC.Text = "Constant current"
        Me.RadioButton_Weld1_CC.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Weld1_Heat
        '
        Me.NumericUpDown_Weld1_Heat.Location = New System.Drawing.Point(157, 22)
        Me.NumericUpDown_Weld1_Heat.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Weld1_Heat.Name = "NumericUpDown_Weld1_Heat"
        Me.NumericUpDown_Weld1_Heat.Size = New System.Drawing.Size(85, 23)
        Me.NumericUpDown_Weld1_Heat.TabIndex = 92
        '
        'NumericUpDown_Weld1_Current
        '
        Me.NumericUpDown_Weld1_Current.DecimalPlaces = 2
        Me.NumericUpDown_Weld1_Current.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_Weld1_Current.Location = New System.Drawing.Point(157, 49)
        Me.NumericUpDown_Weld1_Current.Name = "NumericUpDown_Weld1_Current"
        Me.NumericUpDown_Weld1_Current.Size = New System.Drawing.Size(85, 23)
        Me.NumericUpDown_Weld1_Current.TabIndex = 93
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(248, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 17)
        Me.Label14.TabIndex = 82
        Me.Label14.Text = "%"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(248, 51)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(26, 17)
        Me.Label15.TabIndex = 88
        Me.Label15.Text = "kA"
        '
        'GroupBox_Current1_Monitor
        '
        Me.GroupBox_Current1_Monitor.Controls.Add(Me.NumericUpDown_Current1_Pre_Count)
        Me.GroupBox_Current1_Monitor.Controls.Add(Me.Label216)
        Me.GroupBox_Current1_Monitor.Controls.Add(Me.NumericUpDown_Current1_Pre_Limit)
        Me.GroupBox_Current1_Monitor.Controls.Add(Me.Label25)
        Me.GroupBox_Current1_Monitor.Controls.Add(Me.NumericUpDown_Weld1_High)
        Me.GroupBox_Current1_Monitor.Controls.Add(Me.NumericUpDown_Weld1_Low)
        Me.GroupBox_Current1_Monitor.Controls.Add(Me.Label30)
        Me.GroupBox_Current1_Monitor.Controls.Add(Me.Label28)
        Me.GroupBox_Current1_Monitor.Controls.Add(Me.Label27)
        Me.GroupBox_Current1_Monitor.Controls.Add(Me.CheckBox_Current1_Monitor)
        Me.GroupBox_Current1_Monitor.Location = New System.Drawing.Point(477, 10)
        Me.GroupBox_Current1_Monitor.Name = "GroupBox_Current1_Monitor"
        Me.GroupBox_Current1_Monitor.Size = New System.Drawing.Size(320, 104)
        Me.GroupBox_Current1_Monitor.TabIndex = 161
        Me.GroupBox_Current1_Monitor.TabStop = False
        Me.GroupBox_Current1_Monitor.Text = "Current monitor"
        '
        'NumericUpDown_Current1_Pre_Count
        '
        Me.NumericUpDown_Current1_Pre_Count.Location = New System.Drawing.Point(250, 48)
        Me.NumericUpDown_Current1_Pre_Count.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Current1_Pre_Count.Name = "NumericUpDown_Current1_Pre_Count"
        Me.NumericUpDown_Current1_Pre_Count.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDown_Current1_Pre_Count.TabIndex = 128
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(283, 82)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(21, 17)
        Me.Label216.TabIndex = 127
        Me.Label216.Text = "%"
        '
        'NumericUpDown_Current1_Pre_Limit
        '
        Me.NumericUpDown_Current1_Pre_Limit.Location = New System.Drawing.Point(217, 81)
        Me.NumericUpDown_Current1_Pre_Limit.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Current1_Pre_Limit.Name = "NumericUpDown_Current1_Pre_Limit"
        Me.NumericUpDown_Current1_Pre_Limit.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDown_Current1_Pre_Limit.TabIndex = 126
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(120, 80)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 17)
        Me.Label25.TabIndex = 112
        Me.Label25.Text = "%   Pre-low"
        '
        'NumericUpDown_Weld1_High
        '
        Me.NumericUpDown_Weld1_High.Location = New System.Drawing.Point(54, 48)
        Me.NumericUpDown_Weld1_High.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Weld1_High.Name = "NumericUpDown_Weld1_High"
        Me.NumericUpDown_Weld1_High.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDown_Weld1_High.TabIndex = 104
        '
        'NumericUpDown_Weld1_Low
        '
        Me.NumericUpDown_Weld1_Low.Location = New System.Drawing.Point(54, 78)
        Me.NumericUpDown_Weld1_Low.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Weld1_Low.Name = "NumericUpDown_Weld1_Low"
        Me.NumericUpDown_Weld1_Low.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDown_Weld1_Low.TabIndex = 66
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(120, 48)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(130, 17)
        Me.Label30.TabIndex = 68
        Me.Label30.Text = "%  Pre-low count"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(7, 81)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 17)
        Me.Label28.TabIndex = 64
        Me.Label28.Text = "Low"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(7, 50)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 17)
        Me.Label27.TabIndex = 63
        Me.Label27.Text = "High"
        '
        'CheckBox_Current1_Monitor
        '
        Me.CheckBox_Current1_Monitor.AutoSize = True
        Me.CheckBox_Current1_Monitor.Location = New System.Drawing.Point(14, 25)
        Me.CheckBox_Current1_Monitor.Name = "CheckBox_Current1_Monitor"
        Me.CheckBox_Current1_Monitor.Size = New System.Drawing.Size(77, 21)
        Me.CheckBox_Current1_Monitor.TabIndex = 54
        Me.CheckBox_Current1_Monitor.Text = "Enable"
        Me.CheckBox_Current1_Monitor.UseVisualStyleBackColor = True
        '
        'GroupBox_PW1_Monitor
        '
        Me.GroupBox_PW1_Monitor.Controls.Add(Me.Label169)
        Me.GroupBox_PW1_Monitor.Controls.Add(Me.Label168)
        Me.GroupBox_PW1_Monitor.Controls.Add(Me.Label167)
        Me.GroupBox_PW1_Monitor.Controls.Add(Me.Label163)
        Me.GroupBox_PW1_Monitor.Controls.Add(Me.NumericUpDown_W1_PW_Low)
        Me.GroupBox_PW1_Monitor.Controls.Add(Me.NumericUpDown_W1_PW_High)
        Me.GroupBox_PW1_Monitor.Controls.Add(Me.CheckBox_PW1_Monitor)
        Me.GroupBox_PW1_Monitor.Location = New System.Drawing.Point(303, 8)
        Me.GroupBox_PW1_Monitor.Name = "GroupBox_PW1_Monitor"
        Me.GroupBox_PW1_Monitor.Size = New System.Drawing.Size(168, 106)
        Me.GroupBox_PW1_Monitor.TabIndex = 160
        Me.GroupBox_PW1_Monitor.TabStop = False
        Me.GroupBox_PW1_Monitor.Text = "Pulse width monitor"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(133, 79)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(21, 17)
        Me.Label169.TabIndex = 138
        Me.Label169.Text = "%"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(19, 80)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(36, 17)
        Me.Label168.TabIndex = 137
        Me.Label168.Text = "Low"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(19, 53)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(41, 17)
        Me.Label167.TabIndex = 136
        Me.Label167.Text = "High"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(133, 52)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(21, 17)
        Me.Label163.TabIndex = 135
        Me.Label163.Text = "%"
        '
        'NumericUpDown_W1_PW_Low
        '
        Me.NumericUpDown_W1_PW_Low.Location = New System.Drawing.Point(60, 78)
        Me.NumericUpDown_W1_PW_Low.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
    End Sub

End Class
