' Lets the user keep the application's database (ImkerDB.mdb) in a chosen cloud folder, or drop
' that setting again. The choice is stored as the CloudPath value under the current user's
' registry key. On load that value decides which toolbar buttons are enabled and which database
' path the status bar shows. Activation confirms the risk, asks for a folder, backs up and copies
' the database there, writes the registry value and restarts the application. Removal deletes the
' value and also restarts.
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Data.OleDb
Public Class frmDropbox

    Dim ComputerModi As Integer = 0

    Private Sub frmDropbox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtTextBox1.Visible = False
        Label2.Visible = False
        Dim CloudPath As String
        ' The third argument is the default returned when the value is absent; CloudPath is still
        ' Nothing at that point, so a missing value yields Nothing and disables the remove button.
        CloudPath = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "CloudPath", CloudPath)
        If CloudPath Is Nothing Then
            TSCloudAus.Enabled = False

        Else
            TSCloudAus.Enabled = True
        End If
        ' In VB a Nothing string compares equal to "", so a missing or empty value takes the Else
        ' branch: the local database is shown and activation stays disabled until btnOK is
        ' clicked. The value "inaktiv" shows the local path but leaves activation enabled.
        If CloudPath > "" Then
            btnOK.Visible = False
            Label1.Visible = False
            If CloudPath = "inaktiv" Then
                ToolStripStatusLabel1.Text = GetTerm("datenbank") & "  : " & MYAppPath
            Else
                ToolStripStatusLabel1.Text = GetTerm("datenbank") & "  : " & CloudPath
                TSCloudAn.Enabled = False
            End If
        Else
            ToolStripStatusLabel1.Text = GetTerm("datenbank") & "  : " & MYAppPath
            TSCloudAn.Enabled = False
        End If
        Set_Toolbar_Tooltipps()
    End Sub


    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSCloudAn.Click,
    TSExit.Click, TSHelp.Click, TSCloudAus.Click

        ' Dispatches on the clicked item's Name through late binding, so renaming a toolbar item
        ' makes its click do nothing.
        Select Case sender.name
            Case "TSCloudAn"
                Dropbox_akzeptieren()
            Case "TSCloudAus"
                Cloud_Eintrag_aus_Registry_löschen()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()

        End Select

    End Sub

    Private Sub Set_Toolbar_Tooltipps()
        TSCloudAn.ToolTipText = ToolInfo & "Activate Cloud" & vbLf & " "
        TSCloudAn.Text = "Activate Cloud"
        TSCloudAus.ToolTipText = ToolInfo & GetTerm("delete") & "Cloud" & vbLf & " "
        TSCloudAus.Text = GetTerm("delete") & "Cloud"
        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")
    End Sub

    Private Sub Cloud_Eintrag_aus_Registry_löschen()

        Try
            ' DeleteValue throws here when the value is absent, because throwOnMissing is True; in
            ' that case the Catch repeats the delete in its non-throwing form.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\BelneNex\Imkereiverwaltung 3.0\", True).DeleteValue("CloudPath", True)
        Catch ex As Exception
            ' OpenSubKey gives Nothing when the key is missing; CreateSubKey opens or creates it.
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\BelneNex\Imkereiverwaltung 3.0\").DeleteValue("CloudPath", False)

        End Try
        ToolStripStatusLabel1.Text = GetTerm("datenbank") & "  : " & MYAppPath
        If frmDatenbank.Visible = True Then
            frmDatenbank.ToolStripStatusLabel1.Text = GetTerm("datenbank") & "  : " & MYAppPath
        End If
        Try
            ' A failing restart is swallowed, leaving this form open with the local path shown.
            Application.Restart()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Label1.Visible = False
        ' Acknowledging the notice is what enables activation when no cloud path was stored.
        TSCloudAn.Enabled = True
        btnOK.Visible = False

    End Sub

    Private Sub Dropbox_akzeptieren()
        msg = "Die Cloud - Erweiterung kann die Datensicherheit gefährden," & vbLf &
            "die Benutzung ist daher auf eigene Gefahr des Anwenders !" & vbLf & vbLf & "Sichern Sie die Datenbank >>ImkerDB.mdb<< vor der Nutzung in der Cloud !" & vbLf & vbLf & "Die Datensicherung der Imkereiverwaltung 3.0 steht nur eingeschränkt zur Verfügung. " & vbLf & vbLf & "Bitte akzeptieren Sie diese Bedingung mit  >JA< !"
        msgTopp = GetTerm("achtung")

        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            msg = "Wählen Sie jetzt bitte den Pfad der Cloud - Auslagerung aus !" & vbLf & vbLf & "Beispiel : C:\Users\Username\Dropbox "
            PictureBox2.Visible = True
            msgTopp = GetTerm("achtung")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Exit Sub
        End If
        ' The dialog result is not checked; an empty SelectedPath is treated as cancel. Otherwise
        ' a fixed subfolder is appended, e.g. D:\Sync becomes D:\Sync\Imkereiverwaltung 3.0\ and
        ' the registered file becomes D:\Sync\Imkereiverwaltung 3.0\ImkerDB.mdb.
        FolderBrowserDialog1.ShowDialog()
        If FolderBrowserDialog1.SelectedPath.ToString = "" Then
            Exit Sub
        Else
            CloudPath = FolderBrowserDialog1.SelectedPath.ToString
            PictureBox3.Visible = True
            Label2.Visible = True
            Dim sTeststr1 As String
            sTeststr1 = "\Imkereiverwaltung 3.0\"
            CloudPath = CloudPath & sTeststr1
            msg = "Der Pfad : " & vbLf & CloudPath & vbLf & "muß angelegt werden !" & vbLf & vbLf & "Mit >JA< automatisch anlegen !"
            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                ' A folder that already holds the database is registered without backup or copy,
                ' so that database is not overwritten.
                If My.Computer.FileSystem.FileExists(CloudPath & "ImkerDB.mdb") Then
                    msg = "Der Pfad : " & vbLf & CloudPath & vbLf & "existiert bereits !"
                    MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    CloudPath = CloudPath & "ImkerDB.mdb"
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "CloudPath", CloudPath)

                    frmDatenbank.ToolStripStatusLabel1.Text = GetTerm("datenbank") & "  : " & CloudPath
                    ToolStripStatusLabel1.Text = GetTerm("datenbank") & "  : " & CloudPath
                    Application.Restart()
                    Exit Sub
                End If
                If Not My.Computer.FileSystem.DirectoryExists(CloudPath) Then

                    My.Computer.FileSystem.CreateDirectory(CloudPath)
                End If

                CloudPath = CloudPath & "ImkerDB.mdb"
                ' The backup is taken before the copy, but a failed backup only shows a message
                ' and the copy still runs.
                Datenbank_sichern()
                ' The target file was found missing above, so it cannot already exist for
                ' CopyFile.
                My.Computer.FileSystem.CopyFile(MYAppPath, CloudPath)

                ' The stored value is the full file path, not the folder; the load handler later
                ' shows it in the status bar.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "CloudPath", CloudPath)

                Application.Restart()
            Else
                Exit Sub
            End If
        End If


    End Sub



    Private Sub Datenbank_sichern()
        Dim BackupFileName As String
        Dim timestring As String
        ' Hour, minute and second of the current time, e.g. "09.05.07"; dots are used because colons
        ' are not allowed in file names.
        timestring = Now.ToString("HH.mm.ss") 'Uhrzeit als String
        ' MYAppPath is the database file itself, since it is the copy source, so the suffix
        ' follows its .mdb extension. An example is
        ' ImkerDB.mdb_dd.MM.yyyy_09.05.07_vor_Cloudanbindung.mdb, in the same folder. Including
        ' seconds keeps repeated backups apart unless two fall in the same second.
        BackupFileName = MYAppPath & "_" & Date.Today.ToLocalTime.ToString("dd.MM.yyyy") & "_" & timestring & "_vor_Cloudanbindung.mdb"
        Try
            My.Computer.FileSystem.CopyFile(MYAppPath, BackupFileName)
        Catch ex As Exception
            msgTopp = GetMessage("fehler")
            msg = msgTopp
            ' The Yes/No answer is ignored; either way control returns to the caller, which
            ' continues with the copy.
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

        End Try

    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("cloud.htm")
    End Sub

    Private Sub frmDropbox_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim keyCode As Short = eventArgs.KeyCode
        Dim shift As Short = eventArgs.KeyData \ &H10000

        Select Case keyCode
            ' F1 opens the same help topic as the toolbar Help button.
            Case System.Windows.Forms.Keys.F1
                keyCode = 0
                HTMLHelp_ShowTopic("cloud.htm")

        End Select
    End Sub

    Private Sub frmDropbox_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        e.Cancel = False 'kann das Formular geschlossen werden ?

        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

End Class
