' Animates the game's on-screen actors and their speech labels, and runs a sliding-panel walk.
' Actor index chi uses persona below 85 and vetro otherwise, and always owns the two testa
' controls chi*2 and chi*2+1, which muova and PlaceActor keep at the actor's height. parla shows
' the actor's next line of speech, sizes and places the label, and cycles those two heads. arriv2
' steps an actor along a straight line by calling PlaceActor. VApianta builds a Tag string of
' number pairs, copies them into Cnascosto and then starts pianta1, which calls itself to slide
' two testa panels step by step.
Partial Module CardGame

    Sub parla(chi As Integer) 'fa parlare gli automaticamente
        Dim frasi(999) As String, sx, sy As Integer
        frasi(1) = "Mmm..." : frasi(2) = "?....." : frasi(3) = "!..." : frasi(4) = "Oh..." : frasi(5) = "Ah..."
        If chi < 85 Then
            sx = ScreenForm.persona(chi).Left : sy = ScreenForm.persona(chi).Top
        Else
            sx = ScreenForm.vetro(chi).Left : sy = ScreenForm.vetro(chi).Top
        End If
        ' Wrap the running count into 0..blocato(1, chi) by subtracting the period, so a count of
        ' 7 with a maximum of 2 becomes 7, then 4, then 1.
        _counterK = blocato(0, chi)    'frase che vede

        Do While _counterK > blocato(1, chi)
            _counterK -= blocato(1, chi) + 1
        Loop
        _textBuffer = chi * 2
        Dim gira, i0 As Integer
        i0 = _textBuffer + 1
        ScreenForm.parole.Left = -9999
        If ScreenForm.Tag = chi Then : gira = (0 - RandomInt(8)) + 4.2 : If RandomInt(8) > 5 Then : gira = -1 * gira : End If
            sx += gira : sy += gira * 0.7
            muova(chi, sx, sy) : End If
        ' Resetting Tag means a later call for the same actor does not jitter unless Tag is set to
        ' chi again.
        ScreenForm.Tag = 33333
        _pendingText = dire(chi, _counterK)
        _outputText = "  " : ScreenForm.parole.Text = _outputText + _pendingText
        ' About 23% of the time a short interjection replaces the line. The mismatch check after
        ' positioning then puts "  " plus the real line back.
        If Rnd() > 0.77 Then : ScreenForm.parole.Text = "      " & GetWord("Yep Mmm Hi! Hello! OK Oh", RandomInt(6)) : End If

        ' Label height depends on line length: 167 at 34 characters or more, 115 below 34, and 62
        ' below vedi, all scaled by _scaleY.
        ScreenForm.parole.Height = 167 * _scaleY
        If Len(dire(chi, _counterK)) < 34 Then : ScreenForm.parole.Height = 115 * _scaleY : End If
        If Len(dire(chi, _counterK)) < vedi Then : ScreenForm.parole.Height = 62 * _scaleY : End If
        ScreenForm.parole.Visible = True
        ' A first entry of "NON" in dire hides the label for this actor.
        If dire(chi, 0) = "NON" Then : ScreenForm.parole.Visible = False : End If
        ScreenForm.parole.Left = sx
        If ScreenForm.parole.Left < 7.2 Then : ScreenForm.parole.Left = 7 : End If
        ' Pull the label left so its right edge stays 9 units inside the form.
        If ScreenForm.parole.Width > (ScreenForm.Width - ScreenForm.parole.Left) Then : ScreenForm.parole.Left = (ScreenForm.Width - ScreenForm.parole.Width) - 9 : End If
        ' Actors near the top get the label low on the form. Otherwise even chi gives row 0 and
        ' odd chi gives 40.75*_scaleY, plus up to 38 at random.
        If sy < 76.9 Then
            ScreenForm.parole.Top = 538 * _scaleY
        Else
            ScreenForm.parole.Top = 81.5 * _scaleY * (chi / 2 - Int(chi / 2)) + RandomInt(38)
        End If
        If ScreenForm.parole.Text <> _outputText + _pendingText Then : ScreenForm.parole.Text = "  " + _pendingText : End If


        ' When blocatoT(0, chi) is zero, there is a 20% chance that each head flashes in turn with
        ' a murmur. Otherwise blocatoT(1, chi) cycles 0→1→2→0, showing no head, the first head,
        ' then the second.
        If (Rnd() > 0.8) And blocatoT(0, chi) = 0 Then
            ScreenForm.testa(_textBuffer).Left = sx : ShowMessage(frasi(RandomInt(5)))
            ScreenForm.testa(_textBuffer).Left = -9999
            ScreenForm.testa(i0).Left = sx : ShowMessage(frasi(RandomInt(5)) + "       " + Chr(164))
            ScreenForm.testa(i0).Left = -9999
        ElseIf blocatoT(0, chi) Then
            Select Case blocatoT(1, chi)
                Case 0 : ScreenForm.testa(_textBuffer).Left = -9999 : ScreenForm.testa(i0).Left = -9999
                Case 1 : ScreenForm.testa(_textBuffer).Left = sx : ScreenForm.testa(i0).Left = -9999
                Case 2 : ScreenForm.testa(i0).Left = sx : ScreenForm.testa(_textBuffer).Left = -9999
            End Select
            blocatoT(1, chi) += 1 : If blocatoT(1, chi) > 2 Then : blocatoT(1, chi) = 0 : End If
        End If
        ' Advancing the count makes the next call pick the following line.
        blocato(0, chi) += 1
        If gira <> 0 Then : muova(chi, sx - gira, sy - gira * 0.7) : End If


    End Sub
    Sub muova(ByVal chi As Integer, ByVal x As Integer, ByVal y As Integer)
        If chi < 85 Then
            ScreenForm.persona(chi).Left = -FormSize
            ScreenForm.persona(chi).Top = y
            ScreenForm.persona(chi).Left = x
        Else
            ScreenForm.vetro(chi).Top = y
            ScreenForm.vetro(chi).Left = x
        End If
        ScreenForm.testa(chi * 2).Top = y
        ScreenForm.testa(chi * 2 + 1).Top = y
    End Sub

    ''' <summary>
    ''' The step count comes from Manhattan distance: 2 below 5000*_scaleX, 3 in the middle, and
    ''' difx/2300*_scaleX above 9000*_scaleX. With scale 1, moving from (0,0) to (6000,0) gives 3
    ''' steps, placing the actor at 0, then 2000, then 6000.
    ''' </summary>
    Sub arriv2(ByVal chi As Integer, x As Integer, y As Integer, x1 As Integer, y1 As Integer)
        Dim velx, vely, difx, num As Integer
        difx = Math.Abs(x - x1) + Math.Abs(y - y1)
        num = 3 : If difx < 5000 * _scaleX Then : num = 2
        ElseIf difx > 9000 * _scaleX Then : num = (difx / 2300) * _scaleX
        End If
        velx = (x - x1) / num : vely = (y - y1) / num
        Dim sx, sy As Integer
        sx = x : sy = y
        For _counterI = 1 To num - 1
            PlaceActor(chi, sx, sy)
            sx -= velx : sy -= vely
        Next
        PlaceActor(chi, x1, y1)
    End Sub
    ''' <summary>
    ''' Unlike muova, the coordinates are multiplied by _scaleX/_scaleY here. The actor is parked
    ''' off-screen before Top changes, so it never shows at the new Top with the old Left.
    ''' </summary>
    Sub PlaceActor(ByVal chi As Integer, x As Integer, y As Integer)
        If chi < 85 Then
            ScreenForm.persona(chi).Left = -FormSize
            ScreenForm.persona(chi).Top = y * _scaleY
            ScreenForm.persona(chi).Left = x * _scaleX
        Else
            ScreenForm.vetro(chi).Top = y * _scaleY
            ScreenForm.vetro(chi).Left = x * _scaleX
        End If
        ScreenForm.testa(chi * 2).Top = y * _scaleY
        ScreenForm.testa(chi * 2 + 1).Top = y * _scaleY
    End Sub

    ''' <summary>
    ''' Offsets MainForm while the boom message shows, then puts it back at 0,0. An empty string
    ''' does nothing.
    ''' </summary>
    Sub salta(ByVal sp As String)
        If sp = "" Then : Exit Sub
        End If
        With MainForm
            .Left = (30 + Rnd(30)) * _scaleX : .Top = (20 + Rnd(20)) * _scaleY
            ShowBoomMessage(sp)
            .Left = 0 : .Top = 0
        End With
    End Sub
    Function TwipsToPixelsX(ByVal ii As Integer) As Integer
        ' The Integer parameter rounds its argument first, so 2999.97 arrives as 3000, and in Y
        ' that gives 3000/15 = 200.
        TwipsToPixelsX = ii / 14.57
    End Function
    Function TwipsToPixelsY(ByVal ii As Integer) As Integer
        TwipsToPixelsY = ii / 15
    End Function
    ''' <summary>
    ''' Uses Cnascosto pairs starting at posizione, and io picks which of testa(0)/testa(1) is
    ''' active. dir is -1 for lettera 1 or 7, so those go in the reverse direction.
    ''' </summary>
    Sub pianta1(ByVal posizione As Integer, ByVal io As Integer, ByVal sbaX As Integer, ByVal sbaY As Integer)
        menu2()
        Dim dir As Integer
        dir = 1 : If lettera = 1 Or lettera = 7 Then : dir = -1 : End If
        ' If lettera matches the pair's first value, the walk moves to posizione+1; if it matches
        ' the second, it moves to posizione-1. It then slides both panels three times, vertically
        ' for lettera 1 or 5 and horizontally otherwise, with the inactive one kept a full screen
        ' away.
        If lettera = (Cnascosto(1, posizione)) Or lettera = (Cnascosto(2, posizione)) Then
            If lettera = Cnascosto(2, posizione) Then : posizione -= 2 : End If
            posizione += 1 : TESqua(Math.Abs(1 - io), posizione + GetValueText(5) - 1)
            If lettera = 1 Or lettera = 5 Then : For _counterI = 1 To 3
                    ScreenForm.testa(0).Left = -FormSize : ScreenForm.testa(1).Left = -FormSize
                    ScreenForm.testa(io).Top -= TwipsToPixelsY(2999.9700000000003) * _scaleY * dir : ScreenForm.testa(Math.Abs(io - 1)).Top = (ScreenForm.testa(io).Top + TwipsToPixelsY(ScreenHeightTwips) * _scaleY * dir)
                    ScreenForm.testa(0).Left = 0 : ScreenForm.testa(1).Left = 0
                Next
            Else
                For _counterI = 1 To 3
                    ScreenForm.testa(0).Top = -FormSize : ScreenForm.testa(1).Top = -FormSize
                    ScreenForm.testa(io).Left -= TwipsToPixelsX(3988.96011) * _scaleX * dir : ScreenForm.testa(Math.Abs(io - 1)).Left = (ScreenForm.testa(io).Left + TwipsToPixelsX(ScreenWidthTwips) * _scaleX * dir)
                    ScreenForm.testa(0).Top = 0 : ScreenForm.testa(1).Top = 0
                Next
            End If
            TESqua(io, posizione + GetValueText(5) - 1)
            ' After the slide the other panel becomes active, and its offsets start again from
            ' zero.
            io = Math.Abs(io - 1)
            sbaX = 0 : sbaY = 0

        ElseIf lettera = 1 Or lettera = 5 Then
            ' A non-matching direction nudges the active panel by 1/16 of the screen, but only
            ' while the offset in that direction is under a quarter screen, so there are at most
            ' four nudges.
            If dir * (0 - sbaY) < (TwipsToPixelsY(ScreenHeightTwips) * _scaleY / 4) Then : sbaY -= (TwipsToPixelsY(ScreenHeightTwips) * _scaleY / 16) * dir : End If
        ElseIf dir * (0 - sbaX) < (TwipsToPixelsX(ScreenWidthTwips) * _scaleX / 4) Then
            sbaX -= (TwipsToPixelsX(ScreenWidthTwips) * _scaleX / 16) * dir
        End If
        ScreenForm.testa(io).Left = sbaX : ScreenForm.testa(io).Top = sbaY

        ' Each call may swap the direction button labels between compass words and arrows, with a
        ' 10% chance.
        If GetWord(ScreenForm.DirectionButtons(1).Text, 1) = "Up" And Rnd() > 0.9 Then
            ScreenForm.DirectionButtons(1).Text = "North" : ScreenForm.DirectionButtons(3).Text = "East" : ScreenForm.DirectionButtons(5).Text = "South" : ScreenForm.DirectionButtons(7).Text = "West"
        ElseIf Rnd() > 0.9 Then
            ScreenForm.DirectionButtons(1).Text = "Up" : ScreenForm.DirectionButtons(3).Text = "-->>>" : ScreenForm.DirectionButtons(5).Text = "Down" : ScreenForm.DirectionButtons(7).Text = "<<<--"
        End If

        ' The walk continues by recursion while the current pair's first value is non-zero.
        ' Offsets travel as ByVal parameters.
        If Cnascosto(1, posizione) <> 0 Then : pianta1(posizione, io, sbaX, sbaY)
        End If
    End Sub
    Sub VApianta()
        bf.Quit(0).Tag = "3 0 3 7 3 7 5 7 3 1"
        Dim fr As String = "Here's the place."
        If Rnd() > 0.5 Then : fr = "Here we are." : End If
        If GetEventText(0) = "Jagara" Then : fr = "Good tracking"
            If Rnd() > 0.5 Then : fr = "Got him!" : End If
        Else : ShowQuestion("Mary did...@long trips.       @just Adelaide.")
        End If
        dire0()

        ScreenForm.DirectionButtons(1).Visible = True : ScreenForm.DirectionButtons(3).Visible = True : ScreenForm.DirectionButtons(5).Visible = True : ScreenForm.DirectionButtons(7).Visible = True
        ScreenForm.schermo(0).Visible = False
        blocGRAN()
        Dim larghtot As Integer
        ' larghtot ends at the index of the first empty word, so 10 words give (11-1)/2 = 5 pairs.
        For larghtot = 1 To 999 : If GetWord(bf.Quit(0).Tag, Int(larghtot)) = "" Then : Exit For
            End If : Next : larghtot = (larghtot - 1) / 2

        ' Heads are parked off-screen and hidden during setup, and they are shown again after the
        ' random rearrangements.
        For _counterI = 0 To 23
            ScreenForm.testa(_counterI).Left = -FormSize
        Next
        For _counterI = 0 To 12
            ScreenForm.testa(_counterI).Visible = False
        Next
        ' With a 50% chance, quadri at the far end are attached to testa 15 and 16 (the file's own
        ' comment calls this the blind alley).
        If Rnd() > 0.5 Then    'vado in fondo al vicolo cieco
            _counterK = GetValueText(5) + larghtot - 2 : _counterL = GetValueText(5) + larghtot - 3
            If GetWord(bf.Quit(0).Tag, 1) = "3" Then : _counterK = GetValueText(5) + 2 : _counterL = GetValueText(5) + 3
            End If
            TESqua(15, _counterK) : TESqua(16, _counterL)
            QUAqua(_counterK, 38) : QUAqua(_counterL, 39) : QUAtes(38, 15) : QUAtes(39, 16)
        End If

        If Rnd() > 0.5 Then    'sciovolo
            For _counterI = GetValueText(5) To GetValueText(5) + larghtot : TESqua(_counterI, _counterI) : Next
            For _counterI = 1 To 1 + GetValueText(5) : QUAtes(_counterI + 4, GetValueText(5) + larghtot - _counterI + 1) : Next
            ' Switches the Tag between two sequences, chosen by its first word.
            If GetWord(bf.Quit(0).Tag, 1) = "3" Then : bf.Quit(0).Tag = "7 0  1 3  7 5  7 3  7 3"
            Else : bf.Quit(0).Tag = "3 0  3 7  3 7  5 7  3 1"
            End If
        End If
        For _counterI = 0 To 12 : ScreenForm.testa(_counterI).Visible = True : Next


        For _counterI = GetValueText(5) To GetValueText(5) + larghtot
            If MainForm.quadri(_counterI).Width < 11967 * _scaleX / 2 Then
            End If
        Next

        ScreenForm.testa(1).Left = -FormSize : ScreenForm.testa(0).Top = 0 : ScreenForm.testa(0).Left = 0 : TESqua(0, GetValueText(5))
        ' Word 2i-1 goes to Cnascosto(1, i) and word 2i to Cnascosto(2, i), so "3 0 ..." sets
        ' Cnascosto(1,1)=3 and Cnascosto(2,1)=0.
        For _counterI = 1 To 250 : If GetWord(bf.Quit(0).Tag, _counterI) = "" Then : Exit For
            End If
            For _counterJ = 0 To 1
                Cnascosto(2 - _counterJ, _counterI) = Val(GetWord(bf.Quit(0).Tag, 2 * _counterI - _counterJ))

            Next
        Next
        ' Start the walk at pair 1 with panel 0 active and no offset, then announce arrival.
        pianta1(1, 0, 0, 0) : ShowMessage(fr) : dire0()
        ' Afterwards the panels are moved away, the controls are hidden again and MainForm comes
        ' back.
        ScreenForm.testa(0).Top = FormSize : ScreenForm.testa(1).Top = FormSize : ScreenForm.Hide()
        ScreenForm.DirectionButtons(1).Visible = False : ScreenForm.DirectionButtons(3).Visible = False : ScreenForm.DirectionButtons(5).Visible = False : ScreenForm.DirectionButtons(7).Visible = False : ScreenForm.schermo(0).Visible = True : MainForm.Show() : For _counterI = 0 To 12 : ScreenForm.testa(_counterI).Visible = False : Next
    End Sub

End Module
