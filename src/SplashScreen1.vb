Public NotInheritable Class SplashScreen1

    ''' <summary>
    ''' Shows the application's title and version; the title falls back to the assembly name.
    ''' </summary>
    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Version.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
    End Sub
End Class
