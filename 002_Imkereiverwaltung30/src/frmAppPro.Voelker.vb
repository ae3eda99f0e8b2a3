' Loads bee colony records from the web server and shows them in the colonies grid of frmAppPro.
' Get_Voelker_aus_der_MYSQL_Datenbank requests get_hives.php for a key and splits the text answer
' with the form's separators into one flat array. It then reads that array in blocks of 56 pieces,
' one block per colony, into a fresh DataTable mDTVolk. Text placeholders become defaults, and
' several coded values also get an icon picked from the Images list. The table is bound through
' BSVolk to DGVVoelkerMYSQL, whose columns are hidden, titled and sized by name, and the status
' strip shows the row count.
#Region " Imports "

Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting
Imports Imkereiverwaltung_3._0.clsMathematics
Imports System.Diagnostics
Imports System.Net
Imports System.IO
Imports System.Security.Cryptography

#End Region

Partial Public Class frmAppPro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fetches the colony list for mKey, rebuilds mDTVolk, rebinds the grid and refreshes the
    ''' status text. It blocks until the whole server answer has been read. It writes many values
    ''' declared outside this method (DR, Stand, Zargen and the rest), so after it returns they hold
    ''' the values of the last record read.
    ''' </summary>
    Private Sub Get_Voelker_aus_der_MYSQL_Datenbank(ByVal mKey As String)
        Dim myWebRequest As WebRequest
        Dim myWebResponse As WebResponse
        Dim webURL As String
        ' mKey is appended to the query string as given, without encoding, so any characters in it
        ' that have special meaning in a URL reach the server unchanged.
        webURL = WebstringMain & "app/get_hives.php?mKey=" & mKey
        myWebRequest = WebRequest.Create(webURL)
        myWebRequest.Credentials = CredentialCache.DefaultCredentials

        ' GetResponse is outside the per-record Try, so a network or HTTP failure leaves this
        ' method with an exception before mDTVolk is replaced; the old table and grid stay as they
        ' were.
        myWebResponse = myWebRequest.GetResponse
        Dim myWebStream As Stream = myWebResponse.GetResponseStream
        Dim sr As New StreamReader(myWebStream)
        Dim result As String = sr.ReadToEnd
        Dim strResult As String

        strResult = result.ToString

        ' The full body is already in result, so closing the response here frees the connection
        ' before parsing starts.
        myWebResponse.Close()

        Dim stringArray As String()
        ' Pieces are counted only if non-empty, because RemoveEmptyEntries drops empty strings
        ' between adjacent separators. Every offset t+0 … t+55 below counts non-empty pieces only.
        stringArray = strResult.Split(separators, StringSplitOptions.RemoveEmptyEntries)

        ' S is the last valid index. An empty answer gives Length 0 and S = -1, so the loop below
        ' does not run and the grid is bound to an empty table.
        Dim S As Integer = stringArray.Length - 1

#Region "Ablage für die Daten aus der Mysql DB holen"
        ' A new table is built on every call, so rows from an earlier load never mix with the new
        ' ones. The column names below are the keys that both the row fill and the grid setup look
        ' up.
        mDTVolk = New DataTable
        ' Add columns to this DataTable before rows.
        ' The icon columns are typed Bitmap: Mono's grid makes an image column only for Bitmap, for Image it shows the type name.
        mDTVolk.Columns.Add("volkid", GetType(String))
        mDTVolk.Columns.Add("standid", GetType(String))
        mDTVolk.Columns.Add("Stand", GetType(String))
        mDTVolk.Columns.Add("Beutenkennung", GetType(String))
        mDTVolk.Columns.Add("Volk-OK", GetType(String))
        ' Each Bitmap column sits beside the text column holding the same code. The text column
        ' keeps the raw value and is hidden later, and the Bitmap column is what the grid shows.
        mDTVolk.Columns.Add("Volk-OKI", GetType(Bitmap))
        mDTVolk.Columns.Add("KoeDa", GetType(String))
        mDTVolk.Columns.Add("KoeDaI", GetType(Bitmap))
        mDTVolk.Columns.Add("Weiselzellen", GetType(String))
        mDTVolk.Columns.Add("WeiselzellenI", GetType(Bitmap))
        mDTVolk.Columns.Add("Stifte", GetType(String))
        mDTVolk.Columns.Add("StifteI", GetType(Bitmap))
        mDTVolk.Columns.Add("Zeichennr", GetType(String))
        mDTVolk.Columns.Add("Zeichenfarbe", GetType(String))
        mDTVolk.Columns.Add("ZeichenfarbeI", GetType(Bitmap))
        mDTVolk.Columns.Add("Paarung", GetType(String))
        mDTVolk.Columns.Add("PaarungI", GetType(Bitmap))
        mDTVolk.Columns.Add("Sanftmut", GetType(String))
        mDTVolk.Columns.Add("Schwarm", GetType(String))
        mDTVolk.Columns.Add("Volksstaerke", GetType(String))
        mDTVolk.Columns.Add("Wabensitz", GetType(String))
        mDTVolk.Columns.Add("Aend", GetType(String))
        mDTVolk.Columns.Add("AendI", GetType(Bitmap))
        mDTVolk.Columns.Add("Datum", GetType(String))
        mDTVolk.Columns.Add("Info", GetType(String))
        mDTVolk.Columns.Add("Beutentyp", GetType(String))
        mDTVolk.Columns.Add("Zargen", GetType(String))
        mDTVolk.Columns.Add("Brutwaben", GetType(String))
        mDTVolk.Columns.Add("Honigwaben", GetType(String))
        mDTVolk.Columns.Add("mittelwand", GetType(String))
        mDTVolk.Columns.Add("WabeZuAB", GetType(String))
        mDTVolk.Columns.Add("wabeAb", GetType(String))
        mDTVolk.Columns.Add("Gewicht", GetType(String))
        mDTVolk.Columns.Add("Drohnenschnitt", GetType(String))
        mDTVolk.Columns.Add("Trenngitter", GetType(String))
        mDTVolk.Columns.Add("Varroastaerke", GetType(String))
        mDTVolk.Columns.Add("VarroastaerkeI", GetType(Bitmap))
        mDTVolk.Columns.Add("Varroadatum", GetType(String))
        mDTVolk.Columns.Add("Varroazahl", GetType(String))
        mDTVolk.Columns.Add("Varroamedikament", GetType(String))
        mDTVolk.Columns.Add("Varroabehandlung", GetType(String))
        mDTVolk.Columns.Add("Varroamengeml", GetType(String))
        mDTVolk.Columns.Add("Futterdatum", GetType(String))
        mDTVolk.Columns.Add("Futtermenge", GetType(String))
        mDTVolk.Columns.Add("Futtersorte", GetType(String))
        mDTVolk.Columns.Add("Futterart", GetType(String))
        mDTVolk.Columns.Add("Futterzustand", GetType(String))
        mDTVolk.Columns.Add("Futtervorrat", GetType(String))
        mDTVolk.Columns.Add("honigraummenge", GetType(String))
        mDTVolk.Columns.Add("Honigraumdatum", GetType(String))
        mDTVolk.Columns.Add("Honigdatum", GetType(String))
        mDTVolk.Columns.Add("Honigsorte", GetType(String))
        mDTVolk.Columns.Add("Honigmenge", GetType(String))
        mDTVolk.Columns.Add("Schlupf", GetType(String))
        mDTVolk.Columns.Add("Eilage", GetType(String))
        mDTVolk.Columns.Add("Eingeweiselt", GetType(String))
        mDTVolk.Columns.Add("Rasse", GetType(String))
        mDTVolk.Columns.Add("Zuechter", GetType(String))
        mDTVolk.Columns.Add("Zuchtbuchnr", GetType(String))
        mDTVolk.Columns.Add("Abstammungm", GetType(String))
        mDTVolk.Columns.Add("Abstammungd", GetType(String))
        mDTVolk.Columns.Add("Pollen", GetType(String))
        mDTVolk.Columns.Add("Status", GetType(String))
#End Region

        ' i is reused as the image index for every icon column in turn, and each step sets it
        ' before its Images.Images(i) call.
        Dim i, iVolk, iKoeDa, iWeisel, iStift, iAend As Integer
        Dim ImageZeichen, ImagePaar, ImageVolk, ImageKoeDa, ImageWeical, ImageStift, ImageAend, ImageVaroa As Image
        Dim Statusvolk As String

        ' Each colony occupies exactly 56 consecutive pieces, so t jumps from record start to
        ' record start: 0, 56, 112 and so on. If the piece count is not a multiple of 56, the last
        ' block runs past the array end and its first out-of-range read throws inside the Try.
        For t As Integer = 0 To S Step 56
            ' The Try is per record, so a bad record is reported and skipped while the loop goes
            ' on with the next block at t+56.
            Try
                ' DR is not local. A record that fails halfway leaves a half-filled row that is
                ' never added to the table.
                DR = mDTVolk.NewRow()

                ' The colony id is stored as received, with no placeholder check.
                DR("volkid") = stringArray(t)

                ' The same three placeholders (empty, a single blank, the text null) are turned
                ' into a default for nearly every field. For standid, "null" becomes "0".
                Standidi = stringArray(t + 2)
                If Standidi = "" Or Standidi = " " Or Standidi = "null" Then Standidi = "0"
                DR("standid") = Standidi

                ' Add the values to this row.      
                Stand = stringArray(t + 3)
                If Stand = "" Or Stand = " " Or Stand = "null" Then Stand = "0"
                DR("Stand") = Stand

                ' Some fields go through CheckLeer and others through CheckZahl before the
                ' placeholder test. The test is applied to whatever those helpers return.
                Beutenkennung = CheckLeer(stringArray(t + 4))
                If Beutenkennung = "" Or Beutenkennung = " " Or Beutenkennung = "null" Then Beutenkennung = "0"
                DR("Beutenkennung") = Beutenkennung

                Beutentyp = stringArray(t + 5)
                If Beutentyp = "" Or Beutentyp = " " Or Beutentyp = "null" Then Beutentyp = "0"
                DR("Beutentyp") = Beutentyp

                Zargen = CheckZahl(stringArray(t + 6))
                If Zargen = "" Or Zargen = " " Or Zargen = "null" Then Zargen = "0"
                DR("Zargen") = Zargen

                Brutwaben = CheckZahl(stringArray(t + 7))
                If Brutwaben = "" Or Brutwaben = " " Or Brutwaben = "null" Then Brutwaben = "0"
                DR("Brutwaben") = Brutwaben

                Honigwaben = CheckZahl(stringArray(t + 8))
                If Honigwaben = "" Or Honigwaben = " " Or Honigwaben = "null" Then Honigwaben = "0"
                ' Only Honigwaben, Rasse, Schlupf, Eilage and Eingeweiselt are trimmed before they
                ' are stored.
                DR("Honigwaben") = Trim(Honigwaben)

                Mittelwand = CheckZahl(stringArray(t + 9))
                If Mittelwand = "" Or Mittelwand = " " Or Mittelwand = "null" Then Mittelwand = "0"
                DR("mittelwand") = Mittelwand

                WabeZuAB = CheckZahl(stringArray(t + 10))
                If WabeZuAB = "" Or WabeZuAB = " " Or WabeZuAB = "null" Then WabeZuAB = "0"
                DR("WabeZuAB") = WabeZuAB

                WabeAb = CheckZahl(stringArray(t + 11))
                If WabeAb = "" Or WabeAb = " " Or WabeAb = "null" Then WabeAb = "0"
                DR("wabeAb") = WabeAb

                Drohnenschnitt = CheckLeer(stringArray(t + 12))
                If Drohnenschnitt = "" Or Drohnenschnitt = " " Or Drohnenschnitt = "null" Then Drohnenschnitt = "0"
                DR("Drohnenschnitt") = Drohnenschnitt

                Trenngitter = CheckLeer(stringArray(t + 13))
                If Trenngitter = "" Or Trenngitter = " " Or Trenngitter = "null" Then Trenngitter = "0"
                DR("Trenngitter") = Trenngitter

                Honigraummenge = CheckLeer(stringArray(t + 14))
                If Honigraummenge = "" Or Honigraummenge = " " Or Honigraummenge = "null" Then Honigraummenge = "0"
                DR("honigraummenge") = Honigraummenge

                Honigraumdatum = CheckLeer(stringArray(t + 15))
                If Honigraumdatum = "" Or Honigraumdatum = " " Or Honigraumdatum = "null" Then Honigraumdatum = "0"
                DR("Honigraumdatum") = Honigraumdatum

                Gewicht = CheckZahl(stringArray(t + 16))
                If Gewicht = "" Or Gewicht = " " Or Gewicht = "null" Then Gewicht = "0"
                DR("Gewicht") = Gewicht

                Rasse = CheckLeer(stringArray(t + 17))
                ' Rasse is the one field whose placeholder default is "?" rather than "0".
                If Rasse = "" Or Rasse = " " Or Rasse = "null" Then Rasse = "?"
                DR("Rasse") = Trim(Rasse)

                Schlupf = CheckLeer(stringArray(t + 18))
                ' Schlupf and Eilage also treat "?" as empty, so a "?" coming from the server is
                ' stored as "0".
                If Schlupf = "" Or Schlupf = " " Or Schlupf = "null" Or Schlupf = "?" Then Schlupf = "0"
                DR("Schlupf") = Trim(Schlupf)

                Eilage = CheckLeer(stringArray(t + 19))
                If Eilage = "" Or Eilage = " " Or Eilage = "null" Or Eilage = "?" Then Eilage = "0"
                DR("Eilage") = Trim(Eilage)

                Eingeweiselt = CheckLeer(stringArray(t + 20))
                If Eingeweiselt = "" Or Eingeweiselt = " " Or Eingeweiselt = "null" Then Eingeweiselt = "0"
                DR("Eingeweiselt") = Trim(Eingeweiselt)

                ' Zeichenfarbe is clamped to 0..5 before it picks an icon. Code 0 uses image 13,
                ' and codes 1..5 map to images 5..9 (i + 4). Example: "3" gives i = 7. Val of
                ' non-numeric text is 0, so such text also ends at image 13.
                Zeichenfarbe = CheckZahl(stringArray(t + 21))
                If Zeichenfarbe = "" Or Zeichenfarbe = " " Or Zeichenfarbe = "null" Then Zeichenfarbe = "0"
                If Val(Zeichenfarbe) < 0 Then Zeichenfarbe = "0"
                If Val(Zeichenfarbe) > 5 Then Zeichenfarbe = "5"
                i = Val(Zeichenfarbe)
                If i = 0 Then i = 13 Else i = i + 4
                ImageZeichen = Images.Images(i)
                DR("ZeichenfarbeI") = ImageZeichen
                ' The clamped value, not the raw server value, is what the hidden Zeichenfarbe
                ' column keeps.
                DR("Zeichenfarbe") = Zeichenfarbe

                Zeichennr = CheckZahl(stringArray(t + 22))
                If Zeichennr = "" Or Zeichennr = " " Or Zeichennr = "null" Then Zeichennr = "0"
                DR("Zeichennr") = Zeichennr

                Zuechter = CheckLeer(stringArray(t + 23))
                If Zuechter = "" Or Zuechter = " " Or Zuechter = "null" Then Zuechter = "0"
                DR("Zuechter") = Zuechter

                Abstammungm = CheckLeer(stringArray(t + 24))
                If Abstammungm = "" Or Abstammungm = " " Or Abstammungm = "null" Then Abstammungm = "0"
                DR("Abstammungm") = Abstammungm

                Abstammungd = CheckLeer(stringArray(t + 25))
                If Abstammungd = "" Or Abstammungd = " " Or Abstammungd = "null" Then Abstammungd = "0"
                DR("Abstammungd") = Abstammungd

                ' Paarung is forced into 1..6. Anything below 1, including the "0" default,
                ' becomes "5". Images 10..15 are then picked by Val + 9. Example: an empty field
                ' becomes "0", then "5", then i = 14, and "5" is stored.
                Paarung = CheckZahl(stringArray(t + 26))
                If Paarung = "" Or Paarung = " " Or Paarung = "null" Then Paarung = "0"
                If Val(Paarung) < 1 Then Paarung = "5"
                If Val(Paarung) > 6 Then Paarung = "6"
                i = Val(Paarung) + 9
                ImagePaar = Images.Images(i)
                DR("PaarungI") = ImagePaar
                DR("Paarung") = Paarung

                Zuchtbuchnr = CheckLeer(stringArray(t + 27))
                If Zuchtbuchnr = "" Or Zuchtbuchnr = " " Or Zuchtbuchnr = "null" Then Zuchtbuchnr = "0"
                DR("Zuchtbuchnr") = Zuchtbuchnr

                Sanftmut = CheckZahl(stringArray(t + 28))
                If Sanftmut = "" Or Sanftmut = " " Or Sanftmut = "null" Then Sanftmut = "0"
                DR("Sanftmut") = Sanftmut

                Schwarm = CheckZahl(stringArray(t + 29))
                If Schwarm = "" Or Schwarm = " " Or Schwarm = "null" Then Schwarm = "0"
                DR("Schwarm") = Schwarm

                Volksstaerke = CheckZahl(stringArray(t + 30))
                If Volksstaerke = "" Or Volksstaerke = " " Or Volksstaerke = "null" Then Volksstaerke = "0"
                DR("Volksstaerke") = Volksstaerke

                Wabensitz = CheckZahl(stringArray(t + 31))
                If Wabensitz = "" Or Wabensitz = " " Or Wabensitz = "null" Then Wabensitz = "0"
                DR("Wabensitz") = Wabensitz

                ' Only the code 1 selects image 4. Every other Volk-OK value, including the "0"
                ' default, selects image 13.
                VolkOK = CheckZahl(stringArray(t + 32))
                If VolkOK = "" Or VolkOK = " " Or VolkOK = "null" Then VolkOK = "0"
                iVolk = Val(VolkOK)
                If iVolk = 1 Then i = 4 Else i = 13
                ImageVolk = Images.Images(i)
                DR("Volk-OKI") = ImageVolk
                DR("Volk-OK") = VolkOK

                ' The icon test is the reverse here: 0 selects image 21, and any non-zero value
                ' selects image 4.
                KoeDa = CheckZahl(stringArray(t + 33))
                If KoeDa = "" Or KoeDa = " " Or KoeDa = "null" Then KoeDa = "0"
                iKoeDa = Val(KoeDa)
                If iKoeDa = 0 Then i = 21 Else i = 4
                ImageKoeDa = Images.Images(i)
                DR("KoeDaI") = ImageKoeDa
                DR("KoeDa") = KoeDa

                ' Weiselzellen 0 selects image 3, and any other value selects image 2.
                Weiselzellen = CheckZahl(stringArray(t + 34))
                If Weiselzellen = "" Or Weiselzellen = " " Or Weiselzellen = "null" Then Weiselzellen = "0"
                iWeisel = Val(Weiselzellen)
                If iWeisel = 0 Then i = 3 Else i = 2
                ImageWeical = Images.Images(i)
                DR("WeiselzellenI") = ImageWeical
                DR("Weiselzellen") = Weiselzellen

                ' Stifte 0 selects image 1, and any other value selects image 0.
                Stifte = CheckZahl(stringArray(t + 35))
                If Stifte = "" Or Stifte = " " Or Stifte = "null" Then Stifte = "0"
                iStift = Val(Stifte)
                If iStift = 0 Then i = 1 Else i = 0
                ImageStift = Images.Images(i)
                DR("StifteI") = ImageStift
                DR("Stifte") = Stifte

                ' The Aend codes 0 and 2 share image 15, 1 uses image 16 and 3 uses image 13.
                Aend = CheckZahl(stringArray(t + 36))
                If Aend = "" Or Aend = " " Or Aend = "null" Then Aend = "0"
                iAend = Val(Aend)
                If iAend = 0 Or iAend = 2 Then i = 15
                If iAend = 1 Then i = 16
                If iAend = 3 Then i = 13
                ImageAend = Images.Images(i)
                DR("AendI") = ImageAend
                DR("Aend") = Aend

                ' Values below 0 become "0", and values above 3 become "2". Example: "5" is stored
                ' as "2".
                Varroastaerke = CheckZahl(stringArray(t + 37))
                If Varroastaerke = "" Or Varroastaerke = " " Or Varroastaerke = "null" Then Varroastaerke = "0"
                If Val(Varroastaerke) < 0 Then Varroastaerke = "0"
                If Val(Varroastaerke) > 3 Then Varroastaerke = "2"
                ' The comparison with 0 converts the string to a number. Code 0 selects image 20,
                ' and codes 1..3 select images 17..19 (Val + 16). Example: "2" gives i = 18.
                If (Varroastaerke = 0) Then i = 20 Else i = Val(Varroastaerke) + 16
                ImageVaroa = Images.Images(i)
                DR("VarroastaerkeI") = ImageVaroa
                DR("Varroastaerke") = Varroastaerke

                Varroazahl = CheckZahl(stringArray(t + 38))
                If Varroazahl = "" Or Varroazahl = " " Or Varroazahl = "null" Then Varroazahl = "0"
                DR("Varroazahl") = Varroazahl

                VarroaDatum = CheckLeer(stringArray(t + 39))
                If VarroaDatum = "" Or VarroaDatum = " " Or VarroaDatum = "null" Then VarroaDatum = "0"
                DR("Varroadatum") = VarroaDatum

                Varroamedikament = CheckLeer(stringArray(t + 40))
                If Varroamedikament = "" Or Varroamedikament = " " Or Varroamedikament = "null" Then Varroamedikament = "0"
                DR("Varroamedikament") = Varroamedikament

                Varroabehandlung = CheckLeer(stringArray(t + 41))
                If Varroabehandlung = "" Or Varroabehandlung = " " Or Varroabehandlung = "null" Then Varroabehandlung = "0"
                DR("Varroabehandlung") = Varroabehandlung

                Varroamengeml = CheckLeer(stringArray(t + 42))
                If Varroamengeml = "" Or Varroamengeml = " " Or Varroamengeml = "null" Then Varroamengeml = "0"
                DR("Varroamengeml") = Varroamengeml

                Futterdatum = CheckLeer(stringArray(t + 43))
                If Futterdatum = "" Or Futterdatum = " " Or Futterdatum = "null" Then Futterdatum = "0"
                DR("Futterdatum") = Futterdatum

                ' Futtermenge, Pollen and Status are read raw, without CheckLeer or CheckZahl, and
                ' only the placeholder test is applied.
                Futtermenge = stringArray(t + 44)
                If Futtermenge = "" Or Futtermenge = " " Or Futtermenge = "null" Then Futtermenge = "0"
                DR("Futtermenge") = Futtermenge

                Futtersorte = CheckLeer(stringArray(t + 45))
                If Futtersorte = "" Or Futtersorte = " " Or Futtersorte = "null" Then Futtersorte = "0"
                DR("Futtersorte") = Futtersorte

                Futterart = CheckLeer(stringArray(t + 46))
                If Futterart = "" Or Futterart = " " Or Futterart = "null" Then Futterart = "0"
                DR("Futterart") = Futterart

                Futterzustand = CheckZahl(stringArray(t + 47))
                If Futterzustand = "" Or Futterzustand = " " Or Futterzustand = "null" Then Futterzustand = "0"
                DR("Futterzustand") = Futterzustand

                Futtervorrat = CheckLeer(stringArray(t + 48))
                If Futtervorrat = "" Or Futtervorrat = " " Or Futtervorrat = "null" Then Futtervorrat = "0"
                DR("Futtervorrat") = Futtervorrat

                Honigdatum = CheckLeer(stringArray(t + 49))
                If Honigdatum = "" Or Honigdatum = " " Or Honigdatum = "null" Then Honigdatum = "0"
                DR("Honigdatum") = Honigdatum

                Honigsorte = CheckLeer(stringArray(t + 50))
                If Honigsorte = "" Or Honigsorte = " " Or Honigsorte = "null" Then Honigsorte = "0"
                DR("Honigsorte") = Honigsorte

                Honigmenge = CheckLeer(stringArray(t + 51))
                If Honigmenge = "" Or Honigmenge = " " Or Honigmenge = "null" Then Honigmenge = "0"
                DR("Honigmenge") = Honigmenge

                Pollen = stringArray(t + 52)
                If Pollen = "" Or Pollen = " " Or Pollen = "null" Then Pollen = "0"
                DR("Pollen") = Pollen

                ' A status placeholder is stored as "0", the same as the other fields.
                Statusvolk = stringArray(t + 53)
                If Statusvolk = "" Or Statusvolk = " " Or Statusvolk = "null" Then Statusvolk = "0"
                DR("Status") = Statusvolk

                ' Datum and Info get no placeholder default, so whatever CheckLeer returns is
                ' stored.
                DR("Datum") = CheckLeer(stringArray(t + 54))
                DR("Info") = CheckLeer(stringArray(t + 55))

                ' A row is added only after all 56 pieces of its record were read without an
                ' exception.
                mDTVolk.Rows.Add(DR)
                ' AcceptChanges marks the new row Unchanged, so the table shows no pending
                ' additions to code that reads row states.
                mDTVolk.AcceptChanges()

            Catch ex As Exception
                ' The full exception goes to the debug output, and the user sees only its message
                ' under the "achtung" term. One box appears for each failing record.
                Debug.Print(ex.ToString)
                MessageBox.Show(ex.Message, Terms.GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        Next

        ' Binding through BSVolk lets the MoveLast at the end move the grid's current row.
        BSVolk.DataSource = mDTVolk

        ' The grid columns used below come from the columns of the table just bound. They are set
        ' up only after this assignment because they are looked up by their names.
        DGVVoelkerMYSQL.DataSource = BSVolk

        ' mKeyDurchsicht holds the "datum" term, which is used as a prefix for several headers
        ' below, for example "<datum>/<varroa>".
        Dim mKeyDurchsicht As String = Terms.GetTerm("datum")
        Dim myImageColumn As New DataGridViewImageColumn()
        Dim myImageColumn2 As New DataGridViewImageColumn()
        Dim l As Byte = 0

        ' Mono finds a grid column only by its exact name, so the names below keep the table's case.
        With DGVVoelkerMYSQL
            '------------------------------------------------
            ' Set column header characteristics.        
            .Columns("standid").Visible = False
            ' The id columns and the raw code columns that back the icon columns are hidden, so
            ' the grid shows only readable values and images.
            .Columns("volkid").Visible = False
            .Columns("wabeAb").Visible = False
            .Columns("WabeZuAB").Visible = False
            .Columns("mittelwand").Visible = False
            .Columns("honigraummenge").Visible = False
            .Columns("Futterzustand").Visible = False
            .Columns("Pollen").Visible = False

            ' Headers come from Terms.GetTerm keys. Narrow widths of 25 are used for short numeric
            ' counts, and 85 for date-like text.
            .Columns("Stand").HeaderText = Terms.GetTerm("bienenstand")
            .Columns("Beutenkennung").HeaderText = Terms.GetTerm("beutenkennung")
            .Columns("Beutenkennung").Width = 100
            .Columns("Zargen").HeaderText = Terms.GetTerm("zargen")
            .Columns("Zargen").Width = 25
            .Columns("Beutentyp").HeaderText = Terms.GetTerm("beutentyp")
            .Columns("Beutentyp").Width = 25
            .Columns("Brutwaben").HeaderText = Terms.GetTerm("brutwabe")
            .Columns("Brutwaben").Width = 25
            .Columns("Honigwaben").HeaderText = Terms.GetTerm("honigwabe")
            .Columns("Honigwaben").Width = 25
            .Columns("Trenngitter").HeaderText = Terms.GetTerm("trenngitter")
            ' Date-like columns get the "d" format and right alignment. The "Honigraumdatum"
            ' column is only aligned and keeps its own column name as its header.
            .Columns("Trenngitter").DefaultCellStyle.Format = "d"
            .Columns("Trenngitter").Width = 85
            .Columns("Trenngitter").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Drohnenschnitt").HeaderText = Terms.GetTerm("drohnenbrut")
            .Columns("Drohnenschnitt").DefaultCellStyle.Format = "d"
            .Columns("Drohnenschnitt").Width = 85
            .Columns("Honigraumdatum").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Drohnenschnitt").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Gewicht").HeaderText = Terms.GetTerm("Gewicht")
            .Columns("Gewicht").Width = 25
            .Columns("Rasse").HeaderText = Terms.GetTerm("Rasse")
            .Columns("Zeichennr").HeaderText = Terms.GetTerm("Zeichennummer")
            .Columns("Zeichennr").Width = 25

            ' Each icon column takes the header of its code, and the code column next to it is
            ' hidden. The width of 38 is shared by the icon columns, except VarroastaerkeI, which
            ' uses 25.
            .Columns("ZeichenfarbeI").HeaderText = Terms.GetTerm("Zeichenfarbe")
            .Columns("ZeichenfarbeI").Width = 38
            .Columns("Zeichenfarbe").Visible = False

            .Columns("Zuechter").HeaderText = Terms.GetTerm("zuechter")
            .Columns("Zuchtbuchnr").HeaderText = Terms.GetTerm("zuchtbuchnummer")
            .Columns("Eilage").HeaderText = Terms.GetTerm("eilage")
            .Columns("Eilage").DefaultCellStyle.Format = "d"
            .Columns("Eilage").Width = 85
            .Columns("Eilage").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Schlupf").HeaderText = Terms.GetTerm("schlupf")
            .Columns("Schlupf").DefaultCellStyle.Format = "d"
            .Columns("Schlupf").Width = 85
            .Columns("Schlupf").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Eingeweiselt").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Eingeweiselt").DefaultCellStyle.Format = "d"
            .Columns("Eingeweiselt").Width = 85
            .Columns("Eingeweiselt").HeaderText = Terms.GetTerm("königinwechsel")
            .Columns("Sanftmut").HeaderText = Terms.GetTerm("sanftmut")
            .Columns("Sanftmut").Width = 25
            .Columns("Schwarm").HeaderText = Terms.GetTerm("schwarmneigung")
            .Columns("Schwarm").Width = 25
            .Columns("Wabensitz").HeaderText = Terms.GetTerm("Wabensitz")
            .Columns("Wabensitz").Width = 25
            .Columns("Volksstaerke").HeaderText = Terms.GetTerm("volksstaerke")
            .Columns("Volksstaerke").Width = 25

            ' Volk-OKI shows the icon chosen from the Volk-OK code, where only 1 selects image 4.
            .Columns("Volk-OKI").Width = 38
            .Columns("Volk-OKI").HeaderText = Terms.GetTerm("ok")
            .Columns("Volk-OK").Visible = False
            .Columns("KoeDaI").HeaderText = Terms.GetTerm("königin")
            .Columns("KoeDaI").Width = 38
            .Columns("KoeDa").Visible = False
            .Columns("PaarungI").HeaderText = Terms.GetTerm("paarung")
            .Columns("PaarungI").Width = 38
            .Columns("Paarung").Visible = False
            .Columns("WeiselzellenI").HeaderText = Terms.GetTerm("königinzellen")
            .Columns("WeiselzellenI").Width = 38
            .Columns("Weiselzellen").Visible = False
            .Columns("StifteI").HeaderText = Terms.GetTerm("eier")
            .Columns("StifteI").Width = 38
            .Columns("Stifte").Visible = False
            .Columns("AendI").HeaderText = Terms.GetTerm("königintauschen")
            .Columns("AendI").Width = 38
            .Columns("Aend").Visible = False
            .Columns("Abstammungm").HeaderText = Terms.GetTerm("abstammnungm")
            .Columns("Abstammungd").HeaderText = Terms.GetTerm("abstammnungd")
            ' The check-date columns for varroa, feed and honey combine the date term with their
            ' topic, separated by "/".
            .Columns("Varroadatum").HeaderText = mKeyDurchsicht + "/" + Terms.GetTerm("varroa")
            .Columns("Varroadatum").DefaultCellStyle.Format = "d"
            .Columns("Varroadatum").Width = 85
            .Columns("Varroadatum").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("VarroastaerkeI").HeaderText = Terms.GetTerm("varroamenge")
            .Columns("VarroastaerkeI").Width = 25
            .Columns("Varroastaerke").Visible = False
            .Columns("Varroazahl").HeaderText = Terms.GetTerm("varroaanfangsbefall")
            .Columns("Varroazahl").Width = 50
            .Columns("Varroabehandlung").HeaderText = Terms.GetTerm("varroabehandlung")
            .Columns("Varroabehandlung").Width = 50
            .Columns("Varroamedikament").HeaderText = Terms.GetTerm("medikament")
            .Columns("Varroamedikament").Width = 50
            .Columns("Varroamengeml").HeaderText = Terms.GetTerm("menge")
            .Columns("Varroamengeml").Width = 25
            .Columns("Futterdatum").HeaderText = mKeyDurchsicht + "/" + Terms.GetTerm("futter")
            .Columns("Futterdatum").DefaultCellStyle.Format = "d"
            .Columns("Futterdatum").Width = 85
            .Columns("Futterdatum").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Futtersorte").HeaderText = Terms.GetTerm("futtersorte")
            .Columns("Futtermenge").HeaderText = Terms.GetTerm("futtermenge")
            .Columns("Futtermenge").Width = 25
            ' The Futterart header joins two terms, "flüssig" and "fest", with "/", because the
            ' column holds either kind.
            .Columns("Futterart").HeaderText = Terms.GetTerm("flüssig") & "/" & Terms.GetTerm("fest")
            .Columns("Futterart").Width = 25
            .Columns("Futtervorrat").HeaderText = Terms.GetTerm("futtervvorrat")
            .Columns("Futtervorrat").Width = 25
            .Columns("Honigdatum").HeaderText = mKeyDurchsicht + "/" + Terms.GetTerm("honig")
            .Columns("Honigdatum").DefaultCellStyle.Format = "d"
            .Columns("Honigdatum").Width = 85
            .Columns("Honigdatum").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Honigsorte").HeaderText = Terms.GetTerm("honigsorte")
            .Columns("Honigsorte").Width = 50
            .Columns("Honigmenge").HeaderText = Terms.GetTerm("honigernte")
            .Columns("Honigmenge").Width = 25
            .Columns("Status").HeaderText = Terms.GetTerm("status")
            .Columns("Datum").HeaderText = Terms.GetTerm("durchsicht")
            .Columns("Datum").Width = 85
            .Columns("Datum").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Info").HeaderText = Terms.GetTerm("notiz")
        End With

        ' MoveLast makes the last loaded colony the current row in the grid.
        BSVolk.MoveLast()
        ' The strip is made visible here, once a load has reached this point; a failed request
        ' never gets this far.
        TSImk1.Visible = True
        ' The status text is the grid's row count followed by the "bienenvölker" term, for example
        ' "12 " plus that term for twelve rows.
        STTS1.Text = DGVVoelkerMYSQL.RowCount & " " & Terms.GetTerm("bienenvölker")

    End Sub
End Class
