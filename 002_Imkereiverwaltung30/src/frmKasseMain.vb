Imports System.Data.OleDb

''' <summary>
''' Cash book: lists the entries of Kasse for one business year per tab, or all of them, shows
''' totals, and opens the booking and account dialogs.
''' </summary>
Public Class frmKasseMain

    ''' <summary>
    ''' Shared by the adapters in GetKasse and by Befehl_ausfuehren. Fill opens and closes it
    ''' itself, while Befehl_ausfuehren opens it only for the duration of one command.
    ''' </summary>
    Private conn As New OleDbConnection(mCnnStr)
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    ' Tabs are added in InitializeComponent and TabsEinlesen; only after Load does a tab change reload and store it.
    Private Geladen As Boolean = False

    Private Sub frmKasseMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = GetMenuCaption("mnukasse")
        Set_Labels()
        Set_Toolbar_Tooltipps()
        DataGrid_einrichten(DGVKasse, 25, 25)

        ' Einstellungen first: TabsEinlesen reads the last chosen tab from it.
        GetEinstellungen("Einstellungen", "", "", False)
        TabsEinlesen()
        GetKasse(True)
        Geladen = True

    End Sub

    ''' <summary>
    ''' One tab per business year from GJBeginn to GJahr, "Alle" last; the last chosen tab comes
    ''' from Einstellungen.ActiveTabKasse. frmNeuesJahr relies on the designer's TabPage1 when the
    ''' form was never loaded.
    ''' </summary>
    Private Sub TabsEinlesen()
        ' This needs GetEinstellungen to have bound BindingSourceEinstellungen to a current row
        ' first.
        AktivTabulatorKasse = BindingSourceEinstellungen.Current("ActiveTabKasse")
        TabControl1.TabPages.Clear()
        ' With GJBeginn 2020 and GJahr 2023 this adds the tabs 2020 to 2023 at indexes 0 to 3 and
        ' "Alle" at index 4. Clearing first drops the designer's pages.
        For i = GJBeginn To GJahr
            TabControl1.TabPages.Add(i.ToString)
        Next
        TabControl1.TabPages.Add("Alle")
        ' A stored index of at least TabCount, for example 5 when only five tabs exist, is ignored
        ' and the default selection stays.
        If AktivTabulatorKasse < TabControl1.TabCount Then TabControl1.SelectedIndex = AktivTabulatorKasse
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If Not Geladen Then Exit Sub
        AktivTabulatorKasse = TabControl1.SelectedIndex
        ' The tab index is stored, not the year text, and the table is reloaded with fresh totals.
        Befehl_ausfuehren("UPDATE Einstellungen SET ActiveTabKasse= ? WHERE ID = 1", AktivTabulatorKasse)
        GetKasse(True)
    End Sub

    ''' <summary>
    ''' Reads the entries of the selected year (all of them on "Alle") into DGVKasse; with Summen
    ''' the income, expense, VAT and balance totals are recomputed.
    ''' </summary>
    Public Sub GetKasse(ByVal Summen As Boolean)
        Dim da As OleDbDataAdapter
        Dim ds As New DataSet

        ' The year comes from the caption of the selected tab, so "Alle" fails IsNumeric and takes
        ' the unfiltered branch.
        JahrTextBox.Text = TabControl1.SelectedTab.Text
        If IsNumeric(JahrTextBox.Text) Then
            AktuellesJahrKasse = JahrTextBox.Text
            da = New OleDbDataAdapter("SELECT * FROM Kasse WHERE Jahr = ?", conn)
            da.SelectCommand.Parameters.AddWithValue("?", AktuellesJahrKasse)
        Else
            da = New OleDbDataAdapter("SELECT * FROM Kasse", conn)
        End If
        da.Fill(ds, "Kasse")
        ' Mono: steht die Zeile hinter dem Ende der neuen, kürzeren Liste, wirft das Neubinden; erst auf die erste Zeile.
        BSKasse.Position = 0
        BSKasse.DataSource = ds.Tables("Kasse")
        DGVKasse.DataSource = BSKasse

        With DGVKasse
            ' These column names must exist in Kasse, because SELECT * decides which grid columns
            ' are generated.
            .Columns("ID").Visible = False
            .Columns("Jahr").HeaderText = GetTerm("jahr")
            .Columns("Datum").HeaderText = GetTerm("datum")
            .Columns("Konto").HeaderText = GetTerm("konto")
            .Columns("Bezeichnung").HeaderText = GetTerm("kontobezeichnung")
            .Columns("Bezeichnung").Width = 180
            .Columns("Buchtext").HeaderText = GetTerm("buchungstext")
            .Columns("Buchtext").Width = 220
            .Columns("Beleg").HeaderText = GetTerm("buchungsbeleg")
            .Columns("Einnahmebetrag").HeaderText = GetTerm("einnahmebetrag")
            ' The format "c" uses the current culture's currency format.
            .Columns("Einnahmebetrag").DefaultCellStyle.Format = "c"
            .Columns("Ausgabebetrag").HeaderText = GetTerm("ausgabebetrag")
            .Columns("Ausgabebetrag").DefaultCellStyle.Format = "c"
            .Columns("Mwst").HeaderText = GetTerm("mwst")
            .Columns("Mwst").DefaultCellStyle.Format = "c"
        End With

        If Summen Then Summen_berechnen()
    End Sub

    Private Sub Summen_berechnen()
        Dim Einnahmen, Ausgaben, Mwst As Decimal
        ' Enumerating the BindingSource gives DataRowView items in its current order. Val reads
        ' the leading number of each value.
        For Each Row As DataRowView In BSKasse
            Einnahmen += Val(Row("Einnahmebetrag"))
            Ausgaben += Val(Row("Ausgabebetrag"))
            Mwst += Val(Row("Mwst"))
        Next
        txtEinnahmen.Text = Einnahmen.ToString("c")
        txtAusgaben.Text = Ausgaben.ToString("c")
        txtMwst.Text = Mwst.ToString("c")
        ' The balance leaves out VAT. For example, income of 100 and 50 and an expense of 30 give
        ' a balance of 120.
        txtSaldo.Text = (Einnahmen - Ausgaben).ToString("c")
    End Sub

    Private Sub TSNeu_Click(sender As Object, e As EventArgs) Handles TSNeu.Click, TSChange.Click, TSCancel.Click,
        TSKonten.Click, TSHelp.Click, TSExit.Click

        ' Like the form's other toolbar handlers, this dispatches on the button's Name through
        ' late binding.
        Select Case sender.name
            Case "TSNeu"
                ' The shared flag is set before ShowDialog so that the modal dialog finds the
                ' right mode while it opens.
                KasseÄndernModus = False
                frmkasseBuchen.ShowDialog()
            Case "TSChange"
                Position_ändern()
            Case "TSCancel"
                Position_löschen()
            Case "TSKonten"
                frmKasseKonten.ShowDialog()
            Case "TSHelp"
                HTMLHelp_ShowTopic("kasse.htm")
            Case "TSExit"
                Me.Close()
        End Select

    End Sub

    Private Sub DGVKasse_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVKasse.CellDoubleClick
        Position_ändern()
    End Sub

    ''' <summary>
    ''' In edit mode frmkasseBuchen reads the ID from the current row of DGVKasse.
    ''' </summary>
    Private Sub Position_ändern()
        ' Without a current row there is no ID for the dialog to read, so the user is told to
        ' choose one.
        If DGVKasse.CurrentRow Is Nothing Then
            MessageBox.Show(GetMessage("msgposistionwaehlen"), GetMenuCaption("mnukasse"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        KasseÄndernModus = True
        frmkasseBuchen.ShowDialog()
    End Sub

    Private Sub Position_löschen()
        msgTopp = GetMessage("msgpositioncancel")
        If DGVKasse.CurrentRow Is Nothing Then
            MessageBox.Show(GetMessage("msgposistionwaehlen"), msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The ID is read before the prompt, so the row deleted is the one named in the question.
        ClickID = DGVKasse.CurrentRow.Cells("ID").Value
        msg = GetTerm("datensatzloeschen") & vbLf & " >> " & DGVKasse.CurrentRow.Cells("Buchtext").Value.ToString & " <<  ?"
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Befehl_ausfuehren("DELETE FROM Kasse WHERE ID = ?", ClickID)
            ' Reloading with Summen True also brings the totals up to date after the removal.
            GetKasse(True)
        End If
    End Sub

    ''' <summary>
    ''' The values are bound to the "?" placeholders in the order they are passed.
    ''' </summary>
    Private Sub Befehl_ausfuehren(ByVal befehl As String, ByVal ParamArray werte() As Object)
        Using cmd As New OleDbCommand(befehl, conn)
            For Each wert As Object In werte
                cmd.Parameters.AddWithValue("?", wert)
            Next
            ' Open sits outside the Try, so a failed open skips Close, while Finally closes the
            ' connection even when the command throws.
            conn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                conn.Close()
            End Try
        End Using
    End Sub

    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' BindingSourceEinstellungen gets data only when FillTable returns True.
        If mTA.FillTable Then BindingSourceEinstellungen.DataSource = mTA.BindingSource
    End Sub

    Private Sub Set_Labels()
        lblJahr.Text = GetTerm("jahr")
        lblEinnahmen.Text = GetTerm("summe") & " " & GetTerm("einnahmebetrag")
        lblAusgaben.Text = GetTerm("summe") & " " & GetTerm("ausgabebetrag")
        lblMwst.Text = GetTerm("summe") & " " & GetTerm("mwst")
        lblSaldo.Text = GetTerm("endsumme")
    End Sub

    Private Sub Set_Toolbar_Tooltipps()
        ' The trailing line feed and space add an empty line at the foot of each tooltip.
        TSNeu.ToolTipText = ToolInfo & GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = GetTerm("Neu")
        TSChange.ToolTipText = ToolInfo & GetTerm("change") & vbLf & " "
        TSChange.Text = GetTerm("change")
        TSCancel.ToolTipText = ToolInfo & GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = GetTerm("delete")
        TSKonten.ToolTipText = ToolInfo & GetTerm("kontenplan") & vbLf & " "
        TSKonten.Text = GetTerm("kontenplan")
        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")
    End Sub

    Private Sub frmKasseMain_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then HTMLHelp_ShowTopic("kasse.htm")
    End Sub

    Private Sub frmKasseMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        CloseMyConnect()
        ' BeginInvoke queues Dispose behind the closing event on the form's message loop. Without
        ' a handle nothing can be queued, so Dispose runs at once.
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

End Class
