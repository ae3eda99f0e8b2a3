<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStandVerpaechter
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStandVerpaechter))
        Me.txtPachtablaufdatum = New System.Windows.Forms.TextBox()
        Me.lblPachtablaufdatum = New System.Windows.Forms.Label()
        Me.txtPacht = New System.Windows.Forms.TextBox()
        Me.txtWohnort = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblPacht = New System.Windows.Forms.Label()
        Me.lblWohnort = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtPachtpfad = New System.Windows.Forms.TextBox()
        Me.lblPachtvertrag = New System.Windows.Forms.Label()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSAdresseSuchen = New System.Windows.Forms.ToolStripButton()
        Me.TSVertrag = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BSPacht = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblFlur = New System.Windows.Forms.Label()
        Me.txtAdressID = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TStrip1.SuspendLayout()
        CType(Me.BSPacht, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPachtablaufdatum
        '
        Me.txtPachtablaufdatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPachtablaufdatum.Location = New System.Drawing.Point(196, 143)
        Me.txtPachtablaufdatum.Name = "txtPachtablaufdatum"
        Me.txtPachtablaufdatum.Size = New System.Drawing.Size(104, 21)
        Me.txtPachtablaufdatum.TabIndex = 253
        '
        'lblPachtablaufdatum
        '
        Me.lblPachtablaufdatum.AutoSize = True
        Me.lblPachtablaufdatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPachtablaufdatum.Location = New System.Drawing.Point(9, 151)
        Me.lblPachtablaufdatum.Name = "lblPachtablaufdatum"
        Me.lblPachtablaufdatum.Size = New System.Drawing.Size(125, 13)
        Me.lblPachtablaufdatum.TabIndex = 252
        Me.lblPachtablaufdatum.Text = "Pachtablaufdatum"
        '
        'txtPacht
        '
        Me.txtPacht.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPacht.Location = New System.Drawing.Point(196, 116)
        Me.txtPacht.Name = "txtPacht"
        Me.txtPacht.Size = New System.Drawing.Size(104, 21)
        Me.txtPacht.TabIndex = 249
        '
        'txtWohnort
        '
        Me.txtWohnort.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWohnort.Location = New System.Drawing.Point(196, 89)
        Me.txtWohnort.Name = "txtWohnort"
        Me.txtWohnort.Size = New System.Drawing.Size(313, 21)
        Me.txtWohnort.TabIndex = 248
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(196, 62)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(313, 21)
        Me.txtName.TabIndex = 247
        '
        'lblPacht
        '
        Me.lblPacht.AutoSize = True
        Me.lblPacht.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPacht.Location = New System.Drawing.Point(9, 124)
        Me.lblPacht.Name = "lblPacht"
        Me.lblPacht.Size = New System.Drawing.Size(93, 13)
        Me.lblPacht.TabIndex = 246
        Me.lblPacht.Text = "Pacht in Euro"
        '
        'lblWohnort
        '
        Me.lblWohnort.AutoSize = True
        Me.lblWohnort.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWohnort.Location = New System.Drawing.Point(9, 97)
        Me.lblWohnort.Name = "lblWohnort"
        Me.lblWohnort.Size = New System.Drawing.Size(62, 13)
        Me.lblWohnort.TabIndex = 245
        Me.lblWohnort.Text = "Wohnort"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(9, 70)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(119, 13)
        Me.lblName.TabIndex = 244
        Me.lblName.Text = "Vorname + Name"
        '
        'txtPachtpfad
        '
        Me.txtPachtpfad.Enabled = False
        Me.txtPachtpfad.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPachtpfad.Location = New System.Drawing.Point(196, 170)
        Me.txtPachtpfad.Name = "txtPachtpfad"
        Me.txtPachtpfad.Size = New System.Drawing.Size(310, 21)
        Me.txtPachtpfad.TabIndex = 255
        '
        'lblPachtvertrag
        '
        Me.lblPachtvertrag.AutoSize = True
        Me.lblPachtvertrag.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPachtvertrag.Location = New System.Drawing.Point(9, 178)
        Me.lblPachtvertrag.Name = "lblPachtvertrag"
        Me.lblPachtvertrag.Size = New System.Drawing.Size(92, 13)
        Me.lblPachtvertrag.TabIndex = 254
        Me.lblPachtvertrag.Text = "Pachtvertrag"
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSSave, Me.TSCancel, Me.ToolStripSeparator1, Me.TSAdresseSuchen, Me.TSVertrag, Me.ToolStripSeparator6, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(534, 52)
        Me.TStrip1.TabIndex = 256
        Me.TStrip1.Text = "TS"
        '
        'TSSave
        '
        Me.TSSave.Image = CType(resources.GetObject("TSSave.Image"), System.Drawing.Image)
        Me.TSSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSSave.Name = "TSSave"
        Me.TSSave.Size = New System.Drawing.Size(62, 49)
        Me.TSSave.Text = "Speichern"
        Me.TSSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSCancel
        '
        Me.TSCancel.Image = CType(resources.GetObject("TSCancel.Image"), System.Drawing.Image)
        Me.TSCancel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSCancel.Name = "TSCancel"
        Me.TSCancel.Size = New System.Drawing.Size(51, 49)
        Me.TSCancel.Text = "löschen"
        Me.TSCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'TSAdresseSuchen
        '
        Me.TSAdresseSuchen.Image = CType(resources.GetObject("TSAdresseSuchen.Image"), System.Drawing.Image)
        Me.TSAdresseSuchen.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSAdresseSuchen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSAdresseSuchen.Name = "TSAdresseSuchen"
        Me.TSAdresseSuchen.Size = New System.Drawing.Size(51, 49)
        Me.TSAdresseSuchen.Text = "Adresse"
        Me.TSAdresseSuchen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSAdresseSuchen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSVertrag
        '
        Me.TSVertrag.Image = CType(resources.GetObject("TSVertrag.Image"), System.Drawing.Image)
        Me.TSVertrag.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSVertrag.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSVertrag.Name = "TSVertrag"
        Me.TSVertrag.Size = New System.Drawing.Size(49, 49)
        Me.TSVertrag.Text = "Vertrag"
        Me.TSVertrag.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSVertrag.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        Me.TSHelp.Text = "Hilfe"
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
        Me.TSExit.Size = New System.Drawing.Size(37, 49)
        Me.TSExit.Text = "Ende"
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 300)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(534, 22)
        Me.StatusStrip1.TabIndex = 257
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblFlur
        '
        Me.lblFlur.AutoSize = True
        Me.lblFlur.Location = New System.Drawing.Point(8, 175)
        Me.lblFlur.Name = "lblFlur"
        Me.lblFlur.Size = New System.Drawing.Size(109, 13)
        Me.lblFlur.TabIndex = 252
        Me.lblFlur.Text = "Pachtablaufdatum"
        '
        'txtAdressID
        '
        Me.txtAdressID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdressID.Location = New System.Drawing.Point(-100, -100)
        Me.txtAdressID.Name = "txtAdressID"
        Me.txtAdressID.Size = New System.Drawing.Size(172, 21)
        Me.txtAdressID.TabIndex = 258
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 202)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(19, 13)
        Me.LinkLabel1.TabIndex = 259
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "..."
        '
        'frmStandVerpaechter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 322)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.txtAdressID)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.txtPachtpfad)
        Me.Controls.Add(Me.lblPachtvertrag)
        Me.Controls.Add(Me.txtPachtablaufdatum)
        Me.Controls.Add(Me.lblPachtablaufdatum)
        Me.Controls.Add(Me.txtPacht)
        Me.Controls.Add(Me.txtWohnort)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblPacht)
        Me.Controls.Add(Me.lblWohnort)
        Me.Controls.Add(Me.lblName)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(550, 360)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(550, 360)
        Me.Name = "frmStandVerpaechter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stand-Verpaechter"
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        CType(Me.BSPacht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPachtablaufdatum As System.Windows.Forms.TextBox
    Friend WithEvents lblPachtablaufdatum As System.Windows.Forms.Label
    Friend WithEvents txtPacht As System.Windows.Forms.TextBox
    Friend WithEvents txtWohnort As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblPacht As System.Windows.Forms.Label
    Friend WithEvents lblWohnort As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtPachtpfad As System.Windows.Forms.TextBox
    Friend WithEvents lblPachtvertrag As System.Windows.Forms.Label
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSAdresseSuchen As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSVertrag As System.Windows.Forms.ToolStripButton
    Friend WithEvents BSPacht As System.Windows.Forms.BindingSource
    Friend WithEvents lblFlur As System.Windows.Forms.Label
    Friend WithEvents txtAdressID As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
