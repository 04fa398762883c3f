Public Class SecretDoorLevel1

    ''' <summary>
    ''' Each instance of this form creates its own SecretDoor form. The back button shows that
    ''' instance.
    ''' </summary>
    Dim SecretDoor As New SecretDoor
    Private Sub btnsecretdoor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsecretdoor.Click
        ' The form is hidden, not closed, so the current question stays in place.
        Me.Hide()
        SecretDoor.Show()
    End Sub
    ''' <summary>
    ''' These fields carry the current question between the Load handler, btntry_Click,
    ''' btnanswer_Click and the timers.
    ''' </summary>
    Dim whole, num, den, extra, check, correct, wrong1, wrong2, anim As Integer
    Private Sub SecretDoorLevel1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Preloading questions

        'Starts with invisible lock pictures, hides the picture of the open door
        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = False
        pbopen.Visible = False

        'Counter starter for animation
        anim = 0

        'Randomies numbers
        Randomize()
        'Extra random picks between 3 possible numbers
        extra = Int((3 * Rnd()) + 1)

        'Depending on number that extra randomised
        If extra = 1 Then
            'gives den value and randomises numerator within given values
            den = 4
            ' Rnd is in [0,1), so this gives 1 to 3. Each range keeps num below den (1..3 over 4,
            ' 1..4 over 5, 1..5 over 6), so the fraction part is always proper.
            num = Int((3 * Rnd()) + 1)
        ElseIf extra = 2 Then
            'gives den value and randomises numerator within given values

            den = 5
            num = Int((4 * Rnd()) + 1)
        Else
            'gives den value and randomises numerator within given values
            den = 6
            num = Int((5 * Rnd()) + 1)
        End If

        'randomises whole within given values
        whole = Int(4 * Rnd()) + 2

        'places values within respective labels
        lblwhole.Text = whole
        lbltop.Text = num
        lblbottom.Text = den

        'Gives values to combinations
        correct = (den * whole) + num
        ' The three values are always distinct. wrong1 equals correct only if den*whole*(num-1) =
        ' num, which fails because den*whole is at least 8. wrong2 equals correct only if num =
        ' den, and num is always below den.
        wrong1 = ((den * whole) * num)
        wrong2 = ((whole * num) + den)

        'places radio buttons now to be the same value as their denominator
        lblden1.Text = den
        lblden2.Text = den
        lblden3.Text = den

        'randomises which order correct and wrong combinations are placed.
        check = Int((3 * Rnd()) + 1)
        If check = 1 Then
            rblock1.Text = correct
            rblock2.Text = wrong1
            rblock3.Text = wrong2
        ElseIf check = 2 Then
            rblock1.Text = wrong2
            rblock2.Text = correct
            rblock3.Text = wrong1
        Else
            rblock1.Text = wrong1
            rblock2.Text = wrong2
            rblock3.Text = correct
        End If

    End Sub

    ''' <summary>
    ''' This repeats the question setup from the Load handler, so changes to the ranges or formulas
    ''' must be made in both places. Randomize is not called again; the sequence seeded on load
    ''' continues.
    ''' </summary>
    Private Sub btntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntry.Click

        'Preloads all variables and componants for a new qestion.

        'clears all radio buttons.
        rblock1.Checked = False
        rblock2.Checked = False
        rblock3.Checked = False

        'Starts with invisible lock pictures, hides the picture of the open door
        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = False
        pbopen.Visible = False

        'Counter starter for animation
        anim = 0
        'stops an animation that is still running
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
        Timer5.Enabled = False

        'Extra random picks between 3 possible numbers
        extra = Int((3 * Rnd()) + 1)

        'Depending on number that extra randomised
        If extra = 1 Then
            'gives den value and randomises numerator within given values
            den = 4
            num = Int((3 * Rnd()) + 1)
        ElseIf extra = 2 Then
            'gives den value and randomises numerator within given values

            den = 5
            num = Int((4 * Rnd()) + 1)
        Else
            'gives den value and randomises numerator within given values
            den = 6
            num = Int((5 * Rnd()) + 1)
        End If

        'randomises whole within given values
        whole = Int(4 * Rnd()) + 2

        'places values within respective labels
        lblwhole.Text = whole
        lbltop.Text = num
        lblbottom.Text = den

        'Gives values to combinations
        correct = (den * whole) + num
        wrong1 = ((den * whole) * num)
        wrong2 = ((whole * num) + den)

        'places radio buttons now to be the same value as their denominator
        lblden1.Text = den
        lblden2.Text = den
        lblden3.Text = den

        'randomises which order correct and wrong combinations are placed.
        check = Int((3 * Rnd()) + 1)
        If check = 1 Then
            rblock1.Text = correct
            rblock2.Text = wrong1
            rblock3.Text = wrong2
        ElseIf check = 2 Then
            rblock1.Text = wrong2
            rblock2.Text = correct
            rblock3.Text = wrong1
        Else
            rblock1.Text = wrong1
            rblock2.Text = wrong2
            rblock3.Text = correct
        End If
    End Sub

    ''' <summary>
    ''' If no button is checked, this shows the incorrect message.
    ''' </summary>
    Private Sub btnanswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnanswer.Click


        'checks whether answer is correct
        If check = 1 Then
            'active if rblock1 is correct and has been chosen.
            If rblock1.Checked = True Then
                ' Every picture is hidden before Timer1 starts, so the animation always begins
                ' from an empty group box.
                lock1.Visible = False
                lock2.Visible = False
                lock3.Visible = False
                lock4.Visible = False
                pbopen.Visible = False
                'calls timer that starts animation.
                Timer1.Enabled = True
                'informs timer of correct answer by placing it a value
                anim = 1
            Else
                'if answer chosen is incorrect, box pops out.
                MsgBox("Sorry, thats incorrect.")
            End If
            'active if rblock2 is correct and has been chosen.
        ElseIf check = 2 Then
            If rblock2.Checked = True Then
                lock1.Visible = False
                lock2.Visible = False
                lock3.Visible = False
                lock4.Visible = False
                pbopen.Visible = False
                'calls timer that starts animation.
                Timer1.Enabled = True
                'informs timer of correct answer by placing it a value
                anim = 1
            Else
                'if answer chosen is incorrect, box pops out.
                MsgBox("Sorry, thats incorrect.")
            End If
            'active if rblock3 is correct and has been chosen.
        Else
            If rblock3.Checked = True Then
                lock1.Visible = False
                lock2.Visible = False
                lock3.Visible = False
                lock4.Visible = False
                pbopen.Visible = False
                'calls timer that starts animation.
                Timer1.Enabled = True
                'informs timer of correct answer by placing it a value
                anim = 1
            Else
                'if answer chosen is incorrect, box pops out.
                MsgBox("Sorry, thats incorrect.")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Each tick shows one frame, enables the next timer and disables itself. The chain runs Timer1
    ''' to Timer5. No Interval is set, so each frame lasts the Timer default of 100 ms.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        'Starts animation by only making lock1 visible
        pbopen.Visible = False
        lock1.Visible = True
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = False
        'starts next timer
        Timer2.Enabled = True

        'ensures other timers are turned off
        Timer1.Enabled = False
        ' Stops later stages if an earlier chain is still running, so only one animation plays at
        ' a time.
        Timer3.Enabled = False
        Timer4.Enabled = False
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        'Starts animation by only making lock2 visible
        pbopen.Visible = False
        lock2.Visible = True
        lock1.Visible = False
        lock3.Visible = False
        lock4.Visible = False

        'starts next timer
        Timer3.Enabled = True

        'ensures other timers are turned off
        Timer1.Enabled = False
        Timer4.Enabled = False
        Timer2.Enabled = False
    End Sub

    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        'Starts animation by only making lock3 visible
        pbopen.Visible = False
        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = True
        lock4.Visible = False

        'starts next timer
        Timer4.Enabled = True

        'ensures other timers are turned off
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
    End Sub

    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        'Starts animation by only making lock4 visible
        pbopen.Visible = False
        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = True

        'ensures other timers are turned off, then starts the last timer
        Timer4.Enabled = False
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer5.Enabled = True
    End Sub

    ''' <summary>
    ''' This is the final frame. The open door stays visible after every timer is off.
    ''' </summary>
    Private Sub Timer5_Tick(sender As System.Object, e As System.EventArgs) Handles Timer5.Tick
        'Starts animation by only making open door picture visible
        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = False
        pbopen.Visible = True

        'checks if answer was correct by checking the value of anim
        If anim = 1 Then
            'places value of anim back to 0 to ensure loop is not repeated
            anim = 0
            ' anim is set back to 0 before the message box opens. The box is modal while Timer5 is
            ' still enabled, so further ticks can arrive; they then find anim at 0 and do not show
            ' a second message.
            MsgBox("That's Correct!")
            'disables timer
            Timer5.Enabled = False
        End If
        'ensures all timers are turned off
        Timer4.Enabled = False
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer5.Enabled = False

    End Sub

End Class
