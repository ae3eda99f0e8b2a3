<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStandKoordinaten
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStandKoordinaten))
        Me.lblLänge = New System.Windows.Forms.Label
        Me.lblBreite = New System.Windows.Forms.Label
        Me.lblHöhe = New System.Windows.Forms.Label
        Me.txtLaenge = New System.Windows.Forms.TextBox
        Me.txtBreite = New System.Windows.Forms.TextBox
        Me.txtHoehe = New System.Windows.Forms.TextBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.BSKoordinate = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtFlur = New System.Windows.Forms.TextBox
        Me.lblFlur = New System.Windows.Forms.Label
        CType(Me.BSKoordinate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblLänge
        '
        Me.lblLänge.AutoSize = True
        Me.lblLänge.Location = New System.Drawing.Point(12, 13)
        Me.lblLänge.Name = "lblLänge"
        Me.lblLänge.Size = New System.Drawing.Size(14, 14)
        Me.lblLänge.TabIndex = 0
        Me.lblLänge.Text = "L"
        '
        'lblBreite
        '
        Me.lblBreite.AutoSize = True
        Me.lblBreite.Location = New System.Drawing.Point(12, 39)
        Me.lblBreite.Name = "lblBreite"
        Me.lblBreite.Size = New System.Drawing.Size(15, 14)
        Me.lblBreite.TabIndex = 1
        Me.lblBreite.Text = "B"
        '
        'lblHöhe
        '
        Me.lblHöhe.AutoSize = True
        Me.lblHöhe.Location = New System.Drawing.Point(12, 69)
        Me.lblHöhe.Name = "lblHöhe"
        Me.lblHöhe.Size = New System.Drawing.Size(16, 14)
        Me.lblHöhe.TabIndex = 2
        Me.lblHöhe.Text = "H"
        '
        'txtLaenge
        '
        Me.txtLaenge.Location = New System.Drawing.Point(200, 13)
        Me.txtLaenge.Name = "txtLaenge"
        Me.txtLaenge.Size = New System.Drawing.Size(168, 22)
        Me.txtLaenge.TabIndex = 3
        '
        'txtBreite
        '
        Me.txtBreite.Location = New System.Drawing.Point(200, 41)
        Me.txtBreite.Name = "txtBreite"
        Me.txtBreite.Size = New System.Drawing.Size(168, 22)
        Me.txtBreite.TabIndex = 4
        '
        'txtHoehe
        '
        Me.txtHoehe.Location = New System.Drawing.Point(200, 69)
        Me.txtHoehe.Name = "txtHoehe"
        Me.txtHoehe.Size = New System.Drawing.Size(168, 22)
        Me.txtHoehe.TabIndex = 5
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.Location = New System.Drawing.Point(12, 205)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(160, 45)
        Me.btnSave.TabIndex = 241
        Me.btnSave.Text = "Speichern"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(215, 205)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(160, 45)
        Me.btnCancel.TabIndex = 240
        Me.btnCancel.Text = "Beenden"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 20000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'txtFlur
        '
        Me.txtFlur.Location = New System.Drawing.Point(200, 126)
        Me.txtFlur.Name = "txtFlur"
        Me.txtFlur.Size = New System.Drawing.Size(172, 22)
        Me.txtFlur.TabIndex = 243
        '
        'lblFlur
        '
        Me.lblFlur.AutoSize = True
        Me.lblFlur.Location = New System.Drawing.Point(12, 126)
        Me.lblFlur.Name = "lblFlur"
        Me.lblFlur.Size = New System.Drawing.Size(30, 14)
        Me.lblFlur.TabIndex = 242
        Me.lblFlur.Text = "Flur"
        '
        'frmStandKoordinaten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 262)
        Me.Controls.Add(Me.txtFlur)
        Me.Controls.Add(Me.lblFlur)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.txtHoehe)
        Me.Controls.Add(Me.txtBreite)
        Me.Controls.Add(Me.txtLaenge)
        Me.Controls.Add(Me.lblHöhe)
        Me.Controls.Add(Me.lblBreite)
        Me.Controls.Add(Me.lblLänge)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(400, 300)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(400, 300)
        Me.Name = "frmStandKoordinaten"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stand-Koordinaten"
        CType(Me.BSKoordinate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblLänge As System.Windows.Forms.Label
    Friend WithEvents lblBreite As System.Windows.Forms.Label
    Friend WithEvents lblHöhe As System.Windows.Forms.Label
    Friend WithEvents txtLaenge As System.Windows.Forms.TextBox
    Friend WithEvents txtBreite As System.Windows.Forms.TextBox
    Friend WithEvents txtHoehe As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents BSKoordinate As System.Windows.Forms.BindingSource
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtFlur As System.Windows.Forms.TextBox
    Friend WithEvents lblFlur As System.Windows.Forms.Label
End Class
