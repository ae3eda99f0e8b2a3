<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBlühzeiten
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
        Me.BSPflanzen = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.DGVPflanzen = New System.Windows.Forms.DataGridView
        Me.lblPflanze = New System.Windows.Forms.Label
        Me.txtPflanze = New System.Windows.Forms.TextBox
        Me.lblLatName = New System.Windows.Forms.Label
        Me.txtLatName = New System.Windows.Forms.TextBox
        Me.lblBlühmonate = New System.Windows.Forms.Label
        Me.txtBlühmonate = New System.Windows.Forms.TextBox
        Me.lblPollen = New System.Windows.Forms.Label
        Me.numPollen = New System.Windows.Forms.NumericUpDown
        Me.lblNektar = New System.Windows.Forms.Label
        Me.numNektar = New System.Windows.Forms.NumericUpDown
        CType(Me.BSPflanzen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVPflanzen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPollen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNektar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.ToolStripSeparator1, Me.TSPrint, Me.ToolStripSeparator2, Me.TSHelp, Me.TSExit})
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
        'DGVPflanzen
        '
        Me.DGVPflanzen.AllowUserToAddRows = False
        Me.DGVPflanzen.AllowUserToDeleteRows = False
        Me.DGVPflanzen.ReadOnly = True
        Me.DGVPflanzen.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVPflanzen.Location = New System.Drawing.Point(5, 45)
        Me.DGVPflanzen.Size = New System.Drawing.Size(860, 300)
        Me.DGVPflanzen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVPflanzen.Name = "DGVPflanzen"
        '
        'lblPflanze
        '
        Me.lblPflanze.AutoSize = True
        Me.lblPflanze.Location = New System.Drawing.Point(10, 365)
        Me.lblPflanze.Text = "Pflanze"
        Me.lblPflanze.Name = "lblPflanze"
        '
        'txtPflanze
        '
        Me.txtPflanze.Location = New System.Drawing.Point(150, 362)
        Me.txtPflanze.Size = New System.Drawing.Size(200, 22)
        Me.txtPflanze.Name = "txtPflanze"
        '
        'lblLatName
        '
        Me.lblLatName.AutoSize = True
        Me.lblLatName.Location = New System.Drawing.Point(370, 365)
        Me.lblLatName.Text = "Lateinischer Name"
        Me.lblLatName.Name = "lblLatName"
        '
        'txtLatName
        '
        Me.txtLatName.Location = New System.Drawing.Point(520, 362)
        Me.txtLatName.Size = New System.Drawing.Size(200, 22)
        Me.txtLatName.Name = "txtLatName"
        '
        'lblBlühmonate
        '
        Me.lblBlühmonate.AutoSize = True
        Me.lblBlühmonate.Location = New System.Drawing.Point(10, 395)
        Me.lblBlühmonate.Text = "Blühmonate"
        Me.lblBlühmonate.Name = "lblBlühmonate"
        '
        'txtBlühmonate
        '
        Me.txtBlühmonate.Location = New System.Drawing.Point(150, 392)
        Me.txtBlühmonate.Size = New System.Drawing.Size(100, 22)
        Me.txtBlühmonate.Name = "txtBlühmonate"
        '
        'lblPollen
        '
        Me.lblPollen.AutoSize = True
        Me.lblPollen.Location = New System.Drawing.Point(370, 395)
        Me.lblPollen.Text = "Pollen"
        Me.lblPollen.Name = "lblPollen"
        '
        'numPollen
        '
        Me.numPollen.Location = New System.Drawing.Point(520, 392)
        Me.numPollen.Size = New System.Drawing.Size(50, 22)
        Me.numPollen.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numPollen.Name = "numPollen"
        '
        'lblNektar
        '
        Me.lblNektar.AutoSize = True
        Me.lblNektar.Location = New System.Drawing.Point(600, 395)
        Me.lblNektar.Text = "Nektar"
        Me.lblNektar.Name = "lblNektar"
        '
        'numNektar
        '
        Me.numNektar.Location = New System.Drawing.Point(680, 392)
        Me.numNektar.Size = New System.Drawing.Size(50, 22)
        Me.numNektar.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numNektar.Name = "numNektar"
        '
        'frmBlühzeiten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(870, 430)
        Me.Controls.Add(Me.numNektar)
        Me.Controls.Add(Me.lblNektar)
        Me.Controls.Add(Me.numPollen)
        Me.Controls.Add(Me.lblPollen)
        Me.Controls.Add(Me.txtBlühmonate)
        Me.Controls.Add(Me.lblBlühmonate)
        Me.Controls.Add(Me.txtLatName)
        Me.Controls.Add(Me.lblLatName)
        Me.Controls.Add(Me.txtPflanze)
        Me.Controls.Add(Me.lblPflanze)
        Me.Controls.Add(Me.DGVPflanzen)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frmBlühzeiten"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Blühkalender"
        CType(Me.BSPflanzen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVPflanzen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPollen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNektar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BSPflanzen As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents DGVPflanzen As System.Windows.Forms.DataGridView
    Friend WithEvents lblPflanze As System.Windows.Forms.Label
    Friend WithEvents txtPflanze As System.Windows.Forms.TextBox
    Friend WithEvents lblLatName As System.Windows.Forms.Label
    Friend WithEvents txtLatName As System.Windows.Forms.TextBox
    Friend WithEvents lblBlühmonate As System.Windows.Forms.Label
    Friend WithEvents txtBlühmonate As System.Windows.Forms.TextBox
    Friend WithEvents lblPollen As System.Windows.Forms.Label
    Friend WithEvents numPollen As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblNektar As System.Windows.Forms.Label
    Friend WithEvents numNektar As System.Windows.Forms.NumericUpDown
End Class
