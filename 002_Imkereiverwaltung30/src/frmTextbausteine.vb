' Edits the single set of stored text blocks held in the Textbausteine table. On load, the caption
' and labels are localized, and the table is read through a table adapter into BindingSourceTexte.
' The seven text boxes are then bound to its Text* columns. Saving bypasses the binding and writes
' all seven box contents back with a hand-built UPDATE. F1 opens the help topic, and the close
' button closes and disposes the form.
Imports System.Data.OleDb
Imports Imkereiverwaltung_3._0.clsDbIO
Public Class frmTextbausteine
	Dim myDGVSettings As clsDGVSettings
	Dim conn As New OleDb.OleDbConnection(mCnnStr)
	Public WithEvents mTA As clsDbIO.clsTableAdapter

	Private Sub frmTextbausteine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Me.Text = GetMenuCaption("mnuTextbausteine")
		Get_Design()
		Set_Labels()

		' No ID or click filter is passed, and Alle is False, so which rows are read depends on
		' GetTableAdapter's defaults.
		FillDGV("Textbausteine", "", "", False)
		' This must run after FillDGV, because the bindings attach to whatever BindingSourceTexte
		' holds once the fill has finished.
		Daten_Anbinden_Textfelder()
	End Sub

	Private Sub FillDGV(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
		mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
		mTA.ReadOnly = False
		' BindingSourceTexte is pointed at the adapter's binding source only when FillTable
		' reports success; otherwise it keeps its earlier source.
		If mTA.FillTable Then BindingSourceTexte.DataSource = mTA.BindingSource
	End Sub

	Private Sub Daten_Anbinden_Textfelder()
		' Each binding is cleared before it is added again, so a repeated call cannot add a second
		' binding to the same Text property, which Windows Forms rejects.
		txtMWSt.DataBindings.Clear()
		txtMWSt.DataBindings.Add("Text", BindingSourceTexte, "TextMWSt")
		txtTop.DataBindings.Clear()
		txtTop.DataBindings.Add("Text", BindingSourceTexte, "TextTop")
		txtBottom.DataBindings.Clear()
		txtBottom.DataBindings.Add("Text", BindingSourceTexte, "TextBottom")
		txtWerbung.DataBindings.Clear()
		txtWerbung.DataBindings.Add("Text", BindingSourceTexte, "TextWerbung")
		txtLieferung.DataBindings.Clear()
		txtLieferung.DataBindings.Add("Text", BindingSourceTexte, "TextLieferung")
		txtRabatt.DataBindings.Clear()
		txtRabatt.DataBindings.Add("Text", BindingSourceTexte, "TextRabatt")
		txtSkonto.DataBindings.Clear()
		txtSkonto.DataBindings.Add("Text", BindingSourceTexte, "TextSkonto")
	End Sub

	Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
		' The update always targets the row with ID 1, whatever record the binding source
		' currently shows.
		ClickID = 1
		' Each single quote is doubled, so apostrophes typed into a box do not end the SQL string
		' literal early.
		SQL = _
			"UPDATE Textbausteine SET " & _
				"TextTop = '" & txtTop.Text.Replace("'", "''") & _
				"', TextBottom= '" & txtBottom.Text.Replace("'", "''") & _
				"', TextWerbung= '" & txtWerbung.Text.Replace("'", "''") & _
				"', TextLieferung= '" & txtLieferung.Text.Replace("'", "''") & _
				"', TextRabatt= '" & txtRabatt.Text.Replace("'", "''") & _
				"', TextSkonto= '" & txtSkonto.Text.Replace("'", "''") & _
				"', TextMWSt= '" & txtMWSt.Text.Replace("'", "''") & _
				"' WHERE ID = " & ClickID
		execNQuery(SQL)

	End Sub

	Private Sub Set_Labels()
		lblText_Top.Text = GetTerm("text_top")
		lblText_Bottom.Text = GetTerm("text_bottom")
		lblWerbung.Text = GetTerm("text_werbung")
		lblText_Lieferung.Text = GetTerm("text_lieferung")
		lblText_Mwst.Text = GetTerm("text_mwst")
		lblText_Rabatt.Text = GetTerm("text_rabatt")
		lblText_Skonto.Text = GetTerm("text_skonto")

		btnClose.Text = GetTerm("exit")
		btnSave.Text = GetTerm("save")
	End Sub

	Private Sub Hilfe_aufrufen()
		HTMLHelp_ShowTopic("textbausteine.htm")
	End Sub

	Private Sub frmTextbausteine_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' Only F1 is acted on here; all other keys leave this handler without effect.
		Select Case KeyCode
			Case System.Windows.Forms.Keys.F1
				KeyCode = 0
				HTMLHelp_ShowTopic("textbausteine.htm")
		End Select
	End Sub

	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Me.Close()
		If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
	End Sub

End Class
