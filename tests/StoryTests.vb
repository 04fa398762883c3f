Imports System.Reflection

Public Class StoryTests
    Inherits FormTest

    <Fact>
    Public Sub StartShowsCharacterAndAnnaLeadsToAdventure()
        Dim app As New Global.Fractions.My.MyApplication()
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim character = Assert.IsType(Of Character)(app.GetType().GetProperty("MainForm", flags).GetValue(app))
        character.Show()
        character.btnAnna.PerformClick()
        Assert.Equal(1, person)
        Assert.False(character.Visible)
        Assert.Equal("Anna,", Shown(Of Adventure)().lblname.Text)
    End Sub
End Class
