Imports Imkereiverwaltung_3._0

''' <summary>Stockkarte und die Formulare, die sie öffnet.</summary>
Public Class VoelkerTests

    ''' <summary>
    ''' Each access goes through the My.Forms default instance, so a Close that disposes the card
    ''' makes the next access create a fresh, unloaded form instead of returning the old one.
    ''' </summary>
    Private Shared ReadOnly Property Karte As frmStockkarte
        Get
            Return Imkereiverwaltung_3._0.My.MyProject.Forms.frmStockkarte
        End Get
    End Property

    ' Öffnet die Stockkarte wie Völkerführung › Stockkarten im Hauptmenü.
    Private Shared Sub Karte_oeffnen()
        ' The card is opened through the main window's menu handler, not created directly, so
        ' whatever that handler prepares before showing the card is part of each test that uses
        ' it.
        Dim h = Imkereiverwaltung_3._0.My.MyProject.Forms.frmMain
        If Not h.Visible Then h.Show()
        ' Enabled is set back to True so a disabled state left by an earlier step or test does not
        ' keep the outbar from handling the click.
        h.Enabled = True
        h.OutBar1.RaiseItemClick("voelker", "stock")
    End Sub

    <Fact>
    Public Sub Stockkarte_neu_speichern_blaettern_kopieren_deaktivieren()
        ' Every test starts from the database the program creates on first start. The test body
        ' runs inside UI, so every form is created and clicked on the one STA thread that the
        ' module keeps for all tests.
        FrischeDatenbank()
        UI(Sub()
               Karte_oeffnen()
               Dim f = Karte
               ' Anzahl is the number of records in the card's binding source before TSNeu, so the
               ' next assertion proves that exactly one record was added.
               Dim Anzahl As Integer = Terms.BSStock.Count
               f.TSNeu.PerformClick()
               Assert.Equal(Anzahl + 1, Terms.BSStock.Count)
               f.txtBeutenkennung.Text = "Volk A"
               f.txtRasse.Text = "Carnica"
               f.txtDurchsicht.Text = "01.05.2024"
               f.TSSave.PerformClick()
               ' VolkID is the program's shared variable for the current Volk. After saving, it
               ' holds the ID of the record shown on the card, and the following queries use it.
               Dim ID As Integer = VolkID
               Assert.Equal("Volk A", Wert("SELECT Beutenkennung FROM Stockkarten WHERE VolkID = " & ID))
               ' The Durchsicht date is stored in Stocktermine, not in Stockkarten, so a single
               ' save writes to both tables.
               Assert.Equal("01.05.2024", Wert("SELECT Durchsicht FROM Stocktermine WHERE VolkID = " & ID))
               ' Zweites Speichern ändert die Termine-Zeile des Jahres, statt eine neue anzulegen.
               f.txtDurchsicht.Text = "02.05.2024"
               f.TSSave.PerformClick()
               ' A second save in the same year must still leave exactly one Stocktermine row.
               ' COUNT comes back as a numeric type and is widened with CLng before it is compared
               ' with 1L.
               Assert.Equal(1L, CLng(Wert("SELECT COUNT(*) FROM Stocktermine WHERE VolkID = " & ID)))
               Assert.Equal("02.05.2024", f.txtDurchsicht.Text)
               f.TSCopy.PerformClick()
               ' TSCopy moves the card to a new record, so VolkID changes and Rasse has to be
               ' found under the new ID.
               Assert.NotEqual(ID, VolkID)
               Assert.Equal("Carnica", Wert("SELECT Rasse FROM Stockkarten WHERE VolkID = " & VolkID))
               f.TSFirst.PerformClick()
               f.TSLast.PerformClick()
               ' First and then Last ends on the newest record, the copy, which took the
               ' Beutenkennung of the original.
               Assert.Equal("Volk A", f.txtBeutenkennung.Text)
               ' The ID of the copy is kept for the deletion and inactive checks below.
               Dim Kopie As Integer = VolkID
               ' Löschen fragt nach (der Dialog wird ohne Ja geschlossen), das Häkchen "inaktiv" nicht.
               f.TSCancel.PerformClick()
               ' FrischeDatenbank has reset JaSagen, so the module's timer closes the confirmation
               ' without Yes. The only effect left to check is the recorded title of the dialog,
               ' and the copy stays in the table.
               Assert.Contains(Dialoge, Function(d) d.StartsWith("Bitte bestätigen"))
               Assert.False(CBool(Wert("SELECT inaktiv FROM Stockkarten WHERE VolkID = " & Kopie)))
               ' CheckBox has no PerformClick, so the protected OnClick is called by reflection.
               ' The checkbox then raises Click just as it would for a mouse click, and the card's
               ' handler writes inaktiv.
               GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.chkInaktiv, {EventArgs.Empty})
               Assert.True(CBool(Wert("SELECT inaktiv FROM Stockkarten WHERE VolkID = " & Kopie)))
               ' The count is checked against the value after TSNeu, although a copy was added and
               ' then marked inactive in between.
               Assert.Equal(Anzahl + 1, Terms.BSStock.Count)
               f.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Neues_Volk_auf_einem_Stand_mit_Apostroph_im_Namen()
        FrischeDatenbank()
        ' The apostrophe is doubled inside the SQL literal. Renaming stand 53 in both Stand and
        ' the existing cards makes the card's own SQL meet a stand name that contains a quote.
        SQL_ausfuehren("UPDATE Stand SET Adresse1 = 'Peter''s Wiese' WHERE StandID = 53")
        SQL_ausfuehren("UPDATE Stockkarten SET Stand = 'Peter''s Wiese' WHERE StandID = 53")
        UI(Sub()
               Neues_Volk()
               ' Two cards are expected: the card renamed in advance and the new one, which must
               ' have landed on the same stand. One movement row is expected for the new Volk.
               Assert.Equal(2L, CLng(Wert("SELECT COUNT(*) FROM Stockkarten WHERE Stand = 'Peter''s Wiese'")))
               Assert.Equal(1L, CLng(Wert("SELECT COUNT(*) FROM StandBestandsBewegungen WHERE Stand = 'Peter''s Wiese'")))
               Karte.Close()
           End Sub)
    End Sub

    ' Neues Volk auf der Karte anlegen; gibt seine VolkID.
    Private Shared Function Neues_Volk() As Integer
        ' Neues_Volk must run on the UI thread, because it opens and clicks the card. Each caller
        ' here runs it inside UI.
        Karte_oeffnen()
        Karte.TSNeu.PerformClick()
        ' The ID comes from the shared VolkID, which TSNeu has moved to the new record.
        Return VolkID
    End Function

    Private Shared Sub SQL_ausfuehren(ByVal SQL As String)
        ' execNQuery goes through the program's own connection. It needs no form, so some tests
        ' call it outside UI, before their forms open.
        modSubModule.execNQuery(SQL)
    End Sub

    <Fact>
    Public Sub Beurteilung_summiert_Honig_und_Futter_und_rechnet_die_Pruefwertung()
        FrischeDatenbank()
        UI(Sub()
               Dim ID = Neues_Volk()
               ' GJahr is the business year that FrischeDatenbank has just read from the fresh
               ' database.
               Dim J As Integer = GJahr
               ' Honig: Früh bis 15.6, Sommer bis 15.8, Spät ab 16.8; ein Jahr zu alt zählt nicht.
               SQL_ausfuehren("INSERT INTO Honig (ID,VolkID,Datum,Jahr,Menge) VALUES (901," & ID & ",'15.06." & J & "'," & J & ",5), (902," & ID & ",'16.06." & J & "'," & J & ",3), (903," & ID & ",'16.08." & (J - 1) & "'," & (J - 1) & ",2), (904," & ID & ",'01.05." & (J - 3) & "'," & (J - 3) & ",9)")
               ' Solid feed this year is 4 (911) and liquid feed is 6 (912). FutterFestSumme is
               ' expected to be 5, so it also counts 913, the solid feed from two years back: 4 +
               ' 1.
               SQL_ausfuehren("INSERT INTO Futter (ID,VolkID,Datum,Jahr,Menge,Fest,Flüssig) VALUES (911," & ID & ",'01.09." & J & "'," & J & ",4,1,0), (912," & ID & ",'02.09." & J & "'," & J & ",6,0,1), (913," & ID & ",'01.09." & (J - 2) & "'," & (J - 2) & ",1,1,0)")
               ' VolkIDMerk is set before Show, because the form is opened directly here and not
               ' from the card.
               VolkIDMerk = ID
               Dim b = Imkereiverwaltung_3._0.My.MyProject.Forms.frmStockBeurteilung
               b.Show()
               Assert.Equal("5", b.txtHonigErtragFrüh.Text)
               Assert.Equal("3", b.txtHonigErtragSommer.Text)
               Assert.Equal("2", b.txtHonigErtragSpät1.Text)
               Assert.Equal("10", b.txtHonigGesamteErnte.Text)
               Assert.Equal("4", b.txtFutterFest.Text)
               Assert.Equal("6", b.txtFutterflüssig.Text)
               Assert.Equal("5", b.txtFutterFestSumme.Text)
               ' Eine Beurteilung mit überall Note 2 im System 1-4 gibt 50 %; Noten über 4 werden 4.
               b.TSNeu.PerformClick()
               ' All 19 grade fields get the same grade, so every criterion comes out at the same
               ' percentage.
               For Each t In {b.txtSanftmut, b.txtSchwarmneigung, b.txtVolksstärke, b.txtBelagert, b.txtWabenBrut, b.txtWabensitz, b.txtWabenbau, b.txtWabenstetigkeit, b.txtWirrbau, b.txtVitalitätBienen, b.txtVitalitätBrut, b.txtWinterfestigkeit, b.txtFrühjahrsentwicklung, b.txtFruchtbarkeit, b.txtPolleneintrag, b.txtPropolis, b.txtWachsertrag, b.txtVarroa, b.txtHonigernte}
                   t.Text = "2"
               Next
               b.txtSanftmut.Text = "9"
               ' The 9 is corrected to 4 while the text is being set, with no save in between, so
               ' the clamping happens in the field's own change handling.
               Assert.Equal("4", b.txtSanftmut.Text)
               b.txtSanftmut.Text = "2"
               b.TSSave.PerformClick()
               Assert.Equal(1L, CLng(Wert("SELECT COUNT(*) FROM Stockbeurteilung WHERE VolkID = " & ID)))
               ' With the 1-4 scale, grade 2 out of a maximum of 4 gives 2 / 4 = 50 %. The result
               ' is written to the card's Verhalten and to PruefErgebnisse.
               Assert.Equal(50L, CLng(Wert("SELECT Verhalten FROM Stockkarten WHERE VolkID = " & ID)))
               Assert.Equal(50.0, CDbl(Wert("SELECT Sanftmut FROM PruefErgebnisse WHERE VolkID = " & ID)))
               ' Wichtung: Sanftmut +100 % zählt doppelt (100 %), nur Sanftmut und Schwarmneigung aktiv: (100 + 50) / 2.
               b.txtWichtungSanftmut.Text = "100"
               ' All criteria except Sanftmut and Schwarmneigung are switched off, so only these
               ' two enter the average.
               For Each c In {b.chkvolksstaerke, b.chkwabenbelagert, b.chkwabenBrut, b.chkwabensitz, b.chkwabenbau, b.chkwabenstetigkeit, b.chkwirrbau, b.chkVitalitätBienen, b.chkvitalitaetbrut, b.chkWinter, b.chkFruehjahr, b.chkFruchtbarkeit, b.chkPolleneintrag, b.chkPropolis, b.chkWachs, b.chkvarroa, b.chkHonig}
                   c.Checked = False
               Next
               b.btnSaveWichtung.PerformClick()
               ' Saving the weights also stores the switched-off state, seen here in the
               ' PruefWichtungen row with ID 19.
               Assert.Equal(0L, CLng(Wert("SELECT aktiviert FROM PruefWichtungen WHERE ID = 19")))
               ' Sanftmut 50 % with +100 % weight counts as 100, Schwarmneigung stays at 50, so
               ' the total is (100 + 50) / 2 = 75.
               Assert.Equal(75L, CLng(Wert("SELECT Verhalten FROM Stockkarten WHERE VolkID = " & ID)))
               ' Saving the weights recomputes the existing PruefErgebnisse row and adds no second
               ' row.
               Assert.Equal(1L, CLng(Wert("SELECT COUNT(*) FROM PruefErgebnisse WHERE VolkID = " & ID)))
               b.Close()
               Karte.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Beurteilung_dritte_Beurteilung_geht_in_die_Pruefwertung_ein()
        FrischeDatenbank()
        UI(Sub()
               Dim ID = Neues_Volk()
               VolkIDMerk = ID
               Dim b = Imkereiverwaltung_3._0.My.MyProject.Forms.frmStockBeurteilung
               b.Show()
               ' Drei Beurteilungen mit überall Note 2, 3 und 4 im System 1-4: 9 von 12 Punkten = 75 %.
               For Each Note In {"2", "3", "4"}
                   b.TSNeu.PerformClick()
                   For Each t In {b.txtSanftmut, b.txtSchwarmneigung, b.txtVolksstärke, b.txtBelagert, b.txtWabenBrut, b.txtWabensitz, b.txtWabenbau, b.txtWabenstetigkeit, b.txtWirrbau, b.txtVitalitätBienen, b.txtVitalitätBrut, b.txtWinterfestigkeit, b.txtFrühjahrsentwicklung, b.txtFruchtbarkeit, b.txtPolleneintrag, b.txtPropolis, b.txtWachsertrag, b.txtVarroa, b.txtHonigernte}
                       t.Text = Note
                   Next
                   ' Each round starts with TSNeu, so three separate Stockbeurteilung rows are
                   ' saved, not one row overwritten three times.
                   b.TSSave.PerformClick()
               Next
               Assert.Equal(3L, CLng(Wert("SELECT COUNT(*) FROM Stockbeurteilung WHERE VolkID = " & ID)))
               Assert.Equal(75L, CLng(Wert("SELECT Verhalten FROM Stockkarten WHERE VolkID = " & ID)))
               Assert.Equal("75 %", b.lblProzentGesamt.Text)
               b.Close()
               Karte.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Waben_malen_und_Zargen_speichern()
        FrischeDatenbank()
        UI(Sub()
               Dim ID = Neues_Volk()
               Dim w = Imkereiverwaltung_3._0.My.MyProject.Forms.frmStockWaben
               w.Show()
               ' Opening the form for a new Volk already creates five Zargen rows for it.
               Assert.Equal(5L, CLng(Wert("SELECT COUNT(*) FROM StockkartenZargenwerte WHERE VolkID = " & ID)))
               ' Farbe Blau, "alle" färbt die ganze Zarge der angeklickten Wabe (Honigraum 2).
               w.PicWabeBlau.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w.PicWabeBlau, {EventArgs.Empty})
               w.radioAlle.Checked = True
               ' OnMouseClick gets a left click at (1, 1) on a comb of honey super 2. With
               ' radioAlle checked, this colours every comb of that Zarge.
               w.PicHo2_3.GetType().GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w.PicHo2_3, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
               w.radioGross.Checked = True
               w.radio8.PerformClick()
               w.btnSave.PerformClick()
               ' The colour is stored as its ARGB integer. The column value is compared after
               ' widening with CLng.
               Dim Blau As Integer = Drawing.Color.Blue.ToArgb
               Assert.Equal(CLng(Blau), CLng(Wert("SELECT Wert17 FROM StockkartenZargenwerte WHERE VolkID = " & ID & " AND Zargen = 2")))
               ' The first comb of Zarge 3 must not be blue, which shows the colouring stayed
               ' inside the clicked Zarge.
               Assert.NotEqual(CLng(Blau), CLng(Wert("SELECT Wert1 FROM StockkartenZargenwerte WHERE VolkID = " & ID & " AND Zargen = 3")))
               ' radio8 and radioGross are stored on the row of Zarge 1 as Wabenzahl 8 and
               ' Grossraum.
               Assert.Equal(8L, CLng(Wert("SELECT Wabenzahl FROM StockkartenZargenwerte WHERE VolkID = " & ID & " AND Zargen = 1")))
               Assert.True(CBool(Wert("SELECT Grossraum FROM StockkartenZargenwerte WHERE VolkID = " & ID & " AND Zargen = 1")))
               w.btnBeenden.PerformClick()
               ' Ein Einwabenkästchen (Typ 1) zeigt seine eine Wabe, auch wenn 8 gespeichert sind.
               SQL_ausfuehren("UPDATE Stockkarten SET Typ = 1 WHERE VolkID = " & ID)
               ' btnBeenden has closed the earlier instance, so this access gets a new form, which
               ' reads Typ 1 from the database when shown.
               w = Imkereiverwaltung_3._0.My.MyProject.Forms.frmStockWaben
               w.Show()
               Assert.Equal("1", w.txtBreite.Text)
               w.btnBeenden.PerformClick()
               Karte.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Waben_Grossraum_bleibt_nach_Speichern_und_Oeffnen()
        FrischeDatenbank()
        UI(Sub()
               Neues_Volk()
               Dim w = Imkereiverwaltung_3._0.My.MyProject.Forms.frmStockWaben
               w.Show()
               w.radioGross.Checked = True
               w.btnSave.PerformClick()
               w.btnBeenden.PerformClick()
               ' The form is fetched again after btnBeenden, so radioGross can only be checked if
               ' the value was read back from the database.
               w = Imkereiverwaltung_3._0.My.MyProject.Forms.frmStockWaben
               w.Show()
               Assert.True(w.radioGross.Checked)
               w.btnBeenden.PerformClick()
               Karte.Close()
           End Sub)
    End Sub

    ' Beantwortet die nächste Ja/Nein-Frage mit Ja, bevor der Schließer der Umgebung sie schließt.
    Private Shared Sub Zeile_waehlen(ByVal DGV As DataGridView, ByVal ID As Integer)
        ' First throws if no grid row has this VolkID, which fails the test at once. The VolkID
        ' cell is compared as an integer.
        Dim Zeile = DGV.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("VolkID").Value) = ID)
        ' CurrentCell is set to the first visible cell of the row, since the grid does not accept
        ' a hidden cell as the current one.
        DGV.CurrentCell = Zeile.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
    End Sub

    <Fact>
    Public Sub Voelkerliste_vereinigt_zwei_Voelker_mit_ihren_Daten()
        FrischeDatenbank()
        UI(Sub()
               Dim A = Neues_Volk()
               ' The card is still open after Neues_Volk, so a second TSNeu creates B directly.
               Karte.TSNeu.PerformClick()
               Dim B As Integer = VolkID
               ' Feed row 921 belongs to B, so the merge can be checked to move B's data over to
               ' A.
               SQL_ausfuehren("INSERT INTO Futter (ID,VolkID,Datum,Jahr,Menge,Fest) VALUES (921," & B & ",'01.09.2024',2024,2,1)")
               Dim l = Imkereiverwaltung_3._0.My.MyProject.Forms.frmVoelkerliste
               l.Show()
               ' Filter "alle" schaltet das Vereinigen frei.
               GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(l.PicAlle, {EventArgs.Empty})
               l.TSVereinen.PerformClick()
               Zeile_waehlen(l.DGV, A)
               ' The order matters: A is chosen as the base first, and then B as the Volk to be
               ' taken over.
               l.btnBasis.PerformClick()
               Zeile_waehlen(l.DGV, B)
               l.btnUebernahme.PerformClick()
               ' JaSagen is set just before the merge button, so its confirmation is answered with
               ' Yes instead of being closed.
               Ja_sagen()
               l.btnVereinigenmit.PerformClick()
               ' Wert returns Nothing when no row matches, so Null means B's card was removed.
               Assert.Null(Wert("SELECT VolkID FROM Stockkarten WHERE VolkID = " & B))
               Assert.Equal(CLng(A), CLng(Wert("SELECT VolkID FROM Futter WHERE ID = 921")))
               ' The grid must also drop B without being reopened.
               Assert.Equal(0, l.DGV.Rows.Cast(Of DataGridViewRow).Count(Function(r) CInt(r.Cells("VolkID").Value) = B))
               l.Close()
               Karte.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Karte_Koenigin_Standwechsel_Futter_Honig_Varroa_Arbeitszeit()
        FrischeDatenbank()
        ' Stand 54 is added before the card opens, so the card's stand list can offer it.
        SQL_ausfuehren("INSERT INTO Stand (StandID,Adresse1) VALUES (54,'Waldstand')")
        UI(Sub()
               Dim ID = Neues_Volk()
               Dim k = Karte
               ' The blue button is stored as Zeichenfarbe 1 right away, without TSSave.
               k.btnblau.PerformClick()
               Assert.Equal(1L, CLng(Wert("SELECT Zeichenfarbe FROM Stockkarten WHERE VolkID = " & ID)))
               k.txtStandAnzeige.SelectedValue = 54
               ' The take-over button only appears once another stand is selected.
               Assert.True(k.btnÜbernehmen.Visible)
               k.btnÜbernehmen.PerformClick()
               Assert.Equal("Waldstand", Wert("SELECT Stand FROM Stockkarten WHERE VolkID = " & ID))
               Assert.Equal(54L, CLng(Wert("SELECT StandID FROM Stockkarten WHERE VolkID = " & ID)))
               ' Voreinstellungen übernehmen; Zuchtvolk nach Ja.
               Dim S = Imkereiverwaltung_3._0.My.MySettings.Default
               S.Vorbelegung_Rasse = "Buckfast"
               S.Vorbelegung_Brutwaben = "9"
               ' The settings are saved before btnVorbelegungSetzen, which is expected to read
               ' Rasse and Brutwaben from them.
               S.Save()
               k.btnVorbelegungSetzen.PerformClick()
               Assert.Equal("Buckfast", Wert("SELECT Rasse FROM Stockkarten WHERE VolkID = " & ID))
               Assert.Equal(9L, CLng(Wert("SELECT Brutwaben FROM Stockkarten WHERE VolkID = " & ID)))
               ' Ja_sagen comes first, because the Zuchtvolk button asks a yes/no question.
               Ja_sagen()
               k.btnZuchtvolk.PerformClick()
               Assert.True(CBool(Wert("SELECT Zuchtvolk FROM Stockkarten WHERE VolkID = " & ID)))
               ' Futter und Honig aus ihren Formularen erscheinen in den Tabellen der Karte.
               Dim f = Imkereiverwaltung_3._0.My.MyProject.Forms.frmStockFutter
               f.Show()
               f.TSNeu.PerformClick()
               f.txtSorte.Text = "Zuckerteig"
               f.txtMenge.Text = "3"
               f.TSSave.PerformClick()
               f.Close()
               ' frmStockFutter saves and closes, and the card's feed grid is expected to show the
               ' row without any step on the card itself.
               Assert.Equal(1, k.DGVFutter.Rows.Count)
               Dim h = Imkereiverwaltung_3._0.My.MyProject.Forms.frmStockHonig
               h.Show()
               h.TSNeu.PerformClick()
               h.txtMenge.Text = "12"
               h.txtTrachtSorte.Text = "Rapshonig"
               h.TSSave.PerformClick()
               h.Close()
               Assert.Equal(1, k.DGVHonig.Rows.Count)
               ' Menge was typed as text "12" but is read back as a number.
               Assert.Equal(12.0, CDbl(Wert("SELECT Menge FROM Honig WHERE VolkID = " & ID)))
               ' Varroa-Behandlung des Jahres: Ja-Bild statt Nein-Bild.
               Assert.True(k.PicNein.Visible)
               SQL_ausfuehren("INSERT INTO StockKrankheiten (ID,VolkID,Datum,Jahr,Krankheit,Medikament) VALUES (931," & ID & ",'01.08." & GJahr & "'," & GJahr & ",'Varroose','Ameisensäure')")
               ' The row is inserted behind the card's back, so Daten_Anzeigen_Stock is called to
               ' reload the shown data.
               k.Daten_Anzeigen_Stock()
               Assert.True(k.PicJa.Visible)
               ' The tooltip of the Varroa button names the medicine of this year's treatment.
               Assert.Contains("Ameisensäure", k.ToolTip3.GetToolTip(k.btnVarroa))
               ' Arbeitszeit geht als Eintrag in die Historie.
               k.txtArbeitszeit.Text = "1,5"
               k.txtTätigkeit.Text = "Schröpfen"
               k.btnArbeitszeitSave.PerformClick()
               ' LIKE '%Schröpfen' matches an Ereignis that ends with the activity text.
               Assert.Equal("1,5", Wert("SELECT Menge FROM Historie WHERE VolkID = " & ID & " AND Ereignis LIKE '%Schröpfen'"))
               k.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Beutenfarbe_Abbrechen_behaelt_die_gespeicherte_Farbe()
        FrischeDatenbank()
        UI(Sub()
               Dim ID = Neues_Volk()
               ' A colour value is stored directly in the table, so the check after the cancelled
               ' dialog has a known value to compare against.
               SQL_ausfuehren("UPDATE Stockkarten SET Beutenfarbe = -8372224 WHERE VolkID = " & ID)
               ' Der Farbdialog der Beute wird ohne Wahl geschlossen (Abbrechen).
               GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Karte.PicBeutenfarbe, {EventArgs.Empty})
               Assert.Equal(-8372224L, CLng(Wert("SELECT Beutenfarbe FROM Stockkarten WHERE VolkID = " & ID)))
               Karte.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Erstes_Futter_ohne_Neu_wird_gespeichert()
        FrischeDatenbank()
        UI(Sub()
               Dim ID = Neues_Volk()
               ' Das Volk hat noch kein Futter: Sorte und Menge eingeben und gleich speichern, ohne Neu.
               Dim f = Imkereiverwaltung_3._0.My.MyProject.Forms.frmStockFutter
               f.Show()
               f.txtSorte.Text = "Zuckerteig"
               f.txtMenge.Text = "3"
               ' Saving straight away, without TSNeu, must still create the first Futter row for
               ' this Volk.
               f.TSSave.PerformClick()
               Assert.Equal(3.0, CDbl(Wert("SELECT Menge FROM Futter WHERE VolkID = " & ID)))
               f.Close()
               Karte.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Behandlung_von_der_Karte_mit_Stand_und_Bemerkung_des_Volks()
        FrischeDatenbank()
        SQL_ausfuehren("INSERT INTO Stand (StandID,Adresse1) VALUES (54,'Waldstand')")
        ' Im Bestandsbuch steht schon ein Eintrag des ersten Volks vom Heimstand.
        SQL_ausfuehren("INSERT INTO StockKrankheiten (ID,VolkID,Beutenkennung,StandID,Stand,Datum,Jahr,Menge,Bemerkung) VALUES (941,1,'x',53,'Heimstand','01.05." & GJahr & "'," & GJahr & ",20,'Bemerkung x')")
        UI(Sub()
               Dim ID = Neues_Volk()
               Karte.txtStandAnzeige.SelectedValue = 54
               Karte.btnÜbernehmen.PerformClick()
               Dim b = Imkereiverwaltung_3._0.My.MyProject.Forms.frmBestandsbuch
               ' Nach der Vorbelegung der Karte: Neu, Menge eingeben, das Feld verlassen, Speichern.
               AddHandler b.Shown, Sub() b.BeginInvoke(Sub()
                                                           b.TSNeu.PerformClick()
                                                           b.txtMenge.Text = "30"
                                                           ' Moving the focus to another field makes the
                                                           ' quantity field lose focus before TSSave.
                                                           b.txtBehandlungText.Focus()
                                                           b.TSSave.PerformClick()
                                                       End Sub)
               Karte.btnKrankheitNeu.PerformClick()
               ' The || operator joins the columns into one text: stand name, stand ID 54 from the
               ' card, and "-" as Bemerkung.
               Assert.Equal("Waldstand 54 -", Wert("SELECT Stand || ' ' || StandID || ' ' || Bemerkung FROM StockKrankheiten WHERE VolkID = " & ID))
               Karte.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Behandlung_fuer_anderes_Volk_dann_Karte_speichern_trifft_die_eigene_Zeile()
        FrischeDatenbank()
        UI(Sub()
               Dim Anderes = Neues_Volk()
               Karte.txtBeutenkennung.Text = "N-54"
               Karte.TSSave.PerformClick()
               Dim ID = Neues_Volk()
               Karte.txtBeutenkennung.Text = "K-51"
               Karte.TSSave.PerformClick()
               ' Im Bestandsbuch von K-51 aus eine Behandlung für N-54 speichern.
               Dim b = Imkereiverwaltung_3._0.My.MyProject.Forms.frmBestandsbuch
               AddHandler b.Shown, Sub() b.BeginInvoke(Sub()
                                                           b.TSNeu.PerformClick()
                                                           ' FindStringExact returns the index of the entry
                                                           ' "N-54". The treatment is saved for the other Volk,
                                                           ' not for the one on the card.
                                                           b.ComboVolk.SelectedIndex = b.ComboVolk.FindStringExact("N-54")
                                                           b.txtMenge.Text = "2"
                                                           b.TSSave.PerformClick()
                                                       End Sub)
               Karte.btnKrankheitNeu.PerformClick()
               ' This query has no WHERE. The fresh database has no other StockKrankheiten row, so
               ' the first row is the one just saved.
               Assert.Equal(CLng(Anderes), CLng(Wert("SELECT VolkID FROM StockKrankheiten")))
               Karte.txtRasse.Text = "Carnica"
               Karte.TSSave.PerformClick()
               ' N-54 must keep its own Rasse. The Carnica save after the book closed must only
               ' hit K-51's row.
               Assert.Equal("N-54 ?", Wert("SELECT Beutenkennung || ' ' || Rasse FROM Stockkarten WHERE VolkID = " & Anderes))
               Assert.Equal("K-51 Carnica", Wert("SELECT Beutenkennung || ' ' || Rasse FROM Stockkarten WHERE VolkID = " & ID))
               Karte.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Krankheiten_nach_gezeigter_Behandlung_schliessen_gibt_das_Hauptfenster_frei()
        FrischeDatenbank()
        Dim h = Imkereiverwaltung_3._0.My.MyProject.Forms.frmMain
        UI(Sub()
               h.Show()
               h.Enabled = True
               ' Eine Behandlung anklicken (Kosten als "16,00 €"), speichern, dann Beenden.
               Dim k = Imkereiverwaltung_3._0.My.MyProject.Forms.frmKrankheiten
               ' The handler queues the steps with BeginInvoke, so they run once the form has been
               ' shown by the menu click below.
               AddHandler k.Shown, Sub() k.BeginInvoke(Sub()
                                                           k.TSNeuB.PerformClick()
                                                           k.txtMedikament.Text = "Thymol"
                                                           k.txtMenge.Text = "2,5"
                                                           k.txtMengeneinheit.Text = "kg"
                                                           k.TSSaveB.PerformClick()
                                                           ' Row 1, cell 2 is an existing treatment. Saving it
                                                           ' again must keep its cost, which appears as "16,00
                                                           ' €" in the grid.
                                                           k.DGVKrankheitsBehandlung.CurrentCell = k.DGVKrankheitsBehandlung.Rows(1).Cells(2)
                                                           k.TSSaveB.PerformClick()
                                                           k.TSExit.PerformClick()
                                                       End Sub)
           End Sub)
        ' The menu click opens the form and only returns when the form is gone. It runs through
        ' UI_ohne_Haengen so a hang fails after 30 s instead of blocking the test.
        UI_ohne_Haengen(Sub() h.OutBar1.RaiseItemClick("extra", "krank"))
        ' After TSExit the main window must be enabled again.
        UI(Sub() Assert.True(h.Enabled))
        ' Joining with '' turns KostenJe1000 into text. "16.0" shows that the currency text was
        ' stored as a number.
        Assert.Equal("16.0", Wert("SELECT KostenJe1000 || '' FROM Krankheitsbehandlung WHERE Medikament = 'Oxalsäure'"))
        Assert.Equal("2,5", Wert("SELECT Menge FROM Krankheitsbehandlung WHERE Medikament = 'Thymol'"))
    End Sub

    <Fact>
    Public Sub Standbesuch_schreibt_Stocktermine_neu_oder_aendert_sie()
        FrischeDatenbank()
        UI(Sub()
               Dim b As New frmStandBesuch
               ' Updaten_Stocktermine is not public, so it is called by reflection. An exception
               ' inside it arrives wrapped in a TargetInvocationException.
               Dim Updaten = Sub() GetType(frmStandBesuch).GetMethod("Updaten_Stocktermine", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, Nothing)
               ' VolkID 77 has no card. The Stocktermine rows are keyed only by VolkID and year.
               VolkID = 77
               b.txtDatum.Text = "03.04." & GJahr
               b.chkDurchsicht.Checked = True
               ' getStocktermine loads the existing row of Volk and year before each update, so
               ' the second update finds the row the first one created.
               b.getStocktermine(VolkID, GJahr)
               Updaten()
               b.chkDurchsicht.Checked = False
               b.chkHonigraum.Checked = True
               b.txtDatum.Text = "04.05." & GJahr
               b.getStocktermine(VolkID, GJahr)
               Updaten()
               ' There is one row holding both dates: the second update, with Durchsicht
               ' unchecked, keeps the earlier Durchsicht date.
               Assert.Equal(1L, CLng(Wert("SELECT COUNT(*) FROM Stocktermine WHERE VolkID = 77")))
               Assert.Equal("03.04." & GJahr, Wert("SELECT Durchsicht FROM Stocktermine WHERE VolkID = 77"))
               Assert.Equal("04.05." & GJahr, Wert("SELECT Honigaufsatz FROM Stocktermine WHERE VolkID = 77"))
               ' The form was never shown, so it is disposed explicitly.
               b.Dispose()
           End Sub)
    End Sub

    ' Ein Schritt auf dem UI-Thread, der nach 30 s als hängend gilt (ein hängender Schritt sperrt den UI-Thread).
    Private Shared Sub UI_ohne_Haengen(ByVal Schritt As Action)
        ' UI is started on a pool thread, so this thread can give up after 30 s. Wait returns
        ' False on timeout, and the assertion fails with the message "hängt".
        Assert.True(Threading.Tasks.Task.Run(Sub() UI(Schritt)).Wait(30000), "hängt")
    End Sub

    <Fact>
    Public Sub Karte_Honig_Gewichte_Futter_schliessen_ohne_Sperre()
        FrischeDatenbank()
        Dim f As frmStockFutter = Nothing
        UI(Sub()
               Dim ID = Neues_Volk()
               ' Honig: der Schließer der Umgebung schließt den Dialog; die Karte bleibt bedienbar.
               Karte.btnHonigNeu.PerformClick()
               Assert.True(Karte.Enabled)
               ' Gewichte: das letzte löschen, dann das nun letzte ändern und schließen.
               Dim g = Imkereiverwaltung_3._0.My.MyProject.Forms.frmStockGewichte
               g.Show()
               For Each kg In {"20", "21"}
                   g.TSNeu.PerformClick()
                   g.txtGewicht.Text = kg
                   g.TSSave.PerformClick()
               Next
               g.TSLast.PerformClick()
               Ja_sagen()
               ' Yes is set just before TSCancel, so the last weight, 21, is deleted.
               g.TSCancel.PerformClick()
               g.txtGewicht.Text = "19"
               g.TSSave.PerformClick()
               ' After the deletion the current record is 20, and it is changed to 19. The first
               ' row for the Volk must then read "19", and ToString covers a numeric column.
               Assert.Equal("19", Wert("SELECT Gewicht FROM Stockgewichte WHERE VolkID = " & ID).ToString)
               g.Close()
               ' Close on a non-modal form disposes it. IsDisposed shows that the close was not
               ' blocked.
               Assert.True(g.IsDisposed)
               ' Futter mit mehrmals gewechselter Sorte speichern; das Schließen darf nicht hängen.
               f = Imkereiverwaltung_3._0.My.MyProject.Forms.frmStockFutter
               f.Show()
               f.TSNeu.PerformClick()
               For Each i In {1, 0, 1, 0}
                   ' Switching the Sorte back and forth fires the selection handlers several times
                   ' before the save.
                   f.txtSorte.SelectedIndex = i
               Next
               f.txtMenge.Text = "5"
               f.TSSave.PerformClick()
           End Sub)
        ' f is declared outside the lambdas, so its Close can run as a separate step that can time
        ' out.
        UI_ohne_Haengen(Sub() f.Close())
        UI(Sub() Karte.Close())
    End Sub

    <Fact>
    Public Sub Voelker_erstellen_Beenden_gibt_den_Stand_frei()
        FrischeDatenbank()
        Dim s As frmStandMain = Nothing
        UI(Sub()
               s = Imkereiverwaltung_3._0.My.MyProject.Forms.frmStandMain
               s.Show()
               Dim v = Imkereiverwaltung_3._0.My.MyProject.Forms.frmVölkerErstellen
               AddHandler v.Shown, Sub()
                                       ' Eine leere Anzahl legt nichts an und wirft nicht.
                                       v.txtAnzahl.Text = ""
                                       v.btnErstellen.PerformClick()
                                       v.txtAnzahl.Text = "2"
                                       v.btnErstellen.PerformClick()
                                       v.btnCancel.PerformClick()
                                   End Sub
           End Sub)
        ' TSVoelker opens the creation form, whose Shown handler runs the steps above. A hang here
        ' fails after 30 s.
        UI_ohne_Haengen(Sub() s.TSVoelker.PerformClick())
        UI(Sub()
               ' The two new cards are expected under the Beutenkennung 'Wirtschaft'.
               Assert.Equal(2L, CLng(Wert("SELECT COUNT(*) FROM Stockkarten WHERE Beutenkennung = 'Wirtschaft'")))
               s.Close()
               ' The stand form must dispose on Close, which shows that the creation form did not
               ' leave it blocked.
               Assert.True(s.IsDisposed)
           End Sub)
    End Sub

End Class
