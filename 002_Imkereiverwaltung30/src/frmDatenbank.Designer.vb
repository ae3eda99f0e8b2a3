<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatenbank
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatenbank))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTextBox1 = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SFD1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnDatenbanklöschen = New System.Windows.Forms.Button()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.TSPfad = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSSichern = New System.Windows.Forms.ToolStripButton()
        Me.TSZurueck = New System.Windows.Forms.ToolStripButton()
        Me.TSUpdate = New System.Windows.Forms.ToolStripButton()
        Me.TSCloud = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 265)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 18, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(984, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 93)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Label1"
        '
        'txtTextBox1
        '
        Me.txtTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTextBox1.Location = New System.Drawing.Point(10, 112)
        Me.txtTextBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtTextBox1.Name = "txtTextBox1"
        Me.txtTextBox1.Size = New System.Drawing.Size(964, 23)
        Me.txtTextBox1.TabIndex = 4
        '
        'SFD1
        '
        Me.SFD1.FileName = "OpenFileDialog1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 138)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 16)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "..........."
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(10, 208)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(964, 23)
        Me.TextBox1.TabIndex = 27
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 176)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Label3"
        '
        'pBar1
        '
        Me.pBar1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.pBar1.Location = New System.Drawing.Point(10, 68)
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Size = New System.Drawing.Size(964, 19)
        Me.pBar1.TabIndex = 29
        Me.pBar1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 309)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Label4"
        '
        'btnDatenbanklöschen
        '
        Me.btnDatenbanklöschen.BackColor = System.Drawing.Color.Red
        Me.btnDatenbanklöschen.Location = New System.Drawing.Point(10, 236)
        Me.btnDatenbanklöschen.Name = "btnDatenbanklöschen"
        Me.btnDatenbanklöschen.Size = New System.Drawing.Size(962, 26)
        Me.btnDatenbanklöschen.TabIndex = 31
        Me.btnDatenbanklöschen.Text = "Datenbank löschen >>Auslieferzustand herstellen<<"
        Me.btnDatenbanklöschen.UseVisualStyleBackColor = False
        Me.btnDatenbanklöschen.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = True
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSPfad, Me.TSSave, Me.ToolStripSeparator1, Me.TSSichern, Me.TSZurueck, Me.ToolStripSeparator8, Me.TSUpdate, Me.ToolStripSeparator2, Me.TSCloud, Me.ToolStripSeparator4, Me.TSHelp, Me.ToolStripSeparator7, Me.TSExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(984, 52)
        Me.ToolStrip1.TabIndex = 243
        Me.ToolStrip1.Text = "TS"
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
        'TSPfad
        '
        Me.TSPfad.Image = CType(resources.GetObject("TSPfad.Image"), System.Drawing.Image)
        Me.TSPfad.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSPfad.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSPfad.Name = "TSPfad"
        Me.TSPfad.Size = New System.Drawing.Size(92, 49)
        Me.TSPfad.Text = "Sicherungspfad"
        Me.TSPfad.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSPfad.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'TSSichern
        '
        Me.TSSichern.Image = CType(resources.GetObject("TSSichern.Image"), System.Drawing.Image)
        Me.TSSichern.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSSichern.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSSichern.Name = "TSSichern"
        Me.TSSichern.Size = New System.Drawing.Size(108, 49)
        Me.TSSichern.Text = "Datenbank sichern"
        Me.TSSichern.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSSichern.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSZurueck
        '
        Me.TSZurueck.Image = CType(resources.GetObject("TSZurueck.Image"), System.Drawing.Image)
        Me.TSZurueck.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSZurueck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSZurueck.Name = "TSZurueck"
        Me.TSZurueck.Size = New System.Drawing.Size(105, 49)
        Me.TSZurueck.Text = "Datenbank zurück"
        Me.TSZurueck.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSZurueck.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSUpdate
        '
        Me.TSUpdate.Image = CType(resources.GetObject("TSUpdate.Image"), System.Drawing.Image)
        Me.TSUpdate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSUpdate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSUpdate.Name = "TSUpdate"
        Me.TSUpdate.Size = New System.Drawing.Size(49, 49)
        Me.TSUpdate.Text = "Update"
        Me.TSUpdate.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSUpdate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSCloud
        '
        Me.TSCloud.Image = CType(resources.GetObject("TSCloud.Image"), System.Drawing.Image)
        Me.TSCloud.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSCloud.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSCloud.Name = "TSCloud"
        Me.TSCloud.Size = New System.Drawing.Size(42, 49)
        Me.TSCloud.Text = "Cloud"
        Me.TSCloud.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSCloud.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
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
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 52)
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
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'frmDatenbank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 287)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.btnDatenbanklöschen)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.pBar1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1000, 325)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1000, 325)
        Me.Name = "frmDatenbank"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDatenbank"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents SFD1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnDatenbanklöschen As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSPfad As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSSichern As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSZurueck As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSUpdate As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCloud As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
End Class
