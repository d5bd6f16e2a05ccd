Partial Public NotInheritable Class StartScreen

    ''' <summary>
    ''' Version.Text must still be the designer template "Version {0}.{1:00}" here, so version 1.5
    ''' shows as "Version 1.05".
    ''' </summary>
    Private Sub StartScreen_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Set the title of splash form.
        ' Note that all of these are accessed through "My", Really useful info stored in the assembly and accessed through "Me.My.Application"
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ' Used when the assembly title is empty.
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' Initialize text fields.
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        Copyright.Text = My.Application.Info.Copyright
    End Sub

End Class
