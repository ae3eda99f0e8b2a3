''' <summary>
''' Keeps the test groups (Pruefgruppen) in a grid where the user can add, edit and delete them, and
''' a double-click assigns the chosen group to the current stock card. The NEU flag is shared by all
''' handlers: load and TSNeu set it to True so saving inserts a row, while a grid click or a
''' finished save sets it to False so saving updates BSPruef.Current. Every write goes through the
''' database and then reloads the whole grid with Pruefgruppen_holen. The grid's column layout is
''' read from tablePruefgruppe.xml on each reload and written back when the form closes.
''' </summary>
Public Class frmZuchtPruefgruppen

    ''' <summary>
    ''' Must exist before Pruefgruppen_holen runs, because that method calls ReadDGVSettings on it.
    ''' </summary>
    Private myDGVSettings As clsDGVSettings
    Private la As OleDb.OleDbDataAdapter = Nothing
    Dim conn As OleDb.OleDbConnection = New OleDb.OleDbConnection(mCnnStr)
    ''' <summary>
    ''' True means the next save inserts a new group, and False means it updates the row under
    ''' BSPruef.Current.
    ''' </summary>
    Private NEU As Boolean = True

    Private Sub frmZuchtPruefgruppen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Created before the first load so that ReadDGVSettings inside Pruefgruppen_holen has an
        ' object to work on.
        myDGVSettings = New clsDGVSettings(DGVPruef)
        Call Pruefgruppen_holen()
        Call Form_in_Form_bringen(Me)
        Call DataGrid_einrichten(DGVPruef, 25, 25)
        Call Set_Toolbar_Tooltipps()
        Call Text_Check(Me.Controls, NEU)
    End Sub

    ''' <summary>
    ''' Only clears the fields and switches to insert mode; nothing is written until TSSave is
    ''' clicked.
    ''' </summary>
    Private Sub TSNeu_Click(sender As System.Object, e As System.EventArgs) Handles TSNeu.Click
        NEU = True
        txtPruefName.Text = ""
        txtBemerkung.Text = ""
        Call Text_Check(Me.Controls, NEU)
    End Sub

    Sub Pruefgruppen_holen()
        Dim dt As DataTable
        Try
            SQL = "select * from Pruefgruppen"
            ' The query goes into the shared SQL variable so that the error handler can report it
            ' if anything fails.
            la = New OleDb.OleDbDataAdapter(SQL, mCnn)
            ' mCnn must be closed on entry, because Open on an open connection throws and the
            ' Catch then skips the reload.
            mCnn.Open()
            Dim DS As New DataSet
            Try
                la.Fill(DS, "Pruefgruppen")
            Finally
                ' Closing in Finally keeps mCnn closed even when Fill throws, so the next Open in
                ' this form can succeed.
                mCnn.Close()
            End Try

            dt = DS.Tables("Pruefgruppen")

            BSPruef.DataSource = dt
            Me.DGVPruef.DataSource = BSPruef

            ' DataGridView konfigurieren --------------------------------------------------
            With DGVPruef
                ' The ID column stays in the bound table even though it is hidden, because delete,
                ' update and Find all read it.
                .Columns("ID").Visible = False
            End With
            ' The stored layout is applied after binding on every reload, so the columns must
            ' already exist.
            myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory & "tablePruefgruppe.xml")
        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Pruefgruppen_holen", ErrorToString(), SQL)
        End Try
    End Sub

    ''' <summary>
    ''' A single click on the grid copies the current row into the text boxes and switches to edit
    ''' mode, so the next save updates this row instead of inserting one.
    ''' </summary>
    Private Sub DGVPruef_CellClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DGVPruef.Click
        NEU = False
        Call Text_Check(Me.Controls, NEU)
        txtPruefName.Text = BSPruef.Current("pruefgruppe")
        txtBemerkung.Text = BSPruef.Current("beschreibung")
    End Sub

    ''' <summary>
    ''' A double-click asks for confirmation and then assigns the selected group to the stock card.
    ''' </summary>
    Private Sub DGVPruef_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVPruef.CellDoubleClick
        msgTopp = GetTerm("Achtung")
        msg = "Übernehmen ?"
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            txtBemerkung.Text = BSPruef.Current("Beschreibung")
            txtPruefName.Text = BSPruef.Current("Pruefgruppe")
            ' Pruefgruppe in die Beutendaten eintragen  -----------------------------------
            'Formulartext im Hauptformular: Füllen mit aktuellen Text  ---------------------------------------------
            frmStockkarte.lblPruefgruppeBezeichnung.Text = txtPruefName.Text
            Call Updaten_Beutendaten_Pruefgruppe_eintragen()   ' Pruefgruppe in die Tabelle Beutendaten eintragen 
            ' ------------------------------------------------------------------------------------
        End If
    End Sub

    ''' <summary>
    ''' Writes the group name into the Stockkarten row of BSStock.Current. Quotes are doubled, so a
    ''' name such as O'Neil is sent as O''Neil.
    ''' </summary>
    Private Sub Updaten_Beutendaten_Pruefgruppe_eintragen()
        ' Pruefgruppe in die Beutendaten eintragen
        Try
            VolkID = BSStock.Current("VolkID")
            SQL = "UPDATE Stockkarten SET Pruefgruppe= '" & txtPruefName.Text.Replace("'", "''") & "' WHERE VolkID = " & VolkID
            Call execNQuery(SQL)
            ' auch in den Datensatz der Stockkarte, aus dem die Beurteilung die Gruppe ins Prüfergebnis schreibt
            BSStock.Current("Pruefgruppe") = txtPruefName.Text
        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Updaten_Beutendaten_Pruefgruppe", ErrorToString(), SQL)
        End Try
    End Sub

    Private Sub Set_Toolbar_Tooltipps()
        TSNeu.ToolTipText = ToolInfo & GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSave.Text = GetTerm("save")
        TSCancel.ToolTipText = ToolInfo & GetTerm("tippcancel") & vbLf & " "
        ' The Cancel button is labelled "delete" because its handler deletes the selected group.
        TSCancel.Text = GetTerm("delete")
        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")

        lblName.Text = GetTerm("pruefvolk")
        lblBemerkung.Text = GetTerm("bemerkung")
        Me.Text = GetTerm("name") & " " & lblName.Text
    End Sub

    Private Sub Felder_anbinden()
        Try
            txtPruefName.DataBindings.Clear()
            txtPruefName.DataBindings.Add(New Binding("Text", Me.BSPruef, "Pruefgruppe", True))
            txtBemerkung.DataBindings.Clear()
            txtBemerkung.DataBindings.Add(New Binding("Text", Me.BSPruef, "Beschreibung", True))
            ' -----------------------------------------------------------------------------
        Catch ex2 As Exception
        End Try
    End Sub

    Private Sub TSSave_Click(sender As System.Object, e As System.EventArgs) Handles TSSave.Click
        Call Pruefgruppe_speichern_neu()
    End Sub

    Private Sub Pruefgruppe_speichern_neu()
        ' speichert einen neuen Datensatz
        If NEU = False Then
            ' In edit mode the save goes to the update routine, and the insert code below is
            ' skipped.
            Call Pruefgruppe_speichern_ändern() : Exit Sub
        End If
        ' --------------------------------------------------------
        Dim prüfvolk As String
        Dim bemerkung As String

        bemerkung = txtBemerkung.Text & ""
        prüfvolk = txtPruefName.Text

        ' Sets MyNewID, which is used both in the INSERT and in the Find after the reload.
        Call Make_My_New_Id() ' Neue ID erzeugen 

        SQL = "INSERT INTO Pruefgruppen (ID,Pruefgruppe,Beschreibung) VALUES ('" & MyNewID & "', '" & prüfvolk.Replace("'", "''") & "', '" & bemerkung.Replace("'", "''") & "')"

        Call execNQuery(SQL)
        ' ---------------------------------------------------------- 

        Call Pruefgruppen_holen() ' neu laden
        BSPruef.Position = BSPruef.Find("ID", MyNewID) ' auf die neue Gruppe, sonst ändert das nächste Speichern die erste Zeile
        ' -----------------------------------------------
        NEU = False
        Call Text_Check(Me.Controls, NEU)
    End Sub

    Private Sub Pruefgruppe_speichern_ändern()
        ' speichert die geänderte Gruppe der aktuellen Zeile
        Using cmd As New OleDb.OleDbCommand("UPDATE Pruefgruppen SET Pruefgruppe = ?, Beschreibung = ? WHERE ID = ?", mCnn)
            cmd.Parameters.AddWithValue("?", txtPruefName.Text)
            cmd.Parameters.AddWithValue("?", txtBemerkung.Text & "")
            ' The ID is read from the current row, so this updates whichever group the grid cursor
            ' is on.
            cmd.Parameters.AddWithValue("?", BSPruef.Current("ID"))
            mCnn.Open()
            cmd.ExecuteNonQuery()
            mCnn.Close()
        End Using
        Call Pruefgruppen_holen() ' neu laden
        NEU = False
        Call Text_Check(Me.Controls, NEU)
    End Sub

    Private Sub TSHelp_Click(sender As System.Object, e As System.EventArgs) Handles TSHelp.Click
        HTMLHelp_ShowTopic("zuchtpruefgruppen.htm")
    End Sub

    Private Sub TSCancel_Click(sender As System.Object, e As System.EventArgs) Handles TSCancel.Click
        ' Datensatz löschen
        Call Pruefgruppen_löschen()
    End Sub

    Private Sub Pruefgruppen_löschen()
        Try
            msgTopp = GetMessage("msgpositioncancel")
            msg = GetMessage("msgposistionwaehlen")
            ' The ID comes from the grid's current row; if no row is selected the exception goes
            ' to the empty Catch and nothing is deleted.
            MerkID = DGVPruef.CurrentRow.Cells("ID").Value
            SQL = "DELETE FROM Pruefgruppen WHERE ID = " & MerkID

            ' This text replaces the message assigned above, so the dialog asks whether to delete
            ' the record.
            msg = GetTerm("datensatzloeschen")
            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Call execNQuery(SQL)
                Call Pruefgruppen_holen()
            Else
                Exit Sub
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub TSExit_Click(sender As System.Object, e As System.EventArgs) Handles TSExit.Click
        ' Closing raises FormClosing first, so the grid layout is saved before the form is
        ' disposed.
        Me.Close() : Me.Dispose()
    End Sub

    Private Sub frmZuchtPruefgruppen_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is never cancelled, and the layout is written to the same file that
        ' Pruefgruppen_holen reads.
        e.Cancel = False
        myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory & "tablePruefgruppe.xml")
    End Sub

End Class
