''' <summary>
''' The teacher's tools from the Controls menu and the main window's labels, played in one running
''' game in the order of their names. The own questions go into level Suffering and are deleted
''' again; the reading level ends hard, the pause 7, saving allowed, as in the shipped data file.
''' </summary>
<Collection("game"), TestCaseOrderer("Verita.Tests.ByName", "Verita.Tests")>
Public Class TeacherTests
    Private Shared Function Lines() As String()
        ' The file is read fresh on each call. The tests check entry 0 for the save setting, entry
        ' 3 for the pause and entry 10 for the reading level.
        Return IO.File.ReadAllLines(IO.Path.Combine("data9", "jesuDATAame.LNO"))
    End Function

    ''' <summary>Presses and lets go of the mouse on control, as the window system sends it.</summary>
    Private Shared Sub Press(ByVal control As Control)
        ' WndProc is protected, so it is found by reflection and called directly on the control.
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' BeginInvoke posts the messages to the game's thread without waiting; the caller then
        ' reads the box they open.
        Player.Game().BeginInvoke(New MethodInvoker(Sub()
                                                        For Each msg In {&H201, &H202}
                                                            ' Sends the left-button down and up messages at
                                                            ' point (5, 5): the low word holds x and the high
                                                            ' word holds y. wParam is 1 while the button is
                                                            ' down.
                                                            wndProc.Invoke(control, {Message.Create(control.Handle, msg, New IntPtr(If(msg = &H201, 1, 0)), New IntPtr(5 << 16 Or 5))})
                                                        Next
                                                    End Sub))
    End Sub

    Private Shared Sub TeacherMenu(ByVal choice As String)
        ' Opens Controls, then the teacher submenu, and picks the choice.
        Controls("..for teacher")
        Choose(choice)
    End Sub

    <Fact>
    Public Sub A_ReadingLabelSetsTheLevelAndTheWaitingMenuWaitsOn()
        Dim form = Player.Game()
        NewGame()
        ' The opening question is not always asked here, so Yes is chosen only when it shows.
        If Question().Contains("Will you do") Then Choose("Yes")
        Choose("Bethlehem")
        Choose("Mary")
        Assert.Contains("Jesus was born in", Question())
        Press(form.wisdom)
        Assert.Equal("Reading level...", Question())
        ' The label must not keep the mouse capture after the press has been handled.
        Assert.False(Player.OnUi(Function() form.wisdom.Capture))
        Choose("Easy")
        ' The waiting menu's own 1000 branch: the Controls menu, then the menu again.
        Assert.Equal("", Question())
        Choose("What is everything?")
        Player.Answer()
        Assert.Contains("Jesus was born in", Question())
        Assert.Equal("Reading:- easy", Player.OnUi(Function() form.wisdom.Text))
        ' The easy reading is stored as "FACILE" at entry 10.
        Assert.Equal("FACILE", Lines()(10))
    End Sub

    <Fact>
    Public Sub B_MakeUpOwnQuestionsWritesTheKeptMenus()
        Controls("Make up your own questions")
        ' The author name typed here appears capitalised, as "(By Tom)", before the questions.
        Player.Answer("OK", "tom")
        Choose("Suffering")
        Player.Answer() : Player.Answer()
        Player.Answer("Yes")
        For Each typed In {"Who fed five thousand?", "Jesus", "Peter", "He blessed the bread"}
            Player.Answer("OK", typed)
        Next
        Player.Answer("Yes")
        For i = 1 To 6
            ' Six empty entries leave the second question unused.
            Player.Answer("OK", "")
        Next
        Player.Answer("Yes")
        ' The empty last entry ends the typing of this menu.
        For Each typed In {"Places", "Galilee", "A big lake", ""}
            Player.Answer("OK", typed)
        Next
        Player.Answer() : Player.Answer()
        Assert.Equal("(By Tom)   Who fed five thousand?", Question())
        Choose("Peter")
        Assert.Equal("He blessed the bread", Player.Answer())
        Choose("Jesus")
        Player.Answer("Yes")
        Choose("This is a right answer.")
        Player.Answer("No")
        Choose("Galilee")
        Choose("...OK")
        Choose("GO ON")
        Player.Answer("Yes")
        Player.Answer()
        Assert.Equal("It's in level -> Suffering   (a)", Player.Answer())
        Question()
        ' FieldIndex gives the start of level Suffering's 64-line block of own questions.
        Dim level = Lines().Skip(CardGame.FieldIndex("M", 1, 3)).Take(64).ToArray()
        ' Each block has two menus. The answer kinds are at offsets 0 and 40, and the questions
        ' with their choices are at 10 and 50. Offsets 20 to 39 stay empty for the unused
        ' question.
        Assert.Equal({"2WRONG He blessed the bread", "RIGHT Jesus"}, level.Take(2))
        Assert.Equal({"(By Tom)   Who fed five thousand?", "Peter", "Jesus"}, level.Skip(10).Take(3))
        Assert.All(level.Skip(20).Take(20), Sub(l) Assert.Equal("", l))
        Assert.Equal({"2EXPLORE A big lake", "RIGHT ", "EXPLORE ", "EXPLORE "}, level.Skip(40).Take(4))
        Assert.Equal({"(By Tom)   Places", "Galilee", "GO ON"}, level.Skip(50).Take(3))
    End Sub

    <Fact>
    Public Sub C_SwitchLevelPlaysTheOwnQuestionsAtItsFirstScene()
        Dim form = Player.Game()
        Controls("Switch level")
        Choose("Suffering")
        Choose("Mary")
        Assert.Equal("(By Tom)   Who fed five thousand?", Question())
        Choose("Jesus")
        Assert.Equal("(By Tom)   Places", Question())
        ' Clicking Quit(1) with nothing explored gives the explore warning.
        Player.Click(Function() form.Quit(1))
        Assert.Equal("Explore a couple of the choices, then click 'GO ON...'.", Player.Answer())
        Choose("GO ON")
        Question()
        ' punt3 names the level now played.
        Assert.Equal("Suffering", CardGame.punt3())
    End Sub

    <Fact>
    Public Sub D_TeacherSeesAllOwnQuestions()
        TeacherMenu("See all 'your own' questions")
        Assert.Equal("In level Suffering the questions are...", Player.Answer())
        ' Each question is framed by vbCr in the list.
        Assert.Contains(vbCr & "(By Tom)   Who fed five thousand?" & vbCr, Player.Answer())
        Player.Answer()
        Question()
    End Sub

    <Fact>
    Public Sub E_OneEasyQuestionGetsTheProgramsAnswersAndDeletedMenusLeaveTheFile()
        Controls("Make up 1 question (easy)")
        For i = 1 To 3
            Player.Answer("OK", "")
        Next
        Player.Answer()
        Choose("Wrong answer.")
        Assert.Equal("No, try again", Player.Answer())
        Choose("This is a right answer.")
        Player.Answer("No")
        Choose("GO ON")
        Player.Answer("No")
        Question()
        ' Once the menus are deleted, the whole block is blank apart from spaces, which leaves
        ' none of test B's questions.
        Assert.All(Lines().Skip(CardGame.FieldIndex("M", 1, 3)).Take(64), Sub(l) Assert.Equal("", l.Trim()))
    End Sub

    <Fact>
    Public Sub F_SlowDownRushingKeepsThePauseAndItsCodesOpenTheTestTools()
        Dim form = Player.Game()
        TeacherMenu("Slow down rushing")
        Player.Answer("OK", "4170")
        Player.Answer()
        Question()
        Assert.True(Player.OnUi(Function() form.PROVA.Visible))
        ' After code 4170 the test tools show and entry 3 holds "1".
        Assert.Equal("1", Lines()(3))
        TeacherMenu("Slow down rushing")
        Player.Answer("OK", "4171")
        Player.Answer()
        Assert.Contains("velocita", Player.Answer("OK", "3"))
        Question()
        Assert.False(Player.OnUi(Function() form.PROVA.Visible))
        TeacherMenu("Slow down rushing")
        ' An empty entry puts the pause back to "7".
        Player.Answer("OK", "")
        Player.Answer()
        Question()
        Assert.Equal("7", Lines()(3))
    End Sub

    <Fact>
    Public Sub G_HelpLabelAndTheLongTeachersHelp()
        Dim form = Player.Game()
        Player.Click(Function() form.Quit(1))
        Assert.Equal("Read the whole page, and then click one of the choices.", Player.Answer())
        TeacherMenu("Handy classroom ideas")
        Player.Answer("Yes")
        For page = 1 To 3
            ' Each help page is read only once its box has moved to Left = 0.
            Player.WaitFor(Function() form.HelpPageBoxes(page).Left = 0)
            Assert.Equal("Click here to go on...", Player.Answer())
        Next
        Question()
    End Sub

    <Fact>
    Public Sub H_NetworkVersionStopsSaving()
        Dim form = Player.Game()
        TeacherMenu("Make this into network version")
        For i = 1 To 3
            Player.Answer("Yes")
        Next
        Assert.Equal("CHANGE DONE. No [Controls] [Save] option.", Player.Answer())
        ' The network version writes "NO_SAVE" at entry 0.
        Assert.Equal("NO_SAVE", Lines()(0))
        Question()
        Player.Click(Function() form.CONTRLS)
        Question()
        ' Action button 7 is hidden in the Controls menu.
        Assert.False(Player.OnUi(Function() form.ActionButtons(7).Visible))
        Choose("What is everything?")
        Player.Answer()
        ' The game has no way back; the next classes need SAVE, so the shipped empty slot is written back.
        Player.OnUi(Function()
                        ' Clearing entry 0 and rewriting the file with salva("SCRIVE") restores
                        ' saving; the lambda returns True only because OnUi takes a function.
                        GameModule._savedLines(0) = ""
                        GameModule.salva("SCRIVE")
                        Return True
                    End Function)
        Question()
    End Sub

    <Fact>
    Public Sub I_HardReadingFromControls()
        Controls("Easy or harder reading")
        Choose("Hard")
        Question()
        Assert.Equal("Reading:- challenge", Player.OnUi(Function() Player.Game().wisdom.Text))
        ' The hard reading is stored as "N" at entry 10.
        Assert.Equal("N", Lines()(10))
    End Sub

    <Fact>
    Public Sub J_TheOwnQuestionsScoreCarriesOnlyItsOwnPadding()
        ' A new game has no author and no padded score: the typed name must not join the entry.
        NewGame()
        SayYes()
        Controls("Make up your own questions")
        Player.Answer("OK", "ann")
        Choose("Family")
        Player.Answer() : Player.Answer()
        ' Cancel leaves the question making without any new question.
        Player.Answer("Cancel")
        Player.Answer("No") : Player.Answer("No")
        For i = 1 To 4
            Player.Answer()
        Next
        Question()
        ' The entry ends in exactly ten "<" characters, with no typed name in it.
        Assert.Equal("Family own questions" & StrDup(10, "<"c), CardGame.ultimo6(6))
    End Sub
End Class
