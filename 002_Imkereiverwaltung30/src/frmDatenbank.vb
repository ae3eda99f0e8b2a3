' Manages the program's database file: it stores a backup folder in the registry, copies the
' database (or the active cloud file) to a timestamped backup, and restores a chosen backup over
' the live database. On load it reads the backup and cloud paths from the registry and decides
' whether the restore button shows. One click handler dispatches the toolbar buttons by their
' names. Restore first runs the backup routine in silent mode and goes on only if that left a
' backup file, then closes the shared connection before overwriting. A hidden delete button
' appears after a particular key combination.
Imports System.IO
Public Class frmDatenbank
    ''' <summary>
    ''' Running sum of the F2, F6 and F9 key codes pressed since the form loaded; KeyDown compares
    ''' it with 350.
    ''' </summary>
    Dim Keysammler As Integer
    Dim sBackupDirectory As String
    Dim MycopyFile As String
    ''' <summary>
    ''' Path of the last backup written; set by Datenbank_sichern and read by Datenbank_zurueckholen
    ''' to decide whether the restore may go ahead.
    ''' </summary>
    Dim MySaveFile As String
    Dim MyTermCopyFile As String
    Dim MyTermSaveFile As String

    Private Sub frmDatenbank_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Keysammler = 0
        btnDatenbanklöschen.Visible = False
        Try
            ' Falls back to the empty default when the value is absent; the download directory is
            ' used only if reading the registry throws.
            txtTextBox1.Text = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "BackupPath", "")
        Catch tt As Exception
            txtTextBox1.Text = sDownloadDirectory

        End Try

        Me.Text = Terms.GetMenuCaption("mnudatenbank")
        Label1.Text = Terms.GetTerm("sicherungspfad")
        Call Control_Save_Button(False)
        txtTextBox1.Enabled = False
        Label2.Visible = False
        TextBox1.Visible = False
        Label3.Visible = False
        pBar1.Visible = False
        ' Passing the current CloudPath as the default keeps its value when the registry entry is
        ' absent.
        CloudPath = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "CloudPath", CloudPath)
        ' Any non-empty string compares greater than "", so this branch runs whenever a cloud path
        ' is set; "inaktiv" is then handled like no cloud path, showing the local database and the
        ' restore button.
        If CloudPath > "" Then
            TSZurueck.Visible = False
            ToolStripStatusLabel1.Text = Terms.GetTerm("datenbank") & "  : " & CloudPath
            If CloudPath = "inaktiv" Then
                ' muss wieder auf Localpfad zurückgesetzt werden
                TSZurueck.Visible = True
                ToolStripStatusLabel1.Text = Terms.GetTerm("datenbank") & "  : " & MYAppPath
            End If
        Else
            TSZurueck.Visible = True
            ToolStripStatusLabel1.Text = Terms.GetTerm("datenbank") & "  : " & MYAppPath
        End If


        Call Set_Toolbar_Tooltipps()
    End Sub

    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles TSExit.Click, TSHelp.Click, TSPfad.Click, TSSave.Click, TSSichern.Click, TSZurueck.Click, TSUpdate.Click, TSCloud.Click

        ' Late-bound read of the sender's Name; a button whose name matches no case string does
        ' nothing when clicked.
        Select Case sender.name
            Case "TSPfad"
                Call Sicherungspfad_einstellen()
            Case "TSSave"
                Call Pfad_Sichern()
            Case "TSSichern"
                Call Datenbank_sichern(True)
            Case "TSZurueck"
                Call Datenbank_zurueckholen()
            Case "TSUpdate"
                Call Updateprüfung()
            Case "TSCloud"
                frmDropbox.ShowDialog()
            Case "TSHelp" : Call Hilfe_aufrufen()
            Case "TSExit" : Me.Close()
        End Select
    End Sub
    Private Sub Set_Toolbar_Tooltipps()
        ' Each tooltip is the shared ToolInfo prefix, then the localized term and a trailing line
        ' feed.
        TSPfad.ToolTipText = ToolInfo & Terms.GetTerm("sicherungspfadtipp") & vbLf & " "
        TSPfad.Text = Terms.GetTerm("sicherungspfad")
        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("datenbankpfadsichern") & vbLf & " "
        TSSave.Text = Terms.GetTerm("datenbankpfadsichern")
        TSSichern.ToolTipText = ToolInfo & Terms.GetTerm("datenbanksicherntipp") & vbLf & " "
        TSSichern.Text = Terms.GetTerm("datenbanksichern")
        TSZurueck.ToolTipText = ToolInfo & Terms.GetMessage("msgbacksavedatabase") & vbLf & " "
        TSZurueck.Text = Terms.GetTerm("datenuebernahme")
        TSUpdate.ToolTipText = ToolInfo & Terms.GetTerm("updateprogrammtipp") & vbLf & " "
        TSUpdate.Text = Terms.GetTerm("update")
        TSCloud.ToolTipText = ToolInfo & "Cloud" & vbLf & " "
        TSCloud.Text = "Cloud"
        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & vbLf & " "
        TSExit.Text = Terms.GetTerm("exit")
    End Sub
    Private Sub Coolbar_Buttons_Sicherung_ein_aus(ByVal modi As Boolean, ByVal dropi As String)
        TSSichern.Visible = modi
        TSZurueck.Visible = modi
        Label1.Text = "Dropbox - Path :"
        txtTextBox1.Text = dropi
    End Sub
    Private Sub Control_Delete_Button(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub
    Private Sub Control_Save_Button(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub
    Private Sub Datenbank_zurueckholen()
        Dim TargetName As String
        Dim MyShortCopyFile As String
        Dim Tx As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Imkereiverwaltung 3.0\"
        Dim X As Short = 0

        ' Blocks the UI thread for 1.3 seconds before any restore work starts.
        Threading.Thread.Sleep(1300)
        pBar1.Minimum = 1
        pBar1.Maximum = 1000
        pBar1.Visible = False

        TargetName = My.Application.Info.DirectoryPath
        pBar1.Value = 200
        ' Backs up the current database before it is overwritten, without updating the labels.
        ' With no backup path this shows the warning and returns, and the restore is not carried out.
        MySaveFile = ""
        Datenbank_sichern(False)
        If MySaveFile = "" OrElse Not My.Computer.FileSystem.FileExists(MySaveFile) Then Exit Sub

        TextBox1.Text = ""
        Call Pfad_der_zurueck_zu_holenden_Datenbank_einlesen()

        MycopyFile = TextBox1.Text
        pBar1.Value = 400

        ' Keeps only the tail of long paths: for a 40-character path, Mid$ starts at position 10
        ' and takes 31 characters, i.e. positions 10 to 40.
        X = Len(MycopyFile)
        If X > 30 Then
            MyShortCopyFile = Mid$(MycopyFile, X - 30, 31)
        Else
            MyShortCopyFile = MycopyFile
        End If

        ' If the open dialog was cancelled, TextBox1 is still empty, so this test fails and the
        ' live database stays untouched, even though a backup was already written.
        If My.Computer.FileSystem.FileExists(MycopyFile) Then
            MyTermCopyFile = Tx & MyShortCopyFile
            ' Overwrites the live database file in place. The shared connection is closed first, so
            ' the next query opens the restored file.
            Call CloseMyConnect()
            My.Computer.FileSystem.CopyFile(MycopyFile, MYAppPath, True)
        End If
    End Sub

    Private Sub Sicherungspfad_einstellen()
        txtTextBox1.Enabled = True
        FolderBrowserDialog1.ShowDialog()
        ' An empty selection leaves the path text and the Save button as they were.
        If FolderBrowserDialog1.SelectedPath.ToString = "" Then
            Exit Sub
        End If

        txtTextBox1.Text = FolderBrowserDialog1.SelectedPath.ToString
        Call Control_Save_Button(True)
    End Sub

    Private Sub Pfad_der_zurueck_zu_holenden_Datenbank_einlesen()

        Dim OpenFileDialog1 As New OpenFileDialog()
        ' Starts the file dialog in the backup folder, where the timestamped backups are written.
        OpenFileDialog1.InitialDirectory = txtTextBox1.Text
        OpenFileDialog1.RestoreDirectory = True

        Try

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                TextBox1.Text = OpenFileDialog1.FileName.ToString
                ' Copies whatever Label1 shows at that moment, which a previous successful backup
                ' may have replaced with the success text.
                Label3.Text = Label1.Text
                Label3.Visible = True
                TextBox1.Visible = True
                TextBox1.Enabled = False
            Else
                Exit Sub
            End If
        Catch Ex As Exception
            MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
            Exit Sub
        Finally

        End Try

    End Sub
    Private Sub Pfad_Sichern()
        ' Writes the same BackupPath value that Load reads, then disables Save until another
        ' folder is picked.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "BackupPath", txtTextBox1.Text)
        Call Control_Save_Button(False)
        txtTextBox1.Enabled = False
    End Sub

    Private Sub Datenbank_sichern(ByVal SichModi As Boolean)
        txtTextBox1.Visible = False
        ' Resets the shared field to the live database path; a restore later replaces it with the
        ' chosen backup file.
        MycopyFile = MYAppPath
        Dim sQuellDatei As String = MycopyFile
        sBackupDirectory = txtTextBox1.Text

        ' A non-empty, active cloud path replaces the local database as the copy source.
        If CloudPath > "" AndAlso CloudPath <> "inaktiv" Then
            sQuellDatei = CloudPath
        End If

        If sBackupDirectory = "" Then
            msg = Terms.GetTerm("sicherungspfadtipp") & " !"
            msgTopp = Terms.GetTerm("achtung")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim sNow As String
        ' Takes hour, minute and second of the current time. Dots replace the colons, which are
        ' not allowed in file names.
        sNow = Now.ToString("HH.mm.ss")
        ' Produces a name such as Backupfolder\ImkerDB_dd.MM.yyyy_HH.mm.ss.mdb, with the date and
        ' time of the moment the backup is taken.
        MySaveFile = sBackupDirectory & "\ImkerDB_" & Date.Today.ToLocalTime.ToString("dd.MM.yyyy") & "_" & sNow & ".mdb"
        'Allenfalls bereits vorhandene Sicherungsdatenbank löschen

        If My.Computer.FileSystem.FileExists(MySaveFile) Then
            msg = Terms.GetTerm("datenbank") & vbLf & vbLf & " > " & MySaveFile &
                   " < " & vbLf & vbLf & Terms.GetTerm("bereitsvorhanden") & " !!" & vbLf & vbLf &
                   Terms.GetTerm("ueberschreiben") & vbLf
            msgTopp = Terms.GetTerm("Achtung")
            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                My.Computer.FileSystem.DeleteFile(MySaveFile)
            Else
                Exit Sub
            End If
        End If
        'Die Datenbankdateien sichern
        Try
            ' A failed copy leaves MySaveFile pointing at a file that does not exist, and the
            ' restore checks for exactly that before it goes on.
            My.Computer.FileSystem.CopyFile(sQuellDatei, MySaveFile)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Terms.GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End Try
        ' Silent mode, used by the restore, leaves the labels as they are.
        If Not SichModi Then Exit Sub

        Label1.Text = Terms.GetTerm("datenbankok")
        Label2.Visible = True
        Label2.Text = MySaveFile
    End Sub

    Private Sub Updateprüfung()
        Label1.Text = ""
        Label2.Text = ""
        frmUpdateProgramm.ShowDialog()
    End Sub

    Private Sub btnDatenbanklöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDatenbanklöschen.Click
        frmDatenbankLoeschen.ShowDialog()
    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("datenbank.htm")
    End Sub

    Private Sub frmDatenbank_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.F2 Then
            Keysammler += KeyCode
        End If
        If KeyCode = System.Windows.Forms.Keys.F6 Then
            Keysammler += KeyCode
        End If
        If KeyCode = System.Windows.Forms.Keys.F9 Then
            Keysammler += KeyCode
        End If

        ' F2, F6 and F9 have key codes 113, 117 and 120, summing to 350. Exactly one press of
        ' each, in any order, reaches it. Any extra press overshoots, and the sum is reset only on
        ' the next load.
        If Keysammler = 350 Then btnDatenbanklöschen.Visible = True

        ' F1 opens the same help topic as the toolbar Help button.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            Call HTMLHelp_ShowTopic("datenbank.htm")
        End If
    End Sub

    Private Sub frmDatenbank_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
End Class
