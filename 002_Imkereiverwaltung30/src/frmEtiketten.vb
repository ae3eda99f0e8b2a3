''' <summary>
''' Keeps the stock of labels for each honey variety. Each variety from the Artikel table gets its
''' own tab. The grid shows that variety's label movements from Etiketten, and the stock is incoming
''' minus outgoing amounts. Switching tabs loads the variety's rows into BSEtikettenSelektiert,
''' which feeds both the grid and the bound text boxes, and sets the Sorte and SorteID fields that
''' saving relies on. The toolbar drives a cycle: New unlocks and prefills the fields, Save inserts
''' a row built from them and then relocks and reloads, and Delete removes the grid's current row
''' after confirmation and then reloads. Every reload recomputes the stock by walking the binding
''' source, which leaves its position on the last row.
''' </summary>
Public Class frmEtiketten
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid layout handler, read in Etiketten_holen and written on closing, both with the file
    ''' tableEtiketten.xml.
    ''' </summary>
    Dim myDGVSettings As clsDGVSettings
    Private conn As New OleDb.OleDbConnection(mCnnStr)
    Public WithEvents mTA As clsDbIO.clsTableAdapter

    Dim NEU As Boolean = False
    ''' <summary>
    ''' Row count of BSEtikettenSelektiert, used as the loop bound in Etiketten_Bestand_Rechnen.
    ''' </summary>
    Private su As Integer ' Summe
    ''' <summary>
    ''' Running totals of incoming and outgoing amounts, reset to 0 at the start of every stock
    ''' computation.
    ''' </summary>
    Private zugang As Single
    Private abgang As Single
    ''' <summary>
    ''' Per-row amounts read from MengeAb and MengeZu before they are added to the totals.
    ''' </summary>
    Dim ab, zu As Single
    Dim Sorte As String
    Dim SorteID As Integer
    ''' <summary>
    ''' Stock result, zugang minus abgang, shown in txtMengeBestand.
    ''' </summary>
    Dim Lagermenge As Single = 0
    ''' <summary>
    ''' Adapter shared by Etiketten_holen and TabsEinlesen_Honigsorten; each call replaces it with a
    ''' new one.
    ''' </summary>
    Dim la As OleDb.OleDbDataAdapter = Nothing

    Private Sub frmEtiketten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = GetTerm("etikett") & " " & GetTerm("lagerbewegung")

        myDGVSettings = New clsDGVSettings(DGV1)

        Call Form_in_Form_bringen(Me)
        Call Feld_Sorte_auf_50()
        ' The tabs must exist before the tab handler runs below, because that handler reads
        ' SelectedTab.Text.
        Call TabsEinlesen_Honigsorten()
        Call Set_Labels()
        ' Mono meldet beim Entfernen des Platzhalter-Reiters keinen Reiterwechsel; der Handler setzt auch Sorte und SorteID.
        Call TabControl1_SelectedIndexChanged(TabControl1, EventArgs.Empty)
        ' Bindings are added after the handler has given BSEtikettenSelektiert its Etikett table,
        ' so the column names can be resolved; any failure is swallowed by the empty Catch in
        ' Felder_anbinden.
        Call Felder_anbinden()
        Call DataGrid_einrichten(DGV1, 30, 30)
        ' Save, Delete and the input fields start locked until New is pressed or a grid cell is
        ' clicked.
        Call Control_Save_Button(False)
        Call Control_Delete_Button(False)
        Call Textfelder_an_aus(False)
        ' Set after the bindings, so today's date replaces the date shown from the bound row.
        txtDatum.Text = DateTime.Today

        Call Set_Toolbar_Tooltipps()

    End Sub

    Private Sub Feld_Sorte_auf_50()

        Dim da As OleDb.OleDbDataAdapter = Nothing

        ' Runs on every load. Fill only serves to execute the statement, and the DataSet is not
        ' used afterwards.
        SQL = "ALTER TABLE Etiketten ALTER COLUMN [Sorte]  Varchar(50)"
        da = New OleDb.OleDbDataAdapter(SQL, mCnn)
        ' Open is outside the Try, so a failed open skips Fill, while the Finally closes the
        ' connection even when the statement fails.
        mCnn.Open()
        Dim ds As New DataSet()
        Try
            da.Fill(ds, "Artikelsorte")
        Finally
            mCnn.Close()
        End Try

    End Sub

    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSHelp.Click, TSExit.Click

        ' Dispatches on the late-bound control name; a toolbar item whose name matches none of
        ' these cases does nothing.
        Select Case sender.name

            Case "TSNeu"
                Call Neue_Etiketten_einbuchen()

            Case "TSSave"
                Call Etiketten_speichern()

            Case "TSCancel"
                Call Etiketten_löschen()

            Case "TSHelp"
                Call Hilfe_aufrufen()

            Case "TSExit"
                Me.Close()

        End Select

    End Sub

    Private Sub Set_Toolbar_Tooltipps()
        ' Each tooltip is ToolInfo, then the translated text, then a line feed and a space.
        TSNeu.ToolTipText = ToolInfo & GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSave.Text = GetTerm("save")
        TSCancel.ToolTipText = ToolInfo & GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = GetTerm("delete")
        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")

    End Sub
    Private Sub Control_Neu_Button(ByVal modi As Boolean)
        TSNeu.Enabled = modi
    End Sub


    Private Sub Control_Delete_Button(ByVal modi As Boolean)
        TSCancel.Enabled = modi
    End Sub


    Private Sub Control_Save_Button(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub


    Private Sub Set_Labels()
        lblEtikettvon.Text = GetTerm("nrvon")
        lblEtikettbis.Text = GetTerm("nrbis")
        lblBemerkung.Text = GetTerm("bemerkung")
        lblCharge.Text = GetTerm("charge")
        lblLoosNr.Text = GetTerm("loos")
        lblDatum.Text = GetTerm("datum")
        lblBestand.Text = GetTerm("lagermenge")
        lblName.Text = GetTerm("name")
        lblZu.Text = GetTerm("mengezu")
        lblAb.Text = GetTerm("mengeab")
    End Sub


    Private Sub Felder_anbinden()
        Try
            ' Each binding is cleared before it is added, because binding the same Text property
            ' twice throws; this makes the method safe to call again.
            txtDatum.DataBindings.Clear()
            txtDatum.DataBindings.Add(New System.Windows.Forms.Binding("Text", BSEtikettenSelektiert, "Datum", True))
            txtCharge.DataBindings.Clear()
            txtCharge.DataBindings.Add(New System.Windows.Forms.Binding("Text", BSEtikettenSelektiert, "Charge", True))
            txtLosNr.DataBindings.Clear()
            txtLosNr.DataBindings.Add(New System.Windows.Forms.Binding("Text", BSEtikettenSelektiert, "LosNr", True))
            txtNrvon.DataBindings.Clear()
            txtNrvon.DataBindings.Add(New System.Windows.Forms.Binding("Text", BSEtikettenSelektiert, "NrVon", True))
            txtNrbis.DataBindings.Clear()
            txtNrbis.DataBindings.Add(New System.Windows.Forms.Binding("Text", BSEtikettenSelektiert, "NrBis", True))
            txtName.DataBindings.Clear()
            txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", BSEtikettenSelektiert, "Name", True))
            txtBemerkung.DataBindings.Clear()
            txtBemerkung.DataBindings.Add(New System.Windows.Forms.Binding("Text", BSEtikettenSelektiert, "Bemerkung", True))

        Catch ex As Exception

        End Try
    End Sub


    Public Sub Etiketten_holen(ByVal Sorte As String)

        Try

            ' Loads every movement of one variety. The rows go into BSEtikettenSelektiert, the
            ' grid columns are set up, the saved layout is applied, and the stock is recomputed
            ' whether or not this succeeds.
            SQL = "select * from Etiketten WHERE Sorte=?"
            la = New OleDb.OleDbDataAdapter(SQL, mCnn)
            ' OleDb binds parameters by position to the ?, not by name; appending "" turns a
            ' Nothing argument into an empty string.
            la.SelectCommand.Parameters.AddWithValue("@Sorte", Sorte & "")

            mCnn.Open()
            Dim ds As New DataSet()
            Try
                la.Fill(ds, "Etikett")
            Finally
                mCnn.Close()
            End Try
            Dim Tabelle As DataTable
            Tabelle = ds.Tables("Etikett")

            ' The grid and the text boxes share this binding source. Selecting a grid row
            ' therefore shows that row in the fields.
            ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste, wirft das Neubinden; erst auf die erste Zeile.
            BSEtikettenSelektiert.Position = 0
            BSEtikettenSelektiert.DataSource = Tabelle
            DGV1.DataSource = BSEtikettenSelektiert

            With DGV1
                ' Each of these columns must exist in Etiketten; a missing one throws into the
                ' Catch, which skips the saved layout.
                .Columns.Item("ID").Visible = False
                .Columns.Item("Jahr").Visible = False
                .Columns.Item("Datum").Width = 80
                .Columns.Item("Datum").HeaderText = lblDatum.Text
                .Columns.Item("SorteID").Visible = False
                .Columns.Item("AbfuellID").Visible = False
                .Columns.Item("MengeZu").Width = 65
                .Columns.Item("MengeZu").HeaderText = lblZu.Text
                .Columns.Item("MengeAb").Width = 65
                .Columns.Item("MengeAb").HeaderText = lblAb.Text
                .Columns.Item("NrVon").Width = 65
                .Columns.Item("NrVon").HeaderText = lblEtikettvon.Text
                .Columns.Item("NrBis").Width = 65
                .Columns.Item("NrBis").HeaderText = lblEtikettbis.Text
                .Columns.Item("LosNr").Width = 65
                .Columns.Item("LosNr").HeaderText = lblLoosNr.Text
                .Columns.Item("Charge").Width = 65
                .Columns.Item("Charge").HeaderText = lblCharge.Text
                .Columns.Item("Name").Width = 100
                .Columns.Item("Name").HeaderText = lblName.Text
                .Columns.Item("Bemerkung").Width = 250
                .Columns.Item("Bemerkung").HeaderText = lblBemerkung.Text

                .Columns.Item("Sorte").HeaderText = GetTerm("sorte")
            End With

            ' Read after the default widths and headers, so a saved layout overrides them.
            myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory & "tableEtiketten.xml")

        Catch ex As Exception
            Call Etiketten_Bestand_Rechnen()
        End Try

        Call Etiketten_Bestand_Rechnen()

    End Sub


    Public Sub TabsEinlesen_Honigsorten()

        ' Each article of group '1' becomes a tab in binding-source order. The trimmed
        ' Artikelbezeichnung1 becomes the tab text, which later serves as the Sorte key for
        ' Etiketten and for the Find in the tab handler.
        SQL = "select * from Artikel WHERE Artikelgruppe='1'"
        la = New OleDb.OleDbDataAdapter(SQL, mCnn)

        mCnn.Open()
        Dim ds As New DataSet()
        Try
            la.Fill(ds, "Artikel")
        Finally
            mCnn.Close()
        End Try
        Dim Tabelle As DataTable
        Tabelle = ds.Tables("Artikel")

        BindingSourceSorte.DataSource = Tabelle
        Dim i As Integer = 0
        ' Walking Current with MoveNext leaves the position on the last article once the loop
        ' ends.
        BindingSourceSorte.MoveFirst()
        Dim anzTags As Int16 = BindingSourceSorte.Count
        Dim z As String
        With TabControl1
            For i = 1 To anzTags
                z = Trim(BindingSourceSorte.Current()("Artikelbezeichnung1"))
                Me.TabControl1.TabPages.Add(z)
                BindingSourceSorte.MoveNext()
            Next
        End With

        ' Removes the designer's placeholder tab once one tab per honey variety has been added. If
        ' the query returns no varieties, the placeholder tab stays.
        If anzTags > 0 Then TabControl1.TabPages.RemoveAt(0)

    End Sub


    Private Sub Textfelder_an_aus(ByVal modi As Boolean)
        ' txtDatum and txtMengeBestand are not toggled here.
        txtMengeZu.Enabled = modi
        txtMengeAb.Enabled = modi
        txtNrvon.Enabled = modi
        txtNrbis.Enabled = modi
        txtBemerkung.Enabled = modi
        txtName.Enabled = modi
        txtLosNr.Enabled = modi
        txtCharge.Enabled = modi

    End Sub

    Private Sub Neue_Etiketten_einbuchen()

        ' Prepares the fields for a new movement; nothing is written to the database until Save.
        Call Text_Check(Me.Controls, True)

        txtDatum.Text = DateTime.Today
        txtMengeZu.Text = "0"
        txtMengeAb.Text = "0"

        ' NrVon and NrBis keep the values of the row currently shown; only blank fields become
        ' "0".
        If txtNrvon.Text = "" Then
            txtNrvon.Text = "0"
        End If

        If txtNrbis.Text = "" Then
            txtNrbis.Text = "0"
        End If

        txtBemerkung.Text = ""

        Control_Save_Button(True)
        Textfelder_an_aus(True)
        ' The name defaults to the filler text in frmAbfüllung's text box.
        txtName.Text = frmAbfüllung.txtAbfüller.Text
        txtMengeZu.Focus()

    End Sub


    ''' <summary>
    ''' Stock is the sum of MengeZu minus the sum of MengeAb over all rows, and DBNull cells are
    ''' skipped. For example, rows (500, null), (0, 120) and (200, null) give 700 − 120 = 580. With
    ''' no rows the loop does not run and the stock is 0.
    ''' </summary>
    Private Sub Etiketten_Bestand_Rechnen()

        zugang = 0
        abgang = 0
        Lagermenge = 0

        su = BSEtikettenSelektiert.Count
        ' Moving the position through every row leaves the grid and the bound fields on the last
        ' row.
        BSEtikettenSelektiert.MoveFirst()
        Dim i As Int16 = 1
        For i = 1 To su

            If Not (IsDBNull(BSEtikettenSelektiert.Current("MengeZu"))) Then
                Me.zu = BSEtikettenSelektiert.Current("MengeZu")
                zugang += zu
            End If

            If Not (IsDBNull(BSEtikettenSelektiert.Current("MengeAb"))) Then
                Me.ab = BSEtikettenSelektiert.Current("MengeAb")
                abgang += ab
            End If

            BSEtikettenSelektiert.MoveNext()
        Next

        Lagermenge = zugang - abgang
        txtMengeBestand.Text = Lagermenge

    End Sub


    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The tab text is both the Sorte filter for Etiketten and the key used to find the article
        ' row; Find returns -1 when no row matches.
        Sorte = TabControl1.SelectedTab.Text
        Etiketten_holen(TabControl1.SelectedTab.Text)
        BindingSourceSorte.Position = (BindingSourceSorte.Find("Artikelbezeichnung1", Sorte))
        ' SorteID is only assigned here. Etiketten_speichern writes whatever value it holds at
        ' that moment. With no variety (only the placeholder tab) there is no current row.
        If BindingSourceSorte.Count > 0 Then SorteID = BindingSourceSorte.Current("ID")
    End Sub


    Private Sub Etiketten_speichern()

        ' Takes the year from characters 7 to 10 of the date text, so "24.05.2023" gives "2023";
        ' this assumes a day.month.year layout.
        txtJahr.Text = Mid(txtDatum.Text, 7, 4)

        'textfelder überprüfen  -> auffüllen
        If txtMengeZu.Text = "" Then txtMengeZu.Text = "0"
        If txtMengeAb.Text = "" Then txtMengeAb.Text = "0"
        If txtMengeBestand.Text = "" Then txtMengeBestand.Text = "0"
        If txtNrvon.Text = "" Then txtNrvon.Text = "0"
        If txtNrbis.Text = "" Then txtNrbis.Text = "0"
        If txtLosNr.Text = "" Then txtLosNr.Text = "0"
        If txtCharge.Text = "" Then txtCharge.Text = "0"
        If txtName.Text = "" Then txtName.Text = "?"
        If txtBemerkung.Text = "" Then txtBemerkung.Text = "?"

        ' Nothing is saved when both amounts are exactly the text "0" after blanks have been
        ' filled.
        If txtMengeZu.Text = "0" And txtMengeAb.Text = "0" Then
            Exit Sub
        End If

        Dim Datum As String
        Dim Sorte As String
        Dim AbfuellID As Integer
        Dim jahr As Integer
        Dim losnr, charge, name, bemerkung As String
        Dim nrvon, nrbis As Integer
        Dim MengeAb, MengeZu, MengeBestand As Integer

        MengeBestand = CInt(txtMengeBestand.Text) + CInt(txtMengeZu.Text)
        Datum = txtDatum.Text
        Sorte = TabControl1.SelectedTab.Text
        ' These implicit conversions throw on non-numeric text, which ends the save before
        ' anything is written.
        MengeZu = txtMengeZu.Text
        MengeAb = txtMengeAb.Text
        AbfuellID = 0
        nrvon = txtNrvon.Text
        nrbis = txtNrbis.Text
        losnr = txtLosNr.Text & ""
        charge = txtCharge.Text & ""
        name = txtName.Text & ""
        bemerkung = txtBemerkung.Text & ""
        jahr = txtJahr.Text


        ' Make_My_New_Id provides MyNewID, which becomes the new row's ID.
        Call Make_My_New_Id()
        ' Every value is written as a quoted literal; single quotes inside text fields are doubled
        ' so they do not end the literal.
        SQL = ("INSERT INTO Etiketten " &
               "(ID,Datum,jahr,SorteID,Sorte,MengeZu,MengeAb,AbfuellID,NrVon,NrBis,LosNr,Charge,Name,Bemerkung) VALUES ('" & MyNewID & "', '" & Replace(Datum, "'", "''") & "', '" & jahr & "', '" & SorteID & "', '" & Replace(Sorte, "'", "''") & "', '" & MengeZu & "', '" & MengeAb & "', '" & AbfuellID & "', '" & nrvon & "', '" & nrbis & "', '" & Replace(losnr, "'", "''") & "', '" & Replace(charge, "'", "''") & "', '" & Replace(name, "'", "''") & "', '" & Replace(bemerkung, "'", "''") & "')")

        execNQuery(SQL)

        'neue Bestandsmenge rechnen
        Call Etiketten_Bestand_Rechnen()

        'Speichern Button rausnehmen
        Control_Delete_Button(True)
        Control_Save_Button(False)
        'Controls sperren
        txtMengeZu.Text = "0"
        ' Resetting the amounts can fire txtMengeZu_TextChanged again, which recomputes NrBis from
        ' NrVon.
        txtMengeAb.Text = "0"
        Textfelder_an_aus(False)

        Text_Check(Me.Controls, False)
        ' The local Sorte holds the selected tab's text, so the same variety is reloaded with the
        ' new row.
        Call Etiketten_holen(Sorte)

    End Sub

    Private Sub Etiketten_löschen()

        msgTopp = GetMessage("msgpositioncancel")
        msg = GetMessage("msgposistionwaehlen")
        ' Deleting needs a current grid row; without one, only a hint is shown.
        If DGV1.CurrentRow Is Nothing Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The ID comes from the grid's hidden ID column and is concatenated unquoted into the
        ' DELETE statement.
        MerkID = DGV1.CurrentRow.Cells("ID").Value

        SQL = "DELETE FROM Etiketten WHERE ID = " & MerkID

        msg = GetTerm("datensatzloeschen")
        ' Only a Yes answer runs the DELETE; any other answer leaves the method with nothing
        ' changed.
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            execNQuery(SQL)
        Else
            Exit Sub
        End If

        BSEtikettenSelektiert.MoveNext()

        NEU = False

        'neue Bestandsmenge rechnen
        Call Etiketten_Bestand_Rechnen()

        ' The reload reads the table again and recomputes the stock without the deleted row.
        Call Etiketten_holen(TabControl1.SelectedTab.Text)

    End Sub

    Private Sub DGV1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV1.CellClick
        ' Stores the clicked row's ID in ClickID and enables Delete.
        ClickID = DGV1.CurrentRow.Cells("ID").Value
        Control_Delete_Button(True)
    End Sub

    Private Sub txtMengeZu_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMengeZu.TextChanged

        Dim nrvon, nrbis, nrZu As Integer
        Try
            nrZu = txtMengeZu.Text
            nrvon = txtNrvon.Text
            ' The end number is the start number plus the incoming amount minus one. For example,
            ' 1001 plus 500 gives 1500. Non-numeric text in either field makes the conversion fail,
            ' and the catch sets the end number to "0".
            If nrZu > 0 Then txtNrbis.Text = nrvon + nrZu - 1 Else txtNrbis.Text = nrvon + nrZu
            ' The remark is filled only when empty, so text the user typed is kept.
            If txtBemerkung.Text = "" Then txtBemerkung.Text = GetTerm("zugangsmenge")
        Catch ex As Exception
            txtNrbis.Text = "0"
        End Try
    End Sub

    Private Sub txtMengeAb_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMengeAb.TextChanged

        ' Same rule as for incoming amounts: an empty remark gets the default text for an outgoing
        ' amount.
        If txtBemerkung.Text = "" Then txtBemerkung.Text = GetTerm("abgangsmenge")

    End Sub

    Private Sub Hilfe_aufrufen()
        ' This help topic is also opened by F1 in the KeyDown handler.
        Call HTMLHelp_ShowTopic("gewaehrverschluesse.htm")
    End Sub

    Private Sub frmAdresseHolen_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim eventArgKeyCode As Short = eventArgs.KeyCode
        Dim eventArgIndex As Short = eventArgs.KeyData \ &H10000

        Select Case eventArgKeyCode
            Case System.Windows.Forms.Keys.F1
                eventArgKeyCode = 0
                Call HTMLHelp_ShowTopic("gewaehrverschluesse.htm")
        End Select
    End Sub

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    Private Sub frmEtiketten_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saves the grid layout to the same file Etiketten_holen reads, so column changes persist
        ' between sessions.
        myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory & "tableEtiketten.xml")
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

End Class
