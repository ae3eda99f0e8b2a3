Imports System.Net
Imports System.ComponentModel
Imports System.Data.SqlClient

Imports Imkereiverwaltung_3._0.modVariablen
Imports Imkereiverwaltung_3._0.modHelpSystem
Imports Imkereiverwaltung_3._0.modSubModule
Imports Imkereiverwaltung_3._0.Terms
Imports System.Data: Imports System.Data.DataTable

''' <summary>
''' Update dialog that compares the local program version with the server's and, on request,
''' downloads the main program file and the help file at the same time. Each file has its own
''' WebClient, but both clients share one completion handler, which uses a countdown of open
''' downloads to react only once both have finished.
''' </summary>
Public Class frmUpdateProgramm
    Private WithEvents httpClient As WebClient = New WebClient
    Private WithEvents httpClient1 As WebClient = New WebClient
    Private Pfad As String = Nothing
    Private iOffeneDownloads As Integer = 0
    Private sDownloadFehler As String = Nothing
    Private sNewVersion As String

    Private Sub frmUpdateProgramm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lblServer.Text = GetTerm("serverversion")
        lblAktuell.Text = GetTerm("programmversion")
        ' Shows characters 8 to 16 of Programmversion as a placeholder; Get_Version replaces it
        ' with the formatted number once the server can be reached.
        lblVersionMe.Text = Mid(Programmversion, 8, 9)


        Coolbar_Button_Download(False)
        If TestInternetConnection(True) = True Then
            Get_Version(sCurrentVersion)
        Else
            MsgBox(GetMessage("msgautomatischesupdate") & vbLf & GetMessage("msgkeininternet"), MsgBoxStyle.Critical, "Update - Prüfung")
            lblMessage.Text = GetMessage("msgkeininternet")
            lblServer.Text = ""
            lblVersionServer.Text = ""

        End If
        Toolbar_einrichten()
    End Sub

    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSDownload.Click, TSExit.Click, TSHelp.Click

        ' Dispatches on the late-bound control name, so renaming a toolbar item silently stops its
        ' Case from matching.
        Select Case sender.name

            Case "TSDownload" : Do_Download()

            Case "TSHelp" : Hilfe_aufrufen()

            Case "TSExit" : Close()

        End Select
    End Sub
    Private Sub Toolbar_einrichten()

        TSDownload.ToolTipText = ToolInfo & "Download" & vbLf & " "
        TSDownload.Text = "Download"

        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")

        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")

    End Sub

    Private Sub Do_Download()
        Coolbar_Button_Download(False)
        ' The counter is set to 2 before either download starts, because each of the two clients
        ' decrements it once in the shared completion handler; resetting the error lets a retry
        ' after a failed run start clean.
        iOffeneDownloads = 2
        sDownloadFehler = Nothing
        ProgressBar1.Visible = True

        Download_Help_File()
        Download_Programm_File()

    End Sub

    Private Sub Coolbar_Button_Download(ByVal modi As Boolean)
        TSDownload.Enabled = modi
    End Sub
    Private Sub Download_Programm_File()

        My.Application.DoEvents()
        Dim DownloadPath As String = ""
        ' The local file and the server address end in the same file name, so the file is stored
        ' under the name it has on the server.
        DownloadPath = (sDownloadDirectory & sMainVersion).ToString
        Dim DownloadAdress As String = ""
        DownloadAdress = (sDownloadDomain & sMainVersion).ToString

        ProgressBar1.Visible = True

        ' Assigning a new instance to a WithEvents field rewires the Handles clauses to it, so the
        ' completion and progress handlers still fire for each fresh client.
        If httpClient IsNot Nothing Then httpClient.Dispose()
        httpClient = New WebClient()
        ' With no proxy set, the client connects directly instead of using the system proxy.
        httpClient.Proxy = Nothing
        httpClient.DownloadFileAsync(New Uri(DownloadAdress), DownloadPath)
        My.Application.DoEvents()
    End Sub
    Private Sub Download_Help_File()

        My.Application.DoEvents()
        Dim DownloadPath As String = ""
        DownloadPath = (sDownloadDirectory & sHelpVersion).ToString
        Dim DownloadAdress As String = ""
        DownloadAdress = (sDownloadDomain & sHelpVersion).ToString

        ProgressBar2.Visible = True

        If httpClient1 IsNot Nothing Then httpClient1.Dispose()
        httpClient1 = New WebClient()
        httpClient1.Proxy = Nothing
        httpClient1.DownloadFileAsync(New Uri(DownloadAdress), DownloadPath)
        My.Application.DoEvents()
    End Sub

    Private Sub httpClient_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles httpClient.DownloadFileCompleted, httpClient1.DownloadFileCompleted

        If e.Cancelled OrElse e.Error IsNot Nothing Then
            ' When both downloads fail, the second failure overwrites the first, so only the last
            ' message is shown.
            sDownloadFehler = If(e.Error IsNot Nothing, e.Error.Message, "Download abgebrochen")
            ' Eine leere oder halbe Datei spielte das Updateprogramm beim Beenden ein.
            Dim Datei As String = sDownloadDirectory & If(sender Is httpClient, sMainVersion, sHelpVersion)
            If My.Computer.FileSystem.FileExists(Datei) Then My.Computer.FileSystem.DeleteFile(Datei)
        End If
        iOffeneDownloads -= 1
        ' Only the last completion goes on; the IsDisposed check stops the dialog work when
        ' cancellation in the Disposed handler raised this event after the form was gone.
        If iOffeneDownloads > 0 OrElse IsDisposed Then Exit Sub

        ProgressBar1.Visible = False
        ProgressBar2.Visible = False
        If sDownloadFehler IsNot Nothing Then
            MsgBox(sDownloadFehler, MsgBoxStyle.Critical, "Update")
            ' Re-enabling Download lets the user retry both files.
            Coolbar_Button_Download(True)
            Exit Sub
        End If
        MsgBox(GetMessage("msgdownloadready") & vbLf & GetMessage("msgupdateexestartet"))

        System.Threading.Thread.Sleep(500)
        Schließen()
    End Sub

    Private Sub httpClient_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles httpClient.DownloadProgressChanged
        ProgressBar1.Value = e.ProgressPercentage
        Dim totalkb As Double
        Dim downloadbytes As Double
        ' Integer division gives whole kilobytes, e.g. 1,536,000 bytes becomes 1500 KB.
        totalkb = e.TotalBytesToReceive \ 1024
        downloadbytes = e.BytesReceived \ 1024
        ' Both progress handlers write this same label, so it shows whichever download reported
        ' most recently.
        lblMessage.Text = downloadbytes & " KB von " & totalkb & " KB "
    End Sub
    Private Sub httpClient1_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles httpClient1.DownloadProgressChanged
        ProgressBar2.Value = e.ProgressPercentage
        Dim totalkb As Double
        Dim downloadbytes As Double
        totalkb = e.TotalBytesToReceive \ 1024
        downloadbytes = e.BytesReceived \ 1024
        lblMessage.Text = downloadbytes & " KB von " & totalkb & " KB "
    End Sub
    Sub Get_Version(ByVal sCurrentVersion As String)

        Check_Version_am_Server()

        ' A server version of 0 is treated as equal to the local one, so no update is offered.
        If VersionServer = 0 Then
            VersionServer = VersionThis
        End If
        lblVersionServer.Text = Mid(VersionServer, 1, 1) & "." & Mid(VersionServer, 2, 1) & "." & Mid(VersionServer, 3, 1) & "." & Mid(VersionServer, 4, 3)
        lblVersionMe.Text = Mid(VersionThis, 1, 1) & "." & Mid(VersionThis, 2, 1) & "." & Mid(VersionThis, 3, 1) & "." & Mid(VersionThis, 4, 3)

        If VersionServer > VersionThis Then
            lblMessage.ForeColor = Color.Red
            lblMessage.Text = GetTerm("neueversionverfügbar")
            Coolbar_Button_Download(True)

            ' The form is brought up on its own only for a newer version and only while
            ' StartCheckUpdate is set.
            If StartCheckUpdate = True Then
                Me.Show()
            End If

        End If

        If VersionThis >= VersionServer Then
            lblMessage.ForeColor = Color.Green
            lblMessage.Text = GetTerm("neueversion")
            ' Download stays enabled even when the local version is current, so the same version
            ' can be fetched again.
            Coolbar_Button_Download(True)

        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Schließen()
    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("update.htm")
    End Sub

    Private Sub frmUpdateProgramm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim shift As Short = eventArgs.KeyData \ &H10000
        ' F1 opens the same help topic as the Help toolbar button.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            Call HTMLHelp_ShowTopic("update.htm")
        End If
    End Sub

    Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' Alle Initialisierungen nach dem InitializeComponent()-Aufruf hinzufügen.

    End Sub
    Private Sub Schließen()

        Me.Close()

    End Sub

    Private Sub frmUpdateProgramm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Closing is never blocked while downloads run; the Disposed handler then cancels them.
        e.Cancel = False
    End Sub

    Private Sub frmUpdateProgramm_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        ' Ein laufender Download wird abgebrochen; seine Datei löscht DownloadFileCompleted.
        httpClient.CancelAsync()
        ' Cancel comes before Dispose so that each running download ends as cancelled and its
        ' partial file is removed by the completion handler.
        httpClient.Dispose()
        httpClient1.CancelAsync()
        httpClient1.Dispose()
    End Sub

End Class
