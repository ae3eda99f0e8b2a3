<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmArtikelvorgaben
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmArtikelvorgaben))
        Me.txtArtikelFertigprodukt = New System.Windows.Forms.ComboBox()
        Me.lblArtikel2 = New System.Windows.Forms.Label()
        Me.txtArtikelBehaelter = New System.Windows.Forms.ComboBox()
        Me.txtSorte = New System.Windows.Forms.ComboBox()
        Me.lblArtikel = New System.Windows.Forms.Label()
        Me.lblSorte = New System.Windows.Forms.Label()
        Me.BSArtikel_Fertigprodukt = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSBehaelter = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSSorte = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSVorgabe = New System.Windows.Forms.BindingSource(Me.components)
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.txtArtNrFertigprodukt = New System.Windows.Forms.TextBox()
        Me.txtArtNrSorte = New System.Windows.Forms.TextBox()
        Me.txtArtNrBehälter = New System.Windows.Forms.TextBox()
        Me.DGVVorgaben = New System.Windows.Forms.DataGridView()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        CType(Me.BSArtikel_Fertigprodukt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSBehaelter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSSorte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSVorgabe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        CType(Me.DGVVorgaben, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtArtikelFertigprodukt
        '
        Me.txtArtikelFertigprodukt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelFertigprodukt.FormattingEnabled = True
        Me.txtArtikelFertigprodukt.Location = New System.Drawing.Point(506, 391)
        Me.txtArtikelFertigprodukt.MaxLength = 40
        Me.txtArtikelFertigprodukt.Name = "txtArtikelFertigprodukt"
        Me.txtArtikelFertigprodukt.Size = New System.Drawing.Size(392, 21)
        Me.txtArtikelFertigprodukt.TabIndex = 236
        '
        'lblArtikel2
        '
        Me.lblArtikel2.AutoSize = True
        Me.lblArtikel2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArtikel2.Location = New System.Drawing.Point(10, 398)
        Me.lblArtikel2.Name = "lblArtikel2"
        Me.lblArtikel2.Size = New System.Drawing.Size(97, 14)
        Me.lblArtikel2.TabIndex = 235
        Me.lblArtikel2.Text = "Fertigprodukt"
        '
        'txtArtikelBehaelter
        '
        Me.txtArtikelBehaelter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtikelBehaelter.FormattingEnabled = True
        Me.txtArtikelBehaelter.Location = New System.Drawing.Point(506, 447)
        Me.txtArtikelBehaelter.MaxLength = 40
        Me.txtArtikelBehaelter.Name = "txtArtikelBehaelter"
        Me.txtArtikelBehaelter.Size = New System.Drawing.Size(392, 21)
        Me.txtArtikelBehaelter.TabIndex = 234
        '
        'txtSorte
        '
        Me.txtSorte.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSorte.FormattingEnabled = True
        Me.txtSorte.Location = New System.Drawing.Point(506, 419)
        Me.txtSorte.MaxLength = 40
        Me.txtSorte.Name = "txtSorte"
        Me.txtSorte.Size = New System.Drawing.Size(392, 21)
        Me.txtSorte.TabIndex = 233
        '
        'lblArtikel
        '
        Me.lblArtikel.AutoSize = True
        Me.lblArtikel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArtikel.Location = New System.Drawing.Point(10, 454)
        Me.lblArtikel.Name = "lblArtikel"
        Me.lblArtikel.Size = New System.Drawing.Size(63, 14)
        Me.lblArtikel.TabIndex = 232
        Me.lblArtikel.Text = "Behälter"
        '
        'lblSorte
        '
        Me.lblSorte.AutoSize = True
        Me.lblSorte.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSorte.Location = New System.Drawing.Point(10, 426)
        Me.lblSorte.Name = "lblSorte"
        Me.lblSorte.Size = New System.Drawing.Size(135, 14)
        Me.lblSorte.TabIndex = 231
        Me.lblSorte.Text = "Sorte der Befüllung"
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSSave, Me.ToolStripSeparator5, Me.TSCancel, Me.ToolStripSeparator1, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(910, 52)
        Me.TStrip1.TabIndex = 239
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 503)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(910, 22)
        Me.StatusStrip1.TabIndex = 240
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'txtArtNrFertigprodukt
        '
        Me.txtArtNrFertigprodukt.Enabled = False
        Me.txtArtNrFertigprodukt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtNrFertigprodukt.Location = New System.Drawing.Point(267, 390)
        Me.txtArtNrFertigprodukt.Name = "txtArtNrFertigprodukt"
        Me.txtArtNrFertigprodukt.Size = New System.Drawing.Size(224, 22)
        Me.txtArtNrFertigprodukt.TabIndex = 241
        '
        'txtArtNrSorte
        '
        Me.txtArtNrSorte.Enabled = False
        Me.txtArtNrSorte.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtNrSorte.Location = New System.Drawing.Point(267, 418)
        Me.txtArtNrSorte.Name = "txtArtNrSorte"
        Me.txtArtNrSorte.Size = New System.Drawing.Size(224, 22)
        Me.txtArtNrSorte.TabIndex = 242
        '
        'txtArtNrBehälter
        '
        Me.txtArtNrBehälter.Enabled = False
        Me.txtArtNrBehälter.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArtNrBehälter.Location = New System.Drawing.Point(267, 446)
        Me.txtArtNrBehälter.Name = "txtArtNrBehälter"
        Me.txtArtNrBehälter.Size = New System.Drawing.Size(224, 22)
        Me.txtArtNrBehälter.TabIndex = 243
        '
        'DGVVorgaben
        '
        Me.DGVVorgaben.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVVorgaben.Location = New System.Drawing.Point(12, 55)
        Me.DGVVorgaben.Name = "DGVVorgaben"
        Me.DGVVorgaben.Size = New System.Drawing.Size(885, 304)
        Me.DGVVorgaben.TabIndex = 244
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'frmArtikelvorgaben
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(910, 525)
        Me.Controls.Add(Me.DGVVorgaben)
        Me.Controls.Add(Me.txtArtNrBehälter)
        Me.Controls.Add(Me.txtArtNrSorte)
        Me.Controls.Add(Me.txtArtNrFertigprodukt)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.txtArtikelFertigprodukt)
        Me.Controls.Add(Me.lblArtikel2)
        Me.Controls.Add(Me.txtArtikelBehaelter)
        Me.Controls.Add(Me.txtSorte)
        Me.Controls.Add(Me.lblArtikel)
        Me.Controls.Add(Me.lblSorte)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmArtikelvorgaben"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fertigartikel bearbeiten"
        CType(Me.BSArtikel_Fertigprodukt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSBehaelter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSSorte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSVorgabe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        CType(Me.DGVVorgaben, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtArtikelFertigprodukt As System.Windows.Forms.ComboBox
    Friend WithEvents lblArtikel2 As System.Windows.Forms.Label
    Friend WithEvents txtArtikelBehaelter As System.Windows.Forms.ComboBox
    Friend WithEvents txtSorte As System.Windows.Forms.ComboBox
    Friend WithEvents lblArtikel As System.Windows.Forms.Label
    Friend WithEvents lblSorte As System.Windows.Forms.Label
    Friend WithEvents BSArtikel_Fertigprodukt As System.Windows.Forms.BindingSource
    Friend WithEvents BSBehaelter As System.Windows.Forms.BindingSource
    Friend WithEvents BSSorte As System.Windows.Forms.BindingSource
    Friend WithEvents BSVorgabe As System.Windows.Forms.BindingSource
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents txtArtNrFertigprodukt As System.Windows.Forms.TextBox
    Friend WithEvents txtArtNrSorte As System.Windows.Forms.TextBox
    Friend WithEvents txtArtNrBehälter As System.Windows.Forms.TextBox
    Friend WithEvents DGVVorgaben As System.Windows.Forms.DataGridView
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
End Class
