' Runs the main form of a start procedure of up to 15 timed steps, where each step's time is the
' previous step's time plus a minutes:seconds gap. A change to the start time or to any gap goes
' through tbStart_TextChanged into TbTime(1), then cascades box by box to step 15. Profiles in
' GlobalDatas.Profiles supply the start time, titles, gaps and alert/show flags. They are edited
' behind the Edit flag and written out after each add, delete or save. A TCP connection to a
' display server opens on load, is kept alive by the status timer, and carries the selected
' profile out as XML and text replies back. A countdown timer speaks and flashes each reached step
' once, tracked by VoiceDone and FlashDone, and the flashing runs on a background worker.
Imports System.Net.Sockets
Imports System.Xml.Linq
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    'Arrays of controles

    ''' <summary>
    ''' Evaluation when the start time is changed
    ''' </summary>
    ''' <param name="Index">index of the textbox with the time</param>
    Private Sub TbTime_TextChanged(ByVal Index As Integer)
        ' Any time change makes the server's copy stale, so the status stays like this until a new
        ' send is acknowledged.
        tsslReceived.Text = "Procedure not sended"
        Try 'try catch for not view the conversion
            If TbTime(Index) Is Nothing Then Return
            ' A new time clears the step's alert and flash, unless the step has already passed.
            VoiceDone(Index) = TimeLeft(Index) <= TimeSpan.Zero
            FlashDone(Index) = VoiceDone(Index)
            ' Step 15 has no following step, so the cascade stops here.
            If Index >= 15 Then Return
            Dim P() As String = TbTime(Index).Text.Split(":")
            ' A partly typed mask leaves non-digit parts, so nothing is passed on until the time
            ' is whole.
            If Not Integer.TryParse(P(0), Nothing) OrElse Not Integer.TryParse(P(1), Nothing) OrElse Not Integer.TryParse(P(2), Nothing) Then Return
            Dim TS As New TimeSpan(CInt(P(0)), CInt(P(1)), CInt(P(2)))
            ' GapsM/GapsS(Index) is the gap from this step to the next. For example, 10:00:00 with
            ' a gap of 05:30 gives 10:05:30.
            TS = TS.Add(New TimeSpan(0, GapsM(Index), GapsS(Index)))
            ' Clearing first makes the next box raise TextChanged even when its new time equals
            ' the old one. This way the cascade, and the reset of its alert flags, always reaches
            ' every later step.
            TbTime(Index + 1).Text = ""
            ' hh is only the hours part of the span, so a sum past midnight, such as 23:58:00 plus
            ' 05:00, shows as 00:03:00.
            TbTime(Index + 1).Text = TS.ToString("hh\:mm\:ss")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Tag is read late-bound and converted to the step index.
    ''' </summary>
    Private Sub TbTime_TextChanged(sender As Object, e As EventArgs) Handles TbTime15.TextChanged, TbTime14.TextChanged, TbTime13.TextChanged, TbTime12.TextChanged, TbTime11.TextChanged, TbTime10.TextChanged, TbTime9.TextChanged, TbTime8.TextChanged, TbTime7.TextChanged, TbTime6.TextChanged, TbTime5.TextChanged, TbTime4.TextChanged, TbTime3.TextChanged, TbTime2.TextChanged, TbTime1.TextChanged
        ' The Tag of each time box holds its step index.
        TbTime_TextChanged(CInt(sender.Tag))
    End Sub

    ''' <summary>
    ''' The start time is the selected profile's and the first step's time. Outside edit mode a step
    ''' without a title is hidden with the gap that leads to it.
    ''' </summary>
    Private Sub tbStart_TextChanged(sender As Object, e As EventArgs) Handles tbStart.TextChanged
        ' Nothing here means the control arrays are not set yet, so there is nothing to refresh.
        If TbTime(1) Is Nothing Then Return
        ' The start time is stored in the profile in memory at once. The file is only written on
        ' add, delete or save.
        If CbProfile.SelectedItem IsNot Nothing Then GlobalDatas.Profiles(CbProfile.SelectedItem).StartTime = tbStart.Text
        For N As Integer = 1 To 15
            Dim Shown As Boolean = Edit OrElse LaInfo(N).Text <> ""
            LaInfo(N).Visible = Shown
            TbTime(N).Visible = Shown
            TbCountDown(N).Visible = Shown
            ' In a single-line If, both statements after Then are conditional. TbPlus(N - 1) is
            ' the gap leading into step N, so it hides with that step.
            If N > 1 Then TbPlus(N - 1).Visible = Shown : LaPlus(N - 1).Visible = Shown
            If Not Edit Then CbAlert(N).Visible = False : CbShow(N).Visible = False
        Next
        ' The same clear-then-set step restarts the cascade from step 1, so every step is
        ' recomputed with the current gaps.
        TbTime(1).Text = ""
        TbTime(1).Text = tbStart.Text
    End Sub

    ''' <summary>
    ''' draw the selected items in the comboboxe
    ''' </summary>
    ''' <param name="sender">the object that raise the event</param>
    ''' <param name="e">the event arguments. Contents of the object to draw.</param>
    Private Sub ComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles CbProfile.DrawItem
        ' Index is -1 when there is no item to draw.
        If e.Index >= 0 Then
            Dim rect = e.Bounds

            ' State is compared as a whole value, so only exactly NoFocusRect or exactly
            ' ComboBoxEdit gets the grey fill; every other state is drawn black.
            If Not e.State = DrawItemState.NoFocusRect And Not e.State = DrawItemState.ComboBoxEdit Then
                e.Graphics.FillRectangle(Brushes.Black, rect)
            Else
                Using Fill As New SolidBrush(Color.FromArgb(64, 64, 64))
                    e.Graphics.FillRectangle(Fill, rect)
                End Using
            End If

            Dim text As String = sender.Items(e.Index)
            Dim textBrush As Brush = Brushes.White

            e.Graphics.DrawString(text, sender.Font, textBrush, rect.X, rect.Y)
        End If

    End Sub

    Private Sub CbProfile_GotFocus(sender As Object, e As EventArgs) Handles CbProfile.GotFocus
        ' Keeps the chosen profile name from showing as highlighted text.
        CbProfile.SelectionLength = 0
    End Sub

    Private Sub TbPlus_TextChanged(sender As Object, e As EventArgs) Handles TbPlus14.TextChanged, TbPlus13.TextChanged, TbPlus12.TextChanged, TbPlus11.TextChanged, TbPlus10.TextChanged, TbPlus9.TextChanged, TbPlus8.TextChanged, TbPlus7.TextChanged, TbPlus6.TextChanged, TbPlus5.TextChanged, TbPlus4.TextChanged, TbPlus3.TextChanged, TbPlus2.TextChanged, TbPlus1.TextChanged
        TbPlus_TextChanged(CInt(sender.Tag))
    End Sub

    Private Sub TbPlus_TextChanged(ByVal Index As Integer)
        Try 'try catch for not view the conversion 
            If TbPlus(Index) Is Nothing Then Return
            ' Gaps are taken only once the mm:ss mask is complete.
            If Not TbPlus(Index).MaskCompleted Then Return
            Dim P() As String = TbPlus(Index).Text.Split(":")
            If Not Integer.TryParse(P(0), Nothing) OrElse Not Integer.TryParse(P(1), Nothing) Then Return
            GapsM(Index) = CInt(P(0))
            GapsS(Index) = CInt(P(1))
            ' Refreshing from the start time, not from this step, moves every later step, not only
            ' the next one.
            tbStart_TextChanged(Me, New EventArgs())
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CbProfile_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CbProfile.SelectedIndexChanged
        Try
            ' Errors such as having no selected profile are swallowed, leaving the controls
            ' unchanged.
            tbStart.Text = GlobalDatas.Profiles(CbProfile.SelectedItem).StartTime
            For N As Integer = 1 To 15
                ' Setting a title fires LaInfo_TextChanged, which unchecks the boxes for an empty
                ' title. The checkbox lines come after it, so the profile's values win.
                LaInfo(N).Text = GlobalDatas.Profiles(CbProfile.SelectedItem).Title(N)
                If N < 15 Then TbPlus(N).Text = GlobalDatas.Profiles(CbProfile.SelectedItem).TimeAdd(N)
                CbAlert(N).Checked = GlobalDatas.Profiles(CbProfile.SelectedItem).Alert(N)
                CbShow(N).Checked = GlobalDatas.Profiles(CbProfile.SelectedItem).Show(N)
            Next
            ' Textbox events fire only when text really changes, so the refresh is called
            ' explicitly.
            tbStart_TextChanged(Me, New EventArgs())
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LaInfo_TextChanged(sender As Object, e As EventArgs) Handles LaInfo6.TextChanged, LaInfo5.TextChanged, LaInfo4.TextChanged, LaInfo3.TextChanged, LaInfo2.TextChanged, LaInfo15.TextChanged, LaInfo14.TextChanged, LaInfo13.TextChanged, LaInfo12.TextChanged, LaInfo11.TextChanged, LaInfo10.TextChanged, LaInfo1.TextChanged, LaInfo9.TextChanged, LaInfo8.TextChanged, LaInfo7.TextChanged
        ' Tag holds the step index. An untitled step is hidden outside edit mode, so it keeps no
        ' alert or show flag.
        If sender.Text = "" Then CbAlert(sender.Tag).Checked = False
        If sender.Text = "" Then CbShow(sender.Tag).Checked = False
        tbStart_TextChanged(Me, New EventArgs())
    End Sub

    Private Sub BuNewProfile_Click(sender As Object, e As EventArgs) Handles BuNewProfile.Click
        If AskAnswer.ShowDialog = DialogResult.OK Then
            ' Profiles are keyed by the name typed in the dialog.
            GlobalDatas.Profiles.Add(AskAnswer.Answer, New CProfile(AskAnswer.Answer))
            CbProfile.Items.Clear()
            For N As Integer = 1 To 15
                LaInfo(N).Text = ""
            Next
            CbProfile.Items.AddRange(GlobalDatas.Profiles.Keys.ToArray)
            ' Selecting the new name raises SelectedIndexChanged, which loads the new profile into
            ' the controls.
            CbProfile.SelectedItem = AskAnswer.Answer
            ' The whole profile list is written out after every change to it.
            CSerialization.Serialize(GlobalDatas.Profiles.Values.ToList, "Profiles")
            tbStart_TextChanged(Me, New EventArgs())
        End If
    End Sub

    Private Sub BuDeleteProfile_Click(sender As Object, e As EventArgs) Handles BuDeleteProfile.Click
        If CbProfile.SelectedItem Is Nothing Then Return
        AskQuestion.Question = "Are you sure to delete profile : """ & CbProfile.SelectedItem.ToString & """ ?"
        AskQuestion.ProfileName = CbProfile.SelectedItem.ToString
        If AskQuestion.ShowDialog = DialogResult.Yes Then
            GlobalDatas.Profiles.Remove(CbProfile.SelectedItem.ToString)
            ' After Clear no item is selected. The refresh then writes no start time and, with all
            ' titles empty, hides every step outside edit mode.
            CbProfile.Items.Clear()
            For N As Integer = 1 To 15
                LaInfo(N).Text = ""
            Next
            CbProfile.Items.AddRange(GlobalDatas.Profiles.Keys.ToArray)
            CSerialization.Serialize(GlobalDatas.Profiles.Values.ToList, "Profiles")
            tbStart_TextChanged(Me, New EventArgs())
        End If
    End Sub

    Private Sub BuEdit_Click(sender As Object, e As EventArgs) Handles BuEdit.Click
        If CbProfile.SelectedItem Is Nothing Then Return
        BuEdit.Visible = False
        BuSave.Visible = True
        BuCancel.Visible = True
        ' Edit is set before the refresh so all 15 rows show. The checkboxes are shown afterwards,
        ' because the refresh only ever hides them.
        Edit = True
        tbStart_TextChanged(Me, New EventArgs())
        For N As Integer = 1 To 15
            LaInfo(N).ReadOnly = False
            CbAlert(N).Visible = True
            CbShow(N).Visible = True
            If N < 15 Then TbPlus(N).ReadOnly = False
        Next
        ' Enlarges the form to fit the editing controls.
        Height = 1055
    End Sub

    Private Sub BuSave_Click(sender As Object, e As EventArgs) Handles BuSave.Click
        BuEdit.Visible = True
        BuSave.Visible = False
        BuCancel.Visible = False
        ' Edit is cleared before the final refresh, so untitled steps are hidden again.
        Edit = False
        GlobalDatas.Profiles(CbProfile.SelectedItem).StartTime = tbStart.Text
        For N As Integer = 1 To 15
            GlobalDatas.Profiles(CbProfile.SelectedItem).Title(N) = LaInfo(N).Text
            GlobalDatas.Profiles(CbProfile.SelectedItem).Alert(N) = CbAlert(N).Checked
            GlobalDatas.Profiles(CbProfile.SelectedItem).Show(N) = CbShow(N).Checked
            ' There are only 14 gaps, one between each pair of steps.
            If N < 15 Then GlobalDatas.Profiles(CbProfile.SelectedItem).TimeAdd(N) = TbPlus(N).Text
            LaInfo(N).ReadOnly = True
            CbAlert(N).Visible = False
            CbShow(N).Visible = False
            If N < 15 Then TbPlus(N).ReadOnly = True
        Next
        CSerialization.Serialize(GlobalDatas.Profiles.Values.ToList, "Profiles")
        tbStart_TextChanged(Me, New EventArgs())
    End Sub

    Private Sub BuCancel_Click(sender As Object, e As EventArgs) Handles BuCancel.Click
        BuEdit.Visible = True
        BuSave.Visible = False
        BuCancel.Visible = False
        Edit = False
        For N As Integer = 1 To 15
            LaInfo(N).ReadOnly = True
            CbAlert(N).Visible = False
            CbShow(N).Visible = False
            If N < 15 Then TbPlus(N).ReadOnly = True
        Next
        ' Reloading the profile discards unsaved titles, gaps and checkboxes. The start time was
        ' already written on each change, so it keeps the current text.
        CbProfile_SelectedIndexChanged(Me, New EventArgs())
        tbStart_TextChanged(Me, New EventArgs())
    End Sub

    ''' <summary>
    ''' connect the application with the server
    ''' </summary>
    Private Async Sub Connect()
        ' Connecting stays True from the attempt through the whole read loop, so tStatus_Tick and
        ' bIP_Click can tell a connection is running.
        Connecting = True
        Try 'Try catch because when the form must be closed , an exception occur
            client = New TcpClient
            ' A bad address or a refused connection lands in the catch. Finally then resets the
            ' state, and the next status tick tries again.
            Await client.ConnectAsync(Net.IPAddress.Parse(My.Settings.IP), portNumber)
            If Not client.Connected Then Return
            Dim STREAM As NetworkStream = client.GetStream()
            ' The read buffer matches the socket's receive buffer size.
            Dim data(client.ReceiveBufferSize - 1) As Byte
            While client.Connected
                Dim read As Integer = Await STREAM.ReadAsync(data, 0, data.Length) 'read when data are received , else stay on read

                ' A read of zero bytes means the server closed the connection.
                If read <= 0 Then
                    Exit While
                End If
                ' A message can arrive over several reads, and a read can end one message and begin
                ' the next, so bytes build up and each complete message at their front is taken off
                ' in turn.
                received.AddRange(data.Take(read))
                Do
                    ' TakeMessage returns Nothing when no complete message is at the front of
                    ' received.
                    Dim XM = XMessage.TakeMessage(received)
                    If XM Is Nothing Then Exit Do
                    ' Only TextMessage replies are used. This Async Sub resumes on the form's
                    ' thread, so it sets the status label directly.
                    If XM.Element.Name = "TextMessage" Then
                        If XM.Element.@text1 = "ACK" Then
                            tsslReceived.Text = "Procedure received by server"
                        Else
                            tsslReceived.Text = XM.Element.@text1
                        End If
                    End If
                Loop
            End While
        Catch ex As ObjectDisposedException 'when the form is closing while we waiting for read message, we finished the function
        Catch ex As Exception
        Finally
            ' The connection is always closed and Connecting cleared, so the status timer can
            ' start a new attempt.
            client.Close()
            Connecting = False
        End Try
    End Sub

    Private Sub fMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        Connect()
    End Sub

    ''' <summary>
    ''' Shows the connection to the display server and, without one, starts connecting again.
    ''' </summary>
    Private Sub tStatus_Tick(sender As Object, e As EventArgs) Handles tStatus.Tick
        ' With no client, the null-conditional yields Nothing, which the If treats as False.
        If client?.Client?.Connected Then
            tsslConnection.Text = "Connected to " & My.Settings.IP
        Else
            tsslConnection.Text = "Not connected to " & My.Settings.IP
            If Not Connecting Then Connect()
        End If
    End Sub

    ''' <summary>
    ''' The display server's address and the voice.
    ''' </summary>
    Private Sub bIP_Click(sender As Object, e As EventArgs) Handles bIP.Click
        AskIP.Answer = My.Settings.IP
        ' Offers the names of all voices installed for the synthesizer.
        AskIP.Voices = synthVoice.GetInstalledVoices.Select(Function(V) V.VoiceInfo.Name).ToList
        AskIP.Voice = My.Settings.Voice
        If AskIP.ShowDialog = DialogResult.OK Then
            My.Settings.IP = AskIP.Answer
            My.Settings.Voice = AskIP.Voice
            My.Settings.Save()
            ' An empty choice leaves the current voice in use.
            If AskIP.Voice <> "" Then synthVoice.SelectVoice(AskIP.Voice)
            ' Closing the running connection ends it, and the status check connects to the new address.
            If Connecting Then client.Close() Else Connect()
        End If
    End Sub

    ''' <summary>
    ''' Matches SetCountDownColor so the worker can Invoke it on the form's thread.
    ''' </summary>
    Private Delegate Sub TbCountDownDelegate(ByVal I As Integer, ByVal C As Color)

    ''' <summary>
    ''' Time left until the step's time today; zero when the step has no complete time.
    ''' </summary>
    Private Function TimeLeft(ByVal Index As Integer) As TimeSpan
        ' An incomplete time counts as zero, which callers treat as already reached.
        If Not TbTime(Index).MaskFull Then Return TimeSpan.Zero
        Dim P() As String = TbTime(Index).Text.Split(":")
        ' Step times always fall on today. For example, 14:00:00 at 13:59:30 gives 30 s, and at
        ' 14:00:10 gives -10 s.
        Return Today.Add(New TimeSpan(CInt(P(0)), CInt(P(1)), CInt(P(2)))) - Now
    End Function

    ''' <summary>
    ''' Each second every step counts down; a step that is reached speaks its title if its alert is
    ''' on, and flashes its countdown, once each.
    ''' </summary>
    Private Sub TCountDown_Tick(sender As Object, e As EventArgs) Handles TCountDown.Tick
        Dim Flash As New List(Of Integer)
        For N As Integer = 1 To 15
            Dim Left As TimeSpan = TimeLeft(N)
            If Left > TimeSpan.Zero Then
                TbCountDown(N).Text = Left.ToString("hh\:mm\:ss")
                Continue For
            End If
            TbCountDown(N).Text = ""
            ' VoiceDone is set before speaking, so a step speaks once until TbTime_TextChanged
            ' moves its time ahead again.
            If Not VoiceDone(N) Then
                VoiceDone(N) = True
                ' SpeakAsync keeps the tick from waiting for the speech.
                If CbAlert(N).Checked Then synthVoice.SpeakAsync(LaInfo(N).Text)
            End If
            ' A step reached while an earlier flash still runs waits for the next tick.
            If Not FlashDone(N) AndAlso Not BackgroundWorker.IsBusy Then
                FlashDone(N) = True
                Flash.Add(N)
            End If
        Next
        ' All steps reached on this tick flash together in one worker run.
        If Flash.Count > 0 Then BackgroundWorker.RunWorkerAsync(Flash)
    End Sub

    ''' <summary>
    ''' Alternates the colours of the reached steps' countdowns, on the form's thread.
    ''' </summary>
    Private Sub BackgroundWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker.DoWork
        ' Six passes at 250 ms apart, red on odd passes and black on even ones, give three red
        ' flashes over about 1.5 s, ending black.
        For K As Integer = 1 To 6
            For Each I As Integer In e.Argument
                ' Controls must be changed on the form's thread, so each colour is set through
                ' Invoke.
                Invoke(New TbCountDownDelegate(AddressOf SetCountDownColor), I, If(K Mod 2 = 1, Color.Red, Color.Black))
            Next
            Threading.Thread.Sleep(250)
        Next
    End Sub

    Private Sub SetCountDownColor(ByVal I As Integer, ByVal C As Color)
        TbCountDown(I).BackColor = C
    End Sub

    Private Async Sub bSend_Click(sender As Object, e As EventArgs) Handles bSend.Click
        Try
            Dim STREAM As NetworkStream
            ' Nothing is sent until the start time is complete.
            If tbStart.MaskFull Then
                ' With no client yet, the exception is swallowed by the outer catch.
                If client.Connected = False Then Return
                STREAM = client.GetStream
                ' The selected profile's XML is sent as a string in the text1 attribute. The
                ' server's ACK is read by the loop in Connect.
                Dim msg As XMessage = New XMessage(<TextMessage text1=<%= CSerialization.ToXElement(GlobalDatas.Profiles(CbProfile.SelectedItem)).ToString %>/>)
                Dim buffer As Byte() = msg.ToByteArray()
                Try
                    ' IO and disposed errors from a dropped connection are ignored, and the status
                    ' timer reconnects. Any other error is shown.
                    Await STREAM.WriteAsync(buffer, 0, buffer.Length)
                Catch ex As System.IO.IOException
                Catch ex As ObjectDisposedException
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Async Sub bStop_Click(sender As Object, e As EventArgs) Handles bStop.Click
        ' fStop asks for confirmation before stopping.
        Dim Res As DialogResult = fStop.ShowDialog
        If Res = DialogResult.OK Then
            Try
                Dim STREAM As NetworkStream
                ' 24:00:00 parses as a span of one day, so the first step falls at the coming
                ' midnight. The text change also refreshes every step.
                tbStart.Text = "24:00:00"
                GlobalDatas.Profiles(CbProfile.SelectedItem).StartTime = "24:00:00"
                ' Without a connection, the stop stays local to this form and profile.
                If client.Connected = False Then Return
                STREAM = client.GetStream
                Dim msg As XMessage = New XMessage(<TextMessage text1=<%= CSerialization.ToXElement(GlobalDatas.Profiles(CbProfile.SelectedItem)).ToString %>/>)
                Dim buffer As Byte() = msg.ToByteArray()
                Try
                    Await STREAM.WriteAsync(buffer, 0, buffer.Length)
                Catch ex As System.IO.IOException
                Catch ex As ObjectDisposedException
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            Catch ex As Exception
            End Try
        End If

    End Sub

End Class
