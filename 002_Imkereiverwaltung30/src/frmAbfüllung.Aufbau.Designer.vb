Partial Class frmAbfüllung
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbfüllung))
        Me.txtTBSum = New System.Windows.Forms.TextBox
        Me.txtVerkaufspreishilfe = New System.Windows.Forms.TextBox
        Me.txtMengenhilfe = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BoxNeueAbfuellung = New System.Windows.Forms.GroupBox
        Me.GroupLose = New System.Windows.Forms.GroupBox
        Me.chkabgefüllt = New System.Windows.Forms.CheckBox
        Me.lblSorteCharge = New System.Windows.Forms.Label
        Me.txtSchleuderKg = New System.Windows.Forms.TextBox
        Me.txtChargeTotal = New System.Windows.Forms.TextBox
        Me.txtSchleudersorte = New System.Windows.Forms.TextBox
        Me.lblGewichtCharge = New System.Windows.Forms.Label
        Me.txtSchleudercharge = New System.Windows.Forms.ComboBox
        Me.lblSchleudercharge = New System.Windows.Forms.Label
        Me.txtArtikelNummerSorte = New System.Windows.Forms.TextBox
        Me.txtSorteID = New System.Windows.Forms.TextBox
        Me.txtSchleuderID = New System.Windows.Forms.TextBox
        Me.lblSummeGläser = New System.Windows.Forms.Label
        Me.txtVerkaufspreishilfe2 = New System.Windows.Forms.TextBox
        Me.txtArtikelFertigprodukt = New System.Windows.Forms.ComboBox
        Me.lblArtikel2 = New System.Windows.Forms.Label
        Me.btnEtiketten = New System.Windows.Forms.Button
        Me.txtStunden = New System.Windows.Forms.TextBox
        Me.lblArbeitszeit = New System.Windows.Forms.Label
        Me.lblPreisjeEH = New System.Windows.Forms.Label
        Me.txtEinzelpreis = New System.Windows.Forms.TextBox
        Me.lblMengeneinheit = New System.Windows.Forms.Label
        Me.txtWert = New System.Windows.Forms.TextBox
        Me.lblWert = New System.Windows.Forms.Label
        Me.txtArtikelBehaelter = New System.Windows.Forms.ComboBox
        Me.txtSorte = New System.Windows.Forms.ComboBox
        Me.lblAnzahl = New System.Windows.Forms.Label
        Me.txtMenge = New System.Windows.Forms.TextBox
        Me.lblSumme = New System.Windows.Forms.Label
        Me.lblEtikettbis = New System.Windows.Forms.Label
        Me.txtNrbis = New System.Windows.Forms.TextBox
        Me.lblArtikel = New System.Windows.Forms.Label
        Me.txtNrvon = New System.Windows.Forms.TextBox
        Me.lblEtikettvon = New System.Windows.Forms.Label
        Me.txtWassergehalt = New System.Windows.Forms.TextBox
        Me.lblWassergehalt = New System.Windows.Forms.Label
        Me.txtMengeKg = New System.Windows.Forms.TextBox
        Me.lblMengeKg = New System.Windows.Forms.Label
        Me.txtAbfüller = New System.Windows.Forms.TextBox
        Me.lblAbfüller = New System.Windows.Forms.Label
        Me.txtLoosNr = New System.Windows.Forms.TextBox
        Me.lblLoos = New System.Windows.Forms.Label
        Me.lblSorte = New System.Windows.Forms.Label
        Me.lblJahr = New System.Windows.Forms.Label
        Me.lblDatum = New System.Windows.Forms.Label
        Me.txtJahr = New System.Windows.Forms.TextBox
        Me.txtDatum = New System.Windows.Forms.TextBox
        Me.txtMengenhilfe2 = New System.Windows.Forms.TextBox
        Me.txtArtikelnummer2Behaelter = New System.Windows.Forms.TextBox
        Me.txtArtikelNummerFertig = New System.Windows.Forms.TextBox
        Me.lblPreisje = New System.Windows.Forms.Label
        Me.txtID = New System.Windows.Forms.TextBox
        Me.JahrTextBox = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DGVAbfüllung = New System.Windows.Forms.DataGridView
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.BindingSourceAbfüllung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceSorte = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceGeschäftsjahr = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceArtikel = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceSchleuderCharge = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSDIB = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSArtikel_Fertigprodukt = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSLose = New System.Windows.Forms.BindingSource(Me.components)
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.TSPrint = New System.Windows.Forms.ToolStripDropDownButton
        Me.TSEtiketten = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TSArtikelEinstellung = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSFirst = New System.Windows.Forms.ToolStripButton
        Me.TSBack = New System.Windows.Forms.ToolStripButton
        Me.TSNext = New System.Windows.Forms.ToolStripButton
        Me.TSLast = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TSEinstellung = New System.Windows.Forms.ToolStripButton
        Me.TSInternet = New System.Windows.Forms.ToolStripButton
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.BSVorgabe = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSAnzeige = New System.Windows.Forms.BindingSource(Me.components)
        Me.BoxNeueAbfuellung.SuspendLayout()
        Me.GroupLose.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        CType(Me.DGVAbfüllung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.BindingSourceAbfüllung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSorte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceArtikel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSchleuderCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSDIB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSArtikel_Fertigprodukt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSLose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        CType(Me.BSVorgabe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAnzeige, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTBSum
        '
        Me.txtTBSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTBSum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTBSum.Location = New System.Drawing.Point(-200, -200)
        Me.txtTBSum.Name = "txtTBSum"
        Me.txtTBSum.Size = New System.Drawing.Size(133, 21)
        Me.txtTBSum.TabIndex = 187
        '
        'txtVerkaufspreishilfe
        '
        Me.txtVerkaufspreishilfe.Enabled = False
        Me.txtVerkaufspreishilfe.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVerkaufspreishilfe.Location = New System.Drawing.Point(-200, -200)
        Me.txtVerkaufspreishilfe.MaxLength = 5
        Me.txtVerkaufspreishilfe.Name = "txtVerkaufspreishilfe"
        Me.txtVerkaufspreishilfe.Size = New System.Drawing.Size(88, 21)
        Me.txtVerkaufspreishilfe.TabIndex = 186
        Me.txtVerkaufspreishilfe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMengenhilfe
        '
        Me.txtMengenhilfe.Enabled = False
        Me.txtMengenhilfe.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengenhilfe.Location = New System.Drawing.Point(597, 232)
        Me.txtMengenhilfe.MaxLength = 5
        Me.txtMengenhilfe.Name = "txtMengenhilfe"
        Me.txtMengenhilfe.Size = New System.Drawing.Size(60, 21)
        Me.txtMengenhilfe.TabIndex = 185
        Me.txtMengenhilfe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(882, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 184
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'BoxNeueAbfuellung
        '
        Me.BoxNeueAbfuellung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BoxNeueAbfuellung.BackColor = System.Drawing.SystemColors.Control
        Me.BoxNeueAbfuellung.Controls.Add(Me.GroupLose)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtArtikelNummerSorte)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtSorteID)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtSchleuderID)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblSummeGläser)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtVerkaufspreishilfe)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtVerkaufspreishilfe2)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtArtikelFertigprodukt)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblArtikel2)
        Me.BoxNeueAbfuellung.Controls.Add(Me.btnEtiketten)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtStunden)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblArbeitszeit)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblPreisjeEH)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtEinzelpreis)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblMengeneinheit)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtWert)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtMengenhilfe)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblWert)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtArtikelBehaelter)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtSorte)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblAnzahl)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtMenge)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblSumme)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblEtikettbis)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtNrbis)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblArtikel)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtNrvon)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblEtikettvon)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtWassergehalt)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblWassergehalt)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtMengeKg)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblMengeKg)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtAbfüller)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblAbfüller)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtLoosNr)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblLoos)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblSorte)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblJahr)
        Me.BoxNeueAbfuellung.Controls.Add(Me.lblDatum)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtJahr)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtDatum)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtTBSum)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtMengenhilfe2)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtArtikelnummer2Behaelter)
        Me.BoxNeueAbfuellung.Controls.Add(Me.txtArtikelNummerFertig)
        Me.BoxNeueAbfuellung.Location = New System.Drawing.Point(5, 385)
        Me.BoxNeueAbfuellung.Name = "BoxNeueAbfuellung"
        Me.BoxNeueAbfuellung.Size = New System.Drawing.Size(1080, 320)
        Me.BoxNeueAbfuellung.TabIndex = 183
        Me.BoxNeueAbfuellung.TabStop = False
        '
        'GroupLose
        '
        Me.GroupLose.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupLose.Controls.Add(Me.chkabgefüllt)
        Me.GroupLose.Controls.Add(Me.lblSorteCharge)
        Me.GroupLose.Controls.Add(Me.txtSchleuderKg)
        Me.GroupLose.Controls.Add(Me.txtChargeTotal)
        Me.GroupLose.Controls.Add(Me.txtSchleudersorte)
        Me.GroupLose.Controls.Add(Me.lblGewichtCharge)
        Me.GroupLose.Controls.Add(Me.txtSchleudercharge)
        Me.GroupLose.Controls.Add(Me.lblSchleudercharge)
        Me.GroupLose.Location = New System.Drawing.Point(663, 11)
        Me.GroupLose.Name = "GroupLose"
        Me.GroupLose.Size = New System.Drawing.Size(410, 107)
        Me.GroupLose.TabIndex = 250
        Me.GroupLose.TabStop = False
        '
        'chkabgefüllt
        '
        Me.chkabgefüllt.AutoSize = True
        Me.chkabgefüllt.Location = New System.Drawing.Point(201, 50)
        Me.chkabgefüllt.Name = "chkabgefüllt"
        Me.chkabgefüllt.Size = New System.Drawing.Size(30, 17)
        Me.chkabgefüllt.TabIndex = 251
        Me.chkabgefüllt.Text = "."
        Me.chkabgefüllt.UseVisualStyleBackColor = True
        Me.chkabgefüllt.Visible = False
        '
        'lblSorteCharge
        '
        Me.lblSorteCharge.AutoSize = True
        Me.lblSorteCharge.Location = New System.Drawing.Point(3, 83)
        Me.lblSorteCharge.Name = "lblSorteCharge"
        Me.lblSorteCharge.Size = New System.Drawing.Size(38, 13)
        Me.lblSorteCharge.TabIndex = 223
        Me.lblSorteCharge.Text = "Sorte"
        '
        'txtSchleuderKg
        '
        Me.txtSchleuderKg.Enabled = False
        Me.txtSchleuderKg.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchleuderKg.Location = New System.Drawing.Point(112, 46)
        Me.txtSchleuderKg.Name = "txtSchleuderKg"
        Me.txtSchleuderKg.Size = New System.Drawing.Size(83, 21)
        Me.txtSchleuderKg.TabIndex = 222
        '
        'txtChargeTotal
        '
        Me.txtChargeTotal.BackColor = System.Drawing.Color.White
        Me.txtChargeTotal.Enabled = False
        Me.txtChargeTotal.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChargeTotal.Location = New System.Drawing.Point(-200, -200)
        Me.txtChargeTotal.MaxLength = 12
        Me.txtChargeTotal.Name = "txtChargeTotal"
        Me.txtChargeTotal.Size = New System.Drawing.Size(144, 21)
        Me.txtChargeTotal.TabIndex = 2
        Me.txtChargeTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSchleudersorte
        '
        Me.txtSchleudersorte.Enabled = False
        Me.txtSchleudersorte.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchleudersorte.Location = New System.Drawing.Point(112, 75)
        Me.txtSchleudersorte.Name = "txtSchleudersorte"
        Me.txtSchleudersorte.Size = New System.Drawing.Size(187, 21)
        Me.txtSchleudersorte.TabIndex = 221
        '
        'lblGewichtCharge
        '
        Me.lblGewichtCharge.AutoSize = True
        Me.lblGewichtCharge.Location = New System.Drawing.Point(3, 51)
        Me.lblGewichtCharge.Name = "lblGewichtCharge"
        Me.lblGewichtCharge.Size = New System.Drawing.Size(22, 13)
        Me.lblGewichtCharge.TabIndex = 1
        Me.lblGewichtCharge.Text = "Kg"
        '
        'txtSchleudercharge
        '
        Me.txtSchleudercharge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchleudercharge.FormattingEnabled = True
        Me.txtSchleudercharge.Location = New System.Drawing.Point(112, 17)
        Me.txtSchleudercharge.MaxLength = 35
        Me.txtSchleudercharge.Name = "txtSchleudercharge"
        Me.txtSchleudercharge.Size = New System.Drawing.Size(188, 21)
        Me.txtSchleudercharge.TabIndex = 2
        '
        'lblSchleudercharge
        '
        Me.lblSchleudercharge.AutoSize = True
        Me.lblSchleudercharge.Location = New System.Drawing.Point(3, 25)
        Me.lblSchleudercharge.Name = "lblSchleudercharge"
        Me.lblSchleudercharge.Size = New System.Drawing.Size(103, 13)
        Me.lblSchleudercharge.TabIndex = 219
        Me.lblSchleudercharge.Text = "Schleudercharge"
        '
        'txtArtikelNummerSorte
        '
        Me.txtArtikelNummerSorte.BackColor = System.Drawing.Color.White
        Me.txtArtikelNummerSorte.Enabled = False
        Me.txtArtikelNummerSorte.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelNummerSorte.Location = New System.Drawing.Point(189, 68)
        Me.txtArtikelNummerSorte.Name = "txtArtikelNummerSorte"
        Me.txtArtikelNummerSorte.Size = New System.Drawing.Size(70, 21)
        Me.txtArtikelNummerSorte.TabIndex = 224
        '
        'txtSorteID
        '
        Me.txtSorteID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSorteID.Location = New System.Drawing.Point(-200, -200)
        Me.txtSorteID.MaxLength = 15
        Me.txtSorteID.Name = "txtSorteID"
        Me.txtSorteID.Size = New System.Drawing.Size(133, 21)
        Me.txtSorteID.TabIndex = 249
        Me.txtSorteID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSchleuderID
        '
        Me.txtSchleuderID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchleuderID.Location = New System.Drawing.Point(-200, -200)
        Me.txtSchleuderID.Name = "txtSchleuderID"
        Me.txtSchleuderID.Size = New System.Drawing.Size(146, 21)
        Me.txtSchleuderID.TabIndex = 220
        '
        'lblSummeGläser
        '
        Me.lblSummeGläser.AutoSize = True
        Me.lblSummeGläser.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummeGläser.Location = New System.Drawing.Point(710, 294)
        Me.lblSummeGläser.Name = "lblSummeGläser"
        Me.lblSummeGläser.Size = New System.Drawing.Size(67, 16)
        Me.lblSummeGläser.TabIndex = 234
        Me.lblSummeGläser.Text = "Summe "
        '
        'txtVerkaufspreishilfe2
        '
        Me.txtVerkaufspreishilfe2.Enabled = False
        Me.txtVerkaufspreishilfe2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVerkaufspreishilfe2.Location = New System.Drawing.Point(-200, -200)
        Me.txtVerkaufspreishilfe2.MaxLength = 5
        Me.txtVerkaufspreishilfe2.Name = "txtVerkaufspreishilfe2"
        Me.txtVerkaufspreishilfe2.Size = New System.Drawing.Size(88, 21)
        Me.txtVerkaufspreishilfe2.TabIndex = 231
        Me.txtVerkaufspreishilfe2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtArtikelFertigprodukt
        '
        Me.txtArtikelFertigprodukt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelFertigprodukt.FormattingEnabled = True
        Me.txtArtikelFertigprodukt.Location = New System.Drawing.Point(265, 124)
        Me.txtArtikelFertigprodukt.MaxLength = 35
        Me.txtArtikelFertigprodukt.Name = "txtArtikelFertigprodukt"
        Me.txtArtikelFertigprodukt.Size = New System.Drawing.Size(392, 21)
        Me.txtArtikelFertigprodukt.TabIndex = 6
        '
        'lblArtikel2
        '
        Me.lblArtikel2.AutoSize = True
        Me.lblArtikel2.Location = New System.Drawing.Point(8, 132)
        Me.lblArtikel2.Name = "lblArtikel2"
        Me.lblArtikel2.Size = New System.Drawing.Size(51, 13)
        Me.lblArtikel2.TabIndex = 229
        Me.lblArtikel2.Text = "Artikel2"
        '
        'btnEtiketten
        '
        Me.btnEtiketten.Image = CType(resources.GetObject("btnEtiketten.Image"), System.Drawing.Image)
        Me.btnEtiketten.Location = New System.Drawing.Point(663, 152)
        Me.btnEtiketten.Name = "btnEtiketten"
        Me.btnEtiketten.Size = New System.Drawing.Size(33, 49)
        Me.btnEtiketten.TabIndex = 13
        Me.btnEtiketten.Text = "?"
        Me.btnEtiketten.UseVisualStyleBackColor = True
        '
        'txtStunden
        '
        Me.txtStunden.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStunden.Location = New System.Drawing.Point(265, 259)
        Me.txtStunden.Name = "txtStunden"
        Me.txtStunden.Size = New System.Drawing.Size(60, 21)
        Me.txtStunden.TabIndex = 11
        Me.txtStunden.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblArbeitszeit
        '
        Me.lblArbeitszeit.AutoSize = True
        Me.lblArbeitszeit.Location = New System.Drawing.Point(8, 271)
        Me.lblArbeitszeit.Name = "lblArbeitszeit"
        Me.lblArbeitszeit.Size = New System.Drawing.Size(67, 13)
        Me.lblArbeitszeit.TabIndex = 228
        Me.lblArbeitszeit.Text = "Arbeitszeit"
        '
        'lblPreisjeEH
        '
        Me.lblPreisjeEH.AutoSize = True
        Me.lblPreisjeEH.Location = New System.Drawing.Point(403, 217)
        Me.lblPreisjeEH.Name = "lblPreisjeEH"
        Me.lblPreisjeEH.Size = New System.Drawing.Size(35, 13)
        Me.lblPreisjeEH.TabIndex = 226
        Me.lblPreisjeEH.Text = "Preis"
        '
        'txtEinzelpreis
        '
        Me.txtEinzelpreis.Enabled = False
        Me.txtEinzelpreis.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEinzelpreis.Location = New System.Drawing.Point(567, 205)
        Me.txtEinzelpreis.Name = "txtEinzelpreis"
        Me.txtEinzelpreis.Size = New System.Drawing.Size(90, 21)
        Me.txtEinzelpreis.TabIndex = 224
        Me.txtEinzelpreis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMengeneinheit
        '
        Me.lblMengeneinheit.AutoSize = True
        Me.lblMengeneinheit.Location = New System.Drawing.Point(403, 243)
        Me.lblMengeneinheit.Name = "lblMengeneinheit"
        Me.lblMengeneinheit.Size = New System.Drawing.Size(66, 13)
        Me.lblMengeneinheit.TabIndex = 216
        Me.lblMengeneinheit.Text = "MengenEH"
        '
        'txtWert
        '
        Me.txtWert.Enabled = False
        Me.txtWert.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWert.Location = New System.Drawing.Point(567, 259)
        Me.txtWert.MaxLength = 15
        Me.txtWert.Name = "txtWert"
        Me.txtWert.Size = New System.Drawing.Size(90, 21)
        Me.txtWert.TabIndex = 214
        Me.txtWert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWert
        '
        Me.lblWert.AutoSize = True
        Me.lblWert.Location = New System.Drawing.Point(403, 271)
        Me.lblWert.Name = "lblWert"
        Me.lblWert.Size = New System.Drawing.Size(34, 13)
        Me.lblWert.TabIndex = 213
        Me.lblWert.Text = "Wert"
        '
        'txtArtikelBehaelter
        '
        Me.txtArtikelBehaelter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelBehaelter.FormattingEnabled = True
        Me.txtArtikelBehaelter.Location = New System.Drawing.Point(265, 95)
        Me.txtArtikelBehaelter.MaxLength = 40
        Me.txtArtikelBehaelter.Name = "txtArtikelBehaelter"
        Me.txtArtikelBehaelter.Size = New System.Drawing.Size(392, 21)
        Me.txtArtikelBehaelter.TabIndex = 5
        '
        'txtSorte
        '
        Me.txtSorte.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSorte.FormattingEnabled = True
        Me.txtSorte.Location = New System.Drawing.Point(265, 68)
        Me.txtSorte.MaxLength = 40
        Me.txtSorte.Name = "txtSorte"
        Me.txtSorte.Size = New System.Drawing.Size(392, 21)
        Me.txtSorte.TabIndex = 4
        '
        'lblAnzahl
        '
        Me.lblAnzahl.AutoSize = True
        Me.lblAnzahl.Location = New System.Drawing.Point(8, 218)
        Me.lblAnzahl.Name = "lblAnzahl"
        Me.lblAnzahl.Size = New System.Drawing.Size(86, 13)
        Me.lblAnzahl.TabIndex = 185
        Me.lblAnzahl.Text = "Anzahl Gläser"
        '
        'txtMenge
        '
        Me.txtMenge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenge.Location = New System.Drawing.Point(265, 205)
        Me.txtMenge.MaxLength = 5
        Me.txtMenge.Name = "txtMenge"
        Me.txtMenge.Size = New System.Drawing.Size(60, 21)
        Me.txtMenge.TabIndex = 9
        Me.txtMenge.Text = "0"
        Me.txtMenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSumme
        '
        Me.lblSumme.AutoSize = True
        Me.lblSumme.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumme.Location = New System.Drawing.Point(710, 264)
        Me.lblSumme.Name = "lblSumme"
        Me.lblSumme.Size = New System.Drawing.Size(67, 16)
        Me.lblSumme.TabIndex = 182
        Me.lblSumme.Text = "Summe "
        '
        'lblEtikettbis
        '
        Me.lblEtikettbis.AutoSize = True
        Me.lblEtikettbis.Location = New System.Drawing.Point(403, 188)
        Me.lblEtikettbis.Name = "lblEtikettbis"
        Me.lblEtikettbis.Size = New System.Drawing.Size(84, 13)
        Me.lblEtikettbis.TabIndex = 183
        Me.lblEtikettbis.Text = "Etikett bis Nr."
        '
        'txtNrbis
        '
        Me.txtNrbis.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNrbis.Location = New System.Drawing.Point(524, 178)
        Me.txtNrbis.MaxLength = 15
        Me.txtNrbis.Name = "txtNrbis"
        Me.txtNrbis.Size = New System.Drawing.Size(133, 21)
        Me.txtNrbis.TabIndex = 182
        Me.txtNrbis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblArtikel
        '
        Me.lblArtikel.AutoSize = True
        Me.lblArtikel.Location = New System.Drawing.Point(8, 103)
        Me.lblArtikel.Name = "lblArtikel"
        Me.lblArtikel.Size = New System.Drawing.Size(44, 13)
        Me.lblArtikel.TabIndex = 181
        Me.lblArtikel.Text = "Artikel"
        '
        'txtNrvon
        '
        Me.txtNrvon.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNrvon.Location = New System.Drawing.Point(524, 151)
        Me.txtNrvon.MaxLength = 15
        Me.txtNrvon.Name = "txtNrvon"
        Me.txtNrvon.Size = New System.Drawing.Size(133, 21)
        Me.txtNrvon.TabIndex = 178
        Me.txtNrvon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEtikettvon
        '
        Me.lblEtikettvon.AutoSize = True
        Me.lblEtikettvon.Location = New System.Drawing.Point(403, 161)
        Me.lblEtikettvon.Name = "lblEtikettvon"
        Me.lblEtikettvon.Size = New System.Drawing.Size(89, 13)
        Me.lblEtikettvon.TabIndex = 179
        Me.lblEtikettvon.Text = "Etikett von Nr."
        '
        'txtWassergehalt
        '
        Me.txtWassergehalt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWassergehalt.Location = New System.Drawing.Point(265, 232)
        Me.txtWassergehalt.MaxLength = 5
        Me.txtWassergehalt.Name = "txtWassergehalt"
        Me.txtWassergehalt.Size = New System.Drawing.Size(60, 21)
        Me.txtWassergehalt.TabIndex = 10
        Me.txtWassergehalt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWassergehalt
        '
        Me.lblWassergehalt.AutoSize = True
        Me.lblWassergehalt.Location = New System.Drawing.Point(8, 244)
        Me.lblWassergehalt.Name = "lblWassergehalt"
        Me.lblWassergehalt.Size = New System.Drawing.Size(114, 13)
        Me.lblWassergehalt.TabIndex = 177
        Me.lblWassergehalt.Text = "Wassergehalt in %"
        '
        'txtMengeKg
        '
        Me.txtMengeKg.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengeKg.Location = New System.Drawing.Point(265, 178)
        Me.txtMengeKg.MaxLength = 7
        Me.txtMengeKg.Name = "txtMengeKg"
        Me.txtMengeKg.Size = New System.Drawing.Size(60, 21)
        Me.txtMengeKg.TabIndex = 8
        Me.txtMengeKg.Text = "0"
        Me.txtMengeKg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMengeKg
        '
        Me.lblMengeKg.AutoSize = True
        Me.lblMengeKg.Location = New System.Drawing.Point(8, 188)
        Me.lblMengeKg.Name = "lblMengeKg"
        Me.lblMengeKg.Size = New System.Drawing.Size(81, 13)
        Me.lblMengeKg.TabIndex = 175
        Me.lblMengeKg.Text = "Menge in Kg."
        '
        'txtAbfüller
        '
        Me.txtAbfüller.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbfüller.Location = New System.Drawing.Point(265, 286)
        Me.txtAbfüller.MaxLength = 35
        Me.txtAbfüller.Name = "txtAbfüller"
        Me.txtAbfüller.Size = New System.Drawing.Size(392, 21)
        Me.txtAbfüller.TabIndex = 12
        '
        'lblAbfüller
        '
        Me.lblAbfüller.AutoSize = True
        Me.lblAbfüller.Location = New System.Drawing.Point(8, 297)
        Me.lblAbfüller.Name = "lblAbfüller"
        Me.lblAbfüller.Size = New System.Drawing.Size(51, 13)
        Me.lblAbfüller.TabIndex = 173
        Me.lblAbfüller.Text = "Abfüller"
        '
        'txtLoosNr
        '
        Me.txtLoosNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLoosNr.Location = New System.Drawing.Point(265, 151)
        Me.txtLoosNr.MaxLength = 25
        Me.txtLoosNr.Name = "txtLoosNr"
        Me.txtLoosNr.Size = New System.Drawing.Size(120, 21)
        Me.txtLoosNr.TabIndex = 7
        '
        'lblLoos
        '
        Me.lblLoos.AutoSize = True
        Me.lblLoos.Location = New System.Drawing.Point(8, 161)
        Me.lblLoos.Name = "lblLoos"
        Me.lblLoos.Size = New System.Drawing.Size(33, 13)
        Me.lblLoos.TabIndex = 171
        Me.lblLoos.Text = "Loos"
        '
        'lblSorte
        '
        Me.lblSorte.AutoSize = True
        Me.lblSorte.Location = New System.Drawing.Point(8, 76)
        Me.lblSorte.Name = "lblSorte"
        Me.lblSorte.Size = New System.Drawing.Size(38, 13)
        Me.lblSorte.TabIndex = 169
        Me.lblSorte.Text = "Sorte"
        '
        'lblJahr
        '
        Me.lblJahr.AutoSize = True
        Me.lblJahr.Location = New System.Drawing.Point(10, 48)
        Me.lblJahr.Name = "lblJahr"
        Me.lblJahr.Size = New System.Drawing.Size(31, 13)
        Me.lblJahr.TabIndex = 167
        Me.lblJahr.Text = "Jahr"
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(8, 24)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(45, 13)
        Me.lblDatum.TabIndex = 165
        Me.lblDatum.Text = "Datum"
        '
        'txtJahr
        '
        Me.txtJahr.Enabled = False
        Me.txtJahr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahr.Location = New System.Drawing.Point(265, 43)
        Me.txtJahr.MaxLength = 6
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(39, 21)
        Me.txtJahr.TabIndex = 3
        Me.txtJahr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDatum
        '
        Me.txtDatum.BackColor = System.Drawing.Color.White
        Me.txtDatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatum.Location = New System.Drawing.Point(265, 16)
        Me.txtDatum.MaxLength = 12
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(82, 21)
        Me.txtDatum.TabIndex = 1
        Me.txtDatum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMengenhilfe2
        '
        Me.txtMengenhilfe2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengenhilfe2.Location = New System.Drawing.Point(-200, -200)
        Me.txtMengenhilfe2.Name = "txtMengenhilfe2"
        Me.txtMengenhilfe2.Size = New System.Drawing.Size(133, 21)
        Me.txtMengenhilfe2.TabIndex = 233
        '
        'txtArtikelnummer2Behaelter
        '
        Me.txtArtikelnummer2Behaelter.BackColor = System.Drawing.Color.White
        Me.txtArtikelnummer2Behaelter.Enabled = False
        Me.txtArtikelnummer2Behaelter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelnummer2Behaelter.Location = New System.Drawing.Point(189, 95)
        Me.txtArtikelnummer2Behaelter.Name = "txtArtikelnummer2Behaelter"
        Me.txtArtikelnummer2Behaelter.Size = New System.Drawing.Size(70, 21)
        Me.txtArtikelnummer2Behaelter.TabIndex = 232
        '
        'txtArtikelNummerFertig
        '
        Me.txtArtikelNummerFertig.BackColor = System.Drawing.Color.White
        Me.txtArtikelNummerFertig.Enabled = False
        Me.txtArtikelNummerFertig.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelNummerFertig.Location = New System.Drawing.Point(189, 124)
        Me.txtArtikelNummerFertig.Name = "txtArtikelNummerFertig"
        Me.txtArtikelNummerFertig.Size = New System.Drawing.Size(70, 21)
        Me.txtArtikelNummerFertig.TabIndex = 225
        '
        'lblPreisje
        '
        Me.lblPreisje.AutoSize = True
        Me.lblPreisje.Location = New System.Drawing.Point(884, 653)
        Me.lblPreisje.Name = "lblPreisje"
        Me.lblPreisje.Size = New System.Drawing.Size(35, 13)
        Me.lblPreisje.TabIndex = 215
        Me.lblPreisje.Text = "Preis"
        Me.lblPreisje.Visible = False
        '
        'txtID
        '
        Me.txtID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.Location = New System.Drawing.Point(939, 422)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(133, 21)
        Me.txtID.TabIndex = 186
        Me.txtID.Visible = False
        '
        'JahrTextBox
        '
        Me.JahrTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JahrTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JahrTextBox.Location = New System.Drawing.Point(923, 751)
        Me.JahrTextBox.Name = "JahrTextBox"
        Me.JahrTextBox.Size = New System.Drawing.Size(163, 21)
        Me.JahrTextBox.TabIndex = 181
        Me.JahrTextBox.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(0, 65)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1239, 20)
        Me.TabControl1.TabIndex = 180
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1231, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DGVAbfüllung
        '
        Me.DGVAbfüllung.AllowUserToAddRows = False
        Me.DGVAbfüllung.AllowUserToDeleteRows = False
        Me.DGVAbfüllung.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVAbfüllung.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVAbfüllung.Location = New System.Drawing.Point(4, 93)
        Me.DGVAbfüllung.Name = "DGVAbfüllung"
        Me.DGVAbfüllung.RowTemplate.Height = 45
        Me.DGVAbfüllung.Size = New System.Drawing.Size(1068, 286)
        Me.DGVAbfüllung.TabIndex = 179
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 712)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1084, 22)
        Me.StatusStrip1.TabIndex = 214
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator5, Me.TSPrint, Me.TSEtiketten, Me.ToolStripSeparator6, Me.TSArtikelEinstellung, Me.ToolStripSeparator1, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSEinstellung, Me.TSInternet, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1084, 52)
        Me.TStrip1.TabIndex = 216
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
        'TSEtiketten
        '
        Me.TSEtiketten.Image = CType(resources.GetObject("TSEtiketten.Image"), System.Drawing.Image)
        Me.TSEtiketten.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSEtiketten.Name = "TSEtiketten"
        Me.TSEtiketten.Size = New System.Drawing.Size(57, 49)
        Me.TSEtiketten.Text = "Etiketten"
        Me.TSEtiketten.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
        '
        'TSArtikelEinstellung
        '
        Me.TSArtikelEinstellung.Image = CType(resources.GetObject("TSArtikelEinstellung.Image"), System.Drawing.Image)
        Me.TSArtikelEinstellung.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSArtikelEinstellung.Name = "TSArtikelEinstellung"
        Me.TSArtikelEinstellung.Size = New System.Drawing.Size(55, 49)
        Me.TSArtikelEinstellung.Text = "Vorgabe"
        Me.TSArtikelEinstellung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'frmAbfüllung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 734)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.BoxNeueAbfuellung)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblPreisje)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.JahrTextBox)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DGVAbfüllung)
        Me.Controls.Add(Me.txtID)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmAbfüllung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAbfüllung"
        Me.BoxNeueAbfuellung.ResumeLayout(False)
        Me.BoxNeueAbfuellung.PerformLayout()
        Me.GroupLose.ResumeLayout(False)
        Me.GroupLose.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.DGVAbfüllung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.BindingSourceAbfüllung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSorte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceArtikel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSchleuderCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSDIB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSArtikel_Fertigprodukt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSLose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        CType(Me.BSVorgabe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSAnzeige, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
