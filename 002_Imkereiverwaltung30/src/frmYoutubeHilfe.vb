Public Class frmYoutubeHilfe

    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        Me.txtBoxURL.Text = Me.WebBrowser1.Url.ToString()

    End Sub

    Private Sub frmYoutubeHilfe_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Hide()
        'er habe diese seite gewählt weil da nicht so extrem viel werbung drauf steht und da die meisten youtube-filmchen gar nicht mehr abspielen. 
        Me.txtBoxURL.Text = "https://www.partnerseite.example/partner/umleitungen/partner_94.php"
        Dim addressOfDocument As String
        addressOfDocument = Me.txtBoxURL.Text
        Dim uri As System.Uri
        ' A malformed address makes New Uri throw, so Load stops before navigating.
        uri = New System.Uri(addressOfDocument)

        Me.WebBrowser1.Navigate(uri)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZurück.Click
        ' With no earlier page, GoBack returns False and nothing happens.
        Me.WebBrowser1.GoBack()
    End Sub

    Private Sub btnweiter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnweiter.Click
        Me.WebBrowser1.GoForward()
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        ' Navigate opens the address entered in the URL box.
        Me.WebBrowser1.Navigate(Me.txtBoxURL.Text)
    End Sub



   
End Class
