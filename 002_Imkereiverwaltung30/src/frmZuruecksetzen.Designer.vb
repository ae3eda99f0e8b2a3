<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZuruecksetzen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZuruecksetzen))
        Me.chkKönigin = New System.Windows.Forms.CheckBox
        Me.chkSerie = New System.Windows.Forms.CheckBox
        Me.chkBesamung = New System.Windows.Forms.CheckBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.txtKö = New System.Windows.Forms.TextBox
        Me.txtBesamung = New System.Windows.Forms.TextBox
        Me.txtSerie = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'chkKönigin
        '
        Me.chkKönigin.AutoSize = True
        Me.chkKönigin.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkKönigin.Location = New System.Drawing.Point(24, 39)
        Me.chkKönigin.Name = "chkKönigin"
        Me.chkKönigin.Size = New System.Drawing.Size(124, 17)
        Me.chkKönigin.TabIndex = 2
        Me.chkKönigin.Text = "Zucht - Königin"
        Me.chkKönigin.UseVisualStyleBackColor = True
        '
        'chkSerie
        '
        Me.chkSerie.AutoSize = True
        Me.chkSerie.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSerie.Location = New System.Drawing.Point(24, 69)
        Me.chkSerie.Name = "chkSerie"
        Me.chkSerie.Size = New System.Drawing.Size(110, 17)
        Me.chkSerie.TabIndex = 3
        Me.chkSerie.Text = "Zucht - Serie"
        Me.chkSerie.UseVisualStyleBackColor = True
        '
        'chkBesamung
        '
        Me.chkBesamung.AutoSize = True
        Me.chkBesamung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBesamung.Location = New System.Drawing.Point(24, 99)
        Me.chkBesamung.Name = "chkBesamung"
        Me.chkBesamung.Size = New System.Drawing.Size(143, 17)
        Me.chkBesamung.TabIndex = 4
        Me.chkBesamung.Text = "Zucht - Besamung"
        Me.chkBesamung.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExit.Location = New System.Drawing.Point(182, 205)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(139, 45)
        Me.btnExit.TabIndex = 241
        Me.btnExit.Text = "Beenden"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Image = CType(resources.GetObject("btnReset.Image"), System.Drawing.Image)
        Me.btnReset.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnReset.Location = New System.Drawing.Point(24, 205)
        Me.btnReset.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(139, 45)
        Me.btnReset.TabIndex = 245
        Me.btnReset.Text = "Reset"
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'txtKö
        '
        Me.txtKö.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKö.Location = New System.Drawing.Point(231, 34)
        Me.txtKö.Name = "txtKö"
        Me.txtKö.Size = New System.Drawing.Size(90, 22)
        Me.txtKö.TabIndex = 246
        Me.txtKö.Text = "0"
        Me.txtKö.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtKö.Visible = False
        '
        'txtBesamung
        '
        Me.txtBesamung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBesamung.Location = New System.Drawing.Point(232, 90)
        Me.txtBesamung.Name = "txtBesamung"
        Me.txtBesamung.Size = New System.Drawing.Size(90, 22)
        Me.txtBesamung.TabIndex = 247
        Me.txtBesamung.Text = "0"
        Me.txtBesamung.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBesamung.Visible = False
        '
        'txtSerie
        '
        Me.txtSerie.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.Location = New System.Drawing.Point(232, 62)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Size = New System.Drawing.Size(90, 22)
        Me.txtSerie.TabIndex = 248
        Me.txtSerie.Text = "0"
        Me.txtSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSerie.Visible = False
        '
        'frmZuruecksetzen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 262)
        Me.Controls.Add(Me.txtSerie)
        Me.Controls.Add(Me.txtBesamung)
        Me.Controls.Add(Me.txtKö)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.chkBesamung)
        Me.Controls.Add(Me.chkSerie)
        Me.Controls.Add(Me.chkKönigin)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(350, 300)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(350, 300)
        Me.Name = "frmZuruecksetzen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmZuruecksetzen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkKönigin As System.Windows.Forms.CheckBox
    Friend WithEvents chkSerie As System.Windows.Forms.CheckBox
    Friend WithEvents chkBesamung As System.Windows.Forms.CheckBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents txtKö As System.Windows.Forms.TextBox
    Friend WithEvents txtBesamung As System.Windows.Forms.TextBox
    Friend WithEvents txtSerie As System.Windows.Forms.TextBox
End Class
