''' <summary>
''' Drives a real fMain with a profile timed seconds from now, taking console output as spoken text
''' and recording each colour change of the countdown boxes. One test checks that reaching two steps
''' speaks only the alerted one and flashes both boxes alike. The other checks that a step already
''' passed at load stays silent and unflashed until a later start time rearms it.
''' </summary>
Public Class CountdownTests

    ''' <summary>
    ''' Runs the test while keeping what the synthesizer speaks, one text a line.
    ''' </summary>
    Private Shared Function Spoken(ByVal Test As Action) As String()
        Dim Before As System.IO.TextWriter = Console.Out
        Dim Writer As New System.IO.StringWriter
        Console.SetOut(Writer)
        Try
            Test()
        Finally
            Console.SetOut(Before)
        End Try
        ' RemoveEmptyEntries makes a run in which nothing is spoken give an empty array, not one
        ' empty string.
        Return Writer.ToString.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Shared Function ColourChanges(ByVal Box As Control) As List(Of Color)
        Dim Changes As New List(Of Color)
        AddHandler Box.BackColorChanged, Sub() Changes.Add(Box.BackColor)
        Return Changes
    End Function

    <Fact>
    Sub AReachedStepIsSpokenWithItsAlertOnAndFlashedOnce()
        Using F As fMain = NewMain()
            Dim P As CProfile = Profile("Race", Now.AddSeconds(3).ToString("HH:mm:ss"), "Warning", "Silent")
            P.Alert(1) = True
            Dim Flash1 As List(Of Color) = ColourChanges(F.TbCountDown1), Flash2 As List(Of Color) = ColourChanges(F.TbCountDown2)
            Dim Texts() As String = Spoken(Sub()
                                               Choose(F, P)
                                               Assert.True(WaitFor(Function() F.TbCountDown1.MaskFull, 2))
                                               Assert.True(WaitFor(Function() Field(F, "VoiceDone")(1) AndAlso Field(F, "FlashDone")(2), 6))
                                               Pump(3)
                                           End Sub)
            Assert.Equal({"Warning"}, Texts)
            Assert.True(Field(F, "VoiceDone")(2))
            ' The worker sets one colour per pass, with K from 1 to 6, so there are six changes
            ' alternating red and black.
            Assert.Equal(6, Flash1.Count)
            Assert.Equal(Flash1, Flash2)
            Assert.Contains(Color.Red, Flash1)
            Assert.False(F.TbCountDown1.MaskFull)
        End Using
    End Sub

    <Fact>
    Sub AStepPassedWhenLoadedStaysSilentAndANewTimeRearmsIt()
        Using F As fMain = NewMain()
            ' A minute in the past means the step is already reached at load, so its flags are set
            ' at once.
            Dim P As CProfile = Profile("Race", Now.AddMinutes(-1).ToString("HH:mm:ss"), "Warning")
            P.Alert(1) = True
            Dim Flash As List(Of Color) = ColourChanges(F.TbCountDown1)
            Dim Texts() As String = Spoken(Sub()
                                               Choose(F, P)
                                               Pump(2.5)
                                           End Sub)
            Assert.Empty(Texts)
            Assert.Empty(Flash)
            Assert.False(F.TbCountDown1.MaskFull)
            F.tbStart.Text = Now.AddSeconds(30).ToString("HH:mm:ss")
            ' Setting tbStart reaches TbTime1's change handler, which clears both flags because
            ' the new time is still ahead.
            Assert.False(Field(F, "VoiceDone")(1))
            Assert.False(Field(F, "FlashDone")(1))
            Assert.True(WaitFor(Function() F.TbCountDown1.Text.StartsWith("00:00:"), 2))
        End Using
    End Sub

End Class
