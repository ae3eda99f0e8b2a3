<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZuchtStammbaumZwerg
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSPrint = New System.Windows.Forms.ToolStripButton()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.cboKönigin = New System.Windows.Forms.ComboBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TStrip1
        '
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSPrint, Me.TSHelp, Me.TSExit})
        Me.TStrip1.Name = "TStrip1"
        Me.TSPrint.Name = "TSPrint"
        Me.TSHelp.Name = "TSHelp"
        Me.TSExit.Name = "TSExit"
        '
        'cboKönigin
        '
        Me.cboKönigin.Location = New System.Drawing.Point(12, 32)
        Me.cboKönigin.Name = "cboKönigin"
        Me.cboKönigin.Size = New System.Drawing.Size(200, 21)
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        '
        'frmZuchtStammbaumZwerg
        '
        Me.ClientSize = New System.Drawing.Size(560, 520)
        Me.Controls.Add(Me.cboKönigin)
        Me.Controls.Add(Me.TStrip1)
        Me.KeyPreview = True
        Me.Name = "frmZuchtStammbaumZwerg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents cboKönigin As System.Windows.Forms.ComboBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
End Class
