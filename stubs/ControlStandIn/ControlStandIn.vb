' Stand-in for the EN6001 welding control, a device that can't be had here. It serves one or more
' controls, each at the loopback address given on the command line, from tables kept in memory:
' it answers the UDP search (port 30718) sent to 127.0.0.1 from each control's own address, takes
' the set-IP packet for a control's MAC and moves that control, and serves the Modbus TCP frames
' (port 502) that JALDERA builds: a read returns what was written or what the state holds, and the
' commands reset errors, counters and the stepper count and set weld / no weld.

Public Class Control_Unit
    Public Address As IPAddress
    Public ReadOnly MAC() As Byte
    Public Description(19) As Byte
    Public Schedules(99, 47) As Integer
    ''' <summary>The word tables by their read command: config, counter, stepper, IO map, use schedule, error map, calibration.</summary>
    Public ReadOnly Tables As New Dictionary(Of Integer, Integer()) From {
        {68, New Integer(31) {}}, {70, New Integer(15) {}}, {72, New Integer(47) {}}, {78, New Integer(63) {}},
        {80, New Integer(15) {}}, {82, New Integer(79) {}}, {84, New Integer(31) {}}}
    Public Error_Flag(4) As Integer
    Private Listener As TcpListener
    Private Reply_Client As UdpClient

    Public Sub New(ByVal Number As Integer, ByVal Text As String)
        MAC = {&H0, &H20, &H4A, &H0, &H0, CByte(Number)}
        Text.PadRight(20).Substring(0, 20).Select(Function(c) CByte(AscW(c))).ToArray().CopyTo(Description, 0)
        For Row As Integer = 0 To 99
            Schedules(Row, 21) = 1
            Schedules(Row, 28) = 50
        Next
        Dim Config() As Integer = Tables(68)
        Config(9) = 690 : Config(10) = 160 : Config(12) = 199 : Config(17) = 1 : Config(18) = 480 : Config(19) = 99 : Config(20) = 99
        Tables(70)(0) = 12 : Tables(70)(1) = 3 : Tables(70)(3) = 1
        Tables(72)(40) = 5000 : Tables(72)(41) = 250
        Tables(84)(0) = 140 : Tables(84)(2) = 100 : Tables(84)(3) = 10
        Error_Flag(0) = 1
    End Sub

    Public Sub Start(ByVal At As IPAddress)
        Address = At
        Reply_Client = New UdpClient(New IPEndPoint(At, 0))
        Listener = New TcpListener(At, 502)
        Listener.Start()
        Dim Server As New Thread(AddressOf Serve) With {.IsBackground = True}
        Server.Start(Listener)
    End Sub

    Public Sub [Stop]()
        Listener.Stop()
        Reply_Client.Close()
    End Sub

    Public Sub Answer_Search(ByVal Asker As IPEndPoint)
        Dim Reply(29) As Byte
        Reply(3) = &HF7
        Reply(4) = &H40
        MAC.CopyTo(Reply, 24)
        Reply_Client.Send(Reply, Reply.Length, Asker)
    End Sub

    Private Sub Serve(ByVal Own_Listener As Object)
        Try
            Do
                Using Client As TcpClient = CType(Own_Listener, TcpListener).AcceptTcpClient()
                    Dim Request(299) As Byte
                    Dim Stream As NetworkStream = Client.GetStream()
                    Dim Length As Integer = Stream.Read(Request, 0, Request.Length)
                    If Length >= 10 Then
                        Dim Reply() As Byte
                        SyncLock Me
                            Reply = Answer(Request)
                        End SyncLock
                        Stream.Write(Reply, 0, Reply.Length)
                    End If
                End Using
            Loop
        Catch ex As Exception
            ' The listener was stopped: the control moved or the stand-in ends.
        End Try
    End Sub

    Private Shared Function Word(ByVal Frame() As Byte, ByVal Offset As Integer) As Integer
        Return Frame(Offset) * 256 + Frame(Offset + 1)
    End Function

    Private Shared Sub Put_Word(ByVal Frame As List(Of Byte), ByVal Value As Integer)
        Frame.Add(CByte(Value \ 256 And 255))
        Frame.Add(CByte(Value And 255))
    End Sub

    ''' <summary>The reply to one frame: MBAP header, unit, &amp;H2B &amp;H80, the command, then its data.</summary>
    Public Function Answer(ByVal Request() As Byte) As Byte()
        Dim Code As Integer = Request(9)
        Dim Reply As New List(Of Byte) From {Request(0), Request(1), 0, 0, 0, 0, Request(6), &H2B, &H80, CByte(Code)}
        Select Case Code
            Case 32
                Put_Word(Reply, 64)
                Put_Word(Reply, &H100)
                Reply.AddRange(New Byte(19) {})
                Reply.AddRange(Description)
            Case 33
                Dim Status(99) As Integer
                Error_Flag.CopyTo(Status, 0)
                Status(25) = Tables(70)(0)
                Status(26) = Tables(70)(1)
                Status(33) = Tables(72)(41)
                Status(99) = 64
                For Each Value As Integer In Status
                    Put_Word(Reply, Value)
                Next
            Case 48
                Error_Flag = {0, 0, 0, Error_Flag(3) And &H4, 0}
            Case 49
                If (Request(10) And 1) <> 0 Then Tables(70)(0) = 0
                If (Request(10) And 2) <> 0 Then Tables(70)(1) = 0
            Case 50
                Tables(72)(41) = 0
            Case 54
                If Request(10) = 1 Then Error_Flag(3) = Error_Flag(3) Or &H4
                If Request(10) = 2 Then Error_Flag(3) = Error_Flag(3) And Not &H4
            Case 64
                Reply.Add(Request(10))
                For Index As Integer = 0 To 47
                    Put_Word(Reply, Schedules(Request(10), Index))
                Next
            Case 65
                For Index As Integer = 0 To 47
                    Schedules(Request(10), Index) = Word(Request, 11 + Index * 2)
                Next
            Case 68, 70, 72, 78, 80, 82, 84
                For Each Value As Integer In Tables(Code)
                    Put_Word(Reply, Value)
                Next
            Case 69, 71, 73, 79, 81, 83, 85
                Dim Table() As Integer = Tables(Code - 1)
                For Index As Integer = 0 To Table.Length - 1
                    Table(Index) = Word(Request, 10 + Index * 2)
                Next
            Case 96
                Array.Copy(Request, 10, Description, 0, 20)
        End Select
        Reply(4) = CByte((Reply.Count - 6) \ 256)
        Reply(5) = CByte((Reply.Count - 6) Mod 256)
        Return Reply.ToArray()
    End Function
End Class

''' <summary>The controls served, and the search socket at 127.0.0.1:30718 that they share.</summary>
Public Class Stand_In
    Public ReadOnly Controls As New List(Of Control_Unit)
    Private ReadOnly Search_Client As UdpClient

    Public Sub New(ByVal Addresses() As String)
        For Number As Integer = 1 To Addresses.Length
            Dim Unit As New Control_Unit(Number, "Stand-in control " & Number)
            Unit.Start(IPAddress.Parse(Addresses(Number - 1)))
            Controls.Add(Unit)
        Next
        Search_Client = New UdpClient(New IPEndPoint(IPAddress.Loopback, 30718))
        Dim Listen As New Thread(AddressOf Listen_Search) With {.IsBackground = True}
        Listen.Start()
    End Sub

    Public Sub [Stop]()
        Search_Client.Close()
        For Each Unit As Control_Unit In Controls
            Unit.Stop()
        Next
    End Sub

    Private Sub Listen_Search()
        Try
            Do
                Dim Asker As New IPEndPoint(IPAddress.Any, 0)
                Dim Packet() As Byte = Search_Client.Receive(Asker)
                If Packet.Length = 4 AndAlso Packet(3) = &HF6 Then
                    For Each Unit As Control_Unit In Controls
                        Unit.Answer_Search(Asker)
                    Next
                ElseIf Packet.Length >= 20 AndAlso Packet(3) = &HFC Then
                    For Each Unit As Control_Unit In Controls.Where(Function(u) u.MAC(4) = Packet(14) And u.MAC(5) = Packet(15))
                        Unit.Stop()
                        Unit.Start(New IPAddress(Packet.Skip(16).Take(4).ToArray()))
                    Next
                End If
            Loop
        Catch ex As Exception
            ' The socket was closed: the stand-in ends.
        End Try
    End Sub
End Class

Module Program
    Sub Main(ByVal Args() As String)
        If Args.Length = 0 Then Args = {"127.0.0.1"}
        Dim Served As New Stand_In(Args)
        Console.WriteLine("Serving controls at " & String.Join(", ", Args) & "; search at 127.0.0.1:30718. Ctrl+C ends.")
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
