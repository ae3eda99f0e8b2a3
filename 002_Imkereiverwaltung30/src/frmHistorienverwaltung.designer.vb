<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHistorienverwaltung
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHistorienverwaltung))
    Me.GroupBox1 = New System.Windows.Forms.GroupBox
    Me.chkStandbesuch = New System.Windows.Forms.CheckBox
    Me.chkHonigabfüllung = New System.Windows.Forms.CheckBox
    Me.chkSchleuderung = New System.Windows.Forms.CheckBox
    Me.chkVolkÄnderungBeurteilung = New System.Windows.Forms.CheckBox
    Me.chkVolkSchwarm = New System.Windows.Forms.CheckBox
    Me.chkVolkKrankheit = New System.Windows.Forms.CheckBox
    Me.chkVolkHonigernte = New System.Windows.Forms.CheckBox
    Me.chkVolkFuttergabe = New System.Windows.Forms.CheckBox
    Me.chkStandwechsel = New System.Windows.Forms.CheckBox
    Me.chkVolkÄnderungBeute = New System.Windows.Forms.CheckBox
    Me.chkVolkÄnderungKönigin = New System.Windows.Forms.CheckBox
    Me.chkNeuesVolk = New System.Windows.Forms.CheckBox
    Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
    Me.TStrip1 = New System.Windows.Forms.ToolStrip
    Me.TSHistorie = New System.Windows.Forms.ToolStripButton
    Me.TSInternet = New System.Windows.Forms.ToolStripButton
    Me.TSHelp = New System.Windows.Forms.ToolStripButton
    Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
    Me.TSExit = New System.Windows.Forms.ToolStripButton
    Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
    Me.GroupBox1.SuspendLayout()
    CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TStrip1.SuspendLayout()
    Me.SuspendLayout()
    'GroupBox1
    Me.GroupBox1.Controls.Add(Me.chkStandbesuch)
    Me.GroupBox1.Controls.Add(Me.chkHonigabfüllung)
    Me.GroupBox1.Controls.Add(Me.chkSchleuderung)
    Me.GroupBox1.Controls.Add(Me.chkVolkÄnderungBeurteilung)
    Me.GroupBox1.Controls.Add(Me.chkVolkSchwarm)
    Me.GroupBox1.Controls.Add(Me.chkVolkKrankheit)
    Me.GroupBox1.Controls.Add(Me.chkVolkHonigernte)
    Me.GroupBox1.Controls.Add(Me.chkVolkFuttergabe)
    Me.GroupBox1.Controls.Add(Me.chkStandwechsel)
    Me.GroupBox1.Controls.Add(Me.chkVolkÄnderungBeute)
    Me.GroupBox1.Controls.Add(Me.chkVolkÄnderungKönigin)
    Me.GroupBox1.Controls.Add(Me.chkNeuesVolk)
    Me.GroupBox1.Location = New System.Drawing.Point(10, 66)
    Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.GroupBox1.Size = New System.Drawing.Size(279, 315)
    Me.GroupBox1.TabIndex = 0
    Me.GroupBox1.TabStop = False
    'chkStandbesuch
    Me.chkStandbesuch.AutoSize = True
    Me.chkStandbesuch.Location = New System.Drawing.Point(18, 279)
    Me.chkStandbesuch.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.chkStandbesuch.Name = "chkStandbesuch"
    Me.chkStandbesuch.Size = New System.Drawing.Size(89, 17)
    Me.chkStandbesuch.TabIndex = 11
    Me.chkStandbesuch.Text = "Standbesuch"
    Me.chkStandbesuch.UseVisualStyleBackColor = True
    'chkHonigabfüllung
    Me.chkHonigabfüllung.AutoSize = True
    Me.chkHonigabfüllung.Location = New System.Drawing.Point(18, 256)
    Me.chkHonigabfüllung.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.chkHonigabfüllung.Name = "chkHonigabfüllung"
    Me.chkHonigabfüllung.Size = New System.Drawing.Size(97, 17)
    Me.chkHonigabfüllung.TabIndex = 10
    Me.chkHonigabfüllung.Text = "Honigabfüllung"
    Me.chkHonigabfüllung.UseVisualStyleBackColor = True
    'chkSchleuderung
    Me.chkSchleuderung.AutoSize = True
    Me.chkSchleuderung.Location = New System.Drawing.Point(18, 233)
    Me.chkSchleuderung.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.chkSchleuderung.Name = "chkSchleuderung"
    Me.chkSchleuderung.Size = New System.Drawing.Size(92, 17)
    Me.chkSchleuderung.TabIndex = 9
    Me.chkSchleuderung.Text = "Schleuderung"
    Me.chkSchleuderung.UseVisualStyleBackColor = True
    'chkVolkÄnderungBeurteilung
    Me.chkVolkÄnderungBeurteilung.AutoSize = True
    Me.chkVolkÄnderungBeurteilung.Location = New System.Drawing.Point(18, 210)
    Me.chkVolkÄnderungBeurteilung.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.chkVolkÄnderungBeurteilung.Name = "chkVolkÄnderungBeurteilung"
    Me.chkVolkÄnderungBeurteilung.Size = New System.Drawing.Size(170, 17)
    Me.chkVolkÄnderungBeurteilung.TabIndex = 8
    Me.chkVolkÄnderungBeurteilung.Text = "Volk >>  Änderung Beurteilung"
    Me.chkVolkÄnderungBeurteilung.UseVisualStyleBackColor = True
    'chkVolkSchwarm
    Me.chkVolkSchwarm.AutoSize = True
    Me.chkVolkSchwarm.Location = New System.Drawing.Point(18, 187)
    Me.chkVolkSchwarm.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.chkVolkSchwarm.Name = "chkVolkSchwarm"
    Me.chkVolkSchwarm.Size = New System.Drawing.Size(145, 17)
    Me.chkVolkSchwarm.TabIndex = 7
    Me.chkVolkSchwarm.Text = "Volk >> Schwarmabgang"
    Me.chkVolkSchwarm.UseVisualStyleBackColor = True
    'chkVolkKrankheit
    Me.chkVolkKrankheit.AutoSize = True
    Me.chkVolkKrankheit.Location = New System.Drawing.Point(18, 164)
    Me.chkVolkKrankheit.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.chkVolkKrankheit.Name = "chkVolkKrankheit"
    Me.chkVolkKrankheit.Size = New System.Drawing.Size(171, 17)
    Me.chkVolkKrankheit.TabIndex = 6
    Me.chkVolkKrankheit.Text = "Volk >> Krankheitsbehandlung"
    Me.chkVolkKrankheit.UseVisualStyleBackColor = True
    'chkVolkHonigernte
    Me.chkVolkHonigernte.AutoSize = True
    Me.chkVolkHonigernte.Location = New System.Drawing.Point(18, 141)
    Me.chkVolkHonigernte.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.chkVolkHonigernte.Name = "chkVolkHonigernte"
    Me.chkVolkHonigernte.Size = New System.Drawing.Size(117, 17)
    Me.chkVolkHonigernte.TabIndex = 5
    Me.chkVolkHonigernte.Text = "Volk >> Honigernte"
    Me.chkVolkHonigernte.UseVisualStyleBackColor = True
    'chkVolkFuttergabe
    Me.chkVolkFuttergabe.AutoSize = True
    Me.chkVolkFuttergabe.Location = New System.Drawing.Point(18, 118)
    Me.chkVolkFuttergabe.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.chkVolkFuttergabe.Name = "chkVolkFuttergabe"
    Me.chkVolkFuttergabe.Size = New System.Drawing.Size(116, 17)
    Me.chkVolkFuttergabe.TabIndex = 4
    Me.chkVolkFuttergabe.Text = "Volk >> Futtergabe"
    Me.chkVolkFuttergabe.UseVisualStyleBackColor = True
    'chkStandwechsel
    Me.chkStandwechsel.AutoSize = True
    Me.chkStandwechsel.Location = New System.Drawing.Point(18, 95)
    Me.chkStandwechsel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.chkStandwechsel.Name = "chkStandwechsel"
    Me.chkStandwechsel.Size = New System.Drawing.Size(132, 17)
    Me.chkStandwechsel.TabIndex = 3
    Me.chkStandwechsel.Text = "Volk >> Standwechsel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
    Me.chkStandwechsel.UseVisualStyleBackColor = True
    'chkVolkÄnderungBeute
    Me.chkVolkÄnderungBeute.AutoSize = True
    Me.chkVolkÄnderungBeute.Location = New System.Drawing.Point(18, 72)
    Me.chkVolkÄnderungBeute.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.chkVolkÄnderungBeute.Name = "chkVolkÄnderungBeute"
    Me.chkVolkÄnderungBeute.Size = New System.Drawing.Size(142, 17)
    Me.chkVolkÄnderungBeute.TabIndex = 2
    Me.chkVolkÄnderungBeute.Text = "Volk >> Änderung Beute"
    Me.chkVolkÄnderungBeute.UseVisualStyleBackColor = True
    'chkVolkÄnderungKönigin
    Me.chkVolkÄnderungKönigin.AutoSize = True
    Me.chkVolkÄnderungKönigin.Location = New System.Drawing.Point(18, 49)
    Me.chkVolkÄnderungKönigin.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.chkVolkÄnderungKönigin.Name = "chkVolkÄnderungKönigin"
    Me.chkVolkÄnderungKönigin.Size = New System.Drawing.Size(149, 17)
    Me.chkVolkÄnderungKönigin.TabIndex = 1
    Me.chkVolkÄnderungKönigin.Text = "Volk >> Änderung Königin"
    Me.chkVolkÄnderungKönigin.UseVisualStyleBackColor = True
    'chkNeuesVolk
    Me.chkNeuesVolk.AutoSize = True
    Me.chkNeuesVolk.Location = New System.Drawing.Point(18, 26)
    Me.chkNeuesVolk.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.chkNeuesVolk.Name = "chkNeuesVolk"
    Me.chkNeuesVolk.Size = New System.Drawing.Size(175, 17)
    Me.chkNeuesVolk.TabIndex = 0
    Me.chkNeuesVolk.Text = "Volk >> Stockkarte Neues Volk"
    Me.chkNeuesVolk.UseVisualStyleBackColor = True
    'TStrip1
    Me.TStrip1.AllowItemReorder = True
    Me.TStrip1.BackColor = System.Drawing.SystemColors.Control
    Me.TStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
    Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSHistorie, Me.TSInternet, Me.TSHelp, Me.ToolStripSeparator2, Me.TSExit, Me.ToolStripSeparator4})
    Me.TStrip1.Location = New System.Drawing.Point(0, 0)
    Me.TStrip1.Name = "TStrip1"
    Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
    Me.TStrip1.Size = New System.Drawing.Size(299, 52)
    Me.TStrip1.TabIndex = 2
    Me.TStrip1.Text = "TS"
    'TSHistorie
    Me.TSHistorie.Image = CType(resources.GetObject("TSHistorie.Image"), System.Drawing.Image)
    Me.TSHistorie.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.TSHistorie.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSHistorie.Name = "TSHistorie"
    Me.TSHistorie.Size = New System.Drawing.Size(51, 49)
    Me.TSHistorie.Text = "Historie"
    Me.TSHistorie.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.TSHistorie.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.TSHistorie.ToolTipText = "Hilfe"
    'TSInternet
    Me.TSInternet.Image = CType(resources.GetObject("TSInternet.Image"), System.Drawing.Image)
    Me.TSInternet.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.TSInternet.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSInternet.Name = "TSInternet"
    Me.TSInternet.Size = New System.Drawing.Size(52, 49)
    Me.TSInternet.Text = "Internet"
    Me.TSInternet.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.TSInternet.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.TSInternet.ToolTipText = "Hilfe"
    'TSHelp
    Me.TSHelp.Image = CType(resources.GetObject("TSHelp.Image"), System.Drawing.Image)
    Me.TSHelp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.TSHelp.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSHelp.Name = "TSHelp"
    Me.TSHelp.Size = New System.Drawing.Size(36, 49)
    Me.TSHelp.Text = "Help"
    Me.TSHelp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.TSHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.TSHelp.ToolTipText = "Hilfe"
    'ToolStripSeparator2
    Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
    Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
    'TSExit
    Me.TSExit.Image = CType(resources.GetObject("TSExit.Image"), System.Drawing.Image)
    Me.TSExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.TSExit.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.TSExit.Name = "TSExit"
    Me.TSExit.Size = New System.Drawing.Size(36, 49)
    Me.TSExit.Text = "Exit"
    Me.TSExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.TSExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.TSExit.ToolTipText = "Beenden"
    'ToolStripSeparator4
    Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
    Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
    'frmHistorienverwaltung
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7, 13)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(299, 392)
    Me.Controls.Add(Me.TStrip1)
    Me.Controls.Add(Me.GroupBox1)
    Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KeyPreview = True
    Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.MaximizeBox = False
    Me.MaximumSize = New System.Drawing.Size(315, 430)
    Me.MinimizeBox = False
    Me.MinimumSize = New System.Drawing.Size(315, 430)
    Me.Name = "frmHistorienverwaltung"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "frmHistorienverwaltung"
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TStrip1.ResumeLayout(False)
    Me.TStrip1.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkStandbesuch As System.Windows.Forms.CheckBox
    Friend WithEvents chkHonigabfüllung As System.Windows.Forms.CheckBox
    Friend WithEvents chkSchleuderung As System.Windows.Forms.CheckBox
    Friend WithEvents chkVolkÄnderungBeurteilung As System.Windows.Forms.CheckBox
    Friend WithEvents chkVolkSchwarm As System.Windows.Forms.CheckBox
    Friend WithEvents chkVolkKrankheit As System.Windows.Forms.CheckBox
    Friend WithEvents chkVolkHonigernte As System.Windows.Forms.CheckBox
    Friend WithEvents chkVolkFuttergabe As System.Windows.Forms.CheckBox
    Friend WithEvents chkStandwechsel As System.Windows.Forms.CheckBox
    Friend WithEvents chkVolkÄnderungBeute As System.Windows.Forms.CheckBox
    Friend WithEvents chkVolkÄnderungKönigin As System.Windows.Forms.CheckBox
    Friend WithEvents chkNeuesVolk As System.Windows.Forms.CheckBox
    Friend WithEvents BindingSourceEinstellungen As System.Windows.Forms.BindingSource
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSHistorie As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSInternet As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
End Class
