<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVölkerErstellen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVölkerErstellen))
        Me.lblAnzahl = New System.Windows.Forms.Label
        Me.txtAnzahl = New System.Windows.Forms.TextBox
        Me.BSVolki = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBoxStand = New System.Windows.Forms.ComboBox
        Me.txtStandID = New System.Windows.Forms.TextBox
        Me.lblRasse = New System.Windows.Forms.Label
        Me.lblStand = New System.Windows.Forms.Label
        Me.ComboBoxKönigin = New System.Windows.Forms.ComboBox
        Me.txtStandText = New System.Windows.Forms.TextBox
        Me.radioWirtschaft = New System.Windows.Forms.RadioButton
        Me.radioAbleger = New System.Windows.Forms.RadioButton
        Me.radioBegattung = New System.Windows.Forms.RadioButton
        Me.lblTyp = New System.Windows.Forms.Label
        Me.radioEWK = New System.Windows.Forms.RadioButton
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnErstellen = New System.Windows.Forms.Button
        Me.BindingSourceRasse = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PicEwK = New System.Windows.Forms.PictureBox
        Me.PicWirtschaft = New System.Windows.Forms.PictureBox
        Me.PicAbleger = New System.Windows.Forms.PictureBox
        Me.PicBegattung = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.radioSchwarm = New System.Windows.Forms.RadioButton
        Me.radioKauf = New System.Windows.Forms.RadioButton
        Me.radioAblegerBildung = New System.Windows.Forms.RadioButton
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.txtBeutenkennung = New System.Windows.Forms.TextBox
        Me.chkBeutenkennung = New System.Windows.Forms.CheckBox
        CType(Me.BSVolki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceRasse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PicEwK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWirtschaft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAbleger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBegattung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAnzahl
        '
        Me.lblAnzahl.AutoSize = True
        Me.lblAnzahl.Location = New System.Drawing.Point(9, 134)
        Me.lblAnzahl.Name = "lblAnzahl"
        Me.lblAnzahl.Size = New System.Drawing.Size(97, 13)
        Me.lblAnzahl.TabIndex = 1
        Me.lblAnzahl.Text = "Anzahl Völker"
        '
        'txtAnzahl
        '
        Me.txtAnzahl.Location = New System.Drawing.Point(140, 126)
        Me.txtAnzahl.Name = "txtAnzahl"
        Me.txtAnzahl.Size = New System.Drawing.Size(44, 21)
        Me.txtAnzahl.TabIndex = 2
        Me.txtAnzahl.Text = "1"
        Me.txtAnzahl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BSVolki
        '
        '
        'ComboBoxStand
        '
        Me.ComboBoxStand.FormattingEnabled = True
        Me.ComboBoxStand.Location = New System.Drawing.Point(82, 440)
        Me.ComboBoxStand.Name = "ComboBoxStand"
        Me.ComboBoxStand.Size = New System.Drawing.Size(251, 21)
        Me.ComboBoxStand.TabIndex = 4
        Me.ComboBoxStand.Visible = False
        '
        'txtStandID
        '
        Me.txtStandID.Location = New System.Drawing.Point(190, 467)
        Me.txtStandID.Name = "txtStandID"
        Me.txtStandID.Size = New System.Drawing.Size(40, 21)
        Me.txtStandID.TabIndex = 5
        Me.txtStandID.Text = "1"
        Me.txtStandID.Visible = False
        '
        'lblRasse
        '
        Me.lblRasse.AutoSize = True
        Me.lblRasse.Location = New System.Drawing.Point(10, 161)
        Me.lblRasse.Name = "lblRasse"
        Me.lblRasse.Size = New System.Drawing.Size(97, 13)
        Me.lblRasse.TabIndex = 6
        Me.lblRasse.Text = "Rasse Königin"
        '
        'lblStand
        '
        Me.lblStand.AutoSize = True
        Me.lblStand.Location = New System.Drawing.Point(12, 457)
        Me.lblStand.Name = "lblStand"
        Me.lblStand.Size = New System.Drawing.Size(44, 13)
        Me.lblStand.TabIndex = 7
        Me.lblStand.Text = "Stand"
        Me.lblStand.Visible = False
        '
        'ComboBoxKönigin
        '
        Me.ComboBoxKönigin.FormattingEnabled = True
        Me.ComboBoxKönigin.Location = New System.Drawing.Point(140, 153)
        Me.ComboBoxKönigin.Name = "ComboBoxKönigin"
        Me.ComboBoxKönigin.Size = New System.Drawing.Size(251, 21)
        Me.ComboBoxKönigin.TabIndex = 8
        '
        'txtStandText
        '
        Me.txtStandText.Location = New System.Drawing.Point(249, 467)
        Me.txtStandText.Name = "txtStandText"
        Me.txtStandText.Size = New System.Drawing.Size(144, 21)
        Me.txtStandText.TabIndex = 13
        Me.txtStandText.Text = "1"
        Me.txtStandText.Visible = False
        '
        'radioWirtschaft
        '
        Me.radioWirtschaft.AutoSize = True
        Me.radioWirtschaft.Checked = True
        Me.radioWirtschaft.Location = New System.Drawing.Point(320, 67)
        Me.radioWirtschaft.Name = "radioWirtschaft"
        Me.radioWirtschaft.Size = New System.Drawing.Size(14, 13)
        Me.radioWirtschaft.TabIndex = 169
        Me.radioWirtschaft.TabStop = True
        Me.radioWirtschaft.UseVisualStyleBackColor = True
        '
        'radioAbleger
        '
        Me.radioAbleger.AutoSize = True
        Me.radioAbleger.Location = New System.Drawing.Point(260, 67)
        Me.radioAbleger.Name = "radioAbleger"
        Me.radioAbleger.Size = New System.Drawing.Size(14, 13)
        Me.radioAbleger.TabIndex = 168
        Me.radioAbleger.UseVisualStyleBackColor = True
        '
        'radioBegattung
        '
        Me.radioBegattung.AutoSize = True
        Me.radioBegattung.Location = New System.Drawing.Point(205, 67)
        Me.radioBegattung.Name = "radioBegattung"
        Me.radioBegattung.Size = New System.Drawing.Size(14, 13)
        Me.radioBegattung.TabIndex = 167
        Me.radioBegattung.UseVisualStyleBackColor = True
        '
        'lblTyp
        '
        Me.lblTyp.AutoSize = True
        Me.lblTyp.Location = New System.Drawing.Point(14, 41)
        Me.lblTyp.Name = "lblTyp"
        Me.lblTyp.Size = New System.Drawing.Size(31, 13)
        Me.lblTyp.TabIndex = 170
        Me.lblTyp.Text = "Typ"
        '
        'radioEWK
        '
        Me.radioEWK.AutoSize = True
        Me.radioEWK.Location = New System.Drawing.Point(154, 67)
        Me.radioEWK.Name = "radioEWK"
        Me.radioEWK.Size = New System.Drawing.Size(14, 13)
        Me.radioEWK.TabIndex = 172
        Me.radioEWK.UseVisualStyleBackColor = True
        '
        'BindingSourceEinstellungen
        '
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(257, 368)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(140, 42)
        Me.btnCancel.TabIndex = 237
        Me.btnCancel.Text = "Beenden"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnErstellen
        '
        Me.btnErstellen.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnErstellen.Image = CType(resources.GetObject("btnErstellen.Image"), System.Drawing.Image)
        Me.btnErstellen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnErstellen.Location = New System.Drawing.Point(12, 368)
        Me.btnErstellen.Name = "btnErstellen"
        Me.btnErstellen.Size = New System.Drawing.Size(140, 42)
        Me.btnErstellen.TabIndex = 238
        Me.btnErstellen.Text = "Erstellen"
        Me.btnErstellen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnErstellen.UseVisualStyleBackColor = True
        '
        'BindingSourceRasse
        '
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PicEwK)
        Me.GroupBox1.Controls.Add(Me.PicWirtschaft)
        Me.GroupBox1.Controls.Add(Me.PicAbleger)
        Me.GroupBox1.Controls.Add(Me.PicBegattung)
        Me.GroupBox1.Controls.Add(Me.radioWirtschaft)
        Me.GroupBox1.Controls.Add(Me.radioEWK)
        Me.GroupBox1.Controls.Add(Me.radioBegattung)
        Me.GroupBox1.Controls.Add(Me.radioAbleger)
        Me.GroupBox1.Controls.Add(Me.lblTyp)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 189)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(365, 88)
        Me.GroupBox1.TabIndex = 239
        Me.GroupBox1.TabStop = False
        '
        'PicEwK
        '
        Me.PicEwK.Image = CType(resources.GetObject("PicEwK.Image"), System.Drawing.Image)
        Me.PicEwK.Location = New System.Drawing.Point(147, 13)
        Me.PicEwK.Name = "PicEwK"
        Me.PicEwK.Size = New System.Drawing.Size(24, 24)
        Me.PicEwK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEwK.TabIndex = 176
        Me.PicEwK.TabStop = False
        '
        'PicWirtschaft
        '
        Me.PicWirtschaft.Image = CType(resources.GetObject("PicWirtschaft.Image"), System.Drawing.Image)
        Me.PicWirtschaft.Location = New System.Drawing.Point(301, 13)
        Me.PicWirtschaft.Name = "PicWirtschaft"
        Me.PicWirtschaft.Size = New System.Drawing.Size(48, 48)
        Me.PicWirtschaft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicWirtschaft.TabIndex = 175
        Me.PicWirtschaft.TabStop = False
        '
        'PicAbleger
        '
        Me.PicAbleger.Image = CType(resources.GetObject("PicAbleger.Image"), System.Drawing.Image)
        Me.PicAbleger.Location = New System.Drawing.Point(247, 13)
        Me.PicAbleger.Name = "PicAbleger"
        Me.PicAbleger.Size = New System.Drawing.Size(40, 40)
        Me.PicAbleger.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAbleger.TabIndex = 174
        Me.PicAbleger.TabStop = False
        '
        'PicBegattung
        '
        Me.PicBegattung.Image = CType(resources.GetObject("PicBegattung.Image"), System.Drawing.Image)
        Me.PicBegattung.Location = New System.Drawing.Point(196, 13)
        Me.PicBegattung.Name = "PicBegattung"
        Me.PicBegattung.Size = New System.Drawing.Size(32, 32)
        Me.PicBegattung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBegattung.TabIndex = 173
        Me.PicBegattung.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radioSchwarm)
        Me.GroupBox2.Controls.Add(Me.radioKauf)
        Me.GroupBox2.Controls.Add(Me.radioAblegerBildung)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 292)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(381, 56)
        Me.GroupBox2.TabIndex = 240
        Me.GroupBox2.TabStop = False
        '
        'radioSchwarm
        '
        Me.radioSchwarm.AutoSize = True
        Me.radioSchwarm.Location = New System.Drawing.Point(285, 20)
        Me.radioSchwarm.Name = "radioSchwarm"
        Me.radioSchwarm.Size = New System.Drawing.Size(84, 17)
        Me.radioSchwarm.TabIndex = 175
        Me.radioSchwarm.Text = "Schwarm"
        Me.radioSchwarm.UseVisualStyleBackColor = True
        '
        'radioKauf
        '
        Me.radioKauf.AutoSize = True
        Me.radioKauf.Location = New System.Drawing.Point(145, 20)
        Me.radioKauf.Name = "radioKauf"
        Me.radioKauf.Size = New System.Drawing.Size(54, 17)
        Me.radioKauf.TabIndex = 174
        Me.radioKauf.Text = "Kauf"
        Me.radioKauf.UseVisualStyleBackColor = True
        '
        'radioAblegerBildung
        '
        Me.radioAblegerBildung.AutoSize = True
        Me.radioAblegerBildung.Checked = True
        Me.radioAblegerBildung.Location = New System.Drawing.Point(5, 20)
        Me.radioAblegerBildung.Name = "radioAblegerBildung"
        Me.radioAblegerBildung.Size = New System.Drawing.Size(76, 17)
        Me.radioAblegerBildung.TabIndex = 173
        Me.radioAblegerBildung.TabStop = True
        Me.radioAblegerBildung.Text = "Ableger"
        Me.radioAblegerBildung.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(7, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(259, 17)
        Me.CheckBox1.TabIndex = 241
        Me.CheckBox1.Text = "Vorbelegung Stockkarte verwenden"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'txtBeutenkennung
        '
        Me.txtBeutenkennung.Location = New System.Drawing.Point(140, 58)
        Me.txtBeutenkennung.MaxLength = 30
        Me.txtBeutenkennung.Name = "txtBeutenkennung"
        Me.txtBeutenkennung.Size = New System.Drawing.Size(251, 21)
        Me.txtBeutenkennung.TabIndex = 243
        '
        'chkBeutenkennung
        '
        Me.chkBeutenkennung.AutoSize = True
        Me.chkBeutenkennung.Location = New System.Drawing.Point(7, 35)
        Me.chkBeutenkennung.Name = "chkBeutenkennung"
        Me.chkBeutenkennung.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBeutenkennung.Size = New System.Drawing.Size(201, 17)
        Me.chkBeutenkennung.TabIndex = 245
        Me.chkBeutenkennung.Text = "Beutenkennung übergeben"
        Me.chkBeutenkennung.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBeutenkennung.UseVisualStyleBackColor = True
        '
        'frmVölkerErstellen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(409, 422)
        Me.Controls.Add(Me.chkBeutenkennung)
        Me.Controls.Add(Me.txtBeutenkennung)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnErstellen)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.txtStandText)
        Me.Controls.Add(Me.ComboBoxKönigin)
        Me.Controls.Add(Me.lblStand)
        Me.Controls.Add(Me.lblRasse)
        Me.Controls.Add(Me.txtStandID)
        Me.Controls.Add(Me.ComboBoxStand)
        Me.Controls.Add(Me.txtAnzahl)
        Me.Controls.Add(Me.lblAnzahl)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(425, 460)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(425, 460)
        Me.Name = "frmVölkerErstellen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmVölkerErstellen"
        CType(Me.BSVolki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceRasse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PicEwK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWirtschaft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAbleger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBegattung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BSVolki As System.Windows.Forms.BindingSource
    Friend WithEvents lblAnzahl As System.Windows.Forms.Label
    Friend WithEvents txtAnzahl As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxStand As System.Windows.Forms.ComboBox
    Friend WithEvents txtStandID As System.Windows.Forms.TextBox
    Friend WithEvents lblRasse As System.Windows.Forms.Label
    Friend WithEvents lblStand As System.Windows.Forms.Label
    Friend WithEvents ComboBoxKönigin As System.Windows.Forms.ComboBox
    Friend WithEvents txtStandText As System.Windows.Forms.TextBox
    Friend WithEvents radioWirtschaft As System.Windows.Forms.RadioButton
    Friend WithEvents radioAbleger As System.Windows.Forms.RadioButton
    Friend WithEvents radioBegattung As System.Windows.Forms.RadioButton
    Friend WithEvents lblTyp As System.Windows.Forms.Label
    Friend WithEvents radioEWK As System.Windows.Forms.RadioButton
    Friend WithEvents BindingSourceEinstellungen As System.Windows.Forms.BindingSource
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnErstellen As System.Windows.Forms.Button
    Friend WithEvents BindingSourceRasse As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents radioSchwarm As System.Windows.Forms.RadioButton
    Friend WithEvents radioKauf As System.Windows.Forms.RadioButton
    Friend WithEvents radioAblegerBildung As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PicEwK As System.Windows.Forms.PictureBox
    Friend WithEvents PicWirtschaft As System.Windows.Forms.PictureBox
    Friend WithEvents PicAbleger As System.Windows.Forms.PictureBox
    Friend WithEvents PicBegattung As System.Windows.Forms.PictureBox
    Friend WithEvents txtBeutenkennung As System.Windows.Forms.TextBox
    Friend WithEvents chkBeutenkennung As System.Windows.Forms.CheckBox
End Class
