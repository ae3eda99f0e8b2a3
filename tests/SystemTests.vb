Imports System.Reflection
Imports Imkereiverwaltung_3._0

''' <summary>
''' Datenbank (Schema, Grunddaten, Übersetzung des Jet-SQL) und System (Sprache,
''' Meine Daten, Sicherung, Rücksicherung, Werkszustand, Geschäftsjahr, Einstellungen, Druckränder).
''' </summary>
Public Class SystemTests

    ''' <summary>
    ''' Full registry key name under HKEY_CURRENT_USER, as My.Computer.Registry.GetValue and
    ''' SetValue expect. The tests read and write Language, BackupPath, CloudPath, Darstellung and
    ''' MarginLeft under it.
    ''' </summary>
    Private Const Schluessel As String = "HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\"

    ''' <summary>
    ''' Shortcut to My.Forms, whose properties return the default instance of each form.
    ''' Forms.frmDatenbank therefore names the same object across lambdas until that form is
    ''' disposed.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Imkereiverwaltung_3._0.My.MyProject.MyForms
        Get
            Return Imkereiverwaltung_3._0.My.MyProject.Forms
        End Get
    End Property

    Private Shared Function Log() As String
        ' Reads the error log that sits next to the program assembly, or returns an empty string
        ' if the file does not exist. Tests compare its text before and after an action to show
        ' that nothing was logged.
        Dim Datei As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(frmMain).Assembly.Location), "IMK3ErrorLog.log")
        Return If(IO.File.Exists(Datei), IO.File.ReadAllText(Datei), "")
    End Function

    Private Shared Sub Taste(ByVal f As Form, ByVal k As Keys)
        ' Calls the protected Control.OnKeyDown through reflection, so the form's key handling
        ' runs as if the key k had been pressed.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(k)})
    End Sub

    Private Shared Sub Hauptfenster_zeigen()
        ' Shows the main window if it is hidden and enables it; OutBar1 is left as it is.
        If Not Forms.frmMain.Visible Then Forms.frmMain.Show()
        Forms.frmMain.Enabled = True
    End Sub

    ' ---------- Datenbank ----------

    <Fact>
    Public Sub Werkszustand_ueber_F2_F6_F9_leert_und_befuellt_die_Datenbank()
        FrischeDatenbank()
        ' A business year 1999 is inserted so that the factory reset can be shown to remove it;
        ' the values are passed as quoted text.
        modSubModule.execNQuery("INSERT INTO Geschaeftsjahr (ID, Jahr) VALUES ('77', '1999')")
        Dialoge.Clear()
        Dim LogVorher As String = Log()
        UI(Sub()
               Hauptfenster_zeigen()
               Dim d As frmDatenbank = Forms.frmDatenbank
               d.Show()
               ' The keys F2, F6 and F9 are pressed one after another on frmDatenbank. Afterwards
               ' btnDatenbanklöschen must be visible.
               For Each k In {Keys.F2, Keys.F6, Keys.F9}
                   Taste(d, k)
               Next
               Assert.True(d.btnDatenbanklöschen.Visible)
               Dim l As frmDatenbankLoeschen = Forms.frmDatenbankLoeschen
               l.Show()
               l.Auslieferzustand_herstellen()
               l.Close()
               d.Close()
           End Sub)
        ' No captured dialog may mention "Fehler" and the log must be unchanged, so the reset
        ' finished without reporting an error.
        Assert.DoesNotContain(Dialoge, Function(x) x.Contains("Fehler"))
        Assert.Equal(LogVorher, Log())
        Assert.Null(Wert("SELECT Jahr FROM Geschaeftsjahr WHERE Jahr = 1999"))
        ' Der Zähler steht wieder am Anfang (eins weiter, wenn die neuen IDs des Resets ihn weiterschalten).
        Assert.InRange(CInt(Wert("SELECT CountID FROM GetCounter WHERE ID = 1")), -999999, -999998)
        ' Dezimalkomma als Text ("6,80") in einer Zahlenspalte.
        Assert.Equal(6.8, CDbl(Wert("SELECT KostenJe1000 FROM Krankheitsbehandlung WHERE Medikament = 'Ameisensäure 60 %'")))
        ' Ja/Nein-Spalten kommen als Boolean zurück, und "= True" findet sie.
        Assert.IsType(Of Boolean)(Wert("SELECT HistorieNeuesVolk FROM Einstellungen"))
        ' Compares the flag with whether a "= True" filter counts exactly one row. When the flag
        ' is True, the count must be 1; when it is False, the count must not be 1.
        Assert.Equal(CBool(Wert("SELECT HistorieNeuesVolk FROM Einstellungen")), Wert("SELECT COUNT(*) FROM Einstellungen WHERE HistorieNeuesVolk = True") = 1)
        ' The reset must leave row 1 of MyAdress in place.
        Assert.NotNull(Wert("SELECT ID FROM MyAdress WHERE ID = 1"))
    End Sub

    <Fact>
    Public Sub Adressen_und_Etiketten_laden_aendern_die_Spalte_und_behalten_die_Daten()
        FrischeDatenbank()
        ' Internet is narrowed to varchar(40) and Sorte to varchar(20) beforehand. This lets the
        ' test see that opening the forms widens the columns again, to varchar(255) and
        ' Varchar(50).
        modSubModule.execNQuery("ALTER TABLE Adressen ALTER COLUMN [Internet] varchar(40)")
        modSubModule.execNQuery("ALTER TABLE Etiketten ALTER COLUMN [Sorte] varchar(20)")
        ' CheckState.Checked is concatenated as 1 and Lieferant is given as -1. Both values must
        ' later read back as True and match "= True".
        modSubModule.execNQuery("INSERT INTO Adressen (ID, Name1, Internet, Kunde, Lieferant) VALUES ('4711', 'Imker', 'www.imker.example', " & CheckState.Checked & ", -1)")
        modSubModule.execNQuery("INSERT INTO Etiketten (ID, Sorte, MengeZu) VALUES ('4712', 'Waldhonig', '12')")
        ' sqlite_master holds each table's CREATE statement, so its sql text shows the column type
        ' after the ALTER.
        Assert.Contains("varchar(40)", CStr(Wert("SELECT sql FROM sqlite_master WHERE name = 'Adressen'")))
        Dim Laenge, Gefunden As Integer
        UI(Sub()
               Hauptfenster_zeigen()
               Dim a As frmAdressen = Forms.frmAdressen
               a.Show()
               ' txtInternet.MaxLength is read while the form is open. It must be 255, matching
               ' the widened column.
               Laenge = a.txtInternet.MaxLength
               a.Close()
               Dim et As frmEtiketten = Forms.frmEtiketten
               et.Show()
               ' "?" mit dem Namen "@Sorte", nach Position gebunden; Text vergleicht ohne Groß-/Kleinschreibung.
               et.Etiketten_holen("WALDHONIG")
               Gefunden = et.BSEtikettenSelektiert.Count
               et.Close()
           End Sub)
        Assert.Contains("varchar(255)", CStr(Wert("SELECT sql FROM sqlite_master WHERE name = 'Adressen'")))
        Assert.Contains("Varchar(50)", CStr(Wert("SELECT sql FROM sqlite_master WHERE name = 'Etiketten'")))
        ' The row written before the column change must survive it unchanged.
        Assert.Equal("www.imker.example", Wert("SELECT Internet FROM Adressen WHERE ID = 4711"))
        Assert.Equal(True, Wert("SELECT Kunde FROM Adressen WHERE ID = 4711"))
        Assert.Equal(4711, CInt(Wert("SELECT ID FROM Adressen WHERE Lieferant = True AND Kunde = True")))
        Assert.Equal(255, Laenge)
        Assert.Equal(1, Gefunden)
    End Sub

    <Fact>
    Public Sub Start_legt_fehlende_Tabellen_und_Felder_an()
        FrischeDatenbank()
        For Each t In {"Standwechsel", "Etiketten", "StandKoordinaten", "StandBestandskontrolle", "StandBestandsBewegungen", "StandVerPaechter"}
            modSubModule.execNQuery("DROP TABLE " & t)
        Next
        modSubModule.execNQuery("ALTER TABLE MyAdress DROP COLUMN MWST3")
        modSubModule.execNQuery("ALTER TABLE Historie DROP COLUMN Beutenkennung")
        ' Confirms that the drop took effect before the load runs, so a later True can only come
        ' from the load.
        Assert.False(modSubModule.ColumnsFromMDBTable(modConnect.MYAppPath, "StandVerPaechter"))
        Dialoge.Clear()
        Dim LogVorher As String = Log()
        UI(Sub()
               Hauptfenster_zeigen()
               Using f As New frmMain
                   ' A separate frmMain is created and its private frmMain_Load is invoked through
                   ' reflection, with the form itself as sender. Timer1 is stopped before Using
                   ' disposes the form, so no tick runs on it.
                   GetType(frmMain).GetMethod("frmMain_Load", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
                   f.Timer1.Stop()
               End Using
           End Sub)
        ' No dialog and no new log text: the schema repair must run silently.
        Assert.Empty(Dialoge)
        Assert.Equal(LogVorher, Log())
        For Each t In {"Standwechsel", "Etiketten", "StandKoordinaten", "StandBestandskontrolle", "StandVerPaechter"}
            Assert.True(modSubModule.ColumnsFromMDBTable(modConnect.MYAppPath, t), t)
        Next
        ' dbFieldExists confirms that both dropped columns were added back.
        Assert.True(ModuleTabellenexist.dbFieldExists("MyAdress", "MWST3"))
        Assert.True(ModuleTabellenexist.dbFieldExists("Historie", "Beutenkennung"))
    End Sub

    ' ---------- System ----------

    <Fact>
    Public Sub Sprache_wechseln_beschriftet_Hauptmenue_und_spaetere_Formulare()
        FrischeDatenbank()
        Try
            UI(Sub()
                   Hauptfenster_zeigen()
                   ' The German term is checked first, so the test starts from German.
                   Assert.Equal("Speichern", Terms.GetTerm("save"))
                   Dim s As frmSpracheEinstellen = Forms.frmSpracheEinstellen
                   s.Show()
                   Dim Sprachen = s.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList()
                   Assert.Contains("German", Sprachen)
                   Assert.DoesNotContain("Spanish", Sprachen)   ' die Spalte hat keine Texte
                   ' Selecting the item keyed "English" and clicking TSSave must write Language to
                   ' the registry and switch Terms at once, as the next asserts check.
                   s.ListView1.Items("English").Selected = True
                   s.TSSave.PerformClick()
                   Assert.Equal("English", CStr(My.Computer.Registry.GetValue(Schluessel, "Language", "")))
                   Assert.Equal("Save", Terms.GetTerm("save"))
                   ' The main menu is relabelled from Terms.GetMenuCaption, so its text must
                   ' differ from the German "Stockkarten".
                   Assert.Equal(Terms.GetMenuCaption("mnustockkarten"), Forms.frmMain.OutBar1.GroupItems("voelker").MenuItems("stock").Text)
                   Assert.NotEqual("Stockkarten", Forms.frmMain.OutBar1.GroupItems("voelker").MenuItems("stock").Text)
                   ' A form opened after the switch must also show English captions.
                   Dim d As frmDatenbank = Forms.frmDatenbank
                   d.Show()
                   Assert.Equal("Save database path", d.TSSave.Text)
                   d.Close()
               End Sub)
        Finally
            ' The Finally block sets the registry, Terms and the main menu back to German, so
            ' later tests see German texts even when an assertion above failed.
            My.Computer.Registry.SetValue(Schluessel, "Language", "German")
            Terms.strProgLanguage = "German"
            UI(Sub() Forms.frmMain.Set_Controls_Main_Menue())
            ' Wie nach einem neuen Start: ein später neu erzeugtes Hauptfenster baut sein Menü wieder selbst auf.
            modVariablen.bLanguageHasChanged = False
        End Try
    End Sub

    <Fact>
    Public Sub Meine_Daten_schreibt_Zeile_1_von_MyAdress()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               Dim f As frmImkerDaten = Forms.frmImkerDaten
               f.Show()
               ' Controls.Find with True also searches nested containers; index 0 assumes the
               ' control exists.
               f.Controls.Find("txtName1", True)(0).Text = "Honigmann"
               ' "7,5" uses a decimal comma and must be stored as the number 7.5.
               f.Controls.Find("txtMWSt", True)(0).Text = "7,5"
               CType(f.Controls.Find("txtBio", True)(0), CheckBox).Checked = True
               f.TSSave.PerformClick()
               f.Close()
           End Sub)
        Assert.Equal("Honigmann", Wert("SELECT Name1 FROM MyAdress WHERE ID = 1"))
        Assert.Equal(7.5, CDbl(Wert("SELECT MWSt FROM MyAdress WHERE ID = 1")))
        ' The checked Bio box must read back as Boolean True.
        Assert.Equal(True, Wert("SELECT Bio FROM MyAdress WHERE ID = 1"))
    End Sub

    <Fact>
    Public Sub Meine_Daten_aus_dem_Menue_zeigt_bei_jeder_Oeffnung_die_Datenbank()
        FrischeDatenbank()
        Dialoge.Clear()
        Dim Felder As Integer
        UI(Sub()
               Hauptfenster_zeigen()
               Forms.frmMain.OutBar1.RaiseItemClick("system", "meinedaten")   ' der Schließer schließt den Dialog
               ' Wie nach einer Rücksicherung: die Datenbank hat einen anderen Namen.
               modSubModule.execNQuery("UPDATE MyAdress SET Name1 = 'Rückgesichert' WHERE ID = 1")
               ' The Load handler is attached to the default instance, which the second menu click
               ' is expected to show. At that opening it counts the txtName1 controls and saves.
               Dim f As frmImkerDaten = Forms.frmImkerDaten
               AddHandler f.Load, Sub()
                                      Felder = f.Controls.Find("txtName1", True).Length
                                      f.TSSave.PerformClick()
                                  End Sub
               Forms.frmMain.OutBar1.RaiseItemClick("system", "meinedaten")
           End Sub)
        ' One txtName1 means the controls were not built twice. The last dialog must show the name
        ' that was changed in the database between the two openings.
        Assert.Equal(1, Felder)
        Assert.Contains("Rückgesichert", Dialoge.Last())
        Assert.Equal("Rückgesichert", Wert("SELECT Name1 FROM MyAdress WHERE ID = 1"))
    End Sub

    <Fact>
    Public Sub Sicherung_legt_Datei_mit_Datum_und_Zeit_an_und_Ruecksicherung_holt_die_Daten_zurueck()
        FrischeDatenbank()
        ' BackupPath is set to a new random temp folder, so the backup is the only file there and
        ' Single() finds it.
        Dim Ordner As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        My.Computer.Registry.SetValue(Schluessel, "BackupPath", Ordner)
        Try
            UI(Sub()
                   Hauptfenster_zeigen()
                   Dim d As frmDatenbank = Forms.frmDatenbank
                   d.Show()
                   d.TSSichern.PerformClick()
                   Dim Datei As String = IO.Directory.GetFiles(Ordner).Single()
                   ' ImkerDB_<Datum als Text>_<hh.mm.ss>.mdb
                   Assert.Matches("ImkerDB_" & Today.ToString("dd\.MM\.yyyy") & "_\d\d\.\d\d\.\d\d\.mdb$", Datei)
                   ' Slashes are turned into backslashes on both sides, so the comparison holds
                   ' whichever separator the path uses.
                   Assert.Equal(Datei.Replace("/", "\"), d.Label2.Text.Replace("/", "\"))
                   modSubModule.execNQuery("INSERT INTO Geschaeftsjahr (ID, Jahr) VALUES ('78', '1998')")
                   Assert.NotNull(Wert("SELECT Jahr FROM Geschaeftsjahr WHERE Jahr = 1998"))
                   ' Im Dateidialog die Sicherung wählen, sobald er wartet (der Schließer der Dialoge ruht bis dahin).
                   Dim Schliesser As Timer = GetType(Umgebung).GetProperty("Schliesser", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
                   ' Waehlen is declared before it is assigned so that the lambda can remove
                   ' itself from Application.Idle. It then runs only once, at the first idle while
                   ' the modal file dialog waits. It types the backup's file name into the
                   ' editable combo box and clicks the dialog's accept button.
                   Dim Waehlen As EventHandler = Nothing
                   Waehlen = Sub()
                                 RemoveHandler Application.Idle, Waehlen
                                 Schliesser.Start()
                                 Dim Dialog As Form = Application.OpenForms.Cast(Of Form).Last(Function(f) f.Modal)
                                 Dialog.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = IO.Path.GetFileName(Datei)
                                 CType(Dialog.AcceptButton, Button).PerformClick()
                             End Sub
                   AddHandler Application.Idle, Waehlen
                   ' The timer is stopped and the Idle handler attached before TSZurueck is
                   ' clicked, because the click does not return until the modal dialog closes.
                   Schliesser.Stop()
                   d.TSZurueck.PerformClick()
                   ' Eine zweite Rücksicherung, deren Dateidialog abgebrochen wird, lässt die Datenbank, wie sie ist.
                   modSubModule.execNQuery("INSERT INTO Geschaeftsjahr (ID, Jahr) VALUES ('79', '1997')")
                   d.TSZurueck.PerformClick()
                   d.Close()
               End Sub)
            ' 1998 was added after the backup, so its absence shows the restore replaced the data.
            ' 1997 stays because the second restore was cancelled.
            Assert.Null(Wert("SELECT Jahr FROM Geschaeftsjahr WHERE Jahr = 1998"))
            Assert.NotNull(Wert("SELECT Jahr FROM Geschaeftsjahr WHERE Jahr = 1997"))
            ' The current year, present in the backup, must still be the highest year.
            Assert.Equal(Today.Year, CInt(Wert("SELECT MAX(Jahr) FROM Geschaeftsjahr")))
        Finally
            My.Computer.Registry.SetValue(Schluessel, "BackupPath", "")
        End Try
    End Sub

    <Fact>
    Public Sub Cloudpfad_laesst_das_Programm_auf_der_Datenbank_im_Cloudordner_laufen()
        FrischeDatenbank()
        ' So wie frmDropbox ihn anlegt: <Ordner>\Imkereiverwaltung 3.0\ImkerDB.mdb, mit einer Kopie der Datenbank.
        Dim Ordner As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName(), "Imkereiverwaltung 3.0")).FullName
        Dim Cloud As String = IO.Path.Combine(Ordner, "ImkerDB.mdb")
        IO.File.Copy(modConnect.MYAppPath, Cloud)
        ' Zaehler reads CountID from GetCounter in a given file. It looks up the OleDbDataAdapter
        ' type by name in the program's assembly and creates it with a select command and a
        ' connection string. Fill is then called late-bound, and the first cell of the filled
        ' table is returned.
        Dim Zaehler = Function(Datei As String)
                          Dim ds As New DataSet
                          Dim da As Object = Activator.CreateInstance(GetType(frmMain).Assembly.GetType("System.Data.OleDb.OleDbDataAdapter"), "SELECT CountID FROM GetCounter", "Data Source=" & Datei)
                          da.Fill(ds, "t")
                          Return CInt(ds.Tables("t").Rows(0)(0))
                      End Function
        Dim Vorher As Integer = Zaehler(Cloud)
        ' CloudPath is written in the same backslash form that frmDropbox uses. Flush writes the
        ' key out before the separate process reads it.
        My.Computer.Registry.SetValue(Schluessel, "CloudPath", IO.Path.GetDirectoryName(Ordner) & "\Imkereiverwaltung 3.0\ImkerDB.mdb")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\BelneNex\Imkereiverwaltung 3.0", True).Flush()
        ' The program runs under mono as its own process; the assembly path is quoted because it
        ' may contain spaces.
        Dim p As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(frmMain).Assembly.Location & """") With {.UseShellExecute = False})
        Try
            ' Der Start zählt GetCounter hoch (Get_New_CounterID) – in der Datenbank, die er benutzt.
            For i As Integer = 1 To 60
                If Zaehler(Cloud) <> Vorher Then Exit For
                Threading.Thread.Sleep(500)
            Next
            ' Exactly one increment in the cloud file and none in the local file show that the
            ' started program used the cloud database.
            Assert.Equal(Vorher + 1, Zaehler(Cloud))
            Assert.Equal(Vorher, Zaehler(modConnect.MYAppPath))
        Finally
            p.Kill()
            ' DeleteValue with False does not throw if CloudPath is already missing.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\BelneNex\Imkereiverwaltung 3.0", True).DeleteValue("CloudPath", False)
        End Try
    End Sub

    <Fact>
    Public Sub Neues_Jahr_Beginnjahr_und_Zuechtungszaehler()
        FrischeDatenbank()
        Dim Jahr As Integer = Today.Year
        UI(Sub()
               Hauptfenster_zeigen()
               ' Beginnjahr: die Liste wird ab 2020 bis heute neu angelegt.
               Dim b As frmNeuesJahrBeginnjahrAendern = Forms.frmNeuesJahrBeginnjahrAendern
               b.Show()
               ' Ein Beginnjahr nach dem Endjahr wird abgewiesen; die Liste bleibt, wie sie ist.
               Dim Vorher As Integer = CInt(Wert("SELECT COUNT(*) FROM Geschaeftsjahr"))
               ' A start year of Jahr + 1, e.g. 2026 when today is 2025, comes after the end year
               ' and must be rejected.
               b.JahrTextBox.Text = CStr(Jahr + 1)
               b.btnSave.PerformClick()
               Assert.Equal(Vorher, CInt(Wert("SELECT COUNT(*) FROM Geschaeftsjahr")))
               b.JahrTextBox.Text = "2020"
               b.btnSave.PerformClick()
               ' The years 2020 through today, inclusive, give Jahr - 2019 rows, e.g. 6 rows in
               ' 2025.
               Assert.Equal(Jahr - 2019, CInt(Wert("SELECT COUNT(*) FROM Geschaeftsjahr")))
               Assert.Equal(2020, CInt(Wert("SELECT MIN(Jahr) FROM Geschaeftsjahr")))
               ' Neues Jahr: nur das Folgejahr wird angenommen und erscheint im Jahresfeld des Hauptfensters.
               Dim n As frmNeuesJahr = Forms.frmNeuesJahr
               n.Show()
               ' frmNeuesJahr must propose the year after the current one.
               Assert.Equal(CStr(Jahr + 1), n.JahrTextBox.Text)
               n.btnSave.PerformClick()
               Assert.Equal(CStr(Jahr + 1), Forms.frmMain.JahrTextBox.Text)
               Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) f.Name = "frmKasseMain")
               ' Züchtungszähler zurücksetzen.
               Dim z As frmZuruecksetzen = Forms.frmZuruecksetzen
               z.Show()
               ' OnClick is invoked through reflection on chkKönigin so that its click handling
               ' runs, which must make txtKö visible.
               GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(z.chkKönigin, {EventArgs.Empty})
               Assert.True(z.txtKö.Visible)
               z.txtKö.Text = "17"
               z.btnReset.PerformClick()
               z.Close()
               Forms.frmMain.JahrTextBox.Text = CStr(Jahr)   ' wie nach dem Start, den andere Tests prüfen
               ' GJahr is set back along with the year box.
               modVariablen.GJahr = Jahr
           End Sub)
        Assert.Equal(Jahr + 1, CInt(Wert("SELECT MAX(Jahr) FROM Geschaeftsjahr")))
        ' After btnReset, KöniginNr in row 1 of GetCounter must hold the 17 that was typed in.
        Assert.Equal(17, CInt(Wert("SELECT KöniginNr FROM GetCounter WHERE ID = 1")))
    End Sub

    <Fact>
    Public Sub Einstellungen_Wertesystem_Artikelnummer_Darstellung_und_Druckraender()
        FrischeDatenbank()
        ' MarginLeft is set to 50 beforehand; showing and closing frmDrucken must leave it at 50.
        My.Computer.Registry.SetValue(Schluessel, "MarginLeft", 50)
        UI(Sub()
               Hauptfenster_zeigen()
               Dim e As frmEinstellungen = Forms.frmEinstellungen
               e.Show()
               e.OutBar1.RaiseItemClick("Design", "Allgemein")
               ' On the "Allgemein" page, radio5 selects value system 5, and btnSave stores it
               ' together with article number 5000.
               e.radio5.PerformClick()
               e.txtArtikelnummer.Text = "5000"
               e.btnSave.PerformClick()
               ' Clicking radioBuckfast must write Darstellung False without btnSave; radioNormal
               ' switches the display back afterwards.
               e.radioBuckfast.PerformClick()
               Assert.False(CBool(My.Computer.Registry.GetValue(Schluessel, "Darstellung", "True")))
               e.radioNormal.PerformClick()
               e.Close()
               Dim w As frmWasIstNeu = Forms.frmWasIstNeu
               w.Show()
               w.Close()
               Modul_Drucken()
           End Sub)
        Assert.Equal(5, CInt(Wert("SELECT Wertesystem FROM Einstellungen")))
        Assert.Equal(5000, CInt(Wert("SELECT Artikelnummer FROM GetCounter")))
        ' Programmänderungen must hold rows once frmWasIstNeu has been shown.
        Assert.True(CInt(Wert("SELECT COUNT(*) FROM Programmänderungen")) > 0)
        Assert.Equal(50, CInt(My.Computer.Registry.GetValue(Schluessel, "MarginLeft", 0)))
    End Sub

    ''' <summary>Der Druck wie ihn die Module aufrufen: Tabelle, SQL und Bericht setzen, frmDrucken zeigen, schließen.</summary>
    Private Shared Sub Modul_Drucken()
        ' The three shared variables DruckTabelle, SQL and DruckReport are set before frmDrucken
        ' is shown.
        modVariablen.DruckTabelle = "Adressen"
        modVariablen.SQL = "SELECT * FROM Adressen"
        modVariablen.DruckReport = "Report_Adressen.rdlc"
        Dim d As frmDrucken = Forms.frmDrucken
        d.Show()
        d.Close()
    End Sub

End Class
