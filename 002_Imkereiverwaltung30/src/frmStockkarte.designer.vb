Partial Class frmStockkarte
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockkarte))
        Me.GroupKönigin = New System.Windows.Forms.GroupBox
        Me.txtRasse = New System.Windows.Forms.TextBox
        Me.txtErsteEilage = New System.Windows.Forms.TextBox
        Me.txtSchlupftag = New System.Windows.Forms.TextBox
        Me.txtPaarung = New System.Windows.Forms.TextBox
        Me.lblPaarung = New System.Windows.Forms.Label
        Me.txtPaarungstyp = New System.Windows.Forms.TextBox
        Me.btnNeutral = New System.Windows.Forms.Button
        Me.btnweiss = New System.Windows.Forms.Button
        Me.btnblau = New System.Windows.Forms.Button
        Me.btngrün = New System.Windows.Forms.Button
        Me.btngelb = New System.Windows.Forms.Button
        Me.btnrot = New System.Windows.Forms.Button
        Me.txtZeichenFarbe = New System.Windows.Forms.TextBox
        Me.lblZuchtbuchnummer = New System.Windows.Forms.Label
        Me.txtZuechter = New System.Windows.Forms.TextBox
        Me.txtZuchtbuchNr = New System.Windows.Forms.TextBox
        Me.lblVolkID = New System.Windows.Forms.Label
        Me.lblZuchtbuchNr = New System.Windows.Forms.Label
        Me.lblBelegstellenNr = New System.Windows.Forms.Label
        Me.txtBelegstellenNr = New System.Windows.Forms.TextBox
        Me.lblBelegstelle = New System.Windows.Forms.Label
        Me.txtBelegstelle = New System.Windows.Forms.TextBox
        Me.lblZuechterNr = New System.Windows.Forms.Label
        Me.lblZüchter = New System.Windows.Forms.Label
        Me.lblDatum = New System.Windows.Forms.Label
        Me.PictureBoxKö = New System.Windows.Forms.PictureBox
        Me.lblRasse = New System.Windows.Forms.Label
        Me.lblErsteEilage = New System.Windows.Forms.Label
        Me.lblGeburtsjahr = New System.Windows.Forms.Label
        Me.txtZeichennummer = New System.Windows.Forms.TextBox
        Me.lblZeichennummer = New System.Windows.Forms.Label
        Me.lblZeichenfarbe = New System.Windows.Forms.Label
        Me.lblKennung = New System.Windows.Forms.Label
        Me.chkgekört = New System.Windows.Forms.CheckBox
        Me.chkNachzuchteignung = New System.Windows.Forms.CheckBox
        Me.txtZuechterNr = New System.Windows.Forms.TextBox
        Me.GroupBeuten = New System.Windows.Forms.GroupBox
        Me.txtTrenngitteram = New System.Windows.Forms.TextBox
        Me.txtDrohnenbrut = New System.Windows.Forms.TextBox
        Me.lblDrohnen = New System.Windows.Forms.Label
        Me.btnTermineweg = New System.Windows.Forms.Button
        Me.PicBeutenfarbe = New System.Windows.Forms.PictureBox
        Me.btnMehrTermine = New System.Windows.Forms.Button
        Me.btnDurchsicht = New System.Windows.Forms.Button
        Me.txtKöniginwechsel = New System.Windows.Forms.TextBox
        Me.txtSchwarmabgang = New System.Windows.Forms.TextBox
        Me.txtDurchsicht = New System.Windows.Forms.TextBox
        Me.txtHonigaufsatz = New System.Windows.Forms.TextBox
        Me.txtReinigungsflug = New System.Windows.Forms.TextBox
        Me.txtAusgewintert = New System.Windows.Forms.TextBox
        Me.txtEingewintert = New System.Windows.Forms.TextBox
        Me.txtHonigwaben = New System.Windows.Forms.NumericUpDown
        Me.txtBrutwaben = New System.Windows.Forms.NumericUpDown
        Me.lblBeutenkennung = New System.Windows.Forms.Label
        Me.lblHonigwaben = New System.Windows.Forms.Label
        Me.lblKöniginwechsel = New System.Windows.Forms.Label
        Me.txtBeutenkennung = New System.Windows.Forms.TextBox
        Me.lblSchwarmabgang = New System.Windows.Forms.Label
        Me.lblBrutwaben = New System.Windows.Forms.Label
        Me.lblBeutenfarbe = New System.Windows.Forms.Label
        Me.lblDurchsicht = New System.Windows.Forms.Label
        Me.txtBeutenfarbe = New System.Windows.Forms.TextBox
        Me.lblHonigaufsatz = New System.Windows.Forms.Label
        Me.txtWabenmass = New System.Windows.Forms.TextBox
        Me.txtBeutentyp = New System.Windows.Forms.TextBox
        Me.lblWabenmass = New System.Windows.Forms.Label
        Me.lblReinigungsflug = New System.Windows.Forms.Label
        Me.lblBeutentyp = New System.Windows.Forms.Label
        Me.lblAusgewintert = New System.Windows.Forms.Label
        Me.lblEingewintert = New System.Windows.Forms.Label
        Me.lblTrenngitter = New System.Windows.Forms.Label
        Me.lblJahr1 = New System.Windows.Forms.Label
        Me.GroupBeutentyp = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblVerhaltenInProzent = New System.Windows.Forms.Label
        Me.lblPruefgruppeBezeichnung = New System.Windows.Forms.Label
        Me.lblProzent = New System.Windows.Forms.Label
        Me.btnDrohnenvolk = New System.Windows.Forms.Button
        Me.btnPrüfvolk = New System.Windows.Forms.Button
        Me.btnZuchtvolk = New System.Windows.Forms.Button
        Me.PicEwK = New System.Windows.Forms.PictureBox
        Me.PicWirtschaft = New System.Windows.Forms.PictureBox
        Me.PicAbleger = New System.Windows.Forms.PictureBox
        Me.PicBegattung = New System.Windows.Forms.PictureBox
        Me.txtVerhalten = New System.Windows.Forms.TextBox
        Me.txtTyp = New System.Windows.Forms.TextBox
        Me.GroupFutter = New System.Windows.Forms.GroupBox
        Me.DGVFutter = New System.Windows.Forms.DataGridView
        Me.GroupKrankheit = New System.Windows.Forms.GroupBox
        Me.DGVKrankheit = New System.Windows.Forms.DataGridView
        Me.GroupStand = New System.Windows.Forms.GroupBox
        Me.txtStandhilfe2 = New System.Windows.Forms.TextBox
        Me.txtStandAnzeige = New System.Windows.Forms.ComboBox
        Me.txtStandhilfe = New System.Windows.Forms.TextBox
        Me.GroupHonig = New System.Windows.Forms.GroupBox
        Me.DGVHonig = New System.Windows.Forms.DataGridView
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupNotiz = New System.Windows.Forms.GroupBox
        Me.txtNotizen = New System.Windows.Forms.RichTextBox
        Me.txtJahr = New System.Windows.Forms.TextBox
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtDurchsichtM1 = New System.Windows.Forms.MaskedTextBox
        Me.txtHonigaufsatzM1 = New System.Windows.Forms.MaskedTextBox
        Me.txtReinigungsflugM1 = New System.Windows.Forms.MaskedTextBox
        Me.txtAusgewintertM1 = New System.Windows.Forms.MaskedTextBox
        Me.txtEingewintertM1 = New System.Windows.Forms.MaskedTextBox
        Me.txtTrenngitteramM1 = New System.Windows.Forms.MaskedTextBox
        Me.txtSchwarmabgangM1 = New System.Windows.Forms.MaskedTextBox
        Me.txtKöniginwechselM1 = New System.Windows.Forms.MaskedTextBox
        Me.txtDurchsichtM2 = New System.Windows.Forms.MaskedTextBox
        Me.txtHonigaufsatzM2 = New System.Windows.Forms.MaskedTextBox
        Me.txtReinigungsflugM2 = New System.Windows.Forms.MaskedTextBox
        Me.txtAusgewintertM2 = New System.Windows.Forms.MaskedTextBox
        Me.txtEingewintertM2 = New System.Windows.Forms.MaskedTextBox
        Me.txtTrenngitteramM2 = New System.Windows.Forms.MaskedTextBox
        Me.txtSchwarmabgangM2 = New System.Windows.Forms.MaskedTextBox
        Me.txtKöniginwechselM2 = New System.Windows.Forms.MaskedTextBox
        Me.PanelStocktermine = New System.Windows.Forms.Panel
        Me.txtDrohnenbrutM1 = New System.Windows.Forms.MaskedTextBox
        Me.txtDrohnenbrutM2 = New System.Windows.Forms.MaskedTextBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtZuechterID = New System.Windows.Forms.TextBox
        Me.txtBelegstellenID = New System.Windows.Forms.TextBox
        Me.txtDatum = New System.Windows.Forms.MaskedTextBox
        Me.chkInaktiv = New System.Windows.Forms.CheckBox
        Me.lblJahr2 = New System.Windows.Forms.Label
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.tbAusgabe = New System.Windows.Forms.RichTextBox
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument
        Me.GroupBoxAnzeigeOption = New System.Windows.Forms.GroupBox
        Me.btnVoelkeruebersicht = New System.Windows.Forms.Button
        Me.txtZargenzahl = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.ContextMenuFutter = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NeuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuHonig = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemHonigNeu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemHonigLöschen = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuKrankheit = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemKrankheitNeu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemKrankheitLöschen = New System.Windows.Forms.ToolStripMenuItem
        Me.lblArbeitszeit = New System.Windows.Forms.Label
        Me.txtArbeitszeit = New System.Windows.Forms.TextBox
        Me.lblTätigkeit = New System.Windows.Forms.Label
        Me.txtTätigkeit = New System.Windows.Forms.TextBox
        Me.chkVorbelegung = New System.Windows.Forms.CheckBox
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSPrint = New System.Windows.Forms.ToolStripDropDownButton
        Me.TSHistorie = New System.Windows.Forms.ToolStripDropDownButton
        Me.TSCopy = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TSFirst = New System.Windows.Forms.ToolStripButton
        Me.TSBack = New System.Windows.Forms.ToolStripButton
        Me.TSNext = New System.Windows.Forms.ToolStripButton
        Me.TSLast = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.TSGewicht = New System.Windows.Forms.ToolStripButton
        Me.TSVisual = New System.Windows.Forms.ToolStripButton
        Me.TSTermine = New System.Windows.Forms.ToolStripButton
        Me.TSBeurteilung = New System.Windows.Forms.ToolStripButton
        Me.TSWaben = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.DGVBeweg = New System.Windows.Forms.DataGridView
        Me.PrintZusatzseite = New System.Drawing.Printing.PrintDocument
        Me.PrintDialogZusatz = New System.Windows.Forms.PrintDialog
        Me.PrintPreviewDialogZusatz = New System.Windows.Forms.PrintPreviewDialog
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PicNein = New System.Windows.Forms.PictureBox
        Me.PicJa = New System.Windows.Forms.PictureBox
        Me.btnVarroa = New System.Windows.Forms.Button
        Me.PicQR = New System.Windows.Forms.PictureBox
        Me.btnVorbelegungSetzen = New System.Windows.Forms.Button
        Me.btnÜbernehmen = New System.Windows.Forms.Button
        Me.btnArbeitszeitNeu = New System.Windows.Forms.Button
        Me.btnArbeitszeitSave = New System.Windows.Forms.Button
        Me.btnKrankheitNeu = New System.Windows.Forms.Button
        Me.btnVorbelegung = New System.Windows.Forms.Button
        Me.btnFutterNeu = New System.Windows.Forms.Button
        Me.btnHonigNeu = New System.Windows.Forms.Button
        Me.btnKrankheitGroesser = New System.Windows.Forms.Button
        Me.btnKrankheitKlein = New System.Windows.Forms.Button
        Me.btnFutterGroesser = New System.Windows.Forms.Button
        Me.btnFutterklein = New System.Windows.Forms.Button
        Me.btnHonigGrosser = New System.Windows.Forms.Button
        Me.btnHonigklein = New System.Windows.Forms.Button
        Me.BSFutter = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSKrankheit = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSHonig = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStand = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStandKomplett = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStocktermine1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStocktermine2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceDrucken = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceRasse = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStocktermine = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSZuchtkönigin = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSPaarung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSBeurteilung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSHE = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSSpecial = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSA = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSVarroaAnz = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSErgebnis = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupKönigin.SuspendLayout()
        CType(Me.PictureBoxKö, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBeuten.SuspendLayout()
        CType(Me.PicBeutenfarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHonigwaben, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrutwaben, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBeutentyp.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PicEwK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWirtschaft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAbleger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBegattung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupFutter.SuspendLayout()
        CType(Me.DGVFutter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupKrankheit.SuspendLayout()
        CType(Me.DGVKrankheit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupStand.SuspendLayout()
        Me.GroupHonig.SuspendLayout()
        CType(Me.DGVHonig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupNotiz.SuspendLayout()
        Me.PanelStocktermine.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBoxAnzeigeOption.SuspendLayout()
        Me.ContextMenuFutter.SuspendLayout()
        Me.ContextMenuHonig.SuspendLayout()
        Me.ContextMenuKrankheit.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DGVBeweg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNein, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicJa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSFutter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSKrankheit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSHonig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStandKomplett, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStocktermine1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStocktermine2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceDrucken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceRasse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStocktermine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSZuchtkönigin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSPaarung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSBeurteilung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSHE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSSpecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSVarroaAnz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSErgebnis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupKönigin
        '
        Me.GroupKönigin.Controls.Add(Me.txtRasse)
        Me.GroupKönigin.Controls.Add(Me.txtErsteEilage)
        Me.GroupKönigin.Controls.Add(Me.txtSchlupftag)
        Me.GroupKönigin.Controls.Add(Me.txtPaarung)
        Me.GroupKönigin.Controls.Add(Me.lblPaarung)
        Me.GroupKönigin.Controls.Add(Me.txtPaarungstyp)
        Me.GroupKönigin.Controls.Add(Me.btnNeutral)
        Me.GroupKönigin.Controls.Add(Me.btnweiss)
        Me.GroupKönigin.Controls.Add(Me.btnblau)
        Me.GroupKönigin.Controls.Add(Me.btngrün)
        Me.GroupKönigin.Controls.Add(Me.btngelb)
        Me.GroupKönigin.Controls.Add(Me.btnrot)
        Me.GroupKönigin.Controls.Add(Me.txtZeichenFarbe)
        Me.GroupKönigin.Controls.Add(Me.lblZuchtbuchnummer)
        Me.GroupKönigin.Controls.Add(Me.txtZuechter)
        Me.GroupKönigin.Controls.Add(Me.txtZuchtbuchNr)
        Me.GroupKönigin.Controls.Add(Me.lblVolkID)
        Me.GroupKönigin.Controls.Add(Me.lblZuchtbuchNr)
        Me.GroupKönigin.Controls.Add(Me.lblBelegstellenNr)
        Me.GroupKönigin.Controls.Add(Me.txtBelegstellenNr)
        Me.GroupKönigin.Controls.Add(Me.lblBelegstelle)
        Me.GroupKönigin.Controls.Add(Me.txtBelegstelle)
        Me.GroupKönigin.Controls.Add(Me.lblZuechterNr)
        Me.GroupKönigin.Controls.Add(Me.lblZüchter)
        Me.GroupKönigin.Controls.Add(Me.lblDatum)
        Me.GroupKönigin.Controls.Add(Me.PictureBoxKö)
        Me.GroupKönigin.Controls.Add(Me.lblRasse)
        Me.GroupKönigin.Controls.Add(Me.lblErsteEilage)
        Me.GroupKönigin.Controls.Add(Me.lblGeburtsjahr)
        Me.GroupKönigin.Controls.Add(Me.txtZeichennummer)
        Me.GroupKönigin.Controls.Add(Me.lblZeichennummer)
        Me.GroupKönigin.Controls.Add(Me.lblZeichenfarbe)
        Me.GroupKönigin.Location = New System.Drawing.Point(11, 65)
        Me.GroupKönigin.Name = "GroupKönigin"
        Me.GroupKönigin.Size = New System.Drawing.Size(331, 239)
        Me.GroupKönigin.TabIndex = 92
        Me.GroupKönigin.TabStop = False
        Me.GroupKönigin.Text = "Königin"
        '
        'txtRasse
        '
        Me.txtRasse.Location = New System.Drawing.Point(183, 15)
        Me.txtRasse.Name = "txtRasse"
        Me.txtRasse.Size = New System.Drawing.Size(142, 21)
        Me.txtRasse.TabIndex = 249
        '
        'txtErsteEilage
        '
        Me.txtErsteEilage.Location = New System.Drawing.Point(183, 67)
        Me.txtErsteEilage.Name = "txtErsteEilage"
        Me.txtErsteEilage.Size = New System.Drawing.Size(79, 21)
        Me.txtErsteEilage.TabIndex = 248
        '
        'txtSchlupftag
        '
        Me.txtSchlupftag.Location = New System.Drawing.Point(183, 40)
        Me.txtSchlupftag.Name = "txtSchlupftag"
        Me.txtSchlupftag.Size = New System.Drawing.Size(79, 21)
        Me.txtSchlupftag.TabIndex = 247
        '
        'txtPaarung
        '
        Me.txtPaarung.Enabled = False
        Me.txtPaarung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaarung.Location = New System.Drawing.Point(-250, 110)
        Me.txtPaarung.MaxLength = 2
        Me.txtPaarung.Name = "txtPaarung"
        Me.txtPaarung.Size = New System.Drawing.Size(33, 22)
        Me.txtPaarung.TabIndex = 201
        '
        'lblPaarung
        '
        Me.lblPaarung.AutoSize = True
        Me.lblPaarung.Location = New System.Drawing.Point(12, 167)
        Me.lblPaarung.Name = "lblPaarung"
        Me.lblPaarung.Size = New System.Drawing.Size(61, 13)
        Me.lblPaarung.TabIndex = 200
        Me.lblPaarung.Text = "Paarung"
        '
        'txtPaarungstyp
        '
        Me.txtPaarungstyp.Enabled = False
        Me.txtPaarungstyp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaarungstyp.Location = New System.Drawing.Point(140, 167)
        Me.txtPaarungstyp.Name = "txtPaarungstyp"
        Me.txtPaarungstyp.Size = New System.Drawing.Size(185, 21)
        Me.txtPaarungstyp.TabIndex = 199
        '
        'btnNeutral
        '
        Me.btnNeutral.BackColor = System.Drawing.Color.SaddleBrown
        Me.btnNeutral.Location = New System.Drawing.Point(202, 118)
        Me.btnNeutral.Name = "btnNeutral"
        Me.btnNeutral.Size = New System.Drawing.Size(20, 23)
        Me.btnNeutral.TabIndex = 198
        Me.btnNeutral.UseVisualStyleBackColor = False
        '
        'btnweiss
        '
        Me.btnweiss.BackColor = System.Drawing.Color.White
        Me.btnweiss.Location = New System.Drawing.Point(262, 118)
        Me.btnweiss.Name = "btnweiss"
        Me.btnweiss.Size = New System.Drawing.Size(20, 23)
        Me.btnweiss.TabIndex = 178
        Me.btnweiss.UseVisualStyleBackColor = False
        '
        'btnblau
        '
        Me.btnblau.BackColor = System.Drawing.Color.Blue
        Me.btnblau.Location = New System.Drawing.Point(242, 118)
        Me.btnblau.Name = "btnblau"
        Me.btnblau.Size = New System.Drawing.Size(20, 23)
        Me.btnblau.TabIndex = 177
        Me.btnblau.UseVisualStyleBackColor = False
        '
        'btngrün
        '
        Me.btngrün.BackColor = System.Drawing.Color.Lime
        Me.btngrün.Location = New System.Drawing.Point(222, 118)
        Me.btngrün.Name = "btngrün"
        Me.btngrün.Size = New System.Drawing.Size(20, 23)
        Me.btngrün.TabIndex = 176
        Me.btngrün.UseVisualStyleBackColor = False
        '
        'btngelb
        '
        Me.btngelb.BackColor = System.Drawing.Color.Yellow
        Me.btngelb.Location = New System.Drawing.Point(282, 118)
        Me.btngelb.Name = "btngelb"
        Me.btngelb.Size = New System.Drawing.Size(20, 23)
        Me.btngelb.TabIndex = 175
        Me.btngelb.UseVisualStyleBackColor = False
        '
        'btnrot
        '
        Me.btnrot.BackColor = System.Drawing.Color.Red
        Me.btnrot.Location = New System.Drawing.Point(302, 118)
        Me.btnrot.Name = "btnrot"
        Me.btnrot.Size = New System.Drawing.Size(20, 23)
        Me.btnrot.TabIndex = 174
        Me.btnrot.UseVisualStyleBackColor = False
        '
        'txtZeichenFarbe
        '
        Me.txtZeichenFarbe.BackColor = System.Drawing.SystemColors.Control
        Me.txtZeichenFarbe.Enabled = False
        Me.txtZeichenFarbe.Location = New System.Drawing.Point(-250, 91)
        Me.txtZeichenFarbe.Name = "txtZeichenFarbe"
        Me.txtZeichenFarbe.Size = New System.Drawing.Size(20, 21)
        Me.txtZeichenFarbe.TabIndex = 169
        '
        'lblZuchtbuchnummer
        '
        Me.lblZuchtbuchnummer.AutoSize = True
        Me.lblZuchtbuchnummer.Location = New System.Drawing.Point(12, 145)
        Me.lblZuchtbuchnummer.Name = "lblZuchtbuchnummer"
        Me.lblZuchtbuchnummer.Size = New System.Drawing.Size(128, 13)
        Me.lblZuchtbuchnummer.TabIndex = 168
        Me.lblZuchtbuchnummer.Text = "Zuchtbuchnummer"
        '
        'txtZuechter
        '
        Me.txtZuechter.Enabled = False
        Me.txtZuechter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechter.Location = New System.Drawing.Point(140, 190)
        Me.txtZuechter.Name = "txtZuechter"
        Me.txtZuechter.Size = New System.Drawing.Size(185, 21)
        Me.txtZuechter.TabIndex = 167
        '
        'txtZuchtbuchNr
        '
        Me.txtZuchtbuchNr.Enabled = False
        Me.txtZuchtbuchNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuchtbuchNr.Location = New System.Drawing.Point(140, 145)
        Me.txtZuchtbuchNr.Name = "txtZuchtbuchNr"
        Me.txtZuchtbuchNr.Size = New System.Drawing.Size(185, 21)
        Me.txtZuchtbuchNr.TabIndex = 163
        '
        'lblVolkID
        '
        Me.lblVolkID.AutoSize = True
        Me.lblVolkID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolkID.Location = New System.Drawing.Point(-4, -4)
        Me.lblVolkID.Name = "lblVolkID"
        Me.lblVolkID.Size = New System.Drawing.Size(11, 13)
        Me.lblVolkID.TabIndex = 165
        Me.lblVolkID.Text = "."
        Me.lblVolkID.Visible = False
        '
        'lblZuchtbuchNr
        '
        Me.lblZuchtbuchNr.AutoSize = True
        Me.lblZuchtbuchNr.Location = New System.Drawing.Point(13, 401)
        Me.lblZuchtbuchNr.Name = "lblZuchtbuchNr"
        Me.lblZuchtbuchNr.Size = New System.Drawing.Size(89, 13)
        Me.lblZuchtbuchNr.TabIndex = 164
        Me.lblZuchtbuchNr.Text = "ZuchtbuchNr"
        '
        'lblBelegstellenNr
        '
        Me.lblBelegstellenNr.AutoSize = True
        Me.lblBelegstellenNr.Location = New System.Drawing.Point(13, 374)
        Me.lblBelegstellenNr.Name = "lblBelegstellenNr"
        Me.lblBelegstellenNr.Size = New System.Drawing.Size(112, 13)
        Me.lblBelegstellenNr.TabIndex = 162
        Me.lblBelegstellenNr.Text = "Belegstellen-Nr."
        '
        'txtBelegstellenNr
        '
        Me.txtBelegstellenNr.Location = New System.Drawing.Point(189, 371)
        Me.txtBelegstellenNr.Name = "txtBelegstellenNr"
        Me.txtBelegstellenNr.Size = New System.Drawing.Size(131, 21)
        Me.txtBelegstellenNr.TabIndex = 161
        '
        'lblBelegstelle
        '
        Me.lblBelegstelle.AutoSize = True
        Me.lblBelegstelle.Location = New System.Drawing.Point(12, 213)
        Me.lblBelegstelle.Name = "lblBelegstelle"
        Me.lblBelegstelle.Size = New System.Drawing.Size(79, 13)
        Me.lblBelegstelle.TabIndex = 160
        Me.lblBelegstelle.Text = "Belegstelle"
        '
        'txtBelegstelle
        '
        Me.txtBelegstelle.Enabled = False
        Me.txtBelegstelle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBelegstelle.Location = New System.Drawing.Point(140, 213)
        Me.txtBelegstelle.Name = "txtBelegstelle"
        Me.txtBelegstelle.Size = New System.Drawing.Size(185, 21)
        Me.txtBelegstelle.TabIndex = 159
        '
        'lblZuechterNr
        '
        Me.lblZuechterNr.AutoSize = True
        Me.lblZuechterNr.Location = New System.Drawing.Point(10, 321)
        Me.lblZuechterNr.Name = "lblZuechterNr"
        Me.lblZuechterNr.Size = New System.Drawing.Size(82, 13)
        Me.lblZuechterNr.TabIndex = 158
        Me.lblZuechterNr.Text = "Züchter-Nr."
        '
        'lblZüchter
        '
        Me.lblZüchter.AutoSize = True
        Me.lblZüchter.Location = New System.Drawing.Point(12, 190)
        Me.lblZüchter.Name = "lblZüchter"
        Me.lblZüchter.Size = New System.Drawing.Size(57, 13)
        Me.lblZüchter.TabIndex = 156
        Me.lblZüchter.Text = "Züchter"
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
        'PictureBoxKö
        '
        Me.PictureBoxKö.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBoxKö.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxKö.Location = New System.Drawing.Point(264, 40)
        Me.PictureBoxKö.Name = "PictureBoxKö"
        Me.PictureBoxKö.Size = New System.Drawing.Size(60, 80)
        Me.PictureBoxKö.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxKö.TabIndex = 133
        Me.PictureBoxKö.TabStop = False
        '
        'lblRasse
        '
        Me.lblRasse.AutoSize = True
        Me.lblRasse.Location = New System.Drawing.Point(10, 13)
        Me.lblRasse.Name = "lblRasse"
        Me.lblRasse.Size = New System.Drawing.Size(45, 13)
        Me.lblRasse.TabIndex = 119
        Me.lblRasse.Text = "Rasse"
        '
        'lblErsteEilage
        '
        Me.lblErsteEilage.AutoSize = True
        Me.lblErsteEilage.Location = New System.Drawing.Point(10, 67)
        Me.lblErsteEilage.Name = "lblErsteEilage"
        Me.lblErsteEilage.Size = New System.Drawing.Size(81, 13)
        Me.lblErsteEilage.TabIndex = 127
        Me.lblErsteEilage.Text = "ErsteEilage"
        '
        'lblGeburtsjahr
        '
        Me.lblGeburtsjahr.AutoSize = True
        Me.lblGeburtsjahr.Location = New System.Drawing.Point(10, 40)
        Me.lblGeburtsjahr.Name = "lblGeburtsjahr"
        Me.lblGeburtsjahr.Size = New System.Drawing.Size(76, 13)
        Me.lblGeburtsjahr.TabIndex = 120
        Me.lblGeburtsjahr.Text = "Schlüpftag"
        '
        'txtZeichennummer
        '
        Me.txtZeichennummer.Location = New System.Drawing.Point(183, 91)
        Me.txtZeichennummer.Name = "txtZeichennummer"
        Me.txtZeichennummer.Size = New System.Drawing.Size(39, 21)
        Me.txtZeichennummer.TabIndex = 5
        '
        'lblZeichennummer
        '
        Me.lblZeichennummer.AutoSize = True
        Me.lblZeichennummer.Location = New System.Drawing.Point(10, 91)
        Me.lblZeichennummer.Name = "lblZeichennummer"
        Me.lblZeichennummer.Size = New System.Drawing.Size(112, 13)
        Me.lblZeichennummer.TabIndex = 124
        Me.lblZeichennummer.Text = "Zeichennummer"
        '
        'lblZeichenfarbe
        '
        Me.lblZeichenfarbe.AutoSize = True
        Me.lblZeichenfarbe.Location = New System.Drawing.Point(10, 124)
        Me.lblZeichenfarbe.Name = "lblZeichenfarbe"
        Me.lblZeichenfarbe.Size = New System.Drawing.Size(93, 13)
        Me.lblZeichenfarbe.TabIndex = 123
        Me.lblZeichenfarbe.Text = "Zeichenfarbe"
        '
        'lblKennung
        '
        Me.lblKennung.AutoSize = True
        Me.lblKennung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKennung.Location = New System.Drawing.Point(111, 0)
        Me.lblKennung.Name = "lblKennung"
        Me.lblKennung.Size = New System.Drawing.Size(11, 14)
        Me.lblKennung.TabIndex = 250
        Me.lblKennung.Text = "."
        Me.lblKennung.Visible = False
        '
        'chkgekört
        '
        Me.chkgekört.AutoSize = True
        Me.chkgekört.Location = New System.Drawing.Point(-200, -200)
        Me.chkgekört.Name = "chkgekört"
        Me.chkgekört.Size = New System.Drawing.Size(97, 17)
        Me.chkgekört.TabIndex = 8
        Me.chkgekört.Text = "gekört       "
        Me.chkgekört.UseVisualStyleBackColor = True
        '
        'chkNachzuchteignung
        '
        Me.chkNachzuchteignung.AutoSize = True
        Me.chkNachzuchteignung.Location = New System.Drawing.Point(357, 337)
        Me.chkNachzuchteignung.Name = "chkNachzuchteignung"
        Me.chkNachzuchteignung.Size = New System.Drawing.Size(161, 17)
        Me.chkNachzuchteignung.TabIndex = 6
        Me.chkNachzuchteignung.Text = "Nachzuchteignung    "
        Me.chkNachzuchteignung.UseVisualStyleBackColor = True
        Me.chkNachzuchteignung.Visible = False
        '
        'txtZuechterNr
        '
        Me.txtZuechterNr.Location = New System.Drawing.Point(144, 743)
        Me.txtZuechterNr.Name = "txtZuechterNr"
        Me.txtZuechterNr.Size = New System.Drawing.Size(131, 21)
        Me.txtZuechterNr.TabIndex = 157
        Me.txtZuechterNr.Visible = False
        '
        'GroupBeuten
        '
        Me.GroupBeuten.Controls.Add(Me.lblKennung)
        Me.GroupBeuten.Controls.Add(Me.txtTrenngitteram)
        Me.GroupBeuten.Controls.Add(Me.txtDrohnenbrut)
        Me.GroupBeuten.Controls.Add(Me.lblDrohnen)
        Me.GroupBeuten.Controls.Add(Me.btnTermineweg)
        Me.GroupBeuten.Controls.Add(Me.PicBeutenfarbe)
        Me.GroupBeuten.Controls.Add(Me.btnMehrTermine)
        Me.GroupBeuten.Controls.Add(Me.btnDurchsicht)
        Me.GroupBeuten.Controls.Add(Me.txtKöniginwechsel)
        Me.GroupBeuten.Controls.Add(Me.txtSchwarmabgang)
        Me.GroupBeuten.Controls.Add(Me.txtDurchsicht)
        Me.GroupBeuten.Controls.Add(Me.txtHonigaufsatz)
        Me.GroupBeuten.Controls.Add(Me.txtReinigungsflug)
        Me.GroupBeuten.Controls.Add(Me.txtAusgewintert)
        Me.GroupBeuten.Controls.Add(Me.txtEingewintert)
        Me.GroupBeuten.Controls.Add(Me.txtHonigwaben)
        Me.GroupBeuten.Controls.Add(Me.txtBrutwaben)
        Me.GroupBeuten.Controls.Add(Me.lblBeutenkennung)
        Me.GroupBeuten.Controls.Add(Me.lblHonigwaben)
        Me.GroupBeuten.Controls.Add(Me.lblKöniginwechsel)
        Me.GroupBeuten.Controls.Add(Me.txtBeutenkennung)
        Me.GroupBeuten.Controls.Add(Me.lblSchwarmabgang)
        Me.GroupBeuten.Controls.Add(Me.lblBrutwaben)
        Me.GroupBeuten.Controls.Add(Me.lblBeutenfarbe)
        Me.GroupBeuten.Controls.Add(Me.lblDurchsicht)
        Me.GroupBeuten.Controls.Add(Me.txtBeutenfarbe)
        Me.GroupBeuten.Controls.Add(Me.lblHonigaufsatz)
        Me.GroupBeuten.Controls.Add(Me.txtWabenmass)
        Me.GroupBeuten.Controls.Add(Me.txtBeutentyp)
        Me.GroupBeuten.Controls.Add(Me.lblWabenmass)
        Me.GroupBeuten.Controls.Add(Me.lblReinigungsflug)
        Me.GroupBeuten.Controls.Add(Me.lblBeutentyp)
        Me.GroupBeuten.Controls.Add(Me.lblAusgewintert)
        Me.GroupBeuten.Controls.Add(Me.lblEingewintert)
        Me.GroupBeuten.Controls.Add(Me.lblTrenngitter)
        Me.GroupBeuten.Location = New System.Drawing.Point(11, 330)
        Me.GroupBeuten.Name = "GroupBeuten"
        Me.GroupBeuten.Size = New System.Drawing.Size(331, 375)
        Me.GroupBeuten.TabIndex = 93
        Me.GroupBeuten.TabStop = False
        Me.GroupBeuten.Text = "Beutendaten"
        '
        'txtTrenngitteram
        '
        Me.txtTrenngitteram.Location = New System.Drawing.Point(183, 154)
        Me.txtTrenngitteram.Name = "txtTrenngitteram"
        Me.txtTrenngitteram.Size = New System.Drawing.Size(80, 21)
        Me.txtTrenngitteram.TabIndex = 188
        '
        'txtDrohnenbrut
        '
        Me.txtDrohnenbrut.Location = New System.Drawing.Point(184, 348)
        Me.txtDrohnenbrut.Name = "txtDrohnenbrut"
        Me.txtDrohnenbrut.Size = New System.Drawing.Size(80, 21)
        Me.txtDrohnenbrut.TabIndex = 187
        '
        'lblDrohnen
        '
        Me.lblDrohnen.AutoSize = True
        Me.lblDrohnen.Location = New System.Drawing.Point(11, 351)
        Me.lblDrohnen.Name = "lblDrohnen"
        Me.lblDrohnen.Size = New System.Drawing.Size(133, 13)
        Me.lblDrohnen.TabIndex = 186
        Me.lblDrohnen.Text = "Drohnenbrutschnitt"
        '
        'btnTermineweg
        '
        Me.btnTermineweg.Image = CType(resources.GetObject("btnTermineweg.Image"), System.Drawing.Image)
        Me.btnTermineweg.Location = New System.Drawing.Point(270, 105)
        Me.btnTermineweg.Name = "btnTermineweg"
        Me.btnTermineweg.Size = New System.Drawing.Size(55, 27)
        Me.btnTermineweg.TabIndex = 185
        Me.btnTermineweg.UseVisualStyleBackColor = True
        Me.btnTermineweg.Visible = False
        '
        'PicBeutenfarbe
        '
        Me.PicBeutenfarbe.BackColor = System.Drawing.Color.White
        Me.PicBeutenfarbe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBeutenfarbe.Location = New System.Drawing.Point(184, 33)
        Me.PicBeutenfarbe.Name = "PicBeutenfarbe"
        Me.PicBeutenfarbe.Size = New System.Drawing.Size(131, 22)
        Me.PicBeutenfarbe.TabIndex = 184
        Me.PicBeutenfarbe.TabStop = False
        '
        'btnMehrTermine
        '
        Me.btnMehrTermine.Image = CType(resources.GetObject("btnMehrTermine.Image"), System.Drawing.Image)
        Me.btnMehrTermine.Location = New System.Drawing.Point(270, 105)
        Me.btnMehrTermine.Name = "btnMehrTermine"
        Me.btnMehrTermine.Size = New System.Drawing.Size(55, 27)
        Me.btnMehrTermine.TabIndex = 183
        Me.btnMehrTermine.UseVisualStyleBackColor = True
        '
        'btnDurchsicht
        '
        Me.btnDurchsicht.Image = CType(resources.GetObject("btnDurchsicht.Image"), System.Drawing.Image)
        Me.btnDurchsicht.Location = New System.Drawing.Point(148, 268)
        Me.btnDurchsicht.Name = "btnDurchsicht"
        Me.btnDurchsicht.Size = New System.Drawing.Size(28, 31)
        Me.btnDurchsicht.TabIndex = 182
        Me.btnDurchsicht.UseVisualStyleBackColor = True
        '
        'txtKöniginwechsel
        '
        Me.txtKöniginwechsel.Location = New System.Drawing.Point(184, 322)
        Me.txtKöniginwechsel.Name = "txtKöniginwechsel"
        Me.txtKöniginwechsel.Size = New System.Drawing.Size(80, 21)
        Me.txtKöniginwechsel.TabIndex = 148
        '
        'txtSchwarmabgang
        '
        Me.txtSchwarmabgang.Location = New System.Drawing.Point(184, 298)
        Me.txtSchwarmabgang.Name = "txtSchwarmabgang"
        Me.txtSchwarmabgang.Size = New System.Drawing.Size(80, 21)
        Me.txtSchwarmabgang.TabIndex = 147
        '
        'txtDurchsicht
        '
        Me.txtDurchsicht.Location = New System.Drawing.Point(184, 274)
        Me.txtDurchsicht.Name = "txtDurchsicht"
        Me.txtDurchsicht.Size = New System.Drawing.Size(80, 21)
        Me.txtDurchsicht.TabIndex = 146
        '
        'txtHonigaufsatz
        '
        Me.txtHonigaufsatz.Location = New System.Drawing.Point(184, 250)
        Me.txtHonigaufsatz.Name = "txtHonigaufsatz"
        Me.txtHonigaufsatz.Size = New System.Drawing.Size(80, 21)
        Me.txtHonigaufsatz.TabIndex = 145
        '
        'txtReinigungsflug
        '
        Me.txtReinigungsflug.Location = New System.Drawing.Point(184, 226)
        Me.txtReinigungsflug.Name = "txtReinigungsflug"
        Me.txtReinigungsflug.Size = New System.Drawing.Size(80, 21)
        Me.txtReinigungsflug.TabIndex = 144
        '
        'txtAusgewintert
        '
        Me.txtAusgewintert.Location = New System.Drawing.Point(184, 202)
        Me.txtAusgewintert.Name = "txtAusgewintert"
        Me.txtAusgewintert.Size = New System.Drawing.Size(80, 21)
        Me.txtAusgewintert.TabIndex = 143
        '
        'txtEingewintert
        '
        Me.txtEingewintert.Location = New System.Drawing.Point(184, 178)
        Me.txtEingewintert.Name = "txtEingewintert"
        Me.txtEingewintert.Size = New System.Drawing.Size(80, 21)
        Me.txtEingewintert.TabIndex = 142
        '
        'txtHonigwaben
        '
        Me.txtHonigwaben.Location = New System.Drawing.Point(184, 106)
        Me.txtHonigwaben.Maximum = New Decimal(New Integer() {35, 0, 0, 0})
        Me.txtHonigwaben.Name = "txtHonigwaben"
        Me.txtHonigwaben.Size = New System.Drawing.Size(80, 21)
        Me.txtHonigwaben.TabIndex = 15
        '
        'txtBrutwaben
        '
        Me.txtBrutwaben.Location = New System.Drawing.Point(184, 130)
        Me.txtBrutwaben.Maximum = New Decimal(New Integer() {35, 0, 0, 0})
        Me.txtBrutwaben.Name = "txtBrutwaben"
        Me.txtBrutwaben.Size = New System.Drawing.Size(80, 21)
        Me.txtBrutwaben.TabIndex = 16
        '
        'lblBeutenkennung
        '
        Me.lblBeutenkennung.AutoSize = True
        Me.lblBeutenkennung.Location = New System.Drawing.Point(11, 18)
        Me.lblBeutenkennung.Name = "lblBeutenkennung"
        Me.lblBeutenkennung.Size = New System.Drawing.Size(108, 13)
        Me.lblBeutenkennung.TabIndex = 109
        Me.lblBeutenkennung.Text = "Beutenkennung"
        '
        'lblHonigwaben
        '
        Me.lblHonigwaben.AutoSize = True
        Me.lblHonigwaben.Location = New System.Drawing.Point(11, 114)
        Me.lblHonigwaben.Name = "lblHonigwaben"
        Me.lblHonigwaben.Size = New System.Drawing.Size(86, 13)
        Me.lblHonigwaben.TabIndex = 118
        Me.lblHonigwaben.Text = "Honigwaben"
        '
        'lblKöniginwechsel
        '
        Me.lblKöniginwechsel.AutoSize = True
        Me.lblKöniginwechsel.Location = New System.Drawing.Point(11, 329)
        Me.lblKöniginwechsel.Name = "lblKöniginwechsel"
        Me.lblKöniginwechsel.Size = New System.Drawing.Size(107, 13)
        Me.lblKöniginwechsel.TabIndex = 106
        Me.lblKöniginwechsel.Text = "Königinwechsel"
        '
        'txtBeutenkennung
        '
        Me.txtBeutenkennung.BackColor = System.Drawing.Color.SandyBrown
        Me.txtBeutenkennung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBeutenkennung.Location = New System.Drawing.Point(184, 10)
        Me.txtBeutenkennung.Name = "txtBeutenkennung"
        Me.txtBeutenkennung.Size = New System.Drawing.Size(131, 21)
        Me.txtBeutenkennung.TabIndex = 11
        '
        'lblSchwarmabgang
        '
        Me.lblSchwarmabgang.AutoSize = True
        Me.lblSchwarmabgang.Location = New System.Drawing.Point(11, 306)
        Me.lblSchwarmabgang.Name = "lblSchwarmabgang"
        Me.lblSchwarmabgang.Size = New System.Drawing.Size(114, 13)
        Me.lblSchwarmabgang.TabIndex = 105
        Me.lblSchwarmabgang.Text = "Schwarmabgang"
        '
        'lblBrutwaben
        '
        Me.lblBrutwaben.AutoSize = True
        Me.lblBrutwaben.Location = New System.Drawing.Point(11, 138)
        Me.lblBrutwaben.Name = "lblBrutwaben"
        Me.lblBrutwaben.Size = New System.Drawing.Size(76, 13)
        Me.lblBrutwaben.TabIndex = 117
        Me.lblBrutwaben.Text = "Brutwaben"
        '
        'lblBeutenfarbe
        '
        Me.lblBeutenfarbe.AutoSize = True
        Me.lblBeutenfarbe.Location = New System.Drawing.Point(11, 42)
        Me.lblBeutenfarbe.Name = "lblBeutenfarbe"
        Me.lblBeutenfarbe.Size = New System.Drawing.Size(87, 13)
        Me.lblBeutenfarbe.TabIndex = 110
        Me.lblBeutenfarbe.Text = "Beutenfarbe"
        '
        'lblDurchsicht
        '
        Me.lblDurchsicht.AutoSize = True
        Me.lblDurchsicht.Location = New System.Drawing.Point(11, 282)
        Me.lblDurchsicht.Name = "lblDurchsicht"
        Me.lblDurchsicht.Size = New System.Drawing.Size(76, 13)
        Me.lblDurchsicht.TabIndex = 102
        Me.lblDurchsicht.Text = "Durchsicht"
        '
        'txtBeutenfarbe
        '
        Me.txtBeutenfarbe.Location = New System.Drawing.Point(139, 34)
        Me.txtBeutenfarbe.Name = "txtBeutenfarbe"
        Me.txtBeutenfarbe.Size = New System.Drawing.Size(26, 21)
        Me.txtBeutenfarbe.TabIndex = 12
        Me.txtBeutenfarbe.Visible = False
        '
        'lblHonigaufsatz
        '
        Me.lblHonigaufsatz.AutoSize = True
        Me.lblHonigaufsatz.Location = New System.Drawing.Point(11, 258)
        Me.lblHonigaufsatz.Name = "lblHonigaufsatz"
        Me.lblHonigaufsatz.Size = New System.Drawing.Size(92, 13)
        Me.lblHonigaufsatz.TabIndex = 101
        Me.lblHonigaufsatz.Text = "Honigaufsatz"
        '
        'txtWabenmass
        '
        Me.txtWabenmass.Location = New System.Drawing.Point(184, 82)
        Me.txtWabenmass.Name = "txtWabenmass"
        Me.txtWabenmass.Size = New System.Drawing.Size(131, 21)
        Me.txtWabenmass.TabIndex = 14
        '
        'txtBeutentyp
        '
        Me.txtBeutentyp.Location = New System.Drawing.Point(184, 58)
        Me.txtBeutentyp.Name = "txtBeutentyp"
        Me.txtBeutentyp.Size = New System.Drawing.Size(131, 21)
        Me.txtBeutentyp.TabIndex = 13
        '
        'lblWabenmass
        '
        Me.lblWabenmass.AutoSize = True
        Me.lblWabenmass.Location = New System.Drawing.Point(11, 90)
        Me.lblWabenmass.Name = "lblWabenmass"
        Me.lblWabenmass.Size = New System.Drawing.Size(85, 13)
        Me.lblWabenmass.TabIndex = 114
        Me.lblWabenmass.Text = "Wabenmass"
        '
        'lblReinigungsflug
        '
        Me.lblReinigungsflug.AutoSize = True
        Me.lblReinigungsflug.Location = New System.Drawing.Point(11, 234)
        Me.lblReinigungsflug.Name = "lblReinigungsflug"
        Me.lblReinigungsflug.Size = New System.Drawing.Size(103, 13)
        Me.lblReinigungsflug.TabIndex = 98
        Me.lblReinigungsflug.Text = "Reinigungsflug"
        '
        'lblBeutentyp
        '
        Me.lblBeutentyp.AutoSize = True
        Me.lblBeutentyp.Location = New System.Drawing.Point(11, 66)
        Me.lblBeutentyp.Name = "lblBeutentyp"
        Me.lblBeutentyp.Size = New System.Drawing.Size(73, 13)
        Me.lblBeutentyp.TabIndex = 113
        Me.lblBeutentyp.Text = "Beutentyp"
        '
        'lblAusgewintert
        '
        Me.lblAusgewintert.AutoSize = True
        Me.lblAusgewintert.Location = New System.Drawing.Point(11, 210)
        Me.lblAusgewintert.Name = "lblAusgewintert"
        Me.lblAusgewintert.Size = New System.Drawing.Size(93, 13)
        Me.lblAusgewintert.TabIndex = 97
        Me.lblAusgewintert.Text = "Ausgewintert"
        '
        'lblEingewintert
        '
        Me.lblEingewintert.AutoSize = True
        Me.lblEingewintert.Location = New System.Drawing.Point(11, 186)
        Me.lblEingewintert.Name = "lblEingewintert"
        Me.lblEingewintert.Size = New System.Drawing.Size(89, 13)
        Me.lblEingewintert.TabIndex = 94
        Me.lblEingewintert.Text = "Eingewintert"
        '
        'lblTrenngitter
        '
        Me.lblTrenngitter.AutoSize = True
        Me.lblTrenngitter.Location = New System.Drawing.Point(11, 162)
        Me.lblTrenngitter.Name = "lblTrenngitter"
        Me.lblTrenngitter.Size = New System.Drawing.Size(105, 13)
        Me.lblTrenngitter.TabIndex = 93
        Me.lblTrenngitter.Text = "Trenngitter am"
        '
        'lblJahr1
        '
        Me.lblJahr1.AutoSize = True
        Me.lblJahr1.Location = New System.Drawing.Point(353, 471)
        Me.lblJahr1.Name = "lblJahr1"
        Me.lblJahr1.Size = New System.Drawing.Size(39, 13)
        Me.lblJahr1.TabIndex = 140
        Me.lblJahr1.Text = "1990"
        '
        'GroupBeutentyp
        '
        Me.GroupBeutentyp.Controls.Add(Me.GroupBox1)
        Me.GroupBeutentyp.Controls.Add(Me.btnDrohnenvolk)
        Me.GroupBeutentyp.Controls.Add(Me.btnPrüfvolk)
        Me.GroupBeutentyp.Controls.Add(Me.btnZuchtvolk)
        Me.GroupBeutentyp.Controls.Add(Me.PicEwK)
        Me.GroupBeutentyp.Controls.Add(Me.PicWirtschaft)
        Me.GroupBeutentyp.Controls.Add(Me.PicAbleger)
        Me.GroupBeutentyp.Controls.Add(Me.PicBegattung)
        Me.GroupBeutentyp.Location = New System.Drawing.Point(349, 144)
        Me.GroupBeutentyp.Name = "GroupBeutentyp"
        Me.GroupBeutentyp.Size = New System.Drawing.Size(205, 192)
        Me.GroupBeutentyp.TabIndex = 94
        Me.GroupBeutentyp.TabStop = False
        Me.GroupBeutentyp.Text = "Volkstyp"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblVerhaltenInProzent)
        Me.GroupBox1.Controls.Add(Me.lblPruefgruppeBezeichnung)
        Me.GroupBox1.Controls.Add(Me.lblProzent)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 155)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(188, 32)
        Me.GroupBox1.TabIndex = 227
        Me.GroupBox1.TabStop = False
        '
        'lblVerhaltenInProzent
        '
        Me.lblVerhaltenInProzent.AutoSize = True
        Me.lblVerhaltenInProzent.Location = New System.Drawing.Point(6, 12)
        Me.lblVerhaltenInProzent.Name = "lblVerhaltenInProzent"
        Me.lblVerhaltenInProzent.Size = New System.Drawing.Size(21, 13)
        Me.lblVerhaltenInProzent.TabIndex = 224
        Me.lblVerhaltenInProzent.Text = "%"
        '
        'lblPruefgruppeBezeichnung
        '
        Me.lblPruefgruppeBezeichnung.AutoSize = True
        Me.lblPruefgruppeBezeichnung.Location = New System.Drawing.Point(107, 12)
        Me.lblPruefgruppeBezeichnung.Name = "lblPruefgruppeBezeichnung"
        Me.lblPruefgruppeBezeichnung.Size = New System.Drawing.Size(0, 13)
        Me.lblPruefgruppeBezeichnung.TabIndex = 225
        '
        'lblProzent
        '
        Me.lblProzent.AutoSize = True
        Me.lblProzent.Location = New System.Drawing.Point(46, 12)
        Me.lblProzent.Name = "lblProzent"
        Me.lblProzent.Size = New System.Drawing.Size(21, 13)
        Me.lblProzent.TabIndex = 226
        Me.lblProzent.Text = "%"
        '
        'btnDrohnenvolk
        '
        Me.btnDrohnenvolk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDrohnenvolk.Image = CType(resources.GetObject("btnDrohnenvolk.Image"), System.Drawing.Image)
        Me.btnDrohnenvolk.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDrohnenvolk.Location = New System.Drawing.Point(139, 78)
        Me.btnDrohnenvolk.Name = "btnDrohnenvolk"
        Me.btnDrohnenvolk.Size = New System.Drawing.Size(60, 75)
        Me.btnDrohnenvolk.TabIndex = 169
        Me.btnDrohnenvolk.Text = "Drohnen"
        Me.btnDrohnenvolk.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDrohnenvolk.UseVisualStyleBackColor = True
        '
        'btnPrüfvolk
        '
        Me.btnPrüfvolk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrüfvolk.Image = CType(resources.GetObject("btnPrüfvolk.Image"), System.Drawing.Image)
        Me.btnPrüfvolk.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrüfvolk.Location = New System.Drawing.Point(73, 78)
        Me.btnPrüfvolk.Name = "btnPrüfvolk"
        Me.btnPrüfvolk.Size = New System.Drawing.Size(60, 75)
        Me.btnPrüfvolk.TabIndex = 168
        Me.btnPrüfvolk.Text = "Prüfvolk"
        Me.btnPrüfvolk.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrüfvolk.UseVisualStyleBackColor = True
        '
        'btnZuchtvolk
        '
        Me.btnZuchtvolk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZuchtvolk.Image = CType(resources.GetObject("btnZuchtvolk.Image"), System.Drawing.Image)
        Me.btnZuchtvolk.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnZuchtvolk.Location = New System.Drawing.Point(7, 78)
        Me.btnZuchtvolk.Name = "btnZuchtvolk"
        Me.btnZuchtvolk.Size = New System.Drawing.Size(60, 75)
        Me.btnZuchtvolk.TabIndex = 167
        Me.btnZuchtvolk.Text = "Zuchtvolk"
        Me.btnZuchtvolk.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnZuchtvolk.UseVisualStyleBackColor = True
        '
        'PicEwK
        '
        Me.PicEwK.Image = CType(resources.GetObject("PicEwK.Image"), System.Drawing.Image)
        Me.PicEwK.Location = New System.Drawing.Point(6, 20)
        Me.PicEwK.Name = "PicEwK"
        Me.PicEwK.Size = New System.Drawing.Size(24, 24)
        Me.PicEwK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEwK.TabIndex = 166
        Me.PicEwK.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PicEwK, "Double-Click to Change !")
        '
        'PicWirtschaft
        '
        Me.PicWirtschaft.Image = CType(resources.GetObject("PicWirtschaft.Image"), System.Drawing.Image)
        Me.PicWirtschaft.Location = New System.Drawing.Point(138, 20)
        Me.PicWirtschaft.Name = "PicWirtschaft"
        Me.PicWirtschaft.Size = New System.Drawing.Size(48, 48)
        Me.PicWirtschaft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicWirtschaft.TabIndex = 160
        Me.PicWirtschaft.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PicWirtschaft, "Double-Click to Change !")
        '
        'PicAbleger
        '
        Me.PicAbleger.Image = CType(resources.GetObject("PicAbleger.Image"), System.Drawing.Image)
        Me.PicAbleger.Location = New System.Drawing.Point(84, 20)
        Me.PicAbleger.Name = "PicAbleger"
        Me.PicAbleger.Size = New System.Drawing.Size(40, 40)
        Me.PicAbleger.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAbleger.TabIndex = 159
        Me.PicAbleger.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PicAbleger, "Double-Click to Change !")
        '
        'PicBegattung
        '
        Me.PicBegattung.Image = CType(resources.GetObject("PicBegattung.Image"), System.Drawing.Image)
        Me.PicBegattung.Location = New System.Drawing.Point(43, 20)
        Me.PicBegattung.Name = "PicBegattung"
        Me.PicBegattung.Size = New System.Drawing.Size(32, 32)
        Me.PicBegattung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBegattung.TabIndex = 158
        Me.PicBegattung.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PicBegattung, "Double-Click to Change !")
        '
        'txtVerhalten
        '
        Me.txtVerhalten.Enabled = False
        Me.txtVerhalten.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVerhalten.Location = New System.Drawing.Point(24, 80)
        Me.txtVerhalten.Name = "txtVerhalten"
        Me.txtVerhalten.Size = New System.Drawing.Size(90, 22)
        Me.txtVerhalten.TabIndex = 168
        Me.txtVerhalten.Visible = False
        '
        'txtTyp
        '
        Me.txtTyp.Location = New System.Drawing.Point(-100, -100)
        Me.txtTyp.Name = "txtTyp"
        Me.txtTyp.Size = New System.Drawing.Size(41, 21)
        Me.txtTyp.TabIndex = 119
        '
        'GroupFutter
        '
        Me.GroupFutter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupFutter.Controls.Add(Me.DGVFutter)
        Me.GroupFutter.Location = New System.Drawing.Point(560, 212)
        Me.GroupFutter.Name = "GroupFutter"
        Me.GroupFutter.Size = New System.Drawing.Size(401, 140)
        Me.GroupFutter.TabIndex = 95
        Me.GroupFutter.TabStop = False
        Me.GroupFutter.Text = "Futter"
        '
        'DGVFutter
        '
        Me.DGVFutter.AllowUserToAddRows = False
        Me.DGVFutter.AllowUserToDeleteRows = False
        Me.DGVFutter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVFutter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVFutter.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVFutter.Location = New System.Drawing.Point(6, 15)
        Me.DGVFutter.Name = "DGVFutter"
        Me.DGVFutter.RowHeadersWidth = 22
        Me.DGVFutter.Size = New System.Drawing.Size(390, 120)
        Me.DGVFutter.TabIndex = 0
        '
        'GroupKrankheit
        '
        Me.GroupKrankheit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupKrankheit.Controls.Add(Me.DGVKrankheit)
        Me.GroupKrankheit.Location = New System.Drawing.Point(560, 359)
        Me.GroupKrankheit.Name = "GroupKrankheit"
        Me.GroupKrankheit.Size = New System.Drawing.Size(401, 140)
        Me.GroupKrankheit.TabIndex = 96
        Me.GroupKrankheit.TabStop = False
        Me.GroupKrankheit.Text = "Krankheit"
        '
        'DGVKrankheit
        '
        Me.DGVKrankheit.AllowUserToAddRows = False
        Me.DGVKrankheit.AllowUserToDeleteRows = False
        Me.DGVKrankheit.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVKrankheit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVKrankheit.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVKrankheit.Location = New System.Drawing.Point(6, 15)
        Me.DGVKrankheit.Name = "DGVKrankheit"
        Me.DGVKrankheit.RowHeadersWidth = 22
        Me.DGVKrankheit.Size = New System.Drawing.Size(390, 120)
        Me.DGVKrankheit.TabIndex = 0
        '
        'GroupStand
        '
        Me.GroupStand.BackColor = System.Drawing.Color.White
        Me.GroupStand.Controls.Add(Me.txtStandhilfe2)
        Me.GroupStand.Controls.Add(Me.txtVerhalten)
        Me.GroupStand.Controls.Add(Me.txtStandAnzeige)
        Me.GroupStand.Controls.Add(Me.txtStandhilfe)
        Me.GroupStand.Location = New System.Drawing.Point(350, 425)
        Me.GroupStand.Name = "GroupStand"
        Me.GroupStand.Size = New System.Drawing.Size(205, 45)
        Me.GroupStand.TabIndex = 97
        Me.GroupStand.TabStop = False
        Me.GroupStand.Text = "Standname"
        '
        'txtStandhilfe2
        '
        Me.txtStandhilfe2.Location = New System.Drawing.Point(-250, -250)
        Me.txtStandhilfe2.Name = "txtStandhilfe2"
        Me.txtStandhilfe2.Size = New System.Drawing.Size(147, 21)
        Me.txtStandhilfe2.TabIndex = 132
        '
        'txtStandAnzeige
        '
        Me.txtStandAnzeige.FormattingEnabled = True
        Me.txtStandAnzeige.Location = New System.Drawing.Point(7, 17)
        Me.txtStandAnzeige.Name = "txtStandAnzeige"
        Me.txtStandAnzeige.Size = New System.Drawing.Size(188, 21)
        Me.txtStandAnzeige.TabIndex = 131
        '
        'txtStandhilfe
        '
        Me.txtStandhilfe.Location = New System.Drawing.Point(-200, -200)
        Me.txtStandhilfe.Name = "txtStandhilfe"
        Me.txtStandhilfe.Size = New System.Drawing.Size(147, 21)
        Me.txtStandhilfe.TabIndex = 127
        '
        'GroupHonig
        '
        Me.GroupHonig.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupHonig.Controls.Add(Me.DGVHonig)
        Me.GroupHonig.Controls.Add(Me.Label1)
        Me.GroupHonig.Location = New System.Drawing.Point(560, 65)
        Me.GroupHonig.Name = "GroupHonig"
        Me.GroupHonig.Size = New System.Drawing.Size(401, 140)
        Me.GroupHonig.TabIndex = 100
        Me.GroupHonig.TabStop = False
        Me.GroupHonig.Text = "Honigertrag"
        '
        'DGVHonig
        '
        Me.DGVHonig.AllowUserToAddRows = False
        Me.DGVHonig.AllowUserToDeleteRows = False
        Me.DGVHonig.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVHonig.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVHonig.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVHonig.Location = New System.Drawing.Point(6, 15)
        Me.DGVHonig.Name = "DGVHonig"
        Me.DGVHonig.RowHeadersWidth = 22
        Me.DGVHonig.Size = New System.Drawing.Size(389, 120)
        Me.DGVHonig.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(270, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 120
        '
        'GroupNotiz
        '
        Me.GroupNotiz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupNotiz.Controls.Add(Me.txtNotizen)
        Me.GroupNotiz.Location = New System.Drawing.Point(560, 500)
        Me.GroupNotiz.Name = "GroupNotiz"
        Me.GroupNotiz.Size = New System.Drawing.Size(440, 160)
        Me.GroupNotiz.TabIndex = 122
        Me.GroupNotiz.TabStop = False
        Me.GroupNotiz.Text = "Notizbox"
        '
        'txtNotizen
        '
        Me.txtNotizen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotizen.Location = New System.Drawing.Point(7, 15)
        Me.txtNotizen.Name = "txtNotizen"
        Me.txtNotizen.Size = New System.Drawing.Size(424, 135)
        Me.txtNotizen.TabIndex = 26
        Me.txtNotizen.Text = ""
        '
        'txtJahr
        '
        Me.txtJahr.Location = New System.Drawing.Point(10, 716)
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(54, 21)
        Me.txtJahr.TabIndex = 132
        Me.txtJahr.Visible = False
        '
        'ToolTip2
        '
        Me.ToolTip2.IsBalloon = True
        Me.ToolTip2.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'txtDurchsichtM1
        '
        Me.txtDurchsichtM1.Location = New System.Drawing.Point(3, 121)
        Me.txtDurchsichtM1.Name = "txtDurchsichtM1"
        Me.txtDurchsichtM1.Size = New System.Drawing.Size(79, 21)
        Me.txtDurchsichtM1.TabIndex = 30
        Me.txtDurchsichtM1.ValidatingType = GetType(Date)
        '
        'txtHonigaufsatzM1
        '
        Me.txtHonigaufsatzM1.Location = New System.Drawing.Point(3, 98)
        Me.txtHonigaufsatzM1.Name = "txtHonigaufsatzM1"
        Me.txtHonigaufsatzM1.Size = New System.Drawing.Size(79, 21)
        Me.txtHonigaufsatzM1.TabIndex = 29
        Me.txtHonigaufsatzM1.ValidatingType = GetType(Date)
        '
        'txtReinigungsflugM1
        '
        Me.txtReinigungsflugM1.Location = New System.Drawing.Point(3, 76)
        Me.txtReinigungsflugM1.Name = "txtReinigungsflugM1"
        Me.txtReinigungsflugM1.Size = New System.Drawing.Size(79, 21)
        Me.txtReinigungsflugM1.TabIndex = 28
        Me.txtReinigungsflugM1.ValidatingType = GetType(Date)
        '
        'txtAusgewintertM1
        '
        Me.txtAusgewintertM1.Location = New System.Drawing.Point(3, 52)
        Me.txtAusgewintertM1.Name = "txtAusgewintertM1"
        Me.txtAusgewintertM1.Size = New System.Drawing.Size(79, 21)
        Me.txtAusgewintertM1.TabIndex = 27
        Me.txtAusgewintertM1.ValidatingType = GetType(Date)
        '
        'txtEingewintertM1
        '
        Me.txtEingewintertM1.Location = New System.Drawing.Point(3, 29)
        Me.txtEingewintertM1.Name = "txtEingewintertM1"
        Me.txtEingewintertM1.Size = New System.Drawing.Size(79, 21)
        Me.txtEingewintertM1.TabIndex = 26
        Me.txtEingewintertM1.ValidatingType = GetType(Date)
        '
        'txtTrenngitteramM1
        '
        Me.txtTrenngitteramM1.Location = New System.Drawing.Point(3, 5)
        Me.txtTrenngitteramM1.Name = "txtTrenngitteramM1"
        Me.txtTrenngitteramM1.Size = New System.Drawing.Size(79, 21)
        Me.txtTrenngitteramM1.TabIndex = 25
        Me.txtTrenngitteramM1.ValidatingType = GetType(Date)
        '
        'txtSchwarmabgangM1
        '
        Me.txtSchwarmabgangM1.Location = New System.Drawing.Point(3, 148)
        Me.txtSchwarmabgangM1.Name = "txtSchwarmabgangM1"
        Me.txtSchwarmabgangM1.Size = New System.Drawing.Size(79, 21)
        Me.txtSchwarmabgangM1.TabIndex = 31
        Me.txtSchwarmabgangM1.ValidatingType = GetType(Date)
        '
        'txtKöniginwechselM1
        '
        Me.txtKöniginwechselM1.Location = New System.Drawing.Point(3, 171)
        Me.txtKöniginwechselM1.Name = "txtKöniginwechselM1"
        Me.txtKöniginwechselM1.Size = New System.Drawing.Size(79, 21)
        Me.txtKöniginwechselM1.TabIndex = 32
        Me.txtKöniginwechselM1.ValidatingType = GetType(Date)
        '
        'txtDurchsichtM2
        '
        Me.txtDurchsichtM2.Location = New System.Drawing.Point(90, 121)
        Me.txtDurchsichtM2.Name = "txtDurchsichtM2"
        Me.txtDurchsichtM2.Size = New System.Drawing.Size(79, 21)
        Me.txtDurchsichtM2.TabIndex = 38
        Me.txtDurchsichtM2.ValidatingType = GetType(Date)
        '
        'txtHonigaufsatzM2
        '
        Me.txtHonigaufsatzM2.Location = New System.Drawing.Point(90, 98)
        Me.txtHonigaufsatzM2.Name = "txtHonigaufsatzM2"
        Me.txtHonigaufsatzM2.Size = New System.Drawing.Size(79, 21)
        Me.txtHonigaufsatzM2.TabIndex = 37
        Me.txtHonigaufsatzM2.ValidatingType = GetType(Date)
        '
        'txtReinigungsflugM2
        '
        Me.txtReinigungsflugM2.Location = New System.Drawing.Point(90, 76)
        Me.txtReinigungsflugM2.Name = "txtReinigungsflugM2"
        Me.txtReinigungsflugM2.Size = New System.Drawing.Size(79, 21)
        Me.txtReinigungsflugM2.TabIndex = 36
        Me.txtReinigungsflugM2.ValidatingType = GetType(Date)
        '
        'txtAusgewintertM2
        '
        Me.txtAusgewintertM2.Location = New System.Drawing.Point(90, 52)
        Me.txtAusgewintertM2.Name = "txtAusgewintertM2"
        Me.txtAusgewintertM2.Size = New System.Drawing.Size(79, 21)
        Me.txtAusgewintertM2.TabIndex = 35
        Me.txtAusgewintertM2.ValidatingType = GetType(Date)
        '
        'txtEingewintertM2
        '
        Me.txtEingewintertM2.Location = New System.Drawing.Point(90, 29)
        Me.txtEingewintertM2.Name = "txtEingewintertM2"
        Me.txtEingewintertM2.Size = New System.Drawing.Size(79, 21)
        Me.txtEingewintertM2.TabIndex = 34
        Me.txtEingewintertM2.ValidatingType = GetType(Date)
        '
        'txtTrenngitteramM2
        '
        Me.txtTrenngitteramM2.Enabled = False
        Me.txtTrenngitteramM2.Location = New System.Drawing.Point(90, 5)
        Me.txtTrenngitteramM2.Name = "txtTrenngitteramM2"
        Me.txtTrenngitteramM2.Size = New System.Drawing.Size(79, 21)
        Me.txtTrenngitteramM2.TabIndex = 33
        Me.txtTrenngitteramM2.ValidatingType = GetType(Date)
        '
        'txtSchwarmabgangM2
        '
        Me.txtSchwarmabgangM2.Location = New System.Drawing.Point(90, 148)
        Me.txtSchwarmabgangM2.Name = "txtSchwarmabgangM2"
        Me.txtSchwarmabgangM2.Size = New System.Drawing.Size(79, 21)
        Me.txtSchwarmabgangM2.TabIndex = 39
        Me.txtSchwarmabgangM2.ValidatingType = GetType(Date)
        '
        'txtKöniginwechselM2
        '
        Me.txtKöniginwechselM2.Location = New System.Drawing.Point(90, 171)
        Me.txtKöniginwechselM2.Name = "txtKöniginwechselM2"
        Me.txtKöniginwechselM2.Size = New System.Drawing.Size(79, 21)
        Me.txtKöniginwechselM2.TabIndex = 40
        Me.txtKöniginwechselM2.ValidatingType = GetType(Date)
        '
        'PanelStocktermine
        '
        Me.PanelStocktermine.Controls.Add(Me.txtDrohnenbrutM1)
        Me.PanelStocktermine.Controls.Add(Me.txtDrohnenbrutM2)
        Me.PanelStocktermine.Controls.Add(Me.txtDurchsichtM2)
        Me.PanelStocktermine.Controls.Add(Me.txtTrenngitteramM1)
        Me.PanelStocktermine.Controls.Add(Me.txtHonigaufsatzM2)
        Me.PanelStocktermine.Controls.Add(Me.txtKöniginwechselM1)
        Me.PanelStocktermine.Controls.Add(Me.txtReinigungsflugM2)
        Me.PanelStocktermine.Controls.Add(Me.txtSchwarmabgangM1)
        Me.PanelStocktermine.Controls.Add(Me.txtAusgewintertM2)
        Me.PanelStocktermine.Controls.Add(Me.txtEingewintertM1)
        Me.PanelStocktermine.Controls.Add(Me.txtEingewintertM2)
        Me.PanelStocktermine.Controls.Add(Me.txtAusgewintertM1)
        Me.PanelStocktermine.Controls.Add(Me.txtTrenngitteramM2)
        Me.PanelStocktermine.Controls.Add(Me.txtReinigungsflugM1)
        Me.PanelStocktermine.Controls.Add(Me.txtSchwarmabgangM2)
        Me.PanelStocktermine.Controls.Add(Me.txtHonigaufsatzM1)
        Me.PanelStocktermine.Controls.Add(Me.txtKöniginwechselM2)
        Me.PanelStocktermine.Controls.Add(Me.txtDurchsichtM1)
        Me.PanelStocktermine.Location = New System.Drawing.Point(353, 482)
        Me.PanelStocktermine.Name = "PanelStocktermine"
        Me.PanelStocktermine.Size = New System.Drawing.Size(173, 223)
        Me.PanelStocktermine.TabIndex = 26
        Me.PanelStocktermine.Visible = False
        '
        'txtDrohnenbrutM1
        '
        Me.txtDrohnenbrutM1.Location = New System.Drawing.Point(3, 197)
        Me.txtDrohnenbrutM1.Name = "txtDrohnenbrutM1"
        Me.txtDrohnenbrutM1.Size = New System.Drawing.Size(79, 21)
        Me.txtDrohnenbrutM1.TabIndex = 41
        Me.txtDrohnenbrutM1.ValidatingType = GetType(Date)
        '
        'txtDrohnenbrutM2
        '
        Me.txtDrohnenbrutM2.Location = New System.Drawing.Point(90, 197)
        Me.txtDrohnenbrutM2.Name = "txtDrohnenbrutM2"
        Me.txtDrohnenbrutM2.Size = New System.Drawing.Size(79, 21)
        Me.txtDrohnenbrutM2.TabIndex = 42
        Me.txtDrohnenbrutM2.ValidatingType = GetType(Date)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 714)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1009, 22)
        Me.StatusStrip1.TabIndex = 169
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'txtZuechterID
        '
        Me.txtZuechterID.Location = New System.Drawing.Point(285, 743)
        Me.txtZuechterID.Name = "txtZuechterID"
        Me.txtZuechterID.Size = New System.Drawing.Size(131, 21)
        Me.txtZuechterID.TabIndex = 170
        Me.txtZuechterID.Visible = False
        '
        'txtBelegstellenID
        '
        Me.txtBelegstellenID.Location = New System.Drawing.Point(389, 797)
        Me.txtBelegstellenID.Name = "txtBelegstellenID"
        Me.txtBelegstellenID.Size = New System.Drawing.Size(131, 21)
        Me.txtBelegstellenID.TabIndex = 171
        Me.txtBelegstellenID.Visible = False
        '
        'txtDatum
        '
        Me.txtDatum.Location = New System.Drawing.Point(263, 770)
        Me.txtDatum.Mask = "00/00/0000"
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(79, 21)
        Me.txtDatum.TabIndex = 172
        Me.txtDatum.ValidatingType = GetType(Date)
        Me.txtDatum.Visible = False
        '
        'chkInaktiv
        '
        Me.chkInaktiv.AutoSize = True
        Me.chkInaktiv.Location = New System.Drawing.Point(504, 774)
        Me.chkInaktiv.Name = "chkInaktiv"
        Me.chkInaktiv.Size = New System.Drawing.Size(75, 17)
        Me.chkInaktiv.TabIndex = 174
        Me.chkInaktiv.Text = "inaktiv "
        Me.chkInaktiv.UseVisualStyleBackColor = True
        Me.chkInaktiv.Visible = False
        '
        'lblJahr2
        '
        Me.lblJahr2.AutoSize = True
        Me.lblJahr2.Location = New System.Drawing.Point(441, 471)
        Me.lblJahr2.Name = "lblJahr2"
        Me.lblJahr2.Size = New System.Drawing.Size(39, 13)
        Me.lblJahr2.TabIndex = 175
        Me.lblJahr2.Text = "1990"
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
        'tbAusgabe
        '
        Me.tbAusgabe.Location = New System.Drawing.Point(834, 853)
        Me.tbAusgabe.Name = "tbAusgabe"
        Me.tbAusgabe.Size = New System.Drawing.Size(25, 26)
        Me.tbAusgabe.TabIndex = 177
        Me.tbAusgabe.Text = ""
        Me.tbAusgabe.Visible = False
        '
        'PrintDocument2
        '
        '
        'GroupBoxAnzeigeOption
        '
        Me.GroupBoxAnzeigeOption.Controls.Add(Me.btnVoelkeruebersicht)
        Me.GroupBoxAnzeigeOption.Location = New System.Drawing.Point(350, 65)
        Me.GroupBoxAnzeigeOption.Name = "GroupBoxAnzeigeOption"
        Me.GroupBoxAnzeigeOption.Size = New System.Drawing.Size(205, 61)
        Me.GroupBoxAnzeigeOption.TabIndex = 178
        Me.GroupBoxAnzeigeOption.TabStop = False
        Me.GroupBoxAnzeigeOption.Text = "Anzeigeoption"
        '
        'btnVoelkeruebersicht
        '
        Me.btnVoelkeruebersicht.Image = CType(resources.GetObject("btnVoelkeruebersicht.Image"), System.Drawing.Image)
        Me.btnVoelkeruebersicht.Location = New System.Drawing.Point(72, 15)
        Me.btnVoelkeruebersicht.Name = "btnVoelkeruebersicht"
        Me.btnVoelkeruebersicht.Size = New System.Drawing.Size(40, 40)
        Me.btnVoelkeruebersicht.TabIndex = 186
        Me.btnVoelkeruebersicht.UseVisualStyleBackColor = True
        '
        'txtZargenzahl
        '
        Me.txtZargenzahl.Location = New System.Drawing.Point(-100, -100)
        Me.txtZargenzahl.Name = "txtZargenzahl"
        Me.txtZargenzahl.Size = New System.Drawing.Size(41, 21)
        Me.txtZargenzahl.TabIndex = 166
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(545, 743)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(131, 21)
        Me.TextBox1.TabIndex = 179
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(682, 743)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(131, 21)
        Me.TextBox2.TabIndex = 180
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(817, 743)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(131, 21)
        Me.TextBox3.TabIndex = 181
        Me.TextBox3.Visible = False
        '
        'ContextMenuFutter
        '
        Me.ContextMenuFutter.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem, Me.LöschenToolStripMenuItem})
        Me.ContextMenuFutter.Name = "ContextMenuStrip1"
        Me.ContextMenuFutter.Size = New System.Drawing.Size(116, 48)
        '
        'NeuToolStripMenuItem
        '
        Me.NeuToolStripMenuItem.Image = CType(resources.GetObject("NeuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NeuToolStripMenuItem.Name = "NeuToolStripMenuItem"
        Me.NeuToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.NeuToolStripMenuItem.Text = "Neu"
        '
        'LöschenToolStripMenuItem
        '
        Me.LöschenToolStripMenuItem.Image = CType(resources.GetObject("LöschenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LöschenToolStripMenuItem.Name = "LöschenToolStripMenuItem"
        Me.LöschenToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.LöschenToolStripMenuItem.Text = "löschen"
        '
        'ContextMenuHonig
        '
        Me.ContextMenuHonig.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemHonigNeu, Me.ToolStripMenuItemHonigLöschen})
        Me.ContextMenuHonig.Name = "ContextMenuStrip1"
        Me.ContextMenuHonig.Size = New System.Drawing.Size(116, 48)
        '
        'ToolStripMenuItemHonigNeu
        '
        Me.ToolStripMenuItemHonigNeu.Image = CType(resources.GetObject("ToolStripMenuItemHonigNeu.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemHonigNeu.Name = "ToolStripMenuItemHonigNeu"
        Me.ToolStripMenuItemHonigNeu.Size = New System.Drawing.Size(115, 22)
        Me.ToolStripMenuItemHonigNeu.Text = "Neu"
        '
        'ToolStripMenuItemHonigLöschen
        '
        Me.ToolStripMenuItemHonigLöschen.Image = CType(resources.GetObject("ToolStripMenuItemHonigLöschen.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemHonigLöschen.Name = "ToolStripMenuItemHonigLöschen"
        Me.ToolStripMenuItemHonigLöschen.Size = New System.Drawing.Size(115, 22)
        Me.ToolStripMenuItemHonigLöschen.Text = "löschen"
        '
        'ContextMenuKrankheit
        '
        Me.ContextMenuKrankheit.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemKrankheitNeu, Me.ToolStripMenuItemKrankheitLöschen})
        Me.ContextMenuKrankheit.Name = "ContextMenuStrip1"
        Me.ContextMenuKrankheit.Size = New System.Drawing.Size(116, 48)
        '
        'ToolStripMenuItemKrankheitNeu
        '
        Me.ToolStripMenuItemKrankheitNeu.Image = CType(resources.GetObject("ToolStripMenuItemKrankheitNeu.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemKrankheitNeu.Name = "ToolStripMenuItemKrankheitNeu"
        Me.ToolStripMenuItemKrankheitNeu.Size = New System.Drawing.Size(115, 22)
        Me.ToolStripMenuItemKrankheitNeu.Text = "Neu"
        '
        'ToolStripMenuItemKrankheitLöschen
        '
        Me.ToolStripMenuItemKrankheitLöschen.Image = CType(resources.GetObject("ToolStripMenuItemKrankheitLöschen.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemKrankheitLöschen.Name = "ToolStripMenuItemKrankheitLöschen"
        Me.ToolStripMenuItemKrankheitLöschen.Size = New System.Drawing.Size(115, 22)
        Me.ToolStripMenuItemKrankheitLöschen.Text = "löschen"
        '
        'lblArbeitszeit
        '
        Me.lblArbeitszeit.AutoSize = True
        Me.lblArbeitszeit.Location = New System.Drawing.Point(648, 672)
        Me.lblArbeitszeit.Name = "lblArbeitszeit"
        Me.lblArbeitszeit.Size = New System.Drawing.Size(78, 13)
        Me.lblArbeitszeit.TabIndex = 201
        Me.lblArbeitszeit.Text = "Arbeitszeit"
        '
        'txtArbeitszeit
        '
        Me.txtArbeitszeit.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArbeitszeit.Location = New System.Drawing.Point(819, 667)
        Me.txtArbeitszeit.Name = "txtArbeitszeit"
        Me.txtArbeitszeit.Size = New System.Drawing.Size(52, 18)
        Me.txtArbeitszeit.TabIndex = 205
        '
        'lblTätigkeit
        '
        Me.lblTätigkeit.AutoSize = True
        Me.lblTätigkeit.Location = New System.Drawing.Point(648, 689)
        Me.lblTätigkeit.Name = "lblTätigkeit"
        Me.lblTätigkeit.Size = New System.Drawing.Size(65, 13)
        Me.lblTätigkeit.TabIndex = 206
        Me.lblTätigkeit.Text = "Tätigkeit"
        '
        'txtTätigkeit
        '
        Me.txtTätigkeit.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTätigkeit.Location = New System.Drawing.Point(755, 686)
        Me.txtTätigkeit.Name = "txtTätigkeit"
        Me.txtTätigkeit.Size = New System.Drawing.Size(116, 18)
        Me.txtTätigkeit.TabIndex = 207
        '
        'chkVorbelegung
        '
        Me.chkVorbelegung.AutoSize = True
        Me.chkVorbelegung.Location = New System.Drawing.Point(12, 310)
        Me.chkVorbelegung.Name = "chkVorbelegung"
        Me.chkVorbelegung.Size = New System.Drawing.Size(249, 17)
        Me.chkVorbelegung.TabIndex = 210
        Me.chkVorbelegung.Text = "Voreinstellung verwenden bei Neu"
        Me.chkVorbelegung.UseVisualStyleBackColor = True
        '
        'PrintDocument3
        '
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = True
        Me.ToolStrip1.BackColor = System.Drawing.Color.White
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator1, Me.TSPrint, Me.TSHistorie, Me.TSCopy, Me.ToolStripSeparator6, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator4, Me.TSGewicht, Me.TSVisual, Me.TSTermine, Me.TSBeurteilung, Me.TSWaben, Me.ToolStripSeparator2, Me.TSHelp, Me.ToolStripSeparator7, Me.TSExit, Me.ToolStripSeparator8})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(1009, 52)
        Me.ToolStrip1.TabIndex = 219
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
        'TSHistorie
        '
        Me.TSHistorie.Image = CType(resources.GetObject("TSHistorie.Image"), System.Drawing.Image)
        Me.TSHistorie.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSHistorie.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSHistorie.Name = "TSHistorie"
        Me.TSHistorie.Size = New System.Drawing.Size(60, 49)
        Me.TSHistorie.Text = "Historie"
        Me.TSHistorie.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSHistorie.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSCopy
        '
        Me.TSCopy.Image = CType(resources.GetObject("TSCopy.Image"), System.Drawing.Image)
        Me.TSCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSCopy.Name = "TSCopy"
        Me.TSCopy.Size = New System.Drawing.Size(37, 49)
        Me.TSCopy.Text = "Copy"
        Me.TSCopy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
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
        'TSGewicht
        '
        Me.TSGewicht.Image = CType(resources.GetObject("TSGewicht.Image"), System.Drawing.Image)
        Me.TSGewicht.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSGewicht.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSGewicht.Name = "TSGewicht"
        Me.TSGewicht.Size = New System.Drawing.Size(53, 49)
        Me.TSGewicht.Text = "Gewicht"
        Me.TSGewicht.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSGewicht.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSGewicht.ToolTipText = "Hilfe"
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
        'TSTermine
        '
        Me.TSTermine.Image = CType(resources.GetObject("TSTermine.Image"), System.Drawing.Image)
        Me.TSTermine.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSTermine.Name = "TSTermine"
        Me.TSTermine.Size = New System.Drawing.Size(51, 49)
        Me.TSTermine.Text = "Termine"
        Me.TSTermine.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSBeurteilung
        '
        Me.TSBeurteilung.Image = CType(resources.GetObject("TSBeurteilung.Image"), System.Drawing.Image)
        Me.TSBeurteilung.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBeurteilung.Name = "TSBeurteilung"
        Me.TSBeurteilung.Size = New System.Drawing.Size(72, 49)
        Me.TSBeurteilung.Text = "Beurteilung"
        Me.TSBeurteilung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSWaben
        '
        Me.TSWaben.Image = CType(resources.GetObject("TSWaben.Image"), System.Drawing.Image)
        Me.TSWaben.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.TSWaben.Name = "TSWaben"
        Me.TSWaben.Size = New System.Drawing.Size(48, 49)
        Me.TSWaben.Text = "Waben"
        Me.TSWaben.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'DGVBeweg
        '
        Me.DGVBeweg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVBeweg.Location = New System.Drawing.Point(-250, 48)
        Me.DGVBeweg.Name = "DGVBeweg"
        Me.DGVBeweg.Size = New System.Drawing.Size(158, 36)
        Me.DGVBeweg.TabIndex = 220
        '
        'PrintZusatzseite
        '
        '
        'PrintDialogZusatz
        '
        Me.PrintDialogZusatz.UseEXDialog = True
        '
        'PrintPreviewDialogZusatz
        '
        Me.PrintPreviewDialogZusatz.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogZusatz.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogZusatz.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialogZusatz.Enabled = True
        Me.PrintPreviewDialogZusatz.Icon = CType(resources.GetObject("PrintPreviewDialogZusatz.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialogZusatz.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialogZusatz.Visible = False
        '
        'ToolTip3
        '
        Me.ToolTip3.AutoPopDelay = 10000
        Me.ToolTip3.InitialDelay = 500
        Me.ToolTip3.IsBalloon = True
        Me.ToolTip3.ReshowDelay = 100
        Me.ToolTip3.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip3.ToolTipTitle = "Varroa - Info"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'PicNein
        '
        Me.PicNein.Image = CType(resources.GetObject("PicNein.Image"), System.Drawing.Image)
        Me.PicNein.Location = New System.Drawing.Point(363, 360)
        Me.PicNein.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PicNein.Name = "PicNein"
        Me.PicNein.Size = New System.Drawing.Size(16, 16)
        Me.PicNein.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicNein.TabIndex = 223
        Me.PicNein.TabStop = False
        Me.PicNein.Visible = False
        '
        'PicJa
        '
        Me.PicJa.Image = CType(resources.GetObject("PicJa.Image"), System.Drawing.Image)
        Me.PicJa.Location = New System.Drawing.Point(387, 363)
        Me.PicJa.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PicJa.Name = "PicJa"
        Me.PicJa.Size = New System.Drawing.Size(16, 16)
        Me.PicJa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicJa.TabIndex = 222
        Me.PicJa.TabStop = False
        Me.PicJa.Visible = False
        '
        'btnVarroa
        '
        Me.btnVarroa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVarroa.Image = CType(resources.GetObject("btnVarroa.Image"), System.Drawing.Image)
        Me.btnVarroa.Location = New System.Drawing.Point(966, 468)
        Me.btnVarroa.Name = "btnVarroa"
        Me.btnVarroa.Size = New System.Drawing.Size(36, 36)
        Me.btnVarroa.TabIndex = 221
        Me.btnVarroa.UseVisualStyleBackColor = True
        '
        'PicQR
        '
        Me.PicQR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicQR.Location = New System.Drawing.Point(560, 663)
        Me.PicQR.Name = "PicQR"
        Me.PicQR.Size = New System.Drawing.Size(55, 39)
        Me.PicQR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicQR.TabIndex = 213
        Me.PicQR.TabStop = False
        Me.PicQR.Visible = False
        '
        'btnVorbelegungSetzen
        '
        Me.btnVorbelegungSetzen.Image = CType(resources.GetObject("btnVorbelegungSetzen.Image"), System.Drawing.Image)
        Me.btnVorbelegungSetzen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVorbelegungSetzen.Location = New System.Drawing.Point(273, 305)
        Me.btnVorbelegungSetzen.Name = "btnVorbelegungSetzen"
        Me.btnVorbelegungSetzen.Size = New System.Drawing.Size(31, 31)
        Me.btnVorbelegungSetzen.TabIndex = 212
        Me.btnVorbelegungSetzen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVorbelegungSetzen.UseVisualStyleBackColor = True
        '
        'btnÜbernehmen
        '
        Me.btnÜbernehmen.Image = CType(resources.GetObject("btnÜbernehmen.Image"), System.Drawing.Image)
        Me.btnÜbernehmen.Location = New System.Drawing.Point(528, 474)
        Me.btnÜbernehmen.Name = "btnÜbernehmen"
        Me.btnÜbernehmen.Size = New System.Drawing.Size(31, 31)
        Me.btnÜbernehmen.TabIndex = 208
        Me.btnÜbernehmen.UseVisualStyleBackColor = True
        '
        'btnArbeitszeitNeu
        '
        Me.btnArbeitszeitNeu.Image = CType(resources.GetObject("btnArbeitszeitNeu.Image"), System.Drawing.Image)
        Me.btnArbeitszeitNeu.Location = New System.Drawing.Point(925, 672)
        Me.btnArbeitszeitNeu.Name = "btnArbeitszeitNeu"
        Me.btnArbeitszeitNeu.Size = New System.Drawing.Size(31, 31)
        Me.btnArbeitszeitNeu.TabIndex = 204
        Me.btnArbeitszeitNeu.UseVisualStyleBackColor = True
        '
        'btnArbeitszeitSave
        '
        Me.btnArbeitszeitSave.Image = CType(resources.GetObject("btnArbeitszeitSave.Image"), System.Drawing.Image)
        Me.btnArbeitszeitSave.Location = New System.Drawing.Point(890, 672)
        Me.btnArbeitszeitSave.Name = "btnArbeitszeitSave"
        Me.btnArbeitszeitSave.Size = New System.Drawing.Size(31, 31)
        Me.btnArbeitszeitSave.TabIndex = 203
        Me.btnArbeitszeitSave.UseVisualStyleBackColor = True
        '
        'btnKrankheitNeu
        '
        Me.btnKrankheitNeu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKrankheitNeu.Image = CType(resources.GetObject("btnKrankheitNeu.Image"), System.Drawing.Image)
        Me.btnKrankheitNeu.Location = New System.Drawing.Point(968, 436)
        Me.btnKrankheitNeu.Name = "btnKrankheitNeu"
        Me.btnKrankheitNeu.Size = New System.Drawing.Size(31, 31)
        Me.btnKrankheitNeu.TabIndex = 190
        Me.btnKrankheitNeu.UseVisualStyleBackColor = True
        '
        'btnVorbelegung
        '
        Me.btnVorbelegung.Image = CType(resources.GetObject("btnVorbelegung.Image"), System.Drawing.Image)
        Me.btnVorbelegung.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVorbelegung.Location = New System.Drawing.Point(311, 305)
        Me.btnVorbelegung.Name = "btnVorbelegung"
        Me.btnVorbelegung.Size = New System.Drawing.Size(31, 31)
        Me.btnVorbelegung.TabIndex = 211
        Me.btnVorbelegung.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVorbelegung.UseVisualStyleBackColor = True
        '
        'btnFutterNeu
        '
        Me.btnFutterNeu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFutterNeu.Image = CType(resources.GetObject("btnFutterNeu.Image"), System.Drawing.Image)
        Me.btnFutterNeu.Location = New System.Drawing.Point(967, 284)
        Me.btnFutterNeu.Name = "btnFutterNeu"
        Me.btnFutterNeu.Size = New System.Drawing.Size(31, 31)
        Me.btnFutterNeu.TabIndex = 189
        Me.btnFutterNeu.UseVisualStyleBackColor = True
        '
        'btnHonigNeu
        '
        Me.btnHonigNeu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHonigNeu.Image = CType(resources.GetObject("btnHonigNeu.Image"), System.Drawing.Image)
        Me.btnHonigNeu.Location = New System.Drawing.Point(967, 140)
        Me.btnHonigNeu.Name = "btnHonigNeu"
        Me.btnHonigNeu.Size = New System.Drawing.Size(31, 31)
        Me.btnHonigNeu.TabIndex = 188
        Me.btnHonigNeu.UseVisualStyleBackColor = True
        '
        'btnKrankheitGroesser
        '
        Me.btnKrankheitGroesser.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKrankheitGroesser.Image = CType(resources.GetObject("btnKrankheitGroesser.Image"), System.Drawing.Image)
        Me.btnKrankheitGroesser.Location = New System.Drawing.Point(967, 402)
        Me.btnKrankheitGroesser.Name = "btnKrankheitGroesser"
        Me.btnKrankheitGroesser.Size = New System.Drawing.Size(31, 31)
        Me.btnKrankheitGroesser.TabIndex = 187
        Me.btnKrankheitGroesser.UseVisualStyleBackColor = True
        '
        'btnKrankheitKlein
        '
        Me.btnKrankheitKlein.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKrankheitKlein.Image = CType(resources.GetObject("btnKrankheitKlein.Image"), System.Drawing.Image)
        Me.btnKrankheitKlein.Location = New System.Drawing.Point(967, 368)
        Me.btnKrankheitKlein.Name = "btnKrankheitKlein"
        Me.btnKrankheitKlein.Size = New System.Drawing.Size(31, 31)
        Me.btnKrankheitKlein.TabIndex = 186
        Me.btnKrankheitKlein.UseVisualStyleBackColor = True
        '
        'btnFutterGroesser
        '
        Me.btnFutterGroesser.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFutterGroesser.Image = CType(resources.GetObject("btnFutterGroesser.Image"), System.Drawing.Image)
        Me.btnFutterGroesser.Location = New System.Drawing.Point(967, 251)
        Me.btnFutterGroesser.Name = "btnFutterGroesser"
        Me.btnFutterGroesser.Size = New System.Drawing.Size(31, 31)
        Me.btnFutterGroesser.TabIndex = 185
        Me.btnFutterGroesser.UseVisualStyleBackColor = True
        '
        'btnFutterklein
        '
        Me.btnFutterklein.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFutterklein.Image = CType(resources.GetObject("btnFutterklein.Image"), System.Drawing.Image)
        Me.btnFutterklein.Location = New System.Drawing.Point(967, 219)
        Me.btnFutterklein.Name = "btnFutterklein"
        Me.btnFutterklein.Size = New System.Drawing.Size(31, 31)
        Me.btnFutterklein.TabIndex = 184
        Me.btnFutterklein.UseVisualStyleBackColor = True
        '
        'btnHonigGrosser
        '
        Me.btnHonigGrosser.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHonigGrosser.Image = CType(resources.GetObject("btnHonigGrosser.Image"), System.Drawing.Image)
        Me.btnHonigGrosser.Location = New System.Drawing.Point(967, 106)
        Me.btnHonigGrosser.Name = "btnHonigGrosser"
        Me.btnHonigGrosser.Size = New System.Drawing.Size(31, 31)
        Me.btnHonigGrosser.TabIndex = 183
        Me.btnHonigGrosser.UseVisualStyleBackColor = True
        '
        'btnHonigklein
        '
        Me.btnHonigklein.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHonigklein.Image = CType(resources.GetObject("btnHonigklein.Image"), System.Drawing.Image)
        Me.btnHonigklein.Location = New System.Drawing.Point(967, 73)
        Me.btnHonigklein.Name = "btnHonigklein"
        Me.btnHonigklein.Size = New System.Drawing.Size(31, 31)
        Me.btnHonigklein.TabIndex = 182
        Me.btnHonigklein.UseVisualStyleBackColor = True
        '
        'BSStandKomplett
        '
        Me.BSStandKomplett.AllowNew = False
        '
        'frmStockkarte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1009, 736)
        Me.Controls.Add(Me.PicNein)
        Me.Controls.Add(Me.PicJa)
        Me.Controls.Add(Me.chkgekört)
        Me.Controls.Add(Me.btnVarroa)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.PicQR)
        Me.Controls.Add(Me.btnVorbelegungSetzen)
        Me.Controls.Add(Me.DGVBeweg)
        Me.Controls.Add(Me.btnÜbernehmen)
        Me.Controls.Add(Me.txtZargenzahl)
        Me.Controls.Add(Me.txtTätigkeit)
        Me.Controls.Add(Me.lblTätigkeit)
        Me.Controls.Add(Me.txtTyp)
        Me.Controls.Add(Me.txtArbeitszeit)
        Me.Controls.Add(Me.btnArbeitszeitNeu)
        Me.Controls.Add(Me.chkVorbelegung)
        Me.Controls.Add(Me.btnArbeitszeitSave)
        Me.Controls.Add(Me.btnKrankheitNeu)
        Me.Controls.Add(Me.btnVorbelegung)
        Me.Controls.Add(Me.btnFutterNeu)
        Me.Controls.Add(Me.btnHonigNeu)
        Me.Controls.Add(Me.btnKrankheitGroesser)
        Me.Controls.Add(Me.btnKrankheitKlein)
        Me.Controls.Add(Me.btnFutterGroesser)
        Me.Controls.Add(Me.btnFutterklein)
        Me.Controls.Add(Me.btnHonigGrosser)
        Me.Controls.Add(Me.lblJahr1)
        Me.Controls.Add(Me.btnHonigklein)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lblArbeitszeit)
        Me.Controls.Add(Me.GroupBoxAnzeigeOption)
        Me.Controls.Add(Me.tbAusgabe)
        Me.Controls.Add(Me.chkInaktiv)
        Me.Controls.Add(Me.txtDatum)
        Me.Controls.Add(Me.txtBelegstellenID)
        Me.Controls.Add(Me.lblJahr2)
        Me.Controls.Add(Me.txtZuechterID)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupHonig)
        Me.Controls.Add(Me.GroupFutter)
        Me.Controls.Add(Me.GroupKrankheit)
        Me.Controls.Add(Me.PanelStocktermine)
        Me.Controls.Add(Me.GroupStand)
        Me.Controls.Add(Me.txtZuechterNr)
        Me.Controls.Add(Me.chkNachzuchteignung)
        Me.Controls.Add(Me.GroupKönigin)
        Me.Controls.Add(Me.txtJahr)
        Me.Controls.Add(Me.GroupBeuten)
        Me.Controls.Add(Me.GroupNotiz)
        Me.Controls.Add(Me.GroupBeutentyp)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1022, 726)
        Me.Name = "frmStockkarte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stockkarte"
        Me.GroupKönigin.ResumeLayout(False)
        Me.GroupKönigin.PerformLayout()
        CType(Me.PictureBoxKö, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBeuten.ResumeLayout(False)
        Me.GroupBeuten.PerformLayout()
        CType(Me.PicBeutenfarbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHonigwaben, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrutwaben, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBeutentyp.ResumeLayout(False)
        Me.GroupBeutentyp.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PicEwK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWirtschaft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAbleger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBegattung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupFutter.ResumeLayout(False)
        CType(Me.DGVFutter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupKrankheit.ResumeLayout(False)
        CType(Me.DGVKrankheit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupStand.ResumeLayout(False)
        Me.GroupStand.PerformLayout()
        Me.GroupHonig.ResumeLayout(False)
        Me.GroupHonig.PerformLayout()
        CType(Me.DGVHonig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupNotiz.ResumeLayout(False)
        Me.PanelStocktermine.ResumeLayout(False)
        Me.PanelStocktermine.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBoxAnzeigeOption.ResumeLayout(False)
        Me.ContextMenuFutter.ResumeLayout(False)
        Me.ContextMenuHonig.ResumeLayout(False)
        Me.ContextMenuKrankheit.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DGVBeweg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNein, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicJa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicQR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSFutter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSKrankheit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSHonig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStandKomplett, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStocktermine1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStocktermine2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceDrucken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceRasse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStocktermine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSZuchtkönigin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSPaarung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSBeurteilung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSHE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSVarroaAnz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSErgebnis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
