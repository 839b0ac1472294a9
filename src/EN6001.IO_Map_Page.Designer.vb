Partial Class EN6001
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        '
        'TabPage_IO_Map
        '
        Me.TabPage_IO_Map.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_IO_Map.Size = New System.Drawing.Size(992, 546)
        Me.TabPage_IO_Map.TabIndex = 6
        Me.TabPage_IO_Map.Text = "IO Map"
        Me.TabPage_IO_Map.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_Stepper_RST)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_Escape)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_WCTR_RST)
        Me.GroupBox5.Controls.Add(Me.Label61)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_Edit_Lock)
        Me.GroupBox5.Controls.Add(Me.Label64)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_2nd_Stage)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_Interlock)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_Back_Step)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_TT1)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_Sch_Select32)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_Error_RST)
        Me.GroupBox5.Controls.Add(Me.Label55)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_Sch_Select16)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_PCTR_RST)
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_Sch_Select8)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_Retraction)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_Sch_Select4)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_PS1)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_Sch_Select2)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_FS2)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_Sch_Select1)
        Me.GroupBox5.Controls.Add(Me.Label_Signal_Source_Sch_Select1)
        Me.GroupBox5.Controls.Add(Me.ComboBox_Signal_Source_FS1)
        Me.GroupBox5.Controls.Add(Me.Label_Signal_Source_FS1)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(400, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(547, 476)
        Me.GroupBox5.TabIndex = 169
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Control signal source"
        '
        'ComboBox_Signal_Source_Stepper_RST
        '
        Me.ComboBox_Signal_Source_Stepper_RST.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_Stepper_RST.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_Stepper_RST.FormattingEnabled = True
        Me.ComboBox_Signal_Source_Stepper_RST.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_Stepper_RST.Location = New System.Drawing.Point(426, 155)
        Me.ComboBox_Signal_Source_Stepper_RST.Name = "ComboBox_Signal_Source_Stepper_RST"
        Me.ComboBox_Signal_Source_Stepper_RST.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_Stepper_RST.TabIndex = 258
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(29, 248)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(37, 17)
        Me.Label58.TabIndex = 257
        Me.Label58.Text = "TT1"
        '
        'ComboBox_Signal_Source_Escape
        '
        Me.ComboBox_Signal_Source_Escape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_Escape.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_Escape.FormattingEnabled = True
        Me.ComboBox_Signal_Source_Escape.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_Escape.Location = New System.Drawing.Point(153, 335)
        Me.ComboBox_Signal_Source_Escape.Name = "ComboBox_Signal_Source_Escape"
        Me.ComboBox_Signal_Source_Escape.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_Escape.TabIndex = 256
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(302, 68)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(79, 17)
        Me.Label59.TabIndex = 255
        Me.Label59.Text = "Back step"
        '
        'ComboBox_Signal_Source_WCTR_RST
        '
        Me.ComboBox_Signal_Source_WCTR_RST.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_WCTR_RST.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_WCTR_RST.FormattingEnabled = True
        Me.ComboBox_Signal_Source_WCTR_RST.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_WCTR_RST.Location = New System.Drawing.Point(426, 125)
        Me.ComboBox_Signal_Source_WCTR_RST.Name = "ComboBox_Signal_Source_WCTR_RST"
        Me.ComboBox_Signal_Source_WCTR_RST.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_WCTR_RST.TabIndex = 254
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(302, 158)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(107, 17)
        Me.Label61.TabIndex = 253
        Me.Label61.Text = "Stepper reset"
        '
        'ComboBox_Signal_Source_Edit_Lock
        '
        Me.ComboBox_Signal_Source_Edit_Lock.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_Edit_Lock.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_Edit_Lock.FormattingEnabled = True
        Me.ComboBox_Signal_Source_Edit_Lock.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_Edit_Lock.Location = New System.Drawing.Point(153, 305)
        Me.ComboBox_Signal_Source_Edit_Lock.Name = "ComboBox_Signal_Source_Edit_Lock"
        Me.ComboBox_Signal_Source_Edit_Lock.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_Edit_Lock.TabIndex = 252
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(29, 338)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(66, 17)
        Me.Label64.TabIndex = 251
        Me.Label64.Text = "Escape "
        '
        'ComboBox_Signal_Source_2nd_Stage
        '
        Me.ComboBox_Signal_Source_2nd_Stage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_2nd_Stage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_2nd_Stage.FormattingEnabled = True
        Me.ComboBox_Signal_Source_2nd_Stage.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_2nd_Stage.Location = New System.Drawing.Point(426, 95)
        Me.ComboBox_Signal_Source_2nd_Stage.Name = "ComboBox_Signal_Source_2nd_Stage"
        Me.ComboBox_Signal_Source_2nd_Stage.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_2nd_Stage.TabIndex = 250
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(302, 128)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(95, 17)
        Me.Label44.TabIndex = 249
        Me.Label44.Text = "WCTR reset"
        '
        'ComboBox_Signal_Source_Interlock
        '
        Me.ComboBox_Signal_Source_Interlock.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_Interlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_Interlock.FormattingEnabled = True
        Me.ComboBox_Signal_Source_Interlock.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_Interlock.Location = New System.Drawing.Point(153, 275)
        Me.ComboBox_Signal_Source_Interlock.Name = "ComboBox_Signal_Source_Interlock"
        Me.ComboBox_Signal_Source_Interlock.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_Interlock.TabIndex = 248
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(29, 308)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(70, 17)
        Me.Label45.TabIndex = 247
        Me.Label45.Text = "Edit lock"
        '
        'ComboBox_Signal_Source_Back_Step
        '
        Me.ComboBox_Signal_Source_Back_Step.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_Back_Step.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_Back_Step.FormattingEnabled = True
        Me.ComboBox_Signal_Source_Back_Step.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_Back_Step.Location = New System.Drawing.Point(426, 65)
        Me.ComboBox_Signal_Source_Back_Step.Name = "ComboBox_Signal_Source_Back_Step"
        Me.ComboBox_Signal_Source_Back_Step.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_Back_Step.TabIndex = 246
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(302, 98)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(85, 17)
        Me.Label46.TabIndex = 245
        Me.Label46.Text = "2nd stage "
        '
        'ComboBox_Signal_Source_TT1
        '
        Me.ComboBox_Signal_Source_TT1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_TT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_TT1.FormattingEnabled = True
        Me.ComboBox_Signal_Source_TT1.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_TT1.Location = New System.Drawing.Point(153, 245)
        Me.ComboBox_Signal_Source_TT1.Name = "ComboBox_Signal_Source_TT1"
        Me.ComboBox_Signal_Source_TT1.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_TT1.TabIndex = 244
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(29, 278)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(70, 17)
        Me.Label47.TabIndex = 243
        Me.Label47.Text = "Interlock"
        '
        'ComboBox_Signal_Source_Sch_Select32
        '
        Me.ComboBox_Signal_Source_Sch_Select32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_Sch_Select32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_Sch_Select32.FormattingEnabled = True
        Me.ComboBox_Signal_Source_Sch_Select32.Items.AddRange(New Object() {"Off", "Remote2"})
        Me.ComboBox_Signal_Source_Sch_Select32.Location = New System.Drawing.Point(426, 335)
        Me.ComboBox_Signal_Source_Sch_Select32.Name = "ComboBox_Signal_Source_Sch_Select32"
        Me.ComboBox_Signal_Source_Sch_Select32.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_Sch_Select32.TabIndex = 242
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(302, 338)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(106, 17)
        Me.Label54.TabIndex = 241
        Me.Label54.Text = "Sch. select32"
        '
        'ComboBox_Signal_Source_Error_RST
        '
        Me.ComboBox_Signal_Source_Error_RST.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_Error_RST.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_Error_RST.FormattingEnabled = True
        Me.ComboBox_Signal_Source_Error_RST.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_Error_RST.Location = New System.Drawing.Point(153, 215)
        Me.ComboBox_Signal_Source_Error_RST.Name = "ComboBox_Signal_Source_Error_RST"
        Me.ComboBox_Signal_Source_Error_RST.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_Error_RST.TabIndex = 240
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(29, 218)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(87, 17)
        Me.Label55.TabIndex = 239
        Me.Label55.Text = "Error reset"
        '
        'ComboBox_Signal_Source_Sch_Select16
        '
        Me.ComboBox_Signal_Source_Sch_Select16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_Sch_Select16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_Sch_Select16.FormattingEnabled = True
        Me.ComboBox_Signal_Source_Sch_Select16.Items.AddRange(New Object() {"Off", "Remote2"})
        Me.ComboBox_Signal_Source_Sch_Select16.Location = New System.Drawing.Point(426, 305)
        Me.ComboBox_Signal_Source_Sch_Select16.Name = "ComboBox_Signal_Source_Sch_Select16"
        Me.ComboBox_Signal_Source_Sch_Select16.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_Sch_Select16.TabIndex = 238
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(302, 308)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(106, 17)
        Me.Label56.TabIndex = 237
        Me.Label56.Text = "Sch. select16"
        '
        'ComboBox_Signal_Source_PCTR_RST
        '
        Me.ComboBox_Signal_Source_PCTR_RST.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_PCTR_RST.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_PCTR_RST.FormattingEnabled = True
        Me.ComboBox_Signal_Source_PCTR_RST.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_PCTR_RST.Location = New System.Drawing.Point(153, 185)
        Me.ComboBox_Signal_Source_PCTR_RST.Name = "ComboBox_Signal_Source_PCTR_RST"
        Me.ComboBox_Signal_Source_PCTR_RST.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_PCTR_RST.TabIndex = 236
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(29, 188)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(91, 17)
        Me.Label57.TabIndex = 235
        Me.Label57.Text = "PCTR reset"
        '
        'ComboBox_Signal_Source_Sch_Select8
        '
        Me.ComboBox_Signal_Source_Sch_Select8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_Sch_Select8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_Sch_Select8.FormattingEnabled = True
        Me.ComboBox_Signal_Source_Sch_Select8.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_Sch_Select8.Location = New System.Drawing.Point(426, 275)
        Me.ComboBox_Signal_Source_Sch_Select8.Name = "ComboBox_Signal_Source_Sch_Select8"
        Me.ComboBox_Signal_Source_Sch_Select8.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_Sch_Select8.TabIndex = 234
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(302, 278)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(97, 17)
        Me.Label39.TabIndex = 233
        Me.Label39.Text = "Sch. select8"
        '
        'ComboBox_Signal_Source_Retraction
        '
        Me.ComboBox_Signal_Source_Retraction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_Retraction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_Retraction.FormattingEnabled = True
        Me.ComboBox_Signal_Source_Retraction.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_Retraction.Location = New System.Drawing.Point(153, 155)
        Me.ComboBox_Signal_Source_Retraction.Name = "ComboBox_Signal_Source_Retraction"
        Me.ComboBox_Signal_Source_Retraction.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_Retraction.TabIndex = 232
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(29, 158)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(83, 17)
        Me.Label41.TabIndex = 231
        Me.Label41.Text = "Retraction"
        '
        'ComboBox_Signal_Source_Sch_Select4
        '
        Me.ComboBox_Signal_Source_Sch_Select4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_Sch_Select4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_Sch_Select4.FormattingEnabled = True
        Me.ComboBox_Signal_Source_Sch_Select4.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_Sch_Select4.Location = New System.Drawing.Point(426, 245)
        Me.ComboBox_Signal_Source_Sch_Select4.Name = "ComboBox_Signal_Source_Sch_Select4"
        Me.ComboBox_Signal_Source_Sch_Select4.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_Sch_Select4.TabIndex = 230
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(302, 248)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(97, 17)
        Me.Label42.TabIndex = 229
        Me.Label42.Text = "Sch. select4"
        '
        'ComboBox_Signal_Source_PS1
        '
        Me.ComboBox_Signal_Source_PS1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_PS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_PS1.FormattingEnabled = True
        Me.ComboBox_Signal_Source_PS1.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_PS1.Location = New System.Drawing.Point(153, 125)
        Me.ComboBox_Signal_Source_PS1.Name = "ComboBox_Signal_Source_PS1"
        Me.ComboBox_Signal_Source_PS1.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_PS1.TabIndex = 228
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(29, 128)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(37, 17)
        Me.Label43.TabIndex = 227
        Me.Label43.Text = "PS1"
        '
        'ComboBox_Signal_Source_Sch_Select2
        '
        Me.ComboBox_Signal_Source_Sch_Select2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_Sch_Select2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_Sch_Select2.FormattingEnabled = True
        Me.ComboBox_Signal_Source_Sch_Select2.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_Sch_Select2.Location = New System.Drawing.Point(426, 215)
        Me.ComboBox_Signal_Source_Sch_Select2.Name = "ComboBox_Signal_Source_Sch_Select2"
        Me.ComboBox_Signal_Source_Sch_Select2.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_Sch_Select2.TabIndex = 226
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(302, 218)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(97, 17)
        Me.Label21.TabIndex = 225
        Me.Label21.Text = "Sch. select2"
        '
        'ComboBox_Signal_Source_FS2
        '
        Me.ComboBox_Signal_Source_FS2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_FS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_FS2.FormattingEnabled = True
        Me.ComboBox_Signal_Source_FS2.Items.AddRange(New Object() {"Local", "Remote2"})
        Me.ComboBox_Signal_Source_FS2.Location = New System.Drawing.Point(153, 95)
        Me.ComboBox_Signal_Source_FS2.Name = "ComboBox_Signal_Source_FS2"
        Me.ComboBox_Signal_Source_FS2.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_FS2.TabIndex = 224
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(30, 98)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 17)
        Me.Label22.TabIndex = 223
        Me.Label22.Text = "FS2"
        '
        'ComboBox_Signal_Source_Sch_Select1
        '
        Me.ComboBox_Signal_Source_Sch_Select1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_Sch_Select1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_Sch_Select1.FormattingEnabled = True
        Me.ComboBox_Signal_Source_Sch_Select1.Items.AddRange(New Object() {"PI", "Remote2"})
        Me.ComboBox_Signal_Source_Sch_Select1.Location = New System.Drawing.Point(426, 185)
        Me.ComboBox_Signal_Source_Sch_Select1.Name = "ComboBox_Signal_Source_Sch_Select1"
        Me.ComboBox_Signal_Source_Sch_Select1.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_Sch_Select1.TabIndex = 222
        '
        'Label_Signal_Source_Sch_Select1
        '
        Me.Label_Signal_Source_Sch_Select1.AutoSize = True
        Me.Label_Signal_Source_Sch_Select1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_Signal_Source_Sch_Select1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Signal_Source_Sch_Select1.Location = New System.Drawing.Point(302, 188)
        Me.Label_Signal_Source_Sch_Select1.Name = "Label_Signal_Source_Sch_Select1"
        Me.Label_Signal_Source_Sch_Select1.Size = New System.Drawing.Size(97, 17)
        Me.Label_Signal_Source_Sch_Select1.TabIndex = 221
        Me.Label_Signal_Source_Sch_Select1.Text = "Sch. select1"
        '
        'ComboBox_Signal_Source_FS1
        '
        Me.ComboBox_Signal_Source_FS1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Signal_Source_FS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Signal_Source_FS1.FormattingEnabled = True
        Me.ComboBox_Signal_Source_FS1.Items.AddRange(New Object() {"Local", "Remote2"})
        Me.ComboBox_Signal_Source_FS1.Location = New System.Drawing.Point(153, 65)
        Me.ComboBox_Signal_Source_FS1.Name = "ComboBox_Signal_Source_FS1"
        Me.ComboBox_Signal_Source_FS1.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Signal_Source_FS1.TabIndex = 220
        '
        'Label_Signal_Source_FS1
        '
        Me.Label_Signal_Source_FS1.AutoSize = True
        Me.Label_Signal_Source_FS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_Signal_Source_FS1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Signal_Source_FS1.Location = New System.Drawing.Point(30, 68)
        Me.Label_Signal_Source_FS1.Name = "Label_Signal_Source_FS1"
        Me.Label_Signal_Source_FS1.Size = New System.Drawing.Size(36, 17)
        Me.Label_Signal_Source_FS1.TabIndex = 219
        Me.Label_Signal_Source_FS1.Text = "FS1"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboBox_Output_01)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.ComboBox_Output_02)
        Me.GroupBox4.Controls.Add(Me.ComboBox_Output_03)
        Me.GroupBox4.Controls.Add(Me.ComboBox_Output_04)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(42, 294)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(315, 201)
        Me.GroupBox4.TabIndex = 168
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Programmable output (PO) function"
        '
        'ComboBox_Output_01
        '
        Me.ComboBox_Output_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Output_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Output_01.FormattingEnabled = True
        Me.ComboBox_Output_01.Items.AddRange(New Object() {"ANY error", "Retraction", "Force error", "Major error", "Not used"})
        Me.ComboBox_Output_01.Location = New System.Drawing.Point(61, 65)
        Me.ComboBox_Output_01.Name = "ComboBox_Output_01"
        Me.ComboBox_Output_01.Size = New System.Drawing.Size(135, 24)
        Me.ComboBox_Output_01.TabIndex = 173
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(23, 160)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 17)
        Me.Label24.TabIndex = 104
        Me.Label24.Text = "4"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(23, 130)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(17, 17)
        Me.Label29.TabIndex = 103
        Me.Label29.Text = "3"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(23, 100)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(17, 17)
        Me.Label38.TabIndex = 102
        Me.Label38.Text = "2"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(23, 70)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(17, 17)
        Me.Label40.TabIndex = 101
        Me.Label40.Text = "1"
        '
        'ComboBox_Output_02
        '
        Me.ComboBox_Output_02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Output_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Output_02.FormattingEnabled = True
        Me.ComboBox_Output_02.Items.AddRange(New Object() {"AVC error", "Contactor error", "Step end", "EOS", "Not used"})
        Me.ComboBox_Output_02.Location = New System.Drawing.Point(61, 95)
        Me.ComboBox_Output_02.Name = "ComboBox_Output_02"
        Me.ComboBox_Output_02.Size = New System.Drawing.Size(135, 24)
        Me.ComboBox_Output_02.TabIndex = 174
        '
        'ComboBox_Output_03
        '
        Me.ComboBox_Output_03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Output_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Output_03.FormattingEnabled = True
        Me.ComboBox_Output_03.Items.AddRange(New Object() {"Current error", "ANY error", "Count end", "Water saver", "Not used"})
        Me.ComboBox_Output_03.Location = New System.Drawing.Point(61, 125)
        Me.ComboBox_Output_03.Name = "ComboBox_Output_03"
        Me.ComboBox_Output_03.Size = New System.Drawing.Size(135, 24)
        Me.ComboBox_Output_03.TabIndex = 175
        '
        'ComboBox_Output_04
        '
        Me.ComboBox_Output_04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Output_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Output_04.FormattingEnabled = True
        Me.ComboBox_Output_04.Items.AddRange(New Object() {"Step end", "Current error", "AVC error", "Interlock", "Major error"})
        Me.ComboBox_Output_04.Location = New System.Drawing.Point(61, 155)
        Me.ComboBox_Output_04.Name = "ComboBox_Output_04"
        Me.ComboBox_Output_04.Size = New System.Drawing.Size(135, 24)
        Me.ComboBox_Output_04.TabIndex = 176
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox_Resource06)
        Me.GroupBox3.Controls.Add(Me.Label_Function1)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Resource05)
        Me.GroupBox3.Controls.Add(Me.Label80)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Resource04)
        Me.GroupBox3.Controls.Add(Me.Label81)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Resource03)
        Me.GroupBox3.Controls.Add(Me.Label79)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Resource02)
        Me.GroupBox3.Controls.Add(Me.Label78)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Resource01)
        Me.GroupBox3.Controls.Add(Me.Label77)
        Me.GroupBox3.Controls.Add(Me.Label69)
        Me.GroupBox3.Controls.Add(Me.Label_Input01)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Input_06)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Input_01)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Input_05)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Input_02)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Input_04)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Input_03)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(42, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(315, 254)
        Me.GroupBox3.TabIndex = 167
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Programmable input (PI)"
        '
        'ComboBox_Resource06
        '
        Me.ComboBox_Resource06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Resource06.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Resource06.FormattingEnabled = True
        Me.ComboBox_Resource06.Items.AddRange(New Object() {"Local", "Remote1"})
        Me.ComboBox_Resource06.Location = New System.Drawing.Point(205, 215)
        Me.ComboBox_Resource06.Name = "ComboBox_Resource06"
        Me.ComboBox_Resource06.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Resource06.TabIndex = 223
        '
        'Label_Function1
        '
        Me.Label_Function1.AutoSize = True
        Me.Label_Function1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Function1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Function1.Location = New System.Drawing.Point(69, 39)
        Me.Label_Function1.Name = "Label_Function1"
        Me.Label_Function1.Size = New System.Drawing.Size(79, 20)
        Me.Label_Function1.TabIndex = 213
        Me.Label_Function1.Text = "Function"
        '
        'ComboBox_Resource05
        '
        Me.ComboBox_Resource05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Resource05.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Resource05.FormattingEnabled = True
        Me.ComboBox_Resource05.Items.AddRange(New Object() {"Local", "Remote1"})
        Me.ComboBox_Resource05.Location = New System.Drawing.Point(205, 185)
        Me.ComboBox_Resource05.Name = "ComboBox_Resource05"
        Me.ComboBox_Resource05.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Resource05.TabIndex = 222
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(23, 220)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(17, 17)
        Me.Label80.TabIndex = 106
        Me.Label80.Text = "6"
        '
        'ComboBox_Resource04
        '
        Me.ComboBox_Resource04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Resource04.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Resource04.FormattingEnabled = True
        Me.ComboBox_Resource04.Items.AddRange(New Object() {"Local", "Remote1"})
        Me.ComboBox_Resource04.Location = New System.Drawing.Point(205, 155)
        Me.ComboBox_Resource04.Name = "ComboBox_Resource04"
        Me.ComboBox_Resource04.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Resource04.TabIndex = 221
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(23, 190)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(17, 17)
        Me.Label81.TabIndex = 105
        Me.Label81.Text = "5"
        '
        'ComboBox_Resource03
        '
        Me.ComboBox_Resource03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Resource03.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Resource03.FormattingEnabled = True
        Me.ComboBox_Resource03.Items.AddRange(New Object() {"Local", "Remote1"})
        Me.ComboBox_Resource03.Location = New System.Drawing.Point(205, 125)
        Me.ComboBox_Resource03.Name = "ComboBox_Resource03"
        Me.ComboBox_Resource03.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Resource03.TabIndex = 220
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(23, 160)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(17, 17)
        Me.Label79.TabIndex = 104
        Me.Label79.Text = "4"
        '
        'ComboBox_Resource02
        '
        Me.ComboBox_Resource02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Resource02.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Resource02.FormattingEnabled = True
        Me.ComboBox_Resource02.Items.AddRange(New Object() {"Local", "Remote1"})
        Me.ComboBox_Resource02.Location = New System.Drawing.Point(205, 95)
        Me.ComboBox_Resource02.Name = "ComboBox_Resource02"
        Me.ComboBox_Resource02.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Resource02.TabIndex = 219
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(23, 130)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(17, 17)
        Me.Label78.TabIndex = 103
        Me.Label78.Text = "3"
        '
        'ComboBox_Resource01
        '
        Me.ComboBox_Resource01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Resource01.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Resource01.FormattingEnabled = True
        Me.ComboBox_Resource01.Items.AddRange(New Object() {"Local", "Remote1"})
        Me.ComboBox_Resource01.Location = New System.Drawing.Point(205, 65)
        Me.ComboBox_Resource01.Name = "ComboBox_Resource01"
        Me.ComboBox_Resource01.Size = New System.Drawing.Size(95, 24)
        Me.ComboBox_Resource01.TabIndex = 218
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(23, 100)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(17, 17)
        Me.Label77.TabIndex = 102
        Me.Label77.Text = "2"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(210, 39)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(66, 20)
        Me.Label69.TabIndex = 215
        Me.Label69.Text = "Source"
        '
        'Label_Input01
        '
        Me.Label_Input01.AutoSize = True
        Me.Label_Input01.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_Input01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Input01.Location = New System.Drawing.Point(23, 70)
        Me.Label_Input01.Name = "Label_Input01"
        Me.Label_Input01.Size = New System.Drawing.Size(17, 17)
        Me.Label_Input01.TabIndex = 101
        Me.Label_Input01.Text = "1"
        '
        'ComboBox_Input_06
        '
        Me.ComboBox_Input_06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Input_06.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Input_06.FormattingEnabled = True
        Me.ComboBox_Input_06.Items.AddRange(New Object() {"Stepper reset", "Sch. select8", "Edit lock", "Escape"})
        Me.ComboBox_Input_06.Location = New System.Drawing.Point(45, 215)
        Me.ComboBox_Input_06.Name = "ComboBox_Input_06"
        Me.ComboBox_Input_06.Size = New System.Drawing.Size(144, 24)
        Me.ComboBox_Input_06.TabIndex = 133
        '
        'ComboBox_Input_01
        '
        Me.ComboBox_Input_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Input_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox_Input_01.FormattingEnabled = True
    End Sub
End Class
