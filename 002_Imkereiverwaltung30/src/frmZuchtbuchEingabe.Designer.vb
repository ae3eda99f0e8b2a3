Partial Class frmZuchtbuchEingabe
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZuchtbuchEingabe))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.GroupKönigin = New System.Windows.Forms.GroupBox()
        Me.lblKö = New System.Windows.Forms.Label()
        Me.txtPaarungKurz = New System.Windows.Forms.TextBox()
        Me.txtPaarung = New System.Windows.Forms.TextBox()
        Me.txtPaarungstyp = New System.Windows.Forms.TextBox()
        Me.lblPaarungstyp = New System.Windows.Forms.Label()
        Me.txtEiablage = New System.Windows.Forms.TextBox()
        Me.txtSchlupftag = New System.Windows.Forms.TextBox()
        Me.btnNeutral = New System.Windows.Forms.Button()
        Me.btnweiss = New System.Windows.Forms.Button()
        Me.btnblau = New System.Windows.Forms.Button()
        Me.btngrün = New System.Windows.Forms.Button()
        Me.btngelb = New System.Windows.Forms.Button()
        Me.btnrot = New System.Windows.Forms.Button()
        Me.txtRasse = New System.Windows.Forms.ComboBox()
        Me.lblZuchtbuchnummer = New System.Windows.Forms.Label()
        Me.lblVolkID = New System.Windows.Forms.Label()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.txtZuchtbuchNr = New System.Windows.Forms.TextBox()
        Me.lblRasse = New System.Windows.Forms.Label()
        Me.lblErsteEilage = New System.Windows.Forms.Label()
        Me.lblGeburtsjahr = New System.Windows.Forms.Label()
        Me.txtZeichennummer = New System.Windows.Forms.TextBox()
        Me.lblZeichennummer = New System.Windows.Forms.Label()
        Me.lblZeichenfarbe = New System.Windows.Forms.Label()
        Me.txtPaarungstypc = New System.Windows.Forms.ComboBox()
        Me.PictureBoxKö = New System.Windows.Forms.PictureBox()
        Me.lblPedigree = New System.Windows.Forms.Label()
        Me.lblAbstammung_D = New System.Windows.Forms.Label()
        Me.txtBuckiPedigree = New System.Windows.Forms.TextBox()
        Me.lblAbstammung_M = New System.Windows.Forms.Label()
        Me.txtAbStammungMutter = New System.Windows.Forms.TextBox()
        Me.txtAbStammungDrohn = New System.Windows.Forms.TextBox()
        Me.txtGF = New System.Windows.Forms.TextBox()
        Me.txtLinie = New System.Windows.Forms.TextBox()
        Me.lblGF = New System.Windows.Forms.Label()
        Me.lblLinie = New System.Windows.Forms.Label()
        Me.radioOther = New System.Windows.Forms.RadioButton()
        Me.GroupAbstammungAndere = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnAnPaarung = New System.Windows.Forms.Button()
        Me.btnMutter = New System.Windows.Forms.Button()
        Me.txtLV4A = New System.Windows.Forms.TextBox()
        Me.lblJahr = New System.Windows.Forms.Label()
        Me.txtZ4A = New System.Windows.Forms.TextBox()
        Me.txtNr4A = New System.Windows.Forms.TextBox()
        Me.lblZuchtbuchNr = New System.Windows.Forms.Label()
        Me.lblKö1a = New System.Windows.Forms.Label()
        Me.txtJ4A = New System.Windows.Forms.TextBox()
        Me.LV1ATextBox = New System.Windows.Forms.TextBox()
        Me.Z1ATextBox = New System.Windows.Forms.TextBox()
        Me.NR1ATextBox = New System.Windows.Forms.TextBox()
        Me.J1ATextBox = New System.Windows.Forms.TextBox()
        Me.lblLandesverband = New System.Windows.Forms.Label()
        Me.lblZuechter = New System.Windows.Forms.Label()
        Me.lblAnpaarung4A = New System.Windows.Forms.Label()
        Me.lblMutter2A = New System.Windows.Forms.Label()
        Me.LV2ATextBox = New System.Windows.Forms.TextBox()
        Me.Z2ATextBox = New System.Windows.Forms.TextBox()
        Me.NR2ATextBox = New System.Windows.Forms.TextBox()
        Me.J2ATextBox = New System.Windows.Forms.TextBox()
        Me.LV4ATextBox = New System.Windows.Forms.TextBox()
        Me.Z4ATextBox = New System.Windows.Forms.TextBox()
        Me.NR4ATextBox = New System.Windows.Forms.TextBox()
        Me.J4ATextBox = New System.Windows.Forms.TextBox()
        Me.radioBuckfast = New System.Windows.Forms.RadioButton()
        Me.GroupBelegstelle = New System.Windows.Forms.GroupBox()
        Me.chkBuckfast = New System.Windows.Forms.CheckBox()
        Me.txtBelegstelleKurzbez = New System.Windows.Forms.TextBox()
        Me.btnübernehmen = New System.Windows.Forms.Button()
        Me.txtBelegPaartyp = New System.Windows.Forms.TextBox()
        Me.txtBelegstelle = New System.Windows.Forms.ComboBox()
        Me.lblBelegstelleKurz = New System.Windows.Forms.Label()
        Me.txtBelegKurz = New System.Windows.Forms.TextBox()
        Me.txtBelegstellenID = New System.Windows.Forms.TextBox()
        Me.lblBelegstellenNr = New System.Windows.Forms.Label()
        Me.lblBelegstelle = New System.Windows.Forms.Label()
        Me.txtBelegstellenNr = New System.Windows.Forms.TextBox()
        Me.lblVerbleib = New System.Windows.Forms.Label()
        Me.txtVerbleib = New System.Windows.Forms.TextBox()
        Me.txtVolksstärke = New System.Windows.Forms.TextBox()
        Me.lblZuchtwerVolksstärke = New System.Windows.Forms.Label()
        Me.txtFrühjahrsentwicklung = New System.Windows.Forms.TextBox()
        Me.txtWinterfestigkeit = New System.Windows.Forms.TextBox()
        Me.lblZuchtwerFrühjahrsentwicklung = New System.Windows.Forms.Label()
        Me.lblZuchtwertWinterfestigkeit = New System.Windows.Forms.Label()
        Me.txtSchwarmneigung = New System.Windows.Forms.TextBox()
        Me.txtSanftmut = New System.Windows.Forms.TextBox()
        Me.txtWabensitz = New System.Windows.Forms.TextBox()
        Me.lblZuchtwertSanftmut = New System.Windows.Forms.Label()
        Me.lblZuchtwertSchwarmneigung = New System.Windows.Forms.Label()
        Me.lblZuchtwertWabensitz = New System.Windows.Forms.Label()
        Me.GroupHonig = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblKg3 = New System.Windows.Forms.Label()
        Me.lblKg2 = New System.Windows.Forms.Label()
        Me.lblKg1 = New System.Windows.Forms.Label()
        Me.txtHonigGesamt = New System.Windows.Forms.TextBox()
        Me.txtHonigErtragSommer = New System.Windows.Forms.TextBox()
        Me.lblErnteSpät = New System.Windows.Forms.Label()
        Me.txtHonigErtragFrüh = New System.Windows.Forms.TextBox()
        Me.txtHonigErtragSpät = New System.Windows.Forms.TextBox()
        Me.lblErnteSommer = New System.Windows.Forms.Label()
        Me.lblErnteFrüh = New System.Windows.Forms.Label()
        Me.lblErnteGesamt = New System.Windows.Forms.Label()
        Me.GroupBeurteilung = New System.Windows.Forms.GroupBox()
        Me.txtVarroaBefall = New System.Windows.Forms.TextBox()
        Me.lblVarroabefall = New System.Windows.Forms.Label()
        Me.txtPropolis = New System.Windows.Forms.TextBox()
        Me.lblPropolis = New System.Windows.Forms.Label()
        Me.txtWirrbau = New System.Windows.Forms.TextBox()
        Me.lblWirrbau = New System.Windows.Forms.Label()
        Me.txtVitalitätBrut = New System.Windows.Forms.TextBox()
        Me.txtVitalitätBienen = New System.Windows.Forms.TextBox()
        Me.lblVitalitätBrut = New System.Windows.Forms.Label()
        Me.lblVitalitätBienen = New System.Windows.Forms.Label()
        Me.txtFruchtbarkeit = New System.Windows.Forms.TextBox()
        Me.lblFruchtbarkeit = New System.Windows.Forms.Label()
        Me.GroupBuckis = New System.Windows.Forms.GroupBox()
        Me.GroupVerbleib = New System.Windows.Forms.GroupBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Königinnen_PNG = New System.Windows.Forms.ImageList(Me.components)
        Me.BSMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceKoenigin = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceZuchtbuch = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourcePaarungstyp = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceBeurteilung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceRassen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceStock = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourcePaarung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceBelegstelle = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceStand = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSDrohnen = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupKönigin.SuspendLayout()
        CType(Me.PictureBoxKö, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupAbstammungAndere.SuspendLayout()
        Me.GroupBelegstelle.SuspendLayout()
        Me.GroupHonig.SuspendLayout()
        Me.GroupBeurteilung.SuspendLayout()
        Me.GroupBuckis.SuspendLayout()
        Me.GroupVerbleib.SuspendLayout()
        Me.TStrip1.SuspendLayout()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceKoenigin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceZuchtbuch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourcePaarungstyp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceBeurteilung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceRassen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourcePaarung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceBelegstelle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceStand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSDrohnen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'GroupKönigin
        '
        Me.GroupKönigin.Controls.Add(Me.lblKö)
        Me.GroupKönigin.Controls.Add(Me.txtPaarungKurz)
        Me.GroupKönigin.Controls.Add(Me.txtPaarung)
        Me.GroupKönigin.Controls.Add(Me.txtPaarungstyp)
        Me.GroupKönigin.Controls.Add(Me.lblPaarungstyp)
        Me.GroupKönigin.Controls.Add(Me.txtEiablage)
        Me.GroupKönigin.Controls.Add(Me.txtSchlupftag)
        Me.GroupKönigin.Controls.Add(Me.btnNeutral)
        Me.GroupKönigin.Controls.Add(Me.btnweiss)
        Me.GroupKönigin.Controls.Add(Me.btnblau)
        Me.GroupKönigin.Controls.Add(Me.btngrün)
        Me.GroupKönigin.Controls.Add(Me.btngelb)
        Me.GroupKönigin.Controls.Add(Me.btnrot)
        Me.GroupKönigin.Controls.Add(Me.txtRasse)
        Me.GroupKönigin.Controls.Add(Me.lblZuchtbuchnummer)
        Me.GroupKönigin.Controls.Add(Me.lblVolkID)
        Me.GroupKönigin.Controls.Add(Me.lblDatum)
        Me.GroupKönigin.Controls.Add(Me.txtZuchtbuchNr)
        Me.GroupKönigin.Controls.Add(Me.lblRasse)
        Me.GroupKönigin.Controls.Add(Me.lblErsteEilage)
        Me.GroupKönigin.Controls.Add(Me.lblGeburtsjahr)
        Me.GroupKönigin.Controls.Add(Me.txtZeichennummer)
        Me.GroupKönigin.Controls.Add(Me.lblZeichennummer)
        Me.GroupKönigin.Controls.Add(Me.lblZeichenfarbe)
        Me.GroupKönigin.Controls.Add(Me.txtPaarungstypc)
        Me.GroupKönigin.Controls.Add(Me.PictureBoxKö)
        Me.GroupKönigin.Location = New System.Drawing.Point(10, 60)
        Me.GroupKönigin.Name = "GroupKönigin"
        Me.GroupKönigin.Size = New System.Drawing.Size(485, 250)
        Me.GroupKönigin.TabIndex = 239
        Me.GroupKönigin.TabStop = False
        Me.GroupKönigin.Text = "Königin"
        '
        'lblKö
        '
        Me.lblKö.AutoSize = True
        Me.lblKö.BackColor = System.Drawing.Color.Lime
        Me.lblKö.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKö.Location = New System.Drawing.Point(380, 59)
        Me.lblKö.Name = "lblKö"
        Me.lblKö.Size = New System.Drawing.Size(16, 16)
        Me.lblKö.TabIndex = 256
        Me.lblKö.Text = "  "
        '
        'txtPaarungKurz
        '
        Me.txtPaarungKurz.Enabled = False
        Me.txtPaarungKurz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaarungKurz.Location = New System.Drawing.Point(-250, 159)
        Me.txtPaarungKurz.Name = "txtPaarungKurz"
        Me.txtPaarungKurz.Size = New System.Drawing.Size(49, 21)
        Me.txtPaarungKurz.TabIndex = 257
        '
        'txtPaarung
        '
        Me.txtPaarung.Enabled = False
        Me.txtPaarung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaarung.Location = New System.Drawing.Point(-250, 158)
        Me.txtPaarung.Name = "txtPaarung"
        Me.txtPaarung.Size = New System.Drawing.Size(33, 22)
        Me.txtPaarung.TabIndex = 249
        '
        'txtPaarungstyp
        '
        Me.txtPaarungstyp.Enabled = False
        Me.txtPaarungstyp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaarungstyp.Location = New System.Drawing.Point(-250, 159)
        Me.txtPaarungstyp.Name = "txtPaarungstyp"
        Me.txtPaarungstyp.Size = New System.Drawing.Size(49, 21)
        Me.txtPaarungstyp.TabIndex = 248
        '
        'lblPaarungstyp
        '
        Me.lblPaarungstyp.AutoSize = True
        Me.lblPaarungstyp.Location = New System.Drawing.Point(10, 227)
        Me.lblPaarungstyp.Name = "lblPaarungstyp"
        Me.lblPaarungstyp.Size = New System.Drawing.Size(111, 13)
        Me.lblPaarungstyp.TabIndex = 247
        Me.lblPaarungstyp.Text = "Art der Paarung"
        '
        'txtEiablage
        '
        Me.txtEiablage.Location = New System.Drawing.Point(160, 67)
        Me.txtEiablage.Name = "txtEiablage"
        Me.txtEiablage.Size = New System.Drawing.Size(79, 21)
        Me.txtEiablage.TabIndex = 246
        '
        'txtSchlupftag
        '
        Me.txtSchlupftag.Location = New System.Drawing.Point(160, 40)
        Me.txtSchlupftag.Name = "txtSchlupftag"
        Me.txtSchlupftag.Size = New System.Drawing.Size(79, 21)
        Me.txtSchlupftag.TabIndex = 245
        '
        'btnNeutral
        '
        Me.btnNeutral.BackColor = System.Drawing.Color.SaddleBrown
        Me.btnNeutral.Location = New System.Drawing.Point(174, 120)
        Me.btnNeutral.Name = "btnNeutral"
        Me.btnNeutral.Size = New System.Drawing.Size(20, 23)
        Me.btnNeutral.TabIndex = 197
        Me.btnNeutral.UseVisualStyleBackColor = False
        '
        'btnweiss
        '
        Me.btnweiss.BackColor = System.Drawing.Color.White
        Me.btnweiss.Location = New System.Drawing.Point(234, 120)
        Me.btnweiss.Name = "btnweiss"
        Me.btnweiss.Size = New System.Drawing.Size(20, 23)
        Me.btnweiss.TabIndex = 196
        Me.btnweiss.UseVisualStyleBackColor = False
        '
        'btnblau
        '
        Me.btnblau.BackColor = System.Drawing.Color.Blue
        Me.btnblau.Location = New System.Drawing.Point(214, 120)
        Me.btnblau.Name = "btnblau"
        Me.btnblau.Size = New System.Drawing.Size(20, 23)
        Me.btnblau.TabIndex = 195
        Me.btnblau.UseVisualStyleBackColor = False
        '
        'btngrün
        '
        Me.btngrün.BackColor = System.Drawing.Color.Lime
        Me.btngrün.Location = New System.Drawing.Point(194, 120)
        Me.btngrün.Name = "btngrün"
        Me.btngrün.Size = New System.Drawing.Size(20, 23)
        Me.btngrün.TabIndex = 194
        Me.btngrün.UseVisualStyleBackColor = False
        '
        'btngelb
        '
        Me.btngelb.BackColor = System.Drawing.Color.Yellow
        Me.btngelb.Location = New System.Drawing.Point(254, 120)
        Me.btngelb.Name = "btngelb"
        Me.btngelb.Size = New System.Drawing.Size(20, 23)
        Me.btngelb.TabIndex = 193
        Me.btngelb.UseVisualStyleBackColor = False
        '
        'btnrot
        '
        Me.btnrot.BackColor = System.Drawing.Color.Red
        Me.btnrot.Location = New System.Drawing.Point(274, 120)
        Me.btnrot.Name = "btnrot"
        Me.btnrot.Size = New System.Drawing.Size(20, 23)
        Me.btnrot.TabIndex = 192
        Me.btnrot.UseVisualStyleBackColor = False
        '
        'txtRasse
        '
        Me.txtRasse.FormattingEnabled = True
        Me.txtRasse.Location = New System.Drawing.Point(160, 13)
        Me.txtRasse.Name = "txtRasse"
        Me.txtRasse.Size = New System.Drawing.Size(141, 21)
        Me.txtRasse.TabIndex = 166
        '
        'lblZuchtbuchnummer
        '
        Me.lblZuchtbuchnummer.AutoSize = True
        Me.lblZuchtbuchnummer.Location = New System.Drawing.Point(10, 204)
        Me.lblZuchtbuchnummer.Name = "lblZuchtbuchnummer"
        Me.lblZuchtbuchnummer.Size = New System.Drawing.Size(128, 13)
        Me.lblZuchtbuchnummer.TabIndex = 168
        Me.lblZuchtbuchnummer.Text = "Zuchtbuchnummer"
        '
        'lblVolkID
        '
        Me.lblVolkID.AutoSize = True
        Me.lblVolkID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolkID.Location = New System.Drawing.Point(94, 0)
        Me.lblVolkID.Name = "lblVolkID"
        Me.lblVolkID.Size = New System.Drawing.Size(11, 13)
        Me.lblVolkID.TabIndex = 165
        Me.lblVolkID.Text = "."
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
        'txtZuchtbuchNr
        '
        Me.txtZuchtbuchNr.Enabled = False
        Me.txtZuchtbuchNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuchtbuchNr.Location = New System.Drawing.Point(160, 196)
        Me.txtZuchtbuchNr.Name = "txtZuchtbuchNr"
        Me.txtZuchtbuchNr.Size = New System.Drawing.Size(160, 21)
        Me.txtZuchtbuchNr.TabIndex = 163
        '
        'lblRasse
        '
        Me.lblRasse.AutoSize = True
        Me.lblRasse.Location = New System.Drawing.Point(10, 16)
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
        Me.txtZeichennummer.Location = New System.Drawing.Point(160, 94)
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
        Me.lblZeichenfarbe.Location = New System.Drawing.Point(10, 125)
        Me.lblZeichenfarbe.Name = "lblZeichenfarbe"
        Me.lblZeichenfarbe.Size = New System.Drawing.Size(93, 13)
        Me.lblZeichenfarbe.TabIndex = 123
        Me.lblZeichenfarbe.Text = "Zeichenfarbe"
        '
        'txtPaarungstypc
        '
        Me.txtPaarungstypc.FormattingEnabled = True
        Me.txtPaarungstypc.Location = New System.Drawing.Point(160, 219)
        Me.txtPaarungstypc.Name = "txtPaarungstypc"
        Me.txtPaarungstypc.Size = New System.Drawing.Size(203, 21)
        Me.txtPaarungstypc.TabIndex = 248
        '
        'PictureBoxKö
        '
        Me.PictureBoxKö.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxKö.Location = New System.Drawing.Point(303, 9)
        Me.PictureBoxKö.Name = "PictureBoxKö"
        Me.PictureBoxKö.Size = New System.Drawing.Size(154, 202)
        Me.PictureBoxKö.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxKö.TabIndex = 189
        Me.PictureBoxKö.TabStop = False
        Me.PictureBoxKö.WaitOnLoad = True
        '
        'lblPedigree
        '
        Me.lblPedigree.AutoSize = True
        Me.lblPedigree.Location = New System.Drawing.Point(6, 65)
        Me.lblPedigree.Name = "lblPedigree"
        Me.lblPedigree.Size = New System.Drawing.Size(65, 13)
        Me.lblPedigree.TabIndex = 247
        Me.lblPedigree.Text = "Pedigree"
        Me.lblPedigree.Visible = False
        '
        'lblAbstammung_D
        '
        Me.lblAbstammung_D.AutoSize = True
        Me.lblAbstammung_D.Location = New System.Drawing.Point(6, 42)
        Me.lblAbstammung_D.Name = "lblAbstammung_D"
        Me.lblAbstammung_D.Size = New System.Drawing.Size(109, 13)
        Me.lblAbstammung_D.TabIndex = 246
        Me.lblAbstammung_D.Text = "Abstammung_D"
        '
        'txtBuckiPedigree
        '
        Me.txtBuckiPedigree.Location = New System.Drawing.Point(160, 57)
        Me.txtBuckiPedigree.Multiline = True
        Me.txtBuckiPedigree.Name = "txtBuckiPedigree"
        Me.txtBuckiPedigree.Size = New System.Drawing.Size(434, 21)
        Me.txtBuckiPedigree.TabIndex = 243
        Me.txtBuckiPedigree.Visible = False
        '
        'lblAbstammung_M
        '
        Me.lblAbstammung_M.AutoSize = True
        Me.lblAbstammung_M.Location = New System.Drawing.Point(6, 19)
        Me.lblAbstammung_M.Name = "lblAbstammung_M"
        Me.lblAbstammung_M.Size = New System.Drawing.Size(110, 13)
        Me.lblAbstammung_M.TabIndex = 245
        Me.lblAbstammung_M.Text = "Abstammung_M"
        '
        'txtAbStammungMutter
        '
        Me.txtAbStammungMutter.Location = New System.Drawing.Point(160, 11)
        Me.txtAbStammungMutter.Multiline = True
        Me.txtAbStammungMutter.Name = "txtAbStammungMutter"
        Me.txtAbStammungMutter.Size = New System.Drawing.Size(434, 21)
        Me.txtAbStammungMutter.TabIndex = 234
        '
        'txtAbStammungDrohn
        '
        Me.txtAbStammungDrohn.Location = New System.Drawing.Point(160, 34)
        Me.txtAbStammungDrohn.Multiline = True
        Me.txtAbStammungDrohn.Name = "txtAbStammungDrohn"
        Me.txtAbStammungDrohn.Size = New System.Drawing.Size(434, 21)
        Me.txtAbStammungDrohn.TabIndex = 242
        '
        'txtGF
        '
        Me.txtGF.Location = New System.Drawing.Point(765, 36)
        Me.txtGF.Name = "txtGF"
        Me.txtGF.Size = New System.Drawing.Size(46, 21)
        Me.txtGF.TabIndex = 260
        '
        'txtLinie
        '
        Me.txtLinie.Location = New System.Drawing.Point(602, 36)
        Me.txtLinie.Name = "txtLinie"
        Me.txtLinie.Size = New System.Drawing.Size(46, 21)
        Me.txtLinie.TabIndex = 259
        '
        'lblGF
        '
        Me.lblGF.AutoSize = True
        Me.lblGF.Location = New System.Drawing.Point(761, 17)
        Me.lblGF.Name = "lblGF"
        Me.lblGF.Size = New System.Drawing.Size(119, 13)
        Me.lblGF.TabIndex = 258
        Me.lblGF.Text = "Generationsfolge"
        '
        'lblLinie
        '
        Me.lblLinie.AutoSize = True
        Me.lblLinie.Location = New System.Drawing.Point(608, 17)
        Me.lblLinie.Name = "lblLinie"
        Me.lblLinie.Size = New System.Drawing.Size(38, 13)
        Me.lblLinie.TabIndex = 257
        Me.lblLinie.Text = "Linie"
        '
        'radioOther
        '
        Me.radioOther.AutoSize = True
        Me.radioOther.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.radioOther.Location = New System.Drawing.Point(774, 35)
        Me.radioOther.Name = "radioOther"
        Me.radioOther.Size = New System.Drawing.Size(108, 17)
        Me.radioOther.TabIndex = 254
        Me.radioOther.TabStop = True
        Me.radioOther.Text = "Andere         "
        Me.radioOther.UseVisualStyleBackColor = True
        '
        'GroupAbstammungAndere
        '
        Me.GroupAbstammungAndere.Controls.Add(Me.TextBox1)
        Me.GroupAbstammungAndere.Controls.Add(Me.btnAnPaarung)
        Me.GroupAbstammungAndere.Controls.Add(Me.btnMutter)
        Me.GroupAbstammungAndere.Controls.Add(Me.txtLV4A)
        Me.GroupAbstammungAndere.Controls.Add(Me.txtGF)
        Me.GroupAbstammungAndere.Controls.Add(Me.lblJahr)
        Me.GroupAbstammungAndere.Controls.Add(Me.txtZ4A)
        Me.GroupAbstammungAndere.Controls.Add(Me.lblGF)
        Me.GroupAbstammungAndere.Controls.Add(Me.txtLinie)
        Me.GroupAbstammungAndere.Controls.Add(Me.txtNr4A)
        Me.GroupAbstammungAndere.Controls.Add(Me.lblZuchtbuchNr)
        Me.GroupAbstammungAndere.Controls.Add(Me.lblKö1a)
        Me.GroupAbstammungAndere.Controls.Add(Me.txtJ4A)
        Me.GroupAbstammungAndere.Controls.Add(Me.lblLinie)
        Me.GroupAbstammungAndere.Controls.Add(Me.LV1ATextBox)
        Me.GroupAbstammungAndere.Controls.Add(Me.Z1ATextBox)
        Me.GroupAbstammungAndere.Controls.Add(Me.NR1ATextBox)
        Me.GroupAbstammungAndere.Controls.Add(Me.J1ATextBox)
        Me.GroupAbstammungAndere.Controls.Add(Me.lblLandesverband)
        Me.GroupAbstammungAndere.Controls.Add(Me.lblZuechter)
        Me.GroupAbstammungAndere.Controls.Add(Me.lblAnpaarung4A)
        Me.GroupAbstammungAndere.Controls.Add(Me.lblMutter2A)
        Me.GroupAbstammungAndere.Controls.Add(Me.LV2ATextBox)
        Me.GroupAbstammungAndere.Controls.Add(Me.Z2ATextBox)
        Me.GroupAbstammungAndere.Controls.Add(Me.NR2ATextBox)
        Me.GroupAbstammungAndere.Controls.Add(Me.J2ATextBox)
        Me.GroupAbstammungAndere.Controls.Add(Me.LV4ATextBox)
        Me.GroupAbstammungAndere.Controls.Add(Me.Z4ATextBox)
        Me.GroupAbstammungAndere.Controls.Add(Me.NR4ATextBox)
        Me.GroupAbstammungAndere.Controls.Add(Me.J4ATextBox)
        Me.GroupAbstammungAndere.Location = New System.Drawing.Point(10, 320)
        Me.GroupAbstammungAndere.Name = "GroupAbstammungAndere"
        Me.GroupAbstammungAndere.Size = New System.Drawing.Size(986, 121)
        Me.GroupAbstammungAndere.TabIndex = 252
        Me.GroupAbstammungAndere.TabStop = False
        Me.GroupAbstammungAndere.Text = "Abstammung"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(865, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(110, 21)
        Me.TextBox1.TabIndex = 274
        Me.TextBox1.Visible = False
        '
        'btnAnPaarung
        '
        Me.btnAnPaarung.Location = New System.Drawing.Point(542, 82)
        Me.btnAnPaarung.Name = "btnAnPaarung"
        Me.btnAnPaarung.Size = New System.Drawing.Size(21, 21)
        Me.btnAnPaarung.TabIndex = 273
        Me.btnAnPaarung.Text = "?"
        Me.btnAnPaarung.UseVisualStyleBackColor = True
        '
        'btnMutter
        '
        Me.btnMutter.Location = New System.Drawing.Point(542, 59)
        Me.btnMutter.Name = "btnMutter"
        Me.btnMutter.Size = New System.Drawing.Size(21, 21)
        Me.btnMutter.TabIndex = 272
        Me.btnMutter.Text = "?"
        Me.btnMutter.UseVisualStyleBackColor = True
        '
        'txtLV4A
        '
        Me.txtLV4A.BackColor = System.Drawing.Color.Khaki
        Me.txtLV4A.Location = New System.Drawing.Point(160, 100)
        Me.txtLV4A.Name = "txtLV4A"
        Me.txtLV4A.Size = New System.Drawing.Size(80, 21)
        Me.txtLV4A.TabIndex = 268
        '
        'lblJahr
        '
        Me.lblJahr.AutoSize = True
        Me.lblJahr.BackColor = System.Drawing.Color.LemonChiffon
        Me.lblJahr.ForeColor = System.Drawing.Color.Black
        Me.lblJahr.Location = New System.Drawing.Point(463, 17)
        Me.lblJahr.Name = "lblJahr"
        Me.lblJahr.Size = New System.Drawing.Size(67, 13)
        Me.lblJahr.TabIndex = 267
        Me.lblJahr.Text = "Jahrgang"
        '
        'txtZ4A
        '
        Me.txtZ4A.BackColor = System.Drawing.Color.Khaki
        Me.txtZ4A.Location = New System.Drawing.Point(256, 100)
        Me.txtZ4A.Name = "txtZ4A"
        Me.txtZ4A.Size = New System.Drawing.Size(80, 21)
        Me.txtZ4A.TabIndex = 269
        '
        'txtNr4A
        '
        Me.txtNr4A.BackColor = System.Drawing.Color.Khaki
        Me.txtNr4A.Location = New System.Drawing.Point(361, 100)
        Me.txtNr4A.Name = "txtNr4A"
        Me.txtNr4A.Size = New System.Drawing.Size(80, 21)
        Me.txtNr4A.TabIndex = 270
        '
        'lblZuchtbuchNr
        '
        Me.lblZuchtbuchNr.AutoSize = True
        Me.lblZuchtbuchNr.BackColor = System.Drawing.Color.LemonChiffon
        Me.lblZuchtbuchNr.ForeColor = System.Drawing.Color.Black
        Me.lblZuchtbuchNr.Location = New System.Drawing.Point(358, 17)
        Me.lblZuchtbuchNr.Name = "lblZuchtbuchNr"
        Me.lblZuchtbuchNr.Size = New System.Drawing.Size(48, 13)
        Me.lblZuchtbuchNr.TabIndex = 266
        Me.lblZuchtbuchNr.Text = "ZB-Nr."
        '
        'lblKö1a
        '
        Me.lblKö1a.AutoSize = True
        Me.lblKö1a.Location = New System.Drawing.Point(10, 44)
        Me.lblKö1a.Name = "lblKö1a"
        Me.lblKö1a.Size = New System.Drawing.Size(87, 13)
        Me.lblKö1a.TabIndex = 265
        Me.lblKö1a.Text = "Königin (1a)"
        '
        'txtJ4A
        '
        Me.txtJ4A.BackColor = System.Drawing.Color.Khaki
        Me.txtJ4A.Location = New System.Drawing.Point(456, 100)
        Me.txtJ4A.Name = "txtJ4A"
        Me.txtJ4A.Size = New System.Drawing.Size(80, 21)
        Me.txtJ4A.TabIndex = 271
        '
        'LV1ATextBox
        '
        Me.LV1ATextBox.BackColor = System.Drawing.Color.White
        Me.LV1ATextBox.Enabled = False
        Me.LV1ATextBox.Location = New System.Drawing.Point(160, 36)
        Me.LV1ATextBox.Name = "LV1ATextBox"
        Me.LV1ATextBox.Size = New System.Drawing.Size(80, 21)
        Me.LV1ATextBox.TabIndex = 261
        '
        'Z1ATextBox
        '
        Me.Z1ATextBox.BackColor = System.Drawing.Color.White
        Me.Z1ATextBox.Enabled = False
        Me.Z1ATextBox.Location = New System.Drawing.Point(256, 36)
        Me.Z1ATextBox.Name = "Z1ATextBox"
        Me.Z1ATextBox.Size = New System.Drawing.Size(80, 21)
        Me.Z1ATextBox.TabIndex = 262
        '
        'NR1ATextBox
        '
        Me.NR1ATextBox.BackColor = System.Drawing.Color.White
        Me.NR1ATextBox.Enabled = False
        Me.NR1ATextBox.Location = New System.Drawing.Point(361, 36)
        Me.NR1ATextBox.Name = "NR1ATextBox"
        Me.NR1ATextBox.Size = New System.Drawing.Size(80, 21)
        Me.NR1ATextBox.TabIndex = 263
        '
        'J1ATextBox
        '
        Me.J1ATextBox.BackColor = System.Drawing.Color.White
        Me.J1ATextBox.Enabled = False
        Me.J1ATextBox.Location = New System.Drawing.Point(456, 36)
        Me.J1ATextBox.Name = "J1ATextBox"
        Me.J1ATextBox.Size = New System.Drawing.Size(80, 21)
        Me.J1ATextBox.TabIndex = 264
        '
        'lblLandesverband
        '
        Me.lblLandesverband.AutoSize = True
        Me.lblLandesverband.BackColor = System.Drawing.Color.LemonChiffon
        Me.lblLandesverband.ForeColor = System.Drawing.Color.Black
        Me.lblLandesverband.Location = New System.Drawing.Point(127, 17)
        Me.lblLandesverband.Name = "lblLandesverband"
        Me.lblLandesverband.Size = New System.Drawing.Size(107, 13)
        Me.lblLandesverband.TabIndex = 260
        Me.lblLandesverband.Text = "Landesverband"
        '
        'lblZuechter
        '
        Me.lblZuechter.AutoSize = True
        Me.lblZuechter.BackColor = System.Drawing.Color.LemonChiffon
        Me.lblZuechter.ForeColor = System.Drawing.Color.Black
        Me.lblZuechter.Location = New System.Drawing.Point(271, 17)
        Me.lblZuechter.Name = "lblZuechter"
        Me.lblZuechter.Size = New System.Drawing.Size(57, 13)
        Me.lblZuechter.TabIndex = 259
        Me.lblZuechter.Text = "Züchter"
        '
        'lblAnpaarung4A
        '
        Me.lblAnpaarung4A.AutoSize = True
        Me.lblAnpaarung4A.Location = New System.Drawing.Point(10, 90)
        Me.lblAnpaarung4A.Name = "lblAnpaarung4A"
        Me.lblAnpaarung4A.Size = New System.Drawing.Size(106, 13)
        Me.lblAnpaarung4A.TabIndex = 253
        Me.lblAnpaarung4A.Text = "Anpaarung(4a)"
        '
        'lblMutter2A
        '
        Me.lblMutter2A.AutoSize = True
        Me.lblMutter2A.Location = New System.Drawing.Point(10, 67)
        Me.lblMutter2A.Name = "lblMutter2A"
        Me.lblMutter2A.Size = New System.Drawing.Size(81, 13)
        Me.lblMutter2A.TabIndex = 252
        Me.lblMutter2A.Text = "Mutter (2a)"
        '
        'LV2ATextBox
        '
        Me.LV2ATextBox.BackColor = System.Drawing.Color.White
        Me.LV2ATextBox.Location = New System.Drawing.Point(160, 59)
        Me.LV2ATextBox.Name = "LV2ATextBox"
        Me.LV2ATextBox.Size = New System.Drawing.Size(80, 21)
        Me.LV2ATextBox.TabIndex = 160
        '
        'Z2ATextBox
        '
        Me.Z2ATextBox.BackColor = System.Drawing.Color.White
        Me.Z2ATextBox.Location = New System.Drawing.Point(256, 59)
        Me.Z2ATextBox.Name = "Z2ATextBox"
        Me.Z2ATextBox.Size = New System.Drawing.Size(80, 21)
        Me.Z2ATextBox.TabIndex = 162
        '
        'NR2ATextBox
        '
        Me.NR2ATextBox.BackColor = System.Drawing.Color.White
        Me.NR2ATextBox.Location = New System.Drawing.Point(361, 59)
        Me.NR2ATextBox.Name = "NR2ATextBox"
        Me.NR2ATextBox.Size = New System.Drawing.Size(80, 21)
        Me.NR2ATextBox.TabIndex = 164
        '
        'J2ATextBox
        '
        Me.J2ATextBox.BackColor = System.Drawing.Color.White
        Me.J2ATextBox.Location = New System.Drawing.Point(456, 59)
        Me.J2ATextBox.Name = "J2ATextBox"
        Me.J2ATextBox.Size = New System.Drawing.Size(80, 21)
        Me.J2ATextBox.TabIndex = 166
        '
        'LV4ATextBox
        '
        Me.LV4ATextBox.BackColor = System.Drawing.Color.White
        Me.LV4ATextBox.Location = New System.Drawing.Point(160, 82)
        Me.LV4ATextBox.Name = "LV4ATextBox"
        Me.LV4ATextBox.Size = New System.Drawing.Size(80, 21)
        Me.LV4ATextBox.TabIndex = 168
        '
        'Z4ATextBox
        '
        Me.Z4ATextBox.BackColor = System.Drawing.Color.White
        Me.Z4ATextBox.Location = New System.Drawing.Point(256, 82)
        Me.Z4ATextBox.Name = "Z4ATextBox"
        Me.Z4ATextBox.Size = New System.Drawing.Size(80, 21)
        Me.Z4ATextBox.TabIndex = 170
        '
        'NR4ATextBox
        '
        Me.NR4ATextBox.BackColor = System.Drawing.Color.White
        Me.NR4ATextBox.Location = New System.Drawing.Point(361, 82)
        Me.NR4ATextBox.Name = "NR4ATextBox"
        Me.NR4ATextBox.Size = New System.Drawing.Size(80, 21)
        Me.NR4ATextBox.TabIndex = 172
        '
        'J4ATextBox
        '
        Me.J4ATextBox.BackColor = System.Drawing.Color.White
        Me.J4ATextBox.Location = New System.Drawing.Point(456, 82)
        Me.J4ATextBox.Name = "J4ATextBox"
        Me.J4ATextBox.Size = New System.Drawing.Size(80, 21)
        Me.J4ATextBox.TabIndex = 174
        '
        'radioBuckfast
        '
        Me.radioBuckfast.AutoSize = True
        Me.radioBuckfast.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.radioBuckfast.Location = New System.Drawing.Point(774, 12)
        Me.radioBuckfast.Name = "radioBuckfast"
        Me.radioBuckfast.Size = New System.Drawing.Size(117, 17)
        Me.radioBuckfast.TabIndex = 251
        Me.radioBuckfast.TabStop = True
        Me.radioBuckfast.Text = "Buckfast         "
        Me.radioBuckfast.UseVisualStyleBackColor = True
        '
        'GroupBelegstelle
        '
        Me.GroupBelegstelle.Controls.Add(Me.chkBuckfast)
        Me.GroupBelegstelle.Controls.Add(Me.txtBelegstelleKurzbez)
        Me.GroupBelegstelle.Controls.Add(Me.btnübernehmen)
        Me.GroupBelegstelle.Controls.Add(Me.txtBelegPaartyp)
        Me.GroupBelegstelle.Controls.Add(Me.txtBelegstelle)
        Me.GroupBelegstelle.Controls.Add(Me.lblBelegstelleKurz)
        Me.GroupBelegstelle.Controls.Add(Me.txtBelegKurz)
        Me.GroupBelegstelle.Controls.Add(Me.txtBelegstellenID)
        Me.GroupBelegstelle.Controls.Add(Me.lblBelegstellenNr)
        Me.GroupBelegstelle.Controls.Add(Me.lblBelegstelle)
        Me.GroupBelegstelle.Controls.Add(Me.txtBelegstellenNr)
        Me.GroupBelegstelle.Location = New System.Drawing.Point(10, 540)
        Me.GroupBelegstelle.Name = "GroupBelegstelle"
        Me.GroupBelegstelle.Size = New System.Drawing.Size(600, 90)
        Me.GroupBelegstelle.TabIndex = 255
        Me.GroupBelegstelle.TabStop = False
        '
        'chkBuckfast
        '
        Me.chkBuckfast.AutoSize = True
        Me.chkBuckfast.Location = New System.Drawing.Point(512, 45)
        Me.chkBuckfast.Name = "chkBuckfast"
        Me.chkBuckfast.Size = New System.Drawing.Size(82, 17)
        Me.chkBuckfast.TabIndex = 275
        Me.chkBuckfast.Text = "Buckfast"
        Me.chkBuckfast.UseVisualStyleBackColor = True
        Me.chkBuckfast.Visible = False
        '
        'txtBelegstelleKurzbez
        '
        Me.txtBelegstelleKurzbez.Location = New System.Drawing.Point(395, 41)
        Me.txtBelegstelleKurzbez.Name = "txtBelegstelleKurzbez"
        Me.txtBelegstelleKurzbez.Size = New System.Drawing.Size(71, 21)
        Me.txtBelegstelleKurzbez.TabIndex = 275
        Me.txtBelegstelleKurzbez.Visible = False
        '
        'btnübernehmen
        '
        Me.btnübernehmen.BackColor = System.Drawing.Color.LemonChiffon
        Me.btnübernehmen.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnübernehmen.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnübernehmen.Location = New System.Drawing.Point(256, 61)
        Me.btnübernehmen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnübernehmen.Name = "btnübernehmen"
        Me.btnübernehmen.Size = New System.Drawing.Size(223, 20)
        Me.btnübernehmen.TabIndex = 274
        Me.btnübernehmen.Text = "Anpaarung übernehmen ?"
        Me.btnübernehmen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnübernehmen.UseVisualStyleBackColor = False
        '
        'txtBelegPaartyp
        '
        Me.txtBelegPaartyp.Location = New System.Drawing.Point(318, 61)
        Me.txtBelegPaartyp.Name = "txtBelegPaartyp"
        Me.txtBelegPaartyp.Size = New System.Drawing.Size(58, 21)
        Me.txtBelegPaartyp.TabIndex = 255
        Me.txtBelegPaartyp.Visible = False
        '
        'txtBelegstelle
        '
        Me.txtBelegstelle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBelegstelle.FormattingEnabled = True
        Me.txtBelegstelle.Location = New System.Drawing.Point(160, 15)
        Me.txtBelegstelle.MaxLength = 40
        Me.txtBelegstelle.Name = "txtBelegstelle"
        Me.txtBelegstelle.Size = New System.Drawing.Size(434, 21)
        Me.txtBelegstelle.TabIndex = 254
        '
        'lblBelegstelleKurz
        '
        Me.lblBelegstelleKurz.AutoSize = True
        Me.lblBelegstelleKurz.Location = New System.Drawing.Point(10, 67)
        Me.lblBelegstelleKurz.Name = "lblBelegstelleKurz"
        Me.lblBelegstelleKurz.Size = New System.Drawing.Size(112, 13)
        Me.lblBelegstelleKurz.TabIndex = 243
        Me.lblBelegstelleKurz.Text = "Belegstelle kurz"
        '
        'txtBelegKurz
        '
        Me.txtBelegKurz.Enabled = False
        Me.txtBelegKurz.Location = New System.Drawing.Point(160, 61)
        Me.txtBelegKurz.MaxLength = 10
        Me.txtBelegKurz.Name = "txtBelegKurz"
        Me.txtBelegKurz.Size = New System.Drawing.Size(54, 21)
        Me.txtBelegKurz.TabIndex = 242
        '
        'txtBelegstellenID
        '
        Me.txtBelegstellenID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBelegstellenID.Location = New System.Drawing.Point(256, 38)
        Me.txtBelegstellenID.MaxLength = 25
        Me.txtBelegstellenID.Name = "txtBelegstellenID"
        Me.txtBelegstellenID.Size = New System.Drawing.Size(117, 21)
        Me.txtBelegstellenID.TabIndex = 233
        Me.txtBelegstellenID.Visible = False
        '
        'lblBelegstellenNr
        '
        Me.lblBelegstellenNr.AutoSize = True
        Me.lblBelegstellenNr.Location = New System.Drawing.Point(10, 44)
        Me.lblBelegstellenNr.Name = "lblBelegstellenNr"
        Me.lblBelegstellenNr.Size = New System.Drawing.Size(112, 13)
        Me.lblBelegstellenNr.TabIndex = 162
        Me.lblBelegstellenNr.Text = "Belegstellen-Nr."
        '
        'lblBelegstelle
        '
        Me.lblBelegstelle.AutoSize = True
        Me.lblBelegstelle.Location = New System.Drawing.Point(10, 22)
        Me.lblBelegstelle.Name = "lblBelegstelle"
        Me.lblBelegstelle.Size = New System.Drawing.Size(79, 13)
        Me.lblBelegstelle.TabIndex = 160
        Me.lblBelegstelle.Text = "Belegstelle"
        '
        'txtBelegstellenNr
        '
        Me.txtBelegstellenNr.Enabled = False
        Me.txtBelegstellenNr.Location = New System.Drawing.Point(160, 38)
        Me.txtBelegstellenNr.MaxLength = 10
        Me.txtBelegstellenNr.Name = "txtBelegstellenNr"
        Me.txtBelegstellenNr.Size = New System.Drawing.Size(54, 21)
        Me.txtBelegstellenNr.TabIndex = 161
        '
        'lblVerbleib
        '
        Me.lblVerbleib.AutoSize = True
        Me.lblVerbleib.Location = New System.Drawing.Point(10, 23)
        Me.lblVerbleib.Name = "lblVerbleib"
        Me.lblVerbleib.Size = New System.Drawing.Size(61, 13)
        Me.lblVerbleib.TabIndex = 248
        Me.lblVerbleib.Text = "Verbleib"
        '
        'txtVerbleib
        '
        Me.txtVerbleib.Location = New System.Drawing.Point(160, 15)
        Me.txtVerbleib.MaxLength = 50
        Me.txtVerbleib.Name = "txtVerbleib"
        Me.txtVerbleib.Size = New System.Drawing.Size(434, 21)
        Me.txtVerbleib.TabIndex = 244
        '
        'txtVolksstärke
        '
        Me.txtVolksstärke.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVolksstärke.Location = New System.Drawing.Point(185, 135)
        Me.txtVolksstärke.MaxLength = 4
        Me.txtVolksstärke.Name = "txtVolksstärke"
        Me.txtVolksstärke.Size = New System.Drawing.Size(59, 22)
        Me.txtVolksstärke.TabIndex = 266
        Me.txtVolksstärke.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblZuchtwerVolksstärke
        '
        Me.lblZuchtwerVolksstärke.AutoSize = True
        Me.lblZuchtwerVolksstärke.BackColor = System.Drawing.Color.LemonChiffon
        Me.lblZuchtwerVolksstärke.ForeColor = System.Drawing.Color.Black
        Me.lblZuchtwerVolksstärke.Location = New System.Drawing.Point(6, 144)
        Me.lblZuchtwerVolksstärke.Name = "lblZuchtwerVolksstärke"
        Me.lblZuchtwerVolksstärke.Size = New System.Drawing.Size(84, 13)
        Me.lblZuchtwerVolksstärke.TabIndex = 267
        Me.lblZuchtwerVolksstärke.Text = "Volksstärke"
        '
        'txtFrühjahrsentwicklung
        '
        Me.txtFrühjahrsentwicklung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFrühjahrsentwicklung.Location = New System.Drawing.Point(185, 112)
        Me.txtFrühjahrsentwicklung.MaxLength = 4
        Me.txtFrühjahrsentwicklung.Name = "txtFrühjahrsentwicklung"
        Me.txtFrühjahrsentwicklung.Size = New System.Drawing.Size(59, 22)
        Me.txtFrühjahrsentwicklung.TabIndex = 264
        Me.txtFrühjahrsentwicklung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWinterfestigkeit
        '
        Me.txtWinterfestigkeit.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWinterfestigkeit.Location = New System.Drawing.Point(185, 89)
        Me.txtWinterfestigkeit.MaxLength = 4
        Me.txtWinterfestigkeit.Name = "txtWinterfestigkeit"
        Me.txtWinterfestigkeit.Size = New System.Drawing.Size(59, 22)
        Me.txtWinterfestigkeit.TabIndex = 262
        Me.txtWinterfestigkeit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblZuchtwerFrühjahrsentwicklung
        '
        Me.lblZuchtwerFrühjahrsentwicklung.AutoSize = True
        Me.lblZuchtwerFrühjahrsentwicklung.Location = New System.Drawing.Point(6, 120)
        Me.lblZuchtwerFrühjahrsentwicklung.Name = "lblZuchtwerFrühjahrsentwicklung"
        Me.lblZuchtwerFrühjahrsentwicklung.Size = New System.Drawing.Size(149, 13)
        Me.lblZuchtwerFrühjahrsentwicklung.TabIndex = 265
        Me.lblZuchtwerFrühjahrsentwicklung.Text = "Frühjahrsentwicklung"
        '
        'lblZuchtwertWinterfestigkeit
        '
        Me.lblZuchtwertWinterfestigkeit.AutoSize = True
        Me.lblZuchtwertWinterfestigkeit.Location = New System.Drawing.Point(6, 98)
        Me.lblZuchtwertWinterfestigkeit.Name = "lblZuchtwertWinterfestigkeit"
        Me.lblZuchtwertWinterfestigkeit.Size = New System.Drawing.Size(112, 13)
        Me.lblZuchtwertWinterfestigkeit.TabIndex = 263
        Me.lblZuchtwertWinterfestigkeit.Text = "Winterfestigkeit"
        '
        'txtSchwarmneigung
        '
        Me.txtSchwarmneigung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchwarmneigung.Location = New System.Drawing.Point(185, 66)
        Me.txtSchwarmneigung.MaxLength = 4
        Me.txtSchwarmneigung.Name = "txtSchwarmneigung"
        Me.txtSchwarmneigung.Size = New System.Drawing.Size(59, 22)
        Me.txtSchwarmneigung.TabIndex = 261
        Me.txtSchwarmneigung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSanftmut
        '
        Me.txtSanftmut.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSanftmut.Location = New System.Drawing.Point(185, 20)
        Me.txtSanftmut.MaxLength = 4
        Me.txtSanftmut.Name = "txtSanftmut"
        Me.txtSanftmut.Size = New System.Drawing.Size(59, 22)
        Me.txtSanftmut.TabIndex = 260
        Me.txtSanftmut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWabensitz
        '
        Me.txtWabensitz.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWabensitz.Location = New System.Drawing.Point(185, 43)
        Me.txtWabensitz.MaxLength = 4
        Me.txtWabensitz.Name = "txtWabensitz"
        Me.txtWabensitz.Size = New System.Drawing.Size(59, 22)
        Me.txtWabensitz.TabIndex = 259
        Me.txtWabensitz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblZuchtwertSanftmut
        '
        Me.lblZuchtwertSanftmut.AutoSize = True
        Me.lblZuchtwertSanftmut.BackColor = System.Drawing.Color.LemonChiffon
        Me.lblZuchtwertSanftmut.ForeColor = System.Drawing.Color.Black
        Me.lblZuchtwertSanftmut.Location = New System.Drawing.Point(6, 29)
        Me.lblZuchtwertSanftmut.Name = "lblZuchtwertSanftmut"
        Me.lblZuchtwertSanftmut.Size = New System.Drawing.Size(66, 13)
        Me.lblZuchtwertSanftmut.TabIndex = 257
        Me.lblZuchtwertSanftmut.Text = "Sanftmut"
        '
        'lblZuchtwertSchwarmneigung
        '
        Me.lblZuchtwertSchwarmneigung.AutoSize = True
        Me.lblZuchtwertSchwarmneigung.BackColor = System.Drawing.Color.LemonChiffon
        Me.lblZuchtwertSchwarmneigung.ForeColor = System.Drawing.Color.Black
        Me.lblZuchtwertSchwarmneigung.Location = New System.Drawing.Point(6, 75)
        Me.lblZuchtwertSchwarmneigung.Name = "lblZuchtwertSchwarmneigung"
        Me.lblZuchtwertSchwarmneigung.Size = New System.Drawing.Size(118, 13)
        Me.lblZuchtwertSchwarmneigung.TabIndex = 258
        Me.lblZuchtwertSchwarmneigung.Text = "Schwarmneigung"
        '
        'lblZuchtwertWabensitz
        '
        Me.lblZuchtwertWabensitz.AutoSize = True
        Me.lblZuchtwertWabensitz.BackColor = System.Drawing.Color.LemonChiffon
        Me.lblZuchtwertWabensitz.ForeColor = System.Drawing.Color.Black
        Me.lblZuchtwertWabensitz.Location = New System.Drawing.Point(6, 52)
        Me.lblZuchtwertWabensitz.Name = "lblZuchtwertWabensitz"
        Me.lblZuchtwertWabensitz.Size = New System.Drawing.Size(74, 13)
        Me.lblZuchtwertWabensitz.TabIndex = 256
        Me.lblZuchtwertWabensitz.Text = "Wabensitz"
        '
        'GroupHonig
        '
        Me.GroupHonig.Controls.Add(Me.Label2)
        Me.GroupHonig.Controls.Add(Me.lblKg3)
        Me.GroupHonig.Controls.Add(Me.lblKg2)
        Me.GroupHonig.Controls.Add(Me.lblKg1)
        Me.GroupHonig.Controls.Add(Me.txtHonigGesamt)
        Me.GroupHonig.Controls.Add(Me.txtHonigErtragSommer)
        Me.GroupHonig.Controls.Add(Me.lblErnteSpät)
        Me.GroupHonig.Controls.Add(Me.txtHonigErtragFrüh)
        Me.GroupHonig.Controls.Add(Me.txtHonigErtragSpät)
        Me.GroupHonig.Controls.Add(Me.lblErnteSommer)
        Me.GroupHonig.Controls.Add(Me.lblErnteFrüh)
        Me.GroupHonig.Controls.Add(Me.lblErnteGesamt)
        Me.GroupHonig.Location = New System.Drawing.Point(621, 450)
        Me.GroupHonig.Name = "GroupHonig"
        Me.GroupHonig.Size = New System.Drawing.Size(375, 130)
        Me.GroupHonig.TabIndex = 268
        Me.GroupHonig.TabStop = False
        Me.GroupHonig.Text = "Honig"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(339, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Kg"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKg3
        '
        Me.lblKg3.AutoSize = True
        Me.lblKg3.Location = New System.Drawing.Point(339, 71)
        Me.lblKg3.Name = "lblKg3"
        Me.lblKg3.Size = New System.Drawing.Size(23, 13)
        Me.lblKg3.TabIndex = 22
        Me.lblKg3.Text = "Kg"
        Me.lblKg3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKg2
        '
        Me.lblKg2.AutoSize = True
        Me.lblKg2.Location = New System.Drawing.Point(339, 45)
        Me.lblKg2.Name = "lblKg2"
        Me.lblKg2.Size = New System.Drawing.Size(23, 13)
        Me.lblKg2.TabIndex = 21
        Me.lblKg2.Text = "Kg"
        Me.lblKg2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKg1
        '
        Me.lblKg1.AutoSize = True
        Me.lblKg1.Location = New System.Drawing.Point(339, 18)
        Me.lblKg1.Name = "lblKg1"
        Me.lblKg1.Size = New System.Drawing.Size(23, 13)
        Me.lblKg1.TabIndex = 20
        Me.lblKg1.Text = "Kg"
        Me.lblKg1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtHonigGesamt
        '
        Me.txtHonigGesamt.Enabled = False
        Me.txtHonigGesamt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigGesamt.Location = New System.Drawing.Point(230, 90)
        Me.txtHonigGesamt.Name = "txtHonigGesamt"
        Me.txtHonigGesamt.Size = New System.Drawing.Size(100, 22)
        Me.txtHonigGesamt.TabIndex = 32
        Me.txtHonigGesamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHonigErtragSommer
        '
        Me.txtHonigErtragSommer.Enabled = False
        Me.txtHonigErtragSommer.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragSommer.Location = New System.Drawing.Point(255, 36)
        Me.txtHonigErtragSommer.Name = "txtHonigErtragSommer"
        Me.txtHonigErtragSommer.Size = New System.Drawing.Size(75, 22)
        Me.txtHonigErtragSommer.TabIndex = 30
        Me.txtHonigErtragSommer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblErnteSpät
        '
        Me.lblErnteSpät.AutoSize = True
        Me.lblErnteSpät.BackColor = System.Drawing.Color.LemonChiffon
        Me.lblErnteSpät.ForeColor = System.Drawing.Color.Black
        Me.lblErnteSpät.Location = New System.Drawing.Point(10, 78)
        Me.lblErnteSpät.Name = "lblErnteSpät"
        Me.lblErnteSpät.Size = New System.Drawing.Size(129, 13)
        Me.lblErnteSpät.TabIndex = 19
        Me.lblErnteSpät.Text = "Ernte-Spät ab 16.8"
        '
        'txtHonigErtragFrüh
        '
        Me.txtHonigErtragFrüh.Enabled = False
        Me.txtHonigErtragFrüh.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragFrüh.Location = New System.Drawing.Point(255, 10)
        Me.txtHonigErtragFrüh.Name = "txtHonigErtragFrüh"
        Me.txtHonigErtragFrüh.Size = New System.Drawing.Size(75, 22)
        Me.txtHonigErtragFrüh.TabIndex = 29
        Me.txtHonigErtragFrüh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHonigErtragSpät
        '
        Me.txtHonigErtragSpät.Enabled = False
        Me.txtHonigErtragSpät.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragSpät.Location = New System.Drawing.Point(255, 62)
        Me.txtHonigErtragSpät.Name = "txtHonigErtragSpät"
        Me.txtHonigErtragSpät.Size = New System.Drawing.Size(75, 22)
        Me.txtHonigErtragSpät.TabIndex = 31
        Me.txtHonigErtragSpät.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblErnteSommer
        '
        Me.lblErnteSommer.AutoSize = True
        Me.lblErnteSommer.BackColor = System.Drawing.Color.LemonChiffon
        Me.lblErnteSommer.ForeColor = System.Drawing.Color.Black
        Me.lblErnteSommer.Location = New System.Drawing.Point(10, 52)
        Me.lblErnteSommer.Name = "lblErnteSommer"
        Me.lblErnteSommer.Size = New System.Drawing.Size(168, 13)
        Me.lblErnteSommer.TabIndex = 18
        Me.lblErnteSommer.Text = "Ernte-Sommer 15.6-15.8"
        '
        'lblErnteFrüh
        '
        Me.lblErnteFrüh.AutoSize = True
        Me.lblErnteFrüh.BackColor = System.Drawing.Color.LemonChiffon
        Me.lblErnteFrüh.ForeColor = System.Drawing.Color.Black
        Me.lblErnteFrüh.Location = New System.Drawing.Point(10, 25)
        Me.lblErnteFrüh.Name = "lblErnteFrüh"
        Me.lblErnteFrüh.Size = New System.Drawing.Size(116, 13)
        Me.lblErnteFrüh.TabIndex = 17
        Me.lblErnteFrüh.Text = "Ernte-Früh -15.6"
        '
        'lblErnteGesamt
        '
        Me.lblErnteGesamt.AutoSize = True
        Me.lblErnteGesamt.BackColor = System.Drawing.Color.LemonChiffon
        Me.lblErnteGesamt.ForeColor = System.Drawing.Color.Black
        Me.lblErnteGesamt.Location = New System.Drawing.Point(10, 106)
        Me.lblErnteGesamt.Name = "lblErnteGesamt"
        Me.lblErnteGesamt.Size = New System.Drawing.Size(42, 13)
        Me.lblErnteGesamt.TabIndex = 5
        Me.lblErnteGesamt.Text = "Ernte"
        '
        'GroupBeurteilung
        '
        Me.GroupBeurteilung.Controls.Add(Me.txtVarroaBefall)
        Me.GroupBeurteilung.Controls.Add(Me.lblVarroabefall)
        Me.GroupBeurteilung.Controls.Add(Me.txtPropolis)
        Me.GroupBeurteilung.Controls.Add(Me.lblPropolis)
        Me.GroupBeurteilung.Controls.Add(Me.txtWirrbau)
        Me.GroupBeurteilung.Controls.Add(Me.lblWirrbau)
        Me.GroupBeurteilung.Controls.Add(Me.txtVitalitätBrut)
        Me.GroupBeurteilung.Controls.Add(Me.txtVitalitätBienen)
        Me.GroupBeurteilung.Controls.Add(Me.lblVitalitätBrut)
        Me.GroupBeurteilung.Controls.Add(Me.lblVitalitätBienen)
        Me.GroupBeurteilung.Controls.Add(Me.txtFruchtbarkeit)
        Me.GroupBeurteilung.Controls.Add(Me.lblFruchtbarkeit)
        Me.GroupBeurteilung.Controls.Add(Me.lblZuchtwertSanftmut)
        Me.GroupBeurteilung.Controls.Add(Me.lblZuchtwertWabensitz)
        Me.GroupBeurteilung.Controls.Add(Me.txtVolksstärke)
        Me.GroupBeurteilung.Controls.Add(Me.lblZuchtwerVolksstärke)
        Me.GroupBeurteilung.Controls.Add(Me.txtWabensitz)
        Me.GroupBeurteilung.Controls.Add(Me.txtFrühjahrsentwicklung)
        Me.GroupBeurteilung.Controls.Add(Me.txtSanftmut)
        Me.GroupBeurteilung.Controls.Add(Me.lblZuchtwerFrühjahrsentwicklung)
        Me.GroupBeurteilung.Controls.Add(Me.txtSchwarmneigung)
        Me.GroupBeurteilung.Controls.Add(Me.txtWinterfestigkeit)
        Me.GroupBeurteilung.Controls.Add(Me.lblZuchtwertSchwarmneigung)
        Me.GroupBeurteilung.Controls.Add(Me.lblZuchtwertWinterfestigkeit)
        Me.GroupBeurteilung.Location = New System.Drawing.Point(500, 60)
        Me.GroupBeurteilung.Name = "GroupBeurteilung"
        Me.GroupBeurteilung.Size = New System.Drawing.Size(493, 250)
        Me.GroupBeurteilung.TabIndex = 269
        Me.GroupBeurteilung.TabStop = False
        Me.GroupBeurteilung.Text = "Beurteilung"
        '
        'txtVarroaBefall
        '
        Me.txtVarroaBefall.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVarroaBefall.Location = New System.Drawing.Point(185, 172)
        Me.txtVarroaBefall.MaxLength = 4
        Me.txtVarroaBefall.Name = "txtVarroaBefall"
        Me.txtVarroaBefall.Size = New System.Drawing.Size(59, 22)
        Me.txtVarroaBefall.TabIndex = 279
        Me.txtVarroaBefall.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblVarroabefall
        '
        Me.lblVarroabefall.AutoSize = True
        Me.lblVarroabefall.BackColor = System.Drawing.Color.LemonChiffon
        Me.lblVarroabefall.ForeColor = System.Drawing.Color.Black
        Me.lblVarroabefall.Location = New System.Drawing.Point(6, 176)
        Me.lblVarroabefall.Name = "lblVarroabefall"
        Me.lblVarroabefall.Size = New System.Drawing.Size(164, 13)
        Me.lblVarroabefall.TabIndex = 278
        Me.lblVarroabefall.Text = "Befall ( Anzahl Varroen)"
        '
        'txtPropolis
        '
        Me.txtPropolis.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPropolis.Location = New System.Drawing.Point(421, 112)
        Me.txtPropolis.MaxLength = 4
        Me.txtPropolis.Name = "txtPropolis"
        Me.txtPropolis.Size = New System.Drawing.Size(59, 22)
        Me.txtPropolis.TabIndex = 276
        Me.txtPropolis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPropolis
        '
        Me.lblPropolis.AutoSize = True
        Me.lblPropolis.Location = New System.Drawing.Point(259, 121)
        Me.lblPropolis.Name = "lblPropolis"
        Me.lblPropolis.Size = New System.Drawing.Size(60, 13)
        Me.lblPropolis.TabIndex = 277
        Me.lblPropolis.Text = "Propolis"
        '
        'txtWirrbau
        '
        Me.txtWirrbau.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWirrbau.Location = New System.Drawing.Point(421, 89)
        Me.txtWirrbau.MaxLength = 4
        Me.txtWirrbau.Name = "txtWirrbau"
        Me.txtWirrbau.Size = New System.Drawing.Size(59, 22)
        Me.txtWirrbau.TabIndex = 274
        Me.txtWirrbau.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWirrbau
        '
        Me.lblWirrbau.AutoSize = True
        Me.lblWirrbau.Location = New System.Drawing.Point(259, 98)
        Me.lblWirrbau.Name = "lblWirrbau"
        Me.lblWirrbau.Size = New System.Drawing.Size(59, 13)
        Me.lblWirrbau.TabIndex = 275
        Me.lblWirrbau.Text = "Wirrbau"
        '
        'txtVitalitätBrut
        '
        Me.txtVitalitätBrut.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVitalitätBrut.Location = New System.Drawing.Point(421, 66)
        Me.txtVitalitätBrut.MaxLength = 4
        Me.txtVitalitätBrut.Name = "txtVitalitätBrut"
        Me.txtVitalitätBrut.Size = New System.Drawing.Size(59, 22)
        Me.txtVitalitätBrut.TabIndex = 272
        Me.txtVitalitätBrut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVitalitätBienen
        '
        Me.txtVitalitätBienen.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVitalitätBienen.Location = New System.Drawing.Point(421, 43)
        Me.txtVitalitätBienen.MaxLength = 4
        Me.txtVitalitätBienen.Name = "txtVitalitätBienen"
        Me.txtVitalitätBienen.Size = New System.Drawing.Size(59, 22)
        Me.txtVitalitätBienen.TabIndex = 270
        Me.txtVitalitätBienen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblVitalitätBrut
        '
        Me.lblVitalitätBrut.AutoSize = True
        Me.lblVitalitätBrut.Location = New System.Drawing.Point(259, 75)
        Me.lblVitalitätBrut.Name = "lblVitalitätBrut"
        Me.lblVitalitätBrut.Size = New System.Drawing.Size(85, 13)
        Me.lblVitalitätBrut.TabIndex = 273
        Me.lblVitalitätBrut.Text = "VitalitätBrut"
        '
        'lblVitalitätBienen
        '
        Me.lblVitalitätBienen.AutoSize = True
        Me.lblVitalitätBienen.Location = New System.Drawing.Point(259, 52)
        Me.lblVitalitätBienen.Name = "lblVitalitätBienen"
        Me.lblVitalitätBienen.Size = New System.Drawing.Size(102, 13)
        Me.lblVitalitätBienen.TabIndex = 271
        Me.lblVitalitätBienen.Text = "VitalitätBienen"
        '
        'txtFruchtbarkeit
        '
        Me.txtFruchtbarkeit.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFruchtbarkeit.Location = New System.Drawing.Point(421, 20)
        Me.txtFruchtbarkeit.MaxLength = 4
        Me.txtFruchtbarkeit.Name = "txtFruchtbarkeit"
        Me.txtFruchtbarkeit.Size = New System.Drawing.Size(59, 22)
        Me.txtFruchtbarkeit.TabIndex = 268
        Me.txtFruchtbarkeit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFruchtbarkeit
        '
        Me.lblFruchtbarkeit.AutoSize = True
        Me.lblFruchtbarkeit.Location = New System.Drawing.Point(259, 29)
        Me.lblFruchtbarkeit.Name = "lblFruchtbarkeit"
        Me.lblFruchtbarkeit.Size = New System.Drawing.Size(96, 13)
        Me.lblFruchtbarkeit.TabIndex = 269
        Me.lblFruchtbarkeit.Text = "Fruchtbarkeit"
        '
        'GroupBuckis
        '
        Me.GroupBuckis.Controls.Add(Me.txtAbStammungDrohn)
        Me.GroupBuckis.Controls.Add(Me.txtBuckiPedigree)
        Me.GroupBuckis.Controls.Add(Me.txtAbStammungMutter)
        Me.GroupBuckis.Controls.Add(Me.lblAbstammung_M)
        Me.GroupBuckis.Controls.Add(Me.lblAbstammung_D)
        Me.GroupBuckis.Controls.Add(Me.lblPedigree)
        Me.GroupBuckis.Location = New System.Drawing.Point(10, 450)
        Me.GroupBuckis.Name = "GroupBuckis"
        Me.GroupBuckis.Size = New System.Drawing.Size(600, 90)
        Me.GroupBuckis.TabIndex = 270
        Me.GroupBuckis.TabStop = False
        '
        'GroupVerbleib
        '
        Me.GroupVerbleib.Controls.Add(Me.txtVerbleib)
        Me.GroupVerbleib.Controls.Add(Me.lblVerbleib)
        Me.GroupVerbleib.Location = New System.Drawing.Point(10, 635)
        Me.GroupVerbleib.Name = "GroupVerbleib"
        Me.GroupVerbleib.Size = New System.Drawing.Size(600, 60)
        Me.GroupVerbleib.TabIndex = 271
        Me.GroupVerbleib.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSSave, Me.ToolStripSeparator2, Me.TSHelp, Me.ToolStripSeparator4, Me.TSExit, Me.ToolStripSeparator1})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.TStrip1.TabIndex = 272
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
        Me.TSSave.ToolTipText = "Neu"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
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
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'Königinnen_PNG
        '
        Me.Königinnen_PNG.ImageStream = CType(resources.GetObject("Königinnen_PNG.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Königinnen_PNG.TransparentColor = System.Drawing.Color.Transparent
        Me.Königinnen_PNG.Images.SetKeyName(0, "Queen Bee_256.gif")
        Me.Königinnen_PNG.Images.SetKeyName(1, "Queen Bee_blue.gif")
        Me.Königinnen_PNG.Images.SetKeyName(2, "Queen Bee_white.gif")
        Me.Königinnen_PNG.Images.SetKeyName(3, "Queen Bee_yellow.gif")
        Me.Königinnen_PNG.Images.SetKeyName(4, "Queen Bee_red.gif")
        Me.Königinnen_PNG.Images.SetKeyName(5, "Queen Bee_green.gif")
        '
        'frmZuchtbuchEingabe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.GroupVerbleib)
        Me.Controls.Add(Me.GroupBuckis)
        Me.Controls.Add(Me.GroupBeurteilung)
        Me.Controls.Add(Me.GroupHonig)
        Me.Controls.Add(Me.GroupBelegstelle)
        Me.Controls.Add(Me.radioOther)
        Me.Controls.Add(Me.GroupAbstammungAndere)
        Me.Controls.Add(Me.radioBuckfast)
        Me.Controls.Add(Me.GroupKönigin)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZuchtbuchEingabe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zucht-Übersicht"
        Me.GroupKönigin.ResumeLayout(False)
        Me.GroupKönigin.PerformLayout()
        CType(Me.PictureBoxKö, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupAbstammungAndere.ResumeLayout(False)
        Me.GroupAbstammungAndere.PerformLayout()
        Me.GroupBelegstelle.ResumeLayout(False)
        Me.GroupBelegstelle.PerformLayout()
        Me.GroupHonig.ResumeLayout(False)
        Me.GroupHonig.PerformLayout()
        Me.GroupBeurteilung.ResumeLayout(False)
        Me.GroupBeurteilung.PerformLayout()
        Me.GroupBuckis.ResumeLayout(False)
        Me.GroupBuckis.PerformLayout()
        Me.GroupVerbleib.ResumeLayout(False)
        Me.GroupVerbleib.PerformLayout()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceKoenigin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceZuchtbuch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourcePaarungstyp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceBeurteilung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceRassen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourcePaarung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceBelegstelle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceStand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSDrohnen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
End Class
