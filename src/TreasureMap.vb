''' <summary>
''' Acts as a menu form: each button handler hides this form and shows one of the intro or
''' acknowledgement forms held in its fields. Those forms are created once, together with this form,
''' so repeated clicks show the same instance again rather than a new one. Hiding instead of closing
''' keeps this form and its fields alive, so it can be shown again later.
''' </summary>
Public Class TreasureMap
    Dim AppleTree As New AppleTree
    Dim SecretDoor As New SecretDoor
    Dim Wizard As New Wizard
    Dim EquivalentFractions As New EquivalentFractions
    Dim MixedImproperLesson As New MixedImproperLesson
    Dim MixedIMproperLessonIntro As New MixedImproperLessonIntro
    Dim EquivalentFractionsIntro As New EquivalentFractionsIntro
    Dim ComparingFractionsIntro As New ComparingFractionsIntro
    Dim TestIntro As New TestIntro
    Dim AppleTreeIntro As New AppleTreeIntro
    Dim SecretDoorIntro As New SecretDoorIntro
    Dim WizardIntro As New WizardIntro
    Dim Acknowledgement As New Acknowledgement

    ''' <summary>
    ''' Hide runs before Show so only one of these windows is visible at a time, and every handler
    ''' below uses the same order.
    ''' </summary>
    Private Sub btnappletree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnappletree.Click
        Me.Hide()
        AppleTreeIntro.Show()
    End Sub

    Private Sub btnsecretdoor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsecretdoor.Click
        Me.Hide()
        SecretDoorIntro.Show()
    End Sub

    Private Sub btnwizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnwizard.Click
        Me.Hide()
        WizardIntro.Show()
    End Sub

    Private Sub btnequ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnequ.Click
        Me.Hide()
        EquivalentFractionsIntro.Show()
    End Sub

    Private Sub btnmix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmix.Click
        Me.Hide()
        MixedIMproperLessonIntro.Show()
    End Sub

    Private Sub btncomp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncomp.Click
        Me.Hide()
        ComparingFractionsIntro.Show()
    End Sub

    Private Sub btntest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntest.Click
        Me.Hide()
        TestIntro.Show()
    End Sub

    ''' <summary>
    ''' This handler and btncredits_Click open the same Acknowledgement instance, so anything left
    ''' on that form through one button is still there when it is reached through the other.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        Acknowledgement.Show()
    End Sub

    Private Sub btncredits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncredits.Click
        Me.Hide()
        Acknowledgement.Show()
    End Sub
End Class
