Partial Class frmStandBesuch
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStandBesuch))
        Me.GroupBoxMain = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkverteilenVarroa = New System.Windows.Forms.CheckBox()
        Me.chkHonigerntenchk = New System.Windows.Forms.CheckBox()
        Me.chkVarroabehandlung = New System.Windows.Forms.CheckBox()
        Me.chkverteilenHonig = New System.Windows.Forms.CheckBox()
        Me.chkFütterung = New System.Windows.Forms.CheckBox()
        Me.chkverteilenFutter = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.radioAll = New System.Windows.Forms.RadioButton()
        Me.radioAllWi = New System.Windows.Forms.RadioButton()
        Me.txtStand = New System.Windows.Forms.TextBox()
        Me.BoxKosten = New System.Windows.Forms.GroupBox()
        Me.lblkm = New System.Windows.Forms.Label()
        Me.lblKostenkm = New System.Windows.Forms.Label()
        Me.lblGesamtkostenEuro = New System.Windows.Forms.Label()
        Me.lblGesamtkosten = New System.Windows.Forms.Label()
        Me.lblArbeitskostenEuro = New System.Windows.Forms.Label()
        Me.lblStundensatz = New System.Windows.Forms.Label()
        Me.lblFahrtkostenEuro = New System.Windows.Forms.Label()
        Me.lblStd = New System.Windows.Forms.Label()
        Me.lblFahrtkosten = New System.Windows.Forms.Label()
        Me.lblArbeitskosten = New System.Windows.Forms.Label()
        Me.DGVStandBesuch = New System.Windows.Forms.DataGridView()
        Me.BoxArbeit = New System.Windows.Forms.GroupBox()
        Me.chkKrankheitsbehandlung = New System.Windows.Forms.CheckBox()
        Me.lblTätigkeit = New System.Windows.Forms.Label()
        Me.txtTätigkeit = New System.Windows.Forms.TextBox()
        Me.chkKönigintauschen = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.chkSchwarm = New System.Windows.Forms.CheckBox()
        Me.chkReinigungsflug = New System.Windows.Forms.CheckBox()
        Me.chkHonigraum = New System.Windows.Forms.CheckBox()
        Me.chkTrenngitter = New System.Windows.Forms.CheckBox()
        Me.chkDurchsicht = New System.Windows.Forms.CheckBox()
        Me.BoxKrankheitsbehandlung = New System.Windows.Forms.GroupBox()
        Me.txtMengeneinheit = New System.Windows.Forms.TextBox()
        Me.lblMengeneinheit = New System.Windows.Forms.Label()
        Me.lblSchnittKrank = New System.Windows.Forms.Label()
        Me.txtSchnittKrankheit = New System.Windows.Forms.TextBox()
        Me.txtBehandlungsmenge = New System.Windows.Forms.TextBox()
        Me.lblBehandlungsmenge = New System.Windows.Forms.Label()
        Me.lblKrankheitsbehandlung = New System.Windows.Forms.Label()
        Me.ComboKrankheit = New System.Windows.Forms.ComboBox()
        Me.BoxFütterung = New System.Windows.Forms.GroupBox()
        Me.chkFutterFlüssig = New System.Windows.Forms.CheckBox()
        Me.lblSchnittFutter = New System.Windows.Forms.Label()
        Me.chkFutterfest = New System.Windows.Forms.CheckBox()
        Me.txtSchnittFutter = New System.Windows.Forms.TextBox()
        Me.txtFuttermenge = New System.Windows.Forms.TextBox()
        Me.lblFuttermenge = New System.Windows.Forms.Label()
        Me.lblFuttersorte = New System.Windows.Forms.Label()
        Me.ComboFutter = New System.Windows.Forms.ComboBox()
        Me.BoxHonigernte = New System.Windows.Forms.GroupBox()
        Me.lblSchnittHonig = New System.Windows.Forms.Label()
        Me.txtHonigmenge = New System.Windows.Forms.TextBox()
        Me.txtSchnittHonig = New System.Windows.Forms.TextBox()
        Me.lblHonigmenge = New System.Windows.Forms.Label()
        Me.lblHonigsorte = New System.Windows.Forms.Label()
        Me.ComboHonigsorte = New System.Windows.Forms.ComboBox()
        Me.lblStunden = New System.Windows.Forms.Label()
        Me.txtStunden = New System.Windows.Forms.TextBox()
        Me.txtKilometer = New System.Windows.Forms.TextBox()
        Me.lblKilometer = New System.Windows.Forms.Label()
        Me.ComboFahrzeuge = New System.Windows.Forms.ComboBox()
        Me.lblFahrzeug = New System.Windows.Forms.Label()
        Me.lblStand = New System.Windows.Forms.Label()
        Me.txtDatum = New System.Windows.Forms.TextBox()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.ComboBoxStand = New System.Windows.Forms.ComboBox()
        Me.txtSTANDID = New System.Windows.Forms.TextBox()
        Me.txtFutterPreis = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtHelpVolkID = New System.Windows.Forms.TextBox()
        Me.txtZeichenfarbe = New System.Windows.Forms.TextBox()
        Me.txtHelpBeutenkennung = New System.Windows.Forms.TextBox()
        Me.BindingSourceVölker = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceVeterinär = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceStand = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStandbesuch = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceFutter = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSKrankheiten = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSFahrzeuge = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceHonigsorten = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSMy = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtWartezeit = New System.Windows.Forms.TextBox()
        Me.txtKostenAnwendung = New System.Windows.Forms.TextBox()
        Me.txtKostenJe1000 = New System.Windows.Forms.TextBox()
        Me.txtMengeHelp = New System.Windows.Forms.TextBox()
        Me.BindingSourceStocktermine = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceHonig = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSVisual = New System.Windows.Forms.ToolStripButton()
        Me.TSErnte = New System.Windows.Forms.ToolStripButton()
        Me.TSVoelker = New System.Windows.Forms.ToolStripButton()
        Me.TSStandwechsel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSFirst = New System.Windows.Forms.ToolStripButton()
        Me.TSBack = New System.Windows.Forms.ToolStripButton()
        Me.TSNext = New System.Windows.Forms.ToolStripButton()
        Me.TSLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BSEinstellung = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBoxMain.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.BoxKosten.SuspendLayout()
        CType(Me.DGVStandBesuch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxArbeit.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxKrankheitsbehandlung.SuspendLayout()
        Me.BoxFütterung.SuspendLayout()
        Me.BoxHonigernte.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.BindingSourceVölker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceVeterinär, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceStand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStandbesuch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceFutter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSKrankheiten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSFahrzeuge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceHonigsorten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSMy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceStocktermine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceHonig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.BSEinstellung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxMain
        '
        Me.GroupBoxMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxMain.Controls.Add(Me.PictureBox2)
        Me.GroupBoxMain.Controls.Add(Me.GroupBox2)
        Me.GroupBoxMain.Controls.Add(Me.GroupBox1)
        Me.GroupBoxMain.Controls.Add(Me.txtStand)
        Me.GroupBoxMain.Controls.Add(Me.BoxKosten)
        Me.GroupBoxMain.Controls.Add(Me.DGVStandBesuch)
        Me.GroupBoxMain.Controls.Add(Me.BoxArbeit)
        Me.GroupBoxMain.Controls.Add(Me.BoxKrankheitsbehandlung)
        Me.GroupBoxMain.Controls.Add(Me.BoxFütterung)
        Me.GroupBoxMain.Controls.Add(Me.BoxHonigernte)
        Me.GroupBoxMain.Controls.Add(Me.lblStunden)
        Me.GroupBoxMain.Controls.Add(Me.txtStunden)
        Me.GroupBoxMain.Controls.Add(Me.txtKilometer)
        Me.GroupBoxMain.Controls.Add(Me.lblKilometer)
        Me.GroupBoxMain.Controls.Add(Me.ComboFahrzeuge)
        Me.GroupBoxMain.Controls.Add(Me.lblFahrzeug)
        Me.GroupBoxMain.Controls.Add(Me.lblStand)
        Me.GroupBoxMain.Controls.Add(Me.txtDatum)
        Me.GroupBoxMain.Controls.Add(Me.lblDatum)
        Me.GroupBoxMain.Controls.Add(Me.ComboBoxStand)
        Me.GroupBoxMain.Location = New System.Drawing.Point(12, 65)
        Me.GroupBoxMain.Name = "GroupBoxMain"
        Me.GroupBoxMain.Size = New System.Drawing.Size(992, 526)
        Me.GroupBoxMain.TabIndex = 29
        Me.GroupBoxMain.TabStop = False
        Me.GroupBoxMain.Text = "Standbesuch"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(660, 192)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(35, 34)
        Me.PictureBox2.TabIndex = 218
        Me.PictureBox2.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkverteilenVarroa)
        Me.GroupBox2.Controls.Add(Me.chkHonigerntenchk)
        Me.GroupBox2.Controls.Add(Me.chkVarroabehandlung)
        Me.GroupBox2.Controls.Add(Me.chkverteilenHonig)
        Me.GroupBox2.Controls.Add(Me.chkFütterung)
        Me.GroupBox2.Controls.Add(Me.chkverteilenFutter)
        Me.GroupBox2.Location = New System.Drawing.Point(406, 226)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(578, 84)
        Me.GroupBox2.TabIndex = 215
        Me.GroupBox2.TabStop = False
        '
        'chkverteilenVarroa
        '
        Me.chkverteilenVarroa.AutoSize = True
        Me.chkverteilenVarroa.Location = New System.Drawing.Point(289, 61)
        Me.chkverteilenVarroa.Name = "chkverteilenVarroa"
        Me.chkverteilenVarroa.Size = New System.Drawing.Size(192, 17)
        Me.chkverteilenVarroa.TabIndex = 211
        Me.chkverteilenVarroa.Text = "Behandlungsmenge verteilen"
        Me.chkverteilenVarroa.UseVisualStyleBackColor = True
        '
        'chkHonigerntenchk
        '
        Me.chkHonigerntenchk.AutoSize = True
        Me.chkHonigerntenchk.Location = New System.Drawing.Point(6, 15)
        Me.chkHonigerntenchk.Name = "chkHonigerntenchk"
        Me.chkHonigerntenchk.Size = New System.Drawing.Size(88, 17)
        Me.chkHonigerntenchk.TabIndex = 2
        Me.chkHonigerntenchk.Text = "Honigernte"
        Me.chkHonigerntenchk.UseVisualStyleBackColor = True
        '
        'chkVarroabehandlung
        '
        Me.chkVarroabehandlung.AutoSize = True
        Me.chkVarroabehandlung.Location = New System.Drawing.Point(6, 61)
        Me.chkVarroabehandlung.Name = "chkVarroabehandlung"
        Me.chkVarroabehandlung.Size = New System.Drawing.Size(131, 17)
        Me.chkVarroabehandlung.TabIndex = 0
        Me.chkVarroabehandlung.Text = "Varroabehandlung"
        Me.chkVarroabehandlung.UseVisualStyleBackColor = True
        '
        'chkverteilenHonig
        '
        Me.chkverteilenHonig.AutoSize = True
        Me.chkverteilenHonig.Location = New System.Drawing.Point(289, 15)
        Me.chkverteilenHonig.Name = "chkverteilenHonig"
        Me.chkverteilenHonig.Size = New System.Drawing.Size(199, 17)
        Me.chkverteilenHonig.TabIndex = 0
        Me.chkverteilenHonig.Text = "Honig auf alle Völker verteilen"
        Me.chkverteilenHonig.UseVisualStyleBackColor = True
        '
        'chkFütterung
        '
        Me.chkFütterung.AutoSize = True
        Me.chkFütterung.Location = New System.Drawing.Point(6, 38)
        Me.chkFütterung.Name = "chkFütterung"
        Me.chkFütterung.Size = New System.Drawing.Size(80, 17)
        Me.chkFütterung.TabIndex = 1
        Me.chkFütterung.Text = "Fütterung"
        Me.chkFütterung.UseVisualStyleBackColor = True
        '
        'chkverteilenFutter
        '
        Me.chkverteilenFutter.AutoSize = True
        Me.chkverteilenFutter.Location = New System.Drawing.Point(289, 38)
        Me.chkverteilenFutter.Name = "chkverteilenFutter"
        Me.chkverteilenFutter.Size = New System.Drawing.Size(200, 17)
        Me.chkverteilenFutter.TabIndex = 210
        Me.chkverteilenFutter.Text = "Futter auf alle Völker verteilen"
        Me.chkverteilenFutter.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radioAll)
        Me.GroupBox1.Controls.Add(Me.radioAllWi)
        Me.GroupBox1.Location = New System.Drawing.Point(695, 160)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(289, 66)
        Me.GroupBox1.TabIndex = 214
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Verteilen der Werte"
        '
        'radioAll
        '
        Me.radioAll.AutoSize = True
        Me.radioAll.Location = New System.Drawing.Point(6, 41)
        Me.radioAll.Name = "radioAll"
        Me.radioAll.Size = New System.Drawing.Size(109, 17)
        Me.radioAll.TabIndex = 213
        Me.radioAll.Text = "Auf alle Völker"
        Me.radioAll.UseVisualStyleBackColor = True
        '
        'radioAllWi
        '
        Me.radioAllWi.AutoSize = True
        Me.radioAllWi.Checked = True
        Me.radioAllWi.Location = New System.Drawing.Point(6, 18)
        Me.radioAllWi.Name = "radioAllWi"
        Me.radioAllWi.Size = New System.Drawing.Size(208, 17)
        Me.radioAllWi.TabIndex = 212
        Me.radioAllWi.TabStop = True
        Me.radioAllWi.Text = "Verteilung auf Wirtschaftsvölker"
        Me.radioAllWi.UseVisualStyleBackColor = True
        '
        'txtStand
        '
        Me.txtStand.Enabled = False
        Me.txtStand.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStand.Location = New System.Drawing.Point(165, 46)
        Me.txtStand.MaxLength = 35
        Me.txtStand.Name = "txtStand"
        Me.txtStand.Size = New System.Drawing.Size(170, 22)
        Me.txtStand.TabIndex = 209
        '
        'BoxKosten
        '
        Me.BoxKosten.Controls.Add(Me.lblkm)
        Me.BoxKosten.Controls.Add(Me.lblKostenkm)
        Me.BoxKosten.Controls.Add(Me.lblGesamtkostenEuro)
        Me.BoxKosten.Controls.Add(Me.lblGesamtkosten)
        Me.BoxKosten.Controls.Add(Me.lblArbeitskostenEuro)
        Me.BoxKosten.Controls.Add(Me.lblStundensatz)
        Me.BoxKosten.Controls.Add(Me.lblFahrtkostenEuro)
        Me.BoxKosten.Controls.Add(Me.lblStd)
        Me.BoxKosten.Controls.Add(Me.lblFahrtkosten)
        Me.BoxKosten.Controls.Add(Me.lblArbeitskosten)
        Me.BoxKosten.Location = New System.Drawing.Point(9, 155)
        Me.BoxKosten.Name = "BoxKosten"
        Me.BoxKosten.Size = New System.Drawing.Size(617, 71)
        Me.BoxKosten.TabIndex = 208
        Me.BoxKosten.TabStop = False
        Me.BoxKosten.Text = "GroupBox2"
        '
        'lblkm
        '
        Me.lblkm.AutoSize = False ' Mono: AutoSize mit Rahmen zeigt keinen Text
        Me.lblkm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkm.Location = New System.Drawing.Point(156, 17)
        Me.lblkm.Name = "lblkm"
        Me.lblkm.Size = New System.Drawing.Size(50, 15)
        Me.lblkm.TabIndex = 207
        Me.lblkm.Text = "0,00"
        '
        'lblKostenkm
        '
        Me.lblKostenkm.AutoSize = True
        Me.lblKostenkm.Location = New System.Drawing.Point(6, 17)
        Me.lblKostenkm.Name = "lblKostenkm"
        Me.lblKostenkm.Size = New System.Drawing.Size(96, 13)
        Me.lblKostenkm.TabIndex = 205
        Me.lblKostenkm.Text = "lblKosten je km"
        '
        'lblGesamtkostenEuro
        '
        Me.lblGesamtkostenEuro.AutoSize = False ' Mono: AutoSize mit Rahmen zeigt keinen Text
        Me.lblGesamtkostenEuro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGesamtkostenEuro.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGesamtkostenEuro.Location = New System.Drawing.Point(547, 43)
        Me.lblGesamtkostenEuro.Name = "lblGesamtkostenEuro"
        Me.lblGesamtkostenEuro.Size = New System.Drawing.Size(65, 18)
        Me.lblGesamtkostenEuro.TabIndex = 203
        Me.lblGesamtkostenEuro.Text = "."
        Me.lblGesamtkostenEuro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGesamtkosten
        '
        Me.lblGesamtkosten.AutoSize = True
        Me.lblGesamtkosten.Location = New System.Drawing.Point(454, 43)
        Me.lblGesamtkosten.Name = "lblGesamtkosten"
        Me.lblGesamtkosten.Size = New System.Drawing.Size(85, 13)
        Me.lblGesamtkosten.TabIndex = 204
        Me.lblGesamtkosten.Text = "Gesamtkosen"
        '
        'lblArbeitskostenEuro
        '
        Me.lblArbeitskostenEuro.AutoSize = False ' Mono: AutoSize mit Rahmen zeigt keinen Text
        Me.lblArbeitskostenEuro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblArbeitskostenEuro.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArbeitskostenEuro.Location = New System.Drawing.Point(358, 43)
        Me.lblArbeitskostenEuro.Name = "lblArbeitskostenEuro"
        Me.lblArbeitskostenEuro.Size = New System.Drawing.Size(70, 15)
        Me.lblArbeitskostenEuro.TabIndex = 202
        Me.lblArbeitskostenEuro.Text = "."
        Me.lblArbeitskostenEuro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStundensatz
        '
        Me.lblStundensatz.AutoSize = True
        Me.lblStundensatz.Location = New System.Drawing.Point(6, 43)
        Me.lblStundensatz.Name = "lblStundensatz"
        Me.lblStundensatz.Size = New System.Drawing.Size(77, 13)
        Me.lblStundensatz.TabIndex = 206
        Me.lblStundensatz.Text = "Stundensatz"
        '
        'lblFahrtkostenEuro
        '
        Me.lblFahrtkostenEuro.AutoSize = False ' Mono: AutoSize mit Rahmen zeigt keinen Text
        Me.lblFahrtkostenEuro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFahrtkostenEuro.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFahrtkostenEuro.Location = New System.Drawing.Point(358, 17)
        Me.lblFahrtkostenEuro.Name = "lblFahrtkostenEuro"
        Me.lblFahrtkostenEuro.Size = New System.Drawing.Size(70, 15)
        Me.lblFahrtkostenEuro.TabIndex = 201
        Me.lblFahrtkostenEuro.Text = "."
        Me.lblFahrtkostenEuro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStd
        '
        Me.lblStd.AutoSize = False ' Mono: AutoSize mit Rahmen zeigt keinen Text
        Me.lblStd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStd.Location = New System.Drawing.Point(156, 43)
        Me.lblStd.Name = "lblStd"
        Me.lblStd.Size = New System.Drawing.Size(50, 15)
        Me.lblStd.TabIndex = 200
        Me.lblStd.Text = "0,00"
        '
        'lblFahrtkosten
        '
        Me.lblFahrtkosten.AutoSize = True
        Me.lblFahrtkosten.Location = New System.Drawing.Point(209, 17)
        Me.lblFahrtkosten.Name = "lblFahrtkosten"
        Me.lblFahrtkosten.Size = New System.Drawing.Size(74, 13)
        Me.lblFahrtkosten.TabIndex = 197
        Me.lblFahrtkosten.Text = "Fahrtkosten"
        '
        'lblArbeitskosten
        '
        Me.lblArbeitskosten.AutoSize = True
        Me.lblArbeitskosten.Location = New System.Drawing.Point(209, 43)
        Me.lblArbeitskosten.Name = "lblArbeitskosten"
        Me.lblArbeitskosten.Size = New System.Drawing.Size(85, 13)
        Me.lblArbeitskosten.TabIndex = 198
        Me.lblArbeitskosten.Text = "Arbeitskosten"
        '
        'DGVStandBesuch
        '
        Me.DGVStandBesuch.AllowUserToAddRows = False
        Me.DGVStandBesuch.AllowUserToDeleteRows = False
        Me.DGVStandBesuch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVStandBesuch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVStandBesuch.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVStandBesuch.Location = New System.Drawing.Point(396, 334)
        Me.DGVStandBesuch.Name = "DGVStandBesuch"
        Me.DGVStandBesuch.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVStandBesuch.Size = New System.Drawing.Size(590, 186)
        Me.DGVStandBesuch.TabIndex = 196
        '
        'BoxArbeit
        '
        Me.BoxArbeit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BoxArbeit.Controls.Add(Me.chkKrankheitsbehandlung)
        Me.BoxArbeit.Controls.Add(Me.lblTätigkeit)
        Me.BoxArbeit.Controls.Add(Me.txtTätigkeit)
        Me.BoxArbeit.Controls.Add(Me.chkKönigintauschen)
        Me.BoxArbeit.Controls.Add(Me.PictureBox1)
        Me.BoxArbeit.Controls.Add(Me.chkSchwarm)
        Me.BoxArbeit.Controls.Add(Me.chkReinigungsflug)
        Me.BoxArbeit.Controls.Add(Me.chkHonigraum)
        Me.BoxArbeit.Controls.Add(Me.chkTrenngitter)
        Me.BoxArbeit.Controls.Add(Me.chkDurchsicht)
        Me.BoxArbeit.Location = New System.Drawing.Point(406, 20)
        Me.BoxArbeit.Name = "BoxArbeit"
        Me.BoxArbeit.Size = New System.Drawing.Size(578, 129)
        Me.BoxArbeit.TabIndex = 195
        Me.BoxArbeit.TabStop = False
        Me.BoxArbeit.Text = "BoxArbeit"
        '
        'chkKrankheitsbehandlung
        '
        Me.chkKrankheitsbehandlung.AutoSize = True
        Me.chkKrankheitsbehandlung.Location = New System.Drawing.Point(344, 107)
        Me.chkKrankheitsbehandlung.Name = "chkKrankheitsbehandlung"
        Me.chkKrankheitsbehandlung.Size = New System.Drawing.Size(34, 17)
        Me.chkKrankheitsbehandlung.TabIndex = 210
        Me.chkKrankheitsbehandlung.Text = "K"
        Me.chkKrankheitsbehandlung.UseVisualStyleBackColor = True
        Me.chkKrankheitsbehandlung.Visible = False
        '
        'lblTätigkeit
        '
        Me.lblTätigkeit.AutoSize = True
        Me.lblTätigkeit.Location = New System.Drawing.Point(147, 15)
        Me.lblTätigkeit.Name = "lblTätigkeit"
        Me.lblTätigkeit.Size = New System.Drawing.Size(109, 13)
        Me.lblTätigkeit.TabIndex = 209
        Me.lblTätigkeit.Text = "Sonstige Tätigkeit"
        '
        'txtTätigkeit
        '
        Me.txtTätigkeit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTätigkeit.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTätigkeit.Location = New System.Drawing.Point(150, 33)
        Me.txtTätigkeit.MaxLength = 255
        Me.txtTätigkeit.Multiline = True
        Me.txtTätigkeit.Name = "txtTätigkeit"
        Me.txtTätigkeit.Size = New System.Drawing.Size(422, 67)
        Me.txtTätigkeit.TabIndex = 208
        '
        'chkKönigintauschen
        '
        Me.chkKönigintauschen.AutoSize = True
        Me.chkKönigintauschen.Location = New System.Drawing.Point(150, 108)
        Me.chkKönigintauschen.Name = "chkKönigintauschen"
        Me.chkKönigintauschen.Size = New System.Drawing.Size(123, 17)
        Me.chkKönigintauschen.TabIndex = 9
        Me.chkKönigintauschen.Text = "Königin tauschen"
        Me.chkKönigintauschen.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(602, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(27, 36)
        Me.PictureBox1.TabIndex = 190
        Me.PictureBox1.TabStop = False
        '
        'chkSchwarm
        '
        Me.chkSchwarm.AutoSize = True
        Me.chkSchwarm.Location = New System.Drawing.Point(5, 20)
        Me.chkSchwarm.Name = "chkSchwarm"
        Me.chkSchwarm.Size = New System.Drawing.Size(122, 17)
        Me.chkSchwarm.TabIndex = 8
        Me.chkSchwarm.Text = "Schwarm fangen"
        Me.chkSchwarm.UseVisualStyleBackColor = True
        '
        'chkReinigungsflug
        '
        Me.chkReinigungsflug.AutoSize = True
        Me.chkReinigungsflug.Location = New System.Drawing.Point(5, 42)
        Me.chkReinigungsflug.Name = "chkReinigungsflug"
        Me.chkReinigungsflug.Size = New System.Drawing.Size(109, 17)
        Me.chkReinigungsflug.TabIndex = 7
        Me.chkReinigungsflug.Text = "Reinigungsflug"
        Me.chkReinigungsflug.UseVisualStyleBackColor = True
        '
        'chkHonigraum
        '
        Me.chkHonigraum.AutoSize = True
        Me.chkHonigraum.Location = New System.Drawing.Point(5, 86)
        Me.chkHonigraum.Name = "chkHonigraum"
        Me.chkHonigraum.Size = New System.Drawing.Size(88, 17)
        Me.chkHonigraum.TabIndex = 6
        Me.chkHonigraum.Text = "Honigraum"
        Me.chkHonigraum.UseVisualStyleBackColor = True
        '
        'chkTrenngitter
        '
        Me.chkTrenngitter.AutoSize = True
        Me.chkTrenngitter.Location = New System.Drawing.Point(5, 108)
        Me.chkTrenngitter.Name = "chkTrenngitter"
        Me.chkTrenngitter.Size = New System.Drawing.Size(89, 17)
        Me.chkTrenngitter.TabIndex = 5
        Me.chkTrenngitter.Text = "Trenngitter"
        Me.chkTrenngitter.UseVisualStyleBackColor = True
        '
        'chkDurchsicht
        '
        Me.chkDurchsicht.AutoSize = True
        Me.chkDurchsicht.Location = New System.Drawing.Point(5, 64)
        Me.chkDurchsicht.Name = "chkDurchsicht"
        Me.chkDurchsicht.Size = New System.Drawing.Size(86, 17)
        Me.chkDurchsicht.TabIndex = 3
        Me.chkDurchsicht.Text = "Durchsicht"
        Me.chkDurchsicht.UseVisualStyleBackColor = True
        '
        'BoxKrankheitsbehandlung
        '
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtMengeneinheit)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblMengeneinheit)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblSchnittKrank)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtSchnittKrankheit)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtBehandlungsmenge)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblBehandlungsmenge)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblKrankheitsbehandlung)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.ComboKrankheit)
        Me.BoxKrankheitsbehandlung.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BoxKrankheitsbehandlung.Location = New System.Drawing.Point(9, 412)
        Me.BoxKrankheitsbehandlung.Name = "BoxKrankheitsbehandlung"
        Me.BoxKrankheitsbehandlung.Size = New System.Drawing.Size(381, 108)
        Me.BoxKrankheitsbehandlung.TabIndex = 194
        Me.BoxKrankheitsbehandlung.TabStop = False
        Me.BoxKrankheitsbehandlung.Text = "Krankheitsbehandlung"
        '
        'txtMengeneinheit
        '
        Me.txtMengeneinheit.Enabled = False
        Me.txtMengeneinheit.Location = New System.Drawing.Point(156, 75)
        Me.txtMengeneinheit.MaxLength = 15
        Me.txtMengeneinheit.Name = "txtMengeneinheit"
        Me.txtMengeneinheit.Size = New System.Drawing.Size(60, 21)
        Me.txtMengeneinheit.TabIndex = 150
        '
        'lblMengeneinheit
        '
        Me.lblMengeneinheit.AutoSize = True
        Me.lblMengeneinheit.Location = New System.Drawing.Point(1, 83)
        Me.lblMengeneinheit.Name = "lblMengeneinheit"
        Me.lblMengeneinheit.Size = New System.Drawing.Size(89, 13)
        Me.lblMengeneinheit.TabIndex = 146
        Me.lblMengeneinheit.Text = "Mengeneinheit"
        '
        'lblSchnittKrank
        '
        Me.lblSchnittKrank.AutoSize = True
        Me.lblSchnittKrank.Location = New System.Drawing.Point(220, 56)
        Me.lblSchnittKrank.Name = "lblSchnittKrank"
        Me.lblSchnittKrank.Size = New System.Drawing.Size(46, 13)
        Me.lblSchnittKrank.TabIndex = 145
        Me.lblSchnittKrank.Text = "Schnitt"
        '
        'txtSchnittKrankheit
        '
        Me.txtSchnittKrankheit.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchnittKrankheit.Location = New System.Drawing.Point(304, 47)
        Me.txtSchnittKrankheit.MaxLength = 12
        Me.txtSchnittKrankheit.Name = "txtSchnittKrankheit"
        Me.txtSchnittKrankheit.Size = New System.Drawing.Size(60, 22)
        Me.txtSchnittKrankheit.TabIndex = 144
        Me.txtSchnittKrankheit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBehandlungsmenge
        '
        Me.txtBehandlungsmenge.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBehandlungsmenge.Location = New System.Drawing.Point(156, 47)
        Me.txtBehandlungsmenge.MaxLength = 12
        Me.txtBehandlungsmenge.Name = "txtBehandlungsmenge"
        Me.txtBehandlungsmenge.Size = New System.Drawing.Size(60, 22)
        Me.txtBehandlungsmenge.TabIndex = 143
        Me.txtBehandlungsmenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBehandlungsmenge
        '
        Me.lblBehandlungsmenge.AutoSize = True
        Me.lblBehandlungsmenge.Location = New System.Drawing.Point(1, 56)
        Me.lblBehandlungsmenge.Name = "lblBehandlungsmenge"
        Me.lblBehandlungsmenge.Size = New System.Drawing.Size(119, 13)
        Me.lblBehandlungsmenge.TabIndex = 141
        Me.lblBehandlungsmenge.Text = "Behandlungsmenge"
        '
        'lblKrankheitsbehandlung
        '
        Me.lblKrankheitsbehandlung.AutoSize = True
        Me.lblKrankheitsbehandlung.Location = New System.Drawing.Point(1, 28)
        Me.lblKrankheitsbehandlung.Name = "lblKrankheitsbehandlung"
        Me.lblKrankheitsbehandlung.Size = New System.Drawing.Size(134, 13)
        Me.lblKrankheitsbehandlung.TabIndex = 140
        Me.lblKrankheitsbehandlung.Text = "Krankheitsbehandlung"
        '
        'ComboKrankheit
        '
        Me.ComboKrankheit.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboKrankheit.FormattingEnabled = True
        Me.ComboKrankheit.Location = New System.Drawing.Point(156, 20)
        Me.ComboKrankheit.MaxLength = 35
        Me.ComboKrankheit.Name = "ComboKrankheit"
        Me.ComboKrankheit.Size = New System.Drawing.Size(210, 22)
        Me.ComboKrankheit.TabIndex = 133
        '
        'BoxFütterung
        '
        Me.BoxFütterung.Controls.Add(Me.chkFutterFlüssig)
        Me.BoxFütterung.Controls.Add(Me.lblSchnittFutter)
        Me.BoxFütterung.Controls.Add(Me.chkFutterfest)
        Me.BoxFütterung.Controls.Add(Me.txtSchnittFutter)
        Me.BoxFütterung.Controls.Add(Me.txtFuttermenge)
        Me.BoxFütterung.Controls.Add(Me.lblFuttermenge)
        Me.BoxFütterung.Controls.Add(Me.lblFuttersorte)
        Me.BoxFütterung.Controls.Add(Me.ComboFutter)
        Me.BoxFütterung.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BoxFütterung.Location = New System.Drawing.Point(9, 306)
        Me.BoxFütterung.Name = "BoxFütterung"
        Me.BoxFütterung.Size = New System.Drawing.Size(381, 100)
        Me.BoxFütterung.TabIndex = 193
        Me.BoxFütterung.TabStop = False
        Me.BoxFütterung.Text = "Fütterung"
        '
        'chkFutterFlüssig
        '
        Me.chkFutterFlüssig.AutoSize = True
        Me.chkFutterFlüssig.Location = New System.Drawing.Point(156, 75)
        Me.chkFutterFlüssig.Name = "chkFutterFlüssig"
        Me.chkFutterFlüssig.Size = New System.Drawing.Size(64, 17)
        Me.chkFutterFlüssig.TabIndex = 152
        Me.chkFutterFlüssig.Text = "Flüssig"
        Me.chkFutterFlüssig.UseVisualStyleBackColor = True
        '
        'lblSchnittFutter
        '
        Me.lblSchnittFutter.AutoSize = True
        Me.lblSchnittFutter.Location = New System.Drawing.Point(220, 56)
        Me.lblSchnittFutter.Name = "lblSchnittFutter"
        Me.lblSchnittFutter.Size = New System.Drawing.Size(46, 13)
        Me.lblSchnittFutter.TabIndex = 145
        Me.lblSchnittFutter.Text = "Schnitt"
        '
        'chkFutterfest
        '
        Me.chkFutterfest.AutoSize = True
        Me.chkFutterfest.Location = New System.Drawing.Point(304, 75)
        Me.chkFutterfest.Name = "chkFutterfest"
        Me.chkFutterfest.Size = New System.Drawing.Size(49, 17)
        Me.chkFutterfest.TabIndex = 151
        Me.chkFutterfest.Text = "Fest"
        Me.chkFutterfest.UseVisualStyleBackColor = True
        '
        'txtSchnittFutter
        '
        Me.txtSchnittFutter.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchnittFutter.Location = New System.Drawing.Point(304, 47)
        Me.txtSchnittFutter.MaxLength = 12
        Me.txtSchnittFutter.Name = "txtSchnittFutter"
        Me.txtSchnittFutter.Size = New System.Drawing.Size(60, 22)
        Me.txtSchnittFutter.TabIndex = 144
        Me.txtSchnittFutter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFuttermenge
        '
        Me.txtFuttermenge.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFuttermenge.Location = New System.Drawing.Point(156, 47)
        Me.txtFuttermenge.MaxLength = 12
        Me.txtFuttermenge.Name = "txtFuttermenge"
        Me.txtFuttermenge.Size = New System.Drawing.Size(60, 22)
        Me.txtFuttermenge.TabIndex = 143
        Me.txtFuttermenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuttermenge
        '
        Me.lblFuttermenge.AutoSize = True
        Me.lblFuttermenge.Location = New System.Drawing.Point(7, 55)
        Me.lblFuttermenge.Name = "lblFuttermenge"
        Me.lblFuttermenge.Size = New System.Drawing.Size(79, 13)
        Me.lblFuttermenge.TabIndex = 141
        Me.lblFuttermenge.Text = "Futtermenge"
        '
        'lblFuttersorte
        '
        Me.lblFuttersorte.AutoSize = True
        Me.lblFuttersorte.Location = New System.Drawing.Point(7, 28)
        Me.lblFuttersorte.Name = "lblFuttersorte"
        Me.lblFuttersorte.Size = New System.Drawing.Size(69, 13)
        Me.lblFuttersorte.TabIndex = 139
        Me.lblFuttersorte.Text = "Futtersorte"
        '
        'ComboFutter
        '
        Me.ComboFutter.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFutter.FormattingEnabled = True
        Me.ComboFutter.Location = New System.Drawing.Point(156, 20)
        Me.ComboFutter.Name = "ComboFutter"
        Me.ComboFutter.Size = New System.Drawing.Size(210, 22)
        Me.ComboFutter.TabIndex = 133
        '
        'BoxHonigernte
        '
        Me.BoxHonigernte.Controls.Add(Me.lblSchnittHonig)
        Me.BoxHonigernte.Controls.Add(Me.txtHonigmenge)
        Me.BoxHonigernte.Controls.Add(Me.txtSchnittHonig)
        Me.BoxHonigernte.Controls.Add(Me.lblHonigmenge)
        Me.BoxHonigernte.Controls.Add(Me.lblHonigsorte)
        Me.BoxHonigernte.Controls.Add(Me.ComboHonigsorte)
        Me.BoxHonigernte.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BoxHonigernte.Location = New System.Drawing.Point(9, 226)
        Me.BoxHonigernte.Name = "BoxHonigernte"
        Me.BoxHonigernte.Size = New System.Drawing.Size(381, 74)
        Me.BoxHonigernte.TabIndex = 192
        Me.BoxHonigernte.TabStop = False
        Me.BoxHonigernte.Text = "Honigernte"
        '
        'lblSchnittHonig
        '
        Me.lblSchnittHonig.AutoSize = True
        Me.lblSchnittHonig.Location = New System.Drawing.Point(220, 48)
        Me.lblSchnittHonig.Name = "lblSchnittHonig"
        Me.lblSchnittHonig.Size = New System.Drawing.Size(46, 13)
        Me.lblSchnittHonig.TabIndex = 144
        Me.lblSchnittHonig.Text = "Schnitt"
        '
        'txtHonigmenge
        '
        Me.txtHonigmenge.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigmenge.Location = New System.Drawing.Point(156, 39)
        Me.txtHonigmenge.MaxLength = 12
        Me.txtHonigmenge.Name = "txtHonigmenge"
        Me.txtHonigmenge.Size = New System.Drawing.Size(60, 22)
        Me.txtHonigmenge.TabIndex = 142
        Me.txtHonigmenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSchnittHonig
        '
        Me.txtSchnittHonig.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchnittHonig.Location = New System.Drawing.Point(304, 38)
        Me.txtSchnittHonig.MaxLength = 12
        Me.txtSchnittHonig.Name = "txtSchnittHonig"
        Me.txtSchnittHonig.Size = New System.Drawing.Size(60, 22)
        Me.txtSchnittHonig.TabIndex = 143
        Me.txtSchnittHonig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblHonigmenge
        '
        Me.lblHonigmenge.AutoSize = True
        Me.lblHonigmenge.Location = New System.Drawing.Point(7, 47)
        Me.lblHonigmenge.Name = "lblHonigmenge"
        Me.lblHonigmenge.Size = New System.Drawing.Size(44, 13)
        Me.lblHonigmenge.TabIndex = 141
        Me.lblHonigmenge.Text = "Menge"
        '
        'lblHonigsorte
        '
        Me.lblHonigsorte.AutoSize = True
        Me.lblHonigsorte.Location = New System.Drawing.Point(6, 20)
        Me.lblHonigsorte.Name = "lblHonigsorte"
        Me.lblHonigsorte.Size = New System.Drawing.Size(68, 13)
        Me.lblHonigsorte.TabIndex = 139
        Me.lblHonigsorte.Text = "Honigsorte"
        '
        'ComboHonigsorte
        '
        Me.ComboHonigsorte.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboHonigsorte.FormattingEnabled = True
        Me.ComboHonigsorte.Location = New System.Drawing.Point(156, 12)
        Me.ComboHonigsorte.MaxLength = 35
        Me.ComboHonigsorte.Name = "ComboHonigsorte"
        Me.ComboHonigsorte.Size = New System.Drawing.Size(210, 22)
        Me.ComboHonigsorte.TabIndex = 133
        '
        'lblStunden
        '
        Me.lblStunden.AutoSize = True
        Me.lblStunden.Location = New System.Drawing.Point(13, 136)
        Me.lblStunden.Name = "lblStunden"
        Me.lblStunden.Size = New System.Drawing.Size(118, 13)
        Me.lblStunden.TabIndex = 141
        Me.lblStunden.Text = "Arbeitszeit Stunden"
        '
        'txtStunden
        '
        Me.txtStunden.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStunden.Location = New System.Drawing.Point(165, 127)
        Me.txtStunden.MaxLength = 5
        Me.txtStunden.Name = "txtStunden"
        Me.txtStunden.Size = New System.Drawing.Size(85, 22)
        Me.txtStunden.TabIndex = 140
        '
        'txtKilometer
        '
        Me.txtKilometer.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKilometer.Location = New System.Drawing.Point(165, 100)
        Me.txtKilometer.MaxLength = 5
        Me.txtKilometer.Name = "txtKilometer"
        Me.txtKilometer.Size = New System.Drawing.Size(85, 22)
        Me.txtKilometer.TabIndex = 139
        '
        'lblKilometer
        '
        Me.lblKilometer.AutoSize = True
        Me.lblKilometer.Location = New System.Drawing.Point(13, 110)
        Me.lblKilometer.Name = "lblKilometer"
        Me.lblKilometer.Size = New System.Drawing.Size(110, 13)
        Me.lblKilometer.TabIndex = 138
        Me.lblKilometer.Text = "Kilometer-Anreise"
        '
        'ComboFahrzeuge
        '
        Me.ComboFahrzeuge.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFahrzeuge.FormattingEnabled = True
        Me.ComboFahrzeuge.Location = New System.Drawing.Point(165, 73)
        Me.ComboFahrzeuge.MaxLength = 35
        Me.ComboFahrzeuge.Name = "ComboFahrzeuge"
        Me.ComboFahrzeuge.Size = New System.Drawing.Size(170, 22)
        Me.ComboFahrzeuge.TabIndex = 137
        '
        'lblFahrzeug
        '
        Me.lblFahrzeug.AutoSize = True
        Me.lblFahrzeug.Location = New System.Drawing.Point(12, 83)
        Me.lblFahrzeug.Name = "lblFahrzeug"
        Me.lblFahrzeug.Size = New System.Drawing.Size(59, 13)
        Me.lblFahrzeug.TabIndex = 136
        Me.lblFahrzeug.Text = "Fahrzeug"
        '
        'lblStand
        '
        Me.lblStand.AutoSize = True
        Me.lblStand.Location = New System.Drawing.Point(12, 57)
        Me.lblStand.Name = "lblStand"
        Me.lblStand.Size = New System.Drawing.Size(40, 13)
        Me.lblStand.TabIndex = 135
        Me.lblStand.Text = "Stand"
        '
        'txtDatum
        '
        Me.txtDatum.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatum.Location = New System.Drawing.Point(165, 19)
        Me.txtDatum.MaxLength = 12
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(85, 22)
        Me.txtDatum.TabIndex = 133
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(13, 28)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(45, 13)
        Me.lblDatum.TabIndex = 134
        Me.lblDatum.Text = "Datum"
        '
        'ComboBoxStand
        '
        Me.ComboBoxStand.FormattingEnabled = True
        Me.ComboBoxStand.Location = New System.Drawing.Point(359, 128)
        Me.ComboBoxStand.Name = "ComboBoxStand"
        Me.ComboBoxStand.Size = New System.Drawing.Size(31, 21)
        Me.ComboBoxStand.TabIndex = 132
        Me.ComboBoxStand.Visible = False
        '
        'txtSTANDID
        '
        Me.txtSTANDID.Location = New System.Drawing.Point(-200, -200)
        Me.txtSTANDID.MaxLength = 12
        Me.txtSTANDID.Name = "txtSTANDID"
        Me.txtSTANDID.Size = New System.Drawing.Size(85, 21)
        Me.txtSTANDID.TabIndex = 207
        '
        'txtFutterPreis
        '
        Me.txtFutterPreis.Location = New System.Drawing.Point(-200, -200)
        Me.txtFutterPreis.Name = "txtFutterPreis"
        Me.txtFutterPreis.Size = New System.Drawing.Size(97, 21)
        Me.txtFutterPreis.TabIndex = 150
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 726)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 95
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(18, 17)
        Me.ToolStripStatusLabel1.Text = ".."
        '
        'txtHelpVolkID
        '
        Me.txtHelpVolkID.Location = New System.Drawing.Point(-200, -200)
        Me.txtHelpVolkID.MaxLength = 35
        Me.txtHelpVolkID.Name = "txtHelpVolkID"
        Me.txtHelpVolkID.Size = New System.Drawing.Size(85, 21)
        Me.txtHelpVolkID.TabIndex = 147
        '
        'txtZeichenfarbe
        '
        Me.txtZeichenfarbe.Location = New System.Drawing.Point(-200, -200)
        Me.txtZeichenfarbe.MaxLength = 35
        Me.txtZeichenfarbe.Name = "txtZeichenfarbe"
        Me.txtZeichenfarbe.Size = New System.Drawing.Size(85, 21)
        Me.txtZeichenfarbe.TabIndex = 148
        '
        'txtHelpBeutenkennung
        '
        Me.txtHelpBeutenkennung.Location = New System.Drawing.Point(-200, -200)
        Me.txtHelpBeutenkennung.MaxLength = 35
        Me.txtHelpBeutenkennung.Name = "txtHelpBeutenkennung"
        Me.txtHelpBeutenkennung.Size = New System.Drawing.Size(85, 21)
        Me.txtHelpBeutenkennung.TabIndex = 149
        '
        'txtWartezeit
        '
        Me.txtWartezeit.Enabled = False
        Me.txtWartezeit.Location = New System.Drawing.Point(-200, -200)
        Me.txtWartezeit.MaxLength = 35
        Me.txtWartezeit.Name = "txtWartezeit"
        Me.txtWartezeit.Size = New System.Drawing.Size(83, 21)
        Me.txtWartezeit.TabIndex = 151
        '
        'txtKostenAnwendung
        '
        Me.txtKostenAnwendung.Enabled = False
        Me.txtKostenAnwendung.Location = New System.Drawing.Point(-200, -200)
        Me.txtKostenAnwendung.MaxLength = 35
        Me.txtKostenAnwendung.Name = "txtKostenAnwendung"
        Me.txtKostenAnwendung.Size = New System.Drawing.Size(87, 21)
        Me.txtKostenAnwendung.TabIndex = 152
        '
        'txtKostenJe1000
        '
        Me.txtKostenJe1000.Enabled = False
        Me.txtKostenJe1000.Location = New System.Drawing.Point(-200, -200)
        Me.txtKostenJe1000.MaxLength = 35
        Me.txtKostenJe1000.Name = "txtKostenJe1000"
        Me.txtKostenJe1000.Size = New System.Drawing.Size(93, 21)
        Me.txtKostenJe1000.TabIndex = 153
        '
        'txtMengeHelp
        '
        Me.txtMengeHelp.Enabled = False
        Me.txtMengeHelp.Location = New System.Drawing.Point(-200, -200)
        Me.txtMengeHelp.MaxLength = 35
        Me.txtMengeHelp.Name = "txtMengeHelp"
        Me.txtMengeHelp.Size = New System.Drawing.Size(93, 21)
        Me.txtMengeHelp.TabIndex = 154
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = True
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator1, Me.TSVisual, Me.TSErnte, Me.TSVoelker, Me.TSStandwechsel, Me.ToolStripSeparator10, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSHelp, Me.ToolStripSeparator5, Me.TSExit, Me.ToolStripSeparator9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.ToolStrip1.TabIndex = 257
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
        'TSVisual
        '
        Me.TSVisual.Image = CType(resources.GetObject("TSVisual.Image"), System.Drawing.Image)
        Me.TSVisual.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSVisual.Name = "TSVisual"
        Me.TSVisual.Size = New System.Drawing.Size(42, 49)
        Me.TSVisual.Text = "Visual"
        Me.TSVisual.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'TSVoelker
        '
        Me.TSVoelker.Image = CType(resources.GetObject("TSVoelker.Image"), System.Drawing.Image)
        Me.TSVoelker.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSVoelker.Name = "TSVoelker"
        Me.TSVoelker.Size = New System.Drawing.Size(44, 49)
        Me.TSVoelker.Text = "Völker"
        Me.TSVoelker.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'frmStandBesuch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 748)
        Me.Controls.Add(Me.txtFutterPreis)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.txtMengeHelp)
        Me.Controls.Add(Me.txtKostenJe1000)
        Me.Controls.Add(Me.txtKostenAnwendung)
        Me.Controls.Add(Me.txtWartezeit)
        Me.Controls.Add(Me.txtSTANDID)
        Me.Controls.Add(Me.txtHelpBeutenkennung)
        Me.Controls.Add(Me.txtHelpVolkID)
        Me.Controls.Add(Me.txtZeichenfarbe)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBoxMain)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(1024, 786)
        Me.Name = "frmStandBesuch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ","
        Me.GroupBoxMain.ResumeLayout(False)
        Me.GroupBoxMain.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.BoxKosten.ResumeLayout(False)
        Me.BoxKosten.PerformLayout()
        CType(Me.DGVStandBesuch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxArbeit.ResumeLayout(False)
        Me.BoxArbeit.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxKrankheitsbehandlung.ResumeLayout(False)
        Me.BoxKrankheitsbehandlung.PerformLayout()
        Me.BoxFütterung.ResumeLayout(False)
        Me.BoxFütterung.PerformLayout()
        Me.BoxHonigernte.ResumeLayout(False)
        Me.BoxHonigernte.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.BindingSourceVölker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceVeterinär, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceStand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStandbesuch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceFutter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSKrankheiten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSFahrzeuge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceHonigsorten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSMy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceStocktermine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceHonig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.BSEinstellung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
