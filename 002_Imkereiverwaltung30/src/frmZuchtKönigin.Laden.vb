' Shows the queen record of the colony selected in BSStock and binds its Stockkarten row to this
' form's text boxes, check boxes and combos. The Load handler runs a fixed sequence: settings and
' breeder data, then the colony's row, the breed list, control visibility, field bindings, the
' marking colour, the mating-type list and label, and finally a pedigree text built from the bound
' fields. The Fill helpers all share the one mTA field, and each one replaces it with a new
' adapter for its own table before handing that adapter's BindingSource to a binding source on the
' form. When frmMain.Tag is "neu", the loaded values are cleared so a new queen can be entered.
Partial Public Class frmZuchtKönigin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Fill helper in this class overwrites this field with a new adapter. Of the calls Load
    ''' makes, FillPaarungstyp sets it last, so afterwards it holds the filtered ZuchtPaarungstyp
    ''' adapter.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter

    Private Sub frmZuchtKönigin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = GetTerm("königin")

        modSubModule.Form_in_Form_bringen(Me)

        ' Fills BindingSourceEinstellungen from the Einstellungen table. If FillTable fails, that
        ' binding source keeps whatever source it had before.
        GetEinstellungen("Einstellungen", "", "", False)

        GetMyAdress("MyAdress", "", ClickID, False)
        Call Meine_Züchterdaten_holen()
        ' VolkID has to be set before Koenigin_Daten_holen, whose query filters on it. It comes
        ' from the current row of BSStock, so a stock row must be selected when this form opens.
        ' Opened from the Zucht menu before any colony card was shown, the active colonies are loaded first.
        If BSStock.Count = 0 Then frmStockkarte.Stock_laden(0)
        VolkID = BSStock.Current("VolkID")
        ' The label text is copied from the open stock card form rather than read from this form's
        ' row.
        lblKennung.Text = frmStockkarte.lblKennung.Text

        ' This has to run before Daten_Anbinden_Textfelder, because each binding there names a
        ' column of the table that BSKoenigin receives here.
        Call Koenigin_Daten_holen()
        Call Combo_Einlesen_Rassen()

        Call Control_Settings()
        Call Daten_Anbinden_Textfelder()
        Try
            ' If the query returned no row, or Zeichenfarbe cannot be assigned, the Catch falls
            ' back to colour 0.
            ImageNummer = BSKoenigin.Current("Zeichenfarbe")
        Catch ex As Exception
            ImageNummer = 0
        End Try
        Call KöniginFarbeAnzeigen(ImageNummer)

        Call Combo_Einlesen_Paarung()
        ' This binding is added only after the mating combo is filled, and Paarungstyp_anzeigen
        ' below reads this text.
        txtPaarung.DataBindings.Add("Text", BSKoenigin, "Paarung")

        Call Paarungstyp_anzeigen()
        Call BuckfastModus_Check()

        ' The fields are cleared after all bindings and lookups are in place, so the blanks and
        ' defaults replace what was just loaded for the colony.
        If frmMain.Tag = "neu" Then
            Call Felder_Koenigin_leeren()
            txtZuchtbuchNr.Enabled = True
        End If
        Try
            ' Mid takes characters 9 and 10 of the hatch date text; for a dd.MM.yyyy text these
            ' are the last two year digits. A shorter text gives an empty or partial string, and
            ' if the conversion into Jahr fails, the Catch sets 0.
            Jahr = Mid(txtSchlupftag.Text, 9, 2)
        Catch ex As Exception
            Jahr = 0
        End Try
        ' The pedigree is built from the bound breed, breeder short name, mother, mating station
        ' and drone fields plus Beutenkennung and Jahr. It overwrites the text bound to
        ' AbstammungB, and in "neu" mode it is built from the cleared fields.
        txtBuckiPedigree.Text = MyZuchtbuchnummerB(txtRasse.Text, txtZüchterKurz.Text, Beutenkennung, Jahr, txtAbStammungMutter.Text, txtBelegstelle.Text, txtAbStammungDrohn.Text)
        Stammbaum_aufbauen()
        txtZuchtbuchNr.Enabled = False
        lblkeinekoenigin.Visible = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxKö, GetTerm("königin"))
        Call Set_Toolbar_Tooltipps()
    End Sub

    Private Sub Koenigin_Daten_holen()
        ' The query selects all columns, so every column the later bindings name is present. It
        ' yields zero rows when no Stockkarten row has this VolkID.
        SQL = "select * from Stockkarten WHERE VolkID=" & VolkID
        LA = New OleDb.OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        Dim DS As New DataSet
        Try
            LA.Fill(DS, "Stockkarten")
        Finally
            mCnn.Close()
        End Try
        Dim DT As DataTable = DS.Tables("Stockkarten")
        ' With an empty table, BSKoenigin.Current is Nothing and the later reads of Current fall
        ' into their Catch blocks.
        Me.BSKoenigin.DataSource = DT

    End Sub

    ''' <summary>
    ''' One handler serves all seven toolbar buttons and dispatches on the sender's Name through
    ''' late binding. Each test is independent, and only the button that was clicked matches.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSExit.Click, TSHelp.Click, TSInternet.Click, TSRasse.Click, TSSave.Click, TSZuchtbuch.Click, TSEinstellung.Click
        Dim Wahl As Object = sender.name
        If Wahl = "TSSave" Then Call Updaten_Stockkarte_hier()
        If Wahl = "TSZuchtbuch" Then frmZuchtbuch.ShowDialog()
        If Wahl = "TSRasse" Then frmRassen.ShowDialog()
        If Wahl = "TSInternet" Then Process.Start("http://www.honigwabe.example")
        If Wahl = "TSEinstellung" Then frmEinstellungen.Show()
        If Wahl = "TSHelp" Then Call Hilfe_aufrufen()
        If Wahl = "TSExit" Then Me.Close()

    End Sub
    Private Sub Set_Toolbar_Tooltipps()
        ' Each tooltip is ToolInfo followed by the localized hint, a line feed and a space; the
        ' button caption is a separate localized term.
        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " " : TSSave.Text = GetTerm("save")
        TSZuchtbuch.ToolTipText = ToolInfo & GetTerm("zuchtbuch") & vbLf & " " : TSZuchtbuch.Text = GetTerm("zuchtbuch")
        TSRasse.ToolTipText = ToolInfo & GetTerm("rasse") & vbLf & " " : TSRasse.Text = GetTerm("rasse")
        TSEinstellung.ToolTipText = ToolInfo & GetTerm("optionen") & vbLf & " " : TSEinstellung.Text = GetTerm("optionen")
        TSInternet.ToolTipText = ToolInfo & GetTerm("tippInternet") & vbLf & " " : TSInternet.Text = GetTerm("internet")
        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " " : TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " " : TSExit.Text = GetTerm("exit")
    End Sub
    ''' <summary>
    ''' Fills BindingSourcePaarungstyp in the same way as FillDGVPaarung.
    ''' </summary>
    Private Sub FillPaarung(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        Me.mTA.ReadOnly = False
        ' FillTable returning False leaves the binding source unchanged.
        If mTA.FillTable = True Then
            Me.BindingSourcePaarungstyp.DataSource = mTA.BindingSource
        End If

    End Sub

    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        Me.mTA.ReadOnly = False
        If mTA.FillTable = True Then
            Me.BindingSourceEinstellungen.DataSource = mTA.BindingSource
        End If

    End Sub


    ''' <summary>
    ''' Also runs on MouseLeave. Val turns empty or non-numeric text into 0, which hides the number
    ''' label: "12" shows it, while "" or "abc" hide it.
    ''' </summary>
    Private Sub txtZeichennummer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZeichennummer.TextChanged, txtZeichennummer.MouseLeave
        lblKö.Text = txtZeichennummer.Text
        If Val(lblKö.Text) > 0 Then
            lblKö.Visible = True
        Else
            lblKö.Visible = False
        End If

    End Sub

    Private Sub Control_Settings()
        ' Visibility of the breeding buttons is set only for registered users; otherwise they keep
        ' their designer state.
        If BIsReg = True Then
            If ZuchtModul = True Then
                TSZuchtbuch.Enabled = True
                btneinweiseln.Visible = True
                btnZuechter.Visible = True
                btnVerband.Visible = True
                btnVerbandMutter.Visible = True
                btnVerbandVater.Visible = True
                btnZuechterMutter.Visible = True
                btnZuechterVater.Visible = True
            Else
                TSZuchtbuch.Enabled = False
                btneinweiseln.Visible = False
                btnZuechter.Visible = False
                btnVerband.Visible = False
                btnVerbandMutter.Visible = False
                btnVerbandVater.Visible = False
                btnZuechterMutter.Visible = False
                btnZuechterVater.Visible = False
            End If
        End If
        GroupKönigin.Text = GetTerm("königin")
        ' The picture is always the first image of the list; the marking colour is shown
        ' separately through KöniginFarbeAnzeigen.
        PictureBoxKö.Image = frmImage.Königinnen_256.Images(0)
        If txtZeichennummer.Text = "" Then lblKö.Visible = False
        Call Set_Labels()

    End Sub

    Private Sub Paarungstyp_anzeigen()
        ' An empty or "0" mating value defaults to 5, written into the bound txtPaarung. CShort on
        ' the next line needs numeric text.
        If txtPaarung.Text = "" Or txtPaarung.Text = "0" Then txtPaarung.Text = "5"
        Dim Paar As Short = CShort(txtPaarung.Text)
        Try
            ' The mating number is passed as the click code with IDCode "Paarung". The current row
            ' of the result supplies the type name, and if there is no result the Catch shows "?".
            Call FillPaarungstyp("ZuchtPaarungstyp", "Paarung", Paar, True)
            Me.txtPaarungstypc.Text = Me.BindingSourcePaarung.Current("Paarungstyp")
        Catch ex As Exception
            Me.txtPaarungstypc.Text = "?"
        End Try

    End Sub

    Private Sub FillPaarungstyp(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        Me.mTA.ReadOnly = False
        If mTA.FillTable = True Then
            Me.BindingSourcePaarung.DataSource = mTA.BindingSource
        End If

    End Sub
    Private Sub btnändern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtPaarungstyp.Visible = False
        txtPaarungstypc.Visible = True

    End Sub

    ''' <summary>
    ''' Binding a control property twice throws, so this must run only once per form instance, which
    ''' Load ensures.
    ''' </summary>
    Private Sub Daten_Anbinden_Textfelder()

        lblVolkID.DataBindings.Add("text", BSKoenigin, "VolkID")
        txtRasse.DataBindings.Add("Text", BSKoenigin, "Rasse")
        txtSchlupftag.DataBindings.Add("Text", BSKoenigin, "Schlupftag")
        txtZeichenFarbe.DataBindings.Add("Text", BSKoenigin, "Zeichenfarbe")
        txtZeichennummer.DataBindings.Add("Text", BSKoenigin, "Zeichennummer")
        txtErsteEilage.DataBindings.Add("Text", BSKoenigin, "ErsteEilage")
        txtZuchtbuchNr.DataBindings.Add("Text", BSKoenigin, "ZuchtbuchNr")
        ' When the row has no book number, or there is no row at all, a zero placeholder in the
        ' book number format is shown.
        If txtZuchtbuchNr.Text = "" Then txtZuchtbuchNr.Text = "00-000-00000-0000"
        txtStand.DataBindings.Add("Text", BSKoenigin, "Stand")
        txtZüchtername.DataBindings.Add("Text", BSKoenigin, "Zuechter")
        txtZüchterNr.DataBindings.Add("Text", BSKoenigin, "Zuechternr")
        txtZüchterKurz.DataBindings.Add("Text", BSKoenigin, "Zuechterkurz")
        txtLandesverband.DataBindings.Add("Text", BSKoenigin, "ZuechterLV")
        txtLandesverbandNr.DataBindings.Add("Text", BSKoenigin, "ZuechterLVNR")
        txtBelegstelle.DataBindings.Add("Text", BSKoenigin, "Belegstelle")
        txtBelegstellenNr.DataBindings.Add("Text", BSKoenigin, "BelegstellenNr")
        txtBelegKurz.DataBindings.Add("Text", BSKoenigin, "BelegstelleKurz")
        txtBelegstellenID.DataBindings.Add("Text", BSKoenigin, "BelegstelleID")
        txtAbStammungMutter.DataBindings.Add("Text", BSKoenigin, "AbstammungMutter")
        txtAbStammungDrohn.DataBindings.Add("Text", BSKoenigin, "AbstammungDrohn")
        txtBuckiPedigree.DataBindings.Add("Text", BSKoenigin, "AbstammungB")

        txtLV2ATextBox.DataBindings.Add("Text", BSKoenigin, "LV2A")
        txtZ2ATextBox.DataBindings.Add("Text", BSKoenigin, "Z2A")
        txtNR2ATextBox.DataBindings.Add("Text", BSKoenigin, "NR2A")
        txtJ2ATextBox.DataBindings.Add("Text", BSKoenigin, "J2A")
        txtLV4ATextBox.DataBindings.Add("Text", BSKoenigin, "LV4A")
        txtZ4ATextBox.DataBindings.Add("Text", BSKoenigin, "Z4A")
        txtNR4ATextBox.DataBindings.Add("Text", BSKoenigin, "NR4A")
        txtJ4ATextBox.DataBindings.Add("Text", BSKoenigin, "J4A")
        ' The five flags are bound to Checked, so the columns must hold values that convert to
        ' Boolean.
        chkNachzuchteignung.DataBindings.Add("Checked", BSKoenigin, "Nachzuchteignung")
        chkgekört.DataBindings.Add("Checked", BSKoenigin, "gekört")
        chkZuchtvolk.DataBindings.Add("Checked", BSKoenigin, "Zuchtvolk")
        chkDrohnenvolk.DataBindings.Add("Checked", BSKoenigin, "Drohnenvolk")
        chkPrüfvolk.DataBindings.Add("Checked", BSKoenigin, "Prüfvolk")


    End Sub

    Private Sub Set_Labels()
        GroupKönigin.Text = GetTerm("königin")
        lblRasse.Text = GetTerm("rasse")
        lblGeburtsjahr.Text = GetTerm("schlupf")
        lblZeichenfarbe.Text = GetTerm("zeichenfarbe")
        lblZeichennummer.Text = GetTerm("zeichennummer")
        lblErsteEilage.Text = GetTerm("eilage")
        lblZuchtbuchnummer.Text = GetTerm("zuchtbuchnummer")
        lblDatum.Text = GetTerm("datum")
        lblPaarungstyp.Text = GetTerm("paarungsart")

        lblStandName.Text = GetTerm("bienenstand")
        lblBeute.Text = GetTerm("bienenbeute")
        ' This label shows the hive mark from the stock card form, not a localized term.
        lblBeutenkennung.Text = frmStockkarte.txtBeutenkennung.Text
        lblZüchtername.Text = GetTerm("zuechter")
        lblZuechterNr.Text = GetTerm("zuechternummer")
        lblZuechterKurz.Text = GetTerm("kurzbez")
        lblLandesverband.Text = GetTerm("landesverbandk")
        lblLandesverbandNr.Text = GetTerm("landesverbandno")
        lblBelegstelle.Text = GetTerm("belegstelle")
        lblBelegstellenNr.Text = GetTerm("belegstellekuz")
        radioOther.Text = GetTerm("abstammnungandere")
        chkNachzuchteignung.Text = GetTerm("nachzuchteignung")
        chkPrüfvolk.Text = GetTerm("pruefvolk")
        chkZuchtvolk.Text = GetTerm("zuchtvolk")
        chkDrohnenvolk.Text = GetTerm("drohnenvolk")
        chkgekört.Text = GetTerm("gekoert")
        radioBuckfast.Text = GetTerm("abstammnungbuckfast")
        GroupBox1.Text = GetTerm("zuechter ")
        lblAbstammung_D.Text = GetTerm("abstammnungd")
        lblAbstammung_M.Text = GetTerm("abstammnungm")
        lblLV2A.Text = GetTerm("zuchtLV2A")
        lblZ2A.Text = GetTerm("zuchtZ2A")
        lblNr2A.Text = GetTerm("zuchtNr2A")
        lblJ2A.Text = GetTerm("zuchtJ2A")
        lblLV4A.Text = GetTerm("zuchtLV4A")
        lblZ4A.Text = GetTerm("zuchtZ4A")
        lblNr4A.Text = GetTerm("zuchtNr4A")
        lblJ4A.Text = GetTerm("zuchtJ4A")
        btneinweiseln.Text = GetTerm("btneinweiseln")
        btnfremdeEinweiseln.Text = GetTerm("btnfremdeeinweiseln")

    End Sub

#Region "Combos anbinden"
    ''' <summary>
    ''' txtRasse also gets its Text bound to the Rasse column in Daten_Anbinden_Textfelder. The list
    ''' supplies the choices, and the binding holds the stored value.
    ''' </summary>
    Private Sub Combo_Einlesen_Rassen()
        Call FillRassen("ZuchtRassen", "", "", False)
        Dim Box As ComboBox
        Box = txtRasse
        With Box
            .DataSource = BindingSourceRassen
            .DisplayMember = "Rasse"
        End With
    End Sub

    Private Sub FillRassen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        Me.mTA.ReadOnly = False
        If mTA.FillTable = True Then
            Me.BindingSourceRassen.DataSource = mTA.BindingSource
        End If

    End Sub

    ''' <summary>
    ''' This list feeds the txtPaarungstypc combo, whose text Paarungstyp_anzeigen later sets to the
    ''' current mating type.
    ''' </summary>
    Private Sub Combo_Einlesen_Paarung()
        Call FillDGVPaarung("ZuchtPaarungstyp", "", "", False)

        Dim Box As ComboBox
        Box = txtPaarungstypc
        With Box
            .DataSource = BindingSourcePaarungstyp
            .DisplayMember = "Paarungstyp"
        End With
    End Sub

    Private Sub FillDGVPaarung(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        Me.mTA.ReadOnly = False
        If mTA.FillTable = True Then
            Me.BindingSourcePaarungstyp.DataSource = mTA.BindingSource
        End If

    End Sub

#End Region

    Private Sub Felder_Koenigin_leeren()
        ' The module-level NEU flag marks the record as new for code outside this file.
        NEU = True
        txtSchlupftag.Text = ""
        txtErsteEilage.Text = ""
        txtZeichennummer.Text = ""
        txtZeichenFarbe.Text = "0"
        Call KöniginFarbeAnzeigen(0)
        txtZüchtername.Text = ""
        txtZüchterNr.Text = ""
        txtBelegstelle.Text = ""
        txtBelegstelle.Enabled = True
        txtBelegstellenNr.Text = ""
        ' The shared Zuchtbuchnummer is reset to the same zero placeholder used when binding an
        ' empty book number.
        Zuchtbuchnummer = "00-000-00000-0000"
        txtZuchtbuchNr.Text = Zuchtbuchnummer
        txtZuchtbuchNr.Enabled = True
        txtLandesverband.Text = ""
        txtLandesverbandNr.Text = ""
        txtZüchterKurz.Text = ""
        txtVerhalten.Text = ""
        txtAbStammungDrohn.Text = ""
        txtAbStammungMutter.Text = ""
        txtBuckiPedigree.Text = ""
        txtPaarungstyp.Visible = False
        chkNachzuchteignung.CheckState = CheckState.Unchecked
        chkDrohnenvolk.CheckState = CheckState.Unchecked
        chkgekört.CheckState = CheckState.Unchecked
        chkZuchtvolk.CheckState = CheckState.Unchecked
        chkPrüfvolk.CheckState = CheckState.Unchecked
        ' Foreign-queen pictures are hidden, and the mother and father boxes are shown and emptied
        ' so the new record starts without a pedigree.
        Call Fremde_Eingabe_aktivieren(False)
        Call Box_Mutter_aktivieren()
        Call Box_Vater_aktivieren()
        Call Box_Mutter_löschen()
        Call Box_Vater_löschen()
        Call Beurteilung_löschen_abfragen()

    End Sub

    ''' <summary>
    ''' Booli shows or hides the foreign-entry pictures together with their labels. The "no queen"
    ''' label is hidden in both cases.
    ''' </summary>
    Private Sub Fremde_Eingabe_aktivieren(ByVal Booli As Boolean)
        lblkeinekoenigin.Visible = False
        Pic2b.Visible = Booli
        lblZB2b.Visible = Booli
        Pic3a.Visible = Booli
        lblZB3a.Visible = Booli
        Pic4b.Visible = Booli
        lblZB4b.Visible = Booli
        Pic6a.Visible = Booli
        lblZB6a.Visible = Booli
        Pic7a.Visible = Booli
        lblZB7a.Visible = Booli
        Pic12a.Visible = Booli
        lblZB12a.Visible = Booli
        PictureBox2.Visible = Booli
        PictureBox4.Visible = Booli
        PictureBox5.Visible = Booli
        PictureBox6.Visible = Booli
    End Sub

    Private Sub Box_Mutter_aktivieren()
        GroupMutter.Visible = True
        txtLV2ATextBox.Visible = True
        txtZ2ATextBox.Visible = True
        txtNR2ATextBox.Visible = True
        txtJ2ATextBox.Visible = True

    End Sub

    ''' <summary>
    ''' This is the counterpart of Box_Mutter_aktivieren and hides the same four mother fields along
    ''' with their group.
    ''' </summary>
    Private Sub Box_Mutter_De_aktivieren()
        GroupMutter.Visible = False
        txtLV2ATextBox.Visible = False
        txtZ2ATextBox.Visible = False
        txtNR2ATextBox.Visible = False
        txtJ2ATextBox.Visible = False

    End Sub
    ''' <summary>
    ''' These boxes are bound to LV2A, Z2A, NR2A and J2A, so clearing them blanks the mother's
    ''' association, breeder, number and year.
    ''' </summary>
    Private Sub Box_Mutter_löschen()
        txtLV2ATextBox.Text = ""
        txtZ2ATextBox.Text = ""
        txtNR2ATextBox.Text = ""
        txtJ2ATextBox.Text = ""

    End Sub

End Class
