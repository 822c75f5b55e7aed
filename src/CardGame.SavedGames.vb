' Keeps saved games and player-written question cards as lines in the shared _savedLines array,
' and moves them between that array, the working punti lines and the on-screen menu buttons.
' carica scans the saved-game block for lines beginning with "%" to find where each game starts,
' and lists the names on ActionButtons. It then either writes punti back into the block and calls
' salva("SCRIVE"), or copies the chosen game into punti from index 3 onward. AskOwnQuestion
' locates a question through FieldIndex, shows its options and calls itself again after any choice
' other than RIGHT. domanda, giusto and sbaglio build a new card in carta1 with one tagged entry
' per slot, cancella strips those tags, and the remaining routines place sprites and scenery
' scaled by _scaleX and _scaleY.
Partial Module CardGame
    ''' <summary>
    ''' A first word of "SCRIVO" selects saving and anything else selects loading a game to play.
    ''' Button numbers, lettera and SavedGameIndex all count games from 1, matching starts and
    ''' scores, so button 0 holds no game and is hidden.
    ''' </summary>
    Public Sub carica(ByVal SCRIVOlegge As String)
        ' LOAD SAVED GAMES. PUT NAMES IN MENU OF saved game titles
        Dim starts(999) As Integer, scores(999), gioco(9999) As String
        Dim j, k, c As Integer, title, cname As String

        ' setup menu area... needed for both SAVING and PLAYING READ/WRITE
        contVIS(0)

        For _counterI = 1 To 999
            starts(_counterI) = 0
        Next
        'load up an array of possible-saved-games strings, MUST fit into a 9999 string
        If Left(_savedLines(279), 1) <> "%" Or Len(_savedLines(279)) < 2 Then
            'nothing here... therefore there's no game at all..
            _savedLines(279) = "%BlankGame"
            _savedLines(280) = "0 " & GetEventText(4)
        End If

        ' gioco(c) mirrors _savedLines(c + pCOMINC) up to the first empty line, so gioco and
        ' starts indexes are offsets from pCOMINC.
        For _counterI = 1 To 9999
            If _savedLines(_counterI + pCOMINC) = "" Then Exit For
            gioco(_counterI) = _savedLines(_counterI + pCOMINC)
        Next

        'we'll try to make  an array in memory of the names of the several games
        For _counterI = 1 To 999
            scores(_counterI) = ""
        Next
        'start it...
        k = 1 : j = 1
        ' j and k rise together, so after the scan k - 1 is the game count. Only two empty lines
        ' in a row end the scan. Example: "%BlankGame", "0 x", "%Ann", "a", "b", "", "" gives
        ' starts 1, 3 and 6, scores "BlankGame" and "Ann", and k = 3.
        For c = 1 To 9999
            If gioco(c) = "" And gioco(c + 1) = "" Then starts(j) = c : Exit For
            If Left(gioco(c), 1) = "%" Then 'end of one, start of another
                starts(j) = c
                j = j + 1
                ' Only characters 2 to 23 of the header are kept as the name, which drops the "%".
                scores(k) = (Mid(gioco(c), 2, 22))
                k = k + 1
            End If
        Next
        'now print the names and we're ready to go.
        My.Forms.MainForm.StatusLabels(1).Text = ""
        For _counterI = 0 To 19
            My.Forms.MainForm.ActionButtons(_counterI).Text = ""
            My.Forms.MainForm.ActionButtons(_counterI).Height = 21.5 * _scaleY
            My.Forms.MainForm.ActionButtons(_counterI).Left = 24.1 * _scaleX
            My.Forms.MainForm.ActionButtons(_counterI).Top = My.Forms.MainForm.ActionButtons(_counterI + 19).Top
        Next _counterI

        If k > 40 Then
            ShowMessage("Too many saved games. NOT SAVED.")
            For _counterI = 279 To 287
                _savedLines(_counterI) = ""
            Next
            salva("SCRIVE")
            ShowMessage("Extra saved games have been deleted. Try starting again.")
            End
        End If
        ' scores(0) is never filled, so button 0 stays blank before it is hidden.
        For _counterI = 0 To k - 1
            My.Forms.MainForm.ActionButtons(_counterI).Text = scores(_counterI)
        Next
        andare(0, k - 1, 1)
        My.Forms.MainForm.ActionButtons(0).Visible = False 'hides the first one

        If GetWord(SCRIVOlegge, 1) = "SCRIVO" Then
            salva("L") 'get punti and the saved lines loaded up... to search...we'll write them back to disk...
            My.Forms.MainForm.StatusLabels(1).Text = "                  Save  under  which  name?"
            ' A nonzero SavedGameIndex is the game loaded or first saved earlier, so its lines are
            ' rewritten in place.
            If SavedGameIndex <> 0 Then
                lettera = SavedGameIndex ' user is reusing
                _counterJ = 3
                ' punti(3) onward goes just after that game's header line, and the first empty
                ' punti entry ends the score.
                For _counterI = (pCOMINC + starts(lettera) + 1) To MaxLines
                    If punti(_counterJ) = "" Then Exit For
                    _savedLines(_counterI) = punti(_counterJ)
                    _counterJ = _counterJ + 1
                Next
                'and add everything down to the end...
                _counterK = starts(lettera + 1)
                For _counterJ = _counterI To MaxLines
                    If gioco(_counterK) = "" Then Exit For
                    _savedLines(_counterJ) = gioco(_counterK)
                    _counterK = _counterK + 1
                Next
                ' A score shorter than the one saved before leaves old lines after this end; they
                ' are cleared up to the first empty one.
                For _counterK = _counterJ To MaxLines
                    If _savedLines(_counterK) = "" Then Exit For
                    _savedLines(_counterK) = ""
                Next
            Else
                'first time play is saving
                cname = ""
                ' The name is asked for until it has three or more characters. A name equal to any
                ' listed one closes the menu and jumps to F888 without writing anything.
                Do Until Len(cname) > 2
                    cname = caricaN()
                    If Len(cname) < 3 Then ShowMessage("Too short.")
                    _counterI = 1
                    Do Until scores(_counterI) = ""
                        If cname = scores(_counterI) Then ShowMessage("Not a new name.  NOT SAVED") : chiude() : GoTo F888
                        _counterI = _counterI + 1
                    Loop
                Loop

                ' A new game goes at the first empty line from 279, after every existing game,
                ' followed by punti(3) onward.
                For _counterI = 279 To MaxLines
                    If _savedLines(_counterI) = "" Then Exit For
                Next _counterI
                _savedLines(_counterI) = "%" & cname '279 is first... 287 is final...
                _counterK = 3 ' each one could have more than one line.. add them...
                For _counterJ = _counterI + 1 To MaxLines
                    If punti(_counterK) = "" Then Exit For
                    _savedLines(_counterJ) = punti(_counterK)
                    _counterK = _counterK + 1
                Next
                ' k is one more than the existing game count, so it is this game's number in the
                ' next listing.
                SavedGameIndex = k
                My.Forms.MainForm.StatusLabels(7).Text = cname : My.Forms.MainForm.StatusLabels(7).Visible = True
            End If
            salva("SCRIVE")
            chiude()
            ShowMenuMessage("Score saved...")
        Else
            'READ A GAME to play... they want to play.
            My.Forms.MainForm.StatusLabels(1).Text = "                  WHICH GAME IS YOURS?"
            punti(2) = "0 0" 'initiate
            cuore(190, 190)
            menu2() : lettera = lettera
            title = My.Forms.MainForm.ActionButtons(lettera).Text
            chiude()
            'load it into punti

            For _counterI = 0 To 6
                ultimo6(_counterI) = " "
            Next
            ' Lines from just after the chosen header up to the next header become punti(3)
            ' onward. The end entry set during the scan gives the last game a bound too.
            _counterJ = starts(lettera) + 1
            For _counterI = 3 To 9999
                If _counterJ = starts(lettera + 1) Then Exit For
                punti(_counterI) = gioco(_counterJ)
                _counterJ = _counterJ + 1
            Next _counterI

            ' _counterI is now the first unfilled punti slot, and leftovers from a longer,
            ' previously loaded game are cleared up to the first empty one.
            For _counterK = _counterI To 9999
                If punti(_counterK) = "" Then Exit For
                punti(_counterK) = ""
            Next
            If Val(punti(4)) = 0 Then punti(4) = "12" ' to avoid division by zero
            ' The value is cut to at most six characters.
            punti(4) = Left(punti(4), 6)
            SavedGameIndex = lettera
            If GetWord(title, 1) = "BlankGame" Then
                ' Setting SavedGameIndex back to 0 makes a later save ask for a new name rather than write
                ' over BlankGame.
                SavedGameIndex = 0 ' we read it, but we are NEVER going to SAVE here
            End If

            My.Forms.MainForm.StatusLabels(7).Text = title : My.Forms.MainForm.StatusLabels(7).Visible = True
            If title = "BlankGame" Then My.Forms.MainForm.StatusLabels(7).Text = "" : My.Forms.MainForm.StatusLabels(7).Visible = False

            fame1()
            For _counterI = 6 To 27
                My.Forms.MainForm.cuore(_counterI).Left = -9999
            Next _counterI
            treCORRE("NONBISCIA")
            DIvita()
        End If
F888:
    End Sub
    Public Sub MovePersonScaled(ByVal chi As Integer, ByVal x As Double, ByVal y As Double)
        ' Indexes under 85 move a persona and others a vetro, with design coordinates multiplied
        ' by _scaleX and _scaleY. Both cases align the two testa controls chi*2 and chi*2+1 to the
        ' same top, e.g. chi 3 moves testa 6 and 7.
        If chi < 85 Then
            ' Parking the persona off to the left before Top changes keeps it from showing at the
            ' new height in its old column.
            My.Forms.ScreenForm.persona(chi).Left = -FormSize
            My.Forms.ScreenForm.persona(chi).Top = y * _scaleY
            My.Forms.ScreenForm.persona(chi).Left = x * _scaleX
        Else
            My.Forms.ScreenForm.vetro(chi).Top = y * _scaleY
            My.Forms.ScreenForm.vetro(chi).Left = x * _scaleX
        End If
        My.Forms.ScreenForm.testa(chi * 2).Top = y * _scaleY
        My.Forms.ScreenForm.testa(chi * 2 + 1).Top = y * _scaleY
    End Sub
    Public Sub muova(ByVal chi As Integer, ByVal x As Double, ByVal y As Double)
        ' Same placement as MovePersonScaled, but x and y are used unscaled.
        If chi < 85 Then
            My.Forms.ScreenForm.persona(chi).Left = -FormSize
            My.Forms.ScreenForm.persona(chi).Top = y
            My.Forms.ScreenForm.persona(chi).Left = x
        Else
            My.Forms.ScreenForm.vetro(chi).Top = y
            My.Forms.ScreenForm.vetro(chi).Left = x
        End If
        My.Forms.ScreenForm.testa(chi * 2).Top = y
        My.Forms.ScreenForm.testa(chi * 2 + 1).Top = y
    End Sub
    Public Sub pitture(ByVal icon As Integer)
        ' Every call hides all 67 fiumi and parks SunPictures(5) off to the left, so an icon
        ' outside 1 to 4 leaves only what QUAqua shows. Case 2 shows fiumi 46 to 67 and case 3
        ' shows 1 to 45.
        QUAqua(0, icon) 'quadri's will take care of themselves
        My.Forms.MainForm.SunPictures(5).Left = -FormSize ' for all types....
        For _counterI = 1 To 67
            My.Forms.MainForm.fiumi(_counterI).Visible = False
        Next
        Select Case icon
            Case 1, 4
                giallo3(-1) ' show the guys
                My.Forms.MainForm.giallo(1).Left = 17.9 * _scaleX
                My.Forms.MainForm.giallo(2).Left = 12.9 * _scaleX
                My.Forms.MainForm.giallo(3).Left = 14.9 * _scaleX
            Case 2
                giallo3(0) 'hide the guys
                For _counterI = 46 To 67
                    My.Forms.MainForm.fiumi(_counterI).Visible = True
                Next
                SOLqua(44) 'straighten sun out
                ' The sun's top is a stored value, scaled and measured from quadri(0)'s top; its
                ' left adds 494.85 before scaling.
                My.Forms.MainForm.SunPictures(5).Top = GetValueText(14) * _scaleY + My.Forms.MainForm.quadri(0).Top
                My.Forms.MainForm.SunPictures(5).Left = (GetValueText(13) + 494.85) * _scaleX
            Case 3
                giallo3(0) 'hide the guys
                For _counterI = 1 To 45
                    My.Forms.MainForm.fiumi(_counterI).Visible = True
                Next
                SOLqua(47) 'straighten sun out
                My.Forms.MainForm.SunPictures(5).Top = GetValueText(16) * _scaleY + My.Forms.MainForm.quadri(0).Top
                My.Forms.MainForm.SunPictures(5).Left = (GetValueText(15) + 494.85) * _scaleX
        End Select
    End Sub
    ''' <summary>
    ''' Each call has no second word, so Val gives 0 and the question number comes from soleN.
    ''' </summary>
    Public Sub AskOwnQuestions() 'just for starting
        AskOwnQuestion("1")
        AskOwnQuestion("2")
        AskOwnQuestion("3")
    End Sub
    ''' <summary>
    ''' Each step of j moves 64 lines and each level i moves 2*comi lines, and any s other than "M"
    ''' adds comi. Example: i=2, j=3 gives 128 + tCOMINC + 2*comi for "M", and 128 + tCOMINC +
    ''' 3*comi otherwise.
    ''' </summary>
    Public Function FieldIndex(ByVal s As String, ByVal i As Integer, ByVal j As Integer) As Integer
        If s = "M" Then
            FieldIndex = 64 * (j - 1) + tCOMINC + (i - 1) * 2 * comi
        Else
            FieldIndex = 64 * (j - 1) + tCOMINC + (i - 1) * 2 * comi + comi ' question
        End If
    End Function
    Public Sub AskOwnQuestion(ByVal qq As String)
        Dim ppp, fld As Integer, o As String
        Dim nn, bb, k As Integer, st As String
        nn = Val(GetWord(qq, 1)) ' get level... but first, figure out position
        If Val(GetWord(qq, 2)) = 0 Then
            bb = soleN() '0 means they just want random
        Else
            bb = Val(GetWord(qq, 2))
        End If
        k = FieldIndex("M", nn, bb)
        ' Appending "@" and dropping the first character strips the option-count digit, so
        ' "3RIGHT" becomes "RIGHT@". A line without one of the three tags skips the question.
        _pendingText = GetWord(_savedLines(k), 1) & "@"
        _pendingText = Right(_pendingText, Len(_pendingText) - 1)
        If _pendingText = "RIGHT@" Or _pendingText = "WRONG@" Or _pendingText = "EXPLORE@" Then
            ' hide all questions and display the one chosen.
            'first get the possibilities down
            ppp = Val(Left(GetWord(_savedLines(k), 1), 1))
            fld = FieldIndex("ME", nn, bb)
            My.Forms.MainForm.StatusLabels(0).Text = _savedLines(fld)

            ' The options are the ppp lines after the question text at fld, shown on buttons 0 to
            ' ppp-1.
            For _counterJ = 1 To ppp ' we'll get possibles
                My.Forms.MainForm.ActionButtons(_counterJ - 1).Text = _savedLines(fld + _counterJ) & "    " & Chr(164)
            Next _counterJ
            andare(0, ppp - 1, 0)
            ' Answer lines start at k, one per option, so choice lettera reads _savedLines(k +
            ' lettera). Only line k carries the count digit, which is cut off when lettera is 0.
            menu2() : st = GetWord(_savedLines(lettera + k), 1)
            If lettera = 0 Then st = Right(st, Len(st) - 1)
            o = RemoveFirstWord(_savedLines(lettera + k)) 'wrong answer... (for all those, but not on the right one....
            Dim u As String = ""
            ' u becomes Chr(164) followed by the first four words of the remaining text, each
            ' preceded by a space.
            If GetWord(o, 1) <> "" Then
                _pendingText = ""
                For h As Integer = 1 To 4
                    _pendingText = _pendingText & " " & GetWord(o, h)
                Next
                u = Chr(164) & _pendingText
            End If
            ' RIGHT ends the question. Any other choice first shows an EXPLORE response, the score
            ' (lettera 1000) or the wrong-answer text, then asks qq again, drawing a fresh soleN
            ' number when qq gave none.
            If st = "RIGHT" Then
                risultato("", u) ' all OK.. "go to next one"....
            Else
                If st = "EXPLORE" Then
                    risultato(o, _savedLines(fld + lettera + 1) & "  " & u)
                ElseIf lettera = 1000 Then ' wrong...
                    mostraPUNTI()
                Else
                    ShowMessage(o)
                End If
                AskOwnQuestion(qq)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns 1 to 4, the chosen button plus one, with any index outside 0 to 3 treated as button
    ''' 1, e.g. lettera 7 returns 2.
    ''' </summary>
    Public Function ChooseLevel() As Single
        Dim ris As Single
        My.Forms.MainForm.StatusLabels(0).Text = "Your questions will appear in which level?"
        For _counterI = 0 To 3
            My.Forms.MainForm.ActionButtons(_counterI).Text = GetEventText(Int(_counterI) + 4) & " ."
        Next _counterI
        andare(0, 3, 0) : contVIS(0) : menu2()
        If lettera > 3 Or lettera < 0 Then lettera = 1
        ris = lettera + 1
        contVIS(-1)
        ChooseLevel = ris
    End Function
    ''' <summary>
    ''' Starts a new card by blanking carta1 slots 0 to 400. Slot 1 then gets a header such as
    ''' "MENU3, QUESTION&gt;&gt; " followed by the typed text.
    ''' </summary>
    Public Sub domanda(ByVal titolo As String, ByVal q As Integer)
        Dim t, msg1, xxx As String, row As Integer
        For row = 0 To 400
            carta1(row) = " "
        Next
        My.Forms.MainForm.column1.Text = " "
        ' Str puts a space before a positive number, which Right removes: 3 gives " 3" and then
        ' "3".
        t = Str(q) : t = Right(t, Len(t) - 1)
        xxx = "MENU" & t & ", "
        If titolo <> "title" Then   'the lines of the card...
            msg1 = "Type in the question..."
            xxx = xxx & "QUESTION>> "
        Else
            msg1 = "This will make an 'exploring' menu list.  All are right choices." & _lineBreak & _lineBreak & "Type in title..."
            xxx = xxx & "TITLE>> "
        End If
        t = InputBox("NEXT MENU PAGE.." & _lineBreak & _lineBreak & msg1, Chr(164))
        ' The 178-character cut comes before the "(By ...)" prefix is added, so slot 1 can end up
        ' longer.
        If Len(t) > 178 Then t = Left(t, 178)
        If GetWord(My.Forms.MainForm.StatusLabels(7).Text, 1) <> "" Then t = "(By " & My.Forms.MainForm.StatusLabels(7).Text & ")   " & t
        carta1(1) = xxx & t
        ' column1 previews the card by joining carta1 slots 1 to vedi, each preceded by
        ' HelpPageBoxes(0).Text.
        My.Forms.MainForm.column1.Text = " " : For row = 1 To vedi
            My.Forms.MainForm.column1.Text = My.Forms.MainForm.column1.Text & My.Forms.MainForm.HelpPageBoxes(0).Text & carta1(row)
        Next row
    End Sub
    ''' <summary>
    ''' Stores a right answer in slot q, numbered q-1 in the prompt because slot 1 holds the
    ''' question. An empty answer gets a default, and any answer is cut to 90 characters.
    ''' </summary>
    Public Sub giusto(ByVal q As Integer)
        Dim answer As String = ""
        Dim j As Integer
        answer = InputBox(carta1(1) & _lineBreak & _lineBreak & "Type in right answer" & Str(q - 1), Chr(164))
        If Len(answer) > 90 Then answer = Left(answer, 90)
        If Len(answer) < 1 Then answer = "This is a right answer."
        carta1(q) = "RIGHT>> " & answer
        My.Forms.MainForm.column1.Text = ""
        For j = 1 To 22
            My.Forms.MainForm.column1.Text = My.Forms.MainForm.column1.Text & My.Forms.MainForm.HelpPageBoxes(0).Text & carta1(j)
        Next j
    End Sub
    ''' <summary>
    ''' Fills slot q with a WRONG entry (EXPLORE when esplora is "RIGHT") and slot q+1 with its HINT
    ''' (or RESPONSE), so each entry takes two slots. InputTextBox and aiutoD only hold prompt text.
    ''' </summary>
    Public Sub sbaglio(ByVal q As Integer, ByVal esplora As String, ByVal dif As Integer)
        Dim answer, secondo, terzo As String, j As Integer
        My.Forms.MainForm.InputTextBox.Text = ChrW(13) & _lineBreak : My.Forms.MainForm.aiutoD.Text = My.Forms.MainForm.InputTextBox.Text
        If esplora = "RIGHT" Then
            My.Forms.MainForm.InputTextBox.Text = My.Forms.MainForm.InputTextBox.Text & "Type in 'explore' menu item"
            secondo = "EXPLORE>> "
            My.Forms.MainForm.aiutoD.Text = My.Forms.MainForm.aiutoD.Text & "Type  response for this item"
            terzo = "RESPONSE>> "
        Else
            My.Forms.MainForm.InputTextBox.Text = My.Forms.MainForm.InputTextBox.Text & "Type in a wrong answer.."
            secondo = "WRONG>> "
            My.Forms.MainForm.aiutoD.Text = My.Forms.MainForm.aiutoD.Text & "Type in HINT after this wrong answer..."
            terzo = "HINT>> "
        End If
        answer = ""
        My.Forms.MainForm.column1.Text = " " : For j = 1 To vedi
            My.Forms.MainForm.column1.Text = My.Forms.MainForm.column1.Text & My.Forms.MainForm.HelpPageBoxes(0).Text & carta1(j)
        Next j
        ' The card preview is cut so that preview plus prompt fit in 222 characters.
        answer = InputBox(Left(My.Forms.MainForm.column1.Text, 222 - Len(My.Forms.MainForm.InputTextBox.Text)) & My.Forms.MainForm.InputTextBox.Text, Chr(164))
        ' A blank explore item sets ExploreFinished to -1 (True) to mark the end of the list,
        ' while a blank wrong answer gets default text instead.
        If esplora = "RIGHT" And Len(GetWord(answer, 1)) < 1 Then
            ExploreFinished = -1
        ElseIf Len(answer) < 1 Then
            answer = "Wrong answer."
        End If
        If Len(answer) > 90 Then answer = Left(answer, 90)
        carta1(q) = secondo & answer
        My.Forms.MainForm.column1.Text = " " : For j = 1 To vedi
            My.Forms.MainForm.column1.Text = My.Forms.MainForm.column1.Text & My.Forms.MainForm.HelpPageBoxes(0).Text & carta1(j)
        Next j
        ' The follow-up is asked only when the stored entry has a word after its tag. With dif 0
        ' it is not asked, and "No, try again" is used.
        If GetWord(carta1(q), 2) <> "" Then
            answer = "" : My.Forms.MainForm.column1.Text = " " : For j = 1 To vedi
                My.Forms.MainForm.column1.Text = My.Forms.MainForm.column1.Text & My.Forms.MainForm.HelpPageBoxes(0).Text & carta1(j)
            Next j
            If dif <> 0 Then answer = InputBox(Left(My.Forms.MainForm.column1.Text, 222 - Len(My.Forms.MainForm.aiutoD.Text)) & My.Forms.MainForm.aiutoD.Text, Chr(164)) Else answer = "No, try again"
            If Len(answer) > 222 Then answer = Left(answer, 222)
            If Len(answer) < 1 Then
                If esplora = "RIGHT" Then answer = "That is now in your score." Else answer = "Wrong, try again."
            End If
            carta1(q + 1) = terzo & answer
            My.Forms.MainForm.column1.Text = " " : For j = 1 To vedi
                My.Forms.MainForm.column1.Text = My.Forms.MainForm.column1.Text & My.Forms.MainForm.HelpPageBoxes(0).Text & carta1(j)
            Next j
        End If
    End Sub
    ''' <summary>
    ''' Removes the leading tag word from slots 1 to 400. Slot 1 gets a second pass because its
    ''' header has two words: "MENU3, QUESTION&gt;&gt; text" becomes "text".
    ''' </summary>
    Public Sub cancella()
        For _counterI = 1 To 400
            carta1(_counterI) = RemoveFirstWord(carta1(_counterI))
        Next
        carta1(1) = RemoveFirstWord(carta1(1))
    End Sub
End Module
