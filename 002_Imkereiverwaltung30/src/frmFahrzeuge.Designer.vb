Partial Class frmFahrzeuge
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFahrzeuge))
        Me.BSFahrzeuge = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSFahrzeugKosten = New System.Windows.Forms.BindingSource(Me.components)
        Me.DGVFahrzeuge = New System.Windows.Forms.DataGridView
        Me.DGVKosten = New System.Windows.Forms.DataGridView
        Me.BoxFahrzeuge = New System.Windows.Forms.GroupBox
        Me.txtkm_preis = New System.Windows.Forms.TextBox
        Me.lblkm_preis = New System.Windows.Forms.Label
        Me.lblTÜV = New System.Windows.Forms.Label
        Me.lblErstzulassung = New System.Windows.Forms.Label
        Me.txtTÜV = New System.Windows.Forms.TextBox
        Me.txtErstzulassung = New System.Windows.Forms.TextBox
        Me.txtBeginnKilometer = New System.Windows.Forms.TextBox
        Me.lblBeginnKilometer = New System.Windows.Forms.Label
        Me.txtKaufdatum = New System.Windows.Forms.TextBox
        Me.lblKaufdatum = New System.Windows.Forms.Label
        Me.txtKaufpreis = New System.Windows.Forms.TextBox
        Me.lblKaufpreis = New System.Windows.Forms.Label
        Me.txtKennzeichen = New System.Windows.Forms.TextBox
        Me.lblKennzeichen = New System.Windows.Forms.Label
        Me.txtKw = New System.Windows.Forms.TextBox
        Me.lblKw = New System.Windows.Forms.Label
        Me.txtHubraum = New System.Windows.Forms.TextBox
        Me.lblHubraum = New System.Windows.Forms.Label
        Me.lblHersteller = New System.Windows.Forms.Label
        Me.lblHalter = New System.Windows.Forms.Label
        Me.txtHersteller = New System.Windows.Forms.TextBox
        Me.txtHalter = New System.Windows.Forms.TextBox
        Me.txtTyp = New System.Windows.Forms.TextBox
        Me.lblTyp = New System.Windows.Forms.Label
        Me.BoxKosten = New System.Windows.Forms.GroupBox
        Me.txtKSonstigeKosten = New System.Windows.Forms.TextBox
        Me.txtKKraftstoffe = New System.Windows.Forms.TextBox
        Me.txtKSteuern = New System.Windows.Forms.TextBox
        Me.txtKVersicherung = New System.Windows.Forms.TextBox
        Me.lblKKraftstoffe = New System.Windows.Forms.Label
        Me.lblKennz = New System.Windows.Forms.Label
        Me.lblDifferenz = New System.Windows.Forms.Label
        Me.lblKKosten = New System.Windows.Forms.Label
        Me.lblKSteuern = New System.Windows.Forms.Label
        Me.lblLiter = New System.Windows.Forms.Label
        Me.txtLiter = New System.Windows.Forms.TextBox
        Me.lblKVersicherung = New System.Windows.Forms.Label
        Me.txtKDatum = New System.Windows.Forms.TextBox
        Me.lblKKennzeichen = New System.Windows.Forms.Label
        Me.txtKmStand = New System.Windows.Forms.TextBox
        Me.lblKmStand = New System.Windows.Forms.Label
        Me.lblKDatum = New System.Windows.Forms.Label
        Me.lblKosten = New System.Windows.Forms.Label
        Me.lblVersicherung = New System.Windows.Forms.Label
        Me.lblSteuern = New System.Windows.Forms.Label
        Me.lblKraftstoffe = New System.Windows.Forms.Label
        Me.txtKennzeichenK = New System.Windows.Forms.TextBox
        Me.txtKmAnfang = New System.Windows.Forms.TextBox
        Me.ContextMenuKosten = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemHonigLöschen = New System.Windows.Forms.ToolStripMenuItem
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Boxkumuliert = New System.Windows.Forms.GroupBox
        Me.lblSchnittLiter = New System.Windows.Forms.Label
        Me.lblGesamtkosten = New System.Windows.Forms.Label
        Me.lblGesamteKosten = New System.Windows.Forms.Label
        Me.lblSchnitt = New System.Windows.Forms.Label
        Me.lblGesamteKm = New System.Windows.Forms.Label
        Me.lblSchnittmenge = New System.Windows.Forms.Label
        Me.lblSonstigeKostenSu = New System.Windows.Forms.Label
        Me.lblKraftstoffeSu = New System.Windows.Forms.Label
        Me.lblVersicherungSu = New System.Windows.Forms.Label
        Me.lblSteuernSu = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.Label1 = New System.Windows.Forms.Label
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.Sep1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSKosten = New System.Windows.Forms.ToolStripButton
        Me.Sep2 = New System.Windows.Forms.ToolStripSeparator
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
        Me.TStripKosten = New System.Windows.Forms.ToolStrip
        Me.TSNeuK = New System.Windows.Forms.ToolStripButton
        Me.TSSaveK = New System.Windows.Forms.ToolStripButton
        Me.TSCancelK = New System.Windows.Forms.ToolStripButton
        Me.Seperator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSCar = New System.Windows.Forms.ToolStripButton
        Me.Seperator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSFirstK = New System.Windows.Forms.ToolStripButton
        Me.TSBackK = New System.Windows.Forms.ToolStripButton
        Me.TSNextK = New System.Windows.Forms.ToolStripButton
        Me.TSLastK = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        CType(Me.BSFahrzeuge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSFahrzeugKosten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVFahrzeuge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVKosten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxFahrzeuge.SuspendLayout()
        Me.BoxKosten.SuspendLayout()
        Me.ContextMenuKosten.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Boxkumuliert.SuspendLayout()
        Me.TStrip1.SuspendLayout()
        Me.TStripKosten.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGVFahrzeuge
        '
        Me.DGVFahrzeuge.AllowUserToAddRows = False
        Me.DGVFahrzeuge.AllowUserToDeleteRows = False
        Me.DGVFahrzeuge.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVFahrzeuge.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVFahrzeuge.Location = New System.Drawing.Point(12, 66)
        Me.DGVFahrzeuge.Name = "DGVFahrzeuge"
        Me.DGVFahrzeuge.Size = New System.Drawing.Size(980, 160)
        Me.DGVFahrzeuge.TabIndex = 0
        '
        'DGVKosten
        '
        Me.DGVKosten.AllowUserToAddRows = False
        Me.DGVKosten.AllowUserToDeleteRows = False
        Me.DGVKosten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVKosten.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVKosten.Location = New System.Drawing.Point(12, 232)
        Me.DGVKosten.Name = "DGVKosten"
        Me.DGVKosten.Size = New System.Drawing.Size(982, 235)
        Me.DGVKosten.TabIndex = 1
        '
        'BoxFahrzeuge
        '
        Me.BoxFahrzeuge.Controls.Add(Me.txtkm_preis)
        Me.BoxFahrzeuge.Controls.Add(Me.lblkm_preis)
        Me.BoxFahrzeuge.Controls.Add(Me.lblTÜV)
        Me.BoxFahrzeuge.Controls.Add(Me.lblErstzulassung)
        Me.BoxFahrzeuge.Controls.Add(Me.txtTÜV)
        Me.BoxFahrzeuge.Controls.Add(Me.txtErstzulassung)
        Me.BoxFahrzeuge.Controls.Add(Me.txtBeginnKilometer)
        Me.BoxFahrzeuge.Controls.Add(Me.lblBeginnKilometer)
        Me.BoxFahrzeuge.Controls.Add(Me.txtKaufdatum)
        Me.BoxFahrzeuge.Controls.Add(Me.lblKaufdatum)
        Me.BoxFahrzeuge.Controls.Add(Me.txtKaufpreis)
        Me.BoxFahrzeuge.Controls.Add(Me.lblKaufpreis)
        Me.BoxFahrzeuge.Controls.Add(Me.txtKennzeichen)
        Me.BoxFahrzeuge.Controls.Add(Me.lblKennzeichen)
        Me.BoxFahrzeuge.Controls.Add(Me.txtKw)
        Me.BoxFahrzeuge.Controls.Add(Me.lblKw)
        Me.BoxFahrzeuge.Controls.Add(Me.txtHubraum)
        Me.BoxFahrzeuge.Controls.Add(Me.lblHubraum)
        Me.BoxFahrzeuge.Controls.Add(Me.lblHersteller)
        Me.BoxFahrzeuge.Controls.Add(Me.lblHalter)
        Me.BoxFahrzeuge.Controls.Add(Me.txtHersteller)
        Me.BoxFahrzeuge.Controls.Add(Me.txtHalter)
        Me.BoxFahrzeuge.Controls.Add(Me.txtTyp)
        Me.BoxFahrzeuge.Controls.Add(Me.lblTyp)
        Me.BoxFahrzeuge.Location = New System.Drawing.Point(12, 232)
        Me.BoxFahrzeuge.Name = "BoxFahrzeuge"
        Me.BoxFahrzeuge.Size = New System.Drawing.Size(988, 239)
        Me.BoxFahrzeuge.TabIndex = 39
        Me.BoxFahrzeuge.TabStop = False
        Me.BoxFahrzeuge.Visible = False
        '
        'txtkm_preis
        '
        Me.txtkm_preis.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtkm_preis.Location = New System.Drawing.Point(737, 99)
        Me.txtkm_preis.MaxLength = 10
        Me.txtkm_preis.Name = "txtkm_preis"
        Me.txtkm_preis.Size = New System.Drawing.Size(130, 23)
        Me.txtkm_preis.TabIndex = 12
        '
        'lblkm_preis
        '
        Me.lblkm_preis.AutoSize = True
        Me.lblkm_preis.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkm_preis.Location = New System.Drawing.Point(478, 102)
        Me.lblkm_preis.Name = "lblkm_preis"
        Me.lblkm_preis.Size = New System.Drawing.Size(68, 13)
        Me.lblkm_preis.TabIndex = 185
        Me.lblkm_preis.Text = "km_preis"
        '
        'lblTÜV
        '
        Me.lblTÜV.AutoSize = True
        Me.lblTÜV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTÜV.Location = New System.Drawing.Point(478, 45)
        Me.lblTÜV.Name = "lblTÜV"
        Me.lblTÜV.Size = New System.Drawing.Size(32, 13)
        Me.lblTÜV.TabIndex = 183
        Me.lblTÜV.Text = "TÜV"
        '
        'lblErstzulassung
        '
        Me.lblErstzulassung.AutoSize = True
        Me.lblErstzulassung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErstzulassung.Location = New System.Drawing.Point(478, 18)
        Me.lblErstzulassung.Name = "lblErstzulassung"
        Me.lblErstzulassung.Size = New System.Drawing.Size(98, 13)
        Me.lblErstzulassung.TabIndex = 181
        Me.lblErstzulassung.Text = "Erstzulassung"
        '
        'txtTÜV
        '
        Me.txtTÜV.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTÜV.Location = New System.Drawing.Point(737, 45)
        Me.txtTÜV.MaxLength = 12
        Me.txtTÜV.Name = "txtTÜV"
        Me.txtTÜV.Size = New System.Drawing.Size(130, 23)
        Me.txtTÜV.TabIndex = 10
        '
        'txtErstzulassung
        '
        Me.txtErstzulassung.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErstzulassung.Location = New System.Drawing.Point(737, 16)
        Me.txtErstzulassung.MaxLength = 12
        Me.txtErstzulassung.Name = "txtErstzulassung"
        Me.txtErstzulassung.Size = New System.Drawing.Size(130, 23)
        Me.txtErstzulassung.TabIndex = 9
        '
        'txtBeginnKilometer
        '
        Me.txtBeginnKilometer.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBeginnKilometer.Location = New System.Drawing.Point(737, 72)
        Me.txtBeginnKilometer.MaxLength = 10
        Me.txtBeginnKilometer.Name = "txtBeginnKilometer"
        Me.txtBeginnKilometer.Size = New System.Drawing.Size(130, 23)
        Me.txtBeginnKilometer.TabIndex = 11
        '
        'lblBeginnKilometer
        '
        Me.lblBeginnKilometer.AutoSize = True
        Me.lblBeginnKilometer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeginnKilometer.Location = New System.Drawing.Point(478, 75)
        Me.lblBeginnKilometer.Name = "lblBeginnKilometer"
        Me.lblBeginnKilometer.Size = New System.Drawing.Size(114, 13)
        Me.lblBeginnKilometer.TabIndex = 182
        Me.lblBeginnKilometer.Text = "BeginnKilometer"
        '
        'txtKaufdatum
        '
        Me.txtKaufdatum.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKaufdatum.Location = New System.Drawing.Point(265, 206)
        Me.txtKaufdatum.MaxLength = 12
        Me.txtKaufdatum.Name = "txtKaufdatum"
        Me.txtKaufdatum.Size = New System.Drawing.Size(130, 23)
        Me.txtKaufdatum.TabIndex = 8
        '
        'lblKaufdatum
        '
        Me.lblKaufdatum.AutoSize = True
        Me.lblKaufdatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKaufdatum.Location = New System.Drawing.Point(6, 207)
        Me.lblKaufdatum.Name = "lblKaufdatum"
        Me.lblKaufdatum.Size = New System.Drawing.Size(77, 13)
        Me.lblKaufdatum.TabIndex = 177
        Me.lblKaufdatum.Text = "Kaufdatum"
        '
        'txtKaufpreis
        '
        Me.txtKaufpreis.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKaufpreis.Location = New System.Drawing.Point(265, 177)
        Me.txtKaufpreis.MaxLength = 12
        Me.txtKaufpreis.Name = "txtKaufpreis"
        Me.txtKaufpreis.Size = New System.Drawing.Size(130, 23)
        Me.txtKaufpreis.TabIndex = 7
        '
        'lblKaufpreis
        '
        Me.lblKaufpreis.AutoSize = True
        Me.lblKaufpreis.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKaufpreis.Location = New System.Drawing.Point(6, 180)
        Me.lblKaufpreis.Name = "lblKaufpreis"
        Me.lblKaufpreis.Size = New System.Drawing.Size(69, 13)
        Me.lblKaufpreis.TabIndex = 175
        Me.lblKaufpreis.Text = "Kaufpreis"
        '
        'txtKennzeichen
        '
        Me.txtKennzeichen.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKennzeichen.Location = New System.Drawing.Point(265, 150)
        Me.txtKennzeichen.MaxLength = 15
        Me.txtKennzeichen.Name = "txtKennzeichen"
        Me.txtKennzeichen.Size = New System.Drawing.Size(130, 23)
        Me.txtKennzeichen.TabIndex = 6
        '
        'lblKennzeichen
        '
        Me.lblKennzeichen.AutoSize = True
        Me.lblKennzeichen.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKennzeichen.Location = New System.Drawing.Point(6, 153)
        Me.lblKennzeichen.Name = "lblKennzeichen"
        Me.lblKennzeichen.Size = New System.Drawing.Size(89, 13)
        Me.lblKennzeichen.TabIndex = 173
        Me.lblKennzeichen.Text = "Kennzeichen"
        '
        'txtKw
        '
        Me.txtKw.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKw.Location = New System.Drawing.Point(265, 123)
        Me.txtKw.MaxLength = 10
        Me.txtKw.Name = "txtKw"
        Me.txtKw.Size = New System.Drawing.Size(130, 23)
        Me.txtKw.TabIndex = 5
        '
        'lblKw
        '
        Me.lblKw.AutoSize = True
        Me.lblKw.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKw.Location = New System.Drawing.Point(6, 126)
        Me.lblKw.Name = "lblKw"
        Me.lblKw.Size = New System.Drawing.Size(25, 13)
        Me.lblKw.TabIndex = 171
        Me.lblKw.Text = "Kw"
        '
        'txtHubraum
        '
        Me.txtHubraum.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHubraum.Location = New System.Drawing.Point(265, 96)
        Me.txtHubraum.MaxLength = 10
        Me.txtHubraum.Name = "txtHubraum"
        Me.txtHubraum.Size = New System.Drawing.Size(130, 23)
        Me.txtHubraum.TabIndex = 4
        '
        'lblHubraum
        '
        Me.lblHubraum.AutoSize = True
        Me.lblHubraum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHubraum.Location = New System.Drawing.Point(6, 99)
        Me.lblHubraum.Name = "lblHubraum"
        Me.lblHubraum.Size = New System.Drawing.Size(66, 13)
        Me.lblHubraum.TabIndex = 169
        Me.lblHubraum.Text = "Hubraum"
        '
        'lblHersteller
        '
        Me.lblHersteller.AutoSize = True
        Me.lblHersteller.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHersteller.Location = New System.Drawing.Point(6, 42)
        Me.lblHersteller.Name = "lblHersteller"
        Me.lblHersteller.Size = New System.Drawing.Size(72, 13)
        Me.lblHersteller.TabIndex = 167
        Me.lblHersteller.Text = "Hersteller"
        '
        'lblHalter
        '
        Me.lblHalter.AutoSize = True
        Me.lblHalter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHalter.Location = New System.Drawing.Point(6, 15)
        Me.lblHalter.Name = "lblHalter"
        Me.lblHalter.Size = New System.Drawing.Size(47, 13)
        Me.lblHalter.TabIndex = 165
        Me.lblHalter.Text = "Halter"
        '
        'txtHersteller
        '
        Me.txtHersteller.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHersteller.Location = New System.Drawing.Point(265, 42)
        Me.txtHersteller.MaxLength = 30
        Me.txtHersteller.Name = "txtHersteller"
        Me.txtHersteller.Size = New System.Drawing.Size(130, 23)
        Me.txtHersteller.TabIndex = 2
        '
        'txtHalter
        '
        Me.txtHalter.BackColor = System.Drawing.Color.White
        Me.txtHalter.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHalter.Location = New System.Drawing.Point(265, 15)
        Me.txtHalter.MaxLength = 30
        Me.txtHalter.Name = "txtHalter"
        Me.txtHalter.Size = New System.Drawing.Size(130, 23)
        Me.txtHalter.TabIndex = 1
        '
        'txtTyp
        '
        Me.txtTyp.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTyp.Location = New System.Drawing.Point(265, 69)
        Me.txtTyp.MaxLength = 30
        Me.txtTyp.Name = "txtTyp"
        Me.txtTyp.Size = New System.Drawing.Size(130, 23)
        Me.txtTyp.TabIndex = 3
        '
        'lblTyp
        '
        Me.lblTyp.AutoSize = True
        Me.lblTyp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTyp.Location = New System.Drawing.Point(6, 72)
        Me.lblTyp.Name = "lblTyp"
        Me.lblTyp.Size = New System.Drawing.Size(31, 13)
        Me.lblTyp.TabIndex = 166
        Me.lblTyp.Text = "Typ"
        '
        'BoxKosten
        '
        Me.BoxKosten.Controls.Add(Me.txtKSonstigeKosten)
        Me.BoxKosten.Controls.Add(Me.txtKKraftstoffe)
        Me.BoxKosten.Controls.Add(Me.txtKSteuern)
        Me.BoxKosten.Controls.Add(Me.txtKVersicherung)
        Me.BoxKosten.Controls.Add(Me.lblKKraftstoffe)
        Me.BoxKosten.Controls.Add(Me.lblKennz)
        Me.BoxKosten.Controls.Add(Me.lblDifferenz)
        Me.BoxKosten.Controls.Add(Me.lblKKosten)
        Me.BoxKosten.Controls.Add(Me.lblKSteuern)
        Me.BoxKosten.Controls.Add(Me.lblLiter)
        Me.BoxKosten.Controls.Add(Me.txtLiter)
        Me.BoxKosten.Controls.Add(Me.lblKVersicherung)
        Me.BoxKosten.Controls.Add(Me.txtKDatum)
        Me.BoxKosten.Controls.Add(Me.lblKKennzeichen)
        Me.BoxKosten.Controls.Add(Me.txtKmStand)
        Me.BoxKosten.Controls.Add(Me.lblKmStand)
        Me.BoxKosten.Controls.Add(Me.lblKDatum)
        Me.BoxKosten.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxKosten.Location = New System.Drawing.Point(12, 556)
        Me.BoxKosten.Name = "BoxKosten"
        Me.BoxKosten.Size = New System.Drawing.Size(610, 140)
        Me.BoxKosten.TabIndex = 40
        Me.BoxKosten.TabStop = False
        '
        'txtKSonstigeKosten
        '
        Me.txtKSonstigeKosten.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKSonstigeKosten.Location = New System.Drawing.Point(492, 102)
        Me.txtKSonstigeKosten.MaxLength = 10
        Me.txtKSonstigeKosten.Name = "txtKSonstigeKosten"
        Me.txtKSonstigeKosten.Size = New System.Drawing.Size(100, 23)
        Me.txtKSonstigeKosten.TabIndex = 19
        Me.txtKSonstigeKosten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKKraftstoffe
        '
        Me.txtKKraftstoffe.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKKraftstoffe.Location = New System.Drawing.Point(492, 73)
        Me.txtKKraftstoffe.MaxLength = 10
        Me.txtKKraftstoffe.Name = "txtKKraftstoffe"
        Me.txtKKraftstoffe.Size = New System.Drawing.Size(100, 23)
        Me.txtKKraftstoffe.TabIndex = 18
        Me.txtKKraftstoffe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKSteuern
        '
        Me.txtKSteuern.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKSteuern.Location = New System.Drawing.Point(492, 15)
        Me.txtKSteuern.MaxLength = 10
        Me.txtKSteuern.Name = "txtKSteuern"
        Me.txtKSteuern.Size = New System.Drawing.Size(100, 23)
        Me.txtKSteuern.TabIndex = 16
        Me.txtKSteuern.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKVersicherung
        '
        Me.txtKVersicherung.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKVersicherung.Location = New System.Drawing.Point(492, 44)
        Me.txtKVersicherung.MaxLength = 10
        Me.txtKVersicherung.Name = "txtKVersicherung"
        Me.txtKVersicherung.Size = New System.Drawing.Size(100, 23)
        Me.txtKVersicherung.TabIndex = 17
        Me.txtKVersicherung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblKKraftstoffe
        '
        Me.lblKKraftstoffe.AutoSize = True
        Me.lblKKraftstoffe.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKKraftstoffe.Location = New System.Drawing.Point(348, 83)
        Me.lblKKraftstoffe.Name = "lblKKraftstoffe"
        Me.lblKKraftstoffe.Size = New System.Drawing.Size(77, 13)
        Me.lblKKraftstoffe.TabIndex = 190
        Me.lblKKraftstoffe.Text = "Kraftstoffe"
        '
        'lblKennz
        '
        Me.lblKennz.AutoSize = True
        Me.lblKennz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKennz.Location = New System.Drawing.Point(208, 17)
        Me.lblKennz.Name = "lblKennz"
        Me.lblKennz.Size = New System.Drawing.Size(13, 15)
        Me.lblKennz.TabIndex = 43
        Me.lblKennz.Text = "."
        '
        'lblDifferenz
        '
        Me.lblDifferenz.AutoSize = True
        Me.lblDifferenz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDifferenz.Location = New System.Drawing.Point(124, 80)
        Me.lblDifferenz.Name = "lblDifferenz"
        Me.lblDifferenz.Size = New System.Drawing.Size(29, 13)
        Me.lblDifferenz.TabIndex = 188
        Me.lblDifferenz.Text = "diff"
        '
        'lblKKosten
        '
        Me.lblKKosten.AutoSize = True
        Me.lblKKosten.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKKosten.Location = New System.Drawing.Point(348, 112)
        Me.lblKKosten.Name = "lblKKosten"
        Me.lblKKosten.Size = New System.Drawing.Size(111, 13)
        Me.lblKKosten.TabIndex = 192
        Me.lblKKosten.Text = "Sonstige Kosten"
        '
        'lblKSteuern
        '
        Me.lblKSteuern.AutoSize = True
        Me.lblKSteuern.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKSteuern.Location = New System.Drawing.Point(348, 25)
        Me.lblKSteuern.Name = "lblKSteuern"
        Me.lblKSteuern.Size = New System.Drawing.Size(58, 13)
        Me.lblKSteuern.TabIndex = 189
        Me.lblKSteuern.Text = "Steuern"
        '
        'lblLiter
        '
        Me.lblLiter.AutoSize = True
        Me.lblLiter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLiter.Location = New System.Drawing.Point(6, 109)
        Me.lblLiter.Name = "lblLiter"
        Me.lblLiter.Size = New System.Drawing.Size(37, 13)
        Me.lblLiter.TabIndex = 187
        Me.lblLiter.Text = "Liter"
        '
        'txtLiter
        '
        Me.txtLiter.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLiter.Location = New System.Drawing.Point(208, 99)
        Me.txtLiter.MaxLength = 10
        Me.txtLiter.Name = "txtLiter"
        Me.txtLiter.Size = New System.Drawing.Size(133, 23)
        Me.txtLiter.TabIndex = 15
        '
        'lblKVersicherung
        '
        Me.lblKVersicherung.AutoSize = True
        Me.lblKVersicherung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKVersicherung.Location = New System.Drawing.Point(348, 54)
        Me.lblKVersicherung.Name = "lblKVersicherung"
        Me.lblKVersicherung.Size = New System.Drawing.Size(93, 13)
        Me.lblKVersicherung.TabIndex = 191
        Me.lblKVersicherung.Text = "Versicherung"
        '
        'txtKDatum
        '
        Me.txtKDatum.BackColor = System.Drawing.Color.LimeGreen
        Me.txtKDatum.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKDatum.Location = New System.Drawing.Point(208, 41)
        Me.txtKDatum.MaxLength = 12
        Me.txtKDatum.Name = "txtKDatum"
        Me.txtKDatum.Size = New System.Drawing.Size(133, 23)
        Me.txtKDatum.TabIndex = 13
        '
        'lblKKennzeichen
        '
        Me.lblKKennzeichen.AutoSize = True
        Me.lblKKennzeichen.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKKennzeichen.Location = New System.Drawing.Point(6, 19)
        Me.lblKKennzeichen.Name = "lblKKennzeichen"
        Me.lblKKennzeichen.Size = New System.Drawing.Size(89, 13)
        Me.lblKKennzeichen.TabIndex = 177
        Me.lblKKennzeichen.Text = "Kennzeichen"
        '
        'txtKmStand
        '
        Me.txtKmStand.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKmStand.Location = New System.Drawing.Point(208, 70)
        Me.txtKmStand.MaxLength = 10
        Me.txtKmStand.Name = "txtKmStand"
        Me.txtKmStand.Size = New System.Drawing.Size(133, 23)
        Me.txtKmStand.TabIndex = 14
        '
        'lblKmStand
        '
        Me.lblKmStand.AutoSize = True
        Me.lblKmStand.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKmStand.Location = New System.Drawing.Point(6, 80)
        Me.lblKmStand.Name = "lblKmStand"
        Me.lblKmStand.Size = New System.Drawing.Size(70, 13)
        Me.lblKmStand.TabIndex = 175
        Me.lblKmStand.Text = "km-Stand"
        '
        'lblKDatum
        '
        Me.lblKDatum.AutoSize = True
        Me.lblKDatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKDatum.Location = New System.Drawing.Point(6, 51)
        Me.lblKDatum.Name = "lblKDatum"
        Me.lblKDatum.Size = New System.Drawing.Size(49, 13)
        Me.lblKDatum.TabIndex = 173
        Me.lblKDatum.Text = "Datum"
        '
        'lblKosten
        '
        Me.lblKosten.AutoSize = True
        Me.lblKosten.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKosten.Location = New System.Drawing.Point(10, 80)
        Me.lblKosten.Name = "lblKosten"
        Me.lblKosten.Size = New System.Drawing.Size(111, 13)
        Me.lblKosten.TabIndex = 185
        Me.lblKosten.Text = "Sonstige Kosten"
        '
        'lblVersicherung
        '
        Me.lblVersicherung.AutoSize = True
        Me.lblVersicherung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersicherung.Location = New System.Drawing.Point(10, 40)
        Me.lblVersicherung.Name = "lblVersicherung"
        Me.lblVersicherung.Size = New System.Drawing.Size(93, 13)
        Me.lblVersicherung.TabIndex = 183
        Me.lblVersicherung.Text = "Versicherung"
        '
        'lblSteuern
        '
        Me.lblSteuern.AutoSize = True
        Me.lblSteuern.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSteuern.Location = New System.Drawing.Point(10, 20)
        Me.lblSteuern.Name = "lblSteuern"
        Me.lblSteuern.Size = New System.Drawing.Size(58, 13)
        Me.lblSteuern.TabIndex = 181
        Me.lblSteuern.Text = "Steuern"
        '
        'lblKraftstoffe
        '
        Me.lblKraftstoffe.AutoSize = True
        Me.lblKraftstoffe.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKraftstoffe.Location = New System.Drawing.Point(10, 60)
        Me.lblKraftstoffe.Name = "lblKraftstoffe"
        Me.lblKraftstoffe.Size = New System.Drawing.Size(77, 13)
        Me.lblKraftstoffe.TabIndex = 182
        Me.lblKraftstoffe.Text = "Kraftstoffe"
        '
        'txtKennzeichenK
        '
        Me.txtKennzeichenK.Location = New System.Drawing.Point(-250, 864)
        Me.txtKennzeichenK.Name = "txtKennzeichenK"
        Me.txtKennzeichenK.Size = New System.Drawing.Size(133, 21)
        Me.txtKennzeichenK.TabIndex = 191
        '
        'txtKmAnfang
        '
        Me.txtKmAnfang.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKmAnfang.Location = New System.Drawing.Point(-250, 891)
        Me.txtKmAnfang.MaxLength = 15
        Me.txtKmAnfang.Name = "txtKmAnfang"
        Me.txtKmAnfang.Size = New System.Drawing.Size(133, 23)
        Me.txtKmAnfang.TabIndex = 41
        '
        'ContextMenuKosten
        '
        Me.ContextMenuKosten.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemHonigLöschen})
        Me.ContextMenuKosten.Name = "ContextMenuStrip1"
        Me.ContextMenuKosten.Size = New System.Drawing.Size(116, 26)
        '
        'ToolStripMenuItemHonigLöschen
        '
        Me.ToolStripMenuItemHonigLöschen.Image = CType(resources.GetObject("ToolStripMenuItemHonigLöschen.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemHonigLöschen.Name = "ToolStripMenuItemHonigLöschen"
        Me.ToolStripMenuItemHonigLöschen.Size = New System.Drawing.Size(115, 22)
        Me.ToolStripMenuItemHonigLöschen.Text = "löschen"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.Icon = CType(resources.GetObject("ErrorProvider1.Icon"), System.Drawing.Icon)
        '
        'Boxkumuliert
        '
        Me.Boxkumuliert.Controls.Add(Me.lblSchnittLiter)
        Me.Boxkumuliert.Controls.Add(Me.lblGesamtkosten)
        Me.Boxkumuliert.Controls.Add(Me.lblGesamteKosten)
        Me.Boxkumuliert.Controls.Add(Me.lblSchnitt)
        Me.Boxkumuliert.Controls.Add(Me.lblGesamteKm)
        Me.Boxkumuliert.Controls.Add(Me.lblSchnittmenge)
        Me.Boxkumuliert.Controls.Add(Me.lblSonstigeKostenSu)
        Me.Boxkumuliert.Controls.Add(Me.lblKraftstoffeSu)
        Me.Boxkumuliert.Controls.Add(Me.lblVersicherungSu)
        Me.Boxkumuliert.Controls.Add(Me.lblSteuernSu)
        Me.Boxkumuliert.Controls.Add(Me.lblKraftstoffe)
        Me.Boxkumuliert.Controls.Add(Me.lblKosten)
        Me.Boxkumuliert.Controls.Add(Me.lblSteuern)
        Me.Boxkumuliert.Controls.Add(Me.lblVersicherung)
        Me.Boxkumuliert.Location = New System.Drawing.Point(634, 556)
        Me.Boxkumuliert.Name = "Boxkumuliert"
        Me.Boxkumuliert.Size = New System.Drawing.Size(370, 140)
        Me.Boxkumuliert.TabIndex = 192
        Me.Boxkumuliert.TabStop = False
        Me.Boxkumuliert.Text = "Zusammen"
        '
        'lblSchnittLiter
        '
        Me.lblSchnittLiter.AutoSize = True
        Me.lblSchnittLiter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchnittLiter.Location = New System.Drawing.Point(239, 120)
        Me.lblSchnittLiter.Name = "lblSchnittLiter"
        Me.lblSchnittLiter.Size = New System.Drawing.Size(11, 13)
        Me.lblSchnittLiter.TabIndex = 222
        Me.lblSchnittLiter.Text = "."
        '
        'lblGesamtkosten
        '
        Me.lblGesamtkosten.AutoSize = True
        Me.lblGesamtkosten.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGesamtkosten.Location = New System.Drawing.Point(10, 100)
        Me.lblGesamtkosten.Name = "lblGesamtkosten"
        Me.lblGesamtkosten.Size = New System.Drawing.Size(100, 13)
        Me.lblGesamtkosten.TabIndex = 221
        Me.lblGesamtkosten.Text = "Gesamtkosten"
        '
        'lblGesamteKosten
        '
        Me.lblGesamteKosten.AutoSize = True
        Me.lblGesamteKosten.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGesamteKosten.Location = New System.Drawing.Point(230, 100)
        Me.lblGesamteKosten.Name = "lblGesamteKosten"
        Me.lblGesamteKosten.Size = New System.Drawing.Size(15, 13)
        Me.lblGesamteKosten.TabIndex = 219
        Me.lblGesamteKosten.Text = "0"
        '
        'lblSchnitt
        '
        Me.lblSchnitt.AutoSize = True
        Me.lblSchnitt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchnitt.Location = New System.Drawing.Point(140, 120)
        Me.lblSchnitt.Name = "lblSchnitt"
        Me.lblSchnitt.Size = New System.Drawing.Size(11, 13)
        Me.lblSchnitt.TabIndex = 220
        Me.lblSchnitt.Text = "."
        '
        'lblGesamteKm
        '
        Me.lblGesamteKm.AutoSize = True
        Me.lblGesamteKm.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGesamteKm.Location = New System.Drawing.Point(339, 15)
        Me.lblGesamteKm.Name = "lblGesamteKm"
        Me.lblGesamteKm.Size = New System.Drawing.Size(15, 13)
        Me.lblGesamteKm.TabIndex = 218
        Me.lblGesamteKm.Text = "0"
        Me.lblGesamteKm.Visible = False
        '
        'lblSchnittmenge
        '
        Me.lblSchnittmenge.AutoSize = True
        Me.lblSchnittmenge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchnittmenge.Location = New System.Drawing.Point(10, 120)
        Me.lblSchnittmenge.Name = "lblSchnittmenge"
        Me.lblSchnittmenge.Size = New System.Drawing.Size(56, 13)
        Me.lblSchnittmenge.TabIndex = 190
        Me.lblSchnittmenge.Text = "Schnitt "
        '
        'lblSonstigeKostenSu
        '
        Me.lblSonstigeKostenSu.AutoSize = True
        Me.lblSonstigeKostenSu.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSonstigeKostenSu.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSonstigeKostenSu.Location = New System.Drawing.Point(230, 80)
        Me.lblSonstigeKostenSu.Name = "lblSonstigeKostenSu"
        Me.lblSonstigeKostenSu.Size = New System.Drawing.Size(11, 13)
        Me.lblSonstigeKostenSu.TabIndex = 189
        Me.lblSonstigeKostenSu.Text = "."
        Me.lblSonstigeKostenSu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKraftstoffeSu
        '
        Me.lblKraftstoffeSu.AutoSize = True
        Me.lblKraftstoffeSu.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKraftstoffeSu.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblKraftstoffeSu.Location = New System.Drawing.Point(230, 60)
        Me.lblKraftstoffeSu.Name = "lblKraftstoffeSu"
        Me.lblKraftstoffeSu.Size = New System.Drawing.Size(11, 13)
        Me.lblKraftstoffeSu.TabIndex = 188
        Me.lblKraftstoffeSu.Text = "."
        Me.lblKraftstoffeSu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVersicherungSu
        '
        Me.lblVersicherungSu.AutoSize = True
        Me.lblVersicherungSu.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersicherungSu.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVersicherungSu.Location = New System.Drawing.Point(230, 40)
        Me.lblVersicherungSu.Name = "lblVersicherungSu"
        Me.lblVersicherungSu.Size = New System.Drawing.Size(11, 13)
        Me.lblVersicherungSu.TabIndex = 187
        Me.lblVersicherungSu.Text = "."
        Me.lblVersicherungSu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSteuernSu
        '
        Me.lblSteuernSu.AutoSize = True
        Me.lblSteuernSu.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSteuernSu.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSteuernSu.Location = New System.Drawing.Point(230, 20)
        Me.lblSteuernSu.Name = "lblSteuernSu"
        Me.lblSteuernSu.Size = New System.Drawing.Size(11, 13)
        Me.lblSteuernSu.TabIndex = 186
        Me.lblSteuernSu.Text = "."
        Me.lblSteuernSu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 217
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(607, 506)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 13)
        Me.Label1.TabIndex = 218
        Me.Label1.Text = "."
        Me.Label1.Visible = False
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.Sep1, Me.TSKosten, Me.Sep2, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSEinstellung, Me.TSInternet, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.TStrip1.TabIndex = 219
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
        'Sep1
        '
        Me.Sep1.Name = "Sep1"
        Me.Sep1.Size = New System.Drawing.Size(6, 52)
        '
        'TSKosten
        '
        Me.TSKosten.Image = CType(resources.GetObject("TSKosten.Image"), System.Drawing.Image)
        Me.TSKosten.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSKosten.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSKosten.Name = "TSKosten"
        Me.TSKosten.Size = New System.Drawing.Size(46, 49)
        Me.TSKosten.Text = "Kosten"
        Me.TSKosten.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSKosten.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSKosten.ToolTipText = "Hilfe"
        '
        'Sep2
        '
        Me.Sep2.Name = "Sep2"
        Me.Sep2.Size = New System.Drawing.Size(6, 52)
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
        'TStripKosten
        '
        Me.TStripKosten.AllowItemReorder = True
        Me.TStripKosten.BackColor = System.Drawing.SystemColors.Control
        Me.TStripKosten.Dock = System.Windows.Forms.DockStyle.None
        Me.TStripKosten.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStripKosten.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStripKosten.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeuK, Me.TSSaveK, Me.TSCancelK, Me.Seperator1, Me.TSCar, Me.Seperator2, Me.TSFirstK, Me.TSBackK, Me.TSNextK, Me.TSLastK, Me.ToolStripSeparator8})
        Me.TStripKosten.Location = New System.Drawing.Point(12, 487)
        Me.TStripKosten.Name = "TStripKosten"
        Me.TStripKosten.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStripKosten.Size = New System.Drawing.Size(321, 52)
        Me.TStripKosten.Stretch = True
        Me.TStripKosten.TabIndex = 220
        Me.TStripKosten.Text = "TS"
        '
        'TSNeuK
        '
        Me.TSNeuK.Image = CType(resources.GetObject("TSNeuK.Image"), System.Drawing.Image)
        Me.TSNeuK.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSNeuK.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSNeuK.Name = "TSNeuK"
        Me.TSNeuK.Size = New System.Drawing.Size(36, 49)
        Me.TSNeuK.Text = "Neu"
        Me.TSNeuK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSNeuK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSNeuK.ToolTipText = "Neu"
        '
        'TSSaveK
        '
        Me.TSSaveK.Image = CType(resources.GetObject("TSSaveK.Image"), System.Drawing.Image)
        Me.TSSaveK.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSSaveK.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSSaveK.Name = "TSSaveK"
        Me.TSSaveK.Size = New System.Drawing.Size(36, 49)
        Me.TSSaveK.Text = "Save"
        Me.TSSaveK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSSaveK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSCancelK
        '
        Me.TSCancelK.Image = CType(resources.GetObject("TSCancelK.Image"), System.Drawing.Image)
        Me.TSCancelK.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSCancelK.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSCancelK.Name = "TSCancelK"
        Me.TSCancelK.Size = New System.Drawing.Size(45, 49)
        Me.TSCancelK.Text = "Cancel"
        Me.TSCancelK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSCancelK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Seperator1
        '
        Me.Seperator1.Name = "Seperator1"
        Me.Seperator1.Size = New System.Drawing.Size(6, 52)
        '
        'TSCar
        '
        Me.TSCar.Image = CType(resources.GetObject("TSCar.Image"), System.Drawing.Image)
        Me.TSCar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSCar.Name = "TSCar"
        Me.TSCar.Size = New System.Drawing.Size(36, 49)
        Me.TSCar.Text = "Car"
        Me.TSCar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Seperator2
        '
        Me.Seperator2.Name = "Seperator2"
        Me.Seperator2.Size = New System.Drawing.Size(6, 52)
        Me.Seperator2.Visible = False
        '
        'TSFirstK
        '
        Me.TSFirstK.Image = CType(resources.GetObject("TSFirstK.Image"), System.Drawing.Image)
        Me.TSFirstK.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSFirstK.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSFirstK.Name = "TSFirstK"
        Me.TSFirstK.Size = New System.Drawing.Size(36, 49)
        Me.TSFirstK.Text = "First"
        Me.TSFirstK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSFirstK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSFirstK.ToolTipText = "First"
        '
        'TSBackK
        '
        Me.TSBackK.Image = CType(resources.GetObject("TSBackK.Image"), System.Drawing.Image)
        Me.TSBackK.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSBackK.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBackK.Name = "TSBackK"
        Me.TSBackK.Size = New System.Drawing.Size(36, 49)
        Me.TSBackK.Text = "Back"
        Me.TSBackK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSBackK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSBackK.ToolTipText = "Back"
        '
        'TSNextK
        '
        Me.TSNextK.Image = CType(resources.GetObject("TSNextK.Image"), System.Drawing.Image)
        Me.TSNextK.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSNextK.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSNextK.Name = "TSNextK"
        Me.TSNextK.Size = New System.Drawing.Size(36, 49)
        Me.TSNextK.Text = "Next"
        Me.TSNextK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSNextK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSLastK
        '
        Me.TSLastK.Image = CType(resources.GetObject("TSLastK.Image"), System.Drawing.Image)
        Me.TSLastK.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSLastK.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSLastK.Name = "TSLastK"
        Me.TSLastK.Size = New System.Drawing.Size(36, 49)
        Me.TSLastK.Text = "Last"
        Me.TSLastK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSLastK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 52)
        '
        'frmFahrzeuge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.BoxFahrzeuge)
        Me.Controls.Add(Me.TStripKosten)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Boxkumuliert)
        Me.Controls.Add(Me.BoxKosten)
        Me.Controls.Add(Me.txtKennzeichenK)
        Me.Controls.Add(Me.txtKmAnfang)
        Me.Controls.Add(Me.DGVKosten)
        Me.Controls.Add(Me.DGVFahrzeuge)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmFahrzeuge"
        Me.Text = "frmFahrzeuge"
        CType(Me.BSFahrzeuge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSFahrzeugKosten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVFahrzeuge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVKosten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxFahrzeuge.ResumeLayout(False)
        Me.BoxFahrzeuge.PerformLayout()
        Me.BoxKosten.ResumeLayout(False)
        Me.BoxKosten.PerformLayout()
        Me.ContextMenuKosten.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Boxkumuliert.ResumeLayout(False)
        Me.Boxkumuliert.PerformLayout()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.TStripKosten.ResumeLayout(False)
        Me.TStripKosten.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
