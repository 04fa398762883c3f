''' <summary>
''' Runs a multiple-choice fraction quiz: it picks a random divisor and apple count, works out the
''' matching share and two wrong values, and places the three in random order on three radio
''' buttons. The load handler and the try button build a question with the same steps, and both
''' record the chosen layout in the shared field extra. The answer button reads extra to learn which
''' radio button holds the correct value, so the two must stay in step. A third button hides this
''' form and shows the AppleTree form.
''' </summary>
Public Class AppleTreeLevel1

    Dim apples1 As Integer
    Dim bags1 As Integer
    Dim frac1 As Integer
    Dim check1 As Integer
    ''' <summary>
    ''' Records which of three layouts is shown: 1 puts the correct value on rbapple1, 2 on
    ''' rbapple3, 3 on rbapple2.
    ''' </summary>
    Dim extra As Integer
    ''' <summary>
    ''' correct, wrong1 and wrong2 hold the three choices of the current question and are rewritten
    ''' for each new question.
    ''' </summary>
    Dim correct As Integer
    Dim wrong1 As Integer
    Dim wrong2 As Integer
    Dim checkfrac1 As Integer
    Dim fraction1 As Integer
    Dim apples As Integer
    Dim check2 As Integer
    Dim check3 As Integer
    Dim a As Integer
    Dim b As Integer

    Private Sub AppleTreeLevel1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Seeds Rnd from the system timer so each run of the form starts with different questions.
        Randomize()
        bags1 = 3

        ' Int(Rnd() * 4) + 1 yields 1 to 4, one branch per divisor 2, 4, 5 or 10.
        check1 = Int(Rnd() * 4) + 1
        If check1 = 1 Then
            fraction1 = 2
            check2 = Int(Rnd() * 10) + 1
            ' apples is a multiple of 10 from 10 to 100, so halving it gives a whole number.
            apples = (check2 * 10)
            correct = (apples / 2)
            wrong1 = (apples / 5)
            wrong2 = ((apples * 3) / 10)

        ElseIf check1 = 2 Then
            fraction1 = 4
            check2 = Int(Rnd() * 2) + 1
            If check2 = 1 Then
                a = 10
            Else
                a = 100
            End If

            check3 = Int(Rnd() * 4) + 1
            If check3 = 1 Then
                b = 2
            ElseIf check3 = 2 Then
                b = 4
            ElseIf check3 = 3 Then
                b = 8
            Else
                b = 10
            End If
            ' a times b gives 20, 40, 80, 100, 200, 400, 800 or 1000, each divisible by 4.
            apples = a * b
            correct = (apples / 4)
            ' The / operator yields a Double that is rounded when stored in the Integer fields;
            ' for a = 10 and b = 2, apples is 20, correct 5, wrong1 20/3 rounds to 7 and wrong2
            ' 100/12 rounds to 8.
            wrong1 = (apples / 3)
            wrong2 = ((apples * 5) / 12)

        ElseIf check1 = 3 Then
            fraction1 = 5
            ' apples ends up as 25, 50 or a multiple of 10, so dividing by 5 always gives a whole
            ' number.
            check2 = Int(Rnd() * 3) + 1
            If check2 = 1 Then
                apples = 25
            ElseIf check2 = 2 Then
                apples = 50
            Else
                check3 = Int(Rnd() * 10) + 1
                apples = (check3 * 10)
            End If
            correct = (apples / 5)
            wrong1 = (apples / 2)
            wrong2 = ((apples * 3) / 10)
        Else
            fraction1 = 10
            check2 = Int(Rnd() * 10) + 1
            apples = (check2 * 10)
            ' The correct value is one tenth and the wrong ones are three tenths and three fifths;
            ' 40 apples give 4, 12 and 24.
            correct = (apples / 10)
            wrong1 = ((apples * 3) / 10)
            wrong2 = ((apples * 3) / 5)
        End If
        'Output apples to apple tree label
        lblapples2.Text = apples
        lblfrac2.Text = fraction1

        ' The answer button depends on this same mapping from extra to radio button.
        extra = Int(Rnd() * 3) + 1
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

    Private Sub btnanswer2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnanswer2.Click
        ' extra = 1 placed the correct value on rbapple1.
        If extra = 1 Then
            If rbapple1.Checked = True Then
                MsgBox("Good Job!")

            Else
                MsgBox("Sorry, that answer is not correct.")

            End If
        ElseIf extra = 2 Then
            ' extra = 2 placed the correct value on rbapple3.
            If rbapple3.Checked = True Then
                MsgBox("Good Job!")
            Else
                MsgBox("Sorry, that answer is not correct.")

            End If
        Else
            ' Any other extra (3) placed the correct value on rbapple2.
            If rbapple2.Checked = True Then
                MsgBox("Good Job!")
            Else
                MsgBox("Sorry, that answer is not correct.")

            End If
        End If
    End Sub

    Private Sub btntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntry.Click

        ' Clearing the radio buttons keeps a choice made for the previous question from being
        ' graded against the new one.
        rbapple1.Checked = False
        rbapple2.Checked = False
        rbapple3.Checked = False

        bags1 = 3

        ' Repeats the load handler's question generation without reseeding; a change to either
        ' copy must be made in both so the branches and the extra layout still match the answer
        ' button.
        check1 = Int(Rnd() * 4) + 1
        If check1 = 1 Then
            fraction1 = 2
            check2 = Int(Rnd() * 10) + 1
            apples = (check2 * 10)
            correct = (apples / 2)
            wrong1 = (apples / 5)
            wrong2 = ((apples * 3) / 10)

        ElseIf check1 = 2 Then
            fraction1 = 4
            check2 = Int(Rnd() * 2) + 1
            If check2 = 1 Then
                a = 10
            Else
                a = 100
            End If

            check3 = Int(Rnd() * 4) + 1
            If check3 = 1 Then
                b = 2
            ElseIf check3 = 2 Then
                b = 4
            ElseIf check3 = 3 Then
                b = 8
            Else
                b = 10
            End If
            apples = a * b
            correct = (apples / 4)
            wrong1 = (apples / 3)
            wrong2 = ((apples * 5) / 12)

        ElseIf check1 = 3 Then
            fraction1 = 5
            check2 = Int(Rnd() * 3) + 1
            If check2 = 1 Then
                apples = 25
            ElseIf check2 = 2 Then
                apples = 50
            Else
                check3 = Int(Rnd() * 10) + 1
                apples = (check3 * 10)
            End If
            correct = (apples / 5)
            wrong1 = (apples / 2)
            wrong2 = ((apples * 3) / 10)
        Else
            fraction1 = 10
            check2 = Int(Rnd() * 10) + 1
            apples = (check2 * 10)
            correct = (apples / 10)
            wrong1 = ((apples * 3) / 10)
            wrong2 = ((apples * 3) / 5)
        End If
        'Output apples to apple tree label
        lblapples2.Text = apples
        lblfrac2.Text = fraction1

        extra = Int(Rnd() * 3) + 1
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
        ' Hides rather than closes this form, then shows the default AppleTree instance.
        Me.Hide()
        AppleTree.Show()
    End Sub
End Class
