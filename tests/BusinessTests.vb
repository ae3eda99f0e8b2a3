Imports System.Reflection
Imports Imkereiverwaltung_3._0

''' <summary>Kasse, Konten, Inventar und AfA, Gewinnermittlung, Fahrzeuge, Bestandsbuch und Bestandskontrolle (Issue 9).</summary>
Public Class BusinessTests

    Private Shared ReadOnly Property F As Imkereiverwaltung_3._0.My.MyProject.MyForms
        Get
            Return Imkereiverwaltung_3._0.My.MyProject.Forms
        End Get
    End Property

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
               Assert.Contains(Dialoge, Function(d) d.StartsWith("Kasse:"))
               Dim k = F.frmKasseMain
               k.Show()
               Assert.Equal("Alle", k.TabControl1.TabPages(k.TabControl1.TabCount - 1).Text)
               Assert.Equal(Today.Year.ToString, k.JahrTextBox.Text)

               modVariablen.KasseÄndernModus = False
               Dim b = F.frmkasseBuchen
               b.Show()
               b.chkMwst.Checked = True
               b.ComboBoxKonto.Text = "Honigverkauf"
               Assert.Equal("E", b.txtBelegart.Text)
               b.txtBuchtext.Text = "Honig"
               b.txtEinnahmebetrag.Text = "119"
               b.TSSave.PerformClick()
               b.TSNeu.PerformClick()
               b.ComboBoxKonto.Text = "Beutenteile"
               b.chkInventar.Checked = True
               b.txtBuchtext.Text = "Zarge"
               b.txtAusgabebetrag.Text = "50,5"
               b.TSSave.PerformClick()
               b.Close()
               ' MwSt = Betrag / 100 * Satz (19 % aus MyAdress), bei der Einnahme wie bei der Ausgabe.
               Assert.Equal("22.61|5000|" & Today.Year, Wert("SELECT round(Mwst, 2) || '|' || Konto || '|' || Jahr FROM Kasse WHERE Buchtext = 'Honig'"))
               Assert.Equal("9.6|1000", Wert("SELECT round(Mwst, 2) || '|' || Konto FROM Kasse WHERE Buchtext = 'Zarge'"))
               Assert.Equal("Zarge", Wert("SELECT Bezeichnung FROM Inventar"))
               Assert.Equal(2, k.DGVKasse.RowCount)
               Assert.Equal({119D.ToString("c"), 50.5D.ToString("c"), 32.21D.ToString("c"), 68.5D.ToString("c")}, {k.txtEinnahmen.Text, k.txtAusgaben.Text, k.txtMwst.Text, k.txtSaldo.Text})

               k.DGVKasse.CurrentCell = k.DGVKasse.Rows(0).Cells("Buchtext")
               Dialoge.Clear()
               k.TSChange.PerformClick()
               Assert.Contains(Dialoge, Function(d) d.StartsWith("Kasse Ändern: ") AndAlso d.Contains("Honig"))
               modVariablen.KasseÄndernModus = True
               b = F.frmkasseBuchen
               b.Show()
               b.txtBuchtext.Text = "Honig 10 Gläser"
               b.TSSave.PerformClick()
               Assert.Equal("Honig 10 Gläser|22.61", Wert("SELECT Buchtext || '|' || round(Mwst, 2) FROM Kasse WHERE Konto = '5000'"))
               Assert.False(modVariablen.KasseÄndernModus)
           End Sub)
    End Sub

    <Fact>
    Public Sub Bestandskontrolle_Jahreswerte_und_Bewegungen_eines_Standes()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               modVariablen.StandID = 53
               Dim b = F.frmBestandskontrolle
               b.Show()
               ' Das aktuelle Jahr bekommt beim Öffnen seinen leeren Datensatz, kein anderes Jahr.
               Assert.Equal({Today.Year.ToString, "Heimstand", "Veterinär Veterinär"}, {b.TabControl1.SelectedTab.Text, b.lblStandbezeichnung.Text, b.txtNameVet.Text})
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
               b.TabControl1.SelectedIndex = b.TabControl1.TabCount - 1
               Assert.Equal({1, 2}, {b.BSJahrBewegungZu.Count, b.BSJahrBewegungAb.Count})
               Assert.Equal("Schwarm", b.BSJahrBewegungZu.Current("Herkunft"))
               ' Bestand: 10 ausgewintert + 3 Zugang - 3 Abgang = 10
               Assert.Equal("10", Wert("SELECT k.Anzahl_Auswinterung + SUM(CASE WHEN b.Zugang <> '' THEN b.Anzahl ELSE -b.Anzahl END) FROM StandBestandskontrolle k JOIN StandBestandsBewegungen b ON b.StandID = k.StandID AND b.Jahr = k.Jahr").ToString)
               Dialoge.Clear()
               b.TSAbUp.PerformClick()
               Assert.Equal(3, b.BSJahrBewegung.Count)
               Assert.Contains(Dialoge, Function(d) d.StartsWith("Bestandskontrolle-Bewegungen:"))
           End Sub)
    End Sub

End Class
