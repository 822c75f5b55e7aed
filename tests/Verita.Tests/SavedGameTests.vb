''' <summary>
''' Saved games, the score list and the pictures, played in one running game in the order of their
''' names: each test goes on from where the one before left the game.
''' </summary>
<Collection("game"), TestCaseOrderer("Verita.Tests.ByName", "Verita.Tests")>
Public Class SavedGameTests
    Private Shared Function Scores() As List(Of String)
        ' The score entries are the entries of CardGame.punti from index 3 up to, but not
        ' including, the first empty one; an empty entry at index 3 gives an empty list.
        Return CardGame.punti.Skip(3).TakeWhile(Function(s) s <> "").ToList()
    End Function

    Private Shared Function SavedRecord(ByVal name As String) As List(Of String)
        ' The method finds the header line "%" plus the name, then takes the lines after it until
        ' a blank line or the next "%" header. With lines "%Anna", "0 Family", "x", "", "%Bea" it
        ' gives {"0 Family", "x"}. If the name is absent, SkipWhile consumes the whole file and
        ' the result is empty.
        Return IO.File.ReadAllLines(IO.Path.Combine("data9", "jesuDATAame.LNO")).SkipWhile(Function(l) l <> "%" & name).Skip(1).TakeWhile(Function(l) l <> "" AndAlso Not l.StartsWith("%")).ToList()
    End Function

    Private Shared Sub PlayTheFirstFiveScores()
        ' Plays to the who-was-there question and answers it three times; tests A and D then
        ' compare the score list this leaves with the saved record.
        PlayToWhoWasThere()
        For Each who In {"shepherds", "Mary", "Joseph"}
            AnswerWhoWasThere(who)
        Next
    End Sub

    <Fact>
    Public Sub A_SaveUnderANewNameWritesEveryScore()
        NewGame()
        PlayTheFirstFiveScores()
        Controls("SAVE")
        ' Answer returns the text of the open box and then types into it. The two-letter name is
        ' refused with the message read next, and the retyped "anna" is stored under "Anna".
        Assert.Equal("Type your name...", Player.Answer("OK", "ab"))
        Assert.Equal("Too short.", Player.Answer())
        Player.Answer("OK", "anna")
        Assert.Equal("Score saved...", Question())
        ' The list holds two entries beyond the five scores played here.
        Assert.Equal(5, Scores().Count - 2)
        Assert.Equal(Scores(), SavedRecord("Anna"))
        Choose("...OK")
    End Sub

    <Fact>
    Public Sub B_SaveAgainReplacesTheOldScore()
        Choose("wise men")
        Choose("the east")
        Question()
        ' These two answers, going on from test A's state, add one more score to the list.
        Assert.Contains("Family born wise men east", Scores())
        Controls("SAVE")
        ' This time no name is asked, because the game still holds "Anna" from test A.
        Assert.Equal("Score saved...", Question())
        ' SavedRecord reads the first "%Anna" block. Equality here shows that block was rewritten,
        ' not left old with a new copy after it.
        Assert.Equal(Scores(), SavedRecord("Anna"))
        Choose("...OK")
    End Sub

    <Fact>
    Public Sub C_LoadGivesTheSavedScoresBack()
        Dim saved = SavedRecord("Anna")
        Choose("knew a lot")
        ' The test waits for the menu so the new score is in the list. The inequality makes sure
        ' the load below has something to restore.
        Player.WaitFor(Function() GameModule.lettera = GameModule.MenuRunning)
        Assert.NotEqual(saved, Scores())
        Controls("LOAD")
        Choose("Anna")
        Question()
        Assert.Equal(saved, Scores())
    End Sub

    <Fact>
    Public Sub D_LoadBlankGameThenSaveAsksAName()
        Controls("LOAD")
        Choose("BlankGame")
        PlayTheFirstFiveScores()
        Controls("SAVE")
        Assert.Equal("Type your name...", Player.Answer("OK", "bea"))
        Assert.Equal("Score saved...", Question())
        Assert.Equal(Scores(), SavedRecord("Bea"))
        ' The loaded BlankGame record is unchanged, so saving after loading it went to the new
        ' name.
        Assert.Equal({"0 Family"}, SavedRecord("BlankGame"))
        Choose("...OK")
    End Sub

    <Fact>
    Public Sub E_ListAllLeavesTheMenuWaitingWithItsButtonsAsTheyWere()
        Dim form = Player.Game()
        ' The load menu hides its first button, which no saved game fills.
        Controls("LOAD")
        Dim question = Choices.Question()
        Dim total = CardGame.punti(4)
        ' Collects the indices, among 0 to 40, of the action buttons that are visible; it is read
        ' on the game's thread.
        Dim shown = Function() Enumerable.Range(0, 41).Where(Function(i) form.ActionButtons(i).Visible).ToArray()
        Dim before = Player.OnUi(shown)
        Player.Click(Function() form.bass1)
        ' The list is open once its column shows and the menu is waiting again.
        Player.WaitFor(Function() form.column1.Visible AndAlso GameModule.lettera = GameModule.MenuRunning)
        ' While the list shows, List all.. can't open it a second time.
        Assert.False(Player.OnUi(Function() form.bass1.Visible))
        Player.Click(Function() form.ListPageButtons(2))
        Player.WaitFor(Function() Not form.column1.Visible)
        ' A fixed pause lets any late change to the menu show before the checks compare it with
        ' the state before the list.
        Threading.Thread.Sleep(1000)
        Assert.Equal(question, Choices.Question())
        Assert.Equal(total, CardGame.punti(4))
        Assert.Equal(before, Player.OnUi(shown))
        Assert.True(Player.OnUi(Function() form.bass1.Visible))
        ' Leaves the load menu by loading Bea's game, which the following tests go on from.
        Choose("Bea")
    End Sub

    <Fact>
    Public Sub F_EasyReadingKeepsEveryNewScoreInTheList()
        Controls("Easy or harder reading")
        Choose("Easy")
        Player.WaitForMenu()
        Assert.Equal("Reading:- easy", Player.OnUi(Function() Player.Game().wisdom.Text))
        For i = 1 To 10
            Dim score = "easy score " & i
            Player.OnUi(Function()
                            ' The lambda returns True only because OnUi takes a function.
                            CardGame.risultato("", score)
                            Return True
                        End Function)
            ' Each of the ten entries must appear with the level name from punt3 before it, so
            ' none is pushed out as the list grows.
            Assert.Contains(CardGame.punt3() & " " & score, Scores())
        Next
    End Sub

    <Fact>
    Public Sub G_ALostPictureIsNamedAndThePicturesAfterItStillLoad()
        Dim form = Player.Game()
        Dim lost = IO.Path.Combine("data9", "jesuDATAame", "QUADRI3.BMP")
        ' Images of quadri 1 to 60 as references; quadri(3) sits at index 2 of the array.
        Dim pictures = Function() Enumerable.Range(1, 60).Select(Function(i) form.quadri(i).Image).ToArray()
        Dim before = Player.OnUi(pictures)
        ' The file is moved aside, and the Finally block moves it back even when an assert fails,
        ' so later runs find it.
        IO.File.Move(lost, lost & ".lost")
        Try
            Dim done = False
            ' salva2 shows message boxes, so it runs through Player.Run while this thread answers
            ' them; done is set only when it returns.
            Player.Run(Sub()
                           GameModule.salva2("jesuDATAame", StoryScenes.GetValueText(11), 0)
                           done = True
                       End Sub)
            Assert.Contains("Picture lost-> quadri 3.bmp", Player.Answer())
            Player.Answer()
            ' The wait ends on either completion or another box; the next assert requires
            ' completion.
            Player.WaitFor(Function() done OrElse Player.BoxOpen())
            Assert.True(Player.OnUi(Function() done))
            Dim after = Player.OnUi(pictures)
            ' IsNot compares references, so 59 of 60 new images means every picture but the lost
            ' one was replaced.
            Assert.Equal(59, Enumerable.Range(0, 60).Count(Function(i) after(i) IsNot before(i)))
        Finally
            IO.File.Move(lost & ".lost", lost)
        End Try
    End Sub

    <Fact>
    Public Sub H_SaveWithTheSavedGamesFileGoneSaysSoOnceAndWritesItAgain()
        ' The test deletes the saved-games file.
        IO.File.Delete(IO.Path.Combine("data9", "jesuDATAame.LNO"))
        Controls("SAVE")
        Assert.Contains("Can't read file named", Player.Answer())
        ' False here means the menu came back rather than a second box, so the missing file is
        ' reported once.
        Assert.False(Player.WaitForBoxOrMenu())
        Assert.Equal("Score saved...", Question())
        ' The file is written again and holds Bea's current scores.
        Assert.Equal(Scores(), SavedRecord("Bea"))
        Choose("...OK")
    End Sub
End Class

Public Class ByName
    Implements Xunit.Sdk.ITestCaseOrderer

    Public Function OrderTestCases(Of T As Xunit.Abstractions.ITestCase)(ByVal testCases As IEnumerable(Of T)) As IEnumerable(Of T) Implements Xunit.Sdk.ITestCaseOrderer.OrderTestCases
        ' OrderBy uses the default string comparison of method names, so the letter prefixes fix
        ' the run order, and Y_ and Z_ run last.
        Return testCases.OrderBy(Function(c) c.TestMethod.Method.Name)
    End Function
End Class
