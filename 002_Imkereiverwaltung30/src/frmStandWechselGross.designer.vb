<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStandWechselGross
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStandWechselGross))
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.txtBox3 = New System.Windows.Forms.TextBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.txtBox4 = New System.Windows.Forms.TextBox
        Me.BSStand = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSVölker = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStand1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStand2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStand3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStandEinzeldaten = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStandwerte = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStand0 = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblBox3 = New System.Windows.Forms.Label
        Me.lblBox2 = New System.Windows.Forms.Label
        Me.Box1 = New System.Windows.Forms.GroupBox
        Me.lblBox1 = New System.Windows.Forms.Label
        Me.lblSTRG = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.txtBox1 = New System.Windows.Forms.TextBox
        Me.Box2 = New System.Windows.Forms.GroupBox
        Me.txtBox2 = New System.Windows.Forms.TextBox
        Me.Box3 = New System.Windows.Forms.GroupBox
        Me.Box4 = New System.Windows.Forms.GroupBox
        Me.lblBox4 = New System.Windows.Forms.Label
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSWechsel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        CType(Me.BSStand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSVölker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStand1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStand2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStand3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStandEinzeldaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStandwerte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStand0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Box1.SuspendLayout()
        Me.Box2.SuspendLayout()
        Me.Box3.SuspendLayout()
        Me.Box4.SuspendLayout()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.White
        Me.ComboBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(91, 0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(219, 24)
        Me.ComboBox1.TabIndex = 247
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.White
        Me.ComboBox2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(75, 0)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(219, 24)
        Me.ComboBox2.TabIndex = 248
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.White
        Me.ComboBox3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(75, 0)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(219, 24)
        Me.ComboBox3.TabIndex = 248
        '
        'txtBox3
        '
        Me.txtBox3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBox3.Location = New System.Drawing.Point(-250, 254)
        Me.txtBox3.MaxLength = 35
        Me.txtBox3.Name = "txtBox3"
        Me.txtBox3.Size = New System.Drawing.Size(194, 22)
        Me.txtBox3.TabIndex = 252
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.White
        Me.ComboBox4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(86, 0)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(219, 24)
        Me.ComboBox4.TabIndex = 249
        '
        'txtBox4
        '
        Me.txtBox4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBox4.Location = New System.Drawing.Point(-250, 226)
        Me.txtBox4.MaxLength = 35
        Me.txtBox4.Name = "txtBox4"
        Me.txtBox4.Size = New System.Drawing.Size(194, 22)
        Me.txtBox4.TabIndex = 253
        '
        'BSStand
        '
        '
        'BSVölker
        '
        '
        'BSStand1
        '
        '
        'BSStand2
        '
        '
        'BSStand3
        '
        '
        'BSStandEinzeldaten
        '
        '
        'BSStandwerte
        '
        '
        'BSStand0
        '
        '
        'lblBox3
        '
        Me.lblBox3.AutoSize = True
        Me.lblBox3.BackColor = System.Drawing.Color.ForestGreen
        Me.lblBox3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBox3.Location = New System.Drawing.Point(6, 3)
        Me.lblBox3.Name = "lblBox3"
        Me.lblBox3.Size = New System.Drawing.Size(56, 16)
        Me.lblBox3.TabIndex = 255
        Me.lblBox3.Text = "Label1"
        '
        'lblBox2
        '
        Me.lblBox2.AutoSize = True
        Me.lblBox2.BackColor = System.Drawing.Color.DodgerBlue
        Me.lblBox2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBox2.Location = New System.Drawing.Point(6, 1)
        Me.lblBox2.Name = "lblBox2"
        Me.lblBox2.Size = New System.Drawing.Size(56, 16)
        Me.lblBox2.TabIndex = 256
        Me.lblBox2.Text = "Label2"
        '
        'Box1
        '
        Me.Box1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Box1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box1.BackgroundImage = CType(resources.GetObject("Box1.BackgroundImage"), System.Drawing.Image)
        Me.Box1.Controls.Add(Me.lblBox1)
        Me.Box1.Controls.Add(Me.lblSTRG)
        Me.Box1.Controls.Add(Me.ComboBox1)
        Me.Box1.Controls.Add(Me.TextBox5)
        Me.Box1.Location = New System.Drawing.Point(10, 65)
        Me.Box1.Name = "Box1"
        Me.Box1.Size = New System.Drawing.Size(990, 299)
        Me.Box1.TabIndex = 257
        Me.Box1.TabStop = False
        '
        'lblBox1
        '
        Me.lblBox1.AutoSize = True
        Me.lblBox1.BackColor = System.Drawing.Color.Lime
        Me.lblBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBox1.Location = New System.Drawing.Point(6, 3)
        Me.lblBox1.Name = "lblBox1"
        Me.lblBox1.Size = New System.Drawing.Size(50, 16)
        Me.lblBox1.TabIndex = 254
        Me.lblBox1.Text = "Name"
        '
        'lblSTRG
        '
        Me.lblSTRG.AutoSize = True
        Me.lblSTRG.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTRG.Location = New System.Drawing.Point(365, 3)
        Me.lblSTRG.Name = "lblSTRG"
        Me.lblSTRG.Size = New System.Drawing.Size(499, 13)
        Me.lblSTRG.TabIndex = 253
        Me.lblSTRG.Text = "Drücke  >STRG< und  ziehe mit der Maus  ein Volk auf einen anderen Stand "
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(-365, 564)
        Me.TextBox5.MaxLength = 35
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(137, 22)
        Me.TextBox5.TabIndex = 251
        Me.TextBox5.Visible = False
        '
        'txtBox1
        '
        Me.txtBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBox1.Location = New System.Drawing.Point(-250, 310)
        Me.txtBox1.MaxLength = 35
        Me.txtBox1.Name = "txtBox1"
        Me.txtBox1.Size = New System.Drawing.Size(191, 22)
        Me.txtBox1.TabIndex = 252
        '
        'Box2
        '
        Me.Box2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Box2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box2.BackgroundImage = CType(resources.GetObject("Box2.BackgroundImage"), System.Drawing.Image)
        Me.Box2.Controls.Add(Me.txtBox1)
        Me.Box2.Controls.Add(Me.ComboBox2)
        Me.Box2.Controls.Add(Me.lblBox2)
        Me.Box2.Controls.Add(Me.txtBox3)
        Me.Box2.Controls.Add(Me.txtBox4)
        Me.Box2.Controls.Add(Me.txtBox2)
        Me.Box2.Location = New System.Drawing.Point(10, 374)
        Me.Box2.Name = "Box2"
        Me.Box2.Size = New System.Drawing.Size(300, 335)
        Me.Box2.TabIndex = 258
        Me.Box2.TabStop = False
        '
        'txtBox2
        '
        Me.txtBox2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBox2.Location = New System.Drawing.Point(-250, 282)
        Me.txtBox2.MaxLength = 35
        Me.txtBox2.Name = "txtBox2"
        Me.txtBox2.Size = New System.Drawing.Size(194, 22)
        Me.txtBox2.TabIndex = 251
        '
        'Box3
        '
        Me.Box3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Box3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Box3.BackgroundImage = CType(resources.GetObject("Box3.BackgroundImage"), System.Drawing.Image)
        Me.Box3.Controls.Add(Me.ComboBox3)
        Me.Box3.Controls.Add(Me.lblBox3)
        Me.Box3.Location = New System.Drawing.Point(315, 375)
        Me.Box3.Name = "Box3"
        Me.Box3.Size = New System.Drawing.Size(300, 335)
        Me.Box3.TabIndex = 259
        Me.Box3.TabStop = False
        '
        'Box4
        '
        Me.Box4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Box4.BackColor = System.Drawing.Color.Red
        Me.Box4.BackgroundImage = CType(resources.GetObject("Box4.BackgroundImage"), System.Drawing.Image)
        Me.Box4.Controls.Add(Me.lblBox4)
        Me.Box4.Controls.Add(Me.ComboBox4)
        Me.Box4.Location = New System.Drawing.Point(620, 374)
        Me.Box4.Name = "Box4"
        Me.Box4.Size = New System.Drawing.Size(380, 335)
        Me.Box4.TabIndex = 260
        Me.Box4.TabStop = False
        '
        'lblBox4
        '
        Me.lblBox4.AutoSize = True
        Me.lblBox4.BackColor = System.Drawing.Color.Gold
        Me.lblBox4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBox4.Location = New System.Drawing.Point(6, 3)
        Me.lblBox4.Name = "lblBox4"
        Me.lblBox4.Size = New System.Drawing.Size(56, 16)
        Me.lblBox4.TabIndex = 256
        Me.lblBox4.Text = "Label1"
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSSave, Me.TSWechsel, Me.ToolStripSeparator5, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.TStrip1.TabIndex = 261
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
        'TSWechsel
        '
        Me.TSWechsel.Image = CType(resources.GetObject("TSWechsel.Image"), System.Drawing.Image)
        Me.TSWechsel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSWechsel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSWechsel.Name = "TSWechsel"
        Me.TSWechsel.Size = New System.Drawing.Size(82, 49)
        Me.TSWechsel.Text = "Standwechsel"
        Me.TSWechsel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSWechsel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'frmStandWechselGross
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.Box1)
        Me.Controls.Add(Me.Box4)
        Me.Controls.Add(Me.Box3)
        Me.Controls.Add(Me.Box2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmStandWechselGross"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Standwechsel für viele Völker"
        CType(Me.BSStand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSVölker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStand1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStand2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStand3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStandEinzeldaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStandwerte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStand0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Box1.ResumeLayout(False)
        Me.Box1.PerformLayout()
        Me.Box2.ResumeLayout(False)
        Me.Box2.PerformLayout()
        Me.Box3.ResumeLayout(False)
        Me.Box3.PerformLayout()
        Me.Box4.ResumeLayout(False)
        Me.Box4.PerformLayout()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BSStand As System.Windows.Forms.BindingSource
    Friend WithEvents BSVölker As System.Windows.Forms.BindingSource
    Friend WithEvents BSStand1 As System.Windows.Forms.BindingSource
    Friend WithEvents BSStand2 As System.Windows.Forms.BindingSource
    Friend WithEvents BSStand3 As System.Windows.Forms.BindingSource
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtBox4 As System.Windows.Forms.TextBox
    Friend WithEvents txtBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents BSStandEinzeldaten As System.Windows.Forms.BindingSource
    Friend WithEvents BSStandwerte As System.Windows.Forms.BindingSource
    Friend WithEvents BSStand0 As System.Windows.Forms.BindingSource
    Friend WithEvents lblBox3 As System.Windows.Forms.Label
    Friend WithEvents lblBox2 As System.Windows.Forms.Label
    Friend WithEvents Box1 As System.Windows.Forms.GroupBox
    Friend WithEvents Box2 As System.Windows.Forms.GroupBox
    Friend WithEvents Box3 As System.Windows.Forms.GroupBox
    Friend WithEvents Box4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents txtBox1 As System.Windows.Forms.TextBox
    Friend WithEvents txtBox2 As System.Windows.Forms.TextBox
    Friend WithEvents lblSTRG As System.Windows.Forms.Label
    Friend WithEvents lblBox1 As System.Windows.Forms.Label
    Friend WithEvents lblBox4 As System.Windows.Forms.Label
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSWechsel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
End Class
