Partial Class frmZuchtBesamungsbuch
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZuchtBesamungsbuch))
        Me.DGVZuchtBesamung = New System.Windows.Forms.DataGridView
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceGeschäftsjahr = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSBesamung = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtJahr2 = New System.Windows.Forms.TextBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtBemerkung = New System.Windows.Forms.TextBox
        Me.txtEiablage = New System.Windows.Forms.TextBox
        Me.txtCo2 = New System.Windows.Forms.TextBox
        Me.txtKörschein = New System.Windows.Forms.TextBox
        Me.txtDroRasseLinie = New System.Windows.Forms.TextBox
        Me.txtDroZü3 = New System.Windows.Forms.TextBox
        Me.txtDroZü2 = New System.Windows.Forms.TextBox
        Me.txtDroZü1 = New System.Windows.Forms.TextBox
        Me.txtSchluepftag = New System.Windows.Forms.TextBox
        Me.lblNr = New System.Windows.Forms.Label
        Me.lblKöZüchter = New System.Windows.Forms.Label
        Me.lblKästchen = New System.Windows.Forms.Label
        Me.lblKöRasseLinie = New System.Windows.Forms.Label
        Me.lblSchluepftag = New System.Windows.Forms.Label
        Me.lblKörschein = New System.Windows.Forms.Label
        Me.lblBesMenge1 = New System.Windows.Forms.Label
        Me.lblBesMenge2 = New System.Windows.Forms.Label
        Me.lblCo2 = New System.Windows.Forms.Label
        Me.lblEiablageseit = New System.Windows.Forms.Label
        Me.lblDroRasseLinie = New System.Windows.Forms.Label
        Me.lblDroZüchter = New System.Windows.Forms.Label
        Me.txtKöZü1 = New System.Windows.Forms.TextBox
        Me.txtKöZü2 = New System.Windows.Forms.TextBox
        Me.txtKöZü3 = New System.Windows.Forms.TextBox
        Me.txtKasten = New System.Windows.Forms.TextBox
        Me.txtRasseLinie = New System.Windows.Forms.TextBox
        Me.lblZuchtbuchKö = New System.Windows.Forms.Label
        Me.txtDroZuchtbuchNr = New System.Windows.Forms.TextBox
        Me.lblZuchtbuchDro = New System.Windows.Forms.Label
        Me.lblDatum2 = New System.Windows.Forms.Label
        Me.lblDatum1 = New System.Windows.Forms.Label
        Me.txtZuchtbuchNr = New System.Windows.Forms.TextBox
        Me.txtBesMenge1 = New System.Windows.Forms.TextBox
        Me.txtBesamung1 = New System.Windows.Forms.TextBox
        Me.txtBesMenge2 = New System.Windows.Forms.TextBox
        Me.txtBesamung2 = New System.Windows.Forms.TextBox
        Me.lblNeueNr = New System.Windows.Forms.Label
        Me.lblBesamungsstelle = New System.Windows.Forms.Label
        Me.txtBesastelle1 = New System.Windows.Forms.TextBox
        Me.txtBesastelle2 = New System.Windows.Forms.TextBox
        Me.txtBesastelle3 = New System.Windows.Forms.TextBox
        Me.txtBesastelle4 = New System.Windows.Forms.TextBox
        Me.txtJahr = New System.Windows.Forms.TextBox
        Me.txtLV = New System.Windows.Forms.TextBox
        Me.lblJahr = New System.Windows.Forms.Label
        Me.lblLandesverband = New System.Windows.Forms.Label
        Me.lblLandesverbandNr = New System.Windows.Forms.Label
        Me.txtLVNR = New System.Windows.Forms.TextBox
        Me.txtKöZüNr = New System.Windows.Forms.TextBox
        Me.txtDroZüNr = New System.Windows.Forms.TextBox
        Me.lblDatum = New System.Windows.Forms.Label
        Me.txtDatum = New System.Windows.Forms.TextBox
        Me.BSMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblBemerkung = New System.Windows.Forms.Label
        Me.txtTextBox1 = New System.Windows.Forms.TextBox
        Me.txtTextBox2 = New System.Windows.Forms.TextBox
        Me.txtTextBox3 = New System.Windows.Forms.TextBox
        Me.txtTextBox4 = New System.Windows.Forms.TextBox
        Me.GroupKoenigin = New System.Windows.Forms.GroupBox
        Me.btnZuechterholen1 = New System.Windows.Forms.Button
        Me.lblBesamung = New System.Windows.Forms.Label
        Me.GroupDrohnen = New System.Windows.Forms.GroupBox
        Me.btnZuechterholen2 = New System.Windows.Forms.Button
        Me.GroupBesamung = New System.Windows.Forms.GroupBox
        Me.BSBesamungsstelle = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnAdressen = New System.Windows.Forms.Button
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TSPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSFirst = New System.Windows.Forms.ToolStripButton
        Me.TSBack = New System.Windows.Forms.ToolStripButton
        Me.TSNext = New System.Windows.Forms.ToolStripButton
        Me.TSLast = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TSEinstellung = New System.Windows.Forms.ToolStripButton
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        CType(Me.DGVZuchtBesamung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSBesamung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupKoenigin.SuspendLayout()
        Me.GroupDrohnen.SuspendLayout()
        Me.GroupBesamung.SuspendLayout()
        CType(Me.BSBesamungsstelle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGVZuchtBesamung
        '
        Me.DGVZuchtBesamung.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right)
        Me.DGVZuchtBesamung.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVZuchtBesamung.Location = New System.Drawing.Point(0, 95)
        Me.DGVZuchtBesamung.Name = "DGVZuchtBesamung"
        Me.DGVZuchtBesamung.Size = New System.Drawing.Size(1000, 198)
        Me.DGVZuchtBesamung.TabIndex = 212
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(12, 65)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1016, 24)
        Me.TabControl1.TabIndex = 213
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1008, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(864, 681)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 215
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'txtJahr2
        '
        Me.txtJahr2.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.txtJahr2.Location = New System.Drawing.Point(824, 697)
        Me.txtJahr2.Name = "txtJahr2"
        Me.txtJahr2.Size = New System.Drawing.Size(140, 21)
        Me.txtJahr2.TabIndex = 214
        Me.txtJahr2.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 216
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'txtBemerkung
        '
        Me.txtBemerkung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBemerkung.Location = New System.Drawing.Point(6, 190)
        Me.txtBemerkung.Multiline = True
        Me.txtBemerkung.Name = "txtBemerkung"
        Me.txtBemerkung.Size = New System.Drawing.Size(299, 34)
        Me.txtBemerkung.TabIndex = 22
        '
        'txtEiablage
        '
        Me.txtEiablage.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEiablage.Location = New System.Drawing.Point(6, 143)
        Me.txtEiablage.Name = "txtEiablage"
        Me.txtEiablage.Size = New System.Drawing.Size(84, 21)
        Me.txtEiablage.TabIndex = 21
        '
        'txtCo2
        '
        Me.txtCo2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCo2.Location = New System.Drawing.Point(186, 50)
        Me.txtCo2.Name = "txtCo2"
        Me.txtCo2.Size = New System.Drawing.Size(59, 21)
        Me.txtCo2.TabIndex = 20
        '
        'txtKörschein
        '
        Me.txtKörschein.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKörschein.Location = New System.Drawing.Point(189, 222)
        Me.txtKörschein.Name = "txtKörschein"
        Me.txtKörschein.Size = New System.Drawing.Size(82, 21)
        Me.txtKörschein.TabIndex = 15
        '
        'txtDroRasseLinie
        '
        Me.txtDroRasseLinie.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDroRasseLinie.Location = New System.Drawing.Point(6, 222)
        Me.txtDroRasseLinie.Name = "txtDroRasseLinie"
        Me.txtDroRasseLinie.Size = New System.Drawing.Size(88, 21)
        Me.txtDroRasseLinie.TabIndex = 13
        '
        'txtDroZü3
        '
        Me.txtDroZü3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDroZü3.Location = New System.Drawing.Point(6, 96)
        Me.txtDroZü3.Name = "txtDroZü3"
        Me.txtDroZü3.Size = New System.Drawing.Size(195, 21)
        Me.txtDroZü3.TabIndex = 11
        '
        'txtDroZü2
        '
        Me.txtDroZü2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDroZü2.Location = New System.Drawing.Point(6, 73)
        Me.txtDroZü2.Name = "txtDroZü2"
        Me.txtDroZü2.Size = New System.Drawing.Size(195, 21)
        Me.txtDroZü2.TabIndex = 10
        '
        'txtDroZü1
        '
        Me.txtDroZü1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDroZü1.Location = New System.Drawing.Point(6, 50)
        Me.txtDroZü1.Name = "txtDroZü1"
        Me.txtDroZü1.Size = New System.Drawing.Size(195, 21)
        Me.txtDroZü1.TabIndex = 9
        '
        'txtSchluepftag
        '
        Me.txtSchluepftag.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchluepftag.Location = New System.Drawing.Point(117, 130)
        Me.txtSchluepftag.Name = "txtSchluepftag"
        Me.txtSchluepftag.Size = New System.Drawing.Size(84, 21)
        Me.txtSchluepftag.TabIndex = 8
        '
        'lblNr
        '
        Me.lblNr.AutoSize = True
        Me.lblNr.Location = New System.Drawing.Point(103, 681)
        Me.lblNr.Name = "lblNr"
        Me.lblNr.Size = New System.Drawing.Size(20, 13)
        Me.lblNr.TabIndex = 228
        Me.lblNr.Text = "Nr"
        '
        'lblKöZüchter
        '
        Me.lblKöZüchter.AutoSize = True
        Me.lblKöZüchter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKöZüchter.Location = New System.Drawing.Point(6, 35)
        Me.lblKöZüchter.Name = "lblKöZüchter"
        Me.lblKöZüchter.Size = New System.Drawing.Size(52, 13)
        Me.lblKöZüchter.TabIndex = 229
        Me.lblKöZüchter.Text = "Name..."
        '
        'lblKästchen
        '
        Me.lblKästchen.AutoSize = True
        Me.lblKästchen.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKästchen.Location = New System.Drawing.Point(212, 206)
        Me.lblKästchen.Name = "lblKästchen"
        Me.lblKästchen.Size = New System.Drawing.Size(46, 13)
        Me.lblKästchen.TabIndex = 230
        Me.lblKästchen.Text = "Kasten"
        '
        'lblKöRasseLinie
        '
        Me.lblKöRasseLinie.AutoSize = True
        Me.lblKöRasseLinie.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKöRasseLinie.Location = New System.Drawing.Point(6, 206)
        Me.lblKöRasseLinie.Name = "lblKöRasseLinie"
        Me.lblKöRasseLinie.Size = New System.Drawing.Size(72, 13)
        Me.lblKöRasseLinie.TabIndex = 231
        Me.lblKöRasseLinie.Text = "Rasse/Linie"
        '
        'lblSchluepftag
        '
        Me.lblSchluepftag.AutoSize = True
        Me.lblSchluepftag.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchluepftag.Location = New System.Drawing.Point(6, 130)
        Me.lblSchluepftag.Name = "lblSchluepftag"
        Me.lblSchluepftag.Size = New System.Drawing.Size(60, 13)
        Me.lblSchluepftag.TabIndex = 232
        Me.lblSchluepftag.Text = "Schlüftag"
        '
        'lblKörschein
        '
        Me.lblKörschein.AutoSize = True
        Me.lblKörschein.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKörschein.Location = New System.Drawing.Point(186, 206)
        Me.lblKörschein.Name = "lblKörschein"
        Me.lblKörschein.Size = New System.Drawing.Size(85, 13)
        Me.lblKörschein.TabIndex = 235
        Me.lblKörschein.Text = "Körschein-Nr."
        '
        'lblBesMenge1
        '
        Me.lblBesMenge1.AutoSize = True
        Me.lblBesMenge1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBesMenge1.Location = New System.Drawing.Point(6, 34)
        Me.lblBesMenge1.Name = "lblBesMenge1"
        Me.lblBesMenge1.Size = New System.Drawing.Size(52, 13)
        Me.lblBesMenge1.TabIndex = 236
        Me.lblBesMenge1.Text = "Insem.I"
        '
        'lblBesMenge2
        '
        Me.lblBesMenge2.AutoSize = True
        Me.lblBesMenge2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBesMenge2.Location = New System.Drawing.Point(96, 34)
        Me.lblBesMenge2.Name = "lblBesMenge2"
        Me.lblBesMenge2.Size = New System.Drawing.Size(57, 13)
        Me.lblBesMenge2.TabIndex = 237
        Me.lblBesMenge2.Text = "Insem.II"
        '
        'lblCo2
        '
        Me.lblCo2.AutoSize = True
        Me.lblCo2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCo2.Location = New System.Drawing.Point(190, 34)
        Me.lblCo2.Name = "lblCo2"
        Me.lblCo2.Size = New System.Drawing.Size(30, 13)
        Me.lblCo2.TabIndex = 238
        Me.lblCo2.Text = "Co2"
        '
        'lblEiablageseit
        '
        Me.lblEiablageseit.AutoSize = True
        Me.lblEiablageseit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEiablageseit.Location = New System.Drawing.Point(6, 127)
        Me.lblEiablageseit.Name = "lblEiablageseit"
        Me.lblEiablageseit.Size = New System.Drawing.Size(83, 13)
        Me.lblEiablageseit.TabIndex = 239
        Me.lblEiablageseit.Text = "Eiablage seit "
        '
        'lblDroRasseLinie
        '
        Me.lblDroRasseLinie.AutoSize = True
        Me.lblDroRasseLinie.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDroRasseLinie.Location = New System.Drawing.Point(6, 206)
        Me.lblDroRasseLinie.Name = "lblDroRasseLinie"
        Me.lblDroRasseLinie.Size = New System.Drawing.Size(72, 13)
        Me.lblDroRasseLinie.TabIndex = 240
        Me.lblDroRasseLinie.Text = "Rasse/Linie"
        '
        'lblDroZüchter
        '
        Me.lblDroZüchter.AutoSize = True
        Me.lblDroZüchter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDroZüchter.Location = New System.Drawing.Point(6, 35)
        Me.lblDroZüchter.Name = "lblDroZüchter"
        Me.lblDroZüchter.Size = New System.Drawing.Size(167, 13)
        Me.lblDroZüchter.TabIndex = 241
        Me.lblDroZüchter.Text = "Name und Anschrift Züchter"
        '
        'txtKöZü1
        '
        Me.txtKöZü1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKöZü1.Location = New System.Drawing.Point(6, 50)
        Me.txtKöZü1.Name = "txtKöZü1"
        Me.txtKöZü1.Size = New System.Drawing.Size(195, 21)
        Me.txtKöZü1.TabIndex = 0
        '
        'txtKöZü2
        '
        Me.txtKöZü2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKöZü2.Location = New System.Drawing.Point(6, 73)
        Me.txtKöZü2.Name = "txtKöZü2"
        Me.txtKöZü2.Size = New System.Drawing.Size(195, 21)
        Me.txtKöZü2.TabIndex = 1
        '
        'txtKöZü3
        '
        Me.txtKöZü3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKöZü3.Location = New System.Drawing.Point(6, 96)
        Me.txtKöZü3.Name = "txtKöZü3"
        Me.txtKöZü3.Size = New System.Drawing.Size(195, 21)
        Me.txtKöZü3.TabIndex = 2
        '
        'txtKasten
        '
        Me.txtKasten.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKasten.Location = New System.Drawing.Point(217, 228)
        Me.txtKasten.Name = "txtKasten"
        Me.txtKasten.Size = New System.Drawing.Size(47, 21)
        Me.txtKasten.TabIndex = 4
        '
        'txtRasseLinie
        '
        Me.txtRasseLinie.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRasseLinie.Location = New System.Drawing.Point(6, 228)
        Me.txtRasseLinie.Name = "txtRasseLinie"
        Me.txtRasseLinie.Size = New System.Drawing.Size(167, 21)
        Me.txtRasseLinie.TabIndex = 5
        '
        'lblZuchtbuchKö
        '
        Me.lblZuchtbuchKö.AutoSize = True
        Me.lblZuchtbuchKö.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZuchtbuchKö.Location = New System.Drawing.Point(6, 164)
        Me.lblZuchtbuchKö.Name = "lblZuchtbuchKö"
        Me.lblZuchtbuchKö.Size = New System.Drawing.Size(84, 13)
        Me.lblZuchtbuchKö.TabIndex = 255
        Me.lblZuchtbuchKö.Text = "Zuchtbuch-Nr"
        '
        'txtDroZuchtbuchNr
        '
        Me.txtDroZuchtbuchNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDroZuchtbuchNr.Location = New System.Drawing.Point(6, 182)
        Me.txtDroZuchtbuchNr.Name = "txtDroZuchtbuchNr"
        Me.txtDroZuchtbuchNr.Size = New System.Drawing.Size(140, 21)
        Me.txtDroZuchtbuchNr.TabIndex = 14
        '
        'lblZuchtbuchDro
        '
        Me.lblZuchtbuchDro.AutoSize = True
        Me.lblZuchtbuchDro.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZuchtbuchDro.Location = New System.Drawing.Point(6, 164)
        Me.lblZuchtbuchDro.Name = "lblZuchtbuchDro"
        Me.lblZuchtbuchDro.Size = New System.Drawing.Size(84, 13)
        Me.lblZuchtbuchDro.TabIndex = 258
        Me.lblZuchtbuchDro.Text = "Zuchtbuch-Nr"
        '
        'lblDatum2
        '
        Me.lblDatum2.AutoSize = True
        Me.lblDatum2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatum2.Location = New System.Drawing.Point(96, 81)
        Me.lblDatum2.Name = "lblDatum2"
        Me.lblDatum2.Size = New System.Drawing.Size(45, 13)
        Me.lblDatum2.TabIndex = 259
        Me.lblDatum2.Text = "Datum"
        '
        'lblDatum1
        '
        Me.lblDatum1.AutoSize = True
        Me.lblDatum1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatum1.Location = New System.Drawing.Point(6, 81)
        Me.lblDatum1.Name = "lblDatum1"
        Me.lblDatum1.Size = New System.Drawing.Size(45, 13)
        Me.lblDatum1.TabIndex = 260
        Me.lblDatum1.Text = "Datum"
        '
        'txtZuchtbuchNr
        '
        Me.txtZuchtbuchNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuchtbuchNr.Location = New System.Drawing.Point(6, 182)
        Me.txtZuchtbuchNr.Name = "txtZuchtbuchNr"
        Me.txtZuchtbuchNr.Size = New System.Drawing.Size(167, 21)
        Me.txtZuchtbuchNr.TabIndex = 7
        '
        'txtBesMenge1
        '
        Me.txtBesMenge1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBesMenge1.Location = New System.Drawing.Point(6, 50)
        Me.txtBesMenge1.Name = "txtBesMenge1"
        Me.txtBesMenge1.Size = New System.Drawing.Size(84, 21)
        Me.txtBesMenge1.TabIndex = 16
        '
        'txtBesamung1
        '
        Me.txtBesamung1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBesamung1.Location = New System.Drawing.Point(6, 97)
        Me.txtBesamung1.Name = "txtBesamung1"
        Me.txtBesamung1.Size = New System.Drawing.Size(84, 21)
        Me.txtBesamung1.TabIndex = 17
        '
        'txtBesMenge2
        '
        Me.txtBesMenge2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBesMenge2.Location = New System.Drawing.Point(96, 50)
        Me.txtBesMenge2.Name = "txtBesMenge2"
        Me.txtBesMenge2.Size = New System.Drawing.Size(84, 21)
        Me.txtBesMenge2.TabIndex = 18
        '
        'txtBesamung2
        '
        Me.txtBesamung2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBesamung2.Location = New System.Drawing.Point(96, 97)
        Me.txtBesamung2.Name = "txtBesamung2"
        Me.txtBesamung2.Size = New System.Drawing.Size(84, 21)
        Me.txtBesamung2.TabIndex = 19
        '
        'lblNeueNr
        '
        Me.lblNeueNr.AutoSize = True
        Me.lblNeueNr.Location = New System.Drawing.Point(147, 681)
        Me.lblNeueNr.Name = "lblNeueNr"
        Me.lblNeueNr.Size = New System.Drawing.Size(11, 13)
        Me.lblNeueNr.TabIndex = 261
        Me.lblNeueNr.Text = "."
        '
        'lblBesamungsstelle
        '
        Me.lblBesamungsstelle.AutoSize = True
        Me.lblBesamungsstelle.Location = New System.Drawing.Point(14, 296)
        Me.lblBesamungsstelle.Name = "lblBesamungsstelle"
        Me.lblBesamungsstelle.Size = New System.Drawing.Size(119, 13)
        Me.lblBesamungsstelle.TabIndex = 220
        Me.lblBesamungsstelle.Text = "Besamungsstelle...."
        '
        'txtBesastelle1
        '
        Me.txtBesastelle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBesastelle1.Location = New System.Drawing.Point(10, 310)
        Me.txtBesastelle1.Name = "txtBesastelle1"
        Me.txtBesastelle1.Size = New System.Drawing.Size(195, 21)
        Me.txtBesastelle1.TabIndex = 0
        '
        'txtBesastelle2
        '
        Me.txtBesastelle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBesastelle2.Location = New System.Drawing.Point(10, 333)
        Me.txtBesastelle2.Name = "txtBesastelle2"
        Me.txtBesastelle2.Size = New System.Drawing.Size(195, 21)
        Me.txtBesastelle2.TabIndex = 1
        '
        'txtBesastelle3
        '
        Me.txtBesastelle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBesastelle3.Location = New System.Drawing.Point(10, 356)
        Me.txtBesastelle3.Name = "txtBesastelle3"
        Me.txtBesastelle3.Size = New System.Drawing.Size(195, 21)
        Me.txtBesastelle3.TabIndex = 2
        '
        'txtBesastelle4
        '
        Me.txtBesastelle4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBesastelle4.Location = New System.Drawing.Point(10, 379)
        Me.txtBesastelle4.Name = "txtBesastelle4"
        Me.txtBesastelle4.Size = New System.Drawing.Size(195, 21)
        Me.txtBesastelle4.TabIndex = 3
        '
        'txtJahr
        '
        Me.txtJahr.Enabled = False
        Me.txtJahr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahr.Location = New System.Drawing.Point(416, 310)
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(83, 21)
        Me.txtJahr.TabIndex = 4
        '
        'txtLV
        '
        Me.txtLV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLV.Location = New System.Drawing.Point(416, 333)
        Me.txtLV.Name = "txtLV"
        Me.txtLV.Size = New System.Drawing.Size(304, 21)
        Me.txtLV.TabIndex = 5
        '
        'lblJahr
        '
        Me.lblJahr.AutoSize = True
        Me.lblJahr.Location = New System.Drawing.Point(220, 318)
        Me.lblJahr.Name = "lblJahr"
        Me.lblJahr.Size = New System.Drawing.Size(31, 13)
        Me.lblJahr.TabIndex = 227
        Me.lblJahr.Text = "Jahr"
        '
        'lblLandesverband
        '
        Me.lblLandesverband.AutoSize = True
        Me.lblLandesverband.Location = New System.Drawing.Point(220, 341)
        Me.lblLandesverband.Name = "lblLandesverband"
        Me.lblLandesverband.Size = New System.Drawing.Size(94, 13)
        Me.lblLandesverband.TabIndex = 228
        Me.lblLandesverband.Text = "Landesverband"
        '
        'lblLandesverbandNr
        '
        Me.lblLandesverbandNr.AutoSize = True
        Me.lblLandesverbandNr.Location = New System.Drawing.Point(222, 364)
        Me.lblLandesverbandNr.Name = "lblLandesverbandNr"
        Me.lblLandesverbandNr.Size = New System.Drawing.Size(107, 13)
        Me.lblLandesverbandNr.TabIndex = 229
        Me.lblLandesverbandNr.Text = "LandesverbandNr"
        '
        'txtLVNR
        '
        Me.txtLVNR.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLVNR.Location = New System.Drawing.Point(416, 356)
        Me.txtLVNR.Name = "txtLVNR"
        Me.txtLVNR.Size = New System.Drawing.Size(83, 21)
        Me.txtLVNR.TabIndex = 6
        '
        'txtKöZüNr
        '
        Me.txtKöZüNr.Location = New System.Drawing.Point(700, 651)
        Me.txtKöZüNr.Name = "txtKöZüNr"
        Me.txtKöZüNr.Size = New System.Drawing.Size(78, 21)
        Me.txtKöZüNr.TabIndex = 232
        Me.txtKöZüNr.Visible = False
        '
        'txtDroZüNr
        '
        Me.txtDroZüNr.Location = New System.Drawing.Point(824, 643)
        Me.txtDroZüNr.Name = "txtDroZüNr"
        Me.txtDroZüNr.Size = New System.Drawing.Size(78, 21)
        Me.txtDroZüNr.TabIndex = 233
        Me.txtDroZüNr.Visible = False
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(222, 387)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(45, 13)
        Me.lblDatum.TabIndex = 261
        Me.lblDatum.Text = "Datum"
        '
        'txtDatum
        '
        Me.txtDatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatum.Location = New System.Drawing.Point(416, 379)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(83, 21)
        Me.txtDatum.TabIndex = 7
        '
        'lblBemerkung
        '
        Me.lblBemerkung.AutoSize = True
        Me.lblBemerkung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBemerkung.Location = New System.Drawing.Point(6, 167)
        Me.lblBemerkung.Name = "lblBemerkung"
        Me.lblBemerkung.Size = New System.Drawing.Size(73, 13)
        Me.lblBemerkung.TabIndex = 262
        Me.lblBemerkung.Text = "Bemerkung"
        '
        'txtTextBox1
        '
        Me.txtTextBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTextBox1.Location = New System.Drawing.Point(715, 605)
        Me.txtTextBox1.Name = "txtTextBox1"
        Me.txtTextBox1.Size = New System.Drawing.Size(63, 21)
        Me.txtTextBox1.TabIndex = 265
        Me.txtTextBox1.Visible = False
        '
        'txtTextBox2
        '
        Me.txtTextBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTextBox2.Location = New System.Drawing.Point(715, 629)
        Me.txtTextBox2.Name = "txtTextBox2"
        Me.txtTextBox2.Size = New System.Drawing.Size(63, 21)
        Me.txtTextBox2.TabIndex = 266
        Me.txtTextBox2.Visible = False
        '
        'txtTextBox3
        '
        Me.txtTextBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTextBox3.Location = New System.Drawing.Point(784, 605)
        Me.txtTextBox3.Name = "txtTextBox3"
        Me.txtTextBox3.Size = New System.Drawing.Size(60, 21)
        Me.txtTextBox3.TabIndex = 267
        Me.txtTextBox3.Visible = False
        '
        'txtTextBox4
        '
        Me.txtTextBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTextBox4.Location = New System.Drawing.Point(784, 632)
        Me.txtTextBox4.Name = "txtTextBox4"
        Me.txtTextBox4.Size = New System.Drawing.Size(60, 21)
        Me.txtTextBox4.TabIndex = 268
        Me.txtTextBox4.Visible = False
        '
        'GroupKoenigin
        '
        Me.GroupKoenigin.Controls.Add(Me.btnZuechterholen1)
        Me.GroupKoenigin.Controls.Add(Me.lblKöZüchter)
        Me.GroupKoenigin.Controls.Add(Me.lblKästchen)
        Me.GroupKoenigin.Controls.Add(Me.lblKöRasseLinie)
        Me.GroupKoenigin.Controls.Add(Me.lblSchluepftag)
        Me.GroupKoenigin.Controls.Add(Me.txtSchluepftag)
        Me.GroupKoenigin.Controls.Add(Me.txtRasseLinie)
        Me.GroupKoenigin.Controls.Add(Me.lblZuchtbuchKö)
        Me.GroupKoenigin.Controls.Add(Me.txtZuchtbuchNr)
        Me.GroupKoenigin.Controls.Add(Me.txtKasten)
        Me.GroupKoenigin.Controls.Add(Me.txtKöZü1)
        Me.GroupKoenigin.Controls.Add(Me.txtKöZü2)
        Me.GroupKoenigin.Controls.Add(Me.txtKöZü3)
        Me.GroupKoenigin.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupKoenigin.Location = New System.Drawing.Point(8, 415)
        Me.GroupKoenigin.Name = "GroupKoenigin"
        Me.GroupKoenigin.Size = New System.Drawing.Size(320, 260)
        Me.GroupKoenigin.TabIndex = 269
        Me.GroupKoenigin.TabStop = False
        Me.GroupKoenigin.Text = "Königin.."
        '
        'btnZuechterholen1
        '
        Me.btnZuechterholen1.Image = CType(resources.GetObject("btnZuechterholen1.Image"), System.Drawing.Image)
        Me.btnZuechterholen1.Location = New System.Drawing.Point(280, 12)
        Me.btnZuechterholen1.Name = "btnZuechterholen1"
        Me.btnZuechterholen1.Size = New System.Drawing.Size(32, 35)
        Me.btnZuechterholen1.TabIndex = 263
        Me.btnZuechterholen1.UseVisualStyleBackColor = True
        '
        'lblBesamung
        '
        Me.lblBesamung.AutoSize = True
        Me.lblBesamung.Location = New System.Drawing.Point(9, 681)
        Me.lblBesamung.Name = "lblBesamung"
        Me.lblBesamung.Size = New System.Drawing.Size(67, 13)
        Me.lblBesamung.TabIndex = 264
        Me.lblBesamung.Text = "Besamung"
        '
        'GroupDrohnen
        '
        Me.GroupDrohnen.Controls.Add(Me.btnZuechterholen2)
        Me.GroupDrohnen.Controls.Add(Me.lblDroZüchter)
        Me.GroupDrohnen.Controls.Add(Me.txtDroZü1)
        Me.GroupDrohnen.Controls.Add(Me.txtDroZü2)
        Me.GroupDrohnen.Controls.Add(Me.txtKörschein)
        Me.GroupDrohnen.Controls.Add(Me.txtDroZü3)
        Me.GroupDrohnen.Controls.Add(Me.lblKörschein)
        Me.GroupDrohnen.Controls.Add(Me.txtDroRasseLinie)
        Me.GroupDrohnen.Controls.Add(Me.lblDroRasseLinie)
        Me.GroupDrohnen.Controls.Add(Me.lblZuchtbuchDro)
        Me.GroupDrohnen.Controls.Add(Me.txtDroZuchtbuchNr)
        Me.GroupDrohnen.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupDrohnen.Location = New System.Drawing.Point(340, 415)
        Me.GroupDrohnen.Name = "GroupDrohnen"
        Me.GroupDrohnen.Size = New System.Drawing.Size(320, 260)
        Me.GroupDrohnen.TabIndex = 270
        Me.GroupDrohnen.TabStop = False
        Me.GroupDrohnen.Text = "Drohnen.."
        '
        'btnZuechterholen2
        '
        Me.btnZuechterholen2.Image = CType(resources.GetObject("btnZuechterholen2.Image"), System.Drawing.Image)
        Me.btnZuechterholen2.Location = New System.Drawing.Point(280, 12)
        Me.btnZuechterholen2.Name = "btnZuechterholen2"
        Me.btnZuechterholen2.Size = New System.Drawing.Size(32, 35)
        Me.btnZuechterholen2.TabIndex = 264
        Me.btnZuechterholen2.UseVisualStyleBackColor = True
        '
        'GroupBesamung
        '
        Me.GroupBesamung.Controls.Add(Me.txtBemerkung)
        Me.GroupBesamung.Controls.Add(Me.lblBesMenge1)
        Me.GroupBesamung.Controls.Add(Me.txtEiablage)
        Me.GroupBesamung.Controls.Add(Me.txtBesMenge1)
        Me.GroupBesamung.Controls.Add(Me.lblEiablageseit)
        Me.GroupBesamung.Controls.Add(Me.txtCo2)
        Me.GroupBesamung.Controls.Add(Me.lblDatum2)
        Me.GroupBesamung.Controls.Add(Me.txtBesamung2)
        Me.GroupBesamung.Controls.Add(Me.lblBesMenge2)
        Me.GroupBesamung.Controls.Add(Me.lblDatum1)
        Me.GroupBesamung.Controls.Add(Me.lblBemerkung)
        Me.GroupBesamung.Controls.Add(Me.txtBesamung1)
        Me.GroupBesamung.Controls.Add(Me.lblCo2)
        Me.GroupBesamung.Controls.Add(Me.txtBesMenge2)
        Me.GroupBesamung.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBesamung.Location = New System.Drawing.Point(672, 415)
        Me.GroupBesamung.Name = "GroupBesamung"
        Me.GroupBesamung.Size = New System.Drawing.Size(320, 263)
        Me.GroupBesamung.TabIndex = 271
        Me.GroupBesamung.TabStop = False
        Me.GroupBesamung.Text = "Besamung.."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(829, 296)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(171, 32)
        Me.Button1.TabIndex = 272
        Me.Button1.Text = "Meine Adresse verwenden"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'btnAdressen
        '
        Me.btnAdressen.Image = CType(resources.GetObject("btnAdressen.Image"), System.Drawing.Image)
        Me.btnAdressen.Location = New System.Drawing.Point(952, 330)
        Me.btnAdressen.Name = "btnAdressen"
        Me.btnAdressen.Size = New System.Drawing.Size(48, 48)
        Me.btnAdressen.TabIndex = 273
        Me.btnAdressen.UseVisualStyleBackColor = True
        '
        'PrintDialog
        '
        Me.PrintDialog.UseEXDialog = True
        '
        'PrintPreviewDialog
        '
        Me.PrintPreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog.Enabled = True
        Me.PrintPreviewDialog.Icon = CType(resources.GetObject("PrintPreviewDialog.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog.Visible = False
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator6, Me.TSPrint, Me.ToolStripSeparator1, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSEinstellung, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.TStrip1.TabIndex = 274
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
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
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
        'frmZuchtBesamungsbuch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.btnAdressen)
        Me.Controls.Add(Me.lblBesamung)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblNeueNr)
        Me.Controls.Add(Me.GroupBesamung)
        Me.Controls.Add(Me.lblNr)
        Me.Controls.Add(Me.GroupDrohnen)
        Me.Controls.Add(Me.GroupKoenigin)
        Me.Controls.Add(Me.txtTextBox4)
        Me.Controls.Add(Me.txtTextBox3)
        Me.Controls.Add(Me.txtTextBox2)
        Me.Controls.Add(Me.txtTextBox1)
        Me.Controls.Add(Me.txtDatum)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.txtDroZüNr)
        Me.Controls.Add(Me.txtKöZüNr)
        Me.Controls.Add(Me.txtLVNR)
        Me.Controls.Add(Me.lblLandesverbandNr)
        Me.Controls.Add(Me.lblLandesverband)
        Me.Controls.Add(Me.lblJahr)
        Me.Controls.Add(Me.txtLV)
        Me.Controls.Add(Me.txtJahr)
        Me.Controls.Add(Me.txtBesastelle4)
        Me.Controls.Add(Me.txtBesastelle3)
        Me.Controls.Add(Me.txtBesastelle2)
        Me.Controls.Add(Me.txtBesastelle1)
        Me.Controls.Add(Me.lblBesamungsstelle)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtJahr2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DGVZuchtBesamung)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmZuchtBesamungsbuch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmZuchtBesamungsbuch"
        CType(Me.DGVZuchtBesamung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSBesamung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupKoenigin.ResumeLayout(False)
        Me.GroupKoenigin.PerformLayout()
        Me.GroupDrohnen.ResumeLayout(False)
        Me.GroupDrohnen.PerformLayout()
        Me.GroupBesamung.ResumeLayout(False)
        Me.GroupBesamung.PerformLayout()
        CType(Me.BSBesamungsstelle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
