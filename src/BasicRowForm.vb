' Coaches a typing exercise: the form displays exercise text in a rich text box alongside a hands
' picture, a progress graph, a time label and a timer. Check_End measures the text still in the
' box and, once none is left, marks the lesson as finished and triggers the Next button.
' fingur_guide maps each typed character code to one of several finger-indicator images held by
' ImageCollectionForm5 and shows it in HandsPicture. Spaces alternate between two images, tracked
' by which_hand across calls.
Partial Public Class BasicRowForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents BtnP As System.Windows.Forms.Button
    Friend WithEvents BtnO As System.Windows.Forms.Button
    Friend WithEvents BtnI As System.Windows.Forms.Button
    Friend WithEvents BtnU As System.Windows.Forms.Button
    Friend WithEvents BtnY As System.Windows.Forms.Button
    Friend WithEvents BtnT As System.Windows.Forms.Button
    Friend WithEvents BtnR As System.Windows.Forms.Button
    Friend WithEvents BtnE As System.Windows.Forms.Button
    Friend WithEvents BtnW As System.Windows.Forms.Button
    Friend WithEvents BtnQ As System.Windows.Forms.Button
    Friend WithEvents Btn0 As System.Windows.Forms.Button
    Friend WithEvents Btn9 As System.Windows.Forms.Button
    Friend WithEvents Btn8 As System.Windows.Forms.Button
    Friend WithEvents Btn7 As System.Windows.Forms.Button
    Friend WithEvents Btn6 As System.Windows.Forms.Button
    Friend WithEvents Btn5 As System.Windows.Forms.Button
    Friend WithEvents Btn4 As System.Windows.Forms.Button
    Friend WithEvents Btn3 As System.Windows.Forms.Button
    Friend WithEvents Btn2 As System.Windows.Forms.Button
    Friend WithEvents Btn1 As System.Windows.Forms.Button
    Friend WithEvents HandsPicture As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressGraph As System.Windows.Forms.PictureBox
    Friend WithEvents LblTimeUsed As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents InstitueLogo As System.Windows.Forms.PictureBox
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents WelneZoLogo As System.Windows.Forms.PictureBox
    Friend WithEvents RTBoxExerciseText As AxRichTextLib.AxRichTextBox

    Private endnow As Integer   ' If endnow = 1 then Lesson is completed normally
    Private textlen As Integer
    ''' <summary>
    ''' Flips between 0 and 1 on each space code (32). It starts at 0, so the first space shows the
    ''' L6 image.
    ''' </summary>
    Private which_hand As Integer
    Private start As Integer
    Private TotalCharacters As Long
    Private TotalRightCharacters As Long
    Private TotalTypedCharacters As Long
    Private Completed As Integer
    Private StartTime As Date
    Private CurrentTime As Date

    ''' <summary>
    ''' Ends the lesson only when the exercise box is fully empty. It refreshes textlen as a side
    ''' effect on every call.
    ''' </summary>
    Sub Check_End()
        textlen = Len(RTBoxExerciseText.Text)
        If textlen = 0 Then
            ' Set before PerformClick, so any Click handler run by that call already sees 1. If
            ' BtnNext is disabled or hidden, PerformClick raises no Click and only the flag
            ' changes.
            endnow = 1
            BtnNext.PerformClick()
        End If
    End Sub

    '########################################################################

    Private Sub fingur_guide(ByVal KeyAscii As Integer)
        If KeyAscii = 113 Or KeyAscii = 81 Or KeyAscii = 97 Or KeyAscii = 65 Or KeyAscii = 122 Or KeyAscii = 90 Or KeyAscii = 96 Or KeyAscii = 126 Or KeyAscii = 49 Or KeyAscii = 33 Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L1FingerIndigator.Image
        ElseIf KeyAscii = 119 Or KeyAscii = 87 Or KeyAscii = 115 Or KeyAscii = 83 Or KeyAscii = 120 Or KeyAscii = 88 Or KeyAscii = 50 Or KeyAscii = 64 Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L2FingerIndigator.Image
        ElseIf KeyAscii = 101 Or KeyAscii = 69 Or KeyAscii = 100 Or KeyAscii = 68 Or KeyAscii = 99 Or KeyAscii = 67 Or KeyAscii = 51 Or KeyAscii = 35 Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L3FingerIndigator.Image
        ElseIf KeyAscii = 114 Or KeyAscii = 82 Or KeyAscii = 116 Or KeyAscii = 84 Or KeyAscii = 102 Or KeyAscii = 70 Or KeyAscii = 103 Or KeyAscii = 71 Or KeyAscii = 118 Or KeyAscii = 86 Or KeyAscii = 98 Or KeyAscii = 66 Or KeyAscii = 52 Or KeyAscii = 36 Or KeyAscii = 53 Or KeyAscii = 37 Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L4FingerIndigator.Image
        ElseIf KeyAscii = 32 Then
            ' Trace: which_hand 0 shows L6 and sets 1; the next space shows L5 and resets to 0;
            ' then the cycle repeats.
            If which_hand = 1 Then
                HandsPicture.BackgroundImage = ImageCollectionForm5.L5FingerIndigator.Image
                which_hand = 0
            Else
                HandsPicture.BackgroundImage = ImageCollectionForm5.L6FingerIndigator.Image
                which_hand = 1
            End If
        ElseIf KeyAscii = 117 Or KeyAscii = 85 Or KeyAscii = 121 Or KeyAscii = 89 Or KeyAscii = 104 Or KeyAscii = 72 Or KeyAscii = 106 Or KeyAscii = 74 Or KeyAscii = 110 Or KeyAscii = 78 Or KeyAscii = 109 Or KeyAscii = 77 Or KeyAscii = 54 Or KeyAscii = 94 Or KeyAscii = 55 Or KeyAscii = 38 Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L7FingerIndigator.Image
        ElseIf KeyAscii = 105 Or KeyAscii = 73 Or KeyAscii = 107 Or KeyAscii = 75 Or KeyAscii = 44 Or KeyAscii = 60 Or KeyAscii = 56 Or KeyAscii = 42 Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L8FingerIndigator.Image
        ElseIf KeyAscii = 111 Or KeyAscii = 79 Or KeyAscii = 108 Or KeyAscii = 76 Or KeyAscii = 62 Or KeyAscii = 46 Or KeyAscii = 57 Or KeyAscii = 40 Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L9FingerIndigator.Image
        ElseIf KeyAscii = 112 Or KeyAscii = 80 Or KeyAscii = 123 Or KeyAscii = 91 Or KeyAscii = 125 Or KeyAscii = 93 Or KeyAscii = 58 Or KeyAscii = 59 Or KeyAscii = 34 Or KeyAscii = 39 Or KeyAscii = 47 Or KeyAscii = 63 Or KeyAscii = 48 Or KeyAscii = 41 Or KeyAscii = 45 Or KeyAscii = 95 Or KeyAscii = 61 Or KeyAscii = 43 Or KeyAscii = 92 Or KeyAscii = 124 Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L10FingerIndigator.Image
        Else
            HandsPicture.BackgroundImage = ImageCollectionForm5.L0FingerIndigator.Image
        End If
    End Sub

End Class
