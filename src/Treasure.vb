Public Class Treasure

    Private Sub btnmap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmap.Click
        'go back to the treasure map form
        Me.Hide()
        TreasureMap.Show()
    End Sub

    ''' <summary>
    ''' Load runs only on first show, so showing this form again after Hide does not replay the
    ''' animation.
    ''' </summary>
    Private Sub Treasure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'show chosen name
        If person = 1 Then
            ' If person is neither 1 nor 2, the label keeps the designer text "name".
            lblname.Text = "Anna!"
        ElseIf person = 2 Then
            lblname.Text = "Jean!"
        End If
        'treasure opening animation
        Timer1.Enabled = True
    End Sub


    Private Sub btnquit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnquit.Click
        'go to acknowledgement
        Me.Hide()
        Acknowledgement.Show()
    End Sub

    ''' <summary>
    ''' The three timers each fire once, in a chain, 500 ms apart: closed chest at 0.5 s, open at
    ''' 1.0 s, full at 1.5 s. Before the first tick all three boxes are visible, and the closed
    ''' chest shows because it was added first and lies on top.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'picture box 3 is the closed     treasure chest
        PictureBox3.Visible = True
        'picture box 2 is the open treasure chest
        PictureBox2.Visible = False
        'picture box 1 is the treasure chest with items         
        PictureBox1.Visible = False
        'enable next timer
        Timer2.Enabled = True
        'disable this timer
        Timer1.Enabled = False

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        'picture box 3 is the closed     treasure chest
        PictureBox3.Visible = False
        'picture box 2 is the open treasure chest
        PictureBox2.Visible = True
        'picture box 1 is the treasure chest with items         
        PictureBox1.Visible = False
        'enable next timer
        Timer3.Enabled = True
        'disable this timer
        Timer2.Enabled = False
    End Sub

    ''' <summary>
    ''' Nothing re-enables a timer here, so the animation stops on the full chest.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        'picture box 3 is the closed     treasure chest
        PictureBox3.Visible = False
        'picture box 2 is the open treasure chest
        PictureBox2.Visible = False
        'picture box 1 is the treasure chest with items         
        PictureBox1.Visible = True
        'disable this timer
        Timer3.Enabled = False
    End Sub
End Class
