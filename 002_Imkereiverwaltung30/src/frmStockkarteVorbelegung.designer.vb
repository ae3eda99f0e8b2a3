<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockkarteVorbelegung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockkarteVorbelegung))
        Me.GroupKönigin = New System.Windows.Forms.GroupBox()
        Me.txtPaarungstyp = New System.Windows.Forms.ComboBox()
        Me.txtRasse = New System.Windows.Forms.ComboBox()
        Me.lblPaarung = New System.Windows.Forms.Label()
        Me.btnNeutral = New System.Windows.Forms.Button()
        Me.btnweiss = New System.Windows.Forms.Button()
        Me.btnblau = New System.Windows.Forms.Button()
        Me.btngrün = New System.Windows.Forms.Button()
        Me.btngelb = New System.Windows.Forms.Button()
        Me.btnrot = New System.Windows.Forms.Button()
        Me.txtZuechter = New System.Windows.Forms.TextBox()
        Me.lblZuchtbuchNr = New System.Windows.Forms.Label()
        Me.lblBelegstellenNr = New System.Windows.Forms.Label()
        Me.txtBelegstellenNr = New System.Windows.Forms.TextBox()
        Me.lblBelegstelle = New System.Windows.Forms.Label()
        Me.txtBelegstelle = New System.Windows.Forms.TextBox()
        Me.lblZuechterNr = New System.Windows.Forms.Label()
        Me.lblZüchter = New System.Windows.Forms.Label()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.PictureBoxKö = New System.Windows.Forms.PictureBox()
        Me.lblRasse = New System.Windows.Forms.Label()
        Me.lblZeichenfarbe = New System.Windows.Forms.Label()
        Me.GroupBeuten = New System.Windows.Forms.GroupBox()
        Me.PicBeutenfarbe = New System.Windows.Forms.PictureBox()
        Me.txtHonigwaben = New System.Windows.Forms.NumericUpDown()
        Me.txtBrutwaben = New System.Windows.Forms.NumericUpDown()
        Me.lblHonigwaben = New System.Windows.Forms.Label()
        Me.lblBrutwaben = New System.Windows.Forms.Label()
        Me.lblBeutenfarbe = New System.Windows.Forms.Label()
        Me.txtWabenmass = New System.Windows.Forms.TextBox()
        Me.txtBeutentyp = New System.Windows.Forms.TextBox()
        Me.lblWabenmass = New System.Windows.Forms.Label()
        Me.lblBeutentyp = New System.Windows.Forms.Label()
        Me.GroupBeutentyp = New System.Windows.Forms.GroupBox()
        Me.BindingSourceRassen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourcePaarungstyp = New System.Windows.Forms.BindingSource(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BSPaarung = New System.Windows.Forms.BindingSource(Me.components)
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PicEwK = New System.Windows.Forms.PictureBox()
        Me.PicWirtschaft = New System.Windows.Forms.PictureBox()
        Me.PicAbleger = New System.Windows.Forms.PictureBox()
        Me.PicBegattung = New System.Windows.Forms.PictureBox()
        Me.GroupKönigin.SuspendLayout()
        CType(Me.PictureBoxKö, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBeuten.SuspendLayout()
        CType(Me.PicBeutenfarbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHonigwaben, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrutwaben, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBeutentyp.SuspendLayout()
        CType(Me.BindingSourceRassen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourcePaarungstyp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSPaarung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        CType(Me.PicEwK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWirtschaft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAbleger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBegattung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupKönigin
        '
        Me.GroupKönigin.Controls.Add(Me.txtPaarungstyp)
        Me.GroupKönigin.Controls.Add(Me.txtRasse)
        Me.GroupKönigin.Controls.Add(Me.lblPaarung)
        Me.GroupKönigin.Controls.Add(Me.btnNeutral)
        Me.GroupKönigin.Controls.Add(Me.btnweiss)
        Me.GroupKönigin.Controls.Add(Me.btnblau)
        Me.GroupKönigin.Controls.Add(Me.btngrün)
        Me.GroupKönigin.Controls.Add(Me.btngelb)
        Me.GroupKönigin.Controls.Add(Me.btnrot)
        Me.GroupKönigin.Controls.Add(Me.txtZuechter)
        Me.GroupKönigin.Controls.Add(Me.lblZuchtbuchNr)
        Me.GroupKönigin.Controls.Add(Me.lblBelegstellenNr)
        Me.GroupKönigin.Controls.Add(Me.txtBelegstellenNr)
        Me.GroupKönigin.Controls.Add(Me.lblBelegstelle)
        Me.GroupKönigin.Controls.Add(Me.txtBelegstelle)
        Me.GroupKönigin.Controls.Add(Me.lblZuechterNr)
        Me.GroupKönigin.Controls.Add(Me.lblZüchter)
        Me.GroupKönigin.Controls.Add(Me.lblDatum)
        Me.GroupKönigin.Controls.Add(Me.PictureBoxKö)
        Me.GroupKönigin.Controls.Add(Me.lblRasse)
        Me.GroupKönigin.Controls.Add(Me.lblZeichenfarbe)
        Me.GroupKönigin.Location = New System.Drawing.Point(12, 65)
        Me.GroupKönigin.Name = "GroupKönigin"
        Me.GroupKönigin.Size = New System.Drawing.Size(331, 239)
        Me.GroupKönigin.TabIndex = 93
        Me.GroupKönigin.TabStop = False
        Me.GroupKönigin.Text = "Königin"
        '
        'txtPaarungstyp
        '
        Me.txtPaarungstyp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaarungstyp.FormattingEnabled = True
        Me.txtPaarungstyp.Location = New System.Drawing.Point(135, 143)
        Me.txtPaarungstyp.Name = "txtPaarungstyp"
        Me.txtPaarungstyp.Size = New System.Drawing.Size(185, 21)
        Me.txtPaarungstyp.TabIndex = 2
        '
        'txtRasse
        '
        Me.txtRasse.FormattingEnabled = True
        Me.txtRasse.Location = New System.Drawing.Point(135, 113)
        Me.txtRasse.Name = "txtRasse"
        Me.txtRasse.Size = New System.Drawing.Size(185, 24)
        Me.txtRasse.TabIndex = 1
        '
        'lblPaarung
        '
        Me.lblPaarung.AutoSize = True
        Me.lblPaarung.Location = New System.Drawing.Point(10, 148)
        Me.lblPaarung.Name = "lblPaarung"
        Me.lblPaarung.Size = New System.Drawing.Size(61, 16)
        Me.lblPaarung.TabIndex = 200
        Me.lblPaarung.Text = "Paarung"
        '
        'btnNeutral
        '
        Me.btnNeutral.BackColor = System.Drawing.Color.SaddleBrown
        Me.btnNeutral.Location = New System.Drawing.Point(126, 22)
        Me.btnNeutral.Name = "btnNeutral"
        Me.btnNeutral.Size = New System.Drawing.Size(20, 23)
        Me.btnNeutral.TabIndex = 198
        Me.btnNeutral.UseVisualStyleBackColor = False
        '
        'btnweiss
        '
        Me.btnweiss.BackColor = System.Drawing.Color.White
        Me.btnweiss.Location = New System.Drawing.Point(186, 22)
        Me.btnweiss.Name = "btnweiss"
        Me.btnweiss.Size = New System.Drawing.Size(20, 23)
        Me.btnweiss.TabIndex = 178
        Me.btnweiss.UseVisualStyleBackColor = False
        '
        'btnblau
        '
        Me.btnblau.BackColor = System.Drawing.Color.Blue
        Me.btnblau.Location = New System.Drawing.Point(166, 22)
        Me.btnblau.Name = "btnblau"
        Me.btnblau.Size = New System.Drawing.Size(20, 23)
        Me.btnblau.TabIndex = 177
        Me.btnblau.UseVisualStyleBackColor = False
        '
        'btngrün
        '
        Me.btngrün.BackColor = System.Drawing.Color.Lime
        Me.btngrün.Location = New System.Drawing.Point(146, 22)
        Me.btngrün.Name = "btngrün"
        Me.btngrün.Size = New System.Drawing.Size(20, 23)
        Me.btngrün.TabIndex = 176
        Me.btngrün.UseVisualStyleBackColor = False
        '
        'btngelb
        '
        Me.btngelb.BackColor = System.Drawing.Color.Yellow
        Me.btngelb.Location = New System.Drawing.Point(206, 22)
        Me.btngelb.Name = "btngelb"
        Me.btngelb.Size = New System.Drawing.Size(20, 23)
        Me.btngelb.TabIndex = 175
        Me.btngelb.UseVisualStyleBackColor = False
        '
        'btnrot
        '
        Me.btnrot.BackColor = System.Drawing.Color.Red
        Me.btnrot.Location = New System.Drawing.Point(226, 22)
        Me.btnrot.Name = "btnrot"
        Me.btnrot.Size = New System.Drawing.Size(20, 23)
        Me.btnrot.TabIndex = 174
        Me.btnrot.UseVisualStyleBackColor = False
        '
        'txtZuechter
        '
        Me.txtZuechter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZuechter.Location = New System.Drawing.Point(135, 170)
        Me.txtZuechter.Name = "txtZuechter"
        Me.txtZuechter.Size = New System.Drawing.Size(185, 21)
        Me.txtZuechter.TabIndex = 3
        '
        'lblZuchtbuchNr
        '
        Me.lblZuchtbuchNr.AutoSize = True
        Me.lblZuchtbuchNr.Location = New System.Drawing.Point(13, 401)
        Me.lblZuchtbuchNr.Name = "lblZuchtbuchNr"
        Me.lblZuchtbuchNr.Size = New System.Drawing.Size(93, 16)
        Me.lblZuchtbuchNr.TabIndex = 164
        Me.lblZuchtbuchNr.Text = "ZuchtbuchNr"
        '
        'lblBelegstellenNr
        '
        Me.lblBelegstellenNr.AutoSize = True
        Me.lblBelegstellenNr.Location = New System.Drawing.Point(13, 374)
        Me.lblBelegstellenNr.Name = "lblBelegstellenNr"
        Me.lblBelegstellenNr.Size = New System.Drawing.Size(112, 16)
        Me.lblBelegstellenNr.TabIndex = 162
        Me.lblBelegstellenNr.Text = "Belegstellen-Nr."
        '
        'txtBelegstellenNr
        '
        Me.txtBelegstellenNr.Location = New System.Drawing.Point(189, 371)
        Me.txtBelegstellenNr.Name = "txtBelegstellenNr"
        Me.txtBelegstellenNr.Size = New System.Drawing.Size(131, 23)
        Me.txtBelegstellenNr.TabIndex = 161
        '
        'lblBelegstelle
        '
        Me.lblBelegstelle.AutoSize = True
        Me.lblBelegstelle.Location = New System.Drawing.Point(10, 202)
        Me.lblBelegstelle.Name = "lblBelegstelle"
        Me.lblBelegstelle.Size = New System.Drawing.Size(78, 16)
        Me.lblBelegstelle.TabIndex = 160
        Me.lblBelegstelle.Text = "Belegstelle"
        '
        'txtBelegstelle
        '
        Me.txtBelegstelle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBelegstelle.Location = New System.Drawing.Point(135, 197)
        Me.txtBelegstelle.Name = "txtBelegstelle"
        Me.txtBelegstelle.Size = New System.Drawing.Size(185, 21)
        Me.txtBelegstelle.TabIndex = 4
        '
        'lblZuechterNr
        '
        Me.lblZuechterNr.AutoSize = True
        Me.lblZuechterNr.Location = New System.Drawing.Point(10, 321)
        Me.lblZuechterNr.Name = "lblZuechterNr"
        Me.lblZuechterNr.Size = New System.Drawing.Size(86, 16)
        Me.lblZuechterNr.TabIndex = 158
        Me.lblZuechterNr.Text = "Züchter-Nr."
        '
        'lblZüchter
        '
        Me.lblZüchter.AutoSize = True
        Me.lblZüchter.Location = New System.Drawing.Point(10, 175)
        Me.lblZüchter.Name = "lblZüchter"
        Me.lblZüchter.Size = New System.Drawing.Size(60, 16)
        Me.lblZüchter.TabIndex = 156
        Me.lblZüchter.Text = "Züchter"
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(-78, 203)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(50, 16)
        Me.lblDatum.TabIndex = 147
        Me.lblDatum.Text = "Datum"
        '
        'PictureBoxKö
        '
        Me.PictureBoxKö.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxKö.Location = New System.Drawing.Point(265, 22)
        Me.PictureBoxKö.Name = "PictureBoxKö"
        Me.PictureBoxKö.Size = New System.Drawing.Size(60, 80)
        Me.PictureBoxKö.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxKö.TabIndex = 133
        Me.PictureBoxKö.TabStop = False
        '
        'lblRasse
        '
        Me.lblRasse.AutoSize = True
        Me.lblRasse.Location = New System.Drawing.Point(10, 121)
        Me.lblRasse.Name = "lblRasse"
        Me.lblRasse.Size = New System.Drawing.Size(46, 16)
        Me.lblRasse.TabIndex = 119
        Me.lblRasse.Text = "Rasse"
        '
        'lblZeichenfarbe
        '
        Me.lblZeichenfarbe.AutoSize = True
        Me.lblZeichenfarbe.Location = New System.Drawing.Point(10, 29)
        Me.lblZeichenfarbe.Name = "lblZeichenfarbe"
        Me.lblZeichenfarbe.Size = New System.Drawing.Size(94, 16)
        Me.lblZeichenfarbe.TabIndex = 123
        Me.lblZeichenfarbe.Text = "Zeichenfarbe"
        '
        'GroupBeuten
        '
        Me.GroupBeuten.Controls.Add(Me.PicBeutenfarbe)
        Me.GroupBeuten.Controls.Add(Me.txtHonigwaben)
        Me.GroupBeuten.Controls.Add(Me.txtBrutwaben)
        Me.GroupBeuten.Controls.Add(Me.lblHonigwaben)
        Me.GroupBeuten.Controls.Add(Me.lblBrutwaben)
        Me.GroupBeuten.Controls.Add(Me.lblBeutenfarbe)
        Me.GroupBeuten.Controls.Add(Me.txtWabenmass)
        Me.GroupBeuten.Controls.Add(Me.txtBeutentyp)
        Me.GroupBeuten.Controls.Add(Me.lblWabenmass)
        Me.GroupBeuten.Controls.Add(Me.lblBeutentyp)
        Me.GroupBeuten.Location = New System.Drawing.Point(12, 310)
        Me.GroupBeuten.Name = "GroupBeuten"
        Me.GroupBeuten.Size = New System.Drawing.Size(331, 172)
        Me.GroupBeuten.TabIndex = 94
        Me.GroupBeuten.TabStop = False
        Me.GroupBeuten.Text = "Beutendaten"
        '
        'PicBeutenfarbe
        '
        Me.PicBeutenfarbe.BackColor = System.Drawing.Color.White
        Me.PicBeutenfarbe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBeutenfarbe.Location = New System.Drawing.Point(189, 20)
        Me.PicBeutenfarbe.Name = "PicBeutenfarbe"
        Me.PicBeutenfarbe.Size = New System.Drawing.Size(131, 22)
        Me.PicBeutenfarbe.TabIndex = 184
        Me.PicBeutenfarbe.TabStop = False
        '
        'txtHonigwaben
        '
        Me.txtHonigwaben.Location = New System.Drawing.Point(260, 106)
        Me.txtHonigwaben.Maximum = New Decimal(New Integer() {35, 0, 0, 0})
        Me.txtHonigwaben.Name = "txtHonigwaben"
        Me.txtHonigwaben.Size = New System.Drawing.Size(60, 23)
        Me.txtHonigwaben.TabIndex = 8
        '
        'txtBrutwaben
        '
        Me.txtBrutwaben.Location = New System.Drawing.Point(260, 135)
        Me.txtBrutwaben.Maximum = New Decimal(New Integer() {35, 0, 0, 0})
        Me.txtBrutwaben.Name = "txtBrutwaben"
        Me.txtBrutwaben.Size = New System.Drawing.Size(60, 23)
        Me.txtBrutwaben.TabIndex = 9
        '
        'lblHonigwaben
        '
        Me.lblHonigwaben.AutoSize = True
        Me.lblHonigwaben.Location = New System.Drawing.Point(10, 113)
        Me.lblHonigwaben.Name = "lblHonigwaben"
        Me.lblHonigwaben.Size = New System.Drawing.Size(87, 16)
        Me.lblHonigwaben.TabIndex = 118
        Me.lblHonigwaben.Text = "Honigwaben"
        '
        'lblBrutwaben
        '
        Me.lblBrutwaben.AutoSize = True
        Me.lblBrutwaben.Location = New System.Drawing.Point(10, 142)
        Me.lblBrutwaben.Name = "lblBrutwaben"
        Me.lblBrutwaben.Size = New System.Drawing.Size(78, 16)
        Me.lblBrutwaben.TabIndex = 117
        Me.lblBrutwaben.Text = "Brutwaben"
        '
        'lblBeutenfarbe
        '
        Me.lblBeutenfarbe.AutoSize = True
        Me.lblBeutenfarbe.Location = New System.Drawing.Point(10, 26)
        Me.lblBeutenfarbe.Name = "lblBeutenfarbe"
        Me.lblBeutenfarbe.Size = New System.Drawing.Size(88, 16)
        Me.lblBeutenfarbe.TabIndex = 110
        Me.lblBeutenfarbe.Text = "Beutenfarbe"
        '
        'txtWabenmass
        '
        Me.txtWabenmass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWabenmass.Location = New System.Drawing.Point(189, 77)
        Me.txtWabenmass.Name = "txtWabenmass"
        Me.txtWabenmass.Size = New System.Drawing.Size(131, 23)
        Me.txtWabenmass.TabIndex = 7
        '
        'txtBeutentyp
        '
        Me.txtBeutentyp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBeutentyp.Location = New System.Drawing.Point(189, 48)
        Me.txtBeutentyp.Name = "txtBeutentyp"
        Me.txtBeutentyp.Size = New System.Drawing.Size(131, 23)
        Me.txtBeutentyp.TabIndex = 6
        '
        'lblWabenmass
        '
        Me.lblWabenmass.AutoSize = True
        Me.lblWabenmass.Location = New System.Drawing.Point(10, 84)
        Me.lblWabenmass.Name = "lblWabenmass"
        Me.lblWabenmass.Size = New System.Drawing.Size(86, 16)
        Me.lblWabenmass.TabIndex = 114
        Me.lblWabenmass.Text = "Wabenmass"
        '
        'lblBeutentyp
        '
        Me.lblBeutentyp.AutoSize = True
        Me.lblBeutentyp.Location = New System.Drawing.Point(10, 55)
        Me.lblBeutentyp.Name = "lblBeutentyp"
        Me.lblBeutentyp.Size = New System.Drawing.Size(76, 16)
        Me.lblBeutentyp.TabIndex = 113
        Me.lblBeutentyp.Text = "Beutentyp"
        '
        'GroupBeutentyp
        '
        Me.GroupBeutentyp.Controls.Add(Me.PicEwK)
        Me.GroupBeutentyp.Controls.Add(Me.PicWirtschaft)
        Me.GroupBeutentyp.Controls.Add(Me.PicAbleger)
        Me.GroupBeutentyp.Controls.Add(Me.PicBegattung)
        Me.GroupBeutentyp.Location = New System.Drawing.Point(12, 505)
        Me.GroupBeutentyp.Name = "GroupBeutentyp"
        Me.GroupBeutentyp.Size = New System.Drawing.Size(277, 95)
        Me.GroupBeutentyp.TabIndex = 10
        Me.GroupBeutentyp.TabStop = False
        Me.GroupBeutentyp.Text = "Volkstyp"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSSave, Me.ToolStripSeparator2, Me.TSHelp, Me.ToolStripSeparator4, Me.TSExit, Me.ToolStripSeparator1})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(354, 52)
        Me.TStrip1.TabIndex = 222
        Me.TStrip1.Text = "TS"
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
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
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'PicEwK
        '
        Me.PicEwK.Image = CType(resources.GetObject("PicEwK.Image"), System.Drawing.Image)
        Me.PicEwK.Location = New System.Drawing.Point(46, 22)
        Me.PicEwK.Name = "PicEwK"
        Me.PicEwK.Size = New System.Drawing.Size(24, 24)
        Me.PicEwK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEwK.TabIndex = 170
        Me.PicEwK.TabStop = False
        '
        'PicWirtschaft
        '
        Me.PicWirtschaft.Image = CType(resources.GetObject("PicWirtschaft.Image"), System.Drawing.Image)
        Me.PicWirtschaft.Location = New System.Drawing.Point(178, 22)
        Me.PicWirtschaft.Name = "PicWirtschaft"
        Me.PicWirtschaft.Size = New System.Drawing.Size(48, 48)
        Me.PicWirtschaft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicWirtschaft.TabIndex = 169
        Me.PicWirtschaft.TabStop = False
        '
        'PicAbleger
        '
        Me.PicAbleger.Image = CType(resources.GetObject("PicAbleger.Image"), System.Drawing.Image)
        Me.PicAbleger.Location = New System.Drawing.Point(124, 22)
        Me.PicAbleger.Name = "PicAbleger"
        Me.PicAbleger.Size = New System.Drawing.Size(40, 40)
        Me.PicAbleger.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAbleger.TabIndex = 168
        Me.PicAbleger.TabStop = False
        '
        'PicBegattung
        '
        Me.PicBegattung.Image = CType(resources.GetObject("PicBegattung.Image"), System.Drawing.Image)
        Me.PicBegattung.Location = New System.Drawing.Point(83, 22)
        Me.PicBegattung.Name = "PicBegattung"
        Me.PicBegattung.Size = New System.Drawing.Size(32, 32)
        Me.PicBegattung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBegattung.TabIndex = 167
        Me.PicBegattung.TabStop = False
        '
        'frmStockkarteVorbelegung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 612)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.GroupBeutentyp)
        Me.Controls.Add(Me.GroupBeuten)
        Me.Controls.Add(Me.GroupKönigin)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(370, 650)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(370, 650)
        Me.Name = "frmStockkarteVorbelegung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Voreinstellungen für die Stockkarte NEUE Völker"
        Me.GroupKönigin.ResumeLayout(False)
        Me.GroupKönigin.PerformLayout()
        CType(Me.PictureBoxKö, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBeuten.ResumeLayout(False)
        Me.GroupBeuten.PerformLayout()
        CType(Me.PicBeutenfarbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHonigwaben, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrutwaben, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBeutentyp.ResumeLayout(False)
        Me.GroupBeutentyp.PerformLayout()
        CType(Me.BindingSourceRassen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourcePaarungstyp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSPaarung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        CType(Me.PicEwK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWirtschaft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAbleger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBegattung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupKönigin As System.Windows.Forms.GroupBox
    Friend WithEvents btnNeutral As System.Windows.Forms.Button
    Friend WithEvents btnweiss As System.Windows.Forms.Button
    Friend WithEvents btnblau As System.Windows.Forms.Button
    Friend WithEvents btngrün As System.Windows.Forms.Button
    Friend WithEvents btngelb As System.Windows.Forms.Button
    Friend WithEvents btnrot As System.Windows.Forms.Button
    Friend WithEvents txtZuechter As System.Windows.Forms.TextBox
    Friend WithEvents lblZuchtbuchNr As System.Windows.Forms.Label
    Friend WithEvents lblBelegstellenNr As System.Windows.Forms.Label
    Friend WithEvents txtBelegstellenNr As System.Windows.Forms.TextBox
    Friend WithEvents lblBelegstelle As System.Windows.Forms.Label
    Friend WithEvents txtBelegstelle As System.Windows.Forms.TextBox
    Friend WithEvents lblZuechterNr As System.Windows.Forms.Label
    Friend WithEvents lblZüchter As System.Windows.Forms.Label
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents PictureBoxKö As System.Windows.Forms.PictureBox
    Friend WithEvents lblRasse As System.Windows.Forms.Label
    Friend WithEvents lblZeichenfarbe As System.Windows.Forms.Label
    Friend WithEvents GroupBeuten As System.Windows.Forms.GroupBox
    Friend WithEvents PicBeutenfarbe As System.Windows.Forms.PictureBox
    Friend WithEvents txtHonigwaben As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtBrutwaben As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblHonigwaben As System.Windows.Forms.Label
    Friend WithEvents lblBrutwaben As System.Windows.Forms.Label
    Friend WithEvents lblBeutenfarbe As System.Windows.Forms.Label
    Friend WithEvents txtWabenmass As System.Windows.Forms.TextBox
    Friend WithEvents txtBeutentyp As System.Windows.Forms.TextBox
    Friend WithEvents lblWabenmass As System.Windows.Forms.Label
    Friend WithEvents lblBeutentyp As System.Windows.Forms.Label
    Friend WithEvents lblPaarung As System.Windows.Forms.Label
    Friend WithEvents GroupBeutentyp As System.Windows.Forms.GroupBox
    Friend WithEvents txtRasse As System.Windows.Forms.ComboBox
    Friend WithEvents txtPaarungstyp As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSourceRassen As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourcePaarungstyp As System.Windows.Forms.BindingSource
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BSPaarung As System.Windows.Forms.BindingSource
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents PicEwK As System.Windows.Forms.PictureBox
    Friend WithEvents PicWirtschaft As System.Windows.Forms.PictureBox
    Friend WithEvents PicAbleger As System.Windows.Forms.PictureBox
    Friend WithEvents PicBegattung As System.Windows.Forms.PictureBox
End Class
