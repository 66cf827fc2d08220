<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FmSplash
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FmSplash))
        Me.PictureBox1 = New PictureBox()
        Me.LaStatus = New Label()
        Me.LaValid = New Label()
        Me.TbKey = New TextBox()
        Me.BuActivate = New Button()
        Me.LaWarning = New Label()
        Me.LaVersion = New Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        ' 
        ' PictureBox1
        ' 
        Me.PictureBox1.Anchor = CType((AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right), AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), Image)
        Me.PictureBox1.Location = New Point(0, 121)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Size(434, 130)
        Me.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        ' 
        ' LaStatus
        ' 
        Me.LaStatus.AutoSize = True
        Me.LaStatus.Location = New Point(9, 5)
        Me.LaStatus.Name = "LaStatus"
        Me.LaStatus.Size = New Size(81, 15)
        Me.LaStatus.TabIndex = 1
        Me.LaStatus.Text = "License Status"
        ' 
        ' LaValid
        ' 
        Me.LaValid.AutoSize = True
        Me.LaValid.Location = New Point(9, 25)
        Me.LaValid.Name = "LaValid"
        Me.LaValid.Size = New Size(87, 15)
        Me.LaValid.TabIndex = 2
        Me.LaValid.Text = "License Validity"
        ' 
        ' TbKey
        ' 
        Me.TbKey.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right), AnchorStyles)
        Me.TbKey.Location = New Point(13, 48)
        Me.TbKey.Name = "TbKey"
        Me.TbKey.Size = New Size(410, 23)
        Me.TbKey.TabIndex = 4
        ' 
        ' BuActivate
        ' 
        Me.BuActivate.Font = New Font("Segoe UI Black", 12.0F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Me.BuActivate.Location = New Point(12, 77)
        Me.BuActivate.Name = "BuActivate"
        Me.BuActivate.Size = New Size(413, 33)
        Me.BuActivate.TabIndex = 5
        Me.BuActivate.Text = "Activate"
        Me.BuActivate.UseVisualStyleBackColor = True
        ' 
        ' LaWarning
        ' 
        Me.LaWarning.AutoSize = True
        Me.LaWarning.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Me.LaWarning.ForeColor = Color.Red
        Me.LaWarning.Location = New Point(9, 45)
        Me.LaWarning.Name = "LaWarning"
        Me.LaWarning.Size = New Size(98, 15)
        Me.LaWarning.TabIndex = 6
        Me.LaWarning.Text = "License Warning"
        Me.LaWarning.Visible = False
        ' 
        ' LaVersion
        ' 
        Me.LaVersion.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles)
        Me.LaVersion.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Me.LaVersion.Location = New Point(342, 9)
        Me.LaVersion.Name = "LaVersion"
        Me.LaVersion.Size = New Size(81, 15)
        Me.LaVersion.TabIndex = 7
        Me.LaVersion.Text = "V 2.0.X.X"
        Me.LaVersion.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' FmSplash
        ' 
        Me.AutoScaleDimensions = New SizeF(7.0F, 15.0F)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(434, 249)
        Me.Controls.Add(Me.LaVersion)
        Me.Controls.Add(Me.LaWarning)
        Me.Controls.Add(Me.BuActivate)
        Me.Controls.Add(Me.TbKey)
        Me.Controls.Add(Me.LaValid)
        Me.Controls.Add(Me.LaStatus)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FmSplash"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Start Procedure Race Control"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LaStatus As Label
    Friend WithEvents LaValid As Label
    Friend WithEvents TbKey As TextBox
    Friend WithEvents BuActivate As Button
    Friend WithEvents LaWarning As Label
    Friend WithEvents LaVersion As Label
End Class
