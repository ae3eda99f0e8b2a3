' Keeps the filling records of table Abfuellnachweis: the selected tab picks a year or "Alle", the
' grid shows that list, and text boxes bound to BindingSourceAbfüllung show the current record.
' For a new record, the flag NEU is True. Combo selections then fill helper text boxes, and their
' change events work out kilograms, value, label numbers and the charge's remaining weight. Saving
' a new record writes the record, three stock rows and one label row, linked by AbfuellID and a
' shared booking text; deleting rebuilds those keys to remove them again. Reads go through mTA or
' the parameterised helper Tabelle, writes through Buchen, and after every save or delete the tab
' handler reloads the list.
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
Imports System.ComponentModel
Partial Public Class frmAbfüllung
    Inherits System.Windows.Forms.Form

#Region "DatenInDataGridView_Auflisten"
#Region "    FillDGVAbfüllung"
    ''' <summary>
    ''' Builds a fresh table adapter in mTA and rebinds the grid. When FillTable reports nothing,
    ''' the old binding stays, so the count and status below still describe the previously shown
    ''' list.
    ''' </summary>
    Public Sub FillDGVAbfüllung(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' The tab handler calls this with ("Jahr", year, True) for a year tab and with ("", "",
        ' False) for the "Alle" tab; the arguments are passed through unchanged.
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        Dim found As Boolean = mTA.FillTable()
        If found Then
            ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste, wirft das Neubinden; erst auf die erste Zeile.
            BindingSourceAbfüllung.Position = 0
            ' The adapter's BindingSource becomes the data source of BindingSourceAbfüllung, so
            ' grid and text boxes share one position; Drucken_Abfüllungen relies on this nesting
            ' when it casts DataSource back to a BindingSource.
            BindingSourceAbfüllung.DataSource = mTA.BindingSource
            DGVAbfüllung.DataSource = BindingSourceAbfüllung
        End If
        ' Labels can only be printed when the list holds at least one record; with zero records
        ' the button is disabled and the status shows the empty-list term.
        If BindingSourceAbfüllung.Count > 0 Then
            btnEtiketten.Enabled = True
            ToolStripStatusLabel1.Text = BindingSourceAbfüllung.Count & " " & GetTerm("abfuellung")
        Else
            btnEtiketten.Enabled = False
            ToolStripStatusLabel1.Text = GetTerm("keineabfuellung")
        End If
    End Sub
#End Region
#Region "    Grid_einrichten"
    ''' <summary>
    ''' Headers copy the texts of the form labels, so Set_Labels_Abfüllung must run first or the
    ''' grid gets untranslated headers. Every named column must exist in the bound table, because
    ''' Item returns Nothing for an unknown name and the next property access throws.
    ''' </summary>
    Private Sub Grid_einrichten()
        With DGVAbfüllung
            ' sichtbar 
            .Columns.Item("ID").Visible = False

            ' formatierungen
            .Columns.Item("Datum").Width = 70
            .Columns.Item("Datum").HeaderText = lblDatum.Text
            .Columns.Item("Jahr").Width = 40
            .Columns.Item("Jahr").HeaderText = lblJahr.Text
            .Columns.Item("SchleuderCharge").Width = 130
            .Columns.Item("SchleuderCharge").HeaderText = lblSchleudercharge.Text
            .Columns.Item("LoosNr").Width = 130
            .Columns.Item("LoosNr").HeaderText = lblLoos.Text
            .Columns.Item("NrVon").Width = 80
            .Columns.Item("NrVon").HeaderText = lblEtikettvon.Text
            .Columns.Item("NrBis").Width = 80
            .Columns.Item("NrBis").HeaderText = lblEtikettbis.Text
            .Columns.Item("Sorte").Width = 150
            .Columns.Item("Sorte").HeaderText = lblSorte.Text
            .Columns.Item("Menge").Width = 50
            .Columns.Item("Menge").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns.Item("Menge").HeaderText = lblAnzahl.Text
            .Columns.Item("Artikelnummer").Width = 80
            .Columns.Item("Artikelnummer").HeaderText = GetTerm("artikelnummer")
            .Columns.Item("ArtikelnummerSorte").Width = 80
            ' Both article-number columns get the same translated header.
            .Columns.Item("ArtikelnummerSorte").HeaderText = GetTerm("artikelnummer")
            .Columns.Item("Artikel").Width = 250
            .Columns.Item("Artikel").HeaderText = lblArtikel.Text
            .Columns.Item("Kg").Width = 40
            .Columns.Item("Kg").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns.Item("Kg").HeaderText = lblMengeKg.Text
            .Columns.Item("Prozent").Width = 50
            .Columns.Item("Prozent").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns.Item("Prozent").HeaderText = "%"
            ' The unit price is hidden in the grid and shown only through the bound
            ' txtEinzelpreis.
            .Columns.Item("Einzelpreis").Visible = False
            .Columns.Item("Wert").Width = 70
            .Columns.Item("Wert").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns.Item("Wert").HeaderText = GetTerm("wert")
            ' "c2" shows the value as currency with two decimals in the current culture.
            .Columns.Item("Wert").DefaultCellStyle.Format = "c2"
            .Columns.Item("Name").Width = 80
            .Columns.Item("Name").HeaderText = lblAbfüller.Text
            .Columns.Item("Stunden").Width = 35
            .Columns.Item("Stunden").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns.Item("Stunden").HeaderText = lblArbeitszeit.Text
        End With
        ' einstellungen temporärer tabelle laden (Spalten usw.)
        myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory() & "tableAbfüllung.xml")
    End Sub
#End Region
#Region "    Summe_berechnen"
    ''' <summary>
    ''' Walks the shared binding source from first to last record and sums Kg and Menge, skipping
    ''' null cells. Each move raises PositionChanged, so when NEU is False the position handler runs
    ''' once per row. The walk leaves the current position on the last record.
    ''' </summary>
    Private Sub Summe_berechnen()
        Dim summe As Single = 0
        Dim summeGlaeser As Integer = 0
        Dim summeKG As Single = 0
        ' Cleared first, so an empty list leaves both sum labels blank.
        lblSumme.Text = ""
        lblSummeGläser.Text = ""
        Dim AnzahlMessdaten As Integer = BindingSourceAbfüllung.Count
        If AnzahlMessdaten > 0 Then
            BindingSourceAbfüllung.MoveFirst()
            For x As Integer = 1 To AnzahlMessdaten
                If Not IsDBNull(BindingSourceAbfüllung.Current("Kg")) Then
                    summeKG = summeKG + CSng(BindingSourceAbfüllung.Current("Kg"))
                End If
                If Not IsDBNull(BindingSourceAbfüllung.Current("Menge")) Then
                    summeGlaeser = summeGlaeser + CInt(BindingSourceAbfüllung.Current("Menge"))
                End If
                BindingSourceAbfüllung.MoveNext()
            Next
            ' Example: rows with 12.5 and 24.75 Kg give 37.25, followed by the translated "sum in
            ' kg" term; the decimal sign follows the culture.
            lblSumme.Text = (Format(summeKG, "##.##")) & " : " & GetTerm("summeinkg")
            lblSummeGläser.Text = Format(summeGlaeser, "#####") & " : " & GetTerm("gr_honigbehaelter") & " " & GetTerm("abgefuellt")
        Else
            Exit Sub
        End If
    End Sub
#End Region
#Region "    TabControl1_SelectedIndexChanged"
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Label1 keeps the tab text; Drucken_Abfüllungen later uses it for the title and the year
        ' filter.
        Label1.Text = TabControl1.SelectedTab.Text
        ' Save and delete call this handler with Nothing arguments to reload the list of the tab
        ' that is already selected.
        If TabControl1.SelectedTab.Text = "Alle" Then
            FillDGVAbfüllung("Abfuellnachweis", "", "", False)
            Summe_berechnen()
        Else
            ' Any tab other than "Alle" must carry a number as its text, because CShort and CInt
            ' throw on anything else.
            AktuellesJahrAbfüllung = CShort(TabControl1.SelectedTab.Text)
            ClickID = CInt(TabControl1.SelectedTab.Text)
            ' Only year tabs store their index in Einstellungen; choosing "Alle" leaves the stored
            ' value unchanged.
            SQLStr = "UPDATE Einstellungen SET ActiveTabAbfüllung= '" & TabControl1.SelectedIndex & "'"
            execNQuery(SQLStr)
            FillDGVAbfüllung("Abfuellnachweis", "Jahr", CStr(AktuellesJahrAbfüllung), True)
            Summe_berechnen()
        End If
    End Sub
#End Region
#End Region
#Region "DatenInTextboxenVornehmen"
#Region "    Daten_Anbinden_Textfelder_Abfüllung"
    ''' <summary>
    ''' Clear comes before each Add because a control can hold only one binding per property; adding
    ''' a second binding to Text throws. Any exception is passed to Zentrale_Fehlerbehandlung with
    ''' its message.
    ''' </summary>
    Private Sub Daten_Anbinden_Textfelder_Abfüllung()
        Try
            txtID.DataBindings.Clear()
            ' formattingEnabled True makes the binding format and parse values such as dates and
            ' numbers with the current culture.
            txtID.DataBindings.Add(New Binding("Text", BindingSourceAbfüllung, "ID", True))
            txtDatum.DataBindings.Clear()
            txtDatum.DataBindings.Add(New Binding("Text", BindingSourceAbfüllung, "Datum", True))
            txtJahr.DataBindings.Clear()
            txtJahr.DataBindings.Add(New Binding("Text", BindingSourceAbfüllung, "Jahr", True))
            txtLoosNr.DataBindings.Clear()
            txtLoosNr.DataBindings.Add(New Binding("Text", BindingSourceAbfüllung, "LoosNr", True))
            txtNrvon.DataBindings.Clear()
            txtNrvon.DataBindings.Add(New Binding("Text", BindingSourceAbfüllung, "NrVon", True))
            txtNrbis.DataBindings.Clear()
            txtNrbis.DataBindings.Add(New Binding("Text", BindingSourceAbfüllung, "NrBis", True))
            txtSorte.DataBindings.Clear()
            txtSorte.DataBindings.Add(New Binding("Text", BindingSourceAbfüllung, "Sorte", True))
            txtArtikelBehaelter.DataBindings.Clear()
            txtArtikelBehaelter.DataBindings.Add(New Binding("Text", BindingSourceAbfüllung, "Artikel", True))
            txtMenge.DataBindings.Clear()
            txtMenge.DataBindings.Add(New Binding("Text", BindingSourceAbfüllung, "Menge", True))
            txtMengeKg.DataBindings.Clear()
            txtMengeKg.DataBindings.Add(New Binding("Text", BindingSourceAbfüllung, "Kg", True))
            txtWassergehalt.DataBindings.Clear()
            txtWassergehalt.DataBindings.Add(New Binding("Text", BindingSourceAbfüllung, "Prozent", True))
            txtEinzelpreis.DataBindings.Clear()
            txtEinzelpreis.DataBindings.Add(New Binding("Text", BindingSourceAbfüllung, "Einzelpreis", True))
            txtAbfüller.DataBindings.Clear()
            txtAbfüller.DataBindings.Add(New Binding("Text", BindingSourceAbfüllung, "Name", True))
            txtStunden.DataBindings.Clear()
            txtStunden.DataBindings.Add(New Binding("Text", BindingSourceAbfüllung, "Stunden", True))
        Catch ex As Exception
            Zentrale_Fehlerbehandlung("Daten_Anbinden_Textfelder_Abfüllung", ErrorToString, "")
        End Try
    End Sub
#End Region
#Region "    Set_Labels_Abfüllung"
    ''' <summary>
    ''' Must run before Grid_einrichten, which copies these texts into the grid headers.
    ''' </summary>
    Private Sub Set_Labels_Abfüllung()
        lblDatum.Text = GetTerm("datum")
        lblJahr.Text = GetTerm("jahr")
        lblLoos.Text = GetTerm("loos")
        lblEtikettvon.Text = GetTerm("nrvon")
        lblEtikettbis.Text = GetTerm("nrbis")
        lblSorte.Text = GetTerm("sorte")
        lblAnzahl.Text = GetTerm("mengestck")
        lblArtikel.Text = GetTerm("artikel") & " " & GetTerm("gr_honigbehaelter")
        lblArtikel2.Text = GetTerm("artikel") & " " & GetTerm("fertigprodukt")
        lblMengeKg.Text = GetTerm("mengeinkg")
        lblWassergehalt.Text = GetTerm("wassergehalt")
        lblAbfüller.Text = GetTerm("anwender")
        lblWert.Text = GetTerm("wert")
        lblPreisje.Text = GetTerm("verkaufspreis")
        lblPreisjeEH.Text = GetTerm("preisje")
        lblMengeKg.Text = GetTerm("mengeinkg")
        lblSumme.Text = GetTerm("summeinkg")
        lblMengeneinheit.Text = GetTerm("mengeneinheit")
        lblArbeitszeit.Text = GetTerm("arbeitszeit")
        lblSchleudercharge.Text = GetTerm("charge")
        ' These copies must come after the labels they read have been set, so the order of the
        ' lines matters.
        lblGewichtCharge.Text = lblMengeKg.Text
        lblSorteCharge.Text = lblSorte.Text
        GroupLose.Text = lblSchleudercharge.Text
    End Sub
#End Region
#End Region
#Region "    Textfelder_leeren"
    ''' <summary>
    ''' Prepares the form for a new record. The fields are reset before NEU turns True, so the
    ''' NEU-gated handlers (such as Abfüllung_rechnen) ignore these resets. Charge_Rest is not gated
    ''' and still runs when txtMengeKg is set.
    ''' </summary>
    Private Sub Textfelder_leeren()
        btnEtiketten.Visible = False
        ' VB turns the date into text; because Today has a midnight time, only the date part is
        ' shown.
        txtDatum.Text = DateTime.Today
        txtJahr.Text = DateTime.Today.Year
        txtNrvon.Text = "0"
        txtNrbis.Text = "0"
        txtMenge.Text = "0"
        txtMengeKg.Text = "0"
        txtWassergehalt.Text = "0"
        txtAbfüller.Text = ""
        txtWert.Text = "0"
        NEU = True
        ' Reloads the charges; this must happen before the lot number below reads the combo text.
        Combo_Einlesen_SchleuderCharge()
        ' Uses the Schleudercharge combo text of the list just loaded. Example: charge "A3" gives
        ' "A3 - " followed by the current year.
        txtLoosNr.Text = txtSchleudercharge.Text & " - " & txtJahr.Text
        ' A second "new" is blocked, saving is allowed, and Delete stays off until an existing
        ' record is selected.
        Control_Neu_Button(False)
        Control_Save_Button(True)
        Control_Delete_Button(False)
        ' NEU is already True here, so the label range is calculated from the last label row of
        ' the selected sort.
        Etiketten_Nummern_Berechnen()
        Text_Check(Me.Controls, NEU)
    End Sub
#End Region
#Region "    Etiketten_Nummern_Berechnen"
    ''' <summary>
    ''' Despite its name, this handler is wired to LostFocus, so the range is recalculated when the
    ''' user leaves the sort field.
    ''' </summary>
    Private Sub txtSorte_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSorte.LostFocus
        Etiketten_Nummern_Berechnen()
    End Sub
    ''' <summary>
    ''' Runs only for a new run (NEU). NrVon becomes the last label's NrBis plus one, and NrBis
    ''' becomes NrVon plus Menge minus one. Example: last NrBis 120 and Menge 24 give NrVon 121 and NrBis 144.
    ''' </summary>
    Private Sub Etiketten_Nummern_Berechnen()
        If NEU Then
            Dim nVonn As Integer
            Dim Mengee As Integer
            Try
                Dim irgendwas As DataTable
                Dim findeMeinGlas As DataSet
                Dim nVon As Integer
                Dim Menge As Integer
                Dim nbis As Integer

                ' Loads every label row of the selected sort ID, ordered by ID, so the last row
                ' counts as the latest range. An empty or non-numeric txtSorteID makes CInt throw,
                ' and the Catch starts numbering at 1.
                SQL = "select * from Etiketten  WHERE SORTEID = " & CInt(txtSorteID.Text) & " Order by ID"
                Debug.Print(SQL)
                la = New OleDbDataAdapter(SQL, mCnnStr)
                mCnn.Open()
                findeMeinGlas = New DataSet()
                Try
                    ' Finally closes mCnn even when Fill throws, and the exception then continues
                    ' to the outer Catch.
                    la.Fill(findeMeinGlas, "Etiketten")
                Finally
                    mCnn.Close()
                End Try
                irgendwas = findeMeinGlas.Tables("Etiketten")
                BSDIB.DataSource = irgendwas
                ' On an empty table Current is Nothing. The next line then throws, as it also does
                ' for a null Nrbis, and the Catch restarts numbering at 1.
                BSDIB.MoveLast()
                txtNrvon.Text = BSDIB.Current("Nrbis") + 1
                ' A positive Menge gives an inclusive range of Menge labels; a Menge of 0 gives
                ' NrBis equal to NrVon, e.g. NrVon 121 and Menge 0 give NrBis 121.
                If CDbl(txtMenge.Text) > 0 Then
                    nVon = CInt(txtNrvon.Text)
                    Menge = CInt(txtMenge.Text)
                    txtNrbis.Text = (nVon + Menge - 1).ToString
                Else
                    nVonn = CInt(txtNrvon.Text)
                    Mengee = CInt(txtMenge.Text)
                    txtNrbis.Text = (nVonn + Mengee).ToString
                End If
            Catch ex As Exception
                ' Example: no earlier labels and Menge 24 give 1 to 24. If txtMenge is not
                ' numeric, the CInt here throws out of the Catch to the caller.
                txtNrvon.Text = "1"
                nVonn = CInt(txtNrvon.Text)
                Mengee = CInt(txtMenge.Text)
                txtNrbis.Text = (nVonn + Mengee - 1).ToString
            End Try
        End If
    End Sub

#End Region

#Region "    Fertigartikel_holen"

    ''' <summary>
    ''' Looks up the description of the current record's article number in table Artikel and puts it
    ''' into the finished-product combo. Any error, such as no current row, a null number or no
    ''' matching article, is swallowed and leaves the old text.
    ''' </summary>
    Private Sub Fertigartikel_holen()
        Try
            Dim lt As DataTable
            Dim fa As DataSet
            Dim anum As String = BindingSourceAbfüllung.Current("Artikelnummer")
            SQL = "select Artikelbezeichnung1,artikelnummer  from Artikel  WHERE Artikelnummer = " & MyString(anum)
            la = New OleDbDataAdapter(SQL, mCnnStr)
            mCnn.Open()
            fa = New DataSet()
            Try
                la.Fill(fa, "Artikel")
            Finally
                mCnn.Close()
            End Try
            lt = fa.Tables("Artikel")
            BSAnzeige.DataSource = lt
            txtArtikelFertigprodukt.Text = BSAnzeige.Current("Artikelbezeichnung1")
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

#End Region

#Region "Einlesen, Speichern, Löschen, Listen"
    ''' <summary>
    ''' Same pattern as FillDGVAbfüllung, but the result goes into BSMyAdress; when FillTable finds
    ''' nothing, the previous data source stays.
    ''' </summary>
    Private Sub GetMe(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then BSMyAdress.DataSource = mTA.BindingSource
    End Sub

    ''' <summary>
    ''' Runs a select with positional "?" parameters. OleDb matches them by order only, so Werte
    ''' must follow the order of the question marks. Fill opens and closes the new connection
    ''' itself, and a query without rows returns a table with columns but no rows.
    ''' </summary>
    Private Function Tabelle(ByVal Befehl As String, ByVal ParamArray Werte() As Object) As DataTable
        Dim cmd As New OleDbCommand(Befehl, New OleDbConnection(mCnnStr))
        ' AddWithValue takes the OleDb type from the .NET type of each value, so text box contents
        ' go in as strings and Val results as numbers.
        For Each w In Werte : cmd.Parameters.AddWithValue("?", w) : Next
        Dim ds As New DataSet
        Call New OleDbDataAdapter(cmd).Fill(ds, "T")
        Return ds.Tables("T")
    End Function

    ''' <summary>
    ''' Executes an INSERT, UPDATE or DELETE with the same positional parameters on a connection of
    ''' its own.
    ''' </summary>
    Private Sub Buchen(ByVal Befehl As String, ByVal ParamArray Werte() As Object)
        Dim c As New OleDbConnection(mCnnStr), cmd As New OleDbCommand(Befehl, c)
        For Each w In Werte : cmd.Parameters.AddWithValue("?", w) : Next
        c.Open()
        cmd.ExecuteNonQuery()
        c.Close()
    End Sub

    ' Artikel einer Gruppe (0 Behälter, 1 Sorten, 3 Fertigprodukte) in eine Combo; die Textfelder folgen der Auswahl
    Private Sub Combo_Artikel(ByVal Gruppe As String, ByVal BS As BindingSource, ByVal Combo As ComboBox, ByVal ParamArray Felder() As Object)
        ' Felder holds pairs of control and column name: even indexes are controls and odd indexes
        ' are columns. An odd count makes Felder(i + 1) run past the end.
        BS.DataSource = Tabelle("select * from Artikel WHERE Artikelgruppe=? Order by Artikelnummer", Gruppe)
        Combo.DataSource = BS
        Combo.DisplayMember = "Artikelbezeichnung1"
        ' The value member is also the description, so SelectedValue returns the description text,
        ' not the article number.
        Combo.ValueMember = "Artikelbezeichnung1"
        For i = 0 To Felder.Length - 1 Step 2
            Felder(i).DataBindings.Clear()
            Felder(i).DataBindings.Add(New Binding("Text", BS, Felder(i + 1), True))
        Next
    End Sub

    Private Sub Combo_Einlesen_Honigsorte()
        ' Combo and text boxes share BindingSourceSorte, so picking a sort moves txtSorteID with
        ' it, and Etiketten_Nummern_Berechnen reads that ID.
        Combo_Artikel("1", BindingSourceSorte, txtSorte, txtSorteID, "ID", txtArtikelNummerSorte, "Artikelnummer")
    End Sub

    Private Sub Combo_Einlesen_Artikel_Behaelter()
        ' Selecting a container updates its number, price and content per unit; a change of
        ' txtMengenhilfe starts Abfüllung_rechnen.
        Combo_Artikel("0", BindingSourceArtikel, txtArtikelBehaelter, txtArtikelnummer2Behaelter, "Artikelnummer", txtVerkaufspreishilfe, "Verkaufspreis", txtMengenhilfe, "MengeJeEH")
    End Sub

    Private Sub Combo_Einlesen_Artikel_Fertigprodukt()
        ' Price and content per unit of the finished product land in txtVerkaufspreishilfe2 and
        ' txtMengenhilfe2, whose change events drive the unit price, kilograms and value.
        Combo_Artikel("3", BSArtikel_Fertigprodukt, txtArtikelFertigprodukt, txtArtikelNummerFertig, "Artikelnummer", txtVerkaufspreishilfe2, "Verkaufspreis", txtMengenhilfe2, "MengeJeEH")
    End Sub

    ' Die Chargen aus Schleuderung; Kg, Sorte und ID der gewählten Charge in die Hilfsfelder
    Private Sub Combo_Einlesen_SchleuderCharge()
        txtSchleudercharge.DataSource = Nothing ' Mono: die Combo liest beim nächsten "Neu" ihre alten Einträge sonst mit der Spalte der neuen Tabelle
        ' Every new record reloads all rows of Schleuderung, ordered by ID.
        BindingSourceSchleuderCharge.DataSource = Tabelle("select * from Schleuderung Order by ID")
        txtSchleudercharge.DataSource = BindingSourceSchleuderCharge
        txtSchleudercharge.DisplayMember = "Charge"
        ' The bindings are cleared before they are added again, because this runs for every new
        ' record and a second Text binding would throw.
        For Each f In New Control() {txtSchleuderID, txtSchleuderKg, txtSchleudersorte}
            f.DataBindings.Clear()
        Next
        txtSchleuderID.DataBindings.Add("Text", BindingSourceSchleuderCharge, "ID")
        ' A change of the bound Kg starts Charge_Rest, and a change of the bound sort starts the
        ' preselection of the matching sort.
        txtSchleuderKg.DataBindings.Add("Text", BindingSourceSchleuderCharge, "Kg")
        txtSchleudersorte.DataBindings.Add("Text", BindingSourceSchleuderCharge, "Sorte")
    End Sub

    ' Menge (Stück) x Inhalt je Glas des Fertigprodukts (Gramm oder Kg) = Kg; Menge x Preis = Wert
    Private Sub Abfüllung_rechnen(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMenge.TextChanged, txtMengenhilfe.TextChanged, txtMengenhilfe2.TextChanged
        ' Works only while a new record is entered and at least one finished product is loaded,
        ' because it reads Current of BSArtikel_Fertigprodukt.
        If Not NEU Or BSArtikel_Fertigprodukt.Count = 0 Then Exit Sub
        ' Commas become points because Val reads only the point as decimal sign. Val stops at the
        ' first character it cannot read and returns 0 for empty text.
        Dim Inhalt As Single = Val(Replace(txtMengenhilfe2.Text, ",", "."))
        ' A unit that begins with "g" or "G" means grams; any other unit counts as kilograms.
        ' Example: content 500 with unit "g" gives 0.5, and Menge 24 then gives 12 kg.
        If LCase(Mid(BSArtikel_Fertigprodukt.Current("Mengeneinheit").ToString, 1, 1)) = "g" Then Inhalt /= 1000
        ' Setting txtMengeKg raises its TextChanged, which recalculates the charge's remainder.
        txtMengeKg.Text = Val(txtMenge.Text) * Inhalt
        ' Example: Menge 24 at a unit price of 5.5 gives a value of 132.
        txtWert.Text = Val(txtMenge.Text) * Val(Replace(txtEinzelpreis.Text, ",", "."))
        ' Menge also fixes NrBis, so the label range is recalculated.
        Etiketten_Nummern_Berechnen()
    End Sub

    Private Sub txtVerkaufspreishilfe2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVerkaufspreishilfe2.TextChanged
        If Not NEU Then Exit Sub
        ' Only new records take over the current sales price; stored records keep the price they
        ' were saved with.
        txtEinzelpreis.Text = txtVerkaufspreishilfe2.Text
        Abfüllung_rechnen(sender, e)
    End Sub

    ' Rest der Charge: Schleudermenge - alle Abfüllungen der Charge - diese Abfüllung
    Private Sub Charge_Rest(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSchleuderKg.TextChanged, txtMengeKg.TextChanged
        ' Sums Kg of all stored fillings of the selected charge; without matching rows SUM returns
        ' DBNull, which counts as 0.
        Dim Abgefuellt As Object = Tabelle("select SUM(Kg) from Abfuellnachweis WHERE SchleuderCharge=?", txtSchleudercharge.Text).Rows(0)(0)
        ' A new record is not yet stored, so its kilograms are subtracted separately; a stored
        ' record is already part of the sum. Example: charge 100 kg, stored 60, new 12 gives a
        ' rest of 28.
        Dim Rest As Single = Val(Replace(txtSchleuderKg.Text, ",", ".")) - If(IsDBNull(Abgefuellt), 0, CDbl(Abgefuellt)) - If(NEU, Val(Replace(txtMengeKg.Text, ",", ".")), 0)
        txtChargeTotal.Text = Rest
        ' The box is checked once the charge is used up, that is when the rest is 0 or less.
        chkabgefüllt.Checked = Rest <= 0
    End Sub

    ' Die Sorte der Charge vorwählen
    Private Sub txtSchleudersorte_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSchleudersorte.TextChanged
        ' Matches by description, so the charge's Sorte text must equal a sort's
        ' Artikelbezeichnung1.
        If NEU And BindingSourceSorte.Count > 0 Then BindingSourceSorte.Position = BindingSourceSorte.Find("Artikelbezeichnung1", txtSchleudersorte.Text)
    End Sub

    Private Sub txtSchleudercharge_Focus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSchleudercharge.GotFocus, txtSchleudercharge.LostFocus
        ' Runs on entering and on leaving the combo, so a changed charge renews the lot number
        ' before saving.
        If NEU Then txtLoosNr.Text = txtSchleudercharge.Text & " - " & txtJahr.Text
    End Sub

    ' Das Fertigprodukt bringt aus den Vorgaben Sorte und Behälter mit
    ' Mono: TextChanged der Combo kommt, bevor die Auswahl die Liste bewegt; daher erst beim Positionswechsel.
    Private Sub txtArtikelFertigprodukt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BSArtikel_Fertigprodukt.PositionChanged
        If Not NEU Or BSArtikel_Fertigprodukt.Count = 0 Then Exit Sub
        ' Reads the preset sort and container for the chosen finished product; without a preset
        ' row both selections stay as they are.
        BSVorgabe.DataSource = Tabelle("select * from ArtikelVorgabenFertigprodukte WHERE ArtikelNrFertig=?", BSArtikel_Fertigprodukt.Current("Artikelnummer").ToString)
        If BSVorgabe.Count = 0 Then Exit Sub
        ' Moving these binding sources also moves their bound helper fields, and the sort move
        ' changes txtSorteID for the label numbering.
        BindingSourceSorte.Position = BindingSourceSorte.Find("Artikelnummer", BSVorgabe.Current("ArtikelNrSorte"))
        BindingSourceArtikel.Position = BindingSourceArtikel.Find("Artikelnummer", BSVorgabe.Current("ArtikelNrBehaelter"))
    End Sub

    Private Sub BindingSourceAbfüllung_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingSourceAbfüllung.PositionChanged, DGVAbfüllung.CellClick, DGVAbfüllung.SelectionChanged
        ' Mono: PositionChanged kommt schon in InitializeComponent, ohne Datensatz
        If NEU OrElse Not (BindingSourceAbfüllung.Position >= 0 And BindingSourceAbfüllung.Position < BindingSourceAbfüllung.Count) Then Exit Sub
        ' The handler is also wired to grid CellClick and SelectionChanged, so one click can run
        ' the lookup several times. Enabling Delete marks that an existing record is selected.
        Fertigartikel_holen()
        Control_Delete_Button(True)
    End Sub

    Private Sub btnEtiketten_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEtiketten.Click
        Etiketten_aufrufen()
    End Sub

    ' Neue Abfüllung: Nachweis, Lager (Honig und Behälter ab, Fertigprodukt zu) und Etiketten-Abgang; sonst nur die Angaben ändern
    Private Sub Neue_Abfüllung_speichern()
        ' Val stops at a comma, so "24,5" gives 24; Kg below replaces the comma first.
        Dim Menge As Integer = Val(txtMenge.Text)
        Dim Kg As Single = Val(Replace(txtMengeKg.Text, ",", "."))
        ' Editing a stored record changes only date, lot, water content, person and hours.
        ' Amounts, articles, labels and stock rows keep their values from the first save.
        If Not NEU Then
            If BindingSourceAbfüllung.Count = 0 Then Exit Sub
            AbfuellID = BindingSourceAbfüllung.Current("ID")
            ' The parameter order matches the question marks, with the ID last for the WHERE
            ' clause.
            Buchen("UPDATE Abfuellnachweis SET Datum=?, LoosNr=?, Prozent=?, Name=?, Stunden=? WHERE ID=?", txtDatum.Text, txtLoosNr.Text, _
                   Val(Replace(txtWassergehalt.Text, ",", ".")), txtAbfüller.Text, Val(Replace(txtStunden.Text, ",", ".")), AbfuellID)
        Else
            ' A new record needs a charge, a finished product, a container list and a positive
            ' Menge; otherwise the message below names these fields and nothing is written.
            If BindingSourceSchleuderCharge.Count = 0 Or BSArtikel_Fertigprodukt.Count = 0 Or BindingSourceArtikel.Count = 0 Or Menge <= 0 Then
                MessageBox.Show(lblSchleudercharge.Text & ", " & lblArtikel.Text & ", " & lblArtikel2.Text & ", " & lblAnzahl.Text & " ?", GetTerm("hinweis"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Make_My_New_Id()
            ' AbfuellID keeps this ID, because the next Make_My_New_Id calls (also inside
            ' Lager_buchen) overwrite MyNewID.
            AbfuellID = MyNewID
            ' CDate throws on a date it cannot parse, before any row has been written.
            Dim Jahr As Integer = CDate(txtDatum.Text).Year
            ' Eighteen columns and eighteen parameters, in the same order.
            Buchen("INSERT INTO Abfuellnachweis (ID,Datum,Jahr,SchleuderCharge,LoosNr,NrVon,NrBis,Sorte,Menge,Artikelnummer,ArtikelnummerSorte,Artikel,Kg,Prozent,Einzelpreis,Wert,Name,Stunden) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", _
                   AbfuellID, txtDatum.Text, Jahr, txtSchleudercharge.Text, txtLoosNr.Text, Val(txtNrvon.Text), Val(txtNrbis.Text), txtSorte.Text, Menge, txtArtikelNummerFertig.Text, _
                   txtArtikelNummerSorte.Text, txtArtikelBehaelter.Text, Kg, Val(Replace(txtWassergehalt.Text, ",", ".")), Val(Replace(txtEinzelpreis.Text, ",", ".")), _
                   Val(Replace(txtWert.Text, ",", ".")), txtAbfüller.Text, Val(Replace(txtStunden.Text, ",", ".")))
            ' The booking text is cut to 50 characters, e.g. the translated term, then "A3 - X
            ' #57" for lot "A3 - X" and ID 57. Abfüllung_löschen rebuilds exactly this expression
            ' to find the stock rows, so both must stay identical.
            Dim Buchtext As String = Mid(GetTerm("abfuellung") & " " & txtLoosNr.Text & " #" & AbfuellID, 1, 50)
            ' Example with Menge 24 and 12 kg: the sort (group 1) loses 12, the container (group
            ' 0) loses 24, and the finished product (group 3) gains 24.
            Lager_buchen("1", txtArtikelNummerSorte.Text, txtSorte.Text, Buchtext, 0, Kg)
            Lager_buchen("0", txtArtikelnummer2Behaelter.Text, txtArtikelBehaelter.Text, Buchtext, 0, Menge)
            Lager_buchen("3", txtArtikelNummerFertig.Text, txtArtikelFertigprodukt.Text, Buchtext, Menge, 0)
            Make_My_New_Id()
            ' MengeZu is fixed at 0 and MengeAb is Menge; AbfuellID links the label row to the
            ' record so that deleting can find it.
            Buchen("INSERT INTO Etiketten (ID,Datum,Jahr,SorteID,Sorte,MengeZu,MengeAb,AbfuellID,NrVon,NrBis,LosNr,Charge,Name,Bemerkung) VALUES (?,?,?,?,?,0,?,?,?,?,?,?,?,?)", _
                   MyNewID, txtDatum.Text, Jahr, Val(txtSorteID.Text), txtSorte.Text, Menge, AbfuellID, Val(txtNrvon.Text), Val(txtNrbis.Text), txtLoosNr.Text, txtSchleudercharge.Text, txtAbfüller.Text, GetTerm("abfuellung"))
        End If
        ' NEU is cleared before the reload, so the position handler runs again for stored records.
        ' The reload reads the current tab, and Find then selects the saved record by its ID.
        NEU = False
        TabControl1_SelectedIndexChanged(Nothing, Nothing)
        BindingSourceAbfüllung.Position = BindingSourceAbfüllung.Find("ID", AbfuellID)
        Control_Neu_Button(True)
        Control_Save_Button(True)
        Text_Check(Me.Controls, NEU)
    End Sub

    Private Sub Lager_buchen(ByVal Gruppe As String, ByVal Nummer As String, ByVal Bezeichnung As String, ByVal Buchtext As String, ByVal Zugang As Single, ByVal Abgang As Single)
        Make_My_New_Id()
        ' Each stock row gets its own ID, and its date comes from txtDatum. Gruppe uses the same
        ' Artikelgruppe codes as the combos.
        Buchen("INSERT INTO Lager (ID,Artikelgruppe,Artikelnummer,Bezeichnung,Buchtext,Zugang,Abgang,Datum) VALUES (?,?,?,?,?,?,?,?)", MyNewID, Gruppe, Nummer, Bezeichnung, Buchtext, Zugang, Abgang, txtDatum.Text)
    End Sub

    ' Löscht die Abfüllung mit ihren Lager- und Etikettenbuchungen
    Private Sub Abfüllung_löschen()
        If BindingSourceAbfüllung.Count = 0 Then Exit Sub
        Dim r As DataRowView = BindingSourceAbfüllung.Current
        ' The confirmation shows date, lot, quantity times article, and sort of the current
        ' record.
        msg = GetTerm("datensatzloeschen") & vbLf & vbLf & r("Datum") & "  " & r("LoosNr") & vbLf & r("Menge") & " x " & r("Artikel") & "  " & r("Sorte")
        If MessageBox.Show(msg, GetMessage("msgpositioncancel"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        ' Removes the record, its label rows through AbfuellID, and its stock rows through the
        ' rebuilt booking text.
        Buchen("DELETE FROM Abfuellnachweis WHERE ID=?", r("ID"))
        Buchen("DELETE FROM Etiketten WHERE AbfuellID=?", r("ID"))
        ' The text is rebuilt from the current LoosNr and ID, so stock rows are found only while
        ' LoosNr still equals the value used when the record was saved.
        Buchen("DELETE FROM Lager WHERE Buchtext=?", Mid(GetTerm("abfuellung") & " " & r("LoosNr") & " #" & r("ID"), 1, 50))
        TabControl1_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    ' Liste 1: die Abfüllungen des Tabs; Liste 2: Summen je Sorte und Fertigprodukt. Ausgabe nach Excel (MyExcelPath)
    Private Sub Drucken_Abfüllungen(ByVal Liste As Short)
        Dim dt As DataTable
        If Liste = 1 Then
            ' Takes the DataTable behind the nested binding sources, so list 1 holds the current
            ' tab's rows. DefaultView.ToTable(False, ...) keeps every row and only the named
            ' columns, in this order.
            dt = CType(BindingSourceAbfüllung.DataSource, BindingSource).DataSource
            dt = dt.DefaultView.ToTable(False, "Datum", "SchleuderCharge", "LoosNr", "NrVon", "NrBis", "Sorte", "Menge", "Artikel", "Kg", "Prozent", "Wert", "Name", "Stunden")
        Else
            ' With tab "Alle", Val gives 0 but the second condition is true, so all years are
            ' summed. For a year tab the second condition is false, and Jahr filters.
            dt = Tabelle("select Sorte, Artikelnummer, SUM(Menge) AS Menge, SUM(Kg) AS Kg, SUM(Wert) AS Wert from Abfuellnachweis" & _
                         " WHERE Jahr=? OR ?='Alle' GROUP BY Sorte, Artikelnummer Order by Sorte", Val(Label1.Text), Label1.Text)
        End If
        ' Example: list 2 is written as "Abfuellung2.xls" in MyExcelPath; CreateDirectory does
        ' nothing when the folder already exists.
        Dim datei As String = MyExcelPath & "Abfuellung" & Liste & ".xls"
        My.Computer.FileSystem.CreateDirectory(MyExcelPath)
        ' Late-bound Excel automation, which needs Excel installed on the machine.
        xlApp = CreateObject("Excel.Application")
        xlBook = xlApp.Workbooks.Add()
        xlSheet = xlBook.Worksheets(1)
        ' Row 1 holds the title, row 2 the column names, and data row z goes to sheet row z + 3;
        ' every value is written as text.
        xlSheet.Cells(1, 1) = GetTerm("abfuellung") & " " & Label1.Text & " - " & GetTerm("printlist") & "-" & Liste
        For c = 0 To dt.Columns.Count - 1
            xlSheet.Cells(2, c + 1) = dt.Columns(c).ColumnName
            For z = 0 To dt.Rows.Count - 1
                xlSheet.Cells(z + 3, c + 1) = dt.Rows(z)(c).ToString
            Next
        Next
        xlSheet.SaveAs(datei)
        ' After saving, Excel becomes visible with the workbook open for the user.
        xlSheet.Application.Visible = True
    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("abfuellung.htm")
    End Sub

    Private Sub frmAbfüllung_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stores the grid's column settings in the same file that Grid_einrichten reads.
        myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory() & "tableAbfüllung.xml")
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
#End Region

End Class
