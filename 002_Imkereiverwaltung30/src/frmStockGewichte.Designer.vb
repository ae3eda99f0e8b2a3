<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockGewichte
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockGewichte))
        Me.DGVGewichte = New System.Windows.Forms.DataGridView()
        Me.lblJahr = New System.Windows.Forms.Label()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.txtJahr = New System.Windows.Forms.TextBox()
        Me.txtDatum = New System.Windows.Forms.TextBox()
        Me.txtGewicht = New System.Windows.Forms.TextBox()
        Me.lblGewicht = New System.Windows.Forms.Label()
        Me.BindingSourceGewichte = New System.Windows.Forms.BindingSource(Me.components)
        Me.chkWintergewicht = New System.Windows.Forms.CheckBox()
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
        CType(Me.DGVGewichte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceGewichte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGVGewichte
        '
        Me.DGVGewichte.AllowUserToAddRows = False
        Me.DGVGewichte.AllowUserToDeleteRows = False
        Me.DGVGewichte.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVGewichte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVGewichte.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVGewichte.Location = New System.Drawing.Point(2, 68)
        Me.DGVGewichte.Name = "DGVGewichte"
        Me.DGVGewichte.Size = New System.Drawing.Size(500, 179)
        Me.DGVGewichte.TabIndex = 149
        '
        'lblJahr
        '
        Me.lblJahr.AutoSize = True
        Me.lblJahr.Location = New System.Drawing.Point(3, 285)
        Me.lblJahr.Name = "lblJahr"
        Me.lblJahr.Size = New System.Drawing.Size(31, 13)
        Me.lblJahr.TabIndex = 148
        Me.lblJahr.Text = "Jahr"
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(3, 258)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(45, 13)
        Me.lblDatum.TabIndex = 146
        Me.lblDatum.Text = "Datum"
        '
        'txtJahr
        '
        Me.txtJahr.Enabled = False
        Me.txtJahr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahr.Location = New System.Drawing.Point(271, 285)
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(39, 21)
        Me.txtJahr.TabIndex = 144
        '
        'txtDatum
        '
        Me.txtDatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatum.Location = New System.Drawing.Point(271, 258)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(85, 21)
        Me.txtDatum.TabIndex = 143
        '
        'txtGewicht
        '
        Me.txtGewicht.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGewicht.Location = New System.Drawing.Point(271, 312)
        Me.txtGewicht.Name = "txtGewicht"
        Me.txtGewicht.Size = New System.Drawing.Size(39, 21)
        Me.txtGewicht.TabIndex = 145
        '
        'lblGewicht
        '
        Me.lblGewicht.AutoSize = True
        Me.lblGewicht.Location = New System.Drawing.Point(3, 312)
        Me.lblGewicht.Name = "lblGewicht"
        Me.lblGewicht.Size = New System.Drawing.Size(52, 13)
        Me.lblGewicht.TabIndex = 147
        Me.lblGewicht.Text = "Gewicht"
        '
        'chkWintergewicht
        '
        Me.chkWintergewicht.AutoSize = True
        Me.chkWintergewicht.Location = New System.Drawing.Point(2, 339)
        Me.chkWintergewicht.Name = "chkWintergewicht"
        Me.chkWintergewicht.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkWintergewicht.Size = New System.Drawing.Size(148, 17)
        Me.chkWintergewicht.TabIndex = 152
        Me.chkWintergewicht.Text = "Einwinterungsgewicht"
        Me.chkWintergewicht.UseVisualStyleBackColor = True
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
        Me.TStrip1.Size = New System.Drawing.Size(514, 52)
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
        'frmStockGewichte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 396)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.chkWintergewicht)
        Me.Controls.Add(Me.DGVGewichte)
        Me.Controls.Add(Me.lblJahr)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.txtJahr)
        Me.Controls.Add(Me.txtDatum)
        Me.Controls.Add(Me.txtGewicht)
        Me.Controls.Add(Me.lblGewicht)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(520, 420)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(520, 420)
        Me.Name = "frmStockGewichte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stock-Gewichte"
        CType(Me.DGVGewichte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceGewichte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGVGewichte As System.Windows.Forms.DataGridView
    Friend WithEvents lblJahr As System.Windows.Forms.Label
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents txtJahr As System.Windows.Forms.TextBox
    Friend WithEvents txtDatum As System.Windows.Forms.TextBox
    Friend WithEvents txtGewicht As System.Windows.Forms.TextBox
    Friend WithEvents lblGewicht As System.Windows.Forms.Label
    Friend WithEvents BindingSourceGewichte As BindingSource
    Friend WithEvents chkWintergewicht As CheckBox
    Friend WithEvents TStrip1 As ToolStrip
    Friend WithEvents TSNeu As ToolStripButton
    Friend WithEvents TSSave As ToolStripButton
    Friend WithEvents TSCancel As ToolStripButton
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents TSFirst As ToolStripButton
    Friend WithEvents TSBack As ToolStripButton
    Friend WithEvents TSNext As ToolStripButton
    Friend WithEvents TSLast As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents TSHelp As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents TSExit As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
End Class
