Partial Class frmAppPro
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAppPro))
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.BSHonig = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSFutter = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSMedikament = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStand = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSGetHoney = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSGetFood = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BSGetMedi = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSGetStand = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSVoelker = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSGetVoelker = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStocktermine = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStockgewicht = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSBeurteilung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSVolk = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSUDaten = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupStände = New System.Windows.Forms.GroupBox()
        Me.btnStaendeImportieren = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DGVStandMYSQL = New System.Windows.Forms.DataGridView()
        Me.DGVStand = New System.Windows.Forms.DataGridView()
        Me.lblStand = New System.Windows.Forms.Label()
        Me.btnStaendeExportieren = New System.Windows.Forms.Button()
        Me.GroupVölker = New System.Windows.Forms.GroupBox()
        Me.GroupVoelkerAbfrage = New System.Windows.Forms.GroupBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.chkVoelkerVarroa = New System.Windows.Forms.CheckBox()
        Me.chkVoelkerFutter = New System.Windows.Forms.CheckBox()
        Me.chkVoelkerHonig = New System.Windows.Forms.CheckBox()
        Me.DGVVoelkerMYSQL = New System.Windows.Forms.DataGridView()
        Me.DGVVoelker = New System.Windows.Forms.DataGridView()
        Me.chkStandbesuch = New System.Windows.Forms.CheckBox()
        Me.chkSchleuderung = New System.Windows.Forms.CheckBox()
        Me.chkFutter = New System.Windows.Forms.CheckBox()
        Me.chkVarroa = New System.Windows.Forms.CheckBox()
        Me.chkKasse = New System.Windows.Forms.CheckBox()
        Me.GroupUser = New System.Windows.Forms.GroupBox()
        Me.btnSortenÄndern = New System.Windows.Forms.Button()
        Me.DGVMedi = New System.Windows.Forms.DataGridView()
        Me.btnFuttersortenExport = New System.Windows.Forms.Button()
        Me.btnHonigsortenExport = New System.Windows.Forms.Button()
        Me.btnMedikamenteExport = New System.Windows.Forms.Button()
        Me.txtMedikamentID = New System.Windows.Forms.TextBox()
        Me.GroupStand = New System.Windows.Forms.GroupBox()
        Me.BtnStandbesuch = New System.Windows.Forms.Button()
        Me.txtStandID = New System.Windows.Forms.TextBox()
        Me.txtStand = New System.Windows.Forms.ComboBox()
        Me.GroupVarroa = New System.Windows.Forms.GroupBox()
        Me.BtnVarroa = New System.Windows.Forms.Button()
        Me.txtVarroaMedikament = New System.Windows.Forms.ComboBox()
        Me.lblVarroaDatum = New System.Windows.Forms.Label()
        Me.txtVarroaDatum = New System.Windows.Forms.TextBox()
        Me.txtVarroamenge = New System.Windows.Forms.TextBox()
        Me.txtVarroaBehandlung = New System.Windows.Forms.TextBox()
        Me.lblVarroaMenge = New System.Windows.Forms.Label()
        Me.lblVarroaMedikament = New System.Windows.Forms.Label()
        Me.lblVarroaBehandlung = New System.Windows.Forms.Label()
        Me.GroupFutter = New System.Windows.Forms.GroupBox()
        Me.BtnFutter = New System.Windows.Forms.Button()
        Me.txtFutterID = New System.Windows.Forms.TextBox()
        Me.txtFuttersorte = New System.Windows.Forms.ComboBox()
        Me.lblFutterArt2 = New System.Windows.Forms.Label()
        Me.lblFutterDatum = New System.Windows.Forms.Label()
        Me.txtFutterart = New System.Windows.Forms.TextBox()
        Me.txtFuttermenge = New System.Windows.Forms.TextBox()
        Me.txtFutterDatum = New System.Windows.Forms.TextBox()
        Me.lblFuttermenge = New System.Windows.Forms.Label()
        Me.lblFutterSorte = New System.Windows.Forms.Label()
        Me.lblFutterArt = New System.Windows.Forms.Label()
        Me.GroupSchleuderung = New System.Windows.Forms.GroupBox()
        Me.chkHonig = New System.Windows.Forms.CheckBox()
        Me.BtnSchleuderung = New System.Windows.Forms.Button()
        Me.txtSorteID = New System.Windows.Forms.TextBox()
        Me.txtArtikelnummer = New System.Windows.Forms.TextBox()
        Me.txtSchleudersorte = New System.Windows.Forms.ComboBox()
        Me.txtSchleuderungMenge = New System.Windows.Forms.TextBox()
        Me.txtSchleuderungDatum = New System.Windows.Forms.TextBox()
        Me.lblSchlMenge = New System.Windows.Forms.Label()
        Me.lblSchlSorte = New System.Windows.Forms.Label()
        Me.lblSchlDatum = New System.Windows.Forms.Label()
        Me.GroupVerkauf = New System.Windows.Forms.GroupBox()
        Me.BtnVerkauf = New System.Windows.Forms.Button()
        Me.lblKontoBezeichnung1 = New System.Windows.Forms.Label()
        Me.txtKonto = New System.Windows.Forms.TextBox()
        Me.lblKontoBezeichnung2 = New System.Windows.Forms.Label()
        Me.ComboBoxKonto = New System.Windows.Forms.ComboBox()
        Me.txtverkaufMenge = New System.Windows.Forms.TextBox()
        Me.txtverkaufPreis = New System.Windows.Forms.TextBox()
        Me.lblVerkaufMenge = New System.Windows.Forms.Label()
        Me.txtverkaufSorte = New System.Windows.Forms.TextBox()
        Me.lblVerkaufSorte = New System.Windows.Forms.Label()
        Me.lblVerkaufPreis = New System.Windows.Forms.Label()
        Me.BSKonten = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSHonigSorte = New System.Windows.Forms.BindingSource(Me.components)
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSUser = New System.Windows.Forms.ToolStripButton()
        Me.TSStand = New System.Windows.Forms.ToolStripButton()
        Me.TSVoelker = New System.Windows.Forms.ToolStripButton()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.TSHandyExport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHandyImport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSImk1 = New System.Windows.Forms.ToolStripButton()
        Me.Sepi5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.lblMKEY = New System.Windows.Forms.Label()
        Me.lblmKeyName = New System.Windows.Forms.Label()
        Me.BSVVolk = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSVOLKID = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStandsuche = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.STTS1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Images = New System.Windows.Forms.ImageList(Me.components)
        Me.BSArtikel = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.BSHonig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSFutter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSMedikament, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSGetHoney, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSGetFood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSGetMedi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSGetStand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSVoelker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSGetVoelker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStocktermine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStockgewicht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSBeurteilung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSVolk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSUDaten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupStände.SuspendLayout()
        CType(Me.DGVStandMYSQL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVStand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupVölker.SuspendLayout()
        Me.GroupVoelkerAbfrage.SuspendLayout()
        CType(Me.DGVVoelkerMYSQL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVVoelker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupUser.SuspendLayout()
        CType(Me.DGVMedi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupStand.SuspendLayout()
        Me.GroupVarroa.SuspendLayout()
        Me.GroupFutter.SuspendLayout()
        Me.GroupSchleuderung.SuspendLayout()
        Me.GroupVerkauf.SuspendLayout()
        CType(Me.BSKonten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSHonigSorte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        CType(Me.BSVVolk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSVOLKID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStandsuche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.BSArtikel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 690)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(984, 15)
        Me.ProgressBar1.TabIndex = 240
        Me.ProgressBar1.Visible = False
        '
        'GroupStände
        '
        Me.GroupStände.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupStände.BackColor = System.Drawing.Color.Lavender
        Me.GroupStände.Controls.Add(Me.btnStaendeImportieren)
        Me.GroupStände.Controls.Add(Me.Label1)
        Me.GroupStände.Controls.Add(Me.DGVStandMYSQL)
        Me.GroupStände.Controls.Add(Me.DGVStand)
        Me.GroupStände.Controls.Add(Me.lblStand)
        Me.GroupStände.Controls.Add(Me.btnStaendeExportieren)
        Me.GroupStände.Location = New System.Drawing.Point(747, 56)
        Me.GroupStände.Name = "GroupStände"
        Me.GroupStände.Size = New System.Drawing.Size(980, 600)
        Me.GroupStände.TabIndex = 250
        Me.GroupStände.TabStop = False
        Me.GroupStände.Text = "Standdaten abgleichen"
        '
        'btnStaendeImportieren
        '
        Me.btnStaendeImportieren.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStaendeImportieren.Image = CType(resources.GetObject("btnStaendeImportieren.Image"), System.Drawing.Image)
        Me.btnStaendeImportieren.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStaendeImportieren.Location = New System.Drawing.Point(471, 444)
        Me.btnStaendeImportieren.Name = "btnStaendeImportieren"
        Me.btnStaendeImportieren.Size = New System.Drawing.Size(298, 60)
        Me.btnStaendeImportieren.TabIndex = 265
        Me.btnStaendeImportieren.Text = "Daten-Import Stände"
        Me.btnStaendeImportieren.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStaendeImportieren.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(468, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(241, 16)
        Me.Label1.TabIndex = 253
        Me.Label1.Text = "Standdaten Internet-Datenbank"
        '
        'DGVStandMYSQL
        '
        Me.DGVStandMYSQL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVStandMYSQL.Location = New System.Drawing.Point(469, 61)
        Me.DGVStandMYSQL.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DGVStandMYSQL.Name = "DGVStandMYSQL"
        Me.DGVStandMYSQL.Size = New System.Drawing.Size(300, 360)
        Me.DGVStandMYSQL.TabIndex = 252
        '
        'DGVStand
        '
        Me.DGVStand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVStand.Location = New System.Drawing.Point(9, 61)
        Me.DGVStand.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DGVStand.Name = "DGVStand"
        Me.DGVStand.Size = New System.Drawing.Size(300, 360)
        Me.DGVStand.TabIndex = 251
        '
        'lblStand
        '
        Me.lblStand.AutoSize = True
        Me.lblStand.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStand.Location = New System.Drawing.Point(12, 32)
        Me.lblStand.Name = "lblStand"
        Me.lblStand.Size = New System.Drawing.Size(234, 16)
        Me.lblStand.TabIndex = 250
        Me.lblStand.Text = "Standdaten Imkereiverwaltung"
        '
        'btnStaendeExportieren
        '
        Me.btnStaendeExportieren.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStaendeExportieren.Image = CType(resources.GetObject("btnStaendeExportieren.Image"), System.Drawing.Image)
        Me.btnStaendeExportieren.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStaendeExportieren.Location = New System.Drawing.Point(9, 444)
        Me.btnStaendeExportieren.Name = "btnStaendeExportieren"
        Me.btnStaendeExportieren.Size = New System.Drawing.Size(300, 60)
        Me.btnStaendeExportieren.TabIndex = 252
        Me.btnStaendeExportieren.Text = "Datenexport Stände"
        Me.btnStaendeExportieren.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStaendeExportieren.UseVisualStyleBackColor = True
        '
        'GroupVölker
        '
        Me.GroupVölker.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupVölker.BackColor = System.Drawing.Color.Lavender
        Me.GroupVölker.Controls.Add(Me.GroupVoelkerAbfrage)
        Me.GroupVölker.Controls.Add(Me.DGVVoelkerMYSQL)
        Me.GroupVölker.Controls.Add(Me.DGVVoelker)
        Me.GroupVölker.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupVölker.Location = New System.Drawing.Point(0, 139)
        Me.GroupVölker.Name = "GroupVölker"
        Me.GroupVölker.Size = New System.Drawing.Size(996, 600)
        Me.GroupVölker.TabIndex = 262
        Me.GroupVölker.TabStop = False
        Me.GroupVölker.Text = "Völker abgleichen"
        '
        'GroupVoelkerAbfrage
        '
        Me.GroupVoelkerAbfrage.BackColor = System.Drawing.Color.Lavender
        Me.GroupVoelkerAbfrage.Controls.Add(Me.btnSave)
        Me.GroupVoelkerAbfrage.Controls.Add(Me.chkVoelkerVarroa)
        Me.GroupVoelkerAbfrage.Controls.Add(Me.chkVoelkerFutter)
        Me.GroupVoelkerAbfrage.Controls.Add(Me.chkVoelkerHonig)
        Me.GroupVoelkerAbfrage.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupVoelkerAbfrage.Location = New System.Drawing.Point(0, 333)
        Me.GroupVoelkerAbfrage.Name = "GroupVoelkerAbfrage"
        Me.GroupVoelkerAbfrage.Size = New System.Drawing.Size(446, 277)
        Me.GroupVoelkerAbfrage.TabIndex = 255
        Me.GroupVoelkerAbfrage.TabStop = False
        Me.GroupVoelkerAbfrage.Text = "Völker "
        Me.GroupVoelkerAbfrage.Visible = False
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.Location = New System.Drawing.Point(224, 186)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(193, 57)
        Me.btnSave.TabIndex = 250
        Me.btnSave.Text = "Speichern"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'chkVoelkerVarroa
        '
        Me.chkVoelkerVarroa.AutoSize = True
        Me.chkVoelkerVarroa.Location = New System.Drawing.Point(25, 115)
        Me.chkVoelkerVarroa.Name = "chkVoelkerVarroa"
        Me.chkVoelkerVarroa.Size = New System.Drawing.Size(188, 20)
        Me.chkVoelkerVarroa.TabIndex = 2
        Me.chkVoelkerVarroa.Text = "Varroamittel buchen ?"
        Me.chkVoelkerVarroa.UseVisualStyleBackColor = True
        '
        'chkVoelkerFutter
        '
        Me.chkVoelkerFutter.AutoSize = True
        Me.chkVoelkerFutter.Location = New System.Drawing.Point(25, 73)
        Me.chkVoelkerFutter.Name = "chkVoelkerFutter"
        Me.chkVoelkerFutter.Size = New System.Drawing.Size(129, 20)
        Me.chkVoelkerFutter.TabIndex = 1
        Me.chkVoelkerFutter.Text = "Futter buchen"
        Me.chkVoelkerFutter.UseVisualStyleBackColor = True
        '
        'chkVoelkerHonig
        '
        Me.chkVoelkerHonig.AutoSize = True
        Me.chkVoelkerHonig.Location = New System.Drawing.Point(25, 31)
        Me.chkVoelkerHonig.Name = "chkVoelkerHonig"
        Me.chkVoelkerHonig.Size = New System.Drawing.Size(165, 20)
        Me.chkVoelkerHonig.TabIndex = 0
        Me.chkVoelkerHonig.Text = "Honigernte buchen"
        Me.chkVoelkerHonig.UseVisualStyleBackColor = True
        '
        'DGVVoelkerMYSQL
        '
        Me.DGVVoelkerMYSQL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVVoelkerMYSQL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVVoelkerMYSQL.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DGVVoelkerMYSQL.Location = New System.Drawing.Point(7, 17)
        Me.DGVVoelkerMYSQL.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DGVVoelkerMYSQL.Name = "DGVVoelkerMYSQL"
        Me.DGVVoelkerMYSQL.Size = New System.Drawing.Size(981, 577)
        Me.DGVVoelkerMYSQL.TabIndex = 254
        '
        'DGVVoelker
        '
        Me.DGVVoelker.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVVoelker.Location = New System.Drawing.Point(13, 169)
        Me.DGVVoelker.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DGVVoelker.Name = "DGVVoelker"
        Me.DGVVoelker.Size = New System.Drawing.Size(61, 51)
        Me.DGVVoelker.TabIndex = 253
        Me.DGVVoelker.Visible = False
        '
        'chkStandbesuch
        '
        Me.chkStandbesuch.AutoSize = True
        Me.chkStandbesuch.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStandbesuch.Location = New System.Drawing.Point(13, 78)
        Me.chkStandbesuch.Name = "chkStandbesuch"
        Me.chkStandbesuch.Size = New System.Drawing.Size(166, 18)
        Me.chkStandbesuch.TabIndex = 257
        Me.chkStandbesuch.Text = "Standbesuch anlegen"
        Me.chkStandbesuch.UseVisualStyleBackColor = True
        '
        'chkSchleuderung
        '
        Me.chkSchleuderung.AutoSize = True
        Me.chkSchleuderung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSchleuderung.Location = New System.Drawing.Point(10, 124)
        Me.chkSchleuderung.Name = "chkSchleuderung"
        Me.chkSchleuderung.Size = New System.Drawing.Size(237, 18)
        Me.chkSchleuderung.TabIndex = 258
        Me.chkSchleuderung.Text = "Honig als Schleuderung anlegen"
        Me.chkSchleuderung.UseVisualStyleBackColor = True
        '
        'chkFutter
        '
        Me.chkFutter.AutoSize = True
        Me.chkFutter.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFutter.Location = New System.Drawing.Point(10, 165)
        Me.chkFutter.Name = "chkFutter"
        Me.chkFutter.Size = New System.Drawing.Size(229, 18)
        Me.chkFutter.TabIndex = 259
        Me.chkFutter.Text = "Futter auf alle Völker verteilen"
        Me.chkFutter.UseVisualStyleBackColor = True
        '
        'chkVarroa
        '
        Me.chkVarroa.AutoSize = True
        Me.chkVarroa.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVarroa.Location = New System.Drawing.Point(10, 134)
        Me.chkVarroa.Name = "chkVarroa"
        Me.chkVarroa.Size = New System.Drawing.Size(310, 18)
        Me.chkVarroa.TabIndex = 260
        Me.chkVarroa.Text = "Varroabehandlung auf alle Völker verteilen"
        Me.chkVarroa.UseVisualStyleBackColor = True
        '
        'chkKasse
        '
        Me.chkKasse.AutoSize = True
        Me.chkKasse.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkKasse.Location = New System.Drawing.Point(10, 165)
        Me.chkKasse.Name = "chkKasse"
        Me.chkKasse.Size = New System.Drawing.Size(284, 18)
        Me.chkKasse.TabIndex = 261
        Me.chkKasse.Text = "Kasseneintrag als Einnahme verbuchen"
        Me.chkKasse.UseVisualStyleBackColor = True
        '
        'GroupUser
        '
        Me.GroupUser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupUser.BackColor = System.Drawing.Color.Lavender
        Me.GroupUser.Controls.Add(Me.btnSortenÄndern)
        Me.GroupUser.Controls.Add(Me.DGVMedi)
        Me.GroupUser.Controls.Add(Me.btnFuttersortenExport)
        Me.GroupUser.Controls.Add(Me.btnHonigsortenExport)
        Me.GroupUser.Controls.Add(Me.btnMedikamenteExport)
        Me.GroupUser.Controls.Add(Me.txtMedikamentID)
        Me.GroupUser.Controls.Add(Me.GroupStand)
        Me.GroupUser.Controls.Add(Me.GroupVarroa)
        Me.GroupUser.Controls.Add(Me.GroupFutter)
        Me.GroupUser.Controls.Add(Me.GroupSchleuderung)
        Me.GroupUser.Controls.Add(Me.GroupVerkauf)
        Me.GroupUser.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupUser.Location = New System.Drawing.Point(7, 62)
        Me.GroupUser.Name = "GroupUser"
        Me.GroupUser.Size = New System.Drawing.Size(985, 610)
        Me.GroupUser.TabIndex = 263
        Me.GroupUser.TabStop = False
        Me.GroupUser.Text = "Userdaten abgleichen"
        '
        'btnSortenÄndern
        '
        Me.btnSortenÄndern.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSortenÄndern.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSortenÄndern.Image = CType(resources.GetObject("btnSortenÄndern.Image"), System.Drawing.Image)
        Me.btnSortenÄndern.Location = New System.Drawing.Point(12, 417)
        Me.btnSortenÄndern.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnSortenÄndern.Name = "btnSortenÄndern"
        Me.btnSortenÄndern.Size = New System.Drawing.Size(143, 174)
        Me.btnSortenÄndern.TabIndex = 270
        Me.btnSortenÄndern.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSortenÄndern.UseVisualStyleBackColor = False
        '
        'DGVMedi
        '
        Me.DGVMedi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVMedi.Location = New System.Drawing.Point(432, 432)
        Me.DGVMedi.Name = "DGVMedi"
        Me.DGVMedi.Size = New System.Drawing.Size(43, 113)
        Me.DGVMedi.TabIndex = 271
        Me.DGVMedi.Visible = False
        '
        'btnFuttersortenExport
        '
        Me.btnFuttersortenExport.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnFuttersortenExport.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFuttersortenExport.Image = CType(resources.GetObject("btnFuttersortenExport.Image"), System.Drawing.Image)
        Me.btnFuttersortenExport.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFuttersortenExport.Location = New System.Drawing.Point(165, 476)
        Me.btnFuttersortenExport.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnFuttersortenExport.Name = "btnFuttersortenExport"
        Me.btnFuttersortenExport.Size = New System.Drawing.Size(245, 56)
        Me.btnFuttersortenExport.TabIndex = 274
        Me.btnFuttersortenExport.Text = "Futtersorten - Export"
        Me.btnFuttersortenExport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFuttersortenExport.UseVisualStyleBackColor = False
        '
        'btnHonigsortenExport
        '
        Me.btnHonigsortenExport.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnHonigsortenExport.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHonigsortenExport.Image = CType(resources.GetObject("btnHonigsortenExport.Image"), System.Drawing.Image)
        Me.btnHonigsortenExport.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnHonigsortenExport.Location = New System.Drawing.Point(165, 417)
        Me.btnHonigsortenExport.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnHonigsortenExport.Name = "btnHonigsortenExport"
        Me.btnHonigsortenExport.Size = New System.Drawing.Size(245, 56)
        Me.btnHonigsortenExport.TabIndex = 273
        Me.btnHonigsortenExport.Text = "Honigsorten - Export"
        Me.btnHonigsortenExport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHonigsortenExport.UseVisualStyleBackColor = False
        '
        'btnMedikamenteExport
        '
        Me.btnMedikamenteExport.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnMedikamenteExport.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedikamenteExport.Image = CType(resources.GetObject("btnMedikamenteExport.Image"), System.Drawing.Image)
        Me.btnMedikamenteExport.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMedikamenteExport.Location = New System.Drawing.Point(165, 535)
        Me.btnMedikamenteExport.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnMedikamenteExport.Name = "btnMedikamenteExport"
        Me.btnMedikamenteExport.Size = New System.Drawing.Size(245, 56)
        Me.btnMedikamenteExport.TabIndex = 272
        Me.btnMedikamenteExport.Text = "Medikamente - Export"
        Me.btnMedikamenteExport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMedikamenteExport.UseVisualStyleBackColor = False
        '
        'txtMedikamentID
        '
        Me.txtMedikamentID.Enabled = False
        Me.txtMedikamentID.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMedikamentID.Location = New System.Drawing.Point(-100, -100)
        Me.txtMedikamentID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMedikamentID.MaxLength = 3
        Me.txtMedikamentID.Name = "txtMedikamentID"
        Me.txtMedikamentID.Size = New System.Drawing.Size(166, 22)
        Me.txtMedikamentID.TabIndex = 270
        '
        'GroupStand
        '
        Me.GroupStand.BackColor = System.Drawing.Color.Lavender
        Me.GroupStand.Controls.Add(Me.BtnStandbesuch)
        Me.GroupStand.Controls.Add(Me.txtStandID)
        Me.GroupStand.Controls.Add(Me.txtStand)
        Me.GroupStand.Controls.Add(Me.chkStandbesuch)
        Me.GroupStand.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupStand.Location = New System.Drawing.Point(12, 20)
        Me.GroupStand.Name = "GroupStand"
        Me.GroupStand.Size = New System.Drawing.Size(469, 170)
        Me.GroupStand.TabIndex = 266
        Me.GroupStand.TabStop = False
        Me.GroupStand.Text = "Stand"
        '
        'BtnStandbesuch
        '
        Me.BtnStandbesuch.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BtnStandbesuch.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStandbesuch.Image = CType(resources.GetObject("BtnStandbesuch.Image"), System.Drawing.Image)
        Me.BtnStandbesuch.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnStandbesuch.Location = New System.Drawing.Point(323, 107)
        Me.BtnStandbesuch.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.BtnStandbesuch.Name = "BtnStandbesuch"
        Me.BtnStandbesuch.Size = New System.Drawing.Size(138, 56)
        Me.BtnStandbesuch.TabIndex = 272
        Me.BtnStandbesuch.Text = "Speichern"
        Me.BtnStandbesuch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnStandbesuch.UseVisualStyleBackColor = False
        Me.BtnStandbesuch.Visible = False
        '
        'txtStandID
        '
        Me.txtStandID.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStandID.Location = New System.Drawing.Point(-100, -100)
        Me.txtStandID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtStandID.MaxLength = 3
        Me.txtStandID.Name = "txtStandID"
        Me.txtStandID.Size = New System.Drawing.Size(192, 22)
        Me.txtStandID.TabIndex = 271
        Me.txtStandID.Visible = False
        '
        'txtStand
        '
        Me.txtStand.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStand.FormattingEnabled = True
        Me.txtStand.Location = New System.Drawing.Point(13, 23)
        Me.txtStand.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtStand.MaxLength = 25
        Me.txtStand.Name = "txtStand"
        Me.txtStand.Size = New System.Drawing.Size(448, 22)
        Me.txtStand.TabIndex = 270
        '
        'GroupVarroa
        '
        Me.GroupVarroa.Controls.Add(Me.BtnVarroa)
        Me.GroupVarroa.Controls.Add(Me.txtVarroaMedikament)
        Me.GroupVarroa.Controls.Add(Me.lblVarroaDatum)
        Me.GroupVarroa.Controls.Add(Me.txtVarroaDatum)
        Me.GroupVarroa.Controls.Add(Me.txtVarroamenge)
        Me.GroupVarroa.Controls.Add(Me.txtVarroaBehandlung)
        Me.GroupVarroa.Controls.Add(Me.lblVarroaMenge)
        Me.GroupVarroa.Controls.Add(Me.lblVarroaMedikament)
        Me.GroupVarroa.Controls.Add(Me.lblVarroaBehandlung)
        Me.GroupVarroa.Controls.Add(Me.chkVarroa)
        Me.GroupVarroa.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupVarroa.Location = New System.Drawing.Point(495, 200)
        Me.GroupVarroa.Name = "GroupVarroa"
        Me.GroupVarroa.Size = New System.Drawing.Size(470, 180)
        Me.GroupVarroa.TabIndex = 264
        Me.GroupVarroa.TabStop = False
        Me.GroupVarroa.Text = "Varroa"
        '
        'BtnVarroa
        '
        Me.BtnVarroa.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BtnVarroa.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVarroa.Image = CType(resources.GetObject("BtnVarroa.Image"), System.Drawing.Image)
        Me.BtnVarroa.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnVarroa.Location = New System.Drawing.Point(324, 117)
        Me.BtnVarroa.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.BtnVarroa.Name = "BtnVarroa"
        Me.BtnVarroa.Size = New System.Drawing.Size(138, 56)
        Me.BtnVarroa.TabIndex = 271
        Me.BtnVarroa.Text = "Speichern"
        Me.BtnVarroa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnVarroa.UseVisualStyleBackColor = False
        Me.BtnVarroa.Visible = False
        '
        'txtVarroaMedikament
        '
        Me.txtVarroaMedikament.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVarroaMedikament.FormattingEnabled = True
        Me.txtVarroaMedikament.Location = New System.Drawing.Point(130, 47)
        Me.txtVarroaMedikament.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtVarroaMedikament.MaxLength = 25
        Me.txtVarroaMedikament.Name = "txtVarroaMedikament"
        Me.txtVarroaMedikament.Size = New System.Drawing.Size(335, 22)
        Me.txtVarroaMedikament.TabIndex = 266
        '
        'lblVarroaDatum
        '
        Me.lblVarroaDatum.AutoSize = True
        Me.lblVarroaDatum.Location = New System.Drawing.Point(14, 112)
        Me.lblVarroaDatum.Name = "lblVarroaDatum"
        Me.lblVarroaDatum.Size = New System.Drawing.Size(50, 14)
        Me.lblVarroaDatum.TabIndex = 263
        Me.lblVarroaDatum.Text = "Datum"
        '
        'txtVarroaDatum
        '
        Me.txtVarroaDatum.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVarroaDatum.Location = New System.Drawing.Point(130, 103)
        Me.txtVarroaDatum.Name = "txtVarroaDatum"
        Me.txtVarroaDatum.Size = New System.Drawing.Size(100, 23)
        Me.txtVarroaDatum.TabIndex = 262
        '
        'txtVarroamenge
        '
        Me.txtVarroamenge.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVarroamenge.Location = New System.Drawing.Point(130, 19)
        Me.txtVarroamenge.Name = "txtVarroamenge"
        Me.txtVarroamenge.Size = New System.Drawing.Size(100, 23)
        Me.txtVarroamenge.TabIndex = 258
        '
        'txtVarroaBehandlung
        '
        Me.txtVarroaBehandlung.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVarroaBehandlung.Location = New System.Drawing.Point(130, 74)
        Me.txtVarroaBehandlung.Name = "txtVarroaBehandlung"
        Me.txtVarroaBehandlung.Size = New System.Drawing.Size(332, 23)
        Me.txtVarroaBehandlung.TabIndex = 260
        '
        'lblVarroaMenge
        '
        Me.lblVarroaMenge.AutoSize = True
        Me.lblVarroaMenge.Location = New System.Drawing.Point(14, 28)
        Me.lblVarroaMenge.Name = "lblVarroaMenge"
        Me.lblVarroaMenge.Size = New System.Drawing.Size(50, 14)
        Me.lblVarroaMenge.TabIndex = 255
        Me.lblVarroaMenge.Text = "Menge"
        '
        'lblVarroaMedikament
        '
        Me.lblVarroaMedikament.AutoSize = True
        Me.lblVarroaMedikament.Location = New System.Drawing.Point(14, 56)
        Me.lblVarroaMedikament.Name = "lblVarroaMedikament"
        Me.lblVarroaMedikament.Size = New System.Drawing.Size(87, 14)
        Me.lblVarroaMedikament.TabIndex = 256
        Me.lblVarroaMedikament.Text = "Medikament"
        '
        'lblVarroaBehandlung
        '
        Me.lblVarroaBehandlung.AutoSize = True
        Me.lblVarroaBehandlung.Location = New System.Drawing.Point(14, 84)
        Me.lblVarroaBehandlung.Name = "lblVarroaBehandlung"
        Me.lblVarroaBehandlung.Size = New System.Drawing.Size(84, 14)
        Me.lblVarroaBehandlung.TabIndex = 257
        Me.lblVarroaBehandlung.Text = "Behandlung"
        '
        'GroupFutter
        '
        Me.GroupFutter.Controls.Add(Me.BtnFutter)
        Me.GroupFutter.Controls.Add(Me.txtFutterID)
        Me.GroupFutter.Controls.Add(Me.txtFuttersorte)
        Me.GroupFutter.Controls.Add(Me.lblFutterArt2)
        Me.GroupFutter.Controls.Add(Me.lblFutterDatum)
        Me.GroupFutter.Controls.Add(Me.txtFutterart)
        Me.GroupFutter.Controls.Add(Me.txtFuttermenge)
        Me.GroupFutter.Controls.Add(Me.txtFutterDatum)
        Me.GroupFutter.Controls.Add(Me.lblFuttermenge)
        Me.GroupFutter.Controls.Add(Me.lblFutterSorte)
        Me.GroupFutter.Controls.Add(Me.chkFutter)
        Me.GroupFutter.Controls.Add(Me.lblFutterArt)
        Me.GroupFutter.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupFutter.Location = New System.Drawing.Point(495, 400)
        Me.GroupFutter.Name = "GroupFutter"
        Me.GroupFutter.Size = New System.Drawing.Size(470, 200)
        Me.GroupFutter.TabIndex = 263
        Me.GroupFutter.TabStop = False
        Me.GroupFutter.Text = "Futter"
        '
        'BtnFutter
        '
        Me.BtnFutter.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BtnFutter.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFutter.Image = CType(resources.GetObject("BtnFutter.Image"), System.Drawing.Image)
        Me.BtnFutter.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnFutter.Location = New System.Drawing.Point(324, 137)
        Me.BtnFutter.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.BtnFutter.Name = "BtnFutter"
        Me.BtnFutter.Size = New System.Drawing.Size(138, 56)
        Me.BtnFutter.TabIndex = 271
        Me.BtnFutter.Text = "Speichern"
        Me.BtnFutter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFutter.UseVisualStyleBackColor = False
        Me.BtnFutter.Visible = False
        '
        'txtFutterID
        '
        Me.txtFutterID.Enabled = False
        Me.txtFutterID.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterID.Location = New System.Drawing.Point(-100, -120)
        Me.txtFutterID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFutterID.MaxLength = 3
        Me.txtFutterID.Name = "txtFutterID"
        Me.txtFutterID.Size = New System.Drawing.Size(149, 22)
        Me.txtFutterID.TabIndex = 270
        '
        'txtFuttersorte
        '
        Me.txtFuttersorte.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFuttersorte.FormattingEnabled = True
        Me.txtFuttersorte.Location = New System.Drawing.Point(130, 41)
        Me.txtFuttersorte.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtFuttersorte.MaxLength = 25
        Me.txtFuttersorte.Name = "txtFuttersorte"
        Me.txtFuttersorte.Size = New System.Drawing.Size(335, 22)
        Me.txtFuttersorte.TabIndex = 266
        '
        'lblFutterArt2
        '
        Me.lblFutterArt2.AutoSize = True
        Me.lblFutterArt2.Location = New System.Drawing.Point(272, 73)
        Me.lblFutterArt2.Name = "lblFutterArt2"
        Me.lblFutterArt2.Size = New System.Drawing.Size(14, 14)
        Me.lblFutterArt2.TabIndex = 263
        Me.lblFutterArt2.Text = "?"
        '
        'lblFutterDatum
        '
        Me.lblFutterDatum.AutoSize = True
        Me.lblFutterDatum.Location = New System.Drawing.Point(11, 106)
        Me.lblFutterDatum.Name = "lblFutterDatum"
        Me.lblFutterDatum.Size = New System.Drawing.Size(50, 14)
        Me.lblFutterDatum.TabIndex = 262
        Me.lblFutterDatum.Text = "Datum"
        '
        'txtFutterart
        '
        Me.txtFutterart.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterart.Location = New System.Drawing.Point(191, 69)
        Me.txtFutterart.Name = "txtFutterart"
        Me.txtFutterart.Size = New System.Drawing.Size(39, 23)
        Me.txtFutterart.TabIndex = 261
        '
        'txtFuttermenge
        '
        Me.txtFuttermenge.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFuttermenge.Location = New System.Drawing.Point(130, 13)
        Me.txtFuttermenge.Name = "txtFuttermenge"
        Me.txtFuttermenge.Size = New System.Drawing.Size(100, 23)
        Me.txtFuttermenge.TabIndex = 258
        '
        'txtFutterDatum
        '
        Me.txtFutterDatum.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterDatum.Location = New System.Drawing.Point(130, 97)
        Me.txtFutterDatum.Name = "txtFutterDatum"
        Me.txtFutterDatum.Size = New System.Drawing.Size(100, 23)
        Me.txtFutterDatum.TabIndex = 260
        '
        'lblFuttermenge
        '
        Me.lblFuttermenge.AutoSize = True
        Me.lblFuttermenge.Location = New System.Drawing.Point(11, 22)
        Me.lblFuttermenge.Name = "lblFuttermenge"
        Me.lblFuttermenge.Size = New System.Drawing.Size(50, 14)
        Me.lblFuttermenge.TabIndex = 255
        Me.lblFuttermenge.Text = "Menge"
        '
        'lblFutterSorte
        '
        Me.lblFutterSorte.AutoSize = True
        Me.lblFutterSorte.Location = New System.Drawing.Point(11, 49)
        Me.lblFutterSorte.Name = "lblFutterSorte"
        Me.lblFutterSorte.Size = New System.Drawing.Size(43, 14)
        Me.lblFutterSorte.TabIndex = 256
        Me.lblFutterSorte.Text = "Sorte"
        '
        'lblFutterArt
        '
        Me.lblFutterArt.AutoSize = True
        Me.lblFutterArt.Location = New System.Drawing.Point(11, 77)
        Me.lblFutterArt.Name = "lblFutterArt"
        Me.lblFutterArt.Size = New System.Drawing.Size(66, 14)
        Me.lblFutterArt.TabIndex = 257
        Me.lblFutterArt.Text = "Futterart"
        '
        'GroupSchleuderung
        '
        Me.GroupSchleuderung.Controls.Add(Me.chkHonig)
        Me.GroupSchleuderung.Controls.Add(Me.BtnSchleuderung)
        Me.GroupSchleuderung.Controls.Add(Me.txtSorteID)
        Me.GroupSchleuderung.Controls.Add(Me.txtArtikelnummer)
        Me.GroupSchleuderung.Controls.Add(Me.txtSchleudersorte)
        Me.GroupSchleuderung.Controls.Add(Me.txtSchleuderungMenge)
        Me.GroupSchleuderung.Controls.Add(Me.txtSchleuderungDatum)
        Me.GroupSchleuderung.Controls.Add(Me.lblSchlMenge)
        Me.GroupSchleuderung.Controls.Add(Me.lblSchlSorte)
        Me.GroupSchleuderung.Controls.Add(Me.lblSchlDatum)
        Me.GroupSchleuderung.Controls.Add(Me.chkSchleuderung)
        Me.GroupSchleuderung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupSchleuderung.Location = New System.Drawing.Point(495, 20)
        Me.GroupSchleuderung.Name = "GroupSchleuderung"
        Me.GroupSchleuderung.Size = New System.Drawing.Size(470, 170)
        Me.GroupSchleuderung.TabIndex = 262
        Me.GroupSchleuderung.TabStop = False
        Me.GroupSchleuderung.Text = "Schleuderung"
        '
        'chkHonig
        '
        Me.chkHonig.AutoSize = True
        Me.chkHonig.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHonig.Location = New System.Drawing.Point(10, 104)
        Me.chkHonig.Name = "chkHonig"
        Me.chkHonig.Size = New System.Drawing.Size(227, 18)
        Me.chkHonig.TabIndex = 271
        Me.chkHonig.Text = "Honig auf alle Völker verteilen"
        Me.chkHonig.UseVisualStyleBackColor = True
        '
        'BtnSchleuderung
        '
        Me.BtnSchleuderung.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BtnSchleuderung.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSchleuderung.Image = CType(resources.GetObject("BtnSchleuderung.Image"), System.Drawing.Image)
        Me.BtnSchleuderung.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSchleuderung.Location = New System.Drawing.Point(324, 107)
        Me.BtnSchleuderung.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.BtnSchleuderung.Name = "BtnSchleuderung"
        Me.BtnSchleuderung.Size = New System.Drawing.Size(138, 56)
        Me.BtnSchleuderung.TabIndex = 270
        Me.BtnSchleuderung.Text = "Speichern"
        Me.BtnSchleuderung.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSchleuderung.UseVisualStyleBackColor = False
        Me.BtnSchleuderung.Visible = False
        '
        'txtSorteID
        '
        Me.txtSorteID.Enabled = False
        Me.txtSorteID.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSorteID.Location = New System.Drawing.Point(-100, -100)
        Me.txtSorteID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSorteID.MaxLength = 3
        Me.txtSorteID.Name = "txtSorteID"
        Me.txtSorteID.Size = New System.Drawing.Size(213, 22)
        Me.txtSorteID.TabIndex = 269
        '
        'txtArtikelnummer
        '
        Me.txtArtikelnummer.Enabled = False
        Me.txtArtikelnummer.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelnummer.Location = New System.Drawing.Point(303, 17)
        Me.txtArtikelnummer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtArtikelnummer.MaxLength = 3
        Me.txtArtikelnummer.Name = "txtArtikelnummer"
        Me.txtArtikelnummer.Size = New System.Drawing.Size(159, 22)
        Me.txtArtikelnummer.TabIndex = 269
        Me.txtArtikelnummer.Visible = False
        '
        'txtSchleudersorte
        '
        Me.txtSchleudersorte.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchleudersorte.FormattingEnabled = True
        Me.txtSchleudersorte.Location = New System.Drawing.Point(130, 48)
        Me.txtSchleudersorte.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtSchleudersorte.MaxLength = 25
        Me.txtSchleudersorte.Name = "txtSchleudersorte"
        Me.txtSchleudersorte.Size = New System.Drawing.Size(304, 22)
        Me.txtSchleudersorte.TabIndex = 269
        '
        'txtSchleuderungMenge
        '
        Me.txtSchleuderungMenge.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchleuderungMenge.Location = New System.Drawing.Point(130, 20)
        Me.txtSchleuderungMenge.Name = "txtSchleuderungMenge"
        Me.txtSchleuderungMenge.Size = New System.Drawing.Size(100, 23)
        Me.txtSchleuderungMenge.TabIndex = 258
        '
        'txtSchleuderungDatum
        '
        Me.txtSchleuderungDatum.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchleuderungDatum.Location = New System.Drawing.Point(130, 75)
        Me.txtSchleuderungDatum.Name = "txtSchleuderungDatum"
        Me.txtSchleuderungDatum.Size = New System.Drawing.Size(100, 23)
        Me.txtSchleuderungDatum.TabIndex = 260
        '
        'lblSchlMenge
        '
        Me.lblSchlMenge.AutoSize = True
        Me.lblSchlMenge.Location = New System.Drawing.Point(11, 29)
        Me.lblSchlMenge.Name = "lblSchlMenge"
        Me.lblSchlMenge.Size = New System.Drawing.Size(50, 14)
        Me.lblSchlMenge.TabIndex = 255
        Me.lblSchlMenge.Text = "Menge"
        '
        'lblSchlSorte
        '
        Me.lblSchlSorte.AutoSize = True
        Me.lblSchlSorte.Location = New System.Drawing.Point(11, 56)
        Me.lblSchlSorte.Name = "lblSchlSorte"
        Me.lblSchlSorte.Size = New System.Drawing.Size(43, 14)
        Me.lblSchlSorte.TabIndex = 256
        Me.lblSchlSorte.Text = "Sorte"
        '
        'lblSchlDatum
        '
        Me.lblSchlDatum.AutoSize = True
        Me.lblSchlDatum.Location = New System.Drawing.Point(11, 84)
        Me.lblSchlDatum.Name = "lblSchlDatum"
        Me.lblSchlDatum.Size = New System.Drawing.Size(50, 14)
        Me.lblSchlDatum.TabIndex = 257
        Me.lblSchlDatum.Text = "Datum"
        '
        'GroupVerkauf
        '
        Me.GroupVerkauf.Controls.Add(Me.BtnVerkauf)
        Me.GroupVerkauf.Controls.Add(Me.lblKontoBezeichnung1)
        Me.GroupVerkauf.Controls.Add(Me.txtKonto)
        Me.GroupVerkauf.Controls.Add(Me.lblKontoBezeichnung2)
        Me.GroupVerkauf.Controls.Add(Me.ComboBoxKonto)
        Me.GroupVerkauf.Controls.Add(Me.txtverkaufMenge)
        Me.GroupVerkauf.Controls.Add(Me.txtverkaufPreis)
        Me.GroupVerkauf.Controls.Add(Me.lblVerkaufMenge)
        Me.GroupVerkauf.Controls.Add(Me.txtverkaufSorte)
        Me.GroupVerkauf.Controls.Add(Me.lblVerkaufSorte)
        Me.GroupVerkauf.Controls.Add(Me.lblVerkaufPreis)
        Me.GroupVerkauf.Controls.Add(Me.chkKasse)
        Me.GroupVerkauf.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupVerkauf.Location = New System.Drawing.Point(12, 200)
        Me.GroupVerkauf.Name = "GroupVerkauf"
        Me.GroupVerkauf.Size = New System.Drawing.Size(470, 210)
        Me.GroupVerkauf.TabIndex = 261
        Me.GroupVerkauf.TabStop = False
        Me.GroupVerkauf.Text = "Verkauf"
        '
        'BtnVerkauf
        '
        Me.BtnVerkauf.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BtnVerkauf.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerkauf.Image = CType(resources.GetObject("BtnVerkauf.Image"), System.Drawing.Image)
        Me.BtnVerkauf.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnVerkauf.Location = New System.Drawing.Point(324, 147)
        Me.BtnVerkauf.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.BtnVerkauf.Name = "BtnVerkauf"
        Me.BtnVerkauf.Size = New System.Drawing.Size(138, 56)
        Me.BtnVerkauf.TabIndex = 269
        Me.BtnVerkauf.Text = "Speichern"
        Me.BtnVerkauf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnVerkauf.UseVisualStyleBackColor = False
        Me.BtnVerkauf.Visible = False
        '
        'lblKontoBezeichnung1
        '
        Me.lblKontoBezeichnung1.AutoSize = True
        Me.lblKontoBezeichnung1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKontoBezeichnung1.Location = New System.Drawing.Point(11, 113)
        Me.lblKontoBezeichnung1.Name = "lblKontoBezeichnung1"
        Me.lblKontoBezeichnung1.Size = New System.Drawing.Size(45, 14)
        Me.lblKontoBezeichnung1.TabIndex = 268
        Me.lblKontoBezeichnung1.Text = "Konto"
        '
        'txtKonto
        '
        Me.txtKonto.Enabled = False
        Me.txtKonto.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKonto.Location = New System.Drawing.Point(130, 134)
        Me.txtKonto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKonto.MaxLength = 3
        Me.txtKonto.Name = "txtKonto"
        Me.txtKonto.Size = New System.Drawing.Size(115, 22)
        Me.txtKonto.TabIndex = 267
        '
        'lblKontoBezeichnung2
        '
        Me.lblKontoBezeichnung2.AutoSize = True
        Me.lblKontoBezeichnung2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKontoBezeichnung2.Location = New System.Drawing.Point(11, 141)
        Me.lblKontoBezeichnung2.Name = "lblKontoBezeichnung2"
        Me.lblKontoBezeichnung2.Size = New System.Drawing.Size(45, 14)
        Me.lblKontoBezeichnung2.TabIndex = 266
        Me.lblKontoBezeichnung2.Text = "Konto"
        '
        'ComboBoxKonto
        '
        Me.ComboBoxKonto.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxKonto.FormattingEnabled = True
        Me.ComboBoxKonto.Location = New System.Drawing.Point(130, 106)
        Me.ComboBoxKonto.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBoxKonto.MaxLength = 25
        Me.ComboBoxKonto.Name = "ComboBoxKonto"
        Me.ComboBoxKonto.Size = New System.Drawing.Size(335, 22)
        Me.ComboBoxKonto.TabIndex = 265
        '
        'txtverkaufMenge
        '
        Me.txtverkaufMenge.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtverkaufMenge.Location = New System.Drawing.Point(130, 20)
        Me.txtverkaufMenge.Name = "txtverkaufMenge"
        Me.txtverkaufMenge.Size = New System.Drawing.Size(100, 23)
        Me.txtverkaufMenge.TabIndex = 258
        '
        'txtverkaufPreis
        '
        Me.txtverkaufPreis.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtverkaufPreis.Location = New System.Drawing.Point(130, 78)
        Me.txtverkaufPreis.Name = "txtverkaufPreis"
        Me.txtverkaufPreis.Size = New System.Drawing.Size(100, 23)
        Me.txtverkaufPreis.TabIndex = 260
        '
        'lblVerkaufMenge
        '
        Me.lblVerkaufMenge.AutoSize = True
        Me.lblVerkaufMenge.Location = New System.Drawing.Point(11, 29)
        Me.lblVerkaufMenge.Name = "lblVerkaufMenge"
        Me.lblVerkaufMenge.Size = New System.Drawing.Size(50, 14)
        Me.lblVerkaufMenge.TabIndex = 255
        Me.lblVerkaufMenge.Text = "Menge"
        '
        'txtverkaufSorte
        '
        Me.txtverkaufSorte.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtverkaufSorte.Location = New System.Drawing.Point(130, 49)
        Me.txtverkaufSorte.Name = "txtverkaufSorte"
        Me.txtverkaufSorte.Size = New System.Drawing.Size(333, 23)
        Me.txtverkaufSorte.TabIndex = 259
        '
        'lblVerkaufSorte
        '
        Me.lblVerkaufSorte.AutoSize = True
        Me.lblVerkaufSorte.Location = New System.Drawing.Point(11, 57)
        Me.lblVerkaufSorte.Name = "lblVerkaufSorte"
        Me.lblVerkaufSorte.Size = New System.Drawing.Size(43, 14)
        Me.lblVerkaufSorte.TabIndex = 256
        Me.lblVerkaufSorte.Text = "Sorte"
        '
        'lblVerkaufPreis
        '
        Me.lblVerkaufPreis.AutoSize = True
        Me.lblVerkaufPreis.Location = New System.Drawing.Point(11, 85)
        Me.lblVerkaufPreis.Name = "lblVerkaufPreis"
        Me.lblVerkaufPreis.Size = New System.Drawing.Size(41, 14)
        Me.lblVerkaufPreis.TabIndex = 257
        Me.lblVerkaufPreis.Text = "Preis"
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.Color.Lavender
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSUser, Me.TSStand, Me.TSVoelker, Me.TSNeu, Me.TSCancel, Me.TSHandyExport, Me.ToolStripSeparator1, Me.TSHandyImport, Me.ToolStripSeparator3, Me.TSImk1, Me.Sepi5, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1008, 68)
        Me.TStrip1.TabIndex = 268
        Me.TStrip1.Text = "TS"
        '
        'TSUser
        '
        Me.TSUser.Image = CType(resources.GetObject("TSUser.Image"), System.Drawing.Image)
        Me.TSUser.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSUser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSUser.Name = "TSUser"
        Me.TSUser.Size = New System.Drawing.Size(69, 65)
        Me.TSUser.Text = "User-Daten"
        Me.TSUser.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSUser.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSUser.ToolTipText = "Neu"
        '
        'TSStand
        '
        Me.TSStand.Image = CType(resources.GetObject("TSStand.Image"), System.Drawing.Image)
        Me.TSStand.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSStand.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSStand.Name = "TSStand"
        Me.TSStand.Size = New System.Drawing.Size(52, 65)
        Me.TSStand.Text = "Stand"
        Me.TSStand.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSStand.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSStand.ToolTipText = "Neu"
        '
        'TSVoelker
        '
        Me.TSVoelker.Image = CType(resources.GetObject("TSVoelker.Image"), System.Drawing.Image)
        Me.TSVoelker.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSVoelker.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSVoelker.Name = "TSVoelker"
        Me.TSVoelker.Size = New System.Drawing.Size(52, 65)
        Me.TSVoelker.Text = "Völker"
        Me.TSVoelker.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSVoelker.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSVoelker.ToolTipText = "Neu"
        '
        'TSNeu
        '
        Me.TSNeu.Image = CType(resources.GetObject("TSNeu.Image"), System.Drawing.Image)
        Me.TSNeu.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSNeu.Name = "TSNeu"
        Me.TSNeu.Size = New System.Drawing.Size(58, 65)
        Me.TSNeu.Text = "Volk Neu"
        Me.TSNeu.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSNeu.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSCancel
        '
        Me.TSCancel.Image = CType(resources.GetObject("TSCancel.Image"), System.Drawing.Image)
        Me.TSCancel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSCancel.Name = "TSCancel"
        Me.TSCancel.Size = New System.Drawing.Size(52, 65)
        Me.TSCancel.Text = "löschen"
        Me.TSCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSHandyExport
        '
        Me.TSHandyExport.Image = CType(resources.GetObject("TSHandyExport.Image"), System.Drawing.Image)
        Me.TSHandyExport.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSHandyExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSHandyExport.Name = "TSHandyExport"
        Me.TSHandyExport.Size = New System.Drawing.Size(70, 65)
        Me.TSHandyExport.Text = "exportieren"
        Me.TSHandyExport.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSHandyExport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSHandyExport.ToolTipText = "Neu"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 68)
        '
        'TSHandyImport
        '
        Me.TSHandyImport.Image = CType(resources.GetObject("TSHandyImport.Image"), System.Drawing.Image)
        Me.TSHandyImport.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSHandyImport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSHandyImport.Name = "TSHandyImport"
        Me.TSHandyImport.Size = New System.Drawing.Size(74, 65)
        Me.TSHandyImport.Text = " importieren"
        Me.TSHandyImport.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSHandyImport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 68)
        '
        'TSImk1
        '
        Me.TSImk1.Image = CType(resources.GetObject("TSImk1.Image"), System.Drawing.Image)
        Me.TSImk1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSImk1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSImk1.Name = "TSImk1"
        Me.TSImk1.Size = New System.Drawing.Size(83, 65)
        Me.TSImk1.Text = "übernehmen1"
        Me.TSImk1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSImk1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Sepi5
        '
        Me.Sepi5.Name = "Sepi5"
        Me.Sepi5.Size = New System.Drawing.Size(6, 68)
        '
        'TSHelp
        '
        Me.TSHelp.Image = CType(resources.GetObject("TSHelp.Image"), System.Drawing.Image)
        Me.TSHelp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSHelp.Name = "TSHelp"
        Me.TSHelp.Size = New System.Drawing.Size(52, 65)
        Me.TSHelp.Text = "Help"
        Me.TSHelp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSHelp.ToolTipText = "Hilfe"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 68)
        '
        'TSExit
        '
        Me.TSExit.Image = CType(resources.GetObject("TSExit.Image"), System.Drawing.Image)
        Me.TSExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSExit.Name = "TSExit"
        Me.TSExit.Size = New System.Drawing.Size(52, 65)
        Me.TSExit.Text = "Exit"
        Me.TSExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSExit.ToolTipText = "Beenden"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 68)
        '
        'lblMKEY
        '
        Me.lblMKEY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMKEY.AutoSize = True
        Me.lblMKEY.Location = New System.Drawing.Point(770, 10)
        Me.lblMKEY.Name = "lblMKEY"
        Me.lblMKEY.Size = New System.Drawing.Size(11, 13)
        Me.lblMKEY.TabIndex = 269
        Me.lblMKEY.Text = "."
        '
        'lblmKeyName
        '
        Me.lblmKeyName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblmKeyName.AutoSize = True
        Me.lblmKeyName.Location = New System.Drawing.Point(770, 35)
        Me.lblmKeyName.Name = "lblmKeyName"
        Me.lblmKeyName.Size = New System.Drawing.Size(11, 13)
        Me.lblmKeyName.TabIndex = 270
        Me.lblmKeyName.Text = "."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.STTS1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 271
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'STTS1
        '
        Me.STTS1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STTS1.ForeColor = System.Drawing.Color.Red
        Me.STTS1.Name = "STTS1"
        Me.STTS1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'Images
        '
        Me.Images.ImageStream = CType(resources.GetObject("Images.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Images.TransparentColor = System.Drawing.Color.Transparent
        Me.Images.Images.SetKeyName(0, "ic_eggs.png")
        Me.Images.Images.SetKeyName(1, "ic_eggs_no.png")
        Me.Images.Images.SetKeyName(2, "ic_queen_cells.png")
        Me.Images.Images.SetKeyName(3, "ic_queen_cells_broken.png")
        Me.Images.Images.SetKeyName(4, "ic_koe_da.png")
        Me.Images.Images.SetKeyName(5, "ic_koe_blau.png")
        Me.Images.Images.SetKeyName(6, "ic_koe_white.png")
        Me.Images.Images.SetKeyName(7, "ic_koe_yellow.png")
        Me.Images.Images.SetKeyName(8, "ic_koe_red.png")
        Me.Images.Images.SetKeyName(9, "ic_koe_green.png")
        Me.Images.Images.SetKeyName(10, "ic_injektion.png")
        Me.Images.Images.SetKeyName(11, "ic_insel.png")
        Me.Images.Images.SetKeyName(12, "ic_belegstelle.png")
        Me.Images.Images.SetKeyName(13, "ic_koe_ohne.png")
        Me.Images.Images.SetKeyName(14, "ic_stand.png")
        Me.Images.Images.SetKeyName(15, "ic_keeper.png")
        Me.Images.Images.SetKeyName(16, "ic_schwarm.png")
        Me.Images.Images.SetKeyName(17, "ic_slider_20.png")
        Me.Images.Images.SetKeyName(18, "ic_slider_50.png")
        Me.Images.Images.SetKeyName(19, "ic_slider_100.png")
        Me.Images.Images.SetKeyName(20, "Progressbar2_000_32.png")
        Me.Images.Images.SetKeyName(21, "ic_koe_nicht_da.png")
        '
        'frmAppPro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.GroupUser)
        Me.Controls.Add(Me.GroupStände)
        Me.Controls.Add(Me.GroupVölker)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblmKeyName)
        Me.Controls.Add(Me.lblMKEY)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmAppPro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "App-Modul  Imker-App PRO for Android"
        CType(Me.BSHonig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSFutter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSMedikament, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSGetHoney, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSGetFood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSGetMedi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSGetStand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSVoelker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSGetVoelker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStocktermine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStockgewicht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSBeurteilung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSVolk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSUDaten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupStände.ResumeLayout(False)
        Me.GroupStände.PerformLayout()
        CType(Me.DGVStandMYSQL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVStand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupVölker.ResumeLayout(False)
        Me.GroupVoelkerAbfrage.ResumeLayout(False)
        Me.GroupVoelkerAbfrage.PerformLayout()
        CType(Me.DGVVoelkerMYSQL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVVoelker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupUser.ResumeLayout(False)
        Me.GroupUser.PerformLayout()
        CType(Me.DGVMedi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupStand.ResumeLayout(False)
        Me.GroupStand.PerformLayout()
        Me.GroupVarroa.ResumeLayout(False)
        Me.GroupVarroa.PerformLayout()
        Me.GroupFutter.ResumeLayout(False)
        Me.GroupFutter.PerformLayout()
        Me.GroupSchleuderung.ResumeLayout(False)
        Me.GroupSchleuderung.PerformLayout()
        Me.GroupVerkauf.ResumeLayout(False)
        Me.GroupVerkauf.PerformLayout()
        CType(Me.BSKonten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSHonigSorte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        CType(Me.BSVVolk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSVOLKID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStandsuche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.BSArtikel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
