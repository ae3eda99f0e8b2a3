<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSchleuderung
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
        Me.TSNeu = New System.Windows.Forms.ToolStripButton
        Me.TSSave = New System.Windows.Forms.ToolStripButton
        Me.TSCancel = New System.Windows.Forms.ToolStripButton
        Me.TSPrint = New System.Windows.Forms.ToolStripButton
        Me.TSHelp = New System.Windows.Forms.ToolStripButton
        Me.TSExit = New System.Windows.Forms.ToolStripButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.DGVSchleuderung = New System.Windows.Forms.DataGridView
        Me.BSSchleuderung = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSSorte = New System.Windows.Forms.BindingSource(Me.components)
        Me.BoxSchleuderung = New System.Windows.Forms.GroupBox
        Me.lblDatum = New System.Windows.Forms.Label
        Me.txtDatum = New System.Windows.Forms.TextBox
        Me.lblStand = New System.Windows.Forms.Label
        Me.txtStand = New System.Windows.Forms.ComboBox
        Me.lblSorte = New System.Windows.Forms.Label
        Me.txtSorte = New System.Windows.Forms.ComboBox
        Me.txtArtikelnummer = New System.Windows.Forms.TextBox
        Me.lblCharge = New System.Windows.Forms.Label
        Me.txtCharge = New System.Windows.Forms.TextBox
        Me.lblKg = New System.Windows.Forms.Label
        Me.txtKg = New System.Windows.Forms.TextBox
        Me.lblProzent = New System.Windows.Forms.Label
        Me.txtProzent = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblStunden = New System.Windows.Forms.Label
        Me.txtStunden = New System.Windows.Forms.TextBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        CType(Me.DGVSchleuderung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSSchleuderung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSSorte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxSchleuderung.SuspendLayout()
        Me.SuspendLayout()
        '
        'TStrip1
        '
        Me.TStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSNeu, Me.TSSave, Me.TSCancel, Me.TSPrint, Me.TSHelp, Me.TSExit})
        Me.TStrip1.Name = "TStrip1"
        Me.TStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TSNeu.Name = "TSNeu"
        Me.TSSave.Name = "TSSave"
        Me.TSCancel.Name = "TSCancel"
        Me.TSPrint.Name = "TSPrint"
        Me.TSHelp.Name = "TSHelp"
        Me.TSExit.Name = "TSExit"
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(2, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(880, 22)
        '
        'DGVSchleuderung
        '
        Me.DGVSchleuderung.AllowUserToAddRows = False
        Me.DGVSchleuderung.AllowUserToDeleteRows = False
        Me.DGVSchleuderung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DGVSchleuderung.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVSchleuderung.Location = New System.Drawing.Point(2, 54)
        Me.DGVSchleuderung.Name = "DGVSchleuderung"
        Me.DGVSchleuderung.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVSchleuderung.Size = New System.Drawing.Size(880, 330)
        '
        'BoxSchleuderung
        '
        Me.BoxSchleuderung.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BoxSchleuderung.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblDatum, Me.txtDatum, Me.lblStand, Me.txtStand, Me.lblSorte, Me.txtSorte, Me.txtArtikelnummer, _
            Me.lblCharge, Me.txtCharge, Me.lblKg, Me.txtKg, Me.lblProzent, Me.txtProzent, Me.lblName, Me.txtName, Me.lblStunden, Me.txtStunden})
        Me.BoxSchleuderung.Location = New System.Drawing.Point(2, 390)
        Me.BoxSchleuderung.Name = "BoxSchleuderung"
        Me.BoxSchleuderung.Size = New System.Drawing.Size(880, 110)
        Me.lblDatum.Location = New System.Drawing.Point(10, 20) : Me.lblDatum.Size = New System.Drawing.Size(90, 18) : Me.lblDatum.Name = "lblDatum"
        Me.txtDatum.Location = New System.Drawing.Point(100, 18) : Me.txtDatum.Size = New System.Drawing.Size(90, 20) : Me.txtDatum.MaxLength = 10 : Me.txtDatum.Name = "txtDatum"
        Me.lblStand.Location = New System.Drawing.Point(210, 20) : Me.lblStand.Size = New System.Drawing.Size(90, 18) : Me.lblStand.Name = "lblStand"
        Me.txtStand.Location = New System.Drawing.Point(300, 18) : Me.txtStand.Size = New System.Drawing.Size(220, 21) : Me.txtStand.MaxLength = 50 : Me.txtStand.Name = "txtStand"
        Me.lblSorte.Location = New System.Drawing.Point(540, 20) : Me.lblSorte.Size = New System.Drawing.Size(90, 18) : Me.lblSorte.Name = "lblSorte"
        Me.txtSorte.Location = New System.Drawing.Point(630, 18) : Me.txtSorte.Size = New System.Drawing.Size(240, 21) : Me.txtSorte.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList : Me.txtSorte.Name = "txtSorte"
        Me.txtArtikelnummer.Location = New System.Drawing.Point(630, 45) : Me.txtArtikelnummer.Size = New System.Drawing.Size(240, 20) : Me.txtArtikelnummer.Enabled = False : Me.txtArtikelnummer.Name = "txtArtikelnummer"
        Me.lblCharge.Location = New System.Drawing.Point(10, 50) : Me.lblCharge.Size = New System.Drawing.Size(90, 18) : Me.lblCharge.Name = "lblCharge"
        Me.txtCharge.Location = New System.Drawing.Point(100, 48) : Me.txtCharge.Size = New System.Drawing.Size(90, 20) : Me.txtCharge.MaxLength = 35 : Me.txtCharge.Name = "txtCharge"
        Me.lblKg.Location = New System.Drawing.Point(210, 50) : Me.lblKg.Size = New System.Drawing.Size(90, 18) : Me.lblKg.Name = "lblKg"
        Me.txtKg.Location = New System.Drawing.Point(300, 48) : Me.txtKg.Size = New System.Drawing.Size(70, 20) : Me.txtKg.Name = "txtKg"
        Me.lblProzent.Location = New System.Drawing.Point(380, 50) : Me.lblProzent.Size = New System.Drawing.Size(90, 18) : Me.lblProzent.Name = "lblProzent"
        Me.txtProzent.Location = New System.Drawing.Point(470, 48) : Me.txtProzent.Size = New System.Drawing.Size(50, 20) : Me.txtProzent.Name = "txtProzent"
        Me.lblName.Location = New System.Drawing.Point(10, 80) : Me.lblName.Size = New System.Drawing.Size(90, 18) : Me.lblName.Name = "lblName"
        Me.txtName.Location = New System.Drawing.Point(100, 78) : Me.txtName.Size = New System.Drawing.Size(270, 20) : Me.txtName.MaxLength = 35 : Me.txtName.Name = "txtName"
        Me.lblStunden.Location = New System.Drawing.Point(380, 80) : Me.lblStunden.Size = New System.Drawing.Size(90, 18) : Me.lblStunden.Name = "lblStunden"
        Me.txtStunden.Location = New System.Drawing.Point(470, 78) : Me.txtStunden.Size = New System.Drawing.Size(50, 20) : Me.txtStunden.Name = "txtStunden"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'frmSchleuderung
        '
        Me.ClientSize = New System.Drawing.Size(884, 530)
        Me.Controls.Add(Me.DGVSchleuderung)
        Me.Controls.Add(Me.BoxSchleuderung)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.KeyPreview = True
        Me.Name = "frmSchleuderung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DGVSchleuderung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSSchleuderung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSSorte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxSchleuderung.ResumeLayout(False)
        Me.BoxSchleuderung.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents TStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents DGVSchleuderung As System.Windows.Forms.DataGridView
    Friend WithEvents BSSchleuderung As System.Windows.Forms.BindingSource
    Friend WithEvents BSSorte As System.Windows.Forms.BindingSource
    Friend WithEvents BoxSchleuderung As System.Windows.Forms.GroupBox
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents txtDatum As System.Windows.Forms.TextBox
    Friend WithEvents lblStand As System.Windows.Forms.Label
    Friend WithEvents txtStand As System.Windows.Forms.ComboBox
    Friend WithEvents lblSorte As System.Windows.Forms.Label
    Friend WithEvents txtSorte As System.Windows.Forms.ComboBox
    Friend WithEvents txtArtikelnummer As System.Windows.Forms.TextBox
    Friend WithEvents lblCharge As System.Windows.Forms.Label
    Friend WithEvents txtCharge As System.Windows.Forms.TextBox
    Friend WithEvents lblKg As System.Windows.Forms.Label
    Friend WithEvents txtKg As System.Windows.Forms.TextBox
    Friend WithEvents lblProzent As System.Windows.Forms.Label
    Friend WithEvents txtProzent As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblStunden As System.Windows.Forms.Label
    Friend WithEvents txtStunden As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
End Class
