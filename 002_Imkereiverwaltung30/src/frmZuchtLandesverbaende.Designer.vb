<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZuchtLandesverbaende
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
        Me.components = New System.ComponentModel.Container()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSSave = New System.Windows.Forms.ToolStripButton()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.TSUebernehmen = New System.Windows.Forms.ToolStripButton()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.DGVVerbaende = New System.Windows.Forms.DataGridView()
        Me.BSVerbaende = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblLandesverband = New System.Windows.Forms.Label()
        Me.txtLandesverband = New System.Windows.Forms.TextBox()
        Me.lblLandesverbandNr = New System.Windows.Forms.Label()
        Me.txtLandesverbandNr = New System.Windows.Forms.TextBox()
        Me.chkBuckfast = New System.Windows.Forms.CheckBox()
        CType(Me.DGVVerbaende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSVerbaende, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TStrip1
        '
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.TSUebernehmen, Me.TSHelp, Me.TSExit})
        Me.TStrip1.Name = "TStrip1"
        Me.TSNeu.Name = "TSNeu"
        Me.TSSave.Name = "TSSave"
        Me.TSCancel.Name = "TSCancel"
        Me.TSUebernehmen.Name = "TSUebernehmen"
        Me.TSHelp.Name = "TSHelp"
        Me.TSExit.Name = "TSExit"
        '
        'DGVVerbaende
        '
        Me.DGVVerbaende.AllowUserToAddRows = False
        Me.DGVVerbaende.AllowUserToDeleteRows = False
        Me.DGVVerbaende.ReadOnly = True
        Me.DGVVerbaende.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVVerbaende.Location = New System.Drawing.Point(12, 40)
        Me.DGVVerbaende.Name = "DGVVerbaende"
        Me.DGVVerbaende.Size = New System.Drawing.Size(460, 260)
        '
        'Eingabefelder
        '
        Me.lblLandesverband.Location = New System.Drawing.Point(12, 312)
        Me.lblLandesverband.Name = "lblLandesverband"
        Me.lblLandesverband.Size = New System.Drawing.Size(120, 20)
        Me.txtLandesverband.Location = New System.Drawing.Point(140, 310)
        Me.txtLandesverband.Name = "txtLandesverband"
        Me.txtLandesverband.Size = New System.Drawing.Size(332, 20)
        Me.lblLandesverbandNr.Location = New System.Drawing.Point(12, 340)
        Me.lblLandesverbandNr.Name = "lblLandesverbandNr"
        Me.lblLandesverbandNr.Size = New System.Drawing.Size(120, 20)
        Me.txtLandesverbandNr.Location = New System.Drawing.Point(140, 338)
        Me.txtLandesverbandNr.Name = "txtLandesverbandNr"
        Me.txtLandesverbandNr.Size = New System.Drawing.Size(60, 20)
        Me.chkBuckfast.Location = New System.Drawing.Point(220, 338)
        Me.chkBuckfast.Name = "chkBuckfast"
        Me.chkBuckfast.Size = New System.Drawing.Size(150, 20)
        '
        'frmZuchtLandesverbaende
        '
        Me.ClientSize = New System.Drawing.Size(484, 372)
        Me.Controls.Add(Me.chkBuckfast)
        Me.Controls.Add(Me.txtLandesverbandNr)
        Me.Controls.Add(Me.lblLandesverbandNr)
        Me.Controls.Add(Me.txtLandesverband)
        Me.Controls.Add(Me.lblLandesverband)
        Me.Controls.Add(Me.DGVVerbaende)
        Me.Controls.Add(Me.TStrip1)
        Me.KeyPreview = True
        Me.Name = "frmZuchtLandesverbaende"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DGVVerbaende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSVerbaende, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSUebernehmen As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents DGVVerbaende As System.Windows.Forms.DataGridView
    Friend WithEvents BSVerbaende As System.Windows.Forms.BindingSource
    Friend WithEvents lblLandesverband As System.Windows.Forms.Label
    Friend WithEvents txtLandesverband As System.Windows.Forms.TextBox
    Friend WithEvents lblLandesverbandNr As System.Windows.Forms.Label
    Friend WithEvents txtLandesverbandNr As System.Windows.Forms.TextBox
    Friend WithEvents chkBuckfast As System.Windows.Forms.CheckBox
End Class
