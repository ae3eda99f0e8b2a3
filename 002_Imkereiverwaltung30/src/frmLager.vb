Imports System.Data.OleDb

' Lagerbuchungen aller Artikel, ein Tab je Artikelgruppe; Korrekturen über frmLagerbuchungAendern
Public Class frmLager

    Private Sub frmLager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Terms.GetTerm("lagerbewegung")
        TSSave.Text = Terms.GetTerm("change")
        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("lagerbewegung") & " " & Terms.GetTerm("change") & Chr(10) & " "
        TSHelp.Text = Terms.GetTerm("help")
        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & Chr(10) & " "
        TSExit.Text = Terms.GetTerm("exit")
        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & Chr(10) & " "

        ' Tab starts at the index kept in AktivTabulatorLager, which the tab handler below writes,
        ' so the form reopens on the group shown last.
        Dim ds As New DataSet, Tab As Short = AktivTabulatorLager
        ' Each row of Artikelgruppe becomes one tab, in Nr order. Lager_laden later uses the tab's
        ' index as the Artikelgruppe filter, so the first row maps to group 0, the second to group
        ' 1, and so on.
        Call New OleDbDataAdapter("select * from Artikelgruppe Order by Nr", mCnnStr).Fill(ds, "Artikelgruppe")
        For Each r As DataRow In ds.Tables("Artikelgruppe").Rows
            TabControl1.TabPages.Add(r("Artikelgruppe").ToString)
        Next
        ' A stored index that is not below the tab count is ignored, and the first tab stays
        ' selected.
        If Tab < TabControl1.TabCount Then TabControl1.SelectedIndex = Tab
        Lager_laden()
    End Sub

    ' Die Buchungen der Gruppe des aktiven Tabs (Lager.Artikelgruppe = Tab-Index)
    Public Sub Lager_laden()
        ' The connection is never opened here; the adapter opens and closes it itself during Fill.
        Dim cmd As New OleDbCommand("select * from Lager WHERE Artikelgruppe=? Order by Artikelnummer, ID", New OleDbConnection(mCnnStr))
        ' OleDb binds the ? by position, and the tab index is passed as text; for example, tab 2
        ' filters on '2'.
        cmd.Parameters.AddWithValue("?", CStr(TabControl1.SelectedIndex))
        Dim ds As New DataSet
        Call New OleDbDataAdapter(cmd).Fill(ds, "Lager")
        BindingSourceLager.Position = 0 ' Mono: hinter dem Ende der neuen, kürzeren Liste wirft das Neubinden
        BindingSourceLager.DataSource = ds.Tables("Lager")
        DGVLager.DataSource = BindingSourceLager
        ' The group is already given by the tab, and the ID is only an internal key.
        DGVLager.Columns("ID").Visible = False
        DGVLager.Columns("Artikelgruppe").Visible = False
        DataGrid_einrichten(DGVLager, 30, 30)
        Dim zu, ab As Single
        ' The totals cover every loaded row. Two rows with Zugang/Abgang 10/0 and 5/3 give the
        ' status "2   + 15   - 3".
        For Each r As DataRow In ds.Tables("Lager").Rows
            zu += CDbl(r("Zugang")) : ab += CDbl(r("Abgang"))
        Next
        ToolStripStatusLabel1.Text = BindingSourceLager.Count & "   + " & zu & "   - " & ab
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        AktivTabulatorLager = TabControl1.SelectedIndex
        ' Tab changes reload only while the form is visible; Load does its own first load once the
        ' tabs exist.
        If Me.Visible Then Lager_laden()
    End Sub

    ''' <summary>
    ''' One handler serves three toolbar buttons and the grid. A double-click on a cell opens the
    ''' same correction dialog as TSSave.
    ''' </summary>
    Private Sub TSSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSSave.Click, TSHelp.Click, TSExit.Click, DGVLager.CellDoubleClick
        Select Case sender.name
            Case "TSSave", "DGVLager"
                ' With no bookings there is nothing to correct, so the dialog is not opened.
                If BindingSourceLager.Count = 0 Then Exit Sub
                frmLagerbuchungAendern.ShowDialog()
                ' The list is reloaded after the dialog closes, so the corrections and the new
                ' totals appear.
                Lager_laden()
            Case "TSHelp" : HTMLHelp_ShowTopic("lager.htm")
            Case "TSExit" : Me.Close()
        End Select
    End Sub

    Private Sub frmLager_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then HTMLHelp_ShowTopic("lager.htm")
    End Sub

    Private Sub frmLager_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
End Class
