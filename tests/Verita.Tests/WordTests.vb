Public Class WordTests
    <Fact>
    Public Sub GetWordAndRemoveFirstWordSplitOnSpaces()
        Assert.Equal("home", GameModule.GetWord("Drive  home", 2))
        Assert.Equal("", GameModule.GetWord("", 1))
        Assert.Equal("Too short.", GameModule.RemoveFirstWord("-1 Too short."))
        Assert.Equal("", GameModule.RemoveFirstWord("word"))
    End Sub
End Class
