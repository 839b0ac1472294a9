

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once as a user does (its own Main, on a thread of its own) and runs the
''' tests' steps on that thread, where the modules' default instances live: a timer there runs
''' the queued steps, while a modal window is open too. The control's stand-in serves 127.0.0.1
''' and 127.0.0.2; the search goes to 127.0.0.1 only.
''' </summary>
Public Module UI
    Private ReadOnly Started As New Lazy(Of EN6001)(AddressOf Start_Program)
    Public ReadOnly Served As New Lazy(Of ControlStandIn.Stand_In)(Function() New ControlStandIn.Stand_In({"127.0.0.1", "127.0.0.2"}))
    Private ReadOnly Work As New Concurrent.ConcurrentQueue(Of Tuple(Of Func(Of Object), Tasks.TaskCompletionSource(Of Object)))

    Private Function Start_Program() As EN6001
        JALDERA.My.MySettings.Default("Discovery_Address") = "127.0.0.1"
        Dim Program As New Thread(Sub()
                                      Start_Pump()
                                      JALDERA.My.MyApplication.Main(New String() {})
                                  End Sub) With {.IsBackground = True}
        Program.SetApartmentState(ApartmentState.STA)
        Program.Start()
        Wait_Until(Function() Application.OpenForms.OfType(Of EN6001)().Any(Function(f) f.Created), False)
        Return Application.OpenForms.OfType(Of EN6001)().First()
    End Function

    Private Sub Start_Pump()
        Dim Pump As New Windows.Forms.Timer With {.Interval = 20}
        AddHandler Pump.Tick, AddressOf Run_Work
        Pump.Start()
    End Sub

    ' A timer does not tick again while its Tick runs, so each step hands the queue to a new one
    ' before it runs, and a step that shows a modal window leaves the queue running.
    Private Sub Run_Work(ByVal sender As Object, ByVal e As EventArgs)
        Dim Item As Tuple(Of Func(Of Object), Tasks.TaskCompletionSource(Of Object)) = Nothing
        If Not Work.TryDequeue(Item) Then Exit Sub
        CType(sender, Windows.Forms.Timer).Dispose()
        Start_Pump()
        Try
            Item.Item2.SetResult(Item.Item1.Invoke())
        Catch ex As Exception
            Item.Item2.SetException(ex)
        End Try
    End Sub

    Public ReadOnly Property MF As EN6001
        Get
            Return Started.Value
        End Get
    End Property

    Private Function Queue(ByVal Steps As Func(Of Object)) As Tasks.Task(Of Object)
        Dim Program_Started = Started.Value
        Dim Done As New Tasks.TaskCompletionSource(Of Object)
        Work.Enqueue(Tuple.Create(Steps, Done))
        Return Done.Task
    End Function

    Public Sub Run(ByVal Steps As Action)
        Finish(Begin(Steps))
    End Sub

    Public Function Read(Of T)(ByVal Value As Func(Of T)) As T
        Dim Running = Queue(Function() Value.Invoke())
        Finish(Running)
        Return CType(Running.Result, T)
    End Function

    ''' <summary>Starts steps that open a modal window; Finish waits for them to end.</summary>
    Public Function Begin(ByVal Steps As Action) As Tasks.Task
        Return Queue(Function()
                         Steps.Invoke()
                         Return Nothing
                     End Function)
    End Function

    Public Sub Finish(ByVal Running As Tasks.Task)
        Try
            If Not Running.Wait(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("The steps did not end.")
        Catch ex As AggregateException
            Throw ex.InnerException
        End Try
    End Sub

    Public Sub Wait_Until(ByVal Condition As Func(Of Boolean), Optional ByVal On_UI As Boolean = True, Optional ByVal Seconds As Integer = 20)
        Dim Limit As Date = Date.Now.AddSeconds(Seconds)
        Do Until If(On_UI, Read(Condition), Condition())
            If Date.Now > Limit Then Throw New TimeoutException("The window did not reach the expected state.")
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>The open window of type T (a dialog, a message box, a preview).</summary>
    Public Function Wait_Form(Of T As Form)(Optional ByVal Matches As Func(Of T, Boolean) = Nothing) As T
        Dim Found As T = Nothing
        Wait_Until(Function()
                       Found = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso (Matches Is Nothing OrElse Matches(f)))
                       Return Found IsNot Nothing
                   End Function)
        Return Found
    End Function

    ''' <summary>Closes the message box that the steps show, and returns its text.</summary>
    Public Function Close_Message_Box() As String
        Dim Box As Form = Wait_Form(Of Form)(Function(f) f.GetType().Name = "MessageBoxForm")
        Return Read(Function()
                        ' Mono's message box draws its text itself and keeps it in this field.
                        Dim Message = Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        Dim Text As String = CStr(Message.GetValue(Box)) & " " & Box.Text
                        Box.Close()
                        Return Text
                    End Function)
    End Function

    Public Function All_Controls(ByVal Parent As Control) As IEnumerable(Of Control)
        Return Parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(All_Controls(c)))
    End Function

    ''' <summary>The stand-in's first control in the list that Setup > Communication stores.</summary>
    Public Sub Choose_Control()
        Dim Unused = Served.Value
        Run(Sub()
                Control_Amount = 1
                Control_IP(0) = IPAddress.Parse("127.0.0.1")
                Control_Description(0) = "Stand-in control 1"
                Index_control_selected = 0
            End Sub)
    End Sub

    ''' <summary>Reads every table from the stand-in's first control through the toolbar's Read.</summary>
    Public Sub Read_From_Control()
        Choose_Control()
        Dim Running = Begin(Sub() MF.ToolStripButton_Upload.PerformClick())
        Dim Dialog = Wait_Form(Of Dialog_Upload)()
        Run(Sub() Dialog.OK_Button.PerformClick())
        Finish(Running)
    End Sub
End Module
