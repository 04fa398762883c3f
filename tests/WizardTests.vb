''' <summary>
''' Drives the Wizard part of the game through its forms: the menu opens three levels where fraction
''' cups (radio buttons rbcup1 to rbcup5) are put into size places (buttons named in PlaceNames),
''' plus a one-time key round. Helpers find those controls by name, and Fill picks each offered cup
''' and then clicks an empty place, as a player does. Check and PlayKey press the answer buttons and
''' collect the resulting messages or result text. Layout turns a question into a rank pattern so
''' EveryLayout can repeat a scenario until every layout of a level has come up. Tests set the
''' shared person, keys and keynum3 values directly before playing.
''' </summary>
Public Class WizardTests
    Inherits FormTest

    ''' <summary>
    ''' Ordered from largest to smallest, so Places returns the buttons in this order and Fill puts
    ''' the largest cup into the first place. A level without some of these names simply yields
    ''' fewer places.
    ''' </summary>
    Private Shared ReadOnly PlaceNames As String() = {"btnlargest", "btnlarge", "btnmedium", "btnsmall", "btnsmallest"}

    ''' <summary>The menu the program shows (its default instance, which the levels and the key round return to).</summary>
    Private Shared ReadOnly Property Menu As Wizard
        Get
            Return Global.Fractions.My.MyProject.Forms.Wizard
        End Get
    End Property

    ''' <summary>Opens a level from the Wizard menu as the player does.</summary>
    Private Shared Function Open(Of T As Form)(pick As Func(Of Wizard, Button)) As T
        Menu.Show()
        pick(Menu).PerformClick()
        ' The level's button must hide the menu before the level is looked up.
        Assert.False(Menu.Visible)
        Return Shown(Of T)()
    End Function

    Private Shared Function Cups(level As Form) As RadioButton()
        ' The search is recursive, so cups inside containers are found too. A level with fewer
        ' than five cups yields an empty result for the missing numbers, so only its real cups are
        ' returned.
        Return Enumerable.Range(1, 5).SelectMany(Function(i) level.Controls.Find("rbcup" & i, True)).Cast(Of RadioButton)().ToArray()
    End Function

    Private Shared Function Places(level As Form) As Button()
        ' Only top-level controls are searched here, unlike Cups.
        Return PlaceNames.SelectMany(Function(n) level.Controls.Find(n, False)).Cast(Of Button)().ToArray()
    End Function

    ''' <summary>Puts the cups still offered into the empty places, largest first (or smallest first when wrong).</summary>
    Private Shared Sub Fill(level As Form, Optional wrong As Boolean = False)
        ' A place is still empty while its text has no "/", meaning it shows its name rather than
        ' a fraction.
        Dim free = Places(level).Where(Function(p) Not p.Text.Contains("/")).ToList()
        ' Multiplying by −1 sorts the values in descending order to match the largest-first
        ' places. With wrong the order is ascending. For example, cups 1/3, 3/4 and 1/2 go as 3/4,
        ' 1/2, 1/3 into largest, medium and smallest, or reversed when wrong.
        Dim offered = Cups(level).Where(Function(r) r.Visible).OrderBy(Function(r) If(wrong, 1, -1) * Value(r.Text)).ToList()
        ' One offered cup per empty place; any mismatch means the level left the board in an
        ' unexpected state.
        Assert.Equal(free.Count, offered.Count)
        For i = 0 To free.Count - 1
            ' The cup has to be checked before its place is clicked. Clicking a place with no
            ' chosen cup only asks for one, as PlacingWithoutAChosenCupAsksForOne shows.
            offered(i).Checked = True
            free(i).PerformClick()
        Next
    End Sub

    Private Shared Function Check(level As Form) As List(Of String)
        Return Messages(Sub() Click(level, "btnanswer"))
    End Function

    ''' <summary>The ranks (0 = smallest) of the cups as laid out on the radio buttons.</summary>
    Private Shared Function Layout(level As Form) As String
        Dim values = Cups(level).Select(Function(r) Value(r.Text)).ToList()
        Dim sorted = values.OrderBy(Function(v) v).ToList()
        ' For example, cups 1/2, 1/4 and 3/4 sort to 1/4, 1/2, 3/4 and give "1,0,2". IndexOf
        ' returns the first match, so equal values share a rank.
        Return String.Join(",", values.Select(Function(v) sorted.IndexOf(v)))
    End Function

    ''' <summary>The place holds the cup of the given rank (0 = smallest), and that cup is no longer offered.</summary>
    Private Shared Sub AssertPlaced(level As Form, place As String, rank As Integer)
        ' Sorted ascending, so rank 0 is the smallest cup and the largest of five is rank 4.
        Dim ranked = Cups(level).OrderBy(Function(r) Value(r.Text)).ToList()
        Assert.Equal(ranked(rank).Text, level.Controls.Find(place, False)(0).Text)
        Assert.False(ranked(rank).Visible)
    End Sub

    ''' <summary>Opens each level from the menu in turn, as it is enumerated.</summary>
    Private Shared Iterator Function Levels() As IEnumerable(Of Form)
        ' Being an iterator, each level is opened only when the loop asks for the next one. Each
        ' Open shows the menu again, so the caller can finish with one level before the next
        ' starts.
        Yield Open(Of WizardLevel1)(Function(w) w.btnlevel1)
        Yield Open(Of WizardLevel2)(Function(w) w.btnlevel2)
        Yield Open(Of WizardLevel3)(Function(w) w.btnlevel3)
    End Function

    Private Shared Sub Click(level As Form, name As String)
        DirectCast(level.Controls.Find(name, False)(0), Button).PerformClick()
    End Sub

    Private Shared Function Question(level As Form) As String
        Return String.Join(" ", Cups(level).Select(Function(r) r.Text))
    End Function

    ''' <summary>Every place shows its own name again, every cup is offered and unchecked, and no cup picture shows.</summary>
    Private Shared Sub AssertCleared(level As Form)
        ' A cleared place shows its own name in proper case: "btnlargest" loses "btn" and becomes
        ' "Largest".
        Assert.Equal(Places(level).Select(Function(p) StrConv(p.Name.Substring(3), VbStrConv.ProperCase)), Places(level).Select(Function(p) p.Text))
        Assert.True(Cups(level).All(Function(r) r.Visible AndAlso Not r.Checked))
        ' Cup pictures are the picture boxes with names under five characters, such as "a34",
        ' built from a letter and the fraction's digits.
        Assert.DoesNotContain(level.Controls.OfType(Of PictureBox)(), Function(pb) pb.Visible AndAlso pb.Name.Length < 5)
    End Sub

    ''' <summary>Runs play on at least 20 questions and until each of the level's layouts has come up.</summary>
    Private Shared Sub EveryLayout(level As Form, layouts As Integer, play As Action)
        Dim seen As New HashSet(Of String)
        Dim n = 0
        ' The layout is recorded before play runs, since play changes the board, and btntry then
        ' deals a new question.
        Do
            seen.Add(Layout(level))
            play()
            Click(level, "btntry")
            n += 1
        Loop Until (seen.Count = layouts AndAlso n >= 20) OrElse n = 150
        Assert.Equal(layouts, seen.Count)
    End Sub

    <Fact>
    Public Sub IntroShowsChosenPlayerAndLeadsToMenu()
        ' Both players are checked, with the forms disposed between them.
        For Each p In {1, 2}
            person = p
            Dim map As New TreasureMap
            map.Show()
            map.btnwizard.PerformClick()
            Dim intro = Shown(Of WizardIntro)()
            Assert.Equal(If(p = 1, "Anna,", "Jean,"), intro.lblname.Text)
            intro.btngo.PerformClick()
            Dim intro2 = Shown(Of WizardIntro2)()
            Assert.False(intro.Visible)
            Assert.Equal(p = 1, intro2.pbanna.Visible)
            Assert.Equal(p = 2, intro2.pbjean.Visible)
            intro2.btngo.PerformClick()
            Assert.False(intro2.Visible)
            Assert.NotNull(Shown(Of Wizard)())
            Dispose()
        Next
    End Sub

    <Fact>
    Public Sub MenuWandTwinklesAndButtonsOpenLevelsAndMap()
        Menu.Show()
        ' The wand is first awaited at 105 or wider, then narrower again, so the twinkle must both
        ' grow and shrink.
        WaitUntil(Function() Menu.pbwand.Width >= 105)
        WaitUntil(Function() Menu.pbwand.Width < 105)
        For Each level In Levels()
            Assert.NotNull(level)
            ' Each level's btnwizard must hide the level and bring back the same menu instance.
            Click(level, "btnwizard")
            Assert.False(level.Visible)
            Assert.True(Menu.Visible)
        Next
        Menu.btnmap.PerformClick()
        Assert.False(Menu.Visible)
        Assert.NotNull(Shown(Of TreasureMap)())
    End Sub

    <Fact>
    Public Sub Level1RightOrderIsPraisedAndShowsTheCups()
        Dim level = Open(Of WizardLevel1)(Function(w) w.btnlevel1)
        Fill(level)
        For i = 0 To 2
            ' Level 1's three places pair with the letters a, b and c. For example, "3/4" in the
            ' largest place must show the picture "a34".
            Assert.True(level.Controls("abc"(i) & Places(level)(i).Text.Replace("/", "")).Visible)
        Next
        Assert.Equal({"Fantastic! You got them all correct! You can pass over the bridge!"}, Check(level))
    End Sub

    <Fact>
    Public Sub Level2RightOrderIsPraised()
        Dim level = Open(Of WizardLevel2)(Function(w) w.btnlevel2)
        Fill(level)
        Assert.Equal({"WOW! You got them all correct! The Wizard is letting you pass over the bridge!"}, Check(level))
    End Sub

    <Fact>
    Public Sub Level3FiveCupsInRightOrderArePraised()
        Dim level = Open(Of WizardLevel3)(Function(w) w.btnlevel3)
        Assert.Equal(5, Cups(level).Length)
        ' Level 3 is the only level checked for five cups and a matching description.
        Assert.StartsWith("On the edge of the bridge, there are 5 cups", level.Label2.Text)
        Fill(level)
        Assert.Equal({"That Wizard can't trick you! You got the melody correct!"}, Check(level))
    End Sub

    <Fact>
    Public Sub ResetClearsThePlacementsAndKeepsTheQuestion()
        For Each level In Levels()
            Dim before = Question(level)
            Fill(level)
            Click(level, "btnreset")
            AssertCleared(level)
            Assert.Equal(before, Question(level))
        Next
    End Sub

    <Fact>
    Public Sub TryAnotherQuestionClearsAndSetsNewFractions()
        For Each level In Levels()
            Dim before = Question(level)
            Fill(level)
            ' A new question can repeat the old fractions by chance, so up to 50 tries are
            ' allowed, and each try must still clear the board.
            Dim n = 0
            Do
                Click(level, "btntry")
                AssertCleared(level)
                n += 1
            Loop While Question(level) = before AndAlso n < 50
            Assert.NotEqual(before, Question(level))
        Next
    End Sub

    <Fact>
    Public Sub PlacingWithoutAChosenCupAsksForOne()
        For Each level In Levels()
            For Each place In Places(level)
                Dim before = place.Text
                Assert.Equal({"Please choose a cup first."}, Messages(Sub() place.PerformClick()))
                ' Without a chosen cup the place keeps its text.
                Assert.Equal(before, place.Text)
            Next
        Next
    End Sub

    <Fact>
    Public Sub Level1WrongOrderPlacesTheLargestCup()
        Dim level = Open(Of WizardLevel1)(Function(w) w.btnlevel1)
        ' Level 1 has 6 layouts, one for each order of three distinct cups. Levels 2 and 3 are
        ' expected to produce 4 and 7.
        EveryLayout(level, 6,
            Sub()
                Fill(level, wrong:=True)
                Assert.StartsWith("Oh no!", Check(level).Single())
                ' After a wrong check, level 1 keeps only the largest cup in its place (rank 2 of
                ' three) and shows its picture, returning the other places to their names.
                AssertPlaced(level, "btnlargest", 2)
                Assert.True(level.Controls("a" & level.btnlargest.Text.Replace("/", "")).Visible)
                Assert.Equal({"Medium", "Smallest"}, {level.btnmedium.Text, level.btnsmallest.Text})
                ' The board is then filled correctly from what is left, and that check must be
                ' praised.
                Fill(level)
                Assert.StartsWith("Fantastic!", Check(level).Single())
            End Sub)
    End Sub

    <Fact>
    Public Sub Level2WrongOrderPlacesTheSmallestCup()
        Dim level = Open(Of WizardLevel2)(Function(w) w.btnlevel2)
        EveryLayout(level, 4,
            Sub()
                Fill(level, wrong:=True)
                Assert.StartsWith("The Wizard will not let you pass.", Check(level).Single())
                ' Level 2 instead keeps the smallest cup (rank 0) and empties the other places.
                AssertPlaced(level, "btnsmallest", 0)
                Assert.Equal({"Largest", "Medium"}, {level.btnlargest.Text, level.btnmedium.Text})
                Fill(level)
                Assert.StartsWith("WOW!", Check(level).Single())
            End Sub)
    End Sub

    <Fact>
    Public Sub Level3HintsGrowWithRepeatedWrongChecks()
        Dim level = Open(Of WizardLevel3)(Function(w) w.btnlevel3)
        EveryLayout(level, 7,
            Sub()
                Fill(level, wrong:=True)
                Assert.StartsWith("Sorry, that's not correct.", Check(level).Single())
                ' The first wrong check on level 3 clears everything without a hint.
                AssertCleared(level)
                Fill(level, wrong:=True)
                Assert.StartsWith("I guess the Wizard caught you in his trap. But the wizard will give you a hint", Check(level).Single())
                ' The second wrong check places the middle cup of five (rank 2) in btnmedium,
                ' leaving four cups offered.
                AssertPlaced(level, "btnmedium", 2)
                Assert.Equal(4, Cups(level).Count(Function(r) r.Visible))
                ' The third and fourth wrong checks also fix the smallest cup, so three cups stay
                ' offered. Each check has its own message.
                For Each msg In {"The Wizard has you tricked!", "I guess the Wizard caught you in his trap. But the wizard will only"}
                    Fill(level, wrong:=True)
                    Assert.StartsWith(msg, Check(level).Single())
                    AssertPlaced(level, "btnmedium", 2)
                    AssertPlaced(level, "btnsmallest", 0)
                    Assert.Equal(3, Cups(level).Count(Function(r) r.Visible))
                Next
                Fill(level)
                Assert.StartsWith("That Wizard can't trick you!", Check(level).Single())
            End Sub)
    End Sub

    ''' <summary>Starts the key round from the menu and answers the five questions by the given choices (Nothing leaves one unanswered).</summary>
    Private Shared Function PlayKey(answers As Func(Of Boolean, Boolean?)) As WizardKey
        Menu.Show()
        Menu.btnkey.PerformClick()
        Dim round = Shown(Of WizardKey)()
        round.btnstart.PerformClick()
        For q = 1 To 5
            ' A question is true when frac1/frac2 is greater than frac3/frac4, computed from the
            ' four labels.
            Dim isTrue = CDbl(round.lblfrac1.Text) / CDbl(round.lblfrac2.Text) > CDbl(round.lblfrac3.Text) / CDbl(round.lblfrac4.Text)
            Dim choice = answers(isTrue)
            ' True checks rbans1 and False checks rbans2. Nothing checks neither, so that question
            ' stays unanswered.
            If choice.HasValue Then DirectCast(If(choice.Value, round.rbans1, round.rbans2), RadioButton).Checked = True
            round.btnnext.PerformClick()
        Next
        ' After five questions the next button hides and the results button takes over.
        Assert.False(round.btnnext.Visible)
        Assert.True(round.btnresults.Visible)
        Return round
    End Function

    <Fact>
    Public Sub KeyRoundAllRightGivesTheKey()
        ' Winning adds one key, so 1 becomes 2, and opens the Key3 screen instead of the menu.
        keys = 1
        Dim round = PlayKey(Function(isTrue) isTrue)
        Assert.StartsWith("CONGRATULATIONS!", round.btnresults.Text)
        round.btnresults.PerformClick()
        Assert.Equal(2, keys)
        Dim key = Shown(Of Key3)()
        Assert.False(round.Visible)
        key.btnmap.PerformClick()
        Assert.False(key.Visible)
        Assert.NotNull(Shown(Of TreasureMap)())
    End Sub

    <Fact>
    Public Sub KeyButtonOpensTheRoundOnlyOnce()
        ' Every answer is wrong here. Finishing the round leaves keynum3 at 1, after which the
        ' menu's key button only refuses.
        Dim round = PlayKey(Function(isTrue) Not isTrue)
        round.btnresults.PerformClick()
        Assert.Equal(1, keynum3)
        For i = 1 To 2
            Assert.Equal({"Sorry, you only get once chance to win the key."}, Messages(Sub() Menu.btnkey.PerformClick()))
            Assert.True(Menu.Visible)
            Assert.Null(Shown(Of WizardKey)())
        Next
    End Sub

    <Fact>
    Public Sub KeyRoundBelowFiveReturnsToMenuWithoutAKey()
        Dim q = 0
        Dim round = PlayKey(Function(isTrue)
                                q += 1
                                ' Question 2 is left unanswered and question 4 answered wrongly,
                                ' so the score is 3 of 5.
                                Return If(q = 2, New Boolean?(), If(q = 4, Not isTrue, isTrue))
                            End Function)
        Assert.Equal("Sorry, you got 3 out of 5 questions correct. Click here to go back to the Wizard Game.", round.btnresults.Text)
        round.btnresults.PerformClick()
        Assert.Equal(0, keys)
        Assert.Null(Shown(Of Key3)())
        Assert.NotNull(Shown(Of Wizard)())
        Dispose()
        ' keynum3 is reset so the round can be played a second time in this test.
        keynum3 = 0
        ' With every question unanswered none is right, and the round returns to the menu without
        ' a key.
        round = PlayKey(Function(isTrue) Nothing)
        Assert.StartsWith("Sorry, none of those answers were correct.", round.btnresults.Text)
        round.btnresults.PerformClick()
        Assert.Equal(0, keys)
        Assert.NotNull(Shown(Of Wizard)())
    End Sub
End Class
