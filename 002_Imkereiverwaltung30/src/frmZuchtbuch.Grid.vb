' Loads the Zuchtbuch rows for one year tab, or for all years, into BSAnpaarung, which the DGVZA
' grid displays. The same code shows or hides column groups by breeding mode, colours the rows by
' Paartyp and marker colour, deletes the current entry, and prints the current list as two
' landscape page sets. TabsEinlesen builds the year tabs and selects the saved one. Each tab
' change stores its index and reloads through Daten_für_Grid_holen, which recolours the grid when
' chkcolored is checked. Colouring, deleting and printing all move BSAnpaarung's position, and
' printing also shares the counters mPageCounter and mZeilenzähler, which are reset before every
' preview, every print and at EndPrint.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing

Partial Public Class frmZuchtbuch
    Inherits System.Windows.Forms.Form

#Region "Declare"

#End Region

#Region "Methoden"

    'Zuchtbuchmodus
    Private Sub Data_Grid_View_Modus_setzen()

        ' In Bucki mode the Buckfast columns are shown and the LV/Z/NR/J ancestry columns for
        ' slots 1, 2 and 4, plus GF and Linie, are hidden. The other mode does the reverse for the
        ' slot columns. AbstammungNeu stays hidden in both branches, and "gekört" is only touched
        ' in the second branch.
        If BuckiModus = True Then
            With DGVZA
                .Columns("Buckfast").Visible = True
                .Columns("AbstammungB").Visible = True
                .Columns("AbstammungNeu").Visible = False
                .Columns("BelegstelleDrohnen").Visible = True

                .Columns("LV1A").Visible = False
                .Columns("Z1A").Visible = False
                .Columns("NR1A").Visible = False
                .Columns("J1A").Visible = False
                .Columns("LV2A").Visible = False
                .Columns("Z2A").Visible = False
                .Columns("NR2A").Visible = False
                .Columns("J2A").Visible = False
                .Columns("LV4A").Visible = False
                .Columns("Z4A").Visible = False
                .Columns("NR4A").Visible = False
                .Columns("J4A").Visible = False
                .Columns("GF").Visible = False
                .Columns("Linie").Visible = False
            End With
        Else
            With DGVZA
                .Columns("Buckfast").Visible = False
                .Columns("AbstammungB").Visible = False
                .Columns("AbstammungNeu").Visible = False
                .Columns("BelegstelleDrohnen").Visible = False
                .Columns("gekört").Visible = True

                .Columns("LV1A").Visible = True
                .Columns("Z1A").Visible = True
                .Columns("NR1A").Visible = True
                .Columns("J1A").Visible = True
                .Columns("LV2A").Visible = True
                .Columns("Z2A").Visible = True
                .Columns("NR2A").Visible = True
                .Columns("J2A").Visible = True
                .Columns("LV4A").Visible = True
                .Columns("Z4A").Visible = True
                .Columns("NR4A").Visible = True
                .Columns("J4A").Visible = True
            End With
        End If

    End Sub

    Private Sub VerwendungToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VerwendungToolStripMenuItem.Click
        Königin_verwenden()
    End Sub

    Private Sub VerwendungSerieToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VerwendungSerieToolStripMenuItem.Click
        Königin_Serie_verwenden()
    End Sub

    Private Sub Stammbaum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Stammbaum.Click
        frmZuchtStammbaumZwerg.ShowDialog()
    End Sub

    Private Sub ZuchtbuchEintragAendern_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZuchtbuchEintragAendern.Click
        Zuchtbuch_Eingabe_aufrufen()
    End Sub

    ''' <summary>
    ''' Deletes the current grid row by its ID after a Yes/No prompt that shows its series, breed
    ''' and book number. Answering No returns before anything is run or reloaded. A row must be
    ''' current, because the ID and prompt text come from BSAnpaarung.Current.
    ''' </summary>
    Private Sub Pos_löschen()

        msgTopp = GetMessage("msgpositioncancel")
        msg = GetMessage("msgposistionwaehlen")

        ' MerkID and SQL are built before the prompt and are only executed on Yes.
        MerkID = CInt(BSAnpaarung.Current("ID"))
        SQL = "DELETE FROM Zuchtbuch WHERE ID = " & MerkID
        msg = GetTerm("datensatzloeschen") & vbLf & vbLf & BSAnpaarung.Current("Zuchtserie") & " : " & _
        BSAnpaarung.Current("Rasse") & " : " & BSAnpaarung.Current("ZuchtbuchNr")
        If MessageBox.Show(msg, msgTopp, _
        MessageBoxButtons.YesNo, _
        MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            execNQuery(SQL)
        Else
            Exit Sub
        End If

        ' Reloads the year table after the delete, then steps one row forward.
        ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste, wirft das Neubinden; erst auf die erste Zeile.
        BSAnpaarung.Position = 0
        ' Reloads through GetZucht, filtered on J1A for the active year, and rebinds the grid.
        ' MoveNext then lands on the second row, or stays on the first when only one row is left.
        GetZucht("ZuchtBuch", "J1A", MyString(AktuellesJahrZuchtPaarung), True)
        BSAnpaarung.MoveNext()

    End Sub

    ''' <summary>
    ''' Adds one tab per year from GJBeginn to GJahr, then an "Alle" tab. For a span of three years
    ''' the year tabs take indices 0 to 2 and "Alle" takes 3 once the pre-existing page is removed.
    ''' maxbreite grows by 100 for each year tab.
    ''' </summary>
    Private Sub TabsEinlesen()
        Dim i As Integer

        With Me.TabControl1

            For i = GJBeginn To GJahr
                TabControl1.TabPages.Add(i.ToString)
                maxbreite = maxbreite + 100

            Next
            TabControl1.TabPages.Add("Alle")
        End With

        ' Removes the page that sat on the control before the loop, so index 0 becomes the
        ' GJBeginn tab.
        TabControl1.TabPages.RemoveAt(0)

        AktivTabulatorZuchtPaarung = CShort(BindingSourceEinstellungen.Current("ActiveTabZuchtJahr"))

        ' The stored value is a tab index, not a year. If GJBeginn changes between runs, the same
        ' index selects a different year. Assigning SelectedIndex raises SelectedIndexChanged when
        ' the index actually changes.
        TabControl1.SelectedIndex = AktivTabulatorZuchtPaarung
        FillDGVZucht("ZuchtBuch", "J1A", MyString(AktuellesJahrZuchtPaarung), True)

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            BSAnpaarung.CurrencyManager.Refresh()
            Label1.Text = TabControl1.SelectedTab.Text
            ' "Alle" is never saved as the active tab, and only year tabs reach CShort. Any error
            ' in loading is reported, and the grid keeps its old contents.
            If TabControl1.SelectedTab.Text = "Alle" Then
                Daten_für_Grid_holen(TabControl1.SelectedTab.Text)
            Else
                AktuellesJahrZuchtPaarung = CShort(TabControl1.SelectedTab.Text)
                ' Here ClickID holds the year, while the selection and mouse handlers overwrite it
                ' with a row ID.
                ClickID = CInt(TabControl1.SelectedTab.Text)
                ' Saves the tab position, not the year, which TabsEinlesen reads back through
                ' ActiveTabZuchtJahr on the next start.
                SQLStr = "UPDATE Einstellungen SET ActiveTabZuchtJahr= '" & TabControl1.SelectedIndex & "'"
                execNQuery(SQLStr)

                Daten_für_Grid_holen(TabControl1.SelectedTab.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a table adapter over Tabelle with the given filter arguments and replaces the shared
    ''' mTA, which FillMe also overwrites. BSAnpaarung and the grid are rebound only when FillTable
    ''' returns True; otherwise the previous binding stays.
    ''' </summary>
    Public Sub GetZucht(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BSAnpaarung.DataSource = mTA.BindingSource
            DGVZA.DataSource = BSAnpaarung
        End If
    End Sub


    ''' <summary>
    ''' Click is the selected tab's text: "Alle" loads every row, and any other value is taken as a
    ''' year and placed through MyString into the J1A filter. Both queries sort by NR1A.
    ''' </summary>
    Public Sub Daten_für_Grid_holen(ByVal Click As String)
        Dim mdt As DataTable
        Dim mds As DataSet

        If Click = "Alle" Then
            SQL = "Select * from Zuchtbuch Order by NR1A"
        Else
            SQL = "Select * from Zuchtbuch Where J1A =" & MyString(Click) & " Order by NR1A"
        End If

        la = New OleDbDataAdapter(SQL, mCnn)
        ' The connection is opened before the Try, so a failed Open throws straight to the caller.
        ' A failed Fill still closes it in the Finally block.
        mCnn.Open()

        mds = New DataSet
        Try
            la.Fill(mds, "ZuchtBuch")
        Finally
            mCnn.Close()
        End Try

        mdt = mds.Tables("ZuchtBuch")

        ' Binds directly to the new DataTable rather than through mTA. The grid, already bound to
        ' BSAnpaarung, refreshes to the new rows.
        BSAnpaarung.DataSource = mdt

        ' New rows carry default styles, so the colours must be applied again after each load.
        If chkcolored.CheckState = Windows.Forms.CheckState.Checked Then GridZeilenFarbigmachen()

    End Sub

    Private Sub DGVZA_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVZA.CellClick, DGVZA.CellContentClick
        Control_Cancel_Button(True)
        Control_Neu_Button(True)
    End Sub

    Private Sub DGVZA_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVZA.CellDoubleClick
        Zuchtbuch_Eingabe_aufrufen()
        Farbiges_Grid_checken()
    End Sub

    ''' <summary>
    ''' ClickID and the form's Tag follow the selected row's ID. Errors, such as no current row or a
    ''' DBNull ID, are swallowed, and ClickID keeps its last value.
    ''' </summary>
    Private Sub DGVZuchtAnpaarungen_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVZA.SelectionChanged
        Dim ex As Exception
        Try
            ClickID = CInt(BSAnpaarung.Current("ID"))
            Me.Tag = ClickID

        Catch ex
        End Try

        ' The Besamung button is cleared first, so it ends up enabled only when Paartyp is 0 or 1.
        ' Any error reading Paartyp leaves it disabled.
        Control_Besamung_Button(False)
        Try
            If Val(BSAnpaarung.Current("Paartyp")) = 0 Or Val(BSAnpaarung.Current("Paartyp")) = 1 Then
                Control_Besamung_Button(True)
            End If
        Catch ex
        End Try

    End Sub

#Region "Farblich darstellung"

    ''' <summary>
    ''' Writes the checkbox state to the registry, then Farbiges_Grid_checken reads it back and
    ''' applies it, so both paths go through the stored value.
    ''' </summary>
    Private Sub chkcolored_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkcolored.Click
        If chkcolored.CheckState = Windows.Forms.CheckState.Checked Then
            Colories = True
        Else
            Colories = False
        End If
        ' Registry setzen
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Darstellung\Zuchtgrid", Colories)
        Farbiges_Grid_checken()

    End Sub

    Private Sub Farbiges_Grid_checken()

        ' GetValue returns Nothing when the key is missing and "True" when only the value is
        ' missing. Both cases end as "True", so colouring is on by default.
        Colories = CBool(If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Darstellung\Zuchtgrid", "True"), "True"))
        If Colories = True Then
            chkcolored.CheckState = Windows.Forms.CheckState.Checked

            ' The legend labels use the same colours as Paartyp cases 0 to 6 in
            ' GridZeilenFarbigmachen.
            lblunbegattet.BackColor = Color.LightGoldenrodYellow
            lblBesamung.BackColor = Color.DarkMagenta
            lblInsel.BackColor = Color.Gold
            lblLinienbelegstelle.BackColor = Color.Green
            lblRassebelegstelle.BackColor = Color.GreenYellow
            lblStandbegattung.BackColor = Color.Lime
            lblToleranz.BackColor = Color.Cyan
            GridZeilenFarbigmachen()

        Else
            ' When colouring is off, only the grid is reset; the legend labels keep whatever
            ' colours they had.
            DataGrid_einrichten_ohne_Farben(DGVZA, 30, 30)
        End If

    End Sub

    ''' <summary>
    ''' Walks the grid rows while stepping BSAnpaarung from its first item in lockstep, so grid row
    ''' n is coloured from the item at position n. The current ZuchtbuchNr is saved first and found
    ''' again at the end, so the user's selection survives the walk. With duplicate numbers, Find
    ''' returns the first match.
    ''' </summary>
    Public Sub GridZeilenFarbigmachen()

        Dim SpalteF As Drawing.Color
        Dim aktuelleID As String
        Try
            aktuelleID = CStr(BSAnpaarung.Current("ZuchtbuchNr"))



            Dim index As Short
            Dim rowCount As Short

            ' Any failure here, such as a DBNull Paartyp, or more than 32767 rows
            ' overflowing the Short counter, ends the loop. Later rows keep their old colours, and
            ' the position restore below still runs.
            Try


                rowCount = CShort(BSAnpaarung.Count)
                index = 0
                BSAnpaarung.MoveFirst()

                For zeilcounter As Short = 0 To CShort(DGVZA.RowCount - 1)


                    ' Paartyp picks the whole row's background. Only value 1 also switches the
                    ' text to white for contrast on dark magenta. Values outside 0 to 6 leave the
                    ' row's earlier colours unchanged.
                    Select Case CShort(BSAnpaarung.Current("Paartyp"))

                        Case 0
                            DGVZA.Rows(zeilcounter).DefaultCellStyle.BackColor = Color.LightGoldenrodYellow
                        Case 1
                            DGVZA.Rows(zeilcounter).DefaultCellStyle.BackColor = Color.DarkMagenta
                            DGVZA.Rows(zeilcounter).DefaultCellStyle.ForeColor = Color.White
                        Case 2
                            DGVZA.Rows(zeilcounter).DefaultCellStyle.BackColor = Color.Gold
                        Case 3
                            DGVZA.Rows(zeilcounter).DefaultCellStyle.BackColor = Color.Green
                        Case 4
                            DGVZA.Rows(zeilcounter).DefaultCellStyle.BackColor = Color.GreenYellow
                        Case 5
                            DGVZA.Rows(zeilcounter).DefaultCellStyle.BackColor = Color.Lime
                        Case 6
                            DGVZA.Rows(zeilcounter).DefaultCellStyle.BackColor = Color.Cyan
                    End Select
                    ' Appending "" turns DBNull into an empty string, and Val of that is 0, so a
                    ' missing marker colour shows as Peru. For example, "3" maps to Yellow.
                    Dim MerkFarbe As Short = CShort(Val(BSAnpaarung.Current("Zeichenfarbe") & ""))
                    With DGVZA.Rows(zeilcounter)

                        With .Cells("Zeichenfarbe")
                            ' Values outside 0 to 5 leave SpalteF holding the colour last
                            ' assigned, which is the previous row's Paartyp colour.
                            Select Case MerkFarbe
                                Case 0
                                    SpalteF = Color.Peru
                                Case 1
                                    SpalteF = Color.Blue
                                Case 2
                                    SpalteF = Color.White
                                Case 3
                                    SpalteF = Color.Yellow
                                Case 4
                                    SpalteF = Color.Red
                                Case 5
                                    SpalteF = Color.Lime
                            End Select

                            ' Fore and selection colours equal to the back colour hide the cell
                            ' text, so the cell shows only a colour swatch even when selected.
                            .Style.BackColor = SpalteF
                            .Style.ForeColor = SpalteF
                            .Style.ForeColor = SpalteF
                            .Style.SelectionForeColor = SpalteF
                            .Style.SelectionBackColor = SpalteF

                        End With
                        With .Cells("Paartyp")
                            ' The Paartyp cell gets the same swatch treatment, using the row
                            ' background colours.
                            Dim merkPaartyp As Short = CShort(BSAnpaarung.Current("Paartyp"))
                            Select Case merkPaartyp

                                Case 0
                                    SpalteF = Color.LightGoldenrodYellow
                                Case 1
                                    SpalteF = Color.DarkMagenta
                                Case 2
                                    SpalteF = Color.Gold
                                Case 3
                                    SpalteF = Color.Green
                                Case 4
                                    SpalteF = Color.GreenYellow
                                Case 5
                                    SpalteF = Color.Lime
                                Case 6
                                    SpalteF = Color.Cyan

                            End Select

                            .Style.BackColor = SpalteF
                            .Style.ForeColor = SpalteF
                            .Style.ForeColor = SpalteF
                            .Style.SelectionForeColor = SpalteF
                            .Style.SelectionBackColor = SpalteF

                        End With
                    End With
                    ' Keeps the binding position in step with zeilcounter for the next row's
                    ' Current reads.
                    BSAnpaarung.MoveNext()
                Next

            Catch ex As Exception
            End Try
            BSAnpaarung.Position = BSAnpaarung.Find("ZuchtbuchNr", aktuelleID)

        Catch ex As Exception
        End Try
    End Sub

#End Region

    Private Sub DGVZA_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGVZA.ColumnHeaderMouseClick
        ' Recolours after a header click whether or not chkcolored is checked.
        GridZeilenFarbigmachen()

    End Sub

    ''' <summary>
    ''' Any click enables the Verwenden button. A right click focuses the grid, records the current
    ''' row's ID and opens the form's context menu at the pointer. The ID comes from
    ''' BSAnpaarung.Current, the row that was selected before the right click.
    ''' </summary>
    Private Sub DGVZuchtAnpaarungen_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DGVZA.MouseClick
        Control_Verwenden_Button(True)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            DGVZA.Select()
            ClickID = CInt(BSAnpaarung.Current("ID"))
            Me.Tag = ClickID
            Me.ContextMenuStrip.Show(DGVZA, e.Location)
        End If
    End Sub

#End Region

    Private Sub BSAnpaarung_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BSAnpaarung.PositionChanged
        ' Runs on every position change, including the resets caused by reloads, so the count
        ' stays current after filtering.
        Me.ToolStripStatusLabel1.Text = CStr(BSAnpaarung.Count) & " " & GetTerm("datensätze")

    End Sub


    ''' <summary>
    ''' Loads MyAdress through FillMe for the letterhead, then runs two preview-and-print rounds in
    ''' sequence: PrintDocument1 first, then PrintDocument2. Cancelling the first preview does not
    ''' skip the second.
    ''' </summary>
    Private Sub Drucken_aufrufen()


        FillMe("MyAdress", "", CStr(ClickID), False)

        With Me.PrintPreviewDialog1
            .Document = Me.PrintDocument1
            ' Mono: Vorschau und PageBounds bleiben bei Landscape hochkant; daher statt Landscape das Papier A4 quer
            .Document.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("A4 quer", 1169, 827)
            ' The preview renders by raising PrintPage, which consumes the binding position and
            ' mZeilenzähler. Both are reset before the preview and again before the real print.
            BSAnpaarung.MoveFirst()
            mZeilenzähler = 0
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                BSAnpaarung.MoveFirst()
                mPageCounter = 0
                mZeilenzähler = 0
                von = 0
                PrintDocument1.Print()
            End If


        End With

        With Me.PrintPreviewDialog1
            .Document = Me.PrintDocument2
            .Document.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("A4 quer", 1169, 827)
            BSAnpaarung.MoveFirst()
            mZeilenzähler = 0
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                BSAnpaarung.MoveFirst()
                mPageCounter = 0
                von = 0
                mZeilenzähler = 0
                .Document = Me.PrintDocument2
                ' The document and paper size are assigned again right before printing.
                .Document.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("A4 quer", 1169, 827)
                PrintDocument2.Print()
            End If


        End With


    End Sub


    Private Sub Hilfe_aufrufen()
        ' F1-Taste: HilfeThema aufrufen
        HTMLHelp_ShowTopic("zuchtbuch.htm")
    End Sub

    Private Sub frmZuchtbuch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then Hilfe_aufrufen()
    End Sub

    Private Sub frmZuchtbuch_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

    ''' <summary>
    ''' Works like GetZucht but binds BindingSourceMyAdress. It replaces the shared mTA. When
    ''' FillTable returns False, the address source is left unchanged.
    ''' </summary>
    Private Sub FillMe(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then BindingSourceMyAdress.DataSource = mTA.BindingSource
    End Sub

    ' Seite 1: Königin, Serie, Rasse, Belegstelle; Seite 2: Abstammung und Verbleib
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Zuchtbuch_Seite_drucken(e, New String() {"ZuchtbuchNr", "Zuchtserie", "Rasse", "Linie", "Schlupf", "Zeichen", "Belegstelle", "Besamt", "Paartyp"})
    End Sub

    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Zuchtbuch_Seite_drucken(e, New String() {"ZuchtbuchNr", "LV1A", "Z1A", "NR1A", "J1A", "LV2A", "Z2A", "NR2A", "J2A", "LV4A", "Z4A", "NR4A", "J4A", "Verbleib", "Bemerkung"})
    End Sub

    ''' <summary>
    ''' Holds Spalten.Length + 1 edges: entry i is column i's left edge and entry i + 1 its right
    ''' edge.
    ''' </summary>
    Private Links() As Single ' linke Kante jeder Druckspalte, auf Seite 1 bemessen

    ''' <summary>
    ''' Draws one printed page and is called once per PrintPage. mPageCounter numbers the pages, and
    ''' mZeilenzähler and BSAnpaarung's position carry the next row across pages.
    ''' </summary>
    Private Sub Zuchtbuch_Seite_drucken(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Spalten() As String)
        Dim g As Graphics = e.Graphics
        Dim Höhe As Single = 20
        mNumRowsToPrint = BSAnpaarung.Count
        mPageCounter += 1
        ' jede Spalte so breit wie ihr breitester Kopf oder Wert (gleich breite Spalten ließen auf Seite 2 Köpfe und Zuchtbuchnummern übereinander stehen)
        If mPageCounter = 1 Then
            ' Each column is 10 plus the wider of its header and its widest value, with values
            ' capped at 400. For example, a 60-wide header with a 500-wide value gives Links(1) =
            ' 50 + 10 + 400 = 460.
            ReDim Links(Spalten.Length)
            Links(0) = 50
            For i = 0 To Spalten.Length - 1
                Links(i + 1) = Links(i) + 10 + g.MeasureString(DGVZA.Columns(Spalten(i)).HeaderText, FontikleinFett).Width
                For Each r As DataRowView In BSAnpaarung.List
                    Links(i + 1) = Math.Max(Links(i + 1), Links(i) + 10 + Math.Min(400, g.MeasureString(CStr(If(IsDBNull(r(Spalten(i))), "", r(Spalten(i)))), FontiSehrKlein).Width))
                Next
            Next
        End If
        ' breiter als die Seite: die ganze Seite im gleichen Maß kleiner (sonst fehlten auf Seite 2 Verbleib und Bemerkung); ein Wert über 400 breit endet mit ... in seiner Spalte
        Dim Faktor As Single = Math.Min(1, e.MarginBounds.Right / Links(Spalten.Length))
        ' The scale applies to everything drawn afterwards, including the title, date, address and
        ' rule line.
        g.ScaleTransform(Faktor, Faktor)
        Dim Abschneiden As New StringFormat(StringFormatFlags.LineLimit) With {.Trimming = StringTrimming.EllipsisWord}
        g.DrawString(GetMenuCaption("mnuzuchtbuch") & "  " & TabControl1.SelectedTab.Text, Fonti14, Brushes.Black, 50, Höhe)
        ' The date's x position comes from the unscaled page width, so it moves left in proportion
        ' when the page is scaled down.
        g.DrawString(GetTerm("datum") & " : " & CStr(Date.Today) & "   Page : " & mPageCounter, Fonti10, Brushes.Black, e.PageBounds.Width - 300, Höhe)
        Höhe += 30
        ' The address line is printed only when MyAdress returned at least one row.
        If BindingSourceMyAdress.Count > 0 Then
            g.DrawString(BindingSourceMyAdress.Current("Vorname") & " " & BindingSourceMyAdress.Current("Name1") & "  " & BindingSourceMyAdress.Current("Strasse") & "  " & BindingSourceMyAdress.Current("Plz") & " " & BindingSourceMyAdress.Current("Ort"), Fonti10Fett, Brushes.Black, 50, Höhe)
        End If
        Höhe += 30
        For i = 0 To Spalten.Length - 1
            g.DrawString(DGVZA.Columns(Spalten(i)).HeaderText, FontikleinFett, Brushes.Black, New RectangleF(Links(i), Höhe, Links(i + 1) - Links(i), 20), Abschneiden)
        Next
        ' Draws a line of underscores below the column headers.
        g.DrawString(New String("_", 218), FontiMini, Brushes.Black, 50, Höhe + 10)
        ' 30 Zeilen je Seite, die Position der BindingSource läuft über die Seiten weiter
        For y As Integer = 1 To 30
            ' With 65 rows the pages hold 30, 30 and 5 rows, and the third page stops here with
            ' HasMorePages set to False.
            If mZeilenzähler >= mNumRowsToPrint Then
                e.HasMorePages = False
                Exit Sub
            End If
            Höhe += 20
            For i = 0 To Spalten.Length - 1
                g.DrawString(CStr(If(IsDBNull(BSAnpaarung.Current(Spalten(i))), "", BSAnpaarung.Current(Spalten(i)))), FontiSehrKlein, Brushes.Black, New RectangleF(Links(i), Höhe, Links(i + 1) - Links(i), 20), Abschneiden)
            Next
            mZeilenzähler += 1
            BSAnpaarung.MoveNext()
        Next
        ' With exactly 60 rows, the counter reaches the count at the end of page 2, so no blank
        ' third page is requested.
        e.HasMorePages = mZeilenzähler < mNumRowsToPrint
    End Sub

    ''' <summary>
    ''' Runs after both previews and prints, so the next run starts at row 0 and page 1. Links is
    ''' measured again because mPageCounter returns to 1.
    ''' </summary>
    Private Sub PrintDocument_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint, PrintDocument2.EndPrint
        mPageCounter = 0
        von = 0
        mZeilenzähler = 0
        BSAnpaarung.MoveFirst()
    End Sub

End Class
