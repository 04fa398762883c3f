''' <summary>
''' On load, Timer1 starts sliding PictureBox1 left 10 pixels per tick, stopping once its Left is 10
''' or less. The go button hides this form and shows the ComparingFractionsIntro2 instance held in a
''' field.
''' </summary>
Public Class ComparingFractionsIntro

    Dim ComparingFractionsIntro2 As New ComparingFractionsIntro2

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Me.Hide()
        ComparingFractionsIntro2.Show()
    End Sub

    Private Sub ComparingFractionsIntro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If PictureBox1.Left > 10 Then
            PictureBox1.Location = New Point(PictureBox1.Location.X - 10, PictureBox1.Location.Y)
        End If
    End Sub
End Class
