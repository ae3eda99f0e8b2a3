' Keeps a year-by-year book of hive disease treatments in the StockKrankheiten table and lets the
' user add, change, delete and print its entries. Loading reads the settings and the keeper's
' address and builds one tab per year plus an "Alle" tab. It then fills the grid through
' Bestandsbuch_anzeigen, which queries the rows for the selected tab, copies them into the display
' table mDT and shows them through the date-sorted view mDV. Choosing a grid row copies its cells
' into the edit fields, and the NEU flag decides whether Save runs an INSERT or an UPDATE; after
' each insert, update or delete the grid is rebuilt from the database. Lookup lists for hives,
' stands, diseases and medications come from BindingSources filled through clsDbIO, and hidden
' helper fields bound to the current medication supply the price, reference amount and waiting
' time used for the cost and waiting-time fields.
Imports System.Data.OleDb
Imports System.Data
Imports System.Math
Imports Microsoft.VisualBasic.Financial

Public Class frmBestandsbuch


    Private conn As New OleDbConnection(mCnnStr)

    ''' <summary>
    ''' Created in Load for DGVBestandsbuch; the column layout is read from
    ''' tableStockKrankheitEinzeln.xml after each grid rebuild and written back to the same file
    ''' when the form closes.
    ''' </summary>
    Private myDGVSettingsKrankheit As clsDGVSettings

    ''' <summary>
    ''' Overwritten by each Get... loader, so after Load it refers to the adapter of the last loader
    ''' called; the form's BindingSources keep the adapter BindingSources they were given.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    Private STRBefehl1 As String
    Private maxbreite As Integer

    ''' <summary>
    ''' True while a new entry is being typed: Textfelder_leeren sets it, and inserting, updating or
    ''' clicking a grid cell clears it. Neue_Krankheit_anlegen inserts when it is True and updates
    ''' otherwise, and Text_Check receives it after each change.
    ''' </summary>
    Private NEU As Boolean = False
    ''' <summary>
    ''' Replaced on every grid rebuild; it views mDT sorted by Datum and is the grid's data source,
    ''' so the grid shows date order rather than query order.
    ''' </summary>
    Private WithEvents mDV As DataView
    ''' <summary>
    ''' Taken from the form's BindingContext for mDV, the same list the grid shows, so setting its
    ''' Position moves the grid's current row.
    ''' </summary>
    Private WithEvents mCM As CurrencyManager
    ''' <summary>
    ''' ItemArray copy of the current view row, refreshed on each position change and used after a
    ''' header sort to find that row again.
    ''' </summary>
    Private mCurrentRow() As Object
    ''' <summary>
    ''' Typed copy of the queried rows that the grid shows, rebuilt by Bestandsbuch_anzeigen.
    ''' </summary>
    Private WithEvents mDT As DataTable

    ''' <summary>
    ''' Replaced by a new adapter for each query in GetMyAdress and Bestandsbuch_anzeigen.
    ''' </summary>
    Private la As OleDb.OleDbDataAdapter = Nothing

    ''' <summary>
    ''' The call order matters: the settings row must be loaded before TabsEinlesen reads the stored
    ''' tab index, the labels must be set before the grid copies them into its headers, and the
    ''' address must be read before a new entry can default its user name to it.
    ''' </summary>
    Private Sub frmBestandsbuch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        txtDatum.Format = DateTimePickerFormat.Custom
        txtDatum.CustomFormat = "dd.MM.yyyy"
        ' Must exist before Bestandsbuch_anzeigen runs, as that method reads the saved column
        ' layout through it.
        myDGVSettingsKrankheit = New clsDGVSettings(DGVBestandsbuch)
        ' Fills BSEinstellungen, whose current row TabsEinlesen reads for the tab to select.
        GetEinstellungen("Einstellungen", "", "", False)

        ' Sets txtNameundAdresse and txtAnwenderName from the first address row.
        GetMyAdress()
        TabsEinlesen()
        Control_Settings()
        Set_Labels()
        ' Round-tripping the tab text through CInt and CStr hands over the plain year number, e.g.
        ' "2023"; this needs a year tab to be selected, and SelectedIndexChanged stores the index
        ' only from year tabs.
        Bestandsbuch_anzeigen(CStr(CInt(TabControl1.SelectedTab.Text)))
        ' Binds the edit fields to BSBestandsbuch, whose data source Bestandsbuch_anzeigen has
        ' just set to the raw query table; the bindings belong to the BindingSource, so later
        ' rebuilds that swap its data source keep them working.
        Daten_Anbinden_Textfelder()
        Combo_Einlesen_Krankheit()
        Combo_Einlesen_Behandlung()
        Combo_Einlesen_Beute_Volk()

        'Subform Anbinden
        txtMengeneinheitHelp.DataBindings.Clear()
        ' These hidden fields follow the current row of BSKrankheitsbehandlung, which moves when a
        ' medication is chosen in txtMedikament; txtMenge_TextChanged reads amount and price from
        ' them and txtWartezeitTageHelp_TextChanged passes the waiting time on.
        txtMengeneinheitHelp.DataBindings.Add(New Binding("Text", BSKrankheitsbehandlung, "Mengeneinheit", True))
        txtMengeHelp.DataBindings.Clear()
        txtMengeHelp.DataBindings.Add(New Binding("Text", BSKrankheitsbehandlung, "Menge", True))
        txtWartezeitTageHelp.DataBindings.Clear()
        txtWartezeitTageHelp.DataBindings.Add(New Binding("Text", BSKrankheitsbehandlung, "WartezeitTage", True))
        txtKostenJe1000.DataBindings.Clear()
        txtKostenJe1000.DataBindings.Add(New Binding("Text", BSKrankheitsbehandlung, "KostenJe1000", True))
        txtVolkID.DataBindings.Clear()
        ' ComboVolk lists BSVolk, so picking a hive moves BSVolk and with it this field; the save
        ' routines read the hive's VolkID from here.
        txtVolkID.DataBindings.Add(New Binding("Text", BSVolk, "VolkID", True))

        Combo_Einlesen_Stand()
        txtStandID.DataBindings.Clear()
        ' Same pattern for the stand: txtStand lists BSStand, and txtStandID carries the chosen
        ' stand's StandID into the INSERT and UPDATE.
        txtStandID.DataBindings.Add(New Binding("Text", BSStand, "StandID", True))


        Wertefelder_Formatieren()
        ' Setting the amount raises txtMenge_TextChanged, which computes the cost for an amount of
        ' 1 of the current medication.
        txtMenge.Text = "1"

        ' Delete stays disabled until a grid cell is clicked.
        Control_Delete_Button(False)

        Set_Toolbar_Tooltipps()
        Text_Check(Controls, NEU)

        DataGrid_einrichten(DGVBestandsbuch, 25, 25)

    End Sub
    Private Sub GetGeschaeftsjahr(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BSGeschäftsjahr.DataSource = mTA.BindingSource
        End If
    End Sub

    ''' <summary>
    ''' Same loading pattern as the other Get... helpers: clsDbIO builds an adapter for the named
    ''' table, and the form's BindingSource switches to the adapter's BindingSource only when
    ''' FillTable succeeds; otherwise it keeps its previous source.
    ''' </summary>
    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BSEinstellungen.DataSource = mTA.BindingSource
        End If
    End Sub
    ''' <summary>
    ''' Reads the keeper's address into BSMyAdress; the connection is opened by hand, and the
    ''' Finally closes it even when Fill throws. The code expects at least one row, as it reads the
    ''' first row's fields without a check.
    ''' </summary>
    Private Sub GetMyAdress()


        'Daten Adresse holen
        SQL = "Select * from MyAdress"

        la = New OleDb.OleDbDataAdapter(SQL, mCnn)

        Dim tabMyAdress As DataTable

        Dim RECordsetM As New DataSet

        mCnn.Open()
        Try
            la.Fill(RECordsetM, "MyAdress")
        Finally
            mCnn.Close()
        End Try

        tabMyAdress = RECordsetM.Tables("MyAdress")

        BSMyAdress.DataSource = tabMyAdress
        BSMyAdress.MoveFirst()

        Dim vN As String = BSMyAdress.Current("Vorname")
        Dim Name As String = BSMyAdress.Current("Name1")
        Dim Ort As String = BSMyAdress.Current("Ort")

        ' With first name, name and place all empty this text becomes " , ", which
        ' Neue_Krankheit_anlegen replaces with "?".
        txtNameundAdresse.Text = vN & " " & Name & ", " & Ort
        ' The name without the place is what INSERT and UPDATE store in the Anwender column.
        txtAnwenderName.Text = vN & " " & Name

    End Sub

    ''' <summary>
    ''' Rebuilds the grid for the selected tab. clickjahr is ignored on the "Alle" tab and taken
    ''' from the tab text when empty; the raw rows go into BSBestandsbuch, which the edit fields are
    ''' bound to, and a typed copy in mDT feeds the grid through mDV.
    ''' </summary>
    Private Sub Bestandsbuch_anzeigen(ByVal clickjahr As String)

        Dim i As Integer
        Dim Row As DataRow

        If TabControl1.SelectedTab.Text = "Alle" Then
            SQL = "SELECT * from StockKrankheiten"
        Else
            If clickjahr = "" Then
                clickjahr = CStr(CInt(TabControl1.SelectedTab.Text))
            End If
            ' E.g. the tab "2023" gives "... Where StockKrankheiten.Jahr = 2023"; CInt throws
            ' before any query for text that is not a number.
            SQL = "SELECT * from StockKrankheiten  Where StockKrankheiten.Jahr = " & CInt(clickjahr)

        End If

        la = New OleDb.OleDbDataAdapter(SQL, mCnn)

        Dim tabBestandsbuch As DataTable

        Dim RECordsetM As New DataSet

        ' Opened and closed by hand around Fill; the Finally closes the connection even if the
        ' query fails.
        mCnn.Open()
        Try
            la.Fill(RECordsetM, "StockKrankheiten")
        Finally
            mCnn.Close()
        End Try

        tabBestandsbuch = RECordsetM.Tables("StockKrankheiten")

        ' Mono: a position past the end of the new, shorter list throws on rebinding; first to row 0.
        BSBestandsbuch.Position = 0
        BSBestandsbuch.DataSource = tabBestandsbuch
        BSBestandsbuch.MoveFirst()
        ' i is the number of fetched rows; the loop below walks BSBestandsbuch from its first row
        ' with MoveNext and copies Current on each pass, so the bound edit fields move along with
        ' it.
        i = BSBestandsbuch.Count

        ' Every column but ID and Datum is text, so sorting such a column in the grid compares
        ' strings, e.g. a Menge of "10" comes before "9".
        mDT = New DataTable
        With mDT
            .Columns.Add("ID", GetType(Integer))
            .Columns.Add("VolkID", GetType(String))
            .Columns.Add("StandID", GetType(String))
            .Columns.Add("Stand", GetType(String))
            .Columns.Add("Beutenkennung", GetType(String))
            .Columns.Add("Datum", GetType(DateTime))
            .Columns.Add("Jahr", GetType(String))
            .Columns.Add("Menge", GetType(String))
            .Columns.Add("Mengeneinheit", GetType(String))
            .Columns.Add("Medikament", GetType(String))
            .Columns.Add("Behandlung", GetType(String))
            .Columns.Add("Krankheit", GetType(String))
            .Columns.Add("WartezeitTage", GetType(String))
            .Columns.Add("KostenAnwendung", GetType(String))
            .Columns.Add("Bemerkung", GetType(String))
            .Columns.Add("Anwender", GetType(String))
            .Columns.Add("BelegNr", GetType(String))
            .Columns.Add("DatumAbgabe", GetType(String))

            ' With no rows i is 0 and the loop body does not run, leaving the grid empty.
            For z = 1 To i Step 1


                Row = .NewRow

                ' ID is copied without a DBNull check; every other field stays DBNull in the copy
                ' when the database holds none.
                Row("ID") = BSBestandsbuch.Current("ID")
                If Not IsDBNull(BSBestandsbuch.Current("VolkID")) Then Row("VolkID") = CStr(BSBestandsbuch.Current("VolkID"))
                If Not IsDBNull(BSBestandsbuch.Current("StandID")) Then Row("StandID") = CStr(BSBestandsbuch.Current("StandID"))
                If Not IsDBNull(BSBestandsbuch.Current("Stand")) Then Row("Stand") = CStr(BSBestandsbuch.Current("Stand"))
                If Not IsDBNull(BSBestandsbuch.Current("Beutenkennung")) Then Row("Beutenkennung") = CStr(BSBestandsbuch.Current("Beutenkennung"))
                ' The DateTime column parses the text back into a date, so Datum sorts as a date
                ' and not as text.
                If Not IsDBNull(BSBestandsbuch.Current("Datum")) Then Row("Datum") = CStr(BSBestandsbuch.Current("Datum"))
                If Not IsDBNull(BSBestandsbuch.Current("Jahr")) Then Row("Jahr") = CStr(BSBestandsbuch.Current("Jahr"))
                If Not IsDBNull(BSBestandsbuch.Current("Mengeneinheit")) Then Row("Mengeneinheit") = CStr(BSBestandsbuch.Current("Mengeneinheit"))
                If Not IsDBNull(BSBestandsbuch.Current("Menge")) Then Row("Menge") = CStr(BSBestandsbuch.Current("Menge"))
                If Not IsDBNull(BSBestandsbuch.Current("Krankheit")) Then Row("Krankheit") = CStr(BSBestandsbuch.Current("Krankheit"))
                If Not IsDBNull(BSBestandsbuch.Current("Behandlung")) Then Row("Behandlung") = CStr(BSBestandsbuch.Current("Behandlung"))
                If Not IsDBNull(BSBestandsbuch.Current("Medikament")) Then Row("Medikament") = CStr(BSBestandsbuch.Current("Medikament"))
                If Not IsDBNull(BSBestandsbuch.Current("WartezeitTage")) Then Row("WartezeitTage") = CStr(BSBestandsbuch.Current("WartezeitTage"))
                ' Stored as currency text of the current culture, e.g. 1,7 becomes "1,70 €";
                ' Zeileabfragen copies this text into txtKostenAnwendung.
                If Not IsDBNull(BSBestandsbuch.Current("KostenAnwendung")) Then Row("KostenAnwendung") = FormatCurrency(CStr(BSBestandsbuch.Current("KostenAnwendung")))
                If Not IsDBNull(BSBestandsbuch.Current("Bemerkung")) Then Row("Bemerkung") = CStr(BSBestandsbuch.Current("Bemerkung"))
                If Not IsDBNull(BSBestandsbuch.Current("Anwender")) Then Row("Anwender") = CStr(BSBestandsbuch.Current("Anwender"))
                If Not IsDBNull(BSBestandsbuch.Current("BelegNr")) Then Row("BelegNr") = CStr(BSBestandsbuch.Current("BelegNr"))
                If Not IsDBNull(BSBestandsbuch.Current("DatumAbgabe")) Then Row("DatumAbgabe") = CStr(BSBestandsbuch.Current("DatumAbgabe"))

                .Rows.Add(Row)
                BSBestandsbuch.MoveNext()
            Next

            ' Marks the copied rows as unchanged.
            .AcceptChanges()

        End With

        mDV = New DataView(mDT)
        mCM = DirectCast(Me.BindingContext(mDV), CurrencyManager)
        ' The default order is by date; header clicks replace this sort string, which
        ' DGVBestandsbuch_Sorted reads.
        mDV.Sort = mDT.Columns("Datum").ColumnName

        DGVBestandsbuch.DataSource = mDV

        With DGVBestandsbuch
            ' ID, VolkID, StandID and Jahr stay in the data for the save and delete routines but
            ' are hidden; ID must remain the first column because Updaten_Krankheit reads it as
            ' Cells(0).
            .Columns("ID").Visible = False
            ' Written as the column is named: on Mono the lookup by name is case-sensitive.
            .Columns("VolkID").Visible = False
            .Columns("StandID").Visible = False
            .Columns("Jahr").Visible = False

            .Columns("Stand").Width = 150
            ' Headers reuse the label texts, so Set_Labels must run before the first rebuild.
            .Columns("Stand").HeaderText = lblStand.Text
            .Columns("Datum").Width = 80
            .Columns("Datum").HeaderText = lblDatum.Text
            .Columns("WartezeitTage").HeaderText = lblWartezeit.Text
            .Columns("Krankheit").HeaderText = lblKrankheit.Text
            .Columns("Menge").HeaderText = lblMenge.Text
            .Columns("Mengeneinheit").HeaderText = GetTerm("me")
            .Columns("Medikament").HeaderText = lblMedikament.Text
            .Columns("Behandlung").HeaderText = lblBehandlung.Text
            .Columns("KostenAnwendung").HeaderText = lblKostenBehandlung.Text
            .Columns("BelegNr").HeaderText = lblBelegTierarzt.Text
            .Columns("DatumAbgabe").HeaderText = lblBelegDatum.Text
            .Columns("Bemerkung").HeaderText = lblBemerkung.Text
            .Columns("Anwender").HeaderText = lblAnwender.Text
            .Columns("Beutenkennung").HeaderText = GetTerm("beutenkennung")
        End With
        'momentane Datagridview Einstellung aufrufen
        Try
            ' Any failure, such as a missing file, is swallowed and leaves the widths and headers
            ' just set.
            myDGVSettingsKrankheit.ReadDGVSettings(myDGVSettingsKrankheit.GetBaseDirectory & "tableStockKrankheitEinzeln.xml")

        Catch ex As Exception

        End Try

        ' Shows the number of rows read for the tab, e.g. "12 :  " followed by the term for
        ' records.
        ToolStripStatusLabel1.Text = BSBestandsbuch.Count & " :  " & GetTerm("datensätze")

        DataGrid_einrichten(DGVBestandsbuch, 25, 25)
    End Sub

    ''' <summary>
    ''' Keeps the same record current after a header sort. For the ID or VolkID column the saved
    ''' value is looked up in the re-sorted view; for any other column the numeric position is kept,
    ''' so that index may then point at another record. Any exception, e.g. before a row was ever
    ''' current, is swallowed.
    ''' </summary>
    Private Sub DGVBestandsbuch_Sorted(ByVal sender As Object, ByVal e As EventArgs) Handles DGVBestandsbuch.Sorted

        Try

            Dim s As String = mDV.Sort

            Dim x As Integer
            ' DataView.Find searches the sort key, so this lookup is used only when the sort
            ' string is exactly "[ID]" or "[VolkID]", the bracketed names of columns 0 and 1.
            If s = "[" & mDT.Columns(0).ColumnName & "]" Then
                x = mDV.Find(mCurrentRow(0))
            ElseIf s = "[" & mDT.Columns(1).ColumnName & "]" Then
                x = mDV.Find(mCurrentRow(1))
            Else
                x = mCM.Position
            End If

            mCM.Position = x
        Catch ex As Exception

        End Try

    End Sub

    Private Sub mCM_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mCM.PositionChanged
        ' Positions below zero (no current row) are skipped, so the saved row values stay those of
        ' the last real row.
        If mCM.Position > -1 Then
            Label1.Text = CStr(mCM.Position)
            Dim drv As DataRowView = DirectCast(mCM.Current, DataRowView)
            mCurrentRow = drv.Row.ItemArray
        End If
    End Sub
    ''' <summary>
    ''' Places the grid directly under the tab strip: with Top 120 and Height 22 the grid starts at
    ''' 142.
    ''' </summary>
    Private Sub Control_Settings()
        Me.Text = GetMenuCaption("mnubestandsbuch")
        Form_in_Form_bringen(Me)
        TabControl1.Top = 120
        TabControl1.Left = 2
        TabControl1.Height = 22
        DGVBestandsbuch.Top = TabControl1.Top + TabControl1.Height
        DGVBestandsbuch.Left = 2
        DGVBestandsbuch.Width = Me.Width - 20


        ' Setting the text raises ValueChanged, which fills txtJahr from the date.
        txtDatum.Text = CStr(System.DateTime.Today)


    End Sub

    ''' <summary>
    ''' Adds one tab per year from GJBeginn to GJahr and then "Alle", e.g. 2020 to 2023 gives tabs
    ''' 2020, 2021, 2022, 2023 and "Alle" at index 4 once the designer's page is removed. When
    ''' GJBeginn is above GJahr only "Alle" is added. The saved tab index is applied last.
    ''' </summary>
    Private Sub TabsEinlesen()
        Dim I As Integer
        With TabControl1
            For I = GJBeginn To GJahr Step 1
                TabControl1.TabPages.Add(I.ToString)
                maxbreite = maxbreite + 100
            Next

            TabControl1.TabPages.Add("Alle")

        End With


        ' The new tabs were appended after the designer's first page, so removing index 0 shifts
        ' them down by one; the stored index counts from the first year tab.
        TabControl1.TabPages.RemoveAt(0)

        AktivTabulatorBestandsbuch = BSEinstellungen.Current("ActiveTabBestandsbuch")


        ' Selecting the tab can raise SelectedIndexChanged, which rebuilds the grid and stores the
        ' index again.
        TabControl1.SelectedIndex = AktivTabulatorBestandsbuch

    End Sub
    ''' <summary>
    ''' Binds the edit fields to the raw rows in BSBestandsbuch with formatting on; Zeileabfragen
    ''' also writes the same fields straight from the selected grid row.
    ''' </summary>
    Private Sub Daten_Anbinden_Textfelder()

        txtDatum.DataBindings.Clear()
        txtDatum.DataBindings.Add(New Binding("Text", BSBestandsbuch, "Datum", True))

        txtKrankheit.DataBindings.Clear()
        txtKrankheit.DataBindings.Add(New Binding("Text", BSBestandsbuch, "Krankheit", True))

        txtMedikament.DataBindings.Clear()
        txtMedikament.DataBindings.Add(New Binding("Text", BSBestandsbuch, "Medikament", True))

        txtWartezeit.DataBindings.Clear()
        txtWartezeit.DataBindings.Add(New Binding("Text", BSBestandsbuch, "WartezeitTage", True))

        txtMengeneinheit.DataBindings.Clear()
        txtMengeneinheit.DataBindings.Add(New Binding("Text", BSBestandsbuch, "Mengeneinheit", True))

        txtMenge.DataBindings.Clear()
        txtMenge.DataBindings.Add(New Binding("Text", BSBestandsbuch, "Menge", True))

        txtBehandlungText.DataBindings.Clear()
        txtBehandlungText.DataBindings.Add(New Binding("Text", BSBestandsbuch, "Behandlung", True))

        txtStand.DataBindings.Clear()
        txtStand.DataBindings.Add(New Binding("Text", BSBestandsbuch, "Stand", True))

        txtJahr.DataBindings.Clear()
        txtJahr.DataBindings.Add(New Binding("Text", BSBestandsbuch, "Jahr", True))

        txtBemerkung.DataBindings.Clear()
        txtBemerkung.DataBindings.Add(New Binding("Text", BSBestandsbuch, "Bemerkung", True))
        txtBelegNr.DataBindings.Clear()
        txtBelegNr.DataBindings.Add(New Binding("Text", BSBestandsbuch, "BelegNr", True))
        txtDatumAbgabe.DataBindings.Clear()
        txtDatumAbgabe.DataBindings.Add(New Binding("Text", BSBestandsbuch, "DatumAbgabe", True))

        txtBeuteHelp.DataBindings.Clear()
        ' The hive text goes through this hidden field because txtBeuteHelp_TextChanged copies it
        ' into ComboVolk, whose own data source is BSVolk.
        txtBeuteHelp.DataBindings.Add(New Binding("Text", BSBestandsbuch, "Beutenkennung", True))

    End Sub
    Private Sub Set_Labels()

        lblName.Text = GetTerm("namebienenhalter")
        lblAnwender.Text = GetTerm("namedesanwender")

        lblDatum.Text = GetTerm("datum")
        lblJahr.Text = GetTerm("jahr")
        lblStand.Text = GetTerm("bienenstand")
        lblKrankheit.Text = GetTerm("krankheit")
        lblMedikament.Text = GetTerm("krankheitsbehandlung")
        lblBehandlung.Text = GetTerm("behandlungsart")

        lblWartezeit.Text = GetTerm("wartezeit")
        ' This second assignment replaces the text set for lblMedikament above, so the label and
        ' the Medikament grid header show the term "medikament".
        lblMedikament.Text = GetTerm("medikament")
        lblMenge.Text = GetTerm("menge")
        lblMengeneinheit.Text = GetTerm("mengeneinheit")
        lblBemerkung.Text = GetTerm("bemerkung")
        lblKostenBehandlung.Text = GetTerm("behandlungskosten")
        lblKostenEinheit.Text = GetTerm("kosteneinheit")
        lblBelegTierarzt.Text = GetTerm("tierärztlicherbeleg")
        lblBelegDatum.Text = GetTerm("belegdatum")
        lblVolk.Text = GetTerm("bienenvolk")
        BoxKrankheitsbehandlung.Text = GetTerm("krankheitsbehandlung")
    End Sub

    ''' <summary>
    ''' Prepares the fields for a new entry and sets NEU first, so the next Save inserts instead of
    ''' updating.
    ''' </summary>
    Private Sub Textfelder_leeren()


        NEU = True

        txtDatum.Text = CStr(System.DateTime.Today)
        ' txtJahr is set again below from Now; that later value is the one kept.
        txtJahr.Text = CStr(System.DateTime.Today.Year)
        txtWartezeit.Text = ""
        txtAnwender.Text = txtNameundAdresse.Text
        txtBehandlungText.Text = ""
        ' This raises txtMenge_TextChanged, so the cost becomes 0 while the medication's reference
        ' amount is not zero.
        txtMenge.Text = "0"
        txtBemerkung.Text = ""
        txtJahr.Text = Format(Now(), "yyyy")
        ' Takes the waiting time of the current medication.
        txtWartezeit.Text = txtWartezeitTageHelp.Text
        txtMenge.Focus()
        Text_Check(Controls, NEU)

    End Sub

    ''' <summary>
    ''' One handler for all toolbar buttons; the button is told apart by its Name, read late-bound
    ''' from sender.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSLast.Click, TSKrankheit.Click, TSNext.Click, TSBack.Click, TSFirst.Click, TSEinstellung.Click, TSHelp.Click, TSExit.Click, TSPrint2.Click, TSPrint.Click

        Select Case sender.name

            Case "TSNeu"
                Textfelder_leeren()

            Case "TSSave"
                ' Inserts or updates, depending on NEU.
                Neue_Krankheit_anlegen()

            Case "TSCancel"
                Krankeit_löschen()

            Case "TSPrint"
                ' AktuellesJahrBestandsbuch is set by SelectedIndexChanged only on year tabs, so
                ' on "Alle" it still holds the last year chosen.
                Me.Tag = AktuellesJahrBestandsbuch
                Drucken_Bestandsbuch()

            Case "TSPrint2"
                Me.Tag = AktuellesJahrBestandsbuch
                Drucken_Bestandsbuch2()

            Case "TSKrankheit"
                frmKrankheiten.ShowDialog()


            Case "TSFirst"
                mCM.Position = 0

            Case "TSBack"
                ' SendKeys goes to the control that has focus, so the grid row moves only while
                ' the grid has focus.
                SendKeys.Send("{Up}")

            Case "TSNext"
                SendKeys.Send("{Down}")

            Case "TSLast"
                mCM.Position = BSBestandsbuch.Count

            Case "TSEinstellung"
                frmEinstellungen.Show()


            Case "TSHelp"
                Hilfe_aufrufen()

            Case "TSExit"
                Me.Close()

        End Select
    End Sub
    ''' <summary>
    ''' Each tooltip is the ToolInfo prefix, the term, and a line feed followed by a space.
    ''' </summary>
    Private Sub Set_Toolbar_Tooltipps()


        TSNeu.ToolTipText = ToolInfo & GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = GetTerm("Neu") 'Neu

        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSave.Text = GetTerm("save")

        TSCancel.ToolTipText = ToolInfo & GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = GetTerm("delete")

        TSPrint.ToolTipText = ToolInfo & GetTerm("print") & vbLf & " "
        TSPrint.Text = GetTerm("print")

        TSPrint2.ToolTipText = ToolInfo & GetTerm("print") & vbLf & " "
        TSPrint2.Text = GetTerm("print")

        TSKrankheit.ToolTipText = ToolInfo & GetTerm("krankheitsarten") & vbLf & " "
        TSKrankheit.Text = GetTerm("krankheitsarten")

        TSFirst.ToolTipText = ToolInfo & GetTerm("tippFirst") & vbLf & " "
        TSFirst.Text = GetTerm("first")

        TSBack.ToolTipText = ToolInfo & GetTerm("tippBack") & vbLf & " "
        TSBack.Text = GetTerm("Back")

        TSNext.ToolTipText = ToolInfo & GetTerm("tippNext") & vbLf & " "
        TSNext.Text = GetTerm("Next")

        TSLast.ToolTipText = ToolInfo & GetTerm("tippLast") & vbLf & " "
        TSLast.Text = GetTerm("Last")

        TSEinstellung.ToolTipText = ToolInfo & GetTerm("optionen") & vbLf & " "
        TSEinstellung.Text = GetTerm("optionen")

        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")

        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")
    End Sub
    Private Sub Control_Neu_Button(ByVal modi As Boolean)
        TSNeu.Enabled = modi
    End Sub
    ''' <summary>
    ''' Disabled in Load and enabled by a click on a grid cell.
    ''' </summary>
    Private Sub Control_Delete_Button(ByVal modi As Boolean)
        TSCancel.Enabled = modi
    End Sub
    Private Sub Control_Save_Button(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub

    ''' <summary>
    ''' The hive list shows and returns Beutenkennung; the VolkID saved with an entry comes from
    ''' txtVolkID, bound to the same BSVolk.
    ''' </summary>
    Private Sub Combo_Einlesen_Beute_Volk()
        GetVolk("Stockkarten", "VolkID", "", False)
        With ComboVolk
            .DataSource = BSVolk
            .DisplayMember = "Beutenkennung" 'Angezeigter Wert
            .ValueMember = "Beutenkennung"  'Zugeordnete Id
        End With
    End Sub

    Private Sub GetVolk(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BSVolk.DataSource = mTA.BindingSource
        End If
    End Sub

    ''' <summary>
    ''' Saves the edit fields: with NEU False it hands over to Updaten_Krankheit; otherwise it fills
    ''' defaults, inserts a row with the ID from Make_My_New_Id, rebuilds the grid and leaves insert
    ''' mode.
    ''' </summary>
    Private Sub Neue_Krankheit_anlegen()

        If NEU = False Then
            Updaten_Krankheit()
            Exit Sub
        End If
        ' The ID written below is the MyNewID value set by this call.
        Make_My_New_Id()


        If txtWartezeit.Text = "" Then txtWartezeit.Text = "0"


        ' An empty receipt number and delivery date are stored as "0", an empty treatment as "?"
        ' and an empty remark as "-".
        If txtBelegNr.Text = "" Then txtBelegNr.Text = "0"
        If txtDatumAbgabe.Text = "" Then txtDatumAbgabe.Text = "0"
        If txtAnwender.Text = "" Then txtAnwender.Text = txtNameundAdresse.Text
        ' " , " is what the address text becomes when first name, name and place are empty.
        If txtAnwender.Text = " , " Then txtAnwender.Text = "?"
        If txtBehandlungText.Text = "" Then txtBehandlungText.Text = "?"
        If txtBemerkung.Text = "" Then txtBemerkung.Text = "-"


        ' Follows the hive chosen in ComboVolk through BSVolk.
        VolkID = txtVolkID.Text

        ' The nineteen columns listed here pair up by position with the nineteen values appended
        ' next, so a new column needs its value at the same place. The unit comes from the
        ' medication's helper field, not from txtMengeneinheit.
        SQL = "INSERT INTO StockKrankheiten (ID,VolkID,Beutenkennung,Anzahl,StandID,Stand,Datum,Jahr,WartezeitTage,Krankheit,Medikament,Behandlung,Menge,Mengeneinheit,KostenAnwendung,BelegNr,DatumAbgabe,Bemerkung,Anwender) VALUES ('"
        ' Every value is sent quoted as text. CInt on txtAnzahl, txtJahr and txtWartezeit, and
        ' CSng on txtMenge, throw on non-numeric text before the statement runs. txtWartezeit was
        ' defaulted to "0" above. CSng turns the currency text of the cost ("1,70 €") into its number.
        SQL = SQL & MyNewID & "', '" & VolkID & "', '" & Hochkomma(ComboVolk.Text) & "', '" & CInt(txtAnzahl.Text) & "', '" & Hochkomma(txtStandID.Text) & "', '" & Hochkomma(txtStand.Text) & "', '" & Hochkomma(txtDatum.Text) & "', '" & CInt(txtJahr.Text) & "', '" & CInt(txtWartezeit.Text) & "', '" & Hochkomma(txtKrankheit.Text) & "', '" & Hochkomma(txtMedikament.Text) & "', '" & Hochkomma(txtBehandlungText.Text) & "', '" & CSng(txtMenge.Text) & "', '" & Hochkomma(txtMengeneinheitHelp.Text) & "', '" & CSng(txtKostenAnwendung.Text) & "', '" & Hochkomma(txtBelegNr.Text) & "', '" & Hochkomma(txtDatumAbgabe.Text) & "', '" & Hochkomma(txtBemerkung.Text) & "', '" & Hochkomma(txtAnwenderName.Text) & "')"

        'Die Sache mit dem ersten Anfang
        If VolkID = 0 Then VolkID = 1
        'Requery

        execNQuery(SQL)

        ' On "Alle" the tab text is passed as it is and takes the unfiltered branch.
        Bestandsbuch_anzeigen(TabControl1.SelectedTab.Text)

        ' Moves the bound edit fields to the last row of the raw query, which need not be the last
        ' row of the date-sorted grid.
        BSBestandsbuch.MoveLast()
        NEU = False
        Text_Check(Controls, NEU)

    End Sub
    ''' <summary>
    ''' Writes the edit fields back to the record whose ID is in the grid's first cell, then
    ''' rebuilds the grid and restores the previous index.
    ''' </summary>
    Private Sub Updaten_Krankheit()
        If DGVBestandsbuch.CurrentRow Is Nothing Then Exit Sub ' ein Jahr ohne Eintrag hat keine Zeile zu ändern

        Dim Position As Integer
        Dim Kostenanwendung As Single
        Dim Beutenkennung As String
        Dim tsStand As String
        Dim tskrankheit As String
        Dim Tab As String

        'Akuelle Position merken
        Position = mCM.Position

        'Formatieren
        Wertefelder_Formatieren()
        ' Wertefelder_Formatieren has just turned the cost into currency text, which CSng reads
        ' back as a number.
        Kostenanwendung = CSng(txtKostenAnwendung.Text)

        Beutenkennung = Hochkomma(ComboVolk.Text)

        tsStand = Hochkomma(txtStand.Text)

        tskrankheit = Hochkomma(txtKrankheit.Text)

        If txtBemerkung.Text = "" Then txtBemerkung.Text = "-"

        ' Cells(0) is ID, as ID is the first column added to mDT.
        MerkID = DGVBestandsbuch.CurrentRow.Cells(0).Value.ToString()
        VolkID = txtVolkID.Text


        'SQL Update Statement

        SQL = "UPDATE StockKrankheiten SET  " & "Datum= " & "'" & Hochkomma(txtDatum.Text) & "', " & "VolkID= " & "'" & VolkID & "', " & "Jahr= " & "'" & Hochkomma(txtJahr.Text) & _
              "', " & "Beutenkennung= " & "'" & Beutenkennung & _
              "'," & "Stand= " & "'" & tsStand & _
              "'," & "StandID= " & "'" & Hochkomma(txtStandID.Text) & _
              "'," & "Krankheit= " & "'" & tskrankheit & _
              "'," & "Medikament= " & "'" & Hochkomma(txtMedikament.Text) & _
              "'," & "Behandlung= " & "'" & Hochkomma(txtBehandlungText.Text) & _
              "'," & "WartezeitTage= " & "'" & Hochkomma(txtWartezeit.Text) & _
              "'," & "Menge= " & "'" & CSng(txtMenge.Text) & _
              "'," & "Mengeneinheit= " & "'" & Hochkomma(txtMengeneinheitHelp.Text) & _
              "'," & "Bemerkung= " & "'" & Hochkomma(txtBemerkung.Text) & _
              "'," & "KostenAnwendung= " & "'" & Kostenanwendung & _
              "'," & "Anwender= " & "'" & Hochkomma(txtAnwenderName.Text) & _
              "'," & "BelegNr= " & "'" & Hochkomma(txtBelegNr.Text) & _
              "'," & "DatumAbgabe= " & "'" & Hochkomma(txtDatumAbgabe.Text) & _
              "' WHERE ID = " & MerkID

        ' The ID is compared unquoted, while each value in SET is sent as quoted text.
        execNQuery(SQL)

        'Requery
        NEU = False

        Tab = TabControl1.SelectedTab.Text

        Bestandsbuch_anzeigen(Tab)

        Text_Check(Controls, NEU)

        ' The view is sorted by date, so after a changed date the same index can show a different
        ' record.
        mCM.Position = Position

    End Sub
    ''' <summary>
    ''' Deletes the selected record after a Yes in a confirmation that lists its hive, date,
    ''' disease, waiting time and medication. Without a selected row, or with an ID of 0, only an
    ''' information message appears.
    ''' </summary>
    Private Sub Krankeit_löschen()

        Dim SQLStr As String

        MsgTopp = GetMessage("msgpositioncancel") 'Achtung Neue Position löschen ")
        msg = GetMessage("msgposistionwaehlen") 'Keine Position zum Löschen gewählt")

        If DGVBestandsbuch.CurrentRow Is Nothing Then MerkID = 0 Else MerkID = DGVBestandsbuch.CurrentRow.Cells("ID").Value.ToString

        ' Val turns an empty or non-numeric ID into 0, which also counts as nothing selected.
        If Val(MerkID) = 0 Then
            MessageBox.Show(msg, _
                MsgTopp, _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Information)
            Exit Sub
        End If

        SQLStr = "DELETE FROM StockKrankheiten WHERE ID = " & MerkID


        msg = GetTerm("datensatzloeschen") & vbLf & vbLf
        ' Cells by index follow mDT's column order: 4 Beutenkennung, 5 Datum, 11 Krankheit, 12
        ' WartezeitTage and 9 Medikament.
        msg = msg & DGVBestandsbuch.CurrentRow.Cells(4).Value.ToString & vbLf 'Beutenkennung
        msg = msg & DGVBestandsbuch.CurrentRow.Cells(5).Value.ToString & vbLf 'Datum
        msg = msg & DGVBestandsbuch.CurrentRow.Cells(11).Value.ToString & " " 'Krankheit
        msg = msg & DGVBestandsbuch.CurrentRow.Cells(12).Value.ToString & " " 'WartezeitTage
        msg = msg & DGVBestandsbuch.CurrentRow.Cells(9).Value.ToString 'Medikament

        If MessageBox.Show(msg, _
              MsgTopp, MessageBoxButtons.YesNo, _
              MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then



            execNQuery(SQLStr)
        Else
            ' Answering No leaves the record and the grid as they are.
            Exit Sub
        End If


        Bestandsbuch_anzeigen(TabControl1.SelectedTab.Text)
        SQLStr = ""
    End Sub
    ''' <summary>
    ''' txtStand lists the stand addresses (Adresse1); picking one moves BSStand and so updates
    ''' txtStandID.
    ''' </summary>
    Private Sub Combo_Einlesen_Stand()
        GetStand("Stand", "", "", False)
        With txtStand
            .DataSource = BSStand
            .DisplayMember = "Adresse1" 'Angezeigter Wert
            .ValueMember = "Adresse1"  'Zugeordnete Id
        End With
    End Sub

    Private Sub GetStand(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BSStand.DataSource = mTA.BindingSource
        End If
    End Sub

    ''' <summary>
    ''' The disease list shows and returns the Krankheit name itself.
    ''' </summary>
    Private Sub Combo_Einlesen_Krankheit()
        GetKrankheiten("Krankheiten", "", "", False)
        With txtKrankheit
            .DataSource = BSKrankheiten
            .DisplayMember = "Krankheit" 'Angezeigter Wert
            .ValueMember = "Krankheit"  'Zugeordnete Id
        End With
    End Sub

    Private Sub GetKrankheiten(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BSKrankheiten.DataSource = mTA.BindingSource
        End If
    End Sub

    ''' <summary>
    ''' Lists all medications; choosing one moves BSKrankheitsbehandlung, which updates the bound
    ''' helper fields for unit, amount, waiting time and price.
    ''' </summary>
    Private Sub Combo_Einlesen_Behandlung()
        GetKrankheitsBehandlung("Krankheitsbehandlung", "", "", False)
        With txtMedikament
            .DataSource = BSKrankheitsbehandlung
            .DisplayMember = "Medikament" 'Angezeigter Wert
            .ValueMember = "Medikament"  'Zugeordnete Id
        End With
    End Sub

    Private Sub Combo_Einlesen_Behandlung_aus_Krankheit()

        txtMedikament.ResetText()
        Dim s As String = txtKrankheit.Text
        If s > "" Then
            GetKrankheitsBehandlung("Krankheitsbehandlung", "Krankheit", s, True)
            With txtMedikament
                .DataSource = BSKrankheitsbehandlung
                .DisplayMember = "Medikament" 'Angezeigter Wert

            End With
        End If

    End Sub

    Private Sub GetKrankheitsBehandlung(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BSKrankheitsbehandlung.DataSource = mTA.BindingSource
        End If
    End Sub

    ''' <summary>
    ''' On "Alle" the grid is rebuilt without storing the tab or changing the current year; on a
    ''' year tab the year becomes current, the tab index is saved and the grid is rebuilt.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Label1.Text = TabControl1.SelectedTab.Text


        If TabControl1.SelectedTab.Text = "Alle" Then


            Bestandsbuch_anzeigen(TabControl1.SelectedTab.Text)
            Exit Sub


        Else
            AktuellesJahrBestandsbuch = CInt(TabControl1.SelectedTab.Text)
        End If

        ClickID = CInt(TabControl1.SelectedTab.Text)
        ' The statement has no WHERE, so it sets the stored index in every row of Einstellungen.
        SQLStr = "UPDATE Einstellungen SET ActiveTabBestandsbuch= " & "'" & TabControl1.SelectedIndex & _
       "'"

        execNQuery(SQLStr)

        Bestandsbuch_anzeigen(CStr(CInt(TabControl1.SelectedTab.Text)))

    End Sub
    ''' <summary>
    ''' Recomputes the cost of the application whenever the amount changes; empty fields are first
    ''' set to "0", and setting txtMenge here raises this handler once more.
    ''' </summary>
    Private Sub txtMenge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMenge.TextChanged

        Dim t As Double
        Dim e1 As Double
        Dim s As Double

        If txtMenge.Text = "" Then txtMenge.Text = "0"
        If txtKostenJe1000.Text = "" Then txtKostenJe1000.Text = "0"
        If txtMengeHelp.Text = "" Then txtMengeHelp.Text = "0"
        ' Non-numeric text while typing (a lone minus, a letter) leaves the cost as it is.
        If Not IsNumeric(txtMenge.Text) Then Exit Sub

        ' Amounts and the price keep their fractions (2,5 ml; 250 ml at 6,80 € = 1,70 €).
        t = CDbl(txtMenge.Text)
        e1 = CDbl(txtKostenJe1000.Text)
        ' Cost = Menge × KostenJe1000 ÷ MengeHelp, e.g. 2 × 30 ÷ 10 = 6. "/" yields a Double, so a
        ' MengeHelp of 0 gives Infinity or NaN instead of an exception.
        s = CDbl(txtMengeHelp.Text)

        '1. Messung
        txtKostenAnwendung.Text = CStr((t * e1) / s)

        ' Shows the result in the current culture's currency format, e.g. 6 as "6,00 €", and
        ' reformats the price field.
        Wertefelder_Formatieren()

    End Sub

    Private Sub txtMedikament_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMedikament.TextChanged
        ' Copies the waiting time of the current medication.
        txtWartezeit.Text = txtWartezeitTageHelp.Text
        Wertefelder_Formatieren()
    End Sub
    ''' <summary>
    ''' Formats both cost fields as currency; if the first text is not a number, the exception skips
    ''' the second as well and both keep their text.
    ''' </summary>
    Private Sub Wertefelder_Formatieren()

        Try
            txtKostenAnwendung.Text = FormatCurrency(txtKostenAnwendung.Text)
            txtKostenJe1000.Text = FormatCurrency(txtKostenJe1000.Text)
        Catch ex As Exception

        End Try

    End Sub
    ' Mono's DateTimePicker raises no TextChanged, only ValueChanged.
    Private Sub txtDatum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDatum.ValueChanged
        ' With the pattern "dd.MM.yyyy" set in Load, characters 7 to 10 are the year, e.g.
        ' "24.05.2023" gives "2023".
        txtJahr.Text = Mid(txtDatum.Text, 7, 4)
    End Sub

    Private Sub txtBeuteHelp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBeuteHelp.TextChanged
        ' Keeps the hive list showing the hive of the record bound through BSBestandsbuch.
        ComboVolk.Text = txtBeuteHelp.Text
    End Sub
    Private Sub txtWartezeitTageHelp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWartezeitTageHelp.TextChanged
        txtWartezeit.Text = txtWartezeitTageHelp.Text
    End Sub

    ''' <summary>
    ''' A click on a cell switches to editing the shown record: Save then updates, and Delete
    ''' becomes available.
    ''' </summary>
    Private Sub DGVBestandsbuch_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVBestandsbuch.CellClick
        NEU = False

        Text_Check(Controls, NEU)
        Control_Delete_Button(True)

    End Sub

    ''' <summary>
    ''' With no current cell, e.g. in a year without entries, the exception is swallowed and the
    ''' fields keep their text.
    ''' </summary>
    Private Sub DGVBestandsbuch_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVBestandsbuch.SelectionChanged

        Try

            Zeileabfragen(DGVBestandsbuch.CurrentCell.RowIndex)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Copies the selected grid row into the edit fields one by one; a field whose cell cannot be
    ''' read is emptied without stopping the others.
    ''' </summary>
    Private Sub Zeileabfragen(ByVal Zeile As Integer)

        Try


            ' MerkID holds the view index here; the update and delete routines set it again from
            ' the ID cell.
            MerkID = mCM.Position

            Try
                ' ClickID becomes the record's ID, or 0 when it cannot be read.
                ClickID = DGVBestandsbuch.CurrentRow.Cells("ID").Value.ToString
            Catch ex As Exception
                ClickID = 0
            End Try
            Try
                ' Setting txtDatum also rewrites txtJahr through its ValueChanged handler. The
                ' explicit Jahr assignment below then wins. Mono: the date itself, as a text with
                ' time part shows today.
                txtDatum.Value = DGVBestandsbuch.CurrentRow.Cells("Datum").Value
            Catch ex As Exception
                txtDatum.Text = ""
            End Try
            Try
                ComboVolk.Text = DGVBestandsbuch.CurrentRow.Cells("Beutenkennung").Value.ToString
            Catch ex As Exception
                ComboVolk.Text = ""
            End Try
            Try
                txtStand.Text = DGVBestandsbuch.CurrentRow.Cells("Stand").Value.ToString
            Catch ex As Exception
                txtStand.Text = ""
            End Try
            Try
                txtJahr.Text = DGVBestandsbuch.CurrentRow.Cells("Jahr").Value.ToString
            Catch ex As Exception
                txtJahr.Text = ""
            End Try

            Try
                txtMengeneinheit.Text = DGVBestandsbuch.CurrentRow.Cells("Mengeneinheit").Value.ToString
            Catch ex As Exception
                txtMengeneinheit.Text = ""
            End Try
            Try
                txtMenge.Text = DGVBestandsbuch.CurrentRow.Cells("Menge").Value.ToString
            Catch ex As Exception
                txtMenge.Text = ""
            End Try
            Try
                txtMedikament.Text = DGVBestandsbuch.CurrentRow.Cells("Medikament").Value.ToString
            Catch ex As Exception
                txtMedikament.Text = ""
            End Try
            Try
                txtBehandlungText.Text = DGVBestandsbuch.CurrentRow.Cells("Behandlung").Value.ToString
            Catch ex As Exception
                txtBehandlungText.Text = ""
            End Try
            Try
                txtKostenAnwendung.Text = DGVBestandsbuch.CurrentRow.Cells("KostenAnwendung").Value.ToString
            Catch ex As Exception
                txtKostenAnwendung.Text = ""
            End Try
            Try
                txtKrankheit.Text = DGVBestandsbuch.CurrentRow.Cells("Krankheit").Value.ToString
            Catch ex As Exception
                txtKrankheit.Text = ""
            End Try
            Try
                txtBemerkung.Text = DGVBestandsbuch.CurrentRow.Cells("Bemerkung").Value.ToString
            Catch ex As Exception
                txtBemerkung.Text = ""
            End Try
            Try
                txtBelegNr.Text = DGVBestandsbuch.CurrentRow.Cells("BelegNr").Value.ToString
            Catch ex As Exception
                txtBelegNr.Text = ""
            End Try
            Try
                txtDatumAbgabe.Text = DGVBestandsbuch.CurrentRow.Cells("DatumAbgabe").Value.ToString
            Catch ex As Exception
                txtDatumAbgabe.Text = ""
            End Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hands the report over through shared values: SQL, orientation, table and report file are set
    ''' first and frmDrucken is shown afterwards. This report gets the rows sorted by date.
    ''' </summary>
    Private Sub Drucken_Bestandsbuch()

        If TabControl1.SelectedTab.Text = "Alle" Then

            SQL = "select * from StockKrankheiten order by datum"

        Else
            SQL = "select * from StockKrankheiten Where Jahr = " & CInt(TabControl1.SelectedTab.Text) & " order by datum"


        End If

        DruckAusrichtung = True
        DruckTabelle = "StockKrankheiten"
        DruckReport = "Report_BestandsbuchNeu.rdlc"

        frmDrucken.Show()

    End Sub

    ''' <summary>
    ''' Same hand-over as Drucken_Bestandsbuch, with the second report file and no sort order in the
    ''' query.
    ''' </summary>
    Private Sub Drucken_Bestandsbuch2()


        If TabControl1.SelectedTab.Text = "Alle" Then

            SQL = "select * from StockKrankheiten"

        Else
            SQL = "select * from StockKrankheiten Where Jahr = " & CInt(TabControl1.SelectedTab.Text)


        End If

        DruckAusrichtung = True
        DruckTabelle = "StockKrankheiten"
        DruckReport = "Report_BestandsbuchNEU2.rdlc"

        frmDrucken.Show()
    End Sub

    Private Sub Hilfe_aufrufen()

        HTMLHelp_ShowTopic("bestandsbuch.htm")

    End Sub

    ''' <summary>
    ''' F1 opens the same help page as the Help button.
    ''' </summary>
    Private Sub frmBestandsbuch_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0


            HTMLHelp_ShowTopic("bestandsbuch.htm")


        End If
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub


    Private Sub frmBestandsbuch_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono cancels the close when a bound field fails its validation; the form closes all the same.
        e.Cancel = False
        ' Saves the grid layout to the file that Bestandsbuch_anzeigen reads it from.
        myDGVSettingsKrankheit.WriteDGVSettings(myDGVSettingsKrankheit.GetBaseDirectory & "tableStockKrankheitEinzeln.xml")

        CloseMyConnect()

        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog

    End Sub
End Class
