Partial Class frmZuchtbuch
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZuchtbuch))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DGVZA = New System.Windows.Forms.DataGridView()
        Me.BSAnpaarung = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtJahr = New System.Windows.Forms.TextBox()
        Me.JahrTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BindingSourceGeschäftsjahr = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.VerwendungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerwendungSerieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZuchtbuchEintragAendern = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblBesamung = New System.Windows.Forms.Label()
        Me.lblInsel = New System.Windows.Forms.Label()
        Me.lblLinienbelegstelle = New System.Windows.Forms.Label()
        Me.lblRassebelegstelle = New System.Windows.Forms.Label()
        Me.lblStandbegattung = New System.Windows.Forms.Label()
        Me.lblunbegattet = New System.Windows.Forms.Label()
        Me.lblToleranz = New System.Windows.Forms.Label()
        Me.radioNormal = New System.Windows.Forms.RadioButton()
        Me.radioBuckfast = New System.Windows.Forms.RadioButton()
        Me.chkcolored = New System.Windows.Forms.CheckBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Stammbaum = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.BindingSourceMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSChange = New System.Windows.Forms.ToolStripButton()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSPrint = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSZuechter = New System.Windows.Forms.ToolStripButton()
        Me.TSVerbaende = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSVerwendung = New System.Windows.Forms.ToolStripButton()
        Me.TSBelegstation = New System.Windows.Forms.ToolStripButton()
        Me.TSBesamung = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSFirst = New System.Windows.Forms.ToolStripButton()
        Me.TSBack = New System.Windows.Forms.ToolStripButton()
        Me.TSNext = New System.Windows.Forms.ToolStripButton()
        Me.TSLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl1.SuspendLayout()
        CType(Me.DGVZA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAnpaarung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(1, 65)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1016, 24)
        Me.TabControl1.TabIndex = 37
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1008, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DGVZA
        '
        Me.DGVZA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DGVZA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVZA.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVZA.Location = New System.Drawing.Point(15, 90)
        Me.DGVZA.Name = "DGVZA"
        Me.DGVZA.RowTemplate.Height = 30
        Me.DGVZA.Size = New System.Drawing.Size(998, 560)
        Me.DGVZA.TabIndex = 36
        '
        'txtJahr
        '
        Me.txtJahr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtJahr.Location = New System.Drawing.Point(859, 702)
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(80, 23)
        Me.txtJahr.TabIndex = 211
        Me.txtJahr.Visible = False
        '
        'JahrTextBox
        '
        Me.JahrTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JahrTextBox.Location = New System.Drawing.Point(859, 673)
        Me.JahrTextBox.Name = "JahrTextBox"
        Me.JahrTextBox.Size = New System.Drawing.Size(140, 23)
        Me.JahrTextBox.TabIndex = 212
        Me.JahrTextBox.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(866, 581)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 16)
        Me.Label1.TabIndex = 213
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 214
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'VerwendungToolStripMenuItem
        '
        Me.VerwendungToolStripMenuItem.BackColor = System.Drawing.Color.Khaki
        Me.VerwendungToolStripMenuItem.Image = CType(resources.GetObject("VerwendungToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VerwendungToolStripMenuItem.Name = "VerwendungToolStripMenuItem"
        Me.VerwendungToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.VerwendungToolStripMenuItem.Text = "Verwendung dieser Königin"
        Me.VerwendungToolStripMenuItem.ToolTipText = "Diese Königin verwenden"
        '
        'VerwendungSerieToolStripMenuItem
        '
        Me.VerwendungSerieToolStripMenuItem.BackColor = System.Drawing.Color.Goldenrod
        Me.VerwendungSerieToolStripMenuItem.Image = CType(resources.GetObject("VerwendungSerieToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VerwendungSerieToolStripMenuItem.Name = "VerwendungSerieToolStripMenuItem"
        Me.VerwendungSerieToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.VerwendungSerieToolStripMenuItem.Text = "Verwendung dieser Serie"
        '
        'ZuchtbuchEintragAendern
        '
        Me.ZuchtbuchEintragAendern.BackColor = System.Drawing.Color.LemonChiffon
        Me.ZuchtbuchEintragAendern.Image = CType(resources.GetObject("ZuchtbuchEintragAendern.Image"), System.Drawing.Image)
        Me.ZuchtbuchEintragAendern.Name = "ZuchtbuchEintragAendern"
        Me.ZuchtbuchEintragAendern.Size = New System.Drawing.Size(221, 22)
        Me.ZuchtbuchEintragAendern.Text = "Zuchtbuch ändern"
        '
        'lblBesamung
        '
        Me.lblBesamung.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBesamung.AutoSize = True
        Me.lblBesamung.Location = New System.Drawing.Point(15, 680)
        Me.lblBesamung.Name = "lblBesamung"
        Me.lblBesamung.Size = New System.Drawing.Size(74, 16)
        Me.lblBesamung.TabIndex = 217
        Me.lblBesamung.Text = "Besamung"
        '
        'lblInsel
        '
        Me.lblInsel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblInsel.AutoSize = True
        Me.lblInsel.Location = New System.Drawing.Point(500, 657)
        Me.lblInsel.Name = "lblInsel"
        Me.lblInsel.Size = New System.Drawing.Size(39, 16)
        Me.lblInsel.TabIndex = 218
        Me.lblInsel.Text = "Insel"
        '
        'lblLinienbelegstelle
        '
        Me.lblLinienbelegstelle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblLinienbelegstelle.AutoSize = True
        Me.lblLinienbelegstelle.Location = New System.Drawing.Point(250, 657)
        Me.lblLinienbelegstelle.Name = "lblLinienbelegstelle"
        Me.lblLinienbelegstelle.Size = New System.Drawing.Size(115, 16)
        Me.lblLinienbelegstelle.TabIndex = 219
        Me.lblLinienbelegstelle.Text = "Linienbelegstelle"
        '
        'lblRassebelegstelle
        '
        Me.lblRassebelegstelle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblRassebelegstelle.AutoSize = True
        Me.lblRassebelegstelle.Location = New System.Drawing.Point(250, 680)
        Me.lblRassebelegstelle.Name = "lblRassebelegstelle"
        Me.lblRassebelegstelle.Size = New System.Drawing.Size(116, 16)
        Me.lblRassebelegstelle.TabIndex = 220
        Me.lblRassebelegstelle.Text = "Rassebelegstelle"
        '
        'lblStandbegattung
        '
        Me.lblStandbegattung.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblStandbegattung.AutoSize = True
        Me.lblStandbegattung.Location = New System.Drawing.Point(15, 657)
        Me.lblStandbegattung.Name = "lblStandbegattung"
        Me.lblStandbegattung.Size = New System.Drawing.Size(115, 16)
        Me.lblStandbegattung.TabIndex = 221
        Me.lblStandbegattung.Text = "Standbegattung"
        '
        'lblunbegattet
        '
        Me.lblunbegattet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblunbegattet.AutoSize = True
        Me.lblunbegattet.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblunbegattet.Location = New System.Drawing.Point(707, 657)
        Me.lblunbegattet.Name = "lblunbegattet"
        Me.lblunbegattet.Size = New System.Drawing.Size(82, 16)
        Me.lblunbegattet.TabIndex = 222
        Me.lblunbegattet.Text = "unbegattet"
        '
        'lblToleranz
        '
        Me.lblToleranz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblToleranz.AutoSize = True
        Me.lblToleranz.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblToleranz.Location = New System.Drawing.Point(500, 680)
        Me.lblToleranz.Name = "lblToleranz"
        Me.lblToleranz.Size = New System.Drawing.Size(64, 16)
        Me.lblToleranz.TabIndex = 223
        Me.lblToleranz.Text = "Toleranz"
        '
        'radioNormal
        '
        Me.radioNormal.AutoSize = True
        Me.radioNormal.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioNormal.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.radioNormal.Location = New System.Drawing.Point(928, 28)
        Me.radioNormal.Name = "radioNormal"
        Me.radioNormal.Size = New System.Drawing.Size(102, 17)
        Me.radioNormal.TabIndex = 255
        Me.radioNormal.TabStop = True
        Me.radioNormal.Text = "Andere         "
        Me.radioNormal.UseVisualStyleBackColor = True
        '
        'radioBuckfast
        '
        Me.radioBuckfast.AutoSize = True
        Me.radioBuckfast.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioBuckfast.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.radioBuckfast.Location = New System.Drawing.Point(927, 5)
        Me.radioBuckfast.Name = "radioBuckfast"
        Me.radioBuckfast.Size = New System.Drawing.Size(110, 17)
        Me.radioBuckfast.TabIndex = 256
        Me.radioBuckfast.TabStop = True
        Me.radioBuckfast.Text = "Buckfast         "
        Me.radioBuckfast.UseVisualStyleBackColor = True
        '
        'chkcolored
        '
        Me.chkcolored.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkcolored.AutoSize = True
        Me.chkcolored.Location = New System.Drawing.Point(710, 676)
        Me.chkcolored.Name = "chkcolored"
        Me.chkcolored.Size = New System.Drawing.Size(64, 20)
        Me.chkcolored.TabIndex = 257
        Me.chkcolored.Text = "farbig"
        Me.chkcolored.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Stammbaum, Me.VerwendungToolStripMenuItem, Me.VerwendungSerieToolStripMenuItem, Me.ZuchtbuchEintragAendern})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(222, 92)
        '
        'Stammbaum
        '
        Me.Stammbaum.BackColor = System.Drawing.Color.Yellow
        Me.Stammbaum.Name = "Stammbaum"
        Me.Stammbaum.Size = New System.Drawing.Size(221, 22)
        Me.Stammbaum.Text = "Stammbaum dieser Königin"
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
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSChange, Me.TSCancel, Me.ToolStripSeparator5, Me.TSPrint, Me.ToolStripSeparator7, Me.TSZuechter, Me.TSVerbaende, Me.ToolStripSeparator6, Me.TSVerwendung, Me.TSBelegstation, Me.TSBesamung, Me.ToolStripSeparator1, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.TStrip1.TabIndex = 276
        Me.TStrip1.Text = "TS"
        '
        'TSChange
        '
        Me.TSChange.Image = CType(resources.GetObject("TSChange.Image"), System.Drawing.Image)
        Me.TSChange.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSChange.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSChange.Name = "TSChange"
        Me.TSChange.Size = New System.Drawing.Size(51, 49)
        Me.TSChange.Text = "Change"
        Me.TSChange.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSChange.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSChange.ToolTipText = "Neu"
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
        'TSZuechter
        '
        Me.TSZuechter.Image = CType(resources.GetObject("TSZuechter.Image"), System.Drawing.Image)
        Me.TSZuechter.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSZuechter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSZuechter.Name = "TSZuechter"
        Me.TSZuechter.Size = New System.Drawing.Size(56, 49)
        Me.TSZuechter.Text = "Zuechter"
        Me.TSZuechter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSZuechter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSZuechter.ToolTipText = "Hilfe"
        '
        'TSVerbaende
        '
        Me.TSVerbaende.Image = CType(resources.GetObject("TSVerbaende.Image"), System.Drawing.Image)
        Me.TSVerbaende.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSVerbaende.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSVerbaende.Name = "TSVerbaende"
        Me.TSVerbaende.Size = New System.Drawing.Size(67, 49)
        Me.TSVerbaende.Text = "Verbaende"
        Me.TSVerbaende.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSVerbaende.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSVerbaende.ToolTipText = "First"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
        '
        'TSVerwendung
        '
        Me.TSVerwendung.Image = CType(resources.GetObject("TSVerwendung.Image"), System.Drawing.Image)
        Me.TSVerwendung.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSVerwendung.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSVerwendung.Name = "TSVerwendung"
        Me.TSVerwendung.Size = New System.Drawing.Size(78, 49)
        Me.TSVerwendung.Text = "Verwendung"
        Me.TSVerwendung.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSVerwendung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSVerwendung.ToolTipText = "Neu"
        '
        'TSBelegstation
        '
        Me.TSBelegstation.Image = CType(resources.GetObject("TSBelegstation.Image"), System.Drawing.Image)
        Me.TSBelegstation.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBelegstation.Name = "TSBelegstation"
        Me.TSBelegstation.Size = New System.Drawing.Size(76, 49)
        Me.TSBelegstation.Text = "Belegstation"
        Me.TSBelegstation.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSBesamung
        '
        Me.TSBesamung.Image = CType(resources.GetObject("TSBesamung.Image"), System.Drawing.Image)
        Me.TSBesamung.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSBesamung.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBesamung.Name = "TSBesamung"
        Me.TSBesamung.Size = New System.Drawing.Size(65, 49)
        Me.TSBesamung.Text = "Besamung"
        Me.TSBesamung.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSBesamung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSBesamung.ToolTipText = "Neu"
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
        'frmZuchtbuch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.radioBuckfast)
        Me.Controls.Add(Me.radioNormal)
        Me.Controls.Add(Me.lblToleranz)
        Me.Controls.Add(Me.chkcolored)
        Me.Controls.Add(Me.lblRassebelegstelle)
        Me.Controls.Add(Me.lblLinienbelegstelle)
        Me.Controls.Add(Me.lblunbegattet)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblStandbegattung)
        Me.Controls.Add(Me.lblInsel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.JahrTextBox)
        Me.Controls.Add(Me.lblBesamung)
        Me.Controls.Add(Me.txtJahr)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DGVZA)
        Me.Controls.Add(Me.TStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmZuchtbuch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zuchtbuch"
        Me.TabControl1.ResumeLayout(False)
        CType(Me.DGVZA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSAnpaarung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
