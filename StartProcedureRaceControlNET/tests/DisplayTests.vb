Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The test's own listener on this machine plays the display server.
''' </summary>
Public Class DisplayTests
    Implements IDisposable

    ''' <summary>
    ''' Port 55001 is fMain's portNumber, so the form connects to this listener.
    ''' </summary>
    Private ReadOnly Listener As New TcpListener(IPAddress.Loopback, 55001)

    Public Sub New()
        ' The form connects to the IP setting, so each test starts aimed at this listener.
        Settings.IP = "127.0.0.1"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit makes a new instance for each test and disposes it, so stopping here frees the
        ' port for the next test.
        Listener.Stop()
    End Sub

    Private Function Accept() As TcpClient
        Dim Pending As Task(Of TcpClient) = Listener.AcceptTcpClientAsync
        ' A form that never connects fails this assertion instead of blocking on Result.
        Assert.True(WaitFor(Function() Pending.IsCompleted))
        Return Pending.Result
    End Function

    Private Shared Function ReadFrame(ByVal Server As TcpClient) As XElement
        Dim Received As New List(Of Byte)
        Dim Data(4095) As Byte
        Do
            Dim Read As Task(Of Integer) = Server.GetStream.ReadAsync(Data, 0, Data.Length)
            Assert.True(WaitFor(Function() Read.IsCompleted))
            Assert.NotEqual(0, Read.Result)
            Received.AddRange(Data.Take(Read.Result))
        Loop Until XMessage.IsMessageComplete(Received)
        Dim Frame As XElement = XMessage.FromByteArray(Received.ToArray).Element
        Assert.Equal("TextMessage", Frame.Name.LocalName)
        ' text1 holds the profile as XML text, so it is parsed again into the profile element.
        Return XElement.Parse(Frame.@text1)
    End Function

    Private Shared Function Frame(ByVal Text As String) As Byte()
        Return New XMessage(<TextMessage text1=<%= Text %>/>).ToByteArray
    End Function

    Private Shared Sub Reply(ByVal Server As TcpClient, ByVal Text As String)
        Dim Bytes As Byte() = Frame(Text)
        Server.GetStream.Write(Bytes, 0, Bytes.Length)
    End Sub

    <Fact>
    Sub SendToDisplayGivesOneFrameWithTheProfileAndTheAnswerShowsInTheStatus()
        Listener.Start()
        Using F As fMain = NewMain(), Server As TcpClient = Accept()
            Choose(F, Profile("Race", "10:00:00", "Warning"))
            ' After the profile is chosen, the status reads not sent, because any time change sets
            ' it.
            Assert.Equal("Procedure not sended", F.tsslReceived.Text)
            F.bSend.PerformClick()
            Dim Sent As XElement = ReadFrame(Server)
            ' Nothing waiting after the frame shows that one click sent a single frame.
            Assert.Equal(0, Server.Available)
            Assert.Equal("Race", Sent.<Name>.Value)
            Assert.Equal("10:00:00", Sent.<StartTime>.Value)
            ' Index 1 of the Title array is the first step, because index 0 is the unused slot.
            Assert.Equal("Warning", Sent.<Title>.Elements()(1).Value)
            Reply(Server, "ACK")
            Assert.True(WaitFor(Function() F.tsslReceived.Text = "Procedure received by server"))
            Reply(Server, "Screen 2 is off")
            Assert.True(WaitFor(Function() F.tsslReceived.Text = "Screen 2 is off"))
            ' Two answers in one read, and a third that the same read begins and the next ends.
            Dim Three As Byte() = Frame("Screen 1 is off").Concat(Frame("ACK")).Concat(Frame("Screen 3 is off")).ToArray
            ' Holding back the last four bytes leaves the third frame incomplete, so the status
            ' stops at the second frame's ACK.
            Server.GetStream.Write(Three, 0, Three.Length - 4)
            Assert.True(WaitFor(Function() F.tsslReceived.Text = "Procedure received by server"))
            ' The remaining four bytes complete the third frame, and only then does its text reach
            ' the status.
            Server.GetStream.Write(Three, Three.Length - 4, 4)
            Assert.True(WaitFor(Function() F.tsslReceived.Text = "Screen 3 is off"))
        End Using
    End Sub

    <Fact>
    Sub ClearScreensSendsTheProfileAtMidnightAndCancelChangesNothing()
        Listener.Start()
        Using F As fMain = NewMain(), Server As TcpClient = Accept()
            Choose(F, Profile("Race", "10:00:00", "Warning"))
            ' The answer is given before the click because ShowDialog blocks until the dialog
            ' closes.
            Answer(Of fStop)(Sub(D) D.Cancel_Button.PerformClick())
            F.bStop.PerformClick()
            ' bStop changes the start time only on OK, so Cancel leaves the stored time as it was.
            Assert.Equal("10:00:00", GlobalDatas.Profiles("Race").StartTime)
            Answer(Of fStop)(Sub(D) D.OK_Button.PerformClick())
            F.bStop.PerformClick()
            Assert.Equal("24:00:00", F.tbStart.Text)
            Assert.Equal("24:00:00", ReadFrame(Server).<StartTime>.Value)
        End Using
    End Sub

    <Fact>
    Sub WithoutAServerTheStatusSaysNotConnectedAndOneConnectionFollowsOnceOneListens()
        Using F As fMain = NewMain()
            ' With nothing listening, each connection attempt fails and the status tick reports
            ' not connected.
            Assert.True(WaitFor(Function() F.tsslConnection.Text = "Not connected to 127.0.0.1"))
            Listener.Start()
            Using Server As TcpClient = Accept()
                Assert.True(WaitFor(Function() F.tsslConnection.Text = "Connected to 127.0.0.1"))
                Pump(1.5)
                ' No second pending connection after the wait shows that the tick starts no new
                ' Connect while one is running.
                Assert.False(Listener.Pending)
            End Using
        End Using
    End Sub

    <Fact>
    Sub TheServerDialogSavesTheAddressAndTheVoiceAndConnectsThereAndCancelChangesNothing()
        Settings.IP = "127.0.0.2"
        Settings.Voice = ""
        Listener.Start()
        Try
            Using F As fMain = NewMain()
                Dim Shown As String = Nothing, ShownVoice As String = Nothing, Voice As String = Nothing
                Answer(Of DgIP)(Sub(D)
                                    Shown = D.TbAnswer.Text
                                    D.TbAnswer.Text = "127.0.0.1"
                                    D.CbVoices.SelectedIndex = 0
                                    Voice = D.CbVoices.SelectedItem
                                    D.BuYes.PerformClick()
                                End Sub)
                F.bIP.PerformClick()
                Assert.Equal("127.0.0.2", Shown)
                Assert.NotNull(Voice)
                Assert.Equal("127.0.0.1", Settings.IP)
                Assert.Equal(Voice, Settings.Voice)
                Using Server As TcpClient = Accept()
                    Answer(Of DgIP)(Sub(D)
                                        Shown = D.TbAnswer.Text
                                        ShownVoice = D.CbVoices.SelectedItem
                                        D.TbAnswer.Text = "127.0.0.3"
                                        D.BuNo.PerformClick()
                                    End Sub)
                    F.bIP.PerformClick()
                    Assert.Equal("127.0.0.1", Shown)
                    Assert.Equal(Voice, ShownVoice)
                    Assert.Equal("127.0.0.1", Settings.IP)
                    Pump(1.2)
                    Assert.Equal("Connected to 127.0.0.1", F.tsslConnection.Text)
                End Using
            End Using
        Finally
            ' Reset restores the default settings, so the address and voice written here do not
            ' carry into other tests.
            Settings.Reset()
        End Try
    End Sub

End Class
