''' <summary>
''' Lets the user pick weld or no weld and reports the pick in State_No_Weld_Setting, while two
''' labels show the current mode from bit &amp;H4 of Error_Flag(3). Load clears both radio buttons
''' and the setting, then starts Timer1, whose ticks keep the labels current. OK turns the radio
''' buttons into the setting.
''' </summary>
Public Class Dialog_Set_Noweld

    Private Sub Dialog_Set_Noweld_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Bit &H4 clear enables the Weld label; bit set enables the No weld label instead.
        If ((Error_Flag(3) And &H4) = (&H0)) Then
            Label_Weld.Text = "Weld"
            Label_Weld.Enabled = True
            Label_NoWeld.Text = "No weld"
            Label_NoWeld.Enabled = False
        Else
            Label_Weld.Text = "Weld"
            Label_Weld.Enabled = False
            Label_NoWeld.Text = "No weld"
            Label_NoWeld.Enabled = True
        End If
        RadioButton_No_Weld.Checked = False
        RadioButton_Weld.Checked = False
        ' Starting at 0 means Cancel leaves no choice recorded.
        State_No_Weld_Setting = 0
        Timer1.Enabled = True
    End Sub

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' Only No weld gives 1 and only Weld gives 2; both or neither give 0.
        If (RadioButton_No_Weld.Checked = True) And (RadioButton_Weld.Checked = False) Then State_No_Weld_Setting = 1
        If (RadioButton_No_Weld.Checked = False) And (RadioButton_Weld.Checked = True) Then State_No_Weld_Setting = 2
        If ((RadioButton_No_Weld.Checked = True) And (RadioButton_Weld.Checked = True)) Then State_No_Weld_Setting = 0
        If ((RadioButton_No_Weld.Checked = False) And (RadioButton_Weld.Checked = False)) Then State_No_Weld_Setting = 0
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The same bit is read again on each tick, so the labels follow changes while the dialog
        ' stays open.
        If ((Error_Flag(3) And &H4) = (&H0)) Then
            Label_Weld.Enabled = True
            Label_NoWeld.Enabled = False
        Else
            Label_Weld.Enabled = False
            Label_NoWeld.Enabled = True
        End If
    End Sub

End Class
