' Manages the positions of an order in the order form and the order's header fields. Positions are
' loaded through a table adapter into BSAuftragsPosititionen, which feeds DGVPositionen, and the
' header fields are bound to BSAuftrag. Deleting a position runs SQL against AuftragsPosition,
' then reloads the grid and recalculates the order. Quantity, price and VAT inputs trigger
' position recalculation, with MWSt0 marking the zero-rate choice. The handlers share form state:
' APos holds the next position number, NEU flags a new order, NEUEPOS flags a new position, MerkID
' holds the clicked position's ID, and the module field Auftragsnummer holds a freshly generated
' number.
Partial Public Class frmAuftrag
    Inherits System.Windows.Forms.Form

#Region " Prozeduren "

#Region " Positions Prozeduren "
    ''' <summary>
    ''' Deletes the position selected in the grid after the user confirms. The position's ID comes
    ''' from the current row of BSAuftragsPosititionen.
    ''' </summary>
    Private Sub Auftrags_Position_löschen()

        msgTopp = GetMessage("msgpositioncancel")
        msg = GetMessage("msgposistionwaehlen")
        Dim PosAuftragsnummer As String = BSAuftragsPosititionen.Current("Auftragsnummer")
        Dim ZielID As Integer = BSAuftragsPosititionen.Current("ID")

        ' An ID of 0 is treated as no stored position being selected, so only a hint is shown and
        ' nothing is deleted.
        If Val(CStr(ZielID)) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The confirmation text names the order number, the customer's first and last name, and
        ' the position's quantity and description, each on its own line.
        msg = Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & Terms.GetTerm("auftrag") & " : " & BSAuftrag.Current("Auftragsnummer") & vbLf & BSAuftrag.Current("Vorname") & " " & BSAuftrag.Current("Name") & vbLf & BSAuftragsPosititionen.Current("Menge") & " " & BSAuftragsPosititionen.Current("Bezeichnung")


        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' ZielID is an Integer, so only a number is appended to the statement.
            SQL = "DELETE FROM AuftragsPosition WHERE ID =" & ZielID
            execNQuery(SQL)
            ' The grid is reloaded first and the order is recalculated after it, so both reflect
            ' the deleted row.
            Auftrags_Positionen_anzeigen()
            Auftrag_Berechnen()
        Else
            Return
        End If
    End Sub

#End Region

#Region " Textbox 'anbinden "
    ''' <summary>
    ''' Binds the order header controls to the current BSAuftrag row. Each control's bindings are
    ''' cleared before Add because WinForms throws when two bindings target the same property, and
    ''' this method can run repeatedly.
    ''' </summary>
    Private Sub Daten_Anbinden_Textfelder_Auftragsdaten()
        'Daten anbinden 
        txtDatum.DataBindings.Clear()
        txtDatum.DataBindings.Add("Text", BSAuftrag, "Datum")
        txtAuftragsNummer.DataBindings.Clear()
        txtAuftragsNummer.DataBindings.Add("Text", BSAuftrag, "Auftragsnummer")
        txtVorname.DataBindings.Clear()
        txtVorname.DataBindings.Add("Text", BSAuftrag, "Vorname")
        txtName.DataBindings.Clear()
        txtName.DataBindings.Add("Text", BSAuftrag, "Name")
        txtName2.DataBindings.Clear()
        txtName2.DataBindings.Add("Text", BSAuftrag, "Name2")
        txtZusatz.DataBindings.Clear()
        txtZusatz.DataBindings.Add("Text", BSAuftrag, "Zusatz")
        txtStrasse.DataBindings.Clear()
        txtStrasse.DataBindings.Add("Text", BSAuftrag, "Strasse")
        txtPlz.DataBindings.Clear()
        txtPlz.DataBindings.Add("Text", BSAuftrag, "Plz")
        txtOrt.DataBindings.Clear()
        txtOrt.DataBindings.Add("Text", BSAuftrag, "Ort")
        txtLand.DataBindings.Clear()
        txtLand.DataBindings.Add("Text", BSAuftrag, "Land")
        txtLiefertermingeplant.DataBindings.Clear()
        txtLiefertermingeplant.DataBindings.Add("Text", BSAuftrag, "DatumLieferungGeplant")
        txtKundenNr.DataBindings.Clear()
        txtKundenNr.DataBindings.Add("Text", BSAuftrag, "KundenNr")
        txtBestellNr.DataBindings.Clear()
        txtBestellNr.DataBindings.Add("Text", BSAuftrag, "BestellNr")
        txtLieferantNr.DataBindings.Clear()
        txtLieferantNr.DataBindings.Add("Text", BSAuftrag, "LieferantNr")
        txtSumme.DataBindings.Clear()
        txtSumme.DataBindings.Add("Text", BSAuftrag, "Summe")
        ' Once bound, the box shows the raw stored number. A non-empty text is reparsed with CDec
        ' under the current culture and shown as currency, so 12.5 becomes 12,50 € under a German
        ' culture. The same is done for MWST and Endsumme below.
        If txtSumme.Text > "" Then txtSumme.Text = CDec(txtSumme.Text).ToString("C")
        txtMWST.DataBindings.Clear()
        txtMWST.DataBindings.Add("Text", BSAuftrag, "MWST")
        If txtMWST.Text > "" Then txtMWST.Text = CDec(txtMWST.Text).ToString("C")
        txtEndsumme.DataBindings.Clear()
        txtEndsumme.DataBindings.Add("Text", BSAuftrag, "Endsumme")
        If txtEndsumme.Text > "" Then txtEndsumme.Text = CDec(txtEndsumme.Text).ToString("C")
        txtLieferdatum.DataBindings.Clear()
        txtLieferdatum.DataBindings.Add("Text", BSAuftrag, "DatumLieferung")

        ' The flag columns AB, LS, RG and erledigt drive the Checked state of their boxes rather
        ' than their text.
        chkAB.DataBindings.Clear()
        chkAB.DataBindings.Add("Checked", BSAuftrag, "AB")
        chkLS.DataBindings.Clear()
        chkLS.DataBindings.Add("Checked", BSAuftrag, "LS")
        chkRg.DataBindings.Clear()
        chkRg.DataBindings.Add("Checked", BSAuftrag, "RG")
        chkerledigt.DataBindings.Clear()
        chkerledigt.DataBindings.Add("Checked", BSAuftrag, "erledigt")
        ' The tab captions are set by index, so TabControl1 needs at least three pages in the
        ' order unfinished, finished, all.
        TabControl1.TabPages.Item(0).Text = Terms.GetTerm("unerledigt")
        TabControl1.TabPages.Item(1).Text = Terms.GetTerm("erledigt")
        TabControl1.TabPages.Item(2).Text = Terms.GetTerm("alle")

    End Sub
#End Region
    ''' <summary>
    ''' Fills every caption on the form from Terms.GetTerm, so the texts follow the loaded language.
    ''' </summary>
    Private Sub Set_Labels()
        BoxAuftrag.Text = Terms.GetTerm("datenallgemein")
        BoxPos.Text = Terms.GetTerm("auftragsposition")
        BoxDruck.Text = Terms.GetTerm("druckoption")
        boxGedruckt.Text = Terms.GetTerm("tippInfo") + " " + Terms.GetTerm("print")
        boxBuchung.Text = Terms.GetTerm("buchen")
        lblDatum.Text = Terms.GetTerm("datum")
        lblAuftragsNummer.Text = Terms.GetTerm("auftragsnummer")

        lblVorname.Text = Terms.GetTerm("Vorname")
        lblName1.Text = Terms.GetTerm("Name") & " 1"
        lblName2.Text = Terms.GetTerm("Name") & " 2"
        lblZusatz.Text = Terms.GetTerm("Zusatz")
        lblStrasse.Text = Terms.GetTerm("strasse")
        lblPlz.Text = Terms.GetTerm("plz")
        lblOrt.Text = Terms.GetTerm("ort")
        lblLand.Text = Terms.GetTerm("land")
        lblBestellNr.Text = Terms.GetTerm("bestellnr")
        lblKundenNr.Text = Terms.GetTerm("kundennr")
        lblDatum.Text = Terms.GetTerm("datum")
        lblDatumgeplant.Text = Terms.GetTerm("datumgeplant")
        lblDatumLieferung.Text = Terms.GetTerm("datumgeliefert")
        lblLieferantnr.Text = Terms.GetTerm("lieferant") & " " & Terms.GetTerm("nr")
        lblSumme.Text = Terms.GetTerm("Summe")
        lblMWST.Text = Terms.GetTerm("mwstbetrag")
        lblMWSTPOS.Text = Terms.GetTerm("mwstbetrag")
        lblEndsumme.Text = Terms.GetTerm("endsumme")
        lblPosEinzelpreis.Text = Terms.GetTerm("preisje")
        lblPosGesamtpreis.Text = Terms.GetTerm("Gesamtpreis")
        lblPos.Text = Terms.GetTerm("Pos")
        lblPosArtikel.Text = Terms.GetTerm("Artikel")
        lblPosArtikelGruppe.Text = Terms.GetTerm("artikelgruppe")
        lblPosArtikelnummer.Text = Terms.GetTerm("artikelnummer")
        lblPosMenge.Text = Terms.GetTerm("Menge")
        lblStatus.Text = Terms.GetTerm("status")
        chkAB.Text = Terms.GetTerm("auftragsbestaetigung")
        chkLS.Text = Terms.GetTerm("lieferschein")
        chkRg.Text = Terms.GetTerm("rechnung")
        chkKontoBuchung.Text = Terms.GetTerm("konto") & " " & Terms.GetTerm("buchen")
        chkTexttop.Text = Terms.GetTerm("text_top")
        chkTextBottom.Text = Terms.GetTerm("text_bottom")
        chkTextLieferung.Text = Terms.GetTerm("text_lieferung")
        chkTextSkonto.Text = Terms.GetTerm("text_skonto")
        chkTextRabatt.Text = Terms.GetTerm("text_rabatt")
        chkTextMWSt.Text = Terms.GetTerm("text_mwst")
        chkTextWerbung.Text = Terms.GetTerm("text_werbung")
        chkKleinunternehmer.Text = Terms.GetTerm("kleinunternehmer")
        ' These check boxes copy the captions of labels set above, so these lines must stay after
        ' those label assignments.
        chkKundennummer.Text = lblKundenNr.Text
        chkLieferantennummer.Text = lblLieferantnr.Text
        chkZusatz.Text = Terms.GetTerm("zusatz")
        chkBestellNr.Text = lblBestellNr.Text
        chkName2.Text = lblName2.Text
        chkDatumLieferung.Text = lblDatumLieferung.Text
        chkerledigt.Text = Terms.GetTerm("erledigt")

        btnAdresseSuchen.Text = Terms.GetTerm("adressesuchen")
        chkLagerbuchung.Text = Terms.GetTerm("lagerbewegung")


    End Sub
    ''' <summary>
    ''' Prepares the form for entering a new order. It resets the header fields to defaults,
    ''' generates a new order number, switches the button states to new-order mode and opens an
    ''' empty first position.
    ''' </summary>
    Private Sub Auftrag_Neu_Textfelder_Auftragsdaten_leeren()
        txtDatum.Text = Date.Today
        txtVorname.Text = ""
        txtName.Text = ""
        txtName2.Text = ""
        txtZusatz.Text = ""
        txtStrasse.Text = ""
        txtPlz.Text = ""
        txtOrt.Text = ""
        txtLand.Text = ""
        ' The zero amounts use a decimal comma as a literal, independent of the current culture.
        txtSumme.Text = "0,00"
        txtMWST.Text = "0,00"
        txtEndsumme.Text = "0,00"
        txtLieferdatum.Text = Date.Today
        txtLiefertermingeplant.Text = Date.Today
        txtStatus.Text = "0"
        txtKundenNr.Text = "0"
        txtBestellNr.Text = "0"
        txtLieferantNr.Text = "0"
        chkerledigt.CheckState = CheckState.Unchecked
        ' Runs after the finished box is unchecked so the status check sees the reset state.
        Erledigt_Status_pruefen()

        chkAB.CheckState = CheckState.Unchecked
        chkLS.CheckState = CheckState.Unchecked
        chkRg.CheckState = CheckState.Unchecked
        Control_Neu_Button(True)
        txtAuftragsNummer.Focus()

        ' Fills the module field Auftragsnummer, which the next line reads, so this call must come
        ' first.
        Get_Neue_Auftragsnummer()

        txtAuftragsNummer.Text = Auftragsnummer.ToString
        ' For a date text in the form dd.mm.yyyy, characters 7 to 10 are the four-digit year, so
        ' order number 57 gets that year appended directly, with no separator.
        If chkundJahr.Checked = True Then txtAuftragsNummer.Text = txtAuftragsNummer.Text & Mid(txtDatum.Text, 7, 4)

        APos = 0
        ' NEU marks a new order. The year check box handler relies on it to choose between the
        ' generated number and the stored one.
        NEU = True
        Control_Neu_Pos_Button(False)
        Control_Save_Pos_Button(False)
        Control_Delete_Button(False)
        Text_Check(Me.Controls, NEU)
        ' Sets the first position number and the entry fields, then the grid is reloaded with the
        ' filter value MyString(0) on the order number column.
        Auftrags_Position_Neu()
        FillDGVAuftragsPosititionen("AuftragsPosition", "Auftragsnummer", MyString(0), True)
        TabControl1.SelectedIndex = 0
        txtVorname.Focus()
    End Sub

#End Region

#Region " EVENTS "

    ''' <summary>
    ''' Any change to the unit price immediately recalculates the position's VAT.
    ''' </summary>
    Private Sub txtPosEinzelpreis_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPosEinzelpreis.TextChanged
        Positions_Mwst_berechnen()
    End Sub
    ''' <summary>
    ''' The VAT radio buttons are handled on Click, not on CheckedChanged. Each non-zero rate clears
    ''' MWSt0 before recalculating.
    ''' </summary>
    Private Sub radioMWSTNormal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioMWSTNormal.Click
        MWSt0 = False
        Positions_Mwst_berechnen()
    End Sub
    ''' <summary>
    ''' Despite its name, this handler reacts to clicks on the quantity control, for example on its
    ''' arrows, and recalculates the position.
    ''' </summary>
    Private Sub txtPosMenge_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPosMenge.Click
        Position_berechnen()
    End Sub
    Private Sub radioMWSTreduziert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioMWSTreduziert.Click
        MWSt0 = False
        Positions_Mwst_berechnen()
    End Sub
    Private Sub radioMWSTreduziert3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioMWSTreduziert3.Click
        MWSt0 = False
        Positions_Mwst_berechnen()
    End Sub

    ''' <summary>
    ''' Only the zero-rate button sets MWSt0 to True.
    ''' </summary>
    Private Sub radioMWS0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioMWS0.Click
        MWSt0 = True
        Positions_Mwst_berechnen()
    End Sub

    ''' <summary>
    ''' Non-numeric quantity text is emptied before recalculating, so the calculation never receives
    ''' letters.
    ''' </summary>
    Private Sub txtPosMenge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Text As String = txtPosMenge.Text
        If Not IsNumeric(Text) Then txtPosMenge.Text = ""

        Position_berechnen()

    End Sub


    Private Sub DGVAuftrag_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVAuftrag.CellDoubleClick
        Anzeige_Klein()
    End Sub
    ''' <summary>
    ''' Clicking a position loads it into the edit fields, enables saving and deleting, and
    ''' remembers its ID in MerkID. NEUEPOS False marks it as an existing position, and
    ''' Position_einfärben colours the fields accordingly.
    ''' </summary>
    Private Sub DGVPositionen_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVPositionen.CellClick
        Positionen_anzeigen()
        Control_Save_Pos_Button(True)
        Control_Delete_Button(True)
        MerkID = BSAuftragsPosititionen.Current("ID")
        ' The position cancel button is enabled only when the list has rows.
        If BSAuftragsPosititionen.Count > 0 Then TSCancelP.Enabled = True
        NEUEPOS = False
        Position_einfärben(NEUEPOS)
    End Sub
    ''' <summary>
    ''' Copies the current position row into the edit fields, with the quantity converted by CInt.
    ''' If any field cannot be read or converted, all fields are emptied, the error text is shown as
    ''' a hint, and the article group combo box is reread.
    ''' </summary>
    Private Sub Positionen_anzeigen()
        Try
            txtPos.Text = BSAuftragsPosititionen.Current("posi")
            txtPosMenge.Value = CInt(BSAuftragsPosititionen.Current("Menge"))
            txtPosArtikel.Text = Trim(BSAuftragsPosititionen.Current("Bezeichnung"))
            txtPosArtikelnummer.Text = BSAuftragsPosititionen.Current("Artikelnummer")
            txtPosEinzelpreis.Text = BSAuftragsPosititionen.Current("Einzelpreis")
            txtPosGesamtpreis.Text = BSAuftragsPosititionen.Current("Gesamtpreis")
            txtMwstPosSumme.Text = BSAuftragsPosititionen.Current("MWSt")
        Catch ex As Exception
            txtPos.Text = ""
            txtPosMenge.Text = ""
            txtPosArtikel.Text = ""
            txtPosArtikelnummer.Text = ""
            txtPosEinzelpreis.Text = ""
            txtPosGesamtpreis.Text = ""
            txtMwstPosSumme.Text = ""
            MessageBox.Show(ex.Message, GetTerm("hinweis"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Combo_Einlesen_Artikelgruppe()
        End Try
    End Sub

#End Region

#Region " Sub Neue Pos erzeugen und Dgv füllen "
    ''' <summary>
    ''' Starts a new position numbered one past the stored position count of the current order, so 3
    ''' stored positions give number 4. If the count cannot be read, numbering starts at 1.
    ''' </summary>
    Private Sub Auftrags_Position_Neu()
        Try
            ' Val yields 0 for text that is not a number, which also leads to position 1.
            APos = Val(BSAuftrag.Current("Positionen"))
            APos += 1
        Catch ex As Exception
            APos = 1
        End Try
        txtPos.Text = APos
        txtPosMenge.Text = "1"

        ' NEUEPOS True marks the entry as a new position, and the fields are coloured for that
        ' mode.
        NEUEPOS = True
        Control_Save_Pos_Button(True)
        txtPosMenge.Focus()
        Position_einfärben(NEUEPOS)

    End Sub
#End Region

    ''' <summary>
    ''' Loads the rows of Tabelle whose IDCode column matches Clickcode into the position grid, then
    ''' sets up the columns and button states. Alle is passed through to the table adapter
    ''' unchanged.
    ''' </summary>
    Private Sub FillDGVAuftragsPosititionen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        'Tabelle, IDCode, Clickcode, True,False 
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' If filling fails, the grid keeps its previous data source, but the column setup below
        ' still runs on it.
        If mTA.FillTable Then
            ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste, wirft das Neubinden; erst auf die erste Zeile.
            BSAuftragsPosititionen.Position = 0
            BSAuftragsPosititionen.DataSource = mTA.BindingSource
            DGVPositionen.DataSource = BSAuftragsPosititionen
        End If

        ' The columns are addressed by name, so each named column must exist in the loaded table.
        With DGVPositionen

            With .Columns("ID")
                .Visible = False
            End With

            With .Columns("Artikelnummer")
                .Visible = False
            End With

            With .Columns("Auftragsnummer")
                .Width = 40
                .HeaderText = Terms.GetTerm("auftrag")
            End With

            With .Columns("Posi")
                .HeaderText = "Pos"
                .Width = 40
            End With

            With .Columns("Menge")
                .Width = 40
                .HeaderText = lblPosMenge.Text
            End With

            With .Columns("Bezeichnung")
                .HeaderText = lblPosArtikel.Text
            End With

            ' MWSt is configured twice: its header is set here, and its width and format are set
            ' further down.
            With .Columns("MWSt")
                .HeaderText = lblMWSTPOS.Text
            End With

            With .Columns("Einzelpreis")
                .HeaderText = "Ez"
                .Width = 60
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ' "c2" shows the value as currency with two decimal places in the current culture.
                .DefaultCellStyle.Format = "c2"
            End With

            With .Columns("Gesamtpreis")
                .HeaderText = "Ges."
                .Width = 60
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .DefaultCellStyle.Format = "c2"
            End With

            With .Columns("MWSt")
                .Width = 60
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .DefaultCellStyle.Format = "c2"
            End With

            With .Columns("MWStPro")
                .Visible = False
            End With

            ' With no rows there is nothing to save or delete, so those buttons are disabled.
            ' Otherwise the new button is enabled.
            If BSAuftragsPosititionen.Count < 1 Then
                Control_Save_Pos_Button(False)
                Control_Delete_Button(False)
            Else : Control_Neu_Button(True)
            End If
        End With
        'andocken mit einstellungen
        myDGVSettingsPos.ReadDGVSettings(myDGVSettingsPos.GetBaseDirectory() & "tableAuftragsPos.xml")
    End Sub

#Region " Erstellt: 12.04.2015 "
    ''' <summary>
    ''' Loads the positions the same way FillDGVAuftragsPosititionen does, but without column setup,
    ''' button states or grid settings.
    ''' </summary>
    Private Sub GetAuftragsPosititionen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        'Tabelle, IDCode, Clickcode, True,False 
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste, wirft das Neubinden; erst auf die erste Zeile.
            BSAuftragsPosititionen.Position = 0
            BSAuftragsPosititionen.DataSource = mTA.BindingSource
            DGVPositionen.DataSource = BSAuftragsPosititionen
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Writes the year check box state to the current user's registry, then rebuilds the shown
    ''' order number.
    ''' </summary>
    Private Sub chkundJahr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkundJahr.Click
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Auftrags\JahrAnzeige", chkundJahr.Checked)
        If NEU Then
            ' The year is appended here only when the box is checked. The module field is
            ' used for a new order, and the stored number of the current row is used otherwise.
            If chkundJahr.Checked Then
                txtAuftragsNummer.Text = Auftragsnummer.ToString & Mid(txtDatum.Text, 7, 4)
            Else
                txtAuftragsNummer.Text = Auftragsnummer.ToString
            End If
        Else
            ' This local variable hides the module field of the same name. For a stored order the
            ' number is shown exactly as saved, whatever the box state.
            Dim Auftragsnummer As String = BSAuftrag.Current("Auftragsnummer")
            txtAuftragsNummer.Text = Auftragsnummer

        End If
    End Sub
End Class
