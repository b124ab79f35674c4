''' <summary>
''' Runs a typing drill: a paragraph picked by Which_Para is shown in one rich text box, and the
''' user retypes it word by word in a second box. On load, the paragraph's words are counted and the
''' first word is highlighted. Each press of the space key then compares the typed word with the
''' highlighted one, greys the source word, turns a wrong typed word red, locks everything typed so
''' far and highlights the next word in blue. Timer1 starts on the first activation and keeps the
''' elapsed time in TimeUsed and TimeUsedInMinutes. When the last word is graded, or Next is
''' clicked, the gross speed, net speed and accuracy go into shared variables and ResultForm is
''' shown; Cancel, Escape and Close return to MenuForm.
''' </summary>
Public Class TextDrillForm

    Dim fstart As Integer
    ''' <summary>
    ''' Number of space-separated words in the exercise text, counted once in the Load handler; it
    ''' is the denominator of the progress percentage.
    ''' </summary>
    Dim TotalWords As Long = 0
    ''' <summary>
    ''' Words whose typed text matched the highlighted source word exactly; it feeds the progress
    ''' graph, the net speed and the accuracy.
    ''' </summary>
    Dim TotalRightWords As Long = 0
    ''' <summary>
    ''' Filled only in BtnNext_Click, by walking the typed box word by word, and used for the gross
    ''' speed and the accuracy.
    ''' </summary>
    Dim TotalTypedWords As Integer = 0
    ''' <summary>
    ''' Progress percentage, the share of correct words among all words in the paragraph, stored as
    ''' an Integer and used to choose one of the eleven graph images.
    ''' </summary>
    Dim Completed As Integer = 0
    ''' <summary>
    ''' Replaced with the current time when Timer1 is first enabled in the Activated handler, so
    ''' timing starts from that point and not from construction.
    ''' </summary>
    Dim StartTime As DateTime = Now
    Dim CurrentTime As DateTime
    ''' <summary>
    ''' Start of the current word in the exercise text; SelectionEnd1 is its exclusive end.
    ''' BtnNext_Click reuses both to walk the typed box.
    ''' </summary>
    Dim SelectionStart1 As Long = 0
    Dim SelectionEnd1 As Long
    ''' <summary>
    ''' Position in the typed box where the word being typed begins; it moves to one past the end of
    ''' the typed text after each graded word.
    ''' </summary>
    Dim SelectionStart2 As Long = 0
    Dim SelectionEnd2 As Long
    Dim SelectionStart3 As Long = 0
    ''' <summary>
    ''' The word the user typed, taken from the typed box when space is pressed and cleared after
    ''' grading.
    ''' </summary>
    Dim yourword As String
    ''' <summary>
    ''' Set to 1 once the word that ends at the very end of the exercise text has been graded; the
    ''' key handler then finishes the drill by clicking Next.
    ''' </summary>
    Dim exityes As Integer

    Private Sub RTBoxExerciseType_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        RTBoxExerciseType.Focus()
    End Sub

    ''' <summary>
    ''' Escape (27) cancels the drill, and space (32) grades the word just typed. Grading happens
    ''' only while SelectionStart1 still lies inside the exercise text, so spaces typed after the
    ''' last word change nothing.
    ''' </summary>
    Private Sub RTBoxExerciseType_KeyPressEvent(ByVal sender As Object, ByVal e As AxRichTextLib.DRichTextEvents_KeyPressEvent) Handles RTBoxExerciseType.KeyPressEvent
        If e.keyAscii = 27 Then
            BtnCancel.PerformClick()
        End If

        If e.keyAscii = 32 Then
            'Now Change the Text
            If SelectionStart1 < Len(RTBoxExerciseText.Text) Then
                ' Span with a space as the character set and negate set to True extends the
                ' selection forward until the next space, so the selection covers exactly the
                ' current source word.
                RTBoxExerciseText.SelStart = SelectionStart1
                RTBoxExerciseText.Span(" ", True, True)
                SelectionEnd1 = RTBoxExerciseText.SelStart + RTBoxExerciseText.SelLength
                ' Resets the selection length from the computed end so the colour change below
                ' covers only this word; the word is greyed to mark it as done, whether or not it
                ' was typed correctly.
                RTBoxExerciseText.SelLength = SelectionEnd1 - SelectionStart1
                RTBoxExerciseText.SelColor = RGB(200, 200, 200)

                ' Now Change the Type 
                RTBoxExerciseType.SelStart = SelectionStart2
                ' The same Span call, run from SelectionStart2 in the typed box, selects the word
                ' typed since the last graded space, and its text is compared with the source
                ' word.
                RTBoxExerciseType.Span(" ", True, True)
                yourword = RTBoxExerciseType.SelText


                ' The comparison is exact and case-sensitive, so "Dakar" typed as "dakar" counts
                ' as wrong.
                If yourword = RTBoxExerciseText.SelText Then
                    TotalRightWords = TotalRightWords + 1
                    ' Example: with 40 words in the paragraph and 12 now right, 12 / 40 * 100 =
                    ' 30, so the branch for 30 or more below shows ProgressGraph30.
                    Completed = (TotalRightWords / TotalWords) * 100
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
                    ' The next typed word starts one past the current end of the typed text, which
                    ' skips the separator added by the space key being handled.
                    SelectionStart2 = Len(RTBoxExerciseType.Text) + 1
                    RTBoxExerciseType.SelStart = SelectionStart2
                    ' If the graded word reached the end of the exercise text, the drill is
                    ' finished; this check is repeated in the wrong-word branch, so the last word
                    ' ends the drill either way.
                    If SelectionEnd1 = Len(RTBoxExerciseText.Text) Then
                        exityes = 1
                    End If
                Else
                    ' Reselects the typed word from its saved start and its own length and colours
                    ' it red, so the user sees which words were wrong.
                    RTBoxExerciseType.SelStart = SelectionStart2
                    RTBoxExerciseType.SelLength = Len(yourword)
                    RTBoxExerciseType.SelColor = RGB(255, 0, 0)
                    SelectionStart2 = Len(RTBoxExerciseType.Text) + 1
                    RTBoxExerciseType.SelStart = SelectionStart2
                    If SelectionEnd1 = Len(RTBoxExerciseText.Text) Then
                        exityes = 1
                    End If
                End If

                ' Marks the whole typed text as protected, so words that were already graded can
                ' no longer be edited and the typed word positions stay in step with
                ' SelectionStart2.
                RTBoxExerciseType.SelStart = 0
                RTBoxExerciseType.SelLength = Len(RTBoxExerciseType.Text)
                RTBoxExerciseType.SelProtected = True
                ' Moves the caret to the end and sets green as the colour for further typing, the
                ' same colour the Load handler gives the typed box.
                RTBoxExerciseType.SelStart = Len(RTBoxExerciseType.Text)
                RTBoxExerciseType.SelColor = RGB(79, 166, 0)
                yourword = ""
                ' Now highlight Next
                SelectionStart1 = SelectionEnd1 + 1
            End If

            ' Highlights the next source word in blue. SelectionStart1 was moved past the space
            ' after the graded word, so this selects the word the user must type next.
            If SelectionStart1 < Len(RTBoxExerciseText.Text) Then
                RTBoxExerciseText.SelStart = SelectionStart1
                RTBoxExerciseText.Span(" ", True, True)
                SelectionEnd1 = RTBoxExerciseText.SelStart + RTBoxExerciseText.SelLength
                RTBoxExerciseText.SelLength = SelectionEnd1 - SelectionStart1
                RTBoxExerciseText.SelColor = RGB(0, 0, 255)
            End If

        End If
        ' Runs after any key press, but exityes is only set while the last word is graded, so the
        ' drill ends on the same space press that grades the final word.
        If exityes = 1 Then
            BtnNext.PerformClick()
        End If
    End Sub

   
    ''' <summary>
    ''' Sets up both boxes, loads the paragraph chosen by Which_Para, counts its words, resets the
    ''' grading state and highlights the first word.
    ''' </summary>
    Private Sub TextDrillForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both boxes use a font file loaded from the Fonts folder beside the application at 30
        ' points, so source and typed words line up at the same size.
        RTBoxExerciseText.Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 30, FontStyle.Regular, GraphicsUnit.Point)
        RTBoxExerciseType.Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 30, FontStyle.Regular, GraphicsUnit.Point)
        RTBoxExerciseText.ForeColor = Color.Black
        RTBoxExerciseType.ForeColor = Color.FromArgb(79, 166, 0)
        RTBoxExerciseText.Text = Nothing
        RTBoxExerciseType.Text = Nothing
        RTBoxExerciseText.Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 30, FontStyle.Regular, GraphicsUnit.Point)
        RTBoxExerciseType.Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 30, FontStyle.Regular, GraphicsUnit.Point)
        If Which_Para = 1 Then
            RTBoxExerciseText.Text = ""
        ElseIf Which_Para = 2 Then
            RTBoxExerciseText.Text = ""
        ElseIf Which_Para = 3 Then
            RTBoxExerciseText.Text = "auld eddie fulfills a surreal ideal real dear idea ie a rare safari allures auld eddie dad fusses as usual as eddie realises ideas i feel afraid said dad safari failure is a risk dad adds a dakar safari is real safe reassures eddie real airfare sale is assured as eddie adjures salesladies auld eddie kisses elsie adieu adieu fair elsie as elsie fusses ie adds deals ideas eddie flies auld eddie dislikes air ride as eddie feels all ill air ride is dull assesses eddie as sad disease eases eddie likes dakar assesses dakar laddies lasses are all lads aussies asks auld eddie add fuel ed all aussie ladies address eddie eddie likes aussies adds fuel as asked lads ladies lasses eddie all see a real dakar safari all safari leaders are real skillful kikujus said aussies auld eddie sees real kudus silk furred deer real silk furred dark red deer see auld eddie dear auld eddie fears real free dark deer eddie flees as auld eddie is afraid dakar safari is a full failure as eddie is real afraid sad leisure failure said safari leader kikujus"
        ElseIf Which_Para = 4 Then
            RTBoxExerciseText.Text = "artist alfred adores florida tastes ie seafood tastes droll sailor ross tailors seafood to florida tastes ross took loud lottie out to a dakota feast toasted seafood tastes like defrosted roasted tossed oats todd sees auroras after riotous florida seafood feast aristotle likes roasted seafood tastes eduardo takes furious lisa to eat soft tofu at a kiosk josef tells jokes to rosa at floodlit roadside fort stairs artist alfred likes defrosted tofu laos lotuses too sailor ross likes aristotle as does furious lisa todd toasts toffee taoist sailor roasts soft tofu at sea delirious daffodils fade tudor folklore lottie likes retro stilettos riotous daffodils riotous asteroids strike stiletto toddlers out of road toddler otto lassos sofa raoul strokes stout toledo rats aloof leo likes odious audio tales told after dark lost furious lisa looks out at deforested areas ie deserts furious lisa likes deserts a lot if oases are lustrous"
        ElseIf Which_Para = 5 Then
            RTBoxExerciseText.Text = "Duke Titus of Dakar leads Laurie to a desert fortress. A footstool is used to seat Laurie at fortress. Duke of Dakar feels festal. Duke Titus offers to foster a feast for Laurie. I sure like all food trills Laurie. Roe of sole to start. Or tartar steak Laurie falters. Sauteed stalks of leek also suit us just like truffle souffle. Sauerkraut is O.K. too. Taste assorted delis after allures duke Titus. Fastidious Titus orders seafood salad to start. As usual Titus also takes fried trout. Defrosted toffee tart suits all tastes trusts Titus. Alike Laurie Titus also takes tea. After feast Laurie leads four deft airedale terriers for a stroll to lose a load of food. At trailside deft terriers tail a ferret. Alert ferret takes a detour to elude terriers. Terriers fast lose trail of adroit ferret. Elliot orders dutiful airedale terriers to afar deserted airfield to tire out. It takes a lot of toil for tireless terriers to lose all ardour. Laurie retreats to desert fortress of duke Titus of Dakar after dark. Four terriers are tired. Laurie is real tired too."
        ElseIf Which_Para = 6 Then
            RTBoxExerciseText.Text = "Cecilia takes a Cadillac to Caracas. At a Caracas roadside kiosk Cecilia eats alfalfa cakes. Cecilia rejoices at a food feast as caterers cook delicious crocodile casseroles. Caterers also cook difficult crocodile sauces. After crocodile feast, Cecilia takes a fleece outfit to a couturier, Dolores. Dolores is sad as all scissors are lost. Cecilia looks for scissors to assist Dolores. After, Cecilia takes Dolores to disco Descartes. Ladies decide discos are too loud. Cecilia rests as Cecilia is tired. Cecilia sees Jackie at Cafe Julio. Cecilia orders roasted duck salad, iced tea, cake for dessert. Jackie orders toasted tofu salad, cold soda, cocoa coffee for dessert. All is delicious. After Cafe Julio, Cecilia sits outside. Cecilia looks at clouds. Cecilia tries to cross a creek to see sailors lure trout. Cecilia falls, decides to see a doctor. Doctor Saldos tells Cecilia rest is desired. After Doctor Saldos, Cecilia sees Colette. Cecilia tries to sell a Cadillac to Colette. Colette dislikes cars. Colette tells Cecilia cars are difficult. Colette likes to act. Cecilia sells Colette a Cadillac. Cecilia is tired of Caracas. Cecilia flies to Tulsa."
        ElseIf Which_Para = 7 Then
            RTBoxExerciseText.Text = "Gloria got glitter goggles to see fish at the sea. Gleeful Gloria ogled a glut of goldfish through her goggles. The goldfish ogled Gloria too as her goggles glittered. I could ogle goldfish through goggles for ages, declared Gloria. Lethargic lighthearted lifeguard Lou laughed out loud. Shake the schoolteacher's share of seahorses outside, ordered Lou. He directed the kids to clear the seashore of seahorses. Kids disliked orders so the kids hid the seahorses at Lou's house. The Ogre dodges the gladiator for he fears to get hurt. The ghoulish gladiator tries to hurt all ogres, hollers the distraught Ogre. The gladiator gloats as he chases the ogre. Hugh the hero hears the hollers. Hugh is fast to rescue the ogre. The ogre gloats as Hugh starts to chase the gladiator. The Greek ace actor Geordi strode to the Hague Hotel. I lost a hat, shouted the distraught Geordi. I shall look for it at the lifts, or the huts outside, said the cautious clerk. I looked there, assured Geordi. There is a hat I see, sir, sighed the clerk. Do tell, said Geordi. The clerk lifted a hat off Geordi's head. Hugh the hero rescued his dearest at the gorilla gate. Hugh is so heroic, said his dearest Gertrud, he's just great. Heroes are a rare treat, thought the other ladies."

        ElseIf Which_Para = 8 Then
            RTBoxExerciseText.Text = "Vernon is interested in Victorian architecture. He has traveled all over England looking at several houses. He is doing a course on architecture in London. Although he is a dedicated student, Vernon has decided to take a vacation and go to Vancouver to see his sister Sofia. Sofia is a chef at a restaurant in Vancouver. Sofia is a good cook. Is fish easier to cook than snails? Vernon asks Sofia. Snails are good cooked in garlic, Sofia instructs Vernon. And frog legs? continues Vernon. Frog legs are also great cooked in garlic. Garlic is full of taste, Sofia tells Vernon, and others listening to their conversation in the kitchen of the restaurant. Is Scandinavia also on the travel agenda? Sofia asks Vernon. No, the architecture classes start soon. I'll have to visit Scandinavia later, tells Vernon. Do tell, did Leila go to China on vacation? Vernon interrogates in turn. Leila is Sofia's closest friend. No, her dog got sick and she could not go. She has a cute dog. That's a little sad. That Leila did not get to see China, said Vernon. Oh, she said she could go soon, in the fall. The dog is feeling good again. That's great, said Vernon relieved. Could I have a drink, Sofia? asks Vernon. Sure thing, is soda all right? Could I have a glass of juice instead? Vernon clarifies. Sure, is orange juice O.K.? checks Sofia."
        ElseIf Which_Para = 9 Then
            RTBoxExerciseText.Text = "Michael is interested in music. He likes woodwind instruments the most, however, he likes the sound of a cello as well. Ever since the age of three, Michael has loved to listen to music. For Christmas Michael wished that his Uncle William and Aunt Winnie would take him to a concert in London. When Christmas came, Michael got a card that said Uncle William had three tickets to a classical concert in March. What a great gift. On March fifteenth, Michael looked at his wristwatch all the time. The concert was that evening and Michael could not wait. At seven o'clock, he was dressed in his most stunning suit and waited for his Uncle William and Aunt Winnie in front of the house. He was worried that his Uncle and Aunt had forgotten him. What will I do if Uncle Will and Aunt Winnie do not come to get me? Will mum or dad drive me? It takes one and a half hours to drive to London. I will miss the concert, he thought. Michael need not have worried. That moment his Uncle and Aunt's car screeched around the corner. Right on schedule, grinned Uncle Will. Michael and his Uncle and Aunt made it to the concert on time. Michael thought the music filled with wondrous woodwind sounds was wonderful. Afterwards, while drinking cocoa with whisked milk, he felt a fortunate man. Michael felt delighted for weeks. He wrote a warmhearted letter to thank his Uncle and Aunt for making his wish come true."

        ElseIf Which_Para = 10 Then
            RTBoxExerciseText.Text = "Sophie and Hannah are sisters. Sophie and Hannah decided to go on a picnic as their summer vacation had just started and the weather was so perfect. Sophie decided to wear her new turquoise sandals while Hannah chose to wear a pair of slippers that had pink sequins on the straps. The girls found a tranquil spot near the river not far from their house. There was a pair of squealing squirrels chasing each other in the trees. The girls watched their antics for a while, then it was time to unpack and have some lunch. The girls were well equipped. Sophie had packed a delicious lunch. There was kumquat sandwiches, apples, carrots, chocolate chip cookies and juice. Hannah had packed the entertainment equipment such as swimsuits, towels, a deck of cards, the croquet set and some comics. When unpacking, Sophie discovered that some weird liquid had soaked the comics. It was the juice. Hannah laid out the comics in the sun while Sophie ran to the house to get more juice. While she was at home, Sophie left a note for their mother. The note read Mom, please get some more apple juice and some more cookies. Hannah and I are near the river having a picnic. Sophie. Then she ran to join her sister who was munching on a kumquat sandwich. After lunch the girls had a game of croquet. A flock of quacking ducks watched the game. When the evening fell, lots of mosquitoes came out and the girls went home."

        ElseIf Which_Para = 11 Then
            RTBoxExerciseText.Text = "Bruno the barracuda was swimming near Barbados. He had swum a long way after meeting with Rebecca the barnacle. Rebecca is Bruno's best friend, by the way. Rebecca was headed north as Bobby the humpback whale was searching for cooler waters. Bruno felt hungry so he swam towards the beach. He gobbled some yummy taffy and some slimy shiny thing. Bruno was feeling restless after conversations with his amphibian buddy Jerry. Jerry always talked about above water things. Even Rebecca got a glimpse of that reality but not Bruno. Bruno yearned for a bird's eye view of the world, even for just one day. Bruno was bored. Years later, Bruno's perspective was changed forever. It happened on a beautiful, sunny Friday. Bruno was leisurely swimming after a sparkly thing taunting him in his vicinity. He caught up to it and ate it. Suddenly he was yanked out of the water and the sun blinded him. He had great difficulty breathing and the sparkly thing was positively annoying. He saw the blue sky as a completely different kind of blue, it was less blue. The sparkly thing was removed from him by a strange creature he remembered having bothered near beaches. By this time he was feeling very bad. Suddenly, he felt cool water all around him once more. He had been tossed back into the ocean. Bruno saw his home in a completely new light. It was the best place he could imagine. Bruno could not believe Jerry and Rebecca enjoyed forays into the above world. Bruno had never before felt so happy to be a barracuda near Barbados."
        ElseIf Which_Para = 12 Then
            RTBoxExerciseText.Text = "The exact time of arrival of the group in Tanzania was seven in the morning. Elizabeth was at the airport of Dar es Salaam, expecting to meet her colleagues. Elizabeth and her scientist friends were going to begin excavations of an ancient city on the island of Pemba close to Zanzibar. Elizabeth was very excited about the work they were about to undertake. Zanzibar had been along important trade routes for centuries and she was hoping they could have an exhibition of their findings after a year or so. Elizabeth's team did exemplary work. They were excavating in the vicinity of Kizimkazi. The team found several interesting artifacts, among them were statues dressed in clothes with a zigzag pattern, strange tablets with patterns of lines and zeros, remnants of huge quantities of maize husks and extremely flexible tent poles. The most amazing and bizarre discovery was a dazzling bronze construction of several dozen chimpanzees climbing up a tree. The tree had long since fallen but had been well preserved in mud. Perhaps the tablets with lines and zeros are even more puzzling. Could ancient societies living on Pemba have had advanced knowledge about, for example, the galaxy? Now, a decade later, sitting in her cozy garden, the breeze infused with the scent of azaleas, Elizabeth looks back at this expedition with fond memories and still ponders the questions presented by the tablets."
        End If
        ' Walks the paragraph one space-separated word at a time with Span, counting each word
        ' into TotalWords. Example: "a rare safari" gives the word ends 1, 6 and 13, so the loop
        ' runs three times and TotalWords becomes 3.
        While SelectionStart1 < Len(RTBoxExerciseText.Text)
            RTBoxExerciseText.SelStart = SelectionStart1
            RTBoxExerciseText.Span(" ", True, True)
            SelectionEnd1 = RTBoxExerciseText.SelStart + RTBoxExerciseText.SelLength
            RTBoxExerciseText.SelLength = SelectionEnd1 - SelectionStart1
            SelectionStart1 = SelectionEnd1 + 1
            TotalWords = TotalWords + 1
        End While
        ' The counting loop moved SelectionStart1 to the end, so it and the other grading state
        ' are reset before the drill begins.
        RTBoxExerciseText.SelStart = 0
        SelectionStart1 = 0
        SelectionStart1 = 0
        SelectionStart2 = 0
        TotalRightWords = 0
        exityes = 0

        ' Highlights the first word in blue, the same step the key handler runs for every later
        ' word.
        If SelectionStart1 < Len(RTBoxExerciseText.Text) Then
            RTBoxExerciseText.SelStart = SelectionStart1
            RTBoxExerciseText.Span(" ", True, True)
            SelectionEnd1 = RTBoxExerciseText.SelStart + RTBoxExerciseText.SelLength
            RTBoxExerciseText.SelColor = RGB(0, 0, 255)

        End If

        ' Makes the form an MDI child of MainMDIForm and centres it in that parent window.
        Me.MdiParent = MainMDIForm
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

    ''' <summary>
    ''' Activated fires whenever the form becomes active again. The elapsed time is measured from
    ''' the first activation, when the timer starts.
    ''' </summary>
    Private Sub TextDrillForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Recentres the form every time it is activated, not only when it loads.
        PlaceTheFormInCenter(MainMDIForm, Me)
        If Not Timer1.Enabled Then
            Timer1.Enabled = True
            StartTime = Now
        End If
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.Close()
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
    End Sub

    ''' <summary>
    ''' Shows MenuForm as an MDI child before this form closes, so the user returns to the menu.
    ''' </summary>
    Private Sub BtnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        MyBase.Close()
    End Sub

    ''' <summary>
    ''' Formats the time since StartTime as hh:mm:ss, padding each one-digit part with a zero. It
    ''' also stores the elapsed time in minutes for the speed calculations in BtnNext_Click.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim hrs, min, sec As String

        CurrentTime = Now

        If (CurrentTime - StartTime).Hours.ToString.Trim().Length = 1 Then
            hrs = "0" + (CurrentTime - StartTime).Hours.ToString()
        Else
            hrs = (CurrentTime - StartTime).Hours.ToString()
        End If

        If (CurrentTime - StartTime).Minutes.ToString.Trim().Length = 1 Then
            min = "0" + (CurrentTime - StartTime).Minutes.ToString()
        Else
            min = (CurrentTime - StartTime).Minutes.ToString()
        End If

        If (CurrentTime - StartTime).Seconds.ToString.Trim().Length = 1 Then
            sec = "0" + (CurrentTime - StartTime).Seconds.ToString()
        Else
            sec = (CurrentTime - StartTime).Seconds.ToString()
        End If

        TimeUsed = hrs + ":" + min + ":" + sec
        ' Example: 0 hours, 5 minutes and 7 seconds gives TimeUsed "00:05:07" and 0 * 60 + 5 + 7 /
        ' 60, about 5.12 minutes.
        TimeUsedInMinutes = CDbl(hrs) * 60 + CDbl(min) + CDbl(sec) / 60

        ' Under one minute the value is held at 1, so the speeds in BtnNext_Click are never
        ' divided by a tiny or zero time and never inflated above the raw word counts.
        If TimeUsedInMinutes < 1 Then
            TimeUsedInMinutes = 1
        End If

        LblTimeUsed.Text = TimeUsed
    End Sub

    ''' <summary>
    ''' Counts the typed words, computes the results into shared variables and shows ResultForm. It
    ''' runs when the user clicks Next or when the key handler clicks it after the last word.
    ''' </summary>
    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        SelectionStart1 = 0

        ' Reuses the exercise-text position fields to walk the typed box word by word with Span.
        ' The trimmed length is the limit, so trailing spaces add no words.
        While SelectionStart1 < Len(RTBoxExerciseType.Text.Trim)

            RTBoxExerciseType.SelStart = SelectionStart1
            RTBoxExerciseType.Span(" ", True, True)
            SelectionEnd1 = RTBoxExerciseType.SelStart + RTBoxExerciseType.SelLength
            RTBoxExerciseType.SelLength = SelectionEnd1 - SelectionStart1
            SelectionStart1 = SelectionEnd1 + 1
            TotalTypedWords = TotalTypedWords + 1

        End While

        Dim Speed As Double = 0.0
        ' Int rounds down. Example: 30 words typed and 24 right in 2.5 minutes give a gross speed
        ' of 12 wpm, a net speed of Int(9.6) = 9 wpm and an accuracy of Int(80) = 80 %.
        Speed = Int(TotalTypedWords / TimeUsedInMinutes)
        GrossSpeed = Speed.ToString() + " wpm"
        Speed = Int(TotalRightWords / TimeUsedInMinutes)
        NetSpeed = Speed.ToString() + " wpm"
        ' With nothing typed, accuracy is set to "0 %" directly, which avoids dividing by zero
        ' words.
        If TotalTypedWords < 1 Then
            Accuracy = "0 %"
        Else
            Speed = Int(TotalRightWords / TotalTypedWords * 100)
            Accuracy = Speed.ToString() + " %"
        End If

        ' ResultForm is shown before this form closes, so the results window is already open when
        ' the drill form goes away.
        ResultForm.MdiParent = MainMDIForm
        ResultForm.Show()

        MyBase.Close()

    End Sub

    ''' <summary>
    ''' Also reached through the Escape key in the key handler. It discards the drill and returns to
    ''' MenuForm without computing any results.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        MyBase.Close()
    End Sub

End Class
