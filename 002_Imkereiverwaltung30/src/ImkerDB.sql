BEGIN TRANSACTION;
-- ImkerDB: Schema und Grunddaten (SQLite). Aus diesem Skript legt modConnect die fehlende ImkerDB.mdb an.

CREATE TABLE Abfuellnachweis (ID INTEGER PRIMARY KEY, Datum Varchar(10) COLLATE NOCASE, Jahr INTEGER DEFAULT 0, SchleuderCharge Varchar(35) COLLATE NOCASE, LoosNr Varchar(25) COLLATE NOCASE, NrVon INTEGER DEFAULT 0, NrBis INTEGER DEFAULT 0, Sorte Varchar(40) COLLATE NOCASE, Menge INTEGER DEFAULT 0, Artikelnummer Varchar(35) COLLATE NOCASE, ArtikelnummerSorte Varchar(35) COLLATE NOCASE, Artikel Varchar(50) COLLATE NOCASE, Kg REAL DEFAULT 0, Prozent REAL DEFAULT 0, Einzelpreis REAL DEFAULT 0, Wert REAL DEFAULT 0, Name Varchar(35) COLLATE NOCASE, Stunden REAL DEFAULT 0);
CREATE TABLE AbfuellnachweisChargenLose (ID INTEGER PRIMARY KEY, SchleuderCharge Varchar(35) COLLATE NOCASE, Los Varchar(25) COLLATE NOCASE, Kg Varchar(10) COLLATE NOCASE, Datum Varchar(10) COLLATE NOCASE);
CREATE TABLE Adressen (ID INTEGER PRIMARY KEY, Anrede Varchar(20) COLLATE NOCASE, Titel Varchar(20) COLLATE NOCASE, Vorname Varchar(50) COLLATE NOCASE, Name1 Varchar(50) COLLATE NOCASE, Name2 Varchar(50) COLLATE NOCASE, Zusatz Varchar(50) COLLATE NOCASE, Strasse Varchar(50) COLLATE NOCASE, Plz Varchar(10) COLLATE NOCASE, Ort Varchar(50) COLLATE NOCASE, Land Varchar(35) COLLATE NOCASE, Telefon Varchar(25) COLLATE NOCASE, Telefax Varchar(25) COLLATE NOCASE, TelefonMobil Varchar(25) COLLATE NOCASE, EMail Varchar(255) COLLATE NOCASE, Internet Varchar(255) COLLATE NOCASE, UID Varchar(25) COLLATE NOCASE, KundenNr Varchar(20) COLLATE NOCASE, LieferantNr Varchar(20) COLLATE NOCASE, Bank Varchar(50) COLLATE NOCASE, Blz Varchar(15) COLLATE NOCASE, KontoNr Varchar(20) COLLATE NOCASE, Kontoinhaber Varchar(50) COLLATE NOCASE, Iban Varchar(35) COLLATE NOCASE, Bic Varchar(15) COLLATE NOCASE, Bemerkung Varchar(255) COLLATE NOCASE, Geburtsdatum Varchar(10) COLLATE NOCASE, Erstkontakt Varchar(10) COLLATE NOCASE, Datum Varchar(10) COLLATE NOCASE, ZüchterNummer Varchar(10) COLLATE NOCASE, ZuechterKurz Varchar(10) COLLATE NOCASE, Landesverband Varchar(75) COLLATE NOCASE, LandesverbandNr Varchar(10) COLLATE NOCASE, VITNr Varchar(20) COLLATE NOCASE, Ansprechpartner Varchar(50) COLLATE NOCASE, Züchter BIT DEFAULT 0, Kunde BIT DEFAULT 0, Lieferant BIT DEFAULT 0, Privat BIT DEFAULT 0, Veterinär BIT DEFAULT 0, Andere BIT DEFAULT 0, Landesverb BIT DEFAULT 0, Bieneninspektor BIT DEFAULT 0);
CREATE TABLE Arbeitsplan (ID INTEGER PRIMARY KEY, Tätigkeit Varchar(255) COLLATE NOCASE, Startdatum Varchar(10) COLLATE NOCASE, Enddatum Varchar(10) COLLATE NOCASE, Wiederholung Varchar(20) COLLATE NOCASE);
CREATE TABLE Artikel (ID INTEGER PRIMARY KEY, Artikelnummer Varchar(35) COLLATE NOCASE, Artikelgruppe Varchar(10) COLLATE NOCASE, Artikelbezeichnung1 Varchar(50) COLLATE NOCASE, Artikelbezeichnung2 Varchar(50) COLLATE NOCASE, Artikelbeschreibung Varchar(50) COLLATE NOCASE, MengeJePreis REAL DEFAULT 0, Preiseinheit Varchar(20) COLLATE NOCASE, MengeJeEH Varchar(20) COLLATE NOCASE, Mengeneinheit Varchar(20) COLLATE NOCASE, Herstellkosten REAL DEFAULT 0, Einkaufspreis REAL DEFAULT 0, Verkaufspreis REAL DEFAULT 0, Anlagedatum Varchar(10) COLLATE NOCASE, fest BIT DEFAULT 0, flüssig BIT DEFAULT 0);
CREATE TABLE Artikelgruppe (ID INTEGER PRIMARY KEY, Nr INTEGER DEFAULT 0, Artikelgruppe Varchar(50) COLLATE NOCASE, Verkaufspreis REAL DEFAULT 0);
CREATE TABLE ArtikelVorgabenFertigprodukte (ID INTEGER PRIMARY KEY, ArtikelNrFertig Varchar(35) COLLATE NOCASE, ArtikelBezFertig Varchar(50) COLLATE NOCASE, ArtikelNrSorte Varchar(35) COLLATE NOCASE, ArtikelBezSorte Varchar(50) COLLATE NOCASE, ArtikelNrBehaelter Varchar(35) COLLATE NOCASE, ArtikelBezBehaelter Varchar(50) COLLATE NOCASE, ArtikelNrEtikett Varchar(35) COLLATE NOCASE, Bemerkung Varchar(50) COLLATE NOCASE);
CREATE TABLE Auftrag (ID INTEGER PRIMARY KEY, Auftragsnummer INTEGER DEFAULT 0, Datum Varchar(10) COLLATE NOCASE, Vorname Varchar(50) COLLATE NOCASE, Name Varchar(65) COLLATE NOCASE, Name2 Varchar(65) COLLATE NOCASE, Zusatz Varchar(50) COLLATE NOCASE, Strasse Varchar(50) COLLATE NOCASE, Plz Varchar(10) COLLATE NOCASE, Ort Varchar(50) COLLATE NOCASE, Land Varchar(35) COLLATE NOCASE, KundenNr Varchar(20) COLLATE NOCASE, LieferantNr Varchar(20) COLLATE NOCASE, BestellNr Varchar(35) COLLATE NOCASE, DatumLieferungGeplant Varchar(10) COLLATE NOCASE, DatumLieferung Varchar(10) COLLATE NOCASE, DatumDruck Varchar(10) COLLATE NOCASE, Summe REAL DEFAULT 0, MWSt REAL DEFAULT 0, Endsumme REAL DEFAULT 0, Status Varchar(20) COLLATE NOCASE, AB BIT DEFAULT 0, LS BIT DEFAULT 0, Rg BIT DEFAULT 0, erledigt BIT DEFAULT 0, Positionen INTEGER, TextTop Varchar(255) COLLATE NOCASE, TextBottom Varchar(255) COLLATE NOCASE, TextLieferung Varchar(255) COLLATE NOCASE, TextMWSt Varchar(255) COLLATE NOCASE, TextWerbung Varchar(255) COLLATE NOCASE, TextSkonto Varchar(255) COLLATE NOCASE, TextRabatt Varchar(255) COLLATE NOCASE, TextTopp Varchar(255) COLLATE NOCASE, TextBottomm Varchar(255) COLLATE NOCASE, TextLieferungg Varchar(255) COLLATE NOCASE, TextMWStt Varchar(255) COLLATE NOCASE, TextWerbungg Varchar(255) COLLATE NOCASE, TextSkontoo Varchar(255) COLLATE NOCASE, TextRabattt Varchar(255) COLLATE NOCASE);
CREATE TABLE AuftragsPosition (ID INTEGER PRIMARY KEY, Auftragsnummer INTEGER DEFAULT 0, Posi INTEGER DEFAULT 0, Menge REAL DEFAULT 0, Artikelnummer Varchar(35) COLLATE NOCASE, Bezeichnung Varchar(100) COLLATE NOCASE, Einzelpreis REAL DEFAULT 0, Gesamtpreis REAL DEFAULT 0, MWSt REAL DEFAULT 0, MWStPro REAL DEFAULT 0);
CREATE TABLE Blühzeiten (ID INTEGER PRIMARY KEY);
CREATE TABLE DIBVerschluesse (ID INTEGER PRIMARY KEY);
CREATE TABLE Einfuetterung (ID INTEGER PRIMARY KEY, Bezeichnung Varchar(50) COLLATE NOCASE);
CREATE TABLE Einstellungen (ID INTEGER PRIMARY KEY, Wert INTEGER DEFAULT 0, AktiveKontoBuchung Varchar(50) COLLATE NOCASE, AktiveBelegBuchung Varchar(50) COLLATE NOCASE, ActiveTabKasse INTEGER DEFAULT 0, ActiveTabSchleuderung INTEGER DEFAULT 0, ActiveTabAbfüllung INTEGER DEFAULT 0, ActiveTabBestandsbuch INTEGER DEFAULT 0, ActiveTabArtikel INTEGER DEFAULT 0, ActiveTabHistorie INTEGER DEFAULT 0, ActiveTabWetterJahr INTEGER DEFAULT 0, ActiveTabWetterMonat INTEGER DEFAULT 0, ActiveTabZuchtJahr INTEGER DEFAULT 0, ActiveTabZuchtBesamung INTEGER DEFAULT 0, ActiveTabBluehzeiten INTEGER DEFAULT 0, ActiveTabDrohnen INTEGER DEFAULT 0, Farbe1 INTEGER DEFAULT 0, Farbe2 INTEGER DEFAULT 0, Farbe3 INTEGER DEFAULT 0, Wertesystem INTEGER DEFAULT 0, CheckWert INTEGER DEFAULT 0, HistorieNeuesVolk BIT DEFAULT 0, HistorieÄnderungKönigin BIT DEFAULT 0, HistorieÄnderungBeute BIT DEFAULT 0, HistorieStandwechsel BIT DEFAULT 0, HistorieFuttergabe BIT DEFAULT 0, HistorieHonigernte BIT DEFAULT 0, HistorieKrankheitsbehandlung BIT DEFAULT 0, HistorieSchwarmabgang BIT DEFAULT 0, HistorieÄnderungBeurteilung BIT DEFAULT 0, HistorieSchleuderung BIT DEFAULT 0, HistorieHonigabfüllung BIT DEFAULT 0, HistorieStandbesuch BIT DEFAULT 0, Wabendarstellung INTEGER DEFAULT 0, Rasse Varchar(50) COLLATE NOCASE, Wert1 INTEGER DEFAULT 0, Wert2 INTEGER DEFAULT 0, Wert3 INTEGER DEFAULT 0, Wert4 INTEGER DEFAULT 0, Wert5 INTEGER DEFAULT 0);
CREATE TABLE Etiketten (ID INTEGER PRIMARY KEY, Datum Varchar(10) COLLATE NOCASE, Jahr INTEGER DEFAULT 0, SorteID INTEGER DEFAULT 0, Sorte Varchar(50) COLLATE NOCASE, MengeZu INTEGER DEFAULT 0, MengeAb INTEGER DEFAULT 0, AbfuellID INTEGER DEFAULT 0, NrVon INTEGER DEFAULT 0, NrBis INTEGER DEFAULT 0, LosNr Varchar(35) COLLATE NOCASE, Charge Varchar(35) COLLATE NOCASE, Name Varchar(35) COLLATE NOCASE, Bemerkung Varchar(75) COLLATE NOCASE);
CREATE TABLE Fahrzeuge (ID INTEGER PRIMARY KEY, Kennzeichen Varchar(20) COLLATE NOCASE, Halter Varchar(50) COLLATE NOCASE, Hersteller Varchar(50) COLLATE NOCASE, Typ Varchar(50) COLLATE NOCASE, Hubraum Varchar(10) COLLATE NOCASE, Kw Varchar(10) COLLATE NOCASE, Kaufpreis REAL DEFAULT 0, Kaufdatum Varchar(10) COLLATE NOCASE, Erstzulassung Varchar(10) COLLATE NOCASE, TÜV Varchar(10) COLLATE NOCASE, BeginnKilometer REAL DEFAULT 0, kmpreis REAL DEFAULT 0);
CREATE TABLE Fahrzeugkosten (ID INTEGER PRIMARY KEY, Kennzeichen Varchar(20) COLLATE NOCASE, Datum Varchar(10) COLLATE NOCASE, Liter REAL DEFAULT 0, Steuern REAL DEFAULT 0, Versicherung REAL DEFAULT 0, Kraftstoffe REAL DEFAULT 0, Sonstiges REAL DEFAULT 0, kmStand REAL DEFAULT 0, kmgefahren REAL DEFAULT 0);
CREATE TABLE Futter (ID INTEGER PRIMARY KEY, VolkID INTEGER DEFAULT 0, Datum Varchar(10) COLLATE NOCASE, Jahr INTEGER DEFAULT 0, Menge REAL DEFAULT 0, Fest BIT DEFAULT 0, Flüssig BIT DEFAULT 0, Sorte Varchar(50) COLLATE NOCASE, Preis REAL DEFAULT 0);
CREATE TABLE Geschaeftsjahr (ID INTEGER PRIMARY KEY, Jahr INTEGER DEFAULT 0);
CREATE TABLE GetCounter (ID INTEGER PRIMARY KEY, CountID INTEGER DEFAULT 0, Auftrag INTEGER DEFAULT 0, Artikelnummer INTEGER DEFAULT 0, VolkID INTEGER DEFAULT 0, KöniginNr INTEGER DEFAULT 0, Zuchtserie INTEGER DEFAULT 0, BesamungNr INTEGER DEFAULT 0, BelegungNr INTEGER DEFAULT 0, Counter1 INTEGER DEFAULT 0, Counter2 INTEGER DEFAULT 0, Counter3 INTEGER DEFAULT 0, Counter4 INTEGER DEFAULT 0, Counter5 INTEGER DEFAULT 0, Counter6 INTEGER DEFAULT 0, Counter7 INTEGER DEFAULT 0);
CREATE TABLE Gewinnermittlung (ID INTEGER PRIMARY KEY, Jahr INTEGER DEFAULT 0, Datum Varchar(12) COLLATE NOCASE, Konto Varchar(8) COLLATE NOCASE, Bezeichnung Varchar(35) COLLATE NOCASE, BuchText Varchar(35) COLLATE NOCASE, Beleg Varchar(35) COLLATE NOCASE, Einnahmebetrag REAL, Ausgabebetrag REAL, Mwst REAL);
CREATE TABLE Historie (ID INTEGER PRIMARY KEY, VolkID INTEGER DEFAULT 0, Datum Varchar(10) COLLATE NOCASE, Jahr INTEGER DEFAULT 0, Menge Varchar(50) COLLATE NOCASE, Ereignis Varchar(255) COLLATE NOCASE, Beutenkennung Varchar(35) COLLATE NOCASE);
CREATE TABLE Honig (ID INTEGER PRIMARY KEY, SorteID INTEGER DEFAULT 0, VolkID INTEGER DEFAULT 0, Datum Varchar(10) COLLATE NOCASE, Jahr INTEGER DEFAULT 0, Menge REAL DEFAULT 0, Trachtsorte Varchar(50) COLLATE NOCASE);
CREATE TABLE Honigermittlung (ID INTEGER PRIMARY KEY, StandID INTEGER DEFAULT 0, StandName Varchar(35) COLLATE NOCASE, VolkID INTEGER DEFAULT 0, Beutenkennung Varchar(35) COLLATE NOCASE, Jahr INTEGER DEFAULT 0, Menge REAL DEFAULT 0, Honigsorte Varchar(50) COLLATE NOCASE);
CREATE TABLE Inventar (ID INTEGER PRIMARY KEY, Kennung Varchar(35) COLLATE NOCASE, Bezeichnung Varchar(50) COLLATE NOCASE, Kaufdatum Varchar(10) COLLATE NOCASE, gekauftbei Varchar(50) COLLATE NOCASE, Menge REAL DEFAULT 0, Kaufpreis REAL DEFAULT 0, Restbuchwert REAL DEFAULT 0, Afa REAL DEFAULT 0, AfaLinear BIT DEFAULT 0, Afadegressiv BIT DEFAULT 0, NutzungJahre INTEGER DEFAULT 0, BeginnJahr INTEGER DEFAULT 0, EndeJahr INTEGER DEFAULT 0, AfaProz REAL DEFAULT 0, Afa_je_Jahr REAL DEFAULT 0);
CREATE TABLE InventarAfa (ID INTEGER PRIMARY KEY, InventarID INTEGER DEFAULT 0, Jahr INTEGER DEFAULT 0, Afa REAL DEFAULT 0, Restbuchwert REAL DEFAULT 0);
CREATE TABLE Kasse (ID INTEGER PRIMARY KEY, Jahr INTEGER DEFAULT 0, Datum Varchar(10) COLLATE NOCASE, Konto Varchar(8) COLLATE NOCASE, Bezeichnung Varchar(35) COLLATE NOCASE, Buchtext Varchar(50) COLLATE NOCASE, Beleg Varchar(35) COLLATE NOCASE, Einnahmebetrag REAL DEFAULT 0, Ausgabebetrag REAL DEFAULT 0, Mwst REAL DEFAULT 0);
CREATE TABLE Konten (ID INTEGER PRIMARY KEY, Konto Varchar(8) COLLATE NOCASE, Bezeichnung Varchar(50) COLLATE NOCASE, Belegart Varchar(5) COLLATE NOCASE);
CREATE TABLE Krankheiten (ID INTEGER PRIMARY KEY, Krankheit Varchar(50) COLLATE NOCASE, meldepflichtig BIT DEFAULT 0);
CREATE TABLE Krankheitsbehandlung (ID INTEGER PRIMARY KEY, Krankheit Varchar(50) COLLATE NOCASE, Medikament Varchar(50) COLLATE NOCASE, Menge Varchar(10) COLLATE NOCASE, Mengeneinheit Varchar(20) COLLATE NOCASE, Bemerkung Varchar(255) COLLATE NOCASE, WartezeitTage INTEGER DEFAULT 0, KostenJe1000 REAL DEFAULT 0, Datum Varchar(10) COLLATE NOCASE, meldepflichtig BIT DEFAULT 0);
CREATE TABLE Lager (ID INTEGER PRIMARY KEY, Artikelgruppe Varchar(10) COLLATE NOCASE, Artikelnummer Varchar(35) COLLATE NOCASE, Bezeichnung Varchar(50) COLLATE NOCASE, Buchtext Varchar(50) COLLATE NOCASE, Zugang REAL DEFAULT 0, Abgang REAL DEFAULT 0, Datum Varchar(10) COLLATE NOCASE);
CREATE TABLE MyAdress (ID INTEGER PRIMARY KEY, Anrede Varchar(20) COLLATE NOCASE, Titel Varchar(20) COLLATE NOCASE, Vorname Varchar(50) COLLATE NOCASE, Name1 Varchar(50) COLLATE NOCASE, Name2 Varchar(50) COLLATE NOCASE, Zusatz Varchar(50) COLLATE NOCASE, Strasse Varchar(50) COLLATE NOCASE, Plz Varchar(10) COLLATE NOCASE, Ort Varchar(50) COLLATE NOCASE, Land Varchar(35) COLLATE NOCASE, Landkurz Varchar(5) COLLATE NOCASE, Telefon Varchar(25) COLLATE NOCASE, Fax Varchar(25) COLLATE NOCASE, TelefonMobil Varchar(25) COLLATE NOCASE, EMail Varchar(255) COLLATE NOCASE, EMailPW Varchar(50) COLLATE NOCASE, EMailSMTP Varchar(100) COLLATE NOCASE, Internet Varchar(255) COLLATE NOCASE, UID Varchar(25) COLLATE NOCASE, Bank Varchar(50) COLLATE NOCASE, Blz Varchar(15) COLLATE NOCASE, KontoNr Varchar(20) COLLATE NOCASE, Kontoinhaber Varchar(50) COLLATE NOCASE, IBAN Varchar(35) COLLATE NOCASE, Bic Varchar(15) COLLATE NOCASE, Bemerkung Varchar(255) COLLATE NOCASE, Geburtsdatum Varchar(10) COLLATE NOCASE, SteuerNr Varchar(35) COLLATE NOCASE, MWSt REAL DEFAULT 0, MWStReduziert REAL DEFAULT 0, MWST3 REAL DEFAULT 0, Stundensatz REAL DEFAULT 0, Züchter BIT DEFAULT 0, Züchterkurz Varchar(10) COLLATE NOCASE, ZüchterNummer Varchar(10) COLLATE NOCASE, Landesverband Varchar(75) COLLATE NOCASE, LandesverbandNr Varchar(10) COLLATE NOCASE, Bio BIT DEFAULT 0, BioVerband Varchar(50) COLLATE NOCASE, Kleinunternehmer BIT DEFAULT 0, ImkerNummer Varchar(20) COLLATE NOCASE);
CREATE TABLE Pflanzen (ID INTEGER PRIMARY KEY, Pflanze Varchar(50) COLLATE NOCASE, LatName Varchar(50) COLLATE NOCASE, Blühmonate Varchar(20) COLLATE NOCASE, Pollen INTEGER DEFAULT 0, Nektar INTEGER DEFAULT 0);
CREATE TABLE PrintTabelle (ID INTEGER PRIMARY KEY, INr Varchar(35) COLLATE NOCASE, Vorname Varchar(35) COLLATE NOCASE, Name Varchar(35) COLLATE NOCASE, Strasse Varchar(35) COLLATE NOCASE, Plz Varchar(15) COLLATE NOCASE, Ort Varchar(35) COLLATE NOCASE, Telefon Varchar(25) COLLATE NOCASE, EMail Varchar(100) COLLATE NOCASE, Standname Varchar(75) COLLATE NOCASE, Veterinärname Varchar(75) COLLATE NOCASE, Veterinärstrasse Varchar(75) COLLATE NOCASE, Veterinäradresse Varchar(75) COLLATE NOCASE, Inspektorname Varchar(75) COLLATE NOCASE, Inspektorstrasse Varchar(75) COLLATE NOCASE, Inspektoradresse Varchar(75) COLLATE NOCASE, Jahr INTEGER DEFAULT 0, Datum Varchar(10) COLLATE NOCASE, Datum_Einwinterung Varchar(10) COLLATE NOCASE, Anzahl_Einwinterung INTEGER, Datum_Auswinterung Varchar(10) COLLATE NOCASE, Anzahl_Auswinterung INTEGER, Längengrad Varchar(15) COLLATE NOCASE, Breitengrad Varchar(15) COLLATE NOCASE, Höhe Varchar(15) COLLATE NOCASE, Flur Varchar(15) COLLATE NOCASE);
CREATE TABLE PrintTabelleStand (ID INTEGER PRIMARY KEY, Nr Varchar(35) COLLATE NOCASE, Adresse1 Varchar(50) COLLATE NOCASE, Adresse2 Varchar(50) COLLATE NOCASE, Strasse Varchar(50) COLLATE NOCASE, Plz Varchar(15) COLLATE NOCASE, Ort Varchar(50) COLLATE NOCASE, Anzahl_Einwinterung INTEGER, Datum_Einwinterung Varchar(10) COLLATE NOCASE, Anzahl_Auswinterung INTEGER, Datum_Auswinterung Varchar(10) COLLATE NOCASE, Längengrad Varchar(50) COLLATE NOCASE, Breitengrad Varchar(50) COLLATE NOCASE, Höhe Varchar(50) COLLATE NOCASE, Flur Varchar(75) COLLATE NOCASE);
CREATE TABLE Programmänderungen (ID INTEGER PRIMARY KEY, Version Varchar(20) COLLATE NOCASE, Datum Varchar(10) COLLATE NOCASE, Ort Varchar(50) COLLATE NOCASE, Änderung Varchar(255) COLLATE NOCASE);
CREATE TABLE Prozent (ID INTEGER PRIMARY KEY);
CREATE TABLE PruefErgebnisse (ID INTEGER PRIMARY KEY, VolkID INTEGER DEFAULT 0, Pruefgruppe Varchar(10) COLLATE NOCASE, StandName Varchar(35) COLLATE NOCASE, Beutenkennung Varchar(35) COLLATE NOCASE, Sanftmut REAL DEFAULT 0, Schwarmneigung REAL DEFAULT 0, Volksstaerke REAL DEFAULT 0, Belagert REAL DEFAULT 0, WabenBrut REAL DEFAULT 0, Wabensitz REAL DEFAULT 0, Wabenbau REAL DEFAULT 0, Wabenstetigkeit REAL DEFAULT 0, Wirrbau REAL DEFAULT 0, VitalitätBienen REAL DEFAULT 0, VitalitätBrut REAL DEFAULT 0, Winterfestigkeit REAL DEFAULT 0, Frühjahrsentwicklung REAL DEFAULT 0, Fruchtbarkeit REAL DEFAULT 0, Pollen REAL DEFAULT 0, Propolis REAL DEFAULT 0, Wachs REAL DEFAULT 0, Honigernte REAL DEFAULT 0, Varroa REAL DEFAULT 0);
CREATE TABLE Pruefgruppen (ID INTEGER PRIMARY KEY, Pruefgruppe Varchar(10) COLLATE NOCASE, Beschreibung Varchar(100) COLLATE NOCASE);
CREATE TABLE PruefWichtungen (ID INTEGER PRIMARY KEY, Eigenschaft Varchar(25) COLLATE NOCASE, aktiviert INTEGER DEFAULT 0, Wichtung REAL DEFAULT 0, Bemerkung Varchar(35) COLLATE NOCASE);
CREATE TABLE Schleuderung (ID INTEGER PRIMARY KEY, Datum Varchar(10) COLLATE NOCASE, Jahr INTEGER DEFAULT 0, Stand Varchar(50) COLLATE NOCASE, Artikelnummer Varchar(35) COLLATE NOCASE, Sorte Varchar(50) COLLATE NOCASE, Charge Varchar(35) COLLATE NOCASE, Kg REAL DEFAULT 0, Prozent REAL DEFAULT 0, Name Varchar(35) COLLATE NOCASE, Stunden REAL DEFAULT 0);
CREATE TABLE Stand (StandID INTEGER PRIMARY KEY, Nummer INTEGER DEFAULT 0, Adresse1 Varchar(50) COLLATE NOCASE, Adresse2 Varchar(50) COLLATE NOCASE, Strasse Varchar(50) COLLATE NOCASE, Plz Varchar(10) COLLATE NOCASE, Ort Varchar(50) COLLATE NOCASE, Bemerkung Varchar(255) COLLATE NOCASE, Beschreibung Varchar(255) COLLATE NOCASE, Tracht Varchar(50) COLLATE NOCASE, Entfernungkm Varchar(20) COLLATE NOCASE, Anlagedatum Varchar(10) COLLATE NOCASE, Bild Varchar(255) COLLATE NOCASE, VetID Varchar(20) COLLATE NOCASE, Veterinär Varchar(50) COLLATE NOCASE, Kurzbez Varchar(10) COLLATE NOCASE, Anfahrt Varchar(50) COLLATE NOCASE, Gelände Varchar(50) COLLATE NOCASE, Wasserentfernung Varchar(50) COLLATE NOCASE, Baumbestand Varchar(50) COLLATE NOCASE, Blumenbestand Varchar(50) COLLATE NOCASE, Pollenversorgung Varchar(50) COLLATE NOCASE, Nektarversorgung Varchar(50) COLLATE NOCASE, Prämie_je_Volk REAL DEFAULT 0, VölkerzahlMax Varchar(10) COLLATE NOCASE, PKW BIT DEFAULT 0, Belegstelle BIT DEFAULT 0, BioGeeignet BIT DEFAULT 0, Wanderstand BIT DEFAULT 0, QAnfahrt INTEGER DEFAULT 0, QGelände INTEGER DEFAULT 0, QWasserentfernung INTEGER DEFAULT 0, QBaumbestand INTEGER DEFAULT 0, QBlumenbestand INTEGER DEFAULT 0, QPollenversorgung INTEGER DEFAULT 0, QNektarversorgung INTEGER DEFAULT 0, QPrämie INTEGER DEFAULT 0, QVölkerzahl INTEGER DEFAULT 0, QInsgesamt INTEGER DEFAULT 0, BieneninspektorID INTEGER, Bieneninspektor Varchar(35) COLLATE NOCASE);
CREATE TABLE StandBestandsBewegungen (ID INTEGER PRIMARY KEY, StandID INTEGER DEFAULT 0, Stand Varchar(75) COLLATE NOCASE, Jahr INTEGER DEFAULT 0, Datum Varchar(10) COLLATE NOCASE, Anzahl INTEGER, Zugang Varchar(75) COLLATE NOCASE, Herkunft Varchar(75) COLLATE NOCASE, Abgang Varchar(75) COLLATE NOCASE, Ziel Varchar(75) COLLATE NOCASE, ZielStand Varchar(75) COLLATE NOCASE, Beutentyp Varchar(50) COLLATE NOCASE, Grund Varchar(50) COLLATE NOCASE, Ursache Varchar(75) COLLATE NOCASE);
CREATE TABLE StandBestandskontrolle (ID INTEGER PRIMARY KEY, StandID INTEGER DEFAULT 0, VeterinärID INTEGER DEFAULT 0, InspektorID INTEGER DEFAULT 0, Jahr INTEGER DEFAULT 0, Datum Varchar(10) COLLATE NOCASE, Datum_Einwinterung Varchar(10) COLLATE NOCASE, Anzahl_Einwinterung INTEGER, Datum_Auswinterung Varchar(10) COLLATE NOCASE, Anzahl_Auswinterung INTEGER);
CREATE TABLE Standbesuch (ID INTEGER PRIMARY KEY, Datum Varchar(10) COLLATE NOCASE, StandID INTEGER DEFAULT 0, Fahrzeug Varchar(50) COLLATE NOCASE, Kilometer REAL DEFAULT 0, Stunden REAL DEFAULT 0, Tätigkeit Varchar(255) COLLATE NOCASE, Fahrtkosten REAL DEFAULT 0, Arbeitskosten REAL DEFAULT 0, Krankheitsbehandlung BIT DEFAULT 0, Varroabehandlung BIT DEFAULT 0, Durchsicht BIT DEFAULT 0, Reinigungsflug BIT DEFAULT 0, Honigraum BIT DEFAULT 0, Trenngitter BIT DEFAULT 0, Honigernte BIT DEFAULT 0, Fütterung BIT DEFAULT 0, Schwarmfang BIT DEFAULT 0, Königintauschen BIT DEFAULT 0);
CREATE TABLE StandKoordinaten (ID INTEGER PRIMARY KEY, StandID INTEGER DEFAULT 0, Breitengrad Varchar(15) COLLATE NOCASE, Längengrad Varchar(15) COLLATE NOCASE, Meereshoehe Varchar(10) COLLATE NOCASE, Fluradresse Varchar(35) COLLATE NOCASE);
CREATE TABLE StandPflanzen (ID INTEGER PRIMARY KEY, StandID INTEGER DEFAULT 0, PflanzenID INTEGER DEFAULT 0, Pflanze Varchar(50) COLLATE NOCASE, Pollen INTEGER DEFAULT 0, Nektar INTEGER DEFAULT 0, Entfernung Varchar(20) COLLATE NOCASE, Anteil Varchar(20) COLLATE NOCASE);
CREATE TABLE StandVerPaechter (ID INTEGER PRIMARY KEY, StandID INTEGER DEFAULT 0, AdressID INTEGER DEFAULT 0, Name Varchar(70) COLLATE NOCASE, Wohnort Varchar(70) COLLATE NOCASE, Pacht Varchar(15) COLLATE NOCASE, Pachtablaufdatum Varchar(10) COLLATE NOCASE, Vertrag Varchar(255) COLLATE NOCASE);
CREATE TABLE Standwechsel (VolkID INTEGER PRIMARY KEY, StandID INTEGER DEFAULT 0, Standname Varchar(35) COLLATE NOCASE, StandIDAlt INTEGER DEFAULT 0, StandNameAlt Varchar(35) COLLATE NOCASE);
CREATE TABLE Standwerte (ID INTEGER PRIMARY KEY, StandID INTEGER DEFAULT 0, Richtung INTEGER DEFAULT 0, WertX INTEGER DEFAULT 0, WertY INTEGER DEFAULT 0);
CREATE TABLE Stockbeurteilung (ID INTEGER PRIMARY KEY, Datum Varchar(10) COLLATE NOCASE, VolkID INTEGER DEFAULT 0, Jahr INTEGER DEFAULT 0, ZuchtbuchNr Varchar(35) COLLATE NOCASE, Sanftmut REAL DEFAULT 0, Schwarmneigung REAL DEFAULT 0, Volksstärke REAL DEFAULT 0, WabenBelagert REAL DEFAULT 0, WabenBrut REAL DEFAULT 0, Wabensitz REAL DEFAULT 0, Wabenbau REAL DEFAULT 0, Wabenstetigkeit REAL DEFAULT 0, Wirrbau REAL DEFAULT 0, VitalitätBienen REAL DEFAULT 0, VitalitätBrut REAL DEFAULT 0, Winterfestigkeit REAL DEFAULT 0, Frühjahrsentwicklung REAL DEFAULT 0, Fruchtbarkeit REAL DEFAULT 0, Polleneintrag REAL DEFAULT 0, Propolis REAL DEFAULT 0, Wachs REAL DEFAULT 0, VarroAnfangsBefall REAL DEFAULT 0, Varroabefall REAL DEFAULT 0, Futtervorrat REAL DEFAULT 0, KöZellen INTEGER DEFAULT 0, Königingesehen INTEGER DEFAULT 0, Stiftegesehen INTEGER DEFAULT 0, Bemerkung Varchar(255) COLLATE NOCASE, Honigernte REAL DEFAULT 0, Varroa REAL DEFAULT 0);
CREATE TABLE StockGewichte (ID INTEGER PRIMARY KEY, VolkID INTEGER DEFAULT 0, Datum Varchar(10) COLLATE NOCASE, Jahr INTEGER DEFAULT 0, Gewicht REAL DEFAULT 0, Wintergewicht BIT DEFAULT 0);
CREATE TABLE Stockkarten (StockID INTEGER PRIMARY KEY, VolkID INTEGER DEFAULT 0, StandID INTEGER DEFAULT 0, Stand Varchar(50) COLLATE NOCASE, Typ INTEGER DEFAULT 0, Beutenkennung Varchar(35) COLLATE NOCASE, Beutenfarbe INTEGER DEFAULT 0, Beutentyp Varchar(50) COLLATE NOCASE, Wabenmass Varchar(50) COLLATE NOCASE, Zargenzahl INTEGER DEFAULT 0, Brutwaben INTEGER DEFAULT 0, Honigwaben INTEGER DEFAULT 0, Rasse Varchar(50) COLLATE NOCASE, Schlupftag Varchar(10) COLLATE NOCASE, ErsteEilage Varchar(10) COLLATE NOCASE, Zeichenfarbe INTEGER DEFAULT 0, Zeichennummer Varchar(10) COLLATE NOCASE, Zuechter Varchar(50) COLLATE NOCASE, ZuechterNr Varchar(10) COLLATE NOCASE, Zuechterkurz Varchar(10) COLLATE NOCASE, ZuechterLV Varchar(50) COLLATE NOCASE, ZuechterLVNR Varchar(10) COLLATE NOCASE, AbstammungMutter Varchar(255) COLLATE NOCASE, AbstammungDrohn Varchar(255) COLLATE NOCASE, AbstammungB Varchar(255) COLLATE NOCASE, Paarung INTEGER DEFAULT 0, ZuchtbuchNr Varchar(35) COLLATE NOCASE, Belegstelle Varchar(50) COLLATE NOCASE, BelegstelleKurz Varchar(20) COLLATE NOCASE, BelegstellenNr Varchar(10) COLLATE NOCASE, BelegstelleID INTEGER DEFAULT 0, LV2A Varchar(5) COLLATE NOCASE, Z2A Varchar(5) COLLATE NOCASE, NR2A Varchar(10) COLLATE NOCASE, J2A Varchar(5) COLLATE NOCASE, LV4A Varchar(5) COLLATE NOCASE, Z4A Varchar(5) COLLATE NOCASE, NR4A Varchar(10) COLLATE NOCASE, J4A Varchar(5) COLLATE NOCASE, Verhalten INTEGER DEFAULT 0, Nachzuchteignung BIT DEFAULT 0, gekört BIT DEFAULT 0, Zuchtvolk BIT DEFAULT 0, Prüfvolk BIT DEFAULT 0, Drohnenvolk BIT DEFAULT 0, Datum Varchar(10) COLLATE NOCASE, Jahr INTEGER DEFAULT 0, WertX INTEGER DEFAULT 0, WertY INTEGER DEFAULT 0, Notizen Varchar(255) COLLATE NOCASE, inaktiv BIT DEFAULT 0, Pruefgruppe Varchar(10) COLLATE NOCASE DEFAULT '0');
CREATE TABLE StockkartenZargenwerte (ID INTEGER PRIMARY KEY, VolkID INTEGER DEFAULT 0, Zargen INTEGER DEFAULT 0, Wert1 INTEGER DEFAULT 0, Wert2 INTEGER DEFAULT 0, Wert3 INTEGER DEFAULT 0, Wert4 INTEGER DEFAULT 0, Wert5 INTEGER DEFAULT 0, Wert6 INTEGER DEFAULT 0, Wert7 INTEGER DEFAULT 0, Wert8 INTEGER DEFAULT 0, Wert9 INTEGER DEFAULT 0, Wert10 INTEGER DEFAULT 0, Wert11 INTEGER DEFAULT 0, Wert12 INTEGER DEFAULT 0, Wert13 INTEGER, Wert14 INTEGER, Wert15 INTEGER, Wert16 INTEGER, Wert17 INTEGER, Wert18 INTEGER, Wert19 INTEGER, Wert20 INTEGER, Grossraum INTEGER DEFAULT 0, Wabenzahl INTEGER DEFAULT 0);
CREATE TABLE StockKrankheiten (ID INTEGER PRIMARY KEY, VolkID INTEGER DEFAULT 0, Anzahl INTEGER DEFAULT 0, StandID INTEGER DEFAULT 0, Stand Varchar(50) COLLATE NOCASE, Beutenkennung Varchar(35) COLLATE NOCASE, Datum Varchar(10) COLLATE NOCASE, Jahr INTEGER DEFAULT 0, WartezeitTage INTEGER DEFAULT 0, Krankheit Varchar(50) COLLATE NOCASE, Medikament Varchar(50) COLLATE NOCASE, Behandlung Varchar(50) COLLATE NOCASE, Menge REAL DEFAULT 0, Mengeneinheit Varchar(20) COLLATE NOCASE, KostenAnwendung REAL DEFAULT 0, Bemerkung Varchar(255) COLLATE NOCASE, BelegNr Varchar(20) COLLATE NOCASE, DatumAbgabe Varchar(10) COLLATE NOCASE, Anwender Varchar(50) COLLATE NOCASE);
CREATE TABLE Stocktermine (ID INTEGER PRIMARY KEY, VolkID INTEGER DEFAULT 0, Jahr INTEGER DEFAULT 0, Eingewintert Varchar(10) COLLATE NOCASE, Ausgewintert Varchar(10) COLLATE NOCASE, Reinigungsflug Varchar(10) COLLATE NOCASE, Honigaufsatz Varchar(10) COLLATE NOCASE, Trenngitteram Varchar(10) COLLATE NOCASE, Durchsicht Varchar(10) COLLATE NOCASE, Schwarmabgang Varchar(10) COLLATE NOCASE, Königinwechsel Varchar(10) COLLATE NOCASE, Drohnenbrutschnitt Varchar(10) COLLATE NOCASE);
CREATE TABLE Termine (ID INTEGER PRIMARY KEY, VolkID INTEGER DEFAULT 0, Datum Varchar(10) COLLATE NOCASE, Termin Varchar(10) COLLATE NOCASE, Uhrzeit Varchar(10) COLLATE NOCASE, Tätigkeit Varchar(255) COLLATE NOCASE, Priorität INTEGER DEFAULT 0, ZeitSoll Varchar(10) COLLATE NOCASE, ZeitIst Varchar(10) COLLATE NOCASE, Ort Varchar(50) COLLATE NOCASE, Beutenkennung Varchar(35) COLLATE NOCASE, erinnern BIT DEFAULT 0, erledigt BIT DEFAULT 0);
CREATE TABLE Textbausteine (ID INTEGER PRIMARY KEY, TextTop Varchar(255) COLLATE NOCASE, TextBottom Varchar(255) COLLATE NOCASE, TextWerbung Varchar(255) COLLATE NOCASE, TextLieferung Varchar(255) COLLATE NOCASE, TextRabatt Varchar(255) COLLATE NOCASE, TextSkonto Varchar(255) COLLATE NOCASE, TextMWSt Varchar(255) COLLATE NOCASE, TextRes1 Varchar(255) COLLATE NOCASE, TextRes2 Varchar(255) COLLATE NOCASE, TextRes3 Varchar(255) COLLATE NOCASE, TextRes4 Varchar(255) COLLATE NOCASE, TextRes5 Varchar(255) COLLATE NOCASE);
CREATE TABLE Wetter (ID INTEGER PRIMARY KEY, Datum Varchar(10) COLLATE NOCASE, Jahr INTEGER DEFAULT 0, Monat INTEGER DEFAULT 0, Wetter Varchar(50) COLLATE NOCASE, Temperatur Varchar(10) COLLATE NOCASE, TemperaturBis Varchar(10) COLLATE NOCASE, Windrichtung Varchar(20) COLLATE NOCASE, Wind Varchar(20) COLLATE NOCASE, Hygrometer Varchar(10) COLLATE NOCASE, Barometer Varchar(10) COLLATE NOCASE, Niederschlag Varchar(10) COLLATE NOCASE, Elemente Varchar(50) COLLATE NOCASE, Mondphase Varchar(20) COLLATE NOCASE, Sternzeichen Varchar(20) COLLATE NOCASE);
CREATE TABLE Wichtungsfaktoren (ID INTEGER PRIMARY KEY);
-- ZuchtBelegstelle, ZuchtRassen, ZuchtZuechterKurz: ID INT (nicht INTEGER) ist kein rowid-Alias, so liefert SELECT * die Zeilen
-- wie Access in der Reihenfolge, in der sie geschrieben wurden, und MoveLast nach dem Speichern zeigt die neue (negative MyNewID).
CREATE TABLE ZuchtBelegstelle (ID INT PRIMARY KEY, Rasse Varchar(50) COLLATE NOCASE, Name Varchar(75) COLLATE NOCASE, BelegLV Varchar(10) COLLATE NOCASE, Code Varchar(20) COLLATE NOCASE, Kurz Varchar(20) COLLATE NOCASE, Betreiber1 Varchar(75) COLLATE NOCASE, Betreiber2 Varchar(75) COLLATE NOCASE, Paartyp INTEGER DEFAULT 0, BelegstellenNr Varchar(10) COLLATE NOCASE, Ansprechpartner Varchar(50) COLLATE NOCASE, BetreiberStr Varchar(50) COLLATE NOCASE, BetreiberPlz Varchar(10) COLLATE NOCASE, BetreiberOrt Varchar(50) COLLATE NOCASE, BetreiberTel Varchar(25) COLLATE NOCASE, BetreiberTelMobil Varchar(25) COLLATE NOCASE, BetreiberFax Varchar(25) COLLATE NOCASE, BetreiberMail Varchar(100) COLLATE NOCASE, Zuchtrichtung Varchar(50) COLLATE NOCASE, Schutzkreiskm Varchar(10) COLLATE NOCASE, Veterinäramt Varchar(75) COLLATE NOCASE, Beschreibung Varchar(255) COLLATE NOCASE, Öffnungszeiten Varchar(100) COLLATE NOCASE, GebührEWK REAL DEFAULT 0, GebührMWK REAL DEFAULT 0, Insel BIT DEFAULT 0, Buckfast BIT DEFAULT 0, EWK BIT DEFAULT 0, MWK BIT DEFAULT 0, Gebirge BIT DEFAULT 0, Land BIT DEFAULT 0);
CREATE TABLE ZuchtBesamungsBuch (ID INTEGER PRIMARY KEY, Jahr INTEGER DEFAULT 0, lfdNummer Varchar(10) COLLATE NOCASE, zuchtbuchnr Varchar(35) COLLATE NOCASE, KöZü1 Varchar(50) COLLATE NOCASE, KöZü2 Varchar(50) COLLATE NOCASE, KöZü3 Varchar(50) COLLATE NOCASE, RasseLinie Varchar(50) COLLATE NOCASE, Schluepftag Varchar(10) COLLATE NOCASE, DroZü1 Varchar(50) COLLATE NOCASE, DroZü2 Varchar(50) COLLATE NOCASE, DroZü3 Varchar(50) COLLATE NOCASE, DroRasseLinie Varchar(50) COLLATE NOCASE, Drozuchtbuchnr Varchar(35) COLLATE NOCASE, Körschein Varchar(20) COLLATE NOCASE, Besamung1 Varchar(10) COLLATE NOCASE, BesMenge1 Varchar(10) COLLATE NOCASE, Besamung2 Varchar(10) COLLATE NOCASE, BesMenge2 Varchar(10) COLLATE NOCASE, Co2 Varchar(10) COLLATE NOCASE, Eiablage Varchar(10) COLLATE NOCASE, Bemerkung Varchar(255) COLLATE NOCASE);
CREATE TABLE ZuchtBesamungsstelle (ID INTEGER PRIMARY KEY, Besastelle1 Varchar(75) COLLATE NOCASE, Besastelle2 Varchar(75) COLLATE NOCASE, Besastelle3 Varchar(75) COLLATE NOCASE, Besastelle4 Varchar(75) COLLATE NOCASE, Bemerkung Varchar(255) COLLATE NOCASE);
INSERT INTO ZuchtBesamungsstelle (ID) VALUES (1);
CREATE TABLE Zuchtbuch (ID INTEGER PRIMARY KEY, VolkID INTEGER DEFAULT 0, ZuchtbuchNr Varchar(35) COLLATE NOCASE, Zuchtserie Varchar(35) COLLATE NOCASE, ZuchtserieMenge INTEGER DEFAULT 0, Rasse Varchar(50) COLLATE NOCASE, RasseKurz Varchar(5) COLLATE NOCASE, Linie Varchar(50) COLLATE NOCASE, GF INTEGER DEFAULT 0, LV1A Varchar(5) COLLATE NOCASE, Z1A Varchar(5) COLLATE NOCASE, NR1A Varchar(10) COLLATE NOCASE, J1A Varchar(5) COLLATE NOCASE, LV2A Varchar(5) COLLATE NOCASE, Z2A Varchar(5) COLLATE NOCASE, NR2A Varchar(10) COLLATE NOCASE, J2A Varchar(5) COLLATE NOCASE, LV4A Varchar(5) COLLATE NOCASE, Z4A Varchar(5) COLLATE NOCASE, NR4A Varchar(10) COLLATE NOCASE, J4A Varchar(5) COLLATE NOCASE, STLV Varchar(5) COLLATE NOCASE, STZ Varchar(5) COLLATE NOCASE, Landesverband Varchar(75) COLLATE NOCASE, Zuechter Varchar(50) COLLATE NOCASE, ZuechterKurz Varchar(10) COLLATE NOCASE, AbstammungB Varchar(255) COLLATE NOCASE, AbstammungNeu Varchar(255) COLLATE NOCASE, BelegstelleDrohnen Varchar(255) COLLATE NOCASE, Belegstelle Varchar(75) COLLATE NOCASE, BelegstelleKurz Varchar(20) COLLATE NOCASE, BelegstellenNr Varchar(10) COLLATE NOCASE, BelegstelleID INTEGER DEFAULT 0, Paartyp INTEGER DEFAULT 0, Buckfast BIT DEFAULT 0, Zeichen Varchar(10) COLLATE NOCASE, Zeichenfarbe INTEGER DEFAULT 0, Schlupf Varchar(10) COLLATE NOCASE, Eiablage Varchar(10) COLLATE NOCASE, Besamt Varchar(10) COLLATE NOCASE, BesamungsID INTEGER DEFAULT 0, Verbleib Varchar(255) COLLATE NOCASE, Bemerkung Varchar(255) COLLATE NOCASE, stand Varchar(50) COLLATE NOCASE, standnr Varchar(10) COLLATE NOCASE, gekört BIT DEFAULT 0, Honig1 REAL DEFAULT 0, Honig2 REAL DEFAULT 0, Honig3 REAL DEFAULT 0, HonigGesamt REAL DEFAULT 0, HonigVorrat REAL DEFAULT 0, Sanftmut REAL DEFAULT 0, Wabensitz Varchar(10) COLLATE NOCASE, Schwarmtrieb REAL DEFAULT 0, Winterfestigkeit REAL DEFAULT 0, Frühjahrsentwicklung REAL DEFAULT 0, Volksstärke REAL DEFAULT 0, Fruchtbarkeit REAL DEFAULT 0, VitalitätBienen REAL DEFAULT 0, VitalitätBrut REAL DEFAULT 0, Wirrbau REAL DEFAULT 0, Propolis REAL DEFAULT 0, Varroaschaden REAL DEFAULT 0, VarroaAusräumrate REAL DEFAULT 0, VarroaAnzNatFall REAL DEFAULT 0, VarroaTageNatFall REAL DEFAULT 0, VarroaAnzahlGesamt REAL DEFAULT 0, VarroaAnzahlGesamtGramm REAL DEFAULT 0, Krankheit Varchar(50) COLLATE NOCASE, RasseArbeitsbienen Varchar(50) COLLATE NOCASE, UNRA Varchar(10) COLLATE NOCASE, RasseDrohnen Varchar(50) COLLATE NOCASE, UNRD Varchar(10) COLLATE NOCASE);
CREATE TABLE ZuchtDrohnen (ID INTEGER PRIMARY KEY, BelegstelleID INTEGER DEFAULT 0, Jahr INTEGER DEFAULT 0, Rasse Varchar(50) COLLATE NOCASE, Buckfast BIT DEFAULT 0, Anzahl INTEGER DEFAULT 0, TöchterZuchtbuchNr Varchar(35) COLLATE NOCASE, Zuechter Varchar(50) COLLATE NOCASE, ZuechterID INTEGER DEFAULT 0, Z4A Varchar(5) COLLATE NOCASE, LV4A Varchar(5) COLLATE NOCASE, Nr4A Varchar(10) COLLATE NOCASE, J4A Varchar(5) COLLATE NOCASE, Linie Varchar(50) COLLATE NOCASE, Zuchtmutter1 Varchar(50) COLLATE NOCASE, Abstammung1 Varchar(255) COLLATE NOCASE, Kommentar1 Varchar(255) COLLATE NOCASE, Rasse1 Varchar(50) COLLATE NOCASE, Zuchtmutter2 Varchar(50) COLLATE NOCASE, Abstammung2 Varchar(255) COLLATE NOCASE, Kommentar2 Varchar(255) COLLATE NOCASE, Rasse2 Varchar(50) COLLATE NOCASE, Körbericht Varchar(255) COLLATE NOCASE, Honig REAL DEFAULT 0, Sanftmut REAL DEFAULT 0, Wabensitz REAL DEFAULT 0, Schwarm REAL DEFAULT 0, Varroa REAL DEFAULT 0, Gesamtzuchtwert REAL DEFAULT 0);
CREATE TABLE ZuchtLandesverbaende (ID INTEGER PRIMARY KEY, Landesverband Varchar(100) COLLATE NOCASE, LandesverbandNr Varchar(10) COLLATE NOCASE, Buckfast BIT DEFAULT 0);
CREATE TABLE ZuchtPaarungstyp (Paarung INTEGER PRIMARY KEY, PaarungsTyp Varchar(50) COLLATE NOCASE, Kurzbez Varchar(20) COLLATE NOCASE);
CREATE TABLE Zuchtparameter (ID INTEGER PRIMARY KEY, Bezeichnung Varchar(50) COLLATE NOCASE, Tage INTEGER DEFAULT 0, Vorzeichen Varchar(5) COLLATE NOCASE);
CREATE TABLE ZuchtRassen (ID INT PRIMARY KEY, Rasse Varchar(50) COLLATE NOCASE);
CREATE TABLE Zuchtserien (ID INTEGER PRIMARY KEY, Jahr INTEGER DEFAULT 0, Serie Varchar(35) COLLATE NOCASE, Menge INTEGER DEFAULT 0, Erfolgsmenge INTEGER DEFAULT 0, ErfolgProzent REAL DEFAULT 0, Linie Varchar(50) COLLATE NOCASE, GF INTEGER DEFAULT 0, Rasse Varchar(50) COLLATE NOCASE, RasseKurz Varchar(5) COLLATE NOCASE, AbstammungMutter Varchar(255) COLLATE NOCASE, Pflegevolk Varchar(50) COLLATE NOCASE, Umlarvdatum Varchar(10) COLLATE NOCASE, Kontrolle Varchar(10) COLLATE NOCASE, umhängen Varchar(10) COLLATE NOCASE, käfigen6 Varchar(10) COLLATE NOCASE, käfigen12 Varchar(10) COLLATE NOCASE, Schlupf Varchar(10) COLLATE NOCASE, Völkchen Varchar(10) COLLATE NOCASE, übergeben Varchar(10) COLLATE NOCASE, Belegstelle Varchar(75) COLLATE NOCASE, VonBelegstelle Varchar(75) COLLATE NOCASE, LV1A Varchar(5) COLLATE NOCASE, Z1A Varchar(5) COLLATE NOCASE, LV2A Varchar(5) COLLATE NOCASE, Z2A Varchar(5) COLLATE NOCASE, J2A Varchar(5) COLLATE NOCASE, NR2A Varchar(10) COLLATE NOCASE, LV4A Varchar(5) COLLATE NOCASE, Z4A Varchar(5) COLLATE NOCASE, J4A Varchar(5) COLLATE NOCASE, NR4A Varchar(10) COLLATE NOCASE, Bemerkung Varchar(255) COLLATE NOCASE, Datum Varchar(10) COLLATE NOCASE);
CREATE TABLE Zuchtziele (ID INTEGER PRIMARY KEY);
CREATE TABLE ZuchtZuechterKurz (ID INT PRIMARY KEY, Name Varchar(75) COLLATE NOCASE, Name1 Varchar(50) COLLATE NOCASE, ZüchterNummer Varchar(10) COLLATE NOCASE, ZuechterKurz Varchar(10) COLLATE NOCASE, Landesverband Varchar(100) COLLATE NOCASE, LandesverbandNr Varchar(10) COLLATE NOCASE, Buckfast BIT DEFAULT 0);

INSERT INTO GetCounter (ID,CountID,Auftrag,Artikelnummer,VolkID,KöniginNr,Zuchtserie,BesamungNr,BelegungNr,Counter1,Counter2,Counter3,Counter4,Counter5,Counter6,Counter7) VALUES
(1, -999999, 1, 1, 1, 1, 0, 1, 1, 1, 1, 1, 1, 1, 1, 1);
INSERT INTO Geschaeftsjahr (ID,Jahr) VALUES
(1, 2026),
(2, 2025),
(3, 2024),
(4, 2023),
(5, 2022),
(6, 2021);
INSERT INTO Einstellungen (ID,Wert,AktiveKontoBuchung,AktiveBelegBuchung,ActiveTabKasse,ActiveTabSchleuderung,ActiveTabAbfüllung,ActiveTabBestandsbuch,ActiveTabArtikel,ActiveTabHistorie,ActiveTabWetterJahr,ActiveTabWetterMonat,ActiveTabZuchtJahr,ActiveTabZuchtBesamung,ActiveTabBluehzeiten,Farbe1,Farbe2,Farbe3,Wertesystem,CheckWert,HistorieNeuesVolk,HistorieÄnderungKönigin,HistorieÄnderungBeute,HistorieStandwechsel,HistorieFuttergabe,HistorieHonigernte,HistorieKrankheitsbehandlung,HistorieSchwarmabgang,HistorieÄnderungBeurteilung,HistorieSchleuderung,HistorieHonigabfüllung,HistorieStandbesuch,Wabendarstellung,Rasse,Wert1,Wert2,Wert3,Wert4,Wert5) VALUES
(1, 5, 'Honigverkauf', 'E', 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 4, 5, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 'MELLIFERA', 1, 1, 1, 1, 1);
INSERT INTO MyAdress (ID,Anrede,Titel,Vorname,Name1,Name2,Zusatz,Strasse,Plz,Ort,Land,Telefon,Fax,TelefonMobil,EMail,Internet,UID,Bank,Blz,KontoNr,Kontoinhaber,IBAN,Bic,Bemerkung,Geburtsdatum,MWSt,Stundensatz,ZüchterNummer,Landesverband,LandesverbandNr,Züchter,Bio,BioVerband,ImkerNummer) VALUES
(1, '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '0', '0', '0', '0', ' ', '0', '0', '', '', 19, 0, '0', '0', '0', 0, 0, '', '0');
INSERT INTO Krankheiten (ID,Krankheit,meldepflichtig) VALUES
(7, 'Varroa', 0),
(8, 'Nosemose', 0),
(9, 'Amöbenruhr', 0),
(10, 'Tracheenmilbe', 0),
(11, 'Kalkbrut', 0),
(12, 'Virenbefall', 0),
(13, 'Wachsmottenbefall', 0),
(14, 'Amerikanische Faulbrut', 1),
(15, 'Europäische Faulbrut', 1),
(16, 'Kleiner Beutenkäfer', 1),
(17, 'Tropilealaps-Milbe', 1);
INSERT INTO Krankheitsbehandlung (ID,Krankheit,Medikament,Menge,Mengeneinheit,Bemerkung,WartezeitTage,KostenJe1000,Datum,meldepflichtig) VALUES
(18, 'Varroa', 'Ameisensäure 60 %', '1000', 'ml', 'keine', 30, 6.8, '01.01.2026', 0),
(19, 'Varroa', 'Oxalsäure', '1000', 'ml', 'keine', 30, 16.0, '01.01.2026', 0),
(20, 'Varroa', 'Milchsäure', '1000', 'ml', 'keine', 30, 7.0, '01.01.2026', 0),
(21, 'Varroa', 'Perizin', '1000', 'ml', 'keine', 32, 27.0, '01.01.2026', 0),
(22, 'Varroa', 'Bayvarol', '20', 'Streifen', 'keine', 32, 38.0, '01.01.2026', 0),
(23, 'Varroa', 'Apiguard', '10', 'Schalen', 'keine', 32, 38.0, '01.01.2026', 0),
(24, 'Varroa', 'Thymovar', '10', 'Schalen', 'keine', 32, 19.5, '01.01.2026', 0);
INSERT INTO Konten (ID,Konto,Bezeichnung,Belegart) VALUES
(25, '1000', 'Beutenteile', 'A'),
(26, '1100', 'Königinnen-Kauf', 'A'),
(27, '1200', 'Bienenvölker komplett', 'A'),
(28, '2000', 'Futter', 'A'),
(29, '2100', 'Zusatzfutter,Bienenpflege', 'A'),
(30, '2200', 'Varroabehandlung', 'A'),
(31, '2300', 'Gläser/Deckel/Etiketten', 'A'),
(32, '2400', 'Mittelwände', 'A'),
(33, '2500', 'Kerzenformen', 'A'),
(34, '2600', 'Einkauf Wachs für Kerzen', 'A'),
(35, '3000', 'Honigherstellung', 'A'),
(36, '3100', 'Einkauf Honig', 'A'),
(37, '3400', 'Einkauf MET', 'A'),
(38, '3500', 'Einkauf Bonbons ect.', 'A'),
(39, '4000', 'Literatur', 'A'),
(40, '4100', 'Werbung', 'A'),
(41, '4200', 'Vereine und Verbände', 'A'),
(42, '4300', 'Steuern und Versicherungen', 'A'),
(43, '4500', 'Sonstige Ausgaben', 'A'),
(44, '5000', 'Honigverkauf', 'E'),
(45, '5100', 'Honigverkauf durch Versand', 'E'),
(46, '5200', 'Wachsverkauf', 'E'),
(47, '5300', 'Kerzenverkauf', 'E'),
(48, '5400', 'Verkauf MET', 'E'),
(49, '5500', 'Königinnen-Verkauf', 'E'),
(50, '5600', 'Sonstige Einnahmen', 'E'),
(51, '5700', 'Zuschüsse', 'E');
INSERT INTO Adressen (ID,Vorname,Name1,Veterinär,VITNr,Anrede,Titel,Name2,Zusatz,Strasse,Plz,Ort,Land,Telefon,Telefax,TelefonMobil,EMail,Internet,UID,KundenNr,LieferantNr,Bank,Blz,KontoNr,Kontoinhaber,Iban,Bic,Bemerkung,Geburtsdatum,Erstkontakt,Datum,ZüchterNummer,ZuechterKurz,Landesverband,LandesverbandNr) VALUES
(52, 'Veterinär', 'Veterinär', 1, '1', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '');
INSERT INTO Stand (StandID,Adresse1,Prämie_je_Volk,VölkerzahlMax,Kurzbez,Veterinär,VetID) VALUES
(53, 'Heimstand', 0, '1', 'mei', 'Veterinär', '52');
INSERT INTO Standwerte (ID,StandID,Richtung,WertX,WertY) VALUES
(54, 53, 1, 10, 500),
(55, 53, 2, 335, 10),
(56, 53, 3, 345, 970),
(57, 53, 4, 680, 530);
INSERT INTO Stockkarten (StockID,VolkID,StandID,Stand,Typ,Beutenkennung,Beutenfarbe,Beutentyp,Wabenmass,Brutwaben,Honigwaben,Zargenzahl,Rasse,Zeichenfarbe,Zeichennummer,ErsteEilage,Schlupftag,Zuechter,ZuechterNr,Belegstelle,BelegstellenNr,BelegstelleID,ZuchtbuchNr,Verhalten,Paarung,Nachzuchteignung,gekört,Zuchtvolk,Prüfvolk,Drohnenvolk,Datum,Jahr,WertX,WertY,Notizen) VALUES
(58, 1, 53, 'Heimstand', 4, 'x', -8372224, 'x', 'x', 11, 0, 2, 'MELLIFERA', 0, '0', '15.06.2026', '30.05.2026', '0', '0', '0', '0', 0, '00-000-00001-2026', 50, 5, 1, 0, 1, 0, 0, '01.01.2026', 2026, 435, 79, '');
INSERT INTO Stocktermine (ID,VolkID,Jahr) VALUES
(59, 1, 2026);
INSERT INTO Artikelgruppe (ID,Nr,Artikelgruppe) VALUES
(0, 0, 'Honigbehälter'),
(1, 1, 'Honigsorten'),
(2, 2, 'Futter'),
(3, 3, 'Fertigprodukte');
INSERT INTO Artikel (ID,Artikelnummer,Artikelgruppe,Artikelbezeichnung1,Artikelbezeichnung2,Artikelbeschreibung,MengeJePreis,Preiseinheit,MengeJeEH,Mengeneinheit,Herstellkosten,Einkaufspreis,Verkaufspreis,Anlagedatum,fest,flüssig) VALUES
(60, '100', '0', 'Honigglas neutral', 'Artikelbezeichnung', 'Artikelbeschreibung', 1, 'Stück', '500', 'Gramm', 0, 0, 0, '01.01.2026', 0, 0),
(61, '110', '0', 'Honigglas DIB', 'Artikelbezeichnung', 'Artikelbeschreibung', 1, 'Stück', '500', 'Gramm', 0, 0, 0, '01.01.2026', 0, 0),
(62, '1001', '1', 'Blütenhonig', 'Artikelbezeichnung', 'Artikelbeschreibung', 1, 'Stück', '500', 'Gramm', 0, 0, 0, '01.01.2026', 0, 0),
(63, '1002', '1', 'Rapshonig', 'Artikelbezeichnung', 'Artikelbeschreibung', 1, 'Stück', '500', 'Gramm', 0, 0, 0, '01.01.2026', 0, 0),
(64, '200', '2', 'Futter-Fest', 'Artikelbezeichnung', 'Artikelbeschreibung', 1, 'Stück', '1', 'Kg', 0, 0, 0, '01.01.2026', 1, 0),
(65, '220', '2', 'Futter-Flüssig', 'Artikelbezeichnung', 'Artikelbeschreibung', 1, 'Stück', '1', 'Liter', 0, 0, 0, '01.01.2026', 0, 1),
(66, '900', '3', 'Blütenhonig im Neutralglas', 'Artikelbezeichnung', 'Artikelbeschreibung', 1, 'Stück', '500', 'Gramm', 0, 0, 0, '01.01.2026', 0, 0),
(67, '910', '3', 'Rapshonig im DIB-Glas', 'Artikelbezeichnung', 'Artikelbeschreibung', 1, 'Stück', '500', 'Gramm', 0, 0, 0, '01.01.2026', 0, 0);
INSERT INTO ZuchtRassen (ID,Rasse) VALUES
(68, 'CARNICA'),
(69, 'BUCKFAST'),
(70, 'ANATOLICA'),
(71, 'CAUCASICA'),
(72, 'CECROPIA'),
(73, 'CYPRIA'),
(74, 'FASCIATA'),
(75, 'LIGUSTICA'),
(76, 'MELLIFERA'),
(77, 'SICULA');
INSERT INTO ZuchtPaarungstyp (Paarung,PaarungsTyp,Kurzbez) VALUES
(1, 'Besamung künstlich', 'ins'),
(2, 'Inselbelegstelle', 'insel'),
(3, 'Linienbelegstelle', 'linie'),
(4, 'Rassebelegstelle', 'rasse'),
(5, 'Standbegattung', 'stand'),
(6, 'Toleranz mit mehreren 4a', 'toleranz');
INSERT INTO Arbeitsplan (ID,Tätigkeit,Startdatum,Enddatum,Wiederholung) VALUES
(84, 'Völkerkontrolle', '0', '0', '0');
INSERT INTO Textbausteine (ID,TextTop,TextBottom,TextWerbung,TextLieferung,TextRabatt,TextSkonto,TextMWSt,TextRes1,TextRes2,TextRes3,TextRes4,TextRes5) VALUES
(1, 'TopText', 'BottomText', 'Text', 'Text', 'Text', 'Text', 'Text', 'Text', 'Text', 'Text', 'Text', 'Text');
INSERT INTO ZuchtBelegstelle (ID,Rasse,Name,BelegLV,Code,Kurz,Betreiber1,Betreiber2,Paartyp,Insel,Buckfast) VALUES
(85, 'Buckfast', 'Inselbelegstelle Baltrum', '00', 'bal', 'bal', 'Landesverband', 'Niedersächsischer Buckfastimker e.V.', 2, 1, 1);
INSERT INTO ZuchtDrohnen (ID,BelegstelleID,Jahr,Rasse,Buckfast,Anzahl,TöchterZuchtbuchNr,Zuechter,Z4A,LV4A,Nr4A,J4A,Zuchtmutter1,Abstammung1,Kommentar1,Rasse1) VALUES
(86, 85, 2011, 'Buckfast', 1, 10, '01-000-00109-2009', 'Jonas Musterimker', '01', '000', '0109', '2009', 'GR109(TR)', 'GR109(TR)=.09-GR22(TR)balB78(TR)', 'GR109(TR)=.09-GR22(TR)balB78(TR):. 08-GR51(TR)mrkB10(TR)=.07-GR1(PN)balB175(TR): .06-pure Gr.R.mountain', 'B'),
(87, 85, 2012, 'Buckfast', 1, 10, '01-000-00072-2010', 'Jonas Musterimker', '01', '000', '0072', '2010', 'B72(TR)', 'B72(TR)=10-B68(TR)balB135(TR):08-B82(TR)balB110(TR)', 'B72(TR)=10-B68(TR)balB135(TR):08-B82(TR)balB110(TR):07-B2(TR)balB175(TR)', 'B');
INSERT INTO ZuchtBelegstelle (ID,Rasse,Name,BelegLV,BelegstellenNr,Code,Kurz,Betreiber1,Betreiber2,Paartyp,Buckfast,EWK,MWK,Gebirge) VALUES
(88, 'Carnica', 'Gebirgsbelegstelle Torfhaus', '6', '14', '6-14', 'Carnica-03', 'LAVES', 'Bieneninstitut Celle', 3, 0, 1, 0, 1);
INSERT INTO ZuchtDrohnen (ID,BelegstelleID,Jahr,Rasse,Anzahl,TöchterZuchtbuchNr,Zuechter,Z4A,LV4A,Nr4A,J4A,Linie) VALUES
(89, 88, 2011, 'Carnica', 12, '06-042-01233-2007', 'Karl-Heinz Beispiel', '42', '06', '1233', '2007', 'C-03');
INSERT INTO ZuchtZuechterKurz (ID,Name,ZüchterNummer,ZuechterKurz,Landesverband,LandesverbandNr,Buckfast) VALUES
(90, 'Karl-Heinz Beispiel', '42', NULL, 'LV Hannover', '06', 0),
(91, 'Jonas Musterimker', '01', 'TR', 'Landesverband Niedersächsischer Buckfastimker e.V.', '00', 1);
INSERT INTO Pflanzen (ID,Pflanze,LatName,Blühmonate,Pollen,Nektar) VALUES
(92, 'Löwenzahn', 'Taraxacum officinale', '4-5', 3, 4),
(93, 'Sommerraps', 'Brassica napus', '5-6', 4, 4),
(94, 'Winterraps', 'Brassica napus', '5-6', 4, 4),
(95, 'Apfel', 'Malus domestica', '3-5', 4, 4),
(96, 'Kirsche', 'Cherry', '4-5', 4, 4),
(97, 'Weissdorn', 'Hawthorn', '5-6', 2, 2),
(98, 'Linden', 'Tilia sp.', '6-7', 3, 4),
(99, 'Robinie', 'Robinia pseudacacia', '6-7', 4, 2),
(100, 'Heidekraut (Besenheide)', 'Calluna vulgaris', '8-9', 3, 4),
(101, 'Faulbaum', 'Rhamnus frangula', '5-7', 3, 2);
INSERT INTO ZuchtLandesverbaende (ID,Landesverband,LandesverbandNr,Buckfast) VALUES
(102, 'Landesverbände der Buckfastimker ', '00', 1),
(103, 'Landesverband Badischer Imker e.V. ', '01', 0),
(104, 'Landesverband Bayrischer Imker e.V. ', '02', 0),
(105, 'Imkerverband Berlin e.V. ', '03', 0),
(106, 'Landesverband Brandenburgischer Imker e.V. ', '04', 0),
(107, 'Imkerverband Hamburg e.V. ', '05', 0),
(108, 'Landesverband Hannoverscher Imker e.V. ', '06', 0),
(109, 'Landesverband Hessischer Imker e.V. ', '07', 0),
(110, 'Landesverband der Imker  Mecklenburg Vorpommern e.V.', '08', 0),
(111, 'Imkerverband Nassau e.V. ', '09', 0),
(112, 'Imkerverband Rheinland-Pfalz e.V. ', '10', 0),
(113, 'Imkerverband Rheinland e.V. ', '11', 0),
(114, 'Landesverband Saarländischer Imker e.V. ', '12', 0),
(115, 'Landesverband Sächsischer Imker e.V. ', '13', 0),
(116, 'Imkerverband Sachsen-Anhalt e.V. ', '14', 0),
(117, 'Landesverband Schleswig-Holsteinischer  und Hamburger Imker e.V.', '15', 0),
(118, 'Landesverband Thüringer Imker e.V. ', '16', 0),
(119, 'Landesverband der Imker Weser-Ems e.V. ', '17', 0),
(120, 'Landesverband Westfälischer und Lippischer Imker e.V.', '18', 0),
(121, 'Landesverband Würtembergischer Imker e.V. ', '19', 0),
(122, 'Landesverband Internationaler Bund der Sklenarbienenzüchter e.V.', '95', 0),
(123, 'ACA (Austrian Carnica Associatin) ', '99', 0);
INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES
(1, 'Sanftmut', 1, 0, '?'),
(2, 'Schwarmneigung', 1, 0, '?'),
(3, 'Volksstaerke', 1, 0, '?'),
(4, 'Belagert', 1, 0, '?'),
(5, 'WabenBrut', 1, 0, '?'),
(6, 'Wabensitz', 1, 0, '?'),
(7, 'Wabenbau', 1, 0, '?'),
(8, 'Wabenstetigkeit', 1, 0, '?'),
(9, 'Wirrbau', 1, 0, '?'),
(10, 'VitalitätBienen', 1, 0, '?'),
(11, 'VitalitätBrut', 1, 0, '?'),
(12, 'Winterfestigkeit', 1, 0, '?'),
(13, 'Frühjahrsentwicklung', 1, 0, '?'),
(14, 'Fruchtbarkeit', 1, 0, '?'),
(15, 'Pollen', 1, 0, '?'),
(16, 'Propolis', 1, 0, '?'),
(17, 'Wachs', 1, 0, '?'),
(18, 'Varroa', 1, 0, '?'),
(19, 'Honigernte', 1, 0, '?');
INSERT INTO Pruefgruppen (ID,Pruefgruppe,Beschreibung) VALUES
(1, 'Test-1', 'Check-Group-1');
INSERT INTO Zuchtparameter (ID,Bezeichnung,Tage,Vorzeichen) VALUES
(1, 'Pflegevolk bilden', 1, '-'),
(2, 'Umlarven', 0, '+'),
(3, 'Annahmekontrolle', 1, '+'),
(4, 'Umhängen', 5, '+'),
(5, 'Käfigen 6 Tage', 6, '+'),
(6, 'Käfigen 12 Tage', 10, '+'),
(7, 'Schlupf', 12, '+'),
(8, 'Völkchen bilden', 11, '+'),
(9, 'Zur Belegstelle', 13, '+'),
(10, 'Von Belegstelle', 27, '+');

CREATE TABLE SprachMenuItems (ID INTEGER PRIMARY KEY, Name TEXT COLLATE NOCASE, German TEXT COLLATE NOCASE, English TEXT COLLATE NOCASE, Spanish TEXT COLLATE NOCASE, French TEXT COLLATE NOCASE, Italian TEXT COLLATE NOCASE, Danmark TEXT COLLATE NOCASE, MyLanguage TEXT COLLATE NOCASE);
CREATE TABLE SprachBegriffe (ID INTEGER PRIMARY KEY, Name TEXT COLLATE NOCASE, German TEXT COLLATE NOCASE, English TEXT COLLATE NOCASE, Spanish TEXT COLLATE NOCASE, French TEXT COLLATE NOCASE, Italian TEXT COLLATE NOCASE, Danmark TEXT COLLATE NOCASE, MyLanguage TEXT COLLATE NOCASE);
CREATE TABLE SprachMessages (ID INTEGER PRIMARY KEY, Name TEXT COLLATE NOCASE, German TEXT COLLATE NOCASE, English TEXT COLLATE NOCASE, Spanish TEXT COLLATE NOCASE, French TEXT COLLATE NOCASE, Italian TEXT COLLATE NOCASE, Danmark TEXT COLLATE NOCASE, MyLanguage TEXT COLLATE NOCASE);
-- LANGUAGE ROWS
-- Seed rows for the language tables: one row for every key the code asks for through
-- GetMenuCaption / GetTerm / GetMessage, plus the keys that Neue_Einträge_in_Sprachdateien_abfragen
-- inserts (modSubModule.vb), with the texts of that sub. MyLanguage = German.
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (1,'mnuabfuellung','Abfüllung','Bottling',NULL,NULL,NULL,NULL,'Abfüllung');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (2,'mnuadressen','Adressen','Addresses',NULL,NULL,NULL,NULL,'Adressen');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (3,'mnuallgemein','Allgemein','General',NULL,NULL,NULL,NULL,'Allgemein');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (4,'mnuartikel','Artikel','Articles',NULL,NULL,NULL,NULL,'Artikel');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (5,'mnuartikelgruppen','Artikelgruppen','Article groups',NULL,NULL,NULL,NULL,'Artikelgruppen');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (6,'mnuaufträge','Aufträge','Orders',NULL,NULL,NULL,NULL,'Aufträge');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (7,'mnubeginnjahr','Beginnjahr ändern','Change starting year',NULL,NULL,NULL,NULL,'Beginnjahr ändern');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (8,'mnubelegstelle','Belegstellen','Mating stations',NULL,NULL,NULL,NULL,'Belegstellen');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (9,'mnubestandsbuch','Bestandsbuch','Stock register',NULL,NULL,NULL,NULL,'Bestandsbuch');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (10,'mnubestellen','Bestellen','Order',NULL,NULL,NULL,NULL,'Bestellen');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (11,'mnubienenvölker','Bienenvölker','Bee colonies',NULL,NULL,NULL,NULL,'Bienenvölker');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (12,'mnubluehzeiten','Blühkalender','Flowering calendar',NULL,NULL,NULL,NULL,'Blühkalender');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (13,'mnudatenbank','Datenbank','Database',NULL,NULL,NULL,NULL,'Datenbank');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (14,'mnudesign','Design','Design',NULL,NULL,NULL,NULL,'Design');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (15,'mnueinstellung','Einstellungen','Settings',NULL,NULL,NULL,NULL,'Einstellungen');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (16,'mnuexit','Beenden','Exit',NULL,NULL,NULL,NULL,'Beenden');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (17,'mnuextra','Extras','Extras',NULL,NULL,NULL,NULL,'Extras');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (18,'mnufahrzeuge','Fahrzeuge','Vehicles',NULL,NULL,NULL,NULL,'Fahrzeuge');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (19,'mnufutter','Fütterung','Feeding',NULL,NULL,NULL,NULL,'Fütterung');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (20,'mnugeschäftsjahr','Geschäftsjahr','Business year',NULL,NULL,NULL,NULL,'Geschäftsjahr');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (21,'mnugewichte','Gewichte','Weights',NULL,NULL,NULL,NULL,'Gewichte');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (22,'mnugewinn','Gewinnermittlung','Profit calculation',NULL,NULL,NULL,NULL,'Gewinnermittlung');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (23,'mnuHistorie','Historie','History',NULL,NULL,NULL,NULL,'Historie');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (24,'mnuhistorienverwaltung','Historienverwaltung','History settings',NULL,NULL,NULL,NULL,'Historienverwaltung');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (25,'mnuhonig','Honigernte','Honey harvest',NULL,NULL,NULL,NULL,'Honigernte');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (26,'mnuinventar','Inventar','Inventory',NULL,NULL,NULL,NULL,'Inventar');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (27,'mnukasse','Kasse','Cash book',NULL,NULL,NULL,NULL,'Kasse');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (28,'mnukasseneuepos','Kasse - Neue Buchung','Cash book - New entry',NULL,NULL,NULL,NULL,'Kasse - Neue Buchung');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (29,'mnukassenkonten','Kassenkonten','Cash accounts',NULL,NULL,NULL,NULL,'Kassenkonten');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (30,'mnukonten','Konten','Accounts',NULL,NULL,NULL,NULL,'Konten');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (31,'mnukrankheit','Krankheiten','Diseases',NULL,NULL,NULL,NULL,'Krankheiten');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (32,'mnukrankheiten','Krankheiten','Diseases',NULL,NULL,NULL,NULL,'Krankheiten');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (33,'mnukrankheitsarten','Krankheitsarten','Types of disease',NULL,NULL,NULL,NULL,'Krankheitsarten');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (34,'mnumeinbienenjahr','Mein Bienenjahr','My bee year',NULL,NULL,NULL,NULL,'Mein Bienenjahr');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (35,'mnumyadress','Meine Daten','My data',NULL,NULL,NULL,NULL,'Meine Daten');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (36,'mnuorderseite1','Bestellung Seite 1','Order page 1',NULL,NULL,NULL,NULL,'Bestellung Seite 1');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (37,'mnuorderseite2','Bestellung Seite 2','Order page 2',NULL,NULL,NULL,NULL,'Bestellung Seite 2');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (38,'mnuregister','Registrieren','Register',NULL,NULL,NULL,NULL,'Registrieren');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (39,'mnuregistrieren','Registrierung','Registration',NULL,NULL,NULL,NULL,'Registrierung');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (40,'mnuschleuderung','Schleuderung','Honey extraction',NULL,NULL,NULL,NULL,'Schleuderung');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (41,'mnustandbesuch','Standbesuch','Apiary visit',NULL,NULL,NULL,NULL,'Standbesuch');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (42,'mnustandverwaltung','Bienenstände','Apiaries',NULL,NULL,NULL,NULL,'Bienenstände');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (43,'mnustockkarten','Stockkarten','Hive cards',NULL,NULL,NULL,NULL,'Stockkarten');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (44,'mnusystem','System','System',NULL,NULL,NULL,NULL,'System');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (45,'mnutermine','Termine','Appointments',NULL,NULL,NULL,NULL,'Termine');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (46,'mnuterminevolk','Termine Volk','Colony appointments',NULL,NULL,NULL,NULL,'Termine Volk');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (47,'mnuTextbausteine','Textbausteine','Text blocks',NULL,NULL,NULL,NULL,'Textbausteine');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (48,'mnuverwaltung','Verwaltung','Administration',NULL,NULL,NULL,NULL,'Verwaltung');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (49,'mnuvölkerführung','Völkerführung','Colony management',NULL,NULL,NULL,NULL,'Völkerführung');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (50,'mnuwetter','Wetter','Weather',NULL,NULL,NULL,NULL,'Wetter');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (51,'mnuzucht','Zucht','Breeding',NULL,NULL,NULL,NULL,'Zucht');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (52,'mnuzuchtbesamungsbuch','Besamungsbuch','Insemination book',NULL,NULL,NULL,NULL,'Besamungsbuch');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (53,'mnuzuchtbetriebsbuch','Zuchtbetriebsbuch','Breeding operation book',NULL,NULL,NULL,NULL,'Zuchtbetriebsbuch');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (54,'mnuzuchtbuch','Zuchtbuch','Breeding book',NULL,NULL,NULL,NULL,'Zuchtbuch');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (55,'mnuzuchtbucheingabe','Zuchtbuch-Eingabe','Breeding book entry',NULL,NULL,NULL,NULL,'Zuchtbuch-Eingabe');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (56,'mnuzuchtparameter','Zuchtparameter','Breeding parameters',NULL,NULL,NULL,NULL,'Zuchtparameter');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (57,'mnuzuchtserien','Zuchtserien','Breeding series',NULL,NULL,NULL,NULL,'Zuchtserien');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (701,'mnuzuchtvoelker','Königin','Queen',NULL,NULL,NULL,NULL,'Königin');
INSERT INTO SprachMenuItems (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (702,'mnustammbaum','Stammbaum','Pedigree',NULL,NULL,NULL,NULL,'Stammbaum');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (1,'abfuellung','Honigabfüllung','Honey bottling',NULL,NULL,NULL,NULL,'Honigabfüllung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (2,'Abgang','Abgang','Leaving',NULL,NULL,NULL,NULL,'Abgang');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (3,'abgangsmenge','Abgangsmenge','Outgoing quantity',NULL,NULL,NULL,NULL,'Abgangsmenge');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (4,'abgefuellt','abgefüllt','bottled',NULL,NULL,NULL,NULL,'abgefüllt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (5,'Ablaufdatum','Ablaufdatum','expiration date',NULL,NULL,NULL,NULL,'Ablaufdatum');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (6,'Ableger','Ableger','Nucleus',NULL,NULL,NULL,NULL,'Ableger');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (7,'abschreibungsplan','Abschreibungsplan','Depreciation schedule',NULL,NULL,NULL,NULL,'Abschreibungsplan');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (8,'abstammnung','Abstammung','Pedigree',NULL,NULL,NULL,NULL,'Abstammung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (9,'abstammnungandere','Andere Abstammung','Other pedigree',NULL,NULL,NULL,NULL,'Andere Abstammung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (10,'abstammnungbuckfast','Buckfast-Abstammung','Buckfast pedigree',NULL,NULL,NULL,NULL,'Buckfast-Abstammung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (11,'abstammnungd','Abstammung Drohnen','Pedigree drones',NULL,NULL,NULL,NULL,'Abstammung Drohnen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (12,'abstammnungm','Abstammung Mutter','Pedigree mother',NULL,NULL,NULL,NULL,'Abstammung Mutter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (13,'achtung','Achtung','Attention',NULL,NULL,NULL,NULL,'Achtung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (14,'adresse1','Adresse','Address',NULL,NULL,NULL,NULL,'Adresse');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (15,'adresse2','Adresse 2','Address 2',NULL,NULL,NULL,NULL,'Adresse 2');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (16,'adressesuchen','Adresse suchen','Search address',NULL,NULL,NULL,NULL,'Adresse suchen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (17,'afa','AfA','Depreciation',NULL,NULL,NULL,NULL,'AfA');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (18,'afadegressiv','Degressiv','Declining balance',NULL,NULL,NULL,NULL,'Degressiv');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (19,'AfaJahr','AfA-Jahr','Depreciation year',NULL,NULL,NULL,NULL,'AfA-Jahr');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (20,'afalinear','Linear','Straight-line',NULL,NULL,NULL,NULL,'Linear');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (21,'alle','Alle','All',NULL,NULL,NULL,NULL,'Alle');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (22,'allevoelker','alle Völker','all colonies',NULL,NULL,NULL,NULL,'alle Völker');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (23,'andere','Andere','Other',NULL,NULL,NULL,NULL,'Andere');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (24,'anfahrt','Anfahrt','Approach',NULL,NULL,NULL,NULL,'Anfahrt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (25,'anfahrtpkw','Anfahrt mit PKW','Access by car',NULL,NULL,NULL,NULL,'Anfahrt mit PKW');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (26,'Anrede','Anrede','Salutation',NULL,NULL,NULL,NULL,'Anrede');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (27,'ansprechpartner','Ansprechpartner','Contact person',NULL,NULL,NULL,NULL,'Ansprechpartner');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (28,'anwender','Abfüller','Bottler',NULL,NULL,NULL,NULL,'Abfüller');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (29,'anzahl','Anzahl','Number',NULL,NULL,NULL,NULL,'Anzahl');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (30,'anzeigegross','Große Anzeige','Large display',NULL,NULL,NULL,NULL,'Große Anzeige');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (31,'anzeigeklein','Kleine Anzeige','Small display',NULL,NULL,NULL,NULL,'Kleine Anzeige');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (32,'anzeigeoption','Anzeigemodus','Display mode',NULL,NULL,NULL,NULL,'Anzeigemodus');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (33,'ap_altewaben schmelzen','Alte Waben schmelzen','Melt old combs',NULL,NULL,NULL,NULL,'Alte Waben schmelzen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (34,'ap_beutebauen','Beuten bauen','Build hives',NULL,NULL,NULL,NULL,'Beuten bauen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (35,'ap_beutenreparieren','Beuten reparieren','Repair hives',NULL,NULL,NULL,NULL,'Beuten reparieren');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (36,'ap_beutenstreichen','Beuten streichen','Paint hives',NULL,NULL,NULL,NULL,'Beuten streichen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (37,'ap_frühjahrsdurchsicht','Frühjahrsdurchsicht','Spring inspection',NULL,NULL,NULL,NULL,'Frühjahrsdurchsicht');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (38,'ap_futterkontrolle','Futterkontrolle','Feed check',NULL,NULL,NULL,NULL,'Futterkontrolle');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (39,'ap_fütterung','Fütterung','Feeding',NULL,NULL,NULL,NULL,'Fütterung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (40,'ap_gewichtskontrolle','Gewichtskontrolle','Weight check',NULL,NULL,NULL,NULL,'Gewichtskontrolle');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (41,'ap_honigabfüllen','Honig abfüllen','Bottle honey',NULL,NULL,NULL,NULL,'Honig abfüllen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (42,'ap_honigernte','Honigernte','Honey harvest',NULL,NULL,NULL,NULL,'Honigernte');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (43,'ap_kerzen herstellen','Kerzen herstellen','Make candles',NULL,NULL,NULL,NULL,'Kerzen herstellen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (44,'ap_kerzenformenherstellen','Kerzenformen herstellen','Make candle moulds',NULL,NULL,NULL,NULL,'Kerzenformen herstellen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (45,'ap_Mittelwände giessen','Mittelwände gießen','Cast foundation',NULL,NULL,NULL,NULL,'Mittelwände gießen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (46,'ap_rähmchenbauen','Rähmchen bauen','Build frames',NULL,NULL,NULL,NULL,'Rähmchen bauen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (47,'ap_rähmchendrahten','Rähmchen drahten','Wire frames',NULL,NULL,NULL,NULL,'Rähmchen drahten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (48,'ap_rähmchenreinigen','Rähmchen reinigen','Clean frames',NULL,NULL,NULL,NULL,'Rähmchen reinigen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (49,'ap_schleudern','Honig schleudern','Extract honey',NULL,NULL,NULL,NULL,'Honig schleudern');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (50,'ap_schwarmkontrolle','Schwarmkontrolle','Swarm check',NULL,NULL,NULL,NULL,'Schwarmkontrolle');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (51,'ap_varroakontrolle','Varroakontrolle','Varroa check',NULL,NULL,NULL,NULL,'Varroakontrolle');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (52,'ap_völkerkkontrolle','Völkerkontrolle','Colony check',NULL,NULL,NULL,NULL,'Völkerkontrolle');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (53,'ap_wachs reinigen','Wachs reinigen','Clean wax',NULL,NULL,NULL,NULL,'Wachs reinigen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (54,'ap_winterkontrolle','Winterkontrolle','Winter check',NULL,NULL,NULL,NULL,'Winterkontrolle');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (55,'App','App','App',NULL,NULL,NULL,NULL,'App');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (56,'apptext','Nur das App-Einlesemodul','Only the App-read-in module',NULL,NULL,NULL,NULL,'Nur das App-Einlesemodul');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (57,'apptextStore','Die App gibt es im Google-Play-Store','The app is available in the Google Play Store',NULL,NULL,NULL,NULL,'Die App gibt es im Google-Play-Store');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (58,'arbeitskosten','Arbeitskosten','Labour costs',NULL,NULL,NULL,NULL,'Arbeitskosten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (59,'arbeitsplan','Arbeitsplan','Work plan',NULL,NULL,NULL,NULL,'Arbeitsplan');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (60,'arbeitszeit','Arbeitszeit','Working time',NULL,NULL,NULL,NULL,'Arbeitszeit');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (61,'art','Art','Type',NULL,NULL,NULL,NULL,'Art');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (62,'artikel','Artikel','Article',NULL,NULL,NULL,NULL,'Artikel');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (63,'artikelbeschreibung','Artikelbeschreibung','Article description',NULL,NULL,NULL,NULL,'Artikelbeschreibung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (64,'artikelbezeichnung','Artikelbezeichnung','Article name',NULL,NULL,NULL,NULL,'Artikelbezeichnung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (65,'artikelgruppe','Artikelgruppe','Article group',NULL,NULL,NULL,NULL,'Artikelgruppe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (66,'artikelnummer','Artikelnummer','Article number',NULL,NULL,NULL,NULL,'Artikelnummer');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (67,'auftrag','Auftrag','Order',NULL,NULL,NULL,NULL,'Auftrag');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (68,'auftragsbestaetigung','Auftragsbestätigung','Order confirmation',NULL,NULL,NULL,NULL,'Auftragsbestätigung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (69,'auftragsmodul','Auftragsmodul','Order module',NULL,NULL,NULL,NULL,'Auftragsmodul');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (70,'auftragsnummer','Auftragsnummer','Order number',NULL,NULL,NULL,NULL,'Auftragsnummer');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (71,'auftragsposition','Auftragsposition','Order item',NULL,NULL,NULL,NULL,'Auftragsposition');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (72,'ausgabe','Ausgabe','Expense',NULL,NULL,NULL,NULL,'Ausgabe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (73,'ausgabebetrag','Ausgabebetrag','Expense amount',NULL,NULL,NULL,NULL,'Ausgabebetrag');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (74,'automatisch','Automatisch','Automatic',NULL,NULL,NULL,NULL,'Automatisch');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (75,'automatischpruefen','Automatisch prüfen','Check automatically',NULL,NULL,NULL,NULL,'Automatisch prüfen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (76,'Back','Zurück','Back',NULL,NULL,NULL,NULL,'Zurück');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (77,'Bank','Bank','Bank',NULL,NULL,NULL,NULL,'Bank');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (78,'Basismodul','Basismodul','Basic module',NULL,NULL,NULL,NULL,'Basismodul');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (79,'Baumbestand','Baumbestand','Trees',NULL,NULL,NULL,NULL,'Baumbestand');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (80,'Beginn','Beginn','Start',NULL,NULL,NULL,NULL,'Beginn');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (81,'beginnjahr','Beginnjahr ändern','Change starting year',NULL,NULL,NULL,NULL,'Beginnjahr ändern');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (82,'beginnkilometer','Kilometerstand Beginn','Starting mileage',NULL,NULL,NULL,NULL,'Kilometerstand Beginn');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (83,'behandlungsart','Behandlungsart','Type of treatment',NULL,NULL,NULL,NULL,'Behandlungsart');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (84,'behandlungskosten','Behandlungskosten','Treatment costs',NULL,NULL,NULL,NULL,'Behandlungskosten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (85,'belagert','Belagerte Waben','Occupied combs',NULL,NULL,NULL,NULL,'Belagerte Waben');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (86,'Beleg','Beleg','Receipt',NULL,NULL,NULL,NULL,'Beleg');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (87,'belegdatum','Belegdatum','Receipt date',NULL,NULL,NULL,NULL,'Belegdatum');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (88,'belegstelle','Belegstelle','Mating station',NULL,NULL,NULL,NULL,'Belegstelle');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (89,'belegstellekurz','Belegstelle kurz','Mating station short',NULL,NULL,NULL,NULL,'Belegstelle kurz');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (90,'belegstellekuz','Belegstelle-Kürzel','Mating station code',NULL,NULL,NULL,NULL,'Belegstelle-Kürzel');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (91,'belegstellennr','Belegstellen-Nr.','Mating station no.',NULL,NULL,NULL,NULL,'Belegstellen-Nr.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (92,'bemerkung','Bemerkung','Remark',NULL,NULL,NULL,NULL,'Bemerkung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (93,'bereitsvorhanden','ist bereits vorhanden','already exists',NULL,NULL,NULL,NULL,'ist bereits vorhanden');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (94,'besamung','Besamung','Insemination',NULL,NULL,NULL,NULL,'Besamung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (95,'beschreibung','Beschreibung','Description',NULL,NULL,NULL,NULL,'Beschreibung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (96,'bestellbestaetigung','Bestellbestätigung','Order Confirmation',NULL,NULL,NULL,NULL,'Bestellbestätigung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (97,'bestellnr','Bestell-Nr.','Order no.',NULL,NULL,NULL,NULL,'Bestell-Nr.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (98,'bestätigen','Bestätigen','Confirm',NULL,NULL,NULL,NULL,'Bestätigen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (99,'Bestäubungsprämie','Bestäubungsprämie je Volk','Pollination fee per colony',NULL,NULL,NULL,NULL,'Bestäubungsprämie je Volk');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (100,'betreiber','Betreiber','Operator',NULL,NULL,NULL,NULL,'Betreiber');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (101,'beurteilung','Beurteilung','Assessment',NULL,NULL,NULL,NULL,'Beurteilung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (102,'beutenfarbe','Beutenfarbe','Hive colour',NULL,NULL,NULL,NULL,'Beutenfarbe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (103,'beutenkennung','Beutenkennung','Hive ID',NULL,NULL,NULL,NULL,'Beutenkennung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (104,'beutentyp','Beutentyp','Hive type',NULL,NULL,NULL,NULL,'Beutentyp');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (105,'bevorzugtedarstellung','Bevorzugte Darstellung: Standard','Preferred display: standard',NULL,NULL,NULL,NULL,'Bevorzugte Darstellung: Standard');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (106,'bevorzugtedarstellungbucki','Bevorzugte Darstellung: Buckfast','Preferred display: Buckfast',NULL,NULL,NULL,NULL,'Bevorzugte Darstellung: Buckfast');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (107,'Bezeichnung','Bezeichnung','Description',NULL,NULL,NULL,NULL,'Bezeichnung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (108,'BIC','BIC','BIC',NULL,NULL,NULL,NULL,'BIC');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (109,'bienenbeute','Volk','Colony',NULL,NULL,NULL,NULL,'Volk');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (110,'bienenbeuteaendern','Beute ändern','Change hive',NULL,NULL,NULL,NULL,'Beute ändern');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (111,'Bieneninspektor','Bieneninspektor','Beeinspektor',NULL,NULL,NULL,NULL,'Bieneninspektor');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (112,'bienenstand','Bienenstand','Apiary',NULL,NULL,NULL,NULL,'Bienenstand');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (113,'bienenvolk','Bienenvolk','Bee colony',NULL,NULL,NULL,NULL,'Bienenvolk');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (114,'bienenvölker','Bienenvölker','Bee colonies',NULL,NULL,NULL,NULL,'Bienenvölker');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (115,'bildpfad','Bildpfad','Image path',NULL,NULL,NULL,NULL,'Bildpfad');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (116,'bio','Bio','Organic',NULL,NULL,NULL,NULL,'Bio');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (117,'bis','bis','to',NULL,NULL,NULL,NULL,'bis');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (118,'Blumenbestand','Blumenbestand','Flowers',NULL,NULL,NULL,NULL,'Blumenbestand');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (119,'Blz','BLZ','Bank code',NULL,NULL,NULL,NULL,'BLZ');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (120,'Breitengrad','Breitengrad','Degree of latitude',NULL,NULL,NULL,NULL,'Breitengrad');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (121,'brut','Brut','Brood',NULL,NULL,NULL,NULL,'Brut');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (122,'brutwabe','Brutwabe','Brood comb',NULL,NULL,NULL,NULL,'Brutwabe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (123,'btneinweiseln','Königin aus dem Zuchtbuch einweiseln','Introduce queen from breeding book',NULL,NULL,NULL,NULL,'Königin aus dem Zuchtbuch einweiseln');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (124,'btnfremdeeinweiseln','Fremde Königin einweiseln','Introduce other queen',NULL,NULL,NULL,NULL,'Fremde Königin einweiseln');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (125,'buchen','Buchen','Post',NULL,NULL,NULL,NULL,'Buchen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (126,'buchungsbeleg','Buchungsbeleg','Posting receipt',NULL,NULL,NULL,NULL,'Buchungsbeleg');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (127,'buchungstext','Buchungstext','Posting text',NULL,NULL,NULL,NULL,'Buchungstext');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (128,'buckfast','Buckfast','Buckfast',NULL,NULL,NULL,NULL,'Buckfast');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (129,'change','Ändern','Change',NULL,NULL,NULL,NULL,'Ändern');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (130,'charge','Charge','Batch',NULL,NULL,NULL,NULL,'Charge');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (131,'code','Code','Code',NULL,NULL,NULL,NULL,'Code');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (132,'datenallgemein','Allgemeine Daten','General data',NULL,NULL,NULL,NULL,'Allgemeine Daten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (133,'datenbank','Datenbank','Database',NULL,NULL,NULL,NULL,'Datenbank');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (134,'datenbankok','Die Datenbank wurde gesichert.','The database has been backed up.',NULL,NULL,NULL,NULL,'Die Datenbank wurde gesichert.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (135,'datenbankpfadsichern','Datenbankpfad speichern','Save database path',NULL,NULL,NULL,NULL,'Datenbankpfad speichern');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (136,'datenbanksichern','Datenbank sichern','Back up database',NULL,NULL,NULL,NULL,'Datenbank sichern');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (137,'datenbanksicherntipp','Datenbank in den Sicherungspfad sichern','Back up the database to the backup path',NULL,NULL,NULL,NULL,'Datenbank in den Sicherungspfad sichern');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (138,'datensatzloeschen','Datensatz löschen ?','Delete record ?',NULL,NULL,NULL,NULL,'Datensatz löschen ?');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (139,'datensätze','Datensätze','Records',NULL,NULL,NULL,NULL,'Datensätze');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (140,'datenuebernahme','Daten übernehmen','Take over data',NULL,NULL,NULL,NULL,'Daten übernehmen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (141,'datum','Datum','Date',NULL,NULL,NULL,NULL,'Datum');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (142,'datumgeliefert','Lieferdatum','Delivery date',NULL,NULL,NULL,NULL,'Lieferdatum');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (143,'datumgeplant','Geplantes Lieferdatum','Planned delivery date',NULL,NULL,NULL,NULL,'Geplantes Lieferdatum');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (144,'delete','Löschen','Delete',NULL,NULL,NULL,NULL,'Löschen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (145,'derzeitigesbeginnjahr','Derzeitiges Beginnjahr','Current starting year',NULL,NULL,NULL,NULL,'Derzeitiges Beginnjahr');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (146,'diff','Differenz','Difference',NULL,NULL,NULL,NULL,'Differenz');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (147,'Document','Document','Document',NULL,NULL,NULL,NULL,'Document');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (148,'drohnen','Drohnen','Drones',NULL,NULL,NULL,NULL,'Drohnen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (149,'drohnenbrut','Drohnenbrut','Drone brood',NULL,NULL,NULL,NULL,'Drohnenbrut');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (150,'drohnenvolk','Drohnenvolk','Drone colony',NULL,NULL,NULL,NULL,'Drohnenvolk');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (151,'drohnenwabe','Drohnenwabe','Drones comb',NULL,NULL,NULL,NULL,'Drohnenwabe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (152,'druckoption','Druckoptionen','Print options',NULL,NULL,NULL,NULL,'Druckoptionen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (153,'durchschnitt','Durchschnitt','Average',NULL,NULL,NULL,NULL,'Durchschnitt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (154,'durchsicht','Durchsicht','Inspection',NULL,NULL,NULL,NULL,'Durchsicht');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (155,'e-mail','E-Mail','E-mail',NULL,NULL,NULL,NULL,'E-Mail');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (156,'eier','Eier/Stifte','Eggs',NULL,NULL,NULL,NULL,'Eier/Stifte');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (157,'eigenverwendung','Eigenverwendung','Own use',NULL,NULL,NULL,NULL,'Eigenverwendung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (158,'eilage','Eiablage','Egg laying',NULL,NULL,NULL,NULL,'Eiablage');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (159,'eingabeerforderlich','Eingabe erforderlich','Input required',NULL,NULL,NULL,NULL,'Eingabe erforderlich');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (160,'einkaufspreis','Einkaufspreis','Purchase price',NULL,NULL,NULL,NULL,'Einkaufspreis');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (161,'Einnahme','Einnahme','Income',NULL,NULL,NULL,NULL,'Einnahme');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (162,'einnahmeausgabe','Einnahme/Ausgabe','Income/Expense',NULL,NULL,NULL,NULL,'Einnahme/Ausgabe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (163,'einnahmebetrag','Einnahmebetrag','Income amount',NULL,NULL,NULL,NULL,'Einnahmebetrag');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (164,'elementblatt','Blatttag','Leaf day',NULL,NULL,NULL,NULL,'Blatttag');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (165,'elementbluete','Blütentag','Flower day',NULL,NULL,NULL,NULL,'Blütentag');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (166,'elementfrucht','Fruchttag','Fruit day',NULL,NULL,NULL,NULL,'Fruchttag');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (167,'elementwurzel','Wurzeltag','Root day',NULL,NULL,NULL,NULL,'Wurzeltag');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (168,'endsumme','Endsumme','Grand total',NULL,NULL,NULL,NULL,'Endsumme');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (169,'entfernung','Entfernung','Distance',NULL,NULL,NULL,NULL,'Entfernung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (170,'ereignis','Ereignis','Event',NULL,NULL,NULL,NULL,'Ereignis');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (171,'erledigt','Erledigt','Done',NULL,NULL,NULL,NULL,'Erledigt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (172,'ErsteEilage','Erste Eiablage','First egg laying',NULL,NULL,NULL,NULL,'Erste Eiablage');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (173,'erstellen','Erstellen','Create',NULL,NULL,NULL,NULL,'Erstellen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (174,'Erstkontakt','Erstkontakt','First contact',NULL,NULL,NULL,NULL,'Erstkontakt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (175,'erstzulassung','Erstzulassung','First registration',NULL,NULL,NULL,NULL,'Erstzulassung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (176,'etikett','Etikett','Label',NULL,NULL,NULL,NULL,'Etikett');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (177,'ewk','EWK','Single-comb box',NULL,NULL,NULL,NULL,'EWK');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (178,'ewkgebuehr','Gebühr EWK','Fee single-comb box',NULL,NULL,NULL,NULL,'Gebühr EWK');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (179,'excel','Excel','Excel',NULL,NULL,NULL,NULL,'Excel');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (180,'exit','Beenden','Exit',NULL,NULL,NULL,NULL,'Beenden');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (181,'Export','Export','Export',NULL,NULL,NULL,NULL,'Export');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (182,'fahrtkosten','Fahrtkosten','Travel costs',NULL,NULL,NULL,NULL,'Fahrtkosten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (183,'fahrzeug','Fahrzeug','Vehicle',NULL,NULL,NULL,NULL,'Fahrzeug');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (184,'fahrzeugkennzeichen','Kennzeichen','Licence plate',NULL,NULL,NULL,NULL,'Kennzeichen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (185,'fahrzeugtyp','Fahrzeugtyp','Vehicle type',NULL,NULL,NULL,NULL,'Fahrzeugtyp');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (186,'farbe','Farbe','Colour',NULL,NULL,NULL,NULL,'Farbe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (187,'farbeblau','Blau','Blue',NULL,NULL,NULL,NULL,'Blau');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (188,'farbeGelb','Gelb','Yellow',NULL,NULL,NULL,NULL,'Gelb');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (189,'farbeGrün','Grün','Green',NULL,NULL,NULL,NULL,'Grün');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (190,'farbeohne','Ohne','None',NULL,NULL,NULL,NULL,'Ohne');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (191,'farbeRot','Rot','Red',NULL,NULL,NULL,NULL,'Rot');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (192,'farbeWeiss','Weiß','White',NULL,NULL,NULL,NULL,'Weiß');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (193,'fax','Fax','Fax',NULL,NULL,NULL,NULL,'Fax');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (194,'fertigprodukt','Fertigprodukt','Finished product',NULL,NULL,NULL,NULL,'Fertigprodukt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (195,'fest','Fest','Solid',NULL,NULL,NULL,NULL,'Fest');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (196,'festesfutter','Festes Futter','Solid feed',NULL,NULL,NULL,NULL,'Festes Futter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (197,'first','Anfang','First',NULL,NULL,NULL,NULL,'Anfang');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (198,'flurbezeichnung','Flurbezeichnung','corridor designation',NULL,NULL,NULL,NULL,'Flurbezeichnung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (199,'flüssig','Flüssig','Liquid',NULL,NULL,NULL,NULL,'Flüssig');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (200,'flüssigfutter','Flüssigfutter','Liquid feed',NULL,NULL,NULL,NULL,'Flüssigfutter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (201,'fruchtbarkeit','Fruchtbarkeit','Fertility',NULL,NULL,NULL,NULL,'Fruchtbarkeit');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (202,'frühjahrsentwicklung','Frühjahrsentwicklung','Spring development',NULL,NULL,NULL,NULL,'Frühjahrsentwicklung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (203,'fuerdenstand','Für den Stand','For the apiary',NULL,NULL,NULL,NULL,'Für den Stand');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (204,'futter','Futter','Feed',NULL,NULL,NULL,NULL,'Futter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (205,'futtergaben','Futtergaben','Feedings',NULL,NULL,NULL,NULL,'Futtergaben');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (206,'futtermenge','Futtermenge','Feed quantity',NULL,NULL,NULL,NULL,'Futtermenge');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (207,'futtersorte','Futtersorte','Type of feed',NULL,NULL,NULL,NULL,'Futtersorte');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (208,'futtervvorrat','Futtervorrat','Feed stores',NULL,NULL,NULL,NULL,'Futtervorrat');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (209,'gebirgsb','Gebirgsbelegstelle','Mountain mating station',NULL,NULL,NULL,NULL,'Gebirgsbelegstelle');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (210,'gebuehr','Gebühr','Fee',NULL,NULL,NULL,NULL,'Gebühr');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (211,'Geburtsdatum','Geburtsdatum','Date of birth',NULL,NULL,NULL,NULL,'Geburtsdatum');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (212,'gekauft','Gekauft','Bought',NULL,NULL,NULL,NULL,'Gekauft');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (213,'gekauftbei','Gekauft bei','Bought from',NULL,NULL,NULL,NULL,'Gekauft bei');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (214,'gekoert','Gekört','Licensed',NULL,NULL,NULL,NULL,'Gekört');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (215,'gelaende','Gelände','Terrain',NULL,NULL,NULL,NULL,'Gelände');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (216,'gesamtkosten','Gesamtkosten','Total costs',NULL,NULL,NULL,NULL,'Gesamtkosten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (217,'Gesamtpreis','Gesamtpreis','Total price',NULL,NULL,NULL,NULL,'Gesamtpreis');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (218,'Gewicht','Gewicht','Weight',NULL,NULL,NULL,NULL,'Gewicht');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (219,'gewichtsbegriffe','Gewichtsangaben, z.B. kg, g','Weight units, e.g. kg, g',NULL,NULL,NULL,NULL,'Gewichtsangaben, z.B. kg, g');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (220,'gr_futter','Futter','Feed',NULL,NULL,NULL,NULL,'Futter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (221,'gr_honigbehaelter','Honigbehälter','Honey containers',NULL,NULL,NULL,NULL,'Honigbehälter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (222,'gr_honigsorten','Honigsorten','Honey types',NULL,NULL,NULL,NULL,'Honigsorten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (223,'gross','Groß','Large',NULL,NULL,NULL,NULL,'Groß');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (224,'Grund','Grund','Reason',NULL,NULL,NULL,NULL,'Grund');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (225,'gruppen','Gruppen','Groups',NULL,NULL,NULL,NULL,'Gruppen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (226,'halter','Halter','Owner',NULL,NULL,NULL,NULL,'Halter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (227,'help','Hilfe','Help',NULL,NULL,NULL,NULL,'Hilfe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (228,'Herkunft','Herkunft','Origin',NULL,NULL,NULL,NULL,'Herkunft');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (229,'hersteller','Hersteller','Manufacturer',NULL,NULL,NULL,NULL,'Hersteller');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (230,'herstellkosten','Herstellkosten','Production costs',NULL,NULL,NULL,NULL,'Herstellkosten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (231,'hinweis','Hinweis','Note',NULL,NULL,NULL,NULL,'Hinweis');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (232,'historie','Historie','History',NULL,NULL,NULL,NULL,'Historie');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (233,'honig','Honig','Honey',NULL,NULL,NULL,NULL,'Honig');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (234,'honigernte','Honigernte','Honey harvest',NULL,NULL,NULL,NULL,'Honigernte');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (235,'honigerntefrüh','Ernte früh (bis 15.6.)','Early harvest (until 15.6.)',NULL,NULL,NULL,NULL,'Ernte früh (bis 15.6.)');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (236,'honigerntegesamt','Ernte gesamt','Total harvest',NULL,NULL,NULL,NULL,'Ernte gesamt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (237,'honigerntesommer','Ernte Sommer (15.6.-15.8.)','Summer harvest (15.6.-15.8.)',NULL,NULL,NULL,NULL,'Ernte Sommer (15.6.-15.8.)');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (238,'honigerntespät','Ernte spät (ab 16.8.)','Late harvest (from 16.8.)',NULL,NULL,NULL,NULL,'Ernte spät (ab 16.8.)');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (239,'honigschleudern','Honig schleudern','Extract honey',NULL,NULL,NULL,NULL,'Honig schleudern');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (240,'honigsorte','Honigsorte','Honey type',NULL,NULL,NULL,NULL,'Honigsorte');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (241,'honigwabe','Honigwabe','Honey comb',NULL,NULL,NULL,NULL,'Honigwabe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (242,'hubraum','Hubraum','Engine capacity',NULL,NULL,NULL,NULL,'Hubraum');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (243,'IBAN','IBAN','IBAN',NULL,NULL,NULL,NULL,'IBAN');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (244,'Imkernummer','Imkernummer','Beekeepers number',NULL,NULL,NULL,NULL,'Imkernummer');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (245,'Import','Import','Import',NULL,NULL,NULL,NULL,'Import');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (246,'inselb','Inselbelegstelle','Island mating station',NULL,NULL,NULL,NULL,'Inselbelegstelle');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (247,'instrumentalbesamtez','werden instrumentell besamt','are instrumentally inseminated',NULL,NULL,NULL,NULL,'werden instrumentell besamt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (248,'internet','Internet','Internet',NULL,NULL,NULL,NULL,'Internet');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (249,'Internetok','Internetverbindung vorhanden','Internet connection available',NULL,NULL,NULL,NULL,'Internetverbindung vorhanden');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (250,'ja','Ja','Yes',NULL,NULL,NULL,NULL,'Ja');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (251,'jahr','Jahr','Year',NULL,NULL,NULL,NULL,'Jahr');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (252,'kalenderjahr','Kalenderjahr','calendar year',NULL,NULL,NULL,NULL,'Kalenderjahr');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (253,'kauf','Kauf','Buy',NULL,NULL,NULL,NULL,'Kauf');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (254,'kaufdatum','Kaufdatum','Purchase date',NULL,NULL,NULL,NULL,'Kaufdatum');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (255,'Kaufpreis','Kaufpreis','Purchase price',NULL,NULL,NULL,NULL,'Kaufpreis');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (256,'keineabfuellung','Keine Abfüllung vorhanden','No bottling available',NULL,NULL,NULL,NULL,'Keine Abfüllung vorhanden');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (257,'keinedaten','Keine Daten','No data',NULL,NULL,NULL,NULL,'Keine Daten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (258,'keinegültigeemail','Keine gültige E-Mail-Adresse','No valid e-mail address',NULL,NULL,NULL,NULL,'Keine gültige E-Mail-Adresse');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (259,'keingültigeZahl','Keine gültige Zahl','Not a valid number',NULL,NULL,NULL,NULL,'Keine gültige Zahl');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (260,'Kennung','Kennung','ID',NULL,NULL,NULL,NULL,'Kennung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (261,'kennzeichnung','Kennzeichnung','Marking',NULL,NULL,NULL,NULL,'Kennzeichnung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (262,'kilometeranzeige','Kilometerstand','Mileage',NULL,NULL,NULL,NULL,'Kilometerstand');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (263,'klein','Klein','Small',NULL,NULL,NULL,NULL,'Klein');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (264,'kleinunternehmer','Kleinunternehmer (ohne MwSt.)','Small business (no VAT)',NULL,NULL,NULL,NULL,'Kleinunternehmer (ohne MwSt.)');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (265,'km','km','km',NULL,NULL,NULL,NULL,'km');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (266,'kmpreis','Preis je km','Price per km',NULL,NULL,NULL,NULL,'Preis je km');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (267,'kontakt','Kontakt','Contact',NULL,NULL,NULL,NULL,'Kontakt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (268,'kontenplan','Kontenplan','Chart of accounts',NULL,NULL,NULL,NULL,'Kontenplan');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (269,'konto','Konto','Account',NULL,NULL,NULL,NULL,'Konto');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (270,'kontoart','Kontoart','Account type',NULL,NULL,NULL,NULL,'Kontoart');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (271,'kontobezeichnung','Kontobezeichnung','Account name',NULL,NULL,NULL,NULL,'Kontobezeichnung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (272,'Kontoinhaber','Kontoinhaber','Account holder',NULL,NULL,NULL,NULL,'Kontoinhaber');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (273,'kontonr','Konto-Nr.','Account no.',NULL,NULL,NULL,NULL,'Konto-Nr.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (274,'Koordinaten','Koordinaten','coordinates',NULL,NULL,NULL,NULL,'Koordinaten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (275,'kopieren','kopieren','copy',NULL,NULL,NULL,NULL,'kopieren');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (276,'kosten','Kosten','Costs',NULL,NULL,NULL,NULL,'Kosten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (277,'kosteneinheit','Kosten je Einheit','Cost per unit',NULL,NULL,NULL,NULL,'Kosten je Einheit');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (278,'kraftstoff','Kraftstoff','Fuel',NULL,NULL,NULL,NULL,'Kraftstoff');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (279,'krankheit','Krankheit','Disease',NULL,NULL,NULL,NULL,'Krankheit');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (280,'krankheitsarten','Krankheitsarten','Types of disease',NULL,NULL,NULL,NULL,'Krankheitsarten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (281,'krankheitsbehandlung','Krankheitsbehandlung','Disease treatment',NULL,NULL,NULL,NULL,'Krankheitsbehandlung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (282,'Kunde','Kunde','Customer',NULL,NULL,NULL,NULL,'Kunde');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (283,'kundennr','Kunden-Nr.','Customer no.',NULL,NULL,NULL,NULL,'Kunden-Nr.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (284,'kurz','Kurz','Short',NULL,NULL,NULL,NULL,'Kurz');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (285,'kurzbez','Kurzbezeichnung','Short name',NULL,NULL,NULL,NULL,'Kurzbezeichnung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (286,'kurzeingabe','Kurzeingabe','Quick entry',NULL,NULL,NULL,NULL,'Kurzeingabe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (287,'kw','kW','kW',NULL,NULL,NULL,NULL,'kW');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (288,'königin','Königin','Queen',NULL,NULL,NULL,NULL,'Königin');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (289,'königinnen','Königinnen','Queens',NULL,NULL,NULL,NULL,'Königinnen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (290,'königintausch','Königin getauscht','Queen replaced',NULL,NULL,NULL,NULL,'Königin getauscht');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (291,'königintauschen','Königin tauschen','Replace queen',NULL,NULL,NULL,NULL,'Königin tauschen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (292,'königinverwenden','Königin verwenden','Use queen',NULL,NULL,NULL,NULL,'Königin verwenden');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (293,'königinwechsel','Königinwechsel','Queen change',NULL,NULL,NULL,NULL,'Königinwechsel');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (294,'königinzellen','Weiselzellen','Queen cells',NULL,NULL,NULL,NULL,'Weiselzellen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (295,'körung','Körung','Licensing',NULL,NULL,NULL,NULL,'Körung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (296,'lagerbewegung','Lagerbewegung','Stock movement',NULL,NULL,NULL,NULL,'Lagerbewegung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (297,'lagermenge','Lagermenge','Stock quantity',NULL,NULL,NULL,NULL,'Lagermenge');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (298,'land','Land','Country',NULL,NULL,NULL,NULL,'Land');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (299,'landb','Landbelegstelle','Land mating station',NULL,NULL,NULL,NULL,'Landbelegstelle');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (300,'Landesverband','Landesverband','State association',NULL,NULL,NULL,NULL,'Landesverband');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (301,'landesverbandk','Landesverband kurz','State association short',NULL,NULL,NULL,NULL,'Landesverband kurz');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (302,'landesverbandno','Landesverband-Nr.','State association no.',NULL,NULL,NULL,NULL,'Landesverband-Nr.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (303,'landhöhe','Landhöhe','Country height',NULL,NULL,NULL,NULL,'Landhöhe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (304,'Last','Ende','Last',NULL,NULL,NULL,NULL,'Ende');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (305,'leerwabe','Leerwabe','Empty comb',NULL,NULL,NULL,NULL,'Leerwabe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (306,'lieferant','Lieferant','Supplier',NULL,NULL,NULL,NULL,'Lieferant');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (307,'lieferanten','Lieferanten','Suppliers',NULL,NULL,NULL,NULL,'Lieferanten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (308,'lieferschein','Lieferschein','Delivery note',NULL,NULL,NULL,NULL,'Lieferschein');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (309,'listendarstellung','Listendarstellung','List view',NULL,NULL,NULL,NULL,'Listendarstellung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (310,'liter','Liter','Litres',NULL,NULL,NULL,NULL,'Liter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (311,'LizenzKey','Lizenz-Key','License key',NULL,NULL,NULL,NULL,'Lizenz-Key');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (312,'logo','Logo','Logo',NULL,NULL,NULL,NULL,'Logo');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (313,'loos','Los-Nr.','Lot no.',NULL,NULL,NULL,NULL,'Los-Nr.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (314,'Längengrad','Längengrad','Degree of longitude',NULL,NULL,NULL,NULL,'Längengrad');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (315,'mailsenden','E-Mail senden','Send e-mail',NULL,NULL,NULL,NULL,'E-Mail senden');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (316,'me','ME','Unit',NULL,NULL,NULL,NULL,'ME');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (317,'medikament','Medikament','Medication',NULL,NULL,NULL,NULL,'Medikament');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (318,'medikamentdrucken','Medikamente drucken','Print medications',NULL,NULL,NULL,NULL,'Medikamente drucken');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (319,'medikamentnneu','Neues Medikament anlegen','Add new medication',NULL,NULL,NULL,NULL,'Neues Medikament anlegen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (320,'medkikamentlöschen','Medikament löschen','Delete medication',NULL,NULL,NULL,NULL,'Medikament löschen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (321,'mehrwabenkaestchengebuehr','Gebühr MWK','Fee multi-comb box',NULL,NULL,NULL,NULL,'Gebühr MWK');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (322,'Mehrwabenkästchen','Mehrwabenkästchen','Multi-comb box',NULL,NULL,NULL,NULL,'Mehrwabenkästchen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (323,'meinlogo','Mein Logo','My logo',NULL,NULL,NULL,NULL,'Mein Logo');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (324,'meje','Kosten je ME','Cost per unit',NULL,NULL,NULL,NULL,'Kosten je ME');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (325,'menge','Menge','Quantity',NULL,NULL,NULL,NULL,'Menge');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (326,'mengeab','Menge ab','Quantity out',NULL,NULL,NULL,NULL,'Menge ab');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (327,'mengeinkg','Menge in kg','Quantity in kg',NULL,NULL,NULL,NULL,'Menge in kg');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (328,'mengenbegriffe','Mengenangaben, z.B. Stück, Glas','Quantity units, e.g. piece, jar',NULL,NULL,NULL,NULL,'Mengenangaben, z.B. Stück, Glas');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (329,'mengeneinheit','Mengeneinheit','Unit of quantity',NULL,NULL,NULL,NULL,'Mengeneinheit');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (330,'mengeneinheitEH','Menge je Einheit','Quantity per unit',NULL,NULL,NULL,NULL,'Menge je Einheit');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (331,'mengeneinheitPR','Menge je Preis','Quantity per price',NULL,NULL,NULL,NULL,'Menge je Preis');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (332,'mengestck','Menge (Stück)','Quantity (pieces)',NULL,NULL,NULL,NULL,'Menge (Stück)');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (333,'mengezu','Menge zu','Quantity in',NULL,NULL,NULL,NULL,'Menge zu');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (334,'mittelwand','Mittelwand','Centerpanel',NULL,NULL,NULL,NULL,'Mittelwand');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (335,'mutter','Mutter','Mother',NULL,NULL,NULL,NULL,'Mutter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (336,'mwst','MwSt.','VAT',NULL,NULL,NULL,NULL,'MwSt.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (337,'mwstbetrag','MwSt.-Betrag','VAT amount',NULL,NULL,NULL,NULL,'MwSt.-Betrag');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (338,'nach','nach','to',NULL,NULL,NULL,NULL,'nach');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (339,'nachzuchteignung','Nachzuchteignung','Suitable for breeding',NULL,NULL,NULL,NULL,'Nachzuchteignung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (340,'name','Name','Name',NULL,NULL,NULL,NULL,'Name');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (341,'namebienenhalter','Name des Bienenhalters','Name of the beekeeper',NULL,NULL,NULL,NULL,'Name des Bienenhalters');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (342,'namedesanwender','Name des Anwenders','Name of the user',NULL,NULL,NULL,NULL,'Name des Anwenders');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (343,'nein','Nein','No',NULL,NULL,NULL,NULL,'Nein');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (344,'Nektar','Nektar','Nectar',NULL,NULL,NULL,NULL,'Nektar');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (345,'Nektarversorgung','Nektarversorgung','Nectar supply',NULL,NULL,NULL,NULL,'Nektarversorgung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (346,'Neu','Neu','New',NULL,NULL,NULL,NULL,'Neu');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (347,'neuesanfangsjahr','Bitte neues Anfangsjahr eingeben','Please enter the new starting year',NULL,NULL,NULL,NULL,'Bitte neues Anfangsjahr eingeben');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (348,'neuesjahr','Bitte neues Jahr eingeben','Please enter the new year',NULL,NULL,NULL,NULL,'Bitte neues Jahr eingeben');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (349,'neuesvolkangelegt','Neues Volk angelegt','New colony created',NULL,NULL,NULL,NULL,'Neues Volk angelegt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (350,'neueversion','Sie haben die neueste Version.','You have the latest version.',NULL,NULL,NULL,NULL,'Sie haben die neueste Version.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (351,'neueversionverfügbar','Neue Programmversion verfügbar !','New program version available !',NULL,NULL,NULL,NULL,'Neue Programmversion verfügbar !');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (352,'Next','Vor','Next',NULL,NULL,NULL,NULL,'Vor');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (353,'nichtzurueck','Dies kann nicht rückgängig gemacht werden !','This cannot be undone !',NULL,NULL,NULL,NULL,'Dies kann nicht rückgängig gemacht werden !');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (354,'nochversuche','Noch Versuche','Still trying',NULL,NULL,NULL,NULL,'Noch Versuche');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (355,'Nord','Nord','North',NULL,NULL,NULL,NULL,'Nord');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (356,'NordOst','Nordost','Northeast',NULL,NULL,NULL,NULL,'Nordost');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (357,'NordWest','Nordwest','Northwest',NULL,NULL,NULL,NULL,'Nordwest');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (358,'notiz','Notiz','Note',NULL,NULL,NULL,NULL,'Notiz');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (359,'nr','Nr.','No.',NULL,NULL,NULL,NULL,'Nr.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (360,'nrbis','Etikett bis Nr.','Label to no.',NULL,NULL,NULL,NULL,'Etikett bis Nr.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (361,'nrvon','Etikett von Nr.','Label from no.',NULL,NULL,NULL,NULL,'Etikett von Nr.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (362,'NutzungJahre','Nutzungsdauer in Jahren','Useful life in years',NULL,NULL,NULL,NULL,'Nutzungsdauer in Jahren');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (363,'oeffnungszeiten','Öffnungszeiten','Opening hours',NULL,NULL,NULL,NULL,'Öffnungszeiten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (364,'ok','OK','OK',NULL,NULL,NULL,NULL,'OK');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (365,'optionen','Einstellungen','Options',NULL,NULL,NULL,NULL,'Einstellungen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (366,'ort','Ort','Town',NULL,NULL,NULL,NULL,'Ort');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (367,'Ost','Ost','East',NULL,NULL,NULL,NULL,'Ost');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (368,'paarung','Paarung','Mating',NULL,NULL,NULL,NULL,'Paarung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (369,'paarungsart','Art der Paarung','Type of mating',NULL,NULL,NULL,NULL,'Art der Paarung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (370,'Pacht','Pacht','lease',NULL,NULL,NULL,NULL,'Pacht');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (371,'Pachtvertrag','Pachtvertrag','lease agreement',NULL,NULL,NULL,NULL,'Pachtvertrag');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (372,'Pfad','Pfad','Path',NULL,NULL,NULL,NULL,'Pfad');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (373,'Pflanze','Pflanze','Plant',NULL,NULL,NULL,NULL,'Pflanze');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (374,'pflanzen','Pflanzen','Plants',NULL,NULL,NULL,NULL,'Pflanzen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (375,'pflanzenbestand','Pflanzenbestand','Plant population',NULL,NULL,NULL,NULL,'Pflanzenbestand');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (376,'plz','PLZ','Postcode',NULL,NULL,NULL,NULL,'PLZ');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (377,'pollen','Pollen','Pollen',NULL,NULL,NULL,NULL,'Pollen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (378,'pollenmenge','Pollenmenge','Amount of pollen',NULL,NULL,NULL,NULL,'Pollenmenge');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (379,'Pollenversorgung','Pollenversorgung','Pollen supply',NULL,NULL,NULL,NULL,'Pollenversorgung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (380,'pollenwabe','Pollenwabe','Pollencomb',NULL,NULL,NULL,NULL,'Pollenwabe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (381,'pos','Pos.','Item',NULL,NULL,NULL,NULL,'Pos.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (382,'posleer','Leere Position','Empty position',NULL,NULL,NULL,NULL,'Leere Position');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (383,'preis','Preis','Price',NULL,NULL,NULL,NULL,'Preis');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (384,'preiseinheit','Preiseinheit','Price unit',NULL,NULL,NULL,NULL,'Preiseinheit');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (385,'preisje','Einzelpreis','Unit price',NULL,NULL,NULL,NULL,'Einzelpreis');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (386,'preisjemenge','Preis je Menge','Price per quantity',NULL,NULL,NULL,NULL,'Preis je Menge');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (387,'print','Drucken','Print',NULL,NULL,NULL,NULL,'Drucken');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (388,'printlist','Liste','List',NULL,NULL,NULL,NULL,'Liste');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (389,'printliste','Druckliste','Print list',NULL,NULL,NULL,NULL,'Druckliste');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (390,'prioritaet','Priorität','Priority',NULL,NULL,NULL,NULL,'Priorität');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (391,'privat','Privat','Private',NULL,NULL,NULL,NULL,'Privat');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (392,'programmversion','Programmversion','Program version',NULL,NULL,NULL,NULL,'Programmversion');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (393,'propolismenge','Propolismenge','Amount of propolis',NULL,NULL,NULL,NULL,'Propolismenge');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (394,'Proz','%','%',NULL,NULL,NULL,NULL,'%');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (395,'prozanteil','Anteil in %','Share in %',NULL,NULL,NULL,NULL,'Anteil in %');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (396,'pruefvolk','Prüfvolk','Test colony',NULL,NULL,NULL,NULL,'Prüfvolk');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (397,'qualitaet','Qualität','Quality',NULL,NULL,NULL,NULL,'Qualität');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (398,'qualität','Standqualität','Apiary quality',NULL,NULL,NULL,NULL,'Standqualität');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (399,'rasse','Rasse','Race',NULL,NULL,NULL,NULL,'Rasse');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (400,'Reaktivieren','reaktivieren','Reactivate',NULL,NULL,NULL,NULL,'reaktivieren');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (401,'rechnung','Rechnung','Invoice',NULL,NULL,NULL,NULL,'Rechnung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (402,'reduzierunginkassebuchen','Reduzierung in der Kasse buchen','Reduction in the cash book',NULL,NULL,NULL,NULL,'Reduzierung in der Kasse buchen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (403,'registrieren','Registrieren','Register',NULL,NULL,NULL,NULL,'Registrieren');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (404,'restbuchwert','Restbuchwert','Residual book value',NULL,NULL,NULL,NULL,'Restbuchwert');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (405,'Sanftmut','Sanftmut','Gentleness',NULL,NULL,NULL,NULL,'Sanftmut');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (406,'save','Speichern','Save',NULL,NULL,NULL,NULL,'Speichern');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (407,'schlupf','Schlupf','Hatching',NULL,NULL,NULL,NULL,'Schlupf');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (408,'schnitt','Schnitt','Average',NULL,NULL,NULL,NULL,'Schnitt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (409,'schutzzone','Schutzzone in km','Protection zone in km',NULL,NULL,NULL,NULL,'Schutzzone in km');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (410,'schwarm','Schwarm','Swarm',NULL,NULL,NULL,NULL,'Schwarm');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (411,'schwarmabgang','Schwarmabgang','Swarm departure',NULL,NULL,NULL,NULL,'Schwarmabgang');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (412,'Schwarmneigung','Schwarmneigung','Swarming tendency',NULL,NULL,NULL,NULL,'Schwarmneigung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (413,'serie','Serie','Series',NULL,NULL,NULL,NULL,'Serie');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (414,'serverversion','Version auf dem Server','Version on the server',NULL,NULL,NULL,NULL,'Version auf dem Server');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (415,'sicherungspfad','Sicherungspfad','Backup path',NULL,NULL,NULL,NULL,'Sicherungspfad');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (416,'sicherungspfadtipp','Bitte einen Sicherungspfad wählen','Please choose a backup path',NULL,NULL,NULL,NULL,'Bitte einen Sicherungspfad wählen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (417,'sonne','Sonnig','Sunny',NULL,NULL,NULL,NULL,'Sonnig');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (418,'sonstigekosten','Sonstige Kosten','Other costs',NULL,NULL,NULL,NULL,'Sonstige Kosten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (419,'sorte','Sorte','Type',NULL,NULL,NULL,NULL,'Sorte');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (420,'stand','Stand','Apiary',NULL,NULL,NULL,NULL,'Stand');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (421,'standbegattung','Standbegattung','Apiary mating',NULL,NULL,NULL,NULL,'Standbegattung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (422,'standwechsel','Standwechsel','Change of apiary',NULL,NULL,NULL,NULL,'Standwechsel');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (423,'status','Status','Status',NULL,NULL,NULL,NULL,'Status');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (424,'steuern','Steuern','Taxes',NULL,NULL,NULL,NULL,'Steuern');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (425,'Strasse','Straße','Street',NULL,NULL,NULL,NULL,'Straße');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (426,'summe','Summe','Total',NULL,NULL,NULL,NULL,'Summe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (427,'summeinkg','Summe in kg','Total in kg',NULL,NULL,NULL,NULL,'Summe in kg');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (428,'Süd','Süd','South',NULL,NULL,NULL,NULL,'Süd');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (429,'SüdOst','Südost','Southeast',NULL,NULL,NULL,NULL,'Südost');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (430,'SüdWest','Südwest','Southwest',NULL,NULL,NULL,NULL,'Südwest');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (431,'taetigkeit','Tätigkeit','Activity',NULL,NULL,NULL,NULL,'Tätigkeit');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (432,'tage','Tage','Days',NULL,NULL,NULL,NULL,'Tage');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (433,'telefax','Telefax','Fax',NULL,NULL,NULL,NULL,'Telefax');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (434,'Telefon','Telefon','Phone',NULL,NULL,NULL,NULL,'Telefon');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (435,'telefonmobil','Mobiltelefon','Mobile phone',NULL,NULL,NULL,NULL,'Mobiltelefon');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (436,'termin','Termin','Appointment',NULL,NULL,NULL,NULL,'Termin');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (437,'terminaktuell','Nur aktuelle Termine','Current appointments only',NULL,NULL,NULL,NULL,'Nur aktuelle Termine');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (438,'terminalle','Alle Termine','All appointments',NULL,NULL,NULL,NULL,'Alle Termine');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (439,'termine','Termine','Appointments',NULL,NULL,NULL,NULL,'Termine');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (440,'terminerledigt','Erledigte Termine','Completed appointments',NULL,NULL,NULL,NULL,'Erledigte Termine');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (441,'text_bottom','Text unten','Bottom text',NULL,NULL,NULL,NULL,'Text unten');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (442,'text_lieferung','Text Lieferung','Delivery text',NULL,NULL,NULL,NULL,'Text Lieferung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (443,'text_mwst','Text MwSt.','VAT text',NULL,NULL,NULL,NULL,'Text MwSt.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (444,'text_rabatt','Text Rabatt','Discount text',NULL,NULL,NULL,NULL,'Text Rabatt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (445,'text_skonto','Text Skonto','Cash discount text',NULL,NULL,NULL,NULL,'Text Skonto');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (446,'text_top','Text oben','Top text',NULL,NULL,NULL,NULL,'Text oben');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (447,'text_werbung','Text Werbung','Advertising text',NULL,NULL,NULL,NULL,'Text Werbung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (448,'textbausteine','Textbausteine','Text blocks',NULL,NULL,NULL,NULL,'Textbausteine');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (449,'Textdatei','Textdatei','Textfile',NULL,NULL,NULL,NULL,'Textdatei');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (450,'tierärztlicherbeleg','Tierärztlicher Beleg-Nr.','Veterinary receipt no.',NULL,NULL,NULL,NULL,'Tierärztlicher Beleg-Nr.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (451,'tippBack','Zum vorherigen Datensatz','Go to previous record',NULL,NULL,NULL,NULL,'Zum vorherigen Datensatz');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (452,'tippcancel','Löschen','Delete',NULL,NULL,NULL,NULL,'Löschen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (453,'tippEinstellungen','Einstellungen','Settings',NULL,NULL,NULL,NULL,'Einstellungen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (454,'tippExit','Fenster schließen','Close window',NULL,NULL,NULL,NULL,'Fenster schließen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (455,'tippFirst','Zum ersten Datensatz','Go to first record',NULL,NULL,NULL,NULL,'Zum ersten Datensatz');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (456,'tipphelp','Hilfe aufrufen','Open help',NULL,NULL,NULL,NULL,'Hilfe aufrufen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (457,'tippInfo','Info','Info',NULL,NULL,NULL,NULL,'Info');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (458,'tippInternet','Internetseite aufrufen','Open website',NULL,NULL,NULL,NULL,'Internetseite aufrufen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (459,'tippLast','Zum letzten Datensatz','Go to last record',NULL,NULL,NULL,NULL,'Zum letzten Datensatz');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (460,'tippNeu','Neuen Datensatz anlegen','Create new record',NULL,NULL,NULL,NULL,'Neuen Datensatz anlegen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (461,'tippNext','Zum nächsten Datensatz','Go to next record',NULL,NULL,NULL,NULL,'Zum nächsten Datensatz');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (462,'tippsave','Daten speichern','Save data',NULL,NULL,NULL,NULL,'Daten speichern');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (463,'Titel','Titel','Title',NULL,NULL,NULL,NULL,'Titel');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (464,'toechtervon','Töchter der Zuchtbuch-Nr.','Daughters of breeding book no.',NULL,NULL,NULL,NULL,'Töchter der Zuchtbuch-Nr.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (465,'tracht','Tracht','Forage',NULL,NULL,NULL,NULL,'Tracht');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (466,'trenngitter','Absperrgitter','Queen excluder',NULL,NULL,NULL,NULL,'Absperrgitter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (467,'Trennschied','Trennschied','Divider',NULL,NULL,NULL,NULL,'Trennschied');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (468,'tüv','TÜV','MOT',NULL,NULL,NULL,NULL,'TÜV');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (469,'uebergeben','Übergeben','Hand over',NULL,NULL,NULL,NULL,'Übergeben');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (470,'uebernehmen','Übernehmen','Apply',NULL,NULL,NULL,NULL,'Übernehmen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (471,'uebernehmendateb','Daten übernehmen','Take over data',NULL,NULL,NULL,NULL,'Daten übernehmen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (472,'ueberschreiben','Überschreiben ?','Overwrite ?',NULL,NULL,NULL,NULL,'Überschreiben ?');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (473,'uebersicht','Übersicht','Overview',NULL,NULL,NULL,NULL,'Übersicht');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (474,'uhrzeit','Uhrzeit','Time',NULL,NULL,NULL,NULL,'Uhrzeit');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (475,'uid','USt-IdNr.','VAT ID',NULL,NULL,NULL,NULL,'USt-IdNr.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (476,'unbegattetverkauftez','werden unbegattet verkauft','are sold unmated',NULL,NULL,NULL,NULL,'werden unbegattet verkauft');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (477,'unerledigt','Unerledigt','Open',NULL,NULL,NULL,NULL,'Unerledigt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (478,'update','Update','Update',NULL,NULL,NULL,NULL,'Update');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (479,'updateprogrammtipp','Programm-Update suchen','Check for program update',NULL,NULL,NULL,NULL,'Programm-Update suchen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (480,'user','Nutzer','User',NULL,NULL,NULL,NULL,'Nutzer');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (481,'varroa','Varroa','Varroa',NULL,NULL,NULL,NULL,'Varroa');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (482,'varroaanfangsbefall','Varroa-Anfangsbefall','Initial varroa infestation',NULL,NULL,NULL,NULL,'Varroa-Anfangsbefall');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (483,'varroabehandlung','Varroabehandlung','Varroa treatment',NULL,NULL,NULL,NULL,'Varroabehandlung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (484,'varroamenge','Varroabefall','Varroa infestation',NULL,NULL,NULL,NULL,'Varroabefall');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (485,'verbaende','Verbände','Associations',NULL,NULL,NULL,NULL,'Verbände');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (486,'verbleib','Verbleib','Whereabouts',NULL,NULL,NULL,NULL,'Verbleib');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (487,'Vereinen','Vereinen','Merge',NULL,NULL,NULL,NULL,'Vereinen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (488,'verkauf','Verkauf','Sale',NULL,NULL,NULL,NULL,'Verkauf');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (489,'verkaufspreis','Verkaufspreis','Sales price',NULL,NULL,NULL,NULL,'Verkaufspreis');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (490,'Verlust','Verlust','Loss',NULL,NULL,NULL,NULL,'Verlust');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (491,'verpaechter','Verpächter','Lessor',NULL,NULL,NULL,NULL,'Verpächter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (492,'versicherung','Versicherung','Insurance',NULL,NULL,NULL,NULL,'Versicherung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (493,'versionsaenderung','Versionen','Versions',NULL,NULL,NULL,NULL,'Versionen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (494,'versionvoll','Vollversion','Full version',NULL,NULL,NULL,NULL,'Vollversion');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (495,'verwenden','verwenden','use',NULL,NULL,NULL,NULL,'verwenden');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (496,'verwendung','Verwendung','Use',NULL,NULL,NULL,NULL,'Verwendung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (497,'veterinär','Veterinäramt','Veterinary office',NULL,NULL,NULL,NULL,'Veterinäramt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (498,'visualisierung','Völker grafisch anzeigen','Show colonies graphically',NULL,NULL,NULL,NULL,'Völker grafisch anzeigen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (499,'visuell','Grafik','Visual',NULL,NULL,NULL,NULL,'Grafik');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (500,'vitalitätbiee','Vitalität Bienen','Vitality bees',NULL,NULL,NULL,NULL,'Vitalität Bienen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (501,'vitalitätbrut','Vitalität Brut','Vitality brood',NULL,NULL,NULL,NULL,'Vitalität Brut');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (502,'voelkerangelegt','Völker angelegt','colonies created',NULL,NULL,NULL,NULL,'Völker angelegt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (503,'volksstaerke','Volksstärke','Colony strength',NULL,NULL,NULL,NULL,'Volksstärke');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (504,'von','von','from',NULL,NULL,NULL,NULL,'von');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (505,'vorbelegung','Voreinstellung','Default',NULL,NULL,NULL,NULL,'Voreinstellung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (506,'Vorname','Vorname','First name',NULL,NULL,NULL,NULL,'Vorname');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (507,'vorversion','Vorversion','Previous version',NULL,NULL,NULL,NULL,'Vorversion');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (508,'VölkerzahlMax','Maximale Völkerzahl','Maximum number of colonies',NULL,NULL,NULL,NULL,'Maximale Völkerzahl');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (509,'waben','Waben','Combs',NULL,NULL,NULL,NULL,'Waben');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (510,'wabenanzeige','Wabenanzeige','Comb display',NULL,NULL,NULL,NULL,'Wabenanzeige');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (511,'wabenbau','Wabenbau','Comb building',NULL,NULL,NULL,NULL,'Wabenbau');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (512,'wabenmass','Wabenmaß','Comb size',NULL,NULL,NULL,NULL,'Wabenmaß');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (513,'wabensitz','Wabensitz','Combs occupied',NULL,NULL,NULL,NULL,'Wabensitz');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (514,'wabenstetigkeit','Wabenstetigkeit','Comb steadiness',NULL,NULL,NULL,NULL,'Wabenstetigkeit');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (515,'wachsmenge','Wachsmenge','Amount of wax',NULL,NULL,NULL,NULL,'Wachsmenge');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (516,'wanderstand','Wanderstand','Migratory apiary',NULL,NULL,NULL,NULL,'Wanderstand');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (517,'wartezeit','Wartezeit in Tagen','Waiting period in days',NULL,NULL,NULL,NULL,'Wartezeit in Tagen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (518,'wasistneu','Was ist Neu ?','what is new ?',NULL,NULL,NULL,NULL,'Was ist Neu ?');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (519,'wasserentfernung','Entfernung zum Wasser','Distance to water',NULL,NULL,NULL,NULL,'Entfernung zum Wasser');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (520,'wassergehalt','Wassergehalt','Water content',NULL,NULL,NULL,NULL,'Wassergehalt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (521,'weiter','Weiter','Next',NULL,NULL,NULL,NULL,'Weiter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (522,'wert','Wert','Value',NULL,NULL,NULL,NULL,'Wert');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (523,'West','West','West',NULL,NULL,NULL,NULL,'West');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (524,'wettergewitter','Gewitter','Thunderstorm',NULL,NULL,NULL,NULL,'Gewitter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (525,'wetterleicht','Leicht bewölkt','Partly cloudy',NULL,NULL,NULL,NULL,'Leicht bewölkt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (526,'wetterleichterregen','Leichter Regen','Light rain',NULL,NULL,NULL,NULL,'Leichter Regen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (527,'wetterleichterschnee','Leichter Schnee','Light snow',NULL,NULL,NULL,NULL,'Leichter Schnee');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (528,'wetterstark','Stark bewölkt','Overcast',NULL,NULL,NULL,NULL,'Stark bewölkt');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (529,'wetterstarkerregen','Starker Regen','Heavy rain',NULL,NULL,NULL,NULL,'Starker Regen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (530,'wetterstarkerschnee','Starker Schnee','Heavy snow',NULL,NULL,NULL,NULL,'Starker Schnee');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (531,'wettersturm','Sturm','Storm',NULL,NULL,NULL,NULL,'Sturm');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (532,'Wichtung','Wichtung','Weighting',NULL,NULL,NULL,NULL,'Wichtung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (533,'Wichtungsfaktor','Wichtungsfaktor','Weighting factor',NULL,NULL,NULL,NULL,'Wichtungsfaktor');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (534,'windkein','Windstill','Calm',NULL,NULL,NULL,NULL,'Windstill');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (535,'windleicht','Leichter Wind','Light wind',NULL,NULL,NULL,NULL,'Leichter Wind');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (536,'windmäßig','Mäßiger Wind','Moderate wind',NULL,NULL,NULL,NULL,'Mäßiger Wind');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (537,'windorkan','Orkan','Hurricane',NULL,NULL,NULL,NULL,'Orkan');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (538,'windstark','Starker Wind','Strong wind',NULL,NULL,NULL,NULL,'Starker Wind');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (539,'windsturm','Sturm','Gale',NULL,NULL,NULL,NULL,'Sturm');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (540,'winterfest','Winterfestigkeit','Winter hardiness',NULL,NULL,NULL,NULL,'Winterfestigkeit');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (541,'Winterfestigkeit','Winterfestigkeit','Winter hardiness',NULL,NULL,NULL,NULL,'Winterfestigkeit');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (542,'wintergewicht','Einwinterungsgewicht','Wintering weight',NULL,NULL,NULL,NULL,'Einwinterungsgewicht');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (543,'wirrbau','Wirrbau','Brace comb',NULL,NULL,NULL,NULL,'Wirrbau');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (544,'wirtschaftsjahr','Wirtschaftsjahr','marketing year',NULL,NULL,NULL,NULL,'Wirtschaftsjahr');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (545,'wirtschaftsvolk','Wirtschaftsvolk','Production colony',NULL,NULL,NULL,NULL,'Wirtschaftsvolk');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (546,'zargen','Zargen','Boxes',NULL,NULL,NULL,NULL,'Zargen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (547,'zdumhaengen','Umhängen','Transfer cells',NULL,NULL,NULL,NULL,'Umhängen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (548,'zeichenfarbe','Zeichenfarbe','Marking colour',NULL,NULL,NULL,NULL,'Zeichenfarbe');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (549,'Zeichennummer','Zeichennummer','Marking number',NULL,NULL,NULL,NULL,'Zeichennummer');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (550,'zeitist','Zeit Ist','Actual time',NULL,NULL,NULL,NULL,'Zeit Ist');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (551,'zeitsoll','Zeit Soll','Planned time',NULL,NULL,NULL,NULL,'Zeit Soll');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (552,'Ziel','Ziel','Zarget',NULL,NULL,NULL,NULL,'Ziel');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (553,'Zielstand','Zielstand','Target apiary',NULL,NULL,NULL,NULL,'Zielstand');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (554,'zsannahmekontrolle','Annahmekontrolle','Acceptance check',NULL,NULL,NULL,NULL,'Annahmekontrolle');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (555,'zserfolgsmenge','Erfolgsmenge','Successful quantity',NULL,NULL,NULL,NULL,'Erfolgsmenge');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (556,'zserfolgsmenge%','Erfolg in %','Success in %',NULL,NULL,NULL,NULL,'Erfolg in %');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (557,'zsgf','Generationsfolge','Generation',NULL,NULL,NULL,NULL,'Generationsfolge');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (558,'zskaefigen12','Käfigen 12 Tage','Caging 12 days',NULL,NULL,NULL,NULL,'Käfigen 12 Tage');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (559,'zskaefigen6','Käfigen 6 Tage','Caging 6 days',NULL,NULL,NULL,NULL,'Käfigen 6 Tage');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (560,'zslinie','Linie','Line',NULL,NULL,NULL,NULL,'Linie');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (561,'zsmenge','Menge','Quantity',NULL,NULL,NULL,NULL,'Menge');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (562,'zsMutter','Mutter','Mother',NULL,NULL,NULL,NULL,'Mutter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (563,'zspflegevolk','Pflegevolk bilden','Set up cell builder',NULL,NULL,NULL,NULL,'Pflegevolk bilden');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (564,'zsschlupf','Schlupf','Hatching',NULL,NULL,NULL,NULL,'Schlupf');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (565,'zsserie','Zuchtserie','Breeding series',NULL,NULL,NULL,NULL,'Zuchtserie');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (566,'zsumlarven','Umlarven','Grafting',NULL,NULL,NULL,NULL,'Umlarven');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (567,'zsvoelckchen','Völkchen bilden','Set up mating nucs',NULL,NULL,NULL,NULL,'Völkchen bilden');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (568,'zsvonbelegstelle','Von Belegstelle','From mating station',NULL,NULL,NULL,NULL,'Von Belegstelle');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (569,'zszurbelegstelle','Zur Belegstelle','To mating station',NULL,NULL,NULL,NULL,'Zur Belegstelle');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (570,'zuchtbuch','Zuchtbuch','Breeding book',NULL,NULL,NULL,NULL,'Zuchtbuch');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (571,'zuchtbuchnummer','Zuchtbuchnummer','Breeding book number',NULL,NULL,NULL,NULL,'Zuchtbuchnummer');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (572,'zuchtJ2A','Jahr (2a)','Year (2a)',NULL,NULL,NULL,NULL,'Jahr (2a)');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (573,'zuchtJ4A','Jahr (4a)','Year (4a)',NULL,NULL,NULL,NULL,'Jahr (4a)');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (574,'zuchtkönigin','Zuchtmutter','Breeder queen',NULL,NULL,NULL,NULL,'Zuchtmutter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (575,'zuchtLV2A','LV (2a)','SA (2a)',NULL,NULL,NULL,NULL,'LV (2a)');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (576,'zuchtLV4A','LV (4a)','SA (4a)',NULL,NULL,NULL,NULL,'LV (4a)');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (577,'zuchtmodul','Zuchtmodul','Breeding module',NULL,NULL,NULL,NULL,'Zuchtmodul');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (578,'zuchtNr2A','Nr. (2a)','No. (2a)',NULL,NULL,NULL,NULL,'Nr. (2a)');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (579,'zuchtNr4A','Nr. (4a)','No. (4a)',NULL,NULL,NULL,NULL,'Nr. (4a)');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (580,'zuchtrichtung','Zuchtrichtung','Breeding goal',NULL,NULL,NULL,NULL,'Zuchtrichtung');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (581,'zuchtserie','Zuchtserie','Breeding series',NULL,NULL,NULL,NULL,'Zuchtserie');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (582,'zuchtvolk','Zuchtvolk','Breeding colony',NULL,NULL,NULL,NULL,'Zuchtvolk');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (583,'zuchtwert','Zuchtwert','Breeding value',NULL,NULL,NULL,NULL,'Zuchtwert');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (584,'zuchtZ2A','Züchter (2a)','Breeder (2a)',NULL,NULL,NULL,NULL,'Züchter (2a)');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (585,'zuchtZ4A','Züchter (4a)','Breeder (4a)',NULL,NULL,NULL,NULL,'Züchter (4a)');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (586,'zuechter','Züchter','Breeder',NULL,NULL,NULL,NULL,'Züchter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (587,'zuechter ','Züchter','Breeder',NULL,NULL,NULL,NULL,'Züchter');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (588,'zuechterkurz','Züchterkürzel','Breeder code',NULL,NULL,NULL,NULL,'Züchterkürzel');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (589,'zuechternummer','Züchternummer','Breeder number',NULL,NULL,NULL,NULL,'Züchternummer');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (590,'zuenu','Zü.-Nr.','Br. no.',NULL,NULL,NULL,NULL,'Zü.-Nr.');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (591,'Zugang','Zugang','Receipt',NULL,NULL,NULL,NULL,'Zugang');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (592,'zugangsmenge','Zugangsmenge','Incoming quantity',NULL,NULL,NULL,NULL,'Zugangsmenge');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (593,'zumpreis','zum Preis von','at the price of',NULL,NULL,NULL,NULL,'zum Preis von');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (594,'zuruecksetzen','Zurücksetzen','Reset',NULL,NULL,NULL,NULL,'Zurücksetzen');
INSERT INTO SprachBegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (595,'Zusatz','Zusatz','Addition',NULL,NULL,NULL,NULL,'Zusatz');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('wiederholung','Wiederholung (Tage)','Repeat (days)','Wiederholung (Tage)');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('latname','Lateinischer Name','Latin name','Lateinischer Name');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('blühmonate','Blühmonate (z.B. 3-5)','Flowering months (e.g. 3-5)','Blühmonate (z.B. 3-5)');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (1,'adresseeinlesen','Adresse aus den Adressen übernehmen','Take address from the address list',NULL,NULL,NULL,NULL,'Adresse aus den Adressen übernehmen');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (2,'fehler','Fehler beim Kopieren der Datenbank !','Error while copying the database !',NULL,NULL,NULL,NULL,'Fehler beim Kopieren der Datenbank !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (3,'mgfehlendedaten','Bitte einen Betrag eingeben !','Please enter an amount !',NULL,NULL,NULL,NULL,'Bitte einen Betrag eingeben !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (4,'msg3tage','Nach Zahlungseingang erhalten Sie den Freischalt-Key innerhalb von 3 Tagen.','After receipt of payment you will get the activation key within 3 days.',NULL,NULL,NULL,NULL,'Nach Zahlungseingang erhalten Sie den Freischalt-Key innerhalb von 3 Tagen.');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (5,'msgalsstandard','Diese Einstellung als Standard-Voreinstellung benutzen !','Use this setting as the default Default !',NULL,NULL,NULL,NULL,'Diese Einstellung als Standard-Voreinstellung benutzen !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (6,'msgauswahldoppelklick','Auswahl mit Doppelklick übernehmen','Double-click to select',NULL,NULL,NULL,NULL,'Auswahl mit Doppelklick übernehmen');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (7,'msgautomatischesupdate','Die automatische Update-Prüfung ist nicht möglich.','The automatic update check is not possible.',NULL,NULL,NULL,NULL,'Die automatische Update-Prüfung ist nicht möglich.');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (8,'msgbacksavedatabase','Gesicherte Datenbank zurückkopieren ! ','Backed up database copy back !',NULL,NULL,NULL,NULL,'Gesicherte Datenbank zurückkopieren ! ');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (9,'msgbehandlungverteilen','Varroabehandlung auf alle Völker verteilen','Spread the varroa treatment over all colonies',NULL,NULL,NULL,NULL,'Varroabehandlung auf alle Völker verteilen');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (10,'msgbereitsvorhanden','ist bereits vorhanden !','already exists !',NULL,NULL,NULL,NULL,'ist bereits vorhanden !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (11,'msgbestaetigen','Bitte bestätigen','Please confirm',NULL,NULL,NULL,NULL,'Bitte bestätigen');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (12,'msgbestellungabgebrochen','Bestellung abgebrochen','Order cancelled',NULL,NULL,NULL,NULL,'Bestellung abgebrochen');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (13,'msgbestellungversandt','Vielen Dank, Ihre Bestellung wurde versandt.','Thank you, your order has been sent.',NULL,NULL,NULL,NULL,'Vielen Dank, Ihre Bestellung wurde versandt.');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (14,'msgbeutentypgeaendert','Beutentyp geändert : ','Hive type changed : ',NULL,NULL,NULL,NULL,'Beutentyp geändert : ');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (15,'msgbezeichnung','Bitte eine Bezeichnung eingeben !','Please enter a description !',NULL,NULL,NULL,NULL,'Bitte eine Bezeichnung eingeben !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (16,'msgdanke','Vielen Dank für Ihren Auftrag !','Thank you for your order !',NULL,NULL,NULL,NULL,'Vielen Dank für Ihren Auftrag !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (17,'msgdatengehenverloren','Alle Daten gehen dabei verloren !' || char(10) || 'Wirklich fortfahren ?','All data will be lost !' || char(10) || 'Do you really want to continue ?',NULL,NULL,NULL,NULL,'Alle Daten gehen dabei verloren !' || char(10) || 'Wirklich fortfahren ?');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (18,'msgdownloadready','Das Update wurde heruntergeladen.','The update has been downloaded.',NULL,NULL,NULL,NULL,'Das Update wurde heruntergeladen.');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (19,'msgdrohnenvolk','Dieses Volk als Drohnenvolk kennzeichnen ?','Mark this colony as drone colony ?',NULL,NULL,NULL,NULL,'Dieses Volk als Drohnenvolk kennzeichnen ?');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (20,'msgError','Fehlerhafte Eingabe','Invalid input',NULL,NULL,NULL,NULL,'Fehlerhafte Eingabe');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (21,'msgerrorsave','Fehler beim Speichern','Error while saving',NULL,NULL,NULL,NULL,'Fehler beim Speichern');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (22,'msgfutterverteilen','Futter auf alle Völker verteilen','Spread the feed over all colonies',NULL,NULL,NULL,NULL,'Futter auf alle Völker verteilen');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (23,'msgimzuchtbuch','Königinnen im Zuchtbuch','Queens in the breeding book',NULL,NULL,NULL,NULL,'Königinnen im Zuchtbuch');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (24,'msgkeinekö','Im Zuchtbuch ist keine Königin vorhanden.','There is no queen in the breeding book.',NULL,NULL,NULL,NULL,'Im Zuchtbuch ist keine Königin vorhanden.');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (25,'msgkeininternet','Keine Internetverbindung !','No internet connection !',NULL,NULL,NULL,NULL,'Keine Internetverbindung !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (26,'msgkeybymail','Freischalt-Key per E-Mail','Activation key by e-mail',NULL,NULL,NULL,NULL,'Freischalt-Key per E-Mail');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (27,'msgkeybymailandcd','Freischalt-Key per E-Mail und CD per Post','Activation key by e-mail and CD by post',NULL,NULL,NULL,NULL,'Freischalt-Key per E-Mail und CD per Post');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (28,'msgkeynotok','Der Lizenz-Key ist ungültig !','The license key is not valid !',NULL,NULL,NULL,NULL,'Der Lizenz-Key ist ungültig !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (29,'msgkeyok','Der Lizenz-Key ist gültig.' || char(10) || 'Vielen Dank für Ihre Registrierung !','The license key is valid.' || char(10) || 'Thank you for registering !',NULL,NULL,NULL,NULL,'Der Lizenz-Key ist gültig.' || char(10) || 'Vielen Dank für Ihre Registrierung !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (30,'msgkeywirdgeprueft','Der Key der Vorversion wird geprüft','The key of the previous version will be checked',NULL,NULL,NULL,NULL,'Der Key der Vorversion wird geprüft');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (31,'msgkontoart','Bitte eine Kontoart eingeben !','Please enter an account type !',NULL,NULL,NULL,NULL,'Bitte eine Kontoart eingeben !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (32,'msgkontodaten','Die Kontodaten für die Überweisung stehen in der Bestätigungs-E-Mail.','The bank details for the transfer are in the confirmation e-mail.',NULL,NULL,NULL,NULL,'Die Kontodaten für die Überweisung stehen in der Bestätigungs-E-Mail.');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (33,'msgkontowaehlen','Bitte ein Konto wählen !','Please select an account !',NULL,NULL,NULL,NULL,'Bitte ein Konto wählen !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (34,'msgleereposition','Leere Position','Empty position',NULL,NULL,NULL,NULL,'Leere Position');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (35,'msglizenzgebuehr','Bitte überweisen Sie die Lizenzgebühr auf folgendes Konto :','Please transfer the license fee to the following account :',NULL,NULL,NULL,NULL,'Bitte überweisen Sie die Lizenzgebühr auf folgendes Konto :');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (36,'msglogo','Eigenes Logo für den Ausdruck wählen','Choose your own logo for printing',NULL,NULL,NULL,NULL,'Eigenes Logo für den Ausdruck wählen');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (37,'msgmailerfolgreich','Die E-Mail wurde erfolgreich versandt.','The e-mail was sent successfully.',NULL,NULL,NULL,NULL,'Die E-Mail wurde erfolgreich versandt.');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (38,'msgnameeingeben','Bitte einen Namen eingeben !','Please enter a name !',NULL,NULL,NULL,NULL,'Bitte einen Namen eingeben !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (39,'msgneuerkontakt','Bei Fragen nehmen Sie bitte Kontakt mit uns auf.','If you have any questions, please contact us.',NULL,NULL,NULL,NULL,'Bei Fragen nehmen Sie bitte Kontakt mit uns auf.');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (40,'msgneuesvolk','Bitte die fehlenden Angaben eingeben !','Please enter the missing data !',NULL,NULL,NULL,NULL,'Bitte die fehlenden Angaben eingeben !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (41,'msgneuevölker','Neue Völker auf diesem Stand anlegen','Create new colonies at this apiary',NULL,NULL,NULL,NULL,'Neue Völker auf diesem Stand anlegen');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (42,'msgnichtloeschen','Diese Artikelgruppe kann nicht gelöscht werden !','This article group cannot be deleted !',NULL,NULL,NULL,NULL,'Diese Artikelgruppe kann nicht gelöscht werden !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (43,'msgnutzerlizenzpruefen','Lizenz-Key und Meine Adressdaten müssen übereinstimmen !','license-key and My Adress must be matching !',NULL,NULL,NULL,NULL,'Lizenz-Key und Meine Adressdaten müssen übereinstimmen !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (44,'msgorder','Hiermit bestelle ich die Imkereiverwaltung 3.0','I hereby order Imkereiverwaltung 3.0',NULL,NULL,NULL,NULL,'Hiermit bestelle ich die Imkereiverwaltung 3.0');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (45,'msgposistionwaehlen','Bitte zuerst eine Position auswählen !','Please select a position first !',NULL,NULL,NULL,NULL,'Bitte zuerst eine Position auswählen !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (46,'msgpositioncancel','Position löschen','Delete position',NULL,NULL,NULL,NULL,'Position löschen');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (47,'msgprintbypost','Ausdrucken für Postversand','Print for sending by post',NULL,NULL,NULL,NULL,'Ausdrucken für Postversand');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (48,'msgpruefen','Dieses Volk als Prüfvolk kennzeichnen ?','Mark this colony as test colony ?',NULL,NULL,NULL,NULL,'Dieses Volk als Prüfvolk kennzeichnen ?');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (49,'msgrassewaehlen','Bitte eine Rasse wählen !','Please select a race !',NULL,NULL,NULL,NULL,'Bitte eine Rasse wählen !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (50,'msgrechtswirksam','Mit Absenden dieser Bestellung wird die Rechtswirksamkeit anerkannt.','By sending this order you accept it as legally binding.',NULL,NULL,NULL,NULL,'Mit Absenden dieser Bestellung wird die Rechtswirksamkeit anerkannt.');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (51,'msgschade','Schade, die Bestellung wurde abgebrochen.','Too bad, the order was cancelled.',NULL,NULL,NULL,NULL,'Schade, die Bestellung wurde abgebrochen.');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (52,'msgsendbymail','Bestellung per E-Mail absenden','Send order by e-mail',NULL,NULL,NULL,NULL,'Bestellung per E-Mail absenden');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (53,'msgsevlockungueltig','Die Lizenzbibliothek ist ungültig.' || char(10) || 'Das Programm wird beendet.','The license library is not valid.' || char(10) || 'The program will close.',NULL,NULL,NULL,NULL,'Die Lizenzbibliothek ist ungültig.' || char(10) || 'Das Programm wird beendet.');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (54,'msgtext','Textbausteine für den Ausdruck bearbeiten','Edit text blocks for printing',NULL,NULL,NULL,NULL,'Textbausteine für den Ausdruck bearbeiten');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (55,'msgumstellung','Das Bewertungssystem wurde umgestellt.','The rating system has been changed.',NULL,NULL,NULL,NULL,'Das Bewertungssystem wurde umgestellt.');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (56,'msgupdateabbruch','Das Update wurde abgebrochen !','The update was cancelled !',NULL,NULL,NULL,NULL,'Das Update wurde abgebrochen !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (57,'msgupdateexestartet','Nach dem Schliessen der Anwendung meldet sich das Betriebssystem' || char(10) || ' bitte bestätigen Sie mit >Ja< !','After closing the application, the operating system reports' || char(10) || ' Please confirm with >yes< !',NULL,NULL,NULL,NULL,'Nach dem Schliessen der Anwendung meldet sich das Betriebssystem' || char(10) || ' bitte bestätigen Sie mit >Ja< !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (58,'msgveterinaer','Es ist kein Veterinäramt eingetragen !','No veterinary office has been entered !',NULL,NULL,NULL,NULL,'Es ist kein Veterinäramt eingetragen !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (59,'msgvornameeingeben','Bitte einen Vornamen eingeben !','Please enter a first name !',NULL,NULL,NULL,NULL,'Bitte einen Vornamen eingeben !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (60,'msgwaehledeinesprache','Wähle deine Sprache','Choose your language',NULL,NULL,NULL,NULL,'Wähle deine Sprache');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (61,'msgwiederholen','Sie können die Bestellung jederzeit wiederholen','You can repeat the order at any time',NULL,NULL,NULL,NULL,'Sie können die Bestellung jederzeit wiederholen');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (62,'msgZuchtbucheintrag1','Die Zuchtserie ist nicht mehr als erledigt markiert.','The breeding series is no longer marked as done.',NULL,NULL,NULL,NULL,'Die Zuchtserie ist nicht mehr als erledigt markiert.');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (63,'msgZuchtbucheintrag2','Bereits angelegte Zuchtbucheinträge bleiben erhalten.','Breeding book entries already created are kept.',NULL,NULL,NULL,NULL,'Bereits angelegte Zuchtbucheinträge bleiben erhalten.');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (64,'msgzuchtvolk','Dieses Volk als Zuchtvolk kennzeichnen ?','Mark this colony as breeding colony ?',NULL,NULL,NULL,NULL,'Dieses Volk als Zuchtvolk kennzeichnen ?');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (65,'msgzuechterdaten','Bitte zuerst die Züchterdaten unter  ''Meine Daten'' eintragen !','Please enter your breeder data first under ''My data'' !',NULL,NULL,NULL,NULL,'Bitte zuerst die Züchterdaten unter  ''Meine Daten'' eintragen !');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (66,'msgüberweisen','Bitte überweisen Sie den Betrag auf folgendes Konto :','Please transfer the amount to the following account :',NULL,NULL,NULL,NULL,'Bitte überweisen Sie den Betrag auf folgendes Konto :');
INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES (67,'pressSTRG','Drücke  >STRG< und  ziehe mit der Maus auf einen anderen Platz','Pressures> CTRL <and drag the mouse to another place',NULL,NULL,NULL,NULL,'Drücke  >STRG< und  ziehe mit der Maus auf einen anderen Platz');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('testzeitende','Testzeit abgelaufen','Trial period expired','Testzeit abgelaufen');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('landkurz','Länderkürzel','Country code','Länderkürzel');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('emailpw','E-Mail-Passwort','E-mail password','E-Mail-Passwort');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('emailsmtp','SMTP-Server','SMTP server','SMTP-Server');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('steuernr','Steuernummer','Tax number','Steuernummer');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('mwstreduziert','MwSt. ermäßigt','Reduced VAT','MwSt. ermäßigt');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('mwst3','MwSt. 3','VAT 3','MwSt. 3');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('stundensatz','Stundensatz','Hourly rate','Stundensatz');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('bioverband','Bio-Verband','Organic association','Bio-Verband');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('meineversion','Meine Version','My edition','Meine Version');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('neuelizenz','Neue Lizenz','New licence','Neue Lizenz');
INSERT INTO SprachBegriffe (Name,German,English,MyLanguage) VALUES ('upgrade','Upgrade meiner Version','Upgrade my edition','Upgrade meiner Version');
INSERT INTO SprachMessages (Name,German,English,MyLanguage) VALUES ('msgtestzeitabgelaufen','Die Testzeit von 30 Programmstarts ist abgelaufen. Bitte bestelle eine Lizenz oder registriere das Programm mit deinem Freischalt-Key.','The trial period of 30 program starts has ended. Please order a licence or register the program with your activation key.','Die Testzeit von 30 Programmstarts ist abgelaufen. Bitte bestelle eine Lizenz oder registriere das Programm mit deinem Freischalt-Key.');
COMMIT;
