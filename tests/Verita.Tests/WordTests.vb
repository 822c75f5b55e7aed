<Collection("game")>
Public Class WordTests
    <Fact>
    Public Sub GetWordAndRemoveFirstWordSplitOnSpaces()
        ' On the game's thread: GetWord keeps its place in a module field that the game shares.
        Assert.Equal("home", Player.OnUi(Function() GameModule.GetWord("Drive  home", 2)))
        Assert.Equal("", Player.OnUi(Function() GameModule.GetWord("", 1)))
        Assert.Equal("Too short.", Player.OnUi(Function() GameModule.RemoveFirstWord("-1 Too short.")))
        Assert.Equal("", Player.OnUi(Function() GameModule.RemoveFirstWord("word")))
    End Sub
End Class
