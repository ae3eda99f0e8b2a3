Imports System.Net

Partial Public Class frmAppPro
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Splits the total honey amount from txtSchleuderungMenge evenly by WiVölker and writes one
    ''' Honig row for each row of BSVoelker whose Typ is 4. All rows share the same date, variety id
    ''' and variety name.
    ''' </summary>
    Private Sub Honig_verteilen_in_die_Voelker()
        Dim HonigMenge As Single
        Dim HonigDatum As String
        Dim SorteID As Integer
        Dim Sortenname As String

        ' Nothing is written unless the honey option is checked. The same gate guards varroa and
        ' feed below.
        If chkHonig.CheckState = CheckState.Checked Then
            ' Per-colony share: for example, 25 over 10 colonies gives 2.5 for each insert.
            HonigMenge = (CSng(txtSchleuderungMenge.Text)) / WiVölker
            HonigDatum = txtSchleuderungDatum.Text
            SorteID = CInt(txtSorteID.Text)
            Sortenname = Hochkomma(txtSchleudersorte.Text)
            ' A zero share writes nothing. A negative entry also writes nothing.
            If HonigMenge > 0 Then
                Dim i As Integer
                Dim Typ As Integer
                Dim Menge As Single
                ' MoveFirst plus Count iterations of MoveNext visits each row once. Current always
                ' refers to the row being handled.
                BSVoelker.MoveFirst()
                For i = 1 To BSVoelker.Count
                    ' VolkID is a form-level field, so after the loop it holds the id of the last
                    ' row visited.
                    VolkID = BSVoelker.Current("VolkID")
                    Typ = BSVoelker.Current("Typ")
                    Menge = CSng(CDec(HonigMenge))
                    ' Format returns text that is converted back to Single, which rounds the share
                    ' to two decimals: 0.8333 becomes 0.83.
                    Menge = Format(Menge, "##.##")
                    If Typ = 4 Then
                        ' The insert uses MyNewID, so Make_My_New_Id must run before the SQL text
                        ' is built for each row.
                        Make_My_New_Id()
                        ' Jahr is taken as the four characters from position 7 of the date text,
                        ' which is the year for a dd.mm.yyyy entry.
                        SQL = "INSERT INTO Honig (ID,SorteID,VolkID,Datum,Jahr,Menge,Trachtsorte) VALUES ('" & MyNewID & "', '" & SorteID & "', '" & VolkID & "', '" & Replace(HonigDatum, "'", "''") & "', '" & Replace(Mid(HonigDatum, 7, 4), "'", "''") & "', '" & Menge & "', '" & Sortenname & "')"
                        execNQuery(SQL)
                    End If
                    BSVoelker.MoveNext()
                Next
            End If
        End If
    End Sub

    Private Sub chkVarroa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVarroa.CheckedChanged
        BtnVarroa.Visible = chkVarroa.CheckState = CheckState.Checked
    End Sub

    ''' <summary>
    ''' Splits the varroa agent amount by WiVölker and prices one application from the article data.
    ''' It then writes one StockKrankheiten row per Typ 4 colony in BSVoelker, each tagged with the
    ''' colony's Beutenkennung.
    ''' </summary>
    Private Sub Varroa_verteilen_in_die_Voelker()
        'Varroa erfassen
        Dim Kosten As Single
        If chkVarroa.CheckState = CheckState.Checked Then
            Dim Krankheit As String
            Dim Behandlung As String
            Dim Mengenwert As String
            Dim Datum As String
            Dim Krankheit_Hochkomma As String
            Dim Behandlung_Hochkomma As String
            Dim Menge As Single
            Dim Anzahl As Integer
            Dim Gesamtmenge As Single
            Dim Typ As Integer
            Dim Kommentar As String
            Dim KostenAnwendung As Single
            Dim Medikamentenpreis As String
            Dim Stand As String
            Dim Medikament As String
            Krankheit = "Varroa"
            Behandlung = Terms.GetTerm("durchschnitt")
            Kosten = 0
            ' Mengenwert goes into the WartezeitTage column of the insert, so each record gets 30.
            Mengenwert = "30"
            Datum = txtVarroaDatum.Text
            Krankheit_Hochkomma = Hochkomma(Krankheit)
            Behandlung_Hochkomma = Hochkomma(Behandlung)
            Gesamtmenge = CSng(txtVarroamenge.Text) / WiVölker
            ' The value read from txtStandID ends up in the StandID column. WiVölker fills the
            ' Anzahl column.
            Anzahl = CInt(txtStandID.Text)
            Stand = txtStand.Text
            Medikament = txtVarroaMedikament.Text
            Kommentar = ""
            If Gesamtmenge > 0 Then
                ' BSArtikel is read right after this call for the agent's price and unit.
                Preis_Medikament_holen(Medikament)
                Try
                    ' If no article is found, KostenAnwendung keeps its default of 0.
                    If BSArtikel.Count > 0 Then
                        Medikamentenpreis = BSArtikel.Current("KostenJe1000")
                        Dim Mengeneinheit As String
                        Mengeneinheit = BSArtikel.Current("Mengeneinheit")
                        Dim MengeJeEh As Integer = 0
                        ' Prices are per 1000 units: for ml the price is divided by 1000,
                        ' otherwise it is used as is.
                        If Mengeneinheit = "ml" Then
                            MengeJeEh = 1000
                        Else
                            MengeJeEh = 1
                        End If
                        ' Example: KostenJe1000 of 20, unit ml and a share of 50 gives 20 / 1000 *
                        ' 50 = 1.0.
                        KostenAnwendung = (CDbl(Medikamentenpreis) / (MengeJeEh)) * Gesamtmenge
                        ' A cost below .005 formats as empty text. The conversion back then
                        ' throws, and the Catch sets the cost to 0.
                        KostenAnwendung = Format(KostenAnwendung, "##.##")
                    End If
                Catch ex As Exception
                    ' A missing column, or a price that is not numeric, also lands here and
                    ' records zero cost.
                    KostenAnwendung = 0
                End Try

                Dim i As Integer
                BSVoelker.MoveFirst()
                For i = 1 To BSVoelker.Count
                    VolkID = BSVoelker.Current("VolkID")
                    Typ = BSVoelker.Current("Typ")
                    ' Hochkomma is applied to every text that is placed between quotes in the SQL.
                    Kommentar = Hochkomma(BSVoelker.Current("Beutenkennung"))
                    Varroabehandlung = Hochkomma(txtVarroaBehandlung.Text)
                    Varroamedikament = Hochkomma(txtVarroaMedikament.Text)
                    Menge = CSng(CDec(Gesamtmenge))
                    Menge = Format(Menge, "##.##")
                    If Typ = 4 Then
                        Make_My_New_Id()
                        ' The unit is written as ml and Bemerkung as App for every record.
                        SQL = "INSERT INTO StockKrankheiten (ID,VolkID,Anzahl,StandID,Stand,Datum,Jahr,WartezeitTage,Krankheit,Medikament,Behandlung, Menge,Mengeneinheit,KostenAnwendung,Bemerkung,Beutenkennung) VALUES ('" & MyNewID & "', '" & VolkID & "', '" & WiVölker & "', '" & Anzahl & "', '" & Replace(Stand, "'", "''") & "', '" & Replace(Datum, "'", "''") & "', '" & Replace(Mid(Datum, 7, 4), "'", "''") & "', '" & Mengenwert & "', '" & Krankheit_Hochkomma & "', '" & Varroamedikament & "', '" & Varroabehandlung & "', '" & Menge & "', 'ml', '" & KostenAnwendung & "', 'App', '" & Kommentar & "')"
                        execNQuery(SQL)
                    End If
                    BSVoelker.MoveNext()
                Next
            End If
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Only shows the feed button while the feed option is checked.
    ''' </summary>
    Private Sub chkFutter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFutter.CheckedChanged
        BtnFutter.Visible = chkFutter.CheckState = CheckState.Checked
    End Sub

    ''' <summary>
    ''' Splits the feed amount by WiVölker, prices it from the article master and writes one Futter
    ''' row per Typ 4 colony.
    ''' </summary>
    Private Sub Futter_verteilen_in_die_Voelker()
        'Futter erfassen
        If chkFutter.CheckState = CheckState.Checked Then
            Dim Menge As Single
            Dim Fest As Integer
            Dim Flüssig As Integer
            Dim Kosten As Single
            Menge = CSng(txtFuttermenge.Text) / WiVölker
            Fest = 0
            Flüssig = 0
            If Menge > 0 Then
                Dim Sorte As String
                Sorte = Hochkomma(txtFuttersorte.Text)
                ' The lookup gets the already quoted variety name. The same escaped text is stored
                ' in Sorte.
                Preis_aus_Artikelstamm_holen(Sorte, 2)
                Try
                    If BSArtikel.Count > 0 Then
                        Dim preis As String
                        Dim einheit As String
                        preis = BSArtikel.Current("Einkaufspreis")
                        einheit = BSArtikel.Current("Mengeneinheit")
                        Dim divide As Integer = 0
                        If einheit = "ml" Then
                            divide = 1000
                        Else
                            divide = 1
                        End If
                        ' Uses the same per-1000 rule as the varroa cost, but with Einkaufspreis.
                        Kosten = (CDbl(preis) / (divide)) * Menge
                        Kosten = Format(Kosten, "##.##")
                    End If
                Catch ex As Exception
                    Kosten = 0
                End Try
                Dim i As Integer
                Dim Typ As Integer
                Dim MengeSNG As Single
                BSVoelker.MoveFirst()
                For i = 1 To BSVoelker.Count
                    VolkID = BSVoelker.Current("VolkID")
                    Typ = BSVoelker.Current("Typ")
                    MengeSNG = CSng(CDec(Menge))
                    MengeSNG = Format(MengeSNG, "##.##")
                    txtFutterart.Text = Trim(txtFutterart.Text)
                    Dim Temp As String
                    Temp = Trim(txtFutterart.Text)
                    ' InStr returns the position, and any non-zero position counts as True. An "s"
                    ' sets Fest and an "l" sets Flüssig to -1. "sl" sets both.
                    If InStr(Temp, "s") Then Fest = -1
                    If InStr(Temp, "l") Then Flüssig = -1
                    If Typ = 4 Then
                        Make_My_New_Id()
                        ' Fest and Flüssig are written as -1 or 0.
                        SQL = "INSERT INTO Futter (ID,VolkID,Datum,Jahr,Menge,Fest,Flüssig,Sorte,Preis) VALUES ('" & MyNewID & "', '" & VolkID & "', '" & Replace(txtFutterDatum.Text, "'", "''") & "', '" & Replace(Mid(txtFutterDatum.Text, 7, 4), "'", "''") & "', '" & MengeSNG & "', '" & Fest & "', '" & Flüssig & "', '" & Sorte & "', '" & Kosten & "')"
                        execNQuery(SQL)
                    End If
                    BSVoelker.MoveNext()
                Next
            End If
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change of the check box, checking and unchecking alike. It sets visibility and
    ''' then reloads the income accounts (Belegart E) into BSKonten.
    ''' </summary>
    Private Sub chkKasse_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKasse.CheckedChanged
        lblKontoBezeichnung1.Visible = chkKasse.CheckState = CheckState.Checked
        lblKontoBezeichnung2.Visible = chkKasse.CheckState = CheckState.Checked
        ComboBoxKonto.Visible = chkKasse.CheckState = CheckState.Checked
        txtKonto.Visible = chkKasse.CheckState = CheckState.Checked
        BtnVerkauf.Visible = chkKasse.CheckState = CheckState.Checked
        SQL = "select * from Konten WHERE Belegart ='E'"
        la = New OleDb.OleDbDataAdapter(SQL, mCnnStr)
        mCnn.Open()
        Dim ds As New DataSet()
        Try
            ' Fill is inside Try so that Finally closes mCnn even when the query fails.
            la.Fill(ds, "Konten")
        Finally
            mCnn.Close()
        End Try
        Dim t As DataTable = ds.Tables("Konten")
        BSKonten.DataSource = t
        With ComboBoxKonto
            ' The combo box is bound to BSKonten, so choosing an entry moves the current account
            ' row.
            .DataSource = BSKonten
            .DisplayMember = "Bezeichnung"
            .ValueMember = "Bezeichnung"
        End With
        Try
            ' Clearing first is needed because adding a second binding to Text throws. Through
            ' this binding, txtKonto follows the combo's current row and shows its Konto.
            txtKonto.DataBindings.Clear()
            txtKonto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSKonten, "Konto", True))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkStandbesuch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStandbesuch.CheckedChanged
        BtnStandbesuch.Visible = chkStandbesuch.CheckState = CheckState.Checked
    End Sub

    ''' <summary>
    ''' Shows the colony group, reloads the hives for mKey from the web service and then marks new
    ''' rows. Marking depends on BSVolk being filled, so that call must come after the load.
    ''' </summary>
    Private Sub Voelkerdaten_einlesen()
        MODUS = "Völker"
        GroupVölker.Left = 10
        GroupVölker.Top = 80
        GroupVölker.Visible = True
        GroupStände.Visible = False
        GroupUser.Visible = False
        Voelker_holen()
        btnStaendeExportieren.Visible = False
        btnStaendeImportieren.Visible = False
        Get_Voelker_aus_der_MYSQL_Datenbank(mKey)
        Zeilenstatus_erfassen()
    End Sub

    ''' <summary>
    ''' Sends the delete request for all hives of mKey asynchronously. It blocks the caller until
    ''' allDone is signalled, pumping messages in between.
    ''' </summary>
    Private Sub Delete_All_Hives_at_MySQL()
        Dim StrVar As String = ""
        Dim request As HttpWebRequest
        ' mKey is appended to the URL exactly as given.
        StrVar = WebstringMain & "app/delete_hive.php?mKey=" & mKey
        request = CType(WebRequest.Create(StrVar), HttpWebRequest)
        Dim myRequestState As New RequestState()
        myRequestState.request = request
        Dim requestor As New WebRequest_BeginGetResponse()
        ' Reset before each request, or only the first request waits.
        allDone.Reset()
        Dim asyncResult As IAsyncResult = CType(request.BeginGetResponse(New AsyncCallback(AddressOf RespCallback), myRequestState), IAsyncResult)
        ' TimeoutCallback runs once, receiving the request, if no response arrives within 5000 ms.
        Threading.ThreadPool.RegisterWaitForSingleObject(asyncResult.AsyncWaitHandle, New Threading.WaitOrTimerCallback(AddressOf TimeoutCallback), request, 5000, True)
        ' Mono completes the request through this (UI) thread's message loop, so it is pumped while waiting.
        Do Until allDone.WaitOne(50)
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Marks each hive from the app that has no local colony card as new (Status = "Neu") and counts
    ''' them; TSNeu then offers to create them, TSCancel to delete the hives in the app.
    ''' </summary>
    Private Sub Zeilenstatus_erfassen()
        MengeNeueVolker = 0
        msgNeueVoelker = ""
        ' Setting Position makes Current point at row i.
        For i As Integer = 0 To BSVolk.Count - 1
            BSVolk.Position = i
            ' This fills BSVOLKID. An empty result means no local card exists for that volkid.
            Stock_laden_fuer_VolkID(BSVolk.Current("volkid"))
            HiveStatus = BSVolk.Current("Status")
            If BSVOLKID.Count = 0 Then
                HiveStatus = GetTerm("Neu")
                MengeNeueVolker += 1
                msgNeueVoelker &= BSVolk.Current("Stand") & " - " & BSVolk.Current("Beutenkennung") & vbLf
            End If
            ' Each row's Status is written back, so rows without a card hold the translated Neu
            ' term.
            BSVolk.Current("Status") = HiveStatus
        Next
        ' The delete offer counts every row, not only the new ones.
        MengeLoschVoelker = BSVolk.Count
        msgLoeschVoelker = GetTerm("tippCancel") & " App: " & MengeLoschVoelker & " " & GetTerm("bienenvölker") & vbLf & GetMessage("msgbestaetigen")
        TSNeu.Visible = MengeNeueVolker > 0
        TSCancel.Visible = MengeLoschVoelker > 0
        ' Example: 5 rows with 2 new shows "5 <colonies>, 2 <new>" in the current language.
        STTS1.Text = MengeLoschVoelker & " " & GetTerm("bienenvölker") & ", " & MengeNeueVolker & " " & GetTerm("Neu")
    End Sub

    ''' <summary>
    ''' Creates a colony card for each hive marked new and gives the row the new VolkID, so that btnSave
    ''' takes its data over into that card.
    ''' </summary>
    Private Sub Voelker_Neu_anlegen()
        If MengeNeueVolker = 0 Then Exit Sub
        msg = GetTerm("bienenvolk") & " " & GetTerm("Neu") & ":" & vbLf & msgNeueVoelker & vbLf & GetMessage("msgbestaetigen")
        If MessageBox.Show(msg, GetTerm("achtung"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
        For i As Integer = 0 To BSVolk.Count - 1
            BSVolk.Position = i
            If BSVolk.Current("Status") = GetTerm("Neu") Then
                ' Val turns empty or non-numeric standid and Beutentyp into 0 before the
                ' conversion.
                Neues_Volk_Anlegen(CInt(Val(BSVolk.Current("standid"))), BSVolk.Current("Stand"), BSVolk.Current("Rasse"), CShort(Val(BSVolk.Current("Beutentyp"))), BSVolk.Current("Beutenkennung"), False, "App")
                ' The id of the new card is read from VolkIDMerk after the call.
                BSVolk.Current("volkid") = VolkIDMerk
                ' Status "0" clears the new mark, so btnSave will include this row.
                BSVolk.Current("Status") = "0"
            End If
        Next
        ' Recounting hides TSNeu once no new rows remain.
        Zeilenstatus_erfassen()
    End Sub

    ''' <summary>
    ''' Deletes all hives of this key in the app after confirmation and reloads the list.
    ''' </summary>
    Private Sub Voelker_loeschen()
        If MessageBox.Show(msgLoeschVoelker, GetTerm("achtung"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
        Delete_All_Hives_at_MySQL()
        ' Reloading makes the grid and both counts reflect the server after the delete.
        Voelkerdaten_einlesen()
    End Sub

    ''' <summary>
    ''' Takes the chosen data (varroa, feed, honey) of every hive with a colony card over into the card.
    ''' The position is set each time, as the worker moves on only when it finds the apiary.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Rows still marked new are skipped because they have no card. Voelker_Neu_anlegen must
        ' run first to include them.
        For i As Integer = 0 To BSVolk.Count - 1
            BSVolk.Position = i
            If BSVolk.Current("Status") <> GetTerm("Neu") Then Updaten_Stockkarte_in_der_Imkereiverwaltung(BSVolk.Current("volkid"))
        Next
        GroupVoelkerAbfrage.Visible = False
    End Sub

End Class
