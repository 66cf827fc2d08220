' Stand-in for the display server, which is not part of this project: it listens on 127.0.0.1 port
' 55001, prints each procedure that the program sends in an XMessage frame (profile name, start
' time, each step's title and gap) and answers ACK. A frame whose text1 is not a profile gets an
' answer that says why instead.
Imports System.Net
Imports System.Net.Sockets

Module DisplayServer

    Sub Main()
        Dim Listener As New TcpListener(IPAddress.Loopback, 55001)
        Listener.Start()
        Console.WriteLine("Display server stand-in listening on 127.0.0.1:55001")
        Do
            Dim Client As TcpClient = Listener.AcceptTcpClient()
            Task.Run(Sub() Serve(Client))
        Loop
    End Sub

    Private Sub Serve(ByVal Client As TcpClient)
        Using Client
            Dim Stream As NetworkStream = Client.GetStream
            Dim Received As New List(Of Byte)
            Dim Data(Client.ReceiveBufferSize - 1) As Byte
            Do
                Dim Read As Integer = Stream.Read(Data, 0, Data.Length)
                If Read <= 0 Then Return
                Received.AddRange(Data.Take(Read))
                ' Each complete frame at the front is answered in turn.
                Do
                    Dim Message As XMessage = XMessage.TakeMessage(Received)
                    If Message Is Nothing Then Exit Do
                    Dim Answer As String = Show(Message)
                    Dim Reply As Byte() = New XMessage(<TextMessage text1=<%= Answer %>/>).ToByteArray
                    Stream.Write(Reply, 0, Reply.Length)
                Loop
            Loop
        End Using
    End Sub

    ''' <summary>
    ''' Prints the procedure that text1 holds and answers ACK, or answers why it holds none.
    ''' </summary>
    Private Function Show(ByVal Message As XMessage) As String
        Dim Profile As XElement
        Try
            Profile = XElement.Parse(Message.Element.@text1)
        Catch ex As Exception
            Return "Not a procedure: text1 is not XML"
        End Try
        If Profile.Name.LocalName <> "CProfile" Then Return "Not a procedure: <" & Profile.Name.LocalName & "> is not a profile"
        Dim Titles As String() = Profile.<Title>.Elements.Select(Function(E) E.Value).ToArray
        Dim Gaps As String() = Profile.<TimeAdd>.Elements.Select(Function(E) E.Value).ToArray
        Console.WriteLine("Procedure """ & Profile.<Name>.Value & """ starting at " & Profile.<StartTime>.Value)
        For N As Integer = 1 To Titles.Length - 1
            Console.WriteLine("  " & N & ". " & Titles(N) & If(N < Gaps.Length, "  then +" & Gaps(N), ""))
        Next
        Return "ACK"
    End Function

End Module
