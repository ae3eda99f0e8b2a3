<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWetter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWetter))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.JahrTextBox = New System.Windows.Forms.TextBox()
        Me.DGVWetter = New System.Windows.Forms.DataGridView()
        Me.TabWetterJahr = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabWetterMonate = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.BindingSourceWetter = New System.Windows.Forms.BindingSource(Me.components)
        Me.ILMonde_Neu = New System.Windows.Forms.ImageList(Me.components)
        Me.ILWetter = New System.Windows.Forms.ImageList(Me.components)
        Me.ILElemente = New System.Windows.Forms.ImageList(Me.components)
        Me.ILSternzeichen32 = New System.Windows.Forms.ImageList(Me.components)
        Me.ILWindrichtungen = New System.Windows.Forms.ImageList(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BindingSourceGeschäftsjahr = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSFirst = New System.Windows.Forms.ToolStripButton()
        Me.TSBack = New System.Windows.Forms.ToolStripButton()
        Me.TSNext = New System.Windows.Forms.ToolStripButton()
        Me.TSLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSEinstellung = New System.Windows.Forms.ToolStripButton()
        Me.TSInternet = New System.Windows.Forms.ToolStripButton()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        CType(Me.DGVWetter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabWetterJahr.SuspendLayout()
        Me.TabWetterMonate.SuspendLayout()
        CType(Me.BindingSourceWetter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 712)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1412, 22)
        Me.StatusStrip1.TabIndex = 30
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'JahrTextBox
        '
        Me.JahrTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JahrTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JahrTextBox.Location = New System.Drawing.Point(1200, 682)
        Me.JahrTextBox.Name = "JahrTextBox"
        Me.JahrTextBox.Size = New System.Drawing.Size(189, 21)
        Me.JahrTextBox.TabIndex = 46
        Me.JahrTextBox.Visible = False
        '
        'DGVWetter
        '
        Me.DGVWetter.AllowUserToAddRows = False
        Me.DGVWetter.AllowUserToDeleteRows = False
        Me.DGVWetter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVWetter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVWetter.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVWetter.Location = New System.Drawing.Point(8, 109)
        Me.DGVWetter.Name = "DGVWetter"
        Me.DGVWetter.RowTemplate.Height = 60
        Me.DGVWetter.Size = New System.Drawing.Size(1389, 594)
        Me.DGVWetter.TabIndex = 45
        '
        'TabWetterJahr
        '
        Me.TabWetterJahr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabWetterJahr.Controls.Add(Me.TabPage1)
        Me.TabWetterJahr.Location = New System.Drawing.Point(8, 62)
        Me.TabWetterJahr.Name = "TabWetterJahr"
        Me.TabWetterJahr.SelectedIndex = 0
        Me.TabWetterJahr.Size = New System.Drawing.Size(1382, 20)
        Me.TabWetterJahr.TabIndex = 49
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1374, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 665)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'TabWetterMonate
        '
        Me.TabWetterMonate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabWetterMonate.Controls.Add(Me.TabPage2)
        Me.TabWetterMonate.Location = New System.Drawing.Point(8, 84)
        Me.TabWetterMonate.Name = "TabWetterMonate"
        Me.TabWetterMonate.SelectedIndex = 0
        Me.TabWetterMonate.Size = New System.Drawing.Size(1382, 20)
        Me.TabWetterMonate.TabIndex = 51
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1374, 0)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ILMonde_Neu
        '
        Me.ILMonde_Neu.ImageStream = CType(resources.GetObject("ILMonde_Neu.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ILMonde_Neu.TransparentColor = System.Drawing.Color.Transparent
        Me.ILMonde_Neu.Images.SetKeyName(0, "Moon Phase_01_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(1, "Moon Phase_30_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(2, "Moon Phase_02_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(3, "Moon Phase_03_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(4, "Moon Phase_04_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(5, "Moon Phase_05_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(6, "Moon Phase_06_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(7, "Moon Phase_07_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(8, "Moon Phase_08_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(9, "Moon Phase_09_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(10, "Moon Phase_10_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(11, "Moon Phase_11_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(12, "Moon Phase_12_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(13, "Moon Phase_13_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(14, "Moon Phase_14_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(15, "Moon Phase_15_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(16, "Moon Phase_16_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(17, "Moon Phase_17_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(18, "Moon Phase_18_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(19, "Moon Phase_19_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(20, "Moon Phase_20_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(21, "Moon Phase_21_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(22, "Moon Phase_22_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(23, "Moon Phase_23_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(24, "Moon Phase_24_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(25, "Moon Phase_25_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(26, "Moon Phase_26_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(27, "Moon Phase_27_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(28, "Moon Phase_28_48.gif")
        Me.ILMonde_Neu.Images.SetKeyName(29, "Moon Phase_29_48.gif")
        '
        'ILWetter
        '
        Me.ILWetter.ImageStream = CType(resources.GetObject("ILWetter.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ILWetter.TransparentColor = System.Drawing.Color.Transparent
        Me.ILWetter.Images.SetKeyName(0, "Sonne.gif")
        Me.ILWetter.Images.SetKeyName(1, "Sonne_und_bewölkt.gif")
        Me.ILWetter.Images.SetKeyName(2, "Weather48_48.gif")
        Me.ILWetter.Images.SetKeyName(3, "Weather4_48.gif")
        Me.ILWetter.Images.SetKeyName(4, "Weather5_48.gif")
        Me.ILWetter.Images.SetKeyName(5, "schneefall.gif")
        Me.ILWetter.Images.SetKeyName(6, "sturm_schneefall.gif")
        Me.ILWetter.Images.SetKeyName(7, "gewitter.gif")
        Me.ILWetter.Images.SetKeyName(8, "Hurricane_Warning_48.gif")
        '
        'ILElemente
        '
        Me.ILElemente.ImageStream = CType(resources.GetObject("ILElemente.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ILElemente.TransparentColor = System.Drawing.Color.Transparent
        Me.ILElemente.Images.SetKeyName(0, "Carrot_48.gif")
        Me.ILElemente.Images.SetKeyName(1, "Lettuce_48.gif")
        Me.ILElemente.Images.SetKeyName(2, "Blume_48.ico")
        Me.ILElemente.Images.SetKeyName(3, "Strawberry_48.gif")
        '
        'ILSternzeichen32
        '
        Me.ILSternzeichen32.ImageStream = CType(resources.GetObject("ILSternzeichen32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ILSternzeichen32.TransparentColor = System.Drawing.Color.Transparent
        Me.ILSternzeichen32.Images.SetKeyName(0, "Taurus_32.gif")
        Me.ILSternzeichen32.Images.SetKeyName(1, "Virgo_32.gif")
        Me.ILSternzeichen32.Images.SetKeyName(2, "Capricorn_32.gif")
        Me.ILSternzeichen32.Images.SetKeyName(3, "Pisces_32.gif")
        Me.ILSternzeichen32.Images.SetKeyName(4, "Cancer_32.gif")
        Me.ILSternzeichen32.Images.SetKeyName(5, "Scorpio_32.gif")
        Me.ILSternzeichen32.Images.SetKeyName(6, "Aquarius_32.gif")
        Me.ILSternzeichen32.Images.SetKeyName(7, "Gemini_32.gif")
        Me.ILSternzeichen32.Images.SetKeyName(8, "Libra_32.gif")
        Me.ILSternzeichen32.Images.SetKeyName(9, "Aries_32.gif")
        Me.ILSternzeichen32.Images.SetKeyName(10, "Leo_32.gif")
        Me.ILSternzeichen32.Images.SetKeyName(11, "Sagittarius_32.gif")
        '
        'ILWindrichtungen
        '
        Me.ILWindrichtungen.ImageStream = CType(resources.GetObject("ILWindrichtungen.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ILWindrichtungen.TransparentColor = System.Drawing.Color.Transparent
        Me.ILWindrichtungen.Images.SetKeyName(0, "Wind_N_48.gif")
        Me.ILWindrichtungen.Images.SetKeyName(1, "Wind_NO_48.gif")
        Me.ILWindrichtungen.Images.SetKeyName(2, "Wind_O_48.gif")
        Me.ILWindrichtungen.Images.SetKeyName(3, "Wind_SO_48.gif")
        Me.ILWindrichtungen.Images.SetKeyName(4, "Wind_S_48.gif")
        Me.ILWindrichtungen.Images.SetKeyName(5, "Wind_SW_48.gif")
        Me.ILWindrichtungen.Images.SetKeyName(6, "Wind_W_48.gif")
        Me.ILWindrichtungen.Images.SetKeyName(7, "Wind_NW_48.gif")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1352, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1352, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(988, 7)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(213, 21)
        Me.txtID.TabIndex = 54
        Me.txtID.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(957, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "Label4"
        Me.Label4.Visible = False
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSCancel, Me.ToolStripSeparator5, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSEinstellung, Me.TSInternet, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 3)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(454, 52)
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
        'frmWetter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1412, 734)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TabWetterMonate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabWetterJahr)
        Me.Controls.Add(Me.JahrTextBox)
        Me.Controls.Add(Me.DGVWetter)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(1193, 768)
        Me.Name = "frmWetter"
        Me.Text = "frmWetter"
        CType(Me.DGVWetter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabWetterJahr.ResumeLayout(False)
        Me.TabWetterMonate.ResumeLayout(False)
        CType(Me.BindingSourceWetter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents BindingSourceWetter As System.Windows.Forms.BindingSource
    Friend WithEvents JahrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DGVWetter As System.Windows.Forms.DataGridView
    Friend WithEvents TabWetterJahr As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabWetterMonate As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ILMonde_Neu As System.Windows.Forms.ImageList
    Friend WithEvents ILWetter As System.Windows.Forms.ImageList
    Friend WithEvents ILElemente As System.Windows.Forms.ImageList
    Friend WithEvents ILSternzeichen32 As System.Windows.Forms.ImageList
    Friend WithEvents ILWindrichtungen As System.Windows.Forms.ImageList
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BindingSourceGeschäftsjahr As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceEinstellungen As System.Windows.Forms.BindingSource
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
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
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
End Class
