''' <summary>
''' Runs a five-question quiz on pairs of fractions and hands out a key only for a perfect score.
''' Load picks which character picture shows and hides the quiz controls, and the start button
''' reveals them with the first pair. Each next click grades the pair on screen and loads the
''' following one, with tries as the question index and count as the running tally. After the fifth
''' click the quiz hides and the results button shows a message built from count; clicking it opens
''' Key3 on a perfect score and returns to Wizard otherwise.
''' </summary>
Public Class WizardKey
    ''' <summary>
    ''' tries counts next clicks and so names the question being graded; count holds the number
    ''' answered correctly.
    ''' </summary>
    Dim tries, correct, wrong1, wrong2, correct1, wrong11, wrong21, extra, check, count As Integer
    Dim Key3 As New Key3

    Private Sub WizardKey_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A person value other than 1 or 2 leaves both pictures as the designer set them.
        If person = 1 Then
            pbanna.Visible = True
            pbjean.Visible = False
        ElseIf person = 2 Then
            pbanna.Visible = False
            pbjean.Visible = True
        End If


        btnnext.Visible = False
        ' Both start at zero, so the first next click grades question 1.
        tries = 0
        count = 0

        Randomize()

        btnback.Visible = False
        btnstart.Visible = True
        gbtrees.Visible = False
        lblfrac1.Visible = False
        lblfrac2.Visible = False
        lblfrac3.Visible = False
        lblfrac4.Visible = False
        Label5.Visible = False
        Label3.Visible = False
        Label6.Visible = False
        btnresults.Visible = False


    End Sub

    Private Sub btnstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnstart.Click
        btnstart.Visible = False
        btnnext.Visible = True
        gbtrees.Visible = True
        lblquestion.Visible = True
        lblfrac1.Visible = True
        lblfrac2.Visible = True
        Label3.Visible = True
        lblfrac3.Visible = True
        lblfrac4.Visible = True
        Label5.Visible = True
        Label6.Visible = True

        ' First pair, 3/5 against 1/2, is graded against rbans1 on the first next click.
        lblfrac1.Text = 3
        lblfrac2.Text = 5
        lblfrac3.Text = 1
        lblfrac4.Text = 2

    End Sub

    Private Sub btnnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnext.Click
        ' tries is raised before branching, so it equals the question just answered: click 1
        ' grades 3/5 vs 1/2 and then shows 3/8 vs 1/2.
        tries = tries + 1

        If tries = 1 Then
            lblfrac1.Text = 3
            lblfrac2.Text = 8

            lblfrac3.Text = 1
            lblfrac4.Text = 2

            ' Answer key: questions 1 and 4 expect rbans1; questions 2, 3 and 5 expect rbans2.
            If rbans1.Checked = True Then
                count = count + 1
            End If

        ElseIf tries = 2 Then
            lblfrac1.Text = 1
            lblfrac2.Text = 5

            lblfrac3.Text = 3
            lblfrac4.Text = 10

            If rbans2.Checked = True Then
                count = count + 1
            End If

        ElseIf tries = 3 Then
            lblfrac1.Text = 1
            lblfrac2.Text = 2

            lblfrac3.Text = 1
            lblfrac4.Text = 4

            If rbans2.Checked = True Then
                count = count + 1
            End If

        ElseIf tries = 4 Then
            lblfrac1.Text = 5
            lblfrac2.Text = 12

            lblfrac3.Text = 2
            lblfrac4.Text = 3

            If rbans1.Checked = True Then
                count = count + 1
            End If

        Else
            ' Reached when tries is 5 or more; it grades the fifth pair (5/12 vs 2/3) and ends the
            ' quiz without loading another pair.
            If rbans2.Checked = True Then
                count = count + 1
            End If
            gbtrees.Visible = False
            lblquestion.Visible = False
            lblfrac1.Visible = False
            lblfrac2.Visible = False
            lblfrac3.Visible = False
            lblfrac4.Visible = False
            Label5.Visible = False
            Label6.Visible = False
            Label3.Visible = False
            btnresults.Visible = True
            btnnext.Visible = False
            btnback.Visible = False

        End If

        ' count stays between 0 and 5, since each click adds at most one.
        If tries > 4 Then
            If count = 5 Then
                btnresults.Text = "CONGRATULATIONS! You have managed to answer all 5 questions correctly! You recieve a magical key! Click here to accept your MAGICAL KEY!"
            ElseIf count = 4 Then
                btnresults.Text = "Sorry, you got 4 out of 5 questions correct. Click here to go back to the Wizard Game."
            ElseIf count = 3 Then
                btnresults.Text = "Sorry, you got 3 out of 5 questions correct. Click here to go back to the Wizard Game."
            ElseIf count = 2 Then
                btnresults.Text = "Sorry, you got 2 out of 5 questions correct. Click here to go back to the Wizard Game."
            ElseIf count = 1 Then
                btnresults.Text = "Sorry, you got 1 out of 5 questions correct. Click here to go back to the Wizard Game."
            Else
                btnresults.Text = "Sorry, none of those answers were correct. Click here to go back to the Wizard Game."
            End If
        End If

        ' Clearing both buttons stops a choice carrying over, so a click with nothing selected
        ' scores nothing.
        rbans1.Checked = False
        rbans2.Checked = False
    End Sub

    Private Sub btnback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnback.Click
        Me.Hide()
        Wizard.Show()
    End Sub

    Private Sub btnresults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnresults.Click
        ' Only a perfect score opens Key3 and adds one to keys.
        If count = 5 Then
            Me.Hide()
            Key3.Show()
            keys = keys + 1
        Else
            Me.Hide()
            Wizard.Show()
        End If
    End Sub
End Class
