' Computes a profit-and-loss statement from the cash-book table Kasse for either a business year
' (01.07. to 30.06.) or a calendar year. It shows the entries in DGV1 with income, expense and
' balance totals, and prints them as a two-page report. Each click on a year tab or on one of the
' two radio buttons sets the date-range fields and the mode flag Selektiermodus, and then
' Abarbeiten_nach_Jahresänderung runs the matching summing routine. In business-year mode the
' qualifying entries are also copied into the table Gewinnermittlung and read back into BSGewinn
' for printing. The running totals Gesamteinnahme and Gesamtausgabe are fields shared by the
' summing, tab and print code, so the order of these calls decides what the labels and the
' printout show.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Imkereiverwaltung_3._0.clsDbIO
Imports Imkereiverwaltung_3._0.modVariablen
Imports Imkereiverwaltung_3._0.Terms
Public Class frmGewinn_Verlust

    Private WithEvents mDT As DataTable
    Private WithEvents DT As DataTable
    Private WithEvents myDV As DataView
    Private WithEvents mDV As DataView
    ''' <summary>
    ''' Every Get loader below assigns its new adapter to this one field, so after a run it holds
    ''' whichever table was loaded last.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    Private DR As DataRow
    Private conn As New OleDbConnection(modConnect.mCnnStr)
    Private la As OleDb.OleDbDataAdapter = Nothing
    ''' <summary>
    ''' Date of the Kasse record being processed; an unreadable Datum falls back to the first day of
    ''' the range being read.
    ''' </summary>
    Private DateSelect As DateTime
    ''' <summary>
    ''' Aktuell is the year of the selected tab, or 9999 while the "Alle" tab is selected; Load
    ''' treats 0 as "no year parsed".
    ''' </summary>
    Private Aktuell, jahre, su As Integer
    ''' <summary>
    ''' Business-year bounds as dd.MM.yyyy text, for example "01.07.2020" and "30.06.2021" for tab
    ''' 2020; record dates are compared against them to decide which entries count.
    ''' </summary>
    Private SelektDatumZuerst, SelektDatum2Jahr As String
    ''' <summary>
    ''' True selects the business-year computation, False the calendar-year computation.
    ''' </summary>
    Private Selektiermodus As Boolean = True
    Private STRBefehl As String
    Private einnahme, ausgabe, SummeStunden As Single
    ''' <summary>
    ''' Running totals written by both summing routines and by the print handlers; each of these
    ''' paths zeroes them before it starts adding.
    ''' </summary>
    Private Gesamteinnahme, Gesamtausgabe, GesamtStunden As Single
    ''' <summary>
    ''' Current progress bar value, started at 1 and stepped once per record read.
    ''' </summary>
    Private progvalue As Integer = 1
    Private einnahmeSu, einnahmeSu2, ausgabeSu As Single
    Private Futter_SummeFest, Futter_SummeFlüssig As Single
    Private ChartPaletteModus As Int16 = 1
    Private GrafikModus As Boolean = False
    ''' <summary>
    ''' PrintPage sets this to far alignment, so amounts drawn at x = 800 end at that point and the
    ''' currency columns stay flush right.
    ''' </summary>
    Private sf As New StringFormat()
    ''' <summary>
    ''' Page counter for the print job: 1 prints the income page, 2 prints the expense page and the
    ''' summary.
    ''' </summary>
    Private durchgang As Integer

    Private Sub frmGewinn_Verlust_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles Me.Load
        ' Load order matters: the lookup tables, the year tabs and the grid columns must exist
        ' before Abarbeiten_nach_Jahresänderung fills the grid.
        Me.Text = Terms.GetMenuCaption("mnugewinn")
        'holds the childform in the mdiClient area and runs the module setpainting
        Form_in_Form_bringen(Me)

        '***************************************************************
        'Mein Profildaten aus Königin einlesen
        GetMe("MyAdress", "", ClickID, False)

        'Geschäftsjahr aus System-Tabelle Geschaeftsjahr einlesen
        GetGeschaeftsjahr("Geschaeftsjahr", "", "", False)

        'Einstellungen aus System-Tabelle Einstellungen einlesen
        GetEinstellungen("Einstellungen", "", "", False)

        'Wirtschaftsjahre  im Tab setzen
        TabsEinlesen()

        'alle Labels der Form zuweisen
        Set_Labels()

        modSubModule.DataGrid_einrichten(DGV1, 15, 18)
        ' Adds the columns Datum, Bezeichnung, Buchtext, Einnahme, Ausgabe and Mwst in this order;
        ' every DGV1.Rows.Add call passes its values by this position.
        Grid_einrichten()

        ' Provisional range only; both summing routines replace Minimum and Maximum with values
        ' based on the record counts.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 200

        'Registerkarten und datensatzbezogene Labels abarbeiten
        Abarbeiten_nach_Jahresänderung()

        'Tooltips und Texte für die MDI ToolStrip festlegen
        Set_Toolbar_Tooltipps()

        ' A nonzero Aktuell means a year tab was parsed, so the business-year range is shown; 0
        ' falls back to the calendar-year label.
        Labels_Datums_anzeigen_nach_Modi(If(Aktuell = 0, False, True))

    End Sub
    Private Sub TSPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSPrint.Click
        Gewinn_drucken_Wirtschaftsjahr()
    End Sub

    Private Sub TSHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSHelp.Click
        Hilfe_aufrufen()
    End Sub

    Private Sub TSExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSExit.Click
        Me.Close()

    End Sub

    Private Sub Set_Toolbar_Tooltipps()

        ' Load calls this after Set_Labels, so these tooltip texts replace the ones Set_Labels
        ' assigned.
        TSPrint.ToolTipText = ToolInfo + Terms.GetTerm("print") + vbLf + " "
        TSPrint.Text = Terms.GetTerm("print")

        TSHelp.ToolTipText = ToolInfo + Terms.GetTerm("tipphelp") + vbLf + " "
        TSHelp.Text = Terms.GetTerm("help")

        TSExit.ToolTipText = ToolInfo + Terms.GetTerm("tippExit") + vbLf + " "
        TSExit.Text = Terms.GetTerm("exit")

    End Sub

#Region "TabRegion"
    ''' <summary>
    ''' Rebuilds the tab strip with one page per year from the business-year start to the current
    ''' business year, preselects a year and derives the business-year date range from it.
    ''' </summary>
    Private Sub TabsEinlesen()
        ' Reset tabs from other forms
        If TabControl1.TabCount > 0 Then
            ' Liste leeren
            TabControl1.TabPages.Clear()
            ' A placeholder page is added only when tabs were already present; the RemoveAt(0)
            ' after the loop removes the first page again.
            TabControl1.TabPages.Add("first")
        End If
        ' Geschäftsjahr feststellen
        GJahr = Geschäftsjahr_lesen(GJahr)
        ' Geschäftsjahrbeginn feststellen
        GJBeginn = Geschäftsjahrbeginn_lesen(GJBeginn)

        ' Aus den Tabellen DSetEinstellungen und DSetGeschaeftsjahr
        ' Reiter  anlegen, neu benennen und anzeigen
        With TabControl1
            ' Both bounds are inclusive: GJBeginn 2018 and GJahr 2021 give the tabs 2018, 2019,
            ' 2020 and 2021.
            For Jahr As Integer = GJBeginn To GJahr

                TabControl1.TabPages.Add(Jahr.ToString)

            Next Jahr
        End With
        ' das Dummyrecord entfernen
        TabControl1.TabPages.RemoveAt(0)
        ' aktuellen Reiter selektieren
        TabControl1.SelectedIndex = TabControl1.TabCount - 2

        ' bei Jahreswechsel die Variable Aktuell als Integer umwandeln
        ' für Switch 
        Try
            ' The tab preselected just before is the next-to-last one, which is 2020 in the
            ' 2018-to-2021 example; if its text is not a number, Aktuell keeps its previous value.
            Aktuell = CInt(TabControl1.SelectedTab.Text)
        Catch ex As Exception
        End Try

        ' The business year starts on 1 July of the tab year and ends on 30 June of the next year:
        ' Aktuell 2020 gives 01.07.2020 to 30.06.2021.
        SelektDatumZuerst = "01.07." + Aktuell.ToString
        SelektDatum2Jahr = "30.06." + (Aktuell + 1).ToString

    End Sub
    ''' <summary>
    ''' Bound to Click rather than SelectedIndexChanged, so it also runs when the already selected
    ''' tab is clicked; totals and labels are cleared first, then the sums for the chosen tab are
    ''' recomputed.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles TabControl1.Click

        einnahme_ausgabe_auf0()
        If TabControl1.SelectedTab.Text = "Alle" Then
            ' 9999 marks the "Alle" tab, which only calendar mode adds; the business-year controls
            ' are hidden because no single range applies.
            Aktuell = 9999
            radioWiJahr.Visible = False
            lblKaljahr.Visible = False
            lblWiJahr.Visible = False
            lblGewinnermittlung.Text = ""
            ProgressBar1.Visible = False
            'Registerkarten und datensatzbezogene Labels abarbeiten
            Abarbeiten_nach_Jahresänderung()
            Exit Sub
        Else
            radioWiJahr.Visible = True
            ' Only numeric tab texts reach this branch, because the "Alle" case has already
            ' returned.
            Aktuell = CInt(TabControl1.SelectedTab.Text)
            SelektDatumZuerst = "01.07." + Aktuell.ToString
            SelektDatum2Jahr = "30.06." + (Aktuell + 1).ToString

            'Registerkarten und datensatzbezogene Labels abarbeiten
            Labels_Datums_anzeigen_nach_Modi(If(radioWiJahr.Checked = True, True, False))
            Abarbeiten_nach_Jahresänderung()

        End If

    End Sub
    Private Sub Set_Labels()

        lblEinnahmen.Text = Terms.GetTerm("einnahmebetrag")
        lblAusgaben.Text = Terms.GetTerm("ausgabebetrag")
        lblSum.Text = Terms.GetTerm("endsumme")
        GroupKasse.Text = Terms.GetMenuCaption("mnukasse")

        radioKalender.Text = Terms.GetTerm("kalenderjahr")
        radioWiJahr.Text = Terms.GetTerm("wirtschaftsjahr")
        TSPrint.ToolTipText = "Drucken  " + Terms.GetTerm("print")
        TSHelp.ToolTipText = "Hilfe - " + Terms.GetTerm("tippHelp")
        TSExit.ToolTipText = "Modul Beenden - " + Terms.GetTerm("tippExit")

    End Sub
    ''' <summary>
    ''' Switches to business-year mode. Selektiermodus is set before the "Alle" check, so even the
    ''' early exit leaves business-year mode active for the next tab click.
    ''' </summary>
    Private Sub radioWiJahr_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles radioWiJahr.Click
        Gesamteinnahme = 0
        Selektiermodus = True
        ' wenn ganze Akte angezeigt wird   abfangen
        If TabControl1.SelectedTab.Text = "Alle" Then
            Exit Sub
        End If
        einnahme_ausgabe_auf0()

        'Registerkarten und datensatzbezogene Labels abarbeiten
        Abarbeiten_nach_Jahresänderung()

        ' The "Alle" tab belongs to calendar mode, so it is removed once the business-year figures
        ' are computed; a last page with exactly that text is the only one removed.
        If TabControl1.TabPages.Count > 0 AndAlso TabControl1.TabPages(TabControl1.TabPages.Count - 1).Text = "Alle" Then
            TabControl1.TabPages.RemoveAt(TabControl1.TabPages.Count - 1)
        End If
        Labels_Datums_anzeigen_nach_Modi(If(radioWiJahr.Checked = True, True, False))

    End Sub

    ''' <summary>
    ''' Switches to calendar-year mode and appends the "Alle" tab only when it is not already the
    ''' last page, so repeated clicks do not add it twice.
    ''' </summary>
    Private Sub radioKalender_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles radioKalender.Click

        Selektiermodus = False
        einnahme_ausgabe_auf0()

        'Registerkarten und datensatzbezogene Labels abarbeiten
        Abarbeiten_nach_Jahresänderung()

        If TabControl1.TabPages.Count = 0 OrElse TabControl1.TabPages(TabControl1.TabPages.Count - 1).Text <> "Alle" Then
            TabControl1.TabPages.Add("Alle")
        End If
        Labels_Datums_anzeigen_nach_Modi(If(radioWiJahr.Checked = True, True, False))

    End Sub
    ''' <summary>
    ''' Zeroes the shared totals and blanks the three sum labels, so old figures are cleared before
    ''' each recomputation.
    ''' </summary>
    Private Sub einnahme_ausgabe_auf0()
        Gesamteinnahme = 0
        Gesamtausgabe = 0
        lblEinnahme.Text = ""
        lblAusgabe.Text = ""
        lblSumme.Text = ""
    End Sub
    ''' <summary>
    ''' When modi is True, the label shows the business-year range from the SelektDatum fields. When
    ''' it is False, the range is built from the selected tab text: tab 2020 gives
    ''' "01.01.2020-31.12.2020".
    ''' </summary>
    Private Sub Labels_Datums_anzeigen_nach_Modi(ByVal modi As Boolean)
        If modi = True Then
            lblWiJahr.Text = SelektDatumZuerst + "-" + SelektDatum2Jahr
            lblGewinnermittlung.Text = Terms.GetMenuCaption("mnugewinn") + "  " + lblWiJahr.Text
            lblKaljahr.Visible = False
            lblWiJahr.Visible = True
        Else
            lblKaljahr.Text = "01.01." + TabControl1.SelectedTab.Text + "-31.12." + TabControl1.SelectedTab.Text
            lblGewinnermittlung.Text = Terms.GetMenuCaption("mnugewinn") + "  " + lblKaljahr.Text
            lblKaljahr.Visible = True
            lblWiJahr.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Dispatches on Selektiermodus. In business-year mode the status bar counts BSGewinn, because
    ''' only that mode fills Gewinnermittlung; in calendar mode it counts BSKasse.
    ''' </summary>
    Private Sub Abarbeiten_nach_Jahresänderung()

        'Einnahme, Ausgabe, Summe
        If Selektiermodus = True Then
            Kasse_Summen_berechnen_nach_Datum()
            ToolStripStatusLabel1.Text = BSGewinn.Count & " " & Terms.GetTerm("datensätze")
        Else
            Try
                Gesamteinnahme = 0
                Kasse_Summen_berechnen_nach_KalenderJahr()
                ToolStripStatusLabel1.Text = BSKasse.Count & " " & Terms.GetTerm("datensätze")
            Catch ex As Exception
                ' If the calendar computation throws, only lblEinnahme is set to "0" and the
                ' method returns; the other labels keep whatever the failed run left in them.
                lblEinnahme.Text = "0"
                Exit Sub
            End Try
        End If

    End Sub

#End Region

#Region "Datentabellen einlesen"

    ''' <summary>
    ''' Each Get loader requests an adapter for the named table and passes IDCode and Clickcode
    ''' through. It binds its BindingSource only when FillTable reports success; otherwise that
    ''' BindingSource keeps its earlier data.
    ''' </summary>
    Private Sub GetGeschaeftsjahr(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
   
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then BindingSourceGeschaeftsjahr.DataSource = mTA.BindingSource
        
    End Sub

    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
 
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then BindingSourceEinstellungen.DataSource = mTA.BindingSource
     
    End Sub

    Private Sub GetMe(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
    
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable Then BindingSourceMyAdress.DataSource = mTA.BindingSource
 
    End Sub

    Private Sub GetKonten(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
    
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable Then BindingSourceKonten.DataSource = mTA.BindingSource
      
    End Sub

    ''' <summary>
    ''' Callers pass "Jahr" with a year string, then take BSKasse.Count as that year's number of
    ''' Kasse entries; each call replaces the previous binding of BSKasse.
    ''' </summary>
    Private Sub GetKasse(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
  
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then BSKasse.DataSource = mTA.BindingSource
    
    End Sub

    Private Sub FillKonten(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
  
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then BindingSourceKonten.DataSource = mTA.BindingSource
      
    End Sub

    Private Sub Get_Völker()

        ' Loads only Stockkarten rows with Typ = 4; PrintPage uses their count as the number of
        ' colonies for the average per colony.
        la = New OleDb.OleDbDataAdapter("select * from Stockkarten WHERE Typ = 4", mCnnStr)
        mCnn.Open()
        'Adapter leeren und mit Daten füllen
        Dim dsd As New DataSet
        Try
            la.Fill(dsd, "Stockkarten")
        Finally
            mCnn.Close()
        End Try

        Dim tb As DataTable = dsd.Tables("Stockkarten")
        BSVölker.DataSource = tb

    End Sub

    ''' <summary>
    ''' Reloads Gewinnermittlung ordered by id; the business-year routine writes ids in processing
    ''' order, so BSGewinn returns the entries in the order they were summed.
    ''' </summary>
    Private Sub GetGewinn()
        Dim da As OleDb.OleDbDataAdapter = Nothing
        Dim ds, dst As DataSet
        Dim tbl As DataTable


        ds = New DataSet

        SQL = "select * from Gewinnermittlung order by id"
        da = New OleDb.OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        dst = New DataSet
        Try
            da.Fill(dst, "Gewinnermittlung")
        Finally
            mCnn.Close()
        End Try
        tbl = dst.Tables("Gewinnermittlung")
        BSGewinn.DataSource = tbl

    End Sub

    Private Sub Grid_einrichten()
        Try
            With DGV1
                ' Spalten zuweisen
                .Columns.Add("Datum", "Datum")
                .Columns("Datum").Width = 75
                .Columns("Datum").ValueType = GetType(Date)
                .Columns.Add("Bezeichnung", "Bezeichnung")
                .Columns("Bezeichnung").Width = 140
                .Columns.Add("Buchtext", "Buchtext")
                .Columns("Buchtext").Width = 140
                .Columns.Add("Einnahmebetrag", "Einnahmebetrag")
                .Columns("Einnahmebetrag").HeaderText = "Einnahme"
                .Columns("Einnahmebetrag").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ' "c2" formats the value as currency with two decimals, using the current
                ' culture's symbol and separators.
                .Columns("Einnahmebetrag").DefaultCellStyle.Format = "c2"
                .Columns("Einnahmebetrag").Width = 70
                .Columns.Add("Ausgabebetrag", "Ausgabebetrag")
                .Columns("Ausgabebetrag").HeaderText = "Ausgabe"
                .Columns("Ausgabebetrag").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns("Ausgabebetrag").DefaultCellStyle.Format = "c2"
                .Columns("Ausgabebetrag").Width = 70
                .Columns.Add("mwst", "mwst")
                .Columns("mwst").HeaderText = "Mwst"
                .Columns("mwst").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns("mwst").DefaultCellStyle.Format = "c2"
                .Columns("mwst").Width = 70
            End With
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Summe bilden, Honig, Futter, Ernte"
    Private Sub Summe_berechnen_Honig_Kalenderjahr(ByVal Jahr As Integer)

    End Sub

    ''' <summary>
    ''' Business-year computation. It reads the Kasse entries of the tab year and of the following
    ''' year and keeps those between SelektDatumZuerst and SelektDatum2Jahr. Each kept entry is
    ''' inserted into Gewinnermittlung, added to the grid and added to the totals, and BSGewinn is
    ''' then reloaded.
    ''' </summary>
    Private Sub Kasse_Summen_berechnen_nach_Datum()

        '******************************************************************************
        '  Dies ist die Routine, um die Einnahmen-Ausagabenliste anzeigen und 
        '  in die Auswertungstabelle Gewinnermittlung zu schreiben, zuerst
        '  
        '  Summen und Überschrift nach Selektiervariable auswerten
        '******************************************************************************

        'Gridview löschen 
        DGV1.Rows.Clear()
        lblEinnahme.Text = "0"
        lblAusgabe.Text = "0"
        lblSumme.Text = "0"
        Gesamteinnahme = 0
        ProgressBar1.Visible = True
        progvalue = 1
        ProgressBar1.Minimum = 1
        ProgressBar1.Value = progvalue

        ' Variable deklarieren
        Dim Beleg, Konto, Buchtext, Bezeichnung As String
        Dim Einnahmebetrag, Ausgabebetrag, mwst As Single
        Dim einnahme, ausgabe As Single
        Dim aktJahr As String
        Dim anzahlak, anzahlzu, logik, anzahlgefiltert As Integer
        Dim i As Integer

        ' Tabelle prüfen, ob vorhanden
        Dim tabprüf As Boolean = ColumnsFromMDBTable(MYAppPath, "Gewinnermittlung")
        ' Neue_Tabelle_Gewinnermittlung is called when ColumnsFromMDBTable returns False;
        ' otherwise all existing rows are deleted, so the inserts below follow an empty table.
        If tabprüf = False Then
            Call Neue_Tabelle_Gewinnermittlung()
        Else
            ' vorher alle Datensätze löschen
            Call Löschen_Gewinnermittlung()
        End If

        'Initialisieren

        logik = 1
        ' logik starts at 1 and is incremented before each record is processed, so the first ID
        ' written is 2, and IDs rise by one per record read, whether or not the record is kept.
        einnahme = 0
        ausgabe = 0
        Ausgabebetrag = 0
        Einnahmebetrag = 0
        mwst = 0
        aktJahr = DateTime.Today.Year.ToString

        ' Mindert berechnen
        ' diesmal wieder Spezialabfrage, da datumsbezogen 01.07.xxxx bis 30.06.(xxxx+1)
        ' muß 2 Jahrgänge lesen, damit wieder jedes Jahresende und jeder Folgejahresbeginn
        ' ausgelesen wird
        ' da auch auf Datensätze vor dem 01.07.(lfd Jahr) ausgewertet wird, stimmen die
        ' laufenden Nummern nicht :

        'BS für Kasse erneut für 2 Jahre neben zuvor selektiertem

        Jahr = CInt(TabControl1.SelectedTab.Text)
        ' The following year is read first only to learn its record count; the second call leaves
        ' BSKasse bound to the tab year for the first loop.
        GetKasse("Kasse", "Jahr", CStr(Jahr + 1), True)
        anzahlgefiltert = BSKasse.Count

        GetKasse("Kasse", "Jahr", CStr(Jahr), True)
        anzahlzu = BSKasse.Count


        anzahlak = anzahlzu
        ' Value starts at 1 and rises once per record of either year, so it ends exactly at the
        ' maximum: 40 entries in 2020 and 35 in 2021 give a maximum of 76.
        ProgressBar1.Maximum = anzahlzu + anzahlgefiltert + 1

        ' Only when neither year has entries does the run end here.
        If anzahlak + anzahlgefiltert = 0 Then
            ProgressBar1.Visible = False
            lblEinnahme.Text = ""
            lblAusgabe.Text = ""
            lblSumme.Text = ""
            lblKeineDaten.Visible = True
            lblKeineDaten.Text = Terms.GetTerm("keinedaten")
            Exit Sub
        Else
            lblKeineDaten.Visible = False
        End If

        BSKasse.MoveFirst()
        ' First pass over the tab year; null text fields become "0" and null amounts 0, so every
        ' record can be inserted and summed.
        For i = 1 To anzahlak

            logik += 1

            ' lese  Datensatz daraus
            If Not IsDBNull(BSKasse.Current("Bezeichnung")) Then
                Bezeichnung = BSKasse.Current("Bezeichnung")
            Else
                Bezeichnung = "0"
            End If

            If Not IsDBNull(BSKasse.Current("Konto")) Then
                Konto = BSKasse.Current("Konto")
            Else
                Konto = "0"
            End If

            If Not IsDBNull(BSKasse.Current("BuchText")) Then
                Buchtext = BSKasse.Current("BuchText")
            Else
                Buchtext = "0"
            End If

            If Not IsDBNull(BSKasse.Current("Beleg")) Then
                Beleg = BSKasse.Current("Beleg")
            Else
                Beleg = "0"
            End If

            Try
                DateSelect = CType(BSKasse.Current("Datum"), Date)
            Catch ex As Exception
                ' When the date cannot be converted, the entry gets the business-year start date.
                DateSelect = "01.07." & Jahr
            End Try

            Einnahmebetrag = If(IsDBNull(BSKasse.Current("Einnahmebetrag")), 0, BSKasse.Current("Einnahmebetrag"))
            Ausgabebetrag = If(IsDBNull(BSKasse.Current("Ausgabebetrag")), 0, BSKasse.Current("Ausgabebetrag"))
            ' Only entries from the range start on count: with tab 2020, an entry dated 15.03.2020
            ' is skipped, while 01.07.2020 and later are kept; the text bound is converted to a
            ' date for the comparison.
            mwst = If(IsDBNull(BSKasse.Current("mwst")), 0, BSKasse.Current("mwst"))
            ' wenn Datensätze vor dem selektierten gefunden, ignorieren
            If DateSelect >= SelektDatumZuerst Then


                ' Haben und Sollbuchungen auf eine Buchung reduzieren und befüllen

                SQL = "INSERT INTO Gewinnermittlung (" _
                 & "ID,Jahr,Bezeichnung,Konto,BuchText,Beleg,Datum,Einnahmebetrag,Ausgabebetrag,Mwst" _
                 & ") VALUES ('" _
                 & logik & "', '" _
                 & Jahr & "', '" _
                 & Replace(Bezeichnung, "'", "''") & "', '" _
                 & Replace(Konto, "'", "''") & "', '" _
                 & Replace(Buchtext, "'", "''") & "', '" _
                 & Replace(Beleg, "'", "''") & "', '" _
                 & DateSelect & "', '" _
                 & Einnahmebetrag & "', '" _
                 & Ausgabebetrag & "', '" _
                 & mwst & "')"

                ' All values are written as quoted literals, with single quotes doubled in the
                ' text fields; the numbers and the date enter the statement as their string form
                ' in the current culture.
                execNQuery(SQL)
                Gesamteinnahme += Einnahmebetrag
                Gesamtausgabe += Ausgabebetrag

                DGV1.Rows.Add(DateSelect, Bezeichnung, Buchtext, Einnahmebetrag, Ausgabebetrag, mwst)
            End If

            BSKasse.MoveNext()
            progvalue += 1
            ProgressBar1.Value = progvalue
        Next i

        ' The second pass reads the following year. Jahr keeps this value afterwards, and the
        ' calendar routine's "Alle" branch reads Jahr as it is left here.
        Jahr += 1
        GetKasse("Kasse", "Jahr", CStr(Jahr), True)

        'Progressbarwerte neu setzen
        i = 0
        anzahlak = BSKasse.Count
        ' If the following year has no entries, the first-pass totals are shown and the method
        ' ends without reloading BSGewinn or zeroing the totals.
        If anzahlak = 0 Then
            ProgressBar1.Visible = False
            Summen_anzeigen(Gesamteinnahme, Gesamtausgabe)
            Exit Sub
        End If

        BSKasse.MoveFirst()
        For i = 1 To anzahlak

            logik += 1

            ' lese  Datensatz daraus
            If Not IsDBNull(BSKasse.Current("Bezeichnung")) Then
                Bezeichnung = BSKasse.Current("Bezeichnung")
            Else
                Bezeichnung = "0"
            End If

            If Not IsDBNull(BSKasse.Current("Konto")) Then
                Konto = BSKasse.Current("Konto")
            Else
                Konto = "0"
            End If

            If Not IsDBNull(BSKasse.Current("BuchText")) Then
                Buchtext = BSKasse.Current("BuchText")
            Else
                Buchtext = "0"
            End If

            If Not IsDBNull(BSKasse.Current("Beleg")) Then
                Beleg = BSKasse.Current("Beleg")
            Else
                Beleg = "0"
            End If

            Try
                DateSelect = CType(BSKasse.Current("Datum"), Date)
            Catch ex As Exception
                ' Jahr is already the following year here, so an unreadable date becomes 1 January
                ' of that year, for example 01.01.2021, which lies inside the range.
                DateSelect = "01.01." & Jahr
            End Try

            Einnahmebetrag = If(IsDBNull(BSKasse.Current("Einnahmebetrag")), 0, BSKasse.Current("Einnahmebetrag"))
            Ausgabebetrag = If(IsDBNull(BSKasse.Current("Ausgabebetrag")), 0, BSKasse.Current("Ausgabebetrag"))
            ' Only entries up to the range end count: with tab 2020, an entry dated 30.06.2021 is
            ' kept and one dated 01.07.2021 is skipped.
            mwst = If(IsDBNull(BSKasse.Current("mwst")), 0, BSKasse.Current("mwst"))
            ' wenn Datensätze nach dem selektierten gefunden, ignorieren
            If DateSelect <= SelektDatum2Jahr Then

                SQL = "INSERT INTO Gewinnermittlung (" _
                 & "ID,Jahr,Bezeichnung,Konto,BuchText,Beleg,Datum,Einnahmebetrag,Ausgabebetrag,Mwst" _
                 & ") VALUES ('" _
                 & logik & "', '" _
                 & Jahr & "', '" _
                 & Replace(Bezeichnung, "'", "''") & "', '" _
                 & Replace(Konto, "'", "''") & "', '" _
                 & Replace(Buchtext, "'", "''") & "', '" _
                 & Replace(Beleg, "'", "''") & "', '" _
                 & DateSelect & "', '" _
                 & Einnahmebetrag & "', '" _
                 & Ausgabebetrag & "', '" _
                 & mwst & "')"

                execNQuery(SQL)
                Gesamteinnahme += Einnahmebetrag
                Gesamtausgabe += Ausgabebetrag

                DGV1.Rows.Add(DateSelect, Bezeichnung, Buchtext, Einnahmebetrag, Ausgabebetrag, mwst)

            End If
            BSKasse.MoveNext()
            progvalue += 1
            ProgressBar1.Value = progvalue
        Next i

        ' Totals are displayed before being zeroed; zeroing them afterwards lets the print
        ' handlers start from 0.
        Summen_anzeigen(Gesamteinnahme, Gesamtausgabe)
        ' Neu auf  Softgrid zuweisen
        GetGewinn()
        Gesamteinnahme = 0
        Gesamtausgabe = 0
        ProgressBar1.Visible = False
    End Sub


    ''' <summary>
    ''' Calendar-year computation: shows every Kasse entry loaded for the year in the grid and
    ''' totals them, without date filtering. Gewinnermittlung is emptied but nothing is inserted,
    ''' which is why PrintPage uses BSKasse's data in this mode.
    ''' </summary>
    Private Sub Kasse_Summen_berechnen_nach_KalenderJahr()

        '******************************************************************************
        '  Dies ist die Routine, um die Einnahmen-Ausagabenliste anzeigen und 
        '  in die Auswertungstabelle Gewinnermittlung zu schreiben
        '
        '  Summen und Überschrift nach Selektiervariable auswerten
        '******************************************************************************

        'Gridview löschen
        DGV1.Rows.Clear()
        lblEinnahme.Text = "0"
        lblAusgabe.Text = "0"
        lblSumme.Text = "0"

        ' Variable deklarieren
        Dim Beleg, Konto, Buchtext, Bezeichnung As String
        Dim Einnahmebetrag, Ausgabebetrag, mwst As Single
        Dim aktJahr As String
        Dim anzahlzu, logik As Integer
        Dim tabprüf As Boolean


        ' Tabelle prüfen, ob vorhanden
        tabprüf = ColumnsFromMDBTable(MYAppPath, "Gewinnermittlung")
        If tabprüf = False Then
            Call Neue_Tabelle_Gewinnermittlung()
        Else
            ' vorher alle Datensätze löschen
            Call Löschen_Gewinnermittlung()
        End If

        logik = 0
        Gesamteinnahme = 0
        Gesamtausgabe = 0
        Einnahmebetrag = 0
        Ausgabebetrag = 0
        mwst = 0
        aktJahr = DateTime.Today.Year.ToString

        ' On the "Alle" tab no year is parsed: Jahr keeps its last value and the final argument is
        ' False instead of True.
        If TabControl1.SelectedTab.Text = "Alle" Then
            'Kasse fürs gesamte Kalenderjahr einlesen
            GetKasse("Kasse", "Jahr", CStr(Jahr), False)
        Else
            ' BS für Kasse erneut exakt für Kalenderjahr       
            Jahr = CInt(TabControl1.SelectedTab.Text)
            GetKasse("Kasse", "Jahr", CStr(Jahr), True)
        End If

        ProgressBar1.Visible = True
        progvalue = 1
        ProgressBar1.Minimum = 1
        ProgressBar1.Value = progvalue
        anzahlzu = BSKasse.Count
        ProgressBar1.Maximum = anzahlzu + 1
        ' With no entries the method returns here, so the progress bar stays visible and the sum
        ' labels keep the "0" set at the start.
        If anzahlzu = 0 Then Exit Sub

        BSKasse.MoveFirst()
        For i As Integer = 1 To anzahlzu

            logik += 1

            ' lese  Datensatz daraus
            If Not IsDBNull(BSKasse.Current("Bezeichnung")) Then
                Bezeichnung = BSKasse.Current("Bezeichnung")
            Else
                Bezeichnung = "0"
            End If

            If Not IsDBNull(BSKasse.Current("konto")) Then
                Konto = BSKasse.Current("konto")
            Else
                Konto = "0"
            End If

            If Not IsDBNull(BSKasse.Current("BuchText")) Then
                Buchtext = BSKasse.Current("BuchText")
            Else
                Buchtext = "0"
            End If

            If Not IsDBNull(BSKasse.Current("Beleg")) Then
                Beleg = BSKasse.Current("Beleg")
            Else
                Beleg = "0"
            End If

            If Not IsDBNull(BSKasse.Current("Ausgabebetrag")) Then
                ' Amounts pass through CStr and are converted back to Single on assignment; a null
                ' becomes "0" and thus 0.
                Ausgabebetrag = CStr(BSKasse.Current("Ausgabebetrag"))
            Else
                Ausgabebetrag = "0"
            End If

            If Not IsDBNull(BSKasse.Current("Einnahmebetrag")) Then
                Einnahmebetrag = CStr(BSKasse.Current("Einnahmebetrag"))
            Else
                Einnahmebetrag = "0"
            End If

            If Not IsDBNull(BSKasse.Current("mwst")) Then
                mwst = CStr(BSKasse.Current("mwst"))
            Else
                mwst = "0"
            End If

            'Datagriddaten senden
            Gesamteinnahme += Einnahmebetrag
            Gesamtausgabe += Ausgabebetrag
            ' Datum is converted with CDate directly here, without the fallback date used in the
            ' business-year routine.
            DGV1.Rows.Add(CDate(BSKasse.Current("datum")), Bezeichnung, Buchtext, Einnahmebetrag, Ausgabebetrag, mwst)
            BSKasse.MoveNext()
            progvalue += 1
            ProgressBar1.Value = progvalue

        Next i
        Summen_anzeigen(Gesamteinnahme, Gesamtausgabe)
        ' Neu auf  Softgrid zuweisen
        GetGewinn()
        Gesamteinnahme = 0
        Gesamtausgabe = 0
        ProgressBar1.Visible = False
        ToolStripStatusLabel1.Text = BSKasse.Count & " " & Terms.GetTerm("datensätze")
    End Sub

    ''' <summary>
    ''' Shows income, expense and their difference as currency; 1200 income and 1500 expense give
    ''' -300 in red, and a balance of exactly 0 is shown in green.
    ''' </summary>
    Private Sub Summen_anzeigen(ByVal einnahme As Single, ByVal ausgabe As Single)

        lblEinnahme.Text = einnahme.ToString("c2")
        lblAusgabe.Text = ausgabe.ToString("c2")
        ' Selektierdaten aufbereiten

        Dim Summepro As Single
        Summepro = einnahme - ausgabe

        lblSumme.Text = Summepro.ToString("c2")
        If Summepro < 0 Then
            lblSumme.ForeColor = System.Drawing.Color.Red
        Else
            lblSumme.ForeColor = System.Drawing.Color.Green
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Empties Gewinnermittlung through execNQuery; both summing routines call this before
    ''' computing.
    ''' </summary>
    Private Sub Löschen_Gewinnermittlung()

        SQL = "DELETE FROM Gewinnermittlung"
        execNQuery(SQL)

    End Sub


#Region "Druckroutinen"
    ''' <summary>
    ''' Opens the preview of PrintDocument1 in portrait; if the dialog returns OK the document is
    ''' printed again, and BeginPrint resets the page counter and totals for each run.
    ''' </summary>
    Private Sub Gewinn_drucken_Wirtschaftsjahr()

        durchgang = 0
        With PrintPreviewDialog1
            Gesamteinnahme = 0
            Gesamtausgabe = 0
            .Document = PrintDocument1
            .Document.DefaultPageSettings.Landscape = False
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintDocument1.Print()
            End If
        End With

    End Sub
    ''' <summary>
    ''' Every print run, the preview included, passes through BeginPrint first, so each one starts
    ''' with the income page and zero totals.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' jeder Druckauftrag beginnt mit der Einnahmeseite
        durchgang = 0
        Gesamteinnahme = 0
        Gesamtausgabe = 0
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim logik As Short

        sf.Alignment = StringAlignment.Far

        ' In calendar mode BSGewinn takes over BSKasse's table, because that mode writes nothing
        ' to Gewinnermittlung; in business-year mode Gewinnermittlung is reloaded. This runs for
        ' every page, so each page starts from freshly bound data.
        If radioKalender.Checked = True Then
            BSGewinn.DataSource = BSKasse.DataSource
        Else
            Call GetGewinn()
        End If
        'Durchgänge zählen
        durchgang += 1

        ' anz is the number of rows loaded; both loops step through that many rows and print only
        ' those with a positive amount of their kind.
        Dim anz As Int16 = BSGewinn.Count
        Dim Strichanz As Integer = 95
        Dim Gesamtsumme As Single

        ' Anzahl vom lebendem Volk im Mittelwert feststellen
        Get_Völker()

        With e.Graphics

            Try
                BSGewinn.MoveFirst()

                Dim linie As Single

                linie = 20
                ' The title reuses lblGewinnermittlung, so the printout names the range currently
                ' shown in the form, followed by the owner's name and address from
                ' BindingSourceMyAdress.
                msgTopp = Terms.GetTerm("einnahmeausgabe") + "  -  " + lblGewinnermittlung.Text

                .DrawString(msgTopp + vbCrLf + vbCrLf + "Imkerei " & BindingSourceMyAdress.Current("Vorname") & " " & BindingSourceMyAdress.Current("Name1") _
                            & ", " & BindingSourceMyAdress.Current("Plz") & " " & BindingSourceMyAdress.Current("Ort") & ", " & BindingSourceMyAdress.Current("Strasse"), _
                            Fonti10Fett, Brushes.Black, 50, linie)
                .DrawString(Terms.GetTerm("Datum") + " " & Date.Today, Fonti10Fett, Brushes.Black, 650, 20)

                ' Page 1 prints the header, the colony count and all entries with a positive
                ' Einnahmebetrag; their sum goes into Gesamteinnahme for the summary on page 2.
                If durchgang = 1 Then
                    linie = 55
                    .DrawString(New String("_", Strichanz), Fonti10, Brushes.Black, 50, linie)
                    linie += 18
                    .DrawString(Terms.GetTerm("Einnahme") + " " + Terms.GetMenuCaption("mnukasse"), Fonti10Fett, Brushes.Black, 50, linie)
                    .DrawString(Terms.GetTerm("anzahl") & " " & Terms.GetTerm("bienenvölker") & " (" & Terms.GetTerm("wirtschaftsvolk") & ") : " & BSVölker.Count, _
                                Fonti10Fett, Brushes.Black, 300, linie)
                    'Strichlinie 
                    linie += 12
                    .DrawString(New String("_", Strichanz), Fonti10, Brushes.Black, 50, linie)
                    linie += 20
                    .DrawString(Terms.GetTerm("Datum"), FontiKlein, Brushes.Black, 50, linie)
                    .DrawString(Terms.GetTerm("Bezeichnung"), FontiKlein, Brushes.Black, 140, linie)
                    .DrawString(Terms.GetTerm("buchungstext"), FontiKlein, Brushes.Black, 360, linie)
                    .DrawString(Terms.GetTerm("Beleg"), FontiKlein, Brushes.Black, 650, linie)
                    .DrawString(Terms.GetTerm("summe"), FontiKlein, Brushes.Black, 750, linie)
                    'Strichlinie
                    linie += 10
                    .DrawString(New String("_", Strichanz), Fonti10, Brushes.Black, 50, linie)
                    linie += 18

                    ' Einnahmedatensätze
                    For logik = 1 To anz
                        ' Rows with zero or negative income are skipped, and the y position
                        ' advances 18 units only for printed rows.
                        Dim einnahme As Single
                        einnahme = If(IsDBNull(BSGewinn.Current("Einnahmebetrag")), 0, CSng(BSGewinn.Current("Einnahmebetrag")))
                        If einnahme > 0 Then

                            ' Each cell is drawn in its own Try, so a value that cannot be drawn
                            ' leaves only that cell blank while the rest of the row still prints.
                            Try
                                .DrawString(BSGewinn.Current("Datum"), Fonti10, Brushes.Black, 50, linie)
                            Catch ex As Exception

                            End Try

                            Try
                                .DrawString(BSGewinn.Current("Bezeichnung"), Fonti10, Brushes.Black, 140, linie)
                            Catch ex As Exception

                            End Try

                            Try
                                .DrawString(BSGewinn.Current("Buchtext"), Fonti10, Brushes.Black, 360, linie)
                            Catch ex As Exception

                            End Try

                            Try
                                .DrawString(BSGewinn.Current("Beleg"), Fonti10, Brushes.Black, 650, linie)
                            Catch ex As Exception

                            End Try

                            Try
                                .DrawString(einnahme.ToString("c2"), Fonti10, Brushes.Black, 800, linie, sf)
                            Catch ex As Exception

                            End Try


                            linie += 18
                            Gesamteinnahme += einnahme

                        End If
                        BSGewinn.MoveNext()
                    Next
                    'Strichlinie
                    .DrawString(New String("_", Strichanz), Fonti10, Brushes.Black, 50, linie - 10)
                    linie += 10
                    .DrawString(Terms.GetTerm("Einnahme") + " " + Terms.GetTerm("summe"), Fonti10Fett, Brushes.Black, 550, linie)
                    ' The income total is drawn right-aligned at x = 800 under the amount column,
                    ' using the far alignment of sf.
                    .DrawString(Gesamteinnahme.ToString("c2"), Fonti10Fett, Brushes.Black, 800, linie, sf)
                    'Strichlinie 
                    linie += 12
                    .DrawString(New String("_", Strichanz), Fonti10, Brushes.Black, 50, linie)
                    logik = 0
                End If

                ' HasMorePages True after page 1 makes PrintPage run again with durchgang 2; page
                ' 2 sets it False to end the job.
                If durchgang = 1 Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    BSGewinn.MoveFirst()
                    ' Ausgabe
                    linie += 35
                    .DrawString(New String("_", Strichanz), Fonti10, Brushes.Black, 50, linie)
                    linie += 15
                    .DrawString(Terms.GetTerm("ausgabe") + " " + Terms.GetMenuCaption("mnukasse"), Fonti10Fett, Brushes.Black, 50, linie)
                    linie += 15
                    .DrawString(New String("_", Strichanz), Fonti10, Brushes.Black, 50, linie)
                    linie += 15
                    .DrawString(Terms.GetTerm("Datum"), FontiKlein, Brushes.Black, 50, linie)
                    .DrawString(Terms.GetTerm("Bezeichnung"), FontiKlein, Brushes.Black, 140, linie)
                    .DrawString(Terms.GetTerm("buchungstext"), FontiKlein, Brushes.Black, 360, linie)
                    .DrawString(Terms.GetTerm("Beleg"), FontiKlein, Brushes.Black, 650, linie)
                    .DrawString(Terms.GetTerm("summe"), FontiKlein, Brushes.Black, 750, linie)
                    'Strichlinie
                    linie += 10
                    .DrawString(New String("_", Strichanz), Fonti10, Brushes.Black, 50, linie)
                    linie += 18

                    ' Page 2 walks all rows again from the first one, this time for positive
                    ' Ausgabebetrag values and without per-cell Try blocks.
                    For logik = 1 To anz
                        Dim ausgabe As Single
                        ausgabe = If(IsDBNull(BSGewinn.Current("Ausgabebetrag")), 0, BSGewinn.Current("Ausgabebetrag"))
                        If ausgabe > 0 Then
                            .DrawString(BSGewinn.Current("Datum"), Fonti10, Brushes.Black, 50, linie)
                            .DrawString(BSGewinn.Current("Bezeichnung"), Fonti10, Brushes.Black, 140, linie)
                            .DrawString(BSGewinn.Current("Buchtext"), Fonti10, Brushes.Black, 360, linie)
                            .DrawString(BSGewinn.Current("Beleg"), Fonti10, Brushes.Black, 650, linie)
                            .DrawString(ausgabe.ToString("c2"), Fonti10, Brushes.Black, 800, linie, sf)

                            linie += 18
                            Gesamtausgabe += ausgabe
                        End If
                        BSGewinn.MoveNext()
                    Next
                    'Strichlinie 2
                    .DrawString(New String("_", Strichanz), Fonti10, Brushes.Black, 50, linie - 10)
                    linie += 10
                    .DrawString(Terms.GetTerm("ausgabe") + " " + Terms.GetTerm("summe"), Fonti10Fett, Brushes.Black, 550, linie)
                    .DrawString(Gesamtausgabe.ToString("c2"), Fonti10Fett, Brushes.Black, 800, linie, sf)
                    'Strichlinie 3
                    linie += 12
                    .DrawString(New String("_", Strichanz), Fonti10, Brushes.Black, 50, linie)
                    linie += 25
                    .DrawString(Terms.GetTerm("uebersicht"), Fonti10Fett, Brushes.Black, 50, linie)
                    linie += 18
                    .DrawString(Terms.GetTerm("einnahme") + " " + Terms.GetTerm("summe"), Fonti10Fett, Brushes.Black, 550, linie)
                    .DrawString(Gesamteinnahme.ToString("c2"), Fonti10Fett, Brushes.Black, 800, linie, sf)
                    linie += 18
                    .DrawString(" - " + Terms.GetTerm("ausgabe") + " " + Terms.GetTerm("summe"), Fonti10Fett, Brushes.Black, 550, linie)
                    .DrawString(Gesamtausgabe.ToString("c2"), Fonti10Fett, Brushes.Black, 800, linie, sf)

                    'Strichlinie 3
                    linie += 15
                    .DrawString(New String("_", Strichanz), Fonti10, Brushes.Black, 50, linie)
                    linie += 15
                    'restliche Zeilen
                    Gesamtsumme = Gesamteinnahme - Gesamtausgabe
                    ' The balance is income minus expense: 2000 minus 1400 gives 600 in black,
                    ' while a negative balance is drawn in red.
                    If Gesamtsumme < 0 Then
                        .DrawString(Terms.GetTerm("endsumme"), Fonti10Fett, Brushes.Red, 150, linie)
                        .DrawString(Gesamtsumme.ToString("c2"), Fonti10Fett, Brushes.Red, 800, linie, sf)
                    Else
                        .DrawString(Terms.GetTerm("endsumme"), Fonti10Fett, Brushes.Black, 150, linie)
                        .DrawString(Gesamtsumme.ToString("c2"), Fonti10Fett, Brushes.Black, 800, linie, sf)
                    End If

                    ' Schnitt pro Volk berechnen
                    linie += 30
                    ' The average per colony is the balance divided by the number of Typ 4
                    ' Stockkarten rows: 600 over 4 colonies gives 150. With no such rows, the
                    ' Single division yields infinity or NaN instead of throwing.
                    Dim Schnitt As Single = Gesamtsumme / (BSVölker.Count)
                    .DrawString(Terms.GetTerm("schnitt") + " / " + Terms.GetTerm("bienenvolk") + "   " + Schnitt.ToString("c2"), Fonti10Fett, Brushes.Black, 600, linie, sf)
                End If

            Finally
                If e.Graphics IsNot Nothing Then
                    CType(e.Graphics, IDisposable).Dispose()
                End If
            End Try
        End With

    End Sub
#End Region

#Region "Help und Esc beendet das Modul"

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("gundv.htm")
    End Sub

    Private Sub frmGewinn_Verlust_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown


        Dim KeyCode As Short = CShort(eventArgs.KeyCode)
        Dim Shift As Short = CShort(eventArgs.KeyData \ &H10000)
        ' F1 opens the same help topic as the toolbar help button.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0 
            HTMLHelp_ShowTopic("gundv.htm")
            Exit Sub
        End If

    End Sub
    Private Sub frmGewinn_Verlust_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing

        ' Closes the connection through CloseMyConnect before disposing the form; closing is not
        ' cancelled.
        CloseMyConnect()
        e.Cancel = False
        Dispose()

    End Sub
#End Region
End Class
