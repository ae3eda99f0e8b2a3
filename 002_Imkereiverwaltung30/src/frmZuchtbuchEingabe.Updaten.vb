' Edits one queen's record in the Zuchtbuch table. Text boxes are bound to the current row of
' BindingSourceKoenigin, and edits fire TextChanged handlers that set Changed and switch on the
' save button. Zuchtbuch_Update writes the boxes back with a hand-built UPDATE through execNQuery.
' Mating-station data goes through helper boxes (txtLV4A, txtZ4A, txtNr4A, txtJ4A): clicking the
' station box lays them over the bound 4A boxes, a station ID change looks up drones for that
' station and year, and btnübernehmen copies the helper values into the bound boxes and then
' saves. MerkID and SQL are shared between methods, so each method sets them right before use.
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Imports Word = Microsoft.Office.Interop.Word
Imports Microsoft.office.core

Partial Public Class frmZuchtbuchEingabe
    Inherits System.Windows.Forms.Form

    ' definition einer db-verbindung

    Private conn As New OleDbConnection(mCnnStr)

    Dim NEU As Boolean = False
    ''' <summary>
    ''' Starts at 0 and is written as is into the Zeichenfarbe column by each update.
    ''' </summary>
    Dim Zeichenfarbe As Integer = 0

    ''' <summary>
    ''' Links each box to one column of the current BindingSourceKoenigin row, so moving the binding
    ''' source refills the form. Clearing each box's bindings first lets this run more than once,
    ''' because a second binding on the same property would throw.
    ''' </summary>
    Private Sub Daten_Anbinden_Textfelder()
        lblVolkID.DataBindings.Clear()
        lblVolkID.DataBindings.Add("text", BindingSourceKoenigin, "VolkID")
        txtRasse.DataBindings.Clear()
        txtRasse.DataBindings.Add("Text", BindingSourceKoenigin, "Rasse") 'OK
        txtSchlupftag.DataBindings.Clear()
        txtSchlupftag.DataBindings.Add("Text", BindingSourceKoenigin, "Schlupf") 'OK
        txtZeichennummer.DataBindings.Clear()
        txtZeichennummer.DataBindings.Add("Text", BindingSourceKoenigin, "Zeichen") 'OK
        txtEiablage.DataBindings.Clear()
        txtEiablage.DataBindings.Add("Text", BindingSourceKoenigin, "Eiablage") 'OK
        txtZuchtbuchNr.DataBindings.Clear()
        txtZuchtbuchNr.DataBindings.Add("Text", BindingSourceKoenigin, "ZuchtbuchNr") 'OK
        txtLinie.DataBindings.Clear()
        txtLinie.DataBindings.Add("Text", BindingSourceKoenigin, "Linie") 'OK
        txtGF.DataBindings.Clear()
        txtGF.DataBindings.Add("Text", BindingSourceKoenigin, "GF") 'OK
        txtBelegstelle.DataBindings.Clear()
        txtBelegstelle.DataBindings.Add("Text", BindingSourceKoenigin, "Belegstelle") 'OK
        txtBelegKurz.DataBindings.Clear()
        txtBelegKurz.DataBindings.Add("Text", BindingSourceKoenigin, "BelegstelleKurz") 'OK
        txtVerbleib.DataBindings.Clear()
        txtVerbleib.DataBindings.Add("Text", BindingSourceKoenigin, "Verbleib") 'OK
        txtAbStammungMutter.DataBindings.Clear()
        txtAbStammungMutter.DataBindings.Add("Text", BindingSourceKoenigin, "AbstammungB") ' OK
        LV1ATextBox.DataBindings.Clear()
        LV1ATextBox.DataBindings.Add("Text", BindingSourceKoenigin, "LV1A")
        Z1ATextBox.DataBindings.Clear()
        Z1ATextBox.DataBindings.Add("Text", BindingSourceKoenigin, "Z1A")
        NR1ATextBox.DataBindings.Clear()
        NR1ATextBox.DataBindings.Add("Text", BindingSourceKoenigin, "NR1A")
        J1ATextBox.DataBindings.Clear()
        J1ATextBox.DataBindings.Add("Text", BindingSourceKoenigin, "J1A")
        LV2ATextBox.DataBindings.Clear()
        LV2ATextBox.DataBindings.Add("Text", BindingSourceKoenigin, "LV2A")
        Z2ATextBox.DataBindings.Clear()
        Z2ATextBox.DataBindings.Add("Text", BindingSourceKoenigin, "Z2A")
        NR2ATextBox.DataBindings.Clear()
        NR2ATextBox.DataBindings.Add("Text", BindingSourceKoenigin, "NR2A")
        J2ATextBox.DataBindings.Clear()
        J2ATextBox.DataBindings.Add("Text", BindingSourceKoenigin, "J2A")
        LV4ATextBox.DataBindings.Clear()
        LV4ATextBox.DataBindings.Add("Text", BindingSourceKoenigin, "LV4A")
        Z4ATextBox.DataBindings.Clear()
        Z4ATextBox.DataBindings.Add("Text", BindingSourceKoenigin, "Z4A")
        NR4ATextBox.DataBindings.Clear()
        NR4ATextBox.DataBindings.Add("Text", BindingSourceKoenigin, "NR4A")
        J4ATextBox.DataBindings.Clear()
        J4ATextBox.DataBindings.Add("Text", BindingSourceKoenigin, "J4A")
        txtSanftmut.DataBindings.Clear()
        txtSanftmut.DataBindings.Add("Text", BindingSourceKoenigin, "Sanftmut") ' OK
        txtWabensitz.DataBindings.Clear()
        txtWabensitz.DataBindings.Add("Text", BindingSourceKoenigin, "Wabensitz") 'OK
        txtSchwarmneigung.DataBindings.Clear()
        txtSchwarmneigung.DataBindings.Add("Text", BindingSourceKoenigin, "Schwarmtrieb") 'OK
        txtWinterfestigkeit.DataBindings.Clear()
        txtWinterfestigkeit.DataBindings.Add("Text", BindingSourceKoenigin, "Winterfestigkeit") 'OK
        txtFrühjahrsentwicklung.DataBindings.Clear()
        txtFrühjahrsentwicklung.DataBindings.Add("Text", BindingSourceKoenigin, "Frühjahrsentwicklung") 'OK
        txtVolksstärke.DataBindings.Clear()
        txtVolksstärke.DataBindings.Add("Text", BindingSourceKoenigin, "Volksstärke") 'OK
        txtFruchtbarkeit.DataBindings.Clear()
        txtFruchtbarkeit.DataBindings.Add("Text", BindingSourceKoenigin, "Fruchtbarkeit") 'OK
        txtVitalitätBienen.DataBindings.Clear()
        txtVitalitätBienen.DataBindings.Add("Text", BindingSourceKoenigin, "VitalitätBienen") 'OK
        txtVitalitätBrut.DataBindings.Clear()
        txtVitalitätBrut.DataBindings.Add("Text", BindingSourceKoenigin, "VitalitätBrut") 'OK
        txtWirrbau.DataBindings.Clear()
        txtWirrbau.DataBindings.Add("Text", BindingSourceKoenigin, "Wirrbau") 'OK
        txtPropolis.DataBindings.Clear()
        txtPropolis.DataBindings.Add("Text", BindingSourceKoenigin, "Propolis") 'OK
        txtVarroaBefall.DataBindings.Clear()
        txtVarroaBefall.DataBindings.Add("Text", BindingSourceKoenigin, "Varroaschaden") 'OK
        txtHonigErtragFrüh.DataBindings.Clear()
        txtHonigErtragFrüh.DataBindings.Add("Text", BindingSourceKoenigin, "Honig1") 'OK
        txtHonigErtragSommer.DataBindings.Clear()
        txtHonigErtragSommer.DataBindings.Add("Text", BindingSourceKoenigin, "Honig2") 'OK
        txtHonigErtragSpät.DataBindings.Clear()
        txtHonigErtragSpät.DataBindings.Add("Text", BindingSourceKoenigin, "Honig3") 'OK
        txtHonigGesamt.DataBindings.Clear()
        txtHonigGesamt.DataBindings.Add("Text", BindingSourceKoenigin, "HonigGesamt") 'OK
    End Sub

    ''' <summary>
    ''' Doubles every single quote so a value can sit inside a quoted SQL literal. For example, a'b
    ''' becomes a''b.
    ''' </summary>
    Private Function SqlText(ByVal Wert As String) As String
        Return Replace(Wert, "'", "''")
    End Function

    ''' <summary>
    ''' Builds one UPDATE from the visible boxes for the current binding-source row. On any
    ''' exception it shows the message and returns early, so Changed stays True and the fields stay
    ''' as they were.
    ''' </summary>
    Private Sub Zuchtbuch_Update()
        Dim Abstammung, BelegstelleD, AbstammungB, Belegstelle, BelegstelleKurz, BelegstellenNr, BelegstellenID As String

        ' MerkID-Wert muss in Variable gesichert werden
        Try
            BelegstelleD = "D"

            ' The drone-side pedigree box is stored in the BelegstelleDrohnen column, while the
            ' AbstammungB column takes the mother box.
            AbstammungB = txtAbStammungDrohn.Text
            If AbstammungB = "" Then AbstammungB = "?"

            ' Empty mating station texts are stored as "?" and empty numbers as "0", so these
            ' columns never receive an empty string. Without a station in the box, the other station
            ' fields (bound to the station list) are not taken either.
            Belegstelle = txtBelegstelle.Text
            If Belegstelle = "" Then Belegstelle = "?"

            BelegstelleKurz = txtBelegKurz.Text
            If BelegstelleKurz = "" Or Belegstelle = "?" Then BelegstelleKurz = "?"

            BelegstellenNr = txtBelegstellenNr.Text
            If BelegstellenNr = "" Or Belegstelle = "?" Then BelegstellenNr = "0"

            BelegstellenID = txtBelegstellenID.Text
            If BelegstellenID = "" Or Belegstelle = "?" Then BelegstellenID = "0"

            ' The empty-to-"0" defaults are written back into the boxes themselves, so the form
            ' shows "0" after saving. They also keep the CInt and CSng calls below from receiving
            ' an empty string, which they cannot convert.
            If txtNr4A.Text = "" Then txtNr4A.Text = "0"
            If txtZ4A.Text = "" Then txtZ4A.Text = "0"
            If txtJ4A.Text = "" Then txtJ4A.Text = "0"

            If txtHonigErtragFrüh.Text = "" Then txtHonigErtragFrüh.Text = "0"
            If txtHonigErtragSommer.Text = "" Then txtHonigErtragSommer.Text = "0"
            If txtHonigErtragSpät.Text = "" Then txtHonigErtragSpät.Text = "0"
            If txtHonigGesamt.Text = "" Then txtHonigGesamt.Text = "0"

            If txtSanftmut.Text = "" Then txtSanftmut.Text = "0"
            If txtWabensitz.Text = "" Then txtWabensitz.Text = "0"
            If txtSchwarmneigung.Text = "" Then txtSchwarmneigung.Text = "0"
            If txtWinterfestigkeit.Text = "" Then txtWinterfestigkeit.Text = "0"
            If txtFrühjahrsentwicklung.Text = "" Then txtFrühjahrsentwicklung.Text = "0"
            If txtVolksstärke.Text = "" Then txtVolksstärke.Text = "0"
            If txtFruchtbarkeit.Text = "" Then txtFruchtbarkeit.Text = "0"
            If txtVitalitätBienen.Text = "" Then txtVitalitätBienen.Text = "0"
            If txtVitalitätBrut.Text = "" Then txtVitalitätBrut.Text = "0"
            If txtWirrbau.Text = "" Then txtWirrbau.Text = "0"
            If txtPropolis.Text = "" Then txtPropolis.Text = "0"
            If txtVarroaBefall.Text = "" Then txtVarroaBefall.Text = "0"
            If txtGF.Text = "" Then txtGF.Text = "0"

            ' The new pedigree text is derived from the race and the helper boxes txtNr4A, txtJ4A
            ' and txtZ4A, which the lines above guarantee are not empty.
            Abstammung = MyZuchtbuchnummerB_Neu(txtRasse.Text, txtNr4A.Text, txtJ4A.Text, txtZ4A.Text)

            ' MerkID has to be reloaded here because txtBelegstellenID_TextChanged puts a station
            ' ID into the same variable. If the binding source has no current row, this line
            ' throws and the Catch reports it.
            MerkID = BindingSourceKoenigin.Current("ID")
            ' Every value, numbers included, is written as a quoted literal. CInt and CSng parse
            ' with the current culture. A non-numeric entry in GF or a rating field throws before
            ' execNQuery runs, and the Catch below reports it and leaves the record unsaved. For example,
            ' RasseKurz for "Carnica" is "C", and for an empty Rasse it is "".
            SQL = "UPDATE Zuchtbuch SET " & _
                  "Rasse= '" & SqlText(txtRasse.Text) & "'," & _
                  "RasseKurz= '" & SqlText(Mid(txtRasse.Text, 1, 1)) & "'," & _
                  "AbstammungB= '" & SqlText(txtAbStammungMutter.Text) & "'," & _
                  "AbstammungNeu= '" & SqlText(Abstammung) & "'," & _
                  "BelegstelleDrohnen= '" & SqlText(AbstammungB) & "'," & _
                  "Linie= '" & SqlText(txtLinie.Text) & "'," & _
                  "GF= '" & CStr(CInt(txtGF.Text)) & "'," & _
                  "LV2A= '" & SqlText(LV2ATextBox.Text) & "'," & _
                  "Z2A= '" & SqlText(Z2ATextBox.Text) & "'," & _
                  "Nr2A= '" & SqlText(NR2ATextBox.Text) & "'," & _
                  "J2A= '" & SqlText(J2ATextBox.Text) & "'," & _
                  "LV4A= '" & SqlText(LV4ATextBox.Text) & "'," & _
                  "Z4A= '" & SqlText(Z4ATextBox.Text) & "'," & _
                  "Nr4A= '" & SqlText(NR4ATextBox.Text) & "'," & _
                  "J4A= '" & SqlText(J4ATextBox.Text) & "'," & _
                  "Schlupf= '" & SqlText(txtSchlupftag.Text) & "'," & _
                  "Zeichen= '" & SqlText(txtZeichennummer.Text) & "'," & _
                  "Zeichenfarbe= '" & Zeichenfarbe & "'," & _
                  "Paartyp= '" & SqlText(txtPaarungstyp.Text) & "'," & _
                  "Belegstelle= '" & SqlText(Belegstelle) & "'," & _
                  "BelegstelleKurz= '" & SqlText(BelegstelleKurz) & "'," & _
                  "BelegstellenNr= '" & SqlText(BelegstellenNr) & "'," & _
                  "BelegstelleID= '" & SqlText(BelegstellenID) & "'," & _
                  "Eiablage= '" & SqlText(txtEiablage.Text) & "'," & _
                  "Verbleib= '" & SqlText(txtVerbleib.Text) & "'," & _
                  "Honig1= '" & CSng(txtHonigErtragFrüh.Text) & "'," & _
                  "Honig2= '" & CSng(txtHonigErtragSommer.Text) & "'," & _
                  "Honig3= '" & CSng(txtHonigErtragSpät.Text) & "'," & _
                  "HonigGesamt= '" & CSng(txtHonigGesamt.Text) & "'," & _
                  "Sanftmut= '" & CSng(txtSanftmut.Text) & "'," & _
                  "Wabensitz= '" & SqlText(txtWabensitz.Text) & "'," & _
                  "Schwarmtrieb= '" & CSng(txtSchwarmneigung.Text) & "'," & _
                  "Winterfestigkeit= '" & CSng(txtWinterfestigkeit.Text) & "'," & _
                  "Frühjahrsentwicklung= '" & CSng(txtFrühjahrsentwicklung.Text) & "'," & _
                  "Volksstärke= '" & CSng(txtVolksstärke.Text) & "'," & _
                  "Fruchtbarkeit= '" & CSng(txtFruchtbarkeit.Text) & "'," & _
                  "VitalitätBienen= '" & CSng(txtVitalitätBienen.Text) & "'," & _
                  "VitalitätBrut= '" & CSng(txtVitalitätBrut.Text) & "'," & _
                  "Wirrbau= '" & CSng(txtWirrbau.Text) & "'," & _
                  "Propolis= '" & CSng(txtPropolis.Text) & "'," & _
                  "Varroaschaden= '" & CSng(txtVarroaBefall.Text) & "'" & _
                  " WHERE ID = " & MerkID

            ' Writes the finished statement to the debug output before it runs.
            Debug.Print(SQL)

            execNQuery(SQL)
        Catch ex As Exception
            ' If the exception happens before the assignment above, SQL still holds the text left
            ' by an earlier call.
            Debug.Print(SQL)
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' This is reached only after execNQuery returned without an exception.
        Changed = False

        ' Daten werden mit der Datenquelle nicht Synchronisiert
        ' Deshalb muss ich das selbst machen ***********************************

        Textfelder_2A_Ausschalten()

        ' After a save the mother (2A) and mating (4A) boxes are locked again until btnMutter or
        ' btnAnPaarung unlocks them.
        Textfelder_4A_Ausschalten()

        ' Reloads the grid on frmZuchtbuch for the current breeding year so it shows the stored
        ' values.
        frmZuchtbuch.Daten_für_Grid_holen(AktuellesJahrZuchtPaarung)

    End Sub

    ''' <summary>
    ''' Mirrors the station's mating type into txtPaarung, then refreshes the mating-type display.
    ''' </summary>
    Private Sub txtBelegPaartyp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBelegPaartyp.TextChanged
        Changed = True
        Coolbar_SaveButton_AN()

        txtPaarung.Text = txtBelegPaartyp.Text

        Paarungstyp_anzeigen()
    End Sub

    ''' <summary>
    ''' Mirrors the record's own mating type into the same txtPaarung box, so whichever of the two
    ''' changed last wins.
    ''' </summary>
    Private Sub txtPaarungstyp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPaarungstyp.TextChanged
        Changed = True
        Coolbar_SaveButton_AN()

        txtPaarung.Text = txtPaarungstyp.Text
    End Sub

    Private Sub txtPaarungstypc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPaarungstypc.TextChanged
        Changed = True
        Coolbar_SaveButton_AN()
    End Sub

    ''' <summary>
    ''' Runs when a station ID lands in the box. It looks up the drone entries for that station and
    ''' year, then offers btnübernehmen.
    ''' </summary>
    Private Sub txtBelegstellenID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBelegstellenID.TextChanged
        Changed = True
        Coolbar_SaveButton_AN()

        ' check Werte 
        If txtBelegstellenID.Text = "" Then txtBelegstellenID.Text = "0"
        ' Setting Text to "0" above raises this handler again once. In that nested call the text
        ' is already "0", so it does not loop.
        MerkID = CInt(txtBelegstellenID.Text)
        ' An empty year box defaults to the current year. For example, station ID 7 with J1A empty
        ' selects ZuchtDrohnen rows with BelegstelleID = 7 and Jahr equal to today's year.
        If J1ATextBox.Text = "" Then J1ATextBox.Text = Date.Today.Year
        Jahr = J1ATextBox.Text

        ' Both values are numbers put directly into the statement: MerkID comes from CInt, and
        ' Jahr is passed through CInt.
        SQL = "select * from ZuchtDrohnen " & _
            " WHERE (((ZuchtDrohnen.[BelegstelleID])=" & MerkID & _
            " AND (ZuchtDrohnen.[Jahr])=" & CInt(Jahr) & _
            ")); "
        GetDrohnen(SQL, MerkID, Jahr)

        btnübernehmen.Visible = True
    End Sub

    ''' <summary>
    ''' Hides the helper 4A boxes again, which undoes what txtBelegstelle_Click shows.
    ''' </summary>
    Private Sub Belegstelle_Wechsel_Textfelder_Ausschalten()
        txtLV4A.Visible = False
        txtZ4A.Visible = False
        txtNr4A.Visible = False
        txtJ4A.Visible = False
    End Sub

    ''' <summary>
    ''' Lays each helper box exactly over its bound counterpart by copying Left and Top, so the user
    ''' types station data into the helpers without touching the bound values until btnübernehmen
    ''' copies them.
    ''' </summary>
    Private Sub txtBelegstelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBelegstelle.Click
        txtLV4A.Visible = True
        txtLV4A.Left = LV4ATextBox.Left
        txtLV4A.Top = LV4ATextBox.Top

        txtZ4A.Visible = True
        txtZ4A.Left = Z4ATextBox.Left
        txtZ4A.Top = Z4ATextBox.Top

        txtNr4A.Visible = True
        txtNr4A.Left = NR4ATextBox.Left
        txtNr4A.Top = NR4ATextBox.Top

        txtJ4A.Visible = True
        txtJ4A.Left = J4ATextBox.Left
        txtJ4A.Top = J4ATextBox.Top

        txtPaarungstypc.Enabled = False


    End Sub

    ''' <summary>
    ''' FormGeLaden stops the first binding fill during loading from marking the record as changed.
    ''' </summary>
    Private Sub txtBelegstelle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBelegstelle.TextChanged

        If FormGeLaden = False Then Exit Sub

        Changed = True
        Coolbar_SaveButton_AN()

    End Sub

    ''' <summary>
    ''' Any change to the race flags the record as unsaved.
    ''' </summary>
    Private Sub txtRasse_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRasse.TextChanged
        Changed = True

        If Changed Then
            Coolbar_SaveButton_AN()
        Else
            Coolbar_SaveButton_Aus()
        End If

    End Sub

    ''' <summary>
    ''' One handler for six plain fields; each of them only marks the record as unsaved.
    ''' </summary>
    Private Sub txtSchlupftag_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSchlupftag.TextChanged, txtZeichennummer.TextChanged, txtEiablage.TextChanged, txtBelegstellenNr.TextChanged, txtBelegKurz.TextChanged, txtVerbleib.TextChanged
        Changed = True
        Coolbar_SaveButton_AN()
    End Sub

    ''' <summary>
    ''' Copies the station short name into txtBelegKurz, whose own TextChanged handler then marks
    ''' the record as changed.
    ''' </summary>
    Private Sub txtBelegstelleKurzbez_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBelegstelleKurzbez.TextChanged
        txtBelegKurz.Text = txtBelegstelleKurzbez.Text
    End Sub

    ''' <summary>
    ''' Any typing in the helper line number offers the take-over button again.
    ''' </summary>
    Private Sub txtLV4A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLV4A.TextChanged
        btnübernehmen.Visible = True
    End Sub

    ''' <summary>
    ''' The copy into the bound 4A boxes must come before Zuchtbuch_Update, because the UPDATE reads
    ''' LV4A, Z4A, Nr4A and J4A from those bound boxes. The helpers and the station box are then
    ''' locked so the stored station cannot drift from what was saved.
    ''' </summary>
    Private Sub btnübernehmen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnübernehmen.Click
        LV4ATextBox.Text = txtLV4A.Text
        txtLV4A.BackColor = Color.White
        txtLV4A.Enabled = False

        Z4ATextBox.Text = txtZ4A.Text
        txtZ4A.BackColor = Color.White
        txtZ4A.Enabled = False

        NR4ATextBox.Text = txtNr4A.Text
        txtNr4A.BackColor = Color.White
        txtNr4A.Enabled = False

        J4ATextBox.Text = txtJ4A.Text
        txtJ4A.BackColor = Color.White
        txtJ4A.Enabled = False

        btnübernehmen.Visible = False

        txtBelegstelle.Enabled = False

        'update Zuchtbuch

        Zuchtbuch_Update()

        ' These buttons are hidden even when Zuchtbuch_Update reported an error, because that
        ' method handles its own exceptions and returns normally.
        btnMutter.Visible = False
        btnAnPaarung.Visible = False

    End Sub

    Private Sub Textfelder_4A_Ausschalten()
        LV4ATextBox.Enabled = False
        Z4ATextBox.Enabled = False
        NR4ATextBox.Enabled = False
        J4ATextBox.Enabled = False
    End Sub

    Private Sub Textfelder_2A_Ausschalten()
        LV2ATextBox.Enabled = False
        Z2ATextBox.Enabled = False
        NR2ATextBox.Enabled = False
        J2ATextBox.Enabled = False
    End Sub

    ''' <summary>
    ''' Unlocks the mother line fields for editing; the next save locks them again.
    ''' </summary>
    Private Sub btnMutter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMutter.Click
        LV2ATextBox.Enabled = True
        Z2ATextBox.Enabled = True
        NR2ATextBox.Enabled = True
        J2ATextBox.Enabled = True
    End Sub

    ''' <summary>
    ''' Unlocks the bound mating-station fields for direct editing; the next save locks them again.
    ''' </summary>
    Private Sub btnAnPaarung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnPaarung.Click
        LV4ATextBox.Enabled = True
        Z4ATextBox.Enabled = True
        NR4ATextBox.Enabled = True
        J4ATextBox.Enabled = True
    End Sub

    Private Sub Hilfe_aufrufen()

        ' hifesystem aufrufen durch aufruf der html-hilfe
        HTMLHelp_ShowTopic("zuchtbucheingabe.htm")
    End Sub

    ''' <summary>
    ''' Opens the help topic when F1 is pressed, if the form receives the key.
    ''' </summary>
    Private Sub frmZucht_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        ' Modifier flags sit above the low 16 bits of KeyData, so the division moves them down.
        ' For example, Shift gives 1, Control gives 2 and Alt gives 4.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        'Knopf gedrückt ?

        Select Case KeyCode

            Case System.Windows.Forms.Keys.F1
                'Hilfe
                KeyCode = 0
                HTMLHelp_ShowTopic("zuchtbucheingabe.htm")

        End Select

    End Sub

    ''' <summary>
    ''' InitializeComponent creates the designer controls, which must exist before any binding or
    ''' handler touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmZucht_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing from inside FormClosing is deferred through BeginInvoke so the close can
        ' finish first. That needs a window handle, so without one the form is disposed directly.
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
        ' Makes sure the close is not cancelled.
        e.Cancel = False
    End Sub
End Class
