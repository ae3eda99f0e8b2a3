' Holds the toolbar, print-menu and data-loading logic of the order form. Toolbar clicks are
' routed by control name either to position actions or to navigation on BSAuftragsPosititionen.
' The two print menus are built into TSPrint and TSPrintWord, and their entries are routed by item
' name to report printing or Word output through the shared AuftragsStatus and PrintHead fields.
' Each Fill/Get routine asks GetTableAdapter for a table through the shared mTA field, and only on
' a successful fill swaps the data source of one binding source, which combo boxes, text boxes and
' the grid read through data binding. Choosing an article group reloads its articles, which in
' turn recalculates the current position.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports System.Data
Imports sev.sevClasses
Imports Imkereiverwaltung_3._0.clsPrintEtiketten

Imports Microsoft.VisualBasic
Imports System.Drawing.Printing

Imports Microsoft.Office.Interop

Imports System.Runtime.InteropServices

Partial Public Class frmAuftrag
    Inherits System.Windows.Forms.Form

#Region "Toolbar"
    ''' <summary>
    ''' Shared handler for the position toolbar and the article button. The branch is chosen from
    ''' the sender's Name at run time, so renaming a button in the designer silently drops its
    ''' action instead of failing to compile.
    ''' </summary>
    Private Sub TSNeuP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles TSArtikel.Click, TSCancelP.Click, TSSaveP.Click, TSLastP.Click, _
TSFirstP.Click, TSNextP.Click, TSBackP.Click, TSNeuP.Click

        Select Case sender.name
            Case "TSNeuP"
                Auftrags_Position_Neu()


            Case "TSSaveP"
                Auftrags_Position_Speichern()

            Case "TSCancelP"
                Auftrags_Position_löschen()

            ' The four navigation buttons only move the position binding source, and every control
            ' bound to it follows the new Current row.
            Case "TSFirstP"
                BSAuftragsPosititionen.MoveFirst()

            Case "TSBackP"
                BSAuftragsPosititionen.MovePrevious()

            Case "TSNextP"
                BSAuftragsPosititionen.MoveNext()

            Case "TSLastP"
                BSAuftragsPosititionen.MoveLast()

            Case "TSArtikel"
                ' Opens the article form modally, so the order form waits here until it closes.
                frmArtikel.ShowDialog()

        End Select

    End Sub

    ''' <summary>
    ''' Each tooltip is the ToolInfo prefix, a looked-up term and a trailing line feed plus space.
    ''' The order buttons and their position counterparts ending in P share the navigation texts,
    ''' while new, save and delete differ only by the appended 'auftrag' or 'auftragsposition' term.
    ''' </summary>
    Private Sub Set_Toolbar_Tooltipps()
        TSNeu.ToolTipText = ToolInfo & Terms.GetTerm("tippNeu") & " " & Terms.GetTerm("auftrag") & vbLf & " "
        TSNeu.Text = Terms.GetTerm("Neu")
        TSNeuP.ToolTipText = ToolInfo & Terms.GetTerm("tippNeu") & " " & Terms.GetTerm("auftragsposition") & vbLf & " "
        TSNeuP.Text = Terms.GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippSave") & " " & Terms.GetTerm("auftrag") & vbLf & " "
        TSSave.Text = Terms.GetTerm("save")
        TSSaveP.ToolTipText = ToolInfo & Terms.GetTerm("tippSave") & " " & Terms.GetTerm("auftragsposition") & vbLf & " "
        TSSaveP.Text = Terms.GetTerm("save")
        TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & " " & Terms.GetTerm("auftrag") & vbLf & " "
        TSCancel.Text = Terms.GetTerm("delete")
        TSCancelP.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & " " & Terms.GetTerm("auftragsposition") & vbLf & " "
        TSCancelP.Text = Terms.GetTerm("delete")
        TSPrint.ToolTipText = ToolInfo & Terms.GetTerm("print") & vbLf & " "
        TSPrint.Text = Terms.GetTerm("print")
        ' Unlike the other entries, this tooltip uses a fixed text instead of a looked-up term, so
        ' it does not change with the UI language.
        TSPrintWord.ToolTipText = ToolInfo & "MS Word Textsystem" & vbLf & " "
        TSPrintWord.Text = Terms.GetTerm("print")
        TSUp.ToolTipText = ToolInfo & Terms.GetTerm("anzeigeklein") & vbLf & " "
        TSUp.Text = Terms.GetTerm("klein")
        TSDown.ToolTipText = ToolInfo & Terms.GetTerm("anzeigegross") & vbLf & " "
        TSDown.Text = Terms.GetTerm("gross")
        TSOptions.ToolTipText = ToolInfo & Terms.GetTerm("druckoption") & vbLf & " "
        TSOptions.Text = Terms.GetTerm("druckoption")
        TSLogo.ToolTipText = ToolInfo & Terms.GetMessage("msglogo") & vbLf & " "
        TSLogo.Text = Terms.GetTerm("logo")
        TSTexte.ToolTipText = ToolInfo & Terms.GetMessage("msgtext") & vbLf & " "
        TSTexte.Text = Terms.GetTerm("textbausteine")
        TSFirst.ToolTipText = ToolInfo & Terms.GetTerm("tippFirst") & vbLf & " "
        TSFirst.Text = Terms.GetTerm("first")
        TSFirstP.ToolTipText = ToolInfo & Terms.GetTerm("tippFirst") & vbLf & " "
        TSFirstP.Text = Terms.GetTerm("first")
        TSBack.ToolTipText = ToolInfo & Terms.GetTerm("tippBack") & vbLf & " "
        TSBack.Text = Terms.GetTerm("Back")
        TSBackP.ToolTipText = ToolInfo & Terms.GetTerm("tippBack") & vbLf & " "
        TSBackP.Text = Terms.GetTerm("Back")
        TSNext.ToolTipText = ToolInfo & Terms.GetTerm("tippNext") & vbLf & " "
        TSNext.Text = Terms.GetTerm("Next")
        TSNextP.ToolTipText = ToolInfo & Terms.GetTerm("tippNext") & vbLf & " "
        TSNextP.Text = Terms.GetTerm("Next")
        TSLast.ToolTipText = ToolInfo & Terms.GetTerm("tippLast") & vbLf & " "
        TSLast.Text = Terms.GetTerm("Last")
        TSLastP.ToolTipText = ToolInfo & Terms.GetTerm("tippLast") & vbLf & " "
        TSLastP.Text = Terms.GetTerm("Last")
        TSEinstellung.ToolTipText = ToolInfo & Terms.GetTerm("optionen") & vbLf & " "
        TSEinstellung.Text = Terms.GetTerm("optionen")
        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & vbLf & " "
        TSExit.Text = Terms.GetTerm("exit")
    End Sub

    ''' <summary>
    ''' Builds the TSPrint drop-down. The root items have empty text, so every entry reads as the
    ''' term followed by one trailing space. The names Click1 to Click4 are the keys
    ''' ContextMenu_Click switches on and must stay identical in both places, and each call appends
    ''' another set of entries.
    ''' </summary>
    Public Sub CreateKontextMenu_Print()

        Dim New_Add_Item As ToolStripMenuItem

        Dim tablesRoot1 As ToolStripMenuItem = CreateMenuItem("", "Click1")
        Dim tablesRoot2 As ToolStripMenuItem = CreateMenuItem("", "Click2")
        Dim tablesRoot3 As ToolStripMenuItem = CreateMenuItem("", "Click3")
        Dim tablesRoot4 As ToolStripMenuItem = CreateMenuItem("", "Click4")

        New_Add_Item = CreateMenuItem(Terms.GetTerm("auftragsbestaetigung") & " " & tablesRoot1.Text, "Click1")
        AddSubItem(tablesRoot1, New_Add_Item)

        New_Add_Item = CreateMenuItem(Terms.GetTerm("lieferschein") & " " & tablesRoot2.Text, "Click2")
        AddSubItem(tablesRoot2, New_Add_Item)

        New_Add_Item = CreateMenuItem(Terms.GetTerm("rechnung") & " " & tablesRoot3.Text, "Click3")
        AddSubItem(tablesRoot3, New_Add_Item)


        New_Add_Item = CreateMenuItem(Terms.GetTerm("printlist") & " " & tablesRoot4.Text, "Click4")
        AddSubItem(tablesRoot4, New_Add_Item)

        ' Only the first two roots, split by a separator, go into myMenu, and because AddSubItem
        ' detached their handler, clicking them starts no printing.
        myMenu.Items.Add(tablesRoot1)
        myMenu.Items.Add(New ToolStripSeparator)
        myMenu.Items.Add(tablesRoot2)

    End Sub

    ''' <summary>
    ''' Every item made here raises ContextMenu_Click. Its name is what later selects the action,
    ''' and the default empty name matches no case there.
    ''' </summary>
    Private Function CreateMenuItem(ByVal text As String, Optional ByVal name As String = "") As ToolStripMenuItem
        Dim Click_handler As EventHandler = New EventHandler(AddressOf ContextMenu_Click)
        Dim NewMenuItem As New ToolStripMenuItem(text, Nothing, Click_handler, name)
        Return NewMenuItem
    End Function

    ''' <summary>
    ''' Despite the owner parameter, the item is added to TSPrint's drop-down. RemoveHandler with a
    ''' fresh AddressOf delegate still detaches the one attached in CreateMenuItem, because
    ''' delegates with the same target and method compare equal.
    ''' </summary>
    Private Sub AddSubItem(ByVal owner As ToolStripMenuItem, ByVal item As ToolStripMenuItem)
        Me.TSPrint.DropDownItems.Add(item)
        RemoveHandler owner.Click, AddressOf ContextMenu_Click
    End Sub

    ''' <summary>
    ''' Cases 1 to 3 store a fixed German status, which Drucken_Auftrag receives, together with a
    ''' localised PrintHead heading, so the status string is the same in every UI language. Case 4
    ''' prints order lists in the current DruckModus instead.
    ''' </summary>
    Private Sub ContextMenu_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim d As ToolStripMenuItem = CType(sender, ToolStripMenuItem)


        Select Case d.Name

            Case "Click1"

                AuftragsStatus = "Auftragsbestätigung"
                PrintHead = Terms.GetTerm("auftragsbestaetigung")
                Drucken_Auftrag(AuftragsStatus)

            Case "Click2"
                AuftragsStatus = "Lieferschein"
                PrintHead = Terms.GetTerm("lieferschein")
                Drucken_Auftrag(AuftragsStatus)

            Case "Click3"
                AuftragsStatus = "Rechnung"
                PrintHead = Terms.GetTerm("rechnung")
                Drucken_Auftrag(AuftragsStatus)

            Case "Click4"
                Drucken_AuftragsListen(DruckModus)

        End Select

    End Sub

    ''' <summary>
    ''' Same construction as CreateKontextMenu_Print, but for TSPrintWord. The distinct names
    ''' Clicki1 to Clicki4 are matched by ContextMenu_Click_Word, and the fourth entry uses the
    ''' 'Document' term.
    ''' </summary>
    Public Sub CreateKontextMenu_Print_Word()

        Dim New_Add_Item As ToolStripMenuItem

        Dim tablesRoot1 As ToolStripMenuItem = CreateMenuItem("", "Clicki1")
        Dim tablesRoot2 As ToolStripMenuItem = CreateMenuItem("", "Clicki2")
        Dim tablesRoot3 As ToolStripMenuItem = CreateMenuItem("", "Clicki3")
        Dim tablesRoot4 As ToolStripMenuItem = CreateMenuItem("", "Clicki4")

        New_Add_Item = CreateMenuItem_Word(Terms.GetTerm("auftragsbestaetigung") & " " & tablesRoot1.Text, "Clicki1")
        AddSubItemWord(tablesRoot1, New_Add_Item)

        New_Add_Item = CreateMenuItem_Word(Terms.GetTerm("lieferschein") & " " & tablesRoot2.Text, "Clicki2")
        AddSubItemWord(tablesRoot2, New_Add_Item)

        New_Add_Item = CreateMenuItem_Word(Terms.GetTerm("rechnung") & " " & tablesRoot3.Text, "Clicki3")
        AddSubItemWord(tablesRoot3, New_Add_Item)


        New_Add_Item = CreateMenuItem_Word(Terms.GetTerm("Document") & " " & tablesRoot4.Text, "Clicki4")
        AddSubItemWord(tablesRoot4, New_Add_Item)

        myMenu.Items.Add(tablesRoot1)
        myMenu.Items.Add(New ToolStripSeparator)
        myMenu.Items.Add(tablesRoot2)

    End Sub

    ''' <summary>
    ''' Identical to CreateMenuItem except that the click goes to ContextMenu_Click_Word.
    ''' </summary>
    Private Function CreateMenuItem_Word(ByVal text As String, Optional ByVal name As String = "") As ToolStripMenuItem
        Dim Click_handler As EventHandler = New EventHandler(AddressOf ContextMenu_Click_Word)
        Dim NewMenuItem As New ToolStripMenuItem(text, Nothing, Click_handler, name)
        Return NewMenuItem
    End Function

    ''' <summary>
    ''' Mirror of AddSubItem for the Word menu: the item is added to TSPrintWord and the Word
    ''' handler is detached from the owner.
    ''' </summary>
    Private Sub AddSubItemWord(ByVal owner As ToolStripMenuItem, ByVal item As ToolStripMenuItem)
        Me.TSPrintWord.DropDownItems.Add(item)
        RemoveHandler owner.Click, AddressOf ContextMenu_Click_Word
    End Sub

    ''' <summary>
    ''' AuftragsStatus is still set here, but Worddoc_fuellen receives the localised PrintHead
    ''' instead. The fourth entry prints nothing and only lets the user choose a template path.
    ''' </summary>
    Private Sub ContextMenu_Click_Word(ByVal sender As Object, ByVal e As EventArgs)
        Dim d As ToolStripMenuItem = CType(sender, ToolStripMenuItem)


        Select Case d.Name

            Case "Clicki1"

                AuftragsStatus = "Auftragsbestätigung"
                PrintHead = Terms.GetTerm("auftragsbestaetigung")
                Worddoc_fuellen(PrintHead)

            Case "Clicki2"
                AuftragsStatus = "Lieferschein"
                PrintHead = Terms.GetTerm("lieferschein")
                Worddoc_fuellen(PrintHead)

            Case "Clicki3"
                AuftragsStatus = "Rechnung"
                PrintHead = Terms.GetTerm("rechnung")
                Worddoc_fuellen(PrintHead)

            Case "Clicki4"
                Pfad_Vorlage_holen()


        End Select

    End Sub

#End Region

#Region "Buttons"

    'Zeigt oder versteckt die Box Druck
    Private Sub Optionen_Druck_Ein_Aus()
        ' Fixed pixel position of the print box, set again on every toggle.
        BoxDruck.Top = 243
        BoxDruck.Left = 497

        If TSOptions.Checked = True Then
            BoxDruck.Visible = True
        Else
            BoxDruck.Visible = False
        End If
        ' Runs after the visibility change, whether the box was just shown or hidden.
        Check_Kontobuchung()
    End Sub

    ''' <summary>
    ''' Each Control_* helper enables or disables exactly one toolbar button: True allows the
    ''' action, False blocks it.
    ''' </summary>
    Private Sub Control_Neu_Button(ByVal modi As Boolean)
        TSNeu.Enabled = modi
    End Sub

    Private Sub Control_Neu_Pos_Button(ByVal modi As Boolean)

        TSNeuP.Enabled = modi

    End Sub

    Private Sub Control_Delete_Button(ByVal modi As Boolean)
        TSCancel.Enabled = modi

    End Sub

    Private Sub Control_Save_Button(ByVal modi As Boolean)

        TSSave.Enabled = modi

    End Sub

    Private Sub Control_Save_Pos_Button(ByVal modi As Boolean)

        TSSaveP.Enabled = modi

    End Sub
    ''' <summary>
    ''' Lets the user pick a Word template and stores its path in meinPfad and in the current user's
    ''' registry. The Vorlagen folder under My Documents is only preset when it exists, and
    ''' FilterIndex 1 selects the first filter pair, the .dot/.dotx/.doc files.
    ''' </summary>
    Private Sub Pfad_Vorlage_holen()

        Dim ofd As New OpenFileDialog()
        Dim vorlagenOrdner As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Imkereiverwaltung 3.0\Vorlagen"

        If My.Computer.FileSystem.DirectoryExists(vorlagenOrdner) Then
            ofd.InitialDirectory = vorlagenOrdner
        End If
        ofd.Filter = _
            "Textdatei (*.dot,*.doc)|*.dot;*.dotx;*.doc|Alle Dateien (*.*|*.*"

        ofd.FilterIndex = 1
        ofd.RestoreDirectory = True

        If ofd.ShowDialog = DialogResult.OK Then
            Try
                ' Set before the registry write, so if that write fails and its exception is
                ' swallowed, the chosen path still applies for this session.
                meinPfad = ofd.FileName.ToString

                ' Writes the value named 'Vorlage\' under the application key in
                ' HKEY_CURRENT_USER, and SetValue creates the key when it does not exist yet.
                My.Computer.Registry.SetValue _
                ("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", _
                "Vorlage\", meinPfad)

            Catch ex As Exception

            End Try

        Else
            ' Cancelling leaves both meinPfad and the registry value unchanged.
            Exit Sub
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
Handles TabControl1.SelectedIndexChanged

        ' Every tab switch reloads the order list for the selected tab.
        Aufträge_anzeigen_nach_Tab()

    End Sub


    'Stellt die Anzeige des Datangridview auf groß
    Private Sub Anzeige_Gross()

        ' The large view grows the grid to 622 pixels and hides the print box. Unchecking
        ' TSOptions keeps the toggle in step with the hidden box.
        DGVAuftrag.Height = 622
        BoxDruck.Visible = False
        If TSOptions.Checked = True Then
            TSOptions.Checked = False
        End If

    End Sub

    'Stellt die Anzeige des Datangridview auf klein
    Private Sub Anzeige_Klein()

        ' The small view only shrinks the grid to 150 pixels, and the print box and TSOptions keep
        ' their state.
        DGVAuftrag.Height = 150

    End Sub


    Private Sub btnAdressen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles btnAdressen.Click
        frmAdressen.ShowDialog()


    End Sub

#End Region

#Region "Eigene Sub und funktionen"

    'werden die Werte aus der Tabelle in die Combobox eingelesen
    Private Sub Combo_Einlesen_Konten()

        ' Only accounts whose Belegart is 'E' are loaded into BSKonten.
        SQL = "Select * FROM Konten" _
    & " WHERE Belegart = 'E'"
        la = New OleDb.OleDbDataAdapter(SQL, mCnnStr)
        conn.Open()
        Dim daten As New DataSet
        la.Fill(daten, "Konten")
        conn.Close()
        Dim tabellekonto As DataTable = daten.Tables("Konten")

        BSKonten.DataSource = tabellekonto


        Dim ComboBoxKonto As ComboBox = Me.ComboBoxKonto

        ComboBoxKonto.DataSource = BSKonten
        ' Display and value are both the account name, so SelectedValue yields the name, and the
        ' account number is read from txtKonto, which follows the same binding source.
        ComboBoxKonto.DisplayMember = "Bezeichnung"
        ComboBoxKonto.ValueMember = "Bezeichnung"

        ' DataBindings.Add throws when the Text property is already bound, so on a repeated call
        ' the empty Catch keeps the earlier bindings. Because those bindings point at BSKonten,
        ' they still follow the newly loaded table.
        Try

            txtKonto.DataBindings.Add("text", BSKonten, "Konto")
            txtBelegart.DataBindings.Add("text", BSKonten, "Belegart")


        Catch ex As Exception
        End Try

    End Sub

    'werden die Werte aus der Tabelle in die Combobox eingelesen
    Private Sub Combo_Einlesen_Artikel()
        ' The filter value is the NR of the current article group. When the group list is empty,
        ' Current is Nothing, which is why the PositionChanged handler checks the position first.
        ClickID = BSArtikelgruppe.Current.item("NR")
        ' GetArtikel refills BSArtikel from the Artikel table, handing 'Artikelgruppe' and the
        ' group number on to GetTableAdapter as its selection.
        GetArtikel("Artikel", "Artikelgruppe", MyString(ClickID), True)

        Dim ComboBoxArtikel As ComboBox = Me.txtPosArtikel

        ComboBoxArtikel.DataSource = BSArtikel
        ComboBoxArtikel.DisplayMember = "Artikelbezeichnung1"
        ComboBoxArtikel.ValueMember = "Artikelbezeichnung1"

        ' Price and article number follow the selected article. txtPosEinzelpreis.Text is also
        ' bound in Combo_Einlesen_Artikelgruppe, and whichever Add runs second throws and is
        ' swallowed, so only the first binding stays.
        Try

            txtPosEinzelpreis.DataBindings.Add("Text", BSArtikel, "Verkaufspreis")
            txtPosArtikelnummerHElp.DataBindings.Add("Text", BSArtikel, "Artikelnummer")


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' mTA is a shared field that every Get/Fill routine overwrites, so after this call it refers
    ''' to the article adapter. BSArtikel is only rebound when FillTable succeeds, and on failure it
    ''' keeps the previous articles.
    ''' </summary>
    Private Sub GetArtikel(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable Then
            BSArtikel.DataSource = mTA.BindingSource

        End If


    End Sub

#End Region

#Region "Position Berechnen"

    'Berechnung
    Private Sub BSArtikel_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
Handles BSArtikel.PositionChanged

        ' Every move in the article list, including the one caused by reloading after a group
        ' change, recalculates the current position.
        Position_berechnen()

    End Sub


#End Region

#Region "Aktion beim auswählen der Artikelgruppe"
    Private Sub Combo_Einlesen_Artikelgruppe()
        ' Loads the Artikelgruppe table with empty selection arguments into BSArtikelgruppe.
        GetArtikelgruppe("Artikelgruppe", "", "", False)
        Dim ComboBoxArtikelgruppe As ComboBox = Me.txtArtikelgruppe

        ComboBoxArtikelgruppe.DataSource = BSArtikelgruppe
        ComboBoxArtikelgruppe.DisplayMember = "Artikelgruppe"
        ComboBoxArtikelgruppe.ValueMember = "Artikelgruppe"

        Try

            ' The group number and price follow the selected group, and repeated bindings are
            ' handled by the same empty Catch as in the other Combo_Einlesen routines.
            txtArtikelgruppeID.DataBindings.Add("Text", BSArtikelgruppe, "NR")
            txtPosEinzelpreis.DataBindings.Add("Text", BSArtikelgruppe, "Verkaufspreis")

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same shared-adapter pattern as GetArtikel, rebinding BSArtikelgruppe only when the fill
    ''' succeeds.
    ''' </summary>
    Private Sub GetArtikelgruppe(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable Then
            BSArtikelgruppe.DataSource = mTA.BindingSource

        End If

    End Sub
    Private Sub BSArtikelgruppe_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
Handles BSArtikelgruppe.PositionChanged

        ' Changing the group reloads its articles. That moves BSArtikel, whose PositionChanged
        ' recalculates the position. Mono raises it already while the form is built, before any group is loaded.
        If Not (BSArtikelgruppe.Position >= 0 And BSArtikelgruppe.Position < BSArtikelgruppe.Count) Then Exit Sub
        Combo_Einlesen_Artikel()

    End Sub
#End Region


#Region "Texte einlesen"
    ''' <summary>
    ''' Same shared-adapter pattern, feeding BindingSourceTexte.
    ''' </summary>
    Private Sub FillTexte(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable Then
            BindingSourceTexte.DataSource = mTA.BindingSource

        End If

    End Sub
#End Region

#Region "Drucken"
    ''' <summary>
    ''' Rebinds BSAuftrag without reapplying the column headers and visibility that FillDGV sets on
    ''' the grid.
    ''' </summary>
    Private Sub FillDruck(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable Then
            BSAuftrag.DataSource = mTA.BindingSource

        End If

    End Sub
#End Region

    ''' <summary>
    ''' Loads orders into BSAuftrag, binds the grid and then configures its columns.
    ''' </summary>
    Private Sub FillDGV(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable Then
            ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste, wirft das Neubinden; erst auf die erste Zeile.
            BSAuftrag.Position = 0
            BSAuftrag.DataSource = mTA.BindingSource
            DGVAuftrag.DataSource = BSAuftrag
        End If


        ' Runs even when FillTable failed, and then works on the previous columns. Every named
        ' column must exist: the name indexer returns Nothing for an unknown name, and the
        ' property access after it then throws.
        With Me.DGVAuftrag

            .Columns("ID").Visible = False
            .Columns("Auftragsnummer").HeaderText = Terms.GetTerm("auftrag")
            ' Headers reuse the captions of the detail labels, so the grid and the form show the
            ' same localised field names.
            .Columns("Vorname").HeaderText = lblVorname.Text
            .Columns("Name").HeaderText = lblName1.Text
            .Columns("Strasse").HeaderText = lblStrasse.Text
            .Columns("Plz").HeaderText = lblPlz.Text
            .Columns("Ort").HeaderText = lblOrt.Text
            .Columns("Land").HeaderText = lblLand.Text
            .Columns("Datum").HeaderText = lblDatum.Text
            .Columns("erledigt").HeaderText = chkerledigt.Text
            .Columns("AB").Visible = False
            .Columns("LS").Visible = False
            .Columns("Rg").Visible = False
            .Columns("TextTop").Visible = False
            .Columns("TextBottom").Visible = False
            .Columns("TextLieferung").Visible = False
            .Columns("TextMWSt").Visible = False
            .Columns("TextWerbung").Visible = False
            .Columns("TextSkonto").Visible = False
            .Columns("TextRabatt").Visible = False
            .Columns("Status").Visible = False
            .Columns("DatumDruck").Visible = False
            .Columns("DatumLieferung").Visible = False
            .Columns("DatumLieferungGeplant").Visible = False
            .Columns("Name2").Visible = False
            .Columns("Zusatz").Visible = False
            .Columns("LieferantNr").Visible = False
            .Columns("Summe").Visible = False
            .Columns("MWSt").Visible = False
            .Columns("Endsumme").Visible = False
            .Columns("TextTopp").Visible = False
            .Columns("TextBottomm").Visible = False
            .Columns("TextLieferungg").Visible = False
            .Columns("TextMWStt").Visible = False
            .Columns("TextWerbungg").Visible = False
            .Columns("TextSkontoo").Visible = False
            .Columns("TextRabattt").Visible = False
            .Columns("Positionen").Visible = False
            .Columns("KundenNr").Visible = False
            .Columns("BestellNr").Visible = False

            ' Summe, MWSt and Endsumme are hidden above, but still get width 85 and right-aligned
            ' 'c2' currency format. For example, 12.5 shows with two decimals and the culture's
            ' currency symbol, as 12,50 € under a German culture.
            .Columns("Summe").Width = 85
            .Columns("Summe").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Summe").DefaultCellStyle.Format = "c2"

            .Columns("MWSt").Width = 85
            .Columns("MWSt").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("MWSt").DefaultCellStyle.Format = "c2"

            .Columns("Endsumme").Width = 85
            .Columns("Endsumme").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Endsumme").DefaultCellStyle.Format = "c2"


        End With

        ' Applied last, so whatever the saved layout in tableAuftrag.xml sets is not overwritten
        ' by the defaults above.
        myDGVSettings.ReadDGVSettings _
         (myDGVSettings.GetBaseDirectory & "tableAuftrag.xml")

    End Sub
#Region "Auftrag Löschen"
    Private Sub Auftrag_löschen()

        msgTopp = Terms.GetMessage("msgpositioncancel")
        msg = Terms.GetMessage("msgposistionwaehlen")

        ClickID = BSAuftrag.Current.item("Auftragsnummer")

        ' Val returns 0 for an empty or non-numeric order number, for example Val("") = 0 and
        ' Val("12a") = 12, and 0 is treated as no order selected.
        If Val(ClickID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

        Else

            ' The confirmation lists the order number plus first and last name of the current row,
            ' so the user sees which order will be removed.
            msg = Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & Terms.GetTerm("auftrag") & " : " & _
             BSAuftrag.Current.item("Auftragsnummer") & vbLf & BSAuftrag.Current.item("Vorname") & " " & _
             BSAuftrag.Current.item("Name") & vbLf & vbLf

            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
           Windows.Forms.DialogResult.Yes Then
                ' Removes the order row first, then every position carrying the same
                ' Auftragsnummer.
                SQL = "DELETE FROM Auftrag" & " WHERE Auftragsnummer = " & MyString(ClickID)
                execNQuery(SQL)

                SQL = "DELETE FROM AuftragsPosition" & " WHERE Auftragsnummer = " & MyString(ClickID)
                execNQuery(SQL)

            Else
                Exit Sub
            End If

            ' The list is only reloaded after an actual deletion, because declining leaves the sub
            ' earlier.
            Aufträge_anzeigen_nach_Tab()
        End If

    End Sub

#End Region


End Class
