''' <summary>
''' Drills converting between mixed numbers and improper fractions, and hides this form to show
''' another when a navigation button is clicked. Each generator button draws random numbers, shows
''' them, prefills the answer denominator and stores the expected answers in ans1/ans2. It also sets
''' check to 1 or 2 to record which exercise is active. The hint and check buttons branch on check,
''' so nothing happens in either until a generator has been clicked.
''' </summary>
Public Class MixedImproperLesson3

    Dim whole As Integer
    Dim num As Integer
    Dim den As Integer
    ''' <summary>
    ''' 0 until a generator runs, then 1 for mixed-to-improper or 2 for improper-to-mixed.
    ''' </summary>
    Dim check As Integer
    Dim ans1 As Integer
    Dim ans2 As Integer

    Private Sub btnmap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmap.Click
        Me.Hide()
        TreasureMap.Show()
    End Sub

    Private Sub btnback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnback.Click
        Me.Hide()
        MixedImproperLesson2.Show()
    End Sub

    Private Sub btnimproper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnimproper.Click
        w1.Visible = True
        n1.Visible = True
        d1.Visible = True
        lbl1.Visible = True
        lbl2.Visible = True
        lbl3.Visible = True
        w2.Visible = False
        n2.Visible = True
        d2.Visible = True
        btncheck.Visible = True

        whole = Int(Rnd() * 5) + 1
        num = Int(Rnd() * 5) + 1
        ' Den is 6..15 and num is 1..5, so num < den and the fraction part is always proper.
        den = Int(Rnd() * 10) + 6

        w1.Text = whole
        n1.Text = num
        d1.Text = den
        n2.Text = "1"
        d2.Text = den
        check = 1
        ' Expected improper numerator, e.g. 2 3/7 gives 7*2+3 = 17.
        ans1 = den * whole + num

    End Sub

    Private Sub btnmixed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmixed.Click
        w1.Visible = False
        n1.Visible = True
        d1.Visible = True
        lbl1.Visible = True
        lbl2.Visible = True
        lbl3.Visible = True
        w2.Visible = True
        n2.Visible = True
        d2.Visible = True
        btncheck.Visible = True

        whole = Int(Rnd() * 5) + 1
        ' Den is 2..5 and num is 6..15, so num always exceeds den and the whole part is at least
        ' 1.
        den = Int(Rnd() * 4) + 2
        num = Int(Rnd() * 10) + 6

        n1.Text = num
        d1.Text = den
        w2.Text = "1"
        n2.Text = "1"
        d2.Text = den
        check = 2

        ' Both values are positive, so Int floors the quotient. For example, 13/4 gives ans1 = 3
        ' and ans2 = 13 Mod 4 = 1.
        ans1 = Int(num / den)
        ans2 = num Mod den

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If check = 1 Then
            MsgBox("Mixed -> Improper: denominator * whole number + numerator")
        ElseIf check = 2 Then
            MsgBox("Improper -> Mixed: whole number = numerator divided by denominator  AND new numerator = remainder of numerator divided by denominator")
        End If
    End Sub

    Private Sub btncheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncheck.Click

        If check = 1 Then
            ' Comparison is by exact text, so spaces or leading zeros count as wrong.
            If n2.Text = CStr(ans1) Then
                MsgBox("GREAT WORK!")
            Else
                MsgBox("Sorry, that was incorrect.")
            End If
        ElseIf check = 2 Then
            ' The whole number and the numerator are graded separately so partial credit can be
            ' reported.
            If w2.Text = CStr(ans1) And n2.Text = CStr(ans2) Then
                MsgBox("GREAT WORK! You got both answers correct!")
            ElseIf w2.Text = CStr(ans1) Then
                MsgBox("Almost, you got the whole number correct, but the numerator is not correct.")
            ElseIf n2.Text = CStr(ans2) Then
                MsgBox("Almost, you got the numerator correct, but the whole number is not correct.")
            Else
                MsgBox("Sorry, that is incorrect.")
            End If
        End If

    End Sub

    Private Sub MixedImproperLesson3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btncheck.Visible = False
        ' Values other than 1 or 2 leave both pictures' visibility unchanged.
        If person = 1 Then
            pbanna.Visible = True
            pbjean.Visible = False
        ElseIf person = 2 Then
            pbanna.Visible = False
            pbjean.Visible = True
        End If

    End Sub

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Me.Hide()
        SecretDoorIntro.Show()

    End Sub
End Class
