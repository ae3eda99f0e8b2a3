Imports System.Reflection
Imports Imkereiverwaltung_3._0

''' <summary>Zucht: Serien, Zuchtbuch, Besamungsbuch, Königin, Belegstellen.</summary>
Public Class ZuchtTests

    ''' <summary>
    ''' Shortcut to the My.Forms default instances, so every F.frmX in these tests refers to the
    ''' same form object until that form is closed or set to Nothing.
    ''' </summary>
    Private Shared ReadOnly Property F As Imkereiverwaltung_3._0.My.MyProject.MyForms
        Get
            Return Imkereiverwaltung_3._0.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Das Hauptfenster setzt beim Start die Geschäftsjahre, aus denen die Jahres-Tabs entstehen.</summary>
    Private Shared Sub Start()
        ' The database is reset first so each test starts from the same seeded rows. The main form
        ' is then shown only if it is still hidden and re-enabled, so a form left disabled by an
        ' earlier test cannot block this one.
        FrischeDatenbank()
        If Not F.frmMain.Visible Then F.frmMain.Show()
        F.frmMain.Enabled = True
    End Sub

    <Fact>
    Public Sub Zuchtserie_planen_Erfolg_setzen_und_ins_Zuchtbuch_uebergeben()
        ' The year is taken from the clock, so the expected dates and the serial number follow the
        ' year the test runs in, for example "ZS-2026-1" when run in 2026.
        Dim Jahr As Integer = Today.Year
        UI(Sub()
               Start()
               Dim z = F.frmZuchtserien
               z.Show()
               z.txtMenge.Text = "10"
               z.TSNeu.PerformClick()
               z.MonthCalendar1.SetDate(New Date(Jahr, 5, 10))
               ' Termine aus den Zuchtparametern: Umlarven ist Tag 0
               Assert.Equal("09.05." & Jahr, z.txtPflegevolk.Text)
               ' With Umlarven on 10.05 as day 0, the Pflegevolk date 09.05 is day -1 and Schlupf
               ' 22.05 is day +12, all counted from the saved Zuchtparameter.
               Assert.Equal("10.05." & Jahr, z.txtUmlarven.Text)
               Assert.Equal("22.05." & Jahr, z.txtSchlupf.Text)
               z.TSSave.PerformClick()
               Assert.Equal(1, z.BindingSourceZucht.Count)
               ' The first saved series of a year gets the number ZS-<year>-1.
               Assert.Equal("ZS-" & Jahr & "-1", z.txtSerie.Text)
               z.txtErfolgsmenge.Text = "8"
               z.btnSave.PerformClick()
               z.TSUebergeben.PerformClick()
               z.TSVerwenden.PerformClick()
               ' eine übergebene Königin zur Belegstelle (Verwendung aus dem Zuchtbuch)
               F.frmZuchtbuch.Show()
               ' These two flags are set before frmZuchtVerwendung is shown, so it handles the
               ' handover as coming from the Zuchtbuch rather than from the series form.
               KommeVonZuchtSerien = False : KommeVonZuchtbuch = True
               Dim v = F.frmZuchtVerwendung
               v.Show()
               v.radioBelegstelle.PerformClick()
               v.ComboBelegstelle.Text = "Gebirgsbelegstelle Torfhaus"
               v.btnAnpaarungÜbergeben.PerformClick()
               v.Close()
               F.frmZuchtbuch.Close()
               z.TSParameter.PerformClick()
               ' Druck: Terminplan (Vorschau) und Serienliste (frmDrucken)
               z.TSPrint.DropDownItems(0).PerformClick()
               ' The second print entry must set DruckTabelle to "Zuchtserien" and open
               ' frmDrucken, rather than the preview that the first entry produces.
               z.TSPrint.DropDownItems(1).PerformClick()
               Assert.Equal("Zuchtserien", modVariablen.DruckTabelle)
               Assert.True(F.frmDrucken.Visible)
               F.frmDrucken.Close()
               z.Close()
           End Sub)
        ' These checks run after the UI block, so they read what the forms actually wrote to the
        ' database. Eight handed-over queens become eight Zuchtbuch rows that carry the series
        ' number.
        Assert.Equal("80", Wert("SELECT ErfolgProzent FROM Zuchtserien").ToString)
        Assert.Equal(8L, CLng(Wert("SELECT COUNT(*) FROM Zuchtbuch WHERE Zuchtserie = 'ZS-" & Jahr & "-1'")))
        Assert.Equal(Today.ToString("dd.MM.yyyy"), Wert("SELECT übergeben FROM Zuchtserien"))
        ' Choosing radioBelegstelle and then handing over stores Paartyp 3 on the row whose
        ' Belegstelle was set.
        Assert.Equal("3", Wert("SELECT Paartyp FROM Zuchtbuch WHERE Belegstelle = 'Gebirgsbelegstelle Torfhaus'").ToString)
        Assert.Contains(Dialoge, Function(d) d.StartsWith("Zuchtparameter"))
        ' A dialog text starting with "8 " is expected from the handover of the eight successful
        ' queens.
        Assert.Contains(Dialoge, Function(d) d.StartsWith("8 "))
        ' jede übergebene Königin: Mutter als 2A, Jahresfarbe aus ImageNo
        Assert.Matches("^\d\d-\d{3}-\d{5}-" & Jahr & "$", Wert("SELECT ZuchtbuchNr FROM Zuchtbuch ORDER BY ID"))
    End Sub

    <Fact>
    Public Sub Zuchtserie_planen_ohne_Zuchtparameter()
        UI(Sub()
               Start()
               ' wie nach dem Löschen der Zuchtdaten (frmDatenbankLoeschen)
               modSubModule.execNQuery("DELETE FROM Zuchtparameter")
               Dim z = F.frmZuchtserien
               z.Show()
               z.TSNeu.PerformClick()
               z.MonthCalendar1.SetDate(New Date(2026, 5, 10))
               ' With no parameters every offset is 0, so Schlupf falls on the chosen date
               ' 10.05.2026 itself instead of twelve days later.
               Assert.Equal("10.05.2026", z.txtSchlupf.Text)
               z.TSSave.PerformClick()
               Assert.Equal(1, z.BindingSourceZucht.Count)
               z.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Zuchtserien_waehlen_zeigt_ihre_Termine_auch_nach_Jahreswechsel()
        UI(Sub()
               Start()
               Dim z = F.frmZuchtserien
               z.Show()
               ' VB date literals are month/day/year. These are 1 June 2025, 10 May 2026 and 20
               ' June 2026, which gives one series in 2025 and two in 2026.
               For Each d In {#6/1/2025#, #5/10/2026#, #6/20/2026#}
                   z.TSNeu.PerformClick()
                   z.MonthCalendar1.SetDate(d)
                   z.TSSave.PerformClick()
               Next
               z.BindingSourceZucht.Position = 0
               ' Position 0 of the shown list is the 10.05.2026 series, so the current tab lists
               ' 2026. Zur Belegstelle lies 13 days after Umlarven.
               Assert.Equal({"10.05.2026", "23.05.2026"}, {z.txtUmlarven.Text, z.txtZurBelegstelle.Text})
               ' gespeicherte Termine bleiben, auch wenn die Zuchtparameter inzwischen andere sind
               modSubModule.execNQuery("UPDATE Zuchtparameter SET Tage = Tage + 1")
               z.BindingSourceZucht.Position = 1
               ' 20.06 plus the original 12 days gives 02.07. A recomputation with the shifted
               ' parameters would show a different Schlupf date.
               Assert.Equal({"20.06.2026", "02.07.2026"}, {z.txtUmlarven.Text, z.txtSchlupf.Text})
               ' die zweite Zeile steht hinter dem Ende der Liste von 2025
               z.TabControl1.SelectedTab = z.TabControl1.TabPages.Cast(Of TabPage).First(Function(t) t.Text = "2025")
               Assert.Equal("01.06.2025", z.txtUmlarven.Text)
               z.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Besamungsbuch_neue_Besamung_speichern_Zuechter_holen_und_loeschen()
        UI(Sub()
               Start()
               Dialoge.Clear()
               Dim b = F.frmZuchtBesamungsbuch
               b.Show()
               b.TSNeu.PerformClick()
               b.txtZuchtbuchNr.Text = "01-012-00007-" & Today.Year
               b.txtKöZü1.Text = "Königin Züchter"
               b.txtBesamung1.Text = "01.06." & Today.Year
               b.TSSave.PerformClick()
               Assert.Equal(1, b.BSBesamung.Count)
               Assert.Equal(Wert("SELECT BesamungNr FROM GetCounter").ToString, b.txtKasten.Text)
               b.TSPrint.PerformClick()
               b.PrintDocument1.PrintController = New Drawing.Printing.PreviewPrintController
               b.PrintDocument1.Print()
               Assert.NotEmpty(CType(b.PrintDocument1.PrintController, Drawing.Printing.PreviewPrintController).GetPreviewPageInfo())
               ' der Drohnen-Züchter kommt aus frmAdresseHolen
               Dim n As Integer = Dialoge.Count
               b.btnZuechterholen2.PerformClick()
               Assert.Equal(n + 1, Dialoge.Count)
               b.TSCancel.PerformClick()
               Assert.Equal(1, b.BSBesamung.Count) ' die Löschfrage wurde geschlossen, nicht bejaht
               b.Close()
           End Sub)
        Assert.Contains(Dialoge, Function(d) d.StartsWith("Position löschen"))
    End Sub

    ''' <summary>Tochter 2026 (Mutter 2025, deren Mutter 2020) im Zuchtbuch.</summary>
    Private Shared Sub Drei_Generationen()
        ' The mother fields LV2A/Z2A/Nr2A/J2A of each row point to the next older row: the 2026
        ' daughter points to the 2025 queen, and the 2025 queen points to the 2020 queen. The 2020
        ' queen's mother fields are empty strings, which ends the chain.
        modSubModule.execNQuery("INSERT INTO Zuchtbuch (ZuchtbuchNr, Zuchtserie, ZuchtserieMenge, LV1A, Z1A, NR1A, J1A, LV2A, Z2A, Nr2A, J2A, Paartyp, Zeichenfarbe, VolkID) VALUES " &
            "('01-012-00003-2026', 'ZS-2026-1', 1, '1', '12', '3', '2026', '1', '12', '2', '2025', 0, 1, 0), " &
            "('01-012-00002-2025', 'ZS-2025-1', 1, '1', '12', '2', '2025', '1', '12', '1', '2020', 5, 5, 0), " &
            "('01-012-00001-2020', 'ZS-2020-1', 1, '1', '12', '1', '2020', '', '', '', '', 5, 1, 0)")
    End Sub

    <Fact>
    Public Sub Zuchtbuch_zeigen_drucken_exportieren_und_Stammbaum()
        Dim Datei As String = modVariablen.MyExcelPath & "Zuchtbuch_2026.txt"
        UI(Sub()
               Start()
               Drei_Generationen()
               Dim b = F.frmZuchtbuch
               b.Show()
               ' Only the 2026 tab is selected, so only the daughter row is counted, not the 2025
               ' and 2020 rows.
               b.TabControl1.SelectedTab = b.TabControl1.TabPages.Cast(Of TabPage).First(Function(t) t.Text = "2026")
               Assert.Equal(1, b.BSAnpaarung.Count)
               ' Druck: Vorschau (geschlossen), dann beide Seiten in eine Vorschau-Steuerung
               b.TSPrint.DropDownItems("Clicki1").PerformClick()
               For Each d In {b.PrintDocument1, b.PrintDocument2}
                   ' A PreviewPrintController renders the pages into memory instead of sending
                   ' them to a printer. Assert.Single then proves that each of the two documents
                   ' produces exactly one page.
                   d.PrintController = New Drawing.Printing.PreviewPrintController
                   d.Print()
                   Assert.Single(CType(d.PrintController, Drawing.Printing.PreviewPrintController).GetPreviewPageInfo())
               Next
               b.TSPrint.DropDownItems("Clicki2").PerformClick()
               F.frmZuchtExport.TSText.PerformClick()
               F.frmZuchtExport.TSExcel.PerformClick()
               F.frmZuchtExport.Close()
               ' Stammbaum der Tochter: Mutter 2a, Großmutter 3a
               Dim s = F.frmZuchtStammbaumZwerg
               s.Show()
               ' Ancestor labels are found by their "position:" prefix. Because StartsWith is
               ' used, "2a:" does not match a label beginning with "12a:".
               Dim Nummer = Function(p As String) s.Controls.OfType(Of Label).First(Function(l) l.Text.StartsWith(p & ":")).Text
               Assert.Equal("2a: 01-012-00002-2025", Nummer("2a"))
               Assert.Equal("3a: 01-012-00001-2020", Nummer("3a"))
               s.Close()
               b.Close()
           End Sub)
        Dim Zeilen = IO.File.ReadAllLines(Datei)
        Assert.Equal(2, Zeilen.Length)
        Assert.StartsWith("0" & vbTab & "01-012-00003-2026", Zeilen(1))
        Assert.Contains(";01-012-00003-2026;", IO.File.ReadAllText(IO.Path.ChangeExtension(Datei, ".xls")))
    End Sub

    <Fact>
    Public Sub Stammbaum_mit_Drohnenmutter_ohne_bekannte_Mutter()
        UI(Sub()
               Start()
               Drei_Generationen()
               ' Drohnenmutter (4a) der Tochter ist die Königin von 2020, deren Mutter leer eingetragen ist
               modSubModule.execNQuery("UPDATE Zuchtbuch SET LV4A = '1', Z4A = '12', Nr4A = '1', J4A = '2020' WHERE ZuchtbuchNr = '01-012-00003-2026'")
               Dim b = F.frmZuchtbuch
               b.Show()
               b.TabControl1.SelectedTab = b.TabControl1.TabPages.Cast(Of TabPage).First(Function(t) t.Text = "2026")
               Dim s = F.frmZuchtStammbaumZwerg
               s.Show()
               Dim Nummer = Function(p As String) s.Controls.OfType(Of Label).First(Function(l) l.Text.StartsWith(p & ":")).Text
               Assert.Equal("2a: 01-012-00002-2025", Nummer("2a"))
               Assert.Equal("4a: 01-012-00001-2020", Nummer("4a"))
               ' Position 12a is the drone mother's mother. Because her fields are empty, the
               ' number is shown as "?-?-?-?" instead of failing.
               Assert.Equal("12a: ?-?-?-?", Nummer("12a"))
               s.Close()
               b.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Zuchtbuch_letzte_Zeile_loeschen_und_weiter_waehlen()
        UI(Sub()
               Start()
               Drei_Generationen()
               ' A second 2026 row is added so that the grid has a last row at index 1 to delete.
               modSubModule.execNQuery("INSERT INTO Zuchtbuch (ZuchtbuchNr, Zuchtserie, ZuchtserieMenge, LV1A, Z1A, NR1A, J1A, Paartyp, Zeichenfarbe, VolkID) VALUES ('01-012-00004-2026', 'ZS-2026-1', 1, '1', '12', '4', '2026', 0, 1, 0)")
               Dim b = F.frmZuchtbuch
               b.Show()
               b.TabControl1.SelectedTab = b.TabControl1.TabPages.Cast(Of TabPage).First(Function(t) t.Text = "2026")
               Assert.Equal(2, b.BSAnpaarung.Count)
               ' die letzte Zeile anklicken (schaltet Löschen frei) und löschen: die Frage wird mit Ja beantwortet
               b.BSAnpaarung.MoveLast()
               ' DataGridView offers no public way to raise CellClick, so the protected
               ' OnCellClick is invoked by reflection. The arguments are column 1 and row 1, the
               ' last of the two rows.
               GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b.DGVZA, {New DataGridViewCellEventArgs(1, 1)})
               ' The answer is prepared before TSCancel asks its deletion question, which the test
               ' comment says is answered with yes.
               Ja_sagen()
               b.TSCancel.PerformClick()
               Assert.Equal(1, b.BSAnpaarung.Count)
               ' eine Zeile anklicken geht danach weiter
               b.DGVZA.CurrentCell = b.DGVZA.Rows(0).Cells(1)
               ' After the deletion, selecting row 0 must keep the binding source and the grid on
               ' the same record.
               Assert.Equal(b.BSAnpaarung.Current("ZuchtbuchNr"), b.DGVZA.Rows(0).Cells("ZuchtbuchNr").Value)
               b.Close()
           End Sub)
        ' The deleted row is gone, so the query returns no value, and three of the four rows
        ' remain.
        Assert.Null(Wert("SELECT ID FROM Zuchtbuch WHERE ZuchtbuchNr = '01-012-00004-2026'"))
        Assert.Equal(3L, CLng(Wert("SELECT COUNT(*) FROM Zuchtbuch")))
    End Sub

    <Fact>
    Public Sub Belegstelle_ohne_Drohnen_uebernimmt_nicht_die_Drohnenlinie_der_vorigen()
        UI(Sub()
               Start()
               Drei_Generationen()
               modSubModule.execNQuery("INSERT INTO ZuchtDrohnen (ID, BelegstelleID, Jahr, LV4A, Z4A, Nr4A, J4A, Zuchtmutter1) VALUES (90, 85, 2026, '44', '072', '1', '2025', 'B44')")
               ' AbstammungB is cleared on every row so that it holds no earlier drone lineage.
               modSubModule.execNQuery("UPDATE Zuchtbuch SET AbstammungB = ''")
               Dim b = F.frmZuchtbuch
               b.Show()
               b.TabControl1.SelectedTab = b.TabControl1.TabPages.Cast(Of TabPage).First(Function(t) t.Text = "2026")
               KommeVonZuchtSerien = False : KommeVonZuchtbuch = True
               Dim v = F.frmZuchtVerwendung
               v.Show()
               v.radioBelegstelle.PerformClick()
               v.ComboBelegstelle.Text = "Inselbelegstelle Baltrum"
               Assert.Equal("44", v.txtLV4A.Text)
               ' Torfhaus hat 2026 keine Drohnen
               v.ComboBelegstelle.Text = "Gebirgsbelegstelle Torfhaus"
               v.btnAnpaarungÜbergeben.PerformClick()
               v.Close()
               b.Close()
           End Sub)
        ' The columns are joined with '|', so the four empty drone fields show up as "||||" after
        ' the Belegstelle name.
        Assert.Equal("Gebirgsbelegstelle Torfhaus||||", Wert("SELECT Belegstelle || '|' || LV4A || '|' || Z4A || '|' || Nr4A || '|' || J4A FROM Zuchtbuch WHERE ZuchtbuchNr = '01-012-00003-2026'"))
    End Sub

    <Fact>
    Public Sub Koenigin_aus_dem_Zuchtbuch_einweiseln_und_Verband_uebernehmen()
        UI(Sub()
               Start()
               Drei_Generationen()
               Dim t As New DataSet
               ' The adapter is held as Object, so Fill is called late-bound. The Stockkarten
               ' table it loads is given to Terms.BSStock before frmZuchtKönigin opens.
               Dim da As Object = Activator.CreateInstance(GetType(frmMain).Assembly.GetType("System.Data.OleDb.OleDbDataAdapter"), "select * from Stockkarten", modConnect.mCnnStr)
               da.Fill(t, "s")
               Terms.BSStock.DataSource = t.Tables("s")
               Dim k = F.frmZuchtKönigin
               k.Show()
               k.btneinweiseln.PerformClick()
               ' All three seeded Zuchtbuch rows are offered for selection.
               Assert.Equal(3, k.BSZuchtbuch.Count)
               k.BSZuchtbuch.Position = 0
               GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(k.DGVKöAuswahl, {New DataGridViewCellEventArgs(0, 0)})
               Assert.Equal("01-012-00002-2025", k.lblZB2a.Text)
               ' Landesverband für die Mutter
               Dim v = F.frmZuchtLandesverbaende
               v.Show()
               v.TSNeu.PerformClick()
               v.txtLandesverband.Text = "Testverband"
               v.txtLandesverbandNr.Text = "77"
               v.TSSave.PerformClick()
               v.BSVerbaende.Position = v.BSVerbaende.Find("LandesverbandNr", "77")
               KommeVonVariable = 28
               GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(v.DGVVerbaende, {New DataGridViewCellEventArgs(0, 0)})
               v.TSUebernehmen.PerformClick()
               Assert.Equal("77", k.txtLV2ATextBox.Text)
               k.Close()
           End Sub)
        Assert.Equal("01-012-00003-2026", Wert("SELECT ZuchtbuchNr FROM Stockkarten WHERE VolkID = 1"))
        Assert.Equal(1L, CLng(Wert("SELECT VolkID FROM Zuchtbuch WHERE ZuchtbuchNr = '01-012-00003-2026'")))
        Assert.Equal("Testverband", Wert("SELECT Landesverband FROM ZuchtLandesverbaende WHERE LandesverbandNr = '77'"))
    End Sub

    <Fact>
    Public Sub Zuchtbucheintrag_ohne_Paarung_und_Belegstelle_speichern()
        UI(Sub()
               Start()
               Drei_Generationen()
               Dim e = F.frmZuchtbuchEingabe
               ' Tag is set to the record ID before Show, so the entry form opens that existing
               ' record.
               e.Tag = Wert("SELECT ID FROM Zuchtbuch WHERE ZuchtbuchNr = '01-012-00003-2026'")
               e.Show()
               e.TSSave.PerformClick()
               e.Close()
           End Sub)
        ' Paarung 0 hat keine Zeile in ZuchtPaarungstyp und wird wie vorgesehen Standbegattung (5), nicht Besamung (1)
        Assert.Equal("5|?|?|0|0", Wert("SELECT Paartyp || '|' || Belegstelle || '|' || BelegstelleKurz || '|' || BelegstellenNr || '|' || BelegstelleID FROM Zuchtbuch WHERE ZuchtbuchNr = '01-012-00003-2026'"))
    End Sub

    <Fact>
    Public Sub Zuchtbucheintrag_mit_leerem_GF_speichert_die_Aenderungen()
        UI(Sub()
               Start()
               Drei_Generationen()
               Dim e = F.frmZuchtbuchEingabe
               e.Tag = Wert("SELECT ID FROM Zuchtbuch WHERE ZuchtbuchNr = '01-012-00003-2026'")
               e.Show()
               e.txtGF.Text = ""
               e.txtVerbleib.Text = "Stand Nord"
               e.TSSave.PerformClick()
               e.Close()
               ' Assigning Nothing to a My.Forms property disposes the default instance, so a
               ' later test gets a new frmZuchtbuch.
               F.frmZuchtbuch = Nothing ' vom Speichern neu geladen, aber nie gezeigt
           End Sub)
        ' An empty GF field is stored as 0, while the Verbleib change is still saved.
        Assert.Equal("Stand Nord|0", Wert("SELECT Verbleib || '|' || GF FROM Zuchtbuch WHERE ZuchtbuchNr = '01-012-00003-2026'"))
    End Sub

    <Fact>
    Public Sub Zuchtbucheintrag_an_der_zweiten_Belegstelle_behaelt_beim_Speichern_die_Anpaarung()
        UI(Sub()
               Start()
               Drei_Generationen()
               ' Torfhaus steht in der Belegstellen-Liste an zweiter Stelle
               modSubModule.execNQuery("UPDATE Zuchtbuch SET Paartyp = 3, Belegstelle = 'Gebirgsbelegstelle Torfhaus', BelegstelleID = 88, LV4A = '8', Z4A = '061', Nr4A = '5', J4A = '2025', Verbleib = 'Stand Ost' WHERE ZuchtbuchNr = '01-012-00003-2026'")
               Dim e = F.frmZuchtbuchEingabe
               e.Tag = Wert("SELECT ID FROM Zuchtbuch WHERE ZuchtbuchNr = '01-012-00003-2026'")
               e.Show()
               e.TSSave.PerformClick()
               e.Close()
               F.frmZuchtbuch = Nothing ' vom Speichern neu geladen, aber nie gezeigt
           End Sub)
        Assert.Equal("3|8|061|5|2025|Stand Ost", Wert("SELECT Paartyp || '|' || LV4A || '|' || Z4A || '|' || Nr4A || '|' || J4A || '|' || Verbleib FROM Zuchtbuch WHERE ZuchtbuchNr = '01-012-00003-2026'"))
    End Sub

    <Fact>
    Public Sub Belegstelle_anlegen_blaettern_und_wieder_speichern()
        UI(Sub()
               Start()
               Dim s = F.frmZuchtBelegstelle
               s.Show()
               s.TSNeu.PerformClick()
               s.txtRasse.Text = "CARNICA" : s.txtName.Text = "Meine Belegstelle" : s.txtVeterinär.Text = "Amt"
               s.txtBelegNr.Text = "7" : s.txtBelegLV.Text = "1" : s.txtSchutzkreis.Text = "5"
               s.TSSave.PerformClick()
               Assert.Equal(3, s.BSAdressBelegstelle.Count)
               s.TSFirst.PerformClick()
               ' Stepping forward twice from the first entry reaches the third. At each step the
               ' text fields must follow the binding source's current row.
               For i = 1 To 2
                   s.TSNext.PerformClick()
                   Assert.Equal(s.BSAdressBelegstelle.Current("Name"), s.txtName.Text)
               Next
               s.TSLast.PerformClick()
               s.txtBetreiber1.Text = "Verein"
               s.TSSave.PerformClick()
               Assert.Equal("Verein", Wert("SELECT Betreiber1 FROM ZuchtBelegstelle WHERE Name = 'Meine Belegstelle'"))
               ' die letzte löschen: die Löschfrage wird mit Ja beantwortet
               s.TSLast.PerformClick()
               Assert.Equal("Meine Belegstelle", s.txtName.Text)
               Ja_sagen()
               ' After the deletion, the fields must show whatever row the binding source has
               ' moved to, not the deleted one.
               s.TSCancel.PerformClick()
               Assert.Equal(s.BSAdressBelegstelle.Current("Name"), s.txtName.Text)
               s.Close()
           End Sub)
        Assert.Null(Wert("SELECT ID FROM ZuchtBelegstelle WHERE Name = 'Meine Belegstelle'"))
    End Sub

    <Fact>
    Public Sub Belegstelle_nach_Neu_weiterblaettern_und_die_mitgelieferte_aendern()
        UI(Sub()
               Start()
               Dim s = F.frmZuchtBelegstelle
               s.Show()
               ' Neu, dann doch zu Torfhaus blättern (ohne Schutzkreis) und dort ändern: das ist ein Update, keine neue Zeile
               s.TSNeu.PerformClick()
               ' TSLast right after TSNeu leaves the unsaved new entry behind, so the following
               ' save updates Torfhaus (ID 88) and the count stays at 2.
               s.TSLast.PerformClick()
               Assert.Equal("Gebirgsbelegstelle Torfhaus", s.txtName.Text)
               s.txtBetreiber1.Text = "Verein"
               s.TSSave.PerformClick()
               s.Close()
           End Sub)
        Assert.Equal(2L, CLng(Wert("SELECT COUNT(*) FROM ZuchtBelegstelle")))
        Assert.Equal("Verein", Wert("SELECT Betreiber1 FROM ZuchtBelegstelle WHERE ID = 88"))
    End Sub

    <Fact>
    Public Sub Zuechter_neu_speichern_und_gleich_berichtigen()
        UI(Sub()
               Start()
               Dim z = F.frmZuechterKurz
               z.Show()
               z.TSNeu.PerformClick()
               z.txtName.Text = "Erika Neuzucht" : z.txtZuechterNr.Text = "55"
               z.TSSave.PerformClick()
               Assert.Equal("Erika Neuzucht", z.txtName.Text)
               ' gleich danach die Nummer berichtigen: sie gilt dem neuen Züchter
               z.txtZuechterNr.Text = "74"
               z.TSSave.PerformClick()
               z.Close()
           End Sub)
        ' The entered "74" is stored padded to three digits as "074". The seeded Züchter keeps
        ' "01", so the correction did not touch the wrong row.
        Assert.Equal("074", Wert("SELECT ZüchterNummer FROM ZuchtZuechterKurz WHERE Name = 'Erika Neuzucht'"))
        Assert.Equal("01", Wert("SELECT ZüchterNummer FROM ZuchtZuechterKurz WHERE Name = 'Jonas Musterimker'"))
    End Sub

    <Fact>
    Public Sub Zuechterliste_nach_Uebergaben_wieder_geoeffnet()
        UI(Sub()
               Start()
               Dim k = F.frmZuchtKönigin
               Dim z = F.frmZuechterKurz
               Dim Zeile As Integer
               ' nach jedem Load im Dialog: die Zeile doppelklicken und übergeben (in die Königin, 25)
               AddHandler z.Load, Sub() z.BeginInvoke(Sub()
                                                          z.DGVZuechter.CurrentCell = z.DGVZuechter.Rows(Zeile).Cells("Name")
                                                          GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(z.DGVZuechter, {New DataGridViewCellEventArgs(0, Zeile)})
                                                          z.TSUebernehmen.PerformClick()
                                                      End Sub)
               ' dasselbe Formular dreimal geöffnet
               For Each Zeile In {1, 0, 1}
                   KommeVonVariable = 25
                   z.ShowDialog()
               Next
               ' The ID column must stay hidden even after the same form instance is reopened
               ' three times.
               Assert.False(z.DGVZuechter.Columns("ID").Visible)
               ' The last pass took row 1, so its name, association and number must appear in
               ' frmZuchtKönigin, the target selected by the value 25.
               Assert.Equal("Jonas Musterimker|Landesverband Niedersächsischer Buckfastimker e.V.|00", k.txtZüchtername.Text & "|" & k.txtLandesverband.Text & "|" & k.txtLandesverbandNr.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub Drohnen_neu_speichern_dann_aendern_und_loeschen()
        UI(Sub()
               Start()
               F.frmZuchtBelegstelle.Show()
               Dim d = F.frmZuchtBelegstellenDrohnen
               d.Show()
               d.TabControl1.SelectedTab = d.TabControl1.TabPages.Cast(Of TabPage).First(Function(t) t.Text = "2026")
               d.TSNeu.PerformClick()
               d.txtZuchtmutter1.Text = "Mutter A"
               d.TSSave.PerformClick()
               ' gleich danach ändern, dann löschen (die Frage wird mit Ja beantwortet)
               d.txtZuchtmutter1.Text = "Mutter B"
               d.TSSave.PerformClick()
               Assert.Equal("Mutter B", Wert("SELECT Zuchtmutter1 FROM ZuchtDrohnen WHERE Jahr = 2026"))
               Ja_sagen()
               d.TSCancel.PerformClick()
               d.Close()
               F.frmZuchtBelegstelle.Close()
           End Sub)
        ' No 2026 drone row remains after the confirmed deletion.
        Assert.Equal(0L, CLng(Wert("SELECT COUNT(*) FROM ZuchtDrohnen WHERE Jahr = 2026")))
    End Sub

    <Fact>
    Public Sub Zuchtbuchnummer_und_Jahresfarbe()
        ' The parts are padded and joined with dashes: "1" becomes "01", "12" becomes "012" and
        ' "7" becomes "00007". True appends "-B".
        Assert.Equal("01-012-00007-2026", modSubModule.MyZuchtbuchnummer("1", "12", "7", "2026", False))
        Assert.Equal("12-999-12345-2025-B", modSubModule.MyZuchtbuchnummer("12", "999", "12345", "2025", True))
        ' blau 0/5, weiß 1/6, gelb 2/7, rot 3/8, grün 4/9
        Assert.Equal({1S, 2S, 3S, 4S, 5S, 1S}, {1990S, 1991S, 1992S, 2018S - 5S, 2019S, 2020S}.Select(Function(j) modSubModule.ImageNo(j)).ToArray())
    End Sub

    <Fact>
    Public Sub Pruefgruppe_aendern_speichert_die_Gruppe()
        UI(Sub()
               Start()
               Dim p = F.frmZuchtPruefgruppen
               p.Show()
               ' The protected Control.OnClick is invoked by reflection with a left click at point
               ' (5, 5). This loads the first group, "Test-1", into the fields.
               GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p.DGVPruef, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
               Assert.Equal("Test-1", p.txtPruefName.Text)
               p.txtPruefName.Text = "Gruppe A"
               p.TSSave.PerformClick()
               ' Renaming and saving must leave exactly one group, so the save updates the row
               ' instead of adding one.
               Assert.Equal(1, p.BSPruef.Count)
               p.Close()
           End Sub)
        Assert.Equal("Gruppe A", Wert("SELECT Pruefgruppe FROM Pruefgruppen WHERE ID = 1"))
    End Sub

End Class
