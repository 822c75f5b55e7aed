Partial Module CardGame

#Region " Interno "

    ''' <summary>
    ''' Scales the controls on MainForm, bf and ScreenForm by _scaleX and _scaleY and builds fonts
    ''' from _scaleY. It copies template pictures into their groups, shows MainForm and sets the
    ''' starting score entries. It then calls salva("L") and salva2 and sizes the quadri and schermo
    ''' pictures from what they leave. Order matters throughout: templates are scaled before they
    ''' are copied, and the small-size fallbacks are tested only after the stored sizes are in
    ''' place.
    ''' </summary>
    Sub OPENSTACK()
        Cursor.Current = Cursors.WaitCursor
        InitializeLayout("BUILD")
        ' StretchImage makes the pictures fill the boxes once they are resized below.
        For _counterI = 0 To 77
            bf.alberi(_counterI).SizeMode = PictureBoxSizeMode.StretchImage
        Next
        Dim fontTNT, fontPPP, fontGG, fontM0, fontM1 As Font
        ' Point sizes follow the vertical scale. For example, 10 pt at _scaleY = 1.25 becomes 12.5
        ' pt.
        Dim fontB As New Font("Times New Roman", 6 * _scaleY)
        Dim font8 As New Font("Times New Roman", 8 * _scaleY)
        fontTNT = New Font("Times New Roman", 10 * _scaleY)
        fontPPP = New Font("Times New Roman", 12 * _scaleY)
        fontGG = New Font("Times New Roman", 16 * _scaleY)
        fontM0 = New Font("Times New Roman", 36 * _scaleY)
        fontM1 = New Font("Times New Roman", 56 * _scaleY)
        ' Only the fonts of MainForm's Quit 0, 1 and 3 are set. Unlike bf.Quit and ScreenForm.Quit
        ' in the loop below, their position and size are not scaled in this routine.
        MainForm.Quit(0).Font = fontTNT
        MainForm.Quit(1).Font = fontTNT
        MainForm.Quit(3).Font = fontM0
        For _counterI = 0 To 4
            ' Every geometry line multiplies the current value, so this routine must run only
            ' once. A second call scales again. Assigning a Double to these Integer properties
            ' rounds to even, so 15 * 1.5 = 22.5 becomes 22.
            bf.Quit(_counterI).Left = bf.Quit(_counterI).Left * _scaleX
            bf.Quit(_counterI).Top = bf.Quit(_counterI).Top * _scaleY
            bf.Quit(_counterI).Width = bf.Quit(_counterI).Width * _scaleX
            bf.Quit(_counterI).Height = bf.Quit(_counterI).Height * _scaleY
            bf.Quit(_counterI).Font = font8
            ScreenForm.Quit(_counterI).Left = ScreenForm.Quit(_counterI).Left * _scaleX
            ScreenForm.Quit(_counterI).Top = ScreenForm.Quit(_counterI).Top * _scaleY
            ScreenForm.Quit(_counterI).Width = ScreenForm.Quit(_counterI).Width * _scaleX
            ScreenForm.Quit(_counterI).Height = ScreenForm.Quit(_counterI).Height * _scaleY
            ScreenForm.Quit(_counterI).Font = font8
        Next
        ' Quit(3) must be set after the loop, or font8 would overwrite it.
        bf.Quit(3).Font = fontM0
        ScreenForm.Quit(3).Font = fontM0
        ' The other two windows always match the main window's size.
        bf.Width = MainForm.Width
        bf.Height = MainForm.Height
        ScreenForm.Width = MainForm.Width
        ScreenForm.Height = MainForm.Height
        ' These three are the page buttons that mostraPUNTI2 shows while the score list is open,
        ' with button 2 shown on its own when the list is short.
        For _counterI = 0 To 2
            MainForm.ListPageButtons(_counterI).Left = MainForm.ListPageButtons(_counterI).Left * _scaleX
            MainForm.ListPageButtons(_counterI).Top = MainForm.ListPageButtons(_counterI).Top * _scaleY
            MainForm.ListPageButtons(_counterI).Width = MainForm.ListPageButtons(_counterI).Width * _scaleX
            MainForm.ListPageButtons(_counterI).Height = MainForm.ListPageButtons(_counterI).Height * _scaleY
            MainForm.ListPageButtons(_counterI).Font = fontPPP
        Next
        ' This must come after the loop for the same reason.
        MainForm.ListPageButtons(2).Font = fontM1
        ' Only the position of hearts 0..4 is scaled. Their size is copied later from cuor2(0),
        ' after the cuor2 loop has scaled it.
        For _counterI = 0 To 4
            MainForm.cuore(_counterI).Left = MainForm.cuore(_counterI).Left * _scaleX
            MainForm.cuore(_counterI).Top = MainForm.cuore(_counterI).Top * _scaleY
        Next
        ' Only positions are scaled for these river pictures. Their sizes come from template
        ' pictures through CopyRiverPicture further down, so the template loop below must run
        ' before those copies.
        For _counterI = 1 To 67
            MainForm.fiumi(_counterI).Left = MainForm.fiumi(_counterI).Left * _scaleX
            MainForm.fiumi(_counterI).Top = MainForm.fiumi(_counterI).Top * _scaleY
        Next
        ' fiumi(999) takes ActionButtons(1)'s Top rather than having its own scaled. Only its size is scaled
        ' below.
        MainForm.fiumi(999).Top = MainForm.ActionButtons(1).Top
        ' The bound 1000 + 5 makes seven templates, 999 through 1005.
        For _counterI = 999 To (1000 + 5)
            MainForm.fiumi(_counterI).Width = MainForm.fiumi(_counterI).Width * _scaleX
            MainForm.fiumi(_counterI).Height = MainForm.fiumi(_counterI).Height * _scaleY
        Next
        'SCIE

        For _counterI = 1 To GetValueText(8)
            CopyRiverPicture(_counterI, GetValueText(38))
        Next
        For _counterI = 1 + GetValueText(8) To GetValueText(9) - 17
            CopyRiverPicture(_counterI, 1002)
        Next
        For _counterI = GetValueText(9) - 16 To GetValueText(9) - 11
            CopyRiverPicture(_counterI, 1004)
        Next

        For _counterI = GetValueText(9) - 10 To GetValueText(9) - 7
            CopyRiverPicture(_counterI, 1003)
        Next
        For _counterI = GetValueText(9) - 6 To GetValueText(9)
            CopyRiverPicture(_counterI, 1001)
        Next
        ' quadri(0) only gets its position scaled here. Its size is set by the _quadriSizes loop
        ' below and then replaced by QUAqua(0, 1).
        MainForm.quadri(0).Left = MainForm.quadri(0).Left * _scaleX
        MainForm.quadri(0).Top = MainForm.quadri(0).Top * _scaleY
        ' WidthBoost widens only CONTRLS and the RideButtons beyond the plain scale. For example,
        ' _scaleX = 1.38 gives (1.38 − 1) / 3.8 = 0.1, so their width is multiplied by 1.48. Below
        ' scale 1 the boost is 0, so a shrinking scale never adds width.
        WidthBoost = (_scaleX - 1) / 3.8
        If _scaleX < 1 Then WidthBoost = 0
        MainForm.CONTRLS.Left = MainForm.CONTRLS.Left * _scaleX
        MainForm.CONTRLS.Width = MainForm.CONTRLS.Width * (_scaleX + WidthBoost)
        MainForm.CONTRLS.Height = MainForm.CONTRLS.Height * _scaleY
        MainForm.CONTRLS.Font = fontPPP
        MainForm.wisdom.Left = MainForm.wisdom.Left * _scaleX
        MainForm.wisdom.Top = MainForm.wisdom.Top * _scaleY
        MainForm.wisdom.Width = MainForm.wisdom.Width * _scaleX
        MainForm.wisdom.Height = MainForm.wisdom.Height * _scaleY
        MainForm.wisdom.Font = font8
        MainForm.RowLabel.Left = MainForm.RowLabel.Left * _scaleX
        MainForm.RowLabel.Top = MainForm.RowLabel.Top * _scaleY
        MainForm.RowLabel.Width = MainForm.RowLabel.Width * _scaleX
        ' The line stays 1 pixel high at any scale.
        MainForm.RowLabel.Height = 1
        ' basso and bass1 get Top, Width and Height scaled but keep their design-time Left.
        MainForm.basso.Top = MainForm.basso.Top * _scaleY
        MainForm.basso.Width = MainForm.basso.Width * _scaleX
        MainForm.basso.Height = MainForm.basso.Height * _scaleY
        MainForm.basso.Font = fontTNT
        MainForm.bass1.Top = MainForm.bass1.Top * _scaleY
        MainForm.bass1.Width = MainForm.bass1.Width * _scaleX
        MainForm.bass1.Height = MainForm.bass1.Height * _scaleY
        MainForm.bass1.Font = font8
        ' HelpPageBoxes 1..4 get geometry and font. Boxes 9..12 below get geometry only, and boxes
        ' 5..8 are not touched.
        For _counterI = 1 To 4
            MainForm.HelpPageBoxes(_counterI).Left = MainForm.HelpPageBoxes(_counterI).Left * _scaleX
            MainForm.HelpPageBoxes(_counterI).Top = MainForm.HelpPageBoxes(_counterI).Top * _scaleY
            MainForm.HelpPageBoxes(_counterI).Width = MainForm.HelpPageBoxes(_counterI).Width * _scaleX
            MainForm.HelpPageBoxes(_counterI).Height = MainForm.HelpPageBoxes(_counterI).Height * _scaleY
            MainForm.HelpPageBoxes(_counterI).Font = fontPPP
        Next
        For _counterI = 9 To 12
            MainForm.HelpPageBoxes(_counterI).Left = MainForm.HelpPageBoxes(_counterI).Left * _scaleX
            MainForm.HelpPageBoxes(_counterI).Top = MainForm.HelpPageBoxes(_counterI).Top * _scaleY
            MainForm.HelpPageBoxes(_counterI).Width = MainForm.HelpPageBoxes(_counterI).Width * _scaleX
            MainForm.HelpPageBoxes(_counterI).Height = MainForm.HelpPageBoxes(_counterI).Height * _scaleY
        Next
        MainForm.column1.Left = MainForm.column1.Left * _scaleX
        MainForm.column1.Top = MainForm.column1.Top * _scaleY
        MainForm.column1.Width = MainForm.column1.Width * _scaleX
        MainForm.column1.Height = MainForm.column1.Height * _scaleY
        MainForm.column1.Font = fontPPP
        ' Left is not scaled for these pictures, only size and Top.
        For _counterI = 1 To 12
            ' SunPictures(5) is left unscaled here.
            If _counterI <> 5 Then
                MainForm.SunPictures(_counterI).Width = MainForm.SunPictures(_counterI).Width * _scaleX
                MainForm.SunPictures(_counterI).Height = MainForm.SunPictures(_counterI).Height * _scaleY
                MainForm.SunPictures(_counterI).Top = MainForm.SunPictures(_counterI).Top * _scaleY
            End If
        Next
        ' This overrides the sizes just computed for SunPictures 6..12, leaving only their scaled Top.
        ' Left -9999 keeps them off screen.
        For _counterI = 6 To 12

            MainForm.SunPictures(_counterI).Image = MainForm.biscia(1).Image
            MainForm.SunPictures(_counterI).Left = -9999
            MainForm.SunPictures(_counterI).Width = 15 * _scaleX
            MainForm.SunPictures(_counterI).Height = 15 * _scaleY
        Next
        ' SunPictures 6..12 above took only biscia(1)'s image and have their own fixed size, so
        ' scaling biscia after that does not change them.
        For _counterI = 1 To 4
            MainForm.biscia(_counterI).Width = MainForm.biscia(_counterI).Width * _scaleX
            MainForm.biscia(_counterI).Height = MainForm.biscia(_counterI).Height * _scaleY
        Next
        ' cuor2 must be scaled before the later copy where hearts 0..4 take cuor2(0)'s width and
        ' height.
        For _counterI = 0 To 3
            MainForm.cuor2(_counterI).Width = MainForm.cuor2(_counterI).Width * _scaleX
            MainForm.cuor2(_counterI).Height = MainForm.cuor2(_counterI).Height * _scaleY
        Next
        ' The RideButtons widths use the same _scaleX + WidthBoost factor as CONTRLS.
        For _counterI = 1 To 8
            ScreenForm.RideButtons(_counterI).Left = ScreenForm.RideButtons(_counterI).Left * _scaleX
            ScreenForm.RideButtons(_counterI).Top = ScreenForm.RideButtons(_counterI).Top * _scaleY
            ScreenForm.RideButtons(_counterI).Width = ScreenForm.RideButtons(_counterI).Width * (_scaleX + WidthBoost)
            ScreenForm.RideButtons(_counterI).Height = ScreenForm.RideButtons(_counterI).Height * _scaleY
            ScreenForm.RideButtons(_counterI).Font = fontPPP

        Next
        For _counterI = 0 To 7
            ' Changing the loop variable inside the For makes each pass skip ahead, so only
            ' DirectionButtons 1, 3, 5 and 7 are scaled. The even entries keep their
            ' design-time geometry and font.
            If IsEvenValue(_counterI) Then _counterI = _counterI + 1
            ScreenForm.DirectionButtons(_counterI).Left = ScreenForm.DirectionButtons(_counterI).Left * _scaleX
            ScreenForm.DirectionButtons(_counterI).Top = ScreenForm.DirectionButtons(_counterI).Top * _scaleY
            ScreenForm.DirectionButtons(_counterI).Width = ScreenForm.DirectionButtons(_counterI).Width * _scaleX
            ScreenForm.DirectionButtons(_counterI).Height = ScreenForm.DirectionButtons(_counterI).Height * _scaleY
            ScreenForm.DirectionButtons(_counterI).Font = fontPPP
        Next
        ' Only the size of parole is scaled. Its position stays as designed.
        ScreenForm.parole.Width = ScreenForm.parole.Width * _scaleX
        ScreenForm.parole.Height = ScreenForm.parole.Height * _scaleY
        ScreenForm.parole.Font = fontPPP
        ScreenForm.perGIRARE.Left = ScreenForm.perGIRARE.Left * _scaleX
        ScreenForm.perGIRARE.Top = ScreenForm.perGIRARE.Top * _scaleY
        ScreenForm.perGIRARE.Width = ScreenForm.perGIRARE.Width * _scaleX
        ScreenForm.perGIRARE.Height = ScreenForm.perGIRARE.Height * _scaleY
        ScreenForm.perGIRARE.Font = fontM0
        For _counterI = 98 To 99
            ScreenForm.vetro(_counterI).Width = ScreenForm.vetro(_counterI).Width * _scaleX
            ScreenForm.vetro(_counterI).Height = ScreenForm.vetro(_counterI).Height * _scaleY
        Next
        ' CompPictures(0)'s image is used later as the fallback for quadri boxes with no usable
        ' height. Only its image is taken there, not this size.
        For _counterI = 0 To 1
            ScreenForm.CompPictures(_counterI).Width = ScreenForm.CompPictures(_counterI).Width * _scaleX
            ScreenForm.CompPictures(_counterI).Height = ScreenForm.CompPictures(_counterI).Height * _scaleY
        Next

        For _counterI = 0 To 1
            ScreenForm.AnimLabels(_counterI).Width = ScreenForm.AnimLabels(_counterI).Width * _scaleX
            ScreenForm.AnimLabels(_counterI).Height = ScreenForm.AnimLabels(_counterI).Height * _scaleY
        Next
        For _counterI = 1000 To 1003
            bf.botto(_counterI).Left = bf.botto(_counterI).Left * _scaleX
            bf.botto(_counterI).Top = bf.botto(_counterI).Top * _scaleY
            bf.botto(_counterI).Width = bf.botto(_counterI).Width * _scaleX
            bf.botto(_counterI).Height = bf.botto(_counterI).Height * _scaleY
            bf.botto(_counterI).Font = font8
        Next
        For _counterI = 0 To 1
            bf.alberi(_counterI).Width = bf.alberi(_counterI).Width * _scaleX
            bf.alberi(_counterI).Height = bf.alberi(_counterI).Height * _scaleY
        Next
        ' All 78 trees are repositioned, but only 0 and 1 are resized here.
        For _counterI = 0 To 77
            bf.alberi(_counterI).Left = bf.alberi(_counterI).Left * _scaleX
            bf.alberi(_counterI).Top = bf.alberi(_counterI).Top * _scaleY
        Next
        For _counterI = 0 To 2
            bf.cittA(_counterI).Left = bf.cittA(_counterI).Left * _scaleX
            bf.cittA(_counterI).Top = bf.cittA(_counterI).Top * _scaleY
            bf.cittA(_counterI).Width = bf.cittA(_counterI).Width * _scaleX
            bf.cittA(_counterI).Height = bf.cittA(_counterI).Height * _scaleY
            bf.cittA(_counterI).Font = fontPPP
        Next
        For _counterI = 0 To 1
            bf.Label1(_counterI).Left = bf.Label1(_counterI).Left * _scaleX
            bf.Label1(_counterI).Top = bf.Label1(_counterI).Top * _scaleY
            bf.Label1(_counterI).Width = bf.Label1(_counterI).Width * _scaleX
            bf.Label1(_counterI).Height = bf.Label1(_counterI).Height * _scaleY
            bf.Label1(_counterI).Font = fontPPP
        Next
        For _counterI = 8 To 9
            bf.monti(_counterI).Left = bf.monti(_counterI).Left * _scaleX
            bf.monti(_counterI).Top = bf.monti(_counterI).Top * _scaleY
            bf.monti(_counterI).Width = bf.monti(_counterI).Width * _scaleX
            bf.monti(_counterI).Height = bf.monti(_counterI).Height * _scaleY
            bf.monti(_counterI).Font = fontPPP
        Next
        bf.hunter.Width = bf.hunter.Width * _scaleX
        bf.hunter.Height = bf.hunter.Height * _scaleY
        bf.hunter.Font = font8
        ' Box 103 is the only piedi box whose position is also scaled, just after this loop.
        For _counterI = 0 To 103
            bf.piedi(_counterI).Width = bf.piedi(_counterI).Width * _scaleX
            bf.piedi(_counterI).Height = bf.piedi(_counterI).Height * _scaleY
            ' Every piedi box gets the 56-point font except 102, which gets the 6-point one.
            If _counterI <> 102 Then bf.piedi(_counterI).Font = fontM1 Else bf.piedi(102).Font = fontB
        Next
        bf.piedi(103).Left = bf.piedi(103).Left * _scaleX
        bf.piedi(103).Top = bf.piedi(103).Top * _scaleY
        ' GetValueText(17) is also the last ActionButton that anmFIUM hides.
        For _counterI = 0 To GetValueText(17)
            MainForm.ActionButtons(_counterI).Font = fontPPP
        Next
        For _counterI = 0 To GetValueText(vedi)
            MainForm.StatusLabels(_counterI).Font = fontPPP
        Next

        ' RideButtons 3 and 7 both get event text 13, and 4 and 8 both get event text 14.
        For _counterI = 0 To 1
            ScreenForm.RideButtons(7 + _counterI).Text = GetEventText(13 + _counterI)
            ScreenForm.RideButtons(3 + _counterI).Text = GetEventText(13 + _counterI)
        Next
        ScreenForm.Tag = 33333

        SavedGameIndex = 0
        ' This Left is set to a fixed 10.31 scaled units, not multiplied from its current value.
        MainForm.ActionButtons(0).Left = 10.31 * _scaleX
        ' MainForm is shown once the geometry above is done. The picture, score and size steps
        ' below run with it on screen.
        MainForm.Show()

        ' Starting score entries. punti(4) starts at 3 and is the total that risultato adds to and
        ' mostraPUNTI2 shows as TOTAL.
        punti(2) = "0 0"
        cuore(160, 160)
        punti(3) = "0 " & GetEventText(4)
        punti(4) = "3"

        MainForm.StatusLabels(5).Text = GetEventText(0)

        For _counterI = 0 To 4
            MainForm.cuore(_counterI).Image = MainForm.cuor2(0).Image
            MainForm.cuore(_counterI).Width = MainForm.cuor2(0).Width
            MainForm.cuore(_counterI).Height = MainForm.cuor2(0).Height
        Next
        ' Only images are copied into these hearts. SunPictures 1..4 supply cuore 5..8, 20..23
        ' and, in a later loop, 24..27.
        For _counterI = 5 To 8
            MainForm.cuore(_counterI).Image = MainForm.SunPictures(_counterI - 4).Image
            MainForm.cuore(_counterI + 15).Image = MainForm.SunPictures(_counterI - 4).Image
        Next
        For _counterI = 9 To 12
            MainForm.cuore(_counterI).Image = MainForm.biscia(_counterI - 8).Image
        Next
        For _counterI = 13 To 19
            ' The +986 offset maps cuore 13..19 onto fiumi 999..1005. For example, 13 + 986 = 999
            ' and 19 + 986 = 1005.
            MainForm.cuore(_counterI).Image = MainForm.fiumi(_counterI + 986).Image
        Next
        For _counterI = 24 To 27
            MainForm.cuore(_counterI).Image = MainForm.SunPictures(_counterI - 23).Image

        Next
        ' cuore(5) is outside the earlier 0..4 position loop, so it is placed here.
        MainForm.cuore(5).Left = MainForm.cuore(5).Left * _scaleX
        MainForm.cuore(5).Top = MainForm.cuore(5).Top * _scaleY
        ShowCurrentSun()

        Orologio()
        salva("L")
        ' A visible PROVA on MainForm also turns on the prova controls of the other two windows.
        If MainForm.PROVA.Visible Then ScreenForm.prova.Visible = True : bf.prova.Visible = True
        _pendingText = "" : For _counterI = 0 To 999 : _pendingText = _pendingText & _savedLines(_counterI)
            If Len(_pendingText) > 5 Then Exit For
        Next
        If _counterI > 900 Then _savedLines(19) = "Fa pieno" : salva("SCRIVE")
        ' _savedLines is read here after salva("L") has run.
        If _savedLines(comi) = "FACILE" Then
            MainForm.wisdom.Text = "Reading:- easy"
        End If
        ' AutoSize is in effect only while salva2 runs. Right after, every box is switched to
        ' StretchImage and sized from _quadriSizes.
        For _counterI = 0 To GetValueText(11)
            MainForm.quadri(_counterI).SizeMode = PictureBoxSizeMode.AutoSize
        Next

        ' The name is the first four characters of event text 0 in lower case, then "DATA", then
        ' its last three in lower case. For example, "Abcdefg" gives "abcdDATAefg".
        salva2(LCase(Left(GetEventText(0), 4)) & "DATA" & LCase(Right(GetEventText(0), 3)), GetValueText(11), GetValueText(comi))
        For _counterI = 0 To GetValueText(11)


            MainForm.quadri(_counterI).SizeMode = PictureBoxSizeMode.StretchImage
            ' _quadriSizes holds unscaled sizes. For example, a stored 100 x 200 at _scaleX = 1.25
            ' and _scaleY = 1.5 gives 125 x 300.
            MainForm.quadri(_counterI).Width = _quadriSizes(_counterI, 0) * _scaleX
            MainForm.quadri(_counterI).Height = _quadriSizes(_counterI, 1) * _scaleY
            ' A stored height under 6.88 after scaling is treated as no usable picture. The box
            ' gets CompPictures(0)'s image at a fixed 68.8 x 137.6 base size, which is 1:2.
            If MainForm.quadri(_counterI).Height < 6.88 Then
                MainForm.quadri(_counterI).Image = ScreenForm.CompPictures(0).Image
                MainForm.quadri(_counterI).Width = 68.8 * _scaleX
                MainForm.quadri(_counterI).Height = 137.6 * _scaleY
            End If
        Next

        ' schermo sizes are scaled from their design sizes here, before QUAqua and schermX2 run
        ' and before the fallback check below.
        For _counterI = 0 To GetValueText(12)

            ScreenForm.schermo(_counterI).SizeMode = PictureBoxSizeMode.StretchImage
            ScreenForm.schermo(_counterI).Width = ScreenForm.schermo(_counterI).Width * _scaleX
            ScreenForm.schermo(_counterI).Height = ScreenForm.schermo(_counterI).Height * _scaleY
        Next
        ' This overwrites quadri(0)'s image and the size the loop above gave it with those of
        ' quadri(1).
        QUAqua(0, 1)
        schermX2()

        For _counterI = 0 To GetValueText(12)
            ' A width under 4 scaled units after QUAqua and schermX2 gets the fallback 206.3 x
            ' 412.6 size, also 1:2.
            If ScreenForm.schermo(_counterI).Width < 4 * _scaleX Then
                ScreenForm.schermo(_counterI).Width = 206.3 * _scaleX
                ScreenForm.schermo(_counterI).Height = 412.6 * _scaleY
            End If
        Next
        ' alberi(77) is sized from quadri(41), which gets its final size above. alberi(76) is then
        ' stacked on it.
        bf.alberi(77).Image = MainForm.quadri(41).Image
        bf.alberi(77).Width = MainForm.quadri(41).Width
        bf.alberi(77).Height = MainForm.quadri(41).Height
        bf.alberi(76).Left = bf.alberi(77).Left
        bf.alberi(76).Top = bf.alberi(77).Top
        ' The wait cursor set at the start covers the whole build and is cleared before chiude.
        Cursor.Current = Cursors.Arrow
        chiude()
        ExploreCount = 0 : DIvita()




    End Sub

#End Region

End Module
