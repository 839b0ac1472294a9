
Public Class CommunicationTests

    Private Function Open_Communication() As Tuple(Of Tasks.Task, Dialog_Set_Communication)
        Dim Unused = Served.Value
        ' A dialog closed after ShowDialog keeps its rows until its next search ends.
        Run(Sub() JALDERA.My.MyProject.Forms.Dialog_Set_Communication.DataGridView_Set_Communication.Rows.Clear())
        ' The running task is kept so each test can Finish it once the dialog is closed with OK or
        ' Cancel.
        Dim Running = Begin(Sub() MF.CommunicationToolStripMenuItem.PerformClick())
        Dim Dialog = Wait_Form(Of Dialog_Set_Communication)()
        Return Tuple.Create(Running, Dialog)
    End Function

    Private Function Rows(ByVal Dialog As Dialog_Set_Communication) As List(Of String)
        Return Read(Function() Dialog.DataGridView_Set_Communication.Rows.Cast(Of DataGridViewRow)().Select(
                        Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)))).ToList())
    End Function

    <Fact>
    Public Sub Search_lists_the_controls_and_OK_stores_them()
        Dim Opened = Open_Communication()
        Wait_Until(Function() Opened.Item2.DataGridView_Set_Communication.Rows.Count = 2 And Opened.Item2.Button_Ethernet_Search.Enabled)
        Dim Found = Rows(Opened.Item2)
        Run(Sub() Opened.Item2.OK_Button.PerformClick())
        Finish(Opened.Item1)
        Dim Descriptions = Served.Value.Controls.Select(Function(u) System.Text.Encoding.ASCII.GetString(u.Description)).ToArray()
        Assert.Contains("127.0.0.1|0-20-4A-0-0-1|" & Descriptions(0), Found)
        Assert.Contains("127.0.0.2|0-20-4A-0-0-2|" & Descriptions(1), Found)
        Assert.Equal(2, Read(Function() Control_Amount))
        Assert.Equal(Descriptions, Read(Function() Control_Description.Take(2).ToArray()))
    End Sub

    <Fact>
    Public Sub Apply_moves_a_control_to_the_typed_address()
        Dim Opened = Open_Communication()
        Dim Dialog = Opened.Item2
        Wait_Until(Function() Dialog.DataGridView_Set_Communication.Rows.Count = 2 And Dialog.Button_Ethernet_Search.Enabled)
        ' The row is looked up by address because the two answers may arrive in either order.
        Dim Row As Integer = Rows(Dialog).FindIndex(Function(r) r.StartsWith("127.0.0.2|"))
        Try
            ' Typing a new address into column 0 is what enables Apply.
            Run(Sub() Dialog.DataGridView_Set_Communication(0, Row).Value = "127.0.0.3")
            Assert.True(Read(Function() Dialog.Button_Apply.Enabled))
            Run(Sub() Dialog.Button_Apply.PerformClick())
            Wait_Until(Function() Dialog.Button_Ethernet_Search.Enabled AndAlso Dialog.DataGridView_Set_Communication.Rows.Count = 2 AndAlso
                           Dialog.DataGridView_Set_Communication.Rows.Cast(Of DataGridViewRow)().Any(Function(r) CStr(r.Cells(0).Value) = "127.0.0.3"))
            Assert.Contains("127.0.0.3|0-20-4A-0-0-2|Stand-in control 2  ", Rows(Dialog))
        Finally
            Run(Sub() Dialog.Cancel_Button.PerformClick())
            Finish(Opened.Item1)
            Dim Moved = Served.Value.Controls(1)
            If Not Moved.Address.Equals(IPAddress.Parse("127.0.0.2")) Then
                Moved.Stop()
                Moved.Start(IPAddress.Parse("127.0.0.2"))
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Two answers from addresses of this machine without a control behind them: one with bytes
    ''' 4-5 other than &amp;H40 is not counted; the other is, and as it serves no Modbus its
    ''' description is 20 spaces.
    ''' </summary>
    <Fact>
    Public Sub Search_counts_only_true_answers_and_blanks_a_silent_control()
        Dim Responder As New UdpClient(New IPEndPoint(IPAddress.Parse("127.0.0.9"), 30718))
        Dim Other As New UdpClient(New IPEndPoint(IPAddress.Parse("127.0.0.8"), 0))
        Dim Answering = Tasks.Task.Run(Sub()
                                           Dim Asker As New IPEndPoint(IPAddress.Any, 0)
                                           Responder.Receive(Asker)
                                           Dim Wrong(29) As Byte
                                           Wrong(4) = &H41
                                           Responder.Send(Wrong, 30, Asker)
                                           Dim Right(29) As Byte
                                           Right(4) = &H40
                                           ' The MAC sits at bytes 24-29 of an answer, so this 7
                                           ' becomes Search_MAC(0, 5).
                                           Right(29) = 7
                                           Other.Send(Right, 30, Asker)
                                       End Sub)
        Try
            JALDERA.My.MySettings.Default("Discovery_Address") = "127.0.0.9"
            Run(Sub()
                    JALDERA.My.MyProject.Forms.Dialog_Set_Communication.Scan_Network()
                    Read_Control_Description()
                End Sub)
            Assert.Equal(1, Read(Function() Search_Amount))
            Assert.Equal("127.0.0.8", Read(Function() Search_IP(0)))
            Assert.Equal(7, Read(Function() Search_MAC(0, 5)))
            Assert.Equal(New String(" "c, 20), Read(Function() Search_Control_Description(0)))
        Finally
            JALDERA.My.MySettings.Default("Discovery_Address") = "127.0.0.1"
            ' The wait is limited to one second, so the test cannot hang if the responder never
            ' got the search.
            Answering.Wait(1000)
            Responder.Close()
            Other.Close()
        End Try
    End Sub

End Class
