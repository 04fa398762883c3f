''' <summary>
''' Plays the Secret Door game: intros, menu, three levels and the key round. Choose checks the
''' single choice showing an exact text, and Improper builds the expected answer from whole,
''' numerator and denominator labels. Timer-driven steps run inside WaitUntil. When a message
''' appears only after an animation, WaitUntil runs inside Messages so its closer is still running.
''' </summary>
Public Class SecretDoorTests
    Inherits FormTest

    ''' <summary>Checks the choice whose text is answer; fails unless exactly one choice shows it.</summary>
    Private Shared Sub Choose(answer As String, ParamArray choices As RadioButton())
        Dim rb = choices.Single(Function(c) c.Text = answer)
        rb.Checked = True
    End Sub

    Private Shared Function Improper(whole As Label, top As Label, bottom As Label) As String
        ' Labels 2, 3 and 4 give 2 * 4 + 3 = 11, as text that must match a choice exactly.
        Return CStr(CInt(whole.Text) * CInt(bottom.Text) + CInt(top.Text))
    End Function

    <Fact>
    Public Sub MapOpensIntroWithPlayerThenMenuWhoseButtonsOpenLevelsAndMap()
        ' Runs both players with a fresh map, checking the intro's name and picture each time.
        For Each p In {1, 2}
            person = p
            Dim map As New TreasureMap
            map.Show()
            map.btnsecretdoor.PerformClick()
            Dim intro = Shown(Of SecretDoorIntro)()
            Assert.Equal(If(p = 1, "Anna,", "Jean,"), intro.lblname.Text)
            Assert.Equal(p = 1, intro.pbanna.Visible)
            Assert.Equal(p = 2, intro.pbjean.Visible)
            intro.btngo.PerformClick()
            Assert.False(intro.Visible)
        Next
        ' The menu was opened by the second intro's Go.
        Dim menu = Shown(Of SecretDoor)()
        menu.btnlevel1.PerformClick()
        Shown(Of SecretDoorLevel1)().btnsecretdoor.PerformClick()
        Shown(Of SecretDoor)().btnlevel2.PerformClick()
        Shown(Of SecretDoorLevel2)().btnsecretdoor.PerformClick()
        Shown(Of SecretDoor)().btnlevel3.PerformClick()
        ' Level 3 shows its own menu instance, so Shown finds whichever menu is visible rather
        ' than a fixed one.
        Shown(Of SecretDoorLevel3)().btnsecretdoor.PerformClick()
        Shown(Of SecretDoor)().btnmap.PerformClick()
        Assert.NotNull(Shown(Of TreasureMap)())
        ' No menu may stay visible once the map button is clicked.
        Assert.Null(Shown(Of SecretDoor)())
    End Sub

    <Fact>
    Public Sub MenuLockAnimationRunsToTheOpenDoorAndStartsAgain()
        ' The menu's timers run by themselves; the last wait sees lock1 again after the door
        ' hides, so the loop restarts.
        Dim menu As New SecretDoor
        menu.Show()
        WaitUntil(Function() menu.lock1.Visible)
        WaitUntil(Function() menu.lock4.Visible)
        WaitUntil(Function() menu.pbopen.Visible AndAlso Not menu.lock4.Visible)
        WaitUntil(Function() menu.lock1.Visible AndAlso Not menu.pbopen.Visible)
    End Sub

    <Fact>
    Public Sub Level1RightAnswerOpensTheDoorWrongOrNoneSaysSoTryClears()
        Dim f As New SecretDoorLevel1
        f.Show()
        Dim right = Improper(f.lblwhole, f.lbltop, f.lblbottom)
        ' All three choices share the question's denominator and differ only in the numerator
        ' text.
        Assert.Equal({f.lblbottom.Text, f.lblbottom.Text, f.lblbottom.Text}, {f.lblden1.Text, f.lblden2.Text, f.lblden3.Text})
        ' With nothing checked the answer is incorrect.
        Assert.Equal({"Sorry, thats incorrect."}, Messages(Sub() f.btnanswer.PerformClick()))
        Choose(right, f.rblock1, f.rblock2, f.rblock3)
        ' Picks a wrong choice while the right one is still the only checked button.
        Dim wrong = {f.rblock1, f.rblock2, f.rblock3}.First(Function(c) Not c.Checked)
        ' The message appears only when the timer chain ends, so WaitUntil runs inside Messages.
        Assert.Equal({"That's Correct!"}, Messages(Sub()
                                                       f.btnanswer.PerformClick()
                                                       WaitUntil(Function() f.pbopen.Visible)
                                                   End Sub))
        wrong.Checked = True
        Assert.Equal({"Sorry, thats incorrect."}, Messages(Sub() f.btnanswer.PerformClick()))
        f.btntry.PerformClick()
        ' Try hides the open door and clears the choice; the new question must again have one
        ' right choice.
        Assert.False(f.pbopen.Visible)
        Assert.False(f.rblock1.Checked Or f.rblock2.Checked Or f.rblock3.Checked)
        Choose(Improper(f.lblwhole, f.lbltop, f.lblbottom), f.rblock1, f.rblock2, f.rblock3)
    End Sub

    <Fact>
    Public Sub Level2NeedsBothLocksAndNamesTheWrongOne()
        Dim f As New SecretDoorLevel2
        f.Show()
        Dim lock1 = {f.rblock1, f.rblock2, f.rblock3}
        Dim lock2 = {f.rbcomb1, f.rbcomb2, f.rbcomb3}
        ' Level 2 has two questions, one per lock, with separate labels.
        Dim right1 = Improper(f.lblwhole1, f.lblnum, f.lblden4)
        Dim right2 = Improper(f.lblwhole2, f.lbltop, f.lblbot1)
        Assert.Equal({"Sorry, those are both incorrect. The secret door can not be opened."}, Messages(Sub() f.btnanswer.PerformClick()))
        Choose(right1, lock1)
        Assert.Equal({"Good work unlocking the first lock, but the second fraction combination was not correct."}, Messages(Sub() f.btnanswer.PerformClick()))
        ' Checking another first-lock choice replaces the right one, leaving only the second lock
        ' right.
        lock1.First(Function(c) c.Text <> right1).Checked = True
        Choose(right2, lock2)
        Assert.Equal({"Good work unlocking the second lock, but the first fraction combination was not correct."}, Messages(Sub() f.btnanswer.PerformClick()))
        Choose(right1, lock1)
        Assert.Equal({"Great work! You have unlocked both locks!"}, Messages(Sub()
                                                                                f.btnanswer.PerformClick()
                                                                                WaitUntil(Function() f.pbopen.Visible)
                                                                            End Sub))
        ' Try clears both locks and the door.
        f.btntry.PerformClick()
        Assert.False(f.pbopen.Visible)
        Assert.False(lock1.Concat(lock2).Any(Function(c) c.Checked))
        Choose(Improper(f.lblwhole1, f.lblnum, f.lblden4), lock1)
        Choose(Improper(f.lblwhole2, f.lbltop, f.lblbot1), lock2)
    End Sub

    <Fact>
    Public Sub Level3AsksTheMixedNumberOfAnImproperFraction()
        Dim f As New SecretDoorLevel3
        f.Show()
        Dim choices = {f.rblock1, f.rblock2, f.rblock3}
        ' Twenty fresh questions check that the three texts always differ and one matches the
        ' mixed number.
        For i = 1 To 20
            Dim top = CInt(f.lbltop.Text), bottom = CInt(f.lblbottom.Text)
            ' For 19/5 this is "3  4/5", with two spaces as the level writes it.
            Dim right = (top \ bottom) & "  " & (top Mod bottom) & "/" & bottom
            Assert.Equal(3, choices.Select(Function(c) c.Text).Distinct().Count())
            Choose(right, choices)
            ' Only the first question is answered; later ones test Try alone.
            If i = 1 Then
                choices.First(Function(c) Not c.Checked).Checked = True
                Assert.Equal({"Sorry, thats incorrect."}, Messages(Sub() f.btnanswer.PerformClick()))
                Choose(right, choices)
                Assert.Equal({"That's Correct!"}, Messages(Sub()
                                                               f.btnanswer.PerformClick()
                                                               WaitUntil(Function() f.pbopen.Visible)
                                                           End Sub))
            End If
            f.btntry.PerformClick()
            Assert.False(f.pbopen.Visible)
            Assert.False(choices.Any(Function(c) c.Checked))
        Next
    End Sub

    ''' <summary>Starts the key round from the menu and answers question n right when answer(n) is 1, wrong when 2, not at all when 0.</summary>
    Private Shared Function PlayKeyRound(ParamArray answer As Integer()) As SecretDoorKey
        Dim menu As New SecretDoor
        menu.Show()
        menu.btnkey.PerformClick()
        Dim key = Shown(Of SecretDoorKey)()
        key.btnstart.PerformClick()
        Dim choices = {key.rbans1, key.rbans2, key.rbans3}
        For Each a In answer
            ' Every key question's choices share the fraction's denominator.
            Assert.Equal({key.lblfrac2.Text, key.lblfrac2.Text, key.lblfrac2.Text}, {key.lblans1.Text, key.lblans2.Text, key.lblans3.Text})
            Dim right = Improper(key.lblwhole, key.lblfrac1, key.lblfrac2)
            If a = 1 Then Choose(right, choices)
            ' Code 2 checks the first wrong choice; 0 checks none.
            If a = 2 Then choices.First(Function(c) c.Text <> right).Checked = True
            key.btnnext.PerformClick()
        Next
        Assert.False(key.btnnext.Visible)
        Return key
    End Function

    <Fact>
    Public Sub KeyRoundFiveRightGivesKey2AndAKey()
        ' Starting keys at 1 shows that the round adds one key.
        keys = 1
        Dim key = PlayKeyRound(1, 1, 1, 1, 1)
        Assert.StartsWith("CONGRATULATIONS!", key.btnresults.Text)
        key.btnresults.PerformClick()
        Assert.Equal(2, keys)
        Shown(Of Key2)().btnmap.PerformClick()
        Assert.NotNull(Shown(Of TreasureMap)())
    End Sub

    <Fact>
    Public Sub KeyRoundScoresOnlyRightAnswersAndReturnsToMenuWithoutAKey()
        ' Only codes 1 score: a wrong and an unanswered question leave 3 of 5.
        Dim key = PlayKeyRound(1, 2, 1, 0, 1)
        Assert.Equal("Sorry, you got 3 out of 5 questions correct. Click here to go back to the Secret Door Game.", key.btnresults.Text)
        key.btnresults.PerformClick()
        Assert.Equal(0, keys)
        Assert.NotNull(Shown(Of SecretDoor)())
        Assert.Null(Shown(Of Key2)())
        ' The first round set keynum2 to 1; resetting it lets a new menu open the round again.
        keynum2 = 0
        key = PlayKeyRound(2, 0, 0, 0, 2)
        Assert.StartsWith("Sorry, none of those answers were correct.", key.btnresults.Text)
    End Sub

    <Fact>
    Public Sub KeyButtonOpensTheRoundOnlyOnce()
        Dim menu As New SecretDoor
        menu.Show()
        menu.btnkey.PerformClick()
        Assert.NotNull(Shown(Of SecretDoorKey)())
        ' Opening the round marks it as played in keynum2.
        Assert.Equal(1, keynum2)
        Shown(Of SecretDoorKey)().Hide()
        menu.Show()
        ' With keynum2 set, the button only shows the refusal and the menu stays.
        Assert.Equal({"Sorry, you only get once chance to win the key."}, Messages(Sub() menu.btnkey.PerformClick()))
        Assert.True(menu.Visible)
        Assert.Null(Shown(Of SecretDoorKey)())
    End Sub
End Class
