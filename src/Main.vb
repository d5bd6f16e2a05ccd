<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level is Private, so only this class and its other partial parts can reach the
    ''' connection fields.
    ''' </summary>
    Dim Client As Net.Sockets.TcpClient
    ''' <summary>
    ''' ReadLine returns Nothing once the remote side closes the stream, so callers must treat
    ''' Nothing as a closed connection, not as an empty reply.
    ''' </summary>
    Dim RX As System.IO.StreamReader
    ''' <summary>
    ''' A StreamWriter holds written text in its buffer until Flush is called or AutoFlush is set,
    ''' so a command may not reach the socket at the moment it is written.
    ''' </summary>
    Dim TX As System.IO.StreamWriter
    Dim RawData As String
    ''' <summary>
    ''' The device codes of the button colours in the order of cbButtonOn and cbButtonOff.
    ''' </summary>
    Dim ButtonColorCodes() As String = {"0", "4", "6", "1", "2", "3", "5", "7", "8"}

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnRefreshNetwork_Click(btnRefreshNetwork, e)
        ' The designer sets these controls before they have names, so their handlers could not
        ' fill in the values that Send Settings sends.
        cbDualFader_CheckedChanged(cbDualFader, e)
        cbxHeartbeat_CheckedChanged(cbxHeartbeat, e)
        For i As Integer = 1 To 16
            rbEdited(gbFader.Controls("pF" & i & "c").Controls("rbF" & i & "c_1"), e)
            If CType(gbFader.Controls("cbF" & i & "dis"), CheckBox).Checked Then
                Faderactive(i) = "0"
            Else
                Faderactive(i) = "1"
            End If
        Next
        ' setnewDSPIP walks the setup menu by the protocol, and its box is hidden.
        cbProtocolEth1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Writes one command line to the device and flushes it, so it reaches the socket at once.
    ''' </summary>
    Public Sub SendToServer(ByVal Data As String)
        Try
            TX.WriteLine(Data)
            TX.Flush()
        Catch ex As Exception
            ' A closed connection is reported by ReceiveAnswers.
        End Try
    End Sub

    Private Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click
        If QUALALIOConnected = False Then
            Try
                Client = New Net.Sockets.TcpClient(IPQualalio, 10001)
            Catch ex As Net.Sockets.SocketException
                MsgBox("No connection could be established! Please try it again.", MsgBoxStyle.Critical, "No connection possible!")
                Exit Sub
            End Try
            RX = New System.IO.StreamReader(Client.GetStream())
            TX = New System.IO.StreamWriter(Client.GetStream())
            Dim Reader As New Threading.Thread(AddressOf ReceiveAnswers)
            Reader.IsBackground = True
            Reader.Start()
            QUALALIOConnected = True
            ActivateQUALALIOButton()
            btnConnect.Text = "Disconnect"
            btnGetFWVersion_Click(btnGetFWVersion, e)
        Else
            QUALALIOConnected = False
            Client.Close()
            DeactivateQUALALIOButton()
            btnConnect.Text = "Connect"
            ' TimerDisconnect gives Connect back after 4 s.
            TimerDisconnect.Start()
        End If
    End Sub

    ''' <summary>
    ''' Runs on its own thread and hands each answer line to ReadAnswer on the UI thread.
    ''' </summary>
    Private Sub ReceiveAnswers()
        Try
            RawData = RX.ReadLine()
            While RawData IsNot Nothing
                BeginInvoke(New Action(Of String)(AddressOf ReadAnswer), RawData)
                RawData = RX.ReadLine()
            End While
            BeginInvoke(New Action(AddressOf ConnectionClosed))
        Catch ex As Exception
            ' Disconnect closes the stream under ReadLine.
        End Try
    End Sub

    Private Sub ConnectionClosed()
        If QUALALIOConnected = True Then
            MsgBox("The connection to the QUALALIO has been closed.", MsgBoxStyle.Critical, "Connection closed!")
            btnConnect_Click(btnConnect, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' WhoSent tells which request the answer belongs to.
    ''' </summary>
    Private Sub ReadAnswer(ByVal Answer As String)
        Select Case WhoSent
            Case "btnGetFWVersion"
                FWVersion = Answer
                tbFWVersion.Text = FWVersion
            Case "btnGetSettings"
                ' The settings end with "]" and may come in several parts.
                TCPInput = TCPInput & Answer
                Alltogether = TCPInput.EndsWith("]")
                If Alltogether Then
                    Settings = TCPInput.TrimEnd("]"c).Split(";"c)
                End If
            Case "GetColor"
                ' The answer is "-0" and the on colour, ";", "-1" and the off colour.
                Dim Colors() As String = Answer.Split(";"c)
                cbButtonOn.SelectedIndex = Array.IndexOf(ButtonColorCodes, Colors(0).Substring(2))
                cbButtonOff.SelectedIndex = Array.IndexOf(ButtonColorCodes, Colors(1).Substring(2))
        End Select
    End Sub

    ''' <summary>
    ''' Lists the IPv4 address of each of the computer's network adapters and returns how many
    ''' there are.
    ''' </summary>
    Public Function CheckNetworkAdapter() As Integer
        lbNetworkAdapter.Items.Clear()
        For Each Adapter As Net.NetworkInformation.NetworkInterface In Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            For Each Address As Net.NetworkInformation.UnicastIPAddressInformation In Adapter.GetIPProperties().UnicastAddresses
                If Address.Address.AddressFamily = Net.Sockets.AddressFamily.InterNetwork AndAlso Not Net.IPAddress.IsLoopback(Address.Address) Then
                    lbNetworkAdapter.Items.Add(Address.Address.ToString())
                End If
            Next
        Next
        Return lbNetworkAdapter.Items.Count
    End Function

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
