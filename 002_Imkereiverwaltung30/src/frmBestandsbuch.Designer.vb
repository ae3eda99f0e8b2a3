<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBestandsbuch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBestandsbuch))
        Me.DGVBestandsbuch = New System.Windows.Forms.DataGridView()
        Me.BSBestandsbuch = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtDatumAbgabe = New System.Windows.Forms.TextBox()
        Me.lblBelegDatum = New System.Windows.Forms.Label()
        Me.txtBelegNr = New System.Windows.Forms.TextBox()
        Me.lblBelegTierarzt = New System.Windows.Forms.Label()
        Me.txtAnwender = New System.Windows.Forms.TextBox()
        Me.lblAnwender = New System.Windows.Forms.Label()
        Me.BSMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtAnwenderName = New System.Windows.Forms.TextBox()
        Me.txtNameundAdresse = New System.Windows.Forms.TextBox()
        Me.txtOrt = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.JahrTextBox = New System.Windows.Forms.TextBox()
        Me.BSEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSGeschäftsjahr = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BSKrankheiten = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSKrankheitsbehandlung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSStand = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtStandID = New System.Windows.Forms.TextBox()
        Me.txtAnzahl = New System.Windows.Forms.TextBox()
        Me.txtVolkID = New System.Windows.Forms.TextBox()
        Me.txtWartezeitTageHelp = New System.Windows.Forms.TextBox()
        Me.BoxKrankheitsbehandlung = New System.Windows.Forms.GroupBox()
        Me.txtDatum = New System.Windows.Forms.DateTimePicker()
        Me.lblVolk = New System.Windows.Forms.Label()
        Me.ComboVolk = New System.Windows.Forms.ComboBox()
        Me.txtMengeHelp = New System.Windows.Forms.TextBox()
        Me.lblKostenEinheit = New System.Windows.Forms.Label()
        Me.lblKostenBehandlung = New System.Windows.Forms.Label()
        Me.txtMengeneinheitHelp = New System.Windows.Forms.TextBox()
        Me.txtBehandlungText = New System.Windows.Forms.TextBox()
        Me.txtStand = New System.Windows.Forms.ComboBox()
        Me.lblBehandlung = New System.Windows.Forms.Label()
        Me.lblStand = New System.Windows.Forms.Label()
        Me.txtKostenAnwendung = New System.Windows.Forms.TextBox()
        Me.txtKostenJe1000 = New System.Windows.Forms.TextBox()
        Me.txtMengeneinheit = New System.Windows.Forms.TextBox()
        Me.lblMengeneinheit = New System.Windows.Forms.Label()
        Me.txtMedikament = New System.Windows.Forms.ComboBox()
        Me.txtKrankheit = New System.Windows.Forms.ComboBox()
        Me.txtBemerkung = New System.Windows.Forms.TextBox()
        Me.lblBemerkung = New System.Windows.Forms.Label()
        Me.txtMenge = New System.Windows.Forms.TextBox()
        Me.lblMenge = New System.Windows.Forms.Label()
        Me.txtWartezeit = New System.Windows.Forms.TextBox()
        Me.lblWartezeit = New System.Windows.Forms.Label()
        Me.lblMedikament = New System.Windows.Forms.Label()
        Me.lblJahr = New System.Windows.Forms.Label()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.txtJahr = New System.Windows.Forms.TextBox()
        Me.lblKrankheit = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.BSVolk = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtBeuteHelp = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSPrint = New System.Windows.Forms.ToolStripButton()
        Me.TSPrint2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSKrankheit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSFirst = New System.Windows.Forms.ToolStripButton()
        Me.TSBack = New System.Windows.Forms.ToolStripButton()
        Me.TSNext = New System.Windows.Forms.ToolStripButton()
        Me.TSLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSEinstellung = New System.Windows.Forms.ToolStripButton()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSPrint1 = New System.Windows.Forms.ToolStripButton()
        CType(Me.DGVBestandsbuch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSBestandsbuch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        CType(Me.BSEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSGeschäftsjahr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSKrankheiten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSKrankheitsbehandlung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSStand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxKrankheitsbehandlung.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.BSVolk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGVBestandsbuch
        '
        Me.DGVBestandsbuch.AllowUserToAddRows = False
        Me.DGVBestandsbuch.AllowUserToDeleteRows = False
        Me.DGVBestandsbuch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DGVBestandsbuch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVBestandsbuch.Location = New System.Drawing.Point(10, 150)
        Me.DGVBestandsbuch.Name = "DGVBestandsbuch"
        Me.DGVBestandsbuch.Size = New System.Drawing.Size(986, 234)
        Me.DGVBestandsbuch.TabIndex = 0
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(15, 71)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(146, 13)
        Me.lblName.TabIndex = 179
        Me.lblName.Text = "Name des Bienenhalters"
        '
        'txtDatumAbgabe
        '
        Me.txtDatumAbgabe.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatumAbgabe.Location = New System.Drawing.Point(673, 94)
        Me.txtDatumAbgabe.MaxLength = 10
        Me.txtDatumAbgabe.Name = "txtDatumAbgabe"
        Me.txtDatumAbgabe.Size = New System.Drawing.Size(85, 21)
        Me.txtDatumAbgabe.TabIndex = 1
        '
        'lblBelegDatum
        '
        Me.lblBelegDatum.AutoSize = True
        Me.lblBelegDatum.Location = New System.Drawing.Point(427, 101)
        Me.lblBelegDatum.Name = "lblBelegDatum"
        Me.lblBelegDatum.Size = New System.Drawing.Size(137, 13)
        Me.lblBelegDatum.TabIndex = 185
        Me.lblBelegDatum.Text = "Datum Abgabe - Beleg"
        '
        'txtBelegNr
        '
        Me.txtBelegNr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBelegNr.Location = New System.Drawing.Point(673, 68)
        Me.txtBelegNr.MaxLength = 50
        Me.txtBelegNr.Name = "txtBelegNr"
        Me.txtBelegNr.Size = New System.Drawing.Size(198, 21)
        Me.txtBelegNr.TabIndex = 0
        '
        'lblBelegTierarzt
        '
        Me.lblBelegTierarzt.AutoSize = True
        Me.lblBelegTierarzt.Location = New System.Drawing.Point(427, 75)
        Me.lblBelegTierarzt.Name = "lblBelegTierarzt"
        Me.lblBelegTierarzt.Size = New System.Drawing.Size(136, 13)
        Me.lblBelegTierarzt.TabIndex = 183
        Me.lblBelegTierarzt.Text = "Tierärztlicher Beleg-Nr"
        '
        'txtAnwender
        '
        Me.txtAnwender.Location = New System.Drawing.Point(856, 236)
        Me.txtAnwender.Name = "txtAnwender"
        Me.txtAnwender.Size = New System.Drawing.Size(106, 21)
        Me.txtAnwender.TabIndex = 187
        Me.txtAnwender.Visible = False
        '
        'lblAnwender
        '
        Me.lblAnwender.AutoSize = True
        Me.lblAnwender.Location = New System.Drawing.Point(15, 97)
        Me.lblAnwender.Name = "lblAnwender"
        Me.lblAnwender.Size = New System.Drawing.Size(64, 13)
        Me.lblAnwender.TabIndex = 188
        Me.lblAnwender.Text = "Anwender"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(856, 209)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(106, 21)
        Me.txtName.TabIndex = 180
        Me.txtName.Visible = False
        '
        'txtAnwenderName
        '
        Me.txtAnwenderName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnwenderName.Location = New System.Drawing.Point(167, 94)
        Me.txtAnwenderName.MaxLength = 35
        Me.txtAnwenderName.Name = "txtAnwenderName"
        Me.txtAnwenderName.Size = New System.Drawing.Size(241, 21)
        Me.txtAnwenderName.TabIndex = 190
        '
        'txtNameundAdresse
        '
        Me.txtNameundAdresse.Enabled = False
        Me.txtNameundAdresse.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNameundAdresse.Location = New System.Drawing.Point(167, 68)
        Me.txtNameundAdresse.MaxLength = 70
        Me.txtNameundAdresse.Name = "txtNameundAdresse"
        Me.txtNameundAdresse.Size = New System.Drawing.Size(240, 21)
        Me.txtNameundAdresse.TabIndex = 189
        '
        'txtOrt
        '
        Me.txtOrt.Location = New System.Drawing.Point(856, 263)
        Me.txtOrt.Name = "txtOrt"
        Me.txtOrt.Size = New System.Drawing.Size(106, 21)
        Me.txtOrt.TabIndex = 191
        Me.txtOrt.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(10, 120)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1025, 28)
        Me.TabControl1.TabIndex = 192
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1017, 2)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'JahrTextBox
        '
        Me.JahrTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JahrTextBox.Location = New System.Drawing.Point(856, 154)
        Me.JahrTextBox.Name = "JahrTextBox"
        Me.JahrTextBox.Size = New System.Drawing.Size(140, 21)
        Me.JahrTextBox.TabIndex = 193
        Me.JahrTextBox.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(827, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 194
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'txtStandID
        '
        Me.txtStandID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStandID.Location = New System.Drawing.Point(-54, -100)
        Me.txtStandID.Name = "txtStandID"
        Me.txtStandID.Size = New System.Drawing.Size(140, 21)
        Me.txtStandID.TabIndex = 203
        '
        'txtAnzahl
        '
        Me.txtAnzahl.Enabled = False
        Me.txtAnzahl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnzahl.Location = New System.Drawing.Point(856, 290)
        Me.txtAnzahl.Name = "txtAnzahl"
        Me.txtAnzahl.Size = New System.Drawing.Size(60, 22)
        Me.txtAnzahl.TabIndex = 209
        Me.txtAnzahl.Text = "0"
        Me.txtAnzahl.Visible = False
        '
        'txtVolkID
        '
        Me.txtVolkID.Enabled = False
        Me.txtVolkID.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVolkID.Location = New System.Drawing.Point(-50, -50)
        Me.txtVolkID.Name = "txtVolkID"
        Me.txtVolkID.Size = New System.Drawing.Size(60, 22)
        Me.txtVolkID.TabIndex = 210
        Me.txtVolkID.Text = "0"
        '
        'txtWartezeitTageHelp
        '
        Me.txtWartezeitTageHelp.Enabled = False
        Me.txtWartezeitTageHelp.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWartezeitTageHelp.Location = New System.Drawing.Point(-200, -200)
        Me.txtWartezeitTageHelp.Name = "txtWartezeitTageHelp"
        Me.txtWartezeitTageHelp.Size = New System.Drawing.Size(60, 22)
        Me.txtWartezeitTageHelp.TabIndex = 211
        Me.txtWartezeitTageHelp.Text = "0"
        '
        'BoxKrankheitsbehandlung
        '
        Me.BoxKrankheitsbehandlung.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtDatum)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtWartezeitTageHelp)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblVolk)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.ComboVolk)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtMengeHelp)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblKostenEinheit)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblKostenBehandlung)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtMengeneinheitHelp)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtBehandlungText)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtStand)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblBehandlung)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblStand)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtKostenAnwendung)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtKostenJe1000)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtMengeneinheit)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblMengeneinheit)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtVolkID)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtMedikament)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtKrankheit)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtStandID)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtBemerkung)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblBemerkung)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtMenge)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblMenge)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtWartezeit)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblWartezeit)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblMedikament)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblJahr)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblDatum)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.txtJahr)
        Me.BoxKrankheitsbehandlung.Controls.Add(Me.lblKrankheit)
        Me.BoxKrankheitsbehandlung.Location = New System.Drawing.Point(10, 400)
        Me.BoxKrankheitsbehandlung.Name = "BoxKrankheitsbehandlung"
        Me.BoxKrankheitsbehandlung.Size = New System.Drawing.Size(986, 292)
        Me.BoxKrankheitsbehandlung.TabIndex = 212
        Me.BoxKrankheitsbehandlung.TabStop = False
        Me.BoxKrankheitsbehandlung.Text = "Krankheitsbehandlung"
        '
        'txtDatum
        '
        Me.txtDatum.CustomFormat = "dd.M.yyyy"
        Me.txtDatum.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtDatum.Location = New System.Drawing.Point(259, 16)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(100, 21)
        Me.txtDatum.TabIndex = 260
        '
        'lblVolk
        '
        Me.lblVolk.AutoSize = True
        Me.lblVolk.Location = New System.Drawing.Point(347, 52)
        Me.lblVolk.Name = "lblVolk"
        Me.lblVolk.Size = New System.Drawing.Size(32, 13)
        Me.lblVolk.TabIndex = 237
        Me.lblVolk.Text = "Volk"
        '
        'ComboVolk
        '
        Me.ComboVolk.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboVolk.FormattingEnabled = True
        Me.ComboVolk.Location = New System.Drawing.Point(476, 45)
        Me.ComboVolk.MaxLength = 35
        Me.ComboVolk.Name = "ComboVolk"
        Me.ComboVolk.Size = New System.Drawing.Size(214, 21)
        Me.ComboVolk.TabIndex = 236
        '
        'txtMengeHelp
        '
        Me.txtMengeHelp.Enabled = False
        Me.txtMengeHelp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengeHelp.Location = New System.Drawing.Point(436, 206)
        Me.txtMengeHelp.Name = "txtMengeHelp"
        Me.txtMengeHelp.Size = New System.Drawing.Size(61, 21)
        Me.txtMengeHelp.TabIndex = 235
        Me.txtMengeHelp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblKostenEinheit
        '
        Me.lblKostenEinheit.AutoSize = True
        Me.lblKostenEinheit.Location = New System.Drawing.Point(347, 156)
        Me.lblKostenEinheit.Name = "lblKostenEinheit"
        Me.lblKostenEinheit.Size = New System.Drawing.Size(88, 13)
        Me.lblKostenEinheit.TabIndex = 234
        Me.lblKostenEinheit.Text = "Kosten Einheit"
        '
        'lblKostenBehandlung
        '
        Me.lblKostenBehandlung.AutoSize = True
        Me.lblKostenBehandlung.Location = New System.Drawing.Point(347, 183)
        Me.lblKostenBehandlung.Name = "lblKostenBehandlung"
        Me.lblKostenBehandlung.Size = New System.Drawing.Size(117, 13)
        Me.lblKostenBehandlung.TabIndex = 233
        Me.lblKostenBehandlung.Text = "Kosten Behandlung"
        '
        'txtMengeneinheitHelp
        '
        Me.txtMengeneinheitHelp.Enabled = False
        Me.txtMengeneinheitHelp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengeneinheitHelp.Location = New System.Drawing.Point(259, 206)
        Me.txtMengeneinheitHelp.MaxLength = 10
        Me.txtMengeneinheitHelp.Name = "txtMengeneinheitHelp"
        Me.txtMengeneinheitHelp.Size = New System.Drawing.Size(60, 21)
        Me.txtMengeneinheitHelp.TabIndex = 8
        Me.txtMengeneinheitHelp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBehandlungText
        '
        Me.txtBehandlungText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBehandlungText.Location = New System.Drawing.Point(259, 233)
        Me.txtBehandlungText.MaxLength = 35
        Me.txtBehandlungText.Name = "txtBehandlungText"
        Me.txtBehandlungText.Size = New System.Drawing.Size(315, 21)
        Me.txtBehandlungText.TabIndex = 5
        '
        'txtStand
        '
        Me.txtStand.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStand.FormattingEnabled = True
        Me.txtStand.Location = New System.Drawing.Point(259, 71)
        Me.txtStand.MaxLength = 50
        Me.txtStand.Name = "txtStand"
        Me.txtStand.Size = New System.Drawing.Size(316, 21)
        Me.txtStand.TabIndex = 2
        '
        'lblBehandlung
        '
        Me.lblBehandlung.AutoSize = True
        Me.lblBehandlung.Location = New System.Drawing.Point(7, 241)
        Me.lblBehandlung.Name = "lblBehandlung"
        Me.lblBehandlung.Size = New System.Drawing.Size(148, 13)
        Me.lblBehandlung.TabIndex = 230
        Me.lblBehandlung.Text = "Behandlung/Medikament"
        '
        'lblStand
        '
        Me.lblStand.AutoSize = True
        Me.lblStand.Location = New System.Drawing.Point(7, 79)
        Me.lblStand.Name = "lblStand"
        Me.lblStand.Size = New System.Drawing.Size(40, 13)
        Me.lblStand.TabIndex = 228
        Me.lblStand.Text = "Stand"
        '
        'txtKostenAnwendung
        '
        Me.txtKostenAnwendung.Enabled = False
        Me.txtKostenAnwendung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKostenAnwendung.Location = New System.Drawing.Point(514, 179)
        Me.txtKostenAnwendung.MaxLength = 15
        Me.txtKostenAnwendung.Name = "txtKostenAnwendung"
        Me.txtKostenAnwendung.Size = New System.Drawing.Size(61, 21)
        Me.txtKostenAnwendung.TabIndex = 227
        Me.txtKostenAnwendung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKostenJe1000
        '
        Me.txtKostenJe1000.Enabled = False
        Me.txtKostenJe1000.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKostenJe1000.Location = New System.Drawing.Point(514, 152)
        Me.txtKostenJe1000.MaxLength = 15
        Me.txtKostenJe1000.Name = "txtKostenJe1000"
        Me.txtKostenJe1000.Size = New System.Drawing.Size(60, 21)
        Me.txtKostenJe1000.TabIndex = 226
        Me.txtKostenJe1000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMengeneinheit
        '
        Me.txtMengeneinheit.Enabled = False
        Me.txtMengeneinheit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMengeneinheit.Location = New System.Drawing.Point(513, 206)
        Me.txtMengeneinheit.MaxLength = 10
        Me.txtMengeneinheit.Name = "txtMengeneinheit"
        Me.txtMengeneinheit.Size = New System.Drawing.Size(61, 21)
        Me.txtMengeneinheit.TabIndex = 225
        Me.txtMengeneinheit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMengeneinheit
        '
        Me.lblMengeneinheit.AutoSize = True
        Me.lblMengeneinheit.Location = New System.Drawing.Point(7, 214)
        Me.lblMengeneinheit.Name = "lblMengeneinheit"
        Me.lblMengeneinheit.Size = New System.Drawing.Size(89, 13)
        Me.lblMengeneinheit.TabIndex = 224
        Me.lblMengeneinheit.Text = "Mengeneinheit"
        '
        'txtMedikament
        '
        Me.txtMedikament.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMedikament.FormattingEnabled = True
        Me.txtMedikament.Location = New System.Drawing.Point(259, 125)
        Me.txtMedikament.MaxLength = 35
        Me.txtMedikament.Name = "txtMedikament"
        Me.txtMedikament.Size = New System.Drawing.Size(316, 21)
        Me.txtMedikament.TabIndex = 4
        '
        'txtKrankheit
        '
        Me.txtKrankheit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKrankheit.FormattingEnabled = True
        Me.txtKrankheit.Location = New System.Drawing.Point(259, 98)
        Me.txtKrankheit.MaxLength = 35
        Me.txtKrankheit.Name = "txtKrankheit"
        Me.txtKrankheit.Size = New System.Drawing.Size(316, 21)
        Me.txtKrankheit.TabIndex = 3
        '
        'txtBemerkung
        '
        Me.txtBemerkung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBemerkung.Location = New System.Drawing.Point(259, 260)
        Me.txtBemerkung.MaxLength = 50
        Me.txtBemerkung.Name = "txtBemerkung"
        Me.txtBemerkung.Size = New System.Drawing.Size(316, 21)
        Me.txtBemerkung.TabIndex = 9
        '
        'lblBemerkung
        '
        Me.lblBemerkung.AutoSize = True
        Me.lblBemerkung.Location = New System.Drawing.Point(7, 268)
        Me.lblBemerkung.Name = "lblBemerkung"
        Me.lblBemerkung.Size = New System.Drawing.Size(73, 13)
        Me.lblBemerkung.TabIndex = 221
        Me.lblBemerkung.Text = "Bemerkung"
        '
        'txtMenge
        '
        Me.txtMenge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenge.Location = New System.Drawing.Point(259, 179)
        Me.txtMenge.MaxLength = 10
        Me.txtMenge.Name = "txtMenge"
        Me.txtMenge.Size = New System.Drawing.Size(60, 21)
        Me.txtMenge.TabIndex = 7
        Me.txtMenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMenge
        '
        Me.lblMenge.AutoSize = True
        Me.lblMenge.Location = New System.Drawing.Point(7, 187)
        Me.lblMenge.Name = "lblMenge"
        Me.lblMenge.Size = New System.Drawing.Size(44, 13)
        Me.lblMenge.TabIndex = 220
        Me.lblMenge.Text = "Menge"
        '
        'txtWartezeit
        '
        Me.txtWartezeit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWartezeit.Location = New System.Drawing.Point(259, 152)
        Me.txtWartezeit.MaxLength = 10
        Me.txtWartezeit.Name = "txtWartezeit"
        Me.txtWartezeit.Size = New System.Drawing.Size(60, 21)
        Me.txtWartezeit.TabIndex = 6
        Me.txtWartezeit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWartezeit
        '
        Me.lblWartezeit.AutoSize = True
        Me.lblWartezeit.Location = New System.Drawing.Point(7, 160)
        Me.lblWartezeit.Name = "lblWartezeit"
        Me.lblWartezeit.Size = New System.Drawing.Size(114, 13)
        Me.lblWartezeit.TabIndex = 219
        Me.lblWartezeit.Text = "Wartezeit in Tagen"
        '
        'lblMedikament
        '
        Me.lblMedikament.AutoSize = True
        Me.lblMedikament.Location = New System.Drawing.Point(7, 133)
        Me.lblMedikament.Name = "lblMedikament"
        Me.lblMedikament.Size = New System.Drawing.Size(148, 13)
        Me.lblMedikament.TabIndex = 218
        Me.lblMedikament.Text = "Behandlung/Medikament"
        '
        'lblJahr
        '
        Me.lblJahr.AutoSize = True
        Me.lblJahr.Location = New System.Drawing.Point(7, 53)
        Me.lblJahr.Name = "lblJahr"
        Me.lblJahr.Size = New System.Drawing.Size(31, 13)
        Me.lblJahr.TabIndex = 217
        Me.lblJahr.Text = "Jahr"
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(7, 25)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(45, 13)
        Me.lblDatum.TabIndex = 215
        Me.lblDatum.Text = "Datum"
        '
        'txtJahr
        '
        Me.txtJahr.Enabled = False
        Me.txtJahr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahr.Location = New System.Drawing.Point(259, 44)
        Me.txtJahr.MaxLength = 4
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(60, 21)
        Me.txtJahr.TabIndex = 1
        '
        'lblKrankheit
        '
        Me.lblKrankheit.AutoSize = True
        Me.lblKrankheit.Location = New System.Drawing.Point(7, 106)
        Me.lblKrankheit.Name = "lblKrankheit"
        Me.lblKrankheit.Size = New System.Drawing.Size(62, 13)
        Me.lblKrankheit.TabIndex = 216
        Me.lblKrankheit.Text = "Krankheit"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 213
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(18, 17)
        Me.ToolStripStatusLabel1.Text = ".."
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
        'PrintDocument1
        '
        '
        'txtBeuteHelp
        '
        Me.txtBeuteHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBeuteHelp.Location = New System.Drawing.Point(856, 318)
        Me.txtBeuteHelp.Name = "txtBeuteHelp"
        Me.txtBeuteHelp.Size = New System.Drawing.Size(106, 21)
        Me.txtBeuteHelp.TabIndex = 214
        Me.txtBeuteHelp.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = True
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator1, Me.TSPrint, Me.TSPrint2, Me.ToolStripSeparator6, Me.TSKrankheit, Me.ToolStripSeparator2, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator4, Me.TSEinstellung, Me.TSHelp, Me.ToolStripSeparator7, Me.TSExit, Me.ToolStripSeparator8})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.ToolStrip1.TabIndex = 219
        Me.ToolStrip1.Text = "TS"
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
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
        Me.TSPrint.Visible = False
        '
        'TSPrint2
        '
        Me.TSPrint2.Image = CType(resources.GetObject("TSPrint2.Image"), System.Drawing.Image)
        Me.TSPrint2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSPrint2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSPrint2.Name = "TSPrint2"
        Me.TSPrint2.Size = New System.Drawing.Size(36, 49)
        Me.TSPrint2.Text = "Print"
        Me.TSPrint2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSPrint2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSPrint2.ToolTipText = "Hilfe"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
        '
        'TSKrankheit
        '
        Me.TSKrankheit.Image = CType(resources.GetObject("TSKrankheit.Image"), System.Drawing.Image)
        Me.TSKrankheit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSKrankheit.Name = "TSKrankheit"
        Me.TSKrankheit.Size = New System.Drawing.Size(60, 49)
        Me.TSKrankheit.Text = "Krankheit"
        Me.TSKrankheit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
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
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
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
        'TSPrint1
        '
        Me.TSPrint1.Image = CType(resources.GetObject("TSPrint1.Image"), System.Drawing.Image)
        Me.TSPrint1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSPrint1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSPrint1.Name = "TSPrint1"
        Me.TSPrint1.Size = New System.Drawing.Size(36, 49)
        Me.TSPrint1.Text = "Print"
        Me.TSPrint1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSPrint1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSPrint1.ToolTipText = "Hilfe"
        '
        'frmBestandsbuch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.BoxKrankheitsbehandlung)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.txtAnwenderName)
        Me.Controls.Add(Me.txtNameundAdresse)
        Me.Controls.Add(Me.lblAnwender)
        Me.Controls.Add(Me.txtDatumAbgabe)
        Me.Controls.Add(Me.lblBelegDatum)
        Me.Controls.Add(Me.txtBelegNr)
        Me.Controls.Add(Me.lblBelegTierarzt)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.DGVBestandsbuch)
        Me.Controls.Add(Me.txtAnwender)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtOrt)
        Me.Controls.Add(Me.JahrTextBox)
        Me.Controls.Add(Me.txtAnzahl)
        Me.Controls.Add(Me.txtBeuteHelp)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmBestandsbuch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBestandsbuch"
        CType(Me.DGVBestandsbuch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSBestandsbuch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.BSEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSGeschäftsjahr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSKrankheiten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSKrankheitsbehandlung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSStand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxKrankheitsbehandlung.ResumeLayout(False)
        Me.BoxKrankheitsbehandlung.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.BSVolk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGVBestandsbuch As System.Windows.Forms.DataGridView
    Friend WithEvents BSBestandsbuch As System.Windows.Forms.BindingSource
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtDatumAbgabe As System.Windows.Forms.TextBox
    Friend WithEvents lblBelegDatum As System.Windows.Forms.Label
    Friend WithEvents txtBelegNr As System.Windows.Forms.TextBox
    Friend WithEvents lblBelegTierarzt As System.Windows.Forms.Label
    Friend WithEvents txtAnwender As System.Windows.Forms.TextBox
    Friend WithEvents lblAnwender As System.Windows.Forms.Label
    Friend WithEvents BSMyAdress As System.Windows.Forms.BindingSource
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtAnwenderName As System.Windows.Forms.TextBox
    Friend WithEvents txtNameundAdresse As System.Windows.Forms.TextBox
    Friend WithEvents txtOrt As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents JahrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BSEinstellungen As System.Windows.Forms.BindingSource
    Friend WithEvents BSGeschäftsjahr As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BSKrankheiten As System.Windows.Forms.BindingSource
    Friend WithEvents BSKrankheitsbehandlung As System.Windows.Forms.BindingSource
    Friend WithEvents BSStand As System.Windows.Forms.BindingSource
    Friend WithEvents txtStandID As System.Windows.Forms.TextBox
    Friend WithEvents txtAnzahl As System.Windows.Forms.TextBox
    Friend WithEvents txtVolkID As System.Windows.Forms.TextBox
    Friend WithEvents txtWartezeitTageHelp As System.Windows.Forms.TextBox
    Friend WithEvents BoxKrankheitsbehandlung As System.Windows.Forms.GroupBox
    Friend WithEvents lblKostenEinheit As System.Windows.Forms.Label
    Friend WithEvents lblKostenBehandlung As System.Windows.Forms.Label
    Friend WithEvents txtMengeneinheitHelp As System.Windows.Forms.TextBox
    Friend WithEvents txtBehandlungText As System.Windows.Forms.TextBox
    Friend WithEvents lblBehandlung As System.Windows.Forms.Label
    Friend WithEvents txtStand As System.Windows.Forms.ComboBox
    Friend WithEvents lblStand As System.Windows.Forms.Label
    Friend WithEvents txtKostenAnwendung As System.Windows.Forms.TextBox
    Friend WithEvents txtKostenJe1000 As System.Windows.Forms.TextBox
    Friend WithEvents txtMengeneinheit As System.Windows.Forms.TextBox
    Friend WithEvents lblMengeneinheit As System.Windows.Forms.Label
    Friend WithEvents txtMedikament As System.Windows.Forms.ComboBox
    Friend WithEvents txtKrankheit As System.Windows.Forms.ComboBox
    Friend WithEvents txtBemerkung As System.Windows.Forms.TextBox
    Friend WithEvents lblBemerkung As System.Windows.Forms.Label
    Friend WithEvents txtMenge As System.Windows.Forms.TextBox
    Friend WithEvents lblMenge As System.Windows.Forms.Label
    Friend WithEvents txtWartezeit As System.Windows.Forms.TextBox
    Friend WithEvents lblWartezeit As System.Windows.Forms.Label
    Friend WithEvents lblMedikament As System.Windows.Forms.Label
    Friend WithEvents lblJahr As System.Windows.Forms.Label
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents txtJahr As System.Windows.Forms.TextBox
    Friend WithEvents lblKrankheit As System.Windows.Forms.Label
    Friend WithEvents txtMengeHelp As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ComboVolk As System.Windows.Forms.ComboBox
    Friend WithEvents BSVolk As System.Windows.Forms.BindingSource
    Friend WithEvents lblVolk As System.Windows.Forms.Label
    Friend WithEvents txtBeuteHelp As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSKrankheit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSEinstellung As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSPrint1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSPrint2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtDatum As System.Windows.Forms.DateTimePicker
End Class
