' Holds the application's global state as public module fields: remembered IDs, years and tab
' indexes that forms use to hand context to each other, mode flags, shared SQL and message
' strings, print margins, fonts, Excel interop handles and HTTP objects. Paths, addresses and file
' names are derived at module initialization from application metadata and from other fields, in
' declaration order. A field can therefore only build on fields declared above it; one declared
' later would still hold Nothing. Two enums list Office applications and releases.
Imports Microsoft.Office.Interop
Imports System.Drawing
Imports System.Net
Imports System.IO
Imports System.Text

Module modVariablen

    Public Enum MSOfficeComponent
        MSAccess
        MSExcel
        MSOutlook
        MSPowerPoint
        MSWord
    End Enum

    ''' <summary>
    ''' The values match the internal major version numbers that these Office releases report.
    ''' </summary>
    Public Enum MSOfficeVersion
        Office95 = 7
        Office97 = 8
        Office2000 = 9
        OfficeXP = 10
        Office2003 = 11
    End Enum


    ''' <summary>
    ''' Only the major part is kept, so releases that share a major number cannot be told apart.
    ''' </summary>
    Public Betriebssystem As Integer = Environment.OSVersion.Version.Major
    Public Sumse2 As String = "516813-"
    Public Sums17 As String = "#"
    ''' <summary>
    ''' A second connection on the same connection string as mCnn, private to this module.
    ''' </summary>
    Dim conn As New OleDb.OleDbConnection(mCnnStr)
    Public VersionServer As Integer
    Public VersionThis As Integer
    Public NutzungAKzeptiert As Boolean = False
    Public TitleVersion As String
    Public Programmversion As String = String.Format("Version {0}", My.Application.Info.Version.ToString)

    ''' <summary>
    ''' Shared Excel interop handles; they stay Nothing until code elsewhere assigns them.
    ''' </summary>
    Public xlApp As Excel.Application
    Public xlBook As Excel.Workbook
    Public xlSheet As Excel.Worksheet

    Public Headstream As String
    Public MyMe As String
    Public AppName As String = "Imkereiverwaltung 3.0"
    ''' <summary>
    ''' Evaluates to "Imkereiverwaltung 3.0.exe".
    ''' </summary>
    Public sMainVersion As String = AppName & ".exe"

    Public MyMea As String
    Public MyMeb As String
    Public netz As String = "http://www."
    Public MyMailPasswort As String = "<MAIL_PASSWORD>"
    ''' <summary>
    ''' The prefix "Mail_00000_" is 11 characters, so Mid(MyMailAcount, 12, 9) used below yields the
    ''' first nine characters of the lowercased company name.
    ''' </summary>
    Public MyMailAcount As String = "Mail_00000_" & My.Application.Info.CompanyName.ToLower
    Public meinName As String = Mid(My.Application.Info.Copyright, 13, 12)
    Public MyMailAdress As String
    Public MyMailclient As String


    Public Mystream As String = "@ABCDEFGHIJKLMNOPQRSTUVWXYZ[\]0123456789#^_`abcdefghijklmnopqrstuvwxyz"
    Public nModuls As Long
    Public Mystr As String

    Public DruckTabelle As String
    Public DruckReport As String

    Public ip_adresse As String



    Public mNumDecimales As Integer   'um wieviele Stellen soll gerundet werden

    Public CounterID As Integer
    Public Counter1 As Integer
    Public Counter2 As Integer
    Public Counter3 As Integer
    Public MyNewID As Integer
    Public NewCounterID As Integer
    Public IDCounter As Integer

    ''' <summary>
    ''' Page margins kept as Short values.
    ''' </summary>
    Public LeftMM As Short
    Public RightMM As Short
    Public TopMM As Short
    Public BottomMM As Short
    ''' <summary>
    ''' One PageSettings instance shared by every caller, so changes made by one print path carry
    ''' over to the next.
    ''' </summary>
    Public newPageSettings As New Drawing.Printing.PageSettings

    Public GJahr As Int16
    Public GJBeginn As Int16
    Public GJEnde As Int16

    Public Jahr As Int32
    Public JetzJahr As Int32
    Public Monat As Int32
    Public Datum As String

    Public GJahrBeginn As Integer                         ' Merker für Geschäftsjahrbeginn

    Public ClickID As Integer
    Public ClickAID As Integer
    Public MerkID As Integer
    Public VolkID As Integer
    Public StandID As Integer
    Public PflanzenID As Integer
    Public VolkIDMerk As Integer
    Public ScreenID As Integer
    Public KöniginNr As Integer
    Public Menge As Short
    ' Merkvariable für Aufruf unterformulare
    Public BelegstelleID As Integer                       ' Merker für Belegstelle
    Public Geschäftsjahr As Integer                       'Merker für Geschäftsjahr
    ' Merkvariable für Aufruf unterformulare

    Public AktuellesJahr As Integer                       'Merker für Geschäftsjahr
    Public AktivTabulator As Short                        ' Merker für aktiv Tabulator
    Public AktuellesJahrSchleuderung As Short             'Merker für Geschäftsjahr Schleuderung
    Public AktivTabulatorSchleuderung As Short            ' Merker für aktiv Tabulator bei Schleuderung
    Public AktuellesJahrKasse As Short                    'Merker für Geschäftsjahr Kasse
    Public AktivTabulatorKasse As Short                   ' Merker für aktiv Tabulator bei Kasse
    Public AktuellesJahrAbfüllung As Short                'Merker für Geschäftsjahr Abfüllung
    Public AktivTabulatorAbfüllung As Short               ' Merker für aktiv Tabulator bei Abfüllung
    Public AktuellesJahrZucht As Short                    'Merker für Geschäftsjahr Zucht
    Public AktivTabulatorZucht As Short                   ' Merker für aktiv Tabulator bei Zucht
    Public AktuellesJahrZuchtPaarung As Short             'Merker für Geschäftsjahr Zucht Paarung
    Public AktivTabulatorZuchtPaarung As Short            ' Merker für aktiv Tabulator bei Zucht Paarung
    Public AktivTabulatorZuchtBesamung As Short           ' Merker für aktiv Tabulator bei Zucht Besamung
    Public AktivTabulatorBluezeiten As Short              ' Merker für aktiv Tabulator bei Bluezeiten
    Public AktivTabulatorDrohnen As Short                 ' Merker für aktiv Tabulator bei Drohnen
    Public AktuellesJahrZuchtBesamung As Integer          'Merker für Geschäftsjahr Zucht Besamung

    Public AktuellesJahrWetter As Integer                 'Merker für Geschäftsjahr Wetter
    Public AktivTabulatorWetter As Integer                ' Merker für aktiv Tabulator bei Wetter
    Public AktuellerMonatWetter As Integer                ' Merker für aktiv Monat bei Wetter
    Public AktivTabulatorMonatWetter As Integer           ' Merker für aktiv Tabulator bei Monat Wetter
    Public AktivTabulatorBestandsbuch As Short
    Public AktuellesJahrBestandsbuch As Integer            'Merker für Geschäftsjahr Bestandsbuch
    Public AktuellerMonat As Integer
    Public AktivTabulatorHistorie As Short
    Public AktuellesJahrHistorie As Integer
    Public AktuellesJahrBlühzeiten As Integer
    Public AktuellesJahrDrohnen As Integer
    Public AktivTabulatorBlühzeiten As Short
    Public AktivTabulatorLager As Short                   ' Merker für aktiv Tabulator bei Lagerverwaltung
    Public AktuelleKöniginStammbaum As Integer
    Public AktuelleZuchtserie As Integer

    Public Auftragsnummer As Integer
    Public Artikelnummer As Integer
    Public ZuchtserieCounter As Integer
    Public BelegstellenCounter As Integer
    Public BesamungCounter As Integer

    Public ZuchtserieErfolgsmenge As Integer

    Public Zuchtserie As String = ""
    Public AktivTabulatorArtikelGruppe As String
    Public AktivTabulatorArtikelGruppeInt As Short

    Public DesignCodex As Byte
    Public Wertung As Byte

    Public Code_RowsDefaultCellStyle As Color
    Public Code_AlternatingRowsDefaultCellStyle As Color
    Public Code_SelectionBackColor As Color
    Public Code_SelectionForeColor As Color

    Public DesignCode5 As Integer
    Public DesignCode6 As Integer
    Public DesignCode7 As Integer
    Public DesignCode8 As Integer
    Public DesignCode9 As Integer
    Public Code_RowsDefaultCellStyle0 As Integer


    Public Beginntag As Date
    Public BeginnVar As Short

    Public MeineVersion As String = ""

    Public mykeykey As String
    Public Vorbelegung As Short = 0
    Public KommeVonVariable As Short = 0
    ''' <summary>
    ''' Werte von KommeVonVariable, die frmAdresseHolen auswertet.
    ''' </summary>
    Public Enum enumFormName As Short
        frmZuchtBesamungsbuch = 35
        frmZuchtBesamungsbuchDrohnen = 36
        frmStandVerpaechter = 83
    End Enum

    ''' <summary>
    ''' Captured once when the module initializes, so it does not follow later changes of the
    ''' formatting culture.
    ''' </summary>
    Public Währungssymbol As String = ci.NumberFormat.CurrencySymbol
    Public TranslationByGoogle As Boolean = False
    Public BasisModul As Boolean = False
    Public AuftragsModul As Boolean = False
    Public ZuchtModul As Boolean = False
    Public AppModul As Boolean = False
    Public SpracheGeändert As Boolean = False
    Public Changed As Boolean = False
    Public BevorzugteDarstellung As Boolean = True
    Public AutoUpdateCheck As Boolean = True

    Public KommeVomStand As Boolean = False
    Public KommeVomStandBesuch As Boolean = False
    Public KommeVonVisualisierung As Boolean = False
    Public KommeVonZuchtSerien As Boolean = False
    Public KommeVonZuchtbuch As Boolean = False
    Public KommeVonZuchtKönigin As Boolean = False
    Public KommeVonZuchtVerwendung As Boolean = False
    Public KommeVonStockkarte As Boolean = False
    Public StartCheckUpdate As Boolean = True

    Public UpgradeThisVersion As Boolean = False
    Public BuckiModus As Boolean
    Public NeuerSprachEintrag As Boolean = False
    Public DruckAusrichtung As Boolean = True
    Public KasseÄndernModus As Boolean = False

    Public n As Integer
    Public i As Integer
    Public ImageNummer As Integer
    Public ImageNummerFlagge As Integer
    Public HistorieONOFF As Boolean = True

    Public FormGeLaden As Boolean = False

    Public STRBefehl As String
    ''' <summary>
    ''' Shared query text; each loader in Terms overwrites it before use.
    ''' </summary>
    Public SQL As String
    Public strSQL As String
    Public SQLStr As String

    Public kotno As String
    Public mybelzet As String
    Public meinkotno As String
    Public meinkotnoksk As String
    Public elefant As String
    Public sAppPath As String
    ''' <summary>
    ''' VB names are case-insensitive, so Terms' Msg and msgTopp assignments write these fields.
    ''' </summary>
    Public msgTopp As String
    Public msg As String
    Public Bildpfad As String
    Public Zuchtbuchnummer As String
    Public Landesverband As String
    Public LandesverbandNummer As String
    Public ZüchterNummer As String
    Public NeuesVolkModus As String = ""
    Public Knuetenmoker As String
    Public Entschluesseltext As String

    ''' <summary>
    ''' The information-schema column name that holds a string column's maximum length.
    ''' </summary>
    Public Charakt As String = "CHARACTER_MAXIMUM_LENGTH"
    Public Tierkreisname As String

    Public Price As String
    Public MwstSatzA As Single = 19
    Public MwstSatzR As Single = 7
    ''' <summary>
    ''' Single cannot hold 10.7 exactly, so arithmetic with this rate carries a small binary
    ''' rounding error.
    ''' </summary>
    Public MwstSatzR3 As Single = 10.7
    Public Preis As Short = 49
    Public Version As String = "Version"

    Public Versand As String = "Mail"
    Public wort As String = "-54l72r_0"
    Public MyDatum As Date
    Public nummis As String = "1903820"
    Public bLanguageHasChanged As Boolean

    ''' <summary>
    ''' The trailing backslash lets file names be appended directly.
    ''' </summary>
    Public MePath As String = My.Application.Info.DirectoryPath & "\Update\"
    Public MeName As String = My.Application.Info.ProductName
    ''' <summary>
    ''' Depends on MyMailAcount's prefix length and the company name; changing either alters this
    ''' address and sDownloadDomain, sListen, ohneleine, smti and server, which all build on it.
    ''' </summary>
    Public sDomain As String = "http://www." & Mid(MyMailAcount, 12, 9) & ".de/download/"
    ''' <summary>
    ''' Characters 1-17 of AppName are "Imkereiverwaltung" and character 19 is "3", so this
    ''' evaluates to "Imkereiverwaltung3".
    ''' </summary>
    Public WebstringMain As String = Mid(AppName, 1, 17) & Mid(AppName, 19, 1)
    Public sDomaina As String = "http://www." & WebstringMain & ".de/activate/"

    Public DR As DataRow
    ''' <summary>
    ''' Tilde and pipe, for splitting text on either character.
    ''' </summary>
    Public separators As String() = {"~", "|"}
    Public utf8Encoding As New UTF8Encoding
    Public mDTable As DataTable
    Public BUFFER_SIZE As Integer = 1024
    Public requestData As StringBuilder
    Public BufferRead As Byte()
    Public request As HttpWebRequest
    Public response As HttpWebResponse
    Public streamResponse As Stream

    Private mKey As String = ""
    Private DefaultTimeout As Integer = 120000

    ''' <summary>
    ''' Evaluates to "Imkereiverwaltung3/", appended to sDomain on the next line.
    ''' </summary>
    Public ImkiVerw As String = WebstringMain & "/"
    Public sDownloadDomain As String = sDomain & ImkiVerw
    ''' <summary>
    ''' Both folders sit under the user's Documents in a folder named after AppName and end in a
    ''' backslash.
    ''' </summary>
    Public sDownloadDirectory As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & AppName & "\Update\"
    Public MyExcelPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & AppName & "\Output\"

    Public mmaypw As String
    Public qrixi As String = "zxing.dll"
    Public mysqldata As String = "MySql.Data.dll"
    Public sCurrentVersion As String = "Version.txt"
    Public sHelpVersion As String = "Beekeeper3.chm"
    ''' <summary>
    ''' The first seven characters of ImkiVerw give "Imkerei", so this evaluates to "Imkerei.chm".
    ''' </summary>
    Public sHelpFile As String = Mid(ImkiVerw, 1, 7) & ".chm"
    Public sListen As String = netz & Mid(MyMailAcount, 12, 9) & ".de/Listen/Liste.txt"
    Public ohneleine As String = "gmx" & Mid(sDomain, 20, 3)
    ''' <summary>
    ''' Assembled character by character with Mid from fields declared above, so it silently changes
    ''' if any of their lengths or contents change.
    ''' </summary>
    Public smti As String = Mid(meinName, 12, 1) & Mid(sHelpVersion, 14, 1) & Mid(sListen, 19, 1) & Mid(sDomain, 4, 1) & Mid(MeName, 20, 1) & Mid(Sumse2, 2, 1) & "blu" & Mid(MeName, 20, 1) & Mid(sDomain, 21, 2)
    ''' <summary>
    ''' Reuses seven characters from position 6 of smti, so it depends on the exact layout of that
    ''' string.
    ''' </summary>
    Public server As String = "SERVER= " & vbTab & "mysql12." & Mid(smti, 6, 7)
    ''' <summary>
    ''' Font instances are created once and shared; disposing one in a form would break every other
    ''' user of it.
    ''' </summary>
    Public FontiMini As New Font("Calibri", 7, FontStyle.Regular)
    Public FontiMiniFett As New Font("Calibri", 7, FontStyle.Bold)
    Public FontiSehrKlein As New Font("Calibri", 8, FontStyle.Regular)
    Public FontiKlein As New Font("Arial", 9, FontStyle.Regular)
    Public FontikleinFett As New Font("Arial", 9, FontStyle.Bold)
    Public Fonti10 As New Font("Arial", 10, FontStyle.Regular)
    Public Fonti10Fett As New Font("Arial", 10, FontStyle.Bold)
    Public FontiFett As New Font("Arial", 12, FontStyle.Bold)
    Public Fonti As New Font("Arial", 12, FontStyle.Regular)
    Public Fonti12 As New Font("Arial", 12, FontStyle.Regular)
    Public Fonti14 As New Font("Arial", 14, FontStyle.Bold)
    Public FontiBig As New Font("Arial", 16, FontStyle.Bold)

    Public Vari As String
    Public Vari0 As String
    Public Vari1 As String
    Public Vari2 As String
    Public Vari3 As String
    Public Vari4 As String
    Public Vari5 As String
    Public Vari6 As String
    Public Vari7 As String
    Public Vari8 As String
    Public Vari9 As String
    Public Vari10 As String

    ''' <summary>
    ''' Copies Sumse2's value once at initialization; later changes to Sumse2 are not reflected.
    ''' </summary>
    Public Tippi As String = Sumse2

    Public ToolInfo As String

End Module
