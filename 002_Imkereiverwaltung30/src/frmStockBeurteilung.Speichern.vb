Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports Imkereiverwaltung_3._0.modHelpSystem

Partial Public Class frmStockBeurteilung

    ' Noten in der Reihenfolge der PruefWichtungen (ID 1 bis 19) mit ihrer Spalte in Stockbeurteilung
    Private Noten As Object(,)

    Private Sub Noten_festlegen()
        ' Columns 0 to 3 of each row hold the grade text box, its Stockbeurteilung column name,
        ' the checkbox that puts the trait into the test, and its weighting text box. Wichtung_ein
        ' and btnSaveWichtung_Click pair row i with PruefWichtungen ID i + 1, so reordering rows
        ' changes which weighting each trait gets.
        Noten = {{txtSanftmut, "Sanftmut", chksanftmut, txtWichtungSanftmut}, {txtSchwarmneigung, "Schwarmneigung", chkschwarm, txtWichtungSchwarm},
                {txtVolksstärke, "Volksstärke", chkvolksstaerke, txtWichtungVolksstaerke}, {txtBelagert, "WabenBelagert", chkwabenbelagert, txtWichtungWabenbelagert},
                {txtWabenBrut, "WabenBrut", chkwabenBrut, txtWichtungBrut}, {txtWabensitz, "Wabensitz", chkwabensitz, txtWichtungWabensitz},
                {txtWabenbau, "Wabenbau", chkwabenbau, txtWichtungWabenbau}, {txtWabenstetigkeit, "Wabenstetigkeit", chkwabenstetigkeit, txtWichtungWabenStetigkeit},
                {txtWirrbau, "Wirrbau", chkwirrbau, txtWichtungWirrbau}, {txtVitalitätBienen, "VitalitätBienen", chkVitalitätBienen, txtWichtungVitalBienen},
                {txtVitalitätBrut, "VitalitätBrut", chkvitalitaetbrut, txtWichtungVitalBrut}, {txtWinterfestigkeit, "Winterfestigkeit", chkWinter, txtWichtungWinter},
                {txtFrühjahrsentwicklung, "Frühjahrsentwicklung", chkFruehjahr, txtWichtungFruehjahr}, {txtFruchtbarkeit, "Fruchtbarkeit", chkFruchtbarkeit, txtWichtungFruchtbarkeit},
                {txtPolleneintrag, "Polleneintrag", chkPolleneintrag, txtWichtungPollen}, {txtPropolis, "Propolis", chkPropolis, txtWichtungPropolis},
                {txtWachsertrag, "Wachs", chkWachs, txtWichtungWachs}, {txtVarroa, "Varroa", chkvarroa, txtWichtungVarroa},
                {txtHonigernte, "Honigernte", chkHonig, txtWichtungHonig}}
    End Sub

#Region " Daten holen "
    Private Sub Tabelle_an(ByVal BS As BindingSource, ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' mTA is a form field, so each call replaces the adapter kept from the previous call. Only
        ' the last adapter filled stays reachable through mTA.
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, Data.ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        ' The adapter is made writable so that edits through the bound grid can be written back.
        mTA.ReadOnly = False
        ' If FillTable fails, the binding source keeps its previous data source and the form shows
        ' the old rows.
        If mTA.FillTable() Then BS.DataSource = mTA.BindingSource
    End Sub

    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        Tabelle_an(BSEinstellungen, Tabelle, IDCode, Clickcode, Alle)
    End Sub

    Private Sub FillMe(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        Tabelle_an(BSMyAdress, Tabelle, IDCode, Clickcode, Alle)
    End Sub

    Private Sub FillUrteil(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        BSBeurteilung.Position = 0   ' Mono: hinter dem Ende der kürzeren Liste wirft das Neubinden; erst auf die erste Zeile
        Tabelle_an(BSBeurteilung, Tabelle, IDCode, Clickcode, Alle)
        ' The label shows how many assessments were loaded for the colony; with Option Strict Off
        ' the count is converted to text.
        lblAnzahlBewertung.Text = BSBeurteilung.Count
    End Sub

    Private Sub FillZuchtbuch(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        Tabelle_an(BSZuchtbuch, Tabelle, IDCode, Clickcode, Alle)
    End Sub

    Private Function Tabelle_holen(ByVal SQLText As String, ByVal ParamArray Werte() As Object) As DataTable
        ' Each call gets its own connection built from mCnnStr. Fill opens a closed connection
        ' itself and closes it again afterwards.
        Dim cmd As New OleDbCommand(SQLText, New OleDbConnection(mCnnStr))
        For Each Wert In Werte
            ' OleDb binds "?" placeholders by position, not by name. The values must therefore
            ' come in the same order as the placeholders in SQLText.
            cmd.Parameters.AddWithValue("?", Wert)
        Next
        Dim ds As New DataSet
        la = New OleDbDataAdapter(cmd)
        ' The result is filled into a table named T in a new DataSet and returned alone.
        la.Fill(ds, "T")
        Return ds.Tables("T")
    End Function

    Public Sub PruefWichtungen_holen()
        ' The weights are loaded as a plain DataTable; Wichtung_ein looks rows up by ID, not by
        ' position.
        BSWichtung.DataSource = Tabelle_holen("select * from PruefWichtungen ORDER BY ID")
    End Sub

    Public Sub PruefErgebnisse_holen(ByVal VolkIDPruef As Integer)
        BSErgebnisse.DataSource = Tabelle_holen("select * from PruefErgebnisse WHERE VolkID = ?", VolkIDPruef)
    End Sub

    Public Sub Löschen_PruefErgebnisse(ByVal VolkIDPruef As Integer)
        Befehl_mit_Werten("DELETE FROM PruefErgebnisse WHERE VolkID = ?", VolkIDPruef)
    End Sub

    ''' <summary>schreibt die Prozentwerte aus Summe_berechnen als Prüfergebnis des Volks</summary>
    Public Sub Beurteilungs_PruefErgebnisse_speichern()
        ' MyNewID must be fresh before the insert, because it is the first value written.
        Make_My_New_Id()
        ' The 24 values follow the column list one to one: ID, VolkID, three texts from the
        ' current stock row, then the 19 percentages. If BSStock has no current row, indexing
        ' Current throws before any SQL runs.
        Befehl_mit_Werten("INSERT INTO PruefErgebnisse (ID,VolkID,Pruefgruppe,StandName,Beutenkennung,Sanftmut,Schwarmneigung,Volksstaerke,Belagert,WabenBrut,Wabensitz,Wabenbau,Wabenstetigkeit,Wirrbau,VitalitätBienen,VitalitätBrut,Winterfestigkeit,Frühjahrsentwicklung,Fruchtbarkeit,Pollen,Propolis,Wachs,Honigernte,Varroa) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)",
            MyNewID, VolkID, Terms.BSStock.Current("Pruefgruppe").ToString, Terms.BSStock.Current("Stand").ToString, Terms.BSStock.Current("Beutenkennung").ToString,
            SummeSanftmutP, SummeSchwarmneigungP, SummeVolksstärkeP, SummeWabenBelagertP, SummeWabenBrutP, SummeWabensitzP, SummeWabenbauP,
            SummeWabenStetigkeitP, SummeWirrbauP, SummeVitalitätBienenP, SummeVitalitätBrutP, SummeWinterP, SummeFrühjahrP, SummeFruchtbarkeitP,
            SummePollenP, SummePropolisP, SummeWachsP, SummeHonigernteP, SummeVarroaP)
    End Sub
#End Region

#Region " Anzeigen "
    Private Sub Control_Settings()
        Me.Text = GetTerm("beurteilung")
        lblDatum.Text = GetTerm("datum")
        lblBemerkung.Text = GetTerm("bemerkung")
        ' Noten stays Nothing until this call, and BSBeurteilung_PositionChanged returns early
        ' while it is Nothing.
        Noten_festlegen()
        txtKöniginZellen.Visible = False
        ' Mono: ein AutoSize-Label mit Rahmen zeigt keinen Text; die Ergebnisse stehen ohne Rahmen
        Dim Alle As Func(Of Control, IEnumerable(Of Control)) = Function(c) c.Controls.Cast(Of Control).SelectMany(Function(k) {k}.Concat(Alle(k)))
        For Each l In Alle(Me).OfType(Of Label).Where(Function(k) k.Name.StartsWith("lblSumme") OrElse k Is lblProzentGesamt)
            l.BorderStyle = BorderStyle.None
        Next
        ' Mono: das neu erzeugte Label liegt nun über den Wichtungs-Panels; diese wieder nach vorn
        Panel_Beurteilung.BringToFront() : Panel_Waben.BringToFront() : Panel_Sonstiges.BringToFront()
    End Sub

    Private Sub Control_Neu_Button(ByVal modi As Boolean)
        TSNeu.Enabled = modi
    End Sub
    Private Sub Control_Save_Button(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub
    Private Sub Control_Delete_Button(ByVal modi As Boolean)
        TSCancel.Enabled = modi
    End Sub

    Private Sub Set_Toolbar_Tooltipps()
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

    ' Textfelder zeigen die gewählte Beurteilung (ohne Bindung, damit Neu leere Felder zeigen kann)
    Private Sub Daten_Anbinden_Textfelder()
        Dim Zeile = BSBeurteilung.Current
        ' All disease boxes are cleared before the assessment fields are refilled, so ticks from
        ' the previous row do not carry over.
        For Each c In BoxKrankheiten.Controls.OfType(Of CheckBox)() : c.Checked = False : Next   ' die Häkchen gehören zur gespeicherten Bemerkung
        ' With no current row every grade box is emptied. The early exit below then leaves the
        ' date, the remark and the other fields as they were.
        For i = 0 To Noten.GetUpperBound(0)
            Noten(i, 0).Text = If(Zeile Is Nothing, "", Zeile(Noten(i, 1)).ToString)
        Next
        If Zeile Is Nothing Then Exit Sub
        txtErfassungstag.Text = Zeile("Datum").ToString
        txtBemerkung.Text = Zeile("Bemerkung").ToString
        txtVarroaAnfangsbefall.Text = Zeile("VarroAnfangsBefall").ToString
        txtVarroaBefall.Text = Zeile("Varroabefall").ToString
        txtFutterVorrat2.Text = Zeile("Futtervorrat").ToString
        txtKöniginZellen.Text = Zeile("KöZellen").ToString
        ' Appending "" turns a DBNull into an empty string, which Val reads as 0. A missing value
        ' therefore leaves the checkbox unchecked.
        chkKöZellen.Checked = Val(Zeile("KöZellen") & "") > 0
        txtKöniginZellen.Visible = chkKöZellen.Checked
        chkKögesehen.Checked = Val(Zeile("Königingesehen") & "") <> 0
        chkStifte.Checked = Val(Zeile("Stiftegesehen") & "") <> 0
    End Sub

    Private Sub BSBeurteilung_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles BSBeurteilung.PositionChanged
        ' Mono: feuert schon in InitializeComponent und beim Umschalten der Liste mit veralteter Position
        If Noten Is Nothing OrElse BSBeurteilung.Position < 0 OrElse BSBeurteilung.Position >= BSBeurteilung.Count Then Exit Sub
        ' While Neu is set, position changes do not overwrite the grades being typed for a new
        ' assessment.
        If Not Neu Then Daten_Anbinden_Textfelder()
    End Sub

    Private Sub DGVUrteil_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DGVUrteil.CellClick
        ' A click on a row leaves new mode, shows that row and enables saving and deleting it.
        Neu = False
        Daten_Anbinden_Textfelder()
        Control_Save_Button(True)
        Control_Delete_Button(True)
        Text_Check(Me.Controls, Neu)
    End Sub

    ' zeigt die Wichtungen und ob eine Eigenschaft in die Prüfung eingeht
    Private Sub Wichtung_ein()
        PruefWichtungen_holen()
        For i = 0 To Noten.GetUpperBound(0)
            ' Rows are found by ID, not by position. A missing ID leaves that trait's checkbox and
            ' weight box as they were.
            Dim Zeilen() As DataRow = CType(BSWichtung.DataSource, DataTable).Select("ID = " & i + 1)
            If Zeilen.Length = 0 Then Continue For
            Dim Zeile As DataRow = Zeilen(0)
            ' aktiviert counts as on only when it equals 1; any other number leaves the trait
            ' unchecked.
            Noten(i, 2).Checked = CInt(Zeile("aktiviert")) = 1
            Noten(i, 3).Text = Zeile("Wichtung").ToString
        Next
        Panel_Beurteilung.Visible = TSWichtung.Checked
        Panel_Waben.Visible = TSWichtung.Checked
        Panel_Sonstiges.Visible = TSWichtung.Checked
        ' Setting the checkboxes and weight texts above fires Wichtung_geaendert, which enables
        ' this button. Disabling it last leaves it off after a plain load.
        btnSaveWichtung.Enabled = False
    End Sub

    Private Sub Wichtung_geaendert(ByVal sender As Object, ByVal e As EventArgs) Handles chksanftmut.Click, chkschwarm.Click, chkvolksstaerke.Click,
        chkwabenbelagert.Click, chkwabenBrut.Click, chkwabensitz.Click, chkwabenbau.Click, chkwabenstetigkeit.Click, chkwirrbau.Click, chkVitalitätBienen.Click,
        chkvitalitaetbrut.Click, chkWinter.Click, chkFruehjahr.Click, chkFruchtbarkeit.Click, chkPolleneintrag.Click, chkPropolis.Click, chkWachs.Click,
        chkvarroa.Click, chkHonig.Click, chkschwarm.CheckedChanged, chkVitalitätBienen.CheckedChanged, txtWichtungSanftmut.TextChanged, txtWichtungSchwarm.TextChanged,
        txtWichtungVolksstaerke.TextChanged, txtWichtungWabenbelagert.TextChanged, txtWichtungBrut.TextChanged, txtWichtungWabensitz.TextChanged, txtWichtungWabenbau.TextChanged,
        txtWichtungWabenStetigkeit.TextChanged, txtWichtungWirrbau.TextChanged, txtWichtungVitalBienen.TextChanged, txtWichtungVitalBrut.TextChanged, txtWichtungWinter.TextChanged,
        txtWichtungFruehjahr.TextChanged, txtWichtungFruchtbarkeit.TextChanged, txtWichtungPollen.TextChanged, txtWichtungPropolis.TextChanged, txtWichtungWachs.TextChanged,
        txtWichtungVarroa.TextChanged, txtWichtungHonig.TextChanged
        btnSaveWichtung.Enabled = True
    End Sub

    Private Sub btnSaveWichtung_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSaveWichtung.Click
        For i = 0 To Noten.GetUpperBound(0)
            ' Val turns non-numeric weight text into 0. Each row is written to ID i + 1, and an ID
            ' missing from the table updates no row.
            Befehl_mit_Werten("UPDATE PruefWichtungen SET aktiviert = ?, Wichtung = ? WHERE ID = ?", If(Noten(i, 2).Checked, 1, 0), Val(Noten(i, 3).Text), i + 1)
        Next
        ' Reloading the weights also disables the button again. The sums are then recomputed with
        ' the new weights.
        Wichtung_ein()
        Summe_berechnen()
    End Sub

    ' Noten außerhalb des Wertesystems werden auf 1 bis Wertung begrenzt
    Private Sub Note_geaendert(ByVal sender As Object, ByVal e As EventArgs) Handles txtSanftmut.TextChanged, txtSchwarmneigung.TextChanged,
        txtVolksstärke.TextChanged, txtBelagert.TextChanged, txtWabenBrut.TextChanged, txtWabensitz.TextChanged, txtWabenbau.TextChanged,
        txtWabenstetigkeit.TextChanged, txtWirrbau.TextChanged, txtVitalitätBienen.TextChanged, txtVitalitätBrut.TextChanged,
        txtWinterfestigkeit.TextChanged, txtFrühjahrsentwicklung.TextChanged, txtFruchtbarkeit.TextChanged, txtPolleneintrag.TextChanged,
        txtPropolis.TextChanged, txtWachsertrag.TextChanged, txtVarroa.TextChanged, txtHonigernte.TextChanged
        ' An empty box is left alone, so a new assessment can start with blank grades.
        If sender.Text = "" Then Exit Sub
        ' Assigning Text raises TextChanged again; the second pass finds the value in range and
        ' stops. For example, with Wertung 5 an input of 8 becomes 5, while 0 or non-numeric text
        ' becomes 1.
        If Val(sender.Text) > Wertung Then sender.Text = Wertung
        If Val(sender.Text) < 1 Then sender.Text = 1
        Control_Save_Button(True)
    End Sub

    Private Sub Vorbelegung_Click(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles TSVorbelegung.DropDownItemClicked
        ' The value is the last character of the clicked item's name. An item whose name ends in 4
        ' fills in 4; only one digit is read.
        Vwert = Val(Microsoft.VisualBasic.Right(e.ClickedItem.Name, 1))
        For i = 0 To Noten.GetUpperBound(0)
            ' Only visible and empty grade boxes are filled, so grades already typed are kept.
            If Noten(i, 0).Visible And Noten(i, 0).Text = "" Then Noten(i, 0).Text = Vwert
        Next
    End Sub

    Private Sub TSVorbelegung_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSVorbelegung.Click
        TSVorbelegung.ShowDropDown()
    End Sub

    Private Sub lblWertungSystem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblWertungSystem.Click
        ' wechselt reihum zwischen den Wertesystemen 1-4, 1-5 und 1-6 (die Noten der Vorbelegung)
        Wertung = If(Wertung >= 6, 4, Wertung + 1)
        ' The chosen system is stored in row 1 of Einstellungen.
        Befehl_mit_Werten("UPDATE Einstellungen SET Wertesystem = ? WHERE ID = 1", Wertung)
        lblWertungSystem.Text = "System  : " & Wertung
        ' The dropdown items are cleared before CreateKontextMenu_Print runs, so old entries do
        ' not remain next to new ones.
        TSVorbelegung.DropDownItems.Clear()
        CreateKontextMenu_Print()
        Summe_berechnen()
    End Sub

    Private Sub lblWertungSystem_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lblWertungSystem.MouseMove
        ToolStripStatusLabel1.Text = "1 - " & Wertung
    End Sub

    Private Sub lblWertungSystem_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles lblWertungSystem.MouseLeave
        ' Leaving the label puts the colony identifier back into the status bar in place of the
        ' range.
        ToolStripStatusLabel1.Text = Terms.GetTerm("bienenvolk") & " :  " & frmStockkarte.lblKennung.Text
    End Sub
#End Region

#Region " Honig und Futter "
    ' Honig je Jahr (GJahr, -1, -2) und Zeitraum: Früh bis 15.6, Sommer bis 15.8, Spät ab 16.8
    Private Sub Rechnen_Honig()
        ' All nine boxes are reset first, so values from an earlier run are not added to.
        For Each Feld In {txtHonigErtragFrüh, txtHonigErtragSommer, txtHonigErtragSpät, txtHonigErtragFrüh1, txtHonigErtragSommer1, txtHonigErtragSpät1, txtHonigErtragFrüh2, txtHonigErtragSommer2, txtHonigErtragSpät2}
            Feld.Text = "0"
        Next
        For Each Zeile As DataRow In Tabelle_holen("select Datum, Jahr, Menge from Honig WHERE VolkID = ?", ClickID).Rows
            Dim Datum As Date
            ' Rows whose Datum cannot be parsed as a date are skipped.
            If Not Date.TryParse(Zeile("Datum").ToString, Datum) Then Continue For
            ' Spalte 0 is GJahr, 1 the year before and 2 two years before; any other year is
            ' skipped.
            Dim Spalte As Integer = GJahr - Datum.Year
            If Spalte < 0 Or Spalte > 2 Then Continue For
            ' Month and day form one number: 15 June gives 615 and 16 August gives 816.
            Dim MonatTag As Integer = Datum.Month * 100 + Datum.Day
            ' A value of 615 or less is Früh, 616 to 815 is Sommer, and 816 or more is Spät.
            Dim Zeitraum As String = If(MonatTag <= 615, "Früh", If(MonatTag <= 815, "Sommer", "Spät"))
            ' The name is built like txtHonigErtragSommer1, with no suffix for GJahr. Indexing (0)
            ' throws if no control has that name.
            Dim Feld As Control = Me.Controls.Find("txtHonigErtrag" & Zeitraum & If(Spalte = 0, "", CStr(Spalte)), True)(0)
            ' Each amount is added to the box's current value, so several harvests in the same
            ' period and year add up.
            Feld.Text = Val(Feld.Text) + CDbl(Zeile("Menge"))
        Next
        Honig_Summen()
    End Sub

    Private Sub Honig_Summen()
        For Each Zeitraum In {"Früh", "Sommer", "Spät"}
            ' For each period, the three year columns are added into its Summe box.
            Me.Controls.Find("txtHonigErtrag" & Zeitraum & "Summe", True)(0).Text = Feld_Wert("txtHonigErtrag" & Zeitraum) + Feld_Wert("txtHonigErtrag" & Zeitraum & "1") + Feld_Wert("txtHonigErtrag" & Zeitraum & "2")
        Next
        For Each Spalte In {"", "1", "2"}
            ' For each year column, the three periods are added; the empty suffix is GJahr.
            Me.Controls.Find("txtHonigGesamt" & Spalte, True)(0).Text = Feld_Wert("txtHonigErtragFrüh" & Spalte) + Feld_Wert("txtHonigErtragSommer" & Spalte) + Feld_Wert("txtHonigErtragSpät" & Spalte)
        Next
        ' The grand total is built from the three year totals just written.
        txtHonigGesamteErnte.Text = Feld_Wert("txtHonigGesamt") + Feld_Wert("txtHonigGesamt1") + Feld_Wert("txtHonigGesamt2")
    End Sub

    Private Function Feld_Wert(ByVal Name As String) As Double
        Dim Text As String = Me.Controls.Find(Name, True)(0).Text
        ' Empty or non-numeric text counts as 0, so a cleared box does not break the sums.
        Return If(IsNumeric(Text), CDbl(Text), 0)
    End Function

    Private Sub txtHonigErtrag2_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtHonigErtragFrüh2.LostFocus, txtHonigErtragSommer2.LostFocus, txtHonigErtragSpät2.LostFocus
        Honig_Summen()
    End Sub

    ' Futter fest (Teig) und flüssig je Jahr (GJahr, -1, -2) und die Summe der drei Jahre
    Private Sub Rechnen_Futter()
        For Each Art In {"Fest", "flüssig"}
            Dim Summe As Double = 0
            For Spalte = 0 To 2
                ' One SUM query runs per feed type and year. The type chooses which column must be
                ' nonzero for a row to count.
                Dim Menge As Object = Tabelle_holen("select SUM(Menge) from Futter WHERE VolkID = ? AND Jahr = ? AND " & If(Art = "Fest", "Fest", "Flüssig") & " <> 0", ClickID, GJahr - Spalte).Rows(0)(0)
                ' SUM over no matching rows returns DBNull, which is shown as 0.
                Dim Wert As Double = If(IsDBNull(Menge), 0, CDbl(Menge))
                ' Box names use Art as written, for example txtFutterflüssig2.
                Me.Controls.Find("txtFutter" & Art & If(Spalte = 0, "", CStr(Spalte)), True)(0).Text = Wert
                Summe += Wert
            Next
            Me.Controls.Find("txtFutter" & Art & "Summe", True)(0).Text = Summe
        Next
    End Sub

    Private Sub btnFutter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFutter.Click, btnHonig.Click, btnKrankheiten.Click
        ' VolkID is set to the clicked colony before the modal dialog opens. After it closes, both
        ' totals are recomputed from the database, so changes made in the dialog appear here.
        VolkID = ClickID
        If sender Is btnFutter Then frmStockFutter.ShowDialog()
        If sender Is btnHonig Then frmStockHonig.ShowDialog()
        If sender Is btnKrankheiten Then frmBestandsbuch.ShowDialog()
        Rechnen_Honig()
        Rechnen_Futter()
    End Sub

    Private Sub btnFutter_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnFutter.MouseMove, btnHonig.MouseMove, btnKrankheiten.MouseMove
        ToolStripStatusLabel1.Text = GetTerm(If(sender Is btnFutter, "futtergaben", If(sender Is btnHonig, "honigernte", "krankheit")))
    End Sub

    ' angekreuzte Krankheiten stehen als Text unter "Sonstige Krankheiten" und gehen in die Bemerkung
    Private Sub Krankheit_geaendert(ByVal sender As Object, ByVal e As EventArgs) Handles chkAmerikFaulbrut.CheckedChanged, chkEuropFaulbrut.CheckedChanged,
        chkVirusbefall.CheckedChanged, chkParalyse.CheckedChanged, chkTracheenmilbe.CheckedChanged, chkAmöbenruhr.CheckedChanged, chkNosematose.CheckedChanged,
        chkSteinbrut.CheckedChanged, chkSackbrut.CheckedChanged, chkKalkbrut.CheckedChanged, BoxKrankheiten.Enter
        ' The captions of the checked boxes in BoxKrankheiten are collected in control order.
        Dim Namen = BoxKrankheiten.Controls.OfType(Of CheckBox).Where(Function(c) c.Checked).Select(Function(c) c.Text).ToList
        ' Beurteilung_speichern reads krank to decide whether the disease list goes into the
        ' remark.
        krank = Namen.Count
        ' Entering the box with nothing checked keeps the existing text, while a checkbox change
        ' with nothing checked clears it.
        If krank > 0 Or sender IsNot BoxKrankheiten Then txtSonstigeKrankheit.Text = String.Join(", ", Namen)
    End Sub

    Private Sub chkKöZellen_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkKöZellen.CheckedChanged
        txtKöniginZellen.Visible = chkKöZellen.Checked
        ' Ticking the box with no count entered sets the count to 1.
        If chkKöZellen.Checked And Val(txtKöniginZellen.Text) = 0 Then txtKöniginZellen.Text = "1"
    End Sub
#End Region

#Region " Toolbar "
    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSPrint.Click,
        TSPrintErgebnis.Click, TSTabelle.Click, TSWichtung.Click, TSHelp.Click, TSExit.Click, btnTabelleweg.Click
        ' Dispatch is by control name; sender is late bound because Option Strict is off.
        Select Case sender.Name
            Case "TSNeu"
                ' Neu stops PositionChanged from refilling the boxes while the new grades are
                ' typed.
                Neu = True
                For i = 0 To Noten.GetUpperBound(0)
                    Noten(i, 0).Text = ""
                Next
                txtErfassungstag.Text = Today.Date
                txtBemerkung.Text = ""
                chkKöZellen.Checked = False : chkKögesehen.Checked = False : chkStifte.Checked = False
                For Each c In BoxKrankheiten.Controls.OfType(Of CheckBox)() : c.Checked = False : Next
                Control_Save_Button(True)
                Text_Check(Me.Controls, Neu)
            Case "TSSave" : Beurteilung_speichern()
            Case "TSCancel" : Beurteilung_löschen()
            Case "TSPrint"
                PrintPreviewDialog1.Document = PrintDocument1
                PrintPreviewDialog1.ShowDialog()
            Case "TSPrintErgebnis" : frmPruefgruppenDrucken.ShowDialog()
            Case "TSTabelle"
                DGVUrteil.DataSource = BSBeurteilung   ' Mono: erst hier binden; der verborgene 2x6-Grid wirft sonst beim MoveNext von Summe_berechnen
                ' The grid fills the client area below the toolbar, leaving margins on the right
                ' and at the bottom.
                DGVUrteil.SetBounds(10, TStrip1.Bottom + 5, ClientSize.Width - 60, ClientSize.Height - TStrip1.Bottom - 40)
                DGVUrteil.Visible = True
                DGVUrteil.BringToFront()
                btnTabelleweg.BringToFront()
            Case "btnTabelleweg" : DGVUrteil.Visible = False
            Case "TSWichtung"
                ' The button toggles its own check state, and Wichtung_ein shows or hides the
                ' weighting panels from it.
                TSWichtung.Checked = Not TSWichtung.Checked
                Wichtung_ein()
            Case "TSHelp" : HTMLHelp_ShowTopic("stockbeurteilung.htm")
            Case "TSExit" : Me.Close()
        End Select
    End Sub

    Private Sub Beurteilung_speichern()
        ' An empty date is replaced with today before anything is built from it.
        If txtErfassungstag.Text = "" Then txtErfassungstag.Text = Today.Date
        ' Mid takes characters 7 to 10 of the date text, which is the year when the text reads
        ' dd.mm.yyyy.
        Dim Werte As New List(Of Object) From {txtErfassungstag.Text, ClickID, Mid(txtErfassungstag.Text, 7, 4), txtZuchtbuchNr.Text}
        Dim Spalten As New List(Of String) From {"Datum", "VolkID", "Jahr", "ZuchtbuchNr"}
        For i = 0 To Noten.GetUpperBound(0)
            Spalten.Add(Noten(i, 1))
            ' Val stores an empty or non-numeric grade as 0.
            Werte.Add(Val(Noten(i, 0).Text))
        Next
        Spalten.AddRange({"VarroAnfangsBefall", "Varroabefall", "Futtervorrat", "KöZellen", "Königingesehen", "Stiftegesehen", "Bemerkung"})
        Dim Bemerkung As String = txtBemerkung.Text
        ' The disease list is appended only when the remark does not already contain it, so saving
        ' twice does not repeat it.
        If krank > 0 And Not Bemerkung.Contains(txtSonstigeKrankheit.Text) Then Bemerkung = Trim(Bemerkung & " " & txtSonstigeKrankheit.Text)
        ' The remark is cut to 255 characters, and the queen cell count is 0 whenever its checkbox
        ' is unchecked.
        Werte.AddRange({Val(txtVarroaAnfangsbefall.Text), Val(txtVarroaBefall.Text), Val(txtFutterVorrat2.Text), If(chkKöZellen.Checked, CInt(Val(txtKöniginZellen.Text)), 0),
                        If(chkKögesehen.Checked, 1, 0), If(chkStifte.Checked, 1, 0), Microsoft.VisualBasic.Left(Bemerkung, 255)})
        ' A new row is inserted in new mode, and also when the list has no current row to update.
        If Neu OrElse BSBeurteilung.Current Is Nothing Then
            Make_My_New_Id()
            ' ID goes first in both lists, so column names and values keep matching positions.
            Spalten.Insert(0, "ID")
            Werte.Insert(0, MyNewID)
            ' One "?" is produced per column, for example "(ID,Datum,…) VALUES (?,?,…)", with the
            ' values in the same order.
            Befehl_mit_Werten("INSERT INTO Stockbeurteilung (" & String.Join(",", Spalten) & ") VALUES (" & String.Join(",", Spalten.Select(Function(s) "?")) & ")", Werte.ToArray)
            ' A history entry is written only for new assessments, and only when the setting in
            ' Einstellungen is on.
            If BSEinstellungen.Current("HistorieÄnderungBeurteilung") = True Then Historien_Eintrag(ClickID, txtErfassungstag.Text, Mid(txtErfassungstag.Text, 7, 4), 1, GetTerm("beurteilung"))
        Else
            ' The row's ID is appended last to match the final placeholder in WHERE ID = ?.
            Werte.Add(BSBeurteilung.Current("ID"))
            ' Joining with "=?," gives "Datum=?,VolkID=?,…,Bemerkung", and the trailing "=?"
            ' completes the last column.
            Befehl_mit_Werten("UPDATE Stockbeurteilung SET " & String.Join("=?,", Spalten) & "=? WHERE ID = ?", Werte.ToArray)
        End If
        Neu = False
        FillUrteil("Stockbeurteilung", "VolkID", ClickID, True)
        ' After the reload, the last row of the list becomes current before the sums are
        ' recomputed.
        BSBeurteilung.MoveLast()
        Summe_berechnen()
        Text_Check(Me.Controls, Neu)
    End Sub

    Private Sub Beurteilung_löschen()
        If BSBeurteilung.Current Is Nothing Then Exit Sub
        msgTopp = GetMessage("msgpositioncancel")
        msg = GetTerm("datensatzloeschen") & vbLf & vbLf & BSBeurteilung.Current("Datum").ToString
        ' Only an explicit Yes deletes; closing the box or answering No leaves the row in place.
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Befehl_mit_Werten("DELETE FROM Stockbeurteilung WHERE ID = ?", BSBeurteilung.Current("ID"))
        FillUrteil("Stockbeurteilung", "VolkID", ClickID, True)
        ' The boxes are refreshed from the new current row. With none left, the grades are
        ' cleared.
        Daten_Anbinden_Textfelder()
        Summe_berechnen()
    End Sub

    ' Beurteilungsbogen: Volk, Datum, jede Note mit ihrer Summe über alle Beurteilungen
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim y As Single = 50
        e.Graphics.DrawString(Me.Text & " - " & frmStockkarte.lblKennung.Text & " - " & txtErfassungstag.Text, FontiFett, Brushes.Black, 50, y)
        y += 40
        For i = 0 To Noten.GetUpperBound(0)
            ' Only traits switched on in the weighting are printed.
            If Not Noten(i, 2).Checked Then Continue For
            ' Choose is 1-based, hence i + 1. The strings are lblSumme label suffixes and differ
            ' from the column names in some rows, for example "Brut" for WabenBrut. FirstOrDefault
            ' leaves Summe as Nothing when no label matches.
            Dim Summe As Control = Me.Controls.Find("lblSumme" & Choose(i + 1, "Sanftmut", "Schwarmneigung", "Volksstärke", "Belagert", "Brut", "Wabensitz", "Wabenbau",
                "Wabenstetigkeit", "Wirrbau", "VitalitätBienen", "VitalitätBrut", "Winterfestigkeit", "Frühjahrsentwicklung", "Fruchtbarkeit", "Polleneintrag",
                "Propolis", "Wachs", "Varroa", "Honigernte"), True).FirstOrDefault
            ' Name, grade and sum are printed at x 50, 250 and 300, and each row moves down 20
            ' units.
            e.Graphics.DrawString(Noten(i, 1), Fonti10, Brushes.Black, 50, y)
            e.Graphics.DrawString(Noten(i, 0).Text, Fonti10, Brushes.Black, 250, y)
            If Summe IsNot Nothing Then e.Graphics.DrawString(Summe.Text, Fonti10, Brushes.Black, 300, y)
            y += 20
        Next
        e.Graphics.DrawString(lblProzentGesamt.Text, Fonti10Fett, Brushes.Black, 300, y + 10)
        e.Graphics.DrawString(txtBemerkung.Text, Fonti10, Brushes.Black, New RectangleF(50, y + 40, 700, 200))
    End Sub

    Private Sub frmStockBeurteilung_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' BeginInvoke posts Dispose to the message loop, so it runs only after the closing has
        ' finished.
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

    Private Sub frmStockBeurteilung_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then HTMLHelp_ShowTopic("stockbeurteilung.htm")
    End Sub
#End Region

End Class
