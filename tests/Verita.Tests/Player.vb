Imports System.Threading

''' <summary>
''' Plays the real game as a player would. The game runs on its own UI thread, started as the
''' program starts it (My.Application.Run: the startup form, whose Load starts OPENSTACK); the test
''' thread waits for what the game shows, clicks its controls and answers its message and input
''' boxes. One game a test run: OPENSTACK scales the forms and can run once only.
''' </summary>
Friend Module Player
    Public Const Timeout As Integer = 60000
    Public Errors As New List(Of Exception)
    ''' <summary>What the main window showed when OPENSTACK first waited for a click: visible, question, choices.</summary>
    Public FirstScreen As Tuple(Of Boolean, String, String())
    Private _game As MainForm

    ''' <summary>The running game's main window, started on first use from the shipped data file.</summary>
    Function Game() As MainForm
        If _game IsNot Nothing Then Return _game
        Environment.CurrentDirectory = IO.Path.GetDirectoryName(New Uri(GetType(Player).Assembly.CodeBase).LocalPath)
        IO.File.Copy(IO.Path.Combine("fresh", "jesuDATAame.LNO"), IO.Path.Combine("data9", "jesuDATAame.LNO"), True)
        Dim ui As New Thread(Sub()
                                 AddHandler Application.ThreadException, Sub(s, e) Errors.Add(e.Exception)
                                 Verita.My.MyProject.Application.Run(New String() {})
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA) : ui.IsBackground = True : ui.Start()
        Dim start = Environment.TickCount
        Do Until Application.OpenForms.OfType(Of MainForm).Any()
            If Environment.TickCount - start > Timeout Then Throw New TimeoutException("no main window")
            Thread.Sleep(50)
        Loop
        _game = Application.OpenForms.OfType(Of MainForm).First()
        WaitFor(Function() GameModule.lettera = GameModule.MenuRunning)
        ' The game's windows live until the process ends; finalized at exit, they fail in libgdiplus.
        For Each window In OnUi(Function() New Form() {Verita.My.MyProject.Forms.MainForm, Verita.My.MyProject.Forms.ScreenForm, Verita.My.MyProject.Forms.bf})
            GC.SuppressFinalize(window)
        Next
        FirstScreen = OnUi(Function() Tuple.Create(_game.Visible, _game.StatusLabels(0).Text, Enumerable.Range(0, 41).Where(Function(i) _game.ActionButtons(i).Visible).Select(Function(i) _game.ActionButtons(i).Text).ToArray()))
        Return _game
    End Function

    ''' <summary>Runs f on the game's thread, between its DoEvents, and returns what it gives.</summary>
    Function OnUi(Of T)(ByVal f As Func(Of T)) As T
        Dim ar = Game().BeginInvoke(f)
        If Not ar.AsyncWaitHandle.WaitOne(Timeout) Then Throw New TimeoutException("the game does not answer")
        Return CType(_game.EndInvoke(ar), T)
    End Function

    Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim start = Environment.TickCount
        Do Until OnUi(condition)
            If Errors.Count > 0 Then Throw New Exception("the game threw", Errors(0))
            If Environment.TickCount - start > Timeout Then Throw New TimeoutException("waited in vain")
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>Clicks a control as the mouse would, from a timer tick of the game's own message
    ''' loop: a handler that opens a box straight away hangs in libgdiplus when it runs inside an
    ''' invoke. Returns once the click has begun, without waiting for what it starts.</summary>
    Sub Click(ByVal control As Func(Of Control))
        If Not OnUi(Function() control().Visible) Then Throw New InvalidOperationException("a player can't click a hidden control")
        Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Run(Sub() onClick.Invoke(control(), {EventArgs.Empty}))
    End Sub

    ''' <summary>Runs action on the game's thread as Click runs a handler, from a timer tick;
    ''' returns once it has begun.</summary>
    Sub Run(ByVal action As Action)
        Dim started = False
        OnUi(Function()
                 Dim tick As New Windows.Forms.Timer With {.Interval = 1}
                 AddHandler tick.Tick, Sub()
                                           tick.Dispose()
                                           started = True
                                           action()
                                       End Sub
                 tick.Start()
                 Return True
             End Function)
        WaitFor(Function() started)
    End Sub

    ''' <summary>Waits for the game's menu (menu2) to wait for a click.</summary>
    Sub WaitForMenu()
        WaitFor(Function() GameModule.lettera = GameModule.MenuRunning AndAlso Not BoxOpen())
    End Sub

    Private Function OpenBoxes() As IEnumerable(Of Form)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
    End Function

    ''' <summary>True while a message or input box is open (on the game's thread).</summary>
    Function BoxOpen() As Boolean
        Return OpenBoxes().Any()
    End Function

    ''' <summary>Waits for the game to wait for a click or an answer; True for a box.</summary>
    Function WaitForBoxOrMenu() As Boolean
        WaitFor(Function() BoxOpen() OrElse GameModule.lettera = GameModule.MenuRunning)
        Return OnUi(AddressOf BoxOpen)
    End Function

    ''' <summary>Answers the next box with OK, or with No where it asks (Quit, Try again...); gives its text.</summary>
    Function AnswerOkOrNo() As String
        WaitFor(AddressOf BoxOpen)
        Dim ok = OnUi(Function() OpenBoxes().Last().Controls.OfType(Of Button).Any(Function(b) b.Text.Replace("&", "") = "OK"))
        Return Answer(If(ok, "OK", "No"))
    End Function

    ''' <summary>Waits for a message or input box, then answers it: fills its text field with
    ''' input, if it has one, and clicks the button captioned button. Returns the box's text.</summary>
    Function Answer(Optional ByVal button As String = "OK", Optional ByVal input As String = Nothing) As String
        Dim box As Form = Nothing
        WaitFor(Function()
                    box = OpenBoxes().LastOrDefault()
                    Return box IsNot Nothing AndAlso box.Visible
                End Function)
        Return OnUi(Function()
                        Dim field = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        Dim text = If(field IsNot Nothing, CStr(field.GetValue(box)), String.Join(" ", box.Controls.OfType(Of Label).Select(Function(l) l.Text)))
                        If input IsNot Nothing Then box.Controls.OfType(Of TextBox)().First().Text = input
                        box.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
                        ' Mono leaves the closed box undisposed; finalized at exit, it fails in libgdiplus.
                        GC.SuppressFinalize(box)
                        Return text
                    End Function)
    End Function
End Module

Friend Module Choices
    ''' <summary>Waits for the menu, then clicks the visible choice whose caption holds text.</summary>
    Sub Choose(ByVal text As String)
        Dim form = Player.Game()
        Player.WaitForMenu()
        Dim index = Player.OnUi(Function() Enumerable.Range(0, 41).First(Function(i) form.ActionButtons(i).Visible AndAlso form.ActionButtons(i).Text.Contains(text)))
        Player.Click(Function() form.ActionButtons(index))
    End Sub

    ''' <summary>Waits for the menu and gives its question.</summary>
    Function Question() As String
        Player.WaitForMenu()
        Return Player.OnUi(Function() Player.Game().StatusLabels(0).Text)
    End Function

    ''' <summary>Waits for the menu, clicks Controls and chooses choice in its menu.</summary>
    Sub Controls(ByVal choice As String)
        Player.WaitForMenu()
        Player.Click(Function() Player.Game().CONTRLS)
        Choose(choice)
    End Sub

    ''' <summary>Answers Yes at the opening question and waits for Controls to show.</summary>
    Sub SayYes()
        Choose("Yes")
        Player.WaitFor(Function() Player.Game().CONTRLS.Visible)
    End Sub

    ''' <summary>Starts the game over from the first level: Controls, LOAD, BlankGame. Each test
    ''' class starts with it, wherever the one before left the game.</summary>
    Sub NewGame()
        If Question().Contains("Will you do") Then SayYes()
        Controls("LOAD")
        Choose("BlankGame")
    End Sub

    ''' <summary>Says No to seeing the score at the level's end, and goes on past the new level's message.</summary>
    Sub PassTheLevelUp(ByVal level As String)
        Player.WaitForMenu()
        Player.Click(Function() Player.Game().ActionButtons(1))
        If Player.WaitForBoxOrMenu() Then
            Assert.Contains("NEW  LEVEL    " & level, Player.Answer())
        Else
            Assert.Contains("YOU MADE IT TO THE NEXT LEVEL", Question())
            Choose("...OK")
        End If
    End Sub

    ''' <summary>Plays the first level from its start to the "Who was there?" quiz, answering right.</summary>
    Sub PlayToWhoWasThere()
        If Question().Contains("Will you do") Then Choose("Yes")
        If Question().Contains("Jesus born in") Then Choose("Bethlehem")
        If Question().Contains("His mother") Then Choose("Mary")
        If Question().Contains("Jesus was born in") Then Choose("a stable")
        Assert.Equal("Who was there?", Question())
    End Sub

    ''' <summary>Answers the "Who was there?" quiz with who, and goes on past its reply.</summary>
    Sub AnswerWhoWasThere(ByVal who As String)
        Choose(who)
        Choose("...OK")
        Assert.Equal("Who was there?", Question())
    End Sub
End Module
