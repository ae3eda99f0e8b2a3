' Computes a rating for one hive from its assessment rows and shows a per-criterion average and
' percentage on the form. Summe_berechnen first walks every row of BSBeurteilung to total nineteen
' score columns. For each criterion it then looks up a row in BSWichtung by a fixed ID from 1 to
' 19 and reads its weight and enabled flag. It then either computes and shows a weighted
' percentage or hides the related controls. The rated percentages are averaged over the number of
' enabled weight rows, written to the Verhalten column of the current hive's Stockkarten record,
' and the hive's stored test results are then replaced. Totals, percentages, wicht, rechnen,
' VolkID and SQL are declared outside this method and shared with the rest of the class.
Partial Public Class frmStockBeurteilung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs BSBeurteilung to hold the rows to be summed and Terms.BSStock to be positioned on the
    ''' hive the result belongs to, because the result is both displayed and written to the
    ''' database.
    ''' </summary>
    Private Sub Summe_berechnen()

        '####################################################
        '####### Summe und Prozent aller Variablen ##########
        '####################################################


        PruefWichtungen_holen()


        ' ID is reused at the end to count enabled criteria and is never a record key.
        Dim ID As Integer
        Dim niqb As Integer
        Dim Gesamtpunktzahl As Single 'maximale Wertung
        Dim Gesamtprozent As Single

        ' The totals are declared outside this method, so they are reset here; without this each
        ' call would add to the values left by the previous one.
        Gesamtprozent = 0
        SummeSanftmut = 0
        SummeSchwarmneigung = 0
        SummeVolksstärke = 0
        SummeWabenBelagert = 0
        SummeWabenBrut = 0
        SummeWabensitz = 0
        SummeWabenbau = 0
        SummeWabenStetigkeit = 0
        SummeWirrbau = 0
        SummeVitalitätBienen = 0
        SummeVitalitätBrut = 0
        SummeWinter = 0
        SummeFrühjahr = 0
        SummeFruchtbarkeit = 0
        SummePollen = 0
        SummePropolis = 0
        SummeWachs = 0
        SummeHonigernte = 0
        SummeVarroa = 0

        Dim Anzahl As Integer
        Dim jj As Integer
        ' Anzahl is the number of assessment rows. With zero rows every sum stays zero, so each
        ' criterion block below skips its division by Anzahl and Gesamtpunktzahl.
        Anzahl = BSBeurteilung.Count
        ' Gesamtpunktzahl is the highest total one criterion can reach over all rows, Anzahl times
        ' Wertung; for example, 5 rows with Wertung 10 give 50.
        Gesamtpunktzahl = Anzahl * Wertung
        ' Rows are visited by moving the binding source's current position, so the loop leaves
        ' BSBeurteilung on its last row.
        BSBeurteilung.MoveFirst()
        ' niqb only counts the passes; the values come from BSBeurteilung.Current.
        For niqb = 1 To Anzahl Step +1
            ' DBNull cells are skipped, so a missing score adds nothing to its total, while the
            ' row still counts in Anzahl and therefore in Gesamtpunktzahl. A value CSng cannot
            ' convert throws out of the method.
            If IsDBNull(BSBeurteilung.Current("Sanftmut")) = False Then
                SummeSanftmut += CSng(BSBeurteilung.Current("Sanftmut"))
            End If
            If IsDBNull(BSBeurteilung.Current("Schwarmneigung")) = False Then
                SummeSchwarmneigung += CSng(BSBeurteilung.Current("Schwarmneigung"))
            End If
            If IsDBNull(BSBeurteilung.Current("Volksstärke")) = False Then
                SummeVolksstärke += CSng(BSBeurteilung.Current("Volksstärke"))
            End If
            If IsDBNull(BSBeurteilung.Current("WabenBelagert")) = False Then
                SummeWabenBelagert += CSng(BSBeurteilung.Current("WabenBelagert"))
            End If
            If IsDBNull(BSBeurteilung.Current("WabenBrut")) = False Then
                SummeWabenBrut += CSng(BSBeurteilung.Current("WabenBrut"))
            End If
            If IsDBNull(BSBeurteilung.Current("Wabensitz")) = False Then
                SummeWabensitz += CSng(BSBeurteilung.Current("Wabensitz"))
            End If
            If IsDBNull(BSBeurteilung.Current("Wabenbau")) = False Then
                SummeWabenbau += CSng(BSBeurteilung.Current("Wabenbau"))
            End If
            If IsDBNull(BSBeurteilung.Current("Wabenstetigkeit")) = False Then
                SummeWabenStetigkeit += CSng(BSBeurteilung.Current("Wabenstetigkeit"))
            End If
            If IsDBNull(BSBeurteilung.Current("Wirrbau")) = False Then
                SummeWirrbau += CSng(BSBeurteilung.Current("Wirrbau"))
            End If
            If IsDBNull(BSBeurteilung.Current("VitalitätBienen")) = False Then
                SummeVitalitätBienen += CSng(BSBeurteilung.Current("VitalitätBienen"))
            End If
            If IsDBNull(BSBeurteilung.Current("VitalitätBrut")) = False Then
                SummeVitalitätBrut += CSng(BSBeurteilung.Current("VitalitätBrut"))
            End If
            If IsDBNull(BSBeurteilung.Current("Winterfestigkeit")) = False Then
                SummeWinter += CSng(BSBeurteilung.Current("Winterfestigkeit"))
            End If
            If IsDBNull(BSBeurteilung.Current("Frühjahrsentwicklung")) = False Then
                SummeFrühjahr += CSng(BSBeurteilung.Current("Frühjahrsentwicklung"))
            End If
            If IsDBNull(BSBeurteilung.Current("Fruchtbarkeit")) = False Then
                SummeFruchtbarkeit += CSng(BSBeurteilung.Current("Fruchtbarkeit"))
            End If
            If IsDBNull(BSBeurteilung.Current("Polleneintrag")) = False Then
                SummePollen += CSng(BSBeurteilung.Current("Polleneintrag"))
            End If
            If IsDBNull(BSBeurteilung.Current("Propolis")) = False Then
                SummePropolis += CSng(BSBeurteilung.Current("Propolis"))
            End If
            If IsDBNull(BSBeurteilung.Current("Wachs")) = False Then
                SummeWachs += CSng(BSBeurteilung.Current("Wachs"))
            End If
            If IsDBNull(BSBeurteilung.Current("Honigernte")) = False Then
                SummeHonigernte += CSng(BSBeurteilung.Current("Honigernte"))
            End If
            If IsDBNull(BSBeurteilung.Current("Varroa")) = False Then
                SummeVarroa += CSng(BSBeurteilung.Current("Varroa"))
            End If
            ' Advancing at the end of the body gives each pass a new row; without it every pass
            ' would add the first row again.
            BSBeurteilung.MoveNext()
        Next

        ' Each criterion block finds its weight row by a fixed ID and reads Wichtung and aktiviert
        ' from it; the ID alone ties a weight row to its criterion, whatever order BSWichtung is
        ' in.
        BSWichtung.Position = BSWichtung.Find("ID", 1)
        wicht = BSWichtung.Current("Wichtung")
        ' An enabled criterion ticks its checkbox and shows its input box. A disabled one greys
        ' its caption, hides its result label and input box, and adds nothing to Gesamtprozent.
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then
            chksanftmut.Checked = True

            ' Only a positive total is rated. A criterion with no scores keeps its earlier label
            ' text and percentage value and adds nothing to Gesamtprozent.
            If SummeSanftmut > 0 Then
                ' A positive weight raises the total by that many percent: with a total of 30 and
                ' wicht 10, rechnen is 30 / 100 * 10 + 30 = 33. A zero or negative weight leaves
                ' the total unchanged.
                If wicht > 0 Then
                    rechnen = (SummeSanftmut / 100 * (wicht)) + SummeSanftmut
                Else
                    rechnen = SummeSanftmut
                End If
                ' The percentage compares the weighted total with Gesamtpunktzahl: 33 / 50 * 100 =
                ' 66. A weight can push it past 100, for example a total of 50 with wicht 10 gives
                ' 55 / 50 * 100 = 110.
                SummeSanftmutP = rechnen / Gesamtpunktzahl * 100.0
                ' The label shows the weighted average per row, 33 / 5 = 6.6, followed by the
                ' percentage. The percentage is divided by 100 first because the % format
                ' specifier multiplies by 100.
                lblSummeSanftmut.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeSanftmutP / 100, "##.# %")
                ' Gesamtprozent gathers the percentages of all rated criteria for the average
                ' computed after the last block.
                Gesamtprozent = Gesamtprozent + CSng(SummeSanftmutP)
                lblSummeSanftmut.Show()
            End If
            ' The input box appears for every enabled criterion, even when its total is zero and
            ' no result is shown.
            txtSanftmut.Show()

        Else

            lblSanftmut.Enabled = False
            lblSummeSanftmut.Hide()
            txtSanftmut.Hide()

        End If

        ' Criteria 2 to 19 repeat the Sanftmut pattern, each with its own total, percentage
        ' variable, checkbox, labels and input box.
        BSWichtung.Position = BSWichtung.Find("ID", 2)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then
            chkschwarm.Checked = True
            If SummeSchwarmneigung > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeSchwarmneigung / 100 * wicht) + SummeSchwarmneigung
                Else
                    rechnen = SummeSchwarmneigung
                End If
                SummeSchwarmneigungP = rechnen / Gesamtpunktzahl * 100.0

                If Single.IsNaN(0 / SummeSchwarmneigungP) Then
                    rechnen = 1
                End If
                lblSummeSchwarmneigung.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeSchwarmneigungP / 100, "##.# %")
                ' wicht is zeroed after use here and in later blocks; each block reads it again
                ' from its own weight row before using it.
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeSchwarmneigungP)
                lblSummeSchwarmneigung.Show()
            End If
            txtSchwarmneigung.Show()
        Else

            lblSchwarmneigung.Enabled = False
            lblSummeSchwarmneigung.Hide()
            txtSchwarmneigung.Hide()
        End If

        BSWichtung.Position = BSWichtung.Find("ID", 3)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then
            chkvolksstaerke.Checked = True

            If SummeVolksstärke > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeVolksstärke / 100 * wicht) + SummeVolksstärke
                Else
                    rechnen = SummeVolksstärke
                End If
                SummeVolksstärkeP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeVolksstärke.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeVolksstärkeP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeVolksstärkeP)
                lblSummeVolksstärke.Show()
            End If
            txtVolksstärke.Show()
        Else

            lblVolksstärke.Enabled = False
            lblSummeVolksstärke.Hide()
            txtVolksstärke.Hide()
        End If

        BSWichtung.Position = BSWichtung.Find("ID", 4)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then
            chkwabenbelagert.Checked = True

            If SummeWabenBelagert > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeWabenBelagert / 100 * wicht) + SummeWabenBelagert
                Else
                    rechnen = SummeWabenBelagert
                End If
                SummeWabenBelagertP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeBelagert.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeWabenBelagertP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeWabenBelagertP)
                lblSummeBelagert.Show()
            End If
            txtBelagert.Show()
        Else

            lblbelagert.Enabled = False
            lblSummeBelagert.Hide()
            txtBelagert.Hide()
        End If

        BSWichtung.Position = BSWichtung.Find("ID", 5)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then
            chkwabenBrut.Checked = True

            If SummeWabenBrut > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeWabenBrut / 100 * wicht) + SummeWabenBrut
                Else
                    rechnen = SummeWabenBrut
                End If
                SummeWabenBrutP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeBrut.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeWabenBrutP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeWabenBrutP)
                lblSummeBrut.Show()
            End If
            txtWabenBrut.Show()
        Else

            lblBrut.Enabled = False
            lblSummeBrut.Hide()
            txtWabenBrut.Hide()

        End If

        BSWichtung.Position = BSWichtung.Find("ID", 6)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then
            chkwabensitz.Checked = True

            If SummeWabensitz > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeWabensitz / 100 * wicht) + SummeWabensitz
                Else
                    rechnen = SummeWabensitz
                End If
                SummeWabensitzP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeWabensitz.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeWabensitzP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeWabensitzP)
                lblSummeWabensitz.Show()
            End If
            txtWabensitz.Show()
        Else

            lblWabensitz.Enabled = False
            lblSummeWabensitz.Hide()
            txtWabensitz.Hide()
            ' A disabled Wabensitz also clears its stored percentage. Only this block and those
            ' for Pollen, Propolis and Wachs do so; the others keep any earlier value.
            SummeWabensitzP = 0.0

        End If

        BSWichtung.Position = BSWichtung.Find("ID", 7)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then

            chkwabenbau.Checked = True

            If SummeWabenbau > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeWabenbau / 100 * wicht) + SummeWabenbau
                Else
                    rechnen = SummeWabenbau
                End If
                SummeWabenbauP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeWabenbau.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeWabenbauP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeWabenbauP)
                lblSummeWabenbau.Show()
            End If
            txtWabenbau.Show()
        Else

            lblWabenbau.Enabled = False
            lblSummeWabenbau.Hide()
            txtWabenbau.Hide()

        End If

        BSWichtung.Position = BSWichtung.Find("ID", 8)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then

            chkwabenstetigkeit.Checked = True

            If SummeWabenStetigkeit > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeWabenStetigkeit / 100 * wicht) + SummeWabenStetigkeit
                Else
                    rechnen = SummeWabenStetigkeit
                End If
                SummeWabenStetigkeitP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeWabenstetigkeit.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeWabenStetigkeitP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeWabenStetigkeitP)
                lblSummeWabenstetigkeit.Show()
            End If
            txtWabenstetigkeit.Show()
        Else

            lblWabenstetigkeit.Enabled = False
            lblSummeWabenstetigkeit.Hide()
            txtWabenstetigkeit.Hide()

        End If

        BSWichtung.Position = BSWichtung.Find("ID", 9)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then

            chkwirrbau.Checked = True


            If SummeWirrbau > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeWirrbau / 100 * wicht) + SummeWirrbau
                Else
                    rechnen = SummeWirrbau
                End If
                SummeWirrbauP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeWirrbau.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeWirrbauP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeWirrbauP)
                lblSummeWirrbau.Show()
            End If
            txtWirrbau.Show()
        Else

            lblWirrbau.Enabled = False
            lblSummeWirrbau.Hide()
            txtWirrbau.Hide()

        End If

        BSWichtung.Position = BSWichtung.Find("ID", 10)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then

            chkVitalitätBienen.Checked = True


            If SummeVitalitätBienen > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeVitalitätBienen / 100 * wicht) + SummeVitalitätBienen
                Else
                    rechnen = SummeVitalitätBienen
                End If
                SummeVitalitätBienenP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeVitalitätBienen.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeVitalitätBienenP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeVitalitätBienenP)
                lblSummeVitalitätBienen.Show()
            End If
            txtVitalitätBienen.Show()
        Else

            lblVitalitätBienen.Enabled = False
            lblSummeVitalitätBienen.Hide()
            txtVitalitätBienen.Hide()

        End If

        BSWichtung.Position = BSWichtung.Find("ID", 11)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then

            chkvitalitaetbrut.Checked = True


            If SummeVitalitätBrut > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeVitalitätBrut / 100 * wicht) + SummeVitalitätBrut
                Else
                    rechnen = SummeVitalitätBrut
                End If
                SummeVitalitätBrutP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeVitalitätBrut.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeVitalitätBrutP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeVitalitätBrutP)
                lblSummeVitalitätBrut.Show()
            End If
            txtVitalitätBrut.Show()
        Else

            lblVitalitätBrut.Enabled = False
            lblSummeVitalitätBrut.Hide()
            txtVitalitätBrut.Hide()

        End If

        BSWichtung.Position = BSWichtung.Find("ID", 12)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then

            chkWinter.Checked = True


            If SummeWinter > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeWinter / 100 * wicht) + SummeWinter
                Else
                    rechnen = SummeWinter
                End If
                SummeWinterP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeWinterfestigkeit.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeWinterP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeWinterP)
                lblSummeWinterfestigkeit.Show()
            End If
            txtWinterfestigkeit.Show()
        Else

            lblWinterfestigkeit.Enabled = False
            lblSummeWinterfestigkeit.Hide()
            txtWinterfestigkeit.Hide()

        End If

        BSWichtung.Position = BSWichtung.Find("ID", 13)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then

            chkFruehjahr.Checked = True


            If SummeFrühjahr > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeFrühjahr / 100 * wicht) + SummeFrühjahr
                Else
                    rechnen = SummeFrühjahr
                End If
                SummeFrühjahrP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeFrühjahrsentwicklung.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeFrühjahrP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeFrühjahrP)
                lblSummeFrühjahrsentwicklung.Show()
            End If
            txtFrühjahrsentwicklung.Show()
        Else

            lblFrühjahrsentwicklung.Enabled = False
            lblSummeFrühjahrsentwicklung.Hide()
            txtFrühjahrsentwicklung.Hide()

        End If

        BSWichtung.Position = BSWichtung.Find("ID", 14)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then

            chkFruchtbarkeit.Checked = True


            If SummeFruchtbarkeit > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeFruchtbarkeit / 100 * wicht) + SummeFruchtbarkeit
                Else
                    rechnen = SummeFruchtbarkeit
                End If
                SummeFruchtbarkeitP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeFruchtbarkeit.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeFruchtbarkeitP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeFruchtbarkeitP)
                lblSummeFruchtbarkeit.Show()
            End If
            txtFruchtbarkeit.Show()
        Else
            lblFruchtbarkeit.Enabled = False
            lblSummeFruchtbarkeit.Hide()
            txtFruchtbarkeit.Hide()

        End If

        BSWichtung.Position = BSWichtung.Find("ID", 15)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then

            chkPolleneintrag.Checked = True


            If SummePollen > 0 Then
                If wicht > 0 Then
                    rechnen = (SummePollen / 100 * wicht) + SummePollen
                Else
                    rechnen = SummePollen
                End If
                SummePollenP = rechnen / Gesamtpunktzahl * 100.0
                lblSummePolleneintrag.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummePollenP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummePollenP)
                lblSummePolleneintrag.Show()
            End If
            txtPolleneintrag.Show()
        Else

            lblPolleneintrag.Enabled = False
            lblSummePolleneintrag.Hide()
            txtPolleneintrag.Hide()
            SummePollenP = 0.0

        End If

        BSWichtung.Position = BSWichtung.Find("ID", 16)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then

            chkPropolis.Checked = True


            If SummePropolis > 0 Then
                If wicht > 0 Then
                    rechnen = (SummePropolis / 100 * wicht) + SummePropolis
                Else
                    rechnen = SummePropolis
                End If
                SummePropolisP = rechnen / Gesamtpunktzahl * 100.0
                lblSummePropolis.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummePropolisP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummePropolisP)
                lblSummePropolis.Show()
            End If
            txtPropolis.Show()
        Else

            lblPropolis.Enabled = False
            lblSummePropolis.Hide()
            txtPropolis.Hide()
            SummePropolisP = 0.0

        End If

        BSWichtung.Position = BSWichtung.Find("ID", 17)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then

            chkWachs.Checked = True


            If SummeWachs > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeWachs / 100 * wicht) + SummeWachs
                Else
                    rechnen = SummeWachs
                End If
                SummeWachsP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeWachs.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeWachsP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeWachsP)
                lblSummeWachs.Show()
            End If
            txtWachsertrag.Show()
        Else

            lblWachs.Enabled = False
            lblSummeWachs.Hide()
            txtWachsertrag.Hide()
            SummeWachsP = 0.0

        End If

        BSWichtung.Position = BSWichtung.Find("ID", 18)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then

            chkvarroa.Checked = True


            If SummeVarroa > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeVarroa / 100 * wicht) + SummeVarroa
                Else
                    rechnen = SummeVarroa
                End If
                SummeVarroaP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeVarroa.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeVarroaP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeVarroaP)
                lblSummeVarroa.Show()
                ' For Varroa the input box is shown only when the total is positive, and its
                ' caption label is not greyed when the criterion is disabled.
                txtVarroa.Show()
            End If

        Else

            lblSummeVarroa.Hide()
            txtVarroa.Hide()

        End If

        ' Honigernte uses weight row 19 and Varroa row 18, even though the summing loop reads
        ' Honigernte before Varroa; the pairing depends only on the ID passed to Find.
        BSWichtung.Position = BSWichtung.Find("ID", 19)
        wicht = BSWichtung.Current("Wichtung")
        If CInt(BSWichtung.Current("aktiviert")) = 1 Then

            chkHonig.Checked = True

            If SummeHonigernte > 0 Then
                If wicht > 0 Then
                    rechnen = (SummeHonigernte / 100 * wicht) + SummeHonigernte
                Else
                    rechnen = SummeHonigernte
                End If
                SummeHonigernteP = rechnen / Gesamtpunktzahl * 100.0
                lblSummeHonigernte.Text = Format(rechnen / Anzahl, "##.## = ") & Format(SummeHonigernteP / 100, "##.# %")
                wicht = 0.0
                Gesamtprozent = Gesamtprozent + CSng(SummeHonigernteP)
                lblSummeHonigernte.Show()
                ' As with Varroa, txtHonigernte appears only for a positive total, and its caption
                ' stays enabled when disabled.
                txtHonigernte.Show()
            End If
        Else

            lblSummeHonigernte.Hide()
            txtHonigernte.Hide()

        End If

        'Ermitteln einer Bewertung der Prüfkriterien je Volk'

        ID = 0

        ' Counts every row of BSWichtung whose aktiviert is 1, not only IDs 1 to 19; the count
        ' becomes the divisor of the overall average.
        BSWichtung.MoveFirst()
        For jj = 0 To BSWichtung.Count - 1 Step +1

            If CInt(BSWichtung.Current("aktiviert")) = 1 Then
                ID = ID + 1

            End If
            BSWichtung.MoveNext()
        Next

        ' With no enabled criteria the divisor is forced to 1 so the division below cannot divide
        ' by zero; Gesamtprozent is then 0, and so is the result.
        If ID = 0 Then
            ID = 1
        End If

        If Gesamtprozent = 0 Then

            Gesamtprozent = 0
        End If

        ' The average runs over all enabled criteria, including those whose total was zero and
        ' added nothing: two enabled criteria at 66 and 0 percent give 66 / 2 = 33.
        Dim Ergebnis As Single = Gesamtprozent / ID
        ' Divided by 100 again because the % specifier multiplies by 100, so 33 is shown as
        ' thirty-three percent.
        lblProzentGesamt.Text = Format(Ergebnis / 100, "###.## %")

        'Bewertung in die BSStock/Stockkarten eintragen'

        Try

            ' VolkID comes from the current row of Terms.BSStock, so the rating is stored for
            ' whichever hive that binding source points at.
            VolkID = Terms.BSStock.Current("VolkID")

            ' A result below 0 or above 100, which weights can produce, is replaced by 1 before it
            ' is stored.
            If Ergebnis < 0 Or Ergebnis > 100 Then
                Ergebnis = 1
            End If
            ' Rounding to one decimal goes through the string returned by Format, which is
            ' converted back into the Single using the current culture.
            Ergebnis = Format(Ergebnis, "##0.#")
            ' The rating is placed into the statement as quoted text, with VolkID appended as the
            ' key, and execNQuery runs it.
            SQL = "UPDATE Stockkarten SET Verhalten= '" & Ergebnis & "' WHERE VolkID = " & VolkID
            ' Any error in reading the hive record or in the update is shown to the user in a
            ' message, and the form goes on.
            execNQuery(SQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message)


        End Try

        ' This step runs even when the update above failed, using VolkID as last set; if reading
        ' it failed there, the value from before remains. Any exception here is caught and dropped
        ' without a message.
        Try

            ' Test results are replaced only when there are assessment rows. The hive's existing
            ' results are fetched into BSErgebnisse and deleted if any exist, and only then are
            ' the new ones saved.
            If BSBeurteilung.Count > 0 Then
                PruefErgebnisse_holen(VolkID)
                If BSErgebnisse.Count > 0 Then
                    Löschen_PruefErgebnisse(VolkID)
                End If
                Beurteilungs_PruefErgebnisse_speichern()
            End If

        Catch ex As Exception

        End Try

    End Sub

End Class
