''' <summary>
''' Runs a puzzle in which five fractions must be put in order. A random set of five fractions is
''' stored smallest first in cup1 to cup5, then dealt onto five radio buttons using one of seven
''' fixed shuffles. The player checks a radio button and clicks one of five rank buttons; that
''' button takes the fraction as its caption and the radio button is hidden. The answer button then
''' compares each rank caption with the expected cup string. Load and btntry build a round the same
''' way, and both must leave change holding the shuffle number, because the hint branches of
''' btnanswer use it to find the radio buttons that hold cup1 and cup3.
''' </summary>
Public Class WizardLevel3
    ''' <summary>
    ''' Chooses the group of fraction sets for the round. 1 gives the single eighths set, 2 one of
    ''' seven tenths and fifths sets, and 3 one of seven twelfths, sixths, quarters and thirds sets.
    ''' </summary>
    Dim extra As Integer
    ''' <summary>
    ''' Match flags set by btnanswer, one per rank. Each is 1 when that rank's caption equals its
    ''' expected cup string and 2 otherwise.
    ''' </summary>
    Dim a, b, c, d, ee As Integer
    ''' <summary>
    ''' The round's fractions as text, always assigned smallest first, so cup1 is the smallest and
    ''' cup5 the largest. btnanswer and the hints compare against these exact strings.
    ''' </summary>
    Dim cup1, cup2, cup3, cup4, cup5 As String
    ''' <summary>
    ''' Written twice per round. It first picks a set within the chosen group, then is overwritten
    ''' with the shuffle number 1 to 7, which is the value btnanswer later reads.
    ''' </summary>
    Dim change As Integer
    ''' <summary>
    ''' Copies of the five radio button captions taken after the shuffle. The rank buttons take
    ''' their fraction from these by radio button position.
    ''' </summary>
    Dim water1, water2, water3, water4, water5 As String
    Dim largest, large, medium, small, smallest As Double
    ''' <summary>
    ''' Number of answers given since the form loaded or btntry started a new round. A wrong answer
    ''' on try 2 gives one hint, and on try 3 or later gives two.
    ''' </summary>
    Dim tries As Integer
    ''' <summary>
    ''' Leaves this level by hiding the form rather than closing it, then shows the Wizard form.
    ''' Load runs only on a form's first display, so coming back to this form resumes the same
    ''' round.
    ''' </summary>
    Private Sub btnwizard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnwizard.Click
        Me.Hide()
        Wizard.Show()
    End Sub

    Private Sub WizardLevel3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the system timer so each load gets a different round. btntry does not
        ' reseed and continues this sequence.
        Randomize()
        ' Rnd returns a value in [0, 1), so Int(Rnd * 3) is 0 to 2 and extra is 1 to 3. For
        ' example, Rnd = 0.7 gives 2.1, Int gives 2, and extra becomes 3.
        extra = (Int(Rnd() * 3) + 1)
        If (extra = 1) Then
            ' The eighths group has only one set, so no set number is drawn in this branch.
            cup1 = "1/8"
            cup2 = "1/4"
            cup3 = "3/8"
            cup4 = "1/2"
            cup5 = "7/8"
        ElseIf (extra = 2) Then
            ' Picks one of seven tenths and fifths sets, each written smallest first. For example,
            ' change = 1 gives 1/10 < 1/5 < 3/10 < 2/5 < 1/2.
            change = (Int(Rnd() * 7) + 1)
            If (change = 1) Then
                cup1 = "1/10"
                cup2 = "1/5"
                cup3 = "3/10"
                cup4 = "2/5"
                cup5 = "1/2"
            ElseIf (change = 2) Then
                cup1 = "1/5"
                cup2 = "3/10"
                cup3 = "2/5"
                cup4 = "1/2"
                cup5 = "3/5"
            ElseIf (change = 3) Then
                cup1 = "1/2"
                cup2 = "3/5"
                cup3 = "7/10"
                cup4 = "4/5"
                cup5 = "9/10"
            ElseIf (change = 4) Then
                cup1 = "3/10"
                cup2 = "2/5"
                cup3 = "3/5"
                cup4 = "7/10"
                cup5 = "9/10"
            ElseIf (change = 5) Then
                cup1 = "1/5"
                cup2 = "2/5"
                cup3 = "1/2"
                cup4 = "3/5"
                cup5 = "4/5"
            ElseIf (change = 6) Then
                cup1 = "1/5"
                cup2 = "3/10"
                cup3 = "1/2"
                cup4 = "7/10"
                cup5 = "4/5"
            Else
                cup1 = "1/10"
                cup2 = "3/10"
                cup3 = "1/2"
                cup4 = "7/10"
                cup5 = "9/10"
            End If
        Else
            ' Picks one of seven sets in twelfths, sixths, quarters and thirds, again ascending.
            ' For example, change = 3 gives 1/12, 1/2, 7/12, 2/3, 3/4, so neighbouring values need
            ' not be evenly spaced.
            change = (Int(Rnd() * 7) + 1)
            If (change = 1) Then
                cup1 = "1/12"
                cup2 = "1/6"
                cup3 = "1/4"
                cup4 = "1/3"
                cup5 = "5/12"
            ElseIf (change = 2) Then
                cup1 = "1/6"
                cup2 = "1/4"
                cup3 = "1/3"
                cup4 = "1/2"
                cup5 = "2/3"
            ElseIf (change = 3) Then
                cup1 = "1/12"
                cup2 = "1/2"
                cup3 = "7/12"
                cup4 = "2/3"
                cup5 = "3/4"
            ElseIf (change = 4) Then
                cup1 = "7/12"
                cup2 = "2/3"
                cup3 = "3/4"
                cup4 = "5/6"
                cup5 = "11/12"
            ElseIf (change = 5) Then
                cup1 = "1/6"
                cup2 = "1/4"
                cup3 = "1/3"
                cup4 = "1/2"
                cup5 = "5/6"
            ElseIf (change = 6) Then
                cup1 = "1/6"
                cup2 = "1/4"
                cup3 = "1/3"
                cup4 = "2/3"
                cup5 = "3/4"
            Else
                cup1 = "5/12"
                cup2 = "1/2"
                cup3 = "7/12"
                cup4 = "3/4"
                cup5 = "5/6"
            End If
        End If

        ' Redraws change as the shuffle number, and this must stay the last write to change in the
        ' round. The hint code in btnanswer maps each value 1 to 7 back to the radio buttons
        ' holding cup1 and cup3. Example: change = 2 puts cup5 on rbcup1, cup1 on rbcup2, cup4 on
        ' rbcup3, cup2 on rbcup4 and cup3 on rbcup5.
        change = (Int(Rnd() * 7) + 1)
        If change = 1 Then
            rbcup1.Text = cup1
            rbcup2.Text = cup3
            rbcup3.Text = cup2
            rbcup4.Text = cup4
            rbcup5.Text = cup5
        ElseIf change = 2 Then
            rbcup1.Text = cup5
            rbcup2.Text = cup1
            rbcup3.Text = cup4
            rbcup4.Text = cup2
            rbcup5.Text = cup3
        ElseIf change = 3 Then
            rbcup1.Text = cup3
            rbcup2.Text = cup4
            rbcup3.Text = cup1
            rbcup4.Text = cup5
            rbcup5.Text = cup2
        ElseIf change = 4 Then
            rbcup1.Text = cup2
            rbcup2.Text = cup5
            rbcup3.Text = cup3
            rbcup4.Text = cup1
            rbcup5.Text = cup4
        ElseIf change = 5 Then
            rbcup1.Text = cup2
            rbcup2.Text = cup5
            rbcup3.Text = cup1
            rbcup4.Text = cup4
            rbcup5.Text = cup3
        ElseIf change = 6 Then
            rbcup1.Text = cup4
            rbcup2.Text = cup3
            rbcup3.Text = cup5
            rbcup4.Text = cup1
            rbcup5.Text = cup2
        Else
            rbcup1.Text = cup3
            rbcup2.Text = cup5
            rbcup3.Text = cup1
            rbcup4.Text = cup2
            rbcup5.Text = cup4
        End If
        ' Taken after the shuffle, so water1 to water5 match rbcup1 to rbcup5 for the whole round,
        ' even while a radio button is hidden.
        water1 = rbcup1.Text
        water2 = rbcup2.Text
        water3 = rbcup3.Text
        water4 = rbcup4.Text
        water5 = rbcup5.Text
    End Sub

    ''' <summary>
    ''' Places the checked cup into the Largest slot, which btnanswer compares with cup5. The slot's
    ''' caption becomes that radio button's fraction, and the radio button is hidden and unchecked
    ''' so it cannot be placed again until the board is cleared. The checks run rbcup1 to rbcup5 and
    ''' stop at the first checked one. If none is checked, only a prompt is shown and nothing
    ''' changes.
    ''' </summary>
    Private Sub btnlargest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlargest.Click
        If rbcup1.Checked = True Then
            btnlargest.Text = water1
            rbcup1.Visible = False
            ' Unchecking leaves no radio button checked, so the next slot click needs a new
            ' choice.
            rbcup1.Checked = False
        ElseIf rbcup2.Checked = True Then
            btnlargest.Text = water2
            rbcup2.Visible = False
            rbcup2.Checked = False
        ElseIf rbcup3.Checked = True Then
            btnlargest.Text = water3
            rbcup3.Visible = False
            rbcup3.Checked = False
        ElseIf rbcup4.Checked = True Then
            btnlargest.Text = water4
            rbcup4.Visible = False
            rbcup4.Checked = False
        ElseIf rbcup5.Checked = True Then
            btnlargest.Text = water5
            rbcup5.Visible = False
            rbcup5.Checked = False
        Else
            MsgBox("Please choose a cup first.")
        End If
    End Sub

    ''' <summary>
    ''' Same placement as btnlargest, writing into the Large slot, which btnanswer compares with
    ''' cup4.
    ''' </summary>
    Private Sub btnlarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlarge.Click
        If rbcup1.Checked = True Then
            btnlarge.Text = water1
            rbcup1.Visible = False
            rbcup1.Checked = False
        ElseIf rbcup2.Checked = True Then
            btnlarge.Text = water2
            rbcup2.Visible = False
            rbcup2.Checked = False
        ElseIf rbcup3.Checked = True Then
            btnlarge.Text = water3
            rbcup3.Visible = False
            rbcup3.Checked = False
        ElseIf rbcup4.Checked = True Then
            btnlarge.Text = water4
            rbcup4.Visible = False
            rbcup4.Checked = False
        ElseIf rbcup5.Checked = True Then
            btnlarge.Text = water5
            rbcup5.Visible = False
            rbcup5.Checked = False
        Else
            MsgBox("Please choose a cup first.")
        End If
    End Sub

    ''' <summary>
    ''' Same placement, writing into the Medium slot, which btnanswer compares with cup3 and which
    ''' the hints fill.
    ''' </summary>
    Private Sub btnmedium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmedium.Click
        If rbcup1.Checked = True Then
            btnmedium.Text = water1
            rbcup1.Visible = False
            rbcup1.Checked = False
        ElseIf rbcup2.Checked = True Then
            btnmedium.Text = water2
            rbcup2.Visible = False
            rbcup2.Checked = False
        ElseIf rbcup3.Checked = True Then
            btnmedium.Text = water3
            rbcup3.Visible = False
            rbcup3.Checked = False
        ElseIf rbcup4.Checked = True Then
            btnmedium.Text = water4
            rbcup4.Visible = False
            rbcup4.Checked = False
        ElseIf rbcup5.Checked = True Then
            btnmedium.Text = water5
            rbcup5.Visible = False
            rbcup5.Checked = False
        Else
            MsgBox("Please choose a cup first.")
        End If
    End Sub

    ''' <summary>
    ''' Same placement, writing into the Small slot, which btnanswer compares with cup2.
    ''' </summary>
    Private Sub btnsmall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsmall.Click
        If rbcup1.Checked = True Then
            btnsmall.Text = water1
            rbcup1.Visible = False
            rbcup1.Checked = False
        ElseIf rbcup2.Checked = True Then
            btnsmall.Text = water2
            rbcup2.Visible = False
            rbcup2.Checked = False
        ElseIf rbcup3.Checked = True Then
            btnsmall.Text = water3
            rbcup3.Visible = False
            rbcup3.Checked = False
        ElseIf rbcup4.Checked = True Then
            btnsmall.Text = water4
            rbcup4.Visible = False
            rbcup4.Checked = False
        ElseIf rbcup5.Checked = True Then
            btnsmall.Text = water5
            rbcup5.Visible = False
            rbcup5.Checked = False
        Else
            MsgBox("Please choose a cup first.")
        End If
    End Sub

    ''' <summary>
    ''' Same placement, writing into the Smallest slot, which btnanswer compares with cup1 and which
    ''' the two-hint branches fill.
    ''' </summary>
    Private Sub btnsmallest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsmallest.Click
        If rbcup1.Checked = True Then
            btnsmallest.Text = water1
            rbcup1.Visible = False
            rbcup1.Checked = False
        ElseIf rbcup2.Checked = True Then
            btnsmallest.Text = water2
            rbcup2.Visible = False
            rbcup2.Checked = False
        ElseIf rbcup3.Checked = True Then
            btnsmallest.Text = water3
            rbcup3.Visible = False
            rbcup3.Checked = False
        ElseIf rbcup4.Checked = True Then
            btnsmallest.Text = water4
            rbcup4.Visible = False
            rbcup4.Checked = False
        ElseIf rbcup5.Checked = True Then
            btnsmallest.Text = water5
            rbcup5.Visible = False
            rbcup5.Checked = False
        Else
            MsgBox("Please choose a cup first.")
        End If
    End Sub

    ''' <summary>
    ''' Clears the board without drawing new fractions or changing tries, so the same round can be
    ''' sorted again. The slot captions return to their rank labels, which never equal a fraction
    ''' string, so an empty slot counts as wrong if answered.
    ''' </summary>
    Private Sub btnreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnreset.Click
        rbcup1.Checked = False
        rbcup2.Checked = False
        rbcup3.Checked = False
        rbcup4.Checked = False
        rbcup5.Checked = False
        rbcup1.Visible = True
        rbcup2.Visible = True
        rbcup3.Visible = True
        rbcup4.Visible = True
        rbcup5.Visible = True
        btnlargest.Text = "Largest"
        btnlarge.Text = "Large"
        btnmedium.Text = "Medium"
        btnsmall.Text = "Small"
        btnsmallest.Text = "Smallest"
    End Sub

    Private Sub btnanswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnanswer.Click
        ' Counted before checking, so the first answer is try 1 even when it is correct.
        tries = tries + 1
        ' Compares text, not numeric value: each rank must hold exactly the cup string for its
        ' position. For example, with the eighths set Largest must read 7/8 and Smallest 1/8.
        If btnlargest.Text = cup5 Then
            a = 1
        Else
            a = 2
        End If
        If btnlarge.Text = cup4 Then
            b = 1
        Else
            b = 2
        End If
        If btnmedium.Text = cup3 Then
            c = 1
        Else
            c = 2
        End If
        If btnsmall.Text = cup2 Then
            d = 1
        Else
            d = 2
        End If
        If btnsmallest.Text = cup1 Then
            ee = 1
        Else
            ee = 2
        End If
        ' All five flags must be 1. A correct answer only shows a message and leaves both the
        ' board and tries as they are.
        If a = 1 And b = 1 And c = 1 And d = 1 And ee = 1 Then
            MsgBox("That Wizard can't trick you! You got the melody correct!")
        Else
            ' Any wrong rank clears the whole board first. The branches below then count tries and
            ' may refill some slots as hints.
            rbcup1.Checked = False
            rbcup2.Checked = False
            rbcup3.Checked = False
            rbcup4.Checked = False
            rbcup5.Checked = False
            rbcup1.Visible = True
            rbcup2.Visible = True
            rbcup3.Visible = True
            rbcup4.Visible = True
            rbcup5.Visible = True
            btnlargest.Text = "Largest"
            btnlarge.Text = "Large"
            btnmedium.Text = "Medium"
            btnsmall.Text = "Small"
            btnsmallest.Text = "Smallest"
            If tries = 1 Then
                MsgBox("Sorry, that's not correct. Try again.")
            ElseIf tries = 2 Then
                MsgBox("I guess the Wizard caught you in his trap. But the wizard will give you a hint with one of the cups.")
                ' One hint: Medium is filled with cup3 and the radio button showing cup3 is
                ' hidden. Each branch follows the shuffle table; for change = 4, rbcup3 received
                ' cup3, so rbcup3 is hidden.
                btnmedium.Text = cup3
                If change = 1 Then
                    rbcup2.Visible = False
                ElseIf change = 2 Then
                    rbcup5.Visible = False
                ElseIf change = 3 Then
                    rbcup1.Visible = False
                ElseIf change = 4 Then
                    rbcup3.Visible = False
                ElseIf change = 5 Then
                    rbcup5.Visible = False
                ElseIf change = 6 Then
                    rbcup2.Visible = False
                Else
                    rbcup1.Visible = False
                End If
            ElseIf tries = 3 Then
                MsgBox("The Wizard has you tricked! But he is feeling generous and will give you two hints this time.")
                ' Two hints: cup3 and cup1 are placed in their slots and both of their radio
                ' buttons are hidden. For change = 4, cup1 is on rbcup4 and cup3 is on rbcup3, so
                ' those two are hidden.
                btnmedium.Text = cup3
                btnsmallest.Text = cup1
                If change = 1 Then
                    rbcup1.Visible = False
                    rbcup2.Visible = False
                ElseIf change = 2 Then
                    rbcup2.Visible = False
                    rbcup5.Visible = False
                ElseIf change = 3 Then
                    rbcup1.Visible = False
                    rbcup3.Visible = False
                ElseIf change = 4 Then
                    rbcup3.Visible = False
                    rbcup4.Visible = False
                ElseIf change = 5 Then
                    rbcup3.Visible = False
                    rbcup5.Visible = False
                ElseIf change = 6 Then
                    rbcup2.Visible = False
                    rbcup4.Visible = False
                Else
                    rbcup1.Visible = False
                    rbcup3.Visible = False
                End If
            ElseIf tries > 3 Then
                ' From the fourth try on, each wrong answer gives the same two hints as try 3,
                ' using the same shuffle table.
                MsgBox("I guess the Wizard caught you in his trap. But the wizard will only give you the two hints that you have already seen.")
                btnmedium.Text = cup3
                btnsmallest.Text = cup1
                If change = 1 Then
                    rbcup1.Visible = False
                    rbcup2.Visible = False
                ElseIf change = 2 Then
                    rbcup2.Visible = False
                    rbcup5.Visible = False
                ElseIf change = 3 Then
                    rbcup1.Visible = False
                    rbcup3.Visible = False
                ElseIf change = 4 Then
                    rbcup3.Visible = False
                    rbcup4.Visible = False
                ElseIf change = 5 Then
                    rbcup3.Visible = False
                    rbcup5.Visible = False
                ElseIf change = 6 Then
                    rbcup2.Visible = False
                    rbcup4.Visible = False
                Else
                    rbcup1.Visible = False
                    rbcup3.Visible = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts a new round. It sets tries to zero, clears the board, and repeats the Load draw of
    ''' fraction set and shuffle. Both copies of the shuffle table must stay identical, because the
    ''' hint branches of btnanswer assume that table.
    ''' </summary>
    Private Sub btntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntry.Click
        tries = 0
        rbcup1.Checked = False
        rbcup2.Checked = False
        rbcup3.Checked = False
        rbcup4.Checked = False
        rbcup5.Checked = False
        rbcup1.Visible = True
        rbcup2.Visible = True
        rbcup3.Visible = True
        rbcup4.Visible = True
        rbcup5.Visible = True
        btnlargest.Text = "Largest"
        btnlarge.Text = "Large"
        btnmedium.Text = "Medium"
        btnsmall.Text = "Small"
        btnsmallest.Text = "Smallest"
        ' No Randomize call here; the sequence seeded at load continues, so later rounds still
        ' vary.
        extra = (Int(Rnd() * 3) + 1)
        If extra = 1 Then
            cup1 = "1/8"
            cup2 = "1/4"
            cup3 = "3/8"
            cup4 = "1/2"
            cup5 = "7/8"
        ElseIf extra = 2 Then
            change = (Int(Rnd() * 7) + 1)
            If change = 1 Then
                cup1 = "1/10"
                cup2 = "1/5"
                cup3 = "3/10"
                cup4 = "2/5"
                cup5 = "1/2"
            ElseIf change = 2 Then
                cup1 = "1/5"
                cup2 = "3/10"
                cup3 = "2/5"
                cup4 = "1/2"
                cup5 = "3/5"
            ElseIf change = 3 Then
                cup1 = "1/2"
                cup2 = "3/5"
                cup3 = "7/10"
                cup4 = "4/5"
                cup5 = "9/10"
            ElseIf change = 4 Then
                cup1 = "3/10"
                cup2 = "2/5"
                cup3 = "3/5"
                cup4 = "7/10"
                cup5 = "9/10"
            ElseIf change = 5 Then
                cup1 = "1/5"
                cup2 = "2/5"
                cup3 = "1/2"
                cup4 = "3/5"
                cup5 = "4/5"
            ElseIf change = 6 Then
                cup1 = "1/5"
                cup2 = "3/10"
                cup3 = "1/2"
                cup4 = "7/10"
                cup5 = "4/5"
            Else
                cup1 = "1/10"
                cup2 = "3/10"
                cup3 = "1/2"
                cup4 = "7/10"
                cup5 = "9/10"
            End If
        Else
            change = (Int(Rnd() * 7) + 1)
            If change = 1 Then
                cup1 = "1/12"
                cup2 = "1/6"
                cup3 = "1/4"
                cup4 = "1/3"
                cup5 = "5/12"
            ElseIf change = 2 Then
                cup1 = "1/6"
                cup2 = "1/4"
                cup3 = "1/3"
                cup4 = "1/2"
                cup5 = "2/3"
            ElseIf change = 3 Then
                cup1 = "1/12"
                cup2 = "1/2"
                cup3 = "7/12"
                cup4 = "2/3"
                cup5 = "3/4"
            ElseIf change = 4 Then
                cup1 = "7/12"
                cup2 = "2/3"
                cup3 = "3/4"
                cup4 = "5/6"
                cup5 = "11/12"
            ElseIf change = 5 Then
                cup1 = "1/6"
                cup2 = "1/4"
                cup3 = "1/3"
                cup4 = "1/2"
                cup5 = "5/6"
            ElseIf change = 6 Then
                cup1 = "1/6"
                cup2 = "1/4"
                cup3 = "1/3"
                cup4 = "2/3"
                cup5 = "3/4"
            Else
                cup1 = "5/12"
                cup2 = "1/2"
                cup3 = "7/12"
                cup4 = "3/4"
                cup5 = "5/6"
            End If
        End If
        ' As at load, this final draw of change is the shuffle number that the hints depend on.
        change = (Int(Rnd() * 7) + 1)
        If change = 1 Then
            rbcup1.Text = cup1
            rbcup2.Text = cup3
            rbcup3.Text = cup2
            rbcup4.Text = cup4
            rbcup5.Text = cup5
        ElseIf change = 2 Then
            rbcup1.Text = cup5
            rbcup2.Text = cup1
            rbcup3.Text = cup4
            rbcup4.Text = cup2
            rbcup5.Text = cup3
        ElseIf change = 3 Then
            rbcup1.Text = cup3
            rbcup2.Text = cup4
            rbcup3.Text = cup1
            rbcup4.Text = cup5
            rbcup5.Text = cup2
        ElseIf change = 4 Then
            rbcup1.Text = cup2
            rbcup2.Text = cup5
            rbcup3.Text = cup3
            rbcup4.Text = cup1
            rbcup5.Text = cup4
        ElseIf change = 5 Then
            rbcup1.Text = cup2
            rbcup2.Text = cup5
            rbcup3.Text = cup1
            rbcup4.Text = cup4
            rbcup5.Text = cup3
        ElseIf change = 6 Then
            rbcup1.Text = cup4
            rbcup2.Text = cup3
            rbcup3.Text = cup5
            rbcup4.Text = cup1
            rbcup5.Text = cup2
        Else
            rbcup1.Text = cup3
            rbcup2.Text = cup5
            rbcup3.Text = cup1
            rbcup4.Text = cup2
            rbcup5.Text = cup4
        End If
        ' Refreshes the copies so the rank buttons take the new round's captions rather than the
        ' previous round's.
        water1 = rbcup1.Text
        water2 = rbcup2.Text
        water3 = rbcup3.Text
        water4 = rbcup4.Text
        water5 = rbcup5.Text
    End Sub
End Class
