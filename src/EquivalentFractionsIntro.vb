''' <summary>
''' Go hides this intro and opens the equivalent fractions lesson.
''' </summary>
Public Class EquivalentFractionsIntro

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Me.Hide()
        EquivalentFractions.Show()
    End Sub
End Class
