''' <summary>
''' Checks what happens when the program starts. Program.Main is gated by the license splash.
''' Profiles saved in the folder come back into the list. Step times are derived from the start time
''' and gaps, and steps without a title are shown or hidden according to edit mode.
''' </summary>
Public Class StartTests

    <Fact>
    Sub WithoutALicenseTheSplashAsksForAKeyAndTheProgramDoesNotOpen()
        ' Program.Main builds its own window, so the folder is set here instead of through
        ' NewMain.
        CSerialization.Folder = System.IO.Path.Combine(System.IO.Path.GetTempPath, "sprc-tests", Guid.NewGuid.ToString)
        Dim Status As String = Nothing, Validity As String = Nothing, KeyAsked As Boolean, Activated As Boolean = True
        Answer(Of FmSplash)(Sub(Splash)
                                Status = Splash.LaStatus.Text
                                Validity = Splash.LaValid.Text
                                KeyAsked = Splash.TbKey.Visible AndAlso Splash.BuActivate.Visible
                                ' The key is checked while the splash is still open; with no key
                                ' entered it must fail.
                                Activated = GlobalDatas.Main.ActivateLicense
                                Splash.Close()
                            End Sub)
        Dim Opened As Boolean = False
        ' If fMain opens anyway, this timer closes it and records the fact, so a wrong outcome
        ' fails the test instead of leaving it hanging.
        Dim Guard As Timer = Answer(Of fMain)(Sub(F)
                                                   Opened = True
                                                   F.Close()
                                               End Sub)
        Program.Main()
        Guard.Dispose()
        ' Program.Main leaves its window in GlobalDatas.Main, and it is released here even though
        ' it was never shown.
        GlobalDatas.Main.Dispose()
        Assert.Equal("License is not activated", Status)
        Assert.Equal("Please enter a valid license key", Validity)
        Assert.True(KeyAsked)
        Assert.False(Activated)
        Assert.False(Opened)
        Assert.True(GlobalDatas.Main.License Is Nothing OrElse Not GlobalDatas.Main.License.Valid)
    End Sub

    <Fact>
    Sub SavedProfilesComeBackAtTheStart()
        ' Only the folder is needed, so the window stays hidden and the profile is stored directly
        ' with Serialize.
        Using F As fMain = NewMain(False)
            Dim P As CProfile = Profile("Race 1", "10:00:00", "Warning", "Start")
            P.TimeAdd(1) = "05:30"
            P.Alert(1) = True
            CSerialization.Serialize(New List(Of CProfile) From {P}, "Profiles")
        End Using
        Using F As fMain = Restart()
            Assert.Equal({"Race 1"}, F.CbProfile.Items.Cast(Of String))
            Dim Back As CProfile = GlobalDatas.Profiles("Race 1")
            Assert.Equal("10:00:00", Back.StartTime)
            Assert.Equal("Start", Back.Title(2))
            Assert.Equal("05:30", Back.TimeAdd(1))
            ' A gap that was never set comes back as "00:00".
            Assert.Equal("00:00", Back.TimeAdd(2))
            Assert.True(Back.Alert(1))
        End Using
    End Sub

    <Fact>
    Sub TheStartTimeGivesTheStepTimesThroughTheGaps()
        Using F As fMain = NewMain()
            ' Gaps add up step by step: 10:00:00 + 05:30 = 10:05:30, then + 04:00 = 10:09:30.
            Dim P As CProfile = Profile("Race", "10:00:00", "Warning", "Preparatory", "Start")
            P.TimeAdd(1) = "05:30"
            P.TimeAdd(2) = "04:00"
            Choose(F, P)
            Assert.Equal("10:00:00", F.TbTime1.Text)
            Assert.Equal("10:05:30", F.TbTime2.Text)
            Assert.Equal("10:09:30", F.TbTime3.Text)
            ' Times wrap past midnight: 23:55:00 + 10:00 = 00:05:00. The new start time is written
            ' straight into the stored profile without Save.
            F.tbStart.Text = "23:55:00"
            F.TbPlus1.Text = "10:00"
            Assert.Equal("00:05:00", F.TbTime2.Text)
            Assert.Equal("23:55:00", GlobalDatas.Profiles("Race").StartTime)
        End Using
    End Sub

    <Fact>
    Sub AStepWithoutATitleIsHiddenOutsideEditModeAndShownInIt()
        Using F As fMain = NewMain()
            ' Only step 1 has a title, so step 2 and gap 1, which leads to it, are hidden. The
            ' alert box stays hidden outside edit mode even for a titled step.
            Choose(F, Profile("Race", "10:00:00", "Warning"))
            Assert.True(F.LaInfo1.Visible)
            Assert.False(F.LaInfo2.Visible)
            Assert.False(F.TbTime2.Visible)
            Assert.False(F.TbCountDown2.Visible)
            Assert.False(F.TbPlus1.Visible)
            Assert.False(F.CbAlert1.Visible)
            F.BuEdit.PerformClick()
            Assert.True(F.LaInfo2.Visible)
            Assert.True(F.TbPlus1.Visible)
            Assert.True(F.CbAlert2.Visible)
        End Using
    End Sub

End Class
