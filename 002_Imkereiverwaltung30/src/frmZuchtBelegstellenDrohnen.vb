' Edits ZuchtDrohnen rows for the station record current in
' frmZuchtBelegstelle.BSAdressBelegstelle, with one tab page per year from GJBeginn to GJahr. Load
' reads the settings table first and then builds the tabs. Selecting a tab stores its index in
' Einstellungen and reloads that year's rows into BindingSourceDrohnen, to which all text boxes
' are bound. The toolbar handler sends Neu, Save and Delete to Textfelder_leeren,
' Drohnen_speichern and Drohnen_löschen, and the NEU flag decides whether a save inserts or
' updates. The station's Buckfast checkbox selects which of two panels is shown and which boxes
' feed the Zuechter and Z4A columns.
Imports System.Data.OleDb
Public Class frmZuchtBelegstellenDrohnen
    Private myDGVSettings As clsDGVSettings
    ''' <summary>
    ''' Own connection on mCnnStr, used only by SetMaxLength_Textfelder_ZuchtDrohnen; the record
    ''' reads and writes in this form use Terms.mCnn instead.
    ''' </summary>
    Dim conn As New OleDbConnection(mCnnStr)
    ''' <summary>
    ''' Set once in Load from the station form's Buckfast checkbox. It decides the visible panel,
    ''' which boxes supply Zuechter and Z4A, the value written to the Buckfast column and the
    ''' KommeVonVariable value.
    ''' </summary>
    Dim BuckiModus As Boolean
    Dim la As OleDbDataAdapter = Nothing
    ''' <summary>
    ''' Settings table adapter filled by GetEinstellungen; its BindingSource backs
    ''' BindingSourceEinstellungen.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    ''' <summary>
    ''' Set True only after Neu finds the selected year empty; Drohnen_speichern then inserts and
    ''' resets it, and otherwise it updates the current row.
    ''' </summary>
    Dim NEU As Boolean = False
    Private Sub frmZuchtBelegstellenDrohnen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Must run before TabsEinlesen, which reads ActiveTabDrohnen from the row this binds to
        ' BindingSourceEinstellungen.
        GetEinstellungen("Einstellungen", "", "", False)  'Daten aus Einstellungen laden

        Me.Text = Terms.GetTerm("drohnenvolk") & " " & Terms.GetTerm("belegstelle") & " " & CStr(frmZuchtBelegstelle.BSAdressBelegstelle.Current("Name"))
        ' Set before TabsEinlesen, because changing the selected tab there can raise
        ' SelectedIndexChanged, which loads rows filtered by this id.
        BelegstelleID = frmZuchtBelegstelle.BSAdressBelegstelle.Current("ID")
        Form_in_Form_bringen(Me)
        TabsEinlesen()
        BuckfastPanel.Top = 100
        If frmZuchtBelegstelle.chkBuckfast.CheckState = CheckState.Checked Then
            BuckiModus = True
        Else
            BuckiModus = False
        End If
        ' Exactly one of the two panels is visible, chosen from the checkbox state copied just
        ' above.
        If BuckiModus = True Then
            CarnicaPanel.Visible = False
            BuckfastPanel.Visible = True
        Else
            CarnicaPanel.Visible = True
            BuckfastPanel.Visible = False
        End If
        ' Bindings are added once; Drohnen_laden later only swaps BindingSourceDrohnen.DataSource,
        ' so the boxes follow whatever table is loaded.
        TextFelder_anbinden()
        Set_Labels()
        Set_Toolbar_Tooltipps()
        ' Runs after TabsEinlesen, so Neu ends enabled here even if a tab change during
        ' TabsEinlesen disabled it for a year that has rows.
        Control_Neu_Button(True)
        ' Löschen (Drohnen_löschen) ist im Designer ausgeblendet
        TSCancel.Visible = True
    End Sub
    ''' <summary>
    ''' One handler for all toolbar buttons, with the branch chosen by the sender's Name through
    ''' late binding, so a renamed button matches no case. TSEinstellung and TSInternet are wired
    ''' here but have no case, so clicks on them do nothing in this handler.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSZuechter.Click, TSVerbaende.Click, TSCancel.Click, TSSave.Click, TSNeu.Click, TSHelp.Click, TSExit.Click, TSEinstellung.Click, TSInternet.Click
        Dim StripClick As Object = sender.name
        Select Case StripClick
            Case "TSNeu"
                Textfelder_leeren()
            Case "TSSave"
                Drohnen_speichern()
            ' TSCancel carries the delete caption from Set_Toolbar_Tooltipps and removes the
            ' current row.
            Case "TSCancel"
                Drohnen_löschen()
            Case "TSZuechter"
                ' KommeVonVariable is set before the dialog opens; for TSZuechter, BuckiModus True
                ' gives 18 and False gives 19.
                If BuckiModus = True Then
                    KommeVonVariable = 18
                Else
                    KommeVonVariable = 19
                End If
                frmZuechterKurz.ShowDialog()
            Case "TSVerbaende"
                If BuckiModus = False Then
                    KommeVonVariable = 18
                Else
                    KommeVonVariable = 19
                End If
                frmZuchtLandesverbaende.ShowDialog()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Each button gets a localized caption and a tooltip made of ToolInfo plus a term, ending in a
    ''' line feed and a space.
    ''' </summary>
    Private Sub Set_Toolbar_Tooltipps()
        TSNeu.ToolTipText = ToolInfo & Terms.GetTerm("drohnen") & " " & Terms.GetTerm("neu") & vbLf & " "
        TSNeu.Text = Terms.GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippsave") & vbLf & " "
        TSSave.Text = Terms.GetTerm("save")
        TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = Terms.GetTerm("delete")
        TSZuechter.ToolTipText = ToolInfo & Terms.GetTerm("zuechter") & vbLf & " "
        TSZuechter.Text = Terms.GetTerm("zuechter")
        TSVerbaende.ToolTipText = ToolInfo & Terms.GetTerm("verbaende") & vbLf & " "
        TSVerbaende.Text = Terms.GetTerm("verbaende")
        TSEinstellung.ToolTipText = ToolInfo & Terms.GetTerm("optionen") & vbLf & " "
        TSEinstellung.Text = Terms.GetTerm("optionen")
        TSInternet.ToolTipText = ToolInfo & Terms.GetTerm("tippInternet") & vbLf & " "
        TSInternet.Text = Terms.GetTerm("internet")
        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & vbLf & " "
        TSExit.Text = Terms.GetTerm("exit")
    End Sub
    ''' <summary>
    ''' These helpers only toggle Enabled; Neu and Save state is driven from Load, Textfelder_leeren
    ''' and the tab change handler.
    ''' </summary>
    Private Sub Control_Neu_Button(ByVal modi As Boolean)
        TSNeu.Enabled = modi
    End Sub
    Private Sub Control_Save_Button(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub
    Private Sub Control_Delete_Button(ByVal modi As Boolean)
        TSCancel.Enabled = modi
    End Sub
    ''' <summary>
    ''' Labels for both panels are filled from Terms by key, so the captions follow whatever text
    ''' Terms returns; the keys are passed exactly as written.
    ''' </summary>
    Private Sub Set_Labels()

        lblLinie.Text = Terms.GetTerm("zslinie")
        lblTöchter.Text = Terms.GetTerm("toechtervon")
        lblZuechterName.Text = Terms.GetTerm("zuechter")
        lblZuechterNameB.Text = Terms.GetTerm("zuechter")
        lblZuechterNr.Text = Terms.GetTerm("zuechternummer")
        lblZuechterNummerB.Text = Terms.GetTerm("zuechter")
        lblZuechterKuerzelB.Text = Terms.GetTerm("zuechter") & " " & Terms.GetTerm("kurz")
        lblLandesverbandNr.Text = Terms.GetTerm("landesverbandno")
        lblJahr.Text = Terms.GetTerm("jahr")
        lblZuchtbuchNr.Text = Terms.GetTerm("zuchtbuchnummer")
        lblAnzahlDrohnenvoelker.Text = Terms.GetTerm("menge")
        lblAnzahlvoelker.Text = Terms.GetTerm("anzahl")
        lblKörbericht.Text = Terms.GetTerm("körung")
        lblZuchtwert.Text = Terms.GetTerm("zuchtwert")
        lblZuchtwertProzent.Text = Terms.GetTerm("zuchtwert") & " %"
        lblHonig.Text = Terms.GetTerm("honig")
        lblSanftmut.Text = Terms.GetTerm("sanftmut")
        lblWabensitz.Text = Terms.GetTerm("wabensitz")
        lblVarroa.Text = Terms.GetTerm("varroa")
        lblGesamtzuchtwert.Text = Terms.GetTerm("zuchtwert")
        lblAbstammung.Text = Terms.GetTerm("abstammnung")
        lblKommentar.Text = Terms.GetTerm("beschreibung")
        lblRasse.Text = Terms.GetTerm("rasse")
        lblZuchtmutter.Text = Terms.GetTerm("zuchtkönigin")

    End Sub
    ''' <summary>
    ''' Loads the settings table through clsDbIO and makes it writable. Only when FillTable returns
    ''' True is BindingSourceEinstellungen bound; otherwise TabsEinlesen has no row to read
    ''' ActiveTabDrohnen from.
    ''' </summary>
    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        '   Die_Daten_einlesen

        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() = True Then
            BindingSourceEinstellungen.DataSource = mTA.BindingSource
        End If

    End Sub
    ''' <summary>
    ''' Creates one tab page per year, with the year as the page Text, and later code reads that
    ''' Text back as the year for the Jahr column and the load filter. For GJBeginn 2015 and GJahr
    ''' 2018, pages 2015, 2016, 2017 and 2018 are appended. If GJBeginn is above GJahr, the loop
    ''' adds nothing.
    ''' </summary>
    Private Sub TabsEinlesen()

        Me.TabControl1.Width = Me.Width
        GJBeginn = Geschäftsjahrbeginn_lesen(GJBeginn)
        With TabControl1
            For AktYear As Integer = GJBeginn To GJahr
                TabControl1.TabPages.Add(AktYear.ToString())
            Next
        End With
        ' Removes the page at index 0 after the years are appended; when a page existed before the
        ' loop, that page goes and all the years remain.
        TabControl1.TabPages.RemoveAt(0)

        ' The stored value is the SelectedIndex saved by the tab change handler, so it refers to
        ' the page order built above.
        AktivTabulatorDrohnen = BindingSourceEinstellungen.Current("ActiveTabDrohnen")
        TabControl1.SelectedIndex = AktivTabulatorDrohnen

    End Sub
    ''' <summary>
    ''' Both panels bind to the same Anzahl, Zuechter and Z4A columns, so a value typed in one panel
    ''' appears in the other. The save methods choose which panel's boxes supply Zuechter and Z4A.
    ''' </summary>
    Private Sub TextFelder_anbinden()


        ' Jahr holds the tab year; J4A is a separate column edited in txtJahr.
        txtJahrBelegstelle.DataBindings.Add("Text", BindingSourceDrohnen, "Jahr")
        txtRasse.DataBindings.Add("Text", BindingSourceDrohnen, "Rasse")
        txtAnzahl.DataBindings.Add("Text", BindingSourceDrohnen, "Anzahl")
        txtTöchterderZuchtbuchNr.DataBindings.Add("Text", BindingSourceDrohnen, "TöchterZuchtbuchNr")
        txtZuechter.DataBindings.Add("Text", BindingSourceDrohnen, "Zuechter")
        txtZuechterNr.DataBindings.Add("Text", BindingSourceDrohnen, "Z4A")
        txtZuechterID.DataBindings.Add("Text", BindingSourceDrohnen, "ZuechterID")
        txtLandesverbandNr.DataBindings.Add("Text", BindingSourceDrohnen, "LV4A")
        txtZuchtbuchNr.DataBindings.Add("Text", BindingSourceDrohnen, "NR4A")
        txtJahr.DataBindings.Add("Text", BindingSourceDrohnen, "J4A")
        txtLinie.DataBindings.Add("Text", BindingSourceDrohnen, "Linie")
        txtKörbericht.DataBindings.Add("Text", BindingSourceDrohnen, "Körbericht")
        txtHonig.DataBindings.Add("Text", BindingSourceDrohnen, "Honig")
        txtSanftmut.DataBindings.Add("Text", BindingSourceDrohnen, "Sanftmut")
        txtWabensitz.DataBindings.Add("Text", BindingSourceDrohnen, "Wabensitz")
        txtSchwarm.DataBindings.Add("Text", BindingSourceDrohnen, "Schwarm")
        txtVarroa.DataBindings.Add("Text", BindingSourceDrohnen, "Varroa")
        txtGesamtzuchtwert.DataBindings.Add("Text", BindingSourceDrohnen, "Gesamtzuchtwert")
        txtZuchtmutter1.DataBindings.Add("Text", BindingSourceDrohnen, "Zuchtmutter1")
        txtAbstammung1.DataBindings.Add("Text", BindingSourceDrohnen, "Abstammung1")
        txtKommentar1.DataBindings.Add("Text", BindingSourceDrohnen, "Kommentar1")
        txtRasse1.DataBindings.Add("Text", BindingSourceDrohnen, "Rasse1")
        txtZuchtmutter2.DataBindings.Add("Text", BindingSourceDrohnen, "Zuchtmutter2")
        txtAbstammung2.DataBindings.Add("Text", BindingSourceDrohnen, "Abstammung2")
        txtKommentar2.DataBindings.Add("Text", BindingSourceDrohnen, "Kommentar2")
        txtRasse2.DataBindings.Add("Text", BindingSourceDrohnen, "Rasse2")

        txtAnzahlB.DataBindings.Add("Text", BindingSourceDrohnen, "Anzahl")
        txtZuechterB.DataBindings.Add("Text", BindingSourceDrohnen, "Zuechter")
        txtZuechterKuerzelB.DataBindings.Add("Text", BindingSourceDrohnen, "Z4A")


    End Sub
    ''' <summary>
    ''' Despite its name, it first reloads the selected year. When rows already exist, nothing is
    ''' cleared and the next save updates the current row. Only an empty year clears the boxes below
    ''' and sets NEU, so the next save inserts.
    ''' </summary>
    Private Sub Textfelder_leeren()
        Drohnen_laden(AktuellesJahrDrohnen, BelegstelleID)
        If BindingSourceDrohnen.Count > 0 Then
            Control_Save_Button(True)
            NEU = False
        Else
            ' Only these nine boxes are cleared; the other boxes are not touched here.
            txtZuechter.Text = ""
            txtLandesverbandNr.Text = ""
            txtZuechterID.Text = ""
            txtAnzahl.Text = ""
            txtHonig.Text = ""
            txtSanftmut.Text = ""
            txtWabensitz.Text = ""
            txtSchwarm.Text = ""
            txtVarroa.Text = ""


            NEU = True
            Control_Save_Button(True)
        End If
    End Sub
    ''' <summary>
    ''' When NEU is False, the call goes to Drohnen_updaten; otherwise a new row is inserted. Empty
    ''' boxes are first filled with '?' or '0' (Anzahl gets '1'), written into the boxes themselves
    ''' so the user sees the stored defaults.
    ''' </summary>
    Private Sub Drohnen_speichern()
        If NEU = False Then
            Drohnen_updaten()
        Else
            Dim Rasse As String = frmZuchtBelegstelle.BSAdressBelegstelle.Current("Rasse")
            ' The Jahr column takes the selected tab's caption, not txtJahr, which feeds J4A.
            Dim Jahr As String = TabControl1.SelectedTab.Text
            Zuchtbuchnummer = "00-000-00000-0000"
            If txtLinie.Text = "" Then
                txtLinie.Text = "?"
            End If
            If Me.txtAnzahl.Text = "" Then
                txtAnzahl.Text = "1"
            End If

            If txtLandesverbandNr.Text = "" Then
                txtLandesverbandNr.Text = "0"
            End If
            If txtZuechter.Text = "" Then
                txtZuechter.Text = "?"
            End If
            If txtZuechterID.Text = "" Then
                txtZuechterID.Text = "0"
            End If
            If txtZuechterNr.Text = "" Then
                txtZuechterNr.Text = "0"
            End If
            If Me.txtZuechterB.Text = "" Then
                txtZuechterB.Text = "0"
            End If
            If Me.txtZuechterKuerzelB.Text = "" Then
                txtZuechterKuerzelB.Text = "0"
            End If
            Dim _Zuechter, _Kuerzel As String
            _Zuechter = ""
            _Kuerzel = ""
            ' Buckfast mode takes Zuechter and Z4A from the B panel's boxes; otherwise they come
            ' from the standard panel.
            If BuckiModus Then
                _Zuechter = txtZuechterB.Text
                _Kuerzel = txtZuechterKuerzelB.Text
            Else
                _Zuechter = Me.txtZuechter.Text
                _Kuerzel = Me.txtZuechterNr.Text
            End If
            If txtJahr.Text = "" Then
                txtJahr.Text = "0"
            End If
            If txtZuchtbuchNr.Text = "" Then
                txtZuchtbuchNr.Text = "0"
            End If
            If txtTöchterderZuchtbuchNr.Text = "" Then
                txtTöchterderZuchtbuchNr.Text = "?"
            End If
            If txtKörbericht.Text = "" Then
                txtKörbericht.Text = "?"
            End If
            If txtHonig.Text = "" Then
                txtHonig.Text = "0"
            End If
            If txtSanftmut.Text = "" Then
                txtSanftmut.Text = "0"
            End If
            If txtWabensitz.Text = "" Then
                txtWabensitz.Text = "0"
            End If
            If txtSchwarm.Text = "" Then
                txtSchwarm.Text = "0"
            End If
            If txtVarroa.Text = "" Then
                txtVarroa.Text = "0"
            End If
            If txtGesamtzuchtwert.Text = "" Then
                txtGesamtzuchtwert.Text = "0"
            End If
            If txtZuchtmutter1.Text = "" Then
                txtZuchtmutter1.Text = "?"
            End If
            If txtZuchtmutter2.Text = "" Then
                txtZuchtmutter2.Text = "?"
            End If
            If txtAbstammung1.Text = "" Then
                txtAbstammung1.Text = "?"
            End If
            If txtAbstammung2.Text = "" Then
                txtAbstammung2.Text = "?"
            End If
            If txtKommentar1.Text = "" Then
                txtKommentar1.Text = "?"
            End If
            If txtKommentar2.Text = "" Then
                txtKommentar2.Text = "?"
            End If
            If txtRasse1.Text = "" Then
                txtRasse1.Text = "?"
            End If
            If txtRasse2.Text = "" Then
                txtRasse2.Text = "?"
            End If

            ' TQ goes to the Buckfast column: 1 in Buckfast mode, 0 otherwise; Drohnen_updaten
            ' never rewrites it.
            Dim TQ As Short = 0
            If BuckiModus = False Then
                TQ = 0
            Else
                TQ = 1
            End If
            ' Runs before MyNewID is read for the ID parameter.
            Make_My_New_Id()
            Dim Rssu As String = Rasse

            Dim _TöchterderZuchtbuchNr As String = Me.txtTöchterderZuchtbuchNr.Text
            Dim _Zuechter1 As String = _Zuechter
            Dim _Zuechter2 As String = _Kuerzel
            Dim _Jahr As String = Me.txtJahr.Text
            Dim _Linie As String = Me.txtLinie.Text
            Dim _Körbericht As String = Me.txtKörbericht.Text
            Dim _Honig As String = Me.txtHonig.Text
            Dim _Sanftmut As String = Me.txtSanftmut.Text
            Dim _Wabensitz As String = Me.txtWabensitz.Text
            Dim _Schwarm As String = Me.txtSchwarm.Text
            Dim _Varroa As String = Me.txtVarroa.Text
            Dim _Gesamtzuchtwert As String = Me.txtGesamtzuchtwert.Text
            Dim _Zuchtmutter1 As String = Me.txtZuchtmutter1.Text
            Dim _Zuchtmutter2 As String = Me.txtZuchtmutter2.Text
            Dim _Abstammung1 As String = Me.txtAbstammung1.Text
            Dim _Abstammung2 As String = Me.txtAbstammung2.Text
            Dim _Kommentar1 As String = Me.txtKommentar1.Text
            Dim _Kommentar2 As String = Me.txtKommentar2.Text
            Dim _Rasse1 As String = Me.txtRasse1.Text
            Dim _Rasse2 As String = Me.txtRasse2.Text


            ' OleDb binds ? placeholders by position, so the value array below must list the 29
            ' columns in exactly this order. A new column has to be added at the same index in
            ' both.
            SQL = "INSERT INTO ZuchtDrohnen (ID,BelegstelleID,Jahr,Rasse,Buckfast,Anzahl,TöchterZuchtbuchNr,Zuechter,Z4A,ZuechterID,LV4A,NR4A,J4A,Linie,Körbericht,Honig,Sanftmut,Wabensitz,Schwarm,Varroa,Gesamtzuchtwert,Zuchtmutter1,Zuchtmutter2,Abstammung1,Abstammung2,Kommentar1,Kommentar2,Rasse1,Rasse2) " & _
                                   "VALUES  (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Drohnen_Befehl_ausfuehren(SQL, New Object() { _
                                    CStr(MyNewID), CStr(BelegstelleID), Jahr, _
                                    Rssu, CStr(TQ), txtAnzahl.Text, _
                                    _TöchterderZuchtbuchNr, _Zuechter1, _Zuechter2, _
                                    txtZuechterID.Text, txtLandesverbandNr.Text, _
                                    txtZuchtbuchNr.Text, _Jahr, _
                                    _Linie, _Körbericht, _Honig, _
                                    _Sanftmut, _Wabensitz, _Schwarm, _
                                    _Varroa, _Gesamtzuchtwert, _Zuchtmutter1, _Zuchtmutter2, _
                                    _Abstammung1, _Abstammung2, _Kommentar1, _Kommentar2, _Rasse1, _Rasse2})
            'Not New Anymore
            NEU = False
            ' Neu laden, damit Ändern und Löschen den neuen Datensatz als aktuelle Zeile haben
            Drohnen_laden(AktuellesJahrDrohnen, BelegstelleID)
        End If
    End Sub
    ''' <summary>
    ''' Writes the current row back by its ID. Unlike the insert path, only Zuechter, LV4A and
    ''' ZuechterID get defaults, and other empty boxes are saved as empty text. Rasse is again taken
    ''' from the station and Jahr from the tab caption, while BelegstelleID and Buckfast keep their
    ''' inserted values.
    ''' </summary>
    Private Sub Drohnen_updaten()

        Dim Rasse As String = frmZuchtBelegstelle.BSAdressBelegstelle.Current("Rasse")
        Dim Jahr As String = TabControl1.SelectedTab.Text
        If txtZuechter.Text = "" Then
            txtZuechter.Text = "?"
        End If
        Dim _Zuechter, _Kuerzel As String
        _Zuechter = ""
        _Kuerzel = ""
        If BuckiModus Then
            _Zuechter = txtZuechterB.Text
            _Kuerzel = txtZuechterKuerzelB.Text
        Else
            _Zuechter = Me.txtZuechter.Text
            _Kuerzel = Me.txtZuechterNr.Text
        End If
        If txtLandesverbandNr.Text = "" Then
            txtLandesverbandNr.Text = "0"
        End If
        ' The '0' default also keeps the Convert.ToInt64 check below from failing on an empty box.
        If txtZuechterID.Text = "" Then
            txtZuechterID.Text = "0"
        End If
        Dim Rssu As String = Rasse

        Dim _TöchterderZuchtbuchNr As String = Me.txtTöchterderZuchtbuchNr.Text
        Dim Zuechter1 As String = _Zuechter
        Dim Zuechter2 As String = _Kuerzel
        Dim _Jahr As String = Me.txtJahr.Text
        Dim _Linie As String = Me.txtLinie.Text
        Dim _Körbericht As String = Me.txtKörbericht.Text
        Dim _Honig As String = Me.txtHonig.Text
        Dim _Sanftmut As String = Me.txtSanftmut.Text
        Dim _Wabensitz As String = Me.txtWabensitz.Text
        Dim _Schwarm As String = Me.txtSchwarm.Text
        Dim _Varroa As String = Me.txtVarroa.Text
        Dim _Gesamtzuchtwert As String = Me.txtGesamtzuchtwert.Text
        Dim _Zuchtmutter1 As String = Me.txtZuchtmutter1.Text
        Dim _Zuchtmutter2 As String = Me.txtZuchtmutter2.Text
        Dim _Abstammung1 As String = Me.txtAbstammung1.Text
        Dim _Abstammung2 As String = Me.txtAbstammung2.Text
        Dim _Kommentar1 As String = Me.txtKommentar1.Text
        Dim _Kommentar2 As String = Me.txtKommentar2.Text
        Dim _Rasse1 As String = Me.txtRasse1.Text
        Dim _Rasse2 As String = Me.txtRasse2.Text
        Try
            ' Non-numeric text makes Convert.ToInt64 throw FormatException, and a value beyond Int32
            ' range throws OverflowException on assignment. Both are reported by the Catch below.
            Dim ZID As Integer = Convert.ToInt64(txtZuechterID.Text)
            ' When BindingSourceDrohnen has no current row, Current is Nothing and this line
            ' throws; the Catch reports it and no update runs.
            ClickID = BindingSourceDrohnen.Current("ID")

            SQL = "UPDATE ZuchtDrohnen SET " & _
                " Linie= ?" & _
                ", Jahr=  ?" & _
                ", Rasse=  ?" & _
                ", Anzahl=  ?" & _
                ", TöchterZuchtbuchNr=  ?" & _
                ", Zuechter=  ?" & _
                ", Z4A=  ?" & _
                ", ZuechterID=  ?" & _
                ", LV4A=  ?" & _
                ", NR4A=  ?" & _
                ", J4A=  ?" & _
                ", Körbericht= ?" & _
                ", Honig= ?" & _
                ", Sanftmut= ?" & _
                ", Wabensitz= ?" & _
                ", Schwarm= ?" & _
                ", Varroa= ?" & _
                ", Gesamtzuchtwert= ?" & _
                ", Zuchtmutter1= ?" & _
                ", Zuchtmutter2= ?" & _
                ", Abstammung1= ?" & _
                ", Abstammung2= ?" & _
                ", Kommentar1= ?" & _
                ", Kommentar2= ?" & _
                ", Rasse1= ?" & _
                ", Rasse2= ?" & _
                " WHERE ID = ?"

            ' The 26 SET values are in column order, followed by ClickID as the 27th positional
            ' parameter for the WHERE clause.
            Drohnen_Befehl_ausfuehren(SQL, New Object() { _
                _Linie, Jahr, Rssu, txtAnzahl.Text, _TöchterderZuchtbuchNr, _
                Zuechter1, Zuechter2, txtZuechterID.Text, txtLandesverbandNr.Text, _
                txtZuchtbuchNr.Text, _Jahr, _Körbericht, _Honig, _Sanftmut, _
                _Wabensitz, _Schwarm, _Varroa, _Gesamtzuchtwert, _Zuchtmutter1, _
                _Zuchtmutter2, _Abstammung1, _Abstammung2, _Kommentar1, _Kommentar2, _
                _Rasse1, _Rasse2, ClickID})
            NEU = False
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Stores the selected index, reloads that year's rows and sets the buttons. A year with rows
    ''' gets Save enabled and Neu disabled. An empty year gets Neu enabled and Save disabled, so a
    ''' first row needs Neu, which sets NEU True, before Save.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        AktuellesJahrDrohnen = TabControl1.SelectedTab.Text
        ClickID = TabControl1.SelectedTab.Text
        'Speichern
        SQLStr = "UPDATE Einstellungen SET ActiveTabDrohnen= '" & TabControl1.SelectedIndex & "'"
        ' The index is concatenated in quotes, so the statement reads for example
        ' ActiveTabDrohnen= '2'.
        execNQuery(SQLStr)
        ' The caption text, for example "2017", converts to the Integer year parameter here.
        Drohnen_laden(AktuellesJahrDrohnen, BelegstelleID)
        If BindingSourceDrohnen.Count > 0 Then
            Control_Neu_Button(False)
            Control_Save_Button(True)
        Else
            Control_Neu_Button(True)
            Control_Save_Button(False)
        End If
    End Sub
    ''' <summary>
    ''' The parameters hide the same-named outer values, so the query uses the year and station
    ''' passed in by the caller.
    ''' </summary>
    ''' <summary>
    ''' Löscht den gewählten Drohnen-Eintrag dieser Belegstelle nach Rückfrage.
    ''' </summary>
    Private Sub Drohnen_löschen()
        If BindingSourceDrohnen.Current Is Nothing Then Exit Sub
        ' The prompt shows the row's Jahr, and only a Yes answer lets the delete proceed.
        If MessageBox.Show(Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & Terms.GetTerm("drohnen") & " " & BindingSourceDrohnen.Current("Jahr"),
                Terms.GetMessage("msgpositioncancel"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        ' The single ? is bound positionally to the current row's ID; the connection is open only
        ' around the execute.
        Using cmd As New OleDbCommand("DELETE FROM Zuchtdrohnen WHERE ID = ?", Terms.mCnn)
            cmd.Parameters.AddWithValue("?", BindingSourceDrohnen.Current("ID"))
            Terms.mCnn.Open()
            cmd.ExecuteNonQuery()
            Terms.mCnn.Close()
        End Using
        ' Reloads so that BindingSourceDrohnen and the bound boxes no longer show the deleted row.
        Drohnen_laden(AktuellesJahrDrohnen, BelegstelleID)
    End Sub

    ''' <summary>
    ''' Replaces BindingSourceDrohnen's data with a fresh table for one year and one station, and
    ''' the bound boxes then show its first row. For year 2017 and station 5, the query reads WHERE
    ''' Zuchtdrohnen.[Jahr]=2017 AND Zuchtdrohnen.[BelegstelleID]=5. The adapter stays in la.
    ''' </summary>
    Private Sub Drohnen_laden(ByVal AktuellesJahrDrohnen As Integer, ByVal BelegstelleID As Integer)
        Dim DSNeu As DataSet = New DataSet
        Dim DT As DataTable
        Dim ds As DataSet
        SQL = "select * from Zuchtdrohnen WHERE Zuchtdrohnen.[Jahr]=" & AktuellesJahrDrohnen & " AND Zuchtdrohnen.[BelegstelleID]=" & BelegstelleID & ";"

        la = New OleDbDataAdapter(SQL, Terms.mCnn)
        Terms.mCnn.Open()
        ' Finally closes the shared connection even if Fill throws, so the next Open on Terms.mCnn
        ' does not meet an already open connection.
        Try
            ds = New DataSet
            la.Fill(ds, "Zuchtdrohnen")
        Finally
            Terms.mCnn.Close()
        End Try
        DT = ds.Tables("Zuchtdrohnen")
        BindingSourceDrohnen.DataSource = DT
    End Sub
    ''' <summary>
    ''' Copies column sizes from the provider schema into the MaxLength of matching boxes, so typed
    ''' text cannot exceed them. The GetSchema Columns restrictions are catalog, schema, table and
    ''' column; only index 2, the table name, is set. Rows are matched by COLUMN_NAME, and the size
    ''' is read from the schema column named by Charakt. Unlisted columns keep their current
    ''' MaxLength, and an exception ends the loop with the lengths already set kept.
    ''' </summary>
    Private Sub SetMaxLength_Textfelder_ZuchtDrohnen()
        Dim Dta, Spltdat1 As String
        conn.Open()
        Dim dt As DataTable


        Dim restrictions(3) As String
        restrictions(2) = "ZuchtDrohnen"
        dt = conn.GetSchema("Columns", restrictions)
        Try
            For ZtStart As Integer = 0 To (dt.Rows.Count - 1)

                Dta = dt.Rows(ZtStart)("COLUMN_NAME").ToString
                Spltdat1 = Dta
                Select Case Spltdat1
                    Case "Rasse"
                        txtRasse.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "TöchterZuchtbuchNr"
                        txtTöchterderZuchtbuchNr.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "Zuechter"
                        txtZuechter.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "Z4A"
                        txtZuechterNr.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "LV4A"
                        txtLandesverbandNr.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "NR4A"
                        txtZuchtbuchNr.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "J4A"
                        txtJahr.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "Körbericht"
                        txtKörbericht.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "Zuchtmutter1"
                        txtZuchtmutter1.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "Zuchtmutter2"
                        txtZuchtmutter2.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "Abstammung1"
                        txtAbstammung1.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "Abstammung2"
                        txtAbstammung2.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "Kommentar1"
                        txtKommentar1.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "Kommentar2"
                        txtKommentar2.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "Rasse1"
                        txtRasse1.MaxLength = dt.Rows(ZtStart)(Charakt)
                    Case "Rasse2"
                        txtRasse2.MaxLength = dt.Rows(ZtStart)(Charakt)
                End Select

            Next ZtStart
        Catch ex As Exception

        End Try


        conn.Close()


    End Sub
    ''' <summary>
    ''' Shared executor for insert and update. Each value becomes a ? parameter in array order,
    ''' because OleDb matches placeholders by position and ignores the name. Terms.mCnn must be
    ''' closed on entry, since Open on an open connection throws. Finally closes it again when the
    ''' command fails, and the exception still reaches the caller.
    ''' </summary>
    Private Sub Drohnen_Befehl_ausfuehren(ByVal Befehl As String, ByVal Werte As Object())
        Using cmd As New OleDbCommand(Befehl, Terms.mCnn)
            For Each Wert As Object In Werte
                cmd.Parameters.AddWithValue("?", Wert)
            Next
            Terms.mCnn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                Terms.mCnn.Close()
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' This method and F1 in the KeyDown handler open the same help topic.
    ''' </summary>
    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("zuchtbelegstellendrohnen.htm")
    End Sub

    ''' <summary>
    ''' Only F1 is acted on, by opening the help topic; other keys pass through unchanged.
    ''' </summary>
    Private Sub frmAbfüllungen_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.F1 Then 'F1-Taste
            KeyCode = 0
            HTMLHelp_ShowTopic("zuchtbelegstellendrohnen.htm")
        End If

    End Sub


    ''' <summary>
    ''' Dispose is queued with BeginInvoke so it runs after the close completes. BeginInvoke needs a
    ''' window handle and throws without one, so Dispose is called directly when no handle was
    ''' created.
    ''' </summary>
    Private Sub frmZuchtBelegstellenDrohnen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        e.Cancel = False
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
End Class
