''' <summary>
''' Resets the beekeeping database to a delivery state once the user confirms.
''' Auslieferzustand_herstellen empties the data tables through one DELETE helper per table, then
''' re-seeds them with sample rows, advancing a progress bar between steps. Every write goes through
''' the shared SQL variable and execNQuery. Row IDs come from the shared MyNewID, which
''' Make_My_New_Id refreshes before most inserts, while a few seeders pin it to 1 for single-row
''' tables. The seeding order passes data between steps: the veterinarian insert sets VeterinärID
''' for the home apiary, and the StandID set there is needed by the first colony record. Private
''' fields hold defaults that the record builders read and rewrite between inserts.
''' </summary>
Public Class frmDatenbankLoeschen
    Private rechnen(10) As String
    ''' <summary>
    ''' Set by Adresse_anlegen_Veterinär to the ID of the veterinarian address row and read by
    ''' Grundwerte_Stand for the Stand row's VetID column, so the address must be inserted first.
    ''' </summary>
    Private VeterinärID As String
    ''' <summary>
    ''' Screen coordinates written into the Standwerte and Stockkarten rows; the largest value
    ''' produced here is 970, well inside the Int16 range.
    ''' </summary>
    Private WertX, WertY As Int16
    ''' <summary>
    ''' Grundwerte_Stand overwrites this with "Heimstand" before the Stand insert.
    ''' </summary>
    Private adresse1 As String = "Waldstand 1"
    Private adresse2 As String = "Waldrandlage"
    Private strasse As String = "Waldweg 19 beim Knick"
    Private plz As String = "12345"
    Private ort As String = "Meindorf"
    ''' <summary>
    ''' Written into the Bemerkung column of each row that Behandlung_speichern inserts.
    ''' </summary>
    Private Bemerkung As String = "keine"
    Private entfernung As String = "29 km"
    Private beschreibung As String = "sehr guter ergiebieger Standort"
    Private tracht As String = "Waldhonig"
    Private bildpfad As String = ""
    Private Kurzbez As String = "wal"
    Private Veterinär As String = "Mustermann"
    Private vetid As String = "123"
    Private Anfahrt As String = "gut"
    Private Gelände As String = "gut"
    Private Wasserentfernung As String = "100 m"
    Private Baumbestand As String = "gut"
    Private Blumenbestand As String = "gut"
    Private Pollenversorgung As String = "gut"
    Private Nektarversorgung As String = "gut"
    ''' <summary>
    ''' Goes into the Prämie_je_Volk column of the home apiary row as the text "0".
    ''' </summary>
    Private PrämiejeVolk As String = "0"
    ''' <summary>
    ''' Reset to "1" in Grundwerte_Stand before it is written, so the home apiary is created with
    ''' room for one colony.
    ''' </summary>
    Private VölkerzahlMax As String = "24"
    Private Zeichenfarbe As Int16
    Private Zeichennummer As String = ""
    ''' <summary>
    ''' Krankheit is not reassigned anywhere in this class, so all seven treatment rows from
    ''' Krankheitsbehandlungen_Anlegen carry this initial value.
    ''' </summary>
    Private Krankheit As String = "Varroa"
    ''' <summary>
    ''' Together with the fields up to melden, these are the values of the first treatment row;
    ''' Krankheitsbehandlungen_Anlegen saves them unchanged before rewriting them for the later
    ''' rows.
    ''' </summary>
    Private Medikament As String = "Ameisensäure 60 %"
    ''' <summary>
    ''' Only the fifth to seventh treatment rows reassign Menge, so rows one to four are written
    ''' with 1000, and rows five, six and seven with 20, 10 and 10.
    ''' </summary>
    Private Menge As Int16 = 1000
    Private Mengeneinheit As String = "ml"
    Private Wartezeit As Int16 = 30
    ''' <summary>
    ''' Kept as text with a decimal comma and concatenated as is, so the database receives the
    ''' literal string, for example 6,80, not a parsed number.
    ''' </summary>
    Private KostenJe1000 As String = "6,80"
    ''' <summary>
    ''' Evaluated once when the form is created; CStr formats the date with the current culture, and
    ''' several methods reassign it the same way before writing.
    ''' </summary>
    Private Datum As String = CStr(Today)
    ''' <summary>
    ''' Text flag "0" or "1" that Behandlung_speichern writes into the meldepflichtig column of the
    ''' treatment rows.
    ''' </summary>
    Private melden As String = "0"
    Private StandName As String
    Private Behandlung As String
    Private KostenAnwendung As Single
    Private Beutenfarbe As Integer
    Private Anzahl As Int16
    Private AnwenderName As String
    Private Preis As Single
    Private fest As Int16 = 0
    Private flüssig As Int16 = 1
    Private Sorte As String = "Sirup"
    Private Durchgang As Int16 = 1
    Private fort, GesamtFortschritt As Integer
    ''' <summary>
    ''' Written as 0 into the sample colony row; Belegstelle_anlegen later sets it to each new
    ''' station ID so the drone rows that follow can reference that station.
    ''' </summary>
    Private BelegstelleID As Integer
    Private BDymmy1, BDymmy2, BDymmy3, BDymmy4, BDymmy5 As Single
    ''' <summary>
    ''' Running progress position. It starts at 1 to match PBar.Minimum and is not reset in this
    ''' class, so each PBaristeuern call adds to everything before it.
    ''' </summary>
    Private valuee As Integer = 1
    Private Stand As String
    Private Typ As String
    Private Beutenkennung As String
    Private Beutentyp As String
    Private Wabenmass As String
    Private Brutwaben As String
    Private Honigwaben As String
    Private Trenngitteram As String
    Private Eingewintert As String
    Private Ausgewintert As String
    Private Reinigungsflug As String
    Private Honigaufsatz As String
    Private Durchsicht As String
    Private Schwarmabgang As String
    Private Königinwechsel As String
    Private Zargenzahl As String
    Private Rasse As String
    Private Schlupftag As String
    Private ErsteEilage As String
    Private Zuechter As String
    Private ZuechterNr As String
    Private ZuechterID As String
    Private Belegstelle As String
    Private BelegstellenNr As String
    Private Verhalten As String
    Private Paarung As String
    Private Nachzuchteignung As String
    Private gekört As String
    Private Zuchtvolk As String
    Private Prüfvolk As String
    Private Drohnenvolk As String
    ''' <summary>
    ''' Left as Nothing; concatenating Nothing with a string yields an empty string, so the colony
    ''' row's Notizen column receives ''.
    ''' </summary>
    Private Notizen As String

    ''' <summary>
    ''' Hides the progress bar until a reset runs; Auslieferzustand_herstellen shows it and hides it
    ''' again when done.
    ''' </summary>
    Private Sub frmDatenbankLoeschen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PBar.Visible = False
    End Sub
    ''' <summary>
    ''' Asks for confirmation with a Yes/No box, and only Yes runs the reset. Either answer hides
    ''' the delete button on the frmDatenbank default instance.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        msg = Terms.GetMessage("msgdatengehenverloren") & vbLf
        msgTopp = Terms.GetTerm("Achtung")
        ' MessageBox.Show returns a DialogResult; DialogResult.Yes has the numeric value 6, the
        ' same as vbYes, so the comparison detects the Yes button.
        If System.Windows.Forms.MessageBox.Show(msg, msgTopp, System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Exclamation) = vbYes Then
            Auslieferzustand_herstellen()
            ' Executes after the reset has already closed this form, because
            ' Auslieferzustand_herstellen ends with Me.Close.
            Imkereiverwaltung_3._0.frmDatenbank.btnDatenbanklöschen.Visible = False
        Else
            Imkereiverwaltung_3._0.frmDatenbank.btnDatenbanklöschen.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Creates the home apiary row and its four Standwerte coordinate rows. It must run after
    ''' Adresse_anlegen_Veterinär, because VetID comes from VeterinärID, and before
    ''' Grundvolk_erstellen, which reads the StandID set here.
    ''' </summary>
    Private Sub Grundwerte_Stand()
        adresse1 = "Heimstand"
        VölkerzahlMax = "1"
        Datum = CStr(Today)

        ' Make_My_New_Id puts the next ID into MyNewID; it is called again before each of the
        ' following inserts so every row gets its own ID.
        Make_My_New_Id()
        ' The Kurzbez column gets a literal rather than the Kurzbez field, and the Veterinär
        ' column gets fixed text, while VetID links the apiary to the veterinarian address row.
        SQL = "INSERT INTO Stand(StandID,Adresse1,Prämie_je_Volk,VölkerzahlMax,Kurzbez,Veterinär,VetID) VALUES ('" & MyNewID & "', '" & adresse1 & "', '" & PrämiejeVolk & "', '" & VölkerzahlMax & "', '" & "mei" & "', 'Veterinär', '" & VeterinärID & "')"
        ' StandID is shared state. Grundvolk_erstellen writes it into the colony's Stockkarten
        ' row, so it has to be captured here before MyNewID is regenerated below.
        StandID = MyNewID
        execNQuery(SQL)

        ' The four Standwerte rows are points with Richtung 1 to 4. Arithmetic binds tighter than
        ' &, so the offsets are added as numbers. Traced: point 1 is (10,500), point 2 is 325+10
        ' and 0+10 giving (335,10), point 3 is (345,970), and point 4 is (680,530).
        WertX = 10
        WertY = 500
        Dim idx As Int16 = 1
        Make_My_New_Id()
        ' Richtung, WertX and WertY are numbers but are quoted like text, in the same way as the
        ' other inserts in this class.
        SQL = "INSERT INTO Standwerte  (ID,StandID,Richtung,WertX,WertY) VALUES " & _
              "('" & MyNewID & "', '" & StandID & "', " & _
              "'" & idx & "', '" & WertX & "', '" & WertY & "')"
        execNQuery(SQL)

        WertX = 325
        WertY = 0
        idx = 2
        Make_My_New_Id()
        SQL = "INSERT INTO Standwerte  (ID,StandID,Richtung,WertX,WertY) VALUES " & _
              "('" & MyNewID & "', '" & StandID & "', " & _
              "'" & idx & "', '" & WertX + 10 & "', '" & WertY + 10 & "')"
        execNQuery(SQL)

        WertX = 325
        WertY = 950
        idx = 3
        Make_My_New_Id()
        SQL = "INSERT INTO Standwerte  (ID,StandID,Richtung,WertX,WertY) VALUES " & _
              "('" & MyNewID & "', '" & StandID & "', " & _
              "'" & idx & "', '" & WertX + 20 & "', '" & WertY + 20 & "')"
        execNQuery(SQL)

        WertX = 650
        WertY = 500
        idx = 4
        Make_My_New_Id()
        SQL = "INSERT INTO Standwerte  (ID,StandID,Richtung,WertX,WertY) VALUES " & _
              "('" & MyNewID & "', '" & StandID & "', " & _
              "'" & idx & "', '" & WertX + 30 & "', '" & WertY + 30 & "')"
        execNQuery(SQL)
    End Sub
    ''' <summary>
    ''' Builds the single sample colony with VolkID 1 in the home apiary, plus its Stocktermine row.
    ''' It depends on StandID from Grundwerte_Stand. It also sets the shared Jahr to the current
    ''' year, from which the queen dates, the marking colour and the breeding-book number are
    ''' derived.
    ''' </summary>
    Private Sub Grundvolk_erstellen()
        VolkID = 1
        Typ = "4"
        Beutenkennung = "x"
        ' &HFF804000 has its top bit set, so as an Integer it is negative (-8372224), and it is
        ' written into the SQL in that decimal form.
        Beutenfarbe = &HFF804000     'dunkeloliv-
        Beutentyp = "x"
        Wabenmass = "x"
        Brutwaben = "11"
        Honigwaben = "0"
        Trenngitteram = CStr(Today)
        Eingewintert = CStr(Today)
        Ausgewintert = CStr(Today)
        Reinigungsflug = CStr(Today)
        Honigaufsatz = CStr(Today)
        Durchsicht = CStr(Today)
        Schwarmabgang = CStr(Today)
        Königinwechsel = CStr(Today)
        Zargenzahl = "2"
        Rasse = "MELLIFERA"
        Datum = CStr(Today)
        ' Jahr is shared, and Belegstelle_anlegen later overwrites it with fixed years, so this
        ' method has to run before that one to see the current year.
        Jahr = Today.Year
        ' Builds day.month.year text from the current year: "30.05." followed by the four-digit
        ' year, and likewise for ErsteEilage.
        Schlupftag = "30.05." & Jahr
        ErsteEilage = "15.06." & Jahr
        Zeichennummer = "0"
        Zuechter = "0"
        ZuechterNr = "0"
        Belegstelle = "0"
        BelegstellenNr = "0"
        BelegstelleID = 0
        Verhalten = "50"
        Paarung = "5"
        Nachzuchteignung = "1"
        gekört = "0"
        Zuchtvolk = "1"
        Prüfvolk = "0"
        Drohnenvolk = "0"
        ' The marking colour is looked up from the year through ImageNo; the insert later passes
        ' it through Val, which turns it into a Double before it is concatenated.
        Zeichenfarbe = ImageNo(Jahr)
        WertX = 435
        WertY = 79
        Zuchtbuchnummer = MyZuchtbuchnummer("0", "0", VolkID, Jahr.ToString, False)
        Make_My_New_Id()
        ' Columns and values are matched by position, 35 of each. The Stand column gets the
        ' literal "Heimstand", and Zargenzahl and Paarung pass through Val, so "2" and "5" become
        ' numbers before being quoted again.
        SQL = "INSERT INTO Stockkarten (StockID,VolkID,StandID,Stand,Typ,Beutenkennung,Beutenfarbe,Beutentyp,Wabenmass,Brutwaben,Honigwaben,Zargenzahl,Rasse,Zeichenfarbe,Zeichennummer,ErsteEilage,Schlupftag,Zuechter,ZuechterNr,Belegstelle,BelegstellenNr,BelegstelleID,ZuchtbuchNr,Verhalten,Paarung,Nachzuchteignung,gekört,Zuchtvolk,Prüfvolk,Drohnenvolk,Datum,Jahr,WertX,WertY,Notizen) VALUES " & _
              "('" & MyNewID & "', '" & VolkID & "', '" & StandID & "', '" & "Heimstand" & "', '" & Typ & "', '" & Beutenkennung & _
              "', '" & Beutenfarbe & "', '" & Beutentyp & "', '" & Wabenmass & _
              "', '" & Brutwaben & "', '" & Honigwaben & "', '" & Val(Zargenzahl) & "', '" & Rasse & _
              "', '" & Val(Zeichenfarbe) & "', '" & Zeichennummer & "', '" & ErsteEilage & "', '" & Schlupftag & "', '" & Zuechter & "', '" & ZuechterNr & "', '" & Belegstelle & _
              "', '" & BelegstellenNr & "', '" & BelegstelleID & "', '" & Zuchtbuchnummer & "', '" & Verhalten & _
              "', '" & Val(Paarung) & "', '" & Nachzuchteignung & "', '" & gekört & "', '" & Zuchtvolk & _
              "', '" & Prüfvolk & "', '" & Drohnenvolk & _
              "', '" & Datum & "', '" & Jahr & "', '" & WertX & "', '" & WertY & "', '" & Notizen & "')"
        ' Debug.Print writes the statement to the debug output only in builds with DEBUG defined
        ' and has no effect on the insert.
        Debug.Print(SQL)
        execNQuery(SQL)

        'Stockkarte Termine
        Make_My_New_Id()
        ' The schedule row is keyed by VolkID and the shared GJahr rather than by the Jahr
        ' computed above, so its year follows whatever GJahr currently holds.
        SQL = "INSERT INTO Stocktermine (ID,VolkID,Jahr) VALUES ('" & MyNewID & "', '" & VolkID & "', '" & GJahr & "')"
        Debug.Print(SQL)
        execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Seeds ten forage plants; the last two arguments are the pollen and nectar ratings, passed
    ''' through as Int16 in the order the column comment gives.
    ''' </summary>
    Private Sub Pflanzen_anlegen_Grundstock()
        '                              (Pflanze, LatName, Blühmonate, Pollen, Nektar)
        Pflanzen_speichern("Löwenzahn", "Taraxacum officinale", "4-5", 3, 4)
        Pflanzen_speichern("Sommerraps", "Brassica napus", "5-6", 4, 4)
        Pflanzen_speichern("Winterraps", "Brassica napus", "5-6", 4, 4)
        Pflanzen_speichern("Apfel", "Malus domestica", "3-5", 4, 4)
        Pflanzen_speichern("Kirsche", "Cherry", "4-5", 4, 4)
        Pflanzen_speichern("Weissdorn", "Hawthorn", "5-6", 2, 2)
        Pflanzen_speichern("Linden", "Tilia sp.", "6-7", 3, 4)
        Pflanzen_speichern("Robinie", "Robinia pseudacacia", "6-7", 4, 2)
        Pflanzen_speichern("Heidekraut (Besenheide)", "Calluna vulgaris", "8-9", 3, 4)
        Pflanzen_speichern("Faulbaum", "Rhamnus frangula", "5-7", 3, 2)
    End Sub
    ''' <summary>
    ''' Inserts one plant row under a fresh ID, then advances BindingSourceImker by one position
    ''' after the insert has run.
    ''' </summary>
    Private Sub Pflanzen_speichern(ByVal Pflanze As String, ByVal LatName As String, ByVal Monate As String, ByVal Pollen As Int16, ByVal Nektar As Int16)
        Make_My_New_Id()
        SQL = "INSERT INTO Pflanzen(ID,Pflanze,LatName,Blühmonate,Pollen,Nektar) VALUES " & _
                "('" & MyNewID & "', '" & Pflanze & "', " & _
                "'" & LatName & "', '" & Monate & "', '" & Pollen & "', '" & Nektar & "')"
        execNQuery(SQL)
        Debug.Print(SQL)
        BindingSourceImker.MoveNext()
    End Sub

    ''' <summary>
    ''' Seeds ten breed names, including MELLIFERA, the breed the sample colony and the settings row
    ''' are written with.
    ''' </summary>
    Private Sub Rassen_anlegen()
        Rassen_speichern("CARNICA")
        Rassen_speichern("BUCKFAST")
        Rassen_speichern("ANATOLICA")
        Rassen_speichern("CAUCASICA")
        Rassen_speichern("CECROPIA")
        Rassen_speichern("CYPRIA")
        Rassen_speichern("FASCIATA")
        Rassen_speichern("LIGUSTICA")
        Rassen_speichern("MELLIFERA")
        Rassen_speichern("SICULA")
    End Sub
    ''' <summary>
    ''' The Rasse parameter shadows the form field of the same name, so saving breeds leaves the
    ''' colony's Rasse field untouched.
    ''' </summary>
    Private Sub Rassen_speichern(ByVal Rasse As String)
        Make_My_New_Id()
        SQL = "INSERT INTO ZuchtRassen (ID,Rasse) VALUES " & _
                "('" & MyNewID & "', '" & Rasse & "')"
        execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Recreates the four article groups. Because it deletes first, calling it on a filled table
    ''' does not clash with the fixed IDs 0 to 3.
    ''' </summary>
    Private Sub Artikelgruppe_anlegen()
        Löschen_Artikelgruppe()
        '             ID(honove),Artikelgruppe, Nr
        Artikelgruppe_speichern(0, "Honigbehälter", 0)
        Artikelgruppe_speichern(1, "Honigsorten", 1)
        Artikelgruppe_speichern(2, "Futter", 2)
        Artikelgruppe_speichern(3, "Fertigprodukte", 3)
    End Sub
    ''' <summary>
    ''' Takes the caller's ID instead of Make_My_New_Id, so the groups get the stable numbers 0 to 3
    ''' that Artikel_anlegen passes as Artikelgruppe text "0" to "3".
    ''' </summary>
    Private Sub Artikelgruppe_speichern(ByVal ID As Int16, ByVal Artikelgruppe As String, ByVal Nummer As Int16)
        SQL = "INSERT INTO Artikelgruppe (ID,Nr,Artikelgruppe) VALUES " &
              "('" & ID & "', '" & Nummer & "', '" & Artikelgruppe & "')"
        execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Seeds eight sample articles across the four groups. The second argument has to match an
    ''' Artikelgruppe ID, which is why Auslieferzustand_herstellen runs Artikelgruppe_anlegen just
    ''' before this.
    ''' </summary>
    Private Sub Artikel_anlegen()
        '                        Art.Bez1,             Artikelgruppe Artikelnummer, MengejeEH
        Artikel_speichern("Honigglas neutral", "0", "100", "500", "Gramm")
        Artikel_speichern("Honigglas DIB", "0", "110", "500", "Gramm")
        Artikel_speichern("Blütenhonig", "1", "1001", "500", "Gramm")
        Artikel_speichern("Rapshonig", "1", "1002", "500", "Gramm")

        Artikel_speichern("Futter-Fest", "2", "200", "1", "Kg")
        Artikel_speichern("Futter-Flüssig", "2", "220", "1", "Liter")

        Artikel_speichern("Blütenhonig im Neutralglas", "3", "900", "500", "Gramm")
        Artikel_speichern("Rapshonig im DIB-Glas", "3", "910", "500", "Gramm")
    End Sub
    ''' <summary>
    ''' Fills the remaining article columns with placeholder text and zero prices. The local
    ''' Mengeneinheit shadows the form field of that name, so the treatment units stored in the
    ''' field stay as they were.
    ''' </summary>
    Private Sub Artikel_speichern(ByVal Artikelbezeichnung1 As String, ByVal Artikelgruppe As String, ByVal Artikelnummer As String, ByVal MengejeEHx As String, ByVal Mengeneinheitx As String)
        Dim Artikelbezeichnung2 As String = "Artikelbezeichnung"
        Dim Artikelbeschreibung As String = "Artikelbeschreibung"
        Dim MengeJePreis As Single = 1
        Dim MengeJeEH As String = MengejeEHx
        Dim PreisEinheit As String = "Stück"
        Dim Mengeneinheit As String = Mengeneinheitx
        Dim Herstellkosten As String = "0"
        Dim Einkaufspreis As String = "0"
        Dim Verkaufspreis As String = "0"
        Dim Anlagedatum As String = CStr(Today)

        Make_My_New_Id()
        ' Column and value order must line up. The Anlagedatum column receives the form's Datum
        ' field, which at this point holds today's date string, and MengeJePreis (Single 1) is
        ' written as "1".
        SQL = "INSERT INTO Artikel (ID,Artikelnummer,Artikelgruppe,Artikelbezeichnung1,Artikelbezeichnung2,Artikelbeschreibung,MengeJePreis,Preiseinheit,MengeJeEH,Mengeneinheit,Herstellkosten,Einkaufspreis,Verkaufspreis,Anlagedatum) VALUES " &
              "('" & MyNewID & "', '" & Artikelnummer & "', '" & Artikelgruppe & "', '" & Artikelbezeichnung1 & "', '" & Artikelbezeichnung2 &
              "', '" & Artikelbeschreibung & "', '" & MengeJePreis & "', '" & PreisEinheit & "', '" & MengeJeEH & "', '" & Mengeneinheit &
              "', '" & Herstellkosten & "', '" & Einkaufspreis & "', '" & Verkaufspreis & "', '" & Datum & "')"
        Debug.Print(SQL)
        execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Seeds six pairing types with explicit Paarung numbers 1 to 6; Belegstelle_anlegen later
    ''' writes Paartyp "2" and "3", the numbers given here to Inselbelegstelle and
    ''' Linienbelegstelle.
    ''' </summary>
    Private Sub Paarungstyp_anlegen()
        '                  (PaarungsTyp,Kurzbez , Paarungs-Nr)
        Paarungstyp_speichern("Besamung künstlich", "ins", 1)
        Paarungstyp_speichern("Inselbelegstelle", "insel", 2)
        Paarungstyp_speichern("Linienbelegstelle", "linie", 3)
        Paarungstyp_speichern("Rassebelegstelle", "rasse", 4)
        Paarungstyp_speichern("Standbegattung", "stand", 5)
        Paarungstyp_speichern("Toleranz mit mehreren 4a", "toleranz", 6)
    End Sub
    ''' <summary>
    ''' The Paarung parameter supplies the key column of this insert; the MyNewID produced just
    ''' before is not part of the statement.
    ''' </summary>
    Private Sub Paarungstyp_speichern(ByVal Paarungstyp As String, ByVal kurz As String, ByVal Paarung As Int16)
        Make_My_New_Id()
        SQL = "INSERT INTO ZuchtPaarungsTyp (Paarung,PaarungsTyp,Kurzbez) VALUES " &
              "( '" & Paarung & "', '" & Paarungstyp & "', '" & kurz & "')"
        execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Seeds eleven diseases; the second argument is the notifiable flag, 1 for the last four
    ''' entries and 0 for the first seven.
    ''' </summary>
    Private Sub Krankheiten_anlegen()
        '                (Name,meldepflichtig 0/1)
        Krankheit_speichern("Varroa", 0)
        Krankheit_speichern("Nosemose", 0)
        Krankheit_speichern("Amöbenruhr", 0)
        Krankheit_speichern("Tracheenmilbe", 0)
        Krankheit_speichern("Kalkbrut", 0)
        Krankheit_speichern("Virenbefall", 0)
        Krankheit_speichern("Wachsmottenbefall", 0)
        Krankheit_speichern("Amerikanische Faulbrut", 1)
        Krankheit_speichern("Europäische Faulbrut", 1)
        Krankheit_speichern("Kleiner Beutenkäfer", 1)
        Krankheit_speichern("Tropilealaps-Milbe", 1)
    End Sub
    ''' <summary>
    ''' The Int16 melden parameter shadows the form's melden string field, so these flags do not
    ''' change what Behandlung_speichern writes.
    ''' </summary>
    Private Sub Krankheit_speichern(ByVal Krankheit As String, ByVal melden As Int16)
        Make_My_New_Id()
        SQL = "INSERT INTO Krankheiten (ID,Krankheit,meldepflichtig) VALUES " & _
                "('" & MyNewID & "', '" & Krankheit & "', '" & melden & "')"
        execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Writes seven treatment rows by saving the current field values and then overwriting them for
    ''' the next row; the first call saves the initial field values unchanged. Fields that a block
    ''' does not set, such as Menge in the second to fourth rows, carry over from the previous row.
    ''' </summary>
    Private Sub Krankheitsbehandlungen_Anlegen()
        Behandlung_speichern()
        Medikament = "Oxalsäure"
        Mengeneinheit = "ml"
        Wartezeit = 30
        KostenJe1000 = "16,00"
        Datum = CStr(Today)
        melden = "0"
        Behandlung_speichern()
        Medikament = "Milchsäure"
        Mengeneinheit = "ml"
        Wartezeit = 30
        KostenJe1000 = "7,00"
        Datum = CStr(Today)
        melden = "0"
        Behandlung_speichern()
        Medikament = "Perizin"
        Mengeneinheit = "ml"
        Wartezeit = 32
        KostenJe1000 = "27,00"
        Datum = CStr(Today)
        melden = "0"
        Behandlung_speichern()
        Medikament = "Bayvarol"
        Menge = 20
        Mengeneinheit = "Streifen"
        Wartezeit = 32
        KostenJe1000 = "38,00"
        Datum = CStr(Today)
        melden = "0"
        Behandlung_speichern()
        Medikament = "Apiguard"
        Menge = 10
        Mengeneinheit = "Schalen"
        Wartezeit = 32
        KostenJe1000 = "38,00"
        Datum = CStr(Today)
        melden = "0"
        Behandlung_speichern()
        Medikament = "Thymovar"
        Menge = 10
        Mengeneinheit = "Schalen"
        Wartezeit = 32
        KostenJe1000 = "19,50"
        Datum = CStr(Today)
        melden = "0"
        Behandlung_speichern()

    End Sub
    ''' <summary>
    ''' Reads every value from form fields rather than parameters, so callers must set the fields
    ''' before each call; the row ID is fresh for each call.
    ''' </summary>
    Private Sub Behandlung_speichern()
        Make_My_New_Id()
        SQL = "INSERT INTO Krankheitsbehandlung (ID,Krankheit,Medikament,Menge,Mengeneinheit,Bemerkung,WartezeitTage,KostenJe1000,Datum,meldepflichtig) VALUES " & _
                        "('" & MyNewID & "', '" & Krankheit & "', '" & Medikament & "', '" & Menge & "', '" & Mengeneinheit & _
                       "', '" & Bemerkung & "', '" & Wartezeit & "', '" & KostenJe1000 & "', '" & Datum & "', '" & melden & "')"
        Debug.Print(SQL)
        execNQuery(SQL)

    End Sub

    ''' <summary>
    ''' Adds the step to valuee and moves the bar there. PBar.Value throws when given a value
    ''' outside Minimum..Maximum, and the empty Catch absorbs that. Traced through
    ''' Auslieferzustand_herstellen: from 1 the steps reach 981 before the last call, which makes
    ''' valuee 1081, above the maximum of 1000, so the bar stays at 981 until it is hidden.
    ''' </summary>
    Private Sub PBaristeuern(ByVal pbari As Integer)
        Try
            valuee += pbari
            PBar.Value = valuee
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the reset in a fixed order: counters, then delete-and-refill of business years,
    ''' settings, owner address, diseases, treatments and accounts, then emptying of the remaining
    ''' tables, then seeding of sample data. Each table's delete has to come before its reseed, and
    ''' the seeding steps pass IDs along through shared fields. It finishes with a message box and
    ''' closes this form.
    ''' </summary>
    Public Sub Auslieferzustand_herstellen()
        PBar.Visible = True
        ' Minimum 1 and Maximum 1000 bound the steps added below; the steps total 1080, so the
        ' last one overshoots the range.
        PBar.Minimum = 1
        PBar.Maximum = 1000
        PBaristeuern(10)
        ' Runs first, and GetCounter is not among the tables emptied below, so the counter row is
        ' updated in place instead of being recreated.
        Counter_anlegen()
        PBaristeuern(10)
        ' Each delete directly followed by its seeder in this block leaves the table holding only
        ' the freshly inserted rows.
        Löschen_Geschaeftsjahr()
        Geschaeftsjahr_anlegen()
        PBaristeuern(100)
        Löschen_Einstellungen()
        Einstellungen_anlegen()
        PBaristeuern(10)
        Löschen_MyAdress()
        Daten_Anlegen_MyAdress()
        PBaristeuern(10)
        Löschen_Krankheiten()
        Krankheiten_anlegen()
        PBaristeuern(10)
        Löschen_Krankheitsbehandlung()
        Krankheitsbehandlungen_Anlegen()

        PBaristeuern(100)
        Löschen_Konten()
        Konten_erstellen()

        PBaristeuern(10)
        Löschen_Abfuellnachweis()

        ' Adressen is emptied here and refilled only by Adresse_anlegen_Veterinär further down, so
        ' the veterinarian row is the single address this method writes.
        Löschen_Adressen()
        Löschen_Arbeitsplan()
        PBaristeuern(10)
        Löschen_Artikel()
        Löschen_Auftrag()
        Löschen_AuftragsPosition()
        Löschen_Blühzeiten()
        Löschen_DIBVerschluesse()
        Löschen_Fahrzeuge()
        PBaristeuern(10)
        Löschen_Fahrzeugkosten()
        Löschen_Futter()
        Löschen_Historie()
        Löschen_Honig()
        Löschen_Inventar()
        Löschen_InventarAfa()
        Löschen_Kasse()
        PBaristeuern(10)
        Löschen_Lager()
        Löschen_Pflanzen()
        Löschen_Programmänderungen()
        PBaristeuern(100)
        Löschen_Schleuderung()
        Löschen_Stand()
        Löschen_Standwerte()
        Löschen_Standwechsel()
        Löschen_Standbesuch()
        Löschen_StandPflanzen()
        Löschen_StockBeurteilung()
        PBaristeuern(10)
        Löschen_StockGewichte()
        Löschen_Stockkarten()
        Löschen_StockkartenZargenwerte()
        Löschen_StockKrankheiten()
        Löschen_Stocktermine()
        Löschen_Termine()
        PBaristeuern(10)
        Löschen_Wetter()
        Löschen_ZuchtBesamungsBuch()
        Löschen_ZuchtBesamungsstelle()
        Löschen_Zuchtbuch()
        Löschen_ZuchtDrohnen()
        PBaristeuern(100)
        Löschen_ZuchtPaarungsTyp()
        Löschen_ZuchtRassen()
        Löschen_Zuchtserien()
        Löschen_ZuchtWichtungsfaktoren()
        Löschen_Zuchtziele()
        ' Artikelgruppe is emptied here and again inside Artikelgruppe_anlegen.
        Löschen_Artikelgruppe()
        Löschen_Textbausteine()

        PBaristeuern(10)
        ' Zuchtbuch, Zuchtserien and ZuchtDrohnen were already emptied above with nothing inserted
        ' since, so these repeated DELETEs find no rows.
        Löschen_Zuchtbuch()
        Löschen_Zuchtserien()
        Löschen_ZuchtBelegstelle()
        Löschen_ZuchtDrohnen()
        Löschen_ZuchtLandesverbaende()
        Löschen_ZuchtZuechterKurz()
        Löschen_Etiketten()

        '                    NEU-AUSLIEFERZUSTAND
        '    Personen in ADRESSEN ,inkl. Veterinär
        '    Grundstand anlegen + Beutenfarbe Olive
        '    Grundvolk eingeben

        Adresse_anlegen_Veterinär()
        PBaristeuern(100)
        ' The order matters: Grundwerte_Stand needs the VeterinärID set by the veterinarian insert
        ' just before, and Grundvolk_erstellen needs the StandID set by Grundwerte_Stand.
        Grundwerte_Stand()
        PBaristeuern(10)
        Grundvolk_erstellen()

        PBaristeuern(10)
        ' Article groups are created before the articles that reference them by group number.
        Artikelgruppe_anlegen()
        PBaristeuern(10)
        Artikel_anlegen()
        PBaristeuern(100)
        Rassen_anlegen()
        Paarungstyp_anlegen()
        PBaristeuern(10)
        Arbeitsplan_Ersteintrag_für_Auslieferzustand()
        PBaristeuern(10)
        Textbausteine_anlegen()
        PBaristeuern(10)
        ' Belegstelle_anlegen overwrites the shared Jahr with fixed years, so it runs after
        ' Grundvolk_erstellen has used the current year.
        Belegstelle_anlegen()
        PBaristeuern(100)
        Pflanzen_anlegen_Grundstock()
        PBaristeuern(100)

        Landesverbände_Anlegen()
        PBaristeuern(100)
        PBar.Visible = False
        ' The final message text is a fixed German string, while the caption still comes from
        ' Terms.
        msg = "Datenbank geleert !"
        msgTopp = Terms.GetTerm("Achtung")
        System.Windows.Forms.MessageBox.Show(msg, msgTopp, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        ' Closing here ends the reset; control then returns to Button2_Click.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Like the other Löschen_ helpers, this issues a DELETE with no WHERE clause, emptying the
    ''' whole table in one statement without checking a result.
    ''' </summary>
    Private Sub Löschen_Etiketten()
        SQL = "DELETE FROM Etiketten"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Textbausteine()
        SQL = "DELETE FROM Textbausteine"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Abfuellnachweis()
        SQL = "DELETE FROM Abfuellnachweis"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Adressen()
        SQL = "DELETE FROM Adressen"
        execNQuery(SQL)
    End Sub
    ''' <summary>
    ''' Declared Public, so it can be called from outside this form as well as from the reset.
    ''' </summary>
    Public Sub Löschen_Arbeitsplan()
        SQL = "DELETE FROM Arbeitsplan"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Artikel()
        SQL = "DELETE FROM Artikel"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Artikelgruppe()
        SQL = "DELETE FROM Artikelgruppe"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Auftrag()
        SQL = "DELETE FROM Auftrag"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_AuftragsPosition()
        SQL = "DELETE FROM AuftragsPosition"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Blühzeiten()
        SQL = "DELETE FROM Blühzeiten"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_DIBVerschluesse()
        SQL = "DELETE FROM DIBVerschluesse"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Einstellungen()
        SQL = "DELETE FROM Einstellungen"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Fahrzeuge()
        SQL = "DELETE FROM Fahrzeuge"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Fahrzeugkosten()
        SQL = "DELETE FROM Fahrzeugkosten"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Futter()
        SQL = "DELETE FROM Futter"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Geschaeftsjahr()
        SQL = "DELETE FROM Geschaeftsjahr"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_GetCounter()
    End Sub
    Private Sub Löschen_Historie()
        SQL = "DELETE FROM Historie"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Honig()
        SQL = "DELETE FROM Honig"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Inventar()
        SQL = "DELETE FROM Inventar"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_InventarAfa()
        SQL = "DELETE FROM InventarAfa"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Kasse()
        SQL = "DELETE FROM Kasse"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Konten()
        SQL = "DELETE FROM Konten"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Krankheiten()
        SQL = "DELETE FROM Krankheiten"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Krankheitsbehandlung()
        SQL = "DELETE FROM Krankheitsbehandlung"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Lager()
        SQL = "DELETE FROM Lager"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_MyAdress()
        SQL = "DELETE FROM MyAdress"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Pflanzen()
        SQL = "DELETE FROM Pflanzen"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Programmänderungen()
        SQL = "DELETE FROM Programmänderungen"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Prozent()
        SQL = "DELETE FROM Prozent"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Schleuderung()
        SQL = "DELETE FROM Schleuderung"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Stand()
        SQL = "DELETE FROM Stand"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Standbesuch()
        SQL = "DELETE FROM Standbesuch"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Standwerte()
        SQL = "DELETE FROM Standwerte"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_StandPflanzen()
        SQL = "DELETE FROM StandPflanzen"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_StockBeurteilung()
        SQL = "DELETE FROM StockBeurteilung"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_StockGewichte()
        SQL = "DELETE FROM StockGewichte"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Stockkarten()
        SQL = "DELETE FROM Stockkarten"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_StockkartenZargenwerte()
        SQL = "DELETE FROM StockkartenZargenwerte"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_StockKrankheiten()
        SQL = "DELETE FROM StockKrankheiten"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Stocktermine()
        SQL = "DELETE FROM Stocktermine"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Termine()
        SQL = "DELETE FROM Termine"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Wetter()
        SQL = "DELETE FROM Wetter"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_ZuchtBesamungsBuch()
        SQL = "DELETE FROM ZuchtBesamungsBuch"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_ZuchtBesamungsstelle()
        SQL = "DELETE FROM ZuchtBesamungsstelle"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Zuchtbuch()
        SQL = "DELETE FROM Zuchtbuch"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_ZuchtBelegstelle()
        SQL = "DELETE FROM ZuchtBelegstelle"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_ZuchtDrohnen()
        SQL = "DELETE FROM ZuchtDrohnen"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_ZuchtPaarungsTyp()
        SQL = "DELETE FROM ZuchtPaarungsTyp"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Zuchtparameter()
        SQL = "DELETE FROM Zuchtparameter"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_ZuchtRassen()
        SQL = "DELETE FROM ZuchtRassen"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Zuchtserien()
        SQL = "DELETE FROM Zuchtserien"
        execNQuery(SQL)
    End Sub
    ''' <summary>
    ''' Empties the table named Wichtungsfaktoren; the Zucht prefix appears only in the method name.
    ''' </summary>
    Private Sub Löschen_ZuchtWichtungsfaktoren()
        SQL = "DELETE FROM Wichtungsfaktoren"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_ZuchtLandesverbaende()
        SQL = "DELETE FROM ZuchtLandesverbaende"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_ZuchtZuechterKurz()
        SQL = "DELETE FROM ZuchtZuechterKurz"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Zuchtziele()
        SQL = "DELETE FROM Zuchtziele"
        execNQuery(SQL)
    End Sub
    Private Sub Löschen_Standwechsel()
        SQL = "DELETE FROM Standwechsel"
        execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Writes the single settings row with ID 1. Values are matched by position across 39 columns:
    ''' the 19th, Wertesystem, gets AnzeigeGeschaeftsjahr (4); HistorieStandbesuch and
    ''' Wabendarstellung get TextVar "1"; Rasse gets MELLIFERA; Wert1 to Wert5 get "1". Every other
    ''' column from Wert through HistorieHonigabfüllung gets DurchName (5).
    ''' </summary>
    Private Sub Einstellungen_anlegen()
        Dim DurchName As Int16 = 5
        Dim AnzeigeGeschaeftsjahr As Int16 = 4
        Dim TextVar As String = "1"
        Dim Rasse As String = "MELLIFERA"
        '                                    IDolZahl-FarbName aktivieren   Wabendarstellung   Rasse
        FillDGVCounter("Einstellungen", "", "", False)
        ' Fixed at 1 rather than taken from Make_My_New_Id, so the settings row has a known ID;
        ' Löschen_Einstellungen runs first in the reset to clear any existing row.
        MyNewID = 1
        SQL = "INSERT INTO Einstellungen (ID,Wert,AktiveKontoBuchung,AktiveBelegBuchung,ActiveTabKasse,ActiveTabSchleuderung,ActiveTabAbfüllung,ActiveTabBestandsbuch,ActiveTabArtikel,ActiveTabHistorie,ActiveTabWetterJahr,ActiveTabWetterMonat,ActiveTabZuchtJahr,ActiveTabZuchtBesamung,ActiveTabBluehzeiten,Farbe1,Farbe2,Farbe3,Wertesystem,CheckWert,HistorieNeuesVolk,HistorieÄnderungKönigin,HistorieÄnderungBeute,HistorieStandwechsel,HistorieFuttergabe,HistorieHonigernte,HistorieKrankheitsbehandlung,HistorieSchwarmabgang,HistorieÄnderungBeurteilung,HistorieSchleuderung,HistorieHonigabfüllung,HistorieStandbesuch,Wabendarstellung,Rasse,Wert1,Wert2,Wert3,Wert4,Wert5) VALUES  " &
              "('" & MyNewID & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName &
              "', '" & DurchName & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName &
              "', '" & DurchName & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName &
              "', '" & AnzeigeGeschaeftsjahr & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName &
              "', '" & DurchName & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName & "', '" & DurchName &
              "', '" & TextVar & "', '" & TextVar & "', '" & Rasse & "', '" & TextVar & "', '" & TextVar & "', '" & TextVar & "', '" & TextVar & "', '" & TextVar & "')"
        execNQuery(SQL)

    End Sub
    ''' <summary>
    ''' Writes one text-block row with ID 1 holding placeholder texts; Löschen_Textbausteine empties
    ''' the table earlier in the reset.
    ''' </summary>
    Private Sub Textbausteine_anlegen()
        Dim blind As String = "Text"
        FillTexte("Textbausteine", "", "", False)
        MyNewID = 1
        SQL = "INSERT INTO Textbausteine (ID,TextTop,TextBottom,TextWerbung,TextLieferung,TextRabatt,TextSkonto,TextMWSt,TextRes1,TextRes2,TextRes3,TextRes4,TextRes5) VALUES  " &
              "('" & MyNewID & "', 'TopText', 'BottomText', '" & blind & "', '" & blind &
              "', '" & blind & "', '" & blind & "', '" & blind & "', '" & blind & "', '" & blind &
              "', '" & blind & "', '" & blind & "', '" & blind & "')"
        execNQuery(SQL)
    End Sub
    ''' <summary>
    ''' Inserts six business years counting down from the current one. For current year Y the loop
    ''' writes Y, Y-1, down to Y-5, because a Step -1 loop includes both ends. The MyNewID of 1 set
    ''' first is replaced by Make_My_New_Id in the first pass.
    ''' </summary>
    Private Sub Geschaeftsjahr_anlegen()
        FillDGVCounter("Geschaeftsjahr", "", "", False)
        MyNewID = 1
        Dim year As Int32
        Dim invar As Int32
        year = Today.Year
        For invar = year To year - 5 Step -1
            Make_My_New_Id()
            SQL = "INSERT INTO Geschaeftsjahr(ID,Jahr)VALUES ('" & MyNewID & "', '" & invar & "')"
            execNQuery(SQL)
        Next
    End Sub
    ''' <summary>
    ''' Inserts a placeholder veterinarian address with the Veterinär flag "1" and keeps its ID in
    ''' VeterinärID for Grundwerte_Stand.
    ''' </summary>
    Private Sub Adresse_anlegen_Veterinär()
        Make_My_New_Id()
        SQL = "INSERT INTO Adressen (ID,Vorname,Name1,Veterinär,VITNr) VALUES ('" & MyNewID & "', '" & "Veterinär" & "', '" & "Veterinär" & "', '" & "1" & "', '" & "1" & "')"
        execNQuery(SQL)
        VeterinärID = MyNewID
    End Sub

    ''' <summary>
    ''' Seeds two sample mating stations, each followed by its drone rows, plus two short breeder
    ''' entries. After each ZuchtBelegstelle insert the new ID is copied to BelegstelleID, and the
    ''' drone rows that follow use it, so each ZuchtDrohnen insert has to stay after its station.
    ''' The first station gets two drone rows and the second gets one.
    ''' </summary>
    Private Sub Belegstelle_anlegen()
        '                                   ZuchtBelegstelle,ZuchtDrohnen
        Dim ZuchtBelegstelleName, ZuchtBelegstelleCode As String
        Dim Rasse As String = "Buckfast"
        Dim Belegstelle As String = "Inselbelegstelle Baltrum"
        Dim Code As String = "bal"
        Dim Kurz As String = "bal"
        Dim Betreiber1 As String = "Landesverband"
        Dim Betreiber2 As String = "Niedersächsischer Buckfastimker e.V."
        Dim Paartyp As String = "2"
        Dim drohnen As Int16 = 10
        Dim Rasse1 As String
        Dim Zuchtbuchnummer, Zuchtserie, Züchternummer, Landesverband, Nummer, ZuchtJahr As String
        Make_My_New_Id()
        SQL = "INSERT INTO ZuchtBelegstelle (ID,Rasse,Name,BelegLV,Code,Kurz,Betreiber1,Betreiber2,Paartyp,Insel,Buckfast) VALUES  " &
              "('" & MyNewID & "', '" & Rasse & "', '" & Belegstelle & "', '00', '" & Code & "', '" & Kurz &
              "', '" & Betreiber1 & "', '" & Betreiber2 & "', '" & Paartyp &
              "', '1', '1')"
        Debug.Print(SQL)
        execNQuery(SQL)
        ' Captured immediately, before the next Make_My_New_Id call replaces MyNewID with the
        ' drone row's ID.
        BelegstelleID = MyNewID
        ' Overwrites the shared Jahr with a fixed year literal for the sample drone data, so
        ' anything that reads Jahr after this method sees that value instead of the current year.
        Jahr = 2011
        Rasse1 = "GR109(TR)=.09-GR22(TR)balB78(TR):. 08-GR51(TR)mrkB10(TR)=.07-GR1(PN)balB175(TR): .06-pure Gr.R.mountain"
        ZuchtBelegstelleName = "GR109(TR)=.09-GR22(TR)balB78(TR)"
        Make_My_New_Id()
        ' The 16 values map by position: ZuchtBelegstelleName goes into Abstammung1, the Rasse1
        ' variable into Kommentar1, and the literal 'B' into the Rasse1 column. The breeding-book
        ' number literal is repeated in split form in Z4A, LV4A, Nr4A and J4A.
        SQL = "INSERT INTO ZuchtDrohnen (ID,BelegstelleID,Jahr,Rasse,Buckfast,Anzahl,TöchterZuchtbuchNr,Zuechter,Z4A,LV4A,Nr4A,J4A,Zuchtmutter1,Abstammung1,Kommentar1,Rasse1) VALUES  " &
              "('" & MyNewID & "', '" & BelegstelleID & "', '" & Jahr & "', '" & Rasse &
              "', '1', '" & drohnen &
              "', '01-000-00109-2009', 'Jonas Musterimker', '01', '000', '0109', '2009', 'GR109(TR)', '" &
              ZuchtBelegstelleName & "', '" & Rasse1 & "', 'B')"
        Debug.Print(SQL)
        execNQuery(SQL)

        Make_My_New_Id()
        Jahr = 2012
        ZuchtBelegstelleName = "B72(TR)=10-B68(TR)balB135(TR):08-B82(TR)balB110(TR)"
        Rasse1 = "B72(TR)=10-B68(TR)balB135(TR):08-B82(TR)balB110(TR):07-B2(TR)balB175(TR)"
        ' Same layout and the same BelegstelleID as the first drone row, so both rows belong to
        ' the first station.
        SQL = "INSERT INTO ZuchtDrohnen (ID,BelegstelleID,Jahr,Rasse,Buckfast,Anzahl,TöchterZuchtbuchNr,Zuechter,Z4A,LV4A,Nr4A,J4A,Zuchtmutter1,Abstammung1,Kommentar1,Rasse1) VALUES  " &
              "('" & MyNewID & "', '" & BelegstelleID & "', '" & Jahr & "', '" & Rasse &
              "', '1', '" & drohnen &
              "', '01-000-00072-2010', 'Jonas Musterimker', '01', '000', '0072', '2010', 'B72(TR)', '" &
              ZuchtBelegstelleName & "', '" & Rasse1 & "', 'B')"
        Debug.Print(SQL)
        execNQuery(SQL)

        Rasse = "Carnica"
        Belegstelle = "Gebirgsbelegstelle Torfhaus"
        Code = "6-14"
        Kurz = "Carnica-03"
        Betreiber1 = "LAVES"
        Betreiber2 = "Bieneninstitut Celle"
        Paartyp = "3"
        Make_My_New_Id()
        ' The second station uses a different column set: it fills BelegstellenNr and the EWK, MWK
        ' and Gebirge flags, omits Insel, and writes Buckfast as 0.
        SQL = "INSERT INTO ZuchtBelegstelle (ID,Rasse,Name,BelegLV,BelegstellenNr,Code,Kurz,Betreiber1,Betreiber2,Paartyp,Buckfast,EWK,MWK,Gebirge) VALUES  " &
              "('" & MyNewID & "', '" & Rasse & "', '" & Belegstelle & "', '6', '14', '" & Code &
              "', '" & Kurz & "', '" & Betreiber1 & "', '" & Betreiber2 & "', '" & Paartyp &
              "', '0', '1', '0', '1')"
        Debug.Print(SQL)
        execNQuery(SQL)
        ' From here on, BelegstelleID points to the second station, which the next drone row
        ' references.
        BelegstelleID = MyNewID
        Jahr = 2011
        drohnen = 12

        Zuchtbuchnummer = "06-042-01233-2007"
        ZuchtBelegstelleCode = "C-03"
        Zuchtserie = "Karl-Heinz Beispiel"
        Züchternummer = "42"
        Landesverband = "06"
        Nummer = "1233"
        ZuchtJahr = "2007"
        Make_My_New_Id()
        ' This drone row has 12 columns and fills Linie with ZuchtBelegstelleCode instead of the
        ' pedigree columns. The Zuchtserie variable holds a breeder name and lands in the Zuechter
        ' column.
        SQL = "INSERT INTO ZuchtDrohnen (ID,BelegstelleID,Jahr,Rasse,Anzahl,TöchterZuchtbuchNr,Zuechter,Z4A,LV4A,NR4A,J4A,Linie) VALUES  " &
              "('" & MyNewID & "', '" & BelegstelleID & "', '" & Jahr & "', '" & Rasse &
                "', '" & drohnen &
              "', '" & Zuchtbuchnummer & "', '" & Zuchtserie & "', '" & Züchternummer &
                "', '" & Landesverband & "', '" & Nummer & "', '" & ZuchtJahr & "', '" & ZuchtBelegstelleCode & "')"
        Debug.Print(SQL)
        execNQuery(SQL)

        Make_My_New_Id()
        ' Reuses Zuchtserie, Züchternummer and Landesverband from the drone row, so this short
        ' breeder entry shares breeder number 42 and association number 06 with it; 06 is also one
        ' of the numbers Landesverbände_Anlegen seeds.
        SQL = "INSERT INTO ZuchtZuechterKurz (ID,Name,ZüchterNummer,Landesverband,LandesverbandNr) VALUES " &
              "('" & MyNewID & "', '" & Zuchtserie & "', " & _
              "'" & Züchternummer & "', '" & "LV Hannover" & "', '" & Landesverband & "')"
        execNQuery(SQL)

        Make_My_New_Id()
        ' The second breeder entry uses LandesverbandNr "00" and Buckfast "1", the same number and
        ' flag that Landesverbände_Anlegen gives its first association.
        SQL = "INSERT INTO ZuchtZuechterKurz (ID,Name,ZüchterNummer,ZuechterKurz,Landesverband,LandesverbandNr,Buckfast) VALUES " &
              "('" & MyNewID & "', '" & "Jonas Musterimker" & "', " &
              "'" & "01" & "', '" & "TR" & "', '" & "Landesverband Niedersächsischer Buckfastimker e.V." & "', '" & "00" & "', '" & "1" & "')"
        execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Writes one insemination-station row whose ID comes from the shared MerkID, set to 1, with
    ''' placeholder text in all four address columns.
    ''' </summary>
    Private Sub Besamungsstelle_anlegen()
        Dim name As String = "Adress"
        MerkID = 1
        SQL = "INSERT INTO ZuchtBesamungsstelle (ID,Besastelle1,Besastelle2,Besastelle3,Besastelle4,Bemerkung) VALUES ('" & MerkID & "', '" & name & "', '" & name & "', '" & name & "', '" & name & "', '" & "Bemerkung" & "')"
        execNQuery(SQL)

    End Sub
    ''' <summary>
    ''' Resets the GetCounter row with ID 1 by UPDATE rather than INSERT, so that row has to exist
    ''' already; if it is missing, the statement matches nothing. CountID becomes -999999,
    ''' Zuchtserie 0, and each other listed counter 1.
    ''' </summary>
    Private Sub Counter_anlegen()
        Dim intValue As Int32 = -999999
        Dim idxValue As Int16 = 1
        ' Loads GetCounter into BindingSourceCounter first; the UPDATE below does not read from
        ' it.
        FillDGVCounter("GetCounter", "", "", False)
        MyNewID = 1
        ' The new values are quoted like text, while the ID in the WHERE clause is appended
        ' unquoted.
        SQL = "UPDATE GetCounter SET CountID= '" & intValue & "',Auftrag = '" & idxValue &
            "', Artikelnummer= '" & idxValue &
            "',VolkID= '" & idxValue &
            "',KöniginNr= '" & idxValue & "',Zuchtserie= '0',BesamungNr= '" & idxValue & "',BelegungNr= '" & idxValue &
            "',Counter1= '" & idxValue.ToString &
            "',Counter2= '" & idxValue.ToString &
            "',Counter3= '" & idxValue.ToString &
            "',Counter4= '" & idxValue.ToString &
            "',Counter5= '" & idxValue.ToString &
            "',Counter6= '" & idxValue &
            "',Counter7 = '" & idxValue &
             "' WHERE ID = " & MyNewID
        execNQuery(SQL)
    End Sub
    ''' <summary>
    ''' Writes the owner's address row with ID 1, mostly empty strings and "0" placeholders. Values
    ''' are matched by position over 33 columns, so local names differ from their columns:
    ''' UmsatzsteuerID ("19") lands in mwst, ZuchtBuchNr in ZüchterNummer, Bakvolker in Bio and
    ''' Imker in BioVerband.
    ''' </summary>
    Private Sub Daten_Anlegen_MyAdress()
        ' Reloads MyAdress and replaces BindingSourceIMKERDB with the adapter's binding source
        ' before the row is written.
        GetNeueImkerDB("MyAdress", "", "", False)
        BindingSourceImker.MoveFirst()

        Dim Anrede As String = ""
        Dim Titel As String = ""
        Dim Vorname As String = ""
        Dim Name1 As String = ""
        Dim Name2 As String = ""
        Dim Zusatz As String = ""
        Dim Strasse As String = ""
        Dim Plz As String = ""
        Dim Ort As String = ""
        Dim Land As String = ""
        Dim Telefon As String = ""
        Dim Fax As String = ""
        Dim TelefonMobil As String = ""
        Dim EMail As String = ""
        Dim Internet As String = ""
        Dim UID As String = "0"
        Dim Bank As String = "0"
        Dim Blz As String = "0"
        Dim KontoNr As String = "0"
        Dim Kontoinhaber As String = " "
        Dim Iban As String = "0"
        Dim Bic As String = "0"
        Dim Bemerkung As String = ""
        Dim Geburtsdatum As String = ""
        Dim UmsatzsteuerID As String = "19"
        Dim Stundensatz As String = "0"
        Dim ZuchtBuchNr As String = "0"
        Dim LV As String = "0"
        Dim LVNr As String = "0"
        Dim Zuechter As String = "0"
        Dim Bakvolker As String = "0"
        Dim Imker As String = ""
        ' When BIsReg is set, the first and second user-data entries become Vorname and Name1.
        ' Replace doubles each single quote, so a name like A'B is written as A''B and stays
        ' inside its SQL string literal.
        If BIsReg Then
            Vorname = Replace(sevLock_GetUserData(0).ToString, "'", "''")               '"Vorname"
            Name1 = Replace(sevLock_GetUserData(1).ToString, "'", "''")                 '"Name"
        End If

        'Zwingend notwendig, da sonst die Suche nach Id=1 ins leere geht, da 1 fehlt
        MyNewID = 1
        SQL = "INSERT INTO MyAdress (ID,Anrede,Titel,Vorname,Name1,Name2,Zusatz,Strasse,Plz,Ort,Land,Telefon,Fax,TelefonMobil,EMail,Internet,UID,Bank,Blz,KontoNr,Kontoinhaber,Iban,Bic,Bemerkung,Geburtsdatum,mwst,Stundensatz,ZüchterNummer,Landesverband,LandesverbandNr,Züchter,Bio,BioVerband) VALUES " & _
              "('" & MyNewID &
              "', '" & Anrede & "', '" & Titel & "', '" & Vorname & "', '" & Name1 & "', '" & Name2 & "', '" & Zusatz & "', '" & Strasse & _
              "', '" & Plz & "', '" & Ort & "', '" & Land & _
              "', '" & Telefon & "', '" & Fax & "', '" & TelefonMobil & "', '" & EMail & "', '" & Internet & _
              "', '" & UID & "', '" & Bank & "', '" & Blz & "', '" & KontoNr & "', '" & Kontoinhaber & "', '" & Iban & "', '" & Bic & "', '" & Bemerkung & "', '" & Geburtsdatum & _
              "', '" & UmsatzsteuerID & "', '" & Stundensatz & _
              "', '" & ZuchtBuchNr & "', '" & LV & "', '" & LVNr & _
                "', '" & Zuechter & "', '" & Bakvolker & "', '" & Imker & "')"
        execNQuery(SQL)


    End Sub
    ''' <summary>
    ''' Reloads GetCounter, reads Zuchtserie from the current row of BindingSourceCounter, adds one
    ''' and writes it back; for a stored 0 the new value is 1. The UPDATE has no WHERE clause, so it
    ''' sets Zuchtserie on every GetCounter row.
    ''' </summary>
    Private Sub Get_New_Zuchtserie_Counter()
        FillDGVCounter("GetCounter", "", "", False)
        Dim intValue As Int32
        ZuchtserieCounter = BindingSourceCounter.Current("Zuchtserie")
        ZuchtserieCounter = Convert.ToInt32(ZuchtserieCounter)
        intValue = ZuchtserieCounter + 1
        SQL = "UPDATE GetCounter  SET Zuchtserie = '" & intValue & "'"
        execNQuery(SQL)
    End Sub
    ''' <summary>
    ''' Seeds 27 accounts: 19 expense accounts with Belegart "A", numbered 1000 to 4500, and 8
    ''' income accounts with "E", numbered 5000 to 5700. Each Make_My_New_Id call refreshes MyNewID
    ''' before it is passed on, so every account gets its own ID.
    ''' </summary>
    Private Sub Konten_erstellen()
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Beutenteile", "1000", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Königinnen-Kauf", "1100", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Bienenvölker komplett", "1200", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Futter", "2000", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Zusatzfutter,Bienenpflege", "2100", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Varroabehandlung", "2200", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Gläser/Deckel/Etiketten", "2300", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Mittelwände", "2400", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Kerzenformen", "2500", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Einkauf Wachs für Kerzen", "2600", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Honigherstellung", "3000", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Einkauf Honig", "3100", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Einkauf MET", "3400", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Einkauf Bonbons ect.", "3500", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Literatur", "4000", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Werbung", "4100", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Vereine und Verbände", "4200", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Steuern und Versicherungen", "4300", "A")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Sonstige Ausgaben", "4500", "A")

        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Honigverkauf", "5000", "E")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Honigverkauf durch Versand", "5100", "E")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Wachsverkauf", "5200", "E")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Kerzenverkauf", "5300", "E")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Verkauf MET", "5400", "E")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Königinnen-Verkauf", "5500", "E")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Sonstige Einnahmen", "5600", "E")
        Make_My_New_Id()
        Konto_schreiben(MyNewID, "Zuschüsse", "5700", "E")
    End Sub
    ''' <summary>
    ''' The ID column is filled from the shared MyNewID rather than the ID parameter; they are equal
    ''' because each caller passes MyNewID straight after Make_My_New_Id. Val turns the account text
    ''' into a number, so "1000" is written as 1000, and text with trailing letters would keep only
    ''' its leading digits.
    ''' </summary>
    Private Sub Konto_schreiben(ByVal ID As Integer, ByVal Bezeichnung As String, ByVal Konto As String, ByVal Belegart As String)
        SQL = "INSERT INTO Konten(ID,Konto,Bezeichnung,Belegart) VALUES (" &
                "'" & MyNewID & "', " &
                   "'" & Val(Konto) & "', " &
                  "'" & Bezeichnung & "', " &
                  "'" & Belegart & "')"
        execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Builds a read-write table adapter for the named table on the shared connection and binds
    ''' BindingSourceCounter to its data. If FillTable returns False, the method exits early and the
    ''' binding source keeps its previous data source. The adapter is stored in the shared mTA,
    ''' replacing any earlier one.
    ''' </summary>
    Private Sub FillDGVCounter(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)                '"MyAdress"
        mTA.ReadOnly = False
        If Not mTA.FillTable() Then Exit Sub
        BindingSourceCounter.DataSource = mTA.BindingSource
    End Sub
    ''' <summary>
    ''' Same adapter setup as FillDGVCounter, but the loaded data is bound to BindingSourceTexte.
    ''' </summary>
    Private Sub FillTexte(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If Not mTA.FillTable() Then Exit Sub
        BindingSourceTexte.DataSource = mTA.BindingSource
    End Sub
    ''' <summary>
    ''' Same adapter setup, but it replaces the BindingSourceIMKERDB reference itself instead of
    ''' setting a DataSource on an existing binding source.
    ''' </summary>
    Private Sub GetNeueImkerDB(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)                        '"MyAdress"
        mTA.ReadOnly = False
        If Not mTA.FillTable() Then Exit Sub
        BindingSourceIMKERDB = mTA.BindingSource
    End Sub

    ''' <summary>
    ''' Seeds 22 associations numbered 00 to 19, 95 and 99; only the first, number 00, is flagged
    ''' with Buckfast 1. Declared Public, so it can also be run outside the full reset.
    ''' </summary>
    Public Sub Landesverbände_Anlegen()
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverbände", "der Buckfastimker", "", "00", 1)

        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverband", "Badischer Imker e.V.", "", "01", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverband", "Bayrischer Imker e.V.", "", "02", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Imkerverband", "Berlin e.V.", "", "03", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverband", "Brandenburgischer Imker e.V.", "", "04", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Imkerverband", "Hamburg e.V.", "", "05", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverband", "Hannoverscher Imker e.V.", "", "06", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverband", "Hessischer Imker e.V.", "", "07", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverband", "der Imker", " Mecklenburg Vorpommern e.V.", "08", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Imkerverband", "Nassau e.V.", "", "09", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Imkerverband", "Rheinland-Pfalz e.V.", "", "10", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Imkerverband", "Rheinland e.V.", "", "11", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverband", "Saarländischer Imker e.V.", "", "12", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverband", "Sächsischer Imker e.V.", "", "13", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Imkerverband", "Sachsen-Anhalt e.V.", "", "14", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverband", "Schleswig-Holsteinischer", " und Hamburger Imker e.V.", "15", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverband", "Thüringer Imker e.V.", "", "16", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverband", "der Imker Weser-Ems e.V.", "", "17", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverband", "Westfälischer", "und Lippischer Imker e.V.", "18", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverband", "Würtembergischer Imker e.V.", "", "19", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "Landesverband", "Internationaler Bund", "der Sklenarbienenzüchter e.V.", "95", 0)
        Make_My_New_Id()
        Verbände_einlesen(MyNewID, "ACA", "(Austrian Carnica Associatin)", "", "99", 0)
    End Sub

    ''' <summary>
    ''' Joins the three name parts with single spaces, so empty parts leave extra spaces:
    ''' "Landesverband", "Badischer Imker e.V." and "" become "Landesverband Badischer Imker e.V. "
    ''' with a trailing space. The ID column comes from MyNewID, which equals the ID argument for
    ''' every caller here.
    ''' </summary>
    Private Sub Verbände_einlesen(ByVal ID As Integer, ByVal Titel As String, ByVal Vorname As String, ByVal Name1 As String, ByVal LandesverbandNr As String, ByVal bucki As Int32)
        Dim Landesverband As String = Titel & " " & Vorname & " " & Name1
        SQL = "INSERT INTO ZuchtLandesverbaende (ID,Landesverband,LandesverbandNr,Buckfast) VALUES " & _
              "('" & MyNewID & "', '" & Landesverband & "', '" & LandesverbandNr & "', '" & bucki & "')"
        execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Closes the form without running the reset, leaving the database as it was.
    ''' </summary>
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Has no body, so closing the form, whether through BtnExit or at the end of the reset, is not
    ''' cancelled or delayed here.
    ''' </summary>
    Private Sub frmDatenbankLoeschen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
End Class
