''' <summary>
''' Runs the menu's software update check against a served version file and checks which message box
''' answers it. The file, or the address it is served from, is changed for one test each and put
''' back in a Finally.
''' </summary>
Public Class UpdateTests

    Private Shared ReadOnly VersionFile As String = IO.Path.Combine(Environment.GetEnvironmentVariable("STUBS"), "www/fileadmin/user_upload/Produkte/01-ARVIGO/ARVIGOmoto/Symetrix/ARVIGOmotoSymetrix.xml")

    ''' <summary>
    ''' Clicks the menu item and waits up to 30 seconds for a box with this caption.
    ''' </summary>
    Private Shared Function CheckSays(Caption As String) As Boolean
        Act(Sub(F) F.CheckForSWUpdateToolStripMenuItem.PerformClick())
        Return Answered(Caption, 30)
    End Function

    <Fact>
    Public Sub SameVersionIsUpToDate()
        Assert.True(CheckSays("Software is up to date!"))
    End Sub

    <Fact>
    Public Sub NewerVersionOffersTheDownload()
        Dim Served As String = IO.File.ReadAllText(VersionFile)
        IO.File.WriteAllText(VersionFile, "<version>9.0.0.0@http://www.vendor.example/download/</version>")
        Try
            Assert.True(CheckSays("New ARVIGO configuration Software available!"))
        Finally
            IO.File.WriteAllText(VersionFile, Served)
        End Try
    End Sub

    <Fact>
    Public Sub NoServerCouldNotCheck()
        ' The update stand-in's address moves to pc itself, where no web server listens.
        Shell("ip -n device addr del 10.231.9.3/32 dev lo", AppWinStyle.Hide, True)
        Shell("ip addr add 10.231.9.3/32 dev lo", AppWinStyle.Hide, True)
        Try
            Assert.True(CheckSays("Could not check Software version!"))
        Finally
            ' The address is moved back in reverse order, so it sits in the device namespace again
            ' for later tests.
            Shell("ip addr del 10.231.9.3/32 dev lo", AppWinStyle.Hide, True)
            Shell("ip -n device addr add 10.231.9.3/32 dev lo", AppWinStyle.Hide, True)
        End Try
    End Sub

End Class
