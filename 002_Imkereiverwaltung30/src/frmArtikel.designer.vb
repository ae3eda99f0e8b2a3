Partial Class frmArtikel
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmArtikel))
        Me.DGVArtikel = New System.Windows.Forms.DataGridView()
        Me.BindingSourceArtikel = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceLager = New System.Windows.Forms.BindingSource(Me.components)
        Me.BoxLager = New System.Windows.Forms.GroupBox()
        Me.chkkassenbuchung = New System.Windows.Forms.CheckBox()
        Me.DGVLager = New System.Windows.Forms.DataGridView()
        Me.txtLagermenge = New System.Windows.Forms.TextBox()
        Me.lblLagermenge = New System.Windows.Forms.Label()
        Me.lblSummeZu = New System.Windows.Forms.Label()
        Me.lblSummeAb = New System.Windows.Forms.Label()
        Me.BoxLagerBuchung = New System.Windows.Forms.GroupBox()
        Me.btnLöschen = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnAb = New System.Windows.Forms.Button()
        Me.btnZu = New System.Windows.Forms.Button()
        Me.lblLagerText = New System.Windows.Forms.Label()
        Me.txtLagerText = New System.Windows.Forms.TextBox()
        Me.lblMengeAb = New System.Windows.Forms.Label()
        Me.txtLagerMengeAbgang = New System.Windows.Forms.TextBox()
        Me.lblMengeZu = New System.Windows.Forms.Label()
        Me.txtLagerMengeZugang = New System.Windows.Forms.TextBox()
        Me.lblLagerDatum = New System.Windows.Forms.Label()
        Me.txtLagerDatum = New System.Windows.Forms.TextBox()
        Me.lblLagerbewegung = New System.Windows.Forms.Label()
        Me.BoxArtikelnummer = New System.Windows.Forms.GroupBox()
        Me.btnSaveArtikelnummer = New System.Windows.Forms.Button()
        Me.txtNeueArtikelnummer = New System.Windows.Forms.TextBox()
        Me.BoxArtikel = New System.Windows.Forms.GroupBox()
        Me.btnchangeartikelnummer = New System.Windows.Forms.Button()
        Me.chkfluessig = New System.Windows.Forms.CheckBox()
        Me.chkfest = New System.Windows.Forms.CheckBox()
        Me.btn = New System.Windows.Forms.Button()
        Me.txtArtikelgruppeNr = New System.Windows.Forms.TextBox()
        Me.txtArtikelgruppe = New System.Windows.Forms.TextBox()
        Me.txtMengeJePreis = New System.Windows.Forms.TextBox()
        Me.txtMengeJeEh = New System.Windows.Forms.TextBox()
        Me.lblMengeJePreis = New System.Windows.Forms.Label()
        Me.lblMengeJeEh = New System.Windows.Forms.Label()
        Me.chkAutomatik = New System.Windows.Forms.CheckBox()
        Me.txtVerkaufspreis = New System.Windows.Forms.TextBox()
        Me.lblVerkaufspreis = New System.Windows.Forms.Label()
        Me.txtHerstellkosten = New System.Windows.Forms.TextBox()
        Me.lblHerstellkosten = New System.Windows.Forms.Label()
        Me.txtEinkaufspreis = New System.Windows.Forms.TextBox()
        Me.lblEinkaufspreis = New System.Windows.Forms.Label()
        Me.txtPreiseinheit = New System.Windows.Forms.TextBox()
        Me.lblPreiseinheit = New System.Windows.Forms.Label()
        Me.txtMengeneinheit = New System.Windows.Forms.TextBox()
        Me.lblMengeneinheit = New System.Windows.Forms.Label()
        Me.txtArtikelbeschreibung = New System.Windows.Forms.TextBox()
        Me.lblArtikelbeschreibung = New System.Windows.Forms.Label()
        Me.txtArtikelbezeichnung2 = New System.Windows.Forms.TextBox()
        Me.lblArtikelbezeichnung2 = New System.Windows.Forms.Label()
        Me.txtArtikelbezeichnung1 = New System.Windows.Forms.TextBox()
        Me.lblArtikelbezeichnung1 = New System.Windows.Forms.Label()
        Me.lblArtikelnummer = New System.Windows.Forms.Label()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.txtArtikelnummer = New System.Windows.Forms.TextBox()
        Me.txtDatum = New System.Windows.Forms.TextBox()
        Me.lblArtikelgruppe = New System.Windows.Forms.Label()
        Me.BindingSourceArtiGruppe = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceArtikelgruppe = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BindingSourceGetCounter = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSArti = New System.Windows.Forms.BindingSource(Me.components)
        Me.boxKontoangaben = New System.Windows.Forms.GroupBox()
        Me.txtBelegart = New System.Windows.Forms.TextBox()
        Me.txtKonto = New System.Windows.Forms.TextBox()
        Me.ComboBoxKonto = New System.Windows.Forms.ComboBox()
        Me.BSKonten = New System.Windows.Forms.BindingSource(Me.components)
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSPrint = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSGruppen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSArtikelEinstellung = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSFilling = New System.Windows.Forms.ToolStripButton()
        Me.TSLager = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSFirst = New System.Windows.Forms.ToolStripButton()
        Me.TSBack = New System.Windows.Forms.ToolStripButton()
        Me.TSNext = New System.Windows.Forms.ToolStripButton()
        Me.TSLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        CType(Me.DGVArtikel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceArtikel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceLager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxLager.SuspendLayout()
        CType(Me.DGVLager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxLagerBuchung.SuspendLayout()
        Me.BoxArtikelnummer.SuspendLayout()
        Me.BoxArtikel.SuspendLayout()
        CType(Me.BindingSourceArtiGruppe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceArtikelgruppe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.BindingSourceGetCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSArti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.boxKontoangaben.SuspendLayout()
        CType(Me.BSKonten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        'DGVArtikel
        Me.DGVArtikel.AllowUserToAddRows = False
        Me.DGVArtikel.AllowUserToDeleteRows = False
        Me.DGVArtikel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DGVArtikel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVArtikel.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVArtikel.Location = New System.Drawing.Point(0, 97)
        Me.DGVArtikel.Name = "DGVArtikel"
        Me.DGVArtikel.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVArtikel.Size = New System.Drawing.Size(1004, 196)
        Me.DGVArtikel.TabIndex = 3
        'BoxLager
        Me.BoxLager.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BoxLager.Controls.Add(Me.chkkassenbuchung)
        Me.BoxLager.Controls.Add(Me.DGVLager)
        Me.BoxLager.Controls.Add(Me.txtLagermenge)
        Me.BoxLager.Controls.Add(Me.lblLagermenge)
        Me.BoxLager.Controls.Add(Me.lblSummeZu)
        Me.BoxLager.Controls.Add(Me.lblSummeAb)
        Me.BoxLager.Controls.Add(Me.BoxLagerBuchung)
        Me.BoxLager.Controls.Add(Me.lblLagerbewegung)
        Me.BoxLager.Location = New System.Drawing.Point(400, 299)
        Me.BoxLager.Name = "BoxLager"
        Me.BoxLager.Size = New System.Drawing.Size(610, 410)
        Me.BoxLager.TabIndex = 186
        Me.BoxLager.TabStop = False
        'chkkassenbuchung
        Me.chkkassenbuchung.AutoSize = True
        Me.chkkassenbuchung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkkassenbuchung.Location = New System.Drawing.Point(6, 269)
        Me.chkkassenbuchung.Name = "chkkassenbuchung"
        Me.chkkassenbuchung.Size = New System.Drawing.Size(218, 17)
        Me.chkkassenbuchung.TabIndex = 219
        Me.chkkassenbuchung.Text = "Abgänge in der Kasse buchen"
        Me.chkkassenbuchung.UseVisualStyleBackColor = True
        'DGVLager
        Me.DGVLager.AllowUserToDeleteRows = False
        Me.DGVLager.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVLager.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLager.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVLager.Location = New System.Drawing.Point(6, 33)
        Me.DGVLager.Name = "DGVLager"
        Me.DGVLager.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVLager.Size = New System.Drawing.Size(594, 230)
        Me.DGVLager.TabIndex = 217
        'txtLagermenge
        Me.txtLagermenge.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLagermenge.Location = New System.Drawing.Point(524, 10)
        Me.txtLagermenge.Name = "txtLagermenge"
        Me.txtLagermenge.Size = New System.Drawing.Size(76, 22)
        Me.txtLagermenge.TabIndex = 215
        Me.txtLagermenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblLagermenge
        Me.lblLagermenge.AutoSize = True
        Me.lblLagermenge.Location = New System.Drawing.Point(348, 17)
        Me.lblLagermenge.Name = "lblLagermenge"
        Me.lblLagermenge.Size = New System.Drawing.Size(78, 13)
        Me.lblLagermenge.TabIndex = 216
        Me.lblLagermenge.Text = "Lagermenge"
        'lblSummeZu
        Me.lblSummeZu.AutoSize = True
        Me.lblSummeZu.BackColor = System.Drawing.Color.GreenYellow
        Me.lblSummeZu.Location = New System.Drawing.Point(267, 269)
        Me.lblSummeZu.Name = "lblSummeZu"
        Me.lblSummeZu.Size = New System.Drawing.Size(63, 13)
        Me.lblSummeZu.TabIndex = 214
        Me.lblSummeZu.Text = "Menge Zu"
        'lblSummeAb
        Me.lblSummeAb.AutoSize = True
        Me.lblSummeAb.BackColor = System.Drawing.Color.Gold
        Me.lblSummeAb.Location = New System.Drawing.Point(466, 269)
        Me.lblSummeAb.Name = "lblSummeAb"
        Me.lblSummeAb.Size = New System.Drawing.Size(63, 13)
        Me.lblSummeAb.TabIndex = 213
        Me.lblSummeAb.Text = "Menge Ab"
        'BoxLagerBuchung
        Me.BoxLagerBuchung.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BoxLagerBuchung.Controls.Add(Me.btnLöschen)
        Me.BoxLagerBuchung.Controls.Add(Me.btnSave)
        Me.BoxLagerBuchung.Controls.Add(Me.btnAb)
        Me.BoxLagerBuchung.Controls.Add(Me.btnZu)
        Me.BoxLagerBuchung.Controls.Add(Me.lblLagerText)
        Me.BoxLagerBuchung.Controls.Add(Me.txtLagerText)
        Me.BoxLagerBuchung.Controls.Add(Me.lblMengeAb)
        Me.BoxLagerBuchung.Controls.Add(Me.txtLagerMengeAbgang)
        Me.BoxLagerBuchung.Controls.Add(Me.lblMengeZu)
        Me.BoxLagerBuchung.Controls.Add(Me.txtLagerMengeZugang)
        Me.BoxLagerBuchung.Controls.Add(Me.lblLagerDatum)
        Me.BoxLagerBuchung.Controls.Add(Me.txtLagerDatum)
        Me.BoxLagerBuchung.Location = New System.Drawing.Point(6, 285)
        Me.BoxLagerBuchung.Name = "BoxLagerBuchung"
        Me.BoxLagerBuchung.Size = New System.Drawing.Size(600, 121)
        Me.BoxLagerBuchung.TabIndex = 203
        Me.BoxLagerBuchung.TabStop = False
        'btnLöschen
        Me.btnLöschen.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLöschen.Image = CType(resources.GetObject("btnLöschen.Image"), System.Drawing.Image)
        Me.btnLöschen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLöschen.Location = New System.Drawing.Point(465, 40)
        Me.btnLöschen.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnLöschen.Name = "btnLöschen"
        Me.btnLöschen.Size = New System.Drawing.Size(90, 43)
        Me.btnLöschen.TabIndex = 217
        Me.btnLöschen.Text = "löschen"
        Me.btnLöschen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLöschen.UseVisualStyleBackColor = True
        'btnSave
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.Location = New System.Drawing.Point(365, 40)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 43)
        Me.btnSave.TabIndex = 216
        Me.btnSave.Text = "buchen"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.UseVisualStyleBackColor = True
        'btnAb
        Me.btnAb.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAb.Image = CType(resources.GetObject("btnAb.Image"), System.Drawing.Image)
        Me.btnAb.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAb.Location = New System.Drawing.Point(288, 40)
        Me.btnAb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnAb.Name = "btnAb"
        Me.btnAb.Size = New System.Drawing.Size(67, 43)
        Me.btnAb.TabIndex = 214
        Me.btnAb.Text = "-"
        Me.btnAb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAb.UseVisualStyleBackColor = True
        'btnZu
        Me.btnZu.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZu.Image = CType(resources.GetObject("btnZu.Image"), System.Drawing.Image)
        Me.btnZu.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZu.Location = New System.Drawing.Point(213, 40)
        Me.btnZu.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnZu.Name = "btnZu"
        Me.btnZu.Size = New System.Drawing.Size(67, 43)
        Me.btnZu.TabIndex = 213
        Me.btnZu.Text = "+"
        Me.btnZu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZu.UseVisualStyleBackColor = True
        'lblLagerText
        Me.lblLagerText.AutoSize = True
        Me.lblLagerText.Location = New System.Drawing.Point(6, 68)
        Me.lblLagerText.Name = "lblLagerText"
        Me.lblLagerText.Size = New System.Drawing.Size(32, 13)
        Me.lblLagerText.TabIndex = 212
        Me.lblLagerText.Text = "Text"
        'txtLagerText
        Me.txtLagerText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLagerText.Location = New System.Drawing.Point(9, 90)
        Me.txtLagerText.Name = "txtLagerText"
        Me.txtLagerText.Size = New System.Drawing.Size(575, 23)
        Me.txtLagerText.TabIndex = 211
        'lblMengeAb
        Me.lblMengeAb.AutoSize = True
        Me.lblMengeAb.Location = New System.Drawing.Point(342, 24)
        Me.lblMengeAb.Name = "lblMengeAb"
        Me.lblMengeAb.Size = New System.Drawing.Size(63, 13)
        Me.lblMengeAb.TabIndex = 210
        Me.lblMengeAb.Text = "Menge Ab"
        'txtLagerMengeAbgang
        Me.txtLagerMengeAbgang.BackColor = System.Drawing.Color.Gold
        Me.txtLagerMengeAbgang.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLagerMengeAbgang.Location = New System.Drawing.Point(465, 13)
        Me.txtLagerMengeAbgang.Name = "txtLagerMengeAbgang"
        Me.txtLagerMengeAbgang.Size = New System.Drawing.Size(58, 23)
        Me.txtLagerMengeAbgang.TabIndex = 209
        Me.txtLagerMengeAbgang.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblMengeZu
        Me.lblMengeZu.AutoSize = True
        Me.lblMengeZu.Location = New System.Drawing.Point(142, 24)
        Me.lblMengeZu.Name = "lblMengeZu"
        Me.lblMengeZu.Size = New System.Drawing.Size(63, 13)
        Me.lblMengeZu.TabIndex = 208
        Me.lblMengeZu.Text = "Menge Zu"
        'txtLagerMengeZugang
        Me.txtLagerMengeZugang.BackColor = System.Drawing.Color.GreenYellow
        Me.txtLagerMengeZugang.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLagerMengeZugang.Location = New System.Drawing.Point(266, 13)
        Me.txtLagerMengeZugang.Name = "txtLagerMengeZugang"
        Me.txtLagerMengeZugang.Size = New System.Drawing.Size(58, 23)
        Me.txtLagerMengeZugang.TabIndex = 207
        Me.txtLagerMengeZugang.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblLagerDatum
        Me.lblLagerDatum.AutoSize = True
        Me.lblLagerDatum.Location = New System.Drawing.Point(6, 24)
        Me.lblLagerDatum.Name = "lblLagerDatum"
        Me.lblLagerDatum.Size = New System.Drawing.Size(45, 13)
        Me.lblLagerDatum.TabIndex = 206
        Me.lblLagerDatum.Text = "Datum"
        'txtLagerDatum
        Me.txtLagerDatum.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLagerDatum.Location = New System.Drawing.Point(9, 40)
        Me.txtLagerDatum.Name = "txtLagerDatum"
        Me.txtLagerDatum.Size = New System.Drawing.Size(115, 23)
        Me.txtLagerDatum.TabIndex = 205
        'lblLagerbewegung
        Me.lblLagerbewegung.AutoSize = True
        Me.lblLagerbewegung.Location = New System.Drawing.Point(6, 17)
        Me.lblLagerbewegung.Name = "lblLagerbewegung"
        Me.lblLagerbewegung.Size = New System.Drawing.Size(222, 13)
        Me.lblLagerbewegung.TabIndex = 201
        Me.lblLagerbewegung.Text = "Lagerbewegungen zum obigen Artikel"
        'BoxArtikelnummer
        Me.BoxArtikelnummer.Controls.Add(Me.btnSaveArtikelnummer)
        Me.BoxArtikelnummer.Controls.Add(Me.txtNeueArtikelnummer)
        Me.BoxArtikelnummer.Location = New System.Drawing.Point(429, 299)
        Me.BoxArtikelnummer.Name = "BoxArtikelnummer"
        Me.BoxArtikelnummer.Size = New System.Drawing.Size(257, 115)
        Me.BoxArtikelnummer.TabIndex = 247
        Me.BoxArtikelnummer.TabStop = False
        Me.BoxArtikelnummer.Text = "Artikelnummer setzen"
        'btnSaveArtikelnummer
        Me.btnSaveArtikelnummer.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveArtikelnummer.Image = CType(resources.GetObject("btnSaveArtikelnummer.Image"), System.Drawing.Image)
        Me.btnSaveArtikelnummer.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveArtikelnummer.Location = New System.Drawing.Point(6, 51)
        Me.btnSaveArtikelnummer.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnSaveArtikelnummer.Name = "btnSaveArtikelnummer"
        Me.btnSaveArtikelnummer.Size = New System.Drawing.Size(193, 57)
        Me.btnSaveArtikelnummer.TabIndex = 249
        Me.btnSaveArtikelnummer.Text = "Speichern"
        Me.btnSaveArtikelnummer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveArtikelnummer.UseVisualStyleBackColor = True
        'txtNeueArtikelnummer
        Me.txtNeueArtikelnummer.Location = New System.Drawing.Point(6, 22)
        Me.txtNeueArtikelnummer.Name = "txtNeueArtikelnummer"
        Me.txtNeueArtikelnummer.Size = New System.Drawing.Size(193, 21)
        Me.txtNeueArtikelnummer.TabIndex = 247
        'BoxArtikel
        Me.BoxArtikel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BoxArtikel.Controls.Add(Me.btnchangeartikelnummer)
        Me.BoxArtikel.Controls.Add(Me.chkfluessig)
        Me.BoxArtikel.Controls.Add(Me.chkfest)
        Me.BoxArtikel.Controls.Add(Me.btn)
        Me.BoxArtikel.Controls.Add(Me.txtArtikelgruppeNr)
        Me.BoxArtikel.Controls.Add(Me.txtArtikelgruppe)
        Me.BoxArtikel.Controls.Add(Me.txtMengeJePreis)
        Me.BoxArtikel.Controls.Add(Me.txtMengeJeEh)
        Me.BoxArtikel.Controls.Add(Me.lblMengeJePreis)
        Me.BoxArtikel.Controls.Add(Me.lblMengeJeEh)
        Me.BoxArtikel.Controls.Add(Me.chkAutomatik)
        Me.BoxArtikel.Controls.Add(Me.txtVerkaufspreis)
        Me.BoxArtikel.Controls.Add(Me.lblVerkaufspreis)
        Me.BoxArtikel.Controls.Add(Me.txtHerstellkosten)
        Me.BoxArtikel.Controls.Add(Me.lblHerstellkosten)
        Me.BoxArtikel.Controls.Add(Me.txtEinkaufspreis)
        Me.BoxArtikel.Controls.Add(Me.lblEinkaufspreis)
        Me.BoxArtikel.Controls.Add(Me.txtPreiseinheit)
        Me.BoxArtikel.Controls.Add(Me.lblPreiseinheit)
        Me.BoxArtikel.Controls.Add(Me.txtMengeneinheit)
        Me.BoxArtikel.Controls.Add(Me.lblMengeneinheit)
        Me.BoxArtikel.Controls.Add(Me.txtArtikelbeschreibung)
        Me.BoxArtikel.Controls.Add(Me.lblArtikelbeschreibung)
        Me.BoxArtikel.Controls.Add(Me.txtArtikelbezeichnung2)
        Me.BoxArtikel.Controls.Add(Me.lblArtikelbezeichnung2)
        Me.BoxArtikel.Controls.Add(Me.txtArtikelbezeichnung1)
        Me.BoxArtikel.Controls.Add(Me.lblArtikelbezeichnung1)
        Me.BoxArtikel.Controls.Add(Me.lblArtikelnummer)
        Me.BoxArtikel.Controls.Add(Me.lblDatum)
        Me.BoxArtikel.Controls.Add(Me.txtArtikelnummer)
        Me.BoxArtikel.Controls.Add(Me.txtDatum)
        Me.BoxArtikel.Controls.Add(Me.lblArtikelgruppe)
        Me.BoxArtikel.Location = New System.Drawing.Point(3, 299)
        Me.BoxArtikel.Name = "BoxArtikel"
        Me.BoxArtikel.Size = New System.Drawing.Size(390, 330)
        Me.BoxArtikel.TabIndex = 187
        Me.BoxArtikel.TabStop = False
        'btnchangeartikelnummer
        Me.btnchangeartikelnummer.Image = CType(resources.GetObject("btnchangeartikelnummer.Image"), System.Drawing.Image)
        Me.btnchangeartikelnummer.Location = New System.Drawing.Point(261, 13)
        Me.btnchangeartikelnummer.Name = "btnchangeartikelnummer"
        Me.btnchangeartikelnummer.Size = New System.Drawing.Size(31, 31)
        Me.btnchangeartikelnummer.TabIndex = 221
        Me.btnchangeartikelnummer.UseVisualStyleBackColor = True
        'chkfluessig
        Me.chkfluessig.AutoSize = True
        Me.chkfluessig.Location = New System.Drawing.Point(219, 246)
        Me.chkfluessig.Name = "chkfluessig"
        Me.chkfluessig.Size = New System.Drawing.Size(64, 17)
        Me.chkfluessig.TabIndex = 219
        Me.chkfluessig.Text = "Flüssig"
        Me.chkfluessig.UseVisualStyleBackColor = True
        'chkfest
        Me.chkfest.AutoSize = True
        Me.chkfest.Location = New System.Drawing.Point(219, 218)
        Me.chkfest.Name = "chkfest"
        Me.chkfest.Size = New System.Drawing.Size(49, 17)
        Me.chkfest.TabIndex = 218
        Me.chkfest.Text = "Fest"
        Me.chkfest.UseVisualStyleBackColor = True
        'btn
        Me.btn.Location = New System.Drawing.Point(363, 46)
        Me.btn.Name = "btn"
        Me.btn.Size = New System.Drawing.Size(24, 22)
        Me.btn.TabIndex = 217
        Me.btn.Text = "?"
        Me.btn.UseVisualStyleBackColor = True
        'txtArtikelgruppeNr
        Me.txtArtikelgruppeNr.Enabled = False
        Me.txtArtikelgruppeNr.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelgruppeNr.Location = New System.Drawing.Point(347, 241)
        Me.txtArtikelgruppeNr.Name = "txtArtikelgruppeNr"
        Me.txtArtikelgruppeNr.Size = New System.Drawing.Size(27, 22)
        Me.txtArtikelgruppeNr.TabIndex = 216
        Me.txtArtikelgruppeNr.Visible = False
        'txtArtikelgruppe
        Me.txtArtikelgruppe.Enabled = False
        Me.txtArtikelgruppe.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelgruppe.Location = New System.Drawing.Point(140, 46)
        Me.txtArtikelgruppe.Name = "txtArtikelgruppe"
        Me.txtArtikelgruppe.Size = New System.Drawing.Size(115, 22)
        Me.txtArtikelgruppe.TabIndex = 1
        'txtMengeJePreis
        Me.txtMengeJePreis.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengeJePreis.Location = New System.Drawing.Point(311, 190)
        Me.txtMengeJePreis.Name = "txtMengeJePreis"
        Me.txtMengeJePreis.Size = New System.Drawing.Size(70, 22)
        Me.txtMengeJePreis.TabIndex = 12
        'txtMengeJeEh
        Me.txtMengeJeEh.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengeJeEh.Location = New System.Drawing.Point(311, 157)
        Me.txtMengeJeEh.Name = "txtMengeJeEh"
        Me.txtMengeJeEh.Size = New System.Drawing.Size(70, 22)
        Me.txtMengeJeEh.TabIndex = 11
        'lblMengeJePreis
        Me.lblMengeJePreis.AutoSize = True
        Me.lblMengeJePreis.Location = New System.Drawing.Point(216, 194)
        Me.lblMengeJePreis.Name = "lblMengeJePreis"
        Me.lblMengeJePreis.Size = New System.Drawing.Size(89, 13)
        Me.lblMengeJePreis.TabIndex = 211
        Me.lblMengeJePreis.Text = "Mengeneinheit"
        'lblMengeJeEh
        Me.lblMengeJeEh.AutoSize = True
        Me.lblMengeJeEh.Location = New System.Drawing.Point(216, 166)
        Me.lblMengeJeEh.Name = "lblMengeJeEh"
        Me.lblMengeJeEh.Size = New System.Drawing.Size(89, 13)
        Me.lblMengeJeEh.TabIndex = 210
        Me.lblMengeJeEh.Text = "Mengeneinheit"
        'chkAutomatik
        Me.chkAutomatik.AutoSize = True
        Me.chkAutomatik.Location = New System.Drawing.Point(261, 49)
        Me.chkAutomatik.Name = "chkAutomatik"
        Me.chkAutomatik.Size = New System.Drawing.Size(96, 17)
        Me.chkAutomatik.TabIndex = 209
        Me.chkAutomatik.Text = "Automatisch"
        Me.chkAutomatik.UseVisualStyleBackColor = True
        'txtVerkaufspreis
        Me.txtVerkaufspreis.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVerkaufspreis.Location = New System.Drawing.Point(140, 269)
        Me.txtVerkaufspreis.Name = "txtVerkaufspreis"
        Me.txtVerkaufspreis.Size = New System.Drawing.Size(70, 22)
        Me.txtVerkaufspreis.TabIndex = 9
        Me.txtVerkaufspreis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblVerkaufspreis
        Me.lblVerkaufspreis.AutoSize = True
        Me.lblVerkaufspreis.Location = New System.Drawing.Point(10, 278)
        Me.lblVerkaufspreis.Name = "lblVerkaufspreis"
        Me.lblVerkaufspreis.Size = New System.Drawing.Size(86, 13)
        Me.lblVerkaufspreis.TabIndex = 207
        Me.lblVerkaufspreis.Text = "Verkaufspreis"
        'txtHerstellkosten
        Me.txtHerstellkosten.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHerstellkosten.Location = New System.Drawing.Point(140, 213)
        Me.txtHerstellkosten.Name = "txtHerstellkosten"
        Me.txtHerstellkosten.Size = New System.Drawing.Size(70, 22)
        Me.txtHerstellkosten.TabIndex = 7
        Me.txtHerstellkosten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblHerstellkosten
        Me.lblHerstellkosten.AutoSize = True
        Me.lblHerstellkosten.Location = New System.Drawing.Point(10, 222)
        Me.lblHerstellkosten.Name = "lblHerstellkosten"
        Me.lblHerstellkosten.Size = New System.Drawing.Size(88, 13)
        Me.lblHerstellkosten.TabIndex = 205
        Me.lblHerstellkosten.Text = "Herstellkosten"
        'txtEinkaufspreis
        Me.txtEinkaufspreis.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEinkaufspreis.Location = New System.Drawing.Point(140, 241)
        Me.txtEinkaufspreis.Name = "txtEinkaufspreis"
        Me.txtEinkaufspreis.Size = New System.Drawing.Size(70, 22)
        Me.txtEinkaufspreis.TabIndex = 8
        Me.txtEinkaufspreis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEinkaufspreis
        Me.lblEinkaufspreis.AutoSize = True
        Me.lblEinkaufspreis.Location = New System.Drawing.Point(10, 250)
        Me.lblEinkaufspreis.Name = "lblEinkaufspreis"
        Me.lblEinkaufspreis.Size = New System.Drawing.Size(83, 13)
        Me.lblEinkaufspreis.TabIndex = 203
        Me.lblEinkaufspreis.Text = "Einkaufspreis"
        'txtPreiseinheit
        Me.txtPreiseinheit.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreiseinheit.Location = New System.Drawing.Point(140, 185)
        Me.txtPreiseinheit.Name = "txtPreiseinheit"
        Me.txtPreiseinheit.Size = New System.Drawing.Size(70, 22)
        Me.txtPreiseinheit.TabIndex = 6
        'lblPreiseinheit
        Me.lblPreiseinheit.AutoSize = True
        Me.lblPreiseinheit.Location = New System.Drawing.Point(10, 194)
        Me.lblPreiseinheit.Name = "lblPreiseinheit"
        Me.lblPreiseinheit.Size = New System.Drawing.Size(73, 13)
        Me.lblPreiseinheit.TabIndex = 201
        Me.lblPreiseinheit.Text = "Preiseinheit"
        'txtMengeneinheit
        Me.txtMengeneinheit.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengeneinheit.Location = New System.Drawing.Point(140, 157)
        Me.txtMengeneinheit.Name = "txtMengeneinheit"
        Me.txtMengeneinheit.Size = New System.Drawing.Size(70, 22)
        Me.txtMengeneinheit.TabIndex = 5
        'lblMengeneinheit
        Me.lblMengeneinheit.AutoSize = True
        Me.lblMengeneinheit.Location = New System.Drawing.Point(10, 166)
        Me.lblMengeneinheit.Name = "lblMengeneinheit"
        Me.lblMengeneinheit.Size = New System.Drawing.Size(89, 13)
        Me.lblMengeneinheit.TabIndex = 199
        Me.lblMengeneinheit.Text = "Mengeneinheit"
        'txtArtikelbeschreibung
        Me.txtArtikelbeschreibung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelbeschreibung.Location = New System.Drawing.Point(140, 129)
        Me.txtArtikelbeschreibung.Name = "txtArtikelbeschreibung"
        Me.txtArtikelbeschreibung.Size = New System.Drawing.Size(244, 22)
        Me.txtArtikelbeschreibung.TabIndex = 4
        'lblArtikelbeschreibung
        Me.lblArtikelbeschreibung.AutoSize = True
        Me.lblArtikelbeschreibung.Location = New System.Drawing.Point(10, 138)
        Me.lblArtikelbeschreibung.Name = "lblArtikelbeschreibung"
        Me.lblArtikelbeschreibung.Size = New System.Drawing.Size(120, 13)
        Me.lblArtikelbeschreibung.TabIndex = 197
        Me.lblArtikelbeschreibung.Text = "Artikelbeschreibung"
        'txtArtikelbezeichnung2
        Me.txtArtikelbezeichnung2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelbezeichnung2.Location = New System.Drawing.Point(140, 101)
        Me.txtArtikelbezeichnung2.Name = "txtArtikelbezeichnung2"
        Me.txtArtikelbezeichnung2.Size = New System.Drawing.Size(244, 22)
        Me.txtArtikelbezeichnung2.TabIndex = 3
        'lblArtikelbezeichnung2
        Me.lblArtikelbezeichnung2.AutoSize = True
        Me.lblArtikelbezeichnung2.Location = New System.Drawing.Point(10, 110)
        Me.lblArtikelbezeichnung2.Name = "lblArtikelbezeichnung2"
        Me.lblArtikelbezeichnung2.Size = New System.Drawing.Size(122, 13)
        Me.lblArtikelbezeichnung2.TabIndex = 195
        Me.lblArtikelbezeichnung2.Text = "Artikelbezeichnung2"
        'txtArtikelbezeichnung1
        Me.txtArtikelbezeichnung1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelbezeichnung1.Location = New System.Drawing.Point(140, 73)
        Me.txtArtikelbezeichnung1.Name = "txtArtikelbezeichnung1"
        Me.txtArtikelbezeichnung1.Size = New System.Drawing.Size(244, 22)
        Me.txtArtikelbezeichnung1.TabIndex = 2
        'lblArtikelbezeichnung1
        Me.lblArtikelbezeichnung1.AutoSize = True
        Me.lblArtikelbezeichnung1.Location = New System.Drawing.Point(10, 82)
        Me.lblArtikelbezeichnung1.Name = "lblArtikelbezeichnung1"
        Me.lblArtikelbezeichnung1.Size = New System.Drawing.Size(122, 13)
        Me.lblArtikelbezeichnung1.TabIndex = 193
        Me.lblArtikelbezeichnung1.Text = "Artikelbezeichnung1"
        'lblArtikelnummer
        Me.lblArtikelnummer.AutoSize = True
        Me.lblArtikelnummer.Location = New System.Drawing.Point(10, 26)
        Me.lblArtikelnummer.Name = "lblArtikelnummer"
        Me.lblArtikelnummer.Size = New System.Drawing.Size(92, 13)
        Me.lblArtikelnummer.TabIndex = 191
        Me.lblArtikelnummer.Text = "Artikelnummer"
        'lblDatum
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(10, 303)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(45, 13)
        Me.lblDatum.TabIndex = 189
        Me.lblDatum.Text = "Datum"
        'txtArtikelnummer
        Me.txtArtikelnummer.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelnummer.Location = New System.Drawing.Point(140, 17)
        Me.txtArtikelnummer.Name = "txtArtikelnummer"
        Me.txtArtikelnummer.Size = New System.Drawing.Size(115, 22)
        Me.txtArtikelnummer.TabIndex = 0
        'txtDatum
        Me.txtDatum.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatum.Location = New System.Drawing.Point(140, 297)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(115, 22)
        Me.txtDatum.TabIndex = 10
        'lblArtikelgruppe
        Me.lblArtikelgruppe.AutoSize = True
        Me.lblArtikelgruppe.Location = New System.Drawing.Point(10, 54)
        Me.lblArtikelgruppe.Name = "lblArtikelgruppe"
        Me.lblArtikelgruppe.Size = New System.Drawing.Size(84, 13)
        Me.lblArtikelgruppe.TabIndex = 190
        Me.lblArtikelgruppe.Text = "Artikelgruppe"
        'TabControl1
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.ItemSize = New System.Drawing.Size(100, 25)
        Me.TabControl1.Location = New System.Drawing.Point(0, 60)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1004, 31)
        Me.TabControl1.TabIndex = 189
        'TabPage1
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(996, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        'PrintDialog1
        Me.PrintDialog1.UseEXDialog = True
        'PrintPreviewDialog1
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        'StatusStrip1
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 712)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1016, 22)
        Me.StatusStrip1.TabIndex = 216
        Me.StatusStrip1.Text = "StatusStrip1"
        'ToolStripStatusLabel1
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        'ToolTip1
        Me.ToolTip1.AutomaticDelay = 800
        Me.ToolTip1.AutoPopDelay = 8000
        Me.ToolTip1.InitialDelay = 800
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 10
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Hinweis"
        'boxKontoangaben
        Me.boxKontoangaben.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.boxKontoangaben.Controls.Add(Me.txtBelegart)
        Me.boxKontoangaben.Controls.Add(Me.txtKonto)
        Me.boxKontoangaben.Controls.Add(Me.ComboBoxKonto)
        Me.boxKontoangaben.Location = New System.Drawing.Point(3, 637)
        Me.boxKontoangaben.Name = "boxKontoangaben"
        Me.boxKontoangaben.Size = New System.Drawing.Size(390, 68)
        Me.boxKontoangaben.TabIndex = 248
        Me.boxKontoangaben.TabStop = False
        Me.boxKontoangaben.Text = "Kontoangaben"
        Me.boxKontoangaben.Visible = False
        'txtBelegart
        Me.txtBelegart.Enabled = False
        Me.txtBelegart.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBelegart.Location = New System.Drawing.Point(272, 40)
        Me.txtBelegart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBelegart.Name = "txtBelegart"
        Me.txtBelegart.Size = New System.Drawing.Size(37, 23)
        Me.txtBelegart.TabIndex = 5
        Me.txtBelegart.Visible = False
        'txtKonto
        Me.txtKonto.Enabled = False
        Me.txtKonto.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKonto.Location = New System.Drawing.Point(272, 15)
        Me.txtKonto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKonto.MaxLength = 3
        Me.txtKonto.Name = "txtKonto"
        Me.txtKonto.Size = New System.Drawing.Size(115, 23)
        Me.txtKonto.TabIndex = 4
        'ComboBoxKonto
        Me.ComboBoxKonto.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxKonto.FormattingEnabled = True
        Me.ComboBoxKonto.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxKonto.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBoxKonto.MaxLength = 25
        Me.ComboBoxKonto.Name = "ComboBoxKonto"
        Me.ComboBoxKonto.Size = New System.Drawing.Size(245, 24)
        Me.ComboBoxKonto.TabIndex = 3
        'TStrip1
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator6, Me.TSPrint, Me.ToolStripSeparator1, Me.TSGruppen, Me.ToolStripSeparator8, Me.TSArtikelEinstellung, Me.ToolStripSeparator7, Me.TSFilling, Me.TSLager, Me.ToolStripSeparator5, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1016, 52)
        Me.TStrip1.TabIndex = 249
        Me.TStrip1.Text = "TS"
        'TSNeu
        Me.TSNeu.Image = CType(resources.GetObject("TSNeu.Image"), System.Drawing.Image)
        Me.TSNeu.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSNeu.Name = "TSNeu"
        Me.TSNeu.Size = New System.Drawing.Size(36, 49)
        Me.TSNeu.Text = "Neu"
        Me.TSNeu.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSNeu.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSNeu.ToolTipText = "Neu"
        'TSSave
        Me.TSSave.Image = CType(resources.GetObject("TSSave.Image"), System.Drawing.Image)
        Me.TSSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSSave.Name = "TSSave"
        Me.TSSave.Size = New System.Drawing.Size(36, 49)
        Me.TSSave.Text = "Save"
        Me.TSSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'TSCancel
        Me.TSCancel.Image = CType(resources.GetObject("TSCancel.Image"), System.Drawing.Image)
        Me.TSCancel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSCancel.Name = "TSCancel"
        Me.TSCancel.Size = New System.Drawing.Size(45, 49)
        Me.TSCancel.Text = "Cancel"
        Me.TSCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'ToolStripSeparator6
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
        'TSPrint
        Me.TSPrint.Image = CType(resources.GetObject("TSPrint.Image"), System.Drawing.Image)
        Me.TSPrint.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSPrint.Name = "TSPrint"
        Me.TSPrint.Size = New System.Drawing.Size(36, 49)
        Me.TSPrint.Text = "Print"
        Me.TSPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSPrint.ToolTipText = "Hilfe"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        'TSGruppen
        Me.TSGruppen.Image = CType(resources.GetObject("TSGruppen.Image"), System.Drawing.Image)
        Me.TSGruppen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSGruppen.Name = "TSGruppen"
        Me.TSGruppen.Size = New System.Drawing.Size(57, 49)
        Me.TSGruppen.Text = "Gruppen"
        Me.TSGruppen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'ToolStripSeparator8
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 52)
        'TSArtikelEinstellung
        Me.TSArtikelEinstellung.Image = CType(resources.GetObject("TSArtikelEinstellung.Image"), System.Drawing.Image)
        Me.TSArtikelEinstellung.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSArtikelEinstellung.Name = "TSArtikelEinstellung"
        Me.TSArtikelEinstellung.Size = New System.Drawing.Size(55, 49)
        Me.TSArtikelEinstellung.Text = "Vorgabe"
        Me.TSArtikelEinstellung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'ToolStripSeparator7
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 52)
        'TSFilling
        Me.TSFilling.Image = CType(resources.GetObject("TSFilling.Image"), System.Drawing.Image)
        Me.TSFilling.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSFilling.Name = "TSFilling"
        Me.TSFilling.Size = New System.Drawing.Size(63, 49)
        Me.TSFilling.Text = "Abfüllung"
        Me.TSFilling.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'TSLager
        Me.TSLager.Image = CType(resources.GetObject("TSLager.Image"), System.Drawing.Image)
        Me.TSLager.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSLager.Name = "TSLager"
        Me.TSLager.Size = New System.Drawing.Size(39, 49)
        Me.TSLager.Text = "Lager"
        Me.TSLager.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
        'TSFirst
        Me.TSFirst.Image = CType(resources.GetObject("TSFirst.Image"), System.Drawing.Image)
        Me.TSFirst.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSFirst.Name = "TSFirst"
        Me.TSFirst.Size = New System.Drawing.Size(36, 49)
        Me.TSFirst.Text = "First"
        Me.TSFirst.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSFirst.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSFirst.ToolTipText = "First"
        'TSBack
        Me.TSBack.Image = CType(resources.GetObject("TSBack.Image"), System.Drawing.Image)
        Me.TSBack.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBack.Name = "TSBack"
        Me.TSBack.Size = New System.Drawing.Size(36, 49)
        Me.TSBack.Text = "Back"
        Me.TSBack.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSBack.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSBack.ToolTipText = "Back"
        'TSNext
        Me.TSNext.Image = CType(resources.GetObject("TSNext.Image"), System.Drawing.Image)
        Me.TSNext.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSNext.Name = "TSNext"
        Me.TSNext.Size = New System.Drawing.Size(36, 49)
        Me.TSNext.Text = "Next"
        Me.TSNext.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSNext.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'TSLast
        Me.TSLast.Image = CType(resources.GetObject("TSLast.Image"), System.Drawing.Image)
        Me.TSLast.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSLast.Name = "TSLast"
        Me.TSLast.Size = New System.Drawing.Size(36, 49)
        Me.TSLast.Text = "Last"
        Me.TSLast.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSLast.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
        'TSHelp
        Me.TSHelp.Image = CType(resources.GetObject("TSHelp.Image"), System.Drawing.Image)
        Me.TSHelp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSHelp.Name = "TSHelp"
        Me.TSHelp.Size = New System.Drawing.Size(36, 49)
        Me.TSHelp.Text = "Help"
        Me.TSHelp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSHelp.ToolTipText = "Hilfe"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        'TSExit
        Me.TSExit.Image = CType(resources.GetObject("TSExit.Image"), System.Drawing.Image)
        Me.TSExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSExit.Name = "TSExit"
        Me.TSExit.Size = New System.Drawing.Size(36, 49)
        Me.TSExit.Text = "Exit"
        Me.TSExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSExit.ToolTipText = "Beenden"
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
        'frmArtikel
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.BoxArtikelnummer)
        Me.Controls.Add(Me.boxKontoangaben)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BoxArtikel)
        Me.Controls.Add(Me.BoxLager)
        Me.Controls.Add(Me.DGVArtikel)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmArtikel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Artikel verwalten"
        CType(Me.DGVArtikel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceArtikel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceLager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxLager.ResumeLayout(False)
        Me.BoxLager.PerformLayout()
        CType(Me.DGVLager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxLagerBuchung.ResumeLayout(False)
        Me.BoxLagerBuchung.PerformLayout()
        Me.BoxArtikelnummer.ResumeLayout(False)
        Me.BoxArtikelnummer.PerformLayout()
        Me.BoxArtikel.ResumeLayout(False)
        Me.BoxArtikel.PerformLayout()
        CType(Me.BindingSourceArtiGruppe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceArtikelgruppe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.BindingSourceGetCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSArti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.boxKontoangaben.ResumeLayout(False)
        Me.boxKontoangaben.PerformLayout()
        CType(Me.BSKonten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
