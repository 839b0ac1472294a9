''' <summary>
''' Asks a three-way exit question; each button stores Yes, No or Cancel in DialogResult and then
''' closes the form.
''' </summary>
Public Class Dialog_exit
  ''' <summary>
  ''' Bound to Button_Yes, so it returns Yes rather than OK.
  ''' </summary>
  Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Yes.Click
    Me.DialogResult = Windows.Forms.DialogResult.Yes
    Me.Close()
  End Sub

  Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
    Me.DialogResult = Windows.Forms.DialogResult.Cancel
    Me.Close()
  End Sub

  Private Sub Button_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_No.Click
    Me.DialogResult = Windows.Forms.DialogResult.No
    Me.Close()
  End Sub
End Class
