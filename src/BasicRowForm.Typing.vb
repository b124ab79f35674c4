' Runs one typing-drill session on an MDI child form. It loads one of twelve fixed practice
' strings, marks on the on-screen keyboard the key for the next expected character, and removes
' the string's characters one correct keystroke at a time. Key presses reach either the off-screen
' BtnTemp or whichever key button has focus, and both handlers share the counters
' TotalTypedCharacters, TotalRightCharacters and TotalCharacters and the endnow and start flags. A
' timer started on first activation keeps TimeUsed and TimeUsedInMinutes current, and BtnNext
' turns the counters and minutes into speed and accuracy strings before opening ResultForm.
Option Strict Off
Option Explicit On

Partial Public Class BasicRowForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets each key button's background back to the image of the same-named button on
    ''' ImageCollectionForm1. This gives every key its plain look again. It is called before a fresh
    ''' mark is drawn so that earlier marks do not pile up, and after the last character so that no
    ''' key stays marked.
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

    Private Sub BasicRowForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Used to type the seleted text in the exercise
        RTBoxExerciseText.Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 35, FontStyle.Regular, GraphicsUnit.Point)
        ' Zeroing both flags means BtnTemp_Enter has no pending redraw and the key handlers accept
        ' input from the first press.
        start = 0
        endnow = 0

        'Selecting exercise to type
        If Which_Para = 1 Then
            ' Which_Para picks the drill. A value outside 1 to 12 leaves whatever text the box
            ' already held. Each string ends with a space, so the last key of every drill is the
            ' space bar.
            RTBoxExerciseText.Text = "asdf jkl; asdf jkl; asdf jkl; asdf jkl; asdf jkl; ajaj sksk dldl fjfj fdsa alkj fjfj dkdk slsl akak jsjs dldl kaak jlda lafj sjkf fkld sakf fsja djlf slkd fadl dkja lsjf aksj aa ss dd ff jj kk ll ;; as df as df jk l; jk l; asdf asdf jkl; jkl; aa dd jj ll ss ff kk ;; adjl adjl sfk; sfk; fj fj dk dk sl sl a; a; fjdk fjdk sla; sla; ja ja ks ks ld ld ;a ;a jaks jaks ld;a ld;a aj aj sk sk dl dl f; f; ajsk ajsk dlf; dlf; ad ad sf sf jl jl k; k; adsf jlk; adsf jlk; ;j ;j fa fa lk lk sd sd ;jfa ;jfa lksd lksd "
        ElseIf Which_Para = 2 Then
            RTBoxExerciseText.Text = "de de ki ki ed ed ik ik ddee ddee kkii kkii edde edde ikki ikki eedd eedd iikk iikk eede eede iiki iiki fdes fdes jkil jkil deki deki kide kide didi didi keke keke dese dese jiki jiki lisi lisi seke seke fisi fisi jele jele deli deli jile jile jkef jkef diej diej ajei ajei elif elif feli feli aife aife leif leif said said dela dela lids lids ifai ifai ekle ekle kela kela sije sije diik diik jees jees fila fila leda leda "
        ElseIf Which_Para = 3 Then
            RTBoxExerciseText.Text = "fr fr ju ju rf rf uj uj ffrr ffrr jjuu jjuu frfr frfr juju juju rffr rffr ujju ujju rrfr rrfr uuju uuju rfrf rfrf ujuj ujuj frds frds jukl jukl frju frju jufr jufr fufu fufu jrjr jrjr lusu lusu arkr arkr ruur ruur fujr fujr fres fres juki juki drku drku surf surf fire fire driu driu suar suar liru liru dear dear rule rule frel frel suds suds siru siru fuje fuje druj druj lure lure deru deru frik frik "
        ElseIf Which_Para = 4 Then
            RTBoxExerciseText.Text = "ft ft lo lo tf tf ol ol fftt fftt lloo lloo ftft ftft lolo lolo tfft tfft ollo ollo ttft ttft oolo oolo tftf tftf olol olol ftds ftds lokl lokl ftlo ftlo loft loft fofo fofo ltlt ltlt loso loso atkt atkt toot toot folt folt ftes ftes loki loki dtko dtko sotf sotf fite fite dtio dtio soat soat lito lito does does tole tole ftel ftel sods sods sito sito fole fole dtol dtol lote lote deto deto ftik ftik toit toit ekot ekot ftos ftos diot diot soto soto kite kite lots lots lilo lilo deat deat otis otis lota lota kiod kiod stil stil sott sott tito tito foot foot "
        ElseIf Which_Para = 5 Then
            RTBoxExerciseText.Text = "fF fF jJ jJ fF fF jJ jJ Aa Ss Dd Ff Jj Kk Ll :; jAjA jSjS jDjD jFjF fJfJ fKfK fLfL f:f: dEdE kIkI dEdE kIkI fRfR jUjU fRfR jUjU fTfT lOlO fTfT lOlO fUjT fUjT kEdI kEdI Aida Aida Aida Aida Jude Jude Jude Jude Tied Tied Tied Tied Uses Uses Uses Uses Side Side Side Side Kite Kite Kite Kite Edie Edie Edie Edie Drue Drue Drue Drue Left Left Left Left Reds Reds Reds Reds Oful Oful Oful Oful Flos Flos Flos Flos Auir Auir Auir Auir "
        ElseIf Which_Para = 6 Then
            RTBoxExerciseText.Text = "dc dc k, k, cd cd ,k ,k ddcc ddcc kk,, kk,, dcdc dcdc k,k, k,k, CddC CddC ,kk, ,kk, ccdd ccdd ,,kk ,,kk cCdc cCdc ,,k, ,,k, cdcd cdcd ,k,k ,k,k fdcs fdcs jk,l jk,l dck, dck, k,dc k,dc d,d, d,d, kckc kckc cckk cckk ,,dd ,,dd dcsc dcsc j,k, j,k, l,s, l,s, sckc sckc f,s, f,s, jclc jclc dcl, dcl, j,lc j,lc jkcf jkcf d,cj d,cj ajc, ajc, cl,f cl,f fcl, fcl, a,fc a,fc Cid, Cid, lac, lac, Joe, Joe, Cof, Cof, tos, tos, alt, alt, kar, kar, jec, jec, "
        ElseIf Which_Para = 7 Then
            RTBoxExerciseText.Text = "fg fg jh jh fg fg jh jh gf gf hj hj gG gG hH hH fgjh fgjh hjgf hjgf ffgg ffgg jjhh jjhh ffgf ffgf jjhj jjhj fGfG fGfG jHjH jHjH ggGg ggGg hhHh hhHh fgfg fgfg jhjh jhjh GffG GffG HjjH HjjH fgjh fgjh fHjG fHjG ftgh ftgh juhg juhg guhr guhr hugt hugt Giht Giht Hegu Hegu Gorg Gorg Hadh Hadh ugge ugge ahhi ahhi oger oger theg theg Gale Gale Hofe Hofe digs digs sher sher gagi gagi huhe huhe gilg gilg hadh hadh "
        ElseIf Which_Para = 8 Then
            RTBoxExerciseText.Text = "fv fv jn jn fv fv jn jn vf vf nj nj vV vV nN nN fvjn fvjn njvf njvf ffvv ffvv jjnn jjnn ffvf ffvf jjnj jjnj fVfV fVfV jNjN jNjN vvVv vvVv nnNn nnNn fvfv fvfv jnjn jnjn VffV VffV NjjN NjjN fvjn fvjn fNjV fNjV ftvn ftvn junv junv vunr vunr nuvt nuvt nono nono onon onon Vint Vint Nevu Nevu uvve uvve anni anni Veil Veil Nice Nice over over knee knee Vale Vale Nofe Nofe vivs vivs nans nans ivve ivve enna enna "
        ElseIf Which_Para = 9 Then
            RTBoxExerciseText.Text = "sw sw jm jm sw sw jm jm ws ws mj mj wW wW mM mM swjm swjm mjws mjws ssww ssww jjmm jjmm ssws ssws jjmj jjmj sWsW sWsW jMjM jMjM wwWw wwWw mmMm mmMm swsw swsw jmjm jmjm WssW WssW MjjM MjjM swjm swjm sMjW sMjW Mike Mike Want Want kmij kmij awes awes emen emen owel owel Mane Mane Wine Wine amwi amwi uwvo uwvo name name lowe lowe dewc dewc okmj okmj More More Wink Wink iwwo iwwo tmma tmma wiki wiki mams mams "
        ElseIf Which_Para = 10 Then
            RTBoxExerciseText.Text = "aq aq ;p ;p aq aq ;p ;p qa qa p; p; qQ qQ pP pP aq;p aq;p p;qa p;qa aaqq aaqq ;;pp ;;pp aaqa aaqa ;;p; ;;p; aQaQ aQaQ ;P;P ;P;P qqQq qqQq ppPp ppPp aqaq aqaq ;p;p ;p;p QaaQ QaaQ P;;P P;;P aq;p aq;p aP;Q aP;Q Pike Pike Qant Qant kpia kpia aqea aqea epen epen oqel oqel Pane Pane Qine Qine apqi apqi uqvo uqvo nape nape loqe loqe deqc deqc olvi olvi Pore Pore Qink Qink quqo quqo peps peps qiiq qiiq paap paap "
        ElseIf Which_Para = 11 Then
            RTBoxExerciseText.Text = "fb fb jy jy fb fb jy jy bf bf yj yj bB bB yY yY fbjy fbjy yjbf yjbf ffbb ffbb jjyy jjyy ffbf ffbf jjyj jjyj fBfB fBfB jYjY jYjY bbBb bbBb yyYy yyYy fbfb fbfb jyjy jyjy BffB BffB YjjY YjjY fbjy fbjy fYjB fYjB ftgb ftgb jyhn jyhn Yike Yike Bent Bent kyif kyif iber iber eyen eyen obel obel Yves Yves Brow Brow fybi fybi sylb sylb nfye nfye lobe lobe keys keys olbi olbi Yore Yore Bink Bink bobi bobi yoya yoya biib biib yssy yssy "
        ElseIf Which_Para = 12 Then
            RTBoxExerciseText.Text = "az az sx sx za za xs xs aazz aazz ssxx ssxx azaz azaz sxsx sxsx aZZa aZZa sXXs sXXx zaaz zaaz xssx xssx jajz jajz jsjx jsjx ZjZa ZjZa XjXs XjXs zzaz zzaz xxsx xxsx zaza zaza xsxs xsxs Xsar Xsar Zeus Zeus fuxi fuxi lutz lutz Xeon Xeon Zioz Zioz xuvj xuvj zybi zybi buzz buzz vixx vixx ixis ixis pezz pezz mzek mzek luxs luxs boxe boxe fizy fizy xixo xixo zuzy zuzy zoxu zoxu oxiz oxiz "
        End If

        'Type the next click event starts
        TotalCharacters = Len(RTBoxExerciseText.Text) 'To calculate total length of the text
        ' This stays zero until the first correct key. After that it is always derived as
        ' TotalCharacters minus the length still left in the box.
        TotalRightCharacters = 0
        RTBoxExerciseText.ForeColor = Color.Black
        'Font used for top
        RTBoxExerciseText.Font = CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", 35, FontStyle.Regular, GraphicsUnit.Point)
        'To start the typing lesson

        BtnTemp.Top = -500
        ' BtnTemp was just moved 500 pixels above the form, so it can take key presses out of
        ' sight. Asc needs at least one character, so the chosen text must not be empty when this
        ' runs.
        Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))

        'Put the form in the center of the parent form
        Me.MdiParent = MainMDIForm
        ' The form is made a child of MainMDIForm before it is centred. Activated centres it again
        ' every time the form regains focus.
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

    ''' <summary>
    ''' Runs whenever BtnTemp gets focus. The redraw happens only while start is 1, and start is
    ''' then cleared, so each time start is set to 1 the marks are redrawn once from the current
    ''' first character.
    ''' </summary>
    Private Sub BtnTemp_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTemp.Enter
        If start = 1 Then
            ClearKey()
            Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
            start = 0
        End If

    End Sub

    ''' <summary>
    ''' Handles characters typed while the hidden BtnTemp has focus. Every press adds to
    ''' TotalTypedCharacters, right or wrong, and that total later feeds GrossSpeed and Accuracy.
    ''' The body matches AnyButton_KeyPress line for line, so a change to one must be copied into
    ''' the other.
    ''' </summary>
    Private Sub BtnTemp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BtnTemp.KeyPress
        TotalTypedCharacters = TotalTypedCharacters + 1 'Increasing with key press.
        ' A nonzero endnow means the lesson is over. Presses are still counted above, but nothing
        ' else happens.
        If endnow = 0 Then
            textlen = Len(RTBoxExerciseText.Text)
            ' Only the first remaining character is compared, by character code, so case matters:
            ' 'A' is 65 and 'a' is 97.
            If Asc(e.KeyChar) = Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)) Then
                ' On a match the first character is dropped, so the box always shows just what is
                ' left to type; "asdf " becomes "sdf ".
                RTBoxExerciseText.Text = Microsoft.VisualBasic.Right(RTBoxExerciseText.Text, textlen - 1)
                ' Once the text is empty there is no next key to mark. ClearKey then removes all
                ' marks instead of passing an empty string to Asc.
                If Len(RTBoxExerciseText.Text) > 0 Then
                    Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
                Else
                    ClearKey()
                End If

                ' Right characters are the characters already removed, not the number of presses,
                ' so wrong presses never raise this value. For example, with 400 characters and
                ' 123 removed, 123 / 400 * 100 = 30.75; CInt gives 31, which selects
                ' ProgressGraph30. CInt rounds halves to the even number, so 12.5 becomes 12.
                TotalRightCharacters = TotalCharacters - Len(RTBoxExerciseText.Text)
                Completed = CInt(TotalRightCharacters / TotalCharacters * 100)
                ' The chain picks the largest multiple of ten that is not above Completed: 31
                ' gives 30, 9 gives 00, and 100 gives 100.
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
                ' For a wrong key, ClearKey first wipes all marks and Blue_Key marks the expected
                ' key again. WrongKey runs last so that its mark on the pressed key is not wiped.
                ' The text is not shortened, so the same character must be typed again.
                Check_End()
                ClearKey()
                Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
                WrongKey(Asc(e.KeyChar))
            End If
            Check_End() 'sub is used to verify whether typing is over or not
        Else
            'User has ended the course
            'You are not supposed to type any more
        End If
    End Sub

    ''' <summary>
    ''' Same logic for presses that arrive while a key button has focus, for example after the user
    ''' clicks one. The Handles list names exactly the buttons that ClearKey resets, so any focused
    ''' key button feeds the drill.
    ''' </summary>
    Private Sub AnyButton_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BtnRightAlt.KeyPress, BtnEnter.KeyPress, BtnRightCtrl.KeyPress, BtnContextMenu.KeyPress, BtnRightWindow.KeyPress, BtnSpace.KeyPress, BtnLeftAlt.KeyPress, BtnLeftWindow.KeyPress, BtnLeftCtrl.KeyPress, BtnRightShift.KeyPress, BtnLeftShift.KeyPress, BtnPipe.KeyPress, BtnBS.KeyPress, BtnPlus.KeyPress, BtnMinus.KeyPress, BtnRightBress.KeyPress, BtnLeftBress.KeyPress, BtnQuot.KeyPress, BtnCaps.KeyPress, BtnTab.KeyPress, BtnTiled.KeyPress, BtnQueMark.KeyPress, BtnGreaterThan.KeyPress, BtnLessThan.KeyPress, BtnM.KeyPress, BtnN.KeyPress, BtnB.KeyPress, BtnV.KeyPress, BtnC.KeyPress, BtnX.KeyPress, BtnZ.KeyPress, BtnColon.KeyPress, BtnL.KeyPress, BtnK.KeyPress, BtnJ.KeyPress, BtnH.KeyPress, BtnG.KeyPress, BtnF.KeyPress, BtnD.KeyPress, BtnS.KeyPress, BtnA.KeyPress, BtnP.KeyPress, BtnO.KeyPress, BtnI.KeyPress, BtnU.KeyPress, BtnY.KeyPress, BtnT.KeyPress, BtnR.KeyPress, BtnE.KeyPress, BtnW.KeyPress, BtnQ.KeyPress, Btn0.KeyPress, Btn9.KeyPress, Btn8.KeyPress, Btn7.KeyPress, Btn6.KeyPress, Btn5.KeyPress, Btn4.KeyPress, Btn3.KeyPress, Btn2.KeyPress, Btn1.KeyPress
        TotalTypedCharacters = TotalTypedCharacters + 1 'Increasing with key press.
        ' Must stay in step with BtnTemp_KeyPress: same counters, same flags, and the same order
        ' of marking calls.
        If endnow = 0 Then
            textlen = Len(RTBoxExerciseText.Text)
            If Asc(e.KeyChar) = Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)) Then
                RTBoxExerciseText.Text = Microsoft.VisualBasic.Right(RTBoxExerciseText.Text, textlen - 1)
                If Len(RTBoxExerciseText.Text) > 0 Then
                    Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
                Else
                    ClearKey()
                End If

                ' Progress is recomputed exactly as in BtnTemp_KeyPress, so both entry points show
                ' the same bar for the same position in the text.
                TotalRightCharacters = TotalCharacters - Len(RTBoxExerciseText.Text)
                Completed = CInt(TotalRightCharacters / TotalCharacters * 100)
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
                ' Same order as the other handler. The expected key is marked again before
                ' WrongKey marks the wrong one.
                Check_End()
                ClearKey()
                Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
                WrongKey(Asc(e.KeyChar))
            End If
            Check_End() 'sub is used to verify whether typing is over or not
        Else
            'User has ended the course
            'You are not supposed to type any more
        End If
    End Sub

    Private Sub BasicRowForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Centring runs on every activation, not only at load.
        PlaceTheFormInCenter(MainMDIForm, Me)
        ' Activated fires every time the form regains focus. StartTime is taken only when the
        ' timer first starts, so the shown elapsed time keeps running across returns.
        If Not Timer1.Enabled Then
            Timer1.Enabled = True 'Let the timer begin the countdown
            StartTime = Now 'to record the time when the lesson began
        End If
    End Sub

    ''' <summary>
    ''' Leaves the lesson without working out any results. MenuForm is made an MDI child of
    ''' MainMDIForm before it is shown, and then this form closes.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        'menu form is shown
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Elapsed time is recomputed from StartTime on each tick instead of counting ticks, so the
    ''' tick interval does not change the result. TimeUsedInMinutes joins the three parts as
    ''' minutes: 1 h 2 min 30 s gives 60 + 2 + 0.5 = 62.5.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' This is a 24 hour timer. It uses system time to calculate the start
        'time and current time and displays that on lblTimeUsed as elapsed
        'time 
        Dim strhr, strmin, strsec As String 'Declaring string variable to display time
        Dim hr, min, sec As Integer 'Declaring number variables for adjusting the timebase

        CurrentTime = Now 'This object retrives the sytem’s current date and time 
        ' TimeSpan.Hours is only the hour part, from 0 to 23. Whole days are dropped, so after 24
        ' hours the display starts again from 00.
        hr = CurrentTime.Subtract(StartTime).Hours 'Finds the different between current hour 
        'and start hour
        If hr.ToString.Trim.Length = 1 Then 'It adds a “0” if hr has less than 2 integer
            ' Padding keeps two digits: 7 becomes "07", while 12 stays "12". CurrentTime and
            ' StartTime do not change during a tick, so repeating Subtract gives the same value as
            ' hr.
            strhr = "0" & (CurrentTime.Subtract(StartTime).Hours).ToString
        Else
            strhr = (CurrentTime.Subtract(StartTime).Hours).ToString
        End If

        ' Minutes is likewise only the 0 to 59 part of the span; whole hours are counted in hr.
        min = CurrentTime.Subtract(StartTime).Minutes 'Finds the different between current 
        'minute and start minte
        If min.ToString.Trim.Length = 1 Then 'It adds a “0” if min has less than 2 integer
            strmin = "0" & (CurrentTime.Subtract(StartTime).Minutes).ToString
        Else
            strmin = (CurrentTime.Subtract(StartTime).Minutes).ToString
        End If

        ' Seconds is the 0 to 59 part. A fraction of a second is dropped here, so the time in
        ' minutes moves in whole-second steps.
        sec = CurrentTime.Subtract(StartTime).Seconds 'Finds the different between 
        'current second and start second
        If sec.ToString.Trim.Length = 1 Then
            ' Padding is needed only for display. CDbl later reads "05" as 5, so the padding does
            ' not change TimeUsedInMinutes.
            strsec = "0" & (CurrentTime.Subtract(StartTime).Seconds).ToString
        Else
            strsec = (CurrentTime.Subtract(StartTime).Seconds).ToString
        End If
        ' The string parts are turned back into numbers for TimeUsedInMinutes, in fractional
        ' minutes. So 1 min 20 s gives 1.33. Anything under a minute is raised to 1.
        TimeUsed = strhr & ":" & strmin & ":" & strsec
        'Now, calculating TimeUsedInMinutes so as to get NetSpeed in cpm
        TimeUsedInMinutes = CDbl(strhr) * 60 + CDbl(strmin) + _
                                    CDbl(strsec) / 60 'Found the accurate minutes used. It 
        'will be used while calculating NetSpeed in CPM
        If TimeUsedInMinutes < 1 Then : TimeUsedInMinutes = 1 : End If 'To avoid DevideByZeroException
        'Show the time elapsed to the user
        LblTimeUsed.Text = TimeUsed
    End Sub

    ''' <summary>
    ''' GrossSpeed divides every press by the minutes used, and NetSpeed divides only the characters
    ''' removed. With 300 presses, 270 right and 2.5 minutes, GrossSpeed is Int(120) = "120 cpm",
    ''' NetSpeed is Int(108) = "108 cpm", and Accuracy is Int(90) = "90 %". Int drops the fraction,
    ''' so 107.6 becomes 107.
    ''' </summary>
    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        ' This buttons show the ResultForm with necessary display to the user

        GrossSpeed = Int(CDbl(TotalTypedCharacters) / CDbl(TimeUsedInMinutes)).ToString & " cpm"
        ' Once the timer has ticked, TimeUsedInMinutes is at least 1, so a lesson shorter than a
        ' minute is scored as one full minute.
        NetSpeed = Int(CDbl(TotalRightCharacters) / CDbl(TimeUsedInMinutes)).ToString & " cpm"
        ' With no presses, accuracy is set to "0 %" directly, which avoids dividing zero by zero.
        If TotalTypedCharacters < 1 Then : Accuracy = "0 %" : Else : Accuracy = Int((CDbl(TotalRightCharacters) / CDbl(TotalTypedCharacters)) * 100).ToString & " %" : End If

        ' ResultForm is shown as another child of MainMDIForm before this form closes.
        ResultForm.MdiParent = MainMDIForm
        ResultForm.Show()
        Close()
    End Sub

    ''' <summary>
    ''' Does the same as BtnClose: it returns to the menu and works out no results.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        'menu form is shown
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

End Class
