' Lets the user find devices on the local network by UDP broadcast, list them in a grid, edit
' their IP addresses and keep the result as the program's control list. A search sends a request
' to the discovery address on port 30718 and fills the shared Search_Amount, Search_MAC and
' Search_IP arrays from the replies. Fill_Search_Control_Description turns those arrays into grid
' rows, so row i matches search index i. Edits to the IP column set a per-row flag in
' Change_IP_Enable, and Apply_New_IP sends one set-IP datagram for each flagged row. OK applies
' pending changes, waits, and copies the search arrays into the Control_* arrays, while Cancel
' closes without doing either.
Option Explicit On
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Net.NetworkInformation
Imports System.Net
Imports System.Net.Sockets
Imports System.Runtime.InteropServices.Marshal
Imports Microsoft.VisualBasic.FileIO.FileSystem

Public Class Dialog_Set_Communication
    ''' <summary>
    ''' One flag per search index and grid row, True while that row's edited address differs from
    ''' the address found by the search. The Apply button is on while any of entries 0 to 299 is
    ''' True.
    ''' </summary>
    Private Change_IP_Enable(300) As Boolean
    ''' <summary>
    ''' Text of the cell entered last, kept so an invalid address typed in the IP column can be put
    ''' back.
    ''' </summary>
    Private Old_IP_Address As String
    ''' <summary>
    ''' Fixed 14-byte head of the set-IP datagram. Set_Control_IP appends two MAC bytes and four
    ''' address bytes to it, giving a 20-byte packet.
    ''' </summary>
    Private ASSIGN_IP_ADDRESS_COM() As Byte = {&H0, &H0, &H0, &HFC, _
                                                &H49, &H50, &H2D, &H53, _
                                                &H45, &H54, &H55, &H50, _
                                                &H0, &H0}
    '-----  Form_Load
    Private Sub Dialog_Set_Communication_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set options for communication
        Me.Show()                ' Show in front
        ' Apply stays off until CellValueChanged flags a row whose address was changed.
        Button_Apply.Enabled = False
        '
        Search_Controls_Request = True
    End Sub
    '-----  Private - Query_Xport - Find all xPort devices on the local network
    Private Sub Query_Xport(ByRef Temp_Control_Found As Integer, _
                                  ByRef Temp_MAC_Found(,) As Byte, _
                                  ByRef Temp_IP_Found() As String, _
                                  ByRef Progress_Bar1 As Object)
        ' Binds local port 30719 and sends to port 30718 of the discovery address from settings.
        ' Every exit path after this line closes the socket.
        Dim Send_Client As New UdpClient(30719)
        Dim Send_Data(150) As Byte
        Dim Receive_Data(150) As Byte
        Dim RemoteIpEndPoint As New IPEndPoint(IPAddress.Parse(My.Settings.Discovery_Address), 30718)
        Dim ReceiveEndPoint As New IPEndPoint(IPAddress.Any, 30718)
        Send_Client.EnableBroadcast = True
        Send_Data(0) = 0                                        'Request socket
        Send_Data(1) = 1                                        'EN6000/DRADEVIA
        Send_Data(2) = 0
        Send_Data(3) = &HF6                                     'Request select devices
        Dim i As Integer
        Try
            ' The count is reset before the send, so a failed send or an early exit leaves no
            ' card of an earlier search counted.
            Temp_Control_Found = 0
            ' Only the first 4 bytes of the 151-byte buffer are sent.
            Send_Client.Send(Send_Data, 4, RemoteIpEndPoint)    'Send request command
            ' The loop below waits until Query_Delay reaches zero, with Application.DoEvents
            ' keeping the form responsive. Replies collect in the socket buffer meanwhile and are
            ' read only afterward.
            Query_Delay = 10
            ' Progress_Bar1 is only tested for Nothing; the bar actually updated is the form's own
            ' ProgressBar_Communication.
            If Not Equals(Progress_Bar1, Nothing) Then          'Show 0-100ms time window
                ProgressBar_Communication.Visible = True
            End If
            Do While Query_Delay > 0
                If Flag_Exit_Now = &H270FS Then                 '&H270F=9999
                    Send_Client.Close()
                    Exit Sub
                End If
                If Not Equals(Progress_Bar1, Nothing) Then
                    ' Value runs from 0 at Query_Delay = 10 up to 9 at Query_Delay = 1.
                    ProgressBar_Communication.Value = 10 - Query_Delay
                End If
                Application.DoEvents()
            Loop
            If Not Equals(Progress_Bar1, Nothing) Then
                ProgressBar_Communication.Visible = False
            End If
            If Send_Client.Available > 0 Then
                ' Drains the datagrams already queued. A reply that arrives after the queue
                ' empties is not read.
                Do While Send_Client.Available > 0
                    If Flag_Exit_Now = &H270FS Then
                        Send_Client.Close()
                        Exit Sub
                    End If
                    ' Receive fills ReceiveEndPoint with the sender's endpoint, so its Address is
                    ' the replying device's IP.
                    Receive_Data = Send_Client.Receive(ReceiveEndPoint)
                    ' Bytes 4 and 5 are read as a little-endian 16-bit value, e.g. byte 4 = &H40
                    ' and byte 5 = 0 gives &H40. A reply too short for bytes 24-29 is skipped.
                    If Receive_Data.Length >= 30 AndAlso Receive_Data(4) + Receive_Data(5) * 256 = &H40S Then
                        'Found DRADEVIA
                        For i = 0 To 5
                            ' MAC bytes sit at offsets 24 to 29 of the reply and go into row
                            ' Temp_Control_Found of the caller's array.
                            Temp_MAC_Found(Temp_Control_Found, i) = Receive_Data(24 + i)
                        Next i
                        Temp_IP_Found(Temp_Control_Found) = ReceiveEndPoint.Address.ToString()
                        Temp_Control_Found = Temp_Control_Found + 1
                    End If
                Loop
            End If
        Catch err As Exception
            'Do nothing
        Finally
        End Try
        Send_Client.Close()
    End Sub
    '------ Public Sub - Set new IP for the card
    Public Sub Set_Control_IP(ByVal Card_MAC() As Byte, ByVal Card_New_IP() As Byte)
        'Find the specific card -> Set_New_IP
        Dim Send_Client As New UdpClient(30719)
        Dim Send_Data(150) As Byte
        Dim Receive_Data(150) As Byte
        Dim RemoteIpEndPoint As New IPEndPoint(IPAddress.Parse(My.Settings.Discovery_Address), 30718)
        Dim ReceiveEndPoint As New IPEndPoint(IPAddress.Any, 30718)
        Send_Client.EnableBroadcast = True
        Dim Index As Integer
        For Index = 0 To ASSIGN_IP_ADDRESS_COM.Length - 1
            Send_Data(Index) = ASSIGN_IP_ADDRESS_COM(Index)
        Next
        ' Only two MAC bytes go into the packet. Apply_New_IP passes the last two (indices 4 and
        ' 5) of the searched MAC.
        Send_Data(ASSIGN_IP_ADDRESS_COM.Length) = Card_MAC(0)
        Send_Data(ASSIGN_IP_ADDRESS_COM.Length + 1) = Card_MAC(1)
        Send_Data(ASSIGN_IP_ADDRESS_COM.Length + 2) = Card_New_IP(0)
        Send_Data(ASSIGN_IP_ADDRESS_COM.Length + 3) = Card_New_IP(1)
        Send_Data(ASSIGN_IP_ADDRESS_COM.Length + 4) = Card_New_IP(2)
        Send_Data(ASSIGN_IP_ADDRESS_COM.Length + 5) = Card_New_IP(3)
        Try
            ' Length is 14 + 6 = 20 bytes. No reply is awaited, so success is not confirmed here,
            ' and a send failure is shown to the user rather than thrown.
            Send_Client.Send(Send_Data, ASSIGN_IP_ADDRESS_COM.Length + 6, RemoteIpEndPoint) 'Send command to set IP
        Catch err As Exception
            MessageBox.Show(err.ToString)
        Finally
        End Try
        Send_Client.Close()
    End Sub
    '----- Public Sub - Scan_Network - Call Query_Xport() and clear the grid
    Public Sub Scan_Network()
        Dim Loop1 As Integer = 0
        Label_Status.Text = "Search network ......"
        ' Clears all pending IP edits, since the grid rows are rebuilt from the new search.
        For Loop1 = 0 To 299
            Change_IP_Enable(Loop1) = False
        Next
        ' Fills the shared Search_Amount, Search_MAC and Search_IP from the replies.
        Call Query_Xport(Search_Amount, Search_MAC, Search_IP, ProgressBar_Communication)
        ' The grid is left empty; Fill_Search_Control_Description adds the rows for the new
        ' results.
        DataGridView_Set_Communication.Rows.Clear()
        Label_Status.Text = " "
    End Sub
    '-----  Public Sub - Fill_Search_Control_Description - Show the IP address, MAC address & description on DataGridView
    Public Sub Fill_Search_Control_Description()
        Dim i As Integer
        Dim temp_mac_address As String
        If Search_Amount > 0 Then
            ' Caps the shared count itself, so later users of Search_Amount also see at most 100.
            If Search_Amount > 100 Then
                Search_Amount = 100
            End If
            For i = 0 To Search_Amount - 1
                ' Hex adds no leading zero, so a byte of &H0A appears as A and &H00 as 0, giving
                ' text such as 0-A-… rather than 00-0A-….
                temp_mac_address = Hex(Search_MAC(i, 0)).ToString + _
                                "-" + Hex(Search_MAC(i, 1)).ToString + _
                                "-" + Hex(Search_MAC(i, 2)).ToString + _
                                "-" + Hex(Search_MAC(i, 3)).ToString + _
                                "-" + Hex(Search_MAC(i, 4)).ToString + _
                                "-" + Hex(Search_MAC(i, 5)).ToString
                ' Row order equals search index. CellValueChanged and Apply_New_IP rely on this
                ' when they use the row index to look up Search_IP and Search_MAC.
                DataGridView_Set_Communication.Rows.Add(Search_IP(i), temp_mac_address, Search_Control_Description(i))
            Next
        End If
    End Sub
    '-----  Private - Request a search of available xPort devices on the LAN
    Private Sub Button_Ethernet_Search_Click(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) _
                                      Handles Button_Ethernet_Search.Click
        ' The button is turned off and the search is only requested through
        ' Search_Controls_Request; no network call happens here.
        Button_Ethernet_Search.Enabled = False
        Search_Controls_Request = True
    End Sub

    Private Sub DataGridView_Set_Communication_CurrentCellCahnged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView_Set_Communication.CurrentCellChanged
        ' Column 1 holds the MAC text. A cell made current there is deselected at once, so it does
        ' not show as selected.
        If DataGridView_Set_Communication.CurrentCellAddress.X = 1 Then
            DataGridView_Set_Communication(DataGridView_Set_Communication.CurrentCellAddress.X, DataGridView_Set_Communication.CurrentCellAddress.Y).Selected = False
        End If
    End Sub

    '-----  Private - Enable IP address change - Check if a new IP address is entered and recorded on 'Change_IP_Enable' flag
    Private Sub CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Set_Communication.CellValueChanged
        Dim string_input_character() As Char
        Dim ip_address_1 As IPAddress = Nothing
        Dim ip_address_2 As IPAddress = Nothing
        Dim Loop1 As Integer
        ' Header cells report index -1 and are ignored.
        If e.ColumnIndex = -1 Or e.RowIndex = -1 Then
            Exit Sub
        End If
        Select Case e.ColumnIndex
            Case 0  'Construct cell value as DataGridView is edited
                If e.RowIndex = -1 Or e.ToString = Nothing Then
                    Exit Sub
                End If
                ' The cell value is taken as characters and rebuilt into a string for parsing.
                string_input_character = DataGridView_Set_Communication(e.ColumnIndex, e.RowIndex).Value
                If Not (IPAddress.TryParse(New String(string_input_character), ip_address_1)) Then 'Old IP address
                    If IPAddress.TryParse(Old_IP_Address, ip_address_2) Then
                        DataGridView_Set_Communication(e.ColumnIndex, e.RowIndex).Value = ip_address_2.ToString
                    Else
                        DataGridView_Set_Communication(e.ColumnIndex, e.RowIndex).Value = "0.0.0.0"
                    End If
                    MessageBox.Show("Please enter a valid IP address")
                Else        'Compare 1. Desired IP address 2. Assigned IP address
                    ' Written back only when the text differs: Mono raises CellValueChanged for an equal value too.
                    If DataGridView_Set_Communication(e.ColumnIndex, e.RowIndex).Value <> ip_address_1.ToString Then
                        DataGridView_Set_Communication(e.ColumnIndex, e.RowIndex).Value = ip_address_1.ToString
                    End If
                    ' If the searched address does not parse, ip_address_2 stays Nothing, the
                    ' comparison fails and the row is flagged as changed.
                    IPAddress.TryParse(Search_IP(e.RowIndex), ip_address_2)
                    ' Typing back the found address clears the row's flag again, so Apply is not
                    ' offered for that row.
                    If Not Equals(ip_address_1, ip_address_2) Then
                        Change_IP_Enable(e.RowIndex) = True
                    Else
                        Change_IP_Enable(e.RowIndex) = False
                    End If
                End If
        End Select
        ' Apply is recomputed over rows 0 to 299 on every edit, so it stays on while any other row
        ' is still flagged.
        Button_Apply.Enabled = False
        For Loop1 = 0 To 299
            If Change_IP_Enable(Loop1) = True Then
                Button_Apply.Enabled = True
            End If
        Next
    End Sub
    Private Sub dataGridView_set_Communication_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Set_Communication.CellEnter
        ' Captured on entering a cell, before any edit, so CellValueChanged can revert to it.
        Old_IP_Address = DataGridView_Set_Communication(e.ColumnIndex, e.RowIndex).Value
    End Sub

    '-----  Private - Applying new IP address
    Private Function Apply_New_IP() As Integer
        Dim Loop1, Loop2 As Integer
        Dim Card_MAC(2) As Byte
        Dim ip_address_byte(4) As Byte
        Dim ip_address1 As IPAddress
        Dim control_number As Integer = 0
        ' The flag index serves as both grid row and search index.
        For Loop1 = 0 To 299
            If Change_IP_Enable(Loop1) Then
                Card_MAC(0) = Search_MAC(Loop1, 4)
                Card_MAC(1) = Search_MAC(Loop1, 5)
                ip_address1 = IPAddress.Parse(DataGridView_Set_Communication(0, Loop1).Value)
                ip_address_byte = ip_address1.GetAddressBytes()
                Call Set_Control_IP(Card_MAC, ip_address_byte)
                ' The new address is recorded in Control_IP and Search_IP without waiting for a
                ' reply, so a later Save_Control_Information keeps it.
                Control_IP(Loop1) = ip_address1
                Search_IP(Loop1) = ip_address1.ToString()
                For Loop2 = 0 To 5
                    Control_MAC(Loop1, Loop2) = Search_MAC(Loop1, Loop2)
                Next
                ' Clearing the flag stops the row from being sent again on the next Apply or OK.
                Change_IP_Enable(Loop1) = False
                control_number += 1
            End If
        Next
        ' Number of set-IP packets sent, which OK uses to decide whether to wait.
        Return control_number
    End Function

    '-----  Public - Save Control information - Transfer search information to control information
    Public Sub Save_Control_Information()
        Dim Loop1, Loop2 As Integer
        If Search_Amount > 0 Then
            ' The control list keeps at most 99 entries, one fewer than the grid's cap of 100.
            Control_Amount = Search_Amount          'Record xPort number
            If Control_Amount > 99 Then
                Control_Amount = 99
            End If
            For Loop1 = 0 To Control_Amount - 1
                Control_IP(Loop1) = IPAddress.Parse(Search_IP(Loop1))
                For Loop2 = 0 To 5
                    Control_MAC(Loop1, Loop2) = Search_MAC(Loop1, Loop2)
                Next
                Control_Description(Loop1) = Search_Control_Description(Loop1)
            Next
        Else
            ' A search that found nothing empties the control list.
            Control_Amount = 0
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim refresh_control_number As Integer
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' Set options for communication
        refresh_control_number = Apply_New_IP()
        If refresh_control_number > 0 Then
            Query_Delay = 120
            ProgressBar_Communication.Visible = True
            Do While Query_Delay > 0
                If Flag_Exit_Now = &H270FS Then
                    ' Exiting early skips Save_Control_Information and Close, while DialogResult
                    ' has already been set to OK.
                    Exit Sub
                End If
                ' Query_Delay \ 12 maps the 120-tick wait onto the 0 to 10 bar, so 120 gives 0, 60
                ' gives 5 and 11 gives 10.
                ProgressBar_Communication.Value = 10 - (Query_Delay \ 12)
                Application.DoEvents()
            Loop
        End If
        ' Copies the search results, including any addresses just changed, into the Control_*
        ' arrays.
        Call Save_Control_Information()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Nothing is applied or saved, so the Control_* arrays keep their earlier content.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    '-----  Private - Change IP of the card
    Private Sub Button_Change_IP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Apply.Click
        Button_Apply.Enabled = False
        ' Both buttons stay off during the wait. The search requested at the end rebuilds the grid
        ' from what the devices report after the change.
        Button_Ethernet_Search.Enabled = False
        Call Apply_New_IP()
        Query_Delay = 120
        Label_Status.Text = "Change IP address ......"
        ProgressBar_Communication.Visible = True
        Do While Query_Delay > 0
            If Flag_Exit_Now = &H270FS Then
                Exit Sub
            End If
            ' Same mapping as in OK: 120 shows 0 and 11 shows 10.
            ProgressBar_Communication.Value = 10 - (Query_Delay \ 12)
            Application.DoEvents()
        Loop
        Label_Status.Text = " "
        Search_Controls_Request = True
    End Sub

End Class
