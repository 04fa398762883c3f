''' <summary>
''' Load starts a timer that slides PictureBox2 down and left; the go button hides this form and
''' shows the second intro form, which is kept in a field.
''' </summary>
Public Class MixedImproperLessonIntro
    Dim MixedImproperLessonIntro2 As New MixedImproperLessonIntro2
    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Me.Hide()
        MixedImproperLessonIntro2.Show()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick moves the picture 10 left and 10 down while Left exceeds 10, so a Left of 35
        ' becomes 25, then 15, then 5, and stays there.
        If PictureBox2.Left > 10 Then
            PictureBox2.Location = New Point(PictureBox2.Location.X - 10, PictureBox2.Location.Y + 10)
        End If

    End Sub

    Private Sub MixedImproperLessonIntro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub
End Class
