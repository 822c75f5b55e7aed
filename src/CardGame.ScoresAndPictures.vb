' Records finished rounds into a sorted score list and a six-entry recent history, and resizes or
' jiggles arrays of picture boxes on the main and screen forms to animate them. risultato handles
' each result: it updates punti, ultimo6 and the running total in punti(4), and may call anmFIUM
' or anmFIUM0. mostraPUNTI and ShowOptionsMenu draw button menus, read the choice that menu2
' leaves in lettera, and dispatch to paging, saving and settings. Module counters such as
' _counterI, _counterJ and _counterK, and the buffers _pendingText and _textBuffer, serve as
' scratch for many routines here, so a value held in one must be read before calling another that
' loops over it.
Partial Module CardGame
    ''' <summary>
    ''' A leading "0" in stringtemp clears positivo, which later blocks the cuore call, and is
    ''' stripped from the stored text. An empty remainder skips all recording, but punti(1) is still
    ''' set to "__".
    ''' </summary>
    Public Sub risultato(stringg As String, stringtemp As String)
        Dim moltiplicatore As Single, stringa As String, positivo As Integer, posto As Integer
        stringa = stringtemp
        positivo = "1"
        If Left$(stringa, 1) = "0" Then positivo = "0" : stringa = Right$(stringa, Len(stringa) - 1)
        If stringg <> "" Then ShowMenuMessage(stringg)
        If stringa <> "" Then
            fame1()
            ' The stored entry is punt3() followed by the result text, so list ordering and the
            ' duplicate check include that prefix.
            stringa = punt3() & " " & stringa
            cuore(5, 5)
            ' _counterJ becomes 0 if any of the five older history entries ends in "<" padding;
            ' otherwise the new entry is padded. So every sixth result is padded: a padded entry
            ' in slot 6 scrolls through slots 5 to 1, and only after it drops out is the next
            ' entry padded again.
            _counterJ = -1
            For _counterI = 1 To 5
                ultimo6(_counterI) = ultimo6(_counterI + 1)
                If Right$(ultimo6(_counterI), 1) = "<" Then _counterJ = 0
            Next _counterI
            ultimo6(6) = stringa
            _textBuffer = ""
            ' The pad brings the text after the first word up to 23 characters; at 23 or more the
            ' loop runs zero times and no "<" is added.
            For _counterI = 1 To 23 - Len(RemoveFirstWord(stringa))
                _textBuffer = _textBuffer & "<"
            Next _counterI
            If _counterJ <> 0 Then ultimo6(6) = stringa & _textBuffer
            ' Walks the list from index 4 until it reaches an empty slot or one whose text sorts
            ' after the new entry, and posto becomes that slot. A slot equal to the entry sets
            ' _counterJ to 999, which marks a duplicate.
            _counterI = 4
            Do Until punti(_counterI) = "" Or punti(_counterI) > stringa
                _counterI = _counterI + 1
                If punti(_counterI) = stringa Then _counterJ = 999
            Loop
            posto = _counterI
            ' Repeats earn 0.9 of the heart strength; new entries earn 1.25, may trigger an
            ' animation and are inserted.
            moltiplicatore = 0.9
            If _counterJ <> 999 Then
                moltiplicatore = 1.25
                ' The Else belongs to the inner If: half the time nothing runs; otherwise anmFIUM
                ' runs when the second draw exceeds 0.65, and anmFIUM0 runs in the other cases.
                If Rnd > 0.5 Then If Rnd > 0.65 Then anmFIUM() Else anmFIUM0()
                ' Only results without the "0" marker and with heart strength below 160 call
                ' cuore; 121 to 159 give cuore(4, 4), lower values cuore(11, 11).
                If Val(My.Forms.MainForm.StatusLabels(6).Text) < 160 And positivo <> "0" Then
                    If Val(My.Forms.MainForm.StatusLabels(6).Text) > 120 Then cuore(4, 4) Else cuore(11, 11)
                End If
                ' Shifts slots posto to 998 up by one, working from the top down so each slot is
                ' copied before it is overwritten; the old slot 999 is lost.
                _counterJ = 999
                Do While _counterJ <> posto
                    punti(_counterJ) = punti(_counterJ - 1)
                    _counterJ = _counterJ - 1
                Loop
                punti(posto) = stringa
            End If
            ' Adds the truncated share of heart strength to the total. With strength 100, a new
            ' entry adds 125 and a repeat adds 90. Str leaves a leading space on positive numbers.
            punti(4) = Str(Val(punti(4)) + Int(Val(My.Forms.MainForm.StatusLabels(6).Text) * moltiplicatore))
        End If
        punti(1) = "__"
    End Sub
    ''' <summary>
    ''' Restores sizes after anmFIUM shrinks them. Each group copies width and height from a
    ''' reference picture (1, 51, 58 or 46) that anmFIUM never scales. Top and Left are not
    ''' restored.
    ''' </summary>
    Public Sub anmFIUM0()
        For _counterI = 11 To 45
            My.Forms.MainForm.fiumi(_counterI).Width = My.Forms.MainForm.fiumi(1).Width
            My.Forms.MainForm.fiumi(_counterI).Height = My.Forms.MainForm.fiumi(1).Height
        Next _counterI
        For _counterI = 52 To 56
            My.Forms.MainForm.fiumi(_counterI).Width = My.Forms.MainForm.fiumi(51).Width
            My.Forms.MainForm.fiumi(_counterI).Height = My.Forms.MainForm.fiumi(51).Height
        Next _counterI
        For _counterI = 57 To 60
            My.Forms.MainForm.fiumi(_counterI).Width = My.Forms.MainForm.fiumi(58).Width
            My.Forms.MainForm.fiumi(_counterI).Height = My.Forms.MainForm.fiumi(58).Height
        Next _counterI
        For _counterI = 46 To 67
            ' Jumping from 51 to 61 leaves 51 to 60 to the loops above, so this loop covers 46 to
            ' 50 and 61 to 67.
            If _counterI = 51 Then _counterI = 61
            My.Forms.MainForm.fiumi(_counterI).Width = My.Forms.MainForm.fiumi(46).Width
            My.Forms.MainForm.fiumi(_counterI).Height = My.Forms.MainForm.fiumi(46).Height
        Next _counterI
    End Sub
    ''' <summary>
    ''' Hides action buttons 0 through GetValueText(17), then shrinks and shifts one of two picture
    ''' groups, chosen by whether punt3() matches event text 5 or 6. Any other value changes only
    ''' the buttons. Each step multiplies the current size, so repeated calls compound until
    ''' anmFIUM0 resets them.
    ''' </summary>
    Public Sub anmFIUM()
        Dim xx As Single, ddd As Single
        For _counterI = 0 To GetValueText(17) : My.Forms.MainForm.ActionButtons(_counterI).Visible = False : Next _counterI
        _pendingText = punt3()
        Select Case _pendingText
            Case GetEventText(5)
                ' xx is a percentage of the current size. With chance 0.36, _counterK becomes -1
                ' and each picture draws its own xx of 50 plus RandomInt(4) instead of the shared
                ' value.
                xx = 69 - 1.72 * RandomInt(2)
                _counterK = 0
                If Rnd > 0.64 Then _counterK = -1
                For _counterI = 48 To 67
                    ' Skipping 51 and 58 leaves anmFIUM0's reference pictures at their size. Each
                    ' picture is hidden while it changes, and only those below 55 also move right.
                    If _counterI = 51 Or _counterI = 58 Then _counterI = _counterI + 1
                    If _counterK <> 0 Then xx = 50 + RandomInt(4)
                    My.Forms.MainForm.fiumi(_counterI).Visible = False
                    My.Forms.MainForm.fiumi(_counterI).Width = xx / 100 * My.Forms.MainForm.fiumi(_counterI).Width
                    My.Forms.MainForm.fiumi(_counterI).Top = My.Forms.MainForm.fiumi(_counterI).Top + 3.44 * _scaleY
                    My.Forms.MainForm.fiumi(_counterI).Height = xx / 100 * My.Forms.MainForm.fiumi(_counterI).Height
                    My.Forms.MainForm.fiumi(_counterI).Visible = True
                    If _counterI < 55 Then My.Forms.MainForm.fiumi(_counterI).Left = My.Forms.MainForm.fiumi(_counterI).Left + 3.44 * _scaleX
                Next _counterI
            Case GetEventText(6)
                xx = 69
                ' The percentage falls by 0.06 per picture up to 39, then by 9.2 per picture: 11
                ' gets 68.94, 39 gets 67.26, 40 gets 58.06 and 45 gets 12.06. Only pictures below
                ' 28 also move right.
                ddd = 0.06
                For _counterI = 11 To 45
                    If _counterI > 39 Then ddd = 9.2
                    xx = xx - ddd
                    My.Forms.MainForm.fiumi(_counterI).Visible = False
                    My.Forms.MainForm.fiumi(_counterI).Width = xx / 100 * My.Forms.MainForm.fiumi(_counterI).Width
                    My.Forms.MainForm.fiumi(_counterI).Top = My.Forms.MainForm.fiumi(_counterI).Top + 3.44 * _scaleY
                    My.Forms.MainForm.fiumi(_counterI).Height = xx / 100 * My.Forms.MainForm.fiumi(_counterI).Height
                    My.Forms.MainForm.fiumi(_counterI).Visible = True
                    If _counterI < 28 Then My.Forms.MainForm.fiumi(_counterI).Left = My.Forms.MainForm.fiumi(_counterI).Left + 3.44 * _scaleX
                Next _counterI
        End Select
    End Sub
    ''' <summary>
    ''' An argument of 999 hands off to inse1 instead. Otherwise soleN picks the group: 2 starts
    ''' from picture 46 up, 3 from picture 1 up, and any other value does nothing. The loop covers
    ''' count + 1 pictures and reuses i as its counter. Only the random part of each offset is
    ''' scaled by _scaleY or _scaleX.
    ''' </summary>
    Public Sub SplashRivers(i As Integer)
        If i = 999 Then inse1() : Exit Sub
        Dim first As Integer, count As Integer
        _counterK = soleN()
        Select Case _counterK
            Case 2 : first = 46 + RandomInt(6) : count = 7 + RandomInt(6)
            Case 3 : first = 1 + RandomInt(9) : count = 7 + RandomInt(23)
            Case Else : Exit Sub
        End Select
        For i = first To first + count
            My.Forms.MainForm.fiumi(i).Top = My.Forms.MainForm.fiumi(i).Top + 4 - RandomInt(8) * _scaleY
            My.Forms.MainForm.fiumi(i).Left = My.Forms.MainForm.fiumi(i).Left - 5 + RandomInt(comi) * _scaleX
        Next i
    End Sub
    ''' <summary>
    ''' Copies image and size from picture j to picture i in the same array; the helpers below copy
    ''' the same way between the other picture arrays.
    ''' </summary>
    Public Sub CopyRiverPicture(i As Integer, j As Integer)
        My.Forms.MainForm.fiumi(i).Image = My.Forms.MainForm.fiumi(j).Image
        My.Forms.MainForm.fiumi(i).Width = My.Forms.MainForm.fiumi(j).Width
        My.Forms.MainForm.fiumi(i).Height = My.Forms.MainForm.fiumi(j).Height
    End Sub
    Public Sub QUAqua(i As Integer, j As Integer)
        My.Forms.MainForm.quadri(i).Image = My.Forms.MainForm.quadri(j).Image
        ' Stretch mode makes the copied image fill the copied size.
        My.Forms.MainForm.quadri(i).SizeMode = PictureBoxSizeMode.StretchImage
        My.Forms.MainForm.quadri(i).Width = My.Forms.MainForm.quadri(j).Width
        My.Forms.MainForm.quadri(i).Height = My.Forms.MainForm.quadri(j).Height
    End Sub
    Public Sub ALBalb(i As Integer, j As Integer)
        My.Forms.bf.alberi(i).Image = My.Forms.bf.alberi(j).Image
        My.Forms.bf.alberi(i).Width = My.Forms.bf.alberi(j).Width
        My.Forms.bf.alberi(i).Height = My.Forms.bf.alberi(j).Height
    End Sub
    Public Sub SCHsch(i As Integer, j As Integer)
        ' The size comes from the scaled screen dimensions, not from the source picture.
        My.Forms.ScreenForm.schermo(i).Image = My.Forms.ScreenForm.schermo(j).Image
        My.Forms.ScreenForm.schermo(i).Width = _scaleX * screenW
        My.Forms.ScreenForm.schermo(i).Height = _scaleY * screenH
    End Sub
    Public Sub PERcom(i As Integer, j As Integer)
        My.Forms.ScreenForm.persona(i).Width = My.Forms.ScreenForm.CompPictures(j).Width
        My.Forms.ScreenForm.persona(i).Height = My.Forms.ScreenForm.CompPictures(j).Height
        My.Forms.ScreenForm.persona(i).Image = My.Forms.ScreenForm.CompPictures(j).Image
    End Sub
    Public Sub PERqua(i As Integer, j As Integer)
        My.Forms.ScreenForm.persona(i).Width = My.Forms.MainForm.quadri(j).Width
        My.Forms.ScreenForm.persona(i).Height = My.Forms.MainForm.quadri(j).Height
        My.Forms.ScreenForm.persona(i).Image = My.Forms.MainForm.quadri(j).Image
    End Sub
    Public Sub TESqua(i As Integer, j As Integer)
        My.Forms.ScreenForm.testa(i).Width = My.Forms.MainForm.quadri(j).Width
        My.Forms.ScreenForm.testa(i).Height = My.Forms.MainForm.quadri(j).Height
        My.Forms.ScreenForm.testa(i).Image = My.Forms.MainForm.quadri(j).Image
    End Sub
    Public Sub QUAtes(i As Integer, j As Integer)
        My.Forms.MainForm.quadri(i).Width = My.Forms.ScreenForm.testa(j).Width
        My.Forms.MainForm.quadri(i).Height = My.Forms.ScreenForm.testa(j).Height
        My.Forms.MainForm.quadri(i).Image = My.Forms.ScreenForm.testa(j).Image
    End Sub
    Public Sub SCHqua(j As Integer)
        ' The target is made slightly wider than the source; the height is copied unchanged.
        My.Forms.ScreenForm.schermo(0).Width = My.Forms.MainForm.quadri(j).Width * 1.031
        My.Forms.ScreenForm.schermo(0).Height = My.Forms.MainForm.quadri(j).Height
        My.Forms.ScreenForm.schermo(0).Image = My.Forms.MainForm.quadri(j).Image
    End Sub
    Public Sub TEStes(i As Integer, j As Integer)
        My.Forms.ScreenForm.testa(i).Width = My.Forms.ScreenForm.testa(j).Width
        My.Forms.ScreenForm.testa(i).Height = My.Forms.ScreenForm.testa(j).Height
        My.Forms.ScreenForm.testa(i).Image = My.Forms.ScreenForm.testa(j).Image
    End Sub
    Public Sub SOLqua(j As Integer)
        My.Forms.MainForm.SunPictures(5).Width = My.Forms.MainForm.quadri(j).Width
        My.Forms.MainForm.SunPictures(5).Height = My.Forms.MainForm.quadri(j).Height
        My.Forms.MainForm.SunPictures(5).Image = My.Forms.MainForm.quadri(j).Image
    End Sub
    Public Sub PERtes(i As Integer, j As Integer)
        My.Forms.ScreenForm.persona(i).Width = My.Forms.ScreenForm.testa(j).Width
        My.Forms.ScreenForm.persona(i).Height = My.Forms.ScreenForm.testa(j).Height
        My.Forms.ScreenForm.persona(i).Image = My.Forms.ScreenForm.testa(j).Image
    End Sub
    ''' <summary>
    ''' Labels buttons 0 to 8 and acts on the choice that menu2 leaves in lettera. Save stays hidden
    ''' once ShowOptionsMenu has written the NO_SAVE marker. A lettera of 1000 redraws this menu by
    ''' calling it again.
    ''' </summary>
    Public Sub mostraPUNTI()
        My.Forms.MainForm.StatusLabels(0).Text = ""
        My.Forms.MainForm.ActionButtons(0).Text = "List all of my score                 "
        My.Forms.MainForm.ActionButtons(1).Text = "Switch level                            "
        My.Forms.MainForm.ActionButtons(2).Text = "What is everything?               "
        My.Forms.MainForm.ActionButtons(3).Text = "Easy or harder reading          "
        My.Forms.MainForm.ActionButtons(4).Text = "Make up 1 question (easy)   "
        My.Forms.MainForm.ActionButtons(5).Text = "Make up your own questions"
        My.Forms.MainForm.ActionButtons(6).Text = "LOAD                                    "
        My.Forms.MainForm.ActionButtons(7).Text = "SAVE                                      "
        My.Forms.MainForm.ActionButtons(8).Text = "..for teacher                            "
        andare(0, 8, 0)
        If _savedLines(0) = "NO_SAVE" Then My.Forms.MainForm.ActionButtons(7).Visible = False
        menu2()
        Select Case lettera
            Case 0 : mostraPUNTI2()
            Case 1 : VUOLEstagionePunti() : DIvita()
            Case 2
                _pendingText = My.Forms.MainForm.wisdom.Text
                ' A hidden reading-level box is reported as "easy".
                If My.Forms.MainForm.wisdom.Visible = False Then _pendingText = "easy"
                _textBuffer = "                               " & UCase(GetEventText(0)) & _lineBreak & _lineBreak & "(At right) Your reading level is set to >>>>   " & UCase(_pendingText) & _lineBreak & _lineBreak & "(Sun icon) Your level/season >>>>>>>>>   " & UCase(My.Forms.MainForm.StatusLabels(3).Text) & _lineBreak & "One of four levels." & _lineBreak & _lineBreak & "(Beating heart icon) Your strength >>>>>  " & My.Forms.MainForm.StatusLabels(6).Text & _lineBreak & "Goes up and adds onto the total each time you understand something new.  If not, strength goes " & _lineBreak & _lineBreak & "(Under heart icon) Your total points >>>>   " & My.Forms.MainForm.StatusLabels(4).Text & _lineBreak & "How many years you have been doing the game." & _lineBreak & _lineBreak & "(Words at bottom) Your last 6 scores." & _lineBreak & _lineBreak & "(Large picture)  Shows your level/season, and goes with the sun icon." & _lineBreak & _lineBreak & "                    ....Your own questions, click 'Make up your own'" & _lineBreak & _lineBreak & "                    ....If you like, click on pictures for information."
                ShowMessage(_textBuffer)
            Case 3 : facile()
            Case 4 : TREcarte(0)
            Case 5 : TREcarte(-1)
            Case 6 : carica("LEGGE")
            Case 7
                ' Saving needs an entry in punti(8), the fourth list slot after the total; with
                ' less, the too-short message is shown.
                If punti(8) = "" Then ShowMessage("Score's too short to save.") Else carica("SCRIVO")
            Case 8 : ShowOptionsMenu()
            Case Is = 1000
                mostraPUNTI()
        End Select
    End Sub
    ''' <summary>
    ''' Pages the score list in column1 while the action buttons and bottom bars are hidden. Empty
    ''' slots 4 to 7 first get a placeholder text.
    ''' </summary>
    Public Sub mostraPUNTI2()
        Dim pageSize As Integer, page As Integer, last As Integer, shown As New Dictionary(Of Integer, Boolean)
        For _counterI = 4 To 7 : If punti(_counterI) = "" Then punti(_counterI) = "Find more things for here"
        Next _counterI
        For _counterI = bottA To bottW : shown(_counterI) = My.Forms.MainForm.ActionButtons(_counterI).Visible : My.Forms.MainForm.ActionButtons(_counterI).Visible = False
        Next _counterI
        My.Forms.MainForm.basso.Visible = False
        My.Forms.MainForm.bass1.Visible = False
        _counterJ = 0
        ' All three page buttons show only when slot 30 holds an entry; otherwise only button 2
        ' shows.
        If punti(30) = "" Then _counterJ = 2
        For _counterI = _counterJ To 2 : My.Forms.MainForm.ListPageButtons(_counterI).Visible = True
        Next _counterI
        My.Forms.MainForm.column1.Visible = True
        pageSize = 33
        page = 1
        ' Each page shows slots last - 33 through last, stopping at the first empty one: page 1
        ' covers 5 to 38 and page 2 covers 38 to 71, so the boundary slot appears on both. If a
        ' page's first slot is empty, page drops to 0 without calling menu2, and the lettera of 0
        ' still left from the last choice makes it 1, so "next" past the end returns to page 1.
        ' Choice 1 goes back to page 1, and any higher choice leaves.
        Do While page >= 1
            last = 5 + pageSize * page
            My.Forms.MainForm.column1.Text = "TOTAL:-     " & punti(4) & _lineBreak & "  Heart:-         " & My.Forms.MainForm.StatusLabels(6).Text & _lineBreak & "  All:-"
            For _counterI = last - pageSize To last
                If punti(last - pageSize) = "" Then page = 0
                If punti(_counterI) = "" Then Exit For
                My.Forms.MainForm.column1.Text = My.Forms.MainForm.column1.Text & _lineBreak & punti(_counterI)
            Next _counterI
            If page > 0 Then menu2()
            If lettera = 0 Then page = page + 1
            If lettera = 1 Then page = 1
            If lettera > 1 Then page = 0
        Loop
        My.Forms.MainForm.column1.Visible = False
        My.Forms.MainForm.basso.Visible = True
        My.Forms.MainForm.bass1.Visible = True
        For _counterI = 0 To 2 : My.Forms.MainForm.ListPageButtons(_counterI).Visible = False
        Next _counterI
        ' Each button comes back as the menu left it.
        For Each button In shown : My.Forms.MainForm.ActionButtons(button.Key).Visible = button.Value
        Next button
    End Sub
    ''' <summary>
    ''' Labels buttons 0 to 6 and dispatches on lettera as mostraPUNTI does; 1000 shows the main
    ''' menu, then returns here.
    ''' </summary>
    Public Sub ShowOptionsMenu()
        My.Forms.MainForm.StatusLabels(0).Text = ""
        My.Forms.MainForm.ActionButtons(0).Text = "Set reading level                        "
        My.Forms.MainForm.ActionButtons(1).Text = "Slow down rushing                    "
        My.Forms.MainForm.ActionButtons(2).Text = "Handy classroom ideas             "
        My.Forms.MainForm.ActionButtons(3).Text = "See all 'your own' questions     "
        My.Forms.MainForm.ActionButtons(4).Text = "Make this into network version"
        My.Forms.MainForm.ActionButtons(5).Text = "This game is current for 2012   "
        My.Forms.MainForm.ActionButtons(6).Text = "HALL   of   FAME                     "
        andare(0, 6, 0) : menu2()
        Select Case lettera
            Case 0 : facile()
            Case 1 : rushing()
            Case 2 : inse2()
            Case 3
                ' Own questions are kept in _savedLines as four blocks of 64 lines from tCOMINC,
                ' one per level named by GetEventText(4) to GetEventText(7). Blank lines are
                ' skipped, and a block with no text is not shown.
                For _counterJ = 0 To 3
                    _pendingText = ""
                    _counterK = _counterJ * 64
                    For _counterI = tCOMINC + _counterK To tCOMINC + _counterK + 63
                        If GetWord(_savedLines(_counterI), 1) <> "" Then _pendingText = _pendingText & vbCr & _savedLines(_counterI)
                    Next _counterI
                    If GetWord(_pendingText, 1) <> "" Then
                        ShowMessage("In level " & GetEventText(_counterJ + 4) & " the questions are...")
                        ShowMessage(_pendingText)
                    End If
                Next _counterJ
                ShowMessage("Click      -> CONTROLS     -> MAKE UP OWN QS             ...to make up qs.")
            Case 4
                Dim prompts(2) As String
                prompts(0) = "THIS STOPS SAVING BY THIS GAME, (ie click [Controls], [Save] ).    It is then more suitable for a network where many users start it up from 1 copy of the program at the same time.                          Continue?"
                prompts(1) = "Cannot undo.     Continue?"
                prompts(2) = "DO NOW?     STOP SAVING BY THIS GAME?"
                ' All three prompts must be answered Yes: _counterI stays -1 only on Yes, and once
                ' it is 0 the remaining prompts are skipped. Only then is NO_SAVE written to slot
                ' 0 and persisted with salva, after which mostraPUNTI hides Save.
                _counterI = -1
                For _counterJ = 0 To 2
                    If _counterI <> 0 Then If MsgBox(prompts(_counterJ), vbYesNoCancel, Chr(164)) = vbYes Then _counterI = -1 Else _counterI = 0
                Next _counterJ
                If _counterI <> 0 Then _savedLines(0) = "NO_SAVE" : salva("SCRIVE") : ShowMessage("CHANGE DONE. No [Controls] [Save] option.")
            Case 5 : ShowMessage("If updating, download from the following site:-") : ShowMessage("Google  'SCHOOLGAMES.EXAMPLE' then OUR_STORY/RESOURCES/ scroll down,")
            Case 6
                ShowMessage("Jesus game         Ava, Hillview,          10593" & _lineBreak & "Jagara game       Zoe, Hillview,       9510" & _lineBreak & _lineBreak & "Horse race          Nora,  Hillview,    21sec.")
            Case Is = 1000 : mostraPUNTI() : ShowOptionsMenu()
        End Select
    End Sub
    ''' <summary>
    ''' Reads the pause for red messages into _savedLines(3) and persists it. Cancel or an empty
    ''' entry gives "7". Values are clamped to 1 to 30, and anything over 4000 becomes 1. _counterK
    ''' keeps the raw typed number, so the checks for 4170 and 4171 still see it after the saved
    ''' setting is clamped.
    ''' </summary>
    Public Sub rushing()
        Dim choice As Integer
        _savedLines(3) = InputBox("(For red messages) Pause setting is " & _savedLines(3) & "." & vbCr & "Normal is 7." & vbCr & vbCr & "Type new pause setting (1 to 30)", Chr(164))
        If _savedLines(3) = "" Then _savedLines(3) = "7"
        _counterK = Val(_savedLines(3))
        If _counterK > 30 Then _savedLines(3) = "30"
        If _counterK < 1 Then _savedLines(3) = "1"
        If _counterK > 4000 Then _savedLines(3) = "1"
        salva("SCRIVE")
        ShowBoomMessage("This is the speed...")
        If _counterK = 4170 Then My.Forms.MainForm.PROVA.Visible = True : My.Forms.ScreenForm.prova.Visible = True
        If _counterK = 4171 Then
            ' Choice 1 shows velocita and sets it to the typed value plus 99; 2 to 4 call their
            ' routines; values above 9 go to JumpToScene; 5 to 9 and anything else reach the Case
            ' Else message.
            choice = Val(InputBox("1    velocita" & _lineBreak & "2    boraring" & _lineBreak & "3    boom2" & _lineBreak & "4    cavallo 0" & _lineBreak & "12       VAgame koala" & _lineBreak & "13       VAdanza" & _lineBreak & "14       VAragazzi" & _lineBreak & "15        VApasqua" & _lineBreak & "16         VApianta" & _lineBreak & _lineBreak & _lineBreak, Chr(164)))
            Select Case choice
                Case 1 : ShowMessage(velocita) : velocita = Val(InputBox("Velocita nuovo?" & _lineBreak & _lineBreak, Chr(164))) : velocita = velocita + 99
                Case 2 : boraring()
                Case 3 : My.Forms.MainForm.PROVA.Visible = False : boom2(0)
                Case 4 : cavallo(0)
                Case Is > 9 : JumpToScene(choice)
                Case Else : ShowMessage("NIENTE SCIELTO...")
            End Select
        End If
    End Sub
End Module
