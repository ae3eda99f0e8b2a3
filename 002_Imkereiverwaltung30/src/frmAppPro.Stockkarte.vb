Partial Public Class frmAppPro
    Inherits Form

    ''' <summary>
    ''' Copies the hive in BSVolk's current row into the local tables. It updates its Stockkarten
    ''' row, then appends rows for weight, hive dates, feeding, honey and varroa treatment, and an
    ''' assessment row. Most fields that the SQL and the history calls use are form-level fields
    ''' filled here. It ends by moving BSVolk to the next row.
    ''' </summary>
    Private Sub Updaten_Stockkarte_in_der_Imkereiverwaltung(ByVal VolkID As String)
        Dim Honigraumdatum As String = ""
        Dim SanftmutWert, Volkstaerke As Integer
        Dim Wabensitz As String
        Dim Vorlagendatum As String
        Dim Zargen_Oben, Zargen_Unten As Short
        Dim Termine As String
        Dim Futterdatum As String
        Dim Honigdatum, Varroadatum As String
        Dim KoeDaGesehen, WeiselzellenGesehen, StifteGesehen As Boolean

        ' The hive ID used below always comes from BSVolk's current row and replaces whatever
        ' value was passed in.
        VolkID = BSVolk.Current("VolkID")
        Apiari = Trim(CStr(BSVolk.Current("Stand")))
        Stand_laden_nach_Standnamen(Apiari)
        ' With no site of that name, the sub returns before any write and before MoveNext, so
        ' BSVolk stays on the same row.
        If BSStandsuche.Count = 0 Then Exit Sub

        ' StandID and the site name come from the matched Stand row, not from the hive row.
        StandID = BSStandsuche.Current("StandID")
        Stand = BSStandsuche.Current("Adresse1")

        Beutenkennung = BSVolk.Current("Beutenkennung")
        Beutentyp = BSVolk.Current("Beutentyp")
        Zargen = BSVolk.Current("Zargen")
        Brutwaben = BSVolk.Current("Brutwaben")
        Honigwaben = BSVolk.Current("Honigwaben")

        AppNotice = BSVolk.Current("Info")
        Rasse = BSVolk.Current("Rasse")
        Schlupf = BSVolk.Current("Schlupf")
        Eilage = BSVolk.Current("Eilage")
        Zeichenfarbe = BSVolk.Current("Zeichenfarbe")
        Zeichennr = BSVolk.Current("Zeichennr")
        ' These three values already go through Hochkomma here, so the UPDATE below inserts them
        ' without a second call.
        Zuechter = Hochkomma(Trim(BSVolk.Current("Zuechter")))
        Abstammungm = Hochkomma(BSVolk.Current("Abstammungm"))
        Abstammungd = Hochkomma(BSVolk.Current("Abstammungd"))
        Zuchtbuchnr = BSVolk.Current("Zuchtbuchnr")
        Paarung = BSVolk.Current("Paarung")
        If IsDBNull(BSVolk.Current("Datum")) = False Then
            DatumDurchsicht = BSVolk.Current("Datum")
            ' A review date that is DBNull, empty or "0" falls back to today's date.
            If DatumDurchsicht = "" Or DatumDurchsicht = "0" Then
                DatumDurchsicht = Today
            End If
        Else
            DatumDurchsicht = Today
        End If
        ' Only the row whose VolkID matches is changed. The Datum and Jahr columns take Dates and
        ' Year, not the review date read above.
        SQL = "UPDATE Stockkarten SET Stand= " & "'" & Hochkomma(Stand) & "'" & ", StandID= " & "'" & CInt(StandID) & "'" & ", Zargenzahl= " & "'" & Hochkomma(Zargen) & "'" & ", Beutentyp= " & "'" & Hochkomma(Beutentyp) & "'" & ",Brutwaben= " & "'" & Hochkomma(Brutwaben) & "'" & ",Honigwaben= " & "'" & Hochkomma(Honigwaben) & "'" & ",Rasse= " & "'" & Hochkomma(Rasse) & "'" & ",Schlupftag= " & "'" & Hochkomma(Schlupf) & "'" & ",ErsteEilage= " & "'" & Hochkomma(Eilage) & "'" & ",Zeichenfarbe= " & "'" & Hochkomma(Zeichenfarbe) & "'" & ",Zeichennummer= " & "'" & Hochkomma(Zeichennr) & "'" & ",Zuechter= " & "'" & Zuechter & "'" & ",AbstammungMutter= " & "'" & Abstammungm & "'" & ",AbstammungDrohn= " & "'" & Abstammungd & "'" & ",Paarung= " & "'" & Hochkomma(Paarung) & "'" & ",ZuchtbuchNr= " & "'" & Hochkomma(Zuchtbuchnr) & "'" & ",Datum= " & "'" & Dates & "'" & ",Jahr= " & "'" & Year & "'" & ",Notizen= " & "'" & Hochkomma(AppNotice) & "'" & " WHERE VolkID = " & CInt(VolkID)
        execNQuery(SQL)
        Gewicht = BSVolk.Current("Gewicht")
        ' Val reads only the leading number, so "12,5" gives 12 and inserts a weight row, while
        ' "", "0" or text inserts nothing. The weight row is dated with the review date.
        If Val(Gewicht) > 0 Then
            ' Each INSERT that uses MyNewID is preceded by its own Make_My_New_Id call.
            Make_My_New_Id()
            SQL = "INSERT INTO StockGewichte (ID,VolkID,Datum,Jahr,Gewicht) VALUES ('" & MyNewID & "', '" & Hochkomma(VolkID) & "', '" & Hochkomma(DatumDurchsicht) & "', '" & Year & "', '" & Hochkomma(Gewicht) & "')"
            execNQuery(SQL)

        End If

        ' Each DBNull value is replaced with "0" before it is written to Stocktermine.
        If IsDBNull(BSVolk.Current("Trenngitter")) = False Then Trenngitter = BSVolk.Current("Trenngitter") Else Trenngitter = "0"
        If IsDBNull(BSVolk.Current("Drohnenschnitt")) = False Then Drohnenschnitt = BSVolk.Current("Drohnenschnitt") Else Drohnenschnitt = "0"
        If IsDBNull(BSVolk.Current("Honigraumdatum")) = False Then Honigraumdatum = BSVolk.Current("Honigraumdatum") Else Honigraumdatum = "0"
        If IsDBNull(BSVolk.Current("eingeweiselt")) = False Then Eingeweiselt = BSVolk.Current("eingeweiselt") Else Eingeweiselt = "0"
        ' DBNull has already become "0", so this test fails only when both stored values are empty
        ' strings.
        If Trenngitter > "" Or Drohnenschnitt > "" Then
            Zargen_Oben = 0
            Zargen_Unten = 1
            Vorlagendatum = ""

            ' GetStocktermine fills BSStocktermine with this hive's rows for Year. No row means a
            ' new Stocktermine record is inserted. Otherwise the first row found is updated by its
            ' ID.
            GetStocktermine(VolkID, Year)
            BSStocktermine.Position = BSStocktermine.Find("VolkID", VolkID)
            If BSStocktermine.Count = 0 Then
                Make_My_New_Id()
                ' Vorlagendatum is empty here, so the winter, cleansing-flight and swarm dates
                ' start blank.
                SQL = "INSERT INTO Stocktermine (ID,VolkID,Jahr,Eingewintert,Ausgewintert,Reinigungsflug,Honigaufsatz,Trenngitteram,Durchsicht,Schwarmabgang,Königinwechsel,Drohnenbrutschnitt) VALUES ('" & MyNewID & "', '" & Hochkomma(VolkID) & "', '" & GJahr & "', '" & Vorlagendatum & "', '" & Vorlagendatum & "', '" & Vorlagendatum & "', '" & Hochkomma(Honigraumdatum) & "', '" & Hochkomma(Trenngitter) & "', '" & Hochkomma(DatumDurchsicht) & "', '" & Vorlagendatum & "', '" & Hochkomma(Eingeweiselt) & "', '" & Hochkomma(Drohnenschnitt) & "')"
                execNQuery(SQL)
            Else
                Termine = BSStocktermine.Current("ID")
                ' The update touches only these five dates and leaves the other Stocktermine
                ' columns as they are.
                SQL = "UPDATE Stocktermine SET Durchsicht= " & "'" & Hochkomma(DatumDurchsicht) & "'" & ",Trenngitteram= " & "'" & Hochkomma(Trenngitter) & "'" & ",Honigaufsatz= " & "'" & Hochkomma(Honigraumdatum) & "'" & ",Königinwechsel= " & "'" & Hochkomma(Eingeweiselt) & "'" & ",Drohnenbrutschnitt= " & "'" & Hochkomma(Drohnenschnitt) & "'" & " WHERE ID = " & Termine
                execNQuery(SQL)
            End If
        End If

        ' Feeding is recorded only when the feeding check box is ticked. The honey and varroa
        ' blocks below follow the same rule with their own check boxes.
        If chkVoelkerFutter.CheckState = CheckState.Checked Then
            If IsDBNull(BSVolk.Current("Futtersorte")) = False Then Futtersorte = BSVolk.Current("Futtersorte") Else Futtersorte = "-"
            If IsDBNull(BSVolk.Current("Futtermenge")) = False Then Futtermenge = BSVolk.Current("Futtermenge") Else Futtermenge = "0"
            If IsDBNull(BSVolk.Current("Futterart")) = False Then Futterart = BSVolk.Current("Futterart") Else Futterart = ""

            Futterdatum = "0"
            If IsDBNull(BSVolk.Current("Futterdatum")) = False Then Futterdatum = BSVolk.Current("Futterdatum")
            If Val(Futtermenge) > 0 Then
                Dim vh1, vh2 As Integer
                vh1 = 0 : vh2 = 0
                ' -1 marks the chosen form. For example, "l" stores Flüssig -1 and Fest 0, and any
                ' other code stores 0 in both.
                If Futterart = "s" Then vh1 = -1            'fest
                If Futterart = "l" Then vh2 = -1            'flüssig
                If vh1 = -1 And vh2 = -1 Then vh1 = 0

                Make_My_New_Id()
                SQL = "INSERT INTO Futter (ID,VolkID,Datum,Jahr,Menge,Sorte,Flüssig,Fest) " &
                      "VALUES ('" & MyNewID & "', '" & Hochkomma(VolkID) & "', '" & Hochkomma(Futterdatum) & "', '" &
                      Year & "', '" & Hochkomma(Futtermenge) & "', '" & Hochkomma(Futtersorte) & "', '" & vh2 & "', '" & vh1 & "')"
                execNQuery(SQL)
                ' The history entry is written only when the HistorieFuttergabe setting is True,
                ' and it uses the same date and amount as the Futter row.
                If BSEinstellungen.Current("HistorieFuttergabe") = True Then
                    Historien_Eintrag(CInt(VolkID), Futterdatum, Year, Futtermenge, Terms.GetTerm("futtergaben") & " : " & Futtersorte)
                End If
            End If
        End If

        If chkVoelkerHonig.CheckState = CheckState.Checked Then
            If IsDBNull(BSVolk.Current("Honigmenge")) = False Then Honigmenge = BSVolk.Current("Honigmenge") Else Honigmenge = "0"
            If IsDBNull(BSVolk.Current("Honigsorte")) = False Then Honigsorte = BSVolk.Current("Honigsorte") Else Honigsorte = "0"
            Honigdatum = "0"
            If IsDBNull(BSVolk.Current("Honigdatum")) = False Then Honigdatum = BSVolk.Current("Honigdatum") Else Honigdatum = "0"

            ' A honey row is written only for a positive amount. SorteID is always '0', and the
            ' variety goes into Trachtsorte as text.
            If Val(Honigmenge) > 0 Then
                Make_My_New_Id()
                SQL = "INSERT INTO Honig (ID,SorteID,VolkID,Datum,Jahr,Menge,Trachtsorte) VALUES ('" & MyNewID & "', '0', '" & Hochkomma(VolkID) & "', '" & Hochkomma(Honigdatum) & "', '" & Year & "', '" & Hochkomma(Honigmenge) & "', '" & Hochkomma(Honigsorte) & "')"
                execNQuery(SQL)
                If BSEinstellungen.Current("HistorieHonigernte") = True Then
                    Historien_Eintrag(CInt(VolkID), Honigdatum, Year, Honigmenge, Terms.GetTerm("honigernte") & " : " & Honigsorte)
                End If
            End If
        End If

        If chkVoelkerVarroa.CheckState = CheckState.Checked Then
            If IsDBNull(BSVolk.Current("Varroabehandlung")) = False Then
                Varroabehandlung = BSVolk.Current("Varroabehandlung")
            Else
                Varroabehandlung = CStr(0)
            End If
            If IsDBNull(BSVolk.Current("Varroamedikament")) = False Then Varroamedikament = BSVolk.Current("Varroamedikament") Else Varroamedikament = "0"
            If IsDBNull(BSVolk.Current("Varroamengeml")) = False Then Varroamengeml = BSVolk.Current("Varroamengeml") Else Varroamengeml = "0"

            Varroadatum = "0"
            If IsDBNull(BSVolk.Current("Varroadatum")) = False Then Varroadatum = BSVolk.Current("Varroadatum") Else Varroadatum = "0"
            ' A DBNull treatment has become "0", which passes the > "" test, so the amount
            ' decides. For example, 5 ml writes a row with a 30-day waiting time, disease 'Varroa'
            ' and unit 'ml'.
            If Varroabehandlung > "" And Val(Varroamengeml) > 0 Then
                Make_My_New_Id()
                SQL = "INSERT INTO StockKrankheiten (ID,VolkID,Stand,Datum,Jahr,WartezeitTage,Krankheit,Medikament,Behandlung,Menge,Mengeneinheit,Beutenkennung) " &
                      "VALUES ('" & MyNewID & "', '" & Hochkomma(VolkID) & "', '" & Hochkomma(Apiari) & "', '" & Hochkomma(Varroadatum) & "', '" & Year & "', '30', 'Varroa', '" &
                       Hochkomma(Varroamedikament) & "', '" & Hochkomma(Varroabehandlung) & "', '" & Hochkomma(Varroamengeml) & "', 'ml', '" & Hochkomma(Beutenkennung) & "')"
                execNQuery(SQL)

                If BSEinstellungen.Current("HistorieKrankheitsbehandlung") = True Then
                    ' The history amount is the text form of the dose, for example "5 ml".
                    Historien_Eintrag(CInt(VolkID), Varroadatum, Year, Varroamengeml & " ml", Terms.GetTerm("varroa") & "," & Varroamedikament & "," & Varroabehandlung)
                End If
            End If
        End If

        ' For each rating, DBNull becomes "0" and an empty string becomes "1".
        If IsDBNull(BSVolk.Current("Futtervorrat")) = False Then
            Futtervorrat = BSVolk.Current("Futtervorrat")
            If Futtervorrat = "" Then Futtervorrat = "1"
        Else
            Futtervorrat = "0"
        End If

        If IsDBNull(BSVolk.Current("Sanftmut")) = False Then
            Sanftmut = BSVolk.Current("Sanftmut")
            If Sanftmut = "" Then Sanftmut = "1"
        Else
            Sanftmut = "0"
        End If

        If IsDBNull(BSVolk.Current("Schwarm")) = False Then
            Schwarm = BSVolk.Current("Schwarm")
            If Schwarm = "" Then Schwarm = "1"
        Else
            Schwarm = "0"
        End If

        If IsDBNull(BSVolk.Current("Volksstaerke")) = False Then
            Volksstaerke = BSVolk.Current("Volksstaerke")
            If Volksstaerke = "" Then Volksstaerke = "1"
        Else
            Volksstaerke = "0"
        End If

        Wabensitz = 0
        If IsDBNull(BSVolk.Current("Wabensitz")) = False Then
            Wabensitz = BSVolk.Current("Wabensitz")
            If Wabensitz = "" Then Wabensitz = "1"
        Else
            Wabensitz = "0"
        End If

        ' Each seen flag is stored as -1 when True and as "0" when False or DBNull.
        If IsDBNull(BSVolk.Current("KoeDa")) = False Then
            KoeDaGesehen = BSVolk.Current("KoeDa")
            If KoeDaGesehen = True Then
                KoeDa = -1
            Else
                KoeDa = "0"
            End If
        Else
            KoeDa = "0"
        End If

        If IsDBNull(BSVolk.Current("Weiselzellen")) = False Then
            WeiselzellenGesehen = BSVolk.Current("Weiselzellen")
            If WeiselzellenGesehen = True Then Weiselzellen = -1 Else Weiselzellen = "0"
        Else
            Weiselzellen = "0"
        End If

        If IsDBNull(BSVolk.Current("Stifte")) = False Then
            StifteGesehen = BSVolk.Current("Stifte")
            If StifteGesehen = True Then Stifte = -1 Else Stifte = "0"   ' Bruteier
        Else
            Stifte = "0"
        End If

        If IsDBNull(BSVolk.Current("Varroastaerke")) = False Then
            Varroastaerke = BSVolk.Current("Varroastaerke")
            ' An empty Varroastaerke stays empty, unlike the other fields, which get "0" or "1".
            If Varroastaerke = "" Then Varroastaerke = ""
        Else
            Varroastaerke = "0"
        End If

        If IsDBNull(BSVolk.Current("Varroazahl")) = False Then
            Varroazahl = BSVolk.Current("Varroazahl")
            ' An empty or DBNull mite count is stored as "0".
            If Varroazahl = "" Then Varroazahl = "0"
        Else
            Varroazahl = "0"
        End If

        ' Wertung is the upper limit for the ratings, and 0 means 4. For example, Sanftmut "6"
        ' with Wertung 0 is stored as 4.
        If Wertung = 0 Then Wertung = 4
        ' A non-numeric rating makes CInt or CByte throw. The assessment row and MoveNext are then
        ' not reached.
        SanftmutWert = CInt(Sanftmut)
        If SanftmutWert > Wertung Then SanftmutWert = Wertung
        If CByte(Schwarm) > Wertung Then Schwarm = Wertung
        Volkstaerke = CInt(Volksstaerke)
        If Volkstaerke > Wertung Then Volkstaerke = Wertung
        KoeDa = CInt(KoeDa)
        ' An empty herd book number is stored as the all-zero pattern used elsewhere as its
        ' default.
        If Zuchtbuchnr = "" Then Zuchtbuchnr = "00-000-00000-0000"
        Make_My_New_Id()
        ' Only the first 74 characters of the note go into Bemerkung. The three seen flags are
        ' stored as -1 or 0.
        SQL = "INSERT INTO Stockbeurteilung (ID,Datum,VolkID,Jahr,ZuchtbuchNr,Sanftmut,Schwarmneigung,Volksstärke,Wabensitz,VarroAnfangsBefall,Varroabefall,Futtervorrat,Bemerkung,KöZellen,Königingesehen, Stiftegesehen) VALUES ('" & MyNewID & "', '" & Dates & "', '" & Hochkomma(VolkID) & "', '" & Year & "', '" & Hochkomma(Zuchtbuchnr) & "', '" & SanftmutWert & "', '" & Hochkomma(Schwarm) & "', '" & Volkstaerke & "', '" & Hochkomma(Wabensitz) & "', '" & Hochkomma(Varroazahl) & "', '" & Hochkomma(Varroastaerke) & "', '" & Hochkomma(Futtervorrat) & "', '" & Hochkomma(Mid(AppNotice, 1, 74)) & "', '" & CInt(Weiselzellen) & "', '" & KoeDa & "', '" & CInt(Stifte) & "')"
        execNQuery(SQL)

        ' Advancing here lets a caller that loops over BSVolk process the next hive on its next
        ' call.
        BSVolk.MoveNext()
    End Sub

End Class
