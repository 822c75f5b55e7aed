' Lets the player type up to three question menus into the saved-lines buffer, play each one back
' to keep or wipe it, and then save them; it also runs a timed two-lane race along a track of
' squares. TREcarte copies the carta1 answer slots into _savedLines at positions found by
' FieldIndex. cavallo drives the race loop, and ProcessMove sends each move code to sinistra,
' destra, corri or ferma, all of which step through GOcard. The race state is shared: pros is the
' square, strada the lane, bastanza the tick count (or 999 on arrival) and prestto the fast flag.
' nuovaSTRADA keeps lane 0 tied to buttons 1-4 being visible.
Partial Module CardGame


    ''' <summary>
    ''' With dif = 0 the level stays 3, no instructions appear, menu 1 is typed without asking and
    ''' menus 2 and 3 are skipped. Any other dif lets the player pick the level and asks before each
    ''' menu.
    ''' </summary>
    Sub TREcarte(ByVal dif As Integer)

        Dim d1 As String, d2 As String, d3 As String, d4 As String, d5 As String, d6 As String
        Dim var As Integer = 3
        If dif <> 0 Then
            ' caricaN fills the label only when its first word is empty, so a name already shown
            ' is kept.
            If GameModule.GetWord(MainForm.StatusLabels(7).Text, 1) = "" Then
                MainForm.StatusLabels(7).Text = caricaN()
                MainForm.StatusLabels(7).Visible = True
            End If

            var = ChooseLevel()
            d1 = "New qs in level  '" & StoryScenes.GetEventText(var + 3) & "'        S  T  E  P  S :-"
            d2 = "Type in menu1?[yes/no/cancel]  Type menu2? Type menu3?"
            d6 = "       ...[type question/ right answer/ wrong/ hints for a wrong]"
            d3 = "       ...menu 3 is [type title/ explore items/ response to item]"
            d4 = "Then play each menu [with pink buttons]"
            d5 = "K E E P   T H A T   M E N U?   [Yes/No]      'No' deletes that menu."
            ' HelpPageBoxes(0).Text is placed between the step lines, and its repeats give the
            ' spacing of the instructions.
            MainForm.column1.Text = d1 & MainForm.HelpPageBoxes(0).Text & MainForm.HelpPageBoxes(0).Text & MainForm.HelpPageBoxes(0).Text & MainForm.HelpPageBoxes(0).Text & d2 & MainForm.HelpPageBoxes(0).Text & d6 & MainForm.HelpPageBoxes(0).Text & d3 & MainForm.HelpPageBoxes(0).Text & _
                MainForm.HelpPageBoxes(0).Text & MainForm.HelpPageBoxes(0).Text & d4 & MainForm.HelpPageBoxes(0).Text & MainForm.HelpPageBoxes(0).Text & MainForm.HelpPageBoxes(0).Text & d5
            MainForm.column1.Visible = True
            GameModule.ShowMessage("There are 3 menus for your data;" & GameModule._lineBreak & "2 are right and wrong menus and the third is an explore menu (all right).")
            GameModule.ShowMessage("Click 'Cancel' to keep your old data.")
        End If

        Dim b As Integer, z As String, c As Integer, i As Integer

        ' WidthBoost is used here as a flag: -1 means type menu 1, 0 means skip it. It stays -1 only
        ' when dif = 0 or the player answers Yes.
        WidthBoost = -1
        If dif = 0 Then GoTo 1
        If MsgBox("Type in menu 1?", MsgBoxStyle.YesNoCancel, Chr(164)) = MsgBoxResult.Yes Then GoTo 1
        WidthBoost = 0
1:

        If WidthBoost <> 0 Then
            domanda("question", 1)
            giusto(2)
            sbaglio(4, "", dif)
            cancella()
            ' Each menu has two slots from FieldIndex: "ME" holds the typed text and "M" holds the
            ' option lines. The ME block from b - comi to b + comi - 1 is blanked first, so no
            ' text from an older menu at this level survives. Menu 1 puts carta1(1) at b,
            ' carta1(4) at b+1 and carta1(2) at b+2.
            b = FieldIndex("ME", 1, var)
            For i = b - comi To b + comi - 1
                GameModule._savedLines(i) = " "
            Next
            GameModule._savedLines(b) = carta1(1)
            GameModule._savedLines(b + 2) = carta1(2)
            GameModule._savedLines(b + 1) = carta1(4)
            b = FieldIndex("M", 1, var)
            ' The leading digit matches the number of option lines written: 2 here and 3 in menu
            ' 2.
            GameModule._savedLines(b) = "2WRONG " & carta1(5)
            GameModule._savedLines(b + 1) = "RIGHT " & carta1(2)
        End If


        If dif <> 0 Then
            If MsgBox("Type in menu 2?", MsgBoxStyle.YesNoCancel, Chr(164)) = MsgBoxResult.Yes Then
                '-----------
                domanda("question", 2)
                giusto(2)
                ' Menu 2 adds a second wrong answer through slot 6, so it has an extra text line
                ' at b+3 and an extra "WRONG" option line.
                sbaglio(4, "", dif)
                sbaglio(6, "", dif)
                cancella()
                b = FieldIndex("ME", 2, var)
                For i = b - comi To b + comi - 1
                    GameModule._savedLines(i) = " "
                Next
                GameModule._savedLines(b) = carta1(1)
                GameModule._savedLines(b + 2) = carta1(2)
                GameModule._savedLines(b + 1) = carta1(4)
                GameModule._savedLines(b + 3) = carta1(6)
                b = FieldIndex("M", 2, var)
                GameModule._savedLines(b) = "3WRONG " & carta1(5)
                GameModule._savedLines(b + 1) = "RIGHT " & carta1(2)
                GameModule._savedLines(b + 2) = "WRONG " & carta1(7)
            End If
        End If

        If dif = 0 Then GoTo 2
        If MsgBox("Type in menu 3?", MsgBoxStyle.YesNoCancel, Chr(164)) <> MsgBoxResult.Yes Then GoTo 2

        '---------------------------------------------------
        domanda("title", 3)
        ' The flag is checked before each call, so the first item is always asked for and the loop
        ' stops once ExploreFinished turns nonzero, giving one to four items (slots 4, 6, 8, 10).
        ExploreFinished = 0
        For i = 2 To 5
            If ExploreFinished <> 0 Then Exit For
            sbaglio(i * 2, "RIGHT", dif)
        Next
        cancella()
        b = FieldIndex("ME", 3, var)
        For i = b - comi To b + comi - 1
            GameModule._savedLines(i) = " "
        Next
        GameModule._savedLines(b) = carta1(1)
        GameModule._savedLines(b + 1) = carta1(4)
        GameModule._savedLines(b + 2) = carta1(6)
        GameModule._savedLines(b + 3) = carta1(8)
        GameModule._savedLines(b + 4) = carta1(comi)
        ' Searches downward from c = comi - 2 for the first c whose carta1(c*2) has text, and the
        ' Quit tags go at b + c in the ME block. If nothing is found, c keeps the last value
        ' tried, comi - 8.
        For GameModule._counterJ = 2 To 8
            c = (comi - GameModule._counterJ)
            If GameModule.GetWord(carta1(c * 2), 1) <> "" Then Exit For
        Next GameModule._counterJ
        GameModule._savedLines(b + c) = MainForm.Quit(0).Tag + " " + MainForm.Quit(1).Tag
        b = FieldIndex("M", 3, var)
        ' The option lines take the odd slots 5, 7, 9 and 11; for example, i - b = 0 gives 2*1+3 =
        ' 5.
        For i = b To b + 3
            GameModule._savedLines(i) = "EXPLORE " & carta1(2 * (i - b + 1) + 3)
        Next
        ' The line at c - 1 past the start of the M block is overwritten with a bare "RIGHT ".
        GameModule._savedLines(c - 1 + b) = "RIGHT "
        ' Str puts a space before a non-negative number, so the next line removes that first
        ' character. For c = 3, "EXPLORE x" becomes " 3EXPLORE x" and then "3EXPLORE x".
        GameModule._savedLines(b) = Str(c) + GameModule._savedLines(b)
        GameModule._savedLines(b) = Right(GameModule._savedLines(b), Len(GameModule._savedLines(b)) - 1)
2:
        If dif <> 0 Then GameModule.ShowMessage("Now KEEP or DELETE each of your menus...")

        GameModule.ShowMessage("Play a menu, then decide....")
        MainForm.column1.Visible = False
        z = GameModule.IntToString(var)


        ' Only menus whose first option line has a word are played. Answering No blanks tCOMINC
        ' lines from that slot, so the same first-word test would then treat the menu as empty.
        For i = 1 To 3

            c = FieldIndex("M", i, var)
            If GameModule.GetWord(GameModule._savedLines(c), 1) <> "" Then
                AskOwnQuestion(GameModule.IntToString(i) + " " + z)
                If MsgBox("KEEP  THAT  MENU?", MsgBoxStyle.YesNo, Chr(164)) = MsgBoxResult.No Then   'clears bits
                    For b = 1 To tCOMINC
                        GameModule._savedLines(c - 1 + b) = ""
                    Next b
                End If
            End If

        Next

        ' A first saved line of "NO_SAVE" ends the editor here, after the player has already
        ' played and chosen, and nothing is written.
        If GameModule._savedLines(0) = "NO_SAVE" Then
            GameModule.ShowMessage("Saving questions is set to:- Not allowed.      Questions not saved.")
            Exit Sub
        End If

        GameModule.salva("SCRIVE")
        If dif <> 0 Then
            GameModule.ShowMessage("All your menus have been saved, and will appear in the game.")
            GameModule.ShowMessage("It's in level -> " + StoryScenes.GetEventText(var + 3) + "   (a)")
        End If
        risultato("", "0own questions")

    End Sub

    ''' <summary>
    ''' Codes 1-4 and 5-8 map to the same four actions, and other codes do nothing.
    ''' </summary>
    Sub ProcessMove()
        If StoryScenes.GetEventText(0) = "Jagara" Then Exit Sub
        Select Case GameModule.lettera
            Case 1, 5 : sinistra()
            Case 2, 6 : destra()
            Case 3, 7 : corri()
            Case 4, 8 : ferma()
        End Select
    End Sub

    ''' <summary>
    ''' non is 1 for a step forward and -1 for a step back. A forward step from the last square
    ''' (GetValueText(12)) does not move; it sets bastanza to 999 and returns without redrawing.
    ''' Going back never drops below square 1: at pros = 1 with non = -1 the test is 1 &gt; 1, so
    ''' pros stays 1.
    ''' </summary>
    Sub GOcard(ByVal non As Integer)
        ' Go card
        If pros = StoryScenes.GetValueText(12) And non = 1 Then bastanza = 999 : Exit Sub
        If pros > -1 * non Then pros += 1 * non
        SCHsch(0, pros)
    End Sub


    ''' <summary>
    ''' presto 0 gives a normal race of 55 ticks, any other value 38 ticks, and 2 gives 28 ticks and
    ''' is then turned into -1 so later tests treat it as fast. aGRANDE(0) here and aGRANDE(-1) at
    ''' the end stay paired even when the replay menu calls cavallo again from inside.
    ''' </summary>
    Sub cavallo(ByVal presto As Integer)
        Dim niente As Integer, scelta As Integer

        ' In this setup the first 12 squares repeat the four SunPictures three times, and the
        ' squares from 13 to the track length all use biscia(1).
        If MainForm.Tag = "C:\WINDOWS\data9\" Then
            For GameModule._counterI = 1 To 4 : ScreenForm.schermo(GameModule._counterI).Image = MainForm.SunPictures(GameModule._counterI).Image : Next
            For GameModule._counterI = 5 To 8 : ScreenForm.schermo(GameModule._counterI).Image = MainForm.SunPictures(GameModule._counterI - 4).Image : Next
            For GameModule._counterI = 9 To 12 : ScreenForm.schermo(GameModule._counterI).Image = MainForm.SunPictures(GameModule._counterI - 8).Image : Next
            For GameModule._counterI = 13 To StoryScenes.GetValueText(12) : ScreenForm.schermo(GameModule._counterI).Image = MainForm.biscia(1).Image : Next
        End If
        aGRANDE(0)
        ' prestto keeps the fast flag for sinistra and destra, which charge an extra tick for a
        ' bump in fast mode.
        prestto = presto
        dire0()
        btnP(1)
        pros = 1
        StoryScenes.schermX3()
        ' nuovaSTRADA swaps the visible button set; after this, buttons 1-4 show and the car is on
        ' the left, which matches strada = 0.
        If ScreenForm.RideButtons(5).Visible = True Then nuovaSTRADA()
        strada = 0
        For GameModule._counterI = 0 To 1
            TESqua(22 + GameModule._counterI, 42 + GameModule._counterI)
            ScreenForm.testa(22 + GameModule._counterI).Top = 349.1 * GameModule._scaleY
        Next
        TESqua(21, 42)
        ScreenForm.testa(21).Top = 557.1 * GameModule._scaleY
        ScreenForm.testa(21).Left = 89.1 * GameModule._scaleX
        ScreenForm.testa(21).Width = ScreenForm.testa(22).Width * 0.47
        ScreenForm.testa(21).Height = ScreenForm.testa(22).Height * 0.47
        ' The far end of the track is drawn before the form is shown, and the start square pros =
        ' 1 is drawn after.
        SCHsch(0, StoryScenes.GetValueText(12))
        ScreenForm.perGIRARE.Top = -FormSize
        ScreenForm.perGIRARE.Left = 200.9 * GameModule._scaleX
        ScreenForm.Show()


        SCHsch(0, pros)

        If presto = 0 Then GameModule.ShowMessage("MOUSE-CLICK the yellow    <-- -->" & Chr(13) & Chr(13) & "If something gets in your way go to other side.")

        bastanza = 0
        niente = 55

        If presto <> 0 Then niente = 38
        If presto = 2 Then niente = 28 : presto = -1
        Do Until bastanza >= niente
            If MainForm.Tag = "C:\WINDOWS\data9\" Then ScreenForm.RideButtons(2).Text = GameModule.IntToString(pros)

            If blocato(strada, pros) = 0 Then
                GOcard(1)
                ' Int(23 * Rnd()) runs from 0 to 22, so only 21 or 22 pass. A question therefore
                ' comes on about 2 of 23 free steps, and only when both lanes are clear at the new
                ' square; in fast mode it also costs a tick.
                If Int(23 * Rnd()) > 20 And blocato(0, pros) = 0 And blocato(1, pros) = 0 Then
                    ScreenForm.perGIRARE.Text = "            " & StoryScenes.GetEventText(15)
                    If presto <> 0 Then bastanza += 1
                    ScreenForm.perGIRARE.Top = 310.3 * GameModule._scaleY
                    menu2()
                    ScreenForm.perGIRARE.Top = -999
                End If
            Else
                ' A blocked lane pushes the player back one step. The hint shows only after 9
                ' ticks, and the message box appears once, at tick 14 or 15: the bounce back and
                ' forth reaches a blocked square only every other tick.
                Dim zz As Integer = 9
                If bastanza > zz Then
                    ScreenForm.perGIRARE.Text = "  G O    A R O U N D    I T."
                    ScreenForm.perGIRARE.Top = 172.4 * GameModule._scaleY
                    If bastanza = zz + 5 Or bastanza = zz + 6 Then GameModule.ShowFormattedMessage("Go around it.")
                End If
                GOcard(-1)
            End If


            lettera = MenuRunning
            ' Waits for a move (lettera no longer 999) or any change of tymer. DoEvents lets the
            ' input handlers run meanwhile.
            GameModule._counterI = GameModule.tymer
            Do
                pigro2()
                My.Application.DoEvents()
                If lettera <> MenuRunning Or GameModule.tymer <> GameModule._counterI Then Exit Do
            Loop


            bastanza += 1
            ' presto is an integer tested as a condition, so any nonzero value counts as true.
            If presto And bastanza < 99 Then ScreenForm.perGIRARE.Text = "    " & GameModule.IntToString(bastanza) & " secs.       Fast game" : ScreenForm.perGIRARE.Top = 23.4 * GameModule._scaleY
        Loop


        ' GOcard's 999 marks the arrival; under it, the time ran out (a lane change can pass niente).
        If bastanza < 999 Then
            GameModule.ShowFormattedMessage(StoryScenes.GetEventText(10))
            ' Not on the integer presto is bitwise: Not 0 is -1 (true) and Not -1 is 0 (false).
            If Not presto Then
                If MsgBox("Try again?", MsgBoxStyle.YesNo, Chr(164)) = MsgBoxResult.Yes Then
                    ScreenForm.Hide()
                    MainForm.Show()
                    GameModule.ShowFormattedMessage("Start over.")
                    StoryScenes.SAImontare()
                End If
            End If
        Else
            If presto Then GameModule.ShowFormattedMessage("You won the race!") Else GameModule.ShowMessage(StoryScenes.GetEventText(11))
            salta("")
            risultato("", StoryScenes.GetEventText(12))
            If Not presto Then
                ScreenForm.Hide()
                MainForm.Show()
                MainForm.StatusLabels(0).Text = "Do it again?"
                MainForm.ActionButtons(0).Text = "Again but go backwards              "
                MainForm.ActionButtons(1).Text = "Try to win a fast race!  (38 secs.)"
                MainForm.ActionButtons(2).Text = "Very fast                       (28 secs.)"
                MainForm.ActionButtons(3).Text = "Slow                                              "
                MainForm.ActionButtons(4).Text = "None...                                          "
                andare(0, 4, 0)
                ' Rnd() is below 1, so the Slow button is hidden about 60% of the time.
                If Rnd() > 0.4 Then MainForm.ActionButtons(3).Visible = False
                ShowMenu()
                scelta = lettera
                Select Case scelta
                    Case 1, 2
                        ShowMenuMessage("Do  it  by  clicking   '" + UCase(StoryScenes.GetEventText(13)) + "'   a few times.")
                        ShowMenuMessage("If a corner is coming,  be on that side  BEFORE  you get there.")
                End Select

                Select Case scelta
                    ' Choice 0 shows the track backwards, from the second-last square down to
                    ' square 1. It hides all eight lane buttons at the fifth step and shows
                    ' buttons 5-8 again when the square shown reaches 5.
                    Case 0


                        MainForm.Hide()
                        ScreenForm.Show()
                        GameModule.ShowMessage("Space on left side...")
                        For GameModule._counterI = 1 To StoryScenes.GetValueText(12) - 1
                            If GameModule._counterI = 5 Then
                                For GameModule._counterJ = 1 To 8 : ScreenForm.RideButtons(GameModule._counterJ).Visible = False : Next
                            End If
                            If GameModule._counterI = StoryScenes.GetValueText(12) - 5 Then
                                For GameModule._counterJ = 5 To 8 : ScreenForm.RideButtons(GameModule._counterJ).Visible = True : Next
                            End If
                            SCHsch(0, StoryScenes.GetValueText(12) - GameModule._counterI)
                            ScreenForm.schermo(1).Top = tCOMINC
                            GameModule.ShowMessage(GameModule.IntToString(GameModule.RandomInt(22)) & " metres")
                            ScreenForm.schermo(1).Top = 0
                        Next

                    ' Each replay choice runs cavallo again: 1 gives 38 ticks, 2 gives 28 ticks
                    ' and 3 the normal 55.
                    Case 1
                        cavallo(-1)

                    Case 2
                        cavallo(2)

                    Case 3
                        cavallo(0)


                    Case 1000
                        mostraPUNTI()

                End Select
            End If

        End If
        aGRANDE(-1)

        ScreenForm.Hide()
        MainForm.Show()

    End Sub

    ''' <summary>
    ''' A nonzero picc grows both animation labels by 1/0.8 = 1.25, and zero shrinks them by 0.8.
    ''' Calls must come in pairs to return to the start size, for example 100 to 80 and back to 100;
    ''' the sizes are integers, so each step is rounded.
    ''' </summary>
    Sub aGRANDE(ByVal picc As Integer)
        If picc <> 0 Then

            For GameModule._counterI = 0 To 1
                ScreenForm.AnimLabels(GameModule._counterI).Width /= 0.8
                ScreenForm.AnimLabels(GameModule._counterI).Height /= 0.8
            Next

        Else

            For GameModule._counterI = 0 To 1
                ScreenForm.AnimLabels(GameModule._counterI).Width *= 0.8
                ScreenForm.AnimLabels(GameModule._counterI).Height *= 0.8
            Next

        End If
    End Sub

    ''' <summary>
    ''' Steps back one square and then asks a question; on square 1 it does nothing.
    ''' </summary>
    Sub ferma()
        If pros <= 1 Then Exit Sub
        GOcard(-1)
        menu2()
    End Sub
    ''' <summary>
    ''' Advances up to three squares in the current lane and checks the square before each step; the
    ''' third step happens only about half the time. A step from the last square ends the race
    ''' through GOcard instead of moving.
    ''' </summary>
    Sub corri()
        If blocato(strada, pros) = 0 Then
            GOcard(1)
            If blocato(strada, pros) = 0 Then
                GOcard(1)
                If Rnd() > 0.5 And blocato(strada, pros) = 0 Then GOcard(1)
            End If
        End If
    End Sub
    ''' <summary>
    ''' In lane 0 already, a left move is a bump: the side car and buttons 1-4 slide left and the
    ''' form jumps right while event text 8 shows, and then everything is put back. From lane 1, the
    ''' move switches to lane 0 through nuovaSTRADA.
    ''' </summary>
    Sub sinistra()
        If strada = 0 Then
            ScreenForm.testa(21).Left = -FormSize 'toglie 
            ScreenForm.testa(22).Left = 123 * GameModule._scaleX
            For GameModule._counterJ = 1 To 2
                ScreenForm.testa(22).Left -= 61 * GameModule._scaleX : For GameModule._counterI = 1 To 4 : ScreenForm.RideButtons(GameModule._counterI).Left -= 61 * GameModule._scaleX : Next
            Next
            ScreenForm.Left += 200 * GameModule._scaleX
            GameModule.ShowFormattedMessage(StoryScenes.GetEventText(8))

            ScreenForm.Left = 0


            If prestto <> 0 Then bastanza += 1

            ScreenForm.testa(22).Left = -9999 'toglie 
            ' Back by the two steps as they were rounded, so the lane ends where it began.
            For GameModule._counterJ = 1 To 4
                ScreenForm.RideButtons(GameModule._counterJ).Left += 2 * CInt(61 * GameModule._scaleX)
            Next

        Else
            strada = 0
            nuovaSTRADA()
        End If
    End Sub


    ''' <summary>
    ''' Mirrors sinistra for lane 1. The bump shifts buttons 5-8 right by 200 scaled units and
    ''' narrows the form to 80% during the message, then restores both.
    ''' </summary>
    Sub destra()

        If strada = 1 Then

            ScreenForm.testa(21).Left = -FormSize ' toglie taxi 
            ScreenForm.testa(23).Left = 685 * GameModule._scaleX
            For GameModule._counterJ = 5 To 8
                ScreenForm.RideButtons(GameModule._counterJ).Left += 200 * GameModule._scaleX
            Next
            ScreenForm.Width *= 0.8
            ScreenForm.testa(23).Left = ScreenForm.Width - ScreenForm.testa(23).Width
            GameModule.ShowFormattedMessage(StoryScenes.GetEventText(9))
            ScreenForm.Width /= 0.8
            If prestto <> 0 Then bastanza += 1

            ScreenForm.testa(23).Left = -9999 ' lo toglie
            For GameModule._counterJ = 5 To 8
                ScreenForm.RideButtons(GameModule._counterJ).Left -= 200 * GameModule._scaleX
            Next
        Else
            strada = 1
            nuovaSTRADA()
        End If
    End Sub

    ''' <summary>
    ''' Reads button 5's visibility as an integer (True is -1, False is 0), gives buttons 1-4 that
    ''' state and buttons 5-8 the opposite, so each call swaps the sets. It never reads strada, so
    ''' callers set strada to match.
    ''' </summary>
    Sub nuovaSTRADA()
        GameModule._counterJ = ScreenForm.RideButtons(5).Visible
        For GameModule._counterI = 1 To 4 : ScreenForm.RideButtons(GameModule._counterI).Visible = GameModule._counterJ : Next
        For GameModule._counterI = 5 To 8 : ScreenForm.RideButtons(GameModule._counterI).Visible = Not GameModule._counterJ : Next
        If GameModule._counterJ Then
            ScreenForm.testa(21).Left = 99 * GameModule._scaleX
        Else
            ScreenForm.testa(21).Left = 675 * GameModule._scaleX
        End If
        ScreenForm.perGIRARE.Top = -FormSize
    End Sub

    ''' <summary>
    ''' Returns True only when lane 0's blocato value at square chi is greater than lane 1's, and
    ''' the default False otherwise. The string "True" converts to Boolean True.
    ''' </summary>
    Public Function fatto(ByVal chi As Integer) As Boolean
        If blocato(0, chi) > blocato(1, chi) Then fatto = "True"
    End Function

End Module
