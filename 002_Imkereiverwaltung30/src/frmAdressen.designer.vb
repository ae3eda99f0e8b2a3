Partial Class frmAdressen
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdressen))
        Me.DGVAdressen = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkInspektor = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblKurzbez = New System.Windows.Forms.Label()
        Me.txtKurzbez = New System.Windows.Forms.TextBox()
        Me.chkLandesverband = New System.Windows.Forms.CheckBox()
        Me.lblVITNr = New System.Windows.Forms.Label()
        Me.txtVeterinärVIT = New System.Windows.Forms.TextBox()
        Me.chkVeterinär = New System.Windows.Forms.CheckBox()
        Me.chkAndere = New System.Windows.Forms.CheckBox()
        Me.chkprivat = New System.Windows.Forms.CheckBox()
        Me.chkLieferant = New System.Windows.Forms.CheckBox()
        Me.chkKunde = New System.Windows.Forms.CheckBox()
        Me.chkZüchter = New System.Windows.Forms.CheckBox()
        Me.GroupZüchter = New System.Windows.Forms.GroupBox()
        Me.txtZuechterKurz = New System.Windows.Forms.TextBox()
        Me.lblZuechterKurz = New System.Windows.Forms.Label()
        Me.txtLandesverbandNr = New System.Windows.Forms.TextBox()
        Me.lblLandesverbandNr = New System.Windows.Forms.Label()
        Me.lblLandesverband = New System.Windows.Forms.Label()
        Me.txtLandesverband = New System.Windows.Forms.TextBox()
        Me.lblZüchterNr = New System.Windows.Forms.Label()
        Me.txtZuechterNr = New System.Windows.Forms.TextBox()
        Me.BoxContact = New System.Windows.Forms.GroupBox()
        Me.txtErstkontakt = New System.Windows.Forms.TextBox()
        Me.lblErstkontakt = New System.Windows.Forms.Label()
        Me.txtGeburtsdatum = New System.Windows.Forms.TextBox()
        Me.lblGeburtsdatum = New System.Windows.Forms.Label()
        Me.txtBemerkung = New System.Windows.Forms.TextBox()
        Me.lblBemerkung = New System.Windows.Forms.Label()
        Me.txtUID = New System.Windows.Forms.TextBox()
        Me.lblUID = New System.Windows.Forms.Label()
        Me.txtInternet = New System.Windows.Forms.TextBox()
        Me.lblInternet = New System.Windows.Forms.Label()
        Me.txtEMail = New System.Windows.Forms.TextBox()
        Me.lblEMail = New System.Windows.Forms.Label()
        Me.txtTelefonMobil = New System.Windows.Forms.TextBox()
        Me.lblTelefonMobil = New System.Windows.Forms.Label()
        Me.txtTelefax = New System.Windows.Forms.TextBox()
        Me.lblTelefax = New System.Windows.Forms.Label()
        Me.txtTelefon = New System.Windows.Forms.TextBox()
        Me.lblTelefon = New System.Windows.Forms.Label()
        Me.BoxAdress = New System.Windows.Forms.GroupBox()
        Me.txtLiefernr = New System.Windows.Forms.TextBox()
        Me.txtKundenNr = New System.Windows.Forms.TextBox()
        Me.lblLiefernr = New System.Windows.Forms.Label()
        Me.lblKundennr = New System.Windows.Forms.Label()
        Me.txtDatum = New System.Windows.Forms.TextBox()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.txtOrt = New System.Windows.Forms.TextBox()
        Me.lblOrt = New System.Windows.Forms.Label()
        Me.txtPlz = New System.Windows.Forms.TextBox()
        Me.lblPlz = New System.Windows.Forms.Label()
        Me.txtLand = New System.Windows.Forms.TextBox()
        Me.lblLand = New System.Windows.Forms.Label()
        Me.txtStrasse = New System.Windows.Forms.TextBox()
        Me.lblStrasse = New System.Windows.Forms.Label()
        Me.txtZusatz = New System.Windows.Forms.TextBox()
        Me.lblZusatz = New System.Windows.Forms.Label()
        Me.txtName2 = New System.Windows.Forms.TextBox()
        Me.lblName2 = New System.Windows.Forms.Label()
        Me.txtName1 = New System.Windows.Forms.TextBox()
        Me.lblName1 = New System.Windows.Forms.Label()
        Me.txtVorname = New System.Windows.Forms.TextBox()
        Me.lblVorname = New System.Windows.Forms.Label()
        Me.txtTitel = New System.Windows.Forms.TextBox()
        Me.lblTitel = New System.Windows.Forms.Label()
        Me.txtAnrede = New System.Windows.Forms.TextBox()
        Me.lblAnrede = New System.Windows.Forms.Label()
        Me.BoxAccount = New System.Windows.Forms.GroupBox()
        Me.txtBIC = New System.Windows.Forms.TextBox()
        Me.lblBIC = New System.Windows.Forms.Label()
        Me.txtIBAN = New System.Windows.Forms.TextBox()
        Me.lblIBAN = New System.Windows.Forms.Label()
        Me.txtKontoinhaber = New System.Windows.Forms.TextBox()
        Me.lblKontoinhaber = New System.Windows.Forms.Label()
        Me.txtKontoNr = New System.Windows.Forms.TextBox()
        Me.lblKontoNr = New System.Windows.Forms.Label()
        Me.txtBlz = New System.Windows.Forms.TextBox()
        Me.lblBlz = New System.Windows.Forms.Label()
        Me.txtBank = New System.Windows.Forms.TextBox()
        Me.lblBank = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.BindingSourceAdressen = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSListen = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TSDown = New System.Windows.Forms.ToolStripButton()
        Me.TSUp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExcel = New System.Windows.Forms.ToolStripButton()
        Me.TSPrint = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSFirst = New System.Windows.Forms.ToolStripButton()
        Me.TSBack = New System.Windows.Forms.ToolStripButton()
        Me.TSNext = New System.Windows.Forms.ToolStripButton()
        Me.TSLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSEinstellung = New System.Windows.Forms.ToolStripButton()
        Me.TSInternet = New System.Windows.Forms.ToolStripButton()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        CType(Me.DGVAdressen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupZüchter.SuspendLayout()
        Me.BoxContact.SuspendLayout()
        Me.BoxAdress.SuspendLayout()
        Me.BoxAccount.SuspendLayout()
        CType(Me.BindingSourceAdressen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGVAdressen
        '
        Me.DGVAdressen.AllowUserToAddRows = False
        Me.DGVAdressen.AllowUserToDeleteRows = False
        Me.DGVAdressen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVAdressen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVAdressen.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVAdressen.Location = New System.Drawing.Point(1, 65)
        Me.DGVAdressen.Name = "DGVAdressen"
        Me.DGVAdressen.ReadOnly = True
        Me.DGVAdressen.RowTemplate.Height = 30
        Me.DGVAdressen.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVAdressen.Size = New System.Drawing.Size(1001, 241)
        Me.DGVAdressen.TabIndex = 32
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.chkInspektor)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.lblKurzbez)
        Me.GroupBox1.Controls.Add(Me.txtKurzbez)
        Me.GroupBox1.Controls.Add(Me.chkLandesverband)
        Me.GroupBox1.Controls.Add(Me.lblVITNr)
        Me.GroupBox1.Controls.Add(Me.txtVeterinärVIT)
        Me.GroupBox1.Controls.Add(Me.chkVeterinär)
        Me.GroupBox1.Controls.Add(Me.chkAndere)
        Me.GroupBox1.Controls.Add(Me.chkprivat)
        Me.GroupBox1.Controls.Add(Me.chkLieferant)
        Me.GroupBox1.Controls.Add(Me.chkKunde)
        Me.GroupBox1.Controls.Add(Me.chkZüchter)
        Me.GroupBox1.Controls.Add(Me.GroupZüchter)
        Me.GroupBox1.Controls.Add(Me.BoxContact)
        Me.GroupBox1.Controls.Add(Me.BoxAdress)
        Me.GroupBox1.Controls.Add(Me.BoxAccount)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 313)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1001, 396)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        '
        'chkInspektor
        '
        Me.chkInspektor.AutoSize = True
        Me.chkInspektor.Location = New System.Drawing.Point(348, 375)
        Me.chkInspektor.Name = "chkInspektor"
        Me.chkInspektor.Size = New System.Drawing.Size(81, 17)
        Me.chkInspektor.TabIndex = 149
        Me.chkInspektor.Text = "Inspektor"
        Me.chkInspektor.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(639, 354)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(37, 36)
        Me.Button1.TabIndex = 148
        Me.Button1.Text = "LV"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'lblKurzbez
        '
        Me.lblKurzbez.AutoSize = True
        Me.lblKurzbez.Location = New System.Drawing.Point(502, 376)
        Me.lblKurzbez.Name = "lblKurzbez"
        Me.lblKurzbez.Size = New System.Drawing.Size(33, 13)
        Me.lblKurzbez.TabIndex = 147
        Me.lblKurzbez.Text = "Kurz"
        Me.lblKurzbez.Visible = False
        '
        'txtKurzbez
        '
        Me.txtKurzbez.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKurzbez.Location = New System.Drawing.Point(541, 371)
        Me.txtKurzbez.MaxLength = 12
        Me.txtKurzbez.Name = "txtKurzbez"
        Me.txtKurzbez.Size = New System.Drawing.Size(85, 21)
        Me.txtKurzbez.TabIndex = 34
        Me.txtKurzbez.Visible = False
        '
        'chkLandesverband
        '
        Me.chkLandesverband.AutoSize = True
        Me.chkLandesverband.Location = New System.Drawing.Point(483, 356)
        Me.chkLandesverband.Name = "chkLandesverband"
        Me.chkLandesverband.Size = New System.Drawing.Size(113, 17)
        Me.chkLandesverband.TabIndex = 142
        Me.chkLandesverband.Text = "Landesverband"
        Me.chkLandesverband.UseVisualStyleBackColor = True
        '
        'lblVITNr
        '
        Me.lblVITNr.AutoSize = True
        Me.lblVITNr.Location = New System.Drawing.Point(708, 376)
        Me.lblVITNr.Name = "lblVITNr"
        Me.lblVITNr.Size = New System.Drawing.Size(45, 13)
        Me.lblVITNr.TabIndex = 141
        Me.lblVITNr.Text = "VIT-Nr"
        '
        'txtVeterinärVIT
        '
        Me.txtVeterinärVIT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVeterinärVIT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVeterinärVIT.Location = New System.Drawing.Point(830, 371)
        Me.txtVeterinärVIT.MaxLength = 25
        Me.txtVeterinärVIT.Name = "txtVeterinärVIT"
        Me.txtVeterinärVIT.Size = New System.Drawing.Size(142, 21)
        Me.txtVeterinärVIT.TabIndex = 33
        Me.txtVeterinärVIT.Visible = False
        '
        'chkVeterinär
        '
        Me.chkVeterinär.AutoSize = True
        Me.chkVeterinär.Location = New System.Drawing.Point(688, 356)
        Me.chkVeterinär.Name = "chkVeterinär"
        Me.chkVeterinär.Size = New System.Drawing.Size(79, 17)
        Me.chkVeterinär.TabIndex = 67
        Me.chkVeterinär.Text = "Veterinär"
        Me.chkVeterinär.UseVisualStyleBackColor = True
        '
        'chkAndere
        '
        Me.chkAndere.AutoSize = True
        Me.chkAndere.Location = New System.Drawing.Point(5, 356)
        Me.chkAndere.Name = "chkAndere"
        Me.chkAndere.Size = New System.Drawing.Size(67, 17)
        Me.chkAndere.TabIndex = 66
        Me.chkAndere.Text = "Andere"
        Me.chkAndere.UseVisualStyleBackColor = True
        '
        'chkprivat
        '
        Me.chkprivat.AutoSize = True
        Me.chkprivat.Location = New System.Drawing.Point(5, 373)
        Me.chkprivat.Name = "chkprivat"
        Me.chkprivat.Size = New System.Drawing.Size(59, 17)
        Me.chkprivat.TabIndex = 65
        Me.chkprivat.Text = "Privat"
        Me.chkprivat.UseVisualStyleBackColor = True
        '
        'chkLieferant
        '
        Me.chkLieferant.AutoSize = True
        Me.chkLieferant.Location = New System.Drawing.Point(157, 373)
        Me.chkLieferant.Name = "chkLieferant"
        Me.chkLieferant.Size = New System.Drawing.Size(76, 17)
        Me.chkLieferant.TabIndex = 64
        Me.chkLieferant.Text = "Lieferant"
        Me.chkLieferant.UseVisualStyleBackColor = True
        '
        'chkKunde
        '
        Me.chkKunde.AutoSize = True
        Me.chkKunde.Location = New System.Drawing.Point(157, 356)
        Me.chkKunde.Name = "chkKunde"
        Me.chkKunde.Size = New System.Drawing.Size(62, 17)
        Me.chkKunde.TabIndex = 63
        Me.chkKunde.Text = "Kunde"
        Me.chkKunde.UseVisualStyleBackColor = True
        '
        'chkZüchter
        '
        Me.chkZüchter.AutoSize = True
        Me.chkZüchter.Location = New System.Drawing.Point(348, 356)
        Me.chkZüchter.Name = "chkZüchter"
        Me.chkZüchter.Size = New System.Drawing.Size(70, 17)
        Me.chkZüchter.TabIndex = 29
        Me.chkZüchter.Text = "Züchter"
        Me.chkZüchter.UseVisualStyleBackColor = True
        '
        'GroupZüchter
        '
        Me.GroupZüchter.Controls.Add(Me.txtZuechterKurz)
        Me.GroupZüchter.Controls.Add(Me.lblZuechterKurz)
        Me.GroupZüchter.Controls.Add(Me.txtLandesverbandNr)
        Me.GroupZüchter.Controls.Add(Me.lblLandesverbandNr)
        Me.GroupZüchter.Controls.Add(Me.lblLandesverband)
        Me.GroupZüchter.Controls.Add(Me.txtLandesverband)
        Me.GroupZüchter.Controls.Add(Me.lblZüchterNr)
        Me.GroupZüchter.Controls.Add(Me.txtZuechterNr)
        Me.GroupZüchter.Location = New System.Drawing.Point(683, 216)
        Me.GroupZüchter.Name = "GroupZüchter"
        Me.GroupZüchter.Size = New System.Drawing.Size(307, 134)
        Me.GroupZüchter.TabIndex = 62
        Me.GroupZüchter.TabStop = False
        Me.GroupZüchter.Text = "Züchter-Daten"
        '
        'txtZuechterKurz
        '
        Me.txtZuechterKurz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZuechterKurz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechterKurz.Location = New System.Drawing.Point(142, 47)
        Me.txtZuechterKurz.MaxLength = 2
        Me.txtZuechterKurz.Name = "txtZuechterKurz"
        Me.txtZuechterKurz.Size = New System.Drawing.Size(31, 21)
        Me.txtZuechterKurz.TabIndex = 30
        Me.txtZuechterKurz.Visible = False
        '
        'lblZuechterKurz
        '
        Me.lblZuechterKurz.AutoSize = True
        Me.lblZuechterKurz.Location = New System.Drawing.Point(6, 55)
        Me.lblZuechterKurz.Name = "lblZuechterKurz"
        Me.lblZuechterKurz.Size = New System.Drawing.Size(20, 13)
        Me.lblZuechterKurz.TabIndex = 140
        Me.lblZuechterKurz.Text = "Nr"
        Me.lblZuechterKurz.Visible = False
        '
        'txtLandesverbandNr
        '
        Me.txtLandesverbandNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLandesverbandNr.Location = New System.Drawing.Point(142, 101)
        Me.txtLandesverbandNr.MaxLength = 25
        Me.txtLandesverbandNr.Name = "txtLandesverbandNr"
        Me.txtLandesverbandNr.Size = New System.Drawing.Size(31, 21)
        Me.txtLandesverbandNr.TabIndex = 32
        Me.txtLandesverbandNr.Visible = False
        '
        'lblLandesverbandNr
        '
        Me.lblLandesverbandNr.AutoSize = True
        Me.lblLandesverbandNr.Location = New System.Drawing.Point(6, 109)
        Me.lblLandesverbandNr.Name = "lblLandesverbandNr"
        Me.lblLandesverbandNr.Size = New System.Drawing.Size(20, 13)
        Me.lblLandesverbandNr.TabIndex = 138
        Me.lblLandesverbandNr.Text = "Nr"
        Me.lblLandesverbandNr.Visible = False
        '
        'lblLandesverband
        '
        Me.lblLandesverband.AutoSize = True
        Me.lblLandesverband.Location = New System.Drawing.Point(6, 82)
        Me.lblLandesverband.Name = "lblLandesverband"
        Me.lblLandesverband.Size = New System.Drawing.Size(20, 13)
        Me.lblLandesverband.TabIndex = 137
        Me.lblLandesverband.Text = "Nr"
        Me.lblLandesverband.Visible = False
        '
        'txtLandesverband
        '
        Me.txtLandesverband.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLandesverband.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLandesverband.Location = New System.Drawing.Point(142, 74)
        Me.txtLandesverband.MaxLength = 25
        Me.txtLandesverband.Name = "txtLandesverband"
        Me.txtLandesverband.Size = New System.Drawing.Size(159, 21)
        Me.txtLandesverband.TabIndex = 31
        Me.txtLandesverband.Visible = False
        '
        'lblZüchterNr
        '
        Me.lblZüchterNr.AutoSize = True
        Me.lblZüchterNr.Location = New System.Drawing.Point(6, 28)
        Me.lblZüchterNr.Name = "lblZüchterNr"
        Me.lblZüchterNr.Size = New System.Drawing.Size(20, 13)
        Me.lblZüchterNr.TabIndex = 135
        Me.lblZüchterNr.Text = "Nr"
        Me.lblZüchterNr.Visible = False
        '
        'txtZuechterNr
        '
        Me.txtZuechterNr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZuechterNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechterNr.Location = New System.Drawing.Point(142, 20)
        Me.txtZuechterNr.MaxLength = 3
        Me.txtZuechterNr.Name = "txtZuechterNr"
        Me.txtZuechterNr.Size = New System.Drawing.Size(31, 21)
        Me.txtZuechterNr.TabIndex = 29
        Me.txtZuechterNr.Visible = False
        '
        'BoxContact
        '
        Me.BoxContact.Controls.Add(Me.txtErstkontakt)
        Me.BoxContact.Controls.Add(Me.lblErstkontakt)
        Me.BoxContact.Controls.Add(Me.txtGeburtsdatum)
        Me.BoxContact.Controls.Add(Me.lblGeburtsdatum)
        Me.BoxContact.Controls.Add(Me.txtBemerkung)
        Me.BoxContact.Controls.Add(Me.lblBemerkung)
        Me.BoxContact.Controls.Add(Me.txtUID)
        Me.BoxContact.Controls.Add(Me.lblUID)
        Me.BoxContact.Controls.Add(Me.txtInternet)
        Me.BoxContact.Controls.Add(Me.lblInternet)
        Me.BoxContact.Controls.Add(Me.txtEMail)
        Me.BoxContact.Controls.Add(Me.lblEMail)
        Me.BoxContact.Controls.Add(Me.txtTelefonMobil)
        Me.BoxContact.Controls.Add(Me.lblTelefonMobil)
        Me.BoxContact.Controls.Add(Me.txtTelefax)
        Me.BoxContact.Controls.Add(Me.lblTelefax)
        Me.BoxContact.Controls.Add(Me.txtTelefon)
        Me.BoxContact.Controls.Add(Me.lblTelefon)
        Me.BoxContact.Location = New System.Drawing.Point(348, 10)
        Me.BoxContact.Name = "BoxContact"
        Me.BoxContact.Size = New System.Drawing.Size(329, 340)
        Me.BoxContact.TabIndex = 60
        Me.BoxContact.TabStop = False
        Me.BoxContact.Text = "Contact"
        '
        'txtErstkontakt
        '
        Me.txtErstkontakt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErstkontakt.Location = New System.Drawing.Point(135, 158)
        Me.txtErstkontakt.MaxLength = 10
        Me.txtErstkontakt.Name = "txtErstkontakt"
        Me.txtErstkontakt.Size = New System.Drawing.Size(100, 21)
        Me.txtErstkontakt.TabIndex = 20
        '
        'lblErstkontakt
        '
        Me.lblErstkontakt.AutoSize = True
        Me.lblErstkontakt.Location = New System.Drawing.Point(10, 166)
        Me.lblErstkontakt.Name = "lblErstkontakt"
        Me.lblErstkontakt.Size = New System.Drawing.Size(72, 13)
        Me.lblErstkontakt.TabIndex = 74
        Me.lblErstkontakt.Text = "Erstkontakt"
        '
        'txtGeburtsdatum
        '
        Me.txtGeburtsdatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGeburtsdatum.Location = New System.Drawing.Point(135, 181)
        Me.txtGeburtsdatum.MaxLength = 10
        Me.txtGeburtsdatum.Name = "txtGeburtsdatum"
        Me.txtGeburtsdatum.Size = New System.Drawing.Size(100, 21)
        Me.txtGeburtsdatum.TabIndex = 21
        '
        'lblGeburtsdatum
        '
        Me.lblGeburtsdatum.AutoSize = True
        Me.lblGeburtsdatum.Location = New System.Drawing.Point(10, 189)
        Me.lblGeburtsdatum.Name = "lblGeburtsdatum"
        Me.lblGeburtsdatum.Size = New System.Drawing.Size(88, 13)
        Me.lblGeburtsdatum.TabIndex = 72
        Me.lblGeburtsdatum.Text = "Geburtsdatum"
        '
        'txtBemerkung
        '
        Me.txtBemerkung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBemerkung.Location = New System.Drawing.Point(135, 206)
        Me.txtBemerkung.MaxLength = 35
        Me.txtBemerkung.Multiline = True
        Me.txtBemerkung.Name = "txtBemerkung"
        Me.txtBemerkung.Size = New System.Drawing.Size(185, 75)
        Me.txtBemerkung.TabIndex = 22
        '
        'lblBemerkung
        '
        Me.lblBemerkung.AutoSize = True
        Me.lblBemerkung.Location = New System.Drawing.Point(10, 207)
        Me.lblBemerkung.Name = "lblBemerkung"
        Me.lblBemerkung.Size = New System.Drawing.Size(73, 13)
        Me.lblBemerkung.TabIndex = 70
        Me.lblBemerkung.Text = "Bemerkung"
        '
        'txtUID
        '
        Me.txtUID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUID.Location = New System.Drawing.Point(135, 135)
        Me.txtUID.MaxLength = 35
        Me.txtUID.Name = "txtUID"
        Me.txtUID.Size = New System.Drawing.Size(185, 21)
        Me.txtUID.TabIndex = 19
        '
        'lblUID
        '
        Me.lblUID.AutoSize = True
        Me.lblUID.Location = New System.Drawing.Point(10, 144)
        Me.lblUID.Name = "lblUID"
        Me.lblUID.Size = New System.Drawing.Size(29, 13)
        Me.lblUID.TabIndex = 68
        Me.lblUID.Text = "UID"
        '
        'txtInternet
        '
        Me.txtInternet.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInternet.Location = New System.Drawing.Point(135, 112)
        Me.txtInternet.MaxLength = 35
        Me.txtInternet.Name = "txtInternet"
        Me.txtInternet.Size = New System.Drawing.Size(185, 21)
        Me.txtInternet.TabIndex = 18
        '
        'lblInternet
        '
        Me.lblInternet.AutoSize = True
        Me.lblInternet.Location = New System.Drawing.Point(10, 120)
        Me.lblInternet.Name = "lblInternet"
        Me.lblInternet.Size = New System.Drawing.Size(53, 13)
        Me.lblInternet.TabIndex = 66
        Me.lblInternet.Text = "Internet"
        '
        'txtEMail
        '
        Me.txtEMail.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEMail.Location = New System.Drawing.Point(135, 89)
        Me.txtEMail.MaxLength = 35
        Me.txtEMail.Name = "txtEMail"
        Me.txtEMail.Size = New System.Drawing.Size(185, 21)
        Me.txtEMail.TabIndex = 17
        '
        'lblEMail
        '
        Me.lblEMail.AutoSize = True
        Me.lblEMail.Location = New System.Drawing.Point(10, 97)
        Me.lblEMail.Name = "lblEMail"
        Me.lblEMail.Size = New System.Drawing.Size(36, 13)
        Me.lblEMail.TabIndex = 64
        Me.lblEMail.Text = "EMail"
        '
        'txtTelefonMobil
        '
        Me.txtTelefonMobil.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefonMobil.Location = New System.Drawing.Point(135, 66)
        Me.txtTelefonMobil.MaxLength = 35
        Me.txtTelefonMobil.Name = "txtTelefonMobil"
        Me.txtTelefonMobil.Size = New System.Drawing.Size(185, 21)
        Me.txtTelefonMobil.TabIndex = 16
        '
        'lblTelefonMobil
        '
        Me.lblTelefonMobil.AutoSize = True
        Me.lblTelefonMobil.Location = New System.Drawing.Point(10, 74)
        Me.lblTelefonMobil.Name = "lblTelefonMobil"
        Me.lblTelefonMobil.Size = New System.Drawing.Size(78, 13)
        Me.lblTelefonMobil.TabIndex = 62
        Me.lblTelefonMobil.Text = "TelefonMobil"
        '
        'txtTelefax
        '
        Me.txtTelefax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefax.Location = New System.Drawing.Point(135, 43)
        Me.txtTelefax.MaxLength = 35
        Me.txtTelefax.Name = "txtTelefax"
        Me.txtTelefax.Size = New System.Drawing.Size(185, 21)
        Me.txtTelefax.TabIndex = 15
        '
        'lblTelefax
        '
        Me.lblTelefax.AutoSize = True
        Me.lblTelefax.Location = New System.Drawing.Point(10, 51)
        Me.lblTelefax.Name = "lblTelefax"
        Me.lblTelefax.Size = New System.Drawing.Size(49, 13)
        Me.lblTelefax.TabIndex = 60
        Me.lblTelefax.Text = "Telefax"
        '
        'txtTelefon
        '
        Me.txtTelefon.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefon.Location = New System.Drawing.Point(135, 20)
        Me.txtTelefon.MaxLength = 35
        Me.txtTelefon.Name = "txtTelefon"
        Me.txtTelefon.Size = New System.Drawing.Size(185, 21)
        Me.txtTelefon.TabIndex = 14
        '
        'lblTelefon
        '
        Me.lblTelefon.AutoSize = True
        Me.lblTelefon.Location = New System.Drawing.Point(10, 28)
        Me.lblTelefon.Name = "lblTelefon"
        Me.lblTelefon.Size = New System.Drawing.Size(49, 13)
        Me.lblTelefon.TabIndex = 58
        Me.lblTelefon.Text = "Telefon"
        '
        'BoxAdress
        '
        Me.BoxAdress.Controls.Add(Me.txtLiefernr)
        Me.BoxAdress.Controls.Add(Me.txtKundenNr)
        Me.BoxAdress.Controls.Add(Me.lblLiefernr)
        Me.BoxAdress.Controls.Add(Me.lblKundennr)
        Me.BoxAdress.Controls.Add(Me.txtDatum)
        Me.BoxAdress.Controls.Add(Me.lblDatum)
        Me.BoxAdress.Controls.Add(Me.txtOrt)
        Me.BoxAdress.Controls.Add(Me.lblOrt)
        Me.BoxAdress.Controls.Add(Me.txtPlz)
        Me.BoxAdress.Controls.Add(Me.lblPlz)
        Me.BoxAdress.Controls.Add(Me.txtLand)
        Me.BoxAdress.Controls.Add(Me.lblLand)
        Me.BoxAdress.Controls.Add(Me.txtStrasse)
        Me.BoxAdress.Controls.Add(Me.lblStrasse)
        Me.BoxAdress.Controls.Add(Me.txtZusatz)
        Me.BoxAdress.Controls.Add(Me.lblZusatz)
        Me.BoxAdress.Controls.Add(Me.txtName2)
        Me.BoxAdress.Controls.Add(Me.lblName2)
        Me.BoxAdress.Controls.Add(Me.txtName1)
        Me.BoxAdress.Controls.Add(Me.lblName1)
        Me.BoxAdress.Controls.Add(Me.txtVorname)
        Me.BoxAdress.Controls.Add(Me.lblVorname)
        Me.BoxAdress.Controls.Add(Me.txtTitel)
        Me.BoxAdress.Controls.Add(Me.lblTitel)
        Me.BoxAdress.Controls.Add(Me.txtAnrede)
        Me.BoxAdress.Controls.Add(Me.lblAnrede)
        Me.BoxAdress.Location = New System.Drawing.Point(5, 10)
        Me.BoxAdress.Name = "BoxAdress"
        Me.BoxAdress.Size = New System.Drawing.Size(341, 340)
        Me.BoxAdress.TabIndex = 59
        Me.BoxAdress.TabStop = False
        Me.BoxAdress.Text = "Adresse"
        '
        'txtLiefernr
        '
        Me.txtLiefernr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLiefernr.Location = New System.Drawing.Point(152, 296)
        Me.txtLiefernr.MaxLength = 35
        Me.txtLiefernr.Name = "txtLiefernr"
        Me.txtLiefernr.Size = New System.Drawing.Size(100, 21)
        Me.txtLiefernr.TabIndex = 13
        '
        'txtKundenNr
        '
        Me.txtKundenNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKundenNr.Location = New System.Drawing.Point(152, 273)
        Me.txtKundenNr.MaxLength = 35
        Me.txtKundenNr.Name = "txtKundenNr"
        Me.txtKundenNr.Size = New System.Drawing.Size(100, 21)
        Me.txtKundenNr.TabIndex = 12
        '
        'lblLiefernr
        '
        Me.lblLiefernr.AutoSize = True
        Me.lblLiefernr.Location = New System.Drawing.Point(10, 304)
        Me.lblLiefernr.Name = "lblLiefernr"
        Me.lblLiefernr.Size = New System.Drawing.Size(83, 13)
        Me.lblLiefernr.TabIndex = 169
        Me.lblLiefernr.Text = "Lieferantennr"
        '
        'lblKundennr
        '
        Me.lblKundennr.AutoSize = True
        Me.lblKundennr.Location = New System.Drawing.Point(10, 281)
        Me.lblKundennr.Name = "lblKundennr"
        Me.lblKundennr.Size = New System.Drawing.Size(62, 13)
        Me.lblKundennr.TabIndex = 168
        Me.lblKundennr.Text = "Kundennr"
        '
        'txtDatum
        '
        Me.txtDatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatum.Location = New System.Drawing.Point(152, 20)
        Me.txtDatum.MaxLength = 12
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(100, 21)
        Me.txtDatum.TabIndex = 1
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(10, 28)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(45, 13)
        Me.lblDatum.TabIndex = 167
        Me.lblDatum.Text = "Datum"
        '
        'txtOrt
        '
        Me.txtOrt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrt.Location = New System.Drawing.Point(152, 227)
        Me.txtOrt.MaxLength = 40
        Me.txtOrt.Name = "txtOrt"
        Me.txtOrt.Size = New System.Drawing.Size(185, 21)
        Me.txtOrt.TabIndex = 10
        '
        'lblOrt
        '
        Me.lblOrt.AutoSize = True
        Me.lblOrt.Location = New System.Drawing.Point(10, 235)
        Me.lblOrt.Name = "lblOrt"
        Me.lblOrt.Size = New System.Drawing.Size(25, 13)
        Me.lblOrt.TabIndex = 46
        Me.lblOrt.Text = "Ort"
        '
        'txtPlz
        '
        Me.txtPlz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlz.Location = New System.Drawing.Point(152, 204)
        Me.txtPlz.MaxLength = 10
        Me.txtPlz.Name = "txtPlz"
        Me.txtPlz.Size = New System.Drawing.Size(100, 21)
        Me.txtPlz.TabIndex = 9
        '
        'lblPlz
        '
        Me.lblPlz.AutoSize = True
        Me.lblPlz.Location = New System.Drawing.Point(10, 212)
        Me.lblPlz.Name = "lblPlz"
        Me.lblPlz.Size = New System.Drawing.Size(23, 13)
        Me.lblPlz.TabIndex = 44
        Me.lblPlz.Text = "Plz"
        '
        'txtLand
        '
        Me.txtLand.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLand.Location = New System.Drawing.Point(152, 250)
        Me.txtLand.MaxLength = 35
        Me.txtLand.Name = "txtLand"
        Me.txtLand.Size = New System.Drawing.Size(185, 21)
        Me.txtLand.TabIndex = 11
        '
        'lblLand
        '
        Me.lblLand.AutoSize = True
        Me.lblLand.Location = New System.Drawing.Point(10, 258)
        Me.lblLand.Name = "lblLand"
        Me.lblLand.Size = New System.Drawing.Size(34, 13)
        Me.lblLand.TabIndex = 42
        Me.lblLand.Text = "Land"
        '
        'txtStrasse
        '
        Me.txtStrasse.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStrasse.Location = New System.Drawing.Point(152, 181)
        Me.txtStrasse.MaxLength = 35
        Me.txtStrasse.Name = "txtStrasse"
        Me.txtStrasse.Size = New System.Drawing.Size(185, 21)
        Me.txtStrasse.TabIndex = 8
        '
        'lblStrasse
        '
        Me.lblStrasse.AutoSize = True
        Me.lblStrasse.Location = New System.Drawing.Point(10, 189)
        Me.lblStrasse.Name = "lblStrasse"
        Me.lblStrasse.Size = New System.Drawing.Size(50, 13)
        Me.lblStrasse.TabIndex = 40
        Me.lblStrasse.Text = "Strasse"
        '
        'txtZusatz
        '
        Me.txtZusatz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZusatz.Location = New System.Drawing.Point(152, 158)
        Me.txtZusatz.MaxLength = 35
        Me.txtZusatz.Name = "txtZusatz"
        Me.txtZusatz.Size = New System.Drawing.Size(185, 21)
        Me.txtZusatz.TabIndex = 7
        '
        'lblZusatz
        '
        Me.lblZusatz.AutoSize = True
        Me.lblZusatz.Location = New System.Drawing.Point(10, 166)
        Me.lblZusatz.Name = "lblZusatz"
        Me.lblZusatz.Size = New System.Drawing.Size(45, 13)
        Me.lblZusatz.TabIndex = 38
        Me.lblZusatz.Text = "Zusatz"
        '
        'txtName2
        '
        Me.txtName2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName2.Location = New System.Drawing.Point(152, 135)
        Me.txtName2.MaxLength = 35
        Me.txtName2.Name = "txtName2"
        Me.txtName2.Size = New System.Drawing.Size(185, 21)
        Me.txtName2.TabIndex = 6
        '
        'lblName2
        '
        Me.lblName2.AutoSize = True
        Me.lblName2.Location = New System.Drawing.Point(10, 144)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(40, 13)
        Me.lblName2.TabIndex = 36
        Me.lblName2.Text = "Name"
        '
        'txtName1
        '
        Me.txtName1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName1.Location = New System.Drawing.Point(152, 112)
        Me.txtName1.MaxLength = 35
        Me.txtName1.Name = "txtName1"
        Me.txtName1.Size = New System.Drawing.Size(185, 21)
        Me.txtName1.TabIndex = 5
        '
        'lblName1
        '
        Me.lblName1.AutoSize = True
        Me.lblName1.Location = New System.Drawing.Point(10, 120)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(40, 13)
        Me.lblName1.TabIndex = 34
        Me.lblName1.Text = "Name"
        '
        'txtVorname
        '
        Me.txtVorname.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVorname.Location = New System.Drawing.Point(152, 89)
        Me.txtVorname.MaxLength = 35
        Me.txtVorname.Name = "txtVorname"
        Me.txtVorname.Size = New System.Drawing.Size(185, 21)
        Me.txtVorname.TabIndex = 4
        '
        'lblVorname
        '
        Me.lblVorname.AutoSize = True
        Me.lblVorname.Location = New System.Drawing.Point(10, 97)
        Me.lblVorname.Name = "lblVorname"
        Me.lblVorname.Size = New System.Drawing.Size(59, 13)
        Me.lblVorname.TabIndex = 32
        Me.lblVorname.Text = "Vorname"
        '
        'txtTitel
        '
        Me.txtTitel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitel.Location = New System.Drawing.Point(152, 66)
        Me.txtTitel.MaxLength = 35
        Me.txtTitel.Name = "txtTitel"
        Me.txtTitel.Size = New System.Drawing.Size(185, 21)
        Me.txtTitel.TabIndex = 3
        '
        'lblTitel
        '
        Me.lblTitel.AutoSize = True
        Me.lblTitel.Location = New System.Drawing.Point(10, 74)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(31, 13)
        Me.lblTitel.TabIndex = 28
        Me.lblTitel.Text = "Titel"
        '
        'txtAnrede
        '
        Me.txtAnrede.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnrede.Location = New System.Drawing.Point(152, 43)
        Me.txtAnrede.MaxLength = 25
        Me.txtAnrede.Name = "txtAnrede"
        Me.txtAnrede.Size = New System.Drawing.Size(185, 21)
        Me.txtAnrede.TabIndex = 2
        '
        'lblAnrede
        '
        Me.lblAnrede.AutoSize = True
        Me.lblAnrede.Location = New System.Drawing.Point(10, 51)
        Me.lblAnrede.Name = "lblAnrede"
        Me.lblAnrede.Size = New System.Drawing.Size(48, 13)
        Me.lblAnrede.TabIndex = 26
        Me.lblAnrede.Text = "Anrede"
        '
        'BoxAccount
        '
        Me.BoxAccount.Controls.Add(Me.txtBIC)
        Me.BoxAccount.Controls.Add(Me.lblBIC)
        Me.BoxAccount.Controls.Add(Me.txtIBAN)
        Me.BoxAccount.Controls.Add(Me.lblIBAN)
        Me.BoxAccount.Controls.Add(Me.txtKontoinhaber)
        Me.BoxAccount.Controls.Add(Me.lblKontoinhaber)
        Me.BoxAccount.Controls.Add(Me.txtKontoNr)
        Me.BoxAccount.Controls.Add(Me.lblKontoNr)
        Me.BoxAccount.Controls.Add(Me.txtBlz)
        Me.BoxAccount.Controls.Add(Me.lblBlz)
        Me.BoxAccount.Controls.Add(Me.txtBank)
        Me.BoxAccount.Controls.Add(Me.lblBank)
        Me.BoxAccount.Location = New System.Drawing.Point(683, 10)
        Me.BoxAccount.Name = "BoxAccount"
        Me.BoxAccount.Size = New System.Drawing.Size(312, 200)
        Me.BoxAccount.TabIndex = 58
        Me.BoxAccount.TabStop = False
        Me.BoxAccount.Text = "Account"
        '
        'txtBIC
        '
        Me.txtBIC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBIC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBIC.Location = New System.Drawing.Point(87, 89)
        Me.txtBIC.MaxLength = 25
        Me.txtBIC.Name = "txtBIC"
        Me.txtBIC.Size = New System.Drawing.Size(202, 21)
        Me.txtBIC.TabIndex = 28
        '
        'lblBIC
        '
        Me.lblBIC.AutoSize = True
        Me.lblBIC.Location = New System.Drawing.Point(7, 92)
        Me.lblBIC.Name = "lblBIC"
        Me.lblBIC.Size = New System.Drawing.Size(29, 13)
        Me.lblBIC.TabIndex = 58
        Me.lblBIC.Text = "BIC"
        '
        'txtIBAN
        '
        Me.txtIBAN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIBAN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIBAN.Location = New System.Drawing.Point(87, 66)
        Me.txtIBAN.MaxLength = 25
        Me.txtIBAN.Name = "txtIBAN"
        Me.txtIBAN.Size = New System.Drawing.Size(202, 21)
        Me.txtIBAN.TabIndex = 27
        '
        'lblIBAN
        '
        Me.lblIBAN.AutoSize = True
        Me.lblIBAN.Location = New System.Drawing.Point(7, 69)
        Me.lblIBAN.Name = "lblIBAN"
        Me.lblIBAN.Size = New System.Drawing.Size(36, 13)
        Me.lblIBAN.TabIndex = 56
        Me.lblIBAN.Text = "IBAN"
        '
        'txtKontoinhaber
        '
        Me.txtKontoinhaber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKontoinhaber.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKontoinhaber.Location = New System.Drawing.Point(142, 43)
        Me.txtKontoinhaber.MaxLength = 35
        Me.txtKontoinhaber.Name = "txtKontoinhaber"
        Me.txtKontoinhaber.Size = New System.Drawing.Size(147, 21)
        Me.txtKontoinhaber.TabIndex = 26
        '
        'lblKontoinhaber
        '
        Me.lblKontoinhaber.AutoSize = True
        Me.lblKontoinhaber.Location = New System.Drawing.Point(7, 46)
        Me.lblKontoinhaber.Name = "lblKontoinhaber"
        Me.lblKontoinhaber.Size = New System.Drawing.Size(83, 13)
        Me.lblKontoinhaber.TabIndex = 52
        Me.lblKontoinhaber.Text = "Kontoinhaber"
        '
        'txtKontoNr
        '
        Me.txtKontoNr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKontoNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKontoNr.Location = New System.Drawing.Point(142, 158)
        Me.txtKontoNr.MaxLength = 25
        Me.txtKontoNr.Name = "txtKontoNr"
        Me.txtKontoNr.Size = New System.Drawing.Size(147, 21)
        Me.txtKontoNr.TabIndex = 25
        Me.txtKontoNr.Visible = False
        '
        'lblKontoNr
        '
        Me.lblKontoNr.AutoSize = True
        Me.lblKontoNr.Location = New System.Drawing.Point(7, 161)
        Me.lblKontoNr.Name = "lblKontoNr"
        Me.lblKontoNr.Size = New System.Drawing.Size(53, 13)
        Me.lblKontoNr.TabIndex = 50
        Me.lblKontoNr.Text = "KontoNr"
        Me.lblKontoNr.Visible = False
        '
        'txtBlz
        '
        Me.txtBlz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBlz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBlz.Location = New System.Drawing.Point(142, 135)
        Me.txtBlz.MaxLength = 10
        Me.txtBlz.Name = "txtBlz"
        Me.txtBlz.Size = New System.Drawing.Size(147, 21)
        Me.txtBlz.TabIndex = 24
        Me.txtBlz.Visible = False
        '
        'lblBlz
        '
        Me.lblBlz.AutoSize = True
        Me.lblBlz.Location = New System.Drawing.Point(7, 138)
        Me.lblBlz.Name = "lblBlz"
        Me.lblBlz.Size = New System.Drawing.Size(24, 13)
        Me.lblBlz.TabIndex = 48
        Me.lblBlz.Text = "Blz"
        Me.lblBlz.Visible = False
        '
        'txtBank
        '
        Me.txtBank.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBank.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBank.Location = New System.Drawing.Point(142, 20)
        Me.txtBank.MaxLength = 35
        Me.txtBank.Name = "txtBank"
        Me.txtBank.Size = New System.Drawing.Size(147, 21)
        Me.txtBank.TabIndex = 23
        '
        'lblBank
        '
        Me.lblBank.AutoSize = True
        Me.lblBank.Location = New System.Drawing.Point(7, 23)
        Me.lblBank.Name = "lblBank"
        Me.lblBank.Size = New System.Drawing.Size(36, 13)
        Me.lblBank.TabIndex = 46
        Me.lblBank.Text = "Bank"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(671, 287)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(144, 30)
        Me.ListBox1.TabIndex = 149
        Me.ListBox1.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 712)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1016, 22)
        Me.StatusStrip1.TabIndex = 215
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(18, 17)
        Me.ToolStripStatusLabel1.Text = ".."
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel2.Text = "."
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator5, Me.TSListen, Me.TSDown, Me.TSUp, Me.ToolStripSeparator6, Me.TSExcel, Me.TSPrint, Me.ToolStripSeparator1, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSEinstellung, Me.TSInternet, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1016, 52)
        Me.TStrip1.TabIndex = 217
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
        'TSListen
        '
        Me.TSListen.Image = CType(resources.GetObject("TSListen.Image"), System.Drawing.Image)
        Me.TSListen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSListen.Name = "TSListen"
        Me.TSListen.Size = New System.Drawing.Size(50, 49)
        Me.TSListen.Text = "Listen"
        Me.TSListen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'TSExcel
        '
        Me.TSExcel.Image = CType(resources.GetObject("TSExcel.Image"), System.Drawing.Image)
        Me.TSExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSExcel.Name = "TSExcel"
        Me.TSExcel.Size = New System.Drawing.Size(36, 49)
        Me.TSExcel.Text = "Excel"
        Me.TSExcel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSPrint
        '
        Me.TSPrint.Image = CType(resources.GetObject("TSPrint.Image"), System.Drawing.Image)
        Me.TSPrint.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSPrint.Name = "TSPrint"
        Me.TSPrint.Size = New System.Drawing.Size(36, 49)
        Me.TSPrint.Text = "Print"
        Me.TSPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSPrint.ToolTipText = "Hilfe"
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
        'frmAdressen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.DGVAdressen)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmAdressen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAdressen"
        CType(Me.DGVAdressen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupZüchter.ResumeLayout(False)
        Me.GroupZüchter.PerformLayout()
        Me.BoxContact.ResumeLayout(False)
        Me.BoxContact.PerformLayout()
        Me.BoxAdress.ResumeLayout(False)
        Me.BoxAdress.PerformLayout()
        Me.BoxAccount.ResumeLayout(False)
        Me.BoxAccount.PerformLayout()
        CType(Me.BindingSourceAdressen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
