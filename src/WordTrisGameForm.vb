''' <summary>
''' Runs a falling-word typing game: a word drops down a column one row per timer tick while the
''' player types its letters, and a word that lands unfinished is stacked as a label, which raises
''' the landing row for later words. Load shows the first word through lblname. Timer1_Tick moves
''' the word and on landing calls bolloin, whose flag wrong_drill_visible acts on at the next
''' top-of-column tick. The off-screen button's KeyPress handler takes typed letters, asks for the
''' space bar and then loads the next word. All of these share the form-level counters, so the row
''' step, word index, stack height and space-bar state must stay in step with each other. The game
''' ends when word slot 15 is reached or on the sixth missed word, and word loads and landings
''' shorten the timer interval, so the drop gets faster as play goes on.
''' </summary>
Public Class WordTrisGameForm

    ''' <summary>
    ''' Current row of the falling word, 1 to 10. Timer1_Tick moves it down one 30-pixel row per
    ''' tick, and it goes back to 1 after a landing or after a word is confirmed with the space bar.
    ''' </summary>
    Dim nstep As Integer
    ''' <summary>
    ''' Position of the current word in the selected list: 1 to 14 pick a word in lblname and 15
    ''' ends the game. It advances when the space bar confirms a word and when a word is missed.
    ''' </summary>
    Dim nstepno As Integer
    ''' <summary>
    ''' Number of characters left in LblType, refreshed from LblType wherever it is read.
    ''' </summary>
    Dim textlen As Integer
    ''' <summary>
    ''' Letters of the current word typed correctly so far. Because colorletter paints from index 0,
    ''' it is also the length of the green prefix in DrillText. lblname and the 'Press Space' step
    ''' set it back to 0.
    ''' </summary>
    Dim lblno As Integer
    ''' <summary>
    ''' Points total. Only a space-bar confirm adds to it, 100 per finished word, and a missed word
    ''' subtracts nothing.
    ''' </summary>
    Dim score As Integer
    Dim strleft As String
    Dim slen As Integer
    ''' <summary>
    ''' Set to 1 by bolloin when the word landed with characters still in LblType. The next nstep 1
    ''' tick sees it, records the miss through wrong_drill_visible, and that routine clears it.
    ''' </summary>
    Dim bol As Integer
    ''' <summary>
    ''' Count of missed words. Its value from 1 to 6 picks which of Label1 to Label6 shows the
    ''' missed word, and reaching 6 ends the game.
    ''' </summary>
    Dim wrong_drill As Integer
    ''' <summary>
    ''' Number of missed-word rows stacked. Timer1_Tick lets the word into rows 5 to 10 only while
    ''' this is below that row's limit, so each stacked row cuts one row off the bottom of the
    ''' column.
    ''' </summary>
    Dim notgo As Integer
    ''' <summary>
    ''' Stack height used to pick the landing row. A value k from 1 to 5 stops the word at row 10
    ''' minus k (for example, 2 gives row 8, top 277); at 0 it falls to row 10.
    ''' </summary>
    Dim callboll As Integer
    ''' <summary>
    ''' Set to 1 when the game is over, either by word slot 15 or by the sixth miss. The next key
    ''' press in KeyPress then ends the program.
    ''' </summary>
    Dim gameend As Integer
    ''' <summary>
    ''' Space-bar state: 0 while letters are typed, 1 once the word is done and 'Press Space' is
    ''' shown, and 3 for the rest of the key press that accepted the space. That key press scores
    ''' and loads the next word before putting the state back to 0.
    ''' </summary>
    Dim space As Integer

    ''' <summary>
    ''' Font built by CreateFont from times.ttf in the Fonts folder under the application's base
    ''' directory, at 14 points. Load assigns this one instance to DrillText, Label1 to Label6 and
    ''' LblType.
    ''' </summary>
    Dim EngTimesNewRomanFont14 As Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 14, FontStyle.Regular, GraphicsUnit.Point)


    ''' <summary>
    ''' Shows typing progress by painting the first Length_Typed characters of DrillText green,
    ''' while the rest keep the white set by setText. LblType loses a character per correct key but
    ''' DrillText keeps the full word, so the lblno count lines the green part up with what was
    ''' typed: 2 after 'ja' of 'jaffa' turns 'ja' green.
    ''' </summary>
    Private Sub colorletter(ByVal Length_Typed As Integer)

        DrillText.SelectionStart = 0
        DrillText.SelectionLength = Length_Typed
        DrillText.SelectionColor = Color.Green
    End Sub

    ''' <summary>
    ''' Records a missed word in the stack. It first reloads the current word into LblType, so the
    ''' label picked by the miss count shows the whole word even if part of it was typed. It then
    ''' moves nstepno on and loads the next word at the top. notgo and callboll both take the miss
    ''' count, so later words land one row higher, and the two lblname calls shorten Timer1.Interval
    ''' by 50 ms in total.
    ''' </summary>
    Private Sub wrong_drill_visible(ByVal wrong_drill As Integer)

        ' Restores the missed word's full text into LblType, and the drill to the top row, so the
        ' text can be copied into a stack label below.
        Call lblname(nstepno)

        ' The miss count chooses the label in order: the first miss fills Label1, the second
        ' Label2, and so on up to Label6.
        If wrong_drill = 1 Then
            Label1.Visible = True
            Label1.Text = LblType.Text
            ' The missed word is skipped, not retried: the next list entry is loaded in its place.
            nstepno = nstepno + 1
            Call lblname(nstepno)
            notgo = 1
            callboll = 1
        ElseIf wrong_drill = 2 Then
            Label2.Visible = True
            Label2.Text = LblType.Text
            nstepno = nstepno + 1
            Call lblname(nstepno)
            notgo = 2
            callboll = 2
        ElseIf wrong_drill = 3 Then
            Label3.Visible = True
            Label3.Text = LblType.Text
            nstepno = nstepno + 1
            Call lblname(nstepno)
            notgo = 3
            callboll = 3
        ElseIf wrong_drill = 4 Then
            Label4.Visible = True
            Label4.Text = LblType.Text
            nstepno = nstepno + 1
            Call lblname(nstepno)
            notgo = 4
            callboll = 4
        ElseIf wrong_drill = 5 Then
            Label5.Visible = True
            Label5.Text = LblType.Text
            nstepno = nstepno + 1
            Call lblname(nstepno)
            notgo = 5
            callboll = 5
        ElseIf wrong_drill = 6 Then
            Label6.Visible = True
            Label6.Text = LblType.Text
            nstepno = nstepno + 1
            Call lblname(nstepno)
            notgo = 6
            callboll = 6
            Timer1.Enabled = False
            DrillImg.Visible = False
            DrillText.Visible = False

            ' Clears the word just loaded so nothing is left to type.
            LblType.Text = ""
            GameOverPicture.Visible = True
            BtnNext.Focus()
            gameend = 1
        End If
        ' Clears the landing flag so the miss is handled only once. For a wrong_drill outside 1 to
        ' 6, only this reset and the first reload take effect.
        bol = 0

    End Sub

    ''' <summary>
    ''' Landing check called by Timer1_Tick when the word reaches its stop row. Any text left in
    ''' LblType counts as a miss, including the 'Press Space' prompt, so a word fully typed but not
    ''' yet confirmed with the space bar is also counted. An empty LblType, as with the empty words
    ''' of lists 13 and 14, clears the flag instead.
    ''' </summary>
    Private Sub bolloin()

        textlen = Len(LblType.Text)
        If textlen > 0 Then
            bol = 1
            ' wrong_drill is counted up here, before wrong_drill_visible reads it on the next tick
            ' to choose the label.
            wrong_drill = wrong_drill + 1
            ' This 1 lasts only until wrong_drill_visible overwrites callboll with the miss count
            ' on the next tick.
            callboll = 1
        Else
            bol = 0
        End If

    End Sub

    ''' <summary>
    ''' Moves the drill text to the given top. Callers pass the image's top plus 4, so the word sits
    ''' slightly inside the image.
    ''' </summary>
    Private Sub disp_label(ByVal ntop As Integer)
        DrillText.Top = ntop
    End Sub

    ''''''Setting the lable text'''''
    Private Sub setText(ByVal str As String)

        ' The word is shown with one trailing space. Only the word's own characters are colored
        ' white, and colorletter later recolors from index 0, so typed-letter positions match
        ' DrillText.
        DrillText.Text = str & " "
        DrillText.SelectionStart = 0
        DrillText.SelectionLength = Len(str)
        DrillText.SelectionColor = Color.White

        ' Centers the whole text, then moves the selection start back to 0.
        DrillText.SelectAll()
        DrillText.SelectionAlignment = HorizontalAlignment.Center
        DrillText.SelectionStart = 0
    End Sub



    ''' <summary>
    ''' Loads word number nstepno (the parameter, which hides the field of the same name) from the
    ''' list chosen by Which_Para into both DrillText and LblType, and puts the drill back at the
    ''' top row. It also resets the per-word state: lblno, the space-bar state and the color of
    ''' DrillText.
    ''' </summary>
    Private Sub lblname(ByVal nstepno As Integer)
        lblno = 0
        DrillText.ForeColor = Color.White
        space = 0
        ' Every word load (start, confirm or miss) shortens the tick by 25 ms, so words fall
        ' faster as the game goes on.
        Timer1.Interval = Timer1.Interval - 25
        ' Top-row positions, the same as the nstep 1 step in Timer1_Tick.
        DrillImg.Top = 67
        disp_label(71)
        ' Which_Para selects one of 14 word lists. For any other value no branch runs, so
        ' DrillText and LblType keep their previous text and only the resets above apply.
        If Which_Para = 1 Then
            ' Each list holds 14 words for nstepno 1 to 14. A word goes to DrillText for display
            ' and to LblType as the letters still to be typed, which KeyPress removes one by one.
            If nstepno = 1 Then
                setText("dallas")
                Me.LblType.Text = "dallas"
            ElseIf nstepno = 2 Then
                setText("dadaa")
                Me.LblType.Text = "dadaa"
            ElseIf nstepno = 3 Then
                setText("kaskaskia")
                Me.LblType.Text = "kaskaskia"
            ElseIf nstepno = 4 Then
                setText("jaffa")
                Me.LblType.Text = "jaffa"
            ElseIf nstepno = 5 Then
                setText("lalalaa")
                Me.LblType.Text = "lalalaa"
            ElseIf nstepno = 6 Then
                setText("sidesaddle")
                Me.LblType.Text = "sidesaddle"
            ElseIf nstepno = 7 Then
                setText("diseased")
                Me.LblType.Text = "diseased"
            ElseIf nstepno = 8 Then
                setText("alfalfa")
                Me.LblType.Text = "alfalfa"
            ElseIf nstepno = 9 Then
                setText("lifelike")
                Me.LblType.Text = "lifelike"
            ElseIf nstepno = 10 Then
                setText("adelia")
                Me.LblType.Text = "adelia"
            ElseIf nstepno = 11 Then
                setText("skilled")
                Me.LblType.Text = "skilled"
            ElseIf nstepno = 12 Then
                setText("flask")
                Me.LblType.Text = "flask"
            ElseIf nstepno = 13 Then
                setText("jessie")
                Me.LblType.Text = "jessie"
            ElseIf nstepno = 14 Then
                setText("kissed")
                Me.LblType.Text = "kissed"
            ElseIf nstepno = 15 Then
                ' Slot 15 ends the game: the timer stops, the drill is hidden, the game-over
                ' picture shows, and gameend makes the next key press end the program. An nstepno
                ' above 15 matches no branch.
                setText("")
                Me.LblType.Text = ""
                Timer1.Enabled = False
                DrillImg.Visible = False
                DrillText.Visible = False
                GameOverPicture.Visible = True
                BtnNext.Focus()
                gameend = 1
            End If
        ElseIf Which_Para = 2 Then
            If nstepno = 1 Then
                setText("likes")
                Me.LblType.Text = "likes"
            ElseIf nstepno = 2 Then
                setText("fields")
                Me.LblType.Text = "fields"
            ElseIf nstepno = 3 Then
                setText("adelia")
                Me.LblType.Text = "adelia"
            ElseIf nstepno = 4 Then
                setText("alkali")
                Me.LblType.Text = "alkali"
            ElseIf nstepno = 5 Then
                setText("ideal")
                Me.LblType.Text = "ideal"
            ElseIf nstepno = 6 Then
                setText("leased")
                Me.LblType.Text = "leased"
            ElseIf nstepno = 7 Then
                setText("sides")
                Me.LblType.Text = "sides"
            ElseIf nstepno = 8 Then
                setText("addle")
                Me.LblType.Text = "addle"
            ElseIf nstepno = 9 Then
                setText("skilled")
                Me.LblType.Text = "skilled"
            ElseIf nstepno = 10 Then
                setText("diseased")
                Me.LblType.Text = "diseased"
            ElseIf nstepno = 11 Then
                setText("sessile")
                Me.LblType.Text = "sessile"
            ElseIf nstepno = 12 Then
                setText("salad")
                Me.LblType.Text = "salad"
            ElseIf nstepno = 13 Then
                setText("leafs")
                Me.LblType.Text = "leafs"
            ElseIf nstepno = 14 Then
                setText("assess")
                Me.LblType.Text = "assess"
            ElseIf nstepno = 15 Then
                setText("")
                Me.LblType.Text = ""
                Timer1.Enabled = False
                DrillImg.Visible = False
                DrillText.Visible = False
                GameOverPicture.Visible = True
                BtnNext.Focus()
                gameend = 1
            End If
        ElseIf Which_Para = 3 Then
            If nstepno = 1 Then
                setText("alaska")
                Me.LblType.Text = "alaska"
            ElseIf nstepno = 2 Then
                setText("fairdrue")
                Me.LblType.Text = "fairdrue"
            ElseIf nstepno = 3 Then
                setText("safari")
                Me.LblType.Text = "safari"
            ElseIf nstepno = 4 Then
                setText("referrals")
                Me.LblType.Text = "referrals"
            ElseIf nstepno = 5 Then
                setText("lusaka")
                Me.LblType.Text = "lusaka"
            ElseIf nstepno = 6 Then
                setText("safaris")
                Me.LblType.Text = "safaris"
            ElseIf nstepno = 7 Then
                setText("lusaka")
                Me.LblType.Text = "lusaka"
            ElseIf nstepno = 8 Then
                setText("airfare")
                Me.LblType.Text = "airfare"
            ElseIf nstepno = 9 Then
                setText("sassesses")
                Me.LblType.Text = "sassesses"
            ElseIf nstepno = 10 Then
                setText("leafs")
                Me.LblType.Text = "leafs"
            ElseIf nstepno = 11 Then
                setText("rakes")
                Me.LblType.Text = "rakes"
            ElseIf nstepno = 12 Then
                setText("skillful")
                Me.LblType.Text = "skillful"
            ElseIf nstepno = 13 Then
                setText("ladies")
                Me.LblType.Text = "ladies"
            ElseIf nstepno = 14 Then
                setText("deirdre")
                Me.LblType.Text = "deirdre"
            ElseIf nstepno = 15 Then
                setText("")
                Me.LblType.Text = ""
                Timer1.Enabled = False
                DrillImg.Visible = False
                DrillText.Visible = False
                GameOverPicture.Visible = True
                BtnNext.Focus()
                gameend = 1
            End If
        ElseIf Which_Para = 4 Then
            If nstepno = 1 Then
                setText("stokes")
                Me.LblType.Text = "stokes"
            ElseIf nstepno = 2 Then
                setText("soulful")
                Me.LblType.Text = "soulful"
            ElseIf nstepno = 3 Then
                setText("seafood")
                Me.LblType.Text = "seafood"
            ElseIf nstepno = 4 Then
                setText("serious")
                Me.LblType.Text = "serious"
            ElseIf nstepno = 5 Then
                setText("seafood")
                Me.LblType.Text = "seafood"
            ElseIf nstepno = 6 Then
                setText("tasteful")
                Me.LblType.Text = "tasteful"
            ElseIf nstepno = 7 Then
                setText("julie")
                Me.LblType.Text = "julie"
            ElseIf nstepno = 8 Then
                setText("offers")
                Me.LblType.Text = "offers"
            ElseIf nstepno = 9 Then
                setText("tailor")
                Me.LblType.Text = "tailor"
            ElseIf nstepno = 10 Then
                setText("tattoos")
                Me.LblType.Text = "tattoos"
            ElseIf nstepno = 11 Then
                setText("toads")
                Me.LblType.Text = "toads"
            ElseIf nstepno = 12 Then
                setText("toledo")
                Me.LblType.Text = "toledo"
            ElseIf nstepno = 13 Then
                setText("tortoises")
                Me.LblType.Text = "tortoises"
            ElseIf nstepno = 14 Then
                setText("dolores")
                Me.LblType.Text = "dolores"
            ElseIf nstepno = 15 Then
                setText("")
                Me.LblType.Text = ""
                Timer1.Enabled = False
                DrillImg.Visible = False
                DrillText.Visible = False
                GameOverPicture.Visible = True
                BtnNext.Focus()
                gameend = 1
            End If
        ElseIf Which_Para = 5 Then
            If nstepno = 1 Then
                setText("Kate")
                Me.LblType.Text = "Kate"
            ElseIf nstepno = 2 Then
                setText("daffodil")
                Me.LblType.Text = "daffodil"
            ElseIf nstepno = 3 Then
                setText("Lara")
                Me.LblType.Text = "Lara"
            ElseIf nstepno = 4 Then
                setText("toffee.")
                Me.LblType.Text = "toffee."
            ElseIf nstepno = 5 Then
                setText("Steffie")
                Me.LblType.Text = "Steffie"
            ElseIf nstepno = 6 Then
                setText("jostles")
                Me.LblType.Text = "jostles"
            ElseIf nstepno = 7 Then
                setText("Afte")
                Me.LblType.Text = "Afte"
            ElseIf nstepno = 8 Then
                setText("O.K.")
                Me.LblType.Text = "O.K."
            ElseIf nstepno = 9 Then
                setText("relief")
                Me.LblType.Text = "relief"
            ElseIf nstepno = 10 Then
                setText("talked")
                Me.LblType.Text = "talked"
            ElseIf nstepno = 11 Then
                setText("Elliot")
                Me.LblType.Text = "Elliot"
            ElseIf nstepno = 12 Then
                setText("Todd.")
                Me.LblType.Text = "Todd."
            ElseIf nstepno = 13 Then
                setText("Elisa")
                Me.LblType.Text = "Elisa"
            ElseIf nstepno = 14 Then
                setText("Elliot")
                Me.LblType.Text = "Elliot"
            ElseIf nstepno = 15 Then
                setText("")
                Me.LblType.Text = ""
                Timer1.Enabled = False
                DrillImg.Visible = False
                DrillText.Visible = False
                GameOverPicture.Visible = True
                BtnNext.Focus()
                gameend = 1
            End If
        ElseIf Which_Para = 6 Then
            If nstepno = 1 Then
                setText("Susie")
                Me.LblType.Text = "Susie"
            ElseIf nstepno = 2 Then
                setText("coffee")
                Me.LblType.Text = "coffee"
            ElseIf nstepno = 3 Then
                setText("cookies")
                Me.LblType.Text = "cookies"
            ElseIf nstepno = 4 Then
                setText("decorated")
                Me.LblType.Text = "decorated"
            ElseIf nstepno = 5 Then
                setText("Clocks")
                Me.LblType.Text = "Clocks"
            ElseIf nstepno = 6 Then
                setText("faster.")
                Me.LblType.Text = "faster."
            ElseIf nstepno = 7 Then
                setText("Ticks")
                Me.LblType.Text = "Ticks"
            ElseIf nstepno = 8 Then
                setText("detects")
                Me.LblType.Text = "detects"
            ElseIf nstepno = 9 Then
                setText("Oscar")
                Me.LblType.Text = "Oscar"
            ElseIf nstepno = 10 Then
                setText("Actresses")
                Me.LblType.Text = "Actresses"
            ElseIf nstepno = 11 Then
                setText("ridiculous")
                Me.LblType.Text = "ridiculous"
            ElseIf nstepno = 12 Then
                setText("circus")
                Me.LblType.Text = "circus"
            ElseIf nstepno = 13 Then
                setText("cafeteria")
                Me.LblType.Text = "cafeteria"
            ElseIf nstepno = 14 Then
                setText("classical")
                Me.LblType.Text = "classical"
            ElseIf nstepno = 15 Then
                setText("")
                Me.LblType.Text = ""
                Timer1.Enabled = False
                DrillImg.Visible = False
                DrillText.Visible = False
                GameOverPicture.Visible = True
                BtnNext.Focus()
                gameend = 1
            End If
        ElseIf Which_Para = 7 Then
            If nstepno = 1 Then
                setText("hedge")
                Me.LblType.Text = "hedge"
            ElseIf nstepno = 2 Then
                setText("hogs")
                Me.LblType.Text = "hogs"
            ElseIf nstepno = 3 Then
                setText("hugged")
                Me.LblType.Text = "hugged"
            ElseIf nstepno = 4 Then
                setText("crossed")
                Me.LblType.Text = "crossed"
            ElseIf nstepno = 5 Then
                setText("hotheaded")
                Me.LblType.Text = "hotheaded"
            ElseIf nstepno = 6 Then
                setText("HugoDogs")
                Me.LblType.Text = "HugoDogs"
            ElseIf nstepno = 7 Then
                setText("dutiful")
                Me.LblType.Text = "dutiful"
            ElseIf nstepno = 8 Then
                setText("dugout")
                Me.LblType.Text = "dugout"
            ElseIf nstepno = 9 Then
                setText("Giggle")
                Me.LblType.Text = "Giggle"
            ElseIf nstepno = 10 Then
                setText("giraffes")
                Me.LblType.Text = "giraffes"
            ElseIf nstepno = 11 Then
                setText("gorilla")
                Me.LblType.Text = "gorilla"
            ElseIf nstepno = 12 Then
                setText("gladiators")
                Me.LblType.Text = "gladiators"
            ElseIf nstepno = 13 Then
                setText("chocolate")
                Me.LblType.Text = "chocolate"
            ElseIf nstepno = 14 Then
                setText("refrigerator")
                Me.LblType.Text = "refrigerator"
            ElseIf nstepno = 15 Then
                setText("")
                Me.LblType.Text = ""
                Timer1.Enabled = False
                DrillImg.Visible = False
                DrillText.Visible = False
                GameOverPicture.Visible = True
                BtnNext.Focus()
                gameend = 1
            End If
        ElseIf Which_Para = 8 Then
            If nstepno = 1 Then
                setText("Shane")
                Me.LblType.Text = "Shane"
            ElseIf nstepno = 2 Then
                setText("Victoria")
                Me.LblType.Text = "Victoria"
            ElseIf nstepno = 3 Then
                setText("Tallahassee")
                Me.LblType.Text = "Tallahassee"
            ElseIf nstepno = 4 Then
                setText("Florida")
                Me.LblType.Text = "Florida"
            ElseIf nstepno = 5 Then
                setText("Vancouver")
                Me.LblType.Text = "Vancouver"
            ElseIf nstepno = 6 Then
                setText("Nashville?")
                Me.LblType.Text = "Nashville?"
            ElseIf nstepno = 7 Then
                setText("Rhine?")
                Me.LblType.Text = "Rhine?"
            ElseIf nstepno = 8 Then
                setText("grades")
                Me.LblType.Text = "grades"
            ElseIf nstepno = 9 Then
                setText("classes")
                Me.LblType.Text = "classes"
            ElseIf nstepno = 10 Then
                setText("valedictorian")
                Me.LblType.Text = "valedictorian"
            ElseIf nstepno = 11 Then
                setText("graduating")
                Me.LblType.Text = "graduating"
            ElseIf nstepno = 12 Then
                setText("George")
                Me.LblType.Text = "George"
            ElseIf nstepno = 13 Then
                setText("assistant")
                Me.LblType.Text = "assistant"
            ElseIf nstepno = 14 Then
                setText("Dante")
                Me.LblType.Text = "Dante"
            ElseIf nstepno = 15 Then
                setText("")
                Me.LblType.Text = ""
                Timer1.Enabled = False
                DrillImg.Visible = False
                DrillText.Visible = False
                GameOverPicture.Visible = True
                BtnNext.Focus()
                gameend = 1
            End If
        ElseIf Which_Para = 9 Then
            If nstepno = 1 Then
                setText("Marie")
                Me.LblType.Text = "Marie"
            ElseIf nstepno = 2 Then
                setText("waffle")
                Me.LblType.Text = "waffle"
            ElseIf nstepno = 3 Then
                setText("Wallace's")
                Me.LblType.Text = "Wallace's"
            ElseIf nstepno = 4 Then
                setText("charred")
                Me.LblType.Text = "charred"
            ElseIf nstepno = 5 Then
                setText("Wallace")
                Me.LblType.Text = "Wallace"
            ElseIf nstepno = 6 Then
                setText("marmalade")
                Me.LblType.Text = "marmalade"
            ElseIf nstepno = 7 Then
                setText("shocked")
                Me.LblType.Text = "shocked"
            ElseIf nstepno = 8 Then
                setText("Jamaica")
                Me.LblType.Text = "Jamaica"
            ElseIf nstepno = 9 Then
                setText("waterfalls")
                Me.LblType.Text = "waterfalls"
            ElseIf nstepno = 10 Then
                setText("Holland")
                Me.LblType.Text = "Holland"
            ElseIf nstepno = 11 Then
                setText("windmills")
                Me.LblType.Text = "windmills"
            ElseIf nstepno = 12 Then
                setText("giraffes")
                Me.LblType.Text = "giraffes"
            ElseIf nstepno = 13 Then
                setText("Mongolia")
                Me.LblType.Text = "Mongolia"
            ElseIf nstepno = 14 Then
                setText("winemakers")
                Me.LblType.Text = "winemakers"
            ElseIf nstepno = 15 Then
                setText("")
                Me.LblType.Text = ""
                Timer1.Enabled = False
                DrillImg.Visible = False
                DrillText.Visible = False
                GameOverPicture.Visible = True
                BtnNext.Focus()
                gameend = 1
            End If
        ElseIf Which_Para = 10 Then
            If nstepno = 1 Then
                setText("peaches")
                Me.LblType.Text = "peaches"
            ElseIf nstepno = 2 Then
                setText("garden")
                Me.LblType.Text = "garden"
            ElseIf nstepno = 3 Then
                setText("Paolo")
                Me.LblType.Text = "Paolo"
            ElseIf nstepno = 4 Then
                setText("Winnipeg")
                Me.LblType.Text = "Winnipeg"
            ElseIf nstepno = 5 Then
                setText("quails")
                Me.LblType.Text = "quails"
            ElseIf nstepno = 6 Then
                setText("Petunia")
                Me.LblType.Text = "Petunia"
            ElseIf nstepno = 7 Then
                setText("Penelope")
                Me.LblType.Text = "Penelope"
            ElseIf nstepno = 8 Then
                setText("quilting")
                Me.LblType.Text = "quilting"
            ElseIf nstepno = 9 Then
                setText("qualified")
                Me.LblType.Text = "qualified"
            ElseIf nstepno = 10 Then
                setText("Quentin")
                Me.LblType.Text = "Quentin"
            ElseIf nstepno = 11 Then
                setText("earthquake")
                Me.LblType.Text = "earthquake"
            ElseIf nstepno = 12 Then
                setText("Miranda")
                Me.LblType.Text = "Miranda"
            ElseIf nstepno = 13 Then
                setText("Quills")
                Me.LblType.Text = "Quills"
            ElseIf nstepno = 14 Then
                setText("Middle")
                Me.LblType.Text = "Middle"
            ElseIf nstepno = 15 Then
                setText("")
                Me.LblType.Text = ""
                Timer1.Enabled = False
                DrillImg.Visible = False
                DrillText.Visible = False
                GameOverPicture.Visible = True
                BtnNext.Focus()
                gameend = 1
            End If
        ElseIf Which_Para = 11 Then
            If nstepno = 1 Then
                setText("Britney")
                Me.LblType.Text = "Britney"
            ElseIf nstepno = 2 Then
                setText("Bahamas")
                Me.LblType.Text = "Bahamas"
            ElseIf nstepno = 3 Then
                setText("holidays")
                Me.LblType.Text = "holidays"
            ElseIf nstepno = 4 Then
                setText("volleyball")
                Me.LblType.Text = "volleyball"
            ElseIf nstepno = 5 Then
                setText("bullfrogs")
                Me.LblType.Text = "bullfrogs"
            ElseIf nstepno = 6 Then
                setText("ballyhoo")
                Me.LblType.Text = "ballyhoo"
            ElseIf nstepno = 7 Then
                setText("Eucalyptus")
                Me.LblType.Text = "Eucalyptus"
            ElseIf nstepno = 8 Then
                setText("Australia")
                Me.LblType.Text = "Australia"
            ElseIf nstepno = 9 Then
                setText("everyday")
                Me.LblType.Text = "everyday"
            ElseIf nstepno = 10 Then
                setText("eucalyptus")
                Me.LblType.Text = "eucalyptus"
            ElseIf nstepno = 11 Then
                setText("Abigail")
                Me.LblType.Text = "Abigail"
            ElseIf nstepno = 12 Then
                setText("Albuquerque")
                Me.LblType.Text = "Albuquerque"
            ElseIf nstepno = 13 Then
                setText("Malaysia")
                Me.LblType.Text = "Malaysia"
            ElseIf nstepno = 14 Then
                setText("Albuquerque")
                Me.LblType.Text = "Albuquerque"
            ElseIf nstepno = 15 Then
                setText("")
                Me.LblType.Text = ""
                Timer1.Enabled = False
                DrillImg.Visible = False
                DrillText.Visible = False
                GameOverPicture.Visible = True
                BtnNext.Focus()
                gameend = 1
            End If
        ElseIf Which_Para = 12 Then
            If nstepno = 1 Then
                setText("interesting")
                Me.LblType.Text = "interesting"
            ElseIf nstepno = 2 Then
                setText("Tanzania")
                Me.LblType.Text = "Tanzania"
            ElseIf nstepno = 3 Then
                setText("Salaam")
                Me.LblType.Text = "Salaam"
            ElseIf nstepno = 4 Then
                setText("colleagues")
                Me.LblType.Text = "colleagues"
            ElseIf nstepno = 5 Then
                setText("Elizabeth")
                Me.LblType.Text = "Elizabeth"
            ElseIf nstepno = 6 Then
                setText("scientist")
                Me.LblType.Text = "scientist"
            ElseIf nstepno = 7 Then
                setText("excavations")
                Me.LblType.Text = "excavations"
            ElseIf nstepno = 8 Then
                setText("Zanzibar")
                Me.LblType.Text = "Zanzibar"
            ElseIf nstepno = 9 Then
                setText("important")
                Me.LblType.Text = "important"
            ElseIf nstepno = 10 Then
                setText("centuries")
                Me.LblType.Text = "centuries"
            ElseIf nstepno = 11 Then
                setText("exhibition")
                Me.LblType.Text = "exhibition"
            ElseIf nstepno = 12 Then
                setText("exemplary")
                Me.LblType.Text = "exemplary"
            ElseIf nstepno = 13 Then
                setText("excavatin")
                Me.LblType.Text = "excavatin"
            ElseIf nstepno = 14 Then
                setText("Kizimkazi")
                Me.LblType.Text = "Kizimkazi"
            ElseIf nstepno = 15 Then
                setText("")
                Me.LblType.Text = ""
                Timer1.Enabled = False
                DrillImg.Visible = False
                DrillText.Visible = False
                GameOverPicture.Visible = True
                BtnNext.Focus()
                gameend = 1
            End If
        ElseIf Which_Para = 13 Then
            ' Lists 13 and 14 hold only empty words. Such a word needs no letters, so the first
            ' key press shows 'Press Space'. If the word lands first, bolloin does not count it as
            ' a miss and it simply falls again.
            If nstepno = 1 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 2 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 3 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 4 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 5 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 6 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 7 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 8 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 9 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 10 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 11 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 12 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 13 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 14 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 15 Then
                setText("")
                Me.LblType.Text = ""
                Timer1.Enabled = False
                DrillImg.Visible = False
                DrillText.Visible = False
                GameOverPicture.Visible = True
                BtnNext.Focus()
                gameend = 1
            End If
        ElseIf Which_Para = 14 Then
            If nstepno = 1 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 2 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 3 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 4 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 5 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 6 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 7 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 8 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 9 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 10 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 11 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 12 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 13 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 14 Then
                setText("")
                Me.LblType.Text = ""
            ElseIf nstepno = 15 Then
                setText("")
                Me.LblType.Text = ""
                Timer1.Enabled = False
                DrillImg.Visible = False
                DrillText.Visible = False
                GameOverPicture.Visible = True
                BtnNext.Focus()
                gameend = 1
            End If
        End If

        ' Centers the content of LblType. This runs for every list, including the game-over and
        ' unmatched cases.
        Me.LblType.SelectAll()
        Me.LblType.SelectionAlignment = HorizontalAlignment.Center

    End Sub

    ''' <summary>
    ''' Returns to the menu: MenuForm, used through its default instance, is made a child of
    ''' MainMDIForm and shown before this form closes. BtnCancel and BtnNext do the same.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets up a new game: moves the key-catching button off view, loads word 1 and zeroes the
    ''' shared counters.
    ''' </summary>
    Private Sub WordTrisGameForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        PlaceTheFormInCenter(MainMDIForm, Me)
        ' BtnEventHandler is kept off the visible area at top −500; its KeyPress handler below is
        ' where typed letters are processed.
        BtnEventHandler.Top = -500
        nstep = 1
        ' lblname gets the literal 1, so it does not depend on nstepno being set yet. The resets
        ' after it repeat what lblname already did for lblno and space. This call also takes the
        ' first 25 ms off the timer interval.
        lblname(1)
        nstepno = 1
        wrong_drill = 0
        notgo = 0
        callboll = 0
        gameend = 0
        space = 0
        lblno = 0
        score = 0

        ' All word displays and stack labels share the one font instance created with the form.
        Me.DrillText.Font = EngTimesNewRomanFont14
        Me.Label1.Font = EngTimesNewRomanFont14
        Me.Label2.Font = EngTimesNewRomanFont14
        Me.Label3.Font = EngTimesNewRomanFont14
        Me.Label4.Font = EngTimesNewRomanFont14
        Me.Label5.Font = EngTimesNewRomanFont14
        Me.Label6.Font = EngTimesNewRomanFont14
        Me.LblType.Font = EngTimesNewRomanFont14

        ' Centers the first word, as lblname does for later ones.
        LblType.SelectAll()
        LblType.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    ''' <summary>
    ''' Re-centers the form in MainMDIForm each time it is activated, not only at load.
    ''' </summary>
    Private Sub WordTrisGameForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

    ''' <summary>
    ''' Same return-to-menu steps as BtnClose.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Drop step of the game. Each tick moves DrillImg and the word down one row, 30 pixels apart
    ''' from top 67 (row 1) to 337 (row 10), with the text 4 pixels lower. From row 5 on, a row is
    ''' entered only while the stack height notgo is below 11 minus that row number. The word lands
    ''' on the row where callboll matches, and landing sends nstep back to 1, takes 50 ms off the
    ''' interval and runs the bolloin check.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Row 1: the word is put back at the top. A miss flagged by the last landing is recorded
        ' here, which also loads the next word.
        If nstep = 1 Then
            DrillImg.Top = 67
            disp_label(71)
            nstep = 2
            If bol = 1 Then
                wrong_drill_visible(wrong_drill)
            End If
        ElseIf nstep = 2 Then
            ' Rows 2 to 4 lie above any possible stack, so they are entered without a check.
            DrillImg.Top = 97
            disp_label(101)
            nstep = 3
        ElseIf nstep = 3 Then
            DrillImg.Top = 127
            disp_label(131)
            nstep = 4
        ElseIf nstep = 4 Then
            DrillImg.Top = 157
            disp_label(161)
            nstep = 5
        ElseIf nstep = 5 Then
            ' Worked example of the stack checks: with two misses, notgo and callboll are both 2.
            ' Rows 5 to 8 pass their tests (2 < 6, 5, 4, 3), and at row 8, top 277, callboll = 2
            ' makes the word land, 60 pixels above the empty-stack stop at 337.
            If notgo < 6 Then
                DrillImg.Top = 187
                disp_label(191)
                nstep = 6
                ' callboll = 5 means five stacked rows, so row 5 is the last free row and the word
                ' lands here.
                If callboll = 5 Then
                    nstep = 1
                    Timer1.Interval = Timer1.Interval - 50
                    Call bolloin()
                End If
            Else
                ' If the stack is too high for this row, the word restarts at the top with the
                ' speed-up but without the bolloin landing check.
                nstep = 1
                Timer1.Interval = Timer1.Interval - 50
            End If
        ElseIf nstep = 6 Then
            If notgo < 5 Then
                DrillImg.Top = 217
                disp_label(221)
                nstep = 7
                If callboll = 4 Then
                    nstep = 1
                    Timer1.Interval = Timer1.Interval - 50
                    Call bolloin()
                End If
            Else
                nstep = 1
                Timer1.Interval = Timer1.Interval - 50
            End If
        ElseIf nstep = 7 Then
            If notgo < 4 Then
                DrillImg.Top = 247
                disp_label(251)
                nstep = 8
                If callboll = 3 Then
                    nstep = 1
                    Timer1.Interval = Timer1.Interval - 50
                    Call bolloin()
                End If
            Else
                nstep = 1
                Timer1.Interval = Timer1.Interval - 50
            End If
        ElseIf nstep = 8 Then
            If notgo < 3 Then
                DrillImg.Top = 277
                disp_label(281)
                nstep = 9
                If callboll = 2 Then
                    nstep = 1
                    Timer1.Interval = Timer1.Interval - 50
                    Call bolloin()
                End If
            Else
                nstep = 1
                Timer1.Interval = Timer1.Interval - 50
            End If
        ElseIf nstep = 9 Then
            If notgo < 2 Then
                DrillImg.Top = 307
                disp_label(311)
                nstep = 10
                If callboll = 1 Then
                    nstep = 1
                    Timer1.Interval = Timer1.Interval - 50
                    Call bolloin()
                End If
            Else
                nstep = 1
                Timer1.Interval = Timer1.Interval - 50
            End If
        ElseIf nstep = 10 Then
            ' Bottom row, reached only with an empty stack: the word lands at top 337.
            If notgo < 1 Then
                DrillImg.Top = 337
                disp_label(341)
                nstep = 1
                Timer1.Interval = Timer1.Interval - 50
                Call bolloin()
            Else
                ' With a stack present, row 10 is not drawn. The word restarts at the top and is
                ' still checked for a miss, but the interval is left unchanged.
                nstep = 1
                Call bolloin()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Leaves the game for the menu. The game-over code gives this button the focus.
    ''' </summary>
    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handles every typed character. While letters remain, a key equal to the first remaining
    ''' character of LblType removes that character and colors one more letter green; other keys are
    ''' ignored with no penalty. When LblType is emptied, the 'Press Space' prompt appears, and the
    ''' space bar then scores the word and loads the next one within the same handler.
    ''' </summary>
    Private Sub BtnEventHandler_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BtnEventHandler.KeyPress
        Dim keyascii As Integer = Asc(e.KeyChar)

        ' Once the game is over, any key press reaching this handler ends the whole program
        ' through End, without the menu path the buttons use.
        If gameend = 1 Then
            End

        End If

        textlen = Len(LblType.Text)

        ' While waiting for the space bar, only character code 32 (space) is accepted. It advances
        ' the word index, restarts the drop at row 1 and sets state 3 for the scoring step below.
        ' Letters are not matched in this state, and textlen stays at the prompt's length, so the
        ' 'Press Space' block is skipped.
        If space = 1 Then
            If keyascii = 32 Then
                nstepno = nstepno + 1
                nstep = 1
                space = 3
            End If
        Else
            If textlen > 0 Then 'Inner IF
                ' The match is on exact character codes, so case and punctuation count: for 'Kate'
                ' the first key must be an upper-case K, and 'O.K.' needs its periods. Example:
                ' with LblType 'jaffa', the key 'j' leaves 'affa', sets lblno to 1 and turns one
                ' letter green.
                If keyascii = Asc(Strings.Left(LblType.Text, 1)) Then
                    ' Strings.Right with textlen − 1 drops exactly the first character. For a
                    ' one-letter remainder it returns an empty string, which triggers the prompt
                    ' below.
                    LblType.Text = Strings.Right(LblType.Text, textlen - 1)
                    lblno = lblno + 1
                    Call colorletter(lblno)
                    ' textlen is refreshed so the check below sees when the last letter has been
                    ' typed.
                    textlen = Len(LblType.Text)
                End If
            End If

        End If

        ' Word finished, or an empty list entry: both boxes show the prompt and the state moves to
        ' waiting for the space bar. The nstepno test keeps this to word slots up to 15.
        If textlen = 0 Then
            If nstepno < 16 Then
                lblno = 0
                DrillText.ForeColor = Color.White
                ' LblType also holds the prompt text, so its length is not zero from here until
                ' the space bar is pressed. bolloin therefore counts a landing in this state as a
                ' miss.
                DrillText.Text = "Press Space"
                LblType.Text = "Press Space"


                DrillText.SelectAll()
                DrillText.SelectionAlignment = HorizontalAlignment.Center
                LblType.SelectAll()
                LblType.SelectionAlignment = HorizontalAlignment.Center

                ' The whole prompt is colored white, replacing any green left by colorletter.
                DrillText.SelectionStart = 0
                DrillText.SelectionLength = Len(DrillText.Text)

                DrillText.SelectionColor = Color.White
                DrillText.SelectionStart = 0

                ' From now on, key presses go to the space-bar branch above until a space is
                ' typed.
                space = 1

            End If


        End If

        ' A space was just accepted: add 100 points, show the score (the Integer is converted to
        ' text implicitly), load the word nstepno now points to, and return to typing. When
        ' nstepno reaches 15 here, lblname ends the game instead.
        If space = 3 Then
            score = score + 100
            LblScore.Text = score

            lblname(nstepno)
            space = 0

        End If

        ' Re-centers LblType after each key, because removing a character or setting new text
        ' changes its content.
        Me.LblType.SelectAll()
        Me.LblType.SelectionAlignment = HorizontalAlignment.Center

    End Sub

End Class
