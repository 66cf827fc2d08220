Public Class DgIP


    ''' <summary>
    ''' Answer_Ip_Display_Server
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property Answer As String
        Get
            Return _Answer
        End Get
        Set(ByVal Value As String)
            _Answer = Value
        End Set
    End Property

    ''' <summary>
    ''' Default Voice
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property Voice As String
        Get
            Return _Voice
        End Get
        Set(ByVal Value As String)
            _Voice = Value
        End Set
    End Property
    ''' <summary>
    ''' Liste des Voix disponibles
    ''' </summary>
    Public Property Voices As List(Of String)
        Get
            Return _Voices
        End Get
        Set(value As List(Of String))
            _Voices = value
        End Set
    End Property

#Region "Private"
    Private _Answer As String = ""
    Private _Voice As String = ""
    Private _Voices As New List(Of String)


    Private Sub BuYes_Click(sender As Object, e As EventArgs) Handles BuYes.Click
        ' Profile keys are IP addresses, so a duplicate or empty entry is refused and the dialog
        ' stays open without a message. Enter also comes here via AcceptButton.
        If TbAnswer.Text <> "" And GlobalDatas.Profiles.ContainsKey(TbAnswer.Text) = False Then
            Me.DialogResult = DialogResult.OK
            Answer = TbAnswer.Text
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub BuNo_Click(sender As Object, e As EventArgs) Handles BuNo.Click
        Me.DialogResult = DialogResult.Cancel
        ' Esc also routes here through CancelButton.
        Answer = ""
        Me.Close()
    End Sub

    ''' <summary>
    ''' Load fires each time the dialog is shown, so the text box and voice list are reloaded from
    ''' Answer, Voices and Voice then, and keep what is typed when the dialog regains focus.
    ''' </summary>
    Private Sub DgIP_Load(sender As Object, e As EventArgs) Handles Me.Load
        TbAnswer.Text = Answer
        CbVoices.Items.Clear()
        CbVoices.Items.AddRange(Voices.ToArray)
        CbVoices.SelectedItem = Voice
    End Sub


    Private Sub CbVoices_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CbVoices.SelectedIndexChanged
        Voice = CbVoices.SelectedItem
    End Sub

    Private Sub ComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles CbVoices.DrawItem
        ' Index is -1 when there is no item to draw.
        If e.Index < 0 Then Exit Sub

        Dim rect As Rectangle = e.Bounds

        ' Appliquer le fond noir pour chaque élément, y compris l'élément sélectionné
        If (Not e.State = Windows.Forms.DrawItemState.NoFocusRect) And (Not e.State = Windows.Forms.DrawItemState.ComboBoxEdit) Then
            e.Graphics.FillRectangle(Brushes.Black, rect)
        Else
            Using Fill As New SolidBrush(Color.FromArgb(64, 64, 64))
                e.Graphics.FillRectangle(Fill, rect)
            End Using
        End If

        ' Texte de l'élément
        Dim text As String = sender.Items(e.Index)
        Dim textBrush As Brush = Brushes.White

        ' Dessiner le texte
        e.Graphics.DrawString(text, sender.Font, textBrush, rect.X, rect.Y)
    End Sub

#End Region

End Class
