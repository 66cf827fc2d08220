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
    Private Sub DgInput_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' This runs on every activation, so the box is emptied whenever the dialog regains focus.
        TbAnswer.Text = ""
    End Sub

End Class
