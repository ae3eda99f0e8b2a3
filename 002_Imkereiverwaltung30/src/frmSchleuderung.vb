Imports System.Data.OleDb

' Honigschleuderung: Chargen je Jahr erfassen, listen und löschen; jede Charge bucht ihre kg als Zugang der Sorte ins Lager
Public Class frmSchleuderung
    ''' <summary>
    ''' Tabelle and Buchen share this single connection. Tabelle leaves it to the adapter, which
    ''' opens and closes it during Fill; Buchen opens and closes it around each command.
    ''' </summary>
    Private conn As New OleDbConnection(mCnnStr)
    ''' <summary>
    ''' Zeile holds the index of the next charge to print. It carries over between PrintPage calls,
    ''' so each new page continues where the last one stopped.
    ''' </summary>
    Private Zeile As Integer

    Private Sub frmSchleuderung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Terms.GetMenuCaption("mnuschleuderung")
        TSNeu.Text = Terms.GetTerm("Neu") : TSNeu.ToolTipText = ToolInfo & Terms.GetTerm("tippNeu") & Chr(10) & " "
        TSSave.Text = Terms.GetTerm("save") : TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippsave") & Chr(10) & " "
        TSCancel.Text = Terms.GetTerm("delete") : TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & Chr(10) & " "
        TSPrint.Text = Terms.GetTerm("print") : TSPrint.ToolTipText = ToolInfo & Terms.GetTerm("print") & Chr(10) & " "
        TSHelp.Text = Terms.GetTerm("help") : TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & Chr(10) & " "
        TSExit.Text = Terms.GetTerm("exit") : TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & Chr(10) & " "
        lblDatum.Text = Terms.GetTerm("datum") : lblStand.Text = Terms.GetTerm("stand") : lblSorte.Text = Terms.GetTerm("honigsorte")
        lblCharge.Text = Terms.GetTerm("charge") : lblKg.Text = Terms.GetTerm("mengeinkg") : lblProzent.Text = Terms.GetTerm("wassergehalt")
        lblName.Text = Terms.GetTerm("anwender") : lblStunden.Text = Terms.GetTerm("arbeitszeit")
        BoxSchleuderung.Text = Terms.GetTerm("honigschleudern")

        ' The stand and sort combos list their choices only. The values typed or chosen are saved
        ' as text in each charge.
        txtStand.DataSource = Tabelle("select Adresse1 from Stand Order by Adresse1")
        txtStand.DisplayMember = "Adresse1"
        BSSorte.DataSource = Tabelle("select * from Artikel WHERE Artikelgruppe='1'")
        txtSorte.DataSource = BSSorte
        txtSorte.DisplayMember = "Artikelbezeichnung1"
        ' Choosing a sort moves BSSorte, and this binding then shows that sort's article number.
        ' Both inserts in Schleuderung_speichern use that number.
        txtArtikelnummer.DataBindings.Add("Text", BSSorte, "Artikelnummer")

        ' Ein Tab je Geschäftsjahr und "Alle"; der zuletzt gewählte kommt aus Einstellungen
        For i = GJBeginn To GJahr
            TabControl1.TabPages.Add(i.ToString)
        Next
        TabControl1.TabPages.Add("Alle")
        ' The remembered tab index is read from the first row of Einstellungen.
        AktivTabulatorSchleuderung = Tabelle("select ActiveTabSchleuderung from Einstellungen").Rows(0)(0)
        ' Setting the index raises SelectedIndexChanged. The handler returns at once, because
        ' BSSchleuderung has no DataSource before the first load, so nothing is written back
        ' during Load.
        If AktivTabulatorSchleuderung < TabControl1.TabCount Then TabControl1.SelectedIndex = AktivTabulatorSchleuderung
        Schleuderungen_laden()
        Neue_Schleuderung()
    End Sub

    ''' <summary>
    ''' Each value in Werte fills one ? in order, because OleDb ignores parameter names. The number
    ''' and order of values must match the placeholders.
    ''' </summary>
    Private Function Tabelle(ByVal Befehl As String, ByVal ParamArray Werte() As Object) As DataTable
        Dim cmd As New OleDbCommand(Befehl, conn)
        For Each w In Werte : cmd.Parameters.AddWithValue("?", w) : Next
        Dim ds As New DataSet
        Call New OleDbDataAdapter(cmd).Fill(ds, "T")
        Return ds.Tables("T")
    End Function

    Private Sub Buchen(ByVal Befehl As String, ByVal ParamArray Werte() As Object)
        Dim cmd As New OleDbCommand(Befehl, conn)
        For Each w In Werte : cmd.Parameters.AddWithValue("?", w) : Next
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
    End Sub

    Private Sub Schleuderungen_laden()
        BSSchleuderung.Position = 0   ' Mono: hinter dem Ende der kürzeren Liste wirft das Neubinden; erst auf die erste Zeile
        If TabControl1.SelectedTab.Text = "Alle" Then
            BSSchleuderung.DataSource = Tabelle("select * from Schleuderung Order by Datum")
        Else
            ' On a year tab, the tab text is the year; it becomes both the filter and
            ' AktuellesJahrSchleuderung.
            AktuellesJahrSchleuderung = CShort(TabControl1.SelectedTab.Text)
            BSSchleuderung.DataSource = Tabelle("select * from Schleuderung WHERE Jahr=? Order by ID", AktuellesJahrSchleuderung)
        End If
        DGVSchleuderung.DataSource = BSSchleuderung
        With DGVSchleuderung
            .Columns("ID").Visible = False
            .Columns("Datum").HeaderText = lblDatum.Text
            .Columns("Jahr").HeaderText = Terms.GetTerm("jahr")
            .Columns("Stand").HeaderText = lblStand.Text
            .Columns("Artikelnummer").HeaderText = Terms.GetTerm("artikelnummer")
            .Columns("Sorte").HeaderText = lblSorte.Text
            .Columns("Charge").HeaderText = lblCharge.Text
            .Columns("Kg").HeaderText = lblKg.Text
            .Columns("Prozent").HeaderText = lblProzent.Text
            .Columns("Name").HeaderText = lblName.Text
            .Columns("Stunden").HeaderText = lblStunden.Text
        End With
        DataGrid_einrichten(DGVSchleuderung, 30, 30)
        ' The status shows the number of charges and the kg total of the rows loaded for this tab.
        ToolStripStatusLabel1.Text = BSSchleuderung.Count & " " & lblCharge.Text & "   " & Summe_Kg() & " kg"
    End Sub

    ''' <summary>
    ''' The sum builds up in the function's implicit return value, which starts at 0, so an empty
    ''' list gives 0.
    ''' </summary>
    Private Function Summe_Kg() As Single
        For Each r As DataRowView In BSSchleuderung.List
            Summe_Kg += CDbl(r("Kg"))
        Next
    End Function

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedTab Is Nothing Or BSSchleuderung.DataSource Is Nothing Then Exit Sub
        ' The UPDATE has no WHERE, so the index is stored in every row of Einstellungen before the
        ' list is reloaded.
        Buchen("UPDATE Einstellungen SET ActiveTabSchleuderung=?", TabControl1.SelectedIndex)
        Schleuderungen_laden()
    End Sub

    Private Sub Neue_Schleuderung()
        txtDatum.Text = Date.Today
        ' The charge number is today's year, a dash, and one more than the number of this year's
        ' charges. With three charges already saved this year, the suffix is 4.
        txtCharge.Text = Date.Today.Year & "-" & (Tabelle("select ID from Schleuderung WHERE Jahr=?", Date.Today.Year).Rows.Count + 1)
        txtKg.Text = "0"
        txtProzent.Text = "0"
        txtStunden.Text = "0"
        txtKg.Focus()
        txtKg.SelectAll()
    End Sub

    ' Neue Charge in Schleuderung (wie frmAppPro) und ihre kg als Lagerzugang der Sorte (Artikelgruppe 1)
    Private Sub Schleuderung_speichern()
        ' Val reads only a dot as the decimal sign, so the comma is replaced first; "12,5" becomes
        ' 12.5. Val stops at the first character it cannot read.
        Dim Kg As Double = Val(Replace(txtKg.Text, ",", "."))
        ' Saving needs a sort to exist, a weight above 0 and a date that can be parsed. Otherwise
        ' a message names the three fields and nothing is written.
        If BSSorte.Count = 0 Or Kg <= 0 Or Not IsDate(txtDatum.Text) Then
            MessageBox.Show(lblSorte.Text & ", " & lblKg.Text & ", " & lblDatum.Text & " ?", Terms.GetTerm("hinweis"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Make_My_New_Id sets MyNewID. It is called again before the second insert, so the stock
        ' row gets its own ID.
        Make_My_New_Id()
        Buchen("INSERT INTO Schleuderung (ID,Datum,Jahr,Stand,Artikelnummer,Sorte,Charge,Kg,Prozent,Name,Stunden) VALUES (?,?,?,?,?,?,?,?,?,?,?)", _
               MyNewID, txtDatum.Text, CDate(txtDatum.Text).Year, txtStand.Text, txtArtikelnummer.Text, txtSorte.Text, txtCharge.Text, Kg, _
               Val(Replace(txtProzent.Text, ",", ".")), txtName.Text, Val(Replace(txtStunden.Text, ",", ".")))
        Make_My_New_Id()
        ' The stock booking goes into group '1' as a receipt with Abgang 0. Its Buchtext is the
        ' harvest term plus the charge, cut to 50 characters by Mid. Schleuderung_löschen rebuilds
        ' exactly this text to find the booking again.
        Buchen("INSERT INTO Lager (ID,Artikelgruppe,Artikelnummer,Bezeichnung,Buchtext,Zugang,Abgang,Datum) VALUES (?,'1',?,?,?,?,0,?)", _
               MyNewID, txtArtikelnummer.Text, txtSorte.Text, Mid(Terms.GetTerm("honigschleudern") & " " & txtCharge.Text, 1, 50), Kg, txtDatum.Text)
        ' The list is reloaded first. The input fields are then reset, with a new charge number
        ' that counts the charge just saved.
        Schleuderungen_laden()
        Neue_Schleuderung()
    End Sub

    ' Löscht die Charge und ihre Lagerbuchung
    Private Sub Schleuderung_löschen()
        If BSSchleuderung.Count = 0 Then Exit Sub
        Dim r As DataRowView = BSSchleuderung.Current
        msg = Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & r("Charge") & "  " & r("Sorte") & "  " & r("Kg") & " kg  " & r("Datum")
        ' Only Yes goes on to delete.
        If MessageBox.Show(msg, Terms.GetMessage("msgpositioncancel"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Buchen("DELETE FROM Schleuderung WHERE ID=?", r("ID"))
        ' The stock row is found by article number, rebuilt Buchtext and date, because it keeps no
        ' link to the charge ID. If the Buchtext format changes in one place only, this delete no
        ' longer matches.
        Buchen("DELETE FROM Lager WHERE Artikelnummer=? AND Buchtext=? AND Datum=?", r("Artikelnummer"), Mid(Terms.GetTerm("honigschleudern") & " " & r("Charge"), 1, 50), r("Datum"))
        Schleuderungen_laden()
    End Sub

    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSPrint.Click, TSHelp.Click, TSExit.Click
        Select Case sender.name
            Case "TSNeu" : Neue_Schleuderung()
            Case "TSSave" : Schleuderung_speichern()
            Case "TSCancel" : Schleuderung_löschen()
            Case "TSPrint"
                ' Zeile is reset so that the preview starts with the first charge.
                Zeile = 0
                PrintPreviewDialog1.Document = PrintDocument1
                PrintPreviewDialog1.ShowDialog()
            Case "TSHelp" : HTMLHelp_ShowTopic("schleuderung.htm")
            Case "TSExit" : Me.Close()
        End Select
    End Sub

    Private Sub frmSchleuderung_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then HTMLHelp_ShowTopic("schleuderung.htm")
    End Sub

    ' Liste der Chargen des Tabs mit Summe
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim f As New Font("Arial", 10), fb As New Font("Arial", 12, FontStyle.Bold), x As Single = e.MarginBounds.Left, y As Single = e.MarginBounds.Top
        ' Column offsets are measured from the left margin in the same units as MarginBounds.
        Dim Spalten() As Single = {0, 90, 200, 420, 600}
        e.Graphics.DrawString(Me.Text & " " & TabControl1.SelectedTab.Text, fb, Brushes.Black, x, y)
        y += 30
        For i = 0 To 4 : e.Graphics.DrawString({lblDatum.Text, lblCharge.Text, lblSorte.Text, lblStand.Text, lblKg.Text}(i), f, Brushes.Black, x + Spalten(i), y) : Next
        y += 20
        ' Rows are drawn 17 units apart until the list ends or less than 20 units are left above
        ' the bottom margin.
        Do While Zeile < BSSchleuderung.Count And y < e.MarginBounds.Bottom - 20
            Dim r As DataRowView = BSSchleuderung.List(Zeile)
            For i = 0 To 4 : e.Graphics.DrawString({r("Datum"), r("Charge"), r("Sorte"), r("Stand"), r("Kg")}(i).ToString, f, Brushes.Black, x + Spalten(i), y) : Next
            y += 17
            Zeile += 1
        Loop
        ' HasMorePages makes PrintPage run again, and the next page continues at Zeile.
        e.HasMorePages = Zeile < BSSchleuderung.Count
        ' The kg total prints only on the last page. Zeile then goes back to 0, so printing again
        ' from the preview starts at the first charge.
        If Not e.HasMorePages Then e.Graphics.DrawString(Summe_Kg() & " kg", f, Brushes.Black, x + Spalten(4), y + 5) : Zeile = 0
        f.Dispose() : fb.Dispose()
    End Sub

    Private Sub frmSchleuderung_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Dispose is delayed until closing finishes; on Mono, disposing during closing makes
        ' ShowDialog fail.
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
End Class
