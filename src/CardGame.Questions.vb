' These routines put questions, choices and level changes onto the main form's shared
' ActionButtons and StatusLabels, wait through ShowMenu or menu2 for the player's pick, and then
' branch on the chosen button index held in lettera. Question text comes as one '@'-separated
' string: the prompt first, then the answers. ShowQuestion shuffles the answers and asks again
' after a wrong pick, while ShowChoiceMenu turns a two-button pick into a truth value. treCORRE
' moves to the next season stored in punti(3), runs the biscia animation through bisciaCORRE, and
' shows the matching sun through ShowCurrentSun. Loop counters _counterI and _counterJ are
' module-wide fields, so a routine looping on one must not call another that loops on the same
' one.
Partial Module CardGame

    ''' <summary>
    ''' Counts the choices that had another goNEXT-matching button visible beside the chosen one.
    ''' CheckExploreWarning warns while it is below 1 and resets it to 0 when it passes.
    ''' </summary>
    Public ExploreCount%

    Public WidthBoost#

    Public Sub VUOLEstagionePunti()
        My.Forms.MainForm.StatusLabels(0).Text = "Which level?"

        For i = 0 To 3
            ' Buttons 2i and 2i+1 share event text i+4 and differ only by the a/b suffix, so each
            ' pair names one season in two variants.
            My.Forms.MainForm.ActionButtons(i * 2).Text = StoryScenes.GetEventText(Val(i) + 4) & ",            a"
            My.Forms.MainForm.ActionButtons(i * 2 + 1).Text = StoryScenes.GetEventText(Val(i) + 4) & ",            b"
        Next
        andare(0, 7, 0)
        contVIS(0)
        menu2()
        _pendingText = "0 "
        ' The parity of the pick selects the variant: an odd pick is lowered to its even partner
        ' and marks the score line with "1 ", an even pick keeps "0 ".
        If Not IsEvenValue(lettera) Then
            lettera = lettera - 1
            _pendingText = "1 "
        End If
        ' For example, pick 5 becomes 4 with prefix "1 ", and 4/2+4 selects event text 6, the same
        ' text shown on buttons 4 and 5.
        punti(3) = _pendingText & StoryScenes.GetEventText(Val(lettera) / 2 + 4)

        ' NONBISCIA skips treCORRE's animated level change, so the punti(3) set here is not
        ' overwritten.
        treCORRE("NONBISCIA")
        contVIS(-1)
    End Sub

    Public Sub facile()
        My.Forms.MainForm.StatusLabels(0).Text = "Reading level..."
        My.Forms.MainForm.ActionButtons(0).Text = "Easy                      "
        My.Forms.MainForm.ActionButtons(1).Text = "Hard                      "
        My.Forms.MainForm.ActionButtons(2).Text = "Slow down rushing"
        andare(0, 2, 0)
        menu2()
        Select Case lettera
            Case 0
                If (CheckChallenge() <> 0) Then
                    My.Forms.MainForm.wisdom.Text = "Reading:- easy"
                    ' Easy writes "FACILE" into the _savedLines slot at index comi and saves; hard
                    ' writes "N", resets punti(2) to "0 0" and calls cuore(190, 190).
                    _savedLines(comi) = "FACILE"
                    salva("SCRIVE")
                End If
            Case 1
                If Not CheckChallenge() Then
                    My.Forms.MainForm.wisdom.Text = "Reading:- challenge"
                    _savedLines(comi) = "N"
                    salva("SCRIVE")
                    punti(2) = "0 0"
                    cuore(190, 190)
                End If
            Case 2
                rushing()

            Case 1000
                ' Unlike ShowQuestion, this shows the Controls menu without asking the level
                ' again.
                mostraPUNTI()
        End Select
    End Sub
    Public Sub SCHIOCCrifr()

    End Sub
    Public Sub ShowCurrentSun()
        ' All four suns are parked off screen before only the one given by soleN() is moved back
        ' into view.
        For _counterK = 1 To 4
            My.Forms.MainForm.SunPictures(_counterK).Left = -999
        Next
        My.Forms.MainForm.SunPictures(soleN()).Left = 5.9 * _scaleX
    End Sub
    Public Sub chiude() 'IT CHIUDE LE CHIAVI!!!
        Dim T!
        T = 104.3 * _scaleY
        For _counterI = 0 To 19
            My.Forms.MainForm.ActionButtons(_counterI).Visible = False
            My.Forms.MainForm.ActionButtons(_counterI).Text = ""
            My.Forms.MainForm.ActionButtons(_counterI).Height = 34 * _scaleY
            ' Buttons below index comi stack in a left column 40 units apart. Each later button
            ' sits in a right column level with the button comi places before it. With comi = 5,
            ' buttons 5 and 10 both copy button 0's top. The ascending loop places the partner
            ' before it is copied.
            If _counterI < comi Then
                My.Forms.MainForm.ActionButtons(_counterI).Left = 49.5 * _scaleX
                My.Forms.MainForm.ActionButtons(_counterI).Top = T
                T = T + 40 * _scaleY
            Else
                My.Forms.MainForm.ActionButtons(_counterI).Left = 275.1 * _scaleX
                My.Forms.MainForm.ActionButtons(_counterI).Top = My.Forms.MainForm.ActionButtons(_counterI - comi).Top
            End If
        Next
        contVIS(-1)
    End Sub
    Public Sub fame1()
        _counterJ = Val(punti(4))
        ' Only 200 to 499 and 500 to 999 act; any other value of punti(4) leaves the layout
        ' unchanged.
        Select Case _counterJ
            Case 200 To 499
                My.Forms.MainForm.StatusLabels(8).Top = 26.9 * _scaleY
                My.Forms.MainForm.StatusLabels(8).Left = 192.57 * _scaleX
            Case 500 To 999
                fame0()
        End Select
    End Sub

    Public Sub fame0()
        ' Raises the score to at least 500, so a later fame1 call lands in its 500 to 999 branch.
        If Val(punti(4)) < 500 Then
            punti(4) = "500"
        End If
        My.Forms.MainForm.quadri(0).Left = 495.2 * _scaleX
        My.Forms.MainForm.StatusLabels(8).Left = FarOffScreen
        If My.Forms.MainForm.basso.Left < 0 Then
            My.Forms.MainForm.basso.Left = 263.5 * _scaleX
        End If
        My.Forms.MainForm.bass1.Left = 440.2 * _scaleX
    End Sub
    Public Sub ShowQuestion(ByVal n$)
        If Left(n, 1) = "@" Then n = " " & n
        Dim vaiqua$
        Dim testo$()
        Dim i%, iPUa%
        Dim IjAK%, nn%, CANTA%
        Dim pregiudizio$, tuttaDOMANDA$
        Do
            ' The ReDim clears every slot on each retry, so text from a rejected layout never
            ' carries over.
            ReDim testo(13)
            i = 1
            iPUa = i
            Do
                If Mid(n, i, 1) <> "@" Then
                    testo(iPUa) = testo(iPUa) & Mid(n, i, 1)
                Else
                    iPUa = iPUa + 1
                End If
                i = i + 1
            Loop Until i > Len(n) Or iPUa > 6
            For _counterI = 0 To 6
                ' A field with no first word is emptied, which makes a blank-only field count as
                ' missing.
                If GetWord(testo(_counterI), 1) = "" Then testo(_counterI) = ""
            Next
            IjAK = 2
            nn = 1
            CANTA = 0
            _textBuffer = ""
            ' By default testo(2) goes on button 0, testo(3) on button 1 and testo(4) on button 2.
            ' Each branch moves testo(2), the answer tested as CANTA, to another button and puts a
            ' prefix before the prompt.
            If (testo(4) = "" And Rnd() < 0.5) Then
                IjAK = 2
                nn = 0
                CANTA = 1
                _textBuffer = Chr(164) & "   "
            Else
                If Rnd() < 0.66 Then
                    IjAK = 1
                    nn = 0
                    CANTA = 2
                    _textBuffer = Chr(164) & "   "
                    If Rnd() < 0.5 Then
                        IjAK = 0
                        nn = 2
                        CANTA = 1
                        _textBuffer = Chr(164) & "       "
                    End If
                End If
            End If
            tuttaDOMANDA = testo(2)
            pregiudizio = UCase(Left(tuttaDOMANDA, 1))
            tuttaDOMANDA = Right(tuttaDOMANDA, Len(tuttaDOMANDA) - 1)
            testo(9) = "Not right"
            testo(10) = pregiudizio & tuttaDOMANDA 'FALSA
            testo(11) = "No"
            testo(12) = "No.   " & pregiudizio & tuttaDOMANDA
            testo(13) = "Try again"
            vaiqua = testo(5)
            ' Without a custom reply, one of the canned replies stored above is picked at index
            ' RandomInt(5)+8.
            If vaiqua = "" Then vaiqua = testo(RandomInt(5) + 8)
            If Rnd() < 0.5 Then
                For _counterI = 2 To 4
                    testo(_counterI) = "    " & testo(_counterI)
                Next
            End If

            My.Forms.MainForm.StatusLabels(0).Text = _textBuffer & testo(1)
            My.Forms.MainForm.ActionButtons(CANTA).Text = testo(2)
            My.Forms.MainForm.ActionButtons(nn).Text = testo(3)
            My.Forms.MainForm.ActionButtons(IjAK).Text = testo(4)
            ' If button 0 or 1 ended up blank, for example when testo(4) is empty but landed on
            ' button 1, the jump to esci repeats the whole draw.
            For _counterI = 0 To 1
                If GetWord(My.Forms.MainForm.ActionButtons(_counterI).Text, 1) = "" Then GoTo esci
            Next
            Exit Do
esci:
        Loop

        andare(0, 2, 0)
        If (GetWord(My.Forms.MainForm.ActionButtons(2).Text, 1) = "") Then My.Forms.MainForm.ActionButtons(2).Visible = False
        ShowMenu()
        Select Case lettera
            Case IjAK, nn
                ' A wrong pick shows the reply, moves the buttons 600 units down and back, then
                ' asks the same string again with a new layout.
                ShowBoomMessage(vaiqua)
                For _counterI = 0 To 2
                    My.Forms.MainForm.ActionButtons(_counterI).Top = My.Forms.MainForm.ActionButtons(_counterI).Top + 600 * _scaleY
                Next
                For _counterI = 0 To 2
                    My.Forms.MainForm.ActionButtons(_counterI).Top = My.Forms.MainForm.ActionButtons(_counterI).Top - 600 * _scaleY
                Next
                ShowQuestion(n)
            Case CANTA
                If testo(6) <> "" Then risultato("", testo(6))
            Case 1000
                mostraPUNTI()
                ShowQuestion(n)
        End Select
    End Sub

    Public Function ShowChoiceMenu(ByVal n$) As Single
        ' Here the first character is always appended before the '@' test, so a leading '@' would
        ' land in the prompt. The added space takes its place so the '@' is skipped as a
        ' separator.
        If Left(n, 1) = "@" Then n = " " & n
        Dim testo$(), i%, j%
        ReDim testo(13)
        i = 1
        j = 1
        Do
            testo(j) = testo(j) & Mid(n, i, 1)
            i = i + 1
            If Mid(n, i, 1) = "@" Then
                j = j + 1
                i = i + 1
            End If
        Loop Until i > Len(n) Or j > 6
        My.Forms.MainForm.StatusLabels(0).Text = testo(1)
        My.Forms.MainForm.ActionButtons(0).Text = testo(2)
        My.Forms.MainForm.ActionButtons(1).Text = testo(3)

        andare(0, 1, 0)
        ShowMenu()
        ' A choice of 1000 shows the Controls menu, then asks this question again.
        If lettera = 1000 Then mostraPUNTI() : ShowChoiceMenu = ShowChoiceMenu(n) : Exit Function
        ' Not on an Integer is bitwise, so this returns -1 when lettera is 0 (first button) and 0
        ' when it is 1.
        ShowChoiceMenu = Not (0 - lettera)
        Exit Function
    End Function


    Public Function CheckExploreWarning%()
        Dim risposta%
        ' The warning path returns 0 and keeps the count. Only the passing path resets
        ' ExploreCount and returns -1.
        If ((ExploreCount < 1) And CheckChallenge()) Then
            risposta = MsgBox("  ...oops!        Explore a couple", MsgBoxStyle.OkOnly, "Y O U    G E T    W E A K E R ...")
            CheckExploreWarning = 0
            Exit Function
        End If
        ExploreCount = 0
        CheckExploreWarning = -1
    End Function
    Public Function goNEXT(ByVal n$) As Boolean
        ' True only when the first two words of n equal the Tags of Quit(0) and Quit(1) in that
        ' order.
        If (GetWord(n, 1) = My.Forms.MainForm.Quit(0).Tag) And (GetWord(n, 2) = My.Forms.MainForm.Quit(1).Tag) Then goNEXT = True Else goNEXT = False
        Exit Function
    End Function
    Public Sub RunWiggleChoice()
        SplashRivers(tCOMINC)
        ' The first button makes ShowChoiceMenu return -1, which If treats as true, so only
        ' "Wiggle some pictures" runs anmFIUM.
        If ShowChoiceMenu("(Does not matter)@Wiggle some pictures@No thanks                 ") Then anmFIUM()
    End Sub

    Public Sub bottoneSCIELTO()
        ' Each chosen button adds 3 to punti(4). Str gives the new value back as text, which Val
        ' reads again next time.
        punti(4) = Str(Val(punti(4)) + 3)
        If Val(My.Forms.MainForm.StatusLabels(6).Text) > 130 Then
            cuore(-5, -5)
        Else
            cuore(-4, -4)
        End If
        _counterJ = 0
        For _counterI = 2 To 20
            Dim y$
            y = UCase(My.Forms.MainForm.ActionButtons(Int(_counterI)).Text)
            ' ExploreCount grows when another visible button besides the chosen one passes goNEXT.
            If ((lettera <> _counterI) And My.Forms.MainForm.ActionButtons(_counterI).Visible And goNEXT(y) = True) Then _counterJ = 1

        Next
        ' The flag caps the increase at one per choice, however many buttons match.
        If _counterJ Then ExploreCount = ExploreCount + 1
        Exit Sub
    End Sub
    ''' <summary>
    ''' With ALTO, sprites 3 and 4 start near the top and move down; otherwise sprites 1 and 2 start
    ''' low and move up. Both move left by alfa each step. With _scaleX = 1, Int(580*Rnd()) = 300
    ''' and alfa = 62, Left runs 475.2, 413.2 down to 41.2, then becomes -20.8 and the loop stops
    ''' after 8 positions.
    ''' </summary>
    Public Sub bisciaCORRE(ByVal ALTObasso$)
        Dim v!, verso%
        My.Forms.MainForm.StatusLabels(0).Text = Chr(164)
        Dim h!, alfa!, dePASSSO!, i%, p%, k%
        dePASSSO = 1.24 * _scaleX
        v = dePASSSO * Int(580 * Rnd()) + 103.2
        alfa = dePASSSO * (40 + Int(50 * Rnd()))
        If ALTObasso = "ALTO" Then
            h = dePASSSO * 15
            i = 3
            p = 4
            verso = -1
        Else
            h = dePASSSO * 442
            i = 1
            p = 2
            verso = 1
        End If
        Dim f!
        f = 0.5
        For _counterI = 1 To 12
            My.Forms.MainForm.biscia(i).Top = h
            My.Forms.MainForm.biscia(i).Left = v
            v = v - alfa
            If (v < -13.8) And (_counterI > 5) Then Exit For
            h = h - (verso * alfa)
            ' At step 5, sprites i and p swap places four times at the next position, then both
            ' end off screen until sprite i is placed again.
            If _counterI = 5 Then
                f = 0.000001
                My.Forms.MainForm.biscia(i).Top = h
                My.Forms.MainForm.biscia(p).Top = h
                For k = 1 To 4
                    My.Forms.MainForm.biscia(p).Left = -999
                    My.Forms.MainForm.biscia(i).Left = v
                    My.Forms.MainForm.biscia(i).Left = -999
                    My.Forms.MainForm.biscia(p).Left = v
                Next
                My.Forms.MainForm.biscia(p).Left = -999
            End If
        Next
        For _counterI = 1 To 4
            My.Forms.MainForm.biscia(_counterI).Left = -999
        Next
    End Sub

    Public Sub treCORRE(ByVal nonBISCIA$)
        Dim committente$(3)
        committente(1) = "See all your score?@Yes                      @No, I'm in a hurry!"
        committente(2) = "See all you've done?@Yes, cool!@No          "
        committente(3) = "List all you did?@Yes            @No   thanks"
        If nonBISCIA <> "NONBISCIA" Then
            ' The score listing is offered only when punti(5) has a first word, and the first
            ' button runs mostraPUNTI2.
            If GetWord(punti(5), 1) <> "" Then If ShowChoiceMenu(committente(RandomInt(3))) Then mostraPUNTI2()
            My.Forms.MainForm.quadri(0).Left = 814.99 * _scaleX 'effetto speciale morbidezza di levarsi dall'angolo.. solo grafico
            My.Forms.MainForm.SunPictures(5).Visible = False
            For _counterI = 0 To StoryScenes.GetValueText(17)
                My.Forms.MainForm.ActionButtons(_counterI).Visible = False 'chiude le chiavi nella tasca, tanto non servono piu
            Next
            Dim CONDUEoGIALLE%
            ' One or two low runs are followed by two or one high runs, always three in total.
            If Rnd() > 0.5 Then CONDUEoGIALLE = 2 Else CONDUEoGIALLE = 1
            For _counterJ = 1 To CONDUEoGIALLE
                bisciaCORRE("BASSO")
            Next
            For _counterJ = 1 To 3 - CONDUEoGIALLE
                bisciaCORRE("ALTO")
            Next
            For _counterJ = 1 To 2
                My.Forms.MainForm.biscia(_counterJ).Top = 999
            Next

            Dim fffkj!
            fffkj = 0.000001
            My.Forms.MainForm.biscia(3).Left = -999
            For _counterJ = 1 To 10
                My.Forms.MainForm.biscia(2).Left = -999
                My.Forms.MainForm.biscia(1).Left = 694.6 * _scaleX
                My.Forms.MainForm.biscia(1).Left = -999
                My.Forms.MainForm.biscia(2).Left = 694.6 * _scaleX

            Next

            ' Seasons cycle from 1 to 4. After season 4 comes 1, whose punti(3) text is event text
            ' 4.
            _counterI = soleN() + 1 : If _counterI = 5 Then _counterI = 1
            punti(3) = "0 " & StoryScenes.GetEventText(_counterI + 3)

            My.Forms.MainForm.StatusLabels(5).Visible = False
            contVIS(0)
            ' The Else belongs to the inner If, so neither message appears when punti(5) is empty.
            If GetWord(punti(5), 1) <> "" Then If Rnd() > 0.77 Then ShowMenuMessage("YOU MADE IT TO THE NEXT LEVEL        " & punt3()) Else ShowBoomMessage("1 NEW  LEVEL    " & punt3())
            contVIS(-1)
            For _counterI = 1 To 4
                My.Forms.MainForm.biscia(_counterI).Left = -999
            Next
            My.Forms.MainForm.quadri(0).Left = 495.2 * _scaleX
            My.Forms.MainForm.StatusLabels(5).Visible = True

        End If
        ShowCurrentSun()
        Dim qualePALLINO%
        qualePALLINO = soleN()
        giallo3(0)
        _counterJ = 0.8 * _scaleX

        Dim sinistr!
        ' The label is moved off screen while RowLabel is hidden and then returned to its saved
        ' Left, so its position is unchanged afterwards.
        sinistr = My.Forms.MainForm.StatusLabels(campoA).Left
        My.Forms.MainForm.StatusLabels(campoA).Left = -FormSize
        My.Forms.MainForm.RowLabel.Visible = False
        My.Forms.MainForm.StatusLabels(campoA).Left = sinistr
        My.Forms.MainForm.RowLabel.Visible = True
        giallo3(-1)
        pitture(qualePALLINO)
    End Sub

End Module
