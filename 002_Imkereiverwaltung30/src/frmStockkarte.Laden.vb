Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports Imkereiverwaltung_3._0.modHelpSystem
Partial Public Class frmStockkarte

    ' Spalten der Stocktermine; die Textfelder heißen txt<Spalte>, txt<Spalte>M1 und txt<Spalte>M2
    ' (nur Drohnenbrutschnitt heißt txtDrohnenbrut).
    Private ReadOnly TerminSpalten() As String = {"Eingewintert", "Ausgewintert", "Reinigungsflug", "Honigaufsatz", "Trenngitteram", "Durchsicht", "Schwarmabgang", "Königinwechsel", "Drohnenbrutschnitt"}

#Region " Laden und Anzeigen "
    ''' <summary>
    ''' Order matters here: the three grid-settings helpers must exist before Daten_Anzeigen_Stock
    ''' at the end, which reads column layouts through them. The stand list must be bound before a
    ''' record can select its stand in the combo. The PositionChanged handler is attached only after
    ''' Stock_laden and Felder_anbinden, so the initial repositioning does not run the display
    ''' before the fields are bound. That is why the first display is started explicitly.
    ''' </summary>
    Private Sub frmStockkarte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myDGVSettingsFutter = New clsDGVSettings(DGVFutter)
        myDGVSettingsHonig = New clsDGVSettings(DGVHonig)
        myDGVSettingsKrankheit = New clsDGVSettings(DGVKrankheit)
        Me.Text = GetMenuCaption("mnustockkarten")
        ' Only the settings row with ID 1 is loaded. The history switches (HistorieNeuesVolk,
        ' HistorieStandwechsel, HistorieÄnderungKönigin) are read later from
        ' BSEinstellungen.Current, so this must be filled before any toolbar action can run.
        BSEinstellungen.DataSource = Tabelle_holen("select * from Einstellungen WHERE ID = 1")
        BSStand.DataSource = Tabelle_holen("select StandID, Adresse1 from Stand ORDER BY Adresse1")
        ' The combo lists every stand sorted by address. Its SelectedValue is the StandID used by
        ' Volk_Neu and btnÜbernehmen_Click, and its Text is the stand name written to
        ' Stockkarten.Stand.
        With txtStandAnzeige
            .DataSource = BSStand
            .DisplayMember = "Adresse1"
            .ValueMember = "StandID"
        End With
        DGVFutter.ContextMenuStrip = ContextMenuFutter
        DGVHonig.ContextMenuStrip = ContextMenuHonig
        DGVKrankheit.ContextMenuStrip = ContextMenuKrankheit
        ' The grids are display-only; new and changed rows go through the dialogs opened by the
        ' click handlers further down.
        DGVFutter.ReadOnly = True : DGVHonig.ReadOnly = True : DGVKrankheit.ReadOnly = True
        Menues_erstellen()
        Call ZXing_da()     ' zxing.dll für den QR-Code (PicQR)

        ' Vom Stand oder aus der Visualisierung kommt die gewählte VolkID mit
        If Not (KommeVomStand Or KommeVonVisualisierung) Then VolkIDMerk = 0
        ' With VolkIDMerk = 0, Find in Stock_laden returns -1, so the card stays on whatever row
        ' the binding source starts on after rebinding.
        Stock_laden(VolkIDMerk)
        ' This is reset after use so a later reload does not jump back to the stand's colony.
        ' KommeVonVisualisierung is not reset here.
        KommeVomStand = False
        Felder_anbinden()
        AddHandler Terms.BSStock.PositionChanged, AddressOf BSStock_PositionChanged
        Daten_Anzeigen_Stock()
    End Sub

    ''' <summary>
    ''' Builds a fresh adapter on mCnnStr, stored in the shared field la, and returns a new
    ''' DataTable on every call, so rebinding replaces old rows instead of merging them. OleDb binds
    ''' the "?" placeholders by position, so Werte must follow placeholder order. For example,
    ''' ("select Zargenzahl from Stockkarten WHERE VolkID = ?", 12) binds 12 to the single
    ''' placeholder. The table is filled under the name "T" and taken back by that name.
    ''' </summary>
    Private Function Tabelle_holen(ByVal SQLText As String, ByVal ParamArray Werte() As Object) As DataTable
        Dim ds As New DataSet
        la = New OleDbDataAdapter(SQLText, mCnnStr)
        For Each Wert In Werte
            la.SelectCommand.Parameters.AddWithValue("?", Wert)
        Next
        la.Fill(ds, "T")
        Return ds.Tables("T")
    End Function

    ''' <summary>füllt Terms.BSStock mit allen aktiven Völkern und stellt auf die VolkID</summary>
    Public Sub Stock_laden(ByVal AufVolkID As Integer)
        ' Mono: eine neue, kürzere Liste hinter einer Position am Ende wirft beim Umschalten
        If Terms.BSStock.Count > 0 Then Terms.BSStock.Position = 0
        ' Only active colonies are listed, ordered by VolkID, so First/Back/Next/Last walk the
        ' colonies in ID order and inactive ones are unreachable from this card.
        Terms.BSStock.DataSource = Tabelle_holen("select * from Stockkarten WHERE inaktiv = False ORDER BY VolkID")
        ' Find yields -1 when the ID is absent, for example 0 or a colony that was just set
        ' inactive. The position then stays where the rebinding left it.
        Dim pos As Integer = Terms.BSStock.Find("VolkID", AufVolkID)
        If pos > -1 Then Terms.BSStock.Position = pos
    End Sub

    ''' <summary>
    ''' Each row of the array pairs a control with the Stockkarten column bound to its Text. Some
    ''' columns feed two controls: Beutenkennung feeds txtBeutenkennung and lblKennung, and
    ''' Verhalten feeds txtVerhalten and lblProzent. txtStandhilfe and txtStandhilfe2 keep the
    ''' stored StandID and stand name, which are compared with the combo elsewhere.
    ''' </summary>
    Private Sub Felder_anbinden()
        Dim Felder(,) As Object = {{txtBeutenkennung, "Beutenkennung"}, {txtTyp, "Typ"}, {txtBeutenfarbe, "Beutenfarbe"},
            {txtBeutentyp, "Beutentyp"}, {txtWabenmass, "Wabenmass"}, {txtZargenzahl, "Zargenzahl"}, {txtRasse, "Rasse"},
            {txtSchlupftag, "Schlupftag"}, {txtErsteEilage, "ErsteEilage"}, {txtZeichenFarbe, "Zeichenfarbe"},
            {txtZeichennummer, "Zeichennummer"}, {txtZuechter, "Zuechter"}, {txtZuechterNr, "ZuechterNr"}, {txtPaarung, "Paarung"},
            {txtZuchtbuchNr, "ZuchtbuchNr"}, {txtBelegstelle, "Belegstelle"}, {txtBelegstellenNr, "BelegstellenNr"},
            {txtBelegstellenID, "BelegstelleID"}, {txtVerhalten, "Verhalten"}, {txtDatum, "Datum"}, {txtJahr, "Jahr"},
            {txtNotizen, "Notizen"}, {txtStandhilfe, "StandID"}, {txtStandhilfe2, "Stand"}, {lblVolkID, "VolkID"},
            {lblKennung, "Beutenkennung"}, {lblPruefgruppeBezeichnung, "Pruefgruppe"}, {lblProzent, "Verhalten"}}
        ' GetUpperBound(0) is the last pair index: with 28 pairs, i runs from 0 to 27. Felder is
        ' Object, so DataBindings is resolved at run time under Option Strict Off. Clearing first
        ' means a control never gets two Text bindings.
        For i = 0 To Felder.GetUpperBound(0)
            Felder(i, 0).DataBindings.Clear()
            Felder(i, 0).DataBindings.Add("Text", Terms.BSStock, Felder(i, 1))
        Next
        ' These bind non-Text properties: the numeric Value of the two waben fields and Checked of
        ' the three check boxes.
        txtBrutwaben.DataBindings.Add("Value", Terms.BSStock, "Brutwaben")
        txtHonigwaben.DataBindings.Add("Value", Terms.BSStock, "Honigwaben")
        chkNachzuchteignung.DataBindings.Add("Checked", Terms.BSStock, "Nachzuchteignung")
        chkgekört.DataBindings.Add("Checked", Terms.BSStock, "gekört")
        chkInaktiv.DataBindings.Add("Checked", Terms.BSStock, "inaktiv")
    End Sub

    ''' <summary>
    ''' This is attached by AddHandler in the Load handler, so it only runs after the fields are
    ''' bound.
    ''' </summary>
    Private Sub BSStock_PositionChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Mono: beim Umschalten der Liste kann die Position noch veraltet sein
        If Terms.BSStock.Position < 0 OrElse Terms.BSStock.Position >= Terms.BSStock.Count Then Exit Sub
        Daten_Anzeigen_Stock()
    End Sub

    ''' <summary>zeigt das aktuelle Volk mit Terminen, Typ, Farben und den Tabellen an</summary>
    Public Sub Daten_Anzeigen_Stock()
        ' An empty list leaves Current as Nothing. VolkID 0 then makes every query below return no
        ' rows and skips the colony-specific displays. Setting the combo Text to the record's
        ' stand name selects the matching stand entry.
        If Terms.BSStock.Current Is Nothing Then
            VolkID = 0
        Else
            VolkID = Terms.BSStock.Current("VolkID")
            txtStandAnzeige.Text = Terms.BSStock.Current("Stand").ToString
        End If
        ' The form Tag and lblVolkID mirror the shown colony; for an empty list both are 0.
        Me.Tag = VolkID
        lblVolkID.Text = VolkID
        Stocktermine_Anzeigen()
        ' The QR code is hidden first and made visible again only when an image was actually
        ' created. Any exception from the QR library is swallowed and leaves it hidden.
        PicQR.Visible = False
        If VolkID > 0 Then
            Anzeigen_StockType(0)
            Beutenfarbe_holen_aus_Datenbank()
            KöniginFarbeAnzeigen(txtZeichenFarbe.Text)
            ' QR-Code der Beutenkennung, sobald zxing.dll da ist (ZXing_da beim Laden)
            Try
                PicQR.Image = frmPruefgruppenDrucken.CreateQrCodeDynamic(Terms.BSStock.Current("Beutenkennung").ToString, New IO.FileInfo(sDownloadDirectory & qrixi))
                PicQR.Visible = PicQR.Image IsNot Nothing
            Catch ex As Exception
            End Try
        End If
        ' The grids are reloaded for the new VolkID on every record change. The setup methods need
        ' the columns that exist only after the new binding.
        Futter_laden() : DataGrid_Futter_einrichten()
        Honig_laden() : DataGrid_Honig_einrichten()
        Krankheit_laden()
        Varroa_anzeigen()
        ' The combo Text set above fires TextChanged, which may have shown the transfer button; it
        ' is hidden again because the card now matches the record.
        btnÜbernehmen.Visible = False
        ' The 1-based position plus the count: the third of 17 colonies shows "3 / 17". An empty
        ' list gives Position -1, which shows "0 / 0".
        ToolStripStatusLabel1.Text = CStr(Terms.BSStock.Position + 1) & " / " & CStr(Terms.BSStock.Count) & "  " & GetTerm("bienenvölker")
        NEU = False
        Text_Check(Me.Controls, NEU)
    End Sub

    ''' <summary>
    ''' Val reads the leading number and gives 0 for empty or non-numeric text. The result is
    ''' clamped to 0..5, the image indexes: "7" becomes 5 and "-1" becomes 0. The clamped number is
    ''' kept in Zeichenfarbe.
    ''' </summary>
    Public Sub KöniginFarbeAnzeigen(ByVal Farbnummer As String)
        Dim Nr As Integer = Val(Farbnummer)
        If Nr < 0 Then Nr = 0
        If Nr > 5 Then Nr = 5
        Zeichenfarbe = Nr
        PictureBoxKö.Image = frmImage.Königinnen_PNG.Images(Nr)
    End Sub
#End Region

#Region " Stocktermine "
    ''' <summary>
    ''' Builds the control name from column and suffix: ("Durchsicht", "M1") gives txtDurchsichtM1,
    ''' and ("Drohnenbrutschnitt", "M2") gives txtDrohnenbrutM2. Find searches nested containers,
    ''' and (0) takes the first match, so every name built here must exist on the form or the empty
    ''' result array raises an exception.
    ''' </summary>
    Private Function Terminfeld(ByVal Spalte As String, ByVal Endung As String) As Control
        If Spalte = "Drohnenbrutschnitt" Then Spalte = "Drohnenbrut"
        Return Me.Controls.Find("txt" & Spalte & Endung, True)(0)
    End Function

    ' zeigt die Termine aus den drei Jahres-Bindingsources in den Feldern an
    Private Sub Termine_in_Felder()
        ' Index j pairs each source with its field suffix: 0 is the fiscal year GJahr with no
        ' suffix, 1 is M1 and 2 is M2. The labels below name those columns GJahr minus one and
        ' minus two.
        Dim Quellen() As BindingSource = {BSStocktermine, BSStocktermine1, BSStocktermine2}
        Dim Endungen() As String = {"", "M1", "M2"}
        For j = 0 To 2
            For Each Spalte In TerminSpalten
                Dim Wert As String = ""
                ' A source with no current row writes an empty string, so fields never keep the
                ' previous colony's dates.
                If Quellen(j).Current IsNot Nothing Then Wert = Quellen(j).Current(Spalte).ToString
                Terminfeld(Spalte, Endungen(j)).Text = Wert
            Next
        Next
        lblJahr1.Text = GJahr - 1
        lblJahr2.Text = GJahr - 2
    End Sub

    ''' <summary>
    ''' Only BSStocktermine2 raises this, so whatever fills the three sources must set
    ''' BSStocktermine2 last; otherwise the fields show the other two sources as they stood before.
    ''' </summary>
    Private Sub BSStocktermine_DataSourceChanged(ByVal sender As Object, ByVal e As EventArgs) Handles BSStocktermine2.DataSourceChanged
        Termine_in_Felder()
    End Sub

    ''' <summary>schreibt die Termine des Geschäftsjahres: neue Zeile oder Update der vorhandenen</summary>
    Public Sub Stocktermine_speichern()
        ' The nine text values are collected in TerminSpalten order, matching the column list both
        ' statements build.
        Dim Werte As New List(Of Object)
        For Each Spalte In TerminSpalten
            Werte.Add(Terminfeld(Spalte, "").Text)
        Next
        ' No row in the current-year source means this colony has no Stocktermine row for GJahr
        ' yet. The insert prepends the new ID from Make_My_New_Id (read back as MyNewID), VolkID
        ' and GJahr, giving 3 + 9 = 12 values for 12 placeholders.
        If BSStocktermine.Count = 0 Then
            Make_My_New_Id()
            Werte.InsertRange(0, {MyNewID, VolkID, GJahr})
            Befehl_mit_Werten("INSERT INTO Stocktermine (ID,VolkID,Jahr," & String.Join(",", TerminSpalten) & ") VALUES (?,?,?,?,?,?,?,?,?,?,?,?)", Werte.ToArray)
        Else
            ' For the update, String.Join("=?,") plus the trailing "=?" yields "Eingewintert=?, …,
            ' Drohnenbrutschnitt=?" (nine placeholders). The row ID appended here fills the tenth
            ' placeholder in the WHERE clause.
            Werte.Add(BSStocktermine.Current("ID"))
            Befehl_mit_Werten("UPDATE Stocktermine SET " & String.Join("=?,", TerminSpalten) & "=? WHERE ID = ?", Werte.ToArray)
        End If
    End Sub

    ''' <summary>
    ''' With the term panel hidden, the notes group moves to the panel's left edge and widens over
    ''' the freed space.
    ''' </summary>
    Private Sub Group_Notiz_gross()
        GroupNotiz.Left = PanelStocktermine.Left
        GroupNotiz.Width = 647
    End Sub

    ''' <summary>
    ''' With the term panel shown, the notes group is moved right and narrowed so it sits beside the
    ''' panel.
    ''' </summary>
    Private Sub Group_Notiz_klein()
        GroupNotiz.Left = 560
        GroupNotiz.Width = 440
    End Sub

    Private Sub btnMehrTermine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMehrTermine.Click
        Group_Notiz_klein()
        PanelStocktermine.Visible = True
        lblJahr1.Visible = True
        lblJahr2.Visible = True
        btnMehrTermine.Visible = False
        btnTermineweg.Visible = True
    End Sub

    Private Sub btnTermineweg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTermineweg.Click
        PanelStocktermine.Visible = False
        lblJahr1.Visible = False
        lblJahr2.Visible = False
        btnTermineweg.Visible = False
        btnMehrTermine.Visible = True
        Group_Notiz_gross()
    End Sub
#End Region

#Region " Toolbar "
    ''' <summary>
    ''' Nine print entries are created with Tag 0..8, and the click lambda passes the clicked item's
    ''' Tag to Stock_Drucken_Typ. Choose is 1-based, hence Typ + 1: Typ 3 gives the "Ableger" entry.
    ''' This runs once from Load; a second call would add the entries again.
    ''' </summary>
    Private Sub Menues_erstellen()
        For Typ = 0 To 8
            Dim Eintrag As ToolStripItem = TSPrint.DropDownItems.Add(GetTerm(Choose(Typ + 1, "alle", "ewk", "Mehrwabenkästchen", "Ableger", "Wirtschaftsvolk", "zuchtvolk", "pruefvolk", "drohnenvolk", "zeichenfarbe")))
            Eintrag.Tag = Typ
            AddHandler Eintrag.Click, Sub(s, ev) Stock_Drucken_Typ(s.Tag)
        Next
        TSPrint.DropDownItems.Add(New ToolStripSeparator)
        TSPrint.DropDownItems.Add(GetMenuCaption("mnustockkarten"), Nothing, Sub() Stockkarte_drucken())
        TSPrint.DropDownItems.Add(GetTerm("notiz"), Nothing, Sub() Drucken_Vorschau(PrintZusatzseite))
        TSPrint.DropDownItems.Add(GetTerm("beurteilung"), Nothing, Sub() Drucken_Beurteilungsbogen())
        TSHistorie.DropDownItems.Add(GetTerm("historie"), Nothing, Sub() frmStockHistorie.ShowDialog())
        TSHistorie.DropDownItems.Add(GetTerm("historie") & " - " & GetMenuCaption("mnueinstellung"), Nothing, Sub()
                frmHistorienverwaltung.ShowDialog()
                ' The history settings dialog may change the Historie switches, so they are
                ' reloaded right away.
                BSEinstellungen.DataSource = Tabelle_holen("select * from Einstellungen WHERE ID = 1")   ' die geänderten Einstellungen
            End Sub)
    End Sub

    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click,
        TSCopy.Click, TSFirst.Click, TSBack.Click, TSNext.Click, TSLast.Click, TSGewicht.Click, TSVisual.Click, TSTermine.Click,
        TSBeurteilung.Click, TSWaben.Click, TSHelp.Click, TSExit.Click

        ' EndEdit first pushes pending edits from the bound controls into the current row, before
        ' saving, navigating or opening another form. Dispatch is by the sender's Name, so a
        ' renamed button falls through without effect.
        Terms.BSStock.EndEdit()
        Select Case sender.Name
            Case "TSNeu" : Volk_Neu(False)
            Case "TSSave" : Stock_Speichern()
            Case "TSCancel" : Volk_Deaktivieren(True)
            Case "TSCopy" : Volk_Neu(True)
            Case "TSFirst" : Terms.BSStock.MoveFirst()
            Case "TSBack" : Terms.BSStock.MovePrevious()
            Case "TSNext" : Terms.BSStock.MoveNext()
            Case "TSLast" : Terms.BSStock.MoveLast()
            Case "TSGewicht" : If VolkID > 0 Then frmStockGewichte.ShowDialog()
            ' StandID comes from the record's stored stand. KommeVonVisualisierung makes a later
            ' Load keep VolkIDMerk instead of resetting it to 0.
            Case "TSVisual" : StandID = Val(txtStandhilfe.Text) : KommeVonVisualisierung = True : frmStandVisualisierung.ShowDialog()
            Case "TSTermine" : If VolkID > 0 Then frmStockTermine.ShowDialog()
            ' In a single-line If every statement after Then is conditional, so VolkIDMerk is only
            ' set and the dialog only opened for a real colony. The same holds for the TSWaben
            ' line.
            Case "TSBeurteilung" : If VolkID > 0 Then VolkIDMerk = VolkID : frmStockBeurteilung.ShowDialog()
            ' die Wabenanzeige speichert die Zargenzahl selbst: die Karte übernimmt sie, sonst schreibt Speichern die alte zurück (Mono: das gebundene Feld folgt der Zeile nicht)
            Case "TSWaben" : If VolkID > 0 Then frmStockWaben.ShowDialog() : Terms.BSStock.Current("Zargenzahl") = Tabelle_holen("select Zargenzahl from Stockkarten WHERE VolkID = ?", VolkID).Rows(0)(0) : txtZargenzahl.Text = Terms.BSStock.Current("Zargenzahl").ToString
            Case "TSHelp" : Hilfe_aufrufen()
            Case "TSExit" : Me.Close()
        End Select
    End Sub

    ''' <summary>legt ein neues Volk auf dem angezeigten Stand an (Kopie: mit den Feldern des aktuellen Volks)</summary>
    Private Sub Volk_Neu(ByVal Kopie As Boolean)
        ' SelectedValue & "" turns Nothing into an empty string, which Val maps to 0. The new
        ' colony goes to the stand chosen in the combo, not the stand stored for the current
        ' record.
        Dim StandID As Integer = Val(txtStandAnzeige.SelectedValue & "")
        Dim Standname As String = txtStandAnzeige.Text
        ' Presets apply only to a plain new colony, never to a copy. The next line reads
        ' VolkIDMerk as the new colony's ID, so Neues_Volk_Anlegen must leave it there.
        Neues_Volk_Anlegen(StandID, Standname, "", 0, "", chkVorbelegung.Checked And Not Kopie, GetTerm("neu"))
        Dim NeueVolkID As Integer = VolkIDMerk
        If BSEinstellungen.Current("HistorieNeuesVolk") = True Then Historien_Eintrag(NeueVolkID, Date.Today, Date.Today.Year, 1, GetTerm("neuesvolkangelegt"))
        CopY = Kopie
        ' For a copy, VolkID is pointed at the new row while the bound fields still hold the old
        ' colony's values, so Stock_Speichern writes them into the new row. CopY makes it stop
        ' before terms and reload, which this method does itself.
        If Kopie Then VolkID = NeueVolkID : Stock_Speichern()
        Stock_laden(NeueVolkID)
        Daten_Anzeigen_Stock()
        CopY = False
        ' NEU is set only after Daten_Anzeigen_Stock, which resets it to False.
        NEU = True
        Text_Check(Me.Controls, NEU)
        txtBeutenkennung.Focus()
    End Sub

    ''' <summary>schreibt die Felder der Karte in Stockkarten und die Termine in Stocktermine</summary>
    Private Sub Stock_Speichern()
        ' Nothing is written without a colony. The value list must follow the placeholder order
        ' exactly: 23 columns plus VolkID make 24. Val turns empty numeric text into 0. Stand,
        ' Verhalten, Datum and Jahr are not written here.
        If VolkID = 0 Then Exit Sub
        Befehl_mit_Werten("UPDATE Stockkarten SET Beutenkennung=?, Typ=?, Beutenfarbe=?, Beutentyp=?, Wabenmass=?, Zargenzahl=?, Brutwaben=?, Honigwaben=?, Rasse=?, Schlupftag=?, ErsteEilage=?, Zeichenfarbe=?, Zeichennummer=?, Zuechter=?, ZuechterNr=?, Paarung=?, ZuchtbuchNr=?, Belegstelle=?, BelegstellenNr=?, Nachzuchteignung=?, gekört=?, inaktiv=?, Notizen=? WHERE VolkID = ?",
            txtBeutenkennung.Text, Val(txtTyp.Text), Val(txtBeutenfarbe.Text), txtBeutentyp.Text, txtWabenmass.Text, Val(txtZargenzahl.Text),
            CInt(txtBrutwaben.Value), CInt(txtHonigwaben.Value), txtRasse.Text, txtSchlupftag.Text, txtErsteEilage.Text, Val(txtZeichenFarbe.Text),
            txtZeichennummer.Text, txtZuechter.Text, txtZuechterNr.Text, Val(txtPaarung.Text), txtZuchtbuchNr.Text, txtBelegstelle.Text,
            txtBelegstellenNr.Text, chkNachzuchteignung.Checked, chkgekört.Checked, chkInaktiv.Checked, txtNotizen.Text, VolkID)
        ' In copy mode Volk_Neu reloads and displays the new colony itself, and the copy gets no
        ' Stocktermine row from this save.
        If CopY Then Exit Sub
        Stocktermine_speichern()
        ' Reloading shows the stored values and stays on the saved colony. If inaktiv was saved as
        ' checked, Find misses it and the card stays on the row the rebinding starts on.
        Stock_laden(VolkID)
        Daten_Anzeigen_Stock()
    End Sub

    Private Sub Neues_Volk_Speichern()
        Stock_Speichern()
    End Sub

    ''' <summary>setzt das Volk inaktiv; in der Völkerliste kann es wieder aktiviert werden</summary>
    Private Sub Volk_Deaktivieren(ByVal Fragen As Boolean)
        ' Without a colony there is nothing to deactivate. With Fragen = False the question is
        ' skipped, which is how chkInaktiv_Click calls it.
        If VolkID = 0 Then Exit Sub
        msgTopp = GetMessage("msgbestaetigen")
        msg = chkInaktiv.Text & ": " & txtBeutenkennung.Text & " ?"
        If Fragen AndAlso MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Befehl_mit_Werten("UPDATE Stockkarten SET inaktiv = ? WHERE VolkID = ?", True, VolkID)
        ' The target is the previous row, as the deactivated one drops out of the reloaded list.
        ' From position 4 the card shows index 3, the colony before it; from position 0 it stays
        ' at 0. The Count check covers deactivating the last active colony.
        Dim pos As Integer = Math.Max(Terms.BSStock.Position - 1, 0)
        Stock_laden(0)
        If Terms.BSStock.Count > 0 Then Terms.BSStock.Position = pos
        Daten_Anzeigen_Stock()
    End Sub

    ''' <summary>
    ''' Only a click that leaves the box checked deactivates; unchecking does nothing here.
    ''' </summary>
    Private Sub chkInaktiv_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkInaktiv.Click
        ' das Häkchen selbst ist die Bestätigung
        If chkInaktiv.Checked Then Volk_Deaktivieren(False)
    End Sub

#End Region

#Region " Stand, Königin, Beutentyp "
    Private Sub btnÜbernehmen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnÜbernehmen.Click
        ' AlterStand is read from the record-bound name before the update, so the history text
        ' reads "old > new".
        If VolkID = 0 Or txtStandAnzeige.SelectedValue Is Nothing Then Exit Sub
        Dim AlterStand As String = txtStandhilfe2.Text
        Befehl_mit_Werten("UPDATE Stockkarten SET StandID = ?, Stand = ? WHERE VolkID = ?", txtStandAnzeige.SelectedValue, txtStandAnzeige.Text, VolkID)
        If BSEinstellungen.Current("HistorieStandwechsel") = True Then Historien_Eintrag(VolkID, Date.Today, Date.Today.Year, 1, GetTerm("standwechsel") & ": " & AlterStand & " > " & txtStandAnzeige.Text)
        Stock_laden(VolkID)
        Daten_Anzeigen_Stock()
    End Sub

    Private Sub txtStandAnzeige_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtStandAnzeige.TextChanged
        ' The transfer button appears only while the combo shows a stand name different from the
        ' one stored for the colony.
        btnÜbernehmen.Visible = (txtStandAnzeige.Text <> txtStandhilfe2.Text)
    End Sub

    Private Sub btnKöniginFarbe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNeutral.Click, btnblau.Click, btnweiss.Click, btngelb.Click, btnrot.Click, btngrün.Click
        ' Reihenfolge wie frmImage.Königinnen_PNG: 0 ohne, 1 blau, 2 weiß, 3 gelb, 4 rot, 5 grün
        Dim Nr As Integer = Array.IndexOf({"btnNeutral", "btnblau", "btnweiss", "btngelb", "btnrot", "btngrün"}, sender.Name)
        txtZeichenFarbe.Text = Nr
        KöniginFarbeAnzeigen(Nr)
        If VolkID = 0 Then Exit Sub
        ' The colour is saved immediately. Writing it into the bound row as well keeps a later
        ' Stock_Speichern, which saves txtZeichenFarbe, from disagreeing with it.
        Befehl_mit_Werten("UPDATE Stockkarten SET Zeichenfarbe = ? WHERE VolkID = ?", Nr, VolkID)
        If BSEinstellungen.Current("HistorieÄnderungKönigin") = True Then Historien_Eintrag(VolkID, Date.Today, Date.Today.Year, 1, GetTerm("zeichenfarbe"))
        Terms.BSStock.Current("Zeichenfarbe") = Nr
    End Sub

    Private Sub PictureBoxKö_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxKö.Click
        If VolkID = 0 Then Exit Sub
        frmZuchtKönigin.ShowDialog()
        ' This reloads on the colony that was current before the dialog, so the card stays on it.
        Stock_laden(Terms.BSStock.Current("VolkID")) : Daten_Anzeigen_Stock()   ' die Königinnenkarte schreibt in Stockkarten
    End Sub

    Private Sub PicTyp_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PicEwK.MouseMove, PicBegattung.MouseMove, PicAbleger.MouseMove, PicWirtschaft.MouseMove
        ' IndexOf finds the hovered picture among the four, and + 1 adapts it to the 1-based
        ' Choose: PicAbleger is index 2, giving "Ableger".
        ToolStripStatusLabel1.Text = GetTerm(Choose(Array.IndexOf({PicEwK, PicBegattung, PicAbleger, PicWirtschaft}, sender) + 1, "ewk", "Mehrwabenkästchen", "Ableger", "Wirtschaftsvolk")) & " - Doppelklick"
    End Sub

    Private Sub PicTyp_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PicEwK.MouseLeave, PicBegattung.MouseLeave, PicAbleger.MouseLeave, PicWirtschaft.MouseLeave
        ToolStripStatusLabel1.Text = ""
    End Sub

    Private Sub txtBeutenkennung_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtBeutenkennung.TextChanged, txtZeichennummer.TextChanged
        ' Both text boxes share this handler, but only Beutenkennung is mirrored; any edit in
        ' either enables Save.
        lblKennung.Text = txtBeutenkennung.Text
        TSSave.Enabled = True
    End Sub

    Private Sub chkVorbelegung_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkVorbelegung.Click
        ' The preset button is usable only while presets for new colonies are switched off.
        btnVorbelegungSetzen.Enabled = Not chkVorbelegung.Checked
    End Sub
#End Region

#Region " Futter, Honig, Krankheit "
    Public Sub Futter_laden()
        BSFutter.Position = 0   ' Mono: hinter dem Ende der kürzeren Liste wirft das Neubinden; erst auf die erste Zeile
        ' CInt(VolkID) is embedded as an integer literal. VolkID 0 returns an empty table and an
        ' empty grid.
        BSFutter.DataSource = Tabelle_holen("select ID, VolkID, Datum, Jahr, Menge, Sorte, Preis, Fest, Flüssig from Futter WHERE VolkID = " & CInt(VolkID) & " ORDER BY ID")
        DGVFutter.DataSource = Nothing ' Mono: die Tabelle zeigt neue Zeilen nur nach neuer Bindung
        DGVFutter.DataSource = BSFutter
    End Sub

    ''' <summary>
    ''' This must run after Futter_laden, since the columns exist only once the grid is bound. Key
    ''' columns are hidden and headers come from GetTerm. "c2" formats the price as currency with
    ''' two decimals in the current culture.
    ''' </summary>
    Public Sub DataGrid_Futter_einrichten()
        With DGVFutter
            .Columns("ID").Visible = False
            .Columns("VolkID").Visible = False
            .Columns("Jahr").Visible = False
            .Columns("Datum").HeaderText = GetTerm("datum")
            .Columns("Menge").HeaderText = GetTerm("menge")
            .Columns("Sorte").HeaderText = GetTerm("futtersorte")
            .Columns("Preis").HeaderText = GetTerm("preis")
            .Columns("Preis").DefaultCellStyle.Format = "c2"
            .Columns("Fest").HeaderText = GetTerm("fest")
            .Columns("Flüssig").HeaderText = GetTerm("flüssig")
        End With
        ' The saved user layout is applied last so it takes precedence over the defaults set
        ' above.
        myDGVSettingsFutter.ReadDGVSettings(myDGVSettingsFutter.GetBaseDirectory & "tableStockFutter.xml")
    End Sub

    Public Sub Honig_laden()
        BSHonig.Position = 0   ' Mono: wie bei Futter_laden
        BSHonig.DataSource = Tabelle_holen("select ID, SorteID, VolkID, Datum, Jahr, Menge, Trachtsorte from Honig WHERE VolkID = " & CInt(VolkID) & " ORDER BY ID")
        DGVHonig.DataSource = Nothing 
        DGVHonig.DataSource = BSHonig
    End Sub

    Public Sub DataGrid_Honig_einrichten()
        With DGVHonig
            .Columns("ID").Visible = False
            .Columns("SorteID").Visible = False
            .Columns("VolkID").Visible = False
            .Columns("Jahr").Visible = False
            .Columns("Datum").HeaderText = GetTerm("datum")
            .Columns("Menge").HeaderText = GetTerm("menge")
            .Columns("Trachtsorte").HeaderText = GetTerm("honigsorte")
        End With
        myDGVSettingsHonig.ReadDGVSettings(myDGVSettingsHonig.GetBaseDirectory & "tableStockHonig.xml")
    End Sub

    Public Sub Krankheit_laden()
        BSKrankheit.Position = 0   ' Mono: wie bei Futter_laden
        ' Unlike Futter and Honig, this grid has no separate setup method; columns and the saved
        ' layout are handled right here.
        BSKrankheit.DataSource = Tabelle_holen("select ID, VolkID, Datum, Krankheit, Medikament, Behandlung, Menge, Mengeneinheit, WartezeitTage from StockKrankheiten WHERE VolkID = " & CInt(VolkID) & " ORDER BY ID")
        DGVKrankheit.DataSource = Nothing 
        DGVKrankheit.DataSource = BSKrankheit
        DGVKrankheit.Columns("ID").Visible = False
        DGVKrankheit.Columns("VolkID").Visible = False
        myDGVSettingsKrankheit.ReadDGVSettings(myDGVSettingsKrankheit.GetBaseDirectory & "tableStockKrankheit.xml")
    End Sub

    ' Varroa-Behandlungen des Geschäftsjahres: Ja/Nein-Bild und die Liste im Tooltip von btnVarroa
    Private Sub Varroa_anzeigen()
        ' Only the fiscal year GJahr counts, and any Krankheit text containing "varro" matches.
        BSVarroaAnz.DataSource = Tabelle_holen("select Datum, Medikament, Behandlung from StockKrankheiten WHERE VolkID = " & CInt(VolkID) & " AND Jahr = " & CInt(GJahr) & " AND Krankheit LIKE '%varro%' ORDER BY ID")
        PicJa.Visible = BSVarroaAnz.Count > 0
        PicNein.Visible = BSVarroaAnz.Count = 0
        ' Each row becomes "Datum  Medikament  Behandlung". Two rows give a tooltip of GJahr
        ' followed by two lines; none gives GJahr followed by "-".
        Dim Zeilen = CType(BSVarroaAnz.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(z) z("Datum") & "  " & z("Medikament") & "  " & z("Behandlung"))
        ToolTip3.SetToolTip(btnVarroa, GJahr & ": " & If(Zeilen.Any, vbLf & String.Join(vbLf, Zeilen), "-"))
    End Sub

    ' Knopf oder Menü; in der Tabelle nur ein Linksklick auf eine Zeile (nicht auf den Kopf zum Sortieren)
    Private Function Auswahl_oder_Knopf(ByVal sender As Object, ByVal e As EventArgs) As Boolean
        ' Buttons and menu items raise plain EventArgs and always pass. A grid click passes only
        ' with the left button on a data row, since HitTest reports RowIndex -1 on the header. The
        ' sender is late-bound as a DataGridView.
        If Not TypeOf e Is MouseEventArgs Then Return True
        Dim m As MouseEventArgs = e
        Return m.Button = MouseButtons.Left AndAlso sender.HitTest(m.X, m.Y).RowIndex >= 0
    End Function

    Private Sub btnFutterNeu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFutterNeu.Click, NeuToolStripMenuItem.Click, DGVFutter.MouseClick
        If VolkID = 0 Or Not Auswahl_oder_Knopf(sender, e) Then Exit Sub
        ' Button and menu pass Tag 0 to the dialog; a grid click passes the current row's ID.
        frmStockFutter.Tag = If(sender Is DGVFutter AndAlso BSFutter.Current IsNot Nothing, BSFutter.Current("ID"), 0)
        frmStockFutter.ShowDialog()
    End Sub

    Private Sub btnHonigNeu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHonigNeu.Click, ToolStripMenuItemHonigNeu.Click, DGVHonig.MouseClick
        If VolkID = 0 Or Not Auswahl_oder_Knopf(sender, e) Then Exit Sub
        frmStockHonig.Tag = If(sender Is DGVHonig AndAlso BSHonig.Current IsNot Nothing, BSHonig.Current("ID"), 0)
        frmStockHonig.ShowDialog()
    End Sub

    ' Behandlungen erfasst das Bestandsbuch; es öffnet mit diesem Volk und seinem Stand
    Private Sub btnKrankheitNeu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKrankheitNeu.Click, ToolStripMenuItemKrankheitNeu.Click, DGVKrankheit.MouseClick
        If VolkID = 0 Or Not Auswahl_oder_Knopf(sender, e) Then Exit Sub
        Dim f As frmBestandsbuch = frmBestandsbuch
        ' The values are copied into locals before the dialog opens, so the Shown lambda uses this
        ' card's colony and stand even though the dialog changes VolkID.
        Dim Kennung As String = txtBeutenkennung.Text, Stand As String = txtStandhilfe2.Text, KartenVolk As Integer = VolkID
        AddHandler f.Shown, Sub()
                                ' Felder vom angezeigten Eintrag lösen: sonst holt das Verlassen eines Feldes dessen Stand und Bemerkung zurück
                                f.BSBestandsbuch.SuspendBinding()
                                f.ComboVolk.Text = Kennung
                                f.txtStand.Text = Stand
                            End Sub
        f.ShowDialog()
        VolkID = KartenVolk     ' das Bestandsbuch setzt VolkID auf das Volk seines Eintrags
        Krankheit_laden()
    End Sub

    Private Sub Zeile_löschen(ByVal sender As Object, ByVal e As EventArgs) Handles LöschenToolStripMenuItem.Click, ToolStripMenuItemHonigLöschen.Click, ToolStripMenuItemKrankheitLöschen.Click
        ' The Futter grid is the default; the two other menu items switch the source and table
        ' name. The confirmation shows Datum and Menge, columns that all three queries select.
        Dim BS As BindingSource = BSFutter, Tabelle As String = "Futter"
        If sender Is ToolStripMenuItemHonigLöschen Then BS = BSHonig : Tabelle = "Honig"
        If sender Is ToolStripMenuItemKrankheitLöschen Then BS = BSKrankheit : Tabelle = "StockKrankheiten"
        If BS.Current Is Nothing Then Exit Sub
        msgTopp = GetMessage("msgpositioncancel")
        msg = GetTerm("datensatzloeschen") & vbLf & vbLf & BS.Current("Datum").ToString & vbLf & BS.Current("Menge").ToString
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Befehl_mit_Werten("DELETE FROM " & Tabelle & " WHERE ID = ?", BS.Current("ID"))
        ' All three grids are reloaded, whichever table lost the row.
        Futter_laden() : Honig_laden() : Krankheit_laden()
    End Sub

    ' vergrößert eine Tabelle über die Karte oder stellt sie zurück
    Private Sub Grid_Groesse(ByVal sender As Object, ByVal e As EventArgs) Handles btnFutterGroesser.Click, btnFutterklein.Click,
        btnHonigGrosser.Click, btnHonigklein.Click, btnKrankheitGroesser.Click, btnKrankheitKlein.Click
        ' The sender picks the group box, and a name ending in "klein" (checked in lower case, so
        ' both "klein" and "Klein" match) shrinks it to 140. Any other sender enlarges it to 430
        ' and brings it in front of the neighbouring groups.
        Dim Gruppe As GroupBox = GroupFutter
        If sender Is btnHonigGrosser Or sender Is btnHonigklein Then Gruppe = GroupHonig
        If sender Is btnKrankheitGroesser Or sender Is btnKrankheitKlein Then Gruppe = GroupKrankheit
        If sender.Name.ToString.ToLower.EndsWith("klein") Then
            Gruppe.Height = 140
        Else
            Gruppe.Height = 430
            Gruppe.BringToFront()
        End If
    End Sub

    Private Sub DGV_Sorted(ByVal sender As Object, ByVal e As EventArgs) Handles DGVFutter.Sorted, DGVHonig.Sorted, DGVKrankheit.Sorted
        ' After sorting, the grid scrolls so the current row stays in view.
        If sender.CurrentRow IsNot Nothing Then sender.FirstDisplayedScrollingRowIndex = sender.CurrentRow.Index
    End Sub
#End Region

#Region " Arbeitszeit "
    ' Die Arbeitszeit am Volk geht als Eintrag in die Historie (Menge = Stunden)
    Private Sub btnArbeitszeitNeu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnArbeitszeitNeu.Click
        txtArbeitszeit.Text = ""
        txtTätigkeit.Text = ""
        txtArbeitszeit.Focus()
    End Sub

    Private Sub btnArbeitszeitSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnArbeitszeitSave.Click
        ' Non-numeric hours or no colony turn the field orange and stop; both statements belong to
        ' the single-line If.
        If VolkID = 0 Or Not IsNumeric(txtArbeitszeit.Text) Then txtArbeitszeit.BackColor = Color.Orange : Exit Sub
        ' The hours go in as the amount argument of the history entry, as text; the entry text is
        ' the label plus the activity.
        Historien_Eintrag(VolkID, Date.Today, Date.Today.Year, txtArbeitszeit.Text, lblArbeitszeit.Text & ": " & txtTätigkeit.Text)
        ' Save stays disabled until the hours text changes again, so one entry is not written
        ' twice.
        btnArbeitszeitSave.Enabled = False
    End Sub

    Private Sub txtArbeitszeit_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtArbeitszeit.TextChanged
        ' Any edit clears the orange warning and allows saving only for numeric text.
        btnArbeitszeitSave.Enabled = IsNumeric(txtArbeitszeit.Text)
        txtArbeitszeit.BackColor = Color.LightGoldenrodYellow
    End Sub
#End Region

#Region " Drucken "
    ''' <summary>
    ''' Any error from the preview goes to Zentrale_Fehlerbehandlung instead of escaping to the
    ''' caller.
    ''' </summary>
    Private Sub Drucken_Vorschau(ByVal Dokument As Printing.PrintDocument)
        Try
            PrintPreviewDialog1.Document = Dokument
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            Zentrale_Fehlerbehandlung("Drucken_Vorschau", ex.Message, "")
        End Try
    End Sub

    ' Stockkarte: Beschriftung und Inhalt der sichtbaren Felder untereinander
    Private Sub Stockkarte_drucken()
        ' The header line names the form, stand and hive label, followed by a blank line.
        Dim Zeilen As New System.Text.StringBuilder
        Zeilen.AppendLine(Me.Text & " - " & txtStandAnzeige.Text & " - " & txtBeutenkennung.Text).AppendLine()
        Dim Felder() As Control = {lblBeutentyp, txtBeutentyp, lblWabenmass, txtWabenmass, lblBrutwaben, txtBrutwaben, lblHonigwaben, txtHonigwaben,
                          lblRasse, txtRasse, lblGeburtsjahr, txtSchlupftag, lblErsteEilage, txtErsteEilage, lblZeichennummer, txtZeichennummer,
                          lblZüchter, txtZuechter, lblZuchtbuchNr, txtZuchtbuchNr, lblBelegstelle, txtBelegstelle}
        ' The array holds label/field pairs, so i steps by 2 and i + 1 is the field. Labels are
        ' padded to 30 characters: 22 controls give 11 lines.
        For i = 0 To Felder.Length - 1 Step 2
            Zeilen.AppendLine(Felder(i).Text.PadRight(30) & Felder(i + 1).Text)
        Next
        Zeilen.AppendLine()
        ' The term lines use the raw column names as captions, with the current-year values.
        For Each Spalte In TerminSpalten
            Zeilen.AppendLine(Spalte.PadRight(30) & Terminfeld(Spalte, "").Text)
        Next
        tbAusgabe.Text = Zeilen.ToString
        Drucken_Vorschau(PrintDocument1)
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The whole text is drawn as one string at 50,50. HasMorePages is never set, so the
        ' preview has one page.
        e.Graphics.DrawString(tbAusgabe.Text, Fonti10, Brushes.Black, 50, 50)
    End Sub

    Private Sub PrintZusatzseite_Drucken(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs) Handles PrintZusatzseite.PrintPage
        PrintZusatzseite_PrintPage(sender, e)
    End Sub

    ' Der Beurteilungsbogen ist der von frmPruefgruppenDrucken, mit den Daten dieses Volks
    Private Sub PrintDocument3_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        ' On every page event this colony's Stockkarten row is loaded into the other form's
        ' source, and then its page drawing runs with it.
        frmPruefgruppenDrucken.BSVolkdaten.DataSource = Tabelle_holen("select * from Stockkarten WHERE VolkID = " & CInt(VolkID))
        frmPruefgruppenDrucken.PruefWichtungen_holen()   ' die Wichtungen füllt sonst erst ihr Load
        frmPruefgruppenDrucken.PrintDocument3_PrintPage(sender, e)
    End Sub
#End Region

End Class
