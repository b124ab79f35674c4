' Changes the look of one on-screen key button in response to a character code. WrongKey compares
' the code with a fixed set of printable characters and four whitespace or control characters.
' When the code matches, it copies the background image of the matching button on
' ImageCollectionForm2 onto the button of the same name on this form. Each match changes exactly
' one button, and a code outside the set changes nothing. Characters typed on the same physical
' key share a button, so upper and lower case letters share one, and shifted symbols use their
' base key's button. The method never puts back the image it replaces.
Partial Public Class ExtensionRowForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' KeyAscii is compared for exact equality with Asc of each literal, and the first match wins.
    ''' All the literals are distinct, so reordering the branches would not change any result. For
    ''' the ASCII characters listed, Asc gives the plain character code. For example, 97 matches "a"
    ''' and changes BtnA, and 65 matches "A" and changes the same BtnA. Codes that match no branch
    ''' fall through the If without any effect. These include 127, control codes other than tab,
    ''' carriage return and backspace, negative values and non-ASCII codes.
    ''' </summary>
    Public Sub WrongKey(ByVal KeyAscii As Integer)
        ' Each lowercase letter has its own button. The source image always comes from the
        ' ImageCollectionForm2 button with the same name plus an R suffix, for example BtnA from
        ' BtnAR.
        If KeyAscii = Asc("a") Then
            BtnA.BackgroundImage = ImageCollectionForm2.BtnAR.BackgroundImage
        ElseIf KeyAscii = Asc("b") Then
            BtnB.BackgroundImage = ImageCollectionForm2.BtnBR.BackgroundImage
        ElseIf KeyAscii = Asc("c") Then
            BtnC.BackgroundImage = ImageCollectionForm2.BtnCR.BackgroundImage
        ElseIf KeyAscii = Asc("d") Then
            BtnD.BackgroundImage = ImageCollectionForm2.BtnDR.BackgroundImage
        ElseIf KeyAscii = Asc("e") Then
            BtnE.BackgroundImage = ImageCollectionForm2.BtnER.BackgroundImage
        ElseIf KeyAscii = Asc("f") Then
            BtnF.BackgroundImage = ImageCollectionForm2.BtnFR.BackgroundImage
        ElseIf KeyAscii = Asc("g") Then
            BtnG.BackgroundImage = ImageCollectionForm2.BtnGR.BackgroundImage
        ElseIf KeyAscii = Asc("h") Then
            BtnH.BackgroundImage = ImageCollectionForm2.BtnHR.BackgroundImage
        ElseIf KeyAscii = Asc("i") Then
            BtnI.BackgroundImage = ImageCollectionForm2.BtnIR.BackgroundImage
        ElseIf KeyAscii = Asc("j") Then
            BtnJ.BackgroundImage = ImageCollectionForm2.BtnJR.BackgroundImage
        ElseIf KeyAscii = Asc("k") Then
            BtnK.BackgroundImage = ImageCollectionForm2.BtnKR.BackgroundImage
        ElseIf KeyAscii = Asc("l") Then
            BtnL.BackgroundImage = ImageCollectionForm2.BtnLR.BackgroundImage
        ElseIf KeyAscii = Asc("m") Then
            BtnM.BackgroundImage = ImageCollectionForm2.BtnMR.BackgroundImage
        ElseIf KeyAscii = Asc("n") Then
            BtnN.BackgroundImage = ImageCollectionForm2.BtnNR.BackgroundImage
        ElseIf KeyAscii = Asc("o") Then
            BtnO.BackgroundImage = ImageCollectionForm2.BtnOR.BackgroundImage
        ElseIf KeyAscii = Asc("p") Then
            BtnP.BackgroundImage = ImageCollectionForm2.BtnPR.BackgroundImage
        ElseIf KeyAscii = Asc("q") Then
            BtnQ.BackgroundImage = ImageCollectionForm2.BtnQR.BackgroundImage
        ElseIf KeyAscii = Asc("r") Then
            BtnR.BackgroundImage = ImageCollectionForm2.BtnRR.BackgroundImage
        ElseIf KeyAscii = Asc("s") Then
            BtnS.BackgroundImage = ImageCollectionForm2.BtnSR.BackgroundImage
        ElseIf KeyAscii = Asc("t") Then
            BtnT.BackgroundImage = ImageCollectionForm2.BtnTR.BackgroundImage
        ElseIf KeyAscii = Asc("u") Then
            BtnU.BackgroundImage = ImageCollectionForm2.BtnUR.BackgroundImage
        ElseIf KeyAscii = Asc("v") Then
            BtnV.BackgroundImage = ImageCollectionForm2.BtnVR.BackgroundImage
        ElseIf KeyAscii = Asc("w") Then
            BtnW.BackgroundImage = ImageCollectionForm2.BtnWR.BackgroundImage
        ElseIf KeyAscii = Asc("x") Then
            BtnX.BackgroundImage = ImageCollectionForm2.BtnXR.BackgroundImage
        ElseIf KeyAscii = Asc("y") Then
            BtnY.BackgroundImage = ImageCollectionForm2.BtnYR.BackgroundImage
        ElseIf KeyAscii = Asc("z") Then
            BtnZ.BackgroundImage = ImageCollectionForm2.BtnZR.BackgroundImage

        ElseIf KeyAscii = Asc("A") Then
            ' Upper case is a separate set of codes (65 to 90) from lower case (97 to 122), so the
            ' check is repeated here. The branches target the same buttons as the lowercase block,
            ' and no separate shift button is changed.
            BtnA.BackgroundImage = ImageCollectionForm2.BtnAR.BackgroundImage
        ElseIf KeyAscii = Asc("B") Then
            BtnB.BackgroundImage = ImageCollectionForm2.BtnBR.BackgroundImage
        ElseIf KeyAscii = Asc("C") Then
            BtnC.BackgroundImage = ImageCollectionForm2.BtnCR.BackgroundImage
        ElseIf KeyAscii = Asc("D") Then
            BtnD.BackgroundImage = ImageCollectionForm2.BtnDR.BackgroundImage
        ElseIf KeyAscii = Asc("E") Then
            BtnE.BackgroundImage = ImageCollectionForm2.BtnER.BackgroundImage
        ElseIf KeyAscii = Asc("F") Then
            BtnF.BackgroundImage = ImageCollectionForm2.BtnFR.BackgroundImage
        ElseIf KeyAscii = Asc("G") Then
            BtnG.BackgroundImage = ImageCollectionForm2.BtnGR.BackgroundImage
        ElseIf KeyAscii = Asc("H") Then
            BtnH.BackgroundImage = ImageCollectionForm2.BtnHR.BackgroundImage
        ElseIf KeyAscii = Asc("I") Then
            BtnI.BackgroundImage = ImageCollectionForm2.BtnIR.BackgroundImage
        ElseIf KeyAscii = Asc("J") Then
            BtnJ.BackgroundImage = ImageCollectionForm2.BtnJR.BackgroundImage
        ElseIf KeyAscii = Asc("K") Then
            BtnK.BackgroundImage = ImageCollectionForm2.BtnKR.BackgroundImage
        ElseIf KeyAscii = Asc("L") Then
            BtnL.BackgroundImage = ImageCollectionForm2.BtnLR.BackgroundImage
        ElseIf KeyAscii = Asc("M") Then
            BtnM.BackgroundImage = ImageCollectionForm2.BtnMR.BackgroundImage
        ElseIf KeyAscii = Asc("N") Then
            BtnN.BackgroundImage = ImageCollectionForm2.BtnNR.BackgroundImage
        ElseIf KeyAscii = Asc("O") Then
            BtnO.BackgroundImage = ImageCollectionForm2.BtnOR.BackgroundImage
        ElseIf KeyAscii = Asc("P") Then
            BtnP.BackgroundImage = ImageCollectionForm2.BtnPR.BackgroundImage
        ElseIf KeyAscii = Asc("Q") Then
            BtnQ.BackgroundImage = ImageCollectionForm2.BtnQR.BackgroundImage
        ElseIf KeyAscii = Asc("R") Then
            BtnR.BackgroundImage = ImageCollectionForm2.BtnRR.BackgroundImage
        ElseIf KeyAscii = Asc("S") Then
            BtnS.BackgroundImage = ImageCollectionForm2.BtnSR.BackgroundImage
        ElseIf KeyAscii = Asc("T") Then
            BtnT.BackgroundImage = ImageCollectionForm2.BtnTR.BackgroundImage
        ElseIf KeyAscii = Asc("U") Then
            BtnU.BackgroundImage = ImageCollectionForm2.BtnUR.BackgroundImage
        ElseIf KeyAscii = Asc("V") Then
            BtnV.BackgroundImage = ImageCollectionForm2.BtnVR.BackgroundImage
        ElseIf KeyAscii = Asc("W") Then
            BtnW.BackgroundImage = ImageCollectionForm2.BtnWR.BackgroundImage
        ElseIf KeyAscii = Asc("X") Then
            BtnX.BackgroundImage = ImageCollectionForm2.BtnXR.BackgroundImage
        ElseIf KeyAscii = Asc("Y") Then
            BtnY.BackgroundImage = ImageCollectionForm2.BtnYR.BackgroundImage
        ElseIf KeyAscii = Asc("Z") Then
            BtnZ.BackgroundImage = ImageCollectionForm2.BtnZR.BackgroundImage

        ElseIf KeyAscii = Asc("0") Then
            ' The digits 0 to 9 (codes 48 to 57) each map to their own button. The symbol branches
            ' below reuse these buttons.
            Btn0.BackgroundImage = ImageCollectionForm2.Btn0R.BackgroundImage
        ElseIf KeyAscii = Asc("1") Then
            Btn1.BackgroundImage = ImageCollectionForm2.Btn1R.BackgroundImage
        ElseIf KeyAscii = Asc("2") Then
            Btn2.BackgroundImage = ImageCollectionForm2.Btn2R.BackgroundImage
        ElseIf KeyAscii = Asc("3") Then
            Btn3.BackgroundImage = ImageCollectionForm2.Btn3R.BackgroundImage
        ElseIf KeyAscii = Asc("4") Then
            Btn4.BackgroundImage = ImageCollectionForm2.Btn4R.BackgroundImage
        ElseIf KeyAscii = Asc("5") Then
            Btn5.BackgroundImage = ImageCollectionForm2.Btn5R.BackgroundImage
        ElseIf KeyAscii = Asc("6") Then
            Btn6.BackgroundImage = ImageCollectionForm2.Btn6R.BackgroundImage
        ElseIf KeyAscii = Asc("7") Then
            Btn7.BackgroundImage = ImageCollectionForm2.Btn7R.BackgroundImage
        ElseIf KeyAscii = Asc("8") Then
            Btn8.BackgroundImage = ImageCollectionForm2.Btn8R.BackgroundImage
        ElseIf KeyAscii = Asc("9") Then
            Btn9.BackgroundImage = ImageCollectionForm2.Btn9R.BackgroundImage

        ElseIf KeyAscii = Asc("!") Then
            ' Symbols are mapped to the button of the key they share on a standard US keyboard
            ' layout. For example, "!" (33) changes Btn1, just as "1" (49) does, so the two codes
            ' give the same visible result.
            Btn1.BackgroundImage = ImageCollectionForm2.Btn1R.BackgroundImage
        ElseIf KeyAscii = Asc("""") Then
            ' Asc("""") is the double-quote character (34). It shares BtnQuot with the apostrophe
            ' (39), which is handled a few branches later.
            BtnQuot.BackgroundImage = ImageCollectionForm2.BtnQuotR.BackgroundImage
        ElseIf KeyAscii = Asc("#") Then
            Btn3.BackgroundImage = ImageCollectionForm2.Btn3R.BackgroundImage
        ElseIf KeyAscii = Asc("$") Then
            Btn4.BackgroundImage = ImageCollectionForm2.Btn4R.BackgroundImage
        ElseIf KeyAscii = Asc("%") Then
            Btn5.BackgroundImage = ImageCollectionForm2.Btn5R.BackgroundImage
        ElseIf KeyAscii = Asc("&") Then
            Btn7.BackgroundImage = ImageCollectionForm2.Btn7R.BackgroundImage
        ElseIf KeyAscii = Asc("'") Then
            BtnQuot.BackgroundImage = ImageCollectionForm2.BtnQuotR.BackgroundImage
        ElseIf KeyAscii = Asc("(") Then
            Btn9.BackgroundImage = ImageCollectionForm2.Btn9R.BackgroundImage
        ElseIf KeyAscii = Asc(")") Then
            Btn0.BackgroundImage = ImageCollectionForm2.Btn0R.BackgroundImage
        ElseIf KeyAscii = Asc("*") Then
            Btn8.BackgroundImage = ImageCollectionForm2.Btn8R.BackgroundImage
        ElseIf KeyAscii = Asc("+") Then
            ' "+" and "=" both change BtnPlus. Similarly, "-" and "_" both change BtnMinus.
            BtnPlus.BackgroundImage = ImageCollectionForm2.BtnPlusR.BackgroundImage
        ElseIf KeyAscii = Asc(",") Then
            ' The comma changes BtnLessThan, the same button as "<". The period likewise shares
            ' BtnGreaterThan with ">".
            BtnLessThan.BackgroundImage = ImageCollectionForm2.BtnLessThanR.BackgroundImage
        ElseIf KeyAscii = Asc("-") Then
            BtnMinus.BackgroundImage = ImageCollectionForm2.BtnMinusR.BackgroundImage
        ElseIf KeyAscii = Asc(".") Then
            BtnGreaterThan.BackgroundImage = ImageCollectionForm2.BtnGreaterThanR.BackgroundImage
        ElseIf KeyAscii = Asc("/") Then
            ' "/" and "?" share BtnQueMark, following the same base and shifted pairing as the
            ' other symbol keys.
            BtnQueMark.BackgroundImage = ImageCollectionForm2.BtnQueMarkR.BackgroundImage
        ElseIf KeyAscii = Asc(":") Then
            ' The colon and semicolon both change BtnColon, so code 58 and code 59 are
            ' indistinguishable in the result.
            BtnColon.BackgroundImage = ImageCollectionForm2.BtnColonR.BackgroundImage
        ElseIf KeyAscii = Asc(";") Then
            BtnColon.BackgroundImage = ImageCollectionForm2.BtnColonR.BackgroundImage
        ElseIf KeyAscii = Asc("<") Then
            BtnLessThan.BackgroundImage = ImageCollectionForm2.BtnLessThanR.BackgroundImage
        ElseIf KeyAscii = Asc("=") Then
            BtnPlus.BackgroundImage = ImageCollectionForm2.BtnPlusR.BackgroundImage
        ElseIf KeyAscii = Asc(">") Then
            BtnGreaterThan.BackgroundImage = ImageCollectionForm2.BtnGreaterThanR.BackgroundImage
        ElseIf KeyAscii = Asc("?") Then
            BtnQueMark.BackgroundImage = ImageCollectionForm2.BtnQueMarkR.BackgroundImage
        ElseIf KeyAscii = Asc("@") Then
            ' "@" (64) goes to Btn2 and "^" (94) to Btn6. This mirrors the "!" to Btn1 mapping, so
            ' every shifted digit-row symbol, except those taken by "(" and ")", lands on the
            ' digit button beneath it.
            Btn2.BackgroundImage = ImageCollectionForm2.Btn2R.BackgroundImage
        ElseIf KeyAscii = Asc("[") Then
            ' The square and curly brackets share buttons: "[" and "{" change BtnLeftBress, and
            ' "]" and "}" change BtnRightBress. The backslash (92) and "|" (124) both change
            ' BtnPipe.
            BtnLeftBress.BackgroundImage = ImageCollectionForm2.BtnLeftBressR.BackgroundImage
        ElseIf KeyAscii = Asc("\") Then
            BtnPipe.BackgroundImage = ImageCollectionForm2.BtnPipeR.BackgroundImage
        ElseIf KeyAscii = Asc("]") Then
            BtnRightBress.BackgroundImage = ImageCollectionForm2.BtnRightBressR.BackgroundImage
        ElseIf KeyAscii = Asc("^") Then
            Btn6.BackgroundImage = ImageCollectionForm2.Btn6R.BackgroundImage
        ElseIf KeyAscii = Asc("_") Then
            BtnMinus.BackgroundImage = ImageCollectionForm2.BtnMinusR.BackgroundImage
        ElseIf KeyAscii = Asc("`") Then
            ' The backtick (96) and tilde (126) both change BtnTiled. These are the last printable
            ' symbols checked, so 127 and above never match.
            BtnTiled.BackgroundImage = ImageCollectionForm2.BtnTiledR.BackgroundImage
        ElseIf KeyAscii = Asc("~") Then
            BtnTiled.BackgroundImage = ImageCollectionForm2.BtnTiledR.BackgroundImage
        ElseIf KeyAscii = Asc("{") Then
            BtnLeftBress.BackgroundImage = ImageCollectionForm2.BtnLeftBressR.BackgroundImage
        ElseIf KeyAscii = Asc("|") Then
            BtnPipe.BackgroundImage = ImageCollectionForm2.BtnPipeR.BackgroundImage
        ElseIf KeyAscii = Asc("}") Then
            BtnRightBress.BackgroundImage = ImageCollectionForm2.BtnRightBressR.BackgroundImage

        ElseIf KeyAscii = Asc(" ") Then
            ' Only four non-printing codes are recognised: space 32, tab 9, carriage return 13 and
            ' backspace 8. A line feed (10) does not change BtnEnter, because only vbCr is
            ' compared here.
            BtnSpace.BackgroundImage = ImageCollectionForm2.BtnSpaceR.BackgroundImage
        ElseIf KeyAscii = Asc(vbTab) Then
            BtnTab.BackgroundImage = ImageCollectionForm2.BtnTabR.BackgroundImage
        ElseIf KeyAscii = Asc(vbCr) Then
            BtnEnter.BackgroundImage = ImageCollectionForm2.BtnEnterR.BackgroundImage
        ElseIf KeyAscii = Asc(vbBack) Then
            BtnBS.BackgroundImage = ImageCollectionForm2.BtnBSR.BackgroundImage
        End If
    End Sub

End Class
