''' <summary>
''' Holds the game's shared state and the helpers that work on it. It scales the form's controls
''' from a design size to the real screen and shows notices in message boxes. It times waits with a
''' busy loop sized by a calibrated speed value, saves and loads the `_savedLines` table to a file,
''' loads numbered pictures, and picks words out of strings. The counters `_counterI` to `_counterN`
''' are module-wide, so a helper called inside another's loop can change that loop's index.
''' `InitializeLayout` must run before code that uses `_scaleX`/`_scaleY`, and `Orologio` before
''' `WaitSeconds`, whose counted phase does nothing while `velocita` is still 0.
''' </summary>
Module GameModule
    ''' <summary>
    ''' Read once when the module is first used; `ShowFormattedMessage` puts it between the
    ''' underline rows and the text.
    ''' </summary>
    Public _lineBreak As String = My.Forms.MainForm.EntryBox.Text
    ''' <summary>
    ''' When writing, every entry from index 0 to this one is saved even if empty; past it, the
    ''' first empty entry ends the file.
    ''' </summary>
    Public Const pCOMINC As Integer = 278
    ''' <summary>
    ''' Value held in `lettera` while `menu2` waits; any other value ends the wait.
    ''' </summary>
    Public Const MenuRunning As Integer = 999
    ''' <summary>
    ''' Highest index of `_savedLines`, so the table has 10000 entries; it also bounds the read and
    ''' write loops.
    ''' </summary>
    Public Const MaxLines As Integer = 9999
    ''' <summary>
    ''' Requested form size, clamped to the largest trackable window; its negative is used to move
    ''' the notice labels out of view.
    ''' </summary>
    Public Const FormSize As Integer = 33333
    Public Const FarOffScreen As Integer = 999999
    Public _savedLines(MaxLines) As String
    ''' <summary>
    ''' Rows 1 to Qi are filled by `salva2`: column 0 holds the box width, column 1 its height,
    ''' taken after the picture is loaded.
    ''' </summary>
    Public _quadriSizes(999, 1) As Single  'quad size array
    Public _schermSizes(999, 1) As Single  'screen size array
    ''' <summary>
    ''' `velocita` is the loop count per second set by `Orologio`; `_wordStart` is left by `GetWord`
    ''' at the start of the last word it scanned.
    ''' </summary>
    Public velocita As Long, _wordStart As Integer = 0, _counterI As Integer = 0, _counterJ As Integer = 0,
        _counterK As Integer = 0, _counterL As Integer = 0, _counterM As Integer = 0,
        _counterN As Integer = 0, lettera As Integer, menuP As Long
    ''' <summary>
    ''' Screen size over the design size `screenW` and `screenH`; a 1920-pixel-wide screen against a
    ''' design width of 960 gives 2.
    ''' </summary>
    Public _scaleX As Single, _scaleY As Single, _counterII As Integer = 0, _counterJJ As Integer = 0
    Public _pendingText As String = "", _textBuffer As String = "", _outputText As String = ""
    '-------------------------------------------------------------------------------------------
    Sub InitializeLayout(ByVal aTAG As String)
        ' Font sizes follow the vertical scale: 12 and 56 points become 24 and 112 when `_scaleY`
        ' is 2.
        Dim fo As Font, fp As Font
        ' Any tag other than BUILD points the form's Tag at a data folder and shows `PROVA`, which
        ' later lets `finire` quit without asking.
        If aTAG <> "BUILD" Then My.Forms.MainForm.Tag = "C:\WINDOWS\data9\" : My.Forms.MainForm.PROVA.Visible = True
        Randomize()
        _scaleX = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width / screenW
        _scaleY = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height / screenH
        ' A "Drive" event narrows the horizontal scale by 14%.
        If GetWord(StoryScenes.GetEventText(0), 1) = "Drive" Then _scaleX = _scaleX * 0.86
        fo = New Font("Times New Roman", 12 * _scaleY)
        fp = New Font("Times New Roman", 56 * _scaleY)
        ' Sizes are multiplied in place, so running this sub a second time would scale the
        ' controls twice.
        For _counterI = 0 To 4 : My.Forms.MainForm.Quit(_counterI).Left *= _scaleX : My.Forms.MainForm.Quit(_counterI).Top *= _scaleY : My.Forms.MainForm.Quit(_counterI).Width *= _scaleX : My.Forms.MainForm.Quit(_counterI).Height *= _scaleY : My.Forms.MainForm.Quit(_counterI).Font = fo : Next
        ' Windows clamps a form to the largest window size; the clamp is written out for hosts that don't.
        My.Forms.MainForm.Width = Math.Min(FormSize, SystemInformation.MaxWindowTrackSize.Width) : My.Forms.MainForm.Height = Math.Min(FormSize, SystemInformation.MaxWindowTrackSize.Height)
        ' The upper bounds come from story values 17 and 18 and are inclusive.
        For _counterI = 0 To StoryScenes.GetValueText(17) : My.Forms.MainForm.ActionButtons(_counterI).Left *= _scaleX : My.Forms.MainForm.ActionButtons(_counterI).Top *= _scaleY : My.Forms.MainForm.ActionButtons(_counterI).Width *= _scaleX : My.Forms.MainForm.ActionButtons(_counterI).Height *= _scaleY : My.Forms.MainForm.ActionButtons(_counterI).Font = fp : Next
        For _counterI = 0 To StoryScenes.GetValueText(18) : My.Forms.MainForm.StatusLabels(_counterI).Left *= _scaleX : My.Forms.MainForm.StatusLabels(_counterI).Top *= _scaleY : My.Forms.MainForm.StatusLabels(_counterI).Width *= _scaleX : My.Forms.MainForm.StatusLabels(_counterI).Height *= _scaleY : My.Forms.MainForm.StatusLabels(_counterI).Font = fo : Next
        For _counterI = 0 To 3
            My.Forms.MainForm.giallo(_counterI).Left *= _scaleX : My.Forms.MainForm.giallo(_counterI).Top *= _scaleY : My.Forms.MainForm.giallo(_counterI).Width *= _scaleX : My.Forms.MainForm.giallo(_counterI).Height *= _scaleY
        Next
        My.Forms.MainForm.rifres.Left *= _scaleX : My.Forms.MainForm.rifres.Top *= _scaleY : My.Forms.MainForm.rifres.Width *= _scaleX : My.Forms.MainForm.rifres.Height *= _scaleY : My.Forms.MainForm.EntryBox.Width *= _scaleX : My.Forms.MainForm.EntryBox.Height *= _scaleY
    End Sub
    Sub ShowNotice3333()
        ShowMessage(3333) : End Sub
    Sub ShowNotice44444()
        ShowMessage(44444) : End Sub
    Sub ShowNotice55555()
        ShowMessage(55555) : End Sub
    ''' <summary>
    ''' Only shrinks, never enlarges: `quadri(1)` is capped at `quI` scaled in both width and
    ''' height, `quadri(2)` at `quJ`; with `quI` = 100 and `_scaleX` = 1.5 the width cap is 150.
    ''' </summary>
    Sub quad1(ByVal quI As Integer, ByVal quJ As Integer)
        Dim ij(2) As Integer
        ij(1) = quI : ij(2) = quJ
        For _counterK = 1 To 2 : My.Forms.MainForm.quadri(_counterK).SizeMode = PictureBoxSizeMode.StretchImage
            If My.Forms.MainForm.quadri(_counterK).Width > ij(_counterK) * _scaleX Then My.Forms.MainForm.quadri(_counterK).Width = ij(_counterK) * _scaleX
            If My.Forms.MainForm.quadri(_counterK).Height > ij(_counterK) * _scaleY Then My.Forms.MainForm.quadri(_counterK).Height = ij(_counterK) * _scaleY
        Next
    End Sub
    Sub WaitSeconds(ByVal t As Single)
        Dim co As Long = 0, x As Single = 0
        ' tymer counts whole seconds, so this always waits at least until the clock's next second
        ' ticks over; for t = 6 the limit is 0.5, so a 1-second difference ends it. The difference
        ' is taken round midnight, where tymer goes back to 0.
        co = tymer() : Do : Loop While (tymer() - co + 86400) Mod 86400 <= t / 12
        ' For t of 10 or more the factor is 0.1; for 0 < t < 10 it is 1, since the later test
        ' overrides the first between 9 and 10. `x` then becomes t/10 or t.
        If t > 9 Then x = 0.1
        If t < 10 And t > 0 Then x = 1
        If t > 0.001 And t < 1 Then x = 1
        If t < 0.001 Then Exit Sub
        x *= t
        ' With `velocita` 10000, t = 2 gives x = 2 and 6000 passes; t = 20 also gives x = 2.
        For _counterI = 1 To Int((velocita - 7000) * x)
            ' Each pass formats the current time, which is the work this count is sized against;
            ' seconds are never below -1, so the test does not end the loop.
            If -1 > Format(Now, "ss") Then Exit For
        Next
    End Sub
    Sub ShowFormattedMessage(ByVal s As String)  'MESSAGE COMPOSITION
        Dim n5 As String, spazio As String, frase As Integer, pri As String, secc As String
        ' Text longer than 28 characters is shown as it is, without spacing or underlines.
        n5 = "" : frase = Len(s) : If frase > 28 Then ShowMessage(s) : Exit Sub
        ' "@" marks the end, so an "@" inside the text also stops the spacing.
        s = UCase(s) : s += "@" : _outputText = ""
        For _counterI = 1 To Len(s) : pri = Mid(s, _counterI, 1) : secc = Mid(s, _counterI + 1, 1) : If pri = "@" Then Exit For
            ' A space follows a character unless the next one is outside codes 65–122 and not a
            ' space, or the character is "(": "HI!" becomes "H I!".
            spazio = " " : If (Asc(secc) < 65 Or Asc(secc) > 122) And secc <> " " Or pri = "(" Then spazio = ""
            _outputText += pri + spazio
        Next
        ' One underscore per character of the spaced text but one, at most 96.
        For _counterI = 1 To Len(_outputText) - 1 : n5 += "_" : If _counterI > 95 Then Exit For
        Next : _outputText += " " : If frase > 20 Then _outputText = "  " + _outputText
        ShowMessage(n5 & _lineBreak & _lineBreak & _outputText & _lineBreak & _lineBreak & n5)
    End Sub
    Sub ShowMessage(ByVal s As String)
        MsgBox(s, , Chr(164))
    End Sub
    ''' <summary>
    ''' A leading number is a colour code and is stripped. With 1, `Quit(3)` takes the colour of
    ''' `giallo(0)` for this notice and gets back the colour of `Quit(5)` at the end.
    ''' </summary>
    Sub ShowRedMessage(ByVal s As String) 'scrive nel giallo e toglie quello che c'era
        Dim l As Single, le As Integer, S0 As Integer, livello As Integer
        ' `le` is measured before the number is removed, so the code and its space count toward
        ' the label width.
        le = Len(s) : S0 = Val(GetWord(s, 1)) : If S0 <> 0 Then s = RemoveFirstWord(s)
        If S0 = 1 Then My.Forms.MainForm.Quit(3).BackColor = My.Forms.MainForm.giallo(0).BackColor
        ' Action buttons stay visible only for "Learn" and "Drive" events.
        Select Case GetWord(StoryScenes.GetEventText(0), 1)
            Case "Learn", "Drive"
            Case Else
                For _counterI = 0 To StoryScenes.GetValueText(17) : My.Forms.MainForm.ActionButtons(_counterI).Visible = False : Next
        End Select
        ' Width grows with length: 10 characters at scale 1 give 27.5×10 + 41.27 = 316.27.
        s = " " & s : l = 27.5 * _scaleX * le + 41.27 * _scaleX : For _counterJ = 3 To 4 : My.Forms.MainForm.Quit(_counterJ).Width = l : Next
        ' Left edge moves left as text grows: 192.57 − 68.8 = 123.77 for 10 characters, and it is
        ' clamped at 0.
        My.Forms.MainForm.Quit(3).Text = s : l = 192.57 * _scaleX - 6.88 * _scaleX * le : If l < 0 Then l = 0
        For _counterJ = 3 To 4 : My.Forms.MainForm.Quit(_counterJ).Left = l : Next
        ' Sets `_counterI` when the level is 1 to 30, so a caller looping on `_counterI` sees it
        ' changed.
        livello = Val(_savedLines(3)) : l = 1 : If livello > 0 And livello < 31 Then _counterI = livello
        l += le / 3
        If Not CheckChallenge() Then l *= 1.7
        ' The message box is modal; after it closes, both labels are moved out of view.
        rifres2() : ShowMessage(s) : For _counterJ = 3 To 4 : My.Forms.MainForm.Quit(_counterJ).Left = -FormSize : Next
        If S0 = 1 Then S0 = -1
        My.Forms.MainForm.Quit(3).BackColor = My.Forms.MainForm.Quit(5).BackColor
    End Sub
    ''' <summary>
    ''' Calibrates `velocita`. Six times it counts spins until the seconds digit changes, then
    ''' averages. The result is added to any earlier value before the division.
    ''' </summary>
    Sub Orologio()
        For _counterI = 1 To 6 : Dim ultima As String = Right(TimeString, 1), ritornata As Double = 1
            Do : If ultima <> Right(TimeString, 1) Then Exit Do
                ritornata += 1
            Loop While ritornata <= 9900000
            ' A count of 100000 adds 2000 + 84000 = 86000; a count of 110 or less adds a fixed
            ' 6700.
            If ritornata > 110 Then
                velocita += 2000 + Int(ritornata * 0.84)
            Else : velocita += 6700 : End If
        Next
        velocita /= 6
    End Sub
    Sub salva(ByVal scri As String)
        'il file si chiama come il nome di dove sei ma puo' essere modificato
        If My.Forms.MainForm.Tag <> "data9\" Then Exit Sub
        Dim conta As Integer = 0, nomef As String, er As String, errAt As Integer
        ' The name joins the first four and last three letters of event 0: "Learn French" gives
        ' "learDATAnch.LNO" in the Tag folder.
        nomef = My.Forms.MainForm.Tag + LCase(Left(StoryScenes.GetEventText(0), 4)) + "DATA" + LCase(Right(StoryScenes.GetEventText(0), 3)) + ".LNO" : On Error GoTo 90
        If scri = "SCRIVE" Then        'WRITE
            er = "Error saving. Not saved."
            FileOpen(1, nomef, OpenMode.Output)
            For _counterI = 0 To MaxLines
                ' Entries up to `pCOMINC` are written even when empty, so the fixed part keeps its
                ' line positions when read back.
                If _counterI > pCOMINC And _savedLines(_counterI) = "" Then Exit For
                PrintLine(1, _savedLines(_counterI))
            Next
        Else        'READ
            er = "Can't read file named " & nomef : FileOpen(1, nomef, OpenMode.Input)
            ' Reads at most `MaxLines` + 1 lines; entries past the end of the file keep their old
            ' values.
            For _counterI = 0 To MaxLines
                If EOF(1) Then Exit For
                _savedLines(_counterI) = LineInput(1)
            Next
        End If
        GoTo 11
        ' ShowRedMessage changes _counterI, so the line being read or written is kept in errAt.
        ' A file that can't be opened, or an error past the second, goes to 11, which closes it.
90:     errAt = _counterI
        ' Error 75, or any error once two have been handled, reports and stops.
        If Err.Number = 75 Or conta > 1 Then : ShowRedMessage("-1 " & er) : Resume 11 : End If
        ' A missing or bad file name on the first error stops. Other errors show their number and
        ' skip the failing statement.
        If conta < 1 And (Err.Number = 52 Or Err.Number = 53) Then : ShowRedMessage("-1 " & er) : Resume 11
        Else : ShowRedMessage("-1 Done   " & Str(Err.Number)) : End If
        conta += 1 : _counterI = errAt : Resume Next
11:     FileClose() : If GetWord(_savedLines(3), 1) = "" Then _savedLines(3) = "7" 'default value
        ' Entry 3 is reduced to the number in its first two characters, "12abc" becomes "12", and
        ' `_counterI` is left holding it.
        _counterI = Val(Left(_savedLines(3), 2)) : _savedLines(3) = IntToString(_counterI) : Exit Sub
    End Sub
    ''' <summary>
    ''' Loads QUADRI1.BMP to QUADRIQi.BMP into `MainForm.quadri` and SCHERM1.BMP to SCHERMSi.BMP
    ''' into `ScreenForm.schermo` from the folder `n5n` under Tag. It records each box's size.
    ''' </summary>
    Sub salva2(ByVal n5n As String, ByVal Qi As Integer, ByVal Si As Integer)
        'Scansiona loading da File (nome = dove ti trovi (n5n))
        'preleva figure e loro dimensione
        If My.Forms.MainForm.Tag <> "data9\" Then Exit Sub Else n5n = My.Forms.MainForm.Tag + n5n
        Dim conta As Integer = 0 : Dim ss As String, S0 As String, errAt As Integer : On Error GoTo 90
        S0 = "quadri"
        ' `Str` gives " 1", and `Right` drops its leading space. Backslashes become the platform's
        ' separator.
        For _counterI = 1 To Qi : ss = Str(_counterI) : My.Forms.MainForm.quadri(_counterI).Image = Image.FromFile(Replace(n5n & "\QUADRI" & Right(Str(ss), Len(ss) - 1) & ".BMP", "\", IO.Path.DirectorySeparatorChar))
            _quadriSizes(_counterI, 0) = My.Forms.MainForm.quadri(_counterI).Width : _quadriSizes(_counterI, 1) = My.Forms.MainForm.quadri(_counterI).Height
        Next
        S0 = "scherm"
        For _counterI = 1 To Si : ss = Str(_counterI) : My.Forms.ScreenForm.schermo(_counterI).Image = Image.FromFile(Replace(n5n & "\SCHERM" & Right(Str(ss), Len(ss) - 1) & ".BMP", "\", IO.Path.DirectorySeparatorChar))
            _schermSizes(_counterI, 0) = My.Forms.ScreenForm.schermo(_counterI).Width : _schermSizes(_counterI, 1) = My.Forms.ScreenForm.schermo(_counterI).Height
        Next
        Exit Sub
        ' ShowRedMessage changes _counterI, so the picture's number is kept in errAt.
90:     errAt = _counterI
        ' Only the first error names the missing picture; the next three show their code; later
        ' ones pass silently. Every error skips that picture, which keeps its earlier image.
        If conta < 1 And (Err.Number = 52 Or Err.Number = 53 Or Err.Number = 76) Then
            ShowRedMessage("-1 Picture lost-> " & S0 & Str(_counterI) & ".bmp")
            ShowRedMessage("-1 in-->    \" & n5n)
        ElseIf conta < 4 Then : ShowRedMessage("-1 Done   " & Str(Err.Number)) : End If : conta += 1 : _counterI = errAt : Resume Next
    End Sub
    Sub ShowMenu()
        ' Levels above 20 call `boom2` before the menu.
        If Val(_savedLines(3)) > 20 Then CardGame.boom2(4)
        menu2()
    End Sub
    ''' <summary>
    ''' Spins, calling `pigro` and pumping window events, until code run during that wait sets
    ''' `lettera` to another value.
    ''' </summary>
    Sub menu2()
        'carica tastiera (lettera )
        lettera = MenuRunning : Do : CardGame.pigro() : My.Application.DoEvents() : Loop While lettera = MenuRunning
    End Sub
    Sub finire()
        Dim scelta As MsgBoxResult
        ' With `PROVA` visible the program ends without asking; `End` stops at once, without form
        ' closing events.
        If My.Forms.MainForm.PROVA.Visible = False Then scelta = MsgBox("Quit altogether.  Are you sure?", MsgBoxStyle.YesNo, Chr(164))
        If scelta = MsgBoxResult.Yes Or My.Forms.MainForm.PROVA.Visible = True Then End
    End Sub
    Sub rifres2()
    End Sub
    ''' <summary>
    ''' Values other than 0, 1 and 2 do nothing.
    ''' </summary>
    Sub SCHIOCCquit(ByVal i As Integer)
        Select Case i
            Case 0 : finire()
            Case 1 : CardGame.inse1()
            Case 2 : CardGame.inse2()
        End Select
    End Sub
    ''' <summary>
    ''' Returns -1, which is True, when the second word of `wisdom` is "challenge", otherwise 0.
    ''' </summary>
    Function CheckChallenge() As Single
        If GetWord(My.Forms.MainForm.wisdom.Text, 2) = "challenge" Then CheckChallenge = -1 Else CheckChallenge = 0
    End Function
    ''' <summary>
    ''' "13:05:09" gives 3600×13 + 60×5 + 9 = 47109.
    ''' </summary>
    Function tymer() As Integer
        Dim ora As String = TimeString
        Return 3600 * Val(Left(ora, 2)) + 60 * Val(Mid(ora, 4, 2)) + Val(Right(ora, 2))
    End Function   'return seconds from the beginning of the day
    ''' <summary>
    ''' Skips spaces from `iniz` and returns the position of the first space after a non-space. At
    ''' the end it returns `Len(kk)`: for "ab cd" from 1 the result is 3, from 4 it is 5.
    ''' </summary>
    Function spazi(ByVal kk As String, ByVal iniz As Integer) As Single
        Dim l As Integer, n As Integer, riga As String
        If iniz < 1 Then iniz = 1
        If iniz >= Len(kk) Then spazi = Len(kk) : Exit Function
        riga = kk + " " : n = 0
        For l = iniz To 1000
            ' The appended space is never reached, so the last character's position is returned.
            If l > Len(riga) - 1 Then l = Len(riga) - 1 : Exit For
            If Mid(riga, l, 1) <> " " Then n = 1
            If Mid(riga, l, 1) = " " And n > 0 Then Exit For
        Next : spazi = l
    End Function      'return first space or end of string
    ''' <summary>
    ''' Each word ends where `spazi` finds the next space. The word is cut between two such ends,
    ''' and its leading spaces are trimmed.
    ''' </summary>
    Function GetWord(ByVal k As String, ByVal par3 As Integer) As String
        Dim j As Integer, pos(2000) As Integer, s3 As String, conta As Integer
        If k = "" Then GetWord = "" : Exit Function
        s3 = k + " "
        ' Out-of-range word numbers fall back to the first word.
        If par3 < 1 Or par3 > 1998 Then par3 = 1
        pos(0) = 1
        For j = 1 To par3 : _wordStart = pos(j - 1) : pos(j) = spazi(s3, _wordStart) : Next
        ' "ab cd" word 2: ends 1, 3 and 6 give " cd", trimmed to "cd"; asking past the last word
        ' gives "".
        s3 = Mid(s3, pos(par3 - 1), pos(par3) - pos(par3 - 1))
        For conta = 1 To MaxLines
            If Left(s3, 1) = " " Then s3 = Right(s3, Len(s3) - 1) Else Exit For
        Next
        GetWord = s3
    End Function      'return the chosen (par3) space separated word from a string
    Function IntToString(ByVal m As Integer) As String
        IntToString = LTrim(Str(m)) : End Function  'string convertion from integer to exclude the initial space
    ''' <summary>
    ''' "12 hello" gives "hello"; a single word or empty string gives "".
    ''' </summary>
    Function RemoveFirstWord(ByVal s As String) As String
        Return Right(s, Len(s) - spazi(s, 1))
    End Function          'delete first word
    ''' <summary>
    ''' `Rnd` is below 1, so the result runs from 1 to r for positive r.
    ''' </summary>
    Function RandomInt(ByVal r As Integer) As Integer
        Return Int(Rnd() * r) + 1
    End Function         'random number between 1 and r
    ''' <summary>
    ''' Returns -1 (True) for even numbers and 0 otherwise; 7 gives 3 against 3.5, so 0.
    ''' </summary>
    Function IsEvenValue(ByVal iL As Long) As Integer
        IsEvenValue = 0 : If Int(iL / 2) = iL / 2 Then IsEvenValue = -1
    End Function      'evidenzia se pari
End Module
