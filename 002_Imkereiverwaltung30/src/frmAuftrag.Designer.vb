Partial Class frmAuftrag
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAuftrag))
        Me.DGVAuftrag = New System.Windows.Forms.DataGridView
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.BoxAuftrag = New System.Windows.Forms.GroupBox
        Me.boxBuchung = New System.Windows.Forms.GroupBox
        Me.chkKontoBuchung = New System.Windows.Forms.CheckBox
        Me.chkLagerbuchung = New System.Windows.Forms.CheckBox
        Me.chkundJahr = New System.Windows.Forms.CheckBox
        Me.btnAdressen = New System.Windows.Forms.Button
        Me.boxGedruckt = New System.Windows.Forms.GroupBox
        Me.chkAB = New System.Windows.Forms.CheckBox
        Me.chkRg = New System.Windows.Forms.CheckBox
        Me.chkLS = New System.Windows.Forms.CheckBox
        Me.lblLieferantnr = New System.Windows.Forms.Label
        Me.txtLieferantNr = New System.Windows.Forms.TextBox
        Me.txtZusatz = New System.Windows.Forms.TextBox
        Me.txtName2 = New System.Windows.Forms.TextBox
        Me.lblZusatz = New System.Windows.Forms.Label
        Me.lblName2 = New System.Windows.Forms.Label
        Me.lblKundenNr = New System.Windows.Forms.Label
        Me.lblBestellNr = New System.Windows.Forms.Label
        Me.lblDatumgeplant = New System.Windows.Forms.Label
        Me.txtKundenNr = New System.Windows.Forms.TextBox
        Me.txtLiefertermingeplant = New System.Windows.Forms.TextBox
        Me.txtBestellNr = New System.Windows.Forms.TextBox
        Me.txtEndsumme = New System.Windows.Forms.TextBox
        Me.lblEndsumme = New System.Windows.Forms.Label
        Me.txtDatum = New System.Windows.Forms.TextBox
        Me.txtPlz = New System.Windows.Forms.TextBox
        Me.txtSumme = New System.Windows.Forms.TextBox
        Me.txtLieferdatum = New System.Windows.Forms.TextBox
        Me.btnAdresseSuchen = New System.Windows.Forms.Button
        Me.lblStatus = New System.Windows.Forms.Label
        Me.txtStatus = New System.Windows.Forms.TextBox
        Me.lblDatumLieferung = New System.Windows.Forms.Label
        Me.txtMWST = New System.Windows.Forms.TextBox
        Me.lblMWST = New System.Windows.Forms.Label
        Me.lblSumme = New System.Windows.Forms.Label
        Me.txtOrt = New System.Windows.Forms.TextBox
        Me.lblOrt = New System.Windows.Forms.Label
        Me.lblPlz = New System.Windows.Forms.Label
        Me.txtLand = New System.Windows.Forms.TextBox
        Me.lblLand = New System.Windows.Forms.Label
        Me.txtStrasse = New System.Windows.Forms.TextBox
        Me.lblStrasse = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblName1 = New System.Windows.Forms.Label
        Me.txtVorname = New System.Windows.Forms.TextBox
        Me.lblVorname = New System.Windows.Forms.Label
        Me.lblDatum = New System.Windows.Forms.Label
        Me.lblAuftragsNummer = New System.Windows.Forms.Label
        Me.txtAuftragsNummer = New System.Windows.Forms.TextBox
        Me.txtArtikelgruppeID = New System.Windows.Forms.TextBox
        Me.BoxDruck = New System.Windows.Forms.GroupBox
        Me.chkFussZeile = New System.Windows.Forms.CheckBox
        Me.chkKopfzeile = New System.Windows.Forms.CheckBox
        Me.boxKontoangaben = New System.Windows.Forms.GroupBox
        Me.txtBelegart = New System.Windows.Forms.TextBox
        Me.txtKonto = New System.Windows.Forms.TextBox
        Me.ComboBoxKonto = New System.Windows.Forms.ComboBox
        Me.chkTexttop = New System.Windows.Forms.CheckBox
        Me.chkKleinunternehmer = New System.Windows.Forms.CheckBox
        Me.chkBestellNr = New System.Windows.Forms.CheckBox
        Me.chkTextBottom = New System.Windows.Forms.CheckBox
        Me.chkName2 = New System.Windows.Forms.CheckBox
        Me.chkTextWerbung = New System.Windows.Forms.CheckBox
        Me.chkKundennummer = New System.Windows.Forms.CheckBox
        Me.chkTextLieferung = New System.Windows.Forms.CheckBox
        Me.chkTextMWSt = New System.Windows.Forms.CheckBox
        Me.chkDatumLieferung = New System.Windows.Forms.CheckBox
        Me.chkTextSkonto = New System.Windows.Forms.CheckBox
        Me.chkZusatz = New System.Windows.Forms.CheckBox
        Me.chkTextRabatt = New System.Windows.Forms.CheckBox
        Me.chkLieferantennummer = New System.Windows.Forms.CheckBox
        Me.chkerledigt = New System.Windows.Forms.CheckBox
        Me.DGVPositionen = New System.Windows.Forms.DataGridView
        Me.BoxPos = New System.Windows.Forms.GroupBox
        Me.radioMWSTreduziert3 = New System.Windows.Forms.RadioButton
        Me.txtPosArtikelnummerHElp = New System.Windows.Forms.TextBox
        Me.txtPosArtikelnummer = New System.Windows.Forms.TextBox
        Me.lblPosArtikelnummer = New System.Windows.Forms.Label
        Me.txtPosMenge = New System.Windows.Forms.NumericUpDown
        Me.lblPosArtikelGruppe = New System.Windows.Forms.Label
        Me.txtArtikelgruppe = New System.Windows.Forms.ComboBox
        Me.txtPosArtikel = New System.Windows.Forms.ComboBox
        Me.radioMWS0 = New System.Windows.Forms.RadioButton
        Me.txtMwstPosSumme = New System.Windows.Forms.TextBox
        Me.radioMWSTreduziert = New System.Windows.Forms.RadioButton
        Me.radioMWSTNormal = New System.Windows.Forms.RadioButton
        Me.txtPosGesamtpreis = New System.Windows.Forms.TextBox
        Me.lblPosGesamtpreis = New System.Windows.Forms.Label
        Me.txtPosEinzelpreis = New System.Windows.Forms.TextBox
        Me.lblPosEinzelpreis = New System.Windows.Forms.Label
        Me.lblPosMenge = New System.Windows.Forms.Label
        Me.txtPos = New System.Windows.Forms.TextBox
        Me.lblPos = New System.Windows.Forms.Label
        Me.lblPosArtikel = New System.Windows.Forms.Label
        Me.lblMWSTPOS = New System.Windows.Forms.Label
        Me.txtBildpfad = New System.Windows.Forms.TextBox
        Me.txtmwstposProzent = New System.Windows.Forms.TextBox
        Me.txtPosAuftragsnummer = New System.Windows.Forms.TextBox
        Me.BSAuftrag = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSAuftragsPosititionen = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument = New System.Drawing.Printing.PrintDocument
        Me.BindingSourceMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceTexte = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PrintDocumentOrders = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.BSArtikel = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSArtikelgruppe = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSKonten = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.BSEinstellung = New System.Windows.Forms.BindingSource(Me.components)
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeuP = New System.Windows.Forms.ToolStripButton
        Me.TSSaveP = New System.Windows.Forms.ToolStripButton
        Me.TSCancelP = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.TSFirstP = New System.Windows.Forms.ToolStripButton
        Me.TSBackP = New System.Windows.Forms.ToolStripButton
        Me.TSNextP = New System.Windows.Forms.ToolStripButton
        Me.TSLastP = New System.Windows.Forms.ToolStripButton
        Me.TSArtikel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSPrint = New System.Windows.Forms.ToolStripDropDownButton
        Me.TSPrintWord = New System.Windows.Forms.ToolStripDropDownButton
        Me.TSDown = New System.Windows.Forms.ToolStripButton
        Me.TSUp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TSTexte = New System.Windows.Forms.ToolStripButton
        Me.TSLogo = New System.Windows.Forms.ToolStripButton
        Me.TSOptions = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSFirst = New System.Windows.Forms.ToolStripButton
        Me.TSBack = New System.Windows.Forms.ToolStripButton
        Me.TSNext = New System.Windows.Forms.ToolStripButton
        Me.TSLast = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.TSEinstellung = New System.Windows.Forms.ToolStripButton
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        CType(Me.DGVAuftrag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxAuftrag.SuspendLayout()
        Me.boxBuchung.SuspendLayout()
        Me.boxGedruckt.SuspendLayout()
        Me.BoxDruck.SuspendLayout()
        Me.boxKontoangaben.SuspendLayout()
        CType(Me.DGVPositionen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxPos.SuspendLayout()
        CType(Me.txtPosMenge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAuftrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAuftragsPosititionen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceTexte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        CType(Me.BSArtikel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSArtikelgruppe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSKonten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSEinstellung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGVAuftrag
        '
        Me.DGVAuftrag.AllowUserToDeleteRows = False
        Me.DGVAuftrag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVAuftrag.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVAuftrag.Location = New System.Drawing.Point(6, 83)
        Me.DGVAuftrag.Name = "DGVAuftrag"
        Me.DGVAuftrag.RowTemplate.Height = 25
        Me.DGVAuftrag.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVAuftrag.Size = New System.Drawing.Size(1000, 145)
        Me.DGVAuftrag.TabIndex = 28
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 30
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'BoxAuftrag
        '
        Me.BoxAuftrag.Controls.Add(Me.boxBuchung)
        Me.BoxAuftrag.Controls.Add(Me.chkundJahr)
        Me.BoxAuftrag.Controls.Add(Me.btnAdressen)
        Me.BoxAuftrag.Controls.Add(Me.boxGedruckt)
        Me.BoxAuftrag.Controls.Add(Me.lblLieferantnr)
        Me.BoxAuftrag.Controls.Add(Me.txtLieferantNr)
        Me.BoxAuftrag.Controls.Add(Me.txtZusatz)
        Me.BoxAuftrag.Controls.Add(Me.txtName2)
        Me.BoxAuftrag.Controls.Add(Me.lblZusatz)
        Me.BoxAuftrag.Controls.Add(Me.lblName2)
        Me.BoxAuftrag.Controls.Add(Me.lblKundenNr)
        Me.BoxAuftrag.Controls.Add(Me.lblBestellNr)
        Me.BoxAuftrag.Controls.Add(Me.lblDatumgeplant)
        Me.BoxAuftrag.Controls.Add(Me.txtKundenNr)
        Me.BoxAuftrag.Controls.Add(Me.txtLiefertermingeplant)
        Me.BoxAuftrag.Controls.Add(Me.txtBestellNr)
        Me.BoxAuftrag.Controls.Add(Me.txtEndsumme)
        Me.BoxAuftrag.Controls.Add(Me.lblEndsumme)
        Me.BoxAuftrag.Controls.Add(Me.txtDatum)
        Me.BoxAuftrag.Controls.Add(Me.txtPlz)
        Me.BoxAuftrag.Controls.Add(Me.txtSumme)
        Me.BoxAuftrag.Controls.Add(Me.txtLieferdatum)
        Me.BoxAuftrag.Controls.Add(Me.btnAdresseSuchen)
        Me.BoxAuftrag.Controls.Add(Me.lblStatus)
        Me.BoxAuftrag.Controls.Add(Me.txtStatus)
        Me.BoxAuftrag.Controls.Add(Me.lblDatumLieferung)
        Me.BoxAuftrag.Controls.Add(Me.txtMWST)
        Me.BoxAuftrag.Controls.Add(Me.lblMWST)
        Me.BoxAuftrag.Controls.Add(Me.lblSumme)
        Me.BoxAuftrag.Controls.Add(Me.txtOrt)
        Me.BoxAuftrag.Controls.Add(Me.lblOrt)
        Me.BoxAuftrag.Controls.Add(Me.lblPlz)
        Me.BoxAuftrag.Controls.Add(Me.txtLand)
        Me.BoxAuftrag.Controls.Add(Me.lblLand)
        Me.BoxAuftrag.Controls.Add(Me.txtStrasse)
        Me.BoxAuftrag.Controls.Add(Me.lblStrasse)
        Me.BoxAuftrag.Controls.Add(Me.txtName)
        Me.BoxAuftrag.Controls.Add(Me.lblName1)
        Me.BoxAuftrag.Controls.Add(Me.txtVorname)
        Me.BoxAuftrag.Controls.Add(Me.lblVorname)
        Me.BoxAuftrag.Controls.Add(Me.lblDatum)
        Me.BoxAuftrag.Controls.Add(Me.lblAuftragsNummer)
        Me.BoxAuftrag.Controls.Add(Me.txtAuftragsNummer)
        Me.BoxAuftrag.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxAuftrag.Location = New System.Drawing.Point(6, 238)
        Me.BoxAuftrag.Name = "BoxAuftrag"
        Me.BoxAuftrag.Size = New System.Drawing.Size(485, 435)
        Me.BoxAuftrag.TabIndex = 92
        Me.BoxAuftrag.TabStop = False
        Me.BoxAuftrag.Text = "Auftragsdaten"
        '
        'boxBuchung
        '
        Me.boxBuchung.Controls.Add(Me.chkKontoBuchung)
        Me.boxBuchung.Controls.Add(Me.chkLagerbuchung)
        Me.boxBuchung.Location = New System.Drawing.Point(287, 271)
        Me.boxBuchung.Name = "boxBuchung"
        Me.boxBuchung.Size = New System.Drawing.Size(192, 69)
        Me.boxBuchung.TabIndex = 210
        Me.boxBuchung.TabStop = False
        Me.boxBuchung.Text = "Buchung"
        '
        'chkKontoBuchung
        '
        Me.chkKontoBuchung.AutoSize = True
        Me.chkKontoBuchung.Location = New System.Drawing.Point(6, 43)
        Me.chkKontoBuchung.Name = "chkKontoBuchung"
        Me.chkKontoBuchung.Size = New System.Drawing.Size(118, 17)
        Me.chkKontoBuchung.TabIndex = 148
        Me.chkKontoBuchung.Text = "Kontobuchung"
        Me.chkKontoBuchung.UseVisualStyleBackColor = True
        '
        'chkLagerbuchung
        '
        Me.chkLagerbuchung.AutoSize = True
        Me.chkLagerbuchung.Location = New System.Drawing.Point(6, 20)
        Me.chkLagerbuchung.Name = "chkLagerbuchung"
        Me.chkLagerbuchung.Size = New System.Drawing.Size(118, 17)
        Me.chkLagerbuchung.TabIndex = 4
        Me.chkLagerbuchung.Text = "Lagerbuchung"
        Me.chkLagerbuchung.UseVisualStyleBackColor = True
        '
        'chkundJahr
        '
        Me.chkundJahr.AutoSize = True
        Me.chkundJahr.Location = New System.Drawing.Point(287, 41)
        Me.chkundJahr.Name = "chkundJahr"
        Me.chkundJahr.Size = New System.Drawing.Size(67, 17)
        Me.chkundJahr.TabIndex = 151
        Me.chkundJahr.Text = "+ Jahr"
        Me.chkundJahr.UseVisualStyleBackColor = True
        '
        'btnAdressen
        '
        Me.btnAdressen.Image = CType(resources.GetObject("btnAdressen.Image"), System.Drawing.Image)
        Me.btnAdressen.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAdressen.Location = New System.Drawing.Point(409, 99)
        Me.btnAdressen.Name = "btnAdressen"
        Me.btnAdressen.Size = New System.Drawing.Size(70, 59)
        Me.btnAdressen.TabIndex = 209
        Me.btnAdressen.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAdressen.UseVisualStyleBackColor = True
        '
        'boxGedruckt
        '
        Me.boxGedruckt.Controls.Add(Me.chkAB)
        Me.boxGedruckt.Controls.Add(Me.chkRg)
        Me.boxGedruckt.Controls.Add(Me.chkLS)
        Me.boxGedruckt.Location = New System.Drawing.Point(287, 342)
        Me.boxGedruckt.Name = "boxGedruckt"
        Me.boxGedruckt.Size = New System.Drawing.Size(192, 88)
        Me.boxGedruckt.TabIndex = 208
        Me.boxGedruckt.TabStop = False
        Me.boxGedruckt.Text = "Info"
        '
        'chkAB
        '
        Me.chkAB.AutoSize = True
        Me.chkAB.Enabled = False
        Me.chkAB.Location = New System.Drawing.Point(6, 19)
        Me.chkAB.Name = "chkAB"
        Me.chkAB.Size = New System.Drawing.Size(159, 17)
        Me.chkAB.TabIndex = 150
        Me.chkAB.Text = "Auftragsbestätigung"
        Me.chkAB.UseVisualStyleBackColor = True
        '
        'chkRg
        '
        Me.chkRg.AutoSize = True
        Me.chkRg.Enabled = False
        Me.chkRg.Location = New System.Drawing.Point(6, 61)
        Me.chkRg.Name = "chkRg"
        Me.chkRg.Size = New System.Drawing.Size(89, 17)
        Me.chkRg.TabIndex = 148
        Me.chkRg.Text = "Rechnung"
        Me.chkRg.UseVisualStyleBackColor = True
        '
        'chkLS
        '
        Me.chkLS.AutoSize = True
        Me.chkLS.Enabled = False
        Me.chkLS.Location = New System.Drawing.Point(6, 40)
        Me.chkLS.Name = "chkLS"
        Me.chkLS.Size = New System.Drawing.Size(106, 17)
        Me.chkLS.TabIndex = 149
        Me.chkLS.Text = "Lieferschein"
        Me.chkLS.UseVisualStyleBackColor = True
        '
        'lblLieferantnr
        '
        Me.lblLieferantnr.AutoSize = True
        Me.lblLieferantnr.Location = New System.Drawing.Point(11, 302)
        Me.lblLieferantnr.Name = "lblLieferantnr"
        Me.lblLieferantnr.Size = New System.Drawing.Size(91, 13)
        Me.lblLieferantnr.TabIndex = 206
        Me.lblLieferantnr.Text = "Lieferant-Nr."
        '
        'txtLieferantNr
        '
        Me.txtLieferantNr.Location = New System.Drawing.Point(188, 294)
        Me.txtLieferantNr.Name = "txtLieferantNr"
        Me.txtLieferantNr.Size = New System.Drawing.Size(93, 21)
        Me.txtLieferantNr.TabIndex = 12
        '
        'txtZusatz
        '
        Me.txtZusatz.Location = New System.Drawing.Point(188, 133)
        Me.txtZusatz.MaxLength = 35
        Me.txtZusatz.Name = "txtZusatz"
        Me.txtZusatz.Size = New System.Drawing.Size(215, 21)
        Me.txtZusatz.TabIndex = 5
        '
        'txtName2
        '
        Me.txtName2.Location = New System.Drawing.Point(188, 110)
        Me.txtName2.MaxLength = 35
        Me.txtName2.Name = "txtName2"
        Me.txtName2.Size = New System.Drawing.Size(215, 21)
        Me.txtName2.TabIndex = 4
        '
        'lblZusatz
        '
        Me.lblZusatz.AutoSize = True
        Me.lblZusatz.Location = New System.Drawing.Point(11, 141)
        Me.lblZusatz.Name = "lblZusatz"
        Me.lblZusatz.Size = New System.Drawing.Size(50, 13)
        Me.lblZusatz.TabIndex = 202
        Me.lblZusatz.Text = "Zusatz"
        '
        'lblName2
        '
        Me.lblName2.AutoSize = True
        Me.lblName2.Location = New System.Drawing.Point(11, 118)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(52, 13)
        Me.lblName2.TabIndex = 201
        Me.lblName2.Text = "Name2"
        '
        'lblKundenNr
        '
        Me.lblKundenNr.AutoSize = True
        Me.lblKundenNr.Location = New System.Drawing.Point(11, 279)
        Me.lblKundenNr.Name = "lblKundenNr"
        Me.lblKundenNr.Size = New System.Drawing.Size(80, 13)
        Me.lblKundenNr.TabIndex = 200
        Me.lblKundenNr.Text = "Kunden-Nr."
        '
        'lblBestellNr
        '
        Me.lblBestellNr.AutoSize = True
        Me.lblBestellNr.Location = New System.Drawing.Point(11, 256)
        Me.lblBestellNr.Name = "lblBestellNr"
        Me.lblBestellNr.Size = New System.Drawing.Size(70, 13)
        Me.lblBestellNr.TabIndex = 199
        Me.lblBestellNr.Text = "BestellNr."
        '
        'lblDatumgeplant
        '
        Me.lblDatumgeplant.AutoSize = True
        Me.lblDatumgeplant.Location = New System.Drawing.Point(11, 327)
        Me.lblDatumgeplant.Name = "lblDatumgeplant"
        Me.lblDatumgeplant.Size = New System.Drawing.Size(172, 13)
        Me.lblDatumgeplant.TabIndex = 198
        Me.lblDatumgeplant.Text = "Datum-Lieferung-geplant"
        '
        'txtKundenNr
        '
        Me.txtKundenNr.Location = New System.Drawing.Point(188, 271)
        Me.txtKundenNr.Name = "txtKundenNr"
        Me.txtKundenNr.Size = New System.Drawing.Size(93, 21)
        Me.txtKundenNr.TabIndex = 11
        '
        'txtLiefertermingeplant
        '
        Me.txtLiefertermingeplant.Location = New System.Drawing.Point(188, 319)
        Me.txtLiefertermingeplant.Name = "txtLiefertermingeplant"
        Me.txtLiefertermingeplant.Size = New System.Drawing.Size(93, 21)
        Me.txtLiefertermingeplant.TabIndex = 13
        '
        'txtBestellNr
        '
        Me.txtBestellNr.Location = New System.Drawing.Point(188, 248)
        Me.txtBestellNr.Name = "txtBestellNr"
        Me.txtBestellNr.Size = New System.Drawing.Size(93, 21)
        Me.txtBestellNr.TabIndex = 10
        '
        'txtEndsumme
        '
        Me.txtEndsumme.Location = New System.Drawing.Point(188, 411)
        Me.txtEndsumme.MaxLength = 35
        Me.txtEndsumme.Name = "txtEndsumme"
        Me.txtEndsumme.Size = New System.Drawing.Size(93, 21)
        Me.txtEndsumme.TabIndex = 17
        Me.txtEndsumme.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEndsumme
        '
        Me.lblEndsumme.AutoSize = True
        Me.lblEndsumme.Location = New System.Drawing.Point(11, 419)
        Me.lblEndsumme.Name = "lblEndsumme"
        Me.lblEndsumme.Size = New System.Drawing.Size(55, 13)
        Me.lblEndsumme.TabIndex = 154
        Me.lblEndsumme.Text = "Summe"
        '
        'txtDatum
        '
        Me.txtDatum.Location = New System.Drawing.Point(188, 18)
        Me.txtDatum.MaxLength = 35
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(93, 21)
        Me.txtDatum.TabIndex = 0
        '
        'txtPlz
        '
        Me.txtPlz.Location = New System.Drawing.Point(188, 179)
        Me.txtPlz.MaxLength = 35
        Me.txtPlz.Name = "txtPlz"
        Me.txtPlz.Size = New System.Drawing.Size(93, 21)
        Me.txtPlz.TabIndex = 7
        '
        'txtSumme
        '
        Me.txtSumme.Location = New System.Drawing.Point(188, 365)
        Me.txtSumme.MaxLength = 35
        Me.txtSumme.Name = "txtSumme"
        Me.txtSumme.Size = New System.Drawing.Size(93, 21)
        Me.txtSumme.TabIndex = 15
        Me.txtSumme.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLieferdatum
        '
        Me.txtLieferdatum.Location = New System.Drawing.Point(188, 342)
        Me.txtLieferdatum.MaxLength = 35
        Me.txtLieferdatum.Name = "txtLieferdatum"
        Me.txtLieferdatum.Size = New System.Drawing.Size(93, 21)
        Me.txtLieferdatum.TabIndex = 14
        '
        'btnAdresseSuchen
        '
        Me.btnAdresseSuchen.Image = CType(resources.GetObject("btnAdresseSuchen.Image"), System.Drawing.Image)
        Me.btnAdresseSuchen.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAdresseSuchen.Location = New System.Drawing.Point(409, 12)
        Me.btnAdresseSuchen.Name = "btnAdresseSuchen"
        Me.btnAdresseSuchen.Size = New System.Drawing.Size(70, 81)
        Me.btnAdresseSuchen.TabIndex = 144
        Me.btnAdresseSuchen.Text = "Suchen Adresse"
        Me.btnAdresseSuchen.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAdresseSuchen.UseVisualStyleBackColor = True
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(303, 20)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(48, 13)
        Me.lblStatus.TabIndex = 143
        Me.lblStatus.Text = "Status"
        Me.lblStatus.Visible = False
        '
        'txtStatus
        '
        Me.txtStatus.Enabled = False
        Me.txtStatus.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Location = New System.Drawing.Point(357, 11)
        Me.txtStatus.MaxLength = 35
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(46, 23)
        Me.txtStatus.TabIndex = 142
        Me.txtStatus.Visible = False
        '
        'lblDatumLieferung
        '
        Me.lblDatumLieferung.AutoSize = True
        Me.lblDatumLieferung.Location = New System.Drawing.Point(11, 350)
        Me.lblDatumLieferung.Name = "lblDatumLieferung"
        Me.lblDatumLieferung.Size = New System.Drawing.Size(117, 13)
        Me.lblDatumLieferung.TabIndex = 134
        Me.lblDatumLieferung.Text = "Datum-Lieferung"
        '
        'txtMWST
        '
        Me.txtMWST.Location = New System.Drawing.Point(188, 388)
        Me.txtMWST.MaxLength = 35
        Me.txtMWST.Name = "txtMWST"
        Me.txtMWST.Size = New System.Drawing.Size(93, 21)
        Me.txtMWST.TabIndex = 16
        Me.txtMWST.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMWST
        '
        Me.lblMWST.AutoSize = True
        Me.lblMWST.Location = New System.Drawing.Point(11, 396)
        Me.lblMWST.Name = "lblMWST"
        Me.lblMWST.Size = New System.Drawing.Size(45, 13)
        Me.lblMWST.TabIndex = 132
        Me.lblMWST.Text = "MWST"
        '
        'lblSumme
        '
        Me.lblSumme.AutoSize = True
        Me.lblSumme.Location = New System.Drawing.Point(11, 373)
        Me.lblSumme.Name = "lblSumme"
        Me.lblSumme.Size = New System.Drawing.Size(55, 13)
        Me.lblSumme.TabIndex = 130
        Me.lblSumme.Text = "Summe"
        '
        'txtOrt
        '
        Me.txtOrt.Location = New System.Drawing.Point(188, 202)
        Me.txtOrt.MaxLength = 40
        Me.txtOrt.Name = "txtOrt"
        Me.txtOrt.Size = New System.Drawing.Size(215, 21)
        Me.txtOrt.TabIndex = 8
        '
        'lblOrt
        '
        Me.lblOrt.AutoSize = True
        Me.lblOrt.Location = New System.Drawing.Point(11, 210)
        Me.lblOrt.Name = "lblOrt"
        Me.lblOrt.Size = New System.Drawing.Size(27, 13)
        Me.lblOrt.TabIndex = 128
        Me.lblOrt.Text = "Ort"
        '
        'lblPlz
        '
        Me.lblPlz.AutoSize = True
        Me.lblPlz.Location = New System.Drawing.Point(11, 187)
        Me.lblPlz.Name = "lblPlz"
        Me.lblPlz.Size = New System.Drawing.Size(26, 13)
        Me.lblPlz.TabIndex = 126
        Me.lblPlz.Text = "Plz"
        '
        'txtLand
        '
        Me.txtLand.Location = New System.Drawing.Point(188, 225)
        Me.txtLand.MaxLength = 35
        Me.txtLand.Name = "txtLand"
        Me.txtLand.Size = New System.Drawing.Size(215, 21)
        Me.txtLand.TabIndex = 9
        '
        'lblLand
        '
        Me.lblLand.AutoSize = True
        Me.lblLand.Location = New System.Drawing.Point(11, 233)
        Me.lblLand.Name = "lblLand"
        Me.lblLand.Size = New System.Drawing.Size(38, 13)
        Me.lblLand.TabIndex = 124
        Me.lblLand.Text = "Land"
        '
        'txtStrasse
        '
        Me.txtStrasse.Location = New System.Drawing.Point(188, 156)
        Me.txtStrasse.MaxLength = 35
        Me.txtStrasse.Name = "txtStrasse"
        Me.txtStrasse.Size = New System.Drawing.Size(215, 21)
        Me.txtStrasse.TabIndex = 6
        '
        'lblStrasse
        '
        Me.lblStrasse.AutoSize = True
        Me.lblStrasse.Location = New System.Drawing.Point(11, 164)
        Me.lblStrasse.Name = "lblStrasse"
        Me.lblStrasse.Size = New System.Drawing.Size(56, 13)
        Me.lblStrasse.TabIndex = 122
        Me.lblStrasse.Text = "Strasse"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(188, 87)
        Me.txtName.MaxLength = 35
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(215, 21)
        Me.txtName.TabIndex = 3
        '
        'lblName1
        '
        Me.lblName1.AutoSize = True
        Me.lblName1.Location = New System.Drawing.Point(11, 95)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(52, 13)
        Me.lblName1.TabIndex = 116
        Me.lblName1.Text = "Name1"
        '
        'txtVorname
        '
        Me.txtVorname.Location = New System.Drawing.Point(188, 64)
        Me.txtVorname.MaxLength = 35
        Me.txtVorname.Name = "txtVorname"
        Me.txtVorname.Size = New System.Drawing.Size(215, 21)
        Me.txtVorname.TabIndex = 2
        '
        'lblVorname
        '
        Me.lblVorname.AutoSize = True
        Me.lblVorname.Location = New System.Drawing.Point(11, 72)
        Me.lblVorname.Name = "lblVorname"
        Me.lblVorname.Size = New System.Drawing.Size(65, 13)
        Me.lblVorname.TabIndex = 114
        Me.lblVorname.Text = "Vorname"
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(11, 26)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(49, 13)
        Me.lblDatum.TabIndex = 109
        Me.lblDatum.Text = "Datum"
        '
        'lblAuftragsNummer
        '
        Me.lblAuftragsNummer.AutoSize = True
        Me.lblAuftragsNummer.Location = New System.Drawing.Point(11, 48)
        Me.lblAuftragsNummer.Name = "lblAuftragsNummer"
        Me.lblAuftragsNummer.Size = New System.Drawing.Size(118, 13)
        Me.lblAuftragsNummer.TabIndex = 93
        Me.lblAuftragsNummer.Text = "AuftragsNummer"
        '
        'txtAuftragsNummer
        '
        Me.txtAuftragsNummer.Location = New System.Drawing.Point(188, 41)
        Me.txtAuftragsNummer.MaxLength = 15
        Me.txtAuftragsNummer.Name = "txtAuftragsNummer"
        Me.txtAuftragsNummer.Size = New System.Drawing.Size(93, 21)
        Me.txtAuftragsNummer.TabIndex = 1
        '
        'txtArtikelgruppeID
        '
        Me.txtArtikelgruppeID.Enabled = False
        Me.txtArtikelgruppeID.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelgruppeID.Location = New System.Drawing.Point(156, 58)
        Me.txtArtikelgruppeID.MaxLength = 100
        Me.txtArtikelgruppeID.Name = "txtArtikelgruppeID"
        Me.txtArtikelgruppeID.Size = New System.Drawing.Size(24, 22)
        Me.txtArtikelgruppeID.TabIndex = 144
        '
        'BoxDruck
        '
        Me.BoxDruck.Controls.Add(Me.chkFussZeile)
        Me.BoxDruck.Controls.Add(Me.chkKopfzeile)
        Me.BoxDruck.Controls.Add(Me.boxKontoangaben)
        Me.BoxDruck.Controls.Add(Me.chkTexttop)
        Me.BoxDruck.Controls.Add(Me.chkKleinunternehmer)
        Me.BoxDruck.Controls.Add(Me.chkBestellNr)
        Me.BoxDruck.Controls.Add(Me.chkTextBottom)
        Me.BoxDruck.Controls.Add(Me.chkName2)
        Me.BoxDruck.Controls.Add(Me.chkTextWerbung)
        Me.BoxDruck.Controls.Add(Me.chkKundennummer)
        Me.BoxDruck.Controls.Add(Me.chkTextLieferung)
        Me.BoxDruck.Controls.Add(Me.chkTextMWSt)
        Me.BoxDruck.Controls.Add(Me.chkDatumLieferung)
        Me.BoxDruck.Controls.Add(Me.chkTextSkonto)
        Me.BoxDruck.Controls.Add(Me.chkZusatz)
        Me.BoxDruck.Controls.Add(Me.chkTextRabatt)
        Me.BoxDruck.Controls.Add(Me.chkLieferantennummer)
        Me.BoxDruck.Location = New System.Drawing.Point(369, 693)
        Me.BoxDruck.Name = "BoxDruck"
        Me.BoxDruck.Size = New System.Drawing.Size(499, 288)
        Me.BoxDruck.TabIndex = 208
        Me.BoxDruck.TabStop = False
        Me.BoxDruck.Text = "Druckoption"
        '
        'chkFussZeile
        '
        Me.chkFussZeile.AutoSize = True
        Me.chkFussZeile.Location = New System.Drawing.Point(219, 44)
        Me.chkFussZeile.Name = "chkFussZeile"
        Me.chkFussZeile.Size = New System.Drawing.Size(127, 17)
        Me.chkFussZeile.TabIndex = 251
        Me.chkFussZeile.Text = "Fusszeile drucken"
        Me.chkFussZeile.UseVisualStyleBackColor = True
        '
        'chkKopfzeile
        '
        Me.chkKopfzeile.AutoSize = True
        Me.chkKopfzeile.Location = New System.Drawing.Point(219, 26)
        Me.chkKopfzeile.Name = "chkKopfzeile"
        Me.chkKopfzeile.Size = New System.Drawing.Size(128, 17)
        Me.chkKopfzeile.TabIndex = 250
        Me.chkKopfzeile.Text = "Kopfzeile drucken"
        Me.chkKopfzeile.UseVisualStyleBackColor = True
        '
        'boxKontoangaben
        '
        Me.boxKontoangaben.Controls.Add(Me.txtBelegart)
        Me.boxKontoangaben.Controls.Add(Me.txtKonto)
        Me.boxKontoangaben.Controls.Add(Me.ComboBoxKonto)
        Me.boxKontoangaben.Location = New System.Drawing.Point(209, 128)
        Me.boxKontoangaben.Name = "boxKontoangaben"
        Me.boxKontoangaben.Size = New System.Drawing.Size(268, 82)
        Me.boxKontoangaben.TabIndex = 249
        Me.boxKontoangaben.TabStop = False
        Me.boxKontoangaben.Text = "Kontoangaben"
        '
        'txtBelegart
        '
        Me.txtBelegart.Enabled = False
        Me.txtBelegart.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBelegart.Location = New System.Drawing.Point(154, 47)
        Me.txtBelegart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBelegart.Name = "txtBelegart"
        Me.txtBelegart.Size = New System.Drawing.Size(37, 23)
        Me.txtBelegart.TabIndex = 5
        Me.txtBelegart.Visible = False
        '
        'txtKonto
        '
        Me.txtKonto.Enabled = False
        Me.txtKonto.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKonto.Location = New System.Drawing.Point(10, 45)
        Me.txtKonto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKonto.MaxLength = 3
        Me.txtKonto.Name = "txtKonto"
        Me.txtKonto.Size = New System.Drawing.Size(115, 23)
        Me.txtKonto.TabIndex = 4
        '
        'ComboBoxKonto
        '
        Me.ComboBoxKonto.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxKonto.FormattingEnabled = True
        Me.ComboBoxKonto.Location = New System.Drawing.Point(10, 15)
        Me.ComboBoxKonto.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBoxKonto.MaxLength = 25
        Me.ComboBoxKonto.Name = "ComboBoxKonto"
        Me.ComboBoxKonto.Size = New System.Drawing.Size(245, 24)
        Me.ComboBoxKonto.TabIndex = 3
        '
        'chkTexttop
        '
        Me.chkTexttop.AutoSize = True
        Me.chkTexttop.Location = New System.Drawing.Point(15, 135)
        Me.chkTexttop.Name = "chkTexttop"
        Me.chkTexttop.Size = New System.Drawing.Size(76, 17)
        Me.chkTexttop.TabIndex = 208
        Me.chkTexttop.Text = "Text Top"
        Me.chkTexttop.UseVisualStyleBackColor = True
        '
        'chkKleinunternehmer
        '
        Me.chkKleinunternehmer.AutoSize = True
        Me.chkKleinunternehmer.Location = New System.Drawing.Point(15, 261)
        Me.chkKleinunternehmer.Name = "chkKleinunternehmer"
        Me.chkKleinunternehmer.Size = New System.Drawing.Size(128, 17)
        Me.chkKleinunternehmer.TabIndex = 209
        Me.chkKleinunternehmer.Text = "Kleinunternehmer"
        Me.chkKleinunternehmer.UseVisualStyleBackColor = True
        '
        'chkBestellNr
        '
        Me.chkBestellNr.AutoSize = True
        Me.chkBestellNr.Location = New System.Drawing.Point(15, 80)
        Me.chkBestellNr.Name = "chkBestellNr"
        Me.chkBestellNr.Size = New System.Drawing.Size(77, 17)
        Me.chkBestellNr.TabIndex = 223
        Me.chkBestellNr.Text = "BestellNr"
        Me.chkBestellNr.UseVisualStyleBackColor = True
        '
        'chkTextBottom
        '
        Me.chkTextBottom.AutoSize = True
        Me.chkTextBottom.Location = New System.Drawing.Point(15, 153)
        Me.chkTextBottom.Name = "chkTextBottom"
        Me.chkTextBottom.Size = New System.Drawing.Size(96, 17)
        Me.chkTextBottom.TabIndex = 209
        Me.chkTextBottom.Text = "Text Bottom"
        Me.chkTextBottom.UseVisualStyleBackColor = True
        '
        'chkName2
        '
        Me.chkName2.AutoSize = True
        Me.chkName2.Location = New System.Drawing.Point(15, 26)
        Me.chkName2.Name = "chkName2"
        Me.chkName2.Size = New System.Drawing.Size(66, 17)
        Me.chkName2.TabIndex = 219
        Me.chkName2.Text = "Name2"
        Me.chkName2.UseVisualStyleBackColor = True
        '
        'chkTextWerbung
        '
        Me.chkTextWerbung.AutoSize = True
        Me.chkTextWerbung.Location = New System.Drawing.Point(15, 243)
        Me.chkTextWerbung.Name = "chkTextWerbung"
        Me.chkTextWerbung.Size = New System.Drawing.Size(106, 17)
        Me.chkTextWerbung.TabIndex = 214
        Me.chkTextWerbung.Text = "Text Werbung"
        Me.chkTextWerbung.UseVisualStyleBackColor = True
        '
        'chkKundennummer
        '
        Me.chkKundennummer.AutoSize = True
        Me.chkKundennummer.Location = New System.Drawing.Point(15, 98)
        Me.chkKundennummer.Name = "chkKundennummer"
        Me.chkKundennummer.Size = New System.Drawing.Size(117, 17)
        Me.chkKundennummer.TabIndex = 216
        Me.chkKundennummer.Text = "Kundennummer"
        Me.chkKundennummer.UseVisualStyleBackColor = True
        '
        'chkTextLieferung
        '
        Me.chkTextLieferung.AutoSize = True
        Me.chkTextLieferung.Location = New System.Drawing.Point(15, 171)
        Me.chkTextLieferung.Name = "chkTextLieferung"
        Me.chkTextLieferung.Size = New System.Drawing.Size(108, 17)
        Me.chkTextLieferung.TabIndex = 210
        Me.chkTextLieferung.Text = "Text Lieferung"
        Me.chkTextLieferung.UseVisualStyleBackColor = True
        '
        'chkTextMWSt
        '
        Me.chkTextMWSt.AutoSize = True
        Me.chkTextMWSt.Location = New System.Drawing.Point(15, 189)
        Me.chkTextMWSt.Name = "chkTextMWSt"
        Me.chkTextMWSt.Size = New System.Drawing.Size(108, 17)
        Me.chkTextMWSt.TabIndex = 211
        Me.chkTextMWSt.Text = "MWSt drucken"
        Me.chkTextMWSt.UseVisualStyleBackColor = True
        '
        'chkDatumLieferung
        '
        Me.chkDatumLieferung.AutoSize = True
        Me.chkDatumLieferung.Location = New System.Drawing.Point(15, 62)
        Me.chkDatumLieferung.Name = "chkDatumLieferung"
        Me.chkDatumLieferung.Size = New System.Drawing.Size(117, 17)
        Me.chkDatumLieferung.TabIndex = 222
        Me.chkDatumLieferung.Text = "DatumLieferung"
        Me.chkDatumLieferung.UseVisualStyleBackColor = True
        '
        'chkTextSkonto
        '
        Me.chkTextSkonto.AutoSize = True
        Me.chkTextSkonto.Location = New System.Drawing.Point(15, 225)
        Me.chkTextSkonto.Name = "chkTextSkonto"
        Me.chkTextSkonto.Size = New System.Drawing.Size(95, 17)
        Me.chkTextSkonto.TabIndex = 213
        Me.chkTextSkonto.Text = "Text Skonto"
        Me.chkTextSkonto.UseVisualStyleBackColor = True
        '
        'chkZusatz
        '
        Me.chkZusatz.AutoSize = True
        Me.chkZusatz.Location = New System.Drawing.Point(15, 44)
        Me.chkZusatz.Name = "chkZusatz"
        Me.chkZusatz.Size = New System.Drawing.Size(64, 17)
        Me.chkZusatz.TabIndex = 220
        Me.chkZusatz.Text = "Zusatz"
        Me.chkZusatz.UseVisualStyleBackColor = True
        '
        'chkTextRabatt
        '
        Me.chkTextRabatt.AutoSize = True
        Me.chkTextRabatt.Location = New System.Drawing.Point(15, 207)
        Me.chkTextRabatt.Name = "chkTextRabatt"
        Me.chkTextRabatt.Size = New System.Drawing.Size(92, 17)
        Me.chkTextRabatt.TabIndex = 212
        Me.chkTextRabatt.Text = "Text Rabatt"
        Me.chkTextRabatt.UseVisualStyleBackColor = True
        '
        'chkLieferantennummer
        '
        Me.chkLieferantennummer.AutoSize = True
        Me.chkLieferantennummer.Location = New System.Drawing.Point(15, 116)
        Me.chkLieferantennummer.Name = "chkLieferantennummer"
        Me.chkLieferantennummer.Size = New System.Drawing.Size(138, 17)
        Me.chkLieferantennummer.TabIndex = 218
        Me.chkLieferantennummer.Text = "Lieferantennummer"
        Me.chkLieferantennummer.UseVisualStyleBackColor = True
        '
        'chkerledigt
        '
        Me.chkerledigt.AutoSize = True
        Me.chkerledigt.Location = New System.Drawing.Point(17, 675)
        Me.chkerledigt.Name = "chkerledigt"
        Me.chkerledigt.Size = New System.Drawing.Size(69, 17)
        Me.chkerledigt.TabIndex = 141
        Me.chkerledigt.Text = "erledigt"
        Me.chkerledigt.UseVisualStyleBackColor = True
        '
        'DGVPositionen
        '
        Me.DGVPositionen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVPositionen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVPositionen.Location = New System.Drawing.Point(500, 537)
        Me.DGVPositionen.Name = "DGVPositionen"
        Me.DGVPositionen.Size = New System.Drawing.Size(490, 167)
        Me.DGVPositionen.TabIndex = 93
        '
        'BoxPos
        '
        Me.BoxPos.Controls.Add(Me.radioMWSTreduziert3)
        Me.BoxPos.Controls.Add(Me.txtPosArtikelnummerHElp)
        Me.BoxPos.Controls.Add(Me.txtPosArtikelnummer)
        Me.BoxPos.Controls.Add(Me.lblPosArtikelnummer)
        Me.BoxPos.Controls.Add(Me.txtPosMenge)
        Me.BoxPos.Controls.Add(Me.txtArtikelgruppeID)
        Me.BoxPos.Controls.Add(Me.lblPosArtikelGruppe)
        Me.BoxPos.Controls.Add(Me.txtArtikelgruppe)
        Me.BoxPos.Controls.Add(Me.txtPosArtikel)
        Me.BoxPos.Controls.Add(Me.radioMWS0)
        Me.BoxPos.Controls.Add(Me.txtMwstPosSumme)
        Me.BoxPos.Controls.Add(Me.radioMWSTreduziert)
        Me.BoxPos.Controls.Add(Me.radioMWSTNormal)
        Me.BoxPos.Controls.Add(Me.txtPosGesamtpreis)
        Me.BoxPos.Controls.Add(Me.lblPosGesamtpreis)
        Me.BoxPos.Controls.Add(Me.txtPosEinzelpreis)
        Me.BoxPos.Controls.Add(Me.lblPosEinzelpreis)
        Me.BoxPos.Controls.Add(Me.lblPosMenge)
        Me.BoxPos.Controls.Add(Me.txtPos)
        Me.BoxPos.Controls.Add(Me.lblPos)
        Me.BoxPos.Controls.Add(Me.lblPosArtikel)
        Me.BoxPos.Controls.Add(Me.lblMWSTPOS)
        Me.BoxPos.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxPos.Location = New System.Drawing.Point(500, 316)
        Me.BoxPos.Name = "BoxPos"
        Me.BoxPos.Size = New System.Drawing.Size(490, 204)
        Me.BoxPos.TabIndex = 94
        Me.BoxPos.TabStop = False
        Me.BoxPos.Text = "Auftragspositionen"
        '
        'radioMWSTreduziert3
        '
        Me.radioMWSTreduziert3.AutoSize = True
        Me.radioMWSTreduziert3.Location = New System.Drawing.Point(297, 154)
        Me.radioMWSTreduziert3.Name = "radioMWSTreduziert3"
        Me.radioMWSTreduziert3.Size = New System.Drawing.Size(123, 17)
        Me.radioMWSTreduziert3.TabIndex = 148
        Me.radioMWSTreduziert3.TabStop = True
        Me.radioMWSTreduziert3.Text = "MWSTreduziert"
        Me.radioMWSTreduziert3.UseVisualStyleBackColor = True
        '
        'txtPosArtikelnummerHElp
        '
        Me.txtPosArtikelnummerHElp.Enabled = False
        Me.txtPosArtikelnummerHElp.Location = New System.Drawing.Point(186, 102)
        Me.txtPosArtikelnummerHElp.MaxLength = 40
        Me.txtPosArtikelnummerHElp.Name = "txtPosArtikelnummerHElp"
        Me.txtPosArtikelnummerHElp.Size = New System.Drawing.Size(93, 21)
        Me.txtPosArtikelnummerHElp.TabIndex = 147
        '
        'txtPosArtikelnummer
        '
        Me.txtPosArtikelnummer.Enabled = False
        Me.txtPosArtikelnummer.Location = New System.Drawing.Point(322, 33)
        Me.txtPosArtikelnummer.MaxLength = 40
        Me.txtPosArtikelnummer.Name = "txtPosArtikelnummer"
        Me.txtPosArtikelnummer.Size = New System.Drawing.Size(0, 21)
        Me.txtPosArtikelnummer.TabIndex = 146
        '
        'lblPosArtikelnummer
        '
        Me.lblPosArtikelnummer.AutoSize = True
        Me.lblPosArtikelnummer.Location = New System.Drawing.Point(11, 109)
        Me.lblPosArtikelnummer.Name = "lblPosArtikelnummer"
        Me.lblPosArtikelnummer.Size = New System.Drawing.Size(51, 13)
        Me.lblPosArtikelnummer.TabIndex = 145
        Me.lblPosArtikelnummer.Text = "Artikel"
        '
        'txtPosMenge
        '
        Me.txtPosMenge.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosMenge.Location = New System.Drawing.Point(186, 35)
        Me.txtPosMenge.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtPosMenge.Name = "txtPosMenge"
        Me.txtPosMenge.Size = New System.Drawing.Size(68, 22)
        Me.txtPosMenge.TabIndex = 18
        Me.txtPosMenge.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblPosArtikelGruppe
        '
        Me.lblPosArtikelGruppe.AutoSize = True
        Me.lblPosArtikelGruppe.Location = New System.Drawing.Point(11, 65)
        Me.lblPosArtikelGruppe.Name = "lblPosArtikelGruppe"
        Me.lblPosArtikelGruppe.Size = New System.Drawing.Size(97, 13)
        Me.lblPosArtikelGruppe.TabIndex = 143
        Me.lblPosArtikelGruppe.Text = "Artikelgruppe"
        '
        'txtArtikelgruppe
        '
        Me.txtArtikelgruppe.FormattingEnabled = True
        Me.txtArtikelgruppe.Location = New System.Drawing.Point(186, 58)
        Me.txtArtikelgruppe.Name = "txtArtikelgruppe"
        Me.txtArtikelgruppe.Size = New System.Drawing.Size(285, 21)
        Me.txtArtikelgruppe.TabIndex = 19
        '
        'txtPosArtikel
        '
        Me.txtPosArtikel.FormattingEnabled = True
        Me.txtPosArtikel.Location = New System.Drawing.Point(186, 80)
        Me.txtPosArtikel.Name = "txtPosArtikel"
        Me.txtPosArtikel.Size = New System.Drawing.Size(285, 21)
        Me.txtPosArtikel.TabIndex = 20
        '
        'radioMWS0
        '
        Me.radioMWS0.AutoSize = True
        Me.radioMWS0.Location = New System.Drawing.Point(297, 178)
        Me.radioMWS0.Name = "radioMWS0"
        Me.radioMWS0.Size = New System.Drawing.Size(93, 17)
        Me.radioMWS0.TabIndex = 140
        Me.radioMWS0.TabStop = True
        Me.radioMWS0.Text = "MWST 0 %"
        Me.radioMWS0.UseVisualStyleBackColor = True
        '
        'txtMwstPosSumme
        '
        Me.txtMwstPosSumme.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMwstPosSumme.Location = New System.Drawing.Point(186, 170)
        Me.txtMwstPosSumme.MaxLength = 100
        Me.txtMwstPosSumme.Name = "txtMwstPosSumme"
        Me.txtMwstPosSumme.Size = New System.Drawing.Size(93, 22)
        Me.txtMwstPosSumme.TabIndex = 24
        Me.txtMwstPosSumme.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'radioMWSTreduziert
        '
        Me.radioMWSTreduziert.AutoSize = True
        Me.radioMWSTreduziert.Location = New System.Drawing.Point(297, 130)
        Me.radioMWSTreduziert.Name = "radioMWSTreduziert"
        Me.radioMWSTreduziert.Size = New System.Drawing.Size(123, 17)
        Me.radioMWSTreduziert.TabIndex = 137
        Me.radioMWSTreduziert.TabStop = True
        Me.radioMWSTreduziert.Text = "MWSTreduziert"
        Me.radioMWSTreduziert.UseVisualStyleBackColor = True
        '
        'radioMWSTNormal
        '
        Me.radioMWSTNormal.AutoSize = True
        Me.radioMWSTNormal.Location = New System.Drawing.Point(297, 106)
        Me.radioMWSTNormal.Name = "radioMWSTNormal"
        Me.radioMWSTNormal.Size = New System.Drawing.Size(110, 17)
        Me.radioMWSTNormal.TabIndex = 136
        Me.radioMWSTNormal.TabStop = True
        Me.radioMWSTNormal.Text = "MWSTNormal"
        Me.radioMWSTNormal.UseVisualStyleBackColor = True
        '
        'txtPosGesamtpreis
        '
        Me.txtPosGesamtpreis.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosGesamtpreis.Location = New System.Drawing.Point(186, 147)
        Me.txtPosGesamtpreis.MaxLength = 35
        Me.txtPosGesamtpreis.Name = "txtPosGesamtpreis"
        Me.txtPosGesamtpreis.Size = New System.Drawing.Size(93, 22)
        Me.txtPosGesamtpreis.TabIndex = 23
        Me.txtPosGesamtpreis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPosGesamtpreis
        '
        Me.lblPosGesamtpreis.AutoSize = True
        Me.lblPosGesamtpreis.Location = New System.Drawing.Point(11, 153)
        Me.lblPosGesamtpreis.Name = "lblPosGesamtpreis"
        Me.lblPosGesamtpreis.Size = New System.Drawing.Size(55, 13)
        Me.lblPosGesamtpreis.TabIndex = 130
        Me.lblPosGesamtpreis.Text = "Summe"
        '
        'txtPosEinzelpreis
        '
        Me.txtPosEinzelpreis.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosEinzelpreis.Location = New System.Drawing.Point(186, 124)
        Me.txtPosEinzelpreis.MaxLength = 35
        Me.txtPosEinzelpreis.Name = "txtPosEinzelpreis"
        Me.txtPosEinzelpreis.Size = New System.Drawing.Size(93, 22)
        Me.txtPosEinzelpreis.TabIndex = 22
        Me.txtPosEinzelpreis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPosEinzelpreis
        '
        Me.lblPosEinzelpreis.AutoSize = True
        Me.lblPosEinzelpreis.Location = New System.Drawing.Point(11, 131)
        Me.lblPosEinzelpreis.Name = "lblPosEinzelpreis"
        Me.lblPosEinzelpreis.Size = New System.Drawing.Size(79, 13)
        Me.lblPosEinzelpreis.TabIndex = 124
        Me.lblPosEinzelpreis.Text = "Einzelpreis"
        '
        'lblPosMenge
        '
        Me.lblPosMenge.AutoSize = True
        Me.lblPosMenge.Location = New System.Drawing.Point(11, 43)
        Me.lblPosMenge.Name = "lblPosMenge"
        Me.lblPosMenge.Size = New System.Drawing.Size(49, 13)
        Me.lblPosMenge.TabIndex = 122
        Me.lblPosMenge.Text = "Menge"
        '
        'txtPos
        '
        Me.txtPos.Enabled = False
        Me.txtPos.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPos.Location = New System.Drawing.Point(186, 12)
        Me.txtPos.MaxLength = 35
        Me.txtPos.Name = "txtPos"
        Me.txtPos.Size = New System.Drawing.Size(46, 22)
        Me.txtPos.TabIndex = 0
        Me.txtPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPos
        '
        Me.lblPos.AutoSize = True
        Me.lblPos.Location = New System.Drawing.Point(11, 21)
        Me.lblPos.Name = "lblPos"
        Me.lblPos.Size = New System.Drawing.Size(34, 13)
        Me.lblPos.TabIndex = 116
        Me.lblPos.Text = "Pos."
        '
        'lblPosArtikel
        '
        Me.lblPosArtikel.AutoSize = True
        Me.lblPosArtikel.Location = New System.Drawing.Point(11, 87)
        Me.lblPosArtikel.Name = "lblPosArtikel"
        Me.lblPosArtikel.Size = New System.Drawing.Size(51, 13)
        Me.lblPosArtikel.TabIndex = 114
        Me.lblPosArtikel.Text = "Artikel"
        '
        'lblMWSTPOS
        '
        Me.lblMWSTPOS.AutoSize = True
        Me.lblMWSTPOS.Location = New System.Drawing.Point(11, 175)
        Me.lblMWSTPOS.Name = "lblMWSTPOS"
        Me.lblMWSTPOS.Size = New System.Drawing.Size(45, 13)
        Me.lblMWSTPOS.TabIndex = 93
        Me.lblMWSTPOS.Text = "MWST"
        '
        'txtBildpfad
        '
        Me.txtBildpfad.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBildpfad.Location = New System.Drawing.Point(869, 243)
        Me.txtBildpfad.MaxLength = 100
        Me.txtBildpfad.Name = "txtBildpfad"
        Me.txtBildpfad.Size = New System.Drawing.Size(49, 22)
        Me.txtBildpfad.TabIndex = 135
        Me.txtBildpfad.Visible = False
        '
        'txtmwstposProzent
        '
        Me.txtmwstposProzent.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmwstposProzent.Location = New System.Drawing.Point(941, 250)
        Me.txtmwstposProzent.MaxLength = 100
        Me.txtmwstposProzent.Name = "txtmwstposProzent"
        Me.txtmwstposProzent.Size = New System.Drawing.Size(49, 22)
        Me.txtmwstposProzent.TabIndex = 138
        Me.txtmwstposProzent.Visible = False
        '
        'txtPosAuftragsnummer
        '
        Me.txtPosAuftragsnummer.Location = New System.Drawing.Point(-200, -200)
        Me.txtPosAuftragsnummer.Name = "txtPosAuftragsnummer"
        Me.txtPosAuftragsnummer.Size = New System.Drawing.Size(90, 21)
        Me.txtPosAuftragsnummer.TabIndex = 92
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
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
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(924, 239)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 66)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 195
        Me.PictureBox1.TabStop = False
        '
        'PrintPreviewDialog2
        '
        Me.PrintPreviewDialog2.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog2.Document = Me.PrintDocumentOrders
        Me.PrintPreviewDialog2.Enabled = True
        Me.PrintPreviewDialog2.Icon = CType(resources.GetObject("PrintPreviewDialog2.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog2.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog2.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(6, 60)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(990, 23)
        Me.TabControl1.TabIndex = 196
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(982, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "unerledigt"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(982, 0)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "erledigt"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(982, 0)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Alle"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(814, 243)
        Me.TextBox1.MaxLength = 100
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(32, 21)
        Me.TextBox1.TabIndex = 209
        Me.TextBox1.Text = "650"
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(814, 270)
        Me.TextBox2.MaxLength = 100
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(32, 21)
        Me.TextBox2.TabIndex = 210
        Me.TextBox2.Text = "100"
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(858, 243)
        Me.TextBox3.MaxLength = 100
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(32, 21)
        Me.TextBox3.TabIndex = 211
        Me.TextBox3.Text = "96"
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(858, 267)
        Me.TextBox4.MaxLength = 100
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(32, 21)
        Me.TextBox4.TabIndex = 212
        Me.TextBox4.Text = "96"
        Me.TextBox4.Visible = False
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeuP, Me.TSSaveP, Me.TSCancelP, Me.ToolStripSeparator5, Me.TSFirstP, Me.TSBackP, Me.TSNextP, Me.TSLastP, Me.TSArtikel, Me.ToolStripSeparator3})
        Me.TStrip1.Location = New System.Drawing.Point(500, 252)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(329, 52)
        Me.TStrip1.TabIndex = 213
        Me.TStrip1.Text = "TSCoolbarPos"
        '
        'TSNeuP
        '
        Me.TSNeuP.Image = CType(resources.GetObject("TSNeuP.Image"), System.Drawing.Image)
        Me.TSNeuP.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSNeuP.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSNeuP.Name = "TSNeuP"
        Me.TSNeuP.Size = New System.Drawing.Size(36, 49)
        Me.TSNeuP.Text = "Neu"
        Me.TSNeuP.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSNeuP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSNeuP.ToolTipText = "Neu"
        '
        'TSSaveP
        '
        Me.TSSaveP.Image = CType(resources.GetObject("TSSaveP.Image"), System.Drawing.Image)
        Me.TSSaveP.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSSaveP.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSSaveP.Name = "TSSaveP"
        Me.TSSaveP.Size = New System.Drawing.Size(36, 49)
        Me.TSSaveP.Text = "Save"
        Me.TSSaveP.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSSaveP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSCancelP
        '
        Me.TSCancelP.Image = CType(resources.GetObject("TSCancelP.Image"), System.Drawing.Image)
        Me.TSCancelP.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSCancelP.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSCancelP.Name = "TSCancelP"
        Me.TSCancelP.Size = New System.Drawing.Size(45, 49)
        Me.TSCancelP.Text = "Cancel"
        Me.TSCancelP.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSCancelP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
        '
        'TSFirstP
        '
        Me.TSFirstP.Image = CType(resources.GetObject("TSFirstP.Image"), System.Drawing.Image)
        Me.TSFirstP.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSFirstP.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSFirstP.Name = "TSFirstP"
        Me.TSFirstP.Size = New System.Drawing.Size(36, 49)
        Me.TSFirstP.Text = "First"
        Me.TSFirstP.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSFirstP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSFirstP.ToolTipText = "First"
        '
        'TSBackP
        '
        Me.TSBackP.Image = CType(resources.GetObject("TSBackP.Image"), System.Drawing.Image)
        Me.TSBackP.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSBackP.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBackP.Name = "TSBackP"
        Me.TSBackP.Size = New System.Drawing.Size(36, 49)
        Me.TSBackP.Text = "Back"
        Me.TSBackP.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSBackP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSBackP.ToolTipText = "Back"
        '
        'TSNextP
        '
        Me.TSNextP.Image = CType(resources.GetObject("TSNextP.Image"), System.Drawing.Image)
        Me.TSNextP.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSNextP.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSNextP.Name = "TSNextP"
        Me.TSNextP.Size = New System.Drawing.Size(36, 49)
        Me.TSNextP.Text = "Next"
        Me.TSNextP.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSNextP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSLastP
        '
        Me.TSLastP.Image = CType(resources.GetObject("TSLastP.Image"), System.Drawing.Image)
        Me.TSLastP.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSLastP.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSLastP.Name = "TSLastP"
        Me.TSLastP.Size = New System.Drawing.Size(36, 49)
        Me.TSLastP.Text = "Last"
        Me.TSLastP.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSLastP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSArtikel
        '
        Me.TSArtikel.Image = CType(resources.GetObject("TSArtikel.Image"), System.Drawing.Image)
        Me.TSArtikel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSArtikel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSArtikel.Name = "TSArtikel"
        Me.TSArtikel.Size = New System.Drawing.Size(44, 49)
        Me.TSArtikel.Text = "Artikel"
        Me.TSArtikel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSArtikel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = True
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator1, Me.TSPrint, Me.TSPrintWord, Me.TSDown, Me.TSUp, Me.ToolStripSeparator6, Me.TSTexte, Me.TSLogo, Me.TSOptions, Me.ToolStripSeparator2, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator4, Me.TSEinstellung, Me.TSHelp, Me.ToolStripSeparator7, Me.TSExit, Me.ToolStripSeparator8})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.ToolStrip1.TabIndex = 218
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
        'TSPrintWord
        '
        Me.TSPrintWord.Image = CType(resources.GetObject("TSPrintWord.Image"), System.Drawing.Image)
        Me.TSPrintWord.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSPrintWord.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSPrintWord.Name = "TSPrintWord"
        Me.TSPrintWord.Size = New System.Drawing.Size(45, 49)
        Me.TSPrintWord.Text = "Print"
        Me.TSPrintWord.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSPrintWord.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSDown
        '
        Me.TSDown.Image = CType(resources.GetObject("TSDown.Image"), System.Drawing.Image)
        Me.TSDown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDown.Name = "TSDown"
        Me.TSDown.Size = New System.Drawing.Size(42, 49)
        Me.TSDown.Text = "Down"
        Me.TSDown.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSUp
        '
        Me.TSUp.Image = CType(resources.GetObject("TSUp.Image"), System.Drawing.Image)
        Me.TSUp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSUp.Name = "TSUp"
        Me.TSUp.Size = New System.Drawing.Size(36, 49)
        Me.TSUp.Text = "Up"
        Me.TSUp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
        '
        'TSTexte
        '
        Me.TSTexte.Image = CType(resources.GetObject("TSTexte.Image"), System.Drawing.Image)
        Me.TSTexte.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSTexte.Name = "TSTexte"
        Me.TSTexte.Size = New System.Drawing.Size(36, 49)
        Me.TSTexte.Text = "Text"
        Me.TSTexte.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSLogo
        '
        Me.TSLogo.Image = CType(resources.GetObject("TSLogo.Image"), System.Drawing.Image)
        Me.TSLogo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSLogo.Name = "TSLogo"
        Me.TSLogo.Size = New System.Drawing.Size(37, 49)
        Me.TSLogo.Text = "Logo"
        Me.TSLogo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSOptions
        '
        Me.TSOptions.Image = CType(resources.GetObject("TSOptions.Image"), System.Drawing.Image)
        Me.TSOptions.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSOptions.Name = "TSOptions"
        Me.TSOptions.Size = New System.Drawing.Size(48, 49)
        Me.TSOptions.Text = "Option"
        Me.TSOptions.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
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
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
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
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 52)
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
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 52)
        '
        'frmAuftrag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.BoxDruck)
        Me.Controls.Add(Me.DGVAuftrag)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.txtmwstposProzent)
        Me.Controls.Add(Me.BoxPos)
        Me.Controls.Add(Me.DGVPositionen)
        Me.Controls.Add(Me.BoxAuftrag)
        Me.Controls.Add(Me.txtBildpfad)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.chkerledigt)
        Me.Controls.Add(Me.txtPosAuftragsnummer)
        Me.Controls.Add(Me.TStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmAuftrag"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAuftrag"
        CType(Me.DGVAuftrag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxAuftrag.ResumeLayout(False)
        Me.BoxAuftrag.PerformLayout()
        Me.boxBuchung.ResumeLayout(False)
        Me.boxBuchung.PerformLayout()
        Me.boxGedruckt.ResumeLayout(False)
        Me.boxGedruckt.PerformLayout()
        Me.BoxDruck.ResumeLayout(False)
        Me.BoxDruck.PerformLayout()
        Me.boxKontoangaben.ResumeLayout(False)
        Me.boxKontoangaben.PerformLayout()
        CType(Me.DGVPositionen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxPos.ResumeLayout(False)
        Me.BoxPos.PerformLayout()
        CType(Me.txtPosMenge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSAuftrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSAuftragsPosititionen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceTexte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.BSArtikel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSArtikelgruppe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSKonten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSEinstellung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
