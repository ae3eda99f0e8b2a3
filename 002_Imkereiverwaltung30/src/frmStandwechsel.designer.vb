<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStandwechsel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStandwechsel))
        Me.txtStandAnzeige = New System.Windows.Forms.ComboBox()
        Me.BindingSourceStand = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtStand = New System.Windows.Forms.TextBox()
        Me.lblStandvon = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.BindingSourceVölker = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lblStandnach = New System.Windows.Forms.Label()
        CType(Me.BindingSourceStand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceVölker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtStandAnzeige
        '
        Me.txtStandAnzeige.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStandAnzeige.FormattingEnabled = True
        Me.txtStandAnzeige.Location = New System.Drawing.Point(223, 50)
        Me.txtStandAnzeige.Name = "txtStandAnzeige"
        Me.txtStandAnzeige.Size = New System.Drawing.Size(219, 21)
        Me.txtStandAnzeige.TabIndex = 132
        '
        'txtStand
        '
        Me.txtStand.Enabled = False
        Me.txtStand.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStand.Location = New System.Drawing.Point(223, 12)
        Me.txtStand.MaxLength = 35
        Me.txtStand.Name = "txtStand"
        Me.txtStand.Size = New System.Drawing.Size(219, 21)
        Me.txtStand.TabIndex = 211
        '
        'lblStandvon
        '
        Me.lblStandvon.AutoSize = True
        Me.lblStandvon.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandvon.Location = New System.Drawing.Point(12, 21)
        Me.lblStandvon.Name = "lblStandvon"
        Me.lblStandvon.Size = New System.Drawing.Size(40, 13)
        Me.lblStandvon.TabIndex = 210
        Me.lblStandvon.Text = "Stand"
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.Location = New System.Drawing.Point(12, 88)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(185, 42)
        Me.btnSave.TabIndex = 244
        Me.btnSave.Text = "Speichern"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(257, 88)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(185, 42)
        Me.btnClose.TabIndex = 243
        Me.btnClose.Text = "Beenden"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(100, 200)
        Me.TextBox1.MaxLength = 35
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(185, 22)
        Me.TextBox1.TabIndex = 245
        '
        'lblStandnach
        '
        Me.lblStandnach.AutoSize = True
        Me.lblStandnach.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandnach.Location = New System.Drawing.Point(12, 58)
        Me.lblStandnach.Name = "lblStandnach"
        Me.lblStandnach.Size = New System.Drawing.Size(40, 13)
        Me.lblStandnach.TabIndex = 246
        Me.lblStandnach.Text = "Stand"
        '
        'frmStandwechsel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(454, 142)
        Me.Controls.Add(Me.lblStandnach)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtStand)
        Me.Controls.Add(Me.lblStandvon)
        Me.Controls.Add(Me.txtStandAnzeige)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(470, 180)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(470, 180)
        Me.Name = "frmStandwechsel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Standwechsel"
        CType(Me.BindingSourceStand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceVölker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtStandAnzeige As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSourceStand As System.Windows.Forms.BindingSource
    Friend WithEvents txtStand As System.Windows.Forms.TextBox
    Friend WithEvents lblStandvon As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents BindingSourceVölker As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lblStandnach As System.Windows.Forms.Label
End Class
