''' <summary>
''' Drives a branching multiple-choice quiz on the main form. Each screen writes a prompt into
''' StatusLabels(0) and answer texts into ActionButtons, calls andare and ShowMenu, then branches on
''' lettera. The branch that moves on usually records a tag through risultato and calls the next
''' screen. A wrong pick usually shows a hint through ShowRedMessage and calls the same screen
''' again, and 1000 runs mostraPUNTI before redisplaying. Retries and advances are plain nested
''' calls, so a chain started from nicolo or a Start...Scene method returns to its caller only when
''' its last screen ends. Two lookup functions rebuild small fixed tables on each call, and a few
''' helpers set tags, flags and control sizes directly.
''' </summary>
Module StoryScenes

    ''' <summary>
    ''' Builds a fresh 100-slot table (indices 0 to 99) on every call and returns slot k. Slots
    ''' never assigned, such as 3 and 16 to 99, come back as Nothing. Any k below 0 or above 99
    ''' throws IndexOutOfRangeException. For example, GetEventText(9) returns "The beach stops
    ''' you.".
    ''' </summary>
    Function GetEventText(ByVal k As Integer) As String
        Dim temp(99) As String

        temp(0) = "Jesus game"
        temp(1) = ""
        ' Slot 2 is the only entry that ends with a trailing space.
        temp(2) = "You walk into the TEMPLE at "
        temp(4) = "Family"
        temp(5) = "Life"
        temp(6) = "Suffering"
        temp(7) = "Resurrection"
        temp(8) = "Hey, too far!"
        temp(9) = "The beach stops you."
        temp(10) = "The boat sinks."
        temp(11) = "You arrive and start fishing."
        temp(12) = " fishing skilful"
        temp(13) = "More sails"
        temp(14) = "Sails down"
        temp(15) = "A sail fell off"
        Return temp(k)
    End Function
    ''' <summary>
    ''' Looks k up in a 100-slot Integer table that is rebuilt on each call, and returns the value
    ''' as a String through implicit conversion. Unset slots such as 5 to 7 or 19 to 37 hold 0, so
    ''' GetValueText(5) gives "0" and GetValueText(38) gives "1000". A k outside 0 to 99 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Function GetValueText(ByVal k As Integer) As String
        Dim temp(99) As Integer

        temp(0) = 39
        temp(1) = 6
        temp(2) = 3
        temp(3) = 27
        temp(4) = 9
        temp(8) = 45
        temp(9) = 67
        temp(10) = 22
        temp(11) = 60
        temp(12) = 32
        temp(13) = 228
        temp(14) = 120
        temp(15) = 204
        temp(16) = 41
        temp(17) = 40
        temp(18) = 8
        temp(38) = 1000
        Return temp(k)
    End Function

    ''' <summary>
    ''' Sets the two Quit tags, then makes one SCHsch call followed by three loops, 16
    ''' calls in all (1 + 5 + 6 + 4).
    ''' </summary>
    Public Sub schermX2()

        ' Quit(0) and Quit(1) get their tags before any SCHsch call, so both values are already in
        ' place while those calls run.
        My.Forms.MainForm.Quit(0).Tag = "GO"
        My.Forms.MainForm.Quit(1).Tag = "ON"

        ' GetValueText(12) is "32" and GetValueText(10) is "22", so this call is
        ' SCHsch(32, 22).
        SCHsch(GetValueText(12), GetValueText(10))
        ' The first pass pairs 27 to 31 with 17 to 21, giving SCHsch(27, 17) through SCHsch(31,
        ' 21).
        For _counterI = 27 To 31
            SCHsch(_counterI, _counterI - 10)
        Next
        ' The second pass subtracts 20 instead, giving SCHsch(21, 1) up to SCHsch(26, 6).
        For _counterI = 21 To 26
            SCHsch(_counterI, _counterI - 20)
        Next
        ' The third pass goes back to subtracting 10, giving SCHsch(17, 7) to SCHsch(20, 10). When
        ' it ends, _counterI holds 21, one past the upper bound, because that is where a VB For
        ' loop leaves its control variable.
        For _counterI = 17 To 20
            SCHsch(_counterI, _counterI - 10)
        Next

    End Sub

    ''' <summary>
    ''' Sets four blocato cells to 1, alternating the first index between 0 and 1. Nothing is
    ''' cleared first, so any cells already set stay as they were.
    ''' </summary>
    Sub schermX3()

        blocato(0, 6) = 1 ' 7
        blocato(1, 16) = 1 ' 17
        blocato(0, 26) = 1 ' 27
        blocato(1, 31) = 1 ' 32

    End Sub
    ''' <summary>
    ''' 15 leads to vapasqua and 16 to VApianta. Every other value, zero and negatives included,
    ''' shows the message.
    ''' </summary>
    Sub JumpToScene(ByVal i As Integer)

        If i = 15 Then
            vapasqua()
        ElseIf i = 16 Then
            VApianta()
        Else
            ShowMessage("Niente scielto...")
        End If

    End Sub

    ''' <summary>
    ''' Hub menu that sends the player into one of three chains. Buttons 0 and 1 both start
    ''' SchoolHoursQuiz, button 2 starts nicol1 and button 3 starts ChristmasDecorationsQuiz.
    ''' Whichever chain is chosen runs to its end before nicolo returns. cresce also calls nicolo,
    ''' so it can sit deep inside that chain's call stack.
    ''' </summary>
    Sub nicolo()

        My.Forms.MainForm.StatusLabels(0).Text = "These are ALL right.  Do any you like..."
        My.Forms.MainForm.ActionButtons(0).Text = "Do Jesus at school...               "
        My.Forms.MainForm.ActionButtons(1).Text = "Do Jesus learns the bible...     "
        My.Forms.MainForm.ActionButtons(2).Text = "Do the real Santaclaus             "
        My.Forms.MainForm.ActionButtons(3).Text = "Do first Christmas decorations"


        ' In every menu screen in this module, the second argument to andare equals the highest
        ' ActionButtons index just labelled: here 3, for buttons 0 to 3. Adding or removing a
        ' button means keeping the two in step.
        andare(0, 3, 0)
        ' The Select below reads lettera straight after ShowMenu returns. A value with no matching
        ' Case does nothing, and the method simply returns.
        ShowMenu()
        Select Case lettera

            Case 0, 1
                SchoolHoursQuiz()
            Case 2
                nicol1()
            Case 3
                ChristmasDecorationsQuiz()

            ' 1000 shows mostraPUNTI and then calls nicolo again, so the menu reappears as a
            ' nested call rather than through a loop. Most menus here end with this same Case.
            Case 1000
                mostraPUNTI()
                nicolo()
        End Select

    End Sub
    ''' <summary>
    ''' Only button 1 leads on, to fran2. Buttons 0 and 2 show the same hint and reopen this screen.
    ''' When the fran2 chain returns, this method returns too, since nothing follows the Select.
    ''' </summary>
    Sub ChristmasDecorationsQuiz()

        My.Forms.MainForm.StatusLabels(0).Text = "Christmas decorations were invented in ..."
        My.Forms.MainForm.ActionButtons(0).Text = "280  ."
        My.Forms.MainForm.ActionButtons(1).Text = "1200 ."
        My.Forms.MainForm.ActionButtons(2).Text = "1900 ."

        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera

            Case 0, 2
                ShowRedMessage("In middle ages...")
                ChristmasDecorationsQuiz()
            Case 1
                fran2()

            Case 1000
                mostraPUNTI()
                ChristmasDecorationsQuiz()
        End Select

    End Sub

    ''' <summary>
    ''' Buttons 0 and 1 reopen the screen after a hint. Button 2 records the crib tag and then runs
    ''' two chains in order: fran4 first and fran3 second.
    ''' </summary>
    Sub fran2()

        My.Forms.MainForm.StatusLabels(0).Text = "Invented by..."
        My.Forms.MainForm.ActionButtons(0).Text = "Jesus             "
        My.Forms.MainForm.ActionButtons(1).Text = "Famous artist"
        My.Forms.MainForm.ActionButtons(2).Text = "Saint Francis "

        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                ShowRedMessage("In heaven by 1200...")
                fran2()
            Case 1
                ShowRedMessage("-1 By a saint.")
                fran2()
            Case 2
                risultato("", "Christmas Francis crib")
                ' fran4 must return before fran3 starts. It returns only after its Go on choice
                ' passes CheckExploreWarning, or when lettera matches none of its cases.
                fran4()
                fran3()
            Case 1000
                mostraPUNTI()
                fran2()
        End Select
    End Sub

    ''' <summary>
    ''' Reached from fran4 button 4. Button 1 records the leper tag and returns to fran4, which then
    ''' shows its own screen again. Button 0 shows a hint and reopens this screen.
    ''' </summary>
    Sub fran5()

        My.Forms.MainForm.StatusLabels(0).Text = "Kissed the..."
        My.Forms.MainForm.ActionButtons(0).Text = "good hand of a leper.    "
        My.Forms.MainForm.ActionButtons(1).Text = "rotting hand of a leper."

        andare(511, 1, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                ShowRedMessage("Helped the sick.")
                fran5()
            Case 1
                risultato("", "Christmas Francis help lepers")
            Case 3
            Case 1000
                mostraPUNTI()
                fran5()
        End Select
    End Sub
    ''' <summary>
    ''' Fact screen where buttons 0 to 5 each show a message and then reopen the screen, so the
    ''' player can pick them in any order and repeat them. Buttons 1, 2, 3 and 5 also record a tag,
    ''' button 4 goes through fran5, and button 0 records nothing. Only button 6 can end the screen.
    ''' </summary>
    Sub fran4()

        My.Forms.MainForm.StatusLabels(0).Text = "Saint Francis..."
        My.Forms.MainForm.ActionButtons(0).Text = "his songs    "
        My.Forms.MainForm.ActionButtons(1).Text = "animals        "
        My.Forms.MainForm.ActionButtons(2).Text = "the poor      "
        My.Forms.MainForm.ActionButtons(3).Text = "lepers          "
        My.Forms.MainForm.ActionButtons(4).Text = "kissed the..."
        My.Forms.MainForm.ActionButtons(5).Text = "christmas    "
        My.Forms.MainForm.ActionButtons(6).Text = "Go on ...       "
        andare(0, 6, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                ShowMenuMessage("One of first song writers.")
                fran4()
            Case 1
                ShowMenuMessage("Loved animals and nature.")
                risultato("", "Christmas Francis nature")
                fran4()
            Case 2
                ShowMenuMessage("Loved the poor.")
                risultato("", "Christmas Francis poor")
                fran4()
            Case 3
                ShowMenuMessage("The body starts to rot.")
                risultato("", "Christmas Francis lepers")
                fran4()
            Case 4
                fran5()
                fran4()
            Case 5
                ShowMenuMessage("His favourite day because Jesus was born poor.")
                risultato("", "Christmas Francis favourite day")
                fran4()
            Case 6
                ' Leaving depends on CheckExploreWarning. True lets fran4 return to fran2, and
                ' False reopens the fact list.
                If Not CheckExploreWarning() Then fran4()

            Case 1000
                mostraPUNTI()
                fran4()
        End Select
    End Sub
    ''' <summary>
    ''' Follows the same fact-screen pattern as fran4 and runs after it from fran2. Buttons 1 and 3
    ''' show text without recording a tag.
    ''' </summary>
    Sub fran3()

        My.Forms.MainForm.StatusLabels(0).Text = "Saint Francis..."
        My.Forms.MainForm.ActionButtons(0).Text = "First christmas crib...    "
        My.Forms.MainForm.ActionButtons(1).Text = "To first christmas crib..."
        My.Forms.MainForm.ActionButtons(2).Text = "Died...                             "
        My.Forms.MainForm.ActionButtons(3).Text = "Christmas decorations..."
        My.Forms.MainForm.ActionButtons(4).Text = "Go on ...                          "
        andare(0, 4, 0)

        ShowMenu()
        Select Case lettera

            Case 0
                ShowMenuMessage("St Francis made it FULL size and put in REAL animals.")
                risultato("", "Christmas Francis crib")
                fran3()
            Case 1
                ShowMenuMessage("At night, carrying torches.")
                fran3()
            Case 2
                ShowMenuMessage("Died singing his song.")
                risultato("", "Christmas Francis died")
                fran3()
            Case 3
                ShowMenuMessage("People kept doing his crib, and put decorations too.")
                fran3()
            Case 4
                ' On True the closing message is shown and fran3 returns, unwinding through fran2
                ' and ChristmasDecorationsQuiz to whichever call started the chain.
                If CheckExploreWarning() Then
                    ShowMenuMessage("Now you do Jesus at school...")
                Else

                    fran3()
                End If
            Case 1000
                mostraPUNTI()
                fran3()
        End Select
    End Sub
    ''' <summary>
    ''' Only button 2 moves on: it records the boys-only tag and hands over to SchoolHoursQuiz. The
    ''' other three buttons show a hint and reopen this screen.
    ''' </summary>
    Sub scuolavecc()

        My.Forms.MainForm.StatusLabels(0).Text = "School was ..."
        My.Forms.MainForm.ActionButtons(0).Text = "for children.  "
        My.Forms.MainForm.ActionButtons(1).Text = "for girls only."
        My.Forms.MainForm.ActionButtons(2).Text = "for boys only."
        My.Forms.MainForm.ActionButtons(3).Text = "for grown ups."

        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                ShowRedMessage("Not all children")
                scuolavecc()
            Case 1
                ShowRedMessage("No girls were allowed!")
                scuolavecc()
            Case 2
                risultato("", "school only boys")
                SchoolHoursQuiz()
            Case 3
                ShowRedMessage("For some children")
                scuolavecc()

            Case 1000
                mostraPUNTI()
                scuolavecc()
        End Select
    End Sub
    ''' <summary>
    ''' First link of the school chain started from nicolo. Each screen is called from inside the
    ''' previous one: SchoolHoursQuiz, AfterSchoolQuiz, ClassroomQuiz, then classe. Button 2 records
    ''' its tag and advances, while buttons 0 and 1 share one hint.
    ''' </summary>
    Sub SchoolHoursQuiz()

        My.Forms.MainForm.StatusLabels(0).Text = "School was for..."
        My.Forms.MainForm.ActionButtons(0).Text = "7 days a week"
        My.Forms.MainForm.ActionButtons(1).Text = "5 days a week"
        My.Forms.MainForm.ActionButtons(2).Text = "2 days             "
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera
            Case 0, 1
                ShowRedMessage("-1 Not long")
                SchoolHoursQuiz()
            Case 2
                risultato("", "school short")
                AfterSchoolQuiz()

            Case 1000
                mostraPUNTI()
                SchoolHoursQuiz()
        End Select
    End Sub
    ''' <summary>
    ''' Buttons 1 and 2 take identical branches, recording the same tag and going to ClassroomQuiz,
    ''' so either answer lets the player continue.
    ''' </summary>
    Sub AfterSchoolQuiz()

        My.Forms.MainForm.StatusLabels(0).Text = "When not at school..."
        My.Forms.MainForm.ActionButtons(0).Text = "they had free time."
        My.Forms.MainForm.ActionButtons(1).Text = "they worked.           "
        My.Forms.MainForm.ActionButtons(2).Text = "not much free time."
        My.Forms.MainForm.ActionButtons(3).Text = "did art.                   "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                ShowRedMessage("-1 only a bit")
                AfterSchoolQuiz()
            Case 1
                risultato("", "0school ,work after")
                ClassroomQuiz()
            Case 2
                risultato("", "0school ,work after")
                ClassroomQuiz()
            Case 3
                ShowRedMessage("Had no paper or paint.")
                AfterSchoolQuiz()

            Case 1000
                mostraPUNTI()
                AfterSchoolQuiz()
        End Select
    End Sub
    ''' <summary>
    ''' Button 0 records the open-air tag and goes on to classe. Button 1 reopens the screen after a
    ''' hint.
    ''' </summary>
    Sub ClassroomQuiz()

        My.Forms.MainForm.StatusLabels(0).Text = "Classroom was..."
        My.Forms.MainForm.ActionButtons(0).Text = "the open air, under a tree."
        My.Forms.MainForm.ActionButtons(1).Text = "big stone place.                   "

        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("", "school open air")
                classe()
            Case 1
                ShowRedMessage("It was a small town.")
                ClassroomQuiz()
            Case 3
            Case 1000
                mostraPUNTI()
                ClassroomQuiz()
        End Select
    End Sub
    ''' <summary>
    ''' Last screen of the school chain. Buttons 2 and 3 record the same tag and call nothing
    ''' further, so the whole chain unwinds back through nicolo to its caller. Buttons 0 and 1
    ''' reopen the screen.
    ''' </summary>
    Sub classe()

        My.Forms.MainForm.StatusLabels(0).Text = "How many students?   About..."
        My.Forms.MainForm.ActionButtons(0).Text = "200            "
        My.Forms.MainForm.ActionButtons(1).Text = "a hundred."
        My.Forms.MainForm.ActionButtons(2).Text = "30 or less"
        My.Forms.MainForm.ActionButtons(3).Text = "20 or less"

        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                ShowRedMessage("The village is not that big.")
                classe()
            Case 1
                ShowRedMessage("-1 Fewer")
                classe()
            Case 2
                risultato("", "school small")
            Case 3
                risultato("", "school small")
            Case 1000
                mostraPUNTI()
                classe()
        End Select
    End Sub
    ''' <summary>
    ''' Entry screen of the writing chain started by StartWritingScene. Buttons 1 and 3 record the
    ''' same tag, but button 1 goes through fango first while button 3 skips straight to libri.
    ''' </summary>
    Sub scrivere()

        My.Forms.MainForm.StatusLabels(0).Text = "They wrote on..."
        My.Forms.MainForm.ActionButtons(0).Text = "scrolls                                    "
        My.Forms.MainForm.ActionButtons(1).Text = "soft clay, or wax                    "
        My.Forms.MainForm.ActionButtons(2).Text = "They carved on wood.            "
        My.Forms.MainForm.ActionButtons(3).Text = "Only read, not much writing"

        andare(0, 3, 0)


        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Scrolls were VERY expensive.")
                scrivere()
            Case 1
                risultato("", "school wrote on")
                fango()

            Case 2
                ShowRedMessage("That would take all day!")
                scrivere()
            Case 3
                risultato("", "school wrote on")
                libri()
            Case 1000
                mostraPUNTI()
                scrivere()
        End Select

    End Sub
    ''' <summary>
    ''' Buttons 0 to 6 each record a tag with a short remark as risultato's first argument, where
    ''' most other screens pass an empty string. Each then reopens the list, so any number of them
    ''' can be collected before leaving.
    ''' </summary>
    Sub fango()

        My.Forms.MainForm.StatusLabels(0).Text = "Any of these..."
        My.Forms.MainForm.ActionButtons(0).Text = "Wrote on soft clay.                        "
        My.Forms.MainForm.ActionButtons(1).Text = "Wrote on wax.                                 "
        My.Forms.MainForm.ActionButtons(2).Text = "With a sharp stick.                        "
        My.Forms.MainForm.ActionButtons(3).Text = "Chalky rock for a pen.                   "
        My.Forms.MainForm.ActionButtons(4).Text = "No ink or pens or pencils.             "
        My.Forms.MainForm.ActionButtons(5).Text = "Wrote in the dirt.                          "
        My.Forms.MainForm.ActionButtons(6).Text = "Lots of reading, not much writing."
        My.Forms.MainForm.ActionButtons(7).Text = "Go on ...                                            "
        andare(0, 7, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                risultato("With a stick", "school writing soft clay")
                fango()
            Case 1
                risultato("Used stick to mark it.", "school writing wax")
                fango()
            Case 2
                risultato("On clay or wax", "school writing sharp stick")
                fango()
            Case 3
                risultato("On wood probably.", "school writing chalky rock")
                fango()
            Case 4
                risultato("Ink cost a lot.", "school writing no ink")
                fango()
            Case 5
                risultato("They had no pads.", "school writing in dirt")
                fango()
            Case 6
                risultato("Same parts over and over.", "school writing not much")
                fango()
            Case 7
                ' The chain moves on to libri only when CheckExploreWarning is True; otherwise the
                ' fact list comes back.
                If CheckExploreWarning() Then
                    libri()

                Else
                    fango()
                End If
            Case 1000
                mostraPUNTI()
                fango()
        End Select

    End Sub
    ''' <summary>
    ''' Button 0 records its tag and then offers the memory and subjects questions only if
    ''' CheckChallenge is True. When it is False, libri returns and the writing chain ends here.
    ''' Button 1 reopens the screen after a hint.
    ''' </summary>
    Sub libri()
        My.Forms.MainForm.StatusLabels(0).Text = "Read from..."
        My.Forms.MainForm.ActionButtons(0).Text = "scrolls     "
        My.Forms.MainForm.ActionButtons(1).Text = "big books"
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                risultato("", "school read scrolls")
                If CheckChallenge() Then Amemoria0()
            Case 1
                ShowRedMessage("Not invented yet")
                libri()
            Case 1000
                mostraPUNTI()
                libri()
        End Select
    End Sub

    ''' <summary>
    ''' Branch point that records no tag of its own: button 0 goes to Amemoria and button 1 goes to
    ''' soggetti.
    ''' </summary>
    Sub Amemoria0()
        My.Forms.MainForm.StatusLabels(0).Text = "Do you want questions on their..."
        My.Forms.MainForm.ActionButtons(0).Text = " memorizing?"
        My.Forms.MainForm.ActionButtons(1).Text = " subjects?     "
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                Amemoria()
            Case 1
                soggetti()
            Case 1000
                mostraPUNTI()
                Amemoria0()
        End Select
    End Sub

    ''' <summary>
    ''' Only buttons 3 and 4 lead anywhere, and both go to discu. Buttons 0 to 2 match no Case, so
    ''' the method returns at once and Amemoria then records its tag.
    ''' </summary>
    Sub discussione()

        My.Forms.MainForm.StatusLabels(0).Text = "-1 Discussing..."
        My.Forms.MainForm.ActionButtons(0).Text = "what something means.           "
        My.Forms.MainForm.ActionButtons(1).Text = "reasons for and against.         "
        My.Forms.MainForm.ActionButtons(2).Text = "older students used it more.   "
        My.Forms.MainForm.ActionButtons(3).Text = "when Jesus was 12...                "
        My.Forms.MainForm.ActionButtons(4).Text = "on temple steps in Jerusalem."
        andare(0, 4, 0)
        ShowMenu()
        Select Case lettera

            Case 3, 4
                discu()

            Case 1000
                mostraPUNTI()
                discussione()
        End Select
    End Sub

    ''' <summary>
    ''' Fact screen like fran4: buttons 0 to 2 record a tag and reopen, and button 3 leaves only
    ''' when CheckExploreWarning is True. Buttons 0 and 2 record the same tag with different
    ''' remarks.
    ''' </summary>
    Sub discu()

        My.Forms.MainForm.StatusLabels(0).Text = "On temple steps..."
        My.Forms.MainForm.ActionButtons(0).Text = "and his parents lost him.       "
        My.Forms.MainForm.ActionButtons(1).Text = "main place for discussing.     "
        My.Forms.MainForm.ActionButtons(2).Text = "teachers of bible went there."
        My.Forms.MainForm.ActionButtons(3).Text = "Go on ...                                 "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                risultato("He was still young.", "school discuss")
                discu()
            Case 1
                risultato("Discussed God's laws.", "school temple steps")
                discu()
            Case 2
                risultato("Called teachers of law.", "school discuss")
                discu()
            Case 3
                If Not CheckExploreWarning() Then
                    discu()
                End If
            Case 1000
                mostraPUNTI()
                discu()
        End Select
    End Sub
    ''' <summary>
    ''' Buttons 1 and 2 both record the bible-only tag and continue to bibbia; button 2 also passes
    ''' a remark. Buttons 0 and 3 reopen after a hint.
    ''' </summary>
    Sub soggetti()


        My.Forms.MainForm.StatusLabels(0).Text = "At school..."
        My.Forms.MainForm.ActionButtons(0).Text = "bible and maths "
        My.Forms.MainForm.ActionButtons(1).Text = "the bible             "
        My.Forms.MainForm.ActionButtons(2).Text = "parts of the bible"
        My.Forms.MainForm.ActionButtons(3).Text = "bible and maps     "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("-1 No maths")
                soggetti()
            Case 1
                risultato("", "school bible only")
                bibbia()
            Case 2
                risultato("The old testament.", "school bible only")
                bibbia()
            Case 3
                ShowRedMessage("-1 No maps.")
                soggetti()
            Case 1000
                mostraPUNTI()
                soggetti()
        End Select
    End Sub

    ''' <summary>
    ''' Buttons 0 and 2 run a fixed sequence with no further branching: a tag, two ShowQuestion
    ''' prompts, the Amemoria4 poem screen, then two more prompts.
    ''' </summary>
    Sub Amemoria()
        My.Forms.MainForm.StatusLabels(0).Text = "To learn..."
        My.Forms.MainForm.ActionButtons(0).Text = "Over and over till can say it by memory."
        My.Forms.MainForm.ActionButtons(1).Text = "Discussing.                                                "
        My.Forms.MainForm.ActionButtons(2).Text = "Same parts over and over.                        "
        My.Forms.MainForm.ActionButtons(3).Text = "A bit of learning by heart.                        "

        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera

            Case 0, 2
                risultato("", "school learn by heart")
                ShowQuestion("They did...@MORE memorizing than us.@LESS memorizing than us.  @ @Knew long songs and so on...")
                ShowQuestion("Because...@scrolls cost too much.           @had no way of writing down. @a law said not to use scrolls.@Scrolls costly@memory scrolls rare")
                ' Amemoria4 must finish, repeating until its button 0 is chosen, before the two
                ' remaining prompts appear.
                Amemoria4()

                ShowQuestion("Poets and singers...@knew lots and lots by heart.@knew some by heart.            @had scrolls.                            @They remembered VERY long songs and poems.@0memory knew lots")

                ShowQuestion("To hear songs or poems...@just around the fire.@go to the theatre.     @ @That's for the rich.@memory songs")

            Case 1
                ' Here the tag is recorded only after discussione, and any discu screen it opened,
                ' has returned. This is the reverse of the usual tag-then-next-screen order.
                discussione()
                risultato("", "school discussing")

            Case 3
                ShowRedMessage("-1 Lots of it")
                Amemoria()
            Case 1000
                mostraPUNTI()
                Amemoria()
        End Select
    End Sub
    ''' <summary>
    ''' Every pass, including each retry, shows the notice and the poem again before the menu,
    ''' because retries re-enter this method from the top.
    ''' </summary>
    Sub Amemoria4()

        ShowMenuMessage("Here's a poem...")
        ' Chr(13) is a carriage return, so the poem appears on separate lines, with a blank line
        ' between its two halves.
        ShowMessage("The cat sat" & Chr(13) & "on the mat." & Chr(13) & Chr(13) & "It was" & Chr(13) & "a fat cat.")


        My.Forms.MainForm.StatusLabels(0).Text = "Poems are..."
        My.Forms.MainForm.ActionButtons(0).Text = " EASIER to remember.           "
        My.Forms.MainForm.ActionButtons(1).Text = " HARDER to remember.         "
        My.Forms.MainForm.ActionButtons(2).Text = "Plain   words  are  easier     . "
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                risultato("", "memory poems help")
            ' Case 1 To 2 covers both wrong answers with a single hint.
            Case 1 To 2
                ShowRedMessage("The rhyme helps.")
                Amemoria4()

            Case 1000
                mostraPUNTI()
                Amemoria4()
        End Select

    End Sub
    ''' <summary>
    ''' Button 2 records its tag and asks through ShowChoiceMenu whether to do Hebrew, running
    ''' HebrewWordsQuiz only on True. Vtestamento follows either way, so declining only skips the
    ''' word screens.
    ''' </summary>
    Sub bibbia()

        My.Forms.MainForm.StatusLabels(0).Text = "Bible was in..."
        My.Forms.MainForm.ActionButtons(0).Text = "their language:-    Aramaic.                                       "
        My.Forms.MainForm.ActionButtons(1).Text = "hard words of their language of Aramaic.               "
        My.Forms.MainForm.ActionButtons(2).Text = "an old language they did not use much:-    Hebrew"
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                ShowRedMessage("Like learning French.")
                bibbia()
            Case 1
                ShowRedMessage("Harder than that.")
                bibbia()
            Case 2
                risultato("", "school old language")
                If ShowChoiceMenu("Do some Hebrew?@Yes          @No thanks") Then HebrewWordsQuiz()
                Vtestamento()

            Case 1000
                mostraPUNTI()
                bibbia()
        End Select
    End Sub
    ''' <summary>
    ''' Word list that records no tags: buttons 0 to 3 show a meaning and reopen the list. Go on
    ''' leads to PeaceWordQuiz only when CheckExploreWarning is True.
    ''' </summary>
    Sub HebrewWordsQuiz()

        ' The prompt is set to an empty string, so no text from an earlier screen stays above
        ' these buttons.
        My.Forms.MainForm.StatusLabels(0).Text = ""
        My.Forms.MainForm.ActionButtons(0).Text = "ABBA    is the word for ...    "
        My.Forms.MainForm.ActionButtons(1).Text = "JOSHUA is the word for ... "
        My.Forms.MainForm.ActionButtons(2).Text = "SHALOM is the word for ... "
        My.Forms.MainForm.ActionButtons(3).Text = "YAHWEY is the word for ..."
        My.Forms.MainForm.ActionButtons(4).Text = "Go on ...                                "
        andare(0, 4, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                ShowMenuMessage("Dad")
                HebrewWordsQuiz()
            Case 1
                ShowMenuMessage("Jesus")
                HebrewWordsQuiz()
            Case 2
                ShowMenuMessage("Peace")
                HebrewWordsQuiz()
            Case 3
                ShowMenuMessage("God")
                HebrewWordsQuiz()
            Case 4
                If CheckExploreWarning() Then
                    PeaceWordQuiz()
                Else
                    HebrewWordsQuiz()
                End If
            Case 1000
                mostraPUNTI()
                HebrewWordsQuiz()
        End Select
    End Sub
    ''' <summary>
    ''' Button 2 records the shalom tag and returns through HebrewWordsQuiz to bibbia, which then
    ''' calls Vtestamento. Buttons 0 and 1 reopen after a hint.
    ''' </summary>
    Sub PeaceWordQuiz()

        My.Forms.MainForm.StatusLabels(0).Text = "The word for PEACE is..."
        My.Forms.MainForm.ActionButtons(0).Text = "abba     "
        My.Forms.MainForm.ActionButtons(1).Text = "rabbi     "
        My.Forms.MainForm.ActionButtons(2).Text = "shalom  ."
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                ShowRedMessage("Abba says dad.")
                PeaceWordQuiz()
            Case 1
                ShowRedMessage("Rabbi means teacher.")
                PeaceWordQuiz()
            Case 2
                risultato("", "school old language ,shalom")

            Case 1000
                mostraPUNTI()
                PeaceWordQuiz()
        End Select
    End Sub


    ''' <summary>
    ''' Buttons 2 and 3 take identical branches, recording the same tag and going into
    ''' BibleContentsQuiz. Buttons 0 and 1 reopen after a hint.
    ''' </summary>
    Sub Vtestamento()


        My.Forms.MainForm.StatusLabels(0).Text = "They taught us..."
        My.Forms.MainForm.ActionButtons(0).Text = "the bible                                   "
        My.Forms.MainForm.ActionButtons(1).Text = "didn't                                         "
        My.Forms.MainForm.ActionButtons(2).Text = "the old testament of the bible"
        My.Forms.MainForm.ActionButtons(3).Text = "the first part of the bible       "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("The new part wasn't written yet.")
                Vtestamento()
            Case 1
                ShowRedMessage("They gave us a lot of our ideas.")
                Vtestamento()

            Case 2
                risultato("", "bible old testament")
                BibleContentsQuiz()
            Case 3
                risultato("", "bible old testament")
                BibleContentsQuiz()
            Case 1000
                mostraPUNTI()
                Vtestamento()
        End Select

    End Sub

    ''' <summary>
    ''' Only button 1 continues, recording the Moses tag and calling Moseo. Buttons 0 and 2 reopen
    ''' the screen.
    ''' </summary>
    Sub BibleContentsQuiz()

        My.Forms.MainForm.StatusLabels(0).Text = "Their bible was mostly..."
        My.Forms.MainForm.ActionButtons(0).Text = "Adam and Eve                              "
        My.Forms.MainForm.ActionButtons(1).Text = "Moses  and  10  commandments"
        My.Forms.MainForm.ActionButtons(2).Text = "Peter the apostle                         "
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                ShowRedMessage("That's just the beginning.")
                BibleContentsQuiz()
            Case 1
                risultato("", "Bible hero Moses")
                Moseo()
            Case 2
                ShowRedMessage("Peter was not dead yet.")
                BibleContentsQuiz()

            Case 1000
                mostraPUNTI()
                BibleContentsQuiz()
        End Select

    End Sub
    ''' <summary>
    ''' Buttons 0 and 3 record the same tag, but button 0 ends the chain there while button 3 also
    ''' runs Moseo2. The other three buttons reopen the screen after a hint.
    ''' </summary>
    Sub Moseo()

        My.Forms.MainForm.StatusLabels(0).Text = "Moses..."
        My.Forms.MainForm.ActionButtons(0).Text = "took them out of slavery in Egypt."
        My.Forms.MainForm.ActionButtons(1).Text = "built the temple in Jerusalem.       "
        My.Forms.MainForm.ActionButtons(2).Text = "was in the garden of Eden.             "
        My.Forms.MainForm.ActionButtons(3).Text = "wrote a lot of their bible and laws."
        My.Forms.MainForm.ActionButtons(4).Text = "follower of Jesus.                           "
        andare(0, 4, 0)

        ShowMenu()
        Select Case lettera

            Case 0 ' egitto

                risultato("", "Bible Moses,   out of slavery")

            Case 1
                ShowRedMessage("Moses had no money.")
                Moseo()
            Case 2
                ShowRedMessage("That's Adam and Eve.")
                Moseo()
            Case 3
                risultato("", "Bible Moses,   out of slavery")
                Moseo2()


            Case 4
                ShowRedMessage("Moses was 1200 years before Jesus.")
                Moseo()
            Case 1000
                mostraPUNTI()
                Moseo()
        End Select
    End Sub
    ''' <summary>
    ''' End of the bible chain. Button 1 records its tag and returns, unwinding through Moseo,
    ''' BibleContentsQuiz, Vtestamento and bibbia.
    ''' </summary>
    Sub Moseo2()

        My.Forms.MainForm.StatusLabels(0).Text = "Did not say 'The Bible'.  They said..."
        My.Forms.MainForm.ActionButtons(0).Text = "God's Bible                   "
        My.Forms.MainForm.ActionButtons(1).Text = "Moses and the Prophets"
        My.Forms.MainForm.ActionButtons(2).Text = "Book of Adam and Eve "
        andare(0, 2, 0)

        ShowMenu()
        Select Case lettera

            Case 0, 2
                ShowRedMessage("Books not invented yet!")
                Moseo2()

            Case 1
                risultato("", "Bible    Moses and the Prophets")

            Case 1000
                mostraPUNTI()
                Moseo2()
        End Select
    End Sub

    ''' <summary>
    ''' First screen of the houses chain. Buttons 0 and 4 both record the mud-brick tag and go to
    ''' Lecase2. Buttons 1 to 3 each show their own hint and reopen the screen.
    ''' </summary>
    Sub LEcase()


        My.Forms.MainForm.StatusLabels(0).Text = "Houses were made of..."
        My.Forms.MainForm.ActionButtons(0).Text = "mud brick                             "
        My.Forms.MainForm.ActionButtons(1).Text = "stone and cement                "
        My.Forms.MainForm.ActionButtons(2).Text = "wood                                    "
        My.Forms.MainForm.ActionButtons(3).Text = "strong grass                         "
        My.Forms.MainForm.ActionButtons(4).Text = "dried 'grass and mud' bricks"
        andare(0, 4, 0)
        ShowMenu()
        Select Case lettera
            Case 0, 4

                risultato("", "0houses mud brick")
                Lecase2()
            Case 1

                ShowRedMessage("Cement cost a lot.")
                LEcase()
            Case 2
                ShowRedMessage("Dry, not many trees.")
                LEcase()
            Case 3
                ShowRedMessage("Only for weaving.")
                LEcase()

            Case 1000
                mostraPUNTI()
                LEcase()
        End Select
    End Sub
    ''' <summary>
    ''' Shows its own question only when CheckChallenge returns True; otherwise it goes straight on
    ''' to tetto.
    ''' </summary>
    Sub Lecase2()
        If CheckChallenge() Then

            My.Forms.MainForm.StatusLabels(0).Text = "Mud brick and..."
            My.Forms.MainForm.ActionButtons(0).Text = "No wood or stone.   "
            My.Forms.MainForm.ActionButtons(1).Text = "Some wood or stone."
            andare(0, 1, 0)
            ShowMenu()
            Select Case lettera
                Case 0
                    ShowRedMessage("-1 A bit..")
                    ' The retry calls Lecase2 from the top, so CheckChallenge is asked again. If
                    ' it now returns False, this screen is skipped and tetto follows instead.
                    Lecase2()
                Case 1
                    ' No tag is recorded here; stanza records its own before calling tetto.
                    stanza()
                Case 1000
                    mostraPUNTI()
                    Lecase2()
            End Select


        Else
            tetto()
        End If
    End Sub
    ''' <summary>
    ''' Only button 1 continues: it records the one-room tag and goes to tetto, the same screen
    ''' Lecase2 reaches directly when CheckChallenge is False.
    ''' </summary>
    Sub stanza()
        My.Forms.MainForm.StatusLabels(0).Text = "Inside it was..."
        My.Forms.MainForm.ActionButtons(0).Text = "One big room                                               "
        My.Forms.MainForm.ActionButtons(1).Text = "One big room with a corner curtained off."
        My.Forms.MainForm.ActionButtons(2).Text = "4 rooms                                                         "
        My.Forms.MainForm.ActionButtons(3).Text = "4 and more                                                    "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("...with a corner screen.")
                stanza()
            Case 1
                risultato("", "0houses one room")
                tetto()

            Case 2
                ShowRedMessage("That's for a top official.")
                stanza()
            Case 3
                ShowRedMessage("Only in the king's family and so on.")
                stanza()

            Case 1000
                mostraPUNTI()
                stanza()
        End Select
    End Sub

    ''' <summary>
    ''' Button 2 records the flat-roof tag and leads to fuori. Buttons 0 and 1 reopen after a hint.
    ''' </summary>
    Sub tetto()


        My.Forms.MainForm.StatusLabels(0).Text = "The roof was..."
        My.Forms.MainForm.ActionButtons(0).Text = "~~ often round                          "
        My.Forms.MainForm.ActionButtons(1).Text = "^^ sloping and pointy for snow"
        My.Forms.MainForm.ActionButtons(2).Text = "-- flat little rain                         "
        andare(500, 2, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("That's for for palaces.")
                tetto()
            Case 1
                ShowRedMessage("Not much snow or rain.")
                tetto()

            Case 2
                risultato("", "houses roof, flat")
                fuori()

            Case 1000
                mostraPUNTI()
                tetto()
        End Select
    End Sub
    ''' <summary>
    ''' Button 0 records its tag and goes to tetto2. Buttons 1 and 2 share a hint, button 3 has its
    ''' own, and all three reopen the screen.
    ''' </summary>
    Sub fuori()

        My.Forms.MainForm.StatusLabels(0).Text = "Outside the house..."
        My.Forms.MainForm.ActionButtons(0).Text = "flat roof to walk on"
        My.Forms.MainForm.ActionButtons(1).Text = "stay inside                "
        My.Forms.MainForm.ActionButtons(2).Text = "none                         "
        My.Forms.MainForm.ActionButtons(3).Text = "front verandah       "
        andare(500, 3, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                risultato("", "houses roof ,walk on")
                tetto2()
            Case 1, 2
                ShowRedMessage("There's a ladder to the roof.")
                fuori()
            Case 3
                ShowRedMessage("-1 Try the roof.")
                fuori()
            Case 1000
                mostraPUNTI()
                fuori()
        End Select
    End Sub

    ''' <summary>
    ''' Buttons 0 and 2 both go on to finestre but record different tags. Buttons 1 and 3 reopen
    ''' after a hint.
    ''' </summary>
    Sub tetto2()


        My.Forms.MainForm.StatusLabels(0).Text = "Roof..."
        My.Forms.MainForm.ActionButtons(0).Text = "Cool on hot nights"
        My.Forms.MainForm.ActionButtons(1).Text = "Lie in the sun       "
        My.Forms.MainForm.ActionButtons(2).Text = "Use ladder             "
        My.Forms.MainForm.ActionButtons(3).Text = "Use the stairs       "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("", "roof cool at night")
                finestre()
            Case 1
                ShowRedMessage("It's too hot!")
                tetto2()
            Case 2
                risultato("", "roof ladder")
                finestre()
            Case 3
                ShowRedMessage("Use the ladder")
                tetto2()
            Case 1000
                mostraPUNTI()
                tetto2()
        End Select

    End Sub
    ''' <summary>
    ''' Button 1 goes to finestre2 without recording a tag. Button 0 reopens after a hint.
    ''' </summary>
    Sub finestre()

        My.Forms.MainForm.StatusLabels(0).Text = "Windows were..."
        My.Forms.MainForm.ActionButtons(0).Text = "large for cooling."
        My.Forms.MainForm.ActionButtons(1).Text = "small and high.    "
        andare(500, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Big windows make walls weaker.")
                finestre()
            Case 1
                finestre2()
            Case 1000
                mostraPUNTI()
                finestre()
        End Select
    End Sub

    ''' <summary>
    ''' Fact screen where buttons 0 and 2 only show text, button 1 records a tag, and all three
    ''' reopen. Go on moves to WindowSidesQuiz directly, without the CheckExploreWarning step the
    ''' other fact screens use.
    ''' </summary>
    Sub finestre2()

        My.Forms.MainForm.StatusLabels(0).Text = "Small, high windows because..."
        My.Forms.MainForm.ActionButtons(0).Text = "keeps out..."
        My.Forms.MainForm.ActionButtons(1).Text = "keeps in...  "
        My.Forms.MainForm.ActionButtons(2).Text = "big ones...  "
        My.Forms.MainForm.ActionButtons(3).Text = "Go on         "
        andare(0, 3, 0)

        ShowMenu()
        Select Case lettera

            Case 0
                ShowMenuMessage("...robbers.")
                finestre2()
            Case 1
                risultato("...the animals.", "houses windows animals")
                finestre2()
            Case 2
                ShowMenuMessage("...need costly wood to hold them up.")
                finestre2()
            Case 3
                WindowSidesQuiz()
            Case 1000
                mostraPUNTI()
                finestre2()
        End Select
    End Sub
    ''' <summary>
    ''' Button 1 goes to stalla without recording a tag. Buttons 0 and 2 reopen after a hint.
    ''' </summary>
    Sub WindowSidesQuiz()

        My.Forms.MainForm.StatusLabels(0).Text = "Window sides were..."
        My.Forms.MainForm.ActionButtons(0).Text = "cement ."
        My.Forms.MainForm.ActionButtons(1).Text = "stone.    "
        My.Forms.MainForm.ActionButtons(2).Text = "timber . "
        andare(500, 2, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("It costs too much.")
                WindowSidesQuiz()
            Case 1
                stalla()
            Case 2
                ShowRedMessage("Wood's hard to get.")
                WindowSidesQuiz()
            Case 1000
                mostraPUNTI()
                WindowSidesQuiz()
        End Select

    End Sub

    ''' <summary>
    ''' Button 0 records its tag and goes to stalla2. Button 1 reopens after a hint.
    ''' </summary>
    Sub stalla()

        My.Forms.MainForm.StatusLabels(0).Text = "The farm animals..."
        My.Forms.MainForm.ActionButtons(0).Text = "had half of the house."
        My.Forms.MainForm.ActionButtons(1).Text = "had a shed.                  "
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("", "house ,farm animals")
                stalla2()
            Case 1
                ShowRedMessage("-1 In the house.")
                stalla()

            Case 1000
                mostraPUNTI()
                stalla()
        End Select

    End Sub
    ''' <summary>
    ''' Button 0 moves on to calore without recording a tag. Button 1 reopens after a hint.
    ''' </summary>
    Sub stalla2()

        My.Forms.MainForm.StatusLabels(0).Text = "The animals in the house were..."
        My.Forms.MainForm.ActionButtons(0).Text = "fenced off.                   "
        My.Forms.MainForm.ActionButtons(1).Text = "mixed with the people."
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                calore()
            Case 1
                ShowRedMessage("That's too messy.")
                stalla2()

            Case 1000
                mostraPUNTI()
                stalla2()
        End Select
    End Sub
    ''' <summary>
    ''' Button 1 records the warmth tag and calls mangiare. Buttons 0 and 2 reopen after their own
    ''' hints.
    ''' </summary>
    Sub calore()


        My.Forms.MainForm.StatusLabels(0).Text = "Animals inside..."
        My.Forms.MainForm.ActionButtons(0).Text = "kept it cool in summer."
        My.Forms.MainForm.ActionButtons(1).Text = "kept it warm in winter."
        My.Forms.MainForm.ActionButtons(2).Text = "Winter was not so cold."
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                ShowRedMessage("They made it warmer.")
                calore()

            Case 1
                risultato("", "house animals warm")
                mangiare()

            Case 2
                ShowRedMessage("They got a bit of snow.")
                calore()

            Case 1000
                mostraPUNTI()
                calore()

        End Select
    End Sub
    ''' <summary>
    ''' End of the houses chain. Buttons 0 and 3 reopen after a hint. Buttons 1 and 2 match no Case,
    ''' so picking either records nothing and returns through calore, stalla2 and every earlier
    ''' screen to whichever call started LEcase.
    ''' </summary>
    Sub mangiare()

        My.Forms.MainForm.StatusLabels(0).Text = "The people ate with..."
        My.Forms.MainForm.ActionButtons(0).Text = "a fork only.                                   "
        My.Forms.MainForm.ActionButtons(1).Text = "knife and cup.                                "
        My.Forms.MainForm.ActionButtons(2).Text = "just big bowls in middle of table."
        My.Forms.MainForm.ActionButtons(3).Text = "big bowls and a small one each.   "

        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0

                ShowRedMessage("They had no forks.")
                mangiare()

            Case 3
                ShowRedMessage("You had no bowl of your own.")
                mangiare()

            Case 1000
                mostraPUNTI()
                mangiare()

        End Select
    End Sub


    ''' <summary>
    ''' Calls fame0 on every entry, retries included, because each retry re-enters this method from
    ''' the top. StartBethlehemScene calls fame0 just before calling this, so fame0 runs twice
    ''' before the first showing.
    ''' </summary>
    Sub BirthplaceQuiz()
        fame0()

        My.Forms.MainForm.StatusLabels(0).Text = "Jesus was born in..."
        My.Forms.MainForm.ActionButtons(0).Text = "a big stone place."
        My.Forms.MainForm.ActionButtons(1).Text = "an inn.                  "
        My.Forms.MainForm.ActionButtons(2).Text = "a stable.              "
        andare(0, 2, 0)


        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("That was for the rich.")
                BirthplaceQuiz()
            Case 1
                ShowRedMessage("No room there.")
                BirthplaceQuiz()
            Case 2
                ' Button 2 records the stable tag and moves to WhoWasThereQuiz. When that chain
                ' returns, BirthplaceQuiz returns too.
                risultato("", "born in stable")

                WhoWasThereQuiz()

            Case 1000
                mostraPUNTI()
                BirthplaceQuiz()

        End Select
    End Sub
    ''' <summary>
    ''' Each step waits for the whole chain of screens started by the previous one. The download
    ''' notice comes only after the decorations chain has returned.
    ''' </summary>
    Sub ShowSantaIntro()
        ShowMenuMessage("Here comes Santa!")
        nicol1()
        ShowMenuMessage("First Christmas diecorations...")
        ChristmasDecorationsQuiz()
        ShowDownloadNotice()
    End Sub
    ''' <summary>
    ''' Joins several space-padded literal pieces with &amp; into one message and passes it to
    ''' ShowMessage in a single call.
    ''' </summary>
    Sub ShowDownloadNotice()
        ShowMessage("Pictures missing...    " & _
          "Download full version is best.     " & _
          "Google:-      " & _
          "NORTHWIND LEARNING CENTRE     " & _
          "then type     " & _
          "GAMES    " & _
          "in keywords.")

    End Sub
    ''' <summary>
    ''' Buttons 0, 2 and 3 record a tag with a remark and reopen the list. Button 1 runs the
    ''' wise-men chain and then goes to famiglia, so picking it ends this screen just as a passed Go
    ''' on does.
    ''' </summary>
    Sub WhoWasThereQuiz()


        My.Forms.MainForm.StatusLabels(0).Text = "Who was there?"
        My.Forms.MainForm.ActionButtons(0).Text = "shepherds"
        My.Forms.MainForm.ActionButtons(1).Text = "wise men"
        My.Forms.MainForm.ActionButtons(2).Text = "Mary      "
        My.Forms.MainForm.ActionButtons(3).Text = "Joseph   "
        My.Forms.MainForm.ActionButtons(4).Text = "Go on ... "

        andare(0, 4, 0)

        ShowMenu()
        Select Case lettera
            Case 0
                risultato("From the hills nearby.", "born ,shepherds")
                WhoWasThereQuiz()
            Case 1
                ' saggi's chain, through saggi2, universitA and frazioni, must return before
                ' famiglia starts.
                saggi()
                famiglia()
            Case 2
                risultato("The young mother.", "born ,Mary")
                WhoWasThereQuiz()
            Case 3
                risultato("His stepfather.", "born ,Joseph")
                WhoWasThereQuiz()

            Case 4
                ' Go on reaches famiglia only when CheckExploreWarning is True; otherwise the list
                ' reopens.
                If CheckExploreWarning() Then
                    famiglia()

                Else
                    WhoWasThereQuiz()
                End If
            Case 1000
                mostraPUNTI()
                WhoWasThereQuiz()

        End Select
    End Sub
    ''' <summary>
    ''' Buttons 1 and 4 both record the east tag and go to saggi2. Button 0 has its own hint,
    ''' buttons 2 and 3 share one, and all three reopen the screen.
    ''' </summary>
    Sub saggi()

        My.Forms.MainForm.StatusLabels(0).Text = "The wise men came from..."
        My.Forms.MainForm.ActionButtons(0).Text = "Egypt.                 "
        My.Forms.MainForm.ActionButtons(1).Text = "the east.             "
        My.Forms.MainForm.ActionButtons(2).Text = "the west.             "
        My.Forms.MainForm.ActionButtons(3).Text = "the big sea.         "
        My.Forms.MainForm.ActionButtons(4).Text = "Iraq, in the east."
        ' The first argument works out to 481.
        andare(581 - 100, 4, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Not from west.")
                saggi()

            Case 1
                risultato("", "born wise men east")
                saggi2()
            Case 2, 3
                ShowRedMessage("Camels can't swim in the sea!")
                saggi()
            Case 4
                risultato("", "born wise men east")
                saggi2()

            Case 1000
                mostraPUNTI()
                saggi()

        End Select
    End Sub
    ''' <summary>
    ''' Asks one ShowQuestion prompt and goes straight on to universitA, with no branching of its
    ''' own.
    ''' </summary>
    Sub saggi2()
        ShowQuestion("The wise men...@knew a lot            @knew some things")
        universitA()

    End Sub
    ''' <summary>
    ''' Button 2 records its tag and calls frazioni. Buttons 0 and 1 reopen after a hint.
    ''' </summary>
    Sub universitA()


        My.Forms.MainForm.StatusLabels(0).Text = "In the east they had..."
        My.Forms.MainForm.ActionButtons(0).Text = "study of the stars, but no maths"
        My.Forms.MainForm.ActionButtons(1).Text = "no study of stars, but did maths."
        My.Forms.MainForm.ActionButtons(2).Text = "lots of maths AND star study.     "
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("They invented maths.")
                universitA()
            Case 1
                ShowRedMessage("They invented star study.")
                universitA()

            Case 2
                risultato("", "born wise men ,studied stars")
                frazioni()

            Case 1000
                mostraPUNTI()
                universitA()

        End Select
    End Sub
    ''' <summary>
    ''' Last wise-men screen. Buttons 0 and 2 record different tags and end the chain, handing
    ''' control back through saggi to WhoWasThereQuiz, which then calls famiglia.
    ''' </summary>
    Sub frazioni()

        My.Forms.MainForm.StatusLabels(0).Text = "One thing invented was..."
        My.Forms.MainForm.ActionButtons(0).Text = "60 secs = 1 minute;  60 minutes = 1 hour;"
        My.Forms.MainForm.ActionButtons(1).Text = "100 cm = 1 metre; 1000 metres = 1 km;    "
        My.Forms.MainForm.ActionButtons(2).Text = "first maths                                                  "
        My.Forms.MainForm.ActionButtons(3).Text = "first telescope                                             "

        andare(0, 3, 0)

        ShowMenu()
        Select Case lettera

            Case 0
                risultato("", "born wise men ,minute=60secs")
            Case 1
                ShowRedMessage("Invented much later.")
                frazioni()
            Case 2
                risultato("", "born wise men ,first maths")
            Case 3
                ShowRedMessage("Not invented.")
                frazioni()

            Case 1000
                mostraPUNTI()
                frazioni()

        End Select
    End Sub
    ''' <summary>
    ''' Buttons 0 and 2 reopen after a shared hint. Buttons 1 and 3 match no Case and record
    ''' nothing, so the method returns to famiglia, which carries on whatever was picked.
    ''' </summary>
    Sub trinita()

        My.Forms.MainForm.StatusLabels(0).Text = "Does God have a family?"
        My.Forms.MainForm.ActionButtons(0).Text = "Just a mother                          "
        My.Forms.MainForm.ActionButtons(1).Text = "God is family                          "
        My.Forms.MainForm.ActionButtons(2).Text = "Peter, James, John and so on"
        My.Forms.MainForm.ActionButtons(3).Text = "Father, Son and Holy Spirit   "
        andare(471, 3, 0)
        ShowMenu()
        Select Case lettera

            Case 0, 2
                ShowRedMessage("Families copy FATHER, SON and HOLY SPIRIT.")
                trinita()
            Case 1000
                mostraPUNTI()
                trinita()

        End Select
    End Sub

    ''' <summary>
    ''' Button 0 runs its steps in order: the family tag, the trinita screen, the cuore check, then
    ''' cresce. Buttons 1 and 2 reopen the screen after a hint.
    ''' </summary>
    Sub famiglia()


        My.Forms.MainForm.StatusLabels(0).Text = "Jesus family was..."
        My.Forms.MainForm.ActionButtons(0).Text = "Mary, Joseph and Jesus."
        My.Forms.MainForm.ActionButtons(1).Text = "Mary and Jesus              "
        My.Forms.MainForm.ActionButtons(2).Text = "Mary, Peter and Jesus. "
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                risultato("", "family Mary Joseph Jesus")
                trinita()
                ' MainForm.cuore is a control array read here for its visibility. The cuore(-50,
                ' -50) call below is a separate routine and runs only when element 1 of that array
                ' is visible.
                If My.Forms.MainForm.cuore(1).Visible = True Then

                    cuore(-50, -50)

                End If
                cresce()
            Case 1
                ShowRedMessage("-1 ...and Joseph.")
                famiglia()
            Case 2
                ShowRedMessage("Peter was a friend, not family.")
                famiglia()

            Case 1000
                mostraPUNTI()
                famiglia()
        End Select

    End Sub

    ''' <summary>
    ''' Buttons 0, 1 and 3 record a tag and reopen. Buttons 4 and 5 run chiesa or tempio and reopen
    ''' cresce once those return. Button 2, and Go on when CheckExploreWarning is True, both go to
    ''' nicolo instead of reopening.
    ''' </summary>
    Sub cresce()


        My.Forms.MainForm.StatusLabels(0).Text = "Mary and Joseph taught Jesus..."
        My.Forms.MainForm.ActionButtons(0).Text = "love mum and dad.                                "
        My.Forms.MainForm.ActionButtons(1).Text = "carpentry                                                "
        My.Forms.MainForm.ActionButtons(2).Text = "prayer                                                     "
        My.Forms.MainForm.ActionButtons(3).Text = "took him to school.                                 "
        My.Forms.MainForm.ActionButtons(4).Text = "to the synagogue (say SINN-A-GOG)."
        My.Forms.MainForm.ActionButtons(5).Text = "to the temple.                                        "
        My.Forms.MainForm.ActionButtons(6).Text = "Go on ...                                                  "

        andare(0, 6, 0)
        ShowMenu()
        Select Case lettera

            Case 0
                risultato("He learned caring and love.", "family ,learned family")
                cresce()
            Case 1
                risultato("That is making wood things.", "family ,learned carpentry")
                cresce()
            Case 2
                risultato("And he kept praying.", "family ,learned prayer")
                ' Unlike the other tagged buttons here, prayer leaves cresce for the nicolo hub.
                nicolo()
            Case 3
                risultato("He knew his bible.", "family ,learned school")
                cresce()
            Case 4
                chiesa()
                cresce()
            Case 5
                tempio()
                cresce()
            Case 6
                If CheckExploreWarning() Then
                    nicolo()

                Else
                    cresce()
                End If
            Case 1000
                mostraPUNTI()
                cresce()

        End Select
    End Sub

    ''' <summary>
    ''' Buttons 1 and 2 record the synagogue tag and return to cresce. Buttons 0 and 3 share a hint
    ''' and reopen this screen.
    ''' </summary>
    Sub chiesa()


        My.Forms.MainForm.StatusLabels(0).Text = "The synagogue (SINN-A-GOG) was..."
        My.Forms.MainForm.ActionButtons(0).Text = "big                    "
        My.Forms.MainForm.ActionButtons(1).Text = "near and small."
        My.Forms.MainForm.ActionButtons(2).Text = "near by             "
        My.Forms.MainForm.ActionButtons(3).Text = "the temple.       "
        ' 481 + 29 makes the first argument 510, the same value tempio passes.
        andare(481 + 29, 3, 0)

        ShowMenu()
        Select Case lettera
            Case 0, 3
                ShowRedMessage("They were small and near,  but the temple was big and far away.")
                chiesa()
            Case 1, 2
                risultato("", "family ,learned synagogue")
            Case 1000
                mostraPUNTI()
                chiesa()
        End Select

    End Sub
    ''' <summary>
    ''' Uses the same prompt as chiesa, but its wrong answers and 1000 call chiesa rather than
    ''' chiesavecc. After one miss, the player therefore continues on the chiesa screen.
    ''' </summary>
    Sub chiesavecc()


        My.Forms.MainForm.StatusLabels(0).Text = "The synagogue (SINN-A-GOG) was..."
        My.Forms.MainForm.ActionButtons(0).Text = "very far away.     "
        My.Forms.MainForm.ActionButtons(1).Text = "the local 'church'."
        My.Forms.MainForm.ActionButtons(2).Text = "in the local town. "
        My.Forms.MainForm.ActionButtons(3).Text = "the temple.            "
        andare(0, 3, 0)

        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Just in town.")
                chiesa()
            Case 1
                risultato("", "family ,learned synagogue")
            Case 2
                risultato("", "family, learned synagogue")
            Case 3
                ShowRedMessage("That was far away.")
                chiesa()

            Case 1000
                mostraPUNTI()
                chiesa()
        End Select

    End Sub
    ''' <summary>
    ''' Button 0 records two tags around two ShowQuestion prompts and then calls boraring. The
    ''' second tag is recorded whatever happened in the first prompt, since no result from it is
    ''' checked.
    ''' </summary>
    Sub tempio()


        My.Forms.MainForm.StatusLabels(0).Text = "The temple was in..."
        My.Forms.MainForm.ActionButtons(0).Text = "Jerusalem.                  "
        My.Forms.MainForm.ActionButtons(1).Text = "temple in every town."
        My.Forms.MainForm.ActionButtons(2).Text = "wise men's land.         "
        andare(481 + 29, 2, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("", "family ,learned temple")
                ShowQuestion("Jerusalem was...@a walk of 120 km.  @quite far, 900 km.@a walk of 14 km.   ")
                risultato("", "Jerusalem ,walk 120km")
                ShowQuestion("ONE temple...@...says there is ONE god.@since not many people.")

                boraring()

            Case 1
                ShowRedMessage("ONE temple for the ONE God, but the romans had many gods.")
                tempio()

            Case 2
                ShowRedMessage("You got lost!")
                tempio()

            Case 1000
                mostraPUNTI()
                tempio()
        End Select

    End Sub

    ''' <summary>
    ''' Shows one ShowQuestion prompt and then BoatTurnQuiz. Both StartFishingScene and
    ''' ChooseGameMenu button 1 use it.
    ''' </summary>
    Sub SAImontare()
        ShowQuestion("Peter, Andrew, James and John were...@fishermen.        @carpenters.       " _
           & "@tax collectors.@With a boat")
        BoatTurnQuiz()
    End Sub
    ''' <summary>
    ''' Button 1 ends the screen by calling cavallo(0) without recording a tag. Button 0 reopens
    ''' after a hint.
    ''' </summary>
    Sub BoatTurnQuiz()


        My.Forms.MainForm.StatusLabels(0).Text = "Turn a boat..."
        My.Forms.MainForm.ActionButtons(0).Text = "at the last moment."
        My.Forms.MainForm.ActionButtons(1).Text = "nice and early.       "

        andare(0, 1, 0)

        ShowMenu()

        Select Case lettera

            Case 0
                ShowRedMessage("That's for a car.")
                BoatTurnQuiz()
            Case 1
                cavallo(0)

            Case 1000
                mostraPUNTI()
                BoatTurnQuiz()

        End Select

    End Sub

    ''' <summary>
    ''' Button 0 calls VAbora and button 1 calls SAImontare, each ending the menu when it returns.
    ''' Button 2 runs anmCUORE and then reopens the menu. Button 3 matches no Case, so choosing None
    ''' returns at once.
    ''' </summary>
    Sub ChooseGameMenu()


        My.Forms.MainForm.StatusLabels(0).Text = "Do any you like..."
        My.Forms.MainForm.ActionButtons(0).Text = "Go to temple game            "
        My.Forms.MainForm.ActionButtons(1).Text = "Sailing game again            "
        My.Forms.MainForm.ActionButtons(2).Text = "Click any of the pictures..."
        My.Forms.MainForm.ActionButtons(3).Text = "None                                 "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                VAbora()
            Case 1
                SAImontare()

            Case 2
                anmCUORE()
                ChooseGameMenu()
            Case 1000
                mostraPUNTI()
                ChooseGameMenu()
        End Select
    End Sub
    ''' <summary>
    ''' Runs its steps strictly in order: two question helpers, two prompts with a tag between them,
    ''' fame0, then the birth chain starting at BirthplaceQuiz.
    ''' </summary>
    Sub StartBethlehemScene()

        AskHelpQuestion()
        AskOwnQuestions()
        ShowQuestion("Jesus born in...@Bethlehem    << CLICK HERE@Jerusalem    << CLICK HERE@ @Bethlehem")
        ' The tag is recorded once the first prompt returns, with no check of what was answered.
        risultato("", "born Bethlehem")
        ShowQuestion("His mother was...@Mary  .@God   .")
        fame0()
        BirthplaceQuiz()
    End Sub
    ''' <summary>
    ''' Only starts the writing chain at scrivere, and returns when that chain ends.
    ''' </summary>
    Sub StartWritingScene()

        scrivere()
    End Sub
    ''' <summary>
    ''' Runs the fishing steps in a fixed order. SAImontare, which chains into BoatTurnQuiz and
    ''' cavallo(0), must end before predicare starts.
    ''' </summary>
    Sub StartFishingScene()

        AskOwnQuestions()
        SAImontare()
        predicare()
        SplashRivers(0)
        ' Same visibility check as in famiglia, but with different arguments to cuore.
        If My.Forms.MainForm.cuore(1).Visible = True Then

            cuore(-60, -60)

        End If
        vangelo()
    End Sub
    ''' <summary>
    ''' pregare runs only when CheckChallenge returns True. RunWiggleChoice and the houses chain
    ''' from LEcase run either way.
    ''' </summary>
    Sub StartHousesScene()

        If CheckChallenge() Then
            pregare()
        End If
        RunWiggleChoice()
        LEcase()
    End Sub
    ''' <summary>
    ''' Asks twice for a width and height pair through InputBox, sizing vetro(98) and then vetro(99)
    ''' on ScreenForm, with a notice shown after each resize.
    ''' </summary>
    Sub prova3()

        Dim max As Single
        Dim may As Single

        ' Val reads the leading number in the typed text, so text that does not start with a
        ' number becomes 0 and sets that dimension to 0.
        max = (Val(InputBox("att ??", Chr(140 + 24), "")))
        may = (Val(InputBox("su ??", Chr(140 + 24), "")))

        ' Each typed value is multiplied by _scaleX for the width or _scaleY for the height before
        ' it is applied.
        My.Forms.ScreenForm.vetro(98).Width = max * _scaleX
        My.Forms.ScreenForm.vetro(98).Height = may * _scaleY
        ' The second pair of prompts appears only after ShowNotice3333 returns.
        ShowNotice3333()

        max = (Val(InputBox("att ??", Chr(140 + 24), "")))
        may = (Val(InputBox("su ??", Chr(140 + 24), "")))

        My.Forms.ScreenForm.vetro(99).Width = max * _scaleX
        My.Forms.ScreenForm.vetro(99).Height = may * _scaleY

        ShowNotice44444()

    End Sub
    ''' <summary>
    ''' Calls VAbora directly, the same call that ChooseGameMenu makes for button 0.
    ''' </summary>
    Sub prova2()

        VAbora()

    End Sub
End Module
