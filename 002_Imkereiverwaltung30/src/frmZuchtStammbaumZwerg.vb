Imports System.Data.OleDb

''' <summary>
''' Kleiner Stammbaum einer Königin aus dem Zuchtbuch. Der Stammbaum wird von
''' frmZuchtKönigin.Stammbaum_aufbauen gebildet (unsichtbar); dessen Bilder und Nummern werden hier
''' gezeigt: 1b die Königin, 2a Mutter, 4a Vater (Drohnenmutter), 3a/6a Eltern der Mutter, 7a/12a
''' Eltern des Vaters.
''' </summary>
Public Class frmZuchtStammbaumZwerg

    ' Stammbaum-Positionen und ihre Lage (Spalte, Zeile) im Fenster
    Private ReadOnly Positionen() As String = {"1b", "2a", "4a", "3a", "6a", "7a", "12a"}
    ''' <summary>
    ''' Each pair is (column, row) for the entry with the same index in Positionen. For example, 1b
    ''' at (0, 1) is drawn at x = 12, y = 62 + 112 = 174.
    ''' </summary>
    Private ReadOnly Lage(,) As Integer = {{0, 1}, {1, 0}, {1, 2}, {2, 0}, {2, 1}, {2, 2}, {2, 3}}
    ''' <summary>
    ''' Both arrays hold seven entries (indices 0 to 6), run parallel to Positionen, and stay empty
    ''' until Load creates the controls.
    ''' </summary>
    Private Bilder(6) As PictureBox
    Private Nummern(6) As Label

    Private Sub frmZuchtStammbaumZwerg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = GetMenuCaption("mnustammbaum")
        TSPrint.Text = Terms.GetTerm("print")
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.Text = Terms.GetTerm("exit")
        For i As Integer = 0 To 6
            ' For example, 3a has index 3 and Lage (2, 0), so it goes to x = 12 + 2·180 = 372, y =
            ' 62. Its label sits at y = 149, just below the 85-pixel-high picture.
            Bilder(i) = New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom, .Size = New Size(110, 85),
                .Location = New Point(12 + Lage(i, 0) * 180, 62 + Lage(i, 1) * 112)}
            Nummern(i) = New Label With {.AutoSize = True, .Location = New Point(12 + Lage(i, 0) * 180, 149 + Lage(i, 1) * 112)}
            Controls.Add(Bilder(i))
            Controls.Add(Nummern(i))
        Next
        ' Auswahl: alle Königinnen des Zuchtbuchs, vorgewählt die aktuelle aus frmZuchtbuch
        Dim la As New OleDbDataAdapter("select ZuchtbuchNr from Zuchtbuch order by ZuchtbuchNr", mCnn)
        Dim ds As New DataSet
        la.Fill(ds, "Zuchtbuch")
        For Each r As DataRow In ds.Tables("Zuchtbuch").Rows
            ' Rows without a number are skipped, so the list holds only numbers that can be looked
            ' up.
            If Not IsDBNull(r(0)) Then cboKönigin.Items.Add(r(0))
        Next
        If frmZuchtbuch.BSAnpaarung.Current IsNot Nothing Then
            cboKönigin.Text = frmZuchtbuch.BSAnpaarung.Current("ZuchtbuchNr") & ""
        ElseIf cboKönigin.Items.Count > 0 Then
            cboKönigin.SelectedIndex = 0
        End If
        Stammbaum_zeigen()
    End Sub

    Private Sub cboKönigin_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKönigin.SelectedIndexChanged
        ' The guard skips building the tree until Load has created the picture boxes. Bilder(0) is
        ' filled first there, so it marks that point.
        If Bilder(0) IsNot Nothing Then Stammbaum_zeigen()
    End Sub

    Private Sub Stammbaum_zeigen()
        ' A hidden queen form computes the tree on each selection. Only its pictures and label
        ' texts are read before the Using block disposes it.
        Using k As New frmZuchtKönigin
            k.txtZuchtbuchNr.Text = cboKönigin.Text
            k.Stammbaum_aufbauen()
            ' The order must match Positionen: 1b, 2a, 4a, 3a, 6a, 7a, 12a.
            Dim Quelle() As PictureBox = {k.Pic1b, k.Pic2a, k.Pic4a, k.Pic3a, k.Pic6a, k.Pic7a, k.Pic12a}
            ' 1b shows the selected number itself. The other positions take the labels from
            ' Stammbaum_aufbauen, which hold "?-?-?-?" where a lookup found nothing.
            Dim Text() As String = {cboKönigin.Text, k.lblZB2a.Text, k.lblZB4a.Text, k.lblZB3a.Text, k.lblZB6a.Text, k.lblZB7a.Text, k.lblZB12a.Text}
            For i As Integer = 0 To 6
                Bilder(i).Image = Quelle(i).Image
                Nummern(i).Text = Positionen(i) & ": " & Text(i)
            Next
        End Using
    End Sub

    Private Sub TSPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSPrint.Click, TSHelp.Click, TSExit.Click
        Select Case sender.name
            Case "TSPrint"
                If PrintPreviewDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then PrintDocument1.Print()
            Case "TSHelp"
                HTMLHelp_ShowTopic("zuchtkoenigin.htm")
            Case "TSExit"
                Me.Close()
        End Select
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawString(Me.Text & "  " & cboKönigin.Text, Fonti14, Brushes.Black, 50, 30)
        For i As Integer = 0 To 6
            ' Print spacing is 240 by 200 with 150×120 pictures. For example, 12a at (2, 3) prints
            ' at x = 530, y = 680, with its text at y = 805. An empty picture is skipped, but its
            ' text is still printed.
            If Bilder(i).Image IsNot Nothing Then e.Graphics.DrawImage(Bilder(i).Image, 50 + Lage(i, 0) * 240, 80 + Lage(i, 1) * 200, 150, 120)
            e.Graphics.DrawString(Nummern(i).Text, Fonti10, Brushes.Black, 50 + Lage(i, 0) * 240, 205 + Lage(i, 1) * 200)
        Next
    End Sub

    Private Sub frmZuchtStammbaumZwerg_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then HTMLHelp_ShowTopic("zuchtkoenigin.htm")
    End Sub

    Private Sub frmZuchtStammbaumZwerg_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' beim nächsten Aufruf frisch laden
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

End Class
