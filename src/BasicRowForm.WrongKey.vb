' Maps a typed character code to the on-screen key button that produces it and repaints that
' button with the background image of a matching button on ImageCollectionForm2, whose name is the
' same plus a trailing R. WrongKey is the one method in this part of the class, and it works only
' through the button fields declared below and the R buttons of ImageCollectionForm2. Lowercase
' and uppercase letters, a digit and its shifted symbol, and both characters of each punctuation
' key share one button. A caller can therefore pass the raw character code without first
' normalising case or Shift state. Each button a case touches must exist when the method runs, or
' that assignment fails with a null reference.
Partial Public Class BasicRowForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' KeyAscii is read as a plain ASCII code. Every printable code from 32 to 126, plus 8, 9 and
    ''' 13, selects exactly one button. Any other value, negative or above 126 included, matches no
    ''' Case and leaves the form unchanged. Nothing is returned and no other state is touched.
    ''' Calling it again with the same code just reassigns the same image.
    ''' </summary>
    Public Sub WrongKey(ByVal KeyAscii As Integer)
        ' Cases are grouped by kind rather than sorted. No value appears twice, so case order has
        ' no effect and a new case can go anywhere.
        Select Case KeyAscii
            ' Lowercase letters run from 97 ('a') to 122 ('z'), and code minus 96 gives the
            ' letter's position. For example, 104 - 96 = 8, the eighth letter h, so 104 reaches
            ' BtnH.
            Case 97
                BtnA.BackgroundImage = ImageCollectionForm2.BtnAR.BackgroundImage
            Case 98
                BtnB.BackgroundImage = ImageCollectionForm2.BtnBR.BackgroundImage
            Case 99
                BtnC.BackgroundImage = ImageCollectionForm2.BtnCR.BackgroundImage
            Case 100
                BtnD.BackgroundImage = ImageCollectionForm2.BtnDR.BackgroundImage
            Case 101
                BtnE.BackgroundImage = ImageCollectionForm2.BtnER.BackgroundImage
            Case 102
                BtnF.BackgroundImage = ImageCollectionForm2.BtnFR.BackgroundImage
            Case 103
                BtnG.BackgroundImage = ImageCollectionForm2.BtnGR.BackgroundImage
            Case 104
                BtnH.BackgroundImage = ImageCollectionForm2.BtnHR.BackgroundImage
            Case 105
                BtnI.BackgroundImage = ImageCollectionForm2.BtnIR.BackgroundImage
            Case 106
                BtnJ.BackgroundImage = ImageCollectionForm2.BtnJR.BackgroundImage
            Case 107
                BtnK.BackgroundImage = ImageCollectionForm2.BtnKR.BackgroundImage
            Case 108
                BtnL.BackgroundImage = ImageCollectionForm2.BtnLR.BackgroundImage
            Case 109
                BtnM.BackgroundImage = ImageCollectionForm2.BtnMR.BackgroundImage
            Case 110
                BtnN.BackgroundImage = ImageCollectionForm2.BtnNR.BackgroundImage
            Case 111
                BtnO.BackgroundImage = ImageCollectionForm2.BtnOR.BackgroundImage
            Case 112
                BtnP.BackgroundImage = ImageCollectionForm2.BtnPR.BackgroundImage
            Case 113
                BtnQ.BackgroundImage = ImageCollectionForm2.BtnQR.BackgroundImage
            Case 114
                BtnR.BackgroundImage = ImageCollectionForm2.BtnRR.BackgroundImage
            Case 115
                BtnS.BackgroundImage = ImageCollectionForm2.BtnSR.BackgroundImage
            Case 116
                BtnT.BackgroundImage = ImageCollectionForm2.BtnTR.BackgroundImage
            Case 117
                BtnU.BackgroundImage = ImageCollectionForm2.BtnUR.BackgroundImage
            Case 118
                BtnV.BackgroundImage = ImageCollectionForm2.BtnVR.BackgroundImage
            Case 119
                BtnW.BackgroundImage = ImageCollectionForm2.BtnWR.BackgroundImage
            Case 120
                BtnX.BackgroundImage = ImageCollectionForm2.BtnXR.BackgroundImage
            Case 121
                BtnY.BackgroundImage = ImageCollectionForm2.BtnYR.BackgroundImage
            Case 122
                BtnZ.BackgroundImage = ImageCollectionForm2.BtnZR.BackgroundImage
            ' Uppercase codes 65 to 90 sit exactly 32 below their lowercase forms and light the
            ' same buttons. For example, 72 ('H') + 32 = 104, which also reaches BtnH, so Shift
            ' state has no effect on letters.
            Case 65
                BtnA.BackgroundImage = ImageCollectionForm2.BtnAR.BackgroundImage
            Case 66
                BtnB.BackgroundImage = ImageCollectionForm2.BtnBR.BackgroundImage
            Case 67
                BtnC.BackgroundImage = ImageCollectionForm2.BtnCR.BackgroundImage
            Case 68
                BtnD.BackgroundImage = ImageCollectionForm2.BtnDR.BackgroundImage
            Case 69
                BtnE.BackgroundImage = ImageCollectionForm2.BtnER.BackgroundImage
            Case 70
                BtnF.BackgroundImage = ImageCollectionForm2.BtnFR.BackgroundImage
            Case 71
                BtnG.BackgroundImage = ImageCollectionForm2.BtnGR.BackgroundImage
            Case 72
                BtnH.BackgroundImage = ImageCollectionForm2.BtnHR.BackgroundImage
            Case 73
                BtnI.BackgroundImage = ImageCollectionForm2.BtnIR.BackgroundImage
            Case 74
                BtnJ.BackgroundImage = ImageCollectionForm2.BtnJR.BackgroundImage
            Case 75
                BtnK.BackgroundImage = ImageCollectionForm2.BtnKR.BackgroundImage
            Case 76
                BtnL.BackgroundImage = ImageCollectionForm2.BtnLR.BackgroundImage
            Case 77
                BtnM.BackgroundImage = ImageCollectionForm2.BtnMR.BackgroundImage
            Case 78
                BtnN.BackgroundImage = ImageCollectionForm2.BtnNR.BackgroundImage
            Case 79
                BtnO.BackgroundImage = ImageCollectionForm2.BtnOR.BackgroundImage
            Case 80
                BtnP.BackgroundImage = ImageCollectionForm2.BtnPR.BackgroundImage
            Case 81
                BtnQ.BackgroundImage = ImageCollectionForm2.BtnQR.BackgroundImage
            Case 82
                BtnR.BackgroundImage = ImageCollectionForm2.BtnRR.BackgroundImage
            Case 83
                BtnS.BackgroundImage = ImageCollectionForm2.BtnSR.BackgroundImage
            Case 84
                BtnT.BackgroundImage = ImageCollectionForm2.BtnTR.BackgroundImage
            Case 85
                BtnU.BackgroundImage = ImageCollectionForm2.BtnUR.BackgroundImage
            Case 86
                BtnV.BackgroundImage = ImageCollectionForm2.BtnVR.BackgroundImage
            Case 87
                BtnW.BackgroundImage = ImageCollectionForm2.BtnWR.BackgroundImage
            Case 88
                BtnX.BackgroundImage = ImageCollectionForm2.BtnXR.BackgroundImage
            Case 89
                BtnY.BackgroundImage = ImageCollectionForm2.BtnYR.BackgroundImage
            Case 90
                BtnZ.BackgroundImage = ImageCollectionForm2.BtnZR.BackgroundImage
            ' Digits run from 48 ('0') to 57 ('9'), and code minus 48 is the digit, so 53 reaches
            ' Btn5.
            Case 48
                Btn0.BackgroundImage = ImageCollectionForm2.Btn0R.BackgroundImage
            Case 49
                Btn1.BackgroundImage = ImageCollectionForm2.Btn1R.BackgroundImage
            Case 50
                Btn2.BackgroundImage = ImageCollectionForm2.Btn2R.BackgroundImage
            Case 51
                Btn3.BackgroundImage = ImageCollectionForm2.Btn3R.BackgroundImage
            Case 52
                Btn4.BackgroundImage = ImageCollectionForm2.Btn4R.BackgroundImage
            Case 53
                Btn5.BackgroundImage = ImageCollectionForm2.Btn5R.BackgroundImage
            Case 54
                Btn6.BackgroundImage = ImageCollectionForm2.Btn6R.BackgroundImage
            Case 55
                Btn7.BackgroundImage = ImageCollectionForm2.Btn7R.BackgroundImage
            Case 56
                Btn8.BackgroundImage = ImageCollectionForm2.Btn8R.BackgroundImage
            Case 57
                Btn9.BackgroundImage = ImageCollectionForm2.Btn9R.BackgroundImage
            ' Shifted digit symbols follow a US key layout: 33 '!' goes to Btn1, 35 '#' to Btn3,
            ' 36 '$' to Btn4, 37 '%' to Btn5, 38 '&' to Btn7, 40 '(' to Btn9, 41 ')' to Btn0 and
            ' 42 '*' to Btn8. The other two, '@' (64) and '^' (94), appear further down with Btn2
            ' and Btn6.
            Case 33
                Btn1.BackgroundImage = ImageCollectionForm2.Btn1R.BackgroundImage
            ' The double quote 34 and the apostrophe 39 share BtnQuot, just as the other
            ' punctuation pairs below share one button per physical key.
            Case 34
                BtnQuot.BackgroundImage = ImageCollectionForm2.BtnQuotR.BackgroundImage
            Case 35
                Btn3.BackgroundImage = ImageCollectionForm2.Btn3R.BackgroundImage
            Case 36
                Btn4.BackgroundImage = ImageCollectionForm2.Btn4R.BackgroundImage
            Case 37
                Btn5.BackgroundImage = ImageCollectionForm2.Btn5R.BackgroundImage
            Case 38
                Btn7.BackgroundImage = ImageCollectionForm2.Btn7R.BackgroundImage
            Case 39
                BtnQuot.BackgroundImage = ImageCollectionForm2.BtnQuotR.BackgroundImage
            Case 40
                Btn9.BackgroundImage = ImageCollectionForm2.Btn9R.BackgroundImage
            Case 41
                Btn0.BackgroundImage = ImageCollectionForm2.Btn0R.BackgroundImage
            Case 42
                Btn8.BackgroundImage = ImageCollectionForm2.Btn8R.BackgroundImage
            ' The plus sign 43 and the equals sign 61 both select BtnPlus.
            Case 43
                BtnPlus.BackgroundImage = ImageCollectionForm2.BtnPlusR.BackgroundImage
            ' The comma 44 and '<' 60 both land on BtnLessThan. Likewise '.' 46 and '>' 62 land on
            ' BtnGreaterThan, '/' 47 and '?' 63 on BtnQueMark, and '-' 45 and '_' 95 on BtnMinus.
            ' The two halves of each key sit apart in the list, so changing one half means making
            ' the same change in its partner case.
            Case 44
                BtnLessThan.BackgroundImage = ImageCollectionForm2.BtnLessThanR.BackgroundImage
            Case 45
                BtnMinus.BackgroundImage = ImageCollectionForm2.BtnMinusR.BackgroundImage
            Case 46
                BtnGreaterThan.BackgroundImage = ImageCollectionForm2.BtnGreaterThanR.BackgroundImage
            Case 47
                BtnQueMark.BackgroundImage = ImageCollectionForm2.BtnQueMarkR.BackgroundImage
            ' The colon 58 and the semicolon 59 both select BtnColon.
            Case 58
                BtnColon.BackgroundImage = ImageCollectionForm2.BtnColonR.BackgroundImage
            Case 59
                BtnColon.BackgroundImage = ImageCollectionForm2.BtnColonR.BackgroundImage
            Case 60
                BtnLessThan.BackgroundImage = ImageCollectionForm2.BtnLessThanR.BackgroundImage
            Case 61
                BtnPlus.BackgroundImage = ImageCollectionForm2.BtnPlusR.BackgroundImage
            Case 62
                BtnGreaterThan.BackgroundImage = ImageCollectionForm2.BtnGreaterThanR.BackgroundImage
            Case 63
                BtnQueMark.BackgroundImage = ImageCollectionForm2.BtnQueMarkR.BackgroundImage
            Case 64
                Btn2.BackgroundImage = ImageCollectionForm2.Btn2R.BackgroundImage
            ' Code 91 '[' pairs with 123 '{' on BtnLeftBress, 92 '\' with 124 '|' on BtnPipe, and
            ' 93 ']' with 125 '}' on BtnRightBress.
            Case 91
                BtnLeftBress.BackgroundImage = ImageCollectionForm2.BtnLeftBressR.BackgroundImage
            Case 92
                BtnPipe.BackgroundImage = ImageCollectionForm2.BtnPipeR.BackgroundImage
            Case 93
                BtnRightBress.BackgroundImage = ImageCollectionForm2.BtnRightBressR.BackgroundImage
            Case 94
                Btn6.BackgroundImage = ImageCollectionForm2.Btn6R.BackgroundImage
            Case 95
                BtnMinus.BackgroundImage = ImageCollectionForm2.BtnMinusR.BackgroundImage
            ' The backtick 96 and the tilde 126 share BtnTiled, and 126 is the highest code
            ' handled.
            Case 96
                BtnTiled.BackgroundImage = ImageCollectionForm2.BtnTiledR.BackgroundImage
            Case 126
                BtnTiled.BackgroundImage = ImageCollectionForm2.BtnTiledR.BackgroundImage
            Case 123
                BtnLeftBress.BackgroundImage = ImageCollectionForm2.BtnLeftBressR.BackgroundImage
            Case 124
                BtnPipe.BackgroundImage = ImageCollectionForm2.BtnPipeR.BackgroundImage
            Case 125
                BtnRightBress.BackgroundImage = ImageCollectionForm2.BtnRightBressR.BackgroundImage
            ' Whitespace and control codes are 32 for space, 9 for tab, 13 (carriage return) for
            ' Enter and 8 for backspace. Line feed 10, Delete 127 and every code above 127 have no
            ' case and are ignored.
            Case 32
                BtnSpace.BackgroundImage = ImageCollectionForm2.BtnSpaceR.BackgroundImage
            Case 9
                BtnTab.BackgroundImage = ImageCollectionForm2.BtnTabR.BackgroundImage
            Case 13
                BtnEnter.BackgroundImage = ImageCollectionForm2.BtnEnterR.BackgroundImage
            Case 8
                BtnBS.BackgroundImage = ImageCollectionForm2.BtnBSR.BackgroundImage
        End Select
    End Sub
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' These buttons are declared WithEvents so that handlers in the class can bind to their events
    ''' through Handles clauses. Friend access lets other code in the same assembly reach them.
    ''' WrongKey changes only their BackgroundImage and nothing else about them.
    ''' </summary>
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents BtnSpace As System.Windows.Forms.Button
    Friend WithEvents BtnPipe As System.Windows.Forms.Button
    Friend WithEvents BtnBS As System.Windows.Forms.Button
    Friend WithEvents BtnPlus As System.Windows.Forms.Button
    Friend WithEvents BtnMinus As System.Windows.Forms.Button
    Friend WithEvents BtnRightBress As System.Windows.Forms.Button
    Friend WithEvents BtnLeftBress As System.Windows.Forms.Button
    Friend WithEvents BtnQuot As System.Windows.Forms.Button
    Friend WithEvents BtnTab As System.Windows.Forms.Button
    Friend WithEvents BtnTiled As System.Windows.Forms.Button
    Friend WithEvents BtnQueMark As System.Windows.Forms.Button
    Friend WithEvents BtnGreaterThan As System.Windows.Forms.Button
    Friend WithEvents BtnLessThan As System.Windows.Forms.Button
    Friend WithEvents BtnM As System.Windows.Forms.Button
    Friend WithEvents BtnN As System.Windows.Forms.Button
    Friend WithEvents BtnB As System.Windows.Forms.Button
    Friend WithEvents BtnV As System.Windows.Forms.Button
    Friend WithEvents BtnC As System.Windows.Forms.Button
    Friend WithEvents BtnX As System.Windows.Forms.Button
    Friend WithEvents BtnZ As System.Windows.Forms.Button
    Friend WithEvents BtnColon As System.Windows.Forms.Button
    Friend WithEvents BtnL As System.Windows.Forms.Button
    Friend WithEvents BtnK As System.Windows.Forms.Button
    Friend WithEvents BtnJ As System.Windows.Forms.Button
    Friend WithEvents BtnH As System.Windows.Forms.Button
    Friend WithEvents BtnG As System.Windows.Forms.Button
    Friend WithEvents BtnF As System.Windows.Forms.Button
    Friend WithEvents BtnD As System.Windows.Forms.Button
    Friend WithEvents BtnS As System.Windows.Forms.Button
    Friend WithEvents BtnA As System.Windows.Forms.Button
#End Region
End Class
