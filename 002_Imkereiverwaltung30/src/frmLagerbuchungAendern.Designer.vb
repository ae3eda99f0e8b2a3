<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLagerbuchungAendern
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLagerbuchungAendern))
        Me.DGVLager = New System.Windows.Forms.DataGridView
        Me.txtArtikelFertigprodukt = New System.Windows.Forms.ComboBox
        Me.lblArtikel2 = New System.Windows.Forms.Label
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.TSAlle = New System.Windows.Forms.ToolStripButton
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.BSArtikel_Fertigprodukt = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtArtNrFertigprodukt = New System.Windows.Forms.TextBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.BSAlle = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DGVLager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        CType(Me.BSArtikel_Fertigprodukt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAlle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGVLager
        '
        Me.DGVLager.AllowUserToAddRows = False
        Me.DGVLager.AllowUserToDeleteRows = False
        Me.DGVLager.AllowUserToOrderColumns = True
        Me.DGVLager.AllowUserToResizeRows = False
        Me.DGVLager.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DGVLager.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLager.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVLager.Location = New System.Drawing.Point(12, 61)
        Me.DGVLager.Name = "DGVLager"
        Me.DGVLager.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGVLager.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVLager.Size = New System.Drawing.Size(900, 50)
        Me.DGVLager.TabIndex = 226
        '
        'txtArtikelFertigprodukt
        '
        Me.txtArtikelFertigprodukt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtArtikelFertigprodukt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelFertigprodukt.FormattingEnabled = True
        Me.txtArtikelFertigprodukt.Location = New System.Drawing.Point(520, 133)
        Me.txtArtikelFertigprodukt.MaxLength = 40
        Me.txtArtikelFertigprodukt.Name = "txtArtikelFertigprodukt"
        Me.txtArtikelFertigprodukt.Size = New System.Drawing.Size(392, 21)
        Me.txtArtikelFertigprodukt.TabIndex = 249
        '
        'lblArtikel2
        '
        Me.lblArtikel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblArtikel2.AutoSize = True
        Me.lblArtikel2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArtikel2.Location = New System.Drawing.Point(14, 140)
        Me.lblArtikel2.Name = "lblArtikel2"
        Me.lblArtikel2.Size = New System.Drawing.Size(97, 14)
        Me.lblArtikel2.TabIndex = 248
        Me.lblArtikel2.Text = "Fertigprodukt"
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSSave, Me.ToolStripSeparator5, Me.TSCancel, Me.TSAlle, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(924, 52)
        Me.TStrip1.TabIndex = 250
        Me.TStrip1.Text = "TS"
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
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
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
        Me.TSCancel.Visible = False
        '
        'TSAlle
        '
        Me.TSAlle.Image = CType(resources.GetObject("TSAlle.Image"), System.Drawing.Image)
        Me.TSAlle.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSAlle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSAlle.Name = "TSAlle"
        Me.TSAlle.Size = New System.Drawing.Size(45, 49)
        Me.TSAlle.Text = "Cancel"
        Me.TSAlle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSAlle.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSAlle.Visible = False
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
        'txtArtNrFertigprodukt
        '
        Me.txtArtNrFertigprodukt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtArtNrFertigprodukt.Enabled = False
        Me.txtArtNrFertigprodukt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtNrFertigprodukt.Location = New System.Drawing.Point(173, 132)
        Me.txtArtNrFertigprodukt.Name = "txtArtNrFertigprodukt"
        Me.txtArtNrFertigprodukt.Size = New System.Drawing.Size(224, 22)
        Me.txtArtNrFertigprodukt.TabIndex = 251
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 190)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(924, 22)
        Me.StatusStrip1.TabIndex = 252
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'frmLagerbuchungAendern
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(924, 212)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txtArtNrFertigprodukt)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.txtArtikelFertigprodukt)
        Me.Controls.Add(Me.lblArtikel2)
        Me.Controls.Add(Me.DGVLager)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frmLagerbuchungAendern"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lager"
        CType(Me.DGVLager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        CType(Me.BSArtikel_Fertigprodukt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSAlle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGVLager As System.Windows.Forms.DataGridView
    Friend WithEvents txtArtikelFertigprodukt As System.Windows.Forms.ComboBox
    Friend WithEvents lblArtikel2 As System.Windows.Forms.Label
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BSArtikel_Fertigprodukt As System.Windows.Forms.BindingSource
    Friend WithEvents txtArtNrFertigprodukt As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents BSAlle As System.Windows.Forms.BindingSource
    Friend WithEvents TSAlle As System.Windows.Forms.ToolStripButton

End Class
