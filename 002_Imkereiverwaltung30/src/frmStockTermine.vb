''' <summary>
''' Shows the rows of the "Termine" table that belong to the record whose ID is held in
''' frmStockkarte.Tag, in an editable grid. The grid is bound, its columns are hidden, sized and
''' labelled, and then each row is coloured by its priority. On load the form places itself under
''' frmStockkarte and takes frmMain's width and left edge. Button2 opens frmTermine as a dialog,
''' btnCancel closes and disposes the form, and F1 shows the help topic. FillDGV must bind the grid
''' before GridZeilenFarbigmachen runs, because the colouring walks the bound rows.
''' </summary>
Public Class frmStockTermine
    Private mWert As Short


    Private Sub frmStockTermine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = GetMenuCaption("mnuterminevolk")
        ' The filter value comes from frmStockkarte.Tag, so that form must set Tag before this
        ' form is loaded.
        VolkIDMerk = frmStockkarte.Tag
        Label1.Visible = False
        FillDGV("Termine", "VolkID", VolkIDMerk, True)
        Me.Top = frmStockkarte.Top + 90
        Me.Width = frmMain.Width
        Me.Left = frmMain.Left
    End Sub

    Private Sub FillDGV(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        ' Passes the table name, the key column and the value to match, so the adapter reads only
        ' rows whose VolkID equals the selected ID.
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)

        mTA.ReadOnly = False
        ' The grid is bound only when FillTable reports success. Otherwise it keeps whatever data
        ' source it had before.
        If mTA.FillTable Then
            BindingSourceTermine.DataSource = mTA.BindingSource
            DGVTermine.DataSource = BindingSourceTermine
        End If

        With DGVTermine
            ' Column names must match the table's fields, or the lookup throws (Mono: also in their case).
            .Columns("ID").Visible = False
            .Columns("VolkID").Visible = False
            .Columns("erinnern").Width = 50
            .Columns("erinnern").Visible = False
            .Columns("ZeitSoll").Visible = False
            .Columns("ZeitIst").Visible = False
            .Columns("erledigt").Width = 50

            .Columns("Datum").Width = 80
            .Columns("Datum").HeaderText = GetTerm("datum")
            .Columns("Termin").Width = 80
            .Columns("Termin").HeaderText = GetTerm("termin")
            .Columns("Uhrzeit").Width = 80
            .Columns("Uhrzeit").HeaderText = GetTerm("uhrzeit")
            .Columns("Priorität").Width = 50
            .Columns("Priorität").HeaderText = GetTerm("prioritaet")
            .Columns("Tätigkeit").Width = 200
            .Columns("Tätigkeit").HeaderText = GetTerm("taetigkeit")
            .Columns("Ort").Width = 150
            .Columns("Ort").HeaderText = GetTerm("Ort")
            .Columns("erledigt").HeaderText = GetTerm("erledigt")
            .Columns("Beutenkennung").Width = 150
            .Columns("Beutenkennung").HeaderText = GetTerm("beutenkennung")


            'die schrift in der dgv - farbe von grau auf schwarz ändern
            DGVTermine.RowsDefaultCellStyle.SelectionForeColor = Color.Transparent
            DGVTermine.RowsDefaultCellStyle.SelectionForeColor = Color.Black
        End With

        ' With no rows, the grid is hidden and the label shows the localized "no data" text in its
        ' place.
        If BindingSourceTermine.Count = 0 Then
            Label1.Visible = True
            Label1.Text = GetTerm("keinedaten")
            DGVTermine.Visible = False

        Else
            DGVTermine.Visible = True
            Label1.Visible = False
        End If

        GridZeilenFarbigmachen()

    End Sub

    Private Sub GridZeilenFarbigmachen()
        Try

            Dim maxrow As Short = BindingSourceTermine.Count
            ' Grid row i is paired with the binding source's current item, so this assumes both
            ' are in the same order. Sorting the grid differently from the source would colour the
            ' wrong rows.
            BindingSourceTermine.MoveFirst()
            For i As Short = 0 To DGVTermine.RowCount - 1

                Dim row As Object = BindingSourceTermine.Current
                Dim prio As String = row("Priorität")
                ' The priority is compared as a string: "3" gives red, "2" orange, "1" yellow and
                ' "0" lime. Any other value keeps the default colour.
                Select Case prio

                    Case "3"
                        DGVTermine.Rows(i).DefaultCellStyle.BackColor = Color.Red
                    Case "2"
                        DGVTermine.Rows(i).DefaultCellStyle.BackColor = Color.Orange
                    Case "1"
                        DGVTermine.Rows(i).DefaultCellStyle.BackColor = Color.Yellow
                    Case "0"
                        DGVTermine.Rows(i).DefaultCellStyle.BackColor = Color.Lime

                End Select
                BindingSourceTermine.MoveNext()

            Next


        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmTermine.ShowDialog()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("stocktermine.htm")
    End Sub

    Private Sub frmNeuesJahr_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Dividing KeyData by &H10000 moves the modifier-key flags down into the low bits.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' F1 opens the same topic that Hilfe_aufrufen shows.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("stocktermine.htm")
        End If

    End Sub
End Class
