<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_exit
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
    Me.Button_Yes = New System.Windows.Forms.Button
    Me.Button_Cancel = New System.Windows.Forms.Button
    Me.Label1 = New System.Windows.Forms.Label
    Me.Button_No = New System.Windows.Forms.Button
    Me.SuspendLayout()
    '
    'Button_Yes
    '
    Me.Button_Yes.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Button_Yes.Location = New System.Drawing.Point(26, 84)
    Me.Button_Yes.Name = "Button_Yes"
    Me.Button_Yes.Size = New System.Drawing.Size(67, 23)
    Me.Button_Yes.TabIndex = 0
    Me.Button_Yes.Text = "Yes"
    '
    'Button_Cancel
    '
    Me.Button_Cancel.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Button_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.Button_Cancel.Location = New System.Drawing.Point(195, 84)
    Me.Button_Cancel.Name = "Button_Cancel"
    Me.Button_Cancel.Size = New System.Drawing.Size(67, 23)
    Me.Button_Cancel.TabIndex = 1
    Me.Button_Cancel.Text = "Cancel"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(22, 27)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(182, 19)
    Me.Label1.TabIndex = 1
    Me.Label1.Text = "Save changes to disk?"
    '
    'Button_No
    '
    Me.Button_No.Location = New System.Drawing.Point(113, 84)
    Me.Button_No.Name = "Button_No"
    Me.Button_No.Size = New System.Drawing.Size(67, 23)
    Me.Button_No.TabIndex = 2
    Me.Button_No.Text = "No"
    Me.Button_No.UseVisualStyleBackColor = True
    '
    'Dialog_exit
    '
    Me.AcceptButton = Me.Button_Yes
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.Button_Cancel
    Me.ClientSize = New System.Drawing.Size(304, 146)
    Me.Controls.Add(Me.Button_No)
    Me.Controls.Add(Me.Button_Cancel)
    Me.Controls.Add(Me.Button_Yes)
    Me.Controls.Add(Me.Label1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "Dialog_exit"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "DRADEVIA"
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Button_Yes As System.Windows.Forms.Button
  Friend WithEvents Button_Cancel As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Button_No As System.Windows.Forms.Button
End Class
