''' <summary>
''' The story played from the first level through a level-up, a mini-game and the end, in one
''' running game in the order of the tests' names; the two paths that end the program run in a
''' child test process.
''' </summary>
<Collection("game"), TestCaseOrderer("Verita.Tests.ByName", "Verita.Tests")>
Public Class StoryTests
    Private Shared Function Scores() As List(Of String)
        ' Here the score entries are taken from index 5 of CardGame.punti up to the first empty
        ' entry.
        Return CardGame.punti.Skip(5).TakeWhile(Function(s) s <> "").ToList()
    End Function

    ''' <summary>
    ''' InChild is True only when the variable is exactly "1", as the parent sets it for the child
    ''' process.
    ''' </summary>
    Private Shared ReadOnly InChild As Boolean = Environment.GetEnvironmentVariable("VERITA_CHILD") = "1"

    ''' <summary>In a child test process (VERITA_CHILD set), plays to the program's end and waits
    ''' past it; here, runs the calling test alone in such a child and checks that the child said
    ''' lastWords and ended before its test could finish.</summary>
    Private Shared Sub EndsTheProgram(ByVal play As Action, ByVal lastWords As String, <Runtime.CompilerServices.CallerMemberName> Optional ByVal test As String = "")
        If InChild Then
            play()
            ' If the program really ends, the process dies during this sleep. Otherwise the test
            ' returns normally and the runner reports it.
            Threading.Thread.Sleep(Player.Timeout)
            Return
        End If
        ' Reruns the runner named by this process's first argument on this assembly, for the
        ' calling test only. CallerMemberName fills in test, for example
        ' "Y_NoAtTheOpeningQuestionEndsTheProgram".
        Dim start As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" -noappdomain -method Verita.Tests.StoryTests.{2}", Environment.GetCommandLineArgs()(0), GetType(StoryTests).Assembly.Location, test))
        ' Standard output is redirected so the parent can read what the child's play wrote with
        ' Console.WriteLine.
        start.UseShellExecute = False : start.RedirectStandardOutput = True
        start.EnvironmentVariables("VERITA_CHILD") = "1"
        Using child = Process.Start(start)
            ' All output is read before waiting, so a full output pipe cannot hold the child back
            ' from exiting.
            Dim output = child.StandardOutput.ReadToEnd()
            Assert.True(child.WaitForExit(Player.Timeout))
            Assert.Contains(lastWords, output)
            ' The runner's summary for one test must be missing, which holds when the process
            ' ended before the test finished.
            Assert.DoesNotContain("Total: 1", output)
        End Using
    End Sub

    <Fact>
    Public Sub A_YesThenARightAnswerScoresAndAWrongOneShowsItsHint()
        NewGame()
        Assert.Equal("Will you do a helping or prayer thing in your own time?", Question())
        SayYes()
        Assert.Contains("Jesus born in...", Question())
        ' The heart and the explore warning work in the harder reading only.
        Controls("Easy or harder reading")
        Choose("Hard")
        Assert.Contains("Jesus born in...", Question())
        ' A wrong answer shows its hint in a box, and then the same question returns.
        Choose("Jerusalem")
        Assert.Equal(" Bethlehem", Player.Answer())
        Assert.Contains("Jesus born in...", Question())
        Choose("Bethlehem")
        Choose("Mary")
        Assert.Equal("Jesus was born in...", Question())
        ' Total and heart are read before the scoring answer; Val gives 0 for text that does not
        ' start with a number.
        Dim total = Val(CardGame.punti(4)), heart = Val(Player.OnUi(Function() Player.Game().StatusLabels(6).Text))
        Choose("a stable")
        Assert.Equal("Who was there?", Question())
        Assert.Contains("Family born in stable", Scores())
        ' The latest entry in ultimo6 carries "<" padding at its end, which is trimmed before
        ' comparing.
        Assert.Equal("Family born in stable", CardGame.ultimo6(6).TrimEnd("<"c))
        Assert.True(Val(CardGame.punti(4)) > total + 3)
        Assert.True(Val(Player.OnUi(Function() Player.Game().StatusLabels(6).Text)) > heart)
    End Sub

    <Fact>
    Public Sub B_ExploringTheListLetsGoOnGoOn()
        Choose("shepherds")
        Assert.Equal("From the hills nearby.", Question())
        Choose("...OK")
        Assert.Equal("Who was there?", Question())
        ' Go on is accepted once one choice of the list has been explored.
        Choose("Go on")
        Assert.Equal("Jesus family was...", Question())
    End Sub

    <Fact>
    Public Sub C_ALongHintShowsToo()
        Choose("Mary, Joseph and Jesus")
        ' The wrong answer's hint is longer than a single word.
        Choose("Just a mother")
        Assert.Equal(" Families copy FATHER, SON and HOLY SPIRIT.", Player.Answer())
        Assert.Equal("Does God have a family?", Question())
        Choose("Father, Son and Holy Spirit")
        Assert.Equal("Mary and Joseph taught Jesus...", Question())
    End Sub

    <Fact>
    Public Sub D_GoOnWithNothingExploredAsksToExploreFirst()
        ' With nothing explored, Go on gives a warning and leaves the question as it was.
        Choose("Go on")
        Assert.Contains("Explore a couple", Player.Answer())
        Assert.Equal("Mary and Joseph taught Jesus...", Question())
    End Sub

    <Fact>
    Public Sub E_ControlsListsThePointsAndReturnsToTheSameQuestion()
        Dim form = Player.Game()
        ' Status labels 3 and 4 show the level name and the total points.
        Assert.Equal({"Family", CardGame.punti(4)}, Player.OnUi(Function() {form.StatusLabels(3).Text, form.StatusLabels(4).Text}))
        Controls("List all of my score")
        Player.WaitFor(Function() form.column1.Visible AndAlso GameModule.lettera = GameModule.MenuRunning)
        Dim list = Player.OnUi(Function() form.column1.Text)
        ' The list starts with the same total that punti(4) holds.
        Assert.StartsWith("TOTAL:-     " & CardGame.punti(4), list)
        Assert.Contains("Family born in stable", list)
        ' This page button closes the list.
        Player.Click(Function() form.ListPageButtons(2))
        Assert.Equal("Mary and Joseph taught Jesus...", Question())
    End Sub

    <Fact>
    Public Sub F_TheRedClothesQuestionAsksAgainUntilNo()
        Choose("prayer")
        Choose("...OK")
        Choose("Do the real Santaclaus")
        For Each answer As String In {"after Jesus", "Nicholas", "Greek", "Greek"}
            Choose(answer)
        Next
        Choose("a kind man")
        Choose("...OK")
        Choose("Go on")
        Choose("red clothes")
        ' Yes is answered with a correction, and the question is asked again until No.
        Choose("Yes")
        Assert.Equal("Never wore red.", Question())
        Choose("...OK")
        Assert.Equal("Did Santa have red clothes?", Question())
        Choose("No")
        Assert.Equal("After Santa (Nicholas) died...", Question())
        ' The score is recorded only once No is chosen.
        Assert.Contains("Family Christmas ,no red suit", Scores())
    End Sub

    <Fact>
    Public Sub G_TheLevelsSecondSceneLeadsToTheNextLevel()
        Choose("Go on")
        Choose("...OK")
        Assert.Equal("They wrote on...", Question())
        For Each answer As String In {"Only read", "scrolls", "memorizing", "Discussing", "what something means"}
            Choose(answer)
        Next
        PassTheLevelUp("Life")
        ' The question text is compared without the spaces and Chr(164) characters at its ends.
        Assert.Equal("Peter, Andrew, James and John were...", Question().Trim(" "c, Chr(164)))
        Assert.Equal("Life", Player.OnUi(Function() Player.Game().StatusLabels(3).Text))
    End Sub

    <Fact>
    Public Sub H_BlindRecordsTheBlindCure()
        Choose("fishermen")
        Choose("nice and early")
        ' The sailing race: goes on until the story comes back, however the race ends.
        Dim form = Player.Game(), screen = Player.OnUi(Function() Verita.My.MyProject.Forms.ScreenForm), start = Environment.TickCount
        Do Until Player.OnUi(Function() form.Visible AndAlso form.StatusLabels(0).Text = "Jesus preached because..." AndAlso Not Player.BoxOpen())
            ' The loop fails after four timeouts, so a race that never returns to the story cannot
            ' hang the run.
            Assert.True(Environment.TickCount - start < 4 * Player.Timeout)
            If Player.OnUi(AddressOf Player.BoxOpen) Then
                Player.AnswerOkOrNo()
            ElseIf Player.OnUi(Function() screen.Visible AndAlso GameModule.lettera = GameModule.MenuRunning) Then
                ' Clicks ride button 3 while it shows and button 7 otherwise.
                Player.Click(Function() screen.RideButtons(If(screen.RideButtons(3).Visible, 3, 7)))
            ElseIf Player.OnUi(Function() form.Visible AndAlso GameModule.lettera = GameModule.MenuRunning) Then
                Choose("None")
            End If
            ' Polls every 200 ms.
            Threading.Thread.Sleep(200)
        Loop
        For Each answer As String In {"Better life", "small places", "Cures", "to help", "Blind"}
            Choose(answer)
        Next
        Assert.Equal("Some of his preaching...", Question())
        Assert.Contains("Life preach cure blind", Scores())
        ' Only the cure that was chosen, blind, is recorded.
        Assert.DoesNotContain("Life preach cure deaf", Scores())
    End Sub

    <Fact>
    Public Sub I_TheSideChoiceGoesOnToTheHouses()
        Choose("Go on")
        Assert.Equal("Jesus prayed...", Question())
        Choose("at night")
        Choose("...OK")
        Choose("Go on")
        Assert.Equal("(Does not matter)", Question())
        ' Controls at a two-way choice shows the Controls menu, then the same choice again.
        Controls("What is everything?")
        Player.Answer()
        Assert.Equal("(Does not matter)", Question())
        Choose("Wiggle some pictures")
        Assert.Equal("Houses were made of...", Question())
        ' punti(3) holds the level count and name, here one level passed.
        Assert.Equal("1 Life", CardGame.punti(3))
    End Sub

    <Fact>
    Public Sub J_TheEndOfTheGameStartsTheFirstLevelAgain()
        Controls("Switch level")
        ' The choice text is built from the event text with the exact spacing and letter the
        ' button shows.
        Choose(StoryScenes.GetEventText(7) & ",            b")
        Choose("12 apostles")
        Choose("...OK")
        For Each answer As String In {"Go on", "then elsewhere", "Put to death", "John.", "Gospel of John"}
            Choose(answer)
        Next
        Choose("...OK")
        Choose("Go on")
        Assert.Equal("You solved the whole thing. Now the game returns to the start...", Question())
        Choose("...OK")
        ' After the end, the level-up leads back to the first level, Family.
        PassTheLevelUp("Family")
        ' The level entry returns to 0 Family.
        Assert.Equal("0 Family", CardGame.punti(3))
        Assert.Contains("Jesus born in...", Question())
    End Sub

    <Fact>
    Public Sub Y_NoAtTheOpeningQuestionEndsTheProgram()
        EndsTheProgram(Sub()
                           Choose("No")
                           ' The closing box's text goes to standard output, where the parent
                           ' looks for "Start over.".
                           Console.WriteLine(Player.Answer())
                       End Sub, "Start over.")
    End Sub

    <Fact>
    Public Sub Z_RunningOutOfHeartEndsTheProgram()
        EndsTheProgram(Sub()
                           Choose("Yes")
                           ' Keeps giving the wrong answer, up to 99 times, until its box contains
                           ' "OH!". The two boxes after it are written out for the parent to
                           ' check.
                           For i = 1 To 99
                               Choose("Jerusalem")
                               If Player.Answer().Contains("OH!") Then Exit For
                           Next
                           Console.WriteLine(Player.Answer())
                           Console.WriteLine(Player.Answer())
                       End Sub, "You died. Start over")
    End Sub
End Class
