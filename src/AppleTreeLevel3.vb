''' <summary>
''' Builds a random "fraction of a number of apples" question and checks the player's pick among
''' three radio buttons. The load handler and the try-again handler both pick a fraction and an
''' apple count, work out the right answer and two wrong ones, show the numbers in labels, and put
''' the three answers on the buttons in one of three orders. The field extra records which order was
''' used, and the answer handler reads it to know which button holds the right answer, so extra must
''' be set every time the buttons are filled. Both handlers repeat the same generating code, so a
''' change to one must be copied into the other.
''' </summary>
Public Class AppleTreeLevel3
    Dim apples3 As Integer
    Dim bags As Integer
    Dim frac3 As Integer
    Dim check3 As Integer
    Dim rndfrac As Integer
    ''' <summary>
    ''' Answer layout code from 1 to 3: 1 puts the right answer on rbapple1, 2 puts it on rbapple3
    ''' and 3 puts it on rbapple2.
    ''' </summary>
    Dim extra As Integer
    Dim correct As Integer
    Dim wrong1 As Integer
    Dim wrong2 As Integer
    Dim checkfrac As Integer
    Dim fraction1 As Integer
    Dim fraction2 As Integer
    Dim apples As Integer
    Dim check1 As Integer
    Dim check2 As Integer

    Private Sub AppleTreeLevel3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The random generator is seeded only here, and btntry_Click keeps drawing from the same
        ' sequence.
        Randomize()

        bags = 3 'set bags, fraction 1, fraction 2, and/or apples according 
        ' Rnd returns a value from 0 up to but not including 1, so Int(Rnd() * 4) + 1 is always a
        ' whole number from 1 to 4. It chooses one of four fraction cases.
        check1 = Int(Rnd() * 4) + 1
        If check1 = 1 Then
            fraction1 = 3
            fraction2 = 8
            check2 = Int(Rnd() * 4) + 1
            If check2 = 1 Then
                ' Every apple count offered for a fraction divides evenly by that fraction's
                ' denominator and by each wrong answer's divisor. The Integer fields therefore
                ' always hold exact whole answers.
                apples = 8
            ElseIf check2 = 2 Then
                apples = 16
            ElseIf check2 = 3 Then
                apples = 80
            Else
                apples = 160
            End If
            ' With 8 apples the answers are 8 * 3 / 8 = 3 (right), 8 / 2 = 4 and 8 / 8 = 1. In
            ' every case the three fractions differ, so the three answers never match.
            correct = apples * 3 / 8
            wrong1 = apples / 2
            wrong2 = apples / 8
        ElseIf check1 = 2 Then
            fraction1 = 5
            fraction2 = 8
            check2 = Int(Rnd() * 4) + 1
            If check2 = 1 Then
                apples = 8
            ElseIf check2 = 2 Then
                apples = 16
            ElseIf check2 = 3 Then
                apples = 80
            Else
                apples = 160
            End If
            correct = apples * 5 / 8
            wrong1 = apples / 4
            wrong2 = apples / 8
        ElseIf check1 = 3 Then
            fraction1 = 3
            fraction2 = 5
            check2 = Int(Rnd() * 4) + 1
            If check2 = 1 Then
                apples = 10
            ElseIf check2 = 2 Then
                apples = 50
            ElseIf check2 = 3 Then
                apples = 100
            Else
                apples = 150
            End If
            correct = apples * 3 / 5
            ' With 10 apples the right answer is 6 and the wrong ones are 3 and 1.
            wrong1 = apples * 3 / 10
            wrong2 = apples / 10
        Else
            fraction1 = 7
            fraction2 = 10
            check2 = Int(Rnd() * 4) + 1
            If check2 = 1 Then
                apples = 20
            ElseIf check2 = 2 Then
                apples = 200
            ElseIf check2 = 3 Then
                apples = 100
            Else
                apples = 1000
            End If
            ' With 20 apples the right answer is 14, and the wrong ones are 20 / 4 = 5 and 20 / 20
            ' = 1.
            correct = apples * 7 / 10
            wrong1 = apples / 4
            wrong2 = apples / 20
        End If
        ' Two labels show the same apple count. The bag count is always 3 and takes no part in the
        ' answers.
        lblapples1.Text = apples
        lblapples2.Text = apples
        lblbags.Text = bags
        lblfrac1.Text = fraction1
        lblfrac2.Text = fraction2
        ' The draw gives 1, 2 or 3. Each branch places the right answer on a different button.
        extra = Int(Rnd() * 3) + 1 'put answers in radio buttons
        If extra = 1 Then
            rbapple1.Text = correct
            rbapple2.Text = wrong1
            rbapple3.Text = wrong2
        ElseIf extra = 2 Then
            rbapple1.Text = wrong1
            rbapple2.Text = wrong2
            rbapple3.Text = correct
        Else
            rbapple1.Text = wrong2
            rbapple2.Text = correct
            rbapple3.Text = wrong1
        End If

    End Sub

    Private Sub btnanswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnanswer.Click
        ' The button checked here for each value of extra has to match where the load or try-again
        ' code put the right answer. If no button is checked, the "not correct" message is shown.
        If extra = 1 Then  'check answers
            If rbapple1.Checked = True Then
                MsgBox("Great Work!")
            Else
                MsgBox("Sorry, that answer is not correct.")
            End If
        ElseIf extra = 2 Then
            If rbapple3.Checked = True Then
                MsgBox("Great Work!")
            Else
                MsgBox("Sorry, that answer is not correct.")
            End If
        Else
            If rbapple2.Checked = True Then
                MsgBox("Great Work!")
            Else
                MsgBox("Sorry, that answer is not correct.")
            End If
        End If
    End Sub

    Private Sub btntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntry.Click
        ' Clearing the buttons stops a choice made on the last question from being marked against
        ' the new one.
        rbapple1.Checked = False 'uncheck the radio buttons
        rbapple2.Checked = False
        rbapple3.Checked = False

        ' Same generating steps as the load handler, with the same fractions, apple counts and
        ' wrong-answer divisors.
        bags = 3 'set bags, fraction 1, fraction 2, and/or apples according 
        check1 = Int(Rnd() * 4) + 1
        If check1 = 1 Then
            fraction1 = 3
            fraction2 = 8
            check2 = Int(Rnd() * 4) + 1
            If check2 = 1 Then
                apples = 8
            ElseIf check2 = 2 Then
                apples = 16
            ElseIf check2 = 3 Then
                apples = 80
            Else
                apples = 160
            End If
            correct = apples * 3 / 8
            wrong1 = apples / 2
            wrong2 = apples / 8
        ElseIf check1 = 2 Then
            fraction1 = 5
            fraction2 = 8
            check2 = Int(Rnd() * 4) + 1
            If check2 = 1 Then
                apples = 8
            ElseIf check2 = 2 Then
                apples = 16
            ElseIf check2 = 3 Then
                apples = 80
            Else
                apples = 160
            End If
            correct = apples * 5 / 8
            wrong1 = apples / 4
            wrong2 = apples / 8
        ElseIf check1 = 3 Then
            fraction1 = 3
            fraction2 = 5
            check2 = Int(Rnd() * 4) + 1
            If check2 = 1 Then
                apples = 10
            ElseIf check2 = 2 Then
                apples = 50
            ElseIf check2 = 3 Then
                apples = 100
            Else
                apples = 150
            End If
            correct = apples * 3 / 5
            wrong1 = apples * 3 / 10
            wrong2 = apples / 10
        Else
            fraction1 = 7
            fraction2 = 10
            check2 = Int(Rnd() * 4) + 1
            If check2 = 1 Then
                apples = 20
            ElseIf check2 = 2 Then
                apples = 200
            ElseIf check2 = 3 Then
                apples = 100
            Else
                apples = 1000
            End If
            correct = apples * 7 / 10
            wrong1 = apples / 4
            wrong2 = apples / 20
        End If
        lblapples1.Text = apples 'set labels according to the randomly selected numbers
        lblapples2.Text = apples
        lblbags.Text = bags
        lblfrac1.Text = fraction1
        lblfrac2.Text = fraction2
        ' extra is drawn again with the new answers, so the answer check follows the new layout.
        extra = Int(Rnd() * 3) + 1 'set random positions for the radio buttons
        If extra = 1 Then
            rbapple1.Text = correct
            rbapple2.Text = wrong1
            rbapple3.Text = wrong2
        ElseIf extra = 2 Then
            rbapple1.Text = wrong1
            rbapple2.Text = wrong2
            rbapple3.Text = correct
        Else
            rbapple1.Text = wrong2
            rbapple2.Text = correct
            rbapple3.Text = wrong1
        End If
    End Sub

    Private Sub btnappletree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnappletree.Click
        ' The form is hidden rather than closed, which keeps its fields and current question.
        Me.Hide() 'go to apple trees game
        AppleTree.Show()

    End Sub
End Class
