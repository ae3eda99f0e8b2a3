' Keeps an insemination log with one tab per year. On load, settings are read, the year tabs are
' built and the selected year's rows are loaded into BSBesamung, which feeds the grid and
' read-only bound text boxes. A new entry is typed into the boxes after Neue_Eingabe clears them.
' Neue_Besamung_anlegen then writes the boxes with INSERT or UPDATE, chosen by the shared NEU
' flag, and reloads the year. NEU is set only by Neue_Eingabe and is cleared by saving and by
' position changes of BSBesamung.
Imports System.Data.OleDb

Partial Public Class frmZuchtBesamungsbuch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each Get/Fill helper below replaces this adapter, so it only refers to the table loaded
    ''' last; after Load that is ZuchtBesamungsstelle.
    ''' </summary>
    Public WithEvents mTA As Imkereiverwaltung_3._0.clsDbIO.clsTableAdapter

    ''' <summary>
    ''' The order matters. Settings must be loaded before TabsEinlesen reads ActiveTabZuchtBesamung
    ''' from them. The text boxes must be bound before Control_Settings, because
    ''' SetMaxLength_Textfelder reads each box's Text binding.
    ''' </summary>
    Private Sub frmZuchtBesamungsbuch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblBemerkung.Text = CStr(Me.Tag)
        ' Created before TabsEinlesen because FillDGVZucht calls ReadDGVSettings on it.
        myDGVSettings = New clsDGVSettings(DGVZuchtBesamung)
        GetEinstellungen("Einstellungen", "", "", False)
        TabsEinlesen()
        GetBesamungsstelle("ZuchtBesamungsstelle", "", "", False)
        MengePos = Me.BSBesamung.Count()
        Daten_Anbinden_Textfelder_Zucht()
        Control_Settings()
        DataGrid_einrichten(DGVZuchtBesamung, 30, 30)
        Me.ToolTip1.SetToolTip(Me.btnZuechterholen1, Terms.GetMessage("adresseeinlesen"))
        Me.ToolTip1.SetToolTip(Me.btnZuechterholen2, Terms.GetMessage("adresseeinlesen"))
        Me.ToolTip1.SetToolTip(Me.btnAdressen, Terms.GetMenuCaption("mnuadressen"))

        ' Paartyp 1 is what Neue_Besamung_anlegen writes into Zuchtbuch, so an already inseminated
        ' queen opens on her log entry, found by the number held in Tag.
        If KommeVonZuchtbuch = True Then
            If frmZuchtbuch.BSAnpaarung.Current("Paartyp") = 1 Then
                Eintrag_suchen(Me.Tag)
            End If
        End If

        ' In case 34 the form jumps to the entry for frmZuchtbuch.Tag, then clears the boxes and
        ' prefills the queen, so it opens ready for a new record.
        If KommeVonVariable = 34 Then
            MerkID = frmZuchtbuch.Tag
            Eintrag_suchen(MerkID)
            Neue_Eingabe()
        End If

        Grid_einrichten()
        Set_Toolbar_Tooltipps()
    End Sub

    ''' <summary>
    ''' One handler serves every toolbar button and dispatches on the late-bound Name of the sender,
    ''' so a renamed button no longer matches its Case.
    ''' </summary>
    Private Sub TSNeu_Click(sender As Object, e As EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSPrint.Click, TSFirst.Click, TSBack.Click, TSNext.Click, TSLast.Click, TSEinstellung.Click, TSHelp.Click, TSExit.Click

        Select Case sender.name
            Case "TSNeu"
                Neue_Eingabe()

            ' Saving inserts when NEU is True and otherwise overwrites the current row.
            Case "TSSave"
                Neue_Besamung_anlegen()

            Case "TSCancel"
                Besamung_löschen()

            Case "TSPrint"
                Drucken_Besamungsbuch()

            ' Moving BSBesamung raises PositionChanged, which can clear NEU, so navigating after
            ' Neue_Eingabe turns the next save into an update of the row reached.
            Case "TSFirst"
                BSBesamung.MoveFirst()

            Case "TSBack"
                BSBesamung.MovePrevious()

            Case "TSNext"
                BSBesamung.MoveNext()

            Case "TSLast"
                BSBesamung.MoveLast()

            Case "TSEinstellung"
                frmEinstellungen.Show()

            Case "TSHelp"
                Call Hilfe_aufrufen()

            Case "TSExit"
                Me.Close()
        End Select

    End Sub

    Private Sub Set_Toolbar_Tooltipps()

        ' Each tooltip is ToolInfo, then the localized tip, then a line feed and a space.
        TSNeu.ToolTipText = ToolInfo & Terms.GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = Terms.GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippsave") & vbLf & " "
        TSSave.Text = Terms.GetTerm("save")
        TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = Terms.GetTerm("delete")
        TSPrint.ToolTipText = ToolInfo & Terms.GetTerm("print") & vbLf & " "
        TSPrint.Text = Terms.GetTerm("print")

        TSFirst.ToolTipText = ToolInfo & Terms.GetTerm("tippFirst") & vbLf & " "
        TSFirst.Text = Terms.GetTerm("first")
        TSBack.ToolTipText = ToolInfo & Terms.GetTerm("tippBack") & vbLf & " "
        TSBack.Text = Terms.GetTerm("Back")
        TSNext.ToolTipText = ToolInfo & Terms.GetTerm("tippNext") & vbLf & " "
        TSNext.Text = Terms.GetTerm("Next")
        TSLast.ToolTipText = ToolInfo & Terms.GetTerm("tippLast") & vbLf & " "
        TSLast.Text = Terms.GetTerm("Last")
        TSEinstellung.ToolTipText = ToolInfo & Terms.GetTerm("optionen") & vbLf & " "
        TSEinstellung.Text = Terms.GetTerm("optionen")
        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & vbLf & " "
        TSExit.Text = Terms.GetTerm("exit")
    End Sub


    ''' <summary>
    ''' Leaves BSBesamung on the first row of the loaded year whose zuchtbuchnr equals such. Rows
    ''' whose value cannot be read as a string are skipped by the empty Catch. Without a match the
    ''' cursor stays on the last row, since MoveNext does not pass the end.
    ''' </summary>
    Private Sub Eintrag_suchen(ByVal such As String)

        ' CShort throws an OverflowException when more than 32767 rows are loaded.
        Dim anz As Short = CShort(BSBesamung.Count())
        Dim i As Short
        Dim kritAlt As String


        BSBesamung.MoveFirst()

        ' The bound is taken from the insemination log count, and the loop runs anz + 1 times.
        For i = 0 To anz

            Try
                kritAlt = BSBesamung.Current("zuchtbuchnr")

                ' Exiting here keeps the cursor on the match, which the callers rely on.
                If kritAlt = such Then Exit Sub

            Catch ex As Exception
            End Try
            BSBesamung.MoveNext()
        Next

    End Sub


    ''' <summary>
    ''' Copies the queen of frmZuchtbuch's current pairing into the boxes; race and line are joined
    ''' as "A / B". KommeVonZuchtbuch is cleared so later calls do not prefill again.
    ''' </summary>
    Private Sub Königin_einlesen()

        txtZuchtbuchNr.text = frmZuchtbuch.BSAnpaarung.Current("ZuchtbuchNr")
        txtSchluepftag.text = frmZuchtbuch.BSAnpaarung.Current("Schlupf")
        txtKöZü1.text = frmZuchtbuch.BSAnpaarung.Current("zuechter")
        txtRasseLinie.text = CStr(frmZuchtbuch.BSAnpaarung.Current("rasse")) & " / " & CStr(frmZuchtbuch.BSAnpaarung.Current("linie"))
        KommeVonZuchtbuch = False

    End Sub

    ''' <summary>
    ''' Loads the own address into BSMyAdress and binds the regional association fields to it. It
    ''' fills four address lines and today's date. The line built last is Landkurz, a dash, then
    ''' Land, e.g. "D-Deutschland". With an empty table Current is Nothing, and the late-bound reads
    ''' throw.
    ''' </summary>
    Private Sub FillMyAdress(ByVal Tabelle As String, _
                              ByVal IDCode As String, _
                              ByVal Clickcode As String, _
                              ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable() Then BSMyAdress.DataSource = mTA.BindingSource

        'Änderungen an den Dokumentenkopf übertragen'
        'Landesverband
        Me.txtLV.DataBindings.Clear()
        Me.txtLV.DataBindings.Add("Text", BSMyAdress, "Landesverband")

        Me.txtLVNR.DataBindings.Clear()
        Me.txtLVNR.DataBindings.Add("Text", BSMyAdress, "LandesverbandNr")

        ' Comparing with "" is True for any non-empty text, so a filled association name or number
        ' is locked against editing.
        If Me.txtLV.Text > "" Then
            Me.txtLV.Enabled = False
        End If
        If Me.txtLVNR.Text > "" Then
            Me.txtLVNR.Enabled = False
        End If

        txtDatum.Text = Date.Today

        txtTextBox1.Text = BSMyAdress.Current("vorname") & " " & BSMyAdress.Current("name1")
        txtTextBox2.Text = BSMyAdress.Current("Strasse")
        txtTextBox3.Text = BSMyAdress.Current("Plz") & " " & BSMyAdress.Current("Ort")
        txtTextBox4.Text = BSMyAdress.Current("Landkurz") & "-" & BSMyAdress.Current("Land")

    End Sub

    ''' <summary>
    ''' Copies the own address into the four station boxes and writes them straight to the station
    ''' row.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click


        FillMyAdress("MyAdress", "", ClickID, False)
        txtBesastelle1.Text = txtTextBox1.Text
        txtBesastelle2.Text = txtTextBox2.Text
        txtBesastelle3.Text = txtTextBox3.Text
        txtBesastelle4.Text = txtTextBox4.Text
        Besamungsstelle_ändern()
    End Sub
    ''' <summary>
    ''' Places the tab control directly below the toolbar strip. NEU starts False, so a save without
    ''' Neue_Eingabe updates the current row.
    ''' </summary>
    Private Sub Control_Settings()

        Me.Text = Terms.GetMenuCaption("mnuzuchtbesamungsbuch")
        NEU = False
        Form_in_Form_bringen(Me)

        Me.TabControl1.Top = TStrip1.Top + TStrip1.Height
        Me.TabControl1.Left = 2
        SetMaxLength_Textfelder()
        Set_Labels_Adressen()

    End Sub

    ''' <summary>
    ''' Loads the given table into BindingSourceGeschäftsjahr and, like the other helpers, replaces
    ''' mTA.
    ''' </summary>
    Private Sub GetGeschaeftsjahr(ByVal Tabelle As String, _
                                  ByVal IDCode As String, _
                                  ByVal Clickcode As String, _
                                  ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable() Then BindingSourceGeschäftsjahr.DataSource = mTA.BindingSource

    End Sub

    ''' <summary>
    ''' Must run before TabsEinlesen, which reads the active tab index from
    ''' BindingSourceEinstellungen.Current.
    ''' </summary>
    Private Sub GetEinstellungen(ByVal Tabelle As String, _
                                  ByVal IDCode As String, _
                                  ByVal Clickcode As String, _
                                  ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable() Then BindingSourceEinstellungen.DataSource = mTA.BindingSource

    End Sub
    ''' <summary>
    ''' The four station boxes are bound with the default update mode. Clearing first prevents the
    ''' exception WinForms raises when Text is bound twice.
    ''' </summary>
    Private Sub GetBesamungsstelle(ByVal Tabelle As String, _
                                   ByVal IDCode As String, _
                                   ByVal Clickcode As String, _
                                   ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable() Then

            BSBesamungsstelle.DataSource = mTA.BindingSource

            txtBesastelle1.DataBindings.Clear()
            txtBesastelle1.DataBindings.Add("Text", BSBesamungsstelle, "Besastelle1")

            txtBesastelle2.DataBindings.Clear()
            txtBesastelle2.DataBindings.Add("Text", BSBesamungsstelle, "Besastelle2")

            txtBesastelle3.DataBindings.Clear()
            txtBesastelle3.DataBindings.Add("Text", BSBesamungsstelle, "Besastelle3")

            txtBesastelle4.DataBindings.Clear()
            txtBesastelle4.DataBindings.Add("Text", BSBesamungsstelle, "Besastelle4")
        End If

    End Sub
    ''' <summary>
    ''' Only Clickcode, the year, is used; Tabelle, IDCode and Alle do not affect the query. Empty,
    ''' zero or non-numeric text falls back to the current year. Because Or does not short-circuit,
    ''' "" also reaches CDbl(""), which throws and lands in the Catch with the same result.
    ''' </summary>
    Private Sub FillDGVZucht(ByVal Tabelle As String, _
                                              ByVal IDCode As String, _
                                              ByVal Clickcode As String, _
                                              ByVal Alle As Boolean)

        Try
            If Clickcode = "" Or CDbl(Clickcode) = 0 Then Clickcode = CStr(Date.Today.Year)
        Catch ex As Exception
            Clickcode = CStr(Date.Today.Year)
        End Try

        ' OleDb binds ? by position, so the name "@Jahr" does not matter, only the order of the
        ' added values.
        SQL = "select * from ZuchtBesamungsbuch " & _
                " WHERE (((ZuchtBesamungsbuch.[Jahr])=?)); "
        Dim mDatAdapter As New OleDbDataAdapter(SQL, mCnnStr)
        mDatAdapter.SelectCommand.Parameters.AddWithValue("@Jahr", CDbl(Clickcode))

        mCnn.Open()

        Dim mDst As New DataSet
        Try
            mDatAdapter.Fill(mDst, "ZuchtBesamungsbuch")
        Finally
            mCnn.Close()
        End Try
        Dim mTbl As DataTable = mDst.Tables("ZuchtBesamungsbuch")

        ' Rebinding refreshes the grid and every bound box and raises PositionChanged, which
        ' clears NEU.
        BSBesamung.DataSource = mTbl
        DGVZuchtBesamung.DataSource = BSBesamung

        Grid_einrichten()
        ' The column layout is read from tableZuchtBesamungsBuch.xml in the directory returned by
        ' GetBaseDirectory.
        myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory & "tableZuchtBesamungsBuch.xml")
        ' Shows the row count of the loaded year followed by the localized word for records.
        ToolStripStatusLabel1.Text = BSBesamung.Count & " " & Terms.GetTerm("datensätze")

    End Sub

#Region "Eingabe und Speichern"
    ''' <summary>
    ''' Appends one tab per year from GJBeginn to GJahr inclusive; for example, 2019 to 2021 gives
    ''' three tabs. The page at index 0 is then removed. The saved index is clamped to the last
    ''' page, so 7 with four pages becomes 3; negative values are not clamped.
    ''' </summary>
    Private Sub TabsEinlesen()
        For i As Integer = GJBeginn To GJahr
            TabControl1.TabPages.Add(i.ToString)
        Next
        TabControl1.TabPages.RemoveAt(0)
        AktivTabulatorZuchtBesamung = CShort(BindingSourceEinstellungen.Current("ActiveTabZuchtBesamung"))
        If AktivTabulatorZuchtBesamung >= TabControl1.TabPages.Count Then AktivTabulatorZuchtBesamung = TabControl1.TabPages.Count - 1
        TabControl1.SelectedIndex = AktivTabulatorZuchtBesamung
        ' The selected tab's caption is the year passed to FillDGVZucht.
        FillDGVZucht("ZuchtBesamungsbuch", "Jahr", TabControl1.SelectedTab.Text, True)
    End Sub

    ''' <summary>
    ''' Skips events raised before setup has created myDGVSettings, and those with no selected tab.
    ''' Otherwise it stores the index so the next load reopens this year.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If myDGVSettings Is Nothing OrElse TabControl1.SelectedTab Is Nothing Then Exit Sub
        ' The statement has no WHERE clause, so it sets the value in every row of Einstellungen.
        execNQuery("UPDATE Einstellungen SET ActiveTabZuchtBesamung= '" & TabControl1.SelectedIndex & "'")
        ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste, wirft das Neubinden; erst auf die erste Zeile.
        BSBesamung.Position = 0
        FillDGVZucht("ZuchtBesamungsbuch", "Jahr", TabControl1.SelectedTab.Text, True)
    End Sub

    ''' <summary>
    ''' Paare holds 21 pairs of box and column; txtKasten shows lfdNummer. The binding uses
    ''' formatting with DataSourceUpdateMode.Never, so typing never changes the loaded table.
    ''' </summary>
    Private Sub Daten_Anbinden_Textfelder_Zucht()
        ' Nur Anzeige: gespeichert wird über Neue_Besamung_anlegen
        Dim Paare(,) As Object = {{txtKöZü1, "KöZü1"}, {txtKöZü2, "KöZü2"}, {txtKöZü3, "KöZü3"}, {txtRasseLinie, "RasseLinie"},
            {txtZuchtbuchNr, "zuchtbuchnr"}, {txtSchluepftag, "Schluepftag"}, {txtDroZü1, "DroZü1"}, {txtDroZü2, "DroZü2"},
            {txtDroZü3, "DroZü3"}, {txtDroRasseLinie, "DroRasseLinie"}, {txtDroZuchtbuchNr, "Drozuchtbuchnr"}, {txtKörschein, "Körschein"},
            {txtBesamung1, "Besamung1"}, {txtBesMenge1, "BesMenge1"}, {txtBesamung2, "Besamung2"}, {txtBesMenge2, "BesMenge2"},
            {txtCo2, "Co2"}, {txtEiablage, "Eiablage"}, {txtBemerkung, "Bemerkung"}, {txtKasten, "lfdNummer"}, {txtJahr, "Jahr"}}
        ' GetUpperBound(0) is 20 for the 21 rows of Paare.
        For n As Integer = 0 To Paare.GetUpperBound(0)
            CType(Paare(n, 0), Control).DataBindings.Clear()
            CType(Paare(n, 0), Control).DataBindings.Add("Text", BSBesamung, Paare(n, 1), True, DataSourceUpdateMode.Never)
        Next
    End Sub

    ''' <summary>
    ''' Clears every input box except txtJahr, which gets the selected tab's year. This leaves the
    ''' current row untouched because the bindings never write back. A later position change reloads
    ''' the row's values into the boxes.
    ''' </summary>
    Private Sub Neue_Eingabe()
        For Each t As TextBox In {txtKöZü1, txtKöZü2, txtKöZü3, txtRasseLinie, txtZuchtbuchNr, txtSchluepftag, txtDroZü1, txtDroZü2,
                txtDroZü3, txtDroRasseLinie, txtDroZuchtbuchNr, txtKörschein, txtBesamung1, txtBesMenge1, txtBesamung2, txtBesMenge2,
                txtCo2, txtEiablage, txtBemerkung, txtKasten}
            t.Text = ""
        Next
        txtJahr.Text = TabControl1.SelectedTab.Text
        ' Königin aus dem Zuchtbuch vorbelegen, wenn das Besamungsbuch von dort kommt
        If (KommeVonZuchtbuch Or KommeVonVariable = 34) AndAlso frmZuchtbuch.BSAnpaarung.Current IsNot Nothing Then Königin_einlesen()
        ' NEU set here makes the next save an INSERT.
        NEU = True
    End Sub

    ''' <summary>
    ''' Exits while the grid has no columns, before data is bound. Each named column must come back
    ''' from the query, or the indexer returns Nothing and the assignment throws.
    ''' </summary>
    Private Sub Grid_einrichten()
        With DGVZuchtBesamung
            If .Columns.Count = 0 Then Exit Sub
            .Columns("ID").Visible = False
            .Columns("Jahr").HeaderText = lblJahr.Text
            .Columns("lfdNummer").HeaderText = Terms.GetTerm("nr")
            .Columns("zuchtbuchnr").HeaderText = Terms.GetTerm("zuchtbuchnummer")
            .Columns("KöZü1").HeaderText = Terms.GetTerm("zuechter")
            .Columns("RasseLinie").HeaderText = Terms.GetTerm("rasse") & " / " & Terms.GetTerm("zslinie")
            .Columns("Schluepftag").HeaderText = Terms.GetTerm("schlupf")
            .Columns("DroZü1").HeaderText = Terms.GetTerm("drohnen")
            .Columns("Körschein").HeaderText = Terms.GetTerm("körung")
            .Columns("Besamung1").HeaderText = Terms.GetTerm("besamung") & " 1"
            .Columns("Besamung2").HeaderText = Terms.GetTerm("besamung") & " 2"
            .Columns("Eiablage").HeaderText = Terms.GetTerm("eilage")
            .Columns("Bemerkung").HeaderText = Terms.GetTerm("bemerkung")
        End With
    End Sub

    ''' <summary>
    ''' Werte holds 20 values in the order of Spalten; Val reads the leading number of txtJahr, so
    ''' "2021x" gives 2021 and "" gives 0. The insert prepends lfdNummer for 21 placeholders. The
    ''' update leaves lfdNummer unchanged and appends the row ID.
    ''' </summary>
    Private Sub Neue_Besamung_anlegen()
        Dim Werte() As Object = {CInt(Val(txtJahr.Text)), txtZuchtbuchNr.Text, txtKöZü1.Text, txtKöZü2.Text, txtKöZü3.Text, txtRasseLinie.Text,
            txtSchluepftag.Text, txtDroZü1.Text, txtDroZü2.Text, txtDroZü3.Text, txtDroRasseLinie.Text, txtDroZuchtbuchNr.Text,
            txtKörschein.Text, txtBesamung1.Text, txtBesMenge1.Text, txtBesamung2.Text, txtBesMenge2.Text, txtCo2.Text, txtEiablage.Text, txtBemerkung.Text}
        Const Spalten As String = "Jahr, zuchtbuchnr, KöZü1, KöZü2, KöZü3, RasseLinie, Schluepftag, DroZü1, DroZü2, DroZü3, DroRasseLinie, " &
            "Drozuchtbuchnr, Körschein, Besamung1, BesMenge1, Besamung2, BesMenge2, Co2, Eiablage, Bemerkung"
        If NEU Then
            ' The new running number is BesamungCounter as filled by Get_BesamungCounter, stored
            ' as text.
            Get_BesamungCounter()
            Besamungsnummer = CStr(BesamungCounter)
            Befehl_mit_Werten("INSERT INTO ZuchtBesamungsbuch (lfdNummer, " & Spalten & ") VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)",
                New Object() {Besamungsnummer}.Concat(Werte).ToArray())
        Else
            ' Without a current row nothing is saved, and the Zuchtbuch update below is skipped
            ' too.
            If BSBesamung.Current Is Nothing Then Exit Sub
            ' Replace turns "Jahr, zuchtbuchnr" into "Jahr = ?, zuchtbuchnr = ?". The appended " =
            ' ?" completes the last column, giving 20 assignments followed by the ID placeholder.
            Befehl_mit_Werten("UPDATE ZuchtBesamungsbuch SET " & Spalten.Replace(",", " = ?,") & " = ? WHERE ID = ?",
                Werte.Concat(New Object() {BSBesamung.Current("ID")}).ToArray())
        End If
        ' die Königin im Zuchtbuch ist nun instrumentell besamt
        If txtZuchtbuchNr.Text > "" Then Befehl_mit_Werten("UPDATE Zuchtbuch SET Paartyp = 1, Besamt = ? WHERE ZuchtbuchNr = ?", txtBesamung1.Text, txtZuchtbuchNr.Text)
        ' MoveLast after the reload leaves the cursor on the last row of the selected year.
        NEU = False
        FillDGVZucht("ZuchtBesamungsbuch", "Jahr", TabControl1.SelectedTab.Text, True)
        BSBesamung.MoveLast()
    End Sub

    ''' <summary>
    ''' Asks for confirmation, showing lfdNummer and zuchtbuchnr, then deletes by ID and reloads the
    ''' year; the Zuchtbuch row keeps its Paartyp.
    ''' </summary>
    Private Sub Besamung_löschen()
        If BSBesamung.Current Is Nothing Then Exit Sub
        Dim msg As String = Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & BSBesamung.Current("lfdNummer") & " : " & BSBesamung.Current("zuchtbuchnr")
        If MessageBox.Show(msg, Terms.GetMessage("msgpositioncancel"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Befehl_mit_Werten("DELETE FROM ZuchtBesamungsbuch WHERE ID = ?", BSBesamung.Current("ID"))
            ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste, wirft das Neubinden; erst auf die erste Zeile.
            BSBesamung.Position = 0
            FillDGVZucht("ZuchtBesamungsbuch", "Jahr", TabControl1.SelectedTab.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' The paper size is in hundredths of an inch: 1169 by 827 is 11.69 by 8.27 inches, A4 turned
    ''' sideways. BSBesamung starts at its first row before the preview, and printing follows only
    ''' when the dialog returns OK.
    ''' </summary>
    Private Sub Drucken_Besamungsbuch()
        With PrintPreviewDialog
            .Document = PrintDocument1
            ' Mono: Vorschau und PageBounds bleiben bei Landscape hochkant; daher statt Landscape das Papier A4 quer
            .Document.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("A4 quer", 1169, 827)
            BSBesamung.MoveFirst()
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then PrintDocument1.Print()
        End With
    End Sub

    ''' <summary>
    ''' Writes the four box texts to the station row selected by BSBesamungsstelle; with no current
    ''' row, reading its ID throws.
    ''' </summary>
    Private Sub Besamungsstelle_ändern()
        Befehl_mit_Werten("UPDATE ZuchtBesamungsstelle SET Besastelle1 = ?, Besastelle2 = ?, Besastelle3 = ?, Besastelle4 = ? WHERE ID = ?",
            txtBesastelle1.Text, txtBesastelle2.Text, txtBesastelle3.Text, txtBesastelle4.Text, BSBesamungsstelle.Current("ID"))
    End Sub

    ''' <summary>
    ''' The restriction array is catalog, schema and table, giving one schema row per column of
    ''' ZuchtBesamungsbuch. Each listed box gets the character limit of its bound column, matched
    ''' without regard to case. Columns whose limit is DBNull leave the box unchanged. txtKasten and
    ''' txtJahr are not listed.
    ''' </summary>
    Private Sub SetMaxLength_Textfelder()
        Dim Tabelle As DataTable = mCnn.GetSchema("Columns", New String() {Nothing, Nothing, "ZuchtBesamungsbuch"})
        For Each t As Control In {txtKöZü1, txtKöZü2, txtKöZü3, txtRasseLinie, txtZuchtbuchNr, txtSchluepftag, txtDroZü1, txtDroZü2,
                txtDroZü3, txtDroRasseLinie, txtDroZuchtbuchNr, txtKörschein, txtBesamung1, txtBesMenge1, txtBesamung2, txtBesMenge2,
                txtCo2, txtEiablage, txtBemerkung}
            ' Requires Daten_Anbinden_Textfelder_Zucht to have run; without a Text binding this
            ' reads from Nothing and throws.
            Dim Spalte As String = t.DataBindings("Text").BindingMemberInfo.BindingField
            For Each r As DataRow In Tabelle.Rows
                If String.Compare(r("COLUMN_NAME"), Spalte, True) = 0 AndAlso Not IsDBNull(r("CHARACTER_MAXIMUM_LENGTH")) Then CType(t, TextBox).MaxLength = r("CHARACTER_MAXIMUM_LENGTH")
            Next
        Next
    End Sub

    Private Sub Set_Labels_Adressen()
        GroupKoenigin.Text = Terms.GetTerm("königin")
        GroupDrohnen.Text = Terms.GetTerm("drohnen")
        GroupBesamung.Text = Terms.GetTerm("besamung")
        lblNr.Text = Terms.GetTerm("nr")
        lblKöZüchter.Text = Terms.GetTerm("zuechter")
        lblDroZüchter.Text = Terms.GetTerm("zuechter")
        lblKöRasseLinie.Text = Terms.GetTerm("rasse") & " / " & Terms.GetTerm("zslinie")
        ' The drone label reuses the queen label's text after it has been set.
        lblDroRasseLinie.Text = lblKöRasseLinie.Text
        lblSchluepftag.Text = Terms.GetTerm("schlupf")
        lblZuchtbuchKö.Text = Terms.GetTerm("zuchtbuchnummer")
        lblZuchtbuchDro.Text = Terms.GetTerm("zuchtbuchnummer")
        lblKörschein.Text = Terms.GetTerm("körung")
        lblBesMenge1.Text = Terms.GetTerm("menge") & " 1"
        lblBesMenge2.Text = Terms.GetTerm("menge") & " 2"
        lblEiablageseit.Text = Terms.GetTerm("eilage")
        lblJahr.Text = Terms.GetTerm("jahr")
        lblDatum.Text = Terms.GetTerm("datum")
    End Sub

    Private Sub btnZuechterholen1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnZuechterholen1.Click
        ' The queen-breeder button sets its own member of enumFormName before opening the modal
        ' dialog; the drone button sets a different one.
        KommeVonVariable = enumFormName.frmZuchtBesamungsbuch
        frmAdresseHolen.ShowDialog()
    End Sub

    Private Sub btnZuechterholen2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnZuechterholen2.Click
        KommeVonVariable = enumFormName.frmZuchtBesamungsbuchDrohnen
        frmAdresseHolen.ShowDialog()
    End Sub

    Private Sub btnAdressen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdressen.Click
        frmAdressen.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each position change shows the row's lfdNummer and clears NEU, which includes the rebinding
    ''' done in FillDGVZucht.
    ''' </summary>
    Private Sub BSBesamung_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BSBesamung.PositionChanged
        ' Mono: feuert schon in InitializeComponent (EndInit) und beim Wechsel der DataSource ohne gültiges Current
        Try
            ' Appending "" turns a DBNull number into empty text.
            lblNeueNr.Text = BSBesamung.Current("lfdNummer") & ""
            NEU = False
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
