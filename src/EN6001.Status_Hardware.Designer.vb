Partial Class EN6001
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.Label_HW_Status_Valve3.Location = New System.Drawing.Point(8, 371)
        Me.Label_HW_Status_Valve3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_Status_Valve3.Name = "Label_HW_Status_Valve3"
        Me.Label_HW_Status_Valve3.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_Status_Valve3.TabIndex = 50
        Me.Label_HW_Status_Valve3.Text = "[Off]"
        '
        'Label_HW_STATUS_PI4
        '
        Me.Label_HW_STATUS_PI4.AutoSize = True
        Me.Label_HW_STATUS_PI4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_STATUS_PI4.Location = New System.Drawing.Point(8, 215)
        Me.Label_HW_STATUS_PI4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_STATUS_PI4.Name = "Label_HW_STATUS_PI4"
        Me.Label_HW_STATUS_PI4.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_STATUS_PI4.TabIndex = 141
        Me.Label_HW_STATUS_PI4.Text = "[Off]"
        '
        'Label_HW_Status_Valve2
        '
        Me.Label_HW_Status_Valve2.AutoSize = True
        Me.Label_HW_Status_Valve2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_Status_Valve2.Location = New System.Drawing.Point(8, 345)
        Me.Label_HW_Status_Valve2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_Status_Valve2.Name = "Label_HW_Status_Valve2"
        Me.Label_HW_Status_Valve2.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_Status_Valve2.TabIndex = 49
        Me.Label_HW_Status_Valve2.Text = "[Off]"
        '
        'Button_HW_TC1
        '
        Me.Button_HW_TC1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_TC1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_TC1.Location = New System.Drawing.Point(45, 293)
        Me.Button_HW_TC1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_TC1.Name = "Button_HW_TC1"
        Me.Button_HW_TC1.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_TC1.TabIndex = 140
        Me.Button_HW_TC1.TabStop = False
        Me.Button_HW_TC1.UseVisualStyleBackColor = True
        '
        'Label_HW_Status_Valve1
        '
        Me.Label_HW_Status_Valve1.AutoSize = True
        Me.Label_HW_Status_Valve1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_Status_Valve1.Location = New System.Drawing.Point(8, 319)
        Me.Label_HW_Status_Valve1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_Status_Valve1.Name = "Label_HW_Status_Valve1"
        Me.Label_HW_Status_Valve1.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_Status_Valve1.TabIndex = 35
        Me.Label_HW_Status_Valve1.Text = "[Off]"
        '
        'Label_HW_PO4
        '
        Me.Label_HW_PO4.AutoSize = True
        Me.Label_HW_PO4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_PO4.Location = New System.Drawing.Point(76, 475)
        Me.Label_HW_PO4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_PO4.Name = "Label_HW_PO4"
        Me.Label_HW_PO4.Size = New System.Drawing.Size(28, 13)
        Me.Label_HW_PO4.TabIndex = 23
        Me.Label_HW_PO4.Text = "PO4"
        '
        'Button_HW_PI6
        '
        Me.Button_HW_PI6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_PI6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_PI6.Location = New System.Drawing.Point(45, 267)
        Me.Button_HW_PI6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_PI6.Name = "Button_HW_PI6"
        Me.Button_HW_PI6.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_PI6.TabIndex = 138
        Me.Button_HW_PI6.TabStop = False
        Me.Button_HW_PI6.UseVisualStyleBackColor = True
        '
        'Label_HW_PO3
        '
        Me.Label_HW_PO3.AutoSize = True
        Me.Label_HW_PO3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_PO3.Location = New System.Drawing.Point(76, 449)
        Me.Label_HW_PO3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_PO3.Name = "Label_HW_PO3"
        Me.Label_HW_PO3.Size = New System.Drawing.Size(28, 13)
        Me.Label_HW_PO3.TabIndex = 22
        Me.Label_HW_PO3.Text = "PO3"
        '
        'Button_HW_PI5
        '
        Me.Button_HW_PI5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_PI5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_PI5.Location = New System.Drawing.Point(45, 241)
        Me.Button_HW_PI5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_PI5.Name = "Button_HW_PI5"
        Me.Button_HW_PI5.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_PI5.TabIndex = 137
        Me.Button_HW_PI5.TabStop = False
        Me.Button_HW_PI5.UseVisualStyleBackColor = True
        '
        'Label_HW_PO2
        '
        Me.Label_HW_PO2.AutoSize = True
        Me.Label_HW_PO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_PO2.Location = New System.Drawing.Point(76, 423)
        Me.Label_HW_PO2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_PO2.Name = "Label_HW_PO2"
        Me.Label_HW_PO2.Size = New System.Drawing.Size(28, 13)
        Me.Label_HW_PO2.TabIndex = 21
        Me.Label_HW_PO2.Text = "PO2"
        '
        'Button_HW_PI2
        '
        Me.Button_HW_PI2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_PI2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_PI2.Location = New System.Drawing.Point(45, 163)
        Me.Button_HW_PI2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_PI2.Name = "Button_HW_PI2"
        Me.Button_HW_PI2.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_PI2.TabIndex = 136
        Me.Button_HW_PI2.TabStop = False
        Me.Button_HW_PI2.UseVisualStyleBackColor = True
        '
        'Label_HW_PO1
        '
        Me.Label_HW_PO1.AutoSize = True
        Me.Label_HW_PO1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_PO1.Location = New System.Drawing.Point(76, 397)
        Me.Label_HW_PO1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_PO1.Name = "Label_HW_PO1"
        Me.Label_HW_PO1.Size = New System.Drawing.Size(28, 13)
        Me.Label_HW_PO1.TabIndex = 20
        Me.Label_HW_PO1.Text = "PO1"
        '
        'Button_HW_PI4
        '
        Me.Button_HW_PI4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_PI4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_PI4.Location = New System.Drawing.Point(45, 215)
        Me.Button_HW_PI4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_PI4.Name = "Button_HW_PI4"
        Me.Button_HW_PI4.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_PI4.TabIndex = 135
        Me.Button_HW_PI4.TabStop = False
        Me.Button_HW_PI4.UseVisualStyleBackColor = True
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.Location = New System.Drawing.Point(76, 371)
        Me.Label304.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(40, 13)
        Me.Label304.TabIndex = 19
        Me.Label304.Text = "Valve3"
        '
        'Button_HW_PI3
        '
        Me.Button_HW_PI3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_PI3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_PI3.Location = New System.Drawing.Point(45, 189)
        Me.Button_HW_PI3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_PI3.Name = "Button_HW_PI3"
        Me.Button_HW_PI3.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_PI3.TabIndex = 134
        Me.Button_HW_PI3.TabStop = False
        Me.Button_HW_PI3.UseVisualStyleBackColor = True
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.Location = New System.Drawing.Point(76, 345)
        Me.Label305.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(40, 13)
        Me.Label305.TabIndex = 18
        Me.Label305.Text = "Valve2"
        '
        'Button_HW_PI1
        '
        Me.Button_HW_PI1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_PI1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_PI1.Location = New System.Drawing.Point(45, 137)
        Me.Button_HW_PI1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_PI1.Name = "Button_HW_PI1"
        Me.Button_HW_PI1.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_PI1.TabIndex = 132
        Me.Button_HW_PI1.TabStop = False
        Me.Button_HW_PI1.UseVisualStyleBackColor = True
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(76, 319)
        Me.Label306.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(40, 13)
        Me.Label306.TabIndex = 17
        Me.Label306.Text = "Valve1"
        '
        'Button_HW_NW1
        '
        Me.Button_HW_NW1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_NW1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_NW1.Location = New System.Drawing.Point(45, 111)
        Me.Button_HW_NW1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_NW1.Name = "Button_HW_NW1"
        Me.Button_HW_NW1.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_NW1.TabIndex = 131
        Me.Button_HW_NW1.TabStop = False
        Me.Button_HW_NW1.UseVisualStyleBackColor = True
        '
        'Button_HW_ES1
        '
        Me.Button_HW_ES1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_ES1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_ES1.Location = New System.Drawing.Point(45, 85)
        Me.Button_HW_ES1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_ES1.Name = "Button_HW_ES1"
        Me.Button_HW_ES1.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_ES1.TabIndex = 130
        Me.Button_HW_ES1.TabStop = False
        Me.Button_HW_ES1.UseVisualStyleBackColor = True
        '
        'Button_HW_FS2
        '
        Me.Button_HW_FS2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_FS2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_FS2.Location = New System.Drawing.Point(45, 59)
        Me.Button_HW_FS2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_FS2.Name = "Button_HW_FS2"
        Me.Button_HW_FS2.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_FS2.TabIndex = 129
        Me.Button_HW_FS2.TabStop = False
        Me.Button_HW_FS2.UseVisualStyleBackColor = True
        '
        'Button_HW_FS1
        '
        Me.Button_HW_FS1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_HW_FS1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HW_FS1.Location = New System.Drawing.Point(45, 33)
        Me.Button_HW_FS1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_HW_FS1.Name = "Button_HW_FS1"
        Me.Button_HW_FS1.Size = New System.Drawing.Size(18, 17)
        Me.Button_HW_FS1.TabIndex = 128
        Me.Button_HW_FS1.TabStop = False
        Me.Button_HW_FS1.UseVisualStyleBackColor = True
        '
        'Label_HW_STATUS_PI1
        '
        Me.Label_HW_STATUS_PI1.AutoSize = True
        Me.Label_HW_STATUS_PI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_STATUS_PI1.Location = New System.Drawing.Point(8, 137)
        Me.Label_HW_STATUS_PI1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_STATUS_PI1.Name = "Label_HW_STATUS_PI1"
        Me.Label_HW_STATUS_PI1.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_STATUS_PI1.TabIndex = 74
        Me.Label_HW_STATUS_PI1.Text = "[Off]"
        '
        'Label_HW_Status_NW1
        '
        Me.Label_HW_Status_NW1.AutoSize = True
        Me.Label_HW_Status_NW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_Status_NW1.Location = New System.Drawing.Point(8, 111)
        Me.Label_HW_Status_NW1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_Status_NW1.Name = "Label_HW_Status_NW1"
        Me.Label_HW_Status_NW1.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_Status_NW1.TabIndex = 73
        Me.Label_HW_Status_NW1.Text = "[Off]"
        '
        'Label_HW_Status_ES1
        '
        Me.Label_HW_Status_ES1.AutoSize = True
        Me.Label_HW_Status_ES1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_Status_ES1.Location = New System.Drawing.Point(8, 85)
        Me.Label_HW_Status_ES1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_Status_ES1.Name = "Label_HW_Status_ES1"
        Me.Label_HW_Status_ES1.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_Status_ES1.TabIndex = 72
        Me.Label_HW_Status_ES1.Text = "[Off]"
        '
        'Label_HW_Status_FS2
        '
        Me.Label_HW_Status_FS2.AutoSize = True
        Me.Label_HW_Status_FS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_Status_FS2.Location = New System.Drawing.Point(8, 59)
        Me.Label_HW_Status_FS2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_Status_FS2.Name = "Label_HW_Status_FS2"
        Me.Label_HW_Status_FS2.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_Status_FS2.TabIndex = 71
        Me.Label_HW_Status_FS2.Text = "[Off]"
        '
        'Label_HW_Status_FS1
        '
        Me.Label_HW_Status_FS1.AutoSize = True
        Me.Label_HW_Status_FS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_Status_FS1.Location = New System.Drawing.Point(8, 33)
        Me.Label_HW_Status_FS1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_Status_FS1.Name = "Label_HW_Status_FS1"
        Me.Label_HW_Status_FS1.Size = New System.Drawing.Size(27, 13)
        Me.Label_HW_Status_FS1.TabIndex = 36
        Me.Label_HW_Status_FS1.Text = "[Off]"
        '
        'Label_HW_PI1
        '
        Me.Label_HW_PI1.AutoSize = True
        Me.Label_HW_PI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_PI1.Location = New System.Drawing.Point(75, 137)
        Me.Label_HW_PI1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_PI1.Name = "Label_HW_PI1"
        Me.Label_HW_PI1.Size = New System.Drawing.Size(41, 13)
        Me.Label_HW_PI1.TabIndex = 21
        Me.Label_HW_PI1.Text = "05: PI1"
        '
        'Label_HW_NW1
        '
        Me.Label_HW_NW1.AutoSize = True
        Me.Label_HW_NW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_NW1.Location = New System.Drawing.Point(75, 111)
        Me.Label_HW_NW1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_NW1.Name = "Label_HW_NW1"
        Me.Label_HW_NW1.Size = New System.Drawing.Size(47, 13)
        Me.Label_HW_NW1.TabIndex = 20
        Me.Label_HW_NW1.Text = "04:NW1"
        '
        'Label_HW_ES1
        '
        Me.Label_HW_ES1.AutoSize = True
        Me.Label_HW_ES1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_ES1.Location = New System.Drawing.Point(75, 85)
        Me.Label_HW_ES1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_ES1.Name = "Label_HW_ES1"
        Me.Label_HW_ES1.Size = New System.Drawing.Size(42, 13)
        Me.Label_HW_ES1.TabIndex = 19
        Me.Label_HW_ES1.Text = "03:ES1"
        '
        'Label_HW_FS2
        '
        Me.Label_HW_FS2.AutoSize = True
        Me.Label_HW_FS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_FS2.Location = New System.Drawing.Point(75, 59)
        Me.Label_HW_FS2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_FS2.Name = "Label_HW_FS2"
        Me.Label_HW_FS2.Size = New System.Drawing.Size(41, 13)
        Me.Label_HW_FS2.TabIndex = 18
        Me.Label_HW_FS2.Text = "02:FS2"
        '
        'Label_HW_FS1
        '
        Me.Label_HW_FS1.AutoSize = True
        Me.Label_HW_FS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HW_FS1.Location = New System.Drawing.Point(75, 33)
        Me.Label_HW_FS1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_HW_FS1.Name = "Label_HW_FS1"
        Me.Label_HW_FS1.Size = New System.Drawing.Size(41, 13)
        Me.Label_HW_FS1.TabIndex = 17
        Me.Label_HW_FS1.Text = "01:FS1"
        '
        'DataGridView_Error_Status
        '
        Me.DataGridView_Error_Status.AllowUserToAddRows = False
        Me.DataGridView_Error_Status.AllowUserToDeleteRows = False
        Me.DataGridView_Error_Status.AllowUserToResizeRows = False
        Me.DataGridView_Error_Status.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Error_Status.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_Error_Status.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.DataGridView_Error_Status.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column16, Me.Column17})
        Me.DataGridView_Error_Status.Location = New System.Drawing.Point(230, 53)
        Me.DataGridView_Error_Status.Name = "DataGridView_Error_Status"
        Me.DataGridView_Error_Status.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_Error_Status.RowHeadersVisible = False
        Me.DataGridView_Error_Status.Size = New System.Drawing.Size(320, 472)
        Me.DataGridView_Error_Status.TabIndex = 154
        '
        'Column16
        '
        Me.Column16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column16.HeaderText = "Error code"
        Me.Column16.MinimumWidth = 95
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column16.Width = 95
        '
        'Column17
        '
        Me.Column17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column17.FillWeight = 130.0!
        Me.Column17.HeaderText = "Description"
        Me.Column17.MinimumWidth = 210
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        Me.Column17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column17.Width = 210
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label_AC_Voltage)
        Me.GroupBox17.Controls.Add(Me.ProgressBar_AC_Voltage)
        Me.GroupBox17.Location = New System.Drawing.Point(8, 427)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox17.Size = New System.Drawing.Size(216, 98)
        Me.GroupBox17.TabIndex = 153
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "AC line "
        '
        'Label_AC_Voltage
        '
        Me.Label_AC_Voltage.AutoSize = True
        Me.Label_AC_Voltage.Location = New System.Drawing.Point(49, 71)
        Me.Label_AC_Voltage.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_AC_Voltage.Name = "Label_AC_Voltage"
        Me.Label_AC_Voltage.Size = New System.Drawing.Size(50, 17)
        Me.Label_AC_Voltage.TabIndex = 23
        Me.Label_AC_Voltage.Text = "480 V"
        '
        'ProgressBar_AC_Voltage
        '
        Me.ProgressBar_AC_Voltage.Location = New System.Drawing.Point(15, 36)
        Me.ProgressBar_AC_Voltage.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressBar_AC_Voltage.Maximum = 850
        Me.ProgressBar_AC_Voltage.Name = "ProgressBar_AC_Voltage"
        Me.ProgressBar_AC_Voltage.Size = New System.Drawing.Size(151, 24)
        Me.ProgressBar_AC_Voltage.Step = 5
        Me.ProgressBar_AC_Voltage.TabIndex = 17
        Me.ProgressBar_AC_Voltage.Value = 480
        '
        'OvalShape_HW_Valve2
        '
        Me.OvalShape_HW_Valve2.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Valve2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Valve2.BorderWidth = 2
        Me.OvalShape_HW_Valve2.Location = New System.Drawing.Point(38, 42)
        Me.OvalShape_HW_Valve2.Name = "OvalShape_HW_Valve2"
        Me.OvalShape_HW_Valve2.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Valve3
        '
        Me.OvalShape_HW_Valve3.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Valve3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Valve3.BorderWidth = 2
        Me.OvalShape_HW_Valve3.Location = New System.Drawing.Point(38, 67)
        Me.OvalShape_HW_Valve3.Name = "OvalShape_HW_Valve3"
        Me.OvalShape_HW_Valve3.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Valve1
        '
        Me.OvalShape_HW_Valve1.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Valve1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Valve1.BorderWidth = 2
        Me.OvalShape_HW_Valve1.Location = New System.Drawing.Point(38, 17)
        Me.OvalShape_HW_Valve1.Name = "OvalShape_HW_Valve1"
        Me.OvalShape_HW_Valve1.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_START2
        '
        Me.OvalShape_HW_START2.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_START2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_START2.BorderWidth = 2
        Me.OvalShape_HW_START2.Location = New System.Drawing.Point(38, 38)
        Me.OvalShape_HW_START2.Name = "OvalShape_HW_START2"
        Me.OvalShape_HW_START2.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_START4
        '
        Me.OvalShape_HW_START4.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_START4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_START4.BorderWidth = 2
        Me.OvalShape_HW_START4.Location = New System.Drawing.Point(38, 88)
        Me.OvalShape_HW_START4.Name = "OvalShape_HW_START4"
        Me.OvalShape_HW_START4.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_START3
        '
        Me.OvalShape_HW_START3.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_START3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_START3.BorderWidth = 2
        Me.OvalShape_HW_START3.Location = New System.Drawing.Point(38, 63)
        Me.OvalShape_HW_START3.Name = "OvalShape_HW_START3"
        Me.OvalShape_HW_START3.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_NW
        '
        Me.OvalShape_HW_NW.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_NW.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_NW.BorderWidth = 2
        Me.OvalShape_HW_NW.Location = New System.Drawing.Point(38, 163)
        Me.OvalShape_HW_NW.Name = "OvalShape_HW_NW"
        Me.OvalShape_HW_NW.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_PS
        '
        Me.OvalShape_HW_PS.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_PS.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_PS.BorderWidth = 2
        Me.OvalShape_HW_PS.Location = New System.Drawing.Point(38, 188)
        Me.OvalShape_HW_PS.Name = "OvalShape_HW_PS"
        Me.OvalShape_HW_PS.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_TLS
        '
        Me.OvalShape_HW_TLS.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_TLS.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_TLS.BorderWidth = 2
        Me.OvalShape_HW_TLS.Location = New System.Drawing.Point(38, 138)
        Me.OvalShape_HW_TLS.Name = "OvalShape_HW_TLS"
        Me.OvalShape_HW_TLS.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_ES
        '
        Me.OvalShape_HW_ES.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_ES.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_ES.BorderWidth = 2
        Me.OvalShape_HW_ES.Location = New System.Drawing.Point(38, 113)
        Me.OvalShape_HW_ES.Name = "OvalShape_HW_ES"
        Me.OvalShape_HW_ES.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_START1
        '
        Me.OvalShape_HW_START1.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_START1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_START1.BorderWidth = 2
        Me.OvalShape_HW_START1.Location = New System.Drawing.Point(38, 15)
        Me.OvalShape_HW_START1.Name = "OvalShape_HW_START1"
        Me.OvalShape_HW_START1.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out36
        '
        Me.OvalShape_HW_Out36.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out36.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out36.BorderWidth = 2
        Me.OvalShape_HW_Out36.Location = New System.Drawing.Point(38, 488)
        Me.OvalShape_HW_Out36.Name = "OvalShape_HW_Out36"
        Me.OvalShape_HW_Out36.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out34
        '
        Me.OvalShape_HW_Out34.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out34.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out34.BorderWidth = 2
        Me.OvalShape_HW_Out34.Location = New System.Drawing.Point(38, 438)
        Me.OvalShape_HW_Out34.Name = "OvalShape_HW_Out34"
        Me.OvalShape_HW_Out34.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out35
        '
        Me.OvalShape_HW_Out35.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out35.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out35.BorderWidth = 2
        Me.OvalShape_HW_Out35.Location = New System.Drawing.Point(38, 463)
        Me.OvalShape_HW_Out35.Name = "OvalShape_HW_Out35"
        Me.OvalShape_HW_Out35.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out33
        '
        Me.OvalShape_HW_Out33.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out33.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out33.BorderWidth = 2
        Me.OvalShape_HW_Out33.Location = New System.Drawing.Point(38, 413)
        Me.OvalShape_HW_Out33.Name = "OvalShape_HW_Out33"
        Me.OvalShape_HW_Out33.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out25
        '
        Me.OvalShape_HW_Out25.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out25.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out25.BorderWidth = 2
        Me.OvalShape_HW_Out25.Location = New System.Drawing.Point(38, 213)
        Me.OvalShape_HW_Out25.Name = "OvalShape_HW_Out25"
        Me.OvalShape_HW_Out25.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out18
        '
        Me.OvalShape_HW_Out18.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out18.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out18.BorderWidth = 2
        Me.OvalShape_HW_Out18.Location = New System.Drawing.Point(38, 38)
        Me.OvalShape_HW_Out18.Name = "OvalShape_HW_Out18"
        Me.OvalShape_HW_Out18.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out20
        '
        Me.OvalShape_HW_Out20.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out20.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out20.BorderWidth = 2
        Me.OvalShape_HW_Out20.Location = New System.Drawing.Point(38, 88)
        Me.OvalShape_HW_Out20.Name = "OvalShape_HW_Out20"
        Me.OvalShape_HW_Out20.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out19
        '
        Me.OvalShape_HW_Out19.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out19.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out19.BorderWidth = 2
        Me.OvalShape_HW_Out19.Location = New System.Drawing.Point(38, 63)
        Me.OvalShape_HW_Out19.Name = "OvalShape_HW_Out19"
        Me.OvalShape_HW_Out19.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out23
        '
        Me.OvalShape_HW_Out23.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out23.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out23.BorderWidth = 2
        Me.OvalShape_HW_Out23.Location = New System.Drawing.Point(38, 163)
        Me.OvalShape_HW_Out23.Name = "OvalShape_HW_Out23"
        Me.OvalShape_HW_Out23.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out24
        '
        Me.OvalShape_HW_Out24.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out24.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out24.BorderWidth = 2
        Me.OvalShape_HW_Out24.Location = New System.Drawing.Point(38, 188)
        Me.OvalShape_HW_Out24.Name = "OvalShape_HW_Out24"
        Me.OvalShape_HW_Out24.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out22
        '
        Me.OvalShape_HW_Out22.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out22.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out22.BorderWidth = 2
        Me.OvalShape_HW_Out22.Location = New System.Drawing.Point(38, 138)
        Me.OvalShape_HW_Out22.Name = "OvalShape_HW_Out22"
        Me.OvalShape_HW_Out22.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out21
        '
        Me.OvalShape_HW_Out21.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out21.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out21.BorderWidth = 2
        Me.OvalShape_HW_Out21.Location = New System.Drawing.Point(38, 113)
        Me.OvalShape_HW_Out21.Name = "OvalShape_HW_Out21"
        Me.OvalShape_HW_Out21.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out29
        '
        Me.OvalShape_HW_Out29.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out29.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out29.BorderWidth = 2
        Me.OvalShape_HW_Out29.Location = New System.Drawing.Point(38, 313)
        Me.OvalShape_HW_Out29.Name = "OvalShape_HW_Out29"
        Me.OvalShape_HW_Out29.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out30
        '
        Me.OvalShape_HW_Out30.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out30.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out30.BorderWidth = 2
        Me.OvalShape_HW_Out30.Location = New System.Drawing.Point(38, 338)
        Me.OvalShape_HW_Out30.Name = "OvalShape_HW_Out30"
        Me.OvalShape_HW_Out30.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out32
        '
        Me.OvalShape_HW_Out32.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out32.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out32.BorderWidth = 2
        Me.OvalShape_HW_Out32.Location = New System.Drawing.Point(38, 388)
        Me.OvalShape_HW_Out32.Name = "OvalShape_HW_Out32"
        Me.OvalShape_HW_Out32.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out31
        '
        Me.OvalShape_HW_Out31.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out31.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out31.BorderWidth = 2
        Me.OvalShape_HW_Out31.Location = New System.Drawing.Point(38, 363)
        Me.OvalShape_HW_Out31.Name = "OvalShape_HW_Out31"
        Me.OvalShape_HW_Out31.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out27
        '
        Me.OvalShape_HW_Out27.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out27.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out27.BorderWidth = 2
        Me.OvalShape_HW_Out27.Location = New System.Drawing.Point(38, 263)
        Me.OvalShape_HW_Out27.Name = "OvalShape_HW_Out27"
        Me.OvalShape_HW_Out27.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out28
        '
        Me.OvalShape_HW_Out28.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out28.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out28.BorderWidth = 2
        Me.OvalShape_HW_Out28.Location = New System.Drawing.Point(38, 288)
        Me.OvalShape_HW_Out28.Name = "OvalShape_HW_Out28"
        Me.OvalShape_HW_Out28.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out26
        '
        Me.OvalShape_HW_Out26.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out26.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out26.BorderWidth = 2
        Me.OvalShape_HW_Out26.Location = New System.Drawing.Point(38, 238)
        Me.OvalShape_HW_Out26.Name = "OvalShape_HW_Out26"
        Me.OvalShape_HW_Out26.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_Out17
        '
        Me.OvalShape_HW_Out17.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_Out17.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_Out17.BorderWidth = 2
        Me.OvalShape_HW_Out17.Location = New System.Drawing.Point(38, 15)
        Me.OvalShape_HW_Out17.Name = "OvalShape_HW_Out17"
        Me.OvalShape_HW_Out17.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_In25
        '
        Me.OvalShape_HW_In25.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In25.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In25.BorderWidth = 2
        Me.OvalShape_HW_In25.Location = New System.Drawing.Point(38, 214)
        Me.OvalShape_HW_In25.Name = "OvalShape_HW_In25"
        Me.OvalShape_HW_In25.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_In18
        '
        Me.OvalShape_HW_In18.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In18.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In18.BorderWidth = 2
        Me.OvalShape_HW_In18.Location = New System.Drawing.Point(38, 40)
        Me.OvalShape_HW_In18.Name = "OvalShape_HW_In18"
        Me.OvalShape_HW_In18.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_In20
        '
        Me.OvalShape_HW_In20.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In20.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In20.BorderWidth = 2
        Me.OvalShape_HW_In20.Location = New System.Drawing.Point(38, 89)
        Me.OvalShape_HW_In20.Name = "OvalShape_HW_In20"
        Me.OvalShape_HW_In20.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_In19
        '
        Me.OvalShape_HW_In19.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In19.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In19.BorderWidth = 2
        Me.OvalShape_HW_In19.Location = New System.Drawing.Point(38, 64)
        Me.OvalShape_HW_In19.Name = "OvalShape_HW_In19"
        Me.OvalShape_HW_In19.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_In23
        '
        Me.OvalShape_HW_In23.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In23.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In23.BorderWidth = 2
        Me.OvalShape_HW_In23.Location = New System.Drawing.Point(38, 164)
        Me.OvalShape_HW_In23.Name = "OvalShape_HW_In23"
        Me.OvalShape_HW_In23.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_In24
        '
        Me.OvalShape_HW_In24.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In24.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In24.BorderWidth = 2
        Me.OvalShape_HW_In24.Location = New System.Drawing.Point(38, 189)
        Me.OvalShape_HW_In24.Name = "OvalShape_HW_In24"
        Me.OvalShape_HW_In24.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape_HW_In22
        '
        Me.OvalShape_HW_In22.BackColor = System.Drawing.Color.Brown
        Me.OvalShape_HW_In22.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape_HW_In22.BorderWidth = 2
    End Sub

End Class
