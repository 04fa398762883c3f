Public Class WizardIntro
    Dim WizardIntro2 As New WizardIntro2

    ''' <summary>
    ''' Any person value other than 1 or 2 leaves the designer text "name" in the label.
    ''' </summary>
    Private Sub WizardIntro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If person = 1 Then
            lblname.Text = "Anna," 'if the player chose the first person in the namedialog then the text will change to anna
        ElseIf person = 2 Then
            lblname.Text = "Jean," 'if the player chose the second person in the namedialog then the text will change to jean
        End If
    End Sub

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Hide()
        WizardIntro2.Show()
    End Sub
End Class
