<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZuchtdatenImportieren
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZuchtdatenImportieren))
        Me.DGV1 = New System.Windows.Forms.DataGridView
        Me.BSZwerg = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtJahr = New System.Windows.Forms.TextBox
        Me.txtLV = New System.Windows.Forms.TextBox
        Me.txtZuechter = New System.Windows.Forms.TextBox
        Me.lblJahr = New System.Windows.Forms.Label
        Me.lblLandesverband = New System.Windows.Forms.Label
        Me.lblZüchter = New System.Windows.Forms.Label
        Me.BSZucht = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.lblDateipfad = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSText = New System.Windows.Forms.ToolStripButton
        Me.TSExcel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.TSStandwechsel = New System.Windows.Forms.ToolStripButton
        Me.TSJahr = New System.Windows.Forms.ToolStripButton
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSZwerg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSZucht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV1.Location = New System.Drawing.Point(12, 160)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.Size = New System.Drawing.Size(1015, 549)
        Me.DGV1.TabIndex = 2
        '
        'txtJahr
        '
        Me.txtJahr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahr.Location = New System.Drawing.Point(124, 82)
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(82, 21)
        Me.txtJahr.TabIndex = 5
        '
        'txtLV
        '
        Me.txtLV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLV.Location = New System.Drawing.Point(348, 82)
        Me.txtLV.Name = "txtLV"
        Me.txtLV.Size = New System.Drawing.Size(82, 21)
        Me.txtLV.TabIndex = 6
        '
        'txtZuechter
        '
        Me.txtZuechter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechter.Location = New System.Drawing.Point(581, 82)
        Me.txtZuechter.Name = "txtZuechter"
        Me.txtZuechter.Size = New System.Drawing.Size(82, 21)
        Me.txtZuechter.TabIndex = 7
        '
        'lblJahr
        '
        Me.lblJahr.AutoSize = True
        Me.lblJahr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJahr.Location = New System.Drawing.Point(12, 90)
        Me.lblJahr.Name = "lblJahr"
        Me.lblJahr.Size = New System.Drawing.Size(35, 13)
        Me.lblJahr.TabIndex = 8
        Me.lblJahr.Text = "Jahr"
        '
        'lblLandesverband
        '
        Me.lblLandesverband.AutoSize = True
        Me.lblLandesverband.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLandesverband.Location = New System.Drawing.Point(212, 90)
        Me.lblLandesverband.Name = "lblLandesverband"
        Me.lblLandesverband.Size = New System.Drawing.Size(107, 13)
        Me.lblLandesverband.TabIndex = 9
        Me.lblLandesverband.Text = "Landesverband"
        '
        'lblZüchter
        '
        Me.lblZüchter.AutoSize = True
        Me.lblZüchter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZüchter.Location = New System.Drawing.Point(436, 90)
        Me.lblZüchter.Name = "lblZüchter"
        Me.lblZüchter.Size = New System.Drawing.Size(82, 13)
        Me.lblZüchter.TabIndex = 10
        Me.lblZüchter.Text = "Züchter-Nr."
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(12, 160)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(127, 121)
        Me.ListBox1.TabIndex = 26
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(12, 107)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(987, 10)
        Me.ProgressBar.Step = 1
        Me.ProgressBar.TabIndex = 153
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(237, 337)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(93, 56)
        Me.ListBox2.TabIndex = 154
        Me.ListBox2.Visible = False
        '
        'lblDateipfad
        '
        Me.lblDateipfad.AutoSize = True
        Me.lblDateipfad.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateipfad.Location = New System.Drawing.Point(12, 120)
        Me.lblDateipfad.Name = "lblDateipfad"
        Me.lblDateipfad.Size = New System.Drawing.Size(11, 13)
        Me.lblDateipfad.TabIndex = 157
        Me.lblDateipfad.Text = "."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 712)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1030, 22)
        Me.StatusStrip1.TabIndex = 178
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSText, Me.TSExcel, Me.TSJahr, Me.TSStandwechsel, Me.ToolStripSeparator6, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1030, 52)
        Me.TStrip1.TabIndex = 222
        Me.TStrip1.Text = "TS"
        '
        'TSText
        '
        Me.TSText.Image = CType(resources.GetObject("TSText.Image"), System.Drawing.Image)
        Me.TSText.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSText.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSText.Name = "TSText"
        Me.TSText.Size = New System.Drawing.Size(44, 49)
        Me.TSText.Text = "Textfie"
        Me.TSText.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSText.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSText.ToolTipText = "Neu"
        '
        'TSExcel
        '
        Me.TSExcel.Image = CType(resources.GetObject("TSExcel.Image"), System.Drawing.Image)
        Me.TSExcel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSExcel.Name = "TSExcel"
        Me.TSExcel.Size = New System.Drawing.Size(36, 49)
        Me.TSExcel.Text = "Excel"
        Me.TSExcel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSExcel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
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
        'TSStandwechsel
        '
        Me.TSStandwechsel.Image = CType(resources.GetObject("TSStandwechsel.Image"), System.Drawing.Image)
        Me.TSStandwechsel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSStandwechsel.Name = "TSStandwechsel"
        Me.TSStandwechsel.Size = New System.Drawing.Size(82, 49)
        Me.TSStandwechsel.Text = "Standwechsel"
        Me.TSStandwechsel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSJahr
        '
        Me.TSJahr.Image = CType(resources.GetObject("TSJahr.Image"), System.Drawing.Image)
        Me.TSJahr.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSJahr.Name = "TSJahr"
        Me.TSJahr.Size = New System.Drawing.Size(36, 49)
        Me.TSJahr.Text = "Jahr"
        Me.TSJahr.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'frmZuchtdatenImportieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1030, 734)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblDateipfad)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.lblZüchter)
        Me.Controls.Add(Me.lblLandesverband)
        Me.Controls.Add(Me.lblJahr)
        Me.Controls.Add(Me.txtZuechter)
        Me.Controls.Add(Me.txtLV)
        Me.Controls.Add(Me.txtJahr)
        Me.Controls.Add(Me.DGV1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmZuchtdatenImportieren"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "."
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSZwerg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSZucht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents BSZwerg As System.Windows.Forms.BindingSource
    Friend WithEvents txtJahr As System.Windows.Forms.TextBox
    Friend WithEvents txtLV As System.Windows.Forms.TextBox
    Friend WithEvents txtZuechter As System.Windows.Forms.TextBox
    Friend WithEvents lblJahr As System.Windows.Forms.Label
    Friend WithEvents lblLandesverband As System.Windows.Forms.Label
    Friend WithEvents lblZüchter As System.Windows.Forms.Label
    Friend WithEvents BSZucht As System.Windows.Forms.BindingSource
    Friend WithEvents BSMyAdress As System.Windows.Forms.BindingSource
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents lblDateipfad As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSText As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSStandwechsel As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSJahr As System.Windows.Forms.ToolStripButton
End Class
