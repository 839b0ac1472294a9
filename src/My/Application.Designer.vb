Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.JALDERA.EN6001
        End Sub

    End Class

End Namespace
