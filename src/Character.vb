''' <summary>
''' Two buttons each store a choice in person (1 or 2), hide this form and show the Adventure form
''' held in a field. The Load handler does nothing.
''' </summary>
Public Class Character

    Dim TreasureMap As New TreasureMap
    Dim Adventure As New Adventure

    Private Sub btnAnna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnna.Click
        person = 1
        Me.Hide()
        Adventure.Show()
    End Sub

    Private Sub btnJean_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJean.Click
        person = 2
        Me.Hide()

        Adventure.Show()
    End Sub

    Private Sub Character_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
