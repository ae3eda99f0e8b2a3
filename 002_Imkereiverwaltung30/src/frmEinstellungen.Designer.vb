<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEinstellungen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEinstellungen))
        Me.OutBar1 = New sevSoft.OutBar()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BoxDesign = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnCellHighlightFore = New System.Windows.Forms.Button()
        Me.btnCellHighlight = New System.Windows.Forms.Button()
        Me.btnCellAlternatv = New System.Windows.Forms.Button()
        Me.btnCellDefault = New System.Windows.Forms.Button()
        Me.DGV5 = New System.Windows.Forms.DataGridView()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.rbtn4 = New System.Windows.Forms.RadioButton()
        Me.rbtn2 = New System.Windows.Forms.RadioButton()
        Me.rbtn3 = New System.Windows.Forms.RadioButton()
        Me.rbtn1 = New System.Windows.Forms.RadioButton()
        Me.DGV4 = New System.Windows.Forms.DataGridView()
        Me.DGV2 = New System.Windows.Forms.DataGridView()
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.DGV3 = New System.Windows.Forms.DataGridView()
        Me.BoxMedikamente = New System.Windows.Forms.GroupBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lblMedikament = New System.Windows.Forms.Label()
        Me.BoxEinstellungen = New System.Windows.Forms.GroupBox()
        Me.GroupVolksbeureteilung = New System.Windows.Forms.GroupBox()
        Me.radio6 = New System.Windows.Forms.RadioButton()
        Me.radio5 = New System.Windows.Forms.RadioButton()
        Me.radio4 = New System.Windows.Forms.RadioButton()
        Me.radioBuckfast = New System.Windows.Forms.RadioButton()
        Me.radioNormal = New System.Windows.Forms.RadioButton()
        Me.BoxAuftragsnummer = New System.Windows.Forms.GroupBox()
        Me.btnSaveAuftrag = New System.Windows.Forms.Button()
        Me.txtAuftragsNummer = New System.Windows.Forms.TextBox()
        Me.BoxArtikelnummer = New System.Windows.Forms.GroupBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.txtArtikelnummer = New System.Windows.Forms.TextBox()
        Me.chkUpdateCheck = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.chkHonigAutomatischbuchen = New System.Windows.Forms.CheckBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.BindingSourceEinstellung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceEinstellungen2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceRasse = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceGetCounter = New System.Windows.Forms.BindingSource(Me.components)
        Me.BoxDesign.SuspendLayout()
        CType(Me.DGV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxMedikamente.SuspendLayout()
        Me.BoxEinstellungen.SuspendLayout()
        Me.GroupVolksbeureteilung.SuspendLayout()
        Me.BoxAuftragsnummer.SuspendLayout()
        Me.BoxArtikelnummer.SuspendLayout()
        CType(Me.BindingSourceEinstellung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEinstellungen2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceRasse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceGetCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OutBar1
        '
        Me.OutBar1.BackColorFrom = System.Drawing.SystemColors.Control
        Me.OutBar1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutBar1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutBar1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutBar1.GroupBackColorGradientStyle = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.OutBar1.GroupBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(13, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.OutBar1.GroupBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutBar1.GroupFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutBar1.GroupStartUp = 1
        Me.OutBar1.GroupTextAlignment = sevSoft.OutBar.GroupItem.TextAlignment.Near
        Me.OutBar1.ItemBackColorGradientStyle = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.OutBar1.ItemBorderStyle = sevSoft.OutBar.MenuItem.BorderStyle.Fixed3D
        Me.OutBar1.ItemSize = New System.Drawing.Size(64, 64)
        Me.OutBar1.LoadDefaults = False
        Me.OutBar1.Location = New System.Drawing.Point(1, 2)
        Me.OutBar1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.OutBar1.Name = "OutBar1"
        Me.OutBar1.Size = New System.Drawing.Size(200, 570)
        Me.OutBar1.TabIndex = 3
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'BoxDesign
        '
        Me.BoxDesign.Controls.Add(Me.Button1)
        Me.BoxDesign.Controls.Add(Me.btnCellHighlightFore)
        Me.BoxDesign.Controls.Add(Me.btnCellHighlight)
        Me.BoxDesign.Controls.Add(Me.btnCellAlternatv)
        Me.BoxDesign.Controls.Add(Me.btnCellDefault)
        Me.BoxDesign.Controls.Add(Me.DGV5)
        Me.BoxDesign.Controls.Add(Me.CheckBox1)
        Me.BoxDesign.Controls.Add(Me.rbtn4)
        Me.BoxDesign.Controls.Add(Me.rbtn2)
        Me.BoxDesign.Controls.Add(Me.rbtn3)
        Me.BoxDesign.Controls.Add(Me.rbtn1)
        Me.BoxDesign.Controls.Add(Me.DGV4)
        Me.BoxDesign.Controls.Add(Me.DGV2)
        Me.BoxDesign.Controls.Add(Me.DGV1)
        Me.BoxDesign.Controls.Add(Me.DGV3)
        Me.BoxDesign.Location = New System.Drawing.Point(458, 12)
        Me.BoxDesign.Name = "BoxDesign"
        Me.BoxDesign.Size = New System.Drawing.Size(741, 640)
        Me.BoxDesign.TabIndex = 5
        Me.BoxDesign.TabStop = False
        Me.BoxDesign.Text = "Design"
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(312, 545)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(159, 51)
        Me.Button1.TabIndex = 49
        Me.Button1.Text = "Save my Colors"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnCellHighlightFore
        '
        Me.btnCellHighlightFore.Location = New System.Drawing.Point(312, 515)
        Me.btnCellHighlightFore.Name = "btnCellHighlightFore"
        Me.btnCellHighlightFore.Size = New System.Drawing.Size(159, 25)
        Me.btnCellHighlightFore.TabIndex = 48
        Me.btnCellHighlightFore.Text = "Highlight Fore-Color"
        Me.btnCellHighlightFore.UseVisualStyleBackColor = True
        '
        'btnCellHighlight
        '
        Me.btnCellHighlight.Location = New System.Drawing.Point(312, 484)
        Me.btnCellHighlight.Name = "btnCellHighlight"
        Me.btnCellHighlight.Size = New System.Drawing.Size(159, 25)
        Me.btnCellHighlight.TabIndex = 47
        Me.btnCellHighlight.Text = "Highlight Color"
        Me.btnCellHighlight.UseVisualStyleBackColor = True
        '
        'btnCellAlternatv
        '
        Me.btnCellAlternatv.Location = New System.Drawing.Point(312, 453)
        Me.btnCellAlternatv.Name = "btnCellAlternatv"
        Me.btnCellAlternatv.Size = New System.Drawing.Size(159, 25)
        Me.btnCellAlternatv.TabIndex = 46
        Me.btnCellAlternatv.Text = "Alternativ-Color"
        Me.btnCellAlternatv.UseVisualStyleBackColor = True
        '
        'btnCellDefault
        '
        Me.btnCellDefault.Location = New System.Drawing.Point(312, 422)
        Me.btnCellDefault.Name = "btnCellDefault"
        Me.btnCellDefault.Size = New System.Drawing.Size(159, 25)
        Me.btnCellDefault.TabIndex = 45
        Me.btnCellDefault.Text = "Cell- Back-Color"
        Me.btnCellDefault.UseVisualStyleBackColor = True
        '
        'DGV5
        '
        Me.DGV5.AllowUserToAddRows = False
        Me.DGV5.AllowUserToDeleteRows = False
        Me.DGV5.AllowUserToResizeColumns = False
        Me.DGV5.AllowUserToResizeRows = False
        Me.DGV5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV5.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV5.Location = New System.Drawing.Point(6, 422)
        Me.DGV5.Name = "DGV5"
        Me.DGV5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV5.Size = New System.Drawing.Size(300, 200)
        Me.DGV5.TabIndex = 44
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(312, 602)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox1.TabIndex = 8
        Me.CheckBox1.Text = "Fett - Schrift"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'rbtn4
        '
        Me.rbtn4.AutoSize = True
        Me.rbtn4.Location = New System.Drawing.Point(682, 216)
        Me.rbtn4.Name = "rbtn4"
        Me.rbtn4.Size = New System.Drawing.Size(14, 13)
        Me.rbtn4.TabIndex = 7
        Me.rbtn4.TabStop = True
        Me.rbtn4.UseVisualStyleBackColor = True
        '
        'rbtn2
        '
        Me.rbtn2.AutoSize = True
        Me.rbtn2.Location = New System.Drawing.Point(682, 10)
        Me.rbtn2.Name = "rbtn2"
        Me.rbtn2.Size = New System.Drawing.Size(14, 13)
        Me.rbtn2.TabIndex = 6
        Me.rbtn2.TabStop = True
        Me.rbtn2.UseVisualStyleBackColor = True
        '
        'rbtn3
        '
        Me.rbtn3.AutoSize = True
        Me.rbtn3.Location = New System.Drawing.Point(312, 216)
        Me.rbtn3.Name = "rbtn3"
        Me.rbtn3.Size = New System.Drawing.Size(14, 13)
        Me.rbtn3.TabIndex = 5
        Me.rbtn3.TabStop = True
        Me.rbtn3.UseVisualStyleBackColor = True
        '
        'rbtn1
        '
        Me.rbtn1.AutoSize = True
        Me.rbtn1.Location = New System.Drawing.Point(312, 10)
        Me.rbtn1.Name = "rbtn1"
        Me.rbtn1.Size = New System.Drawing.Size(14, 13)
        Me.rbtn1.TabIndex = 4
        Me.rbtn1.TabStop = True
        Me.rbtn1.UseVisualStyleBackColor = True
        '
        'DGV4
        '
        Me.DGV4.AllowUserToAddRows = False
        Me.DGV4.AllowUserToDeleteRows = False
        Me.DGV4.AllowUserToResizeColumns = False
        Me.DGV4.AllowUserToResizeRows = False
        Me.DGV4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV4.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV4.Location = New System.Drawing.Point(376, 216)
        Me.DGV4.Name = "DGV4"
        Me.DGV4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV4.Size = New System.Drawing.Size(300, 200)
        Me.DGV4.TabIndex = 3
        '
        'DGV2
        '
        Me.DGV2.AllowUserToAddRows = False
        Me.DGV2.AllowUserToDeleteRows = False
        Me.DGV2.AllowUserToResizeColumns = False
        Me.DGV2.AllowUserToResizeRows = False
        Me.DGV2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV2.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV2.Location = New System.Drawing.Point(376, 10)
        Me.DGV2.Name = "DGV2"
        Me.DGV2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV2.Size = New System.Drawing.Size(300, 200)
        Me.DGV2.TabIndex = 2
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeColumns = False
        Me.DGV1.AllowUserToResizeRows = False
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV1.Location = New System.Drawing.Point(6, 10)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV1.Size = New System.Drawing.Size(300, 200)
        Me.DGV1.TabIndex = 1
        '
        'DGV3
        '
        Me.DGV3.AllowUserToAddRows = False
        Me.DGV3.AllowUserToDeleteRows = False
        Me.DGV3.AllowUserToResizeColumns = False
        Me.DGV3.AllowUserToResizeRows = False
        Me.DGV3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV3.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV3.Location = New System.Drawing.Point(6, 216)
        Me.DGV3.Name = "DGV3"
        Me.DGV3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV3.Size = New System.Drawing.Size(300, 200)
        Me.DGV3.TabIndex = 0
        '
        'BoxMedikamente
        '
        Me.BoxMedikamente.Controls.Add(Me.CheckBox4)
        Me.BoxMedikamente.Controls.Add(Me.TextBox1)
        Me.BoxMedikamente.Controls.Add(Me.lblMedikament)
        Me.BoxMedikamente.Location = New System.Drawing.Point(977, 28)
        Me.BoxMedikamente.Name = "BoxMedikamente"
        Me.BoxMedikamente.Size = New System.Drawing.Size(608, 398)
        Me.BoxMedikamente.TabIndex = 7
        Me.BoxMedikamente.TabStop = False
        Me.BoxMedikamente.Text = "Medikamente"
        Me.BoxMedikamente.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(28, 313)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(57, 17)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "Varroa"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(124, 274)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(288, 22)
        Me.TextBox1.TabIndex = 2
        '
        'lblMedikament
        '
        Me.lblMedikament.AutoSize = True
        Me.lblMedikament.Location = New System.Drawing.Point(25, 282)
        Me.lblMedikament.Name = "lblMedikament"
        Me.lblMedikament.Size = New System.Drawing.Size(83, 14)
        Me.lblMedikament.TabIndex = 1
        Me.lblMedikament.Text = "Medikament"
        '
        'BoxEinstellungen
        '
        Me.BoxEinstellungen.Controls.Add(Me.GroupVolksbeureteilung)
        Me.BoxEinstellungen.Controls.Add(Me.radioBuckfast)
        Me.BoxEinstellungen.Controls.Add(Me.radioNormal)
        Me.BoxEinstellungen.Controls.Add(Me.BoxAuftragsnummer)
        Me.BoxEinstellungen.Controls.Add(Me.BoxArtikelnummer)
        Me.BoxEinstellungen.Controls.Add(Me.chkUpdateCheck)
        Me.BoxEinstellungen.Controls.Add(Me.CheckBox3)
        Me.BoxEinstellungen.Controls.Add(Me.CheckBox2)
        Me.BoxEinstellungen.Controls.Add(Me.chkHonigAutomatischbuchen)
        Me.BoxEinstellungen.Location = New System.Drawing.Point(208, 54)
        Me.BoxEinstellungen.Name = "BoxEinstellungen"
        Me.BoxEinstellungen.Size = New System.Drawing.Size(724, 692)
        Me.BoxEinstellungen.TabIndex = 6
        Me.BoxEinstellungen.TabStop = False
        Me.BoxEinstellungen.Text = "Einstellungen"
        '
        'GroupVolksbeureteilung
        '
        Me.GroupVolksbeureteilung.Controls.Add(Me.radio6)
        Me.GroupVolksbeureteilung.Controls.Add(Me.radio5)
        Me.GroupVolksbeureteilung.Controls.Add(Me.radio4)
        Me.GroupVolksbeureteilung.Location = New System.Drawing.Point(17, 392)
        Me.GroupVolksbeureteilung.Name = "GroupVolksbeureteilung"
        Me.GroupVolksbeureteilung.Size = New System.Drawing.Size(364, 102)
        Me.GroupVolksbeureteilung.TabIndex = 250
        Me.GroupVolksbeureteilung.TabStop = False
        Me.GroupVolksbeureteilung.Text = "Volksbeurteilung"
        '
        'radio6
        '
        Me.radio6.AutoSize = True
        Me.radio6.Location = New System.Drawing.Point(13, 67)
        Me.radio6.Name = "radio6"
        Me.radio6.Size = New System.Drawing.Size(68, 17)
        Me.radio6.TabIndex = 2
        Me.radio6.TabStop = True
        Me.radio6.Text = "System 6"
        Me.radio6.UseVisualStyleBackColor = True
        '
        'radio5
        '
        Me.radio5.AutoSize = True
        Me.radio5.Location = New System.Drawing.Point(13, 43)
        Me.radio5.Name = "radio5"
        Me.radio5.Size = New System.Drawing.Size(68, 17)
        Me.radio5.TabIndex = 1
        Me.radio5.TabStop = True
        Me.radio5.Text = "System 5"
        Me.radio5.UseVisualStyleBackColor = True
        '
        'radio4
        '
        Me.radio4.AutoSize = True
        Me.radio4.Checked = True
        Me.radio4.Location = New System.Drawing.Point(13, 19)
        Me.radio4.Name = "radio4"
        Me.radio4.Size = New System.Drawing.Size(68, 17)
        Me.radio4.TabIndex = 0
        Me.radio4.TabStop = True
        Me.radio4.Text = "System 4"
        Me.radio4.UseVisualStyleBackColor = True
        '
        'radioBuckfast
        '
        Me.radioBuckfast.AutoSize = True
        Me.radioBuckfast.Location = New System.Drawing.Point(18, 92)
        Me.radioBuckfast.Name = "radioBuckfast"
        Me.radioBuckfast.Size = New System.Drawing.Size(192, 17)
        Me.radioBuckfast.TabIndex = 249
        Me.radioBuckfast.TabStop = True
        Me.radioBuckfast.Text = "Bevorzugte Darstellung >Buckfast<"
        Me.radioBuckfast.UseVisualStyleBackColor = True
        '
        'radioNormal
        '
        Me.radioNormal.AutoSize = True
        Me.radioNormal.Location = New System.Drawing.Point(17, 54)
        Me.radioNormal.Name = "radioNormal"
        Me.radioNormal.Size = New System.Drawing.Size(187, 30)
        Me.radioNormal.TabIndex = 248
        Me.radioNormal.TabStop = True
        Me.radioNormal.Text = "Bevorzugte Darstellung >Standard" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<"
        Me.radioNormal.UseVisualStyleBackColor = True
        '
        'BoxAuftragsnummer
        '
        Me.BoxAuftragsnummer.Controls.Add(Me.btnSaveAuftrag)
        Me.BoxAuftragsnummer.Controls.Add(Me.txtAuftragsNummer)
        Me.BoxAuftragsnummer.Location = New System.Drawing.Point(18, 264)
        Me.BoxAuftragsnummer.Name = "BoxAuftragsnummer"
        Me.BoxAuftragsnummer.Size = New System.Drawing.Size(209, 115)
        Me.BoxAuftragsnummer.TabIndex = 247
        Me.BoxAuftragsnummer.TabStop = False
        Me.BoxAuftragsnummer.Text = "Auftragsnummer setzen"
        '
        'btnSaveAuftrag
        '
        Me.btnSaveAuftrag.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveAuftrag.Image = CType(resources.GetObject("btnSaveAuftrag.Image"), System.Drawing.Image)
        Me.btnSaveAuftrag.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveAuftrag.Location = New System.Drawing.Point(6, 51)
        Me.btnSaveAuftrag.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnSaveAuftrag.Name = "btnSaveAuftrag"
        Me.btnSaveAuftrag.Size = New System.Drawing.Size(193, 57)
        Me.btnSaveAuftrag.TabIndex = 249
        Me.btnSaveAuftrag.Text = "Speichern"
        Me.btnSaveAuftrag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveAuftrag.UseVisualStyleBackColor = True
        '
        'txtAuftragsNummer
        '
        Me.txtAuftragsNummer.Location = New System.Drawing.Point(6, 22)
        Me.txtAuftragsNummer.Name = "txtAuftragsNummer"
        Me.txtAuftragsNummer.Size = New System.Drawing.Size(193, 22)
        Me.txtAuftragsNummer.TabIndex = 247
        '
        'BoxArtikelnummer
        '
        Me.BoxArtikelnummer.Controls.Add(Me.btnSave)
        Me.BoxArtikelnummer.Controls.Add(Me.txtArtikelnummer)
        Me.BoxArtikelnummer.Location = New System.Drawing.Point(18, 133)
        Me.BoxArtikelnummer.Name = "BoxArtikelnummer"
        Me.BoxArtikelnummer.Size = New System.Drawing.Size(209, 115)
        Me.BoxArtikelnummer.TabIndex = 246
        Me.BoxArtikelnummer.TabStop = False
        Me.BoxArtikelnummer.Text = "Artikelnummer setzen"
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.Location = New System.Drawing.Point(6, 51)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(193, 57)
        Me.btnSave.TabIndex = 249
        Me.btnSave.Text = "Speichern"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'txtArtikelnummer
        '
        Me.txtArtikelnummer.Location = New System.Drawing.Point(6, 22)
        Me.txtArtikelnummer.Name = "txtArtikelnummer"
        Me.txtArtikelnummer.Size = New System.Drawing.Size(193, 22)
        Me.txtArtikelnummer.TabIndex = 247
        '
        'chkUpdateCheck
        '
        Me.chkUpdateCheck.AutoSize = True
        Me.chkUpdateCheck.Location = New System.Drawing.Point(17, 30)
        Me.chkUpdateCheck.Name = "chkUpdateCheck"
        Me.chkUpdateCheck.Size = New System.Drawing.Size(189, 17)
        Me.chkUpdateCheck.TabIndex = 211
        Me.chkUpdateCheck.Text = "Update beim Programmstart prüfen"
        Me.chkUpdateCheck.UseVisualStyleBackColor = True
        Me.chkUpdateCheck.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(341, 77)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(229, 17)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Futter Automatisch aus dem  Lager buchen"
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox3.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(341, 53)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(327, 17)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Futter Automatisch aus dem  Lager buchen(wenn Volkbuchung)"
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'chkHonigAutomatischbuchen
        '
        Me.chkHonigAutomatischbuchen.AutoSize = True
        Me.chkHonigAutomatischbuchen.Location = New System.Drawing.Point(341, 29)
        Me.chkHonigAutomatischbuchen.Name = "chkHonigAutomatischbuchen"
        Me.chkHonigAutomatischbuchen.Size = New System.Drawing.Size(298, 17)
        Me.chkHonigAutomatischbuchen.TabIndex = 0
        Me.chkHonigAutomatischbuchen.Text = "Honig Automatisch ins Lager buchen(wenn Volkbuchung)"
        Me.chkHonigAutomatischbuchen.UseVisualStyleBackColor = True
        Me.chkHonigAutomatischbuchen.Visible = False
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        Me.ColorDialog1.SolidColorOnly = True
        '
        'BindingSourceEinstellung
        '
        '
        'BindingSourceEinstellungen2
        '
        '
        'BindingSource1
        '
        '
        'BindingSourceGetCounter
        '
        '
        'frmEinstellungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.BoxEinstellungen)
        Me.Controls.Add(Me.BoxMedikamente)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.OutBar1)
        Me.Controls.Add(Me.BoxDesign)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmEinstellungen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmEinstellungen"
        Me.BoxDesign.ResumeLayout(False)
        Me.BoxDesign.PerformLayout()
        CType(Me.DGV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxMedikamente.ResumeLayout(False)
        Me.BoxMedikamente.PerformLayout()
        Me.BoxEinstellungen.ResumeLayout(False)
        Me.BoxEinstellungen.PerformLayout()
        Me.GroupVolksbeureteilung.ResumeLayout(False)
        Me.GroupVolksbeureteilung.PerformLayout()
        Me.BoxAuftragsnummer.ResumeLayout(False)
        Me.BoxAuftragsnummer.PerformLayout()
        Me.BoxArtikelnummer.ResumeLayout(False)
        Me.BoxArtikelnummer.PerformLayout()
        CType(Me.BindingSourceEinstellung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEinstellungen2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceRasse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceGetCounter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OutBar1 As sevSoft.OutBar
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents BoxDesign As System.Windows.Forms.GroupBox
    Friend WithEvents DGV3 As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSourceEinstellung As System.Windows.Forms.BindingSource
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents DGV4 As System.Windows.Forms.DataGridView
    Friend WithEvents DGV2 As System.Windows.Forms.DataGridView
    Friend WithEvents rbtn4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn1 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents BoxEinstellungen As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkHonigAutomatischbuchen As System.Windows.Forms.CheckBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents BindingSourceEinstellungen2 As System.Windows.Forms.BindingSource
    Friend WithEvents DGV5 As System.Windows.Forms.DataGridView
    Friend WithEvents btnCellHighlightFore As System.Windows.Forms.Button
    Friend WithEvents btnCellHighlight As System.Windows.Forms.Button
    Friend WithEvents btnCellAlternatv As System.Windows.Forms.Button
    Friend WithEvents btnCellDefault As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BoxMedikamente As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lblMedikament As System.Windows.Forms.Label
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents chkUpdateCheck As System.Windows.Forms.CheckBox
    Friend WithEvents BindingSourceRasse As System.Windows.Forms.BindingSource
    Friend WithEvents BoxArtikelnummer As System.Windows.Forms.GroupBox
    Friend WithEvents txtArtikelnummer As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents BindingSourceGetCounter As System.Windows.Forms.BindingSource
    Friend WithEvents BoxAuftragsnummer As System.Windows.Forms.GroupBox
    Friend WithEvents btnSaveAuftrag As System.Windows.Forms.Button
    Friend WithEvents txtAuftragsNummer As System.Windows.Forms.TextBox
    Friend WithEvents radioBuckfast As System.Windows.Forms.RadioButton
    Friend WithEvents radioNormal As System.Windows.Forms.RadioButton
    Friend WithEvents GroupVolksbeureteilung As System.Windows.Forms.GroupBox
    Friend WithEvents radio6 As System.Windows.Forms.RadioButton
    Friend WithEvents radio5 As System.Windows.Forms.RadioButton
    Friend WithEvents radio4 As System.Windows.Forms.RadioButton
End Class
