Partial Class frmStockWaben
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockWaben))
        Me.GroupZargen = New System.Windows.Forms.GroupBox()
        Me.PicWabeSchwarz = New System.Windows.Forms.PictureBox()
        Me.radioAlle = New System.Windows.Forms.RadioButton()
        Me.radioEinzeln = New System.Windows.Forms.RadioButton()
        Me.PicWabeBlau = New System.Windows.Forms.PictureBox()
        Me.PicWabeGelb = New System.Windows.Forms.PictureBox()
        Me.PicWabeGrün = New System.Windows.Forms.PictureBox()
        Me.PicWabeMagenta = New System.Windows.Forms.PictureBox()
        Me.PicWabeWeiss = New System.Windows.Forms.PictureBox()
        Me.PicWabebraun = New System.Windows.Forms.PictureBox()
        Me.BoxGrossraum = New System.Windows.Forms.GroupBox()
        Me.radioKlein = New System.Windows.Forms.RadioButton()
        Me.radioGross = New System.Windows.Forms.RadioButton()
        Me.lblZargen = New System.Windows.Forms.Label()
        Me.txtZargenzahl = New System.Windows.Forms.NumericUpDown()
        Me.txtBreite = New System.Windows.Forms.TextBox()
        Me.radio12 = New System.Windows.Forms.RadioButton()
        Me.radio11 = New System.Windows.Forms.RadioButton()
        Me.radio10 = New System.Windows.Forms.RadioButton()
        Me.PanelHonig4 = New System.Windows.Forms.Panel()
        Me.PicHo4_17 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_16 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_15 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_14 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_13 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_12 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_11 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_10 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_9 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_8 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_7 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_6 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_5 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_4 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_3 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_2 = New System.Windows.Forms.PictureBox()
        Me.PicHo4_1 = New System.Windows.Forms.PictureBox()
        Me.PicHonig4 = New System.Windows.Forms.PictureBox()
        Me.PanelHonig3 = New System.Windows.Forms.Panel()
        Me.PicHo3_17 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_16 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_15 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_14 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_13 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_12 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_11 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_10 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_9 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_8 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_7 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_6 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_5 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_4 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_3 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_2 = New System.Windows.Forms.PictureBox()
        Me.PicHo3_1 = New System.Windows.Forms.PictureBox()
        Me.PicHonig3 = New System.Windows.Forms.PictureBox()
        Me.PanelHonig2 = New System.Windows.Forms.Panel()
        Me.PicHo2_17 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_16 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_15 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_14 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_13 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_12 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_11 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_10 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_9 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_8 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_7 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_6 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_5 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_4 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_3 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_2 = New System.Windows.Forms.PictureBox()
        Me.PicHo2_1 = New System.Windows.Forms.PictureBox()
        Me.PicHonig2 = New System.Windows.Forms.PictureBox()
        Me.PanelHonig1 = New System.Windows.Forms.Panel()
        Me.PicHo1_17 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_16 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_15 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_14 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_13 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_12 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_11 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_10 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_9 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_8 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_7 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_6 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_5 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_4 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_3 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_2 = New System.Windows.Forms.PictureBox()
        Me.PicHo1_1 = New System.Windows.Forms.PictureBox()
        Me.PicHonig1 = New System.Windows.Forms.PictureBox()
        Me.PanelBrut = New System.Windows.Forms.Panel()
        Me.PicBrut17 = New System.Windows.Forms.PictureBox()
        Me.PicBrut16 = New System.Windows.Forms.PictureBox()
        Me.PicBrut15 = New System.Windows.Forms.PictureBox()
        Me.PicBrut14 = New System.Windows.Forms.PictureBox()
        Me.PicBrut13 = New System.Windows.Forms.PictureBox()
        Me.PicBrut12 = New System.Windows.Forms.PictureBox()
        Me.PicBrut11 = New System.Windows.Forms.PictureBox()
        Me.PicBrut10 = New System.Windows.Forms.PictureBox()
        Me.PicBrut9 = New System.Windows.Forms.PictureBox()
        Me.PicBrut8 = New System.Windows.Forms.PictureBox()
        Me.PicBrut7 = New System.Windows.Forms.PictureBox()
        Me.PicBrut6 = New System.Windows.Forms.PictureBox()
        Me.PicBrut5 = New System.Windows.Forms.PictureBox()
        Me.PicBrut4 = New System.Windows.Forms.PictureBox()
        Me.PicBrut3 = New System.Windows.Forms.PictureBox()
        Me.PicBrut2 = New System.Windows.Forms.PictureBox()
        Me.PicBrut1 = New System.Windows.Forms.PictureBox()
        Me.PicBrutzarge = New System.Windows.Forms.PictureBox()
        Me.GroupBoxWabenzahl = New System.Windows.Forms.GroupBox()
        Me.radio17 = New System.Windows.Forms.RadioButton()
        Me.radio16 = New System.Windows.Forms.RadioButton()
        Me.radio15 = New System.Windows.Forms.RadioButton()
        Me.radio14 = New System.Windows.Forms.RadioButton()
        Me.radio13 = New System.Windows.Forms.RadioButton()
        Me.radio8 = New System.Windows.Forms.RadioButton()
        Me.radio9 = New System.Windows.Forms.RadioButton()
        Me.radio6 = New System.Windows.Forms.RadioButton()
        Me.radio7 = New System.Windows.Forms.RadioButton()
        Me.radio5 = New System.Windows.Forms.RadioButton()
        Me.Strip_Wabenfarben = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Leerwabe = New System.Windows.Forms.ToolStripMenuItem()
        Me.Brutwabe = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mittelwand = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pollenwabe = New System.Windows.Forms.ToolStripMenuItem()
        Me.Honigwabe = New System.Windows.Forms.ToolStripMenuItem()
        Me.Drohnenwabe = New System.Windows.Forms.ToolStripMenuItem()
        Me.Trennschied = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AllesHonigraum = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnBeenden = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.BSZargenwerte = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblVolkid = New System.Windows.Forms.Label()
        Me.BSZargenfarben = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BindingSourceStock = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupZargen.SuspendLayout()
        CType(Me.PicWabeSchwarz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWabeBlau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWabeGelb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWabeGrün, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWabeMagenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWabeWeiss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWabebraun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxGrossraum.SuspendLayout()
        CType(Me.txtZargenzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHonig4.SuspendLayout()
        CType(Me.PicHo4_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHonig4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHonig3.SuspendLayout()
        CType(Me.PicHo3_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHonig3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHonig2.SuspendLayout()
        CType(Me.PicHo2_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHonig2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHonig1.SuspendLayout()
        CType(Me.PicHo1_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHo1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHonig1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBrut.SuspendLayout()
        CType(Me.PicBrut17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrut1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrutzarge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxWabenzahl.SuspendLayout()
        Me.Strip_Wabenfarben.SuspendLayout()
        CType(Me.BSZargenwerte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSZargenfarben, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceStock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupZargen
        '
        Me.GroupZargen.Controls.Add(Me.PicWabeSchwarz)
        Me.GroupZargen.Controls.Add(Me.radioAlle)
        Me.GroupZargen.Controls.Add(Me.radioEinzeln)
        Me.GroupZargen.Controls.Add(Me.PicWabeBlau)
        Me.GroupZargen.Controls.Add(Me.PicWabeGelb)
        Me.GroupZargen.Controls.Add(Me.PicWabeGrün)
        Me.GroupZargen.Controls.Add(Me.PicWabeMagenta)
        Me.GroupZargen.Controls.Add(Me.PicWabeWeiss)
        Me.GroupZargen.Controls.Add(Me.PicWabebraun)
        Me.GroupZargen.Location = New System.Drawing.Point(5, 621)
        Me.GroupZargen.Name = "GroupZargen"
        Me.GroupZargen.Size = New System.Drawing.Size(344, 83)
        Me.GroupZargen.TabIndex = 165
        Me.GroupZargen.TabStop = False
        Me.GroupZargen.Text = "BoxZargen"
        '
        'PicWabeSchwarz
        '
        Me.PicWabeSchwarz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicWabeSchwarz.BackColor = System.Drawing.Color.Black
        Me.PicWabeSchwarz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicWabeSchwarz.Location = New System.Drawing.Point(163, 20)
        Me.PicWabeSchwarz.Name = "PicWabeSchwarz"
        Me.PicWabeSchwarz.Size = New System.Drawing.Size(18, 57)
        Me.PicWabeSchwarz.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicWabeSchwarz.TabIndex = 166
        Me.PicWabeSchwarz.TabStop = False
        '
        'radioAlle
        '
        Me.radioAlle.AutoSize = True
        Me.radioAlle.Location = New System.Drawing.Point(236, 43)
        Me.radioAlle.Name = "radioAlle"
        Me.radioAlle.Size = New System.Drawing.Size(46, 17)
        Me.radioAlle.TabIndex = 165
        Me.radioAlle.Text = "Alle"
        Me.radioAlle.UseVisualStyleBackColor = True
        '
        'radioEinzeln
        '
        Me.radioEinzeln.AutoSize = True
        Me.radioEinzeln.Checked = True
        Me.radioEinzeln.Location = New System.Drawing.Point(236, 20)
        Me.radioEinzeln.Name = "radioEinzeln"
        Me.radioEinzeln.Size = New System.Drawing.Size(36, 17)
        Me.radioEinzeln.TabIndex = 164
        Me.radioEinzeln.TabStop = True
        Me.radioEinzeln.Text = " 1"
        Me.radioEinzeln.UseVisualStyleBackColor = True
        '
        'PicWabeBlau
        '
        Me.PicWabeBlau.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicWabeBlau.BackColor = System.Drawing.Color.Blue
        Me.PicWabeBlau.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicWabeBlau.Location = New System.Drawing.Point(137, 20)
        Me.PicWabeBlau.Name = "PicWabeBlau"
        Me.PicWabeBlau.Size = New System.Drawing.Size(18, 57)
        Me.PicWabeBlau.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicWabeBlau.TabIndex = 163
        Me.PicWabeBlau.TabStop = False
        '
        'PicWabeGelb
        '
        Me.PicWabeGelb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicWabeGelb.BackColor = System.Drawing.Color.Yellow
        Me.PicWabeGelb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicWabeGelb.Location = New System.Drawing.Point(111, 20)
        Me.PicWabeGelb.Name = "PicWabeGelb"
        Me.PicWabeGelb.Size = New System.Drawing.Size(18, 57)
        Me.PicWabeGelb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicWabeGelb.TabIndex = 162
        Me.PicWabeGelb.TabStop = False
        '
        'PicWabeGrün
        '
        Me.PicWabeGrün.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicWabeGrün.BackColor = System.Drawing.Color.Lime
        Me.PicWabeGrün.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicWabeGrün.Location = New System.Drawing.Point(85, 20)
        Me.PicWabeGrün.Name = "PicWabeGrün"
        Me.PicWabeGrün.Size = New System.Drawing.Size(18, 57)
        Me.PicWabeGrün.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicWabeGrün.TabIndex = 161
        Me.PicWabeGrün.TabStop = False
        '
        'PicWabeMagenta
        '
        Me.PicWabeMagenta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicWabeMagenta.BackColor = System.Drawing.Color.Magenta
        Me.PicWabeMagenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicWabeMagenta.Location = New System.Drawing.Point(59, 20)
        Me.PicWabeMagenta.Name = "PicWabeMagenta"
        Me.PicWabeMagenta.Size = New System.Drawing.Size(18, 57)
        Me.PicWabeMagenta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicWabeMagenta.TabIndex = 160
        Me.PicWabeMagenta.TabStop = False
        '
        'PicWabeWeiss
        '
        Me.PicWabeWeiss.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicWabeWeiss.BackColor = System.Drawing.Color.White
        Me.PicWabeWeiss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicWabeWeiss.Location = New System.Drawing.Point(7, 20)
        Me.PicWabeWeiss.Name = "PicWabeWeiss"
        Me.PicWabeWeiss.Size = New System.Drawing.Size(18, 57)
        Me.PicWabeWeiss.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicWabeWeiss.TabIndex = 159
        Me.PicWabeWeiss.TabStop = False
        '
        'PicWabebraun
        '
        Me.PicWabebraun.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicWabebraun.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicWabebraun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicWabebraun.Location = New System.Drawing.Point(33, 20)
        Me.PicWabebraun.Name = "PicWabebraun"
        Me.PicWabebraun.Size = New System.Drawing.Size(18, 57)
        Me.PicWabebraun.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicWabebraun.TabIndex = 158
        Me.PicWabebraun.TabStop = False
        '
        'BoxGrossraum
        '
        Me.BoxGrossraum.Controls.Add(Me.radioKlein)
        Me.BoxGrossraum.Controls.Add(Me.radioGross)
        Me.BoxGrossraum.Controls.Add(Me.lblZargen)
        Me.BoxGrossraum.Controls.Add(Me.txtZargenzahl)
        Me.BoxGrossraum.Location = New System.Drawing.Point(450, 19)
        Me.BoxGrossraum.Name = "BoxGrossraum"
        Me.BoxGrossraum.Size = New System.Drawing.Size(122, 100)
        Me.BoxGrossraum.TabIndex = 168
        Me.BoxGrossraum.TabStop = False
        Me.BoxGrossraum.Text = "Brutraum"
        '
        'radioKlein
        '
        Me.radioKlein.AutoSize = True
        Me.radioKlein.Location = New System.Drawing.Point(6, 20)
        Me.radioKlein.Name = "radioKlein"
        Me.radioKlein.Size = New System.Drawing.Size(53, 17)
        Me.radioKlein.TabIndex = 1
        Me.radioKlein.TabStop = True
        Me.radioKlein.Text = "Klein"
        Me.radioKlein.UseVisualStyleBackColor = True
        '
        'radioGross
        '
        Me.radioGross.AutoSize = True
        Me.radioGross.Location = New System.Drawing.Point(6, 43)
        Me.radioGross.Name = "radioGross"
        Me.radioGross.Size = New System.Drawing.Size(56, 17)
        Me.radioGross.TabIndex = 2
        Me.radioGross.TabStop = True
        Me.radioGross.Text = "gross"
        Me.radioGross.UseVisualStyleBackColor = True
        '
        'lblZargen
        '
        Me.lblZargen.AutoSize = True
        Me.lblZargen.Location = New System.Drawing.Point(5, 69)
        Me.lblZargen.Name = "lblZargen"
        Me.lblZargen.Size = New System.Drawing.Size(48, 13)
        Me.lblZargen.TabIndex = 164
        Me.lblZargen.Text = "Zargen"
        '
        'txtZargenzahl
        '
        Me.txtZargenzahl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZargenzahl.Location = New System.Drawing.Point(80, 66)
        Me.txtZargenzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtZargenzahl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtZargenzahl.Name = "txtZargenzahl"
        Me.txtZargenzahl.Size = New System.Drawing.Size(35, 22)
        Me.txtZargenzahl.TabIndex = 3
        Me.txtZargenzahl.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtBreite
        '
        Me.txtBreite.Location = New System.Drawing.Point(445, 509)
        Me.txtBreite.Name = "txtBreite"
        Me.txtBreite.Size = New System.Drawing.Size(35, 21)
        Me.txtBreite.TabIndex = 167
        Me.txtBreite.Text = "12"
        Me.txtBreite.Visible = False
        '
        'radio12
        '
        Me.radio12.AutoSize = True
        Me.radio12.Location = New System.Drawing.Point(6, 180)
        Me.radio12.Name = "radio12"
        Me.radio12.Size = New System.Drawing.Size(86, 17)
        Me.radio12.TabIndex = 11
        Me.radio12.TabStop = True
        Me.radio12.Text = " 12 Waben"
        Me.radio12.UseVisualStyleBackColor = True
        '
        'radio11
        '
        Me.radio11.AutoSize = True
        Me.radio11.Location = New System.Drawing.Point(6, 159)
        Me.radio11.Name = "radio11"
        Me.radio11.Size = New System.Drawing.Size(86, 17)
        Me.radio11.TabIndex = 10
        Me.radio11.TabStop = True
        Me.radio11.Text = " 11 Waben"
        Me.radio11.UseVisualStyleBackColor = True
        '
        'radio10
        '
        Me.radio10.AutoSize = True
        Me.radio10.Location = New System.Drawing.Point(6, 138)
        Me.radio10.Name = "radio10"
        Me.radio10.Size = New System.Drawing.Size(86, 17)
        Me.radio10.TabIndex = 9
        Me.radio10.TabStop = True
        Me.radio10.Text = " 10 Waben"
        Me.radio10.UseVisualStyleBackColor = True
        '
        'PanelHonig4
        '
        Me.PanelHonig4.Controls.Add(Me.PicHo4_17)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_16)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_15)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_14)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_13)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_12)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_11)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_10)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_9)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_8)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_7)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_6)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_5)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_4)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_3)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_2)
        Me.PanelHonig4.Controls.Add(Me.PicHo4_1)
        Me.PanelHonig4.Controls.Add(Me.PicHonig4)
        Me.PanelHonig4.Location = New System.Drawing.Point(2, 3)
        Me.PanelHonig4.Name = "PanelHonig4"
        Me.PanelHonig4.Size = New System.Drawing.Size(408, 111)
        Me.PanelHonig4.TabIndex = 173
        '
        'PicHo4_17
        '
        Me.PicHo4_17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_17.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_17.Location = New System.Drawing.Point(377, 12)
        Me.PicHo4_17.Name = "PicHo4_17"
        Me.PicHo4_17.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_17.TabIndex = 174
        Me.PicHo4_17.TabStop = False
        '
        'PicHo4_16
        '
        Me.PicHo4_16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_16.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_16.Location = New System.Drawing.Point(353, 12)
        Me.PicHo4_16.Name = "PicHo4_16"
        Me.PicHo4_16.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_16.TabIndex = 173
        Me.PicHo4_16.TabStop = False
        '
        'PicHo4_15
        '
        Me.PicHo4_15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_15.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_15.Location = New System.Drawing.Point(329, 12)
        Me.PicHo4_15.Name = "PicHo4_15"
        Me.PicHo4_15.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_15.TabIndex = 172
        Me.PicHo4_15.TabStop = False
        '
        'PicHo4_14
        '
        Me.PicHo4_14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_14.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_14.Location = New System.Drawing.Point(305, 12)
        Me.PicHo4_14.Name = "PicHo4_14"
        Me.PicHo4_14.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_14.TabIndex = 171
        Me.PicHo4_14.TabStop = False
        '
        'PicHo4_13
        '
        Me.PicHo4_13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_13.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_13.Location = New System.Drawing.Point(281, 12)
        Me.PicHo4_13.Name = "PicHo4_13"
        Me.PicHo4_13.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_13.TabIndex = 170
        Me.PicHo4_13.TabStop = False
        '
        'PicHo4_12
        '
        Me.PicHo4_12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_12.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_12.Location = New System.Drawing.Point(257, 12)
        Me.PicHo4_12.Name = "PicHo4_12"
        Me.PicHo4_12.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_12.TabIndex = 169
        Me.PicHo4_12.TabStop = False
        '
        'PicHo4_11
        '
        Me.PicHo4_11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_11.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_11.Location = New System.Drawing.Point(234, 12)
        Me.PicHo4_11.Name = "PicHo4_11"
        Me.PicHo4_11.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_11.TabIndex = 168
        Me.PicHo4_11.TabStop = False
        '
        'PicHo4_10
        '
        Me.PicHo4_10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_10.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_10.Location = New System.Drawing.Point(211, 12)
        Me.PicHo4_10.Name = "PicHo4_10"
        Me.PicHo4_10.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_10.TabIndex = 167
        Me.PicHo4_10.TabStop = False
        '
        'PicHo4_9
        '
        Me.PicHo4_9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_9.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_9.Location = New System.Drawing.Point(189, 12)
        Me.PicHo4_9.Name = "PicHo4_9"
        Me.PicHo4_9.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_9.TabIndex = 166
        Me.PicHo4_9.TabStop = False
        '
        'PicHo4_8
        '
        Me.PicHo4_8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_8.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_8.Location = New System.Drawing.Point(166, 12)
        Me.PicHo4_8.Name = "PicHo4_8"
        Me.PicHo4_8.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_8.TabIndex = 165
        Me.PicHo4_8.TabStop = False
        '
        'PicHo4_7
        '
        Me.PicHo4_7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_7.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_7.Location = New System.Drawing.Point(143, 12)
        Me.PicHo4_7.Name = "PicHo4_7"
        Me.PicHo4_7.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_7.TabIndex = 164
        Me.PicHo4_7.TabStop = False
        '
        'PicHo4_6
        '
        Me.PicHo4_6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_6.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_6.Location = New System.Drawing.Point(120, 12)
        Me.PicHo4_6.Name = "PicHo4_6"
        Me.PicHo4_6.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_6.TabIndex = 163
        Me.PicHo4_6.TabStop = False
        '
        'PicHo4_5
        '
        Me.PicHo4_5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_5.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_5.Location = New System.Drawing.Point(97, 12)
        Me.PicHo4_5.Name = "PicHo4_5"
        Me.PicHo4_5.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_5.TabIndex = 162
        Me.PicHo4_5.TabStop = False
        '
        'PicHo4_4
        '
        Me.PicHo4_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_4.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_4.Location = New System.Drawing.Point(74, 12)
        Me.PicHo4_4.Name = "PicHo4_4"
        Me.PicHo4_4.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_4.TabIndex = 161
        Me.PicHo4_4.TabStop = False
        '
        'PicHo4_3
        '
        Me.PicHo4_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_3.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_3.Location = New System.Drawing.Point(51, 12)
        Me.PicHo4_3.Name = "PicHo4_3"
        Me.PicHo4_3.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_3.TabIndex = 160
        Me.PicHo4_3.TabStop = False
        '
        'PicHo4_2
        '
        Me.PicHo4_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_2.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_2.Location = New System.Drawing.Point(29, 12)
        Me.PicHo4_2.Name = "PicHo4_2"
        Me.PicHo4_2.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_2.TabIndex = 159
        Me.PicHo4_2.TabStop = False
        '
        'PicHo4_1
        '
        Me.PicHo4_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo4_1.BackColor = System.Drawing.Color.Yellow
        Me.PicHo4_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo4_1.Location = New System.Drawing.Point(6, 12)
        Me.PicHo4_1.Name = "PicHo4_1"
        Me.PicHo4_1.Size = New System.Drawing.Size(18, 81)
        Me.PicHo4_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo4_1.TabIndex = 157
        Me.PicHo4_1.TabStop = False
        '
        'PicHonig4
        '
        Me.PicHonig4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicHonig4.BackColor = System.Drawing.Color.Goldenrod
        Me.PicHonig4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHonig4.Location = New System.Drawing.Point(3, 3)
        Me.PicHonig4.Name = "PicHonig4"
        Me.PicHonig4.Size = New System.Drawing.Size(405, 108)
        Me.PicHonig4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHonig4.TabIndex = 158
        Me.PicHonig4.TabStop = False
        '
        'PanelHonig3
        '
        Me.PanelHonig3.Controls.Add(Me.PicHo3_17)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_16)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_15)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_14)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_13)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_12)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_11)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_10)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_9)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_8)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_7)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_6)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_5)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_4)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_3)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_2)
        Me.PanelHonig3.Controls.Add(Me.PicHo3_1)
        Me.PanelHonig3.Controls.Add(Me.PicHonig3)
        Me.PanelHonig3.Location = New System.Drawing.Point(2, 117)
        Me.PanelHonig3.Name = "PanelHonig3"
        Me.PanelHonig3.Size = New System.Drawing.Size(408, 111)
        Me.PanelHonig3.TabIndex = 172
        '
        'PicHo3_17
        '
        Me.PicHo3_17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_17.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_17.Location = New System.Drawing.Point(377, 12)
        Me.PicHo3_17.Name = "PicHo3_17"
        Me.PicHo3_17.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_17.TabIndex = 174
        Me.PicHo3_17.TabStop = False
        '
        'PicHo3_16
        '
        Me.PicHo3_16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_16.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_16.Location = New System.Drawing.Point(353, 12)
        Me.PicHo3_16.Name = "PicHo3_16"
        Me.PicHo3_16.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_16.TabIndex = 173
        Me.PicHo3_16.TabStop = False
        '
        'PicHo3_15
        '
        Me.PicHo3_15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_15.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_15.Location = New System.Drawing.Point(329, 12)
        Me.PicHo3_15.Name = "PicHo3_15"
        Me.PicHo3_15.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_15.TabIndex = 172
        Me.PicHo3_15.TabStop = False
        '
        'PicHo3_14
        '
        Me.PicHo3_14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_14.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_14.Location = New System.Drawing.Point(305, 12)
        Me.PicHo3_14.Name = "PicHo3_14"
        Me.PicHo3_14.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_14.TabIndex = 171
        Me.PicHo3_14.TabStop = False
        '
        'PicHo3_13
        '
        Me.PicHo3_13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_13.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_13.Location = New System.Drawing.Point(281, 12)
        Me.PicHo3_13.Name = "PicHo3_13"
        Me.PicHo3_13.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_13.TabIndex = 170
        Me.PicHo3_13.TabStop = False
        '
        'PicHo3_12
        '
        Me.PicHo3_12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_12.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_12.Location = New System.Drawing.Point(257, 12)
        Me.PicHo3_12.Name = "PicHo3_12"
        Me.PicHo3_12.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_12.TabIndex = 169
        Me.PicHo3_12.TabStop = False
        '
        'PicHo3_11
        '
        Me.PicHo3_11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_11.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_11.Location = New System.Drawing.Point(234, 12)
        Me.PicHo3_11.Name = "PicHo3_11"
        Me.PicHo3_11.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_11.TabIndex = 168
        Me.PicHo3_11.TabStop = False
        '
        'PicHo3_10
        '
        Me.PicHo3_10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_10.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_10.Location = New System.Drawing.Point(211, 12)
        Me.PicHo3_10.Name = "PicHo3_10"
        Me.PicHo3_10.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_10.TabIndex = 167
        Me.PicHo3_10.TabStop = False
        '
        'PicHo3_9
        '
        Me.PicHo3_9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_9.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_9.Location = New System.Drawing.Point(189, 12)
        Me.PicHo3_9.Name = "PicHo3_9"
        Me.PicHo3_9.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_9.TabIndex = 166
        Me.PicHo3_9.TabStop = False
        '
        'PicHo3_8
        '
        Me.PicHo3_8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_8.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_8.Location = New System.Drawing.Point(166, 12)
        Me.PicHo3_8.Name = "PicHo3_8"
        Me.PicHo3_8.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_8.TabIndex = 165
        Me.PicHo3_8.TabStop = False
        '
        'PicHo3_7
        '
        Me.PicHo3_7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_7.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_7.Location = New System.Drawing.Point(143, 12)
        Me.PicHo3_7.Name = "PicHo3_7"
        Me.PicHo3_7.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_7.TabIndex = 164
        Me.PicHo3_7.TabStop = False
        '
        'PicHo3_6
        '
        Me.PicHo3_6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_6.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_6.Location = New System.Drawing.Point(120, 12)
        Me.PicHo3_6.Name = "PicHo3_6"
        Me.PicHo3_6.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_6.TabIndex = 163
        Me.PicHo3_6.TabStop = False
        '
        'PicHo3_5
        '
        Me.PicHo3_5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_5.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_5.Location = New System.Drawing.Point(97, 12)
        Me.PicHo3_5.Name = "PicHo3_5"
        Me.PicHo3_5.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_5.TabIndex = 162
        Me.PicHo3_5.TabStop = False
        '
        'PicHo3_4
        '
        Me.PicHo3_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_4.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_4.Location = New System.Drawing.Point(74, 12)
        Me.PicHo3_4.Name = "PicHo3_4"
        Me.PicHo3_4.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_4.TabIndex = 161
        Me.PicHo3_4.TabStop = False
        '
        'PicHo3_3
        '
        Me.PicHo3_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_3.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_3.Location = New System.Drawing.Point(51, 12)
        Me.PicHo3_3.Name = "PicHo3_3"
        Me.PicHo3_3.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_3.TabIndex = 160
        Me.PicHo3_3.TabStop = False
        '
        'PicHo3_2
        '
        Me.PicHo3_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_2.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_2.Location = New System.Drawing.Point(29, 12)
        Me.PicHo3_2.Name = "PicHo3_2"
        Me.PicHo3_2.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_2.TabIndex = 159
        Me.PicHo3_2.TabStop = False
        '
        'PicHo3_1
        '
        Me.PicHo3_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo3_1.BackColor = System.Drawing.Color.Yellow
        Me.PicHo3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo3_1.Location = New System.Drawing.Point(6, 12)
        Me.PicHo3_1.Name = "PicHo3_1"
        Me.PicHo3_1.Size = New System.Drawing.Size(18, 81)
        Me.PicHo3_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo3_1.TabIndex = 157
        Me.PicHo3_1.TabStop = False
        '
        'PicHonig3
        '
        Me.PicHonig3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicHonig3.BackColor = System.Drawing.Color.Goldenrod
        Me.PicHonig3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHonig3.Location = New System.Drawing.Point(3, 3)
        Me.PicHonig3.Name = "PicHonig3"
        Me.PicHonig3.Size = New System.Drawing.Size(405, 108)
        Me.PicHonig3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHonig3.TabIndex = 158
        Me.PicHonig3.TabStop = False
        '
        'PanelHonig2
        '
        Me.PanelHonig2.Controls.Add(Me.PicHo2_17)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_16)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_15)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_14)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_13)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_12)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_11)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_10)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_9)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_8)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_7)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_6)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_5)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_4)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_3)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_2)
        Me.PanelHonig2.Controls.Add(Me.PicHo2_1)
        Me.PanelHonig2.Controls.Add(Me.PicHonig2)
        Me.PanelHonig2.Location = New System.Drawing.Point(2, 231)
        Me.PanelHonig2.Name = "PanelHonig2"
        Me.PanelHonig2.Size = New System.Drawing.Size(408, 111)
        Me.PanelHonig2.TabIndex = 171
        '
        'PicHo2_17
        '
        Me.PicHo2_17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_17.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_17.Location = New System.Drawing.Point(377, 12)
        Me.PicHo2_17.Name = "PicHo2_17"
        Me.PicHo2_17.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_17.TabIndex = 174
        Me.PicHo2_17.TabStop = False
        '
        'PicHo2_16
        '
        Me.PicHo2_16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_16.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_16.Location = New System.Drawing.Point(353, 12)
        Me.PicHo2_16.Name = "PicHo2_16"
        Me.PicHo2_16.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_16.TabIndex = 173
        Me.PicHo2_16.TabStop = False
        '
        'PicHo2_15
        '
        Me.PicHo2_15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_15.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_15.Location = New System.Drawing.Point(329, 12)
        Me.PicHo2_15.Name = "PicHo2_15"
        Me.PicHo2_15.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_15.TabIndex = 172
        Me.PicHo2_15.TabStop = False
        '
        'PicHo2_14
        '
        Me.PicHo2_14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_14.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_14.Location = New System.Drawing.Point(305, 12)
        Me.PicHo2_14.Name = "PicHo2_14"
        Me.PicHo2_14.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_14.TabIndex = 171
        Me.PicHo2_14.TabStop = False
        '
        'PicHo2_13
        '
        Me.PicHo2_13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_13.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_13.Location = New System.Drawing.Point(281, 12)
        Me.PicHo2_13.Name = "PicHo2_13"
        Me.PicHo2_13.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_13.TabIndex = 170
        Me.PicHo2_13.TabStop = False
        '
        'PicHo2_12
        '
        Me.PicHo2_12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_12.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_12.Location = New System.Drawing.Point(257, 12)
        Me.PicHo2_12.Name = "PicHo2_12"
        Me.PicHo2_12.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_12.TabIndex = 169
        Me.PicHo2_12.TabStop = False
        '
        'PicHo2_11
        '
        Me.PicHo2_11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_11.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_11.Location = New System.Drawing.Point(234, 12)
        Me.PicHo2_11.Name = "PicHo2_11"
        Me.PicHo2_11.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_11.TabIndex = 168
        Me.PicHo2_11.TabStop = False
        '
        'PicHo2_10
        '
        Me.PicHo2_10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_10.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_10.Location = New System.Drawing.Point(211, 12)
        Me.PicHo2_10.Name = "PicHo2_10"
        Me.PicHo2_10.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_10.TabIndex = 167
        Me.PicHo2_10.TabStop = False
        '
        'PicHo2_9
        '
        Me.PicHo2_9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_9.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_9.Location = New System.Drawing.Point(189, 12)
        Me.PicHo2_9.Name = "PicHo2_9"
        Me.PicHo2_9.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_9.TabIndex = 166
        Me.PicHo2_9.TabStop = False
        '
        'PicHo2_8
        '
        Me.PicHo2_8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_8.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_8.Location = New System.Drawing.Point(166, 12)
        Me.PicHo2_8.Name = "PicHo2_8"
        Me.PicHo2_8.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_8.TabIndex = 165
        Me.PicHo2_8.TabStop = False
        '
        'PicHo2_7
        '
        Me.PicHo2_7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_7.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_7.Location = New System.Drawing.Point(143, 12)
        Me.PicHo2_7.Name = "PicHo2_7"
        Me.PicHo2_7.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_7.TabIndex = 164
        Me.PicHo2_7.TabStop = False
        '
        'PicHo2_6
        '
        Me.PicHo2_6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_6.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_6.Location = New System.Drawing.Point(120, 12)
        Me.PicHo2_6.Name = "PicHo2_6"
        Me.PicHo2_6.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_6.TabIndex = 163
        Me.PicHo2_6.TabStop = False
        '
        'PicHo2_5
        '
        Me.PicHo2_5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_5.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_5.Location = New System.Drawing.Point(97, 12)
        Me.PicHo2_5.Name = "PicHo2_5"
        Me.PicHo2_5.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_5.TabIndex = 162
        Me.PicHo2_5.TabStop = False
        '
        'PicHo2_4
        '
        Me.PicHo2_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_4.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_4.Location = New System.Drawing.Point(74, 12)
        Me.PicHo2_4.Name = "PicHo2_4"
        Me.PicHo2_4.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_4.TabIndex = 161
        Me.PicHo2_4.TabStop = False
        '
        'PicHo2_3
        '
        Me.PicHo2_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_3.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_3.Location = New System.Drawing.Point(51, 12)
        Me.PicHo2_3.Name = "PicHo2_3"
        Me.PicHo2_3.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_3.TabIndex = 160
        Me.PicHo2_3.TabStop = False
        '
        'PicHo2_2
        '
        Me.PicHo2_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_2.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_2.Location = New System.Drawing.Point(29, 12)
        Me.PicHo2_2.Name = "PicHo2_2"
        Me.PicHo2_2.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_2.TabIndex = 159
        Me.PicHo2_2.TabStop = False
        '
        'PicHo2_1
        '
        Me.PicHo2_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo2_1.BackColor = System.Drawing.Color.Yellow
        Me.PicHo2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo2_1.Location = New System.Drawing.Point(6, 12)
        Me.PicHo2_1.Name = "PicHo2_1"
        Me.PicHo2_1.Size = New System.Drawing.Size(18, 81)
        Me.PicHo2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo2_1.TabIndex = 157
        Me.PicHo2_1.TabStop = False
        '
        'PicHonig2
        '
        Me.PicHonig2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicHonig2.BackColor = System.Drawing.Color.Goldenrod
        Me.PicHonig2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHonig2.Location = New System.Drawing.Point(3, 3)
        Me.PicHonig2.Name = "PicHonig2"
        Me.PicHonig2.Size = New System.Drawing.Size(405, 108)
        Me.PicHonig2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHonig2.TabIndex = 158
        Me.PicHonig2.TabStop = False
        '
        'PanelHonig1
        '
        Me.PanelHonig1.Controls.Add(Me.PicHo1_17)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_16)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_15)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_14)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_13)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_12)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_11)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_10)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_9)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_8)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_7)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_6)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_5)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_4)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_3)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_2)
        Me.PanelHonig1.Controls.Add(Me.PicHo1_1)
        Me.PanelHonig1.Controls.Add(Me.PicHonig1)
        Me.PanelHonig1.Location = New System.Drawing.Point(2, 341)
        Me.PanelHonig1.Name = "PanelHonig1"
        Me.PanelHonig1.Size = New System.Drawing.Size(408, 111)
        Me.PanelHonig1.TabIndex = 170
        '
        'PicHo1_17
        '
        Me.PicHo1_17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_17.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_17.Location = New System.Drawing.Point(377, 12)
        Me.PicHo1_17.Name = "PicHo1_17"
        Me.PicHo1_17.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_17.TabIndex = 174
        Me.PicHo1_17.TabStop = False
        '
        'PicHo1_16
        '
        Me.PicHo1_16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_16.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_16.Location = New System.Drawing.Point(353, 12)
        Me.PicHo1_16.Name = "PicHo1_16"
        Me.PicHo1_16.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_16.TabIndex = 173
        Me.PicHo1_16.TabStop = False
        '
        'PicHo1_15
        '
        Me.PicHo1_15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_15.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_15.Location = New System.Drawing.Point(329, 12)
        Me.PicHo1_15.Name = "PicHo1_15"
        Me.PicHo1_15.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_15.TabIndex = 172
        Me.PicHo1_15.TabStop = False
        '
        'PicHo1_14
        '
        Me.PicHo1_14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_14.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_14.Location = New System.Drawing.Point(305, 12)
        Me.PicHo1_14.Name = "PicHo1_14"
        Me.PicHo1_14.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_14.TabIndex = 171
        Me.PicHo1_14.TabStop = False
        '
        'PicHo1_13
        '
        Me.PicHo1_13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_13.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_13.Location = New System.Drawing.Point(281, 12)
        Me.PicHo1_13.Name = "PicHo1_13"
        Me.PicHo1_13.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_13.TabIndex = 170
        Me.PicHo1_13.TabStop = False
        '
        'PicHo1_12
        '
        Me.PicHo1_12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_12.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_12.Location = New System.Drawing.Point(257, 12)
        Me.PicHo1_12.Name = "PicHo1_12"
        Me.PicHo1_12.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_12.TabIndex = 169
        Me.PicHo1_12.TabStop = False
        '
        'PicHo1_11
        '
        Me.PicHo1_11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_11.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_11.Location = New System.Drawing.Point(234, 12)
        Me.PicHo1_11.Name = "PicHo1_11"
        Me.PicHo1_11.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_11.TabIndex = 168
        Me.PicHo1_11.TabStop = False
        '
        'PicHo1_10
        '
        Me.PicHo1_10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_10.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_10.Location = New System.Drawing.Point(211, 12)
        Me.PicHo1_10.Name = "PicHo1_10"
        Me.PicHo1_10.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_10.TabIndex = 167
        Me.PicHo1_10.TabStop = False
        '
        'PicHo1_9
        '
        Me.PicHo1_9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_9.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_9.Location = New System.Drawing.Point(189, 12)
        Me.PicHo1_9.Name = "PicHo1_9"
        Me.PicHo1_9.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_9.TabIndex = 166
        Me.PicHo1_9.TabStop = False
        '
        'PicHo1_8
        '
        Me.PicHo1_8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_8.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_8.Location = New System.Drawing.Point(166, 12)
        Me.PicHo1_8.Name = "PicHo1_8"
        Me.PicHo1_8.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_8.TabIndex = 165
        Me.PicHo1_8.TabStop = False
        '
        'PicHo1_7
        '
        Me.PicHo1_7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_7.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_7.Location = New System.Drawing.Point(143, 12)
        Me.PicHo1_7.Name = "PicHo1_7"
        Me.PicHo1_7.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_7.TabIndex = 164
        Me.PicHo1_7.TabStop = False
        '
        'PicHo1_6
        '
        Me.PicHo1_6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_6.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_6.Location = New System.Drawing.Point(120, 12)
        Me.PicHo1_6.Name = "PicHo1_6"
        Me.PicHo1_6.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_6.TabIndex = 163
        Me.PicHo1_6.TabStop = False
        '
        'PicHo1_5
        '
        Me.PicHo1_5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_5.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_5.Location = New System.Drawing.Point(97, 12)
        Me.PicHo1_5.Name = "PicHo1_5"
        Me.PicHo1_5.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_5.TabIndex = 162
        Me.PicHo1_5.TabStop = False
        '
        'PicHo1_4
        '
        Me.PicHo1_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_4.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_4.Location = New System.Drawing.Point(74, 12)
        Me.PicHo1_4.Name = "PicHo1_4"
        Me.PicHo1_4.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_4.TabIndex = 161
        Me.PicHo1_4.TabStop = False
        '
        'PicHo1_3
        '
        Me.PicHo1_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_3.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_3.Location = New System.Drawing.Point(51, 12)
        Me.PicHo1_3.Name = "PicHo1_3"
        Me.PicHo1_3.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_3.TabIndex = 160
        Me.PicHo1_3.TabStop = False
        '
        'PicHo1_2
        '
        Me.PicHo1_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_2.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_2.Location = New System.Drawing.Point(29, 12)
        Me.PicHo1_2.Name = "PicHo1_2"
        Me.PicHo1_2.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_2.TabIndex = 159
        Me.PicHo1_2.TabStop = False
        '
        'PicHo1_1
        '
        Me.PicHo1_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicHo1_1.BackColor = System.Drawing.Color.Yellow
        Me.PicHo1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHo1_1.Location = New System.Drawing.Point(6, 12)
        Me.PicHo1_1.Name = "PicHo1_1"
        Me.PicHo1_1.Size = New System.Drawing.Size(18, 81)
        Me.PicHo1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHo1_1.TabIndex = 157
        Me.PicHo1_1.TabStop = False
        '
        'PicHonig1
        '
        Me.PicHonig1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicHonig1.BackColor = System.Drawing.Color.Goldenrod
        Me.PicHonig1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicHonig1.Location = New System.Drawing.Point(3, 3)
        Me.PicHonig1.Name = "PicHonig1"
        Me.PicHonig1.Size = New System.Drawing.Size(405, 108)
        Me.PicHonig1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHonig1.TabIndex = 158
        Me.PicHonig1.TabStop = False
        '
        'PanelBrut
        '
        Me.PanelBrut.Controls.Add(Me.PicBrut17)
        Me.PanelBrut.Controls.Add(Me.PicBrut16)
        Me.PanelBrut.Controls.Add(Me.PicBrut15)
        Me.PanelBrut.Controls.Add(Me.PicBrut14)
        Me.PanelBrut.Controls.Add(Me.PicBrut13)
        Me.PanelBrut.Controls.Add(Me.PicBrut12)
        Me.PanelBrut.Controls.Add(Me.PicBrut11)
        Me.PanelBrut.Controls.Add(Me.PicBrut10)
        Me.PanelBrut.Controls.Add(Me.PicBrut9)
        Me.PanelBrut.Controls.Add(Me.PicBrut8)
        Me.PanelBrut.Controls.Add(Me.PicBrut7)
        Me.PanelBrut.Controls.Add(Me.PicBrut6)
        Me.PanelBrut.Controls.Add(Me.PicBrut5)
        Me.PanelBrut.Controls.Add(Me.PicBrut4)
        Me.PanelBrut.Controls.Add(Me.PicBrut3)
        Me.PanelBrut.Controls.Add(Me.PicBrut2)
        Me.PanelBrut.Controls.Add(Me.PicBrut1)
        Me.PanelBrut.Controls.Add(Me.PicBrutzarge)
        Me.PanelBrut.Location = New System.Drawing.Point(2, 455)
        Me.PanelBrut.Name = "PanelBrut"
        Me.PanelBrut.Size = New System.Drawing.Size(408, 160)
        Me.PanelBrut.TabIndex = 169
        '
        'PicBrut17
        '
        Me.PicBrut17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut17.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut17.Location = New System.Drawing.Point(377, 12)
        Me.PicBrut17.Name = "PicBrut17"
        Me.PicBrut17.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut17.TabIndex = 174
        Me.PicBrut17.TabStop = False
        '
        'PicBrut16
        '
        Me.PicBrut16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut16.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut16.Location = New System.Drawing.Point(353, 12)
        Me.PicBrut16.Name = "PicBrut16"
        Me.PicBrut16.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut16.TabIndex = 173
        Me.PicBrut16.TabStop = False
        '
        'PicBrut15
        '
        Me.PicBrut15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut15.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut15.Location = New System.Drawing.Point(329, 12)
        Me.PicBrut15.Name = "PicBrut15"
        Me.PicBrut15.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut15.TabIndex = 172
        Me.PicBrut15.TabStop = False
        '
        'PicBrut14
        '
        Me.PicBrut14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut14.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut14.Location = New System.Drawing.Point(305, 12)
        Me.PicBrut14.Name = "PicBrut14"
        Me.PicBrut14.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut14.TabIndex = 171
        Me.PicBrut14.TabStop = False
        '
        'PicBrut13
        '
        Me.PicBrut13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut13.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut13.Location = New System.Drawing.Point(281, 12)
        Me.PicBrut13.Name = "PicBrut13"
        Me.PicBrut13.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut13.TabIndex = 170
        Me.PicBrut13.TabStop = False
        '
        'PicBrut12
        '
        Me.PicBrut12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut12.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut12.Location = New System.Drawing.Point(257, 12)
        Me.PicBrut12.Name = "PicBrut12"
        Me.PicBrut12.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut12.TabIndex = 169
        Me.PicBrut12.TabStop = False
        '
        'PicBrut11
        '
        Me.PicBrut11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut11.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut11.Location = New System.Drawing.Point(234, 12)
        Me.PicBrut11.Name = "PicBrut11"
        Me.PicBrut11.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut11.TabIndex = 168
        Me.PicBrut11.TabStop = False
        '
        'PicBrut10
        '
        Me.PicBrut10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut10.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut10.Location = New System.Drawing.Point(211, 12)
        Me.PicBrut10.Name = "PicBrut10"
        Me.PicBrut10.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut10.TabIndex = 167
        Me.PicBrut10.TabStop = False
        '
        'PicBrut9
        '
        Me.PicBrut9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut9.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut9.Location = New System.Drawing.Point(189, 12)
        Me.PicBrut9.Name = "PicBrut9"
        Me.PicBrut9.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut9.TabIndex = 166
        Me.PicBrut9.TabStop = False
        '
        'PicBrut8
        '
        Me.PicBrut8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut8.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut8.Location = New System.Drawing.Point(166, 12)
        Me.PicBrut8.Name = "PicBrut8"
        Me.PicBrut8.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut8.TabIndex = 165
        Me.PicBrut8.TabStop = False
        '
        'PicBrut7
        '
        Me.PicBrut7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut7.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut7.Location = New System.Drawing.Point(143, 12)
        Me.PicBrut7.Name = "PicBrut7"
        Me.PicBrut7.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut7.TabIndex = 164
        Me.PicBrut7.TabStop = False
        '
        'PicBrut6
        '
        Me.PicBrut6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut6.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut6.Location = New System.Drawing.Point(120, 12)
        Me.PicBrut6.Name = "PicBrut6"
        Me.PicBrut6.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut6.TabIndex = 163
        Me.PicBrut6.TabStop = False
        '
        'PicBrut5
        '
        Me.PicBrut5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut5.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut5.Location = New System.Drawing.Point(97, 12)
        Me.PicBrut5.Name = "PicBrut5"
        Me.PicBrut5.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut5.TabIndex = 162
        Me.PicBrut5.TabStop = False
        '
        'PicBrut4
        '
        Me.PicBrut4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut4.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut4.Location = New System.Drawing.Point(74, 12)
        Me.PicBrut4.Name = "PicBrut4"
        Me.PicBrut4.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut4.TabIndex = 161
        Me.PicBrut4.TabStop = False
        '
        'PicBrut3
        '
        Me.PicBrut3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut3.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut3.Location = New System.Drawing.Point(51, 12)
        Me.PicBrut3.Name = "PicBrut3"
        Me.PicBrut3.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut3.TabIndex = 160
        Me.PicBrut3.TabStop = False
        '
        'PicBrut2
        '
        Me.PicBrut2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut2.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut2.Location = New System.Drawing.Point(29, 12)
        Me.PicBrut2.Name = "PicBrut2"
        Me.PicBrut2.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut2.TabIndex = 159
        Me.PicBrut2.TabStop = False
        '
        'PicBrut1
        '
        Me.PicBrut1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBrut1.BackColor = System.Drawing.Color.SaddleBrown
        Me.PicBrut1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrut1.Location = New System.Drawing.Point(6, 12)
        Me.PicBrut1.Name = "PicBrut1"
        Me.PicBrut1.Size = New System.Drawing.Size(18, 130)
        Me.PicBrut1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrut1.TabIndex = 157
        Me.PicBrut1.TabStop = False
        '
        'PicBrutzarge
        '
        Me.PicBrutzarge.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicBrutzarge.BackColor = System.Drawing.Color.Goldenrod
        Me.PicBrutzarge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBrutzarge.Location = New System.Drawing.Point(3, 3)
        Me.PicBrutzarge.Name = "PicBrutzarge"
        Me.PicBrutzarge.Size = New System.Drawing.Size(405, 157)
        Me.PicBrutzarge.TabIndex = 158
        Me.PicBrutzarge.TabStop = False
        '
        'GroupBoxWabenzahl
        '
        Me.GroupBoxWabenzahl.Controls.Add(Me.radio17)
        Me.GroupBoxWabenzahl.Controls.Add(Me.radio16)
        Me.GroupBoxWabenzahl.Controls.Add(Me.radio15)
        Me.GroupBoxWabenzahl.Controls.Add(Me.radio14)
        Me.GroupBoxWabenzahl.Controls.Add(Me.radio13)
        Me.GroupBoxWabenzahl.Controls.Add(Me.radio8)
        Me.GroupBoxWabenzahl.Controls.Add(Me.radio9)
        Me.GroupBoxWabenzahl.Controls.Add(Me.radio6)
        Me.GroupBoxWabenzahl.Controls.Add(Me.radio7)
        Me.GroupBoxWabenzahl.Controls.Add(Me.radio5)
        Me.GroupBoxWabenzahl.Controls.Add(Me.radio12)
        Me.GroupBoxWabenzahl.Controls.Add(Me.radio10)
        Me.GroupBoxWabenzahl.Controls.Add(Me.radio11)
        Me.GroupBoxWabenzahl.Location = New System.Drawing.Point(450, 129)
        Me.GroupBoxWabenzahl.Name = "GroupBoxWabenzahl"
        Me.GroupBoxWabenzahl.Size = New System.Drawing.Size(122, 363)
        Me.GroupBoxWabenzahl.TabIndex = 174
        Me.GroupBoxWabenzahl.TabStop = False
        '
        'radio17
        '
        Me.radio17.AutoSize = True
        Me.radio17.Location = New System.Drawing.Point(6, 291)
        Me.radio17.Name = "radio17"
        Me.radio17.Size = New System.Drawing.Size(86, 17)
        Me.radio17.TabIndex = 16
        Me.radio17.TabStop = True
        Me.radio17.Text = " 17 Waben"
        Me.radio17.UseVisualStyleBackColor = True
        '
        'radio16
        '
        Me.radio16.AutoSize = True
        Me.radio16.Location = New System.Drawing.Point(6, 272)
        Me.radio16.Name = "radio16"
        Me.radio16.Size = New System.Drawing.Size(86, 17)
        Me.radio16.TabIndex = 15
        Me.radio16.TabStop = True
        Me.radio16.Text = " 16 Waben"
        Me.radio16.UseVisualStyleBackColor = True
        '
        'radio15
        '
        Me.radio15.AutoSize = True
        Me.radio15.Location = New System.Drawing.Point(6, 249)
        Me.radio15.Name = "radio15"
        Me.radio15.Size = New System.Drawing.Size(86, 17)
        Me.radio15.TabIndex = 14
        Me.radio15.TabStop = True
        Me.radio15.Text = " 15 Waben"
        Me.radio15.UseVisualStyleBackColor = True
        '
        'radio14
        '
        Me.radio14.AutoSize = True
        Me.radio14.Location = New System.Drawing.Point(6, 226)
        Me.radio14.Name = "radio14"
        Me.radio14.Size = New System.Drawing.Size(86, 17)
        Me.radio14.TabIndex = 13
        Me.radio14.TabStop = True
        Me.radio14.Text = " 14 Waben"
        Me.radio14.UseVisualStyleBackColor = True
        '
        'radio13
        '
        Me.radio13.AutoSize = True
        Me.radio13.Location = New System.Drawing.Point(6, 203)
        Me.radio13.Name = "radio13"
        Me.radio13.Size = New System.Drawing.Size(86, 17)
        Me.radio13.TabIndex = 12
        Me.radio13.TabStop = True
        Me.radio13.Text = " 13 Waben"
        Me.radio13.UseVisualStyleBackColor = True
        '
        'radio8
        '
        Me.radio8.AutoSize = True
        Me.radio8.Location = New System.Drawing.Point(6, 96)
        Me.radio8.Name = "radio8"
        Me.radio8.Size = New System.Drawing.Size(79, 17)
        Me.radio8.TabIndex = 7
        Me.radio8.TabStop = True
        Me.radio8.Text = " 8 Waben"
        Me.radio8.UseVisualStyleBackColor = True
        '
        'radio9
        '
        Me.radio9.AutoSize = True
        Me.radio9.Location = New System.Drawing.Point(6, 117)
        Me.radio9.Name = "radio9"
        Me.radio9.Size = New System.Drawing.Size(79, 17)
        Me.radio9.TabIndex = 8
        Me.radio9.TabStop = True
        Me.radio9.Text = " 9 Waben"
        Me.radio9.UseVisualStyleBackColor = True
        '
        'radio6
        '
        Me.radio6.AutoSize = True
        Me.radio6.Location = New System.Drawing.Point(6, 54)
        Me.radio6.Name = "radio6"
        Me.radio6.Size = New System.Drawing.Size(79, 17)
        Me.radio6.TabIndex = 5
        Me.radio6.TabStop = True
        Me.radio6.Text = " 6 Waben"
        Me.radio6.UseVisualStyleBackColor = True
        '
        'radio7
        '
        Me.radio7.AutoSize = True
        Me.radio7.Location = New System.Drawing.Point(6, 75)
        Me.radio7.Name = "radio7"
        Me.radio7.Size = New System.Drawing.Size(79, 17)
        Me.radio7.TabIndex = 6
        Me.radio7.TabStop = True
        Me.radio7.Text = " 7 Waben"
        Me.radio7.UseVisualStyleBackColor = True
        '
        'radio5
        '
        Me.radio5.AutoSize = True
        Me.radio5.Location = New System.Drawing.Point(6, 33)
        Me.radio5.Name = "radio5"
        Me.radio5.Size = New System.Drawing.Size(79, 17)
        Me.radio5.TabIndex = 4
        Me.radio5.TabStop = True
        Me.radio5.Text = " 5 Waben"
        Me.radio5.UseVisualStyleBackColor = True
        '
        'Strip_Wabenfarben
        '
        Me.Strip_Wabenfarben.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Leerwabe, Me.Brutwabe, Me.Mittelwand, Me.Pollenwabe, Me.Honigwabe, Me.Drohnenwabe, Me.Trennschied, Me.ToolStripSeparator1, Me.AllesHonigraum})
        Me.Strip_Wabenfarben.Name = "Leeerwabe"
        Me.Strip_Wabenfarben.Size = New System.Drawing.Size(173, 186)
        '
        'Leerwabe
        '
        Me.Leerwabe.BackColor = System.Drawing.Color.White
        Me.Leerwabe.Name = "Leerwabe"
        Me.Leerwabe.Size = New System.Drawing.Size(172, 22)
        Me.Leerwabe.Text = "Leerwabe"
        '
        'Brutwabe
        '
        Me.Brutwabe.BackColor = System.Drawing.Color.SaddleBrown
        Me.Brutwabe.Name = "Brutwabe"
        Me.Brutwabe.Size = New System.Drawing.Size(172, 22)
        Me.Brutwabe.Text = "Brutwabe"
        '
        'Mittelwand
        '
        Me.Mittelwand.BackColor = System.Drawing.Color.Magenta
        Me.Mittelwand.Name = "Mittelwand"
        Me.Mittelwand.Size = New System.Drawing.Size(172, 22)
        Me.Mittelwand.Text = "Mittelwand"
        '
        'Pollenwabe
        '
        Me.Pollenwabe.BackColor = System.Drawing.Color.LimeGreen
        Me.Pollenwabe.Name = "Pollenwabe"
        Me.Pollenwabe.Size = New System.Drawing.Size(172, 22)
        Me.Pollenwabe.Text = "Pollenwabe"
        '
        'Honigwabe
        '
        Me.Honigwabe.BackColor = System.Drawing.Color.Yellow
        Me.Honigwabe.Name = "Honigwabe"
        Me.Honigwabe.Size = New System.Drawing.Size(172, 22)
        Me.Honigwabe.Text = "Honigwabe"
        '
        'Drohnenwabe
        '
        Me.Drohnenwabe.BackColor = System.Drawing.Color.Blue
        Me.Drohnenwabe.ForeColor = System.Drawing.Color.White
        Me.Drohnenwabe.Name = "Drohnenwabe"
        Me.Drohnenwabe.Size = New System.Drawing.Size(172, 22)
        Me.Drohnenwabe.Text = "Drohnenwabe"
        '
        'Trennschied
        '
        Me.Trennschied.BackColor = System.Drawing.Color.Black
        Me.Trennschied.ForeColor = System.Drawing.Color.White
        Me.Trennschied.Name = "Trennschied"
        Me.Trennschied.Size = New System.Drawing.Size(172, 22)
        Me.Trennschied.Text = "Trennschied"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(169, 6)
        '
        'AllesHonigraum
        '
        Me.AllesHonigraum.Name = "AllesHonigraum"
        Me.AllesHonigraum.Size = New System.Drawing.Size(172, 22)
        Me.AllesHonigraum.Text = "Alle Waben gleich "
        '
        'btnBeenden
        '
        Me.btnBeenden.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBeenden.Image = CType(resources.GetObject("btnBeenden.Image"), System.Drawing.Image)
        Me.btnBeenden.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBeenden.Location = New System.Drawing.Point(532, 498)
        Me.btnBeenden.Name = "btnBeenden"
        Me.btnBeenden.Size = New System.Drawing.Size(40, 40)
        Me.btnBeenden.TabIndex = 13
        Me.btnBeenden.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBeenden.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.Location = New System.Drawing.Point(486, 498)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(40, 40)
        Me.btnSave.TabIndex = 12
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'lblVolkid
        '
        Me.lblVolkid.AutoSize = True
        Me.lblVolkid.Location = New System.Drawing.Point(468, 3)
        Me.lblVolkid.Name = "lblVolkid"
        Me.lblVolkid.Size = New System.Drawing.Size(44, 13)
        Me.lblVolkid.TabIndex = 244
        Me.lblVolkid.Text = "Label1"
        Me.lblVolkid.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'frmStockWaben
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 712)
        Me.Controls.Add(Me.txtBreite)
        Me.Controls.Add(Me.btnBeenden)
        Me.Controls.Add(Me.lblVolkid)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.PanelHonig4)
        Me.Controls.Add(Me.PanelHonig3)
        Me.Controls.Add(Me.PanelHonig2)
        Me.Controls.Add(Me.BoxGrossraum)
        Me.Controls.Add(Me.PanelHonig1)
        Me.Controls.Add(Me.PanelBrut)
        Me.Controls.Add(Me.GroupBoxWabenzahl)
        Me.Controls.Add(Me.GroupZargen)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(600, 750)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 750)
        Me.Name = "frmStockWaben"
        Me.Text = "Wabendarstellung"
        Me.GroupZargen.ResumeLayout(False)
        Me.GroupZargen.PerformLayout()
        CType(Me.PicWabeSchwarz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWabeBlau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWabeGelb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWabeGrün, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWabeMagenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWabeWeiss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWabebraun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxGrossraum.ResumeLayout(False)
        Me.BoxGrossraum.PerformLayout()
        CType(Me.txtZargenzahl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHonig4.ResumeLayout(False)
        CType(Me.PicHo4_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHonig4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHonig3.ResumeLayout(False)
        CType(Me.PicHo3_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHonig3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHonig2.ResumeLayout(False)
        CType(Me.PicHo2_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHonig2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHonig1.ResumeLayout(False)
        CType(Me.PicHo1_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHo1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHonig1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBrut.ResumeLayout(False)
        CType(Me.PicBrut17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrut1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrutzarge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxWabenzahl.ResumeLayout(False)
        Me.GroupBoxWabenzahl.PerformLayout()
        Me.Strip_Wabenfarben.ResumeLayout(False)
        CType(Me.BSZargenwerte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSZargenfarben, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceStock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
