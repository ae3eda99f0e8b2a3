Partial Public Class frmAuftrag
    Inherits Form

    ''' <summary>
    ''' Saves the order form. If NEU is False, the work goes to Auftrag_Update. Otherwise the method
    ''' validates the input, fills in defaults, inserts a new Auftrag row, reloads the list and
    ''' selects that row, starts a first position and recalculates the totals. Every failed check
    ''' shows a message and returns before anything is written.
    ''' </summary>
    Private Sub Auftrag_Neu_Speichern()
        If NEU = False Then
            Auftrag_Update()
            Exit Sub
        End If
        ' Spaces become zeros before the numeric check, so "12 34" is checked and stored as
        ' "12034". The order number is saved with this replacement applied.
        Dim Quick_Auftrag As String = Hochkomma(txtAuftragsNummer.Text)
        Quick_Auftrag = Replace(Quick_Auftrag, " ", "0")
        ' The message shows a sample run of digits as the expected form of the order number.
        If IsNumericExt(Quick_Auftrag) = False Then
            msg = Terms.GetMessage("msgError") & "!"
            msg = msg & vbLf & Terms.GetTerm("auftragsnummer") & vbLf & " >> 1234567890 << !"
            msgTopp = Terms.GetTerm("hinweis")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The date, the planned delivery date and the empty numeric fields get defaults here, so
        ' the INSERT below never writes an empty value for them.
        If txtDatum.Text = "" Then txtDatum.Text = Date.Today
        If txtVorname.Text = "" Then
            msg = Terms.GetMessage("msgvornameeingeben")
            msgTopp = Terms.GetTerm("hinweis")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtVorname.Focus()
            Exit Sub
        End If
        If txtName.Text = "" Then
            msg = Terms.GetMessage("msgnameeingeben")
            msgTopp = Terms.GetTerm("hinweis")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtName.Focus()
            Exit Sub
        End If

        ' A new order always starts with status "N". Auftrag_Update sets "U" only when the status
        ' is empty, so "N" survives later updates.
        txtStatus.Text = "N"
        If txtKundenNr.Text = "" Then txtKundenNr.Text = "0"
        If txtBestellNr.Text = "" Then txtBestellNr.Text = "0"
        If txtLiefertermingeplant.Text = "" Then txtLiefertermingeplant.Text = Date.Today
        If txtSumme.Text = "" Then txtSumme.Text = "0,00"
        If txtMWST.Text = "" Then txtMWST.Text = "0,00"
        ' Val reads only as far as it can parse, so text such as "abc" gives 0 and is reset to
        ' "0,00".
        If Val(txtEndsumme.Text) = 0 Then txtEndsumme.Text = "0,00"

        ' These conversions are not wrapped in Try as they are in Auftrag_Update. Text that CDec
        ' cannot parse raises an exception here, before the INSERT runs.
        summe = Convert.ToSingle(CDec(txtSumme.Text))
        Endsumme = Convert.ToSingle(CDec(txtEndsumme.Text))
        MWSt = Convert.ToSingle(CDec(txtMWST.Text))

        ' The insert and the Find further down both use MyNewID, so the new row gets its key from
        ' here and is later found by that key.
        Make_My_New_Id()
        ' Checkbox states go in as their numbers through CStr (Unchecked 0, Checked 1,
        ' Indeterminate 2). Positionen starts at '0'.
        SQL = "INSERT INTO Auftrag(ID,Datum,Auftragsnummer,Vorname,Name,Name2,Zusatz,Strasse,Plz,Ort,Land,KundenNr,BestellNr," _
            & "LieferantNr,DatumLieferungGeplant,Summe,MWSt,Endsumme,DatumLieferung,Status,AB,LS,Rg,erledigt,Positionen)" _
            & " VALUES ('" & MyNewID & "', '" & Hochkomma(txtDatum.Text) & "', '" & Quick_Auftrag & "', '" & Hochkomma(txtVorname.Text) & "', '" & Hochkomma(txtName.Text) & "', '" & Hochkomma(txtName2.Text) & "', '" & Hochkomma(txtZusatz.Text) & "', '" _
            & Hochkomma(txtStrasse.Text) & "', '" & Hochkomma(txtPlz.Text) & "', '" & Hochkomma(txtOrt.Text) & "', '" & Hochkomma(txtLand.Text) & "', '" & Hochkomma(txtKundenNr.Text) & "', '" & Hochkomma(txtBestellNr.Text) & "', '" _
            & Hochkomma(txtLieferantNr.Text) & "', '" & Hochkomma(txtLiefertermingeplant.Text) & "', '" & CStr(summe) & "', '" & CStr(MWSt) & "', '" & CStr(Endsumme) & "', '" _
            & Hochkomma(txtLieferdatum.Text) & "', '" & Hochkomma(txtStatus.Text) & "', '" & CStr(chkAB.CheckState) & "', '" & CStr(chkLS.CheckState) & "', '" & CStr(chkRg.CheckState) & "', '" & CStr(chkerledigt.CheckState) & "', '0')"
        execNQuery(SQL)

        ' Clearing NEU sends the next save of this order to Auftrag_Update.
        NEU = False
        ' The reload tries to position by MyAuftrag, so the next line selects the new row by its
        ' ID instead.
        Aufträge_anzeigen_nach_Tab()

        BSAuftrag.Position = BSAuftrag.Find("ID", MyNewID)
        NEU = False
        ' This applies the saved state to the form's controls, and the buttons are set afterwards.
        Text_Check(Me.Controls, NEU)
        ' The new-position button is disabled while Auftrags_Position_Neu opens the first
        ' position, and saving stays enabled.
        Control_Neu_Pos_Button(False)
        Control_Save_Button(True)
        Auftrags_Position_Neu()

        ' The totals are then rebuilt from the positions, which overwrites the entered sums in the
        ' database row.
        Auftrag_Berechnen()
    End Sub

    ''' <summary>
    ''' True gives the position fields an Azure background and False a light yellow one, with black
    ''' text in both cases. Auftrags_Position_Speichern passes NEUEPOS after clearing it, so a saved
    ''' position returns to yellow.
    ''' </summary>
    Private Sub Position_einfärben(ByVal modus As Boolean)
        If modus = True Then
            txtPos.BackColor = Color.Azure
            txtPos.ForeColor = Color.Black
            txtPosMenge.BackColor = Color.Azure
            txtPosMenge.ForeColor = Color.Black
            txtArtikelgruppe.BackColor = Color.Azure
            txtArtikelgruppe.ForeColor = Color.Black
            txtPosArtikel.BackColor = Color.Azure
            txtPosArtikel.ForeColor = Color.Black
            txtPosArtikelnummerHElp.BackColor = Color.Azure
            txtPosArtikelnummerHElp.ForeColor = Color.Black
            txtPosEinzelpreis.BackColor = Color.Azure
            txtPosEinzelpreis.ForeColor = Color.Black
            txtPosGesamtpreis.BackColor = Color.Azure
            txtPosGesamtpreis.ForeColor = Color.Black
            txtMwstPosSumme.BackColor = Color.Azure
            txtMwstPosSumme.ForeColor = Color.Black
        Else
            txtPos.BackColor = Color.LightGoldenrodYellow
            txtPos.ForeColor = Color.Black
            txtPosMenge.BackColor = Color.LightGoldenrodYellow
            txtPosMenge.ForeColor = Color.Black
            txtArtikelgruppe.BackColor = Color.LightGoldenrodYellow
            txtArtikelgruppe.ForeColor = Color.Black
            txtPosArtikel.BackColor = Color.LightGoldenrodYellow
            txtPosArtikel.ForeColor = Color.Black
            txtPosArtikelnummerHElp.BackColor = Color.LightGoldenrodYellow
            txtPosArtikelnummerHElp.ForeColor = Color.Black
            txtPosEinzelpreis.BackColor = Color.LightGoldenrodYellow
            txtPosEinzelpreis.ForeColor = Color.Black
            txtPosGesamtpreis.BackColor = Color.LightGoldenrodYellow
            txtPosGesamtpreis.ForeColor = Color.Black
            txtMwstPosSumme.BackColor = Color.LightGoldenrodYellow
            txtMwstPosSumme.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Writes the form back to the order row that BSAuftrag currently points at. It runs the same
    ''' order-number check as a new save, reloads the list, refreshes the control state and
    ''' recalculates the totals.
    ''' </summary>
    Private Sub Auftrag_Update()
        Dim Quick_Auftrag As String = txtAuftragsNummer.Text

        Quick_Auftrag = Hochkomma(Quick_Auftrag)
        Quick_Auftrag = Replace(Quick_Auftrag, " ", "0")
        If IsNumericExt(Quick_Auftrag) = False Then
            msg = Terms.GetMessage("msgError") & "!"
            msg = msg & vbLf & Terms.GetTerm("auftragsnummer") & vbLf & " >> 1234567890 << !"
            msgTopp = Terms.GetTerm("hinweis")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' This needs a current order row. The UPDATE targets that row's ID, not the order number.
        ClickID = CInt(BSAuftrag.Current("ID"))
        Try
            ' Each total is converted in its own Try, so text that cannot be parsed leaves summe,
            ' Endsumme or MWSt at the value they last held.
            summe = Convert.ToSingle(CDec(txtSumme.Text))
        Catch ex As Exception
        End Try
        Try
            Endsumme = Convert.ToSingle(CDec(txtEndsumme.Text))
        Catch ex As Exception
        End Try
        Try
            MWSt = Convert.ToSingle(CDec(txtMWST.Text))
        Catch ex As Exception
        End Try
        ' An existing status such as "N" or "E" is kept, and only an empty one becomes "U".
        If txtStatus.Text = "" Then txtStatus.Text = "U"
        Try
            SQL = "UPDATE Auftrag SET Datum = '" & Hochkomma(txtDatum.Text) & "', " _
            & " Auftragsnummer = '" & Quick_Auftrag & "', Vorname= '" & Hochkomma(txtVorname.Text) & "', Name= '" & Hochkomma(txtName.Text) & "', Name2= '" & Hochkomma(txtName2.Text) & "', Zusatz= '" & Hochkomma(txtZusatz.Text) & "', Strasse= '" & Hochkomma(txtStrasse.Text) & "', Plz= '" & Hochkomma(txtPlz.Text) & "', Ort= '" & Hochkomma(txtOrt.Text) & "', Land= '" & Hochkomma(txtLand.Text) & "'," _
            & " Summe= '" & CStr(summe) & "', mwst= '" & CStr(MWSt) & "', endsumme= '" & CStr(Endsumme) & "', DatumLieferung= '" & Hochkomma(txtLieferdatum.Text) & "', Status= '" & Hochkomma(txtStatus.Text) & "', BestellNr= '" & Hochkomma(txtBestellNr.Text) & "', DatumLieferungGeplant= '" & Hochkomma(txtLiefertermingeplant.Text) & "'," _
            & " KundenNr= '" & Hochkomma(txtKundenNr.Text) & "', LieferantNr= '" & Hochkomma(txtLieferantNr.Text) & "'," _
            & "AB = '" & CStr(chkAB.CheckState) & "',LS = '" & CStr(chkLS.CheckState) & "',RG = '" & CStr(chkRg.CheckState) & "',erledigt = '" & CStr(chkerledigt.CheckState) & "' WHERE ID = " & ClickID
            execNQuery(SQL)
        Catch ex As Exception
            ' The error handler receives the statement text. The method then carries on and
            ' reloads the list either way.
            Zentrale_Fehlerbehandlung("Auftrag_Update", ErrorToString, SQL)
        End Try

        NEU = False
        Aufträge_anzeigen_nach_Tab()
        Text_Check(Me.Controls, NEU)

        Auftrag_Berechnen()
    End Sub

    ''' <summary>
    ''' Reloads the order grid for the selected tab. Tab 0 filters erledigt on "False", tab 1 on
    ''' "True", and tab 2 passes an empty value with False as the last argument. It then reselects
    ''' the order in MyAuftrag, refreshes the dependent views and enables or disables the controls
    ''' based on the counts.
    ''' </summary>
    Private Sub Aufträge_anzeigen_nach_Tab()
        Dim Aktiver_xTab As Int16
        Aktiver_xTab = TabControl1.SelectedIndex
        ' Laedt stays True while the grid is refilled and repositioned. It is cleared before
        ' Auftrag_gewechselt is called directly with no sender.
        Laedt = True
        If Aktiver_xTab = 0 Then
            FillDGV("Auftrag", "erledigt", "False", True)
        End If
        If Aktiver_xTab = 1 Then
            FillDGV("Auftrag", "erledigt", "True", True)
        End If
        If Aktiver_xTab = 2 Then
            FillDGV("Auftrag", "erledigt", "", False)
        End If
        ' The lock state is set from the checkbox before the list is repositioned, so it reflects
        ' the row that was current during the refill.
        Erledigt_Status_pruefen()
        ' DruckModus stores the tab index. Drucken_AuftragsListen receives it, so a printed list
        ' follows the tab that was last shown.
        DruckModus = Aktiver_xTab
        BSAuftrag.Position = BSAuftrag.Find("Auftragsnummer", MyAuftrag)
        Laedt = False
        Auftrag_gewechselt(Nothing, Nothing)

        ' The position buttons depend on whether the current order has positions. TSCancelP is
        ' only ever disabled here, never enabled.
        If BSAuftragsPosititionen.Count > 0 Then
            TSSaveP.Enabled = True
            TSNeuP.Enabled = True
        Else
            TSSaveP.Enabled = False
            TSNeuP.Enabled = False
            TSCancelP.Enabled = False
        End If

        ' With no orders in the filtered list, the position grid is hidden.
        If BSAuftrag.Count = 0 Then
            DGVPositionen.Visible = False
        Else
            DGVPositionen.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' A checked erledigt box disables both edit boxes, the position grid and the new, delete and
    ''' save-position buttons. Unchecking enables all of them again.
    ''' </summary>
    Private Sub Erledigt_Status_pruefen()
        If chkerledigt.CheckState = CheckState.Checked Then
            BoxAuftrag.Enabled = False
            BoxPos.Enabled = False
            DGVPositionen.Enabled = False
            Control_Neu_Pos_Button(False)
            Control_Delete_Button(False)
            Control_Save_Pos_Button(False)
        Else
            BoxAuftrag.Enabled = True
            BoxPos.Enabled = True
            DGVPositionen.Enabled = True
            Control_Neu_Pos_Button(True)
            Control_Delete_Button(True)
            Control_Save_Pos_Button(True)
        End If

    End Sub


    ''' <summary>
    ''' Loads the positions whose Auftragsnummer matches MyAuftrag.
    ''' </summary>
    Private Sub Auftrags_Positionen_anzeigen()
        GetAuftragsPosititionen("AuftragsPosition", "Auftragsnummer", MyString(MyAuftrag), True)
    End Sub

    ''' <summary>
    ''' Sums Gesamtpreis and MWSt over all positions of the current order. It writes the totals to
    ''' the database, to the bound list row and to the text boxes, then reselects the position that
    ''' was current before. Example: two positions with 10 and 5 net and 0.70 and 0.35 VAT give
    ''' Summe 15, MWSt 1.05 and Endsumme 16.05.
    ''' </summary>
    Private Sub Auftrag_Berechnen()
        ' Ohne Positionen (die einzige gelöscht) läuft die Schleife nicht: die Summen werden 0.
        Dim Position As Integer
        ' The current position ID is saved because the loop below moves the cursor through every
        ' position.
        If BSAuftragsPosititionen.Count > 0 Then Position = BSAuftragsPosititionen.Current("ID")

        Dim Anzahl As Int16
        Dim AnzahlCount As Int16
        Auftragssumme = 0
        AuftragssummeMwst = 0
        Endsumme = 0
        AnzahlCount = 0
        Anzahl = BSAuftragsPosititionen.Count
        ' The loop reads Current, so it has to start on the first row and advance with MoveNext
        ' each time.
        BSAuftragsPosititionen.MoveFirst()
        For AnzahlCount = 1 To Anzahl
            PosiSumme = BSAuftragsPosititionen.Current("Gesamtpreis")
            Auftragssumme += PosiSumme
            PosisummeMwst = BSAuftragsPosititionen.Current("MWSt")
            AuftragssummeMwst += PosisummeMwst

            BSAuftragsPosititionen.MoveNext()
        Next

        Endsumme = Convert.ToSingle(CDec(Auftragssumme + AuftragssummeMwst))
        ' The database row is matched by order number. The UPDATE in Auftrag_Update matches by ID
        ' instead.
        SQL = "UPDATE Auftrag SET Summe= '" & CStr(Auftragssumme) & "', MWSt= '" & CStr(AuftragssummeMwst) & "', Endsumme= '" & CStr(Endsumme) & "' WHERE Auftragsnummer = " & MyString(MyAuftrag)
        execNQuery(SQL)
        ' Die Summenfelder sind an die Zeile der Auftragsliste gebunden und zeigen sie beim Wechsel wieder: auch sie bekommt die Summen.
        With CType(BSAuftrag.Current, DataRowView).Row
            ' This needs a current order row, because the cast of Nothing gives no Row to write
            ' to.
            .Item("Summe") = CDec(Auftragssumme) : .Item("MWSt") = CDec(AuftragssummeMwst) : .Item("Endsumme") = CDec(Endsumme)
        End With
        txtSumme.Text = CType(Auftragssumme, Decimal).ToString("c")
        txtMWST.Text = CType(AuftragssummeMwst, Decimal).ToString("c")
        ' Endsumme is already Single, so it is formatted directly, while the other two go through
        ' Decimal.
        txtEndsumme.Text = Endsumme.ToString("c")
        ' This puts back the position saved at the start of the method. It is skipped when there
        ' are no positions.
        If BSAuftragsPosititionen.Count > 0 Then BSAuftragsPosititionen.Position = BSAuftragsPosititionen.Find("ID", Position)

    End Sub

    ''' <summary>
    ''' Bound to Click, not CheckedChanged. Each click stores the new Checked value in the registry
    ''' and then runs Check_Lagerbuchung.
    ''' </summary>
    Private Sub chkLagerbuchung_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkLagerbuchung.Click
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Auftrag\Lagerbuchung", chkLagerbuchung.Checked)
        Check_Lagerbuchung()
    End Sub

    ''' <summary>
    ''' These run on LostFocus, not TextChanged, so the last group and article are stored when the
    ''' user leaves either field.
    ''' </summary>
    Private Sub txtArtikelgruppe_TextChanged(sender As Object, e As EventArgs) Handles txtArtikelgruppe.LostFocus
        Set_Auswahlwerte()
    End Sub

    Private Sub txtPosArtikel_TextChanged(sender As Object, e As EventArgs) Handles txtPosArtikel.LostFocus
        Set_Auswahlwerte()
    End Sub

    ''' <summary>
    ''' Whatever the article binding writes into the helper field is copied into
    ''' txtPosArtikelnummer.
    ''' </summary>
    Private Sub txtPosArtikelnummerHElp_TextChanged(sender As Object, e As EventArgs) Handles txtPosArtikelnummerHElp.TextChanged
        txtPosArtikelnummer.Text = txtPosArtikelnummerHElp.Text
    End Sub

    ''' <summary>
    ''' Both values are stored together, whichever field lost focus.
    ''' </summary>
    Private Sub Set_Auswahlwerte()
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "AuftragsPos\Artikelgruppe", txtArtikelgruppe.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "AuftragsPos\Artikel", txtPosArtikel.Text)
    End Sub

    ''' <summary>
    ''' Marking an order as done sets its status to "E", locks the form and reloads the list, so the
    ''' order can move to another tab.
    ''' </summary>
    Private Sub chkerledigt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkerledigt.Click
        Updaten_Auftragsstatus("E")
        Erledigt_Status_pruefen()
        Aufträge_anzeigen_nach_Tab()
    End Sub

    ''' <summary>
    ''' Saves the position being edited. With NEUEPOS False this is an update; otherwise the empty
    ''' fields get defaults, the position is calculated and a new AuftragsPosition row is inserted.
    ''' The Positionen field of the order is then set and everything is reloaded and recalculated.
    ''' </summary>
    Private Sub Auftrags_Position_Speichern()
        If NEUEPOS = False Then
            Update_AuftragsPos()
            Exit Sub
        End If
        If txtPos.Text = "" Then txtPos.Text = "Pos"
        If txtPosMenge.Text = "" Then txtPosMenge.Text = "1"
        If txtPosArtikel.Text = "" Then txtPosArtikel.Text = "-"
        If txtPosArtikelnummer.Text = "" Then txtPosArtikelnummer.Text = "?"
        ' Commas become periods before Val, so "2,50" reads as 2.5 and is kept. txtPosGesamtpreis
        ' goes through Val without this replacement.
        If Val(Replace(txtPosEinzelpreis.Text, ",", ".")) = 0 Then txtPosEinzelpreis.Text = "0,00"
        If Val(txtPosGesamtpreis.Text) = 0 Then txtPosGesamtpreis.Text = "0,00"

        ' The calculation runs before the insert, so Gesamtpreis, MWSt and MWStPro are stored with
        ' their newly computed values.
        Position_berechnen()
        Make_My_New_Id()
        ' Artikelnummer joins the group ID and the article number with "|", so group "3" and
        ' article "A17" are stored as "3|A17".
        SQL = "INSERT INTO AuftragsPosition (ID,Auftragsnummer,Posi,Menge,Artikelnummer,Bezeichnung,Einzelpreis,Gesamtpreis,MWSt,MWStPro) VALUES ('" & MyNewID & "', '" & Hochkomma(txtAuftragsNummer.Text) & "', '" & Hochkomma(txtPos.Text) & "', '" & Hochkomma(txtPosMenge.Text) & "', '" & Hochkomma(txtArtikelgruppeID.Text & "|" & txtPosArtikelnummerHElp.Text) & "', '" _
            & Hochkomma(txtPosArtikel.Text) & "', '" & Hochkomma(txtPosEinzelpreis.Text) & "', '" & Hochkomma(txtPosGesamtpreis.Text) & "', '" & Hochkomma(txtMwstPosSumme.Text) & "', '" & Hochkomma(txtmwstposProzent.Text) & "')"
        execNQuery(SQL)
        ' The order's Positionen column receives the text of txtPos from this position.
        SQL = "UPDATE Auftrag SET Positionen= '" & Hochkomma(txtPos.Text) & "' WHERE Auftragsnummer = " & MyString(MyAuftrag)
        execNQuery(SQL)
        NEU = False
        Aufträge_anzeigen_nach_Tab()
        Auftrags_Positionen_anzeigen()

        NEUEPOS = False

        Position_einfärben(NEUEPOS)

        ' The totals are recalculated after the new position is loaded into the list, so they
        ' include it.
        Auftrag_Berechnen()
        BSAuftrag.Position = BSAuftrag.Find("Auftragsnummer", MyAuftrag)
        Control_Delete_Button(True)
        Control_Neu_Pos_Button(True)
    End Sub


    'inkl Mwst-Berechnung
    Private Sub Position_berechnen()
        ' Positions_Mwst_berechnen runs first and sets MWSt. Gesamtpreis is then recomputed as
        ' quantity times unit price, and the prices and VAT are shown as currency, for example 3
        ' at 2.5 gives 7.5. Any failure is swallowed, which can leave the fields only partly
        ' updated.
        Try
            Positions_Mwst_berechnen()
            ' Mono: nach einer Änderung des Texts behält das NumericUpDown oft den alten Value; gerechnet wird die gezeigte Menge.
            Dim menge As Int16 = Convert.ToInt16(txtPosMenge.Text)
            Dim netto As Single = txtPosEinzelpreis.Text
            txtPosGesamtpreis.Text = CDec(menge * netto)
            PosiSumme = txtPosGesamtpreis.Text

            txtPosEinzelpreis.Text = CType(netto, Decimal).ToString("c")
            txtPosGesamtpreis.Text = CType(PosiSumme, Decimal).ToString("c")
            txtMwstPosSumme.Text = CType(MWSt, Decimal).ToString("c")

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Computes Gesamtpreis and the VAT for the selected rate with MehrwertSt, and writes the
    ''' amount and the percentage to the position fields. The local PosiSumme hides the shared
    ''' field, so this method does not change it. If no rate button is checked, MWSt keeps its
    ''' earlier value.
    ''' </summary>
    Private Sub Positions_Mwst_berechnen()
        Try
            Dim PosiSumme As Single
            Dim menge As Int16 = CType(txtPosMenge.Text, Int16)
            Dim netto As Single = CType(txtPosEinzelpreis.Text, Single)
            txtPosGesamtpreis.Text = CDec(menge * netto)
            PosiSumme = CType(txtPosGesamtpreis.Text, Single)

            If radioMWSTNormal.Checked Then
                MWSt = MehrwertSt(PosiSumme, MwstSatzA)
                txtMwstPosSumme.Text = MWSt
                txtmwstposProzent.Text = MwstSatzA
            End If
            If radioMWSTreduziert.Checked Then
                MWSt = MehrwertSt(PosiSumme, MwstSatzR)
                txtMwstPosSumme.Text = MWSt
                txtmwstposProzent.Text = MwstSatzR
            End If
            If radioMWSTreduziert3.Checked Then
                MWSt = MehrwertSt(PosiSumme, MwstSatzR3)
                txtMwstPosSumme.Text = MWSt
                txtmwstposProzent.Text = MwstSatzR3
            End If
            ' This check comes after the rate buttons, so MWSt0 overrides any rate with zero.
            If MWSt0 = True Then
                txtMwstPosSumme.Text = "0"
                txtmwstposProzent.Text = "0"
                MWSt = "0"
            End If

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Recalculates the edited position and updates the AuftragsPosition row chosen by ClickAID, a
    ''' value this method does not set. The saved ID is used only to reselect the position after the
    ''' reload, before the order totals are rebuilt.
    ''' </summary>
    Private Sub Update_AuftragsPos()
        Position_berechnen()
        Dim Position As Integer
        ' This needs a current position row. Its ID is used only for reselecting after the reload.
        Position = BSAuftragsPosititionen.Current("ID")

        ' Mono: die gezeigte Menge (Text), nicht der womöglich alte Value
        Dim menge As Int16 = Convert.ToInt16(txtPosMenge.Text)

        SQL = "UPDATE AuftragsPosition SET Auftragsnummer = '" & Hochkomma(txtAuftragsNummer.Text) & "', Posi= '" & Hochkomma(txtPos.Text) & "', Menge= '" & CStr(menge) & "', Artikelnummer= '" & Hochkomma(txtArtikelgruppeID.Text & "|" & txtPosArtikelnummerHElp.Text) & "', Bezeichnung= '" & Hochkomma(txtPosArtikel.Text) & "', Einzelpreis= '" & Hochkomma(txtPosEinzelpreis.Text) & "', Gesamtpreis= '" & Hochkomma(txtPosGesamtpreis.Text) & "', MWSt= '" & Hochkomma(txtMwstPosSumme.Text) & "', MWStPro= '" & Hochkomma(txtmwstposProzent.Text) & "' WHERE ID = " & ClickAID
        execNQuery(SQL)
        Auftrags_Positionen_anzeigen()
        NEUEPOS = False

        ' Reselecting by ID keeps the edited position current after Auftrags_Positionen_anzeigen
        ' has refilled the list.
        BSAuftragsPosititionen.Position = BSAuftragsPosititionen.Find("ID", Position)
        Auftrag_Berechnen()


    End Sub

End Class
