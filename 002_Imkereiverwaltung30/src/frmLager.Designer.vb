<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLager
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.DGVLager = New System.Windows.Forms.DataGridView
        Me.BindingSourceLager = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        CType(Me.DGVLager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceLager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TStrip1
        '
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSSave, Me.TSHelp, Me.TSExit})
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TSSave.Name = "TSSave"
        Me.TSHelp.Name = "TSHelp"
        Me.TSExit.Name = "TSExit"
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(2, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(900, 22)
        '
        'DGVLager
        '
        Me.DGVLager.AllowUserToAddRows = False
        Me.DGVLager.AllowUserToDeleteRows = False
        Me.DGVLager.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DGVLager.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVLager.Location = New System.Drawing.Point(2, 54)
        Me.DGVLager.Name = "DGVLager"
        Me.DGVLager.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVLager.Size = New System.Drawing.Size(900, 460)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'frmLager
        '
        Me.ClientSize = New System.Drawing.Size(904, 540)
        Me.Controls.Add(Me.DGVLager)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.KeyPreview = True
        Me.Name = "frmLager"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DGVLager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceLager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents DGVLager As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSourceLager As System.Windows.Forms.BindingSource
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class
