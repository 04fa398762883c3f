''' <summary>
''' Map hides this key page and shows the treasure map again.
''' </summary>
Public Class Key3

    Private Sub btnmap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmap.Click
        Me.Hide()
        TreasureMap.Show()
    End Sub
End Class
