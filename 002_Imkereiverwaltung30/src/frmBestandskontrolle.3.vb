Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class frmBestandskontrolle
    Inherits System.Windows.Forms.Form

    Private NEU As Boolean = True
    Private NEUBewegungZu As Boolean = True
    Private NEUBewegungAb As Boolean = True
    Private VeterinärID As Integer = 0
    Private InspektorID As Integer = 0
    ''' <summary>
    ''' Date.Today is turned into text in the current culture's date format, so this value depends
    ''' on regional settings.
    ''' </summary>
    Private datum As String = Date.Today
    Private Jahr As Integer = Date.Today.Year

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "TabControl1, Tab-Auswahl"
    ''' <summary>
    ''' The tab text serves as the year. A year with no stored figures is saved at once with NEU
    ''' set. The count is then checked again, and only if it is still zero are the fields cleared
    ''' and TSNeu enabled. Any exception is swallowed.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Get_Jahreswerte_StandBestandskontrolle(TabControl1.SelectedTab.Text, StandID)
            If BSJahrWerte.Count = 0 Then
                NEU = True
                Speichern_Stand_Bestandskontrolle()
            End If

            If BSJahrWerte.Count > 0 Then
                Get_Jahreswerte_Bewegung_Zugang(TabControl1.SelectedTab.Text, StandID)
                Get_Jahreswerte_Bewegung_Abgang(TabControl1.SelectedTab.Text, StandID)
                TSNeu.Enabled = False
            Else
                TSNeu.Enabled = True
                Felder_leeren()
            End If

        Catch ex As Exception
        End Try

    End Sub
#End Region

#Region "Key_Down ..."
    Private Sub frmBestandskontrolle_KeyDown(ByVal eventSender As Object, ByVal eventArgs As KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("BestandskontrollederBienenvolker.htm")
        End If

    End Sub
#End Region

    Private Sub frmBestandskontrolle_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

    End Sub

    Private Sub frmBestandskontrolle_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        CloseMyConnect()
        Try
            ' The temporary print database is deleted on close. Errors here are ignored so they
            ' cannot stop the form from closing.
            Dim tempPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & AppName & "\Output\Print.mdb"
            If My.Computer.FileSystem.FileExists(tempPath) Then
                My.Computer.FileSystem.DeleteFile(tempPath)
            End If
        Catch ex As Exception
        End Try

        Me.Dispose()
        e.Cancel = False

    End Sub

    Private Sub TStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub TSDropDownPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
