' Finds devices on the local network by UDP broadcast, gives a selected device a new IP address,
' and reads or writes per-channel settings over a TCP text session on port 9999. SearchQUALALIO
' binds client and receivePoint and broadcasts, then WaitForPackets gathers the replies into
' IP_UDP and MAC_UDP and fills Main.lbQUALALIO. SendNewxPicoIP builds its packet from the selected
' list entry and then calls SearchQUALALIO again to refresh the list. getDSPIP and setnewDSPIP
' open tnSocket through Connect and step through prompts by sending one line, waiting, and
' draining the reply; getDSPIP parses the reply that SendCr9999 leaves in returndata.
' IsValidIPAddress and IPmodify accept octets separated by "." or "," and set the shared Germany
' flag as they go.
Imports System.Net
Imports System.Net.Sockets
Imports System.IO
Imports System.Text
Module xPico
    ''' <summary>
    ''' Shared UDP socket. SearchQUALALIO or SendNewxPicoIP creates it, and WaitForPackets or
    ''' SendNewxPicoIP closes it. Each new socket binds port 30718, so the previous one must be
    ''' closed before another is created.
    ''' </summary>
    Dim client As UdpClient
    ''' <summary>
    ''' Starts as the local bind address. It is then passed ByRef to Receive, which overwrites it
    ''' with the sender of each datagram, and WaitForPackets reads the device address from it.
    ''' </summary>
    Dim receivePoint As System.Net.IPEndPoint
    Public Sub SearchQUALALIO()
        ' With Multinetwork set, the socket listens only on the local address held in IP instead
        ' of on every interface.
        If Multinetwork = True Then
            receivePoint = New System.Net.IPEndPoint(System.Net.IPAddress.Parse(IP), 30718)
        Else
            receivePoint = New System.Net.IPEndPoint(System.Net.IPAddress.Any, 30718)
        End If
        client = New UdpClient(receivePoint)
        Dim SearchPackage() As Byte = {0, 0, 0, 246}
        client.Send(SearchPackage, SearchPackage.Length, "255.255.255.255", 30718)
        ' The wait lets replies queue up, because WaitForPackets stops as soon as Available reads
        ' 0 and never blocks for late replies.
        System.Threading.Thread.Sleep(250)
        WaitForPackets()
    End Sub
    ''' <summary>
    ''' Must run right after SearchQUALALIO, since it uses that method's client and receivePoint and
    ''' closes client when done. It leaves the found devices in Main.lbQUALALIO and sets
    ''' QualalioFound.
    ''' </summary>
    Public Sub WaitForPackets()
        Dim AvailableData As Integer
        Dim AvailableDevices As Integer
        Dim i As Integer
        Dim j As Integer
        Dim AddressParts() As String
        Dim firstLoop As Boolean = False
        Dim hexInput(5) As String
        Dim DeviceList As String = ""
        ' Clearing slot 1 lets the empty check after the loop report "not found" when this search
        ' got fewer than two datagrams, instead of seeing an address left by an earlier search.
        IP_UDP(1) = ""
        AvailableData = client.Available
        ' Available counts only the first waiting datagram under Mono on Linux (our own 4-byte
        ' search packet, which this socket receives back because it is bound to the same port),
        ' so the receive loop runs to the last slot both arrays can hold and the devices are
        ' counted by what it receives. Extra replies are still read by the outer loop, which
        ' restarts at slot 0.
        Dim lastIndex As Integer = Math.Min(UBound(IP_UDP), UBound(MAC_UDP))
        AvailableDevices = lastIndex
        While AvailableData > 0
            For i = 0 To AvailableDevices Step 1
                If client.Available = 0 Then
                    Exit For
                End If
                ' Only reached when Available is above 0, so this call does not wait. It also
                ' overwrites receivePoint with the sender's endpoint.
                Dim receiveByte As Byte() = client.Receive(receivePoint)
                ' The first datagram gets no MAC. A reply shorter than 30 bytes also keeps
                ' whatever MAC its slot held before.
                If firstLoop = True AndAlso receiveByte.Length >= 30 Then
                    ' Hex gives uppercase digits without padding, so each byte is padded to two
                    ' characters: 10 gives "A", then "0A"; 171 gives "AB".
                    hexInput(0) = Hex(receiveByte(24))
                    If hexInput(0).Length = 1 Then
                        hexInput(0) = "0" & hexInput(0)
                    End If
                    hexInput(1) = Hex(receiveByte(25))
                    If hexInput(1).Length = 1 Then
                        hexInput(1) = "0" & hexInput(1)
                    End If
                    hexInput(2) = Hex(receiveByte(26))
                    If hexInput(2).Length = 1 Then
                        hexInput(2) = "0" & hexInput(2)
                    End If
                    hexInput(3) = Hex(receiveByte(27))
                    If hexInput(3).Length = 1 Then
                        hexInput(3) = "0" & hexInput(3)
                    End If
                    hexInput(4) = Hex(receiveByte(28))
                    If hexInput(4).Length = 1 Then
                        hexInput(4) = "0" & hexInput(4)
                    End If
                    hexInput(5) = Hex(receiveByte(29))
                    If hexInput(5).Length = 1 Then
                        hexInput(5) = "0" & hexInput(5)
                    End If
                    MAC_UDP(i) = hexInput(0) & ":" & hexInput(1) & ":" & hexInput(2) & ":" & hexInput(3) & ":" & hexInput(4) & ":" & hexInput(5)
                End If
                IP_UDP(i) = receivePoint.ToString()
                AddressParts = Split(IP_UDP(i), ":")
                IP_UDP(i) = AddressParts(0)
                Dim Count As Integer = IP_UDP(i).Length
                While Count < 19
                    IP_UDP(i) = IP_UDP(i) & " "
                    Count = IP_UDP(i).Length
                End While
                AvailableData = client.Available
                firstLoop = True
            Next
        End While
        ' Slot 0 holds our own search packet, and the loop left i at the number received.
        AvailableDevices = i - 1
        ' Builds one line per slot, from 1 to AvailableDevices, each ended by vbCr, so DeviceList
        ' always ends with a separator.
        For j = 1 To AvailableDevices Step 1
            DeviceList = DeviceList & IP_UDP(j) & "MAC: " & MAC_UDP(j) & vbCr
        Next
        ' In a VB string comparison "" equals Nothing, so the slot cleared at the start counts as
        ' "no device".
        If IP_UDP(1) = Nothing Then
            QualalioFound = False
            MsgBox("No QUALALIO has been found in your network!", MsgBoxStyle.Critical, "No device found")
        Else
            QualalioFound = True
        End If
        Main.lbQUALALIO.Items.Clear()
        ' The trailing vbCr produces an empty last element. With no devices, the array is a single
        ' "".
        XpicoDevices = Split(DeviceList, vbCr)
        Array.Sort(XpicoDevices)
        Main.lbQUALALIO.Items.AddRange(XpicoDevices)
        ' AvailableData is 0 once the receive loop has ended, so this selects the first item,
        ' which is the empty entry, and the next line removes it.
        Main.lbQUALALIO.SelectedIndex = AvailableData
        Main.lbQUALALIO.Items.Remove(Main.lbQUALALIO.SelectedItem)
        client.Close()
        If QualalioFound = True Then
            ' Selecting the first device gives SendNewxPicoIP a SelectedItem to read.
            Main.lbQUALALIO.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Sends one carriage return on tnSocket and puts the reply text in returndata. Callers chain
    ''' several calls to step through prompts, and since each call overwrites returndata, the number
    ''' of calls decides which reply a later parse sees.
    ''' </summary>
    Public Sub SendCr9999()
        Try
            Command = vbCr
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(200)
            returndata = ""
            ' Each Receive writes inStream from index 0, so returndata keeps only the last chunk.
            ' Positions the last chunk did not reach still hold bytes from earlier reads.
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                ' This needs inStream to hold at least 10001 bytes; a shorter buffer throws, and
                ' the Catch ends the call silently. Bytes 0, 1, 3, 251 and 255 in those positions
                ' become spaces before the text is shown and searched.
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                ' The whole buffer is converted, not just the received count, so returndata is as
                ' long as inStream.
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            Call AppendRichTextBoxes(Main.RichTextBox4, returndata)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Broadcasts a 20-byte packet carrying the new address from Main.mtbIPxPicoNew, waits about
    ''' 5.7 seconds while advancing the progress bar, and then searches again.
    ''' </summary>
    Public Sub SendNewxPicoIP()
        Dim IPParts() As String
        Dim SelectedEntry As String
        Dim MACParts() As String
        Main.TimerXPico.Enabled = True
        receivePoint = New System.Net.IPEndPoint(System.Net.IPAddress.Any, 30718)
        ' Binds port 30718 on all interfaces whatever Multinetwork says. The receivePoint set here
        ' is replaced when SearchQUALALIO runs.
        client = New UdpClient(30718)
        ' Bytes 0 to 13 are fixed. Bytes 14 and 15 are the last two MAC bytes of the selected
        ' device, and bytes 16 to 19 are the new address.
        Dim SetIPPackage(19) As Byte
        SetIPPackage(0) = 0
        SetIPPackage(1) = 0
        SetIPPackage(2) = 0
        SetIPPackage(3) = 252
        SetIPPackage(4) = 73
        SetIPPackage(5) = 80
        SetIPPackage(6) = 45
        SetIPPackage(7) = 83
        SetIPPackage(8) = 69
        SetIPPackage(9) = 84
        SetIPPackage(10) = 85
        SetIPPackage(11) = 80
        SetIPPackage(12) = 0
        SetIPPackage(13) = 0
        SetIPPackage(14) = 0
        SetIPPackage(15) = 0
        SetIPPackage(16) = 0
        SetIPPackage(17) = 0
        SetIPPackage(18) = 0
        SetIPPackage(19) = 0
        ' The octets are split on "," when the text contains a comma, otherwise on ".".
        If Main.mtbIPxPicoNew.Text.Contains(",") Then
            Germany = True
        Else
            Germany = False
        End If
        If Germany Then
            IPParts = Split(Main.mtbIPxPicoNew.Text, ",")
        Else
            IPParts = Split(Main.mtbIPxPicoNew.Text, ".")
        End If
        SelectedEntry = CStr(Main.lbQUALALIO.SelectedItem)
        ' List entries end with the MAC built in WaitForPackets, so the last five characters are
        ' its last two bytes. For example, an entry ending ":12:AB" gives "12:AB", which becomes
        ' 0x12 = 18 and 0xAB = 171.
        SelectedEntry = Right(SelectedEntry, 5)
        MACParts = Split(SelectedEntry, ":")
        SetIPPackage(14) = Convert.ToByte(Convert.ToInt32(MACParts(0), 16))
        SetIPPackage(15) = Convert.ToByte(Convert.ToInt32(MACParts(1), 16))
        SetIPPackage(16) = Convert.ToByte(Convert.ToInt32(IPParts(0)))
        SetIPPackage(17) = Convert.ToByte(Convert.ToInt32(IPParts(1)))
        SetIPPackage(18) = Convert.ToByte(Convert.ToInt32(IPParts(2)))
        SetIPPackage(19) = Convert.ToByte(Convert.ToInt32(IPParts(3)))
        client.Send(SetIPPackage, SetIPPackage.Length, "255.255.255.255", 30718)
        System.Threading.Thread.Sleep(250)
        ' The socket on 30718 must be closed before SearchQUALALIO binds the same port again.
        client.Close()
        ' The bar starts at 5 and gains 5 in each of 19 steps of 300 ms, ending at 100.
        ' pbProgressBar.Maximum must be at least 100, or setting Value throws.
        Main.pbProgressBar.Value = 5
        client.Close()
        For i As Integer = 0 To 18 Step 1
            System.Threading.Thread.Sleep(300)
            Main.pbProgressBar.Value = Main.pbProgressBar.Value + 5
        Next
        ' Searching again lists the device under its new address. This depends on client being
        ' closed above, so the port can be bound again.
        SearchQUALALIO()
        Main.pbProgressBar.Value = 0
    End Sub

    ''' <summary>
    ''' Each call puts a new socket in tnSocket. On SocketException it shows a message and returns
    ''' normally with tnSocket unconnected, so callers only find out when a later Send throws.
    ''' Parsing IP and Port happens outside the Try, so bad text propagates to the caller.
    ''' </summary>
    Public Sub Connect(ByVal IP As String, ByVal Port As String)
        remoteIPAddress = System.Net.IPAddress.Parse(IP.Trim())
        ep = New IPEndPoint(remoteIPAddress, CInt(Port.Trim()))
        tnSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
        Try
            tnSocket.Connect(ep)
        Catch ex As SocketException
            MsgBox("No connection could be established! Please try it again.", MsgBoxStyle.Critical, "No connection possible!")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the 9999 session and selects a channel with "1" or "2". It then reads ConnectMode, the
    ''' remote IP one octet per reply and the port, sends "8" and closes. Only channel 1 writes to
    ''' form controls; channel 2 only sets IPDSPSet.
    ''' </summary>
    Public Sub getDSPIP(ByVal Form As Main)
        Dim string_parts(3) As String
        Dim DSPPort As String
        Dim Protocol As String
        Dim start_index As Integer
        Try
            If WhichEthernet = 1 Then
                EthPort = Eth1Port
            ElseIf WhichEthernet = 2 Then
                EthPort = Eth2Port
            End If

            Call Connect(IPQualalio, "9999")
            Call SendCr9999()
            If WhichEthernet = 1 Then
                Command = "1" & vbCr
            ElseIf WhichEthernet = 2 Then
                Command = "2" & vbCr
            End If
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(200)
            returndata = ""
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            Call AppendRichTextBoxes(Main.RichTextBox4, returndata)

            ' After these calls, returndata holds the reply to the last carriage return, which
            ' must contain "ConnectMode (".
            For i = 1 To 4 Step 1
                Call SendCr9999()
            Next

            start_index = InStr(returndata, "ConnectMode (")
            ' InStr is 1-based and Substring is 0-based, and the marker is 13 characters long, so
            ' start_index + 12 points just past "(". For example, "ConnectMode (C5)" at position 1
            ' gives Substring(13, 2) = "C5". If the marker is missing, InStr returns 0 and the
            ' text read is unrelated or throws.
            Protocol = returndata.Substring(start_index + 12, 2)
            ' The branches send different numbers of carriage returns, 4 versus 3, so that
            ' returndata then holds the reply searched for "Remote IP Address : (".
            If Protocol = "C5" Or Protocol = "C0" Then
                If WhichEthernet = 1 Then
                    Call AppendComboBoxes(Form.cbEth1ProtocolGet, 0)
                End If

                For i = 1 To 4 Step 1
                    Call SendCr9999()
                Next
            Else
                If WhichEthernet = 1 Then
                    Call AppendComboBoxes(Form.cbEth1ProtocolGet, 1)
                    Call VisibleComboBox(Form.cbTCPmodeEth1Get, False)
                End If
                For i = 1 To 3 Step 1
                    Call SendCr9999()
                Next
            End If

            start_index = InStr(returndata, "Remote IP Address : (")
            ' The marker is 21 characters long, so start_index + 20 is the first character after
            ' "(". For example, "(10) " gives "10)", which the cleanup loop turns into "10".
            string_parts(0) = returndata.Substring(start_index + 20, 3)
            Command = vbCr
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(200)
            returndata = ""
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            Call AppendRichTextBoxes(Main.RichTextBox4, returndata)
            ' The second octet is taken as three characters starting at index 2 of the next reply.
            ' Stray parentheses or spaces picked up with short values are stripped in the cleanup
            ' loop.
            string_parts(1) = returndata.Substring(2, 3)
            Command = vbCr
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(200)
            returndata = ""
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            Call AppendRichTextBoxes(Main.RichTextBox4, returndata)
            string_parts(2) = returndata.Substring(2, 3)
            Command = vbCr
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(200)
            returndata = ""
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            Call AppendRichTextBoxes(Main.RichTextBox4, returndata)
            string_parts(3) = returndata.Substring(2, 3)
            Command = vbCr
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(200)
            returndata = ""
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            Call AppendRichTextBoxes(Main.RichTextBox4, returndata)
            ' InStr is 1-based, so subtracting 1 gives the 0-based index of the first ")". For
            ' example, ")" at 1-based 23 gives 22, and Substring(17, 5) takes characters 17 to 21.
            start_index = InStr(returndata, ")") - 1
            DSPPort = returndata.Substring(17, start_index - 17)
            Command = vbCr
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(200)
            returndata = ""
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            Call AppendRichTextBoxes(Main.RichTextBox4, returndata)
            For i = 1 To 6 Step 1
                Call SendCr9999()
            Next
            ' "8" is the last line sent before the socket is closed.
            Command = "8" & vbCr
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(200)
            returndata = ""
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            Call AppendRichTextBoxes(Main.RichTextBox4, returndata)
            tnSocket.Close()
            ' This removes the "(", ")" and spaces that the fixed-width Substring calls picked up
            ' around each octet.
            For i = 0 To 3
                string_parts(i) = string_parts(i).Replace("(", "")
                string_parts(i) = string_parts(i).Replace(")", "")
                string_parts(i) = string_parts(i).Replace(" ", "")
            Next

            IPDSPSet = string_parts(0) & "." & string_parts(1) & "." & string_parts(2) & "." & string_parts(3)
            If WhichEthernet = 1 Then
                Call AppendMaskedTextBoxes(Form.mtbIPDSPEth1New, IPDSPSet)
                Call AppendTextBoxes(Form.tbEth1IPGet, IPDSPSet)
                Call AppendTextBoxes(Form.tbEth1PortGet, DSPPort)
                ' "C5" selects TCP mode entry 0, "C0" selects entry 1, and "CC" hides the TCP mode
                ' box.
                If Protocol = "C5" Then
                    Call VisibleComboBox(Form.cbTCPmodeEth1Get, True)
                    Call AppendComboBoxes(Form.cbTCPmodeEth1Get, 0)
                ElseIf Protocol = "C0" Then
                    Call VisibleComboBox(Form.cbTCPmodeEth1Get, True)
                    Call AppendComboBoxes(Form.cbTCPmodeEth1Get, 1)
                ElseIf Protocol = "CC" Then
                    Call VisibleComboBox(Form.cbTCPmodeEth1Get, False)
                End If
            End If

        Catch ex As Exception
            ' Any parse or socket error closes the socket and leaves IPDSPSet unset, with no
            ' message. Combo box changes made before the failure stay in place.
            tnSocket.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Writes the stored address, protocol code and port for the chosen channel through the 9999
    ''' prompts. No return type is declared, so it returns Object: True once every send has run,
    ''' False on any exception. Replies are drained but never checked, so True does not show the
    ''' device accepted the values.
    ''' </summary>
    Public Function setnewDSPIP()
        Dim string_parts(3) As String
        Try
            If WhichEthernet = 1 Then
                ' IPDSPEth1 and IPDSPEth2 are split only on "." and must have four parts; fewer
                ' throw at string_parts(3), which returns False.
                string_parts = Split(IPDSPEth1, ".")
                EthProtocol = Eth1Protocol
                EthPort = Eth1Port
            ElseIf WhichEthernet = 2 Then
                string_parts = Split(IPDSPEth2, ".")
                EthProtocol = Eth2Protocol
                EthPort = Eth2Port
            End If
            ' If Connect fails, the next Send on the unconnected socket throws, and the function
            ' returns False.
            Call Connect(IPQualalio, "9999")
            Call SendCr9999()
            System.Threading.Thread.Sleep(200)
            If WhichEthernet = 1 Then
                Command = "1" & vbCr
            ElseIf WhichEthernet = 2 Then
                Command = "2" & vbCr
            End If
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(300)
            returndata = ""
            ' Draining each reply before the next send keeps the socket buffer empty, so later
            ' reads see only later replies.
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            For i = 1 To 4 Step 1
                Call SendCr9999()
            Next
            Command = EthProtocol & vbCr
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(300)
            returndata = ""
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            ' "C5" and "C0" answer with three carriage returns. "CC" instead sends "01" followed
            ' by one carriage return.
            If EthProtocol = "C5" Or EthProtocol = "C0" Then
                For i = 1 To 3 Step 1
                    Call SendCr9999()
                Next
            ElseIf EthProtocol = "CC" Then
                Command = "01" & vbCr
                SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
                tnSocket.Send(SendBytes, SendBytes.Length, 0)
                System.Threading.Thread.Sleep(300)
                returndata = ""
                While tnSocket.Available > 0
                    tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                    Dim i As Integer
                    For i = 0 To 10000
                        If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                            inStream(i) = 32
                        End If
                    Next i
                    returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
                End While
                Call SendCr9999()
            End If
            ' The four octets go out as separate lines, in order, followed by the port on its own
            ' line.
            Command = string_parts(0) & vbCr
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(200)
            returndata = ""
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            Command = string_parts(1) & vbCr
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(200)
            returndata = ""
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            Command = string_parts(2) & vbCr
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(200)
            returndata = ""
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            Command = string_parts(3) & vbCr
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(200)
            returndata = ""
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            Command = EthPort & vbCr
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(200)
            returndata = ""
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            ' The number of closing carriage returns depends on the protocol: 6 for "C5" and "C0",
            ' 3 for "CC".
            If EthProtocol = "C5" Or EthProtocol = "C0" Then
                For i = 1 To 6 Step 1
                    Call SendCr9999()
                Next
            ElseIf EthProtocol = "CC" Then
                For i = 1 To 3 Step 1
                    Call SendCr9999()
                Next
            End If
            Command = "9" & vbCr
            SendBytes = System.Text.Encoding.ASCII.GetBytes(Command)
            tnSocket.Send(SendBytes, SendBytes.Length, 0)
            System.Threading.Thread.Sleep(200)
            returndata = ""
            While tnSocket.Available > 0
                tnSocket.Receive(inStream, tnSocket.ReceiveBufferSize, 0)
                Dim i As Integer
                For i = 0 To 10000
                    If inStream(i) = 0 Or inStream(i) = 1 Or inStream(i) = 3 Or inStream(i) = 255 Or inStream(i) = 251 Then
                        inStream(i) = 32
                    End If
                Next i
                returndata = System.Text.ASCIIEncoding.ASCII.GetString(inStream)
            End While
            If tnSocket.Connected Then
                System.Threading.Thread.Sleep(1)
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns True only for exactly four numeric parts, each 0 to 255, with the first part neither
    ''' 0 nor 255. It shows a message box on every False result and sets the shared Germany flag.
    ''' </summary>
    Public Function IsValidIPAddress(strIPAddress As String) As Boolean
        Dim arrIPAddress As Object
        Dim octet As Long
        Dim finalOctet As Long
        '  Set default response to false
        On Error GoTo exitFunction
        IsValidIPAddress = False
        If strIPAddress.Contains(",") Then
            Germany = True
        Else
            Germany = False
        End If
        If Germany = True Then
            arrIPAddress = Split(strIPAddress, ",", , vbTextCompare)
        Else
            arrIPAddress = Split(strIPAddress, ".", , vbTextCompare)
        End If
        If IsArray(arrIPAddress) Then
            '  IP address must contain 4 octets only
            For octet = LBound(arrIPAddress) To UBound(arrIPAddress)
                finalOctet = finalOctet + 1
                ' Each part is replaced by its Byte value, so the comparisons with 255 and 0 below
                ' are numeric.
                arrIPAddress(octet) = CByte(arrIPAddress(octet))
            Next
            '  Each octet must fit in a byte,
            '  the first octet must not be 0 or 255.
            IsValidIPAddress = (finalOctet = 4)
            If arrIPAddress(0) = 255 Then
                IsValidIPAddress = False
            End If
            If arrIPAddress(0) = 0 Then
                IsValidIPAddress = False
            End If
        End If
exitFunction:
        If IsValidIPAddress = False Then
            MsgBox("IP address is not valid!", MsgBoxStyle.Critical, "IP not valid")
        End If
    End Function
    Public Function IPmodify(IPaddress As String) As String
        Dim SplitIP(3) As String
        Dim Octets(3) As Integer
        If IPaddress.Contains(",") Then
            Germany = True
        Else
            Germany = False
        End If
        If Germany Then
            SplitIP = Split(IPaddress, ",")
        Else
            SplitIP = Split(IPaddress, ".")
        End If
        For i As Integer = 0 To 3 Step 1
            Octets(i) = CInt(SplitIP(i))
        Next i
        IPmodify = Convert.ToString(Octets(0)) + "." + Convert.ToString(Octets(1)) + "." + Convert.ToString(Octets(2)) + "." + Convert.ToString(Octets(3))
    End Function
End Module
