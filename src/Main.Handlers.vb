' Handles the Main form's events for finding QUALALIO units, choosing a network adapter, reading
' and changing a DSP's Ethernet address, choosing DSP block and system settings, and uploading the
' fader, button, LED and heartbeat configuration. Control handlers store what the user picks in
' form fields such as IP, IPQualalio, Multinetwork, FaderLinLog, Faderactive and the block
' settings. The send routines read those fields later and pass them to SendToServer as a series of
' commands spaced 50 ms apart. DSP address runs go through the BWGetEth and BWSetEth workers. A
' click calls DeactivateDSPButtons, which also starts the progress timer, before RunWorkerAsync,
' and each worker's completion calls ActivateDSPButtons to reset the bar and restore the buttons.
Imports System.ComponentModel
Imports System.Net
Imports System.Net.Dns
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports System.Threading
Imports System.Windows.Forms

Partial Public Class Main
    Inherits Form

#Region "BW.Worker"
    Private Sub BWSetEth_DoWork(sender As Object, e As DoWorkEventArgs) Handles BWSetEth.DoWork
        If Multinetwork = True Then
            IPQualalioArray = IPQualalio.Split("."c)
            IPArray = IP.Split("."c)

            If IPArray(0) = IPQualalioArray(0) Then
                If IPArray(1) = IPQualalioArray(1) Then
                    If IPArray(2) = IPQualalioArray(2) Then
                        WrongAdapter = False
                        xPico.setnewDSPIP()
                    Else
                        WrongAdapter = True
                    End If
                Else
                    WrongAdapter = True
                End If
            Else
                WrongAdapter = True
            End If
        Else
            Dim localIPs As IPAddress() = GetHostEntry(GetHostName()).AddressList

            ' Both enum names print as "InterNetwork" only for IPv4, so IPv6 addresses
            ' ("InterNetworkV6") are skipped. When the host has several IPv4 addresses, IP ends as
            ' the last one in AddressList.
            For Each localIP As IPAddress In localIPs
                If localIP.AddressFamily.ToString() = ProtocolFamily.InterNetwork.ToString() Then
                    IP = localIP.ToString()
                End If
            Next

            IPQualalioArray = IPQualalio.Split("."c)
            IPArray = IP.Split("."c)

            If IPArray(0) = IPQualalioArray(0) Then
                If IPArray(1) = IPQualalioArray(1) Then
                    If IPArray(2) = IPQualalioArray(2) Then
                        WrongAdapter = False
                        xPico.setnewDSPIP()
                    Else
                        WrongAdapter = True
                    End If
                Else
                    WrongAdapter = True
                End If
            Else
                WrongAdapter = True
            End If
        End If


        ' The message depends on Multinetwork, because with several adapters a wrong adapter
        ' choice is a possible cause as well as a wrong device range; no address is written in
        ' either case.
        If WrongAdapter = True Then
            If Multinetwork = True Then
                MsgBox("The selected FALERA Is either In the wrong IP-range Or you've selected the wrong network adapter on the network setup page.", MsgBoxStyle.Critical, "Wrong IP-range!")
            Else
                MsgBox("The selected FALERA is in the wrong IP-range! Please set the IP-address in the same IP-range as your computer.", MsgBoxStyle.Critical, "Wrong IP-range!")
            End If
        End If

        ' These calls run inside DoWork, so the three buttons come back on before
        ' RunWorkerCompleted runs ActivateDSPButtons, which enables them again.
        AppendButtons(btnSearchQUALALIO, True)
        AppendButtons(btnGetEth1, True)
        AppendButtons(btnSetEth1new, True)
    End Sub

    Private Sub BWSetEth_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BWSetEth.RunWorkerCompleted
        BWSetEth.CancelAsync()

        ' The address field is cleared at the end of every set run, whether or not the address was
        ' written.
        tbEth1IPGet.Text = ""

        ' tnSocket is closed after every run of BWSetEth, whether or not the range check passed.
        ' Out of range it is Nothing or already closed, and the handler goes on.
        Try
            tnSocket.Shutdown(SocketShutdown.Both)
            tnSocket.Disconnect(True)
            tnSocket.Close()
        Catch ex As Exception
        End Try

        ' Runs last, so the progress bar stops and the buttons return only after the socket has
        ' been handled.
        ActivateDSPButtons()
    End Sub

    Private Sub BWGetEth_DoWork(sender As Object, e As DoWorkEventArgs) Handles BWGetEth.DoWork
        ' The form itself is passed to xPico.getDSPIP, and the call runs on the worker's thread;
        ' completion then goes through ActivateDSPButtons just as for a set run.
        xPico.getDSPIP(Me)
    End Sub

    Private Sub BWGetEth_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BWGetEth.RunWorkerCompleted
        ActivateDSPButtons()
    End Sub

    ''' <summary>
    ''' Moves the progress bar while BWGetEth or BWSetEth runs; their end resets it.
    ''' </summary>
    Private Sub TimerSetGetDSP_Tick(sender As Object, e As EventArgs) Handles TimerSetGetDSP.Tick
        time += 1
        ' Math.Min keeps Value within Maximum, since setting a ProgressBar value above it throws.
        ' With Maximum 100 the bar stays full from the 100th tick until ActivateDSPButtons sets
        ' time and Value back to 0.
        pbProgressBar.Value = Math.Min(time, pbProgressBar.Maximum)
    End Sub
#End Region

#Region "TextBoxEdited"
    Private Sub mtbPortEth1_KeyUp(sender As Object, e As KeyEventArgs) Handles mtbPortEth1.KeyUp
        ' Eth1Port follows the box on each key release; a change made without a key, such as
        ' pasting with the mouse, does not reach it.
        Eth1Port = mtbPortEth1.Text
    End Sub

    Private Sub mtbIPxPicoNew_KeyUp(sender As Object, e As KeyEventArgs) Handles mtbIPxPicoNew.KeyUp
        ' IPXPico is updated the same way; btnSetxPicoIP_Click checks the box text with
        ' IsValidIPAddress, not this field.
        IPXPico = mtbIPxPicoNew.Text
    End Sub

    Private Sub mtbIPDSPEth1New_KeyUp(sender As Object, e As KeyEventArgs) Handles mtbIPDSPEth1New.KeyUp
        ' The field holds partly typed values too, but btnSetEth1new_Click overwrites IPDSPEth1
        ' from the box through IPmodify after validating it.
        IPDSPEth1 = mtbIPDSPEth1New.Text
    End Sub

    ''' <summary>
    ''' Maps a position "0" to "24" onto 24 minus the position, as two digits: "3" gives "21", "15"
    ''' gives "09", "24" gives "00". Any other string, including "25", "-1" or "03", matches no Case
    ''' and returns the empty string.
    ''' </summary>
    Public Function Fadermaxvalue(Pos As String)
        Dim value As String = ""
        Select Case Pos
            Case "0"
                value = "24"
            Case "1"
                value = "23"
            Case "2"
                value = "22"
            Case "3"
                value = "21"
            Case "4"
                value = "20"
            Case "5"
                value = "19"
            Case "6"
                value = "18"
            Case "7"
                value = "17"
            Case "8"
                value = "16"
            Case "9"
                value = "15"
            Case "10"
                value = "14"
            Case "11"
                value = "13"
            Case "12"
                value = "12"
            Case "13"
                value = "11"
            Case "14"
                value = "10"
            Case "15"
                value = "09"
            Case "16"
                value = "08"
            Case "17"
                value = "07"
            Case "18"
                value = "06"
            Case "19"
                value = "05"
            Case "20"
                value = "04"
            Case "21"
                value = "03"
            Case "22"
                value = "02"
            Case "23"
                value = "01"
            Case "24"
                value = "00"
        End Select
        Return value
    End Function
#End Region

#Region "Selector boxes"
    Private Sub lbQUALALIO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbQUALALIO.SelectedIndexChanged
        ' WaitForPackets selects the empty entry before it removes it.
        If CStr(lbQUALALIO.SelectedItem) = "" Then
            Exit Sub
        End If
        ' An entry starts with the address, padded with spaces.
        IPQualalio = Split(CStr(lbQUALALIO.SelectedItem), " ")(0)
        ' These four buttons are enabled only after a non-empty pick, so they all start with
        ' IPQualalio holding an address taken from the list.
        btnConnect.Enabled = True
        btnSetxPicoIP.Enabled = True
        btnGetEth1.Enabled = True
        btnSetEth1new.Enabled = True
    End Sub

    ''' <summary>
    ''' Both lists are owner-drawn, so their entries are drawn here.
    ''' </summary>
    Private Sub lbDrawItem(sender As Object, e As DrawItemEventArgs) Handles lbQUALALIO.DrawItem, lbNetworkAdapter.DrawItem
        ' An owner-drawn ListBox can raise DrawItem with index -1, for example when it has no
        ' items, and indexing Items with it would throw.
        If e.Index < 0 Then
            Exit Sub
        End If
        e.DrawBackground()
        ' sender is late-bound, so the same code serves both lists. The text is drawn in the
        ' item's own font and colour within its bounds, and the background and focus rectangle
        ' follow the state passed in e.
        e.Graphics.DrawString(CStr(sender.Items(e.Index)), e.Font, New SolidBrush(e.ForeColor), e.Bounds)
        e.DrawFocusRectangle()
    End Sub

    Private Sub lbNetworkAdapter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbNetworkAdapter.SelectedIndexChanged
        ' In multinetwork mode this is the address BWSetEth compares with IPQualalio; with one
        ' adapter, BWSetEth replaces it with the host's own IPv4 address.
        IP = CStr(lbNetworkAdapter.SelectedItem)
    End Sub

    Private Sub cbProtocolEth1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbProtocolEth1.SelectedIndexChanged
        ' Index 0 gives "C5"; every other index, including -1 when nothing is selected, gives
        ' "CC".
        If cbProtocolEth1.SelectedIndex = 0 Then
            Eth1Protocol = "C5"
        Else
            Eth1Protocol = "CC"
        End If
    End Sub

    Private Sub cbFBLBlockEdited(sender As Object, e As EventArgs) Handles cbFaderBlock.SelectedValueChanged, cbFaderBlock.SelectedIndexChanged, cbButtonBlock.SelectedValueChanged, cbButtonBlock.SelectedIndexChanged, cbLEDBlock.SelectedValueChanged, cbLEDBlock.SelectedIndexChanged
        Dim action As String = sender.Name.ToString
        Dim value As String = sender.SelectedIndex.ToString
        ' The third character of the control name picks the block: cbFaderBlock gives "F",
        ' cbButtonBlock "B" and cbLEDBlock "L".
        Dim act As String = action.Substring(2, 1)
        Select Case act
            Case "F"
                FaderBlockSet = value
            Case "B"
                ButtonBlockSet = value
            Case "L"
                LEDBlockSet = value
        End Select
        ' The index is stored as text in the block field and, as a number, drives the labels;
        ' index 2 on the fader box sets FaderBlockSet to "2" and labels Level17 to Level24.
        SetLabels(act, Int(value))
    End Sub
    ''' <summary>
    ''' A fader block spans eight levels, a button block four logic states and an LED block one
    ''' logic meter with four channels, so Pos is scaled by 8, 4 or 1. Fader Pos 1 gives Level9 to
    ''' Level16, button Pos 1 gives LogicState5 to LogicState8, and LED Pos 1 gives LogicMeter2 /
    ''' CH1 to CH4. Any other Origin changes nothing.
    ''' </summary>
    Public Sub SetLabels(Origin As String, Pos As Integer)
        Select Case Origin
            Case "F"
                lbFaderNr1.Text = "Level" & CStr(Pos * 8 + 1)
                lbFaderNr2.Text = "Level" & CStr(Pos * 8 + 2)
                lbFaderNr3.Text = "Level" & CStr(Pos * 8 + 3)
                lbFaderNr4.Text = "Level" & CStr(Pos * 8 + 4)
                lbFaderNr5.Text = "Level" & CStr(Pos * 8 + 5)
                lbFaderNr6.Text = "Level" & CStr(Pos * 8 + 6)
                lbFaderNr7.Text = "Level" & CStr(Pos * 8 + 7)
                lbFaderNr8.Text = "Level" & CStr(Pos * 8 + 8)
            Case "B"
                ' Only the "B" and "L" cases write their block field back from Pos; the "F" case
                ' leaves FaderBlockSet to the caller, as cbFBLBlockEdited sets it.
                ButtonBlockSet = CStr(Pos)
                lbButton1.Text = "LogicState" & CStr(Pos * 4 + 1)
                lbButton2.Text = "LogicState" & CStr(Pos * 4 + 2)
                lbButton3.Text = "LogicState" & CStr(Pos * 4 + 3)
                lbButton4.Text = "LogicState" & CStr(Pos * 4 + 4)
            Case "L"
                LEDBlockSet = CStr(Pos)
                lbLED1.Text = "LogicMeter" & CStr(Pos + 1) & " / CH1"
                lbLED2.Text = "LogicMeter" & CStr(Pos + 1) & " / CH2"
                lbLED3.Text = "LogicMeter" & CStr(Pos + 1) & " / CH3"
                lbLED4.Text = "LogicMeter" & CStr(Pos + 1) & " / CH4"

        End Select

    End Sub
#End Region

#Region "Buttons DSP Settingsget"
    Private Sub btnGetSettings_Click(sender As Object, e As EventArgs) Handles btnGetSettings.Click
        ' The timer starts before the request goes out, and WhoSent holds this button's name by
        ' the time SendToServer sends GetAll.
        TimerGetSettings.Start()
        WhoSent = sender.Name.ToString
        SendToServer(GetAll)
    End Sub
#End Region

#Region "Combo Boxes"
    Private Sub cbBiampDSP_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbBiampDSP.SelectedIndexChanged
        ' Index 0 copies DSPTesiraSet into DSPSystemSet and hides the system choice. Index 1 shows
        ' that choice and sets Nexia, which changes what SendSettings sends last. Any other index
        ' changes nothing.
        If cbBiampDSP.SelectedIndex = 0 Then
            DSPSystemSet = DSPTesiraSet
            cbNexiaSystem.Visible = False
            lbNexiaInfo1.Visible = False
            lbNexiaInfo2.Visible = False
            lbNexiaSystem.Visible = False
            Nexia = False
        ElseIf cbBiampDSP.SelectedIndex = 1 Then
            cbNexiaSystem.Visible = True
            ' Setting index 0 raises cbNexiaSystem_SelectedIndexChanged only when the index
            ' actually changes, so if the box is already at 0, DSPNexiaSet keeps the value it had.
            cbNexiaSystem.SelectedIndex = 0
            lbNexiaInfo1.Visible = True
            lbNexiaInfo2.Visible = True
            lbNexiaSystem.Visible = True
            Nexia = True
        End If
    End Sub

    Private Sub cbNexiaSystem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbNexiaSystem.SelectedIndexChanged
        ' Indices 0 to 3 give "!System1]" to "!System4]"; any other index, such as -1, leaves
        ' DSPNexiaSet unchanged but still sets Nexia.
        If cbNexiaSystem.SelectedIndex = 0 Then
            DSPNexiaSet = "!System1]"
        End If
        If cbNexiaSystem.SelectedIndex = 1 Then
            DSPNexiaSet = "!System2]"
        End If
        If cbNexiaSystem.SelectedIndex = 2 Then
            DSPNexiaSet = "!System3]"
        End If
        If cbNexiaSystem.SelectedIndex = 3 Then
            DSPNexiaSet = "!System4]"
        End If
        Nexia = True
    End Sub

    Private Sub btnSendSettings_Click(sender As Object, e As EventArgs)
        SendSettings()
    End Sub

    Public Sub SendSettings()
        ' Each block command is the command text, the block index and a closing "]", so
        ' FaderBlockSet "2" sends FaderCmd & "2]". The four 50 ms sleeps space the messages and
        ' hold the calling thread for 200 ms in all.
        SendToServer(FaderCmd + FaderBlockSet + "]")
        System.Threading.Thread.Sleep(50)
        SendToServer(ButtonCmd + ButtonBlockSet + "]")
        System.Threading.Thread.Sleep(50)
        SendToServer(LEDCmd + LEDBlockSet + "]")

        System.Threading.Thread.Sleep(50)

        ' Only one system command goes out: DSPTesiraSet when Nexia is False, otherwise
        ' DSPNexiaSet as last chosen in cbNexiaSystem.
        If Nexia = False Then
            SendToServer(DSPTesiraSet)
        Else
            SendToServer(DSPNexiaSet)
        End If
        System.Threading.Thread.Sleep(50)
    End Sub

#End Region

#Region "Button controls"
    Private Sub btnSearchQUALALIO_Click(sender As Object, e As EventArgs) Handles btnSearchQUALALIO.Click
        SearchQUALALIO()
    End Sub

    Private Sub btnSetxPicoIP_Click(sender As Object, e As EventArgs) Handles btnSetxPicoIP.Click
        ' An address that fails IsValidIPAddress is dropped without any message.
        If IsValidIPAddress(mtbIPxPicoNew.Text) Then
            SendNewxPicoIP()
        End If
    End Sub

    ''' <summary>
    ''' SendNewxPicoIP starts this timer when it begins; it runs once and stops.
    ''' </summary>
    Private Sub TimerXPico_Tick(sender As Object, e As EventArgs) Handles TimerXPico.Tick
        TimerXPico.Stop()
    End Sub

    Private Sub btnGetEth1_Click(sender As Object, e As EventArgs) Handles btnGetEth1.Click
        ' WhichEthernet is set before the worker starts. The buttons are locked first, because
        ' RunWorkerAsync throws while the worker is still busy.
        WhichEthernet = 1
        DeactivateDSPButtons()
        BWGetEth.RunWorkerAsync()
    End Sub

    Private Sub btnSetEth1new_Click(sender As Object, e As EventArgs) Handles btnSetEth1new.Click
        If IsValidIPAddress(mtbIPDSPEth1New.Text) Then
            ' The typed address must pass IsValidIPAddress and is stored in IPDSPEth1 through
            ' IPmodify; nothing starts for an invalid address.
            IPDSPEth1 = IPmodify(mtbIPDSPEth1New.Text)
            WhichEthernet = 1
            DeactivateDSPButtons()
            BWSetEth.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Turns off what must wait for a DSP address run and starts its progress bar; the run's end
    ''' gives the buttons back.
    ''' </summary>
    Private Sub DeactivateDSPButtons()
        DeactivateQUALALIOButton()
        btnSearchQUALALIO.Enabled = False
        btnGetEth1.Enabled = False
        btnSetEth1new.Enabled = False
        ' The timer counts on from whatever time holds; ActivateDSPButtons is what sets it back to
        ' 0.
        TimerSetGetDSP.Start()
    End Sub

    ''' <summary>
    ''' Ends a DSP address run: resets its progress bar and gives the buttons back.
    ''' </summary>
    Private Sub ActivateDSPButtons()
        ' The timer stops before time and Value are cleared, so no later tick moves the bar again;
        ' both run on the UI thread.
        TimerSetGetDSP.Enabled = False
        pbProgressBar.Value = 0
        time = 0

        btnSearchQUALALIO.Enabled = True
        btnGetEth1.Enabled = True
        btnSetEth1new.Enabled = True
        ' The connect button is enabled only when no QUALALIO is connected; when one is,
        ' ActivateQUALALIOButton restores the connected controls instead.
        If QUALALIOConnected = True Then
            ActivateQUALALIOButton()
        Else
            btnConnect.Enabled = True
        End If
    End Sub

    Private Sub btnGetFWVersion_Click(sender As Object, e As EventArgs) Handles btnGetFWVersion.Click
        ' As in btnGetSettings_Click, WhoSent records the button name before the request is sent.
        WhoSent = sender.Name.ToString
        SendToServer(GetFW)
    End Sub

    Private Sub btnIdentify_Click(sender As Object, e As EventArgs) Handles btnIdentify.Click
        SendToServer(Identify)
    End Sub

    Private Sub btnRefreshNetwork_Click(sender As Object, e As EventArgs) Handles btnRefreshNetwork.Click
        Dim AmountOfNA As Integer
        ' CheckNetworkAdapter returns the adapter count, and two or more make BWSetEth use the
        ' adapter the user picks. Selecting index 0 raises lbNetworkAdapter_SelectedIndexChanged
        ' when the index changes, which copies the first entry into IP. With fewer than two,
        ' Multinetwork is cleared and the adapter group is left as it is.
        AmountOfNA = CheckNetworkAdapter()
        If AmountOfNA >= 2 Then
            btnRefreshNetwork.Visible = True
            Multinetwork = True
            lbNetworkAdapter.SelectedIndex = 0
            gbNetworkAdapter.Visible = True
        Else
            Multinetwork = False
        End If
    End Sub


#End Region

#Region "Fader settings"
    Private Sub cbDualFader_CheckedChanged(sender As Object, e As EventArgs) Handles cbDualFader.CheckedChanged
        If cbDualFader.Checked Then
            ' Dual mode shows the controls of faders 9 to 16, moves btnAllLin and btnAllLog below
            ' them and sets FaderbankMode "1", which btnSendSettings_Click_1 sends with
            ' FaderbankCmd. Unchecking hides the controls and sets "0". Only visibility changes:
            ' values for faders 9 to 16 are kept, but while unchecked only faders 1 to 8 are sent.
            btnAllLin.Location = New Point(183, 514)
            btnAllLog.Location = New Point(245, 514)
            FaderbankMode = "1"

            lbF9.Visible = True
            lbF10.Visible = True
            lbF11.Visible = True
            lbF12.Visible = True
            lbF13.Visible = True
            lbF14.Visible = True
            lbF15.Visible = True
            lbF16.Visible = True

            pF9c.Visible = True
            pF10c.Visible = True
            pF11c.Visible = True
            pF12c.Visible = True
            pF13c.Visible = True
            pF14c.Visible = True
            pF15c.Visible = True
            pF16c.Visible = True

            cbF9dis.Visible = True
            cbF10dis.Visible = True
            cbF11dis.Visible = True
            cbF12dis.Visible = True
            cbF13dis.Visible = True
            cbF14dis.Visible = True
            cbF15dis.Visible = True
            cbF16dis.Visible = True

            mtbF9.Visible = True
            mtbF10.Visible = True
            mtbF11.Visible = True
            mtbF12.Visible = True
            mtbF13.Visible = True
            mtbF14.Visible = True
            mtbF15.Visible = True
            mtbF16.Visible = True

            mtbmaxF9.Visible = True
            mtbmaxF10.Visible = True
            mtbmaxF11.Visible = True
            mtbmaxF12.Visible = True
            mtbmaxF13.Visible = True
            mtbmaxF14.Visible = True
            mtbmaxF15.Visible = True
            mtbmaxF16.Visible = True
        Else
            btnAllLin.Location = New Point(183, 306)
            btnAllLog.Location = New Point(245, 306)
            FaderbankMode = "0"
            lbF9.Visible = False
            lbF10.Visible = False
            lbF11.Visible = False
            lbF12.Visible = False
            lbF13.Visible = False
            lbF14.Visible = False
            lbF15.Visible = False
            lbF16.Visible = False

            pF9c.Visible = False
            pF10c.Visible = False
            pF11c.Visible = False
            pF12c.Visible = False
            pF13c.Visible = False
            pF14c.Visible = False
            pF15c.Visible = False
            pF16c.Visible = False

            cbF9dis.Visible = False
            cbF10dis.Visible = False
            cbF11dis.Visible = False
            cbF12dis.Visible = False
            cbF13dis.Visible = False
            cbF14dis.Visible = False
            cbF15dis.Visible = False
            cbF16dis.Visible = False

            mtbF9.Visible = False
            mtbF10.Visible = False
            mtbF11.Visible = False
            mtbF12.Visible = False
            mtbF13.Visible = False
            mtbF14.Visible = False
            mtbF15.Visible = False
            mtbF16.Visible = False

            mtbmaxF9.Visible = False
            mtbmaxF10.Visible = False
            mtbmaxF11.Visible = False
            mtbmaxF12.Visible = False
            mtbmaxF13.Visible = False
            mtbmaxF14.Visible = False
            mtbmaxF15.Visible = False
            mtbmaxF16.Visible = False
        End If
    End Sub
    Private Sub rbEdited(sender As Object, e As EventArgs) Handles rbF1c_2.CheckedChanged, rbF1c_2.AppearanceChanged, rbF1c_1.CheckedChanged, rbF1c_1.AppearanceChanged, rbF8c_2.CheckedChanged, rbF8c_2.AppearanceChanged, rbF8c_1.CheckedChanged, rbF8c_1.AppearanceChanged, rbF7c_2.CheckedChanged, rbF7c_2.AppearanceChanged, rbF7c_1.CheckedChanged, rbF7c_1.AppearanceChanged, rbF6c_2.CheckedChanged, rbF6c_2.AppearanceChanged, rbF6c_1.CheckedChanged, rbF6c_1.AppearanceChanged, rbF5c_2.CheckedChanged, rbF5c_2.AppearanceChanged, rbF5c_1.CheckedChanged, rbF5c_1.AppearanceChanged, rbF4c_2.CheckedChanged, rbF4c_2.AppearanceChanged, rbF4c_1.CheckedChanged, rbF4c_1.AppearanceChanged, rbF3c_2.CheckedChanged, rbF3c_2.AppearanceChanged, rbF3c_1.CheckedChanged, rbF3c_1.AppearanceChanged, rbF2c_2.CheckedChanged, rbF2c_2.Click, rbF2c_2.AppearanceChanged, rbF2c_1.CheckedChanged, rbF2c_1.AppearanceChanged, rbF16c_2.CheckedChanged, rbF16c_2.AppearanceChanged, rbF16c_1.CheckedChanged, rbF16c_1.AppearanceChanged, rbF15c_2.CheckedChanged, rbF15c_2.AppearanceChanged, rbF15c_1.CheckedChanged, rbF15c_1.AppearanceChanged, rbF14c_2.CheckedChanged, rbF14c_2.AppearanceChanged, rbF14c_1.CheckedChanged, rbF14c_1.AppearanceChanged, rbF13c_2.CheckedChanged, rbF13c_2.AppearanceChanged, rbF13c_1.CheckedChanged, rbF13c_1.AppearanceChanged, rbF12c_2.CheckedChanged, rbF12c_2.AppearanceChanged, rbF12c_1.CheckedChanged, rbF12c_1.AppearanceChanged, rbF11c_2.CheckedChanged, rbF11c_2.AppearanceChanged, rbF11c_1.CheckedChanged, rbF11c_1.AppearanceChanged, rbF10c_2.CheckedChanged, rbF10c_2.AppearanceChanged, rbF10c_1.CheckedChanged, rbF10c_1.AppearanceChanged, rbF9c_2.CheckedChanged, rbF9c_2.AppearanceChanged, rbF9c_1.CheckedChanged, rbF9c_1.AppearanceChanged
        ' A lookup that finds no panel or radio button leaves pnl or LogLin Nothing; the exception
        ' that follows is swallowed by the Catch, and FaderLinLog keeps its value.
        Try
            Dim val As String = sender.Name.ToString
            Dim ValStr As String
            Dim LogLin As RadioButton
            Dim pnl As Panel

            ' One-digit names such as rbF3c_2 have seven characters, so one character four from
            ' the end gives "3"; rbF12c_1 has eight, so two characters five from the end give
            ' "12".
            If Len(val) < 8 Then

                ValStr = val.Substring(Len(val) - 4, 1)
            Else
                ValStr = val.Substring(Len(val) - 5, 2)

            End If

            ' Either radio button of a pair leads to reading the _1 button inside panel pF<n>c:
            ' checked stores "1" in FaderLinLog(n), otherwise "0".
            pnl = CType(gbFader.Controls.Item("pF" & ValStr & "c"), Panel)
            LogLin = CType(pnl.Controls.Item("rbF" & ValStr & "c_1"), RadioButton)
            If LogLin.Checked = False Then
                FaderLinLog(CInt(ValStr)) = "0"
            Else
                FaderLinLog(CInt(ValStr)) = "1"
            End If

        Catch ex As Exception

        End Try

    End Sub
    Private Sub cbxEdited(sender As Object, e As EventArgs) Handles cbF16dis.CheckStateChanged, cbF16dis.CheckedChanged, cbF15dis.CheckStateChanged, cbF15dis.CheckedChanged, cbF14dis.CheckedChanged, cbF14dis.CheckStateChanged, cbF13dis.CheckedChanged, cbF13dis.CheckStateChanged, cbF12dis.CheckedChanged, cbF12dis.CheckStateChanged, cbF11dis.CheckedChanged, cbF11dis.CheckStateChanged, cbF10dis.CheckedChanged, cbF10dis.CheckStateChanged, cbF9dis.CheckedChanged, cbF9dis.CheckStateChanged, cbF8dis.CheckStateChanged, cbF8dis.CheckedChanged, cbF7dis.CheckStateChanged, cbF7dis.CheckedChanged, cbF6dis.CheckedChanged, cbF6dis.CheckStateChanged, cbF5dis.CheckedChanged, cbF5dis.CheckStateChanged, cbF4dis.CheckedChanged, cbF4dis.CheckStateChanged, cbF3dis.CheckedChanged, cbF3dis.CheckStateChanged, cbF2dis.CheckedChanged, cbF2dis.CheckStateChanged, cbF1dis.CheckedChanged, cbF1dis.CheckStateChanged
        Try
            Dim val As String = sender.Name.ToString
            Dim ValStr As String

            ' The same name parsing applies: cbF7dis gives "7" and cbF14dis gives "14". Faders 1
            ' to 8 count toward bank 1 and 9 to 16 toward bank 2, with ValStr compared to 9 as a
            ' number.
            If Len(val) < 8 Then

                ValStr = val.Substring(Len(val) - 4, 1)
            Else
                ValStr = val.Substring(Len(val) - 5, 2)

            End If

            Dim cbox As CheckBox = CType(gbFader.Controls.Item("cbF" & ValStr & "dis"), CheckBox)
            ' Unchecking marks the fader active and lowers its bank's count. A toggle raises both
            ' CheckedChanged and CheckStateChanged, and both are handled here, so each toggle
            ' moves the count by two; with eight faders per bank, 16 is reached as the last one is
            ' disabled.
            If cbox.Checked = False Then
                Faderactive(CInt(ValStr)) = "1"
                If ValStr < 9 Then
                    AmountDisableBank1 -= 1
                Else
                    AmountDisableBank2 -= 1
                End If
            Else
                If ValStr < 9 Then
                    AmountDisableBank1 += 1
                Else
                    AmountDisableBank2 += 1
                End If

                ' When the fader's bank would have no active fader, the box is unchecked again
                ' through AppendCheckBoxes and Faderactive keeps its earlier value.
                If (ValStr < 9 And AmountDisableBank1 = 16) Or (ValStr >= 9 And AmountDisableBank2 = 16) Then
                    MsgBox("At least 1 Fader needs to be active per Bank.", MsgBoxStyle.Critical, "Configuration not valid!")
                    AppendCheckBoxes(CType(sender, CheckBox), False)


                Else

                    Faderactive(CInt(ValStr)) = "0"
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSendSettings_Click_1(sender As Object, e As EventArgs) Handles btnSendSettings.Click
        Dim AmountFader As Integer
        Dim mtb As MaskedTextBox
        Dim mtbMax As MaskedTextBox
        Dim Valid As Boolean = True

        ' Validation covers only the shown faders, 8 or 16 in dual mode. Each needs mtbF<n> and
        ' mtbmaxF<n> filled to the end of their masks, as must the five mtbB and mtbL boxes, and
        ' mtbHB when heartbeat is on. Any gap sets Valid False, and nothing is sent.
        If cbDualFader.Checked Then
            AmountFader = 16
        Else
            AmountFader = 8
        End If

        For i As Integer = 1 To AmountFader
            mtb = CType(gbFader.Controls.Item("mtbF" & i.ToString), MaskedTextBox)
            mtbMax = CType(gbFader.Controls.Item("mtbmaxF" & i.ToString), MaskedTextBox)
            If String.IsNullOrEmpty(mtb.Text) Or Not mtb.MaskCompleted Then
                Valid = False
            End If
            If String.IsNullOrEmpty(mtbMax.Text) Or Not mtbMax.MaskCompleted Then
                Valid = False
            End If
        Next

        For n As Integer = 1 To 5
            mtb = CType(gbFader.Controls.Item("mtbL" & n.ToString), MaskedTextBox)
            mtbMax = CType(gbFader.Controls.Item("mtbB" & n.ToString), MaskedTextBox)
            If String.IsNullOrEmpty(mtb.Text) Or Not mtb.MaskCompleted Then
                Valid = False
            End If
            If String.IsNullOrEmpty(mtbMax.Text) Or Not mtbMax.MaskCompleted Then
                Valid = False
            End If
        Next

        If cbxHeartbeat.Checked Then
            mtb = CType(gbFader.Controls.Item("mtbHB"), MaskedTextBox)
            If String.IsNullOrEmpty(mtb.Text) Or Not mtb.MaskCompleted Then
                Valid = False
            End If
        End If

        If Valid Then
            DeactivateQUALALIOButton()

            If cbDualFader.Checked Then
                AmountFader = 16
            Else
                AmountFader = 8
            End If

            ' The send order is fixed: unit number, bank mode, four commands per fader, two per
            ' button/LED index, the two button state strings, then the heartbeat. Each send is
            ' followed by 50 ms, so 16 faders make 79 sends and about 3.95 s of sleep on the UI
            ' thread; 8 faders make 47 sends and about 2.35 s.
            SendToServer(QUALALIONrCmd & QUALALIONr)
            System.Threading.Thread.Sleep(50)
            SendToServer(FaderbankCmd & FaderbankMode)
            System.Threading.Thread.Sleep(50)

            Dim Letter As Char
            For v As Integer = 1 To AmountFader
                ' Faders are addressed by letter, with v + 96 as the character code: fader 1 is
                ' "a", 3 is "c" and 16 is "p". An active fader 3 sends FaderactiveCmd & "c1".
                Letter = Chr(v + 96)
                SendToServer(FaderactiveCmd & Letter & Faderactive(v))
                System.Threading.Thread.Sleep(50)
                SendToServer(FadercurveCmd & Letter & FaderLinLog(v))
                System.Threading.Thread.Sleep(50)
                mtb = CType(gbFader.Controls.Item("mtbF" & v.ToString), MaskedTextBox)
                SendToServer(FaderIDCmd & Letter & mtb.Text)
                System.Threading.Thread.Sleep(50)
                mtb = CType(gbFader.Controls.Item("mtbmaxF" & v.ToString), MaskedTextBox)
                SendToServer(FaderMaxCmd & Letter & mtb.Text)
                System.Threading.Thread.Sleep(50)
            Next

            For x As Integer = 1 To 5
                mtb = CType(gbFader.Controls.Item("mtbB" & x.ToString), MaskedTextBox)
                ' Buttons and LEDs use the digits 1 to 5 instead of letters, e.g. ButtonIDCmd &
                ' "2" & the text of mtbB2.
                SendToServer(ButtonIDCmd & x.ToString & mtb.Text)
                System.Threading.Thread.Sleep(50)
                mtb = CType(gbFader.Controls.Item("mtbL" & x.ToString), MaskedTextBox)
                SendToServer(LEDIDCmd & x.ToString & mtb.Text)
                System.Threading.Thread.Sleep(50)
            Next

            SendToServer("#-0" & ButtonOn)
            System.Threading.Thread.Sleep(50)
            SendToServer("#-1" & ButtonOff)
            System.Threading.Thread.Sleep(50)

            If cbxHeartbeat.Checked Then
                mtb = CType(gbFader.Controls.Item("mtbHB"), MaskedTextBox)
                ' The heartbeat command carries "1" followed by the mtbHB text when enabled, and a
                ' bare "0" when not.
                SendToServer(HeartbeatCmd & "1" & mtb.Text)
                System.Threading.Thread.Sleep(50)
            Else
                SendToServer(HeartbeatCmd & "0")
                System.Threading.Thread.Sleep(50)
            End If

            ' The QUALALIO buttons, turned off at the start of the upload, come back only after
            ' the last send.
            ActivateQUALALIOButton()
        Else
            MsgBox("Configuration values not valid! Empty or not fully filled out fields are not allowed.", MsgBoxStyle.Critical, "Values not valid!")
        End If
    End Sub

    Private Sub btnGetFWVersion_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnStartCalibration_Click(sender As Object, e As EventArgs) Handles btnStartCalibration.Click
        ' Sends FaderCalibrationCmd on its own, with no argument and without locking any buttons.
        SendToServer(FaderCalibrationCmd)
    End Sub


#End Region
End Class
