Imports System.Reflection
Imports Imkereiverwaltung_3._0
Imports F = Imkereiverwaltung_3._0.My.MyProject

''' <summary>Adressen, Artikel und Lager, Schleuderung und Abfüllung, Aufträge.</summary>
Public Class GeschaeftTests

    ''' <summary>
    ''' Calls the protected Control.OnClick through reflection, so the control reacts as it would to
    ''' a mouse click. A CheckBox with AutoCheck toggles, a RadioButton becomes checked, and the
    ''' Click handlers run. Setting Checked directly would not raise those handlers.
    ''' </summary>
    Private Shared Sub Klick(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Frische Datenbank, Hauptfenster offen (lädt die Sprachtabellen).</summary>
    Private Shared Sub Start()
        ' Every test calls this first. The database is reset on the calling thread, then the main
        ' form is shown and enabled on the UI thread. Clearing Dialoge last means each later
        ' Assert.Contains over Dialoge sees only the messages recorded during the current test.
        FrischeDatenbank()
        UI(Sub()
               If Not F.Forms.frmMain.Visible Then F.Forms.frmMain.Show()
               F.Forms.frmMain.Enabled = True
               Dialoge.Clear()
           End Sub)
    End Sub

    ''' <summary>
    ''' Closes every open form except the main window, so the next test finds only frmMain still
    ''' open. Closed default forms are created anew by My.Forms on their next use.
    ''' </summary>
    Private Shared Sub Schliessen()
        ' The list is a snapshot because Close removes the form from Application.OpenForms, which
        ' would otherwise change the collection while it is being enumerated.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not TypeOf f Is frmMain Then f.Close()
        Next
    End Sub

    <Fact>
    Public Sub Artikel_anlegen_Lager_buchen_mit_Kasse_und_Lagerbuchungen_zeigen()
        Start()
        UI(Sub()
               Dim a = F.Forms.frmArtikel
               a.Show()
               ' Tab index 3 picks the group the new article is saved under, as the first assert
               ' shows by finding it with Artikelgruppe '3'. The price text "4,50" is read with a
               ' decimal comma as 4.5.
               a.TabControl1.SelectedIndex = 3
               a.TSNeu.PerformClick()
               a.txtArtikelbezeichnung1.Text = "Waldhonig 250 g"
               a.txtVerkaufspreis.Text = "4,50"
               a.TSSave.PerformClick()
               Assert.Equal("Waldhonig 250 g", Wert("SELECT Artikelbezeichnung1 FROM Artikel WHERE Artikelgruppe='3' AND Verkaufspreis=4.5"))
               Assert.Equal("Waldhonig 250 g", a.BindingSourceArtikel.Current("Artikelbezeichnung1"))
               ' Zugang 10, Abgang 3 mit Kassenbuchung zum Verkaufspreis
               a.btnZu.PerformClick()
               ' The stock arithmetic is 10 in, then 3 out, leaving the 7 checked in
               ' txtLagermenge. The cash box is ticked only between the two saves, so only the
               ' outflow books a receipt: 3 × 4.50 = 13.50.
               a.txtLagerMengeZugang.Text = "10"
               a.btnSave.PerformClick()
               a.chkkassenbuchung.Checked = True
               a.btnAb.PerformClick()
               a.txtLagerMengeAbgang.Text = "3"
               a.btnSave.PerformClick()
               Assert.Equal("7", a.txtLagermenge.Text)
               Assert.Equal(13.5, CDbl(Wert("SELECT Einnahmebetrag FROM Kasse")))
               ' The cash row must carry the same account that the article form shows in txtKonto.
               Assert.Equal(a.txtKonto.Text, Wert("SELECT Konto FROM Kasse"))
               ' Lagerbuchungen aller Artikel der Gruppe, Korrektur über frmLagerbuchungAendern
               a.TSLager.PerformClick()
               ' TSLager only produces a message here, which is recorded in Dialoge. frmLager is
               ' then opened directly, with the tab variable set first, so it lists group 3 and
               ' finds exactly the two bookings made above.
               Assert.Contains(Dialoge, Function(d) d.StartsWith("Lagerbewegung"))
               modVariablen.AktivTabulatorLager = 3
               F.Forms.frmLager.Show()
               Assert.Equal(2, F.Forms.frmLager.BindingSourceLager.Count)
               ' Korrektur: die aktuelle Buchung auf ein anderes Fertigprodukt umbuchen
               Dim k = F.Forms.frmLagerbuchungAendern
               k.Show()
               ' SelectedValue is given the product name. The re-booking is checked through the
               ' Lager row that frmLager currently points to, which must now carry article number
               ' 910.
               k.txtArtikelFertigprodukt.SelectedValue = "Rapshonig im DIB-Glas"
               k.TSSave.PerformClick()
               Assert.Equal("910", Wert("SELECT Artikelnummer FROM Lager WHERE ID=" & F.Forms.frmLager.BindingSourceLager.Current("ID")))
               ' Alle Buchungen zeigen, die letzte im Grid wählen und löschen: gelöscht wird die gewählte, nicht die erste
               k.TSAlle.PerformClick()
               ' The ID is read before the grid selection moves, so the first assert checks that
               ' exactly the chosen row was deleted. The second assert checks that one of the two
               ' group-3 bookings remains.
               Dim Gewaehlt As Object = k.DGVLager.Rows(k.DGVLager.RowCount - 1).Cells("ID").Value
               k.DGVLager.CurrentCell = k.DGVLager.Rows(k.DGVLager.RowCount - 1).Cells("Buchtext")
               ' This is called before the delete click, and the asserts after it expect the
               ' chosen booking to be gone.
               Ja_sagen()
               k.TSCancel.PerformClick()
               Assert.Equal(0L, CLng(Wert("SELECT COUNT(*) FROM Lager WHERE ID=" & Gewaehlt)))
               Assert.Equal(1L, CLng(Wert("SELECT COUNT(*) FROM Lager WHERE Artikelgruppe='3'")))
               Schliessen()
           End Sub)
    End Sub

    ' Der dritte Artikel eines Tabs gewählt, dann ein Tab mit zwei Artikeln
    <Fact>
    Public Sub Tabwechsel_vom_dritten_Artikel_zu_einem_Tab_mit_zwei_Artikeln()
        Start()
        UI(Sub()
               Dim a = F.Forms.frmArtikel
               a.Show()
               a.TabControl1.SelectedIndex = 3
               ' Adds a further article to tab 3, so that position 2 exists there before the tab
               ' is switched.
               a.TSNeu.PerformClick()
               a.txtArtikelbezeichnung1.Text = "Lindenhonig 250 g"
               a.TSSave.PerformClick()
               a.BindingSourceArtikel.Position = 2
               ' Tab 1 holds only two articles, so position 2 no longer exists. The text box must
               ' show whichever record the binding source now points to, and that record must be
               ' one of this tab's two articles.
               a.TabControl1.SelectedIndex = 1
               Assert.Equal("2 Artikel", a.ToolStripStatusLabel1.Text)
               Assert.Equal(a.BindingSourceArtikel.Current("Artikelbezeichnung1"), a.txtArtikelbezeichnung1.Text)
               Assert.Contains(a.txtArtikelbezeichnung1.Text, {"Blütenhonig", "Rapshonig"})
               Schliessen()
           End Sub)
    End Sub

    ' Zwei Fertigprodukte mit Vorgabe, das zweite gewählt, dann ein drittes ohne Vorgabe: es bekommt eine eigene, die des ersten bleibt
    <Fact>
    Public Sub Artikelvorgabe_fuer_ein_Fertigprodukt_ohne_Vorgabe()
        Start()
        ' Article 920 in group 3 starts without a Vorgabe. It is the product the loop reaches at
        ' index 2.
        modSubModule.execNQuery("INSERT INTO Artikel (ID,Artikelnummer,Artikelgruppe,Artikelbezeichnung1) VALUES (90,'920','3','Waldhonig im Neutralglas')")
        UI(Sub()
               Dim v = F.Forms.frmArtikelvorgaben
               v.Show()
               ' For each pass i, the Sorte index i Mod 2 gives 0, 1, 0 and the Behälter index i \
               ' 2 gives 0, 0, 1. So only the third product is saved with the second container.
               For Each i In {0, 1, 2}
                   ' Vor dem dritten (ohne Vorgabe) steht das zweite
                   If i = 2 Then v.txtArtikelFertigprodukt.SelectedIndex = 1
                   v.txtArtikelFertigprodukt.SelectedIndex = i
                   v.txtSorte.SelectedIndex = i Mod 2
                   v.txtArtikelBehaelter.SelectedIndex = i \ 2
                   v.TSSave.PerformClick()
               Next
               ' Three rows mean the third save added its own Vorgabe instead of overwriting the
               ' one of the product selected just before it. Product 900 keeps its container and
               ' 920 holds the other one.
               Assert.Equal(3L, CLng(Wert("SELECT COUNT(*) FROM ArtikelVorgabenFertigprodukte")))
               Assert.Equal("Honigglas neutral", Wert("SELECT ArtikelBezBehaelter FROM ArtikelVorgabenFertigprodukte WHERE ArtikelNrFertig='900'"))
               Assert.Equal("Honigglas DIB", Wert("SELECT ArtikelBezBehaelter FROM ArtikelVorgabenFertigprodukte WHERE ArtikelNrFertig='920'"))
               Schliessen()
           End Sub)
    End Sub

    <Fact>
    Public Sub Schleudern_und_Abfuellen_buchen_Lager_und_Etiketten()
        Start()
        UI(Sub()
               Dim s = F.Forms.frmSchleuderung
               s.Show()
               ' Saving 40 kg of charge A1 books a stock inflow on article 1001 of group 1.
               s.txtSorte.SelectedIndex = 0
               s.txtCharge.Text = "A1"
               s.txtKg.Text = "40"
               s.TSSave.PerformClick()
               Assert.Equal(1, s.BSSchleuderung.Count)
               Assert.Equal(40.0, CDbl(Wert("SELECT Zugang FROM Lager WHERE Artikelgruppe='1' AND Artikelnummer='1001'")))
               s.Close()

               Dim a = F.Forms.frmAbfüllung
               a.Show()
               a.TSNeu.PerformClick()
               a.txtSchleudercharge.SelectedIndex = 0
               a.txtArtikelBehaelter.SelectedIndex = 0
               a.txtArtikelFertigprodukt.SelectedIndex = 0
               ' Here 20 filled units count as 10 kg, which leaves 40 − 10 = 30 kg of the charge.
               ' Both fields must show these values before saving.
               a.txtMenge.Text = "20"
               Assert.Equal("10", a.txtMengeKg.Text)
               Assert.Equal("30", a.txtChargeTotal.Text)
               a.TSSave.PerformClick()
               ' One save books four things. The charge loses 10 kg (net group-1 stock 30),
               ' container article 100 of group 0 goes out by 20, finished product 900 of group 3
               ' comes in by 20, and a label row counts 20 for this filling.
               Assert.Equal(10.0, CDbl(Wert("SELECT Kg FROM Abfuellnachweis WHERE SchleuderCharge='A1'")))
               Assert.Equal(30.0, CDbl(Wert("SELECT SUM(Zugang) - SUM(Abgang) FROM Lager WHERE Artikelgruppe='1'")))
               Assert.Equal(20.0, CDbl(Wert("SELECT Abgang FROM Lager WHERE Artikelgruppe='0' AND Artikelnummer='100'")))
               Assert.Equal(20.0, CDbl(Wert("SELECT Zugang FROM Lager WHERE Artikelgruppe='3' AND Artikelnummer='900'")))
               Assert.Equal(20L, CLng(Wert("SELECT MengeAb FROM Etiketten WHERE AbfuellID=(SELECT ID FROM Abfuellnachweis)")))
               Assert.Equal(1, a.BindingSourceAbfüllung.Count)
               ' Liste 1 der Abfüllungen geht über Excel in eine Datei
               CType(a.TSPrint.DropDownItems("Click1"), ToolStripMenuItem).PerformClick()
               ' The "Click1" menu item writes the list to Abfuellung1.xls under MyExcelPath. Only
               ' the presence of the charge name in that file is checked.
               Assert.Contains("A1", IO.File.ReadAllText(modVariablen.MyExcelPath & "Abfuellung1.xls"))
               Schliessen()
           End Sub)
    End Sub

    ' Viermal nacheinander ("Neu") dieselbe Sorte aus der angebotenen ersten von zwei Chargen: alle mit Sorte und Los-Nr. der Charge, die Etiketten zählen alle
    <Fact>
    Public Sub Vier_Abfuellungen_derselben_Sorte_aus_der_angebotenen_Charge()
        Start()
        UI(Sub()
               Dim s = F.Forms.frmSchleuderung
               s.Show()
               s.txtSorte.SelectedIndex = 0
               ' Two charges of the same variety are saved, B7 first and B8 second. The fillings
               ' below never choose a charge themselves.
               s.txtCharge.Text = "B7"
               s.txtKg.Text = "60"
               s.TSSave.PerformClick()
               s.TSNeu.PerformClick()
               s.txtCharge.Text = "B8"
               s.txtKg.Text = "60"
               s.TSSave.PerformClick()
               s.Close()
               Dim a = F.Forms.frmAbfüllung
               a.Show()
               ' Each pass starts a new filling and sets only the quantity, so charge, variety and
               ' lot number come from what the form offers. The asserts require all four fillings
               ' to carry charge B7 with the current year in LoosNr.
               For Each Menge In {"20", "30", "10", "15"}
                   a.TSNeu.PerformClick()
                   a.txtMenge.Text = Menge
                   a.TSSave.PerformClick()
               Next
               Dim Sorte As String = Wert("SELECT Sorte FROM Schleuderung").ToString
               Assert.Equal(4L, CLng(Wert("SELECT COUNT(*) FROM Abfuellnachweis WHERE Sorte='" & Sorte & "' AND LoosNr='B7 - " & Date.Today.Year & "'")))
               ' The labels total 20 + 30 + 10 + 15 = 75. With the first range running 1 to 20 and
               ' the highest number at 75, the numbering continues from one filling to the next.
               Assert.Equal(75L, CLng(Wert("SELECT SUM(MengeAb) FROM Etiketten WHERE Sorte='" & Sorte & "'")))
               ' Je Glas ein Etikett: die Nummern der vier Abfüllungen laufen von 1 bis 75 (20 Gläser: 1 bis 20)
               Assert.Equal(20L, CLng(Wert("SELECT NrBis FROM Etiketten WHERE NrVon=1 AND Sorte='" & Sorte & "'")))
               Assert.Equal(75L, CLng(Wert("SELECT MAX(NrBis) FROM Etiketten WHERE Sorte='" & Sorte & "'")))
               Schliessen()
           End Sub)
    End Sub

    <Fact>
    Public Sub Auftrag_mit_Position_MwSt_und_erledigt_bucht_Lager_und_Kasse()
        Start()
        UI(Sub()
               Dim o = F.Forms.frmAuftrag
               o.Show()
               o.TSNeu.PerformClick()
               o.txtVorname.Text = "Eva"
               o.txtName.Text = "Muster"
               o.TSSave.PerformClick()
               ' The number is captured right after the first save, so later steps can be compared
               ' against it.
               Dim Nummer As String = Wert("SELECT Auftragsnummer FROM Auftrag WHERE Name='Muster'").ToString
               ' Position: 2 x 10,00 mit 7 % MwSt
               Klick(o.radioMWSTreduziert)
               ' The reduced-rate radio was clicked through Klick so its Click handler sets the
               ' rate. That gives 2 × 10.00 = 20.00 net, 7 % VAT of 1.40, and a total of 21.40.
               o.txtPosEinzelpreis.Text = "10"
               o.txtPosMenge.Value = 2
               o.TSSaveP.PerformClick()
               Assert.Equal(20.0, CDbl(Wert("SELECT Summe FROM Auftrag")), 2)
               Assert.Equal(1.4, CDbl(Wert("SELECT MWSt FROM Auftrag")), 2)
               Assert.Equal(21.4, CDbl(Wert("SELECT Endsumme FROM Auftrag")), 2)
               Assert.Equal(1, o.BSAuftragsPosititionen.Count)
               ' Jahr an der Nummer aus- und wieder eingeschaltet, am gespeicherten Auftrag: die gespeicherte Nummer bleibt
               Klick(o.chkundJahr)
               ' The second click returns the box to its starting state. Saving afterwards must
               ' keep the stored order number.
               Klick(o.chkundJahr)
               o.TSSave.PerformClick()
               Assert.Equal(Nummer, Wert("SELECT Auftragsnummer FROM Auftrag").ToString)
               ' Erledigt: Status E, Abgang der Position und Einnahme in der Kasse
               o.chkLagerbuchung.Checked = True
               ' Both boxes are set before the erledigt click, because that click does the
               ' booking. The stock outflow equals the position quantity 2, and the cash receipt
               ' equals the total 21.40 with the order number as voucher.
               o.chkKontoBuchung.Checked = True
               Klick(o.chkerledigt)
               Assert.Equal("E", Wert("SELECT Status FROM Auftrag"))
               Assert.Equal(2.0, CDbl(Wert("SELECT Abgang FROM Lager")))
               Assert.Equal(21.4, CDbl(Wert("SELECT Einnahmebetrag FROM Kasse")), 2)
               Assert.Equal(Nummer, Wert("SELECT Beleg FROM Kasse"))
               Schliessen()
           End Sub)
    End Sub

    ' Position unter 1 € mit geänderter Menge, danach eine neue Position (Menge 1); Summen nach dem Wechsel und nach dem Löschen
    <Fact>
    Public Sub Auftragssummen_mit_Cent_Preis_nach_Wechsel_und_Loeschen()
        Start()
        UI(Sub()
               Dim o = F.Forms.frmAuftrag
               o.Show()
               ' Both orders get the same positions: 0.50 × 12 = 6.00, then a new position at 4.20
               ' with quantity 1, for a sum of 10.20.
               For Each Name In {"Muster", "Klein"}
                   o.TSNeu.PerformClick()
                   o.txtVorname.Text = "Eva"
                   o.txtName.Text = Name
                   o.TSSave.PerformClick()
                   o.txtPosEinzelpreis.Text = "0,50"
                   o.txtPosMenge.Text = "12"
                   o.TSSaveP.PerformClick()
                   o.TSNeuP.PerformClick()
                   o.txtPosEinzelpreis.Text = "4,20"
                   o.TSSaveP.PerformClick()
               Next
               Assert.Equal(10.2, CDbl(Wert("SELECT Summe FROM Auftrag WHERE Name='Muster'")), 2)
               ' Wechsel über die Navigation: die Summenfelder zeigen die Summen des Auftrags
               o.TSFirst.PerformClick()
               ' First, then Next, lands on the second order (Klein). The sum field must be
               ' reloaded for the current order on each move.
               Assert.Equal(10.2, CDbl(o.txtSumme.Text), 2)
               o.TSNext.PerformClick()
               Assert.Equal(10.2, CDbl(o.txtSumme.Text), 2)
               ' Löschen der Position zu 4,20: Summe 6,00, auch nach einem Wechsel
               o.BSAuftragsPosititionen.Position = 1
               Ja_sagen()
               o.TSCancelP.PerformClick()
               Assert.Equal(6.0, CDbl(Wert("SELECT Summe FROM Auftrag WHERE Name='Klein'")), 2)
               o.TSFirst.PerformClick()
               o.TSNext.PerformClick()
               Assert.Equal(6.0, CDbl(o.txtSumme.Text), 2)
               ' Löschen der einzigen Position: Summen 0 im Formular und in der Datenbank
               Ja_sagen()
               ' After the first delete, the binding source points at the remaining position. This
               ' second delete empties the order, so both the stored and the displayed total must
               ' become 0.
               o.TSCancelP.PerformClick()
               Assert.Equal(0.0, CDbl(Wert("SELECT Endsumme FROM Auftrag WHERE Name='Klein'")), 2)
               Assert.Equal(0.0, CDbl(o.txtEndsumme.Text), 2)
               Schliessen()
           End Sub)
    End Sub

    <Fact>
    Public Sub Kleinunternehmer_ohne_MwSt_Rechnung_gedruckt_und_wieder_offen()
        Start()
        UI(Sub()
               Dim o = F.Forms.frmAuftrag
               o.Show()
               o.TSNeu.PerformClick()
               o.txtVorname.Text = "Max"
               o.txtName.Text = "Klein"
               o.TSSave.PerformClick()
               ' Bei 19 % und beiden Kästchen aus: der Hinweis MwSt. schaltet den Kleinunternehmer (0 %) mit ein, der Kleinunternehmer den Hinweis
               o.chkTextMWSt.Checked = False
               o.chkKleinunternehmer.Checked = False
               Klick(o.radioMWSTNormal)
               ' Checking the VAT hint must switch the rate to 0 %. The later click on the
               ' small-business box must in turn set the PrintTextMWST registry value that is read
               ' below.
               Klick(o.chkTextMWSt)
               Assert.True(o.radioMWS0.Checked)
               Klick(o.chkTextMWSt)
               o.chkKleinunternehmer.Checked = False
               Klick(o.chkKleinunternehmer)
               Assert.True(CBool(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextMWST", "")))
               o.txtPosEinzelpreis.Text = "10"
               o.txtPosMenge.Value = 3
               ' At 0 %, three items at 10 give MWSt 0 and a total of 30.
               o.TSSaveP.PerformClick()
               Assert.Equal(0.0, CDbl(Wert("SELECT MWSt FROM Auftrag")))
               Assert.Equal(30.0, CDbl(Wert("SELECT Endsumme FROM Auftrag")))
               ' Rechnung: Vorschau, dann als gedruckt abgehakt
               CType(o.TSPrint.DropDownItems("Click3"), ToolStripMenuItem).PerformClick()
               ' The "Click3" item prints the invoice, which sets the Rg flag and leaves AB false.
               Assert.True(CBool(Wert("SELECT Rg FROM Auftrag")))
               Assert.False(CBool(Wert("SELECT AB FROM Auftrag")))
               ' erledigt und wieder offen
               Klick(o.chkerledigt)
               Assert.True(CBool(Wert("SELECT erledigt FROM Auftrag")))
               ' Reopening is done from tab 1. The second click must clear erledigt and set status
               ' U.
               o.TabControl1.SelectedIndex = 1
               Klick(o.chkerledigt)
               Assert.Equal("U", Wert("SELECT Status FROM Auftrag"))
               Assert.False(CBool(Wert("SELECT erledigt FROM Auftrag")))
               Schliessen()
           End Sub)
    End Sub

    <Fact>
    Public Sub Adressbuch_Kunde_anlegen_filtern_und_in_den_Auftrag_holen()
        Start()
        ' The value -1 stores true for both flags. The Amt record is displayed when TSNeu is
        ' clicked, so the new record can be checked for carried-over values.
        modSubModule.execNQuery("INSERT INTO Adressen (ID,Name1,Veterinär,VITNr,Bieneninspektor) VALUES (71,'Amt',-1,'VIT-7',-1)")
        UI(Sub()
               Dim ad = F.Forms.frmAdressen
               ad.Show()
               ' Neu, während eine Adresse mit VIT-Nr. und Inspektor angezeigt wird
               ad.BindingSourceAdressen.Position = ad.BindingSourceAdressen.Find("Name1", "Amt")
               ad.TSNeu.PerformClick()
               ad.txtVorname.Text = "Eva"
               ad.txtName1.Text = "Kundin"
               ad.chkKunde.Checked = True
               ad.TSSave.PerformClick()
               ' The new customer must have an empty VITNr and a false inspector flag, meaning
               ' nothing was copied from the record shown before.
               Assert.Equal({"", "False"}, {CStr(Wert("SELECT VITNr FROM Adressen WHERE Name1='Kundin'")), CStr(Wert("SELECT Bieneninspektor FROM Adressen WHERE Name1='Kundin'"))})
               ' "Click4" filters the list to customers. The filtered count must equal the number
               ' of rows with Kunde set.
               CType(ad.TSListen.DropDownItems("Click4"), ToolStripMenuItem).PerformClick()
               Assert.True(ad.BindingSourceAdressen.Find("Name1", "Kundin") >= 0)
               Assert.Equal(CLng(Wert("SELECT COUNT(*) FROM Adressen WHERE Kunde<>0")), CLng(ad.BindingSourceAdressen.Count))
               ad.Close()
               Dim o = F.Forms.frmAuftrag
               o.Show()
               ' The search button only produces a message starting with "Adressen". The address
               ' picker is then opened directly, and its take-over button fills the order form's
               ' name fields.
               o.btnAdresseSuchen.PerformClick()
               Assert.Contains(Dialoge, Function(d) d.StartsWith("Adressen"))
               Dim h = F.Forms.frmAdresseHolen
               h.Show()
               h.BindingSourceAdressen.Position = h.BindingSourceAdressen.Find("Name1", "Kundin")
               h.btnuebernhemen.PerformClick()
               Assert.Equal("Kundin", o.txtName.Text)
               Assert.Equal("Eva", o.txtVorname.Text)
               Schliessen()
           End Sub)
    End Sub

    ' Eine Adresse nur mit Vor- und Nachnamen (die übrigen Felder leer, wie der Auslieferzustand den Veterinär anlegt) in den Auftrag holen
    <Fact>
    Public Sub Adresse_mit_leeren_Feldern_in_den_Auftrag_holen()
        Start()
        ' Only first and last name are set; every other column stays empty.
        modSubModule.execNQuery("INSERT INTO Adressen (ID,Vorname,Name1) VALUES (70,'Anna','Huber')")
        UI(Sub()
               Dim o = F.Forms.frmAuftrag
               o.Show()
               Dim h = F.Forms.frmAdresseHolen
               h.Show()
               h.BindingSourceAdressen.Position = h.BindingSourceAdressen.Find("Name1", "Huber")
               h.btnuebernhemen.PerformClick()
               Assert.Equal("Huber", o.txtName.Text)
               ' An empty Name2 column must arrive as an empty text box, and the take-over must
               ' still complete.
               Assert.Equal("", o.txtName2.Text)
               Schliessen()
           End Sub)
    End Sub

    ' Züchter und Verband landen in ihren Zuchttabellen; "übernehmen" im modalen Adressdialog füllt den Verpächter
    <Fact>
    Public Sub Zuechter_und_Verband_anlegen_und_als_Verpaechter_holen()
        Start()
        UI(Sub()
               Dim ad = F.Forms.frmAdressen
               ad.Show()
               ad.TSNeu.PerformClick()
               ad.txtVorname.Text = "Hans"
               ad.txtName1.Text = "Zuechter"
               ad.chkZüchter.Checked = True
               ' The breeder number 7 is stored zero-padded to three digits, as "007", in
               ' ZuchtZuechterKurz.
               ad.txtZuechterNr.Text = "7"
               ad.chkLandesverband.Checked = True
               ad.txtLandesverband.Text = "LV Nord"
               ad.TSSave.PerformClick()
               Assert.Equal("007", Wert("SELECT ZüchterNummer FROM ZuchtZuechterKurz WHERE Name='Zuechter'"))
               Assert.Equal(1L, CLng(Wert("SELECT COUNT(*) FROM ZuchtLandesverbaende WHERE Landesverband='LV Nord'")))
               ad.Close()
               F.Forms.frmStandMain.Show()
               Dim v = F.Forms.frmStandVerpaechter
               v.Show()
               ' The private static timer of Umgebung is fetched by reflection. It is stopped
               ' before the modal picker opens and started again once the handler below has found
               ' that picker.
               Dim Schliesser As Timer = GetType(Umgebung).GetProperty("Schliesser", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
               ' Holen is declared before the lambda is assigned, so the lambda can remove itself
               ' from Application.Idle the first time it succeeds.
               Dim Holen As EventHandler = Nothing
               Holen = Sub()
                           ' Application.Idle also fires inside the modal message loop, so this
                           ' runs while TSAdresseSuchen is still blocked. Until a modal picker
                           ' exists, the handler returns and waits for the next idle.
                           Dim h = Application.OpenForms.OfType(Of frmAdresseHolen).FirstOrDefault(Function(d) d.Modal)
                           If h Is Nothing Then Return
                           RemoveHandler Application.Idle, Holen
                           Schliesser.Start()
                           h.BindingSourceAdressen.Position = h.BindingSourceAdressen.Find("Name1", "Zuechter")
                           h.btnuebernhemen.PerformClick()
                       End Sub
               AddHandler Application.Idle, Holen
               Schliesser.Stop()
               ' This click returns only after the picker closes, so the assert sees what the
               ' take-over wrote: first and last name joined by a space.
               v.TSAdresseSuchen.PerformClick()
               Assert.Equal("Hans Zuechter", v.txtName.Text)
               ' Eine Pacht ohne Betrag, wie sie das Öffnen aus der Tabelle einträgt, bleibt stehen.
               v.txtPacht.Text = "-"
               Assert.Equal("-", v.txtPacht.Text)
               Schliessen()
           End Sub)
    End Sub

End Class
