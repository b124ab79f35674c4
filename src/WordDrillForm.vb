''' <summary>
''' Runs a timed typing drill in which the user retypes a fixed word list one word at a time and is
''' graded word by word. On load the form fills RTBoxExerciseText with the list chosen by
''' Which_Para, counts its words and marks the first one in blue. Each space typed into
''' RTBoxExerciseType then compares the word just typed with the marked word, colours both boxes,
''' advances the progress picture and marks the next target. Position in both boxes is carried
''' between key presses by the selection fields, so the load step must run before any typing. Timer1
''' keeps TimeUsed and TimeUsedInMinutes current from first activation, and BtnNext turns the counts
''' into speed and accuracy strings before opening ResultForm.
''' </summary>
Public Class WordDrillForm

    Dim fstart As Integer
    ''' <summary>
    ''' Number of space-separated words in the exercise text, counted once on load and used as the
    ''' divisor for the completion percentage.
    ''' </summary>
    Dim TotalWords As Long = 0
    ''' <summary>
    ''' Words typed exactly like their target. Only the key handler raises it, and it feeds
    ''' progress, net speed and accuracy.
    ''' </summary>
    Dim TotalRightWords As Long = 0
    ''' <summary>
    ''' Words found in the typing box when BtnNext runs. It is the basis of gross speed and
    ''' accuracy.
    ''' </summary>
    Dim TotalTypedWords As Integer = 0
    Dim Completed As Integer = 0
    Dim StartTime As DateTime = Now
    Dim CurrentTime As DateTime
    ''' <summary>
    ''' Start of the current target word in the exercise text. It is always set one past the
    ''' previous word's end, which steps over the single separating space.
    ''' </summary>
    Dim SelectionStart1 As Long = 0
    ''' <summary>
    ''' Exclusive end of the current target word, taken from the selection that Span produces.
    ''' BtnNext later reuses it as its pointer in the typing box.
    ''' </summary>
    Dim SelectionEnd1 As Long
    ''' <summary>
    ''' Start of the word now being typed in RTBoxExerciseType.
    ''' </summary>
    Dim SelectionStart2 As Long = 0
    Dim SelectionEnd2 As Long
    Dim SelectionStart3 As Long = 0
    Dim yourword As String
    ''' <summary>
    ''' Set to 1 once the last word of the exercise has been judged. The key handler then clicks
    ''' BtnNext.
    ''' </summary>
    Dim exityes As Integer

    Private Sub RTBoxExerciseType_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        RTBoxExerciseType.Focus()
    End Sub

    ''' <summary>
    ''' Resets every on-screen key picture by copying the background image of the same-named button
    ''' on ImageCollectionForm1. Each key has its own line, so a key added to the layout also needs
    ''' a line here.
    ''' </summary>
    Public Sub ClearKey()
        BtnA.BackgroundImage = ImageCollectionForm1.BtnA.BackgroundImage
        BtnB.BackgroundImage = ImageCollectionForm1.BtnB.BackgroundImage
        BtnC.BackgroundImage = ImageCollectionForm1.BtnC.BackgroundImage
        BtnD.BackgroundImage = ImageCollectionForm1.BtnD.BackgroundImage
        BtnE.BackgroundImage = ImageCollectionForm1.BtnE.BackgroundImage
        BtnF.BackgroundImage = ImageCollectionForm1.BtnF.BackgroundImage
        BtnG.BackgroundImage = ImageCollectionForm1.BtnG.BackgroundImage
        BtnH.BackgroundImage = ImageCollectionForm1.BtnH.BackgroundImage
        BtnI.BackgroundImage = ImageCollectionForm1.BtnI.BackgroundImage
        BtnJ.BackgroundImage = ImageCollectionForm1.BtnJ.BackgroundImage
        BtnK.BackgroundImage = ImageCollectionForm1.BtnK.BackgroundImage
        BtnL.BackgroundImage = ImageCollectionForm1.BtnL.BackgroundImage
        BtnM.BackgroundImage = ImageCollectionForm1.BtnM.BackgroundImage
        BtnN.BackgroundImage = ImageCollectionForm1.BtnN.BackgroundImage
        BtnO.BackgroundImage = ImageCollectionForm1.BtnO.BackgroundImage
        BtnP.BackgroundImage = ImageCollectionForm1.BtnP.BackgroundImage
        BtnQ.BackgroundImage = ImageCollectionForm1.BtnQ.BackgroundImage
        BtnR.BackgroundImage = ImageCollectionForm1.BtnR.BackgroundImage
        BtnS.BackgroundImage = ImageCollectionForm1.BtnS.BackgroundImage
        BtnT.BackgroundImage = ImageCollectionForm1.BtnT.BackgroundImage
        BtnU.BackgroundImage = ImageCollectionForm1.BtnU.BackgroundImage
        BtnV.BackgroundImage = ImageCollectionForm1.BtnV.BackgroundImage
        BtnW.BackgroundImage = ImageCollectionForm1.BtnW.BackgroundImage
        BtnX.BackgroundImage = ImageCollectionForm1.BtnX.BackgroundImage
        BtnY.BackgroundImage = ImageCollectionForm1.BtnY.BackgroundImage
        BtnZ.BackgroundImage = ImageCollectionForm1.BtnZ.BackgroundImage
        Btn0.BackgroundImage = ImageCollectionForm1.Btn0.BackgroundImage
        Btn1.BackgroundImage = ImageCollectionForm1.Btn1.BackgroundImage
        Btn2.BackgroundImage = ImageCollectionForm1.Btn2.BackgroundImage
        Btn3.BackgroundImage = ImageCollectionForm1.Btn3.BackgroundImage
        Btn4.BackgroundImage = ImageCollectionForm1.Btn4.BackgroundImage
        Btn5.BackgroundImage = ImageCollectionForm1.Btn5.BackgroundImage
        Btn6.BackgroundImage = ImageCollectionForm1.Btn6.BackgroundImage
        Btn7.BackgroundImage = ImageCollectionForm1.Btn7.BackgroundImage
        Btn8.BackgroundImage = ImageCollectionForm1.Btn8.BackgroundImage
        Btn9.BackgroundImage = ImageCollectionForm1.Btn9.BackgroundImage
        BtnMinus.BackgroundImage = ImageCollectionForm1.BtnMinus.BackgroundImage
        BtnPlus.BackgroundImage = ImageCollectionForm1.BtnPlus.BackgroundImage
        BtnPipe.BackgroundImage = ImageCollectionForm1.BtnPipe.BackgroundImage
        BtnBS.BackgroundImage = ImageCollectionForm1.BtnBS.BackgroundImage
        BtnQuot.BackgroundImage = ImageCollectionForm1.BtnQuot.BackgroundImage
        BtnColon.BackgroundImage = ImageCollectionForm1.BtnColon.BackgroundImage
        BtnGreaterThan.BackgroundImage = ImageCollectionForm1.BtnGreaterThan.BackgroundImage
        BtnLessThan.BackgroundImage = ImageCollectionForm1.BtnLessThan.BackgroundImage
        BtnQueMark.BackgroundImage = ImageCollectionForm1.BtnQueMark.BackgroundImage
        BtnLeftBress.BackgroundImage = ImageCollectionForm1.BtnLeftBress.BackgroundImage
        BtnRightBress.BackgroundImage = ImageCollectionForm1.BtnRightBress.BackgroundImage
        BtnTab.BackgroundImage = ImageCollectionForm1.BtnTab.BackgroundImage
        BtnTiled.BackgroundImage = ImageCollectionForm1.BtnTiled.BackgroundImage
        BtnSpace.BackgroundImage = ImageCollectionForm1.BtnSpace.BackgroundImage
        BtnEnter.BackgroundImage = ImageCollectionForm1.BtnEnter.BackgroundImage
        BtnCaps.BackgroundImage = ImageCollectionForm1.BtnCaps.BackgroundImage
        BtnLeftShift.BackgroundImage = ImageCollectionForm1.BtnLeftShift.BackgroundImage
        BtnLeftCtrl.BackgroundImage = ImageCollectionForm1.BtnLeftCtrl.BackgroundImage
        BtnLeftWindow.BackgroundImage = ImageCollectionForm1.BtnLeftWindow.BackgroundImage
        BtnLeftAlt.BackgroundImage = ImageCollectionForm1.BtnLeftAlt.BackgroundImage
        BtnRightShift.BackgroundImage = ImageCollectionForm1.BtnRightShift.BackgroundImage
        BtnRightCtrl.BackgroundImage = ImageCollectionForm1.BtnRightCtrl.BackgroundImage
        BtnContextMenu.BackgroundImage = ImageCollectionForm1.BtnContextMenu.BackgroundImage
        BtnRightWindow.BackgroundImage = ImageCollectionForm1.BtnRightWindow.BackgroundImage
        BtnRightAlt.BackgroundImage = ImageCollectionForm1.BtnRightAlt.BackgroundImage
    End Sub


    ''' <summary>
    ''' Drives the drill. Escape clicks BtnCancel. A space ends the typed word: the handler
    ''' re-selects the target, compares, colours, updates the progress picture, locks what has been
    ''' typed and marks the next target. Other keys only reach the exityes check, so letters go into
    ''' the box without being handled here.
    ''' </summary>
    Private Sub RTBoxExerciseType_KeyPressEvent(ByVal sender As Object, ByVal e As AxRichTextLib.DRichTextEvents_KeyPressEvent) Handles RTBoxExerciseType.KeyPressEvent
        ' 27 is the character code of Escape.
        If e.keyAscii = 27 Then
            BtnCancel.PerformClick()
        End If
        ' Keys.Space has the value 32, the character code of a space, so the key code can be
        ' compared with it directly.
        If e.keyAscii = Keys.Space Then
            ' Once SelectionStart1 has passed the end of the text there is no target left, and
            ' further spaces are ignored here.
            If SelectionStart1 < Len(RTBoxExerciseText.Text) Then
                RTBoxExerciseText.SelStart = SelectionStart1
                ' With the negate flag set, Span extends the selection forward over characters
                ' that are not a space, so it stops just before the next space or at the end of
                ' the text. Example: in "as all", starting at 3 it selects "all", giving SelStart
                ' 3, SelLength 3 and SelectionEnd1 6.
                RTBoxExerciseText.Span(" ", True, True)
                SelectionEnd1 = RTBoxExerciseText.SelStart + RTBoxExerciseText.SelLength
                ' Pins the selection to exactly the word, so that SelColor and SelText below apply
                ' to it alone.
                RTBoxExerciseText.SelLength = SelectionEnd1 - SelectionStart1
                ' Grey marks a target that has been judged, whether it was right or wrong.
                RTBoxExerciseText.SelColor = RGB(200, 200, 200)
                ' The typed word is measured the same way, starting where the current typed word
                ' began and ending at the next space or the end of the box.
                RTBoxExerciseType.SelStart = SelectionStart2
                RTBoxExerciseType.Span(" ", True, True)
                yourword = RTBoxExerciseType.SelText
                ' Whole typed word against whole target word. Either way the next target is taken
                ' afterwards, so a wrong word is never retried.
                If yourword = RTBoxExerciseText.SelText Then
                    TotalRightWords = TotalRightWords + 1
                    ' Percentage of all exercise words typed right, rounded by CInt. Example: 30
                    ' right out of 90 words gives 33.3, which rounds to 33 and shows
                    ' ProgressGraph30. An empty text fails the guard above, so TotalWords is not
                    ' zero here.
                    Completed = CInt(TotalRightWords / TotalWords * 100)
                    ' Bands are tested from the top down, so each percentage gets the highest
                    ' ten-step picture it reaches.
                    If Completed >= 100 Then
                        ProgressGraph.Image = ImageCollectionForm3.ProgressGraph100.Image
                    ElseIf Completed >= 90 Then
                        ProgressGraph.Image = ImageCollectionForm3.ProgressGraph90.Image
                    ElseIf Completed >= 80 Then
                        ProgressGraph.Image = ImageCollectionForm3.ProgressGraph80.Image
                    ElseIf Completed >= 70 Then
                        ProgressGraph.Image = ImageCollectionForm3.ProgressGraph70.Image
                    ElseIf Completed >= 60 Then
                        ProgressGraph.Image = ImageCollectionForm3.ProgressGraph60.Image
                    ElseIf Completed >= 50 Then
                        ProgressGraph.Image = ImageCollectionForm3.ProgressGraph50.Image
                    ElseIf Completed >= 40 Then
                        ProgressGraph.Image = ImageCollectionForm3.ProgressGraph40.Image
                    ElseIf Completed >= 30 Then
                        ProgressGraph.Image = ImageCollectionForm3.ProgressGraph30.Image
                    ElseIf Completed >= 20 Then
                        ProgressGraph.Image = ImageCollectionForm3.ProgressGraph20.Image
                    ElseIf Completed >= 10 Then
                        ProgressGraph.Image = ImageCollectionForm3.ProgressGraph10.Image
                    Else
                        ProgressGraph.Image = ImageCollectionForm3.ProgressGraph00.Image
                    End If
                    ' The next typed word starts one past the current end of the box, leaving room
                    ' for the space this key press adds.
                    SelectionStart2 = Len(RTBoxExerciseType.Text) + 1
                    RTBoxExerciseType.SelStart = SelectionStart2
                    ' SelectionEnd1 equal to the text length means the word just judged was the
                    ' last one, so the drill finishes once this handler completes.
                    If SelectionEnd1 = Len(RTBoxExerciseText.Text) Then
                        exityes = 1
                    End If
                Else
                    ' A wrong word is turned red in the typing box over the span just measured.
                    ' The target itself stays grey, as it would for a right word.
                    RTBoxExerciseType.SelStart = SelectionStart2
                    RTBoxExerciseType.SelLength = Len(yourword)
                    RTBoxExerciseType.SelColor = RGB(255, 0, 0)
                    SelectionStart2 = Len(RTBoxExerciseType.Text) + 1
                    RTBoxExerciseType.SelStart = SelectionStart2
                    If SelectionEnd1 = Len(RTBoxExerciseText.Text) Then
                        exityes = 1
                    End If

                End If
                ' Protects everything typed so far. Earlier words, red ones included, cannot then
                ' be edited or deleted, and the saved positions stay valid.
                RTBoxExerciseType.SelStart = 0
                RTBoxExerciseType.SelLength = Len(RTBoxExerciseType.Text)
                RTBoxExerciseType.SelProtected = True
                ' Moves the caret back to the end with green set for new text, so the next word is
                ' typed in the normal colour rather than continuing in red.
                RTBoxExerciseType.SelStart = Len(RTBoxExerciseType.Text)
                RTBoxExerciseType.SelColor = RGB(79, 166, 0)
                yourword = ""
                ' Steps over exactly one space after the target. This relies on single spaces
                ' between words, as in every list below; two spaces in a row would make the next
                ' span empty.
                SelectionStart1 = SelectionEnd1 + 1
            End If

            ' Marks the next target in blue with the same Span walk. After the last word the guard
            ' fails and nothing is marked.
            If SelectionStart1 < Len(RTBoxExerciseText.Text) Then
                RTBoxExerciseText.SelStart = SelectionStart1
                RTBoxExerciseText.Span(" ", True, True)
                SelectionEnd1 = RTBoxExerciseText.SelStart + RTBoxExerciseText.SelLength
                RTBoxExerciseText.SelLength = SelectionEnd1 - SelectionStart1
                RTBoxExerciseText.SelColor = RGB(0, 0, 255)
            End If
        End If
        ' Checked after all the work above, so the last word is graded and coloured before BtnNext
        ' reads the counts.
        If exityes = 1 Then
            BtnNext.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Prepares the exercise: fonts and colours, keyboard reset, word list, word count and the
    ''' first blue target. It then attaches the form to MainMDIForm.
    ''' </summary>
    Private Sub WordDrillForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RTBoxExerciseText.Font = CreateFont(System.AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 30.0!, FontStyle.Regular, GraphicsUnit.Point)
        RTBoxExerciseType.Font = CreateFont(System.AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 30.0!, FontStyle.Regular, GraphicsUnit.Point)

        RTBoxExerciseText.ForeColor = Color.Black
        ' This green matches the RGB(79, 166, 0) that the key handler restores after each word.
        RTBoxExerciseType.ForeColor = Color.FromArgb(79, 166, 0)
        RTBoxExerciseText.Text = Nothing
        RTBoxExerciseType.Text = Nothing
        RTBoxExerciseText.Font = CreateFont(System.AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 30.0!, FontStyle.Regular, GraphicsUnit.Point)
        RTBoxExerciseType.Font = CreateFont(System.AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 30.0!, FontStyle.Regular, GraphicsUnit.Point)
        ClearKey()
        ' Which_Para picks one of twelve fixed lists. Any other value leaves the text empty, so no
        ' word is counted or marked and spaces have no effect.
        If Which_Para = 1 Then
            RTBoxExerciseText.Text = "as as as all all all ask ask ask sad sad sad sals sals sals dad dad dad fall fall fall flask flask flask lads lads lads dada dada dada alas alas alas kala kala kala lada lada lada flak flak flak jaffa jaffa jaffa dalk dalk dalk kalf kalf kalf salad salad salad dallas dallas dallas alaska alaska alaska flasks flasks flasks lass lass lass alfalfa alfalfa alfalfa alfa alfa alfa kafka kafka kafka salsa salsa salsa lalalaa lalalaa lalalaa kaff kaff kaff dalk dalk dalk lasa lasa lasa fajas fajas fajas akkaf kafka kaffals dajals alfa flaksad kaff falls dakalfs sakaal fajas salls sakkals jassak dallas kaslas flakka allsa ajaks dadda klaffs allal jalla aadas affas jaffa sakka allas akkas affal jaffas laffa jalls kaddal sass kallas sadda fasskal flasks"
        ElseIf Which_Para = 2 Then
            RTBoxExerciseText.Text = "if if if eel eel eel led led led aid aid aid ski ski ski ill ill ill side side side keel keel keel life life life ellis isle ellis isle field file field file silk skill silk skill elk else elk else desk lead desk lead sail seal sail seal see diesel see diesel fiddle saddle fiddle saddle kids alike kids alike slide leaf slide leaf adelaide sleek adelaide sleek aides flea aides flea seek skills seek skills asia jake asia jake fields leeds fields leeds leila deskless leila deskless fail safe fail safe diddle jessie diddle jessie filial flies filial flies"
        ElseIf Which_Para = 3 Then
            RTBoxExerciseText.Text = "red red red use use use real real real ural ural ural aura aura aura jure jure jure iris iris iris luke luke luke ralf ralf ralf jude jude jude lurid lurid lurid druid druid druid fraud fraud fraud sulfur sulfur sulfur darius darius darius ruffle ruffle ruffle laura laura laura ursula ursula ursula rural rural rural eureka eureka eureka safari safari safari earls earls earls flare flare flare fire fire fire fluid fluid fluid surreal surreal surreal useful useful useful federal federal federal usual usual usual rafe rafe rafe ruser ruser ruser sassafras sassafras sassafras allude allude allude skillful skillful skillful referee referee referee leisure leisure leisure raffle raffle raffle erasure erasure erasure diffuse diffuse diffuse lauderdale lauderdale lauderdale residue residue residue"
        ElseIf Which_Para = 4 Then
            RTBoxExerciseText.Text = "to to to of of of tie tie tie out out out for for for foot foot foot soul soul soul trout trout trout ratio ratio ratio allot allot allot toodle toodle toodle forest forest forest jostle jostle jostle fast door fast door roast resort roast resort tailor aloud tailor aloud kite fort kite fort loaf kettle loaf kettle karate toolkit karate toolkit later aorta later aorta audio rustle audio rustle skate fork skate fork foot loose foot loose stroke teeter stroke teeter lost loretta lost loretta dutiful defrost dutiful defrost little foster little foster easter judo easter judo root lookout root lookout state kiosk state kiosk adult koala adult koala alert jealous alert jealous austria alto austria alto dessert joel dessert joel odorous toll odorous toll ulterior offset ulterior offset lookout rooster lookout rooster isolate tortoise isolate tortoise stafford roadster stafford roadster"
        ElseIf Which_Para = 5 Then
            RTBoxExerciseText.Text = "Fred Fred Fred Just Just Just Fiji Fiji Fiji Joel Joel Joel Tulsa Tulsa Tulsa Osaka Osaka Osaka Dakota Dakota Dakota Louise Louise Louise Juliet Juliet Juliet Ursula Ursula Ursula Saul Titus Saul Titus Eloise Fred Eloise Fred Isolde Josef Isolde Josef Karl Lorelei Karl Lorelei Olaf Rosetta Olaf Rosetta Alaska Artist Alaska Artist Detroit Diesel Detroit Diesel Eurasia Editor Eurasia Editor Florida Ferret Florida Ferret Italia Itself Italia Itself Jura Jitter Jura Jitter Korea Kettle Korea Kettle Leeds Little Leeds Little Osaka Otter Osaka Otter Russia Rodeo Russia Rodeo Stafford Soda Stafford Soda Toledo Toast Toledo Toast Utter Utilise Utter Utilise Austria Fiji Austria Fiji Eire Dusseldorf Eire Dusseldorf Fairfield Isle Fairfield Isle Jakarta Krakatoa Jakarta Krakatoa Lusaka Odessa Lusaka Odessa Rutford Seattle Rutford Seattle Tulsa Ulster Tulsa Ulster Alfredo Darius Alfredo Darius Juliet Australia Juliet Australia Kodiak Suffolk Kodiak Suffolk Faustus Iliad Faustus Iliad Rafael Eurasia Rafael Eurasia"
        ElseIf Which_Para = 6 Then
            RTBoxExerciseText.Text = "Cat, cat, cat. Cute, cute, cute. Could, could, could. Circus, circus, circus. Cactus, cactus, cactus. Curious, curious, curious. Crackle, crackle, crackle. Colorado, Colorado, Colorado. Clerical, clerical, clerical. Coffee, coffee, cocoa, cocoa. Collector, collector, crisscross, crisscross. Crocodile, crocodile, cascade, cascade. Click, tickle, click, tickle. Cracker, effect, cracker, effect. Class, scarce, class, scarce. Circle, decode, circle, decode. Cataract, deck, cataract, deck. Casual, access, casual, access. Career, force, career, force. Correct, ocelot, correct, ocelot. Critic, jacket, critic, jacket. Cake, fresco, cake, fresco. Cat, arctic, cat, arctic. Clock, actress, clock, actress. Cause, succeed, cause, succeed. Couscous, face, couscous, face. Croak, rascal, croak, rascal. Calf, juice, calf, juice. Code, icicle, code, icicle. Cereal, rustic, cereal, rustic. Cluster, lucid, cluster, lucid. Cold, doctor, cold, doctor."
        ElseIf Which_Para = 7 Then
            RTBoxExerciseText.Text = "dog dog dog the the the it's it's it's gut gut gut his his his let's let's let's goes goes goes Greg Greg Greg that's that's that's hard hard hard Hero Hero Hero Joe's Joe's Joe's light light light height height height there's there's there's Garth Garth Garth Helga Helga Helga Joel's Joel's Joel's garage garage garage health health health she'll she'll she'll Gloria Gloria Gloria Harold's Kate's Harold's Kate's glacier haggard glacier haggard courage hedgehog courage hedgehog that's it's that's it's girlish radish girlish radish doghouse hourglass doghouse hourglass there's here's there's here's eggshell ghost eggshell ghost gecko hedge gecko hedge I'll laugh I'll laugh giggle Gareth giggle Gareth Harriet's hello Harriet's hello tiger hackle tiger hackle frog's legs frog's legs guests' these guests' these garlic rather garlic rather college health college health"
        ElseIf Which_Para = 8 Then
            RTBoxExerciseText.Text = "and and and van van van not not not Oh? Oh? Oh? Vail Vail Vail Nina Nina Nina Vince? Vince? Vince? valve valve valve noodle noodle noodle None? None? None? Verne Verne Verne near near near velvet velvet velvet native native native Viking? Viking? Viking? Niagara Verdi Niagara Verdi Vince Niles Vince Niles Nine? Eleven. Nine? Eleven. valve level valve level noodle olive noodle olive varnish river varnish river Nevada Vancouver Nevada Vancouver vehicle harvest vehicle harvest neither innate neither innate village glove village glove nectar connect nectar connect virtual universe virtual universe Nathan Alvin Nathan Alvin voice over voice over nation tornado nation tornado Venice Nassau Venice Nassau necklace cousin necklace cousin volatile divide volatile divide nature nutshell nature nutshell Vivaldi Nagasaki Vivaldi Nagasaki never vendor never vendor novice vanilla novice vanilla navigate volcano navigate volcano veranda Argentina veranda Argentina"
        ElseIf Which_Para = 9 Then
            RTBoxExerciseText.Text = "win win win man man man what what what meet meet meet worm worm worm mime mime mime Wilma Wilma Wilma Marie Marie Marie where where where miles miles miles mammal mammal mammal window window window meadow marrow meadow marrow wigwam wonder wigwam wonder Moscow Wales Moscow Wales magnet grammar magnet grammar west throw west throw Wallace Maggie Wallace Maggie welcome onward welcome onward minimum utmost minimum utmost winter jewel winter jewel Manila Waldorf Manila Waldorf maestro snowman maestro snowman wallet lowland wallet lowland muddle flamingo muddle flamingo walnut flower walnut flower maritime rummage maritime rummage wonderful news wonderful news Monica William Monica William windmill fowl windmill fowl murmur oatmeal murmur oatmeal wharf jigsaw wharf jigsaw million gimmick million gimmick Matthew midweek Matthew midweek melted Watermelon melted Watermelon"
        ElseIf Which_Para = 10 Then
            RTBoxExerciseText.Text = "pea pea pea quit quit quit picks picks picks quill quill quill Power Power Power Quick Quick Quick equip equip equip plaque plaque plaque opaque opaque opaque pulp pulp pulp quest quest quest prepare prepare prepare quick quick quick Panama Panama Panama Quito Quito Quito question request question request pompous octopus pompous octopus quite unique quite unique peppers grapes peppers grapes queen etiquette queen etiquette Phillip Quinn Phillip Quinn paprika soap paprika soap quilt masque quilt masque pineapple peach pineapple peach aquarium liquid aquarium liquid proof ripple proof ripple squid technique squid technique PVC Qatar PVC Qatar frequent mosquito frequent mosquito progress report progress report quick croquet quick croquet plump sapphire plump sapphire parquet picture parquet picture applique piquant applique piquant"
        ElseIf Which_Para = 11 Then
            RTBoxExerciseText.Text = "but but but yet yet yet Bye Bye Bye You You You busy busy busy year year year berry berry berry yodle yodle yodle maybe maybe maybe babble babble babble yours yours yours baby baby baby yellow yellow yellow Byron Byron Byron Yvette Yvette Yvette yesterday dynasty yesterday dynasty baboon oboe baboon oboe your royalty your royalty beetle lullaby beetle lullaby Yale Broadway Yale Broadway blue mobile blue mobile yoghurt dairy yoghurt dairy brush clobber brush clobber yoga fluency yoga fluency barrel jumble barrel jumble Burgundy Yukon Burgundy Yukon black bike black bike yatch twenty yatch twenty beach tribe beach tribe yearly today yearly today Byron Bay Byron Bay Yves Young Yves Young big beautiful big beautiful yet wavy yet wavy yearbook byte yearbook byte eyebrow abyss eyebrow abyss"
        ElseIf Which_Para = 12 Then
            RTBoxExerciseText.Text = "jazz jazz jazz fox fox fox zero zero zero wax wax wax dozen dozen dozen mixup mixup mixup buzzer buzzer buzzer annex annex annex Zaire Zaire Zaire Xerxes Xerxes Xerxes sixty sixty sixty jazzy jazzy jazzy tuxedo tuxedo tuxedo zircon zircon zircon pixel pixel pixel extreme extreme extreme amazing blizzard amazing blizzard Zanzibar Xavier Zanzibar Xavier flexible fixature flexible fixature azure bazaar azure bazaar exact lexicon exact lexicon citizen lizard citizen lizard Zurich Xylophone Zurich Xylophone luxury mixture luxury mixture sixteen pizzas sixteen pizzas syntax complex syntax complex ozone puzzle ozone puzzle excuse deluxe excuse deluxe mezzo nozzle mezzo nozzle explain hexagon explain hexagon Belize Xavier Belize Xavier drizzle affix drizzle affix influenza luxury influenza luxury"
        End If

        ' Counts words with the same Span walk the key handler uses, so TotalWords matches the
        ' number of targets the user will be given. Example: "as as as" gives spans 0–2, 3–5 and
        ' 6–8, so three words.
        Do While SelectionStart1 < Len(RTBoxExerciseText.Text)
            RTBoxExerciseText.SelStart = SelectionStart1
            RTBoxExerciseText.Span(" ", True, True)
            SelectionEnd1 = RTBoxExerciseText.SelStart + RTBoxExerciseText.SelLength
            RTBoxExerciseText.SelLength = SelectionEnd1 - SelectionStart1
            SelectionStart1 = SelectionEnd1 + 1
            TotalWords = TotalWords + 1
        Loop
        ' The counting loop left SelectionStart1 past the end of the text. These lines return
        ' every pointer and count to the start of the drill.
        RTBoxExerciseText.SelStart = 0
        SelectionStart1 = 0
        SelectionStart1 = 0
        SelectionStart2 = 0
        TotalRightWords = 0
        exityes = 0
        ' Highlights the first target in blue before any key is pressed. The first space press
        ' then measures that same word again.
        If SelectionStart1 < Len(RTBoxExerciseText.Text) Then
            RTBoxExerciseText.SelStart = SelectionStart1
            RTBoxExerciseText.Span(" ", True, True)
            SelectionEnd1 = RTBoxExerciseText.SelStart + RTBoxExerciseText.SelLength
            RTBoxExerciseText.SelColor = RGB(0, 0, 255)
        End If
        Me.MdiParent = MainMDIForm
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

    Private Sub WordDrillForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        PlaceTheFormInCenter(MainMDIForm, Me)
        ' The clock counts from the first activation of this form, when the timer starts, not
        ' from when the form was loaded.
        If Not Timer1.Enabled Then
            Timer1.Enabled = True
            StartTime = Now
        End If
    End Sub


    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Close()
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()

    End Sub

    ''' <summary>
    ''' Returns to MenuForm under MainMDIForm before closing, the same way cancelling does.
    ''' </summary>
    Private Sub BtnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the elapsed-time text on each tick from StartTime. The results go into TimeUsed and
    ''' TimeUsedInMinutes, which BtnNext divides by.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Hrs As String
        Dim Mins As String
        Dim Secs As String

        CurrentTime = Now

        ' Each part is zero-padded to two digits, so 5 becomes "05" while 12 stays "12".
        If (CurrentTime - StartTime).Hours.ToString.Trim.Length = 1 Then
            Hrs = "0" & (CurrentTime - StartTime).Hours.ToString
        Else
            Hrs = (CurrentTime - StartTime).Hours.ToString
        End If
        If (CurrentTime - StartTime).Minutes.ToString.Trim.Length = 1 Then
            Mins = "0" & (CurrentTime - StartTime).Minutes.ToString
        Else
            Mins = (CurrentTime - StartTime).Minutes.ToString
        End If
        If (CurrentTime - StartTime).Seconds.ToString.Trim.Length = 1 Then
            Secs = "0" & (CurrentTime - StartTime).Seconds.ToString
        Else
            Secs = (CurrentTime - StartTime).Seconds.ToString
        End If

        TimeUsed = Hrs & ":" & Mins & ":" & Secs
        ' Fractional minutes. Example: 00:02:30 gives 2.5.
        TimeUsedInMinutes = (CDbl(Hrs) * 60) + CDbl(Mins) + (CDbl(Secs) / 60)

        ' Sets a floor of one minute. A 20-second run, 0.33 minutes, is scored as one minute,
        ' which keeps speeds from being inflated by a small divisor and keeps the divisor nonzero
        ' once a tick has run.
        If TimeUsedInMinutes < 1 Then
            TimeUsedInMinutes = 1
        End If

        LblTimeUsed.Text = TimeUsed
    End Sub

    ''' <summary>
    ''' Ends the drill and computes the scores. The typed box is walked word by word with the same
    ''' Span method, reusing SelectionStart1 and SelectionEnd1 as pointers since the drill is over.
    ''' </summary>
    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        SelectionStart1 = 0
        Do While SelectionStart1 < Len(RTBoxExerciseType.Text.Trim)
            RTBoxExerciseType.SelStart = SelectionStart1
            RTBoxExerciseType.Span(" ", True, True)
            SelectionEnd1 = RTBoxExerciseType.SelStart + RTBoxExerciseType.SelLength
            RTBoxExerciseType.SelLength = SelectionEnd1 - SelectionStart1
            SelectionStart1 = SelectionEnd1 + 1
            TotalTypedWords = TotalTypedWords + 1
        Loop

        ' Int truncates rather than rounds. Example: 45 typed and 40 right over 2.5 minutes give
        ' 18 wpm gross and 16 wpm net, and accuracy Int(40 / 45 * 100) = 88 %.
        GrossSpeed = Int(TotalTypedWords / TimeUsedInMinutes).ToString + " wpm"
        NetSpeed = Int(TotalRightWords / TimeUsedInMinutes).ToString + " wpm"
        ' With no typed words the accuracy division would have a zero divisor, so a fixed "0 %" is
        ' used instead.
        If TotalTypedWords < 1 Then
            Accuracy = "0 %"
        Else
            Accuracy = Int(TotalRightWords / TotalTypedWords * 100).ToString + " %"
        End If
        ' The scores are left in GrossSpeed, NetSpeed and Accuracy rather than on this form, which
        ' closes right after ResultForm is shown as a child of MainMDIForm.
        ResultForm.MdiParent = MainMDIForm
        ResultForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Leaves without scoring and returns to MenuForm. Escape in the typing box arrives here too,
    ''' through PerformClick.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub
End Class
