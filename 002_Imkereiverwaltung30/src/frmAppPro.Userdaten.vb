Imports System.Net
Imports System.Data.OleDb
Imports System.IO
Imports System.Threading
Imports System.Globalization
Partial Public Class frmAppPro
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' One handler serves ten toolbar items and dispatches on the clicked item's Name, read
    ''' late-bound from sender. Any item not listed in the Select Case does nothing. The Delete
    ''' button (TSCancel) acts on whatever view MODUS currently names.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSVoelker.Click, TSStand.Click, TSUser.Click, TSHelp.Click, TSHandyImport.Click, TSHandyExport.Click, TSExit.Click, TSCancel.Click, TSImk1.Click


        Select Case sender.name

            Case "TSUser"

                ' The User view is set up in two steps: the menu is configured for "User" first,
                ' then Userdaten_einlesen loads the data and sets MODUS to "User".
                Menue_einrichten("User")
                Userdaten_einlesen()

            Case "TSStand"

                Menue_einrichten("Stände")
                Standdaten_einlesen()

            Case "TSVoelker"

                Menue_einrichten("Völker")

            Case "TSNeu"

                Voelker_Neu_anlegen()

            Case "TSCancel"

                ' MODUS decides what Delete removes. In User mode the server-side user data is
                ' deleted and the view reloaded, and in Völker mode colonies are deleted. In any
                ' other mode, such as "Stände", the click does nothing.
                Select Case MODUS
                    Case "User"
                        Userdaten_in_MySQL_loeschen()
                        Userdaten_einlesen()
                    Case "Völker"

                        Voelker_loeschen()
                End Select

            Case "TSHandyImport"
                ' The query group is hidden and Export is disabled before the import starts.
                ' DoEvents lets the form repaint these changes before the import blocks the UI
                ' thread.
                GroupVoelkerAbfrage.Visible = False
                TSHandyExport.Enabled = False
                My.Application.DoEvents()
                Voelkerdaten_einlesen()

            Case "TSHandyExport"
                TSHandyImport.Enabled = False
                GroupVoelkerAbfrage.Visible = True
                My.Application.DoEvents()
                ' Export shows the colony query group and disables Import so both transfers cannot
                ' run together. The argument True is passed straight to the transfer routine.
                Bienenvoelker_aus_der_imkereiverwaltung_in_die_Mysql_uebertragen(True)

            Case "TSHelp"

                Hilfe_aufrufen()

            Case "TSImk1"
                My.Application.DoEvents()
                GroupVoelkerAbfrage.Visible = True
                ' The colony query group is placed at the form's top-left corner so it sits over
                ' the other groups while visible.
                GroupVoelkerAbfrage.Top = 1
                GroupVoelkerAbfrage.Left = 7
            Case "TSExit"

                ' Close is followed by an explicit Dispose so the form's resources are released at
                ' once.
                Close()
                Dispose()
        End Select

    End Sub

    ''' <summary>
    ''' Loads the Einstellungen table through an OleDb adapter built from mCnnStr and binds it to
    ''' BSEinstellungen. Controls bound to that source then show the settings.
    ''' </summary>
    Sub Einstellungen_laden()
        SQL = "select * from Einstellungen "

        la = New OleDbDataAdapter(SQL, mCnnStr)

        mCnn.Open()
        Dim DS As New DataSet()
        Dim DT As DataTable

        Try
            la.Fill(DS, "Einstellungen")
        Finally
            mCnn.Close()
        End Try

        DT = DS.Tables("Einstellungen")

        BSEinstellungen.DataSource = DT

    End Sub


    ''' <summary>
    ''' Each action button follows the same pattern: pump messages, run the booking, then disable
    ''' its group so the same entry cannot be posted twice.
    ''' </summary>
    Private Sub BtnVerkauf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVerkauf.Click
        My.Application.DoEvents()
        Kasse_einbuchen()
        GroupVerkauf.Enabled = False
    End Sub

    Private Sub BtnFutter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFutter.Click
        My.Application.DoEvents()
        Futter_verteilen_in_die_Voelker()
        GroupFutter.Enabled = False
    End Sub


    Private Sub BtnVarroa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVarroa.Click
        My.Application.DoEvents()
        Varroa_verteilen_in_die_Voelker()
        GroupVarroa.Enabled = False
    End Sub

    ''' <summary>
    ''' Builds each toolbar tooltip from the shared ToolInfo prefix plus localized terms, ending in
    ''' a line feed and a space. The visible captions come from the same GetTerm lookup, so language
    ''' changes only touch the term tables.
    ''' </summary>
    Private Sub Set_Toolbar_Tooltipps()

        TSUser.ToolTipText = modVariablen.ToolInfo + GetTerm("Import") + " - " + GetTerm("Export") + " - " + GetTerm("user") + vbLf + " "
        TSUser.Text = GetTerm("user")
        TSStand.ToolTipText = modVariablen.ToolInfo + GetTerm("Import") + " - " + GetTerm("Export") + " - " + GetTerm("bienenstand") + vbLf + " "
        TSStand.Text = GetTerm("bienenstand")
        TSVoelker.ToolTipText = modVariablen.ToolInfo + GetTerm("Import") + " - " + GetTerm("Export") + " - " + GetTerm("bienenvolk") + vbLf + " "
        TSVoelker.Text = GetTerm("bienenvölker")
        TSHandyExport.ToolTipText = modVariablen.ToolInfo + GetTerm("Export") + " - " + GetTerm("bienenvolk") + vbLf + " "
        TSHandyExport.Text = GetTerm("Export")
        TSImk1.ToolTipText = modVariablen.ToolInfo + GetTerm("bienenvölker") + " - " + GetTerm("uebernehmen") + vbLf + " "
        TSImk1.Text = GetTerm("bienenvölker")
        TSHandyImport.ToolTipText = modVariablen.ToolInfo + GetTerm("Import") + " - " + GetTerm("bienenvolk") + vbLf + " "
        TSHandyImport.Text = GetTerm("Import")
        TSNeu.ToolTipText = modVariablen.ToolInfo + GetTerm("Neu") + " " + GetTerm("bienenvolk") + vbLf + " "
        TSNeu.Text = GetTerm("bienenvolk") + GetTerm("Neu")
        TSCancel.ToolTipText = modVariablen.ToolInfo + GetTerm("tippcancel") + vbLf + " "
        TSCancel.Text = GetTerm("delete")
        TSHelp.ToolTipText = modVariablen.ToolInfo + GetTerm("tipphelp") + vbLf + " "
        TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = modVariablen.ToolInfo + GetTerm("tippExit") + vbLf + " "
        TSExit.Text = GetTerm("exit")

        chkVoelkerVarroa.Text = GetTerm("varroabehandlung") + " - " + GetTerm("uebernehmen")
        chkVoelkerFutter.Text = GetTerm("futter") + " - " + GetTerm("uebernehmen")
        chkVoelkerHonig.Text = GetTerm("honig") + " - " + GetTerm("uebernehmen")

        btnSave.Text = GetTerm("save")
        btnSortenÄndern.Text = GetTerm("export") + vbLf + GetTerm("sorte")
    End Sub

    ''' <summary>
    ''' Localizes labels, group captions and tooltips. Several labels copy the text of another label
    ''' instead of looking it up again, so the source labels must be set first. For example,
    ''' lblVerkaufMenge feeds three quantity labels and lblFutterDatum feeds two date labels.
    ''' </summary>
    Private Sub Set_Labels()

        chkSchleuderung.Text = GetTerm("honigschleudern") + " " + GetTerm("erstellen")
        chkFutter.Text = GetMessage("msgfutterverteilen")
        chkVarroa.Text = GetMessage("msgbehandlungverteilen")

        lblVerkaufSorte.Text = GetTerm("Sorte")
        lblVerkaufMenge.Text = GetTerm("menge")
        lblVerkaufPreis.Text = GetTerm("preis")
        lblVarroaMenge.Text = lblVerkaufMenge.Text
        lblFuttermenge.Text = lblVerkaufMenge.Text
        lblSchlMenge.Text = lblVerkaufMenge.Text
        lblSchlSorte.Text = GetTerm("honigsorte")
        lblFutterSorte.Text = GetTerm("futtersorte")
        lblFutterDatum.Text = GetTerm("datum")
        lblFutterArt.Text = GetTerm("festesfutter") + "/" + GetTerm("flüssig")
        lblSchlDatum.Text = lblFutterDatum.Text
        lblVarroaDatum.Text = lblFutterDatum.Text
        lblVarroaBehandlung.Text = GetTerm("behandlungsart")

        GroupUser.Text = GetTerm("user")
        GroupFutter.Text = GetTerm("futter")
        GroupSchleuderung.Text = GetTerm("honigschleudern")
        GroupStand.Text = GetTerm("bienenstand")
        GroupVarroa.Text = GetTerm("varroa")
        GroupVerkauf.Text = GetTerm("einnahmeausgabe") + " " + GetTerm("hinweis")
        GroupVölker.Text = GetTerm("bienenvölker")
        GroupVoelkerAbfrage.Text = GetTerm("bienenvölker")

        btnFuttersortenExport.Text = GetTerm("futtersorte") + " - " + GetTerm("Export")
        btnHonigsortenExport.Text = GetTerm("honigsorte") + " - " + GetTerm("Export")
        btnMedikamenteExport.Text = GetTerm("medikament") + " - " + GetTerm("Export")

        ' chkFutter, chkVarroa and chkHonig share one tooltip text, which relates the average to
        ' production colonies.
        Dim ToolTipfutter As String = GetTerm("durchschnitt") + "  = " + GetTerm("wirtschaftsvolk")
        ToolTip1.SetToolTip(chkFutter, ToolTipfutter)
        ToolTip1.SetToolTip(chkVarroa, ToolTipfutter)
        ToolTip1.SetToolTip(chkHonig, ToolTipfutter)


    End Sub

    ''' <summary>
    ''' Switches the form to the User view. It fills the stand and sort combos, shows only the user
    ''' group, then imports the server data for mKey and recounts the production colonies.
    ''' </summary>
    Private Sub Userdaten_einlesen()

        ' MODUS must be "User" so that a later Delete click runs the user-deletion branch.
        MODUS = "User"

        Combo_Stand_einlesen()
        Combo_Honigsorten_einlesen()
        Combo_Futtersorten_einlesen()
        Combo_Medikamente_einlesen()

        GroupUser.Visible = True
        GroupStände.Visible = False
        GroupVölker.Visible = False

        GroupUser.Left = 10
        GroupUser.Top = 80

        GroupUser.Height = 600
        GroupUser.Width = 985

        ' The import fills the text boxes, and the colony count afterwards sets WiVölker for the
        ' distribution routines.
        Userdaten_importieren_aus_der_MYSQL(mKey)

        TSCancel.Visible = True

        Wirtschaftsvölker_ermitteln_zum_verteilen_in_die_Voelker()

    End Sub

    ''' <summary>
    ''' Fetches the app user's records for mKey as one delimited text response and splits it on
    ''' separators. It reads the result in blocks of 19 fields, one block per stand record. Each
    ''' block becomes a row in mDTStand and is also written into the entry text boxes, so after the
    ''' loop the boxes show the last record. The table is then bound to BSUDaten.
    ''' </summary>
    Private Sub Userdaten_importieren_aus_der_MYSQL(ByVal mKey As String)

        Dim eAnzahl, i As Integer
        Dim response As System.Net.WebResponse
        Dim reader As StreamReader
        Dim respStream As Stream
        Dim WebReq As System.Net.WebRequest
        Dim responseFromServer, result As String


        My.Application.DoEvents()

        ' Setting the thread culture to de-DE affects later conversions on this thread. For
        ' example, CSng in Schleuderung_anlegen then reads "12,5" as 12.5.
        Dim ci As CultureInfo = New CultureInfo("de-DE")
        Thread.CurrentThread.CurrentCulture = ci


        ' The request is synchronous on the UI thread, so the form stays unresponsive until the
        ' server answers or GetResponse throws.
        WebReq = System.Net.WebRequest.Create(WebstringMain + "app/get_userdaten_me.php?mKey=" + mKey)

        WebReq.Credentials = System.Net.CredentialCache.DefaultCredentials

        response = WebReq.GetResponse()

        respStream = response.GetResponseStream()
        reader = New StreamReader(respStream)

        result = reader.ReadToEnd

        responseFromServer = result.ToString

        response.Close()

        ' Empty entries are dropped by the split, so every field must come back non-empty to keep
        ' the 19-field blocks aligned.
        Dim DB() As String = responseFromServer.Split(separators, StringSplitOptions.RemoveEmptyEntries)
        ' eAnzahl is the last index. With 38 fields it is 37, and the loop visits i = 0 and i =
        ' 19.
        eAnzahl = DB.Length - 1


        mDTStand = New DataTable()
        mDTStand.Columns.Add("standid", GetType(String))
        mDTStand.Columns.Add("stand", GetType(String))
        mDTStand.Columns.Add("verkaufsmenge", GetType(String))
        mDTStand.Columns.Add("verkaufssorte", GetType(String))
        mDTStand.Columns.Add("verkaufspreis", GetType(String))
        mDTStand.Columns.Add("schleuderdatum", GetType(String))
        mDTStand.Columns.Add("schleudersorteid", GetType(String))
        mDTStand.Columns.Add("schleudersorte", GetType(String))
        mDTStand.Columns.Add("schleudermenge", GetType(String))
        mDTStand.Columns.Add("futterdatum", GetType(String))
        mDTStand.Columns.Add("futtermenge", GetType(String))
        mDTStand.Columns.Add("futtersorteid", GetType(String))
        mDTStand.Columns.Add("futtersorte", GetType(String))
        mDTStand.Columns.Add("futterart", GetType(String))

        mDTStand.Columns.Add("medikamentdatum", GetType(String))
        mDTStand.Columns.Add("medikament", GetType(String))
        mDTStand.Columns.Add("medikamentid", GetType(String))
        mDTStand.Columns.Add("medikamentmengeml", GetType(String))
        mDTStand.Columns.Add("varroabehandlung", GetType(String))



        ' If the last block has fewer than 19 fields, reading DB(i + k) throws inside the Try. A
        ' warning is shown, that block adds no row, and the loop goes on.
        For i = 0 To eAnzahl Step 19

            Try
                DR = mDTStand.NewRow()

                Stand = DB(i)

                ' A missing or zero stand id defaults to "1". The id is also stored in the shared
                ' StandID field and in txtStandID, which Standbesuch_speichern reads later.
                If Stand = "" Or Stand = " " Or Stand = "null" Or Stand = "0" Then
                    Stand = "1"
                End If

                StandID = Stand

                DR("standid") = StandID
                txtStandID.Text = StandID


                ' Apiari is a shared field. After the loop it holds the last stand name, which
                ' Schleuderung_anlegen writes into the Stand column.
                Apiari = Trim(DB(i + 1))

                If Apiari = "" Or Apiari = " " Or Apiari = "null" Then
                    Apiari = "?"
                End If

                DR("stand") = Apiari
                txtStand.Text = Apiari

                ' Each stand name is passed to Stand_laden_nach_Standnamen as soon as it is read,
                ' before the remaining fields of the block are parsed.
                Stand_laden_nach_Standnamen(Apiari)


                ' Sales quantity, sort and price default to "0" when missing or "null". The other
                ' fields are only trimmed and kept as sent.
                Dim Verkaufsmenge As String = DB(i + 2)

                If Verkaufsmenge = "" Or Verkaufsmenge = " " Or Verkaufsmenge = "null" Then
                    Verkaufsmenge = "0"
                End If

                Verkaufsmenge = Trim(Verkaufsmenge)

                DR("verkaufsmenge") = Verkaufsmenge
                txtverkaufMenge.Text = Verkaufsmenge

                Dim Verkaufsorte As String = DB(i + 3)

                If Verkaufsorte = "" Or Verkaufsorte = " " Or Verkaufsorte = "null" Then
                    Verkaufsorte = "0"
                End If

                Verkaufsorte = Trim(Verkaufsorte)

                DR("verkaufssorte") = Verkaufsorte
                txtverkaufSorte.Text = Verkaufsorte

                Dim Verkaufpreis As String = DB(i + 4)

                If Verkaufpreis = "" Or Verkaufpreis = " " Or Verkaufpreis = "  " Or Verkaufpreis = "null" Then
                    Verkaufpreis = "0"
                End If

                Verkaufpreis = Trim(Verkaufpreis)

                DR("verkaufspreis") = Verkaufpreis
                txtverkaufPreis.Text = Verkaufpreis


                Dim Schleuderdatum As String = DB(i + 5)
                Schleuderdatum = Trim(Schleuderdatum)

                DR("schleuderdatum") = Schleuderdatum

                txtSchleuderungDatum.Text = Schleuderdatum

                Dim Schleudersorteid As String = DB(i + 6)
                Schleudersorteid = Trim(Schleudersorteid)

                DR("schleudersorteid") = Schleudersorteid

                Dim Schleudersorte As String = DB(i + 7)
                Schleudersorte = Trim(Schleudersorte)

                DR("schleudersorte") = Schleudersorte
                txtSchleudersorte.Text = Schleudersorte

                Dim Schleudermenge As String = DB(i + 8)
                Schleudermenge = Trim(Schleudermenge)

                DR("schleudermenge") = Schleudermenge
                txtSchleuderungMenge.Text = Schleudermenge

                Dim futterdatum As String = DB(i + 9)
                futterdatum = Trim(futterdatum)

                DR("futterdatum") = futterdatum

                txtFutterDatum.Text = futterdatum

                Dim futtermenge As String = DB(i + 10)
                futtermenge = Trim(futtermenge)

                DR("futtermenge") = futtermenge
                txtFuttermenge.Text = futtermenge

                Dim futtersorteid As String = DB(i + 11)
                futtersorteid = Trim(futtersorteid)
                futtersorteid = Trim(futtersorteid)

                DR("futtersorteid") = futtersorteid

                Dim futtersorte As String = DB(i + 12)
                futtersorte = Trim(futtersorte)

                DR("futtersorte") = futtersorte
                txtFuttersorte.Text = futtersorte

                Dim futterart As String = DB(i + 13)
                futterart = Trim(futterart)

                DR("futterart") = futterart
                txtFutterart.Text = futterart


                ' The first character of the feed type picks the label: "s" gives "Fest" and "l"
                ' gives "Flüssig". Any other value leaves lblFutterArt2 as it was.
                Select Case Mid(txtFutterart.Text, 1, 1)

                    Case "s"

                        lblFutterArt2.Text = "Fest"

                    Case "l"
                        lblFutterArt2.Text = "Flüssig"

                End Select

                Dim Varroadatum As String = DB(i + 14)
                Varroadatum = Trim(Varroadatum)

                DR("medikamentdatum") = Varroadatum

                txtVarroaDatum.Text = Varroadatum

                Dim Varroamed As String = DB(i + 15)
                Varroamed = Trim(Varroamed)

                DR("medikament") = Varroamed
                txtVarroaMedikament.Text = Varroamed

                Dim VarroamedID As String = DB(i + 16)
                VarroamedID = Trim(VarroamedID)

                DR("medikamentid") = VarroamedID
                txtVarroaMedikament.Text = Varroamed

                Dim Varroamenge As String = DB(i + 17)
                Varroamenge = Trim(Varroamenge)

                DR("medikamentmengeml") = Varroamenge
                txtVarroamenge.Text = Varroamenge


                Dim Varroabehandlung As String = DB(i + 18)
                Varroabehandlung = Trim(Varroabehandlung)

                DR("varroabehandlung") = Varroabehandlung
                txtVarroaBehandlung.Text = Varroabehandlung

                mDTStand.Rows.Add(DR)
                ' AcceptChanges marks each added row as unchanged, so the table holds no pending
                ' inserts.
                mDTStand.AcceptChanges()


            Catch ex As Exception
                MessageBox.Show(ex.Message, GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try

        Next

        BSUDaten.DataSource = mDTStand
    End Sub


    ''' <summary>
    ''' Asks for confirmation, then calls the server script for mKey without blocking on the
    ''' response directly. A thread-pool wait registers TimeoutCallback for 5000 ms, with the
    ''' request as its state.
    ''' </summary>
    Private Sub Userdaten_in_MySQL_loeschen()

        msgTopp = GetTerm("achtung")
        msg = GetTerm("tippCancel") + " App - User  " + lblmKeyName.Text + vbLf + GetMessage("msgbestaetigen")

        ' Answering No leaves before any request is built.
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then Exit Sub

        ' Declare a HttpWebRequest.  This object is used to send a webrequest to a  
        ' particular resource.
        Dim sURL As String = ""

        sURL = WebstringMain + "app/go_userdaten_new.php?mKey=" + mKey

        Dim request As System.Net.HttpWebRequest
        request = CType(WebRequest.Create(sURL), HttpWebRequest)

        ' Create an instance of the RequestState and assign the request
        ' object to its request field.  
        Dim myRequestState As New RequestState()
        myRequestState.request = request

        Dim myWebRequest1 As New WebRequest_BeginGetResponse()

        ' Start the Asynchronous 'BeginGetResponse' method of the 'WebRequest' object.
        ' Reset before each request, or only the first request waits.
        allDone.Reset()
        ' The request state carries the request to RespCallback.
        Dim result As IAsyncResult = DirectCast(request.BeginGetResponse(AddressOf RespCallback, myRequestState), IAsyncResult)

        'setup a timeout so it doesn't wait forever

        ThreadPool.RegisterWaitForSingleObject(result.AsyncWaitHandle, AddressOf TimeoutCallback, request, 5000, True)

        ' Mono completes the request through this (UI) thread's message loop, so it is pumped while waiting.
        Do Until allDone.WaitOne(50)
            ' The loop polls allDone every 50 ms and pumps messages between polls. The method
            ' returns only once allDone is signalled.
            Application.DoEvents()
        Loop

    End Sub

    ''' <summary>
    ''' Books the sale into Kasse only when chkKasse is checked. The row gets a fresh MyNewID from
    ''' Make_My_New_Id, uses the current Year and Dates, and records the sale price as income, with
    ''' expense and VAT fixed at "0".
    ''' </summary>
    Private Sub Kasse_einbuchen()

        If chkKasse.CheckState = CheckState.Checked Then
            Make_My_New_Id()
        Else
            Exit Sub
        End If

        SQL = "INSERT INTO Kasse(ID,Jahr,Bezeichnung,Konto,Buchtext,Beleg,Datum,Einnahmebetrag,Ausgabebetrag,Mwst) VALUES ('" _
                    & MyNewID & "', '" _
                    & Year + "', '" _
                    & Hochkomma(ComboBoxKonto.Text) + "', '" _
                    & Hochkomma(txtKonto.Text) + "', '" _
                    & Hochkomma(txtverkaufSorte.Text) + "', '" _
                    & Hochkomma("App") + "', '" _
                    & Dates + "', '" _
                    & Hochkomma(txtverkaufPreis.Text) + "', '" _
                    & "0" + "', '" _
                    & "0" + "')"

        ' Text fields pass through Hochkomma before they are placed between the single quotes of
        ' the statement.
        execNQuery(SQL)

    End Sub


    ''' <summary>
    ''' Records an extraction only when chkSchleuderung is checked, with two inserts. The first is a
    ''' Schleuderung row, and the second is a Lager row that books the same Kg as a stock receipt.
    ''' Each insert gets its own ID from Make_My_New_Id.
    ''' </summary>
    Private Sub Schleuderung_anlegen()

        Dim Charge As String
        Dim Artikelnummer As String
        Dim LagerBuchtxt As String
        Dim Kg As Single

        If chkSchleuderung.CheckState = CheckState.Checked Then
            Make_My_New_Id()
        Else
            Exit Sub
        End If

        ' The sort name is cut to its first 35 characters before being used as Bezeichnung in both
        ' tables.
        Dim Bezeichnung As String = Trim(Hochkomma(Mid(txtSchleudersorte.Text, 1, 35)))

        Try
            txtSchleuderungMenge.Text = Trim(txtSchleuderungMenge.Text)
            ' A non-numeric quantity aborts before any insert. Re-enabling GroupSchleuderung,
            ' which the click handler disabled, lets the user correct the value and try again.
            Kg = CSng(txtSchleuderungMenge.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            GroupSchleuderung.Enabled = True
            Exit Sub
        End Try

        ' Charge "1" is written into the Artikelgruppe column of the Lager row.
        Charge = "1"

        Artikelnummer = Hochkomma(txtArtikelnummer.Text)

        ' zwischengelagerte honigschleudern herausfiltern beim honig verteilen
        LagerBuchtxt = Hochkomma(GetTerm("honigschleudern") + "-App")

        ' Kg is joined with &, so it is formatted with the thread culture. Under de-DE, 12.5 is
        ' written as "12,5".
        SQL = "INSERT INTO Schleuderung (ID,Datum,Jahr,Stand,Artikelnummer,Sorte,Charge,Kg,Prozent,Name,Stunden) VALUES ('" _
                    & MyNewID & "', '" _
                    & Dates + "', '" _
                    & Year + "', '" _
                    & Hochkomma(Apiari) + "', '" _
                    & Artikelnummer + "', '" _
                    & Bezeichnung + "', '" _
                    & Year + "', '" _
                    & Kg & "', '" _
                    & "0" + "', '" _
                    & "App" + "', '" _
                    & "0" + "')"

        execNQuery(SQL)


        ' A second ID is requested so the Lager row does not reuse the Schleuderung row's ID.
        Make_My_New_Id()

        SQL = "INSERT INTO Lager (ID,Artikelgruppe,Artikelnummer,Bezeichnung,Buchtext,Zugang,Abgang,Datum) VALUES ('" _
        & MyNewID & "', '" _
        & Charge + "', '" _
        & Artikelnummer + "', '" _
        & Bezeichnung + "', '" _
        & LagerBuchtxt + "', '" _
        & Kg & "', '" _
        & "0" + "', '" _
        & Dates + "')"

        execNQuery(SQL)

    End Sub


    Private Sub BtnStandbesuch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStandbesuch.Click
        My.Application.DoEvents()
        ' The stand group is disabled before saving, which blocks a second click while the insert
        ' runs.
        GroupStand.Enabled = False
        Standbesuch_speichern()
    End Sub

    ''' <summary>
    ''' Inserts a Standbesuch row when chkStandbesuch is checked. The row uses the stand id
    ''' currently in txtStandID, which the user-data import filled from the last record.
    ''' </summary>
    Private Sub Standbesuch_speichern()

        If chkStandbesuch.CheckState = CheckState.Checked Then
            Make_My_New_Id()
        Else
            Exit Sub
        End If

        ' MerkID keeps the ID of this visit after MyNewID is overwritten by later inserts.
        MerkID = MyNewID

        StandID = txtStandID.Text

        SQL = "INSERT INTO Standbesuch(ID,Datum,StandID) VALUES ('" _
        & MyNewID & "', '" _
        & Dates & "', '" _
        & Hochkomma(StandID) & "')"

        execNQuery(SQL)

    End Sub

    ''' <summary>
    ''' Honig_verteilen_in_die_Voelker runs after Schleuderung_anlegen in every case, even when that
    ''' method exits early because its box is unchecked or the quantity is invalid.
    ''' </summary>
    Private Sub BtnSchleuderung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSchleuderung.Click
        My.Application.DoEvents()
        GroupSchleuderung.Enabled = False
        Schleuderung_anlegen()
        Honig_verteilen_in_die_Voelker()

    End Sub

    ''' <summary>
    ''' Counts the production colonies into the shared WiVölker field, which is reset first so
    ''' repeated calls do not add up. It walks BSVoelker from the first record by moving its current
    ''' position, so the binding source is left at the end rather than where it was.
    ''' </summary>
    Private Sub Wirtschaftsvölker_ermitteln_zum_verteilen_in_die_Voelker()

        WiVölker = 0


        Dim ArrV As Int32
        Dim Beginn As Short

        Voelker_holen()

        Dim T As Int32
        Dim intA As Integer

        ArrV = BSVoelker.Count()

        BSVoelker.MoveFirst()

        ' The loop runs once per record counted before it starts. With no colonies, ArrV is 0 and
        ' WiVölker stays 0.
        For Beginn = 1 To ArrV

            Dim mView As Object = CType(BSVoelker.Current, Object)
            intA = mView("Typ")
            T = intA


            ' For an Integer, Nothing equals 0, so a Typ of 0 is counted as type 4. Example: types
            ' 4, 0 and 2 give WiVölker = 2.
            If T = Nothing Then T = 4

            Select Case T

                Case 4 'Wirtschaftsvölker

                    WiVölker = WiVölker + 1

            End Select
            BSVoelker.MoveNext()

        Next


    End Sub

    Private Sub chkHonig_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHonig.CheckedChanged
        ' Both check boxes share this rule, so the button shows while either box is checked,
        ' whichever one changed last.
        BtnSchleuderung.Visible = chkHonig.CheckState = CheckState.Checked Or chkSchleuderung.CheckState = CheckState.Checked
    End Sub

    Private Sub chkSchleuderung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSchleuderung.CheckedChanged
        BtnSchleuderung.Visible = chkHonig.CheckState = CheckState.Checked Or chkSchleuderung.CheckState = CheckState.Checked
    End Sub


End Class
