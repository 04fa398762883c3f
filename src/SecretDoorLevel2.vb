''' <summary>
''' A Windows Forms puzzle screen that shows two random mixed numbers and asks the player to pick,
''' from three radio buttons each, the numerator of the equal improper fraction. The form's Load
''' handler and btntry_Click build a puzzle the same way and record in check1 and check2 which
''' button holds each correct answer. btnanswer_Click reads those positions to mark the picks. When
''' both are right it starts Timer1, which hands off through Timer2, Timer3 and Timer4 to Timer5,
''' showing lock1 to lock4 and then pbopen. The anim field ties that chain to a correct answer so
''' the success message appears once.
''' </summary>
Public Class SecretDoorLevel2

    ''' <summary>
    ''' check1 and check2 hold 1 to 3, the button in each group that got the correct value; a and b
    ''' are 1 for a right pick and 2 for a wrong one; anim is 1 from a correct answer until Timer5
    ''' shows the message.
    ''' </summary>
    Dim num1, num2, den1, den2, whole1, whole2, correct1, correct2, wrong1, wrong2, wrong3, wrong4, extra1, extra2, check1, check2, a, b, anim As Integer
    'declares variables  
    Private Sub SecretDoorLevel2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the system timer so each run gives different puzzles.
        Randomize()
        'allows random outcomes
        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = False
        pbopen.Visible = False
        'hides pictureboxes
        anim = 0
        ' Rnd is in [0,1), so extra1 is 1 to 3 and picks denominator 5, 6 or 7; the numerator
        ' range is 1 to den1-1, e.g. den1 = 7 gives Int(0..5.99)+1 = 1..6, so the fraction part is
        ' always proper.
        extra1 = Int(Rnd() * 3) + 1
        If extra1 = 1 Then
            den1 = 5
            num1 = Int(Rnd() * 4) + 1
        ElseIf extra1 = 2 Then
            den1 = 6
            num1 = Int(Rnd() * 5) + 1
        Else
            den1 = 7
            num1 = Int(Rnd() * 6) + 1
        End If
        ' The whole part is 2 to 5.
        whole1 = Int(Rnd() * 4) + 2
        ' Second fraction uses denominators 10, 8 or 9 with the same proper-numerator rule.
        extra2 = Int(Rnd() * 3) + 1
        If extra2 = 1 Then
            den2 = 10
            num2 = Int(Rnd() * 9) + 1
        ElseIf extra2 = 2 Then
            den2 = 8
            num2 = Int(Rnd() * 7) + 1
        Else
            den2 = 9
            num2 = Int(Rnd() * 8) + 1
        End If
        whole2 = Int(Rnd() * 4) + 2
        'generates random numbers

        lblden1.Text = den1
        ' den1 fills four labels and den2 fills four labels, so each denominator appears in
        ' several places on the form.
        lblden2.Text = den1
        lblden3.Text = den1
        lblden4.Text = den1
        lblbot1.Text = den2
        lblbot2.Text = den2
        lblbot3.Text = den2
        lblbot4.Text = den2
        lblnum.Text = num1
        lbltop.Text = num2
        lblwhole1.Text = whole1
        lblwhole2.Text = whole2
        'displays random numbers

        correct1 = den1 * whole1 + num1
        correct2 = den2 * whole2 + num2
        wrong1 = den1 * whole1 * num1
        wrong2 = whole1 * num1 + den1
        wrong3 = den2 * whole2 * num2
        wrong4 = whole2 * num2 + den2
        'creates formula for correct/incorrect answers
        check1 = Int(Rnd() * 3) + 1
        If check1 = 1 Then
            rblock1.Text = correct1
            rblock2.Text = wrong1
            rblock3.Text = wrong2
        ElseIf check1 = 2 Then
            rblock1.Text = wrong2
            rblock2.Text = correct1
            rblock3.Text = wrong1
        Else
            rblock1.Text = wrong1
            rblock2.Text = wrong2
            rblock3.Text = correct1
        End If
        'generates random number
        check2 = Int(Rnd() * 3) + 1
        ' Same placement for the second group; check2 must match the button holding correct2.
        If check2 = 1 Then
            rbcomb1.Text = correct2
            rbcomb2.Text = wrong3
            rbcomb3.Text = wrong4
        ElseIf check2 = 2 Then
            rbcomb1.Text = wrong4
            rbcomb2.Text = correct2
            rbcomb3.Text = wrong3
        Else
            rbcomb1.Text = wrong3
            rbcomb2.Text = wrong4
            rbcomb3.Text = correct2
        End If
        'generates random numbers
    End Sub

    ''' <summary>
    ''' Starts a new puzzle. Answer selections and the lock animation are reset first, then the same
    ''' generation as the Load handler runs; both copies must stay alike because btnanswer_Click
    ''' depends on the check values they set.
    ''' </summary>
    Private Sub btntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntry.Click
        rblock1.Checked = False
        rblock2.Checked = False
        rblock3.Checked = False
        rbcomb1.Checked = False
        rbcomb2.Checked = False
        rbcomb3.Checked = False
        'deselects radio buttons

        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = False
        pbopen.Visible = False
        'hides pictureboxes
        anim = 0
        ' Disabling every timer stops a chain partway, and anim = 0 keeps Timer5 from announcing
        ' success for the old puzzle.
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
        Timer5.Enabled = False
        'stops animation
        extra1 = Int(Rnd() * 3) + 1
        If extra1 = 1 Then
            den1 = 5
            num1 = Int(Rnd() * 4) + 1
        ElseIf extra1 = 2 Then
            den1 = 6
            num1 = Int(Rnd() * 5) + 1
        Else
            den1 = 7
            num1 = Int(Rnd() * 6) + 1
        End If
        whole1 = Int(Rnd() * 4) + 2
        extra2 = Int(Rnd() * 3) + 1
        If extra2 = 1 Then
            den2 = 10
            num2 = Int(Rnd() * 9) + 1
        ElseIf extra2 = 2 Then
            den2 = 8
            num2 = Int(Rnd() * 7) + 1
        Else
            den2 = 9
            num2 = Int(Rnd() * 8) + 1
        End If
        whole2 = Int(Rnd() * 4) + 2
        'generates random numbers

        lblden1.Text = den1
        lblden2.Text = den1
        lblden3.Text = den1
        lblden4.Text = den1
        lblbot1.Text = den2
        lblbot2.Text = den2
        lblbot3.Text = den2
        lblbot4.Text = den2
        lblnum.Text = num1
        lbltop.Text = num2
        lblwhole1.Text = whole1
        lblwhole2.Text = whole2
        'displays random numbers

        correct1 = den1 * whole1 + num1
        correct2 = den2 * whole2 + num2
        wrong1 = den1 * whole1 * num1
        wrong2 = whole1 * num1 + den1
        wrong3 = den2 * whole2 * num2
        wrong4 = whole2 * num2 + den2
        'creates formula for correct/incorrect answers

        check1 = Int(Rnd() * 3) + 1
        If check1 = 1 Then
            rblock1.Text = correct1
            rblock2.Text = wrong1
            rblock3.Text = wrong2
        ElseIf check1 = 2 Then
            rblock1.Text = wrong2
            rblock2.Text = correct1
            rblock3.Text = wrong1
        Else
            rblock1.Text = wrong1
            rblock2.Text = wrong2
            rblock3.Text = correct1
        End If
        'generates random numbers
        check2 = Int(Rnd() * 3) + 1
        If check2 = 1 Then
            rbcomb1.Text = correct2
            rbcomb2.Text = wrong3
            rbcomb3.Text = wrong4
        ElseIf check2 = 2 Then
            rbcomb1.Text = wrong4
            rbcomb2.Text = correct2
            rbcomb3.Text = wrong3
        Else
            rbcomb1.Text = wrong3
            rbcomb2.Text = wrong4
            rbcomb3.Text = correct2
        End If
        'generates random numbers
    End Sub

    ''' <summary>
    ''' For each group, only the button at the recorded check position counts; if no button is
    ''' selected the pick counts as wrong.
    ''' </summary>
    Private Sub btnanswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnanswer.Click
        If check1 = 1 Then
            If rblock1.Checked = True Then
                a = 1
            Else
                a = 2
            End If
        ElseIf check1 = 2 Then
            If rblock2.Checked = True Then
                a = 1
            Else
                a = 2
            End If
        Else
            If rblock3.Checked = True Then
                a = 1
            Else
                a = 2
            End If
        End If

        If check2 = 1 Then
            If rbcomb1.Checked = True Then
                b = 1
            Else
                b = 2
            End If
        ElseIf check2 = 2 Then
            If rbcomb2.Checked = True Then
                b = 1
            Else
                b = 2
            End If
        Else
            If rbcomb3.Checked = True Then
                b = 1
            Else
                b = 2
            End If
        End If

        ' a and b are always 1 or 2 here, so exactly one branch runs. Only the both-correct branch
        ' starts the animation, and setting anim = 1 lets Timer5 show the success message.
        If a = 1 And b = 1 Then
            lock1.Visible = False
            lock2.Visible = False
            lock3.Visible = False
            lock4.Visible = False
            pbopen.Visible = False
            Timer1.Enabled = True
            anim = 1
        ElseIf a = 1 And b = 2 Then
            ' a = 1 means the first fraction was right, so only the second was wrong.
            MsgBox("Good work unlocking the first lock, but the second fraction combination was not correct.")
        ElseIf a = 2 And b = 1 Then
            MsgBox("Good work unlocking the second lock, but the first fraction combination was not correct.")
        ElseIf a = 2 And b = 2 Then
            MsgBox("Sorry, those are both incorrect. The secret door can not be opened.")
        End If
        'Checks answers and animates pictureboxes
    End Sub

    ''' <summary>
    ''' Hides this form instead of closing it, so its current puzzle stays as it was if the form is
    ''' shown again.
    ''' </summary>
    Private Sub btnsecretdoor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsecretdoor.Click
        Me.Hide()
        SecretDoor.Show()
    End Sub

    ''' <summary>
    ''' First frame: only lock1 shows; Timer1 enables Timer2 and turns itself off, so each frame
    ''' fires once.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        pbopen.Visible = False
        lock1.Visible = True
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = False
        Timer2.Enabled = True
        Timer1.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
        'animation
    End Sub

    ''' <summary>
    ''' Second frame shows lock2, then hands off to Timer3.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        pbopen.Visible = False
        lock2.Visible = True
        lock1.Visible = False
        lock3.Visible = False
        lock4.Visible = False
        Timer3.Enabled = True
        Timer1.Enabled = False
        Timer4.Enabled = False
        Timer2.Enabled = False
        'animation
    End Sub

    ''' <summary>
    ''' Third frame shows lock3, then hands off to Timer4.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        pbopen.Visible = False
        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = True
        lock4.Visible = False
        Timer4.Enabled = True
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        'animation
    End Sub

    ''' <summary>
    ''' Fourth frame shows lock4 and enables Timer5 for the open door.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        pbopen.Visible = False
        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = True
        Timer4.Enabled = False
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer5.Enabled = True
        'animation
    End Sub

    ''' <summary>
    ''' Final frame shows pbopen. The anim check makes the message appear only after a correct
    ''' answer and only once. Every timer is then disabled, which ends the chain.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = False
        pbopen.Visible = True
        If anim = 1 Then
            anim = 0
            MsgBox("Great work! You have unlocked both locks!")
            Timer5.Enabled = False
        End If
        Timer4.Enabled = False
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer5.Enabled = False
        'unlocks locks
        'unlocks secret door
    End Sub
End Class
