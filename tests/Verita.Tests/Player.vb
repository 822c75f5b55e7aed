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
        Return _game
    End Function

    ''' <summary>Runs f on the game's thread, between its DoEvents, and returns what it gives.</summary>
    Function OnUi(Of T)(ByVal f As Func(Of T)) As T
        Dim ar = _game.BeginInvoke(f)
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

    ''' <summary>Clicks a button as the mouse would, without waiting for what the click starts.</summary>
    Sub Click(ByVal button As Func(Of Button))
        _game.BeginInvoke(New MethodInvoker(Sub() button().PerformClick()))
    End Sub

    ''' <summary>Waits for the game's menu (menu2) to wait for a click.</summary>
    Sub WaitForMenu()
        WaitFor(Function() GameModule.lettera = GameModule.MenuRunning AndAlso Not OpenBoxes().Any())
    End Sub

    Private Function OpenBoxes() As IEnumerable(Of Form)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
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
                        For Each entry In box.Controls.OfType(Of TextBox)()
                            If input IsNot Nothing Then entry.Text = input
                        Next
                        box.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
                        Return text
                    End Function)
    End Function
End Module
