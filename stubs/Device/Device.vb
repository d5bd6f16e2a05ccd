' Stand-in for the motor-fader panel and its serial-to-Ethernet network module, which can't be had
' here. It answers the search on UDP 30718 and takes the "IP-SETUP" packet there (moving itself to
' the new address), serves the module's setup menu on TCP 9999, and takes the panel's commands on
' TCP 10001, one a line: it keeps what it is sent and answers from that. Every line it gets is
' written to standard output.
' Arguments: the interface and the address with prefix length it has there, e.g. "veth1 10.0.0.2/24".
Module Device

    ReadOnly Mac As Byte() = {&H2, &H0, &H0, &H0, &H12, &H34}
    Const Firmware As String = "FW 1.02"
    Dim Iface As String
    Dim Address As String
    Dim PrefixLength As String
    ReadOnly Gate As New Object

    ' The panel's settings, by command and address, e.g. "#*a" holds fader 1's ID.
    ReadOnly Panel As New Dictionary(Of String, String)
    ' The module's setup, one table a channel; "9" in the setup menu stores the edited copy here.
    ReadOnly Channels As New Dictionary(Of String, Dictionary(Of String, String))

    Sub Main(args As String())
        Iface = args(0)
        Address = args(1).Split("/"c)(0)
        PrefixLength = args(1).Split("/"c)(1)
        For i As Integer = 1 To 16
            Dim Letter As Char = Chr(i + 96)
            Panel("#)" & Letter) = "0"
            Panel("#(" & Letter) = "1"
            Panel("#*" & Letter) = i.ToString("0000")
            Panel("#[" & Letter) = "65535"
        Next
        For i As Integer = 1 To 5
            Panel("#&" & i) = i.ToString("0000")
            Panel("#+" & i) = (i + 100).ToString("0000")
        Next
        Panel("#S") = "0"
        Panel("#<") = "01000"
        Panel("#-0") = "4"
        Panel("#-1") = "0"
        For Each Channel As String In {"1", "2"}
            Channels(Channel) = New Dictionary(Of String, String) From {
                {"BaudRate", "9600"}, {"IfMode", "4C"}, {"Flow", "00"}, {"Port", "1000" & Channel},
                {"ConnectMode", "C5"}, {"ModemEscape", "Y"}, {"ShowIp", "Y"}, {"AutoIncrement", "N"},
                {"DatagramType", "01"}, {"SendBroadcast", "N"}, {"RemoteIp0", "10"}, {"RemoteIp1", "0"},
                {"RemoteIp2", "0"}, {"RemoteIp3", "100"}, {"RemotePort", "48630"}, {"DisConnMode", "00"},
                {"FlushMode", "00"}, {"PackCntrl", "00"}, {"DisConnTime", "00:00"}, {"SendChar1", "00"},
                {"SendChar2", "00"}}
        Next
        Serve(10001, AddressOf Commands)
        Serve(9999, AddressOf SetupMenu)
        Discovery()
    End Sub

    Sub Log(Text As String)
        SyncLock Gate
            Console.WriteLine(Text)
            Console.Out.Flush()
        End SyncLock
    End Sub

    Sub Serve(Port As Integer, Session As Action(Of TcpClient))
        Dim Listener As New TcpListener(IPAddress.Any, Port)
        Listener.Start()
        Dim Acceptor As New Threading.Thread(
            Sub()
                While True
                    Dim Client As TcpClient = Listener.AcceptTcpClient()
                    Dim Worker As New Threading.Thread(
                        Sub()
                            Try
                                Session(Client)
                            Catch ex As Exception
                                Log("closed: " & ex.Message)
                            End Try
                            Client.Close()
                        End Sub)
                    Worker.Start()
                End While
            End Sub)
        Acceptor.IsBackground = True
        Acceptor.Start()
    End Sub

    ' UDP 30718: 00 00 00 F6 is the search; 00 00 00 FC "IP-SETUP" sets a new address when its
    ' bytes 14 and 15 are the last two of this module's MAC.
    Sub Discovery()
        Dim Socket As New UdpClient(30718)
        Socket.EnableBroadcast = True
        While True
            Dim Sender As New IPEndPoint(IPAddress.Any, 0)
            Dim Packet As Byte() = Socket.Receive(Sender)
            If Packet.Length >= 4 AndAlso Packet(3) = &HF6 Then
                Log("search from " & Sender.ToString())
                Dim Reply(29) As Byte
                Reply(3) = &HF7
                Array.Copy(Mac, 0, Reply, 24, 6)
                Socket.Send(Reply, Reply.Length, Sender)
            ElseIf Packet.Length >= 20 AndAlso Packet(3) = &HFC AndAlso Encoding.ASCII.GetString(Packet, 4, 8) = "IP-SETUP" _
                AndAlso Packet(14) = Mac(4) AndAlso Packet(15) = Mac(5) Then
                Dim NewAddress As String = String.Join(".", Packet(16), Packet(17), Packet(18), Packet(19))
                Log("IP-SETUP " & NewAddress)
                RunIp("addr del " & Address & "/" & PrefixLength & " dev " & Iface)
                RunIp("addr add " & NewAddress & "/" & PrefixLength & " dev " & Iface)
                ' Deleting the only address flushes the interface's routes: the on-link default
                ' route comes back, so the module is reachable in any range.
                RunIp("route replace default dev " & Iface)
                Address = NewAddress
            End If
        End While
    End Sub

    Sub RunIp(Arguments As String)
        Process.Start("ip", Arguments).WaitForExit()
    End Sub

    ' TCP 10001: set commands are kept; "!?]", "#|" and "!/" are answered from what is kept.
    Sub Commands(Client As TcpClient)
        Dim Reader As New StreamReader(Client.GetStream())
        Dim Writer As New StreamWriter(Client.GetStream()) With {.AutoFlush = True}
        Dim Line As String = Reader.ReadLine()
        While Line IsNot Nothing
            Log("command " & Line)
            SyncLock Gate
                If Line = "!?]" Then
                    Writer.WriteLine(SettingsAnswer())
                ElseIf Line = "#|" Then
                    Writer.WriteLine(Firmware)
                ElseIf Line = "!/" Then
                    Writer.WriteLine("-0" & Panel("#-0") & ";-1" & Panel("#-1"))
                ElseIf Line.StartsWith("!") AndAlso Line.EndsWith("]") AndAlso Line <> "!X]" Then
                    ' A block or system choice, e.g. "!Fader3]".
                    Dim Name As String = Line.TrimEnd("]"c).TrimEnd("0"c, "1"c, "2"c, "3"c, "4"c, "5"c, "6"c, "7"c, "8"c, "9"c)
                    Panel(Name) = Line.Substring(Name.Length, Line.Length - Name.Length - 1)
                ElseIf Line.StartsWith("#-") OrElse Line.StartsWith("#)") OrElse Line.StartsWith("#(") OrElse Line.StartsWith("#*") _
                    OrElse Line.StartsWith("#[") OrElse Line.StartsWith("#&") OrElse Line.StartsWith("#+") Then
                    ' The third character is the fader letter, button or LED number or on/off.
                    If Line.Length >= 3 Then Panel(Line.Substring(0, 3)) = Line.Substring(3)
                ElseIf Line.StartsWith("#S") OrElse Line.StartsWith("#<") Then
                    ' "#<0" turns the heartbeat off and keeps its interval.
                    If Line = "#<0" Then Line &= Panel("#<").Substring(1)
                    Panel(Line.Substring(0, 2)) = Line.Substring(2)
                End If
            End SyncLock
            Line = Reader.ReadLine()
        End While
    End Sub

    ' Fader IDs, fader maximums, button IDs, LED IDs and the heartbeat (on/off, then the interval),
    ' each "key:value", after the "!?" header, split by ";" and closed by "]".
    Function SettingsAnswer() As String
        Dim Parts As New List(Of String) From {"!?"}
        For Each Command As String In {"#*", "#["}
            For i As Integer = 1 To 16
                Parts.Add(Command.Substring(1) & Chr(i + 96) & ":" & Panel(Command & Chr(i + 96)))
            Next
        Next
        For Each Command As String In {"#&", "#+"}
            For i As Integer = 1 To 5
                Parts.Add(Command.Substring(1) & i & ":" & Panel(Command & i))
            Next
        Next
        Dim Heartbeat As String = Panel("#<")
        Parts.Add("<" & Heartbeat.Substring(0, 1) & ":" & Heartbeat.Substring(1))
        Return String.Join(";", Parts) & "]"
    End Function

    ' TCP 9999: the module's setup menu. Each answer goes out in one piece; an empty answer keeps
    ' a value, a typed one replaces it.
    Sub SetupMenu(Client As TcpClient)
        Dim Stream As NetworkStream = Client.GetStream()
        Dim Edited As New Dictionary(Of String, Dictionary(Of String, String))
        SyncLock Gate
            For Each Channel As String In Channels.Keys
                Edited(Channel) = New Dictionary(Of String, String)(Channels(Channel))
            Next
        End SyncLock
        Dim Settings As Dictionary(Of String, String) = Nothing
        Dim Prompts As List(Of String) = Nothing
        Dim Index As Integer
        Dim InMenu As Boolean = False
        Send(Stream, Encoding.ASCII.GetString(New Byte() {255, 251, 1, 255, 251, 3}) & "MAC address " & BitConverter.ToString(Mac).Replace("-", ":") & vbCrLf & "Press Enter for Setup Mode" & vbCrLf)
        Dim Line As String = ReadAnswer(Stream)
        While Line IsNot Nothing
            Log("setup " & Line)
            If Prompts IsNot Nothing Then
                If Line <> "" Then Settings(Prompts(Index)) = Line
                Prompts = ChannelPrompts(Settings("ConnectMode"))
                Index += 1
                If Index < Prompts.Count Then
                    Send(Stream, Prompt(Prompts(Index), Settings(Prompts(Index))))
                Else
                    Prompts = Nothing
                    Send(Stream, Menu)
                End If
            ElseIf InMenu AndAlso Edited.ContainsKey(Line) Then
                Settings = Edited(Line)
                Prompts = ChannelPrompts(Settings("ConnectMode"))
                Index = 0
                Send(Stream, Prompt(Prompts(0), Settings(Prompts(0))))
            ElseIf InMenu AndAlso Line = "8" Then
                Send(Stream, vbCrLf & "Exiting without save !" & vbCrLf)
                Return
            ElseIf InMenu AndAlso Line = "9" Then
                SyncLock Gate
                    For Each Channel As String In Edited.Keys
                        Channels(Channel) = Edited(Channel)
                    Next
                End SyncLock
                Send(Stream, vbCrLf & "Parameters stored ..." & vbCrLf)
                Return
            Else
                InMenu = True
                Send(Stream, Menu)
            End If
            Line = ReadAnswer(Stream)
        End While
    End Sub

    Const Menu As String = vbCrLf & "Change Setup:" & vbCrLf & "  0 Server" & vbCrLf & "  1 Channel 1" & vbCrLf & "  2 Channel 2" & vbCrLf &
        "  8 Exit without save" & vbCrLf & "  9 Save and exit            Your choice ? "

    ' ConnectMode C5 and C0 have the three modem prompts and six after the remote port, CC has the
    ' datagram type, the broadcast prompt and three after the remote port.
    Function ChannelPrompts(ConnectMode As String) As List(Of String)
        Dim Prompts As New List(Of String) From {"BaudRate", "IfMode", "Flow", "Port", "ConnectMode"}
        If ConnectMode = "CC" Then
            Prompts.AddRange({"DatagramType", "SendBroadcast"})
        Else
            Prompts.AddRange({"ModemEscape", "ShowIp", "AutoIncrement"})
        End If
        Prompts.AddRange({"RemoteIp0", "RemoteIp1", "RemoteIp2", "RemoteIp3", "RemotePort"})
        If ConnectMode = "CC" Then
            Prompts.AddRange({"PackCntrl", "SendChar1", "SendChar2"})
        Else
            Prompts.AddRange({"DisConnMode", "FlushMode", "PackCntrl", "DisConnTime", "SendChar1", "SendChar2"})
        End If
        Return Prompts
    End Function

    Function Prompt(Key As String, Value As String) As String
        Select Case Key
            Case "RemoteIp0"
                Return vbCrLf & "Remote IP Address : (" & CInt(Value).ToString("000") & ") "
            Case "RemoteIp1", "RemoteIp2", "RemoteIp3"
                Return ".(" & CInt(Value).ToString("000") & ") "
            Case "RemotePort"
                Return vbCrLf & " Remote Port  (" & Value & ") ? "
        End Select
        Dim Labels As New Dictionary(Of String, String) From {
            {"BaudRate", "Baudrate"}, {"IfMode", "I/F Mode"}, {"Flow", "Flow"}, {"Port", "Port No"},
            {"ConnectMode", "ConnectMode"}, {"ModemEscape", "Send '+++' in Modem Mode"},
            {"ShowIp", "Show IP addr after 'RING'"}, {"AutoIncrement", "Auto increment source port"},
            {"DatagramType", "Datagram Type"}, {"SendBroadcast", "Send as Broadcast"},
            {"DisConnMode", "DisConnMode"}, {"FlushMode", "FlushMode"}, {"PackCntrl", "Pack Cntrl"},
            {"DisConnTime", "DisConnTime"}, {"SendChar1", "SendChar 1"}, {"SendChar2", "SendChar 2"}}
        Return vbCrLf & Labels(Key) & " (" & Value & ") ? "
    End Function

    Sub Send(Stream As NetworkStream, Text As String)
        Dim Bytes As Byte() = Encoding.GetEncoding(28591).GetBytes(Text)
        Stream.Write(Bytes, 0, Bytes.Length)
    End Sub

    ' Reads up to a CR; a LF is passed over. Nothing when the other side has closed.
    Function ReadAnswer(Stream As NetworkStream) As String
        Dim Text As New StringBuilder
        Dim Value As Integer = Stream.ReadByte()
        While Value <> 13
            If Value < 0 Then Return Nothing
            If Value <> 10 Then Text.Append(Chr(Value))
            Value = Stream.ReadByte()
        End While
        Return Text.ToString()
    End Function

End Module
