' Shows and edits the comb layout of one colony's hive: a brood box plus up to four honey supers,
' each a row of 5–17 clickable comb pictures whose back colour marks the comb type. On load the
' form first adds the columns Wert13–Wert20 to StockkartenZargenwerte when Wert13 is missing. It
' then reads that colony's super rows, creating five default rows if there are none, and reads
' super count and hive type from Stockkarten. Zargen_ermitteln turns the comb count in txtBreite
' and the super count in txtZargenzahl into panel widths and visibility. The click handlers share
' the fields Farbe and AllesFärben, and btnSave is re-enabled by every edit.
Partial Public Class frmStockWaben
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole start-up sequence. The schema check must come before the super rows are read,
    ''' and the rows must exist before Wabenzahl and Grossraum are taken from the current row.
    ''' </summary>
    Private Sub frmStockWaben_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblVolkid.Text = frmStockkarte.lblVolkID.Text
        VolkIDMerk = BSStock.Current("VolkID")        ' auf diesen definierten Wert muss geprüft werden
        Me.Text = Terms.GetTerm("wabenanzeige") & "  " & Terms.GetTerm("bienenvolk") & " " & frmStockkarte.txtBeutenkennung.Text
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Top = frmStockkarte.Top
        ' Width / 2 gives a Double that is converted back to Integer. With Width 801 and Left 100
        ' the result is 500.5, which becomes 500 under banker's rounding.
        Me.Left = frmStockkarte.Left + frmStockkarte.Width / 2

        Wabenzahl_in_der_Datenbank_auf_20_ergänzen()
        ' The rows are filtered by VolkIDMerk, the key taken from BSStock above. Stock_laden and
        ' Updaten_der_Zargenzahl use the separate field VolkID instead.
        GetZargenwerte("StockkartenZargenwerte", "VolkID", VolkIDMerk, True)
        Dim count As Int16 = BSZargenwerte.Count()
        ' No super rows for this colony yet. Five default rows are written, and the query is
        ' repeated so that BSZargenwerte is bound to the new rows.
        If (count = 0) Then
            Zargenwerte_neu_anlegen(VolkIDMerk)
            GetZargenwerte("StockkartenZargenwerte", "VolkID", VolkIDMerk, True)
        End If
        ' Wabenzahl and Grossraum are read from whichever row the binding source lists first. That
        ' row stands for the whole hive.
        BSZargenwerte.MoveFirst()        ' auf den ersten Datensatz

        ' Stock_laden sets Wabenzahl for types 1–3. The value stored in the Zargenwerte row
        ' overwrites it, except for type 1, which always shows its single comb.
        Stock_laden()
        If typ <> 1 Then Wabenzahl = BSZargenwerte.Current("Wabenzahl")
        ' Zargen_ermitteln later parses this text back with CByte. Its value decides the radio
        ' button, the panel width and whether the comb-count boxes are shown.
        txtBreite.Text = Wabenzahl
        ' Setting the radios raises their CheckedChanged handlers, which resize PanelBrut and
        ' enable btnSave as a side effect.
        If (BSZargenwerte.Current("Grossraum") = 1) Then
            Grossraum = 1
            radioGross.Checked = True
            radioKlein.Checked = False
        Else
            Grossraum = 0
            radioGross.Checked = False
            radioKlein.Checked = True
        End If

        Call Zargen_ermitteln()
        ' Several earlier steps set btnSave.Enabled = True: the schema check, the radio handlers
        ' and txtZargenzahl.ValueChanged. Disabling it last makes the freshly loaded form count as
        ' unchanged.
        btnSave.Enabled = False ' speichern Button wird inaktiv
        Wabenfarben_Zarge1_holen()

        Call Set_Labels()
    End Sub
    Private Sub Set_Labels()
        GroupZargen.Text = Terms.GetTerm("waben") & "  - " & Terms.GetTerm("farbe")
        BoxGrossraum.Text = Terms.GetTerm("brut")
        radioAlle.Text = Terms.GetTerm("alle")
        radioKlein.Text = Terms.GetTerm("klein")
        radioGross.Text = Terms.GetTerm("gross")
        lblZargen.Text = Terms.GetTerm("zargen")

        GroupBoxWabenzahl.Text = Terms.GetTerm("waben")
        ' The radio texts start with the number padded to three characters. radio5_Click relies on
        ' this when it reads the comb count back out of the first three characters.
        radio5.Text = "5   " & GroupBoxWabenzahl.Text
        radio6.Text = "6   " & GroupBoxWabenzahl.Text
        radio7.Text = "7   " & GroupBoxWabenzahl.Text
        radio8.Text = "8   " & GroupBoxWabenzahl.Text
        radio9.Text = "9   " & GroupBoxWabenzahl.Text
        radio10.Text = "10  " & GroupBoxWabenzahl.Text
        radio11.Text = "11  " & GroupBoxWabenzahl.Text
        radio12.Text = "12  " & GroupBoxWabenzahl.Text
        radio13.Text = "13  " & GroupBoxWabenzahl.Text
        radio14.Text = "14  " & GroupBoxWabenzahl.Text
        radio15.Text = "15  " & GroupBoxWabenzahl.Text
        radio16.Text = "16  " & GroupBoxWabenzahl.Text
        radio17.Text = "17  " & GroupBoxWabenzahl.Text

        ToolTip1.ToolTipTitle = Terms.GetTerm("hinweis")
        ToolTip1.SetToolTip(PicWabeGelb, Terms.GetTerm("Honigwabe"))
        ToolTip1.SetToolTip(PicWabebraun, Terms.GetTerm("Brutwabe"))
        ToolTip1.SetToolTip(PicWabeMagenta, Terms.GetTerm("mittelwand"))
        ToolTip1.SetToolTip(PicWabeGrün, Terms.GetTerm("pollenwabe"))
        ToolTip1.SetToolTip(PicWabeWeiss, Terms.GetTerm("leerwabe"))
        ToolTip1.SetToolTip(PicWabeBlau, Terms.GetTerm("drohnenwabe"))
        ToolTip1.SetToolTip(PicWabeSchwarz, Terms.GetTerm("Trennschied"))

        ' The strip items are addressed by position. Reordering Strip_Wabenfarben's items in the
        ' designer would put these captions on the wrong entries.
        Strip_Wabenfarben.Items(0).Text = Terms.GetTerm("leerwabe")
        Strip_Wabenfarben.Items(1).Text = Terms.GetTerm("Brutwabe")
        Strip_Wabenfarben.Items(2).Text = Terms.GetTerm("mittelwand")
        Strip_Wabenfarben.Items(3).Text = Terms.GetTerm("pollenwabe")
        Strip_Wabenfarben.Items(4).Text = Terms.GetTerm("Honigwabe")
        Strip_Wabenfarben.Items(5).Text = Terms.GetTerm("drohnenwabe")
        Strip_Wabenfarben.Items(6).Text = Terms.GetTerm("Trennschied")
        Strip_Wabenfarben.Items(7).Text = Terms.GetTerm("alle") & " - " & Terms.GetTerm("waben")
    End Sub

    ''' <summary>
    ''' Wert13 serves as the marker for the whole upgrade. If it already exists the method returns
    ''' at once, so Wert14–Wert20 are only checked and added on a database that still lacks Wert13.
    ''' </summary>
    Private Sub Wabenzahl_in_der_Datenbank_auf_20_ergänzen()
        btnSave.Enabled = True
        Dim anlegen As Boolean = False
        Dim tablename As String = "StockkartenZargenwerte"
        Dim feldname As String = "Wert13"
        ' dbFieldExists and the ALTER TABLE both name the table and column literally. The
        ' tablename and feldname variables only feed the existence check.
        If dbFieldExists(tablename, feldname) = False Then
            SQL = "ALTER TABLE StockkartenZargenwerte ADD COLUMN Wert13 int"
            anlegen = True
            execNQuery(SQL)
        Else
            Exit Sub
        End If

        tablename = "StockkartenZargenwerte"
        feldname = "Wert14"
        If dbFieldExists(tablename, feldname) = False Then
            SQL = "ALTER TABLE StockkartenZargenwerte ADD COLUMN Wert14 int"
            execNQuery(SQL)
        End If
        tablename = "StockkartenZargenwerte"
        feldname = "Wert15"
        If dbFieldExists(tablename, feldname) = False Then
            SQL = "ALTER TABLE StockkartenZargenwerte ADD COLUMN Wert15 int"
            execNQuery(SQL)
        End If
        tablename = "StockkartenZargenwerte"
        feldname = "Wert16"
        If dbFieldExists(tablename, feldname) = False Then
            SQL = "ALTER TABLE StockkartenZargenwerte ADD COLUMN Wert16 int"
            execNQuery(SQL)
        End If
        tablename = "StockkartenZargenwerte"
        feldname = "Wert17"
        If dbFieldExists(tablename, feldname) = False Then
            SQL = "ALTER TABLE StockkartenZargenwerte ADD COLUMN Wert17 int"
            execNQuery(SQL)
        End If
        tablename = "StockkartenZargenwerte"
        feldname = "Wert18"
        If dbFieldExists(tablename, feldname) = False Then
            SQL = "ALTER TABLE StockkartenZargenwerte ADD COLUMN Wert18 int"
            execNQuery(SQL)
        End If
        tablename = "StockkartenZargenwerte"
        feldname = "Wert19"
        If dbFieldExists(tablename, feldname) = False Then
            SQL = "ALTER TABLE StockkartenZargenwerte ADD COLUMN Wert19 int"
            execNQuery(SQL)
        End If
        tablename = "StockkartenZargenwerte"
        feldname = "Wert20"
        If dbFieldExists(tablename, feldname) = False Then
            SQL = "ALTER TABLE StockkartenZargenwerte ADD COLUMN Wert20 int"
            execNQuery(SQL)
        End If

        ' anlegen is only True when Wert13 was added in this call. The new columns are filled with
        ' the default colour just once, on the run that upgrades the table.
        If anlegen = True Then
            Neue_Wabenfelder_mit_Farbe_befüllen()                         ' die neuen Felder mit Weiße Wabe vorbelegen
        End If
    End Sub
    Private Sub Neue_Wabenfelder_mit_Farbe_befüllen()
        ' This local Integer hides the form's Color field Farbe inside this method. The value
        ' written is the integer colour code, not the currently selected paint colour.
        Dim Farbe As Integer = 65535                          'weiss
        GetZargenwerte("StockkartenZargenwerte", "VolkID", VolkIDMerk, False)

        BSZargenwerte.MoveFirst()
        ' The loop runs once per loaded row. Each pass sends the same UPDATE, whose WHERE clause
        ' already covers every row with VolkID = VolkIDMerk, so only that colony's rows receive
        ' values for Wert13–Wert20.
        For Zargenzahl = 1 To BSZargenwerte.Count()
            SQL = "UPDATE StockkartenZargenwerte SET Wert13= '" & Farbe & _
                                                            "', Wert14= '" & Farbe & _
                                                            "', Wert15= '" & Farbe & _
                                                            "',Wert16= '" & Farbe & _
                                                            "',Wert17= '" & Farbe & _
                                                            "',Wert18= '" & Farbe & _
                                                            "',Wert19= '" & Farbe & _
                                                            "',Wert20= '" & Farbe & _
                                                            "' WHERE VolkID = " & VolkIDMerk
            execNQuery(SQL)
        Next
    End Sub

    ''' <summary>
    ''' Builds a writable table adapter for Tabelle, filtered by column IDCode equal to Clickcode.
    ''' The adapter is stored in the form-level mTA and its BindingSource is bound to BSZargenwerte.
    ''' </summary>
    Private Sub GetZargenwerte(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' BSZargenwerte is rebound only when FillTable reports success. On failure it keeps its
        ' previous data source, so the Count check in Load then sees the old rows.
        If mTA.FillTable Then
            BSZargenwerte.DataSource = mTA.BindingSource
        End If
    End Sub
    ''' <summary>
    ''' Reads Zargenzahl and Typ of the colony in VolkID into BindingSourceStock. It sets zarge,
    ''' txtZargenzahl and, for types 1–3, Wabenzahl.
    ''' </summary>
    Sub Stock_laden()
        Try
            CloseMyConnect()
            ' The adapter is created from the connection string mCnnStr, so Fill manages its own
            ' connection; mCnn is opened and closed around it separately.
            SQL = "Select Zargenzahl,Typ from Stockkarten WHERE VolkID = " & VolkID
            la = New OleDb.OleDbDataAdapter(SQL, mCnnStr)
            mCnn.Open()
            Dim ds As New DataSet()
            la.Fill(ds, "Stockkarten")
            mCnn.Close()
            Dim dt As DataTable = ds.Tables("Stockkarten")
            BindingSourceStock.DataSource = dt
            ' Current is the first row returned for this VolkID. If no row matches, Current is
            ' Nothing and the indexer throws, which lands in the Catch below.
            zarge = BindingSourceStock.Current("Zargenzahl")
            txtZargenzahl.Value = zarge

            typ = BindingSourceStock.Current("Typ")
            If typ = 1 Then 'Stockkarte ist ein Ableger    
                Wabenzahl = 1
            End If
            If typ = 2 Or typ = 3 Then ' ist einadrige Beute oder hat keine eigentliche Volköniginn
                Wabenzahl = 5
            End If

        Catch ex As Exception
            ' On any failure the super count falls back to 1. zarge, typ and Wabenzahl keep
            ' whatever values they held before.
            txtZargenzahl.Value = 1
        Finally
            ' Runs whether or not the query succeeded.
            mCnn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Panel layout is only recalculated on a click. ValueChanged merely enables saving, so a value
    ''' typed in from the keyboard shows up only after the control is clicked.
    ''' </summary>
    Private Sub txtZargenzahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZargenzahl.Click
        Call Zargen_ermitteln()
    End Sub

    ''' <summary>
    ''' The brood panel is 120 pixels high in the small layout and 160 in the large one. Grossraum
    ''' holds the matching 0/1 flag.
    ''' </summary>
    Private Sub radioKlein_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioKlein.CheckedChanged
        PanelBrut.Height = 120
        btnSave.Enabled = True
        Grossraum = 0
    End Sub

    Private Sub radioGross_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioGross.CheckedChanged
        PanelBrut.Height = 160
        btnSave.Enabled = True
        Grossraum = 1
    End Sub

    ''' <summary>
    ''' Applies the current comb count and super count to the panels. It reads both values back from
    ''' the controls rather than from fields, so txtBreite and txtZargenzahl must hold numbers from
    ''' 0 to 255, or CByte throws.
    ''' </summary>
    Private Sub Zargen_ermitteln()

        Index = CByte(txtBreite.Text)
        ' A stored comb count of 0 is treated as 10 combs.
        If Index = 0 Then
            Index = 10
        End If
        Select Case Index
            ' A count of 1 selects no radio button and leaves Wabenzahl unchanged. The comb-count
            ' and brood-size boxes are hidden further down for this case.
            Case 1
            Case 5
                radio5.Checked = True
                Wabenzahl = 5
            Case 6
                radio6.Checked = True
                Wabenzahl = 6
            Case 7
                radio7.Checked = True
                Wabenzahl = 7
            Case 8
                radio8.Checked = True
                Wabenzahl = 8
            Case 9
                radio9.Checked = True
                Wabenzahl = 9
            Case 10
                radio10.Checked = True
                Wabenzahl = 10
            Case 11
                radio11.Checked = True
                Wabenzahl = 11
            Case 12
                radio12.Checked = True
                Wabenzahl = 12
            Case 13
                radio13.Checked = True
                Wabenzahl = 13
            Case 14
                radio14.Checked = True
                Wabenzahl = 14
            Case 15
                radio15.Checked = True
                Wabenzahl = 15
            Case 16
                radio16.Checked = True
                Wabenzahl = 16
            Case 17
                radio17.Checked = True
                Wabenzahl = 17
        End Select

        ' The width is set from Index even when no Case matched. A value such as 3 or 20 still
        ' resizes the panels but leaves the radio selection and Wabenzahl as they were.
        Call Breite_einstellen(Index)

        zarge = CByte(txtZargenzahl.Text)
        ' For 0 this call and Case 0 below both hide all panels. Values above 5 match no Case and
        ' leave panel visibility as it was.
        If zarge = 0 Then
            Call zargen_aus()
        End If

        Select Case zarge
            Case 0
                Call zargen_aus()
            Case 1
                Call Zarge_1()
            Case 2
                Call Zarge_2()
            Case 3
                Call Zarge_3()
            Case 4
                Call Zarge_4()
            Case 5
                Call Zarge_5()
        End Select

        ' Grossraum is re-derived from the radio state, so it stays in step even when the radio
        ' handlers were not raised.
        If radioGross.Checked Then
            Grossraum = 1
        Else
            Grossraum = 0
        End If

        ' Index 1 is the single-comb layout used for hive type 1.
        If Index = 1 Then
            BoxGrossraum.Visible = False
            GroupBoxWabenzahl.Visible = False
        Else
            BoxGrossraum.Visible = True
            GroupBoxWabenzahl.Visible = True
        End If

    End Sub
    Private Sub zargen_aus()
        PanelBrut.Visible = False
        PanelHonig1.Visible = False
        PanelHonig2.Visible = False
        PanelHonig3.Visible = False
        PanelHonig4.Visible = False
    End Sub
    ''' <summary>
    ''' Each Zarge_n method shows the brood panel plus the first n−1 honey panels and hides the
    ''' rest. Zarge_3, for example, shows PanelBrut, PanelHonig1 and PanelHonig2.
    ''' </summary>
    Private Sub Zarge_1()

        PanelBrut.Visible = True
        PanelHonig1.Visible = False
        PanelHonig2.Visible = False
        PanelHonig3.Visible = False
        PanelHonig4.Visible = False
    End Sub

    Private Sub Zarge_2()
        PanelBrut.Visible = True
        PanelHonig1.Visible = True
        PanelHonig2.Visible = False
        PanelHonig3.Visible = False
        PanelHonig4.Visible = False
    End Sub
    Private Sub Zarge_3()
        PanelBrut.Visible = True
        PanelHonig1.Visible = True
        PanelHonig2.Visible = True
        PanelHonig3.Visible = False
        PanelHonig4.Visible = False
    End Sub
    Private Sub Zarge_4()
        PanelBrut.Visible = True
        PanelHonig1.Visible = True
        PanelHonig2.Visible = True
        PanelHonig3.Visible = True
        PanelHonig4.Visible = False
    End Sub
    Private Sub Zarge_5()
        PanelBrut.Visible = True
        PanelHonig1.Visible = True
        PanelHonig2.Visible = True
        PanelHonig3.Visible = True
        PanelHonig4.Visible = True
    End Sub
    ''' <summary>
    ''' Each comb takes 23 pixels plus a 6 pixel margin, and all five panels share one width. 10
    ''' combs give 10 × 23 + 6 = 236 pixels; 17 combs give 397.
    ''' </summary>
    Private Sub Breite_einstellen(ByVal breite As Integer)
        PanelBrut.Width = breite * 23 + 6
        PanelHonig1.Width = breite * 23 + 6
        PanelHonig2.Width = breite * 23 + 6
        PanelHonig3.Width = breite * 23 + 6
        PanelHonig4.Width = breite * 23 + 6
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it only runs where it is attached to the radio buttons' click
    ''' event. The parameter is typed MouseEventArgs.
    ''' </summary>
    Private Sub radio5_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim breite As Integer
        ' Late-bound on sender.Text. For a caption such as "10  Waben" the first three characters
        ' are "10 ", which convert to the Integer 10; the padding set in Set_Labels keeps the
        ' number within those characters.
        breite = Mid(sender.Text, 1, 3)
        Wabenzahl = breite
        Call Breite_einstellen(breite)
        txtBreite.Text = breite
        btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Context-menu choice. It stores the colour in Farbe for the next comb click and switches to
    ''' single-comb mode.
    ''' </summary>
    Private Sub Leerwabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Leerwabe.Click
        Farbe = System.Drawing.Color.White
        Strip_Wabenfarben.Visible = False           ' Popup-Menü verstecken
        ' radioAlle_CheckedChanged writes True on any change, including unchecking. Unchecking
        ' radioAlle first and checking radioEinzeln second lets radioEinzeln's handler set
        ' AllesFärben = False last.
        radioAlle.Checked = False
        radioEinzeln.Checked = True
    End Sub

    Private Sub Brutwabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Brutwabe.Click
        Farbe = System.Drawing.Color.Brown
        Strip_Wabenfarben.Visible = False           ' Popup-Menü verstecken
        radioAlle.Checked = False
        radioEinzeln.Checked = True
    End Sub

    Private Sub Mittelwand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mittelwand.Click
        Farbe = System.Drawing.Color.Magenta
        Strip_Wabenfarben.Visible = False           ' Popup-Menü verstecken
        radioAlle.Checked = False
        radioEinzeln.Checked = True
    End Sub

    Private Sub Pollenwabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pollenwabe.Click
        Farbe = System.Drawing.Color.Green
        Strip_Wabenfarben.Visible = False           ' Popup-Menü verstecken
        radioAlle.Checked = False
        radioEinzeln.Checked = True
    End Sub

    Private Sub Drohnenwabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Drohnenwabe.Click
        Farbe = System.Drawing.Color.Blue
        Strip_Wabenfarben.Visible = False           ' Popup-Menü verstecken
        radioEinzeln.Checked = True
        radioAlle.Checked = False
    End Sub

    Private Sub Honigwabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Honigwabe.Click
        Farbe = System.Drawing.Color.Yellow
        Strip_Wabenfarben.Visible = False           ' Popup-Menü verstecken
        radioAlle.Checked = False
        radioEinzeln.Checked = True
    End Sub

    Private Sub Schied_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trennschied.Click
        Farbe = System.Drawing.Color.Black
        Strip_Wabenfarben.Visible = False           ' Popup-Menü verstecken
        radioAlle.Checked = False
        radioEinzeln.Checked = True
    End Sub
    ''' <summary>
    ''' Sets WabenFarbe, a different field from the Farbe used by the single-comb handlers, and
    ''' turns on whole-super mode.
    ''' </summary>
    Private Sub AllesHonigraum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllesHonigraum.Click
        WabenFarbe = System.Drawing.Color.Yellow
        AllesFärben = True
        radioAlle.Checked = True
        Strip_Wabenfarben.Visible = False           ' Popup-Menü verstecken
    End Sub
    ''' <summary>
    ''' Palette pictures only change Farbe. Unlike the context-menu handlers, they leave the
    ''' single/all mode and the radio buttons untouched.
    ''' </summary>
    Private Sub PicWabeWeiss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWabeWeiss.Click
        Farbe = System.Drawing.Color.White
    End Sub

    Private Sub PicWabebraun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWabebraun.Click
        Farbe = System.Drawing.Color.SaddleBrown
    End Sub
    Private Sub PicWabeMagenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWabeMagenta.Click
        Farbe = System.Drawing.Color.Magenta
    End Sub
    Private Sub PicWabeGrün_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWabeGrün.Click
        Farbe = System.Drawing.Color.LimeGreen
    End Sub
    Private Sub PicWabeGelb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWabeGelb.Click
        Farbe = System.Drawing.Color.Yellow
    End Sub
    Private Sub PicWabeBlau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWabeBlau.Click
        Farbe = System.Drawing.Color.Blue
    End Sub
    Private Sub PicWabeSchwarz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWabeSchwarz.Click
        Farbe = System.Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Writes the super count to Stockkarten first, then the comb colours of honey supers 1–4 and
    ''' finally the brood box.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Call Updaten_der_Zargenzahl()
        Call Zargenfarbe1_speichern()
        Call Zargenfarbe2_speichern()
        Call Zargenfarbe3_speichern()
        Call Zargenfarbe4_speichern()
        Call Zargenfarbe_Brutzarge_speichern()
    End Sub

    ''' <summary>
    ''' CheckedChanged is raised both when a radio becomes checked and when it becomes unchecked.
    ''' The flag therefore reflects whichever of the two handlers ran last, not necessarily
    ''' radioEinzeln's current state.
    ''' </summary>
    Private Sub radioEinzeln_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioEinzeln.CheckedChanged
        AllesFärben = False
    End Sub

    Private Sub radioAlle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioAlle.CheckedChanged
        AllesFärben = True
    End Sub

    ''' <summary>
    ''' Shared handler for all 17 brood comb pictures. ZargenIndex 1 marks the brood box; the honey
    ''' supers use 2–5.
    ''' </summary>
    Private Sub PicBrut1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicBrut1.MouseClick, PicBrut2.MouseClick, PicBrut3.MouseClick, PicBrut4.MouseClick, PicBrut5.MouseClick, PicBrut6.MouseClick, PicBrut7.MouseClick, PicBrut8.MouseClick, PicBrut9.MouseClick, PicBrut10.MouseClick, PicBrut11.MouseClick, PicBrut12.MouseClick, PicBrut13.MouseClick, PicBrut14.MouseClick, PicBrut15.MouseClick, PicBrut16.MouseClick, PicBrut17.MouseClick

        ' Re-syncs AllesFärben with radioAlle, since the CheckedChanged handlers can leave the
        ' flag out of step with the radio.
        If radioAlle.Checked = True Then AllesFärben = True  ' falls jemand vergessen hat
        ZargenIndex = 1
        If e.Button = MouseButtons.Right Then                ' Popup-Menü zur Farbauswahl zeigen
            ' Show returns at once without waiting for a choice. The painting below still uses the
            ' Farbe from before the menu, and a colour picked in the menu only takes effect on the
            ' next click.
            Strip_Wabenfarben.Show(PicHonig1, e.Location)
            If AllesFärben = True Then
                Call Alles_Gleiche_Farbe(ZargenIndex)
            Else
                CType(sender, PictureBox).BackColor = Farbe
            End If
        End If

        ' Left click paints the clicked comb first. In whole-super mode Alles_Gleiche_Farbe is
        ' then called for the same box.
        If e.Button = MouseButtons.Left Then
            CType(sender, PictureBox).BackColor = Farbe
            If AllesFärben = True Then
                Call Alles_Gleiche_Farbe(ZargenIndex)
            End If
        End If
        btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Same logic as the brood handler for the first honey super, ZargenIndex 2.
    ''' </summary>
    Private Sub PicHo1_1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicHo1_1.MouseClick, PicHo1_2.MouseClick, PicHo1_3.MouseClick, PicHo1_4.MouseClick, PicHo1_5.MouseClick, PicHo1_6.MouseClick, PicHo1_7.MouseClick, PicHo1_8.MouseClick, PicHo1_9.MouseClick, PicHo1_10.MouseClick, PicHo1_11.MouseClick, PicHo1_12.MouseClick, PicHo1_13.MouseClick, PicHo1_14.MouseClick, PicHo1_15.MouseClick, PicHo1_16.MouseClick, PicHo1_17.MouseClick

        If radioAlle.Checked = True Then AllesFärben = True  ' falls jemand vergessen hat
        ZargenIndex = 2

        If e.Button = MouseButtons.Right Then
            Strip_Wabenfarben.Show(PicHonig1, e.Location)
            If AllesFärben = True Then
                Call Alles_Gleiche_Farbe(ZargenIndex)
            Else
                CType(sender, PictureBox).BackColor = Farbe
            End If
        End If

        If e.Button = MouseButtons.Left Then
            CType(sender, PictureBox).BackColor = Farbe
            If AllesFärben = True Then
                Call Alles_Gleiche_Farbe(ZargenIndex)
            End If
        End If
        btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Second honey super, ZargenIndex 3. The menu is anchored to PicHonig2.
    ''' </summary>
    Private Sub PicHo2_1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicHo2_1.MouseClick, PicHo2_2.MouseClick, PicHo2_3.MouseClick, PicHo2_4.MouseClick, PicHo2_5.MouseClick, PicHo2_6.MouseClick, PicHo2_7.MouseClick, PicHo2_8.MouseClick, PicHo2_9.MouseClick, PicHo2_10.MouseClick, PicHo2_11.MouseClick, PicHo2_12.MouseClick, PicHo2_13.MouseClick, PicHo2_14.MouseClick, PicHo2_15.MouseClick, PicHo2_16.MouseClick, PicHo2_17.MouseClick
        If radioAlle.Checked = True Then AllesFärben = True  ' falls jemand vergessen hat
        ZargenIndex = 3

        If e.Button = MouseButtons.Right Then
            Strip_Wabenfarben.Show(PicHonig2, e.Location)
            If AllesFärben = True Then
                Call Alles_Gleiche_Farbe(ZargenIndex)
            Else
                CType(sender, PictureBox).BackColor = Farbe
            End If
        End If

        If e.Button = MouseButtons.Left Then
            CType(sender, PictureBox).BackColor = Farbe
            If AllesFärben = True Then
                Call Alles_Gleiche_Farbe(ZargenIndex)
            End If
        End If
        btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Third honey super, ZargenIndex 4. The menu is anchored to PicHonig3.
    ''' </summary>
    Private Sub PicHo3_1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicHo3_1.MouseClick, PicHo3_2.MouseClick, PicHo3_3.MouseClick, PicHo3_4.MouseClick, PicHo3_5.MouseClick, PicHo3_6.MouseClick, PicHo3_7.MouseClick, PicHo3_8.MouseClick, PicHo3_9.MouseClick, PicHo3_10.MouseClick, PicHo3_11.MouseClick, PicHo3_12.MouseClick, PicHo3_13.MouseClick, PicHo3_14.MouseClick, PicHo3_15.MouseClick, PicHo3_16.MouseClick, PicHo3_17.MouseClick
        If radioAlle.Checked = True Then AllesFärben = True  ' falls jemand vergessen hat
        ZargenIndex = 4

        If e.Button = MouseButtons.Right Then
            Strip_Wabenfarben.Show(PicHonig3, e.Location)
            If AllesFärben = True Then
                Call Alles_Gleiche_Farbe(ZargenIndex)
            Else
                CType(sender, PictureBox).BackColor = Farbe
            End If
        End If

        If e.Button = MouseButtons.Left Then
            CType(sender, PictureBox).BackColor = Farbe
            If AllesFärben = True Then
                Call Alles_Gleiche_Farbe(ZargenIndex)
            End If
        End If
        btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Fourth honey super, ZargenIndex 5. The menu is anchored to PicHonig4.
    ''' </summary>
    Private Sub PicHo4_1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicHo4_1.MouseClick, PicHo4_2.MouseClick, PicHo4_3.MouseClick, PicHo4_4.MouseClick, PicHo4_5.MouseClick, PicHo4_6.MouseClick, PicHo4_7.MouseClick, PicHo4_8.MouseClick, PicHo4_9.MouseClick, PicHo4_10.MouseClick, PicHo4_11.MouseClick, PicHo4_12.MouseClick, PicHo4_13.MouseClick, PicHo4_14.MouseClick, PicHo4_15.MouseClick, PicHo4_16.MouseClick, PicHo4_17.MouseClick
        If radioAlle.Checked = True Then AllesFärben = True  ' falls jemand vergessen hat
        ZargenIndex = 5

        If e.Button = MouseButtons.Right Then
            Strip_Wabenfarben.Show(PicHonig4, e.Location)
            If AllesFärben = True Then
                Call Alles_Gleiche_Farbe(ZargenIndex)
            Else
                CType(sender, PictureBox).BackColor = Farbe
            End If
        End If

        If e.Button = MouseButtons.Left Then
            CType(sender, PictureBox).BackColor = Farbe
            If AllesFärben = True Then
                Call Alles_Gleiche_Farbe(ZargenIndex)
            End If
        End If
        btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Also raised when code sets Value, as in Zargenwerte_neu_anlegen, which is why Load disables
    ''' btnSave afterwards.
    ''' </summary>
    Private Sub txtZargenzahl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZargenzahl.ValueChanged
        btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Inserts one row per super position, Zargen 1 to 5, for colony Vid. Every row gets Grossraum
    ''' 0 and Wabenzahl 12. Wert18–Wert20 are not part of the INSERT.
    ''' </summary>
    Private Sub Zargenwerte_neu_anlegen(ByVal Vid As Integer)
        Dim farbe As Integer = 16512                           'beige
        Dim farbbrut As Integer = 65535                        'weiss
        Dim gr As Byte = 0
        Dim breite As Byte = 12

        For x As Byte = 1 To 5
            ' Only the first row (Zargen = 1) keeps the first colour; rows 2–5 switch to farbbrut
            ' for Wert1–Wert17.
            If x > 1 Then farbe = farbbrut
            ' Called once per row so that each INSERT gets its own ID in MyNewID.
            Call Make_My_New_Id()        'hier wird die NewID festgestellt
            SQL = "INSERT INTO StockkartenZargenwerte (ID,VolkID,Zargen,Wert1,Wert2,Wert3,Wert4,Wert5,Wert6,Wert7,Wert8,Wert9,Wert10,Wert11,Wert12,Wert13,Wert14,Wert15,Wert16,Wert17,Grossraum,Wabenzahl) VALUES('" & MyNewID & "', '" & Vid & "', '" & x & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & farbe & "', '" & gr & "', '" & breite & "')"
            execNQuery(SQL)
        Next

        ' A new colony starts with one visible super, and that count is written to Stockkarten
        ' right away.
        txtZargenzahl.Value = 1
        Call Updaten_der_Zargenzahl()
    End Sub
    Private Sub Updaten_der_Zargenzahl()
        ' NumericUpDown.Value is a Decimal; Convert.ToInt16 rounds it to the nearest integer and
        ' throws if it is outside the Int16 range.
        Dim z As Int16 = Convert.ToInt16(txtZargenzahl.Value)
        SQL = "UPDATE Stockkarten SET Zargenzahl= '" & z & "' WHERE VolkID = " & VolkID
        execNQuery(SQL)
    End Sub

End Class
