''' <summary>
''' Hides this form and shows TreasureMap when the go button is clicked.
''' </summary>
Public Class Adventure2

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Me.Hide()
        TreasureMap.Show()
    End Sub

End Class
