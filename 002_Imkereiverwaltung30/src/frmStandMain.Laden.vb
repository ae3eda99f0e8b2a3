' Manages apiary sites stored in the Stand table. Load prepares the schema, layout and bindings. A
' single toolbar handler dispatches each button by its Name to create, save, delete, navigate,
' open a dependent dialog or print. Saving builds one array of field values that feeds either an
' INSERT under a fresh ID, plus four default direction rows, or an UPDATE keyed by StandID, then
' reloads BSStand and moves back to the saved row. Dependent forms open modally through one helper
' that first copies the current StandID into shared state, so BSStand needs a current row.
' Printing turns a query into tab-separated text in tbAusgabe, the preview renders it page by page
' through the counter mZeilenzähler, and EndPrint resets that counter.
Partial Public Class frmStandMain
    Inherits System.Windows.Forms.Form

    Private Sub frmStandMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        myDGVSettings = New clsDGVSettings(DGVStand)
        Form_in_Form_bringen(Me)
        Neues_Feld_Bieneninspektor()
        Neues_Feld_ImkerNummer()
        Neues_Feld_Fluradresse()
        Control_Settings()
        Get_Meine_Adresse()
        Get_Stand_Daten_DGV()
        ' Lets queued window messages run so the grid can redraw before the combo and Völker loads
        ' that follow.
        My.Application.DoEvents()
        ' With no Stand rows at all the form starts in new-record mode, so the first TSSave takes
        ' the INSERT branch of Speichern_Neue_Standdaten instead of reading a missing current row.
        If BSStand.Count = 0 Then NEU = True
        Combo_Einlesen_Veterinär()
        Combo_Einlesen_Inspektor()
        Get_Völker()
        My.Application.DoEvents()
        Daten_Anbinden_Textfelder()
        Control_Delete_Button(False)
        Text_Check(Me.Controls, False)

        CreateKontextMenu_Print()
        Set_Toolbar_Tooltipps()

    End Sub

    ''' <summary>
    ''' Schema upgrade that runs at every load but acts only once: when StandKoordinaten lacks
    ''' Fluradresse it adds the column as varchar(35), and on later loads dbFieldExists finds it and
    ''' nothing happens.
    ''' </summary>
    Private Sub Neues_Feld_Fluradresse()
        ' ========================
        ' ######################################################################
        ' Abfrage nach Existenz des Feldes [Fluradresse]
        ' ######################################################################
        If ModuleTabellenexist.dbFieldExists("StandKoordinaten", "Fluradresse") = False Then
            ' Neue Spalte einfügen
            SQL = "ALTER TABLE StandKoordinaten ADD COLUMN [Fluradresse] varchar(35)"
            Call execNQuery(SQL)
            ' Wert vergeben für Metafeld
            SQL = "UPDATE StandKoordinaten SET Fluradresse = 0"
            ' Fills the new column in all rows that existed before it; because this sits inside
            ' the existence check, values entered later are never overwritten by a later load.
            Call execNQuery(SQL)
        End If

    End Sub

    ''' <summary>
    ''' Loads the whole MyAdress table into BSMyAdress; the Finally closes mCnn even when Fill
    ''' throws, and ds.Tables("MyAdress") exists afterwards because Fill was given that table name.
    ''' </summary>
    Private Sub Get_Meine_Adresse()
        'ds füllen
        la = New OleDb.OleDbDataAdapter("select * from  MyAdress", mCnnStr)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "MyAdress")
        Finally
            mCnn.Close()
        End Try
        Dim dt As DataTable = ds.Tables("MyAdress")
        BSMyAdress.DataSource = dt
    End Sub

    ''' <summary>
    ''' Lays out the form in pixels relative to its width: a form 1200 wide gives DGVStand a width
    ''' of 1170 at Left 5. GroupBoxStandQualität and GroupStandPflanzen share one place right of
    ''' GroupBoxStand (its width plus 20), just as btnPflanzen and btnQualität share 370/205, so
    ''' only one of each pair is made visible at a time.
    ''' </summary>
    Private Sub Control_Settings()
        Me.Text = GetMenuCaption("mnustandverwaltung")
        DGVStand.Width = Me.Width - 30
        DGVStand.Left = 5
        GroupBoxStand.Left = DGVStand.Left
        GroupBoxStand.Top = 280
        GroupBoxStand.Text = GetTerm("datenallgemein")
        GroupBoxStandQualität.Left = GroupBoxStand.Width + 20
        GroupBoxStandQualität.Top = 280
        GroupBoxStandQualität.Width = 560
        GroupBoxStandQualität.Text = GetTerm("qualität")
        GroupStandPflanzen.Left = GroupBoxStand.Width + 20
        GroupStandPflanzen.Top = 280
        GroupStandPflanzen.Width = 560
        GroupStandPflanzen.Text = GetTerm("pflanzen")
        btnPflanzen.Top = 205
        btnPflanzen.Left = 370
        btnPflanzen.Visible = True
        btnQualität.Top = 205
        btnQualität.Left = 370
        btnQualität.Visible = False
        PictureBox1.Top = 590
        PictureBox1.Left = 890
        PictureBox1.Visible = False
        btnBild.Top = PictureBox1.Top
        ' btnBild sits at the picture's top, 25 pixels to its left: 890 − 25 = 865.
        btnBild.Left = PictureBox1.Left - 25
        ToolTip1.SetToolTip(btnBild, GetTerm("bildpfad"))
        Set_Labels_Standdaten()
        DataGrid_einrichten(DGVStand, 30, 35)
        DataGrid_einrichten(DGVPflanzen, 30, 35)
        btnSave.Enabled = False
        GroupStandPflanzen.Visible = False
        GroupBoxStandQualität.Visible = True ' das wiederverwendete Formular zeigt sonst nach den Pflanzen keine der beiden Gruppen
        lblBildpfad.Visible = False
        txtBildpfad.Visible = False
        ' btnMaps gets whatever Toolmsg holds at this moment; btnAdressen_MouseMove overwrites
        ' that shared variable on each hover.
        ToolTip1.SetToolTip(btnMaps, Toolmsg)

    End Sub

    ''' <summary>
    ''' One handler serves the fifteen toolbar items in the Handles list; it dispatches by the
    ''' control's Name, so a renamed item stops doing anything.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSNeu.Click, _
                                                                                        TSSave.Click, _
                                                                                        TSCancel.Click, _
                                                                                        TSFahrzeug.Click, _
                                                                                        TSVisual.Click, _
                                                                                        TSErnte.Click, _
                                                                                        TSStandwechsel.Click, _
                                                                                        TSVoelker.Click, _
                                                                                        TSBestandsbuch.Click, _
                                                                                        TSFirst.Click, _
                                                                                        TSBack.Click, _
                                                                                        TSNext.Click, _
                                                                                        TSLast.Click, _
                                                                                        TSHelp.Click, _
                                                                                        TSExit.Click

        ' sender is Object, so .name is resolved late-bound at run time, and a name with no Case
        ' does nothing. The navigation cases move BSStand, and the bound text fields follow its
        ' position.
        Select Case sender.name
            Case "TSNeu" : Call Neuer_Stand()
            Case "TSSave" : Call Speichern_Neue_Standdaten()
            Case "TSCancel" : Call Position_Stand_löschen()
            Case "TSPrint" : Call Drucken_Standliste()
            Case "TSFahrzeug" : Call StandBesuch_aktieren()
            Case "TSVisual" : Call Visualisierung_aktieren()
            Case "TSErnte" : Call Schleuderung_aktieren()
            Case "TSStandwechsel" : Call StandWechselGross_aktieren()
            Case "TSVoelker" : Call VölkerErstellen_aktieren()
            Case "TSBestandsbuch" : Call Bestandsbuch_aktieren()
            Case "TSFirst" : Call BSStand.MoveFirst()
            Case "TSBack" : Call BSStand.MovePrevious()
            Case "TSNext" : Call BSStand.MoveNext()
            Case "TSLast" : Call BSStand.MoveLast()
            Case "TSHelp" : Call Hilfe_aufrufen()
            Case "TSExit" : Close()
        End Select
    End Sub

    Private Sub btnAmtsmeldung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmtsmeldung.Click
        Bestandskontrolle_aktieren()
    End Sub

    Private Sub txtInspektorHelpID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInspektorHelpID.TextChanged
        ' Copies every change of the helper box into txtInspektorID, the field that
        ' Speichern_Neue_Standdaten writes as BieneninspektorID through Val.
        txtInspektorID.Text = txtInspektorHelpID.Text
    End Sub

    ''' <summary>
    ''' Shared by both address combos: the sender decides whether the ID goes to txtVetID or
    ''' txtInspektorID, and a SelectedIndex of -1 (cleared selection) returns before any item is
    ''' read.
    ''' </summary>
    Private Sub Adresse_gewählt(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVeterinär.SelectedIndexChanged, txtInspektor.SelectedIndexChanged
        ' Die ID der gewählten Adresse kommt in das gespeicherte ID-Feld, auch wenn die schon angezeigte gewählt wird
        If sender.SelectedIndex < 0 Then Exit Sub
        ' SelectedItem is the bound row, indexed late-bound by column name, so both combos must be
        ' bound to a source with ID and Name1 columns.
        If sender Is txtVeterinär Then txtVetID.Text = sender.SelectedItem("ID") Else txtInspektorID.Text = sender.SelectedItem("ID")
        sender.Text = sender.SelectedItem("Name1") ' Mono: der Eintrag, auf dem die Liste schon steht, kommt nicht in das leere Feld
    End Sub

    ''' <summary>
    ''' Builds four parent items, Click1 to Click4, with empty text and a labelled subitem for each.
    ''' AddSubItem places the subitems straight into TSPrint's dropdown, and only the first parent
    ''' plus a separator go to myMenu. Every item calls ContextMenu_Click, which chooses the print
    ''' by Name.
    ''' </summary>
    Public Sub CreateKontextMenu_Print()
        ' Load runs again at each opening of the reused form, so the items of the last opening go first.
        TSPrint.DropDownItems.Clear()
        Dim myPrintItem1 As ToolStripMenuItem = CreateMenuItem(text:="", name:="Click1")
        Dim myPrintItem2 As ToolStripMenuItem = CreateMenuItem(text:="", name:="Click2")
        Dim myPrintItem3 As ToolStripMenuItem = CreateMenuItem(text:="", name:="Click3")
        Dim myPrintItem4 As ToolStripMenuItem = CreateMenuItem(text:="", name:="Click4")
        ' Subitems definieren
        Dim myPrintSubItem As ToolStripMenuItem
        Dim whatPrint As String = GetTerm("printlist")
        ' Click1 --> Liste der Bienenstände
        myPrintSubItem = CreateMenuItem(text:=whatPrint & " " & GetTerm("bienenstand") & " " & myPrintItem1.Text, name:="Click1")
        AddSubItem(owner:=myPrintItem1, item:=myPrintSubItem)
        ' Click2 --> Liste der Bienenvölker
        myPrintSubItem = CreateMenuItem(text:=whatPrint & " " & GetTerm("bienenvölker") & myPrintItem2.Text, name:="Click2")
        AddSubItem(owner:=myPrintItem2, item:=myPrintSubItem)
        ' Click3 --> Liste der Honigernte
        myPrintSubItem = CreateMenuItem(text:=whatPrint & " " & GetTerm("honigernte") & " " & myPrintItem3.Text, name:="Click3")
        AddSubItem(owner:=myPrintItem3, item:=myPrintSubItem)
        ' Click4 --> Liste der QR-Codes
        myPrintSubItem = CreateMenuItem(text:=whatPrint & " -QR-Codes " & myPrintItem4.Text, name:="Click4")
        AddSubItem(owner:=myPrintItem4, item:=myPrintSubItem)

        myMenu.Items.Add(myPrintItem1)
        myMenu.Items.Add(New ToolStripSeparator())


    End Sub

    ''' <summary>
    ''' The constructor's onClick argument wires ContextMenu_Click to every item made here, parents
    ''' and subitems alike, so the list that gets printed depends only on the name given.
    ''' </summary>
    Private Function CreateMenuItem(ByVal text As String, _
                                Optional ByVal name As String = "") As System.Windows.Forms.ToolStripMenuItem
        Dim handler As System.EventHandler = AddressOf ContextMenu_Click
        Dim item As New System.Windows.Forms.ToolStripMenuItem(text, Nothing, handler, name)
        Return item
    End Function

    ''' <summary>
    ''' The subitem goes into TSPrint, not into owner's own dropdown. The parent then loses its
    ''' click handler, so clicking it in myMenu prints nothing, while the subitem of the same name
    ''' still prints.
    ''' </summary>
    Private Sub AddSubItem(ByVal owner As System.Windows.Forms.ToolStripMenuItem, ByVal item As System.Windows.Forms.ToolStripMenuItem)
        TSPrint.DropDownItems.Add(item)
        RemoveHandler owner.Click, AddressOf ContextMenu_Click
    End Sub

    ''' <summary>
    ''' CType throws for any sender that is not a ToolStripMenuItem; names other than Click1 to
    ''' Click4 fall through without printing.
    ''' </summary>
    Private Sub ContextMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim item As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Select Case item.Name
            Case "Click1" : Call Drucken_Standliste()
            Case "Click2" : Call Drucken_Völkerliste()
            Case "Click3" : Call Drucken_Honigliste()
            Case "Click4" : Call Drucken_QR_Liste()
        End Select
    End Sub

    ''' <summary>
    ''' Runs on MouseEnter despite its name and rebuilds the tooltip from Standverpaechter for the
    ''' global StandID each time the pointer enters. Toolmsg is assigned in one expression after all
    ''' four fields are read. On any failure (no row, so Current is Nothing, or a DBNull that CStr
    ''' rejects) it is still empty, and the Catch turns it into " ?" plus two line feeds.
    ''' </summary>
    Private Sub btnAdressen_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdressen.MouseEnter
        Toolmsg = ""
        Try

            la = New OleDb.OleDbDataAdapter("select * from Standverpaechter WHERE StandID=?", mCnnStr)
            ' OleDb binds ? placeholders by position, so the name @StandID is ignored.
            la.SelectCommand.Parameters.AddWithValue("@StandID", StandID)
            mCnn.Open()
            Dim ds As New DataSet
            la.Fill(ds, "Standverpaechter")
            mCnn.Close()
            Dim dt As DataTable = ds.Tables("Standverpaechter")
            BSPacht.DataSource = dt
            Toolmsg = CStr(BSPacht.Current("Name")) & Chr(10) & _
                    CStr(BSPacht.Current("Wohnort")) & Chr(10) & _
                    CStr(BSPacht.Current("Pacht")) & Chr(10) & _
                    CStr(BSPacht.Current("Pachtablaufdatum")) & Chr(10)

        Catch ex As Exception
            Toolmsg = Toolmsg & " ?" & Chr(10) & Chr(10)
        Finally
            ' Closing an already closed connection is allowed, so this also covers the path where
            ' Fill threw before the Close above.
            mCnn.Close()
        End Try

        ToolTip1.SetToolTip(btnAdressen, Toolmsg)

    End Sub

    ''' <summary>
    ''' Each tooltip is the ToolInfo prefix, the localized text, a line feed and a space; the
    ''' captions come from the same Terms lookups.
    ''' </summary>
    Private Sub Set_Toolbar_Tooltipps()
        TSNeu.ToolTipText = ToolInfo & Terms.GetTerm("tippNeu") & Chr(10) & " "
        TSNeu.Text = Terms.GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippsave") & Chr(10) & " "
        TSSave.Text = Terms.GetTerm("save")
        TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & Chr(10) & " "
        TSCancel.Text = Terms.GetTerm("delete")
        TSPrint.ToolTipText = ToolInfo & Terms.GetTerm("print") & Chr(10) & " "
        TSPrint.Text = Terms.GetTerm("print")
        TSFahrzeug.ToolTipText = ToolInfo & Terms.GetMenuCaption("mnustandbesuch") & Chr(10) & " "
        TSFahrzeug.Text = Terms.GetMenuCaption("mnustandbesuch")
        TSVisual.ToolTipText = ToolInfo & Terms.GetTerm("visualisierung") & Chr(10) & " "
        TSVisual.Text = Terms.GetTerm("visuell")
        TSErnte.ToolTipText = ToolInfo & Terms.GetTerm("honigschleudern") & Chr(10) & " "
        TSErnte.Text = Terms.GetTerm("honigschleudern")
        TSStandwechsel.ToolTipText = ToolInfo & Terms.GetTerm("standwechsel") & Chr(10) & " "
        TSStandwechsel.Text = Terms.GetTerm("standwechsel")
        TSVoelker.ToolTipText = ToolInfo & Terms.GetMessage("msgneuevölker") & Chr(10) & " "
        TSVoelker.Text = Terms.GetTerm("neu")
        TSBestandsbuch.ToolTipText = ToolInfo & Terms.GetMenuCaption("mnubestandsbuch") & Chr(10) & " "
        TSBestandsbuch.Text = Terms.GetMenuCaption("mnubestandsbuch")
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

    Private Sub Control_Delete_Button(ByVal modi As Boolean)
        ' TSCancel acts as the delete button; Load starts it disabled.
        TSCancel.Enabled = modi
    End Sub

    Private Sub Control_Save_Button(ByVal modi As Boolean)
        ' Neuer_Stand enables it, and every completed save disables it again.
        TSSave.Enabled = modi
    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("standverwaltung.htm")
    End Sub

    Private Sub frmStandMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Wie in den anderen Formularen: eine offene Prüfung der gebundenen Felder verhindert das Schließen nicht
        e.Cancel = False
    End Sub

    Private Sub frmStandMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' F1 opens the same help topic as TSHelp.
        If e.KeyCode = Keys.F1 Then Hilfe_aufrufen()
    End Sub

#Region "Stand neu, speichern, löschen"
    ''' <summary>
    ''' Appends an empty row to BSStand and makes it current; NEU steers the next save into the
    ''' INSERT branch.
    ''' </summary>
    Private Sub Neuer_Stand()
        ' Leere Zeile anhängen, die Felder zeigen sie an; gespeichert wird erst mit TSSave
        NEU = True
        BSStand.AddNew()
        Call Set_Textfelder_Stand_leeren()
        Call Control_Save_Button(True)
        Call Text_Check(Controls, NEU)
        txtAdresse1.Focus()
    End Sub

    ''' <summary>
    ''' Values and column names form two parallel lists of 30 entries in matching order, because
    ''' OleDb binds ? by position. A new field must be added at the same index in both Werte and
    ''' Spalten.
    ''' </summary>
    Private Sub Speichern_Neue_Standdaten()
        Dim Prämie As Decimal
        ' TryParse with the Currency style and no provider uses the current culture; text it
        ' cannot parse leaves Prämie at 0.
        Decimal.TryParse(txtPrämiejeVolk.Text, Globalization.NumberStyles.Currency, Nothing, Prämie)
        ' Val takes leading digits only, so "12a" gives 12 and an empty box gives 0.
        Dim Werte() As Object = {Val(txtNummer.Text), txtAdresse1.Text, txtAdresse2.Text, txtStrasse.Text, txtPlz.Text, txtOrt.Text, _
            txtBemerkungStand.Text, txtBeschreibung.Text, txtTracht.Text, txtEntfernung.Text, txtDatum.Text, txtBildpfad.Text, _
            txtVetID.Text, txtVeterinär.Text, txtKurzbez.Text, txtAnfahrt.Text, txtGelände.Text, txtWasserentfernung.Text, _
            txtBaumbestand.Text, txtBlumenbestand.Text, txtPollenversorgung.Text, txtNektarversorgung.Text, Prämie, _
            txtVölkerzahlMax.Text, chkAnfPKW.Checked, chkBelegstelle.Checked, chkBiog.Checked, chkWander.Checked, _
            Val(txtInspektorID.Text), txtInspektor.Text}
        Dim Spalten As String = "Nummer,Adresse1,Adresse2,Strasse,Plz,Ort,Bemerkung,Beschreibung,Tracht,Entfernungkm,Anlagedatum,Bild," & _
            "VetID,Veterinär,Kurzbez,Anfahrt,Gelände,Wasserentfernung,Baumbestand,Blumenbestand,Pollenversorgung,Nektarversorgung," & _
            "Prämie_je_Volk,VölkerzahlMax,PKW,Belegstelle,BioGeeignet,Wanderstand,BieneninspektorID,Bieneninspektor"
        If NEU Then
            Make_My_New_Id()
            StandID = MyNewID
            ' Replace(Space(30), " ", ",?") yields thirty ",?", so together with the leading ?
            ' there are 31 placeholders: StandID followed by the 30 values.
            Befehl_mit_Werten("INSERT INTO Stand (StandID," & Spalten & ") VALUES (?" & Replace(Space(Werte.Length), " ", ",?") & ")", _
                             {CObj(StandID)}.Concat(Werte).ToArray())
            ' Vier Grundwerte der Himmelsrichtungen je Stand (wie Grundwerte_Stand)
            Dim X() As Integer = {10, 30, 60, 30}
            ' Four Standwerte rows follow, for directions 1 to 4, with the point pairs (10,190),
            ' (30,140), (60,190) and (30,240), each under its own new ID.
            Dim Y() As Integer = {190, 140, 190, 240}
            For z As Integer = 0 To 3
                Make_My_New_Id()
                Befehl_mit_Werten("INSERT INTO Standwerte(ID,StandID,Richtung,WertX,WertY) VALUES (?,?,?,?,?)", MyNewID, StandID, z + 1, X(z), Y(z))
            Next
        Else
            StandID = BSStand.Current("StandID")
            ' Replace turns "Nummer,Adresse1,…" into "Nummer=?,Adresse1=?,…", and the appended =?
            ' covers the last column; StandID is added at the end to fill the WHERE placeholder.
            Befehl_mit_Werten("UPDATE Stand SET " & Replace(Spalten, ",", "=?,") & "=? WHERE StandID=?", Werte.Concat({CObj(StandID)}).ToArray())
        End If
        NEU = False
        ' Das Neuladen setzt die globale StandID (PositionChanged → Get_Völker) auf die alte Zeile
        Dim Gespeichert As Integer = StandID
        Call Get_Stand_Daten()
        ' Find looks up the saved key in the reloaded list, so the grid returns to the row just
        ' written instead of where the reload left it.
        BSStand.Position = BSStand.Find("StandID", Gespeichert)
        ChangeStand = False
        Call Control_Save_Button(False)
        Call Text_Check(Controls, NEU)
    End Sub

    ''' <summary>
    ''' Deletes the current stand after a confirmation that shows its address and town; the global
    ''' StandID is set first, so every DELETE uses the same key.
    ''' </summary>
    Private Sub Position_Stand_löschen()
        If BSStand.Current Is Nothing Then Exit Sub
        StandID = BSStand.Current("StandID")
        msgTopp = Terms.GetMessage("msgpositioncancel")
        msg = Terms.GetTerm("datensatzloeschen") & Chr(10) & Chr(10) & txtAdresse1.Text & Chr(10) & txtOrt.Text
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        ' The table name is concatenated because a placeholder cannot stand for a table; the names
        ' are fixed literals, and each table gets its own command for the same StandID.
        For Each Tabelle As String In {"Stand", "StandPflanzen", "StandKoordinaten", "StandVerPaechter", "Standwerte"}
            Befehl_mit_Werten("DELETE FROM " & Tabelle & " WHERE StandID=?", StandID)
        Next
        Call Get_Stand_Daten()
        Call Control_Delete_Button(False)
    End Sub

#End Region

#Region "Formulare aufrufen"
    ' Setzt die globale StandID des aktuellen Standes für das aufgerufene Formular
    Private Sub Stand_Formular_öffnen(ByVal frm As Form)
        ' Without a current stand nothing opens. StandID and ClickID are shared state that the
        ' opened form can read.
        If BSStand.Current Is Nothing Then Exit Sub
        Cursor = Cursors.WaitCursor
        StandID = BSStand.Current("StandID")
        ClickID = StandID
        frm.ShowDialog()
        Cursor = Cursors.Default
        ' ShowDialog blocks until the dialog closes, so these refresh calls run only after it
        ' returns.
        Call Get_Völker()
        Call Buttons_für_Völker_erstellen()
    End Sub

    Private Sub StandBesuch_aktieren()
        Stand_Formular_öffnen(frmStandBesuch)
    End Sub

    Private Sub Visualisierung_aktieren()
        Stand_Formular_öffnen(frmStandVisualisierung)
    End Sub

    Private Sub Schleuderung_aktieren()
        CloseMyConnect()
        Stand_Formular_öffnen(frmSchleuderung)
    End Sub

    Private Sub StandWechselGross_aktieren()
        ' frmStandWechselGross wählt den Herkunftsstand über Tag vor
        KommeVomStand = True
        frmStandWechselGross.Tag = txtAdresse1.Text
        Stand_Formular_öffnen(frmStandWechselGross)
    End Sub

    Private Sub VölkerErstellen_aktieren()
        KommeVomStand = True
        Stand_Formular_öffnen(frmVölkerErstellen)
    End Sub

    Private Sub Bestandsbuch_aktieren()
        Stand_Formular_öffnen(frmBestandsbuch)
    End Sub

    Private Sub Bestandskontrolle_aktieren()
        Stand_Formular_öffnen(frmBestandskontrolle)
    End Sub
#End Region

#Region "Drucken"
    ''' <summary>
    ''' The LEFT JOIN keeps stands that have no StandKoordinaten row; their coordinate cells print
    ''' empty because Liste_drucken writes DBNull as an empty string.
    ''' </summary>
    Private Sub Drucken_Standliste()
        ' Stände mit Koordinaten, z.B. für das Veterinäramt
        Liste_drucken(GetTerm("printlist") & " " & GetTerm("bienenstand"), Tabelle_lesen( _
            "SELECT Stand.Nummer, Stand.Adresse1, Stand.Strasse, Stand.Plz, Stand.Ort, StandKoordinaten.Breitengrad, StandKoordinaten.Längengrad, StandKoordinaten.Fluradresse " & _
            "FROM Stand LEFT JOIN StandKoordinaten ON Stand.StandID = StandKoordinaten.StandID ORDER BY Stand.Nummer"))
    End Sub

    Private Sub Drucken_Völkerliste()
        ' Lists only the active colonies (inaktiv = False) of the current stand, so
        ' BSStand.Current must not be Nothing here.
        Liste_drucken(GetTerm("printlist") & " " & GetTerm("bienenvölker") & " - " & txtAdresse1.Text, Tabelle_lesen( _
            "SELECT VolkID, Beutenkennung, Zeichennummer, Rasse, Beutentyp FROM Stockkarten WHERE inaktiv = False AND StandID = ? ORDER BY VolkID", BSStand.Current("StandID")))
    End Sub

    Private Sub Drucken_Honigliste()
        ' Reads the honey records of the current stand for the year in GJahr, joined to
        ' Stockkarten for the hive label.
        Dim dt As DataTable = Tabelle_lesen("SELECT Honig.Datum, Stockkarten.Beutenkennung, Honig.Trachtsorte, Honig.Menge FROM Honig INNER JOIN Stockkarten ON Honig.VolkID = Stockkarten.VolkID " & _
            "WHERE Stockkarten.StandID = ? AND Honig.Jahr = ? ORDER BY Honig.Datum", BSStand.Current("StandID"), GJahr)
        ' Reset on each call so that a total from an earlier print does not carry over.
        HonigmengeGesamt = 0
        For Each Zeile As DataRow In dt.Rows
            HonigmengeGesamt += Zeile("Menge")
        Next
        ' The four values match the four selected columns: the label goes under Beutenkennung and
        ' the total under Menge. For example, rows of 12.5 and 7.5 add a summary row showing 20.
        dt.Rows.Add(Nothing, GetTerm("summe"), Nothing, HonigmengeGesamt)
        Liste_drucken(GetTerm("printlist") & " " & GetTerm("honigernte") & " " & GJahr & " - " & txtAdresse1.Text, dt)
    End Sub

    Private Sub Drucken_QR_Liste()
        ' Je Volk eine Zeile; mit zxing.dll (ZXing_da) zusätzlich der QR-Code der Beutenkennung
        Call ZXing_da()
        ' The final True switches PrintPage to drawing a QR image for each data line.
        Liste_drucken(GetTerm("printlist") & " -QR-Codes - " & txtAdresse1.Text, Tabelle_lesen( _
            "SELECT VolkID, Beutenkennung FROM Stockkarten WHERE inaktiv = False AND StandID = ? ORDER BY VolkID", BSStand.Current("StandID")), True)
    End Sub

    ''' <summary>
    ''' Adds each value as an unnamed ? parameter in the order given. Fill opens and closes the
    ''' adapter's own connection built from mCnnStr, so no explicit Open is needed.
    ''' </summary>
    Private Function Tabelle_lesen(ByVal sqlText As String, ByVal ParamArray werte() As Object) As DataTable
        la = New OleDb.OleDbDataAdapter(sqlText, mCnnStr)
        For Each wert As Object In werte
            la.SelectCommand.Parameters.AddWithValue("?", wert)
        Next
        Dim ds As New DataSet
        la.Fill(ds, "Liste")
        Return ds.Tables("Liste")
    End Function

    ' Schreibt die Liste in tbAusgabe (eine Zeile je Datensatz, Spalten mit Tab) und zeigt die Druckvorschau
    Private Sub Liste_drucken(ByVal Titel As String, ByVal dt As DataTable, Optional ByVal QR As Boolean = False)
        MyStringBuilder = New System.Text.StringBuilder(Titel & vbTab & vbTab & Date.Today & vbLf & vbLf)
        MyStringBuilder.Append(String.Join(vbTab, dt.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)) & vbLf)
        For Each Zeile As DataRow In dt.Rows
            ' DBNull.ToString returns an empty string, so null fields print as empty cells.
            MyStringBuilder.Append(String.Join(vbTab, Zeile.ItemArray.Select(Function(w) w.ToString)) & vbLf)
        Next
        tbAusgabe.Text = MyStringBuilder.ToString
        ' PicQR.Tag carries the QR flag to PrintPage.
        PicQR.Tag = QR
        ' Resetting the counter makes the preview start at the first line.
        mZeilenzähler = 0
        PrintPreviewDialog.Document = PrintDocument
        PrintPreviewDialog.WindowState = FormWindowState.Maximized
        PrintPreviewDialog.PrintPreviewControl.Zoom = 1
        PrintPreviewDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Called once per page: it draws from mZeilenzähler onward until the lines run out or y passes
    ''' the bottom margin, and because the counter is a field the next call resumes there. The
    ''' single tab stop of 110 repeats, so tab-separated columns line up at steps of 110.
    ''' </summary>
    Private Sub PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument.PrintPage
        Dim Schrift As New Font("Arial", 10)
        Dim Tabs As New StringFormat
        Tabs.SetTabStops(0, {110})
        Dim y As Single = e.MarginBounds.Top
        Dim zxing As New IO.FileInfo(sDownloadDirectory & qrixi)
        ' A line is drawn whenever it starts above the bottom margin, so the last one may reach
        ' past it.
        Do While mZeilenzähler < tbAusgabe.Lines.Length AndAlso y < e.MarginBounds.Bottom
            Dim Zeile As String = tbAusgabe.Lines(mZeilenzähler)
            zeilenhöhe = Schrift.GetHeight(e.Graphics)
            ' QR-Liste: ab der Spaltenzeile je Volk das Bild des Codes vor den Text
            If CBool(PicQR.Tag) AndAlso mZeilenzähler > 2 AndAlso Zeile > "" AndAlso zxing.Exists Then
                ' The QR branch needs a data line (index above 2, after the title, blank and
                ' header lines), non-empty text and an existing zxing file; otherwise only text is
                ' drawn. Split(vbTab)(1) is Beutenkennung, the second selected column.
                PicQR.Image = frmPruefgruppenDrucken.CreateQrCodeDynamic(Zeile.Split(vbTab)(1), zxing)
                e.Graphics.DrawImage(PicQR.Image, e.MarginBounds.Left, y, 80, 80)
                ' The text is drawn 90 units right of the image and 30 down, and the row then
                ' takes 90, so a row at y 100 leaves the next one at 190.
                e.Graphics.DrawString(Zeile, Schrift, Brushes.Black, e.MarginBounds.Left + 90, y + 30, Tabs)
                zeilenhöhe = 90
            Else
                e.Graphics.DrawString(Zeile, Schrift, Brushes.Black, e.MarginBounds.Left, y, Tabs)
            End If
            y += zeilenhöhe
            mZeilenzähler += 1
        Loop
        ' Stays True while lines remain, which makes the print system call PrintPage again for
        ' another page.
        e.HasMorePages = mZeilenzähler < tbAusgabe.Lines.Length
        Schrift.Dispose()
    End Sub

    ''' <summary>
    ''' Without the reset, printing from the preview would start with the counter already at the end
    ''' and print no lines.
    ''' </summary>
    Private Sub PrintDocument_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument.EndPrint
        ' Vorschau und anschließender Druck beginnen wieder bei der ersten Zeile
        mZeilenzähler = 0
    End Sub
#End Region

End Class
