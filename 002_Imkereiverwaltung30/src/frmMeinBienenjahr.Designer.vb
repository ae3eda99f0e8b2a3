<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMeinBienenjahr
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMeinBienenjahr))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.BindingSourceGeschäftsjahr = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSHistorie = New System.Windows.Forms.BindingSource(Me.components)
        Me.BoxEingabe = New System.Windows.Forms.GroupBox()
        Me.txtJahr = New System.Windows.Forms.TextBox()
        Me.txtVolkid = New System.Windows.Forms.TextBox()
        Me.lblMenge = New System.Windows.Forms.Label()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.txtMenge = New System.Windows.Forms.TextBox()
        Me.txtAktion = New System.Windows.Forms.TextBox()
        Me.lblAktion = New System.Windows.Forms.Label()
        Me.DGVHistorie = New System.Windows.Forms.DataGridView()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintPreviewDialog3 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintPreviewDialog4 = New System.Windows.Forms.PrintPreviewDialog()
        Me.BindingSourceMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSPrint = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHistorie = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSFirst = New System.Windows.Forms.ToolStripButton()
        Me.TSBack = New System.Windows.Forms.ToolStripButton()
        Me.TSNext = New System.Windows.Forms.ToolStripButton()
        Me.TSLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDatum = New System.Windows.Forms.DateTimePicker()
        Me.TabControl1.SuspendLayout()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSHistorie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxEingabe.SuspendLayout()
        CType(Me.DGVHistorie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.ItemSize = New System.Drawing.Size(100, 25)
        Me.TabControl1.Location = New System.Drawing.Point(3, 68)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1185, 31)
        Me.TabControl1.TabIndex = 192
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1177, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'BoxEingabe
        '
        Me.BoxEingabe.Controls.Add(Me.txtDatum)
        Me.BoxEingabe.Controls.Add(Me.Label1)
        Me.BoxEingabe.Controls.Add(Me.txtJahr)
        Me.BoxEingabe.Controls.Add(Me.txtVolkid)
        Me.BoxEingabe.Controls.Add(Me.lblMenge)
        Me.BoxEingabe.Controls.Add(Me.lblDatum)
        Me.BoxEingabe.Controls.Add(Me.txtMenge)
        Me.BoxEingabe.Controls.Add(Me.txtAktion)
        Me.BoxEingabe.Controls.Add(Me.lblAktion)
        Me.BoxEingabe.Location = New System.Drawing.Point(3, 562)
        Me.BoxEingabe.Name = "BoxEingabe"
        Me.BoxEingabe.Size = New System.Drawing.Size(1015, 134)
        Me.BoxEingabe.TabIndex = 194
        Me.BoxEingabe.TabStop = False
        '
        'txtJahr
        '
        Me.txtJahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahr.Location = New System.Drawing.Point(486, 15)
        Me.txtJahr.MaxLength = 12
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(115, 22)
        Me.txtJahr.TabIndex = 169
        Me.txtJahr.Visible = False
        '
        'txtVolkid
        '
        Me.txtVolkid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVolkid.Location = New System.Drawing.Point(365, 15)
        Me.txtVolkid.MaxLength = 12
        Me.txtVolkid.Name = "txtVolkid"
        Me.txtVolkid.Size = New System.Drawing.Size(115, 22)
        Me.txtVolkid.TabIndex = 168
        Me.txtVolkid.Visible = False
        '
        'lblMenge
        '
        Me.lblMenge.AutoSize = True
        Me.lblMenge.Location = New System.Drawing.Point(5, 42)
        Me.lblMenge.Name = "lblMenge"
        Me.lblMenge.Size = New System.Drawing.Size(44, 13)
        Me.lblMenge.TabIndex = 167
        Me.lblMenge.Text = "Menge"
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(5, 15)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(45, 13)
        Me.lblDatum.TabIndex = 165
        Me.lblDatum.Text = "Datum"
        '
        'txtMenge
        '
        Me.txtMenge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenge.Location = New System.Drawing.Point(227, 42)
        Me.txtMenge.MaxLength = 12
        Me.txtMenge.Name = "txtMenge"
        Me.txtMenge.Size = New System.Drawing.Size(115, 22)
        Me.txtMenge.TabIndex = 163
        '
        'txtAktion
        '
        Me.txtAktion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAktion.Location = New System.Drawing.Point(227, 69)
        Me.txtAktion.MaxLength = 255
        Me.txtAktion.Multiline = True
        Me.txtAktion.Name = "txtAktion"
        Me.txtAktion.Size = New System.Drawing.Size(782, 56)
        Me.txtAktion.TabIndex = 164
        '
        'lblAktion
        '
        Me.lblAktion.AutoSize = True
        Me.lblAktion.Location = New System.Drawing.Point(5, 72)
        Me.lblAktion.Name = "lblAktion"
        Me.lblAktion.Size = New System.Drawing.Size(42, 13)
        Me.lblAktion.TabIndex = 166
        Me.lblAktion.Text = "Action"
        '
        'DGVHistorie
        '
        Me.DGVHistorie.AllowUserToAddRows = False
        Me.DGVHistorie.AllowUserToDeleteRows = False
        Me.DGVHistorie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVHistorie.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVHistorie.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVHistorie.Location = New System.Drawing.Point(3, 100)
        Me.DGVHistorie.Name = "DGVHistorie"
        Me.DGVHistorie.RowHeadersWidth = 40
        Me.DGVHistorie.RowTemplate.Height = 50
        Me.DGVHistorie.Size = New System.Drawing.Size(1004, 456)
        Me.DGVHistorie.TabIndex = 195
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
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
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(167, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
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
        'PrintPreviewDialog2
        '
        Me.PrintPreviewDialog2.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog2.Enabled = True
        Me.PrintPreviewDialog2.Icon = CType(resources.GetObject("PrintPreviewDialog2.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog2.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog2.Visible = False
        '
        'PrintPreviewDialog3
        '
        Me.PrintPreviewDialog3.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog3.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog3.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog3.Enabled = True
        Me.PrintPreviewDialog3.Icon = CType(resources.GetObject("PrintPreviewDialog3.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog3.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog3.Visible = False
        '
        'PrintPreviewDialog4
        '
        Me.PrintPreviewDialog4.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog4.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog4.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog4.Enabled = True
        Me.PrintPreviewDialog4.Icon = CType(resources.GetObject("PrintPreviewDialog4.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog4.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog4.Visible = False
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator6, Me.TSPrint, Me.ToolStripSeparator1, Me.TSHistorie, Me.ToolStripSeparator5, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1016, 52)
        Me.TStrip1.TabIndex = 220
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
        'TSHistorie
        '
        Me.TSHistorie.Image = CType(resources.GetObject("TSHistorie.Image"), System.Drawing.Image)
        Me.TSHistorie.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSHistorie.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSHistorie.Name = "TSHistorie"
        Me.TSHistorie.Size = New System.Drawing.Size(51, 49)
        Me.TSHistorie.Text = "Historie"
        Me.TSHistorie.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSHistorie.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSHistorie.ToolTipText = "Hilfe"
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(822, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 170
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'txtDatum
        '
        Me.txtDatum.CalendarFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatum.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtDatum.Location = New System.Drawing.Point(227, 15)
        Me.txtDatum.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(114, 21)
        Me.txtDatum.TabIndex = 202
        '
        'frmMeinBienenjahr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.DGVHistorie)
        Me.Controls.Add(Me.BoxEingabe)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmMeinBienenjahr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmMeinBienenjahr"
        Me.TabControl1.ResumeLayout(False)
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSHistorie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxEingabe.ResumeLayout(False)
        Me.BoxEingabe.PerformLayout()
        CType(Me.DGVHistorie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents BindingSourceGeschäftsjahr As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceEinstellungen As System.Windows.Forms.BindingSource
    Friend WithEvents BSHistorie As System.Windows.Forms.BindingSource
    Friend WithEvents BoxEingabe As System.Windows.Forms.GroupBox
    Friend WithEvents txtJahr As System.Windows.Forms.TextBox
    Friend WithEvents txtVolkid As System.Windows.Forms.TextBox
    Friend WithEvents lblMenge As System.Windows.Forms.Label
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents txtMenge As System.Windows.Forms.TextBox
    Friend WithEvents txtAktion As System.Windows.Forms.TextBox
    Friend WithEvents lblAktion As System.Windows.Forms.Label
    Friend WithEvents DGVHistorie As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintPreviewDialog2 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintPreviewDialog3 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintPreviewDialog4 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents BindingSourceMyAdress As System.Windows.Forms.BindingSource
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHistorie As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDatum As System.Windows.Forms.DateTimePicker
End Class
