Imports System.Data.OleDb

''' <summary>
''' Blühkalender: die Pflanzen (Tabelle Pflanzen) mit Blühmonaten, Pollen- und Nektarwert.
''' Blühmonate als Monatszahlen, z.B. "3-5" oder "3,4,7" oder "11-2"; die Monatsspalten zeigen sie farbig.
''' </summary>
Public Class frmBlühzeiten

    ''' <summary>
    ''' True between TSNeu and the next save. It decides whether Pflanze_speichern inserts or
    ''' updates.
    ''' </summary>
    Private NEU As Boolean

    Private Sub frmBlühzeiten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Terms.GetMenuCaption("mnubluehzeiten")
        lblPflanze.Text = Terms.GetTerm("Pflanze")
        lblLatName.Text = Terms.GetTerm("latname")
        lblBlühmonate.Text = Terms.GetTerm("blühmonate")
        lblPollen.Text = Terms.GetTerm("pollen")
        lblNektar.Text = Terms.GetTerm("Nektar")
        TSNeu.Text = Terms.GetTerm("Neu")
        TSSave.Text = Terms.GetTerm("save")
        TSCancel.Text = Terms.GetTerm("delete")
        TSPrint.Text = Terms.GetTerm("print")
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.Text = Terms.GetTerm("exit")
        ' The table must be loaded before the grid is bound, so the data columns exist for the
        ' settings below.
        Call Get_Pflanzen()
        DGVPflanzen.DataSource = BSPflanzen
        With DGVPflanzen
            .Columns("ID").Visible = False
            .Columns("Pflanze").HeaderText = lblPflanze.Text
            .Columns("Pflanze").Width = 150
            .Columns("LatName").HeaderText = lblLatName.Text
            .Columns("Blühmonate").HeaderText = lblBlühmonate.Text
            .Columns("Pollen").Width = 50
            .Columns("Nektar").Width = 50
            ' Je Monat eine schmale Spalte, gefärbt in DGVPflanzen_CellFormatting
            For Monat As Integer = 1 To 12
                ' These are unbound columns named M1 to M12, headed with the current culture's
                ' abbreviated month names. CellFormatting reads the month number back from the
                ' name.
                .Columns.Add("M" & Monat, Globalization.CultureInfo.CurrentCulture.DateTimeFormat.GetAbbreviatedMonthName(Monat))
                .Columns("M" & Monat).Width = 32
            Next
        End With
        ' Each entry holds a control, a property and a field. Clearing first means a repeated load
        ' does not add a second binding to the same property, which would throw.
        For Each Feld In {({txtPflanze, "Text", "Pflanze"}), ({txtLatName, "Text", "LatName"}), ({txtBlühmonate, "Text", "Blühmonate"}), ({numPollen, "Value", "Pollen"}), ({numNektar, "Value", "Nektar"})}
            CType(Feld(0), Control).DataBindings.Clear()
            CType(Feld(0), Control).DataBindings.Add(Feld(1), BSPflanzen, Feld(2), True)
        Next
        NEU = False
        Text_Check(Me.Controls, NEU)
    End Sub

    ''' <summary>
    ''' Reloads all plants sorted by name and replaces the DataSource, so the current position
    ''' starts over at the first row.
    ''' </summary>
    Private Sub Get_Pflanzen()
        Dim la As New OleDbDataAdapter("select * from Pflanzen Order by Pflanze", mCnnStr)
        Dim ds As New DataSet
        la.Fill(ds, "Pflanzen")
        BSPflanzen.DataSource = ds.Tables("Pflanzen")
    End Sub

    ' Liegt der Monat in einem der Bereiche der Blühmonate?
    Friend Function Blüht(ByVal Blühmonate As String, ByVal Monat As Integer) As Boolean
        ' Each comma part is a single month or a range. A single number gives the same value for
        ' Von and Bis. Text that Val cannot read gives 0, and such a part is skipped, so an empty
        ' or missing value never counts as blooming.
        For Each Teil As String In (Blühmonate & "").Split(","c)
            Dim VonBis() As String = Teil.Split("-"c)
            Dim Von As Integer = Val(VonBis(0))
            Dim Bis As Integer = Val(VonBis(VonBis.Length - 1))
            ' A range with Von greater than Bis wraps over the year end. For "11-2", month 1
            ' passes because 1 <= 2, while month 5 fails both 5 >= 11 and 5 <= 2.
            If Von > 0 AndAlso If(Von <= Bis, Monat >= Von And Monat <= Bis, Monat >= Von Or Monat <= Bis) Then Return True
        Next
        Return False
    End Function

    Private Sub DGVPflanzen_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles DGVPflanzen.CellFormatting
        Dim Spalte As String = DGVPflanzen.Columns(e.ColumnIndex).Name
        ' Header cells (row index -1) and columns whose name does not start with M are left
        ' unformatted.
        If e.RowIndex < 0 OrElse Not Spalte.StartsWith("M") Then Exit Sub
        ' Mid strips the M, so column M7 tests month 7 against the row's Blühmonate.
        If Blüht(Convert.ToString(DGVPflanzen.Rows(e.RowIndex).Cells("Blühmonate").Value), CInt(Mid(Spalte, 2))) Then e.CellStyle.BackColor = Color.Gold
    End Sub

    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSPrint.Click, TSHelp.Click, TSExit.Click
        Select Case sender.name
            Case "TSNeu"
                NEU = True
                ' AddNew appends a blank row and makes it current, so the bound inputs show empty
                ' fields for the new plant.
                BSPflanzen.AddNew()
                Text_Check(Me.Controls, NEU)
                txtPflanze.Focus()
            Case "TSSave" : Call Pflanze_speichern()
            Case "TSCancel" : Call Pflanze_löschen()
            Case "TSPrint"
                ' The print form reads these shared values for its query, table and report.
                DruckAusrichtung = True
                SQL = "select * from Pflanzen Order by Pflanze"
                DruckTabelle = "Pflanzen"
                DruckReport = "Report_Blühzeiten.rdlc"
                frmDrucken.Show()
            Case "TSHelp" : HTMLHelp_ShowTopic("bluehzeiten.htm")
            Case "TSExit" : Me.Close()
        End Select
    End Sub

    Private Sub Pflanze_speichern()
        ' The values follow the order of the UPDATE's SET list. The ID is put in front for the
        ' INSERT and after them for the WHERE, matching the positional ? placeholders.
        Dim Werte() As Object = {txtPflanze.Text, txtLatName.Text, txtBlühmonate.Text, CInt(numPollen.Value), CInt(numNektar.Value)}
        If NEU Then
            Make_My_New_Id()
            MerkID = MyNewID
            Befehl_mit_Werten("INSERT INTO Pflanzen (ID,Pflanze,LatName,Blühmonate,Pollen,Nektar) VALUES (?,?,?,?,?,?)", {CObj(MerkID)}.Concat(Werte).ToArray())
        Else
            MerkID = BSPflanzen.Current("ID")
            Befehl_mit_Werten("UPDATE Pflanzen SET Pflanze=?, LatName=?, Blühmonate=?, Pollen=?, Nektar=? WHERE ID=?", Werte.Concat({CObj(MerkID)}).ToArray())
        End If
        NEU = False
        Call Get_Pflanzen()
        ' After the reload the position is at the first row. Find moves it back to the saved plant
        ' by its ID.
        BSPflanzen.Position = BSPflanzen.Find("ID", MerkID)
        Text_Check(Me.Controls, NEU)
    End Sub

    Private Sub Pflanze_löschen()
        ' With no current row there is nothing to delete. The user must confirm with Yes before
        ' the DELETE runs.
        If BSPflanzen.Current Is Nothing Then Exit Sub
        msg = Terms.GetTerm("datensatzloeschen") & Chr(10) & Chr(10) & txtPflanze.Text
        If MessageBox.Show(msg, Terms.GetMessage("msgpositioncancel"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Befehl_mit_Werten("DELETE FROM Pflanzen WHERE ID=?", BSPflanzen.Current("ID"))
        Call Get_Pflanzen()
    End Sub


    Private Sub frmBlühzeiten_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then HTMLHelp_ShowTopic("bluehzeiten.htm")
    End Sub

    ''' <summary>
    ''' Closing is not blocked here.
    ''' </summary>
    Private Sub frmBlühzeiten_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
    End Sub

End Class
