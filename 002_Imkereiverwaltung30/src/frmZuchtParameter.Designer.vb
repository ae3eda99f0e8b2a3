<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmZuchtParameter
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZuchtParameter))
        Me.BSZuchtParameter = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtTage1 = New System.Windows.Forms.TextBox
        Me.txtTage2 = New System.Windows.Forms.TextBox
        Me.txtTage3 = New System.Windows.Forms.TextBox
        Me.txtTage4 = New System.Windows.Forms.TextBox
        Me.txtTage5 = New System.Windows.Forms.TextBox
        Me.txtTage6 = New System.Windows.Forms.TextBox
        Me.txtTage7 = New System.Windows.Forms.TextBox
        Me.txtTage8 = New System.Windows.Forms.TextBox
        Me.txtTage9 = New System.Windows.Forms.TextBox
        Me.txtTage10 = New System.Windows.Forms.TextBox
        Me.txtVZ1 = New System.Windows.Forms.TextBox
        Me.lblBezeichnung = New System.Windows.Forms.Label
        Me.lblTage = New System.Windows.Forms.Label
        Me.lblVorzeichen = New System.Windows.Forms.Label
        Me.txtVZ2 = New System.Windows.Forms.TextBox
        Me.txtVZ3 = New System.Windows.Forms.TextBox
        Me.txtVZ4 = New System.Windows.Forms.TextBox
        Me.txtVZ5 = New System.Windows.Forms.TextBox
        Me.txtVZ6 = New System.Windows.Forms.TextBox
        Me.txtVZ7 = New System.Windows.Forms.TextBox
        Me.txtVZ8 = New System.Windows.Forms.TextBox
        Me.txtVZ9 = New System.Windows.Forms.TextBox
        Me.txtVZ10 = New System.Windows.Forms.TextBox
        Me.txtID = New System.Windows.Forms.TextBox
        Me.GroupBoxNormal = New System.Windows.Forms.GroupBox
        Me.radioPrio9 = New System.Windows.Forms.RadioButton
        Me.radioPrio8 = New System.Windows.Forms.RadioButton
        Me.radioPrio7 = New System.Windows.Forms.RadioButton
        Me.radioPrio6 = New System.Windows.Forms.RadioButton
        Me.radioPrio5 = New System.Windows.Forms.RadioButton
        Me.radioPrio4 = New System.Windows.Forms.RadioButton
        Me.radioPrio3 = New System.Windows.Forms.RadioButton
        Me.radioPrio2 = New System.Windows.Forms.RadioButton
        Me.radioPrio1 = New System.Windows.Forms.RadioButton
        Me.radioPrio0 = New System.Windows.Forms.RadioButton
        Me.txtBezeichnung10 = New System.Windows.Forms.TextBox
        Me.txtBezeichnung9 = New System.Windows.Forms.TextBox
        Me.txtBezeichnung8 = New System.Windows.Forms.TextBox
        Me.txtBezeichnung7 = New System.Windows.Forms.TextBox
        Me.txtBezeichnung6 = New System.Windows.Forms.TextBox
        Me.txtBezeichnung5 = New System.Windows.Forms.TextBox
        Me.txtBezeichnung4 = New System.Windows.Forms.TextBox
        Me.txtBezeichnung3 = New System.Windows.Forms.TextBox
        Me.txtBezeichnung2 = New System.Windows.Forms.TextBox
        Me.txtBezeichnung1 = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSChange = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        CType(Me.BSZuchtParameter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxNormal.SuspendLayout()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtTage1
        '
        Me.txtTage1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTage1.Location = New System.Drawing.Point(335, 51)
        Me.txtTage1.Name = "txtTage1"
        Me.txtTage1.Size = New System.Drawing.Size(32, 22)
        Me.txtTage1.TabIndex = 212
        Me.txtTage1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTage2
        '
        Me.txtTage2.BackColor = System.Drawing.Color.White
        Me.txtTage2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTage2.Location = New System.Drawing.Point(335, 81)
        Me.txtTage2.Name = "txtTage2"
        Me.txtTage2.Size = New System.Drawing.Size(32, 22)
        Me.txtTage2.TabIndex = 213
        Me.txtTage2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTage3
        '
        Me.txtTage3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTage3.Location = New System.Drawing.Point(335, 109)
        Me.txtTage3.Name = "txtTage3"
        Me.txtTage3.Size = New System.Drawing.Size(32, 22)
        Me.txtTage3.TabIndex = 214
        Me.txtTage3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTage4
        '
        Me.txtTage4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTage4.Location = New System.Drawing.Point(335, 138)
        Me.txtTage4.Name = "txtTage4"
        Me.txtTage4.Size = New System.Drawing.Size(32, 22)
        Me.txtTage4.TabIndex = 215
        Me.txtTage4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTage5
        '
        Me.txtTage5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTage5.Location = New System.Drawing.Point(335, 167)
        Me.txtTage5.Name = "txtTage5"
        Me.txtTage5.Size = New System.Drawing.Size(32, 22)
        Me.txtTage5.TabIndex = 216
        Me.txtTage5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTage6
        '
        Me.txtTage6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTage6.Location = New System.Drawing.Point(335, 197)
        Me.txtTage6.Name = "txtTage6"
        Me.txtTage6.Size = New System.Drawing.Size(32, 22)
        Me.txtTage6.TabIndex = 217
        Me.txtTage6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTage7
        '
        Me.txtTage7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTage7.Location = New System.Drawing.Point(335, 226)
        Me.txtTage7.Name = "txtTage7"
        Me.txtTage7.Size = New System.Drawing.Size(32, 22)
        Me.txtTage7.TabIndex = 218
        Me.txtTage7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTage8
        '
        Me.txtTage8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTage8.Location = New System.Drawing.Point(335, 255)
        Me.txtTage8.Name = "txtTage8"
        Me.txtTage8.Size = New System.Drawing.Size(32, 22)
        Me.txtTage8.TabIndex = 219
        Me.txtTage8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTage9
        '
        Me.txtTage9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTage9.Location = New System.Drawing.Point(335, 284)
        Me.txtTage9.Name = "txtTage9"
        Me.txtTage9.Size = New System.Drawing.Size(32, 22)
        Me.txtTage9.TabIndex = 220
        Me.txtTage9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTage10
        '
        Me.txtTage10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTage10.Location = New System.Drawing.Point(335, 313)
        Me.txtTage10.Name = "txtTage10"
        Me.txtTage10.Size = New System.Drawing.Size(32, 22)
        Me.txtTage10.TabIndex = 221
        Me.txtTage10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVZ1
        '
        Me.txtVZ1.Enabled = False
        Me.txtVZ1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVZ1.Location = New System.Drawing.Point(279, 50)
        Me.txtVZ1.Name = "txtVZ1"
        Me.txtVZ1.Size = New System.Drawing.Size(26, 23)
        Me.txtVZ1.TabIndex = 222
        '
        'lblBezeichnung
        '
        Me.lblBezeichnung.AutoSize = True
        Me.lblBezeichnung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBezeichnung.Location = New System.Drawing.Point(46, 28)
        Me.lblBezeichnung.Name = "lblBezeichnung"
        Me.lblBezeichnung.Size = New System.Drawing.Size(90, 14)
        Me.lblBezeichnung.TabIndex = 223
        Me.lblBezeichnung.Text = "Bezeichnung"
        '
        'lblTage
        '
        Me.lblTage.AutoSize = True
        Me.lblTage.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTage.Location = New System.Drawing.Point(336, 28)
        Me.lblTage.Name = "lblTage"
        Me.lblTage.Size = New System.Drawing.Size(39, 14)
        Me.lblTage.TabIndex = 224
        Me.lblTage.Text = "Tage"
        '
        'lblVorzeichen
        '
        Me.lblVorzeichen.AutoSize = True
        Me.lblVorzeichen.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVorzeichen.Location = New System.Drawing.Point(248, 28)
        Me.lblVorzeichen.Name = "lblVorzeichen"
        Me.lblVorzeichen.Size = New System.Drawing.Size(61, 14)
        Me.lblVorzeichen.TabIndex = 225
        Me.lblVorzeichen.Text = "( + / - )"
        '
        'txtVZ2
        '
        Me.txtVZ2.BackColor = System.Drawing.SystemColors.Window
        Me.txtVZ2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVZ2.Location = New System.Drawing.Point(279, 80)
        Me.txtVZ2.Name = "txtVZ2"
        Me.txtVZ2.Size = New System.Drawing.Size(26, 23)
        Me.txtVZ2.TabIndex = 226
        '
        'txtVZ3
        '
        Me.txtVZ3.Enabled = False
        Me.txtVZ3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVZ3.Location = New System.Drawing.Point(279, 108)
        Me.txtVZ3.Name = "txtVZ3"
        Me.txtVZ3.Size = New System.Drawing.Size(26, 23)
        Me.txtVZ3.TabIndex = 227
        '
        'txtVZ4
        '
        Me.txtVZ4.Enabled = False
        Me.txtVZ4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVZ4.Location = New System.Drawing.Point(279, 137)
        Me.txtVZ4.Name = "txtVZ4"
        Me.txtVZ4.Size = New System.Drawing.Size(26, 23)
        Me.txtVZ4.TabIndex = 228
        '
        'txtVZ5
        '
        Me.txtVZ5.Enabled = False
        Me.txtVZ5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVZ5.Location = New System.Drawing.Point(279, 166)
        Me.txtVZ5.Name = "txtVZ5"
        Me.txtVZ5.Size = New System.Drawing.Size(26, 23)
        Me.txtVZ5.TabIndex = 229
        '
        'txtVZ6
        '
        Me.txtVZ6.Enabled = False
        Me.txtVZ6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVZ6.Location = New System.Drawing.Point(279, 196)
        Me.txtVZ6.Name = "txtVZ6"
        Me.txtVZ6.Size = New System.Drawing.Size(26, 23)
        Me.txtVZ6.TabIndex = 230
        '
        'txtVZ7
        '
        Me.txtVZ7.Enabled = False
        Me.txtVZ7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVZ7.Location = New System.Drawing.Point(279, 225)
        Me.txtVZ7.Name = "txtVZ7"
        Me.txtVZ7.Size = New System.Drawing.Size(26, 23)
        Me.txtVZ7.TabIndex = 231
        '
        'txtVZ8
        '
        Me.txtVZ8.Enabled = False
        Me.txtVZ8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVZ8.Location = New System.Drawing.Point(279, 254)
        Me.txtVZ8.Name = "txtVZ8"
        Me.txtVZ8.Size = New System.Drawing.Size(26, 23)
        Me.txtVZ8.TabIndex = 232
        '
        'txtVZ9
        '
        Me.txtVZ9.Enabled = False
        Me.txtVZ9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVZ9.Location = New System.Drawing.Point(279, 283)
        Me.txtVZ9.Name = "txtVZ9"
        Me.txtVZ9.Size = New System.Drawing.Size(26, 23)
        Me.txtVZ9.TabIndex = 233
        '
        'txtVZ10
        '
        Me.txtVZ10.Enabled = False
        Me.txtVZ10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVZ10.Location = New System.Drawing.Point(279, 312)
        Me.txtVZ10.Name = "txtVZ10"
        Me.txtVZ10.Size = New System.Drawing.Size(26, 23)
        Me.txtVZ10.TabIndex = 234
        '
        'txtID
        '
        Me.txtID.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.Location = New System.Drawing.Point(330, 24)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(87, 22)
        Me.txtID.TabIndex = 235
        Me.txtID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtID.Visible = False
        '
        'GroupBoxNormal
        '
        Me.GroupBoxNormal.Controls.Add(Me.radioPrio9)
        Me.GroupBoxNormal.Controls.Add(Me.radioPrio8)
        Me.GroupBoxNormal.Controls.Add(Me.radioPrio7)
        Me.GroupBoxNormal.Controls.Add(Me.radioPrio6)
        Me.GroupBoxNormal.Controls.Add(Me.radioPrio5)
        Me.GroupBoxNormal.Controls.Add(Me.radioPrio4)
        Me.GroupBoxNormal.Controls.Add(Me.radioPrio3)
        Me.GroupBoxNormal.Controls.Add(Me.radioPrio2)
        Me.GroupBoxNormal.Controls.Add(Me.radioPrio1)
        Me.GroupBoxNormal.Controls.Add(Me.radioPrio0)
        Me.GroupBoxNormal.Controls.Add(Me.txtBezeichnung10)
        Me.GroupBoxNormal.Controls.Add(Me.txtBezeichnung9)
        Me.GroupBoxNormal.Controls.Add(Me.txtBezeichnung8)
        Me.GroupBoxNormal.Controls.Add(Me.txtBezeichnung7)
        Me.GroupBoxNormal.Controls.Add(Me.txtBezeichnung6)
        Me.GroupBoxNormal.Controls.Add(Me.txtBezeichnung5)
        Me.GroupBoxNormal.Controls.Add(Me.txtBezeichnung4)
        Me.GroupBoxNormal.Controls.Add(Me.txtBezeichnung3)
        Me.GroupBoxNormal.Controls.Add(Me.txtBezeichnung2)
        Me.GroupBoxNormal.Controls.Add(Me.txtBezeichnung1)
        Me.GroupBoxNormal.Controls.Add(Me.lblBezeichnung)
        Me.GroupBoxNormal.Controls.Add(Me.txtVZ10)
        Me.GroupBoxNormal.Controls.Add(Me.txtVZ9)
        Me.GroupBoxNormal.Controls.Add(Me.txtVZ8)
        Me.GroupBoxNormal.Controls.Add(Me.txtVZ7)
        Me.GroupBoxNormal.Controls.Add(Me.txtVZ6)
        Me.GroupBoxNormal.Controls.Add(Me.txtVZ5)
        Me.GroupBoxNormal.Controls.Add(Me.txtVZ4)
        Me.GroupBoxNormal.Controls.Add(Me.txtVZ3)
        Me.GroupBoxNormal.Controls.Add(Me.txtVZ2)
        Me.GroupBoxNormal.Controls.Add(Me.txtTage1)
        Me.GroupBoxNormal.Controls.Add(Me.lblVorzeichen)
        Me.GroupBoxNormal.Controls.Add(Me.txtTage2)
        Me.GroupBoxNormal.Controls.Add(Me.lblTage)
        Me.GroupBoxNormal.Controls.Add(Me.txtTage3)
        Me.GroupBoxNormal.Controls.Add(Me.txtTage4)
        Me.GroupBoxNormal.Controls.Add(Me.txtVZ1)
        Me.GroupBoxNormal.Controls.Add(Me.txtTage5)
        Me.GroupBoxNormal.Controls.Add(Me.txtTage10)
        Me.GroupBoxNormal.Controls.Add(Me.txtTage6)
        Me.GroupBoxNormal.Controls.Add(Me.txtTage9)
        Me.GroupBoxNormal.Controls.Add(Me.txtTage7)
        Me.GroupBoxNormal.Controls.Add(Me.txtTage8)
        Me.GroupBoxNormal.Location = New System.Drawing.Point(12, 65)
        Me.GroupBoxNormal.Name = "GroupBoxNormal"
        Me.GroupBoxNormal.Size = New System.Drawing.Size(407, 367)
        Me.GroupBoxNormal.TabIndex = 237
        Me.GroupBoxNormal.TabStop = False
        Me.GroupBoxNormal.Text = "Normal"
        '
        'radioPrio9
        '
        Me.radioPrio9.Appearance = System.Windows.Forms.Appearance.Button
        Me.radioPrio9.AutoSize = True
        Me.radioPrio9.BackColor = System.Drawing.Color.Transparent
        Me.radioPrio9.FlatAppearance.BorderSize = 0
        Me.radioPrio9.Location = New System.Drawing.Point(17, 312)
        Me.radioPrio9.Name = "radioPrio9"
        Me.radioPrio9.Size = New System.Drawing.Size(24, 23)
        Me.radioPrio9.TabIndex = 257
        Me.radioPrio9.Text = "9"
        Me.radioPrio9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.radioPrio9.UseVisualStyleBackColor = True
        '
        'radioPrio8
        '
        Me.radioPrio8.Appearance = System.Windows.Forms.Appearance.Button
        Me.radioPrio8.AutoSize = True
        Me.radioPrio8.BackColor = System.Drawing.Color.Transparent
        Me.radioPrio8.FlatAppearance.BorderSize = 0
        Me.radioPrio8.Location = New System.Drawing.Point(17, 283)
        Me.radioPrio8.Name = "radioPrio8"
        Me.radioPrio8.Size = New System.Drawing.Size(24, 23)
        Me.radioPrio8.TabIndex = 256
        Me.radioPrio8.Text = "8"
        Me.radioPrio8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.radioPrio8.UseVisualStyleBackColor = True
        '
        'radioPrio7
        '
        Me.radioPrio7.Appearance = System.Windows.Forms.Appearance.Button
        Me.radioPrio7.AutoSize = True
        Me.radioPrio7.BackColor = System.Drawing.Color.Transparent
        Me.radioPrio7.FlatAppearance.BorderSize = 0
        Me.radioPrio7.Location = New System.Drawing.Point(17, 254)
        Me.radioPrio7.Name = "radioPrio7"
        Me.radioPrio7.Size = New System.Drawing.Size(24, 23)
        Me.radioPrio7.TabIndex = 255
        Me.radioPrio7.Text = "7"
        Me.radioPrio7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.radioPrio7.UseVisualStyleBackColor = True
        '
        'radioPrio6
        '
        Me.radioPrio6.Appearance = System.Windows.Forms.Appearance.Button
        Me.radioPrio6.AutoSize = True
        Me.radioPrio6.BackColor = System.Drawing.Color.Transparent
        Me.radioPrio6.FlatAppearance.BorderSize = 0
        Me.radioPrio6.Location = New System.Drawing.Point(17, 225)
        Me.radioPrio6.Name = "radioPrio6"
        Me.radioPrio6.Size = New System.Drawing.Size(24, 23)
        Me.radioPrio6.TabIndex = 254
        Me.radioPrio6.Text = "6"
        Me.radioPrio6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.radioPrio6.UseVisualStyleBackColor = True
        '
        'radioPrio5
        '
        Me.radioPrio5.Appearance = System.Windows.Forms.Appearance.Button
        Me.radioPrio5.AutoSize = True
        Me.radioPrio5.BackColor = System.Drawing.Color.Transparent
        Me.radioPrio5.FlatAppearance.BorderSize = 0
        Me.radioPrio5.Location = New System.Drawing.Point(17, 196)
        Me.radioPrio5.Name = "radioPrio5"
        Me.radioPrio5.Size = New System.Drawing.Size(24, 23)
        Me.radioPrio5.TabIndex = 253
        Me.radioPrio5.Text = "5"
        Me.radioPrio5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.radioPrio5.UseVisualStyleBackColor = True
        '
        'radioPrio4
        '
        Me.radioPrio4.Appearance = System.Windows.Forms.Appearance.Button
        Me.radioPrio4.AutoSize = True
        Me.radioPrio4.BackColor = System.Drawing.Color.Transparent
        Me.radioPrio4.FlatAppearance.BorderSize = 0
        Me.radioPrio4.Location = New System.Drawing.Point(17, 166)
        Me.radioPrio4.Name = "radioPrio4"
        Me.radioPrio4.Size = New System.Drawing.Size(24, 23)
        Me.radioPrio4.TabIndex = 252
        Me.radioPrio4.Text = "4"
        Me.radioPrio4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.radioPrio4.UseVisualStyleBackColor = True
        '
        'radioPrio3
        '
        Me.radioPrio3.Appearance = System.Windows.Forms.Appearance.Button
        Me.radioPrio3.AutoSize = True
        Me.radioPrio3.BackColor = System.Drawing.Color.Transparent
        Me.radioPrio3.FlatAppearance.BorderSize = 0
        Me.radioPrio3.Location = New System.Drawing.Point(17, 137)
        Me.radioPrio3.Name = "radioPrio3"
        Me.radioPrio3.Size = New System.Drawing.Size(24, 23)
        Me.radioPrio3.TabIndex = 251
        Me.radioPrio3.Text = "3"
        Me.radioPrio3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.radioPrio3.UseVisualStyleBackColor = True
        '
        'radioPrio2
        '
        Me.radioPrio2.Appearance = System.Windows.Forms.Appearance.Button
        Me.radioPrio2.AutoSize = True
        Me.radioPrio2.BackColor = System.Drawing.Color.Transparent
        Me.radioPrio2.FlatAppearance.BorderSize = 0
        Me.radioPrio2.Location = New System.Drawing.Point(17, 108)
        Me.radioPrio2.Name = "radioPrio2"
        Me.radioPrio2.Size = New System.Drawing.Size(24, 23)
        Me.radioPrio2.TabIndex = 250
        Me.radioPrio2.Text = "2"
        Me.radioPrio2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.radioPrio2.UseVisualStyleBackColor = True
        '
        'radioPrio1
        '
        Me.radioPrio1.Appearance = System.Windows.Forms.Appearance.Button
        Me.radioPrio1.AutoSize = True
        Me.radioPrio1.BackColor = System.Drawing.Color.Transparent
        Me.radioPrio1.FlatAppearance.BorderSize = 0
        Me.radioPrio1.Location = New System.Drawing.Point(17, 80)
        Me.radioPrio1.Name = "radioPrio1"
        Me.radioPrio1.Size = New System.Drawing.Size(24, 23)
        Me.radioPrio1.TabIndex = 249
        Me.radioPrio1.Text = "1"
        Me.radioPrio1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.radioPrio1.UseVisualStyleBackColor = True
        '
        'radioPrio0
        '
        Me.radioPrio0.Appearance = System.Windows.Forms.Appearance.Button
        Me.radioPrio0.AutoSize = True
        Me.radioPrio0.BackColor = System.Drawing.Color.Transparent
        Me.radioPrio0.FlatAppearance.BorderSize = 0
        Me.radioPrio0.Location = New System.Drawing.Point(17, 50)
        Me.radioPrio0.Name = "radioPrio0"
        Me.radioPrio0.Size = New System.Drawing.Size(24, 23)
        Me.radioPrio0.TabIndex = 248
        Me.radioPrio0.Text = "0"
        Me.radioPrio0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.radioPrio0.UseVisualStyleBackColor = True
        '
        'txtBezeichnung10
        '
        Me.txtBezeichnung10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBezeichnung10.Location = New System.Drawing.Point(46, 312)
        Me.txtBezeichnung10.Name = "txtBezeichnung10"
        Me.txtBezeichnung10.Size = New System.Drawing.Size(212, 23)
        Me.txtBezeichnung10.TabIndex = 244
        '
        'txtBezeichnung9
        '
        Me.txtBezeichnung9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBezeichnung9.Location = New System.Drawing.Point(46, 283)
        Me.txtBezeichnung9.Name = "txtBezeichnung9"
        Me.txtBezeichnung9.Size = New System.Drawing.Size(212, 23)
        Me.txtBezeichnung9.TabIndex = 243
        '
        'txtBezeichnung8
        '
        Me.txtBezeichnung8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBezeichnung8.Location = New System.Drawing.Point(46, 254)
        Me.txtBezeichnung8.Name = "txtBezeichnung8"
        Me.txtBezeichnung8.Size = New System.Drawing.Size(212, 23)
        Me.txtBezeichnung8.TabIndex = 242
        '
        'txtBezeichnung7
        '
        Me.txtBezeichnung7.BackColor = System.Drawing.Color.White
        Me.txtBezeichnung7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBezeichnung7.Location = New System.Drawing.Point(46, 225)
        Me.txtBezeichnung7.Name = "txtBezeichnung7"
        Me.txtBezeichnung7.Size = New System.Drawing.Size(212, 23)
        Me.txtBezeichnung7.TabIndex = 241
        '
        'txtBezeichnung6
        '
        Me.txtBezeichnung6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBezeichnung6.Location = New System.Drawing.Point(46, 196)
        Me.txtBezeichnung6.Name = "txtBezeichnung6"
        Me.txtBezeichnung6.Size = New System.Drawing.Size(212, 23)
        Me.txtBezeichnung6.TabIndex = 240
        '
        'txtBezeichnung5
        '
        Me.txtBezeichnung5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBezeichnung5.Location = New System.Drawing.Point(46, 166)
        Me.txtBezeichnung5.Name = "txtBezeichnung5"
        Me.txtBezeichnung5.Size = New System.Drawing.Size(212, 23)
        Me.txtBezeichnung5.TabIndex = 239
        '
        'txtBezeichnung4
        '
        Me.txtBezeichnung4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBezeichnung4.Location = New System.Drawing.Point(46, 137)
        Me.txtBezeichnung4.Name = "txtBezeichnung4"
        Me.txtBezeichnung4.Size = New System.Drawing.Size(212, 23)
        Me.txtBezeichnung4.TabIndex = 238
        '
        'txtBezeichnung3
        '
        Me.txtBezeichnung3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBezeichnung3.Location = New System.Drawing.Point(46, 108)
        Me.txtBezeichnung3.Name = "txtBezeichnung3"
        Me.txtBezeichnung3.Size = New System.Drawing.Size(212, 23)
        Me.txtBezeichnung3.TabIndex = 237
        '
        'txtBezeichnung2
        '
        Me.txtBezeichnung2.BackColor = System.Drawing.Color.White
        Me.txtBezeichnung2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBezeichnung2.Location = New System.Drawing.Point(46, 80)
        Me.txtBezeichnung2.Name = "txtBezeichnung2"
        Me.txtBezeichnung2.Size = New System.Drawing.Size(212, 23)
        Me.txtBezeichnung2.TabIndex = 236
        '
        'txtBezeichnung1
        '
        Me.txtBezeichnung1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBezeichnung1.Location = New System.Drawing.Point(46, 50)
        Me.txtBezeichnung1.Name = "txtBezeichnung1"
        Me.txtBezeichnung1.Size = New System.Drawing.Size(212, 23)
        Me.txtBezeichnung1.TabIndex = 235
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
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSChange, Me.TSSave, Me.ToolStripSeparator3, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
        Me.TStrip1.Location = New System.Drawing.Point(0, 0)
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TStrip1.Size = New System.Drawing.Size(434, 52)
        Me.TStrip1.TabIndex = 238
        Me.TStrip1.Text = "TS"
        '
        'TSChange
        '
        Me.TSChange.Image = CType(resources.GetObject("TSChange.Image"), System.Drawing.Image)
        Me.TSChange.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSChange.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSChange.Name = "TSChange"
        Me.TSChange.Size = New System.Drawing.Size(51, 49)
        Me.TSChange.Text = "Change"
        Me.TSChange.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSChange.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSChange.ToolTipText = "Neu"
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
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
        'frmZuchtParameter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 452)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.GroupBoxNormal)
        Me.Controls.Add(Me.txtID)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(450, 490)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(450, 490)
        Me.Name = "frmZuchtParameter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmZuchtParameter"
        CType(Me.BSZuchtParameter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxNormal.ResumeLayout(False)
        Me.GroupBoxNormal.PerformLayout()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BSZuchtParameter As System.Windows.Forms.BindingSource
    Friend WithEvents txtTage1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTage2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTage3 As System.Windows.Forms.TextBox
    Friend WithEvents txtTage4 As System.Windows.Forms.TextBox
    Friend WithEvents txtTage5 As System.Windows.Forms.TextBox
    Friend WithEvents txtTage6 As System.Windows.Forms.TextBox
    Friend WithEvents txtTage7 As System.Windows.Forms.TextBox
    Friend WithEvents txtTage8 As System.Windows.Forms.TextBox
    Friend WithEvents txtTage9 As System.Windows.Forms.TextBox
    Friend WithEvents txtTage10 As System.Windows.Forms.TextBox
    Friend WithEvents txtVZ1 As System.Windows.Forms.TextBox
    Friend WithEvents lblBezeichnung As System.Windows.Forms.Label
    Friend WithEvents lblTage As System.Windows.Forms.Label
    Friend WithEvents lblVorzeichen As System.Windows.Forms.Label
    Friend WithEvents txtVZ2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVZ3 As System.Windows.Forms.TextBox
    Friend WithEvents txtVZ4 As System.Windows.Forms.TextBox
    Friend WithEvents txtVZ5 As System.Windows.Forms.TextBox
    Friend WithEvents txtVZ6 As System.Windows.Forms.TextBox
    Friend WithEvents txtVZ7 As System.Windows.Forms.TextBox
    Friend WithEvents txtVZ8 As System.Windows.Forms.TextBox
    Friend WithEvents txtVZ9 As System.Windows.Forms.TextBox
    Friend WithEvents txtVZ10 As System.Windows.Forms.TextBox
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxNormal As System.Windows.Forms.GroupBox
    Friend WithEvents txtBezeichnung1 As System.Windows.Forms.TextBox
    Friend WithEvents txtBezeichnung10 As System.Windows.Forms.TextBox
    Friend WithEvents txtBezeichnung9 As System.Windows.Forms.TextBox
    Friend WithEvents txtBezeichnung8 As System.Windows.Forms.TextBox
    Friend WithEvents txtBezeichnung7 As System.Windows.Forms.TextBox
    Friend WithEvents txtBezeichnung6 As System.Windows.Forms.TextBox
    Friend WithEvents txtBezeichnung5 As System.Windows.Forms.TextBox
    Friend WithEvents txtBezeichnung4 As System.Windows.Forms.TextBox
    Friend WithEvents txtBezeichnung3 As System.Windows.Forms.TextBox
    Friend WithEvents txtBezeichnung2 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents radioPrio9 As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrio8 As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrio7 As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrio6 As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrio5 As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrio4 As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrio3 As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrio2 As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrio1 As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrio0 As System.Windows.Forms.RadioButton
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSChange As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
End Class
