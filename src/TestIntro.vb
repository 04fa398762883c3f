''' <summary>
''' Shows the shared keys count and reveals the key images to match it, then sends the child onward:
''' straight to this form's own Test1 instance with no keys, otherwise through TestIntro2 first.
''' </summary>
Public Class TestIntro
    Dim TestIntro2 As New TestIntro2
    Dim Test1 As New Test1
    Private Sub TestIntro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblkeys.Text = keys
        ' Only 0 to 3 are handled; any other count leaves all three images' visibility unchanged.
        If keys = 0 Then
            k1.Visible = False
            k2.Visible = False
            k3.Visible = False
        End If
        If keys = 1 Then
            k1.Visible = False
            k2.Visible = False
            k3.Visible = True
        End If
        ' Images fill from k3, then k1, then k2, so two keys show k3 and k1.
        If keys = 2 Then
            k1.Visible = True
            k2.Visible = False
            k3.Visible = True
        End If
        If keys = 3 Then
            k1.Visible = True
            k2.Visible = True
            k3.Visible = True
        End If
    End Sub

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        If keys = 0 Then
            Me.Hide()
            Test1.Show()
        Else
            Me.Hide()
            TestIntro2.Show()
        End If
    End Sub
End Class
