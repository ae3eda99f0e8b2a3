Imports System.Reflection
Imports Imkereiverwaltung_3._0

''' <summary>Kasse, Konten, Inventar und AfA, Gewinnermittlung, Fahrzeuge, Bestandsbuch und Bestandskontrolle.</summary>
Public Class BusinessTests

    ''' <summary>
    ''' Shortcut to the My.Forms default instances. Each access returns the same form until it is
    ''' closed or disposed, after which the next access creates a new one.
    ''' </summary>
    Private Shared ReadOnly Property F As Imkereiverwaltung_3._0.My.MyProject.MyForms
        Get
            Return Imkereiverwaltung_3._0.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Opening the other forms expects the main window to be visible and enabled.
    ''' </summary>
    Private Shared Sub Hauptfenster_zeigen()
        If Not F.frmMain.Visible Then F.frmMain.Show()
        F.frmMain.Enabled = True
    End Sub

    <Fact>
    Public Sub Kasse_bucht_neu_und_aendert_mit_MwSt_Inventar_und_Summen()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               F.frmMain.OutBar1.RaiseItemClick("verwaltung", "kasse")
               ' The menu click records a message in Dialoge whose text starts with "Kasse:".
               Assert.Contains(Dialoge, Function(d) d.StartsWith("Kasse:"))
               Dim k = F.frmKasseMain
               k.Show()
               ' The last tab is "Alle", and the year field starts at the current year.
               Assert.Equal("Alle", k.TabControl1.TabPages(k.TabControl1.TabCount - 1).Text)
               Assert.Equal(Today.Year.ToString, k.JahrTextBox.Text)

               ' With KasseÄndernModus False, frmkasseBuchen opens for a new booking rather than
               ' for editing.
               modVariablen.KasseÄndernModus = False
               Dim b = F.frmkasseBuchen
               b.Show()
               b.chkMwst.Checked = True
               b.ComboBoxKonto.Text = "Honigverkauf"
               ' Choosing the account Honigverkauf fills in the document type "E".
               Assert.Equal("E", b.txtBelegart.Text)
               b.txtBuchtext.Text = "Honig"
               b.txtEinnahmebetrag.Text = "119"
               b.TSSave.PerformClick()
               b.TSNeu.PerformClick()
               b.ComboBoxKonto.Text = "Beutenteile"
               ' chkInventar makes the expense also create an Inventar row, which is checked below
               ' as "Zarge".
               b.chkInventar.Checked = True
               b.txtBuchtext.Text = "Zarge"
               ' The amount is entered with a German decimal comma.
               b.txtAusgabebetrag.Text = "50,5"
               b.TSSave.PerformClick()
               b.Close()
               ' MwSt = Betrag / 100 * Satz (19 % aus MyAdress), bei der Einnahme wie bei der Ausgabe.
               Assert.Equal("22.61|5000|" & Today.Year, Wert("SELECT round(Mwst, 2) || '|' || Konto || '|' || Jahr FROM Kasse WHERE Buchtext = 'Honig'"))
               Assert.Equal("9.6|1000", Wert("SELECT round(Mwst, 2) || '|' || Konto FROM Kasse WHERE Buchtext = 'Zarge'"))
               Assert.Equal("Zarge", Wert("SELECT Bezeichnung FROM Inventar"))
               Assert.Equal(2, k.DGVKasse.RowCount)
               ' Totals: income 119, expense 50.5, VAT 22.61 + 9.595 = 32.205, shown as 32.21, and
               ' balance 119 − 50.5 = 68.5.
               Assert.Equal({119D.ToString("c"), 50.5D.ToString("c"), 32.21D.ToString("c"), 68.5D.ToString("c")}, {k.txtEinnahmen.Text, k.txtAusgaben.Text, k.txtMwst.Text, k.txtSaldo.Text})

               ' Row 0 is the Honig booking, so TSChange opens the edit for that booking and
               ' records a "Kasse Ändern:" message containing its text.
               k.DGVKasse.CurrentCell = k.DGVKasse.Rows(0).Cells("Buchtext")
               Dialoge.Clear()
               k.TSChange.PerformClick()
               Assert.Contains(Dialoge, Function(d) d.StartsWith("Kasse Ändern: ") AndAlso d.Contains("Honig"))
               modVariablen.KasseÄndernModus = True
               ' A new default instance is created here because the earlier one was closed. With
               ' the mode set to True, it loads the selected booking.
               b = F.frmkasseBuchen
               b.Show()
               b.txtBuchtext.Text = "Honig 10 Gläser"
               b.TSSave.PerformClick()
               ' Changing only the text keeps the stored VAT at 22.61.
               Assert.Equal("Honig 10 Gläser|22.61", Wert("SELECT Buchtext || '|' || round(Mwst, 2) FROM Kasse WHERE Konto = '5000'"))
               ' Saving in edit mode resets KasseÄndernModus to False.
               Assert.False(modVariablen.KasseÄndernModus)
               ' Mit der letzten Zeile gewählt ins Vorjahr (eine Buchung): dessen Summen.
               modSubModule.execNQuery("INSERT INTO Kasse (ID,Jahr,Datum,Konto,Buchtext,Einnahmebetrag,Ausgabebetrag,Mwst) VALUES (1," & (Today.Year - 1) & ",'20.08." & (Today.Year - 1) & "','5000','Fest',200,0,0)")
               k.DGVKasse.CurrentCell = k.DGVKasse.Rows(1).Cells("Buchtext")
               ' Moving one tab to the left from the current year shows the previous year, whose
               ' only booking gives totals of 200, 0 and 200.
               k.TabControl1.SelectedIndex -= 1
               Assert.Equal({200D.ToString("c"), 0D.ToString("c"), 200D.ToString("c")}, {k.txtEinnahmen.Text, k.txtAusgaben.Text, k.txtSaldo.Text})
           End Sub)
    End Sub

    <Fact>
    Public Sub Bestandskontrolle_Jahreswerte_und_Bewegungen_eines_Standes()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               ' StandID 53 is the Heimstand of the fresh database, with its veterinarian.
               modVariablen.StandID = 53
               Dim b = F.frmBestandskontrolle
               b.Show()
               ' Das aktuelle Jahr bekommt beim Öffnen seinen leeren Datensatz, kein anderes Jahr.
               Assert.Equal({Today.Year.ToString, "Heimstand", "Veterinär Veterinär"}, {b.TabControl1.SelectedTab.Text, b.lblStandbezeichnung.Text, b.txtNameVet.Text})
               ' Opening the form creates exactly one record, for the current year, with today's
               ' date as the wintering date in dd.MM.yyyy format.
               Assert.Equal("1|" & Today.Year & "|" & Today.ToString("dd.MM.yyyy"), Wert("SELECT COUNT(*) || '|' || MIN(Jahr) || '|' || MIN(Datum_Einwinterung) FROM StandBestandskontrolle WHERE StandID = 53"))
               b.txtAnzahlEingewintert.Text = "12"
               b.txtAnzahlAusgewintert.Text = "10"
               b.TSSave.PerformClick()
               Assert.Equal("12|10", Wert("SELECT Anzahl_Einwinterung || '|' || Anzahl_Auswinterung FROM StandBestandskontrolle"))
               b.TSZuNeu.PerformClick()
               b.txtAnzahl_Zugang.Text = "3"
               b.radioSchwarm.Checked = True
               b.txtZugang.Text = "Schwärme"
               b.TSZuSave.PerformClick()
               b.TSAbNeu.PerformClick()
               b.txtAnzahl_Abgang.Text = "1"
               b.radioVerkauf.Checked = True
               b.txtAbgang.Text = "Verkauf"
               b.TSAbSave.PerformClick()
               ' Eine automatische Abgangsbuchung (Völker auflösen) landet im Abgangs-Grid.
               modSubModule.Stand_StandBestandskontrolleBewegung_Speichern(False, 53, "Heimstand", Today.Year, "", 2, "Aufgelöst", "", "", "4", "Verlust", "")
               b.TabControl1.SelectedIndex = 0
               ' Switching to the first tab and then to the last makes the form reload the year's
               ' movements, so the booking added outside the form appears.
               b.TabControl1.SelectedIndex = b.TabControl1.TabCount - 1
               ' One arrival, plus two departures: the one entered in the form and the automatic
               ' one.
               Assert.Equal({1, 2}, {b.BSJahrBewegungZu.Count, b.BSJahrBewegungAb.Count})
               Assert.Equal("Schwarm", b.BSJahrBewegungZu.Current("Herkunft"))
               ' Bestand: 10 ausgewintert + 3 Zugang - 3 Abgang = 10
               Assert.Equal("10", Wert("SELECT k.Anzahl_Auswinterung + SUM(CASE WHEN b.Zugang <> '' THEN b.Anzahl ELSE -b.Anzahl END) FROM StandBestandskontrolle k JOIN StandBestandsBewegungen b ON b.StandID = k.StandID AND b.Jahr = k.Jahr").ToString)
               Dialoge.Clear()
               ' TSAbUp binds all three movements to BSJahrBewegung and records a
               ' "Bestandskontrolle-Bewegungen:" message.
               b.TSAbUp.PerformClick()
               Assert.Equal(3, b.BSJahrBewegung.Count)
               Assert.Contains(Dialoge, Function(d) d.StartsWith("Bestandskontrolle-Bewegungen:"))
           End Sub)
    End Sub

    Private Shared Function Druck() As String
        ' Returns the embedded report name without its namespace prefix, a colon and the number of
        ' bound rows, for example "Report_Konten.rdlc:28".
        Return F.frmDrucken.ReportViewer.LocalReport.ReportEmbeddedResource.Replace("Imkereiverwaltung_3._0.", "") & ":" & F.frmDrucken.BindingSource.Count
    End Function

    <Fact>
    Public Sub Kontenplan_neues_Konto_ueber_btnSave_und_Liste_drucken()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               ' A snapshot of every account is taken before the change. It later shows that New,
               ' Change and Save left the other accounts untouched.
               Dim Vorher = Wert("SELECT group_concat(Konto || Bezeichnung || Belegart) FROM Konten")
               Dim ko = F.frmKasseKonten
               ko.Show()
               ' Neu, während das dritte Konto gewählt ist; danach Ändern und Speichern
               ko.BindingSourceKonten.Position = 2
               ko.TSNeu.PerformClick()
               ko.txtKonto.Text = "5800"
               ko.txtBezeichnung.Text = "Pollenverkauf"
               ' txtArt gets focus before its text is set, as happens when a user types into it.
               ko.txtArt.Focus()
               ko.txtArt.Text = "E"
               ko.btnSave.PerformClick()
               Assert.Equal("5800E", Wert("SELECT Konto || Belegart FROM Konten WHERE Bezeichnung = 'Pollenverkauf'"))
               ' The 28 accounts include the new one, and the printed list further down counts the
               ' same 28 rows.
               Assert.Equal(28, ko.BindingSourceKonten.Count)
               ko.TSChange.PerformClick()
               ko.TSSave.PerformClick()
               ' Change followed by Save with no edits must leave every other account exactly as
               ' it was in the snapshot.
               Assert.Equal(Vorher, Wert("SELECT group_concat(Konto || Bezeichnung || Belegart) FROM Konten WHERE Bezeichnung <> 'Pollenverkauf'"))
               ko.TSPrint.PerformClick()
               Assert.Equal("Report_Konten.rdlc:28", Druck())
               F.frmDrucken.Close()
               ko.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Inventar_anlegen_drucken_nach_Excel_und_Abschreibung_linear_und_degressiv()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               F.frmMain.OutBar1.RaiseItemClick("verwaltung", "inventar")
               Dim inv = F.frmInventar
               inv.TSNeu.PerformClick()
               inv.txtKennung.Text = "Schleuder"
               inv.txtBezeichnung.Text = "Honigschleuder"
               inv.txtKaufpreis.Text = "1000"
               inv.TSSave.PerformClick()
               ' The purchase price is stored as a real number ("1000.0"), and the purchase date
               ' defaults to today.
               Assert.Equal("Schleuder|1000.0|" & Today.ToString("dd.MM.yyyy"), Wert("SELECT Kennung || '|' || Kaufpreis || '|' || Kaufdatum FROM Inventar"))
               ' The status bar ends with the total purchase value.
               Assert.EndsWith(1000D.ToString("c"), inv.ToolStripStatusLabel1.Text)
               inv.TSPrint.PerformClick()
               Assert.Equal("Report_Inventar.rdlc:1", Druck())
               F.frmDrucken.Close()
               IO.Directory.CreateDirectory(modVariablen.MyExcelPath)
               inv.TSExcel.PerformClick()
               ' The Excel export writes one semicolon-separated row per item, starting with the
               ' position, Kennung and Bezeichnung.
               Assert.Contains("1;Schleuder;Honigschleuder;", IO.File.ReadAllText(modVariablen.MyExcelPath.Replace("\", "/") & "Inventar.xls"))

               ' AfA (TSAfa gibt es nur in der Vollversion; Abschreibung öffnet frmInventarAfa zur aktuellen Zeile).
               Dim afa = F.frmInventarAfa
               afa.Show()
               afa.radioLinear.Checked = True
               Assert.True(afa.radioLinear.Checked)
               afa.txtNutzung.Text = "4"
               afa.TSNeu.PerformClick()
               ' Die erste Zeile trägt den Kaufpreis, jedes Folgejahr ein Viertel davon.
               Assert.Equal("0:1000 250:750 250:500 250:250 250:0", Wert("SELECT group_concat(CAST(Afa AS INT) || ':' || CAST(Restbuchwert AS INT), ' ') FROM (SELECT * FROM InventarAfa ORDER BY Jahr)"))
               afa.radioDegressiv.Checked = True
               afa.txtNutzung.Text = "3"
               afa.TSNeu.PerformClick()
               afa.TSSave.PerformClick()
               ' Degressiv: 30 % vom jeweiligen Restbuchwert.
               Assert.Equal("0:1000 300:700 210:490 147:343", Wert("SELECT group_concat(CAST(Afa AS INT) || ':' || CAST(Restbuchwert AS INT), ' ') FROM (SELECT * FROM InventarAfa ORDER BY Jahr)"))
               ' After saving, the item carries the depreciation flag 1, linear 0, declining 1 and
               ' a rate of 30.
               Assert.Equal("1|0|1|30", Wert("SELECT CAST(Afa AS INT) || '|' || AfaLinear || '|' || Afadegressiv || '|' || CAST(AfaProz AS INT) FROM Inventar"))
               ' Ein Satz, der keine Zahl ist: der Plan entsteht nicht, Speichern bleibt aus.
               afa.txtAfaProz.Text = "x"
               afa.TSNeu.PerformClick()
               Assert.False(afa.TSSave.Enabled)
               afa.Close()
               inv.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Abschreibung_wieder_geoeffnet_zeigt_den_gespeicherten_Plan()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               F.frmMain.OutBar1.RaiseItemClick("verwaltung", "inventar")
               Dim inv = F.frmInventar
               inv.TSNeu.PerformClick()
               inv.txtKennung.Text = "Wagen"
               inv.txtBezeichnung.Text = "Wanderwagen"
               inv.txtKaufpreis.Text = "2400"
               inv.TSSave.PerformClick()
               Dim afa = F.frmInventarAfa
               afa.Show()
               afa.radioLinear.Checked = True
               afa.txtBeginn.Text = "2025"
               afa.txtNutzung.Text = "8"
               afa.TSNeu.PerformClick()
               afa.TSSave.PerformClick()
               afa.Close()
               ' Wieder geöffnet: der gespeicherte Plan (2400 / 8 = 300 je Jahr), nicht die Vorgaben der Radios.
               afa = F.frmInventarAfa
               afa.Show()
               ' The reopened form is a new default instance. It must load the start year 2025,
               ' the 8 years, the end year 2025 + 8 = 2033 and 2400 / 8 = 300 per year from the
               ' database.
               Assert.Equal({"2025", "8", "2033", "300"}, {afa.txtBeginn.Text, afa.txtNutzung.Text, afa.txtEnde.Text, afa.txtAfaJahr.Text})
               afa.Close()
               inv.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Gewinnermittlung_Wirtschaftsjahr_mit_erstem_und_letztem_Tag_und_ohne_Buchung_im_ersten_Jahr()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               ' Wirtschaftsjahr 2025 (01.07.2025-30.06.2026): 50 + 100 + 30 Einnahmen, 20 Ausgaben, eine Buchung ohne Beträge; 777 und 999 liegen davor und danach.
               ' Wirtschaftsjahr 2023 hat nur eine Buchung im Folgejahr (15.05.2024: 15).
               For Each z In {"1|30.06.2025|777|0", "2|01.07.2025|50|0", "3|15.10.2025|100|0", "4|15.03.2026|0|20", "5|30.06.2026|30|0", "6|01.07.2026|999|0", "7|15.05.2024|15|0", "8|15.08.2025|NULL|NULL"}
                   Dim t = z.Split("|"c)
                   ' Mid(t(1), 7) takes the year part of the dd.MM.yyyy date, for example "2025"
                   ' from "30.06.2025". An unquoted NULL becomes an SQL NULL amount.
                   modSubModule.execNQuery("INSERT INTO Kasse (ID,Jahr,Datum,Konto,Bezeichnung,Buchtext,Beleg,Einnahmebetrag,Ausgabebetrag,Mwst) VALUES (" & t(0) & "," & Mid(t(1), 7) & ",'" & t(1) & "','5000','Honigverkauf','x','-'," & t(2) & "," & t(3) & ",0)")
               Next
               Dim g = F.frmGewinn_Verlust
               g.Show()
               For Each WJ In {"2025", "2023"}
                   g.TabControl1.SelectedTab = g.TabControl1.TabPages.Cast(Of TabPage).First(Function(p) p.Text = WJ)
                   ' Selecting a tab in code raises no Click, so the protected OnClick is invoked
                   ' through reflection to raise the tab control's Click event, as a mouse click
                   ' would.
                   GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g.TabControl1, {EventArgs.Empty})
                   ' Fiscal year 2025 includes 01.07.2025 and 30.06.2026 but not 777 and 999: 50 +
                   ' 100 + 30 = 180, minus 20 = 160. Fiscal year 2023 only contains 15 on
                   ' 15.05.2024.
                   Dim Soll = If(WJ = "2025", {180D, 20D, 160D}, {15D, 0D, 15D})
                   Assert.Equal(Soll.Select(Function(d) d.ToString("c")), {g.lblEinnahme.Text, g.lblAusgabe.Text, g.lblSumme.Text})
               Next
               g.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Gewinnermittlung_Wirtschaftsjahr_Juli_bis_Juni_und_Kalenderjahr()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               Dim J As Integer = Today.Year - 1
               ' Bookings around the previous year J. Income of 100 in March and 200 in August of
               ' J. Expense of 50 in February J+1 and 70 in September J+1. One booking has no
               ' amounts.
               For Each z In {"1|15.03." & J & "|100|0", "2|15.08." & J & "|200|0", "3|15.02." & (J + 1) & "|0|50", "4|15.09." & (J + 1) & "|0|70", "5|15.04." & J & "|NULL|NULL"}
                   Dim t = z.Split("|"c)
                   modSubModule.execNQuery("INSERT INTO Kasse (ID,Jahr,Datum,Konto,Bezeichnung,Buchtext,Beleg,Einnahmebetrag,Ausgabebetrag,Mwst) VALUES (" & t(0) & "," & Mid(t(1), 7) & ",'" & t(1) & "','5000','Honigverkauf','x','-'," & t(2) & "," & t(3) & ",0)")
               Next
               Dim g = F.frmGewinn_Verlust
               g.Show()
               ' Der vorletzte Tab (Vorjahr) ist gewählt, das Wirtschaftsjahr geht vom 01.07. bis 30.06.
               Assert.Equal({J.ToString, 200D.ToString("c"), 50D.ToString("c"), 150D.ToString("c")}, {g.TabControl1.SelectedTab.Text, g.lblEinnahme.Text, g.lblAusgabe.Text, g.lblSumme.Text})
               Assert.Equal(2, CInt(Wert("SELECT COUNT(*) FROM Gewinnermittlung")))
               ' Calendar year J covers both incomes, 100 + 200 = 300. Neither expense is dated in
               ' J.
               g.radioKalender.PerformClick()
               Assert.Equal({300D.ToString("c"), 0D.ToString("c"), 300D.ToString("c")}, {g.lblEinnahme.Text, g.lblAusgabe.Text, g.lblSumme.Text})
               Assert.Contains("01.01." & J & "-31.12." & J, g.lblGewinnermittlung.Text)
               ' Der Druck des Kalenderjahres zählt die Buchung ohne Beträge als 0 und hat beide Seiten.
               g.PrintDocument1.PrintController = New Drawing.Printing.PreviewPrintController
               g.PrintDocument1.Print()
               Assert.Equal(2, CType(g.PrintDocument1.PrintController, Drawing.Printing.PreviewPrintController).GetPreviewPageInfo().Length)
               ' Mit der Tastatur auf "Alle" (kein Click), dann Wirtschaftsjahr und ein Klick auf das Jahr.
               g.TabControl1.SelectedIndex = g.TabControl1.TabCount - 1
               g.radioWiJahr.PerformClick()
               ' Counting back three from the end selects the tab for year J.
               g.TabControl1.SelectedIndex = g.TabControl1.TabCount - 3
               GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g.TabControl1, {EventArgs.Empty})
               Assert.Equal({"01.07." & J & "-30.06." & (J + 1), 200D.ToString("c"), 50D.ToString("c")}, {g.lblWiJahr.Text, g.lblEinnahme.Text, g.lblAusgabe.Text})
               g.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Fahrzeug_mit_Kosten_schreibt_den_Kilometerpreis()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               Dim fz = F.frmFahrzeuge
               fz.Show()
               fz.TSNeu.PerformClick()
               fz.txtKennzeichen.Text = "B-BI 1"
               fz.txtBeginnKilometer.Text = "10000"
               fz.TSSave.PerformClick()
               Assert.Equal("B-BI 1", fz.lblKennz.Text)
               fz.TSKosten.PerformClick()
               fz.txtKmStand.Text = "11000"
               fz.txtLiter.Text = "50"
               fz.txtKKraftstoffe.Text = "100"
               fz.txtKSteuern.Text = "50"
               fz.TSSaveK.PerformClick()
               ' (100 + 50) € auf 1000 km
               Assert.Equal("B-BI 1|11000.0|100.0|50.0", Wert("SELECT Kennzeichen || '|' || kmStand || '|' || Kraftstoffe || '|' || Steuern FROM Fahrzeugkosten"))
               ' 1000 km driven (11000 − 10000) with 100 + 50 in costs gives 0.15 per km.
               Assert.Equal(0.15D.ToString("c"), fz.lblSchnitt.Text)
               ' 50 L auf 1000 km: 5 L je 100 km
               Assert.Equal("5 L", fz.lblSchnittLiter.Text)
               ' The per-km price is also stored in Fahrzeuge and compared to three decimal
               ' places.
               Assert.Equal(0.15, CDbl(Wert("SELECT kmpreis FROM Fahrzeuge")), 3)
               fz.Close()
           End Sub)
    End Sub

    ' Ein Fahrzeug mit drei Kostenbuchungen, dann eines mit zwei (das Öffnen lädt das letzte)
    <Fact>
    Public Sub Fahrzeug_mit_weniger_Kosten_nach_einem_mit_mehr()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               Dim fz = F.frmFahrzeuge
               fz.Show()
               For Each Fahrzeug In {"HH-AB 11", "HH-CD 22"}
                   fz.TSNeu.PerformClick()
                   fz.txtKennzeichen.Text = Fahrzeug
                   fz.txtBeginnKilometer.Text = "10000"
                   fz.TSSave.PerformClick()
                   fz.TSKosten.PerformClick()
                   ' The first vehicle gets three bookings (11000 to 13000) and the second gets
                   ' two. The first booking of each vehicle is entered straight after TSKosten
                   ' without TSNeuK.
                   For km = 11000 To If(Fahrzeug = "HH-AB 11", 13000, 12000) Step 1000
                       If km > 11000 Then fz.TSNeuK.PerformClick()
                       fz.txtKmStand.Text = km
                       fz.txtKKraftstoffe.Text = "40"
                       fz.TSSaveK.PerformClick()
                   Next
                   ' TSCar returns to the vehicle view before the next vehicle is created.
                   fz.TSCar.PerformClick()
               Next
               fz.Close()
               fz = F.frmFahrzeuge
               fz.Show()
               Assert.Equal("HH-CD 22", fz.lblKennz.Text)
               ' The reopened form shows the last vehicle, with 2 × 40 = 80 in total costs.
               Assert.Equal(80D.ToString("c"), fz.lblGesamteKosten.Text)
               fz.TSKosten.PerformClick()
               fz.TSNeuK.PerformClick()
               fz.txtKmStand.Text = "13000"
               fz.txtKKraftstoffe.Text = "40"
               fz.TSSaveK.PerformClick()
               ' A third booking added to the vehicle that had fewer bookings is stored, giving
               ' three rows for HH-CD 22.
               Assert.Equal(3L, CLng(Wert("SELECT COUNT(*) FROM Fahrzeugkosten WHERE Kennzeichen='HH-CD 22'")))
               fz.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Bestandsbuch_Behandlung_eintragen_und_beide_Listen_drucken()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               Dim bb = F.frmBestandsbuch
               bb.Show()
               Assert.Equal({Today.Year.ToString, "Heimstand", "Varroa"}, {bb.TabControl1.SelectedTab.Text, bb.txtStand.Text, bb.txtKrankheit.Text})
               bb.TSSave.PerformClick() ' das Jahr ohne Eintrag hat keine Zeile zu ändern
               bb.TSNeu.PerformClick()
               bb.txtMenge.Text = "2"
               bb.TSSave.PerformClick()
               ' The entry takes the stand, StandID 53, the current year and Varroa from the
               ' defaults. The quantity is stored as real ("2.0").
               Assert.Equal("Heimstand|53|" & Today.Year & "|Varroa|2.0", Wert("SELECT Stand || '|' || StandID || '|' || Jahr || '|' || Krankheit || '|' || Menge FROM StockKrankheiten"))
               Assert.Equal(1, bb.DGVBestandsbuch.RowCount)
               bb.TSPrint.PerformClick()
               ' The two print buttons use different reports, each of which receives the one
               ' entry.
               Assert.Equal("Report_BestandsbuchNeu.rdlc:1", Druck())
               F.frmDrucken.Close()
               bb.TSPrint2.PerformClick()
               Assert.Equal("Report_BestandsbuchNEU2.rdlc:1", Druck())
               F.frmDrucken.Close()
               ' Dezember des Vorjahres: Jahr aus dem gewählten Datum, Kosten mit Cent (250 ml zu 6,80 € je 1000 ml).
               Dim J As Integer = Today.Year - 1
               bb.TSNeu.PerformClick()
               bb.txtDatum.Value = New Date(J, 12, 20)
               ' An input that is not a number is entered first. The valid value that follows must
               ' still produce a cost.
               bb.txtMenge.Text = "2a"
               bb.txtMenge.Text = "2,5"
               ' 2.5 ml at 6.80 per 1000 ml gives 0.017, shown as 0.02.
               Assert.Equal(0.02D.ToString("c"), bb.txtKostenAnwendung.Text)
               bb.txtMenge.Text = "250"
               ' 250 ml at 6.80 per 1000 ml gives 1.70.
               Assert.Equal(1.7D.ToString("c"), bb.txtKostenAnwendung.Text)
               bb.TSSave.PerformClick()
               ' The year is taken from the chosen date, J, not from the selected tab.
               Assert.Equal(J & "|1.7", Wert("SELECT Jahr || '|' || KostenAnwendung FROM StockKrankheiten WHERE Menge = 250"))
               ' Unter "Alle" die ältere Zeile ändern: ihr Datum bleibt.
               bb.TabControl1.SelectedIndex = bb.TabControl1.TabCount - 1
               bb.DGVBestandsbuch.CurrentCell = bb.DGVBestandsbuch.Rows(1).Cells("Stand")
               ' Moving to row 1 and then back to row 0 changes the current row, so the older
               ' entry in row 0 is the one loaded before saving.
               bb.DGVBestandsbuch.CurrentCell = bb.DGVBestandsbuch.Rows(0).Cells("Stand")
               bb.TSSave.PerformClick()
               Assert.Equal("20.12." & J, Wert("SELECT Datum FROM StockKrankheiten WHERE Menge = 250"))
               ' Von "Alle" (zwei Zeilen) ins Vorjahr: die Liste zeigt dessen eine Zeile.
               bb.TabControl1.SelectedIndex = bb.TabControl1.TabCount - 3
               Assert.Equal(1, bb.DGVBestandsbuch.RowCount)
               bb.Close()
           End Sub)
    End Sub

End Class
