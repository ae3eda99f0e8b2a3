<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTermine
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTermine))

        Me.DGVTermine = New System.Windows.Forms.DataGridView
        Me.lblAnzeigemodus = New System.Windows.Forms.Label
        Me.lblVolk = New System.Windows.Forms.Label
        Me.lblTermin = New System.Windows.Forms.Label
        Me.lblUhrzeit = New System.Windows.Forms.Label
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.btnTermineAlle = New System.Windows.Forms.Button
        Me.BSTermine = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupTermin = New System.Windows.Forms.GroupBox
        Me.txtVolkBeutenennung = New System.Windows.Forms.TextBox
        Me.txtZeitIst = New System.Windows.Forms.TextBox
        Me.txtZeitSoll = New System.Windows.Forms.TextBox
        Me.lblZeitSoll = New System.Windows.Forms.Label
        Me.lblZeitIst = New System.Windows.Forms.Label
        Me.txtUhrzeit = New System.Windows.Forms.TextBox
        Me.radioPrio3 = New System.Windows.Forms.RadioButton
        Me.radioPrio2 = New System.Windows.Forms.RadioButton
        Me.radioPrio1 = New System.Windows.Forms.RadioButton
        Me.txtOrt = New System.Windows.Forms.TextBox
        Me.lblOrt = New System.Windows.Forms.Label
        Me.radioPrio0 = New System.Windows.Forms.RadioButton
        Me.ComboBoxVolk = New System.Windows.Forms.ComboBox
        Me.txtDatum = New System.Windows.Forms.DateTimePicker
        Me.chkerledigt = New System.Windows.Forms.CheckBox
        Me.txtTätigkeit = New System.Windows.Forms.TextBox
        Me.chkerinnern = New System.Windows.Forms.CheckBox
        Me.txtTermin = New System.Windows.Forms.DateTimePicker
        Me.lblDatum = New System.Windows.Forms.Label
        Me.lblPriorität = New System.Windows.Forms.Label
        Me.lblTätigkeit = New System.Windows.Forms.Label
        Me.btnTermineAktuell = New System.Windows.Forms.Button
        Me.btnTermineErledigt = New System.Windows.Forms.Button
        Me.txtPrio = New System.Windows.Forms.TextBox
        Me.BindingSourceStock = New System.Windows.Forms.BindingSource(Me.components)
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TSPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSArbeitsplan = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.TSFirst = New System.Windows.Forms.ToolStripButton
        Me.TSBack = New System.Windows.Forms.ToolStripButton
        Me.TSNext = New System.Windows.Forms.ToolStripButton
        Me.TSLast = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TSEinstellung = New System.Windows.Forms.ToolStripButton
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.Label1 = New System.Windows.Forms.Label
        Me.PrintTermin = New System.Windows.Forms.ToolStripButton
        CType(Me.DGVTermine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSTermine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupTermin.SuspendLayout()
        CType(Me.BindingSourceStock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGVTermine
        '
        Me.DGVTermine.AllowUserToOrderColumns = True
        Me.DGVTermine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DGVTermine.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTermine.Location = New System.Drawing.Point(25, 334)
        Me.DGVTermine.Margin = New System.Windows.Forms.Padding(4)
        Me.DGVTermine.Name = "DGVTermine"
        Me.DGVTermine.RowTemplate.Height = 20
        Me.DGVTermine.Size = New System.Drawing.Size(983, 383)
        Me.DGVTermine.TabIndex = 0
        '
        'lblAnzeigemodus
        '
        Me.lblAnzeigemodus.AutoSize = True
        Me.lblAnzeigemodus.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnzeigemodus.Location = New System.Drawing.Point(396, 276)
        Me.lblAnzeigemodus.Name = "lblAnzeigemodus"
        Me.lblAnzeigemodus.Size = New System.Drawing.Size(115, 16)
        Me.lblAnzeigemodus.TabIndex = 173
        Me.lblAnzeigemodus.Text = "Anzeigemodus"
        '
        'lblVolk
        '
        Me.lblVolk.AutoSize = True
        Me.lblVolk.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolk.Location = New System.Drawing.Point(10, 209)
        Me.lblVolk.Name = "lblVolk"
        Me.lblVolk.Size = New System.Drawing.Size(39, 16)
        Me.lblVolk.TabIndex = 177
        Me.lblVolk.Text = "Volk"
        '
        'lblTermin
        '
        Me.lblTermin.AutoSize = True
        Me.lblTermin.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTermin.Location = New System.Drawing.Point(10, 115)
        Me.lblTermin.Name = "lblTermin"
        Me.lblTermin.Size = New System.Drawing.Size(58, 16)
        Me.lblTermin.TabIndex = 178
        Me.lblTermin.Text = "Termin"
        '
        'lblUhrzeit
        '
        Me.lblUhrzeit.AutoSize = True
        Me.lblUhrzeit.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUhrzeit.Location = New System.Drawing.Point(10, 144)
        Me.lblUhrzeit.Name = "lblUhrzeit"
        Me.lblUhrzeit.Size = New System.Drawing.Size(60, 16)
        Me.lblUhrzeit.TabIndex = 179
        Me.lblUhrzeit.Text = "Uhrzeit"
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.AnnuallyBoldedDates = New Date() {New Date(2011, 3, 1, 0, 0, 0, 0), New Date(2011, 4, 1, 0, 0, 0, 0)}
        Me.MonthCalendar1.CalendarDimensions = New System.Drawing.Size(3, 1)
        Me.MonthCalendar1.FirstDayOfWeek = System.Windows.Forms.Day.Monday
        Me.MonthCalendar1.Font = New System.Drawing.Font("Verdana", 9.5!) ' Mono: in Verdana 9,75 (Formularschrift) ist die Zeile höher als Monos Tageszellen, es zeichnet dann keine Tage
        Me.MonthCalendar1.Location = New System.Drawing.Point(395, 74)
        Me.MonthCalendar1.MaxDate = System.Windows.Forms.DateTimePicker.MaximumDateTime
        Me.MonthCalendar1.MaxSelectionCount = 60
        Me.MonthCalendar1.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.ShowWeekNumbers = True
        Me.MonthCalendar1.TabIndex = 182
        Me.MonthCalendar1.TitleBackColor = System.Drawing.Color.Silver
        Me.MonthCalendar1.TitleForeColor = System.Drawing.Color.Red
        '
        'btnTermineAlle
        '
        Me.btnTermineAlle.Location = New System.Drawing.Point(731, 295)
        Me.btnTermineAlle.Name = "btnTermineAlle"
        Me.btnTermineAlle.Size = New System.Drawing.Size(116, 30)
        Me.btnTermineAlle.TabIndex = 183
        Me.btnTermineAlle.Text = "Alle Termine"
        Me.btnTermineAlle.UseVisualStyleBackColor = True
        '
        'BSTermine
        '
        '
        'GroupTermin
        '
        Me.GroupTermin.Controls.Add(Me.txtVolkBeutenennung)
        Me.GroupTermin.Controls.Add(Me.txtZeitIst)
        Me.GroupTermin.Controls.Add(Me.txtZeitSoll)
        Me.GroupTermin.Controls.Add(Me.lblZeitSoll)
        Me.GroupTermin.Controls.Add(Me.lblZeitIst)
        Me.GroupTermin.Controls.Add(Me.txtUhrzeit)
        Me.GroupTermin.Controls.Add(Me.radioPrio3)
        Me.GroupTermin.Controls.Add(Me.radioPrio2)
        Me.GroupTermin.Controls.Add(Me.radioPrio1)
        Me.GroupTermin.Controls.Add(Me.txtOrt)
        Me.GroupTermin.Controls.Add(Me.lblOrt)
        Me.GroupTermin.Controls.Add(Me.radioPrio0)
        Me.GroupTermin.Controls.Add(Me.ComboBoxVolk)
        Me.GroupTermin.Controls.Add(Me.txtDatum)
        Me.GroupTermin.Controls.Add(Me.chkerledigt)
        Me.GroupTermin.Controls.Add(Me.lblUhrzeit)
        Me.GroupTermin.Controls.Add(Me.txtTätigkeit)
        Me.GroupTermin.Controls.Add(Me.chkerinnern)
        Me.GroupTermin.Controls.Add(Me.lblVolk)
        Me.GroupTermin.Controls.Add(Me.txtTermin)
        Me.GroupTermin.Controls.Add(Me.lblTermin)
        Me.GroupTermin.Controls.Add(Me.lblDatum)
        Me.GroupTermin.Controls.Add(Me.lblPriorität)
        Me.GroupTermin.Controls.Add(Me.lblTätigkeit)
        Me.GroupTermin.Location = New System.Drawing.Point(10, 65)
        Me.GroupTermin.Name = "GroupTermin"
        Me.GroupTermin.Size = New System.Drawing.Size(378, 259)
        Me.GroupTermin.TabIndex = 188
        Me.GroupTermin.TabStop = False
        '
        'txtVolkBeutenennung
        '
        Me.txtVolkBeutenennung.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVolkBeutenennung.Location = New System.Drawing.Point(116, 201)
        Me.txtVolkBeutenennung.MaxLength = 50
        Me.txtVolkBeutenennung.Name = "txtVolkBeutenennung"
        Me.txtVolkBeutenennung.Size = New System.Drawing.Size(259, 23)
        Me.txtVolkBeutenennung.TabIndex = 200
        '
        'txtZeitIst
        '
        Me.txtZeitIst.Location = New System.Drawing.Point(314, 172)
        Me.txtZeitIst.MaxLength = 50
        Me.txtZeitIst.Name = "txtZeitIst"
        Me.txtZeitIst.Size = New System.Drawing.Size(61, 23)
        Me.txtZeitIst.TabIndex = 211
        Me.txtZeitIst.Text = "0"
        Me.txtZeitIst.Visible = False
        '
        'txtZeitSoll
        '
        Me.txtZeitSoll.Location = New System.Drawing.Point(314, 141)
        Me.txtZeitSoll.MaxLength = 50
        Me.txtZeitSoll.Name = "txtZeitSoll"
        Me.txtZeitSoll.Size = New System.Drawing.Size(61, 23)
        Me.txtZeitSoll.TabIndex = 210
        Me.txtZeitSoll.Text = "0"
        Me.txtZeitSoll.Visible = False
        '
        'lblZeitSoll
        '
        Me.lblZeitSoll.AutoSize = True
        Me.lblZeitSoll.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZeitSoll.Location = New System.Drawing.Point(248, 148)
        Me.lblZeitSoll.Name = "lblZeitSoll"
        Me.lblZeitSoll.Size = New System.Drawing.Size(66, 16)
        Me.lblZeitSoll.TabIndex = 209
        Me.lblZeitSoll.Text = "Zeit Soll"
        Me.lblZeitSoll.Visible = False
        '
        'lblZeitIst
        '
        Me.lblZeitIst.AutoSize = True
        Me.lblZeitIst.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZeitIst.Location = New System.Drawing.Point(248, 177)
        Me.lblZeitIst.Name = "lblZeitIst"
        Me.lblZeitIst.Size = New System.Drawing.Size(60, 16)
        Me.lblZeitIst.TabIndex = 208
        Me.lblZeitIst.Text = "Zeit Ist"
        Me.lblZeitIst.Visible = False
        '
        'txtUhrzeit
        '
        Me.txtUhrzeit.Location = New System.Drawing.Point(116, 137)
        Me.txtUhrzeit.MaxLength = 50
        Me.txtUhrzeit.Name = "txtUhrzeit"
        Me.txtUhrzeit.Size = New System.Drawing.Size(61, 23)
        Me.txtUhrzeit.TabIndex = 207
        '
        'radioPrio3
        '
        Me.radioPrio3.Appearance = System.Windows.Forms.Appearance.Button
        Me.radioPrio3.AutoSize = True
        Me.radioPrio3.BackColor = System.Drawing.Color.Red
        Me.radioPrio3.Checked = True
        Me.radioPrio3.Location = New System.Drawing.Point(212, 167)
        Me.radioPrio3.Name = "radioPrio3"
        Me.radioPrio3.Size = New System.Drawing.Size(26, 26)
        Me.radioPrio3.TabIndex = 206
        Me.radioPrio3.TabStop = True
        Me.radioPrio3.Text = "3"
        Me.radioPrio3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.radioPrio3.UseVisualStyleBackColor = False
        '
        'radioPrio2
        '
        Me.radioPrio2.Appearance = System.Windows.Forms.Appearance.Button
        Me.radioPrio2.AutoSize = True
        Me.radioPrio2.BackColor = System.Drawing.Color.Orange
        Me.radioPrio2.Checked = True
        Me.radioPrio2.Location = New System.Drawing.Point(180, 167)
        Me.radioPrio2.Name = "radioPrio2"
        Me.radioPrio2.Size = New System.Drawing.Size(26, 26)
        Me.radioPrio2.TabIndex = 205
        Me.radioPrio2.TabStop = True
        Me.radioPrio2.Text = "2"
        Me.radioPrio2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.radioPrio2.UseVisualStyleBackColor = False
        '
        'radioPrio1
        '
        Me.radioPrio1.Appearance = System.Windows.Forms.Appearance.Button
        Me.radioPrio1.AutoSize = True
        Me.radioPrio1.BackColor = System.Drawing.Color.Yellow
        Me.radioPrio1.Checked = True
        Me.radioPrio1.Location = New System.Drawing.Point(148, 167)
        Me.radioPrio1.Name = "radioPrio1"
        Me.radioPrio1.Size = New System.Drawing.Size(26, 26)
        Me.radioPrio1.TabIndex = 204
        Me.radioPrio1.TabStop = True
        Me.radioPrio1.Text = "1"
        Me.radioPrio1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.radioPrio1.UseVisualStyleBackColor = False
        '
        'txtOrt
        '
        Me.txtOrt.Location = New System.Drawing.Point(116, 231)
        Me.txtOrt.MaxLength = 50
        Me.txtOrt.Name = "txtOrt"
        Me.txtOrt.Size = New System.Drawing.Size(259, 23)
        Me.txtOrt.TabIndex = 199
        '
        'lblOrt
        '
        Me.lblOrt.AutoSize = True
        Me.lblOrt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrt.Location = New System.Drawing.Point(10, 238)
        Me.lblOrt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblOrt.Name = "lblOrt"
        Me.lblOrt.Size = New System.Drawing.Size(31, 16)
        Me.lblOrt.TabIndex = 191
        Me.lblOrt.Text = "Ort"
        '
        'radioPrio0
        '
        Me.radioPrio0.Appearance = System.Windows.Forms.Appearance.Button
        Me.radioPrio0.AutoSize = True
        Me.radioPrio0.BackColor = System.Drawing.Color.Lime
        Me.radioPrio0.Checked = True
        Me.radioPrio0.Location = New System.Drawing.Point(116, 167)
        Me.radioPrio0.Margin = New System.Windows.Forms.Padding(4)
        Me.radioPrio0.Name = "radioPrio0"
        Me.radioPrio0.Size = New System.Drawing.Size(26, 26)
        Me.radioPrio0.TabIndex = 203
        Me.radioPrio0.TabStop = True
        Me.radioPrio0.Text = "0"
        Me.radioPrio0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.radioPrio0.UseVisualStyleBackColor = False
        '
        'ComboBoxVolk
        '
        Me.ComboBoxVolk.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVolk.FormattingEnabled = True
        Me.ComboBoxVolk.Location = New System.Drawing.Point(116, 201)
        Me.ComboBoxVolk.Name = "ComboBoxVolk"
        Me.ComboBoxVolk.Size = New System.Drawing.Size(259, 24)
        Me.ComboBoxVolk.TabIndex = 201
        '
        'txtDatum
        '
        Me.txtDatum.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtDatum.Location = New System.Drawing.Point(116, 79)
        Me.txtDatum.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(114, 23)
        Me.txtDatum.TabIndex = 200
        Me.txtDatum.Value = New Date(2016, 2, 13, 0, 0, 0, 0)
        '
        'chkerledigt
        '
        Me.chkerledigt.AutoSize = True
        Me.chkerledigt.Location = New System.Drawing.Point(291, 87)
        Me.chkerledigt.Name = "chkerledigt"
        Me.chkerledigt.Size = New System.Drawing.Size(76, 20)
        Me.chkerledigt.TabIndex = 197
        Me.chkerledigt.Text = "erledigt"
        Me.chkerledigt.UseVisualStyleBackColor = True
        '
        'txtTätigkeit
        '
        Me.txtTätigkeit.Location = New System.Drawing.Point(116, 22)
        Me.txtTätigkeit.MaxLength = 100
        Me.txtTätigkeit.Multiline = True
        Me.txtTätigkeit.Name = "txtTätigkeit"
        Me.txtTätigkeit.Size = New System.Drawing.Size(259, 51)
        Me.txtTätigkeit.TabIndex = 196
        '
        'chkerinnern
        '
        Me.chkerinnern.AutoSize = True
        Me.chkerinnern.Location = New System.Drawing.Point(291, 108)
        Me.chkerinnern.Name = "chkerinnern"
        Me.chkerinnern.Size = New System.Drawing.Size(80, 20)
        Me.chkerinnern.TabIndex = 198
        Me.chkerinnern.Text = "erinnern"
        Me.chkerinnern.UseVisualStyleBackColor = True
        Me.chkerinnern.Visible = False
        '
        'txtTermin
        '
        Me.txtTermin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtTermin.Location = New System.Drawing.Point(116, 108)
        Me.txtTermin.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.txtTermin.Name = "txtTermin"
        Me.txtTermin.Size = New System.Drawing.Size(114, 23)
        Me.txtTermin.TabIndex = 195
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatum.Location = New System.Drawing.Point(10, 86)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(56, 16)
        Me.lblDatum.TabIndex = 194
        Me.lblDatum.Text = "Datum"
        '
        'lblPriorität
        '
        Me.lblPriorität.AutoSize = True
        Me.lblPriorität.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriorität.Location = New System.Drawing.Point(10, 175)
        Me.lblPriorität.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPriorität.Name = "lblPriorität"
        Me.lblPriorität.Size = New System.Drawing.Size(67, 16)
        Me.lblPriorität.TabIndex = 190
        Me.lblPriorität.Text = "Priorität"
        '
        'lblTätigkeit
        '
        Me.lblTätigkeit.AutoSize = True
        Me.lblTätigkeit.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTätigkeit.Location = New System.Drawing.Point(10, 29)
        Me.lblTätigkeit.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTätigkeit.Name = "lblTätigkeit"
        Me.lblTätigkeit.Size = New System.Drawing.Size(71, 16)
        Me.lblTätigkeit.TabIndex = 188
        Me.lblTätigkeit.Text = "Tätigkeit"
        '
        'btnTermineAktuell
        '
        Me.btnTermineAktuell.Location = New System.Drawing.Point(395, 295)
        Me.btnTermineAktuell.Name = "btnTermineAktuell"
        Me.btnTermineAktuell.Size = New System.Drawing.Size(162, 30)
        Me.btnTermineAktuell.TabIndex = 189
        Me.btnTermineAktuell.Text = "Nur aktuelle Termine"
        Me.btnTermineAktuell.UseVisualStyleBackColor = True
        '
        'btnTermineErledigt
        '
        Me.btnTermineErledigt.Location = New System.Drawing.Point(563, 295)
        Me.btnTermineErledigt.Name = "btnTermineErledigt"
        Me.btnTermineErledigt.Size = New System.Drawing.Size(162, 30)
        Me.btnTermineErledigt.TabIndex = 190
        Me.btnTermineErledigt.Text = "erledigte Termine"
        Me.btnTermineErledigt.UseVisualStyleBackColor = True
        '
        'txtPrio
        '
        Me.txtPrio.Location = New System.Drawing.Point(410, 245)
        Me.txtPrio.Name = "txtPrio"
        Me.txtPrio.Size = New System.Drawing.Size(31, 23)
        Me.txtPrio.TabIndex = 191
        Me.txtPrio.Visible = False
        '
        'BindingSourceStock
        '
        '
        'TStrip1
        '
        Me.TStrip1.AllowItemReorder = True
        Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator6, Me.TSPrint, Me.PrintTermin, Me.ToolStripSeparator1, Me.TSArbeitsplan, Me.ToolStripSeparator5, Me.TSFirst, Me.TSBack, Me.TSNext, Me.TSLast, Me.ToolStripSeparator3, Me.TSEinstellung, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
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
        'TSArbeitsplan
        '
        Me.TSArbeitsplan.Image = CType(resources.GetObject("TSArbeitsplan.Image"), System.Drawing.Image)
        Me.TSArbeitsplan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSArbeitsplan.Name = "TSArbeitsplan"
        Me.TSArbeitsplan.Size = New System.Drawing.Size(71, 49)
        Me.TSArbeitsplan.Text = "Arbeitpläne"
        Me.TSArbeitsplan.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(-100, -100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 16)
        Me.Label1.TabIndex = 220
        Me.Label1.Text = "Label1"
        '
        'PrintTermin
        '
        Me.PrintTermin.Image = CType(resources.GetObject("PrintTermin.Image"), System.Drawing.Image)
        Me.PrintTermin.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PrintTermin.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintTermin.Name = "PrintTermin"
        Me.PrintTermin.Size = New System.Drawing.Size(45, 49)
        Me.PrintTermin.Text = "Termin"
        Me.PrintTermin.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PrintTermin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.PrintTermin.ToolTipText = "Hilfe"
        '
        'frmTermine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.txtPrio)
        Me.Controls.Add(Me.btnTermineErledigt)
        Me.Controls.Add(Me.btnTermineAktuell)
        Me.Controls.Add(Me.GroupTermin)
        Me.Controls.Add(Me.btnTermineAlle)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.lblAnzeigemodus)
        Me.Controls.Add(Me.DGVTermine)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frmTermine"
        Me.Text = "Termine"
        CType(Me.DGVTermine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSTermine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupTermin.ResumeLayout(False)
        Me.GroupTermin.PerformLayout()
        CType(Me.BindingSourceStock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BSTermine As System.Windows.Forms.BindingSource
    Friend WithEvents DGVTermine As System.Windows.Forms.DataGridView
    Friend WithEvents btnTermineAlle As System.Windows.Forms.Button
    Friend WithEvents btnTermineAktuell As System.Windows.Forms.Button
    Friend WithEvents btnTermineErledigt As System.Windows.Forms.Button
    Friend WithEvents lblAnzeigemodus As System.Windows.Forms.Label
    Friend WithEvents lblVolk As System.Windows.Forms.Label
    Friend WithEvents lblTermin As System.Windows.Forms.Label
    Friend WithEvents lblUhrzeit As System.Windows.Forms.Label
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents btnAlle As System.Windows.Forms.Button
    Friend WithEvents GroupTermin As System.Windows.Forms.GroupBox
    Friend WithEvents chkerinnern As System.Windows.Forms.CheckBox
    Friend WithEvents chkerledigt As System.Windows.Forms.CheckBox
    Friend WithEvents txtTätigkeit As System.Windows.Forms.TextBox
    Friend WithEvents txtTermin As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents lblOrt As System.Windows.Forms.Label
    Friend WithEvents lblPriorität As System.Windows.Forms.Label
    Friend WithEvents lblTätigkeit As System.Windows.Forms.Label
    Friend WithEvents txtOrt As System.Windows.Forms.TextBox
    Friend WithEvents txtDatum As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBoxVolk As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents radioPrio3 As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrio2 As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrio1 As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrio0 As System.Windows.Forms.RadioButton
    Friend WithEvents txtPrio As System.Windows.Forms.TextBox
    Friend WithEvents txtUhrzeit As System.Windows.Forms.TextBox
    Friend WithEvents BindingSourceStock As System.Windows.Forms.BindingSource
    Friend WithEvents txtZeitIst As System.Windows.Forms.TextBox
    Friend WithEvents txtZeitSoll As System.Windows.Forms.TextBox
    Friend WithEvents lblZeitSoll As System.Windows.Forms.Label
    Friend WithEvents lblZeitIst As System.Windows.Forms.Label
    Friend WithEvents txtVolkBeutenennung As System.Windows.Forms.TextBox
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSArbeitsplan As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSEinstellung As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrintTermin As System.Windows.Forms.ToolStripButton
End Class
