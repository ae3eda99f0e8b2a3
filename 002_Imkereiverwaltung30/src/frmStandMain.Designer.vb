Partial Class frmStandMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStandMain))
        Me.DGVStand = New System.Windows.Forms.DataGridView
        Me.GroupBoxStand = New System.Windows.Forms.GroupBox
        Me.txtInspektor = New System.Windows.Forms.ComboBox
        Me.lblInspektor = New System.Windows.Forms.Label
        Me.btnAmtsmeldung = New System.Windows.Forms.Button
        Me.chkAnfPKW = New System.Windows.Forms.CheckBox
        Me.btnPflanzen = New System.Windows.Forms.Button
        Me.btnQualität = New System.Windows.Forms.Button
        Me.txtVeterinär = New System.Windows.Forms.ComboBox
        Me.txtPlz = New System.Windows.Forms.TextBox
        Me.txtDatum = New System.Windows.Forms.TextBox
        Me.txtEntfernung = New System.Windows.Forms.TextBox
        Me.lblVetID = New System.Windows.Forms.Label
        Me.lblDatum = New System.Windows.Forms.Label
        Me.lblEntfernung = New System.Windows.Forms.Label
        Me.txtTracht = New System.Windows.Forms.TextBox
        Me.txtPflanzenID = New System.Windows.Forms.TextBox
        Me.lblTracht = New System.Windows.Forms.Label
        Me.lblBeschreibung = New System.Windows.Forms.Label
        Me.txtBeschreibung = New System.Windows.Forms.TextBox
        Me.txtBemerkungStand = New System.Windows.Forms.TextBox
        Me.lblBemerkungStand = New System.Windows.Forms.Label
        Me.lblOrt = New System.Windows.Forms.Label
        Me.txtOrt = New System.Windows.Forms.TextBox
        Me.lblPlz = New System.Windows.Forms.Label
        Me.lblStrasse = New System.Windows.Forms.Label
        Me.txtStrasse = New System.Windows.Forms.TextBox
        Me.txtAdresse2 = New System.Windows.Forms.TextBox
        Me.lblAdresse2 = New System.Windows.Forms.Label
        Me.lblAdresse1 = New System.Windows.Forms.Label
        Me.txtAdresse1 = New System.Windows.Forms.TextBox
        Me.txtVETIDHelp = New System.Windows.Forms.TextBox
        Me.txtVetID = New System.Windows.Forms.TextBox
        Me.lblBildpfad = New System.Windows.Forms.Label
        Me.txtBildpfad = New System.Windows.Forms.TextBox
        Me.GroupBoxStandQualität = New System.Windows.Forms.GroupBox
        Me.lblVerpaechter = New System.Windows.Forms.Label
        Me.btnAdressen = New System.Windows.Forms.Button
        Me.btnMaps = New System.Windows.Forms.Button
        Me.lblKosten1 = New System.Windows.Forms.TextBox
        Me.lblKosten2 = New System.Windows.Forms.TextBox
        Me.lblFahrtkosten = New System.Windows.Forms.Label
        Me.lblArbeitskosten = New System.Windows.Forms.Label
        Me.txtNummer = New System.Windows.Forms.TextBox
        Me.lblNummer = New System.Windows.Forms.Label
        Me.btnWichtung = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.txtQ9 = New System.Windows.Forms.NumericUpDown
        Me.txtQ8 = New System.Windows.Forms.NumericUpDown
        Me.chkBiog = New System.Windows.Forms.CheckBox
        Me.chkWander = New System.Windows.Forms.CheckBox
        Me.txtQ7 = New System.Windows.Forms.NumericUpDown
        Me.txtQ6 = New System.Windows.Forms.NumericUpDown
        Me.txtQ5 = New System.Windows.Forms.NumericUpDown
        Me.txtQ4 = New System.Windows.Forms.NumericUpDown
        Me.txtQ3 = New System.Windows.Forms.NumericUpDown
        Me.txtQ2 = New System.Windows.Forms.NumericUpDown
        Me.txtQ1 = New System.Windows.Forms.NumericUpDown
        Me.txtQ10 = New System.Windows.Forms.TextBox
        Me.PicQBaum = New System.Windows.Forms.PictureBox
        Me.PicQBlumen = New System.Windows.Forms.PictureBox
        Me.PicQPollen = New System.Windows.Forms.PictureBox
        Me.PicQNektar = New System.Windows.Forms.PictureBox
        Me.PicQPrämie = New System.Windows.Forms.PictureBox
        Me.PicQVölker = New System.Windows.Forms.PictureBox
        Me.PicQWasser = New System.Windows.Forms.PictureBox
        Me.PicQGelände = New System.Windows.Forms.PictureBox
        Me.lblKurzbez = New System.Windows.Forms.Label
        Me.txtKurzbez = New System.Windows.Forms.TextBox
        Me.chkBelegstelle = New System.Windows.Forms.CheckBox
        Me.PicQAnfahrt = New System.Windows.Forms.PictureBox
        Me.lblVölkerzahlMax = New System.Windows.Forms.Label
        Me.lblPrämie_je_Volk = New System.Windows.Forms.Label
        Me.lblNektarversorgung = New System.Windows.Forms.Label
        Me.lblPollenversorgung = New System.Windows.Forms.Label
        Me.lblBlumenbestand = New System.Windows.Forms.Label
        Me.lblBaumbestand = New System.Windows.Forms.Label
        Me.PICQInsgesamt = New System.Windows.Forms.PictureBox
        Me.lblWasserentfernung = New System.Windows.Forms.Label
        Me.lblGelände = New System.Windows.Forms.Label
        Me.lblAnfahrt = New System.Windows.Forms.Label
        Me.txtAnfahrt = New System.Windows.Forms.TextBox
        Me.txtGelände = New System.Windows.Forms.TextBox
        Me.txtWasserentfernung = New System.Windows.Forms.TextBox
        Me.txtBaumbestand = New System.Windows.Forms.TextBox
        Me.txtBlumenbestand = New System.Windows.Forms.TextBox
        Me.txtPollenversorgung = New System.Windows.Forms.TextBox
        Me.txtNektarversorgung = New System.Windows.Forms.TextBox
        Me.txtPrämiejeVolk = New System.Windows.Forms.TextBox
        Me.txtVölkerzahlMax = New System.Windows.Forms.TextBox
        Me.Status = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtStandID = New System.Windows.Forms.TextBox
        Me.LbLID = New System.Windows.Forms.Label
        Me.txtHelpBeutenkennung = New System.Windows.Forms.TextBox
        Me.txtHelpVolkID = New System.Windows.Forms.TextBox
        Me.tbAusgabe = New System.Windows.Forms.RichTextBox
        Me.GroupStandPflanzen = New System.Windows.Forms.GroupBox
        Me.lblProzent = New System.Windows.Forms.Label
        Me.txtAnteil = New System.Windows.Forms.TextBox
        Me.txtPEntfernung = New System.Windows.Forms.TextBox
        Me.lblProzentAnteil = New System.Windows.Forms.Label
        Me.lblPEntfernung = New System.Windows.Forms.Label
        Me.btnNeu = New System.Windows.Forms.Button
        Me.ComboBoxPflanzen = New System.Windows.Forms.ComboBox
        Me.btnAb = New System.Windows.Forms.Button
        Me.btnZu = New System.Windows.Forms.Button
        Me.lblPPollen = New System.Windows.Forms.Label
        Me.DGVPflanzen = New System.Windows.Forms.DataGridView
        Me.txtPPollen = New System.Windows.Forms.TextBox
        Me.txtPNektar = New System.Windows.Forms.TextBox
        Me.lblPPflanze = New System.Windows.Forms.Label
        Me.lblPNektar = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtVetiMail = New System.Windows.Forms.TextBox
        Me.PrintDocument = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.txtZeichennummer = New System.Windows.Forms.TextBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSPrint = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.TSFahrzeug = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.TSVisual = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSErnte = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TSStandwechsel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.TSVoelker = New System.Windows.Forms.ToolStripButton
        Me.TSBestandsbuch = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.TSFirst = New System.Windows.Forms.ToolStripButton
        Me.TSBack = New System.Windows.Forms.ToolStripButton
        Me.TSNext = New System.Windows.Forms.ToolStripButton
        Me.TSLast = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.txtInspektorID = New System.Windows.Forms.TextBox
        Me.txtInspektorHelpID = New System.Windows.Forms.TextBox
        Me.PictureBoxKö = New System.Windows.Forms.PictureBox
        Me.PicQR = New System.Windows.Forms.PictureBox
        Me.btnBild = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.BSStand = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceVeterinär = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceVölker = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceDrucken = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceHonig = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStandPflanzen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSPflanzenSorten = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceAuftragsPosititionen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStandbesuch = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSHE = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSKoordinate = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSInspektor = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSPacht = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DGVStand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxStand.SuspendLayout()
        Me.GroupBoxStandQualität.SuspendLayout()
        CType(Me.txtQ9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQ8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQ7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQ6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQ5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQ4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQ3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQBaum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQBlumen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQPollen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQNektar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQPrämie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQVölker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQWasser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQGelände, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQAnfahrt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PICQInsgesamt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Status.SuspendLayout()
        Me.GroupStandPflanzen.SuspendLayout()
        CType(Me.DGVPflanzen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBoxKö, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceVeterinär, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceVölker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceDrucken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceHonig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStandPflanzen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSPflanzenSorten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceAuftragsPosititionen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStandbesuch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSHE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSKoordinate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSInspektor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSPacht, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGVStand
        '
        Me.DGVStand.AllowUserToAddRows = False
        Me.DGVStand.AllowUserToDeleteRows = False
        Me.DGVStand.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVStand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVStand.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVStand.Location = New System.Drawing.Point(5, 64)
        Me.DGVStand.Name = "DGVStand"
        Me.DGVStand.RowTemplate.Height = 30
        Me.DGVStand.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVStand.Size = New System.Drawing.Size(784, 212)
        Me.DGVStand.TabIndex = 0
        '
        'GroupBoxStand
        '
        Me.GroupBoxStand.Controls.Add(Me.txtInspektor)
        Me.GroupBoxStand.Controls.Add(Me.lblInspektor)
        Me.GroupBoxStand.Controls.Add(Me.btnAmtsmeldung)
        Me.GroupBoxStand.Controls.Add(Me.chkAnfPKW)
        Me.GroupBoxStand.Controls.Add(Me.btnPflanzen)
        Me.GroupBoxStand.Controls.Add(Me.btnQualität)
        Me.GroupBoxStand.Controls.Add(Me.txtVeterinär)
        Me.GroupBoxStand.Controls.Add(Me.txtPlz)
        Me.GroupBoxStand.Controls.Add(Me.txtDatum)
        Me.GroupBoxStand.Controls.Add(Me.txtEntfernung)
        Me.GroupBoxStand.Controls.Add(Me.lblVetID)
        Me.GroupBoxStand.Controls.Add(Me.lblDatum)
        Me.GroupBoxStand.Controls.Add(Me.lblEntfernung)
        Me.GroupBoxStand.Controls.Add(Me.txtTracht)
        Me.GroupBoxStand.Controls.Add(Me.txtPflanzenID)
        Me.GroupBoxStand.Controls.Add(Me.lblTracht)
        Me.GroupBoxStand.Controls.Add(Me.lblBeschreibung)
        Me.GroupBoxStand.Controls.Add(Me.txtBeschreibung)
        Me.GroupBoxStand.Controls.Add(Me.txtBemerkungStand)
        Me.GroupBoxStand.Controls.Add(Me.lblBemerkungStand)
        Me.GroupBoxStand.Controls.Add(Me.lblOrt)
        Me.GroupBoxStand.Controls.Add(Me.txtOrt)
        Me.GroupBoxStand.Controls.Add(Me.lblPlz)
        Me.GroupBoxStand.Controls.Add(Me.lblStrasse)
        Me.GroupBoxStand.Controls.Add(Me.txtStrasse)
        Me.GroupBoxStand.Controls.Add(Me.txtAdresse2)
        Me.GroupBoxStand.Controls.Add(Me.lblAdresse2)
        Me.GroupBoxStand.Controls.Add(Me.lblAdresse1)
        Me.GroupBoxStand.Controls.Add(Me.txtAdresse1)
        Me.GroupBoxStand.Location = New System.Drawing.Point(5, 280)
        Me.GroupBoxStand.Name = "GroupBoxStand"
        Me.GroupBoxStand.Size = New System.Drawing.Size(420, 305)
        Me.GroupBoxStand.TabIndex = 91
        Me.GroupBoxStand.TabStop = False
        Me.GroupBoxStand.Text = "Standdaten"
        '
        'txtInspektor
        '
        Me.txtInspektor.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInspektor.FormattingEnabled = True
        Me.txtInspektor.Location = New System.Drawing.Point(164, 277)
        Me.txtInspektor.Name = "txtInspektor"
        Me.txtInspektor.Size = New System.Drawing.Size(250, 22)
        Me.txtInspektor.TabIndex = 252
        '
        'lblInspektor
        '
        Me.lblInspektor.AutoSize = True
        Me.lblInspektor.Location = New System.Drawing.Point(12, 286)
        Me.lblInspektor.Name = "lblInspektor"
        Me.lblInspektor.Size = New System.Drawing.Size(62, 13)
        Me.lblInspektor.TabIndex = 251
        Me.lblInspektor.Text = "Inspektor"
        '
        'btnAmtsmeldung
        '
        Me.btnAmtsmeldung.Image = CType(resources.GetObject("btnAmtsmeldung.Image"), System.Drawing.Image)
        Me.btnAmtsmeldung.Location = New System.Drawing.Point(122, 262)
        Me.btnAmtsmeldung.Name = "btnAmtsmeldung"
        Me.btnAmtsmeldung.Size = New System.Drawing.Size(36, 36)
        Me.btnAmtsmeldung.TabIndex = 246
        Me.btnAmtsmeldung.UseVisualStyleBackColor = True
        '
        'chkAnfPKW
        '
        Me.chkAnfPKW.AutoSize = True
        Me.chkAnfPKW.Location = New System.Drawing.Point(254, 205)
        Me.chkAnfPKW.Name = "chkAnfPKW"
        Me.chkAnfPKW.Size = New System.Drawing.Size(98, 17)
        Me.chkAnfPKW.TabIndex = 185
        Me.chkAnfPKW.Text = "PKW Anfahrt"
        Me.chkAnfPKW.UseVisualStyleBackColor = True
        '
        'btnPflanzen
        '
        Me.btnPflanzen.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPflanzen.Image = CType(resources.GetObject("btnPflanzen.Image"), System.Drawing.Image)
        Me.btnPflanzen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPflanzen.Location = New System.Drawing.Point(370, 205)
        Me.btnPflanzen.Name = "btnPflanzen"
        Me.btnPflanzen.Size = New System.Drawing.Size(41, 41)
        Me.btnPflanzen.TabIndex = 244
        Me.btnPflanzen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPflanzen.UseVisualStyleBackColor = True
        '
        'btnQualität
        '
        Me.btnQualität.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQualität.Image = CType(resources.GetObject("btnQualität.Image"), System.Drawing.Image)
        Me.btnQualität.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQualität.Location = New System.Drawing.Point(370, 205)
        Me.btnQualität.Name = "btnQualität"
        Me.btnQualität.Size = New System.Drawing.Size(41, 41)
        Me.btnQualität.TabIndex = 245
        Me.btnQualität.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQualität.UseVisualStyleBackColor = True
        '
        'txtVeterinär
        '
        Me.txtVeterinär.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVeterinär.FormattingEnabled = True
        Me.txtVeterinär.Location = New System.Drawing.Point(164, 253)
        Me.txtVeterinär.Name = "txtVeterinär"
        Me.txtVeterinär.Size = New System.Drawing.Size(250, 22)
        Me.txtVeterinär.TabIndex = 113
        '
        'txtPlz
        '
        Me.txtPlz.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlz.Location = New System.Drawing.Point(164, 85)
        Me.txtPlz.MaxLength = 10
        Me.txtPlz.Name = "txtPlz"
        Me.txtPlz.Size = New System.Drawing.Size(85, 22)
        Me.txtPlz.TabIndex = 4
        '
        'txtDatum
        '
        Me.txtDatum.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatum.Location = New System.Drawing.Point(164, 229)
        Me.txtDatum.MaxLength = 10
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(85, 22)
        Me.txtDatum.TabIndex = 10
        '
        'txtEntfernung
        '
        Me.txtEntfernung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEntfernung.Location = New System.Drawing.Point(164, 205)
        Me.txtEntfernung.MaxLength = 10
        Me.txtEntfernung.Name = "txtEntfernung"
        Me.txtEntfernung.Size = New System.Drawing.Size(85, 22)
        Me.txtEntfernung.TabIndex = 9
        Me.txtEntfernung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblVetID
        '
        Me.lblVetID.AutoSize = True
        Me.lblVetID.Location = New System.Drawing.Point(12, 262)
        Me.lblVetID.Name = "lblVetID"
        Me.lblVetID.Size = New System.Drawing.Size(60, 13)
        Me.lblVetID.TabIndex = 111
        Me.lblVetID.Text = "Veterinär"
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(12, 238)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(45, 13)
        Me.lblDatum.TabIndex = 109
        Me.lblDatum.Text = "Datum"
        '
        'lblEntfernung
        '
        Me.lblEntfernung.AutoSize = True
        Me.lblEntfernung.Location = New System.Drawing.Point(12, 214)
        Me.lblEntfernung.Name = "lblEntfernung"
        Me.lblEntfernung.Size = New System.Drawing.Size(69, 13)
        Me.lblEntfernung.TabIndex = 108
        Me.lblEntfernung.Text = "Entfernung"
        '
        'txtTracht
        '
        Me.txtTracht.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTracht.Location = New System.Drawing.Point(164, 181)
        Me.txtTracht.MaxLength = 35
        Me.txtTracht.Name = "txtTracht"
        Me.txtTracht.Size = New System.Drawing.Size(250, 22)
        Me.txtTracht.TabIndex = 8
        '
        'txtPflanzenID
        '
        Me.txtPflanzenID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPflanzenID.Location = New System.Drawing.Point(-200, -2)
        Me.txtPflanzenID.MaxLength = 10
        Me.txtPflanzenID.Name = "txtPflanzenID"
        Me.txtPflanzenID.Size = New System.Drawing.Size(138, 21)
        Me.txtPflanzenID.TabIndex = 250
        Me.txtPflanzenID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTracht
        '
        Me.lblTracht.AutoSize = True
        Me.lblTracht.Location = New System.Drawing.Point(12, 190)
        Me.lblTracht.Name = "lblTracht"
        Me.lblTracht.Size = New System.Drawing.Size(43, 13)
        Me.lblTracht.TabIndex = 106
        Me.lblTracht.Text = "Tracht"
        '
        'lblBeschreibung
        '
        Me.lblBeschreibung.AutoSize = True
        Me.lblBeschreibung.Location = New System.Drawing.Point(12, 166)
        Me.lblBeschreibung.Name = "lblBeschreibung"
        Me.lblBeschreibung.Size = New System.Drawing.Size(84, 13)
        Me.lblBeschreibung.TabIndex = 105
        Me.lblBeschreibung.Text = "Beschreibung"
        '
        'txtBeschreibung
        '
        Me.txtBeschreibung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBeschreibung.Location = New System.Drawing.Point(164, 157)
        Me.txtBeschreibung.MaxLength = 100
        Me.txtBeschreibung.Name = "txtBeschreibung"
        Me.txtBeschreibung.Size = New System.Drawing.Size(250, 22)
        Me.txtBeschreibung.TabIndex = 7
        '
        'txtBemerkungStand
        '
        Me.txtBemerkungStand.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBemerkungStand.Location = New System.Drawing.Point(164, 133)
        Me.txtBemerkungStand.MaxLength = 100
        Me.txtBemerkungStand.Name = "txtBemerkungStand"
        Me.txtBemerkungStand.Size = New System.Drawing.Size(250, 22)
        Me.txtBemerkungStand.TabIndex = 6
        '
        'lblBemerkungStand
        '
        Me.lblBemerkungStand.AutoSize = True
        Me.lblBemerkungStand.Location = New System.Drawing.Point(12, 143)
        Me.lblBemerkungStand.Name = "lblBemerkungStand"
        Me.lblBemerkungStand.Size = New System.Drawing.Size(73, 13)
        Me.lblBemerkungStand.TabIndex = 102
        Me.lblBemerkungStand.Text = "Bemerkung"
        '
        'lblOrt
        '
        Me.lblOrt.AutoSize = True
        Me.lblOrt.Location = New System.Drawing.Point(12, 118)
        Me.lblOrt.Name = "lblOrt"
        Me.lblOrt.Size = New System.Drawing.Size(25, 13)
        Me.lblOrt.TabIndex = 101
        Me.lblOrt.Text = "Ort"
        '
        'txtOrt
        '
        Me.txtOrt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrt.Location = New System.Drawing.Point(164, 109)
        Me.txtOrt.MaxLength = 35
        Me.txtOrt.Name = "txtOrt"
        Me.txtOrt.Size = New System.Drawing.Size(250, 22)
        Me.txtOrt.TabIndex = 5
        '
        'lblPlz
        '
        Me.lblPlz.AutoSize = True
        Me.lblPlz.Location = New System.Drawing.Point(12, 94)
        Me.lblPlz.Name = "lblPlz"
        Me.lblPlz.Size = New System.Drawing.Size(23, 13)
        Me.lblPlz.TabIndex = 98
        Me.lblPlz.Text = "Plz"
        '
        'lblStrasse
        '
        Me.lblStrasse.AutoSize = True
        Me.lblStrasse.Location = New System.Drawing.Point(12, 70)
        Me.lblStrasse.Name = "lblStrasse"
        Me.lblStrasse.Size = New System.Drawing.Size(50, 13)
        Me.lblStrasse.TabIndex = 97
        Me.lblStrasse.Text = "Strasse"
        '
        'txtStrasse
        '
        Me.txtStrasse.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStrasse.Location = New System.Drawing.Point(164, 61)
        Me.txtStrasse.MaxLength = 35
        Me.txtStrasse.Name = "txtStrasse"
        Me.txtStrasse.Size = New System.Drawing.Size(250, 22)
        Me.txtStrasse.TabIndex = 3
        '
        'txtAdresse2
        '
        Me.txtAdresse2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdresse2.Location = New System.Drawing.Point(164, 37)
        Me.txtAdresse2.MaxLength = 35
        Me.txtAdresse2.Name = "txtAdresse2"
        Me.txtAdresse2.Size = New System.Drawing.Size(250, 22)
        Me.txtAdresse2.TabIndex = 2
        '
        'lblAdresse2
        '
        Me.lblAdresse2.AutoSize = True
        Me.lblAdresse2.Location = New System.Drawing.Point(12, 46)
        Me.lblAdresse2.Name = "lblAdresse2"
        Me.lblAdresse2.Size = New System.Drawing.Size(53, 13)
        Me.lblAdresse2.TabIndex = 94
        Me.lblAdresse2.Text = "Adresse"
        '
        'lblAdresse1
        '
        Me.lblAdresse1.AutoSize = True
        Me.lblAdresse1.Location = New System.Drawing.Point(12, 22)
        Me.lblAdresse1.Name = "lblAdresse1"
        Me.lblAdresse1.Size = New System.Drawing.Size(60, 13)
        Me.lblAdresse1.TabIndex = 93
        Me.lblAdresse1.Text = "Adresse1"
        '
        'txtAdresse1
        '
        Me.txtAdresse1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdresse1.Location = New System.Drawing.Point(164, 13)
        Me.txtAdresse1.MaxLength = 35
        Me.txtAdresse1.Name = "txtAdresse1"
        Me.txtAdresse1.Size = New System.Drawing.Size(250, 22)
        Me.txtAdresse1.TabIndex = 1
        '
        'txtVETIDHelp
        '
        Me.txtVETIDHelp.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVETIDHelp.Location = New System.Drawing.Point(-230, -200)
        Me.txtVETIDHelp.MaxLength = 100
        Me.txtVETIDHelp.Name = "txtVETIDHelp"
        Me.txtVETIDHelp.Size = New System.Drawing.Size(136, 22)
        Me.txtVETIDHelp.TabIndex = 114
        '
        'txtVetID
        '
        Me.txtVetID.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVetID.Location = New System.Drawing.Point(-200, -200)
        Me.txtVetID.MaxLength = 100
        Me.txtVetID.Name = "txtVetID"
        Me.txtVetID.Size = New System.Drawing.Size(144, 22)
        Me.txtVetID.TabIndex = 11
        '
        'lblBildpfad
        '
        Me.lblBildpfad.AutoSize = True
        Me.lblBildpfad.Location = New System.Drawing.Point(14, 594)
        Me.lblBildpfad.Name = "lblBildpfad"
        Me.lblBildpfad.Size = New System.Drawing.Size(53, 13)
        Me.lblBildpfad.TabIndex = 143
        Me.lblBildpfad.Text = "Bildpfad"
        '
        'txtBildpfad
        '
        Me.txtBildpfad.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBildpfad.Location = New System.Drawing.Point(165, 592)
        Me.txtBildpfad.MaxLength = 100
        Me.txtBildpfad.Name = "txtBildpfad"
        Me.txtBildpfad.Size = New System.Drawing.Size(664, 22)
        Me.txtBildpfad.TabIndex = 12
        '
        'GroupBoxStandQualität
        '
        Me.GroupBoxStandQualität.Controls.Add(Me.lblVerpaechter)
        Me.GroupBoxStandQualität.Controls.Add(Me.btnAdressen)
        Me.GroupBoxStandQualität.Controls.Add(Me.btnMaps)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblKosten1)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblKosten2)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblFahrtkosten)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblArbeitskosten)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtNummer)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblNummer)
        Me.GroupBoxStandQualität.Controls.Add(Me.btnWichtung)
        Me.GroupBoxStandQualität.Controls.Add(Me.btnSave)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtQ9)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtQ8)
        Me.GroupBoxStandQualität.Controls.Add(Me.chkBiog)
        Me.GroupBoxStandQualität.Controls.Add(Me.chkWander)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtQ7)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtQ6)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtQ5)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtQ4)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtQ3)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtQ2)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtQ1)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtQ10)
        Me.GroupBoxStandQualität.Controls.Add(Me.PicQBaum)
        Me.GroupBoxStandQualität.Controls.Add(Me.PicQBlumen)
        Me.GroupBoxStandQualität.Controls.Add(Me.PicQPollen)
        Me.GroupBoxStandQualität.Controls.Add(Me.PicQNektar)
        Me.GroupBoxStandQualität.Controls.Add(Me.PicQPrämie)
        Me.GroupBoxStandQualität.Controls.Add(Me.PicQVölker)
        Me.GroupBoxStandQualität.Controls.Add(Me.PicQWasser)
        Me.GroupBoxStandQualität.Controls.Add(Me.PicQGelände)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblKurzbez)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtKurzbez)
        Me.GroupBoxStandQualität.Controls.Add(Me.chkBelegstelle)
        Me.GroupBoxStandQualität.Controls.Add(Me.PicQAnfahrt)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblVölkerzahlMax)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblPrämie_je_Volk)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblNektarversorgung)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblPollenversorgung)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblBlumenbestand)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblBaumbestand)
        Me.GroupBoxStandQualität.Controls.Add(Me.PICQInsgesamt)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblWasserentfernung)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblGelände)
        Me.GroupBoxStandQualität.Controls.Add(Me.lblAnfahrt)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtAnfahrt)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtGelände)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtWasserentfernung)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtBaumbestand)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtBlumenbestand)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtPollenversorgung)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtNektarversorgung)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtPrämiejeVolk)
        Me.GroupBoxStandQualität.Controls.Add(Me.txtVölkerzahlMax)
        Me.GroupBoxStandQualität.Location = New System.Drawing.Point(527, 285)
        Me.GroupBoxStandQualität.Name = "GroupBoxStandQualität"
        Me.GroupBoxStandQualität.Size = New System.Drawing.Size(548, 305)
        Me.GroupBoxStandQualität.TabIndex = 92
        Me.GroupBoxStandQualität.TabStop = False
        Me.GroupBoxStandQualität.Text = "Standqualität"
        '
        'lblVerpaechter
        '
        Me.lblVerpaechter.AutoSize = True
        Me.lblVerpaechter.Location = New System.Drawing.Point(12, 236)
        Me.lblVerpaechter.Name = "lblVerpaechter"
        Me.lblVerpaechter.Size = New System.Drawing.Size(70, 13)
        Me.lblVerpaechter.TabIndex = 266
        Me.lblVerpaechter.Text = "Verpächter"
        '
        'btnAdressen
        '
        Me.btnAdressen.Image = CType(resources.GetObject("btnAdressen.Image"), System.Drawing.Image)
        Me.btnAdressen.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAdressen.Location = New System.Drawing.Point(161, 234)
        Me.btnAdressen.Name = "btnAdressen"
        Me.btnAdressen.Size = New System.Drawing.Size(41, 41)
        Me.btnAdressen.TabIndex = 265
        Me.btnAdressen.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAdressen.UseVisualStyleBackColor = True
        '
        'btnMaps
        '
        Me.btnMaps.Image = My.Resources.Resources.Globe_32
        Me.btnMaps.Location = New System.Drawing.Point(394, 133)
        Me.btnMaps.Name = "btnMaps"
        Me.btnMaps.Size = New System.Drawing.Size(41, 41)
        Me.btnMaps.TabIndex = 263
        Me.btnMaps.UseVisualStyleBackColor = True
        '
        'lblKosten1
        '
        Me.lblKosten1.Enabled = False
        Me.lblKosten1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKosten1.Location = New System.Drawing.Point(444, 229)
        Me.lblKosten1.MaxLength = 5
        Me.lblKosten1.Name = "lblKosten1"
        Me.lblKosten1.Size = New System.Drawing.Size(80, 21)
        Me.lblKosten1.TabIndex = 258
        Me.lblKosten1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblKosten2
        '
        Me.lblKosten2.Enabled = False
        Me.lblKosten2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKosten2.Location = New System.Drawing.Point(444, 253)
        Me.lblKosten2.MaxLength = 5
        Me.lblKosten2.Name = "lblKosten2"
        Me.lblKosten2.Size = New System.Drawing.Size(80, 21)
        Me.lblKosten2.TabIndex = 257
        Me.lblKosten2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFahrtkosten
        '
        Me.lblFahrtkosten.AutoSize = True
        Me.lblFahrtkosten.Location = New System.Drawing.Point(360, 237)
        Me.lblFahrtkosten.Name = "lblFahrtkosten"
        Me.lblFahrtkosten.Size = New System.Drawing.Size(46, 13)
        Me.lblFahrtkosten.TabIndex = 256
        Me.lblFahrtkosten.Text = "Kosten"
        '
        'lblArbeitskosten
        '
        Me.lblArbeitskosten.AutoSize = True
        Me.lblArbeitskosten.Location = New System.Drawing.Point(360, 262)
        Me.lblArbeitskosten.Name = "lblArbeitskosten"
        Me.lblArbeitskosten.Size = New System.Drawing.Size(46, 13)
        Me.lblArbeitskosten.TabIndex = 255
        Me.lblArbeitskosten.Text = "Kosten"
        '
        'txtNummer
        '
        Me.txtNummer.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNummer.Location = New System.Drawing.Point(324, 205)
        Me.txtNummer.MaxLength = 12
        Me.txtNummer.Name = "txtNummer"
        Me.txtNummer.Size = New System.Drawing.Size(37, 22)
        Me.txtNummer.TabIndex = 252
        '
        'lblNummer
        '
        Me.lblNummer.AutoSize = True
        Me.lblNummer.Location = New System.Drawing.Point(254, 209)
        Me.lblNummer.Name = "lblNummer"
        Me.lblNummer.Size = New System.Drawing.Size(33, 13)
        Me.lblNummer.TabIndex = 251
        Me.lblNummer.Text = "Kurz"
        '
        'btnWichtung
        '
        Me.btnWichtung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnWichtung.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWichtung.Image = CType(resources.GetObject("btnWichtung.Image"), System.Drawing.Image)
        Me.btnWichtung.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnWichtung.Location = New System.Drawing.Point(507, 111)
        Me.btnWichtung.Name = "btnWichtung"
        Me.btnWichtung.Size = New System.Drawing.Size(30, 30)
        Me.btnWichtung.TabIndex = 244
        Me.btnWichtung.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnWichtung.UseVisualStyleBackColor = True
        Me.btnWichtung.Visible = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.Location = New System.Drawing.Point(506, 79)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(30, 30)
        Me.btnSave.TabIndex = 243
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'txtQ9
        '
        Me.txtQ9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQ9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ9.Location = New System.Drawing.Point(472, 205)
        Me.txtQ9.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.txtQ9.Name = "txtQ9"
        Me.txtQ9.Size = New System.Drawing.Size(29, 21)
        Me.txtQ9.TabIndex = 220
        '
        'txtQ8
        '
        Me.txtQ8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQ8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ8.Location = New System.Drawing.Point(472, 181)
        Me.txtQ8.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.txtQ8.Name = "txtQ8"
        Me.txtQ8.Size = New System.Drawing.Size(29, 21)
        Me.txtQ8.TabIndex = 219
        '
        'chkBiog
        '
        Me.chkBiog.AutoSize = True
        Me.chkBiog.Location = New System.Drawing.Point(320, 283)
        Me.chkBiog.Name = "chkBiog"
        Me.chkBiog.Size = New System.Drawing.Size(68, 17)
        Me.chkBiog.TabIndex = 184
        Me.chkBiog.Text = "Bio      "
        Me.chkBiog.UseVisualStyleBackColor = True
        '
        'chkWander
        '
        Me.chkWander.AutoSize = True
        Me.chkWander.Location = New System.Drawing.Point(161, 282)
        Me.chkWander.Name = "chkWander"
        Me.chkWander.Size = New System.Drawing.Size(109, 17)
        Me.chkWander.TabIndex = 185
        Me.chkWander.Text = "Wanderstand  "
        Me.chkWander.UseVisualStyleBackColor = True
        '
        'txtQ7
        '
        Me.txtQ7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQ7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ7.Location = New System.Drawing.Point(472, 157)
        Me.txtQ7.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.txtQ7.Name = "txtQ7"
        Me.txtQ7.Size = New System.Drawing.Size(29, 21)
        Me.txtQ7.TabIndex = 218
        '
        'txtQ6
        '
        Me.txtQ6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQ6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ6.Location = New System.Drawing.Point(472, 133)
        Me.txtQ6.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.txtQ6.Name = "txtQ6"
        Me.txtQ6.Size = New System.Drawing.Size(29, 21)
        Me.txtQ6.TabIndex = 217
        '
        'txtQ5
        '
        Me.txtQ5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQ5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ5.Location = New System.Drawing.Point(472, 109)
        Me.txtQ5.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.txtQ5.Name = "txtQ5"
        Me.txtQ5.Size = New System.Drawing.Size(29, 21)
        Me.txtQ5.TabIndex = 216
        '
        'txtQ4
        '
        Me.txtQ4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQ4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ4.Location = New System.Drawing.Point(472, 85)
        Me.txtQ4.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.txtQ4.Name = "txtQ4"
        Me.txtQ4.Size = New System.Drawing.Size(29, 21)
        Me.txtQ4.TabIndex = 215
        '
        'txtQ3
        '
        Me.txtQ3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQ3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ3.Location = New System.Drawing.Point(472, 61)
        Me.txtQ3.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.txtQ3.Name = "txtQ3"
        Me.txtQ3.Size = New System.Drawing.Size(29, 21)
        Me.txtQ3.TabIndex = 214
        '
        'txtQ2
        '
        Me.txtQ2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQ2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ2.Location = New System.Drawing.Point(472, 37)
        Me.txtQ2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.txtQ2.Name = "txtQ2"
        Me.txtQ2.Size = New System.Drawing.Size(29, 21)
        Me.txtQ2.TabIndex = 213
        '
        'txtQ1
        '
        Me.txtQ1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQ1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ1.Location = New System.Drawing.Point(472, 13)
        Me.txtQ1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.txtQ1.Name = "txtQ1"
        Me.txtQ1.Size = New System.Drawing.Size(29, 21)
        Me.txtQ1.TabIndex = 212
        '
        'txtQ10
        '
        Me.txtQ10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQ10.Enabled = False
        Me.txtQ10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ10.Location = New System.Drawing.Point(506, 51)
        Me.txtQ10.MaxLength = 100
        Me.txtQ10.Name = "txtQ10"
        Me.txtQ10.Size = New System.Drawing.Size(32, 22)
        Me.txtQ10.TabIndex = 211
        '
        'PicQBaum
        '
        Me.PicQBaum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicQBaum.Image = CType(resources.GetObject("PicQBaum.Image"), System.Drawing.Image)
        Me.PicQBaum.Location = New System.Drawing.Point(444, 85)
        Me.PicQBaum.Name = "PicQBaum"
        Me.PicQBaum.Size = New System.Drawing.Size(22, 22)
        Me.PicQBaum.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQBaum.TabIndex = 202
        Me.PicQBaum.TabStop = False
        '
        'PicQBlumen
        '
        Me.PicQBlumen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicQBlumen.Image = CType(resources.GetObject("PicQBlumen.Image"), System.Drawing.Image)
        Me.PicQBlumen.Location = New System.Drawing.Point(444, 109)
        Me.PicQBlumen.Name = "PicQBlumen"
        Me.PicQBlumen.Size = New System.Drawing.Size(22, 22)
        Me.PicQBlumen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQBlumen.TabIndex = 201
        Me.PicQBlumen.TabStop = False
        '
        'PicQPollen
        '
        Me.PicQPollen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicQPollen.Image = CType(resources.GetObject("PicQPollen.Image"), System.Drawing.Image)
        Me.PicQPollen.Location = New System.Drawing.Point(444, 133)
        Me.PicQPollen.Name = "PicQPollen"
        Me.PicQPollen.Size = New System.Drawing.Size(22, 22)
        Me.PicQPollen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQPollen.TabIndex = 200
        Me.PicQPollen.TabStop = False
        '
        'PicQNektar
        '
        Me.PicQNektar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicQNektar.Image = CType(resources.GetObject("PicQNektar.Image"), System.Drawing.Image)
        Me.PicQNektar.Location = New System.Drawing.Point(444, 157)
        Me.PicQNektar.Name = "PicQNektar"
        Me.PicQNektar.Size = New System.Drawing.Size(22, 22)
        Me.PicQNektar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQNektar.TabIndex = 199
        Me.PicQNektar.TabStop = False
        '
        'PicQPrämie
        '
        Me.PicQPrämie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicQPrämie.Image = CType(resources.GetObject("PicQPrämie.Image"), System.Drawing.Image)
        Me.PicQPrämie.Location = New System.Drawing.Point(444, 181)
        Me.PicQPrämie.Name = "PicQPrämie"
        Me.PicQPrämie.Size = New System.Drawing.Size(22, 22)
        Me.PicQPrämie.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQPrämie.TabIndex = 198
        Me.PicQPrämie.TabStop = False
        '
        'PicQVölker
        '
        Me.PicQVölker.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicQVölker.Image = CType(resources.GetObject("PicQVölker.Image"), System.Drawing.Image)
        Me.PicQVölker.Location = New System.Drawing.Point(444, 205)
        Me.PicQVölker.Name = "PicQVölker"
        Me.PicQVölker.Size = New System.Drawing.Size(22, 22)
        Me.PicQVölker.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQVölker.TabIndex = 197
        Me.PicQVölker.TabStop = False
        '
        'PicQWasser
        '
        Me.PicQWasser.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicQWasser.Image = CType(resources.GetObject("PicQWasser.Image"), System.Drawing.Image)
        Me.PicQWasser.Location = New System.Drawing.Point(443, 61)
        Me.PicQWasser.Name = "PicQWasser"
        Me.PicQWasser.Size = New System.Drawing.Size(22, 22)
        Me.PicQWasser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQWasser.TabIndex = 196
        Me.PicQWasser.TabStop = False
        '
        'PicQGelände
        '
        Me.PicQGelände.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicQGelände.Image = CType(resources.GetObject("PicQGelände.Image"), System.Drawing.Image)
        Me.PicQGelände.Location = New System.Drawing.Point(444, 37)
        Me.PicQGelände.Name = "PicQGelände"
        Me.PicQGelände.Size = New System.Drawing.Size(22, 22)
        Me.PicQGelände.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQGelände.TabIndex = 195
        Me.PicQGelände.TabStop = False
        '
        'lblKurzbez
        '
        Me.lblKurzbez.AutoSize = True
        Me.lblKurzbez.Location = New System.Drawing.Point(254, 185)
        Me.lblKurzbez.Name = "lblKurzbez"
        Me.lblKurzbez.Size = New System.Drawing.Size(33, 13)
        Me.lblKurzbez.TabIndex = 145
        Me.lblKurzbez.Text = "Kurz"
        '
        'txtKurzbez
        '
        Me.txtKurzbez.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKurzbez.Location = New System.Drawing.Point(324, 181)
        Me.txtKurzbez.MaxLength = 12
        Me.txtKurzbez.Name = "txtKurzbez"
        Me.txtKurzbez.Size = New System.Drawing.Size(37, 22)
        Me.txtKurzbez.TabIndex = 144
        '
        'chkBelegstelle
        '
        Me.chkBelegstelle.AutoSize = True
        Me.chkBelegstelle.Location = New System.Drawing.Point(15, 282)
        Me.chkBelegstelle.Name = "chkBelegstelle"
        Me.chkBelegstelle.Size = New System.Drawing.Size(112, 17)
        Me.chkBelegstelle.TabIndex = 22
        Me.chkBelegstelle.Text = "Belegstelle      "
        Me.chkBelegstelle.UseVisualStyleBackColor = True
        '
        'PicQAnfahrt
        '
        Me.PicQAnfahrt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicQAnfahrt.Image = CType(resources.GetObject("PicQAnfahrt.Image"), System.Drawing.Image)
        Me.PicQAnfahrt.Location = New System.Drawing.Point(444, 13)
        Me.PicQAnfahrt.Name = "PicQAnfahrt"
        Me.PicQAnfahrt.Size = New System.Drawing.Size(22, 22)
        Me.PicQAnfahrt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQAnfahrt.TabIndex = 194
        Me.PicQAnfahrt.TabStop = False
        '
        'lblVölkerzahlMax
        '
        Me.lblVölkerzahlMax.AutoSize = True
        Me.lblVölkerzahlMax.Location = New System.Drawing.Point(12, 213)
        Me.lblVölkerzahlMax.Name = "lblVölkerzahlMax"
        Me.lblVölkerzahlMax.Size = New System.Drawing.Size(103, 13)
        Me.lblVölkerzahlMax.TabIndex = 85
        Me.lblVölkerzahlMax.Text = "lblVölkerzahlMax"
        '
        'lblPrämie_je_Volk
        '
        Me.lblPrämie_je_Volk.AutoSize = True
        Me.lblPrämie_je_Volk.Location = New System.Drawing.Point(12, 190)
        Me.lblPrämie_je_Volk.Name = "lblPrämie_je_Volk"
        Me.lblPrämie_je_Volk.Size = New System.Drawing.Size(110, 13)
        Me.lblPrämie_je_Volk.TabIndex = 84
        Me.lblPrämie_je_Volk.Text = "lblPrämie_je_Volk"
        '
        'lblNektarversorgung
        '
        Me.lblNektarversorgung.AutoSize = True
        Me.lblNektarversorgung.Location = New System.Drawing.Point(12, 166)
        Me.lblNektarversorgung.Name = "lblNektarversorgung"
        Me.lblNektarversorgung.Size = New System.Drawing.Size(123, 13)
        Me.lblNektarversorgung.TabIndex = 83
        Me.lblNektarversorgung.Text = "lblNektarversorgung"
        '
        'lblPollenversorgung
        '
        Me.lblPollenversorgung.AutoSize = True
        Me.lblPollenversorgung.Location = New System.Drawing.Point(12, 142)
        Me.lblPollenversorgung.Name = "lblPollenversorgung"
        Me.lblPollenversorgung.Size = New System.Drawing.Size(119, 13)
        Me.lblPollenversorgung.TabIndex = 82
        Me.lblPollenversorgung.Text = "lblPollenversorgung"
        '
        'lblBlumenbestand
        '
        Me.lblBlumenbestand.AutoSize = True
        Me.lblBlumenbestand.Location = New System.Drawing.Point(12, 118)
        Me.lblBlumenbestand.Name = "lblBlumenbestand"
        Me.lblBlumenbestand.Size = New System.Drawing.Size(108, 13)
        Me.lblBlumenbestand.TabIndex = 81
        Me.lblBlumenbestand.Text = "lblBlumenbestand"
        '
        'lblBaumbestand
        '
        Me.lblBaumbestand.AutoSize = True
        Me.lblBaumbestand.Location = New System.Drawing.Point(12, 94)
        Me.lblBaumbestand.Name = "lblBaumbestand"
        Me.lblBaumbestand.Size = New System.Drawing.Size(98, 13)
        Me.lblBaumbestand.TabIndex = 80
        Me.lblBaumbestand.Text = "lblBaumbestand"
        '
        'PICQInsgesamt
        '
        Me.PICQInsgesamt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PICQInsgesamt.Image = CType(resources.GetObject("PICQInsgesamt.Image"), System.Drawing.Image)
        Me.PICQInsgesamt.Location = New System.Drawing.Point(506, 13)
        Me.PICQInsgesamt.Name = "PICQInsgesamt"
        Me.PICQInsgesamt.Size = New System.Drawing.Size(32, 32)
        Me.PICQInsgesamt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PICQInsgesamt.TabIndex = 146
        Me.PICQInsgesamt.TabStop = False
        '
        'lblWasserentfernung
        '
        Me.lblWasserentfernung.AutoSize = True
        Me.lblWasserentfernung.Location = New System.Drawing.Point(12, 69)
        Me.lblWasserentfernung.Name = "lblWasserentfernung"
        Me.lblWasserentfernung.Size = New System.Drawing.Size(111, 13)
        Me.lblWasserentfernung.TabIndex = 79
        Me.lblWasserentfernung.Text = "Wasserentfernung"
        '
        'lblGelände
        '
        Me.lblGelände.AutoSize = True
        Me.lblGelände.Location = New System.Drawing.Point(12, 46)
        Me.lblGelände.Name = "lblGelände"
        Me.lblGelände.Size = New System.Drawing.Size(58, 13)
        Me.lblGelände.TabIndex = 78
        Me.lblGelände.Text = "Gelände "
        '
        'lblAnfahrt
        '
        Me.lblAnfahrt.AutoSize = True
        Me.lblAnfahrt.Location = New System.Drawing.Point(12, 22)
        Me.lblAnfahrt.Name = "lblAnfahrt"
        Me.lblAnfahrt.Size = New System.Drawing.Size(53, 13)
        Me.lblAnfahrt.TabIndex = 77
        Me.lblAnfahrt.Text = "Anfahrt "
        '
        'txtAnfahrt
        '
        Me.txtAnfahrt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnfahrt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnfahrt.Location = New System.Drawing.Point(161, 13)
        Me.txtAnfahrt.MaxLength = 100
        Me.txtAnfahrt.Name = "txtAnfahrt"
        Me.txtAnfahrt.Size = New System.Drawing.Size(277, 22)
        Me.txtAnfahrt.TabIndex = 12
        '
        'txtGelände
        '
        Me.txtGelände.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGelände.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGelände.Location = New System.Drawing.Point(161, 37)
        Me.txtGelände.MaxLength = 100
        Me.txtGelände.Name = "txtGelände"
        Me.txtGelände.Size = New System.Drawing.Size(277, 22)
        Me.txtGelände.TabIndex = 13
        '
        'txtWasserentfernung
        '
        Me.txtWasserentfernung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtWasserentfernung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWasserentfernung.Location = New System.Drawing.Point(161, 61)
        Me.txtWasserentfernung.MaxLength = 15
        Me.txtWasserentfernung.Name = "txtWasserentfernung"
        Me.txtWasserentfernung.Size = New System.Drawing.Size(122, 22)
        Me.txtWasserentfernung.TabIndex = 14
        '
        'txtBaumbestand
        '
        Me.txtBaumbestand.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBaumbestand.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBaumbestand.Location = New System.Drawing.Point(161, 85)
        Me.txtBaumbestand.MaxLength = 50
        Me.txtBaumbestand.Name = "txtBaumbestand"
        Me.txtBaumbestand.Size = New System.Drawing.Size(277, 22)
        Me.txtBaumbestand.TabIndex = 15
        '
        'txtBlumenbestand
        '
        Me.txtBlumenbestand.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBlumenbestand.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBlumenbestand.Location = New System.Drawing.Point(161, 109)
        Me.txtBlumenbestand.MaxLength = 50
        Me.txtBlumenbestand.Name = "txtBlumenbestand"
        Me.txtBlumenbestand.Size = New System.Drawing.Size(277, 22)
        Me.txtBlumenbestand.TabIndex = 16
        '
        'txtPollenversorgung
        '
        Me.txtPollenversorgung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPollenversorgung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPollenversorgung.Location = New System.Drawing.Point(161, 133)
        Me.txtPollenversorgung.MaxLength = 35
        Me.txtPollenversorgung.Name = "txtPollenversorgung"
        Me.txtPollenversorgung.Size = New System.Drawing.Size(200, 22)
        Me.txtPollenversorgung.TabIndex = 17
        '
        'txtNektarversorgung
        '
        Me.txtNektarversorgung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNektarversorgung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNektarversorgung.Location = New System.Drawing.Point(161, 157)
        Me.txtNektarversorgung.MaxLength = 35
        Me.txtNektarversorgung.Name = "txtNektarversorgung"
        Me.txtNektarversorgung.Size = New System.Drawing.Size(200, 22)
        Me.txtNektarversorgung.TabIndex = 18
        '
        'txtPrämiejeVolk
        '
        Me.txtPrämiejeVolk.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrämiejeVolk.Location = New System.Drawing.Point(161, 181)
        Me.txtPrämiejeVolk.MaxLength = 15
        Me.txtPrämiejeVolk.Name = "txtPrämiejeVolk"
        Me.txtPrämiejeVolk.Size = New System.Drawing.Size(59, 22)
        Me.txtPrämiejeVolk.TabIndex = 19
        Me.txtPrämiejeVolk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVölkerzahlMax
        '
        Me.txtVölkerzahlMax.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVölkerzahlMax.Location = New System.Drawing.Point(161, 205)
        Me.txtVölkerzahlMax.MaxLength = 5
        Me.txtVölkerzahlMax.Name = "txtVölkerzahlMax"
        Me.txtVölkerzahlMax.Size = New System.Drawing.Size(37, 22)
        Me.txtVölkerzahlMax.TabIndex = 20
        '
        'Status
        '
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 708)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(1081, 22)
        Me.Status.TabIndex = 93
        Me.Status.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(167, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'txtStandID
        '
        Me.txtStandID.ForeColor = System.Drawing.Color.LawnGreen
        Me.txtStandID.Location = New System.Drawing.Point(916, 676)
        Me.txtStandID.Name = "txtStandID"
        Me.txtStandID.Size = New System.Drawing.Size(85, 21)
        Me.txtStandID.TabIndex = 136
        Me.txtStandID.Visible = False
        '
        'LbLID
        '
        Me.LbLID.AutoSize = True
        Me.LbLID.Location = New System.Drawing.Point(657, 645)
        Me.LbLID.Name = "LbLID"
        Me.LbLID.Size = New System.Drawing.Size(44, 13)
        Me.LbLID.TabIndex = 142
        Me.LbLID.Text = "Label3"
        Me.LbLID.Visible = False
        '
        'txtHelpBeutenkennung
        '
        Me.txtHelpBeutenkennung.Location = New System.Drawing.Point(919, 679)
        Me.txtHelpBeutenkennung.MaxLength = 35
        Me.txtHelpBeutenkennung.Name = "txtHelpBeutenkennung"
        Me.txtHelpBeutenkennung.Size = New System.Drawing.Size(85, 21)
        Me.txtHelpBeutenkennung.TabIndex = 145
        Me.txtHelpBeutenkennung.Visible = False
        '
        'txtHelpVolkID
        '
        Me.txtHelpVolkID.Location = New System.Drawing.Point(919, 652)
        Me.txtHelpVolkID.MaxLength = 35
        Me.txtHelpVolkID.Name = "txtHelpVolkID"
        Me.txtHelpVolkID.Size = New System.Drawing.Size(85, 21)
        Me.txtHelpVolkID.TabIndex = 144
        Me.txtHelpVolkID.Visible = False
        '
        'tbAusgabe
        '
        Me.tbAusgabe.Location = New System.Drawing.Point(481, 699)
        Me.tbAusgabe.Name = "tbAusgabe"
        Me.tbAusgabe.Size = New System.Drawing.Size(22, 26)
        Me.tbAusgabe.TabIndex = 178
        Me.tbAusgabe.Text = ""
        Me.tbAusgabe.Visible = False
        '
        'GroupStandPflanzen
        '
        Me.GroupStandPflanzen.Controls.Add(Me.lblProzent)
        Me.GroupStandPflanzen.Controls.Add(Me.txtAnteil)
        Me.GroupStandPflanzen.Controls.Add(Me.txtPEntfernung)
        Me.GroupStandPflanzen.Controls.Add(Me.lblProzentAnteil)
        Me.GroupStandPflanzen.Controls.Add(Me.lblPEntfernung)
        Me.GroupStandPflanzen.Controls.Add(Me.btnNeu)
        Me.GroupStandPflanzen.Controls.Add(Me.ComboBoxPflanzen)
        Me.GroupStandPflanzen.Controls.Add(Me.btnAb)
        Me.GroupStandPflanzen.Controls.Add(Me.btnZu)
        Me.GroupStandPflanzen.Controls.Add(Me.lblPPollen)
        Me.GroupStandPflanzen.Controls.Add(Me.DGVPflanzen)
        Me.GroupStandPflanzen.Controls.Add(Me.txtPPollen)
        Me.GroupStandPflanzen.Controls.Add(Me.txtPNektar)
        Me.GroupStandPflanzen.Controls.Add(Me.lblPPflanze)
        Me.GroupStandPflanzen.Controls.Add(Me.lblPNektar)
        Me.GroupStandPflanzen.Location = New System.Drawing.Point(439, 291)
        Me.GroupStandPflanzen.Name = "GroupStandPflanzen"
        Me.GroupStandPflanzen.Size = New System.Drawing.Size(548, 305)
        Me.GroupStandPflanzen.TabIndex = 186
        Me.GroupStandPflanzen.TabStop = False
        Me.GroupStandPflanzen.Text = "StandPflanzen"
        '
        'lblProzent
        '
        Me.lblProzent.AutoSize = True
        Me.lblProzent.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProzent.Location = New System.Drawing.Point(385, 202)
        Me.lblProzent.Name = "lblProzent"
        Me.lblProzent.Size = New System.Drawing.Size(36, 13)
        Me.lblProzent.TabIndex = 251
        Me.lblProzent.Text = "Proz"
        '
        'txtAnteil
        '
        Me.txtAnteil.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnteil.Location = New System.Drawing.Point(321, 203)
        Me.txtAnteil.MaxLength = 5
        Me.txtAnteil.Name = "txtAnteil"
        Me.txtAnteil.Size = New System.Drawing.Size(58, 21)
        Me.txtAnteil.TabIndex = 249
        Me.txtAnteil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPEntfernung
        '
        Me.txtPEntfernung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPEntfernung.Location = New System.Drawing.Point(321, 227)
        Me.txtPEntfernung.MaxLength = 5
        Me.txtPEntfernung.Name = "txtPEntfernung"
        Me.txtPEntfernung.Size = New System.Drawing.Size(58, 21)
        Me.txtPEntfernung.TabIndex = 248
        Me.txtPEntfernung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblProzentAnteil
        '
        Me.lblProzentAnteil.AutoSize = True
        Me.lblProzentAnteil.Location = New System.Drawing.Point(204, 206)
        Me.lblProzentAnteil.Name = "lblProzentAnteil"
        Me.lblProzentAnteil.Size = New System.Drawing.Size(55, 13)
        Me.lblProzentAnteil.TabIndex = 247
        Me.lblProzentAnteil.Text = "Anteil %"
        '
        'lblPEntfernung
        '
        Me.lblPEntfernung.AutoSize = True
        Me.lblPEntfernung.Location = New System.Drawing.Point(204, 230)
        Me.lblPEntfernung.Name = "lblPEntfernung"
        Me.lblPEntfernung.Size = New System.Drawing.Size(69, 13)
        Me.lblPEntfernung.TabIndex = 246
        Me.lblPEntfernung.Text = "Entfernung"
        '
        'btnNeu
        '
        Me.btnNeu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNeu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNeu.Image = CType(resources.GetObject("btnNeu.Image"), System.Drawing.Image)
        Me.btnNeu.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNeu.Location = New System.Drawing.Point(386, 227)
        Me.btnNeu.Name = "btnNeu"
        Me.btnNeu.Size = New System.Drawing.Size(75, 40)
        Me.btnNeu.TabIndex = 245
        Me.btnNeu.Text = "Neu"
        Me.btnNeu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNeu.UseVisualStyleBackColor = True
        '
        'ComboBoxPflanzen
        '
        Me.ComboBoxPflanzen.FormattingEnabled = True
        Me.ComboBoxPflanzen.Location = New System.Drawing.Point(88, 179)
        Me.ComboBoxPflanzen.Name = "ComboBoxPflanzen"
        Me.ComboBoxPflanzen.Size = New System.Drawing.Size(333, 21)
        Me.ComboBoxPflanzen.TabIndex = 221
        '
        'btnAb
        '
        Me.btnAb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAb.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAb.Image = CType(resources.GetObject("btnAb.Image"), System.Drawing.Image)
        Me.btnAb.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAb.Location = New System.Drawing.Point(469, 227)
        Me.btnAb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnAb.Name = "btnAb"
        Me.btnAb.Size = New System.Drawing.Size(75, 40)
        Me.btnAb.TabIndex = 219
        Me.btnAb.Text = "-"
        Me.btnAb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAb.UseVisualStyleBackColor = True
        '
        'btnZu
        '
        Me.btnZu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZu.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZu.Image = CType(resources.GetObject("btnZu.Image"), System.Drawing.Image)
        Me.btnZu.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZu.Location = New System.Drawing.Point(469, 180)
        Me.btnZu.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnZu.Name = "btnZu"
        Me.btnZu.Size = New System.Drawing.Size(75, 44)
        Me.btnZu.TabIndex = 218
        Me.btnZu.Text = "+"
        Me.btnZu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZu.UseVisualStyleBackColor = True
        '
        'lblPPollen
        '
        Me.lblPPollen.AutoSize = True
        Me.lblPPollen.Location = New System.Drawing.Point(7, 211)
        Me.lblPPollen.Name = "lblPPollen"
        Me.lblPPollen.Size = New System.Drawing.Size(41, 13)
        Me.lblPPollen.TabIndex = 185
        Me.lblPPollen.Text = "Pollen"
        '
        'DGVPflanzen
        '
        Me.DGVPflanzen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVPflanzen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVPflanzen.Location = New System.Drawing.Point(8, 17)
        Me.DGVPflanzen.Name = "DGVPflanzen"
        Me.DGVPflanzen.Size = New System.Drawing.Size(536, 156)
        Me.DGVPflanzen.TabIndex = 0
        '
        'txtPPollen
        '
        Me.txtPPollen.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPPollen.Location = New System.Drawing.Point(88, 203)
        Me.txtPPollen.MaxLength = 5
        Me.txtPPollen.Name = "txtPPollen"
        Me.txtPPollen.Size = New System.Drawing.Size(40, 21)
        Me.txtPPollen.TabIndex = 9
        Me.txtPPollen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPNektar
        '
        Me.txtPNektar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPNektar.Location = New System.Drawing.Point(88, 227)
        Me.txtPNektar.MaxLength = 5
        Me.txtPNektar.Name = "txtPNektar"
        Me.txtPNektar.Size = New System.Drawing.Size(40, 21)
        Me.txtPNektar.TabIndex = 10
        Me.txtPNektar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPPflanze
        '
        Me.lblPPflanze.AutoSize = True
        Me.lblPPflanze.Location = New System.Drawing.Point(7, 187)
        Me.lblPPflanze.Name = "lblPPflanze"
        Me.lblPPflanze.Size = New System.Drawing.Size(48, 13)
        Me.lblPPflanze.TabIndex = 169
        Me.lblPPflanze.Text = "Pflanze"
        '
        'lblPNektar
        '
        Me.lblPNektar.AutoSize = True
        Me.lblPNektar.Location = New System.Drawing.Point(7, 235)
        Me.lblPNektar.Name = "lblPNektar"
        Me.lblPNektar.Size = New System.Drawing.Size(45, 13)
        Me.lblPNektar.TabIndex = 175
        Me.lblPNektar.Text = "Nektar"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 5000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'txtVetiMail
        '
        Me.txtVetiMail.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVetiMail.Location = New System.Drawing.Point(716, 711)
        Me.txtVetiMail.MaxLength = 100
        Me.txtVetiMail.Name = "txtVetiMail"
        Me.txtVetiMail.Size = New System.Drawing.Size(136, 22)
        Me.txtVetiMail.TabIndex = 187
        Me.txtVetiMail.Visible = False
        '
        'PrintPreviewDialog
        '
        Me.PrintPreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog.Enabled = True
        Me.PrintPreviewDialog.Icon = CType(resources.GetObject("PrintPreviewDialog.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog.Visible = False
        '
        'PrintDialog
        '
        Me.PrintDialog.UseEXDialog = True
        '
        'txtZeichennummer
        '
        Me.txtZeichennummer.Location = New System.Drawing.Point(936, 219)
        Me.txtZeichennummer.Name = "txtZeichennummer"
        Me.txtZeichennummer.Size = New System.Drawing.Size(39, 21)
        Me.txtZeichennummer.TabIndex = 255
        Me.txtZeichennummer.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = True
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripMargin = New System.Windows.Forms.Padding(1)
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator1, Me.TSPrint, Me.ToolStripSeparator8, Me.TSFahrzeug, Me.ToolStripSeparator7, Me.TSVisual, Me.ToolStripSeparator2, Me.TSErnte, Me.ToolStripSeparator6, Me.TSStandwechsel, Me.ToolStripSeparator10, Me.TSVoelker, Me.TSBestandsbuch, Me.ToolStripSeparator4, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSHelp, Me.ToolStripSeparator5, Me.TSExit, Me.ToolStripSeparator9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(1081, 52)
        Me.ToolStrip1.TabIndex = 256
        Me.ToolStrip1.Text = "TS"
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
        'TSCancel
        '
        Me.TSCancel.Image = CType(resources.GetObject("TSCancel.Image"), System.Drawing.Image)
        Me.TSCancel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSCancel.Name = "TSCancel"
        Me.TSCancel.Size = New System.Drawing.Size(45, 49)
        Me.TSCancel.Text = "Cancel"
        Me.TSCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'TSPrint
        '
        Me.TSPrint.Image = CType(resources.GetObject("TSPrint.Image"), System.Drawing.Image)
        Me.TSPrint.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSPrint.Name = "TSPrint"
        Me.TSPrint.Size = New System.Drawing.Size(45, 49)
        Me.TSPrint.Text = "Print"
        Me.TSPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 52)
        '
        'TSFahrzeug
        '
        Me.TSFahrzeug.Image = CType(resources.GetObject("TSFahrzeug.Image"), System.Drawing.Image)
        Me.TSFahrzeug.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSFahrzeug.Name = "TSFahrzeug"
        Me.TSFahrzeug.Size = New System.Drawing.Size(59, 49)
        Me.TSFahrzeug.Text = "Fahrzeug"
        Me.TSFahrzeug.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 52)
        '
        'TSVisual
        '
        Me.TSVisual.Image = CType(resources.GetObject("TSVisual.Image"), System.Drawing.Image)
        Me.TSVisual.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSVisual.Name = "TSVisual"
        Me.TSVisual.Size = New System.Drawing.Size(42, 49)
        Me.TSVisual.Text = "Visual"
        Me.TSVisual.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'TSErnte
        '
        Me.TSErnte.Image = CType(resources.GetObject("TSErnte.Image"), System.Drawing.Image)
        Me.TSErnte.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSErnte.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSErnte.Name = "TSErnte"
        Me.TSErnte.Size = New System.Drawing.Size(38, 49)
        Me.TSErnte.Text = "Ernte"
        Me.TSErnte.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSErnte.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSErnte.ToolTipText = "Hilfe"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
        '
        'TSStandwechsel
        '
        Me.TSStandwechsel.Image = CType(resources.GetObject("TSStandwechsel.Image"), System.Drawing.Image)
        Me.TSStandwechsel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSStandwechsel.Name = "TSStandwechsel"
        Me.TSStandwechsel.Size = New System.Drawing.Size(82, 49)
        Me.TSStandwechsel.Text = "Standwechsel"
        Me.TSStandwechsel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 52)
        '
        'TSVoelker
        '
        Me.TSVoelker.Image = CType(resources.GetObject("TSVoelker.Image"), System.Drawing.Image)
        Me.TSVoelker.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSVoelker.Name = "TSVoelker"
        Me.TSVoelker.Size = New System.Drawing.Size(44, 49)
        Me.TSVoelker.Text = "Völker"
        Me.TSVoelker.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSBestandsbuch
        '
        Me.TSBestandsbuch.Image = CType(resources.GetObject("TSBestandsbuch.Image"), System.Drawing.Image)
        Me.TSBestandsbuch.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.TSBestandsbuch.Name = "TSBestandsbuch"
        Me.TSBestandsbuch.Size = New System.Drawing.Size(84, 49)
        Me.TSBestandsbuch.Text = "Bestandsbuch"
        Me.TSBestandsbuch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
        '
        'TSFirst
        '
        Me.TSFirst.Image = CType(resources.GetObject("TSFirst.Image"), System.Drawing.Image)
        Me.TSFirst.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSFirst.Name = "TSFirst"
        Me.TSFirst.Size = New System.Drawing.Size(36, 49)
        Me.TSFirst.Text = "First"
        Me.TSFirst.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSFirst.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSFirst.ToolTipText = "First"
        '
        'TSBack
        '
        Me.TSBack.Image = CType(resources.GetObject("TSBack.Image"), System.Drawing.Image)
        Me.TSBack.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBack.Name = "TSBack"
        Me.TSBack.Size = New System.Drawing.Size(36, 49)
        Me.TSBack.Text = "Back"
        Me.TSBack.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSBack.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSBack.ToolTipText = "Back"
        '
        'TSNext
        '
        Me.TSNext.Image = CType(resources.GetObject("TSNext.Image"), System.Drawing.Image)
        Me.TSNext.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSNext.Name = "TSNext"
        Me.TSNext.Size = New System.Drawing.Size(36, 49)
        Me.TSNext.Text = "Next"
        Me.TSNext.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSNext.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSLast
        '
        Me.TSLast.Image = CType(resources.GetObject("TSLast.Image"), System.Drawing.Image)
        Me.TSLast.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSLast.Name = "TSLast"
        Me.TSLast.Size = New System.Drawing.Size(36, 49)
        Me.TSLast.Text = "Last"
        Me.TSLast.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSLast.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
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
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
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
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 52)
        '
        'txtInspektorID
        '
        Me.txtInspektorID.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInspektorID.Location = New System.Drawing.Point(-210, -200)
        Me.txtInspektorID.MaxLength = 100
        Me.txtInspektorID.Name = "txtInspektorID"
        Me.txtInspektorID.Size = New System.Drawing.Size(136, 22)
        Me.txtInspektorID.TabIndex = 258
        '
        'txtInspektorHelpID
        '
        Me.txtInspektorHelpID.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInspektorHelpID.Location = New System.Drawing.Point(-1240, -200)
        Me.txtInspektorHelpID.MaxLength = 100
        Me.txtInspektorHelpID.Name = "txtInspektorHelpID"
        Me.txtInspektorHelpID.Size = New System.Drawing.Size(136, 22)
        Me.txtInspektorHelpID.TabIndex = 259
        '
        'PictureBoxKö
        '
        Me.PictureBoxKö.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBoxKö.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxKö.Location = New System.Drawing.Point(919, 133)
        Me.PictureBoxKö.Name = "PictureBoxKö"
        Me.PictureBoxKö.Size = New System.Drawing.Size(60, 80)
        Me.PictureBoxKö.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKö.TabIndex = 254
        Me.PictureBoxKö.TabStop = False
        Me.PictureBoxKö.Visible = False
        '
        'PicQR
        '
        Me.PicQR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicQR.Location = New System.Drawing.Point(916, 601)
        Me.PicQR.Name = "PicQR"
        Me.PicQR.Size = New System.Drawing.Size(35, 34)
        Me.PicQR.TabIndex = 253
        Me.PicQR.TabStop = False
        Me.PicQR.Visible = False
        '
        'btnBild
        '
        Me.btnBild.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBild.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBild.Image = CType(resources.GetObject("btnBild.Image"), System.Drawing.Image)
        Me.btnBild.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBild.Location = New System.Drawing.Point(928, 588)
        Me.btnBild.Name = "btnBild"
        Me.btnBild.Size = New System.Drawing.Size(25, 25)
        Me.btnBild.TabIndex = 252
        Me.btnBild.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBild.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(959, 590)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 110)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 56
        Me.PictureBox1.TabStop = False
        '
        'frmStandMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1081, 730)
        Me.Controls.Add(Me.txtInspektorHelpID)
        Me.Controls.Add(Me.txtInspektorID)
        Me.Controls.Add(Me.txtVetID)
        Me.Controls.Add(Me.GroupBoxStandQualität)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.txtZeichennummer)
        Me.Controls.Add(Me.PictureBoxKö)
        Me.Controls.Add(Me.PicQR)
        Me.Controls.Add(Me.btnBild)
        Me.Controls.Add(Me.GroupStandPflanzen)
        Me.Controls.Add(Me.txtHelpBeutenkennung)
        Me.Controls.Add(Me.txtHelpVolkID)
        Me.Controls.Add(Me.LbLID)
        Me.Controls.Add(Me.GroupBoxStand)
        Me.Controls.Add(Me.txtStandID)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.DGVStand)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtBildpfad)
        Me.Controls.Add(Me.lblBildpfad)
        Me.Controls.Add(Me.txtVetiMail)
        Me.Controls.Add(Me.txtVETIDHelp)
        Me.Controls.Add(Me.tbAusgabe)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmStandMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmStandMain"
        CType(Me.DGVStand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxStand.ResumeLayout(False)
        Me.GroupBoxStand.PerformLayout()
        Me.GroupBoxStandQualität.ResumeLayout(False)
        Me.GroupBoxStandQualität.PerformLayout()
        CType(Me.txtQ9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQ8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQ7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQ6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQ5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQ4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQ3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicQBaum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicQBlumen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicQPollen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicQNektar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicQPrämie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicQVölker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicQWasser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicQGelände, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicQAnfahrt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PICQInsgesamt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.GroupStandPflanzen.ResumeLayout(False)
        Me.GroupStandPflanzen.PerformLayout()
        CType(Me.DGVPflanzen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBoxKö, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicQR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceVeterinär, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceVölker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceDrucken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceHonig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStandPflanzen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSPflanzenSorten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceAuftragsPosititionen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStandbesuch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSHE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSKoordinate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSInspektor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSPacht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
