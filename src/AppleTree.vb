''' <summary>
''' Acts as a hub that swaps this form for one of three level forms, the key form or TreasureMap,
''' always hiding itself first. The key form can be opened only once, controlled by keynum1, which
''' is kept outside this class.
''' </summary>
Public Class AppleTree
    ''' <summary>
    ''' These forms are created along with this AppleTree, so repeat clicks reshow the same
    ''' instances.
    ''' </summary>
    Dim AppleTreeLevel1 As New AppleTreeLevel1
    Dim AppleTreeLevel2 As New AppleTreeLevel2
    Dim AppleTreeLevel3 As New AppleTreeLevel3
    Dim AppleTreeKey As New AppleTreeKey

    Private Sub btnlevel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlevel1.Click
        Me.Hide()
        AppleTreeLevel1.Show()
    End Sub
    Private Sub btnlevel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlevel2.Click
        Me.Hide()
        AppleTreeLevel2.Show()
    End Sub

    Private Sub btnlevel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlevel3.Click
        Me.Hide()
        AppleTreeLevel3.Show()
    End Sub

    Private Sub AppleTree_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnmap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmap.Click
        Me.Hide()
        TreasureMap.Show()
    End Sub

    Private Sub btnkey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkey.Click
        ' Only the first click while keynum1 is 0 opens the key form; after that, clicks just show
        ' the message.
        If keynum1 = 0 Then
            Me.Hide()
            AppleTreeKey.Show()
            ' Show is not modal, so the flag is set right after the key form appears.
            keynum1 = 1
        Else
            MsgBox("Sorry, you only get one chance to win the key.")
        End If
    End Sub
End Class
