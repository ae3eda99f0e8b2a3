Imports System.Data.OleDb
''' <summary>
''' Form listing and editing the history entries of one bee colony. Rows are read from the Historie
''' table, copied into a typed local table and shown through a date-sorted view; the text boxes
''' below the grid show the selected row and are written back with parameterised INSERT or UPDATE
''' statements.
''' </summary>
Public Class frmStockHistorie

    ''' <summary>
    ''' Adapter created anew on each GetHistorie call to fill the Historie rows of the current
    ''' colony.
    ''' </summary>
    Dim la As OleDbDataAdapter = Nothing
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    ''' <summary>
    ''' Grid layout helper; the layout is read from tableStockHistorie.xml on load and written back
    ''' to the same file on closing.
    ''' </summary>
    Dim myDGVSettings As clsDGVSettings
    ''' <summary>
    ''' True only after TSNeu has cleared the text boxes; Neue_Aktion_anlegen then inserts instead
    ''' of updating, and both paths reset it to False.
    ''' </summary>
    Dim NEU As Boolean = False
    Dim RowID As Integer = 0

#Region "DataVariabeln"
    ''' <summary>
    ''' mDV is the Datum-sorted view over mDT that the grid shows, and mCm is its position manager;
    ''' mDT is rebuilt on every GetHistorie call.
    ''' </summary>
    Private WithEvents mDV As DataView
    Private WithEvents mCm As CurrencyManager
    Private WithEvents mDT As DataTable
#End Region


    ''' <summary>
    ''' Copy of the current row's field values, refreshed on each position change, so DGV_Sorted can
    ''' find the same record again after the grid is re-sorted.
    ''' </summary>
    Private mCurrentRow() As Object

    Private Sub frmStockHistorie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myDGVSettings = New clsDGVSettings(DGV1)
        Me.Text = Terms.GetMenuCaption("mnuHistorie") & " " & Terms.GetTerm("bienenvolk") & "  " & VolkID & "  " & Terms.GetTerm("beutenkennung") & " : " & frmStockkarte.txtBeutenkennung.Text

        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Width = frmMain.Width
        Me.Height = frmMain.Height
        Me.Top = frmMain.Top
        Me.Left = frmMain.Left

        ' The colony id comes from the current record of the stock binding source and drives the
        ' history query.
        VolkID = Terms.BSStock.Current("Volkid")
        GetHistorie(VolkID)

        ' These calls run after GetHistorie has bound the grid, so the columns they address
        ' already exist; Set_Labels fails silently without them.
        DataGrid_einrichten(DGV1, 30, 40)
        myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory & "tableStockHistorie.xml")

        Set_Labels()
        ' Delete and Save stay disabled until a row is clicked or TSNeu prepares a new entry.
        Control_Delete_Button(False)
        Control_Save_Button(False)

        Set_Toolbar_Tooltipps()
    End Sub

    'Der große Switch unter allen TS Buttons
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSSave.Click, TSNeu.Click, TSPrint.Click, TSLast.Click, TSHelp.Click, TSFirst.Click, TSExit.Click, TSCancel.Click, TSBack.Click, TSNext.Click
        ' Dispatches on the late-bound control name of the clicked toolbar button.
        Select Case sender.name
            Case "TSNeu"
                Textfelder_leeren()
            Case "TSSave"
                Neue_Aktion_anlegen()
            Case "TSCancel"
                Löschen_Eintrag()
            Case "TSPrint"
                Drucken_Historie()
            Case "TSFirst"
                mCm.Position = 0
            Case "TSBack"
                ' The arrow key goes to the focused control; when that is the grid, the selection
                ' moves and SelectionChanged reloads the text boxes.
                SendKeys.Send("{Up}")
            Case "TSNext"
                SendKeys.Send("{Down}")
            Case "TSLast"
                ' mDV holds one row per BSHistorie row, so Count is one past the last index;
                ' CurrencyManager clamps it, e.g. 5 rows give position 4.
                mCm.Position = BSHistorie.Count
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
                ' BeginInvoke queues Dispose on the form's UI thread, so it runs after this click
                ' handler has returned.
                If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
        End Select
    End Sub

    Private Sub Set_Toolbar_Tooltipps()
        ' Each tooltip is the ToolInfo prefix, the localised tip, a line feed and a space.
        TSNeu.ToolTipText = ToolInfo & Terms.GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = Terms.GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippsave") & vbLf & " "
        TSSave.Text = Terms.GetTerm("save")

        TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = Terms.GetTerm("delete")

        TSPrint.ToolTipText = ToolInfo & Terms.GetTerm("print") & vbLf & " "
        TSPrint.Text = Terms.GetTerm("print")

        TSFirst.ToolTipText = ToolInfo & Terms.GetTerm("tippFirst") & vbLf & " "
        TSFirst.Text = Terms.GetTerm("first")
        TSBack.ToolTipText = ToolInfo & Terms.GetTerm("tippBack") & vbLf & " "
        TSBack.Text = Terms.GetTerm("Back")
        TSNext.ToolTipText = ToolInfo & Terms.GetTerm("tippNext") & vbLf & " "
        TSNext.Text = Terms.GetTerm("Next")
        TSLast.ToolTipText = ToolInfo & Terms.GetTerm("tippLast") & vbLf & " "
        TSLast.Text = Terms.GetTerm("Last")

        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & vbLf & " "
        TSExit.Text = Terms.GetTerm("exit")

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
    ''' The colony id is placed unquoted into the WHERE text, so it is compared as a number.
    ''' </summary>
    Public Sub GetHistorie(ByVal volk As String)
        SQL = "select * from Historie Where Volkid=" & volk & ""
        la = New OleDbDataAdapter(SQL, mCnn)
        ' The connection is opened here and closed in Finally, so it is closed again even if Fill
        ' throws.
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Historie")
        Finally
            mCnn.Close()
        End Try

        Dim dt As DataTable = ds.Tables("Historie")

        ' BSHistorie serves as a cursor over the fetched rows; its Current is copied into mDT row
        ' by row.
        BSHistorie.DataSource = dt
        BSHistorie.MoveFirst()
        Dim mCount As Integer = BSHistorie.Count

        ' Datum is typed as Date so the view sorts chronologically; the string from CStr is
        ' converted back on assignment.
        mDT = New DataTable
        With mDT
            .Columns.Add("ID", GetType(Integer))
            .Columns.Add("VolkID", GetType(String))
            .Columns.Add("Datum", GetType(Date))
            .Columns.Add("Jahr", GetType(String))
            .Columns.Add("Menge", GetType(String))
            .Columns.Add("Ereignis", GetType(String))

            Dim row As DataRow
            ' Fields that are DBNull are skipped and stay null in the new row; Count rows are
            ' copied, moving the cursor once per pass.
            For i As Integer = 1 To mCount

                row = .NewRow()
                row("ID") = BSHistorie.Current("ID")
                If Not IsDBNull(BSHistorie.Current("VolkID")) Then
                    row("VolkID") = CStr(BSHistorie.Current("VolkID"))
                End If

                If Not IsDBNull(BSHistorie.Current("Datum")) Then
                    row("Datum") = CStr(BSHistorie.Current("Datum"))
                End If

                If Not IsDBNull(BSHistorie.Current("Jahr")) Then
                    row("Jahr") = CStr(BSHistorie.Current("Jahr"))
                End If
                If Not IsDBNull(BSHistorie.Current("Menge")) Then
                    row("Menge") = CStr(BSHistorie.Current("Menge"))
                End If

                If Not IsDBNull(BSHistorie.Current("Ereignis")) Then
                    row("Ereignis") = CStr(BSHistorie.Current("Ereignis"))
                End If
                .Rows.Add(row)
                BSHistorie.MoveNext()
            Next
            ' Marks the copied rows unchanged; edits go to the database through SQL, not through
            ' this table.
            .AcceptChanges()
        End With

        mDV = New DataView(mDT)
        ' The manager is taken from the form's BindingContext for mDV, the same list the grid is
        ' bound to, so its position follows the grid selection.
        mCm = BindingContext(mDV)
        mDV.Sort = mDT.Columns("Datum").ColumnName
        DGV1.DataSource = mDV
        ToolStripStatusLabel1.Text = BSHistorie.Count.ToString & " " & Terms.GetTerm("datensätze")
    End Sub

    Private Sub DGV_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV1.Sorted
        Dim rowIndex As Integer
        Try
            ' A header click sorts the DataView, whose Sort string then holds the bracketed column
            ' name, e.g. "[ID]"; the saved values of the previous current row are then located in
            ' the new order.
            Select Case mDV.Sort
                Case "[" & mDT.Columns(0).ColumnName & "]"
                    rowIndex = mDV.Find(mCurrentRow(0))
                Case "[" & mDT.Columns(1).ColumnName & "]"
                    rowIndex = mDV.Find(mCurrentRow(1))
                Case Else
                    ' For any other column the helper is given the view, the saved ID and the
                    ' current position.
                    rowIndex = Zeile_mit_ID(mDV, mCurrentRow(0), mCm.Position)
            End Select
            ' Exceptions are swallowed, e.g. when mCurrentRow has not been filled yet because no
            ' position change has occurred.
            mCm.Position = rowIndex
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Zeileabfragen(ByVal Zeile As Integer)
        Try
            ' Values are read from the grid's current row, not from the index passed in; ClickID
            ' and MerkID are left in shared variables.
            ClickID = DGV1.CurrentRow.Cells("ID").Value.ToString
            MerkID = mCm.Position
            ' Each field has its own Try, so a null cell, whose ToString throws, blanks only that
            ' box.
            Try
                txtVolkid.Text = DGV1.CurrentRow.Cells("VolkID").Value.ToString
            Catch ex As Exception
                txtVolkid.Text = ""
            End Try
            Try
                txtDatum.Value = DGV1.CurrentRow.Cells("Datum").Value   ' Mono: ein Text mit Uhrzeit zeigt heute
            Catch ex As Exception
                txtDatum.Text = ""
            End Try
            Try
                txtJahr.Text = DGV1.CurrentRow.Cells("Jahr").Value.ToString
            Catch ex As Exception
                txtJahr.Text = ""
            End Try
            Try
                txtMenge.Text = DGV1.CurrentRow.Cells("Menge").Value.ToString
            Catch ex As Exception
                txtMenge.Text = ""
            End Try
            Try
                txtAktion.Text = DGV1.CurrentRow.Cells("Ereignis").Value.ToString
            Catch ex As Exception
                txtAktion.Text = ""
            End Try
        Catch ds As Exception
        End Try
    End Sub

    Private Sub mCM_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mCm.PositionChanged
        ' Position is -1 when the view is empty, and then there is no current row to copy.
        If mCm.Position > -1 Then
            Label1.Text = mCm.Position
            mCurrentRow = CType(mCm.Current, System.Data.DataRowView).Row.ItemArray
        End If
    End Sub

    Private Sub Set_Labels()
        Try
            Me.lblDatum.Text = Terms.GetTerm("datum")
            ' Headers take the localised labels; ID, VolkID and Jahr are hidden but stay in the
            ' row data used by the other methods.
            DGV1.Columns("Datum").HeaderText = Me.lblDatum.Text   ' Mono: Spaltennamen nur in ihrer Schreibweise
            Me.lblMenge.Text = Terms.GetTerm("Menge")
            DGV1.Columns("Menge").HeaderText = Me.lblMenge.Text
            Me.lblAktion.Text = Terms.GetTerm("ereignis")
            DGV1.Columns("Ereignis").HeaderText = Me.lblAktion.Text
            DGV1.Columns("ID").Visible = False
            DGV1.Columns("VolkID").Visible = False
            DGV1.Columns("Jahr").Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ' Leert die Textfelder und disabled die Elemente
    Private Sub Textfelder_leeren()
        ' Prefills today's date and the current year, e.g. the year text becomes the four-digit
        ' year of Date.Today.
        txtDatum.Text = Date.Today
        txtJahr.Text = Date.Today.Year
        txtMenge.Text = ""
        txtAktion.Text = ""
        txtMenge.Focus()
        ' Switches Save to insert mode and enables it.
        NEU = True
        Control_Save_Button(True)
    End Sub

    Private Sub Neue_Aktion_anlegen()
        If NEU = False Then
            Updaten_Aktion()
        Else
            ' The colony id is taken from the stock card label; Make_My_New_Id supplies MyNewID
            ' for the ID column.
            VolkID = frmStockkarte.lblVolkID.Text
            Make_My_New_Id()
            SQL = "INSERT INTO Historie (ID,VolkID,Datum,Jahr,Menge,Ereignis,Beutenkennung) VALUES (?, ?, ?, ?, ?, ?, ?)"
            ' Mid cuts the texts to column limits: Menge 12, Ereignis 250, Beutenkennung 35
            ' characters, e.g. a 300-character event keeps its first 250.
            ExecParamQuery(SQL, CStr(MyNewID), CStr(VolkID), txtDatum.Text, txtJahr.Text, Mid(txtMenge.Text, 1, 12), Mid(txtAktion.Text, 1, 250), Mid(frmStockkarte.txtBeutenkennung.Text, 1, 35))
            GetHistorie(VolkID)
            ' After reloading, the manager moves to the last row of the Datum-sorted view.
            mCm.Position = BSHistorie.Count
            NEU = False
        End If
    End Sub

    Private Sub Updaten_Aktion()

        ' The index is kept so the same position is restored after GetHistorie rebuilds the view.
        Dim rowIndex As Integer = mCm.Position

        VolkID = frmStockkarte.lblVolkID.Text
        MerkID = DGV1.CurrentRow.Cells("ID").Value.ToString
        SQL = "UPDATE Historie SET Datum= ?, " & _
        "Jahr= ?, " & _
        "Menge= ?," & _
         "Ereignis= ?" & _
         " WHERE ID = ?"
        ' OleDb binds the ? markers by position, so the values must follow the order Datum, Jahr,
        ' Menge, Ereignis, ID; Datum is cut to 10 and Jahr to 4 characters.
        ExecParamQuery(SQL, Mid(txtDatum.Text, 1, 10), Mid(txtJahr.Text, 1, 4), Mid(txtMenge.Text, 1, 12), Mid(txtAktion.Text, 1, 250), CInt(MerkID))
        NEU = False
        GetHistorie(VolkID)
        mCm.Position = rowIndex
    End Sub

    Private Sub ExecParamQuery(ByVal sqlText As String, ByVal ParamArray values() As Object)
        Using cmd As New OleDbCommand(sqlText, mCnn)
            For Each v As Object In values
                ' The "?" names are not used for binding; only the order of the added parameters
                ' matters.
                cmd.Parameters.AddWithValue("?", v)
            Next
            Dim opened As Boolean = False
            ' The connection is closed afterwards only if it was opened here, so a caller's open
            ' connection stays open.
            If mCnn.State <> ConnectionState.Open Then
                mCnn.Open()
                opened = True
            End If
            Try
                cmd.ExecuteNonQuery()
            Finally
                If opened Then mCnn.Close()
            End Try
        End Using
    End Sub

    Private Sub Löschen_Eintrag()
        Dim rowIndex As Integer = mCm.Position
        msgTopp = Terms.GetMessage("msgpositioncancel")
        msg = Terms.GetMessage("msgposistionwaehlen")
        If DGV1.CurrentRow Is Nothing Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        MerkID = DGV1.CurrentRow.Cells("ID").Value.ToString
        ' Val of an empty or non-numeric ID yields 0, which is treated like having no row
        ' selected.
        If Val(MerkID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Else
            SQL = "DELETE FROM Historie WHERE ID = " & MerkID
            ' The confirmation shows the date, amount and event of the row to be deleted.
            msg = Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & _
            DGV1.CurrentRow.Cells("Datum").Value.ToString & vbLf & _
            DGV1.CurrentRow.Cells("Menge").Value.ToString & vbLf & _
            DGV1.CurrentRow.Cells("Ereignis").Value.ToString
            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                execNQuery(SQL)
            Else
                Exit Sub
            End If
            GetHistorie(VolkID)
            ' After a delete the list is shorter; e.g. deleting row 4 of 5 leaves 4 rows and the
            ' clamped position becomes 3.
            mCm.Position = rowIndex
        End If
    End Sub

    Private Sub DGV1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV1.CellClick
        ' A click loads the row and enables Delete and Save; with NEU False, Save then updates
        ' this row.
        Zeileabfragen(DGV1.CurrentCell.RowIndex)
        Control_Delete_Button(True)
        Control_Save_Button(True)
    End Sub

    Private Sub DGV1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGV1.SelectionChanged
        Try
            ' CurrentCell is Nothing while the grid is empty or being rebound, so the error is
            ' ignored.
            Zeileabfragen(DGV1.CurrentCell.RowIndex)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Drucken_Historie()
        ' Print settings are handed over in shared variables: orientation flag, query, table name
        ' and report file, read by frmDrucken.
        DruckAusrichtung = True
        VolkID = frmStockkarte.lblVolkID.Text
        SQL = "select * from Historie Where VolkID = " & VolkID
        DruckTabelle = "Historie"
        DruckReport = "Report_Historie_Bienenvolk.rdlc"
        frmDrucken.Show()
    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("stockhistorie.htm")
    End Sub

    ' Form KeyDown
    Private Sub frmStockHistorie_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim eKeyCode As Short = eventArgs.KeyCode
        ' The modifier bits are the KeyData bits above the low 16 key-code bits.
        Dim eShift As Short = eventArgs.KeyData \ &H10000
        Select Case eKeyCode
            Case System.Windows.Forms.Keys.Up ' Pfeil nach oben
                eKeyCode = 0
                ' Zeileabfragen reads the grid's current row, so the index offsets do not select a
                ' different row.
                Zeileabfragen(DGV1.CurrentCell.RowIndex - 1)
            Case System.Windows.Forms.Keys.Down ' Pfeil nach unten
                eKeyCode = 0
                Zeileabfragen(DGV1.CurrentCell.RowIndex + 1)

            Case System.Windows.Forms.Keys.F1
                eKeyCode = 0
                ' F1 opens the same help topic as the Help button.
                HTMLHelp_ShowTopic("stockhistorie.htm")
        End Select
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


    End Sub

    Private Sub frmStockHistorie_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Saves the grid layout to the file read in Load, then calls CloseMyConnect.
        myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory & "tableStockHistorie.xml")
        CloseMyConnect()
    End Sub

End Class
