' Sets up and drives the breeding-book window, a grid of matings bound through BSAnpaarung with a
' toolbar whose captions, tooltips and labels all come from GetTerm. The load handler runs a fixed
' sequence: grid-settings helper, settings table, tabs, layout and button states, display mode
' from the registry, then texts, grid columns and the print menu. One toolbar handler dispatches
' on the sender's Name, either moving BSAnpaarung or opening a modal dialog that gets the current
' row's ID or zuchtbuchnr through shared module variables (ClickID, KommeVonZuchtbuch,
' KommeVonZuchtSerien) or a Tag. The three loader methods share the field mTA, each replacing it
' with a fresh table adapter and binding a different binding source. Print menu entries are built
' at runtime and routed back through one click handler by item name.
Imports Imkereiverwaltung_3._0.modVariablen


Partial Public Class frmZuchtbuch
    Inherits System.Windows.Forms.Form

    Private Sub frmZuchtBuch_Load(ByVal sender As Object,
    ByVal e As System.EventArgs) Handles MyBase.Load

        Form_in_Form_bringen(Me)
        Me.Text = GetMenuCaption("mnuzuchtbetriebsbuch")
        ' grid settings
        myDGVSettings = New clsDGVSettings(Me.DGVZA)
        ' Empty IDCode and Clickcode with Alle = False go straight to the adapter factory; the
        ' result replaces mTA and, on a successful fill, feeds BindingSourceEinstellungen.
        GetEinstellungen("Einstellungen", "", "", False)
        TabsEinlesen()

        ' Einstellungen
        DataGrid_einrichten_ohne_Farben(Me.DGVZA, 30, 35)
        ' Control_Settings decides Change/Cancel from BSAnpaarung.Count, so it sees whatever rows
        ' are bound at this point of the load.
        Control_Settings()
        ' With 12 bound rows the label reads "12 " followed by the localized term for records.
        ToolStripStatusLabel1.Text = Me.BSAnpaarung.Count & " " &
            GetTerm("datensätze")
        ' Wie soll Königin dargstellt werden
        'Eintrag in Registry nach bevorzugter Darstellung
        Modus_Buckis_Normal_anzeigen()

        ' Zuerst einmal cancel und neu nicht drücken
        Control_Cancel_Button(False)
        ' These two calls come after Control_Settings and override its count-based result, so
        ' Change and Cancel always start disabled, even when rows exist.
        Control_Neu_Button(False)

        Farbiges_Grid_checken()
        ' Texte einsetzen

        Me.lblBesamung.Text = GetTerm("besamung")
        Me.lblInsel.Text = GetTerm("inselb")
        Me.lblLinienbelegstelle.Text = GetTerm("belegstelle")
        ' Two terms are joined with "- ", giving the race term, a hyphen, a space and the
        ' mating-station term.
        Me.lblRassebelegstelle.Text = GetTerm("rasse") & "- " &
            GetTerm("belegstelle")
        Me.lblStandbegattung.Text = GetTerm("standbegattung")
        Me.lblToleranz.Text = GetTerm("andere")
        Me.lblunbegattet.Text = GetTerm("unerledigt")
        Me.radioNormal.Text = GetTerm("andere")
        ' Gid_Einrichten addresses grid columns by name, so it relies on the bound data already
        ' supplying every name it touches; a missing one makes the property access fail.
        Gid_Einrichten()
        Me.chkcolored.Text = GetTerm("farbe")
        Set_Toolbar_Tooltipps()
        ' Each load adds fresh entries to TSPrint's dropdown and to myMenu.
        CreateKontextMenu_Print()
    End Sub

    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles TSChange.Click, TSBesamung.Click,
        TSVerbaende.Click, TSZuechter.Click, TSExit.Click, TSHelp.Click,
        TSLast.Click, TSNext.Click, TSBack.Click, TSFirst.Click,
        TSVerwendung.Click, TSBelegstation.Click, TSPrint.Click,
        TSCancel.Click
        ' sender.name is resolved late-bound at run time. A name not listed does nothing, which
        ' includes TSPrint itself; its actions come from the dropdown entries built in
        ' CreateKontextMenu_Print.
        Select Case sender.name

            Case "TSChange"
                Zuchtbuch_Eingabe_aufrufen()
            Case "TSCancel"
                Pos_löschen()
            Case "TSZuechter"
                Zuechter_aufrufen()
            Case "TSVerbaende"
                ZuchtLandesverbaende_aufrufen()
            Case "TSBelegstation"
                Belegstelle_aufrufen()
            Case "TSVerwendung"
                Königin_verwenden()
            Case "TSBesamung"
                Besamung_aufrufen()
            Case "TSFirst"
                ' The four Move calls change BSAnpaarung's current row, which is the row the
                ' dialog launchers below read their ID or zuchtbuchnr from.
                Me.BSAnpaarung.MoveFirst()
            Case "TSBack"
                Me.BSAnpaarung.MovePrevious()
            Case "TSNext"
                Me.BSAnpaarung.MoveNext()
            Case "TSLast"
                Me.BSAnpaarung.MoveLast()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' m1 and m2 get empty captions, so their Text adds nothing to the sub-item captions. For
    ''' example, the first entry becomes the print-list term, a space, the form caption and a
    ''' trailing space. The names Clicki1 and Clicki2 are what ContextMenu_Click_Word switches on.
    ''' </summary>
    Sub CreateKontextMenu_Print()
        ' KONTEXTMENÜ mit Name anlegen
        Dim m1 As ToolStripMenuItem = CreateMenuItem("", "Clicki1")
        Dim m2 As ToolStripMenuItem = CreateMenuItem("", "Clicki2")
        Dim Sub1 As ToolStripMenuItem

        ' Listen drucken
        Sub1 = CreateMenuItem(GetTerm("printlist") & " " & Me.Text & " " &
            m1.Text, "Clicki1")
        ' AddSubItem puts the entry into TSPrint's dropdown, not under m1, so the entries appear
        ' on the toolbar's print button.
        Me.AddSubItem(m1, Sub1)

        Sub1 = CreateMenuItem(Me.Text & ">> Export " & m2.Text, "Clicki2")
        Me.AddSubItem(m2, Sub1)
        ' Übernehme Untermenüs
        myMenu.Items.Add(m1)
        ' Separator einfügen (Luft-Streifen)
        myMenu.Items.Add(New ToolStripSeparator())

    End Sub

    ''' <summary>
    ''' Every item made here gets ContextMenu_Click_Word as its click handler, passed through the
    ''' ToolStripMenuItem (text, image, onClick, name) constructor with no image; name defaults to
    ''' an empty string.
    ''' </summary>
    Private Function CreateMenuItem(ByVal text As String, Optional _
    ByVal name As String = "") As ToolStripMenuItem
        Dim handler As EventHandler = New EventHandler(AddressOf _
            ContextMenu_Click_Word)
        Return New ToolStripMenuItem(text, Nothing, handler, name)
    End Function

    Private Sub AddSubItem(ByVal owner As ToolStripMenuItem, ByVal item As _
    ToolStripMenuItem)
        Me.TSPrint.DropDownItems.Add(item)
        ' Unsubscribing the owner leaves only the dropdown entry wired to ContextMenu_Click_Word,
        ' so clicking the captionless owner in myMenu does nothing.
        RemoveHandler owner.Click, AddressOf ContextMenu_Click_Word
    End Sub

    Private Sub ContextMenu_Click_Word(ByVal sender As Object, ByVal e As _
    System.EventArgs)
        ' Klick im Message-Kontextmenü
        Dim Item As ToolStripMenuItem = CType(sender, ToolStripMenuItem)

        ' Welcher Menüpunkt
        Select Case Item.Name

            Case "Clicki1"
                Drucken_aufrufen()

            Case "Clicki2"
                ' Unlike the other dialogs of this form, the export form is shown modeless via its
                ' default instance, so the book window stays usable.
                frmZuchtExport.Show()

        End Select
    End Sub

    ''' <summary>
    ''' Each tooltip is built as ToolInfo, then the localized hint, then a line feed and a space;
    ''' the button caption is a separate term.
    ''' </summary>
    Private Sub Set_Toolbar_Tooltipps()

        Me.TSChange.ToolTipText = ToolInfo & GetTerm("königintauschen") &
            vbLf & " "
        Me.TSChange.Text = GetTerm("change")

        Me.TSCancel.ToolTipText = ToolInfo & GetTerm("tippcancel") &
            vbLf & " "
        Me.TSCancel.Text = GetTerm("delete")

        Me.TSPrint.ToolTipText = ToolInfo & GetTerm("print") &
            vbLf & " "
        Me.TSPrint.Text = GetTerm("print")

        Me.TSZuechter.ToolTipText = ToolInfo & GetTerm("zuechter") &
           vbLf & " "
        Me.TSZuechter.Text = GetTerm("zuechter")

        Me.TSVerbaende.ToolTipText = ToolInfo & GetTerm("verbaende") &
            vbLf & " "
        Me.TSVerbaende.Text = GetTerm("verbaende")

        Me.TSVerwendung.ToolTipText = ToolInfo & GetTerm("verwendung") &
            vbLf & " "
        Me.TSVerwendung.Text = GetTerm("verwendung")

        Me.TSBelegstation.ToolTipText = ToolInfo & GetTerm("belegstelle") &
            vbLf & " "
        Me.TSBelegstation.Text = GetTerm("belegstelle")

        Me.TSBesamung.ToolTipText = ToolInfo & GetTerm("besamung") &
            vbLf & " "
        Me.TSBesamung.Text = GetTerm("besamung")

        Me.TSFirst.ToolTipText = ToolInfo & GetTerm("tippFirst") &
            vbLf & " "
        Me.TSFirst.Text = GetTerm("first")

        Me.TSBack.ToolTipText = ToolInfo & GetTerm("tippBack") & vbLf &
            " "
        Me.TSBack.Text = GetTerm("Back")

        Me.TSNext.ToolTipText = ToolInfo & GetTerm("tippNext") & vbLf &
            " "
        Me.TSNext.Text = GetTerm("Next")

        Me.TSLast.ToolTipText = ToolInfo & GetTerm("tippLast") & vbLf &
            " "
        Me.TSLast.Text = GetTerm("Last")

        Me.TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") &
            vbLf & " "
        Me.TSHelp.Text = GetTerm("help")

        Me.TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf &
            " "
        Me.TSExit.Text = GetTerm("exit")

    End Sub

    Private Sub Control_Verwenden_Button(ByVal modi As Boolean)
        Me.TSVerwendung.Enabled = modi

    End Sub
    Private Sub Control_Besamung_Button(ByVal modi As Boolean)
        Me.TSBesamung.Enabled = modi

    End Sub

    Private Sub Control_Neu_Button(ByVal modi As Boolean)
        Me.TSChange.Enabled = modi

    End Sub

    Private Sub Control_Cancel_Button(ByVal modi As Boolean)
        Me.TSCancel.Enabled = modi

    End Sub

    ''' <summary>
    ''' Lays the controls out top to bottom at left 2: with the strip at Top 0 and Height 25 the tab
    ''' control sits at Top 25, and with a tab Height of 100 the grid starts at Top 125.
    ''' </summary>
    Private Sub Control_Settings()

        Me.TabControl1.Top = Me.TStrip1.Top + Me.TStrip1.Height
        Me.TabControl1.Left = 2
        Me.DGVZA.Top = Me.TabControl1.Top + Me.TabControl1.Height
        Me.DGVZA.Left = 2

        ' With no rows there is nothing to change or delete, so both buttons are disabled;
        ' otherwise both are enabled.
        If BSAnpaarung.Count = 0 Then
            Control_Neu_Button(False)
            Control_Cancel_Button(False)
        Else
            Control_Neu_Button(True)
            Control_Cancel_Button(True)
        End If
        ' Verwenden is always disabled here. Besamung is enabled only when BIsReg and all three
        ' module flags are True; if any of them is False it stays off.
        Control_Verwenden_Button(False)
        Control_Besamung_Button(False)
        If modDialog.BIsReg Then
            If AuftragsModul = True Then
                If ZuchtModul = True Then
                    If BasisModul = True Then
                        Control_Besamung_Button(True)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the other loaders: mTA is replaced, and
    ''' BindingSourceGeschäftsjahr is rebound only when FillTable reports success, otherwise it
    ''' keeps its previous source.
    ''' </summary>
    Private Sub GetGeschaeftsjahr(ByVal Tabelle As String,
        ByVal IDCode As String, ByVal Clickcode As String,
        ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BindingSourceGeschäftsjahr.DataSource = mTA.BindingSource
        End If

    End Sub

    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As _
    String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BindingSourceEinstellungen.DataSource = mTA.BindingSource
        End If

    End Sub

    ''' <summary>
    ''' Binds the grid indirectly through BSAnpaarung, so navigation and the dialog launchers see
    ''' the same current row as the grid.
    ''' </summary>
    Sub FillDGVZucht(ByVal Tabelle As String, ByVal IDCode As String,
        ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            Me.BSAnpaarung.DataSource = mTA.BindingSource
            Me.DGVZA.DataSource = Me.BSAnpaarung
        End If
        ' my datagrid settings
        myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory() & "tableZuchtbuch.xml")
        ToolStripStatusLabel1.Text = Me.BSAnpaarung.Count & " " &
            GetTerm("datensätze")
    End Sub

    Private Sub Gid_Einrichten()
        ' ich weiß nicht warum ich pro grid ca 50 Sachen einstellen muß
        With Me.DGVZA
            ' Bei Filter gibt es sonst Fehlermeldung
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .RowsDefaultCellStyle.SelectionBackColor = Color.RoyalBlue
            .RowsDefaultCellStyle.SelectionForeColor = Color.Yellow
            .AllowUserToDeleteRows = False
            .ScrollBars = ScrollBars.Both
            ' Zeilenzahl nach links
            .RowHeadersWidth = 30
            ' With programmatic edit mode and adding and deleting switched off, the user cannot
            ' change data in the grid; changes go through the dialogs.
            .EditMode = DataGridViewEditMode.EditProgrammatically
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            ' Hidden columns stay in the bound data, so BSAnpaarung.Current("ID") still works for
            ' the dialog launchers.
            .Columns("ID").Visible = False
            .Columns("BelegstelleID").Visible = False
            .Columns("BesamungsID").Visible = False
            .Columns("RasseKurz").Visible = False
            .Columns("ZuchtserieMenge").Visible = False
            .Columns("Sanftmut").Visible = False
            .Columns("Wabensitz").Visible = False
            .Columns("Schwarmtrieb").Visible = False
            .Columns("Winterfestigkeit").Visible = False
            .Columns("Frühjahrsentwicklung").Visible = False
            .Columns("Volksstärke").Visible = False
            .Columns("Fruchtbarkeit").Visible = False
            .Columns("VitalitätBienen").Visible = False
            .Columns("VitalitätBrut").Visible = False
            .Columns("Wirrbau").Visible = False
            .Columns("Propolis").Visible = False
            .Columns("Varroaschaden").Visible = False
            .Columns("VarroaAusräumrate").Visible = False
            .Columns("VarroaAnzNatFall").Visible = False
            .Columns("VarroaTageNatFall").Visible = False
            .Columns("VarroaAnzahlGesamt").Visible = False
            .Columns("VarroaAnzahlGesamtGramm").Visible = False
            .Columns("Krankheit").Visible = False
            .Columns("RasseArbeitsbienen").Visible = False
            .Columns("UNRA").Visible = False
            .Columns("RasseDrohnen").Visible = False
            .Columns("UNRD").Visible = False
            .Columns("AbstammungNeu").Visible = False
            .Columns("AbstammungB").HeaderText = GetTerm("abstammnungm")
            .Columns("Rasse").HeaderText = GetTerm("rasse")
            .Columns("Rasse").ToolTipText = GetTerm("rasse")

            .Columns("Belegstelle").HeaderText = GetTerm("belegstelle")
            .Columns("Belegstelle").ToolTipText = GetTerm("belegstelle")

            .Columns("BelegstelleKurz").HeaderText = _
                GetTerm("belegstellekurz")
            .Columns("BelegstelleKurz").ToolTipText = _
                GetTerm("belegstellekurz")

            .Columns("BelegstellenNr").HeaderText = _
                GetTerm("belegstellennr")
            .Columns("BelegstellenNr").ToolTipText = _
                GetTerm("belegstellennr")
            .Columns("BelegstelleDrohnen").HeaderText = GetTerm("drohnen")
            .Columns("BelegstelleDrohnen").ToolTipText = GetTerm("drohnen")

            .Columns("ZuchtbuchNr").Width = 130
            .Columns("ZuchtbuchNr").ToolTipText = GetTerm(
                "zuchtbuchnummer")
            .Columns("ZuchtbuchNr").HeaderText = GetTerm(
                "zuchtbuchnummer")

            .Columns("Zuchtserie").Width = 80
            .Columns("Zuchtserie").HeaderText = GetTerm("zuchtserie")
            .Columns("Zuchtserie").ToolTipText = GetTerm("zuchtserie")

            .Columns("GF").Width = 50
            .Columns("GF").ToolTipText = GetTerm("zsgf")
            .Columns("GF").HeaderText = GetTerm("zsgf")

            .Columns("Linie").Width = 50
            .Columns("Linie").ToolTipText = GetTerm("zslinie")
            .Columns("Linie").HeaderText = GetTerm("zslinie")

            ' The NR, J, LV and Z columns come in three groups, judging by their tooltips: 1A for
            ' the queen, 2A for the mother and 4A for the drones. Each tooltip appends the raw
            ' column name, for example " (NR1A)", so a user can match the header to the field.
            .Columns("NR1A").Width = 50
            .Columns("NR1A").HeaderText = GetTerm("nr")
            .Columns("NR1A").ToolTipText = GetTerm("königin") & " (NR1A)"
            .Columns("J1A").Width = 50
            .Columns("J1A").HeaderText = GetTerm("jahr")
            .Columns("J1A").ToolTipText = GetTerm("jahr") & "( J1A)"

            .Columns("LV1A").Width = 50
            .Columns("LV1A").HeaderText = GetTerm("Landesverband")
            .Columns("LV1A").ToolTipText = GetTerm("Landesverband") &
                "(LV1A) " & GetTerm("königin")

            .Columns("Z1A").Width = 50
            .Columns("Z1A").HeaderText = GetTerm("zuechter")
            .Columns("Z1A").ToolTipText = GetTerm("zuechter") & "(Z1A) " &
                GetTerm("königin")

            .Columns("NR2A").Width = 50
            .Columns("NR2A").HeaderText = GetTerm("zuchtbuchnummer")
            .Columns("NR2A").ToolTipText = GetTerm("zuchtbuchnummer") &
                "(NR2A) " & GetTerm("mutter")

            .Columns("J2A").Width = 50
            .Columns("J2A").HeaderText = GetTerm("jahr")
            .Columns("J2A").ToolTipText = GetTerm("jahr") & "(J2A) " &
                GetTerm("zsschlupf") & " " & GetTerm("mutter")

            .Columns("LV2A").HeaderText = GetTerm("Landesverband")
            .Columns("LV2A").ToolTipText = GetTerm("Landesverband") &
                "(LV2A) " & GetTerm("mutter")

            .Columns("Z2A").HeaderText = GetTerm("zuechter")
            .Columns("Z2A").ToolTipText = GetTerm("zuechter") & "(Z2A) " &
                GetTerm("mutter")

            .Columns("NR4A").Width = 50
            .Columns("NR4A").HeaderText = GetTerm("nr")
            .Columns("NR4A").ToolTipText = GetTerm("königin") &
                " (NR4A) " & GetTerm("drohnen")
            .Columns("J4A").HeaderText = GetTerm("jahr")
            .Columns("J4A").ToolTipText = GetTerm("jahr") & " (J4A) " &
                GetTerm("drohnen")

            .Columns("LV4A").HeaderText = GetTerm("Landesverband")
            .Columns("LV4A").ToolTipText = GetTerm("Landesverband") &
                "(LV4A) " & GetTerm("drohnen")

            .Columns("Z4A").HeaderText = GetTerm("zuechter")
            .Columns("Z4A").ToolTipText = GetTerm("zuechter") & "(Z4A) " &
                GetTerm("drohnen")

            .Columns("VolkID").HeaderText = GetTerm("bienenvolk")
            .Columns("VolkID").ToolTipText = GetTerm("bienenvolk")

            .Columns("STLV").HeaderText = GetTerm("landesverbandno")
            .Columns("STLV").ToolTipText = GetTerm("landesverbandno")

            .Columns("Landesverband").HeaderText = GetTerm("Landesverband")
            .Columns("Landesverband").ToolTipText = GetTerm("Landesverband")

            .Columns("STZ").HeaderText = GetTerm("zuenu")
            .Columns("STZ").ToolTipText = GetTerm("zuechternummer")

            .Columns("Zuechter").HeaderText = GetTerm("zuechter")
            .Columns("Zuechter").ToolTipText = GetTerm("zuechter")

            .Columns("ZuechterKurz").HeaderText = GetTerm("zuechter") &
                " " & GetTerm("kurzbez")
            .Columns("ZuechterKurz").ToolTipText = GetTerm("zuechter") &
                " " & GetTerm("kurzbez")

            .Columns("Besamt").HeaderText = GetTerm("datum")
            .Columns("Besamt").ToolTipText = GetTerm("datum") & " " &
                GetTerm("besamung")

            .Columns("Honig1").HeaderText = GetTerm("honig") & " 1"
            .Columns("Honig1").ToolTipText = GetTerm("honigernte") & " 1"

            .Columns("Honig2").HeaderText = GetTerm("honig") & " 2"
            .Columns("Honig2").ToolTipText = GetTerm("honigernte") & " 2"

            .Columns("Honig3").HeaderText = GetTerm("honig") & " 3"
            .Columns("Honig3").ToolTipText = GetTerm("honigernte") & " 3"

            .Columns("HonigVorrat").Visible = False
            .Columns("HonigGesamt").HeaderText = GetTerm("honigernte")
            .Columns("HonigGesamt").ToolTipText = GetTerm("honigernte")

            .Columns("Zeichen").HeaderText = GetTerm("Zeichennummer")
            .Columns("Zeichen").ToolTipText = GetTerm("Zeichennummer")

            .Columns("Zeichenfarbe").HeaderText = GetTerm("Zeichenfarbe")
            .Columns("Zeichenfarbe").ToolTipText = GetTerm("Zeichenfarbe")

            .Columns("Schlupf").HeaderText = GetTerm("zsschlupf")
            .Columns("Schlupf").ToolTipText = GetTerm("zsschlupf")

            .Columns("Schlupf").HeaderText = GetTerm("zsschlupf")
            .Columns("Schlupf").ToolTipText = GetTerm("zsschlupf")

            .Columns("Eiablage").HeaderText = GetTerm("eilage")
            .Columns("Eiablage").ToolTipText = GetTerm("eilage")

            .Columns("Verbleib").HeaderText = GetTerm("verbleib")
            .Columns("Verbleib").ToolTipText = GetTerm("verbleib")

            .Columns("Paartyp").HeaderText = GetTerm("paarung")
            .Columns("Paartyp").ToolTipText = GetTerm("paarung")

            ' nicht benötigte Spalten ausblenden
            .Columns("stand").Visible = False
            .Columns("standnr").Visible = False
            .Columns("gekört").Visible = False
            .Columns("HonigVorrat").Visible = False
            .Columns("Bemerkung").Visible = False

        End With

    End Sub

    ''' <summary>
    ''' The check compares the selected tab's caption with the literal "Alle", not with a localized
    ''' term, and opening is skipped on that tab.
    ''' </summary>
    Private Sub Zuchtbuch_Eingabe_aufrufen()

        If Me.TabControl1.SelectedTab.Text = "Alle" Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Dim x As New Form
        ' eingeben
        ClickID = Me.BSAnpaarung.Current("ID")
        x = frmZuchtbuchEingabe
        x.Tag = Me.BSAnpaarung.Current("ID")
        ' ShowDialog blocks until the dialog closes, so the wait cursor stays for the whole edit
        ' and is reset afterwards.
        x.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Zuechter_aufrufen()

        Me.Cursor = Cursors.WaitCursor
        Dim x As New Form
        ' eingeben
        x = frmZuechterKurz
        ' The breeder list needs no current row, so unlike the record-based launchers it opens on
        ' any tab.
        x.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ZuchtLandesverbaende_aufrufen()
        Me.Cursor = Cursors.WaitCursor
        Dim x As New Form
        ' eingeben
        x = frmZuchtLandesverbaende
        x.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Belegstelle_aufrufen()
        Me.Cursor = Cursors.WaitCursor
        Dim x As New Form
        ' eingeben
        x = frmZuchtBelegstelle
        x.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' KommeVonZuchtbuch is set before the row is read and tells the insemination book it was
    ''' opened from here. If reading zuchtbuchnr throws, for instance with no current row, the
    ''' cursor is reset and no dialog opens.
    ''' </summary>
    Private Sub Besamung_aufrufen()
        If Me.TabControl1.SelectedTab.Text = "Alle" Then Exit Sub
        Me.Cursor = Cursors.WaitCursor

        ' Standort schon ausgewählt
        KommeVonZuchtbuch = True
        ' hole zuchtbuchnr
        Dim zuchtb As String = ""
        Try
            zuchtb = Me.BSAnpaarung.Current("zuchtbuchnr")
        Catch ex As Exception

            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        Dim x As New Form
        ' eingeben
        x = frmZuchtBesamungsbuch
        ' The insemination book gets the breeding-book number through its Tag, not the row ID.
        x.Tag = zuchtb
        x.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Differs from Königin_verwenden only in the flag pair, here KommeVonZuchtSerien True and
    ''' KommeVonZuchtbuch False. Both store the ID in ClickID and in this form's own Tag, not the
    ''' dialog's.
    ''' </summary>
    Private Sub Königin_Serie_verwenden()
        If Me.TabControl1.SelectedTab.Text = "Alle" Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ClickID = Me.BSAnpaarung.Current("ID")
        Me.Tag = ClickID
        KommeVonZuchtSerien = True
        KommeVonZuchtbuch = False
        Dim x As New Form
        ' eingeben
        x = frmZuchtVerwendung
        x.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Königin_verwenden()
        If Me.TabControl1.SelectedTab.Text = "Alle" Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ClickID = Me.BSAnpaarung.Current("ID")
        Me.Tag = ClickID
        KommeVonZuchtSerien = False
        KommeVonZuchtbuch = True
        Dim x As New Form
        ' eingeben
        x = frmZuchtVerwendung
        x.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Registry.SetValue stores the Boolean from the radio handlers as the text "True" or "False",
    ''' and CBool turns that text back into a Boolean: after a Buckfast click the stored "False"
    ''' gives BevorzugteDarstellung False, so the next load starts in Buckfast mode.
    ''' </summary>
    Private Sub Modus_Buckis_Normal_anzeigen()

        ' When the registry key itself is absent, GetValue returns Nothing rather than the "True"
        ' default, and "True" is used then as well, so a first run without the key starts in
        ' normal mode.
        BevorzugteDarstellung = CBool(If(My.Computer.Registry.GetValue(
           "HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\",
            "Darstellung", "True"), "True"))
        If BevorzugteDarstellung Then
            BuckiModus = False
            radioNormal.Checked = True
            Me.radioBuckfast.Checked = False
        Else
            BuckiModus = True
            radioNormal.Checked = False
            Me.radioBuckfast.Checked = True
        End If
        ' Both radio buttons are set explicitly so the UI matches BuckiModus before the grid is
        ' reconfigured for that mode.
        Data_Grid_View_Modus_setzen()

    End Sub

    ''' <summary>
    ''' Saves False so the next load starts in Buckfast mode, then switches BuckiModus and redraws
    ''' the grid at once; the radio check marks are left to the control itself.
    ''' </summary>
    Private Sub radioBuckfast_Click(ByVal sender As Object, ByVal e As _
       EventArgs) Handles radioBuckfast.Click
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\",
            "Darstellung", False)
        BuckiModus = True
        Data_Grid_View_Modus_setzen()
    End Sub

    Private Sub radioNormal_Click(ByVal sender As Object, ByVal e As EventArgs) _
    Handles radioNormal.Click
        ' Saves True so that Modus_Buckis_Normal_anzeigen restores normal mode on the next load.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\",
            "Darstellung", True)
        BuckiModus = False
        Data_Grid_View_Modus_setzen()

    End Sub
End Class
