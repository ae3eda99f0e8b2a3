''' <summary>
''' Replaces a help file and a program file in the application's own directory with same-named
''' copies staged in a folder under the user's Documents, then deletes the staged copies. Loading
''' the form does both steps in turn, help file first, and then ends the process, so the form lives
''' only for that run. The buttons btn1 and btnProgramm each rerun one step on its own. Both steps
''' build their paths from the shared name and folder fields.
''' </summary>
Public Class frmMain

    Public sMainVersion As String = "Imkereiverwaltung 3.0.exe"
    Public sHelpVersion As String = "Beekeeper3.chm"
    Public MePath As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' Ends in a backslash, so file names are appended directly.
    ''' </summary>
    Public sBackupDirectory As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Imkereiverwaltung 3.0\Update\"

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A label is set only when its staged file exists at start; otherwise its text is left
        ' unchanged.
        If My.Computer.FileSystem.FileExists(sBackupDirectory & sHelpVersion) = True Then Label1.Text = sBackupDirectory & sHelpVersion
        If My.Computer.FileSystem.FileExists(sBackupDirectory & sMainVersion) = True Then Label2.Text = sBackupDirectory & sMainVersion


        System.Threading.Thread.Sleep(1000)

        Hilfedatei_Checken()

        System.Threading.Thread.Sleep(500)

        Programm_Checken()

        ' The End that follows terminates the whole process, so nothing runs after this handler.
        Me.Hide()
        Me.Close()
        Me.Dispose()
        End


    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Hilfedatei_Checken()
    End Sub

    Private Sub Hilfedatei_Checken()
        Dim sHilfeNeu As String = My.Application.Info.DirectoryPath & "\" & sHelpVersion

        ' The existing target is deleted first because CopyFile without an overwrite flag throws
        ' when the destination exists.
        If My.Computer.FileSystem.FileExists(sBackupDirectory & sHelpVersion) = True Then
            If My.Computer.FileSystem.FileExists(sHilfeNeu) = True Then
                My.Computer.FileSystem.DeleteFile(sHilfeNeu)
            End If

            My.Computer.FileSystem.CopyFile(sBackupDirectory & sHelpVersion, sHilfeNeu)
        End If

        ' The staged file is deleted only when the target exists, and this block does nothing when
        ' nothing was staged.
        If My.Computer.FileSystem.FileExists(sHilfeNeu) = True Then
            If My.Computer.FileSystem.FileExists(sBackupDirectory & sHelpVersion) = True Then
                My.Computer.FileSystem.DeleteFile(sBackupDirectory & sHelpVersion)
            End If
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgramm.Click
        Programm_Checken()
    End Sub

    ''' <summary>
    ''' Same steps as Hilfedatei_Checken, applied to the program file.
    ''' </summary>
    Private Sub Programm_Checken()
        Dim sProgrammNeu As String = My.Application.Info.DirectoryPath & "\" & sMainVersion

        If My.Computer.FileSystem.FileExists(sBackupDirectory & sMainVersion) = True Then
            If My.Computer.FileSystem.FileExists(sProgrammNeu) = True Then
                My.Computer.FileSystem.DeleteFile(sProgrammNeu)
            End If

            My.Computer.FileSystem.CopyFile(sBackupDirectory & sMainVersion, sProgrammNeu)
        End If

        If My.Computer.FileSystem.FileExists(sProgrammNeu) = True Then
            If My.Computer.FileSystem.FileExists(sBackupDirectory & sMainVersion) = True Then
                My.Computer.FileSystem.DeleteFile(sBackupDirectory & sMainVersion)
            End If
        End If
    End Sub

End Class
