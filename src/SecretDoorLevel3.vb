''' <summary>
''' Asks for the mixed number equal to a random improper fraction, offered among three choices.
''' NewQuestion stores in check which button holds the right answer, and btnanswer compares the
''' checked button with it. A right answer starts five chained timers that show the locks in turn,
''' then the open door and a message.
''' </summary>
Public Class SecretDoorLevel3

    ''' <summary>
    ''' The menu this page returns to is a SecretDoor instance created with this page, not one
    ''' shared with other forms.
    ''' </summary>
    Dim SecretDoor As New SecretDoor
    ''' <summary>
    ''' check is the right choice's position, 1 to 3; anim is 1 only while a right answer's
    ''' animation runs.
    ''' </summary>
    Dim whole, num, den, remainder, check, anim As Integer
    Dim correct, wrong1, wrong2 As String

    Private Sub btnsecretdoor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsecretdoor.Click
        Me.Hide()
        SecretDoor.Show()
    End Sub

    Private Sub SecretDoorLevel3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Randomize()
        NewQuestion()
    End Sub

    Private Sub btntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntry.Click
        ' Clears the old choice so it is not judged against the new question.
        rblock1.Checked = False
        rblock2.Checked = False
        rblock3.Checked = False
        NewQuestion()
    End Sub

    ''' <summary>
    ''' Sets an improper fraction with den 4 to 6 and whole 2 to 5, and its mixed number among two
    ''' wrong ones: wrong1 has another whole number and wrong2 another numerator, so all three differ.
    ''' </summary>
    Private Sub NewQuestion()
        'Starts with invisible lock pictures, hides the picture of the open door
        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = False
        pbopen.Visible = False
        ' Stopping the timers and clearing anim ends a leftover animation, so no late message
        ' appears on the new question.
        anim = 0
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
        Timer5.Enabled = False

        ' Rnd is below 1, so den is 4, 5 or 6.
        den = Int((3 * Rnd()) + 4)
        ' remainder runs from 1 to den - 1 and is never 0, so num \ den always equals whole.
        remainder = Int(((den - 1) * Rnd()) + 1)
        whole = Int(4 * Rnd()) + 2
        ' With den 5, whole 3 and remainder 4, num is 19, so correct is "3  4/5" and wrong1 is "4
        ' 4/5".
        num = (den * whole) + remainder

        lbltop.Text = num
        lblbottom.Text = den

        'whole = numerator \ denominator and new numerator = remainder
        correct = (num \ den) & "  " & (num Mod den) & "/" & den
        wrong1 = (whole + 1) & "  " & remainder & "/" & den
        ' Keeps wrong2's numerator between 1 and den - 1: for 19/5 it falls back to "3  3/5".
        If remainder + 1 < den Then
            wrong2 = whole & "  " & (remainder + 1) & "/" & den
        Else
            wrong2 = whole & "  " & (remainder - 1) & "/" & den
        End If

        'randomises which order correct and wrong combinations are placed.
        check = Int((3 * Rnd()) + 1)
        ' btnanswer relies on the correct text sitting on the button numbered check.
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

    Private Sub btnanswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnanswer.Click
        If (check = 1 And rblock1.Checked) Or (check = 2 And rblock2.Checked) Or (check = 3 And rblock3.Checked) Then
            ' Restarts the animation from the first lock even if the door already shows.
            lock1.Visible = False
            lock2.Visible = False
            lock3.Visible = False
            lock4.Visible = False
            pbopen.Visible = False
            'calls timer that starts animation.
            Timer1.Enabled = True
            anim = 1
        Else
            MsgBox("Sorry, thats incorrect.")
        End If
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Each timer shows its picture, starts the next and stops itself, so each step runs once.
        lock1.Visible = True
        Timer2.Enabled = True
        Timer1.Enabled = False
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        lock1.Visible = False
        lock2.Visible = True
        Timer3.Enabled = True
        Timer2.Enabled = False
    End Sub

    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        lock2.Visible = False
        lock3.Visible = True
        Timer4.Enabled = True
        Timer3.Enabled = False
    End Sub

    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        lock3.Visible = False
        lock4.Visible = True
        Timer5.Enabled = True
        Timer4.Enabled = False
    End Sub

    Private Sub Timer5_Tick(sender As System.Object, e As System.EventArgs) Handles Timer5.Tick
        lock4.Visible = False
        pbopen.Visible = True
        Timer5.Enabled = False
        ' Shows the message once per right answer.
        If anim = 1 Then
            anim = 0
            MsgBox("That's Correct!")
        End If
    End Sub

End Class
