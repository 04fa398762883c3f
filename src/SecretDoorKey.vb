''' <summary>
''' Runs a five-question quiz on mixed numbers, where the player picks the matching numerator from
''' three radio buttons and earns a key only by getting all five right. Start shows the first
''' question. Each Next click scores the answer on screen, then loads the next question. Fields
''' carry the quiz state between clicks: tries counts Next clicks, count counts right answers, and
''' check remembers which button holds the right value. After the fifth answer is scored, the
''' results button sends the player either to the key form or back to the door game.
''' </summary>
Public Class SecretDoorKey

    '  Declare Variables
    Dim tries As Integer
    ''' <summary>
    ''' correct, wrong1 and wrong2 hold the three options for the question on screen.
    ''' </summary>
    Dim correct As Integer
    Dim wrong1 As Integer
    Dim wrong2 As Integer
    Dim extra As Integer
    ''' <summary>
    ''' check is 1, 2 or 3 and records which radio button carries correct, so Next can score the
    ''' answer after the option values have already changed.
    ''' </summary>
    Dim check As Integer
    ''' <summary>
    ''' count is the number of right answers so far, from 0 to 5.
    ''' </summary>
    Dim count As Integer
    ''' <summary>
    ''' Key2 is shown, instead of the door game, after a perfect score.
    ''' </summary>
    Dim Key2 As New Key2

    Private Sub btnback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnback.Click

        '  Show Secret Door Game From and Hide Current Form 
        SecretDoor.Show()
        Me.Hide()

    End Sub

    Private Sub SecretDoorKey_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '  Procedurre for Default State of Form
        If person = 1 Then
            pbanna.Visible = True
            pbjean.Visible = False
        ElseIf person = 2 Then
            pbanna.Visible = False
            pbjean.Visible = True
        End If

        btnnext.Visible = False
        tries = 0
        count = 0
        ' Randomize seeds Rnd from the system timer, so answer placement differs between runs.
        Randomize()
        btnback.Visible = False
        btnstart.Visible = True
        gbtrees.Visible = False
        lblwhole.Visible = False
        lblfrac1.Visible = False
        lblfrac2.Visible = False
        Label3.Visible = False
        btnresults.Visible = False


    End Sub

    Private Sub btnstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnstart.Click

        '  Show Form Elements
        btnstart.Visible = False
        btnnext.Visible = True
        gbtrees.Visible = True
        lblquestion.Visible = True
        lblwhole.Visible = True
        lblfrac1.Visible = True
        lblfrac2.Visible = True
        Label3.Visible = True

        '  Set Form To Default First Question Form
        lblwhole.Text = 2
        lblfrac1.Text = 5
        lblfrac2.Text = 6

        '  Set Answer Options
        lblans1.Text = 6
        lblans2.Text = 6
        lblans3.Text = 6

        ' correct is the whole part times the denominator plus the numerator, for example 2 5/6
        ' gives 2 × 6 + 5 = 17.
        correct = 17
        wrong1 = 40
        wrong2 = 13

        '  Randomize Answers
        check = Int(Rnd() * 3) + 1
        If check = 1 Then
            rbans1.Text = correct
            rbans2.Text = wrong1
            rbans3.Text = wrong2
        ElseIf check = 2 Then
            rbans1.Text = wrong2
            rbans2.Text = correct
            rbans3.Text = wrong1
        Else
            rbans1.Text = wrong1
            rbans2.Text = wrong2
            rbans3.Text = correct
        End If


    End Sub

    Private Sub btnnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnext.Click

        '  Increase Try Count
        tries = tries + 1

        '  Set Answer Options
        If tries = 1 Then

            '  Set Questions Format Equal to 
            lblwhole.Text = 2
            lblfrac1.Text = 3
            lblfrac2.Text = 5

            '  Set All Answer Options
            lblans1.Text = 5
            lblans2.Text = 5
            lblans3.Text = 5

            '  Set the Actual Answers and the Wrong Answers
            correct = 13
            wrong1 = 30
            wrong2 = 11


        ElseIf tries = 2 Then
            lblwhole.Text = 3
            lblfrac1.Text = 3
            lblfrac2.Text = 6
            lblans1.Text = 6
            lblans2.Text = 6
            lblans3.Text = 6
            correct = 21
            wrong1 = 18
            wrong2 = 12

        ElseIf tries = 3 Then
            lblwhole.Text = 2
            lblfrac1.Text = 1
            lblfrac2.Text = 8
            lblans1.Text = 8
            lblans2.Text = 8
            lblans3.Text = 8
            correct = 17
            wrong1 = 16
            wrong2 = 10


        ElseIf tries = 4 Then
            lblwhole.Text = 5
            lblfrac1.Text = 5
            lblfrac2.Text = 8
            lblans1.Text = 8
            lblans2.Text = 8
            lblans3.Text = 8
            correct = 45
            wrong1 = 18
            wrong2 = 40
        Else
            ' On the fifth click no new question loads, and correct keeps question five's values
            ' behind the hidden group box.
            gbtrees.Visible = False
            lblquestion.Visible = False
            lblwhole.Visible = False
            lblfrac1.Visible = False
            lblfrac2.Visible = False
            Label3.Visible = False
            btnresults.Visible = True
            btnnext.Visible = False
            btnback.Visible = False
        End If

        '  Image Selected Answer -- Increase Right Answer Count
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

        '  Randomize New Questions Answers
        check = Int(Rnd() * 3) + 1
        If check = 1 Then
            rbans1.Text = correct
            rbans2.Text = wrong1
            rbans3.Text = wrong2
        ElseIf check = 2 Then
            rbans1.Text = wrong2
            rbans2.Text = correct
            rbans3.Text = wrong1
        Else
            rbans1.Text = wrong1
            rbans2.Text = wrong2
            rbans3.Text = correct
        End If

        '  Ending Rsults Message 
        If tries > 4 Then
            If count = 5 Then
                btnresults.Text = "CONGRATULATIONS! You have managed to answer all 5 questions correctly! You recieve a magical key! Click here to accept your MAGICAL KEY!"
            ElseIf count = 4 Then
                btnresults.Text = "Sorry, you got 4 out of 5 questions correct. Click here to go back to the Secret Door Game."
            ElseIf count = 3 Then
                btnresults.Text = "Sorry, you got 3 out of 5 questions correct. Click here to go back to the Secret Door Game."
            ElseIf count = 2 Then
                btnresults.Text = "Sorry, you got 2 out of 5 questions correct. Click here to go back to the Secret Door Game."
            ElseIf count = 1 Then
                btnresults.Text = "Sorry, you got 1 out of 5 questions correct. Click here to go back to the Secret Door Game."
            Else
                btnresults.Text = "Sorry, none of those answers were correct. Click here to go back to the Secret Door Game."
            End If
        End If

        '  Clear Radio Buttons
        rbans1.Checked = False
        rbans2.Checked = False
        rbans3.Checked = False

    End Sub

    Private Sub btnresults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnresults.Click

        '  Show Results and Add A Key 
        If count = 5 Then
            Me.Hide()
            Key2.Show()
            keys = keys + 1
        Else
            Me.Hide()
            SecretDoor.Show()
        End If


    End Sub

End Class
