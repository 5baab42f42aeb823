Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Show the application's title and version, as the About box does.
        Me.ApplicationTitle.Text = My.Application.Info.Title
        Me.Version.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
    End Sub

End Class
