Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithItsArtAndFourPages()
        Assert.NotNull(Read(Function(F) F.pbLogo1.Image))
        Assert.NotNull(Read(Function(F) F.Icon))
        Assert.Equal(4, Read(Function(F) F.tcQUALALIO.TabPages.Count))
    End Sub

    <Fact>
    Public Sub SplashShowsVersionCopyrightAndLogo()
        Dim Texts As String() = Read(Function(F)
                                         ' The splash is created, read and closed on the form's
                                         ' thread, and only its texts leave Read.
                                         Dim Splash As New StartScreen()
                                         Splash.Show()
                                         Dim Shown As String() = {Splash.Version.Text, Splash.Copyright.Text, Splash.ApplicationTitle.Text}
                                         Assert.NotNull(Splash.PictureBox1.Image)
                                         Splash.Close()
                                         Return Shown
                                     End Function)
        Assert.Equal({"Version 1.00", "Copyright 2020", "QuavaLia"}, Texts)
    End Sub

End Class
