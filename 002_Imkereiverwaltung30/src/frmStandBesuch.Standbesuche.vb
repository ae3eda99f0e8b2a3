' Records visits to one apiary site. It loads the site's visits from an OLE DB database into
' BSStandbesuch, which feeds both the grid and the edit fields, and it works out travel and labour
' costs from kilometres, hours, the vehicle's per-km rate and the hourly rate. Every toolbar click
' runs through one handler, which calls create, save, delete, navigation, help or one of the modal
' subforms. Saving updates the current visit when NEU is False and inserts a new one when NEU is
' True. A new visit is also spread as honey, feed and varroa entries over the colonies in
' BindingSourceVölker, and its date is written into each colony's Stocktermine row. Lookup lists
' are filled by Get_ methods and attached to combo boxes by matching Combo_Einlesen_ methods; the
' methods share module-level state such as StandID, NEU, MaxVölker, WiVölker, KmSatz and
' Stundensatz.
Imports Imkereiverwaltung_3._0.modConnect
Imports System.Data.OleDb

Partial Public Class frmStandBesuch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves all toolbar items and tells them apart by the name of the clicked item,
    ''' so each Case string must match an item name exactly; an item listed in Handles without a
    ''' matching Case is accepted but does nothing.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, _
       TSVisual.Click, TSErnte.Click, TSVoelker.Click, TSStandwechsel.Click, TSFirst.Click, TSBack.Click, TSNext.Click, TSLast.Click, TSHelp.Click, TSExit.Click
        Select Case sender.name
            Case "TSNeu"
                Call Neuer_Standbesuch()
            Case "TSSave"
                Call Standbesuch_Neu_speichern()
            Case "TSCancel"
                Call Standbesuch_löschen()
            Case "TSVisual"
                Call Visualisierung_aktieren()
            Case "TSErnte"
                Call Schleuderung_aktivieren()
            Case "TSStandwechsel"
                Call StandWechselGross_aktieren()
            Case "TSVoelker"
                Call frmVölkerErstellen_aktivieren()
            Case "TSFirst"
                ' The navigation buttons move BSStandbesuch itself, so the grid row and the bound
                ' edit fields follow together.
                Me.BSStandbesuch.MoveFirst()
            Case "TSBack"
                Me.BSStandbesuch.MovePrevious()
            Case "TSNext"
                Me.BSStandbesuch.MoveNext()
            Case "TSLast"
                Me.BSStandbesuch.MoveLast()
            Case "TSHelp"
                Call Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
        End Select
    End Sub
    ' Auslesen der Einstellungen-Tabelle
    Private Sub Get_Einstellung()
        ' Loads the settings table and makes it the source of BSEinstellung. The Try/Finally
        ' closes mCnn even when Fill throws, and the same pattern is repeated in each Get_ method
        ' of this form.
        la = New OleDbDataAdapter("select * from Einstellungen", mCnnStr)
        mCnn.Open()
        Dim mydata As New DataSet
        Try
            la.Fill(mydata, "Einstellungen")
        Finally
            mCnn.Close()
        End Try

        Dim Tabelle As DataTable
        Tabelle = mydata.Tables("Einstellungen")
        BSEinstellung.DataSource = Tabelle

    End Sub
    Private Sub Set_Toolbar_Tooltipps()

        ' Each tooltip is the ToolInfo prefix, then the translated tip, then a line feed and a
        ' space; the button caption is a separate translated term. TSVoelker alone takes its tip
        ' from GetMessage instead of GetTerm.
        TSNeu.ToolTipText = ToolInfo & Terms.GetTerm("tippNeu") & Chr(10) & " "
        TSNeu.Text = Terms.GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippsave") & Chr(10) & " "
        TSSave.Text = Terms.GetTerm("save")
        TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & Chr(10) & " "
        TSCancel.Text = Terms.GetTerm("delete")
        TSVisual.ToolTipText = ToolInfo & Terms.GetTerm("visualisierung") & Chr(10) & " "
        TSVisual.Text = Terms.GetTerm("visuell")
        TSErnte.ToolTipText = ToolInfo & Terms.GetTerm("honigschleudern") & Chr(10) & " "
        TSErnte.Text = Terms.GetTerm("honigschleudern")
        TSStandwechsel.ToolTipText = ToolInfo & Terms.GetTerm("standwechsel") & Chr(10) & " "
        TSStandwechsel.Text = Terms.GetTerm("standwechsel")
        TSVoelker.ToolTipText = ToolInfo & Terms.GetMessage("msgneuevölker") & Chr(10) & " "
        TSVoelker.Text = Terms.GetTerm("neu")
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
    ''' These three helpers only switch the enabled state of one toolbar button each; the callers
    ''' decide when saving, creating or deleting is allowed.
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
    Private Sub frmVölkerErstellen_aktivieren()

        ' KommeVomStand is set to True here and in StandWechselGross_aktieren, and no code in this
        ' form sets it back to False.
        KommeVomStand = True
        Cursor = Cursors.WaitCursor
        ' strForm ends up pointing at the default instance of frmVölkerErstellen. ShowDialog
        ' blocks until that form closes, so the wait cursor stays until then.
        Dim strForm As New Form
        strForm = frmVölkerErstellen
        strForm.ShowDialog()
        Cursor = Cursors.Default

    End Sub
    Private Sub StandWechselGross_aktieren()

        Cursor = Cursors.WaitCursor
        ' ClickID and StandID both come from txtSTANDID. CInt throws if that box is empty or not
        ' numeric, so a site must be loaded before the site change or visualisation is opened.
        ClickID = txtSTANDID.Text
        StandID = CInt(txtSTANDID.Text)
        KommeVomStand = True
        ' The site name travels to frmStandWechselGross through its Tag property.
        frmStandWechselGross.Tag = txtStand.Text
        Dim strForm As New Form
        strForm = frmStandWechselGross
        strForm.ShowDialog()
        Cursor = Cursors.Default

    End Sub
    Private Sub Schleuderung_aktivieren()

        CloseMyConnect()
        Cursor = Cursors.WaitCursor
        Dim strForm As New Form
        strForm = frmSchleuderung
        strForm.ShowDialog()
        Cursor = Cursors.Default

    End Sub
    Private Sub Visualisierung_aktieren()

        Cursor = Cursors.WaitCursor
        ClickID = txtSTANDID.Text
        StandID = CInt(txtSTANDID.Text)
        Dim strForm As New Form
        strForm = frmStandVisualisierung
        strForm.ShowDialog()
        Cursor = Cursors.Default

    End Sub
    Private Sub Get_StandBesuch(ByVal Stand As Integer)

        ' Only visits of the given site are selected. Because Stand is an Integer, the
        ' concatenated filter is always a plain number. Replacing the DataSource moves
        ' BSStandbesuch back to its first row, which is why the save and delete paths set the
        ' position again after calling this.
        la = New OleDbDataAdapter("select * from StandBesuch Where StandID= " & Stand, mCnnStr)
        mCnn.Open()
        Dim mydata As New DataSet
        Try
            la.Fill(mydata, "StandBesuch")
        Finally
            mCnn.Close()
        End Try

        Dim Tabelle As DataTable
        Tabelle = mydata.Tables("StandBesuch")
        BSStandbesuch.DataSource = Tabelle

    End Sub
    Private Sub Standbesuch_anzeigen()
        ' The grid shares BSStandbesuch with the edit fields, so clicking a row also loads that
        ' visit into the text boxes and check boxes. Each column named below must exist in the
        ' StandBesuch table; a missing name returns Nothing and the property access throws.
        DGVStandBesuch.DataSource = BSStandbesuch

        With Me.DGVStandBesuch
            .Columns("ID").Visible = False
            .Columns("StandID").Visible = False
            .Columns("Krankheitsbehandlung").Visible = False

            ' Cost columns are right-aligned and shown with the "c2" currency format of the
            ' current culture. Their headers are copied from the labels, so Set_Labels_Standdaten
            ' has to run first for the headers to be translated.
            .Columns("Fahrtkosten").Width = 70
            .Columns("Fahrtkosten").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Fahrtkosten").HeaderText = lblFahrtkosten.Text
            .Columns("Fahrtkosten").DefaultCellStyle.Format = "c2"

            .Columns("Arbeitskosten").Width = 70
            .Columns("Arbeitskosten").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Arbeitskosten").HeaderText = lblArbeitskosten.Text
            .Columns("Arbeitskosten").DefaultCellStyle.Format = "c2"
            .Columns("Datum").HeaderText = lblDatum.Text
            .Columns("Fahrzeug").HeaderText = lblFahrzeug.Text
            .Columns("Kilometer").HeaderText = lblKilometer.Text
            .Columns("Stunden").HeaderText = lblStunden.Text

            ' The work flags stay hidden in the grid because the check boxes on the form show them
            ' for the current row.
            .Columns("Krankheitsbehandlung").Visible = False
            .Columns("Varroabehandlung").Visible = False
            .Columns("Durchsicht").Visible = False
            .Columns("Reinigungsflug").Visible = False
            .Columns("Honigraum").Visible = False
            .Columns("Honigernte").Visible = False
            .Columns("Trenngitter").Visible = False
            .Columns("Fütterung").Visible = False
            .Columns("Schwarmfang").Visible = False
            .Columns("Königintauschen").Visible = False

        End With
        ' Stored grid settings are read only after the column setup above, so whatever they apply
        ' is done last.
        myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory() & "tableStandbesuch.xml")

    End Sub
    Private Sub Get_My_Adress()

        la = New OleDbDataAdapter("select * from MyAdress", mCnnStr)
        mCnn.Open()
        Dim mydata As New DataSet
        Try
            la.Fill(mydata, "MyAdress")
        Finally
            mCnn.Close()
        End Try
        Dim Tabelle As DataTable
        Tabelle = mydata.Tables("MyAdress")

        BSMy.DataSource = Tabelle
        ' The hourly rate is taken from the current, which is the first, row of MyAdress. If that
        ' table is empty, Current is Nothing and the lookup throws. FormatCurrency then displays
        ' the rate in the regional currency format.
        Stundensatz = BSMy.Current("stundensatz")
        lblStd.Text = FormatCurrency(Stundensatz)
    End Sub
    ' Neuer Standbesuch
    Private Sub Neuer_Standbesuch()

        ' Starts a blank visit. The save button is enabled, the fields are cleared, and NEU is set
        ' to True so that the next save inserts a row instead of updating the current one.
        Control_Save_Button(True)

        Call Set_Textfelder_leeren()

        Me.txtKilometer.Focus()
        NEU = True
        Call Text_Check(Me.Controls, NEU)

    End Sub
    Private Sub Combo_Einlesen_Stand()

        Call Get_Stand()
        ' Display and value both use Adresse1, so the combo's Text and SelectedValue hold the same
        ' string.
        With Me.ComboBoxStand
            .DataSource = BindingSourceStand
            .DisplayMember = "Adresse1"
            .ValueMember = "Adresse1"

        End With
    End Sub
    Private Sub Get_Stand()

        la = New OleDbDataAdapter("select * from Stand", mCnnStr)
        mCnn.Open()

        Dim mydata As New DataSet
        Try
            la.Fill(mydata, "Stand")
        Finally
            mCnn.Close()
        End Try
        Dim Tabelle As DataTable
        Tabelle = mydata.Tables("Stand")

        BindingSourceStand.DataSource = Tabelle

    End Sub
    Private Sub Combo_Einlesen_Fahrzeuge()

        Call Get_Fahrzeuge()

        ' lblkm follows the kmpreis of the vehicle selected in BSFahrzeuge. The bindings are
        ' cleared first so that repeated calls do not add a second binding. If the text cannot be
        ' parsed, TryParse leaves KmSatz at 0.
        Me.lblkm.DataBindings.Clear()
        Me.lblkm.DataBindings.Add("Text", Me.BSFahrzeuge, "kmpreis")
        Single.TryParse(Me.lblkm.Text, KmSatz)
        With Me.ComboFahrzeuge

            .DataSource = BSFahrzeuge
            .DisplayMember = "Kennzeichen"
            .ValueMember = "Kennzeichen"
            ' Das Fahrzeug des gewählten Besuchs; erst nach der Liste, deren Laden sonst das erste Fahrzeug wählt
            .DataBindings.Add("Text", BSStandbesuch, "Fahrzeug", True)
        End With
    End Sub
    Private Sub Get_Fahrzeuge()

        la = New OleDbDataAdapter("select * from Fahrzeuge", mCnnStr)
        mCnn.Open()

        Dim mydata As New DataSet
        Try
            la.Fill(mydata, "Fahrzeuge")
        Finally
            mCnn.Close()
        End Try
        Dim Tabelle As DataTable
        Tabelle = mydata.Tables("Fahrzeuge")
        BSFahrzeuge.DataSource = Tabelle

    End Sub
    Private Sub Combo_Einlesen_Honigsorten()

        Call Get_Honigsorten()
        With Me.ComboHonigsorte
            .DataSource = BindingSourceHonigsorten
            .DisplayMember = "Artikelbezeichnung1"
            .ValueMember = "Artikelbezeichnung1"
        End With

    End Sub
    Private Sub Get_Honigsorten()

        ' Articles of group '1' fill the honey-type combo, and Get_GetFutter uses group '2' for
        ' the feed combo.
        la = New OleDbDataAdapter("select * from Artikel Where Artikelgruppe = '1'", mCnnStr)
        mCnn.Open()

        Dim mydata As New DataSet
        Try
            la.Fill(mydata, "Artikel")
        Finally
            mCnn.Close()
        End Try
        Dim Tabelle As DataTable
        Tabelle = mydata.Tables("Artikel")

        BindingSourceHonigsorten.DataSource = Tabelle

    End Sub
    Private Sub Combo_Einlesen_Futter()

        Call Get_GetFutter()

        With Me.ComboFutter
            .DataSource = BindingSourceFutter
            .DisplayMember = "Artikelbezeichnung1"
            .ValueMember = "Artikelbezeichnung1"
        End With

        Me.txtFutterPreis.DataBindings.Clear()
        ' The price field and the solid/liquid check boxes follow the feed article selected in
        ' ComboFutter. Their CheckedChanged events also trigger a cost recalculation. The bindings
        ' are cleared before they are added, so a second call does not throw.
        Me.txtFutterPreis.DataBindings.Add("Text", Me.BindingSourceFutter, "Einkaufspreis")
        Me.chkFutterfest.DataBindings.Clear()
        Me.chkFutterfest.DataBindings.Add("Checked", Me.BindingSourceFutter, "fest")
        Me.chkFutterFlüssig.DataBindings.Clear()
        Me.chkFutterFlüssig.DataBindings.Add("Checked", Me.BindingSourceFutter, "flüssig")
    End Sub
    Private Sub Get_GetFutter()

        la = New OleDbDataAdapter("select * from Artikel Where Artikelgruppe = '2'", mCnnStr)
        mCnn.Open()

        Dim mydata As New DataSet
        Try
            la.Fill(mydata, "Artikel")
        Finally
            mCnn.Close()
        End Try
        Dim Tabelle As DataTable
        Tabelle = mydata.Tables("Artikel")

        BindingSourceFutter.DataSource = Tabelle
        ' Menge receives the number of feed articles loaded.
        Menge = BindingSourceFutter.Count
    End Sub
    Private Sub Combo_Einlesen_Krankheit()

        Call Get_Krankheitsbehandlung()

        With Me.ComboKrankheit
            .DataSource = BSKrankheiten
            .DisplayMember = "Medikament"
            .ValueMember = "Medikament"

        End With
        ' These bindings are added without being cleared first. Adding the same property binding a
        ' second time throws, so this method may run only once per form instance.
        Me.txtMengeneinheit.DataBindings.Add("Text", Me.BSKrankheiten, "Mengeneinheit")
        Me.txtKostenJe1000.DataBindings.Add("Text", Me.BSKrankheiten, "KostenJe1000")
        Me.txtWartezeit.DataBindings.Add("Text", Me.BSKrankheiten, "WartezeitTage")
        Me.txtMengeHelp.DataBindings.Add("Text", Me.BSKrankheiten, "Menge")
    End Sub
    Private Sub Get_Krankheitsbehandlung()

        la = New OleDbDataAdapter("select * from Krankheitsbehandlung", mCnnStr)
        mCnn.Open()

        Dim mydata As New DataSet
        Try
            la.Fill(mydata, "Krankheitsbehandlung")
        Finally
            mCnn.Close()
        End Try
        Dim Tabelle As DataTable
        Tabelle = mydata.Tables("Krankheitsbehandlung")
        BSKrankheiten.DataSource = Tabelle

    End Sub
    Private Sub Standbesuch_Neu_speichern()

        ' Both save paths use Fahrzeug and Tätigkeit, so they are set here, before the decision
        ' between update and insert.
        Fahrzeug = Hochkomma(Me.ComboFahrzeuge.Text)

        ' Empty kilometre and hour boxes become "0" before they are placed into the SQL text.
        If txtStunden.Text = "" Then txtStunden.Text = "0"
        If txtKilometer.Text = "" Then txtKilometer.Text = "0"

        ' Tätigkeit is read before an empty box is set to "-", so the SQL gets the activity
        ' exactly as typed and the dash only appears in the box.
        Tätigkeit = Hochkomma(Me.txtTätigkeit.Text)
        If txtTätigkeit.Text = "" Then txtTätigkeit.Text = "-"

        ' An existing visit is updated instead; none of the distribution or Stocktermine steps
        ' below run in that case.
        If NEU = False Then
            Call StandStandbesuch_Updaten()
            Exit Sub
        End If

        Make_My_New_Id()
        MerkID = MyNewID
        ' Every value, including IDs, numbers and check states, is sent as a quoted string.
        ' CheckState converts to 0 for unchecked, 1 for checked and 2 for indeterminate. The cost
        ' values are the label texts written by Kosten_berechnen, so they carry the culture's
        ' decimal separator, for example "36.00" or "36,00".
        SQL = "INSERT INTO Standbesuch(ID,Datum,StandID,Fahrzeug,Kilometer,Stunden,Tätigkeit," & _
            "Fahrtkosten,Arbeitskosten,Krankheitsbehandlung,Varroabehandlung,Durchsicht,Reinigungsflug," & _
            "Honigraum,Trenngitter,Honigernte,Fütterung,Schwarmfang,Königintauschen) VALUES ('" & _
            MyNewID & "', '" & Replace(txtDatum.Text, "'", "''") & "', '" & StandID & "', '" & Fahrzeug & "', '" & _
            Replace(txtKilometer.Text, "'", "''") & "', '" & Replace(txtStunden.Text, "'", "''") & "', '" & Tätigkeit & "', '" & _
            lblFahrtkostenEuro.Text & "', '" & lblArbeitskostenEuro.Text & "', '" & _
            CInt(chkKrankheitsbehandlung.CheckState) & "', '" & CInt(chkVarroabehandlung.CheckState) & "', '" & CInt(chkDurchsicht.CheckState) & "', '" & _
            CInt(chkReinigungsflug.CheckState) & "', '" & CInt(chkHonigraum.CheckState) & "', '" & CInt(chkTrenngitter.CheckState) & "', '" & CInt(chkHonigerntenchk.CheckState) & "', '" & _
            CInt(chkFütterung.CheckState) & "', '" & CInt(chkSchwarm.CheckState) & "', '" & CInt(chkKönigintauschen.CheckState) & "')"

        Call execNQuery(SQL)
        ' The reload puts the new row into the grid. The query has no ORDER BY, so MoveLast lands
        ' on the new visit only when the database returns it last.
        Call Get_StandBesuch(StandID)
        BSStandbesuch.MoveLast()
        NEU = False
        ' Distribution and Stocktermine run only for a new visit, and they read the form's current
        ' amounts and check boxes.
        Call Werte_auf_alle_Standvölker_verteilen()
        Call Text_Check(Me.Controls, NEU)

        'STOCKTERMINE ablegen 
        Call Schleife_Stocktermine()
    End Sub
    Private Sub StandStandbesuch_Updaten()

        ' The ID is captured before the reload, because Get_StandBesuch resets the position to the
        ' first row. Find then moves back to the updated visit.
        MerkID = BSStandbesuch.Current("ID")
        SQL = "UPDATE Standbesuch SET Datum = '" & Replace(txtDatum.Text, "'", "''") & "',Fahrzeug = '" & Fahrzeug & "', Kilometer= '" & _
              Replace(txtKilometer.Text, "'", "''") & "',Stunden= '" & Replace(txtStunden.Text, "'", "''") & "',Tätigkeit= '" & Tätigkeit & "',Fahrtkosten= '" & _
              lblFahrtkostenEuro.Text & "',Arbeitskosten= '" & lblArbeitskostenEuro.Text & "',Krankheitsbehandlung= '" & _
              CInt(chkKrankheitsbehandlung.CheckState) & "',Varroabehandlung= '" & _
              CInt(chkVarroabehandlung.CheckState) & "',Durchsicht= '" & CInt(chkDurchsicht.CheckState) & "',Reinigungsflug= '" & _
              CInt(chkReinigungsflug.CheckState) & "',Honigraum= '" & CInt(chkHonigraum.CheckState) & "',Trenngitter= '" & _
              CInt(chkTrenngitter.CheckState) & "',Honigernte = '" & CInt(chkHonigerntenchk.CheckState) & "', Fütterung= '" & _
              CInt(chkFütterung.CheckState) & "',Schwarmfang= '" & CInt(chkSchwarm.CheckState) & "',Königintauschen= '" & _
              CInt(chkKönigintauschen.CheckState) & "' WHERE ID = " & MerkID

        Call execNQuery(SQL)
        Call Get_StandBesuch(StandID)
        BSStandbesuch.Position = BSStandbesuch.Find("ID", MerkID)
        NEU = False
        Call Text_Check(Me.Controls, NEU)

    End Sub
    ' Standbesuch löschen
    Private Sub Standbesuch_löschen()

        msgTopp = Terms.GetMessage("msgpositioncancel")
        msg = Terms.GetMessage("msgposistionwaehlen")

        ' Val gives 0 for an ID that is not numeric. In that case the user is asked to pick a row
        ' and nothing is deleted.
        ClickID = BSStandbesuch.Current("ID")
        If Val(ClickID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else

            ' The confirmation text is built from grid cells by index. The indices follow the
            ' column order of "select *", not which columns are visible, so changing the table's
            ' column order changes what the prompt shows.
            msg = Terms.GetTerm("datensatzloeschen") & Chr(10) & Chr(10) & DGVStandBesuch.CurrentRow.Cells(1).Value.ToString & Chr(10) & _
                    DGVStandBesuch.CurrentRow.Cells(3).Value.ToString & Chr(10) & DGVStandBesuch.CurrentRow.Cells(4).Value.ToString & Chr(10) & _
                    DGVStandBesuch.CurrentRow.Cells(5).Value.ToString & Chr(10) & DGVStandBesuch.CurrentRow.Cells(6).Value.ToString & Chr(10)

            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                SQL = "DELETE FROM Standbesuch WHERE ID = " & ClickID
                Call execNQuery(SQL)

            Else

                ' Answering No leaves the list and its position unchanged.
                Exit Sub

            End If

            BSStandbesuch.Position = 0 ' Mono: hinter dem Ende der neuen, kürzeren Liste wirft das Neubinden
            Call Get_StandBesuch(StandID)

        End If
    End Sub
    ''' <summary>
    ''' Walks BindingSourceVölker from the first colony for MaxVölker steps. For each colony it
    ''' loads that colony's Stocktermine for GJahr into BindingSourceStocktermine, and
    ''' Updaten_Stocktermine then writes into that row. MaxVölker must equal the count set in
    ''' Get_Völker; with no colonies the loop body never runs.
    ''' </summary>
    Private Sub Schleife_Stocktermine()
        Dim I As Short = 0

        ' Alle Datensätze auslesen
        ' Getrennt abspeichern
        BindingSourceVölker.MoveFirst()

        For I = 1 To MaxVölker
            VolkID = BindingSourceVölker.Current("VolkID")
            'STOCKTERMINE ablegen 
            Call getStocktermine(VolkID, GJahr)

            'In die Umlaufvarianten der Stocktermine übertragen

            Call Updaten_Stocktermine()
            BindingSourceVölker.MoveNext()
        Next
    End Sub
    Public Sub getStocktermine(ByVal VolkIDID As String, ByVal Jahr As String)

        Dim str As String = MyString(VolkIDID)
        Dim str2 As String = MyString(Jahr)

        ' The selected Stocktermine rows become the source of BindingSourceStocktermine, so its
        ' Current is the first row returned, or Nothing when the colony has no row for that year.
        STRBefehl = "select * from Stocktermine  WHERE (((Stocktermine.[VolkID])=" & str & "AND (Stocktermine.[Jahr])=" & str2 & ")); "

        la = New OleDbDataAdapter(STRBefehl, mCnnStr)
        mCnn.Open()
        Dim mydata As New DataSet
        Try
            la.Fill(mydata, "Stocktermine")
        Finally
            mCnn.Close()
        End Try

        Dim Tabelle As DataTable
        Tabelle = mydata.Tables("Stocktermine")
        BindingSourceStocktermine.DataSource = Tabelle
    End Sub

#Region "Standbesuch"
    Private Sub Set_Labels_Standdaten()
        ' The grid headers and the averages labels read these texts, so this must run before
        ' Standbesuch_anzeigen.
        lblDatum.Text = Terms.GetTerm("datum")
        lblStand.Text = Terms.GetTerm("stand")
        lblFahrzeug.Text = Terms.GetTerm("fahrzeug")
        lblFahrtkosten.Text = Terms.GetTerm("fahrtkosten")
        lblArbeitskosten.Text = Terms.GetTerm("arbeitskosten")
        lblGesamtkosten.Text = Terms.GetTerm("gesamtkosten")
        lblTätigkeit.Text = Terms.GetTerm("taetigkeit")
        lblHonigsorte.Text = Terms.GetTerm("honigsorte")
        lblHonigmenge.Text = Terms.GetTerm("menge")
        lblFuttersorte.Text = Terms.GetTerm("futtersorte")
        lblFuttermenge.Text = Terms.GetTerm("futtermenge")
        lblKrankheitsbehandlung.Text = Terms.GetTerm("krankheitsbehandlung")
        lblSchnittHonig.Text = Terms.GetTerm("durchschnitt")
        lblSchnittFutter.Text = Terms.GetTerm("durchschnitt")
        lblSchnittKrank.Text = Terms.GetTerm("durchschnitt")
    End Sub

    ' Die Völker des Standes (ohne gelöschte) für die Verteilung und die Stocktermine
    Private Sub Get_Völker()
        ' OLE DB parameters are positional. The "?" name given to AddWithValue plays no part; only
        ' the order of the parameters counts. Inactive colonies are left out, and Order by VolkID
        ' makes both colony loops visit colonies in ascending ID order.
        la = New OleDbDataAdapter("select * from Stockkarten WHERE inaktiv = False AND StandID = ? Order by VolkID", mCnnStr)
        la.SelectCommand.Parameters.AddWithValue("?", StandID)
        Dim mydata As New DataSet
        ' Fill opens the adapter's connection when it is closed and closes it again afterwards, so
        ' mCnn is not used here.
        la.Fill(mydata, "Stockkarten")
        BindingSourceVölker.DataSource = mydata.Tables("Stockkarten")
        ' MaxVölker is the loop bound for both colony loops and the divisor when all colonies are
        ' chosen.
        MaxVölker = BindingSourceVölker.Count
    End Sub

    Private Sub Daten_Anbinden_Textfelder()
        ' Binden clears a control's bindings before adding the new one, so this method can run
        ' again without a duplicate-binding exception. Formatting is enabled so that dates and
        ' booleans convert between the column and the control.
        Dim Binden = Sub(ct As Control, Eigenschaft As String, Quelle As BindingSource, Spalte As String)
                         ct.DataBindings.Clear()
                         ct.DataBindings.Add(Eigenschaft, Quelle, Spalte, True)
                     End Sub
        Binden(txtDatum, "Text", BSStandbesuch, "Datum")
        Binden(txtKilometer, "Text", BSStandbesuch, "Kilometer")
        Binden(txtStunden, "Text", BSStandbesuch, "Stunden")
        Binden(txtTätigkeit, "Text", BSStandbesuch, "Tätigkeit")
        ' Haken and Spalten are parallel arrays: entry n binds check box n to column n. Both must
        ' keep ten entries in the same order, because the loop bound is fixed at 9.
        Dim Haken() As CheckBox = {chkKrankheitsbehandlung, chkVarroabehandlung, chkDurchsicht, chkReinigungsflug, chkHonigraum, chkTrenngitter, chkHonigerntenchk, chkFütterung, chkSchwarm, chkKönigintauschen}
        Dim Spalten() As String = {"Krankheitsbehandlung", "Varroabehandlung", "Durchsicht", "Reinigungsflug", "Honigraum", "Trenngitter", "Honigernte", "Fütterung", "Schwarmfang", "Königintauschen"}
        For n As Integer = 0 To 9
            Binden(Haken(n), "Checked", BSStandbesuch, Spalten(n))
        Next
        ' These helper boxes follow the current colony, so they change whenever the colony loops
        ' call MoveNext.
        Binden(txtHelpVolkID, "Text", BindingSourceVölker, "VolkID")
        Binden(txtZeichenfarbe, "Text", BindingSourceVölker, "Zeichenfarbe")
        Binden(txtHelpBeutenkennung, "Text", BindingSourceVölker, "Beutenkennung")
    End Sub

    ' Zählt die Wirtschaftsvölker (Typ 4) des Standes
    Private Sub Wirtschaftsvölker_ermitteln()
        ' Counts the rows in the colony list whose Typ is 4. For example, 10 colonies of which 6
        ' have Typ 4 give WiVölker = 6, which is then the divisor when radioAllWi is chosen.
        WiVölker = 0
        For Each Volk As DataRowView In BindingSourceVölker.List
            If Volk("Typ") = 4 Then WiVölker += 1
        Next
    End Sub

    Private Sub Set_Textfelder_leeren()
        ' Assigning Date.Today to Text converts it with the current culture's short date format,
        ' and the stored visit date comes from that text.
        txtDatum.Text = Date.Today
        txtKilometer.Text = ""
        txtStunden.Text = ""
        txtTätigkeit.Text = ""
        txtHonigmenge.Text = ""
        txtFuttermenge.Text = ""
        txtBehandlungsmenge.Text = ""
        For Each Haken As CheckBox In {chkKrankheitsbehandlung, chkVarroabehandlung, chkDurchsicht, chkReinigungsflug, chkHonigraum, chkTrenngitter, chkHonigerntenchk, chkFütterung, chkSchwarm, chkKönigintauschen}
            Haken.Checked = False
        Next
    End Sub

    ' Fahrtkosten = km x Kilometersatz des Fahrzeugs, Arbeitskosten = Stunden x Stundensatz
    Private Sub Kosten_berechnen()
        ' Text that cannot be parsed counts as 0. The rate is read again from lblkm each time
        ' because the vehicle binding may have changed it. For example, 120 km × 0.30 = 36.00 and
        ' 2.5 h × 20 = 50.00, which gives a total of 86.00.
        Dim Kilometer, Stunden As Single
        Single.TryParse(lblkm.Text, KmSatz)
        Single.TryParse(txtKilometer.Text, Kilometer)
        Single.TryParse(txtStunden.Text, Stunden)
        Fahrtkosten = Kilometer * KmSatz
        lblFahrtkostenEuro.Text = Format(Fahrtkosten, "0.00")
        lblArbeitskostenEuro.Text = Format(Stunden * Stundensatz, "0.00")
        lblGesamtkostenEuro.Text = Format(Fahrtkosten + Stunden * Stundensatz, "0.00")
    End Sub

    ''' <summary>
    ''' Any change to kilometres, hours, vehicle or feed state recalculates the costs and enables
    ''' saving.
    ''' </summary>
    Private Sub txtKilometer_TextChanged(sender As Object, e As EventArgs) Handles txtKilometer.TextChanged, txtStunden.TextChanged, ComboFahrzeuge.SelectedIndexChanged, _
        chkFutterFlüssig.CheckedChanged, chkFutterfest.CheckedChanged
        Call Kosten_berechnen()
        Call Control_Save_Button(True)
    End Sub

    ' Durchschnitt je Volk: auf alle Völker oder nur auf die Wirtschaftsvölker
    Private Sub txtHonigmenge_TextChanged(sender As Object, e As EventArgs) Handles txtHonigmenge.TextChanged, txtFuttermenge.TextChanged, txtBehandlungsmenge.TextChanged, _
        radioAll.Click, radioAllWi.Click
        ' The divisor is either the working colonies or all colonies. For example, 30 kg of honey
        ' over 10 colonies gives 3.00 each, and over 6 working colonies gives 5.00. With a divisor
        ' of 0 the average box is left empty instead of dividing.
        Dim Anzahl As Integer = If(radioAllWi.Checked, WiVölker, MaxVölker)
        ' Each pair links an input amount (index 0) to the box that shows its per-colony average
        ' (index 1).
        For Each Feld In {({txtHonigmenge, txtSchnittHonig}), ({txtFuttermenge, txtSchnittFutter}), ({txtBehandlungsmenge, txtSchnittKrankheit})}
            Dim Menge As Single
            Single.TryParse(Feld(0).Text, Menge)
            Feld(1).Text = If(Anzahl > 0, Format(Menge / Anzahl, "0.00"), "")
        Next
        Call Control_Save_Button(True)
    End Sub

    Private Sub chkHonigerntenchk_CheckedChanged(sender As Object, e As EventArgs) Handles chkHonigerntenchk.CheckedChanged, chkFütterung.CheckedChanged, chkVarroabehandlung.CheckedChanged
        ' Each group box can be edited only while its work is ticked. The treatment box follows
        ' the varroa check box, not the general disease check box.
        BoxHonigernte.Enabled = chkHonigerntenchk.Checked
        BoxFütterung.Enabled = chkFütterung.Checked
        BoxKrankheitsbehandlung.Enabled = chkVarroabehandlung.Checked
    End Sub

    Private Sub DGVStandBesuch_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVStandBesuch.CellClick
        ' Der gewählte Besuch wird bearbeitet, nicht neu angelegt
        NEU = False
        ' Clicking a row switches the form into edit mode for that visit and allows it to be
        ' deleted.
        Call Control_Delete_Button(True)
        Call Text_Check(Me.Controls, NEU)
    End Sub

    Private Sub DGVStandBesuch_SelectionChanged(sender As Object, e As EventArgs) Handles DGVStandBesuch.SelectionChanged
        ' Delete is available only while the grid has a current row. The costs are recalculated
        ' for the visit now shown.
        Call Control_Delete_Button(DGVStandBesuch.CurrentRow IsNot Nothing)
        Call Kosten_berechnen()
    End Sub

    ' Honig, Futter und Behandlung des Besuchs je Volk eintragen (wie frmAppPro, Typ 4 = Wirtschaftsvolk)
    Private Sub Werte_auf_alle_Standvölker_verteilen()
        ' Each share is rounded to two decimals before it is written. For example, 10 kg over 3
        ' colonies gives 3.33 per colony, so the rows written total 9.99, not 10.
        Dim Anzahl As Integer = If(radioAllWi.Checked, WiVölker, MaxVölker)
        If Anzahl = 0 Then Exit Sub
        Dim Honig, Futter, Behandlung, Preis, KostenJe1000 As Single
        Single.TryParse(txtHonigmenge.Text, Honig)
        Single.TryParse(txtFuttermenge.Text, Futter)
        Single.TryParse(txtBehandlungsmenge.Text, Behandlung)
        Single.TryParse(txtFutterPreis.Text, Preis)
        Single.TryParse(txtKostenJe1000.Text, KostenJe1000)
        Honig = Math.Round(Honig / Anzahl, 2)
        Futter = Math.Round(Futter / Anzahl, 2)
        Behandlung = Math.Round(Behandlung / Anzahl, 2)
        ' For a date text in the form dd.MM.yyyy, characters 7 to 10 are the four-digit year. A
        ' date in another format yields a different substring.
        Dim Jahr As String = Mid(txtDatum.Text, 7, 4)
        BindingSourceVölker.MoveFirst()
        ' The loop visits every colony but writes only where the divisor counted it: every colony
        ' when radioAll is checked, otherwise only those of Typ 4.
        For n As Integer = 1 To MaxVölker
            VolkID = BindingSourceVölker.Current("VolkID")
            If radioAll.Checked OrElse BindingSourceVölker.Current("Typ") = 4 Then
                ' A honey row is written only when honey harvest is ticked, distribution of honey
                ' is ticked and the share is above zero. Each row gets its own new ID, and its
                ' SorteID comes from the selected honey article.
                If chkHonigerntenchk.Checked AndAlso chkverteilenHonig.Checked AndAlso Honig > 0 Then
                    Make_My_New_Id()
                    Befehl_mit_Werten("INSERT INTO Honig (ID,SorteID,VolkID,Datum,Jahr,Menge,Trachtsorte) VALUES (?,?,?,?,?,?,?)", _
                                     MyNewID, BindingSourceHonigsorten.Current("ID"), VolkID, txtDatum.Text, Jahr, Honig, ComboHonigsorte.Text)
                End If
                If chkFütterung.Checked AndAlso chkverteilenFutter.Checked AndAlso Futter > 0 Then
                    Make_My_New_Id()
                    ' The feed cost per colony is the article price times that colony's share. For
                    ' example, 0.80 × 2.5 gives 2.00.
                    Befehl_mit_Werten("INSERT INTO Futter (ID,VolkID,Datum,Jahr,Menge,Fest,Flüssig,Sorte,Preis) VALUES (?,?,?,?,?,?,?,?,?)", _
                                     MyNewID, VolkID, txtDatum.Text, Jahr, Futter, chkFutterfest.Checked, chkFutterFlüssig.Checked, ComboFutter.Text, Math.Round(Preis * Futter, 2))
                End If
                If chkVarroabehandlung.Checked AndAlso chkverteilenVarroa.Checked AndAlso Behandlung > 0 Then
                    Make_My_New_Id()
                    ' When the unit is "ml", the cost per 1000 is divided by 1000; otherwise it is
                    ' used as it stands. For example, 40 per 1000 with 25 ml gives 40 / 1000 × 25
                    ' = 1.00. Anzahl stores the divisor that was used, and Bemerkung stores the
                    ' form's caption.
                    Befehl_mit_Werten("INSERT INTO StockKrankheiten (ID,VolkID,Anzahl,StandID,Stand,Datum,Jahr,WartezeitTage,Krankheit,Medikament,Behandlung,Menge,Mengeneinheit,KostenAnwendung,Bemerkung,Beutenkennung) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", _
                                     MyNewID, VolkID, Anzahl, StandID, txtStand.Text, txtDatum.Text, Jahr, Val(txtWartezeit.Text), "Varroa", ComboKrankheit.Text, Terms.GetTerm("durchschnitt"), _
                                     Behandlung, txtMengeneinheit.Text, Math.Round(KostenJe1000 / If(txtMengeneinheit.Text = "ml", 1000, 1) * Behandlung, 2), Me.Text, BindingSourceVölker.Current("Beutenkennung"))
                End If
            End If
            ' Advancing the colony list also moves the bound helper boxes, including the
            ' Beutenkennung read in the next pass.
            BindingSourceVölker.MoveNext()
        Next
    End Sub

    ' Datum des Besuchs in die Stocktermine des Volkes übernehmen, je angehakter Arbeit
    Private Sub Updaten_Stocktermine()
        ' Haken and Spalten are parallel arrays whose column names differ from the check box
        ' names; for example, chkHonigraum writes Honigaufsatz and chkSchwarm writes
        ' Schwarmabgang.
        Dim Haken() As CheckBox = {chkReinigungsflug, chkHonigraum, chkTrenngitter, chkDurchsicht, chkSchwarm, chkKönigintauschen}
        Dim Spalten() As String = {"Reinigungsflug", "Honigaufsatz", "Trenngitteram", "Durchsicht", "Schwarmabgang", "Königinwechsel"}
        ' When none of these six works is ticked, no Stocktermine row is created or changed.
        If Not Haken.Any(Function(h) h.Checked) Then Exit Sub
        ' A colony with no row for GJahr gets one inserted and reloaded, so that Current points at
        ' it before the updates below.
        If BindingSourceStocktermine.Count = 0 Then
            Make_My_New_Id()
            Befehl_mit_Werten("INSERT INTO Stocktermine (ID,VolkID,Jahr) VALUES (?,?,?)", MyNewID, VolkID, GJahr)
            Call getStocktermine(VolkID, GJahr)
        End If
        For n As Integer = 0 To 5
            ' Each ticked work writes the visit's date text into its column of the colony's
            ' current Stocktermine row. Unticked columns keep their earlier dates.
            If Haken(n).Checked Then Befehl_mit_Werten("UPDATE Stocktermine SET " & Spalten(n) & "=? WHERE ID=?", txtDatum.Text, BindingSourceStocktermine.Current("ID"))
        Next
    End Sub


    Private Sub Hilfe_aufrufen()
        ' Opens the help topic for site visits.
        HTMLHelp_ShowTopic("standbesuch.htm")
    End Sub
#End Region
End Class
