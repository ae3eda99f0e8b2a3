<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockFutter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockFutter))
        Me.lblArt = New System.Windows.Forms.Label()
        Me.txtMenge = New System.Windows.Forms.TextBox()
        Me.lblMenge = New System.Windows.Forms.Label()
        Me.DGVFutter = New System.Windows.Forms.DataGridView()
        Me.BSFutter = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSSorten = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtSorte = New System.Windows.Forms.ComboBox()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.txtHelpPrice = New System.Windows.Forms.TextBox()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.lblJahr = New System.Windows.Forms.Label()
        Me.txtJahr = New System.Windows.Forms.TextBox()
        Me.lblSorte = New System.Windows.Forms.Label()
        Me.ChkFest = New System.Windows.Forms.CheckBox()
        Me.ChkFlüssig = New System.Windows.Forms.CheckBox()
        Me.txtMengeneinheit = New System.Windows.Forms.TextBox()
        Me.lblpreisjemenge = New System.Windows.Forms.Label()
        Me.txtMengeneinheit2 = New System.Windows.Forms.TextBox()
        Me.ChkFestHelp = New System.Windows.Forms.CheckBox()
        Me.ChkFlüssigHelp = New System.Windows.Forms.CheckBox()
        Me.chkFutterbuchung = New System.Windows.Forms.CheckBox()
        Me.txtArtikelnummer = New System.Windows.Forms.TextBox()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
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
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.txtDatum = New System.Windows.Forms.DateTimePicker()
        CType(Me.DGVFutter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSFutter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSSorten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblArt
        '
        Me.lblArt.AutoSize = True
        Me.lblArt.Location = New System.Drawing.Point(4, 374)
        Me.lblArt.Name = "lblArt"
        Me.lblArt.Size = New System.Drawing.Size(24, 13)
        Me.lblArt.TabIndex = 135
        Me.lblArt.Text = "Art"
        '
        'txtMenge
        '
        Me.txtMenge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenge.Location = New System.Drawing.Point(138, 430)
        Me.txtMenge.Name = "txtMenge"
        Me.txtMenge.Size = New System.Drawing.Size(60, 21)
        Me.txtMenge.TabIndex = 3
        Me.txtMenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMenge
        '
        Me.lblMenge.AutoSize = True
        Me.lblMenge.Location = New System.Drawing.Point(5, 430)
        Me.lblMenge.Name = "lblMenge"
        Me.lblMenge.Size = New System.Drawing.Size(44, 13)
        Me.lblMenge.TabIndex = 133
        Me.lblMenge.Text = "Menge"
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
        Me.DGVFutter.Location = New System.Drawing.Point(0, 55)
        Me.DGVFutter.Name = "DGVFutter"
        Me.DGVFutter.RowTemplate.Height = 25
        Me.DGVFutter.Size = New System.Drawing.Size(525, 260)
        Me.DGVFutter.TabIndex = 138
        '
        'txtSorte
        '
        Me.txtSorte.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSorte.FormattingEnabled = True
        Me.txtSorte.Location = New System.Drawing.Point(138, 403)
        Me.txtSorte.Name = "txtSorte"
        Me.txtSorte.Size = New System.Drawing.Size(175, 21)
        Me.txtSorte.TabIndex = 152
        '
        'txtPrice
        '
        Me.txtPrice.Enabled = False
        Me.txtPrice.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrice.Location = New System.Drawing.Point(319, 430)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(67, 21)
        Me.txtPrice.TabIndex = 154
        '
        'txtHelpPrice
        '
        Me.txtHelpPrice.Enabled = False
        Me.txtHelpPrice.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHelpPrice.Location = New System.Drawing.Point(319, 403)
        Me.txtHelpPrice.Name = "txtHelpPrice"
        Me.txtHelpPrice.Size = New System.Drawing.Size(67, 21)
        Me.txtHelpPrice.TabIndex = 155
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(4, 322)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(45, 13)
        Me.lblDatum.TabIndex = 160
        Me.lblDatum.Text = "Datum"
        '
        'lblJahr
        '
        Me.lblJahr.AutoSize = True
        Me.lblJahr.Location = New System.Drawing.Point(4, 349)
        Me.lblJahr.Name = "lblJahr"
        Me.lblJahr.Size = New System.Drawing.Size(31, 13)
        Me.lblJahr.TabIndex = 158
        Me.lblJahr.Text = "Jahr"
        '
        'txtJahr
        '
        Me.txtJahr.Enabled = False
        Me.txtJahr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahr.Location = New System.Drawing.Point(138, 349)
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(39, 21)
        Me.txtJahr.TabIndex = 157
        '
        'lblSorte
        '
        Me.lblSorte.AutoSize = True
        Me.lblSorte.Location = New System.Drawing.Point(4, 403)
        Me.lblSorte.Name = "lblSorte"
        Me.lblSorte.Size = New System.Drawing.Size(38, 13)
        Me.lblSorte.TabIndex = 162
        Me.lblSorte.Text = "Sorte"
        '
        'ChkFest
        '
        Me.ChkFest.AutoSize = True
        Me.ChkFest.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkFest.Location = New System.Drawing.Point(138, 376)
        Me.ChkFest.Name = "ChkFest"
        Me.ChkFest.Size = New System.Drawing.Size(54, 17)
        Me.ChkFest.TabIndex = 163
        Me.ChkFest.Text = "Fest"
        Me.ChkFest.UseVisualStyleBackColor = True
        '
        'ChkFlüssig
        '
        Me.ChkFlüssig.AutoSize = True
        Me.ChkFlüssig.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkFlüssig.Location = New System.Drawing.Point(263, 376)
        Me.ChkFlüssig.Name = "ChkFlüssig"
        Me.ChkFlüssig.Size = New System.Drawing.Size(72, 17)
        Me.ChkFlüssig.TabIndex = 164
        Me.ChkFlüssig.Text = "Flüssig"
        Me.ChkFlüssig.UseVisualStyleBackColor = True
        '
        'txtMengeneinheit
        '
        Me.txtMengeneinheit.Enabled = False
        Me.txtMengeneinheit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengeneinheit.Location = New System.Drawing.Point(392, 403)
        Me.txtMengeneinheit.Name = "txtMengeneinheit"
        Me.txtMengeneinheit.Size = New System.Drawing.Size(60, 21)
        Me.txtMengeneinheit.TabIndex = 166
        '
        'lblpreisjemenge
        '
        Me.lblpreisjemenge.AutoSize = True
        Me.lblpreisjemenge.Location = New System.Drawing.Point(389, 380)
        Me.lblpreisjemenge.Name = "lblpreisjemenge"
        Me.lblpreisjemenge.Size = New System.Drawing.Size(91, 13)
        Me.lblpreisjemenge.TabIndex = 167
        Me.lblpreisjemenge.Text = "Preis je Menge"
        '
        'txtMengeneinheit2
        '
        Me.txtMengeneinheit2.Enabled = False
        Me.txtMengeneinheit2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengeneinheit2.Location = New System.Drawing.Point(458, 403)
        Me.txtMengeneinheit2.Name = "txtMengeneinheit2"
        Me.txtMengeneinheit2.Size = New System.Drawing.Size(60, 21)
        Me.txtMengeneinheit2.TabIndex = 168
        '
        'ChkFestHelp
        '
        Me.ChkFestHelp.AutoSize = True
        Me.ChkFestHelp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkFestHelp.Location = New System.Drawing.Point(-200, -200)
        Me.ChkFestHelp.Name = "ChkFestHelp"
        Me.ChkFestHelp.Size = New System.Drawing.Size(54, 17)
        Me.ChkFestHelp.TabIndex = 169
        Me.ChkFestHelp.Text = "Fest"
        Me.ChkFestHelp.UseVisualStyleBackColor = True
        '
        'ChkFlüssigHelp
        '
        Me.ChkFlüssigHelp.AutoSize = True
        Me.ChkFlüssigHelp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkFlüssigHelp.Location = New System.Drawing.Point(-200, -200)
        Me.ChkFlüssigHelp.Name = "ChkFlüssigHelp"
        Me.ChkFlüssigHelp.Size = New System.Drawing.Size(72, 17)
        Me.ChkFlüssigHelp.TabIndex = 170
        Me.ChkFlüssigHelp.Text = "Flüssig"
        Me.ChkFlüssigHelp.UseVisualStyleBackColor = True
        '
        'chkFutterbuchung
        '
        Me.chkFutterbuchung.AutoSize = True
        Me.chkFutterbuchung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFutterbuchung.Location = New System.Drawing.Point(263, 349)
        Me.chkFutterbuchung.Name = "chkFutterbuchung"
        Me.chkFutterbuchung.Size = New System.Drawing.Size(113, 17)
        Me.chkFutterbuchung.TabIndex = 171
        Me.chkFutterbuchung.Text = "Futterbuchen"
        Me.chkFutterbuchung.UseVisualStyleBackColor = True
        '
        'txtArtikelnummer
        '
        Me.txtArtikelnummer.Enabled = False
        Me.txtArtikelnummer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelnummer.Location = New System.Drawing.Point(392, 430)
        Me.txtArtikelnummer.Name = "txtArtikelnummer"
        Me.txtArtikelnummer.Size = New System.Drawing.Size(60, 21)
        Me.txtArtikelnummer.TabIndex = 172
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator6, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(534, 52)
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
        Me.Label1.Location = New System.Drawing.Point(17, 455)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 13)
        Me.Label1.TabIndex = 261
        Me.Label1.Text = "."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 454)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(534, 22)
        Me.StatusStrip1.TabIndex = 262
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'txtDatum
        '
        Me.txtDatum.CalendarFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtDatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtDatum.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtDatum.Location = New System.Drawing.Point(138, 322)
        Me.txtDatum.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(114, 21)
        Me.txtDatum.TabIndex = 265
        '
        'frmStockFutter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 476)
        Me.Controls.Add(Me.txtDatum)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.txtArtikelnummer)
        Me.Controls.Add(Me.chkFutterbuchung)
        Me.Controls.Add(Me.ChkFlüssigHelp)
        Me.Controls.Add(Me.ChkFestHelp)
        Me.Controls.Add(Me.txtMengeneinheit2)
        Me.Controls.Add(Me.lblpreisjemenge)
        Me.Controls.Add(Me.txtMengeneinheit)
        Me.Controls.Add(Me.ChkFlüssig)
        Me.Controls.Add(Me.ChkFest)
        Me.Controls.Add(Me.lblSorte)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.lblJahr)
        Me.Controls.Add(Me.txtJahr)
        Me.Controls.Add(Me.txtHelpPrice)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.txtSorte)
        Me.Controls.Add(Me.DGVFutter)
        Me.Controls.Add(Me.lblArt)
        Me.Controls.Add(Me.txtMenge)
        Me.Controls.Add(Me.lblMenge)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(540, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(540, 500)
        Me.Name = "frmStockFutter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stock-Futter"
        CType(Me.DGVFutter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSFutter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSSorten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BSFutter As System.Windows.Forms.BindingSource
    Friend WithEvents lblArt As System.Windows.Forms.Label
    Friend WithEvents txtMenge As System.Windows.Forms.TextBox
    Friend WithEvents lblMenge As System.Windows.Forms.Label
    Friend WithEvents DGVFutter As System.Windows.Forms.DataGridView
    Friend WithEvents BSSorten As System.Windows.Forms.BindingSource
    Friend WithEvents txtSorte As System.Windows.Forms.ComboBox
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtHelpPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents lblJahr As System.Windows.Forms.Label
    Friend WithEvents txtJahr As System.Windows.Forms.TextBox
    Friend WithEvents lblSorte As System.Windows.Forms.Label
    Friend WithEvents ChkFest As System.Windows.Forms.CheckBox
    Friend WithEvents ChkFlüssig As System.Windows.Forms.CheckBox
    Friend WithEvents txtMengeneinheit As System.Windows.Forms.TextBox
    Friend WithEvents lblpreisjemenge As System.Windows.Forms.Label
    Friend WithEvents txtMengeneinheit2 As System.Windows.Forms.TextBox
    Friend WithEvents ChkFestHelp As System.Windows.Forms.CheckBox
    Friend WithEvents ChkFlüssigHelp As System.Windows.Forms.CheckBox
    Friend WithEvents chkFutterbuchung As System.Windows.Forms.CheckBox
    Friend WithEvents txtArtikelnummer As System.Windows.Forms.TextBox
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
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
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents txtDatum As System.Windows.Forms.DateTimePicker
End Class
