' Colours the comb display of the first box on this form from the data bound to BSZargenwerte. A
' single routine walks the bound list from its first row through the next four rows. Each row's
' seventeen columns, Wert1 to Wert17, become the background colours of one group of seventeen
' picture boxes: PicHo1_, PicHo2_, PicHo3_, PicHo4_ and finally PicBrut. The mapping depends only
' on row position, so the rows must be present and in order before the call. The routine leaves
' the binding source positioned on the fifth row, and any failure goes to
' modError.Zentrale_Fehlerbehandlung instead of reaching the caller.
Partial Public Class frmStockWaben
    Inherits System.Windows.Forms.Form

    'Routine nach Änderung der Wabenfarbe  ********************
    Private Sub Wabenfarben_Zarge1_holen()  'Unterhält später ständig die Anzeige.
        ' The Try covers every assignment, so a bad value in any column stops the fill at that
        ' point. Picture boxes set before it keep their new colour, and all later ones keep
        ' whatever colour they had before the call.
        Try


            '************ Oberträger Zarge 1 füllen ********
            'Anmerkung: alternativ zum folgenden Code könnte man nach Dimensionieren der Array z.B. auch mit Dim FStockwaben(,) as system.drawing.color die Methode System.Drawing.Color.FromArgb() verwenden:


            'alle Farben in der PictureBox einfügen:

            BSZargenwerte.MoveFirst()   'Zarge 1 oberträger
            ' Color.FromArgb with one integer reads it as a packed 32-bit ARGB value with alpha in
            ' the top byte. For example, -1 is 0xFFFFFFFF and gives opaque white, while 0 gives a
            ' fully transparent colour. The column value arrives as Object and is converted
            ' implicitly, so a DBNull or non-numeric entry fails the conversion and jumps to the
            ' Catch. Column n of the row always goes to picture box n of the group.
            PicHo1_1.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert1"))
            ' Each of these lines reads the same current row again, so all seventeen boxes of a
            ' group take their colours from one row.
            PicHo1_2.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert2"))
            PicHo1_3.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert3"))
            PicHo1_4.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert4"))
            PicHo1_5.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert5"))
            PicHo1_6.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert6"))
            PicHo1_7.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert7"))
            PicHo1_8.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert8"))
            PicHo1_9.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert9"))
            PicHo1_10.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert10"))
            PicHo1_11.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert11"))
            PicHo1_12.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert12"))
            PicHo1_13.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert13"))
            PicHo1_14.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert14"))
            PicHo1_15.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert15"))
            PicHo1_16.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert16"))
            PicHo1_17.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert17"))


            '************ Rahmen Zarge 1 füllen ********
            BSZargenwerte.MoveNext()
            'In variabler Tabelle die zweite Zeile abrufen und an die Garphikelement übergeben:
            PicHo2_1.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert1"))
            ' From here on the values come from the second row. This relies on the MoveNext above
            ' having advanced exactly one position, so the number and order of rows in the bound
            ' list decide which group gets which colours.
            PicHo2_2.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert2"))
            PicHo2_3.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert3"))
            PicHo2_4.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert4"))
            PicHo2_5.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert5"))
            PicHo2_6.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert6"))
            PicHo2_7.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert7"))
            PicHo2_8.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert8"))
            PicHo2_9.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert9"))
            PicHo2_10.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert10"))
            PicHo2_11.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert11"))
            PicHo2_12.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert12"))
            PicHo2_13.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert13"))
            PicHo2_14.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert14"))
            PicHo2_15.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert15"))
            PicHo2_16.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert16"))
            PicHo2_17.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert17"))

            '************ Unterträger Zarge 1 füllen ********
            BSZargenwerte.MoveNext()
            'In variabler Tabelle die dritte Zeile abrufen und an die Garphikelement übergeben:
            PicHo3_1.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert1"))
            ' The third row feeds the PicHo3_ boxes in the same way. A change to the sort or
            ' filter on BSZargenwerte would shift this group and every group after it.
            PicHo3_2.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert2"))
            PicHo3_3.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert3"))
            PicHo3_4.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert4"))
            PicHo3_5.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert5"))
            PicHo3_6.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert6"))
            PicHo3_7.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert7"))
            PicHo3_8.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert8"))
            PicHo3_9.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert9"))
            PicHo3_10.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert10"))
            PicHo3_11.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert11"))
            PicHo3_12.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert12"))
            PicHo3_13.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert13"))
            PicHo3_14.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert14"))
            PicHo3_15.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert15"))
            PicHo3_16.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert16"))
            PicHo3_17.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert17"))


            '************ Brutraumabschluss Zarge 1 füllen ********
            BSZargenwerte.MoveNext()
            'In variabler Tabelle die vierte Zeile abrufen und an die Garphikelement übergeben:
            PicHo4_1.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert1"))
            ' The fourth row fills the PicHo4_ boxes, again matching column n to box n.
            PicHo4_2.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert2"))
            PicHo4_3.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert3"))
            PicHo4_4.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert4"))
            PicHo4_5.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert5"))
            PicHo4_6.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert6"))
            PicHo4_7.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert7"))
            PicHo4_8.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert8"))
            PicHo4_9.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert9"))
            PicHo4_10.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert10"))
            PicHo4_11.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert11"))
            PicHo4_12.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert12"))
            PicHo4_13.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert13"))
            PicHo4_14.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert14"))
            PicHo4_15.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert15"))
            PicHo4_16.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert16"))
            PicHo4_17.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert17"))


            '************ Brutrahmen Zarge 1 füllen ********
            BSZargenwerte.MoveNext()
            'In variabler Tabelle die fünfte Zeile abrufen und an die Garphikelement übergeben:
            PicBrut1.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert1"))
            ' The fifth row feeds the PicBrut boxes, which use a different naming scheme but the
            ' same column-to-box mapping. After this group the binding source stays on this row,
            ' so any control bound to BSZargenwerte elsewhere shows it as the current record.
            PicBrut2.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert2"))
            PicBrut3.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert3"))
            PicBrut4.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert4"))
            PicBrut5.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert5"))
            PicBrut6.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert6"))
            PicBrut7.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert7"))
            PicBrut8.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert8"))
            PicBrut9.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert9"))
            PicBrut10.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert10"))
            PicBrut11.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert11"))
            PicBrut12.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert12"))
            PicBrut13.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert13"))
            PicBrut14.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert14"))
            PicBrut15.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert15"))
            PicBrut16.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert16"))
            PicBrut17.BackColor = Color.FromArgb(BSZargenwerte.Current("Wert17"))


            ' The success path leaves here, so the Catch is reached only after an exception.
            Exit Sub
        Catch ex As Exception
            ' The handler receives the routine name, the text ErrorToString returns for the
            ' current error, and the form's ToString result. Nothing is rethrown, so the caller
            ' cannot tell that the display may be only partly updated.
            modError.Zentrale_Fehlerbehandlung("Wabenfarben_Zarge1_holen", ErrorToString(), Me.ToString)
        End Try

    End Sub

End Class
