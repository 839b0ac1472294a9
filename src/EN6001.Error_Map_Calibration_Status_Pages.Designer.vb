Partial Class EN6001
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        Me.ComboBox_Input_01.Items.AddRange(New Object() {"TT1", "2nd stage", "Back step", "PCTR reset"})
        Me.ComboBox_Input_01.Location = New System.Drawing.Point(45, 65)
        Me.ComboBox_Input_01.Name = "ComboBox_Input_01"
        Me.ComboBox_Input_01.Size = New System.Drawing.Size(144, 24)
        Me.ComboBox_Input_01.TabIndex = 160
        '
        'ComboBox_Input_05
        '
        Me.ComboBox_Input_05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Input_05.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Input_05.FormattingEnabled = True
        Me.ComboBox_Input_05.Items.AddRange(New Object() {"Back step", "Sch. select4", "Retraction", "TT1"})
        Me.ComboBox_Input_05.Location = New System.Drawing.Point(45, 185)
        Me.ComboBox_Input_05.Name = "ComboBox_Input_05"
        Me.ComboBox_Input_05.Size = New System.Drawing.Size(144, 24)
        Me.ComboBox_Input_05.TabIndex = 164
        '
        'ComboBox_Input_02
        '
        Me.ComboBox_Input_02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Input_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Input_02.FormattingEnabled = True
        Me.ComboBox_Input_02.Items.AddRange(New Object() {"Edit lock ", "PS1", "Interlock", "WCTR reset"})
        Me.ComboBox_Input_02.Location = New System.Drawing.Point(45, 95)
        Me.ComboBox_Input_02.Name = "ComboBox_Input_02"
        Me.ComboBox_Input_02.Size = New System.Drawing.Size(144, 24)
        Me.ComboBox_Input_02.TabIndex = 161
        '
        'ComboBox_Input_04
        '
        Me.ComboBox_Input_04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Input_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Input_04.FormattingEnabled = True
        Me.ComboBox_Input_04.Items.AddRange(New Object() {"Interlock", "Sch. select2", "Error reset", "PS1"})
        Me.ComboBox_Input_04.Location = New System.Drawing.Point(45, 155)
        Me.ComboBox_Input_04.Name = "ComboBox_Input_04"
        Me.ComboBox_Input_04.Size = New System.Drawing.Size(144, 24)
        Me.ComboBox_Input_04.TabIndex = 163
        '
        'ComboBox_Input_03
        '
        Me.ComboBox_Input_03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Input_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Input_03.FormattingEnabled = True
        Me.ComboBox_Input_03.Items.AddRange(New Object() {"Error reset  ", "Sch. select1", "Stepper seset", "2nd stage"})
        Me.ComboBox_Input_03.Location = New System.Drawing.Point(45, 125)
        Me.ComboBox_Input_03.Name = "ComboBox_Input_03"
        Me.ComboBox_Input_03.Size = New System.Drawing.Size(144, 24)
        Me.ComboBox_Input_03.TabIndex = 162
        '
        'TabPage_Error_Map
        '
        Me.TabPage_Error_Map.Controls.Add(Me.DataGridView_ER_Map)
        Me.TabPage_Error_Map.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Error_Map.Name = "TabPage_Error_Map"
        Me.TabPage_Error_Map.Size = New System.Drawing.Size(992, 546)
        Me.TabPage_Error_Map.TabIndex = 12
        Me.TabPage_Error_Map.Text = "Error Map"
        Me.TabPage_Error_Map.UseVisualStyleBackColor = True
        '
        'DataGridView_ER_Map
        '
        Me.DataGridView_ER_Map.AllowUserToAddRows = False
        Me.DataGridView_ER_Map.AllowUserToDeleteRows = False
        Me.DataGridView_ER_Map.AllowUserToResizeRows = False
        Me.DataGridView_ER_Map.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_ER_Map.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column21, Me.Column22, Me.Column23, Me.Column24})
        Me.DataGridView_ER_Map.Location = New System.Drawing.Point(85, 18)
        Me.DataGridView_ER_Map.Name = "DataGridView_ER_Map"
        Me.DataGridView_ER_Map.RowHeadersVisible = False
        Me.DataGridView_ER_Map.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView_ER_Map.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_ER_Map.Size = New System.Drawing.Size(826, 505)
        Me.DataGridView_ER_Map.TabIndex = 0
        '
        'Column21
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Column21.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column21.HeaderText = "Error "
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        Me.Column21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column21.Width = 250
        '
        'Column22
        '
        Me.Column22.DividerWidth = 3
        Me.Column22.HeaderText = "Output type"
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        Me.Column22.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column22.Width = 150
        '
        'Column23
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column23.HeaderText = "Error"
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        Me.Column23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column23.Width = 250
        '
        'Column24
        '
        Me.Column24.HeaderText = "Output type"
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        Me.Column24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column24.Width = 150
        '
        'TabPage_Calibration
        '
        Me.TabPage_Calibration.Controls.Add(Me.Label13)
        Me.TabPage_Calibration.Controls.Add(Me.NumericUpDown_AC_Line_Scale)
        Me.TabPage_Calibration.Controls.Add(Me.Label19)
        Me.TabPage_Calibration.Controls.Add(Me.Label146)
        Me.TabPage_Calibration.Controls.Add(Me.Label145)
        Me.TabPage_Calibration.Controls.Add(Me.NumericUpDown_Turns_Ratio)
        Me.TabPage_Calibration.Controls.Add(Me.NumericUpDown_Max_Current)
        Me.TabPage_Calibration.Controls.Add(Me.Label144)
        Me.TabPage_Calibration.Controls.Add(Me.NumericUpDown_Coil_Sensitivity)
        Me.TabPage_Calibration.Controls.Add(Me.Label143)
        Me.TabPage_Calibration.Controls.Add(Me.Label142)
        Me.TabPage_Calibration.Controls.Add(Me.Label141)
        Me.TabPage_Calibration.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Calibration.Name = "TabPage_Calibration"
        Me.TabPage_Calibration.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Calibration.Size = New System.Drawing.Size(992, 546)
        Me.TabPage_Calibration.TabIndex = 8
        Me.TabPage_Calibration.Text = "Calibration"
        Me.TabPage_Calibration.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.Location = New System.Drawing.Point(333, 194)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(22, 17)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = ":1"
        '
        'NumericUpDown_AC_Line_Scale
        '
        Me.NumericUpDown_AC_Line_Scale.DecimalPlaces = 2
        Me.NumericUpDown_AC_Line_Scale.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_AC_Line_Scale.Location = New System.Drawing.Point(262, 148)
        Me.NumericUpDown_AC_Line_Scale.Maximum = New Decimal(New Integer() {12, 0, 0, 65536})
        Me.NumericUpDown_AC_Line_Scale.Minimum = New Decimal(New Integer() {8, 0, 0, 65536})
        Me.NumericUpDown_AC_Line_Scale.Name = "NumericUpDown_AC_Line_Scale"
        Me.NumericUpDown_AC_Line_Scale.Size = New System.Drawing.Size(65, 23)
        Me.NumericUpDown_AC_Line_Scale.TabIndex = 19
        Me.NumericUpDown_AC_Line_Scale.Value = New Decimal(New Integer() {10, 0, 0, 65536})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.Location = New System.Drawing.Point(73, 194)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 17)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Turns ratio"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label146.Location = New System.Drawing.Point(333, 148)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(22, 17)
        Me.Label146.TabIndex = 10
        Me.Label146.Text = ":1"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label145.Location = New System.Drawing.Point(410, 102)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(26, 17)
        Me.Label145.TabIndex = 9
        Me.Label145.Text = "kA"
        '
        'NumericUpDown_Turns_Ratio
        '
        Me.NumericUpDown_Turns_Ratio.Location = New System.Drawing.Point(262, 194)
        Me.NumericUpDown_Turns_Ratio.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_Turns_Ratio.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_Turns_Ratio.Name = "NumericUpDown_Turns_Ratio"
        Me.NumericUpDown_Turns_Ratio.Size = New System.Drawing.Size(56, 23)
        Me.NumericUpDown_Turns_Ratio.TabIndex = 8
        Me.NumericUpDown_Turns_Ratio.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDown_Max_Current
        '
        Me.NumericUpDown_Max_Current.Location = New System.Drawing.Point(262, 102)
        Me.NumericUpDown_Max_Current.Name = "NumericUpDown_Max_Current"
        Me.NumericUpDown_Max_Current.Size = New System.Drawing.Size(120, 23)
        Me.NumericUpDown_Max_Current.TabIndex = 7
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label144.Location = New System.Drawing.Point(410, 52)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(53, 17)
        Me.Label144.TabIndex = 6
        Me.Label144.Text = "mV/kA"
        '
        'NumericUpDown_Coil_Sensitivity
        '
        Me.NumericUpDown_Coil_Sensitivity.Location = New System.Drawing.Point(262, 52)
        Me.NumericUpDown_Coil_Sensitivity.Maximum = New Decimal(New Integer() {1540, 0, 0, 0})
        Me.NumericUpDown_Coil_Sensitivity.Name = "NumericUpDown_Coil_Sensitivity"
        Me.NumericUpDown_Coil_Sensitivity.Size = New System.Drawing.Size(120, 23)
        Me.NumericUpDown_Coil_Sensitivity.TabIndex = 5
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label143.Location = New System.Drawing.Point(73, 148)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(160, 17)
        Me.Label143.TabIndex = 3
        Me.Label143.Text = "AC line voltage scale"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label142.Location = New System.Drawing.Point(73, 102)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(173, 17)
        Me.Label142.TabIndex = 2
        Me.Label142.Text = "Max secondary current"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label141.Location = New System.Drawing.Point(73, 55)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(134, 17)
        Me.Label141.TabIndex = 1
        Me.Label141.Text = "Toroid Sensitivity"
        '
        'TabPage_Status
        '
        Me.TabPage_Status.Controls.Add(Me.Panel3)
        Me.TabPage_Status.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Status.Name = "TabPage_Status"
        Me.TabPage_Status.Size = New System.Drawing.Size(992, 546)
        Me.TabPage_Status.TabIndex = 14
        Me.TabPage_Status.Text = "Status"
        Me.TabPage_Status.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label65)
        Me.Panel3.Controls.Add(Me.DataGridView_Signal_Status)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.GroupBox_Control_Status)
        Me.Panel3.Controls.Add(Me.GroupBox18)
        Me.Panel3.Controls.Add(Me.DataGridView_Error_Status)
        Me.Panel3.Controls.Add(Me.GroupBox17)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(992, 575)
        Me.Panel3.TabIndex = 0
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(784, 20)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(174, 20)
        Me.Label65.TabIndex = 186
        Me.Label65.Text = "Control signal status"
        '
        'DataGridView_Signal_Status
        '
        Me.DataGridView_Signal_Status.AllowUserToAddRows = False
        Me.DataGridView_Signal_Status.AllowUserToDeleteRows = False
        Me.DataGridView_Signal_Status.AllowUserToResizeRows = False
        Me.DataGridView_Signal_Status.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Signal_Status.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_Signal_Status.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.DataGridView_Signal_Status.ColumnHeadersHeight = 25
        Me.DataGridView_Signal_Status.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.DataGridView_Signal_Status.Location = New System.Drawing.Point(762, 53)
        Me.DataGridView_Signal_Status.Name = "DataGridView_Signal_Status"
        Me.DataGridView_Signal_Status.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_Signal_Status.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView_Signal_Status.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView_Signal_Status.Size = New System.Drawing.Size(227, 472)
        Me.DataGridView_Signal_Status.TabIndex = 185
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn1.HeaderText = "Signal"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 135
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 135
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn2.FillWeight = 130.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 65
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 65
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(336, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(126, 20)
        Me.Label20.TabIndex = 184
        Me.Label20.Text = "Error message"
        '
        'GroupBox_Control_Status
        '
        Me.GroupBox_Control_Status.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox_Control_Status.Controls.Add(Me.Label_Conduction_Angle_Unit1)
        Me.GroupBox_Control_Status.Controls.Add(Me.Label254)
        Me.GroupBox_Control_Status.Controls.Add(Me.TextBox_Conduction_Angle1)
        Me.GroupBox_Control_Status.Controls.Add(Me.TextBox_Selected_Schedule)
        Me.GroupBox_Control_Status.Controls.Add(Me.Label181)
        Me.GroupBox_Control_Status.Controls.Add(Me.TextBox_Power_Factor_Delay)
        Me.GroupBox_Control_Status.Controls.Add(Me.Label_Conduction_Angle_Unit2)
        Me.GroupBox_Control_Status.Controls.Add(Me.Label189)
        Me.GroupBox_Control_Status.Controls.Add(Me.Label252)
        Me.GroupBox_Control_Status.Controls.Add(Me.TextBox_Conduction_Angle2)
        Me.GroupBox_Control_Status.Controls.Add(Me.Label190)
        Me.GroupBox_Control_Status.Controls.Add(Me.Label148)
        Me.GroupBox_Control_Status.Controls.Add(Me.Label185)
        Me.GroupBox_Control_Status.Controls.Add(Me.Label174)
        Me.GroupBox_Control_Status.Controls.Add(Me.Label184)
        Me.GroupBox_Control_Status.Controls.Add(Me.Label178)
        Me.GroupBox_Control_Status.Controls.Add(Me.Label183)
        Me.GroupBox_Control_Status.Controls.Add(Me.Label179)
        Me.GroupBox_Control_Status.Controls.Add(Me.Label182)
        Me.GroupBox_Control_Status.Controls.Add(Me.TextBox_Averaging_Current1)
        Me.GroupBox_Control_Status.Controls.Add(Me.TextBox_Averaging_PW2)
        Me.GroupBox_Control_Status.Controls.Add(Me.TextBox_Averaging_PW1)
        Me.GroupBox_Control_Status.Controls.Add(Me.TextBox_Averaging_Current2)
        Me.GroupBox_Control_Status.Location = New System.Drawing.Point(9, 20)
        Me.GroupBox_Control_Status.Name = "GroupBox_Control_Status"
        Me.GroupBox_Control_Status.Size = New System.Drawing.Size(215, 386)
        Me.GroupBox_Control_Status.TabIndex = 183
        Me.GroupBox_Control_Status.TabStop = False
        Me.GroupBox_Control_Status.Text = "Control status"
        '
        'Label_Conduction_Angle_Unit1
        '
        Me.Label_Conduction_Angle_Unit1.AutoSize = True
        Me.Label_Conduction_Angle_Unit1.Location = New System.Drawing.Point(169, 231)
        Me.Label_Conduction_Angle_Unit1.Name = "Label_Conduction_Angle_Unit1"
        Me.Label_Conduction_Angle_Unit1.Size = New System.Drawing.Size(19, 17)
        Me.Label_Conduction_Angle_Unit1.TabIndex = 178
        Me.Label_Conduction_Angle_Unit1.Text = "D"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Location = New System.Drawing.Point(169, 117)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(21, 17)
        Me.Label254.TabIndex = 185
        Me.Label254.Text = "%"
        '
        'TextBox_Conduction_Angle1
        '
        Me.TextBox_Conduction_Angle1.Location = New System.Drawing.Point(92, 228)
        Me.TextBox_Conduction_Angle1.Name = "TextBox_Conduction_Angle1"
        Me.TextBox_Conduction_Angle1.ReadOnly = True
        Me.TextBox_Conduction_Angle1.Size = New System.Drawing.Size(71, 23)
        Me.TextBox_Conduction_Angle1.TabIndex = 172
        Me.TextBox_Conduction_Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Selected_Schedule
        '
        Me.TextBox_Selected_Schedule.Location = New System.Drawing.Point(93, 60)
        Me.TextBox_Selected_Schedule.Name = "TextBox_Selected_Schedule"
        Me.TextBox_Selected_Schedule.ReadOnly = True
        Me.TextBox_Selected_Schedule.Size = New System.Drawing.Size(71, 23)
        Me.TextBox_Selected_Schedule.TabIndex = 166
        Me.TextBox_Selected_Schedule.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(10, 204)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(152, 17)
        Me.Label181.TabIndex = 171
        Me.Label181.Text = "Conduction angle1="
        '
        'TextBox_Power_Factor_Delay
        '
        Me.TextBox_Power_Factor_Delay.Location = New System.Drawing.Point(92, 114)
        Me.TextBox_Power_Factor_Delay.Name = "TextBox_Power_Factor_Delay"
        Me.TextBox_Power_Factor_Delay.ReadOnly = True
        Me.TextBox_Power_Factor_Delay.Size = New System.Drawing.Size(71, 23)
        Me.TextBox_Power_Factor_Delay.TabIndex = 174
        Me.TextBox_Power_Factor_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Conduction_Angle_Unit2
        '
        Me.Label_Conduction_Angle_Unit2.AutoSize = True
        Me.Label_Conduction_Angle_Unit2.Location = New System.Drawing.Point(169, 352)
        Me.Label_Conduction_Angle_Unit2.Name = "Label_Conduction_Angle_Unit2"
        Me.Label_Conduction_Angle_Unit2.Size = New System.Drawing.Size(19, 17)
        Me.Label_Conduction_Angle_Unit2.TabIndex = 184
        Me.Label_Conduction_Angle_Unit2.Text = "D"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(11, 36)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(150, 17)
        Me.Label189.TabIndex = 162
        Me.Label189.Text = "Selected schedule="
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Location = New System.Drawing.Point(12, 318)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(152, 17)
        Me.Label252.TabIndex = 183
        Me.Label252.Text = "Conduction angle2="
        '
        'TextBox_Conduction_Angle2
        '
        Me.TextBox_Conduction_Angle2.Location = New System.Drawing.Point(92, 349)
        Me.TextBox_Conduction_Angle2.Name = "TextBox_Conduction_Angle2"
        Me.TextBox_Conduction_Angle2.ReadOnly = True
        Me.TextBox_Conduction_Angle2.Size = New System.Drawing.Size(71, 23)
        Me.TextBox_Conduction_Angle2.TabIndex = 173
        Me.TextBox_Conduction_Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(11, 90)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(152, 17)
        Me.Label190.TabIndex = 181
        Me.Label190.Text = "Power factor delay="
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(11, 147)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(80, 17)
        Me.Label148.TabIndex = 161
        Me.Label148.Text = "Current1="
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(169, 291)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(21, 17)
        Me.Label185.TabIndex = 176
        Me.Label185.Text = "%"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(11, 177)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(108, 17)
        Me.Label174.TabIndex = 162
        Me.Label174.Text = "Pulse width1="
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(169, 177)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(21, 17)
        Me.Label184.TabIndex = 175
        Me.Label184.Text = "%"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(10, 261)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(80, 17)
        Me.Label178.TabIndex = 163
        Me.Label178.Text = "Current2="
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(169, 261)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(26, 17)
        Me.Label183.TabIndex = 174
        Me.Label183.Text = "kA"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(11, 291)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(108, 17)
        Me.Label179.TabIndex = 164
        Me.Label179.Text = "Pulse width2="
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(169, 147)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(26, 17)
        Me.Label182.TabIndex = 173
        Me.Label182.Text = "kA"
        '
        'TextBox_Averaging_Current1
        '
        Me.TextBox_Averaging_Current1.Location = New System.Drawing.Point(92, 144)
        Me.TextBox_Averaging_Current1.Name = "TextBox_Averaging_Current1"
        Me.TextBox_Averaging_Current1.ReadOnly = True
        Me.TextBox_Averaging_Current1.Size = New System.Drawing.Size(71, 23)
        Me.TextBox_Averaging_Current1.TabIndex = 165
        Me.TextBox_Averaging_Current1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Averaging_PW2
        '
        Me.TextBox_Averaging_PW2.Location = New System.Drawing.Point(120, 288)
        Me.TextBox_Averaging_PW2.Name = "TextBox_Averaging_PW2"
        Me.TextBox_Averaging_PW2.ReadOnly = True
        Me.TextBox_Averaging_PW2.Size = New System.Drawing.Size(43, 23)
        Me.TextBox_Averaging_PW2.TabIndex = 168
        Me.TextBox_Averaging_PW2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Averaging_PW1
        '
        Me.TextBox_Averaging_PW1.Location = New System.Drawing.Point(120, 174)
        Me.TextBox_Averaging_PW1.Name = "TextBox_Averaging_PW1"
        Me.TextBox_Averaging_PW1.ReadOnly = True
        Me.TextBox_Averaging_PW1.Size = New System.Drawing.Size(43, 23)
        Me.TextBox_Averaging_PW1.TabIndex = 166
        Me.TextBox_Averaging_PW1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Averaging_Current2
        '
        Me.TextBox_Averaging_Current2.Location = New System.Drawing.Point(92, 258)
        Me.TextBox_Averaging_Current2.Name = "TextBox_Averaging_Current2"
        Me.TextBox_Averaging_Current2.ReadOnly = True
        Me.TextBox_Averaging_Current2.Size = New System.Drawing.Size(71, 23)
        Me.TextBox_Averaging_Current2.TabIndex = 167
        Me.TextBox_Averaging_Current2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox18.Controls.Add(Me.Button_HW_PO4)
        Me.GroupBox18.Controls.Add(Me.Label_HW_PI3)
        Me.GroupBox18.Controls.Add(Me.Button_HW_PO3)
        Me.GroupBox18.Controls.Add(Me.Label_HW_PI4)
        Me.GroupBox18.Controls.Add(Me.Button_HW_PO2)
        Me.GroupBox18.Controls.Add(Me.Label_HW_PI2)
        Me.GroupBox18.Controls.Add(Me.Button_HW_PO1)
        Me.GroupBox18.Controls.Add(Me.Label_HW_PI5)
        Me.GroupBox18.Controls.Add(Me.Button_HW_Valve3)
        Me.GroupBox18.Controls.Add(Me.Label_HW_PI6)
        Me.GroupBox18.Controls.Add(Me.Button_HW_Valve2)
        Me.GroupBox18.Controls.Add(Me.Label_HW_TC1)
        Me.GroupBox18.Controls.Add(Me.Button_HW_Valve1)
        Me.GroupBox18.Controls.Add(Me.Label_HW_STATUS_PI3)
        Me.GroupBox18.Controls.Add(Me.Label_HW_Status_PO4)
        Me.GroupBox18.Controls.Add(Me.Label_HW_STATUS_PI2)
        Me.GroupBox18.Controls.Add(Me.Label_HW_Status_PO3)
        Me.GroupBox18.Controls.Add(Me.Label_HW_STATUS_TC1)
        Me.GroupBox18.Controls.Add(Me.Label_HW_Status_PO2)
        Me.GroupBox18.Controls.Add(Me.Label_HW_STATUS_PI6)
        Me.GroupBox18.Controls.Add(Me.Label_HW_Status_PO1)
        Me.GroupBox18.Controls.Add(Me.Label_HW_STATUS_PI5)
        Me.GroupBox18.Controls.Add(Me.Label_HW_Status_Valve3)
        Me.GroupBox18.Controls.Add(Me.Label_HW_STATUS_PI4)
        Me.GroupBox18.Controls.Add(Me.Label_HW_Status_Valve2)
        Me.GroupBox18.Controls.Add(Me.Button_HW_TC1)
        Me.GroupBox18.Controls.Add(Me.Label_HW_Status_Valve1)
        Me.GroupBox18.Controls.Add(Me.Label_HW_PO4)
        Me.GroupBox18.Controls.Add(Me.Button_HW_PI6)
        Me.GroupBox18.Controls.Add(Me.Label_HW_PO3)
        Me.GroupBox18.Controls.Add(Me.Button_HW_PI5)
        Me.GroupBox18.Controls.Add(Me.Label_HW_PO2)
        Me.GroupBox18.Controls.Add(Me.Button_HW_PI2)
        Me.GroupBox18.Controls.Add(Me.Label_HW_PO1)
        Me.GroupBox18.Controls.Add(Me.Button_HW_PI4)
        Me.GroupBox18.Controls.Add(Me.Label304)
        Me.GroupBox18.Controls.Add(Me.Button_HW_PI3)
        Me.GroupBox18.Controls.Add(Me.Label305)
        Me.GroupBox18.Controls.Add(Me.Button_HW_PI1)
        Me.GroupBox18.Controls.Add(Me.Label306)
        Me.GroupBox18.Controls.Add(Me.Button_HW_NW1)
        Me.GroupBox18.Controls.Add(Me.Button_HW_ES1)
        Me.GroupBox18.Controls.Add(Me.Button_HW_FS2)
        Me.GroupBox18.Controls.Add(Me.Button_HW_FS1)
        Me.GroupBox18.Controls.Add(Me.Label_HW_STATUS_PI1)
        Me.GroupBox18.Controls.Add(Me.Label_HW_Status_NW1)
        Me.GroupBox18.Controls.Add(Me.Label_HW_Status_ES1)
        Me.GroupBox18.Controls.Add(Me.Label_HW_Status_FS2)
        Me.GroupBox18.Controls.Add(Me.Label_HW_Status_FS1)
        Me.GroupBox18.Controls.Add(Me.Label_HW_PI1)
        Me.GroupBox18.Controls.Add(Me.Label_HW_NW1)
        Me.GroupBox18.Controls.Add(Me.Label_HW_ES1)
        Me.GroupBox18.Controls.Add(Me.Label_HW_FS2)
        Me.GroupBox18.Controls.Add(Me.Label_HW_FS1)
        Me.GroupBox18.Location = New System.Drawing.Point(560, 20)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox18.Size = New System.Drawing.Size(195, 505)
        Me.GroupBox18.TabIndex = 182
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Local Input/output"
        '
        'Button_HW_PO4
        '
        Me.Button_HW_PO4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_PO4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_PO4.Location = New System.Drawing.Point(46, 475)
        Me.Button_HW_PO4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_PO4.Name = "Button_HW_PO4"
        Me.Button_HW_PO4.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_PO4.TabIndex = 135
        Me.Button_HW_PO4.TabStop = False
        Me.Button_HW_PO4.UseVisualStyleBackColor = True
        '
        'Label_HW_PI3
        '
        Me.Label_HW_PI3.AutoSize = True
        Me.Label_HW_PI3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_PI3.Location = New System.Drawing.Point(75, 189)
        Me.Label_HW_PI3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_PI3.Name = "Label_HW_PI3"
        Me.Label_HW_PI3.Size = New System.Drawing.Size(41, 13)
        Me.Label_HW_PI3.TabIndex = 153
        Me.Label_HW_PI3.Text = "07: PI3"
        '
        'Button_HW_PO3
        '
        Me.Button_HW_PO3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_PO3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_PO3.Location = New System.Drawing.Point(46, 449)
        Me.Button_HW_PO3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_PO3.Name = "Button_HW_PO3"
        Me.Button_HW_PO3.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_PO3.TabIndex = 134
        Me.Button_HW_PO3.TabStop = False
        Me.Button_HW_PO3.UseVisualStyleBackColor = True
        '
        'Label_HW_PI4
        '
        Me.Label_HW_PI4.AutoSize = True
        Me.Label_HW_PI4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_PI4.Location = New System.Drawing.Point(77, 215)
        Me.Label_HW_PI4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_PI4.Name = "Label_HW_PI4"
        Me.Label_HW_PI4.Size = New System.Drawing.Size(41, 13)
        Me.Label_HW_PI4.TabIndex = 152
        Me.Label_HW_PI4.Text = "08: PI4"
        '
        'Button_HW_PO2
        '
        Me.Button_HW_PO2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_PO2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_PO2.Location = New System.Drawing.Point(46, 423)
        Me.Button_HW_PO2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_PO2.Name = "Button_HW_PO2"
        Me.Button_HW_PO2.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_PO2.TabIndex = 133
        Me.Button_HW_PO2.TabStop = False
        Me.Button_HW_PO2.UseVisualStyleBackColor = True
        '
        'Label_HW_PI2
        '
        Me.Label_HW_PI2.AutoSize = True
        Me.Label_HW_PI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_PI2.Location = New System.Drawing.Point(75, 163)
        Me.Label_HW_PI2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_PI2.Name = "Label_HW_PI2"
        Me.Label_HW_PI2.Size = New System.Drawing.Size(41, 13)
        Me.Label_HW_PI2.TabIndex = 151
        Me.Label_HW_PI2.Text = "06: PI2"
        '
        'Button_HW_PO1
        '
        Me.Button_HW_PO1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_PO1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_PO1.Location = New System.Drawing.Point(46, 397)
        Me.Button_HW_PO1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_PO1.Name = "Button_HW_PO1"
        Me.Button_HW_PO1.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_PO1.TabIndex = 132
        Me.Button_HW_PO1.TabStop = False
        Me.Button_HW_PO1.UseVisualStyleBackColor = True
        '
        'Label_HW_PI5
        '
        Me.Label_HW_PI5.AutoSize = True
        Me.Label_HW_PI5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_PI5.Location = New System.Drawing.Point(75, 241)
        Me.Label_HW_PI5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_PI5.Name = "Label_HW_PI5"
        Me.Label_HW_PI5.Size = New System.Drawing.Size(41, 13)
        Me.Label_HW_PI5.TabIndex = 150
        Me.Label_HW_PI5.Text = "09: PI5"
        '
        'Button_HW_Valve3
        '
        Me.Button_HW_Valve3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_Valve3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_Valve3.Location = New System.Drawing.Point(46, 371)
        Me.Button_HW_Valve3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_Valve3.Name = "Button_HW_Valve3"
        Me.Button_HW_Valve3.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_Valve3.TabIndex = 131
        Me.Button_HW_Valve3.TabStop = False
        Me.Button_HW_Valve3.UseVisualStyleBackColor = True
        '
        'Label_HW_PI6
        '
        Me.Label_HW_PI6.AutoSize = True
        Me.Label_HW_PI6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_PI6.Location = New System.Drawing.Point(75, 267)
        Me.Label_HW_PI6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_PI6.Name = "Label_HW_PI6"
        Me.Label_HW_PI6.Size = New System.Drawing.Size(41, 13)
        Me.Label_HW_PI6.TabIndex = 149
        Me.Label_HW_PI6.Text = "10: PI6"
        '
        'Button_HW_Valve2
        '
        Me.Button_HW_Valve2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_Valve2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_Valve2.Location = New System.Drawing.Point(46, 345)
        Me.Button_HW_Valve2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_Valve2.Name = "Button_HW_Valve2"
        Me.Button_HW_Valve2.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_Valve2.TabIndex = 130
        Me.Button_HW_Valve2.TabStop = False
        Me.Button_HW_Valve2.UseVisualStyleBackColor = True
        '
        'Label_HW_TC1
        '
        Me.Label_HW_TC1.AutoSize = True
        Me.Label_HW_TC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_TC1.Location = New System.Drawing.Point(75, 293)
        Me.Label_HW_TC1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_TC1.Name = "Label_HW_TC1"
        Me.Label_HW_TC1.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_TC1.TabIndex = 148
        Me.Label_HW_TC1.Text = "TC1"
        '
        'Button_HW_Valve1
        '
        Me.Button_HW_Valve1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_Valve1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_Valve1.Location = New System.Drawing.Point(46, 319)
        Me.Button_HW_Valve1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_Valve1.Name = "Button_HW_Valve1"
        Me.Button_HW_Valve1.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_Valve1.TabIndex = 129
        Me.Button_HW_Valve1.TabStop = False
        Me.Button_HW_Valve1.UseVisualStyleBackColor = True
        '
        'Label_HW_STATUS_PI3
        '
        Me.Label_HW_STATUS_PI3.AutoSize = True
        Me.Label_HW_STATUS_PI3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_STATUS_PI3.Location = New System.Drawing.Point(8, 189)
        Me.Label_HW_STATUS_PI3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_STATUS_PI3.Name = "Label_HW_STATUS_PI3"
        Me.Label_HW_STATUS_PI3.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_STATUS_PI3.TabIndex = 147
        Me.Label_HW_STATUS_PI3.Text = "[Off]"
        '
        'Label_HW_Status_PO4
        '
        Me.Label_HW_Status_PO4.AutoSize = True
        Me.Label_HW_Status_PO4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_Status_PO4.Location = New System.Drawing.Point(8, 475)
        Me.Label_HW_Status_PO4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_Status_PO4.Name = "Label_HW_Status_PO4"
        Me.Label_HW_Status_PO4.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_Status_PO4.TabIndex = 54
        Me.Label_HW_Status_PO4.Text = "[Off]"
        '
        'Label_HW_STATUS_PI2
        '
        Me.Label_HW_STATUS_PI2.AutoSize = True
        Me.Label_HW_STATUS_PI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_STATUS_PI2.Location = New System.Drawing.Point(8, 163)
        Me.Label_HW_STATUS_PI2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_STATUS_PI2.Name = "Label_HW_STATUS_PI2"
        Me.Label_HW_STATUS_PI2.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_STATUS_PI2.TabIndex = 146
        Me.Label_HW_STATUS_PI2.Text = "[Off]"
        '
        'Label_HW_Status_PO3
        '
        Me.Label_HW_Status_PO3.AutoSize = True
        Me.Label_HW_Status_PO3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_Status_PO3.Location = New System.Drawing.Point(8, 449)
        Me.Label_HW_Status_PO3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_Status_PO3.Name = "Label_HW_Status_PO3"
        Me.Label_HW_Status_PO3.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_Status_PO3.TabIndex = 53
        Me.Label_HW_Status_PO3.Text = "[Off]"
        '
        'Label_HW_STATUS_TC1
        '
        Me.Label_HW_STATUS_TC1.AutoSize = True
        Me.Label_HW_STATUS_TC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_STATUS_TC1.Location = New System.Drawing.Point(8, 293)
        Me.Label_HW_STATUS_TC1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_STATUS_TC1.Name = "Label_HW_STATUS_TC1"
        Me.Label_HW_STATUS_TC1.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_STATUS_TC1.TabIndex = 145
        Me.Label_HW_STATUS_TC1.Text = "[Off]"
        '
        'Label_HW_Status_PO2
        '
        Me.Label_HW_Status_PO2.AutoSize = True
        Me.Label_HW_Status_PO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_Status_PO2.Location = New System.Drawing.Point(8, 423)
        Me.Label_HW_Status_PO2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_Status_PO2.Name = "Label_HW_Status_PO2"
        Me.Label_HW_Status_PO2.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_Status_PO2.TabIndex = 52
        Me.Label_HW_Status_PO2.Text = "[Off]"
        '
        'Label_HW_STATUS_PI6
        '
        Me.Label_HW_STATUS_PI6.AutoSize = True
        Me.Label_HW_STATUS_PI6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_STATUS_PI6.Location = New System.Drawing.Point(8, 267)
        Me.Label_HW_STATUS_PI6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_STATUS_PI6.Name = "Label_HW_STATUS_PI6"
        Me.Label_HW_STATUS_PI6.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_STATUS_PI6.TabIndex = 143
        Me.Label_HW_STATUS_PI6.Text = "[Off]"
        '
        'Label_HW_Status_PO1
        '
        Me.Label_HW_Status_PO1.AutoSize = True
        Me.Label_HW_Status_PO1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_Status_PO1.Location = New System.Drawing.Point(8, 397)
        Me.Label_HW_Status_PO1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_Status_PO1.Name = "Label_HW_Status_PO1"
        Me.Label_HW_Status_PO1.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_Status_PO1.TabIndex = 51
        Me.Label_HW_Status_PO1.Text = "[Off]"
        '
        'Label_HW_STATUS_PI5
        '
        Me.Label_HW_STATUS_PI5.AutoSize = True
        Me.Label_HW_STATUS_PI5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_STATUS_PI5.Location = New System.Drawing.Point(8, 241)
        Me.Label_HW_STATUS_PI5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_STATUS_PI5.Name = "Label_HW_STATUS_PI5"
        Me.Label_HW_STATUS_PI5.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_STATUS_PI5.TabIndex = 142
        Me.Label_HW_STATUS_PI5.Text = "[Off]"
        '
        'Label_HW_Status_Valve3
        '
        Me.Label_HW_Status_Valve3.AutoSize = True
        Me.Label_HW_Status_Valve3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
