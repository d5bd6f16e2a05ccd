' Drives the settings and menu side of the main form. Combo-box choices become code strings in
' ButtonOn and ButtonOff, and buttons select one radio option for all 16 faders at once. A dB
' entry is converted to a 0–65535 level, and the menu items change color on hover. The update
' check fetches a small XML document through GetWebPage, splits its text into a version and a
' link, and compares that version with the running assembly. TimerGetSettings_Tick expects
' Settings entries 1 to 43 to be filled when it fires; it copies them into the form's fields and
' then requests colors with SendToServer.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Base disposal sits in Finally so the form's own resources are released even if disposing
        ' the designer components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

    Private Sub cbButtonOn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbButtonOn.SelectedIndexChanged
        ' List order differs from code order: index 1 gives "4", index 2 gives "6" and index 3
        ' gives "1". Any other index, such as -1 for a cleared selection, leaves ButtonOn
        ' unchanged.
        Select Case cbButtonOn.SelectedIndex
            Case 0
                ButtonOn = "0"
            Case 1
                ButtonOn = "4"
            Case 2
                ButtonOn = "6"
            Case 3
                ButtonOn = "1"
            Case 4
                ButtonOn = "2"
            Case 5
                ButtonOn = "3"
            Case 6
                ButtonOn = "5"
            Case 7
                ButtonOn = "7"
            Case 8
                ButtonOn = "8"
        End Select
    End Sub

    Private Sub cbButtonOff_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbButtonOff.SelectedIndexChanged
        ' Uses the same index-to-code table as cbButtonOn, so both lists must keep the same item
        ' order; a cleared selection leaves ButtonOff as it was.
        Select Case cbButtonOff.SelectedIndex
            Case 0
                ButtonOff = "0"
            Case 1
                ButtonOff = "4"
            Case 2
                ButtonOff = "6"
            Case 3
                ButtonOff = "1"
            Case 4
                ButtonOff = "2"
            Case 5
                ButtonOff = "3"
            Case 6
                ButtonOff = "5"
            Case 7
                ButtonOff = "7"
            Case 8
                ButtonOff = "8"
        End Select
    End Sub

    ''' <summary>
    ''' Checks the _1 radio button for faders 1 to 16; btnAllLog_Click does the same with the _2
    ''' buttons.
    ''' </summary>
    Private Sub btnAllLin_Click(sender As Object, e As EventArgs) Handles btnAllLin.Click
        rbF1c_1.Checked = True
        rbF2c_1.Checked = True
        rbF3c_1.Checked = True
        rbF4c_1.Checked = True
        rbF5c_1.Checked = True
        rbF6c_1.Checked = True
        rbF7c_1.Checked = True
        rbF8c_1.Checked = True
        rbF9c_1.Checked = True
        rbF10c_1.Checked = True
        rbF11c_1.Checked = True
        rbF12c_1.Checked = True
        rbF13c_1.Checked = True
        rbF14c_1.Checked = True
        rbF15c_1.Checked = True
        rbF16c_1.Checked = True
    End Sub

    Private Sub btnAllLog_Click(sender As Object, e As EventArgs) Handles btnAllLog.Click
        rbF1c_2.Checked = True
        rbF2c_2.Checked = True
        rbF3c_2.Checked = True
        rbF4c_2.Checked = True
        rbF5c_2.Checked = True
        rbF6c_2.Checked = True
        rbF7c_2.Checked = True
        rbF8c_2.Checked = True
        rbF9c_2.Checked = True
        rbF10c_2.Checked = True
        rbF11c_2.Checked = True
        rbF12c_2.Checked = True
        rbF13c_2.Checked = True
        rbF14c_2.Checked = True
        rbF15c_2.Checked = True
        rbF16c_2.Checked = True
    End Sub

    ''' <summary>
    ''' One handler serves the three top-level items; sender is read late-bound by Name to choose
    ''' which item gets the black-on-white hover colors.
    ''' </summary>
    Private Sub MenuStrip1_MouseEnter(sender As Object, e As EventArgs) Handles FileToolStripMenuItem.MouseEnter, AboutToolStripMenuItem.MouseEnter, HelpToolStripMenuItem.MouseEnter

        MenuStrip1.ForeColor = Color.White

        Select Case sender.Name.ToString
            Case "FileToolStripMenuItem"
                FileToolStripMenuItem.ForeColor = Color.Black
                FileToolStripMenuItem.BackColor = Color.White
            Case "HelpToolStripMenuItem"
                HelpToolStripMenuItem.ForeColor = Color.Black
                HelpToolStripMenuItem.BackColor = Color.White
            Case "AboutToolStripMenuItem"
                AboutToolStripMenuItem.ForeColor = Color.Black
                AboutToolStripMenuItem.BackColor = Color.White
        End Select

    End Sub

    Private Sub MenuStrip1_MouseLeave(sender As Object, e As EventArgs) Handles FileToolStripMenuItem.MouseLeave, AboutToolStripMenuItem.MouseLeave, HelpToolStripMenuItem.MouseLeave

        ' RGB packs the channels in OLE order, which is why the resting color goes through
        ' ColorTranslator.FromOle.
        MenuStrip1.ForeColor = Color.Gainsboro
        Select Case sender.Name.ToString
            Case "FileToolStripMenuItem"
                FileToolStripMenuItem.ForeColor = Color.Gainsboro
                FileToolStripMenuItem.BackColor = ColorTranslator.FromOle(RGB(0, 97, 125))
            Case "HelpToolStripMenuItem"
                HelpToolStripMenuItem.ForeColor = Color.Gainsboro
                HelpToolStripMenuItem.BackColor = ColorTranslator.FromOle(RGB(0, 97, 125))
            Case "AboutToolStripMenuItem"
                AboutToolStripMenuItem.ForeColor = Color.Gainsboro
                AboutToolStripMenuItem.BackColor = ColorTranslator.FromOle(RGB(0, 97, 125))
        End Select

    End Sub

    Private Sub CheckForSWUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckForSWUpdateToolStripMenuItem.Click
        CheckSWVersion()
    End Sub

    Sub CheckSWVersion()
        Dim XMLVersionInfo As New XmlDocument
        Try
            ' GetWebPage returns an empty string on any network failure, so LoadXml throws here
            ' and the catch below shows the connection message.
            XMLVersionInfo.LoadXml(GetWebPage("https://www.vendor.example/fileadmin/user_upload/Produkte/01-ARVIGO/ARVIGOmoto/Symetrix/ARVIGOmotoSymetrix.xml"))
            ' The document's whole text is expected as version@link; text without an @ gives a
            ' one-element array, and reading arr(1) throws into the same catch.
            Dim arr() As String = XMLVersionInfo.InnerText.Split("@"c)
            Dim PublishedVersionText As String = arr(0)
            Dim DownloadLink As String = arr(1)
            SWVersion = Reflection.Assembly.GetExecutingAssembly().GetName().Version
            Dim PublishedVersion As Version = Version.Parse(PublishedVersionText)
            If SWVersion < PublishedVersion Then
                If (MessageBox.Show("Do you want to download the new version?", "New ARVIGO configuration Software available!", MessageBoxButtons.YesNo) = DialogResult.Yes) Then
                    Dim DownloadUri As Uri = Nothing
                    ' Only absolute http or https links are opened; any other link text is ignored
                    ' without a message.
                    If Uri.TryCreate(DownloadLink, UriKind.Absolute, DownloadUri) AndAlso (DownloadUri.Scheme = Uri.UriSchemeHttp OrElse DownloadUri.Scheme = Uri.UriSchemeHttps) Then
                        Process.Start(DownloadUri.AbsoluteUri)
                    End If
                End If
            ElseIf SWVersion = PublishedVersion Then
                MsgBox("ARVIGO configuration Software is up to date!", MsgBoxStyle.Information, "Software is up to date!")
            End If
        Catch ex As Exception
            ' Every failure above ends here, including a malformed reply or version text, so this
            ' message appears even when the connection worked.
            MsgBox("Could not check Software version, please make sure that you've got a working internet connection.", MsgBoxStyle.Critical, "Could not check Software version!")
        End Try
    End Sub

    ''' <summary>
    ''' Performs a synchronous GET and returns the body decoded as UTF-8, or an empty string on any
    ''' exception; callers cannot tell an empty body from a failure.
    ''' </summary>
    Public Function GetWebPage(ByVal URL As String) As String
        ' New Uri runs outside the Try, so a malformed URL throws to the caller instead of
        ' yielding an empty string.
        Dim HttpWReq As HttpWebRequest = CType(WebRequest.Create(New Uri(URL)), HttpWebRequest)

        With HttpWReq
            .Method = "GET"
            .MaximumAutomaticRedirections = 4
            .MaximumResponseHeadersLength = 4
            .ContentLength = 0
        End With

        Dim TextReader As StreamReader = Nothing
        Dim WebResp As HttpWebResponse = Nothing

        Dim Result As String = String.Empty

        Try
            WebResp = CType(HttpWReq.GetResponse(), HttpWebResponse)

            Dim ReceiveStream As Stream = WebResp.GetResponseStream()

            TextReader = New StreamReader(ReceiveStream, Encoding.UTF8)

            Result = TextReader.ReadToEnd()
        Catch ex As Exception
            Result = String.Empty
        Finally
            ' Closing in Finally releases the response on both success and failure.
            If WebResp IsNot Nothing Then WebResp.Close()
            If TextReader IsNot Nothing Then TextReader.Close()
        End Try

        Return Result
    End Function

    ''' <summary>
    ''' Acts as a one-shot delay: btnConnect comes back after one interval and the timer stops
    ''' itself.
    ''' </summary>
    Private Sub TimerDisconnect_Tick(sender As Object, e As EventArgs) Handles TimerDisconnect.Tick
        btnConnect.Enabled = True
        TimerDisconnect.Stop()
    End Sub

    Private Sub btnConvert_Click(sender As Object, e As EventArgs) Handles btnConvert.Click
        Dim dBValue As Single = 0
        Dim LevelValue As Double = 0

        ' Check_calc keeps this button disabled unless the entry is complete and within range.
        dBValue = Convert.ToSingle(mtbCalc.Text)
        ' Maps -72..12 dB linearly onto 0..65535 over the 84 dB span; e.g. 0 dB gives 65535*72/84
        ' = 56172.86, rounded to 56173, and -72 gives 0.
        LevelValue = (((65535 * (dBValue + 72)) / 84))

        LevelValue = Math.Round(LevelValue, 0, MidpointRounding.AwayFromZero)
        tbCalcResult.Text = LevelValue.ToString

    End Sub

    ''' <summary>
    ''' Enables btnConvert only for a completed entry from -72 to 12. An out-of-range entry is
    ''' cleared, which raises TextChanged and runs this check again.
    ''' </summary>
    Private Sub Check_calc()
        If mtbCalc.MaskCompleted = True Then
            If (Convert.ToSingle(mtbCalc.Text)) <= 12 And (Convert.ToInt32(mtbCalc.Text)) >= -72 Then

                btnConvert.Enabled = True
            Else
                mtbCalc.Text = ""
                btnConvert.Enabled = False
            End If
        Else
            btnConvert.Enabled = False
        End If
    End Sub
    Private Sub mtbCalc_TextChanged(sender As Object, e As EventArgs) Handles mtbCalc.TextChanged
        Check_calc()
    End Sub

    Private Sub mtbCalc_KeyUp(sender As Object, e As KeyEventArgs) Handles mtbCalc.KeyUp
        Check_calc()
    End Sub

    Private Sub TimerGetSettings_Tick(sender As Object, e As EventArgs) Handles TimerGetSettings.Tick
        Dim SettingText As String
        Dim ColonIndex As Integer
        Dim mtb As MaskedTextBox
        Dim cbx As CheckBox
        Dim HeartbeatFlag As String

        ' Stopping first makes the tick fire once for each start of the timer.
        TimerGetSettings.Stop()
        For i = 1 To 16
            mtb = gbFader.Controls("mtbF" & i)
            ' InStr returns the 1-based colon position, which as a 0-based Substring start lands
            ' just after the colon; e.g. for "X:1234" InStr gives 2 and Substring(2, 4) returns
            ' "1234". Without a colon InStr gives 0, and text too short after it throws.
            ColonIndex = InStr(Settings(i), ":", CompareMethod.Binary)
            SettingText = (Settings(i).Substring(ColonIndex, 4))
            AppendMaskedTextBoxes(mtb, SettingText)
        Next
        ' Entries 17 to 32 fill mtbmaxF1 to mtbmaxF16 and take five characters instead of four.
        For i = 17 To 32
            mtb = gbFader.Controls("mtbmaxF" & i - 16)
            ColonIndex = InStr(Settings(i), ":", CompareMethod.Binary)
            SettingText = (Settings(i).Substring(ColonIndex, 5))
            AppendMaskedTextBoxes(mtb, SettingText)
        Next
        ' Entries 33–37 fill mtbB1–mtbB5 and 38–42 fill mtbL1–mtbL5; each control number is the
        ' setting index minus the loop's offset.
        For i = 33 To 37
            mtb = gbFader.Controls("mtbB" & i - 32)
            ColonIndex = InStr(Settings(i), ":", CompareMethod.Binary)
            SettingText = (Settings(i).Substring(ColonIndex, 4))
            AppendMaskedTextBoxes(mtb, SettingText)
        Next
        For i = 38 To 42
            mtb = gbFader.Controls("mtbL" & i - 37)
            ColonIndex = InStr(Settings(i), ":", CompareMethod.Binary)
            SettingText = (Settings(i).Substring(ColonIndex, 4))
            AppendMaskedTextBoxes(mtb, SettingText)
        Next

        cbx = gbFader.Controls("cbxHeartbeat")
        ' Entry 43 carries two values: its second character sets the heartbeat check box, and the
        ' four characters after its colon fill mtbHB. A flag other than "1" or "0" leaves the box
        ' untouched.
        HeartbeatFlag = Settings(43).Substring(1, 1)
        Select Case HeartbeatFlag
            Case "1"
                AppendCheckBoxes(cbx, True)
            Case "0"
                AppendCheckBoxes(cbx, False)
        End Select
        mtb = gbFader.Controls("mtbHB")
        ColonIndex = InStr(Settings(43), ":", CompareMethod.Binary)
        SettingText = (Settings(43).Substring(ColonIndex, 4))
        AppendMaskedTextBoxes(mtb, SettingText)

        ' These fields are set before SendToServer runs, so the GetColor send already sees the
        ' cleared input and the new WhoSent value.
        TCPInput = ""
        Alltogether = False
        WhoSent = "GetColor"
        SendToServer(GetColor)
        ActivateQUALALIOButton()

    End Sub

    Private Sub cbxHeartbeat_CheckedChanged(sender As Object, e As EventArgs) Handles cbxHeartbeat.CheckedChanged
        ' mtbHB and its label are visible only while the heartbeat box is checked.
        If cbxHeartbeat.Checked = True Then
            lbHB.Visible = True
            mtbHB.Visible = True
        Else
            lbHB.Visible = False
            mtbHB.Visible = False
        End If

    End Sub

End Class
