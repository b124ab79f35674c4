''' <summary>
''' Runs a paragraph typing drill: the load handler picks one of twelve fixed paragraphs, counts its
''' words and highlights the first one, then each Space typed in the lower box checks the typed word
''' against the highlighted word. Both boxes are walked with the same pattern: place the caret at a
''' word's start offset, let Span extend the selection to the next space, and step one past that
''' space to reach the next word. Correct words raise the progress picture, wrong ones are painted
''' red, and finishing the last word presses BtnNext. A timer keeps the elapsed time, and BtnNext
''' turns the counters and that time into speed and accuracy before opening ResultForm.
''' </summary>
Public Class ParagraphDrillForm
    'Public Declaration For Progress Bar
    Dim fstart As Integer
    ''' <summary>
    ''' Number of space-separated words in the exercise paragraph, counted once in the load handler;
    ''' the denominator for the progress percentage.
    ''' </summary>
    Dim TotalWords As Long = 0
    ''' <summary>
    ''' Words typed exactly right so far; it drives the progress picture and becomes the net speed
    ''' and accuracy in BtnNext.
    ''' </summary>
    Dim TotalRightWords As Long = 0
    ''' <summary>
    ''' Filled only by BtnNext's recount of the typed box, so it stays at its starting value during
    ''' the drill.
    ''' </summary>
    Dim TotalTypedWords As Integer = 0
    ''' <summary>
    ''' Percentage of the paragraph's words typed correctly, from 0 to 100, used only to choose the
    ''' progress picture.
    ''' </summary>
    Dim Completed As Integer = 0
    ''' <summary>
    ''' Set again on first activation, so the value given here is replaced before the timer reads
    ''' it.
    ''' </summary>
    Dim StartTime As DateTime = Now
    Dim CurrentTime As DateTime
    ''' <summary>
    ''' Offset of the current word's first character in the exercise box; moves one past the word's
    ''' end after each Space.
    ''' </summary>
    Dim SelectionStart1 As Long = 0
    ''' <summary>
    ''' Offset just past the current exercise word, taken from the Span selection's start plus its
    ''' length.
    ''' </summary>
    Dim SelectionEnd1 As Long
    ''' <summary>
    ''' Offset in the typing box where the word now being typed begins; used to select that word for
    ''' comparison.
    ''' </summary>
    Dim SelectionStart2 As Long = 0
    Dim SelectionEnd2 As Long
    Dim SelectionStart3 As Long = 0
    ''' <summary>
    ''' The word just taken from the typing box, compared as text with the highlighted exercise
    ''' word.
    ''' </summary>
    Dim yourword As String
    ''' <summary>
    ''' Set to 1 once the last exercise word has been checked; the key handler then presses BtnNext.
    ''' </summary>
    Dim exityes As Integer
    'End Public Declaration For Progress Bar

    Public Sub ClearKey()
        ' Copies each key image from the same-named button on ImageCollectionForm1, so every key
        ' listed here returns to that form's picture; the load handler calls this before the drill
        ' starts.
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

    Private Sub ParagraphDrillForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The font is read from Fonts\times.ttf under the application folder through CreateFont,
        ' so both boxes show the paragraph and the typing at the same 20-point size.
        RTBoxExerciseText.Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 20, FontStyle.Regular, GraphicsUnit.Point)
        RTBoxExerciseType.Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 20, FontStyle.Regular, GraphicsUnit.Point)

        RTBoxExerciseText.ForeColor = Color.Black
        ' This green is the colour for new typing; the key handler sets it again at the caret
        ' after each word, so text typed after a red word does not come out red.
        RTBoxExerciseType.ForeColor = Color.FromArgb(79, 166, 0)

        ' Both boxes are emptied first, so a Which_Para outside 1 to 12 leaves the exercise text
        ' empty.
        RTBoxExerciseText.Text = Nothing
        RTBoxExerciseType.Text = Nothing

        RTBoxExerciseText.Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 20, FontStyle.Regular, GraphicsUnit.Point)
        RTBoxExerciseType.Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 20, FontStyle.Regular, GraphicsUnit.Point)

        ' Resets the on-screen keyboard pictures before the drill starts.
        ClearKey()
        'Typing paragraph
        If Which_Para = 1 Then
            RTBoxExerciseText.Text = "add ads dad dad as sad alas sad ada dallas lads dadaa all fall alfalfa jaffa salad flask lass asks lads salad salsa lada lalalaa alaska flasks fall likes seals sleek as silk fiji fields aid all feels adelia sail idle alkali seas said eddie feed delia alfalfa seed sadie dad likes ideal dada fads leased sidesaddle slid like a slide skilled jeff did lessee a deal diseased sessile flake like jade add alfalfa seeds salad leafs fake lifelike flake did fall leek field lessee lies idle assess sleek jade flasks ida adelia likes skilled sea seals sea dike side did flake leila filled a jade salad flask jessie a jade lass fled seaside fields life like isis is as sleek as silk is kaskaskia seaside asked silas a lad kissed a sad lass"
        ElseIf Which_Para = 2 Then
            RTBoxExerciseText.Text = "ed likes seals sleek as silk fiji fields aid all feels adelia sail idle alkali seas said eddie feed delia alfalfa seed sadie dad likes ideal dada fads leased sidesaddle slid like a slide skilled jeff did lessee a deal diseased sessile flake like jade add alfalfa seeds salad leafs fake lifelike flake did fall leek field lessee lies idle assess sleek jade flasks ida adelia likes skilled sea seals sea dike side did flake leila filled a jade salad flask jessie a jade lass fled seaside fields life like isis is as sleek as silk is kaskaskia seaside asked silas a lad kissed a sad lass"
        ElseIf Which_Para = 3 Then
            RTBoxExerciseText.Text = "alaska fall dusk falls dark fall suds lull lakes alaska fall air is real fair drue reads safari referrals lusaka safaris are rare sees drue lusaka airfares are dear assesses dale lads see leafs use red rakes lasses use auld rakes as usual alas all are skillful rake users ladies dare fred fred fears a fraud flees far deirdre sees fred is real afraid dreadful deal feels freddie elsie uses a radar allie elsie sal see full fields all see fields are usual rural dill fields all fluff falls as a ruff falls as a ruff falls all fluff falls if fluff falls is ruff all ralf sees fairs are real lifelike said laura laura feels fairs are like real life if fairs are lifeless dull laura sees red real fakirs did surreal jujus fake fakirs fled as usual dark jujus are dull frauds said luke"
        ElseIf Which_Para = 4 Then
            RTBoxExerciseText.Text = "julie stokes soulful seafood serious seafood is tasteful tells julie julie offers a seafood feast for all a tailor tattoos toads toledo tortoises tire a tattooed sailor sailor takes tortoises to see tattooed toads florist dolores likes floral feasts laura offers a floral feast to riotous todd floods are disastrous affairs for all florists dolores likes dollars as joel likes jokes old sofie is sure to like sofa siestas elliot likes distasteful trousers to deteriorate disastrous floods took out all tired dodos all isolated tortoises like deforested areas toolkits are ideal for fastidious tailors sofia rotates seafood for safe results sodas are full of taste just as loretta likes roasted roosters taste of oilseed or seafood lou defrosts a lot of food for susie louisa falls off a saddle at roadside otto sees otters eat lots of trouts after floods oil soaks solid studio stereo sets trust us juliette floods are rare disasters loud lou adores rodeo stories told out loud susie feels sad as rodeo is rerouted to toledo"
        ElseIf Which_Para = 5 Then
            RTBoxExerciseText.Text = "It is late. Kate strolls out of a dark forest. Kate took a leaf for Dad. Kate also took a daffodil for Flor. Lara eats dates. Lara likes to eat dates as dates taste like toffee. Lara likes toffee a lot. Steffie jostles Joel after Ella falls off a desk. After fall Ella is O.K. after all. It is a relief for Joel. Elisa talked to Elliot after Todd. Todd talked to Lisa after Elisa. Elliot talked to Elisa said Todd to Lisa. Ross is a studious editor. Rosa is a serious florist. Ross likes Rosa as serious florists are rare. Rosa likes Ross too. Lottie forklifted desks out of a Loire fort. Lottie used a forklift to lift desks. Lottie likes lifts. Lottie likes forks too. Lottie dislikes forklifts."
        ElseIf Which_Para = 6 Then
            RTBoxExerciseText.Text = "Susie likes soda, cocoa, tea, coffee, juice, etc. Susie likes cookies too. It suits Susie to cook decorated cocoa cookies for all. Clocks tick tic tac. Oscar tries to trick clocks to tick faster. Ticks of clocks are still static detects Oscar. It is difficult to force clocks to tick faster. Actresses like to cackle at ridiculous circus acts at recess. All see ridiculous acts are a real riot. To cackle at circus acts at recess is cool too. Cecil likes to taste cafeteria cakes after classical classes. Decorated cafeteria cakes are delicious. Cakes are a classic case of cafeteria success assures Cecil. Floods cut off roads to Cork. Julius is lost. Jessica is scared. Julius lucks out, Jessica locates Julius after roads to Cork are dried out. Curious Rick flies to Colorado. Aircraft foodcarts are terrific for discreet feasts. Rick decides to take coffee, crackers, cake. Luscious treat for Rick."
        ElseIf Which_Para = 7 Then
            RTBoxExerciseText.Text = "Look, I'll hug a herd of hedgehogs. I hugged a herd of huge hedgehogs. The herd of hedgehogs I hugged crossed a hot harsh street. That's a herd of hotheaded hedgehogs, declared Hugo. Dogs like to dig dirt. The dogs there are dutiful dirt diggers too. It looks like dogs that dig a lot of dirt could dig a dugout. There's a huge dugout, shouts Gil, result of hectic digger dogs' deeds. Giggle girls got gleeful giraffes as gifts. Girls' gift giraffes like to giggle at gruff gorilla gladiators. That's a lot of laughs, declare the gorillas. I like chocolate, said Garfield, chocolate tastes great. Let's go get a huge chocolate cake, suggests Garfield. All agree that a great chocolate cake is a good idea. It's is short for it is. That's is short for that is. Fridge is short for refrigerator. There are others too. Roger is a good lad though rigid. Leigh is just a rascal. Leigh is lighthearted, she likes to luge. Leigh takes Roger to the hills. Look our Roger, shouts Leigh, the luge hits the highest hill fast."
        ElseIf Which_Para = 8 Then
            RTBoxExerciseText.Text = "Shane and Victoria are going to travel around the USA. Is Tallahassee, Florida, a nice location to see? Shane asked. Is Vancouver, Canada, near Nashville? checked Victoria. The Nile is a long river in Africa. Is it the longest river on earth? The Rhine is another river. Is it in Africa too? No, it's not. Did Voltaire have a large house located near the river Rhine? He could have had a house near the Nile or the Rhine. Did Luke get good grades in high school? asked Lara. Sure he did, said Vera. He got A's in all his classes. Is he glad that he is valedictorian of our school's graduating class? the girls thought. Did she read our letter? George asked doctor's assistant Dante. No, as the doctor is not here. She is at a conference in Dover. Can I leave a note? Sure, she should return soon, Dante ventured. Donna had left a note for David in the kitchen. The note said, Call or leave a note if I need to get food for tonight. David thought, Should I call her and ask for tuna salad? Donna drives around a lot so David called her at the van."
        ElseIf Which_Para = 9 Then
            RTBoxExerciseText.Text = "Marie walked into the warm kitchen to find the waffle iron on fire. Wallace's waffles were charred. Wallace had gone to look for marmalade to go with his waffles. Wallace was shocked to find the house full of smoke. Jamaica has gorgeous waterfalls and stunning sunsets. Holland has windmills and different soft cheeses. Malawi has millions of animals such as rhinos, giraffes and lions. Mongolia has some grassland and a large desert. First, Sam wanted to work in a winemakers' warehouse. Then he wanted to work as a lifeguard. Sam's friend Neal is a firefighter and Sam discovered he wanted do that too. So Sam now fights fire in Milan. Maggie is a watchmaker. Maggie makes all kinds of watches. Most watches she makes are gold or silver. Oh how delicate and detailed these watches are admires a customer. I would just love to own one of these. Owen and Rachel miscalculated the length of the drive from Kansas to California. Owen took a wrong turn and wondered, Where does this road go? In the end it did not matter as there was no rush."
        ElseIf Which_Para = 10 Then
            RTBoxExerciseText.Text = "Teresa decided to pick some peaches from the peach tree in her garden. She planned to make a peach and pecan pie for when her parents came to visit. Paolo had moved to Winnipeg to work on a quail fossil project. Paolo has studied quails for a long time. Petunia, had made quilt that she had passed on to Penelope. Penelope would like to learn quilting too. She asked Petunia, the most qualified and pleasant teacher, to show her how to make a classic quilt. Quentin and April have a cafe in Japan. The walls are green, the furniture white and all the lamps red. The place looks quite cool. The cafe is closed at the present time as an earthquake caused some damage to it. Miranda works at a quaint antique shop. One morning a customer wanted a quill. Quills were used for writing in the Middle Ages. Miranda hadn't seen quills in the shop, however, she had a quick look around just to check. Spencer was at the aquarium with Jacqueline when he spotted Quentin, an acquaintance from work, near the squid tank. Quentin was quick to tell them that squids often came from equatorial waters."
        ElseIf Which_Para = 11 Then
            RTBoxExerciseText.Text = "Britney visited the Bahamas in September last year. It was one of the best holidays she had ever been on. In the Bahamas, Britney spent a lot of time on the beach playing beach volleyball. In the trophics, it is very likely you'll hear bullfrogs' croak. Bullfrogs can make a lot of ballyhoo in the evenings but that does not bother many people. Eucalyptus trees are very common in Australia. Koalas love to eat their leaves everyday. The scent of eucalyptus trees has become very popular, you can even buy chewing gum and candy that tastes like eucalyptus. Abigail was born in Albuquerque. They moved to Malaysia when she was a baby but now Abigail is back in Albuquerque for an aerobics competition. Abigail has battled her way into the Aerobics World Championships. Annabel and Andy have their wedding anniversary in May. This year they are having a big party. Andy booked a swanky restaurant and Annabel ordered a pyramid shaped cake as they honeymooned in Egypt. Sylvester plays in the Sydney Symphony Orchestra. He is a percussionist and he likes the sound of cymbals. He has to practice at least once every day. Being a musician is not always easy."
        ElseIf Which_Para = 12 Then
            RTBoxExerciseText.Text = "The exact time of arrival of the group in Tanzania was seven in the morning. Elizabeth was at the airport of Dar es Salaam, expecting to meet her colleagues. Elizabeth and her scientist friends were going to begin excavations of an ancient city on the island of Pemba close to Zanzibar. Elizabeth was very excited about the work they were about to undertake. Zanzibar had been along important trade routes for centuries and she was hoping they could have an exhibition of their findings after a year or so. Elizabeth's team did exemplary work. They were excavating in the vicinity of Kizimkazi. The team found several interesting artifacts, among them were statues dressed in clothes with a zigzag pattern, strange tablets with patterns of lines and zeros, remnants of huge quantities of maize husks and extremely flexible tent poles. The most amazing and bizarre discovery was a dazzling bronze construction of several dozen chimpanzees climbing up a tree. The tree had long since fallen but had been well preserved in mud. Perhaps the tablets with lines and zeros are even more puzzling. Could ancient societies living on Pemba have had advanced knowledge about, for example, the galaxy? Now, a decade later, sitting in her cozy garden, the breeze infused with the scent of azaleas, Elizabeth looks back at this expedition with fond memories and still ponders the questions presented by the tablets."
        End If
        'For Progress Bar
        While SelectionStart1 < Len(RTBoxExerciseText.Text)
            RTBoxExerciseText.SelStart = SelectionStart1
            ' With negate set to True, Span extends the selection forward over characters not in
            ' the set, so it stops at the next space or at the end of the text.
            RTBoxExerciseText.Span(" ", True, True)
            SelectionEnd1 = RTBoxExerciseText.SelStart + RTBoxExerciseText.SelLength
            RTBoxExerciseText.SelLength = SelectionEnd1 - SelectionStart1
            SelectionStart1 = SelectionEnd1 + 1
            TotalWords += 1
        End While
        ' The counting loop moved the selection and offsets through the whole paragraph, so they
        ' go back to the first word before the drill uses them.
        RTBoxExerciseText.SelStart = 0
        SelectionStart1 = 0
        SelectionStart1 = 0
        SelectionStart2 = 0
        TotalRightWords = 0
        exityes = 0
        'For Color
        If SelectionStart1 < Len(RTBoxExerciseText.Text) Then
            RTBoxExerciseText.SelStart = SelectionStart1
            RTBoxExerciseText.Span(" ", True, True)
            SelectionEnd1 = RTBoxExerciseText.SelStart + RTBoxExerciseText.SelLength
            RTBoxExerciseText.SelColor = RGB(0, 0, 255)
        End If
        ' The form joins MainMDIForm as a child before it is centred, so the centring works in
        ' that parent's area.
        Me.MdiParent = MainMDIForm
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

    ''' <summary>
    ''' Puts focus back on the typing box whenever it is left, which keeps keystrokes going to the
    ''' drill.
    ''' </summary>
    Private Sub RTBoxExerciseType_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        RTBoxExerciseType.Focus()
    End Sub

    Private Sub RTBoxExerciseType_KeyPressEvent(ByVal sender As System.Object, ByVal e As AxRichTextLib.DRichTextEvents_KeyPressEvent) Handles RTBoxExerciseType.KeyPressEvent
        ' Keys.Escape and Keys.Space have the same values as the ASCII codes of those keys, so
        ' keyAscii can be compared with them directly.
        If e.keyAscii = Keys.Escape Then
            ' Escape ends the drill the same way the Cancel button does, returning to the menu
            ' without results.
            BtnCancel.PerformClick()
        End If

        ' Only Space finishes a word; other keys reach the typing box with no checking.
        If e.keyAscii = Keys.Space Then
            ' Once the last word has been checked SelectionStart1 is past the end, so later Spaces
            ' do no checking and change nothing.
            If SelectionStart1 < Len(RTBoxExerciseText.Text) Then
                ' Selects the current exercise word again and greys it, marking it done whether or
                ' not it was typed right.
                RTBoxExerciseText.SelStart = SelectionStart1
                RTBoxExerciseText.Span(" ", True, True)
                SelectionEnd1 = RTBoxExerciseText.SelStart + RTBoxExerciseText.SelLength
                RTBoxExerciseText.SelLength = SelectionEnd1 - SelectionStart1
                RTBoxExerciseText.SelColor = RGB(200, 200, 200)

                ' Selects from where this word began in the typing box up to the next space or the
                ' end; the space being pressed has not been added yet, so this is the typed word.
                RTBoxExerciseType.SelStart = SelectionStart2
                RTBoxExerciseType.Span(" ", True, True)
                yourword = RTBoxExerciseType.SelText

                ' The whole selected typed word must equal the whole exercise word; a missing or
                ' extra character counts as wrong.
                If yourword = RTBoxExerciseText.SelText Then
                    TotalRightWords += 1
                    ' The percentage is rounded by CInt, which rounds halves to even: 1 right out
                    ' of 8 words gives 12.5, stored as 12, and the 10 picture is shown. With 7 out
                    ' of 20 the value is 35 and the 30 picture is chosen.
                    Completed = CInt((TotalRightWords / TotalWords) * 100)

                    ' The checks run from the highest band down, so the first threshold reached
                    ' picks a picture in steps of ten.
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
                    ' The next typed word starts one past the current text, leaving room for the
                    ' space this key press adds after the handler returns.
                    SelectionStart2 = Len(RTBoxExerciseType.Text) + 1
                    RTBoxExerciseType.SelStart = SelectionStart2
                    ' If this word ended at the paragraph's last character the drill is over;
                    ' BtnNext is pressed at the end of the handler, once the typing box has been
                    ' updated.
                    If SelectionEnd1 = Len(RTBoxExerciseText.Text) Then
                        exityes = 1
                    End If
                Else
                    ' A wrong word is painted red over its typed length in the typing box, and the
                    ' start of the next word moves on as it does for a right word.
                    RTBoxExerciseType.SelStart = SelectionStart2
                    RTBoxExerciseType.SelLength = Len(yourword)
                    RTBoxExerciseType.SelColor = RGB(255, 0, 0)
                    SelectionStart2 = Len(RTBoxExerciseType.Text) + 1
                    RTBoxExerciseType.SelStart = SelectionStart2
                    If SelectionEnd1 = Len(RTBoxExerciseText.Text) Then
                        exityes = 1
                    End If
                End If
                ' Protects everything typed so far, so words already checked cannot be edited or
                ' deleted and the saved offsets keep matching the text.
                RTBoxExerciseType.SelStart = 0
                RTBoxExerciseType.SelLength = Len(RTBoxExerciseType.Text)
                RTBoxExerciseType.SelProtected = True

                ' Puts the caret at the end with the green typing colour, so new text is not
                ' protected and not red.
                RTBoxExerciseType.SelStart = Len(RTBoxExerciseType.Text)
                RTBoxExerciseType.SelColor = RGB(79, 166, 0)
                yourword = ""
                ' Steps past the space after the checked exercise word, to the start of the next
                ' one.
                SelectionStart1 = SelectionEnd1 + 1
            End If
            ' Highlights the next exercise word in blue; this runs after the check so the greyed
            ' word and the new target are both shown.
            If SelectionStart1 < Len(RTBoxExerciseText.Text) Then
                RTBoxExerciseText.SelStart = SelectionStart1
                RTBoxExerciseText.Span(" ", True, True)
                SelectionEnd1 = RTBoxExerciseText.SelStart + RTBoxExerciseText.SelLength
                RTBoxExerciseText.SelLength = SelectionEnd1 - SelectionStart1
                RTBoxExerciseText.SelColor = RGB(0, 0, 255)
            End If
        End If
        If exityes = 1 Then
            ' Pressing the Next button reuses its result code, so finishing the last word and
            ' clicking Next do the same work.
            BtnNext.PerformClick()
        End If
    End Sub

    Private Sub ParagraphDrillForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Centres the form again each time it becomes active, as well as at load.
        PlaceTheFormInCenter(MainMDIForm, Me)
        ' StartTime is set only when the timer first starts, so the clock keeps running whenever
        ' the form becomes active again.
        If Not Timer1.Enabled Then
            Timer1.Enabled = True
            StartTime = Now()
        End If
    End Sub

    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnClose.Click
        ' The menu is made an MDI child before Show, so it opens inside the main window before
        ' this form closes.
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Each tick works out hours, minutes and seconds from the time since StartTime and pads
        ' each to two digits, so 5 seconds shows as "05".
        CurrentTime = Now()
        Dim HH, MM, SS As String

        If (CurrentTime - StartTime).Hours.ToString.Trim.Length = 1 Then
            HH = "0" + (CurrentTime - StartTime).Hours.ToString()
        Else
            HH = (CurrentTime - StartTime).Hours.ToString()
        End If
        If (CurrentTime - StartTime).Minutes.ToString.Trim.Length = 1 Then
            MM = "0" + (CurrentTime - StartTime).Minutes.ToString()
        Else
            MM = (CurrentTime - StartTime).Minutes.ToString()
        End If
        If (CurrentTime - StartTime).Seconds.ToString.Trim.Length = 1 Then
            SS = "0" + (CurrentTime - StartTime).Seconds.ToString()
        Else
            SS = (CurrentTime - StartTime).Seconds.ToString()
        End If
        ' TimeUsed holds the text shown in LblTimeUsed; TimeUsedInMinutes is the number BtnNext
        ' divides by.
        TimeUsed = HH & ":" & MM & ":" & SS
        ' The padded strings are converted back to numbers here: "00", "02" and "30" give 0 + 2 +
        ' 0.5 = 2.5 minutes.
        TimeUsedInMinutes = (HH * 60) + (MM) + (SS / 60)
        ' Anything under a minute counts as one minute, so speeds never come from dividing by a
        ' tiny time; a drill done in 20 seconds with 30 words reports 30 wpm.
        If TimeUsedInMinutes < 1 Then
            TimeUsedInMinutes = 1
        End If
        LblTimeUsed.Text() = TimeUsed
    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        ' Counts the typed words with the same space-stepping loop used for the paragraph, reusing
        ' the exercise offsets because the drill has ended; trimming stops a trailing space from
        ' adding a word.
        SelectionStart1 = 0
        While SelectionStart1 < Len(RTBoxExerciseType.Text.Trim)
            RTBoxExerciseType.SelStart = SelectionStart1
            RTBoxExerciseType.Span(" ", True, True)
            SelectionEnd1 = RTBoxExerciseType.SelStart + RTBoxExerciseType.SelLength
            RTBoxExerciseType.SelLength = SelectionEnd1 - SelectionStart1
            SelectionStart1 = SelectionEnd1 + 1
            TotalTypedWords += 1
        End While

        ' Gross speed counts every typed word and net speed only correct ones, each per minute and
        ' cut to a whole number: 40 typed and 36 right in 2.5 minutes give 16 wpm and 14 wpm.
        GrossSpeed = Int(TotalTypedWords / TimeUsedInMinutes).ToString & " " & "wpm"
        NetSpeed = Int(TotalRightWords / TimeUsedInMinutes).ToString & " " & "wpm"

        ' With nothing typed the accuracy is set to 0 %, which avoids dividing by zero; otherwise
        ' 36 right out of 40 typed gives 90 %.
        If TotalTypedWords < 1 Then
            Accuracy = "0" & " " & "%"
        Else
            Accuracy = Int(TotalRightWords / TotalTypedWords * 100).ToString & " " & "%"
        End If
        ' The speed and accuracy strings are ready before ResultForm is shown, and this form
        ' closes after it opens.
        ResultForm.MdiParent = MainMDIForm
        ResultForm.Show()
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Cancel returns to the menu like Close, without working out any results.
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub
End Class
