' Main window of the application. On load it settles the program language from the registry, reads
' settings and the business year, adds missing tables and columns to the OleDb database and builds
' the outbar menu, whose item clicks open the other forms. A countdown in Timer1 spreads the
' slower startup work over later ticks: registration data with an online account lookup, the
' design, a business-year rollover, syncing the registered name into MyAdress and a version check
' against a server. The shared field mTA is replaced by each table load, so it refers to the
' adapter created last. On closing it closes the connection, starts a downloaded updater if one is
' present and exits. Static callbacks with a RequestState object read an HTTP response
' asynchronously in 1024-byte chunks and signal allDone when reading ends.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Drawing.Drawing2D
Imports System.Globalization
Imports System.Threading

Public Class frmMain
    ''' <summary>
    ''' Set by RespCallback and ReadCallBack once an asynchronous read ends or a WebException is
    ''' caught; as a ManualResetEvent it stays signalled until Reset is called, so a waiting thread
    ''' must reset it before reusing it.
    ''' </summary>
    Public Shared allDone As New ManualResetEvent(False)

    ''' <summary>
    ''' Built during field initialization, so mCnnStr must already hold the connection string when
    ''' frmMain is created; every table adapter made in this form shares this connection, and its
    ''' DataSource is shown in the cloud tooltip.
    ''' </summary>
    Public mCnn As OleDb.OleDbConnection = New OleDb.OleDbConnection(mCnnStr)
    ''' <summary>
    ''' Countdown for Timer1_Tick: each tick subtracts one, so starting from 10 the registration
    ''' step runs on the second tick (8), Get_Design on the fifth (5) and the remaining startup work
    ''' on the tenth (0), after which the timer stops.
    ''' </summary>
    Public Zeit As Short = 10
    Private KeyCodeSammler As Integer = 0

    Private myDGVSettings As clsDGVSettings
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    Public ResNum As Integer 'Resourcennummer aus My.Resourcen


    ''' <summary>
    ''' Holds CurrentCulture as text, such as "de-DE" or "en-GB"; Load compares it with those two
    ''' names to choose a program language.
    ''' </summary>
    Private CulturInfo As String
   
    ''' <summary>
    ''' Setting the UI culture to neutral German before InitializeComponent makes resource lookups
    ''' done while the controls are built resolve against "de".
    ''' </summary>
    Sub New()

        ' Unterstützte Kulturen definieren zu Anfang
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Only the UI culture was changed above, so CurrentCulture still reports the system's
        ' formatting culture here.
        CulturInfo = System.Globalization.CultureInfo.CurrentCulture.ToString
        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    ''' <summary>
    ''' Runs the quick startup synchronously: language, settings, registration state, menu, title,
    ''' year display and schema upgrades. Timer1, started part way through, performs the slower
    ''' steps later in Timer1_Tick.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Called before the registry is read; strProgLanguage is set afresh just below.
        Call GetMeineSprache()

        ' These three labels stay hidden unless Timer1_Tick finds a newer server version.
        lblVersionServer.Visible = False
        lblServer.Visible = False
        lblNewVersion.Visible = False

        ' Registry.GetValue returns the default only when the key exists but the value is missing.
        ' Without the key it returns Nothing, which CStr turns into ""; Darstellung takes "True" then.
        BevorzugteDarstellung = CBool(If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Darstellung", "True"), "True"))
        ' An empty result here, from a missing key, leads into the culture-based choice that
        ' follows, which also stores that choice in the registry.
        strProgLanguage = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Language", "German"))

        ' Only de-DE and en-GB are stored; any other culture reads English, as in Get_ProgLanguage.
        If strProgLanguage = "" Then
            CulturInfo = System.Globalization.CultureInfo.CurrentCulture.ToString
            ' Example: a system culture of "de-DE" stores and selects German, and "en-GB" stores
            ' English. Any other culture, such as "fr-FR", writes nothing to the registry, so this
            ' check runs again on the next start.
            If CulturInfo = "de-DE" Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Language", "German")
                strProgLanguage = "German"
            End If
            If CulturInfo = "en-GB" Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Language", "English")
                strProgLanguage = "English"
            End If
            If strProgLanguage = "" Then strProgLanguage = "English"
        End If

        ' Fills BSEinstellung from the Einstellungen table and leaves mTA pointing at that adapter
        ' until FillDGV replaces it.
        Call GetEinstellungen("Einstellungen", "", "", False)
        Call Mondphasen_bilden()

        strLanguage = strProgLanguage
        sAppPath = Application.StartupPath

        ' Registration is checked before the menu is built; the menu builder reads BIsReg and the
        ' module flags to enable its groups.
        Call RegistriertJaNein()
        Call Version_abfragen()
        Call Set_Controls_Main_Menue()
        Call ShowTitel()

        JetzJahr = System.DateTime.Today.Year
        Call Jahre_Anzeigen()
        Call Flagge_zuordnen()
        Call Form_in_Form_bringen(Me)


        ' Screens whose working area is under 738 pixels high get scroll bars instead of a clipped
        ' form.
        If My.Computer.Screen.WorkingArea.Height < 738 Then
            AutoScroll = True
        End If

        ' Both readers receive the current value, and the year shown in JahrTextBox is the one
        ' returned here; Timer1_Tick may still advance it.
        GJahr = Geschäftsjahr_lesen(GJahr)
        GJBeginn = Geschäftsjahrbeginn_lesen(GJBeginn)
        JahrTextBox.Text = GJahr.ToString

        Call Get_New_CounterID()

        ToolTip1.SetToolTip(PictureBoxFlagge, GetMessage("msgwaehledeinesprache"))

        ' From here Timer1 counts Zeit down; Timer1_Tick describes what each tick does.
        Timer1.Start()

        HistorieONOFF = CBool(If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Historie", "True"), "True"))

        ToolStripStatusLabel1.Text = ""

        Call Neue_Einträge_in_Sprachdateien_abfragen()

        '15.22
        If Not ColumnsFromMDBTable(MYAppPath, "Standwechsel") Then
            Call Neue_Tabelle_Standwechsel()
        End If

        '15.52
        Call Neues_Feld_in_Tabelle_MyAdress()

        '17.02**********************************************************************
        Call Neues_Feld_in_Tabelle_Stockkrankheiten()
        '***********************************************************************************************

        '1.03/02.03/03.03**********************************************************************
        Call Neues_Feld_in_Tabelle_Historie()
        '***********************************************************************************************

        System.Windows.Forms.Application.DoEvents()

        ' prueft Tabellen ob vorhanden, wenn nicht wird sie erzeugt>
        If ColumnsFromMDBTable(MYAppPath, "Etiketten") = False Then
            Call Neue_Tabelle_Etiketten()
        End If

        '    prueft Tabellen ob vorhanden, wenn nicht wird sie erzeugt> 15.40
        If ColumnsFromMDBTable(MYAppPath, "StandKoordinaten") = False Then
            Call Neue_Tabelle_StandKoordinaten()
        End If

        '    prueft Tabellen ob vorhanden, wenn nicht wird sie erzeugt> 16.22
        If ColumnsFromMDBTable(MYAppPath, "StandBestandskontrolle") = False Then
            Call Neue_Tabelle_StandBestandskontrolle()
        End If

        '    prueft Tabellen ob vorhanden, wenn nicht wird sie erzeugt> 17.16
        If ColumnsFromMDBTable(MYAppPath, "StandVerPaechter") = False Then
            Call Neue_Tabelle_StandVerPaechter()
        End If

        ' Tip text framed by line feeds, with trailing spaces padding its line.
        ToolInfo = vbLf & GetTerm("tippInfo") & "                    " & vbLf & vbLf

    End Sub

    ''' <summary>
    ''' Adds the Single column MWST3 to MyAdress only when dbFieldExists reports it missing. The
    ''' ALTER goes through the shared SQL variable and execNQuery, so it executes at most once per
    ''' database.
    ''' </summary>
    Private Sub Neues_Feld_in_Tabelle_MyAdress()
        Dim TableName As String
        Dim FeldName As String

        TableName = "MyAdress"
        FeldName = "MWST3"

        If dbFieldExists(TableName, FeldName) = False Then

            SQL = "ALTER TABLE MyAdress ADD COLUMN MWST3 Single"
            Call execNQuery(SQL)

        End If

    End Sub

    ''' <summary>
    ''' Same pattern for Beutenkennung as VARCHAR(35) in Stockkrankheiten; Historie gets a column of
    ''' the same name and width below.
    ''' </summary>
    Private Sub Neues_Feld_in_Tabelle_Stockkrankheiten()
        Dim TableName As String
        Dim FeldName As String

        TableName = "Stockkrankheiten"
        FeldName = "Beutenkennung"

        If dbFieldExists(TableName, FeldName) = False Then
            SQL = "ALTER TABLE Stockkrankheiten ADD COLUMN Beutenkennung VARCHAR(35)"
            Call execNQuery(SQL)
        End If

    End Sub

    Private Sub Neues_Feld_in_Tabelle_Historie()
        Dim TableName As String
        Dim FeldName As String

        TableName = "Historie"
        FeldName = "Beutenkennung"

        If dbFieldExists(TableName, FeldName) = False Then
            SQL = "ALTER TABLE Historie ADD COLUMN Beutenkennung VARCHAR(35)"
            Call execNQuery(SQL)
        End If

    End Sub

    ''' <summary>
    ''' Creates a fresh table adapter for Tabelle on mCnn, using CompareAllSearchableValues for
    ''' concurrency conflicts, and binds its BindingSource to BSMyAdress. If FillTable returns
    ''' False, BSMyAdress keeps its previous source. Assigning mTA drops the reference to any
    ''' earlier adapter.
    ''' </summary>
    Private Sub FillDGV(ByVal Tabelle As String, ByVal IDCode As String, _
                        ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, _
                                      ConflictOption.CompareAllSearchableValues, _
                                      False, Alle, _
                                      IDCode, Clickcode)

        mTA.ReadOnly = False

        If mTA.FillTable() Then
            BSMyAdress.DataSource = mTA.BindingSource
        End If
    End Sub

    ''' <summary>
    ''' Identical to FillDGV, except that the result goes to BSEinstellung.
    ''' </summary>
    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, _
                       ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, _
                                      ConflictOption.CompareAllSearchableValues, _
                                      False, Alle, _
                                      IDCode, Clickcode)

        mTA.ReadOnly = False

        If mTA.FillTable() Then
            BSEinstellung.DataSource = mTA.BindingSource
        End If
    End Sub

    ''' <summary>
    ''' Image_Nummer_holen_fuer_Flagge is called first because the next line uses ImageNummerFlagge
    ''' as the index into the small flag list for strProgLanguage.
    ''' </summary>
    Private Sub Flagge_zuordnen()
        Call Image_Nummer_holen_fuer_Flagge(strProgLanguage)
        PictureBoxFlagge.Image = frmImage.FlaggenKlein.Images(ImageNummerFlagge)
    End Sub

    ''' <summary>
    ''' Staged startup: the Zeit checks put the registration lookup, the design load and the final
    ''' work on separate ticks so Load returns quickly. The CloudPath check at the end sits outside
    ''' those checks and runs on every tick until the timer stops.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim name1, vorname, name2 As String

        Zeit = (Zeit - 1)

        ' Only when sevLock reports a registration. The first character of user data field 5
        ' becomes Version, and the key comes from the user data field whose index is the digit at
        ' position 40 of Mystream. The first two fields, joined by a space, form the name passed
        ' to Get_My_Data.
        If Zeit = 8 Then
            If sevLock_IsRegistered = True Then
                'True -> Passwort wurde abgefragt and akzeptiert
                Version = Mid(sevLock_GetUserData(5), 1, 1)
                name1 = sevLock_GetUserData(CInt(Val(Mid(Mystream, 40, 1))))
                vorname = sevLock_GetUserData(0) & " " & sevLock_GetUserData(1)
                Call Get_My_Data(name1, vorname)
            End If
        End If

        If Zeit = 5 Then
            Call Get_Design()
        End If

        If Zeit = 0 Then
            ' Stopped before the long work below, so no later tick enters this branch again.
            Timer1.Stop()

            Call Pfade_abfragen()

            ' Business-year rollover: when the stored year lags the calendar year, a row for the
            ' current year is inserted under a fresh MyNewID, and both GJahr and the text box move
            ' to it. A year two or more behind jumps straight to the current year, with no rows
            ' for the years between.
            If GJahr < System.DateTime.Today.Year Then
                Call Make_My_New_Id()
                SQL = "INSERT INTO Geschaeftsjahr(ID,Jahr)VALUES ('" & MyNewID & "', '" & System.DateTime.Today.Year & "')"
                Call execNQuery(SQL)
                JahrTextBox.Text = System.DateTime.Today.Year
                GJahr = System.DateTime.Today.Year
            End If

            ' Loads MyAdress and binds two text boxes to its Vorname and Name1. DataBindings.Clear
            ' comes first because adding a second binding for the same Text property throws.
            If sevLock_IsRegistered = True Then
                Call FillDGV("MyAdress", "", "", False)
                'sevLock_GetUserData(0) holt Daten aus dem Formular (Mykey.txt) und liest aus 

                vorname = sevLock_GetUserData(0) ' 1.Feld www.vorname = user1.Text 
                name2 = sevLock_GetUserData(1)   ' 2.Feld www.name = user2.Text

                txtTestboxName1.DataBindings.Clear()
                txtTestboxName1.DataBindings.Add("Text", BSMyAdress, "Vorname")

                txtTestboxName2.DataBindings.Clear()
                txtTestboxName2.DataBindings.Add("Text", BSMyAdress, "Name1")

                ' The bound values come from the current MyAdress record. Any mismatch with the
                ' registration names rewrites the row with ID 1, doubling single quotes so a name
                ' with an apostrophe stays inside its SQL string literal.
                If txtTestboxName1.Text <> vorname Or txtTestboxName2.Text <> name2 Then
                    MerkID = 1
                    SQL = "UPDATE MyAdress SET ID= '" & MerkID & "',Vorname= '" & Replace(vorname, "'", "''") & "',Name1= '" & Replace(name2, "'", "''") & "' WHERE ID = " & MerkID
                    Call execNQuery(SQL)
                End If

            End If

            Try
                ' When online, VersionServer is compared numerically with VersionThis. A higher
                ' server value reveals the three labels hidden in Load and turns lblVersionServer
                ' into a red, hand-cursor link to the update dialog.
                If TestInternetConnection(True) Then

                    Call Check_Version_am_Server()

                    If VersionServer > VersionThis Then
                        lblVersionServer.ForeColor = Color.Red
                        lblVersionServer.Cursor = Cursors.Hand
                        lblServer.Visible = True
                        lblVersionServer.Visible = True
                        lblNewVersion.Visible = True
                        lblServer.Text = GetTerm("serverversion")
                        lblNewVersion.Text = GetTerm("neueversionverfügbar")
                        lblVersionServer.Text = Mid(CStr(VersionServer), 1, 1) & "." & Mid(CStr(VersionServer), 2, 1) & "." & Mid(CStr(VersionServer), 3, 1) & "." & Mid(CStr(VersionServer), 4, 2)
                        lblVersionMe.Text = Mid(CStr(VersionThis), 1, 1) & "." & Mid(CStr(VersionThis), 2, 1) & "." & Mid(CStr(VersionThis), 3, 1) & "." & Mid(CStr(VersionThis), 4, 2)

                    End If

                End If

            Catch ex As Exception
                ' Any failure during the check hides the labels again, so the user sees no update
                ' hint instead of an error.
                lblServer.Visible = False
                lblVersionServer.Visible = False
                lblNewVersion.Visible = False

            End Try

        End If


        ' Re-read on every tick, with its current value as the default. Any non-empty path shows
        ' the cloud icon, whose tooltip names the connection's DataSource.
        CloudPath = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "CloudPath", CloudPath)

        If CloudPath > "" Then
            If Not mCnn Is Nothing Then
                PicCloud.Visible = True
                ToolTip2.SetToolTip(PicCloud, mCnn.DataSource)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Handles DoubleClick despite its name; opens the new-year dialog modally.
    ''' </summary>
    Private Sub JahrTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles JahrTextBox.DoubleClick
        frmNeuesJahr.ShowDialog()
    End Sub

    ''' <summary>
    ''' Keeps the outbar filling the form height above the status strip, less a further 28 pixels.
    ''' </summary>
    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        OutBar1.Height = Me.Height - StatusStrip1.Height - 28
    End Sub

    ''' <summary>
    ''' On the first call it builds the outbar groups. After a language change it only re-captions
    ''' the existing items by key, so the build must have run before bLanguageHasChanged becomes
    ''' True.
    ''' </summary>
    Public Sub Set_Controls_Main_Menue()
        If bLanguageHasChanged Then
            Call Flagge_zuordnen()
            Call Main_Meue_Outbar_Items_Sprache_zuweisen()
        Else
            Call Main_Menue_Outbar_Items_zuweisen()
        End If
    End Sub

    ''' <summary>
    ''' Items are found by the same keys the builder used. The bestellen and registrieren items are
    ''' touched only under the same sevLock_IsRegistered test that decided whether
    ''' Outbar_System_machen added them.
    ''' </summary>
    Public Sub Main_Meue_Outbar_Items_Sprache_zuweisen()

        OutBar1.GroupItems("voelker").Text = GetMenuCaption("mnuvölkerführung")
        With OutBar1.GroupItems("voelker")
            .MenuItems("stand").Text = GetMenuCaption("mnustandverwaltung")
            .MenuItems("stock").Text = GetMenuCaption("mnustockkarten")
            .MenuItems("termine").Text = GetMenuCaption("mnutermine")
            .MenuItems("wetter").Text = GetMenuCaption("mnuwetter")
            .MenuItems("bienenjahr").Text = GetMenuCaption("mnumeinbienenjahr")
            .MenuItems("exit").Text = GetMenuCaption("mnuexit")
        End With

        OutBar1.GroupItems("verwaltung").Text = GetMenuCaption("mnuverwaltung")
        With OutBar1.GroupItems("verwaltung")
            .MenuItems("adressen").Text = GetMenuCaption("mnuadressen")
            .MenuItems("kasse").Text = GetMenuCaption("mnukasse")
            .MenuItems("inventar").Text = GetMenuCaption("mnuinventar")
            .MenuItems("artikel").Text = GetMenuCaption("mnuartikel")
            .MenuItems("gundv").Text = GetMenuCaption("mnugewinn")
            .MenuItems("exit").Text = GetMenuCaption("mnuexit")
        End With

        OutBar1.GroupItems("extra").Text = GetMenuCaption("mnuextra")
        With OutBar1.GroupItems("extra")
            .MenuItems("schleudern").Text = GetMenuCaption("mnuschleuderung")
            .MenuItems("abfuellung").Text = GetMenuCaption("mnuabfuellung")
            .MenuItems("krank").Text = GetMenuCaption("mnukrankheit")
            .MenuItems("blühkalender").Text = GetMenuCaption("mnubluehzeiten")
            .MenuItems("fahrzeuge").Text = GetMenuCaption("mnufahrzeuge")
            .MenuItems("exit").Text = GetMenuCaption("mnuexit")
        End With

        OutBar1.GroupItems("zucht").Text = GetMenuCaption("mnuzucht")
        With OutBar1.GroupItems("zucht")
            .MenuItems("zuchtserien").Text = GetMenuCaption("mnuzuchtserien")
            .MenuItems("zuchtbuch").Text = GetMenuCaption("mnuzuchtbuch")
            .MenuItems("belegstellen").Text = GetMenuCaption("mnubelegstelle")
            .MenuItems("exit").Text = GetMenuCaption("mnuexit")
        End With

        OutBar1.GroupItems("system").Text = GetMenuCaption("mnusystem")
        With OutBar1.GroupItems("system")
            .MenuItems("einstellungen").Text = GetMenuCaption("mnueinstellung")
            .MenuItems("meinedaten").Text = GetMenuCaption("mnumyadress")
            .MenuItems("datenbank").Text = GetMenuCaption("mnudatenbank")
            .MenuItems("new").Text = GetTerm("wasistneu")
            Try
                If Not sevLock_IsRegistered() Then
                    .MenuItems("bestellen").Text = GetMenuCaption("mnubestellen")
                    .MenuItems("registrieren").Text = GetMenuCaption("mnuregister")
                End If
            Catch ex As Exception
                ' Failures are passed to Zentrale_Fehlerbehandlung with the ErrorToString text,
                ' and the remaining captions are still set.
                Call Zentrale_Fehlerbehandlung("Fehler im Hauptmenue", ErrorToString(), "")
            End Try
            .MenuItems("exit").Text = GetMenuCaption("mnuexit")
        End With

        OutBar1.GroupItems("auftrag").Text = GetMenuCaption("mnuaufträge")
        With OutBar1.GroupItems("auftrag")
            .MenuItems("auftrag").Text = GetMenuCaption("mnuaufträge")
            .MenuItems("exit").Text = GetMenuCaption("mnuexit")
        End With

    End Sub

    ''' <summary>
    ''' Creates the groups in display order between BeginUpdate and EndUpdate so the outbar redraws
    ''' once; Outbar_System_machen appends the system group last. Icons come from the image lists on
    ''' frmImage and ImageApp, mostly by index.
    ''' </summary>
    Private Sub Main_Menue_Outbar_Items_zuweisen()

        OutBar1.BeginUpdate()
        OutBar1.Font = New System.Drawing.Font("Arial", 12, FontStyle.Bold)

        With OutBar1.GroupItems.Add("voelker", GetMenuCaption("mnuvölkerführung"))
            .MenuItems.Add("stand", GetMenuCaption("mnustandverwaltung"), frmImage.MenueSymbols.Images(52))
            .MenuItems.Add("stock", GetMenuCaption("mnustockkarten"), frmImage.MenueSymbols.Images(1))
            .MenuItems.Add("termine", GetMenuCaption("mnutermine"), frmImage.MenueSymbols.Images(54))
            .MenuItems.Add("wetter", GetMenuCaption("mnuwetter"), frmImage.MenueSymbols.Images(26))
            ' The icon for this item is picked by ImageNo from the current calendar year.
            .MenuItems.Add("bienenjahr", GetMenuCaption("mnumeinbienenjahr"), frmImage.Königinnen_48_2.Images(ImageNo(CShort(System.DateTime.Today.Year))))
            .MenuItems.Add("exit", GetMenuCaption("mnuexit"), frmImage.MenueSymbols.Images(4))
        End With

        With OutBar1.GroupItems.Add("verwaltung", GetMenuCaption("mnuverwaltung"))
            .MenuItems.Add("adressen", GetMenuCaption("mnuadressen"), frmImage.MenueSymbols.Images(53))
            .MenuItems.Add("kasse", GetMenuCaption("mnukasse"), frmImage.MenueSymbols.Images(40))
            .MenuItems.Add("inventar", GetMenuCaption("mnuinventar"), frmImage.MenueSymbols.Images(41))
            .MenuItems.Add("artikel", GetMenuCaption("mnuartikel"), frmImage.MenueSymbols.Images(2))
            .MenuItems.Add("gundv", GetMenuCaption("mnugewinn"), frmImage.MenueSymbols.Images(45))
            .MenuItems.Add("exit", GetMenuCaption("mnuexit"), frmImage.MenueSymbols.Images(4))
        End With

        With OutBar1.GroupItems.Add("extra", GetMenuCaption("mnuextra"))
            .MenuItems.Add("schleudern", GetMenuCaption("mnuschleuderung"), frmImage.MenueSymbols.Images(57))
            .MenuItems.Add("abfuellung", GetMenuCaption("mnuabfuellung"), frmImage.MenueSymbols.Images(2))
            .MenuItems.Add("krank", GetMenuCaption("mnukrankheit"), frmImage.MenueSymbols.Images(30))
            .MenuItems.Add("blühkalender", GetMenuCaption("mnubluehzeiten"), frmImage.MenueSymbols.Images(60))
            .MenuItems.Add("fahrzeuge", GetMenuCaption("mnufahrzeuge"), frmImage.MenueSymbols.Images(9))
            .MenuItems.Add("exit", GetMenuCaption("mnuexit"), frmImage.MenueSymbols.Images(4))
        End With

        With OutBar1.GroupItems.Add("zucht", GetMenuCaption("mnuzucht"))
            ' For registered users the Zucht, Auftrag and AppModul groups follow their module
            ' flags; otherwise .Enabled keeps the outbar's default.
            If BIsReg Then .Enabled = ZuchtModul
            ' This icon alone is selected by its key name rather than by index.
            .MenuItems.Add("zuchtserien", GetMenuCaption("mnuzuchtserien"), frmImage.MenueSymbols.Images("Organi48.gif"))
            .MenuItems.Add("zuchtbuch", GetMenuCaption("mnuzuchtbuch"), frmImage.MenueSymbols.Images(42))
            .MenuItems.Add("belegstellen", GetMenuCaption("mnubelegstelle"), frmImage.MenueSymbols.Images(59))
            .MenuItems.Add("zuchtvölker", GetMenuCaption("mnuzuchtvoelker"), frmImage.MenueSymbols.Images(42))
            .MenuItems.Add("pedigrees", GetMenuCaption("mnustammbaum"), frmImage.MenueSymbols.Images(42))
            .MenuItems.Add("exit", GetMenuCaption("mnuexit"), frmImage.MenueSymbols.Images(4))
        End With

        With OutBar1.GroupItems.Add("auftrag", GetMenuCaption("mnuaufträge"))
            If BIsReg Then .Enabled = AuftragsModul
            .MenuItems.Add("auftrag", GetMenuCaption("mnuaufträge"), frmImage.MenueSymbols.Images(32))
            .MenuItems.Add("exit", GetMenuCaption("mnuexit"), frmImage.MenueSymbols.Images(4))
        End With

        With OutBar1.GroupItems.Add("AppModul", "AppModul")
            If BIsReg Then .Enabled = AppModul
            .MenuItems.Add("ImkerAppPro", "Imker-App-Pro", ImageApp.Images(1))
            .MenuItems.Add("ImkerApp", "Imker-App", ImageApp.Images(0))
            .MenuItems.Add("exit", GetMenuCaption("mnuexit"), frmImage.MenueSymbols.Images(4))
        End With

        Call Outbar_System_machen()

        OutBar1.EndUpdate()

    End Sub

    ''' <summary>
    ''' The ordering and registration items are added only while sevLock_IsRegistered returns False.
    ''' </summary>
    Private Sub Outbar_System_machen()

        With OutBar1.GroupItems.Add("system", GetMenuCaption("mnusystem"))
            .MenuItems.Add("einstellungen", GetMenuCaption("mnueinstellung"), frmImage.MenueSymbols.Images(48))
            .MenuItems.Add("meinedaten", GetMenuCaption("mnumyadress"), frmImage.MenueSymbols.Images(55))
            .MenuItems.Add("datenbank", GetMenuCaption("mnudatenbank"), frmImage.MenueSymbols.Images(49))
            If Not sevLock_IsRegistered() Then
                .MenuItems.Add("bestellen", GetMenuCaption("mnubestellen"), frmImage.MenueSymbols.Images(22))
                .MenuItems.Add("registrieren", GetMenuCaption("mnuregister"), frmImage.MenueSymbols.Images(21))
            End If
            .MenuItems.Add("new", GetTerm("wasistneu"), frmImage.MenueSymbols.Images(61))
            .MenuItems.Add("exit", GetMenuCaption("mnuexit"), frmImage.MenueSymbols.Images(4))
        End With

    End Sub

    ''' <summary>
    ''' Dispatches by group key, then by item key. Items opened with Show return at once, so the
    ''' wait cursor clears immediately; ShowDialog items keep it until the dialog closes. The exit
    ''' item of each group calls Application.Exit, which raises frmMain_FormClosing.
    ''' </summary>
    Private Sub OutBar1_ItemClick(ByVal sender As Object, ByVal e As sevSoft.OutBar.ItemClickEventArgs) Handles OutBar1.ItemClick

        Me.Cursor = Cursors.WaitCursor

        Select Case e.GroupKey
            Case "voelker"
                Select Case e.Key
                    Case "stand"
                        Call Stand_aktivieren()
                    Case "stock"
                        frmStockkarte.Show()
                    Case "termine"
                        frmTermine.ShowDialog()
                    Case "wetter"
                        frmWetter.ShowDialog()
                    Case "bienenjahr"
                        frmMeinBienenjahr.ShowDialog()
                    Case "exit"
                        Application.Exit()
                End Select

            Case "zucht"
                Select Case e.Key
                    Case "zuchtserien"
                        frmZuchtserien.ShowDialog()
                    Case "zuchtvölker"
                        frmZuchtKönigin.ShowDialog()
                    Case "zuchtbuch"
                        frmZuchtbuch.ShowDialog()
                    Case "pedigrees"
                        frmZuchtStammbaumZwerg.ShowDialog()
                    Case "belegstellen"
                        frmZuchtBelegstelle.ShowDialog()
                    Case "exit"
                        Application.Exit()
                End Select

            Case "verwaltung"
                Select Case e.Key
                    Case "adressen"
                        frmAdressen.ShowDialog()
                    Case "kasse"
                        Call Kasse_aktivieren()
                    Case "inventar"
                        frmInventar.Show()
                    Case "artikel"
                        frmArtikel.ShowDialog()
                    Case "gundv"
                        frmGewinn_Verlust.ShowDialog()
                    Case "exit"
                        Application.Exit()
                End Select

            Case "extra"
                Select Case e.Key
                    Case "schleudern"
                        frmSchleuderung.ShowDialog()
                    Case "abfuellung"
                        frmAbfüllung.ShowDialog()
                    Case "blühkalender"
                        frmBlühzeiten.ShowDialog()
                    Case "krank"
                        frmKrankheiten.ShowDialog()
                    Case "fahrzeuge"
                        frmFahrzeuge.ShowDialog()
                    Case "exit"
                        Application.Exit()
                End Select

            Case "auftrag"
                Select Case e.Key
                    Case "auftrag"
                        frmAuftrag.ShowDialog()
                    Case "exit"
                        Application.Exit()
                End Select

            Case "AppModul"
                Select Case e.Key
                    Case "ImkerApp"
                        Call App_aktivieren("ImkerApp")
                    Case "ImkerAppPro"
                        Call App_aktivieren("ImkerAppPro")
                    Case "exit"
                        Application.Exit()
                End Select

            Case "system"
                Select Case e.Key
                    Case "einstellungen"
                        frmEinstellungen.Show()
                    Case "meinedaten"
                        frmImkerDaten.ShowDialog()
                        frmImkerDaten.Dispose()   ' jede Öffnung liest MyAdress neu
                    Case "datenbank"
                        frmDatenbank.ShowDialog()
                    Case "registrieren"
                        frmRegistrieren.ShowDialog()
                    Case "bestellen"
                        frmBestellung.ShowDialog()
                    Case "new"
                        frmWasIstNeu.ShowDialog()
                    Case "exit"
                        Application.Exit()
                End Select
        End Select

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Shows the default instance frmApp or frmAppPro modally, according to the key passed from the
    ''' outbar; the blank New Form is replaced before it is shown.
    ''' </summary>
    Private Sub App_aktivieren(ByVal Version As String)
        Me.Cursor = Cursors.WaitCursor
        Dim mForm As New Form

        If Version = "ImkerApp" Then mForm = frmApp
        If Version = "ImkerAppPro" Then mForm = frmAppPro
        mForm.ShowDialog()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shows frmStandMain's default instance modally and restores the cursor once the dialog
    ''' closes.
    ''' </summary>
    Private Sub Stand_aktivieren()
        Me.Cursor = Cursors.WaitCursor
        Dim mForm As New Form

        mForm = frmStandMain
        mForm.ShowDialog()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same as Stand_aktivieren, for frmKasseMain.
    ''' </summary>
    Private Sub Kasse_aktivieren()
        Me.Cursor = Cursors.WaitCursor
        Dim mForm As New Form

        mForm = frmKasseMain
        mForm.ShowDialog()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' F1 opens the welcome page of the HTML help.
    ''' </summary>
    Private Sub frmMain_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.F1 Then

            KeyCode = 0
            
            Call HTMLHelp_ShowTopic("willkommen.htm")

        End If

    End Sub

  
    ''' <summary>
    ''' Fetches account records for mKey from the server with a GET to getmy.php. The reply text is
    ''' split with separators into fields, nine per record, which are loaded into mDTable and bound
    ''' to BSGetData. The outer Try swallows network and parsing errors, so BSGetData then keeps
    ''' whatever it held before.
    ''' </summary>
    Private Sub Get_My_Data(ByVal mKey As String, ByVal name As String)

        Dim response As WebResponse
        Dim responseStream As Stream
        Dim responseReader As StreamReader
        Dim data, ausgabe As String

        Dim uri As String = sDomaina & "getmy.php?" & "mKey=" & mKey
        Dim request As WebRequest = WebRequest.Create(uri)
        Dim part As String()
        Dim Max, X As Integer

        Try
            ' Sends the logged-on Windows user's credentials if the server asks for
            ' authentication.
            request.Credentials = CredentialCache.DefaultCredentials
            response = request.GetResponse()
            responseStream = response.GetResponseStream()
            responseReader = New StreamReader(responseStream)
            data = responseReader.ReadToEnd()
            ausgabe = data.ToString
            response.Close()

            ' Empty entries are dropped, so two separators in a row do not shift the nine-field
            ' grouping.
            part = ausgabe.Split(separators, StringSplitOptions.RemoveEmptyEntries)

            Max = CInt(part.Length)

            mDTable = New DataTable

            mDTable.Columns.Add("id", GetType(String))
            mDTable.Columns.Add("mkey", GetType(String))
            mDTable.Columns.Add("vorname", GetType(String))
            mDTable.Columns.Add("name", GetType(String))
            mDTable.Columns.Add("activated", GetType(String))
            mDTable.Columns.Add("appID", GetType(String))
            mDTable.Columns.Add("applikation", GetType(String))
            mDTable.Columns.Add("gesperrt", GetType(String))
            mDTable.Columns.Add("bemerkung", GetType(String))

            ' Walks the parts in records of nine. With 18 parts, X takes 0, 9 and 18: the first
            ' two build rows, and the third raises an index error that the inner Try catches. With
            ' 22 parts, the trailing four are dropped the same way, so only complete records
            ' become rows.
            For X = 0 To Max Step 9
                Try
                    DR = mDTable.NewRow
                    DR.Item("id") = Trim(part(X + 0))
                    DR.Item("mkey") = Trim(part(X + 1))

                    DR.Item("vorname") = Trim(part(X + 2))
                    DR.Item("name") = Trim(part(X + 3))

                    DR.Item("activated") = Trim(part(X + 4))

                    DR.Item("appID") = Trim(part(X + 5))

                    DR.Item("applikation") = Trim(part(X + 6))

                    DR.Item("gesperrt") = Trim(part(X + 7))

                    DR.Item("bemerkung") = Trim(part(X + 8))


                    mDTable.Rows.Add(DR)
                    mDTable.AcceptChanges()
                Catch Ex As Exception

                End Try
            Next

            BSGetData.DataSource = mDTable

        Catch ex As Exception

        End Try


        ' Blocking check on the current record, which is the first row after binding. A gesperrt
        ' value above zero leads to one of the two branches below.
        If BSGetData.Current IsNot Nothing AndAlso Not IsDBNull(BSGetData.Current("gesperrt")) Then
            If Val(CInt(BSGetData.Current("gesperrt"))) > 0 Then
                ' When isValidHasExpired(True) is True, the registration form is marked with
                ' "Sperrung!", the outbar is disabled and frmEndeTestZeit is shown. Otherwise
                ' SetExpired is called.
                If isValidHasExpired(True) Then
                    frmRegistrieren.Hide()
                    frmRegistrieren.Ist_ok("Sperrung!")
                    OutBar1.Enabled = False
                    frmEndeTestZeit.ShowDialog()
                    Exit Sub
                Else
                    Call SetExpired()

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the same topic as F1 in frmMain_KeyDown.
    ''' </summary>
    Private Sub Hilfe_aufrufen()
        Call HTMLHelp_ShowTopic("willkommen.htm")
    End Sub

    ''' <summary>
    ''' Opens the language dialog modally; the tooltip set on the flag in Load points the user to
    ''' it.
    ''' </summary>
    Private Sub PictureBoxFlagge_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxFlagge.DoubleClick
        Dim mForm As New Form

        Cursor = Cursors.WaitCursor
        mForm = frmSpracheEinstellen
        mForm.ShowDialog()
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Fills the six picture boxes in order with the first six images of Königinnen_PNG.
    ''' </summary>
    Private Sub Jahre_Anzeigen()

        PictureBox1.Image = frmImage.Königinnen_PNG.Images(0)
        PictureBox2.Image = frmImage.Königinnen_PNG.Images(1)
        PictureBox3.Image = frmImage.Königinnen_PNG.Images(2)
        PictureBox4.Image = frmImage.Königinnen_PNG.Images(3)
        PictureBox5.Image = frmImage.Königinnen_PNG.Images(4)
        PictureBox6.Image = frmImage.Königinnen_PNG.Images(5)

    End Sub

    ''' <summary>
    ''' The label works as a link only after Timer1_Tick has made it visible.
    ''' </summary>
    Private Sub lblVersionServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVersionServer.Click
        frmUpdateProgramm.ShowDialog()
    End Sub

    ''' <summary>
    ''' PicCloud becomes visible only when a CloudPath is configured.
    ''' </summary>
    Private Sub PicCloud_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicCloud.Click
        frmDropbox.ShowDialog()

    End Sub

    ''' <summary>
    ''' Shutdown sequence: close the database connection, start the updater if the downloaded file
    ''' exists, delete a downloaded language database, then end the application.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono raises FormClosing again from the Application.Exit calls below, without end; the work is done once.
        Static Geschlossen As Boolean
        If Geschlossen Then Exit Sub
        Geschlossen = True

        Dim QuellPfad As String
        Dim BackupPfad, DLL_Pfad As String
        Dim UpdateImverNummer As String


        msg = GetMessage("msgupdateabbruch")
        msgTopp = GetTerm("achtung")


        ' Starte das Updateprogramm, wenn eine Version bereitsteht geladen wurde
        ' Um mit allen Systemen zu funktionieren, wird der Prozess als Administrator gestartet

        DLL_Pfad = My.Application.Info.DirectoryPath   ' hier liegt die DLL - Datei
        BackupPfad = My.Application.Info.DirectoryPath & "\Update\"   ' Quellpfad 

        ' Closed first, before any branch below can call Application.Exit.
        Call CloseMyConnect()

        ' ***********************************************************************************************************
        ' Nachsehen, ob Update geladen wurde

        QuellPfad = My.Application.Info.DirectoryPath & "\Imkereiverwaltung3Update.exe"

        UpdateImverNummer = sDownloadDirectory & sMainVersion

        ' The updater starts only when the file at sDownloadDirectory & sMainVersion exists; the
        ' updater's own path is fixed to the program directory.
        If My.Computer.FileSystem.FileExists(UpdateImverNummer) Then

            Dim info As New ProcessStartInfo(QuellPfad)
            ' From OS major version 5 on, the runas verb requests elevation. If Process.Start
            ' throws, for instance because the prompt is declined, Application.Exit is called and
            ' the handler carries on; the Geschlossen flag keeps the re-entered FormClosing from
            ' repeating this work.
            If Environment.OSVersion.Version.Major >= 5 Then   ' Windows 2000 or higher
                info.Verb = "runas"
                Try
                    Process.Start(info)
                Catch ex As Exception
                    Application.Exit()
                End Try
            Else   ' No need to prompt for Administrator credentials on older Windows versions
                Process.Start(info)
            End If

        End If


        ' Lets the close go ahead.
        e.Cancel = False

        ' *******************************************************************************
        ' eine Sprachdatei wurde aktualisiert. Abfragen, ob sie vorhanden ist...

        Try
            ' A downloaded language database in Documents\AppName\Update is removed on every
            ' close; if the delete fails, the Catch ends the application.
            Dim fileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & AppName & "\Update\" & "ImkerDB_Sprachendatenbank.mdb"
            If My.Computer.FileSystem.FileExists(fileName) Then
                ' existiert, löschen
                My.Computer.FileSystem.DeleteFile(fileName)
            End If
        Catch ex As Exception
            Application.Exit()
        End Try

      
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Callback for BeginGetResponse, with a RequestState as AsyncState. It ends the response,
    ''' stores the stream in streamResponse and starts the first 1024-byte read into bufferRead with
    ''' ReadCallBack. Here allDone is set only when a WebException stops the chain; other exception
    ''' types are not caught.
    ''' </summary>
    Private Shared Sub RespCallback(ByVal asynchronousResult As IAsyncResult)
        Try
            Dim IAsyncResult As IAsyncResult
            Dim myRequestState As RequestState = DirectCast(asynchronousResult.AsyncState, RequestState)
            Dim myHttpWebRequest As HttpWebRequest = CType(myRequestState.request, HttpWebRequest)
            myRequestState.response = CType(myHttpWebRequest.EndGetResponse(asynchronousResult), HttpWebResponse)
            Dim responseStream As Stream = myRequestState.response.GetResponseStream()
            myRequestState.streamResponse = responseStream
            IAsyncResult = responseStream.BeginRead(myRequestState.bufferRead, 0, 1024, AddressOf ReadCallBack, myRequestState)
            Return
        Catch Ex As WebException

            Console.WriteLine(ControlChars.Lf + "RespCallback Exception raised!")
            Console.WriteLine(ControlChars.Lf + "Message:{0}", Ex.Message)
            Console.WriteLine(ControlChars.Lf + "Status:{0}", Ex.Status)
        End Try
        allDone.Set()
    End Sub

    ''' <summary>
    ''' Appends each chunk to requestData, decoded as ASCII so bytes above 127 come out as '?', and
    ''' issues the next read until EndRead returns 0. It then writes the text to the console if it
    ''' holds more than one character, closes the stream and sets allDone.
    ''' </summary>
    Public Shared Sub ReadCallBack(ByVal asyncResult As IAsyncResult)
        Try

            Dim myRequestState As RequestState = CType(asyncResult.AsyncState, RequestState)
            Dim responseStream As Stream = myRequestState.streamResponse
            Dim read As Integer = responseStream.EndRead(asyncResult)
            If read > 0 Then
                myRequestState.requestData.Append(Encoding.ASCII.GetString(myRequestState.bufferRead, 0, read))
                Dim asynchronousResult As IAsyncResult = responseStream.BeginRead(myRequestState.bufferRead, 0, 1024, AddressOf ReadCallBack, myRequestState)
                Return
            Else
                Console.WriteLine(ControlChars.Lf + "The contents of the Html page are : ")

                If myRequestState.requestData.Length > 1 Then

                    Dim stringContent As String
                    stringContent = myRequestState.requestData.ToString()
                    Console.WriteLine(stringContent)
                End If
                responseStream.Close()
            End If
        Catch Ex As WebException
            Console.WriteLine(ControlChars.Lf + "ReadCallBack Exception raised!")
            Console.WriteLine(ControlChars.Lf + "Message:{0}", Ex.Message)
            Console.WriteLine(ControlChars.Lf + "Status:{0}", Ex.Status)

        End Try
        allDone.Set()
    End Sub

    ''' <summary>
    ''' Matches the WaitOrTimerCallback signature. On timeout, the request passed as state is
    ''' aborted, which makes the pending EndGetResponse throw a WebException that RespCallback
    ''' handles.
    ''' </summary>
    Private Shared Sub TimeoutCallback(ByVal state As Object, ByVal timedOut As Boolean)
        If timedOut Then
            Dim request As HttpWebRequest = CType(state, HttpWebRequest)
            If Not (request Is Nothing) Then
                request.Abort()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Carries one asynchronous request through the callbacks: the request, its response and
    ''' stream, the read buffer and the text gathered so far.
    ''' </summary>
    Public Class RequestState
        Public requestData As StringBuilder
        Public bufferRead() As Byte
        Public request As WebRequest
        Public response As WebResponse
        Public responseStream As Stream
        ''' <summary>
        ''' The callbacks read and write the stream through this property; the constructor sets the
        ''' responseStream field to Nothing, and the callbacks never fill it.
        ''' </summary>
        Public Property streamResponse() As Stream
        Private Shared BUFFER_SIZE As Integer = 1024

        Public Sub New()
            ' VB array bounds are inclusive, so this allocates BUFFER_SIZE + 1 = 1025 bytes; each
            ' read asks for 1024, which leaves one spare byte.
            bufferRead = New Byte(BUFFER_SIZE) {}
            requestData = New StringBuilder("")
            request = Nothing
            responseStream = Nothing
        End Sub
    End Class

    ''' <summary>
    ''' Holds its own allDone and BUFFER_SIZE, separate from frmMain.allDone, which the callbacks
    ''' above signal.
    ''' </summary>
    Public Class WebRequest_BeginGetResponse
        Public Shared allDone As New ManualResetEvent(False)
        Private Shared BUFFER_SIZE As Integer = 1024
    End Class

End Class
