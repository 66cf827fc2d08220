''' <summary>
''' Shows a confirmation question, set through Question before the dialog opens, and closes with Yes
''' only after DELETE is typed, or with No.
''' </summary>
Public Class DgQuestion

    Public Property Question As String = ""
    Public Property ProfileName As String = ""

    Private Sub BuYes_Click(sender As Object, e As EventArgs) Handles BuYes.Click
        ' Upper-casing first also accepts delete or Delete; any other answer keeps the dialog
        ' open.
        If TbAnswer.Text.ToUpper = "DELETE" Then
            DialogResult = DialogResult.Yes
            Close()
        Else
            TbAnswer.Text = "Error"
        End If
    End Sub

    Private Sub BuNo_Click(sender As Object, e As EventArgs) Handles BuNo.Click
        DialogResult = DialogResult.No
        Close()
    End Sub

    Private Sub DgQuestion_Load(sender As Object, e As EventArgs) Handles Me.Load
        LaQuestion.Text = Question
        TbAnswer.Text = ""

    End Sub
End Class
