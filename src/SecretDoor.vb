''' <summary>
''' Runs a looping door animation and acts as a menu that hides itself and shows the level, map or
''' key form. Load enables Timer1, and the timers then hand off in a fixed ring, 1 → 2 → 3 → 4 → 5 →
''' 1. Each tick enables the next timer and disables itself, so only one timer is running at a time.
''' Timers 1 to 4 each show one lock image over PictureBox1, and Timer5 swaps in the open-door image
''' before restarting the cycle. The key button reads and sets keynum2, so the key form opens only
''' once.
''' </summary>
Public Class SecretDoor

    ''' <summary>
    ''' This form keeps its own SecretDoorKey instance, and the key button shows that instance.
    ''' </summary>
    Dim SecretDoorKey As New SecretDoorKey
    Dim i As Integer

    Private Sub SecretDoor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'working with locked 
        Timer1.Enabled = True
        ' The lock and open images stay hidden until Timer1's first tick shows lock1, so the cycle
        ' starts from a bare closed door.
        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = False
        pbopen.Visible = False
    End Sub

    Private Sub btnlevel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlevel1.Click
        ' The form is hidden, not closed, so this instance stays alive and can be shown again.
        Me.Hide()
        SecretDoorLevel1.Show()
    End Sub

    Private Sub btnlevel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlevel2.Click
        Me.Hide()
        SecretDoorLevel2.Show()
    End Sub

    Private Sub btnlevel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlevel3.Click
        Me.Hide()
        SecretDoorLevel3.Show()
    End Sub

    Private Sub btnmap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmap.Click
        Me.Hide()
        TreasureMap.Show()
    End Sub

    Private Sub btnkey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
        SecretDoorKey.Show()
    End Sub

    Private Sub btnkey_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkey.Click
        ' keynum2 = 0 means the key has not been tried. It is set to 1 after the key form opens,
        ' so a second click shows the message instead.
        If keynum2 = 0 Then
            Me.Hide()
            SecretDoorKey.Show()
            keynum2 = 1
        Else
            MsgBox("Sorry, you only get once chance to win the key.")
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PictureBox1.Visible = True
        pbopen.Visible = False

        lock1.Visible = True
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = False
        ' Enabling only the next timer and disabling the others passes control along the ring.
        Timer2.Enabled = True
        Timer1.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        PictureBox1.Visible = True
        pbopen.Visible = False

        lock2.Visible = True
        lock1.Visible = False
        lock3.Visible = False
        lock4.Visible = False
        Timer3.Enabled = True
        Timer1.Enabled = False
        Timer4.Enabled = False
        Timer2.Enabled = False

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        PictureBox1.Visible = True
        pbopen.Visible = False

        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = True
        lock4.Visible = False
        Timer4.Enabled = True
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        PictureBox1.Visible = True
        pbopen.Visible = False

        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = True
        Timer4.Enabled = False
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        ' Timer5 follows lock4 and shows the open door.
        Timer5.Enabled = True


    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        lock1.Visible = False
        lock2.Visible = False
        lock3.Visible = False
        lock4.Visible = False
        PictureBox1.Visible = False
        ' The closed picture is swapped for the open one. Re-enabling Timer1 restarts the loop,
        ' and its next tick puts PictureBox1 back and hides pbopen.
        pbopen.Visible = True
        Timer4.Enabled = False
        Timer1.Enabled = True
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer5.Enabled = False

    End Sub
End Class
