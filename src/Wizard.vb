Option Strict On

Public Class Wizard
    'Varible is declared
    Dim WizardLevel1 As New WizardLevel1
    Dim WizardLevel2 As New WizardLevel2
    Dim WizardLevel3 As New WizardLevel3

    ''' <summary>
    ''' Hide keeps this screen alive, and each level form is built once with it, so going back to a
    ''' level shows the same form.
    ''' </summary>
    Private Sub btnlevel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlevel1.Click
        Hide()
        WizardLevel1.Show()
    End Sub

    Private Sub Wizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True 'enabling the timer so that the wizards wand twinkles
        Timer2.Enabled = True
    End Sub

    Private Sub btnlevel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlevel2.Click
        Hide()
        WizardLevel2.Show()
    End Sub

    Private Sub btnlevel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlevel3.Click
        Hide()
        WizardLevel3.Show()
    End Sub

    Private Sub btnmap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmap.Click
        Hide()
        TreasureMap.Show()

    End Sub

    ''' <summary>
    ''' keynum3 is set only after WizardKey is shown, so just the first click opens it; nothing here
    ''' sets it back to 0.
    ''' </summary>
    Private Sub btnkey_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkey.Click
        If keynum3 = 0 Then
            Hide() 'hiding screen
            WizardKey.Show() 'showing screen
            keynum3 = 1 'changing the keynum from 0 to 1
        Else
            MsgBox("Sorry, you only get once chance to win the key.") 'telling the players they already tried
        End If
    End Sub

    ''' <summary>
    ''' Grows the wand 1 pixel per tick, capped at 110; from the designer width of 55 it takes 54
    ''' ticks, about 4 seconds, to reach 109.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        '/adding one pixel to the picturebox width
        If pbwand.Width < 110 Then
            pbwand.Width = pbwand.Width + 1
        End If
    End Sub

    ''' <summary>
    ''' Both timers tick every 75 ms. This one acts only at a width of exactly 109, and the nested
    ''' check takes another 5, so 109 becomes 99 in one tick and Timer1 grows it back.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        '/deducting five pixels from the picturebox width
        If pbwand.Width = 109 Then
            pbwand.Width = pbwand.Width - 5
            If pbwand.Width < 109 And pbwand.Width > 55 Then
                pbwand.Width = pbwand.Width - 5
            End If
        End If
    End Sub
End Class
