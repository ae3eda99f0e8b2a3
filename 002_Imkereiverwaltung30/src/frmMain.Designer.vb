<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.OutBar1 = New sevSoft.OutBar()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblVersionMe = New System.Windows.Forms.Label()
        Me.lblVersionServer = New System.Windows.Forms.Label()
        Me.JahrTextBox = New System.Windows.Forms.Label()
        Me.lblServer = New System.Windows.Forms.Label()
        Me.lblNewVersion = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxFlagge = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BindingSourceCounter = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceGeschäftsjahr = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceHistorie = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceSprachen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceMenu = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSEinstellung = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PicCloud = New System.Windows.Forms.PictureBox()
        Me.BSMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtTestboxName1 = New System.Windows.Forms.Label()
        Me.txtTestboxName2 = New System.Windows.Forms.Label()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Bienenkorb = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageApp = New System.Windows.Forms.ImageList(Me.components)
        Me.BSPacht = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSGetData = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFlagge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceHistorie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSprachen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSEinstellung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCloud, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSPacht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSGetData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OutBar1
        '
        Me.OutBar1.BackColorFrom = System.Drawing.Color.White
        Me.OutBar1.BackColorTo = System.Drawing.Color.White
        Me.OutBar1.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutBar1.GroupBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(13, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.OutBar1.GroupFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutBar1.GroupStartUp = 1
        Me.OutBar1.ItemDistance = 24
        Me.OutBar1.ItemSize = New System.Drawing.Size(64, 64)
        Me.OutBar1.LoadDefaults = False
        Me.OutBar1.Location = New System.Drawing.Point(0, 0)
        Me.OutBar1.Name = "OutBar1"
        Me.OutBar1.Size = New System.Drawing.Size(203, 715)
        Me.OutBar1.TabIndex = 2
        Me.OutBar1.ToolTipAutoPopDelay = 1000
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 718)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1018, 22)
        Me.StatusStrip1.TabIndex = 17
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(460, 223)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(220, 23)
        Me.DateTimePicker1.TabIndex = 39
        Me.DateTimePicker1.Visible = False
        '
        'Label7
        '
        ' Mono: an AutoSize label leaves its border out of its height and then draws no text, so this and the
        ' other year labels keep their designed size.
        Me.Label7.AutoSize = False
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(390, 360)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 27)
        Me.Label7.TabIndex = 174
        Me.Label7.Text = "2021"
        '
        'Label10
        '
        Me.Label10.AutoSize = False
        Me.Label10.BackColor = System.Drawing.Color.Lime
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(250, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 27)
        Me.Label10.TabIndex = 177
        Me.Label10.Text = "2014"
        '
        'Label11
        '
        Me.Label11.AutoSize = False
        Me.Label11.BackColor = System.Drawing.Color.Blue
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(270, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 27)
        Me.Label11.TabIndex = 178
        Me.Label11.Text = "2015"
        '
        'Label12
        '
        Me.Label12.AutoSize = False
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(290, 160)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 27)
        Me.Label12.TabIndex = 179
        Me.Label12.Text = "2016"
        '
        'Label13
        '
        Me.Label13.AutoSize = False
        Me.Label13.BackColor = System.Drawing.Color.Yellow
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(310, 200)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 27)
        Me.Label13.TabIndex = 180
        Me.Label13.Text = "2017"
        '
        'Label4
        '
        Me.Label4.AutoSize = False
        Me.Label4.BackColor = System.Drawing.Color.Red
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(330, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 27)
        Me.Label4.TabIndex = 181
        Me.Label4.Text = "2018"
        '
        'Label5
        '
        Me.Label5.AutoSize = False
        Me.Label5.BackColor = System.Drawing.Color.Lime
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(350, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 27)
        Me.Label5.TabIndex = 182
        Me.Label5.Text = "2019"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'lblVersionMe
        '
        Me.lblVersionMe.AutoSize = True
        Me.lblVersionMe.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersionMe.Location = New System.Drawing.Point(891, 189)
        Me.lblVersionMe.Name = "lblVersionMe"
        Me.lblVersionMe.Size = New System.Drawing.Size(84, 16)
        Me.lblVersionMe.TabIndex = 257
        Me.lblVersionMe.Text = "VersionMe"
        Me.lblVersionMe.Visible = False
        '
        'lblVersionServer
        '
        Me.lblVersionServer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ' Mono: an AutoSize label leaves its border out of its height and then draws no text; fixed size instead.
        Me.lblVersionServer.AutoSize = False
        Me.lblVersionServer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVersionServer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersionServer.Location = New System.Drawing.Point(832, 22)
        Me.lblVersionServer.Name = "lblVersionServer"
        Me.lblVersionServer.Size = New System.Drawing.Size(114, 16)
        Me.lblVersionServer.TabIndex = 256
        Me.lblVersionServer.Text = "Version Server.."
        '
        'JahrTextBox
        '
        Me.JahrTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JahrTextBox.AutoSize = True
        Me.JahrTextBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.JahrTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JahrTextBox.Location = New System.Drawing.Point(953, 82)
        Me.JahrTextBox.Name = "JahrTextBox"
        Me.JahrTextBox.Size = New System.Drawing.Size(13, 19)
        Me.JahrTextBox.TabIndex = 258
        Me.JahrTextBox.Text = "."
        '
        'lblServer
        '
        Me.lblServer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblServer.AutoSize = True
        Me.lblServer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServer.Location = New System.Drawing.Point(684, 22)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(104, 13)
        Me.lblServer.TabIndex = 259
        Me.lblServer.Text = "Version Server"
        '
        'lblNewVersion
        '
        Me.lblNewVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNewVersion.AutoSize = True
        Me.lblNewVersion.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewVersion.Location = New System.Drawing.Point(684, 9)
        Me.lblNewVersion.Name = "lblNewVersion"
        Me.lblNewVersion.Size = New System.Drawing.Size(252, 13)
        Me.lblNewVersion.TabIndex = 260
        Me.lblNewVersion.Text = "Neue Programm - Version verfügbar !"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(227, 680)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 26)
        Me.Button1.TabIndex = 261
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.BackColor = System.Drawing.Color.Blue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(370, 320)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 27)
        Me.Label1.TabIndex = 263
        Me.Label1.Text = "2020"
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(779, 541)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(80, 100)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 169
        Me.PictureBox6.TabStop = False
        '
        'PictureBoxFlagge
        '
        Me.PictureBoxFlagge.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFlagge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxFlagge.Location = New System.Drawing.Point(957, 12)
        Me.PictureBoxFlagge.Name = "PictureBoxFlagge"
        Me.PictureBoxFlagge.Size = New System.Drawing.Size(49, 47)
        Me.PictureBoxFlagge.TabIndex = 42
        Me.PictureBoxFlagge.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(699, 56)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(80, 100)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 36
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(769, 263)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(80, 100)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 35
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(390, 56)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(80, 100)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 34
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(599, 433)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(80, 100)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 33
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(270, 419)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(80, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 32
        Me.PictureBox1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(423, 608)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(144, 23)
        Me.TextBox1.TabIndex = 264
        Me.TextBox1.Visible = False
        Me.TextBox1.WordWrap = False
        '
        'PicCloud
        '
        Me.PicCloud.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicCloud.Image = CType(resources.GetObject("PicCloud.Image"), System.Drawing.Image)
        Me.PicCloud.Location = New System.Drawing.Point(953, 119)
        Me.PicCloud.Name = "PicCloud"
        Me.PicCloud.Size = New System.Drawing.Size(48, 48)
        Me.PicCloud.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicCloud.TabIndex = 266
        Me.PicCloud.TabStop = False
        Me.PicCloud.Visible = False
        '
        'txtTestboxName1
        '
        Me.txtTestboxName1.AutoSize = True
        Me.txtTestboxName1.BackColor = System.Drawing.Color.Lime
        Me.txtTestboxName1.Location = New System.Drawing.Point(634, 655)
        Me.txtTestboxName1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.txtTestboxName1.Name = "txtTestboxName1"
        Me.txtTestboxName1.Size = New System.Drawing.Size(70, 15)
        Me.txtTestboxName1.TabIndex = 267
        Me.txtTestboxName1.Text = "Lizenzdaten"
        Me.txtTestboxName1.Visible = False
        '
        'txtTestboxName2
        '
        Me.txtTestboxName2.AutoSize = True
        Me.txtTestboxName2.BackColor = System.Drawing.Color.Lime
        Me.txtTestboxName2.Location = New System.Drawing.Point(634, 686)
        Me.txtTestboxName2.Name = "txtTestboxName2"
        Me.txtTestboxName2.Size = New System.Drawing.Size(43, 15)
        Me.txtTestboxName2.TabIndex = 268
        Me.txtTestboxName2.Text = "Label3"
        Me.txtTestboxName2.Visible = False
        '
        'ToolTip2
        '
        Me.ToolTip2.IsBalloon = True
        Me.ToolTip2.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip2.ToolTipTitle = "Cloud-Connection Info"
        '
        'Bienenkorb
        '
        Me.Bienenkorb.ImageStream = CType(resources.GetObject("Bienenkorb.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Bienenkorb.TransparentColor = System.Drawing.Color.Transparent
        Me.Bienenkorb.Images.SetKeyName(0, "Bienenkorb3.ico")
        '
        'ImageApp
        '
        Me.ImageApp.ImageStream = CType(resources.GetObject("ImageApp.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageApp.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageApp.Images.SetKeyName(0, "Smartphone1_48.gif")
        Me.ImageApp.Images.SetKeyName(1, "Smartphone2_48.gif")
        Me.ImageApp.Images.SetKeyName(2, "Tablet PC_48.gif")
        Me.ImageApp.Images.SetKeyName(3, "Spreadsheet Row_48.gif")
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(410, 400)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 27)
        Me.Label2.TabIndex = 269
        Me.Label2.Text = "2022"
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.BackColor = System.Drawing.Color.Red
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(430, 440)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 27)
        Me.Label3.TabIndex = 270
        Me.Label3.Text = "2023"
        '
        'Label6
        '
        Me.Label6.AutoSize = False
        Me.Label6.BackColor = System.Drawing.Color.Lime
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(450, 480)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 27)
        Me.Label6.TabIndex = 271
        Me.Label6.Text = "2024"
        '
        'Label14
        '
        Me.Label14.AutoSize = False
        Me.Label14.BackColor = System.Drawing.Color.Blue
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Yellow
        Me.Label14.Location = New System.Drawing.Point(470, 520)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 27)
        Me.Label14.TabIndex = 272
        Me.Label14.Text = "2025"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1018, 740)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtTestboxName1)
        Me.Controls.Add(Me.txtTestboxName2)
        Me.Controls.Add(Me.PicCloud)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblNewVersion)
        Me.Controls.Add(Me.lblServer)
        Me.Controls.Add(Me.JahrTextBox)
        Me.Controls.Add(Me.lblVersionMe)
        Me.Controls.Add(Me.lblVersionServer)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBoxFlagge)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.OutBar1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imkereiverwaltung 3.0"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFlagge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceHistorie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSprachen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSEinstellung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCloud, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSPacht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSGetData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OutBar1 As sevSoft.OutBar
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents BindingSourceCounter As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceGeschäftsjahr As System.Windows.Forms.BindingSource
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents PictureBoxFlagge As System.Windows.Forms.PictureBox
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceHistorie As System.Windows.Forms.BindingSource
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BindingSourceSprachen As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceMenu As System.Windows.Forms.BindingSource
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblVersionMe As System.Windows.Forms.Label
    Friend WithEvents lblVersionServer As System.Windows.Forms.Label
    Friend WithEvents JahrTextBox As System.Windows.Forms.Label
    Friend WithEvents lblServer As System.Windows.Forms.Label
    Friend WithEvents lblNewVersion As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BSEinstellung As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PicCloud As System.Windows.Forms.PictureBox
    Friend WithEvents BSMyAdress As System.Windows.Forms.BindingSource
    Friend WithEvents txtTestboxName1 As System.Windows.Forms.Label
    Friend WithEvents txtTestboxName2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents Bienenkorb As System.Windows.Forms.ImageList
    Friend WithEvents ImageApp As System.Windows.Forms.ImageList
    Friend WithEvents BSPacht As System.Windows.Forms.BindingSource
    Friend WithEvents BSGetData As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
