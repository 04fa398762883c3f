''' <summary>
''' A true-or-false fraction quiz form that steps through up to ten fixed statements, one per click
''' of btngo. The check counter selects which statement to show, and each click also scores the t/f
''' choice made for the statement shown before it. The starting point comes from the externally held
''' keys value, so later keys skip the earlier questions. After the score message, one more click
''' opens Treasure if correct equals total, or returns to TreasureMap otherwise; either way the quiz
''' state is reset for the next visit.
''' </summary>
Public Class Test1
    Dim check As Integer
    Dim q1 As String
    Dim q2 As String
    Dim q3 As String
    Dim q4 As String
    Dim q5 As String
    Dim q6 As String
    Dim q7 As String
    Dim q8 As String
    Dim q9 As String
    Dim q10 As String

    Dim correct As Integer
    Dim total As Integer

    Private Sub Test1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lblquest.Visible = True
        GroupBox1.Visible = False
        quest.Visible = False

        ' Only person values 1 and 2 change the pictures; any other value leaves their designer
        ' visibility as is.
        If person = 1 Then
            pbanna.Visible = True
            pbjean.Visible = False
        ElseIf person = 2 Then
            pbanna.Visible = False
            pbjean.Visible = True
        End If

        ' Each key skips two questions: keys = 1 gives check = 2, so the first click raises it to
        ' 3 and shows q3; keys values above 3 leave check unchanged.
        If (keys = 0) Then
            check = 0
        ElseIf keys = 1 Then
            check = 2
        ElseIf keys = 2 Then
            check = 4
        ElseIf keys = 3 Then
            check = 6
        End If

        correct = 0
        total = 0

        q1 = "6/9 = 2/3"
        q2 = "8/10 = 4/6"
        q3 = "12/20 = 3/5"
        q4 = "2  1/2 = 5/2"
        q5 = "18/10 = 2  1/10"
        q6 = "13/5 = 2  3/5"
        q7 = "11/12 > 5/6"
        q8 = "1/2 > 1/4"
        q9 = "1/10 > 1/2"
        q10 = "2  1/2 > 4/2"

    End Sub

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click

        ' check is raised before the branch test, so each branch's score test applies to the
        ' answer given for the statement the previous click displayed.
        check = check + 1
        quest.Visible = True
        quest.Text = ""
        lblquest.Visible = False
        GroupBox1.Visible = True

        If check = 1 Then
            quest.Text = q1
            total = total + 1
        ElseIf check = 2 Then
            quest.Text = q2
            ' Here the choice made for q1 is scored; each later branch likewise scores the
            ' statement one before the one it shows, using t or f as the expected answer.
            If t.Checked = True Then correct = correct + 1
            total = total + 1
        ElseIf check = 3 Then
            quest.Text = q3
            If f.Checked = True Then correct = correct + 1
            total = total + 1
        ElseIf check = 4 Then
            quest.Text = q4
            If t.Checked = True Then correct = correct + 1
            total = total + 1
        ElseIf check = 5 Then
            quest.Text = q5
            If t.Checked = True Then correct = correct + 1
            total = total + 1
        ElseIf check = 6 Then
            quest.Text = q6
            If f.Checked = True Then correct = correct + 1
            total = total + 1
        ElseIf check = 7 Then
            quest.Text = q7
            If t.Checked = True Then correct = correct + 1
            total = total + 1
        ElseIf check = 8 Then
            quest.Text = q8
            If t.Checked = True Then correct = correct + 1
            total = total + 1
        ElseIf check = 9 Then
            quest.Text = q9
            If t.Checked = True Then correct = correct + 1
            total = total + 1
        ElseIf check = 10 Then
            quest.Text = q10
            If f.Checked = True Then correct = correct + 1
            total = total + 1
        ElseIf check = 11 Then
            If t.Checked = True Then correct = correct + 1
            MsgBox("You got " & correct & " out of " & total & ".")
            quest.Visible = False
            GroupBox1.Visible = False
            lblquest.Visible = False
        ElseIf check = 12 Then
            ' The chest opens only on a perfect score; for example, starting at keys = 2, q5 to
            ' q10 are shown, so total is 6 and correct must also be 6.
            If correct = total Then
                Me.Hide()
                Treasure.Show()
                correct = 0
                total = 0
                ' check is restored to its key-based start so that the next Show of this form
                ' begins at the same question as on Load.
                If (keys = 0) Then
                    check = 0
                ElseIf keys = 1 Then
                    check = 2
                ElseIf keys = 2 Then
                    check = 4
                ElseIf keys = 3 Then
                    check = 6
                End If

                lblquest.Visible = True
                GroupBox1.Visible = False
                quest.Visible = False

            Else
                MsgBox("Sorry, the chest will not open unless all the answers are correct. You may try again.")

                Me.Hide()
                TreasureMap.Show()
                correct = 0
                total = 0
                If (keys = 0) Then
                    check = 0
                ElseIf keys = 1 Then
                    check = 2
                ElseIf keys = 2 Then
                    check = 4
                ElseIf keys = 3 Then
                    check = 6
                End If

                lblquest.Visible = True
                GroupBox1.Visible = False
                quest.Visible = False

            End If
        End If

        ' Both choices are cleared after every click, so a choice left from one statement is not
        ' scored again for the next.
        t.Checked = False
        f.Checked = False

    End Sub
End Class
