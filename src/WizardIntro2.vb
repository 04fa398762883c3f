''' <summary>
''' On load, shows only pbanna when person is 1 or only pbjean when it is 2, otherwise leaving both
''' as designed; btngo hides this form and shows Wizard.
''' </summary>
Public Class WizardIntro2

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Me.Hide()
        My.Forms.Wizard.Show()

    End Sub

    Private Sub WizardIntro2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If person = 1 Then
            pbanna.Visible = True
            pbjean.Visible = False
        ElseIf person = 2 Then
            pbanna.Visible = False
            pbjean.Visible = True
        End If

    End Sub
End Class
