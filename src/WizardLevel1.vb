''' <summary>
''' Runs a fraction-ordering puzzle. When the form loads, and on each new round, it picks three
''' fractions from fixed sets, keeps them smallest to largest in cup1, cup2 and cup3, and writes
''' them onto three radio buttons in one of six shuffled orders. The player checks a radio button
''' and presses the Largest, Medium or Smallest button, which shows the matching fraction picture in
''' that slot's own row of picture boxes and removes the cup from the choices. The answer button
''' compares each slot button's text with cup3, cup2 and cup1. On a miss it clears the board and
''' places the largest cup as a hint, finding its radio button through the shuffle index left in
''' change. Other buttons clear the placements on the same puzzle, deal a new puzzle, or hide this
''' form and show Wizard.
''' </summary>
Public Class WizardLevel1
    ''' <summary>
    ''' extra picks the family of fraction sets: 1 is the single set 1/6, 1/3, 1/2; 2 is the eighths
    ''' sets; 3 is the tenths and fifths sets. a, c and ee are set by the answer check to 1 when a
    ''' slot matches and 2 when it does not.
    ''' </summary>
    Dim extra, a, b, c, d, ee As Integer
    ''' <summary>
    ''' Every set in both generators is written smallest first, so cup1 &lt; cup2 &lt; cup3 by
    ''' value. The answer check depends on this: it treats cup3 as the largest and cup1 as the
    ''' smallest.
    ''' </summary>
    Dim cup1, cup2, cup3 As String
    ''' <summary>
    ''' change is reused. It first picks a set inside a family (1 to 7), then is overwritten by the
    ''' shuffle index (1 to 6). Only the shuffle index reaches the hint code in btnanswer_Click,
    ''' which uses it to find the radio button that holds cup3.
    ''' </summary>
    Dim change As Integer
    ''' <summary>
    ''' water1, water2 and water3 copy the texts of rbcup1, rbcup2 and rbcup3 after the shuffle. The
    ''' place handlers use them to turn the checked radio button into a fraction string and a
    ''' picture box.
    ''' </summary>
    Dim water1, water2, water3 As String
    Dim largest, medium, smallest As Double
    ''' <summary>
    ''' Hides this form instead of closing it, so its fields and control states stay as they were
    ''' while Wizard is shown.
    ''' </summary>
    Private Sub btnwizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnwizard.Click
        Me.Hide()
        Wizard.Show()
    End Sub

    ''' <summary>
    ''' Builds the first puzzle: it hides every picture, draws a set and shuffles it onto the radio
    ''' buttons. btntry_Click repeats the same generation steps, so any change to the sets or the
    ''' shuffle must be made in both places.
    ''' </summary>
    Private Sub WizardLevel1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'keeps all pictureboxes invisible until text property of buttons is correct
        a16.Visible = False
        a13.Visible = False
        a12.Visible = False
        a14.Visible = False
        a38.Visible = False
        a18.Visible = False
        a58.Visible = False
        a110.Visible = False
        a15.Visible = False
        a310.Visible = False
        a25.Visible = False
        a35.Visible = False
        a710.Visible = False

        ' The b row belongs to the Medium slot and uses the same fraction suffixes as the a row.
        b16.Visible = False
        b13.Visible = False
        b12.Visible = False
        b14.Visible = False
        b38.Visible = False
        b18.Visible = False
        b58.Visible = False
        b110.Visible = False
        b15.Visible = False
        b310.Visible = False
        b25.Visible = False
        b35.Visible = False
        b710.Visible = False

        ' The c row belongs to the Smallest slot, again with the same suffixes.
        c16.Visible = False
        c13.Visible = False
        c12.Visible = False
        c14.Visible = False
        c38.Visible = False
        c18.Visible = False
        c58.Visible = False
        c110.Visible = False
        c15.Visible = False
        c310.Visible = False
        c25.Visible = False
        c35.Visible = False
        c710.Visible = False

        'depends on what extra is what answer set is used. extra has to be valued first to
        'determine answer set but has to determine what the value will be changeed.
        Randomize()
        ' Randomize seeds Rnd from the system timer, so each run deals a different puzzle. Rnd
        ' returns a value in [0, 1), so Int(Rnd() * 3) + 1 gives 1, 2 or 3 with equal chance.
        ' Randomize is called only here, and btntry_Click continues the same sequence.
        extra = Int(Rnd() * 3) + 1
        ' Family 1 has only one set, so there is no inner draw, and change keeps its earlier value
        ' until the shuffle draw below overwrites it.
        If extra = 1 Then
            cup1 = "1/6"
            cup2 = "1/3"
            cup3 = "1/2"

        ElseIf extra = 2 Then
            ' Int(Rnd() * 7) + 1 gives 1 to 7. Cases 1 and 6 give the same set (1/8, 1/4, 3/8), so
            ' that set comes up with chance 1/3 × 2/7 = 2/21, twice as often as each other eighths
            ' set.
            change = Int(Rnd() * 7) + 1
            If change = 1 Then
                cup1 = "1/8"
                cup2 = "1/4"
                cup3 = "3/8"
            ElseIf change = 2 Then
                cup1 = "1/4"
                cup2 = "3/8"
                cup3 = "1/2"
            ElseIf change = 3 Then
                cup1 = "3/8"
                cup2 = "1/2"
                cup3 = "5/8"
            ElseIf change = 4 Then
                cup1 = "1/8"
                cup2 = "1/4"
                cup3 = "5/8"
            ElseIf change = 5 Then
                cup1 = "1/8"
                cup2 = "1/4"
                cup3 = "1/2"
            ElseIf change = 6 Then
                cup1 = "1/8"
                cup2 = "1/4"
                cup3 = "3/8"
            Else
                ' Reached only when change is 7.
                cup1 = "1/8"
                cup2 = "3/8"
                cup3 = "1/2"
            End If
        Else
            ' The same 1-to-7 draw for the tenths and fifths family. Here all seven sets differ,
            ' and each is still smallest first; case 6, for example, is 1/5 = 0.2, 3/5 = 0.6, 7/10
            ' = 0.7.
            change = Int(Rnd() * 7) + 1
            If change = 1 Then
                cup1 = "1/10"
                cup2 = "1/5"
                cup3 = "3/10"
            ElseIf change = 2 Then
                cup1 = "1/5"
                cup2 = "2/5"
                cup3 = "3/5"
            ElseIf change = 3 Then
                cup1 = "1/5"
                cup2 = "3/10"
                cup3 = "2/5"
            ElseIf change = 4 Then
                cup1 = "3/10"
                cup2 = "2/5"
                cup3 = "1/2"
            ElseIf change = 5 Then
                cup1 = "2/5"
                cup2 = "1/2"
                cup3 = "3/5"
            ElseIf change = 6 Then
                cup1 = "1/5"
                cup2 = "3/5"
                cup3 = "7/10"
            Else
                cup1 = "1/10"
                cup2 = "3/10"
                cup3 = "1/2"
            End If
        End If

        'this sets the text property of the choose a cup buttons which the user interacts with
        change = Int(Rnd() * 6) + 1
        ' The six branches are the six orderings of three cups, each with chance 1/6, so any radio
        ' button can hold the largest. Because this draw comes after the set draw, change ends up
        ' holding this index. For example, change = 3 puts cup2, cup3, cup1 on rbcup1, rbcup2,
        ' rbcup3, leaving cup3 on rbcup2, which is what the hint in btnanswer_Click expects for 3.
        If change = 1 Then
            rbcup1.Text = cup1
            rbcup2.Text = cup2
            rbcup3.Text = cup3
        ElseIf change = 2 Then
            rbcup1.Text = cup1
            rbcup2.Text = cup3
            rbcup3.Text = cup2
        ElseIf change = 3 Then
            rbcup1.Text = cup2
            rbcup2.Text = cup3
            rbcup3.Text = cup1
        ElseIf change = 4 Then
            rbcup1.Text = cup2
            rbcup2.Text = cup1
            rbcup3.Text = cup3
        ElseIf change = 5 Then
            rbcup1.Text = cup3
            rbcup2.Text = cup2
            rbcup3.Text = cup1
        Else
            rbcup1.Text = cup3
            rbcup2.Text = cup1
            rbcup3.Text = cup2
        End If

        ' The copies are taken after the texts are set, so each water value matches its radio
        ' button for the rest of the round.
        water1 = rbcup1.Text
        water2 = rbcup2.Text
        water3 = rbcup3.Text

    End Sub

    ''' <summary>
    ''' Places the checked cup in the Largest slot. Clearing the whole a row first means at most one
    ''' picture shows in this slot, so placing a second cup here replaces the first cup's picture
    ''' and the button text. rbcup1 is tested before rbcup2 and rbcup3.
    ''' </summary>
    Private Sub btnlargest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlargest.Click
        'make sure that all are invisible
        a16.Visible = False
        a13.Visible = False
        a12.Visible = False
        a14.Visible = False
        a38.Visible = False
        a18.Visible = False
        a58.Visible = False
        a110.Visible = False
        a15.Visible = False
        a310.Visible = False
        a25.Visible = False
        a35.Visible = False
        a710.Visible = False

        'make button show text of what picturebox should be visible
        If rbcup1.Checked = True Then
            ' The slot button's text records which fraction was placed; btnanswer_Click reads it
            ' back from here and compares it with cup3.
            btnlargest.Text = water1
            ' Hiding and unchecking the radio button takes the placed cup out of the choices, so
            ' the next place button asks for a new cup.
            rbcup1.Visible = False
            rbcup1.Checked = False
            ' An exact string match against the thirteen fractions used in the sets. Any other
            ' text would show no picture, although the button text would still be set.
            If water1 = "1/6" Then
                a16.Visible = True
                'make the appropriate cup appear

            ElseIf water1 = "1/3" Then
                a13.Visible = True

            ElseIf water1 = "1/2" Then
                ' "1/2" occurs in all three families, so a12 is used whichever family was drawn.
                a12.Visible = True

            ElseIf water1 = "1/4" Then
                a14.Visible = True

            ElseIf water1 = "3/8" Then
                a38.Visible = True

            ElseIf water1 = "1/8" Then
                a18.Visible = True

            ElseIf water1 = "5/8" Then
                a58.Visible = True

            ElseIf water1 = "1/10" Then
                ' "1/10" occurs only in the tenths family.
                a110.Visible = True

            ElseIf water1 = "1/5" Then
                a15.Visible = True

            ElseIf water1 = "3/10" Then
                a310.Visible = True

            ElseIf water1 = "2/5" Then
                a25.Visible = True

            ElseIf water1 = "3/5" Then
                a35.Visible = True

            ElseIf water1 = "7/10" Then
                a710.Visible = True

            End If

        ElseIf rbcup2.Checked = True Then
            ' The same steps as for rbcup1, using the second radio button and water2.
            btnlargest.Text = water2
            rbcup2.Visible = False
            rbcup2.Checked = False
            If water2 = "1/6" Then
                a16.Visible = True

            ElseIf water2 = "1/3" Then
                a13.Visible = True

            ElseIf water2 = "1/2" Then
                a12.Visible = True

            ElseIf water2 = "1/4" Then
                a14.Visible = True

            ElseIf water2 = "3/8" Then
                a38.Visible = True

            ElseIf water2 = "1/8" Then
                a18.Visible = True

            ElseIf water2 = "5/8" Then
                a58.Visible = True

            ElseIf water2 = "1/10" Then
                a110.Visible = True

            ElseIf water2 = "1/5" Then
                a15.Visible = True

            ElseIf water2 = "3/10" Then
                a310.Visible = True

            ElseIf water2 = "2/5" Then
                a25.Visible = True

            ElseIf water2 = "3/5" Then
                a35.Visible = True

            ElseIf water2 = "7/10" Then
                a710.Visible = True

            End If
        ElseIf rbcup3.Checked = True Then
            ' The same steps again for the third radio button and water3.
            btnlargest.Text = water3
            rbcup3.Visible = False
            rbcup3.Checked = False
            If water3 = "1/6" Then
                a16.Visible = True

            ElseIf water3 = "1/3" Then
                a13.Visible = True

            ElseIf water3 = "1/2" Then
                a12.Visible = True

            ElseIf water3 = "1/4" Then
                a14.Visible = True

            ElseIf water3 = "3/8" Then
                a38.Visible = True

            ElseIf water3 = "1/8" Then
                a18.Visible = True

            ElseIf water3 = "5/8" Then
                a58.Visible = True

            ElseIf water3 = "1/10" Then
                a110.Visible = True

            ElseIf water3 = "1/5" Then
                a15.Visible = True

            ElseIf water3 = "3/10" Then
                a310.Visible = True

            ElseIf water3 = "2/5" Then
                a25.Visible = True

            ElseIf water3 = "3/5" Then
                a35.Visible = True

            ElseIf water3 = "7/10" Then
                a710.Visible = True

            End If

        Else
            ' The a row was already cleared above, so with no cup checked the Largest slot shows
            ' no picture, while its button text keeps the last placed fraction.
            MsgBox("Please choose a cup first.")

        End If
    End Sub

    ''' <summary>
    ''' The same flow as btnlargest_Click, but for the Medium slot and the b row; the answer check
    ''' compares this button's text with cup2.
    ''' </summary>
    Private Sub btnmedium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmedium.Click
        'make sure all are invisible
        b16.Visible = False
        b13.Visible = False
        b12.Visible = False
        b14.Visible = False
        b38.Visible = False
        b18.Visible = False
        b58.Visible = False
        b110.Visible = False
        b15.Visible = False
        b310.Visible = False
        b25.Visible = False
        b35.Visible = False
        b710.Visible = False

        'set the appropriate cup picturebox visible
        If rbcup1.Checked = True Then
            ' The medium button's text becomes the placed fraction, and the radio button is hidden
            ' and unchecked so the same cup cannot go into a second slot.
            btnmedium.Text = water1
            rbcup1.Visible = False
            rbcup1.Checked = False
            If water1 = "1/6" Then
                b16.Visible = True

            ElseIf water1 = "1/3" Then
                b13.Visible = True

            ElseIf water1 = "1/2" Then
                b12.Visible = True

            ElseIf water1 = "1/4" Then
                b14.Visible = True

            ElseIf water1 = "3/8" Then
                b38.Visible = True

            ElseIf water1 = "1/8" Then
                b18.Visible = True

            ElseIf water1 = "5/8" Then
                b58.Visible = True

            ElseIf water1 = "1/10" Then
                b110.Visible = True

            ElseIf water1 = "1/5" Then
                b15.Visible = True

            ElseIf water1 = "3/10" Then
                b310.Visible = True

            ElseIf water1 = "2/5" Then
                b25.Visible = True

            ElseIf water1 = "3/5" Then
                b35.Visible = True

            ElseIf water1 = "7/10" Then
                b710.Visible = True

            End If

        ElseIf rbcup2.Checked = True Then
            ' The same steps for the second radio button and water2.
            btnmedium.Text = water2
            rbcup2.Visible = False
            rbcup2.Checked = False
            If water2 = "1/6" Then
                b16.Visible = True

            ElseIf water2 = "1/3" Then
                b13.Visible = True

            ElseIf water2 = "1/2" Then
                b12.Visible = True

            ElseIf water2 = "1/4" Then
                b14.Visible = True

            ElseIf water2 = "3/8" Then
                b38.Visible = True

            ElseIf water2 = "1/8" Then
                b18.Visible = True

            ElseIf water2 = "5/8" Then
                b58.Visible = True

            ElseIf water2 = "1/10" Then
                b110.Visible = True

            ElseIf water2 = "1/5" Then
                b15.Visible = True

            ElseIf water2 = "3/10" Then
                b310.Visible = True

            ElseIf water2 = "2/5" Then
                b25.Visible = True

            ElseIf water2 = "3/5" Then
                b35.Visible = True

            ElseIf water2 = "7/10" Then
                b710.Visible = True

            End If
        ElseIf rbcup3.Checked = True Then
            ' The same steps for the third radio button and water3.
            btnmedium.Text = water3
            rbcup3.Visible = False
            rbcup3.Checked = False
            If water3 = "1/6" Then
                b16.Visible = True

            ElseIf water3 = "1/3" Then
                b13.Visible = True

            ElseIf water3 = "1/2" Then
                b12.Visible = True

            ElseIf water3 = "1/4" Then
                b14.Visible = True

            ElseIf water3 = "3/8" Then
                b38.Visible = True

            ElseIf water3 = "1/8" Then
                b18.Visible = True

            ElseIf water3 = "5/8" Then
                b58.Visible = True

            ElseIf water3 = "1/10" Then
                b110.Visible = True

            ElseIf water3 = "1/5" Then
                b15.Visible = True

            ElseIf water3 = "3/10" Then
                b310.Visible = True

            ElseIf water3 = "2/5" Then
                b25.Visible = True

            ElseIf water3 = "3/5" Then
                b35.Visible = True

            ElseIf water3 = "7/10" Then
                b710.Visible = True

            End If

        Else
            ' The b row is already cleared, so the Medium slot is left without a picture.
            MsgBox("Please choose a cup first.")
        End If
    End Sub

    ''' <summary>
    ''' The same flow for the Smallest slot and the c row; the answer check compares this button's
    ''' text with cup1. As in the other slots, the c row is cleared before any cup is tested.
    ''' </summary>
    Private Sub btnsmallest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsmallest.Click
        c16.Visible = False
        c13.Visible = False
        c12.Visible = False
        c14.Visible = False
        c38.Visible = False
        c18.Visible = False
        c58.Visible = False
        c110.Visible = False
        c15.Visible = False
        c310.Visible = False
        c25.Visible = False
        c35.Visible = False
        c710.Visible = False

        If rbcup1.Checked = True Then
            ' The recorded text is what btnanswer_Click compares with cup1.
            btnsmallest.Text = water1
            rbcup1.Visible = False
            rbcup1.Checked = False
            If water1 = "1/6" Then
                c16.Visible = True

            ElseIf water1 = "1/3" Then
                c13.Visible = True

            ElseIf water1 = "1/2" Then
                c12.Visible = True

            ElseIf water1 = "1/4" Then
                c14.Visible = True

            ElseIf water1 = "3/8" Then
                c38.Visible = True

            ElseIf water1 = "1/8" Then
                c18.Visible = True

            ElseIf water1 = "5/8" Then
                c58.Visible = True

            ElseIf water1 = "1/10" Then
                c110.Visible = True

            ElseIf water1 = "1/5" Then
                c15.Visible = True

            ElseIf water1 = "3/10" Then
                c310.Visible = True

            ElseIf water1 = "2/5" Then
                c25.Visible = True

            ElseIf water1 = "3/5" Then
                c35.Visible = True

            ElseIf water1 = "7/10" Then
                c710.Visible = True

            End If

        ElseIf rbcup2.Checked = True Then
            ' The same steps for the second radio button and water2.
            btnsmallest.Text = water2
            rbcup2.Visible = False
            rbcup2.Checked = False
            If water2 = "1/6" Then
                c16.Visible = True

            ElseIf water2 = "1/3" Then
                c13.Visible = True

            ElseIf water2 = "1/2" Then
                c12.Visible = True

            ElseIf water2 = "1/4" Then
                c14.Visible = True

            ElseIf water2 = "3/8" Then
                c38.Visible = True

            ElseIf water2 = "1/8" Then
                c18.Visible = True

            ElseIf water2 = "5/8" Then
                c58.Visible = True

            ElseIf water2 = "1/10" Then
                c110.Visible = True

            ElseIf water2 = "1/5" Then
                c15.Visible = True

            ElseIf water2 = "3/10" Then
                c310.Visible = True

            ElseIf water2 = "2/5" Then
                c25.Visible = True

            ElseIf water2 = "3/5" Then
                c35.Visible = True

            ElseIf water2 = "7/10" Then
                c710.Visible = True

            End If
        ElseIf rbcup3.Checked = True Then
            ' The same steps for the third radio button and water3.
            btnsmallest.Text = water3
            rbcup3.Visible = False
            rbcup3.Checked = False
            If water3 = "1/6" Then
                c16.Visible = True

            ElseIf water3 = "1/3" Then
                c13.Visible = True

            ElseIf water3 = "1/2" Then
                c12.Visible = True

            ElseIf water3 = "1/4" Then
                c14.Visible = True

            ElseIf water3 = "3/8" Then
                c38.Visible = True

            ElseIf water3 = "1/8" Then
                c18.Visible = True

            ElseIf water3 = "5/8" Then
                c58.Visible = True

            ElseIf water3 = "1/10" Then
                c110.Visible = True

            ElseIf water3 = "1/5" Then
                c15.Visible = True

            ElseIf water3 = "3/10" Then
                c310.Visible = True

            ElseIf water3 = "2/5" Then
                c25.Visible = True

            ElseIf water3 = "3/5" Then
                c35.Visible = True

            ElseIf water3 = "7/10" Then
                c710.Visible = True

            End If
        Else
            ' The c row is already cleared, so the Smallest slot is left without a picture.
            MsgBox("Please choose a cup first.")
        End If
    End Sub

    ''' <summary>
    ''' Checks the three placements by comparing each slot button's text with the sorted cups. An
    ''' unplaced slot still shows its caption, such as "Largest", which never equals a fraction
    ''' string, so it counts as wrong. Each flag is 1 for a match and 2 otherwise, and the puzzle
    ''' passes only when all three are 1.
    ''' </summary>
    Private Sub btnanswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnanswer.Click
        'set answers
        If btnlargest.Text = cup3 Then
            a = 1
        Else
            a = 2
        End If

        ' Comparing strings works here because the slot texts are copied from water1, water2 and
        ' water3, which come from the same cup strings.
        If btnmedium.Text = cup2 Then
            c = 1
        Else
            c = 2
        End If

        ' For example, with cups 1/8, 1/4 and 3/8, placing 3/8, 1/4, 1/8 in Largest, Medium,
        ' Smallest gives flags 1, 1, 1. Swapping the Medium and Smallest cups gives 1, 2, 2 and
        ' takes the hint path.
        If btnsmallest.Text = cup1 Then
            ee = 1
        Else
            ee = 2
        End If

        'all correct
        If a = 1 And c = 1 And ee = 1 Then
            ' On success only a message is shown. The board stays as placed, and no new puzzle is
            ' dealt until btntry_Click runs.
            MsgBox("Fantastic! You got them all correct! You can pass over the bridge!")

            'incorrect answer
        Else
            'give a hint of what is wrong
            MsgBox("Oh no! There must be something wrong, the melody just doesn't sound quite right. Here is a helpful hint, try again.")

            'reset buttons to original state
            rbcup1.Checked = False
            rbcup2.Checked = False
            rbcup3.Checked = False
            rbcup1.Visible = True
            rbcup2.Visible = True
            rbcup3.Visible = True
            ' btnlargest.Text is not set back to its caption here because the hint below sets it
            ' to cup3.
            btnmedium.Text = "Medium"
            btnsmallest.Text = "Smallest"

            'make all cups invisible
            a16.Visible = False
            a13.Visible = False
            a12.Visible = False
            a14.Visible = False
            a38.Visible = False
            a18.Visible = False
            a58.Visible = False
            a110.Visible = False
            a15.Visible = False
            a310.Visible = False
            a25.Visible = False
            a35.Visible = False
            a710.Visible = False

            b16.Visible = False
            b13.Visible = False
            b12.Visible = False
            b14.Visible = False
            b38.Visible = False
            b18.Visible = False
            b58.Visible = False
            b110.Visible = False
            b15.Visible = False
            b310.Visible = False
            b25.Visible = False
            b35.Visible = False
            b710.Visible = False

            c16.Visible = False
            c13.Visible = False
            c12.Visible = False
            c14.Visible = False
            c38.Visible = False
            c18.Visible = False
            c58.Visible = False
            c110.Visible = False
            c15.Visible = False
            c310.Visible = False
            c25.Visible = False
            c35.Visible = False
            c710.Visible = False

            'hint: place the largest cup in the largest spot
            btnlargest.Text = cup3
            ' 1) the largest cup is cup 3
            If change = 1 Then
                ' change still holds the shuffle index from Load or btntry_Click, since nothing
                ' assigns it after the shuffle. Index 1 put cup3 on rbcup3, so rbcup3 is hidden
                ' and the a picture for water3, which equals cup3, is shown.
                rbcup3.Visible = False
                ' The radio button is hidden but left unchecked, so only the other two cups remain
                ' to place. btnlargest_Click would still accept another cup and replace this hint.
                If water3 = "1/6" Then
                    a16.Visible = True

                ElseIf water3 = "1/3" Then
                    a13.Visible = True

                ElseIf water3 = "1/2" Then
                    a12.Visible = True

                ElseIf water3 = "1/4" Then
                    a14.Visible = True

                ElseIf water3 = "3/8" Then
                    a38.Visible = True

                ElseIf water3 = "1/8" Then
                    a18.Visible = True

                ElseIf water3 = "5/8" Then
                    a58.Visible = True

                ElseIf water3 = "1/10" Then
                    a110.Visible = True

                ElseIf water3 = "1/5" Then
                    a15.Visible = True

                ElseIf water3 = "3/10" Then
                    a310.Visible = True

                ElseIf water3 = "2/5" Then
                    a25.Visible = True

                ElseIf water3 = "3/5" Then
                    a35.Visible = True

                ElseIf water3 = "7/10" Then
                    a710.Visible = True

                End If
                ' 2) the largest cup is cup 2
            ElseIf change = 2 Then
                ' Index 2 dealt cup1, cup3, cup2, so the largest cup is on rbcup2.
                rbcup2.Visible = False
                If water2 = "1/6" Then
                    a16.Visible = True

                ElseIf water2 = "1/3" Then
                    a13.Visible = True

                ElseIf water2 = "1/2" Then
                    a12.Visible = True

                ElseIf water2 = "1/4" Then
                    a14.Visible = True

                ElseIf water2 = "3/8" Then
                    a38.Visible = True

                ElseIf water2 = "1/8" Then
                    a18.Visible = True

                ElseIf water2 = "5/8" Then
                    a58.Visible = True

                ElseIf water2 = "1/10" Then
                    a110.Visible = True

                ElseIf water2 = "1/5" Then
                    a15.Visible = True

                ElseIf water2 = "3/10" Then
                    a310.Visible = True

                ElseIf water2 = "2/5" Then
                    a25.Visible = True

                ElseIf water2 = "3/5" Then
                    a35.Visible = True

                ElseIf water2 = "7/10" Then
                    a710.Visible = True

                End If
                ' 3) the largest cup is cup 2
            ElseIf change = 3 Then
                ' Index 3 dealt cup2, cup3, cup1, so the largest cup is again on rbcup2.
                rbcup2.Visible = False
                If water2 = "1/6" Then
                    a16.Visible = True

                ElseIf water2 = "1/3" Then
                    a13.Visible = True

                ElseIf water2 = "1/2" Then
                    a12.Visible = True

                ElseIf water2 = "1/4" Then
                    a14.Visible = True

                ElseIf water2 = "3/8" Then
                    a38.Visible = True

                ElseIf water2 = "1/8" Then
                    a18.Visible = True

                ElseIf water2 = "5/8" Then
                    a58.Visible = True

                ElseIf water2 = "1/10" Then
                    a110.Visible = True

                ElseIf water2 = "1/5" Then
                    a15.Visible = True

                ElseIf water2 = "3/10" Then
                    a310.Visible = True

                ElseIf water2 = "2/5" Then
                    a25.Visible = True

                ElseIf water2 = "3/5" Then
                    a35.Visible = True

                ElseIf water2 = "7/10" Then
                    a710.Visible = True

                End If
                ' 4) the largest cup is cup 3
            ElseIf change = 4 Then
                ' Index 4 dealt cup2, cup1, cup3, so the largest cup is on rbcup3.
                rbcup3.Visible = False
                If water3 = "1/6" Then
                    a16.Visible = True

                ElseIf water3 = "1/3" Then
                    a13.Visible = True

                ElseIf water3 = "1/2" Then
                    a12.Visible = True

                ElseIf water3 = "1/4" Then
                    a14.Visible = True

                ElseIf water3 = "3/8" Then
                    a38.Visible = True

                ElseIf water3 = "1/8" Then
                    a18.Visible = True

                ElseIf water3 = "5/8" Then
                    a58.Visible = True

                ElseIf water3 = "1/10" Then
                    a110.Visible = True

                ElseIf water3 = "1/5" Then
                    a15.Visible = True

                ElseIf water3 = "3/10" Then
                    a310.Visible = True

                ElseIf water3 = "2/5" Then
                    a25.Visible = True

                ElseIf water3 = "3/5" Then
                    a35.Visible = True

                ElseIf water3 = "7/10" Then
                    a710.Visible = True

                End If

                ' 5) the largest cup is cup 1
            ElseIf change = 5 Then
                ' Index 5 dealt cup3, cup2, cup1, so the largest cup is on rbcup1.
                rbcup1.Visible = False
                If water1 = "1/6" Then
                    a16.Visible = True

                ElseIf water1 = "1/3" Then
                    a13.Visible = True

                ElseIf water1 = "1/2" Then
                    a12.Visible = True

                ElseIf water1 = "1/4" Then
                    a14.Visible = True

                ElseIf water1 = "3/8" Then
                    a38.Visible = True

                ElseIf water1 = "1/8" Then
                    a18.Visible = True

                ElseIf water1 = "5/8" Then
                    a58.Visible = True

                ElseIf water1 = "1/10" Then
                    a110.Visible = True

                ElseIf water1 = "1/5" Then
                    a15.Visible = True

                ElseIf water1 = "3/10" Then
                    a310.Visible = True

                ElseIf water1 = "2/5" Then
                    a25.Visible = True

                ElseIf water1 = "3/5" Then
                    a35.Visible = True

                ElseIf water1 = "7/10" Then
                    a710.Visible = True

                End If


                ' 6) the largest cup is cup 1
            Else
                ' The Else is index 6, which dealt cup3, cup1, cup2, so the largest cup is again
                ' on rbcup1.
                rbcup1.Visible = False
                If water1 = "1/6" Then
                    a16.Visible = True

                ElseIf water1 = "1/3" Then
                    a13.Visible = True

                ElseIf water1 = "1/2" Then
                    a12.Visible = True

                ElseIf water1 = "1/4" Then
                    a14.Visible = True

                ElseIf water1 = "3/8" Then
                    a38.Visible = True

                ElseIf water1 = "1/8" Then
                    a18.Visible = True

                ElseIf water1 = "5/8" Then
                    a58.Visible = True

                ElseIf water1 = "1/10" Then
                    a110.Visible = True

                ElseIf water1 = "1/5" Then
                    a15.Visible = True

                ElseIf water1 = "3/10" Then
                    a310.Visible = True

                ElseIf water1 = "2/5" Then
                    a25.Visible = True

                ElseIf water1 = "3/5" Then
                    a35.Visible = True

                ElseIf water1 = "7/10" Then
                    a710.Visible = True


                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Starts a new round: it clears every picture, restores all three radio buttons and captions,
    ''' then draws a fresh set and shuffle in the same way as WizardLevel1_Load. Randomize is not
    ''' called again, so the draws continue the sequence seeded at load.
    ''' </summary>
    Private Sub btntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntry.Click
        'make all pictureboxes invisble
        a16.Visible = False
        a13.Visible = False
        a12.Visible = False
        a14.Visible = False
        a38.Visible = False
        a18.Visible = False
        a58.Visible = False
        a110.Visible = False
        a15.Visible = False
        a310.Visible = False
        a25.Visible = False
        a35.Visible = False
        a710.Visible = False

        b16.Visible = False
        b13.Visible = False
        b12.Visible = False
        b14.Visible = False
        b38.Visible = False
        b18.Visible = False
        b58.Visible = False
        b110.Visible = False
        b15.Visible = False
        b310.Visible = False
        b25.Visible = False
        b35.Visible = False
        b710.Visible = False

        c16.Visible = False
        c13.Visible = False
        c12.Visible = False
        c14.Visible = False
        c38.Visible = False
        c18.Visible = False
        c58.Visible = False
        c110.Visible = False
        c15.Visible = False
        c310.Visible = False
        c25.Visible = False
        c35.Visible = False
        c710.Visible = False

        'make answers choose-able again
        rbcup1.Checked = False
        rbcup2.Checked = False
        rbcup3.Checked = False
        ' The radio buttons hidden by earlier placements or by the hint are shown again so all
        ' three cups can be chosen.
        rbcup1.Visible = True
        rbcup2.Visible = True
        rbcup3.Visible = True

        ' The captions are restored so that an unplaced slot fails the next answer check instead
        ' of keeping a fraction from the last round that might match a new cup.
        btnlargest.Text = "Largest"
        btnmedium.Text = "Medium"
        btnsmallest.Text = "Smallest"

        'creating new numbers for arrangement 
        extra = Int(Rnd() * 3) + 1
        ' The same 1-to-3 family draw as in Load.
        If extra = 1 Then
            cup1 = "1/6"
            cup2 = "1/3"
            cup3 = "1/2"

        ElseIf extra = 2 Then
            ' The same 1-to-7 inner draw. The sets listed here must stay the same as Load's list,
            ' so that both paths deal the same range of puzzles and keep the smallest-first order.
            change = Int(Rnd() * 7) + 1
            If change = 1 Then
                cup1 = "1/8"
                cup2 = "1/4"
                cup3 = "3/8"
            ElseIf change = 2 Then
                cup1 = "1/4"
                cup2 = "3/8"
                cup3 = "1/2"
            ElseIf change = 3 Then
                cup1 = "3/8"
                cup2 = "1/2"
                cup3 = "5/8"
            ElseIf change = 4 Then
                cup1 = "1/8"
                cup2 = "1/4"
                cup3 = "5/8"
            ElseIf change = 5 Then
                cup1 = "1/8"
                cup2 = "1/4"
                cup3 = "1/2"
            ElseIf change = 6 Then
                cup1 = "1/8"
                cup2 = "1/4"
                cup3 = "3/8"
            Else
                cup1 = "1/8"
                cup2 = "3/8"
                cup3 = "1/2"
            End If
        Else
            ' The tenths and fifths sets, copied from Load; each is still smallest first.
            change = Int(Rnd() * 7) + 1
            If change = 1 Then
                cup1 = "1/10"
                cup2 = "1/5"
                cup3 = "3/10"
            ElseIf change = 2 Then
                cup1 = "1/5"
                cup2 = "2/5"
                cup3 = "3/5"
            ElseIf change = 3 Then
                cup1 = "1/5"
                cup2 = "3/10"
                cup3 = "2/5"
            ElseIf change = 4 Then
                cup1 = "3/10"
                cup2 = "2/5"
                cup3 = "1/2"
            ElseIf change = 5 Then
                cup1 = "2/5"
                cup2 = "1/2"
                cup3 = "3/5"
            ElseIf change = 6 Then
                cup1 = "1/5"
                cup2 = "3/5"
                cup3 = "7/10"
            Else
                cup1 = "1/10"
                cup2 = "3/10"
                cup3 = "1/2"
            End If
        End If

        'Placing the new numbers
        change = Int(Rnd() * 6) + 1
        ' This shuffle must stay after the set draw, so that change ends up as the shuffle index
        ' that the hint in btnanswer_Click reads.
        If change = 1 Then
            rbcup1.Text = cup1
            rbcup2.Text = cup2
            rbcup3.Text = cup3
        ElseIf change = 2 Then
            rbcup1.Text = cup1
            rbcup2.Text = cup3
            rbcup3.Text = cup2
        ElseIf change = 3 Then
            rbcup1.Text = cup2
            rbcup2.Text = cup3
            rbcup3.Text = cup1
        ElseIf change = 4 Then
            rbcup1.Text = cup2
            rbcup2.Text = cup1
            rbcup3.Text = cup3
        ElseIf change = 5 Then
            rbcup1.Text = cup3
            rbcup2.Text = cup2
            rbcup3.Text = cup1
        Else
            rbcup1.Text = cup3
            rbcup2.Text = cup1
            rbcup3.Text = cup2
        End If

        ' The copies are refreshed so the place handlers map the radio buttons to the new
        ' fractions.
        water1 = rbcup1.Text
        water2 = rbcup2.Text
        water3 = rbcup3.Text
    End Sub

    ''' <summary>
    ''' Clears all placements but keeps the current puzzle. cup1, cup2, cup3, water1, water2, water3
    ''' and change are left untouched, so the same fractions stay on the same radio buttons and a
    ''' later hint still finds the right one.
    ''' </summary>
    Private Sub btnreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnreset.Click
        'deselect
        rbcup1.Checked = False
        rbcup2.Checked = False
        rbcup3.Checked = False

        'make all pictureboxes invisible
        a16.Visible = False
        a13.Visible = False
        a12.Visible = False
        a14.Visible = False
        a38.Visible = False
        a18.Visible = False
        a58.Visible = False
        a110.Visible = False
        a15.Visible = False
        a310.Visible = False
        a25.Visible = False
        a35.Visible = False
        a710.Visible = False

        b16.Visible = False
        b13.Visible = False
        b12.Visible = False
        b14.Visible = False
        b38.Visible = False
        b18.Visible = False
        b58.Visible = False
        b110.Visible = False
        b15.Visible = False
        b310.Visible = False
        b25.Visible = False
        b35.Visible = False
        b710.Visible = False

        c16.Visible = False
        c13.Visible = False
        c12.Visible = False
        c14.Visible = False
        c38.Visible = False
        c18.Visible = False
        c58.Visible = False
        c110.Visible = False
        c15.Visible = False
        c310.Visible = False
        c25.Visible = False
        c35.Visible = False
        c710.Visible = False


        'make cup radio buttons visible again
        rbcup1.Visible = True
        ' This restores any radio button hidden by a placement or by the hint.
        rbcup2.Visible = True
        rbcup3.Visible = True

        'reset label text
        btnlargest.Text = "Largest"
        ' With the captions back, none of the slots matches a cup until a cup is placed there
        ' again.
        btnmedium.Text = "Medium"
        btnsmallest.Text = "Smallest"

    End Sub

End Class
