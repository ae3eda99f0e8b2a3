Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Data

Public Class frmMeinBienenjahr
    ''' <summary>
    ''' Wraps the grid's layout settings, which are read from tableMeinBienenjahr.xml on Load and
    ''' written back to the same file in FormClosing.
    ''' </summary>
    Dim myDGVSettings As clsDGVSettings
    ''' <summary>
    ''' Shared by FillMe, GetEinstellungen and GetGeschaeftsjahr, and each call replaces it, so
    ''' after Load it holds the adapter for the Einstellungen table.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    Dim maxbreite As Integer
    Dim la As OleDbDataAdapter = Nothing
    ''' <summary>
    ''' Set by Textfelder_leeren; Neue_Aktion_anlegen reads it to choose between INSERT and UPDATE,
    ''' and both paths reset it to False.
    ''' </summary>
    Dim NEU As Boolean = False
    ' Für das DataView. Es kapselt eine Tabelle gegen Manipulation
    Private WithEvents mDV As DataView
    ' Wir brauchen einen Currency Manager, um unsere Manipulationen am DataView
    ' an Dritte weitergeben zu können.
    Private WithEvents mCm As CurrencyManager
    ' Unsere Basistabelle
    Private WithEvents mDT As DataTable
    ' Wir müssen uns merken, welche Zeile als letzte selektiert wurde.
    Dim mCurrentRow As Object()

    ''' <summary>
    ''' The order matters: Einstellungen must be bound before TabsEinlesen reads ActiveTabHistorie
    ''' from it, TabsEinlesen sets ClickID to the selected year before Historie_laden uses it, and
    ''' Set_Labels needs the grid columns that Historie_laden creates.
    ''' </summary>
    Private Sub frmMeinBienenjahr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myDGVSettings = New clsDGVSettings(DGVHistorie)
        FillMe("MyAdress", "", ClickID, False)

        Control_Settings()
        GetEinstellungen("Einstellungen", "", "", False)
        TabsEinlesen()

        Historie_laden("", ClickID)
        Set_Labels()
        DataGrid_einrichten(DGVHistorie, 30, 40)
        myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory() & "tableMeinBienenjahr.xml")
        Set_Toolbar_Tooltipps()
    End Sub
    ''' <summary>
    ''' Places the grid 5 pixels below the toolbar and tab control, and disables Delete and Save
    ''' until a grid cell is clicked or New is pressed.
    ''' </summary>
    Private Sub Control_Settings()
        Me.Text = GetMenuCaption("mnumeinbienenjahr")
        Form_in_Form_bringen(Me)
        TabControl1.Top = 60
        DGVHistorie.Top = TStrip1.Top + TStrip1.Height + TabControl1.Height + 5
        Control_Delete_Button(False)
        Control_Save_Button(False)

    End Sub


    ''' <summary>
    ''' One handler serves every toolbar button and dispatches on the sender's Name through late
    ''' binding. Back and Next send arrow keys to the focused control instead of moving mCm
    ''' directly.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSSave.Click, TSNeu.Click, TSHelp.Click, TSExit.Click, TSPrint.Click, TSLast.Click, TSNext.Click, TSFirst.Click, TSBack.Click, TSHistorie.Click, TSCancel.Click
        Select Case sender.name
            Case "TSNeu"
                Textfelder_leeren()
            Case "TSSave"
                Neue_Aktion_anlegen()
            Case "TSCancel"
                Löschen_Aktion()
            Case "TSPrint"
                Drucken_Historie()
            Case "TSHistorie"
                My.Forms.frmHistorienverwaltung.ShowDialog()
            Case "TSFirst"
                mCm.Position = 0
            Case "TSBack"
                SendKeys.Send("{Up}")
            Case "TSNext"
                SendKeys.Send("{Down}")
            Case "TSLast"
                ' Count is one past the last index. The CurrencyManager clamps a position beyond
                ' the end to the last row, so this selects the last row of the date-sorted view.
                mCm.Position = BSHistorie.Count

            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
                If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
        End Select

    End Sub

    ''' <summary>
    ''' Every button gets its caption and its tooltip from GetTerm. Each tooltip is prefixed with
    ''' ToolInfo and ends with a line feed and a space.
    ''' </summary>
    Private Sub Set_Toolbar_Tooltipps()
        TSNeu.ToolTipText = ToolInfo & GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSave.Text = GetTerm("save")
        TSCancel.ToolTipText = ToolInfo & GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = GetTerm("delete")
        TSPrint.ToolTipText = ToolInfo & GetTerm("print") & vbLf & " "
        TSPrint.Text = GetTerm("print")
        TSHistorie.ToolTipText = ToolInfo & GetTerm("historie") & vbLf & " "
        TSHistorie.Text = GetTerm("historie")
        TSFirst.ToolTipText = ToolInfo & GetTerm("tippFirst") & vbLf & " "
        TSFirst.Text = GetTerm("first")
        TSBack.ToolTipText = ToolInfo & GetTerm("tippBack") & vbLf & " "
        TSBack.Text = GetTerm("Back")
        TSNext.ToolTipText = ToolInfo & GetTerm("tippNext") & vbLf & " "
        TSNext.Text = GetTerm("Next")
        TSLast.ToolTipText = ToolInfo & GetTerm("tippLast") & vbLf & " "
        TSLast.Text = GetTerm("Last")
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
    ''' <summary>
    ''' Builds one tab per year plus "Alle". For example, GJBeginn 2020 and GJahr 2022 give the tabs
    ''' "2020", "2021", "2022" and "Alle" at indexes 0 to 3.
    ''' </summary>
    Private Sub TabsEinlesen()

        ' When the tab control already has pages, they are replaced by a single placeholder page,
        ' which RemoveAt(0) drops after the real tabs have been added.
        If Me.TabControl1.TabCount > 0 Then
            TabControl1.TabPages.Clear()
            TabControl1.TabPages.Add("first")
        End If

        With TabControl1
            Dim jahr As Integer
            'Abhängig ob Geschäftsjahr oder Kalenderjahr
            For jahr = GJBeginn To GJahr
                TabControl1.TabPages.Add(jahr.ToString)
                maxbreite = maxbreite + 100

            Next

            .TabPages.Add("Alle")
        End With
        TabControl1.TabPages.RemoveAt(0)
        ' The stored value is the tab index that TabControl1_SelectedIndexChanged writes.
        ' Assigning it to SelectedIndex raises that event, which reloads the history for that tab.
        AktivTabulatorHistorie = BindingSourceEinstellungen.Current("ActiveTabHistorie")
        'Springen auf letzten aktiven Tab im Formular
        TabControl1.SelectedIndex = AktivTabulatorHistorie
        'ClickID setzen für sortierung alle
        ClickID = TabControl1.SelectedTab.Text
    End Sub

    ''' <summary>
    ''' Follows the same pattern as GetEinstellungen but binds BindingSourceGeschäftsjahr. If
    ''' FillTable reports failure, the binding source keeps its previous data source.
    ''' </summary>
    Private Sub GetGeschaeftsjahr(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BindingSourceGeschäftsjahr.DataSource = mTA.BindingSource
        End If
    End Sub

    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BindingSourceEinstellungen.DataSource = mTA.BindingSource
        End If
    End Sub

    ''' <summary>
    ''' Loads the Historie rows for one year, or all rows when Modus is "Alle" (Jahr is then
    ''' ignored). It copies them field by field into a fresh mDT and binds a Datum-sorted DataView
    ''' of that copy to the grid. Because mDT, mDV and mCm are replaced on every call, callers must
    ''' restore the position afterwards.
    ''' </summary>
    Private Sub Historie_laden(ByVal Modus As String, ByVal Jahr As Integer)
        Dim i As Integer
        Dim MzD As Integer
        Dim mDR As DataRow

        ' Ensures that mCnn is closed before it is opened again below.
        CloseMyConnect()
        If Modus = "Alle" Then
            SQL = "Select *from Historie Order by ID"
        Else
            ' Jahr is compared as a quoted string, matching the string-typed Jahr column used
            ' elsewhere in this form.
            SQL = "select * from Historie Where Jahr = '" & Jahr & "' Order by ID "
        End If
        ' An adapter built from a connection string fills through its own connection, separate
        ' from mCnn.
        la = New OleDbDataAdapter(SQL, mCnnStr)
        ' Copies the query into the shared SQLStr.
        SQLStr = SQL
        mCnn.Open()
        Dim lads As New DataSet
        Try
            la.Fill(lads, "Historie")
        Finally
            mCnn.Close()
        End Try
        Dim all As DataTable = lads.Tables("Historie")
        BSHistorie.DataSource = all
        ' The copy loop below reads BSHistorie.Current, so the binding source must start at the
        ' first row.
        BSHistorie.MoveFirst()

        ' With zero rows the loop is skipped, and the grid shows an empty table that still has all
        ' seven columns.
        MzD = BSHistorie.Count


        ' Neue Tabelle erzeugen
        mDT = New DataTable

        With mDT
            ' Spalten erzeugen bzw zuweisen
            .Columns.Add("ID", GetType(Integer))
            .Columns.Add("VolkID", GetType(String))
            .Columns.Add("Datum", GetType(Date))
            .Columns.Add("Beutenkennung", GetType(String))
            .Columns.Add("Jahr", GetType(String))
            .Columns.Add("Menge", GetType(String))
            .Columns.Add("Ereignis", GetType(String))


            ' Each pass copies the current row and then advances. The loop therefore runs exactly
            ' MzD times and never reads past the end.
            For i = 1 To MzD
                mDR = .NewRow()
                mDR.Item("ID") = BSHistorie.Current("ID")
                mDR.Item("VolkID") = BSHistorie.Current("VolkID")
                mDR.Item("Datum") = BSHistorie.Current("Datum")
                mDR.Item("Beutenkennung") = BSHistorie.Current("Beutenkennung")
                mDR.Item("Jahr") = BSHistorie.Current("Jahr")
                mDR.Item("Menge") = BSHistorie.Current("Menge")
                mDR.Item("Ereignis") = BSHistorie.Current("Ereignis")
                .Rows.Add(mDR)
                BSHistorie.MoveNext()
            Next
            ' Marks the copied rows as unchanged. This table only serves display; all changes go
            ' to the database through SQL statements.
            .AcceptChanges()
        End With
        ' DataView erzeugen und als DataGrid-Datasource benutzen.
        mDV = New DataView(mDT)
        ' Taken from the form's BindingContext for the same DataView the grid is bound to, so grid
        ' selection and mCm.Position move together and PositionChanged follows the grid.
        mCm = CType(Me.BindingContext(mDV), CurrencyManager)

        ' Anzeige nach Datum sortieren
        mDV.Sort = mDT.Columns("Datum").ColumnName

        ' Datagrid-Datasource überschreiben mit SORTIERTER Tabelle!!!
        DGVHistorie.DataSource = mDV

        ' The status text shows how many rows were loaded into BSHistorie.
        ToolStripStatusLabel1.Text = BSHistorie.Count.ToString & " " & GetTerm("datensätze")
    End Sub
    ''' <summary>
    ''' Exceptions are swallowed because CurrentCell can be Nothing while the grid is being rebound
    ''' or is empty.
    ''' </summary>
    Private Sub DGVHistorie_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGVHistorie.SelectionChanged
        Try
            Zeileabfragen(DGVHistorie.CurrentCell.RowIndex)

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' A column-header sort sets mDV.Sort to the bracketed column name. The initial Sort set in
    ''' Historie_laden has no brackets, so it falls to Case Else.
    ''' </summary>
    Private Sub DGV_Sorted(ByVal sender As Object, ByVal e As EventArgs) Handles DGVHistorie.Sorted
        ' Da das Datagrid mit einer SORTIERTEN Tabelle gefüllt ist, müssen wir
        ' uns als erstes ansehen, nach welcher Spalte denn jetzt sortiert wurde.
        Dim index As Integer

        Try
            Select Case mDV.Sort
                Case "[" & mDT.Columns(0).ColumnName & "]"
                    ' mCurrentRow holds the row's values in mDT column order, so index 0 is ID and
                    ' index 1 is VolkID. Find searches the view's sort key and returns the first
                    ' match.
                    index = mDV.Find(mCurrentRow(0))
                Case "[" & mDT.Columns(1).ColumnName & "]"
                    index = mDV.Find(mCurrentRow(1))
                Case Else
                    ' For any other sort column, the row is located by its ID through
                    ' Zeile_mit_ID, which also receives the current position.
                    index = Zeile_mit_ID(mDV, mCurrentRow(0), mCm.Position)
            End Select
            ' Gleichzeitig bewegen wir den Cursor zur letzten selektierten Zeile.
            mCm.Position = index
        Catch exc As Exception
            ' Unbekannte Sortierspalte wird ignoriert
        End Try
    End Sub
    ''' <summary>
    ''' Position is -1 when the view has no rows; only a real position updates Label1 and the
    ''' remembered row.
    ''' </summary>
    Private Sub mCM_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mCm.PositionChanged
        If mCm.Position > -1 Then
            ' Alle Felder neu einlesen
            Label1.Text = mCm.Position
            Dim rv As DataRowView
            rv = CType(mCm.Current, DataRowView)
            ' Und noch für das Sort-Ereignis die aktuelle Selektion merken
            mCurrentRow = rv.Row.ItemArray

        End If

    End Sub
    ''' <summary>
    ''' Fills the entry fields from the grid's current row rather than from the Zeile argument. Each
    ''' field has its own Try, so a missing value blanks only that field.
    ''' </summary>
    Private Sub Zeileabfragen(ByVal Zeile As Integer)
        Try


            ' ClickID here receives the record's ID, overwriting the year text set by
            ' TabsEinlesen. Save, update and delete set it back from the selected tab before
            ' reloading.
            ClickID = DGVHistorie.CurrentRow.Cells("ID").Value.ToString
            MerkID = mCm.Position
            Try
                txtVolkid.Text = DGVHistorie.CurrentRow.Cells("VolkID").Value.ToString
            Catch ex As Exception
                txtVolkid.Text = ""
            End Try
            Try
                ' Assigning a DBNull value throws, and the Catch then clears the text instead.
                txtDatum.Value = DGVHistorie.CurrentRow.Cells("Datum").Value ' Mono: Text mit Uhrzeit zeigt das heutige Datum
            Catch ex As Exception
                txtDatum.Text = ""
            End Try
            Try
                txtJahr.Text = DGVHistorie.CurrentRow.Cells("Jahr").Value.ToString
            Catch ex As Exception
                txtJahr.Text = ""
            End Try
            Try
                txtMenge.Text = DGVHistorie.CurrentRow.Cells("Menge").Value.ToString
            Catch ex As Exception
                txtMenge.Text = ""
            End Try
            Try
                txtAktion.Text = DGVHistorie.CurrentRow.Cells("Ereignis").Value.ToString
            Catch ex As Exception
                txtAktion.Text = ""
            End Try

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Headers come from GetTerm, and ID, VolkID and Jahr are hidden. The Try skips the rest if a
    ''' column is not present in the grid.
    ''' </summary>
    Private Sub Set_Labels()
        Try
            lblDatum.Text = GetTerm("datum")
            DGVHistorie.Columns("Datum").HeaderText = lblDatum.Text
            lblMenge.Text = GetTerm("Menge")
            DGVHistorie.Columns("Menge").HeaderText = lblMenge.Text
            lblAktion.Text = GetTerm("ereignis")
            DGVHistorie.Columns("Ereignis").HeaderText = lblAktion.Text
            DGVHistorie.Columns("ID").Visible = False
            DGVHistorie.Columns("VolkID").Visible = False
            DGVHistorie.Columns("Jahr").Visible = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Prepares a blank entry with today's date and year and sets NEU, so the next Save inserts a
    ''' new row instead of updating the selected one.
    ''' </summary>
    Private Sub Textfelder_leeren()
        txtDatum.Text = Date.Today
        txtJahr.Text = Date.Today.Year
        txtMenge.Text = ""
        txtAktion.Text = ""
        txtMenge.Focus()
        NEU = True
        Control_Save_Button(True)

    End Sub
    ''' <summary>
    ''' Save path. Without a pending New it updates the selected row. Otherwise it inserts a row
    ''' with the ID that Make_My_New_Id supplies in MyNewID and VolkID 0, leaving Beutenkennung
    ''' unset.
    ''' </summary>
    Private Sub Neue_Aktion_anlegen()

        If NEU = False Then
            Updaten_Aktion()
        Else
            'neue Aktion anlegen
            VolkID = 0
            Make_My_New_Id()
            SQL = "INSERT INTO Historie (ID,VolkID,Datum,Jahr,Menge,Ereignis) VALUES ('" & MyNewID & "', '" & VolkID & "', '" & _
                txtDatum.Text & "', '" & txtJahr.Text & "', '" & _
                Hochkomma(txtMenge.Text) & "', '" & Hochkomma(txtAktion.Text) & "')"
            execNQuery(SQL)
            If TabControl1.SelectedTab.Text <> "Alle" Then ClickID = TabControl1.SelectedTab.Text
            If TabControl1.SelectedTab.Text = "Alle" Then Historie_laden("Alle", 0) Else Historie_laden("", ClickID)
            'Neu anzeigen
            mCm.Position = BSHistorie.Count
            NEU = False

        End If

    End Sub
    ''' <summary>
    ''' Updates the record whose ID is in the grid's current row, reloads the current tab, and
    ''' restores the previous index. That index may show a different record if the edit changed the
    ''' sort order.
    ''' </summary>
    Private Sub Updaten_Aktion()
        Dim Ma As Integer = mCm.Position
        'Wir suchen über ID und updaten

        MerkID = DGVHistorie.CurrentRow.Cells("ID").Value.ToString
        SQL = "UPDATE Historie SET Datum= '" & txtDatum.Text & "', Jahr= '" & _
            txtJahr.Text & "', Menge= '" & Hochkomma(txtMenge.Text) & "',Ereignis= '" & Hochkomma(txtAktion.Text) & _
            "' WHERE ID = " & MerkID
        execNQuery(SQL)
        NEU = False
        Try
            If TabControl1.SelectedTab.Text <> "Alle" Then ClickID = TabControl1.SelectedTab.Text
        Catch ex As Exception
            ' Without a selected tab, the method returns before reloading.
            Exit Sub
        End Try


        If TabControl1.SelectedTab.Text = "Alle" Then Historie_laden("Alle", 0) Else Historie_laden("", ClickID)
        mCm.Position = Ma
    End Sub
    ''' <summary>
    ''' Deletes the selected record after confirmation. The prompt shows grid cells 2 to 5 by index,
    ''' which in mDT's column order are Datum, Beutenkennung, Jahr and Menge.
    ''' </summary>
    Private Sub Löschen_Aktion()
        Dim Ma As Integer = mCm.Position
        msgTopp = GetMessage("msgpositioncancel")
        msg = GetMessage("msgposistionwaehlen")
        'Checken ob auf Stacksatz geklickt wurde
        If DGVHistorie.CurrentRow Is Nothing Then MerkID = 0 Else MerkID = DGVHistorie.CurrentRow.Cells("ID").Value.ToString
        ' Val gives 0 both when no row is current and when the ID is 0; in either case only the
        ' information message is shown.
        If Val(MerkID) = 0 Then
            'Auf der historietabelle steht noch nichts drin. Dah kann nicht gelöscht werden
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else


            SQL = "DELETE FROM Historie WHERE ID = " & MerkID

            msg = GetTerm("datensatzloeschen") & vbLf & vbLf & DGVHistorie.CurrentRow.Cells(2).Value.ToString & vbLf _
                    & DGVHistorie.CurrentRow.Cells(3).Value.ToString & vbLf _
                    & DGVHistorie.CurrentRow.Cells(4).Value.ToString & vbLf _
                    & DGVHistorie.CurrentRow.Cells(5).Value.ToString

            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                execNQuery(SQL)
            Else
                ' Declining the confirmation returns without running the statement or reloading.
                Exit Sub
            End If
            'Neu laden
            If TabControl1.SelectedTab.Text <> "Alle" Then ClickID = TabControl1.SelectedTab.Text
            If TabControl1.SelectedTab.Text = "Alle" Then Historie_laden("Alle", 0) Else Historie_laden("", ClickID)
            mCm.Position = Ma
        End If
    End Sub
    ''' <summary>
    ''' The "Alle" tab loads every row, and its index is not stored. A year tab records the year in
    ''' AktuellesJahrHistorie for printing and the index in Einstellungen, then loads that year.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            If TabControl1.SelectedTab.Text = "Alle" Then
                Historie_laden("Alle", ClickID)
            Else
                AktuellesJahrHistorie = TabControl1.SelectedTab.Text
                ClickID = Me.TabControl1.SelectedTab.Text
                ' With no WHERE clause, the index is written into every row of Einstellungen.
                SQLStr = "UPDATE Einstellungen SET ActiveTabHistorie= '" & Me.TabControl1.SelectedIndex & "'"
                execNQuery(SQLStr)


                Historie_laden("", ClickID)
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Enables Delete and Save, which stay disabled from Control_Settings until a cell is clicked
    ''' or New is pressed.
    ''' </summary>
    Private Sub DGVHistorie_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVHistorie.CellClick
        Control_Delete_Button(True)
        Control_Save_Button(True)
    End Sub
    ''' <summary>
    ''' Binds the MyAdress table through the shared mTA, following the same pattern as
    ''' GetEinstellungen.
    ''' </summary>
    Private Sub FillMe(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BindingSourceMyAdress.DataSource = mTA.BindingSource
        End If

    End Sub
    ''' <summary>
    ''' Passes its settings to frmDrucken through the shared SQL, DruckTabelle, DruckReport and
    ''' DruckAusrichtung values. The query mirrors Historie_laden but takes the year from
    ''' AktuellesJahrHistorie.
    ''' </summary>
    Private Sub Drucken_Historie()
        DruckAusrichtung = True
        If TabControl1.SelectedTab.Text = "Alle" Then
            SQL = "select * from Historie  Order by ID"

        Else
            SQL = "select * from Historie Where Jahr = '" & AktuellesJahrHistorie & "' Order by ID "
        End If

        DruckTabelle = "Historie"
        DruckReport = "Report_Historie_Bienenjahr.rdlc"

        My.Forms.frmDrucken.Show()
    End Sub
    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("meinbienenjahr.htm")
    End Sub
    ''' <summary>
    ''' Key codes 38 and 40 are Up and Down, and 112 is F1. Shift holds the modifier bits of KeyData
    ''' shifted down by 16.
    ''' </summary>
    Private Sub frmMeinBienenjahr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        Select Case KeyCode
            Case 38
                KeyCode = 0
                ' Passes the neighbouring row index, but Zeileabfragen fills the fields from
                ' whatever row the grid currently has.
                Zeileabfragen(DGVHistorie.CurrentCell.RowIndex - 1)

            Case 40
                KeyCode = 0
                Zeileabfragen(DGVHistorie.CurrentCell.RowIndex + 1)

            Case 112
                KeyCode = 0
                HTMLHelp_ShowTopic("meinbienenjahr.htm")
        End Select
    End Sub
    Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    ''' <summary>
    ''' Writes the grid layout to the same XML file that Load reads and closes the connection before
    ''' disposal is deferred.
    ''' </summary>
    Private Sub frmMeinBienenjahr_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
        myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory & "tableMeinBienenjahr.xml")
        CloseMyConnect()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
End Class
