' Drives the game's forms by clicking their buttons with PerformClick and checks which form is
' left visible, using Shown from FormTest. The shared values person and keys are set before a form
' is created or shown, since the forms read them to pick names, pictures and the number of
' questions. Holds works out each test question's truth from its text, and TakeTest uses it to
' answer a Test1 run while Messages collects the message boxes raised. FormTest's constructor
' resets those shared values for each test, and its Dispose closes every open form.
Imports System.Reflection

''' <summary>Start, story, treasure map, final test, treasure and credits.</summary>
Public Class StoryTests
    Inherits FormTest

    <Fact>
    Public Sub StartShowsCharacterAndAnnaLeadsToAdventure()
        ' The application object is built and its nonpublic OnCreateMainForm is invoked through
        ' reflection, so the startup form is created without running the application's message
        ' loop.
        Dim app As New Global.Fractions.My.MyApplication()
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim character = Assert.IsType(Of Character)(app.GetType().GetProperty("MainForm", flags).GetValue(app))
        character.Show()
        character.btnAnna.PerformClick()
        Assert.Equal(1, person)
        Assert.False(character.Visible)
        Dim adventure = Shown(Of Adventure)()
        Assert.Equal("Anna,", adventure.lblname.Text)
        Assert.True(adventure.pbanna.Visible)
        Assert.False(adventure.pbjean.Visible)
    End Sub

    <Fact>
    Public Sub JeanGoesThroughTheStoryToTheMap()
        Dim character As New Character
        character.Show()
        character.btnJean.PerformClick()
        Assert.Equal(2, person)
        Dim adventure = Shown(Of Adventure)()
        Assert.Equal("Jean,", adventure.lblname.Text)
        Assert.True(adventure.pbjean.Visible)
        Assert.False(adventure.pbanna.Visible)
        adventure.btngo.PerformClick()
        Assert.False(adventure.Visible)
        Shown(Of Adventure2)().btngo.PerformClick()
        Assert.Null(Shown(Of Adventure2)())
        Assert.NotNull(Shown(Of TreasureMap)())
    End Sub

    <Fact>
    Public Sub EveryMapButtonHidesTheMapAndOpensItsScreen()
        Dim map As New TreasureMap
        ' Both btncredits and Button1 are expected to open Acknowledgement.
        Dim screens As New Dictionary(Of Button, Type) From {
            {map.btnappletree, GetType(AppleTreeIntro)}, {map.btnsecretdoor, GetType(SecretDoorIntro)},
            {map.btnwizard, GetType(WizardIntro)}, {map.btnequ, GetType(EquivalentFractionsIntro)},
            {map.btnmix, GetType(MixedImproperLessonIntro)}, {map.btncomp, GetType(ComparingFractionsIntro)},
            {map.btntest, GetType(TestIntro)}, {map.btncredits, GetType(Acknowledgement)}, {map.Button1, GetType(Acknowledgement)}}
        For Each pair In screens
            map.Show()
            pair.Key.PerformClick()
            Assert.False(map.Visible)
            ' Single throws unless exactly one form is visible, so the map must be hidden by the
            ' click and each opened screen hidden before the next pass.
            Dim opened = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Visible)
            Assert.IsType(pair.Value, opened)
            opened.Hide()
        Next
    End Sub

    ''' <summary>True when a statement such as "2  1/2 > 4/2" or "6/9 = 2/3" holds.</summary>
    Private Shared Function Holds(statement As String) As Boolean
        ' Sides are split on " = " or " > ", and a mixed number keeps two spaces between its whole
        ' part and its fraction. For "2  1/2 > 4/2", the sides are "2  1/2" (2 + 0.5 = 2.5) and
        ' "4/2" (2.0), and 2.5 > 2.0 holds.
        Dim sides = statement.Split({" = ", " > "}, StringSplitOptions.None)
        Dim values = sides.Select(Function(s)
                                      Dim parts = s.Split({"  "}, StringSplitOptions.None)
                                      Return If(parts.Length = 2, CInt(parts(0)), 0) + Value(parts.Last())
                                  End Function).ToArray()
        ' Equality is checked within a small tolerance because fractions such as 6/9 and 2/3 give
        ' doubles that need not match exactly.
        Return If(statement.Contains(" > "), values(0) > values(1), Math.Abs(values(0) - values(1)) < 0.000001)
    End Function

    ''' <summary>Answers every question of Test1 as the player would, rightly or all wrongly, up to the score.</summary>
    Private Shared Function TakeTest(test As Test1, right As Boolean) As List(Of String)
        ' The first click starts the test. Comparing Holds with right flips every answer when
        ' right is False, so the player is always wrong then. The loop stops once GroupBox1 is
        ' hidden, after the score message has been caught.
        Return Messages(Sub()
                            test.btngo.PerformClick()
                            While test.GroupBox1.Visible
                                Dim answer = Holds(test.quest.Text) = right
                                test.t.Checked = answer
                                test.f.Checked = Not answer
                                test.btngo.PerformClick()
                            End While
                        End Sub)
    End Function

    <Fact>
    Public Sub FinalTestWithAKeyHasEightQuestionsAndAllRightOpensTheTreasure()
        ' One key leaves 10 - 2 * 1 = 8 questions, which lblquest on TestIntro2 shows.
        keys = 1
        person = 1
        Dim map As New TreasureMap
        map.Show()
        map.btntest.PerformClick()
        Dim intro = Shown(Of TestIntro)()
        Assert.Equal("1", intro.lblkeys.Text)
        intro.btngo.PerformClick()
        Dim intro2 = Shown(Of TestIntro2)()
        Assert.Equal("8", intro2.lblquest.Text)
        intro2.btngo.PerformClick()
        Dim test = Shown(Of Test1)()
        Assert.Equal({"You got 8 out of 8."}, TakeTest(test, True))
        test.btngo.PerformClick()
        Assert.False(test.Visible)
        Dim treasure = Shown(Of Treasure)()
        Assert.Equal("Anna!", treasure.lblname.Text)
    End Sub

    <Fact>
    Public Sub TestIntroShowsTheKeysAndEachKeySkipsTwoQuestions()
        ' The key pictures shown for 0 to 3 keys, listed by control name in k1, k2, k3 order.
        Dim pictures = {"", "k3", "k1 k3", "k1 k2 k3"}
        Dim firstQuestions = {"6/9 = 2/3", "12/20 = 3/5", "18/10 = 2  1/10", "11/12 > 5/6"}
        For k = 0 To 3
            keys = k
            Dim intro As New TestIntro
            intro.Show()
            Assert.Equal(CStr(k), intro.lblkeys.Text)
            Assert.Equal(pictures(k), String.Join(" ", {intro.k1, intro.k2, intro.k3}.Where(Function(p) p.Visible).Select(Function(p) p.Name)))
            intro.btngo.PerformClick()
            ' With no keys, TestIntro goes straight to Test1 and TestIntro2 never appears.
            If k = 0 Then
                Assert.Null(Shown(Of TestIntro2)())
            Else
                Dim intro2 = Shown(Of TestIntro2)()
                ' The question count drops by two per key, so k = 2 gives 10 - 4 = 6.
                Assert.Equal({CStr(k), CStr(k), CStr(k), CStr(10 - 2 * k)}, {intro2.lblkeys.Text, intro2.lblkeys2.Text, intro2.lblkeys3.Text, intro2.lblquest.Text})
                intro2.btngo.PerformClick()
            End If
            Dim test = Shown(Of Test1)()
            test.btngo.PerformClick()
            ' Each key skips two questions, so with k keys the run begins at question 2k + 1 of
            ' the full ten.
            Assert.Equal(firstQuestions(k), test.quest.Text)
            ' Closes every form before the next pass, so Shown can only find the new instances.
            Dispose()
        Next
    End Sub

    <Fact>
    Public Sub AWrongTestKeepsTheChestShutAndASecondRunStartsOver()
        Dim test As New Test1
        test.Show()
        Assert.Equal({"You got 0 out of 10."}, TakeTest(test, False))
        ' After a score below full marks, the next click shows this message and returns to the map
        ' instead of the treasure.
        Assert.Equal({"Sorry, the chest will not open unless all the answers are correct. You may try again."}, Messages(Sub() test.btngo.PerformClick()))
        Assert.False(test.Visible)
        Assert.Null(Shown(Of Treasure)())
        Assert.NotNull(Shown(Of TreasureMap)())
        ' The same Test1 is shown again, and the visible question label shows that the run has
        ' started over.
        test.Show()
        Assert.True(test.lblquest.Visible)
        Assert.Equal({"You got 10 out of 10."}, TakeTest(test, True))
        test.btngo.PerformClick()
        Assert.NotNull(Shown(Of Treasure)())
    End Sub

    <Fact>
    Public Sub TreasureOpensTheChestAndLeadsToMapOrCredits()
        person = 2
        Dim treasure As New Treasure
        treasure.Show()
        Assert.Equal("Jean!", treasure.lblname.Text)
        ' WaitUntil pumps messages so the chest's three timers can run until only PictureBox1 is
        ' left visible.
        WaitUntil(Function() treasure.PictureBox1.Visible AndAlso Not treasure.PictureBox2.Visible AndAlso Not treasure.PictureBox3.Visible)
        Assert.False(treasure.Timer1.Enabled Or treasure.Timer2.Enabled Or treasure.Timer3.Enabled)
        treasure.btnmap.PerformClick()
        Assert.False(treasure.Visible)
        Assert.NotNull(Shown(Of TreasureMap)())
        treasure.Show()
        treasure.btnquit.PerformClick()
        Assert.False(treasure.Visible)
        ' Acknowledgement's quit button runs End and would stop the whole process, so only its map
        ' button is clicked here.
        Shown(Of Acknowledgement)().btnmap.PerformClick()
        Assert.Null(Shown(Of Acknowledgement)())
        Assert.NotNull(Shown(Of TreasureMap)())
    End Sub
End Class
