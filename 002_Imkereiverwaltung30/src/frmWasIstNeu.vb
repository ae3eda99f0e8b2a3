''' <summary>
''' Fills a table of program change notes and shows it in a grid when the form loads. The load
''' handler first empties the Programmänderungen table. Änderungen_definieren then feeds each
''' hard-coded entry through Änderungen_einlesen, which numbers it with the form's ID counter and
''' inserts it with one SQL statement. Only after the table is rebuilt does GetÄnderung read it back
''' through a table adapter into BSÄnderung, which the grid binds to and then formats column by
''' column. The order delete, insert, read matters: reading first would show the old contents, and
''' inserting without the delete would add the same IDs again.
''' </summary>
Public Class frmWasIstNeu
    
    Dim Versione, Datume, Orte, Änderunge As String
    ''' <summary>
    ''' Counter for the ID column. It starts at 0 for each form instance, and Änderungen_einlesen
    ''' raises it before every insert, so the first entry gets 1, the second 2, and so on in call
    ''' order.
    ''' </summary>
    Dim ID As Integer = 0
    ''' <summary>
    ''' The table is rebuilt every time the form opens, so the grid shows the entries listed in
    ''' Änderungen_definieren rather than rows left over from an earlier opening.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The window caption is looked up with the key wasistneu through GetTerm instead of being
        ' fixed text.
        Me.Text = GetTerm("wasistneu")
        Form_in_Form_bringen(Me)

        ' Empties the table before refilling it. Without this, each opening of the form would
        ' insert the whole list again with IDs starting at 1, duplicating rows already stored.
        SQL = "DELETE FROM Programmänderungen"

        ' SQL is overwritten by each statement, so this delete must run before
        ' Änderungen_definieren starts reusing it for the inserts.
        execNQuery(SQL)

        Änderungen_definieren()

        ' Reads the freshly filled table back. The empty IDCode, the current ClickID as text and
        ' Alle = False are passed on unchanged to the table adapter.
        GetÄnderung("Programmänderungen", "", CStr(ClickID), False)
        ' Binding happens only after GetÄnderung has filled BSÄnderung, so the grid has the
        ' columns that the settings below refer to by name.
        DGV1.DataSource = BSÄnderung

        With DGV1

            ' These column names must match the ones written by the INSERT in Änderungen_einlesen,
            ' or Columns(...) fails here. ID is hidden because it is only the running counter. The
            ' four visible widths add up to 80 + 80 + 150 + 660 = 970 pixels.
            .Columns("ID").Visible = False
            .Columns("Version").Width = 80
            .Columns("Datum").Width = 80
            .Columns("Ort").Width = 150

            .Columns("Änderung").Width = 660

            ' Rows 50 pixels high leave vertical space for entries whose text contains vbLf line
            ' breaks, such as the longer App-Modul notes.
            .RowTemplate.Height = 50
            ' Clicking any cell selects the whole note, and the following setting keeps users from
            ' deleting rows from the grid.
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AllowUserToDeleteRows = False
            .ScrollBars = ScrollBars.Both

            .Font = New Font("verdana", 8, FontStyle.Bold)

        End With

    End Sub

    ''' <summary>
    ''' Each call adds one row. Entries are listed with the newest version first, so the counter
    ''' gives the newest notes the lowest IDs. To add a note for a new release, put a call at the
    ''' top with the version, the date as dd.mm.yyyy text, the program area and the text. Texts may
    ''' contain apostrophes and vbLf breaks.
    ''' </summary>
    Private Sub Änderungen_definieren()

        Änderungen_einlesen("3.1.2.64", "19.12.2016", "Stockkarte", "Die Beurteilung der Völker in der Stockkarte wurde verbessert.")
        Änderungen_einlesen("3.1.2.64", "19.12.2016", "Stockkarte", "Es können jetzt Prüfgruppen für die Beurteilung von Völkern eingerichtet werden.")

        Änderungen_einlesen("3.1.2.62", "14.09.2016", "Stockkarte", "Beim Futterbuchen in der Stockkarte funktionierte die Lagerbuchung nicht richtig.")

        Änderungen_einlesen("3.1.2.61", "01.09.2016", "Termine", "Termines eines Datums können jetzt extra gedruckt werden.")
        Änderungen_einlesen("3.1.2.61", "01.09.2016", "Allgemein", "Diverse kleinere Optimierungen.")
        Änderungen_einlesen("3.1.2.61", "01.09.2016", "Schleuderungen", "Verteilen in die Standvölker funktionierte nicht.")
        Änderungen_einlesen("3.1.2.61", "01.09.2016", "Stockkarte", "reaktivieren von Völkern funktionierte nicht richtig.")
        Änderungen_einlesen("3.1.2.59", "04.04.2016", "Android-App", "Verbesserung der Datenübergabe in die Imkereiverwaltung 3.0.")
        Änderungen_einlesen("3.1.2.59", "04.04.2016", "Stockkarte", "Informations-Eingabe passt sich in der Größe an.")
        Änderungen_einlesen("3.1.2.58", "10.02.2016", "Arbeitsplan-Termine", "Arbeitsplan und Termine verbessert und optimiert.")
        Änderungen_einlesen("3.1.2.58", "10.02.2016", "Standverwaltung-Bestandsbuch", "Bestandsbuch kann jetzt nach Datums sortiert werden.")
        Änderungen_einlesen("3.1.2.58", "10.02.2016", "Stockkarte-Krankheitseingabe", "Krankheitseingabe kann jetzt nach Datums sortiert werden.")
        Änderungen_einlesen("3.1.2.58", "10.02.2016", "Stockkarte", "Krankheit kann jetzt nach Datums sortiert werden.")
        Änderungen_einlesen("3.1.2.58", "10.02.2016", "Stockkarte-Futtereingabe", "Futtereingabe kann jetzt nach Datums sortiert werden.")
        Änderungen_einlesen("3.1.2.58", "10.02.2016", "Stockkarte", "Futter kann jetzt nach Datums sortiert werden.")
        Änderungen_einlesen("3.1.2.58", "10.02.2016", "Stockkarte-Honigeingabe", "Honig kann jetzt nach Datums sortiert werden.")
        Änderungen_einlesen("3.1.2.58", "10.02.2016", "Stockkarte", "Honig kann jetzt nach Datums sortiert werden.")
        Änderungen_einlesen("3.1.2.58", "10.02.2016", "Allgemein", "Sprachbearbeitung optimiert.")
        Änderungen_einlesen("3.1.2.58", "10.02.2016", "Stockkarte", "Kopieren von Völkern funktionierte nicht..behoben.")
        Änderungen_einlesen("3.1.2.57", "31.12.2015", "Allgemein", "Sprache Niederländisch kann eingelesen werden.")
        Änderungen_einlesen("3.1.2.57", "31.12.2015", "Druck Historie-Mein-Bienenjahr", "Beutenkennung wird jetzt mit ausgedruckt.")
        Änderungen_einlesen("3.1.2.57", "31.12.2015", "G+V", "Summenbildung verbessert")
        Änderungen_einlesen("3.1.2.57", "31.12.2015", "Allgemein", "Diverse kleinere Optimierungen." & vbLf & "Button-Bezeichnungen vereinheitlicht z.B. speichern - save ect.")
        Änderungen_einlesen("3.1.2.56", "01.09.2015", "Allgemein", "Diverse kleinere Optimierungen.")
        Änderungen_einlesen("3.1.2.56", "01.09.2015", "Stockkarte", "Wabendarstellung wurde um ein Trennschied ergänzt.")
        Änderungen_einlesen("3.1.2.56", "01.09.2015", "Stockkarte", "Fehler beim Ausdruck >Durchsicht< Summen beseitigt.")
        Änderungen_einlesen("3.1.2.56", "01.09.2015", "Historie-Mein-Bienenjahr", "Stockkarteneinträge werden jetzt mit Beutenkennung gespeichert.")
        Änderungen_einlesen("3.1.2.56", "01.09.2015", "Zuchtserien", "Die eingestellte Mutterkönigin wird beim Schließen gespeichert.")
        Änderungen_einlesen("3.1.2.55", "12.07.2015", "Allgemein", "Diverse kleinere Optimierungen.")
        Änderungen_einlesen("3.1.2.54", "14.05.2015", "Standverwaltung", "Standliste wird jetzt mit Stand-Koordinaten ausgedruckt " & vbLf & "für die Meldung der Bienenbestände beim Veterinäramt")
        Änderungen_einlesen("3.1.2.54", "14.05.2015", "Standverwaltung", "Einführung Bestandskontrolle-Bestandsbewegungen (wichtig für die Schweiz !)")
        Änderungen_einlesen("3.1.2.54", "14.05.2015", "Adressen+Stand", "Einführung Bieneninspektors (wichtig für die Schweiz)")
        Änderungen_einlesen("3.1.2.54", "14.05.2015", "App-Modul", "Verbesserungen am App-Einlesemodul, das Infofeld wird jetzt mit den Daten der App überschrieben" & vbLf & "beim Löschen und bei der Neuanlage von Völker erfolgt ein Datenausgleich zwischen Programm und App-Cloud ")
        Änderungen_einlesen("3.1.2.54", "14.05.2015", "App-Modul", "Optimierungen am neuen App-Einlesemodul fpr die -Imker-App-Pro-")
        Änderungen_einlesen("3.1.2.52", "01.04.2015", "App-Modul", "Einführung der neuen Imker-App-Pro")
        Änderungen_einlesen("3.1.2.50", "12.03.2015", "Kasse", "Fehlfunktion beim Buchen neuer Positionen beseitigt.")
        Änderungen_einlesen("3.1.2.50", "12.03.2015", "Allgemein", "Diverse kleinere Optimierungen.")
        Änderungen_einlesen("3.1.2.49", "30.01.2015", "Allgemein", "Diverse kleinere Optimierungen.")
        Änderungen_einlesen("3.1.2.49", "30.01.2015", "Krankheiten", "Die Menge kann jetzt mit , eingegeben werden, z.B.  0,25 Streifen xxxx.")
        Änderungen_einlesen("3.1.2.49", "30.01.2015", "Allgemein", "Sortieren nach Datum in einigen Tabellen geändert, weitere werden angepasst.")
        Änderungen_einlesen("3.1.2.49", "30.01.2015", "Artikel", "Länge der Textfelder >Artikelbezeichnung<und >Artikelbeschreibung< auf 100 Zeichen geändert.")
        Änderungen_einlesen("3.1.2.47", "15.10.2014", "Stockkarte", "Letzer Eintrag der > Beurteilung > Varroamilbe wird angezeigt bei >Krankheiten<")
        Änderungen_einlesen("3.1.2.47", "15.10.2014", "Auftrag", "Optimierungen")
        Änderungen_einlesen("3.1.2.47", "15.10.2014", "Gewinn- und Verlust", "Optimierungen")
        Änderungen_einlesen("3.1.2.47", "15.10.2014", "Abfüllungen", "Optimierungen")
        Änderungen_einlesen("3.1.2.47", "15.10.2014", "Etiketten", "Optimierungen")
        Änderungen_einlesen("3.1.2.47", "15.10.2014", "Standbesuch", "Optimierungen")
        Änderungen_einlesen("3.1.2.47", "15.10.2014", "Standbesuch", "Bei der Wahl >Nur Wirtschaftsvolk wird der Futterschnitt wirklich nur in diese Völker verteilt.")
        Änderungen_einlesen("3.1.2.47", "15.10.2014", "Allgemein", "Diverse kleinere Optimierungen.")
        Änderungen_einlesen("3.1.2.47", "15.10.2014", "Krankheiten", "Die Kennzeichnung >meldepflichtig< wurde entfernt, war nach Tierseuchenrecht falsch.")
        Änderungen_einlesen("3.1.2.47", "15.10.2014", "Adressen", "Länge der Textfelder >Internet<und >EMAIL< auf 250 Zeichen geändert.")
        Änderungen_einlesen("3.1.2.45", "08.08.2014", "Artikel+Abfüllungen", "Um Fehlbuchungen beim Abfüllen zu vermeiden kann die Zusammenstellung Vor-Eingestellt werden.")
        Änderungen_einlesen("3.1.2.44", "01.07.2014", "Abfüllungen", "250 Gramm - Gläser werden jetzt bei der Stückzahl erkannt.")
        Änderungen_einlesen("3.1.2.44", "01.07.2014", "App-Modul", "Datenübernahme : Notizen der Stockkarte bleiben jetzt erhalten, bei der Stockbeurteilung wird eine " & vbLf & "neue zustätzliche Beurteilung angelegt.")
        Änderungen_einlesen("3.1.2.44", "01.07.2014", "Kasse", "Anzeige der  MWST wurde optimiert.")
        Änderungen_einlesen("3.1.2.44", "01.07.2014", "Zucht", "3 - Zucht - Zähler können jetzt über >Kasse-Geschäftsjahr< manupuliert werden.")
        Änderungen_einlesen("3.1.2.44", "01.07.2014", "Stockkarten", "Ausdrucke optimiert.")
        Änderungen_einlesen("3.1.2.44", "01.07.2014", "Stockkarten", "Anzeigeoption, Übernahme bei differenzierter Anzeige funktionierte nicht einwandfrei.")
        Änderungen_einlesen("3.1.2.43", "01.06.2014", "Lager", "Die Lager-Buchungsfunktionen beim Schleudern und Abfüllen funktionierten nicht sauber.")
        Änderungen_einlesen("3.1.2.42", "28.04.2014", "Zuchtbuch", "Verbesserungen in der Anzeige, Modifizierungen bei der Datenübernahme durch > Verwendung <")
        Änderungen_einlesen("3.1.2.41", "28.04.2014", "App-Einlesemodul", "Verbesserungen in der Anzeige, Modifizierungen.")
        Änderungen_einlesen("3.1.2.40", "20.04.2014", "Stockkarte", "Weitere Verbesserung in der Anzeige Stockkarte.")
        Änderungen_einlesen("3.1.2.39", "18.04.2014", "Allgemein", "Zusätzliches Modul zum Einlesen von Daten aus der Android-App verfügbar." & vbLf & "Android-App selber kann man im Google-Play-Store erwerben.")
        Änderungen_einlesen("3.1.2.39", "18.04.2014", "Stockkarte-Ausdruck", "Für Waben und Sonstiges wird jetzt die letzte Beurteilung mit ausgedruckt.")
        Änderungen_einlesen("3.1.2.39", "18.04.2014", "Stock-Beurteilung", "Honigwerte werden jetzt über 3 Jahre zum Vergleich angezeigt.")
        Änderungen_einlesen("3.1.2.39", "18.04.2014", "G+V", "Endsummen werden jetzt angezeigt.")
        Änderungen_einlesen("3.1.2.39", "18.04.2014", "Standbesuch", "Daten des Standbesuches können jetzt geändert werden.")
        Änderungen_einlesen("3.1.2.39", "18.04.2014", "Standverwaltung", "Es können jetzt Koordinaten eingetragen werden.")
        Änderungen_einlesen("3.1.2.39", "18.04.2014", "Stockkarte", "Vorbelegung für Stockkarte funktionierte nicht einwandfrei.")
        Änderungen_einlesen("3.1.2.39", "18.04.2014", "Allgemein", "Neue Symbolleisten im gesamten Programm, Sonderzeichen in anderen Sprachen wurden" & vbLf & "als Fragezeichen angezeigt haben")
        Änderungen_einlesen("3.1.2.39", "18.04.2014", "Allgemein", "Fehler beim Einlesen von Fremdsprachen beseitigt.")
        Änderungen_einlesen("3.1.2.39", "18.04.2014", "Allgemein", "Sprache Serbisch kann eingelesen werden.")
        Änderungen_einlesen("3.1.2.37", "25.01.2014", "Allgemein", "Sprachänderung konnte nicht aufgerufen werden, Fehler beseitigt.")
        Änderungen_einlesen("3.1.2.37", "25.01.2014", "Schleuderung", "Schleuder-Chargen werden beim Abfüllen auf >abgefüllt< gesetzt." & vbLf & "Dies kann man jetzt manuell zurücksetzten >Häkchen< unten links bei Schleuderungen" & vbLf & "so könnten mehrere Lose je Charge abgefüllt werden.")
        Änderungen_einlesen("3.1.2.36", "20.01.2014", "Allgemein", "Sprache Schwedisch kann eingelesen werden.")
        Änderungen_einlesen("3.1.2.36", "20.01.2014", "Allgemein", "Optimierung von diversen Programmfunktionen ")
        Änderungen_einlesen("3.1.2.34", "05.01.2014", "Allgemein", "Optimierung  Auftrag, verschiedene MWST-Sätze werden gedruckt wenn kein Kleingewerbe gesetzt ist. ")
        Änderungen_einlesen("3.1.2.34", "05.01.2014", "Allgemein", "Optimierung  Fremdsprachen. ")
    End Sub

    ''' <summary>
    ''' Writes one change note as a table row, using the form's counter as its ID. It depends on the
    ''' table having been emptied in Form3_Load, or the new IDs collide with rows already there.
    ''' </summary>
    Private Sub Änderungen_einlesen(ByVal Version As String, ByVal Datum As String, ByVal Ort As String, ByVal Änderung As String)

        ' Raising the counter before building the statement means IDs start at 1, not 0.
        ID += 1
        SQL = "INSERT INTO Programmänderungen(ID,Version,Datum,Ort,Änderung) VALUES ('" & ID & "', '" & Replace(Version, "'", "''") & "', '" & Replace(Datum, "'", "''") & "', '" & Replace(Ort, "'", "''") & "', '" & Replace(Änderung, "'", "''") & "')"
        ' Runs the statement at once, so every row is in the table before GetÄnderung reads it
        ' back.
        execNQuery(SQL)
    End Sub

#Region "Module"

    ''' <summary>
    ''' Opens a writable table adapter on the given table. If filling succeeds, it hands the
    ''' adapter's binding source to BSÄnderung, which Form3_Load then binds to the grid.
    ''' </summary>
    Public Sub GetÄnderung(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        ' The conflict option CompareAllSearchableValues is passed along with the filter arguments
        ' exactly as the caller gave them.
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, System.Data.ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' If FillTable returns False, BSÄnderung keeps whatever data source it had before, so the
        ' grid would show that instead of the rows just inserted.
        If mTA.FillTable() Then BSÄnderung.DataSource = mTA.BindingSource

    End Sub

#End Region


End Class
