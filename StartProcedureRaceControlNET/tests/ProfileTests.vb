''' <summary>
''' Drives fMain's profile controls the way a user would. NewMain gives each test an empty profile
''' folder, Choose puts a profile in the list and selects it, and Answer's timer fills in the modal
''' dialog that a button click opens. Answer must therefore be called before the PerformClick whose
''' dialog it answers. Restart builds a new window on the same folder with an emptied profile list,
''' so whatever it lists was read back from storage.
''' </summary>
Public Class ProfileTests

    <Fact>
    Sub ChoosingAProfileFillsTheWindow()
        Using F As fMain = NewMain()
            ' The earlier profile has a third title "C" and the new one has none, so an empty
            ' LaInfo3 shows that choosing a profile clears fields rather than leaving old text in
            ' them.
            Choose(F, Profile("Other", "09:00:00", "A", "B", "C"))
            Dim P As CProfile = Profile("Race", "10:00:00", "Warning", "Start")
            P.TimeAdd(1) = "05:00"
            P.Alert(2) = True
            P.Show(1) = True
            Choose(F, P)
            Assert.Equal("10:00:00", F.tbStart.Text)
            Assert.Equal("Start", F.LaInfo2.Text)
            Assert.Equal("", F.LaInfo3.Text)
            Assert.Equal("05:00", F.TbPlus1.Text)
            Assert.Equal("00:00", F.TbPlus2.Text)
            Assert.False(F.CbAlert1.Checked)
            Assert.True(F.CbAlert2.Checked)
            Assert.True(F.CbShow1.Checked)
            Assert.False(F.CbShow2.Checked)
            ' The step 2 time is the start time plus gap 1: 10:00:00 + 05:00 = 10:05:00.
            Assert.Equal("10:05:00", F.TbTime2.Text)
        End Using
    End Sub

    <Fact>
    Sub AddProfileListsSelectsAndSavesTheNewProfile()
        Using F As fMain = NewMain()
            ' The same handler types a name and confirms it, so the new profile is created without
            ' a second dialog.
            Answer(Of DgInput)(Sub(D)
                                   D.TbAnswer.Text = "Race 2"
                                   D.BuYes.PerformClick()
                               End Sub)
            F.BuNewProfile.PerformClick()
            Assert.Equal("Race 2", F.CbProfile.SelectedItem)
            Assert.Equal("00:00", F.TbPlus1.Text)
        End Using
        Using F As fMain = Restart()
            ' The new folder from NewMain held nothing else, so "Race 2" can only be here because
            ' adding it saved the list.
            Assert.Equal({"Race 2"}, F.CbProfile.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Sub AddProfileRefusesAnEmptyOrUsedNameAndCancelAddsNothing()
        Using F As fMain = NewMain()
            Choose(F, Profile("Race", "10:00:00"))
            Dim Results As New List(Of DialogResult)
            ' All three attempts happen in one dialog: an empty name, then "Race", which is
            ' already taken, and finally BuNo. A DialogResult still at None after each Yes means
            ' the dialog refused the name and stayed open.
            Answer(Of DgInput)(Sub(D)
                                   D.TbAnswer.Text = ""
                                   D.BuYes.PerformClick()
                                   Results.Add(D.DialogResult)
                                   D.TbAnswer.Text = "Race"
                                   D.BuYes.PerformClick()
                                   Results.Add(D.DialogResult)
                                   D.BuNo.PerformClick()
                               End Sub)
            F.BuNewProfile.PerformClick()
            Assert.Equal({DialogResult.None, DialogResult.None}, Results.ToArray)
            Assert.Equal({"Race"}, GlobalDatas.Profiles.Keys)
            Assert.Equal({"Race"}, F.CbProfile.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Sub DeleteProfileRemovesItAndTheNextStartDoesNotBringItBack()
        Using F As fMain = NewMain()
            Choose(F, Profile("Keep", "09:00:00", "A"))
            Choose(F, Profile("Race", "10:00:00", "B"))
            ' Both profiles are written to storage first, so "Keep" alone after Restart proves the
            ' deletion saved the list again, not just that nothing was stored.
            CSerialization.Serialize(GlobalDatas.Profiles.Values.ToList, "Profiles")
            Answer(Of DgQuestion)(Sub(D)
                                      ' Mixed case is expected to confirm, so the typed word is
                                      ' matched without regard to case.
                                      D.TbAnswer.Text = "dELETE"
                                      D.BuYes.PerformClick()
                                  End Sub)
            ' "Race" was chosen last, so the selected profile is the one deleted.
            F.BuDeleteProfile.PerformClick()
            Assert.Equal({"Keep"}, F.CbProfile.Items.Cast(Of String))
        End Using
        Using F As fMain = Restart()
            Assert.Equal({"Keep"}, F.CbProfile.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Sub DeleteProfileKeepsItOnAWrongAnswerAndOnCancel()
        Using F As fMain = NewMain()
            Choose(F, Profile("Race", "10:00:00", "B"))
            Dim Shown As String = Nothing, Result As DialogResult
            Answer(Of DgQuestion)(Sub(D)
                                      ' A wrong confirmation replaces the typed text with "Error"
                                      ' and keeps the dialog open, which is what Shown and Result
                                      ' capture before BuNo cancels.
                                      D.TbAnswer.Text = "Delete it"
                                      D.BuYes.PerformClick()
                                      Shown = D.TbAnswer.Text
                                      Result = D.DialogResult
                                      D.BuNo.PerformClick()
                                  End Sub)
            F.BuDeleteProfile.PerformClick()
            Assert.Equal("Error", Shown)
            Assert.Equal(DialogResult.None, Result)
            Assert.Equal({"Race"}, F.CbProfile.Items.Cast(Of String))
            Assert.True(GlobalDatas.Profiles.ContainsKey("Race"))
        End Using
    End Sub

    <Fact>
    Sub EditThenSaveStoresTheEditsAndKeepsThemAcrossAStart()
        Using F As fMain = NewMain()
            Choose(F, Profile("Race", "10:00:00", "Warning"))
            F.BuEdit.PerformClick()
            Assert.False(F.LaInfo1.ReadOnly)
            Assert.False(F.TbPlus1.ReadOnly)
            F.LaInfo2.Text = "Start"
            F.TbPlus1.Text = "04:00"
            F.CbAlert2.Checked = True
            ' After Save, the alert check boxes are hidden again, just as outside edit mode.
            F.BuSave.PerformClick()
            Assert.True(F.LaInfo1.ReadOnly)
            Assert.False(F.CbAlert2.Visible)
            Assert.True(F.BuEdit.Visible)
            Assert.False(F.BuSave.Visible)
        End Using
        ' These values are read from storage, not from the window.
        Using F As fMain = Restart()
            Dim P As CProfile = GlobalDatas.Profiles("Race")
            Assert.Equal("Start", P.Title(2))
            Assert.Equal("04:00", P.TimeAdd(1))
            Assert.True(P.Alert(2))
        End Using
    End Sub

    <Fact>
    Sub EditThenCancelBringsBackTheStoredProfile()
        Using F As fMain = NewMain()
            Choose(F, Profile("Race", "10:00:00", "Warning"))
            F.BuEdit.PerformClick()
            F.LaInfo1.Text = "Changed"
            F.LaInfo2.Text = "New step"
            F.TbPlus1.Text = "09:00"
            ' Cancel restores the window from GlobalDatas.Profiles, which the edits never reached.
            ' Gap 1 goes back to 00:00, so step 2's time falls back to the start time. Step 2 has
            ' no title, so it is hidden again.
            F.BuCancel.PerformClick()
            Assert.Equal("Warning", F.LaInfo1.Text)
            Assert.Equal("00:00", F.TbPlus1.Text)
            Assert.Equal("10:00:00", F.TbTime2.Text)
            Assert.True(F.LaInfo1.ReadOnly)
            Assert.False(F.LaInfo2.Visible)
            Assert.True(F.BuEdit.Visible)
            Assert.Equal("Warning", GlobalDatas.Profiles("Race").Title(1))
        End Using
    End Sub

    <Fact>
    Sub EmptyingATitleClearsItsAlertAndShowFlags()
        Using F As fMain = NewMain()
            Dim P As CProfile = Profile("Race", "10:00:00", "Warning")
            P.Alert(1) = True
            P.Show(1) = True
            Choose(F, P)
            F.BuEdit.PerformClick()
            ' No Save is needed: clearing the title unchecks both boxes at once while still in
            ' edit mode.
            F.LaInfo1.Text = ""
            Assert.False(F.CbAlert1.Checked)
            Assert.False(F.CbShow1.Checked)
        End Using
    End Sub

End Class
