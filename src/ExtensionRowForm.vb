Partial Public Class ExtensionRowForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents on these key buttons lets handler methods attach to their events with Handles
    ''' clauses, and the binding moves with the field if a new Button is assigned.
    ''' </summary>
    Friend WithEvents BtnH As System.Windows.Forms.Button
    Friend WithEvents BtnG As System.Windows.Forms.Button
    Friend WithEvents BtnF As System.Windows.Forms.Button
    Friend WithEvents BtnD As System.Windows.Forms.Button
    Friend WithEvents BtnS As System.Windows.Forms.Button
    Friend WithEvents BtnA As System.Windows.Forms.Button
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
    ''' <summary>
    ''' fingur_guide changes this box only through BackgroundImage, taking each picture from the
    ''' Image of a control on ImageCollectionForm5.
    ''' </summary>
    Friend WithEvents HandsPicture As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Set to 1 only when the text runs out. Nothing here sets it back to 0.
    ''' </summary>
    Dim endnow As Integer
    ''' <summary>
    ''' A field rather than a local, so the length measured by Check_End stays readable after the
    ''' call returns.
    ''' </summary>
    Dim textlen As Integer
    ''' <summary>
    ''' Holds only 0 or 1 and flips on each space. It starts at 0, so the first space shows L6, the
    ''' next L5, and so on.
    ''' </summary>
    Dim which_hand As Integer
    Dim start As Integer
    Dim TotalCharacters As Long
    Dim Completed As Integer

    ''' <summary>
    ''' When the exercise box holds no text, this flags the end and presses Next in code.
    ''' PerformClick raises Click right away, so endnow is already 1 when the Next handler runs.
    ''' </summary>
    Sub Check_End()
        ' Len counts characters, so text made only of spaces or line breaks still gives a non-zero
        ' length and does not count as finished.
        textlen = Len(RTBoxExerciseText.Text)
        ' Only a length of exactly zero ends the exercise, so Check_End does nothing while any
        ' character is left.
        If textlen = 0 Then
            endnow = 1
            ' PerformClick runs Next's Click handler in code, as if the user had pressed Next, so
            ' ending goes through the same path as a real click.
            BtnNext.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Maps a typed character code to one finger picture. Every branch lists both the plain and the
    ''' shifted character of each key, so the same finger lights whether or not Shift is held.
    ''' </summary>
    Private Sub fingur_guide(ByVal KeyAscii As Integer)
        ' The branches are tested from top to bottom and the first match picks the picture. Or
        ' evaluates every comparison on the line instead of stopping at the first match, which
        ' changes only speed here. For example, "!" gives the same code as Shift+1, so it matches
        ' here just like "1".
        If KeyAscii = Asc("q") Or KeyAscii = Asc("Q") Or KeyAscii = Asc("a") Or KeyAscii = Asc("A") Or KeyAscii = Asc("z") Or KeyAscii = Asc("Z") Or KeyAscii = Asc("`") Or KeyAscii = Asc("~") Or KeyAscii = Asc("1") Or KeyAscii = Asc("!") Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L1FingerIndigator.Image
        ElseIf KeyAscii = Asc("w") Or KeyAscii = Asc("W") Or KeyAscii = Asc("s") Or KeyAscii = Asc("S") Or KeyAscii = Asc("x") Or KeyAscii = Asc("X") Or KeyAscii = Asc("2") Or KeyAscii = Asc("@") Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L2FingerIndigator.Image
        ElseIf KeyAscii = Asc("e") Or KeyAscii = Asc("E") Or KeyAscii = Asc("d") Or KeyAscii = Asc("D") Or KeyAscii = Asc("c") Or KeyAscii = Asc("C") Or KeyAscii = Asc("3") Or KeyAscii = Asc("#") Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L3FingerIndigator.Image
        ElseIf KeyAscii = Asc("r") Or KeyAscii = Asc("R") Or KeyAscii = Asc("t") Or KeyAscii = Asc("T") Or KeyAscii = Asc("f") Or KeyAscii = Asc("F") Or KeyAscii = Asc("g") Or KeyAscii = Asc("G") Or KeyAscii = Asc("v") Or KeyAscii = Asc("V") Or KeyAscii = Asc("b") Or KeyAscii = Asc("B") Or KeyAscii = Asc("4") Or KeyAscii = Asc("$") Or KeyAscii = Asc("5") Or KeyAscii = Asc("%") Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L4FingerIndigator.Image
        ElseIf KeyAscii = Asc(" ") Then
            If which_hand = 1 Then
                HandsPicture.BackgroundImage = ImageCollectionForm5.L5FingerIndigator.Image
                which_hand = 0
            Else
                HandsPicture.BackgroundImage = ImageCollectionForm5.L6FingerIndigator.Image
                which_hand = 1
            End If
        ElseIf KeyAscii = Asc("u") Or KeyAscii = Asc("U") Or KeyAscii = Asc("y") Or KeyAscii = Asc("Y") Or KeyAscii = Asc("h") Or KeyAscii = Asc("H") Or KeyAscii = Asc("j") Or KeyAscii = Asc("J") Or KeyAscii = Asc("n") Or KeyAscii = Asc("N") Or KeyAscii = Asc("m") Or KeyAscii = Asc("M") Or KeyAscii = Asc("6") Or KeyAscii = Asc("^") Or KeyAscii = Asc("7") Or KeyAscii = Asc("&") Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L7FingerIndigator.Image
        ElseIf KeyAscii = Asc("i") Or KeyAscii = Asc("I") Or KeyAscii = Asc("k") Or KeyAscii = Asc("K") Or KeyAscii = Asc(",") Or KeyAscii = Asc("<") Or KeyAscii = Asc("8") Or KeyAscii = Asc("*") Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L8FingerIndigator.Image
        ElseIf KeyAscii = Asc("o") Or KeyAscii = Asc("O") Or KeyAscii = Asc("l") Or KeyAscii = Asc("L") Or KeyAscii = Asc(">") Or KeyAscii = Asc(".") Or KeyAscii = Asc("9") Or KeyAscii = Asc("(") Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L9FingerIndigator.Image
        ElseIf KeyAscii = Asc("p") Or KeyAscii = Asc("P") Or KeyAscii = Asc("{") Or KeyAscii = Asc("[") Or KeyAscii = Asc("}") Or KeyAscii = Asc("]") Or KeyAscii = Asc(":") Or KeyAscii = Asc(";") Or KeyAscii = Asc(Chr(34)) Or KeyAscii = Asc("'") Or KeyAscii = Asc("/") Or KeyAscii = Asc("?") Or KeyAscii = Asc("0") Or KeyAscii = Asc(")") Or KeyAscii = Asc("-") Or KeyAscii = Asc("_") Or KeyAscii = Asc("=") Or KeyAscii = Asc("+") Or KeyAscii = Asc("\") Or KeyAscii = Asc("|") Then
            HandsPicture.BackgroundImage = ImageCollectionForm5.L10FingerIndigator.Image
        Else
            HandsPicture.BackgroundImage = ImageCollectionForm5.L0FingerIndigator.Image
        End If
    End Sub

End Class
