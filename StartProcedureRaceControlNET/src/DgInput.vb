Public Class DgInput
    Public Property Answer As String = ""
    Private Sub BuYes_Click(sender As Object, e As EventArgs) Handles BuYes.Click
        ' An empty or already used name leaves the dialog open and shows no message.
        If TbAnswer.Text <> "" And GlobalDatas.Profiles.ContainsKey(TbAnswer.Text) = False Then
            DialogResult = DialogResult.OK
            Answer = TbAnswer.Text
            Close()
        End If
    End Sub

    Private Sub BuNo_Click(sender As Object, e As EventArgs) Handles BuNo.Click
        DialogResult = DialogResult.Cancel
        Answer = ""
        Close()
    End Sub
    Private Sub DgInput_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' This runs each time the dialog is shown, so the box starts empty and keeps what is typed.
        TbAnswer.Text = ""
    End Sub

End Class
