''' <summary>
''' The mini-games and the other two windows, played in one running game in the order of their
''' names: the sailing race, the jump list's temple walk, people scene and head walk, and the
''' picture clicks on the main window, and the story's routes to the walk and the game menu. Each test
''' ends back at a main window menu.
''' </summary>
<Collection("game"), TestCaseOrderer("Verita.Tests.ByName", "Verita.Tests")>
Public Class MiniGameTests
    Private Shared Function Screen() As ScreenForm
        Return Verita.My.MyProject.Forms.ScreenForm
    End Function

    ''' <summary>Answers the open box with OK, or No where it asks; gives its text in capitals, without spaces.</summary>
    Private Shared Function AnswerBox() As String
        Return Player.AnswerOkOrNo().Replace(" ", "").ToUpper()
    End Function

    Private Shared presses As Integer

    ''' <summary>Clicks control, counting the clicks the race has been given.</summary>
    Private Shared Sub Press(ByVal control As Func(Of Control))
        presses += 1
        Player.Click(control)
    End Sub

    ''' <summary>Clicks control and answers each box the click opens until the game waits again; gives their texts.</summary>
    Private Shared Function Act(ByVal control As Func(Of Control)) As List(Of String)
        Dim said As New List(Of String)
        Press(control)
        Do While Player.WaitForBoxOrMenu()
            said.Add(AnswerBox())
        Loop
        Return said
    End Function

    ''' <summary>Sails with the ride button move gives, answering each box, until a box says upTo
    ''' or the race ends; checks that "A sail fell off" stays up while the race waits for it.</summary>
    Private Shared Function Sail(ByVal move As Func(Of Integer), ByVal upTo As String) As List(Of String)
        Dim said As New List(Of String), shownAt = -1, dropped = False
        Player.WaitFor(Function() Screen().Visible)
        Dim label = Player.OnUi(Function() Screen().perGIRARE)
        ' The label goes up when a sail falls off, and must not go before a click lets the race on.
        Dim moved As EventHandler = Sub()
                                        If Not label.Text.Contains(StoryScenes.GetEventText(15)) Then Return
                                        If label.Top > 0 Then shownAt = presses Else dropped = dropped OrElse shownAt = presses : shownAt = -1
                                    End Sub
        Player.OnUi(Function()
                        AddHandler label.LocationChanged, moved
                        Return True
                    End Function)
        Try
            Do Until said.Any(Function(s) s.Contains(upTo) OrElse s.Contains("BOATSINKS") OrElse s.Contains("WONTHERACE"))
                If Player.OnUi(AddressOf Player.BoxOpen) Then said.Add(AnswerBox()) : Continue Do
                Dim ticks = Player.OnUi(Function() CardGame.bastanza)
                Dim button = Player.OnUi(move)
                If Not Player.OnUi(Function() Screen().RideButtons(button).Visible) Then Continue Do
                Press(Function() Screen().RideButtons(button))
                Player.WaitFor(Function() Player.BoxOpen() OrElse CardGame.bastanza <> ticks)
            Loop
        Finally
            Player.OnUi(Function()
                            RemoveHandler label.LocationChanged, moved
                            Return True
                        End Function)
        End Try
        Assert.False(dropped, "A sail fell off went before the race went on")
        Return said
    End Function

    ''' <summary>Walks to the temple, left to its column and down to its row, with the arrows or by
    ''' the trees, answering each box; checks that the score and heart are kept.</summary>
    Private Shared Sub WalkToTheTemple()
        Dim walk = Player.OnUi(Function() Verita.My.MyProject.Forms.bf)
        Dim kept = Player.OnUi(Function() CardGame.punti(4) & " " & Player.Game().StatusLabels(6).Text)
        Dim said As New List(Of String)
        Do Until said.Any(Function(s) s.Contains("YOUWALKINTOTHETEMPLEAT"))
            Dim way = Player.OnUi(Function() If(walk.hunter.Left \ CLng(19.6 * GameModule._scaleX) > 5, 1000, If(walk.hunter.Top \ CLng(20 * GameModule._scaleY) < 25, 1003, 1001)))
            If Player.OnUi(Function() walk.botto(1000).Visible) Then
                said.AddRange(Act(Function() walk.botto(way)))
            Else
                Dim tree = Player.OnUi(Function() Enumerable.Range(2, 75).First(Function(i)
                                                                                    Dim dx = walk.hunter.Left - walk.alberi(i).Left, dy = walk.alberi(i).Top - walk.hunter.Top
                                                                                    Return walk.alberi(i).Visible AndAlso If(way = 1000, dx - Math.Abs(dy), dy - Math.Abs(dx)) > 30
                                                                                End Function))
                said.AddRange(Act(Function() walk.alberi(tree)))
            End If
        Loop
        Assert.Equal(kept, Player.OnUi(Function() CardGame.punti(4) & " " & Player.Game().StatusLabels(6).Text))
    End Sub

    ''' <summary>Controls, ..for teacher, Slow down rushing, 4171, then choice in the jump list.</summary>
    Private Shared Sub JumpTo(ByVal choice As String)
        Controls("..for teacher")
        Choose("Slow down rushing")
        Player.Answer("OK", "4171")
        Player.Answer()
        Player.Answer("OK", choice)
    End Sub

    <Fact>
    Public Sub A_SailingRaceWonThenLostReturnsToTheStory()
        NewGame()
        SayYes()
        Controls("Switch level")
        Choose("Life")
        Choose("fishermen")
        Choose("nice and early")
        Assert.Contains("MOUSE-CLICK", Player.Answer().ToUpper())
        ' Waiting at the first rock (lane 0, square 6) the boat bounces back every other tick.
        Assert.Contains(Sail(Function() 1, "GOAROUNDIT."), Function(s) s.Contains("GOAROUNDIT."))
        Dim won = Sail(Function() If(CardGame.blocato(CardGame.strada, CardGame.pros) + CardGame.blocato(CardGame.strada, CardGame.pros + 1) <> 0, If(CardGame.strada = 0, 2, 5), If(CardGame.strada = 0, 3, 7)), "ARRIVEANDSTARTFISHING")
        Assert.Contains(won, Function(s) s.Contains("YOUARRIVEANDSTARTFISHING."))
        Assert.Equal("Do it again?", Question())
        Choose("Very fast")
        Choose("...OK")
        Choose("...OK")
        ' More sails straight into the first rock until the time runs out; a lane change in the
        ' last second costs a second more, and the race is still lost.
        Assert.Contains(Sail(Function() If(CardGame.bastanza = 27, 1, 3), "BOATSINKS"), Function(s) s.Contains("THEBOATSINKS."))
        Assert.Equal("Jesus preached because...", Question())
    End Sub

    <Fact>
    Public Sub B_TempleWalkFromTheJumpListKeepsScoreAndHeart()
        Dim question = Choices.Question()
        JumpTo("2")
        Dim walk = Player.OnUi(Function() Verita.My.MyProject.Forms.bf)
        Assert.Contains("USETHEMOUSE", AnswerBox())
        AnswerBox()
        Assert.False(Player.OnUi(Function() Player.Game().PROVA.Visible))
        Assert.Contains(Act(Function() walk.Quit(1)), Function(s) s.Contains("KEEP"))
        Assert.Contains(Act(Function() walk.Quit(0)), Function(s) s.Contains("QUITALTOGETHER"))
        WalkToTheTemple()
        Assert.Equal(question, Choices.Question())
    End Sub

    <Fact>
    Public Sub C_ResurrectionPeopleScenesPlayToTheirQuestions()
        Dim question = Choices.Question()
        JumpTo("15")
        Dim people = Player.OnUi(AddressOf Screen)
        Assert.Contains("READWHAT'SSAID", AnswerBox())
        Assert.Contains(Act(Function() people.AnimLabels(0)), Function(s) s.Contains("BUZZ"))
        Assert.Contains(Act(Function() people.Quit(1)), Function(s) s.Contains("READWHATISSAID"))
        Assert.Contains(Act(Function() people.Quit(0)), Function(s) s.Contains("QUITALTOGETHER"))
        ' The walk to the tomb, the open tomb and the locked room: each person's lines in turn,
        ' each clicked where it shows at least partly on screen.
        For Each who In {5, 5, 0, 0, 0, 1, 1, 4, 0, 0, 0, 1, 1, 2, 2, 2, 98, 0, 0, 0, 1, 1, 3, 3, 2, 2, 2}
            Dim one = who
            Dim actor = Function() If(one = 98, CType(people.vetro(98), Control), people.persona(one))
            Assert.True(Player.OnUi(Function() Windows.Forms.Screen.PrimaryScreen.Bounds.IntersectsWith(people.RectangleToScreen(actor().Bounds))), "actor " & one & " lies off screen")
            Act(actor)
        Next
        Choose("Jesus")
        Choose("Peace be with you")
        Choose("Do questions")
        Assert.Equal(question, Choices.Question())
    End Sub

    <Fact>
    Public Sub D_JumpListHeadWalkStaysOnScreenAndUnknownNumbersAreRefused()
        Dim question = Choices.Question()
        JumpTo("16")
        Choose("long trips")
        Dim heads = Player.OnUi(AddressOf Screen)
        Player.WaitFor(Function() heads.DirectionButtons(1).Visible AndAlso GameModule.lettera = GameModule.MenuRunning)
        Dim places As New List(Of Drawing.Point)
        Dim moved As EventHandler = Sub(head, e) places.Add(CType(head, Control).Location)
        Player.OnUi(Function()
                        AddHandler heads.testa(0).LocationChanged, moved : AddHandler heads.testa(1).LocationChanged, moved
                        Return True
                    End Function)
        ' One step the walk does not take (the heads drift), then the walk's own steps.
        Act(Function() heads.DirectionButtons({1, 3, 5, 7}.First(Function(i) i <> CardGame.Cnascosto(1, 1) AndAlso i <> CardGame.Cnascosto(2, 1))))
        Dim said As New List(Of String)
        For steps = 1 To 9
            Dim forward = Player.OnUi(Function() CardGame.Cnascosto(1, steps))
            If forward = 0 Then Exit For
            said = Act(Function() heads.DirectionButtons(forward))
        Next
        Player.OnUi(Function()
                        RemoveHandler heads.testa(0).LocationChanged, moved : RemoveHandler heads.testa(1).LocationChanged, moved
                        Return True
                    End Function)
        Assert.Contains(said, Function(s) s.StartsWith("HERE"))
        Dim screenSize = Player.OnUi(Function() Windows.Forms.Screen.PrimaryScreen.Bounds.Size)
        Assert.All(places.Where(Function(p) Math.Abs(p.X) < 30000 AndAlso Math.Abs(p.Y) < 30000), Sub(p) Assert.True(Math.Abs(p.X) <= screenSize.Width AndAlso Math.Abs(p.Y) <= screenSize.Height, p.ToString()))
        Assert.Equal(question, Choices.Question())
        JumpTo("13")
        Assert.Equal("NIENTESCIELTO...", AnswerBox())
        Assert.Equal(question, Choices.Question())
    End Sub

    <Fact>
    Public Sub E_WigglePictureClicksAndTheLevelUpRunWithThreeLizards()
        Dim form = Player.Game()
        ' The Life level's houses scene offers to wiggle the pictures: they shrink.
        Controls("Switch level")
        Choose("Life,            b")
        If Question() = "Jesus prayed..." Then
            Choose("dad")
            Choose("...OK")
            Choose("Go on")
        End If
        Assert.Equal("(Does not matter)", Question())
        Dim sizes = Function() String.Join(" ", Enumerable.Range(1, 67).Select(Function(i) form.fiumi(i).Size.ToString()))
        Dim unwiggled = Player.OnUi(sizes)
        Choose("Wiggle some pictures")
        Assert.Equal("Houses were made of...", Question())
        Assert.NotEqual(unwiggled, Player.OnUi(sizes))
        Dim onScreen = Function(p As Control) p.Visible AndAlso p.Left >= 0 AndAlso p.Left < form.Width
        Dim sun = Player.OnUi(Function() {1, 2, 3, 4}.First(Function(i) onScreen(form.SunPictures(i))))
        Assert.Contains(Act(Function() form.SunPictures(sun)), Function(s) s.Contains("THESUNSHOWSTHESEASON"))
        Dim heart = Player.OnUi(Function() {0, 1}.First(Function(i) onScreen(form.cuore(i))))
        Assert.Contains(Act(Function() form.cuore(heart)), Function(s) s.Contains("BEATINGHEART"))
        Assert.Contains(Act(Function() form.quadri(0)), Function(s) s.Contains("THISPICTUREIS"))
        ' On the Life level a click on the rivers splashes some of them.
        Dim rivers = Function() String.Join(" ", Enumerable.Range(1, 67).Select(Function(i) form.fiumi(i).Location.ToString()))
        Dim before = Player.OnUi(rivers)
        Act(Function() form.fiumi(Enumerable.Range(46, 22).First(Function(i) onScreen(form.fiumi(i)))))
        Assert.NotEqual(before, Player.OnUi(rivers))
        ' The level-up run, as DIvita starts it at a level's end: each lizard run starts at its own Top.
        Dim lizard As Single = 1.24F * GameModule._scaleX
        Dim runs = 0, tops As New Dictionary(Of Object, Integer)
        Dim ran As EventHandler = Sub(picture, e)
                                      Dim p = CType(picture, PictureBox), last = 0
                                      If tops.TryGetValue(p, last) AndAlso last = p.Top Then Return
                                      tops(p) = p.Top
                                      If p.Top = CInt(lizard * If(p Is form.biscia(1), 442, 15)) Then runs += 1
                                  End Sub
        Player.OnUi(Function()
                        AddHandler form.biscia(1).LocationChanged, ran : AddHandler form.biscia(3).LocationChanged, ran
                        ' Run inside the menu's wait, it then leaves that menu waiting on, as SCHIOCCbass1 does.
                        form.BeginInvoke(New MethodInvoker(Sub()
                                                               CardGame.treCORRE("")
                                                               GameModule.lettera = GameModule.MenuRunning
                                                           End Sub))
                        Return True
                    End Function)
        Choose("No")
        Player.WaitFor(Function() Player.BoxOpen() OrElse form.StatusLabels(0).Text.Contains("NEXT LEVEL"))
        If Player.OnUi(AddressOf Player.BoxOpen) Then
            Assert.Contains("NEWLEVEL", AnswerBox())
        Else
            Assert.Contains(Act(Function() form.biscia(2)), Function(s) s.Contains("LIZARD"))
            Choose("...OK")
        End If
        Player.OnUi(Function()
                        RemoveHandler form.biscia(1).LocationChanged, ran : RemoveHandler form.biscia(3).LocationChanged, ran
                        Return True
                    End Function)
        Assert.Equal(3, runs)
        Controls("Switch level")
        Choose("Family")
        Assert.Contains("Will you do", Question())
    End Sub

    <Fact>
    Public Sub F_StoryRoutesToTheTempleWalkAndTheGameMenuReturnToTheStory()
        NewGame()
        SayYes()
        Controls("Easy or harder reading")
        Choose("Hard")
        ' The Family level: "to the temple.", two questions, the walk, then that menu again.
        PlayToWhoWasThere()
        AnswerWhoWasThere("shepherds")
        Choose("Go on")
        Choose("Mary, Joseph and Jesus")
        Choose("Father, Son and Holy Spirit")
        Choose("to the temple.")
        Choose("Jerusalem.")
        Choose("a walk of 120 km.")
        Choose("ONE god.")
        AnswerBox() : AnswerBox()
        WalkToTheTemple()
        Assert.Equal("Mary and Joseph taught Jesus...", Question())
        ' The Suffering level's second scene ends in the game menu at the harder reading.
        Controls("Switch level")
        Choose("Suffering,            b")
        Choose("the Romans")
        Choose("big.")
        Choose("built good roads")
        Choose("for army.")
        Choose("...OK")
        Choose("Go on")
        Choose("Go on")
        Choose("No thanks")
        Assert.Equal("Do any you like...", Question())
        Choose("Click any of the pictures...")
        Assert.Contains("CLICKANYOFTHOSE", AnswerBox())
        Assert.Equal("Do any you like...", Question())
        Choose("Go to temple game")
        Choose("Jerusalem")
        AnswerBox() : AnswerBox()
        WalkToTheTemple()
        ' The menu returns to the scene's end: the level is done and the next one starts.
        PassTheLevelUp("Resurrection")
        Assert.Contains("Resurrection means Jesus...", Question())
    End Sub

    <Fact>
    Public Sub G_TheIdleAnimationStartsItsCycleAgain()
        ' The jump list's first entry sets the speed: 80000 is kept as 80099, whose cycle is about
        ' 162.1 calls of pigro, so it starts again after 162.
        Dim measured = Player.OnUi(Function() GameModule.velocita)
        JumpTo("1")
        Player.Answer()
        Player.Answer("OK", "80000")
        Question()
        Dim calls = Player.OnUi(Function()
                                    GameModule.menuP = 0
                                    For n = 1 To 1000
                                        CardGame.pigro()
                                        If GameModule.menuP = 0 Then Return n
                                    Next
                                    Return -1
                                End Function)
        Player.OnUi(Function()
                        GameModule.velocita = measured
                        Return True
                    End Function)
        Assert.Equal(162, calls)
    End Sub
End Class
