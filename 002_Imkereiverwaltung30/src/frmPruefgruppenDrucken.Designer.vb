<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPruefgruppenDrucken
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPruefgruppenDrucken))
    Me.DGV = New System.Windows.Forms.DataGridView()
    Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
    Me.TStrip1 = New System.Windows.Forms.ToolStrip()
    Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
    Me.TSPrintExcel = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
    Me.TSPrint = New System.Windows.Forms.ToolStripButton()
    Me.TSTrenner2 = New System.Windows.Forms.ToolStripSeparator()
    Me.TSHelp = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
    Me.TSExit = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
    Me.BSErgebnis = New System.Windows.Forms.BindingSource(Me.components)
    Me.PrintDocument = New System.Drawing.Printing.PrintDocument()
    Me.BSWichtung = New System.Windows.Forms.BindingSource(Me.components)
    Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
    Me.PictureBoxKö = New System.Windows.Forms.PictureBox()
    Me.txtZeichennummer = New System.Windows.Forms.TextBox()
    Me.PicQR = New System.Windows.Forms.PictureBox()
    Me.txtBeutenkennung = New System.Windows.Forms.TextBox()
    Me.BSBeurteilung = New System.Windows.Forms.BindingSource(Me.components)
    Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
    Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument()
    Me.PicNein = New System.Windows.Forms.PictureBox()
    Me.PicJa = New System.Windows.Forms.PictureBox()
    Me.BSVolkdaten = New System.Windows.Forms.BindingSource(Me.components)
    CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TStrip1.SuspendLayout()
    CType(Me.BSErgebnis, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BSWichtung, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBoxKö, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PicQR, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BSBeurteilung, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PicNein, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PicJa, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BSVolkdaten, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'DGV
    '
    Me.DGV.AllowUserToAddRows = False
    Me.DGV.AllowUserToDeleteRows = False
    Me.DGV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DGV.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
    Me.DGV.Location = New System.Drawing.Point(5, 55)
    Me.DGV.Name = "DGV"
    Me.DGV.Size = New System.Drawing.Size(970, 672)
    Me.DGV.TabIndex = 0
    '
    'StatusStrip1
    '
    Me.StatusStrip1.Location = New System.Drawing.Point(0, 340)
    Me.StatusStrip1.Name = "StatusStrip1"
    Me.StatusStrip1.Size = New System.Drawing.Size(984, 22)
    Me.StatusStrip1.TabIndex = 1
    Me.StatusStrip1.Text = "StatusStrip1"
    '
    'TStrip1
    '
    Me.TStrip1.AllowItemReorder = True
    Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
    Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
    Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator6, Me.TSPrintExcel, Me.ToolStripSeparator1, Me.TSPrint, Me.TSTrenner2, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
    Me.TStrip1.Location = New System.Drawing.Point(0, 0)
    Me.TStrip1.Name = "TStrip1"
    Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
    Me.TStrip1.Size = New System.Drawing.Size(984, 52)
    Me.TStrip1.TabIndex = 251
    Me.TStrip1.Text = "TS"
    '
    'ToolStripSeparator6
    '
    Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
    Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
    '
    'TSPrintExcel
    '
    Me.TSPrintExcel.Image = CType(resources.GetObject("TSPrintExcel.Image"), System.Drawing.Image)
    Me.TSPrintExcel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.TSPrintExcel.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSPrintExcel.Name = "TSPrintExcel"
    Me.TSPrintExcel.Size = New System.Drawing.Size(36, 49)
    Me.TSPrintExcel.Text = "Excel"
    Me.TSPrintExcel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.TSPrintExcel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.TSPrintExcel.ToolTipText = "Hilfe"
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
    'TSTrenner2
    '
    Me.TSTrenner2.Name = "TSTrenner2"
    Me.TSTrenner2.Size = New System.Drawing.Size(6, 52)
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
    'BSErgebnis
    '
    '
    'PrintDocument
    '
    '
    'BSWichtung
    '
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
    'PictureBoxKö
    '
    Me.PictureBoxKö.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.PictureBoxKö.Cursor = System.Windows.Forms.Cursors.Hand
    Me.PictureBoxKö.Location = New System.Drawing.Point(65, 123)
    Me.PictureBoxKö.Name = "PictureBoxKö"
    Me.PictureBoxKö.Size = New System.Drawing.Size(60, 80)
    Me.PictureBoxKö.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.PictureBoxKö.TabIndex = 252
    Me.PictureBoxKö.TabStop = False
    '
    'txtZeichennummer
    '
    Me.txtZeichennummer.Location = New System.Drawing.Point(300, 133)
    Me.txtZeichennummer.Name = "txtZeichennummer"
    Me.txtZeichennummer.Size = New System.Drawing.Size(39, 21)
    Me.txtZeichennummer.TabIndex = 253
    '
    'PicQR
    '
    Me.PicQR.Cursor = System.Windows.Forms.Cursors.Hand
    Me.PicQR.Location = New System.Drawing.Point(131, 123)
    Me.PicQR.Name = "PicQR"
    Me.PicQR.Size = New System.Drawing.Size(69, 80)
    Me.PicQR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.PicQR.TabIndex = 254
    Me.PicQR.TabStop = False
    '
    'txtBeutenkennung
    '
    Me.txtBeutenkennung.BackColor = System.Drawing.Color.SandyBrown
    Me.txtBeutenkennung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtBeutenkennung.Location = New System.Drawing.Point(220, 182)
    Me.txtBeutenkennung.Name = "txtBeutenkennung"
    Me.txtBeutenkennung.Size = New System.Drawing.Size(131, 21)
    Me.txtBeutenkennung.TabIndex = 255
    '
    'BSBeurteilung
    '
    '
    'PrintDocument1
    '
    '
    'PrintDocument3
    '
    '
    'PicNein
    '
    Me.PicNein.Image = CType(resources.GetObject("PicNein.Image"), System.Drawing.Image)
    Me.PicNein.Location = New System.Drawing.Point(410, 184)
    Me.PicNein.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.PicNein.Name = "PicNein"
    Me.PicNein.Size = New System.Drawing.Size(16, 16)
    Me.PicNein.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PicNein.TabIndex = 257
    Me.PicNein.TabStop = False
    Me.PicNein.Visible = False
    '
    'PicJa
    '
    Me.PicJa.Image = CType(resources.GetObject("PicJa.Image"), System.Drawing.Image)
    Me.PicJa.Location = New System.Drawing.Point(434, 187)
    Me.PicJa.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.PicJa.Name = "PicJa"
    Me.PicJa.Size = New System.Drawing.Size(16, 16)
    Me.PicJa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PicJa.TabIndex = 256
    Me.PicJa.TabStop = False
    Me.PicJa.Visible = False
    '
    'frmPruefgruppenDrucken
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(984, 362)
    Me.Controls.Add(Me.TStrip1)
    Me.Controls.Add(Me.StatusStrip1)
    Me.Controls.Add(Me.DGV)
    Me.Controls.Add(Me.PicNein)
    Me.Controls.Add(Me.PicJa)
    Me.Controls.Add(Me.txtBeutenkennung)
    Me.Controls.Add(Me.PicQR)
    Me.Controls.Add(Me.txtZeichennummer)
    Me.Controls.Add(Me.PictureBoxKö)
    Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KeyPreview = True
    Me.MinimumSize = New System.Drawing.Size(1000, 400)
    Me.Name = "frmPruefgruppenDrucken"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Pruefgruppen-Drucken"
    CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TStrip1.ResumeLayout(False)
    Me.TStrip1.PerformLayout()
    CType(Me.BSErgebnis, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BSWichtung, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBoxKö, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PicQR, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BSBeurteilung, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PicNein, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PicJa, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BSVolkdaten, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents DGV As System.Windows.Forms.DataGridView
  Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
  Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
  Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSPrintExcel As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents BSErgebnis As System.Windows.Forms.BindingSource
  Friend WithEvents PrintDocument As System.Drawing.Printing.PrintDocument
  Friend WithEvents BSWichtung As System.Windows.Forms.BindingSource
  Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
  Friend WithEvents PictureBoxKö As System.Windows.Forms.PictureBox
  Friend WithEvents txtZeichennummer As System.Windows.Forms.TextBox
  Friend WithEvents PicQR As System.Windows.Forms.PictureBox
  Friend WithEvents txtBeutenkennung As System.Windows.Forms.TextBox
  Friend WithEvents BSBeurteilung As System.Windows.Forms.BindingSource
  Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
  Friend WithEvents PrintDocument3 As System.Drawing.Printing.PrintDocument
  Friend WithEvents PicNein As System.Windows.Forms.PictureBox
  Friend WithEvents PicJa As System.Windows.Forms.PictureBox
  Friend WithEvents BSVolkdaten As System.Windows.Forms.BindingSource
  Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
  Friend WithEvents TSTrenner2 As System.Windows.Forms.ToolStripSeparator
End Class
