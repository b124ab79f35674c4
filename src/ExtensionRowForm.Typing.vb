' Runs a typing drill: Load puts one of twelve fixed passages, picked by Which_Para, into a rich
' text box, and each keystroke is checked against the first character still left in that box. A
' correct key strips that character, marks the key for the next one and shows a progress picture
' in steps of ten percent. A wrong key resets every key picture, then marks both the expected key
' and the typed key. Keys reach the form through a button moved off-screen that Activated focuses,
' or through the on-screen key buttons; both handlers share the box text, the counters and the
' flags start and endnow. ClearKey restores the default key pictures and runs before new marks are
' drawn.
Partial Public Class ExtensionRowForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets each on-screen key button to the picture on the button of the same name on
    ''' ImageCollectionForm1, wiping any picture set on it since. Load does not call it, so on first
    ''' display the buttons keep their designer pictures. It runs when the passage is used up,
    ''' before the marks after a wrong key, and from BtnTemp_Enter when start is 1. A new key button
    ''' needs a line here, a matching button on ImageCollectionForm1 and an entry in the Handles
    ''' list of AnyButton_KeyPress.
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

        ' Modifier and system keys are reset as well, so no picture set on them lasts past a call.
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
    ''' Sets up one run: picks the passage, records its length as the fixed target, marks the first
    ''' key to type, and attaches and centres the form in MainMDIForm.
    ''' </summary>
    Private Sub ExtensionRowForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' CreateFont builds a 35-point regular face from the Times font file in the Fonts folder
        ' beside the program. The same call is made again once the passage is in place.
        RTBoxExerciseText.Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 35, FontStyle.Regular, GraphicsUnit.Point)
        ' With start at 0, BtnTemp_Enter does nothing. With endnow at 0, both keystroke handlers
        ' check input.
        start = 0
        endnow = 0

        ' Any Which_Para value outside 1 to 12 leaves the box with whatever text it already held,
        ' and the rest of Load works on that text. Passages 1 to 4 are lowercase, while later ones
        ' mix capitals and punctuation.
        If Which_Para = 1 Then
            ' Home-row drill built from a s d f j k l and the semicolon, mostly in four-character
            ' groups typed twice. It ends with a space, so that trailing space must be typed too.
            RTBoxExerciseText.Text = "ajja ajja akka akka alla alla a;;a a;;a jaaj jaaj jssj jssj jddj jddj jffj jffj skks skks dlld dlld djjd djjd f;;f f;;f asjk asjk asl; asl; dfl; dfl; dfjk dfjk jasd jasd ksdf ksdf fjkl fjkl dkl; dkl; laks laks jd;f jd;f sjal sjal akf; akf; ldaj ldaj ;akd ;akd jfds jfds kdsa kdsa ;saf ;saf lfda lfda ajk; ajk; fl;j fl;j kaks kaks ldlf ldlf ajaf ajaf sksl sksl akfl akfl sjd; sjd; ;dfj ;dfj jald jald falk dsas falk dsas alsa dafa alsa dafa lkd; asfa lkd; asfa daja jada daja jada kala sall kala sall alas fall alas fall ;aka flak ;aka flak salk fas; salk fas; "
        ElseIf Which_Para = 2 Then
            RTBoxExerciseText.Text = "all lads sell dill salad alike silas sal feels sad jeff likes sea lakes fields lila jade is fake said kafka eddie likes lilies daisies elsie leads jill fiji seaside jill sees eddie aside leslie all see aidless lassie is sad feed lassie adelia lassie is fed said adelia laddies lasses like daisies idle deeds fill seasides fiddledeedee said all lasses fiddledeedee said laddies lasses lads like sea life lake life sea life lakeside all kids like added deeds dad jeff sees eddie is safe a fled flee is a fake idea i see falsified deals said jeff i like ski slides i dislike sidesaddles dad likes kids jake asks if delia likes falafel selfless lads feed lassie leslie assesses ideal deeds kids did see dad as sad selfless deed edifies all daddies"
        ElseIf Which_Para = 3 Then
            RTBoxExerciseText.Text = "sue is a skillful surfer jill likes red daisies rural referrals fill lauderdale deirdre reads false fliers surreal alf surfs as leisure ask russell jessie dear all sulfide jars are full saul susses all deals laura fears fake frauds fred used rake like alfred elsie fusses as allie falls flu is a risk is flu a real risk flu sure is a dreadful risk fluff is real lifelike dusk ursula skied seaside fields adieu dukes adieu earls readers read real ukases"
        ElseIf Which_Para = 4 Then
            RTBoxExerciseText.Text = "todd talks to ross lisa talks to rose rose talks to ross too todd likes oaks like ross likes toast like lisa likes roast does roasted toast taste like toasted roast asks todd deloused terriers are assessed at a roasted food feast rosa rides a tired rooster to a roadside forest feast it is a feast for rookie roosters also for tired roosters rosa likes roadside forest feasts after dessert toads dislike roadside forest feasts as fires result eduardo took a look at leafless koala trees koalas like to eat leaf koalas dislike roots koalas are odorous old stout fat jokers koalas feel like tired fools after koalas fall a foot rosalie likes serious souffle soirees after tutorials tutorials are torture for old editor rosalie editor rosalie likes trout to roll a foot for jokes editor rosalie dislikes fossil loaded lakes rosalie takes trout to a lake at a fort after dark"
        ElseIf Which_Para = 5 Then
            ' From here on passages have capitals and full stops. The handlers compare exact
            ' character codes, so Shift must be held for a capital.
            RTBoxExerciseText.Text = "Asteroids are disastrous for lustrous forests. Floodlit streets are ideal for loiterers like fastidious Fred. A Tudor fort stood for resolute fortitude for Rousseau. Storks told Loretta a toddler is afoot. Loretta likes toddlers a lot. Rose assesses suitor Eduardo as O.K. Toledo daffodils like lakes to flood like Florida lakes oft do. Oaks rose at Fort Stafford for florist Rosa liked oaks a lot. A toad takes off lake Tako after tortoises stole all trout. Iris strode out of a side street to see Fred talk to Tori. Drake likes Solitaire. Solitaire is tedious like a tortoise. Footstool feels isolated for sofas are flirtatious. Tess tolerates Teresa as Teresa tutors Rita. Rita likes Teresa. Teresa stood tied to a tree as Loretta tried to irritate Teresa."
        ElseIf Which_Para = 6 Then
            RTBoxExerciseText.Text = "Carla cuddles carloads of cute cats at roadside circuses. Ducks crossed a seaside street after a streetcar derailed. Caretakers take derelict koalas to a discarded castle. Caterers cook lots of delicious soft carrot cakes. Seafood couscous attracts delicate docile cockatoos. Fierce locusts tortured Clarke after firecrackers let off dust. Cecilia scaled a cliff after a tree fell due to a flock of ducks. Local lecturer lost to loud riotous soccer addicts. Lucille is a couturier, a tailor. Lucille likes red creased skirts. Carol is a curator. Carol likes artistic cases, frescoes, etc. Truckers crisscross across decorated floodlit roads. A fleece jacket is soft, as is a fleece scarf or trousers. Sarcastic Oscar fills suitcase after a secret card is lost. Radical Radcliffe lost red socks at a soccer field. Freckled Frederick feels Cairo cacti are difficult to rescue."
        ElseIf Which_Para = 7 Then
            RTBoxExerciseText.Text = "Doghouses offer good shelter for Lisa's dogs. Carriages full of goat cheese roll through Greg's garage. A Chicago cargo of cogs clogs the carriage. Tasteful Thai tea theft is a theoretical threat. Let's hug, huddled hugs are good after sad acts. Grills are great, said the Scottish girls. Leigh's eight guitars call out across the hushed hall. College graduates get their grades at teacher tutorials. Rich gorgeous actresses hide out at outrageous hotels. Rough rogues reject rises of refrigerated goods. Logistics of logic, that's difficult to figure out. Horace searches for a shortcut to his house. There's a large choice of terrific tutorials to teach. The hat is Roger's, the jacket is Hettie's. Halt right there, hollered the halfhearted harsh guard. Halfhearted guards hate to guard their leaders' loot. Irish horses' coats glitter after the dark clouds clear. Hose the horses off, shouts the horse guide Guthrie. Frogs are forgetful creatures, lectured the teacher. Geckos are so delightful, said the gecko adorer Gil. Go get a galactic gift for Gertrud, orders his father. I got her a galactic gadget as a gift, said the girl. I forgot to get a haircut, said the regretful Roger. The horse is too high, sighs the short little girl. Gothic castle guides go outside as dark clouds drift close."
        ElseIf Which_Para = 8 Then
            RTBoxExerciseText.Text = "Nurturers often vaccinate tired toucans and virtuous vultures. Veronica sits on her verandah listening to Verdi. Did Donald turn seventeen in Toronto? Does Nicholas like vanilla or chocolate sauce? Is the universe infinite? asked Nick. Russell asked for tuna and cheese in his salad. Can rockets land on Venus? Can Saturn sustain life? Nora sells vivacious clothes that are in vogue. Volcanic islands like Vanuatu are nice for a vacation. Is Nora here? No, she is not. She is visiting Vanuatu. Vivian cracked a tough nutshell using a nutcracker. Do rough rivers run through Nicaragua? Nigel and Noreen like to rent action videos and have snacks. Vegetarian Nikolai does not eat crocodile, chicken or veal. I'll have cheese and lettuce on that toast, thanks. Sheila is craving for chocolate, she loves it for dessert. Tristan skates to soccer training in the afternoons. Are Irish folksongs old? Are French folk stories long? Virgil's father said, Don't forget to eat dinner tonight. Nathaniel tied his shoelaces in three econds flat. Did Nadine have a vehicular accident? Is she O.K.? Could I have a glass of soda? It is so refreshing. Viola heard a violin concert in Virginia at the age of five. Keith volunteered to assist doctor Victor at the clinic. Nina ignored the sign and found herself lost in the dark. Shannon and Valerie live in a residential area of Vancouver. Vincent sent a Valentine's card to Natalie. A universal translator is a difficult undertaking. Talkative Catherine takes singing lessons after school. Courageous Nellie caught a snake using an old hat. Sharks are notorious for causing chaos in the sea."
        ElseIf Which_Para = 9 Then
            RTBoxExerciseText.Text = "Whales like to swim in cool waters. That's wonderful news, just magnificent. Who wants to go to the movies tonight? The windmill malfunctioned and the well overflowed. Dangerous mammals like crocodile live in this river. Don't forget to watch out for wild cats out there. I've wanted to visit Mauritius for ever and ever. Magdalena wants to have lasagna at least once a week. Watermelon is so delicious and refreshing. What is the name of the waterfall in Washington? The mouse met with ten more mice in the livingroom. Mind the manners, is often heard from mothers' mouths. Woven mitts are worn in Wichita in winter. Manfred made the wagon fit in the garage. Grandmother dislikes whimsical whistling. Who has stolen our rucksack? Where has it gone? Were there delicious servings at Cassandra's wedding? Isn't it dangerous to go in there? Matthew has well trained muscles. Wholemeal loaves from the cornerstore are wholesome. The storm had shattered the windows of Winifred's house. Isn't that magnificent? admired Michelangelo."
        ElseIf Which_Para = 10 Then
            RTBoxExerciseText.Text = "Petunia proved her point well. Quentin pulled up in a jeep. Princess Penelope quoted poets at an equestrian event. Paolo has great patience with pretentious people. Picasso painted several masterpieces. Squirrels squint in pine trees in Prussia. Patrice patrolled the patio for porcupines past midnight. Quang is such a quiet child. He seems preoccupied. Mosquitoes are pests and can cause some people pain. Pauline saw a squashed squid on the shore after school. The squall caused the square windowpane to fall out. Purple worms in puddles make poor Petra squeamish. Mice squeaked in their holes watching cats pounce. Phil quashed all plans to move to Puerto Rico. Quarantine is used to prevent the spread of diseases. Peter loves pumpkin soup with a sprinkling of sesame seeds."
        ElseIf Which_Para = 11 Then
            RTBoxExerciseText.Text = "Bethany borrowed a beach ball from Barbara. Yolanda loves to have fruit yoghurt for breakfast. Yvette was displeased with her yearbook picture. Watch out for that bike, Bettina yelled out to Yves. Baby boys may grow bigger than baby girls. Busy Broadway actress Yvette borrowed a book from Bill. Betsy's arm broke again. This was the second time already. Boiling water can bubble furiously so be careful. The books by Lewis Carroll are very popular. Do you think there are a lot of yucca plants in Yucatan? Bernadette enjoys all sports, especially badminton. We've not yet seen any baboons eat breadfruit. Did your brother help repair the yellow wall today?"
        ElseIf Which_Para = 12 Then
            RTBoxExerciseText.Text = "Zanzibar is an exotic island next to Tanzania. Computers can be so exasperating sometimes. Beatrix passed the exam with the highest score. Xavier went to an exquisite art exhibition yesterday. Zeke goes to many jazz festivals every summer. The Spanish poet Jimenez has won the Nobel prize. Many lizards have become extinct after excessive hunting. Car exhaust fumes affect the ozone layer in an adverse way. Extreme sports is a mixture of fear and excitement. Lazy lizards exaggerate the excruciating effects of lazing. All insects have exoskeletons say the experts. The lexicon is annexed to explain exact expressions. Some citizens of Zurich visited the bazaars in Zaire. Luxurious beaches of Belize never seize to amaze Xavier."
        End If
        ' TotalCharacters keeps the full passage length as the fixed denominator for Completed.
        ' The box text shrinks as keys are typed, so this is the only record of the starting size.
        TotalCharacters = Len(RTBoxExerciseText.Text)
        ' TotalRightCharacters starts at 0 for the new passage. Nothing in this form resets
        ' TotalTypedCharacters.
        TotalRightCharacters = 0
        ' The exercise text is drawn in black.
        RTBoxExerciseText.ForeColor = Color.Black
        ' Calls CreateFont again with the same file, size, style and unit used at the top of Load,
        ' now that the passage text is in the box.
        RTBoxExerciseText.Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 35, FontStyle.Regular, GraphicsUnit.Point)

        ' Placing BtnTemp 500 pixels above the client area hides it while it can still take focus.
        ' It is the unseen receiver of typed keys, and Activated gives it focus.
        BtnTemp.Top = -500
        ' Asc gives the code of the first character, for example 97 for the "a" that opens passage
        ' 1, and Blue_Key is passed that code. The text must not be empty here, because Asc raises
        ' an error on an empty string.
        Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
        ' The form joins MainMDIForm before it is centred. Activated centres it again on every
        ' return.
        MdiParent = MainMDIForm
        PlaceTheFormInCenter(MainMDIForm, Me)
        which_hand = 1
    End Sub

    ''' <summary>
    ''' Runs when focus moves to the hidden button, as it does from the Focus call in Activated.
    ''' Only when start is 1 does it reset every key picture and mark the key for the current first
    ''' character. Setting start back to 0 makes later focus returns do nothing until start is set
    ''' to 1 again. The box must still hold text, since Asc is applied to its first character.
    ''' </summary>
    Private Sub BtnTemp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTemp.Enter
        If start = 1 Then
            ClearKey()
            Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
            start = 0
        End If
    End Sub

    ''' <summary>
    ''' Handles keys typed while the hidden button has focus. KeyPress is raised only for keys that
    ''' produce a character, so Shift, Ctrl or Alt pressed alone never arrive here. Each press adds
    ''' one to TotalTypedCharacters, right or wrong and even after endnow leaves 0; only while
    ''' endnow is 0 is the key checked.
    ''' </summary>
    Private Sub BtnTemp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BtnTemp.KeyPress
        TotalTypedCharacters = TotalTypedCharacters + 1
        If endnow = 0 Then
            ' textlen is the length before removal, used just below to keep all but the first
            ' character.
            textlen = Len(RTBoxExerciseText.Text)
            ' Exact code comparison: typing "t" when the box starts with "T" takes the wrong-key
            ' branch. Backspace arrives as code 8 and Enter as 13, which no passage contains, so
            ' they count as wrong keys and undo nothing.
            If Asc(e.KeyChar) = Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)) Then
                ' Right(text, textlen - 1) drops the first character, so "ajja ajja" becomes "jja
                ' ajja". The box always holds only what is still to be typed, and its first
                ' character is the next target.
                RTBoxExerciseText.Text = Microsoft.VisualBasic.Right(RTBoxExerciseText.Text, textlen - 1)
                ' After the last character is removed the box is empty and Asc would fail on it,
                ' so all key pictures are reset instead of marking a next key.
                If Len(RTBoxExerciseText.Text) > 0 Then
                    Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
                Else
                    ClearKey()
                End If
                ' The right count comes from the remaining length, not a running tally. A
                ' 400-character passage with 100 left gives 300.
                TotalRightCharacters = TotalCharacters - Len(RTBoxExerciseText.Text)
                ' With 300 of 400, the ratio times 100 is 75, which selects ProgressGraph70. CInt
                ' rounds halves to even, so 1 of 8 gives 12.5, which becomes 12. With 996 of 1000,
                ' 99.6 rounds to 100, and the full picture shows while 4 characters remain.
                Completed = CInt((TotalRightCharacters / TotalCharacters) * 100)
                ' The first threshold that Completed reaches wins, so each picture covers a band
                ' of ten. For example, 59 shows ProgressGraph50 and 9 shows ProgressGraph00, all
                ' taken from ImageCollectionForm3.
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
            Else
                ' The box is not shortened, so the same character is asked for until it is typed.
                ' ClearKey runs before Blue_Key and WrongKey, so whatever pictures those two calls
                ' set are not wiped. The expected key is marked again from the unchanged first
                ' character, and WrongKey receives the code of the key actually pressed.
                Check_End()
                ClearKey()
                Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
                WrongKey(Asc(e.KeyChar))
            End If
            ' Check_End runs after every checked key, so a wrong key calls it twice: once before
            ' the pictures are reset and once here.
            Check_End()
        End If
    End Sub

    ''' <summary>
    ''' Same scoring as BtnTemp_KeyPress, wired to the KeyPress of each button that ClearKey resets.
    ''' A key is therefore scored alike when focus has moved from the hidden button to a key button,
    ''' for example after a click. The two handlers duplicate each other, so a change to one must be
    ''' made to the other.
    ''' </summary>
    Private Sub AnyButton_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BtnQ.KeyPress, BtnW.KeyPress, BtnE.KeyPress, BtnR.KeyPress, BtnT.KeyPress, BtnY.KeyPress, BtnU.KeyPress, BtnI.KeyPress, BtnO.KeyPress, BtnP.KeyPress, BtnA.KeyPress, BtnS.KeyPress, BtnD.KeyPress, BtnF.KeyPress, BtnG.KeyPress, BtnH.KeyPress, BtnJ.KeyPress, BtnK.KeyPress, BtnL.KeyPress, BtnColon.KeyPress, BtnZ.KeyPress, BtnX.KeyPress, BtnC.KeyPress, BtnV.KeyPress, BtnB.KeyPress, BtnN.KeyPress, BtnM.KeyPress, BtnLessThan.KeyPress, BtnGreaterThan.KeyPress, BtnQueMark.KeyPress, BtnTiled.KeyPress, Btn1.KeyPress, Btn2.KeyPress, Btn3.KeyPress, Btn4.KeyPress, Btn5.KeyPress, Btn6.KeyPress, Btn7.KeyPress, Btn8.KeyPress, Btn9.KeyPress, Btn0.KeyPress, BtnMinus.KeyPress, BtnPlus.KeyPress, BtnPipe.KeyPress, BtnBS.KeyPress, BtnQuot.KeyPress, BtnTab.KeyPress, BtnCaps.KeyPress, BtnLeftShift.KeyPress, BtnRightShift.KeyPress, BtnLeftCtrl.KeyPress, BtnLeftAlt.KeyPress, BtnRightCtrl.KeyPress, BtnRightAlt.KeyPress, BtnLeftWindow.KeyPress, BtnRightWindow.KeyPress, BtnContextMenu.KeyPress, BtnSpace.KeyPress, BtnEnter.KeyPress, BtnLeftBress.KeyPress, BtnRightBress.KeyPress
        TotalTypedCharacters = TotalTypedCharacters + 1
        If endnow = 0 Then
            textlen = Len(RTBoxExerciseText.Text)
            If Asc(e.KeyChar) = Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)) Then
                ' Both handlers read and shorten the same box, so removing a character here also
                ' moves the target for BtnTemp_KeyPress.
                RTBoxExerciseText.Text = Microsoft.VisualBasic.Right(RTBoxExerciseText.Text, textlen - 1)
                If Len(RTBoxExerciseText.Text) > 0 Then
                    Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
                Else
                    ClearKey()
                End If
                ' Same derivation as in BtnTemp_KeyPress: passage length minus what is left, then
                ' CInt of the percentage with halves rounded to even.
                TotalRightCharacters = TotalCharacters - Len(RTBoxExerciseText.Text)
                Completed = CInt((TotalRightCharacters / TotalCharacters) * 100)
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
            Else
                ' As in BtnTemp_KeyPress, the passage is left intact and the pictures are reset
                ' before the expected and typed keys are marked.
                Check_End()
                ClearKey()
                Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
                WrongKey(Asc(e.KeyChar))
            End If
            Check_End()
        End If
    End Sub

    ''' <summary>
    ''' Activated fires each time the form regains focus in the MDI parent, not just once.
    ''' Everything here but the start of the clock repeats on each return.
    ''' </summary>
    Private Sub ExtensionRowForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Activated runs on each return to the form inside the MDI parent, so the form is centred
        ' again every time, not only on first display.
        PlaceTheFormInCenter(MainMDIForm, Me)
        ' The start time is taken only when the timer first starts, so timing keeps running across
        ' returns to the form.
        If Not Timer1.Enabled Then
            Timer1.Enabled = True
            StartTime = Now()
        End If
        ' Returns focus to the hidden button so typed keys reach BtnTemp_KeyPress. When focus
        ' actually moves to it, BtnTemp.Enter is raised, which acts only if start is 1.
        BtnTemp.Focus()
    End Sub

    ''' <summary>
    ''' MenuForm is attached to the same MDI parent and shown before this form closes, so the menu
    ''' is displayed as this drill closes.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub


End Class
