<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTextbausteine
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTextbausteine))
		Me.txtTop = New System.Windows.Forms.TextBox()
		Me.txtBottom = New System.Windows.Forms.TextBox()
		Me.txtMWSt = New System.Windows.Forms.TextBox()
		Me.txtLieferung = New System.Windows.Forms.TextBox()
		Me.txtSkonto = New System.Windows.Forms.TextBox()
		Me.txtRabatt = New System.Windows.Forms.TextBox()
		Me.txtWerbung = New System.Windows.Forms.TextBox()
		Me.lblText_Top = New System.Windows.Forms.Label()
		Me.lblText_Skonto = New System.Windows.Forms.Label()
		Me.lblWerbung = New System.Windows.Forms.Label()
		Me.lblText_Rabatt = New System.Windows.Forms.Label()
		Me.lblText_Lieferung = New System.Windows.Forms.Label()
		Me.lblText_Mwst = New System.Windows.Forms.Label()
		Me.lblText_Bottom = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.BindingSourceTexte = New System.Windows.Forms.BindingSource(Me.components)
		Me.btnSave = New System.Windows.Forms.Button()
		Me.btnClose = New System.Windows.Forms.Button()
		CType(Me.BindingSourceTexte, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'txtTop
		'
		Me.txtTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtTop.BackColor = System.Drawing.Color.LemonChiffon
		Me.txtTop.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTop.Location = New System.Drawing.Point(12, 25)
		Me.txtTop.MaxLength = 120
		Me.txtTop.Multiline = True
		Me.txtTop.Name = "txtTop"
		Me.txtTop.Size = New System.Drawing.Size(984, 25)
		Me.txtTop.TabIndex = 0
		'
		'txtBottom
		'
		Me.txtBottom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtBottom.BackColor = System.Drawing.Color.LemonChiffon
		Me.txtBottom.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBottom.Location = New System.Drawing.Point(12, 69)
		Me.txtBottom.MaxLength = 120
		Me.txtBottom.Multiline = True
		Me.txtBottom.Name = "txtBottom"
		Me.txtBottom.Size = New System.Drawing.Size(984, 25)
		Me.txtBottom.TabIndex = 1
		'
		'txtMWSt
		'
		Me.txtMWSt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtMWSt.BackColor = System.Drawing.Color.LemonChiffon
		Me.txtMWSt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMWSt.Location = New System.Drawing.Point(15, 113)
		Me.txtMWSt.MaxLength = 1120
		Me.txtMWSt.Multiline = True
		Me.txtMWSt.Name = "txtMWSt"
		Me.txtMWSt.Size = New System.Drawing.Size(984, 25)
		Me.txtMWSt.TabIndex = 2
		'
		'txtLieferung
		'
		Me.txtLieferung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtLieferung.BackColor = System.Drawing.Color.LemonChiffon
		Me.txtLieferung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLieferung.Location = New System.Drawing.Point(12, 157)
		Me.txtLieferung.MaxLength = 120
		Me.txtLieferung.Multiline = True
		Me.txtLieferung.Name = "txtLieferung"
		Me.txtLieferung.Size = New System.Drawing.Size(984, 25)
		Me.txtLieferung.TabIndex = 3
		'
		'txtSkonto
		'
		Me.txtSkonto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtSkonto.BackColor = System.Drawing.Color.LemonChiffon
		Me.txtSkonto.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSkonto.Location = New System.Drawing.Point(12, 201)
		Me.txtSkonto.MaxLength = 120
		Me.txtSkonto.Multiline = True
		Me.txtSkonto.Name = "txtSkonto"
		Me.txtSkonto.Size = New System.Drawing.Size(984, 25)
		Me.txtSkonto.TabIndex = 4
		'
		'txtRabatt
		'
		Me.txtRabatt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtRabatt.BackColor = System.Drawing.Color.LemonChiffon
		Me.txtRabatt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRabatt.Location = New System.Drawing.Point(12, 245)
		Me.txtRabatt.MaxLength = 120
		Me.txtRabatt.Multiline = True
		Me.txtRabatt.Name = "txtRabatt"
		Me.txtRabatt.Size = New System.Drawing.Size(984, 25)
		Me.txtRabatt.TabIndex = 5
		'
		'txtWerbung
		'
		Me.txtWerbung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtWerbung.BackColor = System.Drawing.Color.LemonChiffon
		Me.txtWerbung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtWerbung.Location = New System.Drawing.Point(15, 289)
		Me.txtWerbung.MaxLength = 120
		Me.txtWerbung.Multiline = True
		Me.txtWerbung.Name = "txtWerbung"
		Me.txtWerbung.Size = New System.Drawing.Size(984, 25)
		Me.txtWerbung.TabIndex = 6
		'
		'lblText_Top
		'
		Me.lblText_Top.AutoSize = True
		Me.lblText_Top.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblText_Top.Location = New System.Drawing.Point(9, 9)
		Me.lblText_Top.Name = "lblText_Top"
		Me.lblText_Top.Size = New System.Drawing.Size(69, 14)
		Me.lblText_Top.TabIndex = 7
		Me.lblText_Top.Text = "Text_Top"
		'
		'lblText_Skonto
		'
		Me.lblText_Skonto.AutoSize = True
		Me.lblText_Skonto.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblText_Skonto.Location = New System.Drawing.Point(9, 185)
		Me.lblText_Skonto.Name = "lblText_Skonto"
		Me.lblText_Skonto.Size = New System.Drawing.Size(91, 14)
		Me.lblText_Skonto.TabIndex = 8
		Me.lblText_Skonto.Text = "Text_Skonto"
		'
		'lblWerbung
		'
		Me.lblWerbung.AutoSize = True
		Me.lblWerbung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWerbung.Location = New System.Drawing.Point(9, 273)
		Me.lblWerbung.Name = "lblWerbung"
		Me.lblWerbung.Size = New System.Drawing.Size(105, 14)
		Me.lblWerbung.TabIndex = 9
		Me.lblWerbung.Text = "Text_Werbung"
		'
		'lblText_Rabatt
		'
		Me.lblText_Rabatt.AutoSize = True
		Me.lblText_Rabatt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblText_Rabatt.Location = New System.Drawing.Point(10, 229)
		Me.lblText_Rabatt.Name = "lblText_Rabatt"
		Me.lblText_Rabatt.Size = New System.Drawing.Size(88, 14)
		Me.lblText_Rabatt.TabIndex = 11
		Me.lblText_Rabatt.Text = "Text_Rabatt"
		'
		'lblText_Lieferung
		'
		Me.lblText_Lieferung.AutoSize = True
		Me.lblText_Lieferung.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblText_Lieferung.Location = New System.Drawing.Point(9, 141)
		Me.lblText_Lieferung.Name = "lblText_Lieferung"
		Me.lblText_Lieferung.Size = New System.Drawing.Size(108, 14)
		Me.lblText_Lieferung.TabIndex = 12
		Me.lblText_Lieferung.Text = "Text_Lieferung"
		'
		'lblText_Mwst
		'
		Me.lblText_Mwst.AutoSize = True
		Me.lblText_Mwst.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblText_Mwst.Location = New System.Drawing.Point(12, 97)
		Me.lblText_Mwst.Name = "lblText_Mwst"
		Me.lblText_Mwst.Size = New System.Drawing.Size(87, 14)
		Me.lblText_Mwst.TabIndex = 13
		Me.lblText_Mwst.Text = "Text_MWST"
		'
		'lblText_Bottom
		'
		Me.lblText_Bottom.AutoSize = True
		Me.lblText_Bottom.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblText_Bottom.Location = New System.Drawing.Point(12, 53)
		Me.lblText_Bottom.Name = "lblText_Bottom"
		Me.lblText_Bottom.Size = New System.Drawing.Size(92, 14)
		Me.lblText_Bottom.TabIndex = 14
		Me.lblText_Bottom.Text = "Text_Bottom"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(12, 139)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(60, 13)
		Me.Label1.TabIndex = 7
		Me.Label1.Text = "Text_Top"
		'
		'btnSave
		'
		Me.btnSave.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
		Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.btnSave.Location = New System.Drawing.Point(575, 320)
		Me.btnSave.Name = "btnSave"
		Me.btnSave.Size = New System.Drawing.Size(197, 42)
		Me.btnSave.TabIndex = 244
		Me.btnSave.Text = "Speichern"
		Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnSave.UseVisualStyleBackColor = True
		'
		'btnClose
		'
		Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnClose.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
		Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.btnClose.Location = New System.Drawing.Point(811, 320)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(185, 42)
		Me.btnClose.TabIndex = 243
		Me.btnClose.Text = "Beenden"
		Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnClose.UseVisualStyleBackColor = True
		'
		'frmTextbausteine
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.btnClose
		Me.ClientSize = New System.Drawing.Size(1008, 371)
		Me.Controls.Add(Me.btnSave)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.lblText_Bottom)
		Me.Controls.Add(Me.lblText_Mwst)
		Me.Controls.Add(Me.lblText_Lieferung)
		Me.Controls.Add(Me.lblText_Rabatt)
		Me.Controls.Add(Me.lblWerbung)
		Me.Controls.Add(Me.lblText_Skonto)
		Me.Controls.Add(Me.lblText_Top)
		Me.Controls.Add(Me.txtWerbung)
		Me.Controls.Add(Me.txtRabatt)
		Me.Controls.Add(Me.txtSkonto)
		Me.Controls.Add(Me.txtLieferung)
		Me.Controls.Add(Me.txtMWSt)
		Me.Controls.Add(Me.txtBottom)
		Me.Controls.Add(Me.txtTop)
		Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.KeyPreview = True
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmTextbausteine"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Textbausteine"
		CType(Me.BindingSourceTexte, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents txtTop As System.Windows.Forms.TextBox
	Friend WithEvents txtBottom As System.Windows.Forms.TextBox
	Friend WithEvents txtMWSt As System.Windows.Forms.TextBox
	Friend WithEvents txtLieferung As System.Windows.Forms.TextBox
	Friend WithEvents txtSkonto As System.Windows.Forms.TextBox
	Friend WithEvents txtRabatt As System.Windows.Forms.TextBox
	Friend WithEvents txtWerbung As System.Windows.Forms.TextBox
	Friend WithEvents lblText_Top As System.Windows.Forms.Label
	Friend WithEvents lblText_Skonto As System.Windows.Forms.Label
	Friend WithEvents lblWerbung As System.Windows.Forms.Label
	Friend WithEvents lblText_Rabatt As System.Windows.Forms.Label
	Friend WithEvents lblText_Lieferung As System.Windows.Forms.Label
	Friend WithEvents lblText_Mwst As System.Windows.Forms.Label
	Friend WithEvents lblText_Bottom As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents BindingSourceTexte As System.Windows.Forms.BindingSource
	Friend WithEvents btnSave As System.Windows.Forms.Button
	Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
