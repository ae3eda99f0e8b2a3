Partial Class frmZuchtKönigin
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZuchtKönigin))
        Me.DGVKö = New System.Windows.Forms.DataGridView()
        Me.BSKoenigin = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtVerhalten = New System.Windows.Forms.TextBox()
        Me.lblZuchtbuchnummer = New System.Windows.Forms.Label()
        Me.txtZuchtbuchNr = New System.Windows.Forms.TextBox()
        Me.lblLandesverbandNr = New System.Windows.Forms.Label()
        Me.txtLandesverbandNr = New System.Windows.Forms.TextBox()
        Me.lblBelegstellenNr = New System.Windows.Forms.Label()
        Me.txtBelegstellenNr = New System.Windows.Forms.TextBox()
        Me.lblBelegstelle = New System.Windows.Forms.Label()
        Me.txtBelegstelle = New System.Windows.Forms.TextBox()
        Me.lblLandesverband = New System.Windows.Forms.Label()
        Me.txtLandesverband = New System.Windows.Forms.TextBox()
        Me.txtZüchterNr = New System.Windows.Forms.TextBox()
        Me.lblZuechterNr = New System.Windows.Forms.Label()
        Me.radioBuckfast = New System.Windows.Forms.RadioButton()
        Me.GroupKönigin = New System.Windows.Forms.GroupBox()
        Me.lblKennung = New System.Windows.Forms.Label()
        Me.GroupBoxBuckis = New System.Windows.Forms.GroupBox()
        Me.lblAbstammung_M = New System.Windows.Forms.Label()
        Me.txtAbStammungMutter = New System.Windows.Forms.TextBox()
        Me.txtAbStammungDrohn = New System.Windows.Forms.TextBox()
        Me.lblAbstammung_D = New System.Windows.Forms.Label()
        Me.txtBuckiPedigree = New System.Windows.Forms.TextBox()
        Me.lblPedigree = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.lblBeutenkennung = New System.Windows.Forms.Label()
        Me.lblBeute = New System.Windows.Forms.Label()
        Me.lblkeinekoenigin = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnZB = New System.Windows.Forms.Button()
        Me.GroupVater = New System.Windows.Forms.GroupBox()
        Me.btnZuechterVater = New System.Windows.Forms.Button()
        Me.btnVerbandVater = New System.Windows.Forms.Button()
        Me.lblJ4A = New System.Windows.Forms.Label()
        Me.lblNr4A = New System.Windows.Forms.Label()
        Me.lblZ4A = New System.Windows.Forms.Label()
        Me.lblLV4A = New System.Windows.Forms.Label()
        Me.txtZ4ATextBox = New System.Windows.Forms.TextBox()
        Me.txtLV4ATextBox = New System.Windows.Forms.TextBox()
        Me.txtNR4ATextBox = New System.Windows.Forms.TextBox()
        Me.txtJ4ATextBox = New System.Windows.Forms.TextBox()
        Me.GroupMutter = New System.Windows.Forms.GroupBox()
        Me.btnZuechterMutter = New System.Windows.Forms.Button()
        Me.lblJ2A = New System.Windows.Forms.Label()
        Me.btnVerbandMutter = New System.Windows.Forms.Button()
        Me.lblNr2A = New System.Windows.Forms.Label()
        Me.lblZ2A = New System.Windows.Forms.Label()
        Me.lblLV2A = New System.Windows.Forms.Label()
        Me.txtLV2ATextBox = New System.Windows.Forms.TextBox()
        Me.txtJ2ATextBox = New System.Windows.Forms.TextBox()
        Me.txtNR2ATextBox = New System.Windows.Forms.TextBox()
        Me.txtZ2ATextBox = New System.Windows.Forms.TextBox()
        Me.GroupBoxBelegstelle = New System.Windows.Forms.GroupBox()
        Me.txtPaarungstypc = New System.Windows.Forms.ComboBox()
        Me.lblPaarungstyp = New System.Windows.Forms.Label()
        Me.lblStandName = New System.Windows.Forms.Label()
        Me.txtStand = New System.Windows.Forms.TextBox()
        Me.txtBelegKurz = New System.Windows.Forms.TextBox()
        Me.btnfremdeEinweiseln = New System.Windows.Forms.Button()
        Me.btneinweiseln = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lblZB6a = New System.Windows.Forms.Label()
        Me.lblZB7a = New System.Windows.Forms.Label()
        Me.lblZB12a = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Pic2b = New System.Windows.Forms.PictureBox()
        Me.Pic12a = New System.Windows.Forms.PictureBox()
        Me.lblSternchen = New System.Windows.Forms.Label()
        Me.Pic1b = New System.Windows.Forms.PictureBox()
        Me.Pic4b = New System.Windows.Forms.PictureBox()
        Me.Pic7a = New System.Windows.Forms.PictureBox()
        Me.Pic6a = New System.Windows.Forms.PictureBox()
        Me.Pic4a = New System.Windows.Forms.PictureBox()
        Me.Pic3a = New System.Windows.Forms.PictureBox()
        Me.lblZB2b = New System.Windows.Forms.Label()
        Me.lblZB2a = New System.Windows.Forms.Label()
        Me.lblZB4b = New System.Windows.Forms.Label()
        Me.lblZB3a = New System.Windows.Forms.Label()
        Me.lblZB4a = New System.Windows.Forms.Label()
        Me.Pic2a = New System.Windows.Forms.PictureBox()
        Me.txtErsteEilage = New System.Windows.Forms.TextBox()
        Me.txtSchlupftag = New System.Windows.Forms.TextBox()
        Me.btnNeutral = New System.Windows.Forms.Button()
        Me.btnweiss = New System.Windows.Forms.Button()
        Me.btnblau = New System.Windows.Forms.Button()
        Me.btngrün = New System.Windows.Forms.Button()
        Me.btngelb = New System.Windows.Forms.Button()
        Me.btnrot = New System.Windows.Forms.Button()
        Me.txtRasse = New System.Windows.Forms.ComboBox()
        Me.GroupStatus = New System.Windows.Forms.GroupBox()
        Me.chkgekört = New System.Windows.Forms.CheckBox()
        Me.chkZuchtvolk = New System.Windows.Forms.CheckBox()
        Me.chkNachzuchteignung = New System.Windows.Forms.CheckBox()
        Me.chkDrohnenvolk = New System.Windows.Forms.CheckBox()
        Me.chkPrüfvolk = New System.Windows.Forms.CheckBox()
        Me.txtZeichenFarbe = New System.Windows.Forms.TextBox()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.lblRasse = New System.Windows.Forms.Label()
        Me.lblErsteEilage = New System.Windows.Forms.Label()
        Me.lblGeburtsjahr = New System.Windows.Forms.Label()
        Me.txtZeichennummer = New System.Windows.Forms.TextBox()
        Me.lblZeichennummer = New System.Windows.Forms.Label()
        Me.lblZeichenfarbe = New System.Windows.Forms.Label()
        Me.PictureBoxKö = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtZüchterKurz = New System.Windows.Forms.TextBox()
        Me.btnZuechter = New System.Windows.Forms.Button()
        Me.btnVerband = New System.Windows.Forms.Button()
        Me.lblZüchtername = New System.Windows.Forms.Label()
        Me.txtZüchtername = New System.Windows.Forms.TextBox()
        Me.lblZuechterKurz = New System.Windows.Forms.Label()
        Me.lblVolkID = New System.Windows.Forms.Label()
        Me.GroupKöAuswahl = New System.Windows.Forms.GroupBox()
        Me.DGVKöAuswahl = New System.Windows.Forms.DataGridView()
        Me.lblZuchtbuch2 = New System.Windows.Forms.Label()
        Me.txtPaarungstyp = New System.Windows.Forms.TextBox()
        Me.lblKö = New System.Windows.Forms.Label()
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceRassen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourcePaarungstyp = New System.Windows.Forms.BindingSource(Me.components)
        Me.radioOther = New System.Windows.Forms.RadioButton()
        Me.BSZuchtbuch = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceBeurteilung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourcePaarung = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BindingSourceSelektion1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSZüchter = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSVerbände = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtPaarung = New System.Windows.Forms.TextBox()
        Me.txtBelegstellenID = New System.Windows.Forms.TextBox()
        Me.txtStandID = New System.Windows.Forms.TextBox()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSZuchtbuch = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSRasse = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSEinstellung = New System.Windows.Forms.ToolStripButton()
        Me.TSInternet = New System.Windows.Forms.ToolStripButton()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        CType(Me.DGVKö, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSKoenigin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupKönigin.SuspendLayout()
        Me.GroupBoxBuckis.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupVater.SuspendLayout()
        Me.GroupMutter.SuspendLayout()
        Me.GroupBoxBelegstelle.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic12a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic7a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic6a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic3a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupStatus.SuspendLayout()
        CType(Me.PictureBoxKö, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupKöAuswahl.SuspendLayout()
        CType(Me.DGVKöAuswahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceRassen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourcePaarungstyp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSZuchtbuch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceBeurteilung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourcePaarung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSelektion1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSZüchter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSVerbände, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGVKö
        '
        Me.DGVKö.AllowUserToAddRows = False
        Me.DGVKö.AllowUserToDeleteRows = False
        Me.DGVKö.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DGVKö.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVKö.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVKö.Location = New System.Drawing.Point(898, 564)
        Me.DGVKö.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DGVKö.Name = "DGVKö"
        Me.DGVKö.RowTemplate.Height = 30
        Me.DGVKö.Size = New System.Drawing.Size(98, 43)
        Me.DGVKö.TabIndex = 0
        Me.DGVKö.Visible = False
        '
        'txtVerhalten
        '
        Me.txtVerhalten.Location = New System.Drawing.Point(895, 187)
        Me.txtVerhalten.Name = "txtVerhalten"
        Me.txtVerhalten.Size = New System.Drawing.Size(90, 21)
        Me.txtVerhalten.TabIndex = 214
        Me.txtVerhalten.Visible = False
        '
        'lblZuchtbuchnummer
        '
        Me.lblZuchtbuchnummer.AutoSize = True
        Me.lblZuchtbuchnummer.Location = New System.Drawing.Point(330, 19)
        Me.lblZuchtbuchnummer.Name = "lblZuchtbuchnummer"
        Me.lblZuchtbuchnummer.Size = New System.Drawing.Size(128, 13)
        Me.lblZuchtbuchnummer.TabIndex = 168
        Me.lblZuchtbuchnummer.Text = "Zuchtbuchnummer"
        '
        'txtZuchtbuchNr
        '
        Me.txtZuchtbuchNr.Location = New System.Drawing.Point(487, 11)
        Me.txtZuchtbuchNr.Name = "txtZuchtbuchNr"
        Me.txtZuchtbuchNr.Size = New System.Drawing.Size(164, 21)
        Me.txtZuchtbuchNr.TabIndex = 163
        '
        'lblLandesverbandNr
        '
        Me.lblLandesverbandNr.AutoSize = True
        Me.lblLandesverbandNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLandesverbandNr.Location = New System.Drawing.Point(9, 115)
        Me.lblLandesverbandNr.Name = "lblLandesverbandNr"
        Me.lblLandesverbandNr.Size = New System.Drawing.Size(47, 13)
        Me.lblLandesverbandNr.TabIndex = 138
        Me.lblLandesverbandNr.Text = "LV.-Nr"
        '
        'txtLandesverbandNr
        '
        Me.txtLandesverbandNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLandesverbandNr.Location = New System.Drawing.Point(127, 107)
        Me.txtLandesverbandNr.MaxLength = 3
        Me.txtLandesverbandNr.Name = "txtLandesverbandNr"
        Me.txtLandesverbandNr.Size = New System.Drawing.Size(50, 21)
        Me.txtLandesverbandNr.TabIndex = 139
        '
        'lblBelegstellenNr
        '
        Me.lblBelegstellenNr.AutoSize = True
        Me.lblBelegstellenNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBelegstellenNr.Location = New System.Drawing.Point(11, 69)
        Me.lblBelegstellenNr.Name = "lblBelegstellenNr"
        Me.lblBelegstellenNr.Size = New System.Drawing.Size(141, 13)
        Me.lblBelegstellenNr.TabIndex = 162
        Me.lblBelegstellenNr.Text = "Belegstelle-Nr.\Kurz"
        '
        'txtBelegstellenNr
        '
        Me.txtBelegstellenNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBelegstellenNr.Location = New System.Drawing.Point(153, 61)
        Me.txtBelegstellenNr.MaxLength = 10
        Me.txtBelegstellenNr.Name = "txtBelegstellenNr"
        Me.txtBelegstellenNr.Size = New System.Drawing.Size(64, 21)
        Me.txtBelegstellenNr.TabIndex = 161
        '
        'lblBelegstelle
        '
        Me.lblBelegstelle.AutoSize = True
        Me.lblBelegstelle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBelegstelle.Location = New System.Drawing.Point(11, 46)
        Me.lblBelegstelle.Name = "lblBelegstelle"
        Me.lblBelegstelle.Size = New System.Drawing.Size(79, 13)
        Me.lblBelegstelle.TabIndex = 160
        Me.lblBelegstelle.Text = "Belegstelle"
        '
        'txtBelegstelle
        '
        Me.txtBelegstelle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBelegstelle.Location = New System.Drawing.Point(127, 38)
        Me.txtBelegstelle.MaxLength = 50
        Me.txtBelegstelle.Name = "txtBelegstelle"
        Me.txtBelegstelle.Size = New System.Drawing.Size(185, 21)
        Me.txtBelegstelle.TabIndex = 159
        '
        'lblLandesverband
        '
        Me.lblLandesverband.AutoSize = True
        Me.lblLandesverband.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLandesverband.Location = New System.Drawing.Point(9, 92)
        Me.lblLandesverband.Name = "lblLandesverband"
        Me.lblLandesverband.Size = New System.Drawing.Size(107, 13)
        Me.lblLandesverband.TabIndex = 137
        Me.lblLandesverband.Text = "Landesverband"
        '
        'txtLandesverband
        '
        Me.txtLandesverband.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLandesverband.Location = New System.Drawing.Point(127, 84)
        Me.txtLandesverband.MaxLength = 50
        Me.txtLandesverband.Name = "txtLandesverband"
        Me.txtLandesverband.Size = New System.Drawing.Size(143, 21)
        Me.txtLandesverband.TabIndex = 136
        '
        'txtZüchterNr
        '
        Me.txtZüchterNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZüchterNr.Location = New System.Drawing.Point(127, 38)
        Me.txtZüchterNr.MaxLength = 3
        Me.txtZüchterNr.Name = "txtZüchterNr"
        Me.txtZüchterNr.Size = New System.Drawing.Size(55, 21)
        Me.txtZüchterNr.TabIndex = 30
        '
        'lblZuechterNr
        '
        Me.lblZuechterNr.AutoSize = True
        Me.lblZuechterNr.Location = New System.Drawing.Point(9, 46)
        Me.lblZuechterNr.Name = "lblZuechterNr"
        Me.lblZuechterNr.Size = New System.Drawing.Size(82, 13)
        Me.lblZuechterNr.TabIndex = 158
        Me.lblZuechterNr.Text = "Züchter-Nr."
        '
        'radioBuckfast
        '
        Me.radioBuckfast.AutoSize = True
        Me.radioBuckfast.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.radioBuckfast.Location = New System.Drawing.Point(783, 0)
        Me.radioBuckfast.Name = "radioBuckfast"
        Me.radioBuckfast.Size = New System.Drawing.Size(117, 17)
        Me.radioBuckfast.TabIndex = 233
        Me.radioBuckfast.TabStop = True
        Me.radioBuckfast.Text = "Buckfast         "
        Me.radioBuckfast.UseVisualStyleBackColor = True
        '
        'GroupKönigin
        '
        Me.GroupKönigin.Controls.Add(Me.lblKennung)
        Me.GroupKönigin.Controls.Add(Me.GroupBoxBuckis)
        Me.GroupKönigin.Controls.Add(Me.PictureBox8)
        Me.GroupKönigin.Controls.Add(Me.PictureBox7)
        Me.GroupKönigin.Controls.Add(Me.lblBeutenkennung)
        Me.GroupKönigin.Controls.Add(Me.lblBeute)
        Me.GroupKönigin.Controls.Add(Me.lblkeinekoenigin)
        Me.GroupKönigin.Controls.Add(Me.Button1)
        Me.GroupKönigin.Controls.Add(Me.btnZB)
        Me.GroupKönigin.Controls.Add(Me.GroupVater)
        Me.GroupKönigin.Controls.Add(Me.GroupMutter)
        Me.GroupKönigin.Controls.Add(Me.GroupBoxBelegstelle)
        Me.GroupKönigin.Controls.Add(Me.btnfremdeEinweiseln)
        Me.GroupKönigin.Controls.Add(Me.btneinweiseln)
        Me.GroupKönigin.Controls.Add(Me.btnClose)
        Me.GroupKönigin.Controls.Add(Me.lblZB6a)
        Me.GroupKönigin.Controls.Add(Me.lblZB7a)
        Me.GroupKönigin.Controls.Add(Me.lblZB12a)
        Me.GroupKönigin.Controls.Add(Me.PictureBox6)
        Me.GroupKönigin.Controls.Add(Me.PictureBox5)
        Me.GroupKönigin.Controls.Add(Me.PictureBox4)
        Me.GroupKönigin.Controls.Add(Me.PictureBox2)
        Me.GroupKönigin.Controls.Add(Me.PictureBox1)
        Me.GroupKönigin.Controls.Add(Me.PictureBox3)
        Me.GroupKönigin.Controls.Add(Me.Pic2b)
        Me.GroupKönigin.Controls.Add(Me.Pic12a)
        Me.GroupKönigin.Controls.Add(Me.lblSternchen)
        Me.GroupKönigin.Controls.Add(Me.Pic1b)
        Me.GroupKönigin.Controls.Add(Me.Pic4b)
        Me.GroupKönigin.Controls.Add(Me.Pic7a)
        Me.GroupKönigin.Controls.Add(Me.Pic6a)
        Me.GroupKönigin.Controls.Add(Me.Pic4a)
        Me.GroupKönigin.Controls.Add(Me.Pic3a)
        Me.GroupKönigin.Controls.Add(Me.lblZB2b)
        Me.GroupKönigin.Controls.Add(Me.lblZB2a)
        Me.GroupKönigin.Controls.Add(Me.lblZB4b)
        Me.GroupKönigin.Controls.Add(Me.lblZB3a)
        Me.GroupKönigin.Controls.Add(Me.lblZB4a)
        Me.GroupKönigin.Controls.Add(Me.Pic2a)
        Me.GroupKönigin.Controls.Add(Me.txtErsteEilage)
        Me.GroupKönigin.Controls.Add(Me.txtZuchtbuchNr)
        Me.GroupKönigin.Controls.Add(Me.txtSchlupftag)
        Me.GroupKönigin.Controls.Add(Me.btnNeutral)
        Me.GroupKönigin.Controls.Add(Me.btnweiss)
        Me.GroupKönigin.Controls.Add(Me.lblZuchtbuchnummer)
        Me.GroupKönigin.Controls.Add(Me.btnblau)
        Me.GroupKönigin.Controls.Add(Me.btngrün)
        Me.GroupKönigin.Controls.Add(Me.btngelb)
        Me.GroupKönigin.Controls.Add(Me.btnrot)
        Me.GroupKönigin.Controls.Add(Me.txtRasse)
        Me.GroupKönigin.Controls.Add(Me.GroupStatus)
        Me.GroupKönigin.Controls.Add(Me.txtZeichenFarbe)
        Me.GroupKönigin.Controls.Add(Me.lblDatum)
        Me.GroupKönigin.Controls.Add(Me.lblRasse)
        Me.GroupKönigin.Controls.Add(Me.lblErsteEilage)
        Me.GroupKönigin.Controls.Add(Me.lblGeburtsjahr)
        Me.GroupKönigin.Controls.Add(Me.txtZeichennummer)
        Me.GroupKönigin.Controls.Add(Me.lblZeichennummer)
        Me.GroupKönigin.Controls.Add(Me.lblZeichenfarbe)
        Me.GroupKönigin.Controls.Add(Me.PictureBoxKö)
        Me.GroupKönigin.Controls.Add(Me.GroupBox1)
        Me.GroupKönigin.Location = New System.Drawing.Point(10, 60)
        Me.GroupKönigin.Name = "GroupKönigin"
        Me.GroupKönigin.Size = New System.Drawing.Size(986, 620)
        Me.GroupKönigin.TabIndex = 238
        Me.GroupKönigin.TabStop = False
        Me.GroupKönigin.Text = "Königin"
        '
        'lblKennung
        '
        Me.lblKennung.AutoSize = True
        Me.lblKennung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKennung.Location = New System.Drawing.Point(70, 0)
        Me.lblKennung.Name = "lblKennung"
        Me.lblKennung.Size = New System.Drawing.Size(11, 14)
        Me.lblKennung.TabIndex = 279
        Me.lblKennung.Text = "."
        Me.lblKennung.Visible = False
        '
        'GroupBoxBuckis
        '
        Me.GroupBoxBuckis.Controls.Add(Me.lblAbstammung_M)
        Me.GroupBoxBuckis.Controls.Add(Me.txtAbStammungMutter)
        Me.GroupBoxBuckis.Controls.Add(Me.txtAbStammungDrohn)
        Me.GroupBoxBuckis.Controls.Add(Me.lblAbstammung_D)
        Me.GroupBoxBuckis.Controls.Add(Me.txtBuckiPedigree)
        Me.GroupBoxBuckis.Controls.Add(Me.lblPedigree)
        Me.GroupBoxBuckis.Location = New System.Drawing.Point(660, 130)
        Me.GroupBoxBuckis.Name = "GroupBoxBuckis"
        Me.GroupBoxBuckis.Size = New System.Drawing.Size(320, 190)
        Me.GroupBoxBuckis.TabIndex = 295
        Me.GroupBoxBuckis.TabStop = False
        '
        'lblAbstammung_M
        '
        Me.lblAbstammung_M.AutoSize = True
        Me.lblAbstammung_M.Location = New System.Drawing.Point(8, 12)
        Me.lblAbstammung_M.Name = "lblAbstammung_M"
        Me.lblAbstammung_M.Size = New System.Drawing.Size(110, 13)
        Me.lblAbstammung_M.TabIndex = 251
        Me.lblAbstammung_M.Text = "Abstammung_M"
        Me.lblAbstammung_M.Visible = False
        '
        'txtAbStammungMutter
        '
        Me.txtAbStammungMutter.Location = New System.Drawing.Point(8, 28)
        Me.txtAbStammungMutter.Multiline = True
        Me.txtAbStammungMutter.Name = "txtAbStammungMutter"
        Me.txtAbStammungMutter.Size = New System.Drawing.Size(305, 25)
        Me.txtAbStammungMutter.TabIndex = 248
        Me.txtAbStammungMutter.Visible = False
        '
        'txtAbStammungDrohn
        '
        Me.txtAbStammungDrohn.Location = New System.Drawing.Point(8, 67)
        Me.txtAbStammungDrohn.Multiline = True
        Me.txtAbStammungDrohn.Name = "txtAbStammungDrohn"
        Me.txtAbStammungDrohn.Size = New System.Drawing.Size(305, 25)
        Me.txtAbStammungDrohn.TabIndex = 249
        Me.txtAbStammungDrohn.Visible = False
        '
        'lblAbstammung_D
        '
        Me.lblAbstammung_D.AutoSize = True
        Me.lblAbstammung_D.Location = New System.Drawing.Point(8, 51)
        Me.lblAbstammung_D.Name = "lblAbstammung_D"
        Me.lblAbstammung_D.Size = New System.Drawing.Size(109, 13)
        Me.lblAbstammung_D.TabIndex = 252
        Me.lblAbstammung_D.Text = "Abstammung_D"
        Me.lblAbstammung_D.Visible = False
        '
        'txtBuckiPedigree
        '
        Me.txtBuckiPedigree.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuckiPedigree.Location = New System.Drawing.Point(8, 111)
        Me.txtBuckiPedigree.Multiline = True
        Me.txtBuckiPedigree.Name = "txtBuckiPedigree"
        Me.txtBuckiPedigree.Size = New System.Drawing.Size(305, 73)
        Me.txtBuckiPedigree.TabIndex = 250
        Me.txtBuckiPedigree.Visible = False
        '
        'lblPedigree
        '
        Me.lblPedigree.AutoSize = True
        Me.lblPedigree.Location = New System.Drawing.Point(8, 91)
        Me.lblPedigree.Name = "lblPedigree"
        Me.lblPedigree.Size = New System.Drawing.Size(65, 13)
        Me.lblPedigree.TabIndex = 253
        Me.lblPedigree.Text = "Pedigree"
        Me.lblPedigree.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(621, 122)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(33, 40)
        Me.PictureBox8.TabIndex = 294
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(297, 246)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(33, 40)
        Me.PictureBox7.TabIndex = 293
        Me.PictureBox7.TabStop = False
        '
        'lblBeutenkennung
        '
        Me.lblBeutenkennung.AutoSize = True
        Me.lblBeutenkennung.BackColor = System.Drawing.Color.PaleGreen
        Me.lblBeutenkennung.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeutenkennung.Location = New System.Drawing.Point(450, 98)
        Me.lblBeutenkennung.Name = "lblBeutenkennung"
        Me.lblBeutenkennung.Size = New System.Drawing.Size(13, 16)
        Me.lblBeutenkennung.TabIndex = 292
        Me.lblBeutenkennung.Text = "."
        '
        'lblBeute
        '
        Me.lblBeute.AutoSize = True
        Me.lblBeute.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeute.Location = New System.Drawing.Point(450, 85)
        Me.lblBeute.Name = "lblBeute"
        Me.lblBeute.Size = New System.Drawing.Size(51, 16)
        Me.lblBeute.TabIndex = 291
        Me.lblBeute.Text = "Beute"
        '
        'lblkeinekoenigin
        '
        Me.lblkeinekoenigin.AutoSize = True
        Me.lblkeinekoenigin.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkeinekoenigin.ForeColor = System.Drawing.Color.Red
        Me.lblkeinekoenigin.Location = New System.Drawing.Point(299, 319)
        Me.lblkeinekoenigin.Name = "lblkeinekoenigin"
        Me.lblkeinekoenigin.Size = New System.Drawing.Size(11, 14)
        Me.lblkeinekoenigin.TabIndex = 2
        Me.lblkeinekoenigin.Text = "."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(299, 383)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 21)
        Me.Button1.TabIndex = 290
        Me.Button1.Text = "?"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnZB
        '
        Me.btnZB.Location = New System.Drawing.Point(464, 11)
        Me.btnZB.Name = "btnZB"
        Me.btnZB.Size = New System.Drawing.Size(21, 21)
        Me.btnZB.TabIndex = 289
        Me.btnZB.Text = "?"
        Me.btnZB.UseVisualStyleBackColor = True
        '
        'GroupVater
        '
        Me.GroupVater.Controls.Add(Me.btnZuechterVater)
        Me.GroupVater.Controls.Add(Me.btnVerbandVater)
        Me.GroupVater.Controls.Add(Me.lblJ4A)
        Me.GroupVater.Controls.Add(Me.lblNr4A)
        Me.GroupVater.Controls.Add(Me.lblZ4A)
        Me.GroupVater.Controls.Add(Me.lblLV4A)
        Me.GroupVater.Controls.Add(Me.txtZ4ATextBox)
        Me.GroupVater.Controls.Add(Me.txtLV4ATextBox)
        Me.GroupVater.Controls.Add(Me.txtNR4ATextBox)
        Me.GroupVater.Controls.Add(Me.txtJ4ATextBox)
        Me.GroupVater.Location = New System.Drawing.Point(645, 410)
        Me.GroupVater.Name = "GroupVater"
        Me.GroupVater.Size = New System.Drawing.Size(340, 175)
        Me.GroupVater.TabIndex = 288
        Me.GroupVater.TabStop = False
        Me.GroupVater.Text = "Vater"
        Me.GroupVater.Visible = False
        '
        'btnZuechterVater
        '
        Me.btnZuechterVater.Image = CType(resources.GetObject("btnZuechterVater.Image"), System.Drawing.Image)
        Me.btnZuechterVater.Location = New System.Drawing.Point(39, 127)
        Me.btnZuechterVater.Name = "btnZuechterVater"
        Me.btnZuechterVater.Size = New System.Drawing.Size(32, 35)
        Me.btnZuechterVater.TabIndex = 293
        Me.ToolTip1.SetToolTip(Me.btnZuechterVater, "Züchter aufrufen")
        Me.btnZuechterVater.UseVisualStyleBackColor = True
        '
        'btnVerbandVater
        '
        Me.btnVerbandVater.Image = CType(resources.GetObject("btnVerbandVater.Image"), System.Drawing.Image)
        Me.btnVerbandVater.Location = New System.Drawing.Point(6, 127)
        Me.btnVerbandVater.Name = "btnVerbandVater"
        Me.btnVerbandVater.Size = New System.Drawing.Size(32, 35)
        Me.btnVerbandVater.TabIndex = 292
        Me.ToolTip1.SetToolTip(Me.btnVerbandVater, "Verbände aufrufen")
        Me.btnVerbandVater.UseVisualStyleBackColor = True
        '
        'lblJ4A
        '
        Me.lblJ4A.AutoSize = True
        Me.lblJ4A.Location = New System.Drawing.Point(7, 98)
        Me.lblJ4A.Name = "lblJ4A"
        Me.lblJ4A.Size = New System.Drawing.Size(36, 13)
        Me.lblJ4A.TabIndex = 285
        Me.lblJ4A.Text = "Kurz"
        '
        'lblNr4A
        '
        Me.lblNr4A.AutoSize = True
        Me.lblNr4A.Location = New System.Drawing.Point(7, 71)
        Me.lblNr4A.Name = "lblNr4A"
        Me.lblNr4A.Size = New System.Drawing.Size(36, 13)
        Me.lblNr4A.TabIndex = 284
        Me.lblNr4A.Text = "Kurz"
        '
        'lblZ4A
        '
        Me.lblZ4A.AutoSize = True
        Me.lblZ4A.Location = New System.Drawing.Point(7, 46)
        Me.lblZ4A.Name = "lblZ4A"
        Me.lblZ4A.Size = New System.Drawing.Size(36, 13)
        Me.lblZ4A.TabIndex = 283
        Me.lblZ4A.Text = "Kurz"
        '
        'lblLV4A
        '
        Me.lblLV4A.AutoSize = True
        Me.lblLV4A.Location = New System.Drawing.Point(7, 22)
        Me.lblLV4A.Name = "lblLV4A"
        Me.lblLV4A.Size = New System.Drawing.Size(36, 13)
        Me.lblLV4A.TabIndex = 282
        Me.lblLV4A.Text = "Kurz"
        '
        'txtZ4ATextBox
        '
        Me.txtZ4ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZ4ATextBox.Location = New System.Drawing.Point(295, 39)
        Me.txtZ4ATextBox.MaxLength = 3
        Me.txtZ4ATextBox.Name = "txtZ4ATextBox"
        Me.txtZ4ATextBox.Size = New System.Drawing.Size(36, 21)
        Me.txtZ4ATextBox.TabIndex = 170
        Me.txtZ4ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtZ4ATextBox.Visible = False
        '
        'txtLV4ATextBox
        '
        Me.txtLV4ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLV4ATextBox.Location = New System.Drawing.Point(295, 15)
        Me.txtLV4ATextBox.MaxLength = 3
        Me.txtLV4ATextBox.Name = "txtLV4ATextBox"
        Me.txtLV4ATextBox.Size = New System.Drawing.Size(36, 21)
        Me.txtLV4ATextBox.TabIndex = 168
        Me.txtLV4ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLV4ATextBox.Visible = False
        '
        'txtNR4ATextBox
        '
        Me.txtNR4ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNR4ATextBox.Location = New System.Drawing.Point(284, 63)
        Me.txtNR4ATextBox.MaxLength = 5
        Me.txtNR4ATextBox.Name = "txtNR4ATextBox"
        Me.txtNR4ATextBox.Size = New System.Drawing.Size(47, 21)
        Me.txtNR4ATextBox.TabIndex = 172
        Me.txtNR4ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNR4ATextBox.Visible = False
        '
        'txtJ4ATextBox
        '
        Me.txtJ4ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJ4ATextBox.Location = New System.Drawing.Point(284, 91)
        Me.txtJ4ATextBox.MaxLength = 4
        Me.txtJ4ATextBox.Name = "txtJ4ATextBox"
        Me.txtJ4ATextBox.Size = New System.Drawing.Size(47, 21)
        Me.txtJ4ATextBox.TabIndex = 174
        Me.txtJ4ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtJ4ATextBox.Visible = False
        '
        'GroupMutter
        '
        Me.GroupMutter.Controls.Add(Me.btnZuechterMutter)
        Me.GroupMutter.Controls.Add(Me.lblJ2A)
        Me.GroupMutter.Controls.Add(Me.btnVerbandMutter)
        Me.GroupMutter.Controls.Add(Me.lblNr2A)
        Me.GroupMutter.Controls.Add(Me.lblZ2A)
        Me.GroupMutter.Controls.Add(Me.lblLV2A)
        Me.GroupMutter.Controls.Add(Me.txtLV2ATextBox)
        Me.GroupMutter.Controls.Add(Me.txtJ2ATextBox)
        Me.GroupMutter.Controls.Add(Me.txtNR2ATextBox)
        Me.GroupMutter.Controls.Add(Me.txtZ2ATextBox)
        Me.GroupMutter.Location = New System.Drawing.Point(6, 410)
        Me.GroupMutter.Name = "GroupMutter"
        Me.GroupMutter.Size = New System.Drawing.Size(340, 175)
        Me.GroupMutter.TabIndex = 287
        Me.GroupMutter.TabStop = False
        Me.GroupMutter.Text = "Mutter"
        Me.GroupMutter.Visible = False
        '
        'btnZuechterMutter
        '
        Me.btnZuechterMutter.Image = CType(resources.GetObject("btnZuechterMutter.Image"), System.Drawing.Image)
        Me.btnZuechterMutter.Location = New System.Drawing.Point(54, 127)
        Me.btnZuechterMutter.Name = "btnZuechterMutter"
        Me.btnZuechterMutter.Size = New System.Drawing.Size(32, 35)
        Me.btnZuechterMutter.TabIndex = 291
        Me.ToolTip1.SetToolTip(Me.btnZuechterMutter, "Züchter aufrufen")
        Me.btnZuechterMutter.UseVisualStyleBackColor = True
        '
        'lblJ2A
        '
        Me.lblJ2A.AutoSize = True
        Me.lblJ2A.Location = New System.Drawing.Point(11, 100)
        Me.lblJ2A.Name = "lblJ2A"
        Me.lblJ2A.Size = New System.Drawing.Size(36, 13)
        Me.lblJ2A.TabIndex = 281
        Me.lblJ2A.Text = "Kurz"
        '
        'btnVerbandMutter
        '
        Me.btnVerbandMutter.Image = CType(resources.GetObject("btnVerbandMutter.Image"), System.Drawing.Image)
        Me.btnVerbandMutter.Location = New System.Drawing.Point(21, 127)
        Me.btnVerbandMutter.Name = "btnVerbandMutter"
        Me.btnVerbandMutter.Size = New System.Drawing.Size(32, 35)
        Me.btnVerbandMutter.TabIndex = 290
        Me.ToolTip1.SetToolTip(Me.btnVerbandMutter, "Verbände aufrufen")
        Me.btnVerbandMutter.UseVisualStyleBackColor = True
        '
        'lblNr2A
        '
        Me.lblNr2A.AutoSize = True
        Me.lblNr2A.Location = New System.Drawing.Point(11, 73)
        Me.lblNr2A.Name = "lblNr2A"
        Me.lblNr2A.Size = New System.Drawing.Size(36, 13)
        Me.lblNr2A.TabIndex = 280
        Me.lblNr2A.Text = "Kurz"
        '
        'lblZ2A
        '
        Me.lblZ2A.AutoSize = True
        Me.lblZ2A.Location = New System.Drawing.Point(11, 48)
        Me.lblZ2A.Name = "lblZ2A"
        Me.lblZ2A.Size = New System.Drawing.Size(36, 13)
        Me.lblZ2A.TabIndex = 279
        Me.lblZ2A.Text = "Kurz"
        '
        'lblLV2A
        '
        Me.lblLV2A.AutoSize = True
        Me.lblLV2A.Location = New System.Drawing.Point(11, 24)
        Me.lblLV2A.Name = "lblLV2A"
        Me.lblLV2A.Size = New System.Drawing.Size(36, 13)
        Me.lblLV2A.TabIndex = 278
        Me.lblLV2A.Text = "Kurz"
        '
        'txtLV2ATextBox
        '
        Me.txtLV2ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLV2ATextBox.Location = New System.Drawing.Point(295, 15)
        Me.txtLV2ATextBox.MaxLength = 3
        Me.txtLV2ATextBox.Name = "txtLV2ATextBox"
        Me.txtLV2ATextBox.Size = New System.Drawing.Size(36, 21)
        Me.txtLV2ATextBox.TabIndex = 160
        Me.txtLV2ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLV2ATextBox.Visible = False
        '
        'txtJ2ATextBox
        '
        Me.txtJ2ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJ2ATextBox.Location = New System.Drawing.Point(284, 91)
        Me.txtJ2ATextBox.MaxLength = 4
        Me.txtJ2ATextBox.Name = "txtJ2ATextBox"
        Me.txtJ2ATextBox.Size = New System.Drawing.Size(47, 21)
        Me.txtJ2ATextBox.TabIndex = 166
        Me.txtJ2ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtJ2ATextBox.Visible = False
        '
        'txtNR2ATextBox
        '
        Me.txtNR2ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNR2ATextBox.Location = New System.Drawing.Point(284, 63)
        Me.txtNR2ATextBox.MaxLength = 5
        Me.txtNR2ATextBox.Name = "txtNR2ATextBox"
        Me.txtNR2ATextBox.Size = New System.Drawing.Size(47, 21)
        Me.txtNR2ATextBox.TabIndex = 164
        Me.txtNR2ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNR2ATextBox.Visible = False
        '
        'txtZ2ATextBox
        '
        Me.txtZ2ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZ2ATextBox.Location = New System.Drawing.Point(295, 39)
        Me.txtZ2ATextBox.MaxLength = 3
        Me.txtZ2ATextBox.Name = "txtZ2ATextBox"
        Me.txtZ2ATextBox.Size = New System.Drawing.Size(36, 21)
        Me.txtZ2ATextBox.TabIndex = 162
        Me.txtZ2ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtZ2ATextBox.Visible = False
        '
        'GroupBoxBelegstelle
        '
        Me.GroupBoxBelegstelle.Controls.Add(Me.txtPaarungstypc)
        Me.GroupBoxBelegstelle.Controls.Add(Me.txtBelegstelle)
        Me.GroupBoxBelegstelle.Controls.Add(Me.txtBelegstellenNr)
        Me.GroupBoxBelegstelle.Controls.Add(Me.lblBelegstelle)
        Me.GroupBoxBelegstelle.Controls.Add(Me.lblBelegstellenNr)
        Me.GroupBoxBelegstelle.Controls.Add(Me.lblPaarungstyp)
        Me.GroupBoxBelegstelle.Controls.Add(Me.lblStandName)
        Me.GroupBoxBelegstelle.Controls.Add(Me.txtStand)
        Me.GroupBoxBelegstelle.Controls.Add(Me.txtBelegKurz)
        Me.GroupBoxBelegstelle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxBelegstelle.Location = New System.Drawing.Point(660, 10)
        Me.GroupBoxBelegstelle.Name = "GroupBoxBelegstelle"
        Me.GroupBoxBelegstelle.Size = New System.Drawing.Size(320, 117)
        Me.GroupBoxBelegstelle.TabIndex = 286
        Me.GroupBoxBelegstelle.TabStop = False
        '
        'txtPaarungstypc
        '
        Me.txtPaarungstypc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaarungstypc.FormattingEnabled = True
        Me.txtPaarungstypc.Location = New System.Drawing.Point(127, 15)
        Me.txtPaarungstypc.Name = "txtPaarungstypc"
        Me.txtPaarungstypc.Size = New System.Drawing.Size(185, 21)
        Me.txtPaarungstypc.TabIndex = 248
        '
        'lblPaarungstyp
        '
        Me.lblPaarungstyp.AutoSize = True
        Me.lblPaarungstyp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaarungstyp.Location = New System.Drawing.Point(11, 23)
        Me.lblPaarungstyp.Name = "lblPaarungstyp"
        Me.lblPaarungstyp.Size = New System.Drawing.Size(89, 13)
        Me.lblPaarungstyp.TabIndex = 247
        Me.lblPaarungstyp.Text = "Paarungstyp"
        '
        'lblStandName
        '
        Me.lblStandName.AutoSize = True
        Me.lblStandName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandName.Location = New System.Drawing.Point(11, 92)
        Me.lblStandName.Name = "lblStandName"
        Me.lblStandName.Size = New System.Drawing.Size(44, 13)
        Me.lblStandName.TabIndex = 244
        Me.lblStandName.Text = "Stand"
        '
        'txtStand
        '
        Me.txtStand.Enabled = False
        Me.txtStand.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStand.Location = New System.Drawing.Point(127, 84)
        Me.txtStand.Name = "txtStand"
        Me.txtStand.Size = New System.Drawing.Size(185, 21)
        Me.txtStand.TabIndex = 240
        '
        'txtBelegKurz
        '
        Me.txtBelegKurz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBelegKurz.Location = New System.Drawing.Point(223, 61)
        Me.txtBelegKurz.MaxLength = 10
        Me.txtBelegKurz.Name = "txtBelegKurz"
        Me.txtBelegKurz.Size = New System.Drawing.Size(87, 21)
        Me.txtBelegKurz.TabIndex = 242
        '
        'btnfremdeEinweiseln
        '
        Me.btnfremdeEinweiseln.BackColor = System.Drawing.Color.LemonChiffon
        Me.btnfremdeEinweiseln.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfremdeEinweiseln.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnfremdeEinweiseln.Location = New System.Drawing.Point(445, 61)
        Me.btnfremdeEinweiseln.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnfremdeEinweiseln.Name = "btnfremdeEinweiseln"
        Me.btnfremdeEinweiseln.Size = New System.Drawing.Size(215, 21)
        Me.btnfremdeEinweiseln.TabIndex = 282
        Me.btnfremdeEinweiseln.Text = "fremde Königin einweiseln"
        Me.btnfremdeEinweiseln.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnfremdeEinweiseln.UseVisualStyleBackColor = False
        '
        'btneinweiseln
        '
        Me.btneinweiseln.BackColor = System.Drawing.Color.LemonChiffon
        Me.btneinweiseln.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btneinweiseln.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btneinweiseln.Location = New System.Drawing.Point(445, 38)
        Me.btneinweiseln.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btneinweiseln.Name = "btneinweiseln"
        Me.btneinweiseln.Size = New System.Drawing.Size(215, 21)
        Me.btneinweiseln.TabIndex = 281
        Me.btneinweiseln.Text = "Königin aus Zuchtbuch einweiseln"
        Me.btneinweiseln.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btneinweiseln.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(464, 196)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(38, 38)
        Me.btnClose.TabIndex = 280
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnClose, "Zuchtbuch-Auswahl schließen")
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.Visible = False
        '
        'lblZB6a
        '
        Me.lblZB6a.AutoSize = True
        Me.lblZB6a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZB6a.Location = New System.Drawing.Point(436, 493)
        Me.lblZB6a.Name = "lblZB6a"
        Me.lblZB6a.Size = New System.Drawing.Size(18, 13)
        Me.lblZB6a.TabIndex = 275
        Me.lblZB6a.Text = "6a"
        '
        'lblZB7a
        '
        Me.lblZB7a.AutoSize = True
        Me.lblZB7a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZB7a.Location = New System.Drawing.Point(539, 493)
        Me.lblZB7a.Name = "lblZB7a"
        Me.lblZB7a.Size = New System.Drawing.Size(18, 13)
        Me.lblZB7a.TabIndex = 274
        Me.lblZB7a.Text = "7a"
        '
        'lblZB12a
        '
        Me.lblZB12a.AutoSize = True
        Me.lblZB12a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZB12a.Location = New System.Drawing.Point(646, 493)
        Me.lblZB12a.Name = "lblZB12a"
        Me.lblZB12a.Size = New System.Drawing.Size(24, 13)
        Me.lblZB12a.TabIndex = 273
        Me.lblZB12a.Text = "12a"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(672, 447)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(33, 40)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 272
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(584, 447)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(33, 40)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 271
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(464, 447)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(33, 40)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 270
        Me.PictureBox4.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(374, 447)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(33, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 269
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(584, 259)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 268
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(370, 259)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(33, 40)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 267
        Me.PictureBox3.TabStop = False
        '
        'Pic2b
        '
        Me.Pic2b.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Pic2b.Image = CType(resources.GetObject("Pic2b.Image"), System.Drawing.Image)
        Me.Pic2b.Location = New System.Drawing.Point(439, 339)
        Me.Pic2b.Name = "Pic2b"
        Me.Pic2b.Size = New System.Drawing.Size(80, 100)
        Me.Pic2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic2b.TabIndex = 266
        Me.Pic2b.TabStop = False
        '
        'Pic12a
        '
        Me.Pic12a.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Pic12a.Image = CType(resources.GetObject("Pic12a.Image"), System.Drawing.Image)
        Me.Pic12a.Location = New System.Drawing.Point(649, 510)
        Me.Pic12a.Name = "Pic12a"
        Me.Pic12a.Size = New System.Drawing.Size(80, 100)
        Me.Pic12a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic12a.TabIndex = 265
        Me.Pic12a.TabStop = False
        '
        'lblSternchen
        '
        Me.lblSternchen.AutoSize = True
        Me.lblSternchen.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSternchen.Location = New System.Drawing.Point(492, 179)
        Me.lblSternchen.Name = "lblSternchen"
        Me.lblSternchen.Size = New System.Drawing.Size(27, 25)
        Me.lblSternchen.TabIndex = 263
        Me.lblSternchen.Text = "*"
        '
        'Pic1b
        '
        Me.Pic1b.Image = CType(resources.GetObject("Pic1b.Image"), System.Drawing.Image)
        Me.Pic1b.Location = New System.Drawing.Point(559, 140)
        Me.Pic1b.Name = "Pic1b"
        Me.Pic1b.Size = New System.Drawing.Size(80, 100)
        Me.Pic1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic1b.TabIndex = 262
        Me.Pic1b.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic1b, "Anpaarung (Drohnenvok)")
        '
        'Pic4b
        '
        Me.Pic4b.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Pic4b.Image = CType(resources.GetObject("Pic4b.Image"), System.Drawing.Image)
        Me.Pic4b.Location = New System.Drawing.Point(649, 338)
        Me.Pic4b.Name = "Pic4b"
        Me.Pic4b.Size = New System.Drawing.Size(80, 100)
        Me.Pic4b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic4b.TabIndex = 261
        Me.Pic4b.TabStop = False
        '
        'Pic7a
        '
        Me.Pic7a.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Pic7a.Image = CType(resources.GetObject("Pic7a.Image"), System.Drawing.Image)
        Me.Pic7a.Location = New System.Drawing.Point(559, 510)
        Me.Pic7a.Name = "Pic7a"
        Me.Pic7a.Size = New System.Drawing.Size(80, 100)
        Me.Pic7a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic7a.TabIndex = 260
        Me.Pic7a.TabStop = False
        '
        'Pic6a
        '
        Me.Pic6a.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Pic6a.Image = CType(resources.GetObject("Pic6a.Image"), System.Drawing.Image)
        Me.Pic6a.Location = New System.Drawing.Point(439, 510)
        Me.Pic6a.Name = "Pic6a"
        Me.Pic6a.Size = New System.Drawing.Size(80, 100)
        Me.Pic6a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic6a.TabIndex = 259
        Me.Pic6a.TabStop = False
        '
        'Pic4a
        '
        Me.Pic4a.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Pic4a.Image = CType(resources.GetObject("Pic4a.Image"), System.Drawing.Image)
        Me.Pic4a.Location = New System.Drawing.Point(559, 338)
        Me.Pic4a.Name = "Pic4a"
        Me.Pic4a.Size = New System.Drawing.Size(80, 100)
        Me.Pic4a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic4a.TabIndex = 258
        Me.Pic4a.TabStop = False
        '
        'Pic3a
        '
        Me.Pic3a.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Pic3a.Image = CType(resources.GetObject("Pic3a.Image"), System.Drawing.Image)
        Me.Pic3a.Location = New System.Drawing.Point(349, 510)
        Me.Pic3a.Name = "Pic3a"
        Me.Pic3a.Size = New System.Drawing.Size(80, 100)
        Me.Pic3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic3a.TabIndex = 254
        Me.Pic3a.TabStop = False
        '
        'lblZB2b
        '
        Me.lblZB2b.AutoSize = True
        Me.lblZB2b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZB2b.Location = New System.Drawing.Point(410, 321)
        Me.lblZB2b.Name = "lblZB2b"
        Me.lblZB2b.Size = New System.Drawing.Size(19, 13)
        Me.lblZB2b.TabIndex = 253
        Me.lblZB2b.Text = "2b"
        '
        'lblZB2a
        '
        Me.lblZB2a.AutoSize = True
        Me.lblZB2a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZB2a.Location = New System.Drawing.Point(306, 321)
        Me.lblZB2a.Name = "lblZB2a"
        Me.lblZB2a.Size = New System.Drawing.Size(18, 13)
        Me.lblZB2a.TabIndex = 252
        Me.lblZB2a.Text = "2a"
        '
        'lblZB4b
        '
        Me.lblZB4b.AutoSize = True
        Me.lblZB4b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZB4b.Location = New System.Drawing.Point(646, 321)
        Me.lblZB4b.Name = "lblZB4b"
        Me.lblZB4b.Size = New System.Drawing.Size(19, 13)
        Me.lblZB4b.TabIndex = 251
        Me.lblZB4b.Text = "4b"
        '
        'lblZB3a
        '
        Me.lblZB3a.AutoSize = True
        Me.lblZB3a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZB3a.Location = New System.Drawing.Point(327, 501)
        Me.lblZB3a.Name = "lblZB3a"
        Me.lblZB3a.Size = New System.Drawing.Size(18, 13)
        Me.lblZB3a.TabIndex = 250
        Me.lblZB3a.Text = "3a"
        '
        'lblZB4a
        '
        Me.lblZB4a.AutoSize = True
        Me.lblZB4a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZB4a.Location = New System.Drawing.Point(539, 321)
        Me.lblZB4a.Name = "lblZB4a"
        Me.lblZB4a.Size = New System.Drawing.Size(18, 13)
        Me.lblZB4a.TabIndex = 249
        Me.lblZB4a.Text = "4a"
        '
        'Pic2a
        '
        Me.Pic2a.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Pic2a.Image = CType(resources.GetObject("Pic2a.Image"), System.Drawing.Image)
        Me.Pic2a.Location = New System.Drawing.Point(349, 339)
        Me.Pic2a.Name = "Pic2a"
        Me.Pic2a.Size = New System.Drawing.Size(80, 100)
        Me.Pic2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic2a.TabIndex = 247
        Me.Pic2a.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic2a, "Mutter")
        '
        'txtErsteEilage
        '
        Me.txtErsteEilage.Location = New System.Drawing.Point(183, 67)
        Me.txtErsteEilage.Name = "txtErsteEilage"
        Me.txtErsteEilage.Size = New System.Drawing.Size(79, 21)
        Me.txtErsteEilage.TabIndex = 246
        '
        'txtSchlupftag
        '
        Me.txtSchlupftag.Location = New System.Drawing.Point(183, 40)
        Me.txtSchlupftag.Name = "txtSchlupftag"
        Me.txtSchlupftag.Size = New System.Drawing.Size(79, 21)
        Me.txtSchlupftag.TabIndex = 245
        '
        'btnNeutral
        '
        Me.btnNeutral.BackColor = System.Drawing.Color.SaddleBrown
        Me.btnNeutral.Location = New System.Drawing.Point(150, 120)
        Me.btnNeutral.Name = "btnNeutral"
        Me.btnNeutral.Size = New System.Drawing.Size(20, 23)
        Me.btnNeutral.TabIndex = 197
        Me.btnNeutral.UseVisualStyleBackColor = False
        '
        'btnweiss
        '
        Me.btnweiss.BackColor = System.Drawing.Color.White
        Me.btnweiss.Location = New System.Drawing.Point(210, 120)
        Me.btnweiss.Name = "btnweiss"
        Me.btnweiss.Size = New System.Drawing.Size(20, 23)
        Me.btnweiss.TabIndex = 196
        Me.btnweiss.UseVisualStyleBackColor = False
        '
        'btnblau
        '
        Me.btnblau.BackColor = System.Drawing.Color.Blue
        Me.btnblau.Location = New System.Drawing.Point(190, 120)
        Me.btnblau.Name = "btnblau"
        Me.btnblau.Size = New System.Drawing.Size(20, 23)
        Me.btnblau.TabIndex = 195
        Me.btnblau.UseVisualStyleBackColor = False
        '
        'btngrün
        '
        Me.btngrün.BackColor = System.Drawing.Color.Lime
        Me.btngrün.Location = New System.Drawing.Point(170, 120)
        Me.btngrün.Name = "btngrün"
        Me.btngrün.Size = New System.Drawing.Size(20, 23)
        Me.btngrün.TabIndex = 194
        Me.btngrün.UseVisualStyleBackColor = False
        '
        'btngelb
        '
        Me.btngelb.BackColor = System.Drawing.Color.Yellow
        Me.btngelb.Location = New System.Drawing.Point(230, 120)
        Me.btngelb.Name = "btngelb"
        Me.btngelb.Size = New System.Drawing.Size(20, 23)
        Me.btngelb.TabIndex = 193
        Me.btngelb.UseVisualStyleBackColor = False
        '
        'btnrot
        '
        Me.btnrot.BackColor = System.Drawing.Color.Red
        Me.btnrot.Location = New System.Drawing.Point(250, 120)
        Me.btnrot.Name = "btnrot"
        Me.btnrot.Size = New System.Drawing.Size(20, 23)
        Me.btnrot.TabIndex = 192
        Me.btnrot.UseVisualStyleBackColor = False
        '
        'txtRasse
        '
        Me.txtRasse.FormattingEnabled = True
        Me.txtRasse.Location = New System.Drawing.Point(183, 11)
        Me.txtRasse.Name = "txtRasse"
        Me.txtRasse.Size = New System.Drawing.Size(141, 21)
        Me.txtRasse.TabIndex = 166
        '
        'GroupStatus
        '
        Me.GroupStatus.Controls.Add(Me.chkgekört)
        Me.GroupStatus.Controls.Add(Me.chkZuchtvolk)
        Me.GroupStatus.Controls.Add(Me.chkNachzuchteignung)
        Me.GroupStatus.Controls.Add(Me.chkDrohnenvolk)
        Me.GroupStatus.Controls.Add(Me.chkPrüfvolk)
        Me.GroupStatus.Location = New System.Drawing.Point(6, 145)
        Me.GroupStatus.Name = "GroupStatus"
        Me.GroupStatus.Size = New System.Drawing.Size(285, 95)
        Me.GroupStatus.TabIndex = 179
        Me.GroupStatus.TabStop = False
        Me.GroupStatus.Text = "Status"
        '
        'chkgekört
        '
        Me.chkgekört.AutoSize = True
        Me.chkgekört.Location = New System.Drawing.Point(123, 66)
        Me.chkgekört.Name = "chkgekört"
        Me.chkgekört.Size = New System.Drawing.Size(97, 17)
        Me.chkgekört.TabIndex = 13
        Me.chkgekört.Text = "gekört       "
        Me.chkgekört.UseVisualStyleBackColor = True
        '
        'chkZuchtvolk
        '
        Me.chkZuchtvolk.AutoSize = True
        Me.chkZuchtvolk.Location = New System.Drawing.Point(10, 43)
        Me.chkZuchtvolk.Name = "chkZuchtvolk"
        Me.chkZuchtvolk.Size = New System.Drawing.Size(90, 17)
        Me.chkZuchtvolk.TabIndex = 12
        Me.chkZuchtvolk.Text = "Zuchtvolk"
        Me.chkZuchtvolk.UseVisualStyleBackColor = True
        '
        'chkNachzuchteignung
        '
        Me.chkNachzuchteignung.AutoSize = True
        Me.chkNachzuchteignung.Location = New System.Drawing.Point(10, 20)
        Me.chkNachzuchteignung.Name = "chkNachzuchteignung"
        Me.chkNachzuchteignung.Size = New System.Drawing.Size(145, 17)
        Me.chkNachzuchteignung.TabIndex = 11
        Me.chkNachzuchteignung.Text = "Nachzuchteignung"
        Me.chkNachzuchteignung.UseVisualStyleBackColor = True
        '
        'chkDrohnenvolk
        '
        Me.chkDrohnenvolk.AutoSize = True
        Me.chkDrohnenvolk.Location = New System.Drawing.Point(10, 66)
        Me.chkDrohnenvolk.Name = "chkDrohnenvolk"
        Me.chkDrohnenvolk.Size = New System.Drawing.Size(121, 17)
        Me.chkDrohnenvolk.TabIndex = 10
        Me.chkDrohnenvolk.Text = "Drohnenvolk   "
        Me.chkDrohnenvolk.UseVisualStyleBackColor = True
        '
        'chkPrüfvolk
        '
        Me.chkPrüfvolk.AutoSize = True
        Me.chkPrüfvolk.Location = New System.Drawing.Point(123, 43)
        Me.chkPrüfvolk.Name = "chkPrüfvolk"
        Me.chkPrüfvolk.Size = New System.Drawing.Size(81, 17)
        Me.chkPrüfvolk.TabIndex = 9
        Me.chkPrüfvolk.Text = "Prüfvolk"
        Me.chkPrüfvolk.UseVisualStyleBackColor = True
        '
        'txtZeichenFarbe
        '
        Me.txtZeichenFarbe.BackColor = System.Drawing.SystemColors.Control
        Me.txtZeichenFarbe.Enabled = False
        Me.txtZeichenFarbe.Location = New System.Drawing.Point(-250, 94)
        Me.txtZeichenFarbe.Name = "txtZeichenFarbe"
        Me.txtZeichenFarbe.Size = New System.Drawing.Size(20, 21)
        Me.txtZeichenFarbe.TabIndex = 169
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(-78, 203)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(49, 13)
        Me.lblDatum.TabIndex = 147
        Me.lblDatum.Text = "Datum"
        '
        'lblRasse
        '
        Me.lblRasse.AutoSize = True
        Me.lblRasse.Location = New System.Drawing.Point(10, 19)
        Me.lblRasse.Name = "lblRasse"
        Me.lblRasse.Size = New System.Drawing.Size(45, 13)
        Me.lblRasse.TabIndex = 119
        Me.lblRasse.Text = "Rasse"
        '
        'lblErsteEilage
        '
        Me.lblErsteEilage.AutoSize = True
        Me.lblErsteEilage.Location = New System.Drawing.Point(10, 70)
        Me.lblErsteEilage.Name = "lblErsteEilage"
        Me.lblErsteEilage.Size = New System.Drawing.Size(81, 13)
        Me.lblErsteEilage.TabIndex = 127
        Me.lblErsteEilage.Text = "ErsteEilage"
        '
        'lblGeburtsjahr
        '
        Me.lblGeburtsjahr.AutoSize = True
        Me.lblGeburtsjahr.Location = New System.Drawing.Point(10, 43)
        Me.lblGeburtsjahr.Name = "lblGeburtsjahr"
        Me.lblGeburtsjahr.Size = New System.Drawing.Size(76, 13)
        Me.lblGeburtsjahr.TabIndex = 120
        Me.lblGeburtsjahr.Text = "Schlüpftag"
        '
        'txtZeichennummer
        '
        Me.txtZeichennummer.Location = New System.Drawing.Point(183, 94)
        Me.txtZeichennummer.MaxLength = 2
        Me.txtZeichennummer.Name = "txtZeichennummer"
        Me.txtZeichennummer.Size = New System.Drawing.Size(39, 21)
        Me.txtZeichennummer.TabIndex = 5
        '
        'lblZeichennummer
        '
        Me.lblZeichennummer.AutoSize = True
        Me.lblZeichennummer.Location = New System.Drawing.Point(10, 89)
        Me.lblZeichennummer.Name = "lblZeichennummer"
        Me.lblZeichennummer.Size = New System.Drawing.Size(112, 13)
        Me.lblZeichennummer.TabIndex = 124
        Me.lblZeichennummer.Text = "Zeichennummer"
        '
        'lblZeichenfarbe
        '
        Me.lblZeichenfarbe.AutoSize = True
        Me.lblZeichenfarbe.Location = New System.Drawing.Point(10, 114)
        Me.lblZeichenfarbe.Name = "lblZeichenfarbe"
        Me.lblZeichenfarbe.Size = New System.Drawing.Size(93, 13)
        Me.lblZeichenfarbe.TabIndex = 123
        Me.lblZeichenfarbe.Text = "Zeichenfarbe"
        '
        'PictureBoxKö
        '
        Me.PictureBoxKö.Location = New System.Drawing.Point(290, 38)
        Me.PictureBoxKö.Name = "PictureBoxKö"
        Me.PictureBoxKö.Size = New System.Drawing.Size(154, 202)
        Me.PictureBoxKö.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxKö.TabIndex = 189
        Me.PictureBoxKö.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxKö, "Königin im Volk")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtZüchterKurz)
        Me.GroupBox1.Controls.Add(Me.btnZuechter)
        Me.GroupBox1.Controls.Add(Me.btnVerband)
        Me.GroupBox1.Controls.Add(Me.lblZuechterNr)
        Me.GroupBox1.Controls.Add(Me.txtZüchterNr)
        Me.GroupBox1.Controls.Add(Me.lblZüchtername)
        Me.GroupBox1.Controls.Add(Me.txtZüchtername)
        Me.GroupBox1.Controls.Add(Me.lblLandesverbandNr)
        Me.GroupBox1.Controls.Add(Me.lblZuechterKurz)
        Me.GroupBox1.Controls.Add(Me.lblLandesverband)
        Me.GroupBox1.Controls.Add(Me.txtLandesverband)
        Me.GroupBox1.Controls.Add(Me.txtLandesverbandNr)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 246)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(287, 158)
        Me.GroupBox1.TabIndex = 285
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Züchter und LV"
        '
        'txtZüchterKurz
        '
        Me.txtZüchterKurz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZüchterKurz.Location = New System.Drawing.Point(127, 61)
        Me.txtZüchterKurz.MaxLength = 10
        Me.txtZüchterKurz.Name = "txtZüchterKurz"
        Me.txtZüchterKurz.Size = New System.Drawing.Size(56, 21)
        Me.txtZüchterKurz.TabIndex = 276
        '
        'btnZuechter
        '
        Me.btnZuechter.Image = CType(resources.GetObject("btnZuechter.Image"), System.Drawing.Image)
        Me.btnZuechter.Location = New System.Drawing.Point(238, 47)
        Me.btnZuechter.Name = "btnZuechter"
        Me.btnZuechter.Size = New System.Drawing.Size(32, 35)
        Me.btnZuechter.TabIndex = 284
        Me.ToolTip1.SetToolTip(Me.btnZuechter, "Züchter aufrufen")
        Me.btnZuechter.UseVisualStyleBackColor = True
        '
        'btnVerband
        '
        Me.btnVerband.Image = CType(resources.GetObject("btnVerband.Image"), System.Drawing.Image)
        Me.btnVerband.Location = New System.Drawing.Point(238, 114)
        Me.btnVerband.Name = "btnVerband"
        Me.btnVerband.Size = New System.Drawing.Size(32, 35)
        Me.btnVerband.TabIndex = 283
        Me.ToolTip1.SetToolTip(Me.btnVerband, "Verbände aufrufen")
        Me.btnVerband.UseVisualStyleBackColor = True
        '
        'lblZüchtername
        '
        Me.lblZüchtername.AutoSize = True
        Me.lblZüchtername.Location = New System.Drawing.Point(9, 23)
        Me.lblZüchtername.Name = "lblZüchtername"
        Me.lblZüchtername.Size = New System.Drawing.Size(93, 13)
        Me.lblZüchtername.TabIndex = 140
        Me.lblZüchtername.Text = "Züchtername"
        '
        'txtZüchtername
        '
        Me.txtZüchtername.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZüchtername.Location = New System.Drawing.Point(127, 15)
        Me.txtZüchtername.MaxLength = 35
        Me.txtZüchtername.Name = "txtZüchtername"
        Me.txtZüchtername.Size = New System.Drawing.Size(143, 21)
        Me.txtZüchtername.TabIndex = 143
        '
        'lblZuechterKurz
        '
        Me.lblZuechterKurz.AutoSize = True
        Me.lblZuechterKurz.Location = New System.Drawing.Point(9, 69)
        Me.lblZuechterKurz.Name = "lblZuechterKurz"
        Me.lblZuechterKurz.Size = New System.Drawing.Size(36, 13)
        Me.lblZuechterKurz.TabIndex = 277
        Me.lblZuechterKurz.Text = "Kurz"
        '
        'lblVolkID
        '
        Me.lblVolkID.AutoSize = True
        Me.lblVolkID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolkID.Location = New System.Drawing.Point(3, 61)
        Me.lblVolkID.Name = "lblVolkID"
        Me.lblVolkID.Size = New System.Drawing.Size(11, 13)
        Me.lblVolkID.TabIndex = 165
        Me.lblVolkID.Text = "."
        Me.lblVolkID.Visible = False
        '
        'GroupKöAuswahl
        '
        Me.GroupKöAuswahl.Controls.Add(Me.DGVKöAuswahl)
        Me.GroupKöAuswahl.Location = New System.Drawing.Point(6, 689)
        Me.GroupKöAuswahl.Name = "GroupKöAuswahl"
        Me.GroupKöAuswahl.Size = New System.Drawing.Size(974, 398)
        Me.GroupKöAuswahl.TabIndex = 251
        Me.GroupKöAuswahl.TabStop = False
        Me.GroupKöAuswahl.Text = "Königin-Auswahl"
        '
        'DGVKöAuswahl
        '
        Me.DGVKöAuswahl.AllowUserToAddRows = False
        Me.DGVKöAuswahl.AllowUserToDeleteRows = False
        Me.DGVKöAuswahl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DGVKöAuswahl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVKöAuswahl.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVKöAuswahl.Location = New System.Drawing.Point(6, 13)
        Me.DGVKöAuswahl.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DGVKöAuswahl.Name = "DGVKöAuswahl"
        Me.DGVKöAuswahl.RowTemplate.Height = 30
        Me.DGVKöAuswahl.Size = New System.Drawing.Size(962, 380)
        Me.DGVKöAuswahl.TabIndex = 1
        '
        'lblZuchtbuch2
        '
        Me.lblZuchtbuch2.AutoSize = True
        Me.lblZuchtbuch2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZuchtbuch2.Location = New System.Drawing.Point(226, 350)
        Me.lblZuchtbuch2.Name = "lblZuchtbuch2"
        Me.lblZuchtbuch2.Size = New System.Drawing.Size(58, 11)
        Me.lblZuchtbuch2.TabIndex = 256
        Me.lblZuchtbuch2.Text = "Zuchtbuch-Nr."
        Me.lblZuchtbuch2.Visible = False
        '
        'txtPaarungstyp
        '
        Me.txtPaarungstyp.Enabled = False
        Me.txtPaarungstyp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaarungstyp.Location = New System.Drawing.Point(897, 214)
        Me.txtPaarungstyp.Name = "txtPaarungstyp"
        Me.txtPaarungstyp.Size = New System.Drawing.Size(88, 21)
        Me.txtPaarungstyp.TabIndex = 248
        Me.txtPaarungstyp.Visible = False
        '
        'lblKö
        '
        Me.lblKö.AutoSize = True
        Me.lblKö.BackColor = System.Drawing.Color.Lime
        Me.lblKö.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKö.Location = New System.Drawing.Point(378, 150)
        Me.lblKö.Name = "lblKö"
        Me.lblKö.Size = New System.Drawing.Size(16, 16)
        Me.lblKö.TabIndex = 191
        Me.lblKö.Text = "  "
        '
        'BindingSourceEinstellungen
        '
        '
        'BindingSourceRassen
        '
        '
        'BindingSourcePaarungstyp
        '
        '
        'radioOther
        '
        Me.radioOther.AutoSize = True
        Me.radioOther.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.radioOther.Location = New System.Drawing.Point(783, 20)
        Me.radioOther.Name = "radioOther"
        Me.radioOther.Size = New System.Drawing.Size(84, 17)
        Me.radioOther.TabIndex = 250
        Me.radioOther.TabStop = True
        Me.radioOther.Text = "Andere   "
        Me.radioOther.UseVisualStyleBackColor = True
        '
        'BSZuchtbuch
        '
        '
        'BindingSourceBeurteilung
        '
        '
        'BindingSourcePaarung
        '
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 20000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'BindingSourceSelektion1
        '
        '
        'BSZüchter
        '
        '
        'BSVerbände
        '
        '
        'txtPaarung
        '
        Me.txtPaarung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaarung.Location = New System.Drawing.Point(895, 83)
        Me.txtPaarung.MaxLength = 10
        Me.txtPaarung.Name = "txtPaarung"
        Me.txtPaarung.Size = New System.Drawing.Size(90, 21)
        Me.txtPaarung.TabIndex = 277
        '
        'txtBelegstellenID
        '
        Me.txtBelegstellenID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBelegstellenID.Location = New System.Drawing.Point(895, 135)
        Me.txtBelegstellenID.MaxLength = 10
        Me.txtBelegstellenID.Name = "txtBelegstellenID"
        Me.txtBelegstellenID.Size = New System.Drawing.Size(90, 21)
        Me.txtBelegstellenID.TabIndex = 278
        '
        'txtStandID
        '
        Me.txtStandID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStandID.Location = New System.Drawing.Point(895, 110)
        Me.txtStandID.MaxLength = 10
        Me.txtStandID.Name = "txtStandID"
        Me.txtStandID.Size = New System.Drawing.Size(90, 21)
        Me.txtStandID.TabIndex = 252
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSSave, Me.ToolStripSeparator1, Me.TSZuchtbuch, Me.ToolStripSeparator7, Me.TSRasse, Me.ToolStripSeparator5, Me.TSEinstellung, Me.TSInternet, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.TStrip1.TabIndex = 279
        Me.TStrip1.Text = "TS"
        '
        'TSSave
        '
        Me.TSSave.Image = CType(resources.GetObject("TSSave.Image"), System.Drawing.Image)
        Me.TSSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSSave.Name = "TSSave"
        Me.TSSave.Size = New System.Drawing.Size(62, 49)
        Me.TSSave.Text = "Speichern"
        Me.TSSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'TSZuchtbuch
        '
        Me.TSZuchtbuch.Image = CType(resources.GetObject("TSZuchtbuch.Image"), System.Drawing.Image)
        Me.TSZuchtbuch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSZuchtbuch.Name = "TSZuchtbuch"
        Me.TSZuchtbuch.Size = New System.Drawing.Size(66, 49)
        Me.TSZuchtbuch.Text = "Zuchtbuch"
        Me.TSZuchtbuch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 52)
        '
        'TSRasse
        '
        Me.TSRasse.Image = CType(resources.GetObject("TSRasse.Image"), System.Drawing.Image)
        Me.TSRasse.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSRasse.Name = "TSRasse"
        Me.TSRasse.Size = New System.Drawing.Size(40, 49)
        Me.TSRasse.Text = "Rasse"
        Me.TSRasse.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
        '
        'TSEinstellung
        '
        Me.TSEinstellung.Image = CType(resources.GetObject("TSEinstellung.Image"), System.Drawing.Image)
        Me.TSEinstellung.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSEinstellung.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSEinstellung.Name = "TSEinstellung"
        Me.TSEinstellung.Size = New System.Drawing.Size(69, 49)
        Me.TSEinstellung.Text = "Einstellung"
        Me.TSEinstellung.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSEinstellung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSEinstellung.ToolTipText = "Hilfe"
        '
        'TSInternet
        '
        Me.TSInternet.Image = CType(resources.GetObject("TSInternet.Image"), System.Drawing.Image)
        Me.TSInternet.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSInternet.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSInternet.Name = "TSInternet"
        Me.TSInternet.Size = New System.Drawing.Size(52, 49)
        Me.TSInternet.Text = "Internet"
        Me.TSInternet.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSInternet.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSInternet.ToolTipText = "Hilfe"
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
        'frmZuchtKönigin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.ClientSize = New System.Drawing.Size(1008, 700)
        Me.Controls.Add(Me.GroupKöAuswahl)
        Me.Controls.Add(Me.lblKö)
        Me.Controls.Add(Me.GroupKönigin)
        Me.Controls.Add(Me.txtBelegstellenID)
        Me.Controls.Add(Me.txtStandID)
        Me.Controls.Add(Me.txtPaarung)
        Me.Controls.Add(Me.txtPaarungstyp)
        Me.Controls.Add(Me.radioOther)
        Me.Controls.Add(Me.txtVerhalten)
        Me.Controls.Add(Me.radioBuckfast)
        Me.Controls.Add(Me.DGVKö)
        Me.Controls.Add(Me.lblZuchtbuch2)
        Me.Controls.Add(Me.lblVolkID)
        Me.Controls.Add(Me.TStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MaximumSize = New System.Drawing.Size(1024, 738)
        Me.MinimumSize = New System.Drawing.Size(1022, 736)
        Me.Name = "frmZuchtKönigin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmZuchtKönigin"
        CType(Me.DGVKö, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSKoenigin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupKönigin.ResumeLayout(False)
        Me.GroupKönigin.PerformLayout()
        Me.GroupBoxBuckis.ResumeLayout(False)
        Me.GroupBoxBuckis.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupVater.ResumeLayout(False)
        Me.GroupVater.PerformLayout()
        Me.GroupMutter.ResumeLayout(False)
        Me.GroupMutter.PerformLayout()
        Me.GroupBoxBelegstelle.ResumeLayout(False)
        Me.GroupBoxBelegstelle.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic12a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic7a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic6a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic3a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupStatus.ResumeLayout(False)
        Me.GroupStatus.PerformLayout()
        CType(Me.PictureBoxKö, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupKöAuswahl.ResumeLayout(False)
        CType(Me.DGVKöAuswahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceRassen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourcePaarungstyp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSZuchtbuch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceBeurteilung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourcePaarung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSelektion1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSZüchter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSVerbände, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
