Partial Class EN6001
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.NumericUpDown_Stepper_Count2.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Stepper_Count2.Name = "NumericUpDown_Stepper_Count2"
        Me.NumericUpDown_Stepper_Count2.Size = New System.Drawing.Size(81, 23)
        Me.NumericUpDown_Stepper_Count2.TabIndex = 18
        Me.NumericUpDown_Stepper_Count1.Location = New System.Drawing.Point(61, 174)
        Me.NumericUpDown_Stepper_Count1.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Stepper_Count1.Name = "NumericUpDown_Stepper_Count1"
        Me.NumericUpDown_Stepper_Count1.Size = New System.Drawing.Size(81, 23)
        Me.NumericUpDown_Stepper_Count1.TabIndex = 17
        Me.NumericUpDown_Stepper_Count0.Location = New System.Drawing.Point(61, 139)
        Me.NumericUpDown_Stepper_Count0.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Stepper_Count0.Name = "NumericUpDown_Stepper_Count0"
        Me.NumericUpDown_Stepper_Count0.Size = New System.Drawing.Size(81, 23)
        Me.NumericUpDown_Stepper_Count0.TabIndex = 16
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(475, 13)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(91, 17)
        Me.Label164.TabIndex = 15
        Me.Label164.Text = "Count done"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(18, 462)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(26, 17)
        Me.Label165.TabIndex = 14
        Me.Label165.Text = "10"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(18, 426)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(17, 17)
        Me.Label166.TabIndex = 13
        Me.Label166.Text = "9"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(18, 385)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(17, 17)
        Me.Label159.TabIndex = 12
        Me.Label159.Text = "8"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(18, 351)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(17, 17)
        Me.Label160.TabIndex = 11
        Me.Label160.Text = "7"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(18, 316)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(17, 17)
        Me.Label161.TabIndex = 10
        Me.Label161.Text = "6"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(18, 282)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(17, 17)
        Me.Label162.TabIndex = 9
        Me.Label162.Text = "5"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(18, 246)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(17, 17)
        Me.Label157.TabIndex = 8
        Me.Label157.Text = "4"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(18, 208)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(17, 17)
        Me.Label158.TabIndex = 7
        Me.Label158.Text = "3"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(18, 177)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(17, 17)
        Me.Label156.TabIndex = 6
        Me.Label156.Text = "2"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(18, 143)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(17, 17)
        Me.Label155.TabIndex = 5
        Me.Label155.Text = "1"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(285, 108)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(113, 17)
        Me.Label154.TabIndex = 4
        Me.Label154.Text = "Current + (KA)"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(170, 108)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(86, 17)
        Me.Label153.TabIndex = 3
        Me.Label153.Text = "Heat + (%)"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(9, 107)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(41, 17)
        Me.Label151.TabIndex = 1
        Me.Label151.Text = "Step"
        '
        'TabPage_Config
        '
        Me.TabPage_Config.Controls.Add(Me.ComboBox_Easy_Screen_Mode)
        Me.TabPage_Config.Controls.Add(Me.Label82)
        Me.TabPage_Config.Controls.Add(Me.Label76)
        Me.TabPage_Config.Controls.Add(Me.ComboBox_Second_Stage)
        Me.TabPage_Config.Controls.Add(Me.ComboBox_EOS_Mode)
        Me.TabPage_Config.Controls.Add(Me.Label75)
        Me.TabPage_Config.Controls.Add(Me.Label251)
        Me.TabPage_Config.Controls.Add(Me.NumericUpDown_Power_Factor)
        Me.TabPage_Config.Controls.Add(Me.Label250)
        Me.TabPage_Config.Controls.Add(Me.GroupBox_Description)
        Me.TabPage_Config.Controls.Add(Me.Label219)
        Me.TabPage_Config.Controls.Add(Me.NumericUpDown_Display_Return)
        Me.TabPage_Config.Controls.Add(Me.Label218)
        Me.TabPage_Config.Controls.Add(Me.Label207)
        Me.TabPage_Config.Controls.Add(Me.NumericUpDown_Blanking)
        Me.TabPage_Config.Controls.Add(Me.Label60)
        Me.TabPage_Config.Controls.Add(Me.GroupBox9)
        Me.TabPage_Config.Controls.Add(Me.GroupBox_AVC)
        Me.TabPage_Config.Controls.Add(Me.GroupBox_Line_Voltage_Monitor)
        Me.TabPage_Config.Controls.Add(Me.NumericUpDown_Use_Schedule)
        Me.TabPage_Config.Controls.Add(Me.Label_Use_Schedule)
        Me.TabPage_Config.Controls.Add(Me.ComboBox_Current_Feedback)
        Me.TabPage_Config.Controls.Add(Me.Label149)
        Me.TabPage_Config.Controls.Add(Me.Label74)
        Me.TabPage_Config.Controls.Add(Me.Label73)
        Me.TabPage_Config.Controls.Add(Me.NumericUpDown_Contactor_Off_Delay)
        Me.TabPage_Config.Controls.Add(Me.NumericUpDown_Heat_Offset_Limit)
        Me.TabPage_Config.Controls.Add(Me.ComboBox_Beat_Mode)
        Me.TabPage_Config.Controls.Add(Me.ComboBox_Half_Cycle)
        Me.TabPage_Config.Controls.Add(Me.ComboBox_87_Delay)
        Me.TabPage_Config.Controls.Add(Me.ComboBox_Schedule_Select)
        Me.TabPage_Config.Controls.Add(Me.ComboBox_On_Fault)
        Me.TabPage_Config.Controls.Add(Me.ComboBox_Retract_Mode)
        Me.TabPage_Config.Controls.Add(Me.ComboBox_Weld_Mode)
        Me.TabPage_Config.Controls.Add(Me.Label71)
        Me.TabPage_Config.Controls.Add(Me.Label62)
        Me.TabPage_Config.Controls.Add(Me.Label63)
        Me.TabPage_Config.Controls.Add(Me.Label52)
        Me.TabPage_Config.Controls.Add(Me.Label53)
        Me.TabPage_Config.Controls.Add(Me.Label50)
        Me.TabPage_Config.Controls.Add(Me.Label51)
        Me.TabPage_Config.Controls.Add(Me.Label49)
        Me.TabPage_Config.Controls.Add(Me.Label48)
        Me.TabPage_Config.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Config.Name = "TabPage_Config"
        Me.TabPage_Config.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Config.Size = New System.Drawing.Size(992, 546)
        Me.TabPage_Config.TabIndex = 5
        Me.TabPage_Config.Text = "Config"
        Me.TabPage_Config.UseVisualStyleBackColor = True
        '
        'ComboBox_Easy_Screen_Mode
        '
        Me.ComboBox_Easy_Screen_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Easy_Screen_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Easy_Screen_Mode.FormattingEnabled = True
        Me.ComboBox_Easy_Screen_Mode.Items.AddRange(New Object() {"Off", "On"})
        Me.ComboBox_Easy_Screen_Mode.Location = New System.Drawing.Point(553, 410)
        Me.ComboBox_Easy_Screen_Mode.Name = "ComboBox_Easy_Screen_Mode"
        Me.ComboBox_Easy_Screen_Mode.Size = New System.Drawing.Size(88, 24)
        Me.ComboBox_Easy_Screen_Mode.TabIndex = 82
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label82.Location = New System.Drawing.Point(450, 413)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(80, 17)
        Me.Label82.TabIndex = 81
        Me.Label82.Text = "Easy weld"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label76.Location = New System.Drawing.Point(27, 153)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(107, 17)
        Me.Label76.TabIndex = 80
        Me.Label76.Text = "Second stage"
        '
        'ComboBox_Second_Stage
        '
        Me.ComboBox_Second_Stage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Second_Stage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Second_Stage.FormattingEnabled = True
        Me.ComboBox_Second_Stage.Items.AddRange(New Object() {"After squeeze", "Before squeeze"})
        Me.ComboBox_Second_Stage.Location = New System.Drawing.Point(175, 150)
        Me.ComboBox_Second_Stage.Name = "ComboBox_Second_Stage"
        Me.ComboBox_Second_Stage.Size = New System.Drawing.Size(150, 24)
        Me.ComboBox_Second_Stage.TabIndex = 79
        '
        'ComboBox_EOS_Mode
        '
        Me.ComboBox_EOS_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_EOS_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_EOS_Mode.FormattingEnabled = True
        Me.ComboBox_EOS_Mode.Items.AddRange(New Object() {"Pulsed", "Handshake"})
        Me.ComboBox_EOS_Mode.Location = New System.Drawing.Point(553, 480)
        Me.ComboBox_EOS_Mode.Name = "ComboBox_EOS_Mode"
        Me.ComboBox_EOS_Mode.Size = New System.Drawing.Size(134, 24)
        Me.ComboBox_EOS_Mode.TabIndex = 78
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label75.Location = New System.Drawing.Point(450, 483)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(84, 17)
        Me.Label75.TabIndex = 77
        Me.Label75.Text = "EOS mode"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Location = New System.Drawing.Point(265, 483)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(21, 17)
        Me.Label251.TabIndex = 76
        Me.Label251.Text = "%"
        '
        'NumericUpDown_Power_Factor
        '
        Me.NumericUpDown_Power_Factor.Location = New System.Drawing.Point(177, 480)
        Me.NumericUpDown_Power_Factor.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Power_Factor.Name = "NumericUpDown_Power_Factor"
        Me.NumericUpDown_Power_Factor.Size = New System.Drawing.Size(70, 23)
        Me.NumericUpDown_Power_Factor.TabIndex = 75
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(31, 483)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(99, 17)
        Me.Label250.TabIndex = 74
        Me.Label250.Text = "Power factor"
        '
        'GroupBox_Description
        '
        Me.GroupBox_Description.Controls.Add(Me.Label_Description_Length)
        Me.GroupBox_Description.Controls.Add(Me.TextBox_Description)
        Me.GroupBox_Description.Location = New System.Drawing.Point(450, 300)
        Me.GroupBox_Description.Name = "GroupBox_Description"
        Me.GroupBox_Description.Size = New System.Drawing.Size(276, 99)
        Me.GroupBox_Description.TabIndex = 73
        Me.GroupBox_Description.TabStop = False
        Me.GroupBox_Description.Text = "Control description"
        '
        'Label_Description_Length
        '
        Me.Label_Description_Length.AutoSize = True
        Me.Label_Description_Length.Location = New System.Drawing.Point(6, 66)
        Me.Label_Description_Length.Name = "Label_Description_Length"
        Me.Label_Description_Length.Size = New System.Drawing.Size(120, 17)
        Me.Label_Description_Length.TabIndex = 77
        Me.Label_Description_Length.Text = "(20 characters)"
        '
        'TextBox_Description
        '
        Me.TextBox_Description.Location = New System.Drawing.Point(7, 33)
        Me.TextBox_Description.MaxLength = 20
        Me.TextBox_Description.Name = "TextBox_Description"
        Me.TextBox_Description.Size = New System.Drawing.Size(263, 23)
        Me.TextBox_Description.TabIndex = 0
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label219.Location = New System.Drawing.Point(725, 448)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(64, 17)
        Me.Label219.TabIndex = 70
        Me.Label219.Text = "Minutes"
        '
        'NumericUpDown_Display_Return
        '
        Me.NumericUpDown_Display_Return.Location = New System.Drawing.Point(639, 445)
        Me.NumericUpDown_Display_Return.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_Display_Return.Name = "NumericUpDown_Display_Return"
        Me.NumericUpDown_Display_Return.Size = New System.Drawing.Size(64, 23)
        Me.NumericUpDown_Display_Return.TabIndex = 69
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label218.Location = New System.Drawing.Point(450, 448)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(173, 17)
        Me.Label218.TabIndex = 68
        Me.Label218.Text = "Pendant display return"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label207.Location = New System.Drawing.Point(265, 518)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(55, 17)
        Me.Label207.TabIndex = 67
        Me.Label207.Text = "Cycles"
        '
        'NumericUpDown_Blanking
        '
        Me.NumericUpDown_Blanking.Location = New System.Drawing.Point(177, 515)
        Me.NumericUpDown_Blanking.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Blanking.Name = "NumericUpDown_Blanking"
        Me.NumericUpDown_Blanking.Size = New System.Drawing.Size(70, 23)
        Me.NumericUpDown_Blanking.TabIndex = 66
        Me.NumericUpDown_Blanking.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label60.Location = New System.Drawing.Point(31, 518)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(70, 17)
        Me.Label60.TabIndex = 65
        Me.Label60.Text = "Blanking"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.NumericUpDown_Air_Oil_Retract_Open_Time)
        Me.GroupBox9.Controls.Add(Me.Label213)
        Me.GroupBox9.Controls.Add(Me.ComboBox_Air_Over_Oil_Mode)
        Me.GroupBox9.Controls.Add(Me.Label204)
        Me.GroupBox9.Controls.Add(Me.Label214)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown_Air_Oil_Retract_Close_Time)
        Me.GroupBox9.Controls.Add(Me.Label206)
        Me.GroupBox9.Controls.Add(Me.Label212)
        Me.GroupBox9.Location = New System.Drawing.Point(28, 215)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(377, 111)
        Me.GroupBox9.TabIndex = 63
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Air-over-oil"
        '
        'NumericUpDown_Air_Oil_Retract_Open_Time
        '
        Me.NumericUpDown_Air_Oil_Retract_Open_Time.Location = New System.Drawing.Point(149, 50)
        Me.NumericUpDown_Air_Oil_Retract_Open_Time.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Air_Oil_Retract_Open_Time.Name = "NumericUpDown_Air_Oil_Retract_Open_Time"
        Me.NumericUpDown_Air_Oil_Retract_Open_Time.Size = New System.Drawing.Size(85, 23)
        Me.NumericUpDown_Air_Oil_Retract_Open_Time.TabIndex = 63
        Me.NumericUpDown_Air_Oil_Retract_Open_Time.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label213.Location = New System.Drawing.Point(257, 53)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(55, 17)
        Me.Label213.TabIndex = 45
        Me.Label213.Text = "Cycles"
        '
        'ComboBox_Air_Over_Oil_Mode
        '
        Me.ComboBox_Air_Over_Oil_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Air_Over_Oil_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Air_Over_Oil_Mode.FormattingEnabled = True
        Me.ComboBox_Air_Over_Oil_Mode.Items.AddRange(New Object() {"Off", "Air-over-oil without retraction", "Air-over-oil with retraction"})
        Me.ComboBox_Air_Over_Oil_Mode.Location = New System.Drawing.Point(146, 19)
        Me.ComboBox_Air_Over_Oil_Mode.Name = "ComboBox_Air_Over_Oil_Mode"
        Me.ComboBox_Air_Over_Oil_Mode.Size = New System.Drawing.Size(223, 24)
        Me.ComboBox_Air_Over_Oil_Mode.TabIndex = 62
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label204.Location = New System.Drawing.Point(257, 82)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(55, 17)
        Me.Label204.TabIndex = 44
        Me.Label204.Text = "Cycles"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label214.Location = New System.Drawing.Point(6, 22)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(89, 17)
        Me.Label214.TabIndex = 61
        Me.Label214.Text = "Work mode"
        '
        'NumericUpDown_Air_Oil_Retract_Close_Time
        '
        Me.NumericUpDown_Air_Oil_Retract_Close_Time.Location = New System.Drawing.Point(149, 80)
        Me.NumericUpDown_Air_Oil_Retract_Close_Time.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Air_Oil_Retract_Close_Time.Name = "NumericUpDown_Air_Oil_Retract_Close_Time"
        Me.NumericUpDown_Air_Oil_Retract_Close_Time.Size = New System.Drawing.Size(85, 23)
        Me.NumericUpDown_Air_Oil_Retract_Close_Time.TabIndex = 30
        Me.NumericUpDown_Air_Oil_Retract_Close_Time.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(6, 82)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(104, 17)
        Me.Label206.TabIndex = 29
        Me.Label206.Text = "Retract close"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label212.Location = New System.Drawing.Point(6, 52)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(102, 17)
        Me.Label212.TabIndex = 17
        Me.Label212.Text = "Retract open"
        '
        'GroupBox_AVC
        '
        Me.GroupBox_AVC.Controls.Add(Me.Label277)
        Me.GroupBox_AVC.Controls.Add(Me.NumericUpDown_AVC_Nominal_Voltage)
        Me.GroupBox_AVC.Controls.Add(Me.Label275)
        Me.GroupBox_AVC.Controls.Add(Me.Label70)
        Me.GroupBox_AVC.Controls.Add(Me.ComboBox_AVC_Mode)
        Me.GroupBox_AVC.Location = New System.Drawing.Point(450, 75)
        Me.GroupBox_AVC.Name = "GroupBox_AVC"
        Me.GroupBox_AVC.Size = New System.Drawing.Size(253, 80)
        Me.GroupBox_AVC.TabIndex = 56
        Me.GroupBox_AVC.TabStop = False
        Me.GroupBox_AVC.Text = "AVC"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label277.Location = New System.Drawing.Point(224, 51)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(18, 17)
        Me.Label277.TabIndex = 44
        Me.Label277.Text = "V"
        '
        'NumericUpDown_AVC_Nominal_Voltage
        '
        Me.NumericUpDown_AVC_Nominal_Voltage.Location = New System.Drawing.Point(133, 49)
        Me.NumericUpDown_AVC_Nominal_Voltage.Maximum = New Decimal(New Integer() {633, 0, 0, 0})
        Me.NumericUpDown_AVC_Nominal_Voltage.Minimum = New Decimal(New Integer() {187, 0, 0, 0})
        Me.NumericUpDown_AVC_Nominal_Voltage.Name = "NumericUpDown_AVC_Nominal_Voltage"
        Me.NumericUpDown_AVC_Nominal_Voltage.Size = New System.Drawing.Size(85, 23)
        Me.NumericUpDown_AVC_Nominal_Voltage.TabIndex = 30
        Me.NumericUpDown_AVC_Nominal_Voltage.Value = New Decimal(New Integer() {480, 0, 0, 0})
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Location = New System.Drawing.Point(6, 51)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(124, 17)
        Me.Label275.TabIndex = 29
        Me.Label275.Text = "Nominal voltage"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label70.Location = New System.Drawing.Point(6, 19)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(82, 17)
        Me.Label70.TabIndex = 17
        Me.Label70.Text = "AVC mode"
        '
        'ComboBox_AVC_Mode
        '
        Me.ComboBox_AVC_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_AVC_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_AVC_Mode.FormattingEnabled = True
        Me.ComboBox_AVC_Mode.Items.AddRange(New Object() {"Disable", "Max 1%", "Max 2 %", "Max 3%", "Max 4%", "Max 5%", "Max 6%", "Max 7%", "Max 8%", "Max 9%", "Max 10%"})
        Me.ComboBox_AVC_Mode.Location = New System.Drawing.Point(130, 16)
        Me.ComboBox_AVC_Mode.Name = "ComboBox_AVC_Mode"
        Me.ComboBox_AVC_Mode.Size = New System.Drawing.Size(88, 24)
        Me.ComboBox_AVC_Mode.TabIndex = 28
        '
        'GroupBox_Line_Voltage_Monitor
        '
        Me.GroupBox_Line_Voltage_Monitor.Controls.Add(Me.CheckBox_Line_Voltage_Monitor)
        Me.GroupBox_Line_Voltage_Monitor.Controls.Add(Me.Label68)
        Me.GroupBox_Line_Voltage_Monitor.Controls.Add(Me.NumericUpDown_Voltage_High)
        Me.GroupBox_Line_Voltage_Monitor.Controls.Add(Me.Label66)
        Me.GroupBox_Line_Voltage_Monitor.Controls.Add(Me.Label67)
        Me.GroupBox_Line_Voltage_Monitor.Controls.Add(Me.NumericUpDown_Voltage_Low)
        Me.GroupBox_Line_Voltage_Monitor.Controls.Add(Me.Label72)
        Me.GroupBox_Line_Voltage_Monitor.Location = New System.Drawing.Point(450, 174)
        Me.GroupBox_Line_Voltage_Monitor.Name = "GroupBox_Line_Voltage_Monitor"
        Me.GroupBox_Line_Voltage_Monitor.Size = New System.Drawing.Size(253, 115)
        Me.GroupBox_Line_Voltage_Monitor.TabIndex = 55
        Me.GroupBox_Line_Voltage_Monitor.TabStop = False
        Me.GroupBox_Line_Voltage_Monitor.Text = "AC line voltage monitor"
        '
        'CheckBox_Line_Voltage_Monitor
        '
        Me.CheckBox_Line_Voltage_Monitor.AutoSize = True
        Me.CheckBox_Line_Voltage_Monitor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox_Line_Voltage_Monitor.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox_Line_Voltage_Monitor.Name = "CheckBox_Line_Voltage_Monitor"
        Me.CheckBox_Line_Voltage_Monitor.Size = New System.Drawing.Size(77, 21)
        Me.CheckBox_Line_Voltage_Monitor.TabIndex = 37
        Me.CheckBox_Line_Voltage_Monitor.Text = "Enable"
        Me.CheckBox_Line_Voltage_Monitor.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label68.Location = New System.Drawing.Point(22, 53)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(94, 17)
        Me.Label68.TabIndex = 19
        Me.Label68.Text = "Max voltage"
        '
        'NumericUpDown_Voltage_High
        '
        Me.NumericUpDown_Voltage_High.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown_Voltage_High.Location = New System.Drawing.Point(130, 51)
        Me.NumericUpDown_Voltage_High.Maximum = New Decimal(New Integer() {690, 0, 0, 0})
        Me.NumericUpDown_Voltage_High.Minimum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.NumericUpDown_Voltage_High.Name = "NumericUpDown_Voltage_High"
        Me.NumericUpDown_Voltage_High.Size = New System.Drawing.Size(88, 23)
        Me.NumericUpDown_Voltage_High.TabIndex = 39
        Me.NumericUpDown_Voltage_High.Value = New Decimal(New Integer() {690, 0, 0, 0})
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label66.Location = New System.Drawing.Point(224, 53)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(18, 17)
        Me.Label66.TabIndex = 43
        Me.Label66.Text = "V"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label67.Location = New System.Drawing.Point(20, 82)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(91, 17)
        Me.Label67.TabIndex = 20
        Me.Label67.Text = "Min voltage"
        '
        'NumericUpDown_Voltage_Low
        '
        Me.NumericUpDown_Voltage_Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown_Voltage_Low.Location = New System.Drawing.Point(130, 82)
        Me.NumericUpDown_Voltage_Low.Maximum = New Decimal(New Integer() {690, 0, 0, 0})
        Me.NumericUpDown_Voltage_Low.Minimum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.NumericUpDown_Voltage_Low.Name = "NumericUpDown_Voltage_Low"
        Me.NumericUpDown_Voltage_Low.Size = New System.Drawing.Size(88, 23)
        Me.NumericUpDown_Voltage_Low.TabIndex = 40
        Me.NumericUpDown_Voltage_Low.Value = New Decimal(New Integer() {160, 0, 0, 0})
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label72.Location = New System.Drawing.Point(224, 84)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(18, 17)
        Me.Label72.TabIndex = 44
        Me.Label72.Text = "V"
        '
        'NumericUpDown_Use_Schedule
        '
        Me.NumericUpDown_Use_Schedule.Location = New System.Drawing.Point(580, 10)
        Me.NumericUpDown_Use_Schedule.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Use_Schedule.Name = "NumericUpDown_Use_Schedule"
        Me.NumericUpDown_Use_Schedule.Size = New System.Drawing.Size(88, 23)
        Me.NumericUpDown_Use_Schedule.TabIndex = 53
        '
        'Label_Use_Schedule
        '
        Me.Label_Use_Schedule.AutoSize = True
        Me.Label_Use_Schedule.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_Use_Schedule.Location = New System.Drawing.Point(450, 13)
        Me.Label_Use_Schedule.Name = "Label_Use_Schedule"
        Me.Label_Use_Schedule.Size = New System.Drawing.Size(106, 17)
        Me.Label_Use_Schedule.TabIndex = 52
        Me.Label_Use_Schedule.Text = "Use schedule"
        '
        'ComboBox_Current_Feedback
        '
        Me.ComboBox_Current_Feedback.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Current_Feedback.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Current_Feedback.FormattingEnabled = True
        Me.ComboBox_Current_Feedback.Items.AddRange(New Object() {"Primary", "Secondary", "No-coil"})
        Me.ComboBox_Current_Feedback.Location = New System.Drawing.Point(175, 185)
        Me.ComboBox_Current_Feedback.Name = "ComboBox_Current_Feedback"
        Me.ComboBox_Current_Feedback.Size = New System.Drawing.Size(150, 24)
        Me.ComboBox_Current_Feedback.TabIndex = 51
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label149.Location = New System.Drawing.Point(27, 188)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(133, 17)
        Me.Label149.TabIndex = 50
        Me.Label149.Text = "Current feedback"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label74.Location = New System.Drawing.Point(318, 378)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(70, 17)
        Me.Label74.TabIndex = 46
        Me.Label74.Text = "Seconds"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label73.Location = New System.Drawing.Point(674, 45)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(21, 17)
        Me.Label73.TabIndex = 45
        Me.Label73.Text = "%"
        '
        'NumericUpDown_Contactor_Off_Delay
        '
        Me.NumericUpDown_Contactor_Off_Delay.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown_Contactor_Off_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown_Contactor_Off_Delay.Location = New System.Drawing.Point(216, 375)
        Me.NumericUpDown_Contactor_Off_Delay.Maximum = New Decimal(New Integer() {199, 0, 0, 0})
        Me.NumericUpDown_Contactor_Off_Delay.Name = "NumericUpDown_Contactor_Off_Delay"
        Me.NumericUpDown_Contactor_Off_Delay.Size = New System.Drawing.Size(95, 23)
        Me.NumericUpDown_Contactor_Off_Delay.TabIndex = 42
        Me.NumericUpDown_Contactor_Off_Delay.Value = New Decimal(New Integer() {199, 0, 0, 0})
        '
        'NumericUpDown_Heat_Offset_Limit
        '
        Me.NumericUpDown_Heat_Offset_Limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown_Heat_Offset_Limit.Location = New System.Drawing.Point(600, 45)
        Me.NumericUpDown_Heat_Offset_Limit.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown_Heat_Offset_Limit.Name = "NumericUpDown_Heat_Offset_Limit"
        Me.NumericUpDown_Heat_Offset_Limit.Size = New System.Drawing.Size(65, 23)
        Me.NumericUpDown_Heat_Offset_Limit.TabIndex = 41
        '
        'ComboBox_Beat_Mode
        '
        Me.ComboBox_Beat_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Beat_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Beat_Mode.FormattingEnabled = True
        Me.ComboBox_Beat_Mode.Items.AddRange(New Object() {"Non beat", "Beat during squeeze", "Beat during squeeze + weld", "Allow Wait-here mode"})
        Me.ComboBox_Beat_Mode.Location = New System.Drawing.Point(175, 335)
        Me.ComboBox_Beat_Mode.Name = "ComboBox_Beat_Mode"
        Me.ComboBox_Beat_Mode.Size = New System.Drawing.Size(223, 24)
        Me.ComboBox_Beat_Mode.TabIndex = 32
        '
        'ComboBox_Half_Cycle
        '
        Me.ComboBox_Half_Cycle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Half_Cycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Half_Cycle.FormattingEnabled = True
        Me.ComboBox_Half_Cycle.Items.AddRange(New Object() {"Off", "Positive ", "Negative", "Alternate"})
        Me.ComboBox_Half_Cycle.Location = New System.Drawing.Point(177, 445)
        Me.ComboBox_Half_Cycle.Name = "ComboBox_Half_Cycle"
        Me.ComboBox_Half_Cycle.Size = New System.Drawing.Size(134, 24)
        Me.ComboBox_Half_Cycle.TabIndex = 30
        '
        'ComboBox_87_Delay
        '
        Me.ComboBox_87_Delay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_87_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_87_Delay.FormattingEnabled = True
        Me.ComboBox_87_Delay.Items.AddRange(New Object() {"Disable", "Enable"})
        Me.ComboBox_87_Delay.Location = New System.Drawing.Point(177, 410)
        Me.ComboBox_87_Delay.Name = "ComboBox_87_Delay"
        Me.ComboBox_87_Delay.Size = New System.Drawing.Size(134, 24)
        Me.ComboBox_87_Delay.TabIndex = 29
        '
        'ComboBox_Schedule_Select
        '
        Me.ComboBox_Schedule_Select.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Schedule_Select.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Schedule_Select.FormattingEnabled = True
        Me.ComboBox_Schedule_Select.Items.AddRange(New Object() {"Internal", "External"})
        Me.ComboBox_Schedule_Select.Location = New System.Drawing.Point(175, 115)
        Me.ComboBox_Schedule_Select.Name = "ComboBox_Schedule_Select"
        Me.ComboBox_Schedule_Select.Size = New System.Drawing.Size(150, 24)
        Me.ComboBox_Schedule_Select.TabIndex = 24
        '
        'ComboBox_On_Fault
        '
        Me.ComboBox_On_Fault.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_On_Fault.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_On_Fault.FormattingEnabled = True
        Me.ComboBox_On_Fault.Items.AddRange(New Object() {"Continue", "Stop", "Head lock"})
        Me.ComboBox_On_Fault.Location = New System.Drawing.Point(175, 80)
        Me.ComboBox_On_Fault.Name = "ComboBox_On_Fault"
        Me.ComboBox_On_Fault.Size = New System.Drawing.Size(150, 24)
        Me.ComboBox_On_Fault.TabIndex = 23
        '
        'ComboBox_Retract_Mode
        '
        Me.ComboBox_Retract_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Retract_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Retract_Mode.FormattingEnabled = True
        Me.ComboBox_Retract_Mode.Items.AddRange(New Object() {"Off", "Maintained", "Momentary"})
        Me.ComboBox_Retract_Mode.Location = New System.Drawing.Point(175, 45)
        Me.ComboBox_Retract_Mode.Name = "ComboBox_Retract_Mode"
        Me.ComboBox_Retract_Mode.Size = New System.Drawing.Size(150, 24)
        Me.ComboBox_Retract_Mode.TabIndex = 22
        '
        'ComboBox_Weld_Mode
        '
        Me.ComboBox_Weld_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Weld_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Weld_Mode.FormattingEnabled = True
        Me.ComboBox_Weld_Mode.Items.AddRange(New Object() {"Spot  mode", "Seam mode 1", "Seam mode 2"})
        Me.ComboBox_Weld_Mode.Location = New System.Drawing.Point(175, 10)
        Me.ComboBox_Weld_Mode.Name = "ComboBox_Weld_Mode"
        Me.ComboBox_Weld_Mode.Size = New System.Drawing.Size(150, 24)
        Me.ComboBox_Weld_Mode.TabIndex = 21
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label71.Location = New System.Drawing.Point(28, 338)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(85, 17)
        Me.Label71.TabIndex = 16
        Me.Label71.Text = "Beat mode"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label62.Location = New System.Drawing.Point(27, 118)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(123, 17)
        Me.Label62.TabIndex = 9
        Me.Label62.Text = "Schedule select"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label63.Location = New System.Drawing.Point(27, 83)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(75, 17)
        Me.Label63.TabIndex = 8
        Me.Label63.Text = "On error "
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.Location = New System.Drawing.Point(27, 48)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(127, 17)
        Me.Label52.TabIndex = 7
        Me.Label52.Text = "Retraction mode"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.Location = New System.Drawing.Point(27, 13)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(88, 17)
        Me.Label53.TabIndex = 6
        Me.Label53.Text = "Weld mode"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label50.Location = New System.Drawing.Point(31, 448)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(123, 17)
        Me.Label50.TabIndex = 3
        Me.Label50.Text = "Half cycle mode"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label51.Location = New System.Drawing.Point(31, 413)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(126, 17)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "87 degree delay"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label49.Location = New System.Drawing.Point(31, 378)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(140, 17)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "Water saver delay"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.Location = New System.Drawing.Point(450, 47)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(144, 17)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Max. current offset"
        '
        'TabPage_IO_Map
        '
        Me.TabPage_IO_Map.Controls.Add(Me.GroupBox5)
        Me.TabPage_IO_Map.Controls.Add(Me.GroupBox4)
        Me.TabPage_IO_Map.Controls.Add(Me.GroupBox3)
        Me.TabPage_IO_Map.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_IO_Map.Name = "TabPage_IO_Map"
    End Sub

End Class
