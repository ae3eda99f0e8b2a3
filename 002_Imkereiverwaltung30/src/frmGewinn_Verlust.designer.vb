<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGewinn_Verlust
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

    'Wird vom Windows Form-Designer benötigt
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGewinn_Verlust))
        Me.BindingSourceKonten = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblEinnahmen = New System.Windows.Forms.Label
        Me.GroupKasse = New System.Windows.Forms.GroupBox
        Me.lblAusgabe = New System.Windows.Forms.Label
        Me.lblEinnahme = New System.Windows.Forms.Label
        Me.lblSum = New System.Windows.Forms.Label
        Me.lblSumme = New System.Windows.Forms.Label
        Me.lblAusgaben = New System.Windows.Forms.Label
        Me.lblKrankheitskosten = New System.Windows.Forms.Label
        Me.lblGläser = New System.Windows.Forms.Label
        Me.lblGeschleudert = New System.Windows.Forms.Label
        Me.BindingSourceMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSKasse = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceGeschaeftsjahr = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupHonig = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtGlaeser = New System.Windows.Forms.TextBox
        Me.txtgeschleudert = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblKg3 = New System.Windows.Forms.Label
        Me.lblKg2 = New System.Windows.Forms.Label
        Me.lblKg1 = New System.Windows.Forms.Label
        Me.txtHonigGesamt = New System.Windows.Forms.TextBox
        Me.txtHonigErtragSommer = New System.Windows.Forms.TextBox
        Me.lblErnteSpät = New System.Windows.Forms.Label
        Me.txtHonigErtragFrüh = New System.Windows.Forms.TextBox
        Me.txtHonigErtragSpät = New System.Windows.Forms.TextBox
        Me.lblErnteSommer = New System.Windows.Forms.Label
        Me.lblErnteFrüh = New System.Windows.Forms.Label
        Me.lblErnteGesamt = New System.Windows.Forms.Label
        Me.GroupFutter = New System.Windows.Forms.GroupBox
        Me.lblKg5 = New System.Windows.Forms.Label
        Me.lblKg4 = New System.Windows.Forms.Label
        Me.lblFutterFest = New System.Windows.Forms.Label
        Me.lblFutterFlüssig = New System.Windows.Forms.Label
        Me.txtFutterFest = New System.Windows.Forms.TextBox
        Me.txtFutterflüssig = New System.Windows.Forms.TextBox
        Me.txtFutterKosten = New System.Windows.Forms.TextBox
        Me.lblFutterKosten = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtKrankheitskosten = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtStunden = New System.Windows.Forms.TextBox
        Me.DGV1 = New System.Windows.Forms.DataGridView
        Me.BSGewinn = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.lblGewinnermittlung = New System.Windows.Forms.Label
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.BSVölker = New System.Windows.Forms.BindingSource(Me.components)
        Me.radioKalender = New System.Windows.Forms.RadioButton
        Me.radioWiJahr = New System.Windows.Forms.RadioButton
        Me.lblWiJahr = New System.Windows.Forms.Label
        Me.lblKaljahr = New System.Windows.Forms.Label
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument
        Me.lblKeineDaten = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSPrint = New System.Windows.Forms.ToolStripButton
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        CType(Me.BindingSourceKonten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupKasse.SuspendLayout()
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSKasse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceGeschaeftsjahr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupHonig.SuspendLayout()
        Me.GroupFutter.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSGewinn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.BSVölker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblEinnahmen
        '
        Me.lblEinnahmen.AutoSize = True
        Me.lblEinnahmen.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblEinnahmen.Location = New System.Drawing.Point(7, 21)
        Me.lblEinnahmen.Name = "lblEinnahmen"
        Me.lblEinnahmen.Size = New System.Drawing.Size(79, 14)
        Me.lblEinnahmen.TabIndex = 186
        Me.lblEinnahmen.Text = "Einnahmen"
        '
        'GroupKasse
        '
        Me.GroupKasse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupKasse.Controls.Add(Me.lblAusgabe)
        Me.GroupKasse.Controls.Add(Me.lblEinnahme)
        Me.GroupKasse.Controls.Add(Me.lblSum)
        Me.GroupKasse.Controls.Add(Me.lblSumme)
        Me.GroupKasse.Controls.Add(Me.lblAusgaben)
        Me.GroupKasse.Controls.Add(Me.lblEinnahmen)
        Me.GroupKasse.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupKasse.Location = New System.Drawing.Point(12, 629)
        Me.GroupKasse.Name = "GroupKasse"
        Me.GroupKasse.Size = New System.Drawing.Size(984, 76)
        Me.GroupKasse.TabIndex = 187
        Me.GroupKasse.TabStop = False
        Me.GroupKasse.Text = "Kasse"
        '
        'lblAusgabe
        '
        Me.lblAusgabe.AutoSize = True
        Me.lblAusgabe.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAusgabe.Location = New System.Drawing.Point(507, 21)
        Me.lblAusgabe.Name = "lblAusgabe"
        Me.lblAusgabe.Size = New System.Drawing.Size(11, 14)
        Me.lblAusgabe.TabIndex = 205
        Me.lblAusgabe.Text = "."
        '
        'lblEinnahme
        '
        Me.lblEinnahme.AutoSize = True
        Me.lblEinnahme.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblEinnahme.Location = New System.Drawing.Point(219, 21)
        Me.lblEinnahme.Name = "lblEinnahme"
        Me.lblEinnahme.Size = New System.Drawing.Size(11, 14)
        Me.lblEinnahme.TabIndex = 204
        Me.lblEinnahme.Text = "."
        '
        'lblSum
        '
        Me.lblSum.AutoSize = True
        Me.lblSum.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSum.Location = New System.Drawing.Point(7, 46)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.Size = New System.Drawing.Size(56, 14)
        Me.lblSum.TabIndex = 203
        Me.lblSum.Text = "Summe"
        '
        'lblSumme
        '
        Me.lblSumme.AutoSize = True
        Me.lblSumme.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSumme.Location = New System.Drawing.Point(219, 51)
        Me.lblSumme.Name = "lblSumme"
        Me.lblSumme.Size = New System.Drawing.Size(11, 14)
        Me.lblSumme.TabIndex = 202
        Me.lblSumme.Text = "."
        '
        'lblAusgaben
        '
        Me.lblAusgaben.AutoSize = True
        Me.lblAusgaben.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAusgaben.Location = New System.Drawing.Point(371, 21)
        Me.lblAusgaben.Name = "lblAusgaben"
        Me.lblAusgaben.Size = New System.Drawing.Size(71, 14)
        Me.lblAusgaben.TabIndex = 187
        Me.lblAusgaben.Text = "Ausgaben"
        '
        'lblKrankheitskosten
        '
        Me.lblKrankheitskosten.AutoSize = True
        Me.lblKrankheitskosten.Location = New System.Drawing.Point(498, 527)
        Me.lblKrankheitskosten.Name = "lblKrankheitskosten"
        Me.lblKrankheitskosten.Size = New System.Drawing.Size(106, 13)
        Me.lblKrankheitskosten.TabIndex = 192
        Me.lblKrankheitskosten.Text = "Krankheitskosten"
        Me.lblKrankheitskosten.Visible = False
        '
        'lblGläser
        '
        Me.lblGläser.AutoSize = True
        Me.lblGläser.Location = New System.Drawing.Point(10, 235)
        Me.lblGläser.Name = "lblGläser"
        Me.lblGläser.Size = New System.Drawing.Size(97, 13)
        Me.lblGläser.TabIndex = 189
        Me.lblGläser.Text = "Gläser abgefüllt"
        '
        'lblGeschleudert
        '
        Me.lblGeschleudert.AutoSize = True
        Me.lblGeschleudert.Location = New System.Drawing.Point(10, 207)
        Me.lblGeschleudert.Name = "lblGeschleudert"
        Me.lblGeschleudert.Size = New System.Drawing.Size(82, 13)
        Me.lblGeschleudert.TabIndex = 188
        Me.lblGeschleudert.Text = "Geschleudert"
        '
        'BindingSourceMyAdress
        '
        '
        'GroupHonig
        '
        Me.GroupHonig.Controls.Add(Me.Label3)
        Me.GroupHonig.Controls.Add(Me.Label2)
        Me.GroupHonig.Controls.Add(Me.txtGlaeser)
        Me.GroupHonig.Controls.Add(Me.txtgeschleudert)
        Me.GroupHonig.Controls.Add(Me.Label1)
        Me.GroupHonig.Controls.Add(Me.lblKg3)
        Me.GroupHonig.Controls.Add(Me.lblKg2)
        Me.GroupHonig.Controls.Add(Me.lblKg1)
        Me.GroupHonig.Controls.Add(Me.txtHonigGesamt)
        Me.GroupHonig.Controls.Add(Me.txtHonigErtragSommer)
        Me.GroupHonig.Controls.Add(Me.lblErnteSpät)
        Me.GroupHonig.Controls.Add(Me.lblGläser)
        Me.GroupHonig.Controls.Add(Me.txtHonigErtragFrüh)
        Me.GroupHonig.Controls.Add(Me.txtHonigErtragSpät)
        Me.GroupHonig.Controls.Add(Me.lblErnteSommer)
        Me.GroupHonig.Controls.Add(Me.lblErnteFrüh)
        Me.GroupHonig.Controls.Add(Me.lblErnteGesamt)
        Me.GroupHonig.Controls.Add(Me.lblGeschleudert)
        Me.GroupHonig.Location = New System.Drawing.Point(12, 107)
        Me.GroupHonig.Name = "GroupHonig"
        Me.GroupHonig.Size = New System.Drawing.Size(333, 291)
        Me.GroupHonig.TabIndex = 189
        Me.GroupHonig.TabStop = False
        Me.GroupHonig.Text = "Honig"
        Me.GroupHonig.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(281, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 13)
        Me.Label3.TabIndex = 200
        Me.Label3.Text = "Kg"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(281, 235)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 199
        Me.Label2.Text = "Stck."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtGlaeser
        '
        Me.txtGlaeser.Enabled = False
        Me.txtGlaeser.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGlaeser.Location = New System.Drawing.Point(200, 226)
        Me.txtGlaeser.Name = "txtGlaeser"
        Me.txtGlaeser.Size = New System.Drawing.Size(75, 22)
        Me.txtGlaeser.TabIndex = 198
        Me.txtGlaeser.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtgeschleudert
        '
        Me.txtgeschleudert.Enabled = False
        Me.txtgeschleudert.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgeschleudert.Location = New System.Drawing.Point(200, 198)
        Me.txtgeschleudert.Name = "txtgeschleudert"
        Me.txtgeschleudert.Size = New System.Drawing.Size(75, 22)
        Me.txtgeschleudert.TabIndex = 197
        Me.txtgeschleudert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(281, 202)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 13)
        Me.Label1.TabIndex = 196
        Me.Label1.Text = "Kg"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKg3
        '
        Me.lblKg3.AutoSize = True
        Me.lblKg3.Location = New System.Drawing.Point(281, 84)
        Me.lblKg3.Name = "lblKg3"
        Me.lblKg3.Size = New System.Drawing.Size(22, 13)
        Me.lblKg3.TabIndex = 22
        Me.lblKg3.Text = "Kg"
        Me.lblKg3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKg2
        '
        Me.lblKg2.AutoSize = True
        Me.lblKg2.Location = New System.Drawing.Point(281, 54)
        Me.lblKg2.Name = "lblKg2"
        Me.lblKg2.Size = New System.Drawing.Size(22, 13)
        Me.lblKg2.TabIndex = 21
        Me.lblKg2.Text = "Kg"
        Me.lblKg2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKg1
        '
        Me.lblKg1.AutoSize = True
        Me.lblKg1.Location = New System.Drawing.Point(281, 26)
        Me.lblKg1.Name = "lblKg1"
        Me.lblKg1.Size = New System.Drawing.Size(22, 13)
        Me.lblKg1.TabIndex = 20
        Me.lblKg1.Text = "Kg"
        Me.lblKg1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtHonigGesamt
        '
        Me.txtHonigGesamt.Enabled = False
        Me.txtHonigGesamt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigGesamt.Location = New System.Drawing.Point(175, 135)
        Me.txtHonigGesamt.Name = "txtHonigGesamt"
        Me.txtHonigGesamt.Size = New System.Drawing.Size(100, 22)
        Me.txtHonigGesamt.TabIndex = 32
        Me.txtHonigGesamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHonigErtragSommer
        '
        Me.txtHonigErtragSommer.Enabled = False
        Me.txtHonigErtragSommer.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragSommer.Location = New System.Drawing.Point(200, 45)
        Me.txtHonigErtragSommer.Name = "txtHonigErtragSommer"
        Me.txtHonigErtragSommer.Size = New System.Drawing.Size(75, 22)
        Me.txtHonigErtragSommer.TabIndex = 30
        Me.txtHonigErtragSommer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblErnteSpät
        '
        Me.lblErnteSpät.AutoSize = True
        Me.lblErnteSpät.BackColor = System.Drawing.SystemColors.Control
        Me.lblErnteSpät.ForeColor = System.Drawing.Color.Black
        Me.lblErnteSpät.Location = New System.Drawing.Point(10, 78)
        Me.lblErnteSpät.Name = "lblErnteSpät"
        Me.lblErnteSpät.Size = New System.Drawing.Size(115, 13)
        Me.lblErnteSpät.TabIndex = 19
        Me.lblErnteSpät.Text = "Ernte-Spät ab 16.8"
        '
        'txtHonigErtragFrüh
        '
        Me.txtHonigErtragFrüh.Enabled = False
        Me.txtHonigErtragFrüh.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragFrüh.Location = New System.Drawing.Point(200, 17)
        Me.txtHonigErtragFrüh.Name = "txtHonigErtragFrüh"
        Me.txtHonigErtragFrüh.Size = New System.Drawing.Size(75, 22)
        Me.txtHonigErtragFrüh.TabIndex = 29
        Me.txtHonigErtragFrüh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHonigErtragSpät
        '
        Me.txtHonigErtragSpät.Enabled = False
        Me.txtHonigErtragSpät.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonigErtragSpät.Location = New System.Drawing.Point(200, 75)
        Me.txtHonigErtragSpät.Name = "txtHonigErtragSpät"
        Me.txtHonigErtragSpät.Size = New System.Drawing.Size(75, 22)
        Me.txtHonigErtragSpät.TabIndex = 31
        Me.txtHonigErtragSpät.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblErnteSommer
        '
        Me.lblErnteSommer.AutoSize = True
        Me.lblErnteSommer.BackColor = System.Drawing.SystemColors.Control
        Me.lblErnteSommer.ForeColor = System.Drawing.Color.Black
        Me.lblErnteSommer.Location = New System.Drawing.Point(10, 52)
        Me.lblErnteSommer.Name = "lblErnteSommer"
        Me.lblErnteSommer.Size = New System.Drawing.Size(150, 13)
        Me.lblErnteSommer.TabIndex = 18
        Me.lblErnteSommer.Text = "Ernte-Sommer 15.6-15.8"
        '
        'lblErnteFrüh
        '
        Me.lblErnteFrüh.AutoSize = True
        Me.lblErnteFrüh.BackColor = System.Drawing.SystemColors.Control
        Me.lblErnteFrüh.ForeColor = System.Drawing.Color.Black
        Me.lblErnteFrüh.Location = New System.Drawing.Point(10, 25)
        Me.lblErnteFrüh.Name = "lblErnteFrüh"
        Me.lblErnteFrüh.Size = New System.Drawing.Size(101, 13)
        Me.lblErnteFrüh.TabIndex = 17
        Me.lblErnteFrüh.Text = "Ernte-Früh -15.6"
        '
        'lblErnteGesamt
        '
        Me.lblErnteGesamt.AutoSize = True
        Me.lblErnteGesamt.BackColor = System.Drawing.SystemColors.Control
        Me.lblErnteGesamt.ForeColor = System.Drawing.Color.Black
        Me.lblErnteGesamt.Location = New System.Drawing.Point(10, 143)
        Me.lblErnteGesamt.Name = "lblErnteGesamt"
        Me.lblErnteGesamt.Size = New System.Drawing.Size(37, 13)
        Me.lblErnteGesamt.TabIndex = 5
        Me.lblErnteGesamt.Text = "Ernte"
        '
        'GroupFutter
        '
        Me.GroupFutter.Controls.Add(Me.lblKg5)
        Me.GroupFutter.Controls.Add(Me.lblKg4)
        Me.GroupFutter.Controls.Add(Me.lblFutterFest)
        Me.GroupFutter.Controls.Add(Me.lblFutterFlüssig)
        Me.GroupFutter.Controls.Add(Me.txtFutterFest)
        Me.GroupFutter.Controls.Add(Me.txtFutterflüssig)
        Me.GroupFutter.Controls.Add(Me.txtFutterKosten)
        Me.GroupFutter.Controls.Add(Me.lblFutterKosten)
        Me.GroupFutter.Location = New System.Drawing.Point(16, 470)
        Me.GroupFutter.Name = "GroupFutter"
        Me.GroupFutter.Size = New System.Drawing.Size(333, 131)
        Me.GroupFutter.TabIndex = 190
        Me.GroupFutter.TabStop = False
        Me.GroupFutter.Text = "Futter"
        Me.GroupFutter.Visible = False
        '
        'lblKg5
        '
        Me.lblKg5.AutoSize = True
        Me.lblKg5.Location = New System.Drawing.Point(281, 55)
        Me.lblKg5.Name = "lblKg5"
        Me.lblKg5.Size = New System.Drawing.Size(22, 13)
        Me.lblKg5.TabIndex = 185
        Me.lblKg5.Text = "Kg"
        Me.lblKg5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKg4
        '
        Me.lblKg4.AutoSize = True
        Me.lblKg4.Location = New System.Drawing.Point(281, 27)
        Me.lblKg4.Name = "lblKg4"
        Me.lblKg4.Size = New System.Drawing.Size(22, 13)
        Me.lblKg4.TabIndex = 184
        Me.lblKg4.Text = "Kg"
        Me.lblKg4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFutterFest
        '
        Me.lblFutterFest.AutoSize = True
        Me.lblFutterFest.Location = New System.Drawing.Point(7, 54)
        Me.lblFutterFest.Name = "lblFutterFest"
        Me.lblFutterFest.Size = New System.Drawing.Size(31, 13)
        Me.lblFutterFest.TabIndex = 8
        Me.lblFutterFest.Text = "Teig"
        '
        'lblFutterFlüssig
        '
        Me.lblFutterFlüssig.AutoSize = True
        Me.lblFutterFlüssig.Location = New System.Drawing.Point(7, 26)
        Me.lblFutterFlüssig.Name = "lblFutterFlüssig"
        Me.lblFutterFlüssig.Size = New System.Drawing.Size(45, 13)
        Me.lblFutterFlüssig.TabIndex = 7
        Me.lblFutterFlüssig.Text = "Flüssig"
        '
        'txtFutterFest
        '
        Me.txtFutterFest.Enabled = False
        Me.txtFutterFest.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterFest.Location = New System.Drawing.Point(200, 46)
        Me.txtFutterFest.Name = "txtFutterFest"
        Me.txtFutterFest.Size = New System.Drawing.Size(75, 22)
        Me.txtFutterFest.TabIndex = 27
        Me.txtFutterFest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFutterflüssig
        '
        Me.txtFutterflüssig.Enabled = False
        Me.txtFutterflüssig.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterflüssig.Location = New System.Drawing.Point(200, 18)
        Me.txtFutterflüssig.Name = "txtFutterflüssig"
        Me.txtFutterflüssig.Size = New System.Drawing.Size(75, 22)
        Me.txtFutterflüssig.TabIndex = 26
        Me.txtFutterflüssig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFutterKosten
        '
        Me.txtFutterKosten.Enabled = False
        Me.txtFutterKosten.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFutterKosten.Location = New System.Drawing.Point(175, 74)
        Me.txtFutterKosten.Name = "txtFutterKosten"
        Me.txtFutterKosten.Size = New System.Drawing.Size(100, 22)
        Me.txtFutterKosten.TabIndex = 28
        Me.txtFutterKosten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFutterKosten
        '
        Me.lblFutterKosten.AutoSize = True
        Me.lblFutterKosten.BackColor = System.Drawing.SystemColors.Control
        Me.lblFutterKosten.ForeColor = System.Drawing.Color.Black
        Me.lblFutterKosten.Location = New System.Drawing.Point(6, 82)
        Me.lblFutterKosten.Name = "lblFutterKosten"
        Me.lblFutterKosten.Size = New System.Drawing.Size(79, 13)
        Me.lblFutterKosten.TabIndex = 6
        Me.lblFutterKosten.Text = "FutterKosten"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(100, 25)
        Me.TabControl1.Location = New System.Drawing.Point(12, 65)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(988, 80)
        Me.TabControl1.TabIndex = 191
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(980, 47)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "first"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtKrankheitskosten
        '
        Me.txtKrankheitskosten.Enabled = False
        Me.txtKrankheitskosten.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKrankheitskosten.Location = New System.Drawing.Point(666, 518)
        Me.txtKrankheitskosten.Name = "txtKrankheitskosten"
        Me.txtKrankheitskosten.Size = New System.Drawing.Size(100, 22)
        Me.txtKrankheitskosten.TabIndex = 193
        Me.txtKrankheitskosten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKrankheitskosten.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtStunden)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 404)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(333, 50)
        Me.GroupBox1.TabIndex = 264
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stunden"
        Me.GroupBox1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Stunden"
        '
        'txtStunden
        '
        Me.txtStunden.Enabled = False
        Me.txtStunden.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStunden.Location = New System.Drawing.Point(175, 20)
        Me.txtStunden.Name = "txtStunden"
        Me.txtStunden.Size = New System.Drawing.Size(93, 22)
        Me.txtStunden.TabIndex = 28
        Me.txtStunden.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DGV1
        '
        Me.DGV1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.Location = New System.Drawing.Point(12, 140)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.Size = New System.Drawing.Size(988, 483)
        Me.DGV1.TabIndex = 265
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 269
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel1.Text = "."
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 123)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(984, 11)
        Me.ProgressBar1.TabIndex = 270
        '
        'lblGewinnermittlung
        '
        Me.lblGewinnermittlung.AutoSize = True
        Me.lblGewinnermittlung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGewinnermittlung.Location = New System.Drawing.Point(348, 107)
        Me.lblGewinnermittlung.Name = "lblGewinnermittlung"
        Me.lblGewinnermittlung.Size = New System.Drawing.Size(129, 14)
        Me.lblGewinnermittlung.TabIndex = 202
        Me.lblGewinnermittlung.Text = "Gewinnermittlung "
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
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'radioKalender
        '
        Me.radioKalender.AutoSize = True
        Me.radioKalender.Location = New System.Drawing.Point(505, 10)
        Me.radioKalender.Name = "radioKalender"
        Me.radioKalender.Size = New System.Drawing.Size(99, 17)
        Me.radioKalender.TabIndex = 271
        Me.radioKalender.Text = "Kalenderjahr"
        Me.radioKalender.UseVisualStyleBackColor = True
        '
        'radioWiJahr
        '
        Me.radioWiJahr.AutoSize = True
        Me.radioWiJahr.Checked = True
        Me.radioWiJahr.Location = New System.Drawing.Point(505, 42)
        Me.radioWiJahr.Name = "radioWiJahr"
        Me.radioWiJahr.Size = New System.Drawing.Size(37, 17)
        Me.radioWiJahr.TabIndex = 272
        Me.radioWiJahr.TabStop = True
        Me.radioWiJahr.Text = "..."
        Me.radioWiJahr.UseVisualStyleBackColor = True
        '
        'lblWiJahr
        '
        Me.lblWiJahr.AutoSize = True
        Me.lblWiJahr.Location = New System.Drawing.Point(818, 44)
        Me.lblWiJahr.Name = "lblWiJahr"
        Me.lblWiJahr.Size = New System.Drawing.Size(92, 13)
        Me.lblWiJahr.TabIndex = 273
        Me.lblWiJahr.Text = "01.07. - 30.06."
        '
        'lblKaljahr
        '
        Me.lblKaljahr.AutoSize = True
        Me.lblKaljahr.Location = New System.Drawing.Point(818, 14)
        Me.lblKaljahr.Name = "lblKaljahr"
        Me.lblKaljahr.Size = New System.Drawing.Size(92, 13)
        Me.lblKaljahr.TabIndex = 274
        Me.lblKaljahr.Text = "01.01. - 31.12."
        '
        'lblKeineDaten
        '
        Me.lblKeineDaten.AutoSize = True
        Me.lblKeineDaten.BackColor = System.Drawing.SystemColors.Control
        Me.lblKeineDaten.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeineDaten.ForeColor = System.Drawing.Color.Black
        Me.lblKeineDaten.Location = New System.Drawing.Point(582, 470)
        Me.lblKeineDaten.Name = "lblKeineDaten"
        Me.lblKeineDaten.Size = New System.Drawing.Size(0, 16)
        Me.lblKeineDaten.TabIndex = 201
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSPrint, Me.TSHelp, Me.TSExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(127, 54)
        Me.ToolStrip1.TabIndex = 275
        '
        'TSPrint
        '
        Me.TSPrint.Image = CType(resources.GetObject("TSPrint.Image"), System.Drawing.Image)
        Me.TSPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSPrint.Name = "TSPrint"
        Me.TSPrint.Size = New System.Drawing.Size(36, 51)
        Me.TSPrint.Text = "Print"
        Me.TSPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSHelp
        '
        Me.TSHelp.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSHelp.Image = CType(resources.GetObject("TSHelp.Image"), System.Drawing.Image)
        Me.TSHelp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSHelp.Name = "TSHelp"
        Me.TSHelp.Size = New System.Drawing.Size(39, 51)
        Me.TSHelp.Text = "Help"
        Me.TSHelp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSHelp.ToolTipText = "Hilfe - Help"
        '
        'TSExit
        '
        Me.TSExit.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSExit.Image = CType(resources.GetObject("TSExit.Image"), System.Drawing.Image)
        Me.TSExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSExit.Margin = New System.Windows.Forms.Padding(2)
        Me.TSExit.Name = "TSExit"
        Me.TSExit.Size = New System.Drawing.Size(36, 50)
        Me.TSExit.Text = "Exit"
        Me.TSExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSExit.ToolTipText = "Beenden  - Exit this Module"
        '
        'frmGewinn_Verlust
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.lblKeineDaten)
        Me.Controls.Add(Me.lblKaljahr)
        Me.Controls.Add(Me.lblWiJahr)
        Me.Controls.Add(Me.radioWiJahr)
        Me.Controls.Add(Me.radioKalender)
        Me.Controls.Add(Me.lblGewinnermittlung)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.DGV1)
        Me.Controls.Add(Me.txtKrankheitskosten)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupHonig)
        Me.Controls.Add(Me.GroupFutter)
        Me.Controls.Add(Me.GroupKasse)
        Me.Controls.Add(Me.lblKrankheitskosten)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmGewinn_Verlust"
        Me.Text = "Gewinn und Verslust"
        CType(Me.BindingSourceKonten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupKasse.ResumeLayout(False)
        Me.GroupKasse.PerformLayout()
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSKasse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceGeschaeftsjahr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupHonig.ResumeLayout(False)
        Me.GroupHonig.PerformLayout()
        Me.GroupFutter.ResumeLayout(False)
        Me.GroupFutter.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSGewinn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.BSVölker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingSourceKonten As System.Windows.Forms.BindingSource
    Friend WithEvents lblEinnahmen As System.Windows.Forms.Label
    Friend WithEvents GroupKasse As System.Windows.Forms.GroupBox
    Friend WithEvents lblKrankheitskosten As System.Windows.Forms.Label
    Friend WithEvents lblGläser As System.Windows.Forms.Label
    Friend WithEvents lblGeschleudert As System.Windows.Forms.Label
    Friend WithEvents lblAusgaben As System.Windows.Forms.Label
    Friend WithEvents BindingSourceMyAdress As System.Windows.Forms.BindingSource
    Friend WithEvents BSKasse As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceEinstellungen As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceGeschaeftsjahr As System.Windows.Forms.BindingSource
    Friend WithEvents GroupHonig As System.Windows.Forms.GroupBox
    Friend WithEvents lblKg3 As System.Windows.Forms.Label
    Friend WithEvents lblKg2 As System.Windows.Forms.Label
    Friend WithEvents lblKg1 As System.Windows.Forms.Label
    Friend WithEvents txtHonigGesamt As System.Windows.Forms.TextBox
    Friend WithEvents txtHonigErtragSommer As System.Windows.Forms.TextBox
    Friend WithEvents lblErnteSpät As System.Windows.Forms.Label
    Friend WithEvents txtHonigErtragFrüh As System.Windows.Forms.TextBox
    Friend WithEvents txtHonigErtragSpät As System.Windows.Forms.TextBox
    Friend WithEvents lblErnteSommer As System.Windows.Forms.Label
    Friend WithEvents lblErnteFrüh As System.Windows.Forms.Label
    Friend WithEvents lblErnteGesamt As System.Windows.Forms.Label
    Friend WithEvents GroupFutter As System.Windows.Forms.GroupBox
    Friend WithEvents lblKg5 As System.Windows.Forms.Label
    Friend WithEvents lblKg4 As System.Windows.Forms.Label
    Friend WithEvents lblFutterFest As System.Windows.Forms.Label
    Friend WithEvents lblFutterFlüssig As System.Windows.Forms.Label
    Friend WithEvents txtFutterFest As System.Windows.Forms.TextBox
    Friend WithEvents txtFutterflüssig As System.Windows.Forms.TextBox
    Friend WithEvents txtFutterKosten As System.Windows.Forms.TextBox
    Friend WithEvents lblFutterKosten As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtGlaeser As System.Windows.Forms.TextBox
    Friend WithEvents txtgeschleudert As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtKrankheitskosten As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtStunden As System.Windows.Forms.TextBox
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents BSGewinn As System.Windows.Forms.BindingSource
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblGewinnermittlung As System.Windows.Forms.Label
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents BSVölker As System.Windows.Forms.BindingSource
    Friend WithEvents radioKalender As System.Windows.Forms.RadioButton
    Friend WithEvents radioWiJahr As System.Windows.Forms.RadioButton
    Friend WithEvents lblWiJahr As System.Windows.Forms.Label
    Friend WithEvents lblKaljahr As System.Windows.Forms.Label
    Friend WithEvents lblSumme As System.Windows.Forms.Label
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents lblAusgabe As System.Windows.Forms.Label
    Friend WithEvents lblEinnahme As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents lblKeineDaten As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton

End Class
