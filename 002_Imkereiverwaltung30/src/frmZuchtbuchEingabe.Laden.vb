' Loads one Zuchtbuch record, chosen by the integer ID in the form's Tag, into an entry form and
' keeps a few of its columns in sync with the database. Load fills several BindingSources through
' the Fill helpers, which all reuse the shared mTA. The queen record goes into
' BindingSourceKoenigin. The ZuchtDrohnen rows for a Belegstelle and year go into BSDrohnen. Load
' then binds the 4A text boxes and shows the stored marking colour and Paarungstyp. The colour
' buttons and the mark-number box each write a single column straight to Zuchtbuch with an UPDATE
' keyed on Tag. The Buckfast/other radio buttons persist their choice in the registry value
' "Darstellung".
Imports Imkereiverwaltung_3._0.modConnect

Partial Public Class frmZuchtbuchEingabe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The call order matters. The Belegstelle list and its bound text boxes must exist before
    ''' Drohnen_holen and Belegstelle_einlesen read txtBelegstellenID. The queen row must be loaded
    ''' before Paartyp and Zeichenfarbe are read from BindingSourceKoenigin.Current.
    ''' </summary>
    Private Sub frmZuchtKönigin_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Form_in_Form_bringen(Me)

        Text = GetTerm("königin")

        GetEinstellungen("Einstellungen", "", "", False)

        GetMe("MyAdress", "", ClickID, False)


        ' Tag must hold an integer ID. Otherwise CInt throws and the rest of Load does not run.
        ClickID = CInt(Me.Tag)
        ' Filling the Belegstelle list first also binds txtBelegstellenID to the list's current
        ' row. Later steps read the station ID from that box.
        Combo_Einlesen_Belegstelle()

        Combo_Einlesen_Rassen()
        ' Later lines read BindingSourceKoenigin.Current, so this fill must produce at least one
        ' row.
        GetZuchtkönigin("Zuchtbuch", "ID", ClickID, True)

        Daten_Anbinden_Textfelder()
        ' This runs before Belegstelle_einlesen moves the station list. So it uses whichever
        ' station row is current at this point, together with the year in J1ATextBox.
        Drohnen_holen()

        ' Each binding has its own Try so one failure does not skip the others. Clear comes first
        ' because DataBindings.Add throws when the same property is already bound. When binding
        ' fails, the box falls back to "0".
        Try
            txtZ4A.DataBindings.Clear()
            txtZ4A.DataBindings.Add("Text", BSDrohnen, "Z4A")
        Catch ex As Exception
            txtZ4A.Text = "0"
        End Try


        ' This box has no fallback value on failure, so it keeps whatever text it had.
        Try
            txtLV4A.DataBindings.Clear()
            txtLV4A.DataBindings.Add("Text", BSDrohnen, "LV4A")
        Catch ex As Exception
        End Try


        Try
            txtNr4A.DataBindings.Clear()
            txtNr4A.DataBindings.Add("Text", BSDrohnen, "NR4A")
        Catch ex As Exception
            txtNr4A.Text = "0"
        End Try

        Try
            txtJ4A.DataBindings.Clear()
            txtJ4A.DataBindings.Add("Text", BSDrohnen, "J4A")
        Catch ex As Exception
            txtJ4A.Text = "0"
        End Try

        Try
            txtAbStammungDrohn.DataBindings.Clear()
            txtAbStammungDrohn.DataBindings.Add("Text", BSDrohnen, "Abstammung1")
        Catch ex As Exception
            txtAbStammungDrohn.Text = "0"
        End Try
        ' Indeterminate marks a failed binding, so it is not mistaken for a stored False.
        Try
            chkBuckfast.DataBindings.Clear()
            chkBuckfast.DataBindings.Add("Checked", BSDrohnen, "Buckfast")

        Catch ex As Exception
            chkBuckfast.CheckState = CheckState.Indeterminate

        End Try

        Control_Settings()
        Set_Toolbar_Tooltipps()
        Combo_Einlesen_Paarung()

        ' Set only after every list is filled and bound. The display steps below run with the flag
        ' already True.
        FormGeLaden = True


        Belegstelle_Wechsel_Textfelder_Ausschalten()

        btnübernehmen.Visible = False
        Textfelder_2A_Ausschalten()
        Textfelder_4A_Ausschalten()
        Belegstelle_einlesen()
        Bucki_Modus_Check()
        ' CType on a DBNull value throws InvalidCastException. An empty Paartyp or Zeichenfarbe
        ' column therefore ends Load here, before the colour and pairing type are shown.
        Paartyp = CType(BindingSourceKoenigin.Current.Item("Paartyp"), String)
        Zeichenfarbe = CType(BindingSourceKoenigin.Current.Item("Zeichenfarbe"), Integer)
        KöniginFarbeAnzeigen(Zeichenfarbe)
        Paarungstyp_anzeigen()


    End Sub

    ''' <summary>
    ''' Maps the stored colour number to an image and a label colour. Numbers are clamped to 0..5.
    ''' For example, 7 becomes 5 (image 5, lime label with black text), and -2 becomes 0 (image 0,
    ''' label hidden).
    ''' </summary>
    Private Sub KöniginFarbeAnzeigen(ByVal ImageNummer As Integer)
        lblKö.Visible = True
        If ImageNummer < 0 Then ImageNummer = 0
        If ImageNummer > 5 Then ImageNummer = 5
        PictureBoxKö.SizeMode = PictureBoxSizeMode.Normal
        ' With SizeMode Normal the image is drawn unscaled from the top-left corner of this fixed
        ' 180x220 box.
        PictureBoxKö.Height = 220
        PictureBoxKö.Width = 180
        ' The Königinnen_PNG image list must hold at least six images, because indexes 0 to 5 are
        ' reachable.
        PictureBoxKö.Image = Königinnen_PNG.Images.Item(ImageNummer)

        ' lblKö shows the mark number on the colour's background. The text colour is white on blue
        ' and red, and black on the lighter colours.
        Select Case ImageNummer
            Case 0
                lblKö.Visible = False
            Case 1
                lblKö.BackColor = Color.Blue
                lblKö.ForeColor = Color.White
            Case 2
                lblKö.BackColor = Color.White
                lblKö.ForeColor = Color.Black
            Case 3
                lblKö.BackColor = Color.Yellow
                lblKö.ForeColor = Color.Black
            Case 4
                lblKö.BackColor = Color.Red
                lblKö.ForeColor = Color.White
            Case 5
                lblKö.BackColor = Color.Lime
                lblKö.ForeColor = Color.Black
        End Select



    End Sub
    ''' <summary>
    ''' Each tooltip is the ToolInfo prefix, then the localised tip, then a line feed and a space.
    ''' </summary>
    Private Sub Set_Toolbar_Tooltipps()

        'Menuebutons

        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSave.Text = GetTerm("save")

        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")

        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")


    End Sub

    ''' <summary>
    ''' One handler serves all three toolbar buttons. It dispatches on the late-bound Name of the
    ''' sender, so renaming a button in the designer makes its click do nothing.
    ''' </summary>
    Private Sub TSSave_Click(sender As System.Object, e As System.EventArgs) Handles TSSave.Click, TSHelp.Click, TSExit.Click
        Select Case sender.name
            Case "TSSave"
                Zuchtbuch_Update()


            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()


        End Select

    End Sub
    Private Sub Coolbar_SaveButton_AN()
        With TStrip1
            TSSave.Enabled = True
        End With
    End Sub
    Private Sub Coolbar_SaveButton_Aus()
        With TStrip1
            TSSave.Enabled = False
        End With
    End Sub




    ''' <summary>
    ''' Runs inside Load. It replaces the caption set earlier, and the placeholder image set here is
    ''' replaced later when KöniginFarbeAnzeigen runs.
    ''' </summary>
    Private Sub Control_Settings()

        Text = GetMenuCaption("mnuzuchtbucheingabe")
        GroupKönigin.Text = GetTerm("königin")
        PictureBoxKö.Image = My.Forms.frmImage.Königinnen_256.Images(0)

        If txtZeichennummer.Text = "" Then lblKö.Visible = False

        Set_Labels()

        '-------------Variablen löschen  und voreinstellen------------------

        KommeVonZuchtKönigin = False
        ' The form starts unmodified, with Save disabled until something turns it back on.
        Changed = False

        Coolbar_SaveButton_Aus()

    End Sub
    ''' <summary>
    ''' Every caption comes from GetTerm. lblZuchtwertWinterfestigkeit is assigned twice, and the
    ''' later assignment with key "winterfest" is the one displayed.
    ''' </summary>
    Private Sub Set_Labels()
        'Überschriften  als Label zuordnen
        GroupKönigin.Text = GetTerm("königin")

        lblRasse.Text = GetTerm("rasse")
        lblGeburtsjahr.Text = GetTerm("schlupf")
        lblZeichenfarbe.Text = GetTerm("zeichenfarbe")
        lblZeichennummer.Text = GetTerm("zeichennummer")
        lblErsteEilage.Text = GetTerm("eilage")
        lblZuchtbuchnummer.Text = GetTerm("zuchtbuchnummer")
        lblDatum.Text = GetTerm("datum")
        lblPaarungstyp.Text = GetTerm("paarungsart")
        GroupBelegstelle.Text = GetTerm("belegstelle")
        lblZuechter.Text = GetTerm("zuechter")
        lblLandesverband.Text = GetTerm("landesverband")
        lblJahr.Text = GetTerm("jahr")
        lblBelegstelle.Text = GetTerm("belegstelle")
        lblBelegstellenNr.Text = GetTerm("belegstellennr")
        lblBelegstelleKurz.Text = GetTerm("belegstellekurz")
        radioOther.Text = GetTerm("abstammnungandere")
        GroupAbstammungAndere.Text = GetTerm("abstammnungandere")

        radioBuckfast.Text = GetTerm("abstammnungbuckfast")

        GroupBuckis.Text = GetTerm("abstammnungbuckfast")
        lblAbstammung_D.Text = GetTerm("abstammnungd")
        lblAbstammung_M.Text = GetTerm("abstammnungm")
        lblVerbleib.Text = GetTerm("verbleib")
        GroupHonig.Text = GetTerm("honigernte")
        lblErnteFrüh.Text = GetTerm("honigerntefrüh")
        lblErnteSommer.Text = GetTerm("honigerntesommer")
        lblErnteSpät.Text = GetTerm("honigerntespät")
        lblErnteGesamt.Text = GetTerm("honigerntegesamt")
        lblLinie.Text = GetTerm("zslinie")
        lblGF.Text = GetTerm("zsgf")
        lblKö1a.Text = GetTerm("Königin") & " (1a)"
        lblMutter2A.Text = GetTerm("zsMutter") & " (2a)"
        lblAnpaarung4A.Text = GetTerm("paarung") & " (4a)"
        GroupBeurteilung.Text = GetTerm("zuchtwert")
        lblZuchtwertWabensitz.Text = GetTerm("wabensitz")
        lblZuchtwertSanftmut.Text = GetTerm("Sanftmut")
        lblZuchtwertSchwarmneigung.Text = GetTerm("Schwarmneigung")
        lblZuchtwerFrühjahrsentwicklung.Text = GetTerm("Frühjahrsentwicklung")
        lblZuchtwertWinterfestigkeit.Text = GetTerm("Winterfestigkeit")
        lblZuchtwerVolksstärke.Text = GetTerm("volksstaerke")
        lblVitalitätBienen.Text = GetTerm("vitalitätbiee")
        lblVitalitätBrut.Text = GetTerm("vitalitätbrut")
        lblZuchtwertWinterfestigkeit.Text = GetTerm("winterfest")
        lblWirrbau.Text = GetTerm("wirrbau")
        lblPropolis.Text = GetTerm("propolismenge")
        lblFruchtbarkeit.Text = GetTerm("fruchtbarkeit")
        lblVarroabefall.Text = GetTerm("varroamenge")
        btnübernehmen.Text = GetTerm("uebernehmendateb")
    End Sub



    ''' <summary>
    ''' The choice is stored per user as "Darstellung". False means Buckfast and True means other.
    ''' Bucki_Modus_Check reads it back, so the choice also applies the next time the form opens.
    ''' </summary>
    Private Sub radioBuckfast_Click(sender As System.Object, e As System.EventArgs) Handles radioBuckfast.Click
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Darstellung", False)
        Bucki_Modus_Check()

    End Sub




    Private Sub radioOther_Click(sender As System.Object, e As System.EventArgs) Handles radioOther.Click
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Darstellung", True)

        Bucki_Modus_Check()
        ' Bucki_Modus_Check can show GroupBuckis again for a 19-character Zuchtbuch number. This
        ' line hides it anyway once "other" is picked.
        GroupBuckis.Visible = False
    End Sub

    Private Sub Bucki_Modus_Check()
        ' Registry.GetValue returns Nothing when the key itself is missing, and "True" only when
        ' the key exists but the value does not. The If(...) turns Nothing into "True" as well.
        ' SetValue with a Boolean stores the text "True" or "False", which CBool parses back.
        BevorzugteDarstellung = CBool(If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Darstellung", "True"), "True"))


        If BevorzugteDarstellung = True Then

            radioOther.Checked = True
            radioBuckfast.Checked = False
            GroupBuckis.Visible = False

        Else

            radioOther.Checked = False
            radioBuckfast.Checked = True

            ' BuckiModus is only ever set to True here, never back to False.
            BuckiModus = True
            GroupBuckis.Visible = True
        End If
        ' A Zuchtbuch number of exactly 19 characters shows the Buckfast group whatever the stored
        ' setting is.
        If Len(txtZuchtbuchNr.Text) = 19 Then GroupBuckis.Visible = True
    End Sub


    ''' <summary>
    ''' Each colour button sets Zeichenfarbe from 0 to 5 and saves it immediately, without Save.
    ''' Neutral also hides the label itself, so it disappears even when the UPDATE fails and the
    ''' display is not redrawn.
    ''' </summary>
    Private Sub btnNeutral_Click(sender As System.Object, e As System.EventArgs) Handles btnNeutral.Click



        Zeichenfarbe = 0

        Königin_Farbe_ändern()

        lblKö.Visible = False
    End Sub

    Private Sub btnblau_Click(sender As System.Object, e As System.EventArgs) Handles btnblau.Click

        Zeichenfarbe = 1

        Königin_Farbe_ändern()

    End Sub

    Private Sub btnweiss_Click(sender As System.Object, e As System.EventArgs) Handles btnweiss.Click

        Zeichenfarbe = 2

        Königin_Farbe_ändern()

    End Sub

    Private Sub btngelb_Click(sender As System.Object, e As System.EventArgs) Handles btngelb.Click

        Zeichenfarbe = 3

        Königin_Farbe_ändern()

    End Sub

    Private Sub btnrot_Click(sender As System.Object, e As System.EventArgs) Handles btnrot.Click

        Zeichenfarbe = 4

        Königin_Farbe_ändern()

    End Sub

    Private Sub btngrün_Click(sender As System.Object, e As System.EventArgs) Handles btngrün.Click

        Zeichenfarbe = 5

        Königin_Farbe_ändern()

    End Sub

    ''' <summary>
    ''' These tooltips are fixed text and are set again on every hover.
    ''' </summary>
    Private Sub btnweiss_MouseHover(sender As System.Object, e As System.EventArgs) Handles btnweiss.MouseHover
        ToolTip1.SetToolTip(btnweiss, "2011/2016")
    End Sub
    Private Sub btngelb_MouseHover(sender As System.Object, e As System.EventArgs) Handles btngelb.MouseHover
        ToolTip1.SetToolTip(btngelb, "2012/2017")
    End Sub
    Private Sub btnrot_MouseHover(sender As System.Object, e As System.EventArgs) Handles btnrot.MouseHover
        ToolTip1.SetToolTip(btnrot, "2013/2018")
    End Sub
    Private Sub btngrün_MouseHover(sender As System.Object, e As System.EventArgs) Handles btngrün.MouseHover
        ToolTip1.SetToolTip(btngrün, "2009/2014")
    End Sub
    Private Sub btnblau_MouseHover(sender As System.Object, e As System.EventArgs) Handles btnblau.MouseHover
        ToolTip1.SetToolTip(btnblau, "2010/2015")
    End Sub

    ''' <summary>
    ''' Writes the colour straight to the database. The ID is read again from Tag. If the update
    ''' throws, the display is not redrawn either, because the error is caught and shown before
    ''' KöniginFarbeAnzeigen runs.
    ''' </summary>
    Private Sub Königin_Farbe_ändern()

        Try

            ' The ID is read again from Tag, so the UPDATE hits the same record Load showed.
            ClickID = CInt(Me.Tag)

            ' Zeichenfarbe is written as a quoted text literal. The ID is an Integer, so only
            ' digits reach the WHERE clause.
            SQL = "UPDATE Zuchtbuch" & " SET Zeichenfarbe= '" & Zeichenfarbe & "' WHERE ID = " & ClickID

            execNQuery(SQL)
            KöniginFarbeAnzeigen(Zeichenfarbe)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' The label mirrors the mark number. For example, "12" with colour 3 makes it visible, while
    ''' "" or "abc" (Val gives 0) hides it. A positive number with colour 0 leaves the visibility
    ''' unchanged.
    ''' </summary>
    Private Sub txtZeichennummer_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZeichennummer.TextChanged

        lblKö.Text = txtZeichennummer.Text

        If Val(lblKö.Text) > 0 Then
            If Zeichenfarbe > 0 Then lblKö.Visible = True
        Else
            lblKö.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' The mark number is saved when the mouse leaves the box, and only when Val of the text is
    ''' positive. Single quotes are doubled before they go into the SQL literal.
    ''' </summary>
    Private Sub txtZeichennummer_MouseLeave(sender As System.Object, e As System.EventArgs) Handles txtZeichennummer.MouseLeave
        Try
            If Val(txtZeichennummer.Text) > 0 Then

                ClickID = CInt(Me.Tag)

                SQL = "UPDATE Zuchtbuch SET Zeichen= '" & txtZeichennummer.Text.Replace("'", "''") & "' WHERE ID = " & ClickID

                execNQuery(SQL)


            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Exit Sub skips the redraw below when the UPDATE fails.
            Exit Sub
        End Try

        ' Runs even when nothing was saved. With a colour above 0 this makes the label visible
        ' again, even for an empty or zero number.
        KöniginFarbeAnzeigen(Zeichenfarbe)

    End Sub

    ''' <summary>
    ''' All the Fill helpers follow one pattern and overwrite the shared mTA. After Load, mTA refers
    ''' to the ZuchtPaarungstyp adapter, because that fill runs last. When FillTable returns False,
    ''' the BindingSource keeps its previous DataSource.
    ''' </summary>
    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' Den Provider aufmachen und die Datasets füllen
        If mTA.FillTable Then
            ' BindingSource mit den Daten binden
            BindingSourceEinstellungen.DataSource = mTA.BindingSource
        End If
    End Sub


    ''' <summary>
    ''' The combo lists the Rasse column of every ZuchtRassen row.
    ''' </summary>
    Private Sub Combo_Einlesen_Rassen()

        FillRassen("ZuchtRassen", "", "", False)
        With txtRasse
            .DataSource = BindingSourceRassen
            .DisplayMember = "Rasse"
        End With


    End Sub

    Private Sub FillRassen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' Den Provider aufmachen und die Datasets füllen
        If mTA.FillTable Then
            ' BindingSource mit den Daten binden
            BindingSourceRassen.DataSource = mTA.BindingSource
        End If
    End Sub

    ''' <summary>
    ''' txtPaarungstyp and txtPaarungKurz follow the current row of BindingSourcePaarungstyp. Moving
    ''' Position in Paarungstyp_anzeigen therefore updates them. The Try swallows the error a second
    ''' Add of the same binding would raise.
    ''' </summary>
    Private Sub Combo_Einlesen_Paarung()

        FillDGVPaarung("ZuchtPaarungstyp", "", "", False)

        With txtPaarungstypc
            .DataSource = BindingSourcePaarungstyp
            .DisplayMember = "Paarungstyp"

        End With
        Try

            txtPaarungstyp.DataBindings.Add("Text", BindingSourcePaarungstyp, "Paarung")
            txtPaarungKurz.DataBindings.Add("Text", BindingSourcePaarungstyp, "Kurzbez")

        Catch ex As Exception
        End Try

    End Sub

    Private Sub FillDGVPaarung(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' Den Provider aufmachen und die Datasets füllen
        If mTA.FillTable Then
            ' BindingSource mit den Daten binden
            BindingSourcePaarungstyp.DataSource = mTA.BindingSource
        End If
    End Sub

    ''' <summary>
    ''' Finds the row whose Paarung equals Paartyp and makes it current. The combo text and
    ''' txtPaarungstyp then take that row's values. For example, a stored "0" becomes "5", and the
    ''' row with Paarung 5 is shown.
    ''' </summary>
    Private Sub Paarungstyp_anzeigen()

        Dim Einstellung As String

        ' Falls back to Paarung "5" when no type is stored or the stored type is "0" (ZuchtPaarungstyp
        ' has no row 0). That value must exist in ZuchtPaarungstyp.
        If Paartyp = "" Or Paartyp = "0" Then Paartyp = "5"
        ' Mono: das Anbinden von txtBelegstelle (Load) rückt die Belegstellen-Liste und ruft hierher, bevor Combo_Einlesen_Paarung die Liste füllt; Find wirft dann und beendet den Load.
        If BindingSourcePaarungstyp.DataSource Is Nothing Then Exit Sub

        With BindingSourcePaarungstyp
            .Position = .Find("Paarung", Paartyp)
            Einstellung = CType(.Current.Item("Paarungstyp"), String)
            txtPaarungstypc.Text = Einstellung

            txtPaarungstyp.Text = CType(.Current.Item("Paarung"), String)

        End With
    End Sub

    ''' <summary>
    ''' Loads the MyAdress rows into BSMyAdress.
    ''' </summary>
    Private Sub GetMe(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' Die Adressen holen
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' Den Provider aufmachen und die Datasets füllen
        If mTA.FillTable Then
            ' BindingSource mit den Daten binden
            BSMyAdress.DataSource = mTA.BindingSource
        End If
    End Sub


    ''' <summary>
    ''' DisplayMember and ValueMember are both Name. The four text boxes share
    ''' BindingSourceBelegstelle, so they always show the station that is selected in the combo.
    ''' </summary>
    Private Sub Combo_Einlesen_Belegstelle()

        FillBelegstelle("ZuchtBelegstelle", "", "", False)


        With txtBelegstelle
            .DataSource = BindingSourceBelegstelle
            .DisplayMember = "Name"
            .ValueMember = "Name"
        End With
        Try
            txtBelegstellenID.DataBindings.Add("Text", BindingSourceBelegstelle, "ID")
            txtBelegstelleKurzbez.DataBindings.Add("Text", BindingSourceBelegstelle, "kurz")
            txtBelegstellenNr.DataBindings.Add("Text", BindingSourceBelegstelle, "BelegstellenNr")
            txtBelegPaartyp.DataBindings.Add("Text", BindingSourceBelegstelle, "Paartyp")


        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Walks the station list from the first row. It compares the queen's BelegstelleID with
    ''' txtBelegstellenID, which follows the list position. For example, with IDs 1, 2, 3 and
    ''' BelegstelleID 3, it moves twice and stops with row 3 current and its Name in TextBox1. Any
    ''' exception, such as a DBNull ID or an empty box, is swallowed.
    ''' </summary>
    Private Sub Belegstelle_einlesen()


        Try
            BindingSourceBelegstelle.MoveFirst()

            Dim AnzInventory As Integer = BindingSourceBelegstelle.Count

            Dim BelegstellenID As Integer


            For x = 0 To AnzInventory

                BelegstellenID = BindingSourceKoenigin.Current.Item("BelegstelleID")

                If BelegstellenID = CInt(txtBelegstellenID.Text) Then
                    TextBox1.Text = BindingSourceBelegstelle.Current.Item("Name")
                    Exit For
                Else
                    BindingSourceBelegstelle.MoveNext()
                End If

            Next
        Catch ex As Exception
        End Try
        ' Ohne eigene Belegstelle zeigt die Box keine (die Liste bleibt trotzdem auf einer Zeile stehen).
        If TextBox1.Text = "" Then txtBelegstelle.Text = ""

    End Sub
    ''' <summary>
    ''' A failure anywhere here, including the database fill, is swallowed, and BSDrohnen keeps its
    ''' previous data.
    ''' </summary>
    Private Sub Drohnen_holen()

        Try

            MerkID = CInt(txtBelegstellenID.Text)
            ' An empty year defaults to the current year and is also written back into the box.
            If J1ATextBox.Text = "" Then J1ATextBox.Text = CStr(Date.Today.Year)
            Jahr = CInt(J1ATextBox.Text)

            ' Selects the drone rows for one station and one year. Both values are Integers, so
            ' only digits go into the SQL.
            SQL = "select * from ZuchtDrohnen " & _
                    " WHERE (((ZuchtDrohnen.[BelegstelleID])=" & MerkID & " AND (ZuchtDrohnen.[Jahr])=" & Jahr & ")); "

            GetDrohnen(SQL, MerkID, Jahr)

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The adapter builds its own connection from mCnnStr and opens and closes it during Fill. mCnn
    ''' is opened outside the Try, so if Open fails, the Finally never runs and the exception goes
    ''' to the caller.
    ''' </summary>
    Private Sub GetDrohnen(ByVal SQLANZ As String, ByVal ID As Integer, ByVal Jahr As Integer)
        Dim table1 As DataTable
        Dim myAdapter As OleDb.OleDbDataAdapter = Nothing

        myAdapter = New OleDb.OleDbDataAdapter(SQLANZ, mCnnStr)

        mCnn.Open()

        Dim ds As DataSet = New DataSet

        Try
            myAdapter.Fill(ds, "ZuchtDrohnen")
        Finally
            mCnn.Close()
        End Try
        table1 = ds.Tables("ZuchtDrohnen")


        BSDrohnen.DataSource = table1

        ' With no drone rows for that station and year, the station combo is disabled.
        If BSDrohnen.Count = 0 Then
            'keine Drohnen hinterlegt
            txtBelegstelle.Enabled = False

        Else
            txtBelegstelle.Enabled = True
        End If


    End Sub
    ''' <summary>
    ''' Fills BindingSourceBelegstelle, which the station combo and the four bound text boxes depend
    ''' on.
    ''' </summary>
    Private Sub FillBelegstelle(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' Den Provider aufmachen und die Datasets füllen
        If mTA.FillTable Then
            ' BindingSource mit den Daten binden
            BindingSourceBelegstelle.DataSource = mTA.BindingSource
        End If

    End Sub
    ''' <summary>
    ''' Fills BindingSourceKoenigin, which Load, Belegstelle_einlesen and the pairing display read
    ''' through Current.
    ''' </summary>
    Private Sub GetZuchtkönigin(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' Den Provider aufmachen und die Datasets füllen
        If mTA.FillTable Then
            ' BindingSource mit den Daten binden
            BindingSourceKoenigin.DataSource = mTA.BindingSource
        End If

    End Sub

End Class
