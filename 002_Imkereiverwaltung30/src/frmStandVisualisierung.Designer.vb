<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStandVisualisierung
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.PanelStand = New System.Windows.Forms.Panel
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSSave, Me.ToolStripSeparator1, Me.TSHelp, Me.TSExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "TS"
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'TSSave
        '
        Me.TSSave.Text = "Save"
        Me.TSSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSSave.Name = "TSSave"
        '
        'ToolStripSeparator1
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
        'PanelStand
        '
        Me.PanelStand.Location = New System.Drawing.Point(5, 45)
        Me.PanelStand.AutoScroll = True
        Me.PanelStand.Size = New System.Drawing.Size(880, 520)
        Me.PanelStand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelStand.BackColor = System.Drawing.Color.Honeydew
        Me.PanelStand.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelStand.Name = "PanelStand"
        '
        'frmStandVisualisierung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(890, 570)
        Me.Controls.Add(Me.PanelStand)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "frmStandVisualisierung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Völker grafisch anzeigen"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents PanelStand As System.Windows.Forms.Panel
End Class
