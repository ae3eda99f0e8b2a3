''' <summary>
''' Edits the rows of table ZuchtBelegstelle one at a time: on load the table is read through a
''' table adapter into BSAdressBelegstelle, which the hidden grid DGV and all bound text boxes,
''' check boxes and radio buttons follow. One toolbar handler sends each button to clearing the
''' fields, saving, deleting, printing, the list view or a move of the binding source. The flag NEU
''' decides whether a save inserts or updates; clearing the fields sets it, and a save or any
''' position change resets it. Inserts and updates run as OleDb commands on the form's own
''' connection, after which FillDGV rereads the table so the controls show the stored row. The
''' pairing type travels as a number in the bound txtPaartyp, written by the pairing radio clicks
''' and read back by Belegstellentyp_einlesen.
''' </summary>
Public Class frmZuchtBelegstelle
  ''' <summary>
  ''' Holds the grid layout: it is read from tableBelegstelle.xml each time list mode opens and
  ''' written back when the form closes.
  ''' </summary>
  Private myDGVSettings As clsDGVSettings

  ''' <summary>
  ''' Own connection built from mCnnStr, separate from the mCnn that the table adapters use;
  ''' Ausfuehren_mit_Parametern and SetMaxLength_Textfelder_ZuchtBelegstelle open and close it
  ''' around each use.
  ''' </summary>
  Dim conn As New OleDb.OleDbConnection(mCnnStr)

  ''' <summary>
  ''' True only between Textfelder_leeren and the next save or position change; Belegstelle_anlegen
  ''' inserts a new row when it is True and updates the current row when it is False.
  ''' </summary>
  Dim NEU As Boolean

  ''' <summary>
  ''' Mirrors TSListe.Checked: True while the grid replaces the detail group.
  ''' </summary>
  Dim ListenModus As Boolean = False

  ''' <summary>
  ''' Reassigned by every FillDGV and FillRassen call, so it refers to whichever table was filled
  ''' last; after Load that is the ZuchtRassen adapter.
  ''' </summary>
  Public WithEvents mTA As clsDbIO.clsTableAdapter
#Region "Beim Start"
  ''' <summary>
  ''' The order matters: FillDGV gives BSAdressBelegstelle the table before TextFelder_anbinden
  ''' binds controls to its column names, and Set_Labels fills the captions that list mode later
  ''' copies into the grid headers.
  ''' </summary>
  Private Sub frmBelegstelle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Form_in_Form_bringen(Me)

  
    ' Defaultsetting
    myDGVSettings = New clsDGVSettings(DGV)

    '//// ini für Texte
    Text = GetMenuCaption("mnubelegstelle")


    '//// Fülle das DGV
    Call FillDGV("zuchtBelegstelle", "", "True", False)


    ' Fills the race list behind txtRasse; this also leaves mTA pointing at the ZuchtRassen
    ' adapter.
    Call Combo_Einlesen_Rassen()

    '//// Felder anbinden
    Call TextFelder_anbinden()

    '///// DGV unsichtbar machen
    DGV.Visible = False
    ' Mono: ein Grid ohne ganze sichtbare Zeile wirft beim Wechsel des Datensatzes (Scrollen), die Felder folgen dann nicht mehr.
    DGV.Height = Group.Height

    '//// Labels
    Call Set_Labels()


    ' Whatever TextFelder_anbinden decided from radioInsel, the pairing group starts hidden;
    ' clicks on the location radios or a change of the Buckfast box show or hide it again.
    GroupPaarungstyp.Visible = False


    ' Opens conn for the schema query, so conn must be closed when this runs.
    Call SetMaxLength_Textfelder_ZuchtBelegstelle()

    '//// Text Check
    Text_Check(Me.Controls, False)

    ' Runs last, after Set_Labels, so all captions and tooltips come from GetTerm.
    Call Set_Toolbar_Tooltipps()

  End Sub

#End Region


#Region "Toolbar Klick Ereignisse"
  ''' <summary>
  ''' One handler for all fourteen toolbar buttons; the button's Name picks the action.
  ''' </summary>
  Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSPrint.Click, TSListe.Click, TSDrohne.Click, TSFirst.Click, TSBack.Click, TSNext.Click, TSLast.Click, TSEinstellung.Click, TSInternet.Click, TSHelp.Click, TSExit.Click
    ' sender is Object, so .name is resolved at run time; a button renamed in the designer
    ' silently matches no case and does nothing.
    Select Case (sender.name)

      Case "TSNeu"
        ' Starts a new record: blanks the controls and sets NEU, so the next TSSave inserts.
        Call Textfelder_leeren()
      Case "TSSave"
        ' Inserts or updates, depending on NEU.
        Call Belegstelle_anlegen()
      Case "TSCancel"
        Call Belegstelle_löschen()

      Case "TSPrint"
        Call Drucken_Belegstellen()
      Case "TSListe"
        Call Listenmodus_anzeigen()
      Case "TSDrohne"
        ' Opened modally, so the form waits until the drone dialog closes.
        frmZuchtBelegstellenDrohnen.ShowDialog()

      Case "TSFirst"
        ' Each move raises PositionChanged, which resets NEU and reloads the pairing radios and
        ' fee formatting for the new row.
        BSAdressBelegstelle.MoveFirst()
      Case "TSBack"
        BSAdressBelegstelle.MovePrevious()
      Case "TSNext"
        BSAdressBelegstelle.MoveNext()
      Case "TSLast"
        BSAdressBelegstelle.MoveLast()

      Case "TSInternet"
        ' Opens the web address through the shell, that is with the system's default handler.
        Process.Start("http://www.vendor.example")
      Case "TSEinstellung"
        ' Shown modelessly, unlike the drone dialog.
        frmEinstellungen.Show()
      Case "TSHelp"
        Call Hilfe_aufrufen()
      Case "TSExit"
        ' Close raises FormClosing, which saves the grid layout and disposes the form.
        Me.Close()

    End Select
  End Sub

#End Region

#Region "Toolbar Tooltipps"
  ''' <summary>
  ''' Every tooltip is built the same way: the ToolInfo prefix, the localized term, a line feed and
  ''' a trailing space.
  ''' </summary>
  Private Sub Set_Toolbar_Tooltipps()

    TSNeu.ToolTipText() = ToolInfo & GetTerm("tippNeu") & Chr(10) & " "
    TSNeu.Text = GetTerm("Neu")

    TSSave.ToolTipText() = ToolInfo & GetTerm("tippsave") & Chr(10) & " "
    TSSave.Text = GetTerm("save")

    TSCancel.ToolTipText() = ToolInfo & GetTerm("tippcancel") & Chr(10) & " "
    TSCancel.Text = GetTerm("delete")

    TSPrint.ToolTipText() = ToolInfo & GetTerm("print") & Chr(10) & " "
    TSPrint.Text = GetTerm("print")
    TSListe.ToolTipText() = ToolInfo & GetTerm("listendarstellung") & Chr(10) & " "
    TSListe.Text = GetTerm("printlist")
    TSDrohne.ToolTipText() = ToolInfo & GetTerm("drohnenvolk") & Chr(10) & " "
    TSDrohne.Text = GetTerm("drohnen")


    TSFirst.ToolTipText() = ToolInfo & GetTerm("tippFirst") & Chr(10) & " "
    TSFirst.Text = GetTerm("first")
    TSBack.ToolTipText() = ToolInfo & GetTerm("tippBack") & Chr(10) & " "
    TSBack.Text = GetTerm("Back")
    TSNext.ToolTipText() = ToolInfo & GetTerm("tippNext") & Chr(10) & " "
    TSNext.Text = GetTerm("Next")
    TSLast.ToolTipText() = ToolInfo & GetTerm("tippLast") & Chr(10) & " "
    TSLast.Text = GetTerm("Last")

    TSEinstellung.ToolTipText() = ToolInfo & GetTerm("optionen") & Chr(10) & " "
    TSEinstellung.Text = GetTerm("optionen")
    TSInternet.ToolTipText() = ToolInfo & GetTerm("tippInternet") & Chr(10) & " "
    TSInternet.Text = GetTerm("internet")
    TSHelp.ToolTipText() = ToolInfo & GetTerm("tipphelp") & Chr(10) & " "
    TSHelp.Text = GetTerm("help")
    TSExit.ToolTipText() = ToolInfo & GetTerm("tippExit") & Chr(10) & " "
    TSExit.Text = GetTerm("exit")
  End Sub

#End Region


#Region "Daten aufbereiten und Darstellen"

  '/// Lese die Daten ins DGV ein 
  Private Sub FillDGV(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

    ' GetTableAdapter works on mCnn, not on conn; IDCode, Clickcode and Alle are handed through
    ' unchanged.
    mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)

    mTA.ReadOnly = False
    ' When FillTable returns False, the binding source keeps its previous list and only the status
    ' count below is refreshed.
    If mTA.FillTable() = True Then
      ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste, wirft das Neubinden; erst auf die erste Zeile, danach zurück.
      Dim Pos As Integer = BSAdressBelegstelle.Position
      BSAdressBelegstelle.Position = 0
      BSAdressBelegstelle.DataSource = mTA.BindingSource
      DGV.DataSource = BSAdressBelegstelle
      ' The Position setter clamps to the new list: if Pos was 4 and the reread list has 4 rows
      ' (indices 0 to 3), the current row becomes index 3.
      BSAdressBelegstelle.Position = Pos
    End If

    ' E.g. 12 rows give "12 Belegstellen".
    ToolStripStatusLabel1.Text = BSAdressBelegstelle.Count & " Belegstellen"

  End Sub
  ''' <summary>
  ''' Called once from Load; adding a second binding for the same control property throws, so it
  ''' must not run again.
  ''' </summary>
  Private Sub TextFelder_anbinden()


    ' txtRasse also has BindingSourceRassen as its list source; its Text, the chosen race, is what
    ' goes into the Rasse column.
    txtRasse.DataBindings.Add("Text", Me.BSAdressBelegstelle, "Rasse")
    txtName.DataBindings.Add("Text", Me.BSAdressBelegstelle, "Name")
    txtCode.DataBindings.Add("Text", Me.BSAdressBelegstelle, "Code")
    txtKurz.DataBindings.Add("Text", Me.BSAdressBelegstelle, "Kurz")
    txtBelegNr.DataBindings.Add("Text", Me.BSAdressBelegstelle, "BelegstellenNr")
    txtBelegLV.DataBindings.Add("Text", Me.BSAdressBelegstelle, "BelegLV")


    txtBetreiber1.DataBindings.Add("Text", Me.BSAdressBelegstelle, "Betreiber1")
    txtBetreiber2.DataBindings.Add("Text", Me.BSAdressBelegstelle, "Betreiber2")
    txtAnsprechpartner.DataBindings.Add("Text", Me.BSAdressBelegstelle, "Ansprechpartner")

    txtBetreiberStrasse.DataBindings.Add("Text", Me.BSAdressBelegstelle, "BetreiberStr")
    txtBetreiberPlz.DataBindings.Add("Text", Me.BSAdressBelegstelle, "BetreiberPlz")
    txtBetreiberOrt.DataBindings.Add("Text", Me.BSAdressBelegstelle, "BetreiberOrt")

    txtBetreiberTel.DataBindings.Add("Text", Me.BSAdressBelegstelle, "BetreiberTel")
    txtTelMobil.DataBindings.Add("Text", Me.BSAdressBelegstelle, "BetreiberTelMobil")
    txtBetreiberFax.DataBindings.Add("Text", Me.BSAdressBelegstelle, "BetreiberFax")
    txtBetreiberEMail.DataBindings.Add("Text", Me.BSAdressBelegstelle, "BetreiberMail")


    txtZuchtrichtung.DataBindings.Add("Text", Me.BSAdressBelegstelle, "Zuchtrichtung")
    txtSchutzkreis.DataBindings.Add("Text", Me.BSAdressBelegstelle, "Schutzkreiskm")
    txtVeterinär.DataBindings.Add("Text", Me.BSAdressBelegstelle, "Veterinäramt")
    txtBeschreibung.DataBindings.Add("Text", Me.BSAdressBelegstelle, "Beschreibung")
    txtÖffnungszeiten.DataBindings.Add("Text", Me.BSAdressBelegstelle, "Öffnungszeiten")

    txtPaartyp.DataBindings.Add("Text", Me.BSAdressBelegstelle, "Paartyp")

    ' Checked bindings need column values that convert to Boolean.
    chkEwk.DataBindings.Add("Checked", Me.BSAdressBelegstelle, "EWK")
    chkMWK.DataBindings.Add("Checked", Me.BSAdressBelegstelle, "MWK")
    chkBuckfast.DataBindings.Add("Checked", Me.BSAdressBelegstelle, "Buckfast")

    ' The three location radios are bound to three separate columns, and the save methods store
    ' them as separate values.
    radioLand.DataBindings.Add("Checked", Me.BSAdressBelegstelle, "Land")
    radioInsel.DataBindings.Add("Checked", Me.BSAdressBelegstelle, "Insel")
    radioGebirge.DataBindings.Add("Checked", Me.BSAdressBelegstelle, "Gebirge")
    txtEKW.DataBindings.Add("Text", Me.BSAdressBelegstelle, "GebührEWK")
    txtMWK.DataBindings.Add("Text", Me.BSAdressBelegstelle, "GebührMWK")
    ' Shows the fees as currency in the current culture, e.g. 12.5 becomes "12,50 €" under a
    ' German culture; empty or non-numeric text makes CDec throw, the catch leaves the raw text,
    ' and if the first line throws the second fee is not formatted.
    Try
      txtEKW.Text = CDec(txtEKW.Text).ToString("C")
      txtMWK.Text = CDec(txtMWK.Text).ToString("C")
    Catch ex As Exception

    End Try

    ' Sets the pairing radios from the bound Paartyp value of the first row.
    Call Belegstellentyp_einlesen()

    ' An island station has no pairing choice, so the group is hidden only when radioInsel is
    ' checked.
    If radioInsel.Checked = True Then
      GroupPaarungstyp.Visible = False
    Else
      GroupPaarungstyp.Visible = True
    End If
  End Sub

  ''' <summary>
  ''' Maps the numeric Paartyp code to the radios: 2 checks radioInsel, 3, 4 and 6 check exactly one
  ''' of the three pairing radios, and any other value leaves all radios as they were. Text that is
  ''' not a number throws in Convert.ToInt16; PositionChanged catches that, the call from
  ''' TextFelder_anbinden does not.
  ''' </summary>
  Private Sub Belegstellentyp_einlesen()

    ' Empty text becomes "0" in the bound box, which matches no case below and so leaves the
    ' radios unchanged.
    If txtPaartyp.Text = "" Then
      txtPaartyp.Text = "0"
    End If
    Select Case Convert.ToInt16(txtPaartyp.Text)

      ' Only radioInsel is set; the pairing radios keep their state, since the group is hidden for
      ' islands.
      Case 2 ' Insel
        radioInsel.Checked = True

      Case 3 ' 2Linie
        radio2Rasse.Checked = False
        radio2Linie.Checked = True
        radio2Toleranz.Checked = False

      Case 4 ' 2Rasse
        radio2Rasse.Checked = True
        radio2Linie.Checked = False
        radio2Toleranz.Checked = False


      Case 6 ' 2Toleranz
        radio2Rasse.Checked = False
        radio2Linie.Checked = False
        radio2Toleranz.Checked = True

    End Select
  End Sub

  ''' <summary>
  ''' The three click handlers write the codes 3, 4 and 6 that Belegstellentyp_einlesen reads back;
  ''' the bound txtPaartyp carries the code into both save methods.
  ''' </summary>
  Private Sub radio2Linie_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio2Linie.Click
    txtPaartyp.Text = "3"

  End Sub

  Private Sub radio2Rasse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio2Rasse.Click

    txtPaartyp.Text = "4"

  End Sub

  Private Sub radio2Toleranz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio2Toleranz.Click

    txtPaartyp.Text = "6"


  End Sub

  ''' <summary>
  ''' Also feeds list mode, whose column headers copy these label texts, so it must run before
  ''' Listenmodus_anzeigen.
  ''' </summary>
  Private Sub Set_Labels()

    lblRasse.Text = GetTerm("rasse")
    lblName.Text = GetTerm("name")
    lblCode.Text = GetTerm("code")
    lblBelegLV.Text = GetTerm("landesverbandno")
    lblBelegNr.Text = GetTerm("belegstellennr")
    lblkurz.Text = GetTerm("kurzbez")

    lblBetreiber1.Text = GetTerm("betreiber")
    lblBetreiber2.Text = GetTerm("betreiber")
    lblAnsprechpartner.Text = GetTerm("ansprechpartner")
    lblStrasse.Text = GetTerm("strasse")
    lblPlz.Text = GetTerm("plz")
    lblOrt.Text = GetTerm("ort")

    lblTel.Text = GetTerm("telefon")
    lblEMail.Text = GetTerm("e-mail")
    lblMobil.Text = GetTerm("telefonmobil")
    lblFax.Text = GetTerm("fax")

    lblZuchtrichtung.Text = GetTerm("zuchtrichtung")
    lblSchutzkreis.Text = GetTerm("schutzzone")
    lblVeterinär.Text = GetTerm("veterinär")
    lblBeschreibung.Text = GetTerm("beschreibung")
    lblÖffnungszeiten.Text = GetTerm("oeffnungszeiten")
    lblGebühr.Text = GetTerm("gebuehr")
    chkEwk.Text = GetTerm("ewk")
    chkMWK.Text = GetTerm("mehrwabenkästchen")
    chkBuckfast.Text = GetTerm("buckfast")
    radioLand.Text = GetTerm("landb")
    radioInsel.Text = GetTerm("inselb")
    radioGebirge.Text = GetTerm("gebirgsb")

    Group.Text = GetTerm("belegstelle")
    GroupPaarungstyp.Text = GetTerm("paarung")

    radio2Linie.Text = GetTerm("zslinie")
    radio2Rasse.Text = GetTerm("rasse")
    radio2Toleranz.Text = GetTerm("andere")

  End Sub

  ''' <summary>
  ''' txtRasse lists the races from ZuchtRassen and shows their Rasse column.
  ''' </summary>
  Private Sub Combo_Einlesen_Rassen()

    FillRassen("ZuchtRassen", "", "", False)
    With txtRasse
      .DataSource = BindingSourceRassen
      .DisplayMember = "Rasse"
    End With
  End Sub

  ''' <summary>
  ''' Same steps as FillDGV but for BindingSourceRassen; if FillTable returns False the race list
  ''' stays as it was.
  ''' </summary>
  Private Sub FillRassen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

    mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)

    mTA.ReadOnly = False
    If mTA.FillTable() = True Then
      BindingSourceRassen.DataSource = mTA.BindingSource

    End If

  End Sub


  ''' <summary>
  ''' Toggles on TSListe.Checked: the first call swaps the detail group for the grid and sets up its
  ''' columns, the next call swaps back.
  ''' </summary>
  Private Sub Listenmodus_anzeigen()

    With DGV

      If TSListe.Checked = False Then
        TSListe.Checked = True
        ListenModus = True
        Group.Visible = False
        .Visible = True
        '//// TOOLSTRIP Status ändern und als Referenz für Menüklick
        TSListe.Checked = True


        ' The grid takes the group's place and width; its height is the form height minus 150
        ' pixels.
        .Top = Group.Top
        .Height = Me.Height - 150
        .Width = Group.Width

        ' Spalten
        .Columns("ID").Visible = False

        ' Headers reuse the label texts set by Set_Labels; a column name not present in the table
        ' makes this line throw.
        .Columns("Rasse").HeaderText = lblRasse.Text
        .Columns("Name").HeaderText = lblName.Text
        .Columns("BelegLV").HeaderText = lblBelegLV.Text
        .Columns("BelegstellenNr").HeaderText = lblBelegNr.Text
        .Columns("Paartyp").HeaderText = GetTerm("paarung")

        .Columns("Code").HeaderText = lblCode.Text
        .Columns("Kurz").HeaderText = lblkurz.Text
        .Columns("Betreiber1").HeaderText = lblBetreiber1.Text
        .Columns("Betreiber2").HeaderText = lblBetreiber2.Text
        .Columns("Ansprechpartner").HeaderText = lblAnsprechpartner.Text
        .Columns("BetreiberStr").HeaderText = lblStrasse.Text
        .Columns("BetreiberPlz").HeaderText = lblPlz.Text
        .Columns("BetreiberOrt").HeaderText = lblOrt.Text
        .Columns("BetreiberTel").HeaderText = lblTel.Text
        .Columns("BetreiberTelMobil").HeaderText = lblMobil.Text
        .Columns("BetreiberFax").HeaderText = lblFax.Text
        .Columns("BetreiberMail").HeaderText = lblEMail.Text
        .Columns("BetreiberMail").HeaderText = lblEMail.Text
        .Columns("BetreiberMail").HeaderText = lblEMail.Text
        .Columns("BetreiberMail").HeaderText = lblEMail.Text

        ' These columns stay in the bound table but are hidden in the list.
        .Columns("Schutzkreiskm").Visible = False
        .Columns("Veterinäramt").Visible = False
        .Columns("Beschreibung").Visible = False

        ' Format "c2" shows the fees as currency with two decimals in the current culture, e.g. 7
        ' becomes "7,00 €" under a German culture.
        .Columns("GebührEWK").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("GebührEWK").HeaderText = GetTerm("ewkgebuehr")
        .Columns("GebührEWK").DefaultCellStyle.Format = "c2"
        .Columns("GebührMWK").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        .Columns("GebührMWK").HeaderText = GetTerm("mehrwabenkaestchengebuehr")
        .Columns("GebührMWK").DefaultCellStyle.Format = "c2"

        ' Runs after the defaults above, on every switch into list mode.
        myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory() & "tableBelegstelle.xml")

      Else
        ' Returns to the detail view; the grid keeps the column setup for the next switch.
        ListenModus = False
        Group.Visible = True
        .Visible = False
        TSListe.Checked = False
      End If
    End With
  End Sub


#End Region

#Region "Positionen verändern - Bzw Keyclick"
  ''' <summary>
  ''' Any row change, by toolbar, grid or reread, ends new-record mode, so navigating after
  ''' Textfelder_leeren makes the next save an update of the newly selected row.
  ''' </summary>
  Private Sub BSAdressBelegstelle_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BSAdressBelegstelle.PositionChanged
    NEU = False
    ' One Try covers all three steps: when Belegstellentyp_einlesen throws on a non-numeric
    ' Paartyp, the fees are left unformatted.
    Try
      Call Belegstellentyp_einlesen()

      txtEKW.Text = CDec(txtEKW.Text).ToString("C")
      txtMWK.Text = CDec(txtMWK.Text).ToString("C")


    Catch ex As Exception

    End Try

  End Sub

  ''' <summary>
  ''' Only the exact text BUCKFAST checks the box; any other race unchecks it, and the state change
  ''' runs chkBuckfast_Click, which shows or hides the pairing group.
  ''' </summary>
  Private Sub txtRasse_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRasse.TextChanged
    If txtRasse.Text = "BUCKFAST" Then
      chkBuckfast.CheckState = CheckState.Checked
    Else
      chkBuckfast.CheckState = CheckState.Unchecked
    End If
  End Sub

#End Region

#Region "Neuanlage - Betrieb"
  ''' <summary>
  ''' The controls stay bound to the current row while they are blanked. txtPaartyp, txtBelegLV and
  ''' the three check boxes are not reset, so their current values go into the insert.
  ''' </summary>
  Private Sub Textfelder_leeren()

    txtRasse.Text = ""
    txtName.Text = ""
    txtCode.Text = ""
    txtKurz.Text = ""
    txtBetreiber1.Text = ""
    txtBetreiber2.Text = ""
    ' "0" rather than empty, because the insert converts this text to Int16.
    txtBelegNr.Text = "0"
    txtAnsprechpartner.Text = ""
    txtBetreiberStrasse.Text = ""
    txtBetreiberPlz.Text = ""
    txtBetreiberOrt.Text = ""
    txtBetreiberTel.Text = ""
    txtBetreiberEMail.Text = ""
    txtTelMobil.Text = ""
    txtBetreiberFax.Text = "0"
    txtZuchtrichtung.Text = "0"
    txtSchutzkreis.Text = "0"
    txtVeterinär.Text = ""
    txtBeschreibung.Text = ""
    ' Decimal comma, matching the "0,00" defaults in both save methods.
    txtEKW.Text = "0,00"
    txtMWK.Text = "0,00"
    txtÖffnungszeiten.Text = ""
    ' With no location checked, Belegstelle_anlegen later falls back to Land.
    radioLand.Checked = False
    radioInsel.Checked = False
    radioGebirge.Checked = False


    ' Must be set after the blanking, because each assignment above can move data through the
    ' bindings, but none raises PositionChanged.
    NEU = True
    Text_Check(Me.Controls, NEU)

  End Sub

  ''' <summary>
  ''' Hides the pairing group for an island and shows it otherwise, as TextFelder_anbinden does on
  ''' load.
  ''' </summary>
  Private Sub radioInsel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioInsel.Click

    If radioInsel.Checked = True Then
      GroupPaarungstyp.Visible = False
    Else
      GroupPaarungstyp.Visible = True
    End If
  End Sub

  ''' <summary>
  ''' Handles Click despite its name, so only a user click shows the group; setting Checked in code
  ''' does not.
  ''' </summary>
  Private Sub radioLand_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioLand.Click

    GroupPaarungstyp.Visible = True

  End Sub

  Private Sub radioGebirge_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioGebirge.Click

    GroupPaarungstyp.Visible = True

  End Sub

  ''' <summary>
  ''' Handles CheckStateChanged, so it also runs when the binding or txtRasse_TextChanged changes
  ''' the box; a checked Buckfast box hides the pairing group.
  ''' </summary>
  Private Sub chkBuckfast_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBuckfast.CheckStateChanged
    If chkBuckfast.CheckState = CheckState.Checked Then
      GroupPaarungstyp.Visible = False
    Else
      GroupPaarungstyp.Visible = True
    End If

  End Sub


#End Region

#Region "Datenbank-Bearbeitung"
  '/// Updaten oder Neuanlage
  '/// ============================================================
  Private Sub Belegstelle_anlegen()

    '//// ist es ein Update Statement
    If NEU = False Then
      ' Update path: the current row is saved through Belegstelle_Updaten and no insert happens.
      Belegstelle_Updaten()
      Exit Sub
    End If

    '//// wenn nicht wird ne neue angelegt

    '//// Plausicontrolle
    If txtRasse.Text = "" Then

      ' A missing race stops the insert; the user has to pick one first.
      msg = GetMessage("msgrassewaehlen")
      msgTopp = GetTerm("achtung")
      MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Warning)
      Exit Sub
    End If

    ' A missing veterinary office only warns; the insert goes on.
    If txtVeterinär.Text = "" Then
      msg = GetMessage("msgveterinaer")
      msgTopp = GetTerm("achtung")
      MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End If

    ' Int16 rather than Boolean: VB converts True to -1 and False to 0, so a checked radio is
    ' stored as '-1'.
    Dim Insel As Int16
    Dim LandBelegstelle As Int16
    Dim GebirgsBelegstelle As Int16


    Dim BelegstellenTyp As Int16 '//// wird im RadioBox festgelegt

    '//////////////////////
    '//// Typbestimmung
    '//////////////////////

    If radioLand.Checked = False And radioGebirge.Checked = False And radioInsel.Checked = False Then
      ' Setting Checked in code does not raise Click, so the pairing group's visibility is not
      ' changed by this default.
      radioLand.Checked = True
    End If


    ' E.g. Gebirge checked gives LandBelegstelle 0, GebirgsBelegstelle -1, Insel 0.
    LandBelegstelle = radioLand.Checked
    GebirgsBelegstelle = radioGebirge.Checked
    Insel = radioInsel.Checked
    '///// weiterhin SQL zusammenstellen

    If txtName.Text = "" Then
      txtName.Text = GetTerm("belegstelle")
    End If

    ' Implicit conversion: the text must be a whole number from -32768 to 32767; other text throws
    ' here and the insert does not run.
    Dim BelegNr As Int16 = txtBelegNr.Text

    Dim BelegLV As Int16 = txtBelegLV.Text

    '//// Wos wenn die sortenitentät so bleiben soll
    BelegstellenTyp = txtPaartyp.Text

    ' An island overrides the pairing code: Paartyp text "4" with radioInsel checked is stored as
    ' 2.
    If Insel <> 0 Then
      BelegstellenTyp = 2
    End If


    ' Empty optional fields are stored as "0", not as empty text, so the control shows "0" after
    ' the save.
    If txtCode.Text = "" Then
      txtCode.Text = "0"
    End If

    If txtKurz.Text = "" Then
      ' Mid returns at most three characters: a name "Bergtal" gives "Ber", and a shorter name is
      ' taken whole.
      txtKurz.Text = Mid(txtName.Text, 1, 3)
    End If

    If txtAnsprechpartner.Text = "" Then
      txtAnsprechpartner.Text = "0"
    End If

    If txtBetreiberStrasse.Text = "" Then
      txtBetreiberStrasse.Text = "0"
    End If

    If txtBetreiberPlz.Text = "" Then
      txtBetreiberPlz.Text = "0"
    End If

    If txtBetreiberOrt.Text = "" Then
      txtBetreiberOrt.Text = "0"
    End If
    If txtTelMobil.Text = "" Then
      txtTelMobil.Text = "0"
    End If

    If txtBetreiberTel.Text = "" Then
      txtBetreiberTel.Text = "0"
    End If


    If txtBetreiberEMail.Text = "" Then
      txtBetreiberEMail.Text = "0"
    End If

    ' Fees stay text; the provider converts "0,00" when the parameter is bound.
    If txtEKW.Text = "" Then
      txtEKW.Text = "0,00"
    End If

    If txtMWK.Text = "" Then
      txtMWK.Text = "0,00"
    End If
    ' Empty text is read as 0. Non-numeric text, or a value above 32767, stops saving. The box
    ' allows five digits, so "99999" does not fit.
    If txtSchutzkreis.Text = "" Then
      txtSchutzkreis.Text = "0"
    End If
    Dim SchutzKreisKm As Int16
    If Not Int16.TryParse(txtSchutzkreis.Text, SchutzKreisKm) Then
      ' The warning shows only the Schutzkreis label text as its message.
      MessageBox.Show(lblSchutzkreis.Text, GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
      Exit Sub
    End If

    '//// Eine neuen Datensatz anlegen
    Make_My_New_Id()
    ' Values the code computed (ID, Paartyp, Schutzkreiskm, the location flags and the check
    ' states) are concatenated as quoted literals; all user text goes through 22 "?" placeholders.
    ' A CheckState joined with & yields its number, so a checked box gives '1' while a checked
    ' radio gives '-1'. MyNewID is set by Make_My_New_Id just before.
    SQL = "INSERT INTO ZuchtBelegstelle (ID,Rasse,Name,BelegLV,BelegstellenNr,Paartyp,Code,Kurz,Betreiber1,Betreiber2,Ansprechpartner,BetreiberStr,BetreiberPlz,BetreiberOrt,BetreiberTel,BetreiberTelMobil,BetreiberFax,BetreiberMail,Zuchtrichtung,Schutzkreiskm,Veterinäramt,Beschreibung,Öffnungszeiten,Insel,Gebirge,Land,GebührEWK,GebührMWK,EWK,MWK,Buckfast) VALUES  ('" & MyNewID & "', ?, ?, ?, ?, '" & BelegstellenTyp & "', ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, '" & SchutzKreisKm & "', ?, ?, ?, '" & Insel & "', '" & GebirgsBelegstelle & "', '" & LandBelegstelle & "', ?, ?, '" & chkEwk.CheckState & "', '" & chkMWK.CheckState & "', '" & chkBuckfast.CheckState & "')"

    ' OleDb binds "?" by position only, so these 22 values must follow the placeholder order above
    ' exactly; adding a column means editing both lists in step.
    Ausfuehren_mit_Parametern(SQL, txtRasse.Text, txtName.Text, txtBelegLV.Text, txtBelegNr.Text, txtCode.Text, txtKurz.Text, txtBetreiber1.Text, txtBetreiber2.Text, txtAnsprechpartner.Text, txtBetreiberStrasse.Text, txtBetreiberPlz.Text, txtBetreiberOrt.Text, txtBetreiberTel.Text, txtTelMobil.Text, txtBetreiberFax.Text, txtBetreiberEMail.Text, txtZuchtrichtung.Text, txtVeterinär.Text, txtBeschreibung.Text, txtÖffnungszeiten.Text, txtEKW.Text, txtMWK.Text)
    ' Reset before the reread, because the value below also goes through PositionChanged, which
    ' clears it anyway.
    NEU = False
    Call FillDGV("zuchtBelegstelle", "", "True", False)
    ' After the reread the last row of the list is selected.
    BSAdressBelegstelle.MoveLast()

    '//// Text Settings / Progress ShowBar
    Text_Check(Me.Controls, False)

  End Sub

  '/// ============================================================
  Private Sub Belegstelle_Updaten()

    ' With an empty list there is no row to update, and the save does nothing.
    If BSAdressBelegstelle.Current Is Nothing Then
      Exit Sub
    End If
    ' MerkID is shared with Belegstelle_löschen; here it holds the ID that the WHERE clause uses.
    MerkID = CInt(BSAdressBelegstelle.Current("ID"))

    '//// Wos wenn die sortenitentät so bleiben soll

    Dim LandBelegstelle As Int16
    Dim GebirgsBelegstelle As Int16
    Dim Insel As Int16

    ' Same location default as the insert: none checked means Land.
    If radioLand.Checked = False And radioGebirge.Checked = False And radioInsel.Checked = False Then
      radioLand.Checked = True
    End If


    LandBelegstelle = radioLand.Checked
    GebirgsBelegstelle = radioGebirge.Checked
    Insel = radioInsel.Checked

    '///// weiterhin SQL zusammenstellen

    If txtName.Text = "" Then
      txtName.Text = "Belegstelle"
    End If
    Dim BelegstellenTyp As Int16 '//// wird im RadioBox festgelegt


    ' Needs txtPaartyp to hold a number; Belegstellentyp_einlesen writes "0" into it when it is
    ' empty.
    BelegstellenTyp = Convert.ToInt16(txtPaartyp.Text)

    ' An island forces pairing code 2, as in the insert.
    If Insel <> 0 Then
      BelegstellenTyp = 2
    End If

    ' Same Int16 conversion as in the insert; text outside -32768 to 32767 or non-numeric text
    ' throws before the update.
    Dim BelegNr As Int16 = txtBelegNr.Text
    Dim BelegLV As Int16 = txtBelegLV.Text

    If txtCode.Text = "" Then
      txtCode.Text = "0"
    End If

    If txtKurz.Text = "" Then
      txtKurz.Text = Mid(txtName.Text, 1, 3)
    End If


    If txtAnsprechpartner.Text = "" Then
      txtAnsprechpartner.Text = "0"
    End If

    If txtBetreiberStrasse.Text = "" Then
      txtBetreiberStrasse.Text = "0"
    End If

    If txtBetreiberPlz.Text = "" Then
      txtBetreiberPlz.Text = "0"
    End If

    If txtBetreiberOrt.Text = "" Then
      txtBetreiberOrt.Text = "0"
    End If
    If txtTelMobil.Text = "" Then
      txtTelMobil.Text = "0"
    End If

    If txtBetreiberTel.Text = "" Then
      txtBetreiberTel.Text = "0"
    End If


    If txtBetreiberEMail.Text = "" Then
      txtBetreiberEMail.Text = "0"
    End If
    If txtEKW.Text = "" Then
      txtEKW.Text = "0,00"
    End If

    If txtMWK.Text = "" Then
      txtMWK.Text = "0,00"
    End If

    '///// weiterhin SQL zusammenstellen
    Dim SchutzKreisKm As Int16
    If txtSchutzkreis.Text = "" Then
      txtSchutzkreis.Text = "0"
    End If
    If Not Int16.TryParse(txtSchutzkreis.Text, SchutzKreisKm) Then
      MessageBox.Show(lblSchutzkreis.Text, GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
      Exit Sub
    End If

    ' 22 placeholders in an order different from the INSERT: Rasse comes last and BetreiberMail
    ' after Beschreibung. The integer MerkID is appended unquoted in the WHERE clause.
    SQL = "UPDATE ZuchtBelegstelle SET Name= ?,Code= ?,BelegLV= ?,BelegstellenNr= ?,Paartyp= '" & BelegstellenTyp & "',Kurz= ?,Betreiber1= ?,Betreiber2= ?,Ansprechpartner = ?, BetreiberStr= ?, BetreiberPlz= ?,BetreiberOrt= ?,BetreiberTel= ?,BetreiberTelMobil= ?,BetreiberFax= ?,Zuchtrichtung= ?, Schutzkreiskm= '" & SchutzKreisKm & "',Veterinäramt= ?,Beschreibung=?,BetreiberMail=?,Öffnungszeiten=?,Insel='" & Insel & "',Gebirge='" & GebirgsBelegstelle & "',Land='" & LandBelegstelle & "',GebührEWK=?,GebührMWK=?,EWK='" & chkEwk.CheckState & "',MWK='" & chkMWK.CheckState & "',Rasse=?,Buckfast='" & chkBuckfast.CheckState & "' WHERE ID = " & MerkID

    ' Argument order mirrors the placeholder order of the UPDATE, not of the INSERT.
    Ausfuehren_mit_Parametern(SQL, txtName.Text, txtCode.Text, txtBelegLV.Text, txtBelegNr.Text, txtKurz.Text, txtBetreiber1.Text, txtBetreiber2.Text, txtAnsprechpartner.Text, txtBetreiberStrasse.Text, txtBetreiberPlz.Text, txtBetreiberOrt.Text, txtBetreiberTel.Text, txtTelMobil.Text, txtBetreiberFax.Text, txtZuchtrichtung.Text, txtVeterinär.Text, txtBeschreibung.Text, txtBetreiberEMail.Text, txtÖffnungszeiten.Text, txtEKW.Text, txtMWK.Text, txtRasse.Text)

    NEU = False
    ' FillDGV restores the old position, so the edited row stays selected as long as the reread
    ' keeps the same row order.
    Call FillDGV("zuchtBelegstelle", "", "True", False)


    '//// Text Settings / Progress ShowBar
    Text_Check(Me.Controls, False)

  End Sub

  '/// ============================================================

  Private Sub Ausfuehren_mit_Parametern(ByVal sqlText As String, ByVal ParamArray werte() As String)
    ' Parameters are all strings and all named "?"; OleDb ignores the names and fills the
    ' placeholders in the order they are added.
    Using cmd As New OleDb.OleDbCommand(sqlText, conn)
      For Each wert As String In werte
        cmd.Parameters.AddWithValue("?", wert)
      Next
      Try
        ' conn is opened and closed per statement; Finally closes it even when an exception other
        ' than OleDbException passes up to the caller.
        conn.Open()
        cmd.ExecuteNonQuery()
      Catch ex As OleDb.OleDbException
        ' A provider error is only shown; the caller gets no sign of it and goes on to reset NEU
        ' and reread the table.
        MessageBox.Show(ex.Message, GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
      Finally
        conn.Close()
      End Try
    End Using
  End Sub

  ''' <summary>
  ''' A grid click resets the field check state, as after a save.
  ''' </summary>
  Private Sub DGV_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick

    Text_Check(Me.Controls, False)

  End Sub

  Private Sub Belegstelle_löschen()

    ' Needs a current row. With an empty list, Current is Nothing and nothing is deleted.
    If BSAdressBelegstelle.Current Is Nothing Then
      Exit Sub
    End If
    ' Read from the current row before the confirm dialog, so the delete hits the row the message
    ' names.
    MerkID = CInt(BSAdressBelegstelle.Current("ID"))

    msgTopp = GetMessage("msgpositioncancel")
    Dim Text As String
    ' This local Text hides the form's Text property inside this method; the caption is not
    ' changed.
    Text = GetTerm("belegstelle") & " " & GetTerm("delete") & " ?? " & Chr(10) & Chr(10)

    ' The confirmation lists the row's name and both operators, separated by blank lines.
    msg = Text & BSAdressBelegstelle.Current("name") & Chr(10) & Chr(10) & BSAdressBelegstelle.Current("Betreiber1") & Chr(10) & Chr(10) & BSAdressBelegstelle.Current("Betreiber2")


    ' An ID of 0 only shows the message with an OK button; nothing is deleted.
    If Val(MerkID) = 0 Then

      MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
      Exit Sub

    Else
      ' MerkID is an Integer, so only digits end up in this statement.
      SQL = "DELETE FROM ZuchtBelegstelle WHERE ID = " & MerkID

      If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
        ' Runs through execNQuery, not through conn.
        execNQuery(SQL)
      Else
        Exit Sub
      End If

      '//// Ein neues fällt von der Leiter in DGV aktualisieren

      Call FillDGV("zuchtBelegstelle", "", "True", False)

      ' FillDGV puts the position back on the old index, which now holds the following row;
      ' MoveNext then goes one further. E.g. deleting index 2 of 5 rows leaves 4 rows and ends on
      ' index 3; deleting the last row ends on the new last row, since moving past the end does
      ' nothing.
      BSAdressBelegstelle.MoveNext()

    End If
  End Sub

  '//// Problem! Durch vbCrLf zählt die Länge nicht richtig. Daher muss der Wert bei txt
  '//// um 2 erhöht werden. Trim zählt auch Zeilenumbrüche

  '//// Also in der DB vbcrlf zählt 28 und TextBox zählt 30 => Textbox = DB + vbCrLf Maxlength +2
  '//// Problem beim Update ==> Underflow => Trim auf Numeric überprüfen und konvert to int32
  '//// Feldname   Betreiber1
  '//// Typ      nvarchar
  '//// Länge      50
  Private Sub SetMaxLength_Textfelder_ZuchtBelegstelle()

    ' Modus zum Abholen der Informationen vorbereiten
    conn.Open()
    ' The OLE DB Columns schema takes four restrictions (catalog, schema, table, column); only the
    ' table name at index 2 is set, so every column of ZuchtBelegstelle is returned.
    Dim restrictions(3) As String
    Dim dbTable As DataTable
    restrictions(2) = "ZuchtBelegstelle"

    ' One result row per table column, holding its name and length information.
    dbTable = conn.GetSchema("Columns", restrictions)

    ' anhand der Database-Tabelle die Maxlength ermitteln
    Dim colName As String


    Try
      ' Copies each text column's length into the matching box's MaxLength. Columns with no case
      ' here, such as ID, the fees or Schutzkreiskm, leave the designer values. The first failing
      ' assignment ends the whole loop silently, so boxes whose columns come later keep their
      ' previous MaxLength.
      For i As Integer = 0 To dbTable.Rows.Count - 1
        colName = dbTable.Rows(i)("COLUMN_NAME").ToString
        Select Case colName
          Case "Rasse"
            txtRasse.MaxLength = dbTable.Rows(i)(Charakt)
          Case "Name"
            txtName.MaxLength = dbTable.Rows(i)(Charakt)
          Case "Paartyp"
            txtPaartyp.MaxLength = dbTable.Rows(i)(Charakt)
          Case "Code"
            txtCode.MaxLength = dbTable.Rows(i)(Charakt)
          Case "Kurz"
            txtKurz.MaxLength = dbTable.Rows(i)(Charakt)
          Case "Betreiber1"
            txtBetreiber1.MaxLength = dbTable.Rows(i)(Charakt)
          Case "Betreiber2"
            txtBetreiber2.MaxLength = dbTable.Rows(i)(Charakt)
          Case "Ansprechpartner"
            txtAnsprechpartner.MaxLength = dbTable.Rows(i)(Charakt)
          Case "BetreiberStr"
            txtBetreiberStrasse.MaxLength = dbTable.Rows(i)(Charakt)
          Case "BetreiberPlz"
            txtBetreiberPlz.MaxLength = dbTable.Rows(i)(Charakt)
          Case "BetreiberOrt"
            txtBetreiberOrt.MaxLength = dbTable.Rows(i)(Charakt)
          Case "BetreiberTel"
            txtBetreiberTel.MaxLength = dbTable.Rows(i)(Charakt)
          Case "BetreiberTelMobil"
            txtTelMobil.MaxLength = dbTable.Rows(i)(Charakt)
          Case "BetreiberFax"
            txtBetreiberFax.MaxLength = dbTable.Rows(i)(Charakt)
          Case "BetreiberMail"
            txtBetreiberEMail.MaxLength = dbTable.Rows(i)(Charakt)
          Case "Zuchtrichtung"
            txtZuchtrichtung.MaxLength = dbTable.Rows(i)(Charakt)
          Case "Veterinäramt"
            txtVeterinär.MaxLength = dbTable.Rows(i)(Charakt)
          Case "Beschreibung"
            txtBeschreibung.MaxLength = dbTable.Rows(i)(Charakt)
          Case "Öffnungszeiten"
            txtÖffnungszeiten.MaxLength = dbTable.Rows(i)(Charakt)
        End Select
      Next
    Catch ex As Exception
    End Try
    ' Outside the Try, so conn is closed even when the loop stopped early.
    conn.Close()

  End Sub
#End Region

  '/// ###############################################################################################
#Region "Drucken"
  '/// Drucken
  Private Sub Drucken_Belegstellen()
    ' SQL is the same shared variable the save methods write; here it is set to the whole table
    ' together with the values DruckAusrichtung, DruckTabelle and DruckReport.
    SQL = "Select * from ZuchtBelegstelle"
    DruckAusrichtung = True
    DruckTabelle = "ZuchtBelegstelle"
    DruckReport = "Report_ZuchtBelegstelle.rdlc"
    ' Shown modelessly, after the print values above are set.
    frmDrucken.Show()
  End Sub

#End Region

  '///###############################################################################################
#Region "Hilfe"
  '/// Hilfe Topic
  Private Sub Hilfe_aufrufen()
    ' Same topic as the F1 key below.
    HTMLHelp_ShowTopic("zuchtbelegstellen.htm")
  End Sub
  '/// Topic rufen bei F1 zum anzeigen
  Private Sub frmZucht_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
    ' Only the key code is checked; Shift is computed from the modifier bits but plays no part in
    ' the decision.
    Dim KeyCode As Short = eventArgs.KeyCode
    Dim Shift As Short = eventArgs.KeyData \ &H10000
    ' F1 opens the same help topic as the toolbar button.
    If KeyCode = System.Windows.Forms.Keys.F1 Then

      KeyCode = 0
      HTMLHelp_ShowTopic("zuchtbelegstellen.htm")
    End If
  End Sub

#End Region
  ''' <summary>
  ''' InitializeComponent must run first, since every handler and binding uses designer controls.
  ''' </summary>
  Public Sub New()
    InitializeComponent()

  End Sub
  Private Sub frmZucht_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    ' Writes the layout even if list mode was never opened this session.
    myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory() & "tableBelegstelle.xml")
    CloseMyConnect()
    ' With a window handle, Dispose is posted through BeginInvoke and runs after the close has
    ' finished; without one it runs at once.
    If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    ' Lets the close go ahead.
    e.Cancel = False
  End Sub
End Class
