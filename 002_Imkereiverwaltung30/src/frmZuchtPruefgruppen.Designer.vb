<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZuchtPruefgruppen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZuchtPruefgruppen))
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.DGVPruef = New System.Windows.Forms.DataGridView
        Me.BSPruef = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblName = New System.Windows.Forms.Label
        Me.txtPruefName = New System.Windows.Forms.TextBox
        Me.lblBemerkung = New System.Windows.Forms.Label
        Me.txtBemerkung = New System.Windows.Forms.TextBox
        Me.TStrip1.SuspendLayout()
        CType(Me.DGVPruef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSPruef, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.TStrip1.Size = New System.Drawing.Size(334, 52)
        Me.TStrip1.TabIndex = 205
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
        'DGVPruef
        '
        Me.DGVPruef.AllowUserToAddRows = False
        Me.DGVPruef.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVPruef.Location = New System.Drawing.Point(10, 55)
        Me.DGVPruef.Name = "DGVPruef"
        Me.DGVPruef.Size = New System.Drawing.Size(320, 184)
        Me.DGVPruef.TabIndex = 206
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 320)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(334, 22)
        Me.StatusStrip1.TabIndex = 207
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(5, 268)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(45, 14)
        Me.lblName.TabIndex = 265
        Me.lblName.Text = "Name"
        '
        'txtPruefName
        '
        Me.txtPruefName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPruefName.Location = New System.Drawing.Point(142, 258)
        Me.txtPruefName.MaxLength = 5
        Me.txtPruefName.Name = "txtPruefName"
        Me.txtPruefName.Size = New System.Drawing.Size(52, 21)
        Me.txtPruefName.TabIndex = 264
        '
        'lblBemerkung
        '
        Me.lblBemerkung.AutoSize = True
        Me.lblBemerkung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBemerkung.Location = New System.Drawing.Point(5, 292)
        Me.lblBemerkung.Name = "lblBemerkung"
        Me.lblBemerkung.Size = New System.Drawing.Size(82, 14)
        Me.lblBemerkung.TabIndex = 263
        Me.lblBemerkung.Text = "Bemerkung"
        '
        'txtBemerkung
        '
        Me.txtBemerkung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBemerkung.Location = New System.Drawing.Point(142, 288)
        Me.txtBemerkung.MaxLength = 75
        Me.txtBemerkung.Name = "txtBemerkung"
        Me.txtBemerkung.Size = New System.Drawing.Size(183, 21)
        Me.txtBemerkung.TabIndex = 262
        '
        'frmZuchtPruefgruppen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 342)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtPruefName)
        Me.Controls.Add(Me.lblBemerkung)
        Me.Controls.Add(Me.txtBemerkung)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.DGVPruef)
        Me.Controls.Add(Me.TStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(350, 380)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(350, 380)
        Me.Name = "frmZuchtPruefgruppen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zucht-Pruefgruppen"
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        CType(Me.DGVPruef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSPruef, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DGVPruef As System.Windows.Forms.DataGridView
    Friend WithEvents BSPruef As System.Windows.Forms.BindingSource
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtPruefName As System.Windows.Forms.TextBox
    Friend WithEvents lblBemerkung As System.Windows.Forms.Label
    Friend WithEvents txtBemerkung As System.Windows.Forms.TextBox
End Class
