Option Explicit On

Imports System.Data.OleDb

Public Class frmStandVerpaechter
    ''' <summary>
    ''' The connection built from mCnnStr is created with the form, but the form's queries go
    ''' through Terms.mCnn.
    ''' </summary>
    Dim conn As New OleDbConnection(mCnnStr)
    ''' <summary>
    ''' A new adapter is created on each call to Paechter_einlesen and stored here, replacing the
    ''' previous one.
    ''' </summary>
    Dim la As OleDbDataAdapter = Nothing

    ''' <summary>
    ''' Takes the stand from the current record of frmStandMain, loads that stand's lessor rows into
    ''' BSPacht, and makes sure at least one row exists. It then binds the text boxes to BSPacht and
    ''' sets the localized toolbar texts and labels.
    ''' </summary>
    Private Sub frmStandVerpaechter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Terms.GetTerm("verpaechter")

        'hier mit dem MainForm (Stand) verbinden

        StandID = frmStandMain.BSStand.Current("StandID")

        Dim AdressID As Integer = 0
        Dim Leer As String = "?"

        Paechter_einlesen()

        ' A stand without a lessor row gets a placeholder row with "?" texts, Pacht "0,0" and
        ' AdressID 0. Save and delete both read BSPacht.Current("ID"), so they need a current row.
        If BSPacht.Count = 0 Then
            Make_My_New_Id()
            SQL = "INSERT INTO StandVerPaechter (ID,StandID,AdressID,Name,Wohnort,Pacht,Pachtablaufdatum,Vertrag) VALUES ('" & MyNewID & "', '" & StandID & "', '" & AdressID & "', '" & Leer & "', '" & Leer & "', '0,0', '" & Leer & "', '" & Leer & "')"
            execNQuery(SQL)
            ' Reloads so that BSPacht holds the row just inserted and has a current record.
            Paechter_einlesen()
        End If

        ' Each binding is cleared before it is added, because WinForms throws when two bindings in
        ' one collection target the same property.
        txtName.DataBindings.Clear()
        txtName.DataBindings.Add(New Binding("Text", BSPacht, "Name", True))

        txtWohnort.DataBindings.Clear()
        txtWohnort.DataBindings.Add(New Binding("Text", BSPacht, "Wohnort", True))

        txtPacht.DataBindings.Clear()
        txtPacht.DataBindings.Add(New Binding("Text", BSPacht, "Pacht", True))

        txtPachtablaufdatum.DataBindings.Clear()
        txtPachtablaufdatum.DataBindings.Add(New Binding("Text", BSPacht, "Pachtablaufdatum", True))

        txtPachtpfad.DataBindings.Clear()
        txtPachtpfad.DataBindings.Add(New Binding("Text", BSPacht, "Vertrag", True))

        Set_Toolbar_Tooltipps()
        Set_Labels()

    End Sub

    ''' <summary>
    ''' Fills a new DataTable with every StandVerPaechter row whose StandID equals the current
    ''' StandID, then makes it the DataSource of BSPacht. Bound edits that were not saved are
    ''' replaced by the database values.
    ''' </summary>
    Private Sub Paechter_einlesen()
        SQL = "select * from StandVerPaechter WHERE StandID=" & StandID
        la = New OleDbDataAdapter(SQL, Terms.mCnn)
        Terms.mCnn.Open()
        Dim mDs As DataSet = New DataSet
        Try
            la.Fill(mDs, "StandVerPaechter")
        Finally
            ' The Finally closes the shared connection even when Fill fails, so later Open calls
            ' on Terms.mCnn do not meet a connection that is still open.
            Terms.mCnn.Close()
        End Try

        Dim myTable As DataTable = mDs.Tables("StandVerPaechter")

        BSPacht.DataSource = myTable
    End Sub

    ''' <summary>
    ''' One handler serves the toolbar buttons and chooses the action from the late-bound Name of
    ''' the sender.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSCancel.Click, TSVertrag.Click, TSExit.Click, TSHelp.Click, TSAdresseSuchen.Click, TSSave.Click

        Select Case sender.name
            Case "TSNeu"
                Exit Sub
            Case "TSSave"
                StandVerpaechter_Update()
            Case "TSCancel"
                StandVerpaechter_loeschen()
            Case "TSVertrag"
                Vertrag_einfügen()
            Case "TSAdresseSuchen"
                ' Tells frmAdresseHolen which form opened it. By the comment in
                ' StandVerpaechter_Update, the chosen address ID is then written into txtAdressID.
                KommeVonVariable = enumFormName.frmStandVerpaechter
                frmAdresseHolen.ShowDialog()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
                If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
        End Select

    End Sub

    ''' <summary>
    ''' Only the path of the chosen file is stored, in txtPachtpfad; the file is not opened here.
    ''' Its TextChanged handler updates the link, and the path reaches the database only on Save.
    ''' </summary>
    Private Sub Vertrag_einfügen()

        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1.InitialDirectory = (My.Application.Info.DirectoryPath)
        OpenFileDialog1.Filter = "All Files|*.*|PDF (*.pdf)|*.pdf|Dokumente (*.doc)|*.doc|Textfile (*.txt)|*.txt"
        ' FilterIndex is 1-based, so the dialog opens with the "All Files" filter.
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                txtPachtpfad.Text = OpenFileDialog1.FileName.ToString()
            Catch Exc As Exception
                MessageBox.Show("Cannot read file, Original error: " & Exc.Message)
            Finally
            End Try
        End If

    End Sub

    Private Sub Set_Toolbar_Tooltipps()
        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippsave") & vbLf & " "
        TSSave.Text = Terms.GetTerm("save")

        TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = Terms.GetTerm("delete")

        TSAdresseSuchen.ToolTipText = ToolInfo & Terms.GetTerm("adressesuchen") & vbLf & " "
        TSAdresseSuchen.Text = Terms.GetTerm("adressesuchen")

        TSVertrag.ToolTipText = ToolInfo & Terms.GetTerm("pachtvertrag") & vbLf & " "
        TSVertrag.Text = Terms.GetTerm("pachtvertrag")


        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = Terms.GetTerm("help")

        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & vbLf & " "
        TSExit.Text = Terms.GetTerm("exit")
    End Sub

    Private Sub Set_Labels()
        Try
            lblName.Text = Terms.GetTerm("Name")
            lblWohnort.Text = Terms.GetTerm("ort")
            lblPacht.Text = Terms.GetTerm("pacht")
            ' Builds on the text that lblPacht received on the previous line, so these two steps
            ' must stay in this order.
            lblPachtablaufdatum.Text = lblPacht.Text & " " & Terms.GetTerm("Ablaufdatum")
            lblPachtvertrag.Text = Terms.GetTerm("Pachtvertrag")

        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel1.DoubleClick
        ' Opens the stored path with the program associated with it in the shell.
        System.Diagnostics.Process.Start(LinkLabel1.Text)
    End Sub


    Private Sub txtPachtpfad_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPachtpfad.TextChanged
        LinkLabel1.Text = txtPachtpfad.Text
        ' "?" is the placeholder for a missing contract, so the link is hidden only for that
        ' value.
        If LinkLabel1.Text <> "?" Then
            LinkLabel1.Visible = True
        Else
            LinkLabel1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The handler runs when the binding sets the text and when focus is elsewhere. Setting Text
    ''' inside it raises the event again.
    ''' </summary>
    Private Sub txtPacht_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPacht.TextChanged
        ' Nicht während der Eingabe umformatieren, sonst wird der getippte Betrag verstümmelt
        If txtPacht.Focused Then Exit Sub
        ' Text ohne Betrag (ein einzelnes "-", Buchstaben) bleibt, wie er gespeichert wurde
        If IsNumeric(txtPacht.Text) Then
            ' Formats with the current culture's currency. For example, "12,5" under a German
            ' culture becomes "12,50 €".
            txtPacht.Text = CDec(txtPacht.Text).ToString("c")
        ElseIf txtPacht.Text = "" Then
            ' The new "0" raises TextChanged again, and that second pass formats it as a currency
            ' amount.
            txtPacht.Text = "0"
        End If
    End Sub

#Region "Arbeitsroutinen"

    ''' <summary>
    ''' The row itself stays in the table. Its fields are reset to the placeholders and written back
    ''' with AdressID 0, so BSPacht keeps a current row.
    ''' </summary>
    Private Sub StandVerpaechter_loeschen()
        txtName.Text = "?"
        txtWohnort.Text = "?"
        txtPacht.Text = "0"
        txtPachtablaufdatum.Text = "?"
        txtPachtpfad.Text = "?"

        ClickID = Me.BSPacht.Current("ID")

        StandID = frmStandMain.BSStand.Current("StandID")
        Dim AdressID As Integer = 0

        SQL = "UPDATE StandVerPaechter SET Name= '" & txtName.Text & "',StandID = '" & StandID & "',AdressID = '" & AdressID & "',Wohnort = '" & txtWohnort.Text & "', Pacht= '" & txtPacht.Text & "',Pachtablaufdatum = '" & txtPachtablaufdatum.Text & "',Vertrag = '" & txtPachtpfad.Text & "' WHERE ID = " & ClickID
        execNQuery(SQL)

    End Sub

    ''' <summary>
    ''' Writes the current text box values into the row with the ID of BSPacht.Current. Empty fields
    ''' are first filled with the same placeholders that the insert in Load uses.
    ''' </summary>
    Private Sub StandVerpaechter_Update()
        ClickID = Me.BSPacht.Current("ID")
        StandID = frmStandMain.BSStand.Current("StandID")
        ' frmAdresseHolen trägt die ID der gewählten Adresse in txtAdressID ein
        Dim AdressID As Integer = Val(txtAdressID.Text)

        Const Leer As String = "?"

        If txtName.Text = "" Then txtName.Text = Leer
        If txtWohnort.Text = "" Then txtWohnort.Text = Leer
        If txtPacht.Text = "" Then txtPacht.Text = "0"
        If txtPachtablaufdatum.Text = "" Then txtPachtablaufdatum.Text = Leer
        If txtPachtpfad.Text = "" Then txtPachtpfad.Text = Leer

        SQL = "UPDATE StandVerPaechter SET Name= ?,StandID = '" & StandID & "',AdressID = '" & AdressID & "',Wohnort = ?, Pacht= ?,Pachtablaufdatum = ?,Vertrag = ? WHERE ID = " & ClickID
        ' OleDb fills "?" markers by position and ignores parameter names. The five AddWithValue
        ' calls must therefore stay in the same order as the markers: Name, Wohnort, Pacht,
        ' Pachtablaufdatum, Vertrag.
        Dim cmd As New OleDbCommand(SQL, Terms.mCnn)
        cmd.Parameters.AddWithValue("@Name", txtName.Text)
        cmd.Parameters.AddWithValue("@Wohnort", txtWohnort.Text)
        cmd.Parameters.AddWithValue("@Pacht", txtPacht.Text)
        cmd.Parameters.AddWithValue("@Pachtablaufdatum", txtPachtablaufdatum.Text)
        cmd.Parameters.AddWithValue("@Vertrag", txtPachtpfad.Text)
        ' A failure is only shown in a message box, and the Finally returns the shared connection
        ' to the closed state.
        Try
            Terms.mCnn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Terms.mCnn.Close()
        End Try

    End Sub

#End Region

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("Verpaechter.htm")
    End Sub

#Region "Key einzeln abfangen"
    '############################################################################
    '## Abfangen des Hilfe Befehls (F1 Taste = Hilfe)
    Private Sub frmStandVerpaechter_KeyDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' F1 opens the same help topic as the toolbar help button.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("Verpaechter.htm")
            Exit Sub
        End If
    End Sub
#End Region

#Region "Form-Exit"
    '###############################################################
    Private Sub frmStandVerpaechter_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Lets the close go ahead and queues Dispose through BeginInvoke, so it runs after the
        ' close has finished.
        e.Cancel = False
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
#End Region

End Class
