' Shows and edits the StockGewichte records for one VolkID, taken from the current row of the
' shared stock binding source. On load it builds a table adapter filtered by that ID and binds
' both the grid and the text fields to BindingSourceGewichte, so they follow the same current row.
' It then restores saved grid column settings. The toolbar drives the rest: New clears the fields
' and sets NEU, Save inserts or updates depending on NEU, and Delete asks before removing a row.
' Every write is followed by a fresh FillDGV, and the column layout is written back when the form
' closes.
Option Explicit On
Imports System.Data.OleDb
Imports Imkereiverwaltung_3._0.modVariablen
Imports Imkereiverwaltung_3._0.clsGetData
Imports Imkereiverwaltung_3._0.clsDbIO
Imports Imkereiverwaltung_3._0.modSubModule
Public Class frmStockGewichte
    Dim conn As New OleDbConnection(mCnnStr)
    Dim la As OleDb.OleDbDataAdapter = Nothing
    Dim myDGVSettingsGewichte As clsDGVSettings
    ''' <summary>
    ''' Replaced by a new adapter on every FillDGV call; its BindingSource becomes the data source
    ''' of BindingSourceGewichte.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    ''' <summary>
    ''' True from a click on New until the next save; it decides insert versus update in
    ''' Neues_Gewicht_anlegen and is passed to Text_Check.
    ''' </summary>
    Dim NEU As Boolean = False

    Private Sub frmStockGewichte_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myDGVSettingsGewichte = New clsDGVSettings(DGVGewichte)
        ' A row must be current in Terms.BSStock before the form opens; ClickID keeps this ID as
        ' the filter value for every later reload.
        VolkID = CInt(Terms.BSStock.Current.Item("Volkid"))
        ClickID = VolkID

        Call Control_Settings()
        ' Labels must hold their texts before FillDGV, because FillDGV copies them into the column
        ' headers.
        Set_Labels()
        FillDGV("Stockgewichte", "VolkID", ClickID.ToString, True)

        DataGrid_einrichten(DGVGewichte, 30, 30)
        ' Bindings are added only once; later FillDGV calls swap the DataSource behind
        ' BindingSourceGewichte, so the text fields stay bound.
        Daten_Anbinden_Textfelder_Gewichte()
        Set_Labels()
        Set_Toolbar_Tooltipps()
        Text_Check(Me.Controls, NEU)
    End Sub

	Private Sub FillDGV(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
		' The adapter is filtered on column IDCode equal to Clickcode. If FillTable returns False,
		' the grid keeps its earlier source, but the column setup below still expects the columns
		' ID, VolkID, Datum, Jahr, Gewicht and Wintergewicht.
		mTA = GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
		mTA.ReadOnly = False
		If mTA.FillTable Then
			BindingSourceGewichte.DataSource = mTA.BindingSource
			DGVGewichte.DataSource = BindingSourceGewichte
		End If

        With DGVGewichte
            .Columns("ID").Visible = False
            .Columns("VolkID").Visible = False

            .Columns("Datum").Width = 80
            .Columns("Datum").HeaderText = lblDatum.Text
            .Columns("Jahr").Width = 60
            .Columns("Jahr").HeaderText = lblJahr.Text
            .Columns("Gewicht").Width = 50
            .Columns("Gewicht").HeaderText = lblGewicht.Text
            .Columns("Wintergewicht").HeaderText = chkWintergewicht.Text
        End With

        ' Runs after the default widths, so a stored layout overrides them.
        myDGVSettingsGewichte.ReadDGVSettings(myDGVSettingsGewichte.GetBaseDirectory + "tableStockGewichteEinzeln.xml")
    End Sub

    Private Sub Control_Settings()
		Text = Terms.GetMenuCaption("mnugewichte")
		' Delete and Save stay disabled until a grid row is clicked or New is pressed.
		Control_Delete_Button(False)
		Control_Save_Button(False)
	End Sub

    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSFirst.Click, TSBack.Click, TSNext.Click, TSLast.Click, TSHelp.Click, TSExit.Click
        ' The action is chosen by the control's Name, so renaming a toolbar item drops its action
        ' without an error.
        Dim clickedButtonName As String = sender.name
        Select Case clickedButtonName
            Case Is = "TSNeu" : Textfelder_leeren()
            Case Is = "TSSave" : Neues_Gewicht_anlegen()
            Case Is = "TSCancel" : Gewicht_löschen()
            Case Is = "TSFirst" : BindingSourceGewichte.MoveFirst()
            Case Is = "TSBack" : BindingSourceGewichte.MovePrevious()
            Case Is = "TSNext" : BindingSourceGewichte.MoveNext()
            Case Is = "TSLast" : BindingSourceGewichte.MoveLast()
            Case Is = "TSHelp" : Hilfe_aufrufen()
            Case Is = "TSExit" : Me.Close()
                If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
        End Select
    End Sub
    Private Sub Set_Toolbar_Tooltipps()
        ' Every tooltip is ToolInfo plus the localized tip, ending in a line feed and a space.
        TSNeu.ToolTipText = ToolInfo & Terms.GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = Terms.GetTerm("Neu")

        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippsave") & vbLf & " "
        TSSave.Text = Terms.GetTerm("save")

        TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = Terms.GetTerm("delete")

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


	Private Sub Set_Labels()
		lblDatum.Text = Terms.GetTerm("datum")
		lblJahr.Text = Terms.GetTerm("jahr")
		lblGewicht.Text = Terms.GetTerm("gewicht")
        chkWintergewicht.Text = Terms.GetTerm("wintergewicht")
    End Sub


	Private Sub Daten_Anbinden_Textfelder_Gewichte()
		txtDatum.DataBindings.Add("Text", BindingSourceGewichte, "Datum")
		txtJahr.DataBindings.Add("Text", BindingSourceGewichte, "Jahr")
		txtGewicht.DataBindings.Add("Text", BindingSourceGewichte, "Gewicht")
        chkWintergewicht.DataBindings.Add("Checked", BindingSourceGewichte, "Wintergewicht")
    End Sub


	Private Sub Textfelder_leeren()
		NEU = True
		' Setting txtDatum raises txtDatum_TextChanged, which already fills txtJahr; the next line
		' sets the year again directly.
		txtDatum.Text = CStr(Date.Today)
		txtJahr.Text = Format(Now(), "yyyy")
		txtGewicht.Text = ""
		chkWintergewicht.CheckState = CheckState.Unchecked
		txtGewicht.Focus()
		Text_Check(Me.Controls, NEU)
		Control_Save_Button(True)
	End Sub
	Private Sub txtDatum_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtDatum.TextChanged
		' Takes characters 7 to 10, which is the year for text in the form dd.MM.yyyy. Shorter
		' text gives a partial or empty year.
		txtJahr.Text = Mid(txtDatum.Text, 7, 4)
	End Sub
	Private Sub DGVGewichte_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVGewichte.CellClick
		' Clicking a row switches Save to update mode and enables Delete for that row.
		NEU = False
		Text_Check(Me.Controls, NEU)
		Control_Delete_Button(True)
		Control_Save_Button(True)
	End Sub


	Private Sub Neues_Gewicht_anlegen()
		' Without a pending New, Save updates the current row instead of inserting.
		If Not NEU Then Updaten_Gewichte() : Exit Sub
		Make_My_New_Id()
		' Values go into the SQL text with single quotes doubled. The ID comes from MyNewID,
		' filled by Make_My_New_Id. Wintergewicht is stored as the numeric CheckState, 0 for
		' unchecked and 1 for checked.
		SQL = "INSERT INTO StockGewichte (ID,VolkID,Datum,Jahr,Gewicht,Wintergewicht) VALUES ('" & MyNewID & "', '" & VolkID & "', '" & txtDatum.Text.Replace("'", "''") & "', '" & txtJahr.Text.Replace("'", "''") & "', '" & txtGewicht.Text.Replace("'", "''") & "', '" & chkWintergewicht.CheckState & "')"
		execNQuery(SQL)
		FillDGV("Stockgewichte", "VolkID", ClickID.ToString, True)
		' Moves to the last row of the reloaded list; which record that is depends on the
		' adapter's row order.
		BindingSourceGewichte.MoveLast()
		NEU = False
		Text_Check(Me.Controls, NEU)
	End Sub

	Private Sub Updaten_Gewichte()
		' The ID is read before the reload, because FillDGV replaces the list and its current row.
		MerkID = CInt(BindingSourceGewichte.Current.Item("ID"))
		SQL = "UPDATE StockGewichte SET Datum= '" & txtDatum.Text.Replace("'", "''") & "', Jahr= '" & txtJahr.Text.Replace("'", "''") & "',Gewicht= '" & txtGewicht.Text.Replace("'", "''") & "',Wintergewicht= '" & chkWintergewicht.CheckState & "'" & " WHERE ID = " & MerkID
		execNQuery(SQL)
		FillDGV("Stockgewichte", "VolkID", ClickID.ToString, True)
		' After an update the cursor also jumps to the last row, not to the edited one.
		BindingSourceGewichte.MoveLast()
		Text_Check(Me.Controls, NEU)
	End Sub

	Private Sub Gewicht_löschen()
		msgTopp = Terms.GetMessage("msgpositioncancel")
		msg = Terms.GetMessage("msgposistionwaehlen")
		MerkID = CInt(BindingSourceGewichte.Current.Item("ID"))
		' An ID of 0 shows the "choose a position" message and leaves without deleting.
		If Val(MerkID) = 0 Then
			MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
			Exit Sub
		End If

		SQL = "DELETE FROM StockGewichte WHERE ID = " & MerkID
        ' The confirmation text uses cells 2 to 4 of the current grid row by index, so it depends
        ' on the column order the adapter delivers.
        msg = Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & DGVGewichte.CurrentRow.Cells(2).Value.ToString & vbLf & DGVGewichte.CurrentRow.Cells(3).Value.ToString & vbLf & DGVGewichte.CurrentRow.Cells(4).Value.ToString & vbLf
		If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
			execNQuery(SQL)
		Else
			Exit Sub
		End If
		BindingSourceGewichte.Position = 0   ' Mono: hinter dem Ende der kürzeren Liste wirft das Neubinden; erst auf die erste Zeile
		FillDGV("Stockgewichte", "VolkID", ClickID.ToString, True)
		' After the reload, the cursor moves from the first row to the second if there is one. An
		' empty list disables Delete and Save below.
		BindingSourceGewichte.MoveNext()
		If BindingSourceGewichte.Count = 0 Then
			Control_Delete_Button(False)
			Control_Save_Button(False)
		End If
	End Sub
    Private Sub Hilfe_aufrufen()
        Call HTMLHelp_ShowTopic("stockgewichte.htm")
    End Sub
    Private Sub frmStockgewichte_KeyDown(ByVal eventSender As Object, ByVal eventArgs As KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = CShort(eventArgs.KeyCode)
        Dim Shift As Short = CShort(eventArgs.KeyData \ &H10000)
        ' F1 opens the same help topic as the Help button.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            Call HTMLHelp_ShowTopic("stockgewichte.htm")
        End If
    End Sub
	Private Sub frmStockgewichte_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Saves the grid layout to the same XML file that FillDGV reads, so column changes carry
        ' over to the next opening.
        myDGVSettingsGewichte.WriteDGVSettings(myDGVSettingsGewichte.GetBaseDirectory + "tableStockGewichteEinzeln.xml")
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
End Class
