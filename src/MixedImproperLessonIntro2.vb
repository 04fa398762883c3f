''' <summary>
''' Its go button hides this form and shows the MixedImproperLesson form.
''' </summary>
Public Class MixedImproperLessonIntro2
    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Me.Hide()
        MixedImproperLesson.Show()
    End Sub
End Class
