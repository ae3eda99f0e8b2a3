<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZuechterKurz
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZuechterKurz))
        Me.BSZuechter = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblName = New System.Windows.Forms.Label
        Me.txtID = New System.Windows.Forms.TextBox
        Me.txtLandesverbandNr = New System.Windows.Forms.TextBox
        Me.lblLandesverbandNr = New System.Windows.Forms.Label
        Me.lblLandesverband = New System.Windows.Forms.Label
        Me.lblZüchterNr = New System.Windows.Forms.Label
        Me.txtZuechterNr = New System.Windows.Forms.TextBox
        Me.DGVZuechter = New System.Windows.Forms.DataGridView
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblZuechterKurz = New System.Windows.Forms.Label
        Me.txtZuechterKurz = New System.Windows.Forms.TextBox
        Me.chkBuckfast = New System.Windows.Forms.CheckBox
        Me.txtLandesverband = New System.Windows.Forms.ComboBox
        Me.BSVerbaende = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtName = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TSUebernehmen = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.TSFirst = New System.Windows.Forms.ToolStripButton
        Me.TSBack = New System.Windows.Forms.ToolStripButton
        Me.TSNext = New System.Windows.Forms.ToolStripButton
        Me.TSLast = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        CType(Me.BSZuechter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVZuechter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSVerbaende, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(27, 292)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(40, 13)
        Me.lblName.TabIndex = 154
        Me.lblName.Text = "Name"
        '
        'txtID
        '
        Me.txtID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.Location = New System.Drawing.Point(456, 379)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(35, 21)
        Me.txtID.TabIndex = 158
        Me.txtID.Visible = False
        '
        'txtLandesverbandNr
        '
        Me.txtLandesverbandNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLandesverbandNr.Location = New System.Drawing.Point(152, 366)
        Me.txtLandesverbandNr.MaxLength = 3
        Me.txtLandesverbandNr.Name = "txtLandesverbandNr"
        Me.txtLandesverbandNr.Size = New System.Drawing.Size(31, 21)
        Me.txtLandesverbandNr.TabIndex = 4
        '
        'lblLandesverbandNr
        '
        Me.lblLandesverbandNr.AutoSize = True
        Me.lblLandesverbandNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLandesverbandNr.Location = New System.Drawing.Point(27, 374)
        Me.lblLandesverbandNr.Name = "lblLandesverbandNr"
        Me.lblLandesverbandNr.Size = New System.Drawing.Size(20, 13)
        Me.lblLandesverbandNr.TabIndex = 164
        Me.lblLandesverbandNr.Text = "Nr"
        '
        'lblLandesverband
        '
        Me.lblLandesverband.AutoSize = True
        Me.lblLandesverband.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLandesverband.Location = New System.Drawing.Point(27, 347)
        Me.lblLandesverband.Name = "lblLandesverband"
        Me.lblLandesverband.Size = New System.Drawing.Size(20, 13)
        Me.lblLandesverband.TabIndex = 163
        Me.lblLandesverband.Text = "Nr"
        '
        'lblZüchterNr
        '
        Me.lblZüchterNr.AutoSize = True
        Me.lblZüchterNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZüchterNr.Location = New System.Drawing.Point(27, 320)
        Me.lblZüchterNr.Name = "lblZüchterNr"
        Me.lblZüchterNr.Size = New System.Drawing.Size(20, 13)
        Me.lblZüchterNr.TabIndex = 161
        Me.lblZüchterNr.Text = "Nr"
        '
        'txtZuechterNr
        '
        Me.txtZuechterNr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZuechterNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechterNr.Location = New System.Drawing.Point(152, 312)
        Me.txtZuechterNr.MaxLength = 3
        Me.txtZuechterNr.Name = "txtZuechterNr"
        Me.txtZuechterNr.Size = New System.Drawing.Size(31, 21)
        Me.txtZuechterNr.TabIndex = 2
        Me.txtZuechterNr.Text = "123"
        '
        'DGVZuechter
        '
        Me.DGVZuechter.AllowUserToAddRows = False
        Me.DGVZuechter.AllowUserToDeleteRows = False
        Me.DGVZuechter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVZuechter.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVZuechter.Location = New System.Drawing.Point(12, 65)
        Me.DGVZuechter.Name = "DGVZuechter"
        Me.DGVZuechter.Size = New System.Drawing.Size(479, 214)
        Me.DGVZuechter.TabIndex = 166
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'lblZuechterKurz
        '
        Me.lblZuechterKurz.AutoSize = True
        Me.lblZuechterKurz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZuechterKurz.Location = New System.Drawing.Point(299, 318)
        Me.lblZuechterKurz.Name = "lblZuechterKurz"
        Me.lblZuechterKurz.Size = New System.Drawing.Size(20, 13)
        Me.lblZuechterKurz.TabIndex = 167
        Me.lblZuechterKurz.Text = "Nr"
        '
        'txtZuechterKurz
        '
        Me.txtZuechterKurz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZuechterKurz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechterKurz.Location = New System.Drawing.Point(460, 311)
        Me.txtZuechterKurz.MaxLength = 3
        Me.txtZuechterKurz.Name = "txtZuechterKurz"
        Me.txtZuechterKurz.Size = New System.Drawing.Size(31, 21)
        Me.txtZuechterKurz.TabIndex = 168
        '
        'chkBuckfast
        '
        Me.chkBuckfast.AutoSize = True
        Me.chkBuckfast.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBuckfast.Location = New System.Drawing.Point(199, 370)
        Me.chkBuckfast.Name = "chkBuckfast"
        Me.chkBuckfast.Size = New System.Drawing.Size(75, 17)
        Me.chkBuckfast.TabIndex = 5
        Me.chkBuckfast.Text = "Buckfast"
        Me.chkBuckfast.UseVisualStyleBackColor = True
        '
        'txtLandesverband
        '
        Me.txtLandesverband.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLandesverband.FormattingEnabled = True
        Me.txtLandesverband.Location = New System.Drawing.Point(152, 338)
        Me.txtLandesverband.MaxLength = 50
        Me.txtLandesverband.Name = "txtLandesverband"
        Me.txtLandesverband.Size = New System.Drawing.Size(339, 21)
        Me.txtLandesverband.TabIndex = 3
        '
        'txtName
        '
        Me.txtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(152, 285)
        Me.txtName.MaxLength = 30
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(339, 21)
        Me.txtName.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(321, 368)
        Me.TextBox1.MaxLength = 3
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(47, 21)
        Me.TextBox1.TabIndex = 169
        Me.TextBox1.Visible = False
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.Color.NavajoWhite
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator6, Me.TSUebernehmen, Me.ToolStripSeparator5, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(504, 52)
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
        'TSUebernehmen
        '
        Me.TSUebernehmen.Image = CType(resources.GetObject("TSUebernehmen.Image"), System.Drawing.Image)
        Me.TSUebernehmen.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSUebernehmen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSUebernehmen.Name = "TSUebernehmen"
        Me.TSUebernehmen.Size = New System.Drawing.Size(36, 49)
        Me.TSUebernehmen.Text = "Print"
        Me.TSUebernehmen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSUebernehmen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSUebernehmen.ToolTipText = "Hilfe"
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
        'frmZuechterKurz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.ClientSize = New System.Drawing.Size(504, 412)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtLandesverband)
        Me.Controls.Add(Me.chkBuckfast)
        Me.Controls.Add(Me.txtZuechterKurz)
        Me.Controls.Add(Me.lblZuechterKurz)
        Me.Controls.Add(Me.DGVZuechter)
        Me.Controls.Add(Me.txtLandesverbandNr)
        Me.Controls.Add(Me.lblLandesverbandNr)
        Me.Controls.Add(Me.lblLandesverband)
        Me.Controls.Add(Me.lblZüchterNr)
        Me.Controls.Add(Me.txtZuechterNr)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.lblName)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(520, 450)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(520, 450)
        Me.Name = "frmZuechterKurz"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Züchter Kurzeingabe"
        CType(Me.BSZuechter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVZuechter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSVerbaende, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BSZuechter As System.Windows.Forms.BindingSource
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents txtLandesverbandNr As System.Windows.Forms.TextBox
    Friend WithEvents lblLandesverbandNr As System.Windows.Forms.Label
    Friend WithEvents lblLandesverband As System.Windows.Forms.Label
    Friend WithEvents lblZüchterNr As System.Windows.Forms.Label
    Friend WithEvents txtZuechterNr As System.Windows.Forms.TextBox
    Friend WithEvents DGVZuechter As System.Windows.Forms.DataGridView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblZuechterKurz As System.Windows.Forms.Label
    Friend WithEvents txtZuechterKurz As System.Windows.Forms.TextBox
    Friend WithEvents chkBuckfast As System.Windows.Forms.CheckBox
    Friend WithEvents txtLandesverband As System.Windows.Forms.ComboBox
    Friend WithEvents BSVerbaende As System.Windows.Forms.BindingSource
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSUebernehmen As System.Windows.Forms.ToolStripButton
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
End Class
