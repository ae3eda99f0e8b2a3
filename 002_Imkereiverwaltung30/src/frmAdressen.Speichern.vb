Imports System.Data.OleDb
Imports System.Xml

Partial Public Class frmAdressen
    Inherits System.Windows.Forms.Form


#Region "Adressen"

    ''' <summary>
    ''' Loads the table into the grid and is the single refresh path. Insert, update and delete call
    ''' it with an empty column name, CStr(ClickID) and False for the full list. The role filters in
    ''' ContextMenu_Click pass a flag column, "True" and True. The status count and saved grid
    ''' settings follow on every call.
    ''' </summary>
    Private Sub FillDGVAdressen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        ' The arguments are forwarded unchanged to GetTableAdapter. Each call replaces mTA, so the
        ' grid binds to the newest fill and the earlier adapter is no longer referenced here.
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' When FillTable returns False, binding and column setup are skipped and the grid keeps
        ' its previous source. The settings file and the status count below still run.
        If mTA.FillTable Then

#Region "DGVAdressen"
            'lese die Daten in das BindingSource
            ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste, wirft das Neubinden; erst auf die erste Zeile.
            Me.BindingSourceAdressen.Position = 0
            ' The grid binds through BindingSourceAdressen rather than mTA.BindingSource directly.
            ' The navigation buttons, Find and Current in this class then all work on the same
            ' source, whichever adapter filled it.
            Me.BindingSourceAdressen.DataSource = mTA.BindingSource

            'lese die Daten in das DataGridView
            Me.DGVAdressen.DataSource = Me.BindingSourceAdressen

            ' Every string below must match a column name of the filled table exactly, so renaming
            ' a database column means changing these lines too.
            With Me.DGVAdressen

                ' ID is hidden but stays in the row. Adresse_löschen reads it from Cells(0), which
                ' depends on ID being the first column of the table.
                .Columns("ID").Visible = False

                .Columns("Anrede").Width = 50
                ' Headers copy the label captions as they are when the fill runs, so they follow
                ' whatever Set_Labels_Adressen last assigned.
                .Columns("Anrede").HeaderText = lblAnrede.Text
                .Columns("Titel").Width = 50
                .Columns("Titel").HeaderText = lblTitel.Text
                .Columns("Vorname").Width = 120
                .Columns("Vorname").HeaderText = lblVorname.Text
                .Columns("Name1").Width = 150
                .Columns("Name1").HeaderText = lblName1.Text
                .Columns("Name2").Width = 150
                .Columns("Name2").HeaderText = lblName2.Text
                .Columns("Zusatz").Width = 120
                .Columns("Zusatz").HeaderText = lblZusatz.Text
                .Columns("Strasse").Width = 120
                .Columns("Strasse").HeaderText = lblStrasse.Text
                .Columns("Plz").Width = 50
                .Columns("Plz").HeaderText = lblPlz.Text
                .Columns("Ort").Width = 100
                .Columns("Ort").HeaderText = lblOrt.Text
                .Columns("Land").Width = 100
                .Columns("Land").HeaderText = lblLand.Text

                ' The hidden contact, bank and date columns still get translated headers, so the
                ' header is already right if such a column is shown later.
                .Columns("Telefon").Visible = False
                .Columns("Telefon").HeaderText = lblTelefon.Text
                .Columns("Telefax").Visible = False
                .Columns("Telefax").HeaderText = lblTelefax.Text
                .Columns("TelefonMobil").Visible = False
                .Columns("TelefonMobil").HeaderText = lblTelefonMobil.Text
                .Columns("EMail").Visible = False
                .Columns("EMail").HeaderText = lblEMail.Text
                .Columns("Internet").Visible = False
                .Columns("Internet").HeaderText = lblInternet.Text
                .Columns("UID").Visible = False
                .Columns("UID").HeaderText = lblUID.Text

                .Columns("Bank").Visible = False
                .Columns("Bank").HeaderText = lblBank.Text
                .Columns("Blz").Visible = False
                .Columns("Blz").HeaderText = lblBlz.Text
                .Columns("KontoNr").Visible = False
                .Columns("KontoNr").HeaderText = lblKontoNr.Text
                .Columns("Kontoinhaber").Visible = False
                .Columns("Kontoinhaber").HeaderText = lblKontoinhaber.Text
                .Columns("Iban").Visible = False
                .Columns("Iban").HeaderText = lblIBAN.Text
                .Columns("Bic").Visible = False
                .Columns("Bic").HeaderText = lblBIC.Text

                .Columns("Geburtsdatum").Visible = False
                .Columns("Geburtsdatum").HeaderText = lblGeburtsdatum.Text
                .Columns("Erstkontakt").Visible = False
                .Columns("Erstkontakt").HeaderText = lblErstkontakt.Text
                .Columns("Datum").Visible = False
                .Columns("Datum").HeaderText = lblDatum.Text
                ' From here on, the columns get no header and would appear under their database
                ' names if shown.
                .Columns("ZüchterNummer").Visible = False
                .Columns("ZuechterKurz").Visible = False
                .Columns("Landesverband").Visible = False
                .Columns("LandesverbandNr").Visible = False
                .Columns("VITNr").Visible = False
                .Columns("Ansprechpartner").Visible = False
                .Columns("Andere").Visible = False
                .Columns("Privat").Visible = False
                .Columns("Kunde").Visible = False
                .Columns("Lieferant").Visible = False
                .Columns("Züchter").Visible = False
                .Columns("Bieneninspektor").Visible = False
                .Columns("Veterinär").Visible = False
                .Columns("Landesverb").Visible = False


                ' Both number columns are shown and keep their database names as headers.
                .Columns("KundenNr").Visible = True
                .Columns("LieferantNr").Visible = True


            End With

#End Region

        End If

        ' Grid settings are read on every call, after the column setup, even when FillTable
        ' failed.
        myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory() & "tableAdressen.xml")

        ' The status text is the row count of the current binding, two spaces and the menu
        ' caption. For example, 42 filtered rows gives "42  " followed by the caption.
        ToolStripStatusLabel1.Text = CStr(BindingSourceAdressen.Count) & "  " & GetMenuCaption("mnuadressen")

    End Sub

    ''' <summary>
    ''' The save button ends up here. With NEU False it updates the current row, otherwise it
    ''' inserts. NEU is set True by Textfelder_leeren, and any grid selection change resets it, so
    ''' the save then becomes an update.
    ''' </summary>
    Private Sub Neue_Adresse_anlegen()

        If NEU = False Then
            Updaten_Adressen()
        Else
#Region "NEU EINTRAGEN"
            ' Empty date fields get today's date as culture-formatted text, so both columns
            ' receive a value on insert.
            If txtDatum.Text = "" Then
                txtDatum.Text = CStr(DateTime.Today)
            End If

            If txtErstkontakt.Text = "" Then
                txtErstkontakt.Text = CStr(DateTime.Today)
            End If

            ' Holds the breeder number after zero padding, used only for the second insert.
            Dim myZuchtZuechterNr As String
            '***************************************************************
            ' check ID first
            '***************************************************************
            Make_My_New_Id()


            '***************************************************************
            ' now write into the recordset
            '***************************************************************
            SQL = "INSERT INTO Adressen " +
            "(ID,Anrede,Titel,Vorname,Name1,Name2,Zusatz,Strasse,Plz,Ort,Land,Telefon,Telefax,TelefonMobil,EMail,Internet,UID,KundenNr,LieferantNr,Bank,Blz,KontoNr,Kontoinhaber,Iban,Bic,Bemerkung,Geburtsdatum,Erstkontakt,Datum,ZüchterNummer,ZuechterKurz,Landesverband,LandesverbandNr,Züchter, Kunde,Lieferant,Privat,Veterinär,Andere,Landesverb,VITNr,Bieneninspektor)" +
            " VALUES (" +
            "'" & MyNewID & "'" + ", " +
            "'" & Hochkomma(txtAnrede.Text) & "'" + ", " +
            "'" & Hochkomma(txtTitel.Text) & "'" + ", " +
            "'" & Hochkomma(txtVorname.Text) & "'" + ", " +
            "'" & Hochkomma(txtName1.Text) & "'" + ", " +
            "'" & Hochkomma(txtName2.Text) & "'" + ", " +
            "'" & Hochkomma(txtZusatz.Text) & "'" + ", " +
            "'" & Hochkomma(txtStrasse.Text) & "'" + ", " +
            "'" & Hochkomma(txtPlz.Text) & "'" + ", " +
            "'" & Hochkomma(txtOrt.Text) & "'" + ", " +
            "'" & Hochkomma(txtLand.Text) & "'" + ", " +
             "'" & Hochkomma(txtTelefon.Text) & "'" + ", " +
             "'" & Hochkomma(txtTelefax.Text) & "'" + ", " +
             "'" & Hochkomma(txtTelefonMobil.Text) & "'" + ", " +
            "'" & Hochkomma(txtEMail.Text) & "'" + ", " +
            "'" & Hochkomma(txtInternet.Text) & "'" + ", " +
            "'" & Hochkomma(txtUID.Text) & "'" + ", " +
            "'" & Hochkomma(txtKundenNr.Text) & "'" + ", " +
            "'" & Hochkomma(txtLiefernr.Text) & "'" + ", " +
            "'" & Hochkomma(txtBank.Text) & "'" + ", " +
           "'" & Hochkomma(txtBlz.Text) & "'" + ", " +
           "'" & Hochkomma(txtKontoNr.Text) & "'" + ", " +
           "'" & Hochkomma(txtKontoinhaber.Text) & "'" + ", " +
           "'" & Hochkomma(txtIBAN.Text) & "'" + ", " +
           "'" & Hochkomma(txtBIC.Text) & "'" + ", " +
            "'" & Hochkomma(txtBemerkung.Text) & "'" + ", " +
           "'" & Hochkomma(txtGeburtsdatum.Text) & "'" + ", " +
           "'" & Hochkomma(txtErstkontakt.Text) & "'" + ", " +
           "'" & Hochkomma(txtDatum.Text) & "'" + ", " +
            "'" & Hochkomma(txtZuechterNr.Text) & "'" + ", " +
            "'" & Hochkomma(txtZuechterKurz.Text) & "'" + ", " +
            "'" & Hochkomma(txtLandesverband.Text) & "'" + ", " +
            "'" & Hochkomma(txtLandesverbandNr.Text) & "'" + ", " +
               "'" & chkZüchter.CheckState & "'" + ", " +
               "'" & chkKunde.CheckState & "'" + ", " +
               "'" & chkLieferant.CheckState & "'" + ", " +
               "'" & chkprivat.CheckState & "'" + ", " +
               "'" & chkVeterinär.CheckState & "'" + ", " +
               "'" & chkAndere.CheckState & "'" + ", " +
               "'" & chkLandesverband.CheckState & "'" + ", " +
           "'" & Hochkomma(txtVeterinärVIT.Text) & "'" + ", " +
           "'" & chkInspektor.CheckState & "'" + ")"
            ' The column list and the VALUES list above pair up by position, including
            ' chkLandesverband to Landesverb and txtVeterinärVIT to VITNr. CheckState is
            ' concatenated as its numeric value: 0 unchecked, 1 checked, 2 indeterminate. The role
            ' filters' "<>0" therefore matches checked rows.
            execNQuery(SQL)
            ' The refill must come before Find, or the new row is not yet in the binding source.
            FillDGVAdressen("Adressen", "", CStr(ClickID), False)

            ' Die neue Adresse, nicht die letzte Zeile: die IDs aus GetCounter sind negativ
            BindingSourceAdressen.Position = BindingSourceAdressen.Find("ID", MyNewID)


            ' Pads the breeder number to three characters using Val. "7" becomes "007", "42"
            ' becomes "042", and "123" stays as is. Non-numeric text has Val 0, so "A" becomes
            ' "00A".
            If chkZüchter.Checked Then
                myZuchtZuechterNr = txtZuechterNr.Text
                If Val(myZuchtZuechterNr) < 10 Then
                    myZuchtZuechterNr = "00" + myZuchtZuechterNr
                ElseIf Val(myZuchtZuechterNr) < 100 Then
                    myZuchtZuechterNr = "0" + myZuchtZuechterNr
                End If
                ' The breeder row reuses MyNewID, so it carries the same ID as the address just
                ' inserted.
                SQL = "INSERT INTO ZuchtZuechterKurz " +
                "(ID,Name,ZüchterNummer,ZuechterKurz,Landesverband,LandesverbandNr)" +
                        " VALUES (" +
                        "'" & MyNewID & "'" + ", " +
                        "'" & Hochkomma(txtName1.Text) & "'" + ", " +
                        "'" & Hochkomma(myZuchtZuechterNr) & "'" + ", " +
                        "'" & Hochkomma(txtZuechterKurz.Text) & "'" + ", " +
                        "'" & Hochkomma(txtLandesverband.Text) & "'" + ", " +
                        "'" & Hochkomma(txtLandesverbandNr.Text) & "'" + ")"
                execNQuery(SQL)
            End If

            If chkLandesverband.Checked Then
                ' A fresh ID is drawn for the association row. After this, MyNewID no longer
                ' identifies the address.
                Make_My_New_Id()
                SQL = "INSERT INTO ZuchtLandesverbaende " +
                  "(ID,Landesverband,LandesverbandNr)" +
                          " VALUES (" +
                          "'" & MyNewID & "'" + ", " +
                          "'" & Hochkomma(txtLandesverband.Text) & "'" + ", " +
                          "'" & Hochkomma(txtLandesverbandNr.Text) & "'" + ")"
                execNQuery(SQL)
            End If

            ' Leaving new-entry mode makes the next save update the row instead of inserting it
            ' again.
            NEU = False
            Text_Check(Me.Controls, NEU)
#End Region
        End If

    End Sub

    Private Sub Updaten_Adressen()

        ' Only Datum is defaulted here; Erstkontakt is written exactly as typed.
        If txtDatum.Text = "" Then
            txtDatum.Text = CStr(DateTime.Today)
        End If


        ' The ID comes from the binding source's current row, which the navigation buttons move,
        ' not from the grid's CurrentRow.
        MerkID = BindingSourceAdressen.Current("ID")
        ' The SET list writes ID back to its own value. Column names and control pairs mirror the
        ' insert, so a new field must be added in both statements.
        SQL = "UPDATE Adressen SET " +
            "ID= '" & MerkID & "', Anrede= '" & Hochkomma(txtAnrede.Text) & "', Titel= '" & Hochkomma(txtTitel.Text) & "'," +
            "Vorname= '" & Hochkomma(txtVorname.Text) & "',Name1= '" & Hochkomma(txtName1.Text) & "',Name2= '" & Hochkomma(txtName2.Text) & "'," +
            "Zusatz= '" & Hochkomma(txtZusatz.Text) & "',Strasse= '" & Hochkomma(txtStrasse.Text) & "',Plz= '" & Hochkomma(txtPlz.Text) & "'," +
            "Ort= '" & Hochkomma(txtOrt.Text) & "',Land= '" & Hochkomma(txtLand.Text) & "',Telefon= '" & Hochkomma(txtTelefon.Text) & "'," +
            "Telefax= '" & Hochkomma(txtTelefax.Text) & "',TelefonMobil= '" & Hochkomma(txtTelefonMobil.Text) & "',EMail= '" & Hochkomma(txtEMail.Text) & "'," +
            "Internet= '" & Hochkomma(txtInternet.Text) & "',UID= '" & Hochkomma(txtUID.Text) & "',KundenNr= '" & Hochkomma(txtKundenNr.Text) & "'," +
            "LieferantNr= '" & Hochkomma(txtLiefernr.Text) & "',Bank= '" & Hochkomma(txtBank.Text) & "',Blz= '" & Hochkomma(txtBlz.Text) & "'," +
            "KontoNr= '" & Hochkomma(txtKontoNr.Text) & "',Kontoinhaber= '" & Hochkomma(txtKontoinhaber.Text) & "',Iban= '" & Hochkomma(txtIBAN.Text) & "'," +
            "Bic= '" & Hochkomma(txtBIC.Text) & "',Bemerkung= '" & Hochkomma(txtBemerkung.Text) & "',Geburtsdatum= '" & Hochkomma(txtGeburtsdatum.Text) & "'," +
            "Erstkontakt= '" & Hochkomma(txtErstkontakt.Text) & "',Datum= '" & Hochkomma(txtDatum.Text) & "'," +
            "ZüchterNummer= '" & Hochkomma(txtZuechterNr.Text) & "',ZuechterKurz= '" & Hochkomma(txtZuechterKurz.Text) & "'," +
            "Landesverband= '" & Hochkomma(txtLandesverband.Text) & "',LandesverbandNr= '" & Hochkomma(txtLandesverbandNr.Text) & "'," +
            "Züchter= '" & chkZüchter.CheckState & "',Kunde= '" & chkKunde.CheckState & "',Lieferant= '" & chkLieferant.CheckState & "',privat= '" & chkprivat.CheckState & "'," +
            "Landesverb= '" & chkLandesverband.CheckState & "',Veterinär= '" & chkVeterinär.CheckState & "',Andere= '" & chkAndere.CheckState & "'," +
            "Bieneninspektor= '" & chkInspektor.CheckState & "',VITNr= '" & Hochkomma(txtVeterinärVIT.Text) & "'" +
            " WHERE ID = " & MerkID
        execNQuery(SQL)

        NEU = False

        ' When the fill succeeds, Position is reset to 0, so the first row, not the edited one, is
        ' current afterwards.
        FillDGVAdressen("Adressen", "", CStr(ClickID), False)
        Text_Check(Me.Controls, NEU)

    End Sub

    ''' <summary>
    ''' Reads the ID from the grid's current row, shows its fields for confirmation, deletes only on
    ''' Yes, then refills.
    ''' </summary>
    Private Sub Adresse_löschen()

        Dim SQL As String

        ' Both texts serve the no-selection box; msg is overwritten with the confirmation text if
        ' a row is selected.
        msgTopp = GetMessage("msgpositioncancel")
        msg = GetMessage("msgposistionwaehlen")

        If DGVAdressen.CurrentRow IsNot Nothing Then
            MerkID = DGVAdressen.CurrentRow.Cells(0).Value.ToString
        End If

        ' OrElse short-circuits, so a MerkID left over from an earlier call is never checked when
        ' no row is current. Val("") is 0 and blocks the delete. A negative ID such as "-5" has
        ' Val -5 and is accepted.
        If DGVAdressen.CurrentRow Is Nothing OrElse Val(MerkID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            SQL = "DELETE FROM Adressen WHERE ID = " & MerkID
            ' The confirmation joins cells 2 to 10 by line feeds, with cells 8 and 9 on one line
            ' separated by a space. A DBNull cell contributes empty text.
            msg = GetTerm("datensatzloeschen") + ControlChars.Lf + ControlChars.Lf +
                  DGVAdressen.CurrentRow.Cells(2).Value.ToString + ControlChars.Lf +
                  DGVAdressen.CurrentRow.Cells(3).Value.ToString + ControlChars.Lf +
                  DGVAdressen.CurrentRow.Cells(4).Value.ToString + ControlChars.Lf +
                  DGVAdressen.CurrentRow.Cells(5).Value.ToString + ControlChars.Lf +
                  DGVAdressen.CurrentRow.Cells(6).Value.ToString + ControlChars.Lf +
                  DGVAdressen.CurrentRow.Cells(7).Value.ToString + ControlChars.Lf +
                  DGVAdressen.CurrentRow.Cells(8).Value.ToString + " " +
                  DGVAdressen.CurrentRow.Cells(9).Value.ToString + ControlChars.Lf +
                  DGVAdressen.CurrentRow.Cells(10).Value.ToString
            ' On No the method returns before the refill, leaving grid and position untouched.
            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                execNQuery(SQL)
            Else
                Exit Sub
            End If

            ' The refill resets Position to 0, so the MoveNext below lands on the second row
            ' (position 1), not on the neighbour of the deleted address.
            FillDGVAdressen("Adressen", "", CStr(ClickID), False)

            BindingSourceAdressen.MoveNext()
            SQL = ""

        End If

    End Sub

    ''' <summary>
    ''' A cell click always leaves new-entry mode and passes False to Text_Check.
    ''' </summary>
    Private Sub DGVAdressen_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVAdressen.CellClick
        NEU = False
        Text_Check(Me.Controls, NEU)
    End Sub

    ''' <summary>
    ''' This fires on clicks, navigation and every rebind by FillDGVAdressen. It refreshes the
    ''' breeder group and VIT display for the selected row and resets NEU without calling
    ''' Text_Check.
    ''' </summary>
    Private Sub DataGridViewAdressen_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVAdressen.SelectionChanged
        NEU = False
        Züchter_Group_anzeigen()
        VeterinärVIT_anzeigen()
    End Sub

#End Region

End Class
