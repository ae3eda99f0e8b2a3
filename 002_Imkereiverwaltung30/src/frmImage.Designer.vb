<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImage
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImage))
        Me.MenueSymbols = New System.Windows.Forms.ImageList(Me.components)
        Me.FlaggenGross = New System.Windows.Forms.ImageList(Me.components)
        Me.FlaggenKlein = New System.Windows.Forms.ImageList(Me.components)
        Me.Monde = New System.Windows.Forms.ImageList(Me.components)
        Me.Einstellungen = New System.Windows.Forms.ImageList(Me.components)
        Me.Wetter = New System.Windows.Forms.ImageList(Me.components)
        Me.Monde_Neu = New System.Windows.Forms.ImageList(Me.components)
        Me.Sternzeichen32 = New System.Windows.Forms.ImageList(Me.components)
        Me.Windrichtungen = New System.Windows.Forms.ImageList(Me.components)
        Me.KleinePfeile = New System.Windows.Forms.ImageList(Me.components)
        Me.Königinnen_24 = New System.Windows.Forms.ImageList(Me.components)
        Me.Königinnen_32 = New System.Windows.Forms.ImageList(Me.components)
        Me.Königinnen_48 = New System.Windows.Forms.ImageList(Me.components)
        Me.Königinnen_64 = New System.Windows.Forms.ImageList(Me.components)
        Me.Königinnen_128 = New System.Windows.Forms.ImageList(Me.components)
        Me.Königinnen_256 = New System.Windows.Forms.ImageList(Me.components)
        Me.Smiley = New System.Windows.Forms.ImageList(Me.components)
        Me.Königinnen_PNG = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageGrass = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageBeute = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnVersenden = New System.Windows.Forms.Button()
        Me.btnEnd = New System.Windows.Forms.Button()
        Me.Königinnen_48_2 = New System.Windows.Forms.ImageList(Me.components)
        Me.FlaggenMittel = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'MenueSymbols
        '
        Me.MenueSymbols.ImageStream = CType(resources.GetObject("MenueSymbols.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MenueSymbols.TransparentColor = System.Drawing.Color.Transparent
        Me.MenueSymbols.Images.SetKeyName(0, "Stand48x48.ico")
        Me.MenueSymbols.Images.SetKeyName(1, "Beute_Korb_48x48.ico")
        Me.MenueSymbols.Images.SetKeyName(2, "48x48_Honig_Transparent.ico")
        Me.MenueSymbols.Images.SetKeyName(3, "Tools_32.gif")
        Me.MenueSymbols.Images.SetKeyName(4, "Tür.ico")
        Me.MenueSymbols.Images.SetKeyName(5, "48x48_Gold.ico")
        Me.MenueSymbols.Images.SetKeyName(6, "Debit3_48.gif")
        Me.MenueSymbols.Images.SetKeyName(7, "Gold bar_48.gif")
        Me.MenueSymbols.Images.SetKeyName(8, "Picture1_48.gif")
        Me.MenueSymbols.Images.SetKeyName(9, "Transporter_48.gif")
        Me.MenueSymbols.Images.SetKeyName(10, "Money7_48.gif")
        Me.MenueSymbols.Images.SetKeyName(11, "Kiste.ico")
        Me.MenueSymbols.Images.SetKeyName(12, "Doc_Tax1_48.gif")
        Me.MenueSymbols.Images.SetKeyName(13, "Group1_48.gif")
        Me.MenueSymbols.Images.SetKeyName(14, "Smiley1_64.gif")
        Me.MenueSymbols.Images.SetKeyName(15, "Cabinet1_32.gif")
        Me.MenueSymbols.Images.SetKeyName(16, "Download5_64.gif")
        Me.MenueSymbols.Images.SetKeyName(17, "Folders_32.gif")
        Me.MenueSymbols.Images.SetKeyName(18, "Trash_Cancel_32.png")
        Me.MenueSymbols.Images.SetKeyName(19, "Datenbank")
        Me.MenueSymbols.Images.SetKeyName(20, "Padlock1_Cancel_48.gif")
        Me.MenueSymbols.Images.SetKeyName(21, "Padlock1_Ok_48.gif")
        Me.MenueSymbols.Images.SetKeyName(22, "Mail13_48.gif")
        Me.MenueSymbols.Images.SetKeyName(23, "Weight1_48.gif")
        Me.MenueSymbols.Images.SetKeyName(24, "Weight1_Add_48.gif")
        Me.MenueSymbols.Images.SetKeyName(25, "Weight1_Cancel_48.gif")
        Me.MenueSymbols.Images.SetKeyName(26, "Sonne.gif")
        Me.MenueSymbols.Images.SetKeyName(27, "Calendar Week_48.gif")
        Me.MenueSymbols.Images.SetKeyName(28, "Blume_48.ico")
        Me.MenueSymbols.Images.SetKeyName(29, "Chief_48.gif")
        Me.MenueSymbols.Images.SetKeyName(30, "Health1_48.gif")
        Me.MenueSymbols.Images.SetKeyName(31, "Drugstore2_48.gif")
        Me.MenueSymbols.Images.SetKeyName(32, "Calendar Year_48.gif")
        Me.MenueSymbols.Images.SetKeyName(33, "Book5_48.gif")
        Me.MenueSymbols.Images.SetKeyName(34, "Box Filled_48.gif")
        Me.MenueSymbols.Images.SetKeyName(35, "File_XLS_48.gif")
        Me.MenueSymbols.Images.SetKeyName(36, "Schleuder_32.ico")
        Me.MenueSymbols.Images.SetKeyName(37, "Schleuder.ico")
        Me.MenueSymbols.Images.SetKeyName(38, "Organigram_48.gif")
        Me.MenueSymbols.Images.SetKeyName(39, "Organigram1_32.gif")
        Me.MenueSymbols.Images.SetKeyName(40, "Cash Register_48.gif")
        Me.MenueSymbols.Images.SetKeyName(41, "Inventory_48.gif")
        Me.MenueSymbols.Images.SetKeyName(42, "Ring Binder_64.gif")
        Me.MenueSymbols.Images.SetKeyName(43, "Tools2_64.gif")
        Me.MenueSymbols.Images.SetKeyName(44, "Stats_32.gif")
        Me.MenueSymbols.Images.SetKeyName(45, "Stats_48.gif")
        Me.MenueSymbols.Images.SetKeyName(46, "Stats2_48.gif")
        Me.MenueSymbols.Images.SetKeyName(47, "File_MDB_48.gif")
        Me.MenueSymbols.Images.SetKeyName(48, "System1_48.gif")
        Me.MenueSymbols.Images.SetKeyName(49, "Database_48.gif")
        Me.MenueSymbols.Images.SetKeyName(50, "Spreadsheet All_48.gif")
        Me.MenueSymbols.Images.SetKeyName(51, "Tools_48.gif")
        Me.MenueSymbols.Images.SetKeyName(52, "Garten1_48.gif")
        Me.MenueSymbols.Images.SetKeyName(53, "Group2_48.gif")
        Me.MenueSymbols.Images.SetKeyName(54, "Note_48.gif")
        Me.MenueSymbols.Images.SetKeyName(55, "Truck Driver1_48.gif")
        Me.MenueSymbols.Images.SetKeyName(56, "Organi48.gif")
        Me.MenueSymbols.Images.SetKeyName(57, "Schleuderx.ico")
        Me.MenueSymbols.Images.SetKeyName(58, "SchleuderNeu.gif")
        Me.MenueSymbols.Images.SetKeyName(59, "Garten_48.gif")
        Me.MenueSymbols.Images.SetKeyName(60, "Picture_48.gif")
        Me.MenueSymbols.Images.SetKeyName(61, "New_48.gif")
        '
        'FlaggenGross
        '
        Me.FlaggenGross.ImageStream = CType(resources.GetObject("FlaggenGross.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.FlaggenGross.TransparentColor = System.Drawing.Color.Transparent
        Me.FlaggenGross.Images.SetKeyName(0, "Germany_128.gif")
        Me.FlaggenGross.Images.SetKeyName(1, "Great Britain_128.gif")
        Me.FlaggenGross.Images.SetKeyName(2, "Spain_128.gif")
        Me.FlaggenGross.Images.SetKeyName(3, "France_128.gif")
        Me.FlaggenGross.Images.SetKeyName(4, "Italy_128.gif")
        Me.FlaggenGross.Images.SetKeyName(5, "Denmark_128.gif")
        Me.FlaggenGross.Images.SetKeyName(6, "Europe_128.gif")
        Me.FlaggenGross.Images.SetKeyName(7, "Portugese_128.gif")
        Me.FlaggenGross.Images.SetKeyName(8, "Croatia_128.gif")
        Me.FlaggenGross.Images.SetKeyName(9, "Serbia_128.gif")
        Me.FlaggenGross.Images.SetKeyName(10, "Bosnia Herzegovina_128.gif")
        Me.FlaggenGross.Images.SetKeyName(11, "Sveden_128.gif")
        Me.FlaggenGross.Images.SetKeyName(12, "Netherland_128.gif")
        '
        'FlaggenKlein
        '
        Me.FlaggenKlein.ImageStream = CType(resources.GetObject("FlaggenKlein.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.FlaggenKlein.TransparentColor = System.Drawing.Color.Transparent
        Me.FlaggenKlein.Images.SetKeyName(0, "Germany_32.gif")
        Me.FlaggenKlein.Images.SetKeyName(1, "Great Britain_32.gif")
        Me.FlaggenKlein.Images.SetKeyName(2, "Spain_32.gif")
        Me.FlaggenKlein.Images.SetKeyName(3, "France_32.gif")
        Me.FlaggenKlein.Images.SetKeyName(4, "Italy_32.gif")
        Me.FlaggenKlein.Images.SetKeyName(5, "Denmark_32.gif")
        Me.FlaggenKlein.Images.SetKeyName(6, "Europe_32.gif")
        Me.FlaggenKlein.Images.SetKeyName(7, "Portugese_32.gif")
        Me.FlaggenKlein.Images.SetKeyName(8, "Croatia_32.gif")
        Me.FlaggenKlein.Images.SetKeyName(9, "Serbia_32.gif")
        Me.FlaggenKlein.Images.SetKeyName(10, "Bosnia Herzegovina_48.gif")
        Me.FlaggenKlein.Images.SetKeyName(11, "Sweden_32.gif")
        Me.FlaggenKlein.Images.SetKeyName(12, "Netherlands_32.gif")
        '
        'Monde
        '
        Me.Monde.ImageStream = CType(resources.GetObject("Monde.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Monde.TransparentColor = System.Drawing.Color.Transparent
        Me.Monde.Images.SetKeyName(0, "Moon_2.bmp")
        Me.Monde.Images.SetKeyName(1, "Moon_3.ico")
        Me.Monde.Images.SetKeyName(2, "Moon_4.ico")
        Me.Monde.Images.SetKeyName(3, "Moon_5.ico")
        Me.Monde.Images.SetKeyName(4, "Moon_6.ico")
        Me.Monde.Images.SetKeyName(5, "Moon_7.ico")
        Me.Monde.Images.SetKeyName(6, "Moon_8.ico")
        Me.Monde.Images.SetKeyName(7, "Moon_9.ico")
        '
        'Einstellungen
        '
        Me.Einstellungen.ImageStream = CType(resources.GetObject("Einstellungen.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Einstellungen.TransparentColor = System.Drawing.Color.Transparent
        Me.Einstellungen.Images.SetKeyName(0, "48x48_Honig_Transparent.ico")
        Me.Einstellungen.Images.SetKeyName(1, "Debit3_48.gif")
        Me.Einstellungen.Images.SetKeyName(2, "Table1_48.gif")
        Me.Einstellungen.Images.SetKeyName(3, "Treatment_48.gif")
        Me.Einstellungen.Images.SetKeyName(4, "Allergy Test_48.gif")
        Me.Einstellungen.Images.SetKeyName(5, "Drugstore2_48.gif")
        Me.Einstellungen.Images.SetKeyName(6, "First_Aid1_48.gif")
        Me.Einstellungen.Images.SetKeyName(7, "Glass Vial_48.gif")
        Me.Einstellungen.Images.SetKeyName(8, "Glass Vial_Add_48.gif")
        Me.Einstellungen.Images.SetKeyName(9, "Glass Vial_Calendar_48.gif")
        Me.Einstellungen.Images.SetKeyName(10, "Health1_48.gif")
        Me.Einstellungen.Images.SetKeyName(11, "Infirmary_48.gif")
        Me.Einstellungen.Images.SetKeyName(12, "Injection1_48.gif")
        Me.Einstellungen.Images.SetKeyName(13, "Laboratory_48.gif")
        Me.Einstellungen.Images.SetKeyName(14, "Measuring Cup_48.gif")
        Me.Einstellungen.Images.SetKeyName(15, "Natural Drug1_48.gif")
        Me.Einstellungen.Images.SetKeyName(16, "Pill_48.gif")
        Me.Einstellungen.Images.SetKeyName(17, "Pipette_48.gif")
        Me.Einstellungen.Images.SetKeyName(18, "Surgeon1_48.gif")
        Me.Einstellungen.Images.SetKeyName(19, "Tablet_48.gif")
        Me.Einstellungen.Images.SetKeyName(20, "Tick_48.gif")
        '
        'Wetter
        '
        Me.Wetter.ImageStream = CType(resources.GetObject("Wetter.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Wetter.TransparentColor = System.Drawing.Color.Transparent
        Me.Wetter.Images.SetKeyName(0, "bewölkt.gif")
        Me.Wetter.Images.SetKeyName(1, "bewölkt_leicht.gif")
        Me.Wetter.Images.SetKeyName(2, "bewölkt_stark.gif")
        Me.Wetter.Images.SetKeyName(3, "Calendar Day_48.gif")
        Me.Wetter.Images.SetKeyName(4, "Calendar Month_48.gif")
        Me.Wetter.Images.SetKeyName(5, "Calendar Week_48.gif")
        Me.Wetter.Images.SetKeyName(6, "Calendar Year_48.gif")
        Me.Wetter.Images.SetKeyName(7, "gewitter.gif")
        Me.Wetter.Images.SetKeyName(8, "Hygrometer_48.gif")
        Me.Wetter.Images.SetKeyName(9, "Moon Phases_48.gif")
        Me.Wetter.Images.SetKeyName(10, "Regen.gif")
        Me.Wetter.Images.SetKeyName(11, "schneefall.gif")
        Me.Wetter.Images.SetKeyName(12, "Snowflake_48.gif")
        Me.Wetter.Images.SetKeyName(13, "Sonne.gif")
        Me.Wetter.Images.SetKeyName(14, "Sonne_und_bewölkt.gif")
        Me.Wetter.Images.SetKeyName(15, "Sonne_und_Regen.gif")
        Me.Wetter.Images.SetKeyName(16, "Statistic1_48.gif")
        Me.Wetter.Images.SetKeyName(17, "sturm.gif")
        Me.Wetter.Images.SetKeyName(18, "sturm_regen.gif")
        Me.Wetter.Images.SetKeyName(19, "sturm_schneefall.gif")
        Me.Wetter.Images.SetKeyName(20, "Sun Elevation1_48.gif")
        Me.Wetter.Images.SetKeyName(21, "Weather38_48.gif")
        Me.Wetter.Images.SetKeyName(22, "Weather52_48.gif")
        Me.Wetter.Images.SetKeyName(23, "Weather Shadow1_48.gif")
        Me.Wetter.Images.SetKeyName(24, "Weather_Cloud.gif")
        Me.Wetter.Images.SetKeyName(25, "Weather_CloudandSun.gif")
        Me.Wetter.Images.SetKeyName(26, "Weather_Sun.gif")
        Me.Wetter.Images.SetKeyName(27, "Wind Cone_48.gif")
        Me.Wetter.Images.SetKeyName(28, "Wind Directions_48.gif")
        Me.Wetter.Images.SetKeyName(29, "Wind_N_48.gif")
        Me.Wetter.Images.SetKeyName(30, "Wind_O_48.gif")
        Me.Wetter.Images.SetKeyName(31, "Wind_S_48.gif")
        Me.Wetter.Images.SetKeyName(32, "Wind_W_48.gif")
        '
        'Monde_Neu
        '
        Me.Monde_Neu.ImageStream = CType(resources.GetObject("Monde_Neu.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Monde_Neu.TransparentColor = System.Drawing.Color.Transparent
        Me.Monde_Neu.Images.SetKeyName(0, "Moon Phase_15_48.gif")
        Me.Monde_Neu.Images.SetKeyName(1, "Moon Phase_18_48.gif")
        Me.Monde_Neu.Images.SetKeyName(2, "Moon Phase_21_48.gif")
        Me.Monde_Neu.Images.SetKeyName(3, "Moon Phase_24_48.gif")
        Me.Monde_Neu.Images.SetKeyName(4, "Moon Phase_01_48.gif")
        Me.Monde_Neu.Images.SetKeyName(5, "Moon Phase_04_48.gif")
        Me.Monde_Neu.Images.SetKeyName(6, "Moon Phase_07_48.gif")
        Me.Monde_Neu.Images.SetKeyName(7, "Moon Phase_10_48.gif")
        '
        'Sternzeichen32
        '
        Me.Sternzeichen32.ImageStream = CType(resources.GetObject("Sternzeichen32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Sternzeichen32.TransparentColor = System.Drawing.Color.Transparent
        Me.Sternzeichen32.Images.SetKeyName(0, "Taurus_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(1, "Virgo_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(2, "Capricorn_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(3, "Pisces_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(4, "Cancer_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(5, "Scorpio_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(6, "Aquarius_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(7, "Gemini_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(8, "Libra_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(9, "Aries_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(10, "Leo_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(11, "Sagittarius_32.gif")
        '
        'Windrichtungen
        '
        Me.Windrichtungen.ImageStream = CType(resources.GetObject("Windrichtungen.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Windrichtungen.TransparentColor = System.Drawing.Color.Transparent
        Me.Windrichtungen.Images.SetKeyName(0, "Wind_N_48.gif")
        Me.Windrichtungen.Images.SetKeyName(1, "Wind_NO_48.gif")
        Me.Windrichtungen.Images.SetKeyName(2, "Wind_O_48.gif")
        Me.Windrichtungen.Images.SetKeyName(3, "Wind_SO_48.gif")
        Me.Windrichtungen.Images.SetKeyName(4, "Wind_S_48.gif")
        Me.Windrichtungen.Images.SetKeyName(5, "Wind_SW_48.gif")
        Me.Windrichtungen.Images.SetKeyName(6, "Wind_W_48.gif")
        Me.Windrichtungen.Images.SetKeyName(7, "Wind_NW_48.gif")
        '
        'KleinePfeile
        '
        Me.KleinePfeile.ImageStream = CType(resources.GetObject("KleinePfeile.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.KleinePfeile.TransparentColor = System.Drawing.Color.Transparent
        Me.KleinePfeile.Images.SetKeyName(0, "Back_24.gif")
        Me.KleinePfeile.Images.SetKeyName(1, "Next_24.gif")
        '
        'Königinnen_24
        '
        Me.Königinnen_24.ImageStream = CType(resources.GetObject("Königinnen_24.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Königinnen_24.TransparentColor = System.Drawing.Color.Transparent
        Me.Königinnen_24.Images.SetKeyName(0, "Queen Bee2_24_neutral.ico")
        Me.Königinnen_24.Images.SetKeyName(1, "Queen Bee2_24_blau.ico")
        Me.Königinnen_24.Images.SetKeyName(2, "Queen Bee2_24_weiss.ico")
        Me.Königinnen_24.Images.SetKeyName(3, "Queen Bee2_24_gelb.ico")
        Me.Königinnen_24.Images.SetKeyName(4, "Queen Bee2_24_rot.ico")
        Me.Königinnen_24.Images.SetKeyName(5, "Queen Bee2_24_grün.ico")
        '
        'Königinnen_32
        '
        Me.Königinnen_32.ImageStream = CType(resources.GetObject("Königinnen_32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Königinnen_32.TransparentColor = System.Drawing.Color.Transparent
        Me.Königinnen_32.Images.SetKeyName(0, "Queen Bee2_32_neutral.ico")
        Me.Königinnen_32.Images.SetKeyName(1, "Queen Bee2_32_blau.ico")
        Me.Königinnen_32.Images.SetKeyName(2, "Queen Bee2_32_weiss.ico")
        Me.Königinnen_32.Images.SetKeyName(3, "Queen Bee2_32_gelb.ico")
        Me.Königinnen_32.Images.SetKeyName(4, "Queen Bee2_32_rot.ico")
        Me.Königinnen_32.Images.SetKeyName(5, "Queen Bee2_32_grün.ico")
        '
        'Königinnen_48
        '
        Me.Königinnen_48.ImageStream = CType(resources.GetObject("Königinnen_48.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Königinnen_48.TransparentColor = System.Drawing.Color.Transparent
        Me.Königinnen_48.Images.SetKeyName(0, "Queen Bee2_48_neutral.ico")
        Me.Königinnen_48.Images.SetKeyName(1, "Queen Bee2_48_blau.ico")
        Me.Königinnen_48.Images.SetKeyName(2, "Queen Bee2_48_weiss.ico")
        Me.Königinnen_48.Images.SetKeyName(3, "Queen Bee2_48_gelb.ico")
        Me.Königinnen_48.Images.SetKeyName(4, "Queen Bee2_48_rot.ico")
        Me.Königinnen_48.Images.SetKeyName(5, "Queen Bee2_48_grün.ico")
        '
        'Königinnen_64
        '
        Me.Königinnen_64.ImageStream = CType(resources.GetObject("Königinnen_64.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Königinnen_64.TransparentColor = System.Drawing.Color.Transparent
        Me.Königinnen_64.Images.SetKeyName(0, "Queen Bee2_64_neutral.ico")
        Me.Königinnen_64.Images.SetKeyName(1, "Queen Bee2_64_blau.ico")
        Me.Königinnen_64.Images.SetKeyName(2, "Queen Bee2_64_weiss.ico")
        Me.Königinnen_64.Images.SetKeyName(3, "Queen Bee2_64_gelb.ico")
        Me.Königinnen_64.Images.SetKeyName(4, "Queen Bee2_64_rot.ico")
        Me.Königinnen_64.Images.SetKeyName(5, "Queen Bee2_64_grün.ico")
        '
        'Königinnen_128
        '
        Me.Königinnen_128.ImageStream = CType(resources.GetObject("Königinnen_128.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Königinnen_128.TransparentColor = System.Drawing.Color.Transparent
        Me.Königinnen_128.Images.SetKeyName(0, "Queen Bee2_128_neutrale.ico")
        Me.Königinnen_128.Images.SetKeyName(1, "Queen Bee2_256_blau.ico")
        Me.Königinnen_128.Images.SetKeyName(2, "Queen Bee2_128_weiss.ico")
        Me.Königinnen_128.Images.SetKeyName(3, "Queen Bee2_128_gelb.ico")
        Me.Königinnen_128.Images.SetKeyName(4, "Queen Bee2_128_rot.ico")
        Me.Königinnen_128.Images.SetKeyName(5, "Queen Bee2_128_grün.ico")
        '
        'Königinnen_256
        '
        Me.Königinnen_256.ImageStream = CType(resources.GetObject("Königinnen_256.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Königinnen_256.TransparentColor = System.Drawing.Color.Transparent
        Me.Königinnen_256.Images.SetKeyName(0, "Queen Bee2_256_neutral.ico")
        Me.Königinnen_256.Images.SetKeyName(1, "Queen Bee2_256_blau.ico")
        Me.Königinnen_256.Images.SetKeyName(2, "Queen Bee2_256_weiss.ico")
        Me.Königinnen_256.Images.SetKeyName(3, "Queen Bee2_256_gelb.ico")
        Me.Königinnen_256.Images.SetKeyName(4, "Queen Bee2_256_rot.ico")
        Me.Königinnen_256.Images.SetKeyName(5, "Queen Bee2_256_grün.ico")
        '
        'Smiley
        '
        Me.Smiley.ImageStream = CType(resources.GetObject("Smiley.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Smiley.TransparentColor = System.Drawing.Color.Transparent
        Me.Smiley.Images.SetKeyName(0, "Smiley2_32.gif")
        Me.Smiley.Images.SetKeyName(1, "Smiley3_32.gif")
        Me.Smiley.Images.SetKeyName(2, "Smiley1_32.gif")
        Me.Smiley.Images.SetKeyName(3, "Emicon_Happy_32.gif")
        '
        'Königinnen_PNG
        '
        Me.Königinnen_PNG.ImageStream = CType(resources.GetObject("Königinnen_PNG.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Königinnen_PNG.TransparentColor = System.Drawing.Color.Transparent
        Me.Königinnen_PNG.Images.SetKeyName(0, "Queen Bee_256.gif")
        Me.Königinnen_PNG.Images.SetKeyName(1, "Queen Bee_blue.gif")
        Me.Königinnen_PNG.Images.SetKeyName(2, "Queen Bee_white.gif")
        Me.Königinnen_PNG.Images.SetKeyName(3, "Queen Bee_yellow.gif")
        Me.Königinnen_PNG.Images.SetKeyName(4, "Queen Bee_red.gif")
        Me.Königinnen_PNG.Images.SetKeyName(5, "Queen Bee_green.gif")
        '
        'ImageGrass
        '
        Me.ImageGrass.ImageStream = CType(resources.GetObject("ImageGrass.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageGrass.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageGrass.Images.SetKeyName(0, "grass.jpg")
        '
        'ImageBeute
        '
        Me.ImageBeute.ImageStream = CType(resources.GetObject("ImageBeute.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageBeute.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageBeute.Images.SetKeyName(0, "Download4_64.gif")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Fehlermeldung"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(190, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Fehlermeldung"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Fehlermeldung"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(190, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Fehlermeldung"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 113)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Fehlermeldung"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(190, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Fehlermeldung"
        '
        'btnVersenden
        '
        Me.btnVersenden.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVersenden.Image = CType(resources.GetObject("btnVersenden.Image"), System.Drawing.Image)
        Me.btnVersenden.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVersenden.Location = New System.Drawing.Point(12, 157)
        Me.btnVersenden.Name = "btnVersenden"
        Me.btnVersenden.Size = New System.Drawing.Size(313, 45)
        Me.btnVersenden.TabIndex = 190
        Me.btnVersenden.Text = "Fehler an BelneNex melden"
        Me.btnVersenden.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVersenden.UseVisualStyleBackColor = True
        '
        'btnEnd
        '
        Me.btnEnd.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnd.Image = CType(resources.GetObject("btnEnd.Image"), System.Drawing.Image)
        Me.btnEnd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnd.Location = New System.Drawing.Point(403, 157)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(155, 45)
        Me.btnEnd.TabIndex = 189
        Me.btnEnd.Text = "Beenden"
        Me.btnEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'Königinnen_48_2
        '
        Me.Königinnen_48_2.ImageStream = CType(resources.GetObject("Königinnen_48_2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Königinnen_48_2.TransparentColor = System.Drawing.Color.Transparent
        Me.Königinnen_48_2.Images.SetKeyName(0, "Queen Bee_256.gif")
        Me.Königinnen_48_2.Images.SetKeyName(1, "Queen Bee_256_blue.gif")
        Me.Königinnen_48_2.Images.SetKeyName(2, "Queen Bee_256_white.gif")
        Me.Königinnen_48_2.Images.SetKeyName(3, "Queen Bee_256_yellow.gif")
        Me.Königinnen_48_2.Images.SetKeyName(4, "Queen Bee_256_red.gif")
        Me.Königinnen_48_2.Images.SetKeyName(5, "Queen Bee_256_green.gif")
        '
        'FlaggenMittel
        '
        Me.FlaggenMittel.ImageStream = CType(resources.GetObject("FlaggenMittel.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.FlaggenMittel.TransparentColor = System.Drawing.Color.Transparent
        Me.FlaggenMittel.Images.SetKeyName(0, "Germany_32.gif")
        Me.FlaggenMittel.Images.SetKeyName(1, "Great Britain_32.gif")
        Me.FlaggenMittel.Images.SetKeyName(2, "Spain_32.gif")
        Me.FlaggenMittel.Images.SetKeyName(3, "France_32.gif")
        Me.FlaggenMittel.Images.SetKeyName(4, "Italy_32.gif")
        Me.FlaggenMittel.Images.SetKeyName(5, "Denmark_32.gif")
        Me.FlaggenMittel.Images.SetKeyName(6, "Europe_32.gif")
        Me.FlaggenMittel.Images.SetKeyName(7, "Portugese_32.gif")
        Me.FlaggenMittel.Images.SetKeyName(8, "Croatia_32.gif")
        Me.FlaggenMittel.Images.SetKeyName(9, "Serbia_32.gif")
        Me.FlaggenMittel.Images.SetKeyName(10, "Bosnia Herzegovina_48.gif")
        Me.FlaggenMittel.Images.SetKeyName(11, "Sveden_48.gif")
        '
        'frmImage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(570, 214)
        Me.Controls.Add(Me.btnVersenden)
        Me.Controls.Add(Me.btnEnd)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fehlermeldung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenueSymbols As System.Windows.Forms.ImageList
    Friend WithEvents FlaggenGross As System.Windows.Forms.ImageList
    Friend WithEvents FlaggenKlein As System.Windows.Forms.ImageList
    Friend WithEvents Monde As System.Windows.Forms.ImageList
    Friend WithEvents Einstellungen As System.Windows.Forms.ImageList
    Friend WithEvents Wetter As System.Windows.Forms.ImageList
    Friend WithEvents Monde_Neu As System.Windows.Forms.ImageList
    Friend WithEvents Sternzeichen32 As System.Windows.Forms.ImageList
    Friend WithEvents Windrichtungen As System.Windows.Forms.ImageList
    Friend WithEvents KleinePfeile As System.Windows.Forms.ImageList
    Friend WithEvents Königinnen_24 As System.Windows.Forms.ImageList
    Friend WithEvents Königinnen_32 As System.Windows.Forms.ImageList
    Friend WithEvents Königinnen_48 As System.Windows.Forms.ImageList
    Friend WithEvents Königinnen_64 As System.Windows.Forms.ImageList
    Friend WithEvents Königinnen_128 As System.Windows.Forms.ImageList
    Friend WithEvents Königinnen_256 As System.Windows.Forms.ImageList
    Friend WithEvents Smiley As System.Windows.Forms.ImageList
    Friend WithEvents Königinnen_PNG As System.Windows.Forms.ImageList
    Friend WithEvents ImageGrass As System.Windows.Forms.ImageList
    Friend WithEvents ImageBeute As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnVersenden As System.Windows.Forms.Button
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents Königinnen_48_2 As System.Windows.Forms.ImageList
    Friend WithEvents FlaggenMittel As System.Windows.Forms.ImageList
End Class
