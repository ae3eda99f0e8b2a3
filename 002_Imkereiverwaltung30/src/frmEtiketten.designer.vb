<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEtiketten
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEtiketten))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtJahr = New System.Windows.Forms.TextBox
        Me.txtDatum = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblDatum = New System.Windows.Forms.Label
        Me.lblCharge = New System.Windows.Forms.Label
        Me.txtCharge = New System.Windows.Forms.TextBox
        Me.txtLosNr = New System.Windows.Forms.TextBox
        Me.lblLoosNr = New System.Windows.Forms.Label
        Me.lblEtikettbis = New System.Windows.Forms.Label
        Me.txtNrbis = New System.Windows.Forms.TextBox
        Me.txtNrvon = New System.Windows.Forms.TextBox
        Me.lblEtikettvon = New System.Windows.Forms.Label
        Me.lblBemerkung = New System.Windows.Forms.Label
        Me.txtBemerkung = New System.Windows.Forms.TextBox
        Me.txtSorteID = New System.Windows.Forms.TextBox
        Me.lblBestand = New System.Windows.Forms.Label
        Me.txtMengeBestand = New System.Windows.Forms.TextBox
        Me.lblAb = New System.Windows.Forms.Label
        Me.lblZu = New System.Windows.Forms.Label
        Me.txtMengeZu = New System.Windows.Forms.TextBox
        Me.txtMengeAb = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.DGV1 = New System.Windows.Forms.DataGridView
        Me.BSEtiketten = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceSorte = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSEtikettenSelektiert = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.GroupBox1.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSEtiketten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSorte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSEtikettenSelektiert, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtJahr)
        Me.GroupBox1.Controls.Add(Me.txtDatum)
        Me.GroupBox1.Controls.Add(Me.lblName)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.lblDatum)
        Me.GroupBox1.Controls.Add(Me.lblCharge)
        Me.GroupBox1.Controls.Add(Me.txtCharge)
        Me.GroupBox1.Controls.Add(Me.txtLosNr)
        Me.GroupBox1.Controls.Add(Me.lblLoosNr)
        Me.GroupBox1.Controls.Add(Me.lblEtikettbis)
        Me.GroupBox1.Controls.Add(Me.txtNrbis)
        Me.GroupBox1.Controls.Add(Me.txtNrvon)
        Me.GroupBox1.Controls.Add(Me.lblEtikettvon)
        Me.GroupBox1.Controls.Add(Me.lblBemerkung)
        Me.GroupBox1.Controls.Add(Me.txtBemerkung)
        Me.GroupBox1.Controls.Add(Me.txtSorteID)
        Me.GroupBox1.Controls.Add(Me.lblBestand)
        Me.GroupBox1.Controls.Add(Me.txtMengeBestand)
        Me.GroupBox1.Controls.Add(Me.lblAb)
        Me.GroupBox1.Controls.Add(Me.lblZu)
        Me.GroupBox1.Controls.Add(Me.txtMengeZu)
        Me.GroupBox1.Controls.Add(Me.txtMengeAb)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 375)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(984, 327)
        Me.GroupBox1.TabIndex = 200
        Me.GroupBox1.TabStop = False
        '
        'txtJahr
        '
        Me.txtJahr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahr.Location = New System.Drawing.Point(724, 139)
        Me.txtJahr.MaxLength = 15
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(133, 21)
        Me.txtJahr.TabIndex = 263
        Me.txtJahr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtJahr.Visible = False
        '
        'txtDatum
        '
        Me.txtDatum.BackColor = System.Drawing.Color.White
        Me.txtDatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatum.Location = New System.Drawing.Point(810, 20)
        Me.txtDatum.MaxLength = 12
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(85, 21)
        Me.txtDatum.TabIndex = 262
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(319, 277)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(45, 14)
        Me.lblName.TabIndex = 261
        Me.lblName.Text = "Name"
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(456, 267)
        Me.txtName.MaxLength = 35
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(238, 21)
        Me.txtName.TabIndex = 260
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatum.Location = New System.Drawing.Point(687, 27)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(50, 14)
        Me.lblDatum.TabIndex = 259
        Me.lblDatum.Text = "Datum"
        '
        'lblCharge
        '
        Me.lblCharge.AutoSize = True
        Me.lblCharge.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCharge.Location = New System.Drawing.Point(15, 274)
        Me.lblCharge.Name = "lblCharge"
        Me.lblCharge.Size = New System.Drawing.Size(54, 14)
        Me.lblCharge.TabIndex = 258
        Me.lblCharge.Text = "Charge"
        '
        'txtCharge
        '
        Me.txtCharge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCharge.Location = New System.Drawing.Point(146, 267)
        Me.txtCharge.MaxLength = 15
        Me.txtCharge.Name = "txtCharge"
        Me.txtCharge.Size = New System.Drawing.Size(133, 21)
        Me.txtCharge.TabIndex = 257
        '
        'txtLosNr
        '
        Me.txtLosNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLosNr.Location = New System.Drawing.Point(146, 241)
        Me.txtLosNr.MaxLength = 25
        Me.txtLosNr.Name = "txtLosNr"
        Me.txtLosNr.Size = New System.Drawing.Size(133, 21)
        Me.txtLosNr.TabIndex = 255
        '
        'lblLoosNr
        '
        Me.lblLoosNr.AutoSize = True
        Me.lblLoosNr.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoosNr.Location = New System.Drawing.Point(15, 248)
        Me.lblLoosNr.Name = "lblLoosNr"
        Me.lblLoosNr.Size = New System.Drawing.Size(46, 14)
        Me.lblLoosNr.TabIndex = 256
        Me.lblLoosNr.Text = "LosNr"
        '
        'lblEtikettbis
        '
        Me.lblEtikettbis.AutoSize = True
        Me.lblEtikettbis.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEtikettbis.Location = New System.Drawing.Point(15, 222)
        Me.lblEtikettbis.Name = "lblEtikettbis"
        Me.lblEtikettbis.Size = New System.Drawing.Size(97, 14)
        Me.lblEtikettbis.TabIndex = 254
        Me.lblEtikettbis.Text = "Etikett bis Nr."
        '
        'txtNrbis
        '
        Me.txtNrbis.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNrbis.Location = New System.Drawing.Point(146, 215)
        Me.txtNrbis.MaxLength = 15
        Me.txtNrbis.Name = "txtNrbis"
        Me.txtNrbis.Size = New System.Drawing.Size(133, 21)
        Me.txtNrbis.TabIndex = 253
        Me.txtNrbis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNrvon
        '
        Me.txtNrvon.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNrvon.Location = New System.Drawing.Point(146, 189)
        Me.txtNrvon.MaxLength = 15
        Me.txtNrvon.Name = "txtNrvon"
        Me.txtNrvon.Size = New System.Drawing.Size(133, 21)
        Me.txtNrvon.TabIndex = 251
        Me.txtNrvon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEtikettvon
        '
        Me.lblEtikettvon.AutoSize = True
        Me.lblEtikettvon.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEtikettvon.Location = New System.Drawing.Point(15, 196)
        Me.lblEtikettvon.Name = "lblEtikettvon"
        Me.lblEtikettvon.Size = New System.Drawing.Size(102, 14)
        Me.lblEtikettvon.TabIndex = 252
        Me.lblEtikettvon.Text = "Etikett von Nr."
        '
        'lblBemerkung
        '
        Me.lblBemerkung.AutoSize = True
        Me.lblBemerkung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBemerkung.Location = New System.Drawing.Point(319, 245)
        Me.lblBemerkung.Name = "lblBemerkung"
        Me.lblBemerkung.Size = New System.Drawing.Size(82, 14)
        Me.lblBemerkung.TabIndex = 250
        Me.lblBemerkung.Text = "Bemerkung"
        '
        'txtBemerkung
        '
        Me.txtBemerkung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBemerkung.Location = New System.Drawing.Point(456, 241)
        Me.txtBemerkung.MaxLength = 75
        Me.txtBemerkung.Name = "txtBemerkung"
        Me.txtBemerkung.Size = New System.Drawing.Size(448, 21)
        Me.txtBemerkung.TabIndex = 249
        '
        'txtSorteID
        '
        Me.txtSorteID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSorteID.Location = New System.Drawing.Point(724, 112)
        Me.txtSorteID.MaxLength = 15
        Me.txtSorteID.Name = "txtSorteID"
        Me.txtSorteID.Size = New System.Drawing.Size(133, 21)
        Me.txtSorteID.TabIndex = 248
        Me.txtSorteID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSorteID.Visible = False
        '
        'lblBestand
        '
        Me.lblBestand.AutoSize = True
        Me.lblBestand.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBestand.Location = New System.Drawing.Point(15, 79)
        Me.lblBestand.Name = "lblBestand"
        Me.lblBestand.Size = New System.Drawing.Size(107, 14)
        Me.lblBestand.TabIndex = 247
        Me.lblBestand.Text = "Menge Bestand"
        '
        'txtMengeBestand
        '
        Me.txtMengeBestand.Enabled = False
        Me.txtMengeBestand.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengeBestand.Location = New System.Drawing.Point(146, 72)
        Me.txtMengeBestand.MaxLength = 15
        Me.txtMengeBestand.Name = "txtMengeBestand"
        Me.txtMengeBestand.Size = New System.Drawing.Size(133, 27)
        Me.txtMengeBestand.TabIndex = 246
        Me.txtMengeBestand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAb
        '
        Me.lblAb.AutoSize = True
        Me.lblAb.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAb.Location = New System.Drawing.Point(15, 53)
        Me.lblAb.Name = "lblAb"
        Me.lblAb.Size = New System.Drawing.Size(71, 14)
        Me.lblAb.TabIndex = 244
        Me.lblAb.Text = "Menge Ab"
        '
        'lblZu
        '
        Me.lblZu.AutoSize = True
        Me.lblZu.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZu.Location = New System.Drawing.Point(15, 27)
        Me.lblZu.Name = "lblZu"
        Me.lblZu.Size = New System.Drawing.Size(70, 14)
        Me.lblZu.TabIndex = 243
        Me.lblZu.Text = "Menge Zu"
        '
        'txtMengeZu
        '
        Me.txtMengeZu.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengeZu.Location = New System.Drawing.Point(146, 20)
        Me.txtMengeZu.MaxLength = 10
        Me.txtMengeZu.Name = "txtMengeZu"
        Me.txtMengeZu.Size = New System.Drawing.Size(133, 21)
        Me.txtMengeZu.TabIndex = 190
        Me.txtMengeZu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMengeAb
        '
        Me.txtMengeAb.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengeAb.Location = New System.Drawing.Point(146, 46)
        Me.txtMengeAb.MaxLength = 10
        Me.txtMengeAb.Name = "txtMengeAb"
        Me.txtMengeAb.Size = New System.Drawing.Size(133, 21)
        Me.txtMengeAb.TabIndex = 188
        Me.txtMengeAb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(42, -22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 189
        '
        'DGV1
        '
        Me.DGV1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.Location = New System.Drawing.Point(4, 100)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.RowTemplate.Height = 32
        Me.DGV1.Size = New System.Drawing.Size(1000, 264)
        Me.DGV1.TabIndex = 202
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.ItemSize = New System.Drawing.Size(100, 25)
        Me.TabControl1.Location = New System.Drawing.Point(0, 65)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1004, 31)
        Me.TabControl1.TabIndex = 203
        '
        'TabPage1
        '
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(996, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator5, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.TStrip1.TabIndex = 204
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
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 205
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'frmEtiketten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DGV1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1022, 726)
        Me.Name = "frmEtiketten"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Etiketten"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSEtiketten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSorte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSEtikettenSelektiert, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSorteID As System.Windows.Forms.TextBox
    Friend WithEvents lblBestand As System.Windows.Forms.Label
    Friend WithEvents txtMengeBestand As System.Windows.Forms.TextBox
    Friend WithEvents lblAb As System.Windows.Forms.Label
    Friend WithEvents lblZu As System.Windows.Forms.Label
    Friend WithEvents txtMengeZu As System.Windows.Forms.TextBox
    Friend WithEvents txtMengeAb As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents BSEtiketten As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceSorte As System.Windows.Forms.BindingSource
    Friend WithEvents BSEtikettenSelektiert As System.Windows.Forms.BindingSource
    Friend WithEvents lblBemerkung As System.Windows.Forms.Label
    Friend WithEvents txtBemerkung As System.Windows.Forms.TextBox
    Friend WithEvents txtDatum As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents lblCharge As System.Windows.Forms.Label
    Friend WithEvents txtCharge As System.Windows.Forms.TextBox
    Friend WithEvents txtLosNr As System.Windows.Forms.TextBox
    Friend WithEvents lblLoosNr As System.Windows.Forms.Label
    Friend WithEvents lblEtikettbis As System.Windows.Forms.Label
    Friend WithEvents txtNrbis As System.Windows.Forms.TextBox
    Friend WithEvents txtNrvon As System.Windows.Forms.TextBox
    Friend WithEvents lblEtikettvon As System.Windows.Forms.Label
    Friend WithEvents txtJahr As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
End Class
