''' <summary>
''' Shown as a dialog when the test period is over (RegistriertJaNein) or the key is locked
''' (Get_My_Data). The menu bar is disabled then, so this form offers ordering, registering and
''' ending the program. A registration takes effect at the next start.
''' </summary>
Public Class frmEndeTestZeit

    Private Sub frmEndeTestZeit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = Terms.GetTerm("testzeitende")
        lblTestzeit.Text = Terms.GetMessage("msgtestzeitabgelaufen")
        btnBestellen.Text = Terms.GetMenuCaption("mnubestellen")
        btnRegistrieren.Text = Terms.GetTerm("registrieren")
        btnExit.Text = Terms.GetTerm("exit")

    End Sub

    Private Sub btnBestellen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBestellen.Click
        frmBestellung.ShowDialog()
    End Sub

    Private Sub btnRegistrieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistrieren.Click
        frmRegistrieren.ShowDialog()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub

    Private Sub frmEndeTestZeit_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If eventArgs.KeyCode = System.Windows.Forms.Keys.F1 Then
            HTMLHelp_ShowTopic("bestellung.htm")
        End If
    End Sub

End Class
