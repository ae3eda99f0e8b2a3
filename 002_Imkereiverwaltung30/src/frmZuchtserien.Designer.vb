Partial Class frmZuchtserien
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZuchtserien))
        Me.DGVZuchtserien = New System.Windows.Forms.DataGridView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.JahrTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblSerie = New System.Windows.Forms.Label()
        Me.lblJahr = New System.Windows.Forms.Label()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.lblPflegevolk = New System.Windows.Forms.Label()
        Me.txtPflegevolk = New System.Windows.Forms.MaskedTextBox()
        Me.txtUmlarven = New System.Windows.Forms.MaskedTextBox()
        Me.txtAnnahmekontrolle = New System.Windows.Forms.MaskedTextBox()
        Me.txtUmhängen = New System.Windows.Forms.MaskedTextBox()
        Me.txtKäfigen6 = New System.Windows.Forms.MaskedTextBox()
        Me.txtKäfigen12 = New System.Windows.Forms.MaskedTextBox()
        Me.txtSchlupf = New System.Windows.Forms.MaskedTextBox()
        Me.txtVölkchen = New System.Windows.Forms.MaskedTextBox()
        Me.txtZurBelegstelle = New System.Windows.Forms.MaskedTextBox()
        Me.txtVonBelegstelle = New System.Windows.Forms.MaskedTextBox()
        Me.lblUmlarven = New System.Windows.Forms.Label()
        Me.lblAnnahmekontrolle = New System.Windows.Forms.Label()
        Me.lblUmhängen = New System.Windows.Forms.Label()
        Me.lblKäfigen6 = New System.Windows.Forms.Label()
        Me.lblKäfigen12 = New System.Windows.Forms.Label()
        Me.lblSchlupf = New System.Windows.Forms.Label()
        Me.lblVölkchen = New System.Windows.Forms.Label()
        Me.lblZurBelegstelle = New System.Windows.Forms.Label()
        Me.lblVonBelegstelle = New System.Windows.Forms.Label()
        Me.txtJahr = New System.Windows.Forms.TextBox()
        Me.txtJahrSerie = New System.Windows.Forms.MaskedTextBox()
        Me.lblMutter = New System.Windows.Forms.Label()
        Me.lblMenge = New System.Windows.Forms.Label()
        Me.lblErfolgsmenge = New System.Windows.Forms.Label()
        Me.txtMenge = New System.Windows.Forms.TextBox()
        Me.txtErfolgsmenge = New System.Windows.Forms.TextBox()
        Me.txtBemerkung = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.DGVPaarung = New System.Windows.Forms.DataGridView()
        Me.chkerledigt = New System.Windows.Forms.CheckBox()
        Me.txtSerie = New System.Windows.Forms.TextBox()
        Me.txtBeginntag = New System.Windows.Forms.MaskedTextBox()
        Me.lblPflegevolk1 = New System.Windows.Forms.Label()
        Me.lblUmlarven1 = New System.Windows.Forms.Label()
        Me.lblAnnahmekontrolle1 = New System.Windows.Forms.Label()
        Me.lblUmhängen1 = New System.Windows.Forms.Label()
        Me.lblKäfigen61 = New System.Windows.Forms.Label()
        Me.lblKäfigen121 = New System.Windows.Forms.Label()
        Me.lblSchlupf1 = New System.Windows.Forms.Label()
        Me.lblVölkchen1 = New System.Windows.Forms.Label()
        Me.lblZurBelegstelle1 = New System.Windows.Forms.Label()
        Me.lblVonBelegstelle1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.txtDatum = New System.Windows.Forms.TextBox()
        Me.BindingSourceZucht = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourcePaarung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceCounter = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.txtLandesverbandNr = New System.Windows.Forms.TextBox()
        Me.lblLandesverbandNr = New System.Windows.Forms.Label()
        Me.lblLandesverband = New System.Windows.Forms.Label()
        Me.txtLandesverband = New System.Windows.Forms.TextBox()
        Me.lblZüchterNr = New System.Windows.Forms.Label()
        Me.txtZuechterNr = New System.Windows.Forms.TextBox()
        Me.GroupZuchtserieTermine = New System.Windows.Forms.GroupBox()
        Me.GroupZüchter = New System.Windows.Forms.GroupBox()
        Me.txtZuechterKurz = New System.Windows.Forms.TextBox()
        Me.lblZüchterKurz = New System.Windows.Forms.Label()
        Me.lblZuechter = New System.Windows.Forms.Label()
        Me.txtZuechter = New System.Windows.Forms.TextBox()
        Me.lblRasse = New System.Windows.Forms.Label()
        Me.txtRasse = New System.Windows.Forms.ComboBox()
        Me.GroupZuchtserienDaten = New System.Windows.Forms.GroupBox()
        Me.lblBelegstelle = New System.Windows.Forms.Label()
        Me.txtBelegstelle = New System.Windows.Forms.ComboBox()
        Me.lblBemerkungen = New System.Windows.Forms.Label()
        Me.txtLinie = New System.Windows.Forms.TextBox()
        Me.lblLinie = New System.Windows.Forms.Label()
        Me.lblGF = New System.Windows.Forms.Label()
        Me.txtGF = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblMutterSchlupf = New System.Windows.Forms.Label()
        Me.lblMutterZuechter = New System.Windows.Forms.Label()
        Me.lblMutterLV = New System.Windows.Forms.Label()
        Me.txtJahrMutter = New System.Windows.Forms.TextBox()
        Me.txtZüchterMutter = New System.Windows.Forms.TextBox()
        Me.lblMutterZB = New System.Windows.Forms.Label()
        Me.txtZuchtbuchMutter = New System.Windows.Forms.TextBox()
        Me.txtMutter = New System.Windows.Forms.ComboBox()
        Me.txtLandesverbandMutter = New System.Windows.Forms.TextBox()
        Me.txtZ4ATextBox = New System.Windows.Forms.TextBox()
        Me.txtLV4ATextBox = New System.Windows.Forms.TextBox()
        Me.txtNR4ATextBox = New System.Windows.Forms.TextBox()
        Me.txtJ4ATextBox = New System.Windows.Forms.TextBox()
        Me.txtLV2ATextBox = New System.Windows.Forms.TextBox()
        Me.txtJ2ATextBox = New System.Windows.Forms.TextBox()
        Me.txtNR2ATextBox = New System.Windows.Forms.TextBox()
        Me.txtZ2ATextBox = New System.Windows.Forms.TextBox()
        Me.txtBeleg = New System.Windows.Forms.TextBox()
        Me.txtAbstammDrohn = New System.Windows.Forms.TextBox()
        Me.txtAbstammMutter = New System.Windows.Forms.TextBox()
        Me.BindingSourceGeschäftsjahr = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceKoenigin = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSDrohnen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceParameter = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtJahrDrohn = New System.Windows.Forms.TextBox()
        Me.txtZüchterDrohn = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BindingSourceRassen = New System.Windows.Forms.BindingSource(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.BSAnPaarung = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkBuckfast = New System.Windows.Forms.CheckBox()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSPrint = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSParameter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSUebergeben = New System.Windows.Forms.ToolStripButton()
        Me.TSZuchtbuch = New System.Windows.Forms.ToolStripButton()
        Me.TSVerwenden = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSFirst = New System.Windows.Forms.ToolStripButton()
        Me.TSBack = New System.Windows.Forms.ToolStripButton()
        Me.TSNext = New System.Windows.Forms.ToolStripButton()
        Me.TSLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSEinstellung = New System.Windows.Forms.ToolStripButton()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.txtAbstammungB = New System.Windows.Forms.TextBox()
        Me.BSBelegstelle = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DGVZuchtserien, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        CType(Me.DGVPaarung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceZucht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourcePaarung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupZuchtserieTermine.SuspendLayout()
        Me.GroupZüchter.SuspendLayout()
        Me.GroupZuchtserienDaten.SuspendLayout()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceKoenigin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSDrohnen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceParameter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip2.SuspendLayout()
        CType(Me.BindingSourceRassen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAnPaarung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        CType(Me.BSBelegstelle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGVZuchtserien
        '
        Me.DGVZuchtserien.AllowUserToAddRows = False
        Me.DGVZuchtserien.AllowUserToDeleteRows = False
        Me.DGVZuchtserien.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVZuchtserien.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVZuchtserien.Location = New System.Drawing.Point(1, 85)
        Me.DGVZuchtserien.Name = "DGVZuchtserien"
        Me.DGVZuchtserien.RowTemplate.Height = 30
        Me.DGVZuchtserien.Size = New System.Drawing.Size(1007, 255)
        Me.DGVZuchtserien.TabIndex = 29
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(1, 63)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1161, 24)
        Me.TabControl1.TabIndex = 35
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1153, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'JahrTextBox
        '
        Me.JahrTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JahrTextBox.Location = New System.Drawing.Point(73, 108)
        Me.JahrTextBox.Name = "JahrTextBox"
        Me.JahrTextBox.Size = New System.Drawing.Size(91, 21)
        Me.JahrTextBox.TabIndex = 36
        Me.JahrTextBox.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1221, 658)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'lblSerie
        '
        Me.lblSerie.AutoSize = True
        Me.lblSerie.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerie.Location = New System.Drawing.Point(6, 26)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(41, 13)
        Me.lblSerie.TabIndex = 166
        Me.lblSerie.Text = "Serie"
        '
        'lblJahr
        '
        Me.lblJahr.AutoSize = True
        Me.lblJahr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJahr.Location = New System.Drawing.Point(6, 50)
        Me.lblJahr.Name = "lblJahr"
        Me.lblJahr.Size = New System.Drawing.Size(35, 13)
        Me.lblJahr.TabIndex = 169
        Me.lblJahr.Text = "Jahr"
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Font = New System.Drawing.Font("Verdana", 8.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)) ' Mono: in Verdana 9 fett ist die Zeile höher als Monos Tageszellen, es zeichnet dann keine Tage
        Me.MonthCalendar1.Location = New System.Drawing.Point(396, 352)
        Me.MonthCalendar1.Margin = New System.Windows.Forms.Padding(10, 9, 10, 9)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 170
        Me.MonthCalendar1.TitleBackColor = System.Drawing.Color.Lime
        Me.MonthCalendar1.TitleForeColor = System.Drawing.Color.Blue
        '
        'lblPflegevolk
        '
        Me.lblPflegevolk.AutoSize = True
        Me.lblPflegevolk.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPflegevolk.Location = New System.Drawing.Point(6, 74)
        Me.lblPflegevolk.Name = "lblPflegevolk"
        Me.lblPflegevolk.Size = New System.Drawing.Size(120, 13)
        Me.lblPflegevolk.TabIndex = 172
        Me.lblPflegevolk.Text = "Pflegevolk bilden"
        '
        'txtPflegevolk
        '
        Me.txtPflegevolk.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtPflegevolk.Enabled = False
        Me.txtPflegevolk.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPflegevolk.Location = New System.Drawing.Point(157, 67)
        Me.txtPflegevolk.Mask = "00/00/0000"
        Me.txtPflegevolk.Name = "txtPflegevolk"
        Me.txtPflegevolk.Size = New System.Drawing.Size(93, 22)
        Me.txtPflegevolk.TabIndex = 173
        Me.txtPflegevolk.ValidatingType = GetType(Date)
        '
        'txtUmlarven
        '
        Me.txtUmlarven.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtUmlarven.Enabled = False
        Me.txtUmlarven.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUmlarven.Location = New System.Drawing.Point(157, 94)
        Me.txtUmlarven.Mask = "00/00/0000"
        Me.txtUmlarven.Name = "txtUmlarven"
        Me.txtUmlarven.Size = New System.Drawing.Size(93, 22)
        Me.txtUmlarven.TabIndex = 174
        Me.txtUmlarven.ValidatingType = GetType(Date)
        '
        'txtAnnahmekontrolle
        '
        Me.txtAnnahmekontrolle.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtAnnahmekontrolle.Enabled = False
        Me.txtAnnahmekontrolle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnnahmekontrolle.Location = New System.Drawing.Point(157, 121)
        Me.txtAnnahmekontrolle.Mask = "00/00/0000"
        Me.txtAnnahmekontrolle.Name = "txtAnnahmekontrolle"
        Me.txtAnnahmekontrolle.Size = New System.Drawing.Size(93, 22)
        Me.txtAnnahmekontrolle.TabIndex = 175
        Me.txtAnnahmekontrolle.ValidatingType = GetType(Date)
        '
        'txtUmhängen
        '
        Me.txtUmhängen.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtUmhängen.Enabled = False
        Me.txtUmhängen.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUmhängen.Location = New System.Drawing.Point(157, 148)
        Me.txtUmhängen.Mask = "00/00/0000"
        Me.txtUmhängen.Name = "txtUmhängen"
        Me.txtUmhängen.Size = New System.Drawing.Size(93, 22)
        Me.txtUmhängen.TabIndex = 176
        Me.txtUmhängen.ValidatingType = GetType(Date)
        '
        'txtKäfigen6
        '
        Me.txtKäfigen6.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtKäfigen6.Enabled = False
        Me.txtKäfigen6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKäfigen6.Location = New System.Drawing.Point(157, 175)
        Me.txtKäfigen6.Mask = "00/00/0000"
        Me.txtKäfigen6.Name = "txtKäfigen6"
        Me.txtKäfigen6.Size = New System.Drawing.Size(93, 22)
        Me.txtKäfigen6.TabIndex = 177
        Me.txtKäfigen6.ValidatingType = GetType(Date)
        '
        'txtKäfigen12
        '
        Me.txtKäfigen12.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtKäfigen12.Enabled = False
        Me.txtKäfigen12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKäfigen12.Location = New System.Drawing.Point(157, 202)
        Me.txtKäfigen12.Mask = "00/00/0000"
        Me.txtKäfigen12.Name = "txtKäfigen12"
        Me.txtKäfigen12.Size = New System.Drawing.Size(93, 22)
        Me.txtKäfigen12.TabIndex = 178
        Me.txtKäfigen12.ValidatingType = GetType(Date)
        '
        'txtSchlupf
        '
        Me.txtSchlupf.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtSchlupf.Enabled = False
        Me.txtSchlupf.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchlupf.Location = New System.Drawing.Point(157, 229)
        Me.txtSchlupf.Mask = "00/00/0000"
        Me.txtSchlupf.Name = "txtSchlupf"
        Me.txtSchlupf.Size = New System.Drawing.Size(93, 22)
        Me.txtSchlupf.TabIndex = 179
        Me.txtSchlupf.ValidatingType = GetType(Date)
        '
        'txtVölkchen
        '
        Me.txtVölkchen.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtVölkchen.Enabled = False
        Me.txtVölkchen.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVölkchen.Location = New System.Drawing.Point(157, 256)
        Me.txtVölkchen.Mask = "00/00/0000"
        Me.txtVölkchen.Name = "txtVölkchen"
        Me.txtVölkchen.Size = New System.Drawing.Size(93, 22)
        Me.txtVölkchen.TabIndex = 180
        Me.txtVölkchen.ValidatingType = GetType(Date)
        '
        'txtZurBelegstelle
        '
        Me.txtZurBelegstelle.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtZurBelegstelle.Enabled = False
        Me.txtZurBelegstelle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZurBelegstelle.Location = New System.Drawing.Point(157, 283)
        Me.txtZurBelegstelle.Mask = "00/00/0000"
        Me.txtZurBelegstelle.Name = "txtZurBelegstelle"
        Me.txtZurBelegstelle.Size = New System.Drawing.Size(93, 22)
        Me.txtZurBelegstelle.TabIndex = 181
        Me.txtZurBelegstelle.ValidatingType = GetType(Date)
        '
        'txtVonBelegstelle
        '
        Me.txtVonBelegstelle.Culture = New System.Globalization.CultureInfo("de-AT")
        Me.txtVonBelegstelle.Enabled = False
        Me.txtVonBelegstelle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVonBelegstelle.Location = New System.Drawing.Point(157, 310)
        Me.txtVonBelegstelle.Mask = "00/00/0000"
        Me.txtVonBelegstelle.Name = "txtVonBelegstelle"
        Me.txtVonBelegstelle.Size = New System.Drawing.Size(93, 22)
        Me.txtVonBelegstelle.TabIndex = 182
        Me.txtVonBelegstelle.ValidatingType = GetType(Date)
        '
        'lblUmlarven
        '
        Me.lblUmlarven.AutoSize = True
        Me.lblUmlarven.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUmlarven.Location = New System.Drawing.Point(6, 102)
        Me.lblUmlarven.Name = "lblUmlarven"
        Me.lblUmlarven.Size = New System.Drawing.Size(70, 13)
        Me.lblUmlarven.TabIndex = 183
        Me.lblUmlarven.Text = "Umlarven"
        '
        'lblAnnahmekontrolle
        '
        Me.lblAnnahmekontrolle.AutoSize = True
        Me.lblAnnahmekontrolle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnnahmekontrolle.Location = New System.Drawing.Point(6, 129)
        Me.lblAnnahmekontrolle.Name = "lblAnnahmekontrolle"
        Me.lblAnnahmekontrolle.Size = New System.Drawing.Size(127, 13)
        Me.lblAnnahmekontrolle.TabIndex = 184
        Me.lblAnnahmekontrolle.Text = "Annahmekontrolle"
        '
        'lblUmhängen
        '
        Me.lblUmhängen.AutoSize = True
        Me.lblUmhängen.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUmhängen.Location = New System.Drawing.Point(6, 156)
        Me.lblUmhängen.Name = "lblUmhängen"
        Me.lblUmhängen.Size = New System.Drawing.Size(76, 13)
        Me.lblUmhängen.TabIndex = 185
        Me.lblUmhängen.Text = "Umhängen"
        '
        'lblKäfigen6
        '
        Me.lblKäfigen6.AutoSize = True
        Me.lblKäfigen6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKäfigen6.Location = New System.Drawing.Point(6, 184)
        Me.lblKäfigen6.Name = "lblKäfigen6"
        Me.lblKäfigen6.Size = New System.Drawing.Size(104, 13)
        Me.lblKäfigen6.TabIndex = 186
        Me.lblKäfigen6.Text = "Käfigen 6 Tage"
        '
        'lblKäfigen12
        '
        Me.lblKäfigen12.AutoSize = True
        Me.lblKäfigen12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKäfigen12.Location = New System.Drawing.Point(6, 210)
        Me.lblKäfigen12.Name = "lblKäfigen12"
        Me.lblKäfigen12.Size = New System.Drawing.Size(112, 13)
        Me.lblKäfigen12.TabIndex = 187
        Me.lblKäfigen12.Text = "Käfigen 12 Tage"
        '
        'lblSchlupf
        '
        Me.lblSchlupf.AutoSize = True
        Me.lblSchlupf.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchlupf.Location = New System.Drawing.Point(6, 237)
        Me.lblSchlupf.Name = "lblSchlupf"
        Me.lblSchlupf.Size = New System.Drawing.Size(55, 13)
        Me.lblSchlupf.TabIndex = 188
        Me.lblSchlupf.Text = "Schlupf"
        '
        'lblVölkchen
        '
        Me.lblVölkchen.AutoSize = True
        Me.lblVölkchen.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVölkchen.Location = New System.Drawing.Point(6, 264)
        Me.lblVölkchen.Name = "lblVölkchen"
        Me.lblVölkchen.Size = New System.Drawing.Size(110, 13)
        Me.lblVölkchen.TabIndex = 189
        Me.lblVölkchen.Text = "Völkchen bilden"
        '
        'lblZurBelegstelle
        '
        Me.lblZurBelegstelle.AutoSize = True
        Me.lblZurBelegstelle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZurBelegstelle.Location = New System.Drawing.Point(6, 291)
        Me.lblZurBelegstelle.Name = "lblZurBelegstelle"
        Me.lblZurBelegstelle.Size = New System.Drawing.Size(105, 13)
        Me.lblZurBelegstelle.TabIndex = 190
        Me.lblZurBelegstelle.Text = "Zur Belegstelle"
        '
        'lblVonBelegstelle
        '
        Me.lblVonBelegstelle.AutoSize = True
        Me.lblVonBelegstelle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVonBelegstelle.Location = New System.Drawing.Point(6, 318)
        Me.lblVonBelegstelle.Name = "lblVonBelegstelle"
        Me.lblVonBelegstelle.Size = New System.Drawing.Size(107, 13)
        Me.lblVonBelegstelle.TabIndex = 191
        Me.lblVonBelegstelle.Text = "Von Belegstelle"
        '
        'txtJahr
        '
        Me.txtJahr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtJahr.Location = New System.Drawing.Point(276, 106)
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(80, 21)
        Me.txtJahr.TabIndex = 194
        Me.txtJahr.Visible = False
        '
        'txtJahrSerie
        '
        Me.txtJahrSerie.Enabled = False
        Me.txtJahrSerie.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahrSerie.Location = New System.Drawing.Point(184, 41)
        Me.txtJahrSerie.Mask = "0000"
        Me.txtJahrSerie.Name = "txtJahrSerie"
        Me.txtJahrSerie.Size = New System.Drawing.Size(66, 22)
        Me.txtJahrSerie.TabIndex = 195
        '
        'lblMutter
        '
        Me.lblMutter.AutoSize = True
        Me.lblMutter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMutter.Location = New System.Drawing.Point(12, 20)
        Me.lblMutter.Name = "lblMutter"
        Me.lblMutter.Size = New System.Drawing.Size(49, 13)
        Me.lblMutter.TabIndex = 197
        Me.lblMutter.Text = "Mutter"
        '
        'lblMenge
        '
        Me.lblMenge.AutoSize = True
        Me.lblMenge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMenge.Location = New System.Drawing.Point(12, 67)
        Me.lblMenge.Name = "lblMenge"
        Me.lblMenge.Size = New System.Drawing.Size(49, 13)
        Me.lblMenge.TabIndex = 199
        Me.lblMenge.Text = "Menge"
        '
        'lblErfolgsmenge
        '
        Me.lblErfolgsmenge.AutoSize = True
        Me.lblErfolgsmenge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErfolgsmenge.Location = New System.Drawing.Point(12, 90)
        Me.lblErfolgsmenge.Name = "lblErfolgsmenge"
        Me.lblErfolgsmenge.Size = New System.Drawing.Size(97, 13)
        Me.lblErfolgsmenge.TabIndex = 200
        Me.lblErfolgsmenge.Text = "Erfolgsmenge"
        '
        'txtMenge
        '
        Me.txtMenge.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenge.Location = New System.Drawing.Point(135, 59)
        Me.txtMenge.MaxLength = 3
        Me.txtMenge.Name = "txtMenge"
        Me.txtMenge.Size = New System.Drawing.Size(36, 22)
        Me.txtMenge.TabIndex = 203
        Me.txtMenge.Text = "1"
        '
        'txtErfolgsmenge
        '
        Me.txtErfolgsmenge.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErfolgsmenge.Location = New System.Drawing.Point(135, 82)
        Me.txtErfolgsmenge.MaxLength = 3
        Me.txtErfolgsmenge.Name = "txtErfolgsmenge"
        Me.txtErfolgsmenge.Size = New System.Drawing.Size(36, 22)
        Me.txtErfolgsmenge.TabIndex = 204
        Me.txtErfolgsmenge.Text = "0"
        '
        'txtBemerkung
        '
        Me.txtBemerkung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBemerkung.Location = New System.Drawing.Point(135, 105)
        Me.txtBemerkung.MaxLength = 50
        Me.txtBemerkung.Name = "txtBemerkung"
        Me.txtBemerkung.Size = New System.Drawing.Size(151, 22)
        Me.txtBemerkung.TabIndex = 205
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 721)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1326, 22)
        Me.StatusStrip1.TabIndex = 210
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.StatusStrip1.Visible = False
        '
        'DGVPaarung
        '
        Me.DGVPaarung.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVPaarung.Location = New System.Drawing.Point(1167, 624)
        Me.DGVPaarung.Name = "DGVPaarung"
        Me.DGVPaarung.Size = New System.Drawing.Size(312, 123)
        Me.DGVPaarung.TabIndex = 212
        Me.DGVPaarung.Visible = False
        '
        'chkerledigt
        '
        Me.chkerledigt.AutoSize = True
        Me.chkerledigt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkerledigt.Location = New System.Drawing.Point(630, 347)
        Me.chkerledigt.Name = "chkerledigt"
        Me.chkerledigt.Size = New System.Drawing.Size(305, 18)
        Me.chkerledigt.TabIndex = 213
        Me.chkerledigt.Text = "Datensatz übergeben an >> Zuchtbuch <<"
        Me.chkerledigt.UseVisualStyleBackColor = True
        '
        'txtSerie
        '
        Me.txtSerie.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.Location = New System.Drawing.Point(157, 17)
        Me.txtSerie.MaxLength = 15
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Size = New System.Drawing.Size(93, 22)
        Me.txtSerie.TabIndex = 214
        '
        'txtBeginntag
        '
        Me.txtBeginntag.BackColor = System.Drawing.Color.Maroon
        Me.txtBeginntag.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBeginntag.Location = New System.Drawing.Point(1217, 597)
        Me.txtBeginntag.Mask = "00/00/0000"
        Me.txtBeginntag.Name = "txtBeginntag"
        Me.txtBeginntag.Size = New System.Drawing.Size(93, 21)
        Me.txtBeginntag.TabIndex = 215
        Me.txtBeginntag.ValidatingType = GetType(Date)
        Me.txtBeginntag.Visible = False
        '
        'lblPflegevolk1
        '
        Me.lblPflegevolk1.AutoSize = True
        Me.lblPflegevolk1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPflegevolk1.Location = New System.Drawing.Point(256, 74)
        Me.lblPflegevolk1.Name = "lblPflegevolk1"
        Me.lblPflegevolk1.Size = New System.Drawing.Size(10, 14)
        Me.lblPflegevolk1.TabIndex = 216
        Me.lblPflegevolk1.Text = "."
        '
        'lblUmlarven1
        '
        Me.lblUmlarven1.AutoSize = True
        Me.lblUmlarven1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUmlarven1.Location = New System.Drawing.Point(256, 102)
        Me.lblUmlarven1.Name = "lblUmlarven1"
        Me.lblUmlarven1.Size = New System.Drawing.Size(10, 14)
        Me.lblUmlarven1.TabIndex = 217
        Me.lblUmlarven1.Text = "."
        '
        'lblAnnahmekontrolle1
        '
        Me.lblAnnahmekontrolle1.AutoSize = True
        Me.lblAnnahmekontrolle1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnnahmekontrolle1.Location = New System.Drawing.Point(256, 129)
        Me.lblAnnahmekontrolle1.Name = "lblAnnahmekontrolle1"
        Me.lblAnnahmekontrolle1.Size = New System.Drawing.Size(10, 14)
        Me.lblAnnahmekontrolle1.TabIndex = 218
        Me.lblAnnahmekontrolle1.Text = "."
        '
        'lblUmhängen1
        '
        Me.lblUmhängen1.AutoSize = True
        Me.lblUmhängen1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUmhängen1.Location = New System.Drawing.Point(256, 156)
        Me.lblUmhängen1.Name = "lblUmhängen1"
        Me.lblUmhängen1.Size = New System.Drawing.Size(10, 14)
        Me.lblUmhängen1.TabIndex = 219
        Me.lblUmhängen1.Text = "."
        '
        'lblKäfigen61
        '
        Me.lblKäfigen61.AutoSize = True
        Me.lblKäfigen61.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKäfigen61.Location = New System.Drawing.Point(256, 184)
        Me.lblKäfigen61.Name = "lblKäfigen61"
        Me.lblKäfigen61.Size = New System.Drawing.Size(10, 14)
        Me.lblKäfigen61.TabIndex = 220
        Me.lblKäfigen61.Text = "."
        '
        'lblKäfigen121
        '
        Me.lblKäfigen121.AutoSize = True
        Me.lblKäfigen121.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKäfigen121.Location = New System.Drawing.Point(256, 210)
        Me.lblKäfigen121.Name = "lblKäfigen121"
        Me.lblKäfigen121.Size = New System.Drawing.Size(10, 14)
        Me.lblKäfigen121.TabIndex = 221
        Me.lblKäfigen121.Text = "."
        '
        'lblSchlupf1
        '
        Me.lblSchlupf1.AutoSize = True
        Me.lblSchlupf1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchlupf1.Location = New System.Drawing.Point(256, 237)
        Me.lblSchlupf1.Name = "lblSchlupf1"
        Me.lblSchlupf1.Size = New System.Drawing.Size(10, 14)
        Me.lblSchlupf1.TabIndex = 222
        Me.lblSchlupf1.Text = "."
        '
        'lblVölkchen1
        '
        Me.lblVölkchen1.AutoSize = True
        Me.lblVölkchen1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVölkchen1.Location = New System.Drawing.Point(256, 264)
        Me.lblVölkchen1.Name = "lblVölkchen1"
        Me.lblVölkchen1.Size = New System.Drawing.Size(10, 14)
        Me.lblVölkchen1.TabIndex = 223
        Me.lblVölkchen1.Text = "."
        '
        'lblZurBelegstelle1
        '
        Me.lblZurBelegstelle1.AutoSize = True
        Me.lblZurBelegstelle1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZurBelegstelle1.Location = New System.Drawing.Point(256, 291)
        Me.lblZurBelegstelle1.Name = "lblZurBelegstelle1"
        Me.lblZurBelegstelle1.Size = New System.Drawing.Size(10, 14)
        Me.lblZurBelegstelle1.TabIndex = 224
        Me.lblZurBelegstelle1.Text = "."
        '
        'lblVonBelegstelle1
        '
        Me.lblVonBelegstelle1.AutoSize = True
        Me.lblVonBelegstelle1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVonBelegstelle1.Location = New System.Drawing.Point(256, 318)
        Me.lblVonBelegstelle1.Name = "lblVonBelegstelle1"
        Me.lblVonBelegstelle1.Size = New System.Drawing.Size(10, 14)
        Me.lblVonBelegstelle1.TabIndex = 225
        Me.lblVonBelegstelle1.Text = "."
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(1188, 679)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(153, 21)
        Me.TextBox1.TabIndex = 227
        Me.TextBox1.Visible = False
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatum.Location = New System.Drawing.Point(13, 108)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(49, 13)
        Me.lblDatum.TabIndex = 230
        Me.lblDatum.Text = "Datum"
        '
        'txtDatum
        '
        Me.txtDatum.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatum.Location = New System.Drawing.Point(170, 105)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(100, 22)
        Me.txtDatum.TabIndex = 229
        '
        'BindingSourceZucht
        '
        '
        'BindingSourcePaarung
        '
        '
        'BSMyAdress
        '
        '
        'BindingSourceCounter
        '
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'txtLandesverbandNr
        '
        Me.txtLandesverbandNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLandesverbandNr.Location = New System.Drawing.Point(170, 82)
        Me.txtLandesverbandNr.MaxLength = 25
        Me.txtLandesverbandNr.Name = "txtLandesverbandNr"
        Me.txtLandesverbandNr.Size = New System.Drawing.Size(100, 21)
        Me.txtLandesverbandNr.TabIndex = 238
        '
        'lblLandesverbandNr
        '
        Me.lblLandesverbandNr.AutoSize = True
        Me.lblLandesverbandNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLandesverbandNr.Location = New System.Drawing.Point(13, 85)
        Me.lblLandesverbandNr.Name = "lblLandesverbandNr"
        Me.lblLandesverbandNr.Size = New System.Drawing.Size(22, 13)
        Me.lblLandesverbandNr.TabIndex = 237
        Me.lblLandesverbandNr.Text = "Nr"
        '
        'lblLandesverband
        '
        Me.lblLandesverband.AutoSize = True
        Me.lblLandesverband.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLandesverband.Location = New System.Drawing.Point(13, 62)
        Me.lblLandesverband.Name = "lblLandesverband"
        Me.lblLandesverband.Size = New System.Drawing.Size(22, 13)
        Me.lblLandesverband.TabIndex = 236
        Me.lblLandesverband.Text = "Nr"
        '
        'txtLandesverband
        '
        Me.txtLandesverband.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLandesverband.Location = New System.Drawing.Point(170, 59)
        Me.txtLandesverband.MaxLength = 25
        Me.txtLandesverband.Name = "txtLandesverband"
        Me.txtLandesverband.Size = New System.Drawing.Size(186, 21)
        Me.txtLandesverband.TabIndex = 235
        '
        'lblZüchterNr
        '
        Me.lblZüchterNr.AutoSize = True
        Me.lblZüchterNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZüchterNr.Location = New System.Drawing.Point(13, 21)
        Me.lblZüchterNr.Name = "lblZüchterNr"
        Me.lblZüchterNr.Size = New System.Drawing.Size(22, 13)
        Me.lblZüchterNr.TabIndex = 234
        Me.lblZüchterNr.Text = "Nr"
        '
        'txtZuechterNr
        '
        Me.txtZuechterNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechterNr.Location = New System.Drawing.Point(170, 13)
        Me.txtZuechterNr.MaxLength = 3
        Me.txtZuechterNr.Name = "txtZuechterNr"
        Me.txtZuechterNr.Size = New System.Drawing.Size(47, 21)
        Me.txtZuechterNr.TabIndex = 233
        '
        'GroupZuchtserieTermine
        '
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblSerie)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblJahr)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblPflegevolk)
        Me.GroupZuchtserieTermine.Controls.Add(Me.txtPflegevolk)
        Me.GroupZuchtserieTermine.Controls.Add(Me.txtUmlarven)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblVonBelegstelle1)
        Me.GroupZuchtserieTermine.Controls.Add(Me.txtAnnahmekontrolle)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblZurBelegstelle1)
        Me.GroupZuchtserieTermine.Controls.Add(Me.txtUmhängen)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblVölkchen1)
        Me.GroupZuchtserieTermine.Controls.Add(Me.txtKäfigen6)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblSchlupf1)
        Me.GroupZuchtserieTermine.Controls.Add(Me.txtKäfigen12)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblKäfigen121)
        Me.GroupZuchtserieTermine.Controls.Add(Me.txtSchlupf)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblKäfigen61)
        Me.GroupZuchtserieTermine.Controls.Add(Me.txtVölkchen)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblUmhängen1)
        Me.GroupZuchtserieTermine.Controls.Add(Me.txtZurBelegstelle)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblAnnahmekontrolle1)
        Me.GroupZuchtserieTermine.Controls.Add(Me.txtVonBelegstelle)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblUmlarven1)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblUmlarven)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblPflegevolk1)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblAnnahmekontrolle)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblUmhängen)
        Me.GroupZuchtserieTermine.Controls.Add(Me.txtSerie)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblKäfigen6)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblKäfigen12)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblSchlupf)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblVölkchen)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblZurBelegstelle)
        Me.GroupZuchtserieTermine.Controls.Add(Me.lblVonBelegstelle)
        Me.GroupZuchtserieTermine.Controls.Add(Me.txtJahrSerie)
        Me.GroupZuchtserieTermine.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZuchtserieTermine.Location = New System.Drawing.Point(1, 347)
        Me.GroupZuchtserieTermine.Name = "GroupZuchtserieTermine"
        Me.GroupZuchtserieTermine.Size = New System.Drawing.Size(389, 354)
        Me.GroupZuchtserieTermine.TabIndex = 239
        Me.GroupZuchtserieTermine.TabStop = False
        Me.GroupZuchtserieTermine.Text = "Zuchtserien-Termine"
        '
        'GroupZüchter
        '
        Me.GroupZüchter.Controls.Add(Me.txtZuechterKurz)
        Me.GroupZüchter.Controls.Add(Me.lblZüchterKurz)
        Me.GroupZüchter.Controls.Add(Me.lblZuechter)
        Me.GroupZüchter.Controls.Add(Me.txtZuechter)
        Me.GroupZüchter.Controls.Add(Me.txtZuechterNr)
        Me.GroupZüchter.Controls.Add(Me.lblZüchterNr)
        Me.GroupZüchter.Controls.Add(Me.txtLandesverbandNr)
        Me.GroupZüchter.Controls.Add(Me.txtLandesverband)
        Me.GroupZüchter.Controls.Add(Me.lblLandesverbandNr)
        Me.GroupZüchter.Controls.Add(Me.lblDatum)
        Me.GroupZüchter.Controls.Add(Me.lblLandesverband)
        Me.GroupZüchter.Controls.Add(Me.txtDatum)
        Me.GroupZüchter.Controls.Add(Me.txtJahr)
        Me.GroupZüchter.Controls.Add(Me.JahrTextBox)
        Me.GroupZüchter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZüchter.Location = New System.Drawing.Point(630, 371)
        Me.GroupZüchter.Name = "GroupZüchter"
        Me.GroupZüchter.Size = New System.Drawing.Size(362, 143)
        Me.GroupZüchter.TabIndex = 240
        Me.GroupZüchter.TabStop = False
        Me.GroupZüchter.Text = "Meine Züchterdaten"
        '
        'txtZuechterKurz
        '
        Me.txtZuechterKurz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechterKurz.Location = New System.Drawing.Point(309, 12)
        Me.txtZuechterKurz.MaxLength = 25
        Me.txtZuechterKurz.Name = "txtZuechterKurz"
        Me.txtZuechterKurz.Size = New System.Drawing.Size(47, 21)
        Me.txtZuechterKurz.TabIndex = 242
        '
        'lblZüchterKurz
        '
        Me.lblZüchterKurz.AutoSize = True
        Me.lblZüchterKurz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZüchterKurz.Location = New System.Drawing.Point(223, 20)
        Me.lblZüchterKurz.Name = "lblZüchterKurz"
        Me.lblZüchterKurz.Size = New System.Drawing.Size(22, 13)
        Me.lblZüchterKurz.TabIndex = 241
        Me.lblZüchterKurz.Text = "Nr"
        '
        'lblZuechter
        '
        Me.lblZuechter.AutoSize = True
        Me.lblZuechter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZuechter.Location = New System.Drawing.Point(13, 39)
        Me.lblZuechter.Name = "lblZuechter"
        Me.lblZuechter.Size = New System.Drawing.Size(22, 13)
        Me.lblZuechter.TabIndex = 240
        Me.lblZuechter.Text = "Nr"
        '
        'txtZuechter
        '
        Me.txtZuechter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechter.Location = New System.Drawing.Point(170, 36)
        Me.txtZuechter.MaxLength = 25
        Me.txtZuechter.Name = "txtZuechter"
        Me.txtZuechter.Size = New System.Drawing.Size(186, 21)
        Me.txtZuechter.TabIndex = 239
        '
        'lblRasse
        '
        Me.lblRasse.AutoSize = True
        Me.lblRasse.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRasse.Location = New System.Drawing.Point(12, 44)
        Me.lblRasse.Name = "lblRasse"
        Me.lblRasse.Size = New System.Drawing.Size(45, 13)
        Me.lblRasse.TabIndex = 242
        Me.lblRasse.Text = "Rasse"
        '
        'txtRasse
        '
        Me.txtRasse.FormattingEnabled = True
        Me.txtRasse.Location = New System.Drawing.Point(135, 36)
        Me.txtRasse.MaxLength = 25
        Me.txtRasse.Name = "txtRasse"
        Me.txtRasse.Size = New System.Drawing.Size(151, 21)
        Me.txtRasse.TabIndex = 241
        '
        'GroupZuchtserienDaten
        '
        Me.GroupZuchtserienDaten.Controls.Add(Me.lblBelegstelle)
        Me.GroupZuchtserienDaten.Controls.Add(Me.txtBelegstelle)
        Me.GroupZuchtserienDaten.Controls.Add(Me.lblBemerkungen)
        Me.GroupZuchtserienDaten.Controls.Add(Me.txtLinie)
        Me.GroupZuchtserienDaten.Controls.Add(Me.lblLinie)
        Me.GroupZuchtserienDaten.Controls.Add(Me.lblGF)
        Me.GroupZuchtserienDaten.Controls.Add(Me.txtGF)
        Me.GroupZuchtserienDaten.Controls.Add(Me.btnSave)
        Me.GroupZuchtserienDaten.Controls.Add(Me.lblMutterSchlupf)
        Me.GroupZuchtserienDaten.Controls.Add(Me.lblMutterZuechter)
        Me.GroupZuchtserienDaten.Controls.Add(Me.lblMutterLV)
        Me.GroupZuchtserienDaten.Controls.Add(Me.txtJahrMutter)
        Me.GroupZuchtserienDaten.Controls.Add(Me.txtRasse)
        Me.GroupZuchtserienDaten.Controls.Add(Me.txtZüchterMutter)
        Me.GroupZuchtserienDaten.Controls.Add(Me.lblRasse)
        Me.GroupZuchtserienDaten.Controls.Add(Me.lblMutterZB)
        Me.GroupZuchtserienDaten.Controls.Add(Me.txtZuchtbuchMutter)
        Me.GroupZuchtserienDaten.Controls.Add(Me.txtMutter)
        Me.GroupZuchtserienDaten.Controls.Add(Me.txtLandesverbandMutter)
        Me.GroupZuchtserienDaten.Controls.Add(Me.lblMutter)
        Me.GroupZuchtserienDaten.Controls.Add(Me.lblMenge)
        Me.GroupZuchtserienDaten.Controls.Add(Me.lblErfolgsmenge)
        Me.GroupZuchtserienDaten.Controls.Add(Me.txtMenge)
        Me.GroupZuchtserienDaten.Controls.Add(Me.txtErfolgsmenge)
        Me.GroupZuchtserienDaten.Controls.Add(Me.txtBemerkung)
        Me.GroupZuchtserienDaten.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupZuchtserienDaten.Location = New System.Drawing.Point(396, 522)
        Me.GroupZuchtserienDaten.Name = "GroupZuchtserienDaten"
        Me.GroupZuchtserienDaten.Size = New System.Drawing.Size(596, 179)
        Me.GroupZuchtserienDaten.TabIndex = 241
        Me.GroupZuchtserienDaten.TabStop = False
        Me.GroupZuchtserienDaten.Text = "Zuchtdaten Königin"
        '
        'lblBelegstelle
        '
        Me.lblBelegstelle.AutoSize = True
        Me.lblBelegstelle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBelegstelle.Location = New System.Drawing.Point(-100, -100)
        Me.lblBelegstelle.Name = "lblBelegstelle"
        Me.lblBelegstelle.Size = New System.Drawing.Size(79, 13)
        Me.lblBelegstelle.TabIndex = 255
        Me.lblBelegstelle.Text = "Belegstelle"
        '
        'txtBelegstelle
        '
        Me.txtBelegstelle.FormattingEnabled = True
        Me.txtBelegstelle.Location = New System.Drawing.Point(-100, -100)
        Me.txtBelegstelle.MaxLength = 25
        Me.txtBelegstelle.Name = "txtBelegstelle"
        Me.txtBelegstelle.Size = New System.Drawing.Size(295, 21)
        Me.txtBelegstelle.TabIndex = 254
        '
        'lblBemerkungen
        '
        Me.lblBemerkungen.AutoSize = True
        Me.lblBemerkungen.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBemerkungen.Location = New System.Drawing.Point(12, 114)
        Me.lblBemerkungen.Name = "lblBemerkungen"
        Me.lblBemerkungen.Size = New System.Drawing.Size(97, 13)
        Me.lblBemerkungen.TabIndex = 253
        Me.lblBemerkungen.Text = "Bemerkungen"
        '
        'txtLinie
        '
        Me.txtLinie.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLinie.Location = New System.Drawing.Point(135, 151)
        Me.txtLinie.MaxLength = 2
        Me.txtLinie.Name = "txtLinie"
        Me.txtLinie.Size = New System.Drawing.Size(25, 22)
        Me.txtLinie.TabIndex = 252
        Me.txtLinie.Text = "0"
        '
        'lblLinie
        '
        Me.lblLinie.AutoSize = True
        Me.lblLinie.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLinie.Location = New System.Drawing.Point(12, 159)
        Me.lblLinie.Name = "lblLinie"
        Me.lblLinie.Size = New System.Drawing.Size(38, 13)
        Me.lblLinie.TabIndex = 251
        Me.lblLinie.Text = "Linie"
        '
        'lblGF
        '
        Me.lblGF.AutoSize = True
        Me.lblGF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGF.Location = New System.Drawing.Point(12, 136)
        Me.lblGF.Name = "lblGF"
        Me.lblGF.Size = New System.Drawing.Size(24, 13)
        Me.lblGF.TabIndex = 250
        Me.lblGF.Text = "GF"
        '
        'txtGF
        '
        Me.txtGF.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGF.Location = New System.Drawing.Point(135, 128)
        Me.txtGF.MaxLength = 2
        Me.txtGF.Name = "txtGF"
        Me.txtGF.Size = New System.Drawing.Size(25, 22)
        Me.txtGF.TabIndex = 249
        Me.txtGF.Text = "0"
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.Location = New System.Drawing.Point(248, 63)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(38, 38)
        Me.btnSave.TabIndex = 248
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'lblMutterSchlupf
        '
        Me.lblMutterSchlupf.AutoSize = True
        Me.lblMutterSchlupf.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMutterSchlupf.Location = New System.Drawing.Point(292, 88)
        Me.lblMutterSchlupf.Name = "lblMutterSchlupf"
        Me.lblMutterSchlupf.Size = New System.Drawing.Size(81, 13)
        Me.lblMutterSchlupf.TabIndex = 245
        Me.lblMutterSchlupf.Text = "Jahr Mutter"
        '
        'lblMutterZuechter
        '
        Me.lblMutterZuechter.AutoSize = True
        Me.lblMutterZuechter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMutterZuechter.Location = New System.Drawing.Point(292, 65)
        Me.lblMutterZuechter.Name = "lblMutterZuechter"
        Me.lblMutterZuechter.Size = New System.Drawing.Size(103, 13)
        Me.lblMutterZuechter.TabIndex = 244
        Me.lblMutterZuechter.Text = "Züchter Mutter"
        '
        'lblMutterLV
        '
        Me.lblMutterLV.AutoSize = True
        Me.lblMutterLV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMutterLV.Location = New System.Drawing.Point(292, 42)
        Me.lblMutterLV.Name = "lblMutterLV"
        Me.lblMutterLV.Size = New System.Drawing.Size(68, 13)
        Me.lblMutterLV.TabIndex = 243
        Me.lblMutterLV.Text = "LV Mutter"
        '
        'txtJahrMutter
        '
        Me.txtJahrMutter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahrMutter.Location = New System.Drawing.Point(404, 80)
        Me.txtJahrMutter.MaxLength = 25
        Me.txtJahrMutter.Name = "txtJahrMutter"
        Me.txtJahrMutter.Size = New System.Drawing.Size(186, 21)
        Me.txtJahrMutter.TabIndex = 244
        '
        'txtZüchterMutter
        '
        Me.txtZüchterMutter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZüchterMutter.Location = New System.Drawing.Point(404, 57)
        Me.txtZüchterMutter.MaxLength = 25
        Me.txtZüchterMutter.Name = "txtZüchterMutter"
        Me.txtZüchterMutter.Size = New System.Drawing.Size(186, 21)
        Me.txtZüchterMutter.TabIndex = 243
        '
        'lblMutterZB
        '
        Me.lblMutterZB.AutoSize = True
        Me.lblMutterZB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMutterZB.Location = New System.Drawing.Point(292, 20)
        Me.lblMutterZB.Name = "lblMutterZB"
        Me.lblMutterZB.Size = New System.Drawing.Size(97, 13)
        Me.lblMutterZB.TabIndex = 236
        Me.lblMutterZB.Text = "Zuchtb.Mutter"
        '
        'txtZuchtbuchMutter
        '
        Me.txtZuchtbuchMutter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuchtbuchMutter.Location = New System.Drawing.Point(404, 11)
        Me.txtZuchtbuchMutter.MaxLength = 25
        Me.txtZuchtbuchMutter.Name = "txtZuchtbuchMutter"
        Me.txtZuchtbuchMutter.Size = New System.Drawing.Size(186, 21)
        Me.txtZuchtbuchMutter.TabIndex = 234
        '
        'txtMutter
        '
        Me.txtMutter.FormattingEnabled = True
        Me.txtMutter.Location = New System.Drawing.Point(135, 13)
        Me.txtMutter.MaxLength = 25
        Me.txtMutter.Name = "txtMutter"
        Me.txtMutter.Size = New System.Drawing.Size(151, 21)
        Me.txtMutter.TabIndex = 232
        '
        'txtLandesverbandMutter
        '
        Me.txtLandesverbandMutter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLandesverbandMutter.Location = New System.Drawing.Point(404, 34)
        Me.txtLandesverbandMutter.MaxLength = 25
        Me.txtLandesverbandMutter.Name = "txtLandesverbandMutter"
        Me.txtLandesverbandMutter.Size = New System.Drawing.Size(186, 21)
        Me.txtLandesverbandMutter.TabIndex = 242
        '
        'txtZ4ATextBox
        '
        Me.txtZ4ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZ4ATextBox.Location = New System.Drawing.Point(846, 264)
        Me.txtZ4ATextBox.MaxLength = 3
        Me.txtZ4ATextBox.Name = "txtZ4ATextBox"
        Me.txtZ4ATextBox.Size = New System.Drawing.Size(36, 21)
        Me.txtZ4ATextBox.TabIndex = 262
        Me.txtZ4ATextBox.Text = "0"
        Me.txtZ4ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLV4ATextBox
        '
        Me.txtLV4ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLV4ATextBox.Location = New System.Drawing.Point(804, 264)
        Me.txtLV4ATextBox.MaxLength = 3
        Me.txtLV4ATextBox.Name = "txtLV4ATextBox"
        Me.txtLV4ATextBox.Size = New System.Drawing.Size(36, 21)
        Me.txtLV4ATextBox.TabIndex = 261
        Me.txtLV4ATextBox.Text = "0"
        Me.txtLV4ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNR4ATextBox
        '
        Me.txtNR4ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNR4ATextBox.Location = New System.Drawing.Point(886, 264)
        Me.txtNR4ATextBox.MaxLength = 5
        Me.txtNR4ATextBox.Name = "txtNR4ATextBox"
        Me.txtNR4ATextBox.Size = New System.Drawing.Size(47, 21)
        Me.txtNR4ATextBox.TabIndex = 263
        Me.txtNR4ATextBox.Text = "0"
        Me.txtNR4ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtJ4ATextBox
        '
        Me.txtJ4ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJ4ATextBox.Location = New System.Drawing.Point(939, 264)
        Me.txtJ4ATextBox.MaxLength = 4
        Me.txtJ4ATextBox.Name = "txtJ4ATextBox"
        Me.txtJ4ATextBox.Size = New System.Drawing.Size(47, 21)
        Me.txtJ4ATextBox.TabIndex = 264
        Me.txtJ4ATextBox.Text = "0"
        Me.txtJ4ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLV2ATextBox
        '
        Me.txtLV2ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLV2ATextBox.Location = New System.Drawing.Point(587, 264)
        Me.txtLV2ATextBox.MaxLength = 3
        Me.txtLV2ATextBox.Name = "txtLV2ATextBox"
        Me.txtLV2ATextBox.Size = New System.Drawing.Size(36, 21)
        Me.txtLV2ATextBox.TabIndex = 257
        Me.txtLV2ATextBox.Text = "0"
        Me.txtLV2ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtJ2ATextBox
        '
        Me.txtJ2ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJ2ATextBox.Location = New System.Drawing.Point(722, 264)
        Me.txtJ2ATextBox.MaxLength = 4
        Me.txtJ2ATextBox.Name = "txtJ2ATextBox"
        Me.txtJ2ATextBox.Size = New System.Drawing.Size(47, 21)
        Me.txtJ2ATextBox.TabIndex = 260
        Me.txtJ2ATextBox.Text = "0"
        Me.txtJ2ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNR2ATextBox
        '
        Me.txtNR2ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNR2ATextBox.Location = New System.Drawing.Point(669, 264)
        Me.txtNR2ATextBox.MaxLength = 5
        Me.txtNR2ATextBox.Name = "txtNR2ATextBox"
        Me.txtNR2ATextBox.Size = New System.Drawing.Size(47, 21)
        Me.txtNR2ATextBox.TabIndex = 259
        Me.txtNR2ATextBox.Text = "0"
        Me.txtNR2ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZ2ATextBox
        '
        Me.txtZ2ATextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZ2ATextBox.Location = New System.Drawing.Point(629, 264)
        Me.txtZ2ATextBox.MaxLength = 3
        Me.txtZ2ATextBox.Name = "txtZ2ATextBox"
        Me.txtZ2ATextBox.Size = New System.Drawing.Size(36, 21)
        Me.txtZ2ATextBox.TabIndex = 258
        Me.txtZ2ATextBox.Text = "0"
        Me.txtZ2ATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBeleg
        '
        Me.txtBeleg.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBeleg.Location = New System.Drawing.Point(806, 291)
        Me.txtBeleg.MaxLength = 25
        Me.txtBeleg.Name = "txtBeleg"
        Me.txtBeleg.Size = New System.Drawing.Size(186, 21)
        Me.txtBeleg.TabIndex = 256
        '
        'txtAbstammDrohn
        '
        Me.txtAbstammDrohn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbstammDrohn.Location = New System.Drawing.Point(617, 291)
        Me.txtAbstammDrohn.MaxLength = 25
        Me.txtAbstammDrohn.Name = "txtAbstammDrohn"
        Me.txtAbstammDrohn.Size = New System.Drawing.Size(186, 21)
        Me.txtAbstammDrohn.TabIndex = 255
        '
        'txtAbstammMutter
        '
        Me.txtAbstammMutter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbstammMutter.Location = New System.Drawing.Point(425, 291)
        Me.txtAbstammMutter.MaxLength = 25
        Me.txtAbstammMutter.Name = "txtAbstammMutter"
        Me.txtAbstammMutter.Size = New System.Drawing.Size(186, 21)
        Me.txtAbstammMutter.TabIndex = 254
        '
        'BindingSourceGeschäftsjahr
        '
        '
        'BindingSourceEinstellungen
        '
        '
        'BindingSourceKoenigin
        '
        '
        'BSDrohnen
        '
        '
        'BindingSourceParameter
        '
        '
        'txtJahrDrohn
        '
        Me.txtJahrDrohn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahrDrohn.Location = New System.Drawing.Point(1077, 504)
        Me.txtJahrDrohn.MaxLength = 25
        Me.txtJahrDrohn.Name = "txtJahrDrohn"
        Me.txtJahrDrohn.Size = New System.Drawing.Size(148, 21)
        Me.txtJahrDrohn.TabIndex = 247
        Me.txtJahrDrohn.Visible = False
        '
        'txtZüchterDrohn
        '
        Me.txtZüchterDrohn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZüchterDrohn.Location = New System.Drawing.Point(1077, 477)
        Me.txtZüchterDrohn.MaxLength = 25
        Me.txtZüchterDrohn.Name = "txtZüchterDrohn"
        Me.txtZüchterDrohn.Size = New System.Drawing.Size(148, 21)
        Me.txtZüchterDrohn.TabIndex = 246
        Me.txtZüchterDrohn.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(1077, 450)
        Me.TextBox4.MaxLength = 25
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(148, 21)
        Me.TextBox4.TabIndex = 245
        Me.TextBox4.Visible = False
        '
        'StatusStrip2
        '
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip2.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip2.TabIndex = 248
        Me.StatusStrip2.Text = "StatusStrip2"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel1.Text = ".."
        '
        'BindingSourceRassen
        '
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'BSAnPaarung
        '
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'chkBuckfast
        '
        Me.chkBuckfast.AutoSize = True
        Me.chkBuckfast.Location = New System.Drawing.Point(506, 268)
        Me.chkBuckfast.Name = "chkBuckfast"
        Me.chkBuckfast.Size = New System.Drawing.Size(34, 17)
        Me.chkBuckfast.TabIndex = 249
        Me.chkBuckfast.Text = "B"
        Me.chkBuckfast.UseVisualStyleBackColor = True
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator5, Me.TSPrint, Me.ToolStripSeparator7, Me.TSParameter, Me.ToolStripSeparator6, Me.TSUebergeben, Me.TSZuchtbuch, Me.TSVerwenden, Me.ToolStripSeparator1, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSEinstellung, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.TStrip1.TabIndex = 275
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
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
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
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 52)
        '
        'TSParameter
        '
        Me.TSParameter.Image = CType(resources.GetObject("TSParameter.Image"), System.Drawing.Image)
        Me.TSParameter.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSParameter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSParameter.Name = "TSParameter"
        Me.TSParameter.Size = New System.Drawing.Size(62, 49)
        Me.TSParameter.Text = "Parameter"
        Me.TSParameter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSParameter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSParameter.ToolTipText = "Hilfe"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
        '
        'TSUebergeben
        '
        Me.TSUebergeben.Image = CType(resources.GetObject("TSUebergeben.Image"), System.Drawing.Image)
        Me.TSUebergeben.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSUebergeben.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSUebergeben.Name = "TSUebergeben"
        Me.TSUebergeben.Size = New System.Drawing.Size(68, 49)
        Me.TSUebergeben.Text = "Uebergabe"
        Me.TSUebergeben.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSUebergeben.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSZuchtbuch
        '
        Me.TSZuchtbuch.Image = CType(resources.GetObject("TSZuchtbuch.Image"), System.Drawing.Image)
        Me.TSZuchtbuch.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSZuchtbuch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSZuchtbuch.Name = "TSZuchtbuch"
        Me.TSZuchtbuch.Size = New System.Drawing.Size(66, 49)
        Me.TSZuchtbuch.Text = "Zuchtbuch"
        Me.TSZuchtbuch.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSZuchtbuch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSZuchtbuch.ToolTipText = "Neu"
        '
        'TSVerwenden
        '
        Me.TSVerwenden.Image = CType(resources.GetObject("TSVerwenden.Image"), System.Drawing.Image)
        Me.TSVerwenden.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSVerwenden.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSVerwenden.Name = "TSVerwenden"
        Me.TSVerwenden.Size = New System.Drawing.Size(68, 49)
        Me.TSVerwenden.Text = "verwenden"
        Me.TSVerwenden.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSVerwenden.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSVerwenden.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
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
        'txtAbstammungB
        '
        Me.txtAbstammungB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbstammungB.Location = New System.Drawing.Point(5, 291)
        Me.txtAbstammungB.MaxLength = 25
        Me.txtAbstammungB.Name = "txtAbstammungB"
        Me.txtAbstammungB.Size = New System.Drawing.Size(414, 21)
        Me.txtAbstammungB.TabIndex = 265
        '
        'BSBelegstelle
        '
        '
        'frmZuchtserien
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.DGVZuchtserien)
        Me.Controls.Add(Me.txtBeleg)
        Me.Controls.Add(Me.txtAbstammungB)
        Me.Controls.Add(Me.txtAbstammDrohn)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.txtAbstammMutter)
        Me.Controls.Add(Me.chkBuckfast)
        Me.Controls.Add(Me.StatusStrip2)
        Me.Controls.Add(Me.txtJahrDrohn)
        Me.Controls.Add(Me.txtZüchterDrohn)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.GroupZuchtserienDaten)
        Me.Controls.Add(Me.GroupZüchter)
        Me.Controls.Add(Me.GroupZuchtserieTermine)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtBeginntag)
        Me.Controls.Add(Me.DGVPaarung)
        Me.Controls.Add(Me.chkerledigt)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.txtJ4ATextBox)
        Me.Controls.Add(Me.txtZ2ATextBox)
        Me.Controls.Add(Me.txtNR2ATextBox)
        Me.Controls.Add(Me.txtJ2ATextBox)
        Me.Controls.Add(Me.txtLV2ATextBox)
        Me.Controls.Add(Me.txtNR4ATextBox)
        Me.Controls.Add(Me.txtLV4ATextBox)
        Me.Controls.Add(Me.txtZ4ATextBox)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmZuchtserien"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmZuchtserien"
        CType(Me.DGVZuchtserien, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.DGVPaarung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceZucht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourcePaarung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceCounter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupZuchtserieTermine.ResumeLayout(False)
        Me.GroupZuchtserieTermine.PerformLayout()
        Me.GroupZüchter.ResumeLayout(False)
        Me.GroupZüchter.PerformLayout()
        Me.GroupZuchtserienDaten.ResumeLayout(False)
        Me.GroupZuchtserienDaten.PerformLayout()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceKoenigin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSDrohnen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceParameter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        CType(Me.BindingSourceRassen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSAnPaarung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        CType(Me.BSBelegstelle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
