<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmApp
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
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSHandyImport = New System.Windows.Forms.ToolStripButton
        Me.TSHandyExport = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.lblImport = New System.Windows.Forms.Label
        Me.txtImportPath = New System.Windows.Forms.TextBox
        Me.lblExport = New System.Windows.Forms.Label
        Me.txtExportPath = New System.Windows.Forms.TextBox
        Me.DGVApp = New System.Windows.Forms.DataGridView
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DGVApp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSHandyImport, Me.TSHandyExport, Me.TSSave, Me.TSHelp, Me.TSExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(760, 25)
        Me.ToolStrip1.TabIndex = 0
        '
        'TSHandyImport
        '
        Me.TSHandyImport.Name = "TSHandyImport"
        Me.TSHandyImport.Text = "Import"
        '
        'TSHandyExport
        '
        Me.TSHandyExport.Name = "TSHandyExport"
        Me.TSHandyExport.Text = "Export"
        '
        'TSSave
        '
        Me.TSSave.Name = "TSSave"
        Me.TSSave.Text = "Speichern"
        '
        'TSHelp
        '
        Me.TSHelp.Name = "TSHelp"
        Me.TSHelp.Text = "Hilfe"
        '
        'TSExit
        '
        Me.TSExit.Name = "TSExit"
        Me.TSExit.Text = "Beenden"
        '
        'lblImport
        '
        Me.lblImport.Location = New System.Drawing.Point(12, 38)
        Me.lblImport.Name = "lblImport"
        Me.lblImport.Size = New System.Drawing.Size(120, 20)
        Me.lblImport.TabIndex = 1
        Me.lblImport.Text = "Import"
        '
        'txtImportPath
        '
        Me.txtImportPath.Location = New System.Drawing.Point(140, 35)
        Me.txtImportPath.Name = "txtImportPath"
        Me.txtImportPath.Size = New System.Drawing.Size(600, 21)
        Me.txtImportPath.TabIndex = 2
        '
        'lblExport
        '
        Me.lblExport.Location = New System.Drawing.Point(12, 66)
        Me.lblExport.Name = "lblExport"
        Me.lblExport.Size = New System.Drawing.Size(120, 20)
        Me.lblExport.TabIndex = 3
        Me.lblExport.Text = "Export"
        '
        'txtExportPath
        '
        Me.txtExportPath.Location = New System.Drawing.Point(140, 63)
        Me.txtExportPath.Name = "txtExportPath"
        Me.txtExportPath.Size = New System.Drawing.Size(600, 21)
        Me.txtExportPath.TabIndex = 4
        '
        'DGVApp
        '
        Me.DGVApp.AllowUserToAddRows = False
        Me.DGVApp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVApp.Location = New System.Drawing.Point(12, 95)
        Me.DGVApp.Name = "DGVApp"
        Me.DGVApp.Size = New System.Drawing.Size(736, 350)
        Me.DGVApp.TabIndex = 5
        '
        'frmApp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 460)
        Me.Controls.Add(Me.DGVApp)
        Me.Controls.Add(Me.txtExportPath)
        Me.Controls.Add(Me.lblExport)
        Me.Controls.Add(Me.txtImportPath)
        Me.Controls.Add(Me.lblImport)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frmApp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imker-App"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DGVApp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSHandyImport As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHandyExport As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblImport As System.Windows.Forms.Label
    Friend WithEvents txtImportPath As System.Windows.Forms.TextBox
    Friend WithEvents lblExport As System.Windows.Forms.Label
    Friend WithEvents txtExportPath As System.Windows.Forms.TextBox
    Friend WithEvents DGVApp As System.Windows.Forms.DataGridView
End Class
