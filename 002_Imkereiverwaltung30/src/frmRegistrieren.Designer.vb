<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegistrieren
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegistrieren))
        Me.txtUserName1 = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtUserKey = New System.Windows.Forms.TextBox
        Me.txtUserName2 = New System.Windows.Forms.TextBox
        Me.txtUserStreet = New System.Windows.Forms.TextBox
        Me.txtUserPostalcode = New System.Windows.Forms.TextBox
        Me.txtUserCity = New System.Windows.Forms.TextBox
        Me.txtTestboxName1 = New System.Windows.Forms.TextBox
        Me.txtTestboxName2 = New System.Windows.Forms.TextBox
        Me.txtTestboxStreet = New System.Windows.Forms.TextBox
        Me.txtTestboxPlz = New System.Windows.Forms.TextBox
        Me.txtTestboxOrt = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.lblVorname = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.lblStrasse = New System.Windows.Forms.Label
        Me.lblPlz = New System.Windows.Forms.Label
        Me.lblOrt = New System.Windows.Forms.Label
        Me.btnReset = New System.Windows.Forms.Button
        Me.hlpHtmlLocal = New System.Windows.Forms.HelpProvider
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnRegister = New System.Windows.Forms.Button
        Me.BSMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblVersion = New System.Windows.Forms.Label
        Me.ComboVersion = New System.Windows.Forms.ComboBox
        Me.btnVersionen = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.StatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtUserName1
        '
        Me.txtUserName1.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtUserName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUserName1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName1.Location = New System.Drawing.Point(133, 13)
        Me.txtUserName1.Name = "txtUserName1"
        Me.txtUserName1.Size = New System.Drawing.Size(202, 22)
        Me.txtUserName1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtUserName1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "")
        Me.ToolTip1.AutomaticDelay = 800
        Me.ToolTip1.AutoPopDelay = 8000
        Me.ToolTip1.InitialDelay = 800
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 10
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Hinweis"
        '
        'txtUserKey
        '
        Me.txtUserKey.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtUserKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUserKey.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserKey.Location = New System.Drawing.Point(133, 153)
        Me.txtUserKey.Name = "txtUserKey"
        Me.txtUserKey.Size = New System.Drawing.Size(250, 22)
        Me.txtUserKey.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.txtUserKey, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "")
        '
        'txtUserName2
        '
        Me.txtUserName2.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtUserName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUserName2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName2.Location = New System.Drawing.Point(133, 41)
        Me.txtUserName2.Name = "txtUserName2"
        Me.txtUserName2.Size = New System.Drawing.Size(202, 22)
        Me.txtUserName2.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtUserName2, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "")
        '
        'txtUserStreet
        '
        Me.txtUserStreet.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtUserStreet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUserStreet.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserStreet.Location = New System.Drawing.Point(133, 69)
        Me.txtUserStreet.Name = "txtUserStreet"
        Me.txtUserStreet.Size = New System.Drawing.Size(202, 22)
        Me.txtUserStreet.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.txtUserStreet, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "")
        Me.txtUserStreet.Visible = False
        '
        'txtUserPostalcode
        '
        Me.txtUserPostalcode.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtUserPostalcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUserPostalcode.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserPostalcode.Location = New System.Drawing.Point(133, 97)
        Me.txtUserPostalcode.Name = "txtUserPostalcode"
        Me.txtUserPostalcode.Size = New System.Drawing.Size(64, 22)
        Me.txtUserPostalcode.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtUserPostalcode, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "")
        Me.txtUserPostalcode.Visible = False
        '
        'txtUserCity
        '
        Me.txtUserCity.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtUserCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUserCity.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserCity.Location = New System.Drawing.Point(203, 97)
        Me.txtUserCity.Name = "txtUserCity"
        Me.txtUserCity.Size = New System.Drawing.Size(202, 22)
        Me.txtUserCity.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtUserCity, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "")
        Me.txtUserCity.Visible = False
        '
        'txtTestboxName1
        '
        Me.txtTestboxName1.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtTestboxName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTestboxName1.Location = New System.Drawing.Point(19, 351)
        Me.txtTestboxName1.Name = "txtTestboxName1"
        Me.txtTestboxName1.Size = New System.Drawing.Size(210, 22)
        Me.txtTestboxName1.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.txtTestboxName1, "Bitte den übersandten Namen eingeben")
        '
        'txtTestboxName2
        '
        Me.txtTestboxName2.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtTestboxName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTestboxName2.Location = New System.Drawing.Point(19, 382)
        Me.txtTestboxName2.Name = "txtTestboxName2"
        Me.txtTestboxName2.Size = New System.Drawing.Size(210, 22)
        Me.txtTestboxName2.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.txtTestboxName2, "Bitte den übersandten Namen eingeben")
        '
        'txtTestboxStreet
        '
        Me.txtTestboxStreet.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtTestboxStreet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTestboxStreet.Location = New System.Drawing.Point(19, 411)
        Me.txtTestboxStreet.Name = "txtTestboxStreet"
        Me.txtTestboxStreet.Size = New System.Drawing.Size(210, 22)
        Me.txtTestboxStreet.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.txtTestboxStreet, "Bitte den übersandten Namen eingeben")
        '
        'txtTestboxPlz
        '
        Me.txtTestboxPlz.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtTestboxPlz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTestboxPlz.Location = New System.Drawing.Point(19, 439)
        Me.txtTestboxPlz.Name = "txtTestboxPlz"
        Me.txtTestboxPlz.Size = New System.Drawing.Size(210, 22)
        Me.txtTestboxPlz.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.txtTestboxPlz, "Bitte den übersandten Namen eingeben")
        '
        'txtTestboxOrt
        '
        Me.txtTestboxOrt.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtTestboxOrt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTestboxOrt.Location = New System.Drawing.Point(19, 467)
        Me.txtTestboxOrt.Name = "txtTestboxOrt"
        Me.txtTestboxOrt.Size = New System.Drawing.Size(210, 22)
        Me.txtTestboxOrt.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.txtTestboxOrt, "Bitte den übersandten Namen eingeben")
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(19, 495)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(293, 22)
        Me.TextBox1.TabIndex = 194
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Bitte den übersandten Namen eingeben")
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(19, 523)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(293, 22)
        Me.TextBox2.TabIndex = 195
        Me.ToolTip1.SetToolTip(Me.TextBox2, "Bitte den übersandten Namen eingeben")
        '
        'lblVorname
        '
        Me.lblVorname.AutoSize = True
        Me.lblVorname.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVorname.Location = New System.Drawing.Point(16, 21)
        Me.lblVorname.Name = "lblVorname"
        Me.lblVorname.Size = New System.Drawing.Size(49, 14)
        Me.lblVorname.TabIndex = 2
        Me.lblVorname.Text = "Name "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 161)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 14)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Key"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(16, 49)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(49, 14)
        Me.lblName.TabIndex = 23
        Me.lblName.Text = "Name "
        '
        'lblStrasse
        '
        Me.lblStrasse.AutoSize = True
        Me.lblStrasse.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStrasse.Location = New System.Drawing.Point(16, 77)
        Me.lblStrasse.Name = "lblStrasse"
        Me.lblStrasse.Size = New System.Drawing.Size(57, 14)
        Me.lblStrasse.TabIndex = 24
        Me.lblStrasse.Text = "Strasse"
        Me.lblStrasse.Visible = False
        '
        'lblPlz
        '
        Me.lblPlz.AutoSize = True
        Me.lblPlz.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlz.Location = New System.Drawing.Point(16, 105)
        Me.lblPlz.Name = "lblPlz"
        Me.lblPlz.Size = New System.Drawing.Size(27, 14)
        Me.lblPlz.TabIndex = 25
        Me.lblPlz.Text = "Plz"
        Me.lblPlz.Visible = False
        '
        'lblOrt
        '
        Me.lblOrt.AutoSize = True
        Me.lblOrt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrt.Location = New System.Drawing.Point(64, 105)
        Me.lblOrt.Name = "lblOrt"
        Me.lblOrt.Size = New System.Drawing.Size(29, 14)
        Me.lblOrt.TabIndex = 30
        Me.lblOrt.Text = "Ort"
        Me.lblOrt.Visible = False
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.Color.Red
        Me.btnReset.Location = New System.Drawing.Point(325, 513)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(83, 39)
        Me.btnReset.TabIndex = 36
        Me.btnReset.Text = "R"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(320, 197)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(128, 59)
        Me.btnClose.TabIndex = 189
        Me.btnClose.Text = "Beenden"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnRegister
        '
        Me.btnRegister.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegister.Image = CType(resources.GetObject("btnRegister.Image"), System.Drawing.Image)
        Me.btnRegister.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRegister.Location = New System.Drawing.Point(10, 197)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(128, 59)
        Me.btnRegister.TabIndex = 190
        Me.btnRegister.Text = "Registrieren"
        Me.btnRegister.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRegister.UseVisualStyleBackColor = True
        '
        'BSMyAdress
        '
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(16, 131)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(57, 14)
        Me.lblVersion.TabIndex = 191
        Me.lblVersion.Text = "Version"
        '
        'ComboVersion
        '
        Me.ComboVersion.BackColor = System.Drawing.Color.PapayaWhip
        Me.ComboVersion.DisplayMember = "Basis"
        Me.ComboVersion.FormattingEnabled = True
        Me.ComboVersion.Items.AddRange(New Object() {"1-Basis", "2-Basis+Auftrag", "3-Basis+Zucht", "4-Basis+Auftrag+Zucht", "5-Basis+App", "6-Basis+Auftrag+App", "7-Basis+Zucht+App", "8-Basis+Auftrag+Zucht+App"})
        Me.ComboVersion.Location = New System.Drawing.Point(133, 125)
        Me.ComboVersion.Name = "ComboVersion"
        Me.ComboVersion.Size = New System.Drawing.Size(250, 22)
        Me.ComboVersion.TabIndex = 192
        Me.ComboVersion.Text = "1-Basis"
        Me.ComboVersion.ValueMember = "Hobby"
        '
        'btnVersionen
        '
        Me.btnVersionen.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVersionen.Image = CType(resources.GetObject("btnVersionen.Image"), System.Drawing.Image)
        Me.btnVersionen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVersionen.Location = New System.Drawing.Point(140, 197)
        Me.btnVersionen.Name = "btnVersionen"
        Me.btnVersionen.Size = New System.Drawing.Size(175, 59)
        Me.btnVersionen.TabIndex = 193
        Me.btnVersionen.Text = "Versionen"
        Me.btnVersionen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVersionen.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 271)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(450, 22)
        Me.StatusStrip1.TabIndex = 196
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatusLabel1
        '
        Me.StatusLabel1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel1.Name = "StatusLabel1"
        Me.StatusLabel1.Size = New System.Drawing.Size(12, 17)
        Me.StatusLabel1.Text = "."
        '
        'frmRegistrieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(450, 293)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnVersionen)
        Me.Controls.Add(Me.ComboVersion)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.btnRegister)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.txtTestboxOrt)
        Me.Controls.Add(Me.txtTestboxPlz)
        Me.Controls.Add(Me.txtTestboxStreet)
        Me.Controls.Add(Me.txtTestboxName2)
        Me.Controls.Add(Me.txtTestboxName1)
        Me.Controls.Add(Me.lblOrt)
        Me.Controls.Add(Me.txtUserCity)
        Me.Controls.Add(Me.txtUserPostalcode)
        Me.Controls.Add(Me.txtUserStreet)
        Me.Controls.Add(Me.txtUserName2)
        Me.Controls.Add(Me.lblPlz)
        Me.Controls.Add(Me.lblStrasse)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtUserKey)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblVorname)
        Me.Controls.Add(Me.txtUserName1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(460, 325)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(460, 325)
        Me.Name = "frmRegistrieren"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Programm registrieren"
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtUserName1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblVorname As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtUserKey As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblStrasse As System.Windows.Forms.Label
    Friend WithEvents lblPlz As System.Windows.Forms.Label
    Friend WithEvents txtUserName2 As System.Windows.Forms.TextBox
    Friend WithEvents txtUserStreet As System.Windows.Forms.TextBox
    Friend WithEvents txtUserPostalcode As System.Windows.Forms.TextBox
    Friend WithEvents txtUserCity As System.Windows.Forms.TextBox
    Friend WithEvents lblOrt As System.Windows.Forms.Label
    Friend WithEvents BSMyAdress As System.Windows.Forms.BindingSource
    Friend WithEvents txtTestboxName1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTestboxName2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTestboxStreet As System.Windows.Forms.TextBox
    Friend WithEvents txtTestboxPlz As System.Windows.Forms.TextBox
    Friend WithEvents txtTestboxOrt As System.Windows.Forms.TextBox
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents hlpHtmlLocal As System.Windows.Forms.HelpProvider
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRegister As System.Windows.Forms.Button
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents ComboVersion As System.Windows.Forms.ComboBox
    Friend WithEvents btnVersionen As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class
