' Maintains the list of cash accounts (Konto, Bezeichnung, Belegart) in a grid with a detail area
' of three text boxes, and inserts, updates or deletes rows with SQL built from those boxes. Each
' change is followed by reloading the table through GetKonten and re-styling the grid through
' Daten_Anzeigen. The shared flag NEU decides whether saving inserts or updates, and MeinFehler
' carries a failed check back to Speichern_Kontenposition. The form height switches between 650
' (list only) and 750 (input area visible). Globals such as ClickID, SQL and msg are written here
' and read by routines outside the class.
Imports System.Data.SqlClient
Imports System.Windows.Forms

Imports System.Data

Public Class frmKasseKonten

    Private conn As New System.Data.OleDb.OleDbConnection(mCnnStr)

    ''' <summary>
    ''' Shared by FillMe and GetKonten; each call replaces it, so after loading it holds the Konten
    ''' adapter.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter

    ''' <summary>
    ''' True only between Neue_Eingabe and a successful insert; Speichern_Konten uses it to choose
    ''' INSERT over UPDATE.
    ''' </summary>
    Dim NEU As Boolean = False
    Dim STRBefehl As String
    Dim da As OleDb.OleDbDataAdapter = Nothing
    Dim DataSetKassenKonten As New DataSet
    ''' <summary>
    ''' Set by Speichern_Konten when a required field is empty, read and reset by
    ''' Speichern_Kontenposition to keep the input area open.
    ''' </summary>
    Dim MeinFehler As Boolean

    'Fenster laden
    Private Sub frmKasseKonten_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' GetKonten must run before Daten_Anzeigen, because the grid only has the ID, Konto,
        ' Bezeichnung and Belegart columns once its DataSource is set.
        Call Control_Settings()

        FillMe("MyAdress", "", ClickID, False) ' Hintergrundtabelle
        GetKonten("Konten", "", "", False) 'Anzuzeigende Tabelle

        Call Daten_Anzeigen()
        MeinFehler = False
        ' Called once only: a second Add on an already bound Text property throws. Later reloads
        ' only swap the DataSource of BindingSourceKonten, so these bindings keep following it.
        Call Daten_Anbinden_Textfelder() 'Textboxen an die Kontenliste anbinden

        Control_Save_Button(False) 'Save
        Control_Change_Button(False) 'Change
        Call Set_Toolbar_Tooltipps()

    End Sub

    Private Sub Control_Settings()

        Me.Text = Terms.GetMenuCaption("mnukassenkonten")
        Me.Top = frmMain.Top
        Me.Height = 650
        Me.txtArt.Focus() 'TextFocus auf Art
        Call Set_Labels()
        Call DataGrid_einrichten(DataGridView1, 30, 30)

    End Sub

    Private Sub TSNeu_Click(sender As Object, e As EventArgs) _
        Handles TSExit.Click, TSHelp.Click, TSPrint.Click, TSCancel.Click, TSSave.Click, _
        TSChange.Click, TSNeu.Click, btnSave.Click

        ' Dispatches on the control name, so a renamed toolbar item silently does nothing.
        ' TSCancel deletes rather than cancels.
        Select Case sender.name

            Case "TSNeu"
                Call Neue_Eingabe()
            Case "TSChange"
                Call Position_ändern()
            Case "TSSave", "btnSave"
                Call Speichern_Kontenposition()
            Case "TSCancel"
                Call Position_löschen()
            Case "TSPrint"
                Call Drucken_Konten()
            Case "TSHelp"
                Call Hilfe_aufrufen()
            Case "TSExit"
                Close()
        End Select

    End Sub

    Private Sub Set_Toolbar_Tooltipps()

        TSNeu.ToolTipText = ToolInfo & Terms.GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = Terms.GetTerm("Neu")

        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippsave") & vbLf & " "
        TSSave.Text = Terms.GetTerm("save")

        TSChange.ToolTipText = ToolInfo & Terms.GetTerm("change") & vbLf & " "
        TSChange.Text = Terms.GetTerm("change")

        TSPrint.ToolTipText = ToolInfo & Terms.GetTerm("print") & vbLf & " "
        TSPrint.Text = Terms.GetTerm("print")

        TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = Terms.GetTerm("delete")

        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = Terms.GetTerm("help")

        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & vbLf & " "
        TSExit.Text = Terms.GetTerm("exit")

    End Sub
    Private Sub Control_Neu_Button(modi As Boolean)

        TSNeu.Enabled = modi

    End Sub

    Private Sub Control_Delete_Button(modi As Boolean)

        TSCancel.Enabled = modi

    End Sub

    Private Sub Control_Save_Button(modi As Boolean)

        TSSave.Enabled = modi
        ' btnSave (shown in the taller input view) follows TSSave; txtArt_TextChanged only ever disabled it.
        btnSave.Enabled = modi

    End Sub

    Private Sub Control_Change_Button(modi As Boolean)

        TSChange.Enabled = modi

    End Sub

    Private Sub Set_Labels()

        lblKonto.Text = Terms.GetTerm("konto")
        lblBezeichnung.Text = Terms.GetTerm("bezeichnung")
        lblArt.Text = Terms.GetTerm("kontoart")

    End Sub

    Private Sub Daten_Anbinden_Textfelder()

        ' Never: after Neue_Eingabe the boxes hold a new account, which must not be written into the selected row.
        Me.txtKonto.DataBindings.Add("Text", Me.BindingSourceKonten, "Konto", False, DataSourceUpdateMode.Never)
        Me.txtBezeichnung.DataBindings.Add("Text", Me.BindingSourceKonten, "Bezeichnung", False, DataSourceUpdateMode.Never)
        Me.txtArt.DataBindings.Add("Text", Me.BindingSourceKonten, "Belegart", False, DataSourceUpdateMode.Never)

    End Sub

    ''' <summary>
    ''' Clears the boxes for a new account; saving then goes down the INSERT branch of
    ''' Speichern_Konten.
    ''' </summary>
    Private Sub Neue_Eingabe()

        NEU = True
        txtKonto.Text = ""
        txtBezeichnung.Text = ""
        ' Clearing txtArt fires txtArt_TextChanged, which disables saving, so
        ' Control_Save_Button(True) has to come after this line.
        txtArt.Text = ""
        Me.Height = 750
        Me.Top = frmMain.Top
        Control_Save_Button(True)
        Control_Change_Button(False)
        txtKonto.Focus()

    End Sub

    Public Sub Daten_Anzeigen()

        Me.Text = Terms.GetMenuCaption("mnukonten")

        With Me.DataGridView1

            .Columns("ID").Visible = False
            .Columns("Konto").Width = 70
            .Columns("Konto").HeaderText = lblKonto.Text

            .Columns("Bezeichnung").Width = 400
            .Columns("Bezeichnung").HeaderText = lblBezeichnung.Text

            .Columns("Belegart").Width = 60
            .Columns("Belegart").HeaderText = lblArt.Text

        End With

    End Sub

    ''' <summary>
    ''' Loads the table into a fresh adapter and points the grid, through BindingSourceKonten, at
    ''' it. If FillTable fails, the grid keeps its previous data.
    ''' </summary>
    Private Sub GetKonten(Tabelle As String, IDCode As String, Clickcode As String, Alle As Boolean)

        Me.mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, System.Data.ConflictOption.CompareAllSearchableValues,
                                  False, Alle, IDCode, Clickcode)

        Me.mTA.ReadOnly = False

        If Me.mTA.FillTable() Then

            Me.BindingSourceKonten.DataSource = Me.mTA.BindingSource
            Me.DataGridView1.DataSource = Me.BindingSourceKonten

        End If

    End Sub

    ''' <summary>
    ''' Runs the save and then always disables saving. On a failed check MeinFehler keeps the form
    ''' at 750 so the user can correct the input; otherwise it shrinks back to 650.
    ''' </summary>
    Private Sub Speichern_Kontenposition()

        Call Speichern_Konten()

        Call Control_Save_Button(False)

        If MeinFehler = True Then

            Me.Height = 750
            MeinFehler = False

        Else

            Me.Height = 650

        End If

    End Sub

    Private Sub Speichern_Konten()

        If NEU = False Then

            Call Updaten_Position()

        Else

            ' An empty Konto stops the insert; nothing else follows this branch, so no Exit Sub is
            ' needed here.
            If txtKonto.Text = "" Then

                msgTopp = Terms.GetMessage("msgleereposition")
                msg = Terms.GetMessage("msgbezeichnung")
                MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtKonto.Focus()
                MeinFehler = True

            ElseIf txtArt.Text = "" Then

                msgTopp = Terms.GetMessage("msgleereposition")
                msg = Terms.GetMessage("msgkontoart")

                MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtArt.Focus()
                MeinFehler = True
                Exit Sub

            Else

                ' txtArt_TextChanged only accepts exact "A" or "E", so the value is stored in
                ' capitals as the rest of the form expects.
                txtArt.Text = txtArt.Text.ToUpper 'immer Großbuchstaben

                ' Make_My_New_Id sets MyNewID, which is written as the quoted ID of the new row.
                Call Make_My_New_Id() 'ID vergeben und belegen

                SQL = "INSERT INTO Konten(ID,Konto,Bezeichnung,Belegart) VALUES " &
                    "('" & MyNewID & "', '" & Hochkomma(txtKonto.Text) & "', '" & Hochkomma(txtBezeichnung.Text) & "', '" & Hochkomma(txtArt.Text) & "')"

                Call execNQuery(SQL)
                ' Reloads so the grid shows the new row; the bound boxes then show the current row
                ' again.
                GetKonten("Konten", "", "", False)
                Call Daten_Anzeigen()
                Control_Change_Button(False)

                NEU = False

            End If

        End If

    End Sub
    Private Sub Position_löschen()

        msgTopp = Terms.GetMessage("msgpositioncancel")
        msg = Terms.GetMessage("msgposistionwaehlen")

        ' The ID is read from the current row of the binding source, not from the clicked cell. An
        ' ID whose Val is 0 counts as no selection.
        ClickID = BindingSourceKonten.Current("ID")

        If Val(ClickID) = 0 Then

            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub

        End If

        ' Cells(1) is read by index from the current grid row to name the record in the question.
        msg = Terms.GetTerm("datensatzloeschen") & vbLf & " >> " & DataGridView1.CurrentRow.Cells(1).Value.ToString & " <<  ?"
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

            SQL = "DELETE FROM Konten WHERE ID = " & ClickID
            Call execNQuery(SQL)

        End If

        ' The reload runs whether or not the user confirmed, which also resets the selection and
        ' the Change button.
        GetKonten("Konten", "", "", False)
        Daten_Anzeigen()
        Control_Change_Button(False)

    End Sub
    Private Sub Updaten_Position()

        ' The bound text boxes only show the current row and never write to it; the UPDATE writes
        ' their contents for this ID.
        MerkID = BindingSourceKonten.Current("ID")

        'Hochkommata mit Entstörung
        SQL = "UPDATE Konten SET Konto= '" & Hochkomma(txtKonto.Text) & "', Bezeichnung= '" & Hochkomma(txtBezeichnung.Text) &
             "', Belegart= '" & Hochkomma(txtArt.Text) & "' WHERE ID = " & MerkID

        ' Debug.Print writes the statement to the debug output only in debug builds.
        Debug.Print(SQL)

        Call execNQuery(SQL)

        GetKonten("Konten", "", "", False)
        Call Daten_Anzeigen()
        Control_Change_Button(False)
        NEU = False

    End Sub

    ''' <summary>
    ''' Opens the input area for editing the selected row; NEU = False makes the next save an UPDATE
    ''' for the current ID.
    ''' </summary>
    Private Sub Position_ändern()

        Me.Height = 750
        NEU = False
        Call Control_Save_Button(True)

    End Sub

    Private Sub txtArt_TextChanged(sender As Object, e As EventArgs) Handles txtArt.TextChanged

        Dim tb As Control = CType(sender, Control)
        ' The comparison is exact and case-sensitive: "a" or "AE" shows the E / A error and
        ' disables both save buttons.
        If tb.Text = "A" Or tb.Text = "E" Then

            Me.ErrorProvider1.SetError(tb, String.Empty)
            Control_Save_Button(True)

        Else
            Me.ErrorProvider1.SetError(tb, " E / A ")
            Me.btnSave.Enabled = False
            Control_Save_Button(False)
        End If

    End Sub

    Private Sub txtKonto_TextChanged(sender As Object, e As EventArgs) Handles txtKonto.TextChanged

        Dim tb As Control = CType(sender, Control)
        ' An empty box or "12a" shows the digit hint. The hint never disables saving; only txtArt
        ' gates the buttons.
        If IsNumeric(tb.Text) Then

            Me.ErrorProvider2.SetError(tb, String.Empty)

        Else: Me.ErrorProvider2.SetError(tb, "1,2,3,4,5,6,7,8,9,0 ")

        End If

        ' Also runs when the binding fills the box on a row change, so focus moves to txtKonto
        ' after each grid selection.
        txtKonto.Focus()

    End Sub

    ''' <summary>
    ''' Loads the MyAdress table into BindingSourceMyAdress. It reuses mTA, which GetKonten
    ''' overwrites right after during loading.
    ''' </summary>
    Private Sub FillMe(Tabelle As String, IDCode As String, Clickcode As String, Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, System.Data.ConflictOption.CompareAllSearchableValues,
                                  False, Alle, IDCode, Clickcode)

        mTA.ReadOnly = False

        If mTA.FillTable() Then
            Me.BindingSourceMyAdress.DataSource = Me.mTA.BindingSource

        End If

    End Sub

    Private Sub Drucken_Konten()

        ' These globals are read by frmDrucken, so they must be set before Show is called.
        DruckAusrichtung = False
        SQL = "select * from Konten"
        DruckTabelle = "Konten"

        DruckReport = "Report_Konten.rdlc"
        frmDrucken.Show()

    End Sub

    ''' <summary>
    ''' Selecting a row makes Delete and Change available and disables saving, so text typed before
    ''' the click is not saved until Neu or Change is chosen again.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        ClickID = BindingSourceKonten.Current("ID")
        Call Control_Delete_Button(True) 'Delete_Button aktivieren
        Control_Change_Button(True)
        Control_Save_Button(False)

    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("kassekonten.htm")
    End Sub

    Private Sub frmKasseKonten_KeyDown(eventSender As Object, eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' F1 opens the same help topic as the Help button.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("kassekonten.htm")
        End If
    End Sub

    Private Sub frmKasseKonten_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Dispose is queued with BeginInvoke while the handle exists, so it runs only after the
        ' closing has finished.
        CloseMyConnect()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog

    End Sub

End Class
