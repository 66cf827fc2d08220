''' <summary>
''' Checks XMessage framing: a frame from ToByteArray counts as complete only when every byte is
''' present, its length byte matches and its final byte is intact.
''' </summary>
Public Class XMessageTests

    Private ReadOnly Frame As Byte() = New XMessage(<TextMessage text1="ACK"/>).ToByteArray

    <Fact>
    Sub AFrameSplitOverSeveralReadsIsCompleteOnlyWhenWhole()
        ' Every proper prefix, the empty one included, is incomplete.
        For Length As Integer = 0 To Frame.Length - 1
            Assert.False(XMessage.IsMessageComplete(Frame.Take(Length)))
        Next
        Assert.True(XMessage.IsMessageComplete(Frame))
        Assert.Equal("ACK", XMessage.FromByteArray(Frame).Element.@text1)
    End Sub

    <Fact>
    Sub AWrongLengthOrAMissingEndByteIsNotComplete()
        Dim WrongLength As Byte() = Frame.ToArray
        ' Changing byte 1 must make the frame incomplete.
        WrongLength(1) = CByte(WrongLength(1) + 1)
        Assert.False(XMessage.IsMessageComplete(WrongLength))
        ' Same length, but with the final byte zeroed.
        Assert.False(XMessage.IsMessageComplete(Frame.Take(Frame.Length - 1).Concat({CByte(0)})))
    End Sub

End Class
