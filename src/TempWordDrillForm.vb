''' <summary>
''' A typing drill form: each time Space is released in the typing box, the word just typed is
''' compared with the current word of the exercise text. A match adds to rightword, and a mismatch
''' is coloured red. The typed text is then locked, and the next target word is highlighted in blue.
''' Between key events, SelectionStart1 and SelectionEnd1 track the target word in the exercise
''' text, and SelectionStart2 tracks where the next typed word begins. When the compared target word
''' ends at the end of the exercise text, exityes triggers a one-time completion message.
''' </summary>
Public Class TempWordDrillForm

    'Variable's Declaration
    Private fstart As Integer
    Dim wordcount As Long = 0
    Dim rightword As Integer ' for storing no. of right word
    Private starttime, endime As Object
    Dim hhe, hhs, mme, mms, sse, sss As Integer
    Dim hh, mm, ss As Integer
    Dim completetime As String
    Dim spd As Single
    Dim complete As Single
    Dim sumcomplete As Single
    Dim degree As Integer
    ''' <summary>
    ''' Starts at 0 so the first Space compares against the first word of the exercise text.
    ''' </summary>
    Dim SelectionStart1 As Long = 0
    Dim SelectionEnd1 As Long
    Dim SelectionStart2 As Long = 0
    Dim SelectionEnd2 As Long
    Dim yourword As String
    Dim exityes As Integer
    Dim d As Integer
    Const pi As Double = 3.14159265
    Dim arc1, arc2 As Single


    Private Sub RTBoxExerciseType_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RTBoxExerciseType.KeyUp

        ''''' For removing and highlighting text
        If e.KeyCode = Keys.Space Then
            ' Once the cursor has passed the end of the exercise text, further spaces compare
            ' nothing.
            If SelectionStart1 < Len(RTBoxExerciseText.Text) Then
                RTBoxExerciseText.SelectionStart = SelectionStart1
                RTBoxExerciseText.SelectionLength = Span(RTBoxExerciseText.Text, RTBoxExerciseText.SelectionStart, " ")

                ' SelectionEnd1 is later used both to detect the last word and to place the next
                ' target start.
                SelectionEnd1 = RTBoxExerciseText.SelectionStart + RTBoxExerciseText.SelectionLength

                RTBoxExerciseText.ScrollToCaret()

                ' Clears the blue highlight given to this word by the previous Space.
                RTBoxExerciseText.SelectionColor = Color.Black

                RTBoxExerciseType.SelectionStart = SelectionStart2
                RTBoxExerciseType.SelectionLength = Span(RTBoxExerciseType.Text, RTBoxExerciseType.SelectionStart, " ")
                yourword = RTBoxExerciseType.SelectedText

                If yourword = RTBoxExerciseText.SelectedText Then
                    rightword = rightword + 1

                    ' The next typed word is read from just after the space that ended this word.
                    SelectionStart2 = SelectionStart2 + Len(yourword) + 1
                    RTBoxExerciseType.SelectionStart = SelectionStart2
                    If SelectionEnd1 = Len(RTBoxExerciseText.Text) Then
                        exityes = 1
                    End If

                Else

                    ' Reselects the mismatched typed word so it can be coloured red.
                    RTBoxExerciseType.SelectionStart = SelectionStart2
                    RTBoxExerciseType.SelectionLength = Len(yourword)
                    RTBoxExerciseType.SelectionColor = Color.Red
                    SelectionStart2 = SelectionStart2 + Len(yourword) + 1
                    RTBoxExerciseType.SelectionStart = SelectionStart2
                    If SelectionEnd1 = Len(RTBoxExerciseText.Text) Then
                        exityes = 1
                    End If

                End If

                RTBoxExerciseType.SelectionStart = 0
                RTBoxExerciseType.SelectionLength = Len(RTBoxExerciseType.Text)

                ' Protects all typed text so earlier words cannot be edited, then the caret
                ' returns to the end.
                RTBoxExerciseType.SelectionProtected = True

                RTBoxExerciseType.SelectionStart = Len(RTBoxExerciseType.Text)

                yourword = ""
                ' The +1 skips the separating space, e.g. in "the cat" the word at 0 has length 3,
                ' so SelectionEnd1 is 3 and the next word starts at 4.
                SelectionStart1 = SelectionEnd1 + 1


            End If

            ' Runs after the cursor advances, so the upcoming word is already blue before the user
            ' types it.
            If SelectionStart1 < Len(RTBoxExerciseText.Text) Then
                RTBoxExerciseText.SelectionStart = SelectionStart1
                RTBoxExerciseText.SelectionLength = Span(RTBoxExerciseText.Text, RTBoxExerciseText.SelectionStart, " ")
                SelectionEnd1 = RTBoxExerciseText.SelectionStart + RTBoxExerciseText.SelectionLength
                RTBoxExerciseText.SelectionColor = Color.Blue
            End If


        End If

        If exityes = 1 Then
            ' Reset first so the message appears only once per completion.
            exityes = 0
            MsgBox("Exercise Completed!!!")
        End If
    End Sub

    Private Sub TempWordDrillForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
