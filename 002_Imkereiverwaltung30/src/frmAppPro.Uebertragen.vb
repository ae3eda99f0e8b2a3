' Loads rows from the local OLE DB tables Stockkarten, Stocktermine, Krankheitsbehandlung, Artikel
' and Stand into the form's BindingSources, and sends every row of Stockkarten with inaktiv=false
' to a web service, one HTTP request at a time. Each loader builds a query in the shared SQL or
' STRBefehl field, fills a fresh DataSet through the shared adapter la, and binds the resulting
' table to a BindingSource that later code reads through Current. The upload first calls
' Daten_in_der_MySQL_Datenbank_ändern with mode 6 and reloads BSVoelker. It then walks that cursor
' row by row, rebinding BSStocktermine, BSStockgewicht and BSBeurteilung for each row before
' sending its request. Because these fields and binding sources are shared, each call replaces
' whatever the previous one left in them.
Imports System
Imports System.Data
Imports System.Windows.Forms
Imports System.Xml.XPath
Imports System.Data.OleDb
Imports System.Threading
Imports System.Net
Imports System.IO
Imports Microsoft.VisualBasic

Partial Public Class frmAppPro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills BSVoelker with the Stockkarten rows where inaktiv=false and shows them in DGVVoelker.
    ''' The upload loop takes both its row count and its cursor from BSVoelker after this call. The
    ''' Finally closes mCnn even when Fill throws, and the exception still reaches the caller.
    ''' </summary>
    Sub Voelker_holen()

        SQL = "select * from Stockkarten WHERE inaktiv=false"

        la = New OleDbDataAdapter(SQL, mCnn)

        mCnn.Open()

        Dim DS As New DataSet
        Try
            la.Fill(DS, "Stockkarten")
        Finally
            mCnn.Close()
        End Try

        Dim dt As DataTable = DS.Tables("Stockkarten")   ' Tabellenobjekt dt erzeugen 
        BSVoelker.DataSource = dt

        DGVVoelker.DataSource = BSVoelker

        With DGVVoelker

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect


            ' The result must contain a column named Beutenkennung. Otherwise Columns(...) returns
            ' Nothing and setting HeaderText throws a NullReferenceException.
            .Columns("Beutenkennung").HeaderText = "Beutenkennung"
            .Columns("Beutenkennung").Width = 250
        End With
    End Sub

    ''' <summary>
    ''' An empty VolkIDID is replaced by "1", so the WHERE clause always has an ID to compare.
    ''' Matching rows end up in BSStocktermine, which the upload loop also rebinds for each row.
    ''' </summary>
    Sub GetStocktermine(VolkIDID As String, Jahr As String)
        If VolkIDID = "" Then VolkIDID = "1"
        STRBefehl = "select * from Stocktermine  WHERE (((Stocktermine.[VolkID])=" & MyString(VolkIDID) & "AND (Stocktermine.[Jahr])=" & MyString(Jahr) & ")); "

        ' This adapter is built from the connection string mCnnStr, not mCnn. Fill therefore opens
        ' and closes its own connection, independent of the Open and Close calls on mCnn around
        ' it.
        la = New OleDbDataAdapter(STRBefehl, mCnnStr)

        mCnn.Open()

        Dim DS As New DataSet

        Try
            la.Fill(DS, "Stocktermine")
        Finally
            mCnn.Close()
        End Try


        Dim dt As DataTable = DS.Tables("Stocktermine")   ' Tabellenobjekt dt erzeugen 
        BSStocktermine.DataSource = dt

    End Sub

    ''' <summary>
    ''' VolkID is placed into the SQL without quoting, so it has to be a numeric literal such as
    ''' "12". The result is bound to BSVOLKID.
    ''' </summary>
    Sub Stock_laden_fuer_VolkID(VolkID As String)

        SQL = "select * from Stockkarten WHERE volkid =" & VolkID

        la = New OleDbDataAdapter(SQL, mCnnStr)
        mCnn.Open()

        Dim DS As New DataSet

        Try
            la.Fill(DS, "Stockkarten")
        Finally
            mCnn.Close()
        End Try

        Dim dt As DataTable = DS.Tables("Stockkarten")   ' Tabellenobjekt dt erzeugen 
        BSVOLKID.DataSource = dt

    End Sub

    ''' <summary>
    ''' Binds the Krankheitsbehandlung rows whose Medikament equals Artik to BSArtikel.
    ''' Preis_aus_Artikelstamm_holen binds to the same BSArtikel, so BSArtikel holds the result of
    ''' whichever method ran last.
    ''' </summary>
    Sub Preis_Medikament_holen(Artik As String)

        SQL = "Select  * FROM Krankheitsbehandlung  WHERE Medikament =" & MyString(Artik)

        la = New OleDbDataAdapter(SQL, mCnn)

        mCnn.Open()

        Dim DS As New DataSet


        Try
            la.Fill(DS, "Krankheitsbehandlung")
        Finally
            mCnn.Close()
        End Try

        Dim dt As DataTable = DS.Tables("Krankheitsbehandlung")   ' Tabellenobjekt dt erzeugen 
        BSArtikel.DataSource = dt
    End Sub
    ''' <summary>
    ''' Both the name and the Artikelgruppe value go through MyString, so the integer ArtiID is
    ''' compared as a quoted value in the query.
    ''' </summary>
    Sub Preis_aus_Artikelstamm_holen(Artik As String, ArtiID As Integer)
        SQL = "select * from Artikel  WHERE Artikelbezeichnung1=" & MyString(Artik) & " AND Artikelgruppe=" & MyString(ArtiID)

        la = New OleDbDataAdapter(SQL, mCnn)

        mCnn.Open()

        Dim DS As New DataSet
        Try
            la.Fill(DS, "Artikel")
        Finally
            mCnn.Close()
        End Try
        Dim dt As DataTable = DS.Tables("Artikel")   ' Tabellenobjekt dt erzeugen 
        BSArtikel.DataSource = dt
    End Sub
    Private Sub Bienenvoelker_aus_der_imkereiverwaltung_in_die_Mysql_uebertragen(modus As Boolean)

        Dim webNotizen As String

        Dim Volkname, Anzahl As String

        ' An unregistered installation leaves before any UI change. The index passed to
        ' sevLock_GetUserData is Val of the 40th character of Mystream (Mid$ counts from 1), and
        ' Val yields 0 for a non-digit character.
        If sevLock_IsRegistered() Then
            mKey = sevLock_GetUserData(Val(Mid$(Mystream, 40, 1)))
        Else
            Exit Sub
        End If

        ' When modus is True, the user must confirm the upload; answering No ends the method with
        ' nothing changed.
        If modus Then
            msg = Terms.GetTerm("nichtzurueck") & vbLf & Terms.GetTerm("uebernehmendateb") & " ? " & vbLf & vbLf & Terms.GetMessage("msgbestaetigen")
            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then Exit Sub
        End If

        ' These toolbar items stay disabled for the whole loop. Application.DoEvents below lets UI
        ' events run, and disabling them keeps them from being triggered mid-upload.
        TSImk1.Enabled = False
        TSHandyImport.Enabled = False
        ProgressBar1.Visible = True

        ' Placeholder maximum, used until the row count is known after the reload.
        ProgressBar1.Maximum = 1

        ' This call runs before Voelker_holen, so it always precedes the reload and the first
        ' request.
        Daten_in_der_MySQL_Datenbank_ändern("0", 0, "", 6)
        Voelker_holen()
        webNotizen = ""

        Dim Anzahl1 As Integer = BSVoelker.Count

        ProgressBar1.Maximum = Anzahl1
        ' With zero rows the For loop never runs, and the bar is hidden again at the end.
        If Anzahl1 > 0 Then ProgressBar1.Value = 1
        Dim i As Integer = 0
        ' Each pass reads BSVoelker.Current and calls MoveNext only at its end, so the cursor has
        ' to start at the first row.
        BSVoelker.MoveFirst()

        For i = 1 To Anzahl1
            Dim volkID, zuchtbuchNr, Vororts, StandID, Bemerkung As String
            Dim Paarung As String
            Dim drohnenbrutschnitt, trenngitter As String
            Dim honigaufsatz, rasse As String

            Dim koeniginwechsel, schlupftag As String

            Dim zeichenfarbe, zeichennummer, züchter, AbstammungMutter, AbstammungDrohn As String

            Dim ErsteEilage As String
            Dim brutwaben, honigwaben As String

            Dim WebReqNew As HttpWebRequest

            Dim gewicht As String
            Dim Sanftmut As String

            ' Convert.ToString turns DBNull into "". volkID, by contrast, is assigned without a
            ' Try, so a DBNull VolkID throws InvalidCastException out of the whole method.
            StandID = Convert.ToString(BSVoelker.Current("Standid"))
            Vororts = Convert.ToString(BSVoelker.Current("Stand"))
            volkID = BSVoelker.Current("VolkID")

            ' Every field below follows the same pattern: set a default, try the column read, and
            ' restore the default in the Catch. A missing column or a DBNull that cannot convert
            ' to String lands in the Catch; for example, a NULL "typ" sends beutentyp "4".
            Volkname = "?"
            Try
                Volkname = BSVoelker.Current("beutenkennung")
            Catch ex As Exception
                Volkname = "?"
            End Try
            Dim beutentyp As String = "4"
            Try
                beutentyp = BSVoelker.Current("typ")
            Catch ex As Exception
                beutentyp = "4"
            End Try
            Dim zargenzahl1 As String = "1"
            Try
                zargenzahl1 = BSVoelker.Current("zargenzahl")
            Catch ex As Exception
                zargenzahl1 = "1"
            End Try
            brutwaben = "0"
            Try
                brutwaben = BSVoelker.Current("brutwaben")
            Catch ex As Exception
                brutwaben = "0"
            End Try
            honigwaben = "0"
            Try
                honigwaben = BSVoelker.Current("honigwaben")
            Catch ex As Exception
                honigwaben = "0"
            End Try
            rasse = "?"
            Try
                rasse = BSVoelker.Current("rasse")
            Catch ex As Exception
                rasse = "?"
            End Try
            schlupftag = "0"

            Try
                schlupftag = BSVoelker.Current("Schlupftag")
            Catch ex As Exception
                schlupftag = "0"
            End Try
            ErsteEilage = "0"
            Try
                ErsteEilage = BSVoelker.Current("ErsteEilage")
            Catch ex As Exception
                ErsteEilage = "0"
            End Try
            zeichenfarbe = "0"
            Try
                zeichenfarbe = BSVoelker.Current("zeichenfarbe")
            Catch ex As Exception
                zeichenfarbe = "0"
            End Try
            zeichennummer = "0"
            Try
                zeichennummer = BSVoelker.Current("zeichennummer")

            Catch ex As Exception
                zeichennummer = "0"

            End Try
            züchter = "?"
            Try
                züchter = BSVoelker.Current("zuechter")
                ' A stored value of "" or " " is sent as "?", the same as an unreadable one.
                If züchter = "" Or züchter = " " Then züchter = "?"
            Catch ex As Exception
                züchter = "?"
            End Try
            AbstammungMutter = "?"
            Try
                AbstammungMutter = BSVoelker.Current("AbstammungMutter")

            Catch ex As Exception
                AbstammungMutter = "?"

            End Try
            AbstammungDrohn = "?"
            Try
                AbstammungDrohn = BSVoelker.Current("AbstammungDrohn")
            Catch ex As Exception
                AbstammungDrohn = "?"
            End Try
            Paarung = "4"
            Try
                Paarung = BSVoelker.Current("paarung")

            Catch ex As Exception
                Paarung = "4"
            End Try
            zuchtbuchNr = "00-000-00000-0000"
            Try
                ' Trim of a DBNull throws, so a NULL ZuchtbuchNr falls back to
                ' "00-000-00000-0000".
                zuchtbuchNr = Trim(BSVoelker.Current("ZuchtbuchNr"))
            Catch ex As Exception
                zuchtbuchNr = "00-000-00000-0000"
            End Try
            ' vbEmpty is the enumeration value 0, so concatenating it appends "0". For example,
            ' notes "Notiz" become "Notiz" & vbLf & "0", which matches the shape of the fallback
            ' "?" & vbLf & "0".
            Bemerkung = "?" & vbLf & 0
            Try
                Bemerkung = BSVoelker.Current("notizen") & vbLf & vbEmpty
            Catch ex As Exception
                Bemerkung = "?" & vbLf & 0
            End Try

            ' The OLE DB provider binds ? placeholders by position, not by name. The two
            ' AddWithValue calls must therefore stay in the order Volkid, then Jahr.
            SQL = "select Königinwechsel,Durchsicht,Drohnenbrutschnitt,Trenngitteram,Honigaufsatz from  Stocktermine Where Volkid=? AND Jahr=?"

            la = New OleDbDataAdapter(SQL, mCnn)
            la.SelectCommand.Parameters.AddWithValue("@Volkid", volkID)
            la.SelectCommand.Parameters.AddWithValue("@Jahr", CStr(GJahr))
            mCnn.Open()
            Dim DS As New DataSet
            Try
                la.Fill(DS, "Stocktermine")
            Finally
                mCnn.Close()
            End Try
            Dim DT As DataTable = DS.Tables("Stocktermine")
            ' Rebinding puts the cursor on the first returned row, so only that row's values are
            ' used. With no row, Current throws and the defaults apply.
            BSStocktermine.DataSource = DT


            drohnenbrutschnitt = "0"

            Try
                drohnenbrutschnitt = BSStocktermine.Current("Drohnenbrutschnitt")
            Catch ex As Exception

                drohnenbrutschnitt = "0"

            End Try
            ' A failed read leaves "0", while a blank stored value becomes "?". The same split
            ' applies to the three fields that follow.
            If drohnenbrutschnitt = " " Or drohnenbrutschnitt = "" Then drohnenbrutschnitt = "?"

            trenngitter = "0"

            Try
                trenngitter = BSStocktermine.Current("Trenngitteram")
            Catch ex As Exception

                trenngitter = "0"

            End Try
            If trenngitter = " " Or trenngitter = "" Then trenngitter = "?"

            koeniginwechsel = "?"
            Try
                koeniginwechsel = BSStocktermine.Current("Königinwechsel")
            Catch ex As Exception
                koeniginwechsel = "0"

            End Try
            If koeniginwechsel = " " Or koeniginwechsel = "" Then koeniginwechsel = "?"

            honigaufsatz = "0"

            Try
                honigaufsatz = BSStocktermine.Current("Honigaufsatz")
            Catch ex As Exception

                honigaufsatz = "0"
            End Try
            If honigaufsatz = " " Or honigaufsatz = "" Then honigaufsatz = "?"

            'Letzte Gewichte auslesen
            SQL = "select Gewicht from  Stockgewichte Where Volkid=" & volkID
            ' The weight query concatenates volkID unquoted. MoveLast then selects the last row in
            ' the order the query returned them.
            la = New OleDbDataAdapter(SQL, mCnn)
            mCnn.Open()
            Dim DS2 As New DataSet
            Try
                la.Fill(DS2, "Stockgewichte")
            Finally
                mCnn.Close()
            End Try
            Dim DT1 As DataTable = DS2.Tables("Stockgewichte")
            BSStockgewicht.DataSource = DT1
            BSStockgewicht.MoveLast()
            gewicht = "0"
            Try
                gewicht = BSStockgewicht.Current("gewicht")

            Catch ex As Exception
                gewicht = "0"

            End Try
            'Wegen letzten Wabensitz, schwarmneigung etc auslesen
            SQL = "select Sanftmut, Schwarmneigung,Volksstärke,Wabensitz from  Stockbeurteilung Where Volkid=" & volkID
            ' As with the weights, the last returned Stockbeurteilung row supplies Sanftmut,
            ' Schwarmneigung, Volksstärke and Wabensitz. With no rows, all four fall back to their
            ' defaults.
            la = New OleDbDataAdapter(SQL, mCnn)
            mCnn.Open()
            Dim DS1 As New DataSet
            Try
                la.Fill(DS1, "Stockbeurteilung")
            Finally
                mCnn.Close()
            End Try
            Dim DT2 As DataTable = DS1.Tables("Stockbeurteilung")
            BSBeurteilung.DataSource = DT2
            BSBeurteilung.MoveLast()
            Sanftmut = "0"
            Try
                Sanftmut = BSBeurteilung.Current("Sanftmut")
            Catch ex As Exception
                Sanftmut = "0"
            End Try
            Dim Schwarmneigung As String = "0"
            Try
                Schwarmneigung = BSBeurteilung.Current("Schwarmneigung")

            Catch ex As Exception
                Schwarmneigung = "0"
            End Try
            Dim Volksstärke As String = "0"
            Try
                Volksstärke = BSBeurteilung.Current("Volksstärke")
            Catch ex As Exception
                Volksstärke = "0"
            End Try
            ' The start value here is "", but a failed read gives "0".
            Dim Wabensitz As String = ""
            Try
                Wabensitz = BSBeurteilung.Current("Wabensitz")
            Catch ex As Exception
                Wabensitz = "0"
            End Try
            ' Today's date is formatted with DateTime.ToString under the current culture,
            ' including a midnight time part.
            Dim datum As DateTime = Date.Today
            Dim Varroadatum As String = datum.ToString

            ' honigraummenge is always "0" and is appended to the URL unescaped.
            Anzahl = "0" 'honigraummenge

            ' Values are escaped and joined into the query string. The service reads them by
            ' these parameter names, so renaming one breaks the upload for that field.
            webNotizen = WebstringMain & "app/create_new_hive.php?mKey=" & Uri.EscapeDataString(mKey) & "&volkID=" & Uri.EscapeDataString(volkID) & "&stand=" & Uri.EscapeDataString(Vororts) & "&standid=" & Uri.EscapeDataString(StandID) & "&beutenkennung=" & Uri.EscapeDataString(Volkname) &
                          "&beutentyp=" & Uri.EscapeDataString(beutentyp) & "&zargenzahl=" & Uri.EscapeDataString(zargenzahl1) &
                         "&brutwaben=" & Uri.EscapeDataString(brutwaben) & "&honigwaben=" & Uri.EscapeDataString(honigwaben) & "&mittelwand=" & "0" & "&wabeZu=" & "0" & "&wabeZu=" & "0" &
                          "&drohnenschnitt=" & Uri.EscapeDataString(drohnenbrutschnitt) & "&trenngitter=" & Uri.EscapeDataString(trenngitter) & "&honigraummenge=" & Anzahl & "&honigraumdatum=" & Uri.EscapeDataString(honigaufsatz) &
                          "&gewicht=" & Uri.EscapeDataString(gewicht) & "&rasse=" & Uri.EscapeDataString(rasse) &
                          "&schlupf=" & Uri.EscapeDataString(schlupftag) & "&eilage=" & Uri.EscapeDataString(ErsteEilage) & "&eingeweiselt=" & Uri.EscapeDataString(koeniginwechsel) & "&zeichenfarbe=" & Uri.EscapeDataString(zeichenfarbe) &
                         "&zeichennr=" & Uri.EscapeDataString(zeichennummer) & "&zuechter=" & Uri.EscapeDataString(züchter) & "&abstammungM=" & Uri.EscapeDataString(AbstammungMutter) & "&abstammungD=" & Uri.EscapeDataString(AbstammungDrohn) &
                         "&paarung=" & Uri.EscapeDataString(Paarung) & "&zuchtbuchnr=" & Uri.EscapeDataString(zuchtbuchNr) & "&sanftmut=" & Uri.EscapeDataString(Sanftmut) & "&schwarm=" & Uri.EscapeDataString(Schwarmneigung) & "&volksstaerke=" & Uri.EscapeDataString(Volksstärke) &
                         "&wabensitz=" & Uri.EscapeDataString(Wabensitz) & "&varroadatum=" & Uri.EscapeDataString(Varroadatum) & "&bemerkung=" & Uri.EscapeDataString(Bemerkung)

            ' The full URL, built on WebstringMain, becomes a GET-style HttpWebRequest. One
            ' request is sent for each row of BSVoelker.
            WebReqNew = DirectCast(WebRequest.Create(webNotizen), HttpWebRequest)

            ' reqState carries the request as the asynchronous state object handed to
            ' RespCallback.
            Dim reqState As RequestState = New RequestState
            reqState.request = WebReqNew

            Dim webrequest1 As WebRequest_BeginGetResponse = New WebRequest_BeginGetResponse

            ' Reset before each request, or only the first request waits.
            allDone.Reset()
            ' BeginGetResponse returns immediately. RespCallback runs when the response arrives
            ' and receives reqState.
            Dim result As IAsyncResult =
            DirectCast(WebReqNew.BeginGetResponse(New AsyncCallback(AddressOf RespCallback), reqState), _
                       IAsyncResult)

            ' TimeoutCallback runs once: either when the async handle is signalled, or after 5000
            ' ms, receiving WebReqNew as its state. executeOnlyOnce=True unregisters the wait
            ' after that single call.
            ThreadPool.RegisterWaitForSingleObject(result.AsyncWaitHandle, New WaitOrTimerCallback(AddressOf TimeoutCallback), WebReqNew, 5000, True)

            ' Blocks this thread until allDone is signalled, so hives go out one at a time and the
            ' cursor is not moved while a request is pending.
            ' Mono completes the request through this (UI) thread's message loop, so it is pumped while waiting.
            Do Until allDone.WaitOne(50)
                Application.DoEvents()
            Loop


            ' The cursor advances only after allDone has been set, so each request reads the row
            ' it was built from.
            BSVoelker.MoveNext()

            ' i runs from 1 to Anzahl1, so the bar reaches its maximum on the last row.
            ProgressBar1.Value = i

        Next


        ' Restores the UI once every row has been sent. An exception earlier in the loop skips
        ' these lines and leaves the toolbar items disabled.
        ProgressBar1.Visible = False

        TSImk1.Enabled = True
        TSHandyImport.Enabled = True
    End Sub

    Private Sub txtSchleudersorte_TextChanged(sender As Object, e As System.EventArgs) Handles txtSchleudersorte.TextChanged
        ' Assigning Text raises TextChanged again. The second pass finds nothing left to trim, and
        ' assigning an unchanged value raises no further event, so the recursion stops there.
        txtSchleudersorte.Text = LTrim(txtSchleudersorte.Text)
    End Sub

    ''' <summary>
    ''' Runs the three imports in order: honey, then feed, then medication. Each export button is
    ''' enabled only after its import call has returned.
    ''' </summary>
    Private Sub btnSortenÄndern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSortenÄndern.Click


        Honigsorten_importieren_aus_der_MYSQL(mKey)

        btnHonigsortenExport.Enabled = True

        Futtersorten_importieren_aus_der_MYSQL(mKey)

        btnFuttersortenExport.Enabled = True

        Medikamente_importieren_aus_der_MYSQL(mKey)

        btnMedikamenteExport.Enabled = True

    End Sub
    ''' <summary>
    ''' Sets MODUS to "Stände", places and sizes the stand group, and hides the other two groups
    ''' before Standdaten_anzeigen fills it.
    ''' </summary>
    Private Sub Standdaten_einlesen()
        MODUS = "Stände"
        GroupStände.Left = 10
        GroupStände.Top = 80
        GroupStände.Height = 600
        GroupStände.Width = 985

        GroupStände.Visible = True
        GroupVölker.Visible = False
        GroupUser.Visible = False

        btnStaendeExportieren.Visible = True
        btnStaendeImportieren.Visible = True
        Standdaten_anzeigen()

    End Sub

    ''' <summary>
    ''' Looks up the Stand row whose Adresse1 equals the trimmed name. Any failure, including no
    ''' matching row (Current then throws), is caught: mCnn is closed and txtStand and txtStandID
    ''' keep their previous text.
    ''' </summary>
    Private Sub Stand_laden_nach_Standnamen(standi As String)

        Try

            Dim STANDNAME As String = Trim(standi)

            SQL = "select * from Stand WHERE Adresse1 =" & MyString(STANDNAME)

            la = New OleDbDataAdapter(SQL, mCnnStr)

            mCnn.Open()

            Dim ds As New DataSet

            la.Fill(ds, "Stand")
            mCnn.Close()
            Dim DT As DataTable = ds.Tables("Stand")
            BSStandsuche.DataSource = DT


            ' The first matching row wins if several stands share the same Adresse1.
            txtStand.Text = BSStandsuche.Current("Adresse1")
            txtStandID.Text = BSStandsuche.Current("StandID")


        Catch ex As Exception
            mCnn.Close()

        End Try
        ' These Debug.Print calls run whether or not the lookup succeeded.
        Debug.Print(txtStand.Text)
        Debug.Print(txtStandID.Text)

    End Sub

    ''' <summary>
    ''' Starts the stand import using the key mKey, which the upload routine sets after the
    ''' registration check.
    ''' </summary>
    Private Sub btnStaendeImportieren_Click(sender As System.Object, e As System.EventArgs) Handles btnStaendeImportieren.Click
        Staende_importieren_aus_der_MYSQL(mKey)
    End Sub

    ''' <summary>
    ''' Starts the stand export, which takes no arguments here.
    ''' </summary>
    Private Sub btnStaendeExportieren_Click(sender As System.Object, e As System.EventArgs) Handles btnStaendeExportieren.Click
        Standdaten_in_MySQL_exportieren()
    End Sub
End Class
