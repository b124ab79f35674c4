Partial Public Class TempExtensionRowForm
    Inherits Form

    ''' <summary>
    ''' These buttons draw the on-screen keyboard. WrongKey assigns to their BackgroundImage, so
    ''' each one must already be created before WrongKey runs, or that branch throws a
    ''' NullReferenceException. Each button stands for one physical key, so a shifted symbol and its
    ''' base character share one button.
    ''' </summary>
    Friend WithEvents BtnEnter As Button
    ''' <summary>
    ''' Set only by code 32, the space character, near the end of WrongKey.
    ''' </summary>
    Friend WithEvents BtnSpace As Button
    ''' <summary>
    ''' Set by two codes: Asc("\") is 92 and Asc("|") is 124. Both branches in WrongKey assign this
    ''' button the same image, so the board cannot show which of the two was typed.
    ''' </summary>
    Friend WithEvents BtnPipe As Button
    ''' <summary>
    ''' Set only by Asc(vbBack), which is 8. A backspace shows here only if the caller passes it as
    ''' that character code.
    ''' </summary>
    Friend WithEvents BtnBS As Button
    ''' <summary>
    ''' Shared by "+" (43) and "=" (61).
    ''' </summary>
    Friend WithEvents BtnPlus As Button
    ''' <summary>
    ''' Shared by "-" (45) and "_" (95).
    ''' </summary>
    Friend WithEvents BtnMinus As Button
    ''' <summary>
    ''' Shared by "]" (93) and "}" (125).
    ''' </summary>
    Friend WithEvents BtnRightBress As Button
    ''' <summary>
    ''' Shared by "[" (91) and "{" (123).
    ''' </summary>
    Friend WithEvents BtnLeftBress As Button
    ''' <summary>
    ''' Shared by the double quote (34) and the apostrophe (39).
    ''' </summary>
    Friend WithEvents BtnQuot As Button
    ''' <summary>
    ''' Set only by Asc(vbTab), which is 9.
    ''' </summary>
    Friend WithEvents BtnTab As Button
    ''' <summary>
    ''' Shared by "`" (96) and "~" (126).
    ''' </summary>
    Friend WithEvents BtnTiled As Button
    ''' <summary>
    ''' Shared by "/" (47) and "?" (63).
    ''' </summary>
    Friend WithEvents BtnQueMark As Button
    ''' <summary>
    ''' Shared by "." (46) and "&gt;" (62).
    ''' </summary>
    Friend WithEvents BtnGreaterThan As Button
    ''' <summary>
    ''' Shared by "," (44) and "&lt;" (60).
    ''' </summary>
    Friend WithEvents BtnLessThan As Button
    ''' <summary>
    ''' Each letter button from here down to BtnQ is set by two codes that differ by 32, lower case
    ''' and upper case. BtnM, for example, is set by 109 and by 77.
    ''' </summary>
    Friend WithEvents BtnM As Button
    Friend WithEvents BtnN As Button
    Friend WithEvents BtnB As Button
    Friend WithEvents BtnV As Button
    Friend WithEvents BtnC As Button
    Friend WithEvents BtnX As Button
    Friend WithEvents BtnZ As Button
    ''' <summary>
    ''' Shared by ":" (58) and ";" (59).
    ''' </summary>
    Friend WithEvents BtnColon As Button
    Friend WithEvents BtnL As Button
    Friend WithEvents BtnK As Button
    Friend WithEvents BtnJ As Button
    Friend WithEvents BtnH As Button
    Friend WithEvents BtnG As Button
    Friend WithEvents BtnF As Button
    Friend WithEvents BtnD As Button
    Friend WithEvents BtnS As Button
    Friend WithEvents BtnA As Button
    Friend WithEvents BtnP As Button
    Friend WithEvents BtnO As Button
    Friend WithEvents BtnI As Button
    Friend WithEvents BtnU As Button
    Friend WithEvents BtnY As Button
    Friend WithEvents BtnT As Button
    Friend WithEvents BtnR As Button
    Friend WithEvents BtnE As Button
    Friend WithEvents BtnW As Button
    Friend WithEvents BtnQ As Button
    ''' <summary>
    ''' Each digit button from here down to Btn1 is also set by one shifted symbol. Btn0 takes "0"
    ''' (48) and ")" (41).
    ''' </summary>
    Friend WithEvents Btn0 As Button
    ''' <summary>
    ''' Btn9 takes "9" (57) and "(" (40), and Btn8 below takes "8" (56) and "*" (42).
    ''' </summary>
    Friend WithEvents Btn9 As Button
    Friend WithEvents Btn8 As Button
    Friend WithEvents Btn7 As Button
    ''' <summary>
    ''' Btn6 takes "6" (54) and "^" (94), which is tested well after the other number-row symbols.
    ''' </summary>
    Friend WithEvents Btn6 As Button
    Friend WithEvents Btn5 As Button
    Friend WithEvents Btn4 As Button
    Friend WithEvents Btn3 As Button
    ''' <summary>
    ''' Btn2 takes "2" (50) and "@" (64).
    ''' </summary>
    Friend WithEvents Btn2 As Button
    ''' <summary>
    ''' Btn1 takes "1" (49) and "!" (33).
    ''' </summary>
    Friend WithEvents Btn1 As Button

    ''' <summary>
    ''' Turns the button for a mistyped character to its wrong-key image. KeyAscii is a character
    ''' code, not a Keys value: Asc("a") is 97, Asc("A") is 65 and Enter is 13. A code that matches
    ''' no branch changes nothing. This method only sets the wrong image and never puts back the
    ''' normal one.
    ''' </summary>
    Public Sub WrongKey(ByVal KeyAscii As Integer)
        ' The comparisons are exact integer matches, so each letter needs one lower-case and one
        ' upper-case branch. No two branches test the same code, so their order never changes
        ' which button is set.
        If KeyAscii = Asc("a") Then
            ' The image is read from ImageCollectionForm2.BtnAR when the call runs. If BtnAR is
            ' Nothing, reading its BackgroundImage throws, so that control must exist as well as
            ' BtnA. If BtnAR holds no image, BtnA's background is cleared instead.
            BtnA.BackgroundImage = ImageCollectionForm2.BtnAR.BackgroundImage
            ' Every branch leaves at once, so only one button changes per call.
            Exit Sub

        ElseIf KeyAscii = Asc("b") Then
            BtnB.BackgroundImage = ImageCollectionForm2.BtnBR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("c") Then
            BtnC.BackgroundImage = ImageCollectionForm2.BtnCR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("d") Then
            BtnD.BackgroundImage = ImageCollectionForm2.BtnDR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("e") Then
            BtnE.BackgroundImage = ImageCollectionForm2.BtnER.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("f") Then
            BtnF.BackgroundImage = ImageCollectionForm2.BtnFR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("g") Then
            BtnG.BackgroundImage = ImageCollectionForm2.BtnGR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("h") Then
            BtnH.BackgroundImage = ImageCollectionForm2.BtnHR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("i") Then
            BtnI.BackgroundImage = ImageCollectionForm2.BtnIR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("j") Then
            BtnJ.BackgroundImage = ImageCollectionForm2.BtnJR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("k") Then
            BtnK.BackgroundImage = ImageCollectionForm2.BtnKR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("l") Then
            BtnL.BackgroundImage = ImageCollectionForm2.BtnLR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("m") Then
            BtnM.BackgroundImage = ImageCollectionForm2.BtnMR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("n") Then
            BtnN.BackgroundImage = ImageCollectionForm2.BtnNR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("o") Then
            BtnO.BackgroundImage = ImageCollectionForm2.BtnOR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("p") Then
            BtnP.BackgroundImage = ImageCollectionForm2.BtnPR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("q") Then
            BtnQ.BackgroundImage = ImageCollectionForm2.BtnQR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("r") Then
            BtnR.BackgroundImage = ImageCollectionForm2.BtnRR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("s") Then
            BtnS.BackgroundImage = ImageCollectionForm2.BtnSR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("t") Then
            BtnT.BackgroundImage = ImageCollectionForm2.BtnTR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("u") Then
            BtnU.BackgroundImage = ImageCollectionForm2.BtnUR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("v") Then
            BtnV.BackgroundImage = ImageCollectionForm2.BtnVR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("w") Then
            BtnW.BackgroundImage = ImageCollectionForm2.BtnWR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("x") Then
            BtnX.BackgroundImage = ImageCollectionForm2.BtnXR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("y") Then
            BtnY.BackgroundImage = ImageCollectionForm2.BtnYR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("z") Then
            BtnZ.BackgroundImage = ImageCollectionForm2.BtnZR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("A") Then
            ' Upper-case codes 65 to 90 are tested only after all 26 lower-case branches fail.
            ' Asc("M") = 77 therefore fails 38 comparisons and matches on the 39th, setting the
            ' same BtnM as "m".
            BtnA.BackgroundImage = ImageCollectionForm2.BtnAR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("B") Then
            BtnB.BackgroundImage = ImageCollectionForm2.BtnBR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("C") Then
            BtnC.BackgroundImage = ImageCollectionForm2.BtnCR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("D") Then
            BtnD.BackgroundImage = ImageCollectionForm2.BtnDR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("E") Then
            BtnE.BackgroundImage = ImageCollectionForm2.BtnER.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("F") Then
            BtnF.BackgroundImage = ImageCollectionForm2.BtnFR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("G") Then
            BtnG.BackgroundImage = ImageCollectionForm2.BtnGR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("H") Then
            BtnH.BackgroundImage = ImageCollectionForm2.BtnHR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("I") Then
            BtnI.BackgroundImage = ImageCollectionForm2.BtnIR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("J") Then
            BtnJ.BackgroundImage = ImageCollectionForm2.BtnJR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("K") Then
            BtnK.BackgroundImage = ImageCollectionForm2.BtnKR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("L") Then
            BtnL.BackgroundImage = ImageCollectionForm2.BtnLR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("M") Then
            BtnM.BackgroundImage = ImageCollectionForm2.BtnMR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("N") Then
            BtnN.BackgroundImage = ImageCollectionForm2.BtnNR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("O") Then
            BtnO.BackgroundImage = ImageCollectionForm2.BtnOR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("P") Then
            BtnP.BackgroundImage = ImageCollectionForm2.BtnPR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("Q") Then
            BtnQ.BackgroundImage = ImageCollectionForm2.BtnQR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("R") Then
            BtnR.BackgroundImage = ImageCollectionForm2.BtnRR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("S") Then
            BtnS.BackgroundImage = ImageCollectionForm2.BtnSR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("T") Then
            BtnT.BackgroundImage = ImageCollectionForm2.BtnTR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("U") Then
            BtnU.BackgroundImage = ImageCollectionForm2.BtnUR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("V") Then
            BtnV.BackgroundImage = ImageCollectionForm2.BtnVR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("W") Then
            BtnW.BackgroundImage = ImageCollectionForm2.BtnWR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("X") Then
            BtnX.BackgroundImage = ImageCollectionForm2.BtnXR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("Y") Then
            BtnY.BackgroundImage = ImageCollectionForm2.BtnYR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("Z") Then
            BtnZ.BackgroundImage = ImageCollectionForm2.BtnZR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("0") Then
            ' Digits are codes 48 to 57. Each one sets the same button that its shifted symbol
            ' sets further down the chain.
            Btn0.BackgroundImage = ImageCollectionForm2.Btn0R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("1") Then
            Btn1.BackgroundImage = ImageCollectionForm2.Btn1R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("2") Then
            Btn2.BackgroundImage = ImageCollectionForm2.Btn2R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("3") Then
            Btn3.BackgroundImage = ImageCollectionForm2.Btn3R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("4") Then
            Btn4.BackgroundImage = ImageCollectionForm2.Btn4R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("5") Then
            Btn5.BackgroundImage = ImageCollectionForm2.Btn5R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("6") Then
            Btn6.BackgroundImage = ImageCollectionForm2.Btn6R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("7") Then
            Btn7.BackgroundImage = ImageCollectionForm2.Btn7R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("8") Then
            Btn8.BackgroundImage = ImageCollectionForm2.Btn8R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("9") Then
            Btn9.BackgroundImage = ImageCollectionForm2.Btn9R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("!") Then
            ' Asc("!") is 33. It sets Btn1 exactly as "1" (49) does above, so after either call
            ' Btn1 shows the same image.
            Btn1.BackgroundImage = ImageCollectionForm2.Btn1R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("""") Then
            ' The doubled quote inside the literal is one " character, so this branch tests code
            ' 34.
            BtnQuot.BackgroundImage = ImageCollectionForm2.BtnQuotR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("#") Then
            Btn3.BackgroundImage = ImageCollectionForm2.Btn3R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("$") Then
            Btn4.BackgroundImage = ImageCollectionForm2.Btn4R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("%") Then
            Btn5.BackgroundImage = ImageCollectionForm2.Btn5R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("&") Then
            Btn7.BackgroundImage = ImageCollectionForm2.Btn7R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("'") Then
            ' The apostrophe, code 39, sets the same button as the double quote.
            BtnQuot.BackgroundImage = ImageCollectionForm2.BtnQuotR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("(") Then
            Btn9.BackgroundImage = ImageCollectionForm2.Btn9R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc(")") Then
            Btn0.BackgroundImage = ImageCollectionForm2.Btn0R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("*") Then
            Btn8.BackgroundImage = ImageCollectionForm2.Btn8R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("+") Then
            BtnPlus.BackgroundImage = ImageCollectionForm2.BtnPlusR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc(",") Then
            ' The comma, code 44, sets BtnLessThan, which "<" (60) also reaches further down.
            BtnLessThan.BackgroundImage = ImageCollectionForm2.BtnLessThanR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("-") Then
            BtnMinus.BackgroundImage = ImageCollectionForm2.BtnMinusR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc(".") Then
            BtnGreaterThan.BackgroundImage = ImageCollectionForm2.BtnGreaterThanR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("/") Then
            BtnQueMark.BackgroundImage = ImageCollectionForm2.BtnQueMarkR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc(":") Then
            ' ":" is 58 and ";" in the next branch is 59, and both set BtnColon. Tests run in
            ' ascending code order through this stretch, though order does not matter for the
            ' result.
            BtnColon.BackgroundImage = ImageCollectionForm2.BtnColonR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc(";") Then
            BtnColon.BackgroundImage = ImageCollectionForm2.BtnColonR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("<") Then
            BtnLessThan.BackgroundImage = ImageCollectionForm2.BtnLessThanR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("=") Then
            BtnPlus.BackgroundImage = ImageCollectionForm2.BtnPlusR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc(">") Then
            BtnGreaterThan.BackgroundImage = ImageCollectionForm2.BtnGreaterThanR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("?") Then
            BtnQueMark.BackgroundImage = ImageCollectionForm2.BtnQueMarkR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("@") Then
            ' "@" is 64 and sets Btn2, the button that "2" (50) sets.
            Btn2.BackgroundImage = ImageCollectionForm2.Btn2R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("[") Then
            BtnLeftBress.BackgroundImage = ImageCollectionForm2.BtnLeftBressR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("\") Then
            ' A Visual Basic string literal has no backslash escapes, so "\" is one character,
            ' code 92.
            BtnPipe.BackgroundImage = ImageCollectionForm2.BtnPipeR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("]") Then
            BtnRightBress.BackgroundImage = ImageCollectionForm2.BtnRightBressR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("^") Then
            ' "^" is 94 and shares Btn6 with "6" (54).
            Btn6.BackgroundImage = ImageCollectionForm2.Btn6R.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("_") Then
            BtnMinus.BackgroundImage = ImageCollectionForm2.BtnMinusR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("`") Then
            ' The backquote, 96, and the tilde, 126, in the next branch both set BtnTiled.
            BtnTiled.BackgroundImage = ImageCollectionForm2.BtnTiledR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("~") Then
            BtnTiled.BackgroundImage = ImageCollectionForm2.BtnTiledR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("{") Then
            ' The braces and the bar, codes 123 to 125, are tested after every other printable
            ' symbol. They reuse the bracket buttons and BtnPipe that "[", "]" and "\" set
            ' earlier.
            BtnLeftBress.BackgroundImage = ImageCollectionForm2.BtnLeftBressR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("|") Then
            BtnPipe.BackgroundImage = ImageCollectionForm2.BtnPipeR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc("}") Then
            BtnRightBress.BackgroundImage = ImageCollectionForm2.BtnRightBressR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc(" ") Then
            ' Space is code 32, the lowest printable code tested here. The three branches after it
            ' handle control characters.
            BtnSpace.BackgroundImage = ImageCollectionForm2.BtnSpaceR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc(vbTab) Then
            ' vbTab is a one-character string, so Asc gives 9.
            BtnTab.BackgroundImage = ImageCollectionForm2.BtnTabR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc(vbCr) Then
            ' vbCr gives 13, so Enter sets this button only when it arrives as a carriage return.
            ' A lone line feed, code 10, matches no branch.
            BtnEnter.BackgroundImage = ImageCollectionForm2.BtnEnterR.BackgroundImage
            Exit Sub

        ElseIf KeyAscii = Asc(vbBack) Then
            ' vbBack gives 8. This is the last test, and a code that fails it leaves the method
            ' through End If without setting any button.
            BtnBS.BackgroundImage = ImageCollectionForm2.BtnBSR.BackgroundImage
            Exit Sub
        End If

    End Sub

End Class
