<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEndeTestZeit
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
        Me.lblTestzeit = New System.Windows.Forms.Label
        Me.btnBestellen = New System.Windows.Forms.Button
        Me.btnRegistrieren = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblTestzeit
        '
        Me.lblTestzeit.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestzeit.Location = New System.Drawing.Point(24, 20)
        Me.lblTestzeit.Name = "lblTestzeit"
        Me.lblTestzeit.Size = New System.Drawing.Size(446, 120)
        Me.lblTestzeit.TabIndex = 0
        Me.lblTestzeit.Text = "Testzeit"
        Me.lblTestzeit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnBestellen
        '
        Me.btnBestellen.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBestellen.Location = New System.Drawing.Point(24, 160)
        Me.btnBestellen.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnBestellen.Name = "btnBestellen"
        Me.btnBestellen.Size = New System.Drawing.Size(139, 45)
        Me.btnBestellen.TabIndex = 1
        Me.btnBestellen.Text = "Bestellen"
        Me.btnBestellen.UseVisualStyleBackColor = True
        '
        'btnRegistrieren
        '
        Me.btnRegistrieren.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegistrieren.Location = New System.Drawing.Point(178, 160)
        Me.btnRegistrieren.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnRegistrieren.Name = "btnRegistrieren"
        Me.btnRegistrieren.Size = New System.Drawing.Size(139, 45)
        Me.btnRegistrieren.TabIndex = 2
        Me.btnRegistrieren.Text = "Registrieren"
        Me.btnRegistrieren.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(332, 160)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(139, 45)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "Beenden"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'frmEndeTestZeit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 226)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnRegistrieren)
        Me.Controls.Add(Me.btnBestellen)
        Me.Controls.Add(Me.lblTestzeit)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEndeTestZeit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmEndeTestZeit"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTestzeit As System.Windows.Forms.Label
    Friend WithEvents btnBestellen As System.Windows.Forms.Button
    Friend WithEvents btnRegistrieren As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
