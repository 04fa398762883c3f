''' <summary>
''' Runs a fraction quiz. It picks a random fraction and apple count, works out the correct share
''' and two wrong shares, and shuffles the three values onto three radio buttons. The Load handler
''' and btntry_Click hold the same generation logic, so any change to the question sets must be made
''' in both. The fields check1 and extra carry state from generation to btnanswer2_Click: extra
''' tells it which button holds the correct value, and check1 chooses the feedback text.
''' </summary>
Public Class AppleTreeLevel2

    Dim apples2 As Integer
    Dim frac2 As Integer
    Dim bags2 As Integer
    Dim check1 As Integer
    ''' <summary>
    ''' check1 selects one of four question sets, numbered 1 to 4, and is read again when the answer
    ''' is checked.
    ''' </summary>
    Dim check2 As Integer
    Dim check3 As Integer
    ''' <summary>
    ''' extra records which of three layouts placed the correct answer: 1 on rbapple1, 2 on
    ''' rbapple3, 3 on rbapple2.
    ''' </summary>
    Dim extra As Integer
    Dim correct As Integer
    Dim wrong1 As Integer
    Dim wrong2 As Integer
    Dim fraction1 As Integer
    Dim fraction2 As Integer
    Dim apples As Integer


    Private Sub AppleTreeLevel2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Seeds Rnd from the system timer so each run produces different questions.
        Randomize()

        bags2 = 3
        ' Rnd returns a value in [0, 1), so this gives 1 to 4 with equal chance.
        check1 = Int(Rnd() * 4) + 1

        If check1 = 1 Then
            fraction1 = 5
            fraction2 = 10
            ' apples is a multiple of 10 from 10 to 100, so the correct half is always whole; for
            ' check2 = 3, apples = 30, correct = 15, wrong1 = 6 and wrong2 = 9.
            check2 = Int(Rnd() * 10) + 1
            apples = check2 * 10
            correct = apples / 2
            wrong1 = apples / 5
            wrong2 = apples * 3 / 10


        ElseIf check1 = 2 Then
            fraction1 = 2
            fraction2 = 3
            check2 = Int(Rnd() * 4) + 1
            If check2 = 1 Then
                apples = 9
            ElseIf check2 = 2 Then
                apples = 12
            ElseIf check2 = 3 Then
                apples = 30
            Else
                apples = 60
            End If
            ' The / operator gives a Double that is rounded when stored in an Integer; for apples
            ' = 12, correct = 8, wrong1 = 12/9 ≈ 1.33 becomes 1, and wrong2 = 24/9 ≈ 2.67 becomes
            ' 3.
            correct = apples * 2 / 3
            wrong1 = apples / 9
            wrong2 = apples * 2 / 9
        ElseIf check1 = 3 Then
            fraction1 = 1
            fraction2 = 3
            check2 = Int(Rnd() * 4) + 1
            If check2 = 1 Then
                apples = 9
            ElseIf check2 = 2 Then
                apples = 12
            ElseIf check2 = 3 Then
                apples = 30
            Else
                apples = 60
            End If
            correct = apples / 3
            wrong1 = apples / 2
            wrong2 = apples / 6
        Else

            fraction1 = 3
            fraction2 = 4
            check2 = Int(Rnd() * 4) + 1
            If check2 = 1 Then
                apples = 8
            ElseIf check2 = 2 Then
                apples = 20
            ElseIf check2 = 3 Then
                apples = 100
            Else
                apples = 400
            End If
            ' Every count here is divisible by 4, so three quarters is exact; for apples = 20,
            ' correct = 15, wrong1 = 3.33 rounds to 3 and wrong2 = 1.67 rounds to 2.
            correct = apples * 3 / 4
            wrong1 = apples / 6
            wrong2 = apples / 12

        End If

        lblapples2.Text = apples
        lblfrac1.Text = fraction1
        lblfrac2.Text = fraction2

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

        ' Each branch must test the button that the matching layout in Load and btntry_Click gave
        ' the correct value; if no button is checked, the incorrect message is shown.
        If extra = 1 Then
            If rbapple1.Checked = True Then
                MsgBox("Good Work! That is correct!")
            ElseIf check1 = 1 Then
                ' check1 = 1 is the 5/10 question, whose correct answer is computed as half of
                ' apples, so the hint points to that equivalence.
                MsgBox("Sorry, that's incorrect. Remember that 5/10 is also the same as 1/2.")
            Else
                MsgBox("Sorry, that is incorrect.")
            End If

        ElseIf extra = 2 Then
            If rbapple3.Checked = True Then
                MsgBox("Good Work! That is correct!")
            ElseIf check1 = 1 Then
                MsgBox("Sorry, that's incorrect. Remember that 5/10 is also the same as 1/2.")
            Else
                MsgBox("Sorry, that is incorrect.")
            End If

        Else
            If rbapple2.Checked = True Then
                MsgBox("Good Work! That is correct!")
            ElseIf check1 = 1 Then
                MsgBox("Sorry, that's incorrect. Remember that 5/10 is also the same as 1/2.")
            Else
                MsgBox("Sorry, that is incorrect.")
            End If

        End If

    End Sub

    Private Sub btntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntry.Click
        ' Clearing the buttons first stops a previous selection from carrying over to the new
        ' question.
        rbapple1.Checked = False
        rbapple2.Checked = False
        rbapple3.Checked = False
        bags2 = 3
        ' From here the steps repeat the Load handler, redrawing check1, check2 and extra and
        ' overwriting every label and choice.
        check1 = Int(Rnd() * 4) + 1

        If check1 = 1 Then
            fraction1 = 5
            fraction2 = 10
            check2 = Int(Rnd() * 10) + 1
            apples = check2 * 10
            correct = apples / 2
            wrong1 = apples / 5
            wrong2 = apples * 3 / 10


        ElseIf check1 = 2 Then
            fraction1 = 2
            fraction2 = 3
            check2 = Int(Rnd() * 4) + 1
            If check2 = 1 Then
                apples = 9
            ElseIf check2 = 2 Then
                apples = 12
            ElseIf check2 = 3 Then
                apples = 30
            Else
                apples = 60
            End If
            correct = apples * 2 / 3
            wrong1 = apples / 9
            wrong2 = apples * 2 / 9
        ElseIf check1 = 3 Then
            fraction1 = 1
            fraction2 = 3
            check2 = Int(Rnd() * 4) + 1
            If check2 = 1 Then
                apples = 9
            ElseIf check2 = 2 Then
                apples = 12
            ElseIf check2 = 3 Then
                apples = 30
            Else
                apples = 60
            End If
            correct = apples / 3
            wrong1 = apples / 2
            wrong2 = apples / 6
        Else
            fraction1 = 3
            fraction2 = 4
            check2 = Int(Rnd() * 4) + 1
            If check2 = 1 Then
                apples = 8
            ElseIf check2 = 2 Then
                apples = 20
            ElseIf check2 = 3 Then
                apples = 100
            Else
                apples = 400
            End If
            correct = apples * 3 / 4
            wrong1 = apples / 6
            wrong2 = apples / 12

        End If

        lblapples2.Text = apples
        lblfrac1.Text = fraction1
        lblfrac2.Text = fraction2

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
        ' Hide keeps this form instance alive instead of disposing it; AppleTree is shown through
        ' its default form instance.
        Me.Hide()
        AppleTree.Show()
    End Sub
End Class
