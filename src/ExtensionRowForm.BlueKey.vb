' Lights the on-screen keyboard key that matches a typed character code on a form derived from the
' Windows Forms Form class. Blue_Key first hands the code to fingur_guide and then calls ClearKey.
' Only after that does it set one button's background to the image of the button on
' ImageCollectionForm1 with the same name plus a B suffix. Upper and lower case letters resolve to
' one button, as do symbol pairs such as 49 '1' and 33 '!', so many codes map to each button. Each
' matched code ends by giving focus to BtnTemp, while an unmatched code changes neither an image
' nor the focus.
Partial Public Class ExtensionRowForm
    Inherits System.Windows.Forms.Form

''' <summary>
''' KeyAscii is tested as a plain character code in one If/ElseIf chain of 98 distinct values, so at
''' most one branch runs per call and the order of the branches does not change the result. Codes
''' outside the tested set, such as 10, 27, 127 or any negative value, fall through with no button
''' changed. fingur_guide and ClearKey have already run for those codes all the same.
''' </summary>
Public Sub Blue_Key(ByVal KeyAscii As Integer)
        ' fingur_guide receives the raw code before anything is cleared, so it sees the same value
        ' whether or not the chain below matches it.
        fingur_guide(KeyAscii)
        ' ClearKey runs before the chain assigns a new image, so the image set by a matched branch
        ' is the last change this method makes to that button. Swapping these two calls would let
        ' ClearKey act after the highlight is applied.
        ClearKey()
        ' Lowercase letters 97 'a' through 122 'z' are tested first; for example, 97 sets only
        ' BtnA, giving it the image of BtnAB.
        If (KeyAscii = 97) Then
            BtnA.BackgroundImage = ImageCollectionForm1.BtnAB.BackgroundImage
            ' Focus moves to BtnTemp inside each matched branch rather than once after End If, so
            ' an unmatched code leaves the focus where it was.
            BtnTemp.Focus()
        ElseIf (KeyAscii = 98) Then
            BtnB.BackgroundImage = ImageCollectionForm1.BtnBB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 99) Then
            BtnC.BackgroundImage = ImageCollectionForm1.BtnCB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 100) Then
            BtnD.BackgroundImage = ImageCollectionForm1.BtnDB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 101) Then
            BtnE.BackgroundImage = ImageCollectionForm1.BtnEB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 102) Then
            BtnF.BackgroundImage = ImageCollectionForm1.BtnFB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 103) Then
            BtnG.BackgroundImage = ImageCollectionForm1.BtnGB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 104) Then
            BtnH.BackgroundImage = ImageCollectionForm1.BtnHB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 105) Then
            BtnI.BackgroundImage = ImageCollectionForm1.BtnIB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 106) Then
            BtnJ.BackgroundImage = ImageCollectionForm1.BtnJB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 107) Then
            BtnK.BackgroundImage = ImageCollectionForm1.BtnKB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 108) Then
            BtnL.BackgroundImage = ImageCollectionForm1.BtnLB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 109) Then
            BtnM.BackgroundImage = ImageCollectionForm1.BtnMB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 110) Then
            BtnN.BackgroundImage = ImageCollectionForm1.BtnNB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 111) Then
            BtnO.BackgroundImage = ImageCollectionForm1.BtnOB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 112) Then
            BtnP.BackgroundImage = ImageCollectionForm1.BtnPB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 113) Then
            BtnQ.BackgroundImage = ImageCollectionForm1.BtnQB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 114) Then
            BtnR.BackgroundImage = ImageCollectionForm1.BtnRB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 115) Then
            BtnS.BackgroundImage = ImageCollectionForm1.BtnSB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 116) Then
            BtnT.BackgroundImage = ImageCollectionForm1.BtnTB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 117) Then
            BtnU.BackgroundImage = ImageCollectionForm1.BtnUB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 118) Then
            BtnV.BackgroundImage = ImageCollectionForm1.BtnVB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 119) Then
            BtnW.BackgroundImage = ImageCollectionForm1.BtnWB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 120) Then
            BtnX.BackgroundImage = ImageCollectionForm1.BtnXB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 121) Then
            BtnY.BackgroundImage = ImageCollectionForm1.BtnYB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 122) Then
            BtnZ.BackgroundImage = ImageCollectionForm1.BtnZB.BackgroundImage
            BtnTemp.Focus()
            'Capital Letters to Small Letters & Brightning the key
            'A to Z
        ElseIf (KeyAscii = 65) Then
            ' Uppercase 65 'A' lights the same BtnA as 97 'a', so a new letter key needs both a
            ' lowercase and an uppercase branch to light regardless of case.
            BtnA.BackgroundImage = ImageCollectionForm1.BtnAB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 66) Then
            BtnB.BackgroundImage = ImageCollectionForm1.BtnBB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 67) Then
            BtnC.BackgroundImage = ImageCollectionForm1.BtnCB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 68) Then
            BtnD.BackgroundImage = ImageCollectionForm1.BtnDB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 69) Then
            BtnE.BackgroundImage = ImageCollectionForm1.BtnEB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 70) Then
            BtnF.BackgroundImage = ImageCollectionForm1.BtnFB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 71) Then
            BtnG.BackgroundImage = ImageCollectionForm1.BtnGB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 72) Then
            BtnH.BackgroundImage = ImageCollectionForm1.BtnHB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 73) Then
            BtnI.BackgroundImage = ImageCollectionForm1.BtnIB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 74) Then
            BtnJ.BackgroundImage = ImageCollectionForm1.BtnJB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 75) Then
            BtnK.BackgroundImage = ImageCollectionForm1.BtnKB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 76) Then
            BtnL.BackgroundImage = ImageCollectionForm1.BtnLB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 77) Then
            BtnM.BackgroundImage = ImageCollectionForm1.BtnMB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 78) Then
            BtnN.BackgroundImage = ImageCollectionForm1.BtnNB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 79) Then
            BtnO.BackgroundImage = ImageCollectionForm1.BtnOB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 80) Then
            BtnP.BackgroundImage = ImageCollectionForm1.BtnPB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 81) Then
            BtnQ.BackgroundImage = ImageCollectionForm1.BtnQB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 82) Then
            BtnR.BackgroundImage = ImageCollectionForm1.BtnRB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 83) Then
            BtnS.BackgroundImage = ImageCollectionForm1.BtnSB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 84) Then
            BtnT.BackgroundImage = ImageCollectionForm1.BtnTB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 85) Then
            BtnU.BackgroundImage = ImageCollectionForm1.BtnUB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 86) Then
            BtnV.BackgroundImage = ImageCollectionForm1.BtnVB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 87) Then
            BtnW.BackgroundImage = ImageCollectionForm1.BtnWB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 88) Then
            BtnX.BackgroundImage = ImageCollectionForm1.BtnXB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 89) Then
            BtnY.BackgroundImage = ImageCollectionForm1.BtnYB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 90) Then
            BtnZ.BackgroundImage = ImageCollectionForm1.BtnZB.BackgroundImage
            BtnTemp.Focus()
            'Number Key
        ElseIf (KeyAscii = 48) Then
            ' Digits 48 '0' to 57 '9' map to Btn0 through Btn9 in order, so code 53 lights Btn5.
            Btn0.BackgroundImage = ImageCollectionForm1.Btn0B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 49) Then
            Btn1.BackgroundImage = ImageCollectionForm1.Btn1B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 50) Then
            Btn2.BackgroundImage = ImageCollectionForm1.Btn2B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 51) Then
            Btn3.BackgroundImage = ImageCollectionForm1.Btn3B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 52) Then
            Btn4.BackgroundImage = ImageCollectionForm1.Btn4B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 53) Then
            Btn5.BackgroundImage = ImageCollectionForm1.Btn5B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 54) Then
            Btn6.BackgroundImage = ImageCollectionForm1.Btn6B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 55) Then
            Btn7.BackgroundImage = ImageCollectionForm1.Btn7B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 56) Then
            Btn8.BackgroundImage = ImageCollectionForm1.Btn8B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 57) Then
            Btn9.BackgroundImage = ImageCollectionForm1.Btn9B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 33) Then
            ' From here each shifted symbol borrows the button of the key it shares, so 33 '!'
            ' lights Btn1 just as 49 '1' does above. Likewise 35 '#' lights Btn3, 36 '$' lights
            ' Btn4 and 37 '%' lights Btn5.
            Btn1.BackgroundImage = ImageCollectionForm1.Btn1B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 34) Then
            ' Code 34, the double quote, and code 39, the apostrophe, both light BtnQuot.
            BtnQuot.BackgroundImage = ImageCollectionForm1.BtnQuotB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 35) Then
            Btn3.BackgroundImage = ImageCollectionForm1.Btn3B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 36) Then
            Btn4.BackgroundImage = ImageCollectionForm1.Btn4B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 37) Then
            Btn5.BackgroundImage = ImageCollectionForm1.Btn5B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 38) Then
            ' 38 '&' lights Btn7, and 42 '*' below lights Btn8, following the shifted digit row.
            Btn7.BackgroundImage = ImageCollectionForm1.Btn7B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 39) Then
            BtnQuot.BackgroundImage = ImageCollectionForm1.BtnQuotB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 40) Then
            ' 40 '(' lights Btn9 and 41 ')' lights Btn0, the reverse order of their codes because
            ' each follows its digit key.
            Btn9.BackgroundImage = ImageCollectionForm1.Btn9B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 41) Then
            Btn0.BackgroundImage = ImageCollectionForm1.Btn0B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 42) Then
            Btn8.BackgroundImage = ImageCollectionForm1.Btn8B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 43) Then
            ' BtnPlus is lit for 43 '+' and 61 '=', BtnMinus for 45 '-' and 95 '_'.
            BtnPlus.BackgroundImage = ImageCollectionForm1.BtnPlusB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 44) Then
            ' 44 ',' and 60 '<' share BtnLessThan, 46 '.' and 62 '>' share BtnGreaterThan, and 47
            ' '/' and 63 '?' share BtnQueMark.
            BtnLessThan.BackgroundImage = ImageCollectionForm1.BtnLessThanB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 45) Then
            BtnMinus.BackgroundImage = ImageCollectionForm1.BtnMinusB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 46) Then
            BtnGreaterThan.BackgroundImage = ImageCollectionForm1.BtnGreaterThanB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 47) Then
            BtnQueMark.BackgroundImage = ImageCollectionForm1.BtnQueMarkB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 58) Then
            ' 58 ':' and 59 ';' both resolve to BtnColon, so the two branches differ only in the
            ' code they test.
            BtnColon.BackgroundImage = ImageCollectionForm1.BtnColonB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 59) Then
            BtnColon.BackgroundImage = ImageCollectionForm1.BtnColonB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 60) Then
            BtnLessThan.BackgroundImage = ImageCollectionForm1.BtnLessThanB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 61) Then
            BtnPlus.BackgroundImage = ImageCollectionForm1.BtnPlusB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 62) Then
            BtnGreaterThan.BackgroundImage = ImageCollectionForm1.BtnGreaterThanB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 63) Then
            BtnQueMark.BackgroundImage = ImageCollectionForm1.BtnQueMarkB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 64) Then
            ' 64 '@' lights Btn2, and 94 '^' further down lights Btn6, which completes the symbols
            ' that sit on digit keys.
            Btn2.BackgroundImage = ImageCollectionForm1.Btn2B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 91) Then
            ' 91 '[' and 123 '{' share BtnLeftBress, 92 '\' and 124 '|' share BtnPipe, and 93 ']'
            ' and 125 '}' share BtnRightBress. The brace codes are tested after 126, which has no
            ' effect because each code appears only once.
            BtnLeftBress.BackgroundImage = ImageCollectionForm1.BtnLeftBressB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 92) Then
            BtnPipe.BackgroundImage = ImageCollectionForm1.BtnPipeB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 93) Then
            BtnRightBress.BackgroundImage = ImageCollectionForm1.BtnRightBressB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 94) Then
            Btn6.BackgroundImage = ImageCollectionForm1.Btn6B.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 95) Then
            BtnMinus.BackgroundImage = ImageCollectionForm1.BtnMinusB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 96) Then
            ' 96 '`' and 126 '~' both light BtnTiled.
            BtnTiled.BackgroundImage = ImageCollectionForm1.BtnTiledB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 126) Then
            BtnTiled.BackgroundImage = ImageCollectionForm1.BtnTiledB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 123) Then
            BtnLeftBress.BackgroundImage = ImageCollectionForm1.BtnLeftBressB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 124) Then
            BtnPipe.BackgroundImage = ImageCollectionForm1.BtnPipeB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 125) Then
            BtnRightBress.BackgroundImage = ImageCollectionForm1.BtnRightBressB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 32) Then
            ' Whitespace and control keys close the chain, starting with 32, the space, which
            ' lights BtnSpace.
            BtnSpace.BackgroundImage = ImageCollectionForm1.BtnSpaceB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 9) Then
            ' 9 is the tab character, so a Tab press reaching this method lights BtnTab.
            BtnTab.BackgroundImage = ImageCollectionForm1.BtnTabB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 13) Then
            ' 13 is the carriage return, so Enter lights BtnEnter, while a bare line feed, 10, has
            ' no branch and lights nothing.
            BtnEnter.BackgroundImage = ImageCollectionForm1.BtnEnterB.BackgroundImage
            BtnTemp.Focus()
        ElseIf (KeyAscii = 8) Then
            ' 8 is backspace, which lights BtnBS. It is the last test, so any code still unmatched
            ' here leaves every button as ClearKey left it and does not move the focus.
            BtnBS.BackgroundImage = ImageCollectionForm1.BtnBSB.BackgroundImage
            BtnTemp.Focus()
        End If

    End Sub
End Class
