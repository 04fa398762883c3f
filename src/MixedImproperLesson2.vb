''' <summary>
''' Each button hides this middle lesson page, then Map shows the treasure map, Back the first page
''' and Go the third.
''' </summary>
Public Class MixedImproperLesson2

    Private Sub btnmap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmap.Click
        Me.Hide()
        TreasureMap.Show()
    End Sub

    Private Sub btnback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnback.Click
        Me.Hide()
        MixedImproperLesson.Show()
    End Sub

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Me.Hide()
        MixedImproperLesson3.Show()
    End Sub
End Class
