<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_Copy
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.NumericUpDown_Source = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Target = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button_Apply = New System.Windows.Forms.Button
        Me.Button_Close = New System.Windows.Forms.Button
        CType(Me.NumericUpDown_Source, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Target, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(38, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Source"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(38, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Destination"
        '
        'NumericUpDown_Source
        '
        Me.NumericUpDown_Source.Location = New System.Drawing.Point(153, 47)
        Me.NumericUpDown_Source.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Source.Name = "NumericUpDown_Source"
        Me.NumericUpDown_Source.Size = New System.Drawing.Size(93, 20)
        Me.NumericUpDown_Source.TabIndex = 3
        '
        'NumericUpDown_Target
        '
        Me.NumericUpDown_Target.Location = New System.Drawing.Point(153, 99)
        Me.NumericUpDown_Target.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Target.Name = "NumericUpDown_Target"
        Me.NumericUpDown_Target.Size = New System.Drawing.Size(93, 20)
        Me.NumericUpDown_Target.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(35, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Label3"
        '
        'Button_Apply
        '
        Me.Button_Apply.Location = New System.Drawing.Point(153, 165)
        Me.Button_Apply.Name = "Button_Apply"
        Me.Button_Apply.Size = New System.Drawing.Size(74, 25)
        Me.Button_Apply.TabIndex = 6
        Me.Button_Apply.Text = "Apply"
        Me.Button_Apply.UseVisualStyleBackColor = True
        '
        'Button_Close
        '
        Me.Button_Close.Location = New System.Drawing.Point(244, 165)
        Me.Button_Close.Name = "Button_Close"
        Me.Button_Close.Size = New System.Drawing.Size(67, 23)
        Me.Button_Close.TabIndex = 7
        Me.Button_Close.Text = "Close"
        Me.Button_Close.UseVisualStyleBackColor = True
        '
        'Dialog_Copy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(333, 216)
        Me.Controls.Add(Me.Button_Close)
        Me.Controls.Add(Me.Button_Apply)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NumericUpDown_Target)
        Me.Controls.Add(Me.NumericUpDown_Source)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_Copy"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Copy schedule"
        CType(Me.NumericUpDown_Source, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Target, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Source As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Target As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_Apply As System.Windows.Forms.Button
    Friend WithEvents Button_Close As System.Windows.Forms.Button
End Class
