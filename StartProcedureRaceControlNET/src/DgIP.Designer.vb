<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DgIP
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        TableLayoutPanel1 = New TableLayoutPanel()
        BuNo = New Button()
        BuYes = New Button()
        LaQuestion = New Label()
        TbAnswer = New TextBox()
        Label1 = New Label()
        CbVoices = New ComboBox()
        TableLayoutPanel1.SuspendLayout()
        SuspendLayout()
        ' 
        ' TableLayoutPanel1
        ' 
        TableLayoutPanel1.Anchor = CType((AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right), AnchorStyles)
        TableLayoutPanel1.ColumnCount = 2
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50F))
        TableLayoutPanel1.Controls.Add(BuNo, 1, 0)
        TableLayoutPanel1.Controls.Add(BuYes, 0, 0)
        TableLayoutPanel1.Location = New Point(91, 91)
        TableLayoutPanel1.Name = "TableLayoutPanel1"
        TableLayoutPanel1.RowCount = 1
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 50F))
        TableLayoutPanel1.Size = New Size(218, 46)
        TableLayoutPanel1.TabIndex = 0
        ' 
        ' BuNo
        ' 
        BuNo.Anchor = AnchorStyles.None
        BuNo.DialogResult = DialogResult.Cancel
        BuNo.FlatStyle = FlatStyle.Flat
        BuNo.Font = New Font("Calibri", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BuNo.Location = New Point(113, 5)
        BuNo.Name = "BuNo"
        BuNo.Size = New Size(100, 35)
        BuNo.TabIndex = 1
        BuNo.Text = "CANCEL"
        ' 
        ' BuYes
        ' 
        BuYes.Anchor = AnchorStyles.None
        BuYes.FlatStyle = FlatStyle.Flat
        BuYes.Font = New Font("Calibri", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BuYes.Location = New Point(4, 5)
        BuYes.Name = "BuYes"
        BuYes.Size = New Size(100, 35)
        BuYes.TabIndex = 0
        BuYes.Text = "OK"
        ' 
        ' LaQuestion
        ' 
        LaQuestion.AutoSize = True
        LaQuestion.Font = New Font("Calibri", 12F, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        LaQuestion.ImageAlign = ContentAlignment.BottomLeft
        LaQuestion.Location = New Point(12, 14)
        LaQuestion.Name = "LaQuestion"
        LaQuestion.Size = New Size(228, 19)
        LaQuestion.TabIndex = 1
        LaQuestion.Text = "IP Address of the Display Server :"
        LaQuestion.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' TbAnswer
        ' 
        TbAnswer.BackColor = Color.Black
        TbAnswer.BorderStyle = BorderStyle.FixedSingle
        TbAnswer.Font = New Font("Calibri", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TbAnswer.ForeColor = Color.White
        TbAnswer.Location = New Point(246, 12)
        TbAnswer.Name = "TbAnswer"
        TbAnswer.Size = New Size(137, 27)
        TbAnswer.TabIndex = 2
        TbAnswer.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Calibri", 12F, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        Label1.ImageAlign = ContentAlignment.BottomLeft
        Label1.Location = New Point(12, 53)
        Label1.Name = "Label1"
        Label1.Size = New Size(105, 19)
        Label1.TabIndex = 3
        Label1.Text = "Default Voice :"
        Label1.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' CbVoices
        ' 
        CbVoices.BackColor = Color.Black
        CbVoices.DrawMode = DrawMode.OwnerDrawFixed
        CbVoices.DropDownStyle = ComboBoxStyle.DropDownList
        CbVoices.FlatStyle = FlatStyle.Flat
        CbVoices.Font = New Font("Calibri", 15.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CbVoices.ForeColor = Color.White
        CbVoices.FormattingEnabled = True
        CbVoices.Location = New Point(123, 45)
        CbVoices.MaxDropDownItems = 10
        CbVoices.Name = "CbVoices"
        CbVoices.Size = New Size(260, 34)
        CbVoices.Sorted = True
        CbVoices.TabIndex = 151
        ' 
        ' DgIP
        ' 
        AcceptButton = BuYes
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.Black
        CancelButton = BuNo
        ClientSize = New Size(395, 141)
        ControlBox = False
        Controls.Add(CbVoices)
        Controls.Add(Label1)
        Controls.Add(TbAnswer)
        Controls.Add(LaQuestion)
        Controls.Add(TableLayoutPanel1)
        ForeColor = Color.White
        FormBorderStyle = FormBorderStyle.FixedSingle
        MaximizeBox = False
        MinimizeBox = False
        Name = "DgIP"
        ShowIcon = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        TableLayoutPanel1.ResumeLayout(False)
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents BuYes As Button
    Friend WithEvents BuNo As Button
    Friend WithEvents LaQuestion As Label
    Friend WithEvents TbAnswer As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents CbVoices As ComboBox
End Class
