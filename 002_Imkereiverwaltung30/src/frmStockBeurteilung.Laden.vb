' Sets up the hive-assessment form for the colony that is selected on frmStockkarte, and wires the
' value-preset menu. The Load handler copies the colony ID and reads the settings. It loads the
' assessment rows and the breeding-register record by key, and fills the year labels. It then
' computes the honey, feed and weighted totals. CreateKontextMenu_Print runs after Wertung is
' known, because Wertung decides how many preset entries appear under TSVorbelegung. Picking an
' entry sets Vwert through ContextMenu_Click.
Option Explicit On 

Imports Microsoft.VisualBasic.Collection
Imports clsDBIO
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports clsDBTransaction

Partial Public Class frmStockBeurteilung
    Inherits System.Windows.Forms.Form

    Private Sub frmStockBeurteilung_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        myDGVSettings = New clsDGVSettings(DGVUrteil)

        Control_Settings()
        ' The colony ID is the key for both FillMe and FillUrteil below.
        ClickID = VolkIDMerk
        GetEinstellungen("Einstellungen", "", "", False)

        FillMe("MyAdress", "", ClickID, False)  ''Für Alle
        Wertung = BSEinstellungen.Current("Wertesystem")
        ' A stored value of 0 is treated as unset and becomes 6. This must happen before
        ' CreateKontextMenu_Print, which reads Wertung.
        If Wertung = 0 Then Wertung = 6
        lblWertungSystem.Text = "System  : " & Wertung

        FillUrteil("Stockbeurteilung", "VolkID", ClickID, True)
        Daten_Anbinden_Textfelder()
        ''Deshalb weil eigener Tab in Stockkarte 
        txtZuchtbuchNr.Text = frmStockkarte.txtZuchtbuchNr.Text
        ' An empty register number is replaced by a formatted placeholder so that FillZuchtbuch
        ' always receives a key of the expected shape.
        If txtZuchtbuchNr.Text = "" Then txtZuchtbuchNr.Text = "00-000-00000-0000"
        Zuchtbuchnummer = txtZuchtbuchNr.Text
        FillZuchtbuch("Zuchtbuch", "ZuchtbuchNr", MyString(Zuchtbuchnummer), True)

        txtErfassungstag.Text = Today.Date
        txtErfassungstag.Focus()
        DataGrid_einrichten(DGVUrteil, 30, 30)
        Control_Neu_Button(True)
        Control_Save_Button(False)
        Control_Delete_Button(False)
        Set_Toolbar_Tooltipps()
        ToolStripStatusLabel1.Text = Terms.GetTerm("bienenvolk") & " :  " & frmStockkarte.lblKennung.Text
        Text_Check(Me.Controls, Neu)
        CreateKontextMenu_Print()
        ' These label the current year GJahr and the two years before it. For example, with GJahr
        ' = N the labels show N, N-1 and N-2.
        lblJetzt.Text = GJahr
        lblJetztF.Text = GJahr
        lblJetzt1.Text = GJahr - 1
        lblJetzt1F.Text = GJahr - 1
        lblJetzt2.Text = GJahr - 2
        lblJetzt2F.Text = GJahr - 2
        Rechnen_Honig()
        Rechnen_Futter()
        ' The text "0" means the colony belongs to no test group, so the group box stays hidden.
        If frmStockkarte.lblPruefgruppeBezeichnung.Text <> "0" Then
            lblPruefvolk.Text = Terms.GetTerm("Pruefvolk")
            GroupPruef.Visible = True
            lblPruefgruppe.Text = frmStockkarte.lblPruefgruppeBezeichnung.Text

        Else
            GroupPruef.Visible = False
        End If
        ' The weighting is switched on before Summe_berechnen, so the first total shown is
        ' computed with weighting.
        TSWichtung.Checked = True
        Wichtung_ein()
        Summe_berechnen()
    End Sub


    Public WithEvents mTA As clsDbIO.clsTableAdapter

    Public Sub CreateKontextMenu_Print()
        ' The parent items have empty text, so each numbered entry's text is just "- n -".
        Dim X1 = CreateMenuItem("", "Clicki1")
        Dim X2 = CreateMenuItem("", "Clicki2")
        Dim X3 = CreateMenuItem("", "Clicki3")
        Dim X4 = CreateMenuItem("", "Clicki4")
        Dim X5 = CreateMenuItem("", "Clicki5")
        Dim X6 = CreateMenuItem("", "Clicki6")

        Dim SubmenuItem As ToolStripMenuItem

        SubmenuItem = CreateMenuItem("- 1 -" & X1.Text, "Clicki1")
        AddSubItem(X1, SubmenuItem)
        SubmenuItem = CreateMenuItem("- 2 -" & X2.Text, "Clicki2")
        AddSubItem(X2, SubmenuItem)
        SubmenuItem = CreateMenuItem("- 3 -" & X3.Text, "Clicki3")
        AddSubItem(X3, SubmenuItem)
        SubmenuItem = CreateMenuItem("- 4 -" & X4.Text, "Clicki4")
        AddSubItem(X4, SubmenuItem)
        ' With Wertung = 5 the entries run 1 to 5, with 6 they run 1 to 6, and any other value
        ' gives only 1 to 4.
        If Wertung = 5 Then
            SubmenuItem = CreateMenuItem("- 5 -" & X5.Text, "Clicki5")
            AddSubItem(X5, SubmenuItem)
        End If

        If Wertung = 6 Then
            SubmenuItem = CreateMenuItem("- 5 -" & X5.Text, "Clicki5")
            AddSubItem(X5, SubmenuItem)
            SubmenuItem = CreateMenuItem("- 6 -" & X6.Text, "Clicki6")
            AddSubItem(X6, SubmenuItem)
        End If
        ' Only X1 and a separator go into myMenu. X1 no longer has a click handler, because
        ' AddSubItem removed it.
        myMenu.Items.Add(CType(X1, ToolStripItem))
        myMenu.Items.Add(New ToolStripSeparator())
    End Sub
    ''' <summary>
    ''' Every item gets ContextMenu_Click, and the name is the only thing that handler matches on.
    ''' </summary>
    Private Function CreateMenuItem(ByVal text As String, Optional ByVal name As String = "") As ToolStripMenuItem
        Dim handler As EventHandler = AddressOf ContextMenu_Click
        Return New ToolStripMenuItem(text, Nothing, handler, name)
    End Function

    Private Sub AddSubItem(ByVal owner As ToolStripMenuItem, ByVal item As ToolStripMenuItem)
        TSVorbelegung.DropDownItems.Add(CType(item, ToolStripItem))
        ' The handler is detached from the parent, so only the numbered entry placed in
        ' TSVorbelegung reacts to clicks.
        RemoveHandler owner.Click, AddressOf ContextMenu_Click
    End Sub

    Private Sub ContextMenu_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim clickedItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim name As String = clickedItem.Name
        ' An unmatched name leaves Vwert unchanged.
        Select Case name
            Case "Clicki1"
                Vwert = 1
            Case "Clicki2"
                Vwert = 2
            Case "Clicki3"
                Vwert = 3
            Case "Clicki4"
                Vwert = 4
            Case "Clicki5"
                Vwert = 5
            Case "Clicki6"
                Vwert = 6
        End Select
    End Sub

End Class
