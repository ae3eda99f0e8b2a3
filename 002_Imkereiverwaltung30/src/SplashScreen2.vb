Public NotInheritable Class SplashScreen2

    ''' <summary>
    ''' The application framework shows this form on its own thread before the Startup event, so it
    ''' reads only My.Application.Info and nothing from Terms, modConnect or the database.
    ''' </summary>
    Private Sub SplashScreen2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblApplicationTitle.Text = My.Application.Info.ProductName
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

End Class
