' Maintains the inventory table in a grid and in detail text boxes that share
' BindingSourceInventar, so moving through the grid refills the boxes. On load it fills the
' address and inventory sources, binds the boxes, limits their length from the database schema and
' restores the saved grid layout. One toolbar handler sends each button to new, save, delete,
' print, Excel export, depreciation or navigation. Saving inserts or updates according to the NEU
' flag, and every write refills the whole grid, which also recomputes the sums in the status bar
' and reformats the price boxes. The grid layout is written to tableInventar.xml on delete and on
' closing.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Public Class frmInventar
#Region " VARIABLEN"
    ''' <summary>
    ''' Separate connection built from mCnnStr, used only for the schema query and the parameterized
    ''' insert and update; each use opens and closes it, while the table adapters work on mCnn.
    ''' </summary>
    Private conn As New OleDbConnection(mCnnStr)
    Private la As OleDbDataAdapter = Nothing

    Dim myDGVSettings As clsDGVSettings
    ''' <summary>
    ''' True from Textfelder_leeren until a save or a grid click; Speichern_Inventar inserts when it
    ''' is True and updates otherwise, and Text_Check receives it to set the controls' state.
    ''' </summary>
    Dim NEU As Boolean = False
    Dim STRBefehl1 As String
    Dim Alle As Boolean
    Dim InventarID As Integer
    Dim von As Integer = 1
    Dim mDocCounter As Integer
    Dim mPageCounter As Integer
    Dim mNumPagesToPrint As Integer
    Dim mNumRowsToPrint As Integer
    Dim mZeilenzähler As Integer
    ''' <summary>
    ''' Reassigned by FillMe, FillDGVInventar and GetInventarAfa, so it always holds the adapter of
    ''' the last table filled.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
#End Region

    ''' <summary>
    ''' The grid is filled before the text boxes are bound, and the depreciation button starts
    ''' disabled and is enabled only when BIsReg and all three module flags are set.
    ''' </summary>
    Private Sub frmInventar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myDGVSettings = New clsDGVSettings(DGVInventar)
        FillMe("MyAdress", "", ClickID, False)
        Control_Settings()
        FillDGVInventar("Inventar", "", "", False)
        Daten_Anbinden_Textfelder_Inventar()
        SetMaxLength_Textfelder_Inventar()
        Control_Delete_Button(False)
        DataGrid_einrichten(DGVInventar, 30, 30)
        ' This read runs even when FillTable returned False, in which case FillDGVInventar skips
        ' its own read.
        myDGVSettings.ReadDGVSettings((myDGVSettings.GetBaseDirectory) & "tableInventar.xml")
        Text_Check(Me.Controls, NEU)
        TSAfa.Enabled = False
        If BIsReg = True Then
            If AuftragsModul = True And ZuchtModul = True And BasisModul = True Then
                Control_Afa_Button(True)
            Else
                Control_Afa_Button(False)
            End If
        End If
        Set_Toolbar_Tooltipps()
    End Sub

    Private Sub Control_Settings()
        Me.Text = GetMenuCaption("mnuinventar")
        Form_in_Form_bringen(Me)
        Set_Labels()
        DGVInventar.Left = 2
        ' Stretches the grid from a 2-pixel left edge to 20 pixels short of the form width.
        DGVInventar.Width = Me.Width - 20
    End Sub

    Private Sub Daten_Anbinden_Textfelder_Inventar()
        txtKennung.DataBindings.Add("Text", BindingSourceInventar, "Kennung")
        txtBezeichnung.DataBindings.Add("Text", BindingSourceInventar, "Bezeichnung")
        txtKaufdatum.DataBindings.Add("Text", BindingSourceInventar, "Kaufdatum")
        txtgekauftbei.DataBindings.Add("Text", BindingSourceInventar, "gekauftbei")
        txtMenge.DataBindings.Add("Text", BindingSourceInventar, "Menge")
        txtMenge.TextAlign = HorizontalAlignment.Right
        txtKaufpreis.DataBindings.Add("Text", BindingSourceInventar, "Kaufpreis")
        txtRestbuchwert.DataBindings.Add("Text", BindingSourceInventar, "Restbuchwert")
    End Sub

    ''' <summary>
    ''' The four restriction values of the Columns schema are catalog, schema, table and column;
    ''' only the table is set, so one row comes back per column of Inventar.
    ''' </summary>
    Private Sub SetMaxLength_Textfelder_Inventar()
        conn.Open()
        Dim tblDatatableSchema As DataTable
        Dim strTableNames(3) As String

        strTableNames(0) = Nothing
        strTableNames(1) = Nothing
        strTableNames(2) = "Inventar"
        strTableNames(3) = Nothing

        tblDatatableSchema = conn.GetSchema("Columns", strTableNames)

        ' A conversion failure ends the loop silently, so boxes whose columns come after the
        ' failing row keep their previous MaxLength.
        Try
            For i As Integer = 0 To tblDatatableSchema.Rows.Count - 1
                Dim Spalte_Bezeichnung As String = tblDatatableSchema.Rows(i)("COLUMN_NAME").ToString
                Select Case Spalte_Bezeichnung
                    Case "Kennung"
                        ' Only the four text fields get a limit; quantity and price boxes are left
                        ' as they are.
                        txtKennung.MaxLength = (tblDatatableSchema.Rows(i)(Charakt))
                    Case "Bezeichnung"
                        txtBezeichnung.MaxLength = (tblDatatableSchema.Rows(i)(Charakt))
                    Case "Kaufdatum"
                        txtKaufdatum.MaxLength = (tblDatatableSchema.Rows(i)(Charakt))
                    Case "gekauftbei"
                        txtgekauftbei.MaxLength = (tblDatatableSchema.Rows(i)(Charakt))
                End Select
            Next
        Catch ex As Exception
        End Try
        conn.Close()
    End Sub

    Private Sub Set_Labels()
        lblKennung.Text = GetTerm("kennzeichnung")
        lblBezeichnung.Text = GetTerm("bezeichnung")
        lblgekauftbei.Text = GetTerm("lieferant")
        lblKaufpreis.Text = GetTerm("kaufpreis")
        lblDatum.Text = GetTerm("datum")
        lblInventurwert.Text = GetTerm("restbuchwert")
        lblMenge.Text = GetTerm("menge")
    End Sub

    ''' <summary>
    ''' Prepares entry of a new record: the date defaults to today and NEU is set so the next save
    ''' runs an INSERT.
    ''' </summary>
    Private Sub Textfelder_leeren()
        txtKennung.Text = ""
        txtBezeichnung.Text = ""
        txtKaufdatum.Text = Date.Today
        txtgekauftbei.Text = ""
        txtKaufpreis.Text = ""
        txtRestbuchwert.Text = ""
        txtMenge.Text = ""
        NEU = True
        txtKennung.Focus()
        Text_Check(Me.Controls, NEU)
    End Sub

    ''' <summary>
    ''' One handler for every toolbar button, dispatched by the late-bound Name of the sender; a
    ''' name not listed does nothing.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                            Handles TSNeu.Click, TSSave.Click, TSCancel.Click, _
                                                    TSPrint.Click, TSExcel.Click, TSEinstellung.Click, TSFirst.Click, _
                                                    TSBack.Click, TSNext.Click, TSLast.Click, TSInternet.Click, TSHelp.Click, TSExit.Click, TSAfa.Click
        Select Case sender.name
            Case "TSNeu"
                Textfelder_leeren()
            Case "TSSave"
                Speichern_Inventar()
            Case "TSCancel"
                Inventar_löschen()
            Case "TSPrint"
                Drucken_Inventar()
            Case "TSExcel"
                Excel_Ausgabe()
            Case "TSAfa"
                Abschreibung()
            Case "TSFirst"
                BindingSourceInventar.MoveFirst()
            Case "TSBack"
                BindingSourceInventar.MovePrevious()
            Case "TSNext"
                BindingSourceInventar.MoveNext()
            Case "TSLast"
                BindingSourceInventar.MoveLast()
            Case "TSInternet"
                Process.Start("http://www.vendor-homepage.example")
            Case "TSEinstellung"
                frmEinstellungen.Show()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
        End Select
    End Sub

    Private Sub Set_Toolbar_Tooltipps()
        ' Each tooltip is the ToolInfo prefix, the translated hint, a line feed and a trailing
        ' space.
        TSNeu.ToolTipText = ToolInfo & GetTerm("tippNeu") & Chr(10) & " "
        TSNeu.Text = GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & Chr(10) & " "
        TSSave.Text = GetTerm("save")
        TSCancel.ToolTipText = ToolInfo & GetTerm("tippcancel") & Chr(10) & " "
        TSCancel.Text = GetTerm("delete")
        TSPrint.ToolTipText = ToolInfo & GetTerm("print") & Chr(10) & " "
        TSPrint.Text = GetTerm("print")
        TSExcel.ToolTipText = ToolInfo & GetTerm("excel") & Chr(10) & " "
        TSExcel.Text = GetTerm("excel")
        TSAfa.ToolTipText = ToolInfo & GetTerm("afa") & Chr(10) & " "
        TSAfa.Text = GetTerm("afa")
        TSFirst.ToolTipText = ToolInfo & GetTerm("tippFirst") & Chr(10) & " "
        TSFirst.Text = GetTerm("first")
        TSBack.ToolTipText = ToolInfo & GetTerm("tippBack") & Chr(10) & " "
        TSBack.Text = GetTerm("Back")
        TSNext.ToolTipText = ToolInfo & GetTerm("tippNext") & Chr(10) & " "
        TSNext.Text = GetTerm("Next")
        TSLast.ToolTipText = ToolInfo & GetTerm("tippLast") & Chr(10) & " "
        TSLast.Text = GetTerm("Last")
        TSEinstellung.ToolTipText = ToolInfo & GetTerm("optionen") & Chr(10) & " "
        TSEinstellung.Text = GetTerm("optionen")
        TSInternet.ToolTipText = ToolInfo & GetTerm("tippInternet") & Chr(10) & " "
        TSInternet.Text = GetTerm("internet")
        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & Chr(10) & " "
        TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & Chr(10) & " "
        TSExit.Text = GetTerm("exit")
    End Sub

    ''' <summary>
    ''' Hands the current row's ID to frmInventarAfa through the shared ClickID; with no current row
    ''' the lookup throws and the dialog is not shown.
    ''' </summary>
    Private Sub Abschreibung()
        Try
            ClickID = BindingSourceInventar.Current("ID")
            frmInventarAfa.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads the table, binds it to the grid, sets headers from the label captions and hides the ID
    ''' and depreciation columns, then sums the rows and formats the price boxes of the first row.
    ''' </summary>
    Private Sub FillDGVInventar(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BindingSourceInventar.DataSource = mTA.BindingSource
            DGVInventar.DataSource = BindingSourceInventar
            With DGVInventar
                .Columns("ID").Visible = False
                .Columns("Kennung").Width = 150
                .Columns("Kennung").HeaderText = lblKennung.Text
                .Columns("Bezeichnung").Width = 200
                .Columns("Bezeichnung").HeaderText = lblBezeichnung.Text
                .Columns("Kaufdatum").Width = 80
                .Columns("Kaufdatum").HeaderText = lblDatum.Text
                .Columns("gekauftbei").Width = 200
                .Columns("gekauftbei").HeaderText = lblgekauftbei.Text
                .Columns("Menge").Width = 80
                .Columns("Menge").HeaderText = lblMenge.Text
                .Columns("Menge").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns("Kaufpreis").Width = 80
                .Columns("Kaufpreis").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ' "c2" shows the value as currency in the current culture with two decimals.
                .Columns("Kaufpreis").DefaultCellStyle.Format = "c2"
                .Columns("Kaufpreis").HeaderText = lblKaufpreis.Text
                .Columns("Restbuchwert").Width = 80
                .Columns("Restbuchwert").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns("Restbuchwert").HeaderText = lblInventurwert.Text
                .Columns("Restbuchwert").DefaultCellStyle.Format = "c2"
                .Columns("AfaLinear").Visible = False
                .Columns("Afadegressiv").Visible = False
                .Columns("NutzungJahre").Visible = False
                .Columns("BeginnJahr").Visible = False
                .Columns("EndeJahr").Visible = False
                .Columns("AfaProz").Visible = False
                .Columns("Afa_je_Jahr").Visible = False
            End With
            ' Read after the defaults above so saved widths and order override them.
            myDGVSettings.ReadDGVSettings((myDGVSettings.GetBaseDirectory) & "tableInventar.xml")
        End If
        ' Summe_berechnen leaves the position on the last row, hence the MoveFirst that follows.
        Summe_berechnen()
        DGVInventar.Select()
        BindingSourceInventar.MoveFirst()

        Try
            If txtRestbuchwert.Text = "" Then
                txtRestbuchwert.Text = "0"
            End If
            ' The text is compared as a number: "125.5" is above zero and is replaced by the bound
            ' value as currency, "0" is kept, and text that cannot be converted throws and falls
            ' back to "0".
            If txtRestbuchwert.Text > 0 Then
                txtRestbuchwert.Text = CDec(BindingSourceInventar.Current("Restbuchwert")).ToString("c2")
            End If
        Catch ex As Exception
            txtRestbuchwert.Text = "0"
        End Try
        Try
            If txtKaufpreis.Text = "" Then
                txtKaufpreis.Text = "0"
            End If
            If txtKaufpreis.Text > 0 Then
                txtKaufpreis.Text = CDec(BindingSourceInventar.Current("Kaufpreis")).ToString("c2")
            End If
        Catch ex As Exception
            txtKaufpreis.Text = "0"
        End Try
    End Sub

    ''' <summary>
    ''' Fills the shared BSInventarAfa instead of a local source; it also replaces mTA.
    ''' </summary>
    Private Sub GetInventarAfa(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BSInventarAfa = mTA.BindingSource
        End If
    End Sub

    ''' <summary>
    ''' Walks the binding source by position rather than reading the table, so every MoveNext also
    ''' fires PositionChanged and reformats the boxes.
    ''' </summary>
    Private Sub Summe_berechnen()
        Dim Anz As Integer = BindingSourceInventar.Count
        BindingSourceInventar.MoveFirst()
        Dim abschreibung As Single
        Dim Einkaufssumme = New Single
        Dim restbuchwert = New Single
        Dim kaufpreis As Single
        ' Rows with DBNull are skipped: prices 100, DBNull and 50.5 give a purchase total of
        ' 150.5. With no rows the loop does not run and both labels show zero.
        For i As Integer = 1 To Anz
            If Not IsDBNull(BindingSourceInventar.Current("Kaufpreis")) Then
                kaufpreis = BindingSourceInventar.Current("Kaufpreis")
                Einkaufssumme = Einkaufssumme + kaufpreis
            End If
            If Not IsDBNull(BindingSourceInventar.Current("Restbuchwert")) Then
                ' Despite its name, abschreibung holds the row's remaining book value.
                abschreibung = BindingSourceInventar.Current("Restbuchwert")
                restbuchwert = restbuchwert + abschreibung
            End If
            BindingSourceInventar.MoveNext()
        Next
        Try
            ToolStripStatusLabel1.Text = GetTerm("Kaufpreis") & " :  " & CDec(Einkaufssumme).ToString("c")
            ToolStripStatusLabel2.Text = GetTerm("Restbuchwert") & " :  " & CDec(restbuchwert).ToString("c")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A description is required; a new record gets quantity 1 and prices 0 when those boxes are
    ''' empty, and the ID comes from MyNewID set by Make_My_New_Id.
    ''' </summary>
    Private Sub Speichern_Inventar()
        If txtBezeichnung.Text = "" Then
            msgTopp = GetTerm("posleer")
            msg = GetMessage("msgbezeichnung")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtKennung.Focus()
        ElseIf NEU = False Then
            Update_Inventar()
        Else
            If txtMenge.Text = "" Then
                txtMenge.Text = "1"
            End If
            If txtKaufpreis.Text = "" Then
                txtKaufpreis.Text = "0"
            End If
            If txtRestbuchwert.Text = "" Then
                txtRestbuchwert.Text = "0"
            End If
            Make_My_New_Id()
            SQL = "INSERT INTO Inventar(ID,Kennung,Bezeichnung,Kaufdatum,gekauftbei,Menge,Kaufpreis,Restbuchwert) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
            ' Values must follow the column list order, because the '?' placeholders are bound by
            ' position.
            Inventar_Befehl_ausfuehren(SQL, CStr(MyNewID), txtKennung.Text, txtBezeichnung.Text, txtKaufdatum.Text, _
                                       txtgekauftbei.Text, txtMenge.Text, txtKaufpreis.Text, txtRestbuchwert.Text)
            NEU = False
            FillDGVInventar("Inventar", "", "", False)
            ' After the refill the last row is selected and NEU is cleared, so a second save
            ' updates instead of inserting again.
            BindingSourceInventar.MoveLast()
            Text_Check(Me.Controls, NEU)
        End If
    End Sub

    ''' <summary>
    ''' Takes the ID from the current row; the seven values bind in order to the seven placeholders
    ''' of the SET list.
    ''' </summary>
    Private Sub Update_Inventar()
        ClickID = BindingSourceInventar.Current("ID")
        SQL = "UPDATE Inventar SET Kennung= ?,Bezeichnung = ?, Kaufdatum= ?,gekauftbei= ?,Menge= ?,Kaufpreis= ?" & _
              ",Restbuchwert= ? WHERE ID = " & ClickID
        Inventar_Befehl_ausfuehren(SQL, txtKennung.Text, txtBezeichnung.Text, txtKaufdatum.Text, txtgekauftbei.Text, _
                                   txtMenge.Text, txtKaufpreis.Text, txtRestbuchwert.Text)
        FillDGVInventar("Inventar", "", "", False)
        NEU = False
        Text_Check(Me.Controls, NEU)
    End Sub

    ''' <summary>
    ''' Every value is added as a string parameter in the given order; OleDb ignores parameter
    ''' names, so only the order matters, and the provider converts the strings to the column types.
    ''' </summary>
    Private Sub Inventar_Befehl_ausfuehren(ByVal befehl As String, ByVal ParamArray werte() As String)
        Using cmd As New OleDbCommand(befehl, conn)
            For Each wert As String In werte
                cmd.Parameters.AddWithValue("?", wert)
            Next
            Try
                conn.Open()
                ' OleDb errors are shown in a message box and the grid is still refilled by the
                ' caller; other exception types propagate, and Finally closes the connection in
                ' both cases.
                cmd.ExecuteNonQuery()
            Catch ex As OleDbException
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                conn.Close()
            End Try
        End Using
    End Sub

    Private Sub Inventar_löschen()
        msgTopp = GetMessage("msgpositioncancel")
        msg = GetMessage("msgposistionwaehlen")
        If DGVInventar.CurrentRow Is Nothing Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Cell 0 is the hidden ID column.
        MerkID = DGVInventar.CurrentRow.Cells(0).Value.ToString

        ' Val returns 0 for an empty or non-numeric cell, such as the grid's empty new row, which
        ' is treated as no selection.
        If Val(MerkID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            SQL = "DELETE FROM" & " Inventar WHERE ID = " & (MerkID)
            ' The confirmation lists cells 1 to 5, the visible fields from the identifier to the
            ' quantity.
            msg = GetTerm("datensatzloeschen") & vbLf & vbLf & DGVInventar.CurrentRow.Cells(1).Value.ToString & vbLf & _
                            DGVInventar.CurrentRow.Cells(2).Value.ToString & vbLf & DGVInventar.CurrentRow.Cells(3).Value.ToString _
                            & vbLf & DGVInventar.CurrentRow.Cells(4).Value.ToString & vbLf & DGVInventar.CurrentRow.Cells(5).Value.ToString
            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                execNQuery(SQL)
            Else
                Exit Sub
            End If
            ' The layout is saved before the refill so column widths changed by the user survive
            ' it.
            myDGVSettings.WriteDGVSettings((myDGVSettings.GetBaseDirectory) & "tableInventar.xml")
            FillDGVInventar("Inventar", "", "", False)
            BindingSourceInventar.MoveNext()
            SQL = ""
        End If
    End Sub

    ''' <summary>
    ''' Clicking a row switches to editing an existing record and enables delete and depreciation,
    ''' even when the load left depreciation disabled.
    ''' </summary>
    Private Sub DGVInventar_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVInventar.CellClick
        Control_Delete_Button(True)
        NEU = False
        Text_Check(Me.Controls, NEU)
        Control_Afa_Button(True)
    End Sub

    ''' <summary>
    ''' Keeps the shared ClickID on the current row and applies the same currency formatting as
    ''' FillDGVInventar each time the row changes.
    ''' </summary>
    Private Sub BindingSourceInventar_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingSourceInventar.PositionChanged
        Try
            ClickID = BindingSourceInventar.Current("ID")
        Catch ex As Exception
        End Try

        Try
            If txtRestbuchwert.Text = "" Then
                txtRestbuchwert.Text = "0"
            End If
            If txtRestbuchwert.Text > 0 Then
                txtRestbuchwert.Text = CDec(BindingSourceInventar.Current("Restbuchwert")).ToString("c2")
            End If
        Catch ex As Exception
            txtRestbuchwert.Text = "0"
        End Try
        Try
            If txtKaufpreis.Text = "" Then
                txtKaufpreis.Text = "0"
            End If
            If txtKaufpreis.Text > 0 Then
                txtKaufpreis.Text = CDec(BindingSourceInventar.Current("Kaufpreis")).ToString("c2")
            End If
        Catch ex As Exception
            txtKaufpreis.Text = "0"
        End Try
    End Sub

    ''' <summary>
    ''' Loads the address table, filtered by the given code, into BindingSourceMyAdress.
    ''' </summary>
    Private Sub FillMe(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BindingSourceMyAdress.DataSource = mTA.BindingSource
        End If
    End Sub

    ''' <summary>
    ''' Sets the shared print settings before showing frmDrucken, which works from them.
    ''' </summary>
    Private Sub Drucken_Inventar()
        DruckAusrichtung = True
        SQL = "select * from Inventar"
        DruckTabelle = "Inventar"
        DruckReport = "Report_Inventar.rdlc"
        frmDrucken.Show()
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

    Private Sub Control_Afa_Button(ByVal modi As Boolean)
        TSAfa.Enabled = modi
    End Sub

    ''' <summary>
    ''' Removes an existing Inventar.xls first so SaveAs writes a fresh file, then starts Excel
    ''' late-bound through CreateObject.
    ''' </summary>
    Public Sub Excel_Ausgabe()
        Dim AnzahlZeilen As Short = 0
        Dim AbzufragendeZeile As Short
        Dim strDestination As String = MyExcelPath & "Inventar.xls"
        If My.Computer.FileSystem.FileExists(strDestination) Then
            My.Computer.FileSystem.DeleteFile(strDestination)
        End If
        xlApp = CreateObject("Excel.Application")
        xlBook = xlApp.Workbooks.Add
        xlSheet = xlBook.Worksheets(1)
        xlSheet.Name = "Inventar.xls"
        ' CShort throws when there are more than 32767 rows.
        AnzahlZeilen = CShort(BindingSourceInventar.Count)
        BindingSourceInventar.MoveFirst()
        xlSheet.Cells(1, 1) = GetTerm("pos")
        xlSheet.Cells(1, 2) = GetTerm("Kennung")
        xlSheet.Cells(1, 3) = GetTerm("bezeichnung")
        xlSheet.Cells(1, 4) = GetTerm("Kaufdatum")
        xlSheet.Cells(1, 5) = GetTerm("gekauftbei")
        xlSheet.Cells(1, 6) = GetTerm("Menge")
        xlSheet.Cells(1, 7) = GetTerm("Kaufpreis")
        xlSheet.Cells(1, 8) = GetTerm("Restbuchwert")

        ' Row 1 holds the headers, so with 3 records data goes to rows 2 to 4 with position
        ' numbers 1 to 3.
        For AbzufragendeZeile = 2 To AnzahlZeilen + 1
            xlSheet.Cells(AbzufragendeZeile, 1) = AbzufragendeZeile - 1
            xlSheet.Cells(AbzufragendeZeile, 2) = Zelltext(BindingSourceInventar.Current("Kennung"))
            xlSheet.Cells(AbzufragendeZeile, 3) = Zelltext(BindingSourceInventar.Current("Bezeichnung"))
            xlSheet.Cells(AbzufragendeZeile, 4) = Zelltext(BindingSourceInventar.Current("Kaufdatum"))
            xlSheet.Cells(AbzufragendeZeile, 5) = Zelltext(BindingSourceInventar.Current("gekauftbei"))
            xlSheet.Cells(AbzufragendeZeile, 6) = Zelltext(BindingSourceInventar.Current("Menge"))
            xlSheet.Cells(AbzufragendeZeile, 7) = Preistext(BindingSourceInventar.Current("Kaufpreis"))
            xlSheet.Cells(AbzufragendeZeile, 8) = Preistext(BindingSourceInventar.Current("Restbuchwert"))
            BindingSourceInventar.MoveNext()
        Next
        xlSheet.SaveAs(strDestination)
        ' Excel is left open and visible with the saved workbook.
        xlSheet.Application.Visible = True
    End Sub

    ''' <summary>
    ''' Turns Nothing and DBNull into an empty cell instead of throwing in CStr.
    ''' </summary>
    Private Function Zelltext(ByVal wert As Object) As String
        If wert Is Nothing OrElse IsDBNull(wert) Then Return ""
        Return CStr(wert)
    End Function

    Private Function Preistext(ByVal wert As Object) As String
        If wert Is Nothing OrElse IsDBNull(wert) Then Return ""
        ' Currency format of the current culture with its default decimals.
        Return CDec(wert).ToString("C")
    End Function

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("inventar.htm")
    End Sub

    ''' <summary>
    ''' F1 opens the same help topic as the toolbar help button.
    ''' </summary>
    Private Sub frmInventar_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("inventar.htm")
        End If
    End Sub


    ''' <summary>
    ''' Saves the grid layout and closes the shared connection before the form is disposed.
    ''' </summary>
    Private Sub frmInventar_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        myDGVSettings.WriteDGVSettings((myDGVSettings.GetBaseDirectory) & "tableInventar.xml")
        CloseMyConnect()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
        e.Cancel = False
    End Sub

End Class
