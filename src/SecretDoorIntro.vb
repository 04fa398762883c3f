''' <summary>
''' Shows Anna's name and picture when person is 1 and Jean's when it is 2, set as the form first
''' loads; any other value leaves both unchanged, and Go hides it and opens the Secret Door menu.
''' </summary>
Public Class SecretDoorIntro

    Private Sub SecretDoorIntro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If person = 1 Then
            lblname.Text = "Anna,"
            pbanna.Visible = True
            pbjean.Visible = False
        ElseIf person = 2 Then
            lblname.Text = "Jean,"
            pbanna.Visible = False
            pbjean.Visible = True
        End If
    End Sub

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Me.Hide()
        SecretDoor.Show()
    End Sub
End Class
