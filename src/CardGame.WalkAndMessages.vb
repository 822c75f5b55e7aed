' Runs an overhead walk screen, reached through `bf`, plus shared message, status and name-entry
' helpers. `boraring` moves a marker one grid step per choice read through `menu2`, leaves
' footprints and ends on arrival or timeout. `dire0` and `blocato0` clear the `dire` table and the
' `blocato`/`blocatoT` arrays, and `blocGRAN` then derives `blocato(1, …)` from `dire` before
' showing `ScreenForm`. `cuore` keeps two numbers in `punti(2)` as the player's strength, draws
' 0–5 hearts from the first and ends the program when none remain. The message routines save
' button colours and positions, show the text, then restore them.
Imports Microsoft.VisualBasic.Compatibility
Partial Module CardGame

    Sub boraring()
        Call GospelScenes.schermXbora()


        For _counterI = 0 To 101
            bf.piedi(_counterI).BackColor = bf.piedi(0).ForeColor
            bf.piedi(_counterI).Text = ""
            bf.piedi(_counterI).Width = 4 * _scaleX
            bf.piedi(_counterI).Height = 4 * _scaleY
        Next _counterI
        bf.Tag = -1
        Dim emme As String, p As Single
        Dim aa As Single, bb As Single
        Dim shift As Long
        emme = punti(2)
        ' Items 2–28 get mode 0 and 29–76 get mode 1 from `ALBalb`.
        For _counterI = 2 To 28
            Call ALBalb(_counterI, 0)
        Next _counterI
        For _counterI = 29 To 28 + 48
            Call ALBalb(_counterI, 1)
        Next _counterI
        For _counterK = 1000 To 1003
            bf.botto(_counterK).Visible = True
        Next _counterK
        For _counterI = 0 To 101
            bf.piedi(_counterI).Visible = False
            bf.piedi(_counterI).ForeColor = bf.piedi(0).ForeColor
        Next _counterI
        bf.piedi(102).BringToFront()
        bf.piedi(102).Left = bf.botto(1000).Left + 32 * _scaleX
        bf.piedi(102).Top = bf.botto(1000).Top - 4 * _scaleY
        ' `fo` and `a` are the marker's grid column and row, and `tasto` becomes 27 to end the
        ' loop.
        Dim fo As Long, j As Integer, tasto As Integer
        ' Seconds elapsed in the day, built from the clock's HH (24-hour), mm and ss fields; time
        ' below is measured against this, round midnight too.
        Dim timeinit As Long = 60 * 60 * Val(Format(Now(), "HH")) + 60 * Val(Format(Now(), "mm")) + Val(Format(Now(), "ss"))
        Dim time As Long = 0
        tasto = 1
        fo = GetValueText(0)
        Dim moltip As Long, moltipY As Long
        Dim a As Long
        a = GetValueText(1)
        ' Grid steps are stored as `Long`, so 19.6 at a scale of 1 rounds to 20 pixels; column 10
        ' then sits at Left 200.
        moltip = 19.6 * _scaleX
        moltipY = 20 * _scaleY
        bf.hunter.Left = fo * moltip
        bf.hunter.Top = a * moltipY
        bf.LOADING.Visible = True

        bf.LOADING.Width = 1400
        bf.Show()
        My.Forms.MainForm.Hide()
        ShowFormattedMessage("USE the MOUSE... ")
        bf.LOADING.Visible = False

        ' `shift` is the grid steps per move: 1 here, or 3 once the faster mode is chosen.
        shift = 1

        ' About three times in ten, faster movement starts at once, the arrow buttons are hidden
        ' and `bf.Tag` is cleared, so the in-loop offers never appear.
        If Rnd() < 0.3 Then
            bf.Tag = 0
            For _counterK = 1000 To 1003
                bf.botto(_counterK).Visible = False
            Next _counterK
            If Rnd() > 0.4 Then
                ShowBorderMessage("1 Click trees or hills.")
            Else
                ShowFormattedMessage("Click the trees or hills.")
            End If
            shift = 3
        Else
            Call ShowMessage("USE  MOUSE    Keep doing  Up Down <--  -->")
        End If

        p = GetValueText(4) / 100
        j = 0
        Do While tasto <> 27
            ' `bf.Tag` starts at -1 and is cleared by either offer, so these prompts appear at
            ' most once, and only while `j` (footprints laid) is 8 to 11. `_counterI` is reused as
            ' a flag, so accepting smaller trees skips the speed offer on the same pass. In
            ' `MsgBox`, 4 requests Yes/No buttons and 6 is the Yes reply.
            If bf.Tag And j > 7 And j < 12 Then
                _counterI = 1
                If (Rnd() > 0.7) And CheckChallenge() Then
                    bf.Tag = 0
                    If MsgBox("Make trees smaller?", 4 + 0, Chr(164)) = 6 Then
                        Call boraG()
                        _counterI = 0
                    End If
                End If
                If _counterI And (Rnd() < 0.4) And CheckChallenge() Then
                    bf.Tag = 0
                    _pendingText = "Is that too easy?"
                    If Rnd() < 0.4 Then _pendingText = "Run there?"
                    If MsgBox(_pendingText, 4 + 0, Chr(164)) = 6 Then
                        For _counterK = 1000 To 1003
                            bf.botto(_counterK).Visible = False
                        Next _counterK
                        If Rnd() > 0.4 Then
                            ShowBorderMessage("1 Click trees or hills.")
                        Else
                            ShowFormattedMessage("Click the trees or hills.")
                        End If
                        shift = 3
                    End If
                End If
            End If
            ' `lettera` is preset to `MenuRunning`, so an unchanged value after `menu2` means no
            ' move was chosen and the position stays put.
            lettera = MenuRunning
            Call menu2()
            If lettera <> MenuRunning Then
                ' The old position is kept so the footprint is dropped where the marker was, not
                ' where it goes.
                aa = fo : bb = a
                Select Case lettera
                    Case 1002 : a = a - shift
                    Case 1003 : a = a + shift
                    Case 1000 : fo = fo - shift
                    Case 1001 : fo = fo + shift
                End Select
                ' Out-of-range positions are clamped. With `p` = 1, row 323 snaps back to 297,
                ' column 486 to 465, and any negative row or column becomes 1 or 2.
                If a < (0 - 0.9) Then a = 1
                If a > 322 * p Then a = 297 * p
                If fo < (0 - 0.7) Then fo = 2
                If fo > 485 * p Then fo = 465 * p
                ' Footprints get a small random offset inside the cell. Slot `j` wraps to 2 after
                ' 99, so slots 0 and 1 are only used on the first lap.
                bf.piedi(j).Left = aa * moltip + (3.9 + Int(5.5 * Rnd())) * _scaleX
                bf.piedi(j).Top = bb * moltipY + Int(8.72 * Rnd()) * _scaleY
                bf.piedi(j).Visible = True
                j = j + 1
                If j > 99 Then j = 2
                bf.hunter.Left = fo * moltip
                If lettera = 1000 Then
                    bf.hunter.Left = (bf.hunter.Left) - 20.6
                End If
                bf.hunter.Top = a * moltipY
                ' `punti(2)` is put back to the value saved on entry after every step.
                punti(2) = emme
            End If
            ' Elapsed seconds wrap at midnight. For example, start 86390 and now 5 gives (5 −
            ' 86390 + 86400) mod 86400 = 15.
            time = (60 * 60 * Val(Format(Now(), "HH")) + 60 * Val(Format(Now(), "mm")) + Val(Format(Now(), "ss")) - timeinit + 86400) Mod 86400
            ' `And` binds tighter than `Or`. The walk ends when the marker is within 5.5 columns
            ' and 3.36 rows of the target, or after 120 seconds once more than 13 moves were made.
            If (fo > GetValueText(2) - 5.5) And (fo < GetValueText(2) + 5.5) And (a > (GetValueText(3)) - 3.36) And (a < GetValueText(3) + 3.36) Or _
               ((time > 120) And (j > 13)) Then
                tasto = 27
            End If
        Loop
        ' Elapsed seconds choose the closing phrase: under 7, 7–13, 14–20, or over 20.
        Select Case time
            Case Is < 7 : _pendingText = "midday."
            Case 7 To 13 : _pendingText = "sunset."
            Case 14 To 20 : _pendingText = "night."
            Case Is > 20 : _pendingText = "midnight."
        End Select
        ShowFormattedMessage(GetEventText(2) & _pendingText)
        ' Used footprints are parked at -999 so the next walk starts with none visible.
        For _counterI = 1 To j + 1
            bf.piedi(_counterI).Left = -999 : bf.piedi(_counterI).Top = -999
        Next _counterI
        bf.Hide()
        My.Forms.MainForm.Show()
    End Sub
    ''' <summary>
    ''' Skips the resize when `alberi(1)` is narrower than `alberi(76)`. Otherwise each item 2–76 is
    ''' scaled by `_counterJ` / 11.1, so 4 gives about 36% of its width and height, and is shifted
    ''' down 3.36 units. Each item is hidden while it changes and shown again afterwards.
    ''' </summary>
    Sub boraG()
        If bf.alberi(1).Width < bf.alberi(76).Width Then Exit Sub
        For _counterI = 2 To 76
            _counterJ = 3.46 + RandomInt(3)
            bf.alberi(_counterI).Visible = False
            bf.alberi(_counterI).Width = (_counterJ / 11.1) * bf.alberi(_counterI).Width
            bf.alberi(_counterI).Top = bf.alberi(_counterI).Top + 3.36 * _scaleY
            bf.alberi(_counterI).Height = (_counterJ / 11.1) * bf.alberi(_counterI).Height
            bf.alberi(_counterI).Visible = True
        Next _counterI
    End Sub

    Public Sub blocato0()
        For _counterJ = 0 To 1
            For _counterI = 0 To 999
                blocato(_counterJ, _counterI) = 0
                blocatoT(_counterJ, _counterI) = 0
            Next _counterI
        Next _counterJ
    End Sub

    ''' <summary>
    ''' Clears `blocato`, hides the screen and parks its pieces off-screen. Each of the 100 `dire`
    ''' rows is reset to "NON" in column 0 with columns 1–3 empty, which `blocGRAN` later reads.
    ''' </summary>
    Public Sub dire0()
        Call blocato0()
        My.Forms.ScreenForm.Hide()
        My.Forms.ScreenForm.BackColor = My.Forms.MainForm.column1.BackColor
        For _counterI = 1 To 8
            My.Forms.ScreenForm.RideButtons(_counterI).Visible = False
        Next _counterI
        My.Forms.ScreenForm.parole.Left = -FarOffScreen
        For _counterI = 0 To 23
            My.Forms.ScreenForm.testa(_counterI).Left = -FarOffScreen
        Next _counterI
        For _counterI = 196 To 199
            My.Forms.ScreenForm.testa(_counterI).Left = -FarOffScreen
        Next _counterI
        For _counterI = 98 To 99
            My.Forms.ScreenForm.vetro(_counterI).Left = -FarOffScreen
        Next _counterI
        For _counterJ = 0 To 12
            My.Forms.ScreenForm.persona(_counterJ).Left = -FarOffScreen
        Next _counterJ
        For _counterJ = 0 To 99
            dire(_counterJ, 0) = "NON"
            For _counterI = 1 To 3 : dire(_counterJ, _counterI) = "" : Next _counterI
        Next _counterJ
        My.Forms.ScreenForm.perGIRARE.Left = -FarOffScreen
    End Sub
    ''' <summary>
    ''' For each `dire` row, `blocato(1, row)` becomes the index of the last filled column before
    ''' the first empty one. A freshly reset row gives 0, a row with columns 0–1 filled gives 1, and
    ''' a full row gives 3. If column 0 is empty the result is -1. `Exit For` leaves only the inner
    ''' loop.
    ''' </summary>
    Public Sub blocGRAN()
        My.Forms.ScreenForm.parole.Left = -9999
        For _counterI = 0 To 99
            For _counterJ = 0 To 3
                If dire(_counterI, _counterJ) = "" Then blocato(1, _counterI) = _counterJ - 1 : Exit For
            Next _counterJ
            If dire(_counterI, 3) <> "" Then blocato(1, _counterI) = 3
        Next _counterI
        For _counterI = 0 To 12
            ' Figures narrower than 13.8 are passed to `PERcom` with 0 before the screen is shown.
            If My.Forms.ScreenForm.persona(_counterI).Width < 13.8 Then Call PERcom(_counterI, 0)
        Next _counterI
        My.Forms.ScreenForm.Show()
        My.Forms.MainForm.Hide()
        For _counterI = 0 To GetValueText(17)
            My.Forms.MainForm.ActionButtons(_counterI).Visible = False
        Next _counterI
        My.Forms.MainForm.StatusLabels(0).Text = ""
    End Sub

    ''' <summary>
    ''' Lays out `RideButtons`. With `k` = 0 the "Spear..." button sits upper right with Up/Down on
    ''' 7 and 8, and buttons 4–8 are shown. Otherwise button 4 moves lower left and buttons 1–4 are
    ''' shown. The first-word "Times" check only matters then, because `k` = 0 overrides `y`.
    ''' </summary>
    Public Sub btnP(ByVal k As Integer)
        Dim y As Long, zt As Long
        y = 577.7 * _scaleX
        zt = 492.3 * _scaleY
        If GetWord(GetEventText(0), 1) = "Times" Then y = 632.7 * _scaleX
        If k = 0 Then
            y = 669.2 * _scaleX 'spear
            zt = 92.1 * _scaleY
            My.Forms.ScreenForm.RideButtons(4).Left = y
            My.Forms.ScreenForm.RideButtons(4).Top = zt + 87.4 * _scaleY
            My.Forms.ScreenForm.RideButtons(4).Text = "Spear..."
            My.Forms.ScreenForm.RideButtons(7).Text = "Up" : My.Forms.ScreenForm.RideButtons(8).Text = "Down"
            For _counterI = 4 To 8
                My.Forms.ScreenForm.RideButtons(_counterI).Visible = True
            Next _counterI
        Else
            My.Forms.ScreenForm.RideButtons(4).Left = 66.02 * _scaleX 'spear
            My.Forms.ScreenForm.RideButtons(4).Top = 540.7 * _scaleY

            For _counterI = 1 To 4
                My.Forms.ScreenForm.RideButtons(_counterI).Visible = True
            Next _counterI
        End If
        ' Buttons 5–8 form a cross around (`y`, `zt`): 7 above, 8 below, 5 to the left and 6 to
        ' the right.
        For _counterI = 5 To 8
            My.Forms.ScreenForm.RideButtons(_counterI).Left = y
            My.Forms.ScreenForm.RideButtons(_counterI).Top = zt
        Next _counterI
        My.Forms.ScreenForm.RideButtons(7).Top = zt - 32.3 * _scaleY
        My.Forms.ScreenForm.RideButtons(8).Top = zt + 48.4 * _scaleY
        My.Forms.ScreenForm.RideButtons(5).Left = y - 16.5 * _scaleX
        My.Forms.ScreenForm.RideButtons(6).Left = y + 49.5 * _scaleX
    End Sub
    Public Sub ShowMenuMessage(ByVal s As String)
        ' Texts over 85 characters go through `ShowMessage` with a prefix. Shorter ones sit in the
        ' status label while the OK button is highlighted until `menu2` returns.
        If Len(s) > 85 Then
            s = "_____   " & s
            Call ShowMessage(s)
        Else
            My.Forms.MainForm.StatusLabels(0).Text = s
            My.Forms.MainForm.ActionButtons(0).Text = ".   ...OK    ."
            Call andare(0, 0, 0)
            My.Forms.MainForm.ActionButtons(0).BackColor = My.Forms.MainForm.giallo(0).BackColor
            Call mangCUOR2()
            Call menu2()
            Call mangCUOR2()
            My.Forms.MainForm.ActionButtons(0).BackColor = My.Forms.MainForm.BackColor
            ' Choice 1000 shows the score and then repeats the same message, so the call only
            ' returns on another choice.
            If lettera = 1000 Then Call mostraPUNTI() : Call ShowMenuMessage(s)
        End If
        ' Every message, long or short, adds 2 to both strength numbers through `cuore`.
        Call cuore(2, 2)
    End Sub

    Sub ShowBoomMessage(ByVal s As String)
        Call boom0()
        Call ShowRedMessage(s)
    End Sub
    ''' <summary>
    ''' A leading number sets a mode and is stripped. For "1 Click trees or hills." the mode is 1
    ''' and box 3 turns yellow. `L` is measured before stripping, so the prefix widens the box.
    ''' </summary>
    Public Sub ShowBorderMessage(ByVal s As String)
        Dim L As Integer, W As Single, shift As Integer
        Dim la As String
        L = Len(s)
        shift = Val(GetWord(s, 1))
        If shift Then s = RemoveFirstWord(s)
        If shift = 1 Then bf.Quit(3).BackColor = My.Forms.MainForm.giallo(0).BackColor : My.Forms.ScreenForm.Quit(3).BackColor = My.Forms.MainForm.giallo(0).BackColor
        la = GetWord(GetEventText(0), 1)
        s = " " & s
        ' Width grows with length: `L` = 23 at scale 1 gives 27.5·23 + 41.27 = 673.77.
        W = 27.5 * _scaleX * L + 41.27 * _scaleX
        For _counterJ = 3 To 4
            bf.Quit(_counterJ).Width = W : My.Forms.ScreenForm.Quit(_counterJ).Width = W
        Next _counterJ
        bf.Quit(3).Text = s : My.Forms.ScreenForm.Quit(3).Text = s
        ' Left is centred by shrinking with length: `L` = 23 gives 192.57 − 158.24 = 34.33, never
        ' below 0. Texts of 38 or more characters keep their previous Left.
        W = 192.57 * _scaleX - 6.88 * _scaleX * L : If W < 0 Then W = 0
        If L < 38 Then
            For _counterJ = 3 To 4
                bf.Quit(_counterJ).Left = W : My.Forms.ScreenForm.Quit(_counterJ).Left = W
            Next _counterJ
        End If
        W = Val(_savedLines(3)) : W = (W - 7) / 11.5
        Call boom0()
        mangCUOR2()
        Call ShowMessage(s)
        mangCUOR2()

        ' Both boxes are parked at -FormSize to hide them between messages.
        For _counterJ = 3 To 4
            bf.Quit(_counterJ).Left = -FormSize : My.Forms.ScreenForm.Quit(_counterJ).Left = -FormSize
        Next _counterJ
        ' Box 3's colour is reset from `MainForm.Quit(5)`, which also undoes the yellow of mode 1.
        bf.Quit(3).BackColor = My.Forms.MainForm.Quit(5).BackColor
        My.Forms.ScreenForm.Quit(3).BackColor = My.Forms.MainForm.Quit(5).BackColor
    End Sub
    ''' <summary>
    ''' Each picture is moved down and straight back up, so the net position is unchanged.
    ''' </summary>
    Sub anmCUORE()
        For _counterI = 1 To 4
            My.Forms.MainForm.SunPictures(_counterI).Top = My.Forms.MainForm.SunPictures(_counterI).Top + 14.8 * _scaleY
            My.Forms.MainForm.SunPictures(_counterI).Top = My.Forms.MainForm.SunPictures(_counterI).Top - 14.8 * _scaleY
        Next _counterI
        anmFIUM()
        If punt3() = GetEventText(5) Or punt3() = GetEventText(6) Then Call SplashRivers(0)
        My.Forms.MainForm.StatusLabels(0).Text = "Little pictures"

        For _counterI = 0 To 19
            My.Forms.MainForm.cuore(_counterI).Top = My.Forms.MainForm.cuore(_counterI).Top + 12.8 * _scaleY
            My.Forms.MainForm.cuore(_counterI).Top = My.Forms.MainForm.cuore(_counterI).Top - 12.8 * _scaleY
        Next _counterI
        Call ShowBoomMessage("1 Click any of those")
    End Sub
    ''' <summary>
    ''' Picks a slot from the score in `punti(4)`: 2345 gives 6 + 845 \ 100 = 14, limited to 6–27.
    ''' It then steps back past slots whose predecessor is parked at Left −70 or less, placing the
    ''' new one just left of the last visible predecessor.
    ''' </summary>
    Sub cuor27()

        Dim y As Single
        y = 6 + (Val(punti(4)) - 1500) \ 100
        If y > 27 Then y = 27
        If y < 6 Then y = 6
        y = Int(y)
        Do While My.Forms.MainForm.cuore(y - 1).Left <= -70
            y = y - 1
        Loop
        My.Forms.MainForm.cuore(y).Left = My.Forms.MainForm.cuore(y - 1).Left - (28.5 + RandomInt(12)) * _scaleX
        My.Forms.MainForm.cuore(y).Top = (561.1 + RandomInt(8)) * _scaleY
        My.Forms.MainForm.cuore(y).Width = (31.7 + RandomInt(5)) * _scaleX
        My.Forms.MainForm.cuore(y).Height = (29.9 + RandomInt(5)) * _scaleX
        ' Below 1500 the first extra slot, 6, is parked off-screen.
        If Val(punti(4)) < 1500 Then My.Forms.MainForm.cuore(6).Top = -9999
    End Sub
    ''' <summary>
    ''' `punti(2)` holds two numbers, A and B, to which `aa` and `b` are added. A total of 1400 or
    ''' more resets both to 700. Nothing changes when `CheckChallenge` returns 0.
    ''' </summary>
    Sub cuore(ByVal aa As Integer, ByVal b As Integer)

        Dim x As Integer
        If CheckChallenge() = 0 Then Exit Sub
        _counterI = aa + Val(GetWord(punti(2), 1))
        _counterJ = b + Val(GetWord(punti(2), 2))
        If _counterI + _counterJ < 1400 Then
            punti(2) = Str(_counterI) & " " & Str(_counterJ)
        Else
            punti(2) = "700 700"
        End If
        ' The mean strength is (A + B) / 4.2, and it is displayed only when it exceeds `vedi`.
        _counterI = (Val(GetWord(punti(2), 1)) + Val(GetWord(punti(2), 2))) / 4.2
        If _counterI > vedi Then My.Forms.MainForm.StatusLabels(6).Text = Str(_counterI)
        ' Hearts shown equal A / 50, rounded and limited to 0–5. A = 180 gives 3.6, rounded to 4,
        ' so hearts 0–3 are shown. A below 25 leaves none, which triggers the death messages and
        ' `End`.
        x = Val(GetWord(punti(2), 1) / 50)
        If x < 0 Then x = 0
        If x > 5 Then x = 5
        For _counterI = 0 To x - 1
            My.Forms.MainForm.cuore(_counterI).Visible = True
        Next _counterI
        For _counterI = x To 4
            My.Forms.MainForm.cuore(_counterI).Visible = False
        Next _counterI
        If Not My.Forms.MainForm.cuore(0).Visible Then
            Call ShowMessage("OH!  OH!  You are hungry and sick.")
            Call ShowMessage("Next time keep up your strength (yellow buttons)...")
            Call ShowMessage("You died. Start over")
            End
        End If
    End Sub

    ''' <summary>
    ''' Reads up to 16 characters and title-cases them. A letter after a non-letter stays upper case
    ''' and the rest are lowered, except a word-initial "AND " whose A is lowered too. "BIG AND
    ''' TALL" becomes "Big and Tall".
    ''' </summary>
    Public Function caricaN() As String
        Dim stat As String
        _pendingText = Left(InputBox("Type your name...", Chr(164), , , ), 16)
        _textBuffer = ""
        _pendingText = UCase(_pendingText)
        ' `car` is true while the next letter starts a word, and it starts true.
        Dim car As String = -1
        For _counterI = 1 To Len(_pendingText)
            _counterJ = Asc(Mid(_pendingText, _counterI, 1))
            _counterK = (_counterJ < 65) Or (_counterJ > 90)
            If (Not _counterK) And car Then
                If Mid(_pendingText, _counterI, 4) = "AND " Then
                    stat = "a"
                Else
                    stat = Mid(_pendingText, _counterI, 1)
                End If
                car = 0
            Else
                stat = LCase(Mid(_pendingText, _counterI, 1))
                If _counterK Then car = -1
            End If
            _textBuffer = _textBuffer & stat
        Next _counterI
        caricaN = _textBuffer
    End Function
End Module
