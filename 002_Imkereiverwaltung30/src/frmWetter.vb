' Shows the weather records of one year and month in a grid, with symbol codes turned into
' pictures. On load it sets localized column captions, reads the Einstellungen settings row,
' builds the year and month tabs and reselects the saved ones. Daten_Anzeigen then queries Wetter
' into BindingSourceWetter, and CreateData_Wetter copies those rows into a new sorted table bound
' to DGVWetter. Changing a tab writes the chosen tab back to Einstellungen and reloads; deleting
' runs a DELETE and reloads. The grid layout is read from tableWetter.xml after each rebuild and
' written back when the form closes.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class frmWetter
    Private myDGVSettings As clsDGVSettings
    Dim conn As New OleDbConnection(mCnnStr)
    Dim la As OleDbDataAdapter = Nothing
    Dim NEU As Boolean = False
    ''' <summary>
    ''' Index of the grid row whose cell was last clicked; Label4 shows it after every toolbar
    ''' click.
    ''' </summary>
    Dim RowID As Integer = 0
    ''' <summary>
    ''' Read once when the form is created from the current user's registry, with "German" as the
    ''' default when the value name is absent.
    ''' </summary>
    Dim wetterlanguage As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Language", "German"))
    ''' <summary>
    ''' Shared by GetGeschaeftsjahr and GetEinstellungen; each call replaces the adapter left by the
    ''' previous one.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    ''' <summary>
    ''' mDV, mCm and mDT are rebuilt by every CreateData_Wetter call; mCm is the position manager of
    ''' the sorted view the grid shows.
    ''' </summary>
    Private WithEvents mDV As DataView
    Private WithEvents mCm As CurrencyManager
    Private WithEvents mDT As DataTable
    Private mCurrentRow() As Object
    Dim STRBefehl1 As String
    Dim Alle As Boolean ' steht auf Alle 
    Dim maxbreite As Integer
    Private DataSetWetter As New DataSet
    ''' <summary>
    ''' Order matters: captions must be set before the grid is built, the settings row must be
    ''' loaded before TabsEinlesen reads the saved tab indexes from it, and myDGVSettings must exist
    ''' first because selecting a tab there can raise the SelectedIndexChanged handlers, which
    ''' rebuild the grid.
    ''' </summary>
    Private Sub frmWetter_Load(sender As Object, e As EventArgs) Handles Me.Load
        Get_Wetterbezeichnung(ci.Name.ToString)
        myDGVSettings = New clsDGVSettings(DGVWetter)
        GetEinstellungen("Einstellungen", "", "", False)
        TabsEinlesen()
        Control_Settings()

        Daten_Anzeigen()

        BindingSourceWetter.MoveLast()
        ' The delete button stays disabled until a grid cell is clicked (DGVWetter_CellClick
        ' enables it).
        Control_Delete_Button(False)
        ' Rows(0) throws when the chosen month has no records; the empty Catch lets loading go on
        ' with an empty grid.
        Try
            DGVWetter.Rows(0).Selected = True
        Catch ex As Exception
        End Try
        Set_Toolbar_Tooltipps()
    End Sub
#Region " Setups"

    ''' <summary>
    ''' Replaces mTA with an adapter for the given table and binds BindingSourceGeschäftsjahr only
    ''' when FillTable reports success.
    ''' </summary>
    Private Sub GetGeschaeftsjahr(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then BindingSourceGeschäftsjahr.DataSource = mTA.BindingSource
    End Sub
    ''' <summary>
    ''' Same pattern for the settings table; TabsEinlesen and TabsMonate_belegen read
    ''' BindingSourceEinstellungen.Current after this, so it needs at least one row.
    ''' </summary>
    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then BindingSourceEinstellungen.DataSource = mTA.BindingSource
    End Sub

    ' Control Settings
    Private Sub Control_Settings() ' Eigenschaften oder Settings der einzelnen controls ändern
        Me.Text = Terms.GetMenuCaption("mnuWetter")

        Form_in_Form_bringen(Me)

        ' The year tabs sit directly under the toolbar and the month tabs 23 pixels lower, so the
        ' two 23-pixel rows stack without a gap.
        TabWetterJahr.Top = TStrip1.Top + TStrip1.Height
        TabWetterJahr.Left = 2
        TabWetterJahr.Height = 23

        TabWetterMonate.Top = TStrip1.Top + TStrip1.Height + TabWetterJahr.Height
        TabWetterMonate.Left = 2
        TabWetterMonate.Height = 23

    End Sub

#End Region

#Region "Button Click Events"

    ''' <summary>
    ''' One handler serves every toolbar button and dispatches on the button's Name; the sender must
    ''' be a ToolStripButton or the DirectCast throws.
    ''' </summary>
    Private Sub TSNeu_Click(sender As Object, e As EventArgs) Handles TSNeu.Click _
                                                                    , TSFirst.Click _
                                                                    , TSBack.Click _
                                                                    , TSNext.Click _
                                                                    , TSLast.Click _
                                                                    , TSCancel.Click _
                                                                    , TSEinstellung.Click _
                                                                     , TSInternet.Click _
                                                                      , TSHelp.Click _
                                                                     , TSExit.Click

        Dim button As ToolStripButton
        button = DirectCast(sender, ToolStripButton)

        Select Case button.Name
            Case "TSNeu"
                ' New entries are made in a modal dialog; this handler itself does not reload the
                ' grid afterwards.
                frmWettereingabe.ShowDialog()
            Case "TSCancel"
                Wetter_löschen()
            Case "TSFirst"
                mCm.Position = 0
            Case "TSBack"
                ' Back and Next send arrow keys to whatever control has focus, so they only move
                ' the grid row when the grid is focused.
                SendKeys.Send("{Up}")
            Case "TSNext"
                SendKeys.Send("{Down}")
            Case "TSLast"
                ' Count is one past the last index; the CurrencyManager limits the position to the
                ' last row, so this selects the final (latest dated) row.
                mCm.Position = BindingSourceWetter.Count
            Case "TSEinstellung"
                frmEinstellungen.ShowDialog()
            Case "TSInternet"
                ' Opens the program's web page with the system's default handler.
                Process.Start("http://www.bee-manager.example")
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
        End Select
        ' Runs after every button, including Exit, and shows the row index stored by the last cell
        ' click.
        Label4.Text = RowID
    End Sub

#End Region

    ''' <summary>
    ''' Each tooltip is ToolInfo, then the localized tip, then a line feed and a space; each button
    ''' caption is a localized term.
    ''' </summary>
    Private Sub Set_Toolbar_Tooltipps()
        'Neu
        TSNeu.ToolTipText = ToolInfo & Terms.GetTerm("tippNeu") & ControlChars.Lf & " "
        TSNeu.Text = Terms.GetTerm("Neu")

        TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & ControlChars.Lf & " "
        TSCancel.Text = Terms.GetTerm("delete")

        TSFirst.ToolTipText = ToolInfo & Terms.GetTerm("tippFirst") & ControlChars.Lf & " "
        TSFirst.Text = Terms.GetTerm("first")

        TSBack.ToolTipText = ToolInfo & Terms.GetTerm("tippBack") & ControlChars.Lf & " "
        TSBack.Text = Terms.GetTerm("Back")

        TSNext.ToolTipText = ToolInfo & Terms.GetTerm("tippNext") & ControlChars.Lf & " "
        TSNext.Text = Terms.GetTerm("Next")

        TSLast.ToolTipText = ToolInfo & Terms.GetTerm("tippLast") & ControlChars.Lf & " "
        TSLast.Text = Terms.GetTerm("Last")

        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & ControlChars.Lf & " "
        TSHelp.Text = Terms.GetTerm("help")

        TSEinstellung.ToolTipText = ToolInfo & Terms.GetTerm("optionen") & ControlChars.Lf & " "
        TSEinstellung.Text = Terms.GetTerm("optionen")

        TSInternet.ToolTipText = ToolInfo & Terms.GetTerm("tippInternet") & ControlChars.Lf & " "
        TSInternet.Text = Terms.GetTerm("internet")

        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & ControlChars.Lf & " "
        TSHelp.Text = Terms.GetTerm("help")

        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & ControlChars.Lf & " "
        TSExit.Text = Terms.GetTerm("exit")
    End Sub

    Private Sub Control_Delete_Button(ByVal modi As Boolean)
        TSCancel.Enabled = modi
    End Sub

#Region "Create Datagridview"

    ''' <summary>
    ''' Walks BindingSourceWetter from first to last with MoveNext and copies each record into a
    ''' fresh table. Symbol columns hold 1-based numbers that pick an image at number minus 1;
    ''' numbers below 1 are raised to 1, so 0 or a negative value shows the first image, and a
    ''' number above the image count makes Images.Item throw. Jahr is never filled, which is why it
    ''' is hidden.
    ''' </summary>
    Public Sub CreateData_Wetter()
        Dim WettersymbolOil As Image = Nothing
        Dim ElementesymbolOil As Image = Nothing
        Dim SternzeichensymbolOil As Image = Nothing
        Dim WindrichtungOil As Image = Nothing
        Dim MondphasenOil As Image = Nothing
        Dim WetterartID, ElementeID, SternzeichenID, WindrichtungID, MondphasenID As Integer
        Dim aRow As DataRow
        Dim i As Integer
        mDT = New DataTable

        mDT.Columns.Add("ID", GetType(Integer))
        mDT.Columns.Add("Jahr", GetType(Integer))
        mDT.Columns.Add("Datum", GetType(DateTime))
        mDT.Columns.Add("Wetter", GetType(Image))
        mDT.Columns.Add("Temperatur", GetType(String))
        mDT.Columns.Add("TemperaturBis", GetType(String))
        mDT.Columns.Add("Windrichtung", GetType(Image))
        mDT.Columns.Add("Wind", GetType(String))
        mDT.Columns.Add("Elemente", GetType(Image))
        mDT.Columns.Add("Sternzeichen", GetType(Image))
        mDT.Columns.Add("Mondphase", GetType(Image))

        mDT.Columns.Add("Hygrometer", GetType(String))
        mDT.Columns.Add("Barometer", GetType(String))
        mDT.Columns.Add("Niederschlag", GetType(String))

        BindingSourceWetter.MoveFirst()
        ' The loop count is taken from Count; when it ends the binding source sits on its last
        ' row.
        For i = 1 To BindingSourceWetter.Count
            aRow = mDT.NewRow 'Create new data row

            aRow("ID") = BindingSourceWetter.Current("ID")
            aRow("Datum") = BindingSourceWetter.Current("Datum")
            aRow("Temperatur") = BindingSourceWetter.Current("Temperatur")
            aRow("TemperaturBis") = BindingSourceWetter.Current("TemperaturBis")
            aRow("Wind") = BindingSourceWetter.Current("Wind")
            aRow("Hygrometer") = BindingSourceWetter.Current("Hygrometer")
            aRow("Barometer") = BindingSourceWetter.Current("Barometer")
            aRow("Niederschlag") = BindingSourceWetter.Current("Niederschlag")

            ' Example: Wetter = 3 gives ILWetter.Images.Item(2); Wetter = 0 is raised to 1 and
            ' gives Images.Item(0).
            WetterartID = BindingSourceWetter.Current("Wetter")
            If WetterartID < 1 Then WetterartID = 1
            WettersymbolOil = ILWetter.Images.Item(WetterartID - 1)
            aRow("Wetter") = WettersymbolOil


            ElementeID = BindingSourceWetter.Current("Elemente")
            If ElementeID < 1 Then ElementeID = 1
            ElementesymbolOil = ILElemente.Images.Item(ElementeID - 1)
            aRow("Elemente") = ElementesymbolOil

            SternzeichenID = BindingSourceWetter.Current("Sternzeichen")
            If SternzeichenID < 1 Then SternzeichenID = 1
            SternzeichensymbolOil = ILSternzeichen32.Images.Item(SternzeichenID - 1)
            aRow("Sternzeichen") = SternzeichensymbolOil

            WindrichtungID = BindingSourceWetter.Current("Windrichtung")
            If WindrichtungID < 1 Then WindrichtungID = 1
            WindrichtungOil = ILWindrichtungen.Images.Item(WindrichtungID - 1)
            aRow("Windrichtung") = WindrichtungOil

            MondphasenID = BindingSourceWetter.Current("Mondphase")
            If MondphasenID < 1 Then MondphasenID = 1
            MondphasenOil = ILMonde_Neu.Images.Item(MondphasenID - 1)
            aRow("Mondphase") = MondphasenOil

            'naechsten datensatz 
            mDT.Rows.Add(aRow)
            BindingSourceWetter.MoveNext()
        Next

        ' Marks all copied rows as unchanged, so the view holds no pending additions.
        mDT.AcceptChanges()
        mDV = New DataView(mDT)
        ' Set the bindingcontext for the currencymanager.
        mCm = CType(Me.BindingContext.Item(mDV), CurrencyManager)
        ' Sorting by Datum ascending means position 0 is the earliest day of the month and the
        ' last position the latest.
        mDV.Sort = mDT.Columns("Datum").ColumnName
        ' Clearing first makes the grid generate its columns anew from the new view instead of
        ' keeping those of the previous load.
        DGVWetter.Columns.Clear()
        DGVWetter.DataSource = mDV
        ' Mono: an Bild-Spalten der Tabelle zeigt das Grid sonst den Text "System.Drawing.Bitmap";
        ' die Spalten werden daher nach jedem Neubinden (oben geleert, in der Reihenfolge der Tabelle) ersetzt
        For Each Spalte As String In {"Wetter", "Windrichtung", "Elemente", "Sternzeichen", "Mondphase"}
            ' Reusing the old index keeps each image column where the table put it.
            Dim Index As Integer = DGVWetter.Columns(Spalte).Index
            DGVWetter.Columns.RemoveAt(Index)
            DGVWetter.Columns.Insert(Index, New DataGridViewImageColumn With {.Name = Spalte, .DataPropertyName = Spalte})
        Next

        With DGVWetter

            ' ID stays as the first (hidden) column because Wetter_löschen and DGVWetter_CellClick
            ' read it as Cells(0).
            .Columns("ID").Visible = False
            .Columns("Jahr").Visible = False
            .Columns("Jahr").Visible = False

            .Columns("Wetter").Width = 48
            .Columns("Wetter").HeaderText = Terms.GetMenuCaption("mnuwetter")
            .Columns("Windrichtung").Width = 48
            .Columns("Windrichtung").HeaderText = var_Windrichtung
            .Columns("Elemente").Width = 48
            .Columns("Elemente").HeaderText = var_Elemente
            .Columns("Sternzeichen").Width = 48
            .Columns("Sternzeichen").HeaderText = var_Sternzeichen
            .Columns("Mondphase").Width = 48
            .Columns("Mondphase").HeaderText = var_Mondphasen

            .Columns("Temperatur").HeaderText = var_TemperaturVon
            .Columns("TemperaturBis").HeaderText = var_TemperaturBis
            .Columns("Niederschlag").HeaderText = var_Niederschlag
            .Columns("Hygrometer").HeaderText = var_Hygrometer
            .Columns("Barometer").HeaderText = var_Barometer

            ' Rows are 48 pixels high to match the 48-pixel image columns.
            .RowTemplate.Height = 48
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End With
        ' The stored layout is applied after the defaults above, so saved widths and order win
        ' over them.
        myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory & "tableWetter.xml")
    End Sub


#End Region

#Region "Connections"

    ''' <summary>
    ''' Adds one tab per year from GJBeginn to GJahr, e.g. GJBeginn one below GJahr gives two year
    ''' tabs, then removes the designer's template page at index 0. The saved ActiveTabWetterJahr is
    ''' a tab index counted after that removal, matching what TabWetterJahr_SelectedIndexChanged
    ''' stores, and the selected tab's text must parse as a year for CInt.
    ''' </summary>
    Private Sub TabsEinlesen()
        ' #Belegung der Tabuliereungen
        Dim intjahr As Integer
        With TabWetterJahr
            For intjahr = GJBeginn To GJahr
                ' Einfügung der Jahreszahlen in die tabunliereungen
                .TabPages.Add(intjahr.ToString)
                maxbreite = maxbreite + 100
            Next
        End With

        ' löschung des letzten TabItems als vorlage
        TabWetterJahr.TabPages.RemoveAt(0)
        ' der letzte aktive Tab Jahr

        AktivTabulatorWetter = CInt(BindingSourceEinstellungen.Current("ActiveTabWetterJahr"))

        ' Anklicken des letzten aktiven Tabulators bei der ersten Ausführung
        TabWetterJahr.SelectedIndex = AktivTabulatorWetter

        ' Eintragung des Wetters der einzelnen Monate
        AktuellesJahrWetter = CInt(TabWetterJahr.SelectedTab.Text)

        ' belegung 
        TabsMonate_belegen()
    End Sub

    ' #soll die Monatstabulierung belegen und die aktiven markieren
    Private Sub TabsMonate_belegen()
        ' MonthName gives the month names of the current culture; after removing the template
        ' page, tab index 0 is January.
        For j As Short = 1 To 12
            TabWetterMonate.TabPages.Add(MonthName(j, False))
        Next
        TabWetterMonate.TabPages.RemoveAt(0)
        ' der letzte aktive Monatstab wird aus der MDB eingelesen
        AktivTabulatorMonatWetter = CInt(BindingSourceEinstellungen.Current("ActiveTabWetterMonat"))
        ' The stored month is 1-based, so e.g. a stored 5 selects index 4, the fifth month.
        TabWetterMonate.SelectedIndex = AktivTabulatorMonatWetter - 1

        ' wird einmal bei programmstart gelesen 
        AktuellerMonatWetter = AktivTabulatorMonatWetter
    End Sub

    ''' <summary>
    ''' The query must run first because CreateData_Wetter builds the grid from whatever
    ''' BindingSourceWetter then holds.
    ''' </summary>
    Public Sub Daten_Anzeigen()
        GetWetter(AktuellesJahrWetter, AktivTabulatorMonatWetter, False)
        CreateData_Wetter()
    End Sub

    ''' <summary>
    ''' With Alle all records are read, otherwise only those matching the given Jahr and Monat, each
    ''' ordered by Datum. The connection is open only around Fill and is closed in Finally even when
    ''' Fill throws. The table is bound to BindingSourceWetter, which is the result
    ''' CreateData_Wetter reads.
    ''' </summary>
    Public Function GetWetter(ByVal Jahr As Integer, ByVal Monat As Integer, ByVal Alle As Boolean) As DataSet
        Dim daTable As DataTable
        Dim ds As DataSet = Nothing

        CloseMyConnect()
        If Alle = True Then
            SQL = "select * from Wetter Order by Datum"
        Else
            SQL = "select * from Wetter  WHERE Wetter.[Jahr]=" & Jahr & " AND Wetter.[Monat]=" & Monat & " Order by Datum "
        End If
        Debug.Print(SQL)
        la = New OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()


        ds = New DataSet
        Try
            la.Fill(ds, "Wetter")
        Finally
            mCnn.Close()
        End Try

        daTable = ds.Tables("Wetter")
        Me.BindingSourceWetter.DataSource = daTable
        Return ds
    End Function

#End Region

#Region "Tabcontrol Click Events"

    ''' <summary>
    ''' A tab titled "Alle" reloads the current year and month without saving anything. Any other
    ''' tab stores its index as ActiveTabWetterJahr and reloads that year with the active month; any
    ''' failure is shown in a message box.
    ''' </summary>
    Private Sub TabWetterJahr_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabWetterJahr.SelectedIndexChanged
        Try
            Label1.Text = TabWetterJahr.SelectedTab.Text
            If TabWetterJahr.SelectedTab.Text = "Alle" Then
                GetWetter(AktuellesJahrWetter, AktuellerMonatWetter, False)
                Label2.Text = CStr(AktuellesJahrWetter)
                Label3.Text = CStr(Monat)
                Daten_Anzeigen()
                Exit Sub
            End If
            ClickID = TabWetterJahr.SelectedIndex
            AktuellesJahrWetter = CInt(TabWetterJahr.SelectedTab.Text)
            ' Stores the tab index, not the year, because TabsEinlesen restores the selection by
            ' index.
            SQLStr = "UPDATE Einstellungen SET ActiveTabWetterJahr= '" & CStr(ClickID) & "'"

            execNQuery(SQLStr)
            Label2.Text = CStr(AktuellesJahrWetter)
            Label3.Text = CStr(AktivTabulatorMonatWetter)

            Daten_Anzeigen()
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' The "Ganzes Jahr" tab reloads without saving; any other tab makes its 1-based month active,
    ''' e.g. the third tab (index 2) gives month 3, stores it and reloads. Exceptions here are
    ''' swallowed silently.
    ''' </summary>
    Private Sub TabWetterMonate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabWetterMonate.SelectedIndexChanged
        Try
            If TabWetterMonate.SelectedTab.Text = "Ganzes Jahr" Then
                GetWetter(AktuellesJahrWetter, AktuellerMonatWetter, False)
                Label2.Text = CStr(AktuellesJahrWetter)
                Label3.Text = CStr(Monat)
                Daten_Anzeigen()
                Exit Sub
            End If
            AktivTabulatorMonatWetter = TabWetterMonate.SelectedIndex + 1
            SQLStr = "UPDATE Einstellungen SET ActiveTabWetterMonat= '" & CStr(AktivTabulatorMonatWetter) & "'"

            execNQuery(SQLStr)

            Label2.Text = CStr(AktuellesJahrWetter)
            Label3.Text = CStr(AktivTabulatorMonatWetter)
            Daten_Anzeigen()
        Catch ex As Exception

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Needs a current grid row. The ID comes from hidden cell 0, the confirmation text shows cells
    ''' 1 and 2, and only a Yes answer runs the DELETE and reloads the month.
    ''' </summary>
    Private Sub Wetter_löschen()

        ' Die Festlegung der ID

        msgTopp = Terms.GetMessage("msgpositioncancel")
        msg = Terms.GetMessage("msgposistionwaehlen")

        If DGVWetter.CurrentRow Is Nothing Then Exit Sub
        ClickID = DGVWetter.CurrentRow.Cells(0).Value.ToString
        SQL = "DELETE FROM Wetter WHERE ID = " & ClickID

        'gibt die entsprechenden ausgewählten Elemente
        msg = Terms.GetTerm("datensatzloeschen") & ControlChars.Lf & _
              ControlChars.Lf & _
              DGVWetter.CurrentRow.Cells(1).Value.ToString & ControlChars.Lf & _
               DGVWetter.CurrentRow.Cells(2).Value.ToString & ControlChars.Lf

        If MessageBox.Show(msg, _
                           msgTopp, MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            execNQuery(SQL)
            Daten_Anzeigen()
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Remembers the clicked record's ID and row index and enables the delete button.
    ''' </summary>
    Private Sub DGVWetter_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVWetter.CellClick
        ClickID = DGVWetter.CurrentRow.Cells(0).Value.ToString
        txtID.Text = ClickID
        Control_Delete_Button(True)
        RowID = DGVWetter.CurrentRow.Index
    End Sub

    ''' <summary>
    ''' Also fires for each MoveNext in CreateData_Wetter, so txtID ends on the last record's ID;
    ''' when reading the current ID fails, e.g. with no current row, ClickID falls back to 1.
    ''' </summary>
    Private Sub BindingSourceWetter_PositionChanged(sender As Object, e As EventArgs) Handles BindingSourceWetter.PositionChanged
        Try
            ClickID = BindingSourceWetter.Current("ID")
        Catch ex As Exception
            ClickID = 1
        End Try

        txtID.Text = ClickID
    End Sub

#Region "Documentation"

    ''' <summary>
    ''' Only these exact culture names set the labels. Any other name leaves the var_ values
    ''' as they were.
    ''' </summary>
    Private Sub Get_Wetterbezeichnung(ByVal LAngu As String)
        ' Called once from Load with the culture name; the values become column headers in
        ' CreateData_Wetter.
        Select Case LAngu
            Case "de-DE"
                var_Wind = "Wind"
                var_Windrichtung = "Windrichtung"
                var_Windstaerke = "Windstärke"
                var_Niederschlag = "Niederschläge"
                var_Sternzeichen = "Sternzeichen"
                var_Mondphasen = "Mondphasen"
                var_Elemente = "Elemente"
                var_Hygrometer = "Hygrometer"
                var_Barometer = "Barometer"
                var_Temperatur = "Temperatur"
                var_TemperaturVon = "Temperatur von "
                var_TemperaturBis = "Temperatur bis "
            Case "en-EN", "en-US", "en-GB"
                var_Wind = "Wind"
                var_Windrichtung = "Wind direction"
                var_Windstaerke = "Wind strength"
                var_Niederschlag = "rainfall"
                var_Sternzeichen = "signs of the zodiac"
                var_Mondphasen = "moon phases"
                var_Elemente = "elements"
                var_Hygrometer = "hygrometer"
                var_Barometer = "barometer"
                var_Temperatur = "temperature"
                var_TemperaturVon = "temperature of "
                var_TemperaturBis = "temperature to "

            Case "cz-CZ", "cs-CZ"
                var_Wind = "Wind"
                var_Windrichtung = "směr větru"
                var_Windstaerke = "Síla větru"
                var_Niederschlag = "Dešťové srážky"
                var_Sternzeichen = "Přihlásit"
                var_Mondphasen = "měsíčními fázemi"
                var_Elemente = "Elements"
                var_Hygrometer = "vlhkoměr"
                var_Barometer = "barometr"
                var_Temperatur = "teplota"
                var_TemperaturVon = "teplota od "
                var_TemperaturBis = "teplota do "
        End Select
    End Sub
#End Region

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("wetter.htm")
    End Sub

    ''' <summary>
    ''' F1 opens the same help topic as the Help button; the arrow-key checks only reset the local
    ''' KeyCode copy.
    ''' </summary>
    Private Sub frmWetter_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Integer division by &H10000 moves the modifier bits down, e.g. Shift+F1 has KeyData
        ' Keys.Shift Or Keys.F1 and gives 1.
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.Up Then KeyCode = 0
        If KeyCode = System.Windows.Forms.Keys.Down Then KeyCode = 0

        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("wetter.htm")
        End If

    End Sub

    ''' <summary>
    ''' InitializeComponent creates the designer's controls, which everything else in the form uses.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub


    ''' <summary>
    ''' Saves the grid layout to the file CreateData_Wetter reads and closes the shared connection.
    ''' With a window handle, BeginInvoke queues Dispose to run after the closing event returns;
    ''' without one the form is disposed at once.
    ''' </summary>
    Private Sub frmWetter_FormClosing(ByVal sender As Object,
                                      ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                      Handles Me.FormClosing
        myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory & "tableWetter.xml")
        CloseMyConnect()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
End Class
