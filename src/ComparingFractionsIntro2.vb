''' <summary>
''' On load, both timers start. Timer1 widens pbwand by 1 pixel per tick up to 110. If Timer2 finds
''' the width at exactly 109, it takes off 5 (to 104), which is between 55 and 109, so it takes off
''' 5 more (to 94). The go button shows ComparingFractionsLesson.
''' </summary>
Public Class ComparingFractionsIntro2

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Me.Hide()
        ComparingFractionsLesson.Show()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If pbwand.Width < 110 Then
            pbwand.Width = pbwand.Width + 1
        End If
    End Sub

    Private Sub ComparingFractionsIntro2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        Timer2.Enabled = True
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If pbwand.Width = 109 Then
            pbwand.Width = pbwand.Width - 5
            If pbwand.Width < 109 And pbwand.Width > 55 Then
                pbwand.Width = pbwand.Width - 5
            End If
        End If
    End Sub
End Class
