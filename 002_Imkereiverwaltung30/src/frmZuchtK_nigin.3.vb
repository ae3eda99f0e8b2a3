Imports Imkereiverwaltung_3._0.clsDbIO
Imports Imkereiverwaltung_3._0.modSubModule
Imports Imkereiverwaltung_3._0.modVariablen
Imports Imkereiverwaltung_3._0.Terms

Partial Public Class frmZuchtKönigin
    Inherits System.Windows.Forms.Form

    Private Sub Updaten_Volkstyp_Änderung(Volsktyp As String)
        VolkID = BSKoenigin.Current("VolkID")
        ' CType of a CheckState to String gives its number, so each role is stored as '0'
        ' unchecked, '1' checked or '2' indeterminate.
        SQL = "UPDATE Stockkarten SET " &
          "Zuchtvolk= '" & CType(chkZuchtvolk.CheckState, String) & "', " &
          "Prüfvolk= '" & CType(chkPrüfvolk.CheckState, String) & "', " &
          "Drohnenvolk= '" & CType(chkDrohnenvolk.CheckState, String) & "', " &
          "Nachzuchteignung= '" & CType(chkNachzuchteignung.CheckState, String) & "', " &
          "gekört= '" & CType(chkgekört.CheckState, String) & "' " &
          "WHERE VolkID = " & VolkID
        execNQuery(SQL)
        ' A history entry is only written when the settings row has HistorieÄnderungKönigin
        ' switched on. It is dated today with today's year and type "1", and the text is the
        ' changed role prefixed with "= ".
        If BindingSourceEinstellungen.Current("HistorieÄnderungKönigin") = True Then
            Call Historien_Eintrag(VolkID, Today, Today.Year, "1", "= " & Volsktyp)
        End If
    End Sub

    Private Sub DGVKö_SelectionChanged(sender As Object, e As EventArgs) Handles DGVKö.SelectionChanged
        Try
            ' If there is no current row the exception is ignored and ClickID keeps its previous
            ' value.
            ClickID = Me.BSKoenigin.Current("VolkID")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Meine_Züchterdaten_holen()
        ' Only a warning. Loading continues, and the fields below fall back to placeholders where
        ' a value cannot be read.
        If BSMyAdress.Current("Name1") = "" Then
            ' The message is cut into two lines: characters 1 to 37, then 38 to 71. Any text
            ' beyond character 71 is not shown.
            msg = Mid(GetMessage("msgzuechterdaten"), 1, 37) & vbLf & _
              Mid(GetMessage("msgzuechterdaten"), 38, 34)
            msgTopp = GetTerm("achtung")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Error) 'Erst Züchterdaten holen
        End If
        ' Each field has its own Try, so one unreadable column does not stop the others from
        ' loading.
        Try
            myAdressZüchtername = BSMyAdress.Current("Vorname") & " " & BSMyAdress.Current("Name1")
        Catch ex As Exception
            myAdressZüchtername = "?"
        End Try
        Try
            myAdressZüchterNr = BSMyAdress.Current("ZüchterNummer")
        Catch ex As Exception
            myAdressZüchterNr = "?"
        End Try
        Try
            myAdressZüchterKurz = BSMyAdress.Current("Züchterkurz")
        Catch ex As Exception
            myAdressZüchterKurz = "?"
        End Try
        Try
            myLandesverband = BSMyAdress.Current("Landesverband")
        Catch ex As Exception
            myLandesverband = "?"
        End Try
        Try
            myAdressLandesverbandNr = BSMyAdress.Current("LandesverbandNr")
        Catch ex As Exception
            ' The association number falls back to "0" rather than "?", unlike the text fields.
            myAdressLandesverbandNr = "0"
        End Try
    End Sub

    Private Sub GetMyAdress(Tabelle As String, IDCode As String, Clickcode As String, Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BSMyAdress.DataSource = mTA.BindingSource
        End If
    End Sub

    Private Sub radioBuckfast_Click(sender As Object, e As EventArgs) Handles radioBuckfast.Click
        ' Buckfast writes False, because "Darstellung" being True means the other view.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Darstellung", False)
        BuckfastModus_Check()
    End Sub

    Private Sub radioOther_Click(sender As Object, e As EventArgs) Handles radioOther.Click
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Darstellung", True)
        BuckfastModus_Check()
    End Sub

    Private Sub BuckfastModus_Check()
        ' The registry value holds True for the non-Buckfast view and False for Buckfast. When it
        ' is missing the default "True" applies, so the pedigree fields start hidden.
        BevorzugteDarstellung = CBool(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Darstellung", "True"))
        If BevorzugteDarstellung = True Then
            GroupBoxBuckis.Visible = False
            radioOther.Checked = True
            radioBuckfast.Checked = False
            lblAbstammung_D.Visible = False
            txtAbStammungDrohn.Visible = False
            lblAbstammung_M.Visible = False
            txtAbStammungMutter.Visible = False
            lblPedigree.Visible = False
            txtBuckiPedigree.Visible = False
        Else
            GroupBoxBuckis.Visible = True
            radioOther.Checked = False
            radioBuckfast.Checked = True
            lblAbstammung_D.Visible = True
            txtAbStammungDrohn.Visible = True
            lblAbstammung_M.Visible = True
            txtAbStammungMutter.Visible = True
            lblPedigree.Visible = True
            txtBuckiPedigree.Visible = True
        End If
    End Sub

    Private Sub btneinweiseln_Click(sender As Object, e As EventArgs) Handles btneinweiseln.Click
        Call Tooltipps_löschen()
        Call Box_Mutter_De_aktivieren()
        Call Box_Vater_De_aktivieren()
        Call Fremde_Eingabe_aktivieren(True)

        Call FillDGVZucht("Zuchtbuch", "VolkID", "0", True)
        Call DataGrid_einrichten_ohne_Farben(DGVKö, 30, 30)

        ' The selection box is only shown when the breeding book has entries. Otherwise the "no
        ' queen" label is shown instead.
        If BSZuchtbuch.Count > 0 Then
            GroupKöAuswahl.Text = GetMessage("msgimzuchtbuch")
            GroupKöAuswahl.Left = 10
            GroupKöAuswahl.Top = 300
            GroupKöAuswahl.Visible = True
            DGVKöAuswahl.Visible = True
            btnClose.Visible = True
        Else
            btnClose.Visible = False
            DGVKöAuswahl.Visible = False
            lblkeinekoenigin.Visible = True
            lblkeinekoenigin.Text = GetMessage("msgkeinekö")
        End If
    End Sub

    Private Sub btnfremdeKoenigin_Click(sender As Object, e As EventArgs) Handles btnfremdeEinweiseln.Click
        lblkeinekoenigin.Visible = False
        Call Felder_Koenigin_leeren()
        Call Tooltipps_löschen()
        ' Both queen pictures are reset to the first image in the list.
        Pic2a.Image = frmImage.Königinnen_PNG.Images(0)
        Pic4a.Image = frmImage.Königinnen_PNG.Images(0)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        GroupKöAuswahl.Visible = False
        btnClose.Visible = False
    End Sub

    Private Sub btnZB_Click(sender As Object, e As EventArgs) Handles btnZB.Click
        ' The breeding book number can only be edited after this button is pressed.
        txtZuchtbuchNr.Enabled = True
    End Sub

    Private Sub BindingSourcePaarungstyp_PositionChanged(sender As Object, e As EventArgs) Handles BindingSourcePaarungstyp.PositionChanged
        Dim ZuchtKrit As Int16
        ' If there is no current row or the value cannot be converted to Int16, txtPaarung keeps
        ' its old text.
        Try
            ZuchtKrit = BindingSourcePaarungstyp.Current("Paarung")
            ' A pairing value of 0 is shown as 5.
            If ZuchtKrit = 0 Then ZuchtKrit = 5
            txtPaarung.Text = ZuchtKrit
        Catch ex As Exception
        End Try
    End Sub

End Class
