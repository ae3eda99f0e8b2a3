Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Win32
Imports System.Threading
Imports System.Globalization
Imports System.Security.Cryptography
Imports System.Text
Imports System.Net

''' <summary>
''' Shared helpers for the whole program. They hand out record IDs and running numbers kept in the
''' GetCounter table, run SQL text through the shared connection mCnn, pad numbers into fixed-width
''' strings, seed language-dependent rows, and create tables or columns on demand. Most routines
''' pass their results through shared variables such as SQL, MyNewID and the counter values rather
''' than return values. A caller must therefore read such a value right after the routine that sets
''' it, before another call overwrites it.
''' </summary>
Module modSubModule

    Dim conn As OleDbConnection = New OleDbConnection(modConnect.mCnnStr)
    ''' <summary>
    ''' Reused by ReorgArtikel for its single read of the Artikel table; each call of that routine
    ''' replaces it with a new adapter.
    ''' </summary>
    Dim la As OleDbDataAdapter = Nothing
    ''' <summary>
    ''' Declared WithEvents, so any handlers bound to httpClient follow whichever WebClient
    ''' Download_DLL assigned last. Check_Liste and Check_Version_am_Server use their own local
    ''' clients instead.
    ''' </summary>
    Private WithEvents httpClient As New System.Net.WebClient
    ''' <summary>
    ''' Built once, when the module is first used, so a later change to sDomaina does not reach it.
    ''' It ends with the mKey query parameter so that a key value can be appended.
    ''' </summary>
    Public zugriff As String = sDomaina & "getmy.php?mKey="
    ''' <summary>
    ''' Replaced by FillDGVCounter and by every GetCount_* routine; after any of these calls it
    ''' holds the adapter for the GetCounter table.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    Public WithEvents BindingSourceCounter, BindingSourceVolkID, BindingSourceKöniginNr, BindingSourceZuchtserie, BindingSourceAuftrag, BindingSourceArtikelnummer, BindingSourceBelegstelle, BindingSourceBesamung, BindingSourceCounter1 As BindingSource
    Public WithEvents BindingSourceCounter2, BindingSourceCounter3, BindingSourceCounter4, BindingSourceCounter5, BindingSourceCounter6, BindingSourceCounter7 As BindingSource
    Public WithEvents BSStandBewegung, BSAnpaarung, BSAdressen As BindingSource
    ''' <summary>
    ''' Shared cipher object. VerschluesselnText sets its key and mode, and Entschluesseltext
    ''' decrypts with whatever key and mode are set at that moment.
    ''' </summary>
    Public DES As New TripleDESCryptoServiceProvider
    ''' <summary>
    ''' Turns the text passed to VerschluesselnText into the 16-byte key used for TripleDES.
    ''' </summary>
    Public Hash As New MD5CryptoServiceProvider
    ''' <summary>
    ''' Filled by Mondphasen_bilden and empty until that routine has run.
    ''' </summary>
    Public mkey As String
    Dim myDGVSettings As clsDGVSettings
    ''' <summary>
    ''' Captured once, at first use of the module. Later changes to the thread culture do not update
    ''' ci or Währunssymbol, whereas the CurrencySymbol function reads the culture again on every
    ''' call.
    ''' </summary>
    Public ci As CultureInfo = Thread.CurrentThread.CurrentCulture
    Public Währunssymbol As String = ci.NumberFormat.CurrencySymbol

    ''' <summary>
    ''' Creates the program's folder tree under My Documents. CreateDirectory also creates an absent
    ''' parent folder, so the first call below creates the root as well. Update, Settings and Output
    ''' are only created when the root itself is absent. Vorlagen and Documente are checked one by
    ''' one, so an existing folder tree still receives them later.
    ''' </summary>
    Public Sub Pfade_abfragen()

        If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & _
           "\Imkereiverwaltung 3.0\") = False Then
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Imkereiverwaltung 3.0\Update\")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Imkereiverwaltung 3.0\Settings\")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Imkereiverwaltung 3.0\Output\")

        End If
        ' Checked independently of the root folder, so a tree created by an earlier run still
        ' gains this subfolder.
        If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & _
           "\Imkereiverwaltung 3.0\Vorlagen") = False Then
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Imkereiverwaltung 3.0\Vorlagen\")

        End If

        If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & _
                      "\Imkereiverwaltung 3.0\Documente") = False Then
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Imkereiverwaltung 3.0\Documente\")

        End If

    End Sub

    ''' <summary>
    ''' Copies the four grid colours from the user settings into the Code_* values that
    ''' DataGrid_einrichten applies. It must run before DataGrid_einrichten, or grids get whatever
    ''' those values held before. Form_in_Form_bringen calls it for each form it prepares.
    ''' </summary>
    Public Sub Get_Design()

        Code_RowsDefaultCellStyle = My.Settings.RowsDefaultCellStyle
        Code_AlternatingRowsDefaultCellStyle = My.Settings.AlternatingRowsDefaultCellStyle
        Code_SelectionBackColor = My.Settings.SelectionBackColor
        Code_SelectionForeColor = My.Settings.SelectionForeColor


    End Sub

    ''' <summary>
    ''' Walks the control tree recursively and recolours every TextBox and ComboBox: Modus False
    ''' gives a light yellow background, True gives azure, and the text is black in both cases.
    ''' Matching is by exact runtime type name, so a class derived from TextBox or ComboBox under
    ''' another name keeps its colours, although its children are still visited.
    ''' </summary>
    Public Sub Text_Check(ByVal controls As Control.ControlCollection, ByVal Modus As Boolean)

        Dim ct As Control
        For Each ct In controls
            ' Children are handled before the control itself; containers such as panels or group
            ' boxes only pass the call on.
            If ct.HasChildren Then
                Text_Check(ct.Controls, Modus)
            End If
            If ct.GetType.Name = "TextBox" Or ct.GetType.Name = "ComboBox" Then
                If Modus = False Then
                    ct.BackColor = Color.LightGoldenrodYellow
                    ct.ForeColor = Color.Black
                Else
                    ct.BackColor = Color.Azure
                    ct.ForeColor = Color.Black
                End If

            End If

        Next ct

    End Sub


    ''' <summary>
    ''' Returns the currency symbol of the current thread culture at call time, for example "€"
    ''' under de-DE. The argument is overwritten before it is read, so callers may pass any string.
    ''' </summary>
    Function CurrencySymbol(ByVal Währungssymbol As String) As String

        Dim kultur As CultureInfo = Thread.CurrentThread.CurrentCulture


        Währungssymbol = kultur.NumberFormat.CurrencySymbol

        Return Währungssymbol

    End Function

    ''' <summary>
    ''' Writes one row into Historie for colony VolkID, with an ID from Make_My_New_Id. When
    ''' HistorieONOFF is False nothing is written and no ID is consumed. All values are inserted as
    ''' quoted text, but only Ereignis passes through Hochkomma, so the other string arguments must
    ''' not contain a single quote.
    ''' </summary>
    Sub Historien_Eintrag(VolkID As Integer, Datum As String, Jahr As String, Menge As String, Ereignis As String)

        If HistorieONOFF = False Then Exit Sub

        ' Must come before the SQL text, because MyNewID is read while the string is built.
        Call Make_My_New_Id()

        SQL = "INSERT INTO Historie (ID,VolkID,Datum,Jahr,Menge,Ereignis) VALUES ('" & MyNewID & "', '" & CStr(VolkID) & "', '" & Datum & "', '" & Jahr & "', '" & Menge & "', '" & Hochkomma(Ereignis) & "')"

        execNQuery(SQL)

    End Sub

    ''' <summary>
    ''' Produces the next record ID as CounterID * 255 + IDCounter. Example: with CounterID 3 and
    ''' IDCounter 9, IDCounter becomes 10 and MyNewID 775. The ID with IDCounter 256 (3 * 255 + 256
    ''' = 1021) is still issued. After that the counter wraps to 0 and Get_New_CounterID fetches a
    ''' new block number from the database.
    ''' </summary>
    Sub Make_My_New_Id()

        IDCounter = IDCounter + 1
        MyNewID = CounterID * 255 + IDCounter
        ' The test follows the ID calculation, so the value 256 is used once before the wrap
        ' happens.
        If IDCounter > 255 Then
            IDCounter = 0
            Call Get_New_CounterID()

        End If

    End Sub
    ''' <summary>
    ''' Takes a fresh block number from GetCounter through FillDGVCounter and sets IDCounter to 1.
    ''' The next Make_My_New_Id therefore issues CounterID * 255 + 2; with CounterID 4 that is 1022,
    ''' directly after 1021 from the previous block.
    ''' </summary>
    Sub Get_New_CounterID()

        Call FillDGVCounter("GetCounter", "", "", False)
        IDCounter = IDCounter + 1

    End Sub

    ''' <summary>
    ''' Reads CountID from the current row of GetCounter, adds one, keeps the result in CounterID
    ''' and NewCounterID, and writes it back. The UPDATE has no WHERE clause, so every row of
    ''' GetCounter receives the value, while the read uses only the row the binding source is
    ''' positioned on. Reading Current needs FillTable to have returned True, because otherwise the
    ''' binding source has no data.
    ''' </summary>
    Private Sub FillDGVCounter(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        'Datenbindung an Bindingsource

        Dim BSCount As New BindingSource

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)

        mTA.ReadOnly = False
        If mTA.FillTable Then BSCount.DataSource = mTA.BindingSource
        CounterID = BSCount.Current("CountID")
        CounterID = CounterID
        CounterID = CounterID + 1

        NewCounterID = CounterID
        ' Writing the incremented value back reserves the block for this run. A stored 7 is read,
        ' 8 is used and stored, and the following call goes to 9.
        SQL = "UPDATE GetCounter  SET CountID = '" & (NewCounterID) & "'"
        execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Allocates the next colony number. GetCount_VolkID leaves it in both VolkID and VolkIDMerk,
    ''' and Neues_Volk_Anlegen reads VolkIDMerk right after this call.
    ''' </summary>
    Sub Get_Neue_VolkID()

        Call GetCount_VolkID("GetCounter", "", "", False)
    End Sub
    ''' <summary>
    ''' Follows the read-increment-write pattern of FillDGVCounter, applied to the VolkID column. A
    ''' stored 41 becomes 42 in VolkID, in VolkIDMerk and in the table. The four parameters are
    ''' passed unchanged to clsDbIO.GetTableAdapter.
    ''' </summary>
    Private Sub GetCount_VolkID(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        Dim BSCount As New BindingSource

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)

        mTA.ReadOnly = False
        If mTA.FillTable Then BSCount.DataSource = mTA.BindingSource

        VolkIDMerk = BSCount.Current("VolkID")

        VolkID = VolkIDMerk + 1
        SQL = "UPDATE GetCounter  SET VolkID = '" & VolkID & "'"
        ' VolkIDMerk is set again to the new number, so it no longer holds the value read from the
        ' table.
        VolkIDMerk = VolkID
        execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Allocates the next queen number into KöniginNr through the GetCounter table.
    ''' </summary>
    Sub Get_Neue_KöniginNr()

        Call GetCount_KöniginNr("GetCounter", "", "", False)
    End Sub
    ''' <summary>
    ''' Read-increment-write on the KöniginNr column: a stored 12 becomes 13, both in KöniginNr and
    ''' in the table.
    ''' </summary>
    Private Sub GetCount_KöniginNr(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)


        Dim BSCount As New BindingSource

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)

        mTA.ReadOnly = False
        If mTA.FillTable Then BSCount.DataSource = mTA.BindingSource

        KöniginNr = BSCount.Current("KöniginNr")

        KöniginNr = KöniginNr + 1

        SQL = "UPDATE GetCounter  SET KöniginNr = '" & KöniginNr & "'"
        execNQuery(SQL)


    End Sub
    ''' <summary>
    ''' Allocates the next breeding series number into ZuchtserieCounter.
    ''' </summary>
    Sub Get_New_Zuchtserie_Counter()

        Call GetCount_Zuchtserie("GetCounter", "", "", False)
    End Sub
    ''' <summary>
    ''' Reads column Zuchtserie, adds one and stores the result back, following the same pattern as
    ''' the other GetCount_* routines.
    ''' </summary>
    Private Sub GetCount_Zuchtserie(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        Dim BSCount As New BindingSource

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)

        mTA.ReadOnly = False
        If mTA.FillTable Then BSCount.DataSource = mTA.BindingSource
        ZuchtserieCounter = BSCount.Current("Zuchtserie")
        ZuchtserieCounter = ZuchtserieCounter + 1

        SQL = "UPDATE GetCounter  SET Zuchtserie = '" & ZuchtserieCounter & "'"
        execNQuery(SQL)
    End Sub
    ''' <summary>
    ''' Allocates the next order number into Auftragsnummer.
    ''' </summary>
    Sub Get_Neue_Auftragsnummer()

        Call GetCount_Auftrag("GetCounter", "", "", False)
    End Sub
    ''' <summary>
    ''' Reads column Auftrag, adds one and writes it back; the new value stays in Auftragsnummer for
    ''' the caller.
    ''' </summary>
    Private Sub GetCount_Auftrag(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        Dim BSCount As New BindingSource

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)

        mTA.ReadOnly = False
        If mTA.FillTable Then BSCount.DataSource = mTA.BindingSource
        Auftragsnummer = BSCount.Current("Auftrag")
        Auftragsnummer = Auftragsnummer + 1

        SQL = "UPDATE GetCounter  SET Auftrag = '" & Auftragsnummer & "'"
        execNQuery(SQL)
    End Sub
    ''' <summary>
    ''' Allocates the next article number into Artikelnummer.
    ''' </summary>
    Sub Get_Neue_Artikelnummer()
        Call GetCount_Artikelnummer("GetCounter", "", "", False)
    End Sub
    ''' <summary>
    ''' Read-increment-write on column Artikelnummer. Because the UPDATE has no WHERE clause, all
    ''' rows of GetCounter carry the same counter values afterwards.
    ''' </summary>
    Private Sub GetCount_Artikelnummer(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        Dim BSCount As New BindingSource

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)

        mTA.ReadOnly = False
        If mTA.FillTable Then BSCount.DataSource = mTA.BindingSource
        Artikelnummer = BSCount.Current("Artikelnummer")
        Artikelnummer = Artikelnummer + 1

        SQL = "UPDATE GetCounter  SET Artikelnummer = '" & Artikelnummer & "'"
        execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Allocates the next value of column BelegungNr into BelegstellenCounter.
    ''' </summary>
    Sub Get_BelegstellenCounter()
        Call GetCount_BelegstellenCounter("GetCounter", "", "", False)
    End Sub
    ''' <summary>
    ''' The value read from BelegungNr plus one is written back and kept in BelegstellenCounter, as
    ''' in the other counter routines.
    ''' </summary>
    Private Sub GetCount_BelegstellenCounter(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        Dim BSCount As New BindingSource
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)

        mTA.ReadOnly = False
        If mTA.FillTable Then BSCount.DataSource = mTA.BindingSource

        BelegstellenCounter = BSCount.Current("BelegungNr")
        BelegstellenCounter = BelegstellenCounter + 1

        SQL = "UPDATE GetCounter  SET BelegungNr = '" & BelegstellenCounter & "'"
        execNQuery(SQL)
    End Sub
    ''' <summary>
    ''' Allocates the next value of column BesamungNr into BesamungCounter.
    ''' </summary>
    Sub Get_BesamungCounter()
        Call GetCount_BesamungnCounter("GetCounter", "", "", False)
    End Sub
    ''' <summary>
    ''' Same pattern on column BesamungNr. Each call consumes one number, even if the caller then
    ''' discards it.
    ''' </summary>
    Private Sub GetCount_BesamungnCounter(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        Dim BSCount As New BindingSource

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then BSCount.DataSource = mTA.BindingSource

        BesamungCounter = BSCount.Current("BesamungNr")
        BesamungCounter = BesamungCounter + 1

        SQL = "UPDATE GetCounter  SET BesamungNr = '" & BesamungCounter & "'"
        execNQuery(SQL)

    End Sub

    ''' <summary>
    ''' Maps a year to an image index from 1 to 5 that repeats every five years, with 1985 counted
    ''' as 1. Years up to 2020 are listed case by case, and later years follow the same cycle by
    ''' formula. Years before 1985 give 0. The result is also left in ImageNummer.
    ''' </summary>
    Function ImageNo(ByVal JetzJahr As Short) As Short

        ImageNummer = 0
        Dim bemerk As String = CStr(JetzJahr)
        Select Case bemerk
            Case "1985"
                ImageNummer = 1
            Case "1986"
                ImageNummer = 2
            Case "1987"
                ImageNummer = 3
            Case "1988"
                ImageNummer = 4
            Case "1989"
                ImageNummer = 5

            Case "1990"
                ImageNummer = 1
            Case "1991"
                ImageNummer = 2
            Case "1992"
                ImageNummer = 3
            Case "1993"
                ImageNummer = 4
            Case "1994"
                ImageNummer = 5

            Case "1995"
                ImageNummer = 1
            Case "1996"
                ImageNummer = 2
            Case "1997"
                ImageNummer = 3
            Case "1998"
                ImageNummer = 4
            Case "1999"
                ImageNummer = 5

            Case "2000"
                ImageNummer = 1


            Case "2001"
                ImageNummer = 2
            Case "2002"
                ImageNummer = 3
            Case "2003"
                ImageNummer = 4
            Case "2004"
                ImageNummer = 5


            Case "2005"
                ImageNummer = 1
            Case "2006"
                ImageNummer = 2
            Case "2007"
                ImageNummer = 3
            Case "2008"
                ImageNummer = 4
            Case "2009"
                ImageNummer = 5

            Case "2010"
                ImageNummer = 1
            Case "2011"
                ImageNummer = 2
            Case "2012"
                ImageNummer = 3
            Case "2013"
                ImageNummer = 4
            Case "2014"
                ImageNummer = 5

            Case "2015"
                ImageNummer = 1
            Case "2016"
                ImageNummer = 2
            Case "2017"
                ImageNummer = 3
            Case "2018"
                ImageNummer = 4
            Case "2019"
                ImageNummer = 5

            Case "2020"
                ImageNummer = 1

            Case Else
                ' Example: 2023 gives ((2023 - 1985) Mod 5) + 1 = (38 Mod 5) + 1 = 4. The formula
                ' agrees with the table: 2020 would give (35 Mod 5) + 1 = 1.
                If JetzJahr > 2020 Then ImageNummer = ((JetzJahr - 1985) Mod 5) + 1

        End Select

        Return CShort(ImageNummer)
    End Function

    ''' <summary>
    ''' Reports connectivity with a polarity chosen by the caller. When the ping call to a fixed
    ''' public host returns without an exception, the result is OK; when it throws, the result is
    ''' Not OK. Passing True therefore yields True when online, and passing False inverts the
    ''' answer.
    ''' </summary>
    Public Function TestInternetConnection(ByVal OK As Boolean) As Boolean
        Dim isConnected As Boolean

        Try
            ' Only an exception switches the result to Not OK; the Boolean that Ping returns is
            ' discarded.
            My.Computer.Network.Ping("www.Google.de")
            isConnected = OK

        Catch ex As Exception
            isConnected = Not (OK)

        End Try
        TestInternetConnection = isConnected

    End Function

    ''' <summary>
    ''' Overwrites the Bezeichnung of the breeding parameter rows with IDs 1 to 10 with the term for
    ''' the current language, so the labels follow a language change. Each term passes through
    ''' Hochkomma, so an apostrophe in a translation does not end the SQL literal. An ID without a
    ''' row is simply not updated.
    ''' </summary>
    Public Sub Zuchtparameter_nach_Sprache_einlesen()

        SQL = "UPDATE Zuchtparameter SET Bezeichnung= '" & Hochkomma(GetTerm("zspflegevolk")) & "' WHERE ID = 1"
        execNQuery(SQL)

        SQL = "UPDATE Zuchtparameter SET Bezeichnung= '" & Hochkomma(GetTerm("zsumlarven")) & "' WHERE ID = 2"
        execNQuery(SQL)

        SQL = "UPDATE Zuchtparameter SET Bezeichnung= '" & Hochkomma(GetTerm("zsannahmekontrolle")) & "' WHERE ID = 3"
        execNQuery(SQL)

        SQL = "UPDATE Zuchtparameter SET Bezeichnung= '" & Hochkomma(GetTerm("zdumhaengen")) & "' WHERE ID = 4"
        execNQuery(SQL)

        SQL = "UPDATE Zuchtparameter SET Bezeichnung= '" & Hochkomma(GetTerm("zskaefigen6")) & "' WHERE ID = 5"
        execNQuery(SQL)

        SQL = "UPDATE Zuchtparameter SET Bezeichnung= '" & Hochkomma(GetTerm("zskaefigen12")) & "' WHERE ID = 6"
        execNQuery(SQL)

        SQL = "UPDATE Zuchtparameter SET Bezeichnung= '" & Hochkomma(GetTerm("zsschlupf")) & "' WHERE ID = 7"
        execNQuery(SQL)

        SQL = "UPDATE Zuchtparameter SET Bezeichnung= '" & Hochkomma(GetTerm("zsvoelckchen")) & "' WHERE ID = 8"
        execNQuery(SQL)

        SQL = "UPDATE Zuchtparameter SET Bezeichnung= '" & Hochkomma(GetTerm("zszurbelegstelle")) & "' WHERE ID = 9"
        execNQuery(SQL)

        SQL = "UPDATE Zuchtparameter SET Bezeichnung= '" & Hochkomma(GetTerm("zsvonbelegstelle")) & "' WHERE ID = 10"
        execNQuery(SQL)

    End Sub

    ''' <summary>
    ''' Same approach for the four article groups with IDs 0 to 3. The term for ID 3 uses the key
    ''' "fertigprodukt", which Neue_Einträge_in_Sprachdateien_abfragen also registers.
    ''' </summary>
    Public Sub Artikelgruppe_nach_Sprache_einlesen()

        SQL = "UPDATE Artikelgruppe SET Artikelgruppe= '" & Hochkomma(GetTerm("gr_honigbehaelter")) & "' WHERE ID = 0"
        execNQuery(SQL)

        SQL = "UPDATE Artikelgruppe SET Artikelgruppe= '" & Hochkomma(GetTerm("gr_honigsorten")) & "' WHERE ID = 1"
        execNQuery(SQL)

        SQL = "UPDATE Artikelgruppe SET Artikelgruppe= '" & Hochkomma(GetTerm("gr_futter")) & "' WHERE ID = 2"
        execNQuery(SQL)

        SQL = "UPDATE Artikelgruppe SET Artikelgruppe= '" & Hochkomma(GetTerm("fertigprodukt")) & "' WHERE ID = 3"
        execNQuery(SQL)


    End Sub

    ''' <summary>
    ''' Prepares a form to open over the main window. If the working area is at most 1024 by 768 in
    ''' both directions, the form is maximised; otherwise it takes frmMain's size and position. It
    ''' turns on KeyPreview so the form sees key events before its controls, copies the main icon
    ''' and reloads the grid colours. The form is left hidden, and showing it is up to the caller.
    ''' </summary>
    Sub Form_in_Form_bringen(ByVal frm As Form)


        ' Hiding first means the size and position changes below happen while the form is not
        ' visible.
        frm.Hide()

        ' Both limits must hold: a 1024 by 900 working area fails the height test and takes
        ' frmMain's bounds instead.
        If My.Computer.Screen.WorkingArea.Width <= 1024 And _
                        My.Computer.Screen.WorkingArea.Height <= 768 Then
            frm.WindowState = FormWindowState.Maximized

        Else
            frm.WindowState = FormWindowState.Normal
            frm.Width = frmMain.Width
            frm.Height = frmMain.Height
            frm.Top = frmMain.Top
            frm.Left = frmMain.Left
        End If

        frm.KeyPreview = True
        frm.Icon = frmMain.Icon

        Call Get_Design()


    End Sub

    ''' <summary>
    ''' Colours only the tab page that is selected at call time; pages selected later keep their own
    ''' colours. SelectedTab is Nothing when the control has no pages, so at least one page is
    ''' needed.
    ''' </summary>
    Public Sub TabControl_einrichten(ByVal tabi As TabControl)

        With tabi
            .SelectedTab.BackColor = Color.Cyan
        End With

    End Sub
    ''' <summary>
    ''' Sets up a grid for display without touching the row colours. It uses full-row selection,
    ''' allows no adding or deleting by the user, allows editing only when code calls BeginEdit,
    ''' shows both scroll bars and uses Verdana 8. Breite sets the row header width and Zeilenhoehe
    ''' the template row height.
    ''' </summary>
    Sub DataGrid_einrichten_ohne_Farben(ByVal dg As DataGridView, ByVal Breite As Short, ByVal Zeilenhoehe As Short)

        With dg
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .RowsDefaultCellStyle.SelectionForeColor = Color.DeepSkyBlue
            .RowsDefaultCellStyle.SelectionForeColor = Color.Black

            .AllowUserToDeleteRows = False
            .ScrollBars = ScrollBars.Both
            .RowHeadersWidth = Breite
            ' RowTemplate only affects rows created afterwards, so this setup must run before the
            ' grid is filled.
            .RowTemplate.Height = Zeilenhoehe
            .EditMode = DataGridViewEditMode.EditProgrammatically
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .Font = New System.Drawing.Font("verdana", 8, System.Drawing.FontStyle.Regular)

        End With

    End Sub
    ''' <summary>
    ''' Same setup as DataGrid_einrichten_ohne_Farben, plus the row, alternating-row and selection
    ''' colours from the Code_* values that Get_Design loads. Any exception goes to
    ''' Zentrale_Fehlerbehandlung instead of reaching the caller.
    ''' </summary>
    Public Sub DataGrid_einrichten(ByVal dg As DataGridView, ByVal Breite As Short, ByVal Zeilenhoehe As Short)

        Try
            With dg


                .RowsDefaultCellStyle.BackColor = Code_RowsDefaultCellStyle
                .AlternatingRowsDefaultCellStyle.BackColor = Code_AlternatingRowsDefaultCellStyle
                .RowsDefaultCellStyle.SelectionBackColor = Code_SelectionBackColor
                .RowsDefaultCellStyle.SelectionForeColor = Code_SelectionForeColor

                .DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AllowUserToDeleteRows = False
                .ScrollBars = ScrollBars.Both
                .RowHeadersWidth = Breite
                .RowTemplate.Height = Zeilenhoehe
                .EditMode = DataGridViewEditMode.EditProgrammatically
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .Font = New System.Drawing.Font("verdana", 8, System.Drawing.FontStyle.Regular)
            End With

        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("DataGrid_einrichten", ErrorToString(), "")

        End Try
    End Sub

    ''' <summary>
    ''' Downloads the file datei from sDownloadDomain into sDownloadDirectory, synchronously. It
    ''' also stores the name in sCurrentVersion, which Check_Version_am_Server uses as its server
    ''' path, so calling this changes what a later version check reads.
    ''' </summary>
    Public Sub Dateidownload_Other(ByVal datei As String)


        Dim DownFromStr As String

        sCurrentVersion = datei
        DownFromStr = sDownloadDirectory & sCurrentVersion
        ' An existing copy is deleted first, because DownloadFile without the overwrite flag
        ' throws when the target file exists.
        If My.Computer.FileSystem.FileExists(DownFromStr) Then

            My.Computer.FileSystem.DeleteFile(DownFromStr)

        End If

        My.Computer.Network.DownloadFile(sDownloadDomain & sCurrentVersion, sDownloadDirectory & sCurrentVersion)

    End Sub
    ''' <summary>
    ''' The download only starts when the file is absent or has length 0. Download_DLL works
    ''' asynchronously, so the file may still be incomplete when this routine returns. All
    ''' exceptions are swallowed.
    ''' </summary>
    Public Sub ZXing_da()     ' prüfen ob ZXing downgeladen ist. falls nicht, hier downloaden

        Try

            Dim pfad As String = sDownloadDirectory & qrixi
            ' Mono: ein gescheiterter Download hinterlässt eine leere Datei
            If My.Computer.FileSystem.FileExists(pfad) = False OrElse My.Computer.FileSystem.GetFileInfo(pfad).Length = 0 Then
                pfad = sDownloadDirectory & qrixi
                Call Download_DLL(pfad, sDomain & ImkiVerw & qrixi)
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Starts an asynchronous download of Url into the local path Down and returns at once;
    ''' completion and errors arrive through the WebClient's events. Setting Proxy to Nothing sends
    ''' the request without a proxy. Each call replaces httpClient, so handlers bound WithEvents see
    ''' only the latest download.
    ''' </summary>
    Public Sub Download_DLL(ByVal Down As String, ByVal Url As String)

        ' DoEvents lets pending window messages run before the download starts.
        My.Application.DoEvents()
        httpClient = New System.Net.WebClient
        httpClient.Proxy = Nothing
        httpClient.DownloadFileAsync(New Uri(Url), Down)

    End Sub

    Sub Userdaten_abgleichen()

        Call sevLock_GetUserData(0)

    End Sub

    ''' <summary>
    ''' Fills the work plan with 22 standard tasks in the current language. Each task needs its own
    ''' Make_My_New_Id call first, because Arbeitsplan_schreiben writes the current MyNewID; without
    ''' it, two rows would get the same ID.
    ''' </summary>
    Public Sub Arbeitsplan_erstellen()

        Dim i As String = "0"

        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_beutebauen"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_beutenreparieren"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_beutenstreichen"))

        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_frühjahrsdurchsicht"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_futterkontrolle"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_fütterung"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_gewichtskontrolle"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_varroakontrolle"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_winterkontrolle"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_völkerkkontrolle"))

        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_schwarmkontrolle"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_schleudern"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_honigernte"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_honigabfüllen"))

        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_altewaben schmelzen"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_wachs reinigen"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_Mittelwände giessen"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_kerzen herstellen"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_kerzenformenherstellen"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_rähmchenreinigen"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_rähmchenbauen"))
        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_rähmchendrahten"))


    End Sub
    ''' <summary>
    ''' Inserts only one task, using the same term key as the tenth entry of Arbeitsplan_erstellen.
    ''' </summary>
    Sub Arbeitsplan_Ersteintrag_für_Auslieferzustand()


        Call Make_My_New_Id()
        Call Arbeitsplan_schreiben(MyNewID, GetTerm("ap_völkerkkontrolle"))

    End Sub
    ''' <summary>
    ''' Inserts one work-plan row with start date, end date and repetition set to '0'. The row ID is
    ''' taken from MyNewID, and both callers pass that same value as ID. Tätigkeit is escaped with
    ''' Hochkomma.
    ''' </summary>
    Private Sub Arbeitsplan_schreiben(ByVal ID As Integer, ByVal Tätigkeit As String)
        SQL = "INSERT INTO Arbeitsplan(ID,Tätigkeit,Startdatum,Enddatum,Wiederholung) VALUES ('" & MyNewID & "', '" & Hochkomma(Tätigkeit) & "', '0', '0', '0')"
        execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Trims both article names and the description of every Artikel row, once per Windows user.
    ''' The registry value ReorgArtikel records that this pass has run. An absent key makes GetValue
    ''' return Nothing, and an absent value returns the default "False"; the If treats both as
    ''' False.
    ''' </summary>
    Public Sub ReorgArtikel()
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "ReorgArtikel", "False") Then Exit Sub

        Dim bsArtikel As New BindingSource
        Dim Artikelbez1, Artikelbez2, Artikelbeschr As String
        Dim ds As DataSet
        Dim dg_i As Integer


        SQL = "select * from Artikel"
        la = New OleDbDataAdapter(SQL, mCnn)
        ' The connection is opened explicitly and closed in Finally, so it is closed again even
        ' when Fill throws.
        mCnn.Open()
        ds = New DataSet
        Try
            la.Fill(ds, "Artikel")
        Finally
            mCnn.Close()
        End Try
        Dim dt As DataTable = ds.Tables("Artikel")
        bsArtikel.DataSource = dt
        bsArtikel.MoveFirst()
        Artikelbez1 = "" : Artikelbez2 = "" : Artikelbeschr = ""

        ' The loop runs Count times and moves the binding source forward at the end of each pass,
        ' so pass i works on row i. A DBNull in Artikelbezeichnung1 is not caught. It ends the
        ' routine before the registry flag is written, so the whole pass runs again next time.
        For dg_i = 0 To bsArtikel.Count - 1
            MerkID = bsArtikel.Current("id")
            Artikelbez1 = bsArtikel.Current("Artikelbezeichnung1") : Artikelbez1 = Trim(Artikelbez1)
            ' DBNull cannot be converted to String. For these two optional columns that exception
            ' is caught, and an empty string is written back instead.
            Try
                Artikelbez2 = bsArtikel.Current("Artikelbezeichnung2") : Artikelbez2 = Trim(Artikelbez2)
            Catch ex As Exception
                Artikelbez2 = ""
            End Try

            Try
                Artikelbeschr = bsArtikel.Current("Artikelbeschreibung") : Artikelbeschr = Trim(Artikelbeschr)
            Catch ex As Exception
                Artikelbeschr = ""
            End Try

            SQL = "UPDATE Artikel SET Artikelbezeichnung1= '" & Hochkomma(Artikelbez1) & "',Artikelbezeichnung2= '" & Hochkomma(Artikelbez2) & "',Artikelbeschreibung= '" & Hochkomma(Artikelbeschr) & "' WHERE ID =" & MerkID
            execNQuery(SQL)
            bsArtikel.MoveNext()


        Next dg_i
        ' Written only after all rows are updated. SetValue stores the Boolean as the text "True",
        ' which the check at the top converts back to True.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "ReorgArtikel", True)
    End Sub


    ''' <summary>
    ''' Runs one SQL statement on mCnn, opening the connection for it and closing it afterwards. A
    ''' failure is logged with the SQL text through Zentrale_Fehlerbehandlung, shown in a message
    ''' box and printed to the debug output, but it is not rethrown. Callers therefore carry on, and
    ''' their own Catch blocks never see database errors raised here.
    ''' </summary>
    Sub execNQuery(ByVal cmdText As String)
        ' State is a flag value, and the And tests its Open bit. Closing first lets the Open call
        ' below succeed even if an earlier caller left the connection open.
        If mCnn.State And ConnectionState.Open Then mCnn.Close()
        Try

            Dim cmd As OleDbCommand = New OleDbCommand(cmdText, mCnn)

            mCnn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Fehler in execNQuery", ex.Message, cmdText)
            MessageBox.Show(ex.Message)
            Debug.Print(cmdText)
        End Try
        ' Reached on both paths, so mCnn is closed when this returns, whether the statement
        ' succeeded or not.
        mCnn.Close()
    End Sub

    ''' <summary>Führt einen Befehl mit ?-Parametern aus; OleDb bindet sie nach ihrer Reihenfolge.</summary>
    Sub Befehl_mit_Werten(ByVal sqlText As String, ByVal ParamArray werte() As Object)
        ' Unlike execNQuery, this routine does not catch exceptions: a failing statement reaches
        ' the caller, and the Finally closes the connection. Example: "UPDATE Artikel SET
        ' Artikelbezeichnung1 = ? WHERE ID = ?" with the values "Honig" and 7 binds "Honig" to the
        ' first marker and 7 to the second.
        CloseMyConnect()
        Using cmd As New OleDbCommand(sqlText, mCnn)
            For Each wert As Object In werte
                ' AddWithValue infers each parameter's type from the value's runtime type. OleDb
                ' ignores the name "?", so the order of werte must match the order of the markers.
                cmd.Parameters.AddWithValue("?", wert)
            Next
            mCnn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                mCnn.Close()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Returns MwstSatza percent of Betrag, computed in Single precision. Example: 119 at 19 gives
    ''' (119 / 100) * 19 = 22.61.
    ''' </summary>
    Function MehrwertSt(Betrag As Single, MwstSatza As Single) As Single

        Return (Betrag / 100) * MwstSatza

    End Function
    ''' <summary>
    ''' Wraps a non-empty string in single quotes for SQL, so abc becomes 'abc'; an empty string or
    ''' Nothing comes back unchanged. Quotes inside the value are not doubled, so pass the value
    ''' through Hochkomma first if it may contain one.
    ''' </summary>
    Function MyString(MyStringMy As String) As String

        If MyStringMy > "" Then MyStringMy = "'" & MyStringMy & "'"
        Return MyStringMy

    End Function
    ''' <summary>
    ''' Returns the smallest jahr in Geschaeftsjahr, because the query sorts ascending and the first
    ''' row is read. The argument is only a local variable that the result overwrites. An empty
    ''' table leaves Current at Nothing and the read throws, and a jahr above 32767 does not fit the
    ''' Short it passes through.
    ''' </summary>
    Function Geschäftsjahrbeginn_lesen(beginn As Short) As Integer

        Dim daten As New OleDbDataAdapter("select * from Geschaeftsjahr order by jahr", mCnn)
        Dim ds As DataSet = New DataSet
        Dim bs As BindingSource = New BindingSource

        mCnn.Open()
        Try
            daten.Fill(ds, "Geschaeftsjahr")
        Finally
            mCnn.Close()
        End Try
        bs.DataSource = ds
        bs.DataMember = "Geschaeftsjahr"
        bs.MoveFirst()
        beginn = bs.Current("jahr")

        Return beginn

    End Function

    ''' <summary>
    ''' Counterpart of Geschäftsjahrbeginn_lesen: it reads the last row of the ascending sort, which
    ''' is the largest jahr. The same limits for an empty table and for Short apply.
    ''' </summary>
    Function Geschäftsjahr_lesen(GJahr As Short) As Integer

        Dim daten As New OleDbDataAdapter("select * from Geschaeftsjahr order by jahr", mCnn)
        Dim ds As DataSet = New DataSet
        Dim bs As BindingSource = New BindingSource

        mCnn.Open()
        Try
            daten.Fill(ds, "Geschaeftsjahr")
        Finally
            mCnn.Close()
        End Try
        bs.DataSource = ds
        bs.DataMember = "Geschaeftsjahr"
        bs.MoveLast()     'letzter Eintrag
        GJahr = bs.Current("jahr")

        Return GJahr

    End Function

    ''' <summary>
    ''' Pads a number to three digits with leading zeros. Val first reduces the text to its leading
    ''' number, so " 7" or "7kg" become "7". The Mid statement then writes Numm into "000" starting
    ''' at position e, for i characters: "42" gives e 2, i 2 and "042", and "7" gives "007". Above
    ''' 999 only one character fits at position 3, so "1234" gives "001". Values above 32767 make
    ''' CShort throw.
    ''' </summary>
    Function MyNummer3(ByVal Numm As String) As String

        Numm = CStr(Val(Numm))

        '001 - 999
        Dim i, e As Short
        Dim ændNummer As String = "000"
        e = 3
        i = 1
        ' The tests run from the widest range down, and each later match overrides the earlier
        ' one, so the narrowest matching range decides i and e.
        If CShort(Numm) <= 999 Then
            i = 3 : e = 1
        End If

        If CShort(Numm) < 100 Then
            i = 2 : e = 2
        End If
        If CShort(Numm) < 10 Then
            i = 1 : e = 3
        End If

        Mid(ændNummer, e, i) = Numm
        MyNummer3 = ændNummer
    End Function
    ''' <summary>
    ''' Pads to four digits like MyNummer3, but without Val, so Numm must already convert with
    ''' CShort. "42" ends with e 3, i 2 and gives "0042", and "123" gives "0123". A value above 9999
    ''' keeps i 1, e 4 and yields "000" followed by its first digit, so "12345" gives "0001".
    ''' </summary>
    Function MyNummer4(ByVal Numm As String) As String

        '0001 - 9999
        Dim i, e As Short
        Dim ændNummer As String = "0000"
        i = 1 : e = 4
        If CShort(Numm) <= 9999 Then
            i = 4 : e = 1
        End If
        If CShort(Numm) <= 999 Then
            i = 3 : e = 2
        End If

        If CShort(Numm) < 100 Then
            i = 2 : e = 3
        End If
        If CShort(Numm) < 10 Then
            i = 1 : e = 4
        End If
        Mid(ændNummer, e, i) = Numm
        MyNummer4 = ændNummer
    End Function
    ''' <summary>
    ''' Five-digit version that uses CInt. Values above 99999 are first replaced by "99999". "42"
    ''' gives e 4, i 2 and "00042"; "1234" gives "01234"; "999" gives "00999".
    ''' </summary>
    Function MyNummer5(ByVal Numm As String) As String

        '00001 - 99999
        Dim i, e As Short
        Dim ændNummer As String = "00000"
        i = 5 : e = 1
        If CInt(Numm) > 99999 Then Numm = "99999"
        If CInt(Numm) <= 99999 Then
            i = 5 : e = 1
        End If
        If CInt(Numm) <= 9999 Then
            i = 4 : e = 2
        End If
        If CInt(Numm) <= 999 Then
            i = 3 : e = 3
        End If

        If CInt(Numm) < 100 Then
            i = 2 : e = 4
        End If
        If CInt(Numm) < 10 Then
            i = 1 : e = 5
        End If
        Mid(ændNummer, e, i) = Numm
        MyNummer5 = ændNummer
    End Function
    ''' <summary>
    ''' Builds a breeding book number in the fixed layout "00-000-00000-0000". Characters 1 and 2
    ''' hold LV, 4 to 6 the breeder, 8 to 12 the queen and 14 to 17 the year, each right-aligned
    ''' into the zeros by Mid statements. Example: LV "5", Züchter "42", Königin "317" and jahr
    ''' "2019" give "05-042-00317-2019", and Bucki appends "-B". The result is also left in
    ''' Zuchtbuchnummer.
    ''' </summary>
    Function MyZuchtbuchnummer(ByVal LV As String, ByVal Züchter As String, ByVal Königin As String, ByVal jahr As String, ByVal Bucki As Boolean) As String

        If LV = "" Then LV = "1"
        If Königin = "" Then Königin = "1"
        Zuchtbuchnummer = "00-000-00000-0000"
        Dim i, e As Short
        Dim nnn As Integer
        ' Values of 10 and up fill both positions; a three-digit LV is cut to its first two
        ' characters by the Mid statement.
        e = CShort(LV)
        'Landesverband
        If e < 10 Then
            Mid(Zuchtbuchnummer, 2, 1) = CStr(e)
        Else
            Mid(Zuchtbuchnummer, 1, 2) = CStr(e)
        End If
        'Züchternummer
        '001 - 999
        If Züchter = "" Then Züchter = "0"
        ' A breeder number that IsNumericExt rejects leaves the "000" block unchanged. Numbers
        ' above 999 are capped at 999, and 42 starts at position 5.
        If IsNumericExt(Züchter) Then
            nnn = CShort(Züchter)
            If nnn > 999 Then nnn = 999
            If nnn >= 100 Then
                i = 3 : e = 4
            End If
            If nnn < 100 Then
                i = 2 : e = 5
            End If
            If nnn < 10 Then
                i = 1 : e = 6
            End If
            Mid(Zuchtbuchnummer, e, i) = CStr(nnn)
        End If

        ' Königin must convert with CInt. It is capped at 99999 and placed right-aligned in
        ' positions 8 to 12; 317, for example, starts at position 10.
        i = 5 : e = 8
        '00001 - 99999
        nnn = CInt(Königin)
        If nnn > 99999 Then nnn = 99999
        If nnn <= 99999 Then
            i = 5 : e = 8
        End If
        If nnn <= 9999 Then
            i = 4 : e = 9
        End If
        If nnn <= 999 Then
            i = 3 : e = 10
        End If

        If nnn < 100 Then
            i = 2 : e = 11
        End If
        If nnn < 10 Then
            i = 1 : e = 12
        End If
        Mid(Zuchtbuchnummer, e, i) = CStr(nnn)
        'Zuchtjahr
        If jahr = "" Then
            Dim d As Date = Date.Today
            jahr = CStr(d.Year)
        End If
        ' Exactly four characters are written. An empty jahr is replaced by the current year
        ' first.
        Mid(Zuchtbuchnummer, 14, 4) = jahr

        If Bucki Then Zuchtbuchnummer = Zuchtbuchnummer + "-B"  'B kennzeichnet Bucki
        Return Zuchtbuchnummer

    End Function

    ''' <summary>
    ''' Joins the parts into one line: the first letter of Rasse, Kiste, Kuerzel in parentheses, "=
    ''' .", the year, then AbstammMutter, Beleg and AbstammDrohn. Example: "R", "12", "AB", 2019,
    ''' "M1", "X" and "D2" give "R12(AB)= .2019-M1 X : D2".
    ''' </summary>
    Function MyZuchtbuchnummerB(ByVal Rasse As String, ByVal Kuerzel As String, ByVal Kiste As String, ByVal jahr As Short, ByVal AbstammMutter As String, ByVal Beleg As String, ByVal AbstammDrohn As String) As String
        'Serie Zuchthinweise der Bucki

        MyZuchtbuchnummerB =
            Mid(Rasse, 1, 1) & Kiste & "(" & Kuerzel & ")= ." & CStr(jahr) & "-" & AbstammMutter & " " & Beleg & " : " & AbstammDrohn


    End Function

    ''' <summary>
    ''' Formats the first letter of Rasse, the number padded to five digits, Geburtsjahr and
    ''' Kuerzel, separated by dots. Example: "R", "42", "2019" and "AB" give "R.00042.2019.AB". In
    ''' this function's Mid statement, i is the start position and e the length.
    ''' </summary>
    Function MyZuchtbuchnummerB_Neu(ByVal Rasse As String, ByVal Nummer As String, ByVal Geburtsjahr As String, ByVal Kuerzel As String) As String
        'Serie Zuchthinweise der Bucki

        Dim i, e As Short
        Dim ændNummer As String = "00000"
        i = 1 : e = 5
        ' Traces: "7" ends with start 5 and length 1, giving "00007". "1234" ends with start 2 and
        ' length 4, giving "01234". From 10000 upwards, start 1 and length 5 take the whole value.
        ' Nummer must convert with CDbl.
        If CDbl(Nummer) <= 9999 Then
            i = 2 : e = 4
        End If
        If CDbl(Nummer) <= 999 Then
            i = 3 : e = 3
        End If

        If CDbl(Nummer) < 100 Then
            i = 4 : e = 2
        End If
        If CDbl(Nummer) < 10 Then
            i = 5 : e = 1
        End If
        Mid(ændNummer, i, e) = Nummer

        MyZuchtbuchnummerB_Neu =
            Mid(Rasse, 1, 1) & "." & ændNummer & "." & Geburtsjahr & "." & Kuerzel


    End Function

    ''' <summary>
    ''' Returns True for an empty string or Nothing. For any other text, with mNumDecimales set to 2
    ''' on every call, the result is that of IsNumeric: "12" is True and "12a" is False.
    ''' </summary>
    Function IsNumericExt(ByVal Text As String) As Boolean
        '==========================
        'Entscheidet, ob ein String Text, oder ein Zahlen-String ist.
        'Gibt false zurück, wenn Zeichen enthalten sind

        '------------------------------------------------------------------------
        'Anzahl Nachkommastellen
        Const mDefDecimales As Integer = 2
        mNumDecimales = mDefDecimales

        If Len(Text) > 0 Then

            'Wenn die Zahl Dezimalstellen enthält, werden nur Numerische Werte akzeptiert
            If mNumDecimales > 0 Then
                Return IsNumeric(Text)
            Else

                Dim i As Integer
                Dim j As Integer
                Dim l As Integer

                'Prüfung: Nur Ziffern
                For j = 1 To Len(Text)
                    l = Asc(Mid(Text, j, 1))

                    'Ziffern: 48-57
                    'Rest: < 48
                    'Rest: > 57
                    If l >= 0 And l <= 47 Or _
                    l >= 58 And l <= 255 Then
                        i = 1
                    Else
                        i = 0
                    End If

                    If i Then
                        Return False
                    End If
                Next
                Return True
            End If



        Else
            'Ein leeres Feld ist akzeptabel
            Return True
        End If


    End Function
    ''' <summary>
    ''' Returns False when the text is empty, Nothing, one space or two spaces, and True otherwise;
    ''' three spaces therefore count as filled.
    ''' </summary>
    Function CheckLeerString(ByVal SuchString As String) As Boolean

        If SuchString = String.Empty Or SuchString = " " Or SuchString = "  " Then
            SuchString = "0"
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Replaces an empty, one-space or two-space value by "0" and then trims the result. "  5 "
    ''' gives "5" and "" gives "0", but three spaces give "", because they are only trimmed.
    ''' </summary>
    Function CheckLeer(ByVal SuchString As String) As String
        If SuchString = String.Empty Or SuchString = " " Or SuchString = "  " Then
            SuchString = "0"

        End If
        SuchString = Trim(SuchString)
        Return SuchString

    End Function
    ''' <summary>
    ''' Turns text into a whole-number string. Val reads the leading number, with a dot as decimal
    ''' separator, and stops at the first other character; the assignment to Integer then rounds,
    ''' with halves going to the even number. "7.6" gives "8", "2.5" gives "2", "12,5" gives "12"
    ''' and "abc" gives "0". Len of an Integer is its storage size of 4, so the result is always
    ''' CStr of the rounded number.
    ''' </summary>
    Function CheckZahl(ByVal SuchString As String) As String

        Dim iNummer As Integer
        If InStr(1, ".") Then
            SuchString = Replace(SuchString, ".", ",")
        End If

        iNummer = Val(SuchString)
        If Len(iNummer) > 0 Then SuchString = CStr(iNummer)
        SuchString = Trim(SuchString)
        Return SuchString

    End Function
    ''' <summary>
    ''' Returns True when every character of txt occurs in validChars, so an empty txt gives True.
    ''' "12a" checked against "0123456789" returns False at the third character.
    ''' </summary>
    Function isValidString(ByVal txt As String, ByVal validChars As String) As Boolean
        Dim i As Integer
        For i = 0 To txt.Length - 1
            ' Wenn txt.Chars(i) nicht im String validChars enthalten ist, dann return false
            If Not validChars.Contains(txt.Chars(i)) Then
                Return False
            End If
        Next
        ' Alles geprüft und i.O.
        Return True
    End Function
    ''' <summary>
    ''' Downloads the text at sListen and returns it unchanged. On any error the failure is logged
    ''' and the function returns Nothing. The Finally closes the reader, the stream and the client
    ''' on both paths.
    ''' </summary>
    Function Check_Liste(ByVal Nummer As String) As String
        Dim TesDaten As Stream
        Dim sr As StreamReader

        Dim httpClient As New System.Net.WebClient
        httpClient.Proxy = Nothing

        Try

            TesDaten = httpClient.OpenRead(sListen)
            sr = New StreamReader(TesDaten)
            Dim erster_Test As String = sr.ReadToEnd
            Check_Liste = erster_Test

        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Function Check_Liste", ErrorToString(), "")

            Exit Function
        Finally
            If sr IsNot Nothing Then sr.Close()
            If TesDaten IsNot Nothing Then TesDaten.Close()
            httpClient.Dispose()
        End Try
    End Function
    ''' <summary>Index der Zeile in Ansicht, deren ID gleich ID ist; Vorgabe, wenn keine passt (nach einer Sortierung der Grids).</summary>
    Function Zeile_mit_ID(ByVal Ansicht As DataView, ByVal ID As Object, ByVal Vorgabe As Integer) As Integer
        ' Linear scan in the view's current sort order. Equals compares boxed values including
        ' their type, so ID must be boxed as the same type the column holds: an Integer 5 is not
        ' equal to a Long 5.
        For i As Integer = 0 To Ansicht.Count - 1
            If Ansicht(i)("ID").Equals(ID) Then Return i
        Next
        Return Vorgabe
    End Function
    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a '...' SQL literal, so O'Neil
    ''' becomes O''Neil. Text without a quote, and Nothing, come back unchanged.
    ''' </summary>
    Function Hochkomma(ByVal SuchString As String) As String

        'erst mal das Hochkomma im String finden
        If InStr(1, SuchString, "'") Then
            SuchString = Replace(SuchString, "'", "''")
        End If
        Return SuchString
    End Function

    ''' <summary>
    ''' Reads the version stored on the server (at sDownloadDomain &amp; sCurrentVersion) into
    ''' VersionServer, and the running version from Programmversion into VersionThis. The server
    ''' path depends on sCurrentVersion, which Dateidownload_Other overwrites, so the order of these
    ''' two calls matters.
    ''' </summary>
    Public Sub Check_Version_am_Server()

        Dim TesDaten As Stream
        Dim dd As String
        Dim sr As StreamReader
        Dim httpClient As New System.Net.WebClient
        httpClient.Proxy = Nothing

        Try      'Version am Server lesen
            TesDaten = httpClient.OpenRead(sDownloadDomain & sCurrentVersion)
            sr = New StreamReader(TesDaten)
            ' The whole response must be one integer. Any network or conversion error is swallowed
            ' and leaves VersionServer at its previous value.
            dd = sr.ReadToEnd() 'immer nur EIN Satz
            VersionServer = CInt(dd)
            TesDaten.Close()
        Catch ex As Exception
        End Try
        ' Takes up to nine characters of Programmversion, starting at position 8. They must
        ' convert with CInt, and this conversion is outside the Try.
        VersionThis = CInt(Mid(Programmversion, 8, 9))  'Die Version des Programmes


    End Sub
    ''' <summary>
    ''' Assembles several strings and the key mkey from single characters. First the characters with
    ''' codes 35 to 122, 88 in all, are appended to Mystr; each Mid(Mystr, n, 1) below then picks
    ''' the character at position n of that sequence.
    ''' </summary>
    Public Sub Mondphasen_bilden()

        Dim i As Short
        i = 35
        ' The positions assume Mystr was empty before the loop. A repeat call appends the same
        ' sequence again, so positions 1 to 88 keep their characters.
        Do
            Mystr = Mystr & Chr(i)
            i = i + 1
        Loop Until i > 122


        Vari = Mid(Mystr, 63, 1) & Mid(Mystr, 9, 1) & Mid(Mystr, 1, 1) & Mid(Mystr, 71, 1) & Mid(Mystr, 107, 1) & _
               Mid(Mystr, 39, 1) & Mid(Mystr, 16, 1) & Mid(Mystr, 75, 1) & _
               Mid(Mystr, 75, 1) & Mid(Mystr, 22, 1) & _
               Mid(Mystr, 35, 1) & Mid(Mystr, 81, 1) & Mid(Mystr, 23, 1) & Mid(Mystr, 1, 1) & Mid(Mystr, 77, 1) & _
               Mid(Mystr, 72, 1) & Mid(Mystr, 68, 1) & Mid(Mystr, 82, 1) & Mid(Mystr, 1, 1)

        Vari1 = Mid(Mystr, 81, 1) & Mid(Mystr, 16, 1) & Mid(Mystr, 21, 1) & Mid(Mystr, 16, 1) & Mid(Mystr, 23, 1) & Mid(Mystr, 16, 1) & Mid(Mystr, 61, 1) &
              Mid(Mystr, 14, 1) & Mid(Mystr, 11, 1) & Mid(Mystr, 16, 1) & Mid(Mystr, 19, 1) & Mid(Mystr, 19, 1) & Mid(Mystr, 18, 1) & Mid(Mystr, 20, 1) & Mid(Mystr, 23, 1) & Mid(Mystr, 17, 1)

        Vari2 = Mid(Mystr, 81, 1) & Mid(Mystr, 75, 1) & Mid(Mystr, 82, 1) & Mid(Mystr, 78, 1) & Mid(Mystr, 12, 1) & _
                Mid(Mystr, 15, 1) & Mid(Mystr, 64, 1) & Mid(Mystr, 74, 1) & Mid(Mystr, 83, 1) & Mid(Mystr, 12, 1) & Mid(Mystr, 66, 1) & Mid(Mystr, 67, 1)

        Vari3 = Mid(Mystr, 30, 1) & Mid(Mystr, 64, 1) & Mid(Mystr, 67, 1) & Mid(Mystr, 67, 1) & Mid(Mystr, 73, 1) & Mid(Mystr, 67, 1) & Mid(Mystr, 67, 1) & Mid(Mystr, 78, 1) & Mid(Mystr, 71, 1) & _
               Mid(Mystr, 76, 1) & Mid(Mystr, 69, 1) & Mid(Mystr, 11, 1) &
              Mid(Mystr, 81, 1) & Mid(Mystr, 77, 1) & Mid(Mystr, 68, 1) & Mid(Mystr, 82, 1) & Mid(Mystr, 85, 1) & Mid(Mystr, 63, 1) & Mid(Mystr, 80, 1) & Mid(Mystr, 67, 1) & _
             Mid(Mystr, 12, 1) & Mid(Mystr, 66, 1) & Mid(Mystr, 67, 1)


        ' Joins the first nine characters of Vari1 with ImkiVerw minus its last character; the
        ' next line lower-cases the whole value.
        Vari4 = Mid(Vari1, 1, 9) & Mid(ImkiVerw, 1, Len(ImkiVerw) - 1)


        Vari4 = Vari4.ToLower

        Vari5 = Mid(Mystr, 68, 1) & Mid(Mystr, 67, 1) & Mid(Mystr, 67, 1) & Mid(Mystr, 66, 1) & Mid(Mystr, 64, 1) & Mid(Mystr, 63, 1) & Mid(Mystr, 65, 1) & Mid(Mystr, 73, 1) & Mid(Mystr, 30, 1)

        kotno = Mid(Mystr, 15, 1) & Mid(Mystr, 21, 1) & Mid(Mystr, 14, 1) & Mid(Mystr, 19, 1) & Mid(Mystr, 15, 1) & Mid(Mystr, 14, 1) & _
                    Mid(Mystr, 21, 1) & Mid(Mystr, 19, 1) & Mid(Mystr, 15, 1)

        mybelzet = Mid(Mystr, 16, 1) & Mid(Mystr, 23, 1) & Mid(Mystr, 16, 1) & Mid(Mystr, 19, 1) & Mid(Mystr, 14, 1) & Mid(Mystr, 14, 1) & Mid(Mystr, 14, 1) & Mid(Mystr, 14, 1)
        meinkotno = Mid(Mystr, 41, 1) & Mid(Mystr, 49, 1) & Mid(Mystr, 41, 1) & " " & Mid(Mystr, 38, 1) & _
                    Mid(Mystr, 67, 1) & Mid(Mystr, 65, 1) & Mid(Mystr, 70, 1) & _
                    Mid(Mystr, 82, 1) & Mid(Mystr, 70, 1) & Mid(Mystr, 63, 1) & Mid(Mystr, 83, 1) & _
                    Mid(Mystr, 81, 1) & Mid(Mystr, 67, 1)


        meinkotnoksk = Mid(Mystr, 53, 1) & Mid(Mystr, 67, 1) & Mid(Mystr, 81, 1) & Mid(Mystr, 67, 1) & Mid(Mystr, 80, 1) & _
                       Mid(Mystr, 11, 1) & Mid(Mystr, 35, 1) & Mid(Mystr, 74, 1) & Mid(Mystr, 64, 1) & Mid(Mystr, 67, 1) & _
                        " " & Mid(Mystr, 49, 1) & Mid(Mystr, 78, 1) & Mid(Mystr, 63, 1) & Mid(Mystr, 80, 1) & Mid(Mystr, 73, 1) & _
                        Mid(Mystr, 63, 1) & Mid(Mystr, 81, 1) & _
                        Mid(Mystr, 81, 1) & Mid(Mystr, 67, 1)

        ' elefant embeds mybelzet and kotno, so those two must be built before it.
        elefant = Mid(Mystr, 34, 1) & Mid(Mystr, 35, 1) & Mid(Mystr, 20, 1) & _
                  Mid(Mystr, 17, 1) & mybelzet & kotno & Mid(Mystr, 32, 1) & _
       Mid(Mystr, 48, 1) & Mid(Mystr, 42, 1) & Mid(Mystr, 31, 1) & _
       Mid(Mystr, 34, 1) & Mid(Mystr, 35, 1) & Mid(Mystr, 16, 1) & Mid(Mystr, 15, 1) & Mid(Mystr, 32, 1) & _
       Mid(Mystr, 48, 1) & Mid(Mystr, 49, 1)

        ' Taken from the assembly's company attribute, so changing that attribute changes myTest
        ' and therefore mkey.
        Vari6 = My.Application.Info.CompanyName.ToLower


        Dim aktKunde As String = "1501"


        ' A straight concatenation of Rudi2, nine characters of elefant from position 5, the first
        ' four letters of Vari6, the first five characters of Mystr, and pieces of aktKunde and
        ' Vari4.
        Dim myTest As String =
            Rudi2 & Mid(elefant, 5, 9) & Mid(Vari6, 1, 4) & Mid(Mystr, 1, 5) & "2" & Mid(aktKunde, 2, 1) & Mid(aktKunde, 3, 2) & Mid(Vari4, 1, 7)

        ' Keeps the first eight characters of myTest, puts the four characters of aktKunde in
        ' positions 9 to 12, and continues with up to 38 characters of myTest from position 13.
        mkey = Mid(myTest, 1, 8) & aktKunde & Mid(myTest, 13, 38)

    End Sub


    ''' <summary>
    ''' Creates a new colony record in Stockkarten and books it as an arrival at stand StandID. With
    ''' Vorbelegung, the values come from the saved default settings and override the Rasse and Typ
    ''' arguments. Without it, fixed starting values are used: 12 brood combs, pairing 5 and "?"
    ''' placeholders. Make_My_New_Id supplies the StockID and Get_Neue_VolkID the VolkIDMerk used in
    ''' the INSERT; the arrival booking then takes another ID.
    ''' </summary>
    Public Sub Neues_Volk_Anlegen(ByVal StandID As Integer, ByVal Standname As String, ByVal Rasse As String, ByVal Typ As Short, ByVal Beutenkennung As String, ByVal Vorbelegung As Boolean, ByVal Grund As String)


        Dim Datum, Jahr, Belegstelle As String
        Dim BelegstellenNr, BelegungNr As Short
        Dim BelegstellenID As String
        Dim Zuechter As String = ""
        Dim Brutwaben As String = "0"
        Dim Honigwaben As String = "0"
        Dim Wabenmass, Typ_ As String
        Dim Beutenfarbe As Integer = -8372224
        Dim Beutentyp As String = "?"
        Dim Paarung As Short = 0
        Dim x, y As Short
        Dim Beuten As String = "?"
        Typ_ = "4"
        Dim cl_Merk As Short = 0
        Dim Merk_voll As String = "0"
        Dim Merk2_voll As String = "?"
        ' A positive Typ replaces the default 4; with Vorbelegung, the setting replaces it again.
        If Typ > 0 Then Typ_ = CStr(Typ)

        If Vorbelegung Then
            ' Reload discards unsaved in-memory changes and reads the stored settings, so values
            ' changed elsewhere without Save are not used.
            My.Settings.Reload()
            Rasse = My.Settings.Vorbelegung_Rasse
            cl_Merk = Convert.ToInt16(My.Settings.Vorbelegung_Zeichenfarbe)
            Zuechter = My.Settings.Vorbelegung_Züchter
            Belegstelle = My.Settings.Vorbelegung_Belegstelle
            Beutenfarbe = My.Settings.Vorbelegung_Beutenfarbe
            Beutentyp = My.Settings.Vorbelegung_Beutentyp
            Wabenmass = My.Settings.Vorbelegung_Wabenmass
            Typ_ = My.Settings.Vorbelegung_Beute_Volkstyp
            ' Empty settings fall back to type 4 and to zero brood and honey combs.
            If Typ_ = "" Then Typ_ = "4"

            Brutwaben = My.Settings.Vorbelegung_Brutwaben
            If Brutwaben = "" Then Brutwaben = "0"
            Honigwaben = My.Settings.Vorbelegung_Honigwaben
            If Honigwaben = "" Then Honigwaben = "0"
            Paarung = My.Settings.Vorbelegung_Paarung

        Else
            Brutwaben = "12"
            Honigwaben = "0"
            Paarung = 5
            Belegstelle = "?"
            Beutentyp = "?"
            Wabenmass = "?"
            Zuechter = "?"
            cl_Merk = 0
            If Rasse = "" Then Rasse = "?"
            Beutenfarbe = -8372224
            ' Only in this branch is an empty Beutenkennung replaced by "?"; with Vorbelegung an
            ' empty value is stored as given.
            If Beutenkennung = "" Then Beutenkennung = "?"

        End If

        x = 0 : y = 0
        ' Rnd returns values from 0 up to, but not including, 1, so after rounding by CShort x and
        ' y lie between 100 and 600. They are stored as WertX and WertY.
        x = CShort(Rnd() * 500 + 100)
        y = CShort(Rnd() * 500 + 100)

        BelegstellenNr = 0
        BelegungNr = 1
        BelegstellenID = ""
        Dim d As Date = Date.Today
        Jahr = CStr(d.Year)
        Datum = CStr(Date.Today)
        Call Make_My_New_Id()
        ' Must run before the INSERT, which reads VolkIDMerk; Make_My_New_Id just above supplies
        ' the StockID.
        Call Get_Neue_VolkID()
        'Stockkarten anlegen
        SQL = "INSERT INTO Stockkarten (StockID,VolkID,StandID,Stand,Typ,Beutenkennung,Beutenfarbe,Beutentyp,Wabenmass,Brutwaben, Honigwaben,Rasse,Schlupftag,Zeichenfarbe,Zeichennummer,ErsteEilage,Zuechter,ZuechterNr,Belegstelle,BelegstellenNr,BelegstelleID,ZuchtbuchNr,Verhalten,Paarung,Datum,Jahr,WertX,WertY,Notizen,inaktiv) VALUES ('" & MyNewID & "', '" & VolkIDMerk & "', '" & StandID & "', '" & Hochkomma(Standname) & "', " &
             "'" & CStr(Convert.ToInt16(Typ_)) & "', '" & Hochkomma(Beutenkennung) & "', '" & Beutenfarbe & "', '" & Beutentyp & "', '" & Wabenmass & "', '" & Brutwaben & "', '" & Honigwaben & "', '" & Hochkomma(Rasse) & "', '" & Beuten & "', '" & cl_Merk & "', '" & Merk_voll & "', '" & Merk2_voll & "', '" & Zuechter & "', '" & _
             "0', '" & Belegstelle & "', '" & "0" & "', '" & "0" & "', '" & "00-000-00000-0000" & "', '" & "0" & "', '" & Paarung & "', '" & Datum & "', '" & Jahr & "', '" & x & "', '" & y & "', '" & "-" & "', '" & "0" & "')"

        ' Typ_ must hold a number, because Convert.ToInt16 runs while the SQL text is built. Only
        ' Standname, Beutenkennung and Rasse pass through Hochkomma. ZuchtbuchNr starts as the
        ' template layout that MyZuchtbuchnummer uses.
        execNQuery(SQL)

        Dim im_Vo_gelegt As String = GetTerm("neuesvolkangelegt")
        ' Books one arrival (Modus True, Anzahl 1). Grund is used both as origin and as reason,
        ' and the term "neu" as cause; Typ_ passes through as Beutentyp and selects the type
        ' label.
        Call Stand_StandBestandskontrolleBewegung_Speichern(True, StandID, Standname, CInt(Jahr), Datum, 1, im_Vo_gelegt, Grund, "", Typ_, Grund, GetTerm("neu"))


    End Sub


    ''' <summary>
    ''' Writes one movement row into StandBestandsBewegungen. Empty or zero inputs are replaced
    ''' first: year 0 by the current year, an empty date by today, Anzahl 0 by 1, and empty texts by
    ''' "?". An arrival stores ZuAbEreignis in Zugang and HerkunftZiel in Herkunft.
    ''' </summary>
    Public Sub Stand_StandBestandskontrolleBewegung_Speichern(ByVal Modus As Boolean,
    ByVal StandID As Integer, ByVal Stand As String, ByVal Jahr As Integer, ByVal BuchDatum As String, ByVal Anzahl As Integer, ByVal ZuAbEreignis As String, ByVal HerkunftZiel As String, ByVal Zielstand As String, ByVal Beutentyp As String, ByVal Grund As String, ByVal Ursache As String)
        'Modus
        ' True = Zugang
        ' False = Abgang
        Dim Actio As String
        Dim Aktp As Integer
        If Jahr = 0 Then
            Dim d As Date = Date.Today
            Jahr = d.Year
        End If
        If BuchDatum = "" Then BuchDatum = CStr(Date.Today)
        If Anzahl = 0 Then Anzahl = 1
        If ZuAbEreignis = "" Then ZuAbEreignis = "?"
        If HerkunftZiel = "" Then HerkunftZiel = "?"
        If Zielstand = "" Then Zielstand = "?"
        If Stand = "" Then Stand = "?"

        Call Make_My_New_Id()


        ' Beutentyp must be numeric text, or CInt throws. The values 1 to 4 become the matching
        ' term; any other number leaves the type label empty.
        Aktp = CInt(Beutentyp)
        Actio = ""
        Select Case Aktp
            Case 1 : Actio = GetTerm("ewk")
            Case 2 : Actio = GetTerm("Mehrwabenkästchen")
            Case 3 : Actio = GetTerm("Ableger")
            Case 4 : Actio = GetTerm("Wirtschaftsvolk")
        End Select
        Select Case Modus

            ' A departure stores ZuAbEreignis in Abgang and HerkunftZiel in Ziel, and is the only
            ' case that writes Zielstand.
            Case False
                SQL = "INSERT INTO StandBestandsBewegungen(ID,StandID,Stand,Jahr,Datum,Abgang ,Anzahl,Ziel,Zielstand,Beutentyp,Grund,Ursache) VALUES ('" & MyNewID & " ', '" & StandID & "', '" & Hochkomma(Stand) & "', '" & Jahr & "', '" & BuchDatum & "', '" & Hochkomma(ZuAbEreignis) & "', '" & Anzahl & "', '" & Hochkomma(HerkunftZiel) & "', '" & Hochkomma(Zielstand) & "', '" & Hochkomma(Actio) & "', '" & Hochkomma(Grund) & "', '" & Hochkomma(Ursache) & "')"

            Case True
                SQL = "INSERT INTO StandBestandsBewegungen(ID,StandID,Stand,Jahr,Datum,Zugang,Anzahl,Herkunft,Beutentyp,Grund,Ursache) VALUES ('" & MyNewID & "', '" & StandID & "', '" & Hochkomma(Stand) & "', '" & Jahr & "', '" & BuchDatum & "', '" & Hochkomma(ZuAbEreignis) & "', '" & Anzahl & "', '" & Hochkomma(HerkunftZiel) & "', '" & Hochkomma(Actio) & "', '" & Hochkomma(Grund) & "', '" & Hochkomma(Ursache) & "')"
        End Select


        execNQuery(SQL)

    End Sub

    ''' <summary>
    ''' Maps a language name to a flag image index from 0 to 12 by exact comparison. An unknown name
    ''' keeps temp at its initial 0 and so selects the same image as "German". The result goes to
    ''' ImageNummerFlagge.
    ''' </summary>
    Public Sub Image_Nummer_holen_fuer_Flagge(ByVal Flagge As String)

        Dim temp As Byte

        If Flagge = "German" Then temp = 0
        If Flagge = "English" Then temp = 1
        If Flagge = "Spanish" Then temp = 2
        If Flagge = "French" Then temp = 3
        If Flagge = "Italian" Then temp = 4
        If Flagge = "Danmark" Then temp = 5
        If Flagge = "MyLanguage" Then temp = 6
        If Flagge = "Portugal" Then temp = 7
        If Flagge = "Kroatisch" Then temp = 8
        If Flagge = "Serbisch" Then temp = 9
        If Flagge = "Bosnisch" Then temp = 10
        If Flagge = "Schwedisch" Then temp = 11
        If Flagge = "NL" Then temp = 12
        ImageNummerFlagge = temp

        If ImageNummerFlagge < 0 Then ImageNummerFlagge = 0
        If ImageNummerFlagge > 12 Then ImageNummerFlagge = 12

    End Sub

    ''' <summary>
    ''' Adds message and term entries to the language tables, each with German and English text and
    ''' "?" for the other languages. Each helper inserts only when the name is not found, so
    ''' repeated runs add nothing. The current language is reloaded through GetMeineSprache only
    ''' when at least one entry was added, and the flag is then reset.
    ''' </summary>
    Public Sub Neue_Einträge_in_Sprachdateien_abfragen()


        Dim Option1 As String
        Dim Option2 As String

        Option1 = "Nach dem Schliessen der Anwendung meldet sich das Betriebssystem" & vbLf & _
        " bitte bestätigen Sie mit >Ja< !"

        Option2 = "After closing the application, the operating system reports" & vbLf & _
        " Please confirm with >yes< !"

        ' The texts are placed into the SQL without Hochkomma, so any text added to this list must
        ' not contain a single quote.
        Call SubEintragMessageTest("msgupdateexestartet", Option1, Option2)

        Option1 = "Gesicherte Datenbank zurückkopieren ! "
        Option2 = "Backed up database copy back !"
        Call SubEintragMessageTest("msgbacksavedatabase", Option1, Option2)

        Option1 = "Lizenz-Key und Meine Adressdaten müssen übereinstimmen !"
        Option2 = "license-key and My Adress must be matching !"
        Call SubEintragMessageTest("msgnutzerlizenzpruefen", Option1, Option2)

        Option1 = "Diese Einstellung als Standard-Voreinstellung benutzen !"
        Option2 = "Use this setting as the default Default !"
        Call SubEintragMessageTest("msgalsstandard", Option1, Option2)

        Option1 = "Drücke  >STRG< und  ziehe mit der Maus auf einen anderen Platz"
        Option2 = "Pressures> CTRL <and drag the mouse to another place"
        Call SubEintragMessageTest("pressSTRG", Option1, Option2)

        Option1 = "Voreinstellung"
        Option2 = "Default"
        Call SubEintragTermsTest("vorbelegung", Option1, Option2)

        Option1 = "Mittelwand"
        Option2 = "Centerpanel"
        Call SubEintragTermsTest("mittelwand", Option1, Option2)

        Option1 = "Pollenwabe"
        Option2 = "Pollencomb"
        Call SubEintragTermsTest("pollenwabe", Option1, Option2)

        Option1 = "Leerwabe"
        Option2 = "Empty comb"
        Call SubEintragTermsTest("leerwabe", Option1, Option2)

        Option1 = "Drohnenwabe"
        Option2 = "Drones comb"
        Call SubEintragTermsTest("drohnenwabe", Option1, Option2)


        Option1 = "Kunde"
        Option2 = "Customer"
        Call SubEintragTermsTest("Kunde", Option1, Option2)

        Option1 = "IBAN"
        Option2 = "IBAN"
        Call SubEintragTermsTest("IBAN", Option1, Option2)

        Option1 = "BIC"
        Option2 = "BIC"
        Call SubEintragTermsTest("BIC", Option1, Option2)

        Option1 = "Vereinen"
        Option2 = "Merge"
        Call SubEintragTermsTest("Vereinen", Option1, Option2)

        Option1 = "reaktivieren"
        Option2 = "Reactivate"
        Call SubEintragTermsTest("Reaktivieren", Option1, Option2)

        Option1 = "nach"
        Option2 = "to"
        Call SubEintragTermsTest("nach", Option1, Option2)

        Option1 = "Fertigprodukt"
        Option2 = "Finished product"
        Call SubEintragTermsTest("fertigprodukt", Option1, Option2)


        Option1 = "Bestellbestätigung"
        Option2 = "Order Confirmation"
        Call SubEintragTermsTest("bestellbestaetigung", Option1, Option2)


        Option1 = "Reduzierung in der Kasse buchen"
        Option2 = "Reduction in the cash book"
        Call SubEintragTermsTest("reduzierunginkassebuchen", Option1, Option2)


        Option1 = "Noch Versuche"
        Option2 = "Still trying"
        Call SubEintragTermsTest("nochversuche", Option1, Option2)

        Option1 = "Was ist Neu ?"
        Option2 = "what is new ?"
        Call SubEintragTermsTest("wasistneu", Option1, Option2)

        Option1 = "Ja"
        Option2 = "Yes"
        Call SubEintragTermsTest("ja", Option1, Option2)

        Option1 = "Nein"
        Option2 = "No"
        Call SubEintragTermsTest("nein", Option1, Option2)


        Option1 = "Wirtschaftsjahr"
        Option2 = "marketing year"
        Call SubEintragTermsTest("wirtschaftsjahr", Option1, Option2)

        Option1 = "Kalenderjahr"
        Option2 = "calendar year"
        Call SubEintragTermsTest("kalenderjahr", Option1, Option2)


        Option1 = "Etikett"
        Option2 = "Label"
        Call SubEintragTermsTest("etikett", Option1, Option2)

        Option1 = "Document"
        Option2 = "Document"
        Call SubEintragTermsTest("Document", Option1, Option2)

        Option1 = "Pfad"
        Option2 = "Path"
        Call SubEintragTermsTest("Pfad", Option1, Option2)

        Option1 = "Import"
        Option2 = "Import"
        Call SubEintragTermsTest("Import", Option1, Option2)


        Option1 = "Export"
        Option2 = "Export"
        Call SubEintragTermsTest("Export", Option1, Option2)


        Option1 = "App"
        Option2 = "App"
        Call SubEintragTermsTest("App", Option1, Option2)


        Option1 = "Textdatei"
        Option2 = "Textfile"
        Call SubEintragTermsTest("Textdatei", Option1, Option2)

        Option1 = "Eier/Stifte"
        Option2 = "Eggs"
        Call SubEintragTermsTest("eier", Option1, Option2)


        Option1 = "Nur das App-Einlesemodul"
        Option2 = "Only the App-read-in module"
        Call SubEintragTermsTest("apptext", Option1, Option2)


        Option1 = "Die App gibt es im Google-Play-Store"
        Option2 = "The app is available in the Google Play Store"
        Call SubEintragTermsTest("apptextStore", Option1, Option2)

        Option1 = "Verkauf"
        Option2 = "Sale"
        Call SubEintragTermsTest("verkauf", Option1, Option2)

        Option1 = "Kauf"
        Option2 = "Buy"
        Call SubEintragTermsTest("kauf", Option1, Option2)

        Option1 = "Verlust"
        Option2 = "Loss"
        Call SubEintragTermsTest("Verlust", Option1, Option2)

        Option1 = "Zugang"
        Option2 = "Receipt"
        Call SubEintragTermsTest("Zugang", Option1, Option2)

        Option1 = "Abgang"
        Option2 = "Leaving"
        Call SubEintragTermsTest("Abgang", Option1, Option2)

        Option1 = "Bieneninspektor"
        Option2 = "Beeinspektor"
        Call SubEintragTermsTest("Bieneninspektor", Option1, Option2)

        Option1 = "Flurbezeichnung"
        Option2 = "corridor designation"
        Call SubEintragTermsTest("flurbezeichnung", Option1, Option2)

        Option1 = "Landhöhe"
        Option2 = "Country height"
        Call SubEintragTermsTest("landhöhe", Option1, Option2)

        Option1 = "Breitengrad"
        Option2 = "Degree of latitude"
        Call SubEintragTermsTest("Breitengrad", Option1, Option2)

        Option1 = "Längengrad"
        Option2 = "Degree of longitude"
        Call SubEintragTermsTest("Längengrad", Option1, Option2)

        Option1 = "Imkernummer"
        Option2 = "Beekeepers number"
        Call SubEintragTermsTest("Imkernummer", Option1, Option2)

        Option1 = "Herkunft"
        Option2 = "Origin"
        Call SubEintragTermsTest("Herkunft", Option1, Option2)


        Option1 = "Grund"
        Option2 = "Reason"
        Call SubEintragTermsTest("Grund", Option1, Option2)

        Option1 = "Ziel"
        Option2 = "Zarget"
        Call SubEintragTermsTest("Ziel", Option1, Option2)


        Option1 = "Zielstand"
        Option2 = "Target apiary"
        Call SubEintragTermsTest("Zielstand", Option1, Option2)

        Option1 = "Koordinaten"
        Option2 = "coordinates"
        Call SubEintragTermsTest("Koordinaten", Option1, Option2)


        Option1 = "Trennschied"
        Option2 = "Divider"
        Call SubEintragTermsTest("Trennschied", Option1, Option2)


        Option1 = "kopieren"
        Option2 = "copy"
        Call SubEintragTermsTest("kopieren", Option1, Option2)

        Option1 = "Nutzer"
        Option2 = "User"
        Call SubEintragTermsTest("user", Option1, Option2)

        Option1 = "Verpächter"
        Option2 = "Lessor"
        Call SubEintragTermsTest("verpaechter", Option1, Option2)

        Option1 = "Pachtvertrag"
        Option2 = "lease agreement"
        Call SubEintragTermsTest("Pachtvertrag", Option1, Option2)

        Option1 = "Pacht"
        Option2 = "lease"
        Call SubEintragTermsTest("Pacht", Option1, Option2)

        Option1 = "Ablaufdatum"
        Option2 = "expiration date"
        Call SubEintragTermsTest("Ablaufdatum", Option1, Option2)

        ' NeuerSprachEintrag is set by the two helpers after an insert; resetting it here keeps a
        ' later run from reloading without need.
        If NeuerSprachEintrag Then
            Call GetMeineSprache()
            NeuerSprachEintrag = False
        End If


    End Sub

    ''' <summary>
    ''' Inserts a row into SprachMessages unless BSMessage already holds one named eintrag. Find
    ''' gives the position of the first match, and the Name of the current row is compared with
    ''' eintrag; the INSERT runs only when they differ. Every exception is swallowed, for example
    ''' one from an unbound or empty BSMessage, and the entry is then skipped without notice. The
    ''' new row goes to the database only, not into BSMessage.
    ''' </summary>
    Sub SubEintragMessageTest(ByVal eintrag As String, ByVal messageD As String, ByVal messageE As String)
        Dim Name As String

        Try

            'neuen Eintrag nur anlegen, wenn er noch fehlt
            BSMessage.Position = BSMessage.Find("Name", eintrag)
            Name = BSMessage.Current("Name")
            If Name = eintrag Then Exit Sub

            Call Make_My_New_Id()

            SQL = "INSERT INTO SprachMessages (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES ('" & MyNewID & "', '" & eintrag & "', '" & messageD & "', '" & messageE & "', '?', '?', '?', '?', '?')"

            execNQuery(SQL)
            NeuerSprachEintrag = True
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same check-then-insert as SubEintragMessageTest, against BSTerms and the Sprachbegriffe
    ''' table. The name is inserted as given.
    ''' </summary>
    Sub SubEintragTermsTest(ByVal eintrag As String, ByVal messageD As String, ByVal messageE As String)
        Dim Name As String

        Try

            BSTerms.Position = BSTerms.Find("Name", eintrag)
            Name = BSTerms.Current("Name")
            If Name = eintrag Then Exit Sub

            Call Make_My_New_Id()

            SQL = "INSERT INTO Sprachbegriffe (ID,Name,German,English,Spanish,French,Italian,Danmark,MyLanguage) VALUES ('" & MyNewID & "', '" & eintrag & "', '" & messageD & "', '" & messageE & "', '?', '?', '?', '?', '?')"
            execNQuery(SQL)
            NeuerSprachEintrag = True
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Returns the Stockkarten query for filter number modi, always ordered by VolkID. Modi 0 to 7
    ''' select all columns, and 8 to 23 a fixed subset; modi 10, for example, gives the subset
    ''' filtered by "Typ = 3". For any other modi, the SQL argument is returned unchanged.
    ''' </summary>
    Public Function GetRadioSQL(ByVal SQL As String, ByVal modi As Short) As String


        Dim SQLStandkarte As String = "Select * from Stockkarten WHERE "
        Dim SQLStandkarteMesh As String = "Select VolkID,Beutenkennung,Rasse,Stand,Beutentyp,Typ,Wabenmass,Zeichennummer,Zeichenfarbe from Stockkarten WHERE "

        Dim Ganz As String = " Order by VolkID"

        ' Modi 0 and 23 both select active colonies and differ only in the column list.
        Select Case modi
            Case 0
                SQL = SQLStandkarte & " inaktiv = False" & Ganz
            Case 1
                SQL = SQLStandkarte & "  Typ = 1 " & Ganz
            Case 2
                SQL = SQLStandkarte & "  Typ = 2 " & Ganz
            Case 3
                SQL = SQLStandkarte & " Typ = 3 " & Ganz
            Case 4
                SQL = SQLStandkarte & " Typ = 4 " & Ganz
            Case 5
                SQL = SQLStandkarte & "  Zuchtvolk = True " & Ganz
            Case 6
                SQL = SQLStandkarte & "  Prüfvolk = True " & Ganz
            Case 7
                SQL = SQLStandkarte & "  Drohnenvolk = True " & Ganz
            Case 8
                SQL = SQLStandkarteMesh & "Typ = 1 " & Ganz
            Case 9
                SQL = SQLStandkarteMesh & " Typ = 2 " & Ganz
            Case 10
                SQL = SQLStandkarteMesh & " Typ = 3 " & Ganz
            Case 11
                SQL = SQLStandkarteMesh & " Typ = 4 " & Ganz
            Case 12
                SQL = SQLStandkarteMesh & " Zuchtvolk = True " & Ganz
            Case 13
                SQL = SQLStandkarteMesh & " Prüfvolk = True " & Ganz
            Case 14
                SQL = SQLStandkarteMesh & " Drohnenvolk = True " & Ganz
            Case 15
                SQL = SQLStandkarteMesh & "  inaktiv = False " & Ganz
            Case 16
                SQL = SQLStandkarteMesh & " Zeichenfarbe = 0 " & Ganz
            Case 17
                SQL = SQLStandkarteMesh & " Zeichenfarbe = 1 " & Ganz
            Case 18
                SQL = SQLStandkarteMesh & " Zeichenfarbe = 2 " & Ganz
            Case 19
                SQL = SQLStandkarteMesh & " Zeichenfarbe = 3 " & Ganz
            Case 20
                SQL = SQLStandkarteMesh & " Zeichenfarbe = 4 " & Ganz
            Case 21
                SQL = SQLStandkarteMesh & " Zeichenfarbe = 5 " & Ganz
            Case 22
                SQL = SQLStandkarteMesh & " inaktiv = True" & Ganz
            Case 23
                SQL = SQLStandkarteMesh & " inaktiv = False" & Ganz
        End Select
        Return SQL

    End Function


    ''' <summary>
    ''' Sends stext to the Google Translate endpoint with German as source and language as target,
    ''' and returns the raw response body. The text is URL-escaped, with Nothing treated as empty,
    ''' while language is appended as given. Network errors reach the caller.
    ''' </summary>
    Public Function Translate(ByVal stext As String, ByVal language As String) As String

        Dim client = New WebClient
        Return client.DownloadString("http://translate.google.de/translate_a/t?client=t&text=" & Uri.EscapeDataString(If(stext, "")) & "&sl=de&tl=" & language)

    End Function
#Region "Verschlüsseln"

    ''' <summary>
    ''' Encrypts a text with TripleDES in ECB mode, using a key derived from that same text: the MD5
    ''' hash of its ASCII bytes gives the 16-byte key. The result is returned as Base64. Characters
    ''' outside ASCII become "?" before hashing and encrypting. The key stays in the shared DES
    ''' object for later decryption.
    ''' </summary>
    Public Function VerschluesselnText(ByVal Knuetenmoker As String) As String

        Dim asciiArray() As Byte
        Dim desArray() As Byte
        Dim sReturn As String

        DES.Key = Hash.ComputeHash(ASCIIEncoding.ASCII.GetBytes(Knuetenmoker))
        DES.Mode = CipherMode.ECB

        Dim descrypt = DES.CreateEncryptor
        asciiArray = System.Text.Encoding.ASCII.GetBytes(Knuetenmoker)
        desArray = descrypt.TransformFinalBlock(asciiArray, 0, asciiArray.Length)


        sReturn = System.Convert.ToBase64String(desArray)
        VerschluesselnText = sReturn


    End Function

    ''' <summary>
    ''' Decrypts Base64 text with the key and mode currently set on DES. It returns the original
    ''' text when DES still holds the key that encrypting that text set. Before any
    ''' VerschluesselnText call, the provider's default CBC mode and generated key apply.
    ''' </summary>
    Public Function Entschluesseltext(ByVal entschluesseln As String) As String
        Dim asciiArray() As Byte
        Dim desArray() As Byte
        Dim sReturn As String

        Dim desderypt = DES.CreateDecryptor
        desArray = System.Convert.FromBase64String(entschluesseln)
        asciiArray = desderypt.TransformFinalBlock(desArray, 0, desArray.Length)
        sReturn = System.Text.Encoding.ASCII.GetString(asciiArray)
        Entschluesseltext = sReturn

    End Function
#End Region

    Sub ausknipsen()


        Call sevLock_SetExpired(1)

    End Sub

    ''' <summary>
    ''' Writes the result of SQLKommando to Tabellenname.xml with the schema inline. The path is
    ''' relative, so the file lands in the current working directory, and an existing file there is
    ''' deleted first. Fill opens and closes mCnn by itself when it is closed.
    ''' </summary>
    Public Sub XML_Datei_Erzeugen(ByVal SQLKommando As String, ByVal Tabellenname As String)


        Dim simpleXML As String = Tabellenname & ".xml"

        'Vorher löschen
        If My.Computer.FileSystem.FileExists(simpleXML) Then
            My.Computer.FileSystem.DeleteFile(simpleXML)
        End If


        Dim conn As New OleDbConnection(mCnnStr)
        Dim CMD As OleDbCommand
        Dim DA As OleDbDataAdapter
        Dim dataset As New DataSet

        CMD = New OleDbCommand(SQLKommando, mCnn)
        DA = New OleDbDataAdapter(CMD)
        DA.Fill(dataset, Tabellenname) 'Der "Tabellenname" kann frei gewählt werden, sollte aber eindeutig sein.

        dataset.WriteXml(simpleXML, XmlWriteMode.WriteSchema)

    End Sub

    ''' <summary>
    ''' Returns True when the schema collection "Tables" of the connection lists an entry whose
    ''' TABLE_NAME equals sTable. The connection is built from mCnnStr, and the Using block closes
    ''' it on both return paths.
    ''' </summary>
    Public Function ColumnsFromMDBTable(ByVal sConn As String, ByVal sTable As String) As Boolean

        Using oConn As New OleDbConnection(mCnnStr)

            oConn.Open()

            Dim tSchema As DataTable = oConn.GetSchema("Tables")

            For Each tRow As DataRow In tSchema.Rows

                If tRow("TABLE_NAME") = sTable Then

                    oConn.Close()

                    Return True

                End If

            Next

        End Using

        Return False

    End Function

    ''' <summary>
    ''' Creates the table for finished-product article defaults. Like every Neue_Tabelle_* routine,
    ''' it relies on execNQuery, which handles its own errors: an existing table produces a message
    ''' box there, and the Catch here is not reached.
    ''' </summary>
    Public Sub Neue_Tabelle_ArtikelVorgabenFertigprodukte()

        Try

            Dim TabName As String = "ArtikelVorgabenFertigprodukte"
            SQL = "CREATE TABLE " & TabName & _
                      "(ID Integer PRIMARY KEY, " & _
                      "ArtikelNrFertig          Varchar(35), " & _
                      "ArtikelBezFertig        Varchar(35), " & _
                      "ArtikelNrSorte          Varchar(35), " & _
                      "ArtikelBezSorte        Varchar(50), " & _
                      "ArtikelNrBehaelter    Varchar(35), " & _
                      "ArtikelBezBehaelter  Varchar(50), " & _
                      "ArtikelNrEtikett         Varchar(35), " & _
                      "Bemerkung              Varchar(50))"

            execNQuery(SQL)

        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Neue_Tabelle_ArtikelVorgaben", ErrorToString(), SQL)

        End Try
    End Sub
    ''' <summary>
    ''' Creates Etiketten. Numeric columns default to 0, while text columns stay NULL until they are
    ''' set.
    ''' </summary>
    Public Sub Neue_Tabelle_Etiketten()

        Try

            Dim TabName As String = "Etiketten"
            SQL = "CREATE TABLE Etiketten (ID Integer PRIMARY KEY, " & _
                      "Datum Varchar(10),  " & _
                      "Jahr  Integer  DEFAULT 0, " & _
                      "SorteID  Integer  DEFAULT 0, " & _
                      "Sorte   Varchar(35), " & _
                      "MengeZu  Integer  DEFAULT 0, " & _
                      "MengeAb  Integer  DEFAULT 0, " & _
                      "AbfuellID  Integer  DEFAULT 0, " & _
                      "NrVon  Integer  DEFAULT 0, " & _
                      "NrBis  Integer  DEFAULT 0, " & _
                      "LosNr  Varchar(35), " & _
                      "Charge  Varchar(35), " & _
                      "Name  Varchar(35), " & _
                      "Bemerkung   Varchar(75) )"


            execNQuery(SQL)


        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Neue_Tabelle_Etiketten", ErrorToString(), SQL)


        End Try
    End Sub
    ''' <summary>
    ''' Creates Standwechsel with VolkID as primary key, so the table holds at most one row per
    ''' colony. Neue_Felder_in_Tabelle_Standwechsel later adds the columns for the previous stand.
    ''' </summary>
    Public Sub Neue_Tabelle_Standwechsel()

        Try
            Dim TabName As String = "Standwechsel"
            SQL = "CREATE TABLE " & TabName & _
                      "(VolkID Integer PRIMARY KEY," & _
                    "StandID       Integer  DEFAULT 0," & _
                    "Standname   Varchar(35))"
            execNQuery(SQL)

        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Neue_Tabelle_Standwechsel", ErrorToString(), SQL)

        End Try
    End Sub

    ''' <summary>
    ''' Creates Gewinnermittlung with income, expense and VAT stored as Single amounts. SQL errors
    ''' are reported by execNQuery, not by this Catch.
    ''' </summary>
    Sub Neue_Tabelle_Gewinnermittlung()

        Try
            Dim TabName As String = "Gewinnermittlung"

            SQL = "CREATE TABLE " & TabName & _
            "(ID Integer PRIMARY KEY, " & _
            "Jahr       Integer  DEFAULT 0, " & _
            "Datum       Varchar(12), " & _
            "Konto       Varchar(8), " & _
            "Bezeichnung   Varchar(35), " & _
             "BuchText       Varchar(35), " & _
             "Beleg       Varchar(35), " & _
            "Einnahmebetrag       single, " & _
            "Ausgabebetrag       single, " & _
            "Mwst       single)"

            execNQuery(SQL)

        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Neue_Tabelle_Gewinnermittlung", ErrorToString(), SQL)

        End Try

    End Sub

    ''' <summary>
    ''' Creates Honigermittlung with stand, colony, year, amount and variety columns; Menge defaults
    ''' to 0.
    ''' </summary>
    Sub Neue_Tabelle_Honigermittlung()

        Try
            Dim TabName As String = "Honigermittlung"
            SQL = "CREATE TABLE " & TabName & _
                "(ID Integer PRIMARY KEY, " & _
                "StandID       Integer  DEFAULT 0, " & _
                "StandName   Varchar(35), " & _
                "VolkID       Integer  DEFAULT 0, " & _
                "Beutenkennung       Varchar(35), " & _
                "Jahr       Integer  DEFAULT 0, " & _
                "Menge       Single  DEFAULT 0, " & _
                "Honigsorte       Varchar(50))"

            execNQuery(SQL)

        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Neue_Tabelle_Honigermittlung", ErrorToString(), SQL)

        End Try
    End Sub

    ''' <summary>
    ''' Creates Pruefgruppen and seeds row 1. The INSERT runs even when the CREATE fails, because
    ''' execNQuery does not throw; on an existing table, execNQuery then reports the duplicate ID 1.
    ''' </summary>
    Public Sub Neue_Tabelle_Pruefgruppen()
        Try
            Dim TabName As String = "Pruefgruppen"
            SQL = "CREATE TABLE " & TabName & _
            "(ID Integer PRIMARY KEY, " & _
            "Pruefgruppe       Varchar(10), " & _
            "Beschreibung       Varchar(100))"

            execNQuery(SQL)

            SQL = "INSERT INTO Pruefgruppen (ID,Pruefgruppe,Beschreibung) VALUES ('1', 'Test-1', 'Check-Group-1')"
            execNQuery(SQL)

        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Neue_Tabelle_Pruefgruppen", ErrorToString(), SQL)

        End Try
    End Sub

    ''' <summary>
    ''' Adds the Pruefgruppe column only when dbFieldExists reports it absent. It then sets the
    ''' column to 0 in every existing row so none is left NULL. A second run does nothing.
    ''' </summary>
    Sub Neues_Feld_Pruefgruppe_in_Stockkarte()
        Const Tabelle As String = "Stockkarten"
        Const Feldname As String = "Pruefgruppe"

        If dbFieldExists(Tabelle, Feldname) = False Then

            SQL = "ALTER TABLE Stockkarten ADD COLUMN [Pruefgruppe] varchar(10)"
            execNQuery(SQL)
            SQL = "UPDATE Stockkarten SET Pruefgruppe = 0"
            execNQuery(SQL)
        End If

    End Sub

    ''' <summary>
    ''' Only Honigernte is tested, but Honigernte and Varroa are both added in the same block, so
    ''' the presence of one stands for both.
    ''' </summary>
    Sub Neue_Felder_Beurteilung_Honig_Varroa()
        Const Tabelle As String = "StockBeurteilung"
        Const Feldname As String = "Honigernte"

        If dbFieldExists(Tabelle, Feldname) = False Then

            SQL = "ALTER TABLE StockBeurteilung ADD COLUMN [Honigernte]  Single  DEFAULT 0"
            execNQuery(SQL)
            SQL = "ALTER TABLE StockBeurteilung ADD COLUMN [Varroa]  Single  DEFAULT 0"
            execNQuery(SQL)
        End If

    End Sub


    ''' <summary>
    ''' Creates PruefErgebnisse with one Single score column per property. Its 19 score column names
    ''' are the Eigenschaft values that Neue_Tabelle_PruefWichtungen inserts.
    ''' </summary>
    Public Sub Neue_Tabelle_PruefErgebnisse()

        Try


            Dim TabName As String = "PruefErgebnisse"
            SQL = "CREATE TABLE " & TabName & _
            "(ID Integer PRIMARY KEY, " & _
            "VolkID       Integer  DEFAULT 0, " & _
            "Pruefgruppe       Varchar(10), " & _
             "StandName   Varchar(35), " & _
              "Beutenkennung      Varchar(35), " & _
            "Sanftmut     Single  DEFAULT 0, " & _
            "Schwarmneigung       Single  DEFAULT 0, " & _
            "Volksstaerke        Single  DEFAULT 0, " & _
            "Belagert        Single  DEFAULT 0, " & _
            "WabenBrut        Single  DEFAULT 0, " & _
            "Wabensitz        Single  DEFAULT 0, " & _
            "Wabenbau        Single  DEFAULT 0, " & _
            "Wabenstetigkeit        Single  DEFAULT 0, " & _
            "Wirrbau        Single  DEFAULT 0, " & _
            "VitalitätBienen        Single  DEFAULT 0, " & _
            "VitalitätBrut        Single  DEFAULT 0, " & _
            "Winterfestigkeit        Single  DEFAULT 0, " & _
            "Frühjahrsentwicklung        Single  DEFAULT 0, " & _
            "Fruchtbarkeit        Single  DEFAULT 0, " & _
            "Pollen        Single  DEFAULT 0, " & _
            "Propolis        Single  DEFAULT 0, " & _
            "Wachs        Single  DEFAULT 0, " & _
            "Honigernte        Single  DEFAULT 0, " & _
            "Varroa        Single  DEFAULT 0)"

            execNQuery(SQL)

        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Neue_Tabelle_PruefErgebnisse", ErrorToString(), SQL)

        End Try
    End Sub


    ''' <summary>
    ''' Creates PruefWichtungen and inserts one active row per property, IDs 1 to 19, each with
    ''' weight 0. The inserts sit after the Try and run on every call; on an existing table,
    ''' execNQuery reports each duplicate ID.
    ''' </summary>
    Public Sub Neue_Tabelle_PruefWichtungen()
        Try
            Dim TabName As String = "PruefWichtungen"
            SQL = "CREATE TABLE " & TabName & _
             "(ID Integer PRIMARY KEY, " & _
             "Eigenschaft     Varchar(25), " & _
             "aktiviert       Integer  DEFAULT 0, " & _
             "Wichtung        Single  DEFAULT 0, " & _
             "Bemerkung       Varchar(35))"

            execNQuery(SQL)

        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Neue_Tabelle_PruefWichtungen", ErrorToString(), SQL)

        End Try
        Dim count As Integer = 0
        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('1', 'Sanftmut', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('2', 'Schwarmneigung', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('3', 'Volksstaerke', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('4', 'Belagert', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('5', 'WabenBrut', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('6', 'Wabensitz', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('7', 'Wabenbau', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('8', 'Wabenstetigkeit', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('9', 'Wirrbau', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('10', 'VitalitätBienen', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('11', 'VitalitätBrut', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('12', 'Winterfestigkeit', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('13', 'Frühjahrsentwicklung', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('14', 'Fruchtbarkeit', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('15', 'Pollen', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('16', 'Propolis', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('17', 'Wachs', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('18', 'Varroa', '1', '0', '?')"
        execNQuery(SQL)

        SQL = "INSERT INTO PruefWichtungen (ID,Eigenschaft,aktiviert,Wichtung,Bemerkung) VALUES ('19', 'Honigernte', '1', '0', '?')"
        execNQuery(SQL)

    End Sub

    ''' <summary>
    ''' Creates AbfuellnachweisChargenLose; Kg and Datum are stored as text.
    ''' </summary>
    Public Sub Neue_Tabelle_Chargen_Lose()
        Try
            Dim TabName As String = "AbfuellnachweisChargenLose"
            SQL = "CREATE TABLE " & TabName & _
             "(ID Integer PRIMARY KEY," & _
             "SchleuderCharge   Varchar(35)," & _
             "Los   Varchar(25)," & _
             "Kg   Varchar(10), " & _
             "Datum   Varchar(10))"

            execNQuery(SQL)

        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Neue_Tabelle_Chargen_Lose", ErrorToString(), SQL)

        End Try
    End Sub

    ''' <summary>
    ''' Creates StandKoordinaten. Latitude, longitude and height are text columns tied to a stand
    ''' through StandID.
    ''' </summary>
    Public Sub Neue_Tabelle_StandKoordinaten()

        Try
            Dim TabName As String = "StandKoordinaten"
            SQL = "CREATE TABLE " & TabName & _
                      "(ID Integer PRIMARY KEY," & _
                    "StandID       Integer  DEFAULT 0," & _
                      "Breitengrad   Varchar(15)," & _
                      "Längengrad   Varchar(15)," & _
                      "Meereshoehe   Varchar(10))"
            execNQuery(SQL)
        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Neue_Tabelle_StandKoordinaten", ErrorToString(), SQL)

        End Try
    End Sub
    ''' <summary>
    ''' Creates StandVerPaechter, which links a stand (StandID) to an address (AdressID) and holds
    ''' the lease data as text.
    ''' </summary>
    Public Sub Neue_Tabelle_StandVerPaechter()

        Try
            Dim TabName As String = "StandVerPaechter"
            SQL = "CREATE TABLE " & TabName & _
                      "(ID Integer PRIMARY KEY," & _
                    "StandID  Integer  DEFAULT 0," & _
                    "AdressID  Integer  DEFAULT 0," & _
                    "Name  Varchar(70)," & _
                    "Wohnort   Varchar(70)," & _
                    "Pacht   Varchar(15)," & _
                    "Pachtablaufdatum   Varchar(10)," & _
                    "Vertrag   Varchar(255))"
            execNQuery(SQL)


        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Neue_Tabelle_StandVerPaechter", ErrorToString(), SQL)

        End Try
    End Sub
    ''' <summary>
    ''' Creates StandBestandskontrolle and StandBestandsBewegungen; the second table has the columns
    ''' that Stand_StandBestandskontrolleBewegung_Speichern writes. Both CREATE statements run in
    ''' turn, because execNQuery handles a failure of the first.
    ''' </summary>
    Public Sub Neue_Tabelle_StandBestandskontrolle()
        Try


            Dim TabName As String = "StandBestandskontrolle"
            SQL = "CREATE TABLE " & TabName & _
                        "(ID Integer PRIMARY KEY, " & _
                        "StandID       Integer  DEFAULT 0, " & _
                        "VeterinärID       Integer  DEFAULT 0, " & _
                        "InspektorID       Integer  DEFAULT 0, " & _
                        "Jahr       Integer  DEFAULT 0, " & _
                        "Datum       Varchar(10) NULL, " & _
                        "Datum_Einwinterung       Varchar(10) NULL," & _
                        "Anzahl_Einwinterung   Integer NULL," & _
                        "Datum_Auswinterung       Varchar(10) NULL," & _
                        "Anzahl_Auswinterung   Integer NULL)"


            execNQuery(SQL)

            TabName = "StandBestandsBewegungen"
            SQL = "CREATE TABLE " & TabName & _
                         "(ID Integer PRIMARY KEY, " & _
                         "StandID       Integer  DEFAULT 0, " & _
                         "Stand       Varchar(75) NULL, " & _
                         "Jahr       Integer  DEFAULT 0, " & _
                         "Datum       Varchar(10) NULL, " & _
                         "Anzahl   Integer NULL," & _
                         "Zugang       Varchar(75) NULL, " & _
                         "Herkunft       Varchar(75) NULL, " & _
                         "Abgang       Varchar(75) NULL," & _
                         "Ziel       Varchar(75) NULL," & _
                         "ZielStand       Varchar(75) NULL," & _
                         "Beutentyp     Varchar(50) NULL," & _
                         "Grund     Varchar(50) NULL," & _
                         "Ursache       Varchar(75) NULL)"


            execNQuery(SQL)

        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Neue_Tabelle_Bestandskontrolle", ErrorToString(), SQL)

        End Try

    End Sub

    ''' <summary>
    ''' Creates PrintTabelle as one flat row holding owner, stand, veterinary and inspector fields,
    ''' plus wintering counts and location data.
    ''' </summary>
    Public Sub Neue_Tabelle_PrintTabelle()


        Try
            Dim TabName As String = "PrintTabelle"
            SQL = "CREATE TABLE " & TabName & _
                         "(ID Integer PRIMARY KEY, " & _
                         "INr       Varchar(35), " & _
                         "Vorname        Varchar(35) NULL," & _
                         "Name        Varchar(35) NULL," & _
                         "Strasse        Varchar(35) NULL," & _
                         "Plz        Varchar(15) NULL," & _
                         "Ort        Varchar(35) NULL," & _
                         "Telefon        Varchar(25) NULL," & _
                         "EMail        Varchar(100) NULL," & _
                         "Standname      Varchar(75) NULL, " & _
                         "Veterinärname      Varchar(75) NULL, " & _
                         "Veterinärstrasse      Varchar(75) NULL, " & _
                         "Veterinäradresse      Varchar(75) NULL, " & _
                         "Inspektorname      Varchar(75) NULL, " & _
                         "Inspektorstrasse      Varchar(75) NULL, " & _
                         "Inspektoradresse      Varchar(75) NULL, " & _
                         "Jahr       Integer  DEFAULT 0, " & _
                         "Datum       Varchar(10) NULL, " & _
                         "Datum_Einwinterung       Varchar(10) NULL," & _
                         "Anzahl_Einwinterung   Integer NULL," & _
                         "Datum_Auswinterung       Varchar(10) NULL," & _
                         "Anzahl_Auswinterung   Integer NULL," & _
                         "Längengrad        Varchar(15) NULL," & _
                         "Breitengrad        Varchar(15) NULL," & _
                         "Höhe       Varchar(15) NULL," & _
                         "Flur        Varchar(15) NULL)"


            execNQuery(SQL)


        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Neue_Tabelle_PrintTabelle()", ErrorToString(), SQL)

        End Try

    End Sub

    ''' <summary>
    ''' Creates PrintTabelleStand with address, wintering and location columns.
    ''' </summary>
    Public Sub Neue_Tabelle_PrintTabelle_Stand()


        Try
            Dim TabName As String = "PrintTabelleStand"
            SQL = "CREATE TABLE " & TabName & _
                         "(ID Integer PRIMARY KEY, " & _
                         "Nr       Varchar(35), " & _
                         "Adresse1        Varchar(50) NULL," & _
                         "Adresse2        Varchar(50) NULL," & _
                         "Strasse        Varchar(50) NULL," & _
                         "Plz        Varchar(15) NULL," & _
                         "Ort        Varchar(50) NULL," & _
                         "Anzahl_Einwinterung   Integer NULL," & _
                         "Datum_Einwinterung       Varchar(10) NULL," & _
                         "Anzahl_Auswinterung   Integer NULL," & _
                         "Datum_Auswinterung       Varchar(10) NULL," & _
                         "Längengrad        Varchar(50) NULL," & _
                         "Breitengrad        Varchar(50) NULL," & _
                         "Höhe       Varchar(50) NULL," & _
                         "Flur        Varchar(75) NULL)"


            execNQuery(SQL)


        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Neue_Tabelle_PrintTabelle()", ErrorToString(), SQL)

        End Try

    End Sub

    ''' <summary>
    ''' Adds the BIT column Bieneninspektor to Adressen once, guarded by dbFieldExists.
    ''' </summary>
    Public Sub Neues_Feld_Bieneninspektor_Adressen()


        Const Tabelle As String = "Adressen"
        Const Feldname As String = "Bieneninspektor"

        If dbFieldExists(Tabelle, Feldname) = False Then

            SQL = "ALTER TABLE Adressen ADD COLUMN [Bieneninspektor] BIT "
            execNQuery(SQL)

        End If


    End Sub
    ''' <summary>
    ''' Tests for Bieneninspektor in Stand but adds BieneninspektorID and Bieneninspektor together,
    ''' so once the text column exists, neither column is added again.
    ''' </summary>
    Sub Neues_Feld_Bieneninspektor()

        Const Tabelle As String = "Stand"
        Const Feldname As String = "Bieneninspektor"

        If dbFieldExists(Tabelle, Feldname) = False Then

            SQL = "ALTER TABLE Stand ADD COLUMN [BieneninspektorID] Integer "
            execNQuery(SQL)
            SQL = "ALTER TABLE Stand ADD COLUMN [Bieneninspektor]  Varchar(35) "
            execNQuery(SQL)
        End If


    End Sub

    ''' <summary>
    ''' Adds ImkerNummer to MyAdress once and sets it to 0 in every existing row.
    ''' </summary>
    Public Sub Neues_Feld_ImkerNummer()
        Const Tabelle As String = "MyAdress"
        Const Feldname As String = "ImkerNummer"

        If dbFieldExists(Tabelle, Feldname) = False Then

            SQL = "ALTER TABLE MyAdress ADD COLUMN [ImkerNummer] varchar(20)"
            execNQuery(SQL)
            SQL = "UPDATE MyAdress SET ImkerNummer = 0"
            execNQuery(SQL)
        End If
    End Sub




    ''' <summary>
    ''' Tests for StandIDAlt and adds it together with StandNameAlt, so both columns exist after the
    ''' first run.
    ''' </summary>
    Public Sub Neue_Felder_in_Tabelle_Standwechsel()

        Const Tabelle As String = "Standwechsel"
        Const Feldname As String = "StandIDAlt"

        If dbFieldExists(Tabelle, Feldname) = False Then
            SQL = "ALTER TABLE Standwechsel ADD COLUMN StandIDAlt Integer  DEFAULT 0"
            execNQuery(SQL)

            SQL = "ALTER TABLE Standwechsel ADD COLUMN StandNameAlt Varchar(35)"
            execNQuery(SQL)

        End If

    End Sub

    ''' <summary>
    ''' Returns whether HKEY_CLASSES_ROOT has a key for the ProgID of the requested Office
    ''' application. Choose picks by nComponent + 1, so the values 0 to 4 map to Access, Excel,
    ''' Outlook, PowerPoint and Word in that order.
    ''' </summary>
    Function OfficeAppInstalled(ByVal nComponent As MSOfficeComponent)
        Dim MyKey As Microsoft.Win32.RegistryKey
        Dim ProgId As String

        ProgId = Choose(nComponent + 1, "Access.Application", "Excel.Application", "Outlook.Application", _
                                        "PowerPoint.Application", "Word.Application")

        MyKey = Microsoft.Win32.Registry.ClassesRoot
        OfficeAppInstalled = MyKey.OpenSubKey(ProgId) Is Nothing = False

    End Function
    ''' <summary>
    ''' Reads the Office install folder for version nVersion from HKEY_LOCAL_MACHINE, using the
    ''' enum's numeric value in the key path: 16 gives
    ''' SOFTWARE\Microsoft\Office\16.0\Common\InstallRoot. Path is tried first and then OfficeBin.
    ''' An absent key or empty values give an empty string.
    ''' </summary>
    Function OfficeInstallPath(ByVal nVersion As MSOfficeVersion) As String
        Dim key As RegistryKey
        Dim ValueName, value As String

        ValueName = "SOFTWARE\Microsoft\Office\" & nVersion & ".0\Common\InstallRoot"
        value = ""
        key = Registry.LocalMachine.OpenSubKey(ValueName)
        If Not key Is Nothing Then
            value = key.GetValue("Path", "")
            If value.Length = 0 Then value = key.GetValue("OfficeBin", "")
        End If
        OfficeInstallPath = value
    End Function

End Module
