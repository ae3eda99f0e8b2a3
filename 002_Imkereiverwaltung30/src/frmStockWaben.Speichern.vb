Imports System.Data.OleDb
Imports Imkereiverwaltung_3._0.modHelpSystem

Partial Public Class frmStockWaben
    Inherits System.Windows.Forms.Form

    ' Zarge 1 bis 4 sind die Honigräume (PicHo1_ bis PicHo4_), Zarge 5 der Brutraum (PicBrut); je 17 Waben
    Private Function Waben(ByVal Zarge As Integer) As PictureBox()
        ' Zarge 5 gives PicBrut1 to PicBrut17, and Zarge 2, for example, gives PicHo2_1 to
        ' PicHo2_17. Indexing (0) throws if any of the 17 boxes is missing.
        Dim Name As String = If(Zarge = 5, "PicBrut", "PicHo" & Zarge & "_")
        Return Enumerable.Range(1, 17).Select(Function(n) CType(Me.Controls.Find(Name & n, True)(0), PictureBox)).ToArray
    End Function

    ' Umkehrung von Wabenfarben_Zarge1_holen: die Farben einer Zarge nach Wert1 bis Wert17
    Private Sub Zarge_speichern(ByVal Zarge As Integer, ByVal SQLText As String, ByVal ParamArray Mehr() As Object)
        ' The values follow placeholder order: the 17 ARGB colours as Wert1 to Wert17, then the
        ' extra values, then VolkIDMerk and Zarge for the WHERE clause.
        Befehl_mit_Werten(SQLText, Waben(Zarge).Select(Function(Wabe) CObj(Wabe.BackColor.ToArgb)).Concat(Mehr).Concat(New Object() {VolkIDMerk, Zarge}).ToArray)
    End Sub

    Private ReadOnly Property Wert_SQL As String
        Get
            ' Callers append the remaining SET items or the WHERE clause to this text.
            Return "UPDATE StockkartenZargenwerte SET " & String.Join(", ", Enumerable.Range(1, 17).Select(Function(n) "Wert" & n & " = ?"))
        End Get
    End Property

    ' Die erste Zarge trägt auch Grossraum und Wabenzahl, die Load von dort liest
    Private Sub Zargenfarbe1_speichern()
        ' Grossraum <> 0 is passed as a Boolean, not as the number.
        Zarge_speichern(1, Wert_SQL & ", Grossraum = ?, Wabenzahl = ? WHERE VolkID = ? AND Zargen = ?", Grossraum <> 0, Wabenzahl)
    End Sub
    Private Sub Zargenfarbe2_speichern()
        Zarge_speichern(2, Wert_SQL & " WHERE VolkID = ? AND Zargen = ?")
    End Sub
    Private Sub Zargenfarbe3_speichern()
        Zarge_speichern(3, Wert_SQL & " WHERE VolkID = ? AND Zargen = ?")
    End Sub
    Private Sub Zargenfarbe4_speichern()
        Zarge_speichern(4, Wert_SQL & " WHERE VolkID = ? AND Zargen = ?")
    End Sub
    Private Sub Zargenfarbe_Brutzarge_speichern()
        Zarge_speichern(5, Wert_SQL & " WHERE VolkID = ? AND Zargen = ?")
        ' The brood box is saved last in btnSave_Click, so disabling Save here marks the end of
        ' the save.
        btnSave.Enabled = False
    End Sub

    ' färbt alle Waben einer Zarge: ZargenIndex 1 = Brutraum, 2 bis 5 = Honigraum 1 bis 4
    Private Sub Alles_Gleiche_Farbe(ByVal ZargenIndex As Byte)
        ' ZargenIndex 1 maps to Zarge 5, the brood box, and ZargenIndex 3 maps to Zarge 2, the
        ' PicHo2_ combs.
        For Each Wabe In Waben(If(ZargenIndex = 1, 5, ZargenIndex - 1))
            Wabe.BackColor = Farbe
        Next
    End Sub

    Private Sub radio_Click(ByVal sender As Object, ByVal e As EventArgs) Handles radio5.Click, radio6.Click, radio7.Click, radio8.Click,
        radio9.Click, radio10.Click, radio11.Click, radio12.Click, radio13.Click, radio14.Click, radio15.Click, radio16.Click, radio17.Click
        ' The call passes Nothing as event arguments; radio5_Click reads only sender.Text.
        radio5_Click(sender, Nothing)
    End Sub

    Private Sub btnBeenden_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBeenden.Click
        Me.Close()
    End Sub

    Private Sub frmStockWaben_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then HTMLHelp_ShowTopic("stockwaben.htm")
    End Sub

End Class
