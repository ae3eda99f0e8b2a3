<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmYoutubeHilfe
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYoutubeHilfe))
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.BindingSourceMyAdress = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceAnpaarung = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.txtBoxURL = New System.Windows.Forms.TextBox()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.btnZurück = New System.Windows.Forms.Button()
        Me.btnweiter = New System.Windows.Forms.Button()
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceAnpaarung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 85)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(889, 523)
        Me.WebBrowser1.TabIndex = 197
        Me.WebBrowser1.Url = New System.Uri("http://youtube/Fmxdzl9ezo4", System.UriKind.Absolute)
        '
        'txtBoxURL
        '
        Me.txtBoxURL.Location = New System.Drawing.Point(3, 12)
        Me.txtBoxURL.Name = "txtBoxURL"
        Me.txtBoxURL.Size = New System.Drawing.Size(939, 21)
        Me.txtBoxURL.TabIndex = 202
        '
        'btnGo
        '
        Me.btnGo.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGo.Image = CType(resources.GetObject("btnGo.Image"), System.Drawing.Image)
        Me.btnGo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGo.Location = New System.Drawing.Point(76, 39)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(39, 40)
        Me.btnGo.TabIndex = 205
        Me.btnGo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'btnZurück
        '
        Me.btnZurück.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZurück.Image = CType(resources.GetObject("btnZurück.Image"), System.Drawing.Image)
        Me.btnZurück.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZurück.Location = New System.Drawing.Point(5, 39)
        Me.btnZurück.Name = "btnZurück"
        Me.btnZurück.Size = New System.Drawing.Size(30, 40)
        Me.btnZurück.TabIndex = 204
        Me.btnZurück.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZurück.UseVisualStyleBackColor = True
        '
        'btnweiter
        '
        Me.btnweiter.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnweiter.Image = CType(resources.GetObject("btnweiter.Image"), System.Drawing.Image)
        Me.btnweiter.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnweiter.Location = New System.Drawing.Point(40, 39)
        Me.btnweiter.Name = "btnweiter"
        Me.btnweiter.Size = New System.Drawing.Size(30, 40)
        Me.btnweiter.TabIndex = 203
        Me.btnweiter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnweiter.UseVisualStyleBackColor = True
        '
        'frmYoutubeHilfe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 620)
        Me.Controls.Add(Me.btnGo)
        Me.Controls.Add(Me.btnZurück)
        Me.Controls.Add(Me.btnweiter)
        Me.Controls.Add(Me.txtBoxURL)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmYoutubeHilfe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Youtube-Hilfe"
        CType(Me.BindingSourceMyAdress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceAnpaarung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents BindingSourceMyAdress As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceAnpaarung As System.Windows.Forms.BindingSource
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents txtBoxURL As System.Windows.Forms.TextBox
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents btnZurück As System.Windows.Forms.Button
    Friend WithEvents btnweiter As System.Windows.Forms.Button
End Class
