''' <summary>
''' Plays the Apple Tree game through its forms, clicking buttons with PerformClick and finding each
''' next form with Shown. OpenMenu reaches the menu through its intro; Play answers twelve level
''' questions, checking the message for no choice, a wrong choice and the right one; PlayKey answers
''' the five key questions by a plan. Tests start from the shared values FormTest resets.
''' </summary>
Public Class AppleTreeTests
    Inherits FormTest

    <Fact>
    Public Sub MapOpensIntroWithPlayerThenMenuReturnsToMap()
        ' With person 2 the intro must show Jean's name and picture only.
        person = 2
        Dim map As New TreasureMap
        map.Show()
        map.btnappletree.PerformClick()
        Dim intro = Shown(Of AppleTreeIntro)()
        Assert.Equal("Jean,", intro.lblname.Text)
        Assert.True(intro.pbjean.Visible)
        Assert.False(intro.pbanna.Visible)
        intro.btngo.PerformClick()
        Dim menu = Shown(Of AppleTree)()
        ' Go hides the intro rather than closing it.
        Assert.False(intro.Visible)
        menu.btnmap.PerformClick()
        Assert.False(menu.Visible)
        Assert.NotNull(Shown(Of TreasureMap)())
    End Sub

    <Fact>
    Public Sub Level1AsksForOneDthOfTheApples()
        Dim menu = OpenMenu()
        menu.btnlevel1.PerformClick()
        Dim l = Shown(Of AppleTreeLevel1)()
        ' Level 1's answer is lblapples2 over lblfrac2; for example 12 and 4 give 3.
        Play(l.btnanswer2, l.btntry, {l.rbapple1, l.rbapple2, l.rbapple3},
             Function() CDbl(l.lblapples2.Text) / CDbl(l.lblfrac2.Text),
             "Good Job!", Function() "Sorry, that answer is not correct.")
        l.btnappletree.PerformClick()
        ' Same proves the level returns to the very menu that opened it.
        Assert.Same(menu, Shown(Of AppleTree)())
        Assert.False(l.Visible)
    End Sub

    <Fact>
    Public Sub Level2AsksForAFractionOfTheApplesWithAHintOn5Tenths()
        Dim menu = OpenMenu()
        menu.btnlevel2.PerformClick()
        Dim l = Shown(Of AppleTreeLevel2)()
        Dim hint = "Sorry, that's incorrect. Remember that 5/10 is also the same as 1/2."
        ' Apples times the fraction: 10 apples and 3/5 give 6.
        Dim texts = Play(l.btnanswer2, l.btntry, {l.rbapple1, l.rbapple2, l.rbapple3},
             Function() CDbl(l.lblapples2.Text) * CDbl(l.lblfrac1.Text) / CDbl(l.lblfrac2.Text),
             "Good Work! That is correct!",
             Function() If(l.lblfrac1.Text & "/" & l.lblfrac2.Text = "5/10", hint, "Sorry, that is incorrect."))
        ' Passes only if the twelve random questions include a 5/10 one and another one.
        Assert.Contains(hint, texts)
        Assert.Contains("Sorry, that is incorrect.", texts)
        l.btnappletree.PerformClick()
        Assert.Same(menu, Shown(Of AppleTree)())
    End Sub

    <Fact>
    Public Sub Level3AsksForAFractionOfTheApplesInThreeBags()
        Dim menu = OpenMenu()
        menu.btnlevel3.PerformClick()
        Dim l = Shown(Of AppleTreeLevel3)()
        Play(l.btnanswer, l.btntry, {l.rbapple1, l.rbapple2, l.rbapple3},
             Function()
                 ' Each level 3 question shows 3 bags and equal apple counts in both labels.
                 Assert.Equal("3", l.lblbags.Text)
                 Assert.Equal(l.lblapples1.Text, l.lblapples2.Text)
                 Return CDbl(l.lblapples1.Text) * CDbl(l.lblfrac1.Text) / CDbl(l.lblfrac2.Text)
             End Function,
             "Great Work!", Function() "Sorry, that answer is not correct.")
        l.btnappletree.PerformClick()
        Assert.Same(menu, Shown(Of AppleTree)())
    End Sub

    <Fact>
    Public Sub KeyRoundAllRightGivesKey1AndAKey()
        person = 1
        Dim menu = OpenMenu()
        Dim k = PlayKey(menu, True, True, True, True, True)
        Assert.True(k.pbanna.Visible)
        Assert.False(k.pbjean.Visible)
        Assert.StartsWith("CONGRATULATIONS! You have managed to answer all 5 questions correctly!", k.btnresults.Text)
        k.btnresults.PerformClick()
        Assert.False(k.Visible)
        ' A full score raises keys from 0 to 1 and shows Key1.
        Assert.Equal(1, keys)
        Shown(Of Key1)().btnmap.PerformClick()
        Assert.Null(Shown(Of Key1)())
        Assert.NotNull(Shown(Of TreasureMap)())
    End Sub

    <Fact>
    Public Sub KeyRoundWithOneUnansweredReturnsToMenuAndIsNotOfferedAgain()
        Dim menu = OpenMenu()
        ' Nothing leaves question 3 unanswered, which scores as wrong: 4 of 5.
        Dim k = PlayKey(menu, True, True, Nothing, True, True)
        Assert.Equal("Sorry, you got 4 out of 5 questions correct. Click here to go back to the Apple Tree Game.", k.btnresults.Text)
        k.btnresults.PerformClick()
        Assert.Same(menu, Shown(Of AppleTree)())
        Assert.Null(Shown(Of Key1)())
        Assert.Equal(0, keys)
        ' The first click set keynum1 to 1, so the round is refused and the menu stays.
        Assert.Equal({"Sorry, you only get one chance to win the key."}, Messages(Sub() menu.btnkey.PerformClick()))
        Assert.Null(Shown(Of AppleTreeKey)())
        Assert.True(menu.Visible)
    End Sub

    <Fact>
    Public Sub KeyRoundWithNoRightAnswerSaysNone()
        Dim menu = OpenMenu()
        ' Wrong and unanswered questions both score nothing.
        Dim k = PlayKey(menu, False, Nothing, False, Nothing, False)
        Assert.Equal("Sorry, none of those answers were correct. Click here to go back to the Apple Tree Game.", k.btnresults.Text)
        k.btnresults.PerformClick()
        Assert.Same(menu, Shown(Of AppleTree)())
        Assert.Equal(0, keys)
    End Sub

    ''' <summary>The Apple Tree menu, reached through its intro as the player does.</summary>
    Private Shared Function OpenMenu() As AppleTree
        Dim intro As New AppleTreeIntro
        intro.Show()
        intro.btngo.PerformClick()
        Return Shown(Of AppleTree)()
    End Function

    ''' <summary>
    ''' Checks the question on screen and eleven more from Try Another Question: no choice and a
    ''' wrong choice give wrong(), the one choice showing answer() gives right. Returns every message.
    ''' </summary>
    Private Shared Function Play(check As Button, tryAgain As Button, choices As RadioButton(), answer As Func(Of Double), right As String, wrong As Func(Of String)) As List(Of String)
        Dim texts As New List(Of String)
        For round = 1 To 12
            ' Both the first question and Try Another Question must start with no choice.
            Assert.All(choices, Sub(c) Assert.False(c.Checked))
            Assert.Equal({wrong()}, Messages(Sub() check.PerformClick()))
            choices.First(Function(c) CDbl(c.Text) <> answer()).Checked = True
            Assert.Equal({wrong()}, Messages(Sub() check.PerformClick()))
            ' Records this question's wrong message, so level 2 can see which texts came up.
            texts.Add(wrong())
            ' Single fails unless exactly one choice equals the answer.
            choices.Single(Function(c) CDbl(c.Text) = answer()).Checked = True
            Assert.Equal({right}, Messages(Sub() check.PerformClick()))
            tryAgain.PerformClick()
        Next
        Return texts
    End Function

    ''' <summary>
    ''' Opens the key round and answers its five questions: True picks the equivalent fraction,
    ''' False another one, Nothing none; leaves the results button showing.
    ''' </summary>
    Private Shared Function PlayKey(menu As AppleTree, ParamArray plan As Boolean?()) As AppleTreeKey
        menu.btnkey.PerformClick()
        Dim k = Shown(Of AppleTreeKey)()
        Assert.False(menu.Visible)
        ' Opening the round sets keynum1 to 1, the mark that it was played.
        Assert.Equal(1, keynum1)
        k.btnstart.PerformClick()
        Dim choices = {k.rbans1, k.rbans2, k.rbans3}
        Dim dens = {k.lblans1, k.lblans2, k.lblans3}
        For Each p In plan
            Assert.False(k.btnresults.Visible)
            ' Scales lblfrac1/lblfrac2 to rbans1's numerator: 2/3 with rbans1 "4" gives 6, and the
            ' one label showing 6 marks the right choice.
            Dim den = CDbl(k.rbans1.Text) * CDbl(k.lblfrac2.Text) / CDbl(k.lblfrac1.Text)
            Dim right = Array.IndexOf(dens, dens.Single(Function(d) CDbl(d.Text) = den))
            ' A wrong pick is the next position, (right + 1) Mod 3, so right 2 picks 0.
            If p.HasValue Then choices(If(p.Value, right, (right + 1) Mod 3)).Checked = True
            k.btnnext.PerformClick()
        Next
        ' After five questions only the results button remains.
        Assert.True(k.btnresults.Visible)
        Assert.False(k.btnnext.Visible)
        Return k
    End Function
End Class
