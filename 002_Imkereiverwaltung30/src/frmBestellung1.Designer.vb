<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBestellung1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBestellung1))
        Me.RadioButton_Print = New System.Windows.Forms.RadioButton
        Me.RadioButton_Mail = New System.Windows.Forms.RadioButton
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.pBar1 = New System.Windows.Forms.ProgressBar
        Me.btnEnd = New System.Windows.Forms.Button
        Me.btnVersenden = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblEndpreis = New System.Windows.Forms.Label
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblVersion = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBoxRechnung = New System.Windows.Forms.GroupBox
        Me.radioNo = New System.Windows.Forms.RadioButton
        Me.radioYes = New System.Windows.Forms.RadioButton
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxRechnung.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioButton_Print
        '
        Me.RadioButton_Print.AutoSize = True
        Me.RadioButton_Print.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton_Print.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Print.Location = New System.Drawing.Point(19, 117)
        Me.RadioButton_Print.Name = "RadioButton_Print"
        Me.RadioButton_Print.Size = New System.Drawing.Size(230, 20)
        Me.RadioButton_Print.TabIndex = 2
        Me.RadioButton_Print.Text = "Ausdrucken für Postversand"
        Me.RadioButton_Print.UseVisualStyleBackColor = True
        '
        'RadioButton_Mail
        '
        Me.RadioButton_Mail.AutoCheck = False
        Me.RadioButton_Mail.AutoSize = True
        Me.RadioButton_Mail.Checked = True
        Me.RadioButton_Mail.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton_Mail.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Mail.Location = New System.Drawing.Point(19, 89)
        Me.RadioButton_Mail.Name = "RadioButton_Mail"
        Me.RadioButton_Mail.Size = New System.Drawing.Size(255, 20)
        Me.RadioButton_Mail.TabIndex = 1
        Me.RadioButton_Mail.Text = "Bestellung per E-Mail absenden"
        Me.RadioButton_Mail.UseVisualStyleBackColor = True
        '
        'ToolTip
        '
        Me.ToolTip.ForeColor = System.Drawing.Color.Crimson
        Me.ToolTip.IsBalloon = True
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip.ToolTipTitle = "Hinweis zur Bestellung"
        '
        'pBar1
        '
        Me.pBar1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.pBar1.Location = New System.Drawing.Point(12, 191)
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Size = New System.Drawing.Size(638, 19)
        Me.pBar1.TabIndex = 20
        '
        'btnEnd
        '
        Me.btnEnd.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnd.Image = CType(resources.GetObject("btnEnd.Image"), System.Drawing.Image)
        Me.btnEnd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnd.Location = New System.Drawing.Point(495, 143)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(155, 45)
        Me.btnEnd.TabIndex = 187
        Me.btnEnd.Text = "Beenden"
        Me.btnEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'btnVersenden
        '
        Me.btnVersenden.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVersenden.Image = CType(resources.GetObject("btnVersenden.Image"), System.Drawing.Image)
        Me.btnVersenden.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVersenden.Location = New System.Drawing.Point(173, 143)
        Me.btnVersenden.Name = "btnVersenden"
        Me.btnVersenden.Size = New System.Drawing.Size(155, 45)
        Me.btnVersenden.TabIndex = 188
        Me.btnVersenden.Text = "Versenden"
        Me.btnVersenden.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVersenden.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(334, 143)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(155, 45)
        Me.btnPrint.TabIndex = 189
        Me.btnPrint.Text = "Drucken"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBack.Location = New System.Drawing.Point(12, 143)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(155, 45)
        Me.btnBack.TabIndex = 190
        Me.btnBack.Text = "zurück"
        Me.btnBack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 56)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 16)
        Me.Label1.TabIndex = 195
        Me.Label1.Text = "Preis"
        '
        'lblEndpreis
        '
        Me.lblEndpreis.AutoSize = True
        Me.lblEndpreis.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndpreis.Location = New System.Drawing.Point(122, 56)
        Me.lblEndpreis.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEndpreis.Name = "lblEndpreis"
        Me.lblEndpreis.Size = New System.Drawing.Size(0, 16)
        Me.lblEndpreis.TabIndex = 194
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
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
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "F:\Basic .NET\WELSABEX.Net\Imkereiverwaltung30_W7\Beekeeper3\stockkarte.htm"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(602, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 34)
        Me.PictureBox1.TabIndex = 196
        Me.PictureBox1.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Application1_Ok_32.gif")
        Me.ImageList1.Images.SetKeyName(1, "Application1_Remove_32.gif")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 800
        Me.ToolTip1.AutoPopDelay = 8000
        Me.ToolTip1.InitialDelay = 800
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 10
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Hinweis"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(488, 69)
        Me.lblVersion.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(0, 16)
        Me.lblVersion.TabIndex = 197
        Me.lblVersion.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(19, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(535, 20)
        Me.CheckBox1.TabIndex = 198
        Me.CheckBox1.Text = "Mit Absenden dieser Bestellung  wir die Rechtswirksamkeit anerkannt."
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBoxRechnung
        '
        Me.GroupBoxRechnung.Controls.Add(Me.radioNo)
        Me.GroupBoxRechnung.Controls.Add(Me.radioYes)
        Me.GroupBoxRechnung.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxRechnung.Location = New System.Drawing.Point(489, 50)
        Me.GroupBoxRechnung.Name = "GroupBoxRechnung"
        Me.GroupBoxRechnung.Size = New System.Drawing.Size(156, 87)
        Me.GroupBoxRechnung.TabIndex = 199
        Me.GroupBoxRechnung.TabStop = False
        '
        'radioNo
        '
        Me.radioNo.AutoSize = True
        Me.radioNo.Checked = True
        Me.radioNo.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.radioNo.Location = New System.Drawing.Point(15, 47)
        Me.radioNo.Name = "radioNo"
        Me.radioNo.Size = New System.Drawing.Size(58, 20)
        Me.radioNo.TabIndex = 1
        Me.radioNo.TabStop = True
        Me.radioNo.Text = "Nein"
        Me.radioNo.UseVisualStyleBackColor = True
        '
        'radioYes
        '
        Me.radioYes.AutoSize = True
        Me.radioYes.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.radioYes.Location = New System.Drawing.Point(15, 19)
        Me.radioYes.Name = "radioYes"
        Me.radioYes.Size = New System.Drawing.Size(42, 20)
        Me.radioYes.TabIndex = 0
        Me.radioYes.TabStop = True
        Me.radioYes.Text = "Ja"
        Me.radioYes.UseVisualStyleBackColor = True
        '
        'frmBestellung1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 220)
        Me.Controls.Add(Me.GroupBoxRechnung)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblEndpreis)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnVersenden)
        Me.Controls.Add(Me.btnEnd)
        Me.Controls.Add(Me.pBar1)
        Me.Controls.Add(Me.RadioButton_Print)
        Me.Controls.Add(Me.RadioButton_Mail)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBestellung1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bestellung abschliessen"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxRechnung.ResumeLayout(False)
        Me.GroupBoxRechnung.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioButton_Print As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Mail As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents pBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents btnVersenden As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblEndpreis As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxRechnung As System.Windows.Forms.GroupBox
    Friend WithEvents radioNo As System.Windows.Forms.RadioButton
    Friend WithEvents radioYes As System.Windows.Forms.RadioButton
End Class
