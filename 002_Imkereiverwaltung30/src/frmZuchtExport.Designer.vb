<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZuchtExport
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
        Me.TSExcel = New System.Windows.Forms.ToolStripButton()
        Me.TSText = New System.Windows.Forms.ToolStripButton()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.lblJahr = New System.Windows.Forms.Label()
        Me.lblDateipfad = New System.Windows.Forms.Label()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TStrip1
        '
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSExcel, Me.TSText, Me.TSHelp, Me.TSExit})
        Me.TStrip1.Name = "TStrip1"
        Me.TSExcel.Name = "TSExcel"
        Me.TSExcel.Text = "Excel"
        Me.TSText.Name = "TSText"
        Me.TSText.Text = "Text"
        Me.TSHelp.Name = "TSHelp"
        Me.TSExit.Name = "TSExit"
        '
        'lblJahr
        '
        Me.lblJahr.AutoSize = True
        Me.lblJahr.Location = New System.Drawing.Point(12, 40)
        Me.lblJahr.Name = "lblJahr"
        '
        'lblDateipfad
        '
        Me.lblDateipfad.AutoSize = True
        Me.lblDateipfad.Location = New System.Drawing.Point(12, 70)
        Me.lblDateipfad.Name = "lblDateipfad"
        '
        'frmZuchtExport
        '
        Me.ClientSize = New System.Drawing.Size(520, 110)
        Me.Controls.Add(Me.lblDateipfad)
        Me.Controls.Add(Me.lblJahr)
        Me.Controls.Add(Me.TStrip1)
        Me.KeyPreview = True
        Me.Name = "frmZuchtExport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSText As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblJahr As System.Windows.Forms.Label
    Friend WithEvents lblDateipfad As System.Windows.Forms.Label
End Class
