<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWettereingabe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWettereingabe))
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.txtTemperatur_von = New System.Windows.Forms.NumericUpDown()
        Me.txtTemperatur_bis = New System.Windows.Forms.NumericUpDown()
        Me.txtNiederschlag = New System.Windows.Forms.NumericUpDown()
        Me.txtHygrometer = New System.Windows.Forms.NumericUpDown()
        Me.txtBarometer = New System.Windows.Forms.NumericUpDown()
        Me.txtWindrichtung = New System.Windows.Forms.TextBox()
        Me.dickeMonde = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupTemperatur = New System.Windows.Forms.GroupBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.GroupNiederschlag = New System.Windows.Forms.GroupBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.GroupHygrometer = New System.Windows.Forms.GroupBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.GroupBarometer = New System.Windows.Forms.GroupBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.GroupWindrichtung = New System.Windows.Forms.GroupBox()
        Me.PNord = New System.Windows.Forms.PictureBox()
        Me.PickeinWind = New System.Windows.Forms.PictureBox()
        Me.PNordOst = New System.Windows.Forms.PictureBox()
        Me.POst = New System.Windows.Forms.PictureBox()
        Me.PSüdOst = New System.Windows.Forms.PictureBox()
        Me.PSüd = New System.Windows.Forms.PictureBox()
        Me.PSüdWest = New System.Windows.Forms.PictureBox()
        Me.PWest = New System.Windows.Forms.PictureBox()
        Me.PNordWest = New System.Windows.Forms.PictureBox()
        Me.GroupWetter = New System.Windows.Forms.GroupBox()
        Me.Wetter5 = New System.Windows.Forms.PictureBox()
        Me.Wetter9 = New System.Windows.Forms.PictureBox()
        Me.Wetter1 = New System.Windows.Forms.PictureBox()
        Me.Wetter2 = New System.Windows.Forms.PictureBox()
        Me.Wetter3 = New System.Windows.Forms.PictureBox()
        Me.Wetter4 = New System.Windows.Forms.PictureBox()
        Me.Wetter6 = New System.Windows.Forms.PictureBox()
        Me.Wetter7 = New System.Windows.Forms.PictureBox()
        Me.Wetter8 = New System.Windows.Forms.PictureBox()
        Me.txtWetter = New System.Windows.Forms.TextBox()
        Me.txtWetterhelp = New System.Windows.Forms.TextBox()
        Me.txtWindhelp = New System.Windows.Forms.TextBox()
        Me.txtMondphase = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GroupElemente = New System.Windows.Forms.GroupBox()
        Me.picElementBlüte = New System.Windows.Forms.PictureBox()
        Me.picElementWurzel = New System.Windows.Forms.PictureBox()
        Me.picElementBlatt = New System.Windows.Forms.PictureBox()
        Me.picElementFrucht = New System.Windows.Forms.PictureBox()
        Me.GroupMondphasen = New System.Windows.Forms.GroupBox()
        Me.btnMondNext = New System.Windows.Forms.Button()
        Me.btnMondBack = New System.Windows.Forms.Button()
        Me.BigMond = New System.Windows.Forms.PictureBox()
        Me.GroupWindstärke = New System.Windows.Forms.GroupBox()
        Me.WindDown = New System.Windows.Forms.PictureBox()
        Me.WindUp = New System.Windows.Forms.PictureBox()
        Me.txtWind = New System.Windows.Forms.TextBox()
        Me.txtElemente = New System.Windows.Forms.TextBox()
        Me.PicStern44 = New System.Windows.Forms.PictureBox()
        Me.PicStern333 = New System.Windows.Forms.PictureBox()
        Me.PicStern33 = New System.Windows.Forms.PictureBox()
        Me.PicStern4 = New System.Windows.Forms.PictureBox()
        Me.PicStern3 = New System.Windows.Forms.PictureBox()
        Me.PicStern222 = New System.Windows.Forms.PictureBox()
        Me.PicStern22 = New System.Windows.Forms.PictureBox()
        Me.PicStern2 = New System.Windows.Forms.PictureBox()
        Me.PicStern111 = New System.Windows.Forms.PictureBox()
        Me.PicStern11 = New System.Windows.Forms.PictureBox()
        Me.PicStern1 = New System.Windows.Forms.PictureBox()
        Me.BindingSourceWetter = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sternzeichen32 = New System.Windows.Forms.ImageList(Me.components)
        Me.PicStern444 = New System.Windows.Forms.PictureBox()
        Me.Wetter = New System.Windows.Forms.ImageList(Me.components)
        Me.Elemente = New System.Windows.Forms.ImageList(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.txtSternkreiszeichen = New System.Windows.Forms.TextBox()
        Me.GroupTierkreise = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.txtTemperatur_von, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTemperatur_bis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNiederschlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHygrometer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBarometer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupTemperatur.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupNiederschlag.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupHygrometer.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBarometer.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupWindrichtung.SuspendLayout()
        CType(Me.PNord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PickeinWind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PNordOst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSüdOst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSüd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSüdWest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PWest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PNordWest, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupWetter.SuspendLayout()
        CType(Me.Wetter5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wetter9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wetter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wetter2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wetter3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wetter4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wetter6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wetter7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wetter8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupElemente.SuspendLayout()
        CType(Me.picElementBlüte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picElementWurzel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picElementBlatt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picElementFrucht, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupMondphasen.SuspendLayout()
        CType(Me.BigMond, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupWindstärke.SuspendLayout()
        CType(Me.WindDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WindUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStern44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStern333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStern33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStern4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStern3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStern222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStern22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStern2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStern111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStern11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStern1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceWetter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStern444, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupTierkreise.SuspendLayout()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(76, 72)
        Me.DateTimePicker1.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(124, 22)
        Me.DateTimePicker1.TabIndex = 40
        Me.DateTimePicker1.Value = New Date(2011, 3, 25, 0, 0, 0, 0)
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(10, 76)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(45, 13)
        Me.lblDatum.TabIndex = 41
        Me.lblDatum.Text = "Datum"
        '
        'txtTemperatur_von
        '
        Me.txtTemperatur_von.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemperatur_von.Location = New System.Drawing.Point(64, 16)
        Me.txtTemperatur_von.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txtTemperatur_von.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.txtTemperatur_von.Name = "txtTemperatur_von"
        Me.txtTemperatur_von.Size = New System.Drawing.Size(85, 22)
        Me.txtTemperatur_von.TabIndex = 74
        Me.txtTemperatur_von.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'txtTemperatur_bis
        '
        Me.txtTemperatur_bis.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemperatur_bis.Location = New System.Drawing.Point(231, 16)
        Me.txtTemperatur_bis.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txtTemperatur_bis.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.txtTemperatur_bis.Name = "txtTemperatur_bis"
        Me.txtTemperatur_bis.Size = New System.Drawing.Size(85, 22)
        Me.txtTemperatur_bis.TabIndex = 76
        Me.txtTemperatur_bis.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'txtNiederschlag
        '
        Me.txtNiederschlag.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNiederschlag.Location = New System.Drawing.Point(66, 17)
        Me.txtNiederschlag.Name = "txtNiederschlag"
        Me.txtNiederschlag.Size = New System.Drawing.Size(85, 22)
        Me.txtNiederschlag.TabIndex = 77
        '
        'txtHygrometer
        '
        Me.txtHygrometer.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHygrometer.Location = New System.Drawing.Point(66, 18)
        Me.txtHygrometer.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHygrometer.Name = "txtHygrometer"
        Me.txtHygrometer.Size = New System.Drawing.Size(85, 22)
        Me.txtHygrometer.TabIndex = 83
        Me.txtHygrometer.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtBarometer
        '
        Me.txtBarometer.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBarometer.Location = New System.Drawing.Point(64, 18)
        Me.txtBarometer.Maximum = New Decimal(New Integer() {1100, 0, 0, 0})
        Me.txtBarometer.Minimum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.txtBarometer.Name = "txtBarometer"
        Me.txtBarometer.Size = New System.Drawing.Size(85, 22)
        Me.txtBarometer.TabIndex = 84
        Me.txtBarometer.Value = New Decimal(New Integer() {900, 0, 0, 0})
        '
        'txtWindrichtung
        '
        Me.txtWindrichtung.Enabled = False
        Me.txtWindrichtung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWindrichtung.Location = New System.Drawing.Point(274, 612)
        Me.txtWindrichtung.Name = "txtWindrichtung"
        Me.txtWindrichtung.Size = New System.Drawing.Size(160, 22)
        Me.txtWindrichtung.TabIndex = 85
        '
        'dickeMonde
        '
        Me.dickeMonde.ImageStream = CType(resources.GetObject("dickeMonde.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.dickeMonde.TransparentColor = System.Drawing.Color.Transparent
        Me.dickeMonde.Images.SetKeyName(0, "Moon_128.gif")
        Me.dickeMonde.Images.SetKeyName(1, "Moon2_128.gif")
        Me.dickeMonde.Images.SetKeyName(2, "Moon Phase_01_128.gif")
        Me.dickeMonde.Images.SetKeyName(3, "Moon Phase_02_128.gif")
        Me.dickeMonde.Images.SetKeyName(4, "Moon Phase_03_128.gif")
        Me.dickeMonde.Images.SetKeyName(5, "Moon Phase_04_128.gif")
        Me.dickeMonde.Images.SetKeyName(6, "Moon Phase_05_128.gif")
        Me.dickeMonde.Images.SetKeyName(7, "Moon Phase_06_128.gif")
        Me.dickeMonde.Images.SetKeyName(8, "Moon Phase_07_128.gif")
        Me.dickeMonde.Images.SetKeyName(9, "Moon Phase_08_128.gif")
        Me.dickeMonde.Images.SetKeyName(10, "Moon Phase_09_128.gif")
        Me.dickeMonde.Images.SetKeyName(11, "Moon Phase_10_128.gif")
        Me.dickeMonde.Images.SetKeyName(12, "Moon Phase_11_128.gif")
        Me.dickeMonde.Images.SetKeyName(13, "Moon Phase_12_128.gif")
        Me.dickeMonde.Images.SetKeyName(14, "Moon Phase_13_128.gif")
        Me.dickeMonde.Images.SetKeyName(15, "Moon Phase_14_128.gif")
        Me.dickeMonde.Images.SetKeyName(16, "Moon Phase_15_128.gif")
        Me.dickeMonde.Images.SetKeyName(17, "Moon Phase_16_128.gif")
        Me.dickeMonde.Images.SetKeyName(18, "Moon Phase_17_128.gif")
        Me.dickeMonde.Images.SetKeyName(19, "Moon Phase_18_128.gif")
        Me.dickeMonde.Images.SetKeyName(20, "Moon Phase_19_128.gif")
        Me.dickeMonde.Images.SetKeyName(21, "Moon Phase_20_128.gif")
        Me.dickeMonde.Images.SetKeyName(22, "Moon Phase_21_128.gif")
        Me.dickeMonde.Images.SetKeyName(23, "Moon Phase_22_128.gif")
        Me.dickeMonde.Images.SetKeyName(24, "Moon Phase_23_128.gif")
        Me.dickeMonde.Images.SetKeyName(25, "Moon Phase_24_128.gif")
        Me.dickeMonde.Images.SetKeyName(26, "Moon Phase_25_128.gif")
        Me.dickeMonde.Images.SetKeyName(27, "Moon Phase_26_128.gif")
        Me.dickeMonde.Images.SetKeyName(28, "Moon Phase_27_128.gif")
        Me.dickeMonde.Images.SetKeyName(29, "Moon Phase_28_128.gif")
        Me.dickeMonde.Images.SetKeyName(30, "Moon Phase_29_128.gif")
        Me.dickeMonde.Images.SetKeyName(31, "Moon Phase_30_128.gif")
        Me.dickeMonde.Images.SetKeyName(32, "Moon Phases_128.gif")
        '
        'GroupTemperatur
        '
        Me.GroupTemperatur.Controls.Add(Me.PictureBox21)
        Me.GroupTemperatur.Controls.Add(Me.PictureBox22)
        Me.GroupTemperatur.Controls.Add(Me.txtTemperatur_von)
        Me.GroupTemperatur.Controls.Add(Me.txtTemperatur_bis)
        Me.GroupTemperatur.Location = New System.Drawing.Point(12, 193)
        Me.GroupTemperatur.Name = "GroupTemperatur"
        Me.GroupTemperatur.Size = New System.Drawing.Size(332, 75)
        Me.GroupTemperatur.TabIndex = 103
        Me.GroupTemperatur.TabStop = False
        Me.GroupTemperatur.Text = "Temperatur von                  bis"
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(165, 16)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox21.TabIndex = 71
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(7, 16)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox22.TabIndex = 72
        Me.PictureBox22.TabStop = False
        '
        'GroupNiederschlag
        '
        Me.GroupNiederschlag.Controls.Add(Me.PictureBox13)
        Me.GroupNiederschlag.Controls.Add(Me.txtNiederschlag)
        Me.GroupNiederschlag.Location = New System.Drawing.Point(460, 404)
        Me.GroupNiederschlag.Name = "GroupNiederschlag"
        Me.GroupNiederschlag.Size = New System.Drawing.Size(160, 75)
        Me.GroupNiederschlag.TabIndex = 104
        Me.GroupNiederschlag.TabStop = False
        Me.GroupNiederschlag.Text = "Niederschlag in mm "
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(6, 17)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox13.TabIndex = 78
        Me.PictureBox13.TabStop = False
        '
        'GroupHygrometer
        '
        Me.GroupHygrometer.Controls.Add(Me.PictureBox11)
        Me.GroupHygrometer.Controls.Add(Me.txtHygrometer)
        Me.GroupHygrometer.Location = New System.Drawing.Point(177, 275)
        Me.GroupHygrometer.Name = "GroupHygrometer"
        Me.GroupHygrometer.Size = New System.Drawing.Size(167, 75)
        Me.GroupHygrometer.TabIndex = 105
        Me.GroupHygrometer.TabStop = False
        Me.GroupHygrometer.Text = "Hygrometer"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(6, 18)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox11.TabIndex = 61
        Me.PictureBox11.TabStop = False
        '
        'GroupBarometer
        '
        Me.GroupBarometer.Controls.Add(Me.PictureBox14)
        Me.GroupBarometer.Controls.Add(Me.txtBarometer)
        Me.GroupBarometer.Location = New System.Drawing.Point(12, 275)
        Me.GroupBarometer.Name = "GroupBarometer"
        Me.GroupBarometer.Size = New System.Drawing.Size(159, 75)
        Me.GroupBarometer.TabIndex = 106
        Me.GroupBarometer.TabStop = False
        Me.GroupBarometer.Text = "Barometer"
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(8, 20)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox14.TabIndex = 81
        Me.PictureBox14.TabStop = False
        '
        'GroupWindrichtung
        '
        Me.GroupWindrichtung.Controls.Add(Me.PNord)
        Me.GroupWindrichtung.Controls.Add(Me.PickeinWind)
        Me.GroupWindrichtung.Controls.Add(Me.PNordOst)
        Me.GroupWindrichtung.Controls.Add(Me.POst)
        Me.GroupWindrichtung.Controls.Add(Me.PSüdOst)
        Me.GroupWindrichtung.Controls.Add(Me.PSüd)
        Me.GroupWindrichtung.Controls.Add(Me.PSüdWest)
        Me.GroupWindrichtung.Controls.Add(Me.PWest)
        Me.GroupWindrichtung.Controls.Add(Me.PNordWest)
        Me.GroupWindrichtung.Location = New System.Drawing.Point(275, 360)
        Me.GroupWindrichtung.Name = "GroupWindrichtung"
        Me.GroupWindrichtung.Size = New System.Drawing.Size(160, 175)
        Me.GroupWindrichtung.TabIndex = 107
        Me.GroupWindrichtung.TabStop = False
        Me.GroupWindrichtung.Text = "Windrichtung"
        '
        'PNord
        '
        Me.PNord.Image = CType(resources.GetObject("PNord.Image"), System.Drawing.Image)
        Me.PNord.Location = New System.Drawing.Point(55, 20)
        Me.PNord.Name = "PNord"
        Me.PNord.Size = New System.Drawing.Size(50, 50)
        Me.PNord.TabIndex = 63
        Me.PNord.TabStop = False
        '
        'PickeinWind
        '
        Me.PickeinWind.Image = CType(resources.GetObject("PickeinWind.Image"), System.Drawing.Image)
        Me.PickeinWind.Location = New System.Drawing.Point(55, 70)
        Me.PickeinWind.Name = "PickeinWind"
        Me.PickeinWind.Size = New System.Drawing.Size(50, 50)
        Me.PickeinWind.TabIndex = 62
        Me.PickeinWind.TabStop = False
        '
        'PNordOst
        '
        Me.PNordOst.Image = CType(resources.GetObject("PNordOst.Image"), System.Drawing.Image)
        Me.PNordOst.Location = New System.Drawing.Point(105, 20)
        Me.PNordOst.Name = "PNordOst"
        Me.PNordOst.Size = New System.Drawing.Size(50, 50)
        Me.PNordOst.TabIndex = 64
        Me.PNordOst.TabStop = False
        '
        'POst
        '
        Me.POst.Image = CType(resources.GetObject("POst.Image"), System.Drawing.Image)
        Me.POst.Location = New System.Drawing.Point(105, 70)
        Me.POst.Name = "POst"
        Me.POst.Size = New System.Drawing.Size(50, 50)
        Me.POst.TabIndex = 65
        Me.POst.TabStop = False
        '
        'PSüdOst
        '
        Me.PSüdOst.Image = CType(resources.GetObject("PSüdOst.Image"), System.Drawing.Image)
        Me.PSüdOst.Location = New System.Drawing.Point(105, 120)
        Me.PSüdOst.Name = "PSüdOst"
        Me.PSüdOst.Size = New System.Drawing.Size(50, 50)
        Me.PSüdOst.TabIndex = 66
        Me.PSüdOst.TabStop = False
        '
        'PSüd
        '
        Me.PSüd.Image = CType(resources.GetObject("PSüd.Image"), System.Drawing.Image)
        Me.PSüd.Location = New System.Drawing.Point(55, 120)
        Me.PSüd.Name = "PSüd"
        Me.PSüd.Size = New System.Drawing.Size(50, 50)
        Me.PSüd.TabIndex = 67
        Me.PSüd.TabStop = False
        '
        'PSüdWest
        '
        Me.PSüdWest.Image = CType(resources.GetObject("PSüdWest.Image"), System.Drawing.Image)
        Me.PSüdWest.Location = New System.Drawing.Point(5, 120)
        Me.PSüdWest.Name = "PSüdWest"
        Me.PSüdWest.Size = New System.Drawing.Size(50, 50)
        Me.PSüdWest.TabIndex = 68
        Me.PSüdWest.TabStop = False
        '
        'PWest
        '
        Me.PWest.Image = CType(resources.GetObject("PWest.Image"), System.Drawing.Image)
        Me.PWest.Location = New System.Drawing.Point(5, 70)
        Me.PWest.Name = "PWest"
        Me.PWest.Size = New System.Drawing.Size(50, 50)
        Me.PWest.TabIndex = 69
        Me.PWest.TabStop = False
        '
        'PNordWest
        '
        Me.PNordWest.BackColor = System.Drawing.SystemColors.Control
        Me.PNordWest.Image = CType(resources.GetObject("PNordWest.Image"), System.Drawing.Image)
        Me.PNordWest.Location = New System.Drawing.Point(5, 20)
        Me.PNordWest.Name = "PNordWest"
        Me.PNordWest.Size = New System.Drawing.Size(50, 50)
        Me.PNordWest.TabIndex = 70
        Me.PNordWest.TabStop = False
        '
        'GroupWetter
        '
        Me.GroupWetter.Controls.Add(Me.Wetter5)
        Me.GroupWetter.Controls.Add(Me.Wetter9)
        Me.GroupWetter.Controls.Add(Me.Wetter1)
        Me.GroupWetter.Controls.Add(Me.Wetter2)
        Me.GroupWetter.Controls.Add(Me.Wetter3)
        Me.GroupWetter.Controls.Add(Me.Wetter4)
        Me.GroupWetter.Controls.Add(Me.Wetter6)
        Me.GroupWetter.Controls.Add(Me.Wetter7)
        Me.GroupWetter.Controls.Add(Me.Wetter8)
        Me.GroupWetter.Location = New System.Drawing.Point(12, 99)
        Me.GroupWetter.Name = "GroupWetter"
        Me.GroupWetter.Size = New System.Drawing.Size(535, 77)
        Me.GroupWetter.TabIndex = 108
        Me.GroupWetter.TabStop = False
        Me.GroupWetter.Text = "Wetter"
        '
        'Wetter5
        '
        Me.Wetter5.Image = CType(resources.GetObject("Wetter5.Image"), System.Drawing.Image)
        Me.Wetter5.Location = New System.Drawing.Point(223, 20)
        Me.Wetter5.Name = "Wetter5"
        Me.Wetter5.Size = New System.Drawing.Size(50, 50)
        Me.Wetter5.TabIndex = 79
        Me.Wetter5.TabStop = False
        '
        'Wetter9
        '
        Me.Wetter9.Image = CType(resources.GetObject("Wetter9.Image"), System.Drawing.Image)
        Me.Wetter9.Location = New System.Drawing.Point(432, 20)
        Me.Wetter9.Name = "Wetter9"
        Me.Wetter9.Size = New System.Drawing.Size(50, 50)
        Me.Wetter9.TabIndex = 45
        Me.Wetter9.TabStop = False
        '
        'Wetter1
        '
        Me.Wetter1.Image = CType(resources.GetObject("Wetter1.Image"), System.Drawing.Image)
        Me.Wetter1.Location = New System.Drawing.Point(12, 20)
        Me.Wetter1.Name = "Wetter1"
        Me.Wetter1.Size = New System.Drawing.Size(50, 50)
        Me.Wetter1.TabIndex = 42
        Me.Wetter1.TabStop = False
        '
        'Wetter2
        '
        Me.Wetter2.Image = CType(resources.GetObject("Wetter2.Image"), System.Drawing.Image)
        Me.Wetter2.Location = New System.Drawing.Point(64, 20)
        Me.Wetter2.Name = "Wetter2"
        Me.Wetter2.Size = New System.Drawing.Size(50, 50)
        Me.Wetter2.TabIndex = 43
        Me.Wetter2.TabStop = False
        '
        'Wetter3
        '
        Me.Wetter3.Image = CType(resources.GetObject("Wetter3.Image"), System.Drawing.Image)
        Me.Wetter3.Location = New System.Drawing.Point(116, 20)
        Me.Wetter3.Name = "Wetter3"
        Me.Wetter3.Size = New System.Drawing.Size(50, 50)
        Me.Wetter3.TabIndex = 44
        Me.Wetter3.TabStop = False
        '
        'Wetter4
        '
        Me.Wetter4.Image = CType(resources.GetObject("Wetter4.Image"), System.Drawing.Image)
        Me.Wetter4.Location = New System.Drawing.Point(171, 20)
        Me.Wetter4.Name = "Wetter4"
        Me.Wetter4.Size = New System.Drawing.Size(50, 50)
        Me.Wetter4.TabIndex = 47
        Me.Wetter4.TabStop = False
        '
        'Wetter6
        '
        Me.Wetter6.Image = CType(resources.GetObject("Wetter6.Image"), System.Drawing.Image)
        Me.Wetter6.Location = New System.Drawing.Point(276, 20)
        Me.Wetter6.Name = "Wetter6"
        Me.Wetter6.Size = New System.Drawing.Size(50, 50)
        Me.Wetter6.TabIndex = 48
        Me.Wetter6.TabStop = False
        '
        'Wetter7
        '
        Me.Wetter7.Image = CType(resources.GetObject("Wetter7.Image"), System.Drawing.Image)
        Me.Wetter7.Location = New System.Drawing.Point(328, 20)
        Me.Wetter7.Name = "Wetter7"
        Me.Wetter7.Size = New System.Drawing.Size(50, 50)
        Me.Wetter7.TabIndex = 49
        Me.Wetter7.TabStop = False
        '
        'Wetter8
        '
        Me.Wetter8.Image = CType(resources.GetObject("Wetter8.Image"), System.Drawing.Image)
        Me.Wetter8.Location = New System.Drawing.Point(380, 20)
        Me.Wetter8.Name = "Wetter8"
        Me.Wetter8.Size = New System.Drawing.Size(50, 50)
        Me.Wetter8.TabIndex = 50
        Me.Wetter8.TabStop = False
        '
        'txtWetter
        '
        Me.txtWetter.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWetter.Location = New System.Drawing.Point(210, 72)
        Me.txtWetter.Name = "txtWetter"
        Me.txtWetter.Size = New System.Drawing.Size(150, 22)
        Me.txtWetter.TabIndex = 80
        '
        'txtWetterhelp
        '
        Me.txtWetterhelp.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWetterhelp.Location = New System.Drawing.Point(514, 68)
        Me.txtWetterhelp.Name = "txtWetterhelp"
        Me.txtWetterhelp.Size = New System.Drawing.Size(72, 22)
        Me.txtWetterhelp.TabIndex = 60
        Me.txtWetterhelp.Visible = False
        '
        'txtWindhelp
        '
        Me.txtWindhelp.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWindhelp.Location = New System.Drawing.Point(468, 68)
        Me.txtWindhelp.Name = "txtWindhelp"
        Me.txtWindhelp.Size = New System.Drawing.Size(40, 22)
        Me.txtWindhelp.TabIndex = 152
        Me.txtWindhelp.Visible = False
        '
        'txtMondphase
        '
        Me.txtMondphase.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMondphase.Location = New System.Drawing.Point(579, 485)
        Me.txtMondphase.Name = "txtMondphase"
        Me.txtMondphase.Size = New System.Drawing.Size(32, 22)
        Me.txtMondphase.TabIndex = 153
        Me.txtMondphase.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(260, 903)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(429, 106)
        Me.DataGridView1.TabIndex = 154
        '
        'GroupElemente
        '
        Me.GroupElemente.Controls.Add(Me.picElementBlüte)
        Me.GroupElemente.Controls.Add(Me.picElementWurzel)
        Me.GroupElemente.Controls.Add(Me.picElementBlatt)
        Me.GroupElemente.Controls.Add(Me.picElementFrucht)
        Me.GroupElemente.Location = New System.Drawing.Point(15, 360)
        Me.GroupElemente.Name = "GroupElemente"
        Me.GroupElemente.Size = New System.Drawing.Size(71, 246)
        Me.GroupElemente.TabIndex = 155
        Me.GroupElemente.TabStop = False
        Me.GroupElemente.Text = "Elemente"
        '
        'picElementBlüte
        '
        Me.picElementBlüte.Image = CType(resources.GetObject("picElementBlüte.Image"), System.Drawing.Image)
        Me.picElementBlüte.Location = New System.Drawing.Point(6, 124)
        Me.picElementBlüte.Name = "picElementBlüte"
        Me.picElementBlüte.Size = New System.Drawing.Size(50, 50)
        Me.picElementBlüte.TabIndex = 82
        Me.picElementBlüte.TabStop = False
        '
        'picElementWurzel
        '
        Me.picElementWurzel.Image = CType(resources.GetObject("picElementWurzel.Image"), System.Drawing.Image)
        Me.picElementWurzel.Location = New System.Drawing.Point(6, 12)
        Me.picElementWurzel.Name = "picElementWurzel"
        Me.picElementWurzel.Size = New System.Drawing.Size(50, 50)
        Me.picElementWurzel.TabIndex = 81
        Me.picElementWurzel.TabStop = False
        '
        'picElementBlatt
        '
        Me.picElementBlatt.Image = CType(resources.GetObject("picElementBlatt.Image"), System.Drawing.Image)
        Me.picElementBlatt.Location = New System.Drawing.Point(6, 68)
        Me.picElementBlatt.Name = "picElementBlatt"
        Me.picElementBlatt.Size = New System.Drawing.Size(50, 50)
        Me.picElementBlatt.TabIndex = 80
        Me.picElementBlatt.TabStop = False
        '
        'picElementFrucht
        '
        Me.picElementFrucht.Image = CType(resources.GetObject("picElementFrucht.Image"), System.Drawing.Image)
        Me.picElementFrucht.Location = New System.Drawing.Point(6, 180)
        Me.picElementFrucht.Name = "picElementFrucht"
        Me.picElementFrucht.Size = New System.Drawing.Size(50, 50)
        Me.picElementFrucht.TabIndex = 79
        Me.picElementFrucht.TabStop = False
        '
        'GroupMondphasen
        '
        Me.GroupMondphasen.Controls.Add(Me.btnMondNext)
        Me.GroupMondphasen.Controls.Add(Me.btnMondBack)
        Me.GroupMondphasen.Controls.Add(Me.BigMond)
        Me.GroupMondphasen.Location = New System.Drawing.Point(460, 198)
        Me.GroupMondphasen.Name = "GroupMondphasen"
        Me.GroupMondphasen.Size = New System.Drawing.Size(160, 200)
        Me.GroupMondphasen.TabIndex = 156
        Me.GroupMondphasen.TabStop = False
        Me.GroupMondphasen.Text = "Mondphasen"
        '
        'btnMondNext
        '
        Me.btnMondNext.Image = CType(resources.GetObject("btnMondNext.Image"), System.Drawing.Image)
        Me.btnMondNext.Location = New System.Drawing.Point(92, 149)
        Me.btnMondNext.Name = "btnMondNext"
        Me.btnMondNext.Size = New System.Drawing.Size(48, 45)
        Me.btnMondNext.TabIndex = 179
        Me.btnMondNext.UseVisualStyleBackColor = True
        '
        'btnMondBack
        '
        Me.btnMondBack.Image = CType(resources.GetObject("btnMondBack.Image"), System.Drawing.Image)
        Me.btnMondBack.Location = New System.Drawing.Point(12, 149)
        Me.btnMondBack.Name = "btnMondBack"
        Me.btnMondBack.Size = New System.Drawing.Size(48, 45)
        Me.btnMondBack.TabIndex = 178
        Me.btnMondBack.UseVisualStyleBackColor = True
        '
        'BigMond
        '
        Me.BigMond.Image = CType(resources.GetObject("BigMond.Image"), System.Drawing.Image)
        Me.BigMond.Location = New System.Drawing.Point(12, 20)
        Me.BigMond.Name = "BigMond"
        Me.BigMond.Size = New System.Drawing.Size(128, 128)
        Me.BigMond.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BigMond.TabIndex = 99
        Me.BigMond.TabStop = False
        '
        'GroupWindstärke
        '
        Me.GroupWindstärke.Controls.Add(Me.WindDown)
        Me.GroupWindstärke.Controls.Add(Me.WindUp)
        Me.GroupWindstärke.Location = New System.Drawing.Point(460, 506)
        Me.GroupWindstärke.Name = "GroupWindstärke"
        Me.GroupWindstärke.Size = New System.Drawing.Size(160, 84)
        Me.GroupWindstärke.TabIndex = 157
        Me.GroupWindstärke.TabStop = False
        Me.GroupWindstärke.Text = "Windstärke"
        '
        'WindDown
        '
        Me.WindDown.Image = CType(resources.GetObject("WindDown.Image"), System.Drawing.Image)
        Me.WindDown.Location = New System.Drawing.Point(101, 20)
        Me.WindDown.Name = "WindDown"
        Me.WindDown.Size = New System.Drawing.Size(50, 50)
        Me.WindDown.TabIndex = 80
        Me.WindDown.TabStop = False
        '
        'WindUp
        '
        Me.WindUp.Image = CType(resources.GetObject("WindUp.Image"), System.Drawing.Image)
        Me.WindUp.Location = New System.Drawing.Point(6, 20)
        Me.WindUp.Name = "WindUp"
        Me.WindUp.Size = New System.Drawing.Size(50, 50)
        Me.WindUp.TabIndex = 79
        Me.WindUp.TabStop = False
        '
        'txtWind
        '
        Me.txtWind.Enabled = False
        Me.txtWind.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWind.Location = New System.Drawing.Point(460, 612)
        Me.txtWind.Name = "txtWind"
        Me.txtWind.Size = New System.Drawing.Size(160, 22)
        Me.txtWind.TabIndex = 86
        '
        'txtElemente
        '
        Me.txtElemente.Enabled = False
        Me.txtElemente.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElemente.Location = New System.Drawing.Point(15, 612)
        Me.txtElemente.Name = "txtElemente"
        Me.txtElemente.Size = New System.Drawing.Size(71, 22)
        Me.txtElemente.TabIndex = 158
        '
        'PicStern44
        '
        Me.PicStern44.Location = New System.Drawing.Point(64, 181)
        Me.PicStern44.Name = "PicStern44"
        Me.PicStern44.Size = New System.Drawing.Size(50, 50)
        Me.PicStern44.TabIndex = 172
        Me.PicStern44.TabStop = False
        '
        'PicStern333
        '
        Me.PicStern333.Location = New System.Drawing.Point(120, 125)
        Me.PicStern333.Name = "PicStern333"
        Me.PicStern333.Size = New System.Drawing.Size(50, 50)
        Me.PicStern333.TabIndex = 171
        Me.PicStern333.TabStop = False
        '
        'PicStern33
        '
        Me.PicStern33.Location = New System.Drawing.Point(64, 125)
        Me.PicStern33.Name = "PicStern33"
        Me.PicStern33.Size = New System.Drawing.Size(50, 50)
        Me.PicStern33.TabIndex = 170
        Me.PicStern33.TabStop = False
        '
        'PicStern4
        '
        Me.PicStern4.Location = New System.Drawing.Point(8, 181)
        Me.PicStern4.Name = "PicStern4"
        Me.PicStern4.Size = New System.Drawing.Size(50, 50)
        Me.PicStern4.TabIndex = 169
        Me.PicStern4.TabStop = False
        '
        'PicStern3
        '
        Me.PicStern3.Location = New System.Drawing.Point(8, 125)
        Me.PicStern3.Name = "PicStern3"
        Me.PicStern3.Size = New System.Drawing.Size(50, 50)
        Me.PicStern3.TabIndex = 168
        Me.PicStern3.TabStop = False
        '
        'PicStern222
        '
        Me.PicStern222.Location = New System.Drawing.Point(120, 69)
        Me.PicStern222.Name = "PicStern222"
        Me.PicStern222.Size = New System.Drawing.Size(50, 50)
        Me.PicStern222.TabIndex = 167
        Me.PicStern222.TabStop = False
        '
        'PicStern22
        '
        Me.PicStern22.Location = New System.Drawing.Point(64, 69)
        Me.PicStern22.Name = "PicStern22"
        Me.PicStern22.Size = New System.Drawing.Size(50, 50)
        Me.PicStern22.TabIndex = 166
        Me.PicStern22.TabStop = False
        '
        'PicStern2
        '
        Me.PicStern2.Location = New System.Drawing.Point(8, 69)
        Me.PicStern2.Name = "PicStern2"
        Me.PicStern2.Size = New System.Drawing.Size(50, 50)
        Me.PicStern2.TabIndex = 165
        Me.PicStern2.TabStop = False
        '
        'PicStern111
        '
        Me.PicStern111.BackColor = System.Drawing.SystemColors.Control
        Me.PicStern111.Location = New System.Drawing.Point(120, 13)
        Me.PicStern111.Name = "PicStern111"
        Me.PicStern111.Size = New System.Drawing.Size(50, 50)
        Me.PicStern111.TabIndex = 164
        Me.PicStern111.TabStop = False
        '
        'PicStern11
        '
        Me.PicStern11.Location = New System.Drawing.Point(64, 13)
        Me.PicStern11.Name = "PicStern11"
        Me.PicStern11.Size = New System.Drawing.Size(50, 50)
        Me.PicStern11.TabIndex = 163
        Me.PicStern11.TabStop = False
        '
        'PicStern1
        '
        Me.PicStern1.Location = New System.Drawing.Point(8, 13)
        Me.PicStern1.Name = "PicStern1"
        Me.PicStern1.Size = New System.Drawing.Size(50, 50)
        Me.PicStern1.TabIndex = 162
        Me.PicStern1.TabStop = False
        '
        'Sternzeichen32
        '
        Me.Sternzeichen32.ImageStream = CType(resources.GetObject("Sternzeichen32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Sternzeichen32.TransparentColor = System.Drawing.Color.Transparent
        Me.Sternzeichen32.Images.SetKeyName(0, "Taurus_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(1, "Virgo_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(2, "Capricorn_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(3, "Pisces_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(4, "Cancer_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(5, "Scorpio_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(6, "Aquarius_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(7, "Gemini_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(8, "Libra_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(9, "Aries_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(10, "Leo_32.gif")
        Me.Sternzeichen32.Images.SetKeyName(11, "Sagittarius_32.gif")
        '
        'PicStern444
        '
        Me.PicStern444.Location = New System.Drawing.Point(120, 181)
        Me.PicStern444.Name = "PicStern444"
        Me.PicStern444.Size = New System.Drawing.Size(50, 50)
        Me.PicStern444.TabIndex = 173
        Me.PicStern444.TabStop = False
        '
        'Wetter
        '
        Me.Wetter.ImageStream = CType(resources.GetObject("Wetter.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Wetter.TransparentColor = System.Drawing.Color.Transparent
        Me.Wetter.Images.SetKeyName(0, "Sonne.gif")
        Me.Wetter.Images.SetKeyName(1, "Sonne_und_bewölkt.gif")
        Me.Wetter.Images.SetKeyName(2, "Weather48_48.gif")
        Me.Wetter.Images.SetKeyName(3, "Weather4_48.gif")
        Me.Wetter.Images.SetKeyName(4, "Weather5_48.gif")
        Me.Wetter.Images.SetKeyName(5, "schneefall.gif")
        Me.Wetter.Images.SetKeyName(6, "sturm_schneefall.gif")
        Me.Wetter.Images.SetKeyName(7, "gewitter.gif")
        Me.Wetter.Images.SetKeyName(8, "Hurricane_Warning_48.gif")
        '
        'Elemente
        '
        Me.Elemente.ImageStream = CType(resources.GetObject("Elemente.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Elemente.TransparentColor = System.Drawing.Color.Transparent
        Me.Elemente.Images.SetKeyName(0, "Carrot_48.gif")
        Me.Elemente.Images.SetKeyName(1, "Lettuce_48.gif")
        Me.Elemente.Images.SetKeyName(2, "Blume_48.ico")
        Me.Elemente.Images.SetKeyName(3, "Strawberry_48.gif")
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(7, 672)
        Me.ProgressBar1.Maximum = 4
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(608, 10)
        Me.ProgressBar1.TabIndex = 175
        Me.ProgressBar1.Visible = False
        '
        'txtSternkreiszeichen
        '
        Me.txtSternkreiszeichen.Enabled = False
        Me.txtSternkreiszeichen.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSternkreiszeichen.Location = New System.Drawing.Point(92, 612)
        Me.txtSternkreiszeichen.Name = "txtSternkreiszeichen"
        Me.txtSternkreiszeichen.Size = New System.Drawing.Size(176, 22)
        Me.txtSternkreiszeichen.TabIndex = 176
        '
        'GroupTierkreise
        '
        Me.GroupTierkreise.Controls.Add(Me.PicStern11)
        Me.GroupTierkreise.Controls.Add(Me.PicStern1)
        Me.GroupTierkreise.Controls.Add(Me.PicStern111)
        Me.GroupTierkreise.Controls.Add(Me.PicStern2)
        Me.GroupTierkreise.Controls.Add(Me.PicStern444)
        Me.GroupTierkreise.Controls.Add(Me.PicStern22)
        Me.GroupTierkreise.Controls.Add(Me.PicStern44)
        Me.GroupTierkreise.Controls.Add(Me.PicStern222)
        Me.GroupTierkreise.Controls.Add(Me.PicStern333)
        Me.GroupTierkreise.Controls.Add(Me.PicStern3)
        Me.GroupTierkreise.Controls.Add(Me.PicStern33)
        Me.GroupTierkreise.Controls.Add(Me.PicStern4)
        Me.GroupTierkreise.Location = New System.Drawing.Point(92, 360)
        Me.GroupTierkreise.Name = "GroupTierkreise"
        Me.GroupTierkreise.Size = New System.Drawing.Size(176, 246)
        Me.GroupTierkreise.TabIndex = 177
        Me.GroupTierkreise.TabStop = False
        Me.GroupTierkreise.Text = "Tierkreise"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(89, 637)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 178
        Me.Label1.Text = "aktuell"
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.ToolStripSeparator5, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(627, 52)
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
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(390, 183)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 220
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'frmWettereingabe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(627, 694)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtWind)
        Me.Controls.Add(Me.GroupTierkreise)
        Me.Controls.Add(Me.txtSternkreiszeichen)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.txtElemente)
        Me.Controls.Add(Me.txtWetter)
        Me.Controls.Add(Me.txtWetterhelp)
        Me.Controls.Add(Me.txtMondphase)
        Me.Controls.Add(Me.txtWindrichtung)
        Me.Controls.Add(Me.GroupWindstärke)
        Me.Controls.Add(Me.GroupMondphasen)
        Me.Controls.Add(Me.GroupElemente)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txtWindhelp)
        Me.Controls.Add(Me.GroupWetter)
        Me.Controls.Add(Me.GroupWindrichtung)
        Me.Controls.Add(Me.GroupBarometer)
        Me.Controls.Add(Me.GroupHygrometer)
        Me.Controls.Add(Me.GroupNiederschlag)
        Me.Controls.Add(Me.GroupTemperatur)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frmWettereingabe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmWettereingabe"
        CType(Me.txtTemperatur_von, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTemperatur_bis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNiederschlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHygrometer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBarometer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupTemperatur.ResumeLayout(False)
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupNiederschlag.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupHygrometer.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBarometer.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupWindrichtung.ResumeLayout(False)
        CType(Me.PNord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PickeinWind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNordOst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSüdOst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSüd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSüdWest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PWest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNordWest, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupWetter.ResumeLayout(False)
        CType(Me.Wetter5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wetter9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wetter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wetter2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wetter3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wetter4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wetter6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wetter7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wetter8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupElemente.ResumeLayout(False)
        CType(Me.picElementBlüte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picElementWurzel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picElementBlatt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picElementFrucht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupMondphasen.ResumeLayout(False)
        Me.GroupMondphasen.PerformLayout()
        CType(Me.BigMond, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupWindstärke.ResumeLayout(False)
        CType(Me.WindDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WindUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStern44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStern333, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStern33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStern4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStern3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStern222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStern22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStern2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStern111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStern11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStern1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceWetter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStern444, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupTierkreise.ResumeLayout(False)
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents Wetter1 As System.Windows.Forms.PictureBox
    Friend WithEvents Wetter2 As System.Windows.Forms.PictureBox
    Friend WithEvents Wetter3 As System.Windows.Forms.PictureBox
    Friend WithEvents Wetter9 As System.Windows.Forms.PictureBox
    Friend WithEvents Wetter4 As System.Windows.Forms.PictureBox
    Friend WithEvents Wetter6 As System.Windows.Forms.PictureBox
    Friend WithEvents Wetter7 As System.Windows.Forms.PictureBox
    Friend WithEvents Wetter8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PickeinWind As System.Windows.Forms.PictureBox
    Friend WithEvents PNord As System.Windows.Forms.PictureBox
    Friend WithEvents PNordOst As System.Windows.Forms.PictureBox
    Friend WithEvents POst As System.Windows.Forms.PictureBox
    Friend WithEvents PSüdOst As System.Windows.Forms.PictureBox
    Friend WithEvents PSüd As System.Windows.Forms.PictureBox
    Friend WithEvents PSüdWest As System.Windows.Forms.PictureBox
    Friend WithEvents PWest As System.Windows.Forms.PictureBox
    Friend WithEvents PNordWest As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents txtTemperatur_von As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtTemperatur_bis As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtNiederschlag As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents txtHygrometer As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtBarometer As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtWindrichtung As System.Windows.Forms.TextBox
    Friend WithEvents dickeMonde As System.Windows.Forms.ImageList
    Friend WithEvents BigMond As System.Windows.Forms.PictureBox
    Friend WithEvents GroupTemperatur As System.Windows.Forms.GroupBox
    Friend WithEvents GroupNiederschlag As System.Windows.Forms.GroupBox
    Friend WithEvents GroupHygrometer As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBarometer As System.Windows.Forms.GroupBox
    Friend WithEvents GroupWindrichtung As System.Windows.Forms.GroupBox
    Friend WithEvents GroupWetter As System.Windows.Forms.GroupBox
    Friend WithEvents BindingSourceWetter As System.Windows.Forms.BindingSource
    Friend WithEvents txtWetterhelp As System.Windows.Forms.TextBox
    Friend WithEvents txtWindhelp As System.Windows.Forms.TextBox
    Friend WithEvents txtMondphase As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Wetter5 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupElemente As System.Windows.Forms.GroupBox
    Friend WithEvents txtWetter As System.Windows.Forms.TextBox
    Friend WithEvents GroupMondphasen As System.Windows.Forms.GroupBox
    Friend WithEvents GroupWindstärke As System.Windows.Forms.GroupBox
    Friend WithEvents WindUp As System.Windows.Forms.PictureBox
    Friend WithEvents txtWind As System.Windows.Forms.TextBox
    Friend WithEvents WindDown As System.Windows.Forms.PictureBox
    Friend WithEvents picElementBlüte As System.Windows.Forms.PictureBox
    Friend WithEvents picElementWurzel As System.Windows.Forms.PictureBox
    Friend WithEvents picElementBlatt As System.Windows.Forms.PictureBox
    Friend WithEvents picElementFrucht As System.Windows.Forms.PictureBox
    Friend WithEvents txtElemente As System.Windows.Forms.TextBox
    Friend WithEvents PicStern1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicStern11 As System.Windows.Forms.PictureBox
    Friend WithEvents PicStern111 As System.Windows.Forms.PictureBox
    Friend WithEvents PicStern2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicStern22 As System.Windows.Forms.PictureBox
    Friend WithEvents PicStern222 As System.Windows.Forms.PictureBox
    Friend WithEvents PicStern3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicStern4 As System.Windows.Forms.PictureBox
    Friend WithEvents PicStern33 As System.Windows.Forms.PictureBox
    Friend WithEvents PicStern333 As System.Windows.Forms.PictureBox
    Friend WithEvents PicStern44 As System.Windows.Forms.PictureBox
    Friend WithEvents Sternzeichen32 As System.Windows.Forms.ImageList
    Friend WithEvents PicStern444 As System.Windows.Forms.PictureBox
    Friend WithEvents Wetter As System.Windows.Forms.ImageList
    Friend WithEvents Elemente As System.Windows.Forms.ImageList
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents txtSternkreiszeichen As System.Windows.Forms.TextBox
    Friend WithEvents GroupTierkreise As System.Windows.Forms.GroupBox
    Friend WithEvents btnMondBack As System.Windows.Forms.Button
    Friend WithEvents btnMondNext As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
