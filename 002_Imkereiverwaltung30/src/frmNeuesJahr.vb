''' <summary>
''' Form that adds the next business year to the Geschaeftsjahr table. On load it reads the current
''' year and offers that year plus one, which becomes the only value Save accepts. Save inserts that
''' year with a new ID and re-reads the global year and year-start values. It then pushes the new
''' year into the main window and, if it is open, into the cash book. Other buttons open dialogs for
''' changing the start year or resetting, and the checkbox stores an automatic-check setting.
''' </summary>
Public Class frmNeuesJahr

    Dim conn As OleDb.OleDbConnection = New OleDb.OleDbConnection(mCnnStr)
    Dim dagi As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("select * from Geschaeftsjahr", mCnn)
    Dim dsg As DataSet = New DataSet
    Dim bsg As BindingSource = New BindingSource

    Dim test As Boolean
    ''' <summary>
    ''' The single year Save will accept, fixed at load time before the user can edit the box.
    ''' </summary>
    Dim TestJahr As Int16
    Dim idid As Integer
    Dim EingabeJahr As Short

    Private Sub frmNeuesJahr_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = GetMenuCaption("mnugeschäftsjahr")

        ' The result replaces the global GJahr; the proposed year in the box is derived from it.
        GJahr = Geschäftsjahr_lesen(GJahr)
        JahrTextBox.Text = GJahr + 1
        TestJahr = JahrTextBox.Text

        Set_Labels_Sprache()

    End Sub

    Private Sub Set_Labels_Sprache()
        lblNeuesJahr.Text = GetTerm("neuesjahr")
        chkJahr.Text = GetTerm("automatischpruefen")
        btnBeginnjahr.Text = GetTerm("beginnjahr")
        btnSave.Text = GetTerm("save")
        btnCancel.Text = GetTerm("exit")
        btnReset.Text = GetTerm("zuruecksetzen")
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

    Private Sub btnSave_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim gjj As Short

        ' Val returns a Double, so it is clamped to the Short range before assignment to avoid
        ' overflow; non-numeric text yields 0, which falls below TestJahr and is rejected.
        EingabeJahr = Math.Max(Short.MinValue, Math.Min(Short.MaxValue, Val(JahrTextBox.Text)))

        ' Only an exact match passes: with TestJahr 11, the input 10 hits this branch, 12 hits the
        ' next, and only 11 reaches the insert.
        If EingabeJahr < TestJahr Then

            msgTopp = "Falscher Wert, bereits vorhanden"
            MessageBox.Show(msgTopp, GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Warning)

        ElseIf EingabeJahr >= TestJahr + 1 Then
            msgTopp = "Falscher Wert, es darf nur 1 Jahr mehr sein wie das vorherige !"
            MessageBox.Show(msgTopp, GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Warning)

        Else

            Make_My_New_Id()

            ' TestJahr is written rather than the typed value; the two are equal once this branch
            ' is reached.
            SQL = "INSERT INTO Geschaeftsjahr(ID,Jahr)VALUES ('" & MyNewID & "', '" & TestJahr & "')"

            execNQuery(SQL)

            ' Both globals are re-read after the insert so the rest of the program sees the new
            ' year.
            GJahr = Geschäftsjahr_lesen(GJahr)
            GJBeginn = Geschäftsjahrbeginn_lesen(GJBeginn)

            ' The main window's year box shows the new year; the cash book only when it is open (the
            ' double-click then came from there), as touching it otherwise would create a new one.
            frmMain.JahrTextBox.Text = GJahr
            If Application.OpenForms.OfType(Of frmKasseMain).Any Then
                ' The last tab is relabelled with the new year and a fresh "Alle" tab is appended
                ' after it.
                gjj = frmKasseMain.TabControl1.TabCount

                frmKasseMain.TabControl1.TabPages(gjj - 1).Text = GJahr

                frmKasseMain.TabControl1.TabPages.Add("Alle")

                frmKasseMain.JahrTextBox.Text = GJahr
            End If

            Me.Close()
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
        End If

    End Sub

    Private Sub btnBeginnjahr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBeginnjahr.Click
        frmNeuesJahrBeginnjahrAendern.ShowDialog()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        frmZuruecksetzen.ShowDialog()
    End Sub

    Private Sub chkJahr_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkJahr.CheckedChanged
        ' The check state is stored under the "Anzeige" section of the application's settings,
        ' keyed by the assembly name.
        SaveSetting(My.Application.Info.AssemblyName, "Anzeige", "AutomatikNeuesJahr", chkJahr.CheckState)
    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("neuesjahr.htm")
    End Sub

    Private Sub frmNeuesJahr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' F1 opens the same help topic that Hilfe_aufrufen uses.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            Call HTMLHelp_ShowTopic("neuesjahr.htm")

        End If
    End Sub

    Private Sub frmNeuesJahr_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing from Save or Cancel also raises this event, so disposal is scheduled here as
        ' well.
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog

    End Sub

End Class
