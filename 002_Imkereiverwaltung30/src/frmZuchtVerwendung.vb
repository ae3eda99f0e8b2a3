''' <summary>
''' Records what happens to a reared queen, or to every queen of its breeding series, chosen in
''' frmZuchtbuch: sold unmated, stand-mated, sent to a mating station, instrumentally inseminated or
''' kept for own use. Load reads the current row of frmZuchtbuch.BSAnpaarung, picks single or series
''' mode, loads the mating stations into ComboBelegstelle, and loads the drones of the current
''' station and year into BSDrohnen. Radio button clicks resize the form and show only the button
''' for the chosen path. Save buttons run UPDATE statements on Zuchtbuch, for one ID or by walking
''' BindingSourceZucht over the series rows, then refill frmZuchtbuch's grid. The Einzelmodus field
''' decides single versus series for every save.
''' </summary>
Public Class frmZuchtVerwendung

    ''' <summary>
    ''' Copied from Me.Tag during Load; the same Tag also prefixes the window caption.
    ''' </summary>
    Dim GMenge As Integer
    Dim KöniginID As Integer
    Dim SerienMenge As String
    Dim Serie As String

    ''' <summary>
    ''' True means a save touches only the one breeding-book record, False means every record of
    ''' Zuchtserie. Load sets it from KommeVonZuchtbuch and KommeVonZuchtSerien, and the two mode
    ''' radio buttons change it afterwards.
    ''' </summary>
    Dim Einzelmodus As Boolean = True

    Dim conn As New System.Data.OleDb.OleDbConnection(mCnnStr)

    Dim BelegstelleDrohnen As String


    ''' <summary>
    ''' Shared by FillBelegstelle and FillDGVAnpaarungen, so each call replaces the adapter. A
    ''' binding source that was already given an adapter's BindingSource keeps that reference.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter

    ''' <summary>
    ''' Zuchtserie and ZuchtserieErfolgsmenge must be read from the current breeding-book row before
    ''' the radio captions are built from them. If both KommeVon flags are True, series mode wins
    ''' because it is tested second. If neither is True, single mode stays set but this code checks
    ''' neither radio button.
    ''' </summary>
    Private Sub frmZuchtVerwendung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' den Aufgabentext für den Benutzer
        Me.Text = Me.Tag & " " & GetTerm("königinverwenden")
        ' den Namen des Buttons im Zuchtbuch auslesen
        MerkID = frmZuchtbuch.Tag
        ' Radiobutton unbegattet verkauft ist immer Standard
        radioUnbegattet.Text = GetTerm("unbegattetverkauftez")
        radioInstrumental.Text = GetTerm("instrumentalbesamtez")
        ' die Zuchserie auslesen und in zuchtserie abspeichern
        Zuchtserie = frmZuchtbuch.BSAnpaarung.Current("Zuchtserie")
        ' CInt throws if ZuchtserieMenge is null in the current row, and that ends Load at this
        ' point.
        ZuchtserieErfolgsmenge = CInt(frmZuchtbuch.BSAnpaarung.Current("ZuchtserieMenge"))
        ' Radio Einzelkönigin setzen
        radioEinzeln.Text = GetTerm("königin") & " " & frmZuchtbuch.BSAnpaarung.Current("Zuchtbuchnr") & " " & GetTerm("verwenden")
        radioSerie.Text = ZuchtserieErfolgsmenge & " " & GetTerm("königinnen") & " " & GetTerm("serie") & " " _
            & Zuchtserie & " " & GetTerm("verwenden")
        Einzelmodus = True

        If KommeVonZuchtbuch Then
            Einzelmodus = True
            radioEinzeln.Checked = True
            radioSerie.Checked = False
        End If

        If KommeVonZuchtSerien Then
            Einzelmodus = False
            radioEinzeln.Checked = False
            radioSerie.Checked = True
        End If
        GMenge = Me.Tag
        ComboBelegstelle.Visible = False
        ' Runs before the drone bindings below are added, so BSDrohnen already has the table that
        ' GetDrohnen assigned when they attach.
        Combo_Einlesen_Belegstelle()
        GroupBelegstelle.Visible = False
        ' Both groups share the same position because only one of them is visible at a time.
        ' Form_gross raises the form height from 415 to 560 so the group below the first box fits.
        GroupBelegstelle.Top = 360
        GroupBelegstelle.Left = 10
        GroupEigenverwendung.Top = 360
        GroupEigenverwendung.Left = 10
        ' Vorschlag für Zeichenfarbe
        Jahre_zuordnen_zum_Image_Königin()
        txtZeichenfarbe.Text = ImageNummer
        KöniginFarbeAnzeigen()
        btnSaveunbegattet.Visible = False
        btnJetztEigenverwendung.Visible = False
        Form_Klein()
        Alle_Buttons_aus()
        Set_Labels()
        ' Pics initialisieren
        PicBlau.Image = frmImage.Königinnen_48_2.Images(1)
        PicWeiss.Image = frmImage.Königinnen_48_2.Images(2)
        PicGelb.Image = frmImage.Königinnen_48_2.Images(3)
        PicRot.Image = frmImage.Königinnen_48_2.Images(4)
        PicGrün.Image = frmImage.Königinnen_48_2.Images(5)
        Zeichnungsbilder_an_aus()
        ' Stays disabled until one of the colour pictures is clicked.
        btnZeichnen.Enabled = False
        ' Binding setzen
        Try
            txtAnpaarung.DataBindings.Add("Text", BSDrohnen, "Zuchtmutter1")
        Catch ex As Exception

        End Try
        Try
            txtLV4A.DataBindings.Add("Text", BSDrohnen, "LV4A")
        Catch ex As Exception

        End Try
        Try
            txtZ4A.DataBindings.Add("Text", BSDrohnen, "Z4A")
        Catch ex As Exception

        End Try
        Try
            txtNr4A.DataBindings.Add("Text", BSDrohnen, "Nr4A")
        Catch ex As Exception

        End Try
        Try
            txtJ4A.DataBindings.Add("Text", BSDrohnen, "J4A")
        Catch ex As Exception

        End Try
        Try
            txtBelegstelleDrohnen.DataBindings.Add("Text", BSDrohnen, "Abstammung1")
        Catch ex As Exception

        End Try

        Try
            chkBuckfast.DataBindings.Add("Checked", BSDrohnen, "Buckfast")
        Catch ex As Exception

        End Try
        ' The insemination toolbar button is only enabled after the instrumental radio button is
        ' clicked.
        Control_Besamung_Button(False)
        Set_Toolbar_Tooltipps()
    End Sub
    ' wird beim Klick auf die Buttons in der Toolbar aktiviert
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles TSBesamung.Click, TSBelegstelle.Click, TSExit.Click, TSHelp.Click


        ' The late-bound Name decides the action, so renaming a toolbar item makes its click fall
        ' through the Select without doing anything.
        Dim senderName As Object = sender.name

        Select Case senderName

            Case "TSBesamung"
                Besamung_aufrufen()
            Case "TSBelegstelle"
                frmZuchtBelegstelle.ShowDialog()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()


        End Select
    End Sub
    ' Ttoltipps setzen
    Private Sub Set_Toolbar_Tooltipps()
        ' ToolTipText
        TSBesamung.ToolTipText = ToolInfo & GetTerm("besamung") & vbLf & " "
        TSBesamung.Text = GetTerm("besamung")
        TSBelegstelle.ToolTipText = ToolInfo & GetTerm("belegstelle") & vbLf & " "
        TSBelegstelle.Text = GetTerm("belegstelle")
        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")
    End Sub
    ' Button Besamung an-aus
    Private Sub Control_Besamung_Button(ByVal modi As Boolean)
        TSBesamung.Enabled = modi
    End Sub
    ' Zeichnungsbilder an-aus
    Private Sub Zeichnungsbilder_an_aus()
        ' Only the Checked state shows the pictures. Unchecked or Indeterminate hides them and
        ' also disables btnZeichnen. Showing them does not enable btnZeichnen; a picture click
        ' does that.
        If chkgezeichnet.CheckState = CheckState.Checked Then
            PicBlau.Visible = True
            PicWeiss.Visible = True
            PicGelb.Visible = True
            PicRot.Visible = True
            PicGrün.Visible = True
        Else
            PicBlau.Visible = False
            PicWeiss.Visible = False
            PicGelb.Visible = False
            PicRot.Visible = False
            PicGrün.Visible = False
            btnZeichnen.Enabled = False
        End If
    End Sub
    ' Abstammung auf Standbegattet klein
    Private Sub Form_Klein()
        Me.Height = 415
        Me.Width = 885
        GroupBox1.Height = 245
        GroupBox1.Width = 890
        GroupBelegstelle.Visible = False
        GroupEigenverwendung.Visible = False
    End Sub
    ' abstammung auf belegstelle form gross
    Private Sub Form_gross()
        GroupBox1.Height = 245
        GroupBox1.Width = 890
        Me.Height = 560
        Me.Width = 885
    End Sub
    ' Set Labels
    Private Sub Set_Labels()
        radioStandbegattung.Text = GetTerm("standbegattung")
        radioBelegstelle.Text = GetTerm("zszurbelegstelle")
        radioEigenverwendung.Text = GetTerm("eigenverwendung")
        btnSaveunbegattet.Text = GetTerm("bestätigen")
        btnSaveStandbegattet.Text = GetTerm("bestätigen")
        btnJetztEigenverwendung.Text = GetTerm("eigenverwendung")
        chkgezeichnet.Text = GetTerm("königin") & " - " & GetTerm("zeichenfarbe")
        btnZeichnen.Text = GetTerm("uebernehmen")

        btnSaveStandbegattet.Text = GetTerm("uebernehmen")
        btnSaveunbegattet.Text = GetTerm("uebernehmen")
        ' The caption combines the take-over term with the breeding-book menu caption.
        btnAnpaarungÜbergeben.Text = GetTerm("uebernehmen") & " >> " & GetMenuCaption("mnuzuchtbuch")
    End Sub
    ' Fill Belegstelle
    Private Sub FillBelegstelle(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BindingSourceBelegstelle.DataSource = mTA.BindingSource
        End If
    End Sub
    ' Combo Belegstelle einlesen
    Private Sub Combo_Einlesen_Belegstelle()
        FillBelegstelle("ZuchtBelegstelle", "", "True", False)
        With ComboBelegstelle
            .DataSource = BindingSourceBelegstelle
            .DisplayMember = "Name"
            .ValueMember = "Name"
        End With

        ' Bindings are cleared before they are added, so a repeated call does not bind the same
        ' property twice.
        txtBelegstelleID.DataBindings.Clear()
        txtBelegstelleID.DataBindings.Add(New Binding("Text", BindingSourceBelegstelle, "ID", True))
        txtBelegstelleKurz.DataBindings.Clear()
        txtBelegstelleKurz.DataBindings.Add(New Binding("Text", BindingSourceBelegstelle, "Kurz", True))
        txtBelegstellenNr.DataBindings.Clear()
        txtBelegstellenNr.DataBindings.Add(New Binding("Text", BindingSourceBelegstelle, "BelegstellenNr", True))
        txtPaartyp.DataBindings.Clear()
        txtPaartyp.DataBindings.Add(New Binding("Text", BindingSourceBelegstelle, "Paartyp", True))
        ' Loads the drones for whichever station is current right after the fill.
        Drohnen_holen()
    End Sub
    ' Drohnen auf der Belegstelle holen
    Private Sub Drohnen_holen()
        ' Overwrites the shared MerkID with the station ID. If the station list is empty, Current
        ' is Nothing and this line throws. Jahr is the caption of frmZuchtbuch's selected tab.
        ' Both are put into the SQL unquoted, so station 3 on tab "2015" gives WHERE
        ' BelegstelleID=3 AND Jahr=2015.
        MerkID = BindingSourceBelegstelle.Current("ID")
        Jahr = frmZuchtbuch.TabControl1.SelectedTab.Text
        SQL = "select * from ZuchtDrohnen  WHERE (((ZuchtDrohnen.[BelegstelleID])=" & MerkID & " AND (ZuchtDrohnen.[Jahr])=" & Jahr & ")); "
        ' The Integer parameters convert the values implicitly, so a tab caption that is not
        ' numeric throws here.
        GetDrohnen(SQL, MerkID, Jahr)
    End Sub
    ' Get Drohnen
    Private Sub GetDrohnen(ByVal SQLANZ As String, ByVal ID As Integer, ByVal Jahr As Integer)
        Dim Tabelle1 As DataTable
        Dim Adapter1 As OleDb.OleDbDataAdapter

        Adapter1 = New System.Data.OleDb.OleDbDataAdapter(SQLANZ, mCnnStr)

        mCnn.Open()

        Dim DS1 As New DataSet

        Try
            Adapter1.Fill(DS1, "ZuchtDrohnen")
        Finally
            mCnn.Close()
        End Try

        Tabelle1 = DS1.Tables("ZuchtDrohnen")
        BSDrohnen.DataSource = Tabelle1
        ' Mono: gebundene Felder behalten bei leerer Liste ihren Text (.NET leert sie); ohne Drohnen der Belegstelle bliebe sonst die Drohnenlinie der vorigen stehen
        If Tabelle1.Rows.Count = 0 Then
            For Each t As TextBox In {txtAnpaarung, txtLV4A, txtZ4A, txtNr4A, txtJ4A, txtBelegstelleDrohnen}
                t.Text = ""
            Next
            chkBuckfast.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Every change of the current station's ID reloads its drones for the selected year. This
    ''' includes changes caused by the combo.
    ''' </summary>
    Private Sub txtBelegstelleID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBelegstelleID.TextChanged
        Drohnen_holen()
    End Sub
    ' Radiobutton:: zur Belegstelle
    Private Sub radioBelegstelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioBelegstelle.Click
        ' Reacts to Click but acts only if the button ended up checked. Alle_Buttons_aus comes
        ' last, so none of the save buttons stays visible on this path.
        If radioBelegstelle.Checked Then
            GroupBelegstelle.Visible = True ' zur Belegstelle
            GroupEigenverwendung.Visible = False
            btnJetztEigenverwendung.Visible = False
            ComboBelegstelle.Visible = True
            Form_gross()
            Alle_Buttons_aus()
        End If
    End Sub
    ' Radiobutton:: Eigenverwendung
    Private Sub radioEigenverwendung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioEigenverwendung.Click
        Form_gross()
        Alle_Buttons_aus()
        btnJetztEigenverwendung.Visible = True
        GroupBelegstelle.Visible = False
        GroupEigenverwendung.Visible = True
    End Sub
    ' Radiobutton:: Unbegattetn verkauft
    Private Sub radioUnbegattet_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioUnbegattet.Click
        Alle_Buttons_aus()
        Form_Klein()
        ' The unmated-sale button is shown only if the radio button is checked after the click.
        btnSaveunbegattet.Visible = radioUnbegattet.Checked
    End Sub
    ' Radiobutton:: Instrumentalbesamung
    Private Sub radioInstrumental_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioInstrumental.Click
        Alle_Buttons_aus()
        Form_Klein()
        ' Alle_Buttons_aus disables the insemination button first, so it is re-enabled afterwards.
        Control_Besamung_Button(True)
    End Sub
    ' Radiobutton:: Standbegattung
    Private Sub radioStandbegattung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioStandbegattung.Click
        Alle_Buttons_aus()
        Form_Klein()
        btnSaveStandbegattet.Visible = True
    End Sub

    ''' <summary>
    ''' The two mode buttons are the only way to switch between single and series mode after Load.
    ''' </summary>
    Private Sub radioEinzeln_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioEinzeln.Click
        Einzelmodus = True
    End Sub

    Private Sub radioSerie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioSerie.Click
        Einzelmodus = False
    End Sub

    Private Sub btnSaveunbegattet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveunbegattet.Click
        ' Paartyp 0, and the text goes into both Bemerkung and Verbleib.
        Updaten_Zuchtbuch_Verbleib_setzen(0, "unbegattet verkauft", Einzelmodus)
    End Sub
    ' Besamung aufrufen
    Private Sub Besamung_aufrufen()

        Alle_Buttons_aus()
        Form_Klein()
        ' Sets the shared caller marker and hands Zuchtserie over through Tag before the modal
        ' insemination book opens.
        KommeVonVariable = 34
        frmZuchtBesamungsbuch.Tag = Zuchtserie
        frmZuchtBesamungsbuch.ShowDialog()

    End Sub
    ' Button:: Standbegattet
    Private Sub btnSaveStandbegattet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveStandbegattet.Click
        ' Paartyp 5 with the text "standbegattet".
        Updaten_Zuchtbuch_Verbleib_setzen(5, "standbegattet", Einzelmodus)
    End Sub
    ' Button:: Einweiseln
    Private Sub btnEinweiseln_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Updaten_Zuchtbuch_Verbleib_setzen(5, "Eigenverwendung", Einzelmodus)
    End Sub

    Private Sub btnJetztEigenverwendung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJetztEigenverwendung.Click
        ' Close returns before this form is disposed because FormClosing only queues Dispose; the
        ' stock card then opens modally.
        Me.Close()
        frmStockkarte.ShowDialog()
    End Sub
    ' Alle buttons aus
    Private Sub Alle_Buttons_aus()
        btnSaveunbegattet.Visible = False
        btnSaveStandbegattet.Visible = False
        btnJetztEigenverwendung.Visible = False
        Control_Besamung_Button(False)
    End Sub
    ' Zuchtbuch Verbleib
    Private Sub Updaten_Zuchtbuch_Verbleib_setzen(ByVal Paartyp As Int16, ByVal MessageEintrag As String, ByVal Einzelmodus As Boolean)
        MerkID = frmZuchtbuch.Tag

        FillDGVAnpaarungen("Zuchtbuch", "", "", False)
        If Einzelmodus = False Then
            Serie_einlasten(Paartyp, MessageEintrag)
        Else
            SQL = "UPDATE Zuchtbuch SET Bemerkung= '" & MessageEintrag & "', VolkID= '-1', Verbleib= '" & MessageEintrag & "', Paartyp= '" & Paartyp & "' WHERE ID = " & MerkID
            execNQuery(SQL)
            Daten_Im_Zuchtbuch_anzeigen()
            Me.Close()
        End If
    End Sub
    ' Daten im Zuchtbuch anzeigen
    Private Sub Daten_Im_Zuchtbuch_anzeigen()
        Try


            AktuellesJahrZuchtPaarung = frmZuchtbuch.TabControl1.SelectedTab.Text
            ClickID = frmZuchtbuch.TabControl1.SelectedTab.Text
            SQLStr = "UPDATE Einstellungen SET ActiveTabZuchtJahr= '" & frmZuchtbuch.TabControl1.SelectedIndex & "'"
            ' In DB speichern
            execNQuery(SQLStr)
            ' Dann wieder Werte aus der DB holen
            frmZuchtbuch.FillDGVZucht("ZuchtBuch", "J1A", MyString(ClickID), True)
            If frmZuchtbuch.chkcolored.CheckState = CheckState.Checked Then
                frmZuchtbuch.GridZeilenFarbigmachen()
            End If



        Catch ex As Exception

        End Try
    End Sub
    ' Serie einlasten
    Private Sub Serie_einlasten(ByVal Paartyp As Int16, ByVal MessageEintrag As String)
        Dim GesendeteLength As Int16
        Dim Gesendete2Length As Int16
        GesendeteLength = Len(Serie)
        FillDGVAnpaarungen("Zuchtbuch", "ZuchtSerie", MyString(Zuchtserie), True)
        With BindingSourceZucht
            .MoveFirst()
        End With

        Gesendete2Length = BindingSourceZucht.Count
        For i As Int16 = 1 To Gesendete2Length
            With BindingSourceZucht
                MerkID = .Current("ID")
                SQL = "UPDATE Zuchtbuch SET Bemerkung= '" & MessageEintrag & "', VolkID= '0', Verbleib= '" & MessageEintrag & "', Paartyp= '" & Paartyp & "' WHERE ID = " & MerkID
                execNQuery(SQL)
                .MoveNext()
            End With

        Next i
        Daten_Im_Zuchtbuch_anzeigen()
    End Sub
    ' Königin zeichnen
    Private Sub btnZeichnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZeichnen.Click

        ' CShort throws if txtZeichenfarbe is empty or not numeric. The value is the year proposal
        ' from Load unless a picture click replaced it with 1 to 5.
        Dim Zeichenfarbe As Int16 = CShort(txtZeichenfarbe.Text)
        Dim Gesendete2Length As Int16

        If Einzelmodus Then
            ' Satz updaten
            MerkID = CStr(frmZuchtbuch.BSAnpaarung.Current("ID"))
            SQL = "UPDATE Zuchtbuch SET Zeichenfarbe= '" & Zeichenfarbe & "' WHERE ID = " & MerkID
            execNQuery(SQL)
        Else
            ' Serie
            FillDGVAnpaarungen("Zuchtbuch", "ZuchtSerie", MyString(Zuchtserie), True)
            With BindingSourceZucht
                .MoveFirst()

            End With
            Gesendete2Length = BindingSourceZucht.Count
            For i As Int16 = 1 To Gesendete2Length
                With BindingSourceZucht
                    MerkID = .Current("ID")
                    SQL = "UPDATE Zuchtbuch SET Zeichenfarbe= '" & Zeichenfarbe & "' WHERE ID = " & MerkID
                    execNQuery(SQL)
                    .MoveNext()
                End With
            Next i


        End If

        ' Refreshes the breeding-book grid for the selected year; unlike
        ' Daten_Im_Zuchtbuch_anzeigen, it does not store the tab index.
        ClickID = frmZuchtbuch.TabControl1.SelectedTab.Text
        frmZuchtbuch.FillDGVZucht("ZuchtBuch", "J1A", MyString(ClickID), True)

        If frmZuchtbuch.chkcolored.CheckState = CheckState.Checked Then
            frmZuchtbuch.GridZeilenFarbigmachen()
        End If
    End Sub
    ' Text für SQL absichern
    Private Function SqlText(ByVal Wert As String) As String
        Return Replace(Wert, "'", "''")
    End Function
    ' Paarung übergeben
    Private Sub btnAnpaarungÜbergeben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnpaarungÜbergeben.Click

        Dim MerkAbstammungB As String
        Dim DrohnenMutter As String
        Dim Vorname As String
        Dim aingeführt As String
        Dim SuchText As String
        Dim VornameStelle As Integer
        Dim VornameStelle2 As Integer
        Dim ZuchtLength As Int16


        MerkID = 0

        ' Abstammung selamhanteln
        SuchText = frmZuchtbuch.BSAnpaarung.Current("AbstammungB")
        VornameStelle = InStr(SuchText, ".")
        DrohnenMutter = Mid(SuchText, 1, VornameStelle + 2) & "-"
        Vorname = Mid(SuchText, VornameStelle + 4, Len(frmZuchtbuch.BSAnpaarung.Current("AbstammungB")))
        VornameStelle2 = InStr(DrohnenMutter, ")")
        aingeführt = Mid(Vorname, 1, VornameStelle2)
        MerkAbstammungB = DrohnenMutter & aingeführt & " " & txtBelegstelleKurz.Text & " : " & Vorname

        If Einzelmodus Then
            ' Satz updaten
            MerkID = CStr(frmZuchtbuch.BSAnpaarung.Current("ID"))
            ' The station values come from the hidden bound text boxes and the drone line from the
            ' BSDrohnen-bound fields. Buckfast is written as the CheckState's numeric value.
            SQL = "UPDATE Zuchtbuch SET AbstammungB= '" & SqlText(MerkAbstammungB) & "', Paartyp= '" & SqlText(txtPaartyp.Text) & "', Belegstelle= '" _
               & SqlText(ComboBelegstelle.Text) & "', BelegstelleKurz= '" & SqlText(txtBelegstelleKurz.Text) & "', BelegstellenNr= '" _
                & SqlText(txtBelegstellenNr.Text) & "', BelegstelleID= '" & SqlText(txtBelegstelleID.Text) & "',LV4A= '" & SqlText(txtLV4A.Text) _
                & "',Z4A= '" & SqlText(txtZ4A.Text) & "',Nr4A= '" & SqlText(txtNr4A.Text) & "',J4A= '" & SqlText(txtJ4A.Text) _
                & "', BelegstelleDrohnen= '" & SqlText(txtBelegstelleDrohnen.Text) _
                    & "', Buckfast= '" & chkBuckfast.CheckState & "' WHERE ID = " & MerkID
            execNQuery(SQL)
        Else
            ' Serie
            FillDGVAnpaarungen("Zuchtbuch", "ZuchtSerie", MyString(Zuchtserie), True)

            With BindingSourceZucht
                .MoveFirst()
                ' The loop count is the first row's ZuchtserieMenge, not the row count. If the
                ' stored amount is larger, MoveNext stays on the last row and that row is updated
                ' again. If it is smaller, the remaining rows are left unchanged.
                ZuchtLength = .Current("ZuchtserieMenge")
            End With
            For i As Int16 = 1 To ZuchtLength
                With BindingSourceZucht
                    MerkID = .Current("ID")
                    SQL = "UPDATE Zuchtbuch SET AbstammungB= '" & SqlText(MerkAbstammungB) & "', Paartyp= '" & SqlText(txtPaartyp.Text) & "', Belegstelle= '" _
                        & SqlText(ComboBelegstelle.Text) & "', BelegstelleKurz= '" & SqlText(txtBelegstelleKurz.Text) & "', BelegstellenNr= '" _
                        & SqlText(txtBelegstellenNr.Text) & "', BelegstelleID= '" & SqlText(txtBelegstelleID.Text) & "',LV4A= '" & SqlText(txtLV4A.Text) _
                        & "',Z4A= '" & SqlText(txtZ4A.Text) & "',Nr4A= '" & SqlText(txtNr4A.Text) & "',J4A= '" & SqlText(txtJ4A.Text) _
                                        & "', BelegstelleDrohnen= '" & SqlText(txtBelegstelleDrohnen.Text) _
                    & "', Buckfast= '" & chkBuckfast.CheckState & "' WHERE ID = " & MerkID
                    execNQuery(SQL)
                    .MoveNext()
                End With
            Next i

            Daten_Im_Zuchtbuch_anzeigen()
        End If

        ' Refreshes frmZuchtbuch's grid for the selected year in both modes.
        ClickID = frmZuchtbuch.TabControl1.SelectedTab.Text
        frmZuchtbuch.FillDGVZucht("ZuchtBuch", "J1A", MyString(ClickID), True)

        If frmZuchtbuch.chkcolored.CheckState = CheckState.Checked Then
            frmZuchtbuch.GridZeilenFarbigmachen()
        End If
    End Sub
    ' Daten Anzeigen Paarung
    Private Sub Daten_Anzeigen_Paarung()
        FillDGVAnpaarungen("Zuchtbuch", "", "", False)
    End Sub
    ' Fill DGV Anpaarungen
    Private Sub FillDGVAnpaarungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' provide the data
        If mTA.FillTable Then
            BindingSourceZucht.DataSource = mTA.BindingSource
        End If
    End Sub
    ' Königinfarbe anzeigen
    Private Sub KöniginFarbeAnzeigen()
        If txtZeichenfarbe.Text = "" Then txtZeichenfarbe.Text = "0"
        ImageNummer = txtZeichenfarbe.Text
        If ImageNummer < 0 Then
            ImageNummer = 0
        End If
        If ImageNummer > 5 Then
            ImageNummer = 5
        End If
        PicBlau.Image = frmImage.Königinnen_256.Images(ImageNummer)
    End Sub

    Private Sub txtZeichenfarbe_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        KöniginFarbeAnzeigen()
    End Sub

    Private Sub txtZeichenfarbe_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        KöniginFarbeAnzeigen()
    End Sub

    ''' <summary>
    ''' Shows or hides the colour pictures each time the box is clicked.
    ''' </summary>
    Private Sub chkgezeichnet_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkgezeichnet.Click
        Zeichnungsbilder_an_aus()
    End Sub

    ''' <summary>
    ''' Clears all borders so only the picture clicked last shows the 3D frame.
    ''' </summary>
    Private Sub Pics_zurücksetzen()
        PicBlau.BorderStyle = BorderStyle.None
        PicWeiss.BorderStyle = BorderStyle.None
        PicGelb.BorderStyle = BorderStyle.None
        PicRot.BorderStyle = BorderStyle.None
        PicGrün.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Each picture click writes its colour code, marks that picture and enables btnZeichnen. The
    ''' preview image is not redrawn.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBlau.Click
        ' Blau
        txtZeichenfarbe.Text = "1"
        Pics_zurücksetzen()
        PicBlau.BorderStyle = BorderStyle.Fixed3D
        btnZeichnen.Enabled = True
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWeiss.Click
        ' Weiss
        txtZeichenfarbe.Text = "2"
        Pics_zurücksetzen()
        PicWeiss.BorderStyle = BorderStyle.Fixed3D
        btnZeichnen.Enabled = True
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGelb.Click
        ' Gelb
        txtZeichenfarbe.Text = "3"
        Pics_zurücksetzen()
        PicGelb.BorderStyle = BorderStyle.Fixed3D
        btnZeichnen.Enabled = True
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicRot.Click
        ' Rot
        txtZeichenfarbe.Text = "4"
        Pics_zurücksetzen()
        PicRot.BorderStyle = BorderStyle.Fixed3D
        btnZeichnen.Enabled = True
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGrün.Click
        ' Grün
        txtZeichenfarbe.Text = "5"
        Pics_zurücksetzen()
        PicGrün.BorderStyle = BorderStyle.Fixed3D
        btnZeichnen.Enabled = True
    End Sub
    ' JedesJahr wechselt die Farbe der Königin, um die Millbend so einzubauen muss man den Jahren ein Bild zuordnen 
    ' Zuordnung nach modulo 5. Die Farben wechseln sich so ab : 1=Blau ; 2=Weiss ; 3=Gelb ; 4=Rot ; 5=Grün   
    Private Sub Jahre_zuordnen_zum_Image_Königin()
        ' The years 2006 to 2020 are listed, and later years continue the five-year cycle; for an
        ' earlier year ImageNummer keeps whatever value it had before. Example: 2018 is 12 years
        ' after 2006, and 12 mod 5 = 2, so it gets the same colour as 2008 (4, red).
        Select Case CStr(JetzJahr)
            Case "2006"
                ' Weiss
                ImageNummer = 2
            Case "2007"
                ' Gelb
                ImageNummer = 3
            Case "2008"
                ' Rot
                ImageNummer = 4
            Case "2009"
                ' Grün
                ImageNummer = 5
            Case "2010"
                ' Blau
                ImageNummer = 1
            Case "2011"
                ' Weiss
                ImageNummer = 2
            Case "2012"
                ' Gelb
                ImageNummer = 3
            Case "2013"
                ' Rot
                ImageNummer = 4
            Case "2014"
                ' Grün
                ImageNummer = 5
            Case "2015"
                ' Blau
                ImageNummer = 1
            Case "2016"
                ' Weiss
                ImageNummer = 2
            Case "2017"
                ' Gelb
                ImageNummer = 3
            Case "2018"
                ' Rot
                ImageNummer = 4
            Case "2019"
                ' Grün
                ImageNummer = 5
            Case "2020"
                ' Blau
                ImageNummer = 1
            Case Else
                ' For example, 2021 gives (2021 - 1985) mod 5 = 1, plus 1 = 2, so it is white like
                ' 2011 and 2016.
                If JetzJahr > 2020 Then ImageNummer = ((JetzJahr - 1985) Mod 5) + 1
        End Select
    End Sub

    Private Sub frmZuchtVerwendung_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' When no window handle exists, nothing can be queued, so Dispose runs at once.
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
    ' Hilfe aufrufen
    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("zuchtverwendung.htm")
    End Sub
    ' Hilfe aufrufen mit F1
    Private Sub frmZuchtVerwendung_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = CShort(eventArgs.KeyCode)
        Dim Shift As Short = CShort(eventArgs.KeyData \ &H10000)
        ' F1 opens the same help topic as the toolbar help button.
        If KeyCode = System.Windows.Forms.Keys.F1 Then

            ' Wert für 'Code' löschen.
            KeyCode = 0

            ' Funktion Hilfe aufrufen
            Call HTMLHelp_ShowTopic("zuchtverwendung.htm")

        End If


    End Sub

End Class
