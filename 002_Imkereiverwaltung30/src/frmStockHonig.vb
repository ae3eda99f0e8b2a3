' Shows and edits the Honig rows that belong to the colony in VolkID. Honig_laden queries those
' rows into BSHonig, which the date, year, amount and sort fields are bound to, and copies them
' into mDT. The Datum-sorted view of mDT, mDV, feeds the grid through the currency manager mCM.
' Because grid and fields use different sources, selecting a grid row copies its values into the
' fields; the toolbar then inserts a row (when NEU is set), updates the grid's current ID, or
' deletes it after confirmation. Each write runs SQL on Terms.mCnn and is followed by Honig_laden
' here and in frmStockkarte.
Imports System.Data.DataTable
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices

Public Class frmStockHonig
    Dim conn As New OleDb.OleDbConnection(mCnnStr)
    Dim myDGVSettingsHonig As clsDGVSettings

    Dim STRBefehl1 As String
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    ''' <summary>
    ''' True from the New button until a successful insert; Neuen_Honig_anlegen uses it to choose
    ''' between INSERT and UPDATE, and a grid cell click resets it to False.
    ''' </summary>
    Dim NEU As Boolean = False
    ''' <summary>
    ''' Sorted view of mDT shown by the grid; every Honig_laden replaces it, so a position taken on
    ''' the old view is only an index afterwards.
    ''' </summary>
    Private WithEvents mDV As DataView
    Private WithEvents mCM As CurrencyManager
    ''' <summary>
    ''' Item array of the grid's current row in mDT column order, refreshed on each position change
    ''' so DGVHonig_Sorted can find the same row after a re-sort.
    ''' </summary>
    Dim mCurrentRow() As Object
    Private WithEvents mDT As DataTable

    Dim la As OleDbDataAdapter = Nothing
    Private Sub frmStockHonig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtDatum.Format = DateTimePickerFormat.Custom
        txtDatum.CustomFormat = "dd.MM.yyyy"
        myDGVSettingsHonig = New clsDGVSettings(DGVHonig)

        ' The order matters: labels must be set before DataGrid_Honig_einrichten copies their text
        ' into headers, Honig_laden must give BSHonig and the grid their data before the fields
        ' are bound and the columns configured, and the sorts source must be filled before
        ' txtSorteID is bound to it.
        Control_Settings()
        Set_Labels()
        Honig_laden()
        Combo_Einlesen_Sorten()
        Daten_Anbinden_Textfelder_Honig()
        DataGrid_einrichten(DGVHonig, 25, 25)
        DataGrid_Honig_einrichten()

        Control_Delete_Button(False)
        Control_Save_Button(False)
        Text_Check(Controls, NEU)
        BSHonig.Position = BSHonig.Find("ID", Me.Tag) '<-- Mit Tag übergebene Volk-ID auswählen
        ' Find gives -1 for an ID not in the list; when the position ends at the first row, that
        ' record is made current explicitly and the grid gets focus.
        If BSHonig.Position = 0 Then
            BSHonig.MoveFirst()
            DGVHonig.Select()
        End If

        Set_Toolbar_Tooltipps()
    End Sub

    Public Sub Honig_laden()
        ' VERKNÜPFUNG DER DATENTABELLE HERSTELLEN
        SQL = "select * from Honig WHERE VolkID=" & VolkID & ";"
        ' The colony ID is concatenated into the SQL text, so only rows whose VolkID equals the
        ' shared VolkID at call time are fetched.
        la = New OleDbDataAdapter(SQL, Terms.mCnn)

        ' DATENSATZ ANZEIGEN
        Terms.mCnn.Open()

        Dim DS = New DataSet()
        ' Fill is given an already open connection and leaves it open, so the Finally closes it
        ' even if the query fails.
        Try
            la.Fill(DS, "Honig")
        Finally
            Terms.mCnn.Close()
        End Try
        Dim data As DataTable = DS.Tables("Honig")
        BSHonig.DataSource = data

        BSHonig.MoveFirst()
        Dim ACount As Integer = BSHonig.Count

        ' mDT is a detached copy built by walking BSHonig: ACount rounds, each reading Current
        ' then calling MoveNext, so BSHonig ends on its last row. A NULL field stays DBNull and
        ' other values go in as strings; an empty result gives an empty mDT.
        mDT = New DataTable()
        With mDT
            .Columns.Add("ID", GetType(Integer))
            .Columns.Add("SorteID", GetType(String))
            .Columns.Add("VolkID", GetType(String))
            .Columns.Add("Datum", GetType(Date))
            .Columns.Add("Jahr", GetType(String))
            .Columns.Add("Menge", GetType(String))
            .Columns.Add("Trachtsorte", GetType(String))

            Dim Row As DataRow

            For i As Integer = 1 To ACount
                Row = .NewRow
                Row("ID") = BSHonig.Current("ID")

                If Not IsDBNull(BSHonig.Current("SorteID")) Then
                    Row("SorteID") = CStr(BSHonig.Current("SorteID"))
                End If

                If Not IsDBNull(BSHonig.Current("VolkID")) Then
                    Row("VolkID") = CStr(BSHonig.Current("VolkID"))
                End If

                If Not IsDBNull(BSHonig.Current("Datum")) Then
                    Row("Datum") = CStr(BSHonig.Current("Datum"))
                End If

                If Not IsDBNull(BSHonig.Current("Jahr")) Then
                    Row("Jahr") = CStr(BSHonig.Current("Jahr"))
                End If

                If Not IsDBNull(BSHonig.Current("Menge")) Then
                    Row("Menge") = CStr(BSHonig.Current("Menge"))
                End If

                If Not IsDBNull(BSHonig.Current("Trachtsorte")) Then
                    Row("Trachtsorte") = CStr(BSHonig.Current("Trachtsorte"))
                End If

                .Rows.Add(Row)
                BSHonig.MoveNext()
            Next
            ' Marks the copied rows as unchanged, so mDT carries no pending additions.
            .AcceptChanges()
        End With

        mDV = New DataView(mDT)
        ' This currency manager is the one the grid moves; as mCM is WithEvents,
        ' mCM_PositionChanged now follows this new view.
        mCM = CType(BindingContext.Item(mDV), CurrencyManager)

        'Datagrid sortieren
        mDV.Sort = mDT.Columns("Datum").ColumnName

        DGVHonig.DataSource = mDV

    End Sub
    ''' <summary>
    ''' Hides ID, SorteID, VolkID and Jahr and takes header texts from the labels set in Set_Labels;
    ''' then ReadDGVSettings applies the layout file that FormClosing writes.
    ''' </summary>
    Private Sub DataGrid_Honig_einrichten()
        With DGVHonig
            .Columns("ID").Visible = False
            .Columns("SorteID").Visible = False
            .Columns("VolkID").Visible = False

            .Columns("Datum").Width = 80
            .Columns("Datum").HeaderText = lblDatum.Text
            .Columns("Jahr").Visible = False
            .Columns("Jahr").HeaderText = lblJahr.Text

            .Columns("Menge").Width = 50
            .Columns("Menge").HeaderText = lblMenge.Text
            .Columns("Menge").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            .Columns("Trachtsorte").Width = 250
            .Columns("Trachtsorte").HeaderText = lblHonigsorte.Text
        End With
        myDGVSettingsHonig.ReadDGVSettings(myDGVSettingsHonig.GetBaseDirectory() & "tableStockHonigEinzeln.xml")

    End Sub
    Private Sub DGVHonig_Sorted(ByVal sender As Object, ByVal e As EventArgs) Handles DGVHonig.Sorted
        Dim pos As Integer
        ' If anything throws, for example mCurrentRow is still Nothing because no row was ever
        ' current, the exception is discarded and the position is not restored.
        Try
            'nach welcher Spalte ist sortiert?
            Select Case mDV.Sort
                ' mDV.Find searches by the sort column. Each case therefore looks up the
                ' remembered value of that same column: index 0 is ID, index 1 is SorteID, in mDT
                ' column order. Any other sort looks up the remembered ID row by row.
                Case "[" & mDT.Columns(0).ColumnName & "]"
                    pos = mDV.Find(mCurrentRow(0))
                Case "[" & mDT.Columns(1).ColumnName & "]"
                    pos = mDV.Find(mCurrentRow(1))
                Case Else
                    pos = Zeile_mit_ID(mDV, mCurrentRow(0), mCM.Position)
            End Select
            mCM.Position = pos
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mCM_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mCM.PositionChanged
        ' Position is -1 when the view is empty; only a real row is snapshotted.
        If mCM.Position > -1 Then
            Label1.Text = CStr(mCM.Position)

            Dim view As DataRowView = CType(mCM.Current, DataRowView)
            mCurrentRow = view.Row.ItemArray
        End If
    End Sub

    Private Sub FillDGVSorten(ByVal Tabelle As String, _
                             ByVal IDCode As String, _
                             ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' Only a successful FillTable replaces the sorts source; otherwise BindingSourceSorten
        ' keeps what it had.
        If mTA.FillTable() Then
            BindingSourceSorten.DataSource = mTA.BindingSource
        End If
    End Sub
    Private Sub Combo_Einlesen_Sorten()
        FillDGVSorten("Artikel", _
               "Artikelgruppe", _
                MyString("1"), True)
        With txtTrachtSorte
            .DataSource = BindingSourceSorten
            ' Display and value member are both the article description, so Trachtsorte stores the
            ' text; the sort's ID reaches txtSorteID only through its binding to the current item
            ' of BindingSourceSorten.
            .DisplayMember = "Artikelbezeichnung1"
            .ValueMember = "Artikelbezeichnung1"
        End With
    End Sub
    Private Sub Control_Settings()
        Me.Text = Terms.GetMenuCaption("mnuhonig")
        txtDatum.Text = Date.Today
        txtJahr.Text = Date.Today.Year
    End Sub

    Private Sub txtDatum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDatum.TextChanged
        ' Takes the four characters from position 7 of the picker text, which in the dd.MM.yyyy
        ' format set on load are the yyyy part; another format would give a wrong year.
        txtJahr.Text = Mid(txtDatum.Text, 7, 4)
    End Sub

    Private Sub Set_Labels()
        lblDatum.Text = Terms.GetTerm("datum")
        lblJahr.Text = Terms.GetTerm("jahr")
        lblMenge.Text = Terms.GetTerm("menge")
        lblHonigsorte.Text = Terms.GetTerm("honigsorte")
    End Sub

    ''' <summary>
    ''' One handler serves all toolbar buttons and branches on the late-bound Name of the sender.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSExit.Click, TSHelp.Click, TSNext.Click, TSLast.Click, TSFirst.Click, TSBack.Click

        Dim name = sender.name
        If name = "TSNeu" Then
            Textfelder_leeren()

        ElseIf name = "TSSave" Then
            Neuen_Honig_anlegen()

        ElseIf name = "TSCancel" Then
            Honig_löschen()

        ElseIf name = "TSFirst" Then
            mCM.Position = 0

        ElseIf name = "TSBack" Then
            ' SendKeys sends the arrow key to whichever control has focus, so it steps through the
            ' grid only while the grid is focused.
            SendKeys.Send("{Up}")

        ElseIf name = "TSNext" Then
            SendKeys.Send("{Down}")

        ElseIf name = "TSLast" Then
            ' After Honig_laden, BSHonig and mDV hold the same number of rows, so this index is
            ' one past the last row of the view.
            mCM.Position = BSHonig.Count

        ElseIf name = "TSHelp" Then
            Hilfe_aufrufen()

        ElseIf name = "TSExit" Then
            ' Close raises FormClosing, which saves the grid layout and disposes.
            Me.Close()
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
        End If
    End Sub
    Private Sub Set_Toolbar_Tooltipps()
        TSNeu.ToolTipText = ToolInfo + Terms.GetTerm("tippNeu") + vbLf + " "
        TSNeu.Text = Terms.GetTerm("Neu")

        TSSave.ToolTipText = ToolInfo + Terms.GetTerm("tippsave") + vbLf + " "
        TSSave.Text = Terms.GetTerm("save")

        TSCancel.ToolTipText = ToolInfo + Terms.GetTerm("tippcancel") + vbLf + " "
        TSCancel.Text = Terms.GetTerm("delete")

        TSFirst.ToolTipText = ToolInfo + Terms.GetTerm("tippFirst") + vbLf + " "
        TSFirst.Text = Terms.GetTerm("first")

        TSBack.ToolTipText = ToolInfo + Terms.GetTerm("tippBack") + vbLf + " "
        TSBack.Text = Terms.GetTerm("Back")

        TSNext.ToolTipText = ToolInfo + Terms.GetTerm("tippNext") + vbLf + " "
        TSNext.Text = Terms.GetTerm("Next")

        TSLast.ToolTipText = ToolInfo + Terms.GetTerm("tippLast") + vbLf + " "
        TSLast.Text = Terms.GetTerm("Last")

        TSHelp.ToolTipText = ToolInfo + Terms.GetTerm("tipphelp") + vbLf + " "
        TSHelp.Text = Terms.GetTerm("help")

        TSExit.ToolTipText = ToolInfo + Terms.GetTerm("tippExit") + vbLf + " "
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
    Private Sub Daten_Anbinden_Textfelder_Honig()
        ' Binding to BSHonig columns needs its data source, so this runs after Honig_laden; the
        ' first failing binding is swallowed and leaves it and the following fields unbound.
        Try
            'Textfelder mit Datenquelle verbinden (Feldname in AccessDatenbank)
            txtDatum.DataBindings.Add("Text", BSHonig, "Datum")
            txtJahr.DataBindings.Add("Text", BSHonig, "Jahr")
            txtMenge.DataBindings.Add("Text", BSHonig, "Menge")
            txtTrachtSorte.DataBindings.Add("Text", BSHonig, "Trachtsorte")
            txtSorteID.DataBindings.Add("Text", BindingSourceSorten, "ID")

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only the on-screen fields are reset; they stay bound to BSHonig, and nothing reaches the
    ''' database until Save runs the INSERT, after which Honig_laden replaces BSHonig's data.
    ''' </summary>
    Private Sub Textfelder_leeren()
        NEU = True
        txtDatum.Text = Date.Today
        txtJahr.Text = Date.Today.Year
        txtMenge.Text = ""
        txtTrachtSorte.Text = ""
        txtMenge.Focus()
        Control_Save_Button(True)
        Text_Check(Controls, NEU)
    End Sub

    Private Sub Neuen_Honig_anlegen()
        ' Menge must be numeric and Trachtsorte non-empty; a failing field is marked orange and
        ' focused and nothing is saved. Menge is checked first, so one click marks at most one
        ' field.
        If Not IsNumeric(txtMenge.Text) Or txtMenge.Text = "" Then
            txtMenge.BackColor = Color.Orange
            txtMenge.Focus()
            Exit Sub
        ElseIf txtTrachtSorte.Text = "" Then
            txtTrachtSorte.BackColor = Color.Orange
            txtTrachtSorte.Focus()
            Exit Sub
        End If

        'Falls nicht neu, vorhandenen Datensatz ändern
        If NEU = False Then
            Updaten_Honig()
            Exit Sub
        End If

        'Volk-ID vom Vorgängerfenster
        Try
            ' Without a current stock row the save is abandoned without a message.
            VolkID = Terms.BSStock.Current("VolkID")
        Catch ex As Exception
            Exit Sub
        End Try

        'neue ID erzeugen
        Make_My_New_Id()
        ' An empty SorteID, for example when no sort item was current, is stored as 0.
        If txtSorteID.Text = "" Then
            txtSorteID.Text = "0"
        End If

        'Speicherung in die Datenbank 
        SQL = "INSERT INTO Honig (ID,SorteID,VolkID,Datum,Jahr,Menge,Trachtsorte) VALUES (?, ?, ?, ?, ?, ?, ?)"

        ' OLE DB binds the ? markers by position, so the values must follow the column list ID,
        ' SorteID, VolkID, Datum, Jahr, Menge, Trachtsorte; the ID is MyNewID after
        ' Make_My_New_Id.
        ExecParameterQuery(SQL, _
            CStr(MyNewID), _
            txtSorteID.Text, _
            CStr(VolkID), _
            txtDatum.Text, _
            txtJahr.Text, _
            txtMenge.Text, _
            txtTrachtSorte.Text)

        If frmStockkarte.BSEinstellungen.Current("HistorieHonigernte") = True Then
            'Historien-Eintrag erstellen
            Historien_Eintrag(VolkID, txtDatum.Text, txtJahr.Text, txtMenge.Text, txtTrachtSorte.Text)
        End If

        Honig_laden()
        ' Moves the bound fields to the last fetched row; the grid keeps its own Datum-sorted
        ' position.
        BSHonig.MoveLast()

        ' frmStockkarte shows the same table, so its list and grid are reloaded as well.
        frmStockkarte.Honig_laden()
        frmStockkarte.DataGrid_Honig_einrichten()
        NEU = False
        Text_Check(Controls, NEU)
    End Sub

    Private Sub Updaten_Honig()
        ' Saved as an index because Honig_laden creates a new view and currency manager; the same
        ' index is restored afterwards, which shows another row if the edit moved this one in the
        ' Datum order.
        Dim pos As Integer = mCM.Position
        Try
            ' Replaces the view position that Zeileabfragen left in MerkID with the row ID;
            ' without a current row nothing is updated.
            MerkID = Me.DGVHonig.CurrentRow.Cells("ID").Value.ToString()

        Catch ex As Exception
            Exit Sub
        End Try

        ' Parameter order must match the markers: Datum, SorteID, Jahr, Menge, Trachtsorte; the ID
        ' itself is concatenated.
        SQL = "UPDATE Honig SET Datum= ?, SorteID= ?, Jahr= ?,Menge= ?,Trachtsorte= ? WHERE ID = " & MerkID

        ExecParameterQuery(SQL, _
            txtDatum.Text, _
            txtSorteID.Text, _
            txtJahr.Text, _
            txtMenge.Text, _
            txtTrachtSorte.Text)

        Honig_laden()

        frmStockkarte.Honig_laden()

        Text_Check(Controls, NEU)
        mCM.Position = pos
    End Sub

    Private Sub ExecParameterQuery(ByVal sqlText As String, ByVal ParamArray values() As Object)
        ' Each call opens and closes Terms.mCnn around one command; OLE DB ignores parameter
        ' names, so "?" for all is enough and only the order of values counts.
        Using cmd As New OleDbCommand(sqlText, Terms.mCnn)
            For Each v As Object In values
                cmd.Parameters.AddWithValue("?", v)
            Next
            Terms.mCnn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                Terms.mCnn.Close()
            End Try
        End Using
    End Sub

    Private Sub Honig_löschen()
        msgTopp = Terms.GetMessage("msgpositioncancel")
        msg = Terms.GetMessage("msgposistionwaehlen")
        Try
            MerkID = Me.DGVHonig.CurrentRow.Cells("ID").Value.ToString()

        Catch ex As Exception
            Exit Sub
        End Try
        ' Val gives 0 for an ID of 0 or a non-numeric text; the user is then asked to choose a
        ' position instead.
        If Val(MerkID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        ' The confirmation lists date, amount and sort of the grid's current row so the user sees
        ' what will be deleted.
        msg = Terms.GetTerm("datensatzloeschen") & ControlChars.Lf & ControlChars.Lf & _
              Me.DGVHonig.CurrentRow.Cells("Datum").Value.ToString & ControlChars.Lf & _
              Me.DGVHonig.CurrentRow.Cells("Menge").Value.ToString & ControlChars.Lf & _
              Me.DGVHonig.CurrentRow.Cells("Trachtsorte").Value.ToString & ControlChars.Lf

        Dim antwort As DialogResult
        antwort = MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If antwort = Windows.Forms.DialogResult.Yes Then
            SQL = "DELETE FROM Honig WHERE ID = " & MerkID
            execNQuery(SQL)
        Else
            Exit Sub
        End If

        Honig_laden()
        frmStockkarte.Honig_laden()
        frmStockkarte.DataGrid_Honig_einrichten()

        ' Runs after the reload, so it moves BSHonig within the new data, not relative to the
        ' deleted row.
        BSHonig.MoveNext()
        SQL = ""
    End Sub

    Private Sub DGVHonig_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVHonig.CellClick

        ' Clicking a row leaves new-entry mode, so a following Save updates the clicked row.
        Control_Delete_Button(True)
        Control_Save_Button(True)
        NEU = False
        Text_Check(Controls, NEU)

        Try
            Zeileabfragen(DGVHonig.CurrentCell.RowIndex)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub DGV1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVHonig.SelectionChanged
        Try
            Zeileabfragen(DGVHonig.CurrentCell.RowIndex)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The grid shows mDV while the fields are bound to BSHonig, whose position does not follow the
    ''' grid, so the selected grid row is copied into the fields here. Each field has its own Try,
    ''' so a missing or unconvertible cell clears only that field.
    ''' </summary>
    Private Sub Zeileabfragen(ByVal Zeile As Integer)
        Try
            ClickID = Me.DGVHonig.CurrentRow.Cells("ID").Value.ToString()
            ' Holds the view position here; Updaten_Honig and Honig_löschen overwrite it with the
            ' row ID before use.
            MerkID = mCM.Position
            Try
                txtDatum.Value = Me.DGVHonig.CurrentRow.Cells("Datum").Value   ' Mono: ein Text mit Uhrzeit zeigt heute
            Catch ex As Exception
                txtDatum.Text = ""
            End Try
            Try
                txtJahr.Text = Me.DGVHonig.CurrentRow.Cells("Jahr").Value.ToString
            Catch ex As Exception
                txtJahr.Text = ""
            End Try
            Try
                txtMenge.Text = Me.DGVHonig.CurrentRow.Cells("Menge").Value.ToString
            Catch ex As Exception
                txtMenge.Text = ""
            End Try
            Try
                txtTrachtSorte.Text = Me.DGVHonig.CurrentRow.Cells("TrachtSorte").Value.ToString
            Catch ex As Exception
                txtTrachtSorte.Text = ""
            End Try

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("stockhonig.htm")
    End Sub

    Private Sub frmStockHonig_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' KeyPreview lets the form see F1 before the focused control.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("stockhonig.htm")
        End If
    End Sub

    Public Sub New()

        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
    End Sub

    ''' <summary>
    ''' Saves the grid layout to the file DataGrid_Honig_einrichten reads on the next load.
    ''' </summary>
    Private Sub frmStockHonig_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        myDGVSettingsHonig.WriteDGVSettings(myDGVSettingsHonig.GetBaseDirectory() & "tableStockHonigEinzeln.xml")
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
End Class
