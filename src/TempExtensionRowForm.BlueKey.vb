' Gives the on-screen keyboard in this form visual feedback for a typed character. A single entry
' point receives a character code and swaps the matching key button's picture for its counterpart
' held on ImageCollectionForm1. Every call first runs ClearKey, then walks one If/ElseIf chain in
' which each code selects at most one button, and each matched branch ends by moving focus to
' BtnTemp. Several codes share a button, so lower and upper case letters, a digit and its shifted
' symbol, and both characters of a punctuation key all light the same control. The form's buttons
' and ImageCollectionForm1 are the state the method reads and writes, and it returns nothing.
Imports System.Runtime.InteropServices
Partial Public Class TempExtensionRowForm
    Inherits System.Windows.Forms.Form


#Region "This function is for all keys in Blue."

    ''' <summary>
    ''' KeyAscii is compared by exact integer equality against character codes. The chain covers 8,
    ''' 9, 13 and every code from 32 through 126, so any other value, such as 27 or a negative
    ''' number, matches no branch and only ClearKey takes effect. No value appears in two branches,
    ''' so reordering the ElseIf tests does not change which button is chosen.
    ''' </summary>
    Public Sub Blue_Key(ByVal KeyAscii As Integer)

        ' Runs unconditionally and before any picture is assigned, so whatever it changes is done
        ' before the new highlight is set. Moving it below the chain would let it act after the
        ' assignment on the same call.
        ClearKey()
        ' Codes 97 to 122 are the lower-case letters a to z. For example, 97 ('a') reaches this
        ' branch and lights BtnA, the same button that 65 ('A') lights further down.
        If KeyAscii = 97 Then

            ' The picture is read from the like-named button on ImageCollectionForm1 with a
            ' trailing B, so renaming either control breaks this pairing. The Image object is
            ' assigned here, not drawn.
            BtnA.BackgroundImage = ImageCollectionForm1.BtnAB.BackgroundImage
            ' Repeated at the end of every matched branch, so focus moves to BtnTemp only when the
            ' code is recognised. An unrecognised code leaves focus where it was.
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

            ' Codes 65 to 90 are the upper-case letters A to Z and map to the same buttons as
            ' their lower-case forms, so the pressed state does not show case. For example, 70
            ' ('F') and 102 ('f') both give BtnF the BtnFB picture.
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

            ' Codes 48 to 57 are the digits 0 to 9, each lighting its own numbered button; for
            ' example, 53 ('5') lights Btn5.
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
            '''''''''''''''''''' for Shift+Number '''''''''''''''''''''''''''''''
        ElseIf KeyAscii = 33 Then

            ' Shifted symbols light the digit button they share on a US-style layout: 33 '!'
            ' lights Btn1, 64 '@' Btn2, 35 '#' Btn3, 36 '$' Btn4, 37 '%' Btn5, 94 '^' Btn6, 38 '&'
            ' Btn7, 42 '*' Btn8, 40 '(' Btn9 and 41 ')' Btn0. These codes are spread through the
            ' chain in numeric order rather than grouped by button, so a change to one digit's
            ' picture has to be repeated in two places.
            Btn1.BackgroundImage = ImageCollectionForm1.Btn1B.BackgroundImage
            BtnTemp.Focus()

        ElseIf KeyAscii = 34 Then

            ' 34 (double quote) and 39 (single quote) both land on BtnQuot, so the button does not
            ' show which of the two was typed.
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

            ' 43 '+' and 61 '=' light BtnPlus; 45 '-' and 95 '_' light BtnMinus.
            BtnPlus.BackgroundImage = ImageCollectionForm1.BtnPlusB.BackgroundImage
            BtnTemp.Focus()

        ElseIf KeyAscii = 44 Then

            ' 44 ',' and 60 '<' share BtnLessThan, just as 46 '.' and 62 '>' share BtnGreaterThan
            ' and 47 '/' and 63 '?' share BtnQueMark.
            BtnLessThan.BackgroundImage = ImageCollectionForm1.BtnLessThanB.BackgroundImage
            BtnTemp.Focus()

        ElseIf KeyAscii = 45 Then

            BtnMinus.BackgroundImage = ImageCollectionForm1.BtnMinusB.BackgroundImage
            BtnTemp.Focus()

        ElseIf KeyAscii = 46 Then

            BtnGreaterThan.BackgroundImage = ImageCollectionForm1.BtnGreaterThanB.BackgroundImage
            BtnTemp.Focus()

        ElseIf KeyAscii = 47 Then

            BtnQueMark.BackgroundImage = ImageCollectionForm1.BtnQueMarkB.BackgroundImage
            BtnTemp.Focus()

        ElseIf KeyAscii = 58 Then

            ' 58 ':' and 59 ';' both light BtnColon, so the colon and semicolon share one
            ' on-screen key.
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

            Btn2.BackgroundImage = ImageCollectionForm1.Btn2B.BackgroundImage
            BtnTemp.Focus()

        ElseIf KeyAscii = 91 Then

            ' 91 '[' and 123 '{' share BtnLeftBress, 93 ']' and 125 '}' share BtnRightBress, and
            ' 92 '\' and 124 '|' share BtnPipe.
            BtnLeftBress.BackgroundImage = ImageCollectionForm1.BtnLeftBressB.BackgroundImage
            BtnTemp.Focus()

        ElseIf KeyAscii = 92 Then

            BtnPipe.BackgroundImage = ImageCollectionForm1.BtnPipeB.BackgroundImage
            BtnTemp.Focus()

        ElseIf KeyAscii = 93 Then

            BtnRightBress.BackgroundImage = ImageCollectionForm1.BtnRightBressB.BackgroundImage
            BtnTemp.Focus()

        ElseIf KeyAscii = 94 Then

            Btn6.BackgroundImage = ImageCollectionForm1.Btn6B.BackgroundImage
            BtnTemp.Focus()

        ElseIf KeyAscii = 95 Then

            BtnMinus.BackgroundImage = ImageCollectionForm1.BtnMinusB.BackgroundImage
            BtnTemp.Focus()

        ElseIf KeyAscii = 96 Then

            ' 96 '`' and 126 '~' both light BtnTiled; 126 is the highest code the chain handles.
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


            '''''''''''''' For All the Noraml Keys '''''''''''''

        ElseIf KeyAscii = 32 Then

            ' The last four branches handle whitespace and control codes: 32 is space, 9 is tab,
            ' 13 is carriage return for Enter, and 8 is backspace.
            BtnSpace.BackgroundImage = ImageCollectionForm1.BtnSpaceB.BackgroundImage
            BtnTemp.Focus()

        ElseIf KeyAscii = 9 Then

            BtnTab.BackgroundImage = ImageCollectionForm1.BtnTabB.BackgroundImage
            BtnTemp.Focus()

        ElseIf KeyAscii = 13 Then

            ' Only 13 is treated as Enter. A line feed (10) on its own matches no branch and does
            ' not light BtnEnter.
            BtnEnter.BackgroundImage = ImageCollectionForm1.BtnEnterB.BackgroundImage
            BtnTemp.Focus()


        ElseIf KeyAscii = 8 Then

            ' Backspace (8) is the lowest code handled. Anything below it, or between the listed
            ' control codes such as 11 or 12, falls through with no button changed after ClearKey.
            BtnBS.BackgroundImage = ImageCollectionForm1.BtnBSB.BackgroundImage
            BtnTemp.Focus()

        End If
    End Sub
#End Region

End Class
