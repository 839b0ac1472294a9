''' <summary>
''' Lets the user pick which counters to reset and closes with OK or Cancel in DialogResult. Both
''' check boxes feed one handler that turns their combined state into Counter_Reset_Type, so the
''' code stays in step with whichever box changed last.
''' </summary>
Public Class Dialog_Reset_Counter

  Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
    Me.DialogResult = Windows.Forms.DialogResult.OK
    Me.Close()
  End Sub

  Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
    Me.DialogResult = Windows.Forms.DialogResult.Cancel
    Me.Close()
  End Sub

  ''' <summary>
  ''' Each of the four checked/unchecked pairs maps to one code; for example, PCTR checked and WCTR
  ''' cleared gives 1.
  ''' </summary>
  Private Sub CheckBox_reset_PCTR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_reset_PCTR.CheckedChanged, CheckBox_Reset_WCTR.CheckedChanged
    If Not CheckBox_reset_PCTR.Checked And Not CheckBox_Reset_WCTR.Checked Then
      Counter_Reset_Type = 0  '0==>reset none
    ElseIf CheckBox_reset_PCTR.Checked And Not CheckBox_Reset_WCTR.Checked Then
      Counter_Reset_Type = 1  '1==>reset PCTR
    ElseIf Not CheckBox_reset_PCTR.Checked And CheckBox_Reset_WCTR.Checked Then
      Counter_Reset_Type = 2  '2==>reset WCTR
    ElseIf CheckBox_reset_PCTR.Checked And CheckBox_Reset_WCTR.Checked Then
      Counter_Reset_Type = 3  '3==>reset both PCTR and WCTR
    End If

  End Sub
End Class
