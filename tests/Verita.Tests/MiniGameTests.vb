''' <summary>
''' The mini-games and the other two windows, played in one running game in the order of their
''' names: the sailing race, the jump list's temple walk, people scene and head walk, and the
''' picture clicks on the main window. Each test ends back at a main window menu.
''' </summary>
<Collection("game"), TestCaseOrderer("Verita.Tests.ByName", "Verita.Tests")>
Public Class MiniGameTests
    Private Shared Function Screen() As ScreenForm
        Return Verita.My.MyProject.Forms.ScreenForm
    End Function

    Private Shared Function BoxOpen() As Boolean
        Return Application.OpenForms.Cast(Of Form).Any(Function(f) f.Modal AndAlso f.Visible)
    End Function

    ''' <summary>Answers the open box with OK, or No where it asks (Quit, Try again...).</summary>
    Private Shared Function AnswerBox() As String
        Dim ok = Player.OnUi(Function() Application.OpenForms.Cast(Of Form).Last(Function(f) f.Modal).Controls.OfType(Of Button).Any(Function(b) b.Text.Replace("&", "") = "OK"))
        Return Player.Answer(If(ok, "OK", "No")).Replace(" ", "").ToUpper()
    End Function

    ''' <summary>Clicks control as Player.Click does, but from a timer tick: a handler that opens a
    ''' box straight away hangs in libgdiplus when it runs inside the test's invoke.</summary>
    Private Shared Sub Press(ByVal control As Func(Of Control))
        If Not Player.OnUi(Function() control().Visible) Then Throw New InvalidOperationException("a player can't click a hidden control")
        Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Player.OnUi(Function()
                        Dim tick As New Timer With {.Interval = 1}
                        AddHandler tick.Tick, Sub()
                                                  tick.Dispose()
                                                  onClick.Invoke(control(), {EventArgs.Empty})
                                              End Sub
                        tick.Start()
                        Return True
                    End Function)
    End Sub

    ''' <summary>Clicks control and answers each box the click opens until the game waits again; gives their texts.</summary>
    Private Shared Function Act(ByVal control As Func(Of Control)) As List(Of String)
        Dim said As New List(Of String)
        Press(control)
        Do
            Player.WaitFor(Function() BoxOpen() OrElse GameModule.lettera = GameModule.MenuRunning)
            If Not Player.OnUi(AddressOf BoxOpen) Then Return said
            said.Add(AnswerBox())
        Loop
    End Function

    ''' <summary>Sails with the ride button move gives, answering each box, until a box says upTo
    ''' or the boat sinks; checks that "A sail fell off" stays up while the race waits for it.</summary>
    Private Shared Function Sail(ByVal move As Func(Of Integer), ByVal upTo As String) As List(Of String)
        Dim said As New List(Of String), sailUp As Boolean
        Dim label = Player.OnUi(Function() Screen().perGIRARE)
        Dim shown As EventHandler = Sub() If label.Top > 0 AndAlso label.Text.Contains(StoryScenes.GetEventText(15)) Then sailUp = True
        Player.OnUi(Function()
                        AddHandler label.LocationChanged, shown
                        Return True
                    End Function)
        Try
            Do Until said.Any(Function(s) s.Contains(upTo) OrElse s.Contains("BOATSINKS"))
                If Player.OnUi(AddressOf BoxOpen) Then said.Add(AnswerBox()) : Continue Do
                If sailUp Then Assert.True(Player.OnUi(Function() label.Top > 0), "A sail fell off is gone while the race waits") : sailUp = False
                Dim ticks = Player.OnUi(Function() CardGame.bastanza)
                Dim button = Player.OnUi(move)
                Press(Function() Screen().RideButtons(button))
                Player.WaitFor(Function() BoxOpen() OrElse CardGame.bastanza <> ticks)
            Loop
        Finally
            Player.OnUi(Function()
                            RemoveHandler label.LocationChanged, shown
                            Return True
                        End Function)
        End Try
        Return said
    End Function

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
        Choose("Yes")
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
        ' Steering into the side already taken costs a second each time.
        Assert.Contains(Sail(Function() If(CardGame.strada = 0, 1, 6), "BOATSINKS"), Function(s) s.Contains("THEBOATSINKS."))
        Assert.Equal("Jesus preached because...", Question())
    End Sub
End Class
