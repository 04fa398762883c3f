''' <summary>
''' Hides this lesson page, then shows the treasure map from Map or the apple tree intro from Go.
''' </summary>
Public Class EquivalentFractions

    Private Sub btnmap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmap.Click
        Me.Hide()
        TreasureMap.Show()
    End Sub

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Me.Hide()
        AppleTreeIntro.Show()
    End Sub
End Class
