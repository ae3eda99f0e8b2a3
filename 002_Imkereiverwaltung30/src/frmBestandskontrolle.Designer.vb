Partial Class frmBestandskontrolle
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBestandskontrolle))
        Me.txtNameVet = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtStrasseVet = New System.Windows.Forms.TextBox()
        Me.lblStrasse = New System.Windows.Forms.Label()
        Me.txtAdresseVet = New System.Windows.Forms.TextBox()
        Me.lblAdresse = New System.Windows.Forms.Label()
        Me.BoxVeterinär = New System.Windows.Forms.GroupBox()
        Me.btnMailVersenden = New System.Windows.Forms.Button()
        Me.btnEndMailCenter = New System.Windows.Forms.Button()
        Me.BoxDaten = New System.Windows.Forms.GroupBox()
        Me.txtImkerNummer = New System.Windows.Forms.TextBox()
        Me.lblImkerNummer = New System.Windows.Forms.Label()
        Me.txtDatumAusgewintert = New System.Windows.Forms.DateTimePicker()
        Me.txtDatumEingewintert = New System.Windows.Forms.DateTimePicker()
        Me.txtFlur = New System.Windows.Forms.TextBox()
        Me.lblKoordinatenFlur = New System.Windows.Forms.Label()
        Me.txtHöhe = New System.Windows.Forms.TextBox()
        Me.lblKoordinatenHöhe = New System.Windows.Forms.Label()
        Me.lblDatumAusgewintert = New System.Windows.Forms.Label()
        Me.lblDatumeingewintert = New System.Windows.Forms.Label()
        Me.lblausgewintert = New System.Windows.Forms.Label()
        Me.txtAnzahlAusgewintert = New System.Windows.Forms.TextBox()
        Me.lblKoordinaten2 = New System.Windows.Forms.Label()
        Me.lblKoordinaten1 = New System.Windows.Forms.Label()
        Me.txtLängengrad = New System.Windows.Forms.TextBox()
        Me.txtBreitengrad = New System.Windows.Forms.TextBox()
        Me.lblEingewintert = New System.Windows.Forms.Label()
        Me.txtAnzahlEingewintert = New System.Windows.Forms.TextBox()
        Me.BoxInspektor = New System.Windows.Forms.GroupBox()
        Me.lblAdresseInspektor = New System.Windows.Forms.Label()
        Me.txtAdresseInsp = New System.Windows.Forms.TextBox()
        Me.lblStrasseInspektor = New System.Windows.Forms.Label()
        Me.txtStrasseInsp = New System.Windows.Forms.TextBox()
        Me.lblNameInspektor = New System.Windows.Forms.Label()
        Me.txtNameInsp = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSDropDownPrint = New System.Windows.Forms.ToolStripDropDownButton()
        Me.MenuItemBestandKopfdaten = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemBewegungStand = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemBewegungAlle = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BSMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStand = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSKoordinate = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSVeterinär = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSInspektor = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSJahrWerte = New System.Windows.Forms.BindingSource(Me.components)
        Me.BoxZugang = New System.Windows.Forms.GroupBox()
        Me.lblGrundZugang = New System.Windows.Forms.Label()
        Me.txtGrund_Zugang = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSZuNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSZuSave = New System.Windows.Forms.ToolStripButton()
        Me.TSZuCancel = New System.Windows.Forms.ToolStripButton()
        Me.TSZuUp = New System.Windows.Forms.ToolStripButton()
        Me.txtDatumZugang = New System.Windows.Forms.DateTimePicker()
        Me.radioSchwarm = New System.Windows.Forms.RadioButton()
        Me.radioNeu = New System.Windows.Forms.RadioButton()
        Me.radioKauf = New System.Windows.Forms.RadioButton()
        Me.txtZugang = New System.Windows.Forms.TextBox()
        Me.lblZugangHerkunft = New System.Windows.Forms.Label()
        Me.txtHerkunft_Zugang = New System.Windows.Forms.TextBox()
        Me.lblDatumZugang = New System.Windows.Forms.Label()
        Me.lblZugang = New System.Windows.Forms.Label()
        Me.txtAnzahl_Zugang = New System.Windows.Forms.TextBox()
        Me.lblZugangAnz = New System.Windows.Forms.Label()
        Me.DGVBewegungZu = New System.Windows.Forms.DataGridView()
        Me.BoxAbgang = New System.Windows.Forms.GroupBox()
        Me.radioStandwechsel = New System.Windows.Forms.RadioButton()
        Me.radioWanderung = New System.Windows.Forms.RadioButton()
        Me.lblGrundAbgang = New System.Windows.Forms.Label()
        Me.txtGrund_Abgang = New System.Windows.Forms.TextBox()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.TSAbNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSAbSave = New System.Windows.Forms.ToolStripButton()
        Me.TSAbCancel = New System.Windows.Forms.ToolStripButton()
        Me.TSAbUp = New System.Windows.Forms.ToolStripButton()
        Me.lblZielStand = New System.Windows.Forms.Label()
        Me.txtDatumAbgang = New System.Windows.Forms.DateTimePicker()
        Me.txtZielStand_Abgang = New System.Windows.Forms.TextBox()
        Me.radioKrankheit = New System.Windows.Forms.RadioButton()
        Me.radioVerlust = New System.Windows.Forms.RadioButton()
        Me.radioVerkauf = New System.Windows.Forms.RadioButton()
        Me.txtAbgang = New System.Windows.Forms.TextBox()
        Me.lblZiel = New System.Windows.Forms.Label()
        Me.txtZiel_Abgang = New System.Windows.Forms.TextBox()
        Me.lblDatumAbgang = New System.Windows.Forms.Label()
        Me.lblAbgang = New System.Windows.Forms.Label()
        Me.txtAnzahl_Abgang = New System.Windows.Forms.TextBox()
        Me.lblAbgangAnz = New System.Windows.Forms.Label()
        Me.DGVBewegungAb = New System.Windows.Forms.DataGridView()
        Me.BSJahrBewegungZu = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSJahrBewegungAb = New System.Windows.Forms.BindingSource(Me.components)
        Me.Split = New System.Windows.Forms.SplitContainer()
        Me.lblStandbezeichnung = New System.Windows.Forms.Label()
        Me.BSJahrBewegung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BoxVeterinär.SuspendLayout()
        Me.BoxDaten.SuspendLayout()
        Me.BoxInspektor.SuspendLayout()
        Me.TStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSKoordinate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSVeterinär, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSInspektor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSJahrWerte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxZugang.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DGVBewegungZu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxAbgang.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.DGVBewegungAb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSJahrBewegungZu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSJahrBewegungAb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Split.Panel1.SuspendLayout()
        Me.Split.Panel2.SuspendLayout()
        Me.Split.SuspendLayout()
        CType(Me.BSJahrBewegung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNameVet
        '
        Me.txtNameVet.Enabled = False
        Me.txtNameVet.Location = New System.Drawing.Point(217, 15)
        Me.txtNameVet.Name = "txtNameVet"
        Me.txtNameVet.Size = New System.Drawing.Size(240, 21)
        Me.txtNameVet.TabIndex = 198
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(16, 15)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(44, 13)
        Me.lblName.TabIndex = 199
        Me.lblName.Text = "Name"
        '
        'txtStrasseVet
        '
        Me.txtStrasseVet.Enabled = False
        Me.txtStrasseVet.Location = New System.Drawing.Point(217, 37)
        Me.txtStrasseVet.Name = "txtStrasseVet"
        Me.txtStrasseVet.Size = New System.Drawing.Size(240, 21)
        Me.txtStrasseVet.TabIndex = 200
        '
        'lblStrasse
        '
        Me.lblStrasse.AutoSize = True
        Me.lblStrasse.Location = New System.Drawing.Point(16, 37)
        Me.lblStrasse.Name = "lblStrasse"
        Me.lblStrasse.Size = New System.Drawing.Size(56, 13)
        Me.lblStrasse.TabIndex = 201
        Me.lblStrasse.Text = "Strasse"
        '
        'txtAdresseVet
        '
        Me.txtAdresseVet.Enabled = False
        Me.txtAdresseVet.Location = New System.Drawing.Point(217, 59)
        Me.txtAdresseVet.Name = "txtAdresseVet"
        Me.txtAdresseVet.Size = New System.Drawing.Size(240, 21)
        Me.txtAdresseVet.TabIndex = 208
        '
        'lblAdresse
        '
        Me.lblAdresse.AutoSize = True
        Me.lblAdresse.Location = New System.Drawing.Point(16, 59)
        Me.lblAdresse.Name = "lblAdresse"
        Me.lblAdresse.Size = New System.Drawing.Size(60, 13)
        Me.lblAdresse.TabIndex = 209
        Me.lblAdresse.Text = "Plz - Ort"
        '
        'BoxVeterinär
        '
        Me.BoxVeterinär.Controls.Add(Me.lblAdresse)
        Me.BoxVeterinär.Controls.Add(Me.txtAdresseVet)
        Me.BoxVeterinär.Controls.Add(Me.lblStrasse)
        Me.BoxVeterinär.Controls.Add(Me.txtStrasseVet)
        Me.BoxVeterinär.Controls.Add(Me.lblName)
        Me.BoxVeterinär.Controls.Add(Me.txtNameVet)
        Me.BoxVeterinär.Controls.Add(Me.btnMailVersenden)
        Me.BoxVeterinär.Controls.Add(Me.btnEndMailCenter)
        Me.BoxVeterinär.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxVeterinär.Location = New System.Drawing.Point(8, 85)
        Me.BoxVeterinär.Name = "BoxVeterinär"
        Me.BoxVeterinär.Size = New System.Drawing.Size(480, 85)
        Me.BoxVeterinär.TabIndex = 8
        Me.BoxVeterinär.TabStop = False
        Me.BoxVeterinär.Text = "Veterinär"
        '
        'btnMailVersenden
        '
        Me.btnMailVersenden.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMailVersenden.Image = CType(resources.GetObject("btnMailVersenden.Image"), System.Drawing.Image)
        Me.btnMailVersenden.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMailVersenden.Location = New System.Drawing.Point(300, 388)
        Me.btnMailVersenden.Name = "btnMailVersenden"
        Me.btnMailVersenden.Size = New System.Drawing.Size(292, 42)
        Me.btnMailVersenden.TabIndex = 193
        Me.btnMailVersenden.Text = "E-Mail direkt versenden"
        Me.btnMailVersenden.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMailVersenden.UseVisualStyleBackColor = True
        '
        'btnEndMailCenter
        '
        Me.btnEndMailCenter.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEndMailCenter.Image = CType(resources.GetObject("btnEndMailCenter.Image"), System.Drawing.Image)
        Me.btnEndMailCenter.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEndMailCenter.Location = New System.Drawing.Point(595, 388)
        Me.btnEndMailCenter.Name = "btnEndMailCenter"
        Me.btnEndMailCenter.Size = New System.Drawing.Size(146, 42)
        Me.btnEndMailCenter.TabIndex = 192
        Me.btnEndMailCenter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEndMailCenter.UseVisualStyleBackColor = True
        '
        'BoxDaten
        '
        Me.BoxDaten.Controls.Add(Me.txtImkerNummer)
        Me.BoxDaten.Controls.Add(Me.lblImkerNummer)
        Me.BoxDaten.Controls.Add(Me.txtDatumAusgewintert)
        Me.BoxDaten.Controls.Add(Me.txtDatumEingewintert)
        Me.BoxDaten.Controls.Add(Me.txtFlur)
        Me.BoxDaten.Controls.Add(Me.lblKoordinatenFlur)
        Me.BoxDaten.Controls.Add(Me.txtHöhe)
        Me.BoxDaten.Controls.Add(Me.lblKoordinatenHöhe)
        Me.BoxDaten.Controls.Add(Me.lblDatumAusgewintert)
        Me.BoxDaten.Controls.Add(Me.lblDatumeingewintert)
        Me.BoxDaten.Controls.Add(Me.lblausgewintert)
        Me.BoxDaten.Controls.Add(Me.txtAnzahlAusgewintert)
        Me.BoxDaten.Controls.Add(Me.lblKoordinaten2)
        Me.BoxDaten.Controls.Add(Me.lblKoordinaten1)
        Me.BoxDaten.Controls.Add(Me.txtLängengrad)
        Me.BoxDaten.Controls.Add(Me.txtBreitengrad)
        Me.BoxDaten.Controls.Add(Me.lblEingewintert)
        Me.BoxDaten.Controls.Add(Me.txtAnzahlEingewintert)
        Me.BoxDaten.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxDaten.Location = New System.Drawing.Point(8, 170)
        Me.BoxDaten.Name = "BoxDaten"
        Me.BoxDaten.Size = New System.Drawing.Size(984, 105)
        Me.BoxDaten.TabIndex = 212
        Me.BoxDaten.TabStop = False
        Me.BoxDaten.Text = "Daten"
        '
        'txtImkerNummer
        '
        Me.txtImkerNummer.Enabled = False
        Me.txtImkerNummer.Location = New System.Drawing.Point(606, 59)
        Me.txtImkerNummer.Name = "txtImkerNummer"
        Me.txtImkerNummer.Size = New System.Drawing.Size(157, 21)
        Me.txtImkerNummer.TabIndex = 198
        '
        'lblImkerNummer
        '
        Me.lblImkerNummer.AutoSize = True
        Me.lblImkerNummer.Location = New System.Drawing.Point(457, 67)
        Me.lblImkerNummer.Name = "lblImkerNummer"
        Me.lblImkerNummer.Size = New System.Drawing.Size(102, 13)
        Me.lblImkerNummer.TabIndex = 199
        Me.lblImkerNummer.Text = "ImkerNummer"
        '
        'txtDatumAusgewintert
        '
        Me.txtDatumAusgewintert.CustomFormat = "dd.M.yyyy"
        Me.txtDatumAusgewintert.Location = New System.Drawing.Point(606, 37)
        Me.txtDatumAusgewintert.Name = "txtDatumAusgewintert"
        Me.txtDatumAusgewintert.Size = New System.Drawing.Size(100, 21)
        Me.txtDatumAusgewintert.TabIndex = 220
        '
        'txtDatumEingewintert
        '
        Me.txtDatumEingewintert.CustomFormat = "dd.M.yyyy"
        Me.txtDatumEingewintert.Location = New System.Drawing.Point(606, 15)
        Me.txtDatumEingewintert.Name = "txtDatumEingewintert"
        Me.txtDatumEingewintert.Size = New System.Drawing.Size(100, 21)
        Me.txtDatumEingewintert.TabIndex = 219
        '
        'txtFlur
        '
        Me.txtFlur.Enabled = False
        Me.txtFlur.Location = New System.Drawing.Point(217, 78)
        Me.txtFlur.Name = "txtFlur"
        Me.txtFlur.Size = New System.Drawing.Size(156, 21)
        Me.txtFlur.TabIndex = 200
        '
        'lblKoordinatenFlur
        '
        Me.lblKoordinatenFlur.AutoSize = True
        Me.lblKoordinatenFlur.Location = New System.Drawing.Point(16, 81)
        Me.lblKoordinatenFlur.Name = "lblKoordinatenFlur"
        Me.lblKoordinatenFlur.Size = New System.Drawing.Size(33, 13)
        Me.lblKoordinatenFlur.TabIndex = 201
        Me.lblKoordinatenFlur.Text = "Flur"
        '
        'txtHöhe
        '
        Me.txtHöhe.Enabled = False
        Me.txtHöhe.Location = New System.Drawing.Point(217, 56)
        Me.txtHöhe.Name = "txtHöhe"
        Me.txtHöhe.Size = New System.Drawing.Size(85, 21)
        Me.txtHöhe.TabIndex = 218
        '
        'lblKoordinatenHöhe
        '
        Me.lblKoordinatenHöhe.AutoSize = True
        Me.lblKoordinatenHöhe.Location = New System.Drawing.Point(16, 59)
        Me.lblKoordinatenHöhe.Name = "lblKoordinatenHöhe"
        Me.lblKoordinatenHöhe.Size = New System.Drawing.Size(40, 13)
        Me.lblKoordinatenHöhe.TabIndex = 217
        Me.lblKoordinatenHöhe.Text = "Höhe"
        '
        'lblDatumAusgewintert
        '
        Me.lblDatumAusgewintert.AutoSize = True
        Me.lblDatumAusgewintert.Location = New System.Drawing.Point(457, 37)
        Me.lblDatumAusgewintert.Name = "lblDatumAusgewintert"
        Me.lblDatumAusgewintert.Size = New System.Drawing.Size(138, 13)
        Me.lblDatumAusgewintert.TabIndex = 216
        Me.lblDatumAusgewintert.Text = "Datum ausgewintert"
        '
        'lblDatumeingewintert
        '
        Me.lblDatumeingewintert.AutoSize = True
        Me.lblDatumeingewintert.Location = New System.Drawing.Point(457, 15)
        Me.lblDatumeingewintert.Name = "lblDatumeingewintert"
        Me.lblDatumeingewintert.Size = New System.Drawing.Size(135, 13)
        Me.lblDatumeingewintert.TabIndex = 214
        Me.lblDatumeingewintert.Text = "Datum eingewintert"
        '
        'lblausgewintert
        '
        Me.lblausgewintert.AutoSize = True
        Me.lblausgewintert.Location = New System.Drawing.Point(740, 37)
        Me.lblausgewintert.Name = "lblausgewintert"
        Me.lblausgewintert.Size = New System.Drawing.Size(140, 13)
        Me.lblausgewintert.TabIndex = 212
        Me.lblausgewintert.Text = "Anzahl ausgewintert"
        '
        'txtAnzahlAusgewintert
        '
        Me.txtAnzahlAusgewintert.Location = New System.Drawing.Point(916, 37)
        Me.txtAnzahlAusgewintert.Name = "txtAnzahlAusgewintert"
        Me.txtAnzahlAusgewintert.Size = New System.Drawing.Size(45, 21)
        Me.txtAnzahlAusgewintert.TabIndex = 211
        '
        'lblKoordinaten2
        '
        Me.lblKoordinaten2.AutoSize = True
        Me.lblKoordinaten2.Location = New System.Drawing.Point(16, 37)
        Me.lblKoordinaten2.Name = "lblKoordinaten2"
        Me.lblKoordinaten2.Size = New System.Drawing.Size(84, 13)
        Me.lblKoordinaten2.TabIndex = 210
        Me.lblKoordinaten2.Text = "Breitengrad"
        '
        'lblKoordinaten1
        '
        Me.lblKoordinaten1.AutoSize = True
        Me.lblKoordinaten1.Location = New System.Drawing.Point(16, 15)
        Me.lblKoordinaten1.Name = "lblKoordinaten1"
        Me.lblKoordinaten1.Size = New System.Drawing.Size(84, 13)
        Me.lblKoordinaten1.TabIndex = 209
        Me.lblKoordinaten1.Text = "Längengrad"
        '
        'txtLängengrad
        '
        Me.txtLängengrad.Enabled = False
        Me.txtLängengrad.Location = New System.Drawing.Point(217, 12)
        Me.txtLängengrad.Name = "txtLängengrad"
        Me.txtLängengrad.Size = New System.Drawing.Size(85, 21)
        Me.txtLängengrad.TabIndex = 208
        '
        'txtBreitengrad
        '
        Me.txtBreitengrad.Enabled = False
        Me.txtBreitengrad.Location = New System.Drawing.Point(217, 34)
        Me.txtBreitengrad.Name = "txtBreitengrad"
        Me.txtBreitengrad.Size = New System.Drawing.Size(85, 21)
        Me.txtBreitengrad.TabIndex = 206
        '
        'lblEingewintert
        '
        Me.lblEingewintert.AutoSize = True
        Me.lblEingewintert.Location = New System.Drawing.Point(740, 15)
        Me.lblEingewintert.Name = "lblEingewintert"
        Me.lblEingewintert.Size = New System.Drawing.Size(137, 13)
        Me.lblEingewintert.TabIndex = 203
        Me.lblEingewintert.Text = "Anzahl eingewintert"
        '
        'txtAnzahlEingewintert
        '
        Me.txtAnzahlEingewintert.Location = New System.Drawing.Point(916, 15)
        Me.txtAnzahlEingewintert.Name = "txtAnzahlEingewintert"
        Me.txtAnzahlEingewintert.Size = New System.Drawing.Size(45, 21)
        Me.txtAnzahlEingewintert.TabIndex = 202
        '
        'BoxInspektor
        '
        Me.BoxInspektor.Controls.Add(Me.lblAdresseInspektor)
        Me.BoxInspektor.Controls.Add(Me.txtAdresseInsp)
        Me.BoxInspektor.Controls.Add(Me.lblStrasseInspektor)
        Me.BoxInspektor.Controls.Add(Me.txtStrasseInsp)
        Me.BoxInspektor.Controls.Add(Me.lblNameInspektor)
        Me.BoxInspektor.Controls.Add(Me.txtNameInsp)
        Me.BoxInspektor.Controls.Add(Me.Button2)
        Me.BoxInspektor.Controls.Add(Me.Button3)
        Me.BoxInspektor.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxInspektor.Location = New System.Drawing.Point(512, 85)
        Me.BoxInspektor.Name = "BoxInspektor"
        Me.BoxInspektor.Size = New System.Drawing.Size(480, 85)
        Me.BoxInspektor.TabIndex = 210
        Me.BoxInspektor.TabStop = False
        Me.BoxInspektor.Text = "Inspektor"
        '
        'lblAdresseInspektor
        '
        Me.lblAdresseInspektor.AutoSize = True
        Me.lblAdresseInspektor.Location = New System.Drawing.Point(21, 59)
        Me.lblAdresseInspektor.Name = "lblAdresseInspektor"
        Me.lblAdresseInspektor.Size = New System.Drawing.Size(60, 13)
        Me.lblAdresseInspektor.TabIndex = 209
        Me.lblAdresseInspektor.Text = "Plz - Ort"
        '
        'txtAdresseInsp
        '
        Me.txtAdresseInsp.Enabled = False
        Me.txtAdresseInsp.Location = New System.Drawing.Point(217, 59)
        Me.txtAdresseInsp.Name = "txtAdresseInsp"
        Me.txtAdresseInsp.Size = New System.Drawing.Size(240, 21)
        Me.txtAdresseInsp.TabIndex = 208
        '
        'lblStrasseInspektor
        '
        Me.lblStrasseInspektor.AutoSize = True
        Me.lblStrasseInspektor.Location = New System.Drawing.Point(21, 37)
        Me.lblStrasseInspektor.Name = "lblStrasseInspektor"
        Me.lblStrasseInspektor.Size = New System.Drawing.Size(56, 13)
        Me.lblStrasseInspektor.TabIndex = 201
        Me.lblStrasseInspektor.Text = "Strasse"
        '
        'txtStrasseInsp
        '
        Me.txtStrasseInsp.Enabled = False
        Me.txtStrasseInsp.Location = New System.Drawing.Point(217, 37)
        Me.txtStrasseInsp.Name = "txtStrasseInsp"
        Me.txtStrasseInsp.Size = New System.Drawing.Size(240, 21)
        Me.txtStrasseInsp.TabIndex = 200
        '
        'lblNameInspektor
        '
        Me.lblNameInspektor.AutoSize = True
        Me.lblNameInspektor.Location = New System.Drawing.Point(21, 15)
        Me.lblNameInspektor.Name = "lblNameInspektor"
        Me.lblNameInspektor.Size = New System.Drawing.Size(44, 13)
        Me.lblNameInspektor.TabIndex = 199
        Me.lblNameInspektor.Text = "Name"
        '
        'txtNameInsp
        '
        Me.txtNameInsp.Enabled = False
        Me.txtNameInsp.Location = New System.Drawing.Point(217, 15)
        Me.txtNameInsp.Name = "txtNameInsp"
        Me.txtNameInsp.Size = New System.Drawing.Size(240, 21)
        Me.txtNameInsp.TabIndex = 198
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(300, 388)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(292, 42)
        Me.Button2.TabIndex = 193
        Me.Button2.Text = "E-Mail direkt versenden"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(595, 388)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(146, 42)
        Me.Button3.TabIndex = 192
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.Color.Cornsilk
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.ToolStripSeparator5, Me.TSDropDownPrint, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.TStrip1.TabIndex = 233
        Me.TStrip1.Text = "TS"
        '
        'TSNeu
        '
        Me.TSNeu.Image = CType(resources.GetObject("TSNeu.Image"), System.Drawing.Image)
        Me.TSNeu.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSNeu.Name = "TSNeu"
        Me.TSNeu.Size = New System.Drawing.Size(36, 49)
        Me.TSNeu.Text = "Neu"
        Me.TSNeu.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSNeu.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSNeu.ToolTipText = "Neu"
        '
        'TSSave
        '
        Me.TSSave.Image = CType(resources.GetObject("TSSave.Image"), System.Drawing.Image)
        Me.TSSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSSave.Name = "TSSave"
        Me.TSSave.Size = New System.Drawing.Size(36, 49)
        Me.TSSave.Text = "Save"
        Me.TSSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
        '
        'TSDropDownPrint
        '
        Me.TSDropDownPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemBestandKopfdaten, Me.MenuItemBewegungStand, Me.MenuItemBewegungAlle})
        Me.TSDropDownPrint.Image = CType(resources.GetObject("TSDropDownPrint.Image"), System.Drawing.Image)
        Me.TSDropDownPrint.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSDropDownPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDropDownPrint.Name = "TSDropDownPrint"
        Me.TSDropDownPrint.Size = New System.Drawing.Size(45, 49)
        Me.TSDropDownPrint.Text = "Print"
        Me.TSDropDownPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSDropDownPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MenuItemBestandKopfdaten
        '
        Me.MenuItemBestandKopfdaten.Image = CType(resources.GetObject("MenuItemBestandKopfdaten.Image"), System.Drawing.Image)
        Me.MenuItemBestandKopfdaten.Name = "MenuItemBestandKopfdaten"
        Me.MenuItemBestandKopfdaten.Size = New System.Drawing.Size(274, 38)
        Me.MenuItemBestandKopfdaten.Text = "Bestandbewegung-Kopfdaten"
        '
        'MenuItemBewegungStand
        '
        Me.MenuItemBewegungStand.Image = CType(resources.GetObject("MenuItemBewegungStand.Image"), System.Drawing.Image)
        Me.MenuItemBewegungStand.Name = "MenuItemBewegungStand"
        Me.MenuItemBewegungStand.Size = New System.Drawing.Size(274, 38)
        Me.MenuItemBewegungStand.Text = "Bestandbewegung Stand"
        '
        'MenuItemBewegungAlle
        '
        Me.MenuItemBewegungAlle.Image = CType(resources.GetObject("MenuItemBewegungAlle.Image"), System.Drawing.Image)
        Me.MenuItemBewegungAlle.Name = "MenuItemBewegungAlle"
        Me.MenuItemBewegungAlle.Size = New System.Drawing.Size(274, 38)
        Me.MenuItemBewegungAlle.Text = "Bestandbewegung Alle Ganzes Jahr"
        '
        'TSHelp
        '
        Me.TSHelp.Image = CType(resources.GetObject("TSHelp.Image"), System.Drawing.Image)
        Me.TSHelp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSHelp.Name = "TSHelp"
        Me.TSHelp.Size = New System.Drawing.Size(36, 49)
        Me.TSHelp.Text = "Help"
        Me.TSHelp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSHelp.ToolTipText = "Hilfe"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'TSExit
        '
        Me.TSExit.Image = CType(resources.GetObject("TSExit.Image"), System.Drawing.Image)
        Me.TSExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSExit.Name = "TSExit"
        Me.TSExit.Size = New System.Drawing.Size(36, 49)
        Me.TSExit.Text = "Exit"
        Me.TSExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSExit.ToolTipText = "Beenden"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(100, 25)
        Me.TabControl1.Location = New System.Drawing.Point(8, 55)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(988, 28)
        Me.TabControl1.TabIndex = 234
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(980, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "first"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 235
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'BoxZugang
        '
        Me.BoxZugang.Controls.Add(Me.lblGrundZugang)
        Me.BoxZugang.Controls.Add(Me.txtGrund_Zugang)
        Me.BoxZugang.Controls.Add(Me.ToolStrip1)
        Me.BoxZugang.Controls.Add(Me.txtDatumZugang)
        Me.BoxZugang.Controls.Add(Me.radioSchwarm)
        Me.BoxZugang.Controls.Add(Me.radioNeu)
        Me.BoxZugang.Controls.Add(Me.radioKauf)
        Me.BoxZugang.Controls.Add(Me.txtZugang)
        Me.BoxZugang.Controls.Add(Me.lblZugangHerkunft)
        Me.BoxZugang.Controls.Add(Me.txtHerkunft_Zugang)
        Me.BoxZugang.Controls.Add(Me.lblDatumZugang)
        Me.BoxZugang.Controls.Add(Me.lblZugang)
        Me.BoxZugang.Controls.Add(Me.txtAnzahl_Zugang)
        Me.BoxZugang.Controls.Add(Me.lblZugangAnz)
        Me.BoxZugang.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxZugang.Location = New System.Drawing.Point(8, 285)
        Me.BoxZugang.Name = "BoxZugang"
        Me.BoxZugang.Size = New System.Drawing.Size(480, 200)
        Me.BoxZugang.TabIndex = 252
        Me.BoxZugang.TabStop = False
        Me.BoxZugang.Text = "Zugang"
        '
        'lblGrundZugang
        '
        Me.lblGrundZugang.AutoSize = True
        Me.lblGrundZugang.Location = New System.Drawing.Point(16, 106)
        Me.lblGrundZugang.Name = "lblGrundZugang"
        Me.lblGrundZugang.Size = New System.Drawing.Size(46, 13)
        Me.lblGrundZugang.TabIndex = 262
        Me.lblGrundZugang.Text = "Grund"
        '
        'txtGrund_Zugang
        '
        Me.txtGrund_Zugang.Location = New System.Drawing.Point(136, 106)
        Me.txtGrund_Zugang.Name = "txtGrund_Zugang"
        Me.txtGrund_Zugang.Size = New System.Drawing.Size(338, 21)
        Me.txtGrund_Zugang.TabIndex = 261
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = True
        Me.ToolStrip1.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSZuNeu, Me.TSZuSave, Me.TSZuCancel, Me.TSZuUp})
        Me.ToolStrip1.Location = New System.Drawing.Point(300, 8)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(156, 52)
        Me.ToolStrip1.TabIndex = 255
        Me.ToolStrip1.Text = "TS"
        '
        'TSZuNeu
        '
        Me.TSZuNeu.Image = CType(resources.GetObject("TSZuNeu.Image"), System.Drawing.Image)
        Me.TSZuNeu.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSZuNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSZuNeu.Name = "TSZuNeu"
        Me.TSZuNeu.Size = New System.Drawing.Size(36, 49)
        Me.TSZuNeu.Text = "Neu"
        Me.TSZuNeu.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSZuNeu.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSZuNeu.ToolTipText = "Neu"
        '
        'TSZuSave
        '
        Me.TSZuSave.Image = CType(resources.GetObject("TSZuSave.Image"), System.Drawing.Image)
        Me.TSZuSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSZuSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSZuSave.Name = "TSZuSave"
        Me.TSZuSave.Size = New System.Drawing.Size(36, 49)
        Me.TSZuSave.Text = "Save"
        Me.TSZuSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSZuSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSZuCancel
        '
        Me.TSZuCancel.Image = CType(resources.GetObject("TSZuCancel.Image"), System.Drawing.Image)
        Me.TSZuCancel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSZuCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSZuCancel.Name = "TSZuCancel"
        Me.TSZuCancel.Size = New System.Drawing.Size(45, 49)
        Me.TSZuCancel.Text = "Cancel"
        Me.TSZuCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSZuCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSZuUp
        '
        Me.TSZuUp.BackColor = System.Drawing.Color.Cornsilk
        Me.TSZuUp.Image = CType(resources.GetObject("TSZuUp.Image"), System.Drawing.Image)
        Me.TSZuUp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSZuUp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSZuUp.Name = "TSZuUp"
        Me.TSZuUp.Size = New System.Drawing.Size(36, 49)
        Me.TSZuUp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSZuUp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'txtDatumZugang
        '
        Me.txtDatumZugang.CustomFormat = "dd.M.yyyy"
        Me.txtDatumZugang.Location = New System.Drawing.Point(136, 15)
        Me.txtDatumZugang.Name = "txtDatumZugang"
        Me.txtDatumZugang.Size = New System.Drawing.Size(100, 21)
        Me.txtDatumZugang.TabIndex = 254
        '
        'radioSchwarm
        '
        Me.radioSchwarm.AutoSize = True
        Me.radioSchwarm.Location = New System.Drawing.Point(314, 152)
        Me.radioSchwarm.Name = "radioSchwarm"
        Me.radioSchwarm.Size = New System.Drawing.Size(84, 17)
        Me.radioSchwarm.TabIndex = 246
        Me.radioSchwarm.TabStop = True
        Me.radioSchwarm.Text = "Schwarm"
        Me.radioSchwarm.UseVisualStyleBackColor = True
        '
        'radioNeu
        '
        Me.radioNeu.AutoSize = True
        Me.radioNeu.Location = New System.Drawing.Point(19, 152)
        Me.radioNeu.Name = "radioNeu"
        Me.radioNeu.Size = New System.Drawing.Size(148, 17)
        Me.radioNeu.TabIndex = 245
        Me.radioNeu.TabStop = True
        Me.radioNeu.Text = "Neues Volk erstellt"
        Me.radioNeu.UseVisualStyleBackColor = True
        '
        'radioKauf
        '
        Me.radioKauf.AutoSize = True
        Me.radioKauf.Location = New System.Drawing.Point(182, 152)
        Me.radioKauf.Name = "radioKauf"
        Me.radioKauf.Size = New System.Drawing.Size(54, 17)
        Me.radioKauf.TabIndex = 244
        Me.radioKauf.TabStop = True
        Me.radioKauf.Text = "Kauf"
        Me.radioKauf.UseVisualStyleBackColor = True
        '
        'txtZugang
        '
        Me.txtZugang.Location = New System.Drawing.Point(136, 62)
        Me.txtZugang.Name = "txtZugang"
        Me.txtZugang.Size = New System.Drawing.Size(338, 21)
        Me.txtZugang.TabIndex = 240
        '
        'lblZugangHerkunft
        '
        Me.lblZugangHerkunft.AutoSize = True
        Me.lblZugangHerkunft.Location = New System.Drawing.Point(16, 84)
        Me.lblZugangHerkunft.Name = "lblZugangHerkunft"
        Me.lblZugangHerkunft.Size = New System.Drawing.Size(64, 13)
        Me.lblZugangHerkunft.TabIndex = 243
        Me.lblZugangHerkunft.Text = "Herkunft"
        '
        'txtHerkunft_Zugang
        '
        Me.txtHerkunft_Zugang.Location = New System.Drawing.Point(136, 84)
        Me.txtHerkunft_Zugang.Name = "txtHerkunft_Zugang"
        Me.txtHerkunft_Zugang.Size = New System.Drawing.Size(338, 21)
        Me.txtHerkunft_Zugang.TabIndex = 242
        '
        'lblDatumZugang
        '
        Me.lblDatumZugang.AutoSize = True
        Me.lblDatumZugang.Location = New System.Drawing.Point(16, 15)
        Me.lblDatumZugang.Name = "lblDatumZugang"
        Me.lblDatumZugang.Size = New System.Drawing.Size(101, 13)
        Me.lblDatumZugang.TabIndex = 237
        Me.lblDatumZugang.Text = "Datum Zugang"
        '
        'lblZugang
        '
        Me.lblZugang.AutoSize = True
        Me.lblZugang.Location = New System.Drawing.Point(16, 62)
        Me.lblZugang.Name = "lblZugang"
        Me.lblZugang.Size = New System.Drawing.Size(55, 13)
        Me.lblZugang.TabIndex = 241
        Me.lblZugang.Text = "Zugang"
        '
        'txtAnzahl_Zugang
        '
        Me.txtAnzahl_Zugang.Location = New System.Drawing.Point(136, 37)
        Me.txtAnzahl_Zugang.Name = "txtAnzahl_Zugang"
        Me.txtAnzahl_Zugang.Size = New System.Drawing.Size(52, 21)
        Me.txtAnzahl_Zugang.TabIndex = 238
        '
        'lblZugangAnz
        '
        Me.lblZugangAnz.AutoSize = True
        Me.lblZugangAnz.Location = New System.Drawing.Point(16, 37)
        Me.lblZugangAnz.Name = "lblZugangAnz"
        Me.lblZugangAnz.Size = New System.Drawing.Size(51, 13)
        Me.lblZugangAnz.TabIndex = 239
        Me.lblZugangAnz.Text = "Anzahl"
        '
        'DGVBewegungZu
        '
        Me.DGVBewegungZu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVBewegungZu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVBewegungZu.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVBewegungZu.Location = New System.Drawing.Point(1, 1)
        Me.DGVBewegungZu.Name = "DGVBewegungZu"
        Me.DGVBewegungZu.Size = New System.Drawing.Size(481, 203)
        Me.DGVBewegungZu.TabIndex = 254
        '
        'BoxAbgang
        '
        Me.BoxAbgang.Controls.Add(Me.radioStandwechsel)
        Me.BoxAbgang.Controls.Add(Me.radioWanderung)
        Me.BoxAbgang.Controls.Add(Me.lblGrundAbgang)
        Me.BoxAbgang.Controls.Add(Me.txtGrund_Abgang)
        Me.BoxAbgang.Controls.Add(Me.ToolStrip2)
        Me.BoxAbgang.Controls.Add(Me.lblZielStand)
        Me.BoxAbgang.Controls.Add(Me.txtDatumAbgang)
        Me.BoxAbgang.Controls.Add(Me.txtZielStand_Abgang)
        Me.BoxAbgang.Controls.Add(Me.radioKrankheit)
        Me.BoxAbgang.Controls.Add(Me.radioVerlust)
        Me.BoxAbgang.Controls.Add(Me.radioVerkauf)
        Me.BoxAbgang.Controls.Add(Me.txtAbgang)
        Me.BoxAbgang.Controls.Add(Me.lblZiel)
        Me.BoxAbgang.Controls.Add(Me.txtZiel_Abgang)
        Me.BoxAbgang.Controls.Add(Me.lblDatumAbgang)
        Me.BoxAbgang.Controls.Add(Me.lblAbgang)
        Me.BoxAbgang.Controls.Add(Me.txtAnzahl_Abgang)
        Me.BoxAbgang.Controls.Add(Me.lblAbgangAnz)
        Me.BoxAbgang.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxAbgang.Location = New System.Drawing.Point(512, 285)
        Me.BoxAbgang.Name = "BoxAbgang"
        Me.BoxAbgang.Size = New System.Drawing.Size(480, 200)
        Me.BoxAbgang.TabIndex = 253
        Me.BoxAbgang.TabStop = False
        Me.BoxAbgang.Text = "Abgang"
        '
        'radioStandwechsel
        '
        Me.radioStandwechsel.AutoSize = True
        Me.radioStandwechsel.Location = New System.Drawing.Point(300, 155)
        Me.radioStandwechsel.Name = "radioStandwechsel"
        Me.radioStandwechsel.Size = New System.Drawing.Size(114, 17)
        Me.radioStandwechsel.TabIndex = 262
        Me.radioStandwechsel.TabStop = True
        Me.radioStandwechsel.Text = "Standwechsel"
        Me.radioStandwechsel.UseVisualStyleBackColor = True
        '
        'radioWanderung
        '
        Me.radioWanderung.AutoSize = True
        Me.radioWanderung.Location = New System.Drawing.Point(159, 176)
        Me.radioWanderung.Name = "radioWanderung"
        Me.radioWanderung.Size = New System.Drawing.Size(99, 17)
        Me.radioWanderung.TabIndex = 261
        Me.radioWanderung.TabStop = True
        Me.radioWanderung.Text = "Wanderung"
        Me.radioWanderung.UseVisualStyleBackColor = True
        '
        'lblGrundAbgang
        '
        Me.lblGrundAbgang.AutoSize = True
        Me.lblGrundAbgang.Location = New System.Drawing.Point(21, 128)
        Me.lblGrundAbgang.Name = "lblGrundAbgang"
        Me.lblGrundAbgang.Size = New System.Drawing.Size(46, 13)
        Me.lblGrundAbgang.TabIndex = 260
        Me.lblGrundAbgang.Text = "Grund"
        '
        'txtGrund_Abgang
        '
        Me.txtGrund_Abgang.Location = New System.Drawing.Point(159, 128)
        Me.txtGrund_Abgang.Name = "txtGrund_Abgang"
        Me.txtGrund_Abgang.Size = New System.Drawing.Size(312, 21)
        Me.txtGrund_Abgang.TabIndex = 259
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AllowItemReorder = True
        Me.ToolStrip2.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSAbNeu, Me.TSAbSave, Me.TSAbCancel, Me.TSAbUp})
        Me.ToolStrip2.Location = New System.Drawing.Point(300, 8)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip2.Size = New System.Drawing.Size(156, 52)
        Me.ToolStrip2.TabIndex = 258
        Me.ToolStrip2.Text = "TS"
        '
        'TSAbNeu
        '
        Me.TSAbNeu.Image = CType(resources.GetObject("TSAbNeu.Image"), System.Drawing.Image)
        Me.TSAbNeu.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSAbNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSAbNeu.Name = "TSAbNeu"
        Me.TSAbNeu.Size = New System.Drawing.Size(36, 49)
        Me.TSAbNeu.Text = "Neu"
        Me.TSAbNeu.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSAbNeu.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSAbNeu.ToolTipText = "Neu"
        '
        'TSAbSave
        '
        Me.TSAbSave.Image = CType(resources.GetObject("TSAbSave.Image"), System.Drawing.Image)
        Me.TSAbSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSAbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSAbSave.Name = "TSAbSave"
        Me.TSAbSave.Size = New System.Drawing.Size(36, 49)
        Me.TSAbSave.Text = "Save"
        Me.TSAbSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSAbSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSAbCancel
        '
        Me.TSAbCancel.Image = CType(resources.GetObject("TSAbCancel.Image"), System.Drawing.Image)
        Me.TSAbCancel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSAbCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSAbCancel.Name = "TSAbCancel"
        Me.TSAbCancel.Size = New System.Drawing.Size(45, 49)
        Me.TSAbCancel.Text = "Cancel"
        Me.TSAbCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSAbCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSAbUp
        '
        Me.TSAbUp.Image = CType(resources.GetObject("TSAbUp.Image"), System.Drawing.Image)
        Me.TSAbUp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSAbUp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSAbUp.Name = "TSAbUp"
        Me.TSAbUp.Size = New System.Drawing.Size(36, 49)
        Me.TSAbUp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSAbUp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'lblZielStand
        '
        Me.lblZielStand.AutoSize = True
        Me.lblZielStand.Location = New System.Drawing.Point(21, 106)
        Me.lblZielStand.Name = "lblZielStand"
        Me.lblZielStand.Size = New System.Drawing.Size(67, 13)
        Me.lblZielStand.TabIndex = 256
        Me.lblZielStand.Text = "Zielstand"
        '
        'txtDatumAbgang
        '
        Me.txtDatumAbgang.CustomFormat = "dd.M.yyyy"
        Me.txtDatumAbgang.Location = New System.Drawing.Point(159, 15)
        Me.txtDatumAbgang.Name = "txtDatumAbgang"
        Me.txtDatumAbgang.Size = New System.Drawing.Size(100, 21)
        Me.txtDatumAbgang.TabIndex = 255
        '
        'txtZielStand_Abgang
        '
        Me.txtZielStand_Abgang.Location = New System.Drawing.Point(159, 106)
        Me.txtZielStand_Abgang.Name = "txtZielStand_Abgang"
        Me.txtZielStand_Abgang.Size = New System.Drawing.Size(312, 21)
        Me.txtZielStand_Abgang.TabIndex = 255
        '
        'radioKrankheit
        '
        Me.radioKrankheit.AutoSize = True
        Me.radioKrankheit.Location = New System.Drawing.Point(159, 155)
        Me.radioKrankheit.Name = "radioKrankheit"
        Me.radioKrankheit.Size = New System.Drawing.Size(88, 17)
        Me.radioKrankheit.TabIndex = 234
        Me.radioKrankheit.TabStop = True
        Me.radioKrankheit.Text = "Krankheit"
        Me.radioKrankheit.UseVisualStyleBackColor = True
        '
        'radioVerlust
        '
        Me.radioVerlust.AutoSize = True
        Me.radioVerlust.Location = New System.Drawing.Point(15, 179)
        Me.radioVerlust.Name = "radioVerlust"
        Me.radioVerlust.Size = New System.Drawing.Size(71, 17)
        Me.radioVerlust.TabIndex = 232
        Me.radioVerlust.TabStop = True
        Me.radioVerlust.Text = "Verlust"
        Me.radioVerlust.UseVisualStyleBackColor = True
        '
        'radioVerkauf
        '
        Me.radioVerkauf.AutoSize = True
        Me.radioVerkauf.Location = New System.Drawing.Point(15, 155)
        Me.radioVerkauf.Name = "radioVerkauf"
        Me.radioVerkauf.Size = New System.Drawing.Size(76, 17)
        Me.radioVerkauf.TabIndex = 231
        Me.radioVerkauf.TabStop = True
        Me.radioVerkauf.Text = "Verkauf"
        Me.radioVerkauf.UseVisualStyleBackColor = True
        '
        'txtAbgang
        '
        Me.txtAbgang.Location = New System.Drawing.Point(159, 62)
        Me.txtAbgang.Name = "txtAbgang"
        Me.txtAbgang.Size = New System.Drawing.Size(312, 21)
        Me.txtAbgang.TabIndex = 227
        '
        'lblZiel
        '
        Me.lblZiel.AutoSize = True
        Me.lblZiel.Location = New System.Drawing.Point(21, 84)
        Me.lblZiel.Name = "lblZiel"
        Me.lblZiel.Size = New System.Drawing.Size(31, 13)
        Me.lblZiel.TabIndex = 230
        Me.lblZiel.Text = "Ziel"
        '
        'txtZiel_Abgang
        '
        Me.txtZiel_Abgang.Location = New System.Drawing.Point(159, 84)
        Me.txtZiel_Abgang.Name = "txtZiel_Abgang"
        Me.txtZiel_Abgang.Size = New System.Drawing.Size(312, 21)
        Me.txtZiel_Abgang.TabIndex = 229
        '
        'lblDatumAbgang
        '
        Me.lblDatumAbgang.AutoSize = True
        Me.lblDatumAbgang.Location = New System.Drawing.Point(21, 15)
        Me.lblDatumAbgang.Name = "lblDatumAbgang"
        Me.lblDatumAbgang.Size = New System.Drawing.Size(102, 13)
        Me.lblDatumAbgang.TabIndex = 218
        Me.lblDatumAbgang.Text = "Datum Abgang"
        '
        'lblAbgang
        '
        Me.lblAbgang.AutoSize = True
        Me.lblAbgang.Location = New System.Drawing.Point(21, 62)
        Me.lblAbgang.Name = "lblAbgang"
        Me.lblAbgang.Size = New System.Drawing.Size(56, 13)
        Me.lblAbgang.TabIndex = 228
        Me.lblAbgang.Text = "Abgang"
        '
        'txtAnzahl_Abgang
        '
        Me.txtAnzahl_Abgang.Location = New System.Drawing.Point(159, 37)
        Me.txtAnzahl_Abgang.Name = "txtAnzahl_Abgang"
        Me.txtAnzahl_Abgang.Size = New System.Drawing.Size(52, 21)
        Me.txtAnzahl_Abgang.TabIndex = 225
        '
        'lblAbgangAnz
        '
        Me.lblAbgangAnz.AutoSize = True
        Me.lblAbgangAnz.Location = New System.Drawing.Point(21, 37)
        Me.lblAbgangAnz.Name = "lblAbgangAnz"
        Me.lblAbgangAnz.Size = New System.Drawing.Size(51, 13)
        Me.lblAbgangAnz.TabIndex = 226
        Me.lblAbgangAnz.Text = "Anzahl"
        '
        'DGVBewegungAb
        '
        Me.DGVBewegungAb.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVBewegungAb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVBewegungAb.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVBewegungAb.Location = New System.Drawing.Point(1, 1)
        Me.DGVBewegungAb.Name = "DGVBewegungAb"
        Me.DGVBewegungAb.Size = New System.Drawing.Size(492, 203)
        Me.DGVBewegungAb.TabIndex = 257
        '
        'Split
        '
        Me.Split.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Split.BackColor = System.Drawing.Color.DodgerBlue
        Me.Split.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Split.Location = New System.Drawing.Point(8, 490)
        Me.Split.Name = "Split"
        '
        'Split.Panel1
        '
        Me.Split.Panel1.BackColor = System.Drawing.Color.GreenYellow
        Me.Split.Panel1.Controls.Add(Me.DGVBewegungZu)
        '
        'Split.Panel2
        '
        Me.Split.Panel2.BackColor = System.Drawing.Color.Tomato
        Me.Split.Panel2.Controls.Add(Me.DGVBewegungAb)
        Me.Split.Size = New System.Drawing.Size(990, 210)
        Me.Split.SplitterDistance = 487
        Me.Split.TabIndex = 258
        '
        'lblStandbezeichnung
        '
        Me.lblStandbezeichnung.AutoSize = True
        Me.lblStandbezeichnung.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandbezeichnung.Location = New System.Drawing.Point(515, 23)
        Me.lblStandbezeichnung.Name = "lblStandbezeichnung"
        Me.lblStandbezeichnung.Size = New System.Drawing.Size(59, 18)
        Me.lblStandbezeichnung.TabIndex = 210
        Me.lblStandbezeichnung.Text = "Name"
        '
        'frmBestandskontrolle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.lblStandbezeichnung)
        Me.Controls.Add(Me.Split)
        Me.Controls.Add(Me.BoxAbgang)
        Me.Controls.Add(Me.BoxZugang)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.BoxInspektor)
        Me.Controls.Add(Me.BoxDaten)
        Me.Controls.Add(Me.BoxVeterinär)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmBestandskontrolle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bestandskontrolle"
        Me.BoxVeterinär.ResumeLayout(False)
        Me.BoxVeterinär.PerformLayout()
        Me.BoxDaten.ResumeLayout(False)
        Me.BoxDaten.PerformLayout()
        Me.BoxInspektor.ResumeLayout(False)
        Me.BoxInspektor.PerformLayout()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSKoordinate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSVeterinär, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSInspektor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSJahrWerte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxZugang.ResumeLayout(False)
        Me.BoxZugang.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DGVBewegungZu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxAbgang.ResumeLayout(False)
        Me.BoxAbgang.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.DGVBewegungAb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSJahrBewegungZu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSJahrBewegungAb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Split.Panel1.ResumeLayout(False)
        Me.Split.Panel2.ResumeLayout(False)
        Me.Split.ResumeLayout(False)
        CType(Me.BSJahrBewegung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
