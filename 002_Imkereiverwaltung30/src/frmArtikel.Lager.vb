' Drives the article form: one tab per article group read from the Artikelgruppe table, a grid of
' the articles in the selected group, and under it the stock bookings of the selected article with
' their balance. Choosing a tab reloads the article grid through FillDGVArtikel. Rebinding
' BindingSourceArtikel then triggers its PositionChanged handler, which reloads the Lager grid and
' recomputes the stock total. Saving and deleting articles, stock bookings and optional cash
' entries run as positional OleDb commands on conn, and each is followed by a reload of the grid
' it affects. Form-level fields such as NEU, mTA, SQL and the binding sources are shared across
' methods, so the order in which they are set and reloaded matters.
Imports System.Data.OleDb
Partial Public Class frmArtikel
    Inherits System.Windows.Forms.Form
#Region "Tooltippbehandlung"

    ''' <summary>
    ''' Each tooltip is the ToolInfo prefix, the localized term and a trailing line feed plus space,
    ''' and each caption comes from the same term table, so changing a language file changes both.
    ''' </summary>
    Private Sub Set_Toolbar_Tooltipps()
        TSNeu.ToolTipText = ToolInfo & Terms.GetTerm("tippNeu") & Chr(10) & " "
        TSNeu.Text = Terms.GetTerm("Neu")

        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippsave") & Chr(10) & " "
        TSSave.Text = Terms.GetTerm("save")

        TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & Chr(10) & " "
        ' The delete button's caption uses the "delete" term, while its tooltip uses the
        ' "tippcancel" term.
        TSCancel.Text = Terms.GetTerm("delete")

        TSPrint.ToolTipText = ToolInfo & Terms.GetTerm("print") & Chr(10) & " "
        TSPrint.Text = Terms.GetTerm("print")

        TSPrint.ToolTipText = ToolInfo & Terms.GetTerm("print") & Chr(10) & " "
        TSPrint.Text = Terms.GetTerm("print")

        ' The groups button and the filling button take their tooltip from the menu caption table
        ' rather than the term table, so they match the main menu wording.
        TSGruppen.ToolTipText = ToolInfo & Terms.GetMenuCaption("mnuartikelgruppen") & Chr(10) & " "
        TSGruppen.Text = Terms.GetTerm("gruppen")

        TSArtikelEinstellung.ToolTipText = ToolInfo & Terms.GetTerm("tippEinstellungen") & " - " & Terms.GetTerm("artikel") & Chr(10) & " "
        TSArtikelEinstellung.Text = Terms.GetTerm("tippEinstellungen")

        TSFilling.ToolTipText = ToolInfo & Terms.GetMenuCaption("mnuabfuellung") & Chr(10) & " "
        TSFilling.Text = Terms.GetMenuCaption("mnuabfuellung")

        TSLager.ToolTipText = ToolInfo & Terms.GetTerm("lagerbewegung") & Chr(10) & " "
        TSLager.Text = Terms.GetTerm("lagerbewegung")

        TSFirst.ToolTipText = ToolInfo & Terms.GetTerm("tippFirst") & Chr(10) & " "
        TSFirst.Text = Terms.GetTerm("first")


        TSBack.ToolTipText = ToolInfo & Terms.GetTerm("tippBack") & Chr(10) & " "
        TSBack.Text = Terms.GetTerm("Back")

        TSNext.ToolTipText = ToolInfo & Terms.GetTerm("tippNext") & Chr(10) & " "
        TSNext.Text = Terms.GetTerm("Next")

        TSLast.ToolTipText = ToolInfo & Terms.GetTerm("tippLast") & Chr(10) & " "
        TSLast.Text = Terms.GetTerm("Last")

        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & Chr(10) & " "
        TSHelp.Text = Terms.GetTerm("help")

        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & Chr(10) & " "
        TSExit.Text = Terms.GetTerm("exit")

    End Sub
    ''' <summary>
    ''' These three helpers only switch the Enabled state of one toolbar button each; True enables
    ''' it.
    ''' </summary>
    Private Sub Control_Neu_Button(ByVal modi As Boolean)
        TSNeu.Enabled = modi
    End Sub
    Private Sub Control_Delete_Button(ByVal modi As Boolean)
        TSCancel.Enabled = modi
    End Sub

    Private Sub Control_Save_Button(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub
#End Region

#Region "TABS Darstellung und Einstellung der Werte"
    ''' <summary>
    ''' Builds the group tabs in the order of the Nr column. The tab index is what later identifies
    ''' a group: articles and bookings store CStr(SelectedIndex) in their Artikelgruppe field. If
    ''' groups are ordered A, B, C, their articles carry "0", "1" and "2", assuming no tab is
    ''' removed.
    ''' </summary>
    Public Sub TabsEinlesen()
        Dim i, l As Short

        ' Resets the shared maxbreite field before the tabs are rebuilt.
        maxbreite = 0

        SQL = "select * from Artikelgruppe Order by Nr"
        la = New OleDbDataAdapter(SQL, mCnnStr)
        ' The connection is opened by hand, and Finally closes it even if Fill throws, so a failed
        ' read does not leave mCnn open.
        mCnn.Open()
        Dim mDataSet As New DataSet()
        Try
            la.Fill(mDataSet, "Artikelgruppe")
        Finally
            mCnn.Close()
        End Try
        Dim mDataTable As DataTable = mDataSet.Tables("Artikelgruppe")

        BindingSourceArtikelgruppe.DataSource = mDataTable
        BindingSourceArtikelgruppe.MoveFirst()
        ' Count is read once before the loop, so the loop adds exactly one tab per group row while
        ' MoveNext walks the rows.
        l = BindingSourceArtikelgruppe.Count
        For i = 1 To l
            TabControl1.TabPages.Add(BindingSourceArtikelgruppe.Current("Artikelgruppe").ToString)
            BindingSourceArtikelgruppe.MoveNext()
        Next
        ' When Aufbau is True, the tab at index 0 is removed, which shifts every remaining tab
        ' down by one index.
        If Aufbau = True Then TabControl1.TabPages.RemoveAt(0)
        ' Restores the last active tab from the current Einstellungen row, so
        ' BindingSourceEinstellungen must already be filled. Setting SelectedIndex raises
        ' SelectedIndexChanged, which loads that group's articles. At least one tab must exist, or
        ' SelectedTab is Nothing on the next line.
        AktivTabulatorArtikelGruppeInt = BindingSourceEinstellungen.Current("ActiveTabArtikel")
        TabControl1.SelectedIndex = (AktivTabulatorArtikelGruppeInt)
        AktivTabulatorArtikelGruppe = TabControl1.SelectedTab.Text
    End Sub
#End Region


#Region "Events und Darstellung der einzelnen Daten"
    ''' <summary>
    ''' Runs whenever the group tab changes. It remembers the tab, loads that group's articles, and
    ''' then loads the stock bookings and total of the current article.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            AktivTabulatorArtikelGruppe = TabControl1.SelectedTab.Text
            txtArtikelgruppe.Text = TabControl1.SelectedTab.Text
            ' The group number shown is the tab index, not the Nr column of Artikelgruppe.
            txtArtikelgruppeNr.Text = TabControl1.SelectedIndex
            ' Saves the index in Einstellungen so that TabsEinlesen selects the same tab the next
            ' time the form opens.
            SQLStr = "UPDATE Einstellungen SET ActiveTabArtikel= '" & TabControl1.SelectedIndex & "'"
            Call execNQuery(SQLStr)
        Catch ex As Exception
            Zentrale_Fehlerbehandlung("TabControl1_SelectedIndexChanged", ErrorToString, SQLStr)
        End Try

        ' Filters articles on Artikelgruppe equal to the tab index as a string, which matches what
        ' Artikel_speichern writes.
        Call FillDGVArtikel("Artikel", "Artikelgruppe", MyString(TabControl1.SelectedIndex), True)
        Me.Tag = AktivTabulatorArtikelGruppe
        ' An empty group detaches the booking grid, so bookings from the previously selected
        ' article do not stay on screen.
        If BindingSourceArtikel.Count = 0 Then
            DGVLager.DataSource = Nothing
        Else
            Try
                ' ClickID keeps the selected article number, and it is passed to the error handler
                ' if loading its bookings fails.
                ClickID = BindingSourceArtikel.Current("Artikelnummer")
                Call FillDGVLager("Lager", "Artikelnummer", MyString(ClickID), True)
            Catch ex As Exception
                Zentrale_Fehlerbehandlung("TabControl1_SelectedIndexChanged", ErrorToString, ClickID)
            End Try

            Call Summe_berechnen_Lagerbestand(False)
            ' Leaves new-article mode, and Text_Check then adjusts the input fields for editing an
            ' existing record.
            NEU = False
            Call Text_Check(Me.Controls, NEU)

            ' The cash booking checkbox is offered only from the fourth tab on (index 3 and up).
            ' Lagerbuchung_speichern checks its Visible state before writing to Kasse.
            If TabControl1.SelectedIndex > 2 Then
                chkkassenbuchung.Visible = True
                ' Reads the stored cash-booking choice, which defaults to True both when the value
                ' is missing and when GetValue returns Nothing. This is the same value that
                ' chkkassenbuchung_CheckedChanged writes.
                If CBool(If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Lagerbuchung\Kasse", True), True)) Then
                    boxKontoangaben.Visible = True
                End If
            Else
                chkkassenbuchung.Visible = False
                boxKontoangaben.Visible = False
            End If
        End If

    End Sub
    ''' <summary>
    ''' All Get… and FillDGV… helpers follow one pattern: build a table adapter through
    ''' GetTableAdapter from the IDCode/Clickcode filter and the Alle flag, make it writable, and
    ''' rebind only when FillTable returns True. Each call replaces the shared mTA field.
    ''' </summary>
    Private Sub GetArtikelgruppe(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, _
           ByVal Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable = True Then
            BindingSourceArtikelgruppe.DataSource = mTA.BindingSource
        End If
    End Sub

    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, _
      ByVal Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable = True Then
            BindingSourceEinstellungen.DataSource = mTA.BindingSource
        End If
    End Sub

    Private Sub GetCounter(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, _
    ByVal Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable = True Then
            BindingSourceGetCounter.DataSource = mTA.BindingSource
        End If
    End Sub
    ''' <summary>
    ''' Reloads the article grid for one filter, then hides the ID, Artikelgruppe, fest and flüssig
    ''' columns and sets column widths, alignment and currency formats.
    ''' </summary>
    Private Sub FillDGVArtikel(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, _
        ByVal Alle As Boolean)
        ' Mono: hinter dem Ende der kürzeren Liste wirft das Neubinden; erst auf die erste Zeile (vor mTA, das PositionChanged mit dem Lager neu lädt)
        BindingSourceArtikel.Position = 0
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable = True Then
            ' Setting the DataSource triggers PositionChanged, which reloads the bookings of the
            ' first article.
            BindingSourceArtikel.DataSource = mTA.BindingSource
            DGVArtikel.DataSource = BindingSourceArtikel
            With DGVArtikel
                .Columns.Item("ID").Visible = False
                .Columns("Artikelnummer").Width = 100
                ' Column headers are copied from the label texts, so Set_Labels_Artikel must run
                ' before this method, or the headers show designer text.
                .Columns("Artikelnummer").HeaderText = lblArtikelnummer.Text
                .Columns("Artikelgruppe").Visible = False
                .Columns("Artikelbezeichnung1").Width = 130
                .Columns("Artikelbezeichnung1").HeaderText = lblArtikelbezeichnung1.Text
                .Columns("Artikelbezeichnung2").Width = 130
                .Columns("Artikelbezeichnung2").HeaderText = lblArtikelbezeichnung2.Text
                .Columns("Artikelbeschreibung").Width = 130
                .Columns("Artikelbeschreibung").HeaderText = lblArtikelbeschreibung.Text
                .Columns("Mengeneinheit").Width = 50
                .Columns("Mengeneinheit").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns("Mengeneinheit").HeaderText = lblMengeneinheit.Text
                .Columns("MengeJePreis").Width = 50
                .Columns("MengeJePreis").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns("MengeJePreis").HeaderText = lblMengeJePreis.Text
                .Columns("MengeJeEH").Width = 50
                .Columns("MengeJeEH").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns("MengeJeEH").HeaderText = lblMengeJeEh.Text
                .Columns("Preiseinheit").Width = 50
                .Columns("Preiseinheit").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns("Preiseinheit").HeaderText = lblPreiseinheit.Text
                .Columns("Herstellkosten").Width = 70
                .Columns("Herstellkosten").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns("Herstellkosten").HeaderText = lblHerstellkosten.Text
                ' The "c2" format shows the value with the current culture's currency symbol and
                ' two decimals.
                .Columns("Herstellkosten").DefaultCellStyle.Format = "c2"
                .Columns("Einkaufspreis").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns("Einkaufspreis").HeaderText = lblEinkaufspreis.Text
                .Columns("Einkaufspreis").DefaultCellStyle.Format = "c2"
                .Columns("Verkaufspreis").Width = 70
                .Columns("Verkaufspreis").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns("Verkaufspreis").HeaderText = lblVerkaufspreis.Text
                .Columns("Verkaufspreis").DefaultCellStyle.Format = "c2"
                .Columns("Anlagedatum").Width = 80
                .Columns("Anlagedatum").HeaderText = lblDatum.Text
                .Columns("fest").Visible = False
                .Columns("flüssig").Visible = False
            End With
            ' The saved layout is applied after the defaults above, so a user's stored widths and
            ' order override them.
            myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory & "tableArtikel.xml")
        End If
        ' The count is also updated when FillTable fails, and then it shows the size of the list
        ' that is still bound.
        ToolStripStatusLabel1.Text = BindingSourceArtikel.Count & " Artikel"
        Call Waehrung_formatieren_fuer_die_Anzeige()
        ' Locks the article number after every reload. Only btnchangeartikelnummer or starting a
        ' new article unlocks it again.
        txtArtikelnummer.Enabled = False
    End Sub
    ''' <summary>
    ''' Loads the bookings for one article into the Lager grid and sets up its columns. An empty
    ''' result leaves the grid unbound, but BindingSourceLager still holds the empty list, so
    ''' Summe_berechnen_Lagerbestand yields 0.
    ''' </summary>
    Private Sub FillDGVLager(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, _
       ByVal Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable = True Then
            ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste, wirft das Neubinden; erst auf die erste Zeile.
            BindingSourceLager.Position = 0
            BindingSourceLager.DataSource = mTA.BindingSource
            DGVLager.DataSource = BindingSourceLager
            If BindingSourceLager.Count = 0 Then
                ' Detaching the grid clears stale columns and rows. Lagerbuchung_löschen also
                ' checks for this Nothing before it deletes.
                DGVLager.DataSource = Nothing
                Exit Sub
            Else
                With DGVLager
                    .Columns.Item("ID").Visible = False
                    .Columns("Artikelnummer").Width = 80
                    .Columns("Artikelnummer").HeaderText = "Art.-Nr"
                    .Columns("Artikelgruppe").Visible = False
                    .Columns("Bezeichnung").Width = 130
                    .Columns("Bezeichnung").HeaderText = lblArtikelbezeichnung1.Text
                    .Columns("Buchtext").Width = 150
                    .Columns("Buchtext").HeaderText = lblLagerText.Text
                    .Columns("Zugang").Width = 50
                    .Columns("Zugang").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns("Zugang").HeaderText = "Zu"
                    .Columns("Abgang").Width = 50
                    .Columns("Abgang").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns("Abgang").HeaderText = "Ab"
                    .Columns("Datum").Width = 80
                End With
                ' The booking layout file sits in the same base directory as the article layout
                ' but is handled by the separate myDGVSettingsL object.
                myDGVSettingsL.ReadDGVSettings(myDGVSettings.GetBaseDirectory & "tableLager.xml")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Stores the typed value as the next number in GetCounter, doubling apostrophes so the quoted
    ''' SQL literal stays intact. It then starts a new article, which reads that counter when
    ''' automatic numbering is on.
    ''' </summary>
    Private Sub btnSaveArtikelnummer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveArtikelnummer.Click
        SQLStr = "UPDATE GetCounter SET Artikelnummer= '" & Replace(txtNeueArtikelnummer.Text, "'", "''") & "'"
        Call execNQuery(SQLStr)
        BoxArtikelnummer.Visible = False
        Call Artikel_Neu_Textfelder_leeren()
    End Sub

    Private Sub btnchangeartikelnummer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnchangeartikelnummer.Click
        txtArtikelnummer.Enabled = True
    End Sub

    ''' <summary>
    ''' Places the number entry box over the article box instead of at its designer position.
    ''' </summary>
    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn.Click
        BoxArtikelnummer.Visible = True
        BoxArtikelnummer.Left = BoxArtikel.Left
        BoxArtikelnummer.Top = BoxArtikel.Top
    End Sub
    ''' <summary>
    ''' Reads column metadata for the Artikel table, using the restriction order catalog, schema,
    ''' table, column. It copies the length stored under Charakt into the matching text boxes so
    ''' input cannot exceed the database field.
    ''' </summary>
    Private Sub SetMaxLength_Textfelder_Artikel()

        conn.Open()
        Dim schema() As String = {Nothing, Nothing, "Artikel", Nothing}
        Dim readMeTable As DataTable = conn.GetSchema("Columns", schema)
        Dim rowstring As String
        Dim row As Integer
        Try    'hier wird versucht aus der Datenbank MaxLength auszulesen und entsprechen 
            For row = 0 To readMeTable.Rows.Count - 1
                rowstring = readMeTable.Rows(row)("COLUMN_NAME").ToString
                Select Case rowstring
                    Case "Artikelnummer"
                        txtArtikelnummer.MaxLength = readMeTable.Rows(row).Item(Charakt)
                    Case "Artikelgruppe"
                        txtArtikelgruppe.MaxLength = readMeTable.Rows(row).Item(Charakt)
                    Case "Artikelbezeichnung1"
                        txtArtikelbezeichnung1.MaxLength = readMeTable.Rows(row).Item(Charakt)
                    Case "Artikelbezeichnung2"
                        txtArtikelbezeichnung2.MaxLength = readMeTable.Rows(row).Item(Charakt)
                    Case "Artikelbeschreibung"
                        txtArtikelbeschreibung.MaxLength = readMeTable.Rows(row).Item(Charakt)
                    Case "Mengeneinheit"
                        txtMengeneinheit.MaxLength = readMeTable.Rows(row).Item(Charakt)
                    Case "Preiseinheit"
                        txtPreiseinheit.MaxLength = readMeTable.Rows(row).Item(Charakt)
                    Case "Anlagedatum"
                        txtDatum.MaxLength = readMeTable.Rows(row).Item(Charakt)
                End Select
            Next
        Catch ex As Exception
        End Try
        conn.Close()
    End Sub

    ''' <summary>
    ''' Same approach as for Artikel, limited to the Lager columns Buchtext and Datum.
    ''' </summary>
    Private Sub SetMaxLength_Textfelder_Lager()

        conn.Open()
        Dim schema() As String = {Nothing, Nothing, "Lager", Nothing}
        Dim readMeTable As DataTable = conn.GetSchema("Columns", schema)
        Dim rowstring As String
        Dim row As Integer
        Try    'hier wird versucht aus der Datenbank MaxLength auszulesen und entsprechen 
            For row = 0 To readMeTable.Rows.Count - 1
                rowstring = readMeTable.Rows(row)("COLUMN_NAME").ToString
                Select Case rowstring
                    Case "Buchtext"
                        txtLagerText.MaxLength = readMeTable.Rows(row).Item(Charakt)
                    Case "Datum"
                        txtLagerDatum.MaxLength = readMeTable.Rows(row).Item(Charakt)
                End Select
            Next
        Catch ex As Exception
        End Try
        conn.Close()
    End Sub

#End Region
    'Lager
    Private Sub Neue_Lagerbuchung()
        ' Prefills a new booking with today's date and an empty text; the quantity fields are left
        ' as they are.
        txtLagerDatum.Text = Date.Today
        txtLagerText.Text = ""
    End Sub

    ''' <summary>
    ''' Hides both quantity inputs. Writing "0" raises TextChanged, which enables btnSave, so
    ''' disabling btnSave has to come last.
    ''' </summary>
    Private Sub LagerBuchung_ausschalten()
        txtLagerMengeAbgang.Text = "0"
        txtLagerMengeZugang.Text = "0"
        txtLagerMengeAbgang.Visible = False
        txtLagerMengeZugang.Visible = False
        lblMengeZu.Visible = False
        lblMengeAb.Visible = False
        btnSave.Enabled = False
    End Sub

    ''' <summary>
    ''' Shows only the outflow field. Resetting both fields to "0" means a booking never carries a
    ''' leftover quantity from the other direction.
    ''' </summary>
    Private Sub Abbuchung_offen()
        txtLagerMengeAbgang.Text = "0"
        txtLagerMengeZugang.Text = "0"
        txtLagerMengeAbgang.Visible = True
        txtLagerMengeZugang.Visible = False
        lblMengeZu.Visible = False
        lblMengeAb.Visible = True
        btnSave.Enabled = False
    End Sub

    Private Sub btnAb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAb.Click
        Call Abbuchung_offen()
    End Sub

    ''' <summary>
    ''' Shows only the inflow field. As in the other two modes, btnSave is disabled after the text
    ''' assignments that re-enable it.
    ''' </summary>
    Private Sub Zubuchung_offen()
        txtLagerMengeAbgang.Text = "0"
        txtLagerMengeZugang.Text = "0"
        txtLagerMengeZugang.Visible = True
        lblMengeZu.Visible = True
        txtLagerMengeAbgang.Visible = False
        lblMengeAb.Visible = False
        btnSave.Enabled = False
    End Sub

    Private Sub btnZu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZu.Click
        Call Zubuchung_offen()
    End Sub

    Private Sub btnLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLöschen.Click
        Call Lagerbuchung_löschen()
    End Sub

    ''' <summary>
    ''' Books the entry, hides the inputs again and saves the booking grid's column layout.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Call Lagerbuchung_speichern()
        Call LagerBuchung_ausschalten()
        myDGVSettingsL.WriteDGVSettings(myDGVSettings.GetBaseDirectory & "tableLager.xml")
    End Sub

    ''' <summary>
    ''' Any edit to a quantity allows booking. Lagerbuchung_speichern still ignores entries where
    ''' both quantities are zero.
    ''' </summary>
    Private Sub txtLagerMengeAbgang_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLagerMengeAbgang.TextChanged
        btnSave.Enabled = True
    End Sub

    Private Sub txtLagerMengeZugang_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLagerMengeZugang.TextChanged
        btnSave.Enabled = True
    End Sub

    'Allgemein
    Private Sub Daten_Anbinden_Textfelder_Artikel()
        ' Binds the detail fields to the current article row. It should run only once: adding a
        ' second binding for the same property raises an exception, which ends up in the error
        ' handler.
        Try
            txtDatum.DataBindings.Add("Text", BindingSourceArtikel, "Anlagedatum")
            txtArtikelnummer.DataBindings.Add("Text", BindingSourceArtikel, "Artikelnummer")
            txtArtikelbezeichnung1.DataBindings.Add("Text", BindingSourceArtikel, "Artikelbezeichnung1")
            txtArtikelbezeichnung2.DataBindings.Add("Text", BindingSourceArtikel, "Artikelbezeichnung2")
            txtArtikelbeschreibung.DataBindings.Add("Text", BindingSourceArtikel, "Artikelbeschreibung")
            txtMengeneinheit.DataBindings.Add("Text", BindingSourceArtikel, "Mengeneinheit")
            txtPreiseinheit.DataBindings.Add("Text", BindingSourceArtikel, "Preiseinheit")
            txtMengeJeEh.DataBindings.Add("Text", BindingSourceArtikel, "MengeJeEH")
            txtMengeJePreis.DataBindings.Add("Text", BindingSourceArtikel, "MengeJePreis")
            txtHerstellkosten.DataBindings.Add("Text", BindingSourceArtikel, "Herstellkosten")
            txtEinkaufspreis.DataBindings.Add("Text", BindingSourceArtikel, "Einkaufspreis")
            txtVerkaufspreis.DataBindings.Add("Text", BindingSourceArtikel, "Verkaufspreis")
            chkfest.DataBindings.Add("CHECKED", BindingSourceArtikel, "fest")
            chkfluessig.DataBindings.Add("CHECKED", BindingSourceArtikel, "flüssig")
        Catch ex As Exception
            Zentrale_Fehlerbehandlung("Daten_Anbinden_Textfelder_Artikel", ErrorToString, "")
        End Try

    End Sub

    ''' <summary>
    ''' Converts the three price texts to Single and, if positive, writes them back in the current
    ''' culture's currency format, for example 3.5 becomes "3,50 €" under German settings. A text
    ''' that cannot be converted throws, and the fields after it stay unformatted.
    ''' </summary>
    Private Sub Waehrung_formatieren_fuer_die_Anzeige()
        Dim newh, newe, newv As Single
        Try
            newh = txtHerstellkosten.Text
            If newh > 0 Then txtHerstellkosten.Text = FormatCurrency(newh)
            newe = txtEinkaufspreis.Text
            If newe > 0 Then txtEinkaufspreis.Text = FormatCurrency(newe)
            newv = txtVerkaufspreis.Text
            If newv > 0 Then txtVerkaufspreis.Text = FormatCurrency(newv)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills every label, checkbox and button caption from the term table. Grid headers and the
    ''' print header copy these texts later.
    ''' </summary>
    Private Sub Set_Labels_Artikel()
        lblArtikelnummer.Text = Terms.GetTerm("artikelnummer")
        lblArtikelgruppe.Text = Terms.GetTerm("artikelgruppe")
        lblArtikelbezeichnung1.Text = Terms.GetTerm("artikelbezeichnung")
        lblArtikelbezeichnung2.Text = Terms.GetTerm("artikelbezeichnung")
        lblArtikelbeschreibung.Text = Terms.GetTerm("artikelbeschreibung")
        lblMengeneinheit.Text = Terms.GetTerm("mengeneinheit")
        lblMengeJeEh.Text = Terms.GetTerm("mengeneinheitEH")
        lblMengeJePreis.Text = Terms.GetTerm("mengeneinheitPR")
        lblPreiseinheit.Text = Terms.GetTerm("preiseinheit")
        lblHerstellkosten.Text = Terms.GetTerm("herstellkosten")
        lblEinkaufspreis.Text = Terms.GetTerm("einkaufspreis")
        lblVerkaufspreis.Text = Terms.GetTerm("verkaufspreis")
        lblDatum.Text = Terms.GetTerm("datum")
        lblLagerDatum.Text = Terms.GetTerm("datum")
        lblLagerText.Text = Terms.GetTerm("bemerkung")
        lblMengeZu.Text = Terms.GetTerm("zugangsmenge")
        lblMengeAb.Text = Terms.GetTerm("abgangsmenge")
        lblLagerDatum.Text = Terms.GetTerm("datum")
        lblLagermenge.Text = Terms.GetTerm("lagermenge")
        lblLagerbewegung.Text = Terms.GetTerm("lagerbewegung")
        ' The "mengezu" and "mengeab" terms assigned here replace the "zugangsmenge" and
        ' "abgangsmenge" texts set above, because these assignments run last.
        lblMengeZu.Text = Terms.GetTerm("mengezu")
        lblMengeAb.Text = Terms.GetTerm("mengeab")
        chkAutomatik.Text = Terms.GetTerm("automatisch")
        chkkassenbuchung.Text = Terms.GetTerm("reduzierunginkassebuchen")
        chkfest.Text = Terms.GetTerm("fest")
        chkfluessig.Text = Terms.GetTerm("flüssig")
        btnLöschen.Text = Terms.GetTerm("delete")
        btnSave.Text = Terms.GetTerm("buchen")
        btnSaveArtikelnummer.Text = Terms.GetTerm("save")
        boxKontoangaben.Text = Terms.GetTerm("kontobezeichnung")
        ' Built from texts assigned just above, so it must stay after them.
        BoxArtikelnummer.Text = lblArtikelnummer.Text & " " & btnSaveArtikelnummer.Text
    End Sub

    ''' <summary>
    ''' Clears the article fields and switches to new-article mode. Artikel_speichern then issues an
    ''' INSERT instead of an UPDATE.
    ''' </summary>
    Private Sub Artikel_Neu_Textfelder_leeren()
        txtArtikelnummer.Text = ""
        txtArtikelnummer.Enabled = True
        txtArtikelbezeichnung1.Text = ""
        txtArtikelbezeichnung2.Text = ""
        txtArtikelbeschreibung.Text = ""
        txtMengeneinheit.Text = ""
        txtPreiseinheit.Text = ""
        txtHerstellkosten.Text = ""
        txtEinkaufspreis.Text = ""
        txtVerkaufspreis.Text = ""
        txtLagermenge.Text = ""
        txtMengeJeEh.Text = ""
        txtMengeJePreis.Text = ""
        txtDatum.Text = Date.Today
        txtArtikelnummer.Focus()
        NEU = True
        ' With automatic numbering, Get_Neue_Artikelnummer supplies the number through the shared
        ' Artikelnummer field.
        If chkAutomatik.CheckState = CheckState.Checked Then
            Call Get_Neue_Artikelnummer()
            txtArtikelnummer.Text = Artikelnummer
        End If
        Call Text_Check(Me.Controls, NEU)
    End Sub

#Region "Speichern, Löschen, Lager"
    ' Holt das Konto für die Kassenbuchung (Einnahmekonten wie in frmAuftrag)
    Private Sub Combobox_Konten_laden()
        ' Loads only accounts with Belegart 'E'. The combo and both text boxes share BSKonten, so
        ' choosing an account moves the shared position and updates txtKonto and txtBelegart.
        la = New OleDbDataAdapter("Select * FROM Konten WHERE Belegart = 'E'", mCnnStr)
        Dim daten As New DataSet
        la.Fill(daten, "Konten")
        BSKonten.DataSource = daten.Tables("Konten")
        ComboBoxKonto.DataSource = BSKonten
        ComboBoxKonto.DisplayMember = "Bezeichnung"
        ComboBoxKonto.ValueMember = "Bezeichnung"
        ' Clearing before adding lets this method run again without a duplicate-binding exception.
        txtKonto.DataBindings.Clear()
        txtKonto.DataBindings.Add("text", BSKonten, "Konto")
        txtBelegart.DataBindings.Clear()
        txtBelegart.DataBindings.Add("text", BSKonten, "Belegart")
    End Sub

    ' Lagerbestand = Summe Zugang - Summe Abgang der angezeigten Buchungen
    Private Sub Summe_berechnen_Lagerbestand(ByVal Neu As Boolean)
        ' Adds up the inflow and outflow of every listed booking. For example, inflows 10,5 and
        ' outflows 3 give "+ 10,5", "- 3" and a stock of 7,5. A DBNull quantity makes CDbl throw.
        Dim zu, ab As Single
        For Each r As DataRowView In BindingSourceLager.List
            zu += CDbl(r("Zugang"))
            ab += CDbl(r("Abgang"))
        Next
        Lagermenge = zu - ab
        lblSummeZu.Text = "+ " & zu
        lblSummeAb.Text = "- " & ab
        txtLagermenge.Text = Lagermenge
    End Sub

    ' Betrag aus einem Textfeld, auch mit Währungszeichen ("3,50 €"); leer = 0
    Private Function Betrag(ByVal t As String) As Decimal
        ' Strips the currency symbol and parses with the current culture: "3,50 €" becomes "3,50",
        ' which is 3.5 under German settings. Text that is not a number throws.
        t = Trim(Replace(t, Währungssymbol, ""))
        If t = "" Then Return 0
        Return CDec(t)
    End Function

    ''' <summary>
    ''' Inserts or updates the current article from the detail fields, then reloads the group and
    ''' selects the saved article by its number.
    ''' </summary>
    Private Sub Artikel_speichern()
        If Trim(txtArtikelnummer.Text) = "" Then
            MessageBox.Show(Terms.GetTerm("artikelnummer") & " ?", Terms.GetTerm("hinweis"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim Nummer As String = Trim(txtArtikelnummer.Text)
        If NEU Then
            ' Sets MyNewID, which becomes the last parameter of the INSERT.
            Make_My_New_Id()
            ' OleDb binds "?" placeholders by position, so the AddWithValue calls below must
            ' follow this column order exactly.
            SQL = "INSERT INTO Artikel (Artikelnummer,Artikelgruppe,Artikelbezeichnung1,Artikelbezeichnung2,Artikelbeschreibung,MengeJePreis,Preiseinheit,MengeJeEH,Mengeneinheit,Herstellkosten,Einkaufspreis,Verkaufspreis,Anlagedatum,fest,flüssig,ID) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
        Else
            SQL = "UPDATE Artikel SET Artikelnummer=?,Artikelgruppe=?,Artikelbezeichnung1=?,Artikelbezeichnung2=?,Artikelbeschreibung=?,MengeJePreis=?,Preiseinheit=?,MengeJeEH=?,Mengeneinheit=?,Herstellkosten=?,Einkaufspreis=?,Verkaufspreis=?,Anlagedatum=?,fest=?,flüssig=? WHERE ID=?"
        End If
        Dim cmd As New OleDbCommand(SQL, conn)
        With cmd.Parameters
            .AddWithValue("?", Nummer)
            ' The group is stored as the tab index, which is the value FillDGVArtikel filters on.
            .AddWithValue("?", CStr(TabControl1.SelectedIndex))
            .AddWithValue("?", txtArtikelbezeichnung1.Text)
            .AddWithValue("?", txtArtikelbezeichnung2.Text)
            .AddWithValue("?", txtArtikelbeschreibung.Text)
            .AddWithValue("?", Betrag(txtMengeJePreis.Text))
            .AddWithValue("?", txtPreiseinheit.Text)
            .AddWithValue("?", txtMengeJeEh.Text)
            .AddWithValue("?", txtMengeneinheit.Text)
            .AddWithValue("?", Betrag(txtHerstellkosten.Text))
            .AddWithValue("?", Betrag(txtEinkaufspreis.Text))
            .AddWithValue("?", Betrag(txtVerkaufspreis.Text))
            .AddWithValue("?", txtDatum.Text)
            .AddWithValue("?", chkfest.Checked)
            .AddWithValue("?", chkfluessig.Checked)
            ' The last parameter is the ID column in the INSERT and the WHERE key in the UPDATE,
            ' so both statements share one parameter list.
            .AddWithValue("?", If(NEU, MyNewID, BindingSourceArtikel.Current("ID")))
        End With
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
        NEU = False
        FillDGVArtikel("Artikel", "Artikelgruppe", MyString(CStr(TabControl1.SelectedIndex)), True)
        ' Find searches the reloaded list for the saved number so the grid stays on the record
        ' that was just saved.
        BindingSourceArtikel.Position = BindingSourceArtikel.Find("Artikelnummer", Nummer)
        Text_Check(Me.Controls, NEU)
    End Sub

    ''' <summary>
    ''' Deletes the current article after a Yes/No confirmation that shows its number and first
    ''' description; its stock bookings are not touched here.
    ''' </summary>
    Private Sub Artikel_löschen()
        If BindingSourceArtikel.Count = 0 Then Exit Sub
        msg = Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & BindingSourceArtikel.Current("Artikelnummer") & "  " & BindingSourceArtikel.Current("Artikelbezeichnung1")
        If MessageBox.Show(msg, Terms.GetMessage("msgpositioncancel"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Dim cmd As New OleDbCommand("DELETE FROM Artikel WHERE ID=?", conn)
        cmd.Parameters.AddWithValue("?", BindingSourceArtikel.Current("ID"))
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
        FillDGVArtikel("Artikel", "Artikelgruppe", MyString(CStr(TabControl1.SelectedIndex)), True)
    End Sub

    ' Bucht Zugang oder Abgang des aktuellen Artikels; mit Häkchen geht der Abgang zum Verkaufspreis in die Kasse
    Private Sub Lagerbuchung_speichern()
        If BindingSourceArtikel.Count = 0 Then Exit Sub
        ' Accepts a comma as decimal separator by turning it into a dot for Val. For example "2,5"
        ' gives 2.5. Val stops at the first invalid character, so "abc" gives 0.
        Dim zu As Single = Val(Replace(txtLagerMengeZugang.Text, ",", "."))
        Dim ab As Single = Val(Replace(txtLagerMengeAbgang.Text, ",", "."))
        ' With both quantities zero nothing is written, neither a stock entry nor a cash entry.
        If zu = 0 And ab = 0 Then Exit Sub
        Make_My_New_Id()
        ' Stores the article's number and first description at booking time, together with the tab
        ' index as its group.
        Dim cmd As New OleDbCommand("INSERT INTO Lager (ID,Artikelgruppe,Artikelnummer,Bezeichnung,Buchtext,Zugang,Abgang,Datum) VALUES (?,?,?,?,?,?,?,?)", conn)
        With cmd.Parameters
            .AddWithValue("?", MyNewID)
            .AddWithValue("?", CStr(TabControl1.SelectedIndex))
            .AddWithValue("?", BindingSourceArtikel.Current("Artikelnummer"))
            .AddWithValue("?", BindingSourceArtikel.Current("Artikelbezeichnung1"))
            .AddWithValue("?", txtLagerText.Text)
            .AddWithValue("?", zu)
            .AddWithValue("?", ab)
            .AddWithValue("?", txtLagerDatum.Text)
        End With
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()

        ' A cash entry is written only for an outflow, on a tab where the checkbox is shown, and
        ' when it is checked. txtKonto_TextChanged keeps the checkbox disabled while no account is
        ' selected.
        If chkkassenbuchung.Visible And chkkassenbuchung.Checked And ab > 0 Then
            Make_My_New_Id()
            ' Ausgabebetrag and Mwst are written as literal zeros, so the cash row records only
            ' income.
            cmd = New OleDbCommand("INSERT INTO Kasse (ID,Jahr,Datum,Konto,Bezeichnung,Buchtext,Beleg,Einnahmebetrag,Ausgabebetrag,Mwst) VALUES (?,?,?,?,?,?,?,?,0,0)", conn)
            With cmd.Parameters
                .AddWithValue("?", MyNewID)
                ' The year comes from the booking date, so a date text that CDate cannot read
                ' throws at this point.
                .AddWithValue("?", CDate(txtLagerDatum.Text).Year)
                .AddWithValue("?", txtLagerDatum.Text)
                .AddWithValue("?", txtKonto.Text)
                .AddWithValue("?", ComboBoxKonto.Text)
                ' Mid keeps at most 50 characters of text such as "2 x " followed by the
                ' description.
                .AddWithValue("?", Mid(ab & " x " & BindingSourceArtikel.Current("Artikelbezeichnung1"), 1, 50))
                .AddWithValue("?", BindingSourceArtikel.Current("Artikelnummer"))
                ' Income is outflow times sales price, for example 2 × 4,50 = 9.
                .AddWithValue("?", ab * CDbl(BindingSourceArtikel.Current("Verkaufspreis")))
            End With
            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
        End If
        ' Reloads the bookings and total so the grid and stock figure include the new entry.
        FillDGVLager("Lager", "Artikelnummer", MyString(BindingSourceArtikel.Current("Artikelnummer")), True)
        Summe_berechnen_Lagerbestand(False)
    End Sub

    Private Sub Lagerbuchung_löschen()
        ' The DataSource check matches FillDGVLager, which unbinds the grid when a list is empty.
        If BindingSourceLager.Count = 0 Or DGVLager.DataSource Is Nothing Then Exit Sub
        msg = Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & BindingSourceLager.Current("Buchtext") & vbLf & _
            " + " & BindingSourceLager.Current("Zugang") & vbLf & " - " & BindingSourceLager.Current("Abgang") & vbLf & BindingSourceLager.Current("Datum")
        If MessageBox.Show(msg, Terms.GetMessage("msgpositioncancel"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Dim cmd As New OleDbCommand("DELETE FROM Lager WHERE ID=?", conn)
        cmd.Parameters.AddWithValue("?", BindingSourceLager.Current("ID"))
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
        ' Reloads the current article's bookings and recomputes the stock after the deletion.
        FillDGVLager("Lager", "Artikelnummer", MyString(BindingSourceArtikel.Current("Artikelnummer")), True)
        Summe_berechnen_Lagerbestand(False)
    End Sub

    ' Beim Wechsel des Artikels die Lagerbuchungen dieses Artikels zeigen
    Private Sub BindingSourceArtikel_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingSourceArtikel.PositionChanged, DGVArtikel.CellClick
        ' Mono: PositionChanged kommt schon in InitializeComponent, ohne Datensatz
        If myDGVSettingsL Is Nothing OrElse Not (BindingSourceArtikel.Position >= 0 And BindingSourceArtikel.Position < BindingSourceArtikel.Count) Then Exit Sub
        ' Runs on position changes and also on clicks in the article grid, so clicking the already
        ' selected row reloads its bookings as well.
        FillDGVLager("Lager", "Artikelnummer", MyString(BindingSourceArtikel.Current("Artikelnummer").ToString), True)
        Summe_berechnen_Lagerbestand(False)
        Waehrung_formatieren_fuer_die_Anzeige()
    End Sub
#End Region

#Region "Drucken"
    ''' <summary>
    ''' Index of the next article to print. It persists between PrintPage calls so that a following
    ''' page continues where the previous one stopped.
    ''' </summary>
    Private DruckZeile As Integer

    ''' <summary>
    ''' Starts every preview on the first row, then shows the article list of the current tab in the
    ''' print preview.
    ''' </summary>
    Private Sub Drucken_Artikel()
        DruckZeile = 0
        PrintDocument1.DocumentName = Terms.GetMenuCaption("mnuartikel")
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    ' Artikelliste der aktuellen Gruppe: Nummer, Bezeichnung, Einheit, Verkaufspreis, Lagermenge
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim f As New Font("Arial", 10), fb As New Font("Arial", 12, FontStyle.Bold)
        Dim x As Single = e.MarginBounds.Left, y As Single = e.MarginBounds.Top
        ' Horizontal offsets of the five columns from the left margin, in the same order as Kopf
        ' and Zeile.
        Dim Spalten() As Single = {0, 100, 380, 480, 580}
        e.Graphics.DrawString(Terms.GetMenuCaption("mnuartikel") & " - " & TabControl1.SelectedTab.Text & "   " & Date.Today, fb, Brushes.Black, x, y)
        y += 30
        Dim Kopf() As String = {lblArtikelnummer.Text, lblArtikelbezeichnung1.Text, lblMengeneinheit.Text, lblVerkaufspreis.Text, lblLagermenge.Text}
        For i = 0 To 4 : e.Graphics.DrawString(Kopf(i), f, Brushes.Black, x + Spalten(i), y) : Next
        y += 25
        Dim Liste As IList = BindingSourceArtikel.List
        ' Prints rows until the list ends or y passes the bottom margin. The test comes before
        ' drawing, so the last row can start just above the margin.
        Do While DruckZeile < Liste.Count And y < e.MarginBounds.Bottom
            Dim r As DataRowView = Liste(DruckZeile)
            ' Lagerbestand runs one query per printed row to get that article's stock.
            Dim Zeile() As String = {r("Artikelnummer").ToString, r("Artikelbezeichnung1").ToString, r("Mengeneinheit").ToString, _
                Format(r("Verkaufspreis"), "c"), Lagerbestand(r("Artikelnummer").ToString)}
            For i = 0 To 4 : e.Graphics.DrawString(Zeile(i), f, Brushes.Black, x + Spalten(i), y) : Next
            y += 20
            DruckZeile += 1
        Loop
        ' A True value makes the print system raise PrintPage again, and that call resumes at
        ' DruckZeile.
        e.HasMorePages = DruckZeile < Liste.Count
        ' The reset lets the preview's own print run, or a re-render, start again from the first
        ' article.
        If Not e.HasMorePages Then DruckZeile = 0
        f.Dispose() : fb.Dispose()
    End Sub

    ''' <summary>
    ''' Returns stock as total inflow minus total outflow for one article number. For example, 12 in
    ''' and 5 out give "7"; an article without bookings gives DBNull, which becomes an empty string.
    ''' </summary>
    Private Function Lagerbestand(ByVal Nummer As String) As String
        Dim cmd As New OleDbCommand("SELECT SUM(Zugang) - SUM(Abgang) AS Bestand FROM Lager WHERE Artikelnummer=?", conn)
        cmd.Parameters.AddWithValue("?", Nummer)
        Dim ds As New DataSet
        ' The data adapter opens and closes conn on its own when the connection is closed.
        Call New OleDbDataAdapter(cmd).Fill(ds, "Lager")
        Lagerbestand = ds.Tables("Lager").Rows(0)("Bestand").ToString
    End Function
#End Region

#Region "Ereignisse"
    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("artikel.htm")
    End Sub

    ''' <summary>
    ''' F1 opens the article help topic.
    ''' </summary>
    Private Sub frmArtikel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then Hilfe_aufrufen()
    End Sub

    ''' <summary>
    ''' Saves the article grid layout and closes the database connection before the form is
    ''' disposed.
    ''' </summary>
    Private Sub frmArtikel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory & "tableArtikel.xml")
        CloseMyConnect()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

    ' fest und flüssig schließen sich aus
    Private Sub chkfest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkfest.Click
        ' Click fires after the checkbox has toggled, so checking one clears the other. Both can
        ' still be unchecked.
        If chkfest.Checked Then chkfluessig.Checked = False
    End Sub

    Private Sub chkfluessig_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkfluessig.Click
        If chkfluessig.Checked Then chkfest.Checked = False
    End Sub

    ' Die Kontoangaben gibt es nur mit Kassenbuchung; die Wahl gilt auch für frmAuftrag
    Private Sub chkkassenbuchung_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkkassenbuchung.CheckedChanged
        ' The account box follows the checkbox only while it is shown. The choice is written to
        ' the same registry value that TabControl1_SelectedIndexChanged reads.
        boxKontoangaben.Visible = chkkassenbuchung.Checked And chkkassenbuchung.Visible
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Lagerbuchung\Kasse", chkkassenbuchung.Checked)
    End Sub

    ' Ohne Konto keine Kassenbuchung
    Private Sub txtKonto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKonto.TextChanged
        ' An empty account text disables cash booking, so the Kasse insert never runs without an
        ' account.
        chkkassenbuchung.Enabled = txtKonto.Text <> ""
    End Sub

    ' Zum Bearbeiten den Preis ohne Währungszeichen zeigen
    Private Sub txtPreis_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEinkaufspreis.GotFocus, txtHerstellkosten.GotFocus, txtVerkaufspreis.GotFocus
        ' sender is late-bound, so this single handler serves all three price boxes.
        ' Waehrung_formatieren_fuer_die_Anzeige adds the symbol back when the record is shown
        ' again.
        sender.Text = Trim(Replace(sender.Text, Währungssymbol, ""))
    End Sub
#End Region

End Class
