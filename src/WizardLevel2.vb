''' <summary>
''' A fraction-ordering puzzle. On load or on a new try, it picks one of three fraction families and
''' stores a strictly increasing triple in cup1 &lt; cup2 &lt; cup3, then shuffles the triple onto
''' three radio buttons. The player checks a radio and clicks Largest, Medium or Smallest, which
''' moves that fraction onto the button caption and hides the radio. The answer button compares the
''' captions with cup3, cup2 and cup1. On a miss it clears the board and reveals the smallest cup as
''' a hint, working out where that cup sits from the shuffle choice still held in change.
''' WizardLevel2_Load and btntry_Click repeat the same set-up steps, so a change to one must be made
''' in both.
''' </summary>
Public Class WizardLevel2
    'Declare Modular Variables
    Dim extra As Integer
    Dim a As Integer
    Dim b As Integer
    Dim c As Integer
    Dim d As Integer
    Dim ee As Integer
    ''' <summary>
    ''' cup1, cup2 and cup3 always hold the current triple in ascending order (smallest, middle,
    ''' largest), and the answer check and the hint depend on that order rather than on where the
    ''' radios show each fraction.
    ''' </summary>
    Dim cup1 As String
    Dim cup2 As String
    Dim cup3 As String
    Dim cup4 As String
    Dim cup5 As String
    ''' <summary>
    ''' change is used twice: first to pick a triple within a family, then it is overwritten by the
    ''' shuffle choice. btnanswer_Click later reads that last value to find the radio holding cup1,
    ''' so nothing may reassign change between the shuffle and an answer.
    ''' </summary>
    Dim change As Integer

    'Declare Modular Variables
    Dim water1 As String
    ''' <summary>
    ''' water1 to water3 copy the radio captions after the shuffle, so the placement buttons can
    ''' read the fraction of whichever radio is checked.
    ''' </summary>
    Dim water2 As String
    Dim water3 As String
    Dim water4 As String
    Dim water5 As String
    Dim largest As Double
    Dim large As Double
    Dim medium As Double
    Dim small As Double
    Dim smallest As Double
    ''' <summary>
    ''' Counts answer clicks since the form was created or since the last btntry_Click.
    ''' </summary>
    Dim tries As Integer

    ''' <summary>
    ''' Hiding keeps this form instance and its puzzle state alive, so the puzzle is unchanged if
    ''' the form is shown again.
    ''' </summary>
    Private Sub btnwizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnwizard.Click
        Me.Hide()
        Wizard.Show()
    End Sub

    Private Sub WizardLevel2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the system timer once per load; btntry_Click does not reseed and keeps
        ' drawing from this sequence.
        Randomize()
        ' Rnd returns a value in [0,1), so Rnd*3 lies in [0,3). Int truncates that to 0, 1 or 2,
        ' and adding 1 gives 1 to 3: 1 selects eighths, 2 tenths and fifths, 3 twelfths.
        extra = 1 + (Int(Rnd() * 3))

        If extra = 1 Then
            cup1 = "1/8"
            cup2 = "1/4"
            cup3 = "3/8"
            ' Jumps past the other families straight to the shuffle.
            GoTo onwards
        End If

        If extra = 2 Then
            ' The same formula with 7 yields 1 to 7, one value per branch, with 7 falling to Else.
            change = 1 + (Int(Rnd() * 7))

            If change = 1 Then 'CORRECT
                cup1 = "1/10"
                cup2 = "1/5"
                cup3 = "3/10"
            ElseIf change = 2 Then 'CORRECT
                cup1 = "1/5"
                cup2 = "3/10"
                cup3 = "2/5"
            ElseIf change = 3 Then 'CORRECT
                cup1 = "1/2"
                cup2 = "3/5"
                cup3 = "7/10"
            ElseIf change = 4 Then 'CORRECT
                cup1 = "3/10"
                cup2 = "2/5"
                cup3 = "3/5"
            ElseIf change = 5 Then 'CORRECT
                cup1 = "1/5"
                cup2 = "2/5"
                cup3 = "1/2"
            ElseIf change = 6 Then 'CORRECT
                cup1 = "1/5"
                cup2 = "3/10"
                cup3 = "1/2"
            Else 'CORRECT
                cup1 = "1/10"
                cup2 = "3/10"
                cup3 = "1/2"
            End If
            GoTo onwards
        End If

        ' Reached only when extra is 3.
        change = 1 + (Int(Rnd() * 7))

        If change = 1 Then 'CORRECT
            cup1 = "1/12"
            cup2 = "1/6"
            cup3 = "1/4"
        ElseIf change = 2 Then 'CORRECT
            cup1 = "1/6"
            cup2 = "1/4"
            cup3 = "1/3"
        ElseIf change = 3 Then 'CORRECT
            cup1 = "1/12"
            cup2 = "1/2"
            cup3 = "7/12"
        ElseIf change = 4 Then 'CORRECT
            cup1 = "7/12"
            cup2 = "2/3"
            cup3 = "3/4"
        ElseIf change = 5 Then 'CORRECT
            cup1 = "1/6"
            cup2 = "1/4"
            cup3 = "1/3"
        ElseIf change = 6 Then 'CORRECT
            cup1 = "1/6"
            cup2 = "1/4"
            cup3 = "1/3"
        Else 'CORRECT
            cup1 = "5/12"
            cup2 = "1/2"
            cup3 = "7/12"
        End If

onwards:
        ' Rerolls change to pick one arrangement of the triple on the radios. For example, if
        ' extra is 3, the earlier draw gives 4 (7/12, 2/3, 3/4) and this draw gives 5, then rbcup1
        ' shows 2/3, rbcup2 shows 3/4 and rbcup3 shows 7/12.
        change = 1 + (Int(Rnd() * 7))
        If change = 1 Then
            rbcup1.Text = cup1
            rbcup2.Text = cup3
            rbcup3.Text = cup2
        ElseIf change = 2 Then
            rbcup1.Text = cup2
            rbcup2.Text = cup1
            rbcup3.Text = cup3
        ElseIf change = 3 Then
            rbcup1.Text = cup3
            rbcup2.Text = cup2
            rbcup3.Text = cup1
        ElseIf change = 4 Then
            rbcup1.Text = cup2
            rbcup2.Text = cup1
            rbcup3.Text = cup3
        ElseIf change = 5 Then
            rbcup1.Text = cup2
            rbcup2.Text = cup3
            rbcup3.Text = cup1
        ElseIf change = 6 Then
            rbcup1.Text = cup1
            rbcup2.Text = cup3
            rbcup3.Text = cup2
        Else
            rbcup1.Text = cup3
            rbcup2.Text = cup2
            rbcup3.Text = cup1
        End If

        ' Captures the shuffled captions for the placement handlers.
        water1 = rbcup1.Text
        water2 = rbcup2.Text
        water3 = rbcup3.Text

    End Sub

    ''' <summary>
    ''' The first checked radio in order 1, 2, 3 is used. Hiding and unchecking it stops that
    ''' fraction from being placed again until a reset. A second placement on this button replaces
    ''' its caption while the earlier radio stays hidden.
    ''' </summary>
    Private Sub btnlargest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlargest.Click
        If rbcup1.Checked = True Then
            btnlargest.Text = water1
            rbcup1.Visible = False
            rbcup1.Checked = False
        ElseIf rbcup2.Checked = True Then
            btnlargest.Text = water2
            rbcup2.Visible = False
            rbcup2.Checked = False
        ElseIf rbcup3.Checked = True Then
            btnlargest.Text = water3
            rbcup3.Visible = False
            rbcup3.Checked = False
        Else
            MsgBox("Please choose a cup first.")
        End If
    End Sub

    ''' <summary>
    ''' Same steps as btnlargest_Click, writing to the Medium button.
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
        Else
            MsgBox("Please choose a cup first.")
        End If
    End Sub

    ''' <summary>
    ''' Same steps again, writing to the Smallest button.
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
        Else
            MsgBox("Please choose a cup first.")
        End If
    End Sub

    ''' <summary>
    ''' Restores the radios and the button captions but keeps the triple and the shuffle, so the
    ''' player retries the same puzzle.
    ''' </summary>
    Private Sub btnreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnreset.Click
        rbcup1.Checked = False
        rbcup2.Checked = False
        rbcup3.Checked = False
        rbcup1.Visible = True
        rbcup2.Visible = True
        rbcup3.Visible = True
        btnlargest.Text = "Largest"
        btnmedium.Text = "Medium"
        btnsmallest.Text = "Smallest"
    End Sub


    Private Sub btnanswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnanswer.Click
        tries = tries + 1

        ' a, c and ee are set to 1 for a match and 2 otherwise. The match is an exact string
        ' comparison of the caption, so a button still reading "Largest" counts as wrong.
        If btnlargest.Text = cup3 Then
            a = 1
        Else : a = 2
        End If

        If btnmedium.Text = cup2 Then
            c = 1
        Else : c = 2
        End If

        If btnsmallest.Text = cup1 Then
            ee = 1
        Else : ee = 2
        End If

        ' On success it jumps to the label at the end of the method, skipping the reset, so the
        ' filled-in board stays on screen.
        If a = 1 And c = 1 And ee = 1 Then
            MsgBox("WOW! You got them all correct! The Wizard is letting you pass over the bridge!")
            GoTo onwards
        End If

        MsgBox("The Wizard will not let you pass. There must be a mistake in your melody. The Wizard gives you a helpful hint so you can try again.")

        'Reset everytihng just in case:
        rbcup1.Checked = False
        rbcup2.Checked = False
        rbcup3.Checked = False
        rbcup1.Visible = True
        rbcup2.Visible = True
        rbcup3.Visible = True
        btnlargest.Text = "Largest"
        btnmedium.Text = "Medium"
        btnsmallest.Text = "Smallest"

        ' tries has just been incremented, so this holds on every wrong answer. The hint puts cup1
        ' on the Smallest button and hides the radio showing it: change 1 or 6 means rbcup1, 2 or
        ' 4 means rbcup2, and 3, 5 or 7 means rbcup3, matching the shuffle tables. In the example
        ' with change = 5, rbcup3 (7/12) is hidden.
        If tries >= 1 Then 'Start eliminating the cups you need to reset:
            btnsmallest.Text = cup1
            If change = 1 Then
                rbcup1.Visible = False
            ElseIf change = 2 Then
                rbcup2.Visible = False
            ElseIf change = 3 Then
                rbcup3.Visible = False
            ElseIf change = 4 Then
                rbcup2.Visible = False
            ElseIf change = 5 Then
                rbcup3.Visible = False
            ElseIf change = 6 Then
                rbcup1.Visible = False
            Else
                rbcup3.Visible = False
            End If
        End If
' This label is local to btnanswer_Click and only ends the method for the success path.
onwards:
    End Sub

    ''' <summary>
    ''' Starts a new puzzle: tries returns to zero, the board is cleared, and a new triple and
    ''' shuffle are drawn with the same steps as WizardLevel2_Load.
    ''' </summary>
    Private Sub btntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntry.Click
        tries = 0

        'Reset everytihng just in case:
        rbcup1.Checked = False
        rbcup2.Checked = False
        rbcup3.Checked = False
        rbcup1.Visible = True
        rbcup2.Visible = True
        rbcup3.Visible = True
        btnlargest.Text = "Largest"
        btnmedium.Text = "Medium"
        btnsmallest.Text = "Smallest"

        ' Picks the family exactly as on load, giving 1 to 3.
        extra = 1 + (Int(Rnd() * 3))

        If extra = 1 Then
            cup1 = "1/8"
            cup2 = "1/4"
            cup3 = "3/8"
            GoTo onwards
        End If

        If extra = 2 Then
            ' Picks one of seven triples, 1 to 7, within the tenths and fifths family.
            change = 1 + (Int(Rnd() * 7))

            If change = 1 Then 'CORRECT
                cup1 = "1/10"
                cup2 = "1/5"
                cup3 = "3/10"
            ElseIf change = 2 Then 'CORRECT
                cup1 = "1/5"
                cup2 = "3/10"
                cup3 = "2/5"
            ElseIf change = 3 Then 'CORRECT
                cup1 = "1/2"
                cup2 = "3/5"
                cup3 = "7/10"
            ElseIf change = 4 Then 'CORRECT
                cup1 = "3/10"
                cup2 = "2/5"
                cup3 = "3/5"
            ElseIf change = 5 Then 'CORRECT
                cup1 = "1/5"
                cup2 = "2/5"
                cup3 = "1/2"
            ElseIf change = 6 Then 'CORRECT
                cup1 = "1/5"
                cup2 = "3/10"
                cup3 = "1/2"
            Else 'CORRECT
                cup1 = "1/10"
                cup2 = "3/10"
                cup3 = "1/2"
            End If
            GoTo onwards
        End If

        ' Reached only when extra is 3, the twelfths family.
        change = 1 + (Int(Rnd() * 7))

        If change = 1 Then 'CORRECT
            cup1 = "1/12"
            cup2 = "1/6"
            cup3 = "1/4"
        ElseIf change = 2 Then 'CORRECT
            cup1 = "1/6"
            cup2 = "1/4"
            cup3 = "1/3"
        ElseIf change = 3 Then 'CORRECT
            cup1 = "1/12"
            cup2 = "1/2"
            cup3 = "7/12"
        ElseIf change = 4 Then 'CORRECT
            cup1 = "7/12"
            cup2 = "2/3"
            cup3 = "3/4"
        ElseIf change = 5 Then 'CORRECT
            cup1 = "1/6"
            cup2 = "1/4"
            cup3 = "1/3"
        ElseIf change = 6 Then 'CORRECT
            cup1 = "1/6"
            cup2 = "1/4"
            cup3 = "1/3"
        Else 'CORRECT
            cup1 = "5/12"
            cup2 = "1/2"
            cup3 = "7/12"
        End If

onwards:
        ' This arrangement table must stay in step with the hint table in btnanswer_Click, which
        ' assumes these exact positions for cup1.
        change = 1 + (Int(Rnd() * 7))
        If change = 1 Then
            rbcup1.Text = cup1
            rbcup2.Text = cup3
            rbcup3.Text = cup2
        ElseIf change = 2 Then
            rbcup1.Text = cup2
            rbcup2.Text = cup1
            rbcup3.Text = cup3
        ElseIf change = 3 Then
            rbcup1.Text = cup3
            rbcup2.Text = cup2
            rbcup3.Text = cup1
        ElseIf change = 4 Then
            rbcup1.Text = cup2
            rbcup2.Text = cup1
            rbcup3.Text = cup3
        ElseIf change = 5 Then
            rbcup1.Text = cup2
            rbcup2.Text = cup3
            rbcup3.Text = cup1
        ElseIf change = 6 Then
            rbcup1.Text = cup1
            rbcup2.Text = cup3
            rbcup3.Text = cup2
        Else
            rbcup1.Text = cup3
            rbcup2.Text = cup2
            rbcup3.Text = cup1
        End If

        ' Refreshes the copies so the placement buttons read the new captions rather than the
        ' previous puzzle's.
        water1 = rbcup1.Text
        water2 = rbcup2.Text
        water3 = rbcup3.Text
    End Sub
End Class
