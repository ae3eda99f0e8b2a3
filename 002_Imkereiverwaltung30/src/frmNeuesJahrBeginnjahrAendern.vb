' Lets the user replace the stored range of business years. On load, the form shows the current
' first year and fills the start box with it and the end box with the current year. Saving checks
' both years, limits the end year to the current year, deletes every Geschaeftsjahr row and
' inserts one row per year. It then rereads GJahr and GJBeginn and closes. F1 opens the help
' topic.
Imports System.Data.OleDb
Public Class frmNeuesJahrBeginnjahrAendern

    Dim conn As New OleDbConnection(mCnnStr)
    Dim dagi As New OleDbDataAdapter("select * from Geschaeftsjahr", mCnn)
    Dim dsg As New DataSet
    Dim bsg As New BindingSource

    ''' <summary>
    ''' End year of the range, set by the save handler after its limits are applied and read by the
    ''' end box's TextChanged handler.
    ''' </summary>
    Dim gjahrEnde As Integer

    Private Sub frmNeuesJahrBeginnjahrAendern_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = GetMenuCaption("mnubeginnjahr")
        Set_Labels_Sprache()
        ' Reads the globals again so the labels show the table's current state, not values left
        ' from an earlier form.
        GJahr = Geschäftsjahr_lesen(GJahr)
        GJBeginn = Geschäftsjahrbeginn_lesen(GJBeginn)
        Label3.Text = GJBeginn
        JahrTextBox.Text = GJBeginn
        JahrTextBoxEnde.Text = Date.Today.Year
    End Sub

    Private Sub Set_Labels_Sprache()
        Label2.Text = GetTerm("derzeitigesbeginnjahr")
        Label1.Text = GetTerm("neuesanfangsjahr")
        Label4.Text = GetTerm("bis")
        btnSave.Text = GetTerm("save")
        btnCancel.Text = GetTerm("exit")
    End Sub
    Private Sub Tabelle_Geschäftsjahr_leeren()

        SQL = "DELETE FROM Geschaeftsjahr"
        execNQuery(SQL)

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Val gives 0 for empty or non-numeric text, so a blank start box and one holding "abc"
        ' both get the message.
        If Val(JahrTextBox.Text) = 0 Then
            MessageBox.Show(GetMessage("msgneuesvolk"), GetTerm("Achtung"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            GJahrBeginn = CInt(Val(JahrTextBox.Text))
            Dim gjahrdat As Date = DateTimePicker1.Value
            gjahrEnde = CInt(Val(JahrTextBoxEnde.Text))
            ' An empty end box falls back to the current year, and the next line cuts any later
            ' year down to it.
            If gjahrEnde = 0 Then gjahrEnde = Date.Today.Year
            If gjahrEnde > Date.Today.Year Then gjahrEnde = Date.Today.Year
            If GJahrBeginn > gjahrEnde Then
                MessageBox.Show(GetMessage("msgneuesvolk"), GetTerm("Achtung"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If


            ' The whole table is cleared, so afterwards it holds only the new range.
            Tabelle_Geschäftsjahr_leeren()
            ' Writes one row per year, both ends included, so 2018 to 2021 gives four rows. A
            ' start year later than the end year is rejected above before the table is emptied.
            For jahr As Integer = GJahrBeginn To gjahrEnde
                ' Runs before every insert, which takes MyNewID as the row's ID.
                Make_My_New_Id()
                SQL = "INSERT INTO Geschaeftsjahr(ID,Jahr)VALUES ('" & MyNewID & "', '" & jahr & "')"
                execNQuery(SQL)
            Next
            ' Refreshes the globals from the rewritten table before the form closes.
            GJahr = Geschäftsjahr_lesen(GJahr)
            GJBeginn = Geschäftsjahrbeginn_lesen(GJBeginn)
            Me.Close()
        End If
    End Sub


    Private Sub JahrTextBoxEnde_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JahrTextBoxEnde.TextChanged
        If gjahrEnde > Date.Today.Year Then
            gjahrEnde = Date.Today.Year
            JahrTextBoxEnde.Text = gjahrEnde
        End If
    End Sub
    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("neuesjahr.htm")
    End Sub

    Private Sub frmNeuesJahrBeginnjahrAendern_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' F1 shows the same help topic that Hilfe_aufrufen opens.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("neuesjahr.htm")
        End If
    End Sub

    Private Sub frmNeuesJahrBeginnjahrAendern_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = False

    End Sub
End Class
