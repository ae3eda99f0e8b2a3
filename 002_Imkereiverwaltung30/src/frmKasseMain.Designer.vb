<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKasseMain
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
        Me.components = New System.ComponentModel.Container()
        Me.TStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSNeu = New System.Windows.Forms.ToolStripButton()
        Me.TSChange = New System.Windows.Forms.ToolStripButton()
        Me.TSCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSKonten = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSHelp = New System.Windows.Forms.ToolStripButton()
        Me.TSExit = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DGVKasse = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblJahr = New System.Windows.Forms.Label()
        Me.JahrTextBox = New System.Windows.Forms.TextBox()
        Me.lblEinnahmen = New System.Windows.Forms.Label()
        Me.txtEinnahmen = New System.Windows.Forms.TextBox()
        Me.lblAusgaben = New System.Windows.Forms.Label()
        Me.txtAusgaben = New System.Windows.Forms.TextBox()
        Me.lblMwst = New System.Windows.Forms.Label()
        Me.txtMwst = New System.Windows.Forms.TextBox()
        Me.lblSaldo = New System.Windows.Forms.Label()
        Me.txtSaldo = New System.Windows.Forms.TextBox()
        Me.BSKasse = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceEinstellungen = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DGVKasse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSKasse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TStrip1
        '
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSChange, Me.TSCancel, Me.ToolStripSeparator1, Me.TSKonten, Me.ToolStripSeparator2, Me.TSHelp, Me.TSExit})
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.Size = New System.Drawing.Size(900, 25)
        Me.TSNeu.Name = "TSNeu"
        Me.TSNeu.Text = "Neu"
        Me.TSChange.Name = "TSChange"
        Me.TSChange.Text = "Ändern"
        Me.TSCancel.Name = "TSCancel"
        Me.TSCancel.Text = "Löschen"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.TSKonten.Name = "TSKonten"
        Me.TSKonten.Text = "Kontenplan"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.TSHelp.Name = "TSHelp"
        Me.TSHelp.Text = "Hilfe"
        Me.TSExit.Name = "TSExit"
        Me.TSExit.Text = "Beenden"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(900, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Alle"
        '
        'DGVKasse
        '
        Me.DGVKasse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVKasse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVKasse.Name = "DGVKasse"
        Me.DGVKasse.ReadOnly = True
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblJahr, Me.JahrTextBox, Me.lblEinnahmen, Me.txtEinnahmen, Me.lblAusgaben, Me.txtAusgaben, Me.lblMwst, Me.txtMwst, Me.lblSaldo, Me.txtSaldo})
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 50)
        Me.lblJahr.AutoSize = True
        Me.lblJahr.Location = New System.Drawing.Point(10, 5)
        Me.lblJahr.Name = "lblJahr"
        Me.JahrTextBox.Location = New System.Drawing.Point(10, 22)
        Me.JahrTextBox.Name = "JahrTextBox"
        Me.JahrTextBox.ReadOnly = True
        Me.JahrTextBox.Size = New System.Drawing.Size(60, 20)
        Me.lblEinnahmen.AutoSize = True
        Me.lblEinnahmen.Location = New System.Drawing.Point(120, 5)
        Me.lblEinnahmen.Name = "lblEinnahmen"
        Me.txtEinnahmen.Location = New System.Drawing.Point(120, 22)
        Me.txtEinnahmen.Name = "txtEinnahmen"
        Me.txtEinnahmen.ReadOnly = True
        Me.txtEinnahmen.Size = New System.Drawing.Size(150, 20)
        Me.txtEinnahmen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblAusgaben.AutoSize = True
        Me.lblAusgaben.Location = New System.Drawing.Point(300, 5)
        Me.lblAusgaben.Name = "lblAusgaben"
        Me.txtAusgaben.Location = New System.Drawing.Point(300, 22)
        Me.txtAusgaben.Name = "txtAusgaben"
        Me.txtAusgaben.ReadOnly = True
        Me.txtAusgaben.Size = New System.Drawing.Size(150, 20)
        Me.txtAusgaben.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblMwst.AutoSize = True
        Me.lblMwst.Location = New System.Drawing.Point(480, 5)
        Me.lblMwst.Name = "lblMwst"
        Me.txtMwst.Location = New System.Drawing.Point(480, 22)
        Me.txtMwst.Name = "txtMwst"
        Me.txtMwst.ReadOnly = True
        Me.txtMwst.Size = New System.Drawing.Size(150, 20)
        Me.txtMwst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblSaldo.AutoSize = True
        Me.lblSaldo.Location = New System.Drawing.Point(660, 5)
        Me.lblSaldo.Name = "lblSaldo"
        Me.txtSaldo.Location = New System.Drawing.Point(660, 22)
        Me.txtSaldo.Name = "txtSaldo"
        Me.txtSaldo.ReadOnly = True
        Me.txtSaldo.Size = New System.Drawing.Size(150, 20)
        Me.txtSaldo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmKasseMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.DGVKasse)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TStrip1)
        Me.KeyPreview = True
        Me.Name = "frmKasseMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kasse"
        CType(Me.DGVKasse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSKasse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEinstellungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TStrip1.ResumeLayout(False)
        Me.TStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSChange As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSKonten As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents DGVKasse As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblJahr As System.Windows.Forms.Label
    Friend WithEvents JahrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblEinnahmen As System.Windows.Forms.Label
    Friend WithEvents txtEinnahmen As System.Windows.Forms.TextBox
    Friend WithEvents lblAusgaben As System.Windows.Forms.Label
    Friend WithEvents txtAusgaben As System.Windows.Forms.TextBox
    Friend WithEvents lblMwst As System.Windows.Forms.Label
    Friend WithEvents txtMwst As System.Windows.Forms.TextBox
    Friend WithEvents lblSaldo As System.Windows.Forms.Label
    Friend WithEvents txtSaldo As System.Windows.Forms.TextBox
    Friend WithEvents BSKasse As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceEinstellungen As System.Windows.Forms.BindingSource
End Class
