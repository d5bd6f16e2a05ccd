''' <summary>
''' Covers searching for the device, connecting, disconnecting and choosing a network adapter, each
''' through the shared main form. Two tests change the surroundings, one by pausing the device
''' process and one by adding a virtual network link, and each undoes its change in a Finally so
''' later tests find the network as before.
''' </summary>
Public Class NetworkTests

    <Fact>
    Public Sub SearchListsTheDeviceAndEnablesWhatNeedsIt()
        Assert.Equal("10.231.0.2", SearchDevice())
        ' The selected list entry is the address, one or more spaces, then the device's MAC.
        Assert.Matches("^10\.231\.0\.2 +MAC: 02:00:00:00:12:34$", Read(Function(F) CStr(F.lbQUALALIO.SelectedItem)))
        Assert.True(Read(Function(F) F.btnConnect.Enabled AndAlso F.btnSetxPicoIP.Enabled AndAlso F.btnGetEth1.Enabled AndAlso F.btnSetEth1new.Enabled))
    End Sub

    <Fact>
    Public Sub SearchWithoutAnswerSaysNoDeviceFound()
        Dim Device As Process = Process.GetProcessById(CInt(Environment.GetEnvironmentVariable("DEVICE_PID")))
        ' SIGSTOP pauses the device process so it cannot answer the search; the Finally sends
        ' SIGCONT so later tests can reach it again.
        Shell("kill -STOP " & Device.Id, AppWinStyle.Hide, True)
        Try
            Act(Sub(F) F.btnSearchQUALALIO.PerformClick())
            Assert.True(Answered("No device found"))
            ' A search without an answer must also leave the device list empty.
            Assert.Equal(0, Read(Function(F) F.lbQUALALIO.Items.Count))
        Finally
            Shell("kill -CONT " & Device.Id, AppWinStyle.Hide, True)
        End Try
    End Sub

    <Fact>
    Public Sub ConnectShowsFirmwareAndDisconnectGivesConnectBackLater()
        Connect()
        Assert.Equal("FW 1.02", Read(Function(F) F.tbFWVersion.Text))
        Assert.True(Read(Function(F) F.btnGetSettings.Enabled AndAlso F.btnSendSettings.Enabled AndAlso F.btnConnect.Text = "Disconnect"))

        Act(Sub(F) F.btnConnect.PerformClick())
        ' Right after the disconnect click, Connect must be disabled along with the settings
        ' button, and below it must come back enabled within 6 seconds.
        Assert.True(Until(Function(F) Not QUALALIOConnected AndAlso Not F.btnGetSettings.Enabled AndAlso Not F.btnConnect.Enabled))
        Assert.Equal("Connect", Read(Function(F) F.btnConnect.Text))
        Assert.True(Until(Function(F) F.btnConnect.Enabled, 6))

        Connect()
        Assert.True(Read(Function(F) QUALALIOConnected))
    End Sub

    <Fact>
    Public Sub RefusedConnectionIsReported()
        Disconnect()
        Dim Device As String = SearchDevice()
        ' Nothing listens on the data port at pc's own address.
        IPQualalio = "10.231.0.1"
        Try
            Act(Sub(F) F.btnConnect.PerformClick())
            Assert.True(Answered("No connection possible!"))
            Assert.False(Read(Function(F) QUALALIOConnected))
            Assert.Equal("Connect", Read(Function(F) F.btnConnect.Text))
        Finally
            ' Restoring the found address keeps later connects pointed at the device.
            IPQualalio = Device
        End Try
    End Sub

    <Fact>
    Public Sub TwoAdaptersShowTheAdapterListAndTheChosenOneSetsIP()
        ' A veth pair with an address on one end gives the machine a second adapter in the 10.231
        ' range.
        Shell("ip link add veth-test type veth peer name veth-test2", AppWinStyle.Hide, True)
        Shell("ip addr add 10.231.7.1/24 dev veth-test", AppWinStyle.Hide, True)
        Try
            Dim Adapters As String() = Read(Function(F)
                                                ' A fresh Main is built and shown on the form's
                                                ' thread inside Read; with two adapters it must show
                                                ' the adapter group and the refresh button, set
                                                ' Multinetwork and take the first listed address as
                                                ' IP.
                                                Dim Window As New Main()
                                                Window.Show()
                                                Dim Listed As String() = Window.lbNetworkAdapter.Items.Cast(Of String)().ToArray()
                                                Assert.True(Window.gbNetworkAdapter.Visible AndAlso Window.btnRefreshNetwork.Visible AndAlso Multinetwork)
                                                Assert.Equal(Listed(0), IP)
                                                ' Selecting the second entry must switch IP to that
                                                ' adapter's address.
                                                Window.lbNetworkAdapter.SelectedIndex = 1
                                                Window.Close()
                                                Return Listed
                                            End Function)
            ' The list is sorted before comparing, so the adapters may come in either order.
            Assert.Equal({"10.231.0.1", "10.231.7.1"}, Adapters.OrderBy(Function(A) A))
            Assert.Equal(Adapters(1), IP)
        Finally
            Multinetwork = False
            ' Deleting one end of a veth pair removes both ends.
            Shell("ip link del veth-test", AppWinStyle.Hide, True)
        End Try
    End Sub

End Class
