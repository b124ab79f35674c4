' Runs a typing drill: Load puts one fixed paragraph, chosen by Which_Para, into a rich text box
' and highlights the on-screen key for its first character through Blue_Key. Each key press is
' compared with that first character, whether it reaches the off-screen BtnTemp or one of the
' on-screen key buttons. A match removes the character and highlights the next one. A mismatch
' restores the key images through ClearKey, highlights the expected key again and passes the typed
' code to WrongKey. The box's text holds the progress, so its first character is always the
' expected key, and Check_End sets the shared endnow flag once that text is used up.
Partial Public Class TempExtensionRowForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared state for the handlers below. start makes BtnTemp_Enter redraw the highlight only
    ''' while it is 1, and Load resets it to 0. endnow stays 0 while the drill runs and becomes 1
    ''' through Check_End once the text is empty. textlen is scratch space that each handler refills
    ''' before use.
    ''' </summary>
    Dim start, endnow, textlen, l As Integer

    ''' <summary>
    ''' Holds the characters still to be typed. Removing the first character on each correct key is
    ''' how the drill moves forward.
    ''' </summary>
    Friend WithEvents RTBoxExerciseText As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Moved out of view in Load but left on the form, so it can still take focus and raise the
    ''' Enter and KeyPress events handled below.
    ''' </summary>
    Friend WithEvents BtnTemp As System.Windows.Forms.Button

    ''' <summary>
    ''' Once the exercise box holds no text, sets endnow so later key presses are ignored. This
    ''' form has no Next button to press.
    ''' </summary>
    Sub Check_End()
        textlen = Len(RTBoxExerciseText.Text)
        If textlen = 0 Then
            endnow = 1
        End If
    End Sub

    ''' <summary>
    ''' Copies the background image of every key button from the matching button on
    ''' ImageCollectionForm1. This undoes any earlier highlight before a new one is drawn, so marks
    ''' from earlier presses do not pile up.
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

        Btn1.BackgroundImage = ImageCollectionForm1.Btn1.BackgroundImage
        Btn2.BackgroundImage = ImageCollectionForm1.Btn2.BackgroundImage
        Btn3.BackgroundImage = ImageCollectionForm1.Btn3.BackgroundImage
        Btn4.BackgroundImage = ImageCollectionForm1.Btn4.BackgroundImage
        Btn5.BackgroundImage = ImageCollectionForm1.Btn5.BackgroundImage
        Btn6.BackgroundImage = ImageCollectionForm1.Btn6.BackgroundImage
        Btn7.BackgroundImage = ImageCollectionForm1.Btn7.BackgroundImage
        Btn8.BackgroundImage = ImageCollectionForm1.Btn8.BackgroundImage
        Btn9.BackgroundImage = ImageCollectionForm1.Btn9.BackgroundImage
        Btn0.BackgroundImage = ImageCollectionForm1.Btn0.BackgroundImage

    End Sub

    Private Sub TempExtensionRowForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Builds the box font at 22 point bold from a font file in the Fonts folder under the
        ' application's base directory, so that folder must ship with the program.
        RTBoxExerciseText.Font = CreateFont(System.AppDomain.CurrentDomain.BaseDirectory + "Fonts\MFDEV010.TTF", 22, FontStyle.Bold, GraphicsUnit.Point)
        ' Both flags are reset here, so each time the form loads the drill starts as running and
        ' BtnTemp_Enter does not redraw.
        start = 0
        endnow = 0

        If Which_Para = 1 Then
            RTBoxExerciseText.Text = "dg dl lj gj dj ;g fdl flj 'kh'k jkg ghjk lkjk dkj dk'k dkd gkl gkj ghj ghjk ;kj jkg dkgh dksjk gks'k lkjh fjgk jkgh lkjh lgh dgh 'kdj lksgj f'kdkj f'kdkjh dfgl dfg;s jfg;s jksfd;s lgk; lkfjdk lgkjk dgkj"
        ElseIf Which_Para = 2 Then
            RTBoxExerciseText.Text = "er ty p[k ip ou puk pkj iku eku [kku uke iki peu tyu [kyu p[kr etky etkj  pikrh ugkrh djuh [ktkuk tuer djro uedhu pedhyk eyhurk dehurk uedhuk egduk pgduk euekuk euekuh djkerh tythjk eyey ekekth"
        ElseIf Which_Para = 3 Then
            RTBoxExerciseText.Text = ">juk Bgkdk BBsjk jktsUnz fBdkuk Bgkdk xCcj X;kjg NCcu NIiu Ngjuk >j>j VeVe VjZVjZ BkVckV <dkslyk <Ddu <iksy'kad jX?kwyky ?keaMh ?kfl;kjk ?kklhjke ?kjckj fo?uck/kk ?kVkVksi xq:?k.Vky XokyVksyh Xykfu;qDr X;kjg X;kulkxj X;kupksdh X;kuT;ksfr ?kukuUn ?kupdj ?kuk{kjh ?ku?keaM niZ;qDr >T>jkuk >.Mkokyk ek.Mkokyk fNNkysnj"
        ElseIf Which_Para = 4 Then
            RTBoxExerciseText.Text = "d{kk {kek i{kh oRl eEeh dPpk yYyk eqYyk esEuk eEeh pPpk tYe lR; E;ku lR;k owysu E;k;wW E;kuh I;kl I;klh Iyklh IykWoj iw[rk dSEil i[rwu irywe lIrkg O;ogkj O;ogkjh lkIrkfgd lkgfld okeuth lSEiwd dSEiykWu lkfgR; lkfgfR;d lkekftd dEeywe gEehj gEekfj'k"
        ElseIf Which_Para = 5 Then
            RTBoxExerciseText.Text = "Jh Hkh Fkh dS : fG Js; jFk ;Fkk dFkk jFkh gkFk Kkl Fkkg Fkk: ;K :l dkL; gkL; L;kg jLlh Jhlj dDdk dDdh gfFk;k fdLlk L;kgh fdLls :fd;s Hkfj;s Hkksjgs Js;l  Kkld dGsgh dGs'kh dGsg fdlds djHkj"
        ElseIf Which_Para = 6 Then
            RTBoxExerciseText.Text = "=srk =qfV f=d =kfg =klk =;% =kld f=;qxh f=acd f=dqVh f=ikBh f=os.kh f=Hkqou =Sdkfyd f=ykpuk f=firkuk dV~Vj jn~nhokyk fpg~unkj xn~nh/kj J)kyq m)kjdrkZ m)kjd v)Zekl fx) fl)kFkZth _fRot _tqrk _.kk.k _pk, _Xosn"
        ElseIf Which_Para = 7 Then
            RTBoxExerciseText.Text = "xzg vc czt /ku /kzqo vxz /;ku mn; ey; ,sud mcy czksdsu ,dkxz xzg.k m/kj b/kj ,dkxzrk mdlkuk vcrd vf/kdkj v/;k; v/;kns'k dczxkg jkek;.k ukjk;.k vcjkj vtxj cjxn je.kh; vuqdj.k ,dk,d /kuoku /kughu"
        End If

        RTBoxExerciseText.ForeColor = Color.Black
        RTBoxExerciseText.BackColor = Color.FromArgb(240, 255, 219)
        RTBoxExerciseText.Font = CreateFont(System.AppDomain.CurrentDomain.BaseDirectory + "Fonts\MFDEV010.TTF", 22, FontStyle.Bold, GraphicsUnit.Point)

        ' Top = -500 places the button above the form's visible area while keeping it enabled for
        ' keyboard input.
        Me.BtnTemp.Top = -500
        ' Left(...,1) takes the first character and Asc turns it into a character code. For text
        ' starting "dg dl", Left gives "d", Asc gives 100, and Blue_Key(100) highlights that key.
        Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
    End Sub

    Private Sub BtnTemp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTemp.Enter

        ' The highlight is redrawn only when start has been set to 1. Setting start back to 0
        ' afterwards makes this happen once per setting rather than on every focus change.
        If start = 1 Then
            ClearKey()
            Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
            start = 0
        End If

    End Sub

    Private Sub BtnTemp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BtnTemp.KeyPress
        Check_End()
        If endnow = 0 Then
            textlen = Len(RTBoxExerciseText.Text)
            ' Compares character codes, so the match is exact and case-sensitive: "D" (68) does
            ' not match "d" (100).
            If (Asc(e.KeyChar) = Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1))) Then
                ' Right with textlen - 1 drops the first character. For "dg dl" (length 5),
                ' Right(...,4) gives "g dl", and "g" becomes the expected key.
                RTBoxExerciseText.Text = Microsoft.VisualBasic.Right(RTBoxExerciseText.Text, textlen - 1)
                ' Once the last character is gone the text is empty, and Asc of an empty string
                ' raises an ArgumentException, so no key is highlighted then.
                If RTBoxExerciseText.Text <> "" Then
                    Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
                End If
            Else
                ' Reached only after a wrong key. Nothing was removed, so the text is still
                ' non-empty and the Asc call two lines down is valid.
                Check_End()
                ' Order matters here. ClearKey wipes all marks first, Blue_Key then shows the
                ' expected key again, and WrongKey receives the code of the key actually typed.
                ClearKey()
                Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
                WrongKey(Asc(e.KeyChar))
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Handles presses when focus rests on one of the on-screen key buttons instead of BtnTemp, so
    ''' typing still moves the drill forward. It applies the same match rules but checks the text
    ''' length directly instead of endnow.
    ''' </summary>
    Private Sub AnyButton_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
Handles BtnA.KeyPress, BtnB.KeyPress, BtnC.KeyPress, BtnD.KeyPress, BtnE.KeyPress, BtnF.KeyPress, BtnG.KeyPress, BtnH.KeyPress, BtnI.KeyPress, BtnJ.KeyPress, BtnK.KeyPress, BtnL.KeyPress, BtnM.KeyPress, BtnN.KeyPress, BtnO.KeyPress, _
        BtnP.KeyPress, BtnQ.KeyPress, BtnR.KeyPress, BtnS.KeyPress, BtnT.KeyPress, BtnU.KeyPress, BtnV.KeyPress, BtnW.KeyPress, BtnX.KeyPress, BtnY.KeyPress, BtnZ.KeyPress, Btn0.KeyPress, Btn9.KeyPress, Btn8.KeyPress, Btn7.KeyPress, Btn6.KeyPress, _
        Btn5.KeyPress, Btn4.KeyPress, Btn3.KeyPress, Btn2.KeyPress, Btn1.KeyPress, BtnColon.KeyPress, BtnRightBress.KeyPress, BtnPlus.KeyPress, BtnMinus.KeyPress, BtnPipe.KeyPress, BtnBS.KeyPress, BtnQuot.KeyPress, BtnLeftBress.KeyPress, _
        BtnQueMark.KeyPress, BtnLessThan.KeyPress, BtnGreaterThan.KeyPress, BtnSpace.KeyPress, BtnTab.KeyPress, BtnTiled.KeyPress, BtnContextMenu.KeyPress, BtnLeftCtrl.KeyPress, BtnRightCtrl.KeyPress, BtnLeftShift.KeyPress, BtnRightShift.KeyPress, _
        BtnLeftAlt.KeyPress, BtnRightAlt.KeyPress, BtnLeftWindow.KeyPress, BtnRightWindow.KeyPress, BtnCaps.KeyPress, BtnEnter.KeyPress
        ' Keeps endnow up to date for the BtnTemp handler, even though this handler makes its own
        ' test of the text length.
        Check_End()
        textlen = Len(RTBoxExerciseText.Text)
        ' When the text is empty the drill is over. Leaving here also avoids Asc on an empty
        ' string in the comparison below.
        If textlen = 0 Then Exit Sub

        If (Asc(e.KeyChar) = Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1))) Then
            ' Drops the matched first character exactly as in BtnTemp_KeyPress. If only "g"
            ' remains, textlen is 1, Right(...,0) returns "", and the guard below then skips the
            ' highlight.
            RTBoxExerciseText.Text = Microsoft.VisualBasic.Right(RTBoxExerciseText.Text, textlen - 1)
            If RTBoxExerciseText.Text <> "" Then
                Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
            End If
        Else
            Check_End()
            ' Same recovery as a wrong key on BtnTemp: reset every image, highlight the expected
            ' key again, then pass the typed character's code to WrongKey.
            ClearKey()
            Blue_Key(Asc(Microsoft.VisualBasic.Left(RTBoxExerciseText.Text, 1)))
            WrongKey(Asc(e.KeyChar))
        End If

    End Sub

End Class
