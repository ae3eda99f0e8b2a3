''' <summary>
''' Wahl der Version für Bestellung und Registrierung: eine neue Lizenz oder das Upgrade der eigenen
''' Version. Setzt MeineVersion und UpgradeThisVersion, die frmBestellung und frmRegistrieren beim Laden lesen.
''' </summary>
Public Class frmVersionen

    Private Sub frmVersionen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Terms.GetTerm("versionsaenderung")
        lblMeineVersion.Text = Terms.GetTerm("meineversion")
        radioNeu.Text = Terms.GetTerm("neuelizenz")
        radioUpgrade.Text = Terms.GetTerm("upgrade")
        btnOK.Text = Terms.GetTerm("uebernehmen")
        btnClose.Text = Terms.GetTerm("exit")
        ' Die eigene Version setzt Version_abfragen für eine registrierte Kopie, sonst die letzte Wahl.
        ComboVersion.SelectedItem = IIf(MeineVersion = "", "Basis", MeineVersion)
        radioUpgrade.Checked = UpgradeThisVersion
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        MeineVersion = ComboVersion.Text
        UpgradeThisVersion = radioUpgrade.Checked
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmVersionen_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If eventArgs.KeyCode = System.Windows.Forms.Keys.F1 Then
            HTMLHelp_ShowTopic("bestellung.htm")
        End If
    End Sub

End Class
