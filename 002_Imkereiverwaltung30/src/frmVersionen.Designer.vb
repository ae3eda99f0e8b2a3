<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVersionen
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
        Me.lblMeineVersion = New System.Windows.Forms.Label
        Me.ComboVersion = New System.Windows.Forms.ComboBox
        Me.radioNeu = New System.Windows.Forms.RadioButton
        Me.radioUpgrade = New System.Windows.Forms.RadioButton
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblMeineVersion
        '
        Me.lblMeineVersion.Location = New System.Drawing.Point(20, 20)
        Me.lblMeineVersion.Name = "lblMeineVersion"
        Me.lblMeineVersion.Size = New System.Drawing.Size(130, 22)
        Me.lblMeineVersion.TabIndex = 0
        Me.lblMeineVersion.Text = "Meine Version"
        '
        'ComboVersion
        '
        Me.ComboVersion.BackColor = System.Drawing.Color.PapayaWhip
        Me.ComboVersion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboVersion.Items.AddRange(New Object() {"Basis", "Basis+Auftrag", "Basis+Zucht", "Vollversion", "Basis+App", "Basis+Auftrag+App", "Basis+Zucht+App", "Basis+Auftrag+Zucht+App"})
        Me.ComboVersion.Location = New System.Drawing.Point(150, 17)
        Me.ComboVersion.Name = "ComboVersion"
        Me.ComboVersion.Size = New System.Drawing.Size(230, 22)
        Me.ComboVersion.TabIndex = 1
        '
        'radioNeu
        '
        Me.radioNeu.Checked = True
        Me.radioNeu.Location = New System.Drawing.Point(20, 55)
        Me.radioNeu.Name = "radioNeu"
        Me.radioNeu.Size = New System.Drawing.Size(360, 22)
        Me.radioNeu.TabIndex = 2
        Me.radioNeu.Text = "Neue Lizenz"
        '
        'radioUpgrade
        '
        Me.radioUpgrade.Location = New System.Drawing.Point(20, 80)
        Me.radioUpgrade.Name = "radioUpgrade"
        Me.radioUpgrade.Size = New System.Drawing.Size(360, 22)
        Me.radioUpgrade.TabIndex = 3
        Me.radioUpgrade.Text = "Upgrade meiner Version"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(150, 120)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(110, 32)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "Übernehmen"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(270, 120)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(110, 32)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "Beenden"
        '
        'frmVersionen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 170)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.radioUpgrade)
        Me.Controls.Add(Me.radioNeu)
        Me.Controls.Add(Me.ComboVersion)
        Me.Controls.Add(Me.lblMeineVersion)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVersionen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmVersionen"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblMeineVersion As System.Windows.Forms.Label
    Friend WithEvents ComboVersion As System.Windows.Forms.ComboBox
    Friend WithEvents radioNeu As System.Windows.Forms.RadioButton
    Friend WithEvents radioUpgrade As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
