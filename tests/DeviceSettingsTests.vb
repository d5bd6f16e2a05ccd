Public Class DeviceSettingsTests

    ''' <summary>
    ''' The fader page's boxes are found by name in gbFader, so loops can build names such as
    ''' "mtbF16". A name not in that collection gives Nothing.
    ''' </summary>
    Private Shared Function Box(F As Main, Name As String) As Control
        Return F.gbFader.Controls(Name)
    End Function

    Private Shared Function Took(Line As String) As Boolean
        Return DeviceLog().Contains("command " & Line)
    End Function

    <Fact>
    Public Sub SentSettingsComeBackWithGetSettings()
        Connect()
        Read(Function(F)
                 F.tcQUALALIO.SelectedTab = F.ARVIGOmoto3
                 F.cbDualFader.Checked = True
                 For i As Integer = 1 To 16
                     Box(F, "mtbF" & i).Text = (1000 + i).ToString()
                     Box(F, "mtbmaxF" & i).Text = (60000 + i).ToString()
                 Next
                 For i As Integer = 1 To 5
                     Box(F, "mtbB" & i).Text = (2000 + i).ToString()
                     Box(F, "mtbL" & i).Text = (3000 + i).ToString()
                 Next
                 ' Bank 2 keeps all its faders disabled, as it starts.
                 F.cbF1dis.Checked = False
                 F.rbF1c_2.Checked = True
                 F.cbxHeartbeat.Checked = True
                 F.mtbHB.Text = "0500"
                 F.cbButtonOn.SelectedIndex = 2
                 F.cbButtonOff.SelectedIndex = 4
                 F.btnSendSettings.PerformClick()
                 Return True
             End Function)
        ' The heartbeat line "#<10500" is "1" for on, then the interval "0500". The other lines
        ' below are checked without waiting again. Fader letters run a to p, so "#*a1001" is fader
        ' 1's ID and "#[p60016" is fader 16's maximum.
        Assert.True(Until(Function(F) Took("#<10500")))
        For Each Line As String In {"#S1", "#)a1", "#(a0", "#)b0", "#(b1", "#)i0", "#*a1001", "#[p60016", "#&52005", "#+53005", "#-06", "#-12"}
            Assert.True(Took(Line), Line)
        Next

        ' Every field the answer should refill is cleared first, so the values asserted below can
        ' only have come back from the device.
        Read(Function(F)
                 For Each Name As String In {"mtbF1", "mtbF16", "mtbmaxF1", "mtbmaxF16", "mtbB5", "mtbL5", "mtbHB"}
                     Box(F, Name).Text = ""
                 Next
                 F.cbxHeartbeat.Checked = False
                 F.cbButtonOn.SelectedIndex = -1
                 F.cbButtonOff.SelectedIndex = -1
                 F.btnGetSettings.PerformClick()
                 Return True
             End Function)
        ' The combo boxes are the signal that the answer has been applied; the text fields are
        ' read only after that.
        Assert.True(Until(Function(F) F.cbButtonOn.SelectedIndex = 2 AndAlso F.cbButtonOff.SelectedIndex = 4))
        Assert.Equal({"1001", "1016", "60001", "60016", "2005", "3005", "0500"},
                     Read(Function(F) {"mtbF1", "mtbF16", "mtbmaxF1", "mtbmaxF16", "mtbB5", "mtbL5", "mtbHB"}.Select(Function(Name) Box(F, Name).Text).ToArray()))
        Assert.True(Read(Function(F) F.cbxHeartbeat.Checked))
    End Sub

    <Fact>
    Public Sub HalfFilledFieldIsRefusedAndNothingIsSent()
        Connect()
        Dim Before As Integer = DeviceLog().Length
        Act(Sub(F)
                F.tcQUALALIO.SelectedTab = F.ARVIGOmoto3
                Box(F, "mtbF3").Text = "12"
                F.btnSendSettings.PerformClick()
            End Sub)
        Assert.True(Answered("Values not valid!"))
        Assert.Equal(Before, DeviceLog().Length)
    End Sub

    <Fact>
    Public Sub FaderPageRules()
        Connect()
        Read(Function(F)
                 F.tcQUALALIO.SelectedTab = F.ARVIGOmoto3
                 F.cbDualFader.Checked = True
                 Assert.True(F.mtbF16.Visible AndAlso F.cbF9dis.Visible)
                 Assert.Equal("1", FaderbankMode)
                 F.cbDualFader.Checked = False
                 Assert.False(F.mtbF16.Visible OrElse F.cbF9dis.Visible)
                 Assert.Equal("0", FaderbankMode)

                 F.btnAllLog.PerformClick()
                 Assert.All(FaderLinLog.Skip(1), Sub(Curve) Assert.Equal("0", Curve))
                 F.btnAllLin.PerformClick()
                 Assert.All(FaderLinLog.Skip(1), Sub(Curve) Assert.Equal("1", Curve))

                 F.cbxHeartbeat.Checked = True
                 Assert.True(F.mtbHB.Visible)
                 F.cbxHeartbeat.Checked = False
                 Assert.False(F.mtbHB.Visible)

                 F.cbButtonOn.SelectedIndex = 3
                 F.cbButtonOff.SelectedIndex = 8
                 Assert.Equal({"1", "8"}, {ButtonOn, ButtonOff})

                 ' In single bank mode bank 1 keeps faders 1 and 2 active.
                 F.cbF1dis.Checked = False
                 F.cbF2dis.Checked = False
                 For i As Integer = 3 To 8
                     CType(Box(F, "cbF" & i & "dis"), CheckBox).Checked = True
                 Next
                 Return True
             End Function)
        ' After faders 3 to 8 were disabled, disabling fader 2 still leaves fader 1 active, so no
        ' refusal is expected.
        Act(Sub(F) F.cbF2dis.Checked = True)
        Assert.False(Answered("Configuration not valid!", 2))
        Assert.True(Read(Function(F) F.cbF2dis.Checked AndAlso Faderactive(2) = "0"))
        ' Disabling fader 1 as well would leave bank 1 with no active fader. The test expects the
        ' message, the box unchecked again and fader 1 marked active.
        Act(Sub(F) F.cbF1dis.Checked = True)
        Assert.True(Answered("Configuration not valid!"))
        Assert.True(Until(Function(F) Not F.cbF1dis.Checked AndAlso Faderactive(1) = "1"))
    End Sub

    <Fact>
    Public Sub DecibelCalculator()
        Dim Results As String() = Read(Function(F)
                                           Dim Shown As New List(Of String)
                                           For Each Level As String In {"+00", "-72", "+12"}
                                               F.mtbCalc.Text = Level
                                               F.btnConvert.PerformClick()
                                               Shown.Add(F.tbCalcResult.Text)
                                           Next
                                           ' The fourth entry is expected to be just "False". That
                                           ' holds only if the field has not kept "+13", so
                                           ' out-of-range input must be refused and Convert
                                           ' disabled.
                                           F.mtbCalc.Text = "+13"
                                           Shown.Add(F.mtbCalc.Text & F.btnConvert.Enabled.ToString())
                                           Return Shown.ToArray()
                                       End Function)
        ' The other expected results are "+00" giving 56173, "-72" giving 0 and "+12" giving
        ' 65535, the full 0 to 65535 range.
        Assert.Equal({"56173", "0", "65535", "False"}, Results)
    End Sub

    <Fact>
    Public Sub IdentifyAndStartCalibrationReachTheDevice()
        Connect()
        Read(Function(F)
                 F.tcQUALALIO.SelectedTab = F.ARVIGOnano
                 F.btnIdentify.PerformClick()
                 F.tcQUALALIO.SelectedTab = F.Calibration
                 F.btnStartCalibration.PerformClick()
                 Return True
             End Function)
        Assert.True(Until(Function(F) Took("!X]") AndAlso Took("#CAL")))
    End Sub

    <Fact>
    Public Sub NanoPageRelabelsBlocksAndSendsThemWithTheDspSystem()
        Connect()
        Dim Labels As String() = Read(Function(F)
                                          F.tcQUALALIO.SelectedTab = F.ARVIGOnano
                                          F.cbFaderBlock.SelectedIndex = 2
                                          F.cbButtonBlock.SelectedIndex = 1
                                          F.cbLEDBlock.SelectedIndex = 3
                                          F.cbBiampDSP.SelectedIndex = 1
                                          Assert.True(F.cbNexiaSystem.Visible)
                                          F.cbNexiaSystem.SelectedIndex = 2
                                          F.SendSettings()
                                          Return {F.lbFaderNr1.Text, F.lbFaderNr8.Text, F.lbButton1.Text, F.lbLED4.Text}
                                      End Function)
        Assert.Equal({"Level17", "Level24", "LogicState5", "LogicMeter4 / CH4"}, Labels)
        Assert.True(Until(Function(F) Took("!Fader2]") AndAlso Took("!Button1]") AndAlso Took("!Led3]") AndAlso Took("!System3]")))

        Read(Function(F)
                 F.cbBiampDSP.SelectedIndex = 0
                 Assert.False(F.cbNexiaSystem.Visible)
                 F.SendSettings()
                 Return True
             End Function)
        ' The log still holds the earlier "!System3]", so only the most recent System line is
        ' compared.
        Assert.True(Until(Function(F) DeviceLog().Last(Function(Line) Line.StartsWith("command !System")) = "command !System0]"))
    End Sub

End Class
