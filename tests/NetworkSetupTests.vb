Public Class NetworkSetupTests

    Private Shared Function GetDsp() As String
        Act(Sub(F)
                F.tcQUALALIO.SelectedTab = F.ARVIGOmoto3
                F.btnGetEth1.PerformClick()
            End Sub)
        Assert.True(Until(Function(F) F.tbEth1IPGet.Text <> "" AndAlso F.btnGetEth1.Enabled, 30))
        Return Read(Function(F) F.tbEth1IPGet.Text & ":" & F.tbEth1PortGet.Text)
    End Function

    Private Shared Sub SetDsp(Address As String)
        Act(Sub(F)
                F.tcQUALALIO.SelectedTab = F.ARVIGOmoto3
                F.mtbIPDSPEth1New.Text = Address
                F.btnSetEth1new.PerformClick()
            End Sub)
    End Sub

    ''' <summary>
    ''' Sets ARVIGO IP as a user does and waits for the new search to list the device there.
    ''' </summary>
    Private Shared Sub MoveDevice(Address As String)
        ' A search runs first, so the device is listed before its address is set.
        SearchDevice()
        Act(Sub(F)
                F.tcQUALALIO.SelectedTab = F.ARVIGOmoto3
                F.mtbIPxPicoNew.Text = Address
                F.btnSetxPicoIP.PerformClick()
            End Sub)
        Dim Moved As String = String.Join(".", Address.Split("."c).Select(Function(Octet) CInt(Octet)))
        ' The move counts as done only when IPQualalio holds the new address and the selected list
        ' entry begins with it followed by a space.
        Assert.True(Until(Function(F) IPQualalio = Moved AndAlso CStr(F.lbQUALALIO.SelectedItem).StartsWith(Moved & " "), 30))
    End Sub

    <Fact>
    Public Sub SetDspAddressThenGetShowsIt()
        SearchDevice()
        SetDsp("010.000.000.123")
        ' A set is complete when the set/get timer has stopped and the Set button is usable again;
        ' only then does a get start.
        Assert.True(Until(Function(F) Not F.TimerSetGetDSP.Enabled AndAlso F.btnSetEth1new.Enabled, 30))
        Assert.True(Read(Function(F) F.btnConnect.Enabled))
        Assert.Equal("010.000.000.123:48630", GetDsp())
        Assert.Equal("TCP", Read(Function(F) F.cbEth1ProtocolGet.Text))
        SetDsp("010.000.000.100")
        Assert.True(Until(Function(F) Not F.TimerSetGetDSP.Enabled AndAlso F.btnSetEth1new.Enabled, 30))
        Assert.Equal("010.000.000.100:48630", GetDsp())

        ' Two more runs, each on a thread of its own, as the thread pool may hand them out, after
        ' the Network Setup tab has been opened once with the TCP mode box hidden, as it starts.
        Read(Function(F)
                 F.cbTCPmodeEth1Get.Visible = False
                 F.tcQUALALIO.SelectedTab = F.NetworkSetup
                 F.tcQUALALIO.SelectedTab = F.ARVIGOmoto3
                 Return True
             End Function)
        For Each Run As Integer In {1, 2}
            Read(Function(F)
                     ' The box is cleared first, so the assertion below can pass only if this run
                     ' wrote the address again.
                     F.tbEth1IPGet.Text = ""
                     Return True
                 End Function)
            ' getDSPIP is called directly on a thread other than the form's; Join gives it 30
            ' seconds, and the run number tells which pass failed.
            Dim Worker As New Threading.Thread(Sub() xPico.getDSPIP(MainForm()))
            Worker.Start()
            Assert.True(Worker.Join(30000), "run " & Run)
            Assert.Equal("010.000.000.100", Read(Function(F) F.tbEth1IPGet.Text))
        Next
    End Sub

    <Fact>
    Public Sub InvalidAddressesAreRefused()
        SearchDevice()
        ' An octet of 300 here, and a first octet of 000 below, must each bring up the "IP not
        ' valid" box, which Answered closes so the next step can go on.
        SetDsp("300.000.000.001")
        Assert.True(Answered("IP not valid"))
        Act(Sub(F)
                F.mtbIPxPicoNew.Text = "000.231.000.009"
                F.btnSetxPicoIP.PerformClick()
            End Sub)
        Assert.True(Answered("IP not valid"))
        ' Neither refused address may change the device address the search found.
        Assert.Equal("10.231.0.2", Read(Function(F) IPQualalio))
    End Sub

    <Fact>
    Public Sub DeviceInAnotherRangeIsNotSet()
        ' Any connection left by an earlier test is closed before the device is moved and searched
        ' for again.
        Disconnect()
        MoveDevice("010.231.005.009")
        Try
            Connect()
            SetDsp("010.000.000.124")
            Assert.True(Answered("Wrong IP-range!", 30))
            Assert.True(Until(Function(F) Not F.TimerSetGetDSP.Enabled AndAlso F.btnSetEth1new.Enabled, 30))
            Assert.True(Read(Function(F) QUALALIOConnected AndAlso F.btnGetSettings.Enabled AndAlso F.btnConnect.Enabled))
        Finally
            Disconnect()
            MoveDevice("010.231.000.002")
        End Try
        ' The refused set must leave the DSP address as it was.
        Assert.Equal("010.000.000.100:48630", GetDsp())
    End Sub

    <Fact>
    Public Sub SetArvigoAddressMovesTheDevice()
        Disconnect()
        MoveDevice("010.231.005.009")
        Try
            Connect()
            ' Connecting at the moved address shows that the device really took it.
            Assert.True(Read(Function(F) QUALALIOConnected))
        Finally
            Disconnect()
            MoveDevice("010.231.000.002")
        End Try
    End Sub

End Class
