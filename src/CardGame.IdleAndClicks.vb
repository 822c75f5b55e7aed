' Runs the idle animation and the click and help handlers for the game's forms. Each call of pigro
' advances menuP by one through a cycle whose length xa comes from velocita; at set fractions of
' that cycle it changes the hunter's face, steps a lizard parade in SunPictures 6–12 and calls
' SOLqua, and on every call it blinks giallo, piedi and hunter from a clock-derived value. andare
' lays out a menu of ActionButtons, hiding the layout recorded in bottA, bottW and campoA by the
' previous call before storing and showing the new one. DIvita plays scenes for the level held in
' punti(3), a 0/1 flag word followed by the level name, which punt3 and soleN read. _counterI,
' _counterJ and _counterK are module-wide scratch values, so any method here that loops on them
' overwrites a caller's count.
Partial Module CardGame
    ''' <summary>
    ''' Drifts the two screen-form labels: label 1 jumps left by a random step and sinks 5 scaled
    ''' units, label 0 slides right 20.7 and sinks randomly; each restarts at its entry edge once it
    ''' leaves the area, then mostri1 takes a step.
    ''' </summary>
    Sub pigro2()
        My.Forms.ScreenForm.AnimLabels(1).Left = (My.Forms.ScreenForm.AnimLabels(1).Left - RandomInt(400) * _scaleX)
        My.Forms.ScreenForm.AnimLabels(1).Top = (My.Forms.ScreenForm.AnimLabels(1).Top + 5.0F * _scaleY)

        If My.Forms.ScreenForm.AnimLabels(1).Left < -400.0! * _scaleX Then
            My.Forms.ScreenForm.AnimLabels(1).Left = 750.5 * _scaleX
            My.Forms.ScreenForm.AnimLabels(1).Top = 55 * _scaleY
        End If

        My.Forms.ScreenForm.AnimLabels(0).Left = (My.Forms.ScreenForm.AnimLabels(0).Left + 20.7 * _scaleX)
        My.Forms.ScreenForm.AnimLabels(0).Top = (My.Forms.ScreenForm.AnimLabels(0).Top + RandomInt(80) * _scaleY)

        If My.Forms.ScreenForm.AnimLabels(0).Left > 2500.5 * _scaleX Then
            My.Forms.ScreenForm.AnimLabels(0).Left = -82.8 * _scaleX
            ' The restart row is one of a few 80-unit bands from RandomInt(3), and unlike the
            ' other positions it is not multiplied by _scaleY.
            My.Forms.ScreenForm.AnimLabels(0).Top = RandomInt(3) * 80
        End If
        mostri1()
    End Sub
    ''' <summary>
    ''' Three Select Case blocks test the same menuP, one for the hunter face, one for the lizard
    ''' pictures and one for SOLqua, and the clock-based blink at the end runs on every call.
    ''' </summary>
    Sub pigro()
        Dim xa As Double

        ' For velocita below 6800 the fixed 8000 applies, giving face changes at 1360, 2000, 2640
        ' and so on, and the reset at 8000; velocita 100000 gives about 601.2.
        xa = (velocita * (velocita - 70000)) / 4990000.0#

        If velocita < 6800 Then xa = 8000

        menuP = menuP + 1

        ' Only the first matching case runs, so when xa is small enough that a fraction truncates
        ' to 1, the Case 1 branch takes that tick.
        Select Case menuP

            Case 1
                mostri1()
                My.Forms.bf.hunter.Text = "-_-"
                ' About three cycle starts in ten also move the screen labels.
                If Rnd() < 0.3 Then
                    pigro2()
                End If
            Case Int(0.17 * xa)
                mostri1()
                My.Forms.bf.hunter.Text = "- ." & "-"
            Case Int(0.25 * xa)
                mostri1()
            Case Int(0.33 * xa)
                mostri1()
                My.Forms.bf.hunter.Text = "ó_ó"
            Case Int(0.42 * xa)
                mostri1()

            Case Int(0.5 * xa)
                mostri1()
                If My.Forms.MainForm.SunPictures(1).Left > 1100 Then
                    My.Forms.MainForm.SunPictures(1).Left = -20
                    My.Forms.MainForm.SunPictures(1).Top = -5
                End If
                My.Forms.bf.hunter.Text = "ò_ò"
            Case Int(0.67 * xa)
                mostri1()
            Case Int(0.76 * xa)
                mostri1()
            Case Int(0.84 * xa)
                mostri1()
            Case Int(0.92 * xa)
                mostri1()
        End Select

        ' On an even score in punti(4) the heart shows frame 2 of cuor2; mangCUOR2 steps it on
        ' from there.
        If IsEvenValue(Val(punti(4))) Then
            My.Forms.MainForm.cuore(0).Image = My.Forms.MainForm.cuor2(2).Image
        End If


        ' On the level matching event text 6, _counterK shifts the SOLqua numbers by 3, so that
        ' level uses 47 to 49 instead of 44 to 46.
        _counterK = 0
        If punt3() = StoryScenes.GetEventText(6) Then
            _counterK = 3
        End If


        ' The lizard uses frames biscia(1) to biscia(4) at the cycle's start, quarter, half and
        ' three-quarter marks, for as long as mangia2 stays below 999.
        Select Case menuP
            Case 1
                If mangia2 < 999 Then
                    For _counterI = 6 To 12
                        My.Forms.MainForm.SunPictures(_counterI).Image = My.Forms.MainForm.biscia(1).Image
                        My.Forms.MainForm.SunPictures(_counterI).Left = (100 + _counterI * tCOMINC) * _scaleX
                    Next

                    ' With 13 the tops run 200, 213, 222.1, 226, 222.1, 213, 200, a symmetric dip
                    ' across the seven pictures.
                    _counterI = 13
                    My.Forms.MainForm.SunPictures(6).Top = 200 * _scaleY
                    My.Forms.MainForm.SunPictures(7).Top = (200 + _counterI) * _scaleY
                    My.Forms.MainForm.SunPictures(8).Top = (200 + 1.7 * _counterI) * _scaleY
                    My.Forms.MainForm.SunPictures(9).Top = (200 + 2 * _counterI) * _scaleY
                    My.Forms.MainForm.SunPictures(10).Top = (200 + 1.7 * _counterI) * _scaleY
                    My.Forms.MainForm.SunPictures(11).Top = (200 + _counterI) * _scaleY
                    My.Forms.MainForm.SunPictures(12).Top = 200 * _scaleY

                    mangia2 = mangia2 + 1
                    ' Rnd(1) is below 1, so starting from 0, as boom2 leaves it, the test fails at
                    ' 1 and passes at 2. The first cycle shows all four frames, and the second
                    ' shows frame 1, latches 999 and moves the pictures off screen at its
                    ' three-quarter mark.
                    If mangia2 > 1 + Rnd(1) Then
                        mangia2 = 999
                    End If
                End If

                mostri1()
            Case Int(0.25 * xa)
                If mangia2 < 999 Then
                    For _counterI = 6 To 12
                        My.Forms.MainForm.SunPictures(_counterI).Image = My.Forms.MainForm.biscia(2).Image
                    Next
                End If

                mostri1()
            Case Int(0.5 * xa)
                If mangia2 < 999 Then
                    For _counterI = 6 To 12
                        My.Forms.MainForm.SunPictures(_counterI).Image = My.Forms.MainForm.biscia(3).Image
                    Next
                End If

                mostri1()
            Case Int(0.75 * xa)
                If mangia2 < 999 Then
                    For _counterI = 6 To 12
                        My.Forms.MainForm.SunPictures(_counterI).Image = My.Forms.MainForm.biscia(4).Image
                    Next
                Else
                    For _counterI = 6 To 12
                        My.Forms.MainForm.SunPictures(_counterI).Top = -9999
                    Next
                End If

                mostri1()
        End Select

        ' SOLqua runs at the start, at a fifth and at two fifths of the cycle; Case xa closes the
        ' cycle, so the next call starts again at menuP 1.
        Select Case menuP
            Case 1
                ' andare shows StatusLabels(5) outside its picture mode, and sun picture 5 is
                ' brought back to match it.
                If My.Forms.MainForm.StatusLabels(5).Visible = True Then
                    My.Forms.MainForm.SunPictures(5).Visible = True
                End If
                SOLqua(44 + _counterK)
            Case Int(0.2 * xa)
                SOLqua(45 + _counterK)
            Case Int(0.4 * xa)
                SOLqua(46 + _counterK)
            ' Select Case converts xa to menuP's type, Long, with rounding, so the cycle starts again
            ' when menuP reaches xa rounded to a whole number.
            Case xa
                menuP = 0
        End Select

        Dim tt As Double

        tt = tymer()

        ' A rare heartbeat needs an even RandomInt(100), an even millisecond count, an even whole
        ' tymer() value and then a 0.06% draw.
        If IsEvenValue(RandomInt(100)) And IsEvenValue(Val(Format$(Now, "fff"))) Then
            If Int(tt / 2) = tt / 2 Then
                If Rnd() > 0.9994 Then
                    mangCUOR2()
                End If

            End If
        End If

        ' Str puts a space before a positive number, so Left(…, 6) keeps that space and the first
        ' five digits; for example " 12345" divided by 5 gives 2469.
        _counterI = Int(Val(Left(Str(1000 * tymer() + Val(Format$(Now, "fff"))), 6) / 5.0#))

        ' An even value hides giallo 0 to 3, swaps piedi 103 for 102 and hides hunter; an odd
        ' value brings them back.
        If IsEvenValue(_counterI) Then
            If My.Forms.MainForm.giallo(0).Visible = True Then
                My.Forms.MainForm.giallo(0).Visible = False
            End If
            If My.Forms.MainForm.giallo(1).Visible = True Then
                giallo3(0)
            End If
            If My.Forms.bf.piedi(103).Visible = True Then
                piedi102(0)
            End If
            If My.Forms.bf.hunter.Visible = True Then
                My.Forms.bf.hunter.Visible = False
            End If
        Else
            ' The yellow pictures reappear only on odd values that are not multiples of 3; 2469 is
            ' a multiple of 3, so that tick leaves them alone while piedi and hunter still return.
            If Int(_counterI / 3.0#) <> _counterI / 3.0# Then
                If My.Forms.MainForm.giallo(0).Visible = False Then
                    My.Forms.MainForm.giallo(0).Visible = True
                End If
                If My.Forms.MainForm.giallo(1).Visible = False And (soleN() <> 2 And soleN() <> 3) Then     'tolgo i quadri 2 e 3 dal soleN()
                    giallo3(-1)
                End If
            End If
            If My.Forms.bf.piedi(103).Visible = False Then
                piedi102(-1)
            End If
            If My.Forms.bf.hunter.Visible = False Then
                My.Forms.bf.hunter.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Steps the heart frame 0, 1, 2, 3 and wraps, so 3 becomes 0.
    ''' </summary>
    Public Sub mangCUOR2()

        mangCUOR = mangCUOR + 1
        If mangCUOR > 3 Then mangCUOR = 0

        My.Forms.MainForm.cuore(0).Image = My.Forms.MainForm.cuor2(mangCUOR).Image

    End Sub
    ''' <summary>
    ''' Re-arms the lizard parade: with mangia2 back at 0, pigro lays it out again at the next cycle
    ''' start.
    ''' </summary>
    Public Sub boom2(k As Int32)
        mangia2 = 0
    End Sub
    ''' <summary>
    ''' Sends the seven lizard pictures off screen, as pigro does once mangia2 has latched.
    ''' </summary>
    Public Sub boom0()
        For _counterI = 6 To 12
            My.Forms.MainForm.SunPictures(_counterI).Top = -9999
        Next
    End Sub
    ''' <summary>
    ''' Each call moves PROVA right by tCOMINC and 14 down; from 0, mangia latches at 999 after 100
    ''' steps, and PROVA then stays put until mangia is lowered.
    ''' </summary>
    Public Sub mostri1()
        mangia = mangia + 1
        If mangia > 100 Then
            mangia = 999
        End If
        If mangia < 999 Then
            My.Forms.MainForm.PROVA.Left = My.Forms.MainForm.PROVA.Left + tCOMINC
            My.Forms.MainForm.PROVA.Top = My.Forms.MainForm.PROVA.Top + 14
        End If
    End Sub
    ''' <summary>
    ''' p10 is a Boolean held as 0 or -1, and Not flips exactly those two values, so piedi 102 shows
    ''' when 103 is hidden, and never while botto(1000) is hidden.
    ''' </summary>
    Public Sub piedi102(p10 As Int32)
        My.Forms.bf.piedi(103).Visible = p10
        If My.Forms.bf.botto(1000).Visible = False Then p10 = -1
        My.Forms.bf.piedi(102).Visible = Not p10
    End Sub
    Sub giallo3(vis As Int32)
        For _counterI = 1 To 3
            My.Forms.MainForm.giallo(_counterI).Visible = vis
        Next
    End Sub
    ''' <summary>
    ''' Shows the level name and plays the scene for punti(3), whose first word is 0 before the
    ''' level's first scene and 1 after it.
    ''' </summary>
    Public Sub DIvita()
        _textBuffer = ""
        If GetWord(punti(3), 1) = "1" Then
            _textBuffer = _textBuffer & " " & Chr(164)
        End If

        ' The two Top shifts cancel, so the label ends at its starting height.
        My.Forms.MainForm.StatusLabels(3).Top = My.Forms.MainForm.StatusLabels(3).Top + 13.8 * _scaleX
        My.Forms.MainForm.StatusLabels(3).Text = punt3() & _textBuffer
        My.Forms.MainForm.StatusLabels(3).Top = My.Forms.MainForm.StatusLabels(3).Top - 13.8 * _scaleX

        If punt3() <> StoryScenes.GetEventText(4) Then
            fame0()
        End If

        ' Levels from event text 4 to 6 each have two scenes, chosen by the flag; event 7 has one,
        ' and any other value, including "1 " with event 7, ends the game.
        Select Case punti(3)

            Case "0 " & StoryScenes.GetEventText(4)
                StoryScenes.StartBethlehemScene()

            Case "1 " & StoryScenes.GetEventText(4)
                StoryScenes.StartWritingScene()


            Case "0 " & StoryScenes.GetEventText(5)
                StoryScenes.StartFishingScene()


            Case "1 " & StoryScenes.GetEventText(5)
                StoryScenes.StartHousesScene()

            Case "0 " & StoryScenes.GetEventText(6)
                GospelScenes.ShowCrossScene()

            Case "1 " & StoryScenes.GetEventText(6)
                GospelScenes.StartRomansScene()


            Case "0 " & StoryScenes.GetEventText(7)
                GospelScenes.ShowResurrectionScene()


            Case Else
                GospelScenes.EndGameScene()

        End Select


        ' Flag 0 becomes 1, so the next pass plays the same level's second scene; on flag 1,
        ' treCORRE runs instead.
        If GetWord(punti(3), 1) = "1" Then
            treCORRE("")
        Else
            punti(3) = "1 " & punt3()
        End If
        ' This runs on every path, so each pass plays whatever punti(3) holds after the step
        ' above.
        DIvita()
    End Sub
    ''' <summary>
    ''' Skipped while PROVA is visible or the score is above 999; andare lays out the question, and
    ''' ShowMenu leaves the answer in lettera.
    ''' </summary>
    Public Sub AskHelpQuestion()
        If My.Forms.MainForm.PROVA.Visible = True Or Val(punti(4)) > 999 Then
        Else
            contVIS(0)
            My.Forms.MainForm.StatusLabels(0).Text = "Will you do a helping or prayer thing in your own time?"
            My.Forms.MainForm.ActionButtons(0).Text = "Yes      <<CLICK  HERE"
            My.Forms.MainForm.ActionButtons(1).Text = "No      <<CLICK  HERE"
            My.Forms.MainForm.ActionButtons(2).Text = "What is it?                      "

            andare(0, 2, 0)
            ShowMenu()

            ' A value of 1 ends the program through End. A value of 2 explains and asks again, and
            ' 1000, the value SCHIOCCwisd leaves, shows the score list and asks again. Any other
            ' value falls through, and the hidden controls are restored.
            Select Case lettera
                Case 1
                    ShowMessage("Start over.")
                    End

                Case 2
                    ShowMessage("IN YOUR OWN TIME, DO SOMETHING YOU ARE NOT ALREADY DOING.   For example:-   Letter to sick person;      Each day pray for poor as you walk into school;      Extra recycling;      Go to mass.")
                    AskHelpQuestion()

                Case 1000
                    mostraPUNTI()
                    AskHelpQuestion()

            End Select
            contVIS(-1)
        End If
    End Sub
    Public Sub contVIS(i As Int32)
        My.Forms.MainForm.CONTRLS.Visible = i
        My.Forms.MainForm.wisdom.Visible = i
    End Sub
    ''' <summary>
    ''' boA and boW are the first and last ActionButtons to show, and caA is the StatusLabels index;
    ''' a boA above 100 selects picture mode, where QUAqua gets boA - 460 and buttons are shown from
    ''' 0.
    ''' </summary>
    Public Sub andare(boA As Int32, boW As Int32, caA As Int32)
        cuor27()
        My.Forms.MainForm.StatusLabels(4).Text = punti(4)
        My.Forms.MainForm.basso.Text = ""
        ' The bottom box lists the six ultimo6 entries, each without its first word, one per line.
        For _counterI = 1 To 6
            Dim sBAS As String

            sBAS = ultimo6(_counterI)
            sBAS = RemoveFirstWord(sBAS)

            My.Forms.MainForm.basso.Text = My.Forms.MainForm.basso.Text & sBAS & _lineBreak
        Next

        Dim bo As Single, bG As Int32, bbA As Int32, bbW As Int32

        ' Widths are recomputed only when boA is 0 or in picture mode; other calls keep the
        ' earlier widths.
        If boA = 0 Or boA > 100 Then
            bo = 0

            For bG = 0 To boW
                Dim le As Single

                le = Len(My.Forms.MainForm.ActionButtons(bG).Text)
                ' The scan from the right stops at the first non-space, so le - _counterI + 1 is
                ' the length without trailing spaces. "What is it?" with padding gives 11, and an
                ' empty or all-space text gives 0, which the floor of 5 raises.
                For _counterI = 1 To le
                    If Asc(Right(My.Forms.MainForm.ActionButtons(bG).Text, _counterI)) <> 32 Then Exit For
                Next _counterI
                If le - _counterI + 1 > bo Then bo = le - _counterI + 1
                If bo < 5 Then bo = 5
            Next

            ' Scales above 1 get half their excess added again; _scaleX 1.4 with 20 characters
            ' gives (3.44 + 165) * 1.6, about 269.5.
            WidthBoost = (_scaleX - 1) / 2
            If _scaleX < 1 Then WidthBoost = 0
            For _counterI = 0 To boW
                My.Forms.MainForm.ActionButtons(_counterI).Width = (3.44 + bo * 8.25) * (_scaleX + WidthBoost)
            Next
        End If


        ' The previous layout is hidden using the old bottA, bottW and campoA; if it was in
        ' picture mode, QUAqua is reset with soleN, and the level label and sun return.
        bbA = bottA
        If bottA > 100 Then
            bbW = soleN()
            QUAqua(0, bbW)
            My.Forms.MainForm.StatusLabels(5).Visible = True
            My.Forms.MainForm.SunPictures(5).Visible = True
            bbA = 0
        End If
        My.Forms.MainForm.StatusLabels(campoA).Visible = False
        For _counterI = bbA To bottW
            My.Forms.MainForm.ActionButtons(_counterI).Visible = False
        Next

        ' The new layout is stored before it is shown, so the next call can hide it.
        bottA = boA
        bottW = boW


        campoA = caA

        bbA = bottA
        If boA > 100 Then
            QUAqua(0, boA - 460)
            fame0()
            My.Forms.MainForm.StatusLabels(5).Visible = False
            My.Forms.MainForm.SunPictures(5).Visible = False
            bbA = 0
        End If

        Dim t As String

        ' goNEXT on the last button's text, or a leading "-1" word in StatusLabels(0), puts the
        ' fiumi(999) marker beside button 0 (button 1 when the last index is above 9) and colours
        ' the buttons like giallo(0); inse1 reads this marker's position.
        t = UCase(My.Forms.MainForm.ActionButtons(bottW).Text)
        If goNEXT(t) Or GetWord(My.Forms.MainForm.StatusLabels(0).Text, 1) = "-1" Then
            My.Forms.MainForm.fiumi(999).Left = 82.53 * _scaleX + My.Forms.MainForm.ActionButtons(0).Width
            If bottW > 9 Then My.Forms.MainForm.fiumi(999).Left = 53.65 * _scaleX + My.Forms.MainForm.ActionButtons(1).Width

            For _counterI = 0 To bottW
                My.Forms.MainForm.ActionButtons(_counterI).BackColor = My.Forms.MainForm.giallo(0).BackColor
            Next
        Else
            My.Forms.MainForm.fiumi(999).Left = -9999

            For _counterI = 0 To bottW
                My.Forms.MainForm.ActionButtons(_counterI).BackColor = My.Forms.MainForm.BackColor
            Next
        End If
        ' The "-1" word serves only as a flag and is stripped after the test above reads it.
        If GetWord(My.Forms.MainForm.StatusLabels(0).Text, 1) = "-1" Then My.Forms.MainForm.StatusLabels(0).Text = RemoveFirstWord(My.Forms.MainForm.StatusLabels(0).Text)

        My.Forms.MainForm.StatusLabels(campoA).Visible = True
        For _counterI = bbA To bottW
            My.Forms.MainForm.ActionButtons(_counterI).Visible = True
        Next
    End Sub
    ''' <summary>
    ''' Returns 1 to 4 for the level matching event text 4 to 7; with no match the loop leaves 5,
    ''' which is clamped to 4, and event text 6 gives 3.
    ''' </summary>
    Public Function soleN() As Int32
        For _counterI = 1 To 4
            If punt3() = StoryScenes.GetEventText(Int(_counterI + 3)) Then Exit For
        Next
        If _counterI > 4 Then _counterI = 4

        soleN = _counterI
    End Function
    ''' <summary>
    ''' The label is widened fivefold while the message is up, and integer division restores its
    ''' width.
    ''' </summary>
    Public Sub SCHIOCCanim(i As Int32)

        My.Forms.ScreenForm.AnimLabels(i).Width = My.Forms.ScreenForm.AnimLabels(i).Width * 5

        ShowMessage("Buzz, buzz ...")

        My.Forms.ScreenForm.AnimLabels(i).Width = My.Forms.ScreenForm.AnimLabels(i).Width \ 5

    End Sub
    Public Sub SCHIOCCbass1()
        ' The list runs its own wait; the menu waiting underneath goes on waiting.
        Dim waiting As Integer = lettera
        mostraPUNTI2()
        lettera = waiting
    End Sub
    ''' <summary>
    ''' andare hides StatusLabels(5) in picture mode and shows it otherwise, which tells a level
    ''' picture from a question hint.
    ''' </summary>
    Public Sub SCHIOCCquad0(i As Int32)
        If My.Forms.MainForm.StatusLabels(5).Visible Then
            ShowFormattedMessage("This picture is for the level you are on >>> " & punt3() & ".")
        Else
            ShowFormattedMessage("This picture is a hint for the question.")
        End If
    End Sub
    ''' <summary>
    ''' Indices from 5 up are answered as picture clicks through SCHIOCCquad0.
    ''' </summary>
    Public Sub SCHIOCCsole(i As Int32)
        If i < 5 Then
            ShowFormattedMessage("The sun shows the season you are up to >>>" & punt3() & ".")
        Else
            SCHIOCCquad0(999)
        End If
    End Sub
    Public Sub SCHIOCCbisc()
        ShowFormattedMessage("This lizard is saying you made it to a new level.")
    End Sub
    Public Sub SCHIOCCwisd()
        ' The menu waiting underneath takes 1000 and redraws itself, rather than this menu's pick.
        facile() : lettera = 1000
    End Sub
    Public Sub SCHIOCCcuor(i As Int32)
        If i < 4 Then
            ShowFormattedMessage("This is your beating heart.   If this goes down you die.")
        Else
            ShowFormattedMessage("These pictures are your score.")
        End If
    End Sub
    ''' <summary>
    ''' Tree 77 moves as tree 76; the tree steps diagonally by comi minus a random share of tCOMINC
    ''' and is hidden within 35.8 scaled units of hunter on both axes. lettera gets 1001 if hunter
    ''' is left of it, 1000 if right, 1003 if above, 1002 if below; ties between the axes count as
    ''' vertical.
    ''' </summary>
    Public Sub muovaALB(i As Int32)
        If i = 77 Then i = 76
        _counterK = comi - RandomInt(tCOMINC)
        My.Forms.bf.alberi(i).Top = My.Forms.bf.alberi(i).Top + _counterK * _scaleY
        My.Forms.bf.alberi(i).Left = My.Forms.bf.alberi(i).Left + _counterK * _scaleX

        _counterJ = 35.8 * _scaleX
        If Math.Abs(My.Forms.bf.hunter.Left - My.Forms.bf.alberi(i).Left) < _counterJ And Math.Abs(My.Forms.bf.hunter.Top - My.Forms.bf.alberi(i).Top) < _counterJ Then
            My.Forms.bf.alberi(i).Visible = False
        End If

        If Math.Abs(My.Forms.bf.hunter.Left - My.Forms.bf.alberi(i).Left) > Math.Abs(My.Forms.bf.hunter.Top - My.Forms.bf.alberi(i).Top) Then
            If My.Forms.bf.hunter.Left < My.Forms.bf.alberi(i).Left Then
                lettera = 1001
            Else
                lettera = 1000
            End If
        Else
            If My.Forms.bf.hunter.Top < My.Forms.bf.alberi(i).Top Then
                lettera = 1003
            Else
                lettera = 1002
            End If
        End If

        ' While bf.prova is visible, the tree is placed by hand through two InputBox prompts; a
        ' first answer that Val reads as 0 turns bf.prova off.
        If My.Forms.bf.prova.Visible Then
            ShowMessage("blocato sara'   BLOCATO + input")
            If _scaleY <> 1 Then
                MsgBox("NON FUNZIONA FUORI DI GX = 1")
            End If

            _counterK = Val(InputBox(Str(i) & "albero   att+    ,0 per bf.prova.v=0    , 1 per fare solo su+"))
            If _counterK = 0 Then My.Forms.bf.prova.Visible = False
            My.Forms.bf.alberi(i).Left = My.Forms.bf.alberi(i).Left + _counterK

            My.Forms.bf.alberi(i).Top = My.Forms.bf.alberi(i).Top + Val(InputBox(Str(i) & "albero   su+ "))


        End If
    End Sub
    Public Function punt3() As String
        punt3 = RemoveFirstWord(punti(3))
    End Function
    ''' <summary>
    ''' Later tests override earlier ones, so DirectionButtons(1) gives case 6 even when ride
    ''' buttons show; case 1 applies only when neither form is visible and andare has put fiumi(999)
    ''' on screen.
    ''' </summary>
    Public Sub inse1()
        _counterI = 0

        If My.Forms.bf.Visible Then _counterI = 2
        If My.Forms.ScreenForm.Visible Then
            _counterI = 3
            If My.Forms.ScreenForm.RideButtons(4).Visible Or My.Forms.ScreenForm.RideButtons(8).Visible Then
                _counterI = 4
                If My.Forms.ScreenForm.RideButtons(4).Text = "Spear..." Then
                    _counterI = 5
                End If

            End If
            If My.Forms.ScreenForm.DirectionButtons(1).Visible Then _counterI = 6
        End If

        If _counterI = 0 And My.Forms.MainForm.fiumi(999).Left > -9999 Then
            _counterI = 1
        End If

        Dim s As String
        Select Case _counterI
            Case 1
                s = "Explore a couple of the choices, then click '" + My.Forms.MainForm.Quit(0).Tag + " " + My.Forms.MainForm.Quit(1).Tag + "...'."
            Case 2
                s = "Keep clicking trees or hills."
                If My.Forms.bf.botto(1000).Visible Then s = "USE  MOUSE.   Keep doing  'Up', 'Down', '<--', '-->'."

            Case 3
                s = "Read what is said, and then click the pictures."
            Case 4
                s = "Mouse-click the YELLOW  '<--'  or  '-->'"
            Case 5
                s = "DON'T move if he looks at you.  Wait, wait, wait, and do ONE move as soon as he looks away.  Be VERY careful."
            Case 6
                s = "Mouse-click the YELLOW  '<--' ,  '-->' ,   'Up'  or  'Down'"
            Case Else
                s = "Read the whole page, and then click one of the choices."
        End Select

        ShowMessage(s)
    End Sub
    ''' <summary>
    ''' MsgBox style 4 is Yes/No, and 6 is Yes; each help page slides in while a message waits and
    ''' then back out, stopping at the first page shorter than comi characters.
    ''' </summary>
    Public Sub inse2()
        If My.Forms.bf.Visible Then
            ShowMessage("The blinking eyes and mouth")
        Else
            If MsgBox("Do you want to read the long teacher's help?", 4, Chr(164)) = 6 Then
                For _counterI = 1 To 8
                    If Len(My.Forms.MainForm.HelpPageBoxes(_counterI).Text) < comi Then Exit For
                    My.Forms.MainForm.HelpPageBoxes(_counterI).Left = 0
                    ShowMessage("Click here to go on...")
                    My.Forms.MainForm.HelpPageBoxes(_counterI).Left = -FarOffScreen

                Next
            End If
        End If
    End Sub


End Module
