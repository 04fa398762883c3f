Public Class TestIntro2
    Dim questions As Integer
    Private Sub TestIntro2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblkeys.Text = keys
        lblkeys2.Text = keys
        lblkeys3.Text = keys
        'Depending on how many keys the kid has before going into the test I am going to change how many questions they have to answer from 10 correctly.
        questions = 10 - (keys * 2)
        lblquest.Text = questions
    End Sub

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Me.Hide()
        ' This opens the application-wide default Test1 instance.
        My.Forms.Test1.Show()
    End Sub
End Class
