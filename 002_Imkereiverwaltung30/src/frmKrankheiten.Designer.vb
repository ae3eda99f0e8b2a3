<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKrankheiten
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKrankheiten))
        Me.BoxKrankheiten = New System.Windows.Forms.GroupBox()
        Me.DGVKrankheiten = New System.Windows.Forms.DataGridView()
        Me.txtKrankheitA = New System.Windows.Forms.TextBox()
        Me.lblKrankheitA = New System.Windows.Forms.Label()
        Me.BoxKrankheitsbehandlung = New System.Windows.Forms.GroupBox()
        Me.DGVKrankheitsBehandlung = New System.Windows.Forms.DataGridView()
        Me.BoxEingabe = New System.Windows.Forms.GroupBox()
        Me.txtKrankheit = New System.Windows.Forms.ComboBox()
        Me.txtMedikament = New System.Windows.Forms.TextBox()
        Me.lblKostenEinheit = New System.Windows.Forms.Label()
        Me.txtMengeneinheit = New System.Windows.Forms.TextBox()
        Me.txtKostenJe1000 = New System.Windows.Forms.TextBox()
        Me.lblMengeneinheit = New System.Windows.Forms.Label()
        Me.txtBemerkung = New System.Windows.Forms.TextBox()
        Me.lblBemerkung = New System.Windows.Forms.Label()
        Me.txtMenge = New System.Windows.Forms.TextBox()
        Me.lblMenge = New System.Windows.Forms.Label()
        Me.txtWartezeit = New System.Windows.Forms.TextBox()
        Me.lblWartezeit = New System.Windows.Forms.Label()
        Me.lblMedikament = New System.Windows.Forms.Label()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.txtDatum = New System.Windows.Forms.TextBox()
        Me.lblKrankheit = New System.Windows.Forms.Label()
        Me.BindingSourceKrankheiten = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceKrankheitsbehandlung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceKrank = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSPrint = New System.Windows.Forms.ToolStripButton()
        Me.TSNeuB = New System.Windows.Forms.ToolStripButton()
        Me.TSSaveB = New System.Windows.Forms.ToolStripButton()
        Me.TSCancelB = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSPrintB = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSFirstB = New System.Windows.Forms.ToolStripButton()
        Me.TSBackB = New System.Windows.Forms.ToolStripButton()
        Me.TSNextB = New System.Windows.Forms.ToolStripButton()
        Me.TSLastB = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSEinstellung = New System.Windows.Forms.ToolStripButton()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.BoxKrankheiten.SuspendLayout()
        CType(Me.DGVKrankheiten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxKrankheitsbehandlung.SuspendLayout()
        CType(Me.DGVKrankheitsBehandlung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxEingabe.SuspendLayout()
        CType(Me.BindingSourceKrankheiten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceKrankheitsbehandlung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceKrank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BoxKrankheiten
        '
        Me.BoxKrankheiten.Controls.Add(Me.DGVKrankheiten)
        Me.BoxKrankheiten.Controls.Add(Me.txtKrankheitA)
        Me.BoxKrankheiten.Controls.Add(Me.lblKrankheitA)
        Me.BoxKrankheiten.Location = New System.Drawing.Point(6, 60)
        Me.BoxKrankheiten.Name = "BoxKrankheiten"
        Me.BoxKrankheiten.Size = New System.Drawing.Size(285, 550)
        Me.BoxKrankheiten.TabIndex = 214
        Me.BoxKrankheiten.TabStop = False
        Me.BoxKrankheiten.Text = "Krankheiten"
        '
        'DGVKrankheiten
        '
        Me.DGVKrankheiten.AllowUserToAddRows = False
        Me.DGVKrankheiten.AllowUserToDeleteRows = False
        Me.DGVKrankheiten.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVKrankheiten.Location = New System.Drawing.Point(7, 20)
        Me.DGVKrankheiten.Name = "DGVKrankheiten"
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.DGVKrankheiten.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVKrankheiten.RowTemplate.Height = 30
        Me.DGVKrankheiten.Size = New System.Drawing.Size(268, 450)
        Me.DGVKrankheiten.TabIndex = 0
        '
        'txtKrankheitA
        '
        Me.txtKrankheitA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKrankheitA.Location = New System.Drawing.Point(7, 499)
        Me.txtKrankheitA.MaxLength = 35
        Me.txtKrankheitA.Name = "txtKrankheitA"
        Me.txtKrankheitA.Size = New System.Drawing.Size(265, 21)
        Me.txtKrankheitA.TabIndex = 0
        '
        'lblKrankheitA
        '
        Me.lblKrankheitA.AutoSize = True
        Me.lblKrankheitA.Location = New System.Drawing.Point(12, 484)
        Me.lblKrankheitA.Name = "lblKrankheitA"
        Me.lblKrankheitA.Size = New System.Drawing.Size(62, 13)
        Me.lblKrankheitA.TabIndex = 235
        Me.lblKrankheitA.Text = "Krankheit"
        '
        'BoxKrankheitsbehandlung
        '
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.DGVKrankheitsBehandlung)
        Me.BoxKrankheitsbehandlung.Location = New System.Drawing.Point(297, 60)
        Me.BoxKrankheitsbehandlung.Name = "BoxKrankheitsbehandlung"
        Me.BoxKrankheitsbehandlung.Size = New System.Drawing.Size(700, 292)
        Me.BoxKrankheitsbehandlung.TabIndex = 238
        Me.BoxKrankheitsbehandlung.TabStop = False
        Me.BoxKrankheitsbehandlung.Text = "Krankheitsbehandlung"
        '
        'DGVKrankheitsBehandlung
        '
        Me.DGVKrankheitsBehandlung.AllowUserToAddRows = False
        Me.DGVKrankheitsBehandlung.AllowUserToDeleteRows = False
        Me.DGVKrankheitsBehandlung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVKrankheitsBehandlung.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVKrankheitsBehandlung.Location = New System.Drawing.Point(7, 20)
        Me.DGVKrankheitsBehandlung.Name = "DGVKrankheitsBehandlung"
        Me.DGVKrankheitsBehandlung.RowTemplate.Height = 30
        Me.DGVKrankheitsBehandlung.Size = New System.Drawing.Size(690, 266)
        Me.DGVKrankheitsBehandlung.TabIndex = 0
        '
        'BoxEingabe
        '
        Me.BoxEingabe.Controls.Add(Me.txtKrankheit)
        Me.BoxEingabe.Controls.Add(Me.txtMedikament)
        Me.BoxEingabe.Controls.Add(Me.lblKostenEinheit)
        Me.BoxEingabe.Controls.Add(Me.txtMengeneinheit)
        Me.BoxEingabe.Controls.Add(Me.txtKostenJe1000)
        Me.BoxEingabe.Controls.Add(Me.lblMengeneinheit)
        Me.BoxEingabe.Controls.Add(Me.txtBemerkung)
        Me.BoxEingabe.Controls.Add(Me.lblBemerkung)
        Me.BoxEingabe.Controls.Add(Me.txtMenge)
        Me.BoxEingabe.Controls.Add(Me.lblMenge)
        Me.BoxEingabe.Controls.Add(Me.txtWartezeit)
        Me.BoxEingabe.Controls.Add(Me.lblWartezeit)
        Me.BoxEingabe.Controls.Add(Me.lblMedikament)
        Me.BoxEingabe.Controls.Add(Me.lblDatum)
        Me.BoxEingabe.Controls.Add(Me.txtDatum)
        Me.BoxEingabe.Controls.Add(Me.lblKrankheit)
        Me.BoxEingabe.Location = New System.Drawing.Point(297, 368)
        Me.BoxEingabe.Name = "BoxEingabe"
        Me.BoxEingabe.Size = New System.Drawing.Size(684, 239)
        Me.BoxEingabe.TabIndex = 3
        Me.BoxEingabe.TabStop = False
        Me.BoxEingabe.Text = "Krankheitsbehandlung"
        '
        'txtKrankheit
        '
        Me.txtKrankheit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKrankheit.FormattingEnabled = True
        Me.txtKrankheit.Location = New System.Drawing.Point(303, 44)
        Me.txtKrankheit.Name = "txtKrankheit"
        Me.txtKrankheit.Size = New System.Drawing.Size(368, 21)
        Me.txtKrankheit.TabIndex = 1
        '
        'txtMedikament
        '
        Me.txtMedikament.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMedikament.Location = New System.Drawing.Point(303, 69)
        Me.txtMedikament.Name = "txtMedikament"
        Me.txtMedikament.Size = New System.Drawing.Size(368, 21)
        Me.txtMedikament.TabIndex = 2
        '
        'lblKostenEinheit
        '
        Me.lblKostenEinheit.AutoSize = True
        Me.lblKostenEinheit.Location = New System.Drawing.Point(9, 208)
        Me.lblKostenEinheit.Name = "lblKostenEinheit"
        Me.lblKostenEinheit.Size = New System.Drawing.Size(88, 13)
        Me.lblKostenEinheit.TabIndex = 234
        Me.lblKostenEinheit.Text = "Kosten Einheit"
        '
        'txtMengeneinheit
        '
        Me.txtMengeneinheit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengeneinheit.Location = New System.Drawing.Point(303, 173)
        Me.txtMengeneinheit.Name = "txtMengeneinheit"
        Me.txtMengeneinheit.Size = New System.Drawing.Size(69, 21)
        Me.txtMengeneinheit.TabIndex = 6
        Me.txtMengeneinheit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKostenJe1000
        '
        Me.txtKostenJe1000.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKostenJe1000.Location = New System.Drawing.Point(303, 200)
        Me.txtKostenJe1000.Name = "txtKostenJe1000"
        Me.txtKostenJe1000.Size = New System.Drawing.Size(69, 21)
        Me.txtKostenJe1000.TabIndex = 7
        Me.txtKostenJe1000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMengeneinheit
        '
        Me.lblMengeneinheit.AutoSize = True
        Me.lblMengeneinheit.Location = New System.Drawing.Point(7, 181)
        Me.lblMengeneinheit.Name = "lblMengeneinheit"
        Me.lblMengeneinheit.Size = New System.Drawing.Size(89, 13)
        Me.lblMengeneinheit.TabIndex = 224
        Me.lblMengeneinheit.Text = "Mengeneinheit"
        '
        'txtBemerkung
        '
        Me.txtBemerkung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBemerkung.Location = New System.Drawing.Point(303, 95)
        Me.txtBemerkung.Name = "txtBemerkung"
        Me.txtBemerkung.Size = New System.Drawing.Size(368, 21)
        Me.txtBemerkung.TabIndex = 3
        '
        'lblBemerkung
        '
        Me.lblBemerkung.AutoSize = True
        Me.lblBemerkung.Location = New System.Drawing.Point(7, 102)
        Me.lblBemerkung.Name = "lblBemerkung"
        Me.lblBemerkung.Size = New System.Drawing.Size(73, 13)
        Me.lblBemerkung.TabIndex = 221
        Me.lblBemerkung.Text = "Bemerkung"
        '
        'txtMenge
        '
        Me.txtMenge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenge.Location = New System.Drawing.Point(303, 147)
        Me.txtMenge.Name = "txtMenge"
        Me.txtMenge.Size = New System.Drawing.Size(69, 21)
        Me.txtMenge.TabIndex = 5
        Me.txtMenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMenge
        '
        Me.lblMenge.AutoSize = True
        Me.lblMenge.Location = New System.Drawing.Point(7, 154)
        Me.lblMenge.Name = "lblMenge"
        Me.lblMenge.Size = New System.Drawing.Size(44, 13)
        Me.lblMenge.TabIndex = 220
        Me.lblMenge.Text = "Menge"
        '
        'txtWartezeit
        '
        Me.txtWartezeit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWartezeit.Location = New System.Drawing.Point(303, 121)
        Me.txtWartezeit.Name = "txtWartezeit"
        Me.txtWartezeit.Size = New System.Drawing.Size(69, 21)
        Me.txtWartezeit.TabIndex = 4
        Me.txtWartezeit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWartezeit
        '
        Me.lblWartezeit.AutoSize = True
        Me.lblWartezeit.Location = New System.Drawing.Point(6, 128)
        Me.lblWartezeit.Name = "lblWartezeit"
        Me.lblWartezeit.Size = New System.Drawing.Size(114, 13)
        Me.lblWartezeit.TabIndex = 219
        Me.lblWartezeit.Text = "Wartezeit in Tagen"
        '
        'lblMedikament
        '
        Me.lblMedikament.AutoSize = True
        Me.lblMedikament.Location = New System.Drawing.Point(7, 76)
        Me.lblMedikament.Name = "lblMedikament"
        Me.lblMedikament.Size = New System.Drawing.Size(76, 13)
        Me.lblMedikament.TabIndex = 218
        Me.lblMedikament.Text = "Medikament"
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(6, 24)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(45, 13)
        Me.lblDatum.TabIndex = 215
        Me.lblDatum.Text = "Datum"
        '
        'txtDatum
        '
        Me.txtDatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatum.Location = New System.Drawing.Point(303, 17)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(154, 21)
        Me.txtDatum.TabIndex = 0
        '
        'lblKrankheit
        '
        Me.lblKrankheit.AutoSize = True
        Me.lblKrankheit.Location = New System.Drawing.Point(6, 50)
        Me.lblKrankheit.Name = "lblKrankheit"
        Me.lblKrankheit.Size = New System.Drawing.Size(62, 13)
        Me.lblKrankheit.TabIndex = 216
        Me.lblKrankheit.Text = "Krankheit"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 726)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 240
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel1.Text = "."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = True
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator1, Me.TSPrint, Me.TSNeuB, Me.TSSaveB, Me.TSCancelB, Me.ToolStripSeparator6, Me.TSPrintB, Me.ToolStripSeparator2, Me.TSFirstB, Me.TSBackB, Me.TSNextB, Me.TSLastB, Me.ToolStripSeparator4, Me.TSEinstellung, Me.TSHelp, Me.ToolStripSeparator7, Me.TSExit, Me.ToolStripSeparator8})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.ToolStrip1.TabIndex = 241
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
        Me.TSPrint.Size = New System.Drawing.Size(36, 49)
        Me.TSPrint.Text = "Print"
        Me.TSPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSPrint.ToolTipText = "Hilfe"
        '
        'TSNeuB
        '
        Me.TSNeuB.Image = CType(resources.GetObject("TSNeuB.Image"), System.Drawing.Image)
        Me.TSNeuB.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSNeuB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSNeuB.Margin = New System.Windows.Forms.Padding(130, 1, 0, 2)
        Me.TSNeuB.Name = "TSNeuB"
        Me.TSNeuB.Size = New System.Drawing.Size(36, 49)
        Me.TSNeuB.Text = "Neu"
        Me.TSNeuB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSNeuB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSNeuB.ToolTipText = "Neu"
        '
        'TSSaveB
        '
        Me.TSSaveB.Image = CType(resources.GetObject("TSSaveB.Image"), System.Drawing.Image)
        Me.TSSaveB.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSSaveB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSSaveB.Name = "TSSaveB"
        Me.TSSaveB.Size = New System.Drawing.Size(36, 49)
        Me.TSSaveB.Text = "Save"
        Me.TSSaveB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSSaveB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSCancelB
        '
        Me.TSCancelB.Image = CType(resources.GetObject("TSCancelB.Image"), System.Drawing.Image)
        Me.TSCancelB.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSCancelB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSCancelB.Name = "TSCancelB"
        Me.TSCancelB.Size = New System.Drawing.Size(45, 49)
        Me.TSCancelB.Text = "Cancel"
        Me.TSCancelB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSCancelB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
        '
        'TSPrintB
        '
        Me.TSPrintB.Image = CType(resources.GetObject("TSPrintB.Image"), System.Drawing.Image)
        Me.TSPrintB.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSPrintB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSPrintB.Name = "TSPrintB"
        Me.TSPrintB.Size = New System.Drawing.Size(36, 49)
        Me.TSPrintB.Text = "Print"
        Me.TSPrintB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSPrintB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSPrintB.ToolTipText = "Hilfe"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'TSFirstB
        '
        Me.TSFirstB.Image = CType(resources.GetObject("TSFirstB.Image"), System.Drawing.Image)
        Me.TSFirstB.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSFirstB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSFirstB.Name = "TSFirstB"
        Me.TSFirstB.Size = New System.Drawing.Size(36, 49)
        Me.TSFirstB.Text = "First"
        Me.TSFirstB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSFirstB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSFirstB.ToolTipText = "First"
        '
        'TSBackB
        '
        Me.TSBackB.Image = CType(resources.GetObject("TSBackB.Image"), System.Drawing.Image)
        Me.TSBackB.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSBackB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBackB.Name = "TSBackB"
        Me.TSBackB.Size = New System.Drawing.Size(36, 49)
        Me.TSBackB.Text = "Back"
        Me.TSBackB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSBackB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSBackB.ToolTipText = "Back"
        '
        'TSNextB
        '
        Me.TSNextB.Image = CType(resources.GetObject("TSNextB.Image"), System.Drawing.Image)
        Me.TSNextB.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSNextB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSNextB.Name = "TSNextB"
        Me.TSNextB.Size = New System.Drawing.Size(36, 49)
        Me.TSNextB.Text = "Next"
        Me.TSNextB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSNextB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSLastB
        '
        Me.TSLastB.Image = CType(resources.GetObject("TSLastB.Image"), System.Drawing.Image)
        Me.TSLastB.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSLastB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSLastB.Name = "TSLastB"
        Me.TSLastB.Size = New System.Drawing.Size(36, 49)
        Me.TSLastB.Text = "Last"
        Me.TSLastB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSLastB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'frmKrankheiten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 748)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.BoxEingabe)
        Me.Controls.Add(Me.BoxKrankheitsbehandlung)
        Me.Controls.Add(Me.BoxKrankheiten)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmKrankheiten"
        Me.BoxKrankheiten.ResumeLayout(False)
        Me.BoxKrankheiten.PerformLayout()
        CType(Me.DGVKrankheiten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxKrankheitsbehandlung.ResumeLayout(False)
        CType(Me.DGVKrankheitsBehandlung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxEingabe.ResumeLayout(False)
        Me.BoxEingabe.PerformLayout()
        CType(Me.BindingSourceKrankheiten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceKrankheitsbehandlung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceKrank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BoxKrankheiten As System.Windows.Forms.GroupBox
    Friend WithEvents lblKrankheitA As System.Windows.Forms.Label
    Friend WithEvents txtKrankheitA As System.Windows.Forms.TextBox
    Friend WithEvents DGVKrankheiten As System.Windows.Forms.DataGridView
    Friend WithEvents BoxKrankheitsbehandlung As System.Windows.Forms.GroupBox
    Friend WithEvents DGVKrankheitsBehandlung As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSourceKrankheiten As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceKrankheitsbehandlung As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceEinstellungen As System.Windows.Forms.BindingSource
    Friend WithEvents BoxEingabe As System.Windows.Forms.GroupBox
    Friend WithEvents lblKostenEinheit As System.Windows.Forms.Label
    Friend WithEvents txtMengeneinheit As System.Windows.Forms.TextBox
    Friend WithEvents txtKostenJe1000 As System.Windows.Forms.TextBox
    Friend WithEvents lblMengeneinheit As System.Windows.Forms.Label
    Friend WithEvents txtBemerkung As System.Windows.Forms.TextBox
    Friend WithEvents lblBemerkung As System.Windows.Forms.Label
    Friend WithEvents txtMenge As System.Windows.Forms.TextBox
    Friend WithEvents lblMenge As System.Windows.Forms.Label
    Friend WithEvents txtWartezeit As System.Windows.Forms.TextBox
    Friend WithEvents lblWartezeit As System.Windows.Forms.Label
    Friend WithEvents lblMedikament As System.Windows.Forms.Label
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents txtDatum As System.Windows.Forms.TextBox
    Friend WithEvents lblKrankheit As System.Windows.Forms.Label
    Friend WithEvents txtMedikament As System.Windows.Forms.TextBox
    Friend WithEvents txtKrankheit As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSourceKrank As System.Windows.Forms.BindingSource
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirstB As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBackB As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNextB As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLastB As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSEinstellung As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSNeuB As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSaveB As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancelB As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSPrintB As System.Windows.Forms.ToolStripButton
End Class
