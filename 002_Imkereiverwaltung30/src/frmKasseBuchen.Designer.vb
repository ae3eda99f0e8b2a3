<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmkasseBuchen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmkasseBuchen))
        Me.BindingSourceKasse = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtAusgabebetrag = New System.Windows.Forms.TextBox()
        Me.lblAusgabe = New System.Windows.Forms.Label()
        Me.txtEinnahmebetrag = New System.Windows.Forms.TextBox()
        Me.lblEinnahme = New System.Windows.Forms.Label()
        Me.txtBuchtext = New System.Windows.Forms.TextBox()
        Me.lblBuchungstext = New System.Windows.Forms.Label()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.lblKontoBezeichnung = New System.Windows.Forms.Label()
        Me.lblJahr = New System.Windows.Forms.Label()
        Me.txtJahr = New System.Windows.Forms.TextBox()
        Me.txtMWSt = New System.Windows.Forms.TextBox()
        Me.lblMWSt = New System.Windows.Forms.Label()
        Me.ComboBoxKonto = New System.Windows.Forms.ComboBox()
        Me.BindingSourceKonten = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblKonto = New System.Windows.Forms.Label()
        Me.lblBelegart = New System.Windows.Forms.Label()
        Me.txtKonto = New System.Windows.Forms.TextBox()
        Me.txtBelegart = New System.Windows.Forms.TextBox()
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceGeschäftsjahr = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtBeleg = New System.Windows.Forms.TextBox()
        Me.lblBeleg = New System.Windows.Forms.Label()
        Me.chkMwst = New System.Windows.Forms.CheckBox()
        Me.radioMWSTnormal = New System.Windows.Forms.RadioButton()
        Me.radioMWSTreduziert = New System.Windows.Forms.RadioButton()
        Me.BindingSourceMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.radioMWSTreduziert3 = New System.Windows.Forms.RadioButton()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSKonten = New System.Windows.Forms.ToolStripButton()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.chkInventar = New System.Windows.Forms.CheckBox()
        Me.txtDatum = New System.Windows.Forms.DateTimePicker()
        CType(Me.BindingSourceKasse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceKonten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtAusgabebetrag
        '
        Me.txtAusgabebetrag.BackColor = System.Drawing.Color.White
        Me.txtAusgabebetrag.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAusgabebetrag.Location = New System.Drawing.Point(185, 274)
        Me.txtAusgabebetrag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAusgabebetrag.Name = "txtAusgabebetrag"
        Me.txtAusgabebetrag.Size = New System.Drawing.Size(115, 22)
        Me.txtAusgabebetrag.TabIndex = 7
        '
        'lblAusgabe
        '
        Me.lblAusgabe.AutoSize = True
        Me.lblAusgabe.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAusgabe.Location = New System.Drawing.Point(12, 284)
        Me.lblAusgabe.Name = "lblAusgabe"
        Me.lblAusgabe.Size = New System.Drawing.Size(106, 14)
        Me.lblAusgabe.TabIndex = 39
        Me.lblAusgabe.Text = "Ausgabebetrag"
        '
        'txtEinnahmebetrag
        '
        Me.txtEinnahmebetrag.BackColor = System.Drawing.Color.White
        Me.txtEinnahmebetrag.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEinnahmebetrag.Location = New System.Drawing.Point(185, 243)
        Me.txtEinnahmebetrag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtEinnahmebetrag.Name = "txtEinnahmebetrag"
        Me.txtEinnahmebetrag.Size = New System.Drawing.Size(115, 22)
        Me.txtEinnahmebetrag.TabIndex = 6
        '
        'lblEinnahme
        '
        Me.lblEinnahme.AutoSize = True
        Me.lblEinnahme.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEinnahme.Location = New System.Drawing.Point(12, 253)
        Me.lblEinnahme.Name = "lblEinnahme"
        Me.lblEinnahme.Size = New System.Drawing.Size(114, 14)
        Me.lblEinnahme.TabIndex = 37
        Me.lblEinnahme.Text = "Einnahmebetrag"
        '
        'txtBuchtext
        '
        Me.txtBuchtext.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuchtext.Location = New System.Drawing.Point(185, 150)
        Me.txtBuchtext.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBuchtext.MaxLength = 35
        Me.txtBuchtext.Name = "txtBuchtext"
        Me.txtBuchtext.Size = New System.Drawing.Size(247, 22)
        Me.txtBuchtext.TabIndex = 3
        '
        'lblBuchungstext
        '
        Me.lblBuchungstext.AutoSize = True
        Me.lblBuchungstext.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuchungstext.Location = New System.Drawing.Point(13, 160)
        Me.lblBuchungstext.Name = "lblBuchungstext"
        Me.lblBuchungstext.Size = New System.Drawing.Size(96, 14)
        Me.lblBuchungstext.TabIndex = 33
        Me.lblBuchungstext.Text = "Buchungstext"
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatum.Location = New System.Drawing.Point(13, 68)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(50, 14)
        Me.lblDatum.TabIndex = 31
        Me.lblDatum.Text = "Datum"
        '
        'lblKontoBezeichnung
        '
        Me.lblKontoBezeichnung.AutoSize = True
        Me.lblKontoBezeichnung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKontoBezeichnung.Location = New System.Drawing.Point(13, 96)
        Me.lblKontoBezeichnung.Name = "lblKontoBezeichnung"
        Me.lblKontoBezeichnung.Size = New System.Drawing.Size(45, 14)
        Me.lblKontoBezeichnung.TabIndex = 29
        Me.lblKontoBezeichnung.Text = "Konto"
        '
        'lblJahr
        '
        Me.lblJahr.AutoSize = True
        Me.lblJahr.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJahr.Location = New System.Drawing.Point(12, 222)
        Me.lblJahr.Name = "lblJahr"
        Me.lblJahr.Size = New System.Drawing.Size(36, 14)
        Me.lblJahr.TabIndex = 41
        Me.lblJahr.Text = "Jahr"
        '
        'txtJahr
        '
        Me.txtJahr.Enabled = False
        Me.txtJahr.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahr.Location = New System.Drawing.Point(185, 212)
        Me.txtJahr.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtJahr.MaxLength = 4
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(61, 22)
        Me.txtJahr.TabIndex = 5
        '
        'txtMWSt
        '
        Me.txtMWSt.BackColor = System.Drawing.Color.DarkGray
        Me.txtMWSt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMWSt.Location = New System.Drawing.Point(185, 305)
        Me.txtMWSt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMWSt.Name = "txtMWSt"
        Me.txtMWSt.Size = New System.Drawing.Size(115, 22)
        Me.txtMWSt.TabIndex = 8
        '
        'lblMWSt
        '
        Me.lblMWSt.AutoSize = True
        Me.lblMWSt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMWSt.Location = New System.Drawing.Point(13, 315)
        Me.lblMWSt.Name = "lblMWSt"
        Me.lblMWSt.Size = New System.Drawing.Size(44, 14)
        Me.lblMWSt.TabIndex = 45
        Me.lblMWSt.Text = "MWst"
        '
        'ComboBoxKonto
        '
        Me.ComboBoxKonto.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxKonto.FormattingEnabled = True
        Me.ComboBoxKonto.Location = New System.Drawing.Point(186, 89)
        Me.ComboBoxKonto.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBoxKonto.MaxLength = 25
        Me.ComboBoxKonto.Name = "ComboBoxKonto"
        Me.ComboBoxKonto.Size = New System.Drawing.Size(245, 22)
        Me.ComboBoxKonto.TabIndex = 1
        '
        'lblKonto
        '
        Me.lblKonto.AutoSize = True
        Me.lblKonto.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKonto.Location = New System.Drawing.Point(12, 129)
        Me.lblKonto.Name = "lblKonto"
        Me.lblKonto.Size = New System.Drawing.Size(142, 14)
        Me.lblKonto.TabIndex = 49
        Me.lblKonto.Text = "Konto - Bezeichnung"
        '
        'lblBelegart
        '
        Me.lblBelegart.AutoSize = True
        Me.lblBelegart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBelegart.Location = New System.Drawing.Point(306, 129)
        Me.lblBelegart.Name = "lblBelegart"
        Me.lblBelegart.Size = New System.Drawing.Size(63, 14)
        Me.lblBelegart.TabIndex = 50
        Me.lblBelegart.Text = "Belegart"
        '
        'txtKonto
        '
        Me.txtKonto.Enabled = False
        Me.txtKonto.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKonto.Location = New System.Drawing.Point(185, 119)
        Me.txtKonto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKonto.MaxLength = 3
        Me.txtKonto.Name = "txtKonto"
        Me.txtKonto.Size = New System.Drawing.Size(115, 22)
        Me.txtKonto.TabIndex = 2
        '
        'txtBelegart
        '
        Me.txtBelegart.Enabled = False
        Me.txtBelegart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBelegart.Location = New System.Drawing.Point(395, 119)
        Me.txtBelegart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBelegart.Name = "txtBelegart"
        Me.txtBelegart.Size = New System.Drawing.Size(37, 22)
        Me.txtBelegart.TabIndex = 4
        '
        'txtBeleg
        '
        Me.txtBeleg.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBeleg.Location = New System.Drawing.Point(185, 181)
        Me.txtBeleg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBeleg.MaxLength = 35
        Me.txtBeleg.Name = "txtBeleg"
        Me.txtBeleg.Size = New System.Drawing.Size(247, 22)
        Me.txtBeleg.TabIndex = 4
        '
        'lblBeleg
        '
        Me.lblBeleg.AutoSize = True
        Me.lblBeleg.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeleg.Location = New System.Drawing.Point(13, 191)
        Me.lblBeleg.Name = "lblBeleg"
        Me.lblBeleg.Size = New System.Drawing.Size(44, 14)
        Me.lblBeleg.TabIndex = 52
        Me.lblBeleg.Text = "Beleg"
        '
        'chkMwst
        '
        Me.chkMwst.AutoSize = True
        Me.chkMwst.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMwst.Location = New System.Drawing.Point(329, 287)
        Me.chkMwst.Name = "chkMwst"
        Me.chkMwst.Size = New System.Drawing.Size(68, 18)
        Me.chkMwst.TabIndex = 53
        Me.chkMwst.Text = "MSWT"
        Me.chkMwst.UseVisualStyleBackColor = True
        '
        'radioMWSTnormal
        '
        Me.radioMWSTnormal.AutoSize = True
        Me.radioMWSTnormal.Checked = True
        Me.radioMWSTnormal.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioMWSTnormal.Location = New System.Drawing.Point(329, 220)
        Me.radioMWSTnormal.Name = "radioMWSTnormal"
        Me.radioMWSTnormal.Size = New System.Drawing.Size(71, 18)
        Me.radioMWSTnormal.TabIndex = 54
        Me.radioMWSTnormal.TabStop = True
        Me.radioMWSTnormal.Text = "MWST "
        Me.radioMWSTnormal.UseVisualStyleBackColor = True
        '
        'radioMWSTreduziert
        '
        Me.radioMWSTreduziert.AutoSize = True
        Me.radioMWSTreduziert.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioMWSTreduziert.Location = New System.Drawing.Point(329, 238)
        Me.radioMWSTreduziert.Name = "radioMWSTreduziert"
        Me.radioMWSTreduziert.Size = New System.Drawing.Size(71, 18)
        Me.radioMWSTreduziert.TabIndex = 55
        Me.radioMWSTreduziert.Text = "MWST "
        Me.radioMWSTreduziert.UseVisualStyleBackColor = True
        '
        'radioMWSTreduziert3
        '
        Me.radioMWSTreduziert3.AutoSize = True
        Me.radioMWSTreduziert3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioMWSTreduziert3.Location = New System.Drawing.Point(329, 256)
        Me.radioMWSTreduziert3.Name = "radioMWSTreduziert3"
        Me.radioMWSTreduziert3.Size = New System.Drawing.Size(71, 18)
        Me.radioMWSTreduziert3.TabIndex = 56
        Me.radioMWSTreduziert3.Text = "MWST "
        Me.radioMWSTreduziert3.UseVisualStyleBackColor = True
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.ToolStripSeparator5, Me.TSKonten, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(474, 52)
        Me.TStrip1.TabIndex = 255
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
        'TSKonten
        '
        Me.TSKonten.Image = CType(resources.GetObject("TSKonten.Image"), System.Drawing.Image)
        Me.TSKonten.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSKonten.Name = "TSKonten"
        Me.TSKonten.Size = New System.Drawing.Size(48, 49)
        Me.TSKonten.Text = "Konten"
        Me.TSKonten.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'chkInventar
        '
        Me.chkInventar.AutoSize = True
        Me.chkInventar.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkInventar.Location = New System.Drawing.Point(329, 309)
        Me.chkInventar.Name = "chkInventar"
        Me.chkInventar.Size = New System.Drawing.Size(83, 18)
        Me.chkInventar.TabIndex = 256
        Me.chkInventar.Text = "Inventar"
        Me.chkInventar.UseVisualStyleBackColor = True
        Me.chkInventar.Visible = False
        '
        'txtDatum
        '
        Me.txtDatum.CustomFormat = "dd.M.yyyy"
        Me.txtDatum.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtDatum.Location = New System.Drawing.Point(185, 61)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(100, 22)
        Me.txtDatum.TabIndex = 257
        '
        'frmkasseBuchen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(474, 332)
        Me.Controls.Add(Me.txtDatum)
        Me.Controls.Add(Me.chkInventar)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.radioMWSTreduziert3)
        Me.Controls.Add(Me.radioMWSTreduziert)
        Me.Controls.Add(Me.radioMWSTnormal)
        Me.Controls.Add(Me.chkMwst)
        Me.Controls.Add(Me.lblBeleg)
        Me.Controls.Add(Me.txtBeleg)
        Me.Controls.Add(Me.txtBelegart)
        Me.Controls.Add(Me.txtKonto)
        Me.Controls.Add(Me.lblBelegart)
        Me.Controls.Add(Me.lblKonto)
        Me.Controls.Add(Me.ComboBoxKonto)
        Me.Controls.Add(Me.lblMWSt)
        Me.Controls.Add(Me.txtMWSt)
        Me.Controls.Add(Me.txtJahr)
        Me.Controls.Add(Me.lblJahr)
        Me.Controls.Add(Me.txtAusgabebetrag)
        Me.Controls.Add(Me.lblAusgabe)
        Me.Controls.Add(Me.txtEinnahmebetrag)
        Me.Controls.Add(Me.lblEinnahme)
        Me.Controls.Add(Me.txtBuchtext)
        Me.Controls.Add(Me.lblBuchungstext)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.lblKontoBezeichnung)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(490, 370)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(490, 370)
        Me.Name = "frmkasseBuchen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmKasseBuchen"
        CType(Me.BindingSourceKasse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceKonten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceGeschäftsjahr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingSourceKasse As System.Windows.Forms.BindingSource
    Friend WithEvents txtAusgabebetrag As System.Windows.Forms.TextBox
    Friend WithEvents lblAusgabe As System.Windows.Forms.Label
    Friend WithEvents txtEinnahmebetrag As System.Windows.Forms.TextBox
    Friend WithEvents lblEinnahme As System.Windows.Forms.Label
    Friend WithEvents txtBuchtext As System.Windows.Forms.TextBox
    Friend WithEvents lblBuchungstext As System.Windows.Forms.Label
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents lblKontoBezeichnung As System.Windows.Forms.Label
    Friend WithEvents lblJahr As System.Windows.Forms.Label
    Friend WithEvents txtJahr As System.Windows.Forms.TextBox
    Friend WithEvents txtMWSt As System.Windows.Forms.TextBox
    Friend WithEvents lblMWSt As System.Windows.Forms.Label
    Friend WithEvents ComboBoxKonto As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSourceKonten As System.Windows.Forms.BindingSource
    Friend WithEvents lblKonto As System.Windows.Forms.Label
    Friend WithEvents lblBelegart As System.Windows.Forms.Label
    Friend WithEvents txtKonto As System.Windows.Forms.TextBox
    Friend WithEvents txtBelegart As System.Windows.Forms.TextBox
    Friend WithEvents BindingSourceEinstellungen As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceGeschäftsjahr As System.Windows.Forms.BindingSource
    Friend WithEvents txtBeleg As System.Windows.Forms.TextBox
    Friend WithEvents lblBeleg As System.Windows.Forms.Label
    Friend WithEvents chkMwst As System.Windows.Forms.CheckBox
    Friend WithEvents radioMWSTnormal As System.Windows.Forms.RadioButton
    Friend WithEvents radioMWSTreduziert As System.Windows.Forms.RadioButton
    Friend WithEvents BindingSourceMyAdress As System.Windows.Forms.BindingSource
    Friend WithEvents radioMWSTreduziert3 As System.Windows.Forms.RadioButton
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSKonten As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents chkInventar As System.Windows.Forms.CheckBox
    Friend WithEvents txtDatum As System.Windows.Forms.DateTimePicker

End Class
