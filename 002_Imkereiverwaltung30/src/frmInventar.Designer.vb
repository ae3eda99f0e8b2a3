<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInventar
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInventar))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblID = New System.Windows.Forms.Label
        Me.txtRestbuchwert = New System.Windows.Forms.TextBox
        Me.lblInventurwert = New System.Windows.Forms.Label
        Me.lblKaufpreis = New System.Windows.Forms.Label
        Me.txtMenge = New System.Windows.Forms.TextBox
        Me.lblMenge = New System.Windows.Forms.Label
        Me.txtgekauftbei = New System.Windows.Forms.TextBox
        Me.lblgekauftbei = New System.Windows.Forms.Label
        Me.txtKaufdatum = New System.Windows.Forms.TextBox
        Me.lblDatum = New System.Windows.Forms.Label
        Me.txtBezeichnung = New System.Windows.Forms.TextBox
        Me.lblBezeichnung = New System.Windows.Forms.Label
        Me.txtKennung = New System.Windows.Forms.TextBox
        Me.lblKennung = New System.Windows.Forms.Label
        Me.DGVInventar = New System.Windows.Forms.DataGridView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtKaufpreis = New System.Windows.Forms.TextBox
        Me.BindingSourceInventar = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbAusgabe = New System.Windows.Forms.RichTextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BSInventarAfa = New System.Windows.Forms.BindingSource(Me.components)
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TSPrint = New System.Windows.Forms.ToolStripButton
        Me.TSExcel = New System.Windows.Forms.ToolStripButton
        Me.TSAfa = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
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
        Me.StatusStrip1.SuspendLayout()
        CType(Me.DGVInventar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BindingSourceInventar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSInventarAfa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 19
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel1.Text = ".."
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel2.Text = ".."
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(969, 41)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(34, 13)
        Me.lblID.TabIndex = 21
        Me.lblID.Text = "lblID"
        '
        'txtRestbuchwert
        '
        Me.txtRestbuchwert.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRestbuchwert.Location = New System.Drawing.Point(163, 170)
        Me.txtRestbuchwert.MaxLength = 12
        Me.txtRestbuchwert.Name = "txtRestbuchwert"
        Me.txtRestbuchwert.Size = New System.Drawing.Size(101, 21)
        Me.txtRestbuchwert.TabIndex = 38
        Me.txtRestbuchwert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblInventurwert
        '
        Me.lblInventurwert.AutoSize = True
        Me.lblInventurwert.Location = New System.Drawing.Point(6, 173)
        Me.lblInventurwert.Name = "lblInventurwert"
        Me.lblInventurwert.Size = New System.Drawing.Size(84, 13)
        Me.lblInventurwert.TabIndex = 37
        Me.lblInventurwert.Text = "Restbuchwert"
        '
        'lblKaufpreis
        '
        Me.lblKaufpreis.AutoSize = True
        Me.lblKaufpreis.Location = New System.Drawing.Point(6, 147)
        Me.lblKaufpreis.Name = "lblKaufpreis"
        Me.lblKaufpreis.Size = New System.Drawing.Size(61, 13)
        Me.lblKaufpreis.TabIndex = 35
        Me.lblKaufpreis.Text = "Kaufpreis"
        '
        'txtMenge
        '
        Me.txtMenge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenge.Location = New System.Drawing.Point(163, 116)
        Me.txtMenge.Name = "txtMenge"
        Me.txtMenge.Size = New System.Drawing.Size(65, 21)
        Me.txtMenge.TabIndex = 34
        '
        'lblMenge
        '
        Me.lblMenge.AutoSize = True
        Me.lblMenge.Location = New System.Drawing.Point(6, 121)
        Me.lblMenge.Name = "lblMenge"
        Me.lblMenge.Size = New System.Drawing.Size(44, 13)
        Me.lblMenge.TabIndex = 33
        Me.lblMenge.Text = "Menge"
        '
        'txtgekauftbei
        '
        Me.txtgekauftbei.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgekauftbei.Location = New System.Drawing.Point(163, 89)
        Me.txtgekauftbei.MaxLength = 35
        Me.txtgekauftbei.Name = "txtgekauftbei"
        Me.txtgekauftbei.Size = New System.Drawing.Size(315, 21)
        Me.txtgekauftbei.TabIndex = 32
        '
        'lblgekauftbei
        '
        Me.lblgekauftbei.AutoSize = True
        Me.lblgekauftbei.Location = New System.Drawing.Point(6, 95)
        Me.lblgekauftbei.Name = "lblgekauftbei"
        Me.lblgekauftbei.Size = New System.Drawing.Size(71, 13)
        Me.lblgekauftbei.TabIndex = 31
        Me.lblgekauftbei.Text = "gekauft bei"
        '
        'txtKaufdatum
        '
        Me.txtKaufdatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKaufdatum.Location = New System.Drawing.Point(163, 63)
        Me.txtKaufdatum.MaxLength = 12
        Me.txtKaufdatum.Name = "txtKaufdatum"
        Me.txtKaufdatum.Size = New System.Drawing.Size(101, 21)
        Me.txtKaufdatum.TabIndex = 30
        Me.txtKaufdatum.Text = "10.10.2010"
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(6, 69)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(69, 13)
        Me.lblDatum.TabIndex = 29
        Me.lblDatum.Text = "Kaufdatum"
        '
        'txtBezeichnung
        '
        Me.txtBezeichnung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBezeichnung.Location = New System.Drawing.Point(163, 37)
        Me.txtBezeichnung.MaxLength = 35
        Me.txtBezeichnung.Name = "txtBezeichnung"
        Me.txtBezeichnung.Size = New System.Drawing.Size(315, 21)
        Me.txtBezeichnung.TabIndex = 28
        '
        'lblBezeichnung
        '
        Me.lblBezeichnung.AutoSize = True
        Me.lblBezeichnung.Location = New System.Drawing.Point(6, 43)
        Me.lblBezeichnung.Name = "lblBezeichnung"
        Me.lblBezeichnung.Size = New System.Drawing.Size(79, 13)
        Me.lblBezeichnung.TabIndex = 27
        Me.lblBezeichnung.Text = "Bezeichnung"
        '
        'txtKennung
        '
        Me.txtKennung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKennung.Location = New System.Drawing.Point(163, 11)
        Me.txtKennung.MaxLength = 35
        Me.txtKennung.Name = "txtKennung"
        Me.txtKennung.Size = New System.Drawing.Size(315, 21)
        Me.txtKennung.TabIndex = 26
        '
        'lblKennung
        '
        Me.lblKennung.AutoSize = True
        Me.lblKennung.Location = New System.Drawing.Point(6, 17)
        Me.lblKennung.Name = "lblKennung"
        Me.lblKennung.Size = New System.Drawing.Size(57, 13)
        Me.lblKennung.TabIndex = 25
        Me.lblKennung.Text = "Kennung"
        '
        'DGVInventar
        '
        Me.DGVInventar.AllowUserToAddRows = False
        Me.DGVInventar.AllowUserToDeleteRows = False
        Me.DGVInventar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVInventar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVInventar.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVInventar.Location = New System.Drawing.Point(13, 62)
        Me.DGVInventar.Name = "DGVInventar"
        Me.DGVInventar.RowTemplate.Height = 30
        Me.DGVInventar.Size = New System.Drawing.Size(983, 335)
        Me.DGVInventar.TabIndex = 39
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblKennung)
        Me.GroupBox1.Controls.Add(Me.txtKennung)
        Me.GroupBox1.Controls.Add(Me.txtRestbuchwert)
        Me.GroupBox1.Controls.Add(Me.lblBezeichnung)
        Me.GroupBox1.Controls.Add(Me.lblInventurwert)
        Me.GroupBox1.Controls.Add(Me.txtBezeichnung)
        Me.GroupBox1.Controls.Add(Me.txtKaufpreis)
        Me.GroupBox1.Controls.Add(Me.lblDatum)
        Me.GroupBox1.Controls.Add(Me.lblKaufpreis)
        Me.GroupBox1.Controls.Add(Me.txtKaufdatum)
        Me.GroupBox1.Controls.Add(Me.txtMenge)
        Me.GroupBox1.Controls.Add(Me.lblgekauftbei)
        Me.GroupBox1.Controls.Add(Me.lblMenge)
        Me.GroupBox1.Controls.Add(Me.txtgekauftbei)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 404)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1000, 301)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        '
        'txtKaufpreis
        '
        Me.txtKaufpreis.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKaufpreis.Location = New System.Drawing.Point(163, 143)
        Me.txtKaufpreis.MaxLength = 12
        Me.txtKaufpreis.Name = "txtKaufpreis"
        Me.txtKaufpreis.Size = New System.Drawing.Size(101, 21)
        Me.txtKaufpreis.TabIndex = 36
        Me.txtKaufpreis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAusgabe
        '
        Me.tbAusgabe.Location = New System.Drawing.Point(1164, 577)
        Me.tbAusgabe.Name = "tbAusgabe"
        Me.tbAusgabe.Size = New System.Drawing.Size(22, 26)
        Me.tbAusgabe.TabIndex = 179
        Me.tbAusgabe.Text = ""
        Me.tbAusgabe.Visible = False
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
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator6, Me.TSPrint, Me.TSExcel, Me.TSAfa, Me.ToolStripSeparator5, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSEinstellung, Me.TSInternet, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.TStrip1.TabIndex = 218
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
        'TSExcel
        '
        Me.TSExcel.Image = CType(resources.GetObject("TSExcel.Image"), System.Drawing.Image)
        Me.TSExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSExcel.Name = "TSExcel"
        Me.TSExcel.Size = New System.Drawing.Size(36, 49)
        Me.TSExcel.Text = "Excel"
        Me.TSExcel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSAfa
        '
        Me.TSAfa.Image = CType(resources.GetObject("TSAfa.Image"), System.Drawing.Image)
        Me.TSAfa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSAfa.Name = "TSAfa"
        Me.TSAfa.Size = New System.Drawing.Size(36, 49)
        Me.TSAfa.Text = "Afa"
        Me.TSAfa.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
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
        'frmInventar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.tbAusgabe)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DGVInventar)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmInventar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmInventar"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.DGVInventar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BindingSourceInventar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSInventarAfa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents BindingSourceInventar As System.Windows.Forms.BindingSource
    Friend WithEvents txtRestbuchwert As System.Windows.Forms.TextBox
    Friend WithEvents lblInventurwert As System.Windows.Forms.Label
    Friend WithEvents lblKaufpreis As System.Windows.Forms.Label
    Friend WithEvents txtMenge As System.Windows.Forms.TextBox
    Friend WithEvents lblMenge As System.Windows.Forms.Label
    Friend WithEvents txtgekauftbei As System.Windows.Forms.TextBox
    Friend WithEvents lblgekauftbei As System.Windows.Forms.Label
    Friend WithEvents txtKaufdatum As System.Windows.Forms.TextBox
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents txtBezeichnung As System.Windows.Forms.TextBox
    Friend WithEvents lblBezeichnung As System.Windows.Forms.Label
    Friend WithEvents txtKennung As System.Windows.Forms.TextBox
    Friend WithEvents lblKennung As System.Windows.Forms.Label
    Friend WithEvents DGVInventar As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtKaufpreis As System.Windows.Forms.TextBox
    Friend WithEvents BindingSourceMyAdress As System.Windows.Forms.BindingSource
    Friend WithEvents tbAusgabe As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BSInventarAfa As System.Windows.Forms.BindingSource
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSAfa As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSEinstellung As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSInternet As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
End Class
