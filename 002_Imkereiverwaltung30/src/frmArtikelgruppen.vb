''' <summary>
''' Maintains the list of article groups. It loads the Artikelgruppe table, sorted by Nr, into a
''' binding source that feeds a grid and two bound text boxes, and the toolbar adds, renames or
''' deletes groups through SQL commands. The NEU flag decides between insert and update when saving:
''' Neue_Eingabe sets it, and a row click or a completed save clears it. After each change the table
''' is reloaded and the tab pages of frmArtikel are rebuilt, one per group in Nr order. Groups with
''' Nr 0 to 3 cannot be deleted.
''' </summary>
Public Class frmArtikelgruppen


    Private conn As New OleDb.OleDbConnection(mCnnStr)
    Private la As OleDb.OleDbDataAdapter = Nothing
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    Private STRBefehl As String
    Private NEU As Boolean = False    'Flag ob neubeginn oder nur Update

    ''' <summary>
    ''' Loading must come before the text boxes are bound, because the bindings need the data table
    ''' already set on BindingSourceArtikelgruppen. The boxes then follow whichever row the grid
    ''' selects.
    ''' </summary>
    Private Sub frmArtikelgruppen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Control_Settings()

        Artikelgruppe_laden()

        DataGrid_einrichten(DGVArtikelgruppen, 30, 30)

        txtArtikelgruppe.DataBindings.Add("Text", BindingSourceArtikelgruppen, "Artikelgruppe")
        txtArtikelgruppeNr.DataBindings.Add("Text", BindingSourceArtikelgruppen, "Nr")

        Set_Toolbar_Tooltipps()
    End Sub

    Private Sub Control_Settings()
        Text = GetMenuCaption("mnuartikelgruppen")
        Me.Height = 430
        Set_Labels()
    End Sub

    ''' <summary>
    ''' One handler serves all five toolbar buttons and picks the action by the sender's control
    ''' name, so a button whose name matches no Case does nothing.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSSave.Click, TSNeu.Click, TSCancel.Click, TSHelp.Click, TSExit.Click
        Select Case sender.name
            Case "TSNeu"
                Neue_Eingabe()
            Case "TSSave"
                Speichern_Neu()
            Case "TSCancel"
                Position_löschen()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
                ' Dispose is queued through BeginInvoke so that it runs only after Close has
                ' finished with the form.
                If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
        End Select

    End Sub

    Private Sub Set_Toolbar_Tooltipps()
        TSNeu.ToolTipText = ToolInfo & GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSave.Text = GetTerm("save")
        TSCancel.ToolTipText = ToolInfo & GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = GetTerm("delete")
        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")
    End Sub

    Private Sub Control_DeleteButton(ByVal modi As Boolean)
        TSCancel.Enabled = modi
    End Sub

    Private Sub Control_SaveButton(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub

    ''' <summary>
    ''' Each call replaces the adapter and the data table, so the binding source starts again at the
    ''' first row. Callers that need the last row call MoveLast afterwards.
    ''' </summary>
    Public Sub Artikelgruppe_laden()
        Artikelgruppe_nach_Sprache_einlesen()

        SQL = "select * from Artikelgruppe Order by Nr "
        la = New OleDb.OleDbDataAdapter(SQL, mCnnStr)
        mCnn.Open()

        Dim dtSet As New DataSet
        Try
            la.Fill(dtSet, "Artikelgruppe")
        Finally
            ' The shared connection is closed even if Fill throws.
            mCnn.Close()
        End Try

        Dim dtTable As DataTable = dtSet.Tables("Artikelgruppe")

        BindingSourceArtikelgruppen.DataSource = dtTable
        DGVArtikelgruppen.DataSource = BindingSourceArtikelgruppen

        With DGVArtikelgruppen
            ' ID and Nr stay in the table for the SQL commands and the protection checks, but the
            ' grid does not show them.
            .Columns("ID").Visible = False
            .Columns("Nr").Visible = False
            .Columns("Artikelgruppe").Width = 250

            .Columns("Artikelgruppe").HeaderText = GetTerm("artikelgruppe")
        End With


    End Sub

    Private Sub Set_Labels()
        lblArtikelgruppe.Text = GetTerm("artikelgruppe")
    End Sub

    Private Sub Neue_Eingabe()
        ' The rows are sorted by Nr, so moving to the last row makes Current the group with the
        ' highest Nr, which Speichern_Neue_Artikelgruppe uses to number the new entry. Clearing
        ' the text box edits that row's bound text on screen.
        BindingSourceArtikelgruppen.MoveLast()

        Control_SaveButton(True)
        txtArtikelgruppe.Text = ""
        txtArtikelgruppe.Focus()
        NEU = True
    End Sub
    Private Sub Speichern_Neu()
        Speichern_Neue_Artikelgruppe()
        ' The save button is disabled even when the name was empty and nothing was written.
        Control_SaveButton(False)
    End Sub

    Private Sub Speichern_Neue_Artikelgruppe()

        Dim NeueNr As Short

        ' An empty name writes nothing and returns before NEU is reset, so the next save still
        ' inserts.
        If txtArtikelgruppe.Text = "" Then
            Exit Sub
        End If

        If NEU = False Then
            Updaten_Artikelgruppe()
        Else
            ' The new number is the current row's Nr plus one. After Neue_Eingabe that row has the
            ' highest Nr, so with groups numbered 0 to 7 the new group gets 8.
            NeueNr = BindingSourceArtikelgruppen.Current("nr")
            NeueNr = NeueNr + 1
            Make_My_New_Id()
            ' Single quotes in the name are doubled so the text stays inside its SQL literal; for
            ' example, Bee's becomes Bee''s.
            SQL = "INSERT INTO Artikelgruppe(ID,Nr,Artikelgruppe) VALUES ('" & MyNewID & "', '" & NeueNr & "', '" & txtArtikelgruppe.Text.Replace("'", "''") & "')"
            execNQuery(SQL)

            Artikelgruppe_laden()
            ' Reloading resets the position to the first row, so MoveLast is needed to select the
            ' group just added.
            BindingSourceArtikelgruppen.MoveLast()
            frmArtikel.TabControl1.TabPages.Clear()
        End If
        NEU = False

        Tabs_Neu_einlesen()

        Try
            frmArtikel.txtLagermenge.Text = "0"
        Catch ex As Exception
            Zentrale_Fehlerbehandlung("Speichern_Neue_Artikelgruppe", ErrorToString, "")
        End Try


    End Sub

    ''' <summary>
    ''' Walks the binding source from first to last and adds one tab per row, titled with the group
    ''' name, so the tab order matches Nr order. It leaves Current on the last row.
    ''' </summary>
    Private Sub Tabs_Neu_einlesen()
        Dim Anzahl_Col As Short = frmArtikel.TabControl1.TabCount
        Dim Anzahl_Rows As Short = BindingSourceArtikelgruppen.Count
        Dim zaehler As Short

        BindingSourceArtikelgruppen.MoveFirst()

        frmArtikel.TabControl1.TabPages.Clear()

        With frmArtikel.TabControl1
            For zaehler = 1 To Anzahl_Rows
                frmArtikel.TabControl1.TabPages.Add(BindingSourceArtikelgruppen.Current("Artikelgruppe").ToString)
                BindingSourceArtikelgruppen.MoveNext()
            Next
        End With
    End Sub

    Private Sub Updaten_Artikelgruppe()
        MerkID = BindingSourceArtikelgruppen.Current("ID")
        ' The row is found by its ID, so a rename changes neither its Nr nor its place among the
        ' tabs.
        SQL = "UPDATE Artikelgruppe SET Artikelgruppe= '" & txtArtikelgruppe.Text.Replace("'", "''") & "' WHERE ID = " & MerkID
        execNQuery(SQL)
        NEU = False
        Artikelgruppe_laden()
    End Sub

    Private Sub Position_löschen()

        Dim Artikelgruppe As Short
        msgTopp = GetMessage("msgpositioncancel")
        msg = GetMessage("msgposistionwaehlen")

        ClickID = BindingSourceArtikelgruppen.Current("ID")
        ' Val turns a missing or non-numeric ID into 0, which counts as no selection.
        If Val(ClickID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Artikelgruppe = BindingSourceArtikelgruppen.Current("Nr")

        ' Groups with Nr 0 to 3 are refused here, matching DGVArtikelgruppen_CellClick, which
        ' disables the delete button for them.
        If Artikelgruppe = 0 Or Artikelgruppe = 1 Or Artikelgruppe = 2 Or Artikelgruppe = 3 Then
            MessageBox.Show(GetMessage("msgnichtloeschen"), GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        msg = GetTerm("datensatzloeschen") & vbLf & " >> " & BindingSourceArtikelgruppen.Current("Artikelgruppe").ToString & " <<  ?"
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            SQL = "DELETE FROM Artikelgruppe WHERE ID = " & ClickID
            execNQuery(SQL)
        End If
        ' The reload and the tab rebuild run even when the user answers No.
        Artikelgruppe_laden()

        Tabs_Neu_einlesen()

    End Sub

    Private Sub DGVArtikelgruppen_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVArtikelgruppen.CellClick
        Dim Artikelgruppe As Short

        ' ClickID is shared with Position_löschen, which sets it again from the current row before
        ' deleting.
        ClickID = BindingSourceArtikelgruppen.Current("ID")
        Artikelgruppe = BindingSourceArtikelgruppen.Current("Nr")
        ' The same Nr 0 to 3 rule as in Position_löschen decides whether the delete button is
        ' enabled.
        If Artikelgruppe = 0 Or Artikelgruppe = 1 Or Artikelgruppe = 2 Or Artikelgruppe = 3 Then
            Control_DeleteButton(False)
        Else
            Control_DeleteButton(True)
        End If

        ' Choosing a row leaves a pending new entry, so Save renames the chosen row.
        NEU = False
        Control_SaveButton(True)
    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("artikelgruppen.htm")
    End Sub

    Private Sub frmArtikelgruppen_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' F1 opens the same help topic as the toolbar help button.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("artikelgruppen.htm")
        End If
    End Sub


    Private Sub frmArtikelgruppen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The connection is closed first, then Dispose is queued so that it runs after closing
        ' completes.
        CloseMyConnect()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
End Class
