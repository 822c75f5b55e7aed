''' <summary>
''' Drives a chain of quiz menus and picture scenes about Jesus' preaching, resurrection and the
''' Roman and Greek world. Each menu sub writes a prompt into StatusLabels(0) and texts into
''' ActionButtons, calls andare, waits in ShowMenu and then branches on lettera. A wrong pick shows
''' ShowRedMessage and calls the same sub again, a right pick calls risultato and then returns or
''' calls the next sub in its chain, and 1000 shows mostraPUNTI and asks again. Every retry is a
''' recursive call, so code after such a call runs as the levels return. The picture scenes fill the
''' dire table, place actors and handle one menu2 and parla pick per recursive call, and the scene
''' subs at the end run the chains in a fixed order.
''' </summary>
Module GospelScenes
    ''' <summary>
    ''' Sets fixed sizes and positions on members of bf, scaling each by _scaleX or _scaleY so the
    ''' layout follows the current scale. Line1(0) and Line1(1) become horizontal bars near Top 598
    ''' and 601, and Line1(2) and Line1(3) become vertical bars near Left 819 and 822. Together they
    ''' edge the bottom and right of an area of about 819 by 599 unscaled units. With _scaleX = 2,
    ''' Line1(2) sits at Left 1638 and Line1(0) is 1638 wide.
    ''' </summary>
    Sub schermXbora()
        ' Copying ForeColor into BackColor and clearing Text turns piedi(103) into a block of one
        ' plain colour.
        bf.piedi(103).BackColor = bf.piedi(103).ForeColor
        bf.piedi(103).Text = ""
        bf.piedi(103).Width = 10 * _scaleX
        bf.piedi(103).Height = 10 * _scaleY
        bf.hunter.Width = 27 * _scaleX
        bf.hunter.Height = 18 * _scaleY
        bf.Line1(0).Left = 0
        bf.Line1(0).Top = 598 * _scaleY
        bf.Line1(0).Width = 819 * _scaleX
        ' The horizontal bars keep an unscaled Height of 2, while the vertical bars below take 2 *
        ' _scaleX as their width, so only the vertical bars grow thicker with the scale.
        bf.Line1(0).Height = 2
        bf.Line1(1).Left = 0
        bf.Line1(1).Top = 601 * _scaleY
        bf.Line1(1).Width = 822 * _scaleX
        bf.Line1(1).Height = 2
        bf.Line1(2).Left = 819 * _scaleX
        bf.Line1(2).Top = 0
        bf.Line1(2).Width = 2 * _scaleX
        bf.Line1(2).Height = 599 * _scaleY
        bf.Line1(3).Left = 822 * _scaleX
        bf.Line1(3).Top = 0
        bf.Line1(3).Width = 2 * _scaleX
        bf.Line1(3).Height = 602 * _scaleY
    End Sub
    ''' <summary>
    ''' Asks why the preaching happened. Choice 0 goes straight on to PlaceChoices, and choice 2
    ''' records a result before going there. Choice 1 gives a hint and asks again, and 1000 shows
    ''' the points and asks again. Any other lettera value matches no Case and simply ends the sub.
    ''' </summary>
    Sub predicare()
        MainForm.StatusLabels(0).Text = "Jesus preached because..."
        MainForm.ActionButtons(0).Text = "Happy thing for him.  "
        MainForm.ActionButtons(1).Text = "Make the rules.           "
        MainForm.ActionButtons(2).Text = "Better life for people."
        ' The second argument to andare equals the highest ActionButtons index filled just above,
        ' here 2 for buttons 0 to 2. Every menu in this module keeps that pairing, so keep the two
        ' in step when you edit a menu's buttons.
        andare(0, 2, 0)
        ShowMenu()
        ' The Select runs once per call, and asking again means a fresh nested call of predicare.
        ' Each pick of 1 therefore adds one call level, and all of those levels return once the
        ' innermost call finishes.
        Select Case lettera
            Case 0
                PlaceChoices()
            Case 1
                ShowRedMessage("Not too much.")
                predicare()
            Case 2
                risultato("", "0preach better life")
                PlaceChoices()
            Case 1000
                mostraPUNTI()
                predicare()
        End Select
    End Sub
    ''' <summary>
    ''' Choices 0 and 3 have no Case, so picking either one ends the question and the chain with no
    ''' risultato call. Choices 1 and 2 show a hint and ask again.
    ''' </summary>
    Sub PlaceChoices()
        MainForm.StatusLabels(0).Text = "Which places?"
        MainForm.ActionButtons(0).Text = "Anywhere handy       "
        MainForm.ActionButtons(1).Text = "Biggest cities           "
        MainForm.ActionButtons(2).Text = "Always Jerusalem     "
        MainForm.ActionButtons(3).Text = "A lot of small places"
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 1
                ShowRedMessage("Smaller places")
                PlaceChoices()
            Case 2
                ShowRedMessage("Small villages")
                PlaceChoices()
            Case 1000
                mostraPUNTI()
                PlaceChoices()
        End Select
    End Sub
    ''' <summary>
    ''' A hub menu. Each topic choice runs its own chain and then calls vangelo again, so the hub
    ''' comes back after every topic. Only choice 8 can leave it, and only when CheckExploreWarning
    ''' returns True.
    ''' </summary>
    Sub vangelo()
        MainForm.StatusLabels(0).Text = "Some of his preaching..."
        MainForm.ActionButtons(0).Text = "Happy are the poor.              "
        MainForm.ActionButtons(1).Text = "Happy are the peacemakers."
        MainForm.ActionButtons(2).Text = "Love                                        "
        MainForm.ActionButtons(3).Text = "Parables                                  "
        MainForm.ActionButtons(4).Text = "Cures                                       "
        MainForm.ActionButtons(5).Text = "Sinners                                     "
        MainForm.ActionButtons(6).Text = "Arguments                               "
        MainForm.ActionButtons(7).Text = "   What's that spin thing?"
        MainForm.ActionButtons(8).Text = "Go on ...                                    "
        andare(0, 8, 0)
        ShowMenu()
        ' cuore(3, 3) runs on every pass, after ShowMenu and before the pick is acted on. That
        ' includes passes that end in mostraPUNTI and the pass that takes the exit choice.
        cuore(3, 3)
        Select Case lettera
            Case 0
                poveri()
                ' boom2 gets a fixed 8 after the poor topic, 7 plus RandomInt(6) after love or
                ' parables, and 0 for choice 7. Case 3 calls boom2 before parabola rather than
                ' after it.
                boom2(8)
                vangelo()
            Case 1, 2
                amore()
                boom2(7 + RandomInt(6))
                vangelo()
            Case 3
                boom2(7 + RandomInt(6))
                parabola()
                vangelo()
            Case 4
                miracoli()
                vangelo()
            Case 5
                peccato()
                vangelo()
            Case 6
                combattere()
                vangelo()
            Case 7
                boom2(0)
                vangelo()
            Case 8
                ' When CheckExploreWarning returns True, nothing more runs here and vangelo
                ' returns to its caller. Every earlier vangelo level then returns in turn as well.
                If Not CheckExploreWarning() Then vangelo()
            Case 1000
                mostraPUNTI()
                vangelo()
        End Select
    End Sub
    ''' <summary>
    ''' Besides vangelo, scrittori's Matthew choice also calls this sub and reopens scrittori once
    ''' it returns. Choice 0 goes on to peccato2, choice 2 goes on to peccato3, and choice 1 records
    ''' a result and returns. None of the three comes back to this menu.
    ''' </summary>
    Sub peccato()
        MainForm.StatusLabels(0).Text = "-1 Sinners..."
        MainForm.ActionButtons(0).Text = "Tax collectors                   "
        MainForm.ActionButtons(1).Text = "Eating with sinners           "
        MainForm.ActionButtons(2).Text = "Matthew the tax collector"
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                peccato2()
            Case 1
                risultato("", "preach eat with sinners")
            Case 2
                peccato3()
            Case 1000
                mostraPUNTI()
                peccato()
        End Select
    End Sub
    Sub peccato2()
        MainForm.StatusLabels(0).Text = "Tax collectors..."
        MainForm.ActionButtons(0).Text = "took as much as they could."
        MainForm.ActionButtons(1).Text = "took the right amount.          "
        MainForm.ActionButtons(2).Text = "just office workers.              "
        MainForm.ActionButtons(3).Text = "usually robbers.                    "
        andare(0, 3, 0)
        ShowMenu()
        ' Choices 0 and 3 pass the same tag to risultato and both end the question. Choices 1 and
        ' 2 are hints that repeat it.
        Select Case lettera
            Case 0
                risultato("", "preach tax collectors")
            Case 1
                ShowRedMessage("The Romans let them get all they could.")
                peccato2()
            Case 2
                ShowRedMessage("...but did a lot of stealing.")
                peccato2()
            Case 3
                risultato("", "preach tax collectors")
            Case 1000
                mostraPUNTI()
                peccato2()
        End Select
    End Sub
    Sub peccato3()
        MainForm.StatusLabels(0).Text = "Matthew..."
        MainForm.ActionButtons(0).Text = "got tax from Jesus"
        MainForm.ActionButtons(1).Text = "followed Jesus       "
        andare(0, 1, 0)
        ShowMenu()
        ' Only choice 1 ends this question with a result. Choice 0 shows a hint and repeats.
        Select Case lettera
            Case 0
                ShowRedMessage("Gave that up.")
                peccato3()
            Case 1
                risultato("", "preach tax collectors Matthew")
            Case 1000
                mostraPUNTI()
                peccato3()
        End Select
    End Sub
    Sub poveri()
        ' The prompt here is a single space, so the two answers stand without a heading. Only
        ' choice 1 records a result, and vangelo then fires boom2(8) and reopens its menu.
        MainForm.StatusLabels(0).Text = " "
        MainForm.ActionButtons(0).Text = "Have no money.    "
        MainForm.ActionButtons(1).Text = "Don't love money."
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Didn't make that rule.")
                poveri()
            Case 1
                risultato("", "preach poor")
            Case 1000
                mostraPUNTI()
                poveri()
        End Select
    End Sub
    ''' <summary>
    ''' Serves both vangelo choices 1 and 2. Each of choices 0 to 4 records one result and returns,
    ''' and only 1000 asks again. Choices 3 and 4 pass the same tag.
    ''' </summary>
    Sub amore()
        MainForm.StatusLabels(0).Text = "-1 "
        MainForm.ActionButtons(0).Text = "Do to others, as you like to be treated."
        MainForm.ActionButtons(1).Text = "Forgive                                                      "
        MainForm.ActionButtons(2).Text = "If attacked, turn the other cheek.           "
        MainForm.ActionButtons(3).Text = "Be caring as your heavenly father is.     "
        MainForm.ActionButtons(4).Text = "God is love.                                                "
        andare(0, 4, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("", "preach love treat others")
            Case 1
                risultato("", "preach love forgive")
            Case 2
                risultato("", "preach love other cheek")
            Case 3
                risultato("", "preach love is God")
            Case 4
                risultato("", "preach love is God")
            Case 1000
                mostraPUNTI()
                amore()
        End Select
    End Sub
    ''' <summary>
    ''' Each parable choice records a result, choices 3 and 4 add a ShowMenuMessage, and then
    ''' parabola is called again. The menu therefore stays until choice 5 gets past
    ''' CheckExploreWarning.
    ''' </summary>
    Sub parabola()
        MainForm.StatusLabels(0).Text = "Some parables..."
        MainForm.ActionButtons(0).Text = "I am his pet sheep, and...      "
        MainForm.ActionButtons(1).Text = "The man was hurt, and...        "
        MainForm.ActionButtons(2).Text = "The son wasted his life, but..."
        MainForm.ActionButtons(3).Text = "Sold everything to...               "
        MainForm.ActionButtons(4).Text = "The tiny, tiny seed...              "
        MainForm.ActionButtons(5).Text = "Go on ...                                   "
        andare(0, 5, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("...Jesus is my shepherd.", "preach sheep")
                parabola()
            Case 1
                ' Choices 1, 2 and 3 all pass the identical tag "preach ", with a trailing space.
                ' Only their message text differs.
                risultato("...the good Samaritan helped him.", "preach ")
                parabola()
            Case 2
                risultato("...the father forgave him.", "preach ")
                parabola()
            Case 3
                risultato("...buy a field with buried treasure.", "preach ")
                ShowMenuMessage("God is a treasure.")
                parabola()
            Case 4
                risultato("...grew into a great tree, filled with birds.", "preach tiny seed")
                ShowMenuMessage("Love grows like that.")
                parabola()
            Case 5
                ' ExploreCount = 9 runs after the inner parabola call returns too, so every exit
                ' through this case sets it.
                If Not CheckExploreWarning() Then parabola()
                ExploreCount = 9
            Case 1000
                mostraPUNTI()
                parabola()
        End Select
    End Sub
    ''' <summary>
    ''' Only choice 2 moves on, to miracoli2. Choices 0 and 1 show hints and repeat.
    ''' </summary>
    Sub miracoli()
        MainForm.StatusLabels(0).Text = "The miracles were..."
        MainForm.ActionButtons(0).Text = "proof.                            "
        MainForm.ActionButtons(1).Text = "so they had to believe."
        MainForm.ActionButtons(2).Text = "to help.                         "
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Only if you wanted it.")
                miracoli()
            Case 1
                ShowRedMessage("Many were not interested.")
                miracoli()
            Case 2
                miracoli2()
            Case 1000
                mostraPUNTI()
                miracoli()
        End Select
    End Sub
    ''' <summary>
    ''' Every listed cure records its own tag and returns, so one result is recorded per visit.
    ''' vangelo then reopens the topics menu.
    ''' </summary>
    Sub miracoli2()
        MainForm.StatusLabels(0).Text = "-1 Cures..."
        MainForm.ActionButtons(0).Text = "Blind                    "
        MainForm.ActionButtons(1).Text = "Deaf                     "
        MainForm.ActionButtons(2).Text = "The sick               "
        MainForm.ActionButtons(3).Text = "Lepers                  "
        MainForm.ActionButtons(4).Text = "Feeding the 5000"
        andare(0, 4, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("", "preach cure blind")
            Case 1
                risultato("", "preach cure deaf")
            Case 2
                risultato("", "preach cure sick")
            Case 3
                risultato("", "preach cure lepers")
            Case 4
                risultato("", "preach feed the 5000")
            Case 1000
                mostraPUNTI()
                miracoli2()
        End Select
    End Sub
    ''' <summary>
    ''' Choice 0 shows a hint and repeats. Choice 1 moves on to combattere2 without recording
    ''' anything here.
    ''' </summary>
    Sub combattere()
        MainForm.StatusLabels(0).Text = "Serious arguments with..."
        MainForm.ActionButtons(0).Text = "ordinary people."
        MainForm.ActionButtons(1).Text = "the leaders.        "
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("With the leaders")
                combattere()
            Case 1
                combattere2()
            Case 1000
                mostraPUNTI()
                combattere()
        End Select
    End Sub
    ''' <summary>
    ''' Choices 0 and 2 share a tag and end the chain back to vangelo. Choices 1 and 3 repeat with
    ''' different hints.
    ''' </summary>
    Sub combattere2()
        MainForm.StatusLabels(0).Text = "The leaders said..."
        MainForm.ActionButtons(0).Text = "Get away from here.              "
        MainForm.ActionButtons(1).Text = "Stay here.                              "
        MainForm.ActionButtons(2).Text = "You are breaking God's laws."
        MainForm.ActionButtons(3).Text = "You do follow God's laws.     "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0, 2
                risultato("", "preach leaders argue")
            Case 1
                ShowRedMessage("They tried to get rid of him.")
                combattere2()
            Case 3
                ShowRedMessage("They looked for laws to use.")
                combattere2()
            Case 1000
                mostraPUNTI()
                combattere2()
        End Select
    End Sub
    ''' <summary>
    ''' A menu that returns only through choice 7. Every other choice records a result or opens a
    ''' sub-question, and then calls pregare again.
    ''' </summary>
    Sub pregare()
        MainForm.StatusLabels(0).Text = "Jesus prayed..."
        MainForm.ActionButtons(0).Text = "dad.                                                        "
        MainForm.ActionButtons(1).Text = "abba.                                                      "
        MainForm.ActionButtons(2).Text = "in quiet places away from the houses."
        MainForm.ActionButtons(3).Text = "early in the morning.                            "
        MainForm.ActionButtons(4).Text = "synagogue (say SINN-A-GOG).         "
        MainForm.ActionButtons(5).Text = "temple.                                                  "
        MainForm.ActionButtons(6).Text = "at night.                                                "
        MainForm.ActionButtons(7).Text = "Go on ...                                                  "
        andare(0, 7, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("'Abba' in his language.", "pray dad")
                ' Rnd() returns a value in [0, 1), so about half the time this uses 7 plus
                ' RandomInt(6) and otherwise the fixed value 1.
                If Rnd() > 0.5 Then boom2(7 + RandomInt(6)) Else boom2(1)
                pregare()
            Case 1
                risultato("That was 'dad' in his language.", "pray abba")
                boom2(7 + RandomInt(6))
                pregare()
            Case 2
                risultato("Like hill places", "pray hills")
                pregare()
            Case 3
                risultato("And walked to a lonely place.", "pray early")
                pregare()
            ' Choices 4 and 5 both open synag and then reopen pregare, so either button leads to
            ' the same follow-up question.
            Case 4 To 5
                synag()
                pregare()
            Case 6
                risultato("It's peaceful then.", "pray nights")
                pregare()
            Case 7
                If Not CheckExploreWarning() Then pregare()
            Case 1000
                mostraPUNTI()
                pregare()
        End Select
    End Sub
    ''' <summary>
    ''' This menu passes 510 as andare's first argument, where most menus pass 0. Choice 1 moves on
    ''' to synag2, and choice 0 repeats with a hint.
    ''' </summary>
    Sub synag()
        MainForm.StatusLabels(0).Text = "A small prayer building was the..."
        MainForm.ActionButtons(0).Text = "temple.                            "
        MainForm.ActionButtons(1).Text = "synagogue (sinn-a-gog)."
        andare(510, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("The temple was VERY, VERY large.")
                synag()
            Case 1
                synag2()
            Case 1000
                mostraPUNTI()
                synag()
        End Select
    End Sub
    ''' <summary>
    ''' Choices 0 and 2 are both accepted, with different tags, and return to pregare through synag.
    ''' Choices 1 and 3 repeat.
    ''' </summary>
    Sub synag2()
        MainForm.StatusLabels(0).Text = "There was..."
        MainForm.ActionButtons(0).Text = "only one temple.                            "
        MainForm.ActionButtons(1).Text = "only one synagogue (sinn-a-gog)."
        MainForm.ActionButtons(2).Text = "a synagogue in every town.         "
        MainForm.ActionButtons(3).Text = "a temple in every town.               "
        andare(510, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("", "pray temple")
            Case 1
                ShowRedMessage("They would not fit in.")
                synag2()
            Case 2
                risultato("", "pray synagogue")
            Case 3
                ShowRedMessage("The temple was too big for that.")
                synag2()
            Case 1000
                mostraPUNTI()
                synag2()
        End Select
    End Sub
    ''' <summary>
    ''' Runs two ShowQuestion calls with @-separated texts and then giornale2. All three run in this
    ''' order with no branching here.
    ''' </summary>
    Sub risurr()
        ShowQuestion("Resurrection means Jesus...@suffered  and  rose  to new life.@came out of the stone box.       @suffered.                                    @Died and then new life.@resurrection")
        ShowQuestion("Biggest news story ever is...@Resurrection       @World  War   Two@Roman Empire    @More said of Jesus.")
        giornale2()
    End Sub
    ''' <summary>
    ''' Choices 0 and 2 share a tag. After recording it they ask two more ShowQuestion texts and
    ''' return. Choices 1 and 3 repeat with hints.
    ''' </summary>
    Sub giornale2()
        MainForm.StatusLabels(0).Text = "Called..."
        MainForm.ActionButtons(0).Text = "the good news.      "
        MainForm.ActionButtons(1).Text = "the old testament."
        MainForm.ActionButtons(2).Text = "the gospel.           "
        MainForm.ActionButtons(3).Text = "laws of God.          "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0, 2
                risultato("", "0rose good news")
                ' cuore(-50, -50) runs only while MainForm.cuore(1) is visible. Otherwise the call
                ' is skipped and nothing changes.
                If MainForm.cuore(1).Visible Then cuore(-50, -50)
                ShowQuestion("We...@can be there; Jesus rising.@can just remember.           @ @It's being there.@0rose us there")
                ShowQuestion("The mass is...@being there.@a memory.   @ @It's being there, powered by love!@rose ,the mass")
            Case 1
                ShowRedMessage("That's before Jesus.")
                giornale2()
            Case 3
                ShowRedMessage("Less of that")
                giornale2()
            Case 1000
                mostraPUNTI()
                giornale2()
        End Select
    End Sub
    ''' <summary>
    ''' Each witness choice records its own tag and reopens the menu. Choice 8 continues to greci
    ''' only when CheckExploreWarning returns True, and otherwise reopens the menu. greci, morte,
    ''' Giovanni and scrittori then all run inside this call, so control comes back to the caller
    ''' only after that whole chain and every nested testimone level have returned.
    ''' </summary>
    Sub testimone()
        MainForm.StatusLabels(0).Text = "Met risen Jesus..."
        MainForm.ActionButtons(0).Text = "12 apostles              "
        MainForm.ActionButtons(1).Text = "some women            "
        MainForm.ActionButtons(2).Text = "Mary  Magdalen    "
        MainForm.ActionButtons(3).Text = "Mary  his  mother    "
        MainForm.ActionButtons(4).Text = "other followers        "
        MainForm.ActionButtons(5).Text = "Paul                          "
        MainForm.ActionButtons(6).Text = "...the room was locked"
        MainForm.ActionButtons(7).Text = "...by the lake.             "
        MainForm.ActionButtons(8).Text = "Go on ...                     "
        andare(0, 8, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("He came to them in a room.", "rose witnesses apostles")
                testimone()
            Case 1
                risultato("At the empty tomb.", "rose witnesses some women")
                testimone()
            Case 2
                risultato("She was very happy.", "rose witnesses Mary Magdalen")
                testimone()
            Case 3
                risultato("With the apostles", "rose witnesses Mary mother")
                testimone()
            Case 4
                risultato("As well as the apostles.", "rose witnesses other followers")
                testimone()
            Case 5
                risultato("Then told a lot of people.", "rose witnesses Paul")
                testimone()
            Case 6
                risultato("But he came to them.", "rose witnesses in locked room")
                testimone()
            Case 7
                risultato("At first they didn't recognize him.", "rose witnesses by lake")
                testimone()
            Case 8
                If CheckExploreWarning() Then greci() Else testimone()
            Case 1000
                mostraPUNTI()
                testimone()
        End Select
    End Sub
    ''' <summary>
    ''' Only choice 1 continues: it records a result and calls morte. Along greci, morte, Giovanni
    ''' and scrittori, each right answer moves one call deeper.
    ''' </summary>
    Sub greci()
        MainForm.StatusLabels(0).Text = "Spread the news..."
        MainForm.ActionButtons(0).Text = "in their country.                     "
        MainForm.ActionButtons(1).Text = "their country, then elsewhere."
        MainForm.ActionButtons(2).Text = "only outside their country.      "
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("to the whole world.")
                greci()
            Case 1
                risultato("", "rose witnesses to world")
                morte()
            Case 2
                ShowRedMessage("Israel first.")
                greci()
            Case 1000
                mostraPUNTI()
                greci()
        End Select
    End Sub
    ''' <summary>
    ''' Choice 0 records a result and moves on to Giovanni. Choice 1 shows a hint and repeats.
    ''' </summary>
    Sub morte()
        MainForm.StatusLabels(0).Text = "For this..."
        MainForm.ActionButtons(0).Text = "Put to death"
        MainForm.ActionButtons(1).Text = "Prison          "
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("", "rose witnesses martyred")
                Giovanni()
            Case 1
                ShowRedMessage("...and worse.")
                morte()
            Case 1000
                mostraPUNTI()
                morte()
        End Select
    End Sub
    ''' <summary>
    ''' The prompt asks which one was not, so the accepted choice is 1, which records a result and
    ''' opens scrittori. Choices 0 and 2 repeat with hints.
    ''' </summary>
    Sub Giovanni()
        MainForm.StatusLabels(0).Text = "One was not..."
        MainForm.ActionButtons(0).Text = "Paul.  He wrote letters.             "
        MainForm.ActionButtons(1).Text = "John.  He wrote gospel of John."
        MainForm.ActionButtons(2).Text = "Peter,  the leader.                      "
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("He was beheaded.")
                Giovanni()
            Case 1
                risultato("", "rose witnesses John")
                scrittori()
            Case 2
                ShowRedMessage("Peter was crucified.")
                Giovanni()
            Case 1000
                mostraPUNTI()
                Giovanni()
        End Select
    End Sub
    ''' <summary>
    ''' A menu that returns only through choice 7. Choices 0 and 2 record a result and then branch
    ''' to greccia when CheckChallenge returns True, instead of reopening this menu. Choice 6 tests
    ''' CheckChallenge first and records "writings greek" only on the False path. On the True path,
    ''' greccia2's accepted answer records that same tag.
    ''' </summary>
    Sub scrittori()
        MainForm.StatusLabels(0).Text = "Writings..."
        MainForm.ActionButtons(0).Text = "Gospel of Mark     "
        MainForm.ActionButtons(1).Text = "Gospel of Matthew"
        MainForm.ActionButtons(2).Text = "Gospel of Luke     "
        MainForm.ActionButtons(3).Text = "Gospel of John     "
        MainForm.ActionButtons(4).Text = "Letters of Paul     "
        MainForm.ActionButtons(5).Text = "Letters of Peter  "
        MainForm.ActionButtons(6).Text = "... how they wrote. "
        MainForm.ActionButtons(7).Text = "Go on                    "
        andare(0, 7, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("Mark liked things happening.", "writings Mark")
                If CheckChallenge() Then greccia() Else scrittori()
            Case 1
                risultato("", "writings Matthew")
                ' Once peccato's chain returns, scrittori reopens, so peccato serves here as a
                ' side trip.
                peccato()
                scrittori()
            Case 2
                risultato("He was a Greek doctor.", "writings Luke")
                If CheckChallenge() Then greccia() Else scrittori()
            Case 3
                risultato("Wrote, 'God is Love.'", "writings John")
                scrittori()
            Case 4
                risultato("First to write.", "writings Paul")
                scrittori()
            Case 5
                risultato("He was the leader.", "writings Peter")
                scrittori()
            Case 6
                If CheckChallenge() Then
                    greccia()
                Else
                    risultato("They wrote in greek.", "writings greek")
                    scrittori()
                End If
            Case 7
                If Not CheckExploreWarning() Then scrittori()
            Case 1000
                mostraPUNTI()
                scrittori()
        End Select
    End Sub
    ''' <summary>
    ''' Choice 0 goes on to greccia2, and choice 1 shows a hint and repeats. Nothing is recorded at
    ''' this step.
    ''' </summary>
    Sub greccia()
        MainForm.StatusLabels(0).Text = "Romans took over..."
        MainForm.ActionButtons(0).Text = "Greek empire and other places."
        MainForm.ActionButtons(1).Text = "a bit of Greek area.                     "
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                greccia2()
            Case 1
                ShowRedMessage("They did more...")
                greccia()
            Case 1000
                mostraPUNTI()
                greccia()
        End Select
    End Sub
    ''' <summary>
    ''' Only choice 2 is accepted. It records "writings greek" and calls greccia3. Choices 0, 1 and
    ''' 3 repeat with hints.
    ''' </summary>
    Sub greccia2()
        MainForm.StatusLabels(0).Text = "In roman empire..."
        MainForm.ActionButtons(0).Text = "most spoke roman.                               "
        MainForm.ActionButtons(1).Text = "most spoke greek.                                 "
        MainForm.ActionButtons(2).Text = "a lot spoke roman, a lot spoke greek."
        MainForm.ActionButtons(3).Text = "spoke roman and lots of others.          "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Many spoke greek.")
                greccia2()
            Case 1
                ShowRedMessage("A lot spoke roman.")
                greccia2()
            Case 2
                risultato("", "writings greek")
                greccia3()
            Case 3
                ShowRedMessage("Greek was important.")
                greccia2()
            Case 1000
                mostraPUNTI()
                greccia2()
        End Select
    End Sub
    Sub greccia3()
        MainForm.StatusLabels(0).Text = "The greek countries were..."
        MainForm.ActionButtons(0).Text = "far from Israel."
        MainForm.ActionButtons(1).Text = "around Israel.   "
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Greece and Israel are near.")
                greccia3()
            Case 1
                ' greccia6 runs after this line whatever ShowChoiceMenu returned. Only the
                ' greccia4 word lessons depend on the answer.
                If CBool(ShowChoiceMenu("Do some Greek?@Yes          @No thanks")) Then greccia4()
                greccia6()
            Case 1000
                mostraPUNTI()
                greccia3()
        End Select
    End Sub
    ''' <summary>
    ''' Each word choice shows its meaning and reopens the menu. Choice 4 moves on to greccia5 when
    ''' CheckExploreWarning returns True, and otherwise reopens. No risultato call runs here; the
    ''' result is recorded in greccia5.
    ''' </summary>
    Sub greccia4()
        MainForm.StatusLabels(0).Text = "We still use greek words..."
        MainForm.ActionButtons(0).Text = "METRE  means ..."
        MainForm.ActionButtons(1).Text = "GRAPH   means ..."
        MainForm.ActionButtons(2).Text = "PHOTO   means ..."
        MainForm.ActionButtons(3).Text = "GEO means...         "
        MainForm.ActionButtons(4).Text = "Go on ...                 "
        andare(0, 4, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowMenuMessage("to measure.")
                greccia4()
            Case 1
                ShowMenuMessage("to draw.")
                greccia4()
            Case 2
                ShowMenuMessage("light.")
                greccia4()
            Case 3
                ShowMenuMessage("the earth.")
                greccia4()
            Case 4
                If CheckExploreWarning() Then greccia5() Else greccia4()
            Case 1000
                mostraPUNTI()
                greccia4()
        End Select
    End Sub
    ''' <summary>
    ''' Only choice 2 is accepted, recording the "writings greek words" tag and returning. Control
    ''' then goes back through greccia4 to greccia3, which runs greccia6.
    ''' </summary>
    Sub greccia5()
        MainForm.StatusLabels(0).Text = "The word for light is..."
        MainForm.ActionButtons(0).Text = "metre . "
        MainForm.ActionButtons(1).Text = "graph . "
        MainForm.ActionButtons(2).Text = "photo . "
        MainForm.ActionButtons(3).Text = "geo    ."
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Metre is a measure.")
                greccia5()
            Case 1
                ShowRedMessage("Graph is a drawing.")
                greccia5()
            Case 2
                risultato("", "writings greek words")
            Case 3
                ShowRedMessage("GEOlogy, GEOgraphy are about the earth.")
                greccia5()
            Case 1000
                mostraPUNTI()
                greccia5()
        End Select
    End Sub
    ''' <summary>
    ''' Choices 1 and 2 record different tags and end with the same message. Choices 0 and 3 repeat.
    ''' Choice 4 calls nicol1, and that chain can come back here from nicol6, so greccia6 and the
    ''' nicol subs can call each other in a loop.
    ''' </summary>
    Sub greccia6()
        MainForm.StatusLabels(0).Text = "Greek area gave romans..."
        MainForm.ActionButtons(0).Text = "lots of soldiers.                        "
        MainForm.ActionButtons(1).Text = "lots of money and trade.         "
        MainForm.ActionButtons(2).Text = "learning.                                   "
        MainForm.ActionButtons(3).Text = "building skill.                           "
        MainForm.ActionButtons(4).Text = "Santa Claus (I'm not kidding!)"
        andare(0, 4, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Teachers can't fight!")
                greccia6()
            Case 1
                risultato("", "writings greek riches")
                ShowMenuMessage("... and so the gospels were written in Greek.")
            Case 2
                risultato("", "writings greek learning")
                ShowMenuMessage("... and so the gospels were written in Greek.")
            Case 3
                ShowRedMessage("Wealth and studying.")
                greccia6()
            Case 4
                nicol1()
            Case 1000
                mostraPUNTI()
                greccia6()
        End Select
    End Sub
    ''' <summary>
    ''' CheckChallenge is tested on entry, and also on every retry after a wrong answer. A False
    ''' result therefore ends the chain even partway through the question.
    ''' </summary>
    Sub romani()
        If Not CheckChallenge() Then Exit Sub
        MainForm.StatusLabels(0).Text = "The real leaders were..."
        MainForm.ActionButtons(0).Text = "the Romans    "
        MainForm.ActionButtons(1).Text = "King Herod     "
        MainForm.ActionButtons(2).Text = "Pharisees        "
        MainForm.ActionButtons(3).Text = "Temple priests"
        MainForm.ActionButtons(4).Text = "Tax collectors"
        andare(0, 4, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                Roma()
            ' Any of choices 1 to 4 gets the same hint and a retry.
            Case 1 To 4
                ShowRedMessage("The romans had soldiers.")
                romani()
            Case 1000
                mostraPUNTI()
                romani()
        End Select
    End Sub
    ''' <summary>
    ''' Choices 0 and 1 both count as right: they record the same tag and lead to costruire. Choices
    ''' 2 and 3 repeat.
    ''' </summary>
    Sub Roma()
        MainForm.StatusLabels(0).Text = "Roman empire was..."
        MainForm.ActionButtons(0).Text = "big.                                      "
        MainForm.ActionButtons(1).Text = "most of the world.               "
        MainForm.ActionButtons(2).Text = "just Rome.                          "
        MainForm.ActionButtons(3).Text = "Rome and land of the Jews."
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0 To 1
                risultato("", "romans empire")
                costruire()
            Case 2 To 3
                ShowRedMessage("Larger")
                Roma()
            Case 1000
                mostraPUNTI()
                Roma()
        End Select
    End Sub
    ''' <summary>
    ''' The hub for the Roman topics. Choices 1, 3 and 5 reopen it only when Rnd() is above 0.5;
    ''' otherwise costruire returns to Roma, which then returns too. Choice 7 runs latino and does
    ''' not reopen this menu. Choice 8 leaves once CheckExploreWarning returns True.
    ''' </summary>
    Sub costruire()
        MainForm.StatusLabels(0).Text = "Romans..."
        MainForm.ActionButtons(0).Text = "built good roads      "
        MainForm.ActionButtons(1).Text = "built cities               "
        MainForm.ActionButtons(2).Text = "built acqueducts      "
        MainForm.ActionButtons(3).Text = "built temples            "
        MainForm.ActionButtons(4).Text = "Herod and building"
        MainForm.ActionButtons(5).Text = "army                        "
        MainForm.ActionButtons(6).Text = "I   II   III   IV         "
        MainForm.ActionButtons(7).Text = "spoke latin               "
        MainForm.ActionButtons(8).Text = "Go on ...                    "
        andare(0, 8, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                strade()
                costruire()
            Case 1
                cittA()
                ' For example, a draw of 0.3 skips the reopen, so the cities topic can be the last
                ' one shown before the chain unwinds.
                If CBool(Rnd() > 0.5) Then costruire()
            Case 2
                acqua()
                costruire()
            Case 3
                RomanGodsChoices()
                If CBool(Rnd() > 0.5) Then costruire()
            Case 4
                HerodChoices()
                costruire()
            Case 5
                esercito()
                If CBool(Rnd() > 0.5) Then costruire()
            Case 6
                numeri()
                costruire()
            Case 7
                latino()
            Case 8
                If Not CheckExploreWarning() Then costruire()
            Case 1000
                mostraPUNTI()
                costruire()
        End Select
    End Sub
    ''' <summary>
    ''' Only choice 1 moves on, to HerodBuildingChoices. Its answers lead on to HerodHatedChoices,
    ''' so the three menus run as one chain before costruire reopens.
    ''' </summary>
    Sub HerodChoices()
        MainForm.StatusLabels(0).Text = "Herod the Great was..."
        MainForm.ActionButtons(0).Text = "Roman emperor"
        MainForm.ActionButtons(1).Text = "King  of  Israel"
        MainForm.ActionButtons(2).Text = "High priest       "
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("He was only half Roman.")
                HerodChoices()
            Case 1
                HerodBuildingChoices()
            Case 2
                ShowRedMessage("He was too Roman to be that.")
                HerodChoices()
            Case 1000
                mostraPUNTI()
                HerodChoices()
        End Select
    End Sub
    ''' <summary>
    ''' Both answers are accepted with different tags, and both go on to HerodHatedChoices.
    ''' </summary>
    Sub HerodBuildingChoices()
        MainForm.StatusLabels(0).Text = "Herod built..."
        MainForm.ActionButtons(0).Text = "the fine temple.  "
        MainForm.ActionButtons(1).Text = "a lot of building."
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("", "romans Herod temple")
                HerodHatedChoices()
            Case 1
                risultato("", "romans Herod builder")
                HerodHatedChoices()
            Case 1000
                mostraPUNTI()
                HerodBuildingChoices()
        End Select
    End Sub
    ''' <summary>
    ''' Choice 1 records a result and returns. Choice 0 shows a hint and repeats.
    ''' </summary>
    Sub HerodHatedChoices()
        MainForm.StatusLabels(0).Text = "People said..."
        MainForm.ActionButtons(0).Text = "He's a great king.                "
        MainForm.ActionButtons(1).Text = "A foreigner!  We hate him!"
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("A Roman! He makes fun of our law!")
                HerodHatedChoices()
            Case 1
                risultato("", "romans Herod hated")
            Case 1000
                mostraPUNTI()
                HerodHatedChoices()
        End Select
    End Sub
    ''' <summary>
    ''' Choice 0 records a result and returns. Choice 1 shows a hint and repeats.
    ''' </summary>
    Sub RomanGodsChoices()
        MainForm.StatusLabels(0).Text = "Had..."
        MainForm.ActionButtons(0).Text = "many gods.         "
        MainForm.ActionButtons(1).Text = "a few main gods."
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("", "romans many gods")
            Case 1
                ShowRedMessage("Always added more")
                RomanGodsChoices()
            Case 1000
                mostraPUNTI()
                RomanGodsChoices()
        End Select
    End Sub
    ''' <summary>
    ''' Each fact records its own tag and reopens the menu. The only way out is choice 4, once
    ''' CheckExploreWarning returns True.
    ''' </summary>
    Sub strade()
        MainForm.StatusLabels(0).Text = "Roman roads were..."
        MainForm.ActionButtons(0).Text = "for army.    "
        MainForm.ActionButtons(1).Text = "for trade.  "
        MainForm.ActionButtons(2).Text = "straight.     "
        MainForm.ActionButtons(3).Text = "good stone."
        MainForm.ActionButtons(4).Text = "Go on ...     "
        andare(0, 4, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("So army moved fast.", "romans roads army")
                strade()
            Case 1
                risultato("Farmers, merchants and so on.", "romans roads trade")
                strade()
            Case 2
                risultato("Except for big hills.", "romans roads straight")
                strade()
            Case 3
                risultato("Many are still there.", "romans roads stone")
                strade()
            Case 4
                If Not CheckExploreWarning() Then strade()
                ExploreCount = 9
            Case 1000
                mostraPUNTI()
                strade()
        End Select
    End Sub
    ''' <summary>
    ''' Choice 3 first runs tegola, which returns only on its choice 1, and then records the mosaics
    ''' tag. Choice 4 reuses acqua, which costruire also calls. Choice 5 leaves once
    ''' CheckExploreWarning returns True.
    ''' </summary>
    Sub cittA()
        MainForm.StatusLabels(0).Text = "In cities..."
        MainForm.ActionButtons(0).Text = "stone, wood, brick, tiles"
        MainForm.ActionButtons(1).Text = "invented cement             "
        MainForm.ActionButtons(2).Text = "very good statues          "
        MainForm.ActionButtons(3).Text = "mosaics                           "
        MainForm.ActionButtons(4).Text = "acqueducts                      "
        MainForm.ActionButtons(5).Text = "Go on ...                           "
        andare(0, 5, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("Marble was the best stone.", "romans cities marble")
                cittA()
            Case 1
                risultato("The greeks and egyptians had no cement.", "romans cities cement")
                cittA()
            Case 2
                risultato("Made of smooth, whitish marble.", "romans cities statues")
                cittA()
            Case 3
                tegola()
                risultato("", "romans cities mosaics")
                cittA()
            Case 4
                acqua()
                cittA()
            Case 5
                If Not CheckExploreWarning() Then cittA()
                ExploreCount = 9
            Case 1000
                mostraPUNTI()
                cittA()
        End Select
    End Sub
    ''' <summary>
    ''' Choice 1 has no Case, so it ends the question without calling risultato. cittA records the
    ''' mosaics result afterwards.
    ''' </summary>
    Sub tegola()
        MainForm.StatusLabels(0).Text = "A mosaic is..."
        MainForm.ActionButtons(0).Text = "a painting on white cement."
        MainForm.ActionButtons(1).Text = "picture made of small tiles."
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Of small tiles")
                tegola()
            Case 1000
                mostraPUNTI()
                tegola()
        End Select
    End Sub
    ''' <summary>
    ''' Called from both costruire and cittA, and returns to whichever one called it. This menu
    ''' passes 516 to andare. Choice 1 records a result and returns; choices 0 and 2 repeat.
    ''' </summary>
    Sub acqua()
        MainForm.StatusLabels(0).Text = "Acqueducts were..."
        MainForm.ActionButtons(0).Text = "city walls        "
        MainForm.ActionButtons(1).Text = "water to cities "
        MainForm.ActionButtons(2).Text = "ships stop here"
        andare(516, 2, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("'Acqua' is roman for WATER.")
                acqua()
            Case 1
                risultato("", "romans cities water")
            Case 2
                ShowRedMessage("'Acqua' means water.")
                acqua()
            Case 1000
                mostraPUNTI()
                acqua()
        End Select
    End Sub
    ''' <summary>
    ''' Each of the three battle facts records its own tag and reopens the menu, until choice 3 gets
    ''' past CheckExploreWarning.
    ''' </summary>
    Sub esercito()
        MainForm.StatusLabels(0).Text = "In battle..."
        MainForm.ActionButtons(0).Text = "Shield to shield made a wall.        "
        MainForm.ActionButtons(1).Text = "Short sword used between shields."
        MainForm.ActionButtons(2).Text = "Machines for shooting stones.      "
        MainForm.ActionButtons(3).Text = "Go on ...                                            "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("The shields were rectangle shaped, not round.", "romans army shields")
                esercito()
            Case 1
                risultato("And then stabbed, not swinging it.", "romans army short swords")
                esercito()
            Case 2
                risultato("Or for shooting spears.", "romans army slings")
                esercito()
            Case 3
                If Not CheckExploreWarning() Then esercito()
                ExploreCount = 9
            Case 1000
                mostraPUNTI()
                esercito()
        End Select
    End Sub
    ''' <summary>
    ''' Only choice 1 is accepted. Choices 0 and 2 show different hints and repeat.
    ''' </summary>
    Sub numeri()
        MainForm.StatusLabels(0).Text = "Roman counting  1 2 3 4 5 6 7..."
        MainForm.ActionButtons(0).Text = "I  II  III  I#  #  #I  #II    "
        MainForm.ActionButtons(1).Text = "I  II  III  IV  V  VI  VII   "
        MainForm.ActionButtons(2).Text = "I  II  III  V  VI  VII  VIII"
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("V means 5.")
                numeri()
            Case 1
                risultato("", "romans I II III IV")
            Case 2
                ShowRedMessage("IV is 4.")
                numeri()
            Case 1000
                mostraPUNTI()
                numeri()
        End Select
    End Sub
    ''' <summary>
    ''' Each word root records its own tag and reopens the menu. Choice 6 calls latino2 when
    ''' CheckExploreWarning returns True, and otherwise reopens. costruire does not reopen after
    ''' this sub returns.
    ''' </summary>
    Sub latino()
        MainForm.StatusLabels(0).Text = "We still use lots and lots of roman words:-"
        MainForm.ActionButtons(0).Text = "cent, century, centimetre, -> -> CENT               "
        MainForm.ActionButtons(1).Text = "aquarium, aqueduct, aquaticSports -> ACQUA"
        MainForm.ActionButtons(2).Text = "rules, ruler, royalty  -> -> -> -> -> RE               "
        MainForm.ActionButtons(3).Text = "pedal, to peddle, pedestrian, biped -> PED        "
        MainForm.ActionButtons(4).Text = "scribe, scribble, script -> -> SCRIVE                 "
        MainForm.ActionButtons(5).Text = "Australia, austere, austerity > -> -> AUSTERUS  "
        MainForm.ActionButtons(6).Text = "Go on ...                                                                 "
        andare(0, 6, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("CENT means 100.", "romans language CENT")
                latino()
            Case 1
                risultato("ACQUA is water.", "romans language ACQUA")
                latino()
            Case 2
                risultato("RE is king.", "romans language RE")
                latino()
            Case 3
                risultato("PED means foot.", "romans language PED")
                latino()
            Case 4
                risultato("SCRIVE means, 'He writes.'", "romans language SCRIVE")
                latino()
            Case 5
                risultato("AUSTRUS says south", "romans language AUSTRUS")
                latino()
            Case 6
                If CheckExploreWarning() Then latino2() Else latino()
            Case 1000
                mostraPUNTI()
                latino()
        End Select
    End Sub
    ''' <summary>
    ''' Only choice 1 is accepted. Choices 0, 2 and 3 each show a hint about a root from latino and
    ''' repeat.
    ''' </summary>
    Sub latino2()
        MainForm.StatusLabels(0).Text = "The word for king is..."
        MainForm.ActionButtons(0).Text = "cent   "
        MainForm.ActionButtons(1).Text = "re       "
        MainForm.ActionButtons(2).Text = "acqua "
        MainForm.ActionButtons(3).Text = "scrive"
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("A century is 100.")
                latino2()
            Case 1
                risultato("", "romans language")
                ' Reaching the correct answer sets ExploreCount to 9, as the "Go on" exits of
                ' strade, cittA, esercito and parabola do.
                ExploreCount = 9
            Case 2
                ShowRedMessage("'Acqua' is water.")
                latino2()
            Case 3
                ShowRedMessage("A scribe writes.")
                latino2()
            Case 1000
                mostraPUNTI()
                latino2()
        End Select
    End Sub
    ''' <summary>
    ''' Asks two ShowQuestion texts in order and then starts a chain: arrabiati, mezzo, chiede,
    ''' BetterWorldChoices and DoWithOthersChoices. Each link is called from the accepted answer of
    ''' the one before.
    ''' </summary>
    Sub folla()
        ShowQuestion("Crowds listening to Jesus were...@large@small@ @More")
        ShowQuestion("Pharisees were...@religious leaders.@Roman soldiers.   @not educated.       @They learned all the laws.@pharisees leaders")
        arrabiati()
    End Sub
    Sub arrabiati()
        MainForm.StatusLabels(0).Text = "Pharisees..."
        MainForm.ActionButtons(0).Text = "liked Jesus teaching.                       "
        MainForm.ActionButtons(1).Text = "scared of the crowds around Jesus."
        MainForm.ActionButtons(2).Text = "told Jesus not to cure on sabbath.  "
        MainForm.ActionButtons(3).Text = "discussed things with Jesus.            "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("No, they were scared of all the people.")
                arrabiati()
            ' Choices 1 and 2 are accepted together. Both ask two more ShowQuestion texts and then
            ' go on to mezzo.
            Case 1, 2
                risultato("", "pharisees scared")
                ShowQuestion("Decided to...@put him to death. @put him in prison.@ @Death...")
                ShowQuestion("So Jesus decided to...@keep going.   @go elsewhere.@ @But this is what he was always going to do.")
                mezzo()
            Case 3
                ShowRedMessage("Argued as much as possible.")
                arrabiati()
            Case 1000
                mostraPUNTI()
                arrabiati()
        End Select
    End Sub
    ''' <summary>
    ''' Each of choices 0 to 3 records a different tag and reopens the menu. Choice 4 moves on to
    ''' chiede only when CheckExploreWarning returns True.
    ''' </summary>
    Sub mezzo()
        MainForm.StatusLabels(0).Text = "Could try to stop teaching, but..."
        MainForm.ActionButtons(0).Text = "will not ignore people.               "
        MainForm.ActionButtons(1).Text = "wants to finish what he started."
        MainForm.ActionButtons(2).Text = "people don't leave him alone.    "
        MainForm.ActionButtons(3).Text = "doing with his Father.                "
        MainForm.ActionButtons(4).Text = "Go on ...                                        "
        andare(0, 4, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("Did not want to ignore people.", "suffer for the people")
                mezzo()
            Case 1
                risultato("He was so into what he was doing (love).", "suffer finish mission")
                mezzo()
            Case 2
                risultato("They go looking for him.", "suffer not left alone")
                mezzo()
            Case 3
                risultato("With him and us.", "suffer mission not alone")
                mezzo()
            Case 4
                If CheckExploreWarning() Then chiede() Else mezzo()
            Case 1000
                mostraPUNTI()
                mezzo()
        End Select
    End Sub
    ''' <summary>
    ''' Choices 0 and 2 record the same tag and go on to BetterWorldChoices. Choices 1 and 3 repeat
    ''' with hints.
    ''' </summary>
    Sub chiede()
        MainForm.StatusLabels(0).Text = "Jesus prayed, Father..."
        MainForm.ActionButtons(0).Text = "you want this to keep going."
        MainForm.ActionButtons(1).Text = "I must go on.                       "
        MainForm.ActionButtons(2).Text = "I'll go on with you.              "
        MainForm.ActionButtons(3).Text = "I'll go on even without you. "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                risultato("", "suffer do Father's will")
                BetterWorldChoices()
            Case 1
                ShowRedMessage("With God his Father.")
                chiede()
            Case 2
                risultato("", "suffer do Father's will")
                BetterWorldChoices()
            Case 3
                ShowRedMessage("Only with his Father.")
                chiede()
            Case 1000
                mostraPUNTI()
                chiede()
        End Select
    End Sub
    ''' <summary>
    ''' Choice 0 moves on without recording a result here; DoWithOthersChoices records one. Choice 1
    ''' repeats.
    ''' </summary>
    Sub BetterWorldChoices()
        MainForm.StatusLabels(0).Text = "You and I can..."
        MainForm.ActionButtons(0).Text = "make a better world.                      "
        MainForm.ActionButtons(1).Text = "make the world a small bit better."
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                DoWithOthersChoices()
            Case 1
                ShowRedMessage("That's not a small thing.")
                BetterWorldChoices()
            Case 1000
                mostraPUNTI()
                BetterWorldChoices()
        End Select
    End Sub
    ''' <summary>
    ''' Choices 0 and 1 share the "doing WITH" tag and end the whole chain that folla started.
    ''' Choices 2 and 3 repeat.
    ''' </summary>
    Sub DoWithOthersChoices()
        MainForm.StatusLabels(0).Text = "Jesus teaches us..."
        MainForm.ActionButtons(0).Text = "to do WITH others. "
        MainForm.ActionButtons(1).Text = "to do WITH God.     "
        MainForm.ActionButtons(2).Text = "alone if you have to."
        MainForm.ActionButtons(3).Text = "just you is faster.   "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0 To 1
                risultato("", "doing WITH")
            Case 2
                ShowRedMessage("You are never alone.")
                DoWithOthersChoices()
            Case 3
                ShowRedMessage("That's not Jesus' way.")
                DoWithOthersChoices()
            Case 1000
                mostraPUNTI()
                DoWithOthersChoices()
        End Select
    End Sub
    ''' <summary>
    ''' Asks four ShowQuestion texts in a fixed order and then opens nicol5.
    ''' </summary>
    Sub nicol1()
        ShowQuestion("Santa was born 290 years...@after Jesus.   @before Jesus.@ @Later...")
        ShowQuestion("Santa's real name was...@Nicholas    @Saint Claus@Santa          @Starts with 'N'.@Christmas Santa Nicholas")
        ShowQuestion("Nicholas came from which part of the Roman empire?@Greek.             @Near to Rome.@ @He spoke Greek.")
        ShowQuestion("Nicholas is...@Greek.                      @Roman.                    @from a cold country.@Greeks were important.")
        nicol5()
    End Sub
    ''' <summary>
    ''' Only some facts call risultato: choices 0, 2 and 4, plus 5 and 6, which share a tag. The
    ''' other facts only show a message. Every fact reopens the menu, and choice 8 leads to nicol6
    ''' once CheckExploreWarning returns True.
    ''' </summary>
    Sub nicol5()
        MainForm.StatusLabels(0).Text = "Nicholas (Santa)..."
        MainForm.ActionButtons(0).Text = "gets a job.               "
        MainForm.ActionButtons(1).Text = "became a bishop.   "
        MainForm.ActionButtons(2).Text = "in prison for years."
        MainForm.ActionButtons(3).Text = "out of prison.          "
        MainForm.ActionButtons(4).Text = "a kind man.             "
        MainForm.ActionButtons(5).Text = "children.                  "
        MainForm.ActionButtons(6).Text = "presents.                 "
        MainForm.ActionButtons(7).Text = "one night.                "
        MainForm.ActionButtons(8).Text = "Go on ...                   "
        andare(0, 8, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowMenuMessage("They said, 'The next person who comes through the door is the new bishop!'")
                risultato("", "Christmas Santa bishop")
                nicol5()
            Case 1
                ShowMenuMessage("Bishop of Myra, near Greece.")
                nicol5()
            Case 2
                ShowMenuMessage("The Romans were putting Christians in prison.")
                risultato("", "Christmas Santa prison")
                nicol5()
            Case 3
                ShowMenuMessage("The Romans stopped putting bishops in prison.")
                nicol5()
            Case 4
                ShowMenuMessage("Loved children.")
                risultato("", "Christmas Santa children")
                nicol5()
            Case 5, 6
                ShowMenuMessage("Helped children and the poor.")
                risultato("", "Christmas Santa the poor")
                nicol5()
            Case 7
                ShowMenuMessage("Threw a bag of coins through window of poor family.")
                nicol5()
            Case 8
                If CheckExploreWarning() Then nicol6() Else nicol5()
            Case 1000
                mostraPUNTI()
                nicol5()
        End Select
    End Sub
    ''' <summary>
    ''' A facts menu like nicol5. Its exit is choice 6: when punt3() equals GetEventText(4) it shows
    ''' a closing message, and otherwise it calls greccia6, whose choice 4 can start the nicol chain
    ''' again.
    ''' </summary>
    Sub nicol6()
        MainForm.StatusLabels(0).Text = "After Santa (Nicholas) died..."
        MainForm.ActionButtons(0).Text = "christmas presents."
        MainForm.ActionButtons(1).Text = "became a saint.      "
        MainForm.ActionButtons(2).Text = "red clothes.             "
        MainForm.ActionButtons(3).Text = "Why in red?            "
        MainForm.ActionButtons(4).Text = "Santa's name.         "
        MainForm.ActionButtons(5).Text = "north pole.              "
        MainForm.ActionButtons(6).Text = "Go on ...                   "
        andare(0, 6, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowMenuMessage("After he died, they kept doing what he did.")
                nicol6()
            Case 1
                ShowMenuMessage("After he died he became Saint Nicholas.")
                risultato("", "Christmas Saint Nicholas")
                nicol6()
            Case 2
                ' Asks up to four times. Each answer that ShowChoiceMenu returns as True shows the
                ' message and asks again, and the first False ends the loop. For example, True,
                ' True, False shows the message twice. risultato runs after the loop in every
                ' case.
                For i As Integer = 0 To 3
                    If Not ShowChoiceMenu("Did Santa have red clothes?@Yes   .@No    .") Then Exit For
                    ShowMenuMessage("Never wore red.")
                Next i
                risultato("", "Christmas ,no red suit")
                nicol6()
            Case 3
                ShowMenuMessage("After he died  bishops began to wear red, and he had been a bishop.")
                nicol6()
            Case 4
                ShowMenuMessage("Santa is Spanish for Saint Nicholas.")
                risultato("", "Christmas Santa Spanish")
                nicol6()
            Case 5
                ShowMenuMessage("In the 1920s ads were invented, and they made up the flying sled, elves, white beard, north pole and so on.")
                nicol6()
            Case 6
                If CheckExploreWarning() Then
                    If punt3() = GetEventText(4) Then
                        ShowMenuMessage("Now you do Jesus at school...")
                    Else
                        greccia6()
                    End If
                Else
                    nicol6()
                End If
            Case 1000
                mostraPUNTI()
                nicol6()
        End Select
    End Sub
    ''' <summary>
    ''' Plays the picture scenes one after another, and each follows the same setup: a SCHqua call,
    ''' PERqua and TESqua calls with number pairs, dire0, new dire lines, blocGRAN, then PlaceActor
    ''' calls. A handler (angelo, angelo2 or pasqua) then takes picks until its scene ends.
    ''' Afterwards MainForm returns for questions, and ShowChoiceMenu decides whether the tommaso
    ''' scene also runs.
    ''' </summary>
    Sub vapasqua()
        If MainForm.Tag = "C:\WINDOWS\data9\" Then
            ' Only when MainForm.Tag equals one particular path string, quadri 5 to 39 get
            ' SunPictures(1)'s image, and the loop below then overwrites some of them.
            For _counterI = 5 To 39 : MainForm.quadri(_counterI).Image = MainForm.SunPictures(1).Image : Next _counterI
            ' Setting _counterI to 37 when it reaches 32 skips 32 to 36. biscia(1) therefore goes
            ' to quadri 26 to 31 and 37 to 39, replacing the image set just before.
            For _counterI = 26 To 39 : If _counterI = 32 Then _counterI = 37
                MainForm.quadri(_counterI).Image = MainForm.biscia(1).Image
            Next _counterI
        End If
        SCHqua(22)
        For _counterI = 0 To 2 : PERqua(_counterI, _counterI + 23) : Next _counterI
        For _counterI = 0 To 5 : TESqua(_counterI, _counterI + 26) : Next _counterI
        PERqua(4, 36)
        For _counterI = 8 To 9 : TESqua(_counterI, 39) : Next _counterI
        PERqua(5, 35)
        For _counterI = 10 To 11 : TESqua(_counterI, _counterI + 27) : Next _counterI
        dire0()
        ' dire's first index matches the actor numbers given to PlaceActor and the lettera values
        ' the scene handlers branch on, such as 5 here. The second index counts lines from 0 to 2.
        dire(0, 0) = "This way..."
        dire(0, 1) = "..not far."
        dire(0, 2) = "... in that hill."
        dire(1, 0) = "How will we get in?"
        dire(1, 1) = "The two of us won't shift that stone door."
        dire(5, 0) = "...kkkra  ...kkkra   ..kra"
        dire(5, 1) = "...kkkra  ...kkraaaa"
        blocGRAN()
        ' Actor 5 is placed, the instruction message is shown, and then actor 5 is placed again at
        ' a nearby spot before angelo starts taking picks.
        PlaceActor(5, 163, 446)
        ShowFormattedMessage("Read what's said, and click the pictures.")
        PlaceActor(5, 140, 448)
        angelo()
        SCHqua(6)
        For _counterI = 196 To 197 : TESqua(_counterI, 35) : Next _counterI
        dire0()
        dire(0, 0) = "The tomb's OPEN!"
        dire(0, 1) = "The stone has been rolled away."
        dire(0, 2) = "And where are the soldiers guarding the tomb?"
        dire(1, 0) = "Be careful.  Something strange."
        dire(1, 1) = "... something's different.  What's that?"
        dire(2, 0) = "He  is  risen !"
        dire(2, 1) = "I'm Michael...   God's messenger.  Jesus is risen!"
        dire(2, 2) = "Peace"
        dire(4, 0) = "...mmm ...mmm   (soft sound)"
        dire(4, 1) = "music"
        dire(98, 0) = "rustle"
        dire(98, 1) = "shhhh    whhhh..."
        blocGRAN()
        PlaceActor(4, 0, 299)
        PlaceActor(98, -63, 101)
        angelo2()
        ' A Left of -FormSize parks an actor off screen. The click routines test Left < -90 to mean
        ' "not placed yet", so this reset lets each actor be placed once more in the next scene.
        For _counterI = 0 To 12 : ScreenForm.persona(_counterI).Left = -FormSize : Next _counterI
        ' schermo(0) is moved to a negative Left for the locked-door scene. The tommaso branch
        ' below sets it back to 0.
        ScreenForm.schermo(0).Left = -40.5 * _scaleX
        SCHqua(5)
        For _counterI = 0 To 3 : PERqua(_counterI, _counterI + 7) : Next _counterI
        For _counterI = 0 To 7 : TESqua(_counterI, _counterI + 12) : Next _counterI
        For _counterI = 196 To 199 : TESqua(_counterI, 20) : Next _counterI
        dire0()
        dire(0, 0) = "The door's locked."
        dire(0, 1) = "That's a heavy latch."
        dire(0, 2) = "Push it hard."
        dire(1, 0) = "Someone's outside."
        dire(1, 1) = "It's Mary Magdalen."
        dire(2, 0) = "Peace be with you!"
        dire(2, 1) = "Don't be afraid.  It's me!"
        dire(2, 2) = "It's really me! Touch me!"
        dire(3, 0) = "Jesus is risen!"
        dire(3, 1) = "We saw the empty tomb, and,   AN   ANGEL!!!"
        dire(98, 0) = "NON"
        dire(99, 0) = "NON"
        blocGRAN()
        PlaceActor(98, 514, 112)
        PlaceActor(99, -61, 127)
        pasqua()
        ' Switches from ScreenForm back to MainForm for the questions. The tommaso branch below
        ' switches the other way.
        ScreenForm.Hide() : MainForm.Show()
        boom2(0)
        ShowQuestion("Who was in green?@Jesus       @gardener@Mary      ")
        ShowQuestion("Jesus said...@Peace be with you@Did not talk         ")
        ' Only when ShowChoiceMenu returns True does the tommaso scene run, with its two follow-up
        ' questions. Otherwise vapasqua ends here.
        If CBool(ShowChoiceMenu("Which?@Do pictures  @Do questions")) Then
            ' Actors 0 to 11 are all given -FormSize as their left position before the new scene
            ' places its own.
            For _counterI = 0 To 11 : PlaceActor(_counterI, -FormSize, 3350) : Next _counterI
            MainForm.Hide() : ScreenForm.Show() : ScreenForm.schermo(0).Left = 0
            PERqua(3, 32)
            For _counterI = 6 To 7 : TESqua(_counterI, _counterI + 27) : Next _counterI
            dire0()
            dire(0, 0) = "Thomas, we saw Jesus.  He's alive!"
            dire(0, 1) = "He's risen like he said."
            dire(1, 0) = "Where is Thomas?"
            dire(1, 1) = "He didn't see Jesus."
            dire(1, 2) = "Tom is that you?"
            dire(2, 0) = "Peace be with you!"
            dire(2, 1) = "Thomas you didn't trust them..."
            dire(2, 2) = "It is me. It really is!"
            dire(3, 0) = "That can't be. It's not true."
            dire(3, 1) = "I'll believe it when I see him."
            dire(5, 0) = "...kkkra   ...kkraaaaarrr"
            dire(5, 1) = "kkraaaaar..."
            dire(99, 0) = "Bomp, bomp, ssscrape... (footsteps...)"
            blocGRAN()
            ' Actor 99 is positioned with MovePersonScaled, while every other actor in these
            ' scenes is positioned with PlaceActor.
            MovePersonScaled(99, -16.2, 127)
            PlaceActor(5, 570, 120)
            tommaso()
            dire0()
            MainForm.Show()
            boom2(0)
            ShowQuestion("Saw risen Jesus and...@full of joy   @a bit happy@felt unwell")
            ' quadri(0) is moved to Left 649 * _scaleX between the two final questions.
            MainForm.quadri(0).Left = 649 * _scaleX
            ShowQuestion("We can...@be with Jesus rising.@remember Jesus       ")
        End If
    End Sub
    ''' <summary>
    ''' Handles one pick per call and calls itself for the next, so the first scene runs as
    ''' recursion. Each pick of 5 steps actor 5 by 36 * _scaleX left and 7.7 * _scaleY down, and
    ''' once fatto(5) holds, actors 0 and 1 appear if still unplaced. Picks of 0 or 1 walk both
    ''' actors left while persona(0) is right of 396 * _scaleX. The scene ends once fatto(0) and
    ''' fatto(1) both hold, or on a value with no Case.
    ''' </summary>
    Sub angelo()
        menu2()
        ' VB's And evaluates both sides, so a Rnd() value is drawn on every pick, even when
        ' lettera is not 5. ScreenForm.Tag becomes 5 only when lettera is 5 and the draw is below
        ' 0.7.
        If lettera = 5 And Rnd() < 0.7 Then ScreenForm.Tag = lettera
        parla(lettera)
        Select Case lettera
            Case 5
                If fatto(5) And ScreenForm.persona(0).Left < -90 Then
                    PlaceActor(0, 480, 188) : PlaceActor(1, 721, 213)
                End If
                muova(5, ScreenForm.persona(5).Left - 36 * _scaleX, ScreenForm.persona(5).Top + 7.7 * _scaleY)
                angelo()
            Case 0, 1 ' le persone
                If Not fatto(0) Or Not fatto(1) Then
                    If ScreenForm.persona(0).Left > 396 * _scaleX Then
                        muova(0, ScreenForm.persona(0).Left - 39.6 * _scaleX, ScreenForm.persona(0).Top - 9.45 * _scaleY)
                        muova(1, ScreenForm.persona(1).Left - 7.2 * _scaleX, ScreenForm.persona(1).Top - 1.6 * _scaleY)
                    End If
                    angelo()
                End If
        End Select
        ' This line runs at the end of every angelo level as the recursion unwinds. Each level
        ' moves persona(1) another 14.4 * _scaleX left while its Left is still past 766 * _scaleX.
        ' For example, four levels with persona(1) far to the right move it four steps.
        If ScreenForm.persona(1).Left > 766 * _scaleX Then muova(1, ScreenForm.persona(1).Left - 14.4 * _scaleX, ScreenForm.persona(1).Top - 3.2 * _scaleY)
    End Sub
    ''' <summary>
    ''' The tomb scene handler, again taking one pick per call. A pick of 4 places actors 0 and 1 if
    ''' they are unplaced. Picks of 0 or 1 walk them left while persona(0) is right of 486 * _scaleX
    ''' and persona(2).Left is under 90. Once both are done and actor 2 is unplaced, actor 2
    ''' appears, actors 0 and 1 step back right, and their lines are rewritten. The scene ends on a
    ''' pick of 2 once fatto(2) holds, or on a value with no Case.
    ''' </summary>
    Sub angelo2()
        menu2()
        parla(lettera)
        Select Case lettera
            Case 4
                If ScreenForm.persona(0).Left < -90 Then
                    PlaceActor(0, 480, 188) : PlaceActor(1, 721, 213)
                End If
                angelo2()
            Case 0, 1
                If ScreenForm.persona(0).Left > 486 * _scaleX And ScreenForm.persona(2).Left < 90 Then
                    muova(0, ScreenForm.persona(0).Left - 29 * _scaleX, ScreenForm.persona(0).Top - 6.2 * _scaleY)
                    muova(1, ScreenForm.persona(1).Left - 7.2 * _scaleX, ScreenForm.persona(1).Top - 1.5 * _scaleY)
                End If
                If fatto(0) And fatto(1) And ScreenForm.persona(2).Left < -90 Then
                    PlaceActor(2, 135, 256) : muova(0, ScreenForm.persona(0).Left + 22 * _scaleX, ScreenForm.persona(0).Top + 4.6 * _scaleY)
                    muova(1, ScreenForm.persona(1).Left + 18 * _scaleX, ScreenForm.persona(1).Top + 3.8 * _scaleY)
                    ' parla has already run for this pick before the Select, so the rewritten
                    ' lines for actors 0 and 1 are in place only from the next pass on.
                    dire(0, 0) = "You ARE an angel!" : dire(0, 1) = "God's angel!" : dire(0, 2) = "An angel..."
                    dire(1, 0) = "Kneel down! And praise God!" : dire(1, 1) = "Pray!  Come on!"
                End If
                angelo2()
            Case 2
                If Not fatto(2) Then angelo2()
            Case 98
                angelo2()
        End Select
    End Sub
    ''' <summary>
    ''' The locked-door scene handler. Picks of 98 or 99 bring in actors 1 and 0 once either of
    ''' those two is done. Picks of 0 or 1 bring in actor 3 and rewrite lines once both 0 and 1 are
    ''' done, and a pick of 3 brings in actor 2 with more rewritten lines once fatto(3) holds. A
    ''' pick of 2 after fatto(2) ends the scene.
    ''' </summary>
    Sub pasqua()
        menu2()
        ' And binds tighter than Or, so this reads lettera = 1 Or (lettera = 3 And Rnd() > 0.7). A
        ' pick of 1 always sets Tag, and a pick of 3 does so about 30 percent of the time.
        If lettera = 1 Or lettera = 3 And Rnd() > 0.7 Then ScreenForm.Tag = lettera
        parla(lettera)
        Select Case lettera
            Case 98, 99
                If (fatto(98) Or fatto(99)) And ScreenForm.persona(0).Left < -90 Then
                    PlaceActor(1, 230, 254) : PlaceActor(0, -49, 262)
                End If
                pasqua()
            Case 0, 1
                If fatto(0) And fatto(1) And ScreenForm.persona(3).Left < -90 Then
                    PlaceActor(3, 751, 267)
                    muova(1, ScreenForm.persona(1).Left + 4.5 * _scaleX, ScreenForm.persona(1).Top + 1.2 * _scaleY)
                    dire(0, 0) = "Close the door!" : dire(0, 1) = "Hey!  Put it right in!" : dire(0, 2) = "Quick!  Close it!"
                    dire(1, 0) = "Did you prepare the body?" : dire(1, 1) = "What?  What did you say???"
                End If
                pasqua()
            Case 2
                If Not fatto(2) Then
                    pasqua()
                Else
                    ' Setting _counterI to 3 when it reaches 2 skips actor 2. Actors 0, 1 and 3
                    ' with Top under 462 move down to 554 plus Rnd(46) times _scaleY, where Rnd
                    ' with a positive argument gives a value in [0, 1). Actor 2 stays where it is.
                    For _counterI = 0 To 3 : If _counterI = 2 Then _counterI = 3
                        If ScreenForm.persona(_counterI).Top < 462 Then ScreenForm.persona(_counterI).Top = 554 + Rnd(46) * _scaleY
                    Next _counterI
                End If
            Case 3 ' maddalena
                If fatto(3) And ScreenForm.persona(2).Left < -90 Then
                    PlaceActor(2, 505, 243) : muova(3, ScreenForm.persona(3).Left - 27 * _scaleX, ScreenForm.persona(3).Top)
                    dire(0, 0) = "...door was locked." : dire(0, 1) = "The door was..."
                    dire(1, 0) = "Jesus?" : dire(1, 1) = "Jesus? It's Jesus!" : dire(1, 2) = "Lord!"
                    dire(3, 0) = "Jesus!   It  IS  you!" : dire(3, 1) = "Master..."
                End If
                pasqua()
        End Select
    End Sub
    ''' <summary>
    ''' The tommaso scene handler. Picks of 5 or 99 place actor 1 if it is unplaced, and regroup
    ''' actors 3, 0 and 1 once persona(1) is past 1801. Picks of 0, 1 or 3 push actor 1 far right
    ''' and rewrite its lines once fatto(1) holds with actor 0 unplaced. They also place actor 2
    ''' once fatto(3) holds and either 0 or 1 is done. A pick of 2 after fatto(2) ends the scene.
    ''' </summary>
    Sub tommaso()
        menu2()
        ' As in pasqua, And binds first. A pick of 0 always sets Tag, and a pick of 1 sets it only
        ' when Rnd() is below 0.5, about half the time.
        If lettera = 0 Or lettera = 1 And Rnd() < 0.5 Then ScreenForm.Tag = lettera
        parla(lettera)
        Select Case lettera
            Case 5, 99
                If ScreenForm.persona(1).Left < -90 Then PlaceActor(1, 495, 258)
                If ScreenForm.persona(1).Left > 1801 Then
                    PlaceActor(3, 541, 258) : PlaceActor(0, 207, 258) : PlaceActor(1, -39, 254)
                End If
                tommaso()
            Case 0, 1, 3
                If fatto(1) And ScreenForm.persona(0).Left < -90 Then
                    ScreenForm.persona(1).Left = -FormSize
                    ' persona(1) ends at 2002 * _scaleX. For any _scaleX of 0.9 or more that is
                    ' beyond 1801, which is the Left test the 5 and 99 branch uses to regroup the
                    ' actors.
                    ScreenForm.persona(1).Left = 766 * _scaleX : ScreenForm.persona(1).Left = 2002 * _scaleX
                    dire(1, 0) = "Don't say we're crazy." : dire(1, 1) = "Nuts? Why would we make this up?"
                    dire(1, 2) = "Gone in the head? No, no."
                End If
                If (fatto(0) Or fatto(1)) And fatto(3) And ScreenForm.persona(2).Left < -90 Then
                    ScreenForm.persona(3).Left = 806 * _scaleX : PlaceActor(0, 162, 258) : PlaceActor(1, -83, 254) : PlaceActor(2, 459, 243)
                    dire(0, 0) = "See Thomas..." : dire(0, 1) = "Now you can see him too."
                    dire(1, 0) = "Lord..." : dire(1, 1) = "Let's kneel." : dire(1, 2) = "Jesus, master..."
                End If
                tommaso()
            Case 2
                If Not fatto(2) Then
                    tommaso()
                Else
                    ' The same skip as in pasqua: actors 0, 1 and 3 are dropped, and actor 2 is
                    ' left in place.
                    For _counterI = 0 To 3 : If _counterI = 2 Then _counterI = 3
                        If ScreenForm.persona(_counterI).Top < 462 Then ScreenForm.persona(_counterI).Top = 554 + Rnd(46) * _scaleY
                    Next _counterI
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Asks only when CheckChallenge returns True. "Not today" is choice 1, which has no Case and
    ''' returns, so it ends the offer just as a False check does.
    ''' </summary>
    Sub feste1()
        If CheckChallenge() Then
            MainForm.StatusLabels(0).Text = "Go to a feast?"
            MainForm.ActionButtons(0).Text = "Yes          "
            MainForm.ActionButtons(1).Text = "Not today"
            andare(0, 1, 0)
            ShowMenu()
            Select Case lettera
                Case 0
                    feste()
                Case 1000
                    mostraPUNTI()
                    feste1()
            End Select
        End If
    End Sub
    ''' <summary>
    ''' CheckChallenge is tested on entry and on every reopen, so the menu can close between topics.
    ''' Choices 1, 3 and 5 reopen it after their chain, and choices 0, 2 and 4 end it after theirs.
    ''' Choice 6 leaves once CheckExploreWarning returns True.
    ''' </summary>
    Sub feste()
        If Not CheckChallenge() Then Exit Sub
        MainForm.StatusLabels(0).Text = "Big feasts were..."
        MainForm.ActionButtons(0).Text = "passover                     "
        MainForm.ActionButtons(1).Text = "sabbath                      "
        MainForm.ActionButtons(2).Text = "ba-mizpah                   "
        MainForm.ActionButtons(3).Text = "God forgives us          "
        MainForm.ActionButtons(4).Text = "water and cleansing    "
        MainForm.ActionButtons(5).Text = "harvest and spring      "
        MainForm.ActionButtons(6).Text = "Go on ...                       "
        andare(0, 6, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                passa()
            Case 1
                sabato()
                feste()
            Case 2
                BaMizpahChoices()
            Case 3
                perdona()
                feste()
            Case 4
                ' Runs the same perdona chain as choice 3, but does not reopen feste afterwards.
                perdona()
            Case 5
                primavera()
                feste()
            Case 6
                If Not CheckExploreWarning() Then feste()
            Case 1000
                mostraPUNTI()
                feste()
        End Select
    End Sub
    ''' <summary>
    ''' Only choice 1 is accepted. Choices 0 and 2 show different hints and repeat.
    ''' </summary>
    Sub passa()
        MainForm.StatusLabels(0).Text = "Passover..."
        MainForm.ActionButtons(0).Text = "for writing the bible.         "
        MainForm.ActionButtons(1).Text = "'God saved us from Egypt.'"
        MainForm.ActionButtons(2).Text = "was second greatest feast. "
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("For passing out of slavery.")
                passa()
            Case 1
                risultato("", "feasts passover")
            Case 2
                ShowRedMessage("Pass over to freedom...")
                passa()
            Case 1000
                mostraPUNTI()
                passa()
        End Select
    End Sub
    ''' <summary>
    ''' Choices 1 and 2 are both accepted, with different tags. Choices 0 and 3 repeat.
    ''' </summary>
    Sub sabato()
        MainForm.StatusLabels(0).Text = "Sabbath was..."
        MainForm.ActionButtons(0).Text = "every Sunday.         "
        MainForm.ActionButtons(1).Text = "every Saturday.     "
        MainForm.ActionButtons(2).Text = "a 'mini' passover.  "
        MainForm.ActionButtons(3).Text = "as big as passover."
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Sundays were after Jesus.")
                sabato()
            Case 1
                risultato("", "feasts sabbath Saturdays")
            Case 2
                risultato("", "feasts sabbath weekly")
            Case 3
                ShowRedMessage("Smaller, and once a week.")
                sabato()
            Case 1000
                mostraPUNTI()
                sabato()
        End Select
    End Sub
    ''' <summary>
    ''' Choice 1 records a result and returns, and feste does not reopen after this. Choice 0
    ''' repeats.
    ''' </summary>
    Sub BaMizpahChoices()
        MainForm.StatusLabels(0).Text = "Ba-mizpah  was for..."
        MainForm.ActionButtons(0).Text = "someone joining the army.  "
        MainForm.ActionButtons(1).Text = "a child becoming grown-up."
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("To join the adults.")
                BaMizpahChoices()
            Case 1
                risultato("", "feasts ba-mizpah grown-up")
            Case 1000
                mostraPUNTI()
                BaMizpahChoices()
        End Select
    End Sub
    ''' <summary>
    ''' Choice 1 records a tag that begins with a space and continues into piscine and then piscine2
    ''' before returning. Choice 0 repeats.
    ''' </summary>
    Sub perdona()
        MainForm.StatusLabels(0).Text = "To show we are freed from sin, used..."
        MainForm.ActionButtons(0).Text = "fire.   "
        MainForm.ActionButtons(1).Text = "water."
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Fire does not show the 'cleaning'.")
                perdona()
            Case 1
                risultato("", " feasts God forgives")
                piscine()
            Case 1000
                mostraPUNTI()
                perdona()
        End Select
    End Sub
    ''' <summary>
    ''' Choice 1 records a result and moves on to piscine2. Choices 0 and 2 repeat with hints.
    ''' </summary>
    Sub piscine()
        MainForm.StatusLabels(0).Text = "Their houses had 1 or 2 'holy' water ponds, for..."
        MainForm.ActionButtons(0).Text = "cleaning clothes.               "
        MainForm.ActionButtons(1).Text = "water prayers.                  "
        MainForm.ActionButtons(2).Text = "prayers and other things."
        andare(0, 2, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Not in a prayer place!")
                piscine()
            Case 1
                risultato("", "house holy pond")
                piscine2()
            Case 2
                ShowRedMessage("Prayers only.")
                piscine()
            Case 1000
                mostraPUNTI()
                piscine()
        End Select
    End Sub
    ''' <summary>
    ''' Choices 0 and 2 have no Case, so either one ends the question with no result recorded here.
    ''' Choices 1 and 3 repeat with hints.
    ''' </summary>
    Sub piscine2()
        MainForm.StatusLabels(0).Text = "This taught Christians to do..."
        MainForm.ActionButtons(0).Text = "baptism and water.  "
        MainForm.ActionButtons(1).Text = "use wine, not water."
        MainForm.ActionButtons(2).Text = "John the Baptist.     "
        MainForm.ActionButtons(3).Text = "not to use water.     "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 1
                ShowRedMessage("Baptism uses water.")
                piscine2()
            Case 3
                ShowRedMessage("Water is in baptising.")
                piscine2()
            Case 1000
                mostraPUNTI()
                piscine2()
        End Select
    End Sub
    Sub primavera()
        ' StatusLabels(0) is cleared, so the four statements appear with no prompt. Choices 1 and
        ' 2 are accepted together under one tag.
        MainForm.StatusLabels(0).Text = ""
        MainForm.ActionButtons(0).Text = "No crops in the spring."
        MainForm.ActionButtons(1).Text = "Crops come in spring.  "
        MainForm.ActionButtons(2).Text = "Were farmers mostly.  "
        MainForm.ActionButtons(3).Text = "Not many farmers.       "
        andare(0, 3, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Spring is all green and growing.")
                primavera()
            Case 1, 2
                risultato("", "feasts spring harvest")
            Case 3
                ShowRedMessage("Lots of farming and fishing.")
                primavera()
            Case 1000
                mostraPUNTI()
                primavera()
        End Select
    End Sub
    ''' <summary>
    ''' Choice 1 hands off to boraring, which runs to its end before VAbora returns to
    ''' ShowCrossScene. Choice 0 repeats.
    ''' </summary>
    Sub VAbora()
        MainForm.StatusLabels(0).Text = "The temple is in..."
        MainForm.ActionButtons(0).Text = "Egypt      "
        MainForm.ActionButtons(1).Text = "Jerusalem"
        andare(0, 1, 0)
        ShowMenu()
        Select Case lettera
            Case 0
                ShowRedMessage("Not there.")
                VAbora()
            Case 1
                boraring()
            Case 1000
                mostraPUNTI()
                VAbora()
        End Select
    End Sub
    ''' <summary>
    ''' Runs in fixed order: the cross question, the player's own questions, the crowds chain, the
    ''' optional feasts, then the temple question.
    ''' </summary>
    Sub ShowCrossScene()
        ShowQuestion("At the cross were...  (PICTURE --->)@Mary@Peter@Herod@Look at picture ----->")
        ' AskOwnQuestions runs between the fixed cross question and the crowds chain that folla
        ' starts.
        AskOwnQuestions()
        folla()
        ' When CheckChallenge returns False, feste1 returns at once and VAbora follows directly.
        feste1()
        VAbora()
    End Sub
    ''' <summary>
    ''' The pictures jiggle and, with the heart shown, cuore takes 50 from both strengths first; the
    ''' Romans chain runs, then the wiggle choice.
    ''' The game menu follows only when CheckChallenge returns True.
    ''' </summary>
    Sub StartRomansScene()
        SplashRivers(0)
        If MainForm.cuore(1).Visible Then cuore(-50, -50)
        romani()
        ' RunWiggleChoice runs whether or not romani asked anything, because romani returns at
        ' once when its own CheckChallenge test is False.
        RunWiggleChoice()
        If CheckChallenge() Then ChooseGameMenu()
    End Sub
    ''' <summary>
    ''' Runs the player's own questions first, then risurr's questions and the giornale2 chain, and
    ''' then vapasqua's picture scenes, in that order.
    ''' </summary>
    Sub ShowResurrectionScene()
        AskOwnQuestions()
        risurr()
        vapasqua()
    End Sub
    ''' <summary>
    ''' testimone returns only after its menu, and any greci to scrittori chain it started, has
    ''' fully unwound. Only then is the closing message shown.
    ''' </summary>
    Sub EndGameScene()
        testimone()
        ShowMenuMessage("You solved the whole thing. Now the game returns to the start...")
    End Sub
End Module
