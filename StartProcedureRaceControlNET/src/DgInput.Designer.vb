<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DgInput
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.BuNo = New System.Windows.Forms.Button()
        Me.BuYes = New System.Windows.Forms.Button()
        Me.LaQuestion = New System.Windows.Forms.Label()
        Me.TbAnswer = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BuNo, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BuYes, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(91, 70)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(218, 46)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'BuNo
        '
        Me.BuNo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BuNo.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BuNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BuNo.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuNo.Location = New System.Drawing.Point(113, 5)
        Me.BuNo.Name = "BuNo"
        Me.BuNo.Size = New System.Drawing.Size(100, 35)
        Me.BuNo.TabIndex = 1
        Me.BuNo.Text = "CANCEL"
        '
        'BuYes
        '
        Me.BuYes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BuYes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BuYes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuYes.Location = New System.Drawing.Point(4, 5)
        Me.BuYes.Name = "BuYes"
        Me.BuYes.Size = New System.Drawing.Size(100, 35)
        Me.BuYes.TabIndex = 0
        Me.BuYes.Text = "ADD"
        '
        'LaQuestion
        '
        Me.LaQuestion.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaQuestion.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.LaQuestion.Location = New System.Drawing.Point(12, 9)
        Me.LaQuestion.Name = "LaQuestion"
        Me.LaQuestion.Size = New System.Drawing.Size(244, 58)
        Me.LaQuestion.TabIndex = 1
        Me.LaQuestion.Text = "Enter the name of the new profile :"
        Me.LaQuestion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbAnswer
        '
        Me.TbAnswer.BackColor = System.Drawing.Color.Black
        Me.TbAnswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbAnswer.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAnswer.ForeColor = System.Drawing.Color.White
        Me.TbAnswer.Location = New System.Drawing.Point(262, 26)
        Me.TbAnswer.Name = "TbAnswer"
        Me.TbAnswer.Size = New System.Drawing.Size(129, 27)
        Me.TbAnswer.TabIndex = 2
        '
        'DgInput
        '
        Me.AcceptButton = Me.BuYes
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.BuNo
        Me.ClientSize = New System.Drawing.Size(403, 128)
        Me.ControlBox = False
        Me.Controls.Add(Me.TbAnswer)
        Me.Controls.Add(Me.LaQuestion)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DgInput"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents BuYes As Button
    Friend WithEvents BuNo As Button
    Friend WithEvents LaQuestion As Label
    Friend WithEvents TbAnswer As TextBox
End Class
