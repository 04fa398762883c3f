Public Class Acknowledgement

    Private Sub btnmap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmap.Click
        Me.Hide()
        TreasureMap.Show()
    End Sub

    Private Sub btnquit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnquit.Click
        ' Every other form is only hidden, so the whole program is ended here.
        End
    End Sub
End Class
