Imports Imkereiverwaltung_3._0.clsDbIO
Imports Imkereiverwaltung_3._0.modSubModule
Imports Imkereiverwaltung_3._0.modVariablen
Imports Imkereiverwaltung_3._0.Terms

Partial Public Class frmZuchtKönigin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the five role check boxes of the current colony straight to Stockkarten.
    ''' chkVolkstyp_Click passes the caption of the clicked box.
    ''' </summary>
    Private Sub Updaten_Volkstyp_Änderung(Volkstyp As String)
        ' Needs a current BSKoenigin row. VolkID is put into the SQL unquoted, so it must be
        ' numeric.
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
            Call Historien_Eintrag(VolkID, Today, Today.Year, "1", "= " & Volkstyp)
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

    ''' <summary>
    ''' Copies the breeder's own data from the current BSMyAdress row into shared variables. The
    ''' Name1 test sits outside any Try, so a current row is required.
    ''' </summary>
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

    ''' <summary>
    ''' Fills the shared mTA with the given table. BSMyAdress is only rebound when FillTable reports
    ''' success, and otherwise keeps its old source.
    ''' </summary>
    Private Sub GetMyAdress(Tabelle As String, IDCode As String, Clickcode As String, Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BSMyAdress.DataSource = mTA.BindingSource
        End If
    End Sub

    ''' <summary>
    ''' Each radio button stores its choice in the registry and then re-reads it through
    ''' BuckfastModus_Check, so the view and the stored value always agree.
    ''' </summary>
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
        BevorzugteDarstellung = CBool(If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Darstellung", "True"), "True"))
        ' Both branches set the same eight controls and both radio buttons, only with opposite
        ' values.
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

    ''' <summary>
    ''' Prepares the pick of a queen from the breeding book. The mother and father boxes are hidden
    ''' and the extra pedigree pictures are shown.
    ''' </summary>
    Private Sub btneinweiseln_Click(sender As Object, e As EventArgs) Handles btneinweiseln.Click
        Call Tooltipps_löschen()
        Call Box_Mutter_De_aktivieren()
        Call Box_Vater_De_aktivieren()
        Call Fremde_Eingabe_aktivieren(True)

        ' Asks FillDGVZucht for Zuchtbuch rows with VolkID "0". DGVKöAuswahl_CellDoubleClick later
        ' writes the colony's VolkID into the chosen row.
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

    ''' <summary>
    ''' For a queen not taken from the breeding book. Felder_Koenigin_leeren also sets NEU, shows
    ''' the empty mother and father boxes, hides the extra pictures and asks whether to delete the
    ''' old assessments.
    ''' </summary>
    Private Sub btnfremdeKoenigin_Click(sender As Object, e As EventArgs) Handles btnfremdeEinweiseln.Click
        lblkeinekoenigin.Visible = False
        Call Felder_Koenigin_leeren()
        Call Tooltipps_löschen()
        ' Both queen pictures are reset to the first image in the list.
        Pic2a.Image = frmImage.Königinnen_PNG.Images(0)
        Pic4a.Image = frmImage.Königinnen_PNG.Images(0)
    End Sub

    ''' <summary>
    ''' Only the group and the button are hidden. The grid's own visibility is left as it is.
    ''' </summary>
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
            ' The Int16 conversion fails on a null or non-numeric Paarung. The Catch then leaves
            ' txtPaarung unchanged.
            ZuchtKrit = BindingSourcePaarungstyp.Current("Paarung")
            ' A pairing value of 0 is shown as 5.
            If ZuchtKrit = 0 Then ZuchtKrit = 5
            txtPaarung.Text = ZuchtKrit
        Catch ex As Exception
        End Try
    End Sub

#Region "Speichern, Einweiseln, Farben"
    ''' <summary>
    ''' Saves every queen field of the form to the current colony's Stockkarten row. Through the
    ''' history setting it may also add a log entry, and it ends the "new" state.
    ''' </summary>
    Private Sub Updaten_Stockkarte_hier()
        VolkID = BSKoenigin.Current("VolkID")
        ' OleDb binds "?" by position only. The 33 values below must stay in the same order as the
        ' columns here, with VolkID last for the WHERE.
        Using cmd As New OleDb.OleDbCommand("UPDATE Stockkarten SET Rasse = ?, Schlupftag = ?, Zeichenfarbe = ?, Zeichennummer = ?, ErsteEilage = ?, " &
            "ZuchtbuchNr = ?, Zuechter = ?, Zuechternr = ?, Zuechterkurz = ?, ZuechterLV = ?, ZuechterLVNR = ?, Belegstelle = ?, BelegstellenNr = ?, " &
            "BelegstelleKurz = ?, BelegstelleID = ?, AbstammungMutter = ?, AbstammungDrohn = ?, AbstammungB = ?, LV2A = ?, Z2A = ?, NR2A = ?, J2A = ?, " &
            "LV4A = ?, Z4A = ?, NR4A = ?, J4A = ?, Paarung = ?, Nachzuchteignung = ?, gekört = ?, Zuchtvolk = ?, Drohnenvolk = ?, Prüfvolk = ? WHERE VolkID = ?", mCnn)
            ' Val reads the leading number, so "3" gives 3, while "" or "x" gives 0. The check
            ' boxes are passed as Booleans.
            For Each Wert As Object In New Object() {txtRasse.Text, txtSchlupftag.Text, CInt(Val(txtZeichenFarbe.Text)), txtZeichennummer.Text,
                    txtErsteEilage.Text, txtZuchtbuchNr.Text, txtZüchtername.Text, txtZüchterNr.Text, txtZüchterKurz.Text, txtLandesverband.Text,
                    txtLandesverbandNr.Text, txtBelegstelle.Text, txtBelegstellenNr.Text, txtBelegKurz.Text, CInt(Val(txtBelegstellenID.Text)),
                    txtAbStammungMutter.Text, txtAbStammungDrohn.Text, txtBuckiPedigree.Text, txtLV2ATextBox.Text, txtZ2ATextBox.Text,
                    txtNR2ATextBox.Text, txtJ2ATextBox.Text, txtLV4ATextBox.Text, txtZ4ATextBox.Text, txtNR4ATextBox.Text, txtJ4ATextBox.Text,
                    CInt(Val(txtPaarung.Text)), chkNachzuchteignung.Checked, chkgekört.Checked, chkZuchtvolk.Checked, chkDrohnenvolk.Checked,
                    chkPrüfvolk.Checked, VolkID}
                cmd.Parameters.AddWithValue("?", Wert)
            Next
            ' mCnn must be closed on entry. It is opened only for this one statement.
            mCnn.Open()
            cmd.ExecuteNonQuery()
            mCnn.Close()
        End Using
        ' The log text names the queen by her breeding book number, for example "= " & term & "
        ' 00-000-00000-0000".
        If BindingSourceEinstellungen.Current("HistorieÄnderungKönigin") = True Then
            Call Historien_Eintrag(VolkID, Today, Today.Year, "1", "= " & GetTerm("königin") & " " & txtZuchtbuchNr.Text)
        End If
        ' Felder_Koenigin_leeren sets NEU to True, and a save ends that state.
        NEU = False
    End Sub

    Private Sub Box_Vater_aktivieren()
        GroupVater.Visible = True
        txtLV4ATextBox.Visible = True
        txtZ4ATextBox.Visible = True
        txtNR4ATextBox.Visible = True
        txtJ4ATextBox.Visible = True
    End Sub

    Private Sub Box_Vater_De_aktivieren()
        GroupVater.Visible = False
        txtLV4ATextBox.Visible = False
        txtZ4ATextBox.Visible = False
        txtNR4ATextBox.Visible = False
        txtJ4ATextBox.Visible = False
    End Sub

    ''' <summary>
    ''' The father fields are bound, so emptying them also clears LV4A, Z4A, NR4A and J4A of the
    ''' current row.
    ''' </summary>
    Private Sub Box_Vater_löschen()
        txtLV4ATextBox.Text = ""
        txtZ4ATextBox.Text = ""
        txtNR4ATextBox.Text = ""
        txtJ4ATextBox.Text = ""
    End Sub

    ''' <summary>
    ''' Eine neue Königin: die Beurteilungen der alten können gelöscht werden.
    ''' </summary>
    Private Sub Beurteilung_löschen_abfragen()
        ' Felder_Koenigin_leeren asks this on every clearing, including the pick from the breeding
        ' book. Yes deletes all Stockbeurteilung rows of the current colony.
        If MessageBox.Show(GetTerm("datensatzloeschen") & vbLf & vbLf & GetTerm("beurteilung"), GetTerm("achtung"),
                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Using cmd As New OleDb.OleDbCommand("DELETE FROM Stockbeurteilung WHERE VolkID = ?", mCnn)
                cmd.Parameters.AddWithValue("?", BSKoenigin.Current("VolkID"))
                mCnn.Open()
                cmd.ExecuteNonQuery()
                mCnn.Close()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Index 0 to 5 is neutral, blue, white, yellow, red and green, in the button order of
    ''' btnFarbe_Click. Any other value falls back to 0.
    ''' </summary>
    Private Sub KöniginFarbeAnzeigen(ByVal ImageNummer As Integer)
        ' The number label only shows for a mark number above 0, and never for colour 0.
        lblKö.Visible = Val(txtZeichennummer.Text) > 0
        If ImageNummer < 0 Or ImageNummer > 5 Then ImageNummer = 0
        PictureBoxKö.Image = frmImage.Königinnen_PNG.Images(ImageNummer)
        ' Example: 4 gives a red label with white text, while 7 becomes 0, which is Peru and
        ' hidden.
        lblKö.BackColor = {Color.Peru, Color.Blue, Color.White, Color.Yellow, Color.Red, Color.Lime}(ImageNummer)
        lblKö.ForeColor = If(ImageNummer = 1 Or ImageNummer = 4, Color.White, Color.Black)
        If ImageNummer = 0 Then lblKö.Visible = False
    End Sub

    ''' <summary>
    ''' Die Bilder des Stammbaums zeigen ihre Zuchtbuchnummer als ToolTip.
    ''' </summary>
    Private Sub Tooltipps_einlesen()
        ' Pic1b shows the queen's own number. Every other picture shows the text of its paired
        ' label.
        ToolTip1.SetToolTip(Pic1b, txtZuchtbuchNr.Text)
        For Each Paar As Control() In Stammbaum_Paare()
            ToolTip1.SetToolTip(Paar(0), Paar(1).Text)
        Next
    End Sub

    Private Sub Tooltipps_löschen()
        ToolTip1.SetToolTip(Pic1b, "")
        For Each Paar As Control() In Stammbaum_Paare()
            ToolTip1.SetToolTip(Paar(0), "")
        Next
    End Sub

    ''' <summary>
    ''' Eight picture/label pairs, shared by setting and clearing the tooltips so both cover the
    ''' same controls.
    ''' </summary>
    Private Function Stammbaum_Paare() As Control()()
        Return {New Control() {Pic2a, lblZB2a}, New Control() {Pic2b, lblZB2b}, New Control() {Pic3a, lblZB3a}, New Control() {Pic4a, lblZB4a},
            New Control() {Pic4b, lblZB4b}, New Control() {Pic6a, lblZB6a}, New Control() {Pic7a, lblZB7a}, New Control() {Pic12a, lblZB12a}}
    End Function

    ''' <summary>
    ''' Read-only fill. The grid is only bound to BSZuchtbuch when FillTable succeeds.
    ''' </summary>
    Private Sub FillDGVZucht(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = True
        If mTA.FillTable Then
            BSZuchtbuch.DataSource = mTA.BindingSource
            DGVKöAuswahl.DataSource = BSZuchtbuch
        End If
    End Sub

    ''' <summary>
    ''' Doppelklick: die Königin aus dem Zuchtbuch wird in diesem Volk eingeweiselt.
    ''' </summary>
    Private Sub DGVKöAuswahl_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DGVKöAuswahl.CellDoubleClick
        ' A double-click with no current row does nothing.
        If BSZuchtbuch.Current Is Nothing Then Exit Sub
        Dim r As DataRowView = BSZuchtbuch.Current
        ' Clearing comes before copying. It resets colour and flags, sets NEU and asks about
        ' deleting assessments.
        Call Felder_Koenigin_leeren()
        ' Appending "" turns a null field into an empty string. Some columns differ in name, so
        ' Schlupf, Zeichen, Z1A, LV1A and Paartyp fill Schlupftag, mark number, breeder number,
        ' association number and mating.
        txtZuchtbuchNr.Text = r("ZuchtbuchNr") & ""
        txtRasse.Text = r("Rasse") & ""
        txtSchlupftag.Text = r("Schlupf") & ""
        txtZeichenFarbe.Text = r("Zeichenfarbe") & ""
        txtZeichennummer.Text = r("Zeichen") & ""
        txtZüchtername.Text = r("Zuechter") & ""
        txtZüchterKurz.Text = r("ZuechterKurz") & ""
        txtZüchterNr.Text = r("Z1A") & ""
        txtLandesverband.Text = r("Landesverband") & ""
        txtLandesverbandNr.Text = r("LV1A") & ""
        txtBelegstelle.Text = r("Belegstelle") & ""
        txtBelegstellenNr.Text = r("BelegstellenNr") & ""
        txtBelegKurz.Text = r("BelegstelleKurz") & ""
        txtBelegstellenID.Text = r("BelegstelleID") & ""
        txtLV2ATextBox.Text = r("LV2A") & "" : txtZ2ATextBox.Text = r("Z2A") & "" : txtNR2ATextBox.Text = r("NR2A") & "" : txtJ2ATextBox.Text = r("J2A") & ""
        txtLV4ATextBox.Text = r("LV4A") & "" : txtZ4ATextBox.Text = r("Z4A") & "" : txtNR4ATextBox.Text = r("NR4A") & "" : txtJ4ATextBox.Text = r("J4A") & ""
        txtPaarung.Text = r("Paartyp") & ""
        Call KöniginFarbeAnzeigen(Val(txtZeichenFarbe.Text))
        ' An empty or zero Paartyp becomes mating type 5 before saving.
        Call Paarungstyp_anzeigen()
        ' This also sets VolkID from BSKoenigin. The Zuchtbuch update below depends on that, so it
        ' must run first.
        Call Updaten_Stockkarte_hier()
        ' die Königin ist nun in diesem Volk
        Using cmd As New OleDb.OleDbCommand("UPDATE Zuchtbuch SET VolkID = ? WHERE ID = ?", mCnn)
            cmd.Parameters.AddWithValue("?", VolkID)
            ' r is the row captured on entry, so the Zuchtbuch row chosen is the one that was
            ' clicked.
            cmd.Parameters.AddWithValue("?", r("ID"))
            mCnn.Open()
            cmd.ExecuteNonQuery()
            mCnn.Close()
        End Using
        ' After placing the queen, the mother and father fields are shown, the extra pictures are
        ' hidden and the pedigree is rebuilt.
        GroupKöAuswahl.Visible = False
        Call Box_Mutter_aktivieren()
        Call Box_Vater_aktivieren()
        Call Fremde_Eingabe_aktivieren(False)
        Call Stammbaum_aufbauen()
    End Sub

    Private Sub btnFarbe_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNeutral.Click, btnblau.Click, btnweiss.Click, btngelb.Click, btnrot.Click, btngrün.Click
        ' The position in this list is the colour index. A renamed button gives -1: the text box
        ' then shows "-1", while the display falls back to 0.
        Dim Farbe As Integer = Array.IndexOf({"btnNeutral", "btnblau", "btnweiss", "btngelb", "btnrot", "btngrün"}, sender.Name)
        txtZeichenFarbe.Text = Farbe
        Call KöniginFarbeAnzeigen(Farbe)
    End Sub

    Private Sub btnFarbe_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles btnblau.MouseHover, btnweiss.MouseHover, btngelb.MouseHover, btnrot.MouseHover, btngrün.MouseHover
        ' Jahresfarbe: Endziffer des Schlupfjahres
        Dim Farbe As Integer = Array.IndexOf({"btnblau", "btnweiss", "btngelb", "btnrot", "btngrün"}, sender.Name)
        ' This list has no neutral button, so btnblau is 0 and shows "…0 / …5", and btngelb shows
        ' "…2 / …7".
        ToolTip1.SetToolTip(sender, GetTerm("jahr") & " ..." & Farbe & " / ..." & (Farbe + 5))
    End Sub

    Private Sub btnZuechter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnZuechter.Click, btnZuechterMutter.Click, btnZuechterVater.Click
        ' frmZuechterKurz schreibt je nach Aufrufer in Königin (25), Mutter (28) oder Vater (30)
        KommeVonVariable = If(sender Is btnZuechter, 25, If(sender Is btnZuechterMutter, 28, 30))
        ' Opened modal, so KommeVonVariable holds its value until the dialog closes.
        frmZuechterKurz.ShowDialog()
    End Sub

    Private Sub btnVerband_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVerband.Click, btnVerbandMutter.Click, btnVerbandVater.Click
        ' The association dialog gets the same codes: 25 for the queen, 28 for the mother and 30
        ' for the father.
        KommeVonVariable = If(sender Is btnVerband, 25, If(sender Is btnVerbandMutter, 28, 30))
        frmZuchtLandesverbaende.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Call Hilfe_aufrufen()
    End Sub

    Private Sub chkVolkstyp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkZuchtvolk.Click, chkPrüfvolk.Click, chkDrohnenvolk.Click, chkNachzuchteignung.Click, chkgekört.Click
        ' The caption comes from Set_Labels, so the history entry names the role in the user's
        ' language, for example "= " & GetTerm("zuchtvolk").
        Call Updaten_Volkstyp_Änderung(sender.Text)
    End Sub

    Private Sub txtPedigree_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtAbStammungDrohn.TextChanged, txtAbStammungMutter.TextChanged, txtBelegstelle.TextChanged, txtRasse.TextChanged, txtZüchterKurz.TextChanged
        ' das Buckfast-Pedigree folgt den Feldern, aus denen es gebildet wird (wie in Load)
        If BSKoenigin.Current Is Nothing Then Exit Sub
        ' Jahr is the form field taken once in Load from the hatch date. Editing txtSchlupftag
        ' does not trigger this handler or change Jahr.
        txtBuckiPedigree.Text = MyZuchtbuchnummerB(txtRasse.Text, txtZüchterKurz.Text, Beutenkennung, Jahr, txtAbStammungMutter.Text, txtBelegstelle.Text, txtAbStammungDrohn.Text)
    End Sub
#End Region

End Class
