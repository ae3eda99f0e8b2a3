Imports System.Data.OleDb

''' <summary>
''' Arbeitsplan: wiederkehrende Tätigkeiten (Tabelle Arbeitsplan), daraus Termine erzeugen.
''' Wiederholung = Abstand in Tagen (0 = einmal).
''' </summary>
Public Class frmTerminArbeitsplan

    ''' <summary>
    ''' True from TSNeu until a save; Arbeitsplan_speichern reads it to choose INSERT or UPDATE, and
    ''' Text_Check receives it.
    ''' </summary>
    Private NEU As Boolean

    Private Sub frmTerminArbeitsplan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Terms.GetTerm("arbeitsplan")
        lblTätigkeit.Text = Terms.GetTerm("taetigkeit")
        lblStartdatum.Text = Terms.GetTerm("von")
        lblEnddatum.Text = Terms.GetTerm("bis")
        lblWiederholung.Text = Terms.GetTerm("wiederholung")
        TSNeu.Text = Terms.GetTerm("Neu")
        TSSave.Text = Terms.GetTerm("save")
        TSCancel.Text = Terms.GetTerm("delete")
        TSTermine.Text = Terms.GetMenuCaption("mnutermine")
        TSPrint.Text = Terms.GetTerm("print")
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.Text = Terms.GetTerm("exit")
        Call Get_Arbeitsplan()
        ' Beim ersten Aufruf (ausgeliefert wird ein Eintrag) die Standardtätigkeiten eintragen
        If BSArbeitsplan.Count <= 1 Then
            ' The table is read again so the binding source holds the new rows before the grid is
            ' bound.
            Call Arbeitsplan_erstellen()
            Call Get_Arbeitsplan()
        End If
        ' Grid and text boxes share BSArbeitsplan, so choosing a grid row shows that row in the
        ' text boxes.
        DGVArbeitsplan.DataSource = BSArbeitsplan
        With DGVArbeitsplan
            .Columns("ID").Visible = False
            .Columns("Tätigkeit").HeaderText = lblTätigkeit.Text
            .Columns("Tätigkeit").Width = 300
            .Columns("Startdatum").HeaderText = lblStartdatum.Text
            .Columns("Enddatum").HeaderText = lblEnddatum.Text
            .Columns("Wiederholung").HeaderText = lblWiederholung.Text
        End With
        ' Each inner array pairs a control with its column. Clearing first stops a repeated load
        ' from adding a second Text binding, which would throw.
        For Each Feld In {({txtTätigkeit, "Tätigkeit"}), ({txtStartdatum, "Startdatum"}), ({txtEnddatum, "Enddatum"}), ({txtWiederholung, "Wiederholung"})}
            Feld(0).DataBindings.Clear()
            Feld(0).DataBindings.Add("Text", BSArbeitsplan, Feld(1), True)
        Next
        NEU = False
        Text_Check(Me.Controls, NEU)
    End Sub

    ''' <summary>
    ''' The adapter opens and closes the connection itself. Each call binds a fresh table, so grid
    ''' and text boxes return to the first row.
    ''' </summary>
    Private Sub Get_Arbeitsplan()
        Dim la As New OleDbDataAdapter("select * from Arbeitsplan", mCnnStr)
        Dim ds As New DataSet
        la.Fill(ds, "Arbeitsplan")
        BSArbeitsplan.DataSource = ds.Tables("Arbeitsplan")
    End Sub

    ''' <summary>
    ''' One handler serves all seven toolbar buttons and chooses by the sender's Name, so a renamed
    ''' button stops doing anything.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSTermine.Click, TSPrint.Click, TSHelp.Click, TSExit.Click
        Select Case sender.name
            Case "TSNeu"
                NEU = True
                ' The new row lives only in the binding source until Arbeitsplan_speichern writes
                ' it.
                BSArbeitsplan.AddNew()
                txtStartdatum.Text = Date.Today
                txtWiederholung.Text = "0"
                Text_Check(Me.Controls, NEU)
                txtTätigkeit.Focus()
            Case "TSSave" : Call Arbeitsplan_speichern()
            Case "TSCancel" : Call Arbeitsplan_löschen()
            Case "TSTermine" : Call Termine_erstellen()
            Case "TSPrint"
                DruckAusrichtung = False
                SQL = "select * from Arbeitsplan Order by Tätigkeit"
                DruckTabelle = "Arbeitsplan"
                DruckReport = "Report_Arbeitsplan.rdlc"
                frmDrucken.Show()
            Case "TSHelp" : HTMLHelp_ShowTopic("termine.htm")
            Case "TSExit" : Me.Close()
        End Select
    End Sub

    Private Sub Arbeitsplan_speichern()
        ' Values come from the text box text, not the bound row. Placeholders bind by position:
        ' INSERT gets ID then the four values, UPDATE the four values then the ID for WHERE.
        Dim Werte() As Object = {txtTätigkeit.Text, txtStartdatum.Text, txtEnddatum.Text, txtWiederholung.Text}
        If NEU Then
            Make_My_New_Id()
            MerkID = MyNewID
            Befehl_mit_Werten("INSERT INTO Arbeitsplan (ID,Tätigkeit,Startdatum,Enddatum,Wiederholung) VALUES (?,?,?,?,?)", {CObj(MerkID)}.Concat(Werte).ToArray())
        Else
            MerkID = BSArbeitsplan.Current("ID")
            Befehl_mit_Werten("UPDATE Arbeitsplan SET Tätigkeit=?, Startdatum=?, Enddatum=?, Wiederholung=? WHERE ID=?", Werte.Concat({CObj(MerkID)}).ToArray())
        End If
        NEU = False
        Call Get_Arbeitsplan()
        ' Reloading resets the position, so the saved record is found again by its remembered ID.
        BSArbeitsplan.Position = BSArbeitsplan.Find("ID", MerkID)
        Text_Check(Me.Controls, NEU)
    End Sub

    Private Sub Arbeitsplan_löschen()
        If BSArbeitsplan.Current Is Nothing Then Exit Sub
        msg = Terms.GetTerm("datensatzloeschen") & Chr(10) & Chr(10) & txtTätigkeit.Text
        If MessageBox.Show(msg, Terms.GetMessage("msgpositioncancel"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Befehl_mit_Werten("DELETE FROM Arbeitsplan WHERE ID=?", BSArbeitsplan.Current("ID"))
        Call Get_Arbeitsplan()
    End Sub

    ' Trägt die Tätigkeit ab dem Startdatum alle <Wiederholung> Tage bis zum Enddatum in die Termine ein
    Private Sub Termine_erstellen()
        ' A start day S, end S+14 and Wiederholung 7 give three appointments: S, S+7 and S+14.
        Dim Termin, Ende As Date
        ' An unreadable start date creates nothing; an unreadable or empty end date gives a
        ' one-day range and one appointment. An end before the start writes none.
        If Not Date.TryParse(txtStartdatum.Text, Termin) Then Exit Sub
        If Not Date.TryParse(txtEnddatum.Text, Ende) Then Ende = Termin
        ' Val reads leading digits, so "7 Tage" gives 7 and text without a number gives 0.
        Dim Tage As Integer = Val(txtWiederholung.Text)
        Do While Termin <= Ende
            Make_My_New_Id()
            ' Both dates are written as dd.MM.yyyy text, with Datum set to today; VolkID and
            ' priority are 0.
            Befehl_mit_Werten("INSERT INTO Termine (ID,VolkID,Datum,Termin,Tätigkeit,Priorität,erinnern,erledigt) VALUES (?,?,?,?,?,?,?,?)", _
                             MyNewID, 0, Date.Today.ToString("dd.MM.yyyy"), Termin.ToString("dd.MM.yyyy"), txtTätigkeit.Text, 0, True, False)
            ' A repetition of 0 or less stops after the first insert; otherwise the date keeps
            ' growing, so the loop ends.
            If Tage <= 0 Then Exit Do
            Termin = Termin.AddDays(Tage)
        Loop
    End Sub


    Private Sub frmTerminArbeitsplan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then HTMLHelp_ShowTopic("termine.htm")
    End Sub

    Private Sub frmTerminArbeitsplan_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
    End Sub

End Class
