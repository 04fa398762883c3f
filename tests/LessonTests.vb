''' <summary>
''' Walks the lesson forms from the treasure map through their pages. It uses the project's default
''' instances from My.Forms, the same objects the forms' own calls such as TreasureMap.Show() reach.
''' Intro animations are checked by letting their timers run with WaitUntil, and the mixed and
''' improper exercise by its messages.
''' </summary>
Public Class LessonTests
    Inherits FormTest

    ''' <summary>
    ''' Default instances let Assert.Same compare the held form with the one a button showed.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Global.Fractions.My.MyProject.MyForms
        Get
            Return Global.Fractions.My.MyProject.Forms
        End Get
    End Property

    <Fact>
    Public Sub EquivalentFractionsRunsFromMapToMapAndAppleTree()
        Dim map = Forms.TreasureMap
        map.Show()
        map.btnequ.PerformClick()
        Shown(Of EquivalentFractionsIntro)().btngo.PerformClick()
        Dim lesson = Shown(Of EquivalentFractions)()
        lesson.btnmap.PerformClick()
        Assert.False(lesson.Visible)
        Assert.Same(map, Shown(Of TreasureMap)())

        ' The second pass reuses the same hidden forms.
        map.btnequ.PerformClick()
        Shown(Of EquivalentFractionsIntro)().btngo.PerformClick()
        Shown(Of EquivalentFractions)().btngo.PerformClick()
        Assert.NotNull(Shown(Of AppleTreeIntro)())
        Assert.Null(Shown(Of EquivalentFractions)())
    End Sub

    <Fact>
    Public Sub MixedImproperLessonRunsFromMapToSecretDoor()
        person = 2
        Dim map = Forms.TreasureMap
        map.Show()
        map.btnmix.PerformClick()
        Dim intro = Shown(Of MixedImproperLessonIntro)()
        Dim start = intro.PictureBox2.Location
        ' Waits for the intro's own timer to move the picture to the left edge.
        WaitUntil(Function() intro.PictureBox2.Left <= 10)
        Dim fairy = intro.PictureBox2.Location
        ' It stops short of 0 and moves down as far as left: start (300, 20) and stop (8, 312)
        ' both differ by 292.
        Assert.True(fairy.X > 0)
        Assert.Equal(start.X - fairy.X, fairy.Y - start.Y)

        intro.btngo.PerformClick()
        Shown(Of MixedImproperLessonIntro2)().btngo.PerformClick()
        Shown(Of MixedImproperLesson)().btngo.PerformClick()
        Shown(Of MixedImproperLesson2)().btngo.PerformClick()
        Dim page3 = Shown(Of MixedImproperLesson3)()
        ' person 2 shows Jean on the last page.
        Assert.True(page3.pbjean.Visible)
        Assert.False(page3.pbanna.Visible)
        page3.btngo.PerformClick()
        Assert.False(page3.Visible)
        Assert.NotNull(Shown(Of SecretDoorIntro)())
    End Sub

    <Fact>
    Public Sub MixedImproperPagesGoBackAndToTheMap()
        ' The three pages are default instances, so Back buttons show these same objects.
        Dim p1 = Forms.MixedImproperLesson, p2 = Forms.MixedImproperLesson2, p3 = Forms.MixedImproperLesson3
        p3.Show()
        p3.btnback.PerformClick()
        Assert.Same(p2, Shown(Of MixedImproperLesson2)())
        p2.btnback.PerformClick()
        Assert.Same(p1, Shown(Of MixedImproperLesson)())
        p1.btnback.PerformClick()
        Assert.NotNull(Shown(Of MixedImproperLessonIntro2)())
        Assert.Null(Shown(Of MixedImproperLesson)())

        For Each page As Form In {p1, p2, p3}
            page.Show()
            ' Finds each page's Map button by its control name.
            DirectCast(page.Controls("btnmap"), Button).PerformClick()
            Assert.False(page.Visible)
            Assert.Same(Forms.TreasureMap, Shown(Of TreasureMap)())
            ' Hiding the map makes the next page's check prove that page showed it.
            Forms.TreasureMap.Hide()
        Next
    End Sub

    <Fact>
    Public Sub MixedIntoImproperAcceptsDenominatorTimesWholePlusNumerator()
        Dim page = Forms.MixedImproperLesson3
        page.Show()
        Assert.False(page.btncheck.Visible)
        ' Before a mode is chosen, check is hidden and the hint button shows nothing.
        Assert.Empty(Messages(Sub() page.Button1.PerformClick()))

        page.btnimproper.PerformClick()
        Assert.True(page.btncheck.Visible)
        Assert.True(page.w1.Visible)
        Assert.False(page.w2.Visible)
        Assert.Equal(page.d1.Text, page.d2.Text)
        ' For 2 3/4 the improper numerator is 4 * 2 + 3 = 11.
        Dim answer = CInt(page.d1.Text) * CInt(page.w1.Text) + CInt(page.n1.Text)
        page.n2.Text = CStr(answer)
        Assert.Equal({"GREAT WORK!"}, Messages(Sub() page.btncheck.PerformClick()))
        page.n2.Text = CStr(answer + 1)
        Assert.Equal({"Sorry, that was incorrect."}, Messages(Sub() page.btncheck.PerformClick()))
        ' Empty text counts as incorrect, not as an error.
        page.n2.Text = ""
        Assert.Equal({"Sorry, that was incorrect."}, Messages(Sub() page.btncheck.PerformClick()))
        ' After a mode is chosen, the hint names its rule.
        Assert.Equal({"Mixed -> Improper: denominator * whole number + numerator"}, Messages(Sub() page.Button1.PerformClick()))
    End Sub

    <Fact>
    Public Sub ImproperIntoMixedJudgesWholeAndNumeratorApart()
        Dim page = Forms.MixedImproperLesson3
        page.Show()
        page.btnmixed.PerformClick()
        Assert.True(page.btncheck.Visible)
        Assert.False(page.w1.Visible)
        Assert.True(page.w2.Visible)
        Assert.Equal(page.d1.Text, page.d2.Text)
        Dim num = CInt(page.n1.Text), den = CInt(page.d1.Text)
        ' For 11/4, whole is 2 and rest 3.
        Dim whole = num \ den, rest = num Mod den
        ' Covering both right, one part wrong each way and both wrong shows that the message names
        ' the part that is right.
        Dim cases = {({whole, rest}, "GREAT WORK! You got both answers correct!"),
                     ({whole, rest + 1}, "Almost, you got the whole number correct, but the numerator is not correct."),
                     ({whole + 1, rest}, "Almost, you got the numerator correct, but the whole number is not correct."),
                     ({whole + 1, rest + 1}, "Sorry, that is incorrect.")}
        For Each c In cases
            page.w2.Text = CStr(c.Item1(0))
            page.n2.Text = CStr(c.Item1(1))
            Assert.Equal({c.Item2}, Messages(Sub() page.btncheck.PerformClick()))
        Next
        page.w2.Text = ""
        ' Empty or non-numeric text gets the plain incorrect message.
        page.n2.Text = "one"
        Assert.Equal({"Sorry, that is incorrect."}, Messages(Sub() page.btncheck.PerformClick()))
        Assert.Equal({"Improper -> Mixed: whole number = numerator divided by denominator  AND new numerator = remainder of numerator divided by denominator"},
                     Messages(Sub() page.Button1.PerformClick()))
    End Sub

    <Fact>
    Public Sub ComparingFractionsRunsFromMapToMapAndWizard()
        Dim map = Forms.TreasureMap
        map.Show()
        map.btncomp.PerformClick()
        Dim intro = Shown(Of ComparingFractionsIntro)()
        Dim top = intro.PictureBox1.Top
        WaitUntil(Function() intro.PictureBox1.Left <= 10)
        Assert.True(intro.PictureBox1.Left > 0)
        ' The first intro's picture moves only sideways.
        Assert.Equal(top, intro.PictureBox1.Top)

        intro.btngo.PerformClick()
        Dim intro2 = Shown(Of ComparingFractionsIntro2)()
        ' last keeps the width between polls, so the wait ends once any poll sees it shrink;
        ' starting at 0, no first poll can count.
        Dim last = 0, shrank = False
        WaitUntil(Function()
                      shrank = shrank OrElse intro2.pbwand.Width < last
                      last = intro2.pbwand.Width
                      Return shrank
                  End Function)
        intro2.btngo.PerformClick()
        Dim lesson = Shown(Of ComparingFractionsLesson)()
        lesson.btnmap.PerformClick()
        Assert.False(lesson.Visible)
        Assert.Same(map, Shown(Of TreasureMap)())

        ' The lesson was only hidden, so it can be shown again directly.
        lesson.Show()
        lesson.btngo.PerformClick()
        Assert.NotNull(Shown(Of WizardIntro)())
        Assert.False(lesson.Visible)
    End Sub
End Class
