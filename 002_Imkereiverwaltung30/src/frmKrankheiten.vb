Imports System.Data.OleDb

Public Class frmKrankheiten

    ''' <summary>
    ''' Each of FillKrankheit, FillKrankheitsbehandlung and GetKrankheiten replaces this adapter
    ''' with a new one. After loading, it therefore holds the adapter from GetKrankheiten. Each
    ''' BindingSource keeps the adapter BindingSource it was given.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    ''' <summary>
    ''' Column layout of the diseases grid. It is read from tableKrankheiten.xml after every fill
    ''' and written back in FormClosing.
    ''' </summary>
    Private myDGVSettingsK As clsDGVSettings
    ''' <summary>
    ''' Column layout of the treatments grid. It is handled the same way as myDGVSettingsK, using
    ''' tableKrankheitsbehandlung.xml.
    ''' </summary>
    Private myDGVSettingsKB As clsDGVSettings

    ''' <summary>
    ''' Only SetMaxLength_Textfelder uses this connection, for a schema query. It is opened and
    ''' closed there.
    ''' </summary>
    Private conn As New System.Data.OleDb.OleDbConnection(mCnnStr)
    ''' <summary>
    ''' Set to True by TSNeuB, which clears the treatment fields. While it is True, TSSaveB inserts
    ''' a new treatment row; otherwise it updates the current row. Both save paths reset it to
    ''' False.
    ''' </summary>
    Private NEUEBEHANDLUNG As Boolean
    ''' <summary>
    ''' Same role as NEUEBEHANDLUNG, but for the Krankheiten table. TSNeu sets it, and
    ''' Krankheit_Neu_anlegen reads and resets it.
    ''' </summary>
    Private NEU As Boolean = False
    Private maxbreite As Integer


#Region "Code-Fenster"

    ''' <summary>
    ''' The order of the load steps matters. Control_Settings runs first because the Fill methods
    ''' copy label texts into column headers. Both clsDGVSettings objects are created before the
    ''' Fill calls because those calls read the saved layouts. The textbox bindings come after
    ''' FillKrankheitsbehandlung, so the binding source already has data behind it. The combo list
    ''' is loaded last, after txtKrankheit's Text binding exists.
    ''' </summary>
    Private Sub frmKrankheiten_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Form_in_Form_bringen(Me)

        ' Control_Settings on the next line sets Me.Text again to the mnukrankheiten caption
        ' alone. That shorter caption is the one left after loading.
        Me.Text = Terms.GetMenuCaption("mnukrankheiten") & " /  " & Terms.GetMenuCaption("mnukrankheitsarten")
        Control_Settings()

        myDGVSettingsK = New clsDGVSettings(DGVKrankheiten)
        myDGVSettingsKB = New clsDGVSettings(DGVKrankheitsBehandlung)

        FillKrankheit("Krankheiten", "", "", False)
        ' This binding is added once and never cleared. It stays valid because later FillKrankheit
        ' calls replace only the DataSource of BindingSourceKrankheiten, not the BindingSource
        ' object itself.
        txtKrankheitA.DataBindings.Add("Text", Me.BindingSourceKrankheiten, "Krankheit")

        FillKrankheitsbehandlung("Krankheitsbehandlung", "", "", False)
        Daten_Anbinden_Textfelder()

        DataGrid_einrichten(DGVKrankheiten, 30, 30)
        DataGrid_einrichten(DGVKrankheitsBehandlung, 30, 30)

        Combo_Einlesen_Krankheit()

        BindingSourceKrankheiten.MoveFirst()
        BindingSourceKrankheitsbehandlung.MoveFirst()
        ' The entry field for a new disease stays hidden until TSNeu shows it.
        Textfeld_Krankheit_aus()

        ' Both delete buttons start disabled. Only a cell click in the matching grid enables them.
        Control_Delete_Button(False)
        Control_Delete__Medi_Button(False)
        Text_Check(Me.Controls, False)
        Set_Toolbar_Tooltipps()

    End Sub
#End Region

#Region "Controlfenster  Settings"

    ''' <summary>
    ''' Set_Labels must run before the Fill methods, because those methods use lblMenge, lblDatum
    ''' and the other label texts as column headers. SetMaxLength_Textfelder opens its own
    ''' connection, so an Open failure there stops the form from loading.
    ''' </summary>
    Private Sub Control_Settings()
        Me.Text = Terms.GetMenuCaption("mnukrankheiten")

        DGVKrankheiten.Top = 20
        DGVKrankheitsBehandlung.Top = 20

        Set_Labels()
        SetMaxLength_Textfelder()

    End Sub

#End Region

#Region "Daten Einlesen und Anbinden"

    ''' <summary>
    ''' Reloads the whole Krankheitsbehandlung table through a new adapter and rebinds the grid to
    ''' it. Load, insert, update and delete all call this, so every change is followed by a full
    ''' re-read. Column widths, alignments and headers are applied only when FillTable returns True.
    ''' On False, the grid keeps its previous data source.
    ''' </summary>
    Private Sub FillKrankheitsbehandlung(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle,
                                         ConflictOption.CompareAllSearchableValues,
                                         False, Alle,
                                         IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable() = True Then
            BindingSourceKrankheitsbehandlung.DataSource = mTA.BindingSource
            DGVKrankheitsBehandlung.DataSource = BindingSourceKrankheitsbehandlung
            With DGVKrankheitsBehandlung
                .Columns.Item("ID").Visible = False
                .Columns.Item("Krankheit").Width = 100
                .Columns.Item("Menge").Width = 50
                .Columns.Item("Menge").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns.Item("Menge").HeaderText = lblMenge.Text
                .Columns.Item("Mengeneinheit").Width = 70
                .Columns.Item("Mengeneinheit").HeaderText = Terms.GetTerm("me")
                .Columns.Item("Datum").Width = 70
                .Columns.Item("Datum").HeaderText = lblDatum.Text
                .Columns.Item("WartezeitTage").Width = 55
                .Columns.Item("WartezeitTage").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns.Item("WartezeitTage").HeaderText = lblWartezeit.Text
                .Columns.Item("KostenJe1000").Width = 70
                .Columns.Item("KostenJe1000").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ' "c2" displays the cost as currency with two decimals in the current culture.
                .Columns.Item("KostenJe1000").DefaultCellStyle.Format = "c2"
                .Columns.Item("KostenJe1000").HeaderText = Terms.GetTerm("meje")
                .Columns.Item("meldepflichtig").Visible = False
                .Columns.Item("Bemerkung").HeaderText = lblBemerkung.Text
                .Columns.Item("Krankheit").HeaderText = lblKrankheit.Text
                .Columns.Item("Medikament").HeaderText = lblMedikament.Text


                .RowHeadersWidth = 30
            End With


            ' Reading the saved layout comes after the default widths and headers. Whatever the
            ' file applies therefore takes effect on top of them.
            myDGVSettingsKB.ReadDGVSettings(myDGVSettingsKB.GetBaseDirectory & "tableKrankheitsbehandlung.xml")
        End If

        ' The bound textbox shows the raw column value after a refill. The `> ""` string
        ' comparison is True for any non-empty text, and the value is then reformatted as
        ' currency. For example, 16 becomes "16,00 €" in a German culture.
        If txtKostenJe1000.Text > "" Then
            txtKostenJe1000.Text = CDec(txtKostenJe1000.Text).ToString("C")
        End If

        ' Status text is the row count, two spaces and the table term. With 12 rows, it reads "12
        ' " followed by that term.
        ToolStripStatusLabel1.Text = BindingSourceKrankheitsbehandlung.Count & "  " & Terms.GetTerm("krankheitsbehandlung")

    End Sub
    ''' <summary>
    ''' Same pattern as FillKrankheitsbehandlung, for the Krankheiten table. Only the ID, Krankheit
    ''' and meldepflichtig columns get settings here.
    ''' </summary>
    Private Sub FillKrankheit(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle,
                                         ConflictOption.CompareAllSearchableValues,
                                         False, Alle,
                                         IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable() = True Then
            BindingSourceKrankheiten.DataSource = mTA.BindingSource
            DGVKrankheiten.DataSource = BindingSourceKrankheiten
            With DGVKrankheiten
                .Columns.Item("ID").Visible = False
                .Columns.Item("Krankheit").Width = 180
                .Columns.Item("Krankheit").HeaderText = lblKrankheit.Text
                .Columns.Item("meldepflichtig").Visible = False
                .RowHeadersWidth = 30
            End With
            myDGVSettingsK.ReadDGVSettings(myDGVSettingsK.GetBaseDirectory & "tableKrankheiten.xml")
        End If
    End Sub

    ''' <summary>
    ''' Each field is cleared before it is bound. A control property cannot be bound twice, so this
    ''' lets the method be called again without error. The bindings point at the BindingSource, so
    ''' they follow its current row and survive each FillKrankheitsbehandlung rebind. Formatting is
    ''' enabled on every binding.
    ''' </summary>
    Private Sub Daten_Anbinden_Textfelder()

        txtDatum.DataBindings.Clear()
        txtDatum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceKrankheitsbehandlung, "Datum", True))
        txtKrankheit.DataBindings.Clear()
        txtKrankheit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceKrankheitsbehandlung, "Krankheit", True))
        txtMedikament.DataBindings.Clear()
        txtMedikament.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceKrankheitsbehandlung, "Medikament", True))
        txtWartezeit.DataBindings.Clear()
        txtWartezeit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceKrankheitsbehandlung, "WartezeitTage", True))
        txtMengeneinheit.DataBindings.Clear()
        txtMengeneinheit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceKrankheitsbehandlung, "Mengeneinheit", True))
        txtKostenJe1000.DataBindings.Clear()
        txtKostenJe1000.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceKrankheitsbehandlung, "KostenJe1000", True))
        txtMenge.DataBindings.Clear()
        txtMenge.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceKrankheitsbehandlung, "Menge", True))
        txtBemerkung.DataBindings.Clear()
        txtBemerkung.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceKrankheitsbehandlung, "Bemerkung", True))

    End Sub

#End Region

    ''' <summary>
    ''' These label texts are reused later as grid column headers, so this must run before the Fill
    ''' methods.
    ''' </summary>
    Private Sub Set_Labels()
        lblKrankheit.Text = Terms.GetTerm("krankheit")
        lblMedikament.Text = Terms.GetTerm("medikament")
        lblMenge.Text = Terms.GetTerm("menge")
        lblMengeneinheit.Text = Terms.GetTerm("mengeneinheit")
        lblBemerkung.Text = Terms.GetTerm("bemerkung")
        lblWartezeit.Text = Terms.GetTerm("wartezeit")
        lblKostenEinheit.Text = Terms.GetTerm("kosteneinheit")
        lblDatum.Text = Terms.GetTerm("datum")
        BoxEingabe.Text = Terms.GetTerm("krankheit")
        BoxKrankheiten.Text = Terms.GetTerm("krankheitsarten")
        BoxKrankheitsbehandlung.Text = Terms.GetTerm("krankheitsbehandlung")

    End Sub

#Region "Textfelder leeren und zu Beginn ausblenden"

    ''' <summary>
    ''' Shows the entry field and sets NEU. The next TSSave then inserts txtKrankheitA as a new
    ''' disease instead of renaming the current one.
    ''' </summary>
    Private Sub Textfelder_leeren_Krankheit()
        txtKrankheitA.Text = ""
        txtKrankheitA.Visible = True
        lblKrankheitA.Visible = True
        NEU = True
    End Sub

    Private Sub Textfeld_Krankheit_aus()
        txtKrankheitA.Visible = False
        lblKrankheitA.Visible = False
    End Sub

    ''' <summary>
    ''' Prepares a new treatment: the fields are emptied, the date defaults to today and
    ''' NEUEBEHANDLUNG is set. Defaults for the remaining empty fields are filled in only when
    ''' TSSaveB saves.
    ''' </summary>
    Private Sub Textfelder_leeren_Krankheitsbehandlung()
        txtKrankheit.Text = ""
        txtMedikament.Text = ""
        txtMenge.Text = ""
        txtMengeneinheit.Text = ""
        txtBemerkung.Text = ""
        txtWartezeit.Text = ""
        txtKostenJe1000.Text = ""
        ' Date.Today is converted implicitly to text in the current culture's short date format.
        txtDatum.Text = Date.Today
        NEUEBEHANDLUNG = True
        Text_Check(Me.Controls, NEUEBEHANDLUNG)
    End Sub

#End Region

    ''' <summary>
    ''' Takes each textbox's MaxLength from the Krankheitsbehandlung column lengths reported by the
    ''' OLE DB schema.
    ''' </summary>
    Private Sub SetMaxLength_Textfelder()
        Dim dtt As DataTable
        Dim csRestrictions(3) As String
        Dim colName As String
        Dim Zeile As Integer

        conn.Open()

        ' The four restriction slots are catalog, schema, table and column. Only the table name is
        ' restricted, so one schema row comes back per column.
        csRestrictions = New String() {Nothing, Nothing, "Krankheitsbehandlung", Nothing}
        dtt = conn.GetSchema("Columns", csRestrictions)

        ' An exception on any row, for example a length value that CInt cannot convert, ends the
        ' whole loop. The Catch swallows it, so textboxes for columns later in the schema order
        ' keep their default MaxLength. The connection is still closed afterwards.
        Try
            For Zeile = 0 To dtt.Rows.Count - 1
                colName = dtt.Rows(Zeile).Item("COLUMN_NAME").ToString

                Select Case colName
                    Case "Krankheit"
                        txtKrankheit.MaxLength = CInt(dtt.Rows(Zeile).Item(modVariablen.Charakt))
                    Case "Medikament"
                        txtMedikament.MaxLength = CInt(dtt.Rows(Zeile).Item(modVariablen.Charakt))
                    Case "Menge"
                        txtMenge.MaxLength = CInt(dtt.Rows(Zeile).Item(modVariablen.Charakt))
                    Case "Mengeneinheit"
                        txtMengeneinheit.MaxLength = CInt(dtt.Rows(Zeile).Item(modVariablen.Charakt))
                    Case "Bemerkung"
                        txtBemerkung.MaxLength = CInt(dtt.Rows(Zeile).Item(modVariablen.Charakt))
                    Case "Datum"
                        txtDatum.MaxLength = CInt(dtt.Rows(Zeile).Item(modVariablen.Charakt))
                End Select

            Next Zeile
        Catch ex As Exception
        End Try
        conn.Close()

    End Sub

#Region "Auswahl Toolstrip - Buttons"

    ''' <summary>
    ''' One handler serves every toolstrip button and dispatches on the late-bound sender.name.
    ''' Buttons ending in B act on the treatments table; the others act on the diseases table or the
    ''' whole form. Both save buttons go to the _Neu_anlegen methods, which choose between insert
    ''' and update from the NEU flags.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                        Handles TSNeu.Click, TSSave.Click, TSCancel.Click,
                        TSPrint.Click, TSNeuB.Click,
                        TSSaveB.Click, TSCancelB.Click, TSPrintB.Click,
                        TSFirstB.Click, TSBackB.Click, TSNextB.Click, TSLastB.Click,
                        TSEinstellung.Click, TSHelp.Click, TSExit.Click

        Select Case sender.name

            Case "TSNeu"
                Textfelder_leeren_Krankheit()
            Case "TSSave"
                Krankheit_Neu_anlegen()
            Case "TSCancel"
                Krankheit_löschen()
            Case "TSPrint"
                Drucken_Krankheiten()
            Case "TSNeuB"
                Textfelder_leeren_Krankheitsbehandlung()
            Case "TSSaveB"
                Krankheitsbehandlung_Neu_anlegen()
            Case "TSCancelB"
                Krankheitsbehandlung_löschen()
            Case "TSPrintB"
                Drucken_Krankheitsbehandlung()
            Case "TSFirstB"
                BindingSourceKrankheitsbehandlung.MoveFirst()
            Case "TSBackB"
                BindingSourceKrankheitsbehandlung.MovePrevious()
            Case "TSNextB"
                BindingSourceKrankheitsbehandlung.MoveNext()
            Case "TSLastB"
                BindingSourceKrankheitsbehandlung.MoveLast()
            Case "TSEinstellung"
                frmEinstellungen.Show()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
        End Select

    End Sub

    Private Sub Set_Toolbar_Tooltipps()

        ' Each tooltip is ToolInfo, then the looked-up term, then a line feed and a space. The
        ' button caption is looked up separately.
        TSNeu.ToolTipText = ToolInfo & Terms.GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = Terms.GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippsave") & vbLf & " "
        TSSave.Text = Terms.GetTerm("save")
        TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = Terms.GetTerm("delete")
        TSPrint.ToolTipText = ToolInfo & Terms.GetTerm("print") & vbLf & " "
        TSPrint.Text = Terms.GetTerm("print")

        TSNeuB.ToolTipText = ToolInfo & Terms.GetTerm("medikamentnneu") & vbLf & " "
        TSNeuB.Text = Terms.GetTerm("neu")
        TSSaveB.ToolTipText = ToolInfo & Terms.GetTerm("save") & vbLf & " "
        TSSaveB.Text = Terms.GetTerm("save")
        TSCancelB.ToolTipText = ToolInfo & Terms.GetTerm("medkikamentlöschen") & vbLf & " "
        TSCancelB.Text = Terms.GetTerm("delete")
        TSPrintB.ToolTipText = ToolInfo & Terms.GetTerm("medikamentdrucken") & vbLf & " "
        TSPrintB.Text = Terms.GetTerm("print")

        TSFirstB.ToolTipText = ToolInfo & Terms.GetTerm("tippFirst") & vbLf & " "
        TSFirstB.Text = Terms.GetTerm("first")
        TSBackB.ToolTipText = ToolInfo & Terms.GetTerm("tippBack") & vbLf & " "
        TSBackB.Text = Terms.GetTerm("Back")
        TSNextB.ToolTipText = ToolInfo & Terms.GetTerm("tippNext") & vbLf & " "
        TSNextB.Text = Terms.GetTerm("Next")
        TSLastB.ToolTipText = ToolInfo & Terms.GetTerm("tippLast") & vbLf & " "
        TSLastB.Text = Terms.GetTerm("Last")
        TSEinstellung.ToolTipText = ToolInfo & Terms.GetTerm("optionen") & vbLf & " "
        TSEinstellung.Text = Terms.GetTerm("optionen")
        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & vbLf & " "
        TSExit.Text = Terms.GetTerm("exit")

    End Sub

#End Region

#Region "Toolstrip Buttons sperren oder freigeben"

    Private Sub Control_Delete__Medi_Button(ByVal modi As Boolean)
        TSCancelB.Enabled = modi

    End Sub

    Private Sub Control_Delete_Button(ByVal modi As Boolean)
        TSCancel.Enabled = modi

    End Sub

#End Region

    ''' <summary>
    ''' txtKrankheit is a ComboBox. Its Text is bound to the treatment's Krankheit column, while its
    ''' list comes from a separate copy of the Krankheiten table. Picking an entry therefore moves
    ''' BindingSourceKrank, not the diseases grid. DisplayMember and ValueMember are both Krankheit,
    ''' so the treatment stores the disease name, not its ID.
    ''' </summary>
    Private Sub Combo_Einlesen_Krankheit()
        Dim CMBKrankheit As ComboBox = Me.txtKrankheit

        GetKrankheiten("Krankheiten", "", "", False)
        CMBKrankheit.DataSource = BindingSourceKrank
        CMBKrankheit.DisplayMember = "Krankheit"
        CMBKrankheit.ValueMember = "Krankheit"
    End Sub
    ''' <summary>
    ''' Loads a table into BindingSourceKrank only, with no grid set-up. It also replaces mTA.
    ''' </summary>
    Private Sub GetKrankheiten(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        If mTA.FillTable() = True Then
            BindingSourceKrank.DataSource = mTA.BindingSource
        End If
    End Sub

#Region "Adding new Records Krankheitsbehandlung"

    ''' <summary>
    ''' Outside new-entry mode this delegates to the update path. In new-entry mode, a missing
    ''' Medikament aborts with a message and leaves NEUEBEHANDLUNG set, so the next save tries the
    ''' insert again.
    ''' </summary>
    Private Sub Krankheitsbehandlung_Neu_anlegen()

        If NEUEBEHANDLUNG = False Then
            Krankheitsbehandlung_Updaten()
        Else

            ' An empty waiting time is saved as 14 days.
            If txtWartezeit.Text = "" Then txtWartezeit.Text = "14"

            If txtMedikament.Text = "" Then
                msg = Terms.GetMessage("msgneuesvolk")
                msgTopp = Terms.GetTerm("achtung")
                MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtMedikament.Focus()
                Exit Sub
            End If

            If txtMenge.Text = "" Then txtMenge.Text = "1"
            ' Both statements after the colon belong to the If. An empty unit therefore becomes
            ' "ml" and also overwrites Menge with "1000", even if the user typed an amount. For
            ' example, Menge 5 with no unit is saved as 1000 ml.
            If txtMengeneinheit.Text = "" Then txtMengeneinheit.Text = "ml" : txtMenge.Text = "1000"
            If txtKostenJe1000.Text = "" Then txtKostenJe1000.Text = "1"

            Call Make_My_New_ID()

            ' Every value is written inside quotes. Menge stays as typed when IsNumeric accepts
            ' it. Otherwise Val keeps only the leading number, so "12abc" becomes "12". The
            ' waiting time always goes through Val, so "14 Tage" is stored as 14.
            SQL = "INSERT INTO Krankheitsbehandlung (ID,Krankheit,Medikament,Menge,Mengeneinheit,Bemerkung,WartezeitTage,KostenJe1000,Datum) VALUES ('" _
                                                     & MyNewID & "', '" _
                                                     & Hochkomma(txtKrankheit.Text) & "', '" _
                                                     & Hochkomma(txtMedikament.Text) & "', '" _
                                                     & If(IsNumeric(txtMenge.Text), txtMenge.Text, CStr(Val(txtMenge.Text))) & "', '" _
                                                     & Hochkomma(txtMengeneinheit.Text) & "', '" _
                                                     & Hochkomma(txtBemerkung.Text) & "', '" _
                                                     & Val(txtWartezeit.Text) & "', '" _
                                                     & Hochkomma(txtKostenJe1000.Text) & "', '" _
                                                     & Hochkomma(txtDatum.Text) & "')"

            Debug.Print(SQL)
            execNQuery(SQL)
            ' Reload the table and move to its last row, so the grid shows the list end after the
            ' insert.
            FillKrankheitsbehandlung("Krankheitsbehandlung", "", "", False)
            BindingSourceKrankheitsbehandlung.MoveLast()
            NEUEBEHANDLUNG = False
            Text_Check(Me.Controls, NEUEBEHANDLUNG)
        End If

    End Sub
#End Region

#Region "Updaten der Table Krankheitsbehandlung"

    ''' <summary>
    ''' Writes the edited fields back to the row that is current in the treatment binding source.
    ''' MerkID is shared module state and is overwritten by each update or delete. Unlike the insert
    ''' path, no defaults are filled in here.
    ''' </summary>
    Private Sub Krankheitsbehandlung_Updaten()

        Dim CurInventarView As Object = BindingSourceKrankheitsbehandlung.Current


        MerkID = CurInventarView("ID")

        Dim bemerkung, datum, krankheit, medikament, menge, mengeneinheit, wartezeit, kostenje1000 As String


        krankheit = Hochkomma(txtKrankheit.Text)
        medikament = Hochkomma(txtMedikament.Text)
        menge = Hochkomma(txtMenge.Text)
        mengeneinheit = Hochkomma(txtMengeneinheit.Text)
        bemerkung = Hochkomma(txtBemerkung.Text)
        wartezeit = Hochkomma(txtWartezeit.Text)
        ' nach der Auswahl einer Zeile steht im Feld Währungstext ("16,00 €"), die Spalte bekommt die Zahl
        kostenje1000 = If(IsNumeric(txtKostenJe1000.Text), CStr(CDec(txtKostenJe1000.Text)), Hochkomma(txtKostenJe1000.Text))
        datum = Hochkomma(txtDatum.Text)


        SQL = "UPDATE Krankheitsbehandlung SET Krankheit= '" & krankheit & "', " _
                                              & "Medikament= '" & medikament & "'," _
                                              & "Menge= '" & menge & "'," _
                                              & "Mengeneinheit= '" & mengeneinheit & "'," _
                                              & "Bemerkung= '" & bemerkung & "'," _
                                              & "WartezeitTage= '" & wartezeit & "'," _
                                              & "KostenJe1000= '" & kostenje1000 & "'," _
                                              & "Datum= '" & datum & "'" _
                                              & " WHERE ID = " & MerkID

        Debug.Print(SQL)

        execNQuery(SQL)
        ' The flag is reset before the refill. The following Text_Check call then gets False, the
        ' same value used after an insert.
        NEUEBEHANDLUNG = False
        FillKrankheitsbehandlung("Krankheitsbehandlung", "", "", False)

        Text_Check(Me.Controls, NEUEBEHANDLUNG)

    End Sub
#End Region

#Region "Löschen der Table Krankheitsbehandlung"

    ''' <summary>
    ''' Deletes the current treatment after a Yes/No confirmation. An ID whose Val is 0 shows the
    ''' "choose a position" message instead. The statement is built first but runs only on Yes, and
    ''' the refill follows only then.
    ''' </summary>
    Private Sub Krankheitsbehandlung_löschen()

        msgTopp = Terms.GetMessage("msgpositioncancel")
        msg = Terms.GetMessage("msgposistionwaehlen")

        Dim CurInventarView As Object = BindingSourceKrankheitsbehandlung.Current

        MerkID = CurInventarView("ID")

        If Val(MerkID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        SQL = "DELETE FROM Krankheitsbehandlung" _
                    & " WHERE ID = " & MerkID

        ' The confirmation text shows grid cells 1 and 2 of the current row, by position.
        ' Reordering the grid columns changes what this dialog displays.
        msg = Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & DGVKrankheitsBehandlung.CurrentRow.Cells(1).Value.ToString & vbLf & DGVKrankheitsBehandlung.CurrentRow.Cells(2).Value.ToString


        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            execNQuery(SQL)
            FillKrankheitsbehandlung("Krankheitsbehandlung", "", "", False)
        Else
            Exit Sub
        End If

    End Sub

#End Region

#Region "Adding new Records  Krankheit"

    ''' <summary>
    ''' In new mode, an empty txtKrankheitA cancels the entry: the field is hidden and NEU is
    ''' cleared without inserting anything. Outside new mode, the current disease is renamed to the
    ''' text in txtKrankheitA, which is bound to that row.
    ''' </summary>
    Private Sub Krankheit_Neu_anlegen()

        If NEU = False Then
            Krankheit_Updaten()
        Else

            If txtKrankheitA.Text = "" Then
                Textfeld_Krankheit_aus()
                NEU = False
            Else
                Call Make_My_New_ID()

                SQL = "INSERT INTO Krankheiten (ID,Krankheit) VALUES ('" _
                                                         & MyNewID & "', '" _
                                                         & Hochkomma(txtKrankheitA.Text) & "')"

                execNQuery(SQL)
                FillKrankheit("Krankheiten", "", "", False)
                ' After the refill, move to the last disease and hide the entry field again. This
                ' closes new mode.
                BindingSourceKrankheiten.MoveLast()
                Textfeld_Krankheit_aus()
                NEU = False
            End If

        End If
    End Sub

#End Region
#Region "Updaten der Table"

    ''' <summary>
    ''' Renames the current Krankheiten row by ID using the text in txtKrankheitA, then reloads the
    ''' grid.
    ''' </summary>
    Private Sub Krankheit_Updaten()

        Dim CurInventarView As Object = BindingSourceKrankheiten.Current

        MerkID = CurInventarView("ID")


        SQL = "UPDATE Krankheiten SET Krankheit= '" & Hochkomma(txtKrankheitA.Text) & "'" _
                                       & " WHERE ID = " & MerkID

        execNQuery(SQL)
        NEU = False

        FillKrankheit("Krankheiten", "", "", False)

    End Sub
#End Region

#Region "Löschen der Table"

    ''' <summary>
    ''' Same confirm-then-delete flow as Krankheitsbehandlung_löschen. The confirmation shows only
    ''' grid cell 1 of the current row.
    ''' </summary>
    Private Sub Krankheit_löschen()

        Dim CurInventarView As Object = BindingSourceKrankheiten.Current


        MerkID = CurInventarView("ID")

        msgTopp = Terms.GetMessage("msgpositioncancel")
        msg = Terms.GetMessage("msgposistionwaehlen")

        If Val(MerkID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If


        SQL = "DELETE FROM Krankheiten" _
             & " WHERE ID = " & MerkID

        msg = Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & DGVKrankheiten.CurrentRow.Cells(1).Value.ToString


        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            execNQuery(SQL)
            FillKrankheit("Krankheiten", "", "", False)
        Else
            Exit Sub
        End If

    End Sub

#End Region

#Region "Drucken "

    ''' <summary>
    ''' Print jobs are described through shared module variables. This overwrites the same SQL
    ''' variable the save methods use. DruckAusrichtung is False for diseases and True for
    ''' treatments.
    ''' </summary>
    Private Sub Drucken_Krankheiten()
        DruckAusrichtung = False
        SQL = "Select * from Krankheiten"
        DruckTabelle = "Krankheiten"
        DruckReport = "Report_Krankheiten.rdlc"

        frmDrucken.Show()
    End Sub

    Private Sub Drucken_Krankheitsbehandlung()
        DruckAusrichtung = True
        SQL = "Select * from Krankheitsbehandlung"
        DruckTabelle = "Krankheitsbehandlung"
        DruckReport = "Report_Krankheitsbehandlung.rdlc"

        frmDrucken.Show()
    End Sub

#End Region

#Region "Events"

    ''' <summary>
    ''' A click in either grid is the only thing that enables the matching delete button.
    ''' </summary>
    Private Sub DGVKrankheitsBehandlung_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVKrankheitsBehandlung.CellClick
        Control_Delete__Medi_Button(True)

    End Sub

    Private Sub DGVKrankheiten_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVKrankheiten.CellClick
        Control_Delete_Button(True)
    End Sub

    ''' <summary>
    ''' Moving through the treatments grid leaves the raw number in the bound cost field. This
    ''' reformats it as currency, for example 16 becomes "16,00 €". If the text cannot be converted,
    ''' the Try leaves it unchanged.
    ''' </summary>
    Private Sub DGVKrankheitsBehandlung_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVKrankheitsBehandlung.SelectionChanged

        Try
            txtKostenJe1000.Text = CDec(txtKostenJe1000.Text).ToString("C")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On focus, the currency text is replaced by the raw column value, so "16,00 €" becomes 16
    ''' again for editing. The value is read late-bound from the current row.
    ''' </summary>
    Private Sub txtKostenJe1000_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKostenJe1000.GotFocus
        txtKostenJe1000.Text = BindingSourceKrankheitsbehandlung.Current(("KostenJe1000"))
    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("krankheiten.htm")
    End Sub

    ''' <summary>
    ''' F1 opens the same help topic as the TSHelp button.
    ''' </summary>
    Private Sub frmKrankheiten_KeyDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim ShiftKey As Short = eventArgs.KeyData \ &H10000
        Select Case KeyCode
            Case System.Windows.Forms.Keys.F1 ' F1
                KeyCode = 0
                HTMLHelp_ShowTopic("krankheiten.htm")
        End Select
    End Sub

    Private Sub frmKrankheiten_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False    ' Mono: die Prüfung der gebundenen Felder ("19,50 €", leere Wartezeit) bricht das Schließen sonst ab
        ' The layouts are written to the same file names the Fill methods read, so column settings
        ' carry over to the next opening.
        myDGVSettingsK.WriteDGVSettings(myDGVSettingsK.GetBaseDirectory & "tableKrankheiten.xml")
        myDGVSettingsKB.WriteDGVSettings(myDGVSettingsKB.GetBaseDirectory & "tableKrankheitsbehandlung.xml")
        CloseMyConnect()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

#End Region

End Class
