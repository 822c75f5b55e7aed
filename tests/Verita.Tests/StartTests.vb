''' <summary>
''' Checks the game's first screen at start (its opening question, the Yes choice and the status
''' label) and that no errors were recorded.
''' </summary>
<Collection("game")>
Public Class StartTests
    <Fact>
    Public Sub StartShowsTheMainWindowAndItsFirstStoryMenu()
        Dim form = Player.Game()
        Assert.True(Player.FirstScreen.Item1)
        Assert.Equal("Will you do a helping or prayer thing in your own time?", Player.FirstScreen.Item2)
        Assert.Contains("Yes      <<CLICK  HERE", Player.FirstScreen.Item3)
        Assert.Equal(GetEventText(0), Player.OnUi(Function() form.StatusLabels(5).Text))
        Assert.Empty(Player.Errors)
    End Sub
End Class
