<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVoelkerliste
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVoelkerliste))
        Me.GroupVereinigung = New System.Windows.Forms.GroupBox
        Me.btnVereinigenmit = New System.Windows.Forms.Button
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.btnVereinigen = New System.Windows.Forms.Button
        Me.lblKennungUebernahme = New System.Windows.Forms.Label
        Me.lblKennungBasis = New System.Windows.Forms.Label
        Me.lblUebernahmeID = New System.Windows.Forms.Label
        Me.lblBasisID = New System.Windows.Forms.Label
        Me.btnUebernahme = New System.Windows.Forms.Button
        Me.btnBasis = New System.Windows.Forms.Button
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.GroupBeutentyp = New System.Windows.Forms.GroupBox
        Me.PicEWK = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.PicWirtschaft = New System.Windows.Forms.PictureBox
        Me.PicAlle = New System.Windows.Forms.PictureBox
        Me.PicAbleger = New System.Windows.Forms.PictureBox
        Me.PicBegattung = New System.Windows.Forms.PictureBox
        Me.chkInaktiv = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox0 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnDrohnenvolk = New System.Windows.Forms.Button
        Me.btnPrüfvolk = New System.Windows.Forms.Button
        Me.btnZuchtvolk = New System.Windows.Forms.Button
        Me.DGV = New System.Windows.Forms.DataGridView
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSReaktivieren = New System.Windows.Forms.ToolStripButton
        Me.TSVereinen = New System.Windows.Forms.ToolStripButton
        Me.TSPrintListe = New System.Windows.Forms.ToolStripButton
        Me.TSPrintListeKontrolle = New System.Windows.Forms.ToolStripButton
        Me.TSPrint = New System.Windows.Forms.ToolStripButton
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintDocument = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.BSHonig = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BSStockanzeige = New System.Windows.Forms.BindingSource(Me.components)
        Me.Images = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupVereinigung.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBeutentyp.SuspendLayout()
        CType(Me.PicEWK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWirtschaft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAlle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAbleger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBegattung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.BSHonig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStockanzeige, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupVereinigung
        '
        Me.GroupVereinigung.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupVereinigung.Controls.Add(Me.btnVereinigenmit)
        Me.GroupVereinigung.Controls.Add(Me.PictureBox8)
        Me.GroupVereinigung.Controls.Add(Me.btnVereinigen)
        Me.GroupVereinigung.Controls.Add(Me.lblKennungUebernahme)
        Me.GroupVereinigung.Controls.Add(Me.lblKennungBasis)
        Me.GroupVereinigung.Controls.Add(Me.lblUebernahmeID)
        Me.GroupVereinigung.Controls.Add(Me.lblBasisID)
        Me.GroupVereinigung.Controls.Add(Me.btnUebernahme)
        Me.GroupVereinigung.Controls.Add(Me.btnBasis)
        Me.GroupVereinigung.Controls.Add(Me.PictureBox7)
        Me.GroupVereinigung.Controls.Add(Me.PictureBox6)
        Me.GroupVereinigung.Location = New System.Drawing.Point(10, 522)
        Me.GroupVereinigung.Name = "GroupVereinigung"
        Me.GroupVereinigung.Size = New System.Drawing.Size(1000, 184)
        Me.GroupVereinigung.TabIndex = 175
        Me.GroupVereinigung.TabStop = False
        Me.GroupVereinigung.Text = "Völker vereinen"
        '
        'btnVereinigenmit
        '
        Me.btnVereinigenmit.Image = CType(resources.GetObject("btnVereinigenmit.Image"), System.Drawing.Image)
        Me.btnVereinigenmit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnVereinigenmit.Location = New System.Drawing.Point(407, 20)
        Me.btnVereinigenmit.Name = "btnVereinigenmit"
        Me.btnVereinigenmit.Size = New System.Drawing.Size(183, 64)
        Me.btnVereinigenmit.TabIndex = 213
        Me.btnVereinigenmit.Text = "Mit Daten übernehmen"
        Me.btnVereinigenmit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnVereinigenmit.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(843, 42)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 212
        Me.PictureBox8.TabStop = False
        '
        'btnVereinigen
        '
        Me.btnVereinigen.Image = CType(resources.GetObject("btnVereinigen.Image"), System.Drawing.Image)
        Me.btnVereinigen.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnVereinigen.Location = New System.Drawing.Point(447, 122)
        Me.btnVereinigen.Name = "btnVereinigen"
        Me.btnVereinigen.Size = New System.Drawing.Size(121, 35)
        Me.btnVereinigen.TabIndex = 187
        Me.btnVereinigen.Text = "ohne Daten übernehmen"
        Me.btnVereinigen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnVereinigen.UseVisualStyleBackColor = True
        Me.btnVereinigen.Visible = False
        '
        'lblKennungUebernahme
        '
        Me.lblKennungUebernahme.AutoSize = True
        Me.lblKennungUebernahme.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKennungUebernahme.Location = New System.Drawing.Point(660, 96)
        Me.lblKennungUebernahme.Name = "lblKennungUebernahme"
        Me.lblKennungUebernahme.Size = New System.Drawing.Size(13, 15)
        Me.lblKennungUebernahme.TabIndex = 186
        Me.lblKennungUebernahme.Text = "?"
        '
        'lblKennungBasis
        '
        Me.lblKennungBasis.AutoSize = True
        Me.lblKennungBasis.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKennungBasis.Location = New System.Drawing.Point(16, 96)
        Me.lblKennungBasis.Name = "lblKennungBasis"
        Me.lblKennungBasis.Size = New System.Drawing.Size(13, 15)
        Me.lblKennungBasis.TabIndex = 185
        Me.lblKennungBasis.Text = "?"
        '
        'lblUebernahmeID
        '
        Me.lblUebernahmeID.AutoSize = True
        Me.lblUebernahmeID.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUebernahmeID.Location = New System.Drawing.Point(660, 81)
        Me.lblUebernahmeID.Name = "lblUebernahmeID"
        Me.lblUebernahmeID.Size = New System.Drawing.Size(13, 15)
        Me.lblUebernahmeID.TabIndex = 184
        Me.lblUebernahmeID.Text = "?"
        '
        'lblBasisID
        '
        Me.lblBasisID.AutoSize = True
        Me.lblBasisID.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasisID.Location = New System.Drawing.Point(16, 81)
        Me.lblBasisID.Name = "lblBasisID"
        Me.lblBasisID.Size = New System.Drawing.Size(13, 15)
        Me.lblBasisID.TabIndex = 183
        Me.lblBasisID.Text = "?"
        '
        'btnUebernahme
        '
        Me.btnUebernahme.Location = New System.Drawing.Point(663, 114)
        Me.btnUebernahme.Name = "btnUebernahme"
        Me.btnUebernahme.Size = New System.Drawing.Size(314, 64)
        Me.btnUebernahme.TabIndex = 165
        Me.btnUebernahme.Text = "Bienenvolk übernehmen"
        Me.btnUebernahme.UseVisualStyleBackColor = True
        '
        'btnBasis
        '
        Me.btnBasis.Location = New System.Drawing.Point(20, 114)
        Me.btnBasis.Name = "btnBasis"
        Me.btnBasis.Size = New System.Drawing.Size(325, 64)
        Me.btnBasis.TabIndex = 164
        Me.btnBasis.Text = "Bienenvolk Verwendung"
        Me.btnBasis.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(794, 33)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(42, 42)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 162
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(220, 20)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 161
        Me.PictureBox6.TabStop = False
        '
        'GroupBeutentyp
        '
        Me.GroupBeutentyp.Controls.Add(Me.PicEWK)
        Me.GroupBeutentyp.Controls.Add(Me.Label5)
        Me.GroupBeutentyp.Controls.Add(Me.PicWirtschaft)
        Me.GroupBeutentyp.Controls.Add(Me.PicAlle)
        Me.GroupBeutentyp.Controls.Add(Me.PicAbleger)
        Me.GroupBeutentyp.Controls.Add(Me.PicBegattung)
        Me.GroupBeutentyp.Controls.Add(Me.chkInaktiv)
        Me.GroupBeutentyp.Controls.Add(Me.Label4)
        Me.GroupBeutentyp.Controls.Add(Me.Label3)
        Me.GroupBeutentyp.Controls.Add(Me.Label2)
        Me.GroupBeutentyp.Controls.Add(Me.Label1)
        Me.GroupBeutentyp.Controls.Add(Me.PictureBox0)
        Me.GroupBeutentyp.Controls.Add(Me.PictureBox5)
        Me.GroupBeutentyp.Controls.Add(Me.PictureBox4)
        Me.GroupBeutentyp.Controls.Add(Me.PictureBox3)
        Me.GroupBeutentyp.Controls.Add(Me.PictureBox2)
        Me.GroupBeutentyp.Controls.Add(Me.PictureBox1)
        Me.GroupBeutentyp.Controls.Add(Me.btnDrohnenvolk)
        Me.GroupBeutentyp.Controls.Add(Me.btnPrüfvolk)
        Me.GroupBeutentyp.Controls.Add(Me.btnZuchtvolk)
        Me.GroupBeutentyp.Location = New System.Drawing.Point(8, 66)
        Me.GroupBeutentyp.Name = "GroupBeutentyp"
        Me.GroupBeutentyp.Size = New System.Drawing.Size(1057, 103)
        Me.GroupBeutentyp.TabIndex = 174
        Me.GroupBeutentyp.TabStop = False
        '
        'PicEWK
        '
        Me.PicEWK.Image = CType(resources.GetObject("PicEWK.Image"), System.Drawing.Image)
        Me.PicEWK.Location = New System.Drawing.Point(348, 27)
        Me.PicEWK.Name = "PicEWK"
        Me.PicEWK.Size = New System.Drawing.Size(24, 24)
        Me.PicEWK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEWK.TabIndex = 182
        Me.PicEWK.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PicEWK, "Click to Change !")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(599, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 15)
        Me.Label5.TabIndex = 213
        Me.Label5.Text = "All"
        '
        'PicWirtschaft
        '
        Me.PicWirtschaft.Image = CType(resources.GetObject("PicWirtschaft.Image"), System.Drawing.Image)
        Me.PicWirtschaft.Location = New System.Drawing.Point(480, 27)
        Me.PicWirtschaft.Name = "PicWirtschaft"
        Me.PicWirtschaft.Size = New System.Drawing.Size(48, 48)
        Me.PicWirtschaft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicWirtschaft.TabIndex = 181
        Me.PicWirtschaft.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PicWirtschaft, "Click to Change !")
        '
        'PicAlle
        '
        Me.PicAlle.Image = CType(resources.GetObject("PicAlle.Image"), System.Drawing.Image)
        Me.PicAlle.Location = New System.Drawing.Point(584, 27)
        Me.PicAlle.Name = "PicAlle"
        Me.PicAlle.Size = New System.Drawing.Size(55, 55)
        Me.PicAlle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAlle.TabIndex = 212
        Me.PicAlle.TabStop = False
        '
        'PicAbleger
        '
        Me.PicAbleger.Image = CType(resources.GetObject("PicAbleger.Image"), System.Drawing.Image)
        Me.PicAbleger.Location = New System.Drawing.Point(426, 27)
        Me.PicAbleger.Name = "PicAbleger"
        Me.PicAbleger.Size = New System.Drawing.Size(40, 40)
        Me.PicAbleger.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAbleger.TabIndex = 180
        Me.PicAbleger.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PicAbleger, "Click to Change !")
        '
        'PicBegattung
        '
        Me.PicBegattung.Image = CType(resources.GetObject("PicBegattung.Image"), System.Drawing.Image)
        Me.PicBegattung.Location = New System.Drawing.Point(385, 27)
        Me.PicBegattung.Name = "PicBegattung"
        Me.PicBegattung.Size = New System.Drawing.Size(32, 32)
        Me.PicBegattung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBegattung.TabIndex = 179
        Me.PicBegattung.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PicBegattung, "Click to Change !")
        '
        'chkInaktiv
        '
        Me.chkInaktiv.AutoSize = True
        Me.chkInaktiv.Location = New System.Drawing.Point(268, 27)
        Me.chkInaktiv.Name = "chkInaktiv"
        Me.chkInaktiv.Size = New System.Drawing.Size(66, 17)
        Me.chkInaktiv.TabIndex = 187
        Me.chkInaktiv.Text = "Inaktiv"
        Me.chkInaktiv.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(493, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 15)
        Me.Label4.TabIndex = 185
        Me.Label4.Text = "4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(435, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 15)
        Me.Label3.TabIndex = 184
        Me.Label3.Text = "3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(393, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 15)
        Me.Label2.TabIndex = 183
        Me.Label2.Text = "2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(356, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 15)
        Me.Label1.TabIndex = 182
        Me.Label1.Text = "1"
        '
        'PictureBox0
        '
        Me.PictureBox0.Location = New System.Drawing.Point(679, 11)
        Me.PictureBox0.Name = "PictureBox0"
        Me.PictureBox0.Size = New System.Drawing.Size(48, 56)
        Me.PictureBox0.TabIndex = 181
        Me.PictureBox0.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(954, 11)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(48, 56)
        Me.PictureBox5.TabIndex = 180
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(900, 11)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(48, 56)
        Me.PictureBox4.TabIndex = 179
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(845, 11)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(48, 56)
        Me.PictureBox3.TabIndex = 178
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(790, 11)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(48, 56)
        Me.PictureBox2.TabIndex = 177
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(734, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 56)
        Me.PictureBox1.TabIndex = 176
        Me.PictureBox1.TabStop = False
        '
        'btnDrohnenvolk
        '
        Me.btnDrohnenvolk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDrohnenvolk.Image = CType(resources.GetObject("btnDrohnenvolk.Image"), System.Drawing.Image)
        Me.btnDrohnenvolk.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDrohnenvolk.Location = New System.Drawing.Point(163, 20)
        Me.btnDrohnenvolk.Name = "btnDrohnenvolk"
        Me.btnDrohnenvolk.Size = New System.Drawing.Size(75, 75)
        Me.btnDrohnenvolk.TabIndex = 169
        Me.btnDrohnenvolk.Text = "Drohnen"
        Me.btnDrohnenvolk.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDrohnenvolk.UseVisualStyleBackColor = True
        '
        'btnPrüfvolk
        '
        Me.btnPrüfvolk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrüfvolk.Image = CType(resources.GetObject("btnPrüfvolk.Image"), System.Drawing.Image)
        Me.btnPrüfvolk.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrüfvolk.Location = New System.Drawing.Point(86, 20)
        Me.btnPrüfvolk.Name = "btnPrüfvolk"
        Me.btnPrüfvolk.Size = New System.Drawing.Size(75, 75)
        Me.btnPrüfvolk.TabIndex = 168
        Me.btnPrüfvolk.Text = "Prüfvolk"
        Me.btnPrüfvolk.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrüfvolk.UseVisualStyleBackColor = True
        '
        'btnZuchtvolk
        '
        Me.btnZuchtvolk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZuchtvolk.Image = CType(resources.GetObject("btnZuchtvolk.Image"), System.Drawing.Image)
        Me.btnZuchtvolk.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnZuchtvolk.Location = New System.Drawing.Point(9, 20)
        Me.btnZuchtvolk.Name = "btnZuchtvolk"
        Me.btnZuchtvolk.Size = New System.Drawing.Size(75, 75)
        Me.btnZuchtvolk.TabIndex = 167
        Me.btnZuchtvolk.Text = "Zuchtvolk"
        Me.btnZuchtvolk.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnZuchtvolk.UseVisualStyleBackColor = True
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                            Or System.Windows.Forms.AnchorStyles.Left) _
                            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV.Location = New System.Drawing.Point(10, 175)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersWidth = 22
        Me.DGV.Size = New System.Drawing.Size(995, 340)
        Me.DGV.TabIndex = 173
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(10, 709)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(998, 22)
        Me.StatusStrip1.TabIndex = 177
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = True
        Me.ToolStrip1.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSReaktivieren, Me.TSVereinen, Me.TSPrintListe, Me.TSPrintListeKontrolle, Me.TSPrint, Me.TSHelp, Me.TSExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(10, 9)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(998, 39)
        Me.ToolStrip1.TabIndex = 178
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TSReaktivieren
        '
        Me.TSReaktivieren.Image = CType(resources.GetObject("TSReaktivieren.Image"), System.Drawing.Image)
        Me.TSReaktivieren.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSReaktivieren.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSReaktivieren.Name = "TSReaktivieren"
        Me.TSReaktivieren.Size = New System.Drawing.Size(36, 36)
        Me.TSReaktivieren.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSReaktivieren.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSReaktivieren.ToolTipText = vbLf & "Reaktivieren"
        '
        'TSVereinen
        '
        Me.TSVereinen.Image = CType(resources.GetObject("TSVereinen.Image"), System.Drawing.Image)
        Me.TSVereinen.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSVereinen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSVereinen.Name = "TSVereinen"
        Me.TSVereinen.Size = New System.Drawing.Size(36, 36)
        Me.TSVereinen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSVereinen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSVereinen.ToolTipText = "Vereinen"
        '
        'TSPrintListe
        '
        Me.TSPrintListe.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSPrintListe.Image = CType(resources.GetObject("TSPrintListe.Image"), System.Drawing.Image)
        Me.TSPrintListe.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSPrintListe.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSPrintListe.Name = "TSPrintListe"
        Me.TSPrintListe.Size = New System.Drawing.Size(36, 36)
        Me.TSPrintListe.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TSPrintListeKontrolle
        '
        Me.TSPrintListeKontrolle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSPrintListeKontrolle.Image = CType(resources.GetObject("TSPrintListeKontrolle.Image"), System.Drawing.Image)
        Me.TSPrintListeKontrolle.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSPrintListeKontrolle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSPrintListeKontrolle.Name = "TSPrintListeKontrolle"
        Me.TSPrintListeKontrolle.Size = New System.Drawing.Size(36, 36)
        Me.TSPrintListeKontrolle.Text = "ToolStripButton1"
        Me.TSPrintListeKontrolle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TSPrint
        '
        Me.TSPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSPrint.Image = CType(resources.GetObject("TSPrint.Image"), System.Drawing.Image)
        Me.TSPrint.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSPrint.Name = "TSPrint"
        Me.TSPrint.Size = New System.Drawing.Size(36, 36)
        Me.TSPrint.Text = "Print"
        Me.TSPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TSHelp
        '
        Me.TSHelp.Image = CType(resources.GetObject("TSHelp.Image"), System.Drawing.Image)
        Me.TSHelp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSHelp.Name = "TSHelp"
        Me.TSHelp.Size = New System.Drawing.Size(36, 36)
        Me.TSHelp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSHelp.ToolTipText = "Hilfe"
        '
        'TSExit
        '
        Me.TSExit.Image = CType(resources.GetObject("TSExit.Image"), System.Drawing.Image)
        Me.TSExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSExit.Name = "TSExit"
        Me.TSExit.Size = New System.Drawing.Size(36, 36)
        Me.TSExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSExit.ToolTipText = "Beenden"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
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
        'ToolTip2
        '
        Me.ToolTip2.IsBalloon = True
        Me.ToolTip2.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip2.ToolTipTitle = "Info"
        '
        'ToolTip3
        '
        Me.ToolTip3.IsBalloon = True
        Me.ToolTip3.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'Images
        '
        Me.Images.ImageStream = CType(resources.GetObject("Images.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Images.TransparentColor = System.Drawing.Color.Transparent
        Me.Images.Images.SetKeyName(0, "ic_koe_ohne.png")
        Me.Images.Images.SetKeyName(1, "ic_koe_blau.png")
        Me.Images.Images.SetKeyName(2, "ic_koe_white.png")
        Me.Images.Images.SetKeyName(3, "ic_koe_yellow.png")
        Me.Images.Images.SetKeyName(4, "ic_koe_red.png")
        Me.Images.Images.SetKeyName(5, "ic_koe_green.png")
        '
        'frmVoelkerliste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(1018, 740)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupVereinigung)
        Me.Controls.Add(Me.GroupBeutentyp)
        Me.Controls.Add(Me.DGV)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frmVoelkerliste"
        Me.Padding = New System.Windows.Forms.Padding(10, 9, 10, 9)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Völkerliste"
        Me.GroupVereinigung.ResumeLayout(False)
        Me.GroupVereinigung.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBeutentyp.ResumeLayout(False)
        Me.GroupBeutentyp.PerformLayout()
        CType(Me.PicEWK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWirtschaft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAlle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAbleger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBegattung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.BSHonig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStockanzeige, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupVereinigung As System.Windows.Forms.GroupBox
    Friend WithEvents btnVereinigenmit As System.Windows.Forms.Button
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents btnVereinigen As System.Windows.Forms.Button
    Friend WithEvents lblKennungUebernahme As System.Windows.Forms.Label
    Friend WithEvents lblKennungBasis As System.Windows.Forms.Label
    Friend WithEvents lblUebernahmeID As System.Windows.Forms.Label
    Friend WithEvents lblBasisID As System.Windows.Forms.Label
    Friend WithEvents btnUebernahme As System.Windows.Forms.Button
    Friend WithEvents btnBasis As System.Windows.Forms.Button
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBeutentyp As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PicAlle As System.Windows.Forms.PictureBox
    Friend WithEvents chkInaktiv As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox0 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnDrohnenvolk As System.Windows.Forms.Button
    Friend WithEvents btnPrüfvolk As System.Windows.Forms.Button
    Friend WithEvents btnZuchtvolk As System.Windows.Forms.Button
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSReaktivieren As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSVereinen As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents BSHonig As System.Windows.Forms.BindingSource
    Friend WithEvents TSPrintListe As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSPrintListeKontrolle As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip3 As System.Windows.Forms.ToolTip
    Friend WithEvents BSStockanzeige As System.Windows.Forms.BindingSource
    Friend WithEvents PicEWK As System.Windows.Forms.PictureBox
    Friend WithEvents PicWirtschaft As System.Windows.Forms.PictureBox
    Friend WithEvents PicAbleger As System.Windows.Forms.PictureBox
    Friend WithEvents PicBegattung As System.Windows.Forms.PictureBox
    Friend WithEvents Images As System.Windows.Forms.ImageList
End Class
