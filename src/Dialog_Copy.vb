''' <summary>
''' Copies the entries of one schedule into another. The two spin boxes keep Source_Number and
''' Target_Number in step and enable Apply only while the two differ. Apply copies slots 0 through
''' 47 of the source row of Schedule_data into the target row. If EN6001 is currently showing the
''' target schedule, Apply then reloads that page.
''' </summary>
Public Class Dialog_Copy
    Dim Source_Number As Integer
    Dim Target_Number As Integer
    Dim i As Integer

    Private Sub Dialog_Copy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NumericUpDown_Source.Value = 0
        NumericUpDown_Target.Value = 1
        Button_Apply.Enabled = True
        ' The fields are read back here because ValueChanged does not fire when the assigned value
        ' equals the current one, which could leave a field unset.
        Source_Number = Convert.ToInt32(NumericUpDown_Source.Value)
        Target_Number = Convert.ToInt32(NumericUpDown_Target.Value)
        Label3.Text = "Select source and destination schedule, then click Apply"
    End Sub

    Private Sub NumericUpDown_Source_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Source.ValueChanged
        Source_Number = Convert.ToInt32(NumericUpDown_Source.Value)
        Label3.Text = "Select source and destination schedule, then click Apply"
        ' Apply stays disabled while both numbers match, for example source 2 and target 2, since
        ' copying a schedule onto itself changes nothing.
        If Source_Number <> Target_Number Then
            Button_Apply.Enabled = True
        Else
            Button_Apply.Enabled = False
        End If
    End Sub

    Private Sub NumericUpDown_Target_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Target.ValueChanged
        Target_Number = Convert.ToInt32(NumericUpDown_Target.Value)
        Label3.Text = "Select source and destination schedule, then click Apply"
        If Source_Number <> Target_Number Then
            Button_Apply.Enabled = True
        Else
            Button_Apply.Enabled = False
        End If
    End Sub

    Private Sub Button_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Apply.Click
        If Source_Number <> Target_Number Then

            Label3.Text = "Done"
            i = 0
            ' Do...Loop While runs the body before testing, so indices 0 through 47 are copied, 48
            ' entries in all.
            Do
                Schedule_data(Target_Number, i) = Schedule_data(Source_Number, i)
                i += 1
            Loop While i <= 47

            ' The page is reloaded only when the main form shows the overwritten schedule, so the
            ' display matches the copied data.
            If Target_Number = EN6001.NumericUpDown_Schedule_Number.Value Then
                Load_Schedule_Page(EN6001, CShort(Target_Number))
            End If
            ' Apply stays off until either spin box changes again.
            Button_Apply.Enabled = False

        End If
    End Sub

    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close.Click
        Me.Close()
    End Sub
End Class
