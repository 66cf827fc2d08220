Imports System.Text

''' <summary>
''' This class implements the communication protocol.
''' It basically contains some XElement.
''' </summary>
Public Class XMessage
    ' Here are the communication protocol bytes
    Private Const SOH As Byte = 1
    Private Const EOF As Byte = 4

    Public Property Element As XElement

    ''' <summary>
    ''' A frame is SOH, a 4-byte payload length, the UTF-8 payload and EOF. A 10-byte payload gives
    ''' 16 bytes.
    ''' </summary>
    Public Shared Function IsMessageComplete(data As IEnumerable(Of Byte)) As Boolean
        Dim length As Integer = data.Count
        If length > 5 AndAlso data(0) = SOH AndAlso data(length - 1) = EOF Then
            ' The length in bytes 1 to 4 is read in this machine's byte order, the same order
            ' ToByteArray writes.
            Return BitConverter.ToInt32(data.ToArray, 1) = length - 6
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Takes the complete frame at the front of the bytes off them and gives its message, or
    ''' Nothing while that frame is incomplete. A read can end one frame and begin the next.
    ''' </summary>
    Public Shared Function TakeMessage(data As List(Of Byte)) As XMessage
        If data.Count <= 5 Then Return Nothing
        Dim Frame As Byte() = data.Take(BitConverter.ToInt32(data.ToArray, 1) + 6).ToArray
        If Not IsMessageComplete(Frame) Then Return Nothing
        data.RemoveRange(0, Frame.Length)
        Return FromByteArray(Frame)
    End Function

    Public Shared Function FromByteArray(ByVal data As Byte()) As XMessage
        ' Expects a complete frame and skips the 5 header bytes and the trailing EOF.
        Return New XMessage(XElement.Parse(Encoding.UTF8.GetString(data, 5, data.Length - 6)))
    End Function

    Public Function ToByteArray() As Byte()
        Dim ByteList As New List(Of Byte)
        Dim MessageBytes As Byte() = Encoding.UTF8.GetBytes(Element.ToString)
        ByteList.Add(SOH)
        ByteList.AddRange(BitConverter.GetBytes(MessageBytes.Length))
        ByteList.AddRange(MessageBytes)
        ByteList.Add(EOF)
        Return ByteList.ToArray
    End Function

    Public Sub New(xml As XElement)
        Element = xml
    End Sub
End Class
