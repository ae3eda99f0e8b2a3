' Edits ten breeding parameter rows, each shown as three text boxes: a day count, a sign and a
' description. On load, a table adapter fills the ZuchtParameter table into BSZuchtParameter, the
' rows are copied in order into fields 1 to 10, and the description and sign fields are locked
' until the change button unlocks them. The save button writes every field back with one UPDATE
' per fixed ID from 1 to 10, then locks the fields again. The radio buttons pick one row as the
' starting point (BeginnVar 0 to 9): that row's description turns red, its day count becomes 0,
' and the choice goes to the registry so the next load restores it.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Public Class frmZuchtParameter

    Dim conn As New OleDbConnection(mCnnStr)

    Private Index As Short
    ''' <summary>
    ''' Tooltip shown only on the seventh description field; it says that field becomes the Schlupf
    ''' entry in the Zuchtbuch.
    ''' </summary>
    Private Tooltext2 As String = "Dieses Feld ist für den Schlupf der Königin" _
       & vbLf & "es wird in das Zuchtbuch als >Schlupf< übernommen !"

    ''' <summary>
    ''' Set by FillDGV; its BindingSource becomes the data source of BSZuchtParameter, which every
    ''' later read and position move goes through.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter

    Private Sub frmZuchtParameter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = GetMenuCaption("mnuzuchtparameter")
        Me.StartPosition = FormStartPosition.CenterScreen

        ' Must run before Daten_Anbinden_Textfelder, because it sets the data source that method
        ' reads; if the fill is cancelled nothing is bound and the fields stay empty.
        FillDGV("ZuchtParameter", "", "", False)

        'Daten in Feld anzeigen
        Daten_Anbinden_Textfelder()

        ' Fields start locked, so nothing can be edited until the change button is used.
        Textfelder_Ausschalten()


        'lbl mit ToolTip
        ToolTip1.SetToolTip(txtBezeichnung7, Tooltext2)

        ' Returns the stored starting row, or "0" when the value name is not present, so a first
        ' start marks row 1.
        BeginnVar = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Zuchtparameter", "0")

        ' Must follow the data binding: it sets the chosen row's day count to 0, and binding
        ' afterwards would put the stored value back; it also writes BeginnVar straight back to
        ' the registry.
        Textfelder_buntmachen()

        lblBezeichnung.Text = GetTerm("bezeichnung")
        lblTage.Text = GetTerm("tage")

        Set_Toolbar_Tooltipps()

    End Sub
    ''' <summary>
    ''' One handler for all four toolbar buttons, dispatched on the control name through late
    ''' binding; any other name does nothing.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSChange.Click, TSSave.Click, TSHelp.Click, TSExit.Click

        Select Case sender.name
            Case "TSChange"
                Textfelder_Anschalten()
            Case "TSSave"
                Textfelder_Einträge_Speichern()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
        End Select

    End Sub
    ''' <summary>
    ''' Each tooltip is the ToolInfo prefix, a localized term, a line feed and a space; captions
    ''' come from the same term lookup.
    ''' </summary>
    Private Sub Set_Toolbar_Tooltipps()

        TSChange.ToolTipText = ToolInfo & GetTerm("change") & vbLf _
                             & " "
        TSChange.Text = GetTerm("change")

        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf _
                             & " "
        TSSave.Text = GetTerm("save")

        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf _
                             & " "
        TSHelp.Text = GetTerm("help")

        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf _
                             & " "
        TSExit.Text = GetTerm("exit")
    End Sub

    ''' <summary>
    ''' Loads the whole table: no ID or click filter is passed and Alle is False, with the adapter
    ''' set to read-write.
    ''' </summary>
    Private Sub FillDGV(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        Dim i As Integer 'FW

        mTA = GetTableAdapter(mCnn, Tabelle, System.Data.ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        'Die Daten liegen noch im Client und werden an den Server im UpdateHandler zurückgemeldet
        mTA.ReadOnly = False 'Lesen und schreiben
        ' A False result means the fill was cancelled; the data source is then left unset and
        ' BSZuchtParameter has no current row.
        If mTA.FillTable Then  'Only if not Cancel

            BSZuchtParameter.DataSource = mTA.BindingSource  'DGVManager
            i = BSZuchtParameter.Count

        End If
    End Sub

    ''' <summary>
    ''' Writes first and locks afterwards, so the field texts are read while still holding the
    ''' user's edits.
    ''' </summary>
    Private Sub Textfelder_Einträge_Speichern()
        Parameter_Updaten()
        Textfelder_Ausschalten()

    End Sub
    ''' <summary>
    ''' Every radio handler reacts to Click, not CheckedChanged, and stores a zero-based row index
    ''' that takes effect and is persisted at once.
    ''' </summary>
    Private Sub radioPrio0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio0.Click
        BeginnVar = 0
        Textfelder_buntmachen()
    End Sub
    Private Sub radioPrio1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio1.Click
        BeginnVar = 1
        Textfelder_buntmachen()
    End Sub
    Private Sub radioPrio2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio2.Click
        BeginnVar = 2
        Textfelder_buntmachen()
    End Sub
    Private Sub radioPrio3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio3.Click
        BeginnVar = 3
        Textfelder_buntmachen()
    End Sub
    Private Sub radioPrio4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio4.Click
        BeginnVar = 4
        Textfelder_buntmachen()
    End Sub
    Private Sub radioPrio5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio5.Click
        BeginnVar = 5
        Textfelder_buntmachen()
    End Sub
    ''' <summary>
    ''' For example, radioPrio6 sets 6, which marks txtBezeichnung7 (the field carrying the Schlupf
    ''' tooltip) and sets txtTage7 to 0.
    ''' </summary>
    Private Sub radioPrio6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio6.Click
        BeginnVar = 6
        Textfelder_buntmachen()
    End Sub
    Private Sub radioPrio7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio7.Click
        BeginnVar = 7
        Textfelder_buntmachen()
    End Sub
    Private Sub radioPrio8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio8.Click
        BeginnVar = 8
        Textfelder_buntmachen()
    End Sub
    Private Sub radioPrio9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio9.Click
        BeginnVar = 9
        Textfelder_buntmachen()
    End Sub

    ''' <summary>
    ''' Clears every marking first, so only one description is red at a time; the index is
    ''' zero-based, so BeginnVar n marks field n+1.
    ''' </summary>
    Private Sub Textfelder_buntmachen()
        Textfelder_auf_Weiss_setzen()

        ' A value outside 0 to 9, such as a bad registry entry, matches no case and leaves all
        ' fields white, but is still written back below.
        Select Case BeginnVar
            '############################### Ablage ############################################
            Case 0
                txtBezeichnung1.BackColor = Color.Red
                ' Only the text box changes here; the 0 reaches the database only when the user
                ' saves.
                txtTage1.Text = "0"
            Case 1
                txtBezeichnung2.BackColor = Color.Red
                txtTage2.Text = "0"
            Case 2
                txtBezeichnung3.BackColor = Color.Red
                txtTage3.Text = "0"
            Case 3
                txtBezeichnung4.BackColor = Color.Red
                txtTage4.Text = "0"
            Case 4
                txtBezeichnung5.BackColor = Color.Red
                txtTage5.Text = "0"
            Case 5
                txtBezeichnung6.BackColor = Color.Red
                txtTage6.Text = "0"
            Case 6
                txtBezeichnung7.BackColor = Color.Red
                txtTage7.Text = "0"
            Case 7
                txtBezeichnung8.BackColor = Color.Red
                txtTage8.Text = "0"
            Case 8
                txtBezeichnung9.BackColor = Color.Red
                txtTage9.Text = "0"
            Case 9
                txtBezeichnung10.BackColor = Color.Red
                txtTage10.Text = "0"
        End Select

        ' The registry is written on every call, including the call made during load.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Zuchtparameter", BeginnVar)


    End Sub

    ''' <summary>
    ''' Only the description fields are reset; day count fields keep their normal colour.
    ''' </summary>
    Private Sub Textfelder_auf_Weiss_setzen()
        txtBezeichnung1.BackColor = Color.White
        txtBezeichnung2.BackColor = Color.White
        txtBezeichnung3.BackColor = Color.White
        txtBezeichnung4.BackColor = Color.White
        txtBezeichnung5.BackColor = Color.White
        txtBezeichnung6.BackColor = Color.White
        txtBezeichnung7.BackColor = Color.White
        txtBezeichnung8.BackColor = Color.White
        txtBezeichnung9.BackColor = Color.White
        txtBezeichnung10.BackColor = Color.White


    End Sub

    ''' <summary>
    ''' Locks description and sign fields only; the day count fields are not touched here or in
    ''' Textfelder_Anschalten.
    ''' </summary>
    Private Sub Textfelder_Ausschalten()

        txtBezeichnung1.Enabled = False
        txtBezeichnung2.Enabled = False
        txtBezeichnung3.Enabled = False
        txtBezeichnung4.Enabled = False
        txtBezeichnung5.Enabled = False
        txtBezeichnung6.Enabled = False
        txtBezeichnung7.Enabled = False
        txtBezeichnung8.Enabled = False
        txtBezeichnung9.Enabled = False
        txtBezeichnung9.Enabled = False
        txtBezeichnung10.Enabled = False

        txtVZ1.Enabled = False
        txtVZ2.Enabled = False
        txtVZ3.Enabled = False
        txtVZ4.Enabled = False
        txtVZ5.Enabled = False
        txtVZ6.Enabled = False
        txtVZ7.Enabled = False
        txtVZ8.Enabled = False
        txtVZ9.Enabled = False
        txtVZ10.Enabled = False

    End Sub

    ''' <summary>
    ''' Unlocks the same description and sign fields that Textfelder_Ausschalten locks.
    ''' </summary>
    Private Sub Textfelder_Anschalten()

        txtBezeichnung1.Enabled = True
        txtBezeichnung2.Enabled = True
        txtBezeichnung3.Enabled = True
        txtBezeichnung4.Enabled = True
        txtBezeichnung5.Enabled = True
        txtBezeichnung6.Enabled = True
        txtBezeichnung7.Enabled = True
        txtBezeichnung8.Enabled = True
        txtBezeichnung9.Enabled = True
        txtBezeichnung9.Enabled = True
        txtBezeichnung10.Enabled = True

        txtVZ1.Enabled = True
        txtVZ2.Enabled = True
        txtVZ3.Enabled = True
        txtVZ4.Enabled = True
        txtVZ5.Enabled = True
        txtVZ6.Enabled = True
        txtVZ7.Enabled = True
        txtVZ8.Enabled = True
        txtVZ9.Enabled = True
        txtVZ10.Enabled = True

    End Sub

    ''' <summary>
    ''' This assumes at least ten rows. At the last row MoveNext keeps the position, so with fewer
    ''' rows the remaining fields repeat the last row. With no rows, or when FillTable was cancelled
    ''' and no data source was set, Current is Nothing and no field is filled.
    ''' </summary>
    Private Sub Daten_Anbinden_Textfelder()

        If BSZuchtParameter.Current Is Nothing Then Exit Sub

        ' Rows map to fields by position in the binding source, while Parameter_Updaten writes by
        ' ID, so the two agree only when the n-th row read has ID n.
        txtTage1.Text = BSZuchtParameter.Current("Tage")
        txtVZ1.Text = BSZuchtParameter.Current("Vorzeichen")
        txtBezeichnung1.Text = BSZuchtParameter.Current("Bezeichnung")
        BSZuchtParameter.MoveNext()

        txtTage2.Text = BSZuchtParameter.Current("Tage")
        txtVZ2.Text = BSZuchtParameter.Current("Vorzeichen")
        txtBezeichnung2.Text = BSZuchtParameter.Current("Bezeichnung")
        BSZuchtParameter.MoveNext()

        txtTage3.Text = BSZuchtParameter.Current("Tage")
        txtVZ3.Text = BSZuchtParameter.Current("Vorzeichen")
        txtBezeichnung3.Text = BSZuchtParameter.Current("Bezeichnung")
        BSZuchtParameter.MoveNext()

        txtTage4.Text = BSZuchtParameter.Current("Tage")
        txtVZ4.Text = BSZuchtParameter.Current("Vorzeichen")
        txtBezeichnung4.Text = BSZuchtParameter.Current("Bezeichnung")
        BSZuchtParameter.MoveNext()

        txtTage5.Text = BSZuchtParameter.Current("Tage")
        txtVZ5.Text = BSZuchtParameter.Current("Vorzeichen")
        txtBezeichnung5.Text = BSZuchtParameter.Current("Bezeichnung")
        BSZuchtParameter.MoveNext()

        txtTage6.Text = BSZuchtParameter.Current("Tage")
        txtVZ6.Text = BSZuchtParameter.Current("Vorzeichen")
        txtBezeichnung6.Text = BSZuchtParameter.Current("Bezeichnung")
        BSZuchtParameter.MoveNext()

        txtTage7.Text = BSZuchtParameter.Current("Tage")
        txtVZ7.Text = BSZuchtParameter.Current("Vorzeichen")
        txtBezeichnung7.Text = BSZuchtParameter.Current("Bezeichnung")
        BSZuchtParameter.MoveNext()

        txtTage8.Text = BSZuchtParameter.Current("Tage")
        txtVZ8.Text = BSZuchtParameter.Current("Vorzeichen")
        txtBezeichnung8.Text = BSZuchtParameter.Current("Bezeichnung")
        BSZuchtParameter.MoveNext()

        txtTage9.Text = BSZuchtParameter.Current("Tage")
        txtVZ9.Text = BSZuchtParameter.Current("Vorzeichen")
        txtBezeichnung9.Text = BSZuchtParameter.Current("Bezeichnung")
        BSZuchtParameter.MoveNext()

        txtTage10.Text = BSZuchtParameter.Current("Tage")
        txtVZ10.Text = BSZuchtParameter.Current("Vorzeichen")
        txtBezeichnung10.Text = BSZuchtParameter.Current("Bezeichnung")
        BSZuchtParameter.MoveNext()

    End Sub
    ''' <summary>
    ''' Closes the connection, then queues Dispose on the message loop when a handle exists, so it
    ''' runs after this handler returns rather than inside it; without a handle it disposes
    ''' directly.
    ''' </summary>
    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        CloseMyConnect()

        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog

    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text stays inside a quoted SQL literal, for example Tag 'A'
    ''' becomes Tag ''A''.
    ''' </summary>
    Private Function SqlText(ByVal Wert As String) As String
        Return Replace(Wert, "'", "''")
    End Function

    ''' <summary>
    ''' Builds ten separate UPDATE statements and runs each immediately, in order from ID 1 to 10; a
    ''' failure part way through leaves the earlier rows already written.
    ''' </summary>
    Private Sub Parameter_Updaten()

        ' The MoveFirst and MoveNext calls only move the binding position; the SQL takes its
        ' values from the text boxes and its target from the fixed ID.
        BSZuchtParameter.MoveFirst()

        ' Every column, the day count included, is written as a quoted text literal escaped by
        ' SqlText.
        SQL = "UPDATE Zuchtparameter SET " _
      & "Bezeichnung = '" & SqlText(txtBezeichnung1.Text) _
      & "', Tage= '" & SqlText(txtTage1.Text) _
      & "', Vorzeichen= '" & SqlText(txtVZ1.Text) _
      & "'  WHERE ID = 1"
        execNQuery(SQL)

        BSZuchtParameter.MoveNext()
        SQL = "UPDATE Zuchtparameter SET " _
          & "Bezeichnung = '" & SqlText(txtBezeichnung2.Text) _
          & "', Tage= '" & SqlText(txtTage2.Text) _
          & "', Vorzeichen= '" & SqlText(txtVZ2.Text) _
          & "'  WHERE ID = 2"
        execNQuery(SQL)

        BSZuchtParameter.MoveNext()
        SQL = "UPDATE Zuchtparameter SET " _
          & "Bezeichnung = '" & SqlText(txtBezeichnung3.Text) _
          & "', Tage= '" & SqlText(txtTage3.Text) _
          & "', Vorzeichen= '" & SqlText(txtVZ3.Text) _
          & "'  WHERE ID = 3"
        execNQuery(SQL)

        BSZuchtParameter.MoveNext()
        SQL = "UPDATE Zuchtparameter SET " _
          & "Bezeichnung = '" & SqlText(txtBezeichnung4.Text) _
          & "', Tage= '" & SqlText(txtTage4.Text) _
          & "', Vorzeichen= '" & SqlText(txtVZ4.Text) _
          & "'  WHERE ID = 4"
        execNQuery(SQL)

        BSZuchtParameter.MoveNext()
        SQL = "UPDATE Zuchtparameter SET " _
          & "Bezeichnung = '" & SqlText(txtBezeichnung5.Text) _
          & "', Tage= '" & SqlText(txtTage5.Text) _
          & "', Vorzeichen= '" & SqlText(txtVZ5.Text) _
          & "'  WHERE ID = 5"
        execNQuery(SQL)

        BSZuchtParameter.MoveNext()
        SQL = "UPDATE Zuchtparameter SET " _
          & "Bezeichnung = '" & SqlText(txtBezeichnung6.Text) _
          & "', Tage= '" & SqlText(txtTage6.Text) _
          & "', Vorzeichen= '" & SqlText(txtVZ6.Text) _
          & "'  WHERE ID = 6"
        execNQuery(SQL)

        BSZuchtParameter.MoveNext()
        SQL = "UPDATE Zuchtparameter SET " _
          & "Bezeichnung = '" & SqlText(txtBezeichnung7.Text) _
          & "', Tage= '" & SqlText(txtTage7.Text) _
          & "', Vorzeichen= '" & SqlText(txtVZ7.Text) _
          & "'  WHERE ID = 7"
        execNQuery(SQL)

        BSZuchtParameter.MoveNext()
        SQL = "UPDATE Zuchtparameter SET " _
          & "Bezeichnung = '" & SqlText(txtBezeichnung8.Text) _
          & "', Tage= '" & SqlText(txtTage8.Text) _
          & "', Vorzeichen= '" & SqlText(txtVZ8.Text) _
          & "'  WHERE ID = 8"
        execNQuery(SQL)

        BSZuchtParameter.MoveNext()
        SQL = "UPDATE Zuchtparameter SET " _
          & "Bezeichnung = '" & SqlText(txtBezeichnung9.Text) _
          & "', Tage= '" & SqlText(txtTage9.Text) _
          & "', Vorzeichen= '" & SqlText(txtVZ9.Text) _
          & "'  WHERE ID = 9"
        execNQuery(SQL)

        BSZuchtParameter.MoveNext()
        SQL = "UPDATE Zuchtparameter SET " _
          & "Bezeichnung = '" & SqlText(txtBezeichnung10.Text) _
          & "', Tage= '" & SqlText(txtTage10.Text) _
          & "', Vorzeichen= '" & SqlText(txtVZ10.Text) _
          & "'  WHERE ID = 10"
        execNQuery(SQL)

    End Sub

    ''' <summary>
    ''' Opens the same help topic as the F1 key.
    ''' </summary>
    Private Sub Hilfe_aufrufen()

        HTMLHelp_ShowTopic("zuchtparameter.htm")

    End Sub
    ''' <summary>
    ''' F1 anywhere on the form opens the help topic for this dialog.
    ''' </summary>
    Private Sub frmZuchtParameter_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("zuchtparameter.htm")
        End If
    End Sub

    ''' <summary>
    ''' Runs for every way of closing, including TSExit; like btnCancel_Click_1, it releases the
    ''' connection and defers Dispose until closing has finished.
    ''' </summary>
    Private Sub frmZuchtziele_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        CloseMyConnect()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog

    End Sub


End Class
