<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZuchtBelegstelle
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZuchtBelegstelle))
    Me.DGV = New System.Windows.Forms.DataGridView
    Me.Group = New System.Windows.Forms.GroupBox
    Me.txtBelegLV = New System.Windows.Forms.TextBox
    Me.lblBelegLV = New System.Windows.Forms.Label
    Me.txtBelegNr = New System.Windows.Forms.TextBox
    Me.lblBelegNr = New System.Windows.Forms.Label
    Me.GroupPaarungstyp = New System.Windows.Forms.GroupBox
    Me.txtPaartyp = New System.Windows.Forms.TextBox
    Me.radio2Toleranz = New System.Windows.Forms.RadioButton
    Me.radio2Linie = New System.Windows.Forms.RadioButton
    Me.radio2Rasse = New System.Windows.Forms.RadioButton
    Me.radioGebirge = New System.Windows.Forms.RadioButton
    Me.chkBuckfast = New System.Windows.Forms.CheckBox
    Me.txtRasse = New System.Windows.Forms.ComboBox
    Me.radioInsel = New System.Windows.Forms.RadioButton
    Me.radioLand = New System.Windows.Forms.RadioButton
    Me.txtKurz = New System.Windows.Forms.TextBox
    Me.lblkurz = New System.Windows.Forms.Label
    Me.txtBetreiberEMail = New System.Windows.Forms.TextBox
    Me.lblEMail = New System.Windows.Forms.Label
    Me.txtMWK = New System.Windows.Forms.TextBox
    Me.txtEKW = New System.Windows.Forms.TextBox
    Me.chkMWK = New System.Windows.Forms.CheckBox
    Me.chkEwk = New System.Windows.Forms.CheckBox
    Me.txtÖffnungszeiten = New System.Windows.Forms.TextBox
    Me.lblGebühr = New System.Windows.Forms.Label
    Me.lblÖffnungszeiten = New System.Windows.Forms.Label
    Me.lblRasse = New System.Windows.Forms.Label
    Me.lblBeschreibung = New System.Windows.Forms.Label
    Me.txtBeschreibung = New System.Windows.Forms.TextBox
    Me.txtTelMobil = New System.Windows.Forms.TextBox
    Me.lblMobil = New System.Windows.Forms.Label
    Me.txtVeterinär = New System.Windows.Forms.TextBox
    Me.lblVeterinär = New System.Windows.Forms.Label
    Me.txtSchutzkreis = New System.Windows.Forms.TextBox
    Me.lblSchutzkreis = New System.Windows.Forms.Label
    Me.txtZuchtrichtung = New System.Windows.Forms.TextBox
    Me.lblZuchtrichtung = New System.Windows.Forms.Label
    Me.txtName = New System.Windows.Forms.TextBox
    Me.lblName = New System.Windows.Forms.Label
    Me.txtBetreiberOrt = New System.Windows.Forms.TextBox
    Me.lblOrt = New System.Windows.Forms.Label
    Me.txtBetreiberPlz = New System.Windows.Forms.TextBox
    Me.lblPlz = New System.Windows.Forms.Label
    Me.txtBetreiberTel = New System.Windows.Forms.TextBox
    Me.lblTel = New System.Windows.Forms.Label
    Me.txtBetreiberStrasse = New System.Windows.Forms.TextBox
    Me.lblStrasse = New System.Windows.Forms.Label
    Me.txtAnsprechpartner = New System.Windows.Forms.TextBox
    Me.lblAnsprechpartner = New System.Windows.Forms.Label
    Me.txtBetreiberFax = New System.Windows.Forms.TextBox
    Me.lblFax = New System.Windows.Forms.Label
    Me.txtBetreiber2 = New System.Windows.Forms.TextBox
    Me.lblBetreiber2 = New System.Windows.Forms.Label
    Me.txtBetreiber1 = New System.Windows.Forms.TextBox
    Me.lblBetreiber1 = New System.Windows.Forms.Label
    Me.txtCode = New System.Windows.Forms.TextBox
    Me.lblCode = New System.Windows.Forms.Label
    Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
    Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
    Me.BSAdressBelegstelle = New System.Windows.Forms.BindingSource(Me.components)
    Me.BindingSourceRassen = New System.Windows.Forms.BindingSource(Me.components)
    Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
    Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
    Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
    Me.BindingSourcePaarungstyp = New System.Windows.Forms.BindingSource(Me.components)
    Me.TStrip1 = New System.Windows.Forms.ToolStrip
    Me.TSNeu = New System.Windows.Forms.ToolStripButton
    Me.TSSave = New System.Windows.Forms.ToolStripButton
    Me.TSCancel = New System.Windows.Forms.ToolStripButton
    Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
    Me.TSPrint = New System.Windows.Forms.ToolStripButton
    Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
    Me.TSListe = New System.Windows.Forms.ToolStripButton
    Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
    Me.TSDrohne = New System.Windows.Forms.ToolStripButton
    Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
    Me.TSFirst = New System.Windows.Forms.ToolStripButton
    Me.TSBack = New System.Windows.Forms.ToolStripButton
    Me.TSNext = New System.Windows.Forms.ToolStripButton
    Me.TSLast = New System.Windows.Forms.ToolStripButton
    Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
    Me.TSEinstellung = New System.Windows.Forms.ToolStripButton
    Me.TSInternet = New System.Windows.Forms.ToolStripButton
    Me.TSHelp = New System.Windows.Forms.ToolStripButton
    Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
    Me.TSExit = New System.Windows.Forms.ToolStripButton
    Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
    CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Group.SuspendLayout()
    Me.GroupPaarungstyp.SuspendLayout()
    Me.StatusStrip1.SuspendLayout()
    CType(Me.BSAdressBelegstelle, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BindingSourceRassen, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BindingSourcePaarungstyp, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TStrip1.SuspendLayout()
    Me.SuspendLayout()
    '
    'DGV
    '
    Me.DGV.AllowUserToAddRows = False
    Me.DGV.AllowUserToDeleteRows = False
    Me.DGV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DGV.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
    Me.DGV.Location = New System.Drawing.Point(12, 655)
    Me.DGV.Name = "DGV"
    Me.DGV.Size = New System.Drawing.Size(72, 36)
    Me.DGV.TabIndex = 150
    Me.DGV.Visible = False
    '
    'Group
    '
    Me.Group.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.Group.Controls.Add(Me.txtPaartyp)
    Me.Group.Controls.Add(Me.txtBelegLV)
    Me.Group.Controls.Add(Me.lblBelegLV)
    Me.Group.Controls.Add(Me.txtBelegNr)
    Me.Group.Controls.Add(Me.lblBelegNr)
    Me.Group.Controls.Add(Me.GroupPaarungstyp)
    Me.Group.Controls.Add(Me.radioGebirge)
    Me.Group.Controls.Add(Me.chkBuckfast)
    Me.Group.Controls.Add(Me.txtRasse)
    Me.Group.Controls.Add(Me.radioInsel)
    Me.Group.Controls.Add(Me.radioLand)
    Me.Group.Controls.Add(Me.txtKurz)
    Me.Group.Controls.Add(Me.lblkurz)
    Me.Group.Controls.Add(Me.txtBetreiberEMail)
    Me.Group.Controls.Add(Me.lblEMail)
    Me.Group.Controls.Add(Me.txtMWK)
    Me.Group.Controls.Add(Me.txtEKW)
    Me.Group.Controls.Add(Me.chkMWK)
    Me.Group.Controls.Add(Me.chkEwk)
    Me.Group.Controls.Add(Me.txtÖffnungszeiten)
    Me.Group.Controls.Add(Me.lblGebühr)
    Me.Group.Controls.Add(Me.lblÖffnungszeiten)
    Me.Group.Controls.Add(Me.lblRasse)
    Me.Group.Controls.Add(Me.lblBeschreibung)
    Me.Group.Controls.Add(Me.txtBeschreibung)
    Me.Group.Controls.Add(Me.txtTelMobil)
    Me.Group.Controls.Add(Me.lblMobil)
    Me.Group.Controls.Add(Me.txtVeterinär)
    Me.Group.Controls.Add(Me.lblVeterinär)
    Me.Group.Controls.Add(Me.txtSchutzkreis)
    Me.Group.Controls.Add(Me.lblSchutzkreis)
    Me.Group.Controls.Add(Me.txtZuchtrichtung)
    Me.Group.Controls.Add(Me.lblZuchtrichtung)
    Me.Group.Controls.Add(Me.txtName)
    Me.Group.Controls.Add(Me.lblName)
    Me.Group.Controls.Add(Me.txtBetreiberOrt)
    Me.Group.Controls.Add(Me.lblOrt)
    Me.Group.Controls.Add(Me.txtBetreiberPlz)
    Me.Group.Controls.Add(Me.lblPlz)
    Me.Group.Controls.Add(Me.txtBetreiberTel)
    Me.Group.Controls.Add(Me.lblTel)
    Me.Group.Controls.Add(Me.txtBetreiberStrasse)
    Me.Group.Controls.Add(Me.lblStrasse)
    Me.Group.Controls.Add(Me.txtAnsprechpartner)
    Me.Group.Controls.Add(Me.lblAnsprechpartner)
    Me.Group.Controls.Add(Me.txtBetreiberFax)
    Me.Group.Controls.Add(Me.lblFax)
    Me.Group.Controls.Add(Me.txtBetreiber2)
    Me.Group.Controls.Add(Me.lblBetreiber2)
    Me.Group.Controls.Add(Me.txtBetreiber1)
    Me.Group.Controls.Add(Me.lblBetreiber1)
    Me.Group.Controls.Add(Me.txtCode)
    Me.Group.Controls.Add(Me.lblCode)
    Me.Group.Location = New System.Drawing.Point(14, 74)
    Me.Group.Name = "Group"
    Me.Group.Size = New System.Drawing.Size(982, 551)
    Me.Group.TabIndex = 213
    Me.Group.TabStop = False
    Me.Group.Text = "Belegstelle"
    '
    'txtBelegLV
    '
    Me.txtBelegLV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtBelegLV.Location = New System.Drawing.Point(896, 79)
    Me.txtBelegLV.MaxLength = 3
    Me.txtBelegLV.Name = "txtBelegLV"
    Me.txtBelegLV.Size = New System.Drawing.Size(80, 21)
    Me.txtBelegLV.TabIndex = 255
    '
    'lblBelegLV
    '
    Me.lblBelegLV.AutoSize = True
    Me.lblBelegLV.Location = New System.Drawing.Point(761, 87)
    Me.lblBelegLV.Name = "lblBelegLV"
    Me.lblBelegLV.Size = New System.Drawing.Size(116, 13)
    Me.lblBelegLV.TabIndex = 254
    Me.lblBelegLV.Text = "Landesverband-Nr."
    '
    'txtBelegNr
    '
    Me.txtBelegNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtBelegNr.Location = New System.Drawing.Point(896, 52)
    Me.txtBelegNr.MaxLength = 3
    Me.txtBelegNr.Name = "txtBelegNr"
    Me.txtBelegNr.Size = New System.Drawing.Size(80, 21)
    Me.txtBelegNr.TabIndex = 253
    '
    'lblBelegNr
    '
    Me.lblBelegNr.AutoSize = True
    Me.lblBelegNr.Location = New System.Drawing.Point(761, 60)
    Me.lblBelegNr.Name = "lblBelegNr"
    Me.lblBelegNr.Size = New System.Drawing.Size(91, 13)
    Me.lblBelegNr.TabIndex = 252
    Me.lblBelegNr.Text = "Belegstelle-Nr."
    '
    'GroupPaarungstyp
    '
    Me.GroupPaarungstyp.Controls.Add(Me.radio2Toleranz)
    Me.GroupPaarungstyp.Controls.Add(Me.radio2Linie)
    Me.GroupPaarungstyp.Controls.Add(Me.radio2Rasse)
    Me.GroupPaarungstyp.Location = New System.Drawing.Point(747, 148)
    Me.GroupPaarungstyp.Name = "GroupPaarungstyp"
    Me.GroupPaarungstyp.Size = New System.Drawing.Size(215, 86)
    Me.GroupPaarungstyp.TabIndex = 251
    Me.GroupPaarungstyp.TabStop = False
    Me.GroupPaarungstyp.Text = "Paarungstyp"
    '
    'txtPaartyp
    '
    Me.txtPaartyp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtPaartyp.Location = New System.Drawing.Point(-250, -250)
    Me.txtPaartyp.MaxLength = 5
    Me.txtPaartyp.Name = "txtPaartyp"
    Me.txtPaartyp.Size = New System.Drawing.Size(21, 21)
    Me.txtPaartyp.TabIndex = 252
    '
    'radio2Toleranz
    '
    Me.radio2Toleranz.AutoSize = True
    Me.radio2Toleranz.Location = New System.Drawing.Point(13, 61)
    Me.radio2Toleranz.Name = "radio2Toleranz"
    Me.radio2Toleranz.Size = New System.Drawing.Size(74, 17)
    Me.radio2Toleranz.TabIndex = 20
    Me.radio2Toleranz.TabStop = True
    Me.radio2Toleranz.Text = "Toleranz"
    Me.radio2Toleranz.UseVisualStyleBackColor = True
    '
    'radio2Linie
    '
    Me.radio2Linie.AutoSize = True
    Me.radio2Linie.Location = New System.Drawing.Point(13, 40)
    Me.radio2Linie.Name = "radio2Linie"
    Me.radio2Linie.Size = New System.Drawing.Size(51, 17)
    Me.radio2Linie.TabIndex = 19
    Me.radio2Linie.TabStop = True
    Me.radio2Linie.Text = "Linie"
    Me.radio2Linie.UseVisualStyleBackColor = True
    '
    'radio2Rasse
    '
    Me.radio2Rasse.AutoSize = True
    Me.radio2Rasse.Location = New System.Drawing.Point(13, 19)
    Me.radio2Rasse.Name = "radio2Rasse"
    Me.radio2Rasse.Size = New System.Drawing.Size(59, 17)
    Me.radio2Rasse.TabIndex = 18
    Me.radio2Rasse.TabStop = True
    Me.radio2Rasse.Text = "Rasse"
    Me.radio2Rasse.UseVisualStyleBackColor = True
    '
    'radioGebirge
    '
    Me.radioGebirge.AutoSize = True
    Me.radioGebirge.Location = New System.Drawing.Point(510, 194)
    Me.radioGebirge.Name = "radioGebirge"
    Me.radioGebirge.Size = New System.Drawing.Size(136, 17)
    Me.radioGebirge.TabIndex = 18
    Me.radioGebirge.TabStop = True
    Me.radioGebirge.Text = "Gebirgs-Belegstelle"
    Me.radioGebirge.UseVisualStyleBackColor = True
    '
    'chkBuckfast
    '
    Me.chkBuckfast.AutoSize = True
    Me.chkBuckfast.Location = New System.Drawing.Point(827, 25)
    Me.chkBuckfast.Name = "chkBuckfast"
    Me.chkBuckfast.Size = New System.Drawing.Size(34, 17)
    Me.chkBuckfast.TabIndex = 197
    Me.chkBuckfast.Text = ".."
    Me.chkBuckfast.UseVisualStyleBackColor = True
    '
    'txtRasse
    '
    Me.txtRasse.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtRasse.FormattingEnabled = True
    Me.txtRasse.Location = New System.Drawing.Point(666, 25)
    Me.txtRasse.Name = "txtRasse"
    Me.txtRasse.Size = New System.Drawing.Size(141, 22)
    Me.txtRasse.TabIndex = 13
    '
    'radioInsel
    '
    Me.radioInsel.AutoSize = True
    Me.radioInsel.Location = New System.Drawing.Point(510, 217)
    Me.radioInsel.Name = "radioInsel"
    Me.radioInsel.Size = New System.Drawing.Size(120, 17)
    Me.radioInsel.TabIndex = 19
    Me.radioInsel.TabStop = True
    Me.radioInsel.Text = "Insel-Belegstelle"
    Me.radioInsel.UseVisualStyleBackColor = True
    '
    'radioLand
    '
    Me.radioLand.AutoSize = True
    Me.radioLand.Location = New System.Drawing.Point(510, 171)
    Me.radioLand.Name = "radioLand"
    Me.radioLand.Size = New System.Drawing.Size(119, 17)
    Me.radioLand.TabIndex = 17
    Me.radioLand.TabStop = True
    Me.radioLand.Text = "Land-Belegstelle"
    Me.radioLand.UseVisualStyleBackColor = True
    '
    'txtKurz
    '
    Me.txtKurz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtKurz.Location = New System.Drawing.Point(666, 79)
    Me.txtKurz.MaxLength = 3
    Me.txtKurz.Name = "txtKurz"
    Me.txtKurz.Size = New System.Drawing.Size(80, 21)
    Me.txtKurz.TabIndex = 15
    '
    'lblkurz
    '
    Me.lblkurz.AutoSize = True
    Me.lblkurz.Location = New System.Drawing.Point(507, 87)
    Me.lblkurz.Name = "lblkurz"
    Me.lblkurz.Size = New System.Drawing.Size(104, 13)
    Me.lblkurz.TabIndex = 193
    Me.lblkurz.Text = "Kurzbezeichnung"
    '
    'txtBetreiberEMail
    '
    Me.txtBetreiberEMail.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtBetreiberEMail.Location = New System.Drawing.Point(177, 296)
    Me.txtBetreiberEMail.MaxLength = 50
    Me.txtBetreiberEMail.Name = "txtBetreiberEMail"
    Me.txtBetreiberEMail.Size = New System.Drawing.Size(309, 21)
    Me.txtBetreiberEMail.TabIndex = 10
    '
    'lblEMail
    '
    Me.lblEMail.AutoSize = True
    Me.lblEMail.Location = New System.Drawing.Point(12, 304)
    Me.lblEMail.Name = "lblEMail"
    Me.lblEMail.Size = New System.Drawing.Size(29, 13)
    Me.lblEMail.TabIndex = 191
    Me.lblEMail.Text = "Mail"
    '
    'txtMWK
    '
    Me.txtMWK.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtMWK.Location = New System.Drawing.Point(801, 267)
    Me.txtMWK.MaxLength = 10
    Me.txtMWK.Name = "txtMWK"
    Me.txtMWK.Size = New System.Drawing.Size(88, 21)
    Me.txtMWK.TabIndex = 23
    Me.txtMWK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'txtEKW
    '
    Me.txtEKW.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtEKW.Location = New System.Drawing.Point(666, 267)
    Me.txtEKW.MaxLength = 10
    Me.txtEKW.Name = "txtEKW"
    Me.txtEKW.Size = New System.Drawing.Size(80, 21)
    Me.txtEKW.TabIndex = 21
    Me.txtEKW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'chkMWK
    '
    Me.chkMWK.AutoSize = True
    Me.chkMWK.Location = New System.Drawing.Point(801, 240)
    Me.chkMWK.Name = "chkMWK"
    Me.chkMWK.Size = New System.Drawing.Size(54, 17)
    Me.chkMWK.TabIndex = 22
    Me.chkMWK.Text = "MWK"
    Me.chkMWK.UseVisualStyleBackColor = True
    '
    'chkEwk
    '
    Me.chkEwk.AutoSize = True
    Me.chkEwk.Location = New System.Drawing.Point(597, 240)
    Me.chkEwk.Name = "chkEwk"
    Me.chkEwk.Size = New System.Drawing.Size(49, 17)
    Me.chkEwk.TabIndex = 20
    Me.chkEwk.Text = "Ewk"
    Me.chkEwk.UseVisualStyleBackColor = True
    '
    'txtÖffnungszeiten
    '
    Me.txtÖffnungszeiten.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtÖffnungszeiten.Location = New System.Drawing.Point(177, 330)
    Me.txtÖffnungszeiten.MaxLength = 50
    Me.txtÖffnungszeiten.Name = "txtÖffnungszeiten"
    Me.txtÖffnungszeiten.Size = New System.Drawing.Size(712, 21)
    Me.txtÖffnungszeiten.TabIndex = 11
    '
    'lblGebühr
    '
    Me.lblGebühr.AutoSize = True
    Me.lblGebühr.Location = New System.Drawing.Point(507, 275)
    Me.lblGebühr.Name = "lblGebühr"
    Me.lblGebühr.Size = New System.Drawing.Size(49, 13)
    Me.lblGebühr.TabIndex = 183
    Me.lblGebühr.Text = "Gebühr"
    '
    'lblÖffnungszeiten
    '
    Me.lblÖffnungszeiten.AutoSize = True
    Me.lblÖffnungszeiten.Location = New System.Drawing.Point(12, 338)
    Me.lblÖffnungszeiten.Name = "lblÖffnungszeiten"
    Me.lblÖffnungszeiten.Size = New System.Drawing.Size(92, 13)
    Me.lblÖffnungszeiten.TabIndex = 180
    Me.lblÖffnungszeiten.Text = "Öffnungszeiten"
    '
    'lblRasse
    '
    Me.lblRasse.AutoSize = True
    Me.lblRasse.Location = New System.Drawing.Point(507, 35)
    Me.lblRasse.Name = "lblRasse"
    Me.lblRasse.Size = New System.Drawing.Size(41, 13)
    Me.lblRasse.TabIndex = 179
    Me.lblRasse.Text = "Rasse"
    '
    'lblBeschreibung
    '
    Me.lblBeschreibung.AutoSize = True
    Me.lblBeschreibung.Location = New System.Drawing.Point(12, 368)
    Me.lblBeschreibung.Name = "lblBeschreibung"
    Me.lblBeschreibung.Size = New System.Drawing.Size(84, 13)
    Me.lblBeschreibung.TabIndex = 177
    Me.lblBeschreibung.Text = "Beschreibung"
    '
    'txtBeschreibung
    '
    Me.txtBeschreibung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtBeschreibung.Location = New System.Drawing.Point(177, 368)
    Me.txtBeschreibung.MaxLength = 255
    Me.txtBeschreibung.Multiline = True
    Me.txtBeschreibung.Name = "txtBeschreibung"
    Me.txtBeschreibung.Size = New System.Drawing.Size(712, 90)
    Me.txtBeschreibung.TabIndex = 12
    '
    'txtTelMobil
    '
    Me.txtTelMobil.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtTelMobil.Location = New System.Drawing.Point(177, 242)
    Me.txtTelMobil.MaxLength = 50
    Me.txtTelMobil.Name = "txtTelMobil"
    Me.txtTelMobil.Size = New System.Drawing.Size(309, 21)
    Me.txtTelMobil.TabIndex = 8
    '
    'lblMobil
    '
    Me.lblMobil.AutoSize = True
    Me.lblMobil.Location = New System.Drawing.Point(12, 250)
    Me.lblMobil.Name = "lblMobil"
    Me.lblMobil.Size = New System.Drawing.Size(24, 13)
    Me.lblMobil.TabIndex = 175
    Me.lblMobil.Text = "Tel"
    '
    'txtVeterinär
    '
    Me.txtVeterinär.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtVeterinär.Location = New System.Drawing.Point(666, 294)
    Me.txtVeterinär.MaxLength = 255
    Me.txtVeterinär.Name = "txtVeterinär"
    Me.txtVeterinär.Size = New System.Drawing.Size(223, 21)
    Me.txtVeterinär.TabIndex = 24
    '
    'lblVeterinär
    '
    Me.lblVeterinär.AutoSize = True
    Me.lblVeterinär.Location = New System.Drawing.Point(507, 302)
    Me.lblVeterinär.Name = "lblVeterinär"
    Me.lblVeterinär.Size = New System.Drawing.Size(60, 13)
    Me.lblVeterinär.TabIndex = 173
    Me.lblVeterinär.Text = "Veterinär"
    '
    'txtSchutzkreis
    '
    Me.txtSchutzkreis.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSchutzkreis.Location = New System.Drawing.Point(666, 135)
    Me.txtSchutzkreis.MaxLength = 5
    Me.txtSchutzkreis.Name = "txtSchutzkreis"
    Me.txtSchutzkreis.Size = New System.Drawing.Size(47, 21)
    Me.txtSchutzkreis.TabIndex = 16
    '
    'lblSchutzkreis
    '
    Me.lblSchutzkreis.AutoSize = True
    Me.lblSchutzkreis.Location = New System.Drawing.Point(507, 143)
    Me.lblSchutzkreis.Name = "lblSchutzkreis"
    Me.lblSchutzkreis.Size = New System.Drawing.Size(95, 13)
    Me.lblSchutzkreis.TabIndex = 171
    Me.lblSchutzkreis.Text = "Schutzkreis km"
    '
    'txtZuchtrichtung
    '
    Me.txtZuchtrichtung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtZuchtrichtung.Location = New System.Drawing.Point(666, 108)
    Me.txtZuchtrichtung.MaxLength = 35
    Me.txtZuchtrichtung.Name = "txtZuchtrichtung"
    Me.txtZuchtrichtung.Size = New System.Drawing.Size(310, 21)
    Me.txtZuchtrichtung.TabIndex = 16
    '
    'lblZuchtrichtung
    '
    Me.lblZuchtrichtung.AutoSize = True
    Me.lblZuchtrichtung.Location = New System.Drawing.Point(507, 116)
    Me.lblZuchtrichtung.Name = "lblZuchtrichtung"
    Me.lblZuchtrichtung.Size = New System.Drawing.Size(85, 13)
    Me.lblZuchtrichtung.TabIndex = 169
    Me.lblZuchtrichtung.Text = "Zuchtrichtung"
    '
    'txtName
    '
    Me.txtName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtName.Location = New System.Drawing.Point(177, 27)
    Me.txtName.MaxLength = 50
    Me.txtName.Name = "txtName"
    Me.txtName.Size = New System.Drawing.Size(309, 21)
    Me.txtName.TabIndex = 0
    '
    'lblName
    '
    Me.lblName.AutoSize = True
    Me.lblName.Location = New System.Drawing.Point(12, 36)
    Me.lblName.Name = "lblName"
    Me.lblName.Size = New System.Drawing.Size(40, 13)
    Me.lblName.TabIndex = 167
    Me.lblName.Text = "Name"
    '
    'txtBetreiberOrt
    '
    Me.txtBetreiberOrt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtBetreiberOrt.Location = New System.Drawing.Point(177, 188)
    Me.txtBetreiberOrt.MaxLength = 50
    Me.txtBetreiberOrt.Name = "txtBetreiberOrt"
    Me.txtBetreiberOrt.Size = New System.Drawing.Size(309, 21)
    Me.txtBetreiberOrt.TabIndex = 6
    '
    'lblOrt
    '
    Me.lblOrt.AutoSize = True
    Me.lblOrt.Location = New System.Drawing.Point(12, 196)
    Me.lblOrt.Name = "lblOrt"
    Me.lblOrt.Size = New System.Drawing.Size(25, 13)
    Me.lblOrt.TabIndex = 46
    Me.lblOrt.Text = "Ort"
    '
    'txtBetreiberPlz
    '
    Me.txtBetreiberPlz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtBetreiberPlz.Location = New System.Drawing.Point(177, 161)
    Me.txtBetreiberPlz.MaxLength = 6
    Me.txtBetreiberPlz.Name = "txtBetreiberPlz"
    Me.txtBetreiberPlz.Size = New System.Drawing.Size(116, 21)
    Me.txtBetreiberPlz.TabIndex = 5
    '
    'lblPlz
    '
    Me.lblPlz.AutoSize = True
    Me.lblPlz.Location = New System.Drawing.Point(12, 169)
    Me.lblPlz.Name = "lblPlz"
    Me.lblPlz.Size = New System.Drawing.Size(23, 13)
    Me.lblPlz.TabIndex = 44
    Me.lblPlz.Text = "Plz"
    '
    'txtBetreiberTel
    '
    Me.txtBetreiberTel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtBetreiberTel.Location = New System.Drawing.Point(177, 215)
    Me.txtBetreiberTel.MaxLength = 50
    Me.txtBetreiberTel.Name = "txtBetreiberTel"
    Me.txtBetreiberTel.Size = New System.Drawing.Size(309, 21)
    Me.txtBetreiberTel.TabIndex = 7
    '
    'lblTel
    '
    Me.lblTel.AutoSize = True
    Me.lblTel.Location = New System.Drawing.Point(12, 223)
    Me.lblTel.Name = "lblTel"
    Me.lblTel.Size = New System.Drawing.Size(24, 13)
    Me.lblTel.TabIndex = 42
    Me.lblTel.Text = "Tel"
    '
    'txtBetreiberStrasse
    '
    Me.txtBetreiberStrasse.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtBetreiberStrasse.Location = New System.Drawing.Point(177, 134)
    Me.txtBetreiberStrasse.MaxLength = 35
    Me.txtBetreiberStrasse.Name = "txtBetreiberStrasse"
    Me.txtBetreiberStrasse.Size = New System.Drawing.Size(309, 21)
    Me.txtBetreiberStrasse.TabIndex = 4
    '
    'lblStrasse
    '
    Me.lblStrasse.AutoSize = True
    Me.lblStrasse.Location = New System.Drawing.Point(12, 142)
    Me.lblStrasse.Name = "lblStrasse"
    Me.lblStrasse.Size = New System.Drawing.Size(50, 13)
    Me.lblStrasse.TabIndex = 40
    Me.lblStrasse.Text = "Strasse"
    '
    'txtAnsprechpartner
    '
    Me.txtAnsprechpartner.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtAnsprechpartner.Location = New System.Drawing.Point(177, 108)
    Me.txtAnsprechpartner.MaxLength = 50
    Me.txtAnsprechpartner.Name = "txtAnsprechpartner"
    Me.txtAnsprechpartner.Size = New System.Drawing.Size(309, 21)
    Me.txtAnsprechpartner.TabIndex = 3
    '
    'lblAnsprechpartner
    '
    Me.lblAnsprechpartner.AutoSize = True
    Me.lblAnsprechpartner.Location = New System.Drawing.Point(12, 116)
    Me.lblAnsprechpartner.Name = "lblAnsprechpartner"
    Me.lblAnsprechpartner.Size = New System.Drawing.Size(102, 13)
    Me.lblAnsprechpartner.TabIndex = 38
    Me.lblAnsprechpartner.Text = "Ansprechpartner"
    '
    'txtBetreiberFax
    '
    Me.txtBetreiberFax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtBetreiberFax.Location = New System.Drawing.Point(177, 269)
    Me.txtBetreiberFax.MaxLength = 50
    Me.txtBetreiberFax.Name = "txtBetreiberFax"
    Me.txtBetreiberFax.Size = New System.Drawing.Size(309, 21)
    Me.txtBetreiberFax.TabIndex = 9
    '
    'lblFax
    '
    Me.lblFax.AutoSize = True
    Me.lblFax.Location = New System.Drawing.Point(12, 277)
    Me.lblFax.Name = "lblFax"
    Me.lblFax.Size = New System.Drawing.Size(27, 13)
    Me.lblFax.TabIndex = 36
    Me.lblFax.Text = "Fax"
    '
    'txtBetreiber2
    '
    Me.txtBetreiber2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtBetreiber2.Location = New System.Drawing.Point(177, 81)
    Me.txtBetreiber2.MaxLength = 150
    Me.txtBetreiber2.Name = "txtBetreiber2"
    Me.txtBetreiber2.Size = New System.Drawing.Size(309, 21)
    Me.txtBetreiber2.TabIndex = 2
    '
    'lblBetreiber2
    '
    Me.lblBetreiber2.AutoSize = True
    Me.lblBetreiber2.Location = New System.Drawing.Point(12, 89)
    Me.lblBetreiber2.Name = "lblBetreiber2"
    Me.lblBetreiber2.Size = New System.Drawing.Size(67, 13)
    Me.lblBetreiber2.TabIndex = 34
    Me.lblBetreiber2.Text = "Betreiber2"
    '
    'txtBetreiber1
    '
    Me.txtBetreiber1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtBetreiber1.Location = New System.Drawing.Point(177, 54)
    Me.txtBetreiber1.MaxLength = 150
    Me.txtBetreiber1.Name = "txtBetreiber1"
    Me.txtBetreiber1.Size = New System.Drawing.Size(309, 21)
    Me.txtBetreiber1.TabIndex = 1
    '
    'lblBetreiber1
    '
    Me.lblBetreiber1.AutoSize = True
    Me.lblBetreiber1.Location = New System.Drawing.Point(12, 62)
    Me.lblBetreiber1.Name = "lblBetreiber1"
    Me.lblBetreiber1.Size = New System.Drawing.Size(67, 13)
    Me.lblBetreiber1.TabIndex = 32
    Me.lblBetreiber1.Text = "Betreiber1"
    '
    'txtCode
    '
    Me.txtCode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtCode.Location = New System.Drawing.Point(666, 52)
    Me.txtCode.MaxLength = 20
    Me.txtCode.Name = "txtCode"
    Me.txtCode.Size = New System.Drawing.Size(80, 21)
    Me.txtCode.TabIndex = 14
    '
    'lblCode
    '
    Me.lblCode.AutoSize = True
    Me.lblCode.Location = New System.Drawing.Point(507, 60)
    Me.lblCode.Name = "lblCode"
    Me.lblCode.Size = New System.Drawing.Size(37, 13)
    Me.lblCode.TabIndex = 28
    Me.lblCode.Text = "Code"
    '
    'StatusStrip1
    '
    Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
    Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
    Me.StatusStrip1.Name = "StatusStrip1"
    Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
    Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
    Me.StatusStrip1.TabIndex = 214
    Me.StatusStrip1.Text = "StatusStrip1"
    '
    'ToolStripStatusLabel1
    '
    Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
    Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
    Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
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
    'PrintDialog1
    '
    Me.PrintDialog1.UseEXDialog = True
    '
    'TStrip1
    '
    Me.TStrip1.AllowItemReorder = True
    Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
    Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
    Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator6, Me.TSPrint, Me.ToolStripSeparator1, Me.TSListe, Me.ToolStripSeparator7, Me.TSDrohne, Me.ToolStripSeparator5, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSEinstellung, Me.TSInternet, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
    Me.TStrip1.Location = New System.Drawing.Point(0, 0)
    Me.TStrip1.Name = "TStrip1"
    Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
    Me.TStrip1.Size = New System.Drawing.Size(1008, 52)
    Me.TStrip1.TabIndex = 219
    Me.TStrip1.Text = "TS"
    '
    'TSNeu
    '
    Me.TSNeu.Image = CType(resources.GetObject("TSNeu.Image"), System.Drawing.Image)
    Me.TSNeu.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.TSNeu.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSNeu.Name = "TSNeu"
    Me.TSNeu.Size = New System.Drawing.Size(36, 49)
    Me.TSNeu.Text = "Neu"
    Me.TSNeu.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.TSNeu.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.TSNeu.ToolTipText = "Neu"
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
    'TSCancel
    '
    Me.TSCancel.Image = CType(resources.GetObject("TSCancel.Image"), System.Drawing.Image)
    Me.TSCancel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.TSCancel.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSCancel.Name = "TSCancel"
    Me.TSCancel.Size = New System.Drawing.Size(45, 49)
    Me.TSCancel.Text = "Cancel"
    Me.TSCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.TSCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'ToolStripSeparator6
    '
    Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
    Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
    '
    'TSPrint
    '
    Me.TSPrint.Image = CType(resources.GetObject("TSPrint.Image"), System.Drawing.Image)
    Me.TSPrint.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.TSPrint.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSPrint.Name = "TSPrint"
    Me.TSPrint.Size = New System.Drawing.Size(36, 49)
    Me.TSPrint.Text = "Print"
    Me.TSPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.TSPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.TSPrint.ToolTipText = "Hilfe"
    '
    'ToolStripSeparator1
    '
    Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
    Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
    '
    'TSListe
    '
    Me.TSListe.Image = CType(resources.GetObject("TSListe.Image"), System.Drawing.Image)
    Me.TSListe.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSListe.Name = "TSListe"
    Me.TSListe.Size = New System.Drawing.Size(36, 49)
    Me.TSListe.Text = "Liste"
    Me.TSListe.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'ToolStripSeparator7
    '
    Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
    Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 52)
    '
    'TSDrohne
    '
    Me.TSDrohne.Image = CType(resources.GetObject("TSDrohne.Image"), System.Drawing.Image)
    Me.TSDrohne.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSDrohne.Name = "TSDrohne"
    Me.TSDrohne.Size = New System.Drawing.Size(57, 49)
    Me.TSDrohne.Text = "Drohnen"
    Me.TSDrohne.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'ToolStripSeparator5
    '
    Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
    Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
    '
    'TSFirst
    '
    Me.TSFirst.Image = CType(resources.GetObject("TSFirst.Image"), System.Drawing.Image)
    Me.TSFirst.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.TSFirst.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSFirst.Name = "TSFirst"
    Me.TSFirst.Size = New System.Drawing.Size(36, 49)
    Me.TSFirst.Text = "First"
    Me.TSFirst.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.TSFirst.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.TSFirst.ToolTipText = "First"
    '
    'TSBack
    '
    Me.TSBack.Image = CType(resources.GetObject("TSBack.Image"), System.Drawing.Image)
    Me.TSBack.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.TSBack.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSBack.Name = "TSBack"
    Me.TSBack.Size = New System.Drawing.Size(36, 49)
    Me.TSBack.Text = "Back"
    Me.TSBack.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.TSBack.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.TSBack.ToolTipText = "Back"
    '
    'TSNext
    '
    Me.TSNext.Image = CType(resources.GetObject("TSNext.Image"), System.Drawing.Image)
    Me.TSNext.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.TSNext.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSNext.Name = "TSNext"
    Me.TSNext.Size = New System.Drawing.Size(36, 49)
    Me.TSNext.Text = "Next"
    Me.TSNext.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.TSNext.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'TSLast
    '
    Me.TSLast.Image = CType(resources.GetObject("TSLast.Image"), System.Drawing.Image)
    Me.TSLast.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.TSLast.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSLast.Name = "TSLast"
    Me.TSLast.Size = New System.Drawing.Size(36, 49)
    Me.TSLast.Text = "Last"
    Me.TSLast.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.TSLast.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    '
    'ToolStripSeparator3
    '
    Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
    Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
    '
    'TSEinstellung
    '
    Me.TSEinstellung.Image = CType(resources.GetObject("TSEinstellung.Image"), System.Drawing.Image)
    Me.TSEinstellung.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.TSEinstellung.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSEinstellung.Name = "TSEinstellung"
    Me.TSEinstellung.Size = New System.Drawing.Size(69, 49)
    Me.TSEinstellung.Text = "Einstellung"
    Me.TSEinstellung.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.TSEinstellung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.TSEinstellung.ToolTipText = "Hilfe"
    '
    'TSInternet
    '
    Me.TSInternet.Image = CType(resources.GetObject("TSInternet.Image"), System.Drawing.Image)
    Me.TSInternet.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.TSInternet.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSInternet.Name = "TSInternet"
    Me.TSInternet.Size = New System.Drawing.Size(52, 49)
    Me.TSInternet.Text = "Internet"
    Me.TSInternet.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.TSInternet.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.TSInternet.ToolTipText = "Hilfe"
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
    'frmZuchtBelegstelle
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1008, 730)
    Me.Controls.Add(Me.TStrip1)
    Me.Controls.Add(Me.StatusStrip1)
    Me.Controls.Add(Me.Group)
    Me.Controls.Add(Me.DGV)
    Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KeyPreview = True
    Me.MinimumSize = New System.Drawing.Size(1024, 768)
    Me.Name = "frmZuchtBelegstelle"
    Me.Text = "Belegstellen"
    CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Group.ResumeLayout(False)
    Me.Group.PerformLayout()
    Me.GroupPaarungstyp.ResumeLayout(False)
    Me.GroupPaarungstyp.PerformLayout()
    Me.StatusStrip1.ResumeLayout(False)
    Me.StatusStrip1.PerformLayout()
    CType(Me.BSAdressBelegstelle, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BindingSourceRassen, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BindingSourcePaarungstyp, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TStrip1.ResumeLayout(False)
    Me.TStrip1.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents DGV As System.Windows.Forms.DataGridView
  Friend WithEvents Group As System.Windows.Forms.GroupBox
  Friend WithEvents txtName As System.Windows.Forms.TextBox
  Friend WithEvents lblName As System.Windows.Forms.Label
  Friend WithEvents txtBetreiberOrt As System.Windows.Forms.TextBox
  Friend WithEvents lblOrt As System.Windows.Forms.Label
  Friend WithEvents txtBetreiberPlz As System.Windows.Forms.TextBox
  Friend WithEvents lblPlz As System.Windows.Forms.Label
  Friend WithEvents txtBetreiberTel As System.Windows.Forms.TextBox
  Friend WithEvents lblTel As System.Windows.Forms.Label
  Friend WithEvents txtBetreiberStrasse As System.Windows.Forms.TextBox
  Friend WithEvents lblStrasse As System.Windows.Forms.Label
  Friend WithEvents txtAnsprechpartner As System.Windows.Forms.TextBox
  Friend WithEvents lblAnsprechpartner As System.Windows.Forms.Label
  Friend WithEvents txtBetreiberFax As System.Windows.Forms.TextBox
  Friend WithEvents lblFax As System.Windows.Forms.Label
  Friend WithEvents txtBetreiber2 As System.Windows.Forms.TextBox
  Friend WithEvents lblBetreiber2 As System.Windows.Forms.Label
  Friend WithEvents txtBetreiber1 As System.Windows.Forms.TextBox
  Friend WithEvents lblBetreiber1 As System.Windows.Forms.Label
  Friend WithEvents txtCode As System.Windows.Forms.TextBox
  Friend WithEvents lblCode As System.Windows.Forms.Label
  Friend WithEvents txtSchutzkreis As System.Windows.Forms.TextBox
  Friend WithEvents lblSchutzkreis As System.Windows.Forms.Label
  Friend WithEvents txtZuchtrichtung As System.Windows.Forms.TextBox
  Friend WithEvents lblZuchtrichtung As System.Windows.Forms.Label
  Friend WithEvents txtVeterinär As System.Windows.Forms.TextBox
  Friend WithEvents lblVeterinär As System.Windows.Forms.Label
  Friend WithEvents lblBeschreibung As System.Windows.Forms.Label
  Friend WithEvents txtBeschreibung As System.Windows.Forms.TextBox
  Friend WithEvents txtTelMobil As System.Windows.Forms.TextBox
  Friend WithEvents lblMobil As System.Windows.Forms.Label
  Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
  Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
  Friend WithEvents BSAdressBelegstelle As System.Windows.Forms.BindingSource
  Friend WithEvents txtÖffnungszeiten As System.Windows.Forms.TextBox
  Friend WithEvents lblGebühr As System.Windows.Forms.Label
  Friend WithEvents lblÖffnungszeiten As System.Windows.Forms.Label
  Friend WithEvents lblRasse As System.Windows.Forms.Label
  Friend WithEvents txtMWK As System.Windows.Forms.TextBox
  Friend WithEvents txtEKW As System.Windows.Forms.TextBox
  Friend WithEvents chkMWK As System.Windows.Forms.CheckBox
  Friend WithEvents chkEwk As System.Windows.Forms.CheckBox
  Friend WithEvents txtBetreiberEMail As System.Windows.Forms.TextBox
  Friend WithEvents lblEMail As System.Windows.Forms.Label
  Friend WithEvents txtKurz As System.Windows.Forms.TextBox
  Friend WithEvents lblkurz As System.Windows.Forms.Label
  Friend WithEvents radioInsel As System.Windows.Forms.RadioButton
  Friend WithEvents radioLand As System.Windows.Forms.RadioButton
  Friend WithEvents txtRasse As System.Windows.Forms.ComboBox
  Friend WithEvents BindingSourceRassen As System.Windows.Forms.BindingSource
  Friend WithEvents chkBuckfast As System.Windows.Forms.CheckBox
  Friend WithEvents radioGebirge As System.Windows.Forms.RadioButton
  Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
  Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
  Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
  Friend WithEvents BindingSourcePaarungstyp As System.Windows.Forms.BindingSource
  Friend WithEvents GroupPaarungstyp As System.Windows.Forms.GroupBox
  Friend WithEvents radio2Linie As System.Windows.Forms.RadioButton
  Friend WithEvents radio2Rasse As System.Windows.Forms.RadioButton
  Friend WithEvents radio2Toleranz As System.Windows.Forms.RadioButton
  Friend WithEvents txtPaartyp As System.Windows.Forms.TextBox
  Friend WithEvents txtBelegLV As System.Windows.Forms.TextBox
  Friend WithEvents lblBelegLV As System.Windows.Forms.Label
  Friend WithEvents txtBelegNr As System.Windows.Forms.TextBox
  Friend WithEvents lblBelegNr As System.Windows.Forms.Label
  Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
  Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
  Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
  Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents TSListe As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents TSDrohne As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents TSFirst As System.Windows.Forms.ToolStripButton
  Friend WithEvents TSBack As System.Windows.Forms.ToolStripButton
  Friend WithEvents TSNext As System.Windows.Forms.ToolStripButton
  Friend WithEvents TSLast As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents TSEinstellung As System.Windows.Forms.ToolStripButton
  Friend WithEvents TSInternet As System.Windows.Forms.ToolStripButton
  Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
End Class
