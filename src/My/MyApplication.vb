' Keeps the startup splash screen visible for at least 1000 milliseconds before handing
' initialization back to the base application.
Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Function OnInitialize(ByVal commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
            Me.MinimumSplashScreenDisplayTime = 1000
            Return MyBase.OnInitialize(commandLineArgs)
        End Function

    End Class

End Namespace
