''' <summary>
''' Lets the user book a new cash-book (Kasse) position or edit the one selected in the grid of
''' frmKasseMain, depending on the shared flag KasseÄndernModus. Load binds own address data,
''' settings and the account list through clsDbIO table adapters, then sets labels, the default
''' account, the VAT state and the new/edit look, in that order, because labels and VAT rates read
''' BindingSourceMyAdress and the default account reads BindingSourceEinstellungen. The chosen
''' account's Belegart decides whether the expense or the income field is shown, and each amount
''' change recomputes the VAT into MWSTwert from MwstSatzA. Saving runs a parameterised INSERT or
''' UPDATE on Kasse through ExecParamQuery and refreshes the main list, optionally adding an
''' Inventar row for expenses.
''' </summary>
Public Class frmkasseBuchen

    ''' <summary>
    ''' Used only by ExecParamQuery, which opens and closes it around each command; all reads go
    ''' through mCnn or adapters instead.
    ''' </summary>
    Private conn As New OleDb.OleDbConnection(mCnnStr)
    Private la As OleDb.OleDbDataAdapter = Nothing
    Private STRBefehl As String
    Private STRBefehl1 As String
    Private da As OleDb.OleDbDataAdapter = Nothing
    ''' <summary>
    ''' Each Get_ loader replaces this with a new adapter, so after Load it refers to the last one
    ''' filled (Konten); the binding sources keep their own references.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    '___________Variablen__________________
    Dim MWSTwert As Single


    Private Sub frmkasseBuchen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' txtDatum_TextChanged takes characters 7 to 10 of this text as the year, so the year must
        ' stay at that position in the format.
        txtDatum.Format = DateTimePickerFormat.Custom
        txtDatum.CustomFormat = "dd.MM.yyyy"

        ' Stays hidden until CheckZahlungsArt finds an expense account while not in edit mode.
        chkInventar.Visible = False
        chkInventar.CheckState = CheckState.Unchecked

        'Kassenposition aus Hauptmaske  übernehmen.
        Try

            ' The grid row is loaded into BindingSourceKasse before Änderungsmodus_EinAus copies
            ' it into the fields; if there is no current row the exception is swallowed and those
            ' fields fall back to their defaults.
            If KasseÄndernModus = True  Then

                'Merken der ID der Kassenposition 
                MerkID = frmKasseMain.DGVKasse.CurrentRow.Cells("ID").Value.ToString

                'ID an Prozedur übergeben und einlesen der einzelnen 
                'Felder in die Tabelle


                Get_Kassen_Position(MerkID)
            End If
        Catch ex As Exception

        End Try


        ' MyAdress must be bound before Set_Labels and Mwst_prüfen read the VAT rates, and
        ' Einstellungen before Get_KontoBuchung_Vorgabe reads the default account.
        Get_MeineDaten("MyAdress", "", "", Nothing)

        Get_Einstellungen("Einstellungen", "", "", Nothing)


        Set_Labels()

        Get_Konten("Konten", "", "", Nothing)

        ' This clears both amounts even in edit mode, so the edit fields are only refilled
        ' afterwards, when Änderungsmodus_EinAus runs at the end.
        Eingabemaske_löschen()
        ' Setting the combo text here fires ComboBoxKonto_TextChanged, which writes the account
        ' back into Einstellungen as the default.
        Get_KontoBuchung_Vorgabe()
        Mwst_prüfen()


        '____Buttons__________
        Änderungsmodus_EinAus(KasseÄndernModus)
        Set_Toolbar_Tooltipps()


        txtBuchtext.Focus()

    End Sub

    ''' <summary>
    ''' Builds a one-row query for the given ID and binds the result to BindingSourceKasse; if no
    ''' row has that ID the table is empty, Current is Nothing and every read in
    ''' Änderungsmodus_EinAus falls to its default.
    ''' </summary>
    Private Sub Get_Kassen_Position(ByVal PosiID As Integer)
        ' Aufruf in  Load_frmKasseBuchen

        la = New OleDb.OleDbDataAdapter("select * from Kasse  WHERE ID = " & PosiID, mCnnStr)


        mCnn.Open()

        Dim dt As DataTable
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Kasse")
        Finally
            mCnn.Close()
        End Try

        dt = ds.Tables("Kasse")
        BindingSourceKasse.DataSource = dt

    End Sub
    ''' <summary>
    ''' True gives the edit look: orange, both amount fields shown and filled from
    ''' BindingSourceKasse.Current, and the New button disabled. False gives the new-entry caption
    ''' and colour and enables New. Each field has its own Try, so one missing or null column resets
    ''' only that field, to "0", "-", today or "?".
    ''' </summary>
    Private Sub Änderungsmodus_EinAus(ByVal EinAus As Boolean)
        If EinAus = True Then
            Me.Text = GetMenuCaption("mnukasse") & " " & GetTerm("change")
            Me.BackColor = System.Drawing.Color.Orange
            TStrip1.BackColor = System.Drawing.Color.Orange
            lblAusgabe.Visible = True
            lblEinnahme.Visible = True
            ' Both fields are shown whatever the account's Belegart, so in edit mode
            ' MWST_Berechnen handles both and the income result is written last.
            txtAusgabebetrag.Visible = True
            txtEinnahmebetrag.Visible = True

            Try
                txtAusgabebetrag.Text = BindingSourceKasse.Current("Ausgabebetrag")
            Catch ex As Exception
                txtAusgabebetrag.Text = "0"
            End Try
            Try
                txtEinnahmebetrag.Text = BindingSourceKasse.Current("Einnahmebetrag")
            Catch ex As Exception
                txtEinnahmebetrag.Text = "0"
            End Try
            Try
                txtBuchtext.Text = BindingSourceKasse.Current("Buchtext")
            Catch ex As Exception
                txtBuchtext.Text = "0"
            End Try
            Try
                txtBeleg.Text = BindingSourceKasse.Current("Beleg")
            Catch ex As Exception
                txtBeleg.Text = "-"
            End Try
            Try
                txtDatum.Text = BindingSourceKasse.Current("Datum")
            Catch ex As Exception
                txtDatum.Value = Date.Today
            End Try
            Try
                txtKonto.Text = BindingSourceKasse.Current("Konto")
            Catch ex As Exception
                txtKonto.Text = "?"
            End Try
            Try
                ' Changing the combo text here also fires ComboBoxKonto_TextChanged, which stores
                ' this account as the default in Einstellungen.
                ComboBoxKonto.Text = BindingSourceKasse.Current("Bezeichnung")
            Catch ex As Exception
                ComboBoxKonto.Text = "?"
            End Try

            Control_Neu_Button(False)

        Else
            Me.Text = GetMenuCaption("mnukasseneuepos")
            Me.BackColor = System.Drawing.Color.LemonChiffon
            Control_Neu_Button(True)
        End If

    End Sub
    ''' <summary>
    ''' One handler serves all five toolbar buttons and dispatches on the late-bound control name,
    ''' so renaming a button in the designer silently stops its case from matching.
    ''' </summary>
    Private Sub TSNeu_Click(sender As Object, e As EventArgs) Handles TSNeu.Click, TSSave.Click,
        TSHelp.Click, TSExit.Click, TSKonten.Click

        Select Case sender.name
            Case "TSNeu"
                Eingabemaske_löschen()

            Case "TSSave"
                Speichern_Neue_Kassenposition()

            Case "TSKonten"
                frmKasseKonten.ShowDialog()
                ' Reloading after the dialog picks up added or changed accounts and rebuilds the
                ' combo and text bindings.
                Get_Konten("Konten", "", "", Nothing)

            Case "TSHelp"
                Hilfe_aufrufen()

            Case "TSExit"
                Me.Close()

        End Select

    End Sub

    Private Sub Set_Toolbar_Tooltipps()
        ' Every tooltip is the ToolInfo prefix plus the translated hint, followed by a line feed
        ' and a space.
        TSNeu.ToolTipText = ToolInfo & GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSave.Text = GetTerm("save")
        TSKonten.ToolTipText = ToolInfo & GetTerm("kontenplan") & vbLf & " "
        TSKonten.Text = GetTerm("kontenplan")
        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")
    End Sub
    Private Sub Control_Neu_Button(ByVal modi As Boolean)
        TSNeu.Enabled = modi

    End Sub
    Private Sub Control_Save_Button(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub
    ''' <summary>
    ''' Reads the VAT switch from the user registry; the default "1" and the If() fallback both make
    ''' a missing value count as on. When on, it shows the VAT controls and takes MwstSatzA from
    ''' whichever radio is checked; with no radio checked, MwstSatzA keeps its old value. It never
    ''' recomputes the amount itself.
    ''' </summary>
    Private Sub Mwst_prüfen()
        'Variablen MwstSatz nach Auswahl zuweisen

        '#### prüft, ob berechnet werden soll.

        Dim MwstAktiv As Short = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Mwst", "1"), "1")

        ' Any stored value other than 1, such as the 0 written by chkMwst_CheckedChanged, hides
        ' all VAT controls.
        If MwstAktiv = 1 Then
            ' If the state actually changes, this fires chkMwst_CheckedChanged, which writes the
            ' registry and calls this method again; the second pass finds the state already set,
            ' so the recursion stops there.
            chkMwst.CheckState = CheckState.Checked
            lblMWSt.Visible = True
            txtMWSt.Visible = True
            radioMWSTnormal.Visible = True
            radioMWSTreduziert.Visible = True
            radioMWSTreduziert3.Visible = True

            If radioMWSTnormal.Checked = True Then
                'Mehrwertsteuer aus Tabelle Einstellungen übernehmen 
                'normal
                MwstSatzA = BindingSourceMyAdress.Current("MWSt")

            ElseIf radioMWSTreduziert.Checked = True Then
                'Mehrwertsteuer aus Tabelle Einstellungen übernehmen 
                'reduziert
                MwstSatzA = BindingSourceMyAdress.Current("MWStReduziert")

            ElseIf radioMWSTreduziert3.Checked = True Then
                'Mehrwertsteuer aus Tabelle Einstellungen übernehmen 
                'reduziert
                MwstSatzA = BindingSourceMyAdress.Current("MWST3")

            End If
        Else
            chkMwst.CheckState = CheckState.Unchecked
            lblMWSt.Visible = False
            txtMWSt.Visible = False
            radioMWSTnormal.Visible = False
            radioMWSTreduziert.Visible = False
            radioMWSTreduziert3.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' The rate is set from the clicked radio, Mwst_prüfen then reads the same rate again from the
    ''' checked radio, and the amount is recomputed with it.
    ''' </summary>
    Private Sub radioMWSTnormal_Click(sender As Object, e As EventArgs) Handles radioMWSTnormal.Click
        'Normaler MWST
        MwstSatzA = BindingSourceMyAdress.Current("MWSt")
        Mwst_prüfen()
        MWST_Berechnen()
    End Sub
    Private Sub radioMWSTreduziert_Click(sender As Object, e As EventArgs) Handles radioMWSTreduziert.Click
        'reduzierter MWST
        MwstSatzA = BindingSourceMyAdress.Current("MWStReduziert")
        Mwst_prüfen()
        MWST_Berechnen()
    End Sub
    ''' <summary>
    ''' Despite its name, this handles Click, like the other two radios.
    ''' </summary>
    Private Sub radioMWSTreduziert3_CheckedChanged(sender As Object, e As EventArgs) Handles radioMWSTreduziert3.Click
        'reduzierter MWST
        MwstSatzA = BindingSourceMyAdress.Current("MWST3")
        Mwst_prüfen()
        MWST_Berechnen()
    End Sub

    ''' <summary>
    ''' Recomputes the VAT for each visible amount field, first writing "0" into an empty one; the
    ''' amount handlers skip "0", so only this method computes it. When both fields are visible in
    ''' edit mode, the income result overwrites the expense result in MWSTwert and txtMWSt.
    ''' </summary>
    Private Sub MWST_Berechnen()
        If txtAusgabebetrag.Visible = True Then
            If txtAusgabebetrag.Text = "" Then txtAusgabebetrag.Text = "0"
            MWSTwert = MehrwertSt(txtAusgabebetrag.Text, MwstSatzA)
            txtMWSt.Text = CType(MWSTwert, Decimal).ToString("c")
        End If
        If txtEinnahmebetrag.Visible = True Then
            If txtEinnahmebetrag.Text = "" Then txtEinnahmebetrag.Text = "0"
            MWSTwert = MehrwertSt(txtEinnahmebetrag.Text, MwstSatzA)
            txtMWSt.Text = CType(MWSTwert, Decimal).ToString("c")
        End If
    End Sub

    ''' <summary>
    ''' Same loading pattern as the other Get_ loaders: an adapter using CompareAllSearchableValues
    ''' for concurrency, filled and then bound; if FillTable fails, the binding source keeps its
    ''' previous source.
    ''' </summary>
    Private Sub Get_Geschaeftsjahr(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        'Datenabruf

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, System.Data.ConflictOption.CompareAllSearchableValues,
                                      False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        'dann fill
        If mTA.FillTable Then
            'BindingSource binden
            BindingSourceGeschäftsjahr.DataSource = mTA.BindingSource

        End If
    End Sub
    ''' <summary>
    ''' Feeds BindingSourceEinstellungen, from which Get_KontoBuchung_Vorgabe reads the default
    ''' account and document type.
    ''' </summary>
    Private Sub Get_Einstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        'Datenabruf

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, System.Data.ConflictOption.CompareAllSearchableValues,
                                     False, Alle, IDCode, Clickcode)


        mTA.ReadOnly = False

        'dann fill
        If mTA.FillTable Then
            'BindingSource binden
            BindingSourceEinstellungen.DataSource = mTA.BindingSource

        End If
    End Sub
    ''' <summary>
    ''' Feeds BindingSourceMyAdress, the source of the three VAT rates read by Set_Labels,
    ''' Mwst_prüfen and the radio handlers.
    ''' </summary>
    Private Sub Get_MeineDaten(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        'Datenabruf

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, System.Data.ConflictOption.CompareAllSearchableValues,
                                     False, Alle, IDCode, Clickcode)

        mTA.ReadOnly = False

        'dann fill
        If mTA.FillTable Then
            'BindingSource binden
            BindingSourceMyAdress.DataSource = mTA.BindingSource

        End If
    End Sub

    ''' <summary>
    ''' Public so the account list can be reloaded at any time, as TSKonten does. The combo uses
    ''' Bezeichnung as both display and value, so its Text is the account name that is saved.
    ''' txtKonto and txtBelegart follow the current account row.
    ''' </summary>
    Public Sub Get_Konten(Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        'Kontoliste einlesen.

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, System.Data.ConflictOption.CompareAllSearchableValues,
                                      False, Alle, IDCode, Clickcode)

        mTA.ReadOnly = False

        'dann fill
        If mTA.FillTable Then
            'BindingSource binden
            BindingSourceKonten.DataSource = mTA.BindingSource
        End If

        With ComboBoxKonto
            'ComboBox KontoBezeichnung - Auswahlliste füllen
            .DataSource = BindingSourceKonten
            .DisplayMember = "Bezeichnung"
            .ValueMember = "Bezeichnung"
        End With

        Try
            ' Clearing first matters on repeated calls, because adding a second binding for the
            ' same Text property throws; any error here is swallowed.
            txtKonto.DataBindings.Clear()
            txtKonto.DataBindings.Add(New Binding("Text", BindingSourceKonten, "Konto", True))

            txtBelegart.DataBindings.Clear()
            txtBelegart.DataBindings.Add(New Binding("Text", BindingSourceKonten, "Belegart", True))
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Sets the translated captions; the radio captions include the rates from MyAdress, so
    ''' BindingSourceMyAdress must already be bound. Only the third rate is guarded: if it cannot be
    ''' read, MWSt3 is set to 0 in the row with ID 1 and the caption keeps its old text.
    ''' </summary>
    Private Sub Set_Labels()
        'lblDatum
        lblDatum.Text = GetTerm("datum")
        'lblBezeichnung
        lblKontoBezeichnung.Text = GetTerm("kontobezeichnung")
        'lblKonto
        lblKonto.Text = GetTerm("konto")
        'lblBelegart.
        lblBelegart.Text = GetTerm("kontoart")
        'lblBuchungstext
        lblBuchungstext.Text = GetTerm("buchungstext")
        'lblBeleg
        lblBeleg.Text = GetTerm("buchungsbeleg")
        'lblEinnahme
        lblEinnahme.Text = GetTerm("einnahmebetrag")
        'lblAusgabe
        lblAusgabe.Text = GetTerm("ausgabebetrag")
        'lblMwSt
        lblMWSt.Text = GetTerm("mwst")
        'lblJahr
        lblJahr.Text = GetTerm("jahr")
        'chkMwst
        chkMwst.Text = GetTerm("mwstbetrag")
        'chkInventar
        chkInventar.Text = GetMenuCaption("mnuinventar")
        '!!radioMWSTnormal
        radioMWSTnormal.Text = GetTerm("mwstbetrag") & " " & CStr(BindingSourceMyAdress.Current("MWSt")) & " %"
        '!!radioMWSTreduziert
        radioMWSTreduziert.Text = GetTerm("mwstbetrag") & " " & CStr(BindingSourceMyAdress.Current("MWStReduziert")) & " %"

        '!!radioMWSTreduziert3
        Try
            radioMWSTreduziert3.Text = GetTerm("mwstbetrag") & " " & CStr(BindingSourceMyAdress.Current("MWSt3")) & " %"
        Catch ex As Exception
            SQL = "UPDATE MyAdress SET MWSt3= 0 WHERE ID = 1"
            execNQuery(SQL)
        End Try

    End Sub

    ''' <summary>
    ''' This handles the picker's ValueChanged; with the dd.MM.yyyy format, Mid from position 7 for
    ''' 4 characters gives the four-digit year.
    ''' </summary>
    Private Sub txtDatum_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtDatum.ValueChanged
        '*** wird ausgelöst durch Datepicker/ValueChanged 

        txtJahr.Text = Mid(txtDatum.Text, 7, 4)

    End Sub

#Region "Eintrag in Tabelle Kasse"
    ''' <summary>
    ''' Checks first for an account, then for the visible amount field, and edit mode hands over to
    ''' Kassenposition_Update. For a new entry, amounts are turned into currency text, the VAT is
    ''' computed or forced to 0, a new ID is taken from Make_My_New_Id, and the row is inserted.
    ''' After that, Save is disabled until TSNeu clears the mask, so one entry cannot be inserted
    ''' twice by clicking.
    ''' </summary>
    Private Sub Speichern_Neue_Kassenposition()

        Dim Inventarname As String
        'Alle Pflichtfelder ausgefüllt ?
        If ComboBoxKonto.Text = "" Then
            msg = GetMessage("msgkontowaehlen")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ComboBoxKonto.Focus()
            Exit Sub
            '--------
        ElseIf txtEinnahmebetrag.Visible And txtEinnahmebetrag.Text = "" Then
            msg = GetMessage("mgfehlendedaten")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Control_Save_Button(True)
            txtEinnahmebetrag.Focus()
            Exit Sub
            '--------
        ElseIf txtAusgabebetrag.Visible And txtAusgabebetrag.Text = "" Then
            msg = GetMessage("mgfehlendedaten")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Control_Save_Button(True)
            txtAusgabebetrag.Focus()
            Exit Sub
        End If
        '--------
        If KasseÄndernModus = True Then
            Kassenposition_Update()
            Exit Sub
        End If

        ' The string comparison is true for any non-empty text; reformatting to currency fires the
        ' TextChanged handler, and the VAT is computed again here from the formatted text.
        If txtEinnahmebetrag.Text > "" Then
            txtEinnahmebetrag.Text = CDec(txtEinnahmebetrag.Text).ToString("c")
            MWSTwert = MehrwertSt(txtEinnahmebetrag.Text, MwstSatzA)
            txtMWSt.Text = CType(MWSTwert, Decimal).ToString("c")
        Else
            txtEinnahmebetrag.Text = "0"
        End If
        ' If both amounts held text, the expense VAT computed here would overwrite the income VAT.
        If txtAusgabebetrag.Text > "" Then
            txtAusgabebetrag.Text = CDec(txtAusgabebetrag.Text).ToString("c")
            MWSTwert = MehrwertSt(txtAusgabebetrag.Text, MwstSatzA)
            txtMWSt.Text = CType(MWSTwert, Decimal).ToString("c")
        Else
            txtAusgabebetrag.Text = "0"
        End If
        If chkMwst.CheckState = CheckState.Unchecked Then
            txtMWSt.Text = "0"
            MWSTwert = 0
        End If

        'Daten werden übertragen.
        Make_My_New_Id()

        SQL = "INSERT INTO Kasse(ID,Jahr,Bezeichnung,Konto,Buchtext,Beleg,Datum,Einnahmebetrag,Ausgabebetrag,Mwst) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"


        ' Values go in the column order of the INSERT above, because OleDb binds by position;
        ' amounts and date are passed as text, and only the VAT is passed as a number.
        ExecParamQuery(SQL, MyNewID, txtJahr.Text, ComboBoxKonto.Text, txtKonto.Text, txtBuchtext.Text,
                       txtBeleg.Text, txtDatum.Text, txtEinnahmebetrag.Text, txtAusgabebetrag.Text, MWSTwert)

        'Kasse-Liste neu aufbauen
        frmKasseMain.GetKasse(True)
        '--------------

        BindingSourceKasse.MoveLast()

        'Felder Löschen und Buttons für Neueingabe setzen.
        Control_Save_Button(False)
        Control_Neu_Button(True)

        ' For an expense, optionally books an inventory item under a second new ID. The booking
        ' text becomes its name, the quantity is "1", and the currency-formatted expense amount is
        ' used as both purchase price and residual book value. A failure is ignored, and the box
        ' is unchecked either way.
        If chkInventar.CheckState = CheckState.Checked Then
            Try
                Make_My_New_Id()

                Inventarname = GetTerm("buchen") & " -  " & GetMenuCaption("mnukasse")
                SQL = "INSERT INTO Inventar(ID,Kennung,Bezeichnung,Kaufdatum,gekauftbei,Menge,Kaufpreis,Restbuchwert) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"

                ExecParamQuery(SQL, MyNewID, Inventarname, txtBuchtext.Text, txtDatum.Text, "?", "1",
                               txtAusgabebetrag.Text, txtAusgabebetrag.Text)

            Catch ex As Exception
                chkInventar.CheckState = CheckState.Unchecked

            End Try
            chkInventar.CheckState = CheckState.Unchecked
        End If

    End Sub


    ''' <summary>
    ''' Uses the main grid's current row for the ID rather than MerkID. The parameters follow the
    ''' SET order, the ID is appended to the SQL text, and the form closes after the main list is
    ''' refreshed.
    ''' </summary>
    Private Sub Kassenposition_Update()
        '*** Eine Kassen - Position aktualisieren. ***

        'Korrektur Mehrwertsteuer.
        If chkMwst.CheckState = CheckState.Unchecked Then
            txtMWSt.Text = "0"
            MWSTwert = 0
        End If
        '    Kasse berichtigen.
        ClickID = frmKasseMain.DGVKasse.CurrentRow.Cells("ID").Value.ToString

        'SQL-Befehl erarbeiten  

        If txtAusgabebetrag.Text = "" Then txtAusgabebetrag.Text = "0"
        If txtEinnahmebetrag.Text = "" Then txtEinnahmebetrag.Text = "0"
        SQL = "UPDATE Kasse SET Bezeichnung= ?, Konto= ?, Jahr= ?, Buchtext= ?, Beleg= ?, Datum= ?, " &
            "Einnahmebetrag= ?, Ausgabebetrag= ?, MWST= ? WHERE ID = " & ClickID

        ExecParamQuery(SQL, ComboBoxKonto.Text, txtKonto.Text, txtJahr.Text, txtBuchtext.Text, txtBeleg.Text,
                       txtDatum.Text, txtEinnahmebetrag.Text, txtAusgabebetrag.Text, MWSTwert)

        'Kasse-Liste neu aufbauen
        frmKasseMain.GetKasse(True)

        Me.Close()

    End Sub

    ''' <summary>
    ''' OleDb ignores parameter names and binds "?" placeholders by position, so the values must
    ''' come in placeholder order; AddWithValue takes each type from the runtime value. The
    ''' connection is opened per call and closed in Finally even when execution throws, and the
    ''' exception still reaches the caller.
    ''' </summary>
    Private Sub ExecParamQuery(ByVal sqlText As String, ByVal ParamArray werte() As Object)
        Using cmd As New OleDb.OleDbCommand(sqlText, conn)
            For Each wert As Object In werte
                cmd.Parameters.AddWithValue("?", wert)
            Next
            conn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                conn.Close()
            End Try
        End Using
    End Sub

#End Region

    ''' <summary>
    ''' Stores the switch as 1 or 0, so Mwst_prüfen and later sessions see it, and then reapplies
    ''' the visibility of the VAT controls.
    ''' </summary>
    Private Sub chkMwst_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkMwst.CheckedChanged
        '--- System Registry sichern. ---

        If chkMwst.CheckState = CheckState.Checked Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0", "Mwst", 1)
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0", "Mwst", 0)
        End If
        Mwst_prüfen()
    End Sub

    ''' <summary>
    ''' Resets date, year and both amounts, but leaves booking text, document and account as they
    ''' are, so consecutive bookings can reuse them; New is disabled and Save enabled.
    ''' </summary>
    Private Sub Eingabemaske_löschen()
        ' Eintragsfelder und Textbox-Combo leeren. 
        txtDatum.Text = Date.Today
        txtJahr.Text = Date.Today.Year
        txtEinnahmebetrag.Text = ""
        txtAusgabebetrag.Text = ""

        Control_Neu_Button(False)
        Control_Save_Button(True)
        ComboBoxKonto.Focus()

    End Sub

    Private Sub ComboBoxKonto_Click(sender As System.Object, e As System.EventArgs) Handles ComboBoxKonto.Click
        'Wenn Konto geändert wird, soll die Wertfelder geleert werden.
        txtEinnahmebetrag.Text = ""
        txtAusgabebetrag.Text = ""
    End Sub

    ''' <summary>
    ''' Shows the Belegart of the current account row and, if it is not empty, stores this account
    ''' as the default; any failure, such as having no current row, is ignored.
    ''' </summary>
    Private Sub ComboBoxKonto_TextChanged(sender As Object, e As EventArgs) Handles ComboBoxKonto.TextChanged
        Try
            txtBelegart.Text = BindingSourceKonten.Current("Belegart")
            'Buchungsart setzen
            If txtBelegart.Text > "" Then
                Combo_Einstellungen_Buchungsart_sichern()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets the shared MerkID to 1 and updates only the settings row with that ID; the edit row was
    ''' already loaded in Load, and the update takes its ID from the grid.
    ''' </summary>
    Private Sub Combo_Einstellungen_Buchungsart_sichern()
        'Beim Buchen die Kontobuchung sichern als Voreinstellung.
        'Geben die Buchungsart an für Folgebuchungen.

        MerkID = 1
        SQL = "UPDATE Einstellungen SET AktiveKontoBuchung= ?, AktiveBelegBuchung= ? WHERE ID = " & MerkID

        ExecParamQuery(SQL, ComboBoxKonto.Text, txtBelegart.Text)
    End Sub

    ''' <summary>
    ''' Public so the defaults can be applied again; setting the combo text selects the matching
    ''' account and fires ComboBoxKonto_TextChanged.
    ''' </summary>
    Public Sub Get_KontoBuchung_Vorgabe()
        'Vorgabe setzen 
        ComboBoxKonto.Text = BindingSourceEinstellungen.Current("AktiveKontoBuchung")
        txtBelegart.Text = BindingSourceEinstellungen.Current("AktiveBelegBuchung")

    End Sub
    Private Sub txtBelegart_TextChanged(sender As Object, e As EventArgs) Handles txtBelegart.TextChanged
        Call CheckZahlungsArt()
    End Sub

    ''' <summary>
    ''' Reads Belegart from the current account row, not from txtBelegart. "A", or a failed read,
    ''' means expense: only the expense field is shown, and the inventory box is offered outside
    ''' edit mode. Any other value means income: only the income field is shown, and the inventory
    ''' box is hidden and unchecked.
    ''' </summary>
    Private Sub CheckZahlungsArt()
        Dim BelegArt As String = "A"
        Try
            BelegArt = BindingSourceKonten.Current("Belegart")
        Catch ex As Exception
            BelegArt = "A"
        End Try
        If BelegArt = "A" Then
            txtAusgabebetrag.Visible = True
            txtEinnahmebetrag.Visible = False
            txtBuchtext.Focus()

            If Not KasseÄndernModus Then
                chkInventar.Visible = True
                chkInventar.CheckState = CheckState.Unchecked
            End If
        Else
            chkInventar.Visible = False
            chkInventar.CheckState = CheckState.Unchecked
            txtAusgabebetrag.Visible = False
            txtEinnahmebetrag.Visible = True
            txtBuchtext.Focus()
        End If

        txtBuchtext.Focus()

    End Sub
    ''' <summary>
    ''' Recomputes on every text change; while the text is only partly typed, any exception is
    ''' swallowed and the last VAT stays.
    ''' </summary>
    Private Sub txtEinnahmebetrag_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtEinnahmebetrag.TextChanged
        Try
            ' The "0" that saving and edit mode write into the other amount field leaves the VAT as it is.
            If txtEinnahmebetrag.Text > "" And txtEinnahmebetrag.Text <> "0" Then
                MWSTwert = MehrwertSt(txtEinnahmebetrag.Text, MwstSatzA)
                txtMWSt.Text = CType(MWSTwert, Decimal).ToString("c")
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Mirrors the income handler; when both are typed into, whichever changed last decides
    ''' MWSTwert.
    ''' </summary>
    Private Sub txtAusgabebetrag_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtAusgabebetrag.TextChanged
        Try
            ' The "0" that saving and edit mode write into the other amount field leaves the VAT as it is.
            If txtAusgabebetrag.Text > "" And txtAusgabebetrag.Text <> "0" Then
                MWSTwert = MehrwertSt(txtAusgabebetrag.Text, MwstSatzA)
                txtMWSt.Text = CType(MWSTwert, Decimal).ToString("c")
            End If
        Catch ex As Exception

        End Try

    End Sub

    '__________________________Hilfe _______________
    Private Sub Hilfe_aufrufen()
        modHelpSystem.HTMLHelp_ShowTopic("kassebuchen.htm")
    End Sub

    Private Sub frmKasseBuchen_KeyDown(eventSender As Object, eventArgs As KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' The modifier bits of KeyData sit above bit 16, so this division gives the Shift/Ctrl/Alt
        ' flags.
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        Select Case KeyCode
            Case System.Windows.Forms.Keys.F1
                KeyCode = 0
                HTMLHelp_ShowTopic("kassebuchen.htm")
        End Select
    End Sub

    '##########################
    Private Sub frmKasseBuchen_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Resets the shared flag so the next opening starts in new-entry mode, whichever path
        ' closed the form.
        KasseÄndernModus = False
        CloseMyConnect()
        e.Cancel = False
        ' BeginInvoke needs a window handle, so without one the form is disposed at once.
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
End Class
