' Shows, edits, adds, deletes and prints appointments from the Termine table, with a filter for
' all, done or open ones. Anzeigemodus_ausführen loads the filtered rows into BSTermine, which
' feeds the bound text fields, then copies each row into mDT; mDV over mDT feeds the grid, and mCM
' tracks the grid's current row. A grid selection change pushes that row's values into the
' priority buttons and text fields through Zeileabfragen. Every write builds an SQL string in the
' shared SQL variable, runs it, reloads the open appointments and, where it can, selects the
' edited row again by ID. NEU decides whether saving inserts or updates, and whether checkbox and
' priority clicks write at once.
Imports System.Data.OleDb

Public Class frmTermine

    Dim conn As OleDbConnection = New OleDbConnection(mCnnStr)
    ''' <summary>
    ''' Recreated on every reload; it is only used to fill the DataSet there.
    ''' </summary>
    Dim la As OleDbDataAdapter = Nothing
    ''' <summary>
    ''' Adapter for the Stockkarten table, set by FillStock; it supplies the colony list for the
    ''' combo box.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    ''' <summary>
    ''' True from NeuenTermin_Anlegen until the insert in Speichern_Termin. While it is True, the
    ''' checkbox and priority clicks only change the controls and write nothing.
    ''' </summary>
    Private NEU As Boolean
    ''' <summary>
    ''' Current priority 0 to 3. It is taken from the selected row or from the radio buttons, and it
    ''' is written by the insert and both updates.
    ''' </summary>
    Private Priorität As Int16 = 0
    ''' <summary>
    ''' Read from the registry on load. Anzeigemodus_ausführen has a parameter of the same name, so
    ''' that method never touches this field.
    ''' </summary>
    Private Anzeigemodus As Int16 = 1
    Private WithEvents mDV As DataView
    Private WithEvents mCM As CurrencyManager
    ''' <summary>
    ''' Item array of the grid's current row, refreshed on every mCM position change; after a header
    ''' sort it is used to find that row again.
    ''' </summary>
    Private mCurrentRow() As Object
    ''' <summary>
    ''' Display copy built on every reload; the grid shows it through mDV, not BSTermine.
    ''' </summary>
    Private WithEvents mDT As DataTable
    Private myDGVSettings As clsDGVSettings

    Private Sub frmTermine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before any load, because the copy loop in Anzeigemodus_ausführen reads the
        ' Beutenkennung column.
        Neues_Feld_in_Tabelle_Termine()
        ' Created before the first load because Grid_einrichten, called at the end of every load,
        ' reads the saved layout through it.
        myDGVSettings = New clsDGVSettings(DGVTermine)
        Call Form_in_Form_bringen(Me)
        Call Anzeigemodus_ausführen(1)
        Try
            ' If the read or the conversion to a number fails, the catch falls back to mode 1.
            Anzeigemodus = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0", "Anzeige-Termine\Anzeigemodus", "True")
        Catch ex As Exception
            Anzeigemodus = 1
        End Try
        Call Anzeigemodus_ausführen(3)
        ' Bindings are added after BSTermine already has a data source, so the bound column names
        ' exist.
        Call Daten_Anbinden_Textfelder()
        Call DataGrid_einrichten_ohne_Farben(DGVTermine, 20, 20)
        ' Today's date as text; NeuenTermin_Anlegen uses it as the default date of a new
        ' appointment.
        Datum = CStr(Today)
        Call Control_Settings()
        Call Combo_Einlesen_Völker()
        ' Called again here because the grid headers copy label texts, which are only localized
        ' once Control_Settings has run Set_Labels.
        Call Grid_einrichten()
        Call Set_Toolbar_Tooltipps()
    End Sub
    Private Sub Neues_Feld_in_Tabelle_Termine()
        '*******************************************************************************************
        'neues Feld in die Tabelle Termine einfügen, wenn es nicht schon vorhanden ist!
        '*****************************************************************************************
        If dbFieldExists("Termine", "Beutenkennung") = False Then
            ' The existence check keeps this ALTER from running twice; the column is a nullable
            ' fixed-width text of 35 characters.
            SQL = "ALTER TABLE Termine ADD COLUMN Beutenkennung Char(35) NULL"
            execNQuery(SQL)
        End If
        '*****************************************************************
    End Sub
    ''' <summary>
    ''' One handler for every toolbar button, dispatched on the control's Name, so renaming a button
    ''' silently drops its case.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSExit.Click, TSCancel.Click, TSArbeitsplan.Click, TSBack.Click, TSEinstellung.Click, TSFirst.Click, TSHelp.Click, TSLast.Click, TSNext.Click, TSPrint.Click
        Select Case sender.name

            Case "TSNeu"
                Call NeuenTermin_Anlegen()

            Case "TSSave"
                Call Speichern_Termin()

            Case "TSCancel"
                Call Termin_löschen()

            Case "TSPrint"
                Call Drucken_Termine()

            Case "TSArbeitsplan"
                frmTerminArbeitsplan.ShowDialog()

            Case "TSFirst"
                ' Moves the grid's current row, which raises PositionChanged and refreshes
                ' mCurrentRow.
                mCM.Position = 0

            Case "TSBack"
                ' Sends an arrow key to whichever control has focus, so it only steps through the
                ' grid when the grid is focused.
                SendKeys.Send("{Up}")

            Case "TSNext"
                SendKeys.Send("{Down}")

            Case "TSLast"
                ' Count is one past the last index; the CurrencyManager clamps it to the last row.
                ' Both lists have the same count because mDT copies every BSTermine row.
                mCM.Position = BSTermine.Count

            Case "TSEinstellung"
                frmEinstellungen.Show()

            Case "TSHelp"
                Call Hilfe_aufrufen()

            Case "TSExit"
                Me.Close()

        End Select
    End Sub
    Private Sub Set_Toolbar_Tooltipps()
        ' Each tooltip is ToolInfo plus the localized tip, followed by a line break and a space.
        TSNeu.ToolTipText = ToolInfo & GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSave.Text = GetTerm("save")
        TSCancel.ToolTipText = ToolInfo & GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = GetTerm("delete")
        TSPrint.ToolTipText = ToolInfo & GetTerm("print") & vbLf & " "
        TSPrint.Text = GetTerm("print")
        ' Combines the localized print caption with the term for appointments.
        PrintTermin.ToolTipText = ToolInfo & TSPrint.Text & " " & GetTerm("termine") & vbLf & " "
        PrintTermin.Text = GetTerm("termine")
        TSArbeitsplan.ToolTipText = ToolInfo & GetTerm("arbeitsplan") & vbLf & " "
        TSArbeitsplan.Text = GetTerm("arbeitsplan")
        TSFirst.ToolTipText = ToolInfo & GetTerm("tippFirst") & vbLf & " "
        TSFirst.Text = GetTerm("first")
        TSBack.ToolTipText = ToolInfo & GetTerm("tippBack") & vbLf & " "
        TSBack.Text = GetTerm("Back")
        TSNext.ToolTipText = ToolInfo & GetTerm("tippNext") & vbLf & " "
        TSNext.Text = GetTerm("Next")
        TSLast.ToolTipText = ToolInfo & GetTerm("tippLast") & vbLf & " "
        TSLast.Text = GetTerm("Last")
        TSEinstellung.ToolTipText = ToolInfo & GetTerm("optionen") & vbLf & " "
        TSEinstellung.Text = GetTerm("optionen")
        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")
    End Sub
    Private Sub Control_Neu_Button(ByVal modi As Boolean)
        TSNeu.Enabled = modi
    End Sub
    Private Sub Control_Delete_Button(ByVal modi As Boolean)
        TSCancel.Enabled = modi
    End Sub
    Private Sub Control_Save_Button(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub
    Private Sub btnTermineAlle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTermineAlle.Click
        Call Anzeigemodus_ausführen(1)
    End Sub
    Private Sub btnTermineErledigt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTermineErledigt.Click
        Call Anzeigemodus_ausführen(2)
    End Sub
    Private Sub btnTermineAktuell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTermineAktuell.Click
        Call Anzeigemodus_ausführen(3)
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call Anzeigemodus_ausführen(3)
    End Sub
    Private Sub radioSort1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call Anzeigemodus_ausführen(3)
    End Sub
    ''' <summary>
    ''' Modes: 1 = all appointments, 2 = done only, 3 = open only. Any other value leaves SQL
    ''' holding whatever query it held last.
    ''' </summary>
    Public Sub Anzeigemodus_ausführen(ByVal Anzeigemodus As Byte)
        Select Case Anzeigemodus
            Case 1
                SQL = "select * from Termine"

            Case 2
                SQL = "select * from Termine WHERE erledigt=True"

            Case 3
                SQL = "select * from Termine WHERE erledigt=False"

        End Select
        '***********************************************************************************
        la = New OleDbDataAdapter(SQL, mCnn)
        ' Opened by hand and closed in Finally, so the connection is released even when Fill
        ' throws.
        mCnn.Open()
        Dim dt As DataTable
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Termine")
        Finally
            mCnn.Close()
        End Try
        dt = ds.Tables("Termine")
        BSTermine.Position = 0 ' Mono: hinter dem Ende der neuen, kürzeren Liste wirft das Neubinden
        BSTermine.DataSource = dt
        BSTermine.MoveFirst()
        ' Stores the mode of every reload, so the last filter used is what ends up in the
        ' registry.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0", "Anzeige-Termine\Anzeigemodus", Anzeigemodus)
        '**************************************************************************************
        Dim anzahl As Int32
        Dim dr As DataRow
        Dim counter As Integer
        ' The copy walks BSTermine from MoveFirst with MoveNext and reads Current each time.
        ' Afterwards BSTermine stands on its last row, and so do the bound text fields.
        anzahl = BSTermine.Count()
        mDT = New System.Data.DataTable
        With mDT
            .Columns.Add("ID", GetType(System.Int32))
            .Columns.Add("Datum", GetType(System.DateTime))
            .Columns.Add("Termin", GetType(DateTime))
            .Columns.Add("Uhrzeit", GetType(String))
            .Columns.Add("Beutenkennung", GetType(String))
            .Columns.Add("VolkID", GetType(String))
            .Columns.Add("Priorität", GetType(String))
            .Columns.Add("Tätigkeit", GetType(String))
            .Columns.Add("Ort", GetType(String))
            .Columns.Add("erledigt", GetType(Boolean))
            ' With three result rows, counter runs from 1 to 3 and copies them in query order;
            ' with an empty result the loop does not run and the grid stays empty.
            For counter = 1 To anzahl
                dr = .NewRow
                dr("ID") = BSTermine.Current("ID")
                If Not IsDBNull(BSTermine.Current("Datum")) Then _
                  dr("Datum") = CStr(BSTermine.Current("Datum"))
                If Not IsDBNull(BSTermine.Current("Termin")) Then _
                   dr("Termin") = CStr(BSTermine.Current("Termin"))
                If Not IsDBNull(BSTermine.Current("VolkID")) Then _
                   dr("VolkID") = CStr(BSTermine.Current("VolkID"))
                If Not IsDBNull(BSTermine.Current("Priorität")) Then _
                   dr("Priorität") = CStr(BSTermine.Current("Priorität"))
                If Not IsDBNull(BSTermine.Current("Beutenkennung")) Then _
                    dr("Beutenkennung") = CStr(BSTermine.Current("Beutenkennung"))
                If Not IsDBNull(BSTermine.Current("Uhrzeit")) Then _
                     dr("Uhrzeit") = CStr(BSTermine.Current("Uhrzeit"))
                If Not IsDBNull(BSTermine.Current("Tätigkeit")) Then _
                     dr("Tätigkeit") = CStr(BSTermine.Current("Tätigkeit"))
                If Not IsDBNull(BSTermine.Current("Ort")) Then _
                  dr("Ort") = CStr(BSTermine.Current("Ort"))
                If Not IsDBNull(BSTermine.Current("erledigt")) Then _
                  dr("erledigt") = CStr(BSTermine.Current("erledigt"))
                .Rows.Add(dr)
                BSTermine.MoveNext()

            Next
            ' Marks the copied rows as unchanged, so they carry no pending edits.
            .AcceptChanges()
        End With
        ' Binding  data
        ' Create a new DataView object that binds to the data table.
        mDV = New System.Data.DataView(mDT)

        ' To determine the data table rows that the
        ' currency manager manages (the available list 
        ' of items), create a CurrencyManager object. 
        mCM = CType(Me.BindingContext(mDV), CurrencyManager)

        ' The sort string is the bare name "Termin". A header click replaces it with a bracketed
        ' form, which DGVTermine_Sorted compares against.
        mDV.Sort = mDT.Columns("Termin").ColumnName
        DGVTermine.DataSource = mDV
        ' Das Neubinden erzeugt die Spalten neu, daher nach jedem Laden einrichten
        Call Grid_einrichten()
        Call GridZeilenFarbigmachen()

    End Sub
    ''' <summary>
    ''' Hides ID, VolkID and Datum and orders the visible columns as Beutenkennung, Termin, Uhrzeit,
    ''' Tätigkeit, Ort. It must run after every rebind because rebinding recreates the columns.
    ''' </summary>
    Private Sub Grid_einrichten()
        '
        ' Now adjust DataGridView style and column names
        With DGVTermine

            .Columns("ID").Visible = False
            .Columns("VolkID").Visible = False

            .Columns("erledigt").Width = 50
            ' Headers copy the label texts, so they follow the language set in Set_Labels.
            .Columns("erledigt").HeaderText = chkerledigt.Text
            .Columns("Datum").Visible = False
            .Columns("Termin").DisplayIndex = 1
            .Columns("Termin").Width = 80
            .Columns("Termin").HeaderText = lblTermin.Text
            .Columns("Termin").ValueType = GetType(Date)
            .Columns("Uhrzeit").DisplayIndex = 2
            .Columns("Uhrzeit").Width = 80
            .Columns("Uhrzeit").HeaderText = lblUhrzeit.Text
            .Columns("Beutenkennung").DisplayIndex = 0
            .Columns("Beutenkennung").Width = 100
            .Columns("Beutenkennung").HeaderText = GetTerm("Beutenkennung")
            .Columns("Tätigkeit").DisplayIndex = 5
            .Columns("Tätigkeit").Width = 200
            .Columns("Tätigkeit").HeaderText = lblTätigkeit.Text
            .Columns("Ort").DisplayIndex = 6
            .Columns("Ort").Width = 150
            .Columns("Ort").HeaderText = lblOrt.Text

            .RowsDefaultCellStyle.SelectionForeColor = System.Drawing.Color.Transparent
            .RowsDefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black

        End With
        ' The user's saved layout is applied last, so it overrides the widths and order set above.
        myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory & "tableTermine.xml")
    End Sub
    Private Sub DGVTermine_Sorted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGVTermine.Sorted
        Dim foundIndex As Integer
        Try
            ' A header sort sets Sort to the bracketed column name, with " DESC" added for
            ' descending order. The first two cases therefore match only an ascending sort on the
            ' first column (ID) or the second (Datum).
            Select Case mDV.Sort
                Case String.Concat("[", mDT.Columns(0).ColumnName, "]")
                    ' DataView.Find searches on the sort key, so this case looks the row up by its
                    ' stored value directly.
                    foundIndex = mDV.Find(mCurrentRow(0))
                Case String.Concat("[", mDT.Columns(1).ColumnName, "]")
                    foundIndex = mDV.Find(mCurrentRow(1))
                Case Else
                    ' Any other sort falls back to searching by ID. If a lookup throws, the catch
                    ' leaves the position unchanged.
                    foundIndex = Zeile_mit_ID(mDV, mCurrentRow(0), mCM.Position)
            End Select
            mCM.Position = foundIndex
        Catch ex As Exception
        End Try
    End Sub
    Private Sub mCM_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mCM.PositionChanged
        ' Position is -1 when the list is empty; then no row is snapshotted.
        If mCM.Position > -1 Then
            Label1.Text = CStr(mCM.Position)
            Dim CurrView As DataRowView
            CurrView = CType(mCM.Current, DataRowView)
            mCurrentRow = CurrView.Row.ItemArray
        End If
    End Sub
    Private Sub Combo_Einlesen_Völker()

        Dim i As Int16
        Dim y As Int16

        ' No ID or click filter and Alle False; the stock rows come back through
        ' BindingSourceStock.
        Call FillStock("Stockkarten", "", "", False)

        y = BindingSourceStock.Count
        BindingSourceStock.MoveFirst()

        For i = 1 To y
            ' Items read "VolkID  - Beutenkennung". Speichern_Termin cuts the VolkID back out of
            ' this text.
            ComboBoxVolk.Items.Add(BindingSourceStock.Current("Volkid") & "  - " & BindingSourceStock.Current("Beutenkennung"))
            BindingSourceStock.MoveNext()
        Next i
        ' The combo is only shown while a new appointment is being entered; editing shows the
        ' bound text box instead.
        ComboBoxVolk.Visible = False
        txtVolkBeutenennung.Visible = True

    End Sub
    Private Sub FillStock(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' Concurrency on the adapter compares all searchable values.
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, System.Data.ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' If FillTable reports failure, BindingSourceStock keeps its previous data source.
        If mTA.FillTable Then
            BindingSourceStock.DataSource = mTA.BindingSource
        End If
    End Sub
    Private Sub GridZeilenFarbigmachen()
        Try
            Dim i As Int16
            Dim prio As String

            For i = 0 To DGVTermine.RowCount - 1
                ' An empty or null priority cell throws here; the catch then stops the loop, and
                ' later rows keep their colors.
                prio = CInt(DGVTermine.Rows(i).Cells("Priorität").Value.ToString)
                ' 3 is red, 2 orange, 1 yellow, 0 lime; any other value leaves the row's color as
                ' it was.
                Select Case prio
                    Case "3"
                        DGVTermine.Rows(CInt(i)).DefaultCellStyle.BackColor = System.Drawing.Color.Red
                    Case "2"
                        DGVTermine.Rows(CInt(i)).DefaultCellStyle.BackColor = System.Drawing.Color.Orange
                    Case "1"
                        DGVTermine.Rows(CInt(i)).DefaultCellStyle.BackColor = System.Drawing.Color.Yellow
                    Case "0"
                        DGVTermine.Rows(CInt(i)).DefaultCellStyle.BackColor = System.Drawing.Color.Lime
                End Select
            Next i
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Clears the entry fields and shows the colony combo. Nothing is stored until Speichern_Termin
    ''' runs.
    ''' </summary>
    Private Sub NeuenTermin_Anlegen()
        txtTätigkeit.Text = ""
        txtOrt.Text = ""
        txtDatum.Text = Datum
        txtUhrzeit.Text = "00:00"
        ComboBoxVolk.Text = "0"
        ' Only sets the field; the grid keeps its current filter.
        Anzeigemodus = 3
        ComboBoxVolk.Visible = True
        txtVolkBeutenennung.Visible = False
        NEU = True
    End Sub
    Private Sub MonthCalendar1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        ' Sets the picker's date directly; Mono's DateTimePicker parses Text only in its current format.
        txtTermin.Value = MonthCalendar1.SelectionEnd.Date
    End Sub
    Private Sub Control_Settings()
        '************************************************************************************
        Me.Text = GetMenuCaption("mnutermine")
        '*************************************************************************************
        ' dem Form die Breite und Höhe des mainforms zuordnen
        Me.Width = frmMain.Width
        ' Takes the main form's size and position, so this form covers it.
        Me.Height = frmMain.Height
        Me.Top = frmMain.Top
        Me.Left = frmMain.Left
        Call Set_Labels()
        ' Save stays disabled until the Tätigkeit text changes.
        Call Control_Save_Button(False)
    End Sub
    Private Sub Daten_Anbinden_Textfelder()
        ' All bindings point at BSTermine, the query table, not at mDV. A reload swaps the data
        ' source underneath them.
        txtTätigkeit.DataBindings.Add("Text", BSTermine, "Tätigkeit")
        txtOrt.DataBindings.Add("Text", BSTermine, "Ort")
        txtUhrzeit.DataBindings.Add("Text", BSTermine, "Uhrzeit")
        txtDatum.DataBindings.Add("Text", BSTermine, "datum")
        txtTermin.DataBindings.Add("Text", BSTermine, "Termin")
        txtPrio.DataBindings.Add("Text", BSTermine, "Priorität")
        txtVolkBeutenennung.DataBindings.Add("Text", BSTermine, "Beutenkennung")
        ' erinnern is bound here but not copied into mDT, so the grid never shows it.
        chkerinnern.DataBindings.Add("Checked", BSTermine, "erinnern")
        chkerledigt.DataBindings.Add("Checked", BSTermine, "erledigt")
    End Sub
    Private Sub Set_Labels()
        lblTätigkeit.Text = GetTerm("taetigkeit")
        lblDatum.Text = GetTerm("datum")
        lblTermin.Text = GetTerm("termin")
        lblPriorität.Text = GetTerm("prioritaet")
        lblVolk.Text = GetTerm("bienenvolk")
        lblOrt.Text = GetTerm("ort")
        lblUhrzeit.Text = GetTerm("uhrzeit")
        lblAnzeigemodus.Text = GetTerm("anzeigeoption")
        lblZeitIst.Text = GetTerm("zeitsoll")
        lblZeitSoll.Text = GetTerm("zeitist")
        btnTermineAktuell.Text = GetTerm("terminaktuell")
        btnTermineAlle.Text = GetTerm("terminalle")
        btnTermineErledigt.Text = GetTerm("terminerledigt")
        chkerledigt.Text = GetTerm("erledigt")
    End Sub
    Private Sub Speichern_Termin()
        If NEU = False Then
            Call Update_Termine()
        Else
            ' Empty text fields are stored as "?" in a new appointment.
            If txtTätigkeit.Text = "" Then
                txtTätigkeit.Text = "?"
            End If
            If txtUhrzeit.Text = "" Then
                txtUhrzeit.Text = "?"
            End If
            If txtOrt.Text = "" Then
                txtOrt.Text = "?"
            End If
            ' Takes the first two characters as the VolkID: "12  - A3" gives "12", but "5  - A3"
            ' gives "5 " with a trailing space.
            Dim strVolkID As String = Mid(ComboBoxVolk.Text, 1, 2)
            ' Sets MyNewID, which the insert uses as the key and the lines after it use to select
            ' the new row.
            Call Make_My_New_Id()
            ' Every value is quoted as text. The date is cut to 10 characters, Beutenkennung takes
            ' the whole combo text, and the checkboxes contribute their CheckState number (0
            ' unchecked, 1 checked, 2 indeterminate).
            SQL = "INSERT INTO Termine(ID,VolkID,Datum,Termin,Uhrzeit,Tätigkeit,Priorität,ZeitSoll,ZeitIst,Ort,Beutenkennung,erinnern,erledigt) VALUES ('" & _
                  MyNewID & "', '" & Hochkomma(strVolkID) & "', '" & Mid(txtDatum.Text, 1, 10) & "', '" & txtTermin.Text & "', '" & Hochkomma(txtUhrzeit.Text) & "', '" & _
                  Hochkomma(txtTätigkeit.Text) & "', '" & Priorität & "', '" & Hochkomma(txtZeitSoll.Text) & "', '" & Hochkomma(txtZeitIst.Text) & "', '" & Hochkomma(txtOrt.Text) & "', '" & Hochkomma(ComboBoxVolk.Text) & "', '" & chkerinnern.CheckState & "', '" & chkerledigt.CheckState & "')"
            Call execNQuery(SQL)
            NEU = False
            ' Reloads the open appointments, then moves BSTermine, and with it the bound fields,
            ' to the new ID; the grid position is not set here.
            Call Anzeigemodus_ausführen(3)
            BSTermine.Position = BSTermine.Find("ID", MyNewID)
            Call Control_Save_Button(False)
            ComboBoxVolk.Visible = False
            txtVolkBeutenennung.Visible = True
        End If
    End Sub
    Private Sub chkerledigt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkerledigt.Click
        ' Resets the held priority to 0; it reaches the database only with the next full update or
        ' insert.
        Priorität = 0
        ' For an existing appointment only erledigt is written. For a new one the value waits for
        ' the insert.
        If NEU = False Then Call Update_Termine_erledigt()
    End Sub
    Private Sub chkerinnern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkerinnern.Click
        ' Clicking the reminder box of an existing appointment writes the whole form back at once.
        If NEU = False Then Call Update_Termine()
    End Sub
    Private Sub Update_Termine()
        If DGVTermine.CurrentRow Is Nothing Then Exit Sub ' an empty list has no selected appointment to update

        ' Beim Bearbeiten ist die Combo verborgen; das Volk bleibt das des gewählten Termins
        Dim strVolkID As String = DGVTermine.CurrentRow.Cells("VolkID").Value.ToString

        ' Held in the shared ClickID and used in the WHERE clause.
        ClickID = CInt(DGVTermine.CurrentRow.Cells("ID").Value.ToString)

        ' An empty VolkID cell is stored as "0".
        If strVolkID = "" Then strVolkID = "0"
        ' Writes every field from the controls, with the priority from the Priorität field, not
        ' from the grid cell.
        SQL = "UPDATE Termine SET VolkID= '" & Hochkomma(strVolkID) & "',Datum = '" & txtDatum.Text & "', Termin= '" & txtTermin.Text & "', Uhrzeit= '" & Hochkomma(txtUhrzeit.Text) & _
             "',Priorität= '" & Priorität & "',ZeitSoll= '" & Hochkomma(txtZeitSoll.Text) & "',ZeitIst= '" & Hochkomma(txtZeitIst.Text) & "',Ort= '" & Hochkomma(txtOrt.Text) & _
             "',Beutenkennung= '" & Hochkomma(txtVolkBeutenennung.Text) & "',Tätigkeit= '" & Hochkomma(txtTätigkeit.Text) & "',erinnern = '" & chkerinnern.CheckState & _
             "',erledigt = '" & chkerledigt.CheckState & "' WHERE ID = " & ClickID

        Call execNQuery(SQL)
        Dim Bearbeitet As Integer = ClickID ' das Neuladen wählt die erste Zeile des Rasters und setzt ClickID auf sie
        Call Anzeigemodus_ausführen(3)
        ComboBoxVolk.Visible = False
        txtVolkBeutenennung.Visible = True
        NEU = False
        ' BSTermine and mCM are set separately because they are different lists: BSTermine is in
        ' query order and mDV is sorted by Termin. If the row left the open list, both lookups
        ' return -1 and the managers land on the first row.
        BSTermine.Position = BSTermine.Find("ID", Bearbeitet)
        mCM.Position = mDV.Cast(Of DataRowView).ToList().FindIndex(Function(r) r("ID") = Bearbeitet) ' das Raster zeigt mDV
    End Sub
    ''' <summary>
    ''' Writes only erledigt and reloads the open list, so a row just marked done drops out of the
    ''' grid. Any error, such as having no current row, is swallowed.
    ''' </summary>
    Private Sub Update_Termine_erledigt()
        Try
            ClickID = CInt(DGVTermine.CurrentRow.Cells("ID").Value.ToString)
            SQL = "UPDATE Termine SET erledigt= '" & chkerledigt.CheckState & "' WHERE ID = " & ClickID
            Call execNQuery(SQL)
            Call Anzeigemodus_ausführen(3)
            NEU = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes only the priority of the current grid row, then reloads and selects that row again in
    ''' both lists.
    ''' </summary>
    Private Sub Update_Termine_Priorität()
        Try
            ClickID = CInt(DGVTermine.CurrentRow.Cells("ID").Value.ToString)
            SQL = "UPDATE Termine SET Priorität= '" & Priorität & "' WHERE ID = " & ClickID
            Call execNQuery(SQL)
            Dim Bearbeitet As Integer = ClickID ' das Neuladen wählt die erste Zeile des Rasters und setzt ClickID auf sie
            Call Anzeigemodus_ausführen(3)
            NEU = False
            BSTermine.Position = BSTermine.Find("ID", Bearbeitet)
            mCM.Position = mDV.Cast(Of DataRowView).ToList().FindIndex(Function(r) r("ID") = Bearbeitet) ' das Raster zeigt mDV
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Termin_löschen()
        msgTopp = GetMessage("msgpositioncancel")
        msg = GetMessage("msgposistionwaehlen")
        ' With no current row, MerkID becomes 0, which is handled the same as an ID of 0 below.
        If DGVTermine.CurrentRow Is Nothing Then MerkID = 0 Else MerkID = CInt(DGVTermine.CurrentRow.Cells("ID").Value.ToString)
        If Val(MerkID) = 0 Then

            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else
            SQL = "DELETE FROM Termine WHERE ID = " & MerkID
            ' The confirmation shows the first 10 characters of Termin, the first 6 of Uhrzeit,
            ' then Beutenkennung, Ort and Tätigkeit.
            msg = GetTerm("datensatzloeschen") & vbLf & lblTermin.Text & vbLf & Mid(DGVTermine.CurrentRow.Cells("Termin").Value.ToString, 1, 10) & " > " & Mid(DGVTermine.CurrentRow.Cells("Uhrzeit").Value.ToString, 1, 6) & vbLf & DGVTermine.CurrentRow.Cells("Beutenkennung").Value.ToString & vbLf & DGVTermine.CurrentRow.Cells("Ort").Value.ToString & vbLf & DGVTermine.CurrentRow.Cells("Tätigkeit").Value.ToString
            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Debug.Print(SQL)
                Call execNQuery(SQL)
            Else
                ' Declining leaves the table and the view untouched.
                Return
            End If
            ' After a delete the view switches to all appointments, whatever filter was active
            ' before.
            Call Anzeigemodus_ausführen(1)
            BSTermine.MoveNext()

        End If
    End Sub
    ''' <summary>
    ''' Each priority button sets the field. For an existing appointment it writes the priority at
    ''' once; for a new one the value waits for the insert.
    ''' </summary>
    Private Sub radioPrio0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio0.Click
        Priorität = 0
        If NEU = False Then
            Call Update_Termine_Priorität()
        End If
    End Sub
    Private Sub radioPrio1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio1.Click
        Priorität = 1
        If NEU = False Then
            Call Update_Termine_Priorität()
        End If
    End Sub
    Private Sub radioPrio2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio2.Click
        Priorität = 2
        If NEU = False Then
            Call Update_Termine_Priorität()
        End If
    End Sub
    Private Sub radioPrio3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio3.Click
        Priorität = 3
        If NEU = False Then
            Call Update_Termine_Priorität()
        End If
    End Sub
    Private Sub txtTätigkeit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTätigkeit.TextChanged
        ' This also fires when Zeileabfragen or a reload sets the text, so selecting a row enables
        ' Save.
        Call Control_Save_Button(True)
    End Sub
    Private Sub DGVTermine_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGVTermine.SelectionChanged
        Try
            ' Setting Checked in code does not raise Click, so syncing the buttons writes nothing
            ' to the database.
            Priorität = CInt(DGVTermine.CurrentRow.Cells("Priorität").Value.ToString)
            Select Case Priorität
                Case 0
                    radioPrio0.Checked = True
                Case 1
                    radioPrio1.Checked = True
                Case 2
                    radioPrio2.Checked = True
                Case 3
                    radioPrio3.Checked = True
            End Select
        Catch ex As Exception
        End Try
        ' Each step has its own Try, so a failure in one still lets the others run.
        Try
            Call Zeileabfragen(DGVTermine.CurrentCell.RowIndex)
        Catch ex As Exception
        End Try
        Try
            Call GridZeilenFarbigmachen()
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Copies the current grid row into the edit controls. Each field is in its own Try, so a null
    ''' cell blanks only that field.
    ''' </summary>
    Private Sub Zeileabfragen(ByVal Zeile As Int32)
        Try
            ClickID = CInt(DGVTermine.CurrentRow.Cells("ID").Value.ToString)
            Priorität = CInt(DGVTermine.CurrentRow.Cells("Priorität").Value.ToString)
            ' Stores the grid position here; Termin_löschen overwrites MerkID with an ID before it
            ' uses it.
            MerkID = mCM.Position
            Try
                txtDatum.Value = DGVTermine.CurrentRow.Cells("Datum").Value ' Mono: Text mit Uhrzeit zeigt das heutige Datum
            Catch ex As Exception
                txtDatum.Text = ""
            End Try
            Try
                txtTätigkeit.Text = DGVTermine.CurrentRow.Cells("Tätigkeit").Value.ToString
            Catch ex As Exception
                txtTätigkeit.Text = ""
            End Try
            Try
                txtVolkBeutenennung.Text = DGVTermine.CurrentRow.Cells("Beutenkennung").Value.ToString
            Catch ex As Exception
                txtVolkBeutenennung.Text = ""
            End Try
            Try
                txtOrt.Text = DGVTermine.CurrentRow.Cells("ort").Value.ToString
            Catch ex As Exception
                txtOrt.Text = ""
            End Try
            Try
                txtTermin.Value = DGVTermine.CurrentRow.Cells("Termin").Value ' Mono: Text mit Uhrzeit zeigt das heutige Datum
            Catch ex As Exception
                txtTermin.Text = ""
            End Try
            Try
                txtUhrzeit.Text = DGVTermine.CurrentRow.Cells("uhrzeit").Value.ToString
            Catch ex As Exception
                txtUhrzeit.Text = ""
            End Try
        Catch ex As Exception
        End Try

    End Sub
    Private Sub Drucken_Termine()
        ' The print settings are shared values that frmDrucken reads, so they must be set before
        ' it is shown.
        DruckAusrichtung = True
        Dim datensatz As String = ""
        SQL = "select * from Termine Order by Datum"
        DruckTabelle = "Termine"
        DruckReport = "Report_Termine1.rdlc"
        frmDrucken.Show()

    End Sub
    Private Sub PrintTermin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintTermin.Click
        Dim Termin = txtTermin.Text
        DruckAusrichtung = True
        Dim datensatz As String = ""
        ' Restricts the report to appointments whose Termin equals the date shown in the picker.
        SQL = "select * from Termine WHERE Termin = " & MyString(Termin)
        DruckTabelle = "Termine"
        DruckReport = "Report_Termine1.rdlc"
        frmDrucken.Show()
    End Sub
    Private Sub Hilfe_aufrufen()
        Call HTMLHelp_ShowTopic("termine.htm")
    End Sub
    Private Sub frmTermine_KeyDown(ByVal eventSender As Object, ByVal _
            eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Only reaches the form when the form receives key events, for example with KeyPreview
        ' set.
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            Call HTMLHelp_ShowTopic("termine.htm")
        End If
    End Sub
    Private Sub frmTermine_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saves the grid layout to the same file Grid_einrichten reads it from.
        myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory() & "tableTermine.xml")
        CloseMyConnect()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
    Private Sub radioPrio0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrio0.CheckedChanged

    End Sub
End Class
