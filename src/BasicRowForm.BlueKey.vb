' Lights up one on-screen key for a typed character code by copying a highlight image onto the
' matching key button. The caller passes the code, and the character is first handed to
' fingur_guide and ClearKey is run. A chain of comparisons then picks the one button that stands
' for that character on a standard keyboard layout. That button's BackgroundImage is taken from
' the like-named button with a trailing B on ImageCollectionForm1, so that form must exist and
' hold those buttons before any key is shown. Each matched branch ends by moving focus to BtnTemp,
' and a code that matches nothing changes neither images nor focus.
Partial Public Class BasicRowForm
    Inherits Form

#Region "Blue_Key"
    ''' <summary>
    ''' KeyAscii is treated as a character code, not a virtual-key code: lower and upper case
    ''' letters, digits, printable punctuation and four control codes are handled. Other values,
    ''' such as 0, negative numbers or codes above 126, fall through every branch and are ignored
    ''' after the two calls below.
    ''' </summary>
    Public Sub Blue_Key(ByVal KeyAscii As Integer)
        ' fingur_guide is called first and receives the code unchanged, so it runs even for codes
        ' the branches below do not match.
        fingur_guide(KeyAscii)
        ' ClearKey runs before any branch assigns an image, so the highlight set below is the last
        ' image change this method makes. Moving this call after the chain would change which
        ' image is left on the key.
        ClearKey()
        ' Lower case letters come first: 97 ('a') through 122 ('z') map one to one onto BtnA
        ' through BtnZ, so the offset from 97 equals the letter's position in the alphabet, e.g.
        ' 101 - 97 = 4, the fifth letter, BtnE.
        If KeyAscii = 97 Then
            ' The image is read from ImageCollectionForm1 on every call instead of being cached,
            ' so replacing BtnAB's image there changes what the next highlight shows.
            BtnA.BackgroundImage = ImageCollectionForm1.BtnAB.BackgroundImage
            ' BtnTemp takes focus after the highlight in this and every other matched branch. Any
            ' new branch should repeat this step to behave the same way.
            BtnTemp.Focus()
        ElseIf KeyAscii = 98 Then
            BtnB.BackgroundImage = ImageCollectionForm1.BtnBB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 99 Then
            BtnC.BackgroundImage = ImageCollectionForm1.BtnCB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 100 Then
            BtnD.BackgroundImage = ImageCollectionForm1.BtnDB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 101 Then
            BtnE.BackgroundImage = ImageCollectionForm1.BtnEB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 102 Then
            BtnF.BackgroundImage = ImageCollectionForm1.BtnFB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 103 Then
            BtnG.BackgroundImage = ImageCollectionForm1.BtnGB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 104 Then
            BtnH.BackgroundImage = ImageCollectionForm1.BtnHB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 105 Then
            BtnI.BackgroundImage = ImageCollectionForm1.BtnIB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 106 Then
            BtnJ.BackgroundImage = ImageCollectionForm1.BtnJB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 107 Then
            BtnK.BackgroundImage = ImageCollectionForm1.BtnKB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 108 Then
            BtnL.BackgroundImage = ImageCollectionForm1.BtnLB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 109 Then
            BtnM.BackgroundImage = ImageCollectionForm1.BtnMB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 110 Then
            BtnN.BackgroundImage = ImageCollectionForm1.BtnNB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 111 Then
            BtnO.BackgroundImage = ImageCollectionForm1.BtnOB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 112 Then
            BtnP.BackgroundImage = ImageCollectionForm1.BtnPB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 113 Then
            BtnQ.BackgroundImage = ImageCollectionForm1.BtnQB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 114 Then
            BtnR.BackgroundImage = ImageCollectionForm1.BtnRB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 115 Then
            BtnS.BackgroundImage = ImageCollectionForm1.BtnSB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 116 Then
            BtnT.BackgroundImage = ImageCollectionForm1.BtnTB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 117 Then
            BtnU.BackgroundImage = ImageCollectionForm1.BtnUB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 118 Then
            BtnV.BackgroundImage = ImageCollectionForm1.BtnVB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 119 Then
            BtnW.BackgroundImage = ImageCollectionForm1.BtnWB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 120 Then
            BtnX.BackgroundImage = ImageCollectionForm1.BtnXB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 121 Then
            BtnY.BackgroundImage = ImageCollectionForm1.BtnYB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 122 Then
            BtnZ.BackgroundImage = ImageCollectionForm1.BtnZB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 65 Then
            BtnA.BackgroundImage = ImageCollectionForm1.BtnAB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 66 Then
            BtnB.BackgroundImage = ImageCollectionForm1.BtnBB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 67 Then
            BtnC.BackgroundImage = ImageCollectionForm1.BtnCB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 68 Then
            BtnD.BackgroundImage = ImageCollectionForm1.BtnDB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 69 Then
            BtnE.BackgroundImage = ImageCollectionForm1.BtnEB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 70 Then
            BtnF.BackgroundImage = ImageCollectionForm1.BtnFB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 71 Then
            BtnG.BackgroundImage = ImageCollectionForm1.BtnGB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 72 Then
            BtnH.BackgroundImage = ImageCollectionForm1.BtnHB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 73 Then
            BtnI.BackgroundImage = ImageCollectionForm1.BtnIB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 74 Then
            BtnJ.BackgroundImage = ImageCollectionForm1.BtnJB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 75 Then
            BtnK.BackgroundImage = ImageCollectionForm1.BtnKB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 76 Then
            BtnL.BackgroundImage = ImageCollectionForm1.BtnLB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 77 Then
            BtnM.BackgroundImage = ImageCollectionForm1.BtnMB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 78 Then
            BtnN.BackgroundImage = ImageCollectionForm1.BtnNB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 79 Then
            BtnO.BackgroundImage = ImageCollectionForm1.BtnOB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 80 Then
            BtnP.BackgroundImage = ImageCollectionForm1.BtnPB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 81 Then
            BtnQ.BackgroundImage = ImageCollectionForm1.BtnQB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 82 Then
            BtnR.BackgroundImage = ImageCollectionForm1.BtnRB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 83 Then
            BtnS.BackgroundImage = ImageCollectionForm1.BtnSB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 84 Then
            BtnT.BackgroundImage = ImageCollectionForm1.BtnTB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 85 Then
            BtnU.BackgroundImage = ImageCollectionForm1.BtnUB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 86 Then
            BtnV.BackgroundImage = ImageCollectionForm1.BtnVB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 87 Then
            BtnW.BackgroundImage = ImageCollectionForm1.BtnWB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 88 Then
            BtnX.BackgroundImage = ImageCollectionForm1.BtnXB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 89 Then
            BtnY.BackgroundImage = ImageCollectionForm1.BtnYB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 90 Then
            BtnZ.BackgroundImage = ImageCollectionForm1.BtnZB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 48 Then
            Btn0.BackgroundImage = ImageCollectionForm1.Btn0B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 49 Then
            Btn1.BackgroundImage = ImageCollectionForm1.Btn1B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 50 Then
            Btn2.BackgroundImage = ImageCollectionForm1.Btn2B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 51 Then
            Btn3.BackgroundImage = ImageCollectionForm1.Btn3B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 52 Then
            Btn4.BackgroundImage = ImageCollectionForm1.Btn4B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 53 Then
            Btn5.BackgroundImage = ImageCollectionForm1.Btn5B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 54 Then
            Btn6.BackgroundImage = ImageCollectionForm1.Btn6B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 55 Then
            Btn7.BackgroundImage = ImageCollectionForm1.Btn7B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 56 Then
            Btn8.BackgroundImage = ImageCollectionForm1.Btn8B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 57 Then
            Btn9.BackgroundImage = ImageCollectionForm1.Btn9B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 33 Then
            Btn1.BackgroundImage = ImageCollectionForm1.Btn1B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 34 Then
            ' 34 (double quote) and 39 (apostrophe) both light BtnQuot, so either character shows
            ' the same key.
            BtnQuot.BackgroundImage = ImageCollectionForm1.BtnQuotB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 35 Then
            Btn3.BackgroundImage = ImageCollectionForm1.Btn3B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 36 Then
            Btn4.BackgroundImage = ImageCollectionForm1.Btn4B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 37 Then
            Btn5.BackgroundImage = ImageCollectionForm1.Btn5B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 38 Then
            Btn7.BackgroundImage = ImageCollectionForm1.Btn7B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 39 Then
            BtnQuot.BackgroundImage = ImageCollectionForm1.BtnQuotB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 40 Then
            Btn9.BackgroundImage = ImageCollectionForm1.Btn9B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 41 Then
            Btn0.BackgroundImage = ImageCollectionForm1.Btn0B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 42 Then
            Btn8.BackgroundImage = ImageCollectionForm1.Btn8B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 43 Then
            ' 43 ('+') and 61 ('=') both go to BtnPlus; likewise 45 ('-') and 95 ('_') go to
            ' BtnMinus.
            BtnPlus.BackgroundImage = ImageCollectionForm1.BtnPlusB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 44 Then
            ' 44 (',') and 60 ('<') share BtnLessThan, and 46 ('.') with 62 ('>') share
            ' BtnGreaterThan, matching the unshifted and shifted faces of one key.
            BtnLessThan.BackgroundImage = ImageCollectionForm1.BtnLessThanB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 45 Then
            BtnMinus.BackgroundImage = ImageCollectionForm1.BtnMinusB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 46 Then
            BtnGreaterThan.BackgroundImage = ImageCollectionForm1.BtnGreaterThanB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 47 Then
            ' 47 ('/') and 63 ('?') both resolve to BtnQueMark.
            BtnQueMark.BackgroundImage = ImageCollectionForm1.BtnQueMarkB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 58 Then
            ' 58 (':') and 59 (';') both light BtnColon.
            BtnColon.BackgroundImage = ImageCollectionForm1.BtnColonB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 59 Then
            BtnColon.BackgroundImage = ImageCollectionForm1.BtnColonB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 60 Then
            BtnLessThan.BackgroundImage = ImageCollectionForm1.BtnLessThanB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 61 Then
            BtnPlus.BackgroundImage = ImageCollectionForm1.BtnPlusB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 62 Then
            BtnGreaterThan.BackgroundImage = ImageCollectionForm1.BtnGreaterThanB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 63 Then
            BtnQueMark.BackgroundImage = ImageCollectionForm1.BtnQueMarkB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 64 Then
            ' 64 ('@') is the shifted face of the 2 key, so it lights Btn2 rather than a separate
            ' button.
            Btn2.BackgroundImage = ImageCollectionForm1.Btn2B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 91 Then
            ' Brackets and braces share keys: 91 ('[') and 123 ('{') light BtnLeftBress, and 93
            ' (']') with 125 ('}') light BtnRightBress.
            BtnLeftBress.BackgroundImage = ImageCollectionForm1.BtnLeftBressB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 92 Then
            ' 92 (backslash) and 124 ('|') both go to BtnPipe.
            BtnPipe.BackgroundImage = ImageCollectionForm1.BtnPipeB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 93 Then
            BtnRightBress.BackgroundImage = ImageCollectionForm1.BtnRightBressB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 94 Then
            ' 94 ('^') is the shifted 6, so it lights Btn6.
            Btn6.BackgroundImage = ImageCollectionForm1.Btn6B.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 95 Then
            BtnMinus.BackgroundImage = ImageCollectionForm1.BtnMinusB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 96 Then
            ' 96 (backtick) and 126 ('~') both light BtnTiled. The branches are not in numeric
            ' order here, which has no effect on results since every compared value appears only
            ' once in the chain.
            BtnTiled.BackgroundImage = ImageCollectionForm1.BtnTiledB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 126 Then
            BtnTiled.BackgroundImage = ImageCollectionForm1.BtnTiledB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 123 Then
            BtnLeftBress.BackgroundImage = ImageCollectionForm1.BtnLeftBressB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 124 Then
            BtnPipe.BackgroundImage = ImageCollectionForm1.BtnPipeB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 125 Then
            BtnRightBress.BackgroundImage = ImageCollectionForm1.BtnRightBressB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 32 Then
            ' 32 is the space character and lights BtnSpace.
            BtnSpace.BackgroundImage = ImageCollectionForm1.BtnSpaceB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 9 Then
            ' The last four branches cover control codes: 9 is tab and lights BtnTab, 13 is
            ' carriage return and lights BtnEnter, and 8 is backspace and lights BtnBS. A linefeed
            ' (10) has no branch and is ignored.
            BtnTab.BackgroundImage = ImageCollectionForm1.BtnTabB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 13 Then
            ' Only code 13 reaches BtnEnter, so a caller that reports Enter as a different code
            ' gets no highlight.
            BtnEnter.BackgroundImage = ImageCollectionForm1.BtnEnterB.BackgroundImage
            BtnTemp.Focus()
        ElseIf KeyAscii = 8 Then
            ' Backspace is the last case checked; anything still unmatched leaves the images as
            ' fingur_guide and ClearKey left them and keeps the current focus.
            BtnBS.BackgroundImage = ImageCollectionForm1.BtnBSB.BackgroundImage
            BtnTemp.Focus()
        End If
    End Sub
#End Region

End Class
