Imports System.Reflection
Imports Imkereiverwaltung_3._0

''' <summary>Stände, Standbesuch, Termine, Wetter und Bienenjahr.</summary>
Public Class StaendeTests

    ''' <summary>
    ''' Returns the program's My.Forms collection, so F.frmStandMain and the like are the default
    ''' instances. A default instance that has been closed and disposed is created anew on its next
    ''' access.
    ''' </summary>
    Private Shared ReadOnly Property F As Imkereiverwaltung_3._0.My.MyProject.MyForms
        Get
            Return Imkereiverwaltung_3._0.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Finds the named method by reflection, public or not, and invokes it with Werte. This lets
    ''' tests call handlers such as btnSave_Click or protected OnClick/OnMouseUp directly. The name
    ''' must match exactly one instance method. A missing name leaves GetMethod with Nothing, and an
    ''' overloaded one makes it throw. Exceptions from the called method arrive wrapped in a
    ''' TargetInvocationException.
    ''' </summary>
    Private Shared Function Rufe(ByVal Ziel As Object, ByVal Name As String, ParamArray Werte() As Object) As Object
        Return Ziel.GetType().GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(Ziel, Werte)
    End Function

    ''' <summary>
    ''' Shows the main window and forces it enabled before clicking an item of its bar. With Gruppe
    ''' = Nothing only the window is brought up, which the tests use as common setup.
    ''' </summary>
    Private Shared Sub Menue(ByVal Gruppe As String, ByVal Punkt As String)
        If Not F.frmMain.Visible Then F.frmMain.Show()
        F.frmMain.Enabled = True
        If Gruppe IsNot Nothing Then F.frmMain.OutBar1.RaiseItemClick(Gruppe, Punkt)
    End Sub

    ''' <summary>Ein Klick auf den Eintrag der aufgeklappten Liste, wie mit der Maus (Monos Liste: listbox_ctrl).</summary>
    Private Shared Sub Listeneintrag_klicken(ByVal cb As ComboBox, ByVal Eintrag As String)
        ' The list must be dropped down first so the inner list holds its rows when the mouse-up
        ' arrives.
        cb.DroppedDown = True
        ' Reads the private list control out of the ComboBox by reflection.
        Dim Liste = GetType(ComboBox).GetField("listbox_ctrl", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(cb)
        ' Y hits two pixels inside the entry's row. With ItemHeight 13 and "Huber" at index 1, Y =
        ' 13*1+2 = 15, inside the second row (13 to 25). The entry must be in the list:
        ' FindStringExact gives -1 otherwise, and Y lands above the first row.
        Rufe(Liste, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, cb.ItemHeight * cb.FindStringExact(Eintrag) + 2, 0))
    End Sub

    <Fact>
    Public Sub Menue_oeffnet_die_Formulare_des_Bereichs()
        ' Every test starts with FrischeDatenbank. The assertions below rely on its data: one
        ' stand named Heimstand with StandID 53, and colony VolkID 1 on it.
        FrischeDatenbank()
        UI(Sub()
               Menue(Nothing, Nothing)
               ' Clears earlier entries so the assertions only see what the following menu clicks
               ' record.
               Dialoge.Clear()
               Menue("voelker", "stand")
               Menue("voelker", "termine")
               Menue("voelker", "wetter")
               Menue("voelker", "bienenjahr")
               Menue("extra", "blühkalender")
               ' Each entry starts with its window title followed by ": ", so StartsWith on the
               ' title checks that the window was opened.
               For Each Titel In {"Bienenstände: ", "Termine: ", "Wetter: ", "Mein Bienenjahr: ", "Blühkalender: "}
                   Assert.Contains(Dialoge, Function(d) d.StartsWith(Titel))
               Next
               ' Die Knöpfe der Völker des Heimstands
               Assert.Contains(Dialoge, Function(d) d.StartsWith("Bienenstände: ") AndAlso d.Contains("Heimstand") AndAlso d.Contains("Kö : "))
           End Sub)
    End Sub

    <Fact>
    Public Sub Stand_anlegen_aendern_bewerten()
        FrischeDatenbank()
        UI(Sub()
               Menue(Nothing, Nothing)
               Dim s = F.frmStandMain
               s.Show()
               ' The fresh database holds exactly one stand, so saving a new one makes the count
               ' 2.
               Assert.Equal(1, s.BSStand.Count)
               s.TSNeu.PerformClick()
               s.txtAdresse1.Text = "Waldrand"
               s.txtOrt.Text = "Kleinhausen"
               s.TSSave.PerformClick()
               Assert.Equal(2, s.BSStand.Count)
               Assert.Equal("Waldrand", s.BSStand.Current("Adresse1"))
               Dim ID = s.BSStand.Current("StandID")
               ' Saving a new stand also creates four Standwerte rows for its ID.
               Assert.Equal(4L, CLng(Wert("SELECT COUNT(*) FROM Standwerte WHERE StandID=" & ID)))
               s.txtOrt.Text = "Großhausen"
               s.TSSave.PerformClick()
               Assert.Equal("Großhausen", Wert("SELECT Ort FROM Stand WHERE StandID=" & ID))
               ' The three ratings add up in txtQ10: 3 + 2 + 1 = 6. The single values are saved
               ' too, e.g. QAnfahrt receives the 3 from txtQ1.
               s.txtQ1.Value = 3 : s.txtQ2.Value = 2 : s.txtQ9.Value = 1
               Assert.Equal("6", s.txtQ10.Text)
               ' The handler is called by reflection with the button as sender instead of through
               ' PerformClick.
               Rufe(s, "btnSave_Click", s.btnSave, EventArgs.Empty)
               Assert.Equal(6L, CLng(Wert("SELECT QInsgesamt FROM Stand WHERE StandID=" & ID)))
               Assert.Equal(3L, CLng(Wert("SELECT QAnfahrt FROM Stand WHERE StandID=" & ID)))
               ' Trachtpflanzen des Standes
               s.btnPflanzen.PerformClick()
               Assert.True(s.GroupStandPflanzen.Visible)
               s.btnZu.PerformClick()
               ' btnZu stores the plant currently shown in ComboBoxPflanzen for this stand.
               Assert.Equal(s.ComboBoxPflanzen.Text, Wert("SELECT Pflanze FROM StandPflanzen WHERE StandID=" & ID))
               s.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Amtsmeldung_zeigt_Veterinaer_und_Inspektor_des_neuen_Standes()
        FrischeDatenbank()
        ' Two addresses: Huber is flagged only as veterinarian, Maier only as inspector. The two
        ' lists therefore offer them separately.
        modSubModule.execNQuery("INSERT INTO Adressen (ID,Vorname,Name1,Veterinär,Bieneninspektor) VALUES (70,'Anna','Huber',1,0),(71,'Bernd','Maier',0,1)")
        UI(Sub()
               Menue(Nothing, Nothing)
               Dim s = F.frmStandMain
               s.Show()
               s.TSNeu.PerformClick()
               s.txtAdresse1.Text = "Waldrand"
               ' Der zweite Veterinär; der einzige Inspektor, auf dem die Liste schon steht
               Listeneintrag_klicken(s.txtVeterinär, "Huber")
               Listeneintrag_klicken(s.txtInspektor, "Maier")
               s.TSSave.PerformClick()
               Dim ID = s.BSStand.Current("StandID")
               ' VetID comes back as the text "70", while BieneninspektorID is compared as a
               ' number, so the two checks convert differently.
               Assert.Equal("70", Wert("SELECT VetID FROM Stand WHERE StandID=" & ID))
               Assert.Equal(71L, CLng(Wert("SELECT BieneninspektorID FROM Stand WHERE StandID=" & ID)))
               Dialoge.Clear()
               s.btnAmtsmeldung.PerformClick()
               ' The report shows first name and surname joined ("Anna Huber") for both offices.
               Assert.Contains(Dialoge, Function(d) d.StartsWith("Bestandskontrolle: ") AndAlso d.Contains("Anna Huber") AndAlso d.Contains("Bernd Maier"))
               s.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Neuer_Stand_bleibt_nach_dem_Speichern_gewaehlt()
        FrischeDatenbank()
        ' Zwei Stände mit höheren IDs als jede neue: der neue Stand steht nach dem Neuladen vorn
        modSubModule.execNQuery("INSERT INTO Stand (StandID,Adresse1) VALUES (2147483000,'Wiese'),(2147483001,'Waldrand')")
        UI(Sub()
               Menue(Nothing, Nothing)
               Dim s = F.frmStandMain
               s.Show()
               ' Moves off the first stand before TSNeu, so a new stand that stays selected after
               ' saving is not just the previous position.
               s.TSNext.PerformClick()
               s.TSNeu.PerformClick()
               s.txtAdresse1.Text = "Bergwiese"
               s.TSSave.PerformClick()
               Assert.Equal("Bergwiese", s.txtAdresse1.Text)
               ' The shared StandID must follow the new stand after saving, because the stand
               ' report opened next reads it.
               Assert.Equal(CInt(Wert("SELECT StandID FROM Stand WHERE Adresse1='Bergwiese'")), StandID)
               Dialoge.Clear()
               s.btnAmtsmeldung.PerformClick()
               Assert.Contains(Dialoge, Function(d) d.StartsWith("Bestandskontrolle: ") AndAlso d.Contains("Bergwiese"))
               s.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Standbesuch_Kosten_und_Verteilung_auf_die_Voelker()
        FrischeDatenbank()
        ' Price per km 0.3 and hourly rate 20 give the costs checked below. Colony 9 is a Typ 1
        ' colony on stand 53 next to colony 1.
        modSubModule.execNQuery("INSERT INTO Fahrzeuge (ID,Kennzeichen,kmpreis) VALUES (1,'B-EE 1',0.3)")
        modSubModule.execNQuery("UPDATE MyAdress SET Stundensatz=20")
        modSubModule.execNQuery("INSERT INTO Stockkarten (StockID,VolkID,StandID,Typ,Beutenkennung,inaktiv) VALUES (9,9,53,1,'Ableger',0)")
        UI(Sub()
               Menue(Nothing, Nothing)
               F.frmStandMain.Show()
               Dim b = F.frmStandBesuch
               b.Show()
               b.TSNeu.PerformClick()
               b.txtKilometer.Text = "10"
               b.txtStunden.Text = "1,5"
               ' Costs with the German number format: 10 km × 0.3 = 3,00; 1,5 h × 20 = 30,00; sum
               ' 33,00.
               Assert.Equal({"3,00", "30,00", "33,00"}, {b.lblFahrtkostenEuro.Text, b.lblArbeitskostenEuro.Text, b.lblGesamtkostenEuro.Text})
               b.chkHonigerntenchk.Checked = True
               b.chkDurchsicht.Checked = True
               Assert.True(b.BoxHonigernte.Enabled)
               ' Nur Wirtschaftsvölker (Voreinstellung): das eine Volk erhält alles
               b.txtHonigmenge.Text = "20"
               ' Only colony 1 counts by default, so it gets all 20,00. Colony 9 gets none, as the
               ' Honig check shows.
               Assert.Equal("20,00", b.txtSchnittHonig.Text)
               b.TSSave.PerformClick()
               Assert.Equal(3.0, CDbl(Wert("SELECT Fahrtkosten FROM Standbesuch")))
               Assert.Equal(30.0, CDbl(Wert("SELECT Arbeitskosten FROM Standbesuch")))
               Assert.Equal(20.0, CDbl(Wert("SELECT SUM(Menge) FROM Honig WHERE VolkID=1")))
               Assert.Equal(0L, CLng(Wert("SELECT COUNT(*) FROM Honig WHERE VolkID=9")))
               ' The Durchsicht box writes the visit date into colony 1's Stocktermine row.
               Assert.Equal(b.txtDatum.Text, Wert("SELECT Durchsicht FROM Stocktermine WHERE VolkID=1"))
               ' Alle Völker: je Volk die Hälfte
               b.TSNeu.PerformClick()
               b.chkHonigerntenchk.Checked = True
               b.radioAll.Checked = True
               b.txtHonigmenge.Text = "20"
               ' With all colonies both share the harvest: 20 / 2 = 10,00 each.
               Assert.Equal("10,00", b.txtSchnittHonig.Text)
               b.TSSave.PerformClick()
               Assert.Equal(10.0, CDbl(Wert("SELECT Menge FROM Honig WHERE VolkID=9")))
               Assert.Equal(2L, CLng(Wert("SELECT COUNT(*) FROM Standbesuch")))
               b.Close()
               F.frmStandMain.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Standbesuch_bearbeiten_behaelt_das_Fahrzeug_und_der_letzte_Besuch_laesst_sich_loeschen()
        FrischeDatenbank()
        ' Two vehicles with different km prices, so the recomputed cost shows which vehicle was
        ' kept.
        modSubModule.execNQuery("INSERT INTO Fahrzeuge (ID,Kennzeichen,kmpreis) VALUES (1,'B-EE 1',0.3),(2,'B-EE 2',0.5)")
        UI(Sub()
               Menue(Nothing, Nothing)
               F.frmStandMain.Show()
               Dim b = F.frmStandBesuch
               b.Show()
               ' Saves two visits of 10 km, the one with B-EE 2 first.
               For Each Fahrzeug In {"B-EE 2", "B-EE 1"}
                   b.TSNeu.PerformClick()
                   b.ComboFahrzeuge.Text = Fahrzeug
                   b.txtKilometer.Text = "10"
                   b.TSSave.PerformClick()
               Next
               ' Selecting a grid row loads that visit and its vehicle into the form.
               b.DGVStandBesuch.CurrentCell = b.DGVStandBesuch.Rows(0).Cells(1)
               Assert.Equal("B-EE 2", b.ComboFahrzeuge.Text)
               b.TSSave.PerformClick()
               ' Saving again keeps B-EE 2, so the cost stays 10 × 0.5 = 5.0.
               Assert.Equal(5.0, CDbl(Wert("SELECT Fahrtkosten FROM Standbesuch WHERE Fahrzeug='B-EE 2'")))
               ' Den Besuch der letzten Zeile löschen (Ja), dann schließen
               b.DGVStandBesuch.CurrentCell = b.DGVStandBesuch.Rows(1).Cells(1)
               ' Ja_sagen is set up before TSCancel, which then deletes the selected visit; one of
               ' the two rows remains.
               Ja_sagen()
               b.TSCancel.PerformClick()
               Assert.Equal(1L, CLng(Wert("SELECT COUNT(*) FROM Standbesuch")))
               b.TSExit.PerformClick()
               ' Lets the pending close finish before IsDisposed is checked.
               Application.DoEvents()
               Assert.True(b.IsDisposed)
               F.frmStandMain.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Stand_oeffnet_seine_Formulare_und_druckt_die_Listen()
        FrischeDatenbank()
        UI(Sub()
               Menue(Nothing, Nothing)
               Dim s = F.frmStandMain
               s.Show()
               Dialoge.Clear()
               ' Five toolbar buttons and three plain buttons follow, eight clicks in all. The
               ' check further down expects exactly eight distinct titles before the first colon.
               For Each Knopf In {s.TSFahrzeug, s.TSVisual, s.TSStandwechsel, s.TSVoelker, s.TSBestandsbuch}
                   Knopf.PerformClick()
               Next
               s.btnAmtsmeldung.PerformClick()
               s.btnAdressen.PerformClick()
               s.btnMaps.PerformClick()
               For Each Titel In {"Standbesuch: ", "Völker grafisch anzeigen: ", "Standwechsel für viele Völker: ", "Bestandsbuch: "}
                   Assert.Contains(Dialoge, Function(d) d.StartsWith(Titel))
               Next
               Assert.Equal(8, Dialoge.Select(Function(d) d.Split(":"c)(0)).Distinct().Count())
               ' Die Druckliste der Völker des Standes in der Vorschau
               s.TSPrint.DropDownItems("Click2").PerformClick()
               Assert.Contains("x" & vbTab, s.tbAusgabe.Text)
               s.TSPrint.DropDownItems("Click1").PerformClick()
               Assert.Contains("Heimstand", s.tbAusgabe.Text)
               s.TSPrint.DropDownItems("Click4").PerformClick()
               Assert.Contains("1" & vbTab & "x", s.tbAusgabe.Text)
               ' A 12.5 kg honey row dated in GJahr makes the Click3 list show a sum. With decimal
               ' comma it reads "12,5".
               modSubModule.execNQuery("INSERT INTO Honig (ID,VolkID,Datum,Jahr,Menge,Trachtsorte) VALUES (7,1,'01.06." & GJahr & "'," & GJahr & ",12.5,'Raps')")
               s.TSPrint.DropDownItems("Click3").PerformClick()
               Assert.Contains("Summe" & vbTab & vbTab & "12,5", s.tbAusgabe.Text)
               s.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Lageplan_speichert_die_verschobenen_Voelker()
        FrischeDatenbank()
        UI(Sub()
               Menue(Nothing, Nothing)
               ' The plan form reads the shared StandID when it opens, so stand 53 is set first.
               StandID = 53
               Dim v = F.frmStandVisualisierung
               v.Show()
               Dim Knopf = v.PanelStand.Controls("Volk")
               Assert.Contains("x", Knopf.Text)
               ' The panel of stand 53 holds five controls, one of them the colony button named
               ' "Volk".
               Assert.Equal(5, v.PanelStand.Controls.Count)
               Knopf.Location = New Drawing.Point(200, 120)
               ' Saving writes the moved button's X position into WertX of the colony's
               ' Stockkarten row.
               v.TSSave.PerformClick()
               Assert.Equal(200L, CLng(Wert("SELECT WertX FROM Stockkarten WHERE VolkID=1")))
               v.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Arbeitsplan_mit_Standardaufgaben_erzeugt_Termine()
        FrischeDatenbank()
        UI(Sub()
               Menue(Nothing, Nothing)
               F.frmTermine.Show()
               F.frmTermine.txtTätigkeit.Text = "Futter holen"
               F.frmTermine.TSSave.PerformClick() ' die leere Liste hat keinen Termin zu ändern
               F.frmTermine.TSArbeitsplan.PerformClick()
               F.frmTermine.Close()
               ' Opening the work plan with the default tasks fills Arbeitsplan with 23 rows.
               Assert.Equal(23L, CLng(Wert("SELECT COUNT(*) FROM Arbeitsplan")))
               Dim a = F.frmTerminArbeitsplan
               a.Show()
               a.TSNeu.PerformClick()
               a.txtTätigkeit.Text = "Varroa zählen"
               a.txtStartdatum.Text = "01.08.2026"
               a.txtEnddatum.Text = "29.08.2026"
               ' Repeating every 7 days from 01.08 to 29.08 gives 1, 8, 15, 22 and 29 August. That
               ' is five Termine, the last on the end date.
               a.txtWiederholung.Text = "7"
               a.TSSave.PerformClick()
               a.TSTermine.PerformClick()
               ' 23 default rows plus the new task make 24.
               Assert.Equal(24L, CLng(Wert("SELECT COUNT(*) FROM Arbeitsplan")))
               Assert.Equal(5L, CLng(Wert("SELECT COUNT(*) FROM Termine WHERE Tätigkeit='Varroa zählen'")))
               Assert.Equal("29.08.2026", Wert("SELECT MAX(Termin) FROM Termine WHERE Tätigkeit='Varroa zählen'"))
               a.Close()
               ' Die Häkchen eines neuen Termins ändern den gewählten nicht, sie kommen mit dem neuen in die Tabelle.
               Dim t = F.frmTermine
               t.Show()
               t.TSNeu.PerformClick()
               t.txtTätigkeit.Text = "Honig ernten"
               ' OnClick is raised by reflection so the checkboxes go through their click
               ' handling, not just a set Checked value.
               Rufe(t.chkerinnern, "OnClick", EventArgs.Empty)
               Rufe(t.chkerledigt, "OnClick", EventArgs.Empty)
               t.TSSave.PerformClick()
               ' The five earlier Varroa entries stay open; only the new entry is saved as done.
               Assert.Equal(5L, CLng(Wert("SELECT COUNT(*) FROM Termine WHERE Tätigkeit='Varroa zählen' AND erledigt=0")))
               Assert.Equal(1L, CLng(Wert("SELECT COUNT(*) FROM Termine WHERE Tätigkeit='Honig ernten' AND erledigt=1")))
               t.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Bluehkalender_Pflanze_und_Bluehmonate()
        FrischeDatenbank()
        UI(Sub()
               Menue(Nothing, Nothing)
               Dim b = F.frmBlühzeiten
               b.Show()
               b.TSNeu.PerformClick()
               b.txtPflanze.Text = "Raps"
               b.txtBlühmonate.Text = "4-5"
               b.numPollen.Value = 3
               b.TSSave.PerformClick()
               Assert.Equal("4-5", Wert("SELECT Blühmonate FROM Pflanzen WHERE Pflanze='Raps'"))
               ' Blüht accepts a range "a-b", inclusive at both ends, and a comma list.
               Assert.True(b.Blüht("4-5", 5))
               Assert.False(b.Blüht("4-5", 6))
               ' A range whose start is greater than its end wraps over the year end: "11-2"
               ' includes January.
               Assert.True(b.Blüht("11-2", 1))
               Assert.True(b.Blüht("3,7", 7))
               ' An empty text gives False.
               Assert.False(b.Blüht("", 7))
               b.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Wetterbuch_oeffnet_im_zuletzt_gewaehlten_Januar_mit_seinen_Tagen()
        FrischeDatenbank()
        UI(Sub()
               Menue(Nothing, Nothing)
               ' Zuletzt gewählt: erster Jahrestab und Januar (gespeichert als Monatszahl 1)
               modSubModule.execNQuery("UPDATE Einstellungen SET ActiveTabWetterJahr = '0', ActiveTabWetterMonat = '1'")
               ' One January weather row in year GJBeginn, matching the first year tab and month 1
               ' set above.
               modSubModule.execNQuery("INSERT INTO Wetter (ID,Jahr,Monat,Datum,Wetter,Temperatur,TemperaturBis,Windrichtung,Wind,Hygrometer,Barometer,Niederschlag,Elemente,Mondphase,Sternzeichen) VALUES ('951', '" & GJBeginn & "', '1', '15.01." & GJBeginn & "', '1', '2', '6', '3', '2', '60', '1010', '0', '1', '14', '10')")
               F.frmWetter.Show()
               Assert.Equal("Januar", F.frmWetter.TabWetterMonate.SelectedTab.Text)
               ' Exactly that one day is listed in the restored January tab.
               Assert.Equal(1, F.frmWetter.DGVWetter.Rows.Count)
               F.frmWetter.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Wettertag_mit_Sternzeichen_Element_und_Mondphase()
        FrischeDatenbank()
        UI(Sub()
               Menue(Nothing, Nothing)
               ' Die Eingabe meldet den neuen Tag an das Wetterbuch (frmWetter TSNeu öffnet sie)
               F.frmWetter.Show()
               Dim w = F.frmWettereingabe
               w.Show()
               ' Around the sign boundaries: 20.01 is still Steinbock, 21.01 Wassermann, and 31.12
               ' falls in Steinbock again.
               For Each Fall In {({"15.05.2024", "Stier"}), ({"20.01.2024", "Steinbock"}), ({"21.01.2024", "Wassermann"}), ({"31.12.2024", "Steinbock"}), ({"23.08.2024", "Löwe"})}
                   w.DateTimePicker1.Value = CDate(Fall(0))
                   Assert.Equal(Fall(1), w.txtSternkreiszeichen.Text)
               Next
               ' Neumond 11.01.2024, Vollmond 25.01.2024
               w.DateTimePicker1.Value = #1/11/2024#
               ' The moon phase field reads 30 at new moon and 14 at full moon.
               Assert.Equal("30", w.txtMondphase.Text)
               w.DateTimePicker1.Value = #1/25/2024#
               Assert.Equal("14", w.txtMondphase.Text)
               Assert.Equal("Wassermann", w.txtSternkreiszeichen.Text)
               w.TSNeu.PerformClick()
               w.TSSave.PerformClick()
               ' The sign is stored as a number, not as its name.
               Assert.Equal("7", Wert("SELECT Sternzeichen FROM Wetter WHERE Datum='25.01.2024'").ToString)
               w.Close()
               ' After the dialog closes, the weather book's Wetter column is an image column.
               Assert.IsType(Of DataGridViewImageColumn)(F.frmWetter.DGVWetter.Columns("Wetter"))
               ' Beenden der Eingabe, die das Wetterbuch als Dialog öffnet: das Wetterbuch bleibt bedienbar
               F.frmWetter.BeginInvoke(Sub() Application.OpenForms.OfType(Of frmWettereingabe).First(Function(d) d.Modal).TSExit.PerformClick())
               F.frmWetter.TSNeu.PerformClick()
               ' After the modal entry is closed, the weather book must be enabled again.
               Assert.True(F.frmWetter.Enabled)
               F.frmWetter.Close()
           End Sub)
    End Sub

End Class
