<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZuchtVerwendung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZuchtVerwendung))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkBuckfast = New System.Windows.Forms.CheckBox()
        Me.btnZeichnen = New System.Windows.Forms.Button()
        Me.txtZeichenfarbe = New System.Windows.Forms.TextBox()
        Me.txtBelegstelleKurz = New System.Windows.Forms.TextBox()
        Me.txtBelegstellenNr = New System.Windows.Forms.TextBox()
        Me.txtBelegstelleID = New System.Windows.Forms.TextBox()
        Me.txtLV4A = New System.Windows.Forms.TextBox()
        Me.chkgezeichnet = New System.Windows.Forms.CheckBox()
        Me.txtZ4A = New System.Windows.Forms.TextBox()
        Me.txtPaartyp = New System.Windows.Forms.TextBox()
        Me.txtNr4A = New System.Windows.Forms.TextBox()
        Me.btnSaveStandbegattet = New System.Windows.Forms.Button()
        Me.btnSaveunbegattet = New System.Windows.Forms.Button()
        Me.PicGrün = New System.Windows.Forms.PictureBox()
        Me.txtJ4A = New System.Windows.Forms.TextBox()
        Me.PicRot = New System.Windows.Forms.PictureBox()
        Me.radioStandbegattung = New System.Windows.Forms.RadioButton()
        Me.PicGelb = New System.Windows.Forms.PictureBox()
        Me.PicWeiss = New System.Windows.Forms.PictureBox()
        Me.PicBlau = New System.Windows.Forms.PictureBox()
        Me.radioEigenverwendung = New System.Windows.Forms.RadioButton()
        Me.radioInstrumental = New System.Windows.Forms.RadioButton()
        Me.radioBelegstelle = New System.Windows.Forms.RadioButton()
        Me.radioUnbegattet = New System.Windows.Forms.RadioButton()
        Me.btnJetztEigenverwendung = New System.Windows.Forms.Button()
        Me.GroupBelegstelle = New System.Windows.Forms.GroupBox()
        Me.txtAnpaarung = New System.Windows.Forms.TextBox()
        Me.btnAnpaarungÜbergeben = New System.Windows.Forms.Button()
        Me.ComboBelegstelle = New System.Windows.Forms.ComboBox()
        Me.txtBelegstelle = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BindingSourceBelegstelle = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtStandText = New System.Windows.Forms.TextBox()
        Me.txtStandID = New System.Windows.Forms.TextBox()
        Me.BindingSourceZucht = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSDrohnen = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupEigenverwendung = New System.Windows.Forms.GroupBox()
        Me.BindingSourceStock = New System.Windows.Forms.BindingSource(Me.components)
        Me.radioEinzeln = New System.Windows.Forms.RadioButton()
        Me.radioSerie = New System.Windows.Forms.RadioButton()
        Me.txtBelegstelleDrohnen = New System.Windows.Forms.TextBox()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSBesamung = New System.Windows.Forms.ToolStripButton()
        Me.TSBelegstelle = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PicGrün, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGelb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWeiss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBlau, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBelegstelle.SuspendLayout()
        CType(Me.BindingSourceBelegstelle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceZucht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSDrohnen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupEigenverwendung.SuspendLayout()
        CType(Me.BindingSourceStock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkBuckfast)
        Me.GroupBox1.Controls.Add(Me.btnZeichnen)
        Me.GroupBox1.Controls.Add(Me.txtZeichenfarbe)
        Me.GroupBox1.Controls.Add(Me.txtBelegstelleKurz)
        Me.GroupBox1.Controls.Add(Me.txtBelegstellenNr)
        Me.GroupBox1.Controls.Add(Me.txtBelegstelleID)
        Me.GroupBox1.Controls.Add(Me.txtLV4A)
        Me.GroupBox1.Controls.Add(Me.chkgezeichnet)
        Me.GroupBox1.Controls.Add(Me.txtZ4A)
        Me.GroupBox1.Controls.Add(Me.txtPaartyp)
        Me.GroupBox1.Controls.Add(Me.txtNr4A)
        Me.GroupBox1.Controls.Add(Me.btnSaveStandbegattet)
        Me.GroupBox1.Controls.Add(Me.btnSaveunbegattet)
        Me.GroupBox1.Controls.Add(Me.PicGrün)
        Me.GroupBox1.Controls.Add(Me.txtJ4A)
        Me.GroupBox1.Controls.Add(Me.PicRot)
        Me.GroupBox1.Controls.Add(Me.radioStandbegattung)
        Me.GroupBox1.Controls.Add(Me.PicGelb)
        Me.GroupBox1.Controls.Add(Me.PicWeiss)
        Me.GroupBox1.Controls.Add(Me.PicBlau)
        Me.GroupBox1.Controls.Add(Me.radioEigenverwendung)
        Me.GroupBox1.Controls.Add(Me.radioInstrumental)
        Me.GroupBox1.Controls.Add(Me.radioBelegstelle)
        Me.GroupBox1.Controls.Add(Me.radioUnbegattet)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(10, 105)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(900, 245)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'chkBuckfast
        '
        Me.chkBuckfast.AutoSize = True
        Me.chkBuckfast.Location = New System.Drawing.Point(713, 206)
        Me.chkBuckfast.Name = "chkBuckfast"
        Me.chkBuckfast.Size = New System.Drawing.Size(106, 18)
        Me.chkBuckfast.TabIndex = 185
        Me.chkBuckfast.Text = "chkBuckfast"
        Me.chkBuckfast.UseVisualStyleBackColor = True
        Me.chkBuckfast.Visible = False
        '
        'btnZeichnen
        '
        Me.btnZeichnen.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZeichnen.Image = CType(resources.GetObject("btnZeichnen.Image"), System.Drawing.Image)
        Me.btnZeichnen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZeichnen.Location = New System.Drawing.Point(656, 108)
        Me.btnZeichnen.Name = "btnZeichnen"
        Me.btnZeichnen.Size = New System.Drawing.Size(230, 45)
        Me.btnZeichnen.TabIndex = 184
        Me.btnZeichnen.Text = "Zeichnen"
        Me.btnZeichnen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZeichnen.UseVisualStyleBackColor = True
        '
        'txtZeichenfarbe
        '
        Me.txtZeichenfarbe.Location = New System.Drawing.Point(809, 14)
        Me.txtZeichenfarbe.Name = "txtZeichenfarbe"
        Me.txtZeichenfarbe.Size = New System.Drawing.Size(26, 22)
        Me.txtZeichenfarbe.TabIndex = 182
        Me.txtZeichenfarbe.Visible = False
        '
        'txtBelegstelleKurz
        '
        Me.txtBelegstelleKurz.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBelegstelleKurz.Location = New System.Drawing.Point(-250, 100)
        Me.txtBelegstelleKurz.Name = "txtBelegstelleKurz"
        Me.txtBelegstelleKurz.Size = New System.Drawing.Size(130, 23)
        Me.txtBelegstelleKurz.TabIndex = 192
        '
        'txtBelegstellenNr
        '
        Me.txtBelegstellenNr.Location = New System.Drawing.Point(-250, 100)
        Me.txtBelegstellenNr.Name = "txtBelegstellenNr"
        Me.txtBelegstellenNr.Size = New System.Drawing.Size(109, 22)
        Me.txtBelegstellenNr.TabIndex = 190
        '
        'txtBelegstelleID
        '
        Me.txtBelegstelleID.Location = New System.Drawing.Point(-250, 100)
        Me.txtBelegstelleID.Name = "txtBelegstelleID"
        Me.txtBelegstelleID.Size = New System.Drawing.Size(101, 22)
        Me.txtBelegstelleID.TabIndex = 187
        '
        'txtLV4A
        '
        Me.txtLV4A.BackColor = System.Drawing.Color.Khaki
        Me.txtLV4A.Location = New System.Drawing.Point(-250, 100)
        Me.txtLV4A.Name = "txtLV4A"
        Me.txtLV4A.Size = New System.Drawing.Size(80, 22)
        Me.txtLV4A.TabIndex = 272
        '
        'chkgezeichnet
        '
        Me.chkgezeichnet.AutoSize = True
        Me.chkgezeichnet.Location = New System.Drawing.Point(656, 16)
        Me.chkgezeichnet.Name = "chkgezeichnet"
        Me.chkgezeichnet.Size = New System.Drawing.Size(205, 18)
        Me.chkgezeichnet.TabIndex = 183
        Me.chkgezeichnet.Text = "Königinnen sind gezeichnet"
        Me.chkgezeichnet.UseVisualStyleBackColor = True
        '
        'txtZ4A
        '
        Me.txtZ4A.BackColor = System.Drawing.Color.Khaki
        Me.txtZ4A.Location = New System.Drawing.Point(-250, 100)
        Me.txtZ4A.Name = "txtZ4A"
        Me.txtZ4A.Size = New System.Drawing.Size(80, 22)
        Me.txtZ4A.TabIndex = 273
        '
        'txtPaartyp
        '
        Me.txtPaartyp.Location = New System.Drawing.Point(-250, 100)
        Me.txtPaartyp.Name = "txtPaartyp"
        Me.txtPaartyp.Size = New System.Drawing.Size(116, 22)
        Me.txtPaartyp.TabIndex = 191
        '
        'txtNr4A
        '
        Me.txtNr4A.BackColor = System.Drawing.Color.Khaki
        Me.txtNr4A.Location = New System.Drawing.Point(-250, 100)
        Me.txtNr4A.Name = "txtNr4A"
        Me.txtNr4A.Size = New System.Drawing.Size(80, 22)
        Me.txtNr4A.TabIndex = 274
        '
        'btnSaveStandbegattet
        '
        Me.btnSaveStandbegattet.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveStandbegattet.Image = CType(resources.GetObject("btnSaveStandbegattet.Image"), System.Drawing.Image)
        Me.btnSaveStandbegattet.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveStandbegattet.Location = New System.Drawing.Point(420, 111)
        Me.btnSaveStandbegattet.Name = "btnSaveStandbegattet"
        Me.btnSaveStandbegattet.Size = New System.Drawing.Size(170, 42)
        Me.btnSaveStandbegattet.TabIndex = 181
        Me.btnSaveStandbegattet.Text = "Bestätigen"
        Me.btnSaveStandbegattet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveStandbegattet.UseVisualStyleBackColor = True
        '
        'btnSaveunbegattet
        '
        Me.btnSaveunbegattet.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveunbegattet.Image = CType(resources.GetObject("btnSaveunbegattet.Image"), System.Drawing.Image)
        Me.btnSaveunbegattet.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveunbegattet.Location = New System.Drawing.Point(420, 21)
        Me.btnSaveunbegattet.Name = "btnSaveunbegattet"
        Me.btnSaveunbegattet.Size = New System.Drawing.Size(170, 42)
        Me.btnSaveunbegattet.TabIndex = 6
        Me.btnSaveunbegattet.Text = "Bestätigen"
        Me.btnSaveunbegattet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveunbegattet.UseVisualStyleBackColor = True
        '
        'PicGrün
        '
        Me.PicGrün.Location = New System.Drawing.Point(845, 42)
        Me.PicGrün.Name = "PicGrün"
        Me.PicGrün.Size = New System.Drawing.Size(41, 56)
        Me.PicGrün.TabIndex = 180
        Me.PicGrün.TabStop = False
        '
        'txtJ4A
        '
        Me.txtJ4A.BackColor = System.Drawing.Color.Khaki
        Me.txtJ4A.Location = New System.Drawing.Point(-250, 100)
        Me.txtJ4A.Name = "txtJ4A"
        Me.txtJ4A.Size = New System.Drawing.Size(80, 22)
        Me.txtJ4A.TabIndex = 275
        '
        'PicRot
        '
        Me.PicRot.Location = New System.Drawing.Point(798, 42)
        Me.PicRot.Name = "PicRot"
        Me.PicRot.Size = New System.Drawing.Size(41, 56)
        Me.PicRot.TabIndex = 179
        Me.PicRot.TabStop = False
        '
        'radioStandbegattung
        '
        Me.radioStandbegattung.AutoSize = True
        Me.radioStandbegattung.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioStandbegattung.Location = New System.Drawing.Point(16, 111)
        Me.radioStandbegattung.Name = "radioStandbegattung"
        Me.radioStandbegattung.Size = New System.Drawing.Size(143, 20)
        Me.radioStandbegattung.TabIndex = 2
        Me.radioStandbegattung.TabStop = True
        Me.radioStandbegattung.Text = "Standbegattung"
        Me.radioStandbegattung.UseVisualStyleBackColor = True
        '
        'PicGelb
        '
        Me.PicGelb.Location = New System.Drawing.Point(751, 42)
        Me.PicGelb.Name = "PicGelb"
        Me.PicGelb.Size = New System.Drawing.Size(41, 56)
        Me.PicGelb.TabIndex = 178
        Me.PicGelb.TabStop = False
        '
        'PicWeiss
        '
        Me.PicWeiss.Location = New System.Drawing.Point(704, 42)
        Me.PicWeiss.Name = "PicWeiss"
        Me.PicWeiss.Size = New System.Drawing.Size(41, 56)
        Me.PicWeiss.TabIndex = 177
        Me.PicWeiss.TabStop = False
        '
        'PicBlau
        '
        Me.PicBlau.Location = New System.Drawing.Point(656, 42)
        Me.PicBlau.Name = "PicBlau"
        Me.PicBlau.Size = New System.Drawing.Size(41, 56)
        Me.PicBlau.TabIndex = 176
        Me.PicBlau.TabStop = False
        '
        'radioEigenverwendung
        '
        Me.radioEigenverwendung.AutoSize = True
        Me.radioEigenverwendung.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.radioEigenverwendung.Location = New System.Drawing.Point(16, 156)
        Me.radioEigenverwendung.Name = "radioEigenverwendung"
        Me.radioEigenverwendung.Size = New System.Drawing.Size(326, 20)
        Me.radioEigenverwendung.TabIndex = 4
        Me.radioEigenverwendung.TabStop = True
        Me.radioEigenverwendung.Text = "Eigenverwendung ( in Völker einweiseln )"
        Me.radioEigenverwendung.UseVisualStyleBackColor = True
        '
        'radioInstrumental
        '
        Me.radioInstrumental.AutoSize = True
        Me.radioInstrumental.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioInstrumental.Location = New System.Drawing.Point(16, 66)
        Me.radioInstrumental.Name = "radioInstrumental"
        Me.radioInstrumental.Size = New System.Drawing.Size(238, 20)
        Me.radioInstrumental.TabIndex = 1
        Me.radioInstrumental.TabStop = True
        Me.radioInstrumental.Text = "werden Instrumental besamt"
        Me.radioInstrumental.UseVisualStyleBackColor = True
        '
        'radioBelegstelle
        '
        Me.radioBelegstelle.AutoSize = True
        Me.radioBelegstelle.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioBelegstelle.Location = New System.Drawing.Point(16, 202)
        Me.radioBelegstelle.Name = "radioBelegstelle"
        Me.radioBelegstelle.Size = New System.Drawing.Size(135, 20)
        Me.radioBelegstelle.TabIndex = 3
        Me.radioBelegstelle.TabStop = True
        Me.radioBelegstelle.Text = "Zur Belegstelle"
        Me.radioBelegstelle.UseVisualStyleBackColor = True
        '
        'radioUnbegattet
        '
        Me.radioUnbegattet.AutoSize = True
        Me.radioUnbegattet.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioUnbegattet.Location = New System.Drawing.Point(16, 21)
        Me.radioUnbegattet.Name = "radioUnbegattet"
        Me.radioUnbegattet.Size = New System.Drawing.Size(234, 20)
        Me.radioUnbegattet.TabIndex = 0
        Me.radioUnbegattet.TabStop = True
        Me.radioUnbegattet.Text = "werden unbegattet  verkauft"
        Me.radioUnbegattet.UseVisualStyleBackColor = True
        '
        'btnJetztEigenverwendung
        '
        Me.btnJetztEigenverwendung.Image = CType(resources.GetObject("btnJetztEigenverwendung.Image"), System.Drawing.Image)
        Me.btnJetztEigenverwendung.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnJetztEigenverwendung.Location = New System.Drawing.Point(6, 20)
        Me.btnJetztEigenverwendung.Name = "btnJetztEigenverwendung"
        Me.btnJetztEigenverwendung.Size = New System.Drawing.Size(382, 66)
        Me.btnJetztEigenverwendung.TabIndex = 7
        Me.btnJetztEigenverwendung.Text = "Jetzt erledigen"
        Me.btnJetztEigenverwendung.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJetztEigenverwendung.UseVisualStyleBackColor = True
        '
        'GroupBelegstelle
        '
        Me.GroupBelegstelle.Controls.Add(Me.txtAnpaarung)
        Me.GroupBelegstelle.Controls.Add(Me.btnAnpaarungÜbergeben)
        Me.GroupBelegstelle.Controls.Add(Me.ComboBelegstelle)
        Me.GroupBelegstelle.Location = New System.Drawing.Point(255, 6)
        Me.GroupBelegstelle.Name = "GroupBelegstelle"
        Me.GroupBelegstelle.Size = New System.Drawing.Size(850, 135)
        Me.GroupBelegstelle.TabIndex = 169
        Me.GroupBelegstelle.TabStop = False
        Me.GroupBelegstelle.Text = "Belegstelle"
        '
        'txtAnpaarung
        '
        Me.txtAnpaarung.Enabled = False
        Me.txtAnpaarung.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnpaarung.Location = New System.Drawing.Point(420, 21)
        Me.txtAnpaarung.Name = "txtAnpaarung"
        Me.txtAnpaarung.Size = New System.Drawing.Size(235, 23)
        Me.txtAnpaarung.TabIndex = 186
        '
        'btnAnpaarungÜbergeben
        '
        Me.btnAnpaarungÜbergeben.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnpaarungÜbergeben.Image = CType(resources.GetObject("btnAnpaarungÜbergeben.Image"), System.Drawing.Image)
        Me.btnAnpaarungÜbergeben.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAnpaarungÜbergeben.Location = New System.Drawing.Point(8, 47)
        Me.btnAnpaarungÜbergeben.Name = "btnAnpaarungÜbergeben"
        Me.btnAnpaarungÜbergeben.Size = New System.Drawing.Size(406, 45)
        Me.btnAnpaarungÜbergeben.TabIndex = 185
        Me.btnAnpaarungÜbergeben.Text = "Anpaarung ins Zuchtbuch eintragen"
        Me.btnAnpaarungÜbergeben.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAnpaarungÜbergeben.UseVisualStyleBackColor = True
        '
        'ComboBelegstelle
        '
        Me.ComboBelegstelle.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBelegstelle.FormattingEnabled = True
        Me.ComboBelegstelle.Location = New System.Drawing.Point(8, 20)
        Me.ComboBelegstelle.Name = "ComboBelegstelle"
        Me.ComboBelegstelle.Size = New System.Drawing.Size(406, 24)
        Me.ComboBelegstelle.TabIndex = 0
        '
        'txtBelegstelle
        '
        Me.txtBelegstelle.Location = New System.Drawing.Point(-100, -250)
        Me.txtBelegstelle.Name = "txtBelegstelle"
        Me.txtBelegstelle.Size = New System.Drawing.Size(380, 21)
        Me.txtBelegstelle.TabIndex = 189
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 540)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(914, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'txtStandText
        '
        Me.txtStandText.Location = New System.Drawing.Point(687, 11)
        Me.txtStandText.Name = "txtStandText"
        Me.txtStandText.Size = New System.Drawing.Size(144, 21)
        Me.txtStandText.TabIndex = 165
        Me.txtStandText.Text = "1"
        '
        'txtStandID
        '
        Me.txtStandID.Location = New System.Drawing.Point(692, 12)
        Me.txtStandID.Name = "txtStandID"
        Me.txtStandID.Size = New System.Drawing.Size(144, 21)
        Me.txtStandID.TabIndex = 164
        Me.txtStandID.Text = "1"
        '
        'GroupEigenverwendung
        '
        Me.GroupEigenverwendung.Controls.Add(Me.btnJetztEigenverwendung)
        Me.GroupEigenverwendung.Location = New System.Drawing.Point(10, 360)
        Me.GroupEigenverwendung.Name = "GroupEigenverwendung"
        Me.GroupEigenverwendung.Size = New System.Drawing.Size(900, 135)
        Me.GroupEigenverwendung.TabIndex = 186
        Me.GroupEigenverwendung.TabStop = False
        Me.GroupEigenverwendung.Text = "Eigenverwendung"
        '
        'radioEinzeln
        '
        Me.radioEinzeln.AutoSize = True
        Me.radioEinzeln.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioEinzeln.Location = New System.Drawing.Point(28, 65)
        Me.radioEinzeln.Name = "radioEinzeln"
        Me.radioEinzeln.Size = New System.Drawing.Size(164, 20)
        Me.radioEinzeln.TabIndex = 276
        Me.radioEinzeln.TabStop = True
        Me.radioEinzeln.Text = "Königin verwenden"
        Me.radioEinzeln.UseVisualStyleBackColor = True
        '
        'radioSerie
        '
        Me.radioSerie.AutoSize = True
        Me.radioSerie.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioSerie.Location = New System.Drawing.Point(28, 91)
        Me.radioSerie.Name = "radioSerie"
        Me.radioSerie.Size = New System.Drawing.Size(148, 20)
        Me.radioSerie.TabIndex = 277
        Me.radioSerie.TabStop = True
        Me.radioSerie.Text = "Serie verwenden"
        Me.radioSerie.UseVisualStyleBackColor = True
        '
        'txtBelegstelleDrohnen
        '
        Me.txtBelegstelleDrohnen.Location = New System.Drawing.Point(-100, -250)
        Me.txtBelegstelleDrohnen.Name = "txtBelegstelleDrohnen"
        Me.txtBelegstelleDrohnen.Size = New System.Drawing.Size(380, 21)
        Me.txtBelegstelleDrohnen.TabIndex = 278
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSBesamung, Me.TSBelegstelle, Me.ToolStripSeparator3, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(914, 52)
        Me.TStrip1.TabIndex = 279
        Me.TStrip1.Text = "TS"
        '
        'TSBesamung
        '
        Me.TSBesamung.Image = CType(resources.GetObject("TSBesamung.Image"), System.Drawing.Image)
        Me.TSBesamung.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSBesamung.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBesamung.Name = "TSBesamung"
        Me.TSBesamung.Size = New System.Drawing.Size(65, 49)
        Me.TSBesamung.Text = "Besamung"
        Me.TSBesamung.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSBesamung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSBesamung.ToolTipText = "Neu"
        '
        'TSBelegstelle
        '
        Me.TSBelegstelle.Image = CType(resources.GetObject("TSBelegstelle.Image"), System.Drawing.Image)
        Me.TSBelegstelle.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSBelegstelle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBelegstelle.Name = "TSBelegstelle"
        Me.TSBelegstelle.Size = New System.Drawing.Size(67, 49)
        Me.TSBelegstelle.Text = "Belegstelle"
        Me.TSBelegstelle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSBelegstelle.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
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
        'frmZuchtVerwendung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(914, 562)
        Me.Controls.Add(Me.GroupBelegstelle)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.txtBelegstelleDrohnen)
        Me.Controls.Add(Me.radioSerie)
        Me.Controls.Add(Me.radioEinzeln)
        Me.Controls.Add(Me.txtBelegstelle)
        Me.Controls.Add(Me.GroupEigenverwendung)
        Me.Controls.Add(Me.txtStandText)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txtStandID)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(930, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(930, 600)
        Me.Name = "frmZuchtVerwendung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmZuchtVerwendung"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PicGrün, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGelb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWeiss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBlau, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBelegstelle.ResumeLayout(False)
        Me.GroupBelegstelle.PerformLayout()
        CType(Me.BindingSourceBelegstelle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceZucht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSDrohnen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupEigenverwendung.ResumeLayout(False)
        CType(Me.BindingSourceStock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radioEigenverwendung As System.Windows.Forms.RadioButton
    Friend WithEvents radioInstrumental As System.Windows.Forms.RadioButton
    Friend WithEvents radioBelegstelle As System.Windows.Forms.RadioButton
    Friend WithEvents radioUnbegattet As System.Windows.Forms.RadioButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents BindingSourceBelegstelle As System.Windows.Forms.BindingSource
    Friend WithEvents txtStandText As System.Windows.Forms.TextBox
    Friend WithEvents txtStandID As System.Windows.Forms.TextBox
    Friend WithEvents GroupBelegstelle As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBelegstelle As System.Windows.Forms.ComboBox
    Friend WithEvents btnJetztEigenverwendung As System.Windows.Forms.Button
    Friend WithEvents radioStandbegattung As System.Windows.Forms.RadioButton
    Friend WithEvents btnSaveunbegattet As System.Windows.Forms.Button
    Friend WithEvents BindingSourceZucht As System.Windows.Forms.BindingSource
    Friend WithEvents btnSaveStandbegattet As System.Windows.Forms.Button
    Friend WithEvents PicGrün As System.Windows.Forms.PictureBox
    Friend WithEvents PicRot As System.Windows.Forms.PictureBox
    Friend WithEvents PicGelb As System.Windows.Forms.PictureBox
    Friend WithEvents PicWeiss As System.Windows.Forms.PictureBox
    Friend WithEvents PicBlau As System.Windows.Forms.PictureBox
    Friend WithEvents txtZeichenfarbe As System.Windows.Forms.TextBox
    Friend WithEvents chkgezeichnet As System.Windows.Forms.CheckBox
    Friend WithEvents btnZeichnen As System.Windows.Forms.Button
    Friend WithEvents txtAnpaarung As System.Windows.Forms.TextBox
    Friend WithEvents btnAnpaarungÜbergeben As System.Windows.Forms.Button
    Friend WithEvents BSDrohnen As System.Windows.Forms.BindingSource
    Friend WithEvents txtBelegstelleID As System.Windows.Forms.TextBox
    Friend WithEvents txtBelegstellenNr As System.Windows.Forms.TextBox
    Friend WithEvents txtBelegstelle As System.Windows.Forms.TextBox
    Friend WithEvents txtPaartyp As System.Windows.Forms.TextBox
    Friend WithEvents txtBelegstelleKurz As System.Windows.Forms.TextBox
    Friend WithEvents GroupEigenverwendung As System.Windows.Forms.GroupBox
    Friend WithEvents BindingSourceStock As System.Windows.Forms.BindingSource
    Friend WithEvents txtLV4A As System.Windows.Forms.TextBox
    Friend WithEvents txtZ4A As System.Windows.Forms.TextBox
    Friend WithEvents txtNr4A As System.Windows.Forms.TextBox
    Friend WithEvents txtJ4A As System.Windows.Forms.TextBox
    Friend WithEvents radioEinzeln As System.Windows.Forms.RadioButton
    Friend WithEvents radioSerie As System.Windows.Forms.RadioButton
    Friend WithEvents txtBelegstelleDrohnen As System.Windows.Forms.TextBox
    Friend WithEvents chkBuckfast As System.Windows.Forms.CheckBox
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSBesamung As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBelegstelle As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
End Class
