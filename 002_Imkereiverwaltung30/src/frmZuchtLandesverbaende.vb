Imports System.Data.OleDb

''' <summary>
''' Landesverbände: anzeigen, neu, ändern, löschen; "Übernehmen" gibt den gewählten Verband an den
''' Aufrufer zurück (KommeVonVariable wie bei frmZuechterKurz: 25/28/30 Königin, Mutter, Vater;
''' 18 Drohnen Carnica).
''' </summary>
Public Class frmZuchtLandesverbaende

    ''' <summary>
    ''' Set by TSNeu and cleared after saving or on a double-click in the grid. While it is True,
    ''' TSSave inserts a new row instead of updating the current one.
    ''' </summary>
    Private NEU As Boolean = False

    Private Sub frmZuchtLandesverbaende_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Terms.GetTerm("verbaende")
        lblLandesverband.Text = Terms.GetTerm("landesverbandk")
        lblLandesverbandNr.Text = Terms.GetTerm("landesverbandno")
        chkBuckfast.Text = Terms.GetTerm("buckfast")
        TSNeu.Text = Terms.GetTerm("Neu")
        TSSave.Text = Terms.GetTerm("save")
        TSCancel.Text = Terms.GetTerm("delete")
        TSUebernehmen.Text = Terms.GetTerm("uebergeben")
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.Text = Terms.GetTerm("exit")
        Verbaende_holen()
        ' The bindings never write back to the table, so typing into these fields or clearing them
        ' for a new entry leaves the bound rows unchanged. Changes reach the database only through
        ' the SQL commands in TSNeu_Click.
        txtLandesverband.DataBindings.Add("Text", BSVerbaende, "Landesverband", True, DataSourceUpdateMode.Never)
        txtLandesverbandNr.DataBindings.Add("Text", BSVerbaende, "LandesverbandNr", True, DataSourceUpdateMode.Never)
        chkBuckfast.DataBindings.Add("Checked", BSVerbaende, "Buckfast", True, DataSourceUpdateMode.Never)
        ' Übernehmen erst nach Doppelklick und nur mit einem Aufrufer
        TSUebernehmen.Enabled = False
    End Sub

    Private Sub Verbaende_holen()
        ' Each call fills a new DataSet ordered by LandesverbandNr and rebinds it, so the grid
        ' shows the database state after every insert, update or delete.
        Dim la As New OleDbDataAdapter("select * from ZuchtLandesverbaende order by LandesverbandNr", Terms.mCnn)
        Dim ds As New DataSet
        la.Fill(ds, "ZuchtLandesverbaende")
        BSVerbaende.DataSource = ds.Tables("ZuchtLandesverbaende")
        DGVVerbaende.DataSource = BSVerbaende
        ' The ID column is hidden but stays in the table, because UPDATE and DELETE use it as
        ' their key.
        DGVVerbaende.Columns("ID").Visible = False
        DGVVerbaende.Columns("Landesverband").HeaderText = lblLandesverband.Text
        DGVVerbaende.Columns("LandesverbandNr").HeaderText = lblLandesverbandNr.Text
        DGVVerbaende.Columns("Landesverband").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    End Sub

    ''' <summary>
    ''' One handler serves all six toolbar buttons and chooses the action by the late-bound control
    ''' name, so each case string must match the button's Name exactly.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSUebernehmen.Click, TSHelp.Click, TSExit.Click
        Select Case sender.name
            Case "TSNeu"
                NEU = True
                txtLandesverband.Text = ""
                txtLandesverbandNr.Text = ""
                chkBuckfast.Checked = False
                txtLandesverband.Focus()
            Case "TSSave"
                If NEU Then
                    ' The values are passed in the order of the ? placeholders: name, number,
                    ' Buckfast flag.
                    Befehl_mit_Werten("INSERT INTO ZuchtLandesverbaende (Landesverband, LandesverbandNr, Buckfast) VALUES (?,?,?)", txtLandesverband.Text, txtLandesverbandNr.Text, chkBuckfast.Checked)
                ElseIf BSVerbaende.Current IsNot Nothing Then
                    ' If the list is empty and no new entry is pending, nothing is written, but
                    ' the list is still reloaded.
                    Befehl_mit_Werten("UPDATE ZuchtLandesverbaende SET Landesverband = ?, LandesverbandNr = ?, Buckfast = ? WHERE ID = ?", txtLandesverband.Text, txtLandesverbandNr.Text, chkBuckfast.Checked, BSVerbaende.Current("ID"))
                End If
                Verbaende_holen()
                ' ein neuer Verband (höchste ID) wird die aktuelle Zeile, sonst ändert das nächste Speichern die erste
                If NEU Then BSVerbaende.Position = BSVerbaende.Find("ID", BSVerbaende.DataSource.Compute("MAX(ID)", ""))
                NEU = False
            Case "TSCancel"
                ' Without a current row there is nothing to delete, so the step stops before the
                ' confirmation dialog.
                If BSVerbaende.Current Is Nothing Then Exit Sub
                If MessageBox.Show(Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & BSVerbaende.Current("Landesverband"), Terms.GetMessage("msgpositioncancel"),
                        MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Befehl_mit_Werten("DELETE FROM ZuchtLandesverbaende WHERE ID = ?", BSVerbaende.Current("ID"))
                    Verbaende_holen()
                End If
            Case "TSUebernehmen"
                Verband_uebernehmen()
            Case "TSHelp"
                HTMLHelp_ShowTopic("zuchtlandesverbaende.htm")
            Case "TSExit"
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Leaving new-entry mode here means a save after a double-click updates the selected row
    ''' rather than inserting another one.
    ''' </summary>
    Private Sub DGVVerbaende_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DGVVerbaende.CellDoubleClick
        NEU = False
        ' Übernehmen is enabled only when a caller has set a non-zero KommeVonVariable.
        TSUebernehmen.Enabled = KommeVonVariable <> 0
    End Sub

    Private Sub Verband_uebernehmen()
        ' Appending "" turns a DBNull number into an empty string before it is written to a
        ' caller's text box.
        Dim Nr As String = BSVerbaende.Current("LandesverbandNr") & ""
        ' Code 25 copies both name and number. Codes 28, 30 and 18 copy only the number. Any other
        ' code writes nothing, but the form still closes.
        Select Case KommeVonVariable
            Case 25
                frmZuchtKönigin.txtLandesverband.Text = BSVerbaende.Current("Landesverband") & ""
                frmZuchtKönigin.txtLandesverbandNr.Text = Nr
            Case 28
                frmZuchtKönigin.txtLV2ATextBox.Text = Nr
            Case 30
                frmZuchtKönigin.txtLV4ATextBox.Text = Nr
            Case 18
                frmZuchtBelegstellenDrohnen.txtLandesverbandNr.Text = Nr
        End Select
        ' Clearing the code keeps Übernehmen disabled on the next double-click until a caller sets
        ' it again.
        KommeVonVariable = Nothing
        Me.Close()
    End Sub

    Private Sub frmZuchtLandesverbaende_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then HTMLHelp_ShowTopic("zuchtlandesverbaende.htm")
    End Sub


    Private Sub frmZuchtLandesverbaende_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' beim nächsten Aufruf frisch laden
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

End Class
