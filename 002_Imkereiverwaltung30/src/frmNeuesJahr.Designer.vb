<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNeuesJahr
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNeuesJahr))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblNeuesJahr = New System.Windows.Forms.Label()
        Me.JahrTextBox = New System.Windows.Forms.TextBox()
        Me.lblLabelID = New System.Windows.Forms.Label()
        Me.chkJahr = New System.Windows.Forms.CheckBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnBeginnjahr = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 113)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(614, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblNeuesJahr
        '
        Me.lblNeuesJahr.AutoSize = True
        Me.lblNeuesJahr.Location = New System.Drawing.Point(16, 25)
        Me.lblNeuesJahr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNeuesJahr.Name = "lblNeuesJahr"
        Me.lblNeuesJahr.Size = New System.Drawing.Size(172, 14)
        Me.lblNeuesJahr.TabIndex = 2
        Me.lblNeuesJahr.Text = "Bitte neues Jahr eingeben"
        '
        'JahrTextBox
        '
        Me.JahrTextBox.BackColor = System.Drawing.Color.PapayaWhip
        Me.JahrTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JahrTextBox.Location = New System.Drawing.Point(215, 17)
        Me.JahrTextBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.JahrTextBox.Name = "JahrTextBox"
        Me.JahrTextBox.Size = New System.Drawing.Size(82, 22)
        Me.JahrTextBox.TabIndex = 24
        '
        'lblLabelID
        '
        Me.lblLabelID.AutoSize = True
        Me.lblLabelID.Location = New System.Drawing.Point(403, 12)
        Me.lblLabelID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLabelID.Name = "lblLabelID"
        Me.lblLabelID.Size = New System.Drawing.Size(0, 14)
        Me.lblLabelID.TabIndex = 28
        Me.lblLabelID.Visible = False
        '
        'chkJahr
        '
        Me.chkJahr.AutoSize = True
        Me.chkJahr.Location = New System.Drawing.Point(425, 17)
        Me.chkJahr.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkJahr.Name = "chkJahr"
        Me.chkJahr.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkJahr.Size = New System.Drawing.Size(152, 18)
        Me.chkJahr.TabIndex = 132
        Me.chkJahr.Text = "Automatisch ändern"
        Me.chkJahr.UseVisualStyleBackColor = True
        Me.chkJahr.Visible = False
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.Location = New System.Drawing.Point(314, 65)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(139, 45)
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
        Me.btnCancel.Location = New System.Drawing.Point(465, 65)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(139, 45)
        Me.btnCancel.TabIndex = 240
        Me.btnCancel.Text = "Beenden"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnBeginnjahr
        '
        Me.btnBeginnjahr.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBeginnjahr.Image = CType(resources.GetObject("btnBeginnjahr.Image"), System.Drawing.Image)
        Me.btnBeginnjahr.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBeginnjahr.Location = New System.Drawing.Point(12, 65)
        Me.btnBeginnjahr.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnBeginnjahr.Name = "btnBeginnjahr"
        Me.btnBeginnjahr.Size = New System.Drawing.Size(139, 45)
        Me.btnBeginnjahr.TabIndex = 243
        Me.btnBeginnjahr.Text = "Speichern"
        Me.btnBeginnjahr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBeginnjahr.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Image = CType(resources.GetObject("btnReset.Image"), System.Drawing.Image)
        Me.btnReset.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnReset.Location = New System.Drawing.Point(163, 65)
        Me.btnReset.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(139, 45)
        Me.btnReset.TabIndex = 244
        Me.btnReset.Text = "Reset"
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'frmNeuesJahr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(614, 135)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnBeginnjahr)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.chkJahr)
        Me.Controls.Add(Me.lblLabelID)
        Me.Controls.Add(Me.JahrTextBox)
        Me.Controls.Add(Me.lblNeuesJahr)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(630, 173)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(630, 173)
        Me.Name = "frmNeuesJahr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Geschäftsjahr einstellen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblNeuesJahr As System.Windows.Forms.Label
    Friend WithEvents JahrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblLabelID As System.Windows.Forms.Label
    Friend WithEvents chkJahr As System.Windows.Forms.CheckBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnBeginnjahr As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
End Class
