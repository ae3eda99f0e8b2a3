Imports System.IO
Imports System.Reflection
Imports Imkereiverwaltung_3._0

''' <summary>
''' Lizenz, Bestellung und Programm-Update, Abgleich mit der Imker-App, gegen den Stand-in des
''' Herstellerservers, in dem .ci/run die Tests startet (stubs/server/start.sh; MAKER_DATA, MAKER_UPDATE).
''' </summary>
Public Class LizenzAppTests

    ''' <summary>
    ''' The directory where the server writes its log, its mail files and the text files it
    ''' receives. The asserts read them from here.
    ''' </summary>
    Private Shared ReadOnly Daten As String = Environment.GetEnvironmentVariable("MAKER_DATA")
    ''' <summary>
    ''' The directory whose files the server offers as the update. Tests write the version and
    ''' update files here.
    ''' </summary>
    Private Shared ReadOnly UpdateQuelle As String = Environment.GetEnvironmentVariable("MAKER_UPDATE")
    ''' <summary>
    ''' The key sent as mKey with every server request. It is also the first field of the user-data
    ''' records.
    ''' </summary>
    Private Const Schluessel As String = "TESTKEY"

    ''' <summary>
    ''' Im Testprozess liest My.Application.Info den Test-Runner (Firma, Version); die Adressen des Herstellers werden
    ''' daher gesetzt, wie das Programm sie mit seiner Firma bildet (der Stand-in antwortet jedem Host).
    ''' </summary>
    Private Shared Sub Hauptfenster_zeigen()
        ' Both domain variables are overwritten on every call, because in this process the
        ' application info describes the test runner. OutBar1 is enabled because one test asserts
        ' that it stays enabled.
        modVariablen.sDownloadDomain = "http://www.belnenex.de/download/Imkereiverwaltung3/"
        modVariablen.sDomaina = "http://www.Imkereiverwaltung3.de/activate/"
        Dim f = Imkereiverwaltung_3._0.My.MyProject.Forms.frmMain
        If Not f.Visible Then f.Show()
        f.Enabled = True
        f.OutBar1.Enabled = True
    End Sub

    ''' <summary>Ruft eine (auch private) Methode eines Formulars auf, wie es sein Knopf täte.</summary>
    Private Shared Function Aufruf(ByVal f As Object, ByVal Name As String, ParamArray ByVal a() As Object) As Object
        ' Looks the method up by name on the runtime type, so private methods of base classes are
        ' not found. A name with several overloads makes GetMethod throw. With no extra arguments,
        ' Invoke receives an empty array.
        Return f.GetType().GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(f, a)
    End Function

    ''' <summary>Setzt ein privates Feld eines Formulars.</summary>
    Private Shared Sub Setzen(ByVal f As Object, ByVal Feld As String, ByVal Wert As Object)
        ' Only fields visible on the runtime type are found. An unknown name makes GetField return
        ' Nothing, and SetValue then throws NullReferenceException.
        f.GetType().GetField(Feld, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, Wert)
    End Sub

    ''' <summary>Legt über einen create-Endpunkt des Servers einen Satz an (mit mKey fügt er einen fehlenden hinzu).</summary>
    Private Shared Sub Server(ByVal Anfrage As String)
        ' The request is a plain GET and its response text is discarded, so only its effect on the
        ' server counts. Anfrage already contains a query string, which is why the key is appended
        ' with '&'.
        Using w As New Net.WebClient
            w.DownloadString("http://www.belnenex.de/app/" & Anfrage & "&mKey=" & Schluessel)
        End Using
    End Sub

    Private Shared Function Anzahl(ByVal TabelleUndBedingung As String) As Integer
        ' The argument is appended after FROM unchanged. For example, "Kasse WHERE Beleg='App'"
        ' counts the cash rows booked by the app import.
        Return CInt(Wert("SELECT COUNT(*) FROM " & TabelleUndBedingung))
    End Function

    Private Shared Function App_oeffnen() As frmAppPro
        Hauptfenster_zeigen()
        ' Each test gets a new instance instead of the default form. The key and web base are set
        ' after Show, so they only affect actions triggered once the form is open.
        Dim f As New frmAppPro
        f.Show()
        Setzen(f, "mKey", Schluessel)
        Setzen(f, "WebstringMain", "http://www.belnenex.de/")
        Return f
    End Function

    <Fact>
    Public Sub Update_nur_bei_hoeherer_Serverversion_laden_und_Sperre_abfragen()
        Dim Ziel As String = modVariablen.sDownloadDirectory
        ' CreateDirectory also succeeds when the directory already exists.
        Directory.CreateDirectory(Ziel)   ' legt Pfade_abfragen beim ersten Start an
        ' Das Programm liest seine Assembly-Version 3.0.5.12 als 30512 (de-DE: Punkte als Tausendertrennung).
        Assert.Equal(30512, CInt(Mid("Version " & GetType(frmMain).Assembly.GetName().Version.ToString(), 8, 9)))
        ' Programmversion is parsed the same way, so writing this value to Version.txt makes the
        ' server report exactly the running version.
        Dim Eigene As Integer = CInt(Mid(modVariablen.Programmversion, 8, 9))
        File.WriteAllText(Path.Combine(UpdateQuelle, "Version.txt"), CStr(Eigene))
        File.WriteAllText(Path.Combine(UpdateQuelle, "Beekeeper3.chm"), "Hilfe 3.0.6")
        ' These contents are arbitrary. The test only checks later that the same text and bytes
        ' arrive in the download directory.
        File.WriteAllBytes(Path.Combine(UpdateQuelle, "Imkereiverwaltung 3.0.exe"), {77, 90, 3, 6})
        FrischeDatenbank()
        Try
            UI(Sub()
                   Hauptfenster_zeigen()
                   Dim h = Imkereiverwaltung_3._0.My.MyProject.Forms.frmMain
                   ' Dieselbe Version auf dem Server ist kein Update.
                   h.Zeit = 1
                   ' The timer handler is invoked directly with a null sender. Zeit is set to 1
                   ' before each call, so both calls run with the same counter value.
                   Aufruf(h, "Timer1_Tick", Nothing, EventArgs.Empty)
                   Assert.Equal(Eigene, modVariablen.VersionServer)
                   Assert.False(h.lblVersionServer.Visible)
                   ' 30600 is higher than the running 30512, so the next tick must make the label
                   ' visible.
                   File.WriteAllText(Path.Combine(UpdateQuelle, "Version.txt"), "30600")
                   h.Zeit = 1
                   Aufruf(h, "Timer1_Tick", Nothing, EventArgs.Empty)
                   Assert.True(h.lblVersionServer.Visible)
                   Assert.Equal("3.0.6.00", h.lblVersionServer.Text)
                   Dim f As New frmUpdateProgramm
                   f.Show()
                   Assert.Equal(Terms.GetTerm("neueversionverfügbar"), f.lblMessage.Text)
                   f.TSDownload.PerformClick()
                   ' The download finishes asynchronously. The loop pumps messages every 20 ms
                   ' until the form has closed itself and the help file is present. It gives up
                   ' after 30 seconds, so a failure shows up as an assertion instead of a hang.
                   Dim Ende As Date = Now.AddSeconds(30)
                   Do Until (f.IsDisposed AndAlso File.Exists(Ziel & "Beekeeper3.chm")) OrElse Now > Ende
                       Application.DoEvents()
                       Threading.Thread.Sleep(20)
                   Loop
                   ' Die Sperrabfrage einer registrierten Kopie: der Server kennt den Schlüssel nicht, nichts wird gesperrt.
                   Aufruf(h, "Get_My_Data", Schluessel, "Max Muster")
                   ' Get_My_Data above sends the key to the server, which logs the request;
                   ' OutBar1 must stay enabled afterwards.
                   Assert.True(h.OutBar1.Enabled)
               End Sub)
            ' These checks run after the UI block. Both files must match what was placed in
            ' UpdateQuelle, and the server log must contain the request carrying the key.
            Assert.Equal("Hilfe 3.0.6", File.ReadAllText(Ziel & "Beekeeper3.chm"))
            Assert.Equal(New Byte() {77, 90, 3, 6}, File.ReadAllBytes(Ziel & "Imkereiverwaltung 3.0.exe"))
            Assert.Contains("/activate/getmy.php?mKey=" & Schluessel, File.ReadAllText(Path.Combine(Daten, "server.log")))
        Finally
            ' Deletes only the files and keeps the directory, so later tests start with an empty
            ' download directory even after a failed assert.
            For Each d In Directory.GetFiles(Ziel)
                File.Delete(d)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub Update_ohne_Programmdatei_auf_dem_Server_laesst_keine_Datei_fuer_das_Updateprogramm()
        Dim Ziel As String = modVariablen.sDownloadDirectory
        Directory.CreateDirectory(Ziel)
        ' The offered version is higher than the running one, but no program file is present on
        ' the server.
        File.WriteAllText(Path.Combine(UpdateQuelle, "Version.txt"), "30600")
        File.WriteAllText(Path.Combine(UpdateQuelle, "Beekeeper3.chm"), "Hilfe 3.0.6")
        File.Delete(Path.Combine(UpdateQuelle, "Imkereiverwaltung 3.0.exe"))
        FrischeDatenbank()
        Try
            UI(Sub()
                   Hauptfenster_zeigen()
                   Dim f As New frmUpdateProgramm
                   f.Show()
                   ' Counting the dialogs first lets the wait loop detect the message that ends
                   ' the download attempt.
                   Dim Vorher As Integer = Dialoge.Count
                   f.TSDownload.PerformClick()
                   Dim Ende As Date = Now.AddSeconds(30)
                   ' The loop stops when the form closes, when a new message has appeared and the
                   ' download button is enabled again, or after 30 seconds. The asserts then
                   ' require the form to still be open.
                   Do Until f.IsDisposed OrElse (Dialoge.Count > Vorher AndAlso f.TSDownload.Enabled) OrElse Now > Ende
                       Application.DoEvents()
                       Threading.Thread.Sleep(20)
                   Loop
                   ' Was im Update-Ordner liegt, spielt das Updateprogramm beim Beenden ein.
                   Assert.False(File.Exists(Ziel & "Imkereiverwaltung 3.0.exe"))
                   Assert.False(f.IsDisposed)
                   f.Close()
               End Sub)
        Finally
            For Each d In Directory.GetFiles(Ziel)
                File.Delete(d)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub Bestellung_sendet_Bestellung_und_Bestaetigung_und_druckt_das_Formular()
        FrischeDatenbank()
        Dim Mails As String = Path.Combine(Daten, "mail")
        ' Files present before the test are excluded later, so only the mails sent by this test
        ' are counted.
        Dim Vorher As String() = Directory.GetFiles(Mails)
        Dialoge.Clear()
        UI(Sub()
               Hauptfenster_zeigen()
               Dim b = Imkereiverwaltung_3._0.My.MyProject.Forms.frmBestellung
               b.Show()
               b.radioByMail.Checked = True
               b.chkZucht.Checked = True
               b.txtVorname.Text = "Jürgen"
               b.txtName.Text = "Müller"
               b.txtStrasse.Text = "Lindenweg 3"
               b.txtPlz.Text = "12345"
               b.txtOrt.Text = "Bienenhausen"
               b.txtEMail.Text = "juergen@example.org"
               ' Assigning Nothing to a My.Forms entry disposes any existing instance, and the
               ' next read creates a fresh one. That way the Shown handler is attached to the very
               ' form that btnweiter will show.
               Imkereiverwaltung_3._0.My.MyProject.Forms.frmBestellung1 = Nothing
               Dim f = Imkereiverwaltung_3._0.My.MyProject.Forms.frmBestellung1
               ' Seite 2 ist modal offen: senden, dann das Formular drucken.
               Dim Fehler As Exception = Nothing
               ' This runs once page 2 appears. The exception from sending is caught, so printing
               ' and closing still happen and its type can be checked afterwards.
               AddHandler f.Shown, Sub()
                                       f.CheckBox1.Checked = True
                                       Try
                                           f.btnVersenden.PerformClick()
                                       Catch ex As Exception
                                           Fehler = ex
                                       End Try
                                       f.RadioButton_Print.PerformClick()
                                       f.btnPrint.PerformClick()
                                       f.Close()
                                   End Sub
               b.btnweiter.PerformClick()
               ' Nach beiden Mails öffnet die Partnerseite; Monos Shell-Start gibt dabei auf (auch mit xdg-open).
               Assert.IsType(Of System.ComponentModel.Win32Exception)(Fehler)
               Assert.True(b.IsDisposed)
               Imkereiverwaltung_3._0.My.MyProject.Forms.frmBestellung1 = Nothing
           End Sub)
        ' The customer's name was saved as own-address row 1. Exactly two new mail files must
        ' exist, one to the order address and one to the customer, plus a recorded print message.
        Assert.Equal("Müller", Wert("SELECT Name1 FROM MyAdress WHERE ID=1"))
        Dim Neu = Directory.GetFiles(Mails).Except(Vorher).Select(Function(d) File.ReadAllText(d)).ToList()
        Assert.Equal(2, Neu.Count)
        Assert.Contains(Neu, Function(m) m.Contains("To: bestellung@"))
        Assert.Contains(Neu, Function(m) m.Contains("To: juergen@example.org"))
        Assert.Contains(Dialoge, Function(d) d.Contains("Druck") OrElse d.Contains("Print"))
    End Sub

    <Fact>
    Public Sub Bestellung_Weiter_Zurueck_und_Beenden_schliesst_das_Formular()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               Dim b = Imkereiverwaltung_3._0.My.MyProject.Forms.frmBestellung
               b.Show()
               b.radioByMail.Checked = True
               b.txtVorname.Text = "Jürgen"
               b.txtName.Text = "Müller"
               b.txtPlz.Text = "12345"
               b.txtOrt.Text = "Bienenhausen"
               b.txtEMail.Text = "juergen@example.org"
               Imkereiverwaltung_3._0.My.MyProject.Forms.frmBestellung1 = Nothing
               Dim f = Imkereiverwaltung_3._0.My.MyProject.Forms.frmBestellung1
               ' Zurück, sobald Seite 2 modal offen ist.
               AddHandler f.Shown, Sub() f.btnBack.PerformClick()
               ' btnBack on page 2 returns to page 1, which must be visible again; btnBeenden then
               ' disposes it.
               b.btnweiter.PerformClick()
               Assert.True(b.Visible)
               b.btnBeenden.PerformClick()
               Assert.True(b.IsDisposed)
               ' Weiter, dann auf Seite 2 Abbrechen: auch die verborgene Seite 1 schließt.
               b = Imkereiverwaltung_3._0.My.MyProject.Forms.frmBestellung
               ' The previous instance is disposed, so this read of the default form created a new
               ' one, and only the e-mail is filled in.
               b.Show()
               b.txtEMail.Text = "juergen@example.org"
               Imkereiverwaltung_3._0.My.MyProject.Forms.frmBestellung1 = Nothing
               f = Imkereiverwaltung_3._0.My.MyProject.Forms.frmBestellung1
               ' btnEnd on page 2 must also close page 1, which is hidden at that point.
               AddHandler f.Shown, Sub() f.btnEnd.PerformClick()
               b.btnweiter.PerformClick()
               Assert.True(b.IsDisposed)
               Imkereiverwaltung_3._0.My.MyProject.Forms.frmBestellung1 = Nothing   ' die weiteren Tests ohne den Handler
           End Sub)
    End Sub

    <Fact>
    Public Sub Preis_nach_Modulen_Versand_und_Upgrade_aus_frmVersionen()
        FrischeDatenbank()
        Try
            UI(Sub()
                   Hauptfenster_zeigen()
                   ' A new instance is used, so the prices do not depend on the default form's
                   ' state.
                   Dim b As New frmBestellung
                   b.Show()
                   b.radioByMail.Checked = True
                   ' Prices add up step by step: base 49.00, breeding +30.00 gives 79.00, orders
                   ' +15.00 gives 94.00, app +16.00 gives 110.00, and CD instead of mail +10.00
                   ' gives 120.00.
                   Assert.Equal("49,00 €", b.lblEndpreis.Text)
                   b.chkZucht.Checked = True
                   Assert.Equal("79,00 €", b.lblEndpreis.Text)
                   b.chkAuftrag.Checked = True
                   Assert.Equal("94,00 €", b.lblEndpreis.Text)
                   ' chkApp is clicked through its protected OnClick, so its Click handler runs as
                   ' it would on a real click.
                   Aufruf(b.chkApp, "OnClick", EventArgs.Empty)
                   Assert.Equal("110,00 €", b.lblEndpreis.Text)
                   b.radioCD.Checked = True
                   Assert.Equal("120,00 €", b.lblEndpreis.Text)
                   b.Close()
                   ' Upgrade einer Basis+Zucht: nur die neuen Module kosten, Zucht wird nicht mehr angeboten.
                   Dim v As New frmVersionen
                   v.Show()
                   ' After the upgrade choice, MeineVersion holds the chosen edition. A new order
                   ' form then hides the breeding module and charges only the orders module,
                   ' 15.00.
                   v.ComboVersion.SelectedItem = "Basis+Zucht"
                   v.radioUpgrade.Checked = True
                   v.btnOK.PerformClick()
                   Assert.Equal("Basis+Zucht", modVariablen.MeineVersion)
                   b = New frmBestellung
                   b.Show()
                   Assert.False(b.chkZucht.Visible)
                   b.radioByMail.Checked = True
                   b.chkAuftrag.Checked = True
                   Assert.Equal("15,00 €", b.lblEndpreis.Text)
                   b.Close()
               End Sub)
        Finally
            ' Both module variables are reset so the upgrade state cannot reach other tests.
            modVariablen.UpgradeThisVersion = False
            modVariablen.MeineVersion = ""
        End Try
    End Sub

    <Fact>
    Public Sub Registrieren_wird_abgelehnt_und_die_Kopie_bleibt_Testversion()
        FrischeDatenbank()
        Dialoge.Clear()
        Dim Titel As String = ""
        UI(Sub()
               Hauptfenster_zeigen()
               ' The message title is read inside the UI run, after the main form has loaded the
               ' language tables.
               Titel = Terms.GetMessage("msgError")
               Dim r = Imkereiverwaltung_3._0.My.MyProject.Forms.frmRegistrieren
               r.Show()
               r.txtUserName1.Text = "Jürgen"
               r.txtUserName2.Text = "Müller"
               r.ComboVersion.SelectedIndex = 7
               ' The registration rejects this 27-character key. The error title must then appear
               ' in Dialoge, and both registration checks must stay false.
               r.txtUserKey.Text = New String("A"c, 27)
               r.btnRegister.PerformClick()
               ' Die Namen gehen unverkürzt an sevLock und bleiben im Formular.
               Assert.Equal("Müller", r.txtUserName2.Text)
               r.Close()
           End Sub)
        Assert.Contains(Dialoge, Function(d) d.StartsWith(Titel))
        Assert.False(modDialog.sevLock_IsRegistered())
        Assert.False(modDialog.BIsReg)
    End Sub

    <Fact>
    Public Sub App_Userdaten_buchen_auf_Wirtschaftsvoelker_verteilen_und_loeschen()
        FrischeDatenbank()
        ' Ein zweites Wirtschaftsvolk und ein Ableger: Honig, Futter und Varroamittel gehen je zur Hälfte an die Wirtschaftsvölker.
        modSubModule.execNQuery("INSERT INTO Stockkarten (StockID,VolkID,StandID,Stand,Typ,Beutenkennung,inaktiv) VALUES (901,2,53,'Heimstand',4,'W2',0),(902,3,53,'Heimstand',3,'A1',0)")
        ' Das Futter ist ein Artikel der Gruppe 2 (Artikelnummer 220); sein Preis gilt je Liter.
        modSubModule.execNQuery("UPDATE Artikel SET Einkaufspreis=2 WHERE Artikelbezeichnung1='Futter-Flüssig'")
        ' Together with Volk 1, the inserted Volk 2 makes two Typ 4 colonies at stand 53, while
        ' Volk 3 has Typ 3 and must receive nothing. The fields are separated by '|' and start
        ' with the key, the stand number and the stand name.
        File.WriteAllText(Path.Combine(Daten, "userdaten.txt"), Schluessel & "|53|Heimstand|5|Blütenhonig|25|14.12.2026|1|Blütenhonig|20|14.12.2026|10|1|Futter-Flüssig|l|14.12.2026|Oxalsäure|1|30|Träufeln")
        UI(Sub()
               Dim f = App_oeffnen()
               f.TSUser.Enabled = True    ' Lizenzsperre einer Testversion: dahinter geprüft
               f.TSUser.PerformClick()
               f.chkKasse.Checked = True
               f.chkSchleuderung.Checked = True
               f.chkHonig.Checked = True
               f.chkFutter.Checked = True
               Assert.Equal("Futter-Flüssig", f.txtFuttersorte.Text)
               f.chkVarroa.Checked = True
               f.chkStandbesuch.Checked = True
               ' Each button books its ticked section. The asserts below trace the numbers: a sale
               ' of 25 into Kasse, and 20 kg into Schleuderung and as stock inflow. Honey of 20 is
               ' split 10/10 over Volk 1 and 2. Feed of 10 l becomes 5 l each at 2 per litre, a
               ' price of 10, and Varroa 30 becomes 15 each.
               For Each b In {f.BtnVerkauf, f.BtnSchleuderung, f.BtnFutter, f.BtnVarroa, f.BtnStandbesuch}
                   b.PerformClick()
               Next
               ' After the run, userdaten.txt no longer contains the key.
               f.TSCancel.PerformClick()
               f.Close()
           End Sub)
        Assert.Equal(1, Anzahl("Kasse WHERE Beleg='App' AND Einnahmebetrag=25"))
        Assert.Equal(20.0, CDbl(Wert("SELECT Kg FROM Schleuderung WHERE Name='App'")))
        Assert.Equal(1, Anzahl("Lager WHERE Zugang=20"))
        Assert.Equal(20.0, CDbl(Wert("SELECT SUM(Menge) FROM Honig WHERE VolkID IN (1,2)")))
        Assert.Equal(2, Anzahl("Futter WHERE VolkID IN (1,2) AND Menge=5 AND Sorte='Futter-Flüssig' AND Preis=10"))
        Assert.Equal(2, Anzahl("StockKrankheiten WHERE Bemerkung='App' AND Menge=15"))
        Assert.Equal(0, Anzahl("Honig WHERE VolkID=3") + Anzahl("Futter WHERE VolkID=3"))
        Assert.Equal(1, Anzahl("Standbesuch WHERE StandID=53"))
        Assert.DoesNotContain(Schluessel, File.ReadAllText(Path.Combine(Daten, "userdaten.txt")))
    End Sub

    <Fact>
    Public Sub App_Futter_in_ml_kostet_den_Literpreis_je_1000_ml()
        FrischeDatenbank()
        ' The unit becomes ml while the price stays at 2 per litre.
        modSubModule.execNQuery("UPDATE Artikel SET Einkaufspreis=2, Mengeneinheit='ml' WHERE Artikelbezeichnung1='Futter-Flüssig'")
        File.WriteAllText(Path.Combine(Daten, "userdaten.txt"), Schluessel & "|53|Heimstand| | | | | | | |14.12.2026|500|1|Futter-Flüssig|l| | | | | ")
        UI(Sub()
               Dim f = App_oeffnen()
               f.TSUser.Enabled = True    ' Lizenzsperre einer Testversion: dahinter geprüft
               f.TSUser.PerformClick()
               f.chkFutter.Checked = True
               f.BtnFutter.PerformClick()
               f.Close()
           End Sub)
        ' 500 ml cost 500 / 1000 × 2 = 1, and the whole 500 ml are booked on Volk 1.
        Assert.Equal(1, Anzahl("Futter WHERE VolkID=1 AND Menge=500 AND Preis=1"))
    End Sub

    <Fact>
    Public Sub App_Userdaten_Leerfeld_gilt_als_0_und_kurzer_letzter_Satz_faellt_weg()
        ' A temporary folder with an "app" subfolder serves the user data as a static file. The
        ' form's web base is pointed at the parent folder as a file URI, so the import reads
        ' get_userdaten_me.php from there.
        Dim Ordner As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "app")).FullName
        ' Records are separated by '~'. The first record has a blank third field; the second stops
        ' after three fields.
        File.WriteAllText(Path.Combine(Ordner, "get_userdaten_me.php"), "53|Heimstand| |Blütenhonig|25|14.12.2026|1|Blütenhonig|20|14.12.2026|10|1|Zucker|s|14.12.2026|Oxalsäure|1|30|Träufeln~54|Waldrand|3")
        FrischeDatenbank()
        UI(Sub()
               Dim f = App_oeffnen()
               Setzen(f, "WebstringMain", New Uri(Path.GetDirectoryName(Ordner) & "/").AbsoluteUri)
               Aufruf(f, "Userdaten_importieren_aus_der_MYSQL", Schluessel)
               ' Only the complete record is loaded, and its blank verkaufsmenge becomes "0".
               Assert.Equal(1, f.BSUDaten.Count)
               Assert.Equal("0", f.BSUDaten.Current("verkaufsmenge"))
               f.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub App_Staende_anlegen_und_exportieren_und_Sortenlisten_abgleichen()
        FrischeDatenbank()
        ' The server starts with two stands (53 and 77), one honey variety and three medicines,
        ' all under old names.
        Server("create_stand.php?id=1&standid=53&standname=Altname")
        Server("create_stand.php?id=2&standid=77&standname=Waldrand")
        Server("create_honey.php?id=1&sorte=Altsorte")
        For n As Integer = 1 To 3 : Server("create_medikamente.php?id=" & n & "&medikament=Alt") : Next
        UI(Sub()
               Dim f = App_oeffnen()
               f.TSStand.Enabled = True   ' Lizenzsperre einer Testversion: dahinter geprüft
               ' After this view opens, Neue_Stände_anlegen is called directly with 1. It creates
               ' the local stand Waldrand for app stand 77.
               f.TSStand.PerformClick()
               ' Die Rückfrage "Standdifferenz" schließt der Test; angelegt wird wie nach "Ja".
               Aufruf(f, "Neue_Stände_anlegen", 1)
               ' Ein dritter lokaler Stand ohne App-Stand überschreibt keinen; mehr als elf App-Stände lädt der Abgleich nach dem Export.
               modSubModule.execNQuery("INSERT INTO Stand (Nummer,Adresse1) VALUES (3,'Feldrand')")
               ' Local stand 3 has no app counterpart, so the export below must not write it.
               f.TSStand.PerformClick()
               f.btnStaendeExportieren.PerformClick()
               Assert.DoesNotContain("Feldrand", File.ReadAllText(Path.Combine(Daten, "stand.txt")))
               ' Ten more app stands bring the total to 12. The second export must load all of
               ' them.
               For n As Integer = 3 To 12 : Server("create_stand.php?id=" & n & "&standid=" & n & "&standname=App" & n) : Next
               f.btnStaendeExportieren.PerformClick()
               Assert.Equal(12, f.BSGetStand.Count)
               ' Die Sortenlisten gleicht die Benutzer-Ansicht ab.
               f.TSUser.Enabled = True
               f.TSUser.PerformClick()
               ' btnSortenÄndern shows the server's list, which still holds Altsorte. The two
               ' exports that follow replace the honey and medicine lists on the server.
               f.btnSortenÄndern.PerformClick()
               Assert.Equal("Altsorte", f.BSGetHoney.Current("sorte"))
               f.btnHonigsortenExport.PerformClick()
               f.btnMedikamenteExport.PerformClick()
               f.Close()
           End Sub)
        Assert.Equal(1, Anzahl("Stand WHERE Adresse1='Waldrand'"))
        ' Stand 53 is exported under its local name Heimstand, and the Waldrand record carries the
        ' StandID of the stand created locally.
        Dim Staende As String = File.ReadAllText(Path.Combine(Daten, "stand.txt"))
        ' Lokale und App-Stände werden nach ihrer Reihenfolge gepaart.
        Assert.Contains(Schluessel & "|53|Heimstand", Staende)
        Assert.Contains(Schluessel & "|" & Wert("SELECT StandID FROM Stand WHERE Adresse1='Waldrand'").ToString & "|Waldrand", Staende)
        Assert.DoesNotContain("Altsorte", File.ReadAllText(Path.Combine(Daten, "honey.txt")))
        ' Je Position, die beide Listen haben, geht ein Satz: der dritte App-Satz bekommt das dritte Mittel, nicht das letzte.
        Assert.Contains(Schluessel & "|Blütenhonig", File.ReadAllText(Path.Combine(Daten, "honey.txt")))
        Assert.Contains("3|" & Schluessel & "|Milchsäure", File.ReadAllText(Path.Combine(Daten, "medikamente.txt")))
    End Sub

    <Fact>
    Public Sub App_Voelker_abgleichen_uebernehmen_und_in_der_App_loeschen()
        FrischeDatenbank()
        ' Volk 1 hat eine Stockkarte, Volk 99 ist in der App neu (Paarung 3 und 1).
        For Each v In {"1", "99"}
            ' Every hive is created at stand 53 with three boxes, 9 brood and 4 honey frames, and
            ' a weight of 31.
            Server("create_new_hive.php?volkID=" & v & "&standid=53&stand=Heimstand&beutenkennung=App" & v & "&beutentyp=Zander&zargenzahl=3&brutwaben=9&honigwaben=4&gewicht=31&rasse=Carnica&paarung=" & If(v = "1", "3", "1") & "&sanftmut=3&schwarm=2&volksstaerke=3&wabensitz=3")
        Next
        UI(Sub()
               Dim f = App_oeffnen()
               f.TSVoelker.Enabled = True   ' Lizenzsperre einer Testversion: dahinter geprüft
               f.TSVoelker.PerformClick()
               ' The import lists both hives. TSNeu takes over the one without a Stockkarte and
               ' then hides itself. TSImk1 and btnSave store the data, and after TSCancel the list
               ' is empty.
               f.TSHandyImport.PerformClick()
               Assert.Equal(2, f.BSVolk.Count)
               Assert.IsType(Of DataGridViewImageColumn)(f.DGVVoelkerMYSQL.Columns("KoeDaI"))
               Assert.True(f.TSNeu.Visible)
               f.TSNeu.PerformClick()
               Assert.False(f.TSNeu.Visible)
               f.TSImk1.PerformClick()
               f.btnSave.PerformClick()
               f.TSCancel.PerformClick()
               Assert.Equal(0, f.BSVolk.Count)
               f.Close()
           End Sub)
        ' The new colony App99 gets its own Stockkarte with race and brood frames from the app,
        ' and Volk 1 gets a weight entry of 31. hives.txt no longer holds the key.
        Assert.Equal(1, Anzahl("Stockkarten WHERE Beutenkennung='App99' AND Rasse='Carnica' AND Brutwaben=9"))
        ' Der Beutentyp der App ändert den Volkstyp nicht: Volk 1 bleibt Wirtschaftsvolk (Typ 4) und bekommt seine eigene Paarung 3.
        Assert.Equal(1, Anzahl("Stockkarten WHERE VolkID=1 AND Rasse='Carnica' AND Zargenzahl=3 AND Beutentyp='Zander' AND Typ=4 AND Paarung=3"))
        Assert.Equal(1, Anzahl("StockGewichte WHERE VolkID=1 AND Gewicht=31"))
        Assert.DoesNotContain(Schluessel, File.ReadAllText(Path.Combine(Daten, "hives.txt")))
    End Sub

    <Fact>
    Public Sub ImkerApp_tauscht_Voelker_ueber_Dateien_in_den_App_Ordnern()
        Dim Ordner As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               ' Export and import use the same temporary folder, so the import reads the file
               ' that was just written.
               Imkereiverwaltung_3._0.My.MySettings.Default.AppExportPath = Ordner
               Imkereiverwaltung_3._0.My.MySettings.Default.AppImportPath = Ordner
               Dim f As New frmApp
               f.Show()
               f.TSHandyExport.PerformClick()
               Dim Datei As String = Path.Combine(Ordner, "Voelker.txt")
               ' There is one record per colony, with fields separated by '|': VolkID, stand
               ' number, stand name, Beutenkennung and four numbers.
               Assert.Equal("1|53|Heimstand|x|4|2|11|0", File.ReadAllText(Datei))
               ' Die App gibt die Datei geändert zurück; ein unvollständiger letzter Satz fällt weg.
               File.WriteAllText(Datei, "1|53|Heimstand|Linde|4|3|9|2~2|53")
               ' The changed record sets Beutenkennung to Linde and, as the final assert shows,
               ' the sixth to eighth fields become Zargenzahl 3, Brutwaben 9 and Honigwaben 2.
               ' "2|53" is the short record that must not become a grid row.
               f.TSHandyImport.PerformClick()
               Assert.Equal(1, f.DGVApp.Rows.Count)
               ' Saving writes the single accepted row back to the Stockkarte of Volk 1.
               f.TSSave.PerformClick()
               f.Close()
           End Sub)
        Assert.Equal(1, Anzahl("Stockkarten WHERE VolkID=1 AND Beutenkennung='Linde' AND Zargenzahl=3 AND Brutwaben=9 AND Honigwaben=2"))
    End Sub

End Class
