Imports System.Data.OleDb
Partial Public Class frmStockFutter
    ''' <summary>
    ''' Connection built from mCnnStr; the data access below goes through mCnn instead.
    ''' </summary>
    Private conn As New OleDbConnection(mCnnStr)
    Private STRBefehl1 As String
    ' andere Deklarationen
    Private myDGVSettingsFutter As clsDGVSettings
    ''' <summary>
    ''' Article table adapter created in FillComboArtikelgruppe; when its FillTable succeeds, its
    ''' binding source becomes the data source of BSSorten, which feeds the Sorte combo and the
    ''' helper fields.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    ''' <summary>
    ''' Edit mode flag: True after TSNeu cleared the inputs, so the next save inserts a row; False
    ''' after a save or a grid click, so the next save updates the selected row. It is also passed
    ''' to Text_Check.
    ''' </summary>
    Private NEU As Boolean = False
    ''' <summary>
    ''' View over mDT, sorted by Datum and used as the grid's data source; it is rebuilt on every
    ''' Futter_laden.
    ''' </summary>
    Private WithEvents mDV As DataView
    ''' <summary>
    ''' Currency manager of mDV taken from the form's BindingContext, which the grid shares, so its
    ''' Position follows the grid's current row and the navigation buttons move the grid through it.
    ''' </summary>
    Private WithEvents mCM As System.Windows.Forms.CurrencyManager
    'Zeile aus dem DataGridView zwischenspeichern
    'Bei Sortieren auf ID/sCodierung suchen, um DataView zu positionieren
    Dim mCurrentRow() As Object
    ''' <summary>
    ''' Display copy of the feed rows with typed columns, refilled from BSFutter in Futter_laden.
    ''' </summary>
    Private WithEvents mDT As DataTable
    Private la As OleDbDataAdapter = Nothing
    ''' <summary>
    ''' Order matters here: the article combo and its bindings come first, labels are set before the
    ''' grid setup copies them into column headers, and the data is loaded before columns are looked
    ''' up by name.
    ''' </summary>
    Private Sub frmStockFutter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txtDatum.Format = DateTimePickerFormat.Custom
        txtDatum.CustomFormat = "dd.MM.yyyy"
        myDGVSettingsFutter = New clsDGVSettings(DGVFutter)
        ' Mono hält die Mindesthöhe des Designers nicht ein: mit einer kleineren Höhe fehlen Art, Menge und Preis
        Me.Text = Terms.GetMenuCaption("mnufutter")
        Combo_Einlesen_Artikelgruppe()
        Set_Labels_Futter()
        Futter_laden()
        Daten_Anbinden_Textfelder_Futter()
        DataGrid_einrichten(DGVFutter, 25, 25)
        DataGrid_Futter_einrichten()
        Control_Delete_Button(False)
        ' Setting the date raises txtDatum_TextChanged, which already derives the year; the next
        ' line sets the year again from today.
        txtDatum.Text = Date.Today
        txtJahr.Text = Date.Today.Year

        Text_Check(Me.Controls, NEU)
        ' Looks up the row whose ID equals the form's Tag; if that lands on the first row, the
        ' grid also gets the focus.
        BSFutter.Position = BSFutter.Find("ID", Tag)
        If BSFutter.Position = 0 Then BSFutter.MoveFirst() : DGVFutter.Select()

        Set_Toolbar_Tooltipps()
    End Sub

    ''' <summary>
    ''' Reads all feed rows of the current VolkID into BSFutter, walks them once to copy each into
    ''' mDT, and binds a Datum-sorted view of mDT to the grid. Every insert, update and delete calls
    ''' it again to refresh the grid.
    ''' </summary>
    Public Sub Futter_laden()
        'Datagrid mit Daten aus Tabelle Zuchtdaten füllen

        SQL = "select * from Futter WHERE VolkID=" & VolkID & ";"
        ' The adapter uses the shared mCnn; the Finally block closes the connection even when Fill
        ' throws.
        la = New OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()

        Dim ds As New DataSet, dt As DataTable, dr As DataRow, i, max_i As Integer
        Try
            la.Fill(ds, "Futter")
        Finally
            mCnn.Close()
        End Try

        dt = ds.Tables("Futter")
        BSFutter.DataSource = dt
        BSFutter.MoveFirst()
        ' The row count is taken once and the loop walks BSFutter from first to last with
        ' MoveNext; with no rows the loop is skipped and the grid shows an empty table.
        max_i = BSFutter.Count
        mDT = New DataTable()
        With mDT
            .Columns.Add("ID", GetType(Integer)) '0
            .Columns.Add("VolkID", GetType(String)) '1
            .Columns.Add("Datum", GetType(Date)) '2
            .Columns.Add("Jahr", GetType(String)) '3
            .Columns.Add("Menge", GetType(String)) '4
            .Columns.Add("sorte", GetType(String)) '5
            .Columns.Add("Preis", GetType(String)) '6
            .Columns.Add("fest", GetType(Boolean)) '7
            .Columns.Add("flüssig", GetType(Boolean)) '8

            For i = 1 To max_i Step 1
                dr = .NewRow
                ' ID is always copied; the other columns are set only when the source value is not
                ' DBNull and otherwise stay null in mDT.
                dr("ID") = BSFutter.Current("ID")
                If Not IsDBNull(BSFutter.Current("VolkID")) Then dr("VolkID") = CStr(BSFutter.Current("VolkID"))
                If Not IsDBNull(BSFutter.Current("Datum")) Then dr("Datum") = CStr(BSFutter.Current("Datum"))
                If Not IsDBNull(BSFutter.Current("Jahr")) Then dr("Jahr") = CStr(BSFutter.Current("Jahr"))
                If Not IsDBNull(BSFutter.Current("Menge")) Then dr("Menge") = CStr(BSFutter.Current("Menge"))
                If Not IsDBNull(BSFutter.Current("sorte")) Then dr("sorte") = CStr(BSFutter.Current("sorte"))
                ' Preis is stored as a currency-formatted string in the current culture, so the
                ' grid shows it already formatted.
                If Not IsDBNull(BSFutter.Current("Preis")) Then dr("Preis") = FormatCurrency(CStr(BSFutter.Current("Preis")))
                If Not IsDBNull(BSFutter.Current("fest")) Then dr("fest") = CStr(BSFutter.Current("fest"))
                If Not IsDBNull(BSFutter.Current("flüssig")) Then dr("flüssig") = CStr(BSFutter.Current("flüssig"))

                .Rows.Add(dr)
                BSFutter.MoveNext()
            Next
            ' Marks all copied rows as unchanged, so mDT starts with no pending edits.
            .AcceptChanges()
        End With

        ' Create DataView based on the table
        mDV = New DataView(mDT)
        'Currency Manager erstellen
        mCM = Me.BindingContext(mDV)
        ' Sort is the plain column name; after a header click the grid replaces it with a
        ' bracketed name, which DGVFutter_Sorted compares against.
        mDV.Sort = mDT.Columns("Datum").ColumnName
        DGVFutter.DataSource = mDV
    End Sub
    ''' <summary>
    ''' Hides the key and year columns and takes the Datum and Menge headers from the label texts,
    ''' so Set_Labels_Futter must run before it.
    ''' </summary>
    Private Sub DataGrid_Futter_einrichten()
        With DGVFutter
            .Columns("ID").Visible = False
            .Columns("VolkID").Visible = False
            .Columns("Jahr").Visible = False
            .Columns("Datum").Width = 80
            .Columns("Datum").HeaderText = lblDatum.Text

            .Columns("Menge").Width = 40
            .Columns("Menge").HeaderText = lblMenge.Text
            .Columns("Menge").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            .Columns("Preis").DefaultCellStyle.Format = "c2"
            .Columns("Preis").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Preis").HeaderText = GetTerm("preis")
            .Columns("Preis").Width = 60

            .Columns("fest").HeaderText = GetTerm("fest")
            .Columns("fest").Width = 40
            .Columns("flüssig").HeaderText = GetTerm("flüssig")
            .Columns("flüssig").Width = 40
            .Columns("sorte").HeaderText = GetTerm("futtersorte")
        End With
        ' The layout saved in FormClosing is applied last and can override the widths set above.
        myDGVSettingsFutter.ReadDGVSettings(myDGVSettingsFutter.GetBaseDirectory & "tableStockFutterEinzeln.xml")
    End Sub
    ''' <summary>
    ''' One handler for all toolbar buttons, dispatched on the late-bound Name of the sender.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSCancel.Click, TSBack.Click, _
    TSExit.Click, TSFirst.Click, TSHelp.Click, TSLast.Click, TSNeu.Click, TSNext.Click, TSSave.Click

        Dim snd As Object
        snd = sender.name 'sender ist der Aufrufer
        If snd = "TSNeu" Then
            Felder_Eingabe_leeren()
        ElseIf snd = "TSSave" Then
            Neues_Futter_anlegen()
        ElseIf snd = "TSCancel" Then
            ' The Cancel button deletes the selected feed row after a confirmation.
            Futter_löschen()
        ElseIf snd = "TSFirst" Then
            mCM.Position = 0 '0
        ElseIf snd = "TSBack" Then
            ' Back and Next send arrow keys to the focused control, so they move the grid row only
            ' while the grid has the focus.
            SendKeys.Send("{Up}")
        ElseIf snd = "TSNext" Then
            SendKeys.Send("{Down}")
        ElseIf snd = "TSLast" Then
            ' Count is one past the last index; the currency manager limits the position to the
            ' last row.
            mCM.Position = BSFutter.Count
        ElseIf snd = "TSHelp" Then
            Hilfe_aufrufen()
        ElseIf snd = "TSExit" Then
            Me.Close() : Me.Dispose()
        End If
    End Sub
    Private Sub Set_Toolbar_Tooltipps()
        ' Each tooltip is ToolInfo, then the localized hint, then a line feed and a space.
        TSNeu.ToolTipText = ToolInfo & GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSave.Text = GetTerm("save")
        TSCancel.ToolTipText = ToolInfo & GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = GetTerm("delete")
        TSFirst.ToolTipText = ToolInfo & GetTerm("tippFirst") & vbLf & " "
        TSFirst.Text = GetTerm("first")
        TSBack.ToolTipText = ToolInfo & GetTerm("tippBack") & vbLf & " "
        TSBack.Text = GetTerm("Back")
        TSNext.ToolTipText = ToolInfo & GetTerm("tippNext") & vbLf & " "
        TSNext.Text = GetTerm("Next")
        TSLast.ToolTipText = ToolInfo & GetTerm("tippLast") & vbLf & " "
        TSLast.Text = GetTerm("Last")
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
    ''' <summary>
    ''' Prepares a new entry: today's date, an empty Menge and NEU set to True; Sorte, price and the
    ''' checkboxes keep their current values.
    ''' </summary>
    Private Sub Felder_Eingabe_leeren()
        txtDatum.Text = Date.Today
        txtMenge.Text = ""
        txtSorte.Focus()
        NEU = True
        Control_Save_Button(True)
        Text_Check(Me.Controls, NEU)
    End Sub
    'Daten an Textfelder übergeben
    Private Sub Daten_Anbinden_Textfelder_Futter()

    End Sub
    Private Sub Set_Labels_Futter()
        lblDatum.Text = GetTerm("datum")
        lblJahr.Text = GetTerm("jahr")
        lblArt.Text = GetTerm("art")
        lblSorte.Text = GetTerm("futtersorte")
        lblMenge.Text = GetTerm("menge")
        lblpreisjemenge.Text = GetTerm("preisjemenge")
        ChkFest.Text = GetTerm("festesfutter")
        ChkFlüssig.Text = GetTerm("flüssigfutter")
        chkFutterbuchung.Text = GetTerm("abgangsmenge")
    End Sub
    ''' <summary>
    ''' Saves the form: after checking that Sorte is set and Menge is numeric, it either updates the
    ''' selected row or inserts a new one. It then refreshes this grid and the feed grid of
    ''' frmStockkarte.
    ''' </summary>
    Private Sub Neues_Futter_anlegen()
        If txtSorte.Text = "" Then
            txtSorte.BackColor = Color.Orange
            txtSorte.Focus()
            Exit Sub
        ElseIf Not IsNumeric(txtMenge.Text) Or txtMenge.Text = "" Then
            txtMenge.BackColor = Color.Orange
            txtMenge.Focus()
            Exit Sub
        End If

        ' In edit mode with a selected row, the save becomes an update and no insert happens.
        If NEU = False AndAlso DGVFutter.CurrentRow IsNot Nothing Then Updaten_Futter() : Exit Sub
        Try
            ' The hive comes from the stock card's current row; if there is none, the insert is
            ' silently skipped.
            VolkID = Terms.BSStock.Current("VolkID")
        Catch
            Exit Sub
        End Try

        'Function nur ausfuehren wenn alle Pflichtfelder eingetragen sind
        Make_My_New_Id()
        ' Keeps the two kinds exclusive: if both boxes are checked, liquid wins and solid is
        ' cleared.
        If ChkFlüssig.CheckState = CheckState.Checked Then ChkFest.CheckState = CheckState.Unchecked
        If ChkFest.CheckState = CheckState.Checked Then ChkFlüssig.CheckState = CheckState.Unchecked
        ' An empty price is saved as 0.
        If txtPrice.Text = "" Then txtPrice.Text = "0"
        Dim sSorte As String = Hochkomma(txtSorte.Text)
        ' The CheckState values are written as their numbers, 1 for checked and 0 for unchecked.
        SQL = "INSERT INTO Futter (ID,VolkID,Datum,Jahr,Menge,Sorte,Preis,Flüssig,Fest) VALUES ('" & MyNewID & "', '" & VolkID & "', '" & txtDatum.Text & "', '" & Hochkomma(txtJahr.Text) & "', '" & txtMenge.Text & "', '" & sSorte & "', '" & Hochkomma(txtPrice.Text) & "', '" & ChkFlüssig.CheckState & "', '" & ChkFest.CheckState & "')"
        execNQuery(SQL)
        ' Stock is reduced only when the booking checkbox is checked.
        If chkFutterbuchung.Checked = True Then Futter_Lagerabbuchung()
        Dim msfutterhistorie As String = "" ' für Ausgabe in die Historie
        If ChkFlüssig.CheckState = CheckState.Checked Then msfutterhistorie = GetTerm("flüssigfutter")
        If ChkFest.CheckState = CheckState.Checked Then msfutterhistorie = GetTerm("festesfutter")
        ' A history entry is written only when the HistorieFuttergabe setting of frmStockkarte is
        ' on; its text names the feed kind, or nothing when neither box is checked.
        If frmStockkarte.BSEinstellungen.Current("HistorieFuttergabe") = True Then Historien_Eintrag(VolkID, txtDatum.Text, _
        txtJahr.Text, txtMenge.Text, GetTerm("futtergaben") & " : " & msfutterhistorie)
        Futter_laden()
        BSFutter.MoveLast()
        ' Reloads the feed grid of the stock card so it shows the new row as well.
        frmStockkarte.Futter_laden()
        frmStockkarte.DataGrid_Futter_einrichten()
        NEU = False
        Text_Check(Me.Controls, NEU)
    End Sub
    ''' <summary>
    ''' Writes the input fields over the row whose ID is in the grid's current row; VolkID is left
    ''' unchanged.
    ''' </summary>
    Private Sub Updaten_Futter()
        Dim indexpos As Integer = mCM.Position
        Dim sSorte As String = Hochkomma(txtSorte.Text)
        MerkID = DGVFutter.CurrentRow.Cells.Item("ID").Value.ToString
        SQL = "UPDATE Futter SET " & _
        "Datum= '" & txtDatum.Text & "', " & _
        "Jahr= '" & Hochkomma(txtJahr.Text) & "'," & _
        "Menge= '" & txtMenge.Text & "'," & _
        "Sorte= '" & sSorte & "'," & _
        "Fest= '" & ChkFest.CheckState & "'," & _
        "Flüssig= '" & ChkFlüssig.CheckState & "'," & _
        "Preis= '" & Hochkomma(txtPrice.Text) & "' " & _
        "WHERE ID = " & MerkID

        Debug.Print(SQL)
        execNQuery(SQL)
        Futter_laden()
        BSFutter.MoveLast()
        frmStockkarte.Futter_laden()
        frmStockkarte.DataGrid_Futter_einrichten()
        NEU = False
        Text_Check(Me.Controls, NEU)
        ' Restores the former index in the Datum-sorted view. If the date was changed, the row may
        ' have moved, and the same index can show a different record.
        mCM.Position = indexpos

    End Sub
    ''' <summary>
    ''' Books the fed amount out of stock: a new Lager row in article group 2, the same group code
    ''' the Sorte combo is filled with, with Zugang 0 and Abgang equal to Menge. It gets its own ID
    ''' from a second Make_My_New_Id call.
    ''' </summary>
    Private Sub Futter_Lagerabbuchung()
        Make_My_New_Id()
        SQL = "INSERT INTO Lager (ID,Artikelnummer,Artikelgruppe,Bezeichnung,Buchtext,Zugang,Abgang,Datum) VALUES ('" & MyNewID & "', '" & Hochkomma(txtArtikelnummer.Text) & "', '2', '" & Hochkomma(txtSorte.Text) & "', '" & GetTerm("futtergaben") & "', '0', '" & txtMenge.Text & "', '" & txtDatum.Text & "')"
        execNQuery(SQL)
    End Sub
    ''' <summary>
    ''' After a header sort, finds the remembered row in the new order. The grid writes Sort as
    ''' "[column]" or "[column] DESC", so only ascending ID or VolkID sorts use DataView.Find on
    ''' that key. Example: ascending by ID gives "[ID]", and Find(mCurrentRow(0)) returns the new
    ''' index of that ID. Other sorts go through Zeile_mit_ID with the current position. Errors are
    ''' ignored and the position stays as it is.
    ''' </summary>
    Private Sub DGVFutter_Sorted(ByVal sender As Object, ByVal e As EventArgs) Handles DGVFutter.Sorted
        Dim rowix As Integer
        Try
            Select Case mDV.Sort
                Case "[" & mDT.Columns(0).ColumnName & "]"
                    rowix = mDV.Find(mCurrentRow(0))
                Case "[" & mDT.Columns(1).ColumnName & "]"
                    rowix = mDV.Find(mCurrentRow(1))
                Case Else
                    rowix = Zeile_mit_ID(mDV, mCurrentRow(0), mCM.Position)
            End Select
            'Neue Position setzen
            mCM.Position = rowix
        Catch ex As Exception
        End Try

    End Sub
    Private Sub mCM_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mCM.PositionChanged
        ' Position is -1 when the view is empty; then the saved row is kept.
        If mCM.Position > -1 Then
            Label1.Text = mCM.Position
            Dim vrowView As DataRowView = CType(mCM.Current, DataRowView)
            mCurrentRow = vrowView.Row.ItemArray
        End If

    End Sub
    ''' <summary>
    ''' Keeps solid and liquid mutually exclusive; each handler only clears the other box.
    ''' </summary>
    Private Sub ChkFlüssig_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkFlüssig.CheckedChanged
        If ChkFlüssig.CheckState = CheckState.Checked Then ChkFest.CheckState = CheckState.Unchecked
    End Sub

    Private Sub ChkFest_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkFest.CheckedChanged
        If ChkFest.CheckState = CheckState.Checked Then ChkFlüssig.CheckState = CheckState.Unchecked
    End Sub
    ''' <summary>
    ''' The helper boxes are bound to the selected article's Fest and Flüssig fields, so choosing an
    ''' article checks the matching kind. They only set a box to checked, never clear one.
    ''' </summary>
    Private Sub ChkFestHelp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkFestHelp.CheckedChanged
        If ChkFestHelp.CheckState = CheckState.Checked Then ChkFest.CheckState = CheckState.Checked
    End Sub

    Private Sub ChkFlüssigHelp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkFlüssigHelp.CheckedChanged
        If ChkFlüssigHelp.CheckState = CheckState.Checked Then ChkFlüssig.CheckState = CheckState.Checked
    End Sub

    Private Sub txtDatum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDatum.TextChanged
        ' With the format dd.MM.yyyy, characters 7 to 10 are the four-digit year.
        txtJahr.Text = Mid(txtDatum.Text, 7, 4)
    End Sub

    ''' <summary>
    ''' Deletes the selected feed row after a Yes/No prompt that shows its date, amount and sort. A
    ''' missing row or an ID that evaluates to 0 only shows a hint.
    ''' </summary>
    Private Sub Futter_löschen()
        msgTopp = GetMessage("msgpositioncancel")
        msg = GetMessage("msgposistionwaehlen")
        If DGVFutter.CurrentRow Is Nothing Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        MerkID = DGVFutter.CurrentRow.Cells.Item("ID").Value.ToString

        If Val(MerkID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Else
            msg = GetTerm("datensatzloeschen") & vbLf & vbLf & _
            DGVFutter.CurrentRow.Cells.Item("Datum").Value.ToString & vbLf & _
            DGVFutter.CurrentRow.Cells.Item("Menge").Value.ToString & vbLf & _
            DGVFutter.CurrentRow.Cells.Item("Sorte").Value.ToString
            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                SQL = "DELETE FROM Futter WHERE ID = " & MerkID
                execNQuery(SQL)
            Else
                Exit Sub
            End If
            Futter_laden()
            BSFutter.MoveNext()
            frmStockkarte.Futter_laden()
            frmStockkarte.DataGrid_Futter_einrichten()
        End If
    End Sub
    ''' <summary>
    ''' Loads the articles of group code 2 into BSSorten and binds the combo's display and value to
    ''' Artikelbezeichnung1. Choosing a sort therefore moves BSSorten, and the helper fields bound
    ''' in Felder_anbinden follow it. Solid feed is the default kind.
    ''' </summary>
    Private Sub Combo_Einlesen_Artikelgruppe()
        FillComboArtikelgruppe("Artikel", "Artikelgruppe", MyString("2"), True)
        With txtSorte
            .DataSource = BSSorten
            .DisplayMember = "Artikelbezeichnung1"
            .ValueMember = "Artikelbezeichnung1"
        End With
        Felder_anbinden()
        ChkFest.CheckState = CheckState.Checked
    End Sub
    ''' <summary>
    ''' Binds the hidden helper fields to the current article: unit price, quantity per unit, unit,
    ''' article number and the kind flags. Clearing each binding first lets the method run again
    ''' without adding a second binding to the same property; any error is swallowed.
    ''' </summary>
    Private Sub Felder_anbinden()
        Try
            txtHelpPrice.DataBindings.Clear()
            txtHelpPrice.DataBindings.Add("Text", BSSorten, "Einkaufspreis")
            txtMengeneinheit.DataBindings.Clear()
            txtMengeneinheit.DataBindings.Add("Text", BSSorten, "MengeJeEh")
            txtMengeneinheit2.DataBindings.Clear()
            txtMengeneinheit2.DataBindings.Add("Text", BSSorten, "Mengeneinheit")
            txtArtikelnummer.DataBindings.Clear()
            txtArtikelnummer.DataBindings.Add("Text", BSSorten, "Artikelnummer")
            ChkFestHelp.DataBindings.Clear()
            ChkFestHelp.DataBindings.Add("Checked", BSSorten, "Fest")
            ChkFlüssigHelp.DataBindings.Clear()
            ChkFlüssigHelp.DataBindings.Add("Checked", BSSorten, "Flüssig")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub FillComboArtikelgruppe(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, System.Data.ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' BSSorten gets a new source only when FillTable reports success.
        If mTA.FillTable = True Then BSSorten.DataSource = mTA.BindingSource()
    End Sub
    ''' <summary>
    ''' Every change of Menge recomputes the total price.
    ''' </summary>
    Private Sub txtMenge_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtMenge.TextChanged
        Price_rechnen()
    End Sub
    Private Sub txtArt_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
    Handles txtSorte.SelectedIndexChanged
        ' Mono: DataBindings.Clear lässt die alten Bindungen am Validating hängen, und beim Schließen schreiben sie
        ' alle in die Artikelliste zurück, ohne Ende; die Felder folgen BSSorten schon seit Combo_Einlesen_Artikelgruppe
        Try
            ' Shows the unit price as currency; if the text cannot be converted, Menge is set to
            ' 1, which also recomputes the price.
            txtHelpPrice.Text = FormatCurrency(CDec(txtHelpPrice.Text).ToString("c"))
        Catch ex As Exception
            txtMenge.Text = "1"
        End Try
    End Sub

    Private Sub txtSorte_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtSorte.TextChanged
        Try
            txtHelpPrice.Text = FormatCurrency(CDec(txtHelpPrice.Text).ToString("c"))
        Catch ex As Exception
            txtMenge.Text = "1"
        End Try
    End Sub
    ''' <summary>
    ''' Total price equals Menge times the unit price, for example 3 times 2.5 gives 7.5, shown as
    ''' currency. If either text is not numeric, the exception is swallowed and the fields keep
    ''' their values.
    ''' </summary>
    Private Sub Price_rechnen()
        Try
            txtPrice.Text = FormatCurrency(CStr(CDbl(txtMenge.Text) * CDbl(txtHelpPrice.Text)))
            txtPrice.Text = FormatCurrency(CDec(txtPrice.Text).ToString("c"))
            ' The unit price is reformatted as well, so both fields display as currency.
            txtHelpPrice.Text = FormatCurrency(CDec(txtHelpPrice.Text).ToString("c"))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a cell turns on the delete button and switches to edit mode, so the next save
    ''' updates this row.
    ''' </summary>
    Private Sub DGVFutter_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DGVFutter.CellClick
        Control_Delete_Button(True)
        NEU = False
        Text_Check(Me.Controls, NEU)
    End Sub

    ''' <summary>
    ''' Copies the selected row into the input fields; a missing current cell just raises an
    ''' exception that is ignored.
    ''' </summary>
    Private Sub DGVFutter_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DGVFutter.SelectionChanged
        Try
            Zeileabfragen(DGVFutter.CurrentCell.RowIndex)
        Catch ex As Exception : End Try
    End Sub
    Private Sub Zeileabfragen(ByVal Zeile As Integer)
        Try
            ' Holds the view index here; update and delete overwrite MerkID with the row's ID
            ' before they use it.
            MerkID = mCM.Position

            ' Each field has its own Try, so a failing cell clears only that field. Setting Menge,
            ' Sorte and Datum also runs their change handlers, which recompute the price, reformat
            ' the unit price and derive the year.
            Try
                ClickID = DGVFutter.CurrentRow.Cells.Item("ID").Value.ToString
            Catch ex As Exception : ClickID = 0
            End Try
            Try
                txtDatum.Value = DGVFutter.CurrentRow.Cells.Item("Datum").Value   ' Mono: ein Text mit Uhrzeit zeigt heute
            Catch ex As Exception : txtDatum.Text = ""
            End Try
            Try
                txtJahr.Text = DGVFutter.CurrentRow.Cells.Item("Jahr").Value.ToString
            Catch ex As Exception : txtJahr.Text = ""
            End Try
            Try
                txtMenge.Text = DGVFutter.CurrentRow.Cells.Item("Menge").Value.ToString
            Catch ex As Exception : txtMenge.Text = ""
            End Try
            Try
                txtSorte.Text = DGVFutter.CurrentRow.Cells.Item("Sorte").Value.ToString
            Catch ex As Exception : txtSorte.Text = ""
            End Try
            ' CBool fails on an empty cell; the outer Catch then leaves both checkboxes as they
            ' were.
            If CBool(DGVFutter.CurrentRow.Cells.Item("fest").Value.ToString) Then ChkFest.CheckState = CheckState.Checked Else ChkFest.CheckState = CheckState.Unchecked
            If CBool(DGVFutter.CurrentRow.Cells.Item("flüssig").Value.ToString) Then ChkFlüssig.CheckState = CheckState.Checked Else ChkFlüssig.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("stockfutter.htm")
    End Sub
    ''' <summary>
    ''' Saves the grid layout to the same file that DataGrid_Futter_einrichten reads, so it is
    ''' restored on the next opening.
    ''' </summary>
    Private Sub frmStockFutter_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        myDGVSettingsFutter.WriteDGVSettings(myDGVSettingsFutter.GetBaseDirectory & "tableStockFutterEinzeln.xml")
        e.Cancel = False
    End Sub

    Private Sub frmStockFutter_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' F1 opens the same help topic as the Help button.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("stockfutter.htm")
        End If
    End Sub
End Class
