' Manages queen-rearing series on a form. A year-tabbed grid lists rows of the Zuchtserien table,
' and text fields bound read-only to the same BindingSource show the current row. Choosing a
' calendar day sets the start day. From it, Datum_setzen derives ten step dates using signed day
' offsets read from the Zuchtparameter table. New series are inserted with placeholder commands,
' and the success amount is written back by an SQL update. Handing a series over creates one
' Zuchtbuch entry per successful queen. Each loader stores its adapter in the shared field mTA, so
' mTA always refers to the table loaded last; the grid's year filter comes from AktuellesJahrZucht
' and ClickID, which the tab handler sets.
Partial Public Class frmZuchtserien
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes the success amount and the derived percentage into the current Zuchtserien row. The
    ''' row is identified by its ID, which is kept in the shared field MerkID. It returns without a
    ''' query when the grid holds no rows, because Current would then have no ID to read.
    ''' </summary>
    Private Sub Updaten_Zuchtserie_Erfolg_setzen()
        If BindingSourceZucht.Count = 0 Then
            Exit Sub
        End If


        ' An empty success field is turned into "0" before conversion, so it is stored as zero
        ' rather than failing in Convert.ToInt16.
        If txtErfolgsmenge.Text = "" Then txtErfolgsmenge.Text = "0"

        ' Both texts must hold whole numbers between -32768 and 32767; Convert.ToInt16 throws for
        ' anything else, including an empty Menge field.
        Dim AnfangsMenge As Int16 = Convert.ToInt16(txtMenge.Text)
        Dim Erfolgsmenge As Int16 = Convert.ToInt16(txtErfolgsmenge.Text)
        Dim errechneterProzentsatz As Single = 0

        ' VB's / yields a Double, so the ratio is fractional before scaling: 18 of 24 gives 0.75,
        ' stored as 75. With Menge 0 the percentage stays 0.
        If AnfangsMenge <> 0 Then
            errechneterProzentsatz = Convert.ToSingle(CDec(Erfolgsmenge / AnfangsMenge) * 100)
        End If

        ' Update des Records 

        MerkID = BindingSourceZucht.Current("ID")
        ' Both values go into the statement as quoted text. The percentage appears in the Single's
        ' string form, so 18 of 24 is written as 75 and 2 of 3 as about 66.66667.
        SQL = "UPDATE Zuchtserien SET Erfolgsmenge= '" & txtErfolgsmenge.Text & "',ErfolgProzent= '" & errechneterProzentsatz & "' WHERE ID = " & MerkID

        execNQuery(SQL)


        ' Clearing NEU here means a later print run (PrintDocument1_BeginPrint) does not insert
        ' the current inputs as another new series.
        NEU = False  'muss in BindingSource_PositionsChange gesetzt werden 


    End Sub

#Region "Fehlerrotist md"
    ''' <summary>
    ''' A non-empty entry clears the error marker. An empty entry fails the string comparison and
    ''' leaves the marker as it was; the required-input message is only set if the comparison
    ''' throws.
    ''' </summary>
    Private Sub txtMutter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMutter.TextChanged
        Dim mycontrol As Control = CType(sender, System.Windows.Forms.Control)

        Try
            If mycontrol.Text > "" Then
                Me.ErrorProvider1.SetError(mycontrol, String.Empty)
            End If

        Catch
            ' Fehlerrot färben
            Me.ErrorProvider1.SetError(mycontrol, Terms.GetTerm("eingabeerforderlich"))

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Int32.Parse fails on empty, non-numeric or out-of-range text, which sets the marker. On
    ''' success the marker is cleared and the background reset to white; a failure does not change
    ''' the background. The parsed number only lands in the shared field TestWert.
    ''' </summary>
    Private Sub txtMenge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMenge.TextChanged
        Dim mycontrol As Control = CType(sender, System.Windows.Forms.Control)

        Try
            ' versuche Wert auszulesen zur Prüfung ob alphanummerisch
            TestWert = Int32.Parse(txtMenge.Text)
            ' bei Erfolg der Prüfung mache text weiss
            Me.ErrorProvider1.SetError(mycontrol, String.Empty)
            txtMenge.BackColor = Color.White
        Catch
            ' Fehlerrot färben
            Me.ErrorProvider1.SetError(mycontrol, Terms.GetTerm("keingültigeZahl"))
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' btnSave is enabled for any non-empty text and disabled again when the text is not an
    ''' integer. The success amount is capped at the series amount.
    ''' </summary>
    Private Sub txtErfolgsmenge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtErfolgsmenge.TextChanged
        Dim mycontrol As Control = CType(sender, System.Windows.Forms.Control)
        If txtErfolgsmenge.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
        Try
            ' versuche Wert auszulesen zur Prüfung ob alphanummerisch
            TestWert = Int32.Parse(txtErfolgsmenge.Text)
            ' bei Erfolg der Prüfung mache text weiss
            Me.ErrorProvider1.SetError(mycontrol, String.Empty)
            ' Val compares the numbers, not the text. With Menge 20 and a typed 25, the field is
            ' set to 20. That assignment raises TextChanged again, but the second pass finds 20 is
            ' not greater than 20, so the recursion ends there.
            If Val(txtErfolgsmenge.Text) > Val(txtMenge.Text) Then
                txtErfolgsmenge.Text = txtMenge.Text
            End If
        Catch
            ' Fehlerrot färben
            Me.ErrorProvider1.SetError(mycontrol, Terms.GetTerm("keingültigeZahl"))
            btnSave.Enabled = False
        Finally

        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Saves first, then reloads the grid for the year kept in ClickID so the recalculated
    ''' ErfolgProzent column is shown.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Updaten_Zuchtserie_Erfolg_setzen()
        FillDGVZuchtserie("Zuchtserien", "Jahr", MyString(ClickID), True)

    End Sub

    ''' <summary>
    ''' Deletes the current series after a Yes/No confirmation. The caller (TSCancel) checks that
    ''' the grid has rows, because Current is read without a null check.
    ''' </summary>
    Private Sub Zuchtserie_löschen()
        msgTopp = Terms.GetMessage("msgpositioncancel")
        msg = Terms.GetMessage("msgposistionwaehlen")

        MerkID = BindingSourceZucht.Current("ID")

        ' Val turns a missing or non-numeric ID into 0, which ends with the "choose a position"
        ' message and no query.
        If Val(MerkID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        SQL = "DELETE FROM Zuchtserien WHERE ID = " & MerkID

        ' The confirmation shows the series name and amount of the record about to be deleted.
        msg = Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & Terms.GetTerm("zuchtserie") & " : " & BindingSourceZucht.Current("Serie") & vbLf & Terms.GetTerm("menge") & " " & BindingSourceZucht.Current("Menge")

        ' Only Yes runs the DELETE. No returns before the reload, so grid and position stay
        ' unchanged.
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            execNQuery(SQL)
        Else
            Exit Sub
        End If

        ' The reload restores the previous grid position, and MoveNext then moves one row beyond
        ' it.
        FillDGVZuchtserie("Zuchtserien", "Jahr", MyString(ClickID), True)
        BindingSourceZucht.MoveNext()

    End Sub


    ''' <summary>
    ''' The calendar's selected day becomes the start day, the ten step dates are recalculated from
    ''' it, and toolbar Save is enabled. This runs for user clicks and also when
    ''' BindingSourceZucht_PositionChanged sets SelectionStart.
    ''' </summary>
    Private Sub MonthCalendar1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        txtBeginntag.Text = MonthCalendar1.SelectionStart

        ' errechnet aus dem Beginntag die folgenden Tage
        Datum_setzen()

        Control_Save_Button(True)
    End Sub


    ''' <summary>
    ''' Removing the pointer from the calendar resets all ten step fields to white, undoing
    ''' Textfelder_bunt.
    ''' </summary>
    Private Sub MonthCalendar1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthCalendar1.MouseLeave
        Textfelder_weiss()
    End Sub
    ''' <summary>
    ''' While the pointer moves over the calendar, the step field chosen by BeginnVar is colored red
    ''' to mark the field the calendar date refers to.
    ''' </summary>
    Private Sub MonthCalendar1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MonthCalendar1.MouseMove
        Textfelder_bunt()
    End Sub

    ''' <summary>
    ''' BeginnVar 0 to 9 maps to the ten step fields in the same order Datum_setzen fills them. Any
    ''' other value colors nothing.
    ''' </summary>
    Private Sub Textfelder_bunt()
        Select Case BeginnVar
            Case 0
                txtPflegevolk.BackColor = Color.Red
            Case 1
                txtUmlarven.BackColor = Color.Red
            Case 2
                txtAnnahmekontrolle.BackColor = Color.Red
            Case 3
                txtUmhängen.BackColor = Color.Red
            Case 4
                txtKäfigen6.BackColor = Color.Red
            Case 5
                txtKäfigen12.BackColor = Color.Red
            Case 6
                txtSchlupf.BackColor = Color.Red
            Case 7
                txtVölkchen.BackColor = Color.Red
            Case 8
                txtZurBelegstelle.BackColor = Color.Red
            Case 9
                txtVonBelegstelle.BackColor = Color.Red

        End Select
    End Sub
    Private Sub Textfelder_weiss()
        txtPflegevolk.BackColor = Color.White
        txtUmlarven.BackColor = Color.White
        txtAnnahmekontrolle.BackColor = Color.White
        txtUmhängen.BackColor = Color.White
        txtKäfigen6.BackColor = Color.White
        txtKäfigen12.BackColor = Color.White
        txtSchlupf.BackColor = Color.White
        txtVölkchen.BackColor = Color.White
        txtZurBelegstelle.BackColor = Color.White
        txtVonBelegstelle.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' Rereads the offsets and then fills each step field with start day plus its offset. Each
    ''' label shows the offset and the weekday name, for example "+12  Friday" when the twelfth day
    ''' after the start falls on a Friday. Offset i feeds step i, so the row order of Zuchtparameter
    ''' decides which step gets which offset.
    ''' </summary>
    Private Sub Datum_setzen()

        Zuchtparameter_einlesen()

        ' CDate throws when txtBeginntag does not hold a date. The calendar handler always fills
        ' it first, and TSParameter only calls this method when the mask is complete.
        txtPflegevolk.Text = NextDay(CDate(txtBeginntag.Text), rechnen(0))
        ' Weekday counts from Monday here (Monday = 1). WeekdayName is given the same first day
        ' of the week, so the name agrees with the date on any system.
        lblPflegevolk1.Text = rechnen(0) & "  " & WeekdayName(Weekday(txtPflegevolk.Text, FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday)

        txtUmlarven.Text = NextDay(CDate(txtBeginntag.Text), rechnen(1))
        lblUmlarven1.Text = rechnen(1) & "  " & WeekdayName(Weekday(txtUmlarven.Text, FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday)

        txtAnnahmekontrolle.Text = NextDay(CDate(txtBeginntag.Text), rechnen(2))
        lblAnnahmekontrolle1.Text = rechnen(2) & "  " & WeekdayName(Weekday(txtAnnahmekontrolle.Text, FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday)

        txtUmhängen.Text = NextDay(CDate(txtBeginntag.Text), rechnen(3))
        lblUmhängen1.Text = rechnen(3) & "  " & WeekdayName(Weekday(txtUmhängen.Text, FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday)

        txtKäfigen6.Text = NextDay(CDate(txtBeginntag.Text), rechnen(4))
        lblKäfigen61.Text = rechnen(4) & "  " & WeekdayName(Weekday(txtKäfigen6.Text, FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday)

        txtKäfigen12.Text = NextDay(CDate(txtBeginntag.Text), rechnen(5))
        lblKäfigen121.Text = rechnen(5) & "  " & WeekdayName(Weekday(txtKäfigen12.Text, FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday)


        txtSchlupf.Text = NextDay(CDate(txtBeginntag.Text), rechnen(6))
        lblSchlupf1.Text = rechnen(6) & "  " & WeekdayName(Weekday(txtSchlupf.Text, FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday)

        txtVölkchen.Text = NextDay(CDate(txtBeginntag.Text), rechnen(7))
        lblVölkchen1.Text = rechnen(7) & "  " & WeekdayName(Weekday(txtVölkchen.Text, FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday)

        txtZurBelegstelle.Text = NextDay(CDate(txtBeginntag.Text), rechnen(8))
        lblZurBelegstelle1.Text = rechnen(8) & "  " & WeekdayName(Weekday(txtZurBelegstelle.Text, FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday)

        txtVonBelegstelle.Text = NextDay(CDate(txtBeginntag.Text), rechnen(9))
        lblVonBelegstelle1.Text = rechnen(9) & "  " & WeekdayName(Weekday(txtVonBelegstelle.Text, FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday)


    End Sub
    ''' <summary>
    ''' Fills rechnen with one signed offset text per Zuchtparameter row, in row order. It also
    ''' overwrites the shared fields mTA and Menge with the parameter table and its row count.
    ''' </summary>
    Private Sub Zuchtparameter_einlesen()
        FillDGVZuchtparameter("Zuchtparameter", "", "", False)


        ' Starting at the first row matters: each pass reads Current and then advances, so a later
        ' start would skip rows and shift every offset onto the wrong step.
        BindingSourceParameter.MoveFirst()
        Menge = BindingSourceParameter.Count
        For i As Int16 = 0 To Menge - 1
            ' Sign and day count are joined as text, for example "+" and 12 give "+12". NextDay
            ' later reads this back with Val.
            rechnen(i) = BindingSourceParameter.Current("Vorzeichen") & BindingSourceParameter.Current("Tage")
            BindingSourceParameter.MoveNext()
        Next
    End Sub

    ''' <summary>
    ''' Returns the day of the month without a leading zero, for example 7 for the seventh.
    ''' </summary>
    Public Function GetDateDay(ByVal d As Date) As String
        Return d.Day.ToString
    End Function


    ''' <summary>
    ''' Stores the success amount and then opens frmZuchtVerwendung modally. It carries no Handles
    ''' clause, so it only runs where it is wired up elsewhere.
    ''' </summary>
    Private Sub btnSave_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Updaten_Zuchtserie_Erfolg_setzen()
        ' Königin zur Verpaarung anbieten und aussuchen
        frmZuchtVerwendung.ShowDialog()
    End Sub


#Region "Get BindingSources und TabellenDaten"
    ''' <summary>
    ''' Verarbeitung der Tabellengeschäftsjahr
    ''' </summary>
    ''' <param name="Tabelle">Tabellenname</param>
    ''' <param name="IDCode">Spaltenname für Abfrage</param>
    ''' <param name="Clickcode">Inhalt für Abfrage</param>
    ''' <param name="Alle">Alle Datensätze</param>
    ''' <remarks></remarks>
    Private Sub GetGeschaeftsjahr(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' The adapter is kept in the shared mTA, replacing whichever table was loaded before. The
        ' binding source only receives new data when FillTable reports success; otherwise it keeps
        ' its previous source.
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BindingSourceGeschäftsjahr.DataSource = mTA.BindingSource
        End If
    End Sub
    ''' <summary>
    ''' Verarbeitung der Haupttabelle Einstellungen
    ''' </summary>
    ''' <param name="Tabelle">Tabellenname</param>
    ''' <param name="IDCode">Spaltenname für Abfrage</param>
    ''' <param name="Clickcode">Inhalt für Abfrage</param>
    ''' <param name="Alle">Alle Datensätze</param>
    ''' <remarks></remarks>
    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' Loads the Einstellungen table into BindingSourceEinstellungen in the same way, again
        ' replacing mTA.
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BindingSourceEinstellungen.DataSource = mTA.BindingSource
        End If
    End Sub

    Private Sub FillDGVZuchtserie(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste, wirft das Neubinden; erst auf die erste Zeile
        ' (vor mTA, denn PositionChanged lädt über den Kalender die Zuchtparameter in mTA), danach zurück.
        Dim Pos As Integer = BindingSourceZucht.Position
        ' Position is set to 0 before GetTableAdapter because the PositionChanged chain (calendar,
        ' Datum_setzen, Zuchtparameter_einlesen) itself assigns mTA. Done later, it would replace
        ' the Zuchtserien adapter.
        BindingSourceZucht.Position = 0
        ' The year tabs pass "Jahr", the year text and True; the "Alle" tab passes empty strings
        ' and False.
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            ' The grid is rebound to BindingSourceZucht, which the text fields are also bound to,
            ' so grid selection and fields follow the same current row.
            BindingSourceZucht.DataSource = mTA.BindingSource
            DGVZuchtserien.DataSource = BindingSourceZucht
            BindingSourceZucht.Position = Pos
            With DGVZuchtserien
                ' Each column named here must exist in the loaded table. The grid's name indexer
                ' returns Nothing for a missing column, and setting a property on it throws.
                .Columns("ID").Visible = False
                .Columns("Linie").Visible = False
                .Columns("GF").Visible = False
                .Columns("RasseKurz").Visible = False
                .Columns("AbstammungMutter").Visible = False
                .Columns("Pflegevolk").Visible = False
                .Columns("Umlarvdatum").Visible = False
                .Columns("Kontrolle").Visible = False
                .Columns("umhängen").Visible = False
                .Columns("käfigen6").Visible = False
                .Columns("käfigen12").Visible = False
                .Columns("Schlupf").Visible = False
                .Columns("Völkchen").Visible = False
                .Columns("Belegstelle").Visible = False
                .Columns("VonBelegstelle").Visible = False

                .Columns("LV1A").Visible = False
                .Columns("Z1A").Visible = False
                .Columns("LV2A").Visible = False
                .Columns("Z2A").Visible = False
                .Columns("J2A").Visible = False
                .Columns("NR2A").Visible = False
                .Columns("LV4A").Visible = False
                .Columns("Z4A").Visible = False
                .Columns("J4A").Visible = False
                .Columns("NR4A").Visible = False

                .Columns("Serie").HeaderText = Terms.GetTerm("zuchtserie")
                .Columns("Rasse").HeaderText = Terms.GetTerm("rasse")
                .Columns("Jahr").HeaderText = Terms.GetTerm("jahr")
                .Columns("RasseKurz").HeaderText = Terms.GetTerm("kurz")
                .Columns("Menge").HeaderText = Terms.GetTerm("zsmenge")
                .Columns("Erfolgsmenge").HeaderText = Terms.GetTerm("zserfolgsmenge")
                .Columns("ErfolgProzent").HeaderText = Terms.GetTerm("zserfolgsmenge%")
                .Columns("Bemerkung").HeaderText = Terms.GetTerm("bemerkung")

                .Columns("Datum").HeaderText = Terms.GetTerm("datum")
                .Columns("übergeben").HeaderText = Terms.GetTerm("uebergeben")

            End With

        End If
        ' The stored grid layout is read after visibility and headers have been set, on every
        ' reload, including when FillTable fails.
        myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory() + "tableZuchtserie.xml")

        ' The status bar shows the row count of BindingSourceZucht followed by the translated
        ' "records" term.
        ToolStripStatusLabel1.Text = BindingSourceZucht.Count & " " & Terms.GetTerm("datensätze")

    End Sub
    Private Sub FillRassen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' Fills the breed list used by Combo_füllen for txtRasse.
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BindingSourceRassen.DataSource = mTA.BindingSource
        End If
    End Sub
    Private Sub FillDGVZuchtparameter(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' Loads the rearing offsets that Zuchtparameter_einlesen walks row by row.
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BindingSourceParameter.DataSource = mTA.BindingSource
        End If
    End Sub
    Private Sub FillDGVAnpaarungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' Loads pairing data into BindingSourcePaarung with the same adapter pattern.
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BindingSourcePaarung.DataSource = mTA.BindingSource
        End If
    End Sub
    Private Sub FillDGVCounter(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' Loads counter data into BindingSourceCounter with the same adapter pattern.
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BindingSourceCounter.DataSource = mTA.BindingSource
        End If
    End Sub
    Private Sub FillDGV(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' Loads MyAdress into BSMyAdress. The form's Load handler reads the breeder fields from
        ' its first row.
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BSMyAdress.DataSource = mTA.BindingSource
        End If
    End Sub
    Private Sub FillDGVZuchtkönigin(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' Loads Zuchtbuch into BindingSourceKoenigin. It serves as the mother list and as the
        ' lookup in txtMutter_SelectedIndexChanged.
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BindingSourceKoenigin.DataSource = mTA.BindingSource
        End If
    End Sub

    Private Sub FillDGVBelegstelle(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' Loads the mating stations for the txtBelegstelle list.
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BSBelegstelle.DataSource = mTA.BindingSource
        End If
    End Sub
#End Region



    ''' <summary>
    ''' Moving to another series drives the whole date chain through the calendar, so the step
    ''' fields follow the selected row.
    ''' </summary>
    Private Sub BindingSourceZucht_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingSourceZucht.PositionChanged
        Try
            ' Setting SelectionStart raises DateChanged, which rewrites Beginntag and recalculates
            ' every step date. An empty or unparsable Umlarven date is ignored and the calendar
            ' keeps its date.
            ' Mono: PositionChanged kommt vor dem Nachladen der gebundenen Felder; das Datum daher aus dem Datensatz.
            MonthCalendar1.SelectionStart = CDate(BindingSourceZucht.Current("Umlarvdatum"))

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Wired to Click, so it runs only on user clicks, not when code sets Checked. Clearing the box
    ''' only shows the warning; nothing is written to the database here.
    ''' </summary>
    Private Sub chkerledigt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkerledigt.Click
        If chkerledigt.CheckState = CheckState.Unchecked Then
            msg = Terms.GetMessage("msgZuchtbucheintrag1") & vbLf & vbLf & Terms.GetMessage("msgZuchtbucheintrag2") & vbLf
            msgTopp = Terms.GetTerm("achtung")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub txtSerie_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSerie.TextChanged
        ' Series names are built as "ZS-" followed by the year, so characters 4 to 7 (1-based Mid)
        ' hold a four-digit year. For a shorter name, Mid returns whatever is there, or an empty
        ' string.
        txtJahrSerie.Text = Mid(txtSerie.Text, 4, 4)
    End Sub

#Region "Drucken"

    ''' <summary>
    ''' Prepares the shared print fields SQL, DruckTabelle and DruckReport, then either previews and
    ''' prints here (mode 1) or opens frmDrucken (mode 2). Any other mode only sets the fields.
    ''' </summary>
    Private Sub Drucken_Zuchtserie(ByVal Druckmodi As Int16)
        DruckAusrichtung = True 'Hochformat

        ' The "Alle" tab prints every series; a year tab filters by the year the tab handler
        ' stored in AktuellesJahrZucht.
        If TabControl1.SelectedTab.Text = "Alle" Then
            'SQL erzeugen
            SQL = "select * from Zuchtserien"
        Else
            SQL = "select * from Zuchtserien Where Jahr = " & MyString(AktuellesJahrZucht)
        End If

        DruckTabelle = "Zuchtserien"
        DruckReport = "Report_Zuchtserie.rdlc"

        Select Case Druckmodi
            Case 1 '  einzelne Daten
                Drucken_Zuchtserie()
            Case 2
                frmDrucken.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Shows PrintDocument1 in portrait inside the preview dialog and prints it only when the
    ''' dialog returns OK.
    ''' </summary>
    Private Sub Drucken_Zuchtserie()
        With PrintPreviewDialog1
            .Document = PrintDocument1
            .Document.DefaultPageSettings.Landscape = False
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocument1.Print()
            End If
        End With

    End Sub
#End Region

    ''' <summary>
    ''' The preview also renders the document and raises BeginPrint, so a pending new series is
    ''' inserted there. Neu_anlegen then clears NEU, which keeps the later Print call from inserting
    ''' it a second time.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        If NEU = True Then
            Zuchtserie_Neu_anlegen()
        End If

    End Sub

#Region "Laden und Toolbar"
    ''' <summary>
    ''' Order matters here. myDGVSettings must exist before TabsEinlesen, because the tab handler
    ''' exits while it is Nothing. The lookup tables must be loaded before Combo_füllen copies them.
    ''' The bindings are attached before the first grid load.
    ''' </summary>
    Private Sub frmZuchtserien_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = GetMenuCaption("mnuzuchtserien")
        myDGVSettings = New clsDGVSettings(DGVZuchtserien)
        GetEinstellungen("Einstellungen", "", "", False)
        ' Auswahllisten: Rassen, Mütter aus dem Zuchtbuch, Belegstellen, meine Züchterdaten
        FillRassen("ZuchtRassen", "", "", False)
        FillDGVZuchtkönigin("Zuchtbuch", "", "", False)
        FillDGVBelegstelle("ZuchtBelegstelle", "", "", False)
        FillDGV("MyAdress", "", "", False)
        Combo_füllen(txtRasse, BindingSourceRassen, "Rasse")
        Combo_füllen(txtMutter, BindingSourceKoenigin, "ZuchtbuchNr")
        Combo_füllen(txtBelegstelle, BSBelegstelle, "Name")
        ' Only the first MyAdress row supplies the breeder data. Appending "" turns DBNull values
        ' into empty text.
        If BSMyAdress.Count > 0 Then
            txtZuechter.Text = BSMyAdress.Current("Vorname") & " " & BSMyAdress.Current("Name1")
            txtZuechterNr.Text = BSMyAdress.Current("ZüchterNummer") & ""
            txtZuechterKurz.Text = BSMyAdress.Current("Züchterkurz") & ""
            txtLandesverband.Text = BSMyAdress.Current("Landesverband") & ""
            txtLandesverbandNr.Text = BSMyAdress.Current("LandesverbandNr") & ""
        End If
        Textfelder_anbinden()
        TabsEinlesen()
        CreateKontextMenu_Print()
        Set_Labels()
        Control_Save_Button(False)
        ' zuletzt gewählte Mutter vorschlagen
        If BindingSourceZucht.Count = 0 Then txtMutter.Text = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Mutter", "") & ""
    End Sub

    ''' <summary>
    ''' Copies every non-null value of one column into the combo list, in row order. Duplicates are
    ''' kept and earlier entries are cleared first.
    ''' </summary>
    Private Sub Combo_füllen(ByVal Combo As ComboBox, ByVal BS As BindingSource, ByVal Spalte As String)
        Combo.Items.Clear()
        For Each r As DataRowView In BS
            If Not IsDBNull(r(Spalte)) Then Combo.Items.Add(r(Spalte))
        Next
    End Sub

    Private Sub Textfelder_anbinden()
        ' Nur Anzeige: gespeichert wird über SQL (Neu_anlegen, Erfolg setzen)
        Dim Paare(,) As Object = {{txtSerie, "Serie"}, {txtJahr, "Jahr"}, {txtMenge, "Menge"}, {txtErfolgsmenge, "Erfolgsmenge"},
            {txtBemerkung, "Bemerkung"}, {txtLinie, "Linie"}, {txtGF, "GF"}, {txtDatum, "Datum"}, {txtRasse, "Rasse"},
            {txtBelegstelle, "Belegstelle"}, {txtMutter, "AbstammungMutter"}, {txtLV2ATextBox, "LV2A"}, {txtZ2ATextBox, "Z2A"},
            {txtNR2ATextBox, "NR2A"}, {txtJ2ATextBox, "J2A"}, {txtLV4ATextBox, "LV4A"}, {txtZ4ATextBox, "Z4A"},
            {txtNR4ATextBox, "NR4A"}, {txtJ4ATextBox, "J4A"}, {txtPflegevolk, "Pflegevolk"}, {txtUmlarven, "Umlarvdatum"}, {txtAnnahmekontrolle, "Kontrolle"},
            {txtUmhängen, "umhängen"}, {txtKäfigen6, "käfigen6"}, {txtKäfigen12, "käfigen12"}, {txtSchlupf, "Schlupf"}, {txtVölkchen, "Völkchen"}, {txtVonBelegstelle, "VonBelegstelle"}}
        For n As Integer = 0 To Paare.GetUpperBound(0)
            ' DataSourceUpdateMode.Never keeps typed text out of the bound row. To show another
            ' column, add a control/column pair to Paare.
            CType(Paare(n, 0), Control).DataBindings.Add("Text", BindingSourceZucht, Paare(n, 1), True, DataSourceUpdateMode.Never)
        Next
    End Sub

    ''' <summary>
    ''' Adds one tab per year from GJBeginn to GJahr plus "Alle", then removes the first page, which
    ''' precedes the added ones. With three years the pages become year1, year2, year3, Alle, and
    ''' index Count-2 = 2 selects year3.
    ''' </summary>
    Private Sub TabsEinlesen()
        For i As Integer = GJBeginn To GJahr
            TabControl1.TabPages.Add(i.ToString)
        Next
        TabControl1.TabPages.Add("Alle")
        TabControl1.TabPages.RemoveAt(0)
        ' das laufende Jahr ist aktiv
        TabControl1.SelectedIndex = TabControl1.TabPages.Count - 2
        ' The handler is called directly because the grid must load even when SelectedIndex did
        ' not change and therefore raised no event.
        TabControl1_SelectedIndexChanged(TabControl1, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Year tabs store their year in AktuellesJahrZucht and ClickID. Printing and the reloads after
    ''' saving or deleting use them. Every tab other than "Alle" holds a year, so CShort can read
    ''' it.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedTab Is Nothing OrElse myDGVSettings Is Nothing Then Exit Sub
        If TabControl1.SelectedTab.Text = "Alle" Then
            FillDGVZuchtserie("Zuchtserien", "", "", False)
        Else
            AktuellesJahrZucht = CShort(TabControl1.SelectedTab.Text)
            ClickID = AktuellesJahrZucht
            FillDGVZuchtserie("Zuchtserien", "Jahr", MyString(ClickID), True)
        End If
    End Sub

    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click,
        TSParameter.Click, TSUebergeben.Click, TSZuchtbuch.Click, TSVerwenden.Click, TSFirst.Click, TSBack.Click, TSNext.Click,
        TSLast.Click, TSEinstellung.Click, TSHelp.Click, TSExit.Click
        ' One handler serves every toolbar button, dispatching on the control's Name through late
        ' binding. A renamed button matches no case and does nothing.
        Select Case sender.name
            Case "TSNeu"
                ' die Eingaben bleiben als Vorlage stehen, Datum im Kalender wählen
                NEU = True
                txtSerie.Text = ""
                txtErfolgsmenge.Text = "0"
                chkerledigt.Checked = False
                Control_Save_Button(txtUmlarven.MaskCompleted)
            Case "TSSave"
                ' Inserts only in new mode. Afterwards it disables Save, reloads the current tab
                ' and jumps to the last row.
                If NEU Then Zuchtserie_Neu_anlegen()
                Control_Save_Button(False)
                TabControl1_SelectedIndexChanged(TabControl1, EventArgs.Empty)
                BindingSourceZucht.MoveLast()
            Case "TSCancel"
                ' Deletion reads Current, so it is only offered when the grid has rows.
                If BindingSourceZucht.Count > 0 Then Zuchtserie_löschen()
            Case "TSParameter"
                frmZuchtParameter.ShowDialog()
                ' The offsets may have changed in the parameter dialog, so the dates are
                ' recalculated when a complete start day exists.
                If txtBeginntag.MaskCompleted Then Datum_setzen()
            Case "TSUebergeben"
                Zuchtserie_übergeben()
            Case "TSZuchtbuch"
                frmZuchtbuch.ShowDialog()
            Case "TSVerwenden"
                Zuchtserie_verwenden()
            Case "TSFirst"
                BindingSourceZucht.MoveFirst()
            Case "TSBack"
                BindingSourceZucht.MovePrevious()
            Case "TSNext"
                BindingSourceZucht.MoveNext()
            Case "TSLast"
                BindingSourceZucht.MoveLast()
            Case "TSEinstellung"
                frmEinstellungen.ShowDialog()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Selecting a row leaves new mode and disables toolbar Save. The check box is ticked when the
    ''' row's übergeben value holds any text.
    ''' </summary>
    Private Sub DGVZuchtserien_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVZuchtserien.Click, DGVZuchtserien.SelectionChanged
        If BindingSourceZucht.Current Is Nothing Then Exit Sub
        NEU = False
        Control_Save_Button(False)
        chkerledigt.Checked = BindingSourceZucht.Current("übergeben") & "" > ""
    End Sub

    Private Sub CreateKontextMenu_Print()
        ' Each menu entry calls Drucken_Zuchtserie with its mode through a lambda: 1 for the
        ' single series, 2 for the list.
        TSPrint.DropDownItems.Add(New ToolStripMenuItem(GetTerm("zuchtserie"), Nothing, Sub() Drucken_Zuchtserie(1)))
        TSPrint.DropDownItems.Add(New ToolStripMenuItem(GetTerm("printlist") & " " & Me.Text, Nothing, Sub() Drucken_Zuchtserie(2)))
    End Sub

    Private Sub Set_Labels()
        lblZuechter.Text = GetTerm("zuechter")
        lblZüchterNr.Text = GetTerm("zuechternummer")
        lblZüchterKurz.Text = GetTerm("kurzbez")
        lblLandesverband.Text = GetTerm("landesverbandk")
        lblLandesverbandNr.Text = GetTerm("landesverbandno")
        TSNeu.Text = GetTerm("Neu") : TSSave.Text = GetTerm("save") : TSCancel.Text = GetTerm("delete") : TSPrint.Text = GetTerm("print")
        TSParameter.Text = GetMenuCaption("mnuzuchtparameter") : TSUebergeben.Text = GetTerm("uebergeben") : TSZuchtbuch.Text = GetTerm("zuchtbuch")
        TSVerwenden.Text = GetTerm("verwendung") : TSFirst.Text = GetTerm("first") : TSBack.Text = GetTerm("Back") : TSNext.Text = GetTerm("Next")
        TSLast.Text = GetTerm("Last") : TSEinstellung.Text = GetTerm("optionen") : TSHelp.Text = GetTerm("help") : TSExit.Text = GetTerm("exit")
    End Sub

    ''' <summary>
    ''' Controls only the toolbar Save button; btnSave is switched by the success-amount field.
    ''' </summary>
    Private Sub Control_Save_Button(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub

    ''' <summary>
    ''' Startdatum plus vorzeichenbehaftete Tage ("-1", "+12") als Datumstext.
    ''' </summary>
    Public Function NextDay(ByVal Start As Date, ByVal Tage As String) As String
        ' Val reads the signed text, so "-1" gives -1 and "+12" gives 12; text without a number
        ' gives 0. A start day at midnight is returned by CStr as the date alone, in the current
        ' culture's short format.
        Return CStr(Start.AddDays(CInt(Val(Tage))))
    End Function

    ''' <summary>
    ''' Picking a mother copies her own (1A) data into the series' 2A fields, as the existing note
    ''' says. A ZuchtbuchNr not found in the list changes nothing.
    ''' </summary>
    Private Sub txtMutter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMutter.SelectedIndexChanged
        ' die Mutter (1A der Mutter) wird 2A der Serie
        Dim Pos As Integer = BindingSourceKoenigin.Find("ZuchtbuchNr", txtMutter.Text)
        If Pos < 0 Then Exit Sub
        Dim r As DataRowView = BindingSourceKoenigin(Pos)
        txtZuchtbuchMutter.Text = r("ZuchtbuchNr") & ""
        txtLV2ATextBox.Text = r("LV1A") & ""
        txtZ2ATextBox.Text = r("Z1A") & ""
        txtNR2ATextBox.Text = r("NR1A") & ""
        txtJ2ATextBox.Text = r("J1A") & ""
        ' The breed is only replaced when the mother's record has one.
        If Not IsDBNull(r("Rasse")) Then txtRasse.Text = r("Rasse")
    End Sub

    ''' <summary>
    ''' Inserts the current inputs as a new series. The values follow the order of the ?
    ''' placeholders, and Erfolgsmenge and ErfolgProzent are written as literal 0. The breeder's
    ''' Landesverband number and breeder number fill LV1A and Z1A.
    ''' </summary>
    Private Sub Zuchtserie_Neu_anlegen()
        ' The series year comes from the Umlarven date, not from the selected tab. CDate throws if
        ' that field is not a valid date.
        Dim Jahr As Short = CDate(txtUmlarven.Text).Year
        Get_New_Zuchtserie_Counter()
        ' The name joins year and counter, for example counter 7 gives "ZS-" & year & "-7".
        ' txtSerie_TextChanged then copies the year into txtJahrSerie.
        txtSerie.Text = "ZS-" & Jahr & "-" & ZuchtserieCounter
        Befehl_mit_Werten("INSERT INTO Zuchtserien (Jahr, Serie, Menge, Erfolgsmenge, ErfolgProzent, Linie, GF, Rasse, AbstammungMutter, " &
            "Pflegevolk, Umlarvdatum, Kontrolle, umhängen, käfigen6, käfigen12, Schlupf, Völkchen, Belegstelle, VonBelegstelle, " &
            "LV1A, Z1A, LV2A, Z2A, J2A, NR2A, LV4A, Z4A, J4A, NR4A, Bemerkung, Datum) VALUES (?,?,?,0,0,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)",
            Jahr, txtSerie.Text, CInt(Val(txtMenge.Text)), txtLinie.Text, CInt(Val(txtGF.Text)), txtRasse.Text, txtMutter.Text,
            txtPflegevolk.Text, txtUmlarven.Text, txtAnnahmekontrolle.Text, txtUmhängen.Text, txtKäfigen6.Text, txtKäfigen12.Text,
            txtSchlupf.Text, txtVölkchen.Text, txtBelegstelle.Text, txtVonBelegstelle.Text, txtLandesverbandNr.Text, txtZuechterNr.Text,
            txtLV2ATextBox.Text, txtZ2ATextBox.Text, txtJ2ATextBox.Text, txtNR2ATextBox.Text, txtLV4ATextBox.Text, txtZ4ATextBox.Text,
            txtJ4ATextBox.Text, txtNR4ATextBox.Text, txtBemerkung.Text, CStr(Date.Today))
        NEU = False
    End Sub

    ''' <summary>
    ''' Übergabe: für jede erfolgreiche Königin der Serie ein Zuchtbuch-Eintrag (1A = ich, 2A = Mutter).
    ''' </summary>
    Private Sub Zuchtserie_übergeben()
        ' Needs a current row, which the Count check guarantees.
        If BindingSourceZucht.Count = 0 Then Exit Sub
        Dim Z As DataRowView = BindingSourceZucht.Current
        ' A series already marked as handed over, or with an empty or zero success amount, is
        ' refused with the message.
        If Z("übergeben") & "" > "" Or Val(Z("Erfolgsmenge") & "") = 0 Then
            MessageBox.Show(Terms.GetMessage("msgZuchtbucheintrag1"), Terms.GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim Jahr As String = Z("Jahr") & ""
        ' Farbe is derived from the series year by ImageNo and stored as Zeichenfarbe on every new
        ' entry.
        Dim Farbe As Short = ImageNo(CShort(Jahr))
        ' One Zuchtbuch entry per successful queen: an Erfolgsmenge of 5 gives five inserts, each
        ' with the next KöniginNr. The check above ensures the value is non-zero, so CInt does not
        ' see DBNull.
        For n As Integer = 1 To CInt(Z("Erfolgsmenge"))
            Get_Neue_KöniginNr()
            Befehl_mit_Werten("INSERT INTO Zuchtbuch (ZuchtbuchNr, Zuchtserie, ZuchtserieMenge, Rasse, Linie, GF, LV1A, Z1A, NR1A, J1A, " &
                "LV2A, Z2A, Nr2A, J2A, LV4A, Z4A, Nr4A, J4A, Landesverband, Zuechter, ZuechterKurz, Belegstelle, Schlupf, Paartyp, Zeichenfarbe, VolkID, AbstammungB) " &
                "VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,?,0,'')",
                MyZuchtbuchnummer(txtLandesverbandNr.Text, txtZuechterNr.Text, CStr(KöniginNr), Jahr, False), Z("Serie") & "", CInt(Z("Erfolgsmenge")),
                Z("Rasse") & "", Z("Linie") & "", Z("GF"), txtLandesverbandNr.Text, txtZuechterNr.Text, CStr(KöniginNr), Jahr,
                Z("LV2A") & "", Z("Z2A") & "", Z("NR2A") & "", Z("J2A") & "", Z("LV4A") & "", Z("Z4A") & "", Z("NR4A") & "", Z("J4A") & "",
                txtLandesverband.Text, txtZuechter.Text, txtZuechterKurz.Text, Z("Belegstelle") & "", Z("Schlupf") & "", Farbe)
        Next
        ' Only after all inserts is the series stamped with today's date, which blocks a second
        ' handover by the check above.
        Befehl_mit_Werten("UPDATE Zuchtserien SET übergeben = ? WHERE ID = ?", CStr(Date.Today), Z("ID"))
        chkerledigt.Checked = True
        ' Reloading the current tab makes the grid show the new übergeben value.
        TabControl1_SelectedIndexChanged(TabControl1, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Verwendung der ganzen Serie über frmZuchtVerwendung, die ihre Daten aus frmZuchtbuch liest.
    ''' </summary>
    Private Sub Zuchtserie_verwenden()
        ' Passes data to frmZuchtVerwendung through shared state: frmZuchtbuch's selected year and
        ' position, the pairing ID in frmZuchtbuch.Tag, the two origin flags, and the success
        ' amount in frmZuchtVerwendung.Tag.
        If BindingSourceZucht.Count = 0 Then Exit Sub
        ' frmZuchtVerwendung liest auch Jahr (Tab) und Grid des Zuchtbuchs: es wird dafür geöffnet, auf das Jahr der
        ' Serie gestellt und danach wieder geschlossen.
        frmZuchtbuch.Show()
        For Each t As TabPage In frmZuchtbuch.TabControl1.TabPages
            ' Selects the Zuchtbuch tab whose text equals the series year. If no tab matches, the
            ' current tab stays selected.
            If t.Text = BindingSourceZucht.Current("Jahr").ToString Then frmZuchtbuch.TabControl1.SelectedTab = t
        Next
        ' The series must already have pairing entries in Zuchtbuch under its name; otherwise the
        ' message is shown and use stops.
        Dim Pos As Integer = frmZuchtbuch.BSAnpaarung.Find("Zuchtserie", BindingSourceZucht.Current("Serie"))
        If Pos < 0 Then
            MessageBox.Show(Terms.GetMessage("msgZuchtbucheintrag2"), Terms.GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        frmZuchtbuch.BSAnpaarung.Position = Pos
        frmZuchtbuch.Tag = frmZuchtbuch.BSAnpaarung.Current("ID")
        ' These flags tell the use dialog which form it was opened from; both are set before
        ' ShowDialog.
        KommeVonZuchtSerien = True
        KommeVonZuchtbuch = False
        frmZuchtVerwendung.Tag = BindingSourceZucht.Current("Erfolgsmenge")
        frmZuchtVerwendung.ShowDialog()
        ' The modal dialog returns before this line, so frmZuchtbuch is only closed after the use
        ' dialog has finished reading from it.
        frmZuchtbuch.Close()
    End Sub

#End Region

End Class
