''' <summary>
''' Each button hides this first lesson page, then Map shows the treasure map, Back the second intro
''' page and Go the next page.
''' </summary>
Public Class MixedImproperLesson

    Private Sub btnmap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmap.Click
        Me.Hide()
        TreasureMap.Show()
    End Sub

    Private Sub btnback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnback.Click
        Me.Hide()
        MixedImproperLessonIntro2.Show()
    End Sub

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Me.Hide()
        MixedImproperLesson2.Show()
    End Sub
End Class
