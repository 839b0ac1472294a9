Option Explicit On

Partial Public Class EN6001
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()


        Dim chartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        '
        'NumericUpDown_W1_PW_Low
        '
        Me.NumericUpDown_W1_PW_Low.Name = "NumericUpDown_W1_PW_Low"
        Me.NumericUpDown_W1_PW_Low.Size = New System.Drawing.Size(67, 23)
        Me.NumericUpDown_W1_PW_Low.TabIndex = 134
        '
        'NumericUpDown_W1_PW_High
        '
        Me.NumericUpDown_W1_PW_High.Location = New System.Drawing.Point(60, 50)
        Me.NumericUpDown_W1_PW_High.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_W1_PW_High.Name = "NumericUpDown_W1_PW_High"
        Me.NumericUpDown_W1_PW_High.Size = New System.Drawing.Size(67, 23)
        Me.NumericUpDown_W1_PW_High.TabIndex = 133
        '
        'CheckBox_PW1_Monitor
        '
        Me.CheckBox_PW1_Monitor.AutoSize = True
        Me.CheckBox_PW1_Monitor.Location = New System.Drawing.Point(22, 27)
        Me.CheckBox_PW1_Monitor.Name = "CheckBox_PW1_Monitor"
        Me.CheckBox_PW1_Monitor.Size = New System.Drawing.Size(77, 21)
        Me.CheckBox_PW1_Monitor.TabIndex = 132
        Me.CheckBox_PW1_Monitor.Text = "Enable"
        Me.CheckBox_PW1_Monitor.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 17)
        Me.Label1.TabIndex = 91
        Me.Label1.Text = "Weld1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(166, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 17)
        Me.Label12.TabIndex = 103
        Me.Label12.Text = "Cycles"
        '
        'NumericUpDown_Weld1_Time
        '
        Me.NumericUpDown_Weld1_Time.Location = New System.Drawing.Point(71, 10)
        Me.NumericUpDown_Weld1_Time.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Weld1_Time.Name = "NumericUpDown_Weld1_Time"
        Me.NumericUpDown_Weld1_Time.Size = New System.Drawing.Size(80, 23)
        Me.NumericUpDown_Weld1_Time.TabIndex = 65
        '
        'NumericUpDown_Schedule_Number
        '
        Me.NumericUpDown_Schedule_Number.Location = New System.Drawing.Point(114, 10)
        Me.NumericUpDown_Schedule_Number.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown_Schedule_Number.Name = "NumericUpDown_Schedule_Number"
        Me.NumericUpDown_Schedule_Number.Size = New System.Drawing.Size(56, 23)
        Me.NumericUpDown_Schedule_Number.TabIndex = 119
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(9, 9)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(99, 24)
        Me.Label26.TabIndex = 118
        Me.Label26.Text = "Schedule"
        '
        'TabPage_Counter
        '
        Me.TabPage_Counter.Controls.Add(Me.ComboBox_Weld_Count_ACK_Mode)
        Me.TabPage_Counter.Controls.Add(Me.Label83)
        Me.TabPage_Counter.Controls.Add(Me.CheckBox_Counter_Enable)
        Me.TabPage_Counter.Controls.Add(Me.GroupBox_Weld_Per_Part_Counter)
        Me.TabPage_Counter.Controls.Add(Me.GroupBox_Part_Counter)
        Me.TabPage_Counter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabPage_Counter.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Counter.Name = "TabPage_Counter"
        Me.TabPage_Counter.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Counter.Size = New System.Drawing.Size(992, 546)
        Me.TabPage_Counter.TabIndex = 3
        Me.TabPage_Counter.Text = "Counter"
        Me.TabPage_Counter.UseVisualStyleBackColor = True
        '
        'ComboBox_Weld_Count_ACK_Mode
        '
        Me.ComboBox_Weld_Count_ACK_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Weld_Count_ACK_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Weld_Count_ACK_Mode.FormattingEnabled = True
        Me.ComboBox_Weld_Count_ACK_Mode.Items.AddRange(New Object() {"Auto", "Manual"})
        Me.ComboBox_Weld_Count_ACK_Mode.Location = New System.Drawing.Point(730, 248)
        Me.ComboBox_Weld_Count_ACK_Mode.Name = "ComboBox_Weld_Count_ACK_Mode"
        Me.ComboBox_Weld_Count_ACK_Mode.Size = New System.Drawing.Size(110, 24)
        Me.ComboBox_Weld_Count_ACK_Mode.TabIndex = 24
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label83.Location = New System.Drawing.Point(500, 251)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(213, 17)
        Me.Label83.TabIndex = 23
        Me.Label83.Text = "Weld count acknowledgment"
        '
        'CheckBox_Counter_Enable
        '
        Me.CheckBox_Counter_Enable.AutoSize = True
        Me.CheckBox_Counter_Enable.Location = New System.Drawing.Point(100, 250)
        Me.CheckBox_Counter_Enable.Name = "CheckBox_Counter_Enable"
        Me.CheckBox_Counter_Enable.Size = New System.Drawing.Size(138, 21)
        Me.CheckBox_Counter_Enable.TabIndex = 14
        Me.CheckBox_Counter_Enable.Text = "Counter enable"
        Me.CheckBox_Counter_Enable.UseVisualStyleBackColor = True
        '
        'GroupBox_Weld_Per_Part_Counter
        '
        Me.GroupBox_Weld_Per_Part_Counter.Controls.Add(Me.NumericUpDown_Max_Weld_Count)
        Me.GroupBox_Weld_Per_Part_Counter.Controls.Add(Me.Label263)
        Me.GroupBox_Weld_Per_Part_Counter.Controls.Add(Me.TextBox_Weld_Counter_Count_Done)
        Me.GroupBox_Weld_Per_Part_Counter.Controls.Add(Me.Label262)
        Me.GroupBox_Weld_Per_Part_Counter.Location = New System.Drawing.Point(500, 50)
        Me.GroupBox_Weld_Per_Part_Counter.Name = "GroupBox_Weld_Per_Part_Counter"
        Me.GroupBox_Weld_Per_Part_Counter.Size = New System.Drawing.Size(320, 150)
        Me.GroupBox_Weld_Per_Part_Counter.TabIndex = 13
        Me.GroupBox_Weld_Per_Part_Counter.TabStop = False
        Me.GroupBox_Weld_Per_Part_Counter.Text = "Weld counter (WCTR)"
        '
        'NumericUpDown_Max_Weld_Count
        '
        Me.NumericUpDown_Max_Weld_Count.Location = New System.Drawing.Point(163, 79)
        Me.NumericUpDown_Max_Weld_Count.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Max_Weld_Count.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Max_Weld_Count.Name = "NumericUpDown_Max_Weld_Count"
        Me.NumericUpDown_Max_Weld_Count.Size = New System.Drawing.Size(92, 23)
        Me.NumericUpDown_Max_Weld_Count.TabIndex = 14
        Me.NumericUpDown_Max_Weld_Count.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label263.Location = New System.Drawing.Point(23, 81)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(115, 17)
        Me.Label263.TabIndex = 13
        Me.Label263.Text = "Welds per part"
        '
        'TextBox_Weld_Counter_Count_Done
        '
        Me.TextBox_Weld_Counter_Count_Done.Location = New System.Drawing.Point(165, 27)
        Me.TextBox_Weld_Counter_Count_Done.Name = "TextBox_Weld_Counter_Count_Done"
        Me.TextBox_Weld_Counter_Count_Done.ReadOnly = True
        Me.TextBox_Weld_Counter_Count_Done.Size = New System.Drawing.Size(90, 23)
        Me.TextBox_Weld_Counter_Count_Done.TabIndex = 12
        Me.TextBox_Weld_Counter_Count_Done.TabStop = False
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label262.Location = New System.Drawing.Point(23, 30)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(130, 17)
        Me.Label262.TabIndex = 1
        Me.Label262.Text = "Weld count done"
        '
        'GroupBox_Part_Counter
        '
        Me.GroupBox_Part_Counter.Controls.Add(Me.TextBox_Part_Counter_Count_Done)
        Me.GroupBox_Part_Counter.Controls.Add(Me.Label138)
        Me.GroupBox_Part_Counter.Controls.Add(Me.NumericUpDown_Max_Part_Count)
        Me.GroupBox_Part_Counter.Controls.Add(Me.Label139)
        Me.GroupBox_Part_Counter.Location = New System.Drawing.Point(100, 50)
        Me.GroupBox_Part_Counter.Name = "GroupBox_Part_Counter"
        Me.GroupBox_Part_Counter.Size = New System.Drawing.Size(320, 150)
        Me.GroupBox_Part_Counter.TabIndex = 12
        Me.GroupBox_Part_Counter.TabStop = False
        Me.GroupBox_Part_Counter.Text = "Part counter (PCTR)"
        '
        'TextBox_Part_Counter_Count_Done
        '
        Me.TextBox_Part_Counter_Count_Done.Location = New System.Drawing.Point(163, 32)
        Me.TextBox_Part_Counter_Count_Done.Name = "TextBox_Part_Counter_Count_Done"
        Me.TextBox_Part_Counter_Count_Done.ReadOnly = True
        Me.TextBox_Part_Counter_Count_Done.Size = New System.Drawing.Size(90, 23)
        Me.TextBox_Part_Counter_Count_Done.TabIndex = 11
        Me.TextBox_Part_Counter_Count_Done.TabStop = False
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label138.Location = New System.Drawing.Point(19, 35)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(124, 17)
        Me.Label138.TabIndex = 0
        Me.Label138.Text = "Part count done"
        '
        'NumericUpDown_Max_Part_Count
        '
        Me.NumericUpDown_Max_Part_Count.Location = New System.Drawing.Point(161, 84)
        Me.NumericUpDown_Max_Part_Count.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown_Max_Part_Count.Name = "NumericUpDown_Max_Part_Count"
        Me.NumericUpDown_Max_Part_Count.Size = New System.Drawing.Size(92, 23)
        Me.NumericUpDown_Max_Part_Count.TabIndex = 4
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label139.Location = New System.Drawing.Point(19, 86)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(115, 17)
        Me.Label139.TabIndex = 1
        Me.Label139.Text = "Max part count"
        '
        'TabPage_Stepper
        '
        Me.TabPage_Stepper.AutoScroll = True
        Me.TabPage_Stepper.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage_Stepper.Controls.Add(Me.Label203)
        Me.TabPage_Stepper.Controls.Add(Me.ComboBox_Stepper_Control)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Force9)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Force8)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Force7)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Force6)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Force5)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Force4)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Force3)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Force2)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Force1)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Force0)
        Me.TabPage_Stepper.Controls.Add(Me.Label202)
        Me.TabPage_Stepper.Controls.Add(Me.TextBox_Stepper_Count_Done)
        Me.TabPage_Stepper.Controls.Add(Me.Label191)
        Me.TabPage_Stepper.Controls.Add(Me.Label176)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Prewarm_Count)
        Me.TabPage_Stepper.Controls.Add(Me.Label152)
        Me.TabPage_Stepper.Controls.Add(Me.Chart_Stepper)
        Me.TabPage_Stepper.Controls.Add(Me.Button_Stepper_Preset)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Current9)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Current8)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Current7)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Current6)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Current5)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Current4)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Current3)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Current2)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Current1)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Current0)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Heat9)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Heat8)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Heat7)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Heat6)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Heat5)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Heat4)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Heat3)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Heat2)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Heat1)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Heat0)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Count9)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Count8)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Count7)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Count6)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Count5)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Count4)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Count3)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Count2)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Count1)
        Me.TabPage_Stepper.Controls.Add(Me.NumericUpDown_Stepper_Count0)
        Me.TabPage_Stepper.Controls.Add(Me.Label164)
        Me.TabPage_Stepper.Controls.Add(Me.Label165)
        Me.TabPage_Stepper.Controls.Add(Me.Label166)
        Me.TabPage_Stepper.Controls.Add(Me.Label159)
        Me.TabPage_Stepper.Controls.Add(Me.Label160)
        Me.TabPage_Stepper.Controls.Add(Me.Label161)
        Me.TabPage_Stepper.Controls.Add(Me.Label162)
        Me.TabPage_Stepper.Controls.Add(Me.Label157)
        Me.TabPage_Stepper.Controls.Add(Me.Label158)
        Me.TabPage_Stepper.Controls.Add(Me.Label156)
        Me.TabPage_Stepper.Controls.Add(Me.Label155)
        Me.TabPage_Stepper.Controls.Add(Me.Label154)
        Me.TabPage_Stepper.Controls.Add(Me.Label153)
        Me.TabPage_Stepper.Controls.Add(Me.Label151)
        Me.TabPage_Stepper.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Stepper.Name = "TabPage_Stepper"
        Me.TabPage_Stepper.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Stepper.Size = New System.Drawing.Size(992, 546)
        Me.TabPage_Stepper.TabIndex = 4
        Me.TabPage_Stepper.Text = "Stepper"
        Me.TabPage_Stepper.UseVisualStyleBackColor = True
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(70, 35)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(120, 17)
        Me.Label203.TabIndex = 150
        Me.Label203.Text = "Stepper control"
        '
        'ComboBox_Stepper_Control
        '
        Me.ComboBox_Stepper_Control.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Stepper_Control.FormattingEnabled = True
        Me.ComboBox_Stepper_Control.Items.AddRange(New Object() {"Disable", "Heat/Current"})
        Me.ComboBox_Stepper_Control.Location = New System.Drawing.Point(198, 30)
        Me.ComboBox_Stepper_Control.Name = "ComboBox_Stepper_Control"
        Me.ComboBox_Stepper_Control.Size = New System.Drawing.Size(188, 24)
        Me.ComboBox_Stepper_Control.TabIndex = 149
        '
        'NumericUpDown_Stepper_Force9
        '
        Me.NumericUpDown_Stepper_Force9.Location = New System.Drawing.Point(415, 454)
        Me.NumericUpDown_Stepper_Force9.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown_Stepper_Force9.Name = "NumericUpDown_Stepper_Force9"
        Me.NumericUpDown_Stepper_Force9.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Force9.TabIndex = 71
        Me.NumericUpDown_Stepper_Force9.Visible = False
        '
        'NumericUpDown_Stepper_Force8
        '
        Me.NumericUpDown_Stepper_Force8.Location = New System.Drawing.Point(415, 419)
        Me.NumericUpDown_Stepper_Force8.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown_Stepper_Force8.Name = "NumericUpDown_Stepper_Force8"
        Me.NumericUpDown_Stepper_Force8.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Force8.TabIndex = 70
        Me.NumericUpDown_Stepper_Force8.Visible = False
        '
        'NumericUpDown_Stepper_Force7
        '
        Me.NumericUpDown_Stepper_Force7.Location = New System.Drawing.Point(415, 384)
        Me.NumericUpDown_Stepper_Force7.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown_Stepper_Force7.Name = "NumericUpDown_Stepper_Force7"
        Me.NumericUpDown_Stepper_Force7.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Force7.TabIndex = 69
        Me.NumericUpDown_Stepper_Force7.Visible = False
        '
        'NumericUpDown_Stepper_Force6
        '
        Me.NumericUpDown_Stepper_Force6.Location = New System.Drawing.Point(415, 349)
        Me.NumericUpDown_Stepper_Force6.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown_Stepper_Force6.Name = "NumericUpDown_Stepper_Force6"
        Me.NumericUpDown_Stepper_Force6.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Force6.TabIndex = 68
        Me.NumericUpDown_Stepper_Force6.Visible = False
        '
        'NumericUpDown_Stepper_Force5
        '
        Me.NumericUpDown_Stepper_Force5.Location = New System.Drawing.Point(415, 314)
        Me.NumericUpDown_Stepper_Force5.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown_Stepper_Force5.Name = "NumericUpDown_Stepper_Force5"
        Me.NumericUpDown_Stepper_Force5.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Force5.TabIndex = 67
        Me.NumericUpDown_Stepper_Force5.Visible = False
        '
        'NumericUpDown_Stepper_Force4
        '
        Me.NumericUpDown_Stepper_Force4.Location = New System.Drawing.Point(415, 279)
        Me.NumericUpDown_Stepper_Force4.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown_Stepper_Force4.Name = "NumericUpDown_Stepper_Force4"
        Me.NumericUpDown_Stepper_Force4.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Force4.TabIndex = 66
        Me.NumericUpDown_Stepper_Force4.Visible = False
        '
        'NumericUpDown_Stepper_Force3
        '
        Me.NumericUpDown_Stepper_Force3.Location = New System.Drawing.Point(415, 244)
        Me.NumericUpDown_Stepper_Force3.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown_Stepper_Force3.Name = "NumericUpDown_Stepper_Force3"
        Me.NumericUpDown_Stepper_Force3.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Force3.TabIndex = 65
        Me.NumericUpDown_Stepper_Force3.Visible = False
        '
        'NumericUpDown_Stepper_Force2
        '
        Me.NumericUpDown_Stepper_Force2.Location = New System.Drawing.Point(415, 209)
        Me.NumericUpDown_Stepper_Force2.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown_Stepper_Force2.Name = "NumericUpDown_Stepper_Force2"
        Me.NumericUpDown_Stepper_Force2.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Force2.TabIndex = 64
        Me.NumericUpDown_Stepper_Force2.Visible = False
        '
        'NumericUpDown_Stepper_Force1
        '
        Me.NumericUpDown_Stepper_Force1.Location = New System.Drawing.Point(415, 174)
        Me.NumericUpDown_Stepper_Force1.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown_Stepper_Force1.Name = "NumericUpDown_Stepper_Force1"
        Me.NumericUpDown_Stepper_Force1.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Force1.TabIndex = 63
        Me.NumericUpDown_Stepper_Force1.Visible = False
        '
        'NumericUpDown_Stepper_Force0
        '
        Me.NumericUpDown_Stepper_Force0.Location = New System.Drawing.Point(415, 139)
        Me.NumericUpDown_Stepper_Force0.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown_Stepper_Force0.Name = "NumericUpDown_Stepper_Force0"
        Me.NumericUpDown_Stepper_Force0.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Force0.TabIndex = 62
        Me.NumericUpDown_Stepper_Force0.Visible = False
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(414, 108)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(84, 17)
        Me.Label202.TabIndex = 61
        Me.Label202.Text = "Force  (%)"
        Me.Label202.Visible = False
        '
        'TextBox_Stepper_Count_Done
        '
        Me.TextBox_Stepper_Count_Done.Location = New System.Drawing.Point(478, 33)
        Me.TextBox_Stepper_Count_Done.Name = "TextBox_Stepper_Count_Done"
        Me.TextBox_Stepper_Count_Done.ReadOnly = True
        Me.TextBox_Stepper_Count_Done.Size = New System.Drawing.Size(93, 23)
        Me.TextBox_Stepper_Count_Done.TabIndex = 59
        Me.TextBox_Stepper_Count_Done.TabStop = False
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(822, 37)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(58, 17)
        Me.Label191.TabIndex = 58
        Me.Label191.Text = "Counts"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label176.Location = New System.Drawing.Point(703, 13)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(167, 17)
        Me.Label176.TabIndex = 57
        Me.Label176.Text = "Tip dressing pre-warn"
        '
        'NumericUpDown_Stepper_Prewarm_Count
        '
        Me.NumericUpDown_Stepper_Prewarm_Count.Location = New System.Drawing.Point(706, 33)
        Me.NumericUpDown_Stepper_Prewarm_Count.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Stepper_Prewarm_Count.Name = "NumericUpDown_Stepper_Prewarm_Count"
        Me.NumericUpDown_Stepper_Prewarm_Count.Size = New System.Drawing.Size(96, 23)
        Me.NumericUpDown_Stepper_Prewarm_Count.TabIndex = 56
        Me.NumericUpDown_Stepper_Prewarm_Count.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(69, 108)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(50, 17)
        Me.Label152.TabIndex = 55
        Me.Label152.Text = "Count"
        '
        'Chart_Stepper
        '
        chartArea2.AxisX.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        chartArea2.AxisX.MajorTickMark.Enabled = False
        chartArea2.AxisX.Minimum = 0R
        chartArea2.AxisX.ScaleBreakStyle.StartFromZero = System.Windows.Forms.DataVisualization.Charting.StartFromZero.Yes
        chartArea2.AxisX.Title = "Count"
        chartArea2.AxisX2.Minimum = 0R
        chartArea2.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        chartArea2.AxisY.Maximum = 100.0R
        chartArea2.AxisY.Minimum = 0R
        chartArea2.AxisY2.Maximum = 100.0R
        chartArea2.AxisY2.Minimum = 0R
        chartArea2.AxisY2.Title = "Delta current"
        chartArea2.InnerPlotPosition.Auto = False
        chartArea2.InnerPlotPosition.Height = 86.67812!
        chartArea2.InnerPlotPosition.Width = 86.14986!
        chartArea2.InnerPlotPosition.X = 11.66493!
        chartArea2.InnerPlotPosition.Y = 2.23404!
        chartArea2.Name = "ChartArea1"
        chartArea2.Position.Auto = False
        chartArea2.Position.Height = 94.0!
        chartArea2.Position.Width = 72.07527!
        chartArea2.Position.X = 3.0!
        chartArea2.Position.Y = 3.0!
        Me.Chart_Stepper.ChartAreas.Add(chartArea2)
        legend2.Name = "Legend1"
        legend2.Position.Auto = False
        legend2.Position.Height = 8.333333!
        legend2.Position.Width = 18.92473!
        legend2.Position.X = 78.07527!
        legend2.Position.Y = 3.0!
        Me.Chart_Stepper.Legends.Add(legend2)
        Me.Chart_Stepper.Location = New System.Drawing.Point(520, 65)
        Me.Chart_Stepper.Name = "Chart_Stepper"
        series2.ChartArea = "ChartArea1"
        series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        series2.Color = System.Drawing.Color.Blue
        series2.Legend = "Legend1"
        series2.Name = "Heat"
        series3.ChartArea = "ChartArea1"
        series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        series3.Color = System.Drawing.Color.Lime
        series3.Legend = "Legend1"
        series3.Name = "Current"
        series4.ChartArea = "ChartArea1"
        series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        series4.Color = System.Drawing.Color.Red
        series4.Enabled = False
        series4.Legend = "Legend1"
        series4.Name = "Force"
        Me.Chart_Stepper.Series.Add(series2)
        Me.Chart_Stepper.Series.Add(series3)
        Me.Chart_Stepper.Series.Add(series4)
        Me.Chart_Stepper.Size = New System.Drawing.Size(466, 457)
        Me.Chart_Stepper.TabIndex = 54
        Me.Chart_Stepper.Text = "Chart1"
        '
        'Button_Stepper_Preset
        '
        Me.Button_Stepper_Preset.Location = New System.Drawing.Point(317, 491)
        Me.Button_Stepper_Preset.Name = "Button_Stepper_Preset"
        Me.Button_Stepper_Preset.Size = New System.Drawing.Size(112, 29)
        Me.Button_Stepper_Preset.TabIndex = 53
        Me.Button_Stepper_Preset.Text = "Preset"
        Me.Button_Stepper_Preset.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Stepper_Current9
        '
        Me.NumericUpDown_Stepper_Current9.DecimalPlaces = 2
        Me.NumericUpDown_Stepper_Current9.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current9.Location = New System.Drawing.Point(293, 453)
        Me.NumericUpDown_Stepper_Current9.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current9.Name = "NumericUpDown_Stepper_Current9"
        Me.NumericUpDown_Stepper_Current9.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Current9.TabIndex = 45
        '
        'NumericUpDown_Stepper_Current8
        '
        Me.NumericUpDown_Stepper_Current8.DecimalPlaces = 2
        Me.NumericUpDown_Stepper_Current8.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current8.Location = New System.Drawing.Point(293, 418)
        Me.NumericUpDown_Stepper_Current8.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current8.Name = "NumericUpDown_Stepper_Current8"
        Me.NumericUpDown_Stepper_Current8.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Current8.TabIndex = 44
        '
        'NumericUpDown_Stepper_Current7
        '
        Me.NumericUpDown_Stepper_Current7.DecimalPlaces = 2
        Me.NumericUpDown_Stepper_Current7.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current7.Location = New System.Drawing.Point(293, 383)
        Me.NumericUpDown_Stepper_Current7.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current7.Name = "NumericUpDown_Stepper_Current7"
        Me.NumericUpDown_Stepper_Current7.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Current7.TabIndex = 43
        '
        'NumericUpDown_Stepper_Current6
        '
        Me.NumericUpDown_Stepper_Current6.DecimalPlaces = 2
        Me.NumericUpDown_Stepper_Current6.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current6.Location = New System.Drawing.Point(293, 348)
        Me.NumericUpDown_Stepper_Current6.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current6.Name = "NumericUpDown_Stepper_Current6"
        Me.NumericUpDown_Stepper_Current6.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Current6.TabIndex = 42
        '
        'NumericUpDown_Stepper_Current5
        '
        Me.NumericUpDown_Stepper_Current5.DecimalPlaces = 2
        Me.NumericUpDown_Stepper_Current5.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current5.Location = New System.Drawing.Point(293, 313)
        Me.NumericUpDown_Stepper_Current5.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current5.Name = "NumericUpDown_Stepper_Current5"
        Me.NumericUpDown_Stepper_Current5.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Current5.TabIndex = 41
        '
        'NumericUpDown_Stepper_Current4
        '
        Me.NumericUpDown_Stepper_Current4.DecimalPlaces = 2
        Me.NumericUpDown_Stepper_Current4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current4.Location = New System.Drawing.Point(293, 278)
        Me.NumericUpDown_Stepper_Current4.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current4.Name = "NumericUpDown_Stepper_Current4"
        Me.NumericUpDown_Stepper_Current4.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Current4.TabIndex = 40
        '
        'NumericUpDown_Stepper_Current3
        '
        Me.NumericUpDown_Stepper_Current3.DecimalPlaces = 2
        Me.NumericUpDown_Stepper_Current3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current3.Location = New System.Drawing.Point(293, 243)
        Me.NumericUpDown_Stepper_Current3.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current3.Name = "NumericUpDown_Stepper_Current3"
        Me.NumericUpDown_Stepper_Current3.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Current3.TabIndex = 39
        '
        'NumericUpDown_Stepper_Current2
        '
        Me.NumericUpDown_Stepper_Current2.DecimalPlaces = 2
        Me.NumericUpDown_Stepper_Current2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current2.Location = New System.Drawing.Point(293, 208)
        Me.NumericUpDown_Stepper_Current2.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current2.Name = "NumericUpDown_Stepper_Current2"
        Me.NumericUpDown_Stepper_Current2.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Current2.TabIndex = 38
        '
        'NumericUpDown_Stepper_Current1
        '
        Me.NumericUpDown_Stepper_Current1.DecimalPlaces = 2
        Me.NumericUpDown_Stepper_Current1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current1.Location = New System.Drawing.Point(293, 173)
        Me.NumericUpDown_Stepper_Current1.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current1.Name = "NumericUpDown_Stepper_Current1"
        Me.NumericUpDown_Stepper_Current1.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Current1.TabIndex = 37
        '
        'NumericUpDown_Stepper_Current0
        '
        Me.NumericUpDown_Stepper_Current0.DecimalPlaces = 2
        Me.NumericUpDown_Stepper_Current0.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current0.Location = New System.Drawing.Point(293, 138)
        Me.NumericUpDown_Stepper_Current0.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDown_Stepper_Current0.Name = "NumericUpDown_Stepper_Current0"
        Me.NumericUpDown_Stepper_Current0.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Current0.TabIndex = 36
        '
        'NumericUpDown_Stepper_Heat9
        '
        Me.NumericUpDown_Stepper_Heat9.Location = New System.Drawing.Point(171, 453)
        Me.NumericUpDown_Stepper_Heat9.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Stepper_Heat9.Name = "NumericUpDown_Stepper_Heat9"
        Me.NumericUpDown_Stepper_Heat9.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Heat9.TabIndex = 35
        '
        'NumericUpDown_Stepper_Heat8
        '
        Me.NumericUpDown_Stepper_Heat8.Location = New System.Drawing.Point(171, 418)
        Me.NumericUpDown_Stepper_Heat8.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Stepper_Heat8.Name = "NumericUpDown_Stepper_Heat8"
        Me.NumericUpDown_Stepper_Heat8.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Heat8.TabIndex = 34
        '
        'NumericUpDown_Stepper_Heat7
        '
        Me.NumericUpDown_Stepper_Heat7.Location = New System.Drawing.Point(171, 383)
        Me.NumericUpDown_Stepper_Heat7.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Stepper_Heat7.Name = "NumericUpDown_Stepper_Heat7"
        Me.NumericUpDown_Stepper_Heat7.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Heat7.TabIndex = 33
        '
        'NumericUpDown_Stepper_Heat6
        '
        Me.NumericUpDown_Stepper_Heat6.Location = New System.Drawing.Point(171, 348)
        Me.NumericUpDown_Stepper_Heat6.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Stepper_Heat6.Name = "NumericUpDown_Stepper_Heat6"
        Me.NumericUpDown_Stepper_Heat6.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Heat6.TabIndex = 32
        '
        'NumericUpDown_Stepper_Heat5
        '
        Me.NumericUpDown_Stepper_Heat5.Location = New System.Drawing.Point(171, 313)
        Me.NumericUpDown_Stepper_Heat5.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Stepper_Heat5.Name = "NumericUpDown_Stepper_Heat5"
        Me.NumericUpDown_Stepper_Heat5.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Heat5.TabIndex = 31
        '
        'NumericUpDown_Stepper_Heat4
        '
        Me.NumericUpDown_Stepper_Heat4.Location = New System.Drawing.Point(171, 278)
        Me.NumericUpDown_Stepper_Heat4.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Stepper_Heat4.Name = "NumericUpDown_Stepper_Heat4"
        Me.NumericUpDown_Stepper_Heat4.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Heat4.TabIndex = 30
        '
        'NumericUpDown_Stepper_Heat3
        '
        Me.NumericUpDown_Stepper_Heat3.Location = New System.Drawing.Point(171, 243)
        Me.NumericUpDown_Stepper_Heat3.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Stepper_Heat3.Name = "NumericUpDown_Stepper_Heat3"
        Me.NumericUpDown_Stepper_Heat3.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Heat3.TabIndex = 29
        '
        'NumericUpDown_Stepper_Heat2
        '
        Me.NumericUpDown_Stepper_Heat2.Location = New System.Drawing.Point(171, 208)
        Me.NumericUpDown_Stepper_Heat2.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Stepper_Heat2.Name = "NumericUpDown_Stepper_Heat2"
        Me.NumericUpDown_Stepper_Heat2.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Heat2.TabIndex = 28
        '
        'NumericUpDown_Stepper_Heat1
        '
        Me.NumericUpDown_Stepper_Heat1.Location = New System.Drawing.Point(171, 173)
        Me.NumericUpDown_Stepper_Heat1.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Stepper_Heat1.Name = "NumericUpDown_Stepper_Heat1"
        Me.NumericUpDown_Stepper_Heat1.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Heat1.TabIndex = 27
        '
        'NumericUpDown_Stepper_Heat0
        '
        Me.NumericUpDown_Stepper_Heat0.Location = New System.Drawing.Point(171, 138)
        Me.NumericUpDown_Stepper_Heat0.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Stepper_Heat0.Name = "NumericUpDown_Stepper_Heat0"
        Me.NumericUpDown_Stepper_Heat0.Size = New System.Drawing.Size(93, 23)
        Me.NumericUpDown_Stepper_Heat0.TabIndex = 26
        '
        'NumericUpDown_Stepper_Count9
        '
        Me.NumericUpDown_Stepper_Count9.Location = New System.Drawing.Point(61, 454)
        Me.NumericUpDown_Stepper_Count9.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Stepper_Count9.Name = "NumericUpDown_Stepper_Count9"
        Me.NumericUpDown_Stepper_Count9.Size = New System.Drawing.Size(81, 23)
        Me.NumericUpDown_Stepper_Count9.TabIndex = 25
        '
        'NumericUpDown_Stepper_Count8
        '
        Me.NumericUpDown_Stepper_Count8.Location = New System.Drawing.Point(61, 419)
        Me.NumericUpDown_Stepper_Count8.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Stepper_Count8.Name = "NumericUpDown_Stepper_Count8"
        Me.NumericUpDown_Stepper_Count8.Size = New System.Drawing.Size(81, 23)
        Me.NumericUpDown_Stepper_Count8.TabIndex = 24
        '
        'NumericUpDown_Stepper_Count7
        '
        Me.NumericUpDown_Stepper_Count7.Location = New System.Drawing.Point(61, 384)
        Me.NumericUpDown_Stepper_Count7.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Stepper_Count7.Name = "NumericUpDown_Stepper_Count7"
        Me.NumericUpDown_Stepper_Count7.Size = New System.Drawing.Size(81, 23)
        Me.NumericUpDown_Stepper_Count7.TabIndex = 23
        '
        'NumericUpDown_Stepper_Count6
        '
        Me.NumericUpDown_Stepper_Count6.Location = New System.Drawing.Point(61, 349)
        Me.NumericUpDown_Stepper_Count6.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Stepper_Count6.Name = "NumericUpDown_Stepper_Count6"
        Me.NumericUpDown_Stepper_Count6.Size = New System.Drawing.Size(81, 23)
        Me.NumericUpDown_Stepper_Count6.TabIndex = 22
        '
        'NumericUpDown_Stepper_Count5
        '
        Me.NumericUpDown_Stepper_Count5.Location = New System.Drawing.Point(61, 314)
        Me.NumericUpDown_Stepper_Count5.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Stepper_Count5.Name = "NumericUpDown_Stepper_Count5"
        Me.NumericUpDown_Stepper_Count5.Size = New System.Drawing.Size(81, 23)
        Me.NumericUpDown_Stepper_Count5.TabIndex = 21
        '
        'NumericUpDown_Stepper_Count4
        '
        Me.NumericUpDown_Stepper_Count4.Location = New System.Drawing.Point(61, 279)
        Me.NumericUpDown_Stepper_Count4.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Stepper_Count4.Name = "NumericUpDown_Stepper_Count4"
        Me.NumericUpDown_Stepper_Count4.Size = New System.Drawing.Size(81, 23)
        Me.NumericUpDown_Stepper_Count4.TabIndex = 20
        '
        'NumericUpDown_Stepper_Count3
        '
        Me.NumericUpDown_Stepper_Count3.Location = New System.Drawing.Point(61, 244)
        Me.NumericUpDown_Stepper_Count3.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Stepper_Count3.Name = "NumericUpDown_Stepper_Count3"
        Me.NumericUpDown_Stepper_Count3.Size = New System.Drawing.Size(81, 23)
        Me.NumericUpDown_Stepper_Count3.TabIndex = 19
        '
        'NumericUpDown_Stepper_Count2
        '
        Me.NumericUpDown_Stepper_Count2.Location = New System.Drawing.Point(61, 209)
    End Sub

#End Region

End Class
