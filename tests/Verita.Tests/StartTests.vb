<Collection("game")>
Public Class StartTests
    <Fact>
    Public Sub StartShowsTheMainWindowAndItsFirstStoryMenu()
        Dim form = Player.Game()
        Player.WaitForMenu()
        Assert.True(Player.OnUi(Function() form.Visible))
        Assert.Equal(GetEventText(0), Player.OnUi(Function() form.StatusLabels(5).Text))
        Assert.NotEqual("", Player.OnUi(Function() form.StatusLabels(0).Text))
        Assert.True(Player.OnUi(Function() form.ActionButtons(0).Visible))
        Assert.Empty(Player.Errors)
    End Sub
End Class
