<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInventarAfa
#Region "Windows Form Designer generated code "
    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer
    Friend WithEvents txtBeginn As System.Windows.Forms.TextBox
    Friend WithEvents txtEnde As System.Windows.Forms.TextBox
    Friend WithEvents txtNutzung As System.Windows.Forms.TextBox
    Friend WithEvents lblAfaJahr As System.Windows.Forms.Label
    Friend WithEvents txtAfaProz As System.Windows.Forms.TextBox
    Friend WithEvents txtAfaJahr As System.Windows.Forms.TextBox
    Friend WithEvents lblAfaProz As System.Windows.Forms.Label
    Friend WithEvents lblBeginn As System.Windows.Forms.Label
    Friend WithEvents lblEnde As System.Windows.Forms.Label
    Friend WithEvents lblNutzungJahre As System.Windows.Forms.Label
    Friend WithEvents DGVInventarAfa As System.Windows.Forms.DataGridView
    Friend WithEvents BSInventarAfa As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceMyAdress As System.Windows.Forms.BindingSource
    Friend WithEvents BSInventar As System.Windows.Forms.BindingSource
    Friend WithEvents txtKaufpreis As System.Windows.Forms.TextBox
    Friend WithEvents PrintDocumentAfa As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents radioLinear As System.Windows.Forms.RadioButton
    Friend WithEvents lblKaufpreis As System.Windows.Forms.Label
    Friend WithEvents radioDegressiv As System.Windows.Forms.RadioButton
    Friend WithEvents lblBezeichnung As System.Windows.Forms.Label
    Friend WithEvents radioKeine As System.Windows.Forms.RadioButton
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents lblKenn As System.Windows.Forms.Label
    Friend WithEvents lblAfa_je_Jahr As System.Windows.Forms.Label
    Friend WithEvents lblKauf As System.Windows.Forms.Label
    Friend WithEvents lblAfa As System.Windows.Forms.Label
    Friend WithEvents lblLinear As System.Windows.Forms.Label
    Friend WithEvents lblDegressiv As System.Windows.Forms.Label
    Friend WithEvents lblBez As System.Windows.Forms.Label
    Friend WithEvents lblVorname As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblStrasse As System.Windows.Forms.Label
    Friend WithEvents lblOrt As System.Windows.Forms.Label
    Friend WithEvents lblPlz As System.Windows.Forms.Label
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInventarAfa))
        Me.txtBeginn = New System.Windows.Forms.TextBox()
        Me.txtEnde = New System.Windows.Forms.TextBox()
        Me.txtNutzung = New System.Windows.Forms.TextBox()
        Me.lblAfaJahr = New System.Windows.Forms.Label()
        Me.txtAfaProz = New System.Windows.Forms.TextBox()
        Me.txtAfaJahr = New System.Windows.Forms.TextBox()
        Me.lblAfaProz = New System.Windows.Forms.Label()
        Me.lblBeginn = New System.Windows.Forms.Label()
        Me.lblEnde = New System.Windows.Forms.Label()
        Me.lblNutzungJahre = New System.Windows.Forms.Label()
        Me.DGVInventarAfa = New System.Windows.Forms.DataGridView()
        Me.BSInventarAfa = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSInventar = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtKaufpreis = New System.Windows.Forms.TextBox()
        Me.PrintDocumentAfa = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.radioLinear = New System.Windows.Forms.RadioButton()
        Me.lblKaufpreis = New System.Windows.Forms.Label()
        Me.radioDegressiv = New System.Windows.Forms.RadioButton()
        Me.lblBezeichnung = New System.Windows.Forms.Label()
        Me.radioKeine = New System.Windows.Forms.RadioButton()
        Me.lblID = New System.Windows.Forms.Label()
        Me.lblKenn = New System.Windows.Forms.Label()
        Me.lblAfa_je_Jahr = New System.Windows.Forms.Label()
        Me.lblKauf = New System.Windows.Forms.Label()
        Me.lblAfa = New System.Windows.Forms.Label()
        Me.lblLinear = New System.Windows.Forms.Label()
        Me.lblDegressiv = New System.Windows.Forms.Label()
        Me.lblBez = New System.Windows.Forms.Label()
        Me.lblVorname = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblStrasse = New System.Windows.Forms.Label()
        Me.lblOrt = New System.Windows.Forms.Label()
        Me.lblPlz = New System.Windows.Forms.Label()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSPrint = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        CType(Me.DGVInventarAfa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSInventarAfa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSInventar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtBeginn
        '
        Me.txtBeginn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBeginn.Location = New System.Drawing.Point(179, 156)
        Me.txtBeginn.MaxLength = 12
        Me.txtBeginn.Name = "txtBeginn"
        Me.txtBeginn.Size = New System.Drawing.Size(39, 21)
        Me.txtBeginn.TabIndex = 43
        Me.txtBeginn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEnde
        '
        Me.txtEnde.Enabled = False
        Me.txtEnde.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnde.Location = New System.Drawing.Point(179, 210)
        Me.txtEnde.MaxLength = 12
        Me.txtEnde.Name = "txtEnde"
        Me.txtEnde.Size = New System.Drawing.Size(39, 21)
        Me.txtEnde.TabIndex = 44
        Me.txtEnde.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNutzung
        '
        Me.txtNutzung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNutzung.Location = New System.Drawing.Point(182, 183)
        Me.txtNutzung.MaxLength = 12
        Me.txtNutzung.Name = "txtNutzung"
        Me.txtNutzung.Size = New System.Drawing.Size(36, 21)
        Me.txtNutzung.TabIndex = 45
        Me.txtNutzung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAfaJahr
        '
        Me.lblAfaJahr.AutoSize = True
        Me.lblAfaJahr.Location = New System.Drawing.Point(8, 245)
        Me.lblAfaJahr.Name = "lblAfaJahr"
        Me.lblAfaJahr.Size = New System.Drawing.Size(54, 13)
        Me.lblAfaJahr.TabIndex = 52
        Me.lblAfaJahr.Text = "Afa Jahr"
        '
        'txtAfaProz
        '
        Me.txtAfaProz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAfaProz.Location = New System.Drawing.Point(148, 264)
        Me.txtAfaProz.MaxLength = 12
        Me.txtAfaProz.Name = "txtAfaProz"
        Me.txtAfaProz.Size = New System.Drawing.Size(70, 21)
        Me.txtAfaProz.TabIndex = 46
        Me.txtAfaProz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAfaJahr
        '
        Me.txtAfaJahr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAfaJahr.Location = New System.Drawing.Point(125, 237)
        Me.txtAfaJahr.MaxLength = 12
        Me.txtAfaJahr.Name = "txtAfaJahr"
        Me.txtAfaJahr.Size = New System.Drawing.Size(93, 21)
        Me.txtAfaJahr.TabIndex = 47
        Me.txtAfaJahr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAfaProz
        '
        Me.lblAfaProz.AutoSize = True
        Me.lblAfaProz.Location = New System.Drawing.Point(8, 272)
        Me.lblAfaProz.Name = "lblAfaProz"
        Me.lblAfaProz.Size = New System.Drawing.Size(19, 13)
        Me.lblAfaProz.TabIndex = 51
        Me.lblAfaProz.Text = "%"
        '
        'lblBeginn
        '
        Me.lblBeginn.AutoSize = True
        Me.lblBeginn.Location = New System.Drawing.Point(8, 164)
        Me.lblBeginn.Name = "lblBeginn"
        Me.lblBeginn.Size = New System.Drawing.Size(75, 13)
        Me.lblBeginn.TabIndex = 48
        Me.lblBeginn.Text = "Beginn-Jahr"
        '
        'lblEnde
        '
        Me.lblEnde.AutoSize = True
        Me.lblEnde.Location = New System.Drawing.Point(8, 218)
        Me.lblEnde.Name = "lblEnde"
        Me.lblEnde.Size = New System.Drawing.Size(64, 13)
        Me.lblEnde.TabIndex = 49
        Me.lblEnde.Text = "Ende-Jahr"
        '
        'lblNutzungJahre
        '
        Me.lblNutzungJahre.AutoSize = True
        Me.lblNutzungJahre.Location = New System.Drawing.Point(8, 191)
        Me.lblNutzungJahre.Name = "lblNutzungJahre"
        Me.lblNutzungJahre.Size = New System.Drawing.Size(88, 13)
        Me.lblNutzungJahre.TabIndex = 50
        Me.lblNutzungJahre.Text = "Nutzung Jahre"
        '
        'DGVInventarAfa
        '
        Me.DGVInventarAfa.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVInventarAfa.Location = New System.Drawing.Point(239, 116)
        Me.DGVInventarAfa.Name = "DGVInventarAfa"
        Me.DGVInventarAfa.Size = New System.Drawing.Size(291, 384)
        Me.DGVInventarAfa.TabIndex = 43
        '
        'txtKaufpreis
        '
        Me.txtKaufpreis.Enabled = False
        Me.txtKaufpreis.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKaufpreis.Location = New System.Drawing.Point(125, 129)
        Me.txtKaufpreis.MaxLength = 12
        Me.txtKaufpreis.Name = "txtKaufpreis"
        Me.txtKaufpreis.Size = New System.Drawing.Size(93, 21)
        Me.txtKaufpreis.TabIndex = 60
        Me.txtKaufpreis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'radioLinear
        '
        Me.radioLinear.AutoSize = True
        Me.radioLinear.Location = New System.Drawing.Point(12, 343)
        Me.radioLinear.Name = "radioLinear"
        Me.radioLinear.Size = New System.Drawing.Size(60, 17)
        Me.radioLinear.TabIndex = 61
        Me.radioLinear.TabStop = True
        Me.radioLinear.Text = "Linear"
        Me.radioLinear.UseVisualStyleBackColor = True
        '
        'lblKaufpreis
        '
        Me.lblKaufpreis.AutoSize = True
        Me.lblKaufpreis.Location = New System.Drawing.Point(8, 137)
        Me.lblKaufpreis.Name = "lblKaufpreis"
        Me.lblKaufpreis.Size = New System.Drawing.Size(61, 13)
        Me.lblKaufpreis.TabIndex = 62
        Me.lblKaufpreis.Text = "Kaufpreis"
        '
        'radioDegressiv
        '
        Me.radioDegressiv.AutoSize = True
        Me.radioDegressiv.Location = New System.Drawing.Point(12, 366)
        Me.radioDegressiv.Name = "radioDegressiv"
        Me.radioDegressiv.Size = New System.Drawing.Size(82, 17)
        Me.radioDegressiv.TabIndex = 63
        Me.radioDegressiv.TabStop = True
        Me.radioDegressiv.Text = "Degressiv"
        Me.radioDegressiv.UseVisualStyleBackColor = True
        '
        'lblBezeichnung
        '
        Me.lblBezeichnung.AutoSize = True
        Me.lblBezeichnung.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBezeichnung.Location = New System.Drawing.Point(8, 77)
        Me.lblBezeichnung.Name = "lblBezeichnung"
        Me.lblBezeichnung.Size = New System.Drawing.Size(76, 16)
        Me.lblBezeichnung.TabIndex = 64
        Me.lblBezeichnung.Text = "Kaufpreis"
        '
        'radioKeine
        '
        Me.radioKeine.AutoSize = True
        Me.radioKeine.Location = New System.Drawing.Point(12, 320)
        Me.radioKeine.Name = "radioKeine"
        Me.radioKeine.Size = New System.Drawing.Size(138, 17)
        Me.radioKeine.TabIndex = 65
        Me.radioKeine.TabStop = True
        Me.radioKeine.Text = "Keine Abschreibung"
        Me.radioKeine.UseVisualStyleBackColor = True
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(12, 422)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(21, 13)
        Me.lblID.TabIndex = 248
        Me.lblID.Text = "ID"
        Me.lblID.Visible = False
        '
        'lblKenn
        '
        Me.lblKenn.AutoSize = True
        Me.lblKenn.Location = New System.Drawing.Point(106, 462)
        Me.lblKenn.Name = "lblKenn"
        Me.lblKenn.Size = New System.Drawing.Size(57, 13)
        Me.lblKenn.TabIndex = 249
        Me.lblKenn.Text = "Kennung"
        Me.lblKenn.Visible = False
        '
        'lblAfa_je_Jahr
        '
        Me.lblAfa_je_Jahr.AutoSize = True
        Me.lblAfa_je_Jahr.Location = New System.Drawing.Point(9, 462)
        Me.lblAfa_je_Jahr.Name = "lblAfa_je_Jahr"
        Me.lblAfa_je_Jahr.Size = New System.Drawing.Size(75, 13)
        Me.lblAfa_je_Jahr.TabIndex = 250
        Me.lblAfa_je_Jahr.Text = "Afa_je_Jahr"
        Me.lblAfa_je_Jahr.Visible = False
        '
        'lblKauf
        '
        Me.lblKauf.AutoSize = True
        Me.lblKauf.Location = New System.Drawing.Point(8, 435)
        Me.lblKauf.Name = "lblKauf"
        Me.lblKauf.Size = New System.Drawing.Size(61, 13)
        Me.lblKauf.TabIndex = 251
        Me.lblKauf.Text = "Kaufpreis"
        Me.lblKauf.Visible = False
        '
        'lblAfa
        '
        Me.lblAfa.AutoSize = True
        Me.lblAfa.Location = New System.Drawing.Point(122, 398)
        Me.lblAfa.Name = "lblAfa"
        Me.lblAfa.Size = New System.Drawing.Size(26, 13)
        Me.lblAfa.TabIndex = 252
        Me.lblAfa.Text = "Afa"
        Me.lblAfa.Visible = False
        '
        'lblLinear
        '
        Me.lblLinear.AutoSize = True
        Me.lblLinear.Location = New System.Drawing.Point(122, 422)
        Me.lblLinear.Name = "lblLinear"
        Me.lblLinear.Size = New System.Drawing.Size(26, 13)
        Me.lblLinear.TabIndex = 253
        Me.lblLinear.Text = "Afa"
        Me.lblLinear.Visible = False
        '
        'lblDegressiv
        '
        Me.lblDegressiv.AutoSize = True
        Me.lblDegressiv.Location = New System.Drawing.Point(122, 449)
        Me.lblDegressiv.Name = "lblDegressiv"
        Me.lblDegressiv.Size = New System.Drawing.Size(26, 13)
        Me.lblDegressiv.TabIndex = 254
        Me.lblDegressiv.Text = "Afa"
        Me.lblDegressiv.Visible = False
        '
        'lblBez
        '
        Me.lblBez.AutoSize = True
        Me.lblBez.Location = New System.Drawing.Point(8, 487)
        Me.lblBez.Name = "lblBez"
        Me.lblBez.Size = New System.Drawing.Size(79, 13)
        Me.lblBez.TabIndex = 255
        Me.lblBez.Text = "Bezeichnung"
        Me.lblBez.Visible = False
        '
        'lblVorname
        '
        Me.lblVorname.AutoSize = True
        Me.lblVorname.Location = New System.Drawing.Point(15, 535)
        Me.lblVorname.Name = "lblVorname"
        Me.lblVorname.Size = New System.Drawing.Size(59, 13)
        Me.lblVorname.TabIndex = 256
        Me.lblVorname.Text = "Vorname"
        Me.lblVorname.Visible = False
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(15, 559)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(40, 13)
        Me.lblName.TabIndex = 257
        Me.lblName.Text = "Name"
        Me.lblName.Visible = False
        '
        'lblStrasse
        '
        Me.lblStrasse.AutoSize = True
        Me.lblStrasse.Location = New System.Drawing.Point(104, 535)
        Me.lblStrasse.Name = "lblStrasse"
        Me.lblStrasse.Size = New System.Drawing.Size(50, 13)
        Me.lblStrasse.TabIndex = 258
        Me.lblStrasse.Text = "Strasse"
        Me.lblStrasse.Visible = False
        '
        'lblOrt
        '
        Me.lblOrt.AutoSize = True
        Me.lblOrt.Location = New System.Drawing.Point(156, 559)
        Me.lblOrt.Name = "lblOrt"
        Me.lblOrt.Size = New System.Drawing.Size(25, 13)
        Me.lblOrt.TabIndex = 259
        Me.lblOrt.Text = "Ort"
        Me.lblOrt.Visible = False
        '
        'lblPlz
        '
        Me.lblPlz.AutoSize = True
        Me.lblPlz.Location = New System.Drawing.Point(104, 559)
        Me.lblPlz.Name = "lblPlz"
        Me.lblPlz.Size = New System.Drawing.Size(23, 13)
        Me.lblPlz.TabIndex = 260
        Me.lblPlz.Text = "Plz"
        Me.lblPlz.Visible = False
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator6, Me.TSPrint, Me.ToolStripSeparator5, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(542, 52)
        Me.TStrip1.TabIndex = 261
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
        'frmInventarAfa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(542, 601)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.lblPlz)
        Me.Controls.Add(Me.lblOrt)
        Me.Controls.Add(Me.lblStrasse)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblVorname)
        Me.Controls.Add(Me.lblBez)
        Me.Controls.Add(Me.lblDegressiv)
        Me.Controls.Add(Me.lblLinear)
        Me.Controls.Add(Me.lblAfa)
        Me.Controls.Add(Me.lblKauf)
        Me.Controls.Add(Me.lblAfa_je_Jahr)
        Me.Controls.Add(Me.lblKenn)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.radioKeine)
        Me.Controls.Add(Me.lblBezeichnung)
        Me.Controls.Add(Me.radioDegressiv)
        Me.Controls.Add(Me.lblKaufpreis)
        Me.Controls.Add(Me.radioLinear)
        Me.Controls.Add(Me.DGVInventarAfa)
        Me.Controls.Add(Me.txtBeginn)
        Me.Controls.Add(Me.txtKaufpreis)
        Me.Controls.Add(Me.txtEnde)
        Me.Controls.Add(Me.txtNutzung)
        Me.Controls.Add(Me.lblAfaJahr)
        Me.Controls.Add(Me.lblNutzungJahre)
        Me.Controls.Add(Me.txtAfaProz)
        Me.Controls.Add(Me.lblEnde)
        Me.Controls.Add(Me.txtAfaJahr)
        Me.Controls.Add(Me.lblBeginn)
        Me.Controls.Add(Me.lblAfaProz)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInventarAfa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Abschreibungen"
        CType(Me.DGVInventarAfa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSInventarAfa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSInventar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
