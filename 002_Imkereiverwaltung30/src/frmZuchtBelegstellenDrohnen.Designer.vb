<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZuchtBelegstellenDrohnen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZuchtBelegstellenDrohnen))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.CarnicaPanel = New System.Windows.Forms.TableLayoutPanel
        Me.txtZuchtbuchNr = New System.Windows.Forms.TextBox
        Me.txtJahr = New System.Windows.Forms.TextBox
        Me.txtZuechterNr = New System.Windows.Forms.TextBox
        Me.lblLinie = New System.Windows.Forms.Label
        Me.lblZuchtwertProzent = New System.Windows.Forms.Label
        Me.txtHonig = New System.Windows.Forms.TextBox
        Me.txtSanftmut = New System.Windows.Forms.TextBox
        Me.txtWabensitz = New System.Windows.Forms.TextBox
        Me.txtSchwarm = New System.Windows.Forms.TextBox
        Me.txtVarroa = New System.Windows.Forms.TextBox
        Me.txtGesamtzuchtwert = New System.Windows.Forms.TextBox
        Me.lblZuchtwert = New System.Windows.Forms.Label
        Me.lblHonig = New System.Windows.Forms.Label
        Me.lblSanftmut = New System.Windows.Forms.Label
        Me.lblWabensitz = New System.Windows.Forms.Label
        Me.lblSchwarm = New System.Windows.Forms.Label
        Me.lblVarroa = New System.Windows.Forms.Label
        Me.lblGesamtzuchtwert = New System.Windows.Forms.Label
        Me.txtLinie = New System.Windows.Forms.TextBox
        Me.txtTöchterderZuchtbuchNr = New System.Windows.Forms.TextBox
        Me.txtLandesverbandNr = New System.Windows.Forms.TextBox
        Me.txtZuechter = New System.Windows.Forms.TextBox
        Me.txtKörbericht = New System.Windows.Forms.TextBox
        Me.lblKörbericht = New System.Windows.Forms.Label
        Me.lblAnzahlDrohnenvoelker = New System.Windows.Forms.Label
        Me.txtAnzahl = New System.Windows.Forms.TextBox
        Me.lblTöchter = New System.Windows.Forms.Label
        Me.lblZuechterName = New System.Windows.Forms.Label
        Me.lblZuechterNr = New System.Windows.Forms.Label
        Me.lblLandesverbandNr = New System.Windows.Forms.Label
        Me.lblJahr = New System.Windows.Forms.Label
        Me.lblZuchtbuchNr = New System.Windows.Forms.Label
        Me.txtZuechterID = New System.Windows.Forms.TextBox
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceDrohnen = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtZuchtmutter1 = New System.Windows.Forms.TextBox
        Me.txtAbstammung1 = New System.Windows.Forms.TextBox
        Me.lblZuchtmutter = New System.Windows.Forms.Label
        Me.lblAbstammung = New System.Windows.Forms.Label
        Me.txtKommentar1 = New System.Windows.Forms.TextBox
        Me.lblKommentar = New System.Windows.Forms.Label
        Me.BuckfastPanel = New System.Windows.Forms.TableLayoutPanel
        Me.lblAnzahlvoelker = New System.Windows.Forms.Label
        Me.txtRasse1 = New System.Windows.Forms.TextBox
        Me.txtZuchtmutter2 = New System.Windows.Forms.TextBox
        Me.txtAbstammung2 = New System.Windows.Forms.TextBox
        Me.txtKommentar2 = New System.Windows.Forms.TextBox
        Me.txtRasse2 = New System.Windows.Forms.TextBox
        Me.lblRasse = New System.Windows.Forms.Label
        Me.lblZuechterNameB = New System.Windows.Forms.Label
        Me.txtZuechterB = New System.Windows.Forms.TextBox
        Me.lblZuechterKuerzelB = New System.Windows.Forms.Label
        Me.txtZuechterKuerzelB = New System.Windows.Forms.TextBox
        Me.lblZuechterNummerB = New System.Windows.Forms.Label
        Me.txtAnzahlB = New System.Windows.Forms.TextBox
        Me.txtZuechterNrB = New System.Windows.Forms.TextBox
        Me.txtJahrBelegstelle = New System.Windows.Forms.TextBox
        Me.txtRasse = New System.Windows.Forms.TextBox
        Me.BindingSourceAdressen = New System.Windows.Forms.BindingSource(Me.components)
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TSZuechter = New System.Windows.Forms.ToolStripButton
        Me.TSVerbaende = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSEinstellung = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TSInternet = New System.Windows.Forms.ToolStripButton
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.TabControl1.SuspendLayout()
        Me.CarnicaPanel.SuspendLayout()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceDrohnen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BuckfastPanel.SuspendLayout()
        CType(Me.BindingSourceAdressen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(75, 18)
        Me.TabControl1.Location = New System.Drawing.Point(2, 60)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(883, 21)
        Me.TabControl1.TabIndex = 184
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(875, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 187
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'CarnicaPanel
        '
        Me.CarnicaPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CarnicaPanel.BackColor = System.Drawing.Color.Moccasin
        Me.CarnicaPanel.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.CarnicaPanel.ColumnCount = 4
        Me.CarnicaPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.28051!))
        Me.CarnicaPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 66.71949!))
        Me.CarnicaPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.CarnicaPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 276.0!))
        Me.CarnicaPanel.Controls.Add(Me.txtZuchtbuchNr, 1, 6)
        Me.CarnicaPanel.Controls.Add(Me.txtJahr, 1, 5)
        Me.CarnicaPanel.Controls.Add(Me.txtZuechterNr, 1, 3)
        Me.CarnicaPanel.Controls.Add(Me.lblLinie, 0, 0)
        Me.CarnicaPanel.Controls.Add(Me.lblZuchtwertProzent, 3, 0)
        Me.CarnicaPanel.Controls.Add(Me.txtHonig, 3, 1)
        Me.CarnicaPanel.Controls.Add(Me.txtSanftmut, 3, 2)
        Me.CarnicaPanel.Controls.Add(Me.txtWabensitz, 3, 3)
        Me.CarnicaPanel.Controls.Add(Me.txtSchwarm, 3, 4)
        Me.CarnicaPanel.Controls.Add(Me.txtVarroa, 3, 5)
        Me.CarnicaPanel.Controls.Add(Me.txtGesamtzuchtwert, 3, 6)
        Me.CarnicaPanel.Controls.Add(Me.lblZuchtwert, 2, 0)
        Me.CarnicaPanel.Controls.Add(Me.lblHonig, 2, 1)
        Me.CarnicaPanel.Controls.Add(Me.lblSanftmut, 2, 2)
        Me.CarnicaPanel.Controls.Add(Me.lblWabensitz, 2, 3)
        Me.CarnicaPanel.Controls.Add(Me.lblSchwarm, 2, 4)
        Me.CarnicaPanel.Controls.Add(Me.lblVarroa, 2, 5)
        Me.CarnicaPanel.Controls.Add(Me.lblGesamtzuchtwert, 2, 6)
        Me.CarnicaPanel.Controls.Add(Me.txtLinie, 1, 0)
        Me.CarnicaPanel.Controls.Add(Me.txtTöchterderZuchtbuchNr, 1, 1)
        Me.CarnicaPanel.Controls.Add(Me.txtLandesverbandNr, 1, 4)
        Me.CarnicaPanel.Controls.Add(Me.txtZuechter, 1, 2)
        Me.CarnicaPanel.Controls.Add(Me.txtKörbericht, 1, 8)
        Me.CarnicaPanel.Controls.Add(Me.lblKörbericht, 0, 8)
        Me.CarnicaPanel.Controls.Add(Me.lblAnzahlDrohnenvoelker, 0, 7)
        Me.CarnicaPanel.Controls.Add(Me.txtAnzahl, 1, 7)
        Me.CarnicaPanel.Controls.Add(Me.lblTöchter, 0, 1)
        Me.CarnicaPanel.Controls.Add(Me.lblZuechterName, 0, 2)
        Me.CarnicaPanel.Controls.Add(Me.lblZuechterNr, 0, 3)
        Me.CarnicaPanel.Controls.Add(Me.lblLandesverbandNr, 0, 4)
        Me.CarnicaPanel.Controls.Add(Me.lblJahr, 0, 5)
        Me.CarnicaPanel.Controls.Add(Me.lblZuchtbuchNr, 0, 6)
        Me.CarnicaPanel.Location = New System.Drawing.Point(5, 92)
        Me.CarnicaPanel.Name = "CarnicaPanel"
        Me.CarnicaPanel.RowCount = 9
        Me.CarnicaPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.CarnicaPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.CarnicaPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.CarnicaPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.CarnicaPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.CarnicaPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.CarnicaPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.CarnicaPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.CarnicaPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.CarnicaPanel.Size = New System.Drawing.Size(985, 238)
        Me.CarnicaPanel.TabIndex = 188
        '
        'txtZuchtbuchNr
        '
        Me.txtZuchtbuchNr.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuchtbuchNr.Location = New System.Drawing.Point(197, 160)
        Me.txtZuchtbuchNr.Name = "txtZuchtbuchNr"
        Me.txtZuchtbuchNr.Size = New System.Drawing.Size(45, 22)
        Me.txtZuchtbuchNr.TabIndex = 289
        '
        'txtJahr
        '
        Me.txtJahr.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahr.Location = New System.Drawing.Point(197, 134)
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(45, 22)
        Me.txtJahr.TabIndex = 288
        '
        'txtZuechterNr
        '
        Me.txtZuechterNr.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechterNr.Location = New System.Drawing.Point(197, 82)
        Me.txtZuechterNr.Name = "txtZuechterNr"
        Me.txtZuechterNr.Size = New System.Drawing.Size(30, 22)
        Me.txtZuechterNr.TabIndex = 287
        '
        'lblLinie
        '
        Me.lblLinie.AutoSize = True
        Me.lblLinie.Location = New System.Drawing.Point(4, 1)
        Me.lblLinie.Name = "lblLinie"
        Me.lblLinie.Size = New System.Drawing.Size(33, 13)
        Me.lblLinie.TabIndex = 0
        Me.lblLinie.Text = "Linie"
        '
        'lblZuchtwertProzent
        '
        Me.lblZuchtwertProzent.AutoSize = True
        Me.lblZuchtwertProzent.Location = New System.Drawing.Point(710, 1)
        Me.lblZuchtwertProzent.Name = "lblZuchtwertProzent"
        Me.lblZuchtwertProzent.Size = New System.Drawing.Size(80, 13)
        Me.lblZuchtwertProzent.TabIndex = 3
        Me.lblZuchtwertProzent.Text = "Zuchtwert %"
        '
        'txtHonig
        '
        Me.txtHonig.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHonig.Location = New System.Drawing.Point(710, 30)
        Me.txtHonig.MaxLength = 4
        Me.txtHonig.Name = "txtHonig"
        Me.txtHonig.Size = New System.Drawing.Size(60, 22)
        Me.txtHonig.TabIndex = 3
        Me.txtHonig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSanftmut
        '
        Me.txtSanftmut.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSanftmut.Location = New System.Drawing.Point(710, 56)
        Me.txtSanftmut.MaxLength = 4
        Me.txtSanftmut.Name = "txtSanftmut"
        Me.txtSanftmut.Size = New System.Drawing.Size(60, 22)
        Me.txtSanftmut.TabIndex = 4
        Me.txtSanftmut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWabensitz
        '
        Me.txtWabensitz.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWabensitz.Location = New System.Drawing.Point(710, 82)
        Me.txtWabensitz.MaxLength = 4
        Me.txtWabensitz.Name = "txtWabensitz"
        Me.txtWabensitz.Size = New System.Drawing.Size(60, 22)
        Me.txtWabensitz.TabIndex = 5
        Me.txtWabensitz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSchwarm
        '
        Me.txtSchwarm.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSchwarm.Location = New System.Drawing.Point(710, 108)
        Me.txtSchwarm.MaxLength = 4
        Me.txtSchwarm.Name = "txtSchwarm"
        Me.txtSchwarm.Size = New System.Drawing.Size(60, 22)
        Me.txtSchwarm.TabIndex = 6
        Me.txtSchwarm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVarroa
        '
        Me.txtVarroa.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVarroa.Location = New System.Drawing.Point(710, 134)
        Me.txtVarroa.MaxLength = 4
        Me.txtVarroa.Name = "txtVarroa"
        Me.txtVarroa.Size = New System.Drawing.Size(60, 22)
        Me.txtVarroa.TabIndex = 7
        Me.txtVarroa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGesamtzuchtwert
        '
        Me.txtGesamtzuchtwert.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGesamtzuchtwert.Location = New System.Drawing.Point(710, 160)
        Me.txtGesamtzuchtwert.MaxLength = 4
        Me.txtGesamtzuchtwert.Name = "txtGesamtzuchtwert"
        Me.txtGesamtzuchtwert.Size = New System.Drawing.Size(60, 22)
        Me.txtGesamtzuchtwert.TabIndex = 8
        Me.txtGesamtzuchtwert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblZuchtwert
        '
        Me.lblZuchtwert.AutoSize = True
        Me.lblZuchtwert.Location = New System.Drawing.Point(582, 1)
        Me.lblZuchtwert.Name = "lblZuchtwert"
        Me.lblZuchtwert.Size = New System.Drawing.Size(64, 13)
        Me.lblZuchtwert.TabIndex = 230
        Me.lblZuchtwert.Text = "Zuchtwert"
        '
        'lblHonig
        '
        Me.lblHonig.AutoSize = True
        Me.lblHonig.Location = New System.Drawing.Point(582, 27)
        Me.lblHonig.Name = "lblHonig"
        Me.lblHonig.Size = New System.Drawing.Size(39, 13)
        Me.lblHonig.TabIndex = 266
        Me.lblHonig.Text = "Honig"
        '
        'lblSanftmut
        '
        Me.lblSanftmut.AutoSize = True
        Me.lblSanftmut.Location = New System.Drawing.Point(582, 53)
        Me.lblSanftmut.Name = "lblSanftmut"
        Me.lblSanftmut.Size = New System.Drawing.Size(59, 13)
        Me.lblSanftmut.TabIndex = 267
        Me.lblSanftmut.Text = "Sanftmut"
        '
        'lblWabensitz
        '
        Me.lblWabensitz.AutoSize = True
        Me.lblWabensitz.Location = New System.Drawing.Point(582, 79)
        Me.lblWabensitz.Name = "lblWabensitz"
        Me.lblWabensitz.Size = New System.Drawing.Size(65, 13)
        Me.lblWabensitz.TabIndex = 268
        Me.lblWabensitz.Text = "Wabensitz"
        '
        'lblSchwarm
        '
        Me.lblSchwarm.AutoSize = True
        Me.lblSchwarm.Location = New System.Drawing.Point(582, 105)
        Me.lblSchwarm.Name = "lblSchwarm"
        Me.lblSchwarm.Size = New System.Drawing.Size(60, 13)
        Me.lblSchwarm.TabIndex = 269
        Me.lblSchwarm.Text = "Schwarm"
        '
        'lblVarroa
        '
        Me.lblVarroa.AutoSize = True
        Me.lblVarroa.Location = New System.Drawing.Point(582, 131)
        Me.lblVarroa.Name = "lblVarroa"
        Me.lblVarroa.Size = New System.Drawing.Size(46, 13)
        Me.lblVarroa.TabIndex = 270
        Me.lblVarroa.Text = "Varroa"
        '
        'lblGesamtzuchtwert
        '
        Me.lblGesamtzuchtwert.AutoSize = True
        Me.lblGesamtzuchtwert.Location = New System.Drawing.Point(582, 157)
        Me.lblGesamtzuchtwert.Name = "lblGesamtzuchtwert"
        Me.lblGesamtzuchtwert.Size = New System.Drawing.Size(106, 13)
        Me.lblGesamtzuchtwert.TabIndex = 274
        Me.lblGesamtzuchtwert.Text = "Gesamtzuchtwert"
        '
        'txtLinie
        '
        Me.txtLinie.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLinie.Location = New System.Drawing.Point(197, 4)
        Me.txtLinie.Name = "txtLinie"
        Me.txtLinie.Size = New System.Drawing.Size(235, 22)
        Me.txtLinie.TabIndex = 0
        '
        'txtTöchterderZuchtbuchNr
        '
        Me.txtTöchterderZuchtbuchNr.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTöchterderZuchtbuchNr.Location = New System.Drawing.Point(197, 30)
        Me.txtTöchterderZuchtbuchNr.Name = "txtTöchterderZuchtbuchNr"
        Me.txtTöchterderZuchtbuchNr.Size = New System.Drawing.Size(235, 22)
        Me.txtTöchterderZuchtbuchNr.TabIndex = 1
        '
        'txtLandesverbandNr
        '
        Me.txtLandesverbandNr.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLandesverbandNr.Location = New System.Drawing.Point(197, 108)
        Me.txtLandesverbandNr.Name = "txtLandesverbandNr"
        Me.txtLandesverbandNr.Size = New System.Drawing.Size(30, 22)
        Me.txtLandesverbandNr.TabIndex = 280
        '
        'txtZuechter
        '
        Me.txtZuechter.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechter.Location = New System.Drawing.Point(197, 56)
        Me.txtZuechter.Name = "txtZuechter"
        Me.txtZuechter.Size = New System.Drawing.Size(357, 22)
        Me.txtZuechter.TabIndex = 281
        '
        'txtKörbericht
        '
        Me.txtKörbericht.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKörbericht.Location = New System.Drawing.Point(197, 212)
        Me.txtKörbericht.Name = "txtKörbericht"
        Me.txtKörbericht.Size = New System.Drawing.Size(235, 22)
        Me.txtKörbericht.TabIndex = 2
        '
        'lblKörbericht
        '
        Me.lblKörbericht.AutoSize = True
        Me.lblKörbericht.Location = New System.Drawing.Point(4, 209)
        Me.lblKörbericht.Name = "lblKörbericht"
        Me.lblKörbericht.Size = New System.Drawing.Size(66, 13)
        Me.lblKörbericht.TabIndex = 275
        Me.lblKörbericht.Text = "Körbericht"
        '
        'lblAnzahlDrohnenvoelker
        '
        Me.lblAnzahlDrohnenvoelker.AutoSize = True
        Me.lblAnzahlDrohnenvoelker.Location = New System.Drawing.Point(4, 183)
        Me.lblAnzahlDrohnenvoelker.Name = "lblAnzahlDrohnenvoelker"
        Me.lblAnzahlDrohnenvoelker.Size = New System.Drawing.Size(134, 13)
        Me.lblAnzahlDrohnenvoelker.TabIndex = 279
        Me.lblAnzahlDrohnenvoelker.Text = "Anzahl Drohnenvölker"
        '
        'txtAnzahl
        '
        Me.txtAnzahl.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnzahl.Location = New System.Drawing.Point(197, 186)
        Me.txtAnzahl.Name = "txtAnzahl"
        Me.txtAnzahl.Size = New System.Drawing.Size(30, 22)
        Me.txtAnzahl.TabIndex = 283
        '
        'lblTöchter
        '
        Me.lblTöchter.AutoSize = True
        Me.lblTöchter.Location = New System.Drawing.Point(4, 27)
        Me.lblTöchter.Name = "lblTöchter"
        Me.lblTöchter.Size = New System.Drawing.Size(158, 13)
        Me.lblTöchter.TabIndex = 272
        Me.lblTöchter.Text = "Töchter der Zuchtbuch-Nr."
        '
        'lblZuechterName
        '
        Me.lblZuechterName.AutoSize = True
        Me.lblZuechterName.Location = New System.Drawing.Point(4, 53)
        Me.lblZuechterName.Name = "lblZuechterName"
        Me.lblZuechterName.Size = New System.Drawing.Size(89, 13)
        Me.lblZuechterName.TabIndex = 284
        Me.lblZuechterName.Text = "Züchter-Name"
        '
        'lblZuechterNr
        '
        Me.lblZuechterNr.AutoSize = True
        Me.lblZuechterNr.Location = New System.Drawing.Point(4, 79)
        Me.lblZuechterNr.Name = "lblZuechterNr"
        Me.lblZuechterNr.Size = New System.Drawing.Size(73, 13)
        Me.lblZuechterNr.TabIndex = 276
        Me.lblZuechterNr.Text = "Züchter-Nr."
        '
        'lblLandesverbandNr
        '
        Me.lblLandesverbandNr.AutoSize = True
        Me.lblLandesverbandNr.Location = New System.Drawing.Point(4, 105)
        Me.lblLandesverbandNr.Name = "lblLandesverbandNr"
        Me.lblLandesverbandNr.Size = New System.Drawing.Size(116, 13)
        Me.lblLandesverbandNr.TabIndex = 277
        Me.lblLandesverbandNr.Text = "Landesverband-Nr."
        '
        'lblJahr
        '
        Me.lblJahr.AutoSize = True
        Me.lblJahr.Location = New System.Drawing.Point(4, 131)
        Me.lblJahr.Name = "lblJahr"
        Me.lblJahr.Size = New System.Drawing.Size(31, 13)
        Me.lblJahr.TabIndex = 285
        Me.lblJahr.Text = "Jahr"
        '
        'lblZuchtbuchNr
        '
        Me.lblZuchtbuchNr.AutoSize = True
        Me.lblZuchtbuchNr.Location = New System.Drawing.Point(4, 157)
        Me.lblZuchtbuchNr.Name = "lblZuchtbuchNr"
        Me.lblZuchtbuchNr.Size = New System.Drawing.Size(120, 13)
        Me.lblZuchtbuchNr.TabIndex = 286
        Me.lblZuchtbuchNr.Text = "Zuchtbuch-Nummer"
        '
        'txtZuechterID
        '
        Me.txtZuechterID.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechterID.Location = New System.Drawing.Point(332, 683)
        Me.txtZuechterID.Name = "txtZuechterID"
        Me.txtZuechterID.Size = New System.Drawing.Size(54, 22)
        Me.txtZuechterID.TabIndex = 284
        Me.txtZuechterID.Visible = False
        '
        'txtZuchtmutter1
        '
        Me.txtZuchtmutter1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuchtmutter1.Location = New System.Drawing.Point(4, 28)
        Me.txtZuchtmutter1.MaxLength = 50
        Me.txtZuchtmutter1.Name = "txtZuchtmutter1"
        Me.txtZuchtmutter1.Size = New System.Drawing.Size(119, 22)
        Me.txtZuchtmutter1.TabIndex = 0
        '
        'txtAbstammung1
        '
        Me.txtAbstammung1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbstammung1.Location = New System.Drawing.Point(130, 28)
        Me.txtAbstammung1.MaxLength = 100
        Me.txtAbstammung1.Name = "txtAbstammung1"
        Me.txtAbstammung1.Size = New System.Drawing.Size(394, 22)
        Me.txtAbstammung1.TabIndex = 1
        '
        'lblZuchtmutter
        '
        Me.lblZuchtmutter.AutoSize = True
        Me.lblZuchtmutter.Location = New System.Drawing.Point(4, 1)
        Me.lblZuchtmutter.Name = "lblZuchtmutter"
        Me.lblZuchtmutter.Size = New System.Drawing.Size(77, 13)
        Me.lblZuchtmutter.TabIndex = 266
        Me.lblZuchtmutter.Text = "Zuchtmutter"
        '
        'lblAbstammung
        '
        Me.lblAbstammung.AutoSize = True
        Me.lblAbstammung.Location = New System.Drawing.Point(130, 1)
        Me.lblAbstammung.Name = "lblAbstammung"
        Me.lblAbstammung.Size = New System.Drawing.Size(82, 13)
        Me.lblAbstammung.TabIndex = 271
        Me.lblAbstammung.Text = "Abstammung"
        Me.lblAbstammung.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKommentar1
        '
        Me.txtKommentar1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKommentar1.Location = New System.Drawing.Point(531, 28)
        Me.txtKommentar1.MaxLength = 255
        Me.txtKommentar1.Multiline = True
        Me.txtKommentar1.Name = "txtKommentar1"
        Me.txtKommentar1.Size = New System.Drawing.Size(394, 50)
        Me.txtKommentar1.TabIndex = 2
        '
        'lblKommentar
        '
        Me.lblKommentar.AutoSize = True
        Me.lblKommentar.Location = New System.Drawing.Point(531, 1)
        Me.lblKommentar.Name = "lblKommentar"
        Me.lblKommentar.Size = New System.Drawing.Size(74, 13)
        Me.lblKommentar.TabIndex = 272
        Me.lblKommentar.Text = "Kommentar"
        Me.lblKommentar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BuckfastPanel
        '
        Me.BuckfastPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BuckfastPanel.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.BuckfastPanel.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.BuckfastPanel.ColumnCount = 4
        Me.BuckfastPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.BuckfastPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 400.0!))
        Me.BuckfastPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 400.0!))
        Me.BuckfastPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        Me.BuckfastPanel.Controls.Add(Me.lblAnzahlvoelker, 0, 7)
        Me.BuckfastPanel.Controls.Add(Me.lblKommentar, 2, 0)
        Me.BuckfastPanel.Controls.Add(Me.txtKommentar1, 2, 1)
        Me.BuckfastPanel.Controls.Add(Me.lblAbstammung, 1, 0)
        Me.BuckfastPanel.Controls.Add(Me.txtRasse1, 3, 1)
        Me.BuckfastPanel.Controls.Add(Me.txtZuchtmutter1, 0, 1)
        Me.BuckfastPanel.Controls.Add(Me.txtAbstammung1, 1, 1)
        Me.BuckfastPanel.Controls.Add(Me.txtZuchtmutter2, 0, 2)
        Me.BuckfastPanel.Controls.Add(Me.txtAbstammung2, 1, 2)
        Me.BuckfastPanel.Controls.Add(Me.txtKommentar2, 2, 2)
        Me.BuckfastPanel.Controls.Add(Me.txtRasse2, 3, 2)
        Me.BuckfastPanel.Controls.Add(Me.lblZuchtmutter, 0, 0)
        Me.BuckfastPanel.Controls.Add(Me.lblRasse, 3, 0)
        Me.BuckfastPanel.Controls.Add(Me.lblZuechterNameB, 0, 4)
        Me.BuckfastPanel.Controls.Add(Me.txtZuechterB, 1, 4)
        Me.BuckfastPanel.Controls.Add(Me.lblZuechterKuerzelB, 0, 5)
        Me.BuckfastPanel.Controls.Add(Me.txtZuechterKuerzelB, 1, 5)
        Me.BuckfastPanel.Controls.Add(Me.lblZuechterNummerB, 0, 6)
        Me.BuckfastPanel.Controls.Add(Me.txtAnzahlB, 1, 7)
        Me.BuckfastPanel.Controls.Add(Me.txtZuechterNrB, 1, 6)
        Me.BuckfastPanel.Location = New System.Drawing.Point(6, 343)
        Me.BuckfastPanel.Name = "BuckfastPanel"
        Me.BuckfastPanel.RowCount = 8
        Me.BuckfastPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.BuckfastPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.BuckfastPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.BuckfastPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.BuckfastPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.BuckfastPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.BuckfastPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.BuckfastPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.BuckfastPanel.Size = New System.Drawing.Size(985, 312)
        Me.BuckfastPanel.TabIndex = 189
        '
        'lblAnzahlvoelker
        '
        Me.lblAnzahlvoelker.AutoSize = True
        Me.lblAnzahlvoelker.Location = New System.Drawing.Point(4, 277)
        Me.lblAnzahlvoelker.Name = "lblAnzahlvoelker"
        Me.lblAnzahlvoelker.Size = New System.Drawing.Size(92, 26)
        Me.lblAnzahlvoelker.TabIndex = 289
        Me.lblAnzahlvoelker.Text = "Anzahl Drohnenvölker"
        '
        'txtRasse1
        '
        Me.txtRasse1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRasse1.Location = New System.Drawing.Point(932, 28)
        Me.txtRasse1.MaxLength = 2
        Me.txtRasse1.Name = "txtRasse1"
        Me.txtRasse1.Size = New System.Drawing.Size(26, 22)
        Me.txtRasse1.TabIndex = 3
        '
        'txtZuchtmutter2
        '
        Me.txtZuchtmutter2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuchtmutter2.Location = New System.Drawing.Point(4, 86)
        Me.txtZuchtmutter2.MaxLength = 50
        Me.txtZuchtmutter2.Name = "txtZuchtmutter2"
        Me.txtZuchtmutter2.Size = New System.Drawing.Size(119, 22)
        Me.txtZuchtmutter2.TabIndex = 4
        '
        'txtAbstammung2
        '
        Me.txtAbstammung2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbstammung2.Location = New System.Drawing.Point(130, 86)
        Me.txtAbstammung2.MaxLength = 100
        Me.txtAbstammung2.Name = "txtAbstammung2"
        Me.txtAbstammung2.Size = New System.Drawing.Size(394, 22)
        Me.txtAbstammung2.TabIndex = 5
        '
        'txtKommentar2
        '
        Me.txtKommentar2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKommentar2.Location = New System.Drawing.Point(531, 86)
        Me.txtKommentar2.MaxLength = 255
        Me.txtKommentar2.Multiline = True
        Me.txtKommentar2.Name = "txtKommentar2"
        Me.txtKommentar2.Size = New System.Drawing.Size(394, 50)
        Me.txtKommentar2.TabIndex = 6
        '
        'txtRasse2
        '
        Me.txtRasse2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRasse2.Location = New System.Drawing.Point(932, 86)
        Me.txtRasse2.MaxLength = 2
        Me.txtRasse2.Name = "txtRasse2"
        Me.txtRasse2.Size = New System.Drawing.Size(26, 22)
        Me.txtRasse2.TabIndex = 7
        '
        'lblRasse
        '
        Me.lblRasse.AutoSize = True
        Me.lblRasse.Location = New System.Drawing.Point(932, 1)
        Me.lblRasse.Name = "lblRasse"
        Me.lblRasse.Size = New System.Drawing.Size(41, 13)
        Me.lblRasse.TabIndex = 291
        Me.lblRasse.Text = "Rasse"
        Me.lblRasse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZuechterNameB
        '
        Me.lblZuechterNameB.AutoSize = True
        Me.lblZuechterNameB.Location = New System.Drawing.Point(4, 199)
        Me.lblZuechterNameB.Name = "lblZuechterNameB"
        Me.lblZuechterNameB.Size = New System.Drawing.Size(89, 13)
        Me.lblZuechterNameB.TabIndex = 285
        Me.lblZuechterNameB.Text = "Züchter-Name"
        '
        'txtZuechterB
        '
        Me.txtZuechterB.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechterB.Location = New System.Drawing.Point(130, 202)
        Me.txtZuechterB.Name = "txtZuechterB"
        Me.txtZuechterB.Size = New System.Drawing.Size(394, 22)
        Me.txtZuechterB.TabIndex = 286
        '
        'lblZuechterKuerzelB
        '
        Me.lblZuechterKuerzelB.AutoSize = True
        Me.lblZuechterKuerzelB.Location = New System.Drawing.Point(4, 225)
        Me.lblZuechterKuerzelB.Name = "lblZuechterKuerzelB"
        Me.lblZuechterKuerzelB.Size = New System.Drawing.Size(82, 13)
        Me.lblZuechterKuerzelB.TabIndex = 287
        Me.lblZuechterKuerzelB.Text = "Züchter-Kurz"
        '
        'txtZuechterKuerzelB
        '
        Me.txtZuechterKuerzelB.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechterKuerzelB.Location = New System.Drawing.Point(130, 228)
        Me.txtZuechterKuerzelB.Name = "txtZuechterKuerzelB"
        Me.txtZuechterKuerzelB.Size = New System.Drawing.Size(30, 22)
        Me.txtZuechterKuerzelB.TabIndex = 288
        '
        'lblZuechterNummerB
        '
        Me.lblZuechterNummerB.AutoSize = True
        Me.lblZuechterNummerB.Location = New System.Drawing.Point(4, 251)
        Me.lblZuechterNummerB.Name = "lblZuechterNummerB"
        Me.lblZuechterNummerB.Size = New System.Drawing.Size(73, 13)
        Me.lblZuechterNummerB.TabIndex = 292
        Me.lblZuechterNummerB.Text = "Züchter-Nr."
        '
        'txtAnzahlB
        '
        Me.txtAnzahlB.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnzahlB.Location = New System.Drawing.Point(130, 280)
        Me.txtAnzahlB.Name = "txtAnzahlB"
        Me.txtAnzahlB.Size = New System.Drawing.Size(30, 22)
        Me.txtAnzahlB.TabIndex = 290
        '
        'txtZuechterNrB
        '
        Me.txtZuechterNrB.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechterNrB.Location = New System.Drawing.Point(130, 254)
        Me.txtZuechterNrB.Name = "txtZuechterNrB"
        Me.txtZuechterNrB.Size = New System.Drawing.Size(30, 22)
        Me.txtZuechterNrB.TabIndex = 293
        '
        'txtJahrBelegstelle
        '
        Me.txtJahrBelegstelle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahrBelegstelle.Location = New System.Drawing.Point(28, 681)
        Me.txtJahrBelegstelle.Name = "txtJahrBelegstelle"
        Me.txtJahrBelegstelle.Size = New System.Drawing.Size(54, 22)
        Me.txtJahrBelegstelle.TabIndex = 289
        Me.txtJahrBelegstelle.Text = "2009"
        Me.txtJahrBelegstelle.Visible = False
        '
        'txtRasse
        '
        Me.txtRasse.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRasse.Location = New System.Drawing.Point(154, 683)
        Me.txtRasse.Name = "txtRasse"
        Me.txtRasse.Size = New System.Drawing.Size(151, 22)
        Me.txtRasse.TabIndex = 290
        Me.txtRasse.Visible = False
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.Color.Beige
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator6, Me.TSZuechter, Me.TSVerbaende, Me.ToolStripSeparator1, Me.TSEinstellung, Me.ToolStripSeparator3, Me.TSInternet, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(1008, 52)
        Me.TStrip1.TabIndex = 291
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
        Me.TSCancel.Visible = False
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
        '
        'TSZuechter
        '
        Me.TSZuechter.Image = CType(resources.GetObject("TSZuechter.Image"), System.Drawing.Image)
        Me.TSZuechter.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSZuechter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSZuechter.Name = "TSZuechter"
        Me.TSZuechter.Size = New System.Drawing.Size(56, 49)
        Me.TSZuechter.Text = "Zuechter"
        Me.TSZuechter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSZuechter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSZuechter.ToolTipText = "Hilfe"
        '
        'TSVerbaende
        '
        Me.TSVerbaende.Image = CType(resources.GetObject("TSVerbaende.Image"), System.Drawing.Image)
        Me.TSVerbaende.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSVerbaende.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSVerbaende.Name = "TSVerbaende"
        Me.TSVerbaende.Size = New System.Drawing.Size(67, 49)
        Me.TSVerbaende.Text = "Verbaende"
        Me.TSVerbaende.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSVerbaende.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSVerbaende.ToolTipText = "First"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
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
        'frmZuchtBelegstellenDrohnen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Beige
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.txtRasse)
        Me.Controls.Add(Me.txtJahrBelegstelle)
        Me.Controls.Add(Me.BuckfastPanel)
        Me.Controls.Add(Me.CarnicaPanel)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.txtZuechterID)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmZuchtBelegstellenDrohnen"
        Me.Text = "Form2"
        Me.TabControl1.ResumeLayout(False)
        Me.CarnicaPanel.ResumeLayout(False)
        Me.CarnicaPanel.PerformLayout()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceDrohnen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BuckfastPanel.ResumeLayout(False)
        Me.BuckfastPanel.PerformLayout()
        CType(Me.BindingSourceAdressen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents CarnicaPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblZuchtwert As System.Windows.Forms.Label
    Friend WithEvents lblLinie As System.Windows.Forms.Label
    Friend WithEvents lblHonig As System.Windows.Forms.Label
    Friend WithEvents lblSanftmut As System.Windows.Forms.Label
    Friend WithEvents lblWabensitz As System.Windows.Forms.Label
    Friend WithEvents lblSchwarm As System.Windows.Forms.Label
    Friend WithEvents lblVarroa As System.Windows.Forms.Label
    Friend WithEvents BindingSourceEinstellungen As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceDrohnen As System.Windows.Forms.BindingSource
    Friend WithEvents txtZuchtmutter1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAbstammung1 As System.Windows.Forms.TextBox
    Friend WithEvents lblZuchtmutter As System.Windows.Forms.Label
    Friend WithEvents lblAbstammung As System.Windows.Forms.Label
    Friend WithEvents txtKommentar1 As System.Windows.Forms.TextBox
    Friend WithEvents lblKommentar As System.Windows.Forms.Label
    Friend WithEvents BuckfastPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtZuchtmutter2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAbstammung2 As System.Windows.Forms.TextBox
    Friend WithEvents txtKommentar2 As System.Windows.Forms.TextBox
    Friend WithEvents txtRasse1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRasse2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLinie As System.Windows.Forms.TextBox
    Friend WithEvents lblTöchter As System.Windows.Forms.Label
    Friend WithEvents txtTöchterderZuchtbuchNr As System.Windows.Forms.TextBox
    Friend WithEvents lblGesamtzuchtwert As System.Windows.Forms.Label
    Friend WithEvents lblKörbericht As System.Windows.Forms.Label
    Friend WithEvents txtKörbericht As System.Windows.Forms.TextBox
    Friend WithEvents txtZuechter As System.Windows.Forms.TextBox
    Friend WithEvents txtLandesverbandNr As System.Windows.Forms.TextBox
    Friend WithEvents lblZuechterNr As System.Windows.Forms.Label
    Friend WithEvents lblZuchtwertProzent As System.Windows.Forms.Label
    Friend WithEvents txtHonig As System.Windows.Forms.TextBox
    Friend WithEvents txtSanftmut As System.Windows.Forms.TextBox
    Friend WithEvents txtWabensitz As System.Windows.Forms.TextBox
    Friend WithEvents txtSchwarm As System.Windows.Forms.TextBox
    Friend WithEvents txtVarroa As System.Windows.Forms.TextBox
    Friend WithEvents txtGesamtzuchtwert As System.Windows.Forms.TextBox
    Friend WithEvents lblLandesverbandNr As System.Windows.Forms.Label
    Friend WithEvents lblAnzahlDrohnenvoelker As System.Windows.Forms.Label
    Friend WithEvents txtAnzahl As System.Windows.Forms.TextBox
    Friend WithEvents txtZuechterID As System.Windows.Forms.TextBox
    Friend WithEvents txtZuchtbuchNr As System.Windows.Forms.TextBox
    Friend WithEvents txtJahr As System.Windows.Forms.TextBox
    Friend WithEvents txtZuechterNr As System.Windows.Forms.TextBox
    Friend WithEvents lblJahr As System.Windows.Forms.Label
    Friend WithEvents lblZuechterName As System.Windows.Forms.Label
    Friend WithEvents lblZuchtbuchNr As System.Windows.Forms.Label
    Friend WithEvents txtJahrBelegstelle As System.Windows.Forms.TextBox
    Friend WithEvents lblAnzahlvoelker As System.Windows.Forms.Label
    Friend WithEvents lblZuechterKuerzelB As System.Windows.Forms.Label
    Friend WithEvents lblZuechterNameB As System.Windows.Forms.Label
    Friend WithEvents txtZuechterB As System.Windows.Forms.TextBox
    Friend WithEvents txtZuechterKuerzelB As System.Windows.Forms.TextBox
    Friend WithEvents txtAnzahlB As System.Windows.Forms.TextBox
    Friend WithEvents lblRasse As System.Windows.Forms.Label
    Friend WithEvents txtRasse As System.Windows.Forms.TextBox
    Friend WithEvents BindingSourceAdressen As System.Windows.Forms.BindingSource
    Friend WithEvents lblZuechterNummerB As System.Windows.Forms.Label
    Friend WithEvents txtZuechterNrB As System.Windows.Forms.TextBox
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSZuechter As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSVerbaende As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSEinstellung As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSInternet As System.Windows.Forms.ToolStripButton

End Class
