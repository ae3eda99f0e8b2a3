<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBestellung
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBestellung))
        Me.txtVorname = New System.Windows.Forms.TextBox()
        Me.lblVorname = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtStrasse = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblStrasse = New System.Windows.Forms.Label()
        Me.lblPlz = New System.Windows.Forms.Label()
        Me.txtPlz = New System.Windows.Forms.TextBox()
        Me.lblEMail = New System.Windows.Forms.Label()
        Me.txtEMail = New System.Windows.Forms.TextBox()
        Me.radioCD = New System.Windows.Forms.RadioButton()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtOrt = New System.Windows.Forms.TextBox()
        Me.lblOrt = New System.Windows.Forms.Label()
        Me.lblpriceMail = New System.Windows.Forms.Label()
        Me.lblPriceCD = New System.Windows.Forms.Label()
        Me.btnBeenden = New System.Windows.Forms.Button()
        Me.btnweiter = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblmodulpreisApp = New System.Windows.Forms.Label()
        Me.chkApp = New System.Windows.Forms.CheckBox()
        Me.lblmodulpreisbasis = New System.Windows.Forms.Label()
        Me.lblmodulpreiszucht = New System.Windows.Forms.Label()
        Me.lblmodulpreisauftrag = New System.Windows.Forms.Label()
        Me.lblBasismodul = New System.Windows.Forms.Label()
        Me.chkZucht = New System.Windows.Forms.CheckBox()
        Me.chkAuftrag = New System.Windows.Forms.CheckBox()
        Me.txtUserKey = New System.Windows.Forms.TextBox()
        Me.lblUserKEy = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.radioByMail = New System.Windows.Forms.RadioButton()
        Me.lblEndpreis = New System.Windows.Forms.Label()
        Me.lblGesamtpreis = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.BSMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnVersionen = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtVorname
        '
        Me.txtVorname.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtVorname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVorname.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtVorname.Location = New System.Drawing.Point(165, 30)
        Me.txtVorname.Margin = New System.Windows.Forms.Padding(4)
        Me.txtVorname.MaxLength = 35
        Me.txtVorname.Name = "txtVorname"
        Me.txtVorname.Size = New System.Drawing.Size(366, 27)
        Me.txtVorname.TabIndex = 0
        '
        'lblVorname
        '
        Me.lblVorname.AutoSize = True
        Me.lblVorname.Location = New System.Drawing.Point(15, 30)
        Me.lblVorname.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVorname.Name = "lblVorname"
        Me.lblVorname.Size = New System.Drawing.Size(64, 18)
        Me.lblVorname.TabIndex = 1
        Me.lblVorname.Text = "Vorname"
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtName.Location = New System.Drawing.Point(165, 65)
        Me.txtName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtName.MaxLength = 35
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(366, 27)
        Me.txtName.TabIndex = 1
        '
        'txtStrasse
        '
        Me.txtStrasse.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtStrasse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStrasse.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtStrasse.Location = New System.Drawing.Point(165, 100)
        Me.txtStrasse.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStrasse.MaxLength = 35
        Me.txtStrasse.Name = "txtStrasse"
        Me.txtStrasse.Size = New System.Drawing.Size(366, 27)
        Me.txtStrasse.TabIndex = 2
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(15, 65)
        Me.lblName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(135, 22)
        Me.lblName.TabIndex = 5
        Me.lblName.Text = "Name"
        '
        'lblStrasse
        '
        Me.lblStrasse.AutoSize = True
        Me.lblStrasse.Location = New System.Drawing.Point(15, 100)
        Me.lblStrasse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblStrasse.Name = "lblStrasse"
        Me.lblStrasse.Size = New System.Drawing.Size(52, 18)
        Me.lblStrasse.TabIndex = 6
        Me.lblStrasse.Text = "Strasse"
        '
        'lblPlz
        '
        Me.lblPlz.AutoSize = True
        Me.lblPlz.Location = New System.Drawing.Point(15, 135)
        Me.lblPlz.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPlz.Name = "lblPlz"
        Me.lblPlz.Size = New System.Drawing.Size(26, 18)
        Me.lblPlz.TabIndex = 8
        Me.lblPlz.Text = "Plz"
        '
        'txtPlz
        '
        Me.txtPlz.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtPlz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPlz.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtPlz.Location = New System.Drawing.Point(165, 135)
        Me.txtPlz.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPlz.MaxLength = 10
        Me.txtPlz.Name = "txtPlz"
        Me.txtPlz.Size = New System.Drawing.Size(82, 27)
        Me.txtPlz.TabIndex = 3
        '
        'lblEMail
        '
        Me.lblEMail.AutoSize = True
        Me.lblEMail.Location = New System.Drawing.Point(15, 170)
        Me.lblEMail.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEMail.Name = "lblEMail"
        Me.lblEMail.Size = New System.Drawing.Size(47, 18)
        Me.lblEMail.TabIndex = 10
        Me.lblEMail.Text = "E-Mail"
        '
        'txtEMail
        '
        Me.txtEMail.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtEMail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEMail.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEMail.Location = New System.Drawing.Point(165, 170)
        Me.txtEMail.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEMail.MaxLength = 75
        Me.txtEMail.Name = "txtEMail"
        Me.txtEMail.Size = New System.Drawing.Size(366, 27)
        Me.txtEMail.TabIndex = 5
        '
        'radioCD
        '
        Me.radioCD.AutoSize = True
        Me.radioCD.Cursor = System.Windows.Forms.Cursors.Default
        Me.radioCD.Location = New System.Drawing.Point(6, 44)
        Me.radioCD.Name = "radioCD"
        Me.radioCD.Size = New System.Drawing.Size(308, 22)
        Me.radioCD.TabIndex = 7
        Me.radioCD.Text = "Freischalt-Key per E-Mail und CD per Post         "
        Me.radioCD.UseVisualStyleBackColor = True
        '
        'ToolTip
        '
        Me.ToolTip.IsBalloon = True
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip.ToolTipTitle = "Hinweis zur Bestellung"
        '
        'txtOrt
        '
        Me.txtOrt.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtOrt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrt.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrt.Location = New System.Drawing.Point(250, 135)
        Me.txtOrt.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOrt.MaxLength = 35
        Me.txtOrt.Name = "txtOrt"
        Me.txtOrt.Size = New System.Drawing.Size(281, 27)
        Me.txtOrt.TabIndex = 4
        '
        'lblOrt
        '
        Me.lblOrt.AutoSize = True
        Me.lblOrt.Location = New System.Drawing.Point(84, 135)
        Me.lblOrt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblOrt.Name = "lblOrt"
        Me.lblOrt.Size = New System.Drawing.Size(28, 18)
        Me.lblOrt.TabIndex = 23
        Me.lblOrt.Text = "Ort"
        '
        'lblpriceMail
        '
        Me.lblpriceMail.AutoSize = True
        Me.lblpriceMail.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpriceMail.Location = New System.Drawing.Point(398, 18)
        Me.lblpriceMail.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblpriceMail.Name = "lblpriceMail"
        Me.lblpriceMail.Size = New System.Drawing.Size(61, 19)
        Me.lblpriceMail.TabIndex = 24
        Me.lblpriceMail.Text = "€  49,00"
        '
        'lblPriceCD
        '
        Me.lblPriceCD.AutoSize = True
        Me.lblPriceCD.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriceCD.Location = New System.Drawing.Point(398, 46)
        Me.lblPriceCD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPriceCD.Name = "lblPriceCD"
        Me.lblPriceCD.Size = New System.Drawing.Size(61, 19)
        Me.lblPriceCD.TabIndex = 25
        Me.lblPriceCD.Text = "€  55,00"
        '
        'btnBeenden
        '
        Me.btnBeenden.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBeenden.Image = CType(resources.GetObject("btnBeenden.Image"), System.Drawing.Image)
        Me.btnBeenden.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBeenden.Location = New System.Drawing.Point(18, 417)
        Me.btnBeenden.Name = "btnBeenden"
        Me.btnBeenden.Size = New System.Drawing.Size(164, 54)
        Me.btnBeenden.TabIndex = 186
        Me.btnBeenden.Text = "Beenden"
        Me.btnBeenden.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBeenden.UseVisualStyleBackColor = True
        '
        'btnweiter
        '
        Me.btnweiter.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnweiter.Image = CType(resources.GetObject("btnweiter.Image"), System.Drawing.Image)
        Me.btnweiter.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnweiter.Location = New System.Drawing.Point(367, 417)
        Me.btnweiter.Name = "btnweiter"
        Me.btnweiter.Size = New System.Drawing.Size(164, 54)
        Me.btnweiter.TabIndex = 187
        Me.btnweiter.Text = "Weiter"
        Me.btnweiter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnweiter.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblmodulpreisApp)
        Me.GroupBox1.Controls.Add(Me.chkApp)
        Me.GroupBox1.Controls.Add(Me.lblmodulpreisbasis)
        Me.GroupBox1.Controls.Add(Me.lblmodulpreiszucht)
        Me.GroupBox1.Controls.Add(Me.lblmodulpreisauftrag)
        Me.GroupBox1.Controls.Add(Me.lblBasismodul)
        Me.GroupBox1.Controls.Add(Me.chkZucht)
        Me.GroupBox1.Controls.Add(Me.chkAuftrag)
        Me.GroupBox1.Controls.Add(Me.txtUserKey)
        Me.GroupBox1.Controls.Add(Me.lblUserKEy)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 228)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 75)
        Me.GroupBox1.TabIndex = 190
        Me.GroupBox1.TabStop = False
        '
        'lblmodulpreisApp
        '
        Me.lblmodulpreisApp.AutoSize = True
        Me.lblmodulpreisApp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmodulpreisApp.Location = New System.Drawing.Point(458, 36)
        Me.lblmodulpreisApp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblmodulpreisApp.Name = "lblmodulpreisApp"
        Me.lblmodulpreisApp.Size = New System.Drawing.Size(61, 19)
        Me.lblmodulpreisApp.TabIndex = 208
        Me.lblmodulpreisApp.Text = "€  16,00"
        '
        'chkApp
        '
        Me.chkApp.AutoSize = True
        Me.chkApp.Location = New System.Drawing.Point(462, 17)
        Me.chkApp.Name = "chkApp"
        Me.chkApp.Size = New System.Drawing.Size(92, 22)
        Me.chkApp.TabIndex = 207
        Me.chkApp.Text = "Appmodul"
        Me.chkApp.UseVisualStyleBackColor = True
        '
        'lblmodulpreisbasis
        '
        Me.lblmodulpreisbasis.AutoSize = True
        Me.lblmodulpreisbasis.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmodulpreisbasis.Location = New System.Drawing.Point(7, 36)
        Me.lblmodulpreisbasis.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblmodulpreisbasis.Name = "lblmodulpreisbasis"
        Me.lblmodulpreisbasis.Size = New System.Drawing.Size(57, 19)
        Me.lblmodulpreisbasis.TabIndex = 205
        Me.lblmodulpreisbasis.Text = "€ 49,00"
        '
        'lblmodulpreiszucht
        '
        Me.lblmodulpreiszucht.AutoSize = True
        Me.lblmodulpreiszucht.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmodulpreiszucht.Location = New System.Drawing.Point(285, 36)
        Me.lblmodulpreiszucht.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblmodulpreiszucht.Name = "lblmodulpreiszucht"
        Me.lblmodulpreiszucht.Size = New System.Drawing.Size(61, 19)
        Me.lblmodulpreiszucht.TabIndex = 204
        Me.lblmodulpreiszucht.Text = "€  30,00"
        '
        'lblmodulpreisauftrag
        '
        Me.lblmodulpreisauftrag.AutoSize = True
        Me.lblmodulpreisauftrag.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmodulpreisauftrag.Location = New System.Drawing.Point(133, 36)
        Me.lblmodulpreisauftrag.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblmodulpreisauftrag.Name = "lblmodulpreisauftrag"
        Me.lblmodulpreisauftrag.Size = New System.Drawing.Size(57, 19)
        Me.lblmodulpreisauftrag.TabIndex = 203
        Me.lblmodulpreisauftrag.Text = "€ 15,00"
        '
        'lblBasismodul
        '
        Me.lblBasismodul.AutoSize = True
        Me.lblBasismodul.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasismodul.Location = New System.Drawing.Point(6, 17)
        Me.lblBasismodul.Name = "lblBasismodul"
        Me.lblBasismodul.Size = New System.Drawing.Size(102, 19)
        Me.lblBasismodul.TabIndex = 202
        Me.lblBasismodul.Text = "Basismodul  +"
        '
        'chkZucht
        '
        Me.chkZucht.AutoSize = True
        Me.chkZucht.Location = New System.Drawing.Point(285, 17)
        Me.chkZucht.Name = "chkZucht"
        Me.chkZucht.Size = New System.Drawing.Size(101, 22)
        Me.chkZucht.TabIndex = 201
        Me.chkZucht.Text = "Zuchtmodul"
        Me.chkZucht.UseVisualStyleBackColor = True
        '
        'chkAuftrag
        '
        Me.chkAuftrag.AutoSize = True
        Me.chkAuftrag.Location = New System.Drawing.Point(137, 17)
        Me.chkAuftrag.Name = "chkAuftrag"
        Me.chkAuftrag.Size = New System.Drawing.Size(131, 22)
        Me.chkAuftrag.TabIndex = 200
        Me.chkAuftrag.Text = "Auftragsmodul  +"
        Me.chkAuftrag.UseVisualStyleBackColor = True
        '
        'txtUserKey
        '
        Me.txtUserKey.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtUserKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUserKey.Location = New System.Drawing.Point(150, 156)
        Me.txtUserKey.Name = "txtUserKey"
        Me.txtUserKey.Size = New System.Drawing.Size(202, 26)
        Me.txtUserKey.TabIndex = 192
        Me.txtUserKey.Visible = False
        '
        'lblUserKEy
        '
        Me.lblUserKEy.AutoSize = True
        Me.lblUserKEy.Location = New System.Drawing.Point(7, 164)
        Me.lblUserKEy.Name = "lblUserKEy"
        Me.lblUserKEy.Size = New System.Drawing.Size(91, 18)
        Me.lblUserKEy.TabIndex = 191
        Me.lblUserKEy.Text = "Key Version 2"
        Me.lblUserKEy.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radioByMail)
        Me.GroupBox2.Controls.Add(Me.radioCD)
        Me.GroupBox2.Controls.Add(Me.lblPriceCD)
        Me.GroupBox2.Controls.Add(Me.lblpriceMail)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 298)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(560, 85)
        Me.GroupBox2.TabIndex = 191
        Me.GroupBox2.TabStop = False
        '
        'radioByMail
        '
        Me.radioByMail.AutoSize = True
        Me.radioByMail.Checked = True
        Me.radioByMail.Location = New System.Drawing.Point(6, 16)
        Me.radioByMail.Name = "radioByMail"
        Me.radioByMail.Size = New System.Drawing.Size(180, 22)
        Me.radioByMail.TabIndex = 189
        Me.radioByMail.TabStop = True
        Me.radioByMail.Text = "Freischalt-Key per E-Mail"
        Me.radioByMail.UseVisualStyleBackColor = True
        '
        'lblEndpreis
        '
        Me.lblEndpreis.AutoSize = True
        Me.lblEndpreis.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndpreis.Location = New System.Drawing.Point(421, 386)
        Me.lblEndpreis.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEndpreis.Name = "lblEndpreis"
        Me.lblEndpreis.Size = New System.Drawing.Size(53, 19)
        Me.lblEndpreis.TabIndex = 192
        Me.lblEndpreis.Text = "€  0,00"
        '
        'lblGesamtpreis
        '
        Me.lblGesamtpreis.AutoSize = True
        Me.lblGesamtpreis.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGesamtpreis.Location = New System.Drawing.Point(269, 386)
        Me.lblGesamtpreis.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblGesamtpreis.Name = "lblGesamtpreis"
        Me.lblGesamtpreis.Size = New System.Drawing.Size(42, 19)
        Me.lblGesamtpreis.TabIndex = 193
        Me.lblGesamtpreis.Text = "Preis"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(14, 743)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(73, 42)
        Me.Button1.TabIndex = 194
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnVersionen
        '
        Me.btnVersionen.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVersionen.Image = CType(resources.GetObject("btnVersionen.Image"), System.Drawing.Image)
        Me.btnVersionen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVersionen.Location = New System.Drawing.Point(188, 417)
        Me.btnVersionen.Name = "btnVersionen"
        Me.btnVersionen.Size = New System.Drawing.Size(173, 54)
        Me.btnVersionen.TabIndex = 195
        Me.btnVersionen.Text = "Versionen"
        Me.btnVersionen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVersionen.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.ForeColor = System.Drawing.Color.Crimson
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Hinweis zur Bestellung"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(6, 43)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(118, 22)
        Me.CheckBox1.TabIndex = 200
        Me.CheckBox1.Text = "Auftragsmodul"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'frmBestellung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(584, 512)
        Me.Controls.Add(Me.btnVersionen)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblGesamtpreis)
        Me.Controls.Add(Me.lblEndpreis)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnweiter)
        Me.Controls.Add(Me.btnBeenden)
        Me.Controls.Add(Me.lblOrt)
        Me.Controls.Add(Me.txtOrt)
        Me.Controls.Add(Me.lblEMail)
        Me.Controls.Add(Me.txtEMail)
        Me.Controls.Add(Me.lblPlz)
        Me.Controls.Add(Me.txtPlz)
        Me.Controls.Add(Me.lblStrasse)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtStrasse)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblVorname)
        Me.Controls.Add(Me.txtVorname)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(600, 550)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 550)
        Me.Name = "frmBestellung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bestellung Seite 1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtVorname As System.Windows.Forms.TextBox
    Friend WithEvents lblVorname As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtStrasse As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblStrasse As System.Windows.Forms.Label
    Friend WithEvents lblPlz As System.Windows.Forms.Label
    Friend WithEvents txtPlz As System.Windows.Forms.TextBox
    Friend WithEvents lblEMail As System.Windows.Forms.Label
    Friend WithEvents txtEMail As System.Windows.Forms.TextBox
    Friend WithEvents radioCD As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents txtOrt As System.Windows.Forms.TextBox
    Friend WithEvents lblOrt As System.Windows.Forms.Label
    Friend WithEvents lblpriceMail As System.Windows.Forms.Label
    Friend WithEvents lblPriceCD As System.Windows.Forms.Label
    Friend WithEvents btnBeenden As System.Windows.Forms.Button
    Friend WithEvents btnweiter As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents radioByMail As System.Windows.Forms.RadioButton
    Friend WithEvents lblEndpreis As System.Windows.Forms.Label
    Friend WithEvents txtUserKey As System.Windows.Forms.TextBox
    Friend WithEvents lblUserKEy As System.Windows.Forms.Label
    Friend WithEvents lblGesamtpreis As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents BSMyAdress As System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnVersionen As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents chkAuftrag As System.Windows.Forms.CheckBox
    Friend WithEvents chkZucht As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblBasismodul As System.Windows.Forms.Label
    Friend WithEvents lblmodulpreiszucht As System.Windows.Forms.Label
    Friend WithEvents lblmodulpreisauftrag As System.Windows.Forms.Label
    Friend WithEvents lblmodulpreisbasis As System.Windows.Forms.Label
    Friend WithEvents lblmodulpreisApp As System.Windows.Forms.Label
    Friend WithEvents chkApp As System.Windows.Forms.CheckBox

End Class
