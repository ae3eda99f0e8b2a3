<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTerminArbeitsplan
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.BSArbeitsplan = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSTermine = New System.Windows.Forms.ToolStripButton
        Me.TSPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.DGVArbeitsplan = New System.Windows.Forms.DataGridView
        Me.lblTätigkeit = New System.Windows.Forms.Label
        Me.txtTätigkeit = New System.Windows.Forms.TextBox
        Me.lblStartdatum = New System.Windows.Forms.Label
        Me.txtStartdatum = New System.Windows.Forms.TextBox
        Me.lblEnddatum = New System.Windows.Forms.Label
        Me.txtEnddatum = New System.Windows.Forms.TextBox
        Me.lblWiederholung = New System.Windows.Forms.Label
        Me.txtWiederholung = New System.Windows.Forms.TextBox
        CType(Me.BSArbeitsplan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVArbeitsplan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator1, Me.TSTermine, Me.TSPrint, Me.ToolStripSeparator2, Me.TSHelp, Me.TSExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "TS"
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'TSNeu
        '
        Me.TSNeu.Text = "Neu"
        Me.TSNeu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSNeu.Name = "TSNeu"
        '
        'TSSave
        '
        Me.TSSave.Text = "Save"
        Me.TSSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSSave.Name = "TSSave"
        '
        'TSCancel
        '
        Me.TSCancel.Text = "Cancel"
        Me.TSCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSCancel.Name = "TSCancel"
        '
        'ToolStripSeparator1
        '
        '
        'TSTermine
        '
        Me.TSTermine.Text = "Termine"
        Me.TSTermine.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSTermine.Name = "TSTermine"
        '
        'TSPrint
        '
        Me.TSPrint.Text = "Print"
        Me.TSPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSPrint.Name = "TSPrint"
        '
        'ToolStripSeparator2
        '
        '
        'TSHelp
        '
        Me.TSHelp.Text = "Help"
        Me.TSHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSHelp.Name = "TSHelp"
        '
        'TSExit
        '
        Me.TSExit.Text = "Exit"
        Me.TSExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSExit.Name = "TSExit"
        '
        'DGVArbeitsplan
        '
        Me.DGVArbeitsplan.AllowUserToAddRows = False
        Me.DGVArbeitsplan.AllowUserToDeleteRows = False
        Me.DGVArbeitsplan.ReadOnly = True
        Me.DGVArbeitsplan.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVArbeitsplan.Location = New System.Drawing.Point(5, 45)
        Me.DGVArbeitsplan.Size = New System.Drawing.Size(620, 260)
        Me.DGVArbeitsplan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVArbeitsplan.Name = "DGVArbeitsplan"
        '
        'lblTätigkeit
        '
        Me.lblTätigkeit.AutoSize = True
        Me.lblTätigkeit.Location = New System.Drawing.Point(10, 325)
        Me.lblTätigkeit.Text = "Tätigkeit"
        Me.lblTätigkeit.Name = "lblTätigkeit"
        '
        'txtTätigkeit
        '
        Me.txtTätigkeit.Location = New System.Drawing.Point(130, 322)
        Me.txtTätigkeit.Size = New System.Drawing.Size(490, 22)
        Me.txtTätigkeit.Name = "txtTätigkeit"
        '
        'lblStartdatum
        '
        Me.lblStartdatum.AutoSize = True
        Me.lblStartdatum.Location = New System.Drawing.Point(10, 355)
        Me.lblStartdatum.Text = "von"
        Me.lblStartdatum.Name = "lblStartdatum"
        '
        'txtStartdatum
        '
        Me.txtStartdatum.Location = New System.Drawing.Point(130, 352)
        Me.txtStartdatum.Size = New System.Drawing.Size(100, 22)
        Me.txtStartdatum.Name = "txtStartdatum"
        '
        'lblEnddatum
        '
        Me.lblEnddatum.AutoSize = True
        Me.lblEnddatum.Location = New System.Drawing.Point(250, 355)
        Me.lblEnddatum.Text = "bis"
        Me.lblEnddatum.Name = "lblEnddatum"
        '
        'txtEnddatum
        '
        Me.txtEnddatum.Location = New System.Drawing.Point(330, 352)
        Me.txtEnddatum.Size = New System.Drawing.Size(100, 22)
        Me.txtEnddatum.Name = "txtEnddatum"
        '
        'lblWiederholung
        '
        Me.lblWiederholung.AutoSize = True
        Me.lblWiederholung.Location = New System.Drawing.Point(10, 385)
        Me.lblWiederholung.Text = "Wiederholung"
        Me.lblWiederholung.Name = "lblWiederholung"
        '
        'txtWiederholung
        '
        Me.txtWiederholung.Location = New System.Drawing.Point(130, 382)
        Me.txtWiederholung.Size = New System.Drawing.Size(60, 22)
        Me.txtWiederholung.Name = "txtWiederholung"
        '
        'frmTerminArbeitsplan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 420)
        Me.Controls.Add(Me.txtWiederholung)
        Me.Controls.Add(Me.lblWiederholung)
        Me.Controls.Add(Me.txtEnddatum)
        Me.Controls.Add(Me.lblEnddatum)
        Me.Controls.Add(Me.txtStartdatum)
        Me.Controls.Add(Me.lblStartdatum)
        Me.Controls.Add(Me.txtTätigkeit)
        Me.Controls.Add(Me.lblTätigkeit)
        Me.Controls.Add(Me.DGVArbeitsplan)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frmTerminArbeitsplan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Arbeitsplan"
        CType(Me.BSArbeitsplan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVArbeitsplan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BSArbeitsplan As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSTermine As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents DGVArbeitsplan As System.Windows.Forms.DataGridView
    Friend WithEvents lblTätigkeit As System.Windows.Forms.Label
    Friend WithEvents txtTätigkeit As System.Windows.Forms.TextBox
    Friend WithEvents lblStartdatum As System.Windows.Forms.Label
    Friend WithEvents txtStartdatum As System.Windows.Forms.TextBox
    Friend WithEvents lblEnddatum As System.Windows.Forms.Label
    Friend WithEvents txtEnddatum As System.Windows.Forms.TextBox
    Friend WithEvents lblWiederholung As System.Windows.Forms.Label
    Friend WithEvents txtWiederholung As System.Windows.Forms.TextBox
End Class
