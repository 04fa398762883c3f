''' <summary>
''' Runs a five-question fraction quiz: each question shows a fraction, and the player picks the
''' denominator that makes an equal fraction over the numerator printed on the three choices. The
''' start button sets up the first question. Each next click scores the answer on screen, loads the
''' following question and re-shuffles which choice is correct; the fields tries, check, correct and
''' count carry that state between clicks. After the fifth scored answer the results button reports
''' the score, sending a full score on to the key form and any other score back to the apple tree
''' form.
''' </summary>
Public Class AppleTreeKey

    ''' <summary>
    ''' tries counts next clicks and count counts correct answers. check holds which of the three
    ''' positions (1 to 3) carries the correct denominator, and extra picks one of three equal
    ''' fractions for the same question.
    ''' </summary>
    Dim tries, correct, wrong1, wrong2, extra, check, count As Integer
    ''' <summary>
    ''' Created with this form and shown only after all five answers are correct.
    ''' </summary>
    Dim Key1 As New Key1

    Private Sub AppleTreeKey_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnnext.Visible = False
        tries = 0 'start game with 0 tries and 0 correct answers
        count = 0
        ' Seeds Rnd from the system timer so the fraction variants and answer positions differ
        ' between runs.
        Randomize()
        btnback.Visible = False
        btnstart.Visible = True
        gbtrees.Visible = False
        lblfrac1.Visible = False
        lblfrac2.Visible = False
        Label3.Visible = False
        btnresults.Visible = False
        ' Shows one of two picture boxes by the shared person value; for any other value both keep
        ' their designer visibility.
        If person = 1 Then
            pbanna.Visible = True
            pbjean.Visible = False
        ElseIf person = 2 Then
            pbanna.Visible = False
            pbjean.Visible = True
        End If
    End Sub

    Private Sub btnstart_Click(sender As Object, e As EventArgs) Handles btnstart.Click
        btnstart.Visible = False
        btnnext.Visible = True
        gbtrees.Visible = True
        lblquestion.Visible = True
        lblfrac1.Visible = True
        lblfrac2.Visible = True
        Label3.Visible = True

        ' Int(Rnd() * 3) + 1 yields 1, 2 or 3 because Rnd returns at least 0 and less than 1. All
        ' three variants share one answer: 3/12, 2/8 and 4/16 all equal 1/4, so the correct
        ' denominator is 4.
        extra = Int(Rnd() * 3) + 1
        If extra = 1 Then
            lblfrac1.Text = 3
            lblfrac2.Text = 12
        ElseIf extra = 2 Then
            lblfrac1.Text = 2
            lblfrac2.Text = 8
        Else
            lblfrac1.Text = 4
            lblfrac2.Text = 16
        End If
        rbans1.Text = 1
        rbans2.Text = 1
        rbans3.Text = 1
        correct = 4
        wrong1 = 5
        wrong2 = 3

        ' check must survive until the next click, which scores the answer against it.
        check = Int(Rnd() * 3) + 1
        If check = 1 Then
            lblans1.Text = correct
            lblans2.Text = wrong1
            lblans3.Text = wrong2
        ElseIf check = 2 Then
            lblans1.Text = wrong2
            lblans2.Text = correct
            lblans3.Text = wrong1
        Else
            lblans1.Text = wrong1
            lblans2.Text = wrong2
            lblans3.Text = correct
        End If

    End Sub

    Private Sub btnnext_Click(sender As Object, e As EventArgs) Handles btnnext.Click

        ' tries 1 to 4 load questions two to five; the fifth click (tries = 5) ends the quiz
        ' instead.
        tries = tries + 1

        If tries = 1 Then
            extra = Int(Rnd() * 3) + 1
            If extra = 1 Then
                lblfrac1.Text = 4
                lblfrac2.Text = 32
            ElseIf extra = 2 Then
                lblfrac1.Text = 2
                lblfrac2.Text = 16
            Else
                lblfrac1.Text = 3
                lblfrac2.Text = 24
            End If
            rbans1.Text = 1
            rbans2.Text = 1
            rbans3.Text = 1
            ' For example, 4/32 with numerator 1 gives denominator 8.
            correct = 8
            wrong1 = 7
            wrong2 = 9

        ElseIf tries = 2 Then
            extra = Int(Rnd() * 3) + 1
            If extra = 1 Then
                lblfrac1.Text = 10
                lblfrac2.Text = 15
            ElseIf extra = 2 Then
                lblfrac1.Text = 4
                lblfrac2.Text = 6
            Else
                lblfrac1.Text = 8
                lblfrac2.Text = 12
            End If
            rbans1.Text = 2
            rbans2.Text = 2
            rbans3.Text = 2
            ' 10/15, 4/6 and 8/12 all reduce to 2/3, so with numerator 2 the answer is 3.
            correct = 3
            wrong1 = 5
            wrong2 = 7

        ElseIf tries = 3 Then
            extra = Int(Rnd() * 3) + 1
            If extra = 1 Then
                lblfrac1.Text = 18
                lblfrac2.Text = 24
            ElseIf extra = 2 Then
                lblfrac1.Text = 6
                lblfrac2.Text = 8
            Else
                lblfrac1.Text = 15
                lblfrac2.Text = 20
            End If
            rbans1.Text = 3
            rbans2.Text = 3
            rbans3.Text = 3
            correct = 4
            wrong1 = 5
            wrong2 = 7

        ElseIf tries = 4 Then
            extra = Int(Rnd() * 3) + 1
            If extra = 1 Then
                lblfrac1.Text = 12
                lblfrac2.Text = 32
            ElseIf extra = 2 Then
                lblfrac1.Text = 9
                lblfrac2.Text = 24
            Else
                lblfrac1.Text = 6
                lblfrac2.Text = 16
            End If
            rbans1.Text = 3
            rbans2.Text = 3
            rbans3.Text = 3
            ' 12/32, 9/24 and 6/16 all equal 3/8.
            correct = 8
            wrong1 = 7
            wrong2 = 10

        Else
            ' On the fifth click no new question is loaded, so correct and the wrong values keep
            ' the last question's numbers and only the screen changes.
            gbtrees.Visible = False
            lblquestion.Visible = False
            lblfrac1.Visible = False
            lblfrac2.Visible = False
            Label3.Visible = False
            btnresults.Visible = True
            btnnext.Visible = False
            btnback.Visible = False
        End If


        ' Scores the question shown before this click, using the check value set when it appeared.
        ' This must run before check is drawn again below, or the answer would be judged against
        ' the new layout. If no choice is selected, nothing is added.
        If check = 1 Then
            If rbans1.Checked = True Then
                count = count + 1
            End If
        ElseIf check = 2 Then
            If rbans2.Checked = True Then
                count = count + 1
            End If
        Else
            If rbans3.Checked = True Then
                count = count + 1
            End If
        End If


        ' Places the newly loaded answers; on the fifth click the labels are already hidden.
        check = Int(Rnd() * 3) + 1

        If check = 1 Then
            lblans1.Text = correct
            lblans2.Text = wrong1
            lblans3.Text = wrong2
        ElseIf check = 2 Then
            lblans1.Text = wrong2
            lblans2.Text = correct
            lblans3.Text = wrong1
        Else
            lblans1.Text = wrong1
            lblans2.Text = wrong2
            lblans3.Text = correct
        End If

        ' Only after the fifth click is count final, in the range 0 to 5.
        If tries > 4 Then
            If count = 5 Then
                btnresults.Text = "CONGRATULATIONS! You have managed to answer all 5 questions correctly! The gardener gives you a magical key! Click here to accept your MAGICAL KEY!"
            ElseIf count = 4 Then
                btnresults.Text = "Sorry, you got 4 out of 5 questions correct. Click here to go back to the Apple Tree Game."
            ElseIf count = 3 Then
                btnresults.Text = "Sorry, you got 3 out of 5 questions correct. Click here to go back to the Apple Tree Game."
            ElseIf count = 2 Then
                btnresults.Text = "Sorry, you got 2 out of 5 questions correct. Click here to go back to the Apple Tree Game."
            ElseIf count = 1 Then
                btnresults.Text = "Sorry, you got 1 out of 5 questions correct. Click here to go back to the Apple Tree Game."
            Else
                btnresults.Text = "Sorry, none of those answers were correct. Click here to go back to the Apple Tree Game."
            End If
        End If

        ' Clears the selection so the next question starts unanswered and a left-over choice is
        ' not scored again.
        rbans1.Checked = False
        rbans2.Checked = False
        rbans3.Checked = False

    End Sub

    Private Sub btnresults_Click(sender As Object, e As EventArgs) Handles btnresults.Click
        ' Only a score of 5 shows the key form and adds one to the shared keys total. The form is
        ' hidden rather than closed, so its fields keep their values.
        If count = 5 Then
            Me.Hide()
            Key1.Show()
            keys = keys + 1
        Else
            Me.Hide()
            AppleTree.Show()
        End If
    End Sub

    ''' <summary>
    ''' Returns to the apple tree form without changing tries or count.
    ''' </summary>
    Private Sub btnback_Click(sender As Object, e As EventArgs) Handles btnback.Click
        Me.Hide()
        AppleTree.Show()
    End Sub

End Class
