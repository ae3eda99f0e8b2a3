Imports System.Data.OleDb

Partial Public Class frmZuchtBesamungsbuch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Get and Fill method replaces this adapter, so it always refers to the table loaded
    ''' last.
    ''' </summary>
    Public WithEvents mTA As Imkereiverwaltung_3._0.clsDbIO.clsTableAdapter

    Private Sub frmZuchtBesamungsbuch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblBemerkung.Text = CStr(Me.Tag)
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

        If KommeVonZuchtbuch = True Then
            ' Only pairings with Paartyp 1 move this log to the entry named by the form's Tag.
            If frmZuchtbuch.BSAnpaarung.Current("Paartyp") = 1 Then
                Eintrag_suchen(Me.Tag)
            End If
        End If

        ' Positions on the entry for the breeding record's Tag first, then starts a new input from
        ' there.
        If KommeVonVariable = 34 Then
            MerkID = frmZuchtbuch.Tag
            Eintrag_suchen(MerkID)
            Neue_Eingabe()
        End If

        Grid_einrichten()
        Set_Toolbar_Tooltipps()
    End Sub

    Private Sub TSNeu_Click(sender As Object, e As EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSPrint.Click, TSFirst.Click, TSBack.Click, TSNext.Click, TSLast.Click, TSEinstellung.Click, TSHelp.Click, TSExit.Click

        ' Dispatches on the control's Name through late binding, so renaming a toolbar button
        ' silently drops its action.
        Select Case sender.name
            Case "TSNeu"
                Neue_Eingabe()

            Case "TSSave"
                Neue_Besamung_anlegen()

            Case "TSCancel"
                Besamung_löschen()

            Case "TSPrint"
                Drucken_Besamungsbuch()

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


    Private Sub Eintrag_suchen(ByVal such As String)

        Dim anz As Short = CShort(frmZuchtbuch.BSAnpaarung.Count())
        Dim i As Short
        Dim kritAlt As String


        ' Stops on the first record whose zuchtbuchnr equals the search text. Read errors on a
        ' record are swallowed and the search goes on. With no match the position stays on the
        ' last record, because MoveNext does not pass the end.
        BSBesamung.MoveFirst()

        ' The bound is taken from the breeding record count, and the loop runs anz + 1 times.
        For i = 0 To anz

            Try
                kritAlt = BSBesamung.Current("zuchtbuchnr")

                If kritAlt = such Then Exit Sub

            Catch ex As Exception
            End Try
            BSBesamung.MoveNext()
        Next

    End Sub


    Private Sub Königin_einlesen()

        txtZuchtbuchNr.text = frmZuchtbuch.BSAnpaarung.Current("ZuchtbuchNr")
        txtSchluepftag.text = frmZuchtbuch.BSAnpaarung.Current("Schlupf")
        txtKöZü1.text = frmZuchtbuch.BSAnpaarung.Current("zuechter")
        ' CStr throws on a null database value, so rasse and linie must both be filled. The result
        ' has the form "A / B".
        txtRasseLinie.text = CStr(frmZuchtbuch.BSAnpaarung.Current("rasse")) & " / " & CStr(frmZuchtbuch.BSAnpaarung.Current("linie"))
        ' Reset so that the next load does not search from the breeding record again.
        KommeVonZuchtbuch = False

    End Sub

    Private Sub FillMyAdress(ByVal Tabelle As String, _
                              ByVal IDCode As String, _
                              ByVal Clickcode As String, _
                              ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        ' If the fill fails, BSMyAdress keeps its earlier source and the lines below read from
        ' that.
        If mTA.FillTable() Then BSMyAdress.DataSource = mTA.BindingSource

        'Änderungen an den Dokumentenkopf übertragen'
        'Landesverband
        Me.txtLV.DataBindings.Clear()
        Me.txtLV.DataBindings.Add("Text", BSMyAdress, "Landesverband")

        Me.txtLVNR.DataBindings.Clear()
        Me.txtLVNR.DataBindings.Add("Text", BSMyAdress, "LandesverbandNr")

        ' Any non-empty text compares greater than "". A field that already holds a value is
        ' locked against editing here.
        If Me.txtLV.Text > "" Then
            Me.txtLV.Enabled = False
        End If
        If Me.txtLVNR.Text > "" Then
            Me.txtLVNR.Enabled = False
        End If

        ' The date is converted to text in the current culture's short date format.
        txtDatum.Text = Date.Today

        txtTextBox1.Text = BSMyAdress.Current("vorname") & " " & BSMyAdress.Current("name1")
        txtTextBox2.Text = BSMyAdress.Current("Strasse")
        ' A postcode of "12345" and a town of "Town" give "12345 Town"; line four likewise gives
        ' "D-Country".
        txtTextBox3.Text = BSMyAdress.Current("Plz") & " " & BSMyAdress.Current("Ort")
        txtTextBox4.Text = BSMyAdress.Current("Landkurz") & "-" & BSMyAdress.Current("Land")

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click


        FillMyAdress("MyAdress", "", ClickID, False)
        ' These fields are bound to BSBesamungsstelle in GetBesamungsstelle, so the own address is
        ' copied into the station record rather than only shown.
        txtBesastelle1.Text = txtTextBox1.Text
        txtBesastelle2.Text = txtTextBox2.Text
        txtBesastelle3.Text = txtTextBox3.Text
        txtBesastelle4.Text = txtTextBox4.Text
        Besamungsstelle_ändern()
    End Sub
    Private Sub Control_Settings()

        Me.Text = Terms.GetMenuCaption("mnuzuchtbesamungsbuch")
        NEU = False
        Form_in_Form_bringen(Me)

        ' Places the tab control directly below the toolbar.
        Me.TabControl1.Top = TStrip1.Top + TStrip1.Height
        Me.TabControl1.Left = 2
        SetMaxLength_Textfelder()
        Set_Labels_Adressen()

    End Sub

    Private Sub GetGeschaeftsjahr(ByVal Tabelle As String, _
                                  ByVal IDCode As String, _
                                  ByVal Clickcode As String, _
                                  ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable() Then BindingSourceGeschäftsjahr.DataSource = mTA.BindingSource

    End Sub

    Private Sub GetEinstellungen(ByVal Tabelle As String, _
                                  ByVal IDCode As String, _
                                  ByVal Clickcode As String, _
                                  ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable() Then BindingSourceEinstellungen.DataSource = mTA.BindingSource

    End Sub
    Private Sub GetBesamungsstelle(ByVal Tabelle As String, _
                                   ByVal IDCode As String, _
                                   ByVal Clickcode As String, _
                                   ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable() Then

            BSBesamungsstelle.DataSource = mTA.BindingSource

            ' Clear comes before Add because a second binding on the same property throws; this
            ' lets the method run more than once.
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
    Private Sub FillDGVZucht(ByVal Tabelle As String, _
                                              ByVal IDCode As String, _
                                              ByVal Clickcode As String, _
                                              ByVal Alle As Boolean)

        Try
            ' Or evaluates both sides, so an empty code still reaches CDbl and falls into the
            ' Catch; either way an empty, zero or non-numeric code loads the current year.
            If Clickcode = "" Or CDbl(Clickcode) = 0 Then Clickcode = CStr(Date.Today.Year)
        Catch ex As Exception
            Clickcode = CStr(Date.Today.Year)
        End Try

        SQL = "select * from ZuchtBesamungsbuch " & _
                " WHERE (((ZuchtBesamungsbuch.[Jahr])=?)); "
        Dim mDatAdapter As New OleDbDataAdapter(SQL, mCnnStr)
        ' OleDb binds "?" placeholders by position and ignores the parameter name, so the order of
        ' added values must follow the placeholders.
        mDatAdapter.SelectCommand.Parameters.AddWithValue("@Jahr", CDbl(Clickcode))

        mCnn.Open()

        Dim mDst As New DataSet
        mDatAdapter.Fill(mDst, "ZuchtBesamungsbuch")

        mCnn.Close()
        Dim mTbl As DataTable = mDst.Tables("ZuchtBesamungsbuch")

        BSBesamung.DataSource = mTbl
        DGVZuchtBesamung.DataSource = BSBesamung

        Grid_einrichten()
        ' Saved column settings are read after Grid_einrichten, so they take effect over the grid
        ' set up just before.
        myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory & "tableZuchtBesamungsBuch.xml")
        ToolStripStatusLabel1.Text = BSBesamung.Count & " " & Terms.GetTerm("datensätze")

    End Sub

End Class
