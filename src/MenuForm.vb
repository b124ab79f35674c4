''' <summary>
''' Runs the lesson menu of a typing course. A shared lesson_no picks one of twelve lessons, and ten
''' buttons plus twelve lesson links act on it. Previous (button 1), Next (button 10) and the links
''' only change lesson_no and call DisplayLessonTitles. That method rewrites all ten captions, then
''' highlights the matching link after ClearLessonsLinkLabels has reset every lesson label. Buttons
''' 2 to 9 set Which_Button and Which_Para, then show that lesson's exercise form inside
''' MainMDIForm, or the modal licence dialog when the registration test fails. Enter and Leave
''' handlers draw a focus image that repeats the same test, and Load and Activated recentre and
''' redraw the menu.
''' </summary>
Public Class MenuForm
    ''' <summary>
    ''' Load runs once for each instance of the form, before its first Activated. That Activated
    ''' handler repeats PlaceTheFormInCenter and DisplayLessonTitles, so on first display both run
    ''' twice and give the same lesson 1 result. The reset of lesson_no to 1 happens only here,
    ''' never on activation.
    ''' </summary>
    Private Sub MenuForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The three game forms are closed whenever the menu loads, so none of them is left open
        ' behind it.
        BubblesGameForm.Close()
        CloudsGameForm.Close()
        WordTrisGameForm.Close()
        ' Centred against MainMDIForm here and again in MenuForm_Activated, so the menu returns to
        ' the centre each time it comes back to the front.
        PlaceTheFormInCenter(MainMDIForm, Me)
        ' The menu always starts at lesson 1 when it loads. Activated redraws without resetting,
        ' so returning to a menu that is already loaded keeps the lesson last chosen.
        lesson_no = 1
        ' With lesson_no just set to 1, this writes the instruction line on button 1 and exercises
        ' 1.1 to 1.8 on buttons 2 to 9, with Free Mind Typing on button 8 and Paragraph Drill on
        ' button 9. It puts Next on button 10 and gives LessonLinkLabel1 white text on (70, 60,
        ' 250).
        DisplayLessonTitles()
    End Sub

    ''' <summary>
    ''' Enter is raised whenever the button becomes the active control, by keyboard as well as by
    ''' mouse, so the highlight follows Tab navigation through the menu as well as clicks.
    ''' </summary>
    Private Sub MenuButton1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton1.Enter
        ' Buttons 1 and 10 only move between lessons and are never gated, so they always get the
        ' normal highlight and never the locked one.
        MenuButton1.BackgroundImage = ImageCollectionForm3.BtnMenuBG1.BackgroundImage
    End Sub


    ''' <summary>
    ''' Worked cases for the test below. An unregistered copy on lesson 2 gets the normal image, and
    ''' on lesson 3 it gets the locked one. Once IsRegisteredProduct is True, every lesson gets the
    ''' normal image. Buttons 3 to 9 repeat this test unchanged, each setting its own button.
    ''' </summary>
    Private Sub MenuButton2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton2.Enter

        ' The locked background is only a visual cue. The same test in MenuButton2_Click is what
        ' actually blocks the exercise, so the two conditions must be kept identical.
        If IsRegisteredProduct = True Or (lesson_no <= 2) Then
            MenuButton2.BackgroundImage = ImageCollectionForm3.BtnMenuBG1.BackgroundImage
        Else
            ' Both images are read from controls on ImageCollectionForm3 at the moment of Enter.
            ' The button then shares that Image object rather than holding a copy of its own.
            MenuButton2.BackgroundImage = ImageCollectionForm3.BtnMenuLockedBG1.BackgroundImage
        End If

    End Sub

    ''' <summary>
    ''' Focus image for the x.2 Extension Row exercise, with the gate worded exactly as in
    ''' MenuButton2_Enter and in MenuButton3_Click.
    ''' </summary>
    Private Sub MenuButton3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton3.Enter

        If IsRegisteredProduct = True Or (lesson_no <= 2) Then
            MenuButton3.BackgroundImage = ImageCollectionForm3.BtnMenuBG1.BackgroundImage
        Else
            MenuButton3.BackgroundImage = ImageCollectionForm3.BtnMenuLockedBG1.BackgroundImage
        End If

    End Sub

    ''' <summary>
    ''' Focus image for the x.3 Word Drill exercise. The test must stay the same as the one in
    ''' MenuButton4_Click.
    ''' </summary>
    Private Sub MenuButton4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton4.Enter

        If IsRegisteredProduct = True Or (lesson_no <= 2) Then
            MenuButton4.BackgroundImage = ImageCollectionForm3.BtnMenuBG1.BackgroundImage
        Else
            MenuButton4.BackgroundImage = ImageCollectionForm3.BtnMenuLockedBG1.BackgroundImage
        End If

    End Sub

    ''' <summary>
    ''' Focus image for the x.4 Bubbles Game entry, kept in step with the gate in MenuButton5_Click.
    ''' </summary>
    Private Sub MenuButton5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton5.Enter

        If IsRegisteredProduct = True Or (lesson_no <= 2) Then
            MenuButton5.BackgroundImage = ImageCollectionForm3.BtnMenuBG1.BackgroundImage
        Else
            MenuButton5.BackgroundImage = ImageCollectionForm3.BtnMenuLockedBG1.BackgroundImage
        End If

    End Sub

    ''' <summary>
    ''' Focus image for the x.5 Clouds Game entry, matching the gate in MenuButton6_Click.
    ''' </summary>
    Private Sub MenuButton6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton6.Enter

        If IsRegisteredProduct = True Or (lesson_no <= 2) Then
            MenuButton6.BackgroundImage = ImageCollectionForm3.BtnMenuBG1.BackgroundImage
        Else
            MenuButton6.BackgroundImage = ImageCollectionForm3.BtnMenuLockedBG1.BackgroundImage
        End If

    End Sub

    ''' <summary>
    ''' Focus image for the x.6 Word Tris Game entry, matching the gate in MenuButton7_Click.
    ''' </summary>
    Private Sub MenuButton7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton7.Enter

        If IsRegisteredProduct = True Or (lesson_no <= 2) Then
            MenuButton7.BackgroundImage = ImageCollectionForm3.BtnMenuBG1.BackgroundImage
        Else
            MenuButton7.BackgroundImage = ImageCollectionForm3.BtnMenuLockedBG1.BackgroundImage
        End If

    End Sub

    ''' <summary>
    ''' Button 8 opens Free Mind Typing in lessons 1 and 2 and the Paragraph Drill from lesson 3 on.
    ''' The lock cue depends only on registration and the lesson number, so it follows the same rule
    ''' whichever exercise the button carries.
    ''' </summary>
    Private Sub MenuButton8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton8.Enter

        If IsRegisteredProduct = True Or (lesson_no <= 2) Then
            MenuButton8.BackgroundImage = ImageCollectionForm3.BtnMenuBG1.BackgroundImage
        Else
            MenuButton8.BackgroundImage = ImageCollectionForm3.BtnMenuLockedBG1.BackgroundImage
        End If

    End Sub

    ''' <summary>
    ''' Button 9 likewise changes from Paragraph Drill to Text Drill at lesson 3. Its lock cue
    ''' follows the same lesson and registration rule as the other exercise buttons, so lessons 1
    ''' and 2 never show it locked.
    ''' </summary>
    Private Sub MenuButton9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton9.Enter

        If IsRegisteredProduct = True Or (lesson_no <= 2) Then
            MenuButton9.BackgroundImage = ImageCollectionForm3.BtnMenuBG1.BackgroundImage
        Else
            MenuButton9.BackgroundImage = ImageCollectionForm3.BtnMenuLockedBG1.BackgroundImage
        End If

    End Sub

    ''' <summary>
    ''' Even on lesson 12, where this button reads Completed and opens CourseCompletedForm, it gets
    ''' the normal image, because no registration test is applied to the completion screen.
    ''' </summary>
    Private Sub MenuButton10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton10.Enter
        MenuButton10.BackgroundImage = ImageCollectionForm3.BtnMenuBG1.BackgroundImage
    End Sub

    Private Sub MenuButton1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton1.Leave
        ' Removing the image on Leave leaves only the focused button with a background. The
        ' designer gives none of the ten buttons one.
        MenuButton1.BackgroundImage = Nothing
    End Sub
    ''' <summary>
    ''' Clears whichever image Enter chose, locked or normal, so the lock cue is visible only while
    ''' this button has focus.
    ''' </summary>
    Private Sub MenuButton2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton2.Leave
        MenuButton2.BackgroundImage = Nothing
    End Sub

    Private Sub MenuButton3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton3.Leave
        MenuButton3.BackgroundImage = Nothing
    End Sub

    Private Sub MenuButton4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton4.Leave
        MenuButton4.BackgroundImage = Nothing
    End Sub

    Private Sub MenuButton5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton5.Leave
        MenuButton5.BackgroundImage = Nothing
    End Sub

    Private Sub MenuButton6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton6.Leave
        MenuButton6.BackgroundImage = Nothing
    End Sub

    Private Sub MenuButton7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton7.Leave
        MenuButton7.BackgroundImage = Nothing
    End Sub

    Private Sub MenuButton8_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton8.Leave
        MenuButton8.BackgroundImage = Nothing
    End Sub

    Private Sub MenuButton9_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton9.Leave
        MenuButton9.BackgroundImage = Nothing
    End Sub

    Private Sub MenuButton10_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton10.Leave
        MenuButton10.BackgroundImage = Nothing
    End Sub
    ''' <summary>
    ''' Rebuilds the menu for the current lesson_no in two passes: first the ten button captions,
    ''' then the link highlight. It is the single redraw used by Load, Activated, Previous, Next and
    ''' every lesson link, so each change to lesson_no made in this class is followed by a call
    ''' here. Example: lesson_no = 7 gives button 2 nine spaces, "7.1", four spaces and the G H key
    ''' title, and turns LessonLinkLabel7 white on (70, 60, 250) while the other eleven labels go
    ''' back to blue on white.
    ''' </summary>
    Private Sub DisplayLessonTitles()

        ' protected_info1 is nine spaces and protected_info2 is four. Titles are built as nine
        ' spaces, the number such as "1.1", four spaces, then the name. The runs of spaces inside
        ' each name set where "3 - 5 min." falls, so editing a name means redoing its padding.
        Dim protected_info1, protected_info2 As String

        ' The same nine-space prefix starts each of the ten captions, so exercise numbers and
        ' navigation texts share one left indent before their own content.
        protected_info1 = "         "
        protected_info2 = "    "

        ' Buttons 2 to 9 carry exercises x.1 to x.8. On lesson 1, button 1 is the instruction
        ' line; on every other lesson it is Previous. Button 10 is Next and reads Completed on
        ' lesson 12. These texts must stay in step with the Click handlers, which decide what each
        ' button opens. For a lesson_no outside 1 to 12 no branch runs and the old texts stay.
        If MainModule.lesson_no = 1 Then

            ' Worked example for button 2: nine spaces, "1.1", four spaces, then "New Keys: Home
            ' Row" with its own run of spaces and "3 - 5 min.", all joined into one string.
            ' Nothing here trims or measures the result, so it is shown exactly as concatenated.
            MenuButton1.Text = protected_info1 & "Select Lesson and Press Enter to Continue..."
            MenuButton2.Text = protected_info1 & "1.1" & protected_info2 & "New Keys: Home Row                3 - 5 min."
            MenuButton3.Text = protected_info1 & "1.2" & protected_info2 & "Extension Row                          3 - 5 min."
            MenuButton4.Text = protected_info1 & "1.3" & protected_info2 & "Word Drill                                 3 - 5 min."
            MenuButton5.Text = protected_info1 & "1.4" & protected_info2 & "Bubbles Game                           3 - 5 min."
            MenuButton6.Text = protected_info1 & "1.5" & protected_info2 & "Clouds Game                             3 - 5 min."
            MenuButton7.Text = protected_info1 & "1.6" & protected_info2 & "Word Tris Game                        3 - 5 min."
            ' Free Mind Typing is the only exercise without a "3 - 5 min." suffix, so its caption
            ' ends straight after the name in lessons 1 and 2 alike.
            MenuButton8.Text = protected_info1 & "1.7" & protected_info2 & "Free Mind Typing"
            MenuButton9.Text = protected_info1 & "1.8" & protected_info2 & "Paragraph Drill                          3 - 5 min."
            ' The literal itself starts with nine spaces, so after the prefix the Next caption
            ' begins eighteen spaces in. That is further right than the exercise numbers, which
            ' start at nine.
            MenuButton10.Text = protected_info1 & "         Next Lession"

        ElseIf MainModule.lesson_no = 2 Then

            ' Lesson 2 keeps the lesson 1 layout, with Free Mind Typing at 2.7 and Paragraph Drill
            ' at 2.8. Apart from the number prefixes, only button 1 and the 2.1 key title differ
            ' from lesson 1.
            MenuButton1.Text = protected_info1 & "         Previous Lession"
            MenuButton2.Text = protected_info1 & "2.1" & protected_info2 & "New Keys: E and I                     3 - 5 min."
            MenuButton3.Text = protected_info1 & "2.2" & protected_info2 & "Extension Row                          3 - 5 min."
            MenuButton4.Text = protected_info1 & "2.3" & protected_info2 & "Word Drill                                 3 - 5 min."
            MenuButton5.Text = protected_info1 & "2.4" & protected_info2 & "Bubbles Game                           3 - 5 min."
            MenuButton6.Text = protected_info1 & "2.5" & protected_info2 & "Clouds Game                             3 - 5 min."
            MenuButton7.Text = protected_info1 & "2.6" & protected_info2 & "Word Tris Game                        3 - 5 min."
            MenuButton8.Text = protected_info1 & "2.7" & protected_info2 & "Free Mind Typing"
            MenuButton9.Text = protected_info1 & "2.8" & protected_info2 & "Paragraph Drill                          3 - 5 min."
            MenuButton10.Text = protected_info1 & "         Next Lession"

        ElseIf MainModule.lesson_no = 3 Then

            MenuButton1.Text = protected_info1 & "         Previous Lession"
            ' In all twelve lessons the captions for x.2 to x.6 use the same name strings and
            ' differ only in the prefix. The x.1 key title is the part that changes from lesson to
            ' lesson, and x.7 and x.8 change once, at lesson 3.
            MenuButton2.Text = protected_info1 & "3.1" & protected_info2 & "New Keys: R U                         3 - 5 min."
            MenuButton3.Text = protected_info1 & "3.2" & protected_info2 & "Extension Row                          3 - 5 min."
            MenuButton4.Text = protected_info1 & "3.3" & protected_info2 & "Word Drill                                 3 - 5 min."
            MenuButton5.Text = protected_info1 & "3.4" & protected_info2 & "Bubbles Game                           3 - 5 min."
            MenuButton6.Text = protected_info1 & "3.5" & protected_info2 & "Clouds Game                             3 - 5 min."
            MenuButton7.Text = protected_info1 & "3.6" & protected_info2 & "Word Tris Game                        3 - 5 min."
            ' From lesson 3 on, exercise 7 is the Paragraph Drill and exercise 8 the Text Drill;
            ' Free Mind Typing appears only in lessons 1 and 2.
            MenuButton8.Text = protected_info1 & "3.7" & protected_info2 & "Paragraph Drill                          3 - 5 min."
            MenuButton9.Text = protected_info1 & "3.8" & protected_info2 & "Text Drill                                  3 - 5 min."
            MenuButton10.Text = protected_info1 & "         Next Lession"

        ElseIf MainModule.lesson_no = 4 Then

            MenuButton1.Text = protected_info1 & "         Previous Lession"
            MenuButton2.Text = protected_info1 & "4.1" & protected_info2 & "New Keys: T O                          3 - 5 min."
            MenuButton3.Text = protected_info1 & "4.2" & protected_info2 & "Extension Row                          3 - 5 min."
            MenuButton4.Text = protected_info1 & "4.3" & protected_info2 & "Word Drill                                 3 - 5 min."
            MenuButton5.Text = protected_info1 & "4.4" & protected_info2 & "Bubbles Game                           3 - 5 min."
            MenuButton6.Text = protected_info1 & "4.5" & protected_info2 & "Clouds Game                             3 - 5 min."
            MenuButton7.Text = protected_info1 & "4.6" & protected_info2 & "Word Tris Game                        3 - 5 min."
            MenuButton8.Text = protected_info1 & "4.7" & protected_info2 & "Paragraph Drill                          3 - 5 min."
            MenuButton9.Text = protected_info1 & "4.8" & protected_info2 & "Text Drill                                  3 - 5 min."
            MenuButton10.Text = protected_info1 & "         Next Lession"

        ElseIf MainModule.lesson_no = 5 Then

            MenuButton1.Text = protected_info1 & "         Previous Lession"
            ' Lesson 5 adds the Shift key rather than letter keys, yet its seven remaining rows
            ' carry the same names and padding as every lesson from 3 on.
            MenuButton2.Text = protected_info1 & "5.1" & protected_info2 & "New Keys : Shift                        3 - 5 min."
            MenuButton3.Text = protected_info1 & "5.2" & protected_info2 & "Extension Row                          3 - 5 min."
            MenuButton4.Text = protected_info1 & "5.3" & protected_info2 & "Word Drill                                 3 - 5 min."
            MenuButton5.Text = protected_info1 & "5.4" & protected_info2 & "Bubbles Game                           3 - 5 min."
            MenuButton6.Text = protected_info1 & "5.5" & protected_info2 & "Clouds Game                             3 - 5 min."
            MenuButton7.Text = protected_info1 & "5.6" & protected_info2 & "Word Tris Game                        3 - 5 min."
            MenuButton8.Text = protected_info1 & "5.7" & protected_info2 & "Paragraph Drill                          3 - 5 min."
            MenuButton9.Text = protected_info1 & "5.8" & protected_info2 & "Text Drill                                  3 - 5 min."
            MenuButton10.Text = protected_info1 & "         Next Lession"

        ElseIf MainModule.lesson_no = 6 Then

            MenuButton1.Text = protected_info1 & "         Previous Lession"
            MenuButton2.Text = protected_info1 & "6.1" & protected_info2 & "New Keys: C ,                           3 - 5 min."
            MenuButton3.Text = protected_info1 & "6.2" & protected_info2 & "Extension Row                          3 - 5 min."
            MenuButton4.Text = protected_info1 & "6.3" & protected_info2 & "Word Drill                                 3 - 5 min."
            MenuButton5.Text = protected_info1 & "6.4" & protected_info2 & "Bubbles Game                           3 - 5 min."
            MenuButton6.Text = protected_info1 & "6.5" & protected_info2 & "Clouds Game                             3 - 5 min."
            MenuButton7.Text = protected_info1 & "6.6" & protected_info2 & "Word Tris Game                        3 - 5 min."
            MenuButton8.Text = protected_info1 & "6.7" & protected_info2 & "Paragraph Drill                          3 - 5 min."
            MenuButton9.Text = protected_info1 & "6.8" & protected_info2 & "Text Drill                                  3 - 5 min."
            MenuButton10.Text = protected_info1 & "         Next Lession"

        ElseIf MainModule.lesson_no = 7 Then

            MenuButton1.Text = protected_info1 & "         Previous Lession"
            ' Single quotes need no escaping inside a Visual Basic string literal, so the
            ' apostrophe and the pair of apostrophes in this title appear on the button exactly as
            ' written. Only a double quote would have to be doubled.
            MenuButton2.Text = protected_info1 & "7.1" & protected_info2 & "New Keys: G H ' ''                     3 - 5 min."
            MenuButton3.Text = protected_info1 & "7.2" & protected_info2 & "Extension Row                          3 - 5 min."
            MenuButton4.Text = protected_info1 & "7.3" & protected_info2 & "Word Drill                                 3 - 5 min."
            MenuButton5.Text = protected_info1 & "7.4" & protected_info2 & "Bubbles Game                           3 - 5 min."
            MenuButton6.Text = protected_info1 & "7.5" & protected_info2 & "Clouds Game                             3 - 5 min."
            MenuButton7.Text = protected_info1 & "7.6" & protected_info2 & "Word Tris Game                        3 - 5 min."
            MenuButton8.Text = protected_info1 & "7.7" & protected_info2 & "Paragraph Drill                          3 - 5 min."
            MenuButton9.Text = protected_info1 & "7.8" & protected_info2 & "Text Drill                                  3 - 5 min."
            MenuButton10.Text = protected_info1 & "         Next Lession"

        ElseIf MainModule.lesson_no = 8 Then

            MenuButton1.Text = protected_info1 & "         Previous Lession"
            MenuButton2.Text = protected_info1 & "8.1" & protected_info2 & "New Keys: V N ?                       3 - 5 min."
            MenuButton3.Text = protected_info1 & "8.2" & protected_info2 & "Extension Row                          3 - 5 min."
            MenuButton4.Text = protected_info1 & "8.3" & protected_info2 & "Word Drill                                 3 - 5 min."
            MenuButton5.Text = protected_info1 & "8.4" & protected_info2 & "Bubbles Game                           3 - 5 min."
            MenuButton6.Text = protected_info1 & "8.5" & protected_info2 & "Clouds Game                             3 - 5 min."
            MenuButton7.Text = protected_info1 & "8.6" & protected_info2 & "Word Tris Game                        3 - 5 min."
            MenuButton8.Text = protected_info1 & "8.7" & protected_info2 & "Paragraph Drill                          3 - 5 min."
            MenuButton9.Text = protected_info1 & "8.8" & protected_info2 & "Text Drill                                  3 - 5 min."
            MenuButton10.Text = protected_info1 & "         Next Lession"

        ElseIf MainModule.lesson_no = 9 Then

            MenuButton1.Text = protected_info1 & "         Previous Lession"
            MenuButton2.Text = protected_info1 & "9.1" & protected_info2 & "New Keys: W M                         3 - 5 min."
            MenuButton3.Text = protected_info1 & "9.2" & protected_info2 & "Extension Row                          3 - 5 min."
            MenuButton4.Text = protected_info1 & "9.3" & protected_info2 & "Word Drill                                 3 - 5 min."
            MenuButton5.Text = protected_info1 & "9.4" & protected_info2 & "Bubbles Game                           3 - 5 min."
            MenuButton6.Text = protected_info1 & "9.5" & protected_info2 & "Clouds Game                             3 - 5 min."
            MenuButton7.Text = protected_info1 & "9.6" & protected_info2 & "Word Tris Game                        3 - 5 min."
            MenuButton8.Text = protected_info1 & "9.7" & protected_info2 & "Paragraph Drill                          3 - 5 min."
            MenuButton9.Text = protected_info1 & "9.8" & protected_info2 & "Text Drill                                  3 - 5 min."
            MenuButton10.Text = protected_info1 & "         Next Lession"

        ElseIf MainModule.lesson_no = 10 Then

            MenuButton1.Text = protected_info1 & "         Previous Lession"
            ' From lesson 10 on, the number has four characters, while the name strings for x.2 to
            ' x.6 are the same as in one-digit lessons. Those captions therefore come out one
            ' character longer, and their "3 - 5 min." sits one place further right than in
            ' lessons 1 to 9.
            MenuButton2.Text = protected_info1 & "10.1" & protected_info2 & "New Keys: Q P                          3 - 5 min."
            MenuButton3.Text = protected_info1 & "10.2" & protected_info2 & "Extension Row                          3 - 5 min."
            MenuButton4.Text = protected_info1 & "10.3" & protected_info2 & "Word Drill                                 3 - 5 min."
            MenuButton5.Text = protected_info1 & "10.4" & protected_info2 & "Bubbles Game                           3 - 5 min."
            MenuButton6.Text = protected_info1 & "10.5" & protected_info2 & "Clouds Game                             3 - 5 min."
            MenuButton7.Text = protected_info1 & "10.6" & protected_info2 & "Word Tris Game                        3 - 5 min."
            MenuButton8.Text = protected_info1 & "10.7" & protected_info2 & "Paragraph Drill                          3 - 5 min."
            MenuButton9.Text = protected_info1 & "10.8" & protected_info2 & "Text Drill                                  3 - 5 min."
            MenuButton10.Text = protected_info1 & "         Next Lession"

        ElseIf MainModule.lesson_no = 11 Then

            MenuButton1.Text = protected_info1 & "         Previous Lession"
            MenuButton2.Text = protected_info1 & "11.1" & protected_info2 & "New Keys: B Y                          3 - 5 min."
            MenuButton3.Text = protected_info1 & "11.2" & protected_info2 & "Extension Row                          3 - 5 min."
            MenuButton4.Text = protected_info1 & "11.3" & protected_info2 & "Word Drill                                 3 - 5 min."
            MenuButton5.Text = protected_info1 & "11.4" & protected_info2 & "Bubbles Game                           3 - 5 min."
            MenuButton6.Text = protected_info1 & "11.5" & protected_info2 & "Clouds Game                             3 - 5 min."
            MenuButton7.Text = protected_info1 & "11.6" & protected_info2 & "Word Tris Game                        3 - 5 min."
            MenuButton8.Text = protected_info1 & "11.7" & protected_info2 & "Paragraph Drill                          3 - 5 min."
            MenuButton9.Text = protected_info1 & "11.8" & protected_info2 & "Text Drill                                  3 - 5 min."
            MenuButton10.Text = protected_info1 & "         Next Lession"

        ElseIf MainModule.lesson_no = 12 Then

            MenuButton1.Text = protected_info1 & "         Previous Lession"
            ' Each key title exists only as the literal in its own branch, so renaming a lesson's
            ' key set means editing that one line. The other seven names are retyped in every
            ' branch and must be changed in all twelve.
            MenuButton2.Text = protected_info1 & "12.1" & protected_info2 & "New Keys: Z X                          3 - 5 min."
            MenuButton3.Text = protected_info1 & "12.2" & protected_info2 & "Extension Row                          3 - 5 min."
            MenuButton4.Text = protected_info1 & "12.3" & protected_info2 & "Word Drill                                 3 - 5 min."
            MenuButton5.Text = protected_info1 & "12.4" & protected_info2 & "Bubbles Game                           3 - 5 min."
            MenuButton6.Text = protected_info1 & "12.5" & protected_info2 & "Clouds Game                             3 - 5 min."
            MenuButton7.Text = protected_info1 & "12.6" & protected_info2 & "Word Tris Game                        3 - 5 min."
            MenuButton8.Text = protected_info1 & "12.7" & protected_info2 & "Paragraph Drill                          3 - 5 min."
            MenuButton9.Text = protected_info1 & "12.8" & protected_info2 & "Text Drill                                  3 - 5 min."
            ' Lesson 12 is the only branch that changes button 10's caption, and the other eleven
            ' write the same Next text. MenuButton10_Click decides its action from lesson_no, not
            ' from this text.
            MenuButton10.Text = protected_info1 & "         Completed !!!"

        End If

        ' The highlight is applied only after ClearLessonsLinkLabels resets all twelve labels;
        ' swapping the two calls would wipe it. The selected label inverts the unselected colours:
        ' white text on (70, 60, 250) instead of (70, 60, 250) text on white.
        If MainModule.lesson_no = 1 Then
            ' Each branch makes its own ClearLessonsLinkLabels call. A lesson_no outside 1 to 12
            ' therefore resets nothing, and the last highlight stays, in step with the captions
            ' left unchanged above.
            ClearLessonsLinkLabels()
            LessonLinkLabel1.LinkColor = Color.White
            ' Color.FromArgb with three arguments sets alpha to 255, so the highlight background
            ' is fully opaque, as is the white background the other lesson labels get.
            LessonLinkLabel1.BackColor = Color.FromArgb(70, 60, 250)
        ElseIf MainModule.lesson_no = 2 Then
            ClearLessonsLinkLabels()
            LessonLinkLabel2.LinkColor = Color.White
            LessonLinkLabel2.BackColor = Color.FromArgb(70, 60, 250)
        ElseIf MainModule.lesson_no = 3 Then
            ClearLessonsLinkLabels()
            LessonLinkLabel3.LinkColor = Color.White
            LessonLinkLabel3.BackColor = Color.FromArgb(70, 60, 250)
        ElseIf MainModule.lesson_no = 4 Then
            ClearLessonsLinkLabels()
            LessonLinkLabel4.LinkColor = Color.White
            LessonLinkLabel4.BackColor = Color.FromArgb(70, 60, 250)
        ElseIf MainModule.lesson_no = 5 Then
            ClearLessonsLinkLabels()
            LessonLinkLabel5.LinkColor = Color.White
            LessonLinkLabel5.BackColor = Color.FromArgb(70, 60, 250)
        ElseIf MainModule.lesson_no = 6 Then
            ClearLessonsLinkLabels()
            LessonLinkLabel6.LinkColor = Color.White
            LessonLinkLabel6.BackColor = Color.FromArgb(70, 60, 250)
        ElseIf MainModule.lesson_no = 7 Then
            ClearLessonsLinkLabels()
            LessonLinkLabel7.LinkColor = Color.White
            LessonLinkLabel7.BackColor = Color.FromArgb(70, 60, 250)
        ElseIf MainModule.lesson_no = 8 Then
            ClearLessonsLinkLabels()
            LessonLinkLabel8.LinkColor = Color.White
            LessonLinkLabel8.BackColor = Color.FromArgb(70, 60, 250)
        ElseIf MainModule.lesson_no = 9 Then
            ClearLessonsLinkLabels()
            LessonLinkLabel9.LinkColor = Color.White
            LessonLinkLabel9.BackColor = Color.FromArgb(70, 60, 250)
        ElseIf MainModule.lesson_no = 10 Then
            ClearLessonsLinkLabels()
            LessonLinkLabel10.LinkColor = Color.White
            LessonLinkLabel10.BackColor = Color.FromArgb(70, 60, 250)
        ElseIf MainModule.lesson_no = 11 Then
            ClearLessonsLinkLabels()
            LessonLinkLabel11.LinkColor = Color.White
            LessonLinkLabel11.BackColor = Color.FromArgb(70, 60, 250)
        ElseIf MainModule.lesson_no = 12 Then
            ClearLessonsLinkLabels()
            LessonLinkLabel12.LinkColor = Color.White
            LessonLinkLabel12.BackColor = Color.FromArgb(70, 60, 250)
        End If

    End Sub

    ''' <summary>
    ''' Example: on lesson 5 a click sets lesson_no to 4 and redraws, showing 4.1 with the T O key
    ''' title and highlighting LessonLinkLabel4. The button has no registration test, so it behaves
    ''' the same on unregistered copies.
    ''' </summary>
    Private Sub MenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton1.Click
        ' Which_Button is never read in this class. Each of the ten button Click handlers, gated
        ' or not, writes its own number to it as the first step.
        Which_Button = 1

        ' Lower bound of the lesson range. On lesson 1 this button shows the instruction line
        ' rather than Previous, so a click leaves the lesson unchanged. Which_Button is still set
        ' to 1.
        If MainModule.lesson_no > 1 Then
            MainModule.lesson_no = MainModule.lesson_no - 1
            DisplayLessonTitles()
        Else
            'Don't do anything
        End If
    End Sub

    ''' <summary>
    ''' The twelve branches below differ only in the value written to Which_Para, which always
    ''' equals lesson_no. The handlers for buttons 3 to 6 follow the same rule with other forms.
    ''' </summary>
    Private Sub MenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton2.Click

        ' Which_Button is written before the registration test, so it changes even when the click
        ' only opens the licence dialog.
        Which_Button = 2

        ' This gate is shared by buttons 2 to 9. An unregistered copy runs exercises only for
        ' lessons 1 and 2; for any higher lesson the click opens the licence dialog instead.
        ' Lesson links and Previous/Next are not gated, so the titles of every lesson can still be
        ' browsed.
        If MainModule.IsRegisteredProduct = True Or (lesson_no <= 2) Then ' For Basic Row Forms
            ' MdiParent is assigned before any lesson branch, so BasicRowForm becomes a child of
            ' MainMDIForm even when no branch goes on to show it. WinForms accepts only an MDI
            ' container as MdiParent, so MainMDIForm must have IsMdiContainer set or this line
            ' throws.
            BasicRowForm.MdiParent = MainMDIForm

            If MainModule.lesson_no = 1 Then
                ' Which_Para always gets the lesson number, and it is assigned before Show so it
                ' holds the current lesson when the form opens. For a lesson_no outside 1 to 12 no
                ' branch matches and nothing opens.
                Which_Para = 1
                ' Show is not modal. The handler returns at once and the menu stays open behind
                ' the exercise, unlike the ShowDialog call in the Else branch, which holds the
                ' handler until the dialog closes.
                BasicRowForm.Show()
            ElseIf MainModule.lesson_no = 2 Then
                Which_Para = 2
                BasicRowForm.Show()
            ElseIf MainModule.lesson_no = 3 Then
                Which_Para = 3
                BasicRowForm.Show()
            ElseIf MainModule.lesson_no = 4 Then
                Which_Para = 4
                BasicRowForm.Show()
            ElseIf MainModule.lesson_no = 5 Then
                Which_Para = 5
                BasicRowForm.Show()
            ElseIf MainModule.lesson_no = 6 Then
                Which_Para = 6
                BasicRowForm.Show()
            ElseIf MainModule.lesson_no = 7 Then
                Which_Para = 7
                BasicRowForm.Show()
            ElseIf MainModule.lesson_no = 8 Then
                Which_Para = 8
                BasicRowForm.Show()
            ElseIf MainModule.lesson_no = 9 Then
                Which_Para = 9
                BasicRowForm.Show()
            ElseIf MainModule.lesson_no = 10 Then
                Which_Para = 10
                BasicRowForm.Show()
            ElseIf MainModule.lesson_no = 11 Then
                Which_Para = 11
                BasicRowForm.Show()
            ElseIf MainModule.lesson_no = 12 Then
                Which_Para = 12
                BasicRowForm.Show()
            End If
        Else
            ' ShowDialog is modal, so this handler does not return until the licence dialog is
            ' closed.
            LicenceForm.ShowDialog()
        End If


    End Sub

    ''' <summary>
    ''' Same shape as MenuButton2_Click, for ExtensionRowForm: set Which_Button, apply the gate,
    ''' attach the form to MainMDIForm, then set Which_Para to the lesson and show it.
    ''' </summary>
    Private Sub MenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton3.Click

        Which_Button = 3

        If MainModule.IsRegisteredProduct = True Or (lesson_no <= 2) Then ' For Extension Row Forms
            ExtensionRowForm.MdiParent = MainMDIForm

            If MainModule.lesson_no = 1 Then
                Which_Para = 1
                ExtensionRowForm.Show()
            ElseIf MainModule.lesson_no = 2 Then
                Which_Para = 2
                ExtensionRowForm.Show()
            ElseIf MainModule.lesson_no = 3 Then
                Which_Para = 3
                ExtensionRowForm.Show()
            ElseIf MainModule.lesson_no = 4 Then
                Which_Para = 4
                ExtensionRowForm.Show()
            ElseIf MainModule.lesson_no = 5 Then
                Which_Para = 5
                ExtensionRowForm.Show()
            ElseIf MainModule.lesson_no = 6 Then
                Which_Para = 6
                ExtensionRowForm.Show()
            ElseIf MainModule.lesson_no = 7 Then
                Which_Para = 7
                ExtensionRowForm.Show()
            ElseIf MainModule.lesson_no = 8 Then
                Which_Para = 8
                ExtensionRowForm.Show()
            ElseIf MainModule.lesson_no = 9 Then
                Which_Para = 9
                ExtensionRowForm.Show()
            ElseIf MainModule.lesson_no = 10 Then
                Which_Para = 10
                ExtensionRowForm.Show()
            ElseIf MainModule.lesson_no = 11 Then
                Which_Para = 11
                ExtensionRowForm.Show()
            ElseIf MainModule.lesson_no = 12 Then
                Which_Para = 12
                ExtensionRowForm.Show()
            End If
        Else
            ' Reached for Extension Row on lessons 3 to 12 when IsRegisteredProduct is not True.
            ' The licence dialog is the only form opened, and Which_Para keeps the value it had
            ' before the click.
            LicenceForm.ShowDialog()
        End If


    End Sub

    ''' <summary>
    ''' Same pattern again for WordDrillForm, the x.3 Word Drill exercise, with Which_Para equal to
    ''' the lesson number for lessons 1 to 12.
    ''' </summary>
    Private Sub MenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton4.Click

        Which_Button = 4

        If MainModule.IsRegisteredProduct = True Or (lesson_no <= 2) Then ' For Word Drill Forms
            WordDrillForm.MdiParent = MainMDIForm

            If MainModule.lesson_no = 1 Then
                Which_Para = 1
                WordDrillForm.Show()
            ElseIf MainModule.lesson_no = 2 Then
                Which_Para = 2
                WordDrillForm.Show()
            ElseIf MainModule.lesson_no = 3 Then
                Which_Para = 3
                WordDrillForm.Show()
            ElseIf MainModule.lesson_no = 4 Then
                Which_Para = 4
                WordDrillForm.Show()
            ElseIf MainModule.lesson_no = 5 Then
                Which_Para = 5
                WordDrillForm.Show()
            ElseIf MainModule.lesson_no = 6 Then
                Which_Para = 6
                WordDrillForm.Show()
            ElseIf MainModule.lesson_no = 7 Then
                Which_Para = 7
                WordDrillForm.Show()
            ElseIf MainModule.lesson_no = 8 Then
                Which_Para = 8
                WordDrillForm.Show()
            ElseIf MainModule.lesson_no = 9 Then
                Which_Para = 9
                WordDrillForm.Show()
            ElseIf MainModule.lesson_no = 10 Then
                Which_Para = 10
                WordDrillForm.Show()
            ElseIf MainModule.lesson_no = 11 Then
                Which_Para = 11
                WordDrillForm.Show()
            ElseIf MainModule.lesson_no = 12 Then
                Which_Para = 12
                WordDrillForm.Show()
            End If
        Else
            LicenceForm.ShowDialog()
        End If


    End Sub

    ''' <summary>
    ''' Opens an instruction screen, not BubblesGameForm itself. Unlike buttons 2 to 4, MdiParent is
    ''' set inside each branch after Which_Para, so for a lesson_no outside 1 to 12 the form is
    ''' neither attached nor shown.
    ''' </summary>
    Private Sub MenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton5.Click

        Which_Button = 5

        If MainModule.IsRegisteredProduct = True Or (lesson_no <= 2) Then ' For Bubbles Game Forms

            If MainModule.lesson_no = 1 Then
                Which_Para = 1
                ' The instruction screens, Free Mind Typing and the completion form are opened
                ' inside MainMDIForm. The other exercise forms attach themselves to it when they
                ' load or activate.
                BubblesGameInstructionsForm.MdiParent = MainMDIForm
                BubblesGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 2 Then
                Which_Para = 2
                BubblesGameInstructionsForm.MdiParent = MainMDIForm
                BubblesGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 3 Then
                Which_Para = 3
                BubblesGameInstructionsForm.MdiParent = MainMDIForm
                BubblesGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 4 Then
                Which_Para = 4
                BubblesGameInstructionsForm.MdiParent = MainMDIForm
                BubblesGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 5 Then
                Which_Para = 5
                BubblesGameInstructionsForm.MdiParent = MainMDIForm
                BubblesGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 6 Then
                Which_Para = 6
                BubblesGameInstructionsForm.MdiParent = MainMDIForm
                BubblesGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 7 Then
                Which_Para = 7
                BubblesGameInstructionsForm.MdiParent = MainMDIForm
                BubblesGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 8 Then
                Which_Para = 8
                BubblesGameInstructionsForm.MdiParent = MainMDIForm
                BubblesGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 9 Then
                Which_Para = 9
                BubblesGameInstructionsForm.MdiParent = MainMDIForm
                BubblesGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 10 Then
                Which_Para = 10
                BubblesGameInstructionsForm.MdiParent = MainMDIForm
                BubblesGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 11 Then
                Which_Para = 11
                BubblesGameInstructionsForm.MdiParent = MainMDIForm
                BubblesGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 12 Then
                Which_Para = 12
                BubblesGameInstructionsForm.MdiParent = MainMDIForm
                BubblesGameInstructionsForm.Show()
            End If
        Else
            ' Locked Bubbles entries end in the licence dialog. Which_Button is already 5 by then,
            ' while Which_Para keeps its previous value because no branch above ran.
            LicenceForm.ShowDialog()
        End If


    End Sub

    ''' <summary>
    ''' Same structure as the Bubbles handler. It opens CloudsGameInstructionsForm with Which_Para
    ''' set to the lesson and attaches the form to MainMDIForm inside each branch.
    ''' </summary>
    Private Sub MenuButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton6.Click

        Which_Button = 6

        If MainModule.IsRegisteredProduct = True Or (lesson_no <= 2) Then ' For Clouds Game Forms

            If MainModule.lesson_no = 1 Then
                Which_Para = 1
                CloudsGameInstructionsForm.MdiParent = MainMDIForm
                CloudsGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 2 Then
                Which_Para = 2
                CloudsGameInstructionsForm.MdiParent = MainMDIForm
                CloudsGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 3 Then
                Which_Para = 3
                CloudsGameInstructionsForm.MdiParent = MainMDIForm
                CloudsGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 4 Then
                Which_Para = 4
                CloudsGameInstructionsForm.MdiParent = MainMDIForm
                CloudsGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 5 Then
                Which_Para = 5
                CloudsGameInstructionsForm.MdiParent = MainMDIForm
                CloudsGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 6 Then
                Which_Para = 6
                CloudsGameInstructionsForm.MdiParent = MainMDIForm
                CloudsGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 7 Then
                Which_Para = 7
                CloudsGameInstructionsForm.MdiParent = MainMDIForm
                CloudsGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 8 Then
                Which_Para = 8
                CloudsGameInstructionsForm.MdiParent = MainMDIForm
                CloudsGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 9 Then
                Which_Para = 9
                CloudsGameInstructionsForm.MdiParent = MainMDIForm
                CloudsGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 10 Then
                Which_Para = 10
                CloudsGameInstructionsForm.MdiParent = MainMDIForm
                CloudsGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 11 Then
                Which_Para = 11
                CloudsGameInstructionsForm.MdiParent = MainMDIForm
                CloudsGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 12 Then
                Which_Para = 12
                CloudsGameInstructionsForm.MdiParent = MainMDIForm
                CloudsGameInstructionsForm.Show()
            End If
        Else
            ' After the licence dialog closes, control returns here and the handler ends with no
            ' exercise open. IsRegisteredProduct is not read again, so any change the dialog makes
            ' is seen only on the next Enter or click.
            LicenceForm.ShowDialog()
        End If


    End Sub

    ''' <summary>
    ''' Same structure as the Bubbles and Clouds handlers, for the Word Tris instruction screen. For
    ''' lessons 1 to 12, Which_Para again ends up equal to lesson_no before the form is shown.
    ''' </summary>
    Private Sub MenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton7.Click

        Which_Button = 7

        If MainModule.IsRegisteredProduct = True Or (lesson_no <= 2) Then ' For Word Tris Game Forms

            If MainModule.lesson_no = 1 Then
                Which_Para = 1
                WordTrisGameInstructionsForm.MdiParent = MainMDIForm
                WordTrisGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no <= 2 Then
                Which_Para = 2
                WordTrisGameInstructionsForm.MdiParent = MainMDIForm
                WordTrisGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 3 Then
                Which_Para = 3
                WordTrisGameInstructionsForm.MdiParent = MainMDIForm
                WordTrisGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 4 Then
                Which_Para = 4
                WordTrisGameInstructionsForm.MdiParent = MainMDIForm
                WordTrisGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 5 Then
                Which_Para = 5
                WordTrisGameInstructionsForm.MdiParent = MainMDIForm
                WordTrisGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 6 Then
                Which_Para = 6
                WordTrisGameInstructionsForm.MdiParent = MainMDIForm
                WordTrisGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 7 Then
                Which_Para = 7
                WordTrisGameInstructionsForm.MdiParent = MainMDIForm
                WordTrisGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 8 Then
                Which_Para = 8
                WordTrisGameInstructionsForm.MdiParent = MainMDIForm
                WordTrisGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 9 Then
                Which_Para = 9
                WordTrisGameInstructionsForm.MdiParent = MainMDIForm
                WordTrisGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 10 Then
                Which_Para = 10
                WordTrisGameInstructionsForm.MdiParent = MainMDIForm
                WordTrisGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 11 Then
                Which_Para = 11
                WordTrisGameInstructionsForm.MdiParent = MainMDIForm
                WordTrisGameInstructionsForm.Show()
            ElseIf MainModule.lesson_no = 12 Then
                Which_Para = 12
                WordTrisGameInstructionsForm.MdiParent = MainMDIForm
                WordTrisGameInstructionsForm.Show()
            End If
        Else
            LicenceForm.ShowDialog()
        End If
    End Sub

    Private Sub MenuButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton8.Click

        Which_Button = 8

        ' Exercises 8 and 9 do not open the same forms in every lesson. In lessons 1 and 2 this
        ' button opens Free Mind Typing and button 9 the Paragraph Drill. In lessons 3 to 12 this
        ' button opens the Paragraph Drill and button 9 the Text Drill. The titles in
        ' DisplayLessonTitles follow the same split, so a change to one must be matched in the
        ' other.
        If MainModule.IsRegisteredProduct = True Or (lesson_no <= 2) Then ' For Free Mind Typing Forms

            ' Which_Para is not assigned for Free Mind Typing, so it keeps whatever value the last
            ' exercise left in it.
            If MainModule.lesson_no = 1 Then
                ' The branches for lessons 1 and 2 are identical. They open FreeMindTypingForm
                ' directly, with no instruction screen in front of it.
                FreeMindTypingForm.MdiParent = MainMDIForm
                FreeMindTypingForm.Show()
            ElseIf MainModule.lesson_no = 2 Then
                FreeMindTypingForm.MdiParent = MainMDIForm
                FreeMindTypingForm.Show()
            ElseIf MainModule.lesson_no = 3 Then
                Which_Para = 3
                ' ParagraphDrillInstructionForm is the same form that button 9 opens for lessons 1
                ' and 2, and here it serves lessons 3 to 12. Between the two buttons, Which_Para
                ' takes each value from 1 to 12 before this form is shown.
                ParagraphDrillInstructionForm.MdiParent = MainMDIForm
                ParagraphDrillInstructionForm.Show()
            ElseIf MainModule.lesson_no = 4 Then
                Which_Para = 4
                ParagraphDrillInstructionForm.MdiParent = MainMDIForm
                ParagraphDrillInstructionForm.Show()
            ElseIf MainModule.lesson_no = 5 Then
                Which_Para = 5
                ParagraphDrillInstructionForm.MdiParent = MainMDIForm
                ParagraphDrillInstructionForm.Show()
            ElseIf MainModule.lesson_no = 6 Then
                Which_Para = 6
                ParagraphDrillInstructionForm.MdiParent = MainMDIForm
                ParagraphDrillInstructionForm.Show()
            ElseIf MainModule.lesson_no = 7 Then
                Which_Para = 7
                ParagraphDrillInstructionForm.MdiParent = MainMDIForm
                ParagraphDrillInstructionForm.Show()
            ElseIf MainModule.lesson_no = 8 Then
                Which_Para = 8
                ParagraphDrillInstructionForm.MdiParent = MainMDIForm
                ParagraphDrillInstructionForm.Show()
            ElseIf MainModule.lesson_no = 9 Then
                Which_Para = 9
                ParagraphDrillInstructionForm.MdiParent = MainMDIForm
                ParagraphDrillInstructionForm.Show()
            ElseIf MainModule.lesson_no = 10 Then
                Which_Para = 10
                ParagraphDrillInstructionForm.MdiParent = MainMDIForm
                ParagraphDrillInstructionForm.Show()
            ElseIf MainModule.lesson_no = 11 Then
                Which_Para = 11
                ParagraphDrillInstructionForm.MdiParent = MainMDIForm
                ParagraphDrillInstructionForm.Show()
            ElseIf MainModule.lesson_no = 12 Then
                Which_Para = 12
                ParagraphDrillInstructionForm.MdiParent = MainMDIForm
                ParagraphDrillInstructionForm.Show()
            End If
        Else
            ' On an unregistered copy this dialog replaces the Paragraph Drill for lessons 3 to
            ' 12. Free Mind Typing, which only lessons 1 and 2 offer, always passes the gate.
            LicenceForm.ShowDialog()
        End If


    End Sub

    Private Sub MenuButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton9.Click

        Which_Button = 9

        ' Lessons 1 and 2 open the Paragraph Drill here; lessons 3 to 12 open the Text Drill. This
        ' matches the titles set for button 9.
        If MainModule.IsRegisteredProduct = True Or (lesson_no <= 2) Then ' For Paragraph Drill Forms
            ' TextDrillForm is attached to MainMDIForm only when lesson_no is above 2, which
            ' covers each branch below that shows it. In lessons 1 and 2, TextDrillForm is left
            ' untouched.
            If lesson_no > 2 Then TextDrillForm.MdiParent = MainMDIForm

            If MainModule.lesson_no = 1 Then
                Which_Para = 1
                ParagraphDrillInstructionForm.MdiParent = MainMDIForm
                ParagraphDrillInstructionForm.Show()
            ElseIf MainModule.lesson_no = 2 Then
                Which_Para = 2
                ParagraphDrillInstructionForm.MdiParent = MainMDIForm
                ParagraphDrillInstructionForm.Show()
            ElseIf MainModule.lesson_no = 3 Then
                Which_Para = 3
                ' The Text Drill opens directly, with no instruction screen, whereas lessons 1 and
                ' 2 reach the Paragraph Drill through its instruction form.
                TextDrillForm.Show()
            ElseIf MainModule.lesson_no = 4 Then
                Which_Para = 4
                TextDrillForm.Show()
            ElseIf MainModule.lesson_no = 5 Then
                Which_Para = 5
                TextDrillForm.Show()
            ElseIf MainModule.lesson_no = 6 Then
                Which_Para = 6
                TextDrillForm.Show()
            ElseIf MainModule.lesson_no = 7 Then
                Which_Para = 7
                TextDrillForm.Show()
            ElseIf MainModule.lesson_no = 8 Then
                Which_Para = 8
                TextDrillForm.Show()
            ElseIf MainModule.lesson_no = 9 Then
                Which_Para = 9
                TextDrillForm.Show()
            ElseIf MainModule.lesson_no = 10 Then
                Which_Para = 10
                TextDrillForm.Show()
            ElseIf MainModule.lesson_no = 11 Then
                Which_Para = 11
                TextDrillForm.Show()
            ElseIf MainModule.lesson_no = 12 Then
                Which_Para = 12
                TextDrillForm.Show()
            End If
        Else
            LicenceForm.ShowDialog()
        End If


    End Sub

    ''' <summary>
    ''' Next has no registration test, so every lesson's titles can be reached by stepping forward,
    ''' as the lesson links also allow.
    ''' </summary>
    Private Sub MenuButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton10.Click
        Which_Button = 10
        ' Upper bound: Next moves up to lesson 12 at most. On lesson 12, where this button reads
        ' Completed, it opens CourseCompletedForm instead.
        If MainModule.lesson_no < 12 Then
            ' Example: on lesson 11 a click gives 12 and redraws, which turns this button's
            ' caption into Completed. The following click takes the Else branch.
            MainModule.lesson_no = MainModule.lesson_no + 1
            DisplayLessonTitles()
        Else
            ' CourseCompletedForm is opened without the registration test that buttons 2 to 9
            ' apply. It is attached to MainMDIForm just before Show, like the exercise forms.
            CourseCompletedForm.MdiParent = MainMDIForm
            CourseCompletedForm.Show()
        End If
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        ' Application.Exit ends the whole application, not just this menu. BtnClose is hidden in
        ' the designer.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Jumping to a lesson by its link is not gated. Registration is checked only when an exercise
    ''' button is clicked.
    ''' </summary>
    Private Sub LessonLinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LessonLinkLabel1.LinkClicked
        ' Unlike Previous and Next, a link can jump several lessons at once, for instance straight
        ' from 2 to 9. All twelve link handlers follow this set-then-redraw pair.
        MainModule.lesson_no = 1
        DisplayLessonTitles()
    End Sub

    Private Sub LessonLinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LessonLinkLabel2.LinkClicked
        MainModule.lesson_no = 2
        DisplayLessonTitles()
    End Sub

    Private Sub LessonLinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LessonLinkLabel3.LinkClicked
        MainModule.lesson_no = 3
        DisplayLessonTitles()
    End Sub

    Private Sub LessonLinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LessonLinkLabel4.LinkClicked
        MainModule.lesson_no = 4
        DisplayLessonTitles()
    End Sub

    Private Sub LessonLinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LessonLinkLabel5.LinkClicked
        MainModule.lesson_no = 5
        DisplayLessonTitles()
    End Sub

    Private Sub LessonLinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LessonLinkLabel6.LinkClicked
        MainModule.lesson_no = 6
        DisplayLessonTitles()
    End Sub

    ''' <summary>
    ''' Picking lesson 7 this way opens on the G H title with LessonLinkLabel7 highlighted, the same
    ''' state that Next reaches from lesson 6.
    ''' </summary>
    Private Sub LessonLinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LessonLinkLabel7.LinkClicked
        MainModule.lesson_no = 7
        DisplayLessonTitles()
    End Sub

    Private Sub LessonLinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LessonLinkLabel8.LinkClicked
        MainModule.lesson_no = 8
        DisplayLessonTitles()
    End Sub

    Private Sub LessonLinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LessonLinkLabel9.LinkClicked
        MainModule.lesson_no = 9
        DisplayLessonTitles()
    End Sub

    Private Sub LessonLinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LessonLinkLabel10.LinkClicked
        MainModule.lesson_no = 10
        DisplayLessonTitles()
    End Sub

    Private Sub LessonLinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LessonLinkLabel11.LinkClicked
        MainModule.lesson_no = 11
        DisplayLessonTitles()
    End Sub

    ''' <summary>
    ''' Jumping here also switches button 10 to Completed, so its next click opens
    ''' CourseCompletedForm without passing through the lessons in between.
    ''' </summary>
    Private Sub LessonLinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LessonLinkLabel12.LinkClicked
        MainModule.lesson_no = 12
        DisplayLessonTitles()
    End Sub

    ''' <summary>
    ''' Resets only LessonLinkLabel1 to 12. The labels reading 13 to 20 (LinkLabel1 to LinkLabel9)
    ''' keep their designer colours. After this runs, the twelve lesson labels have an opaque white
    ''' background instead of the designer's Transparent.
    ''' </summary>
    Private Sub ClearLessonsLinkLabels()

        ' Only LinkColor and BackColor are reset. (255, 255, 255) has the same ARGB value as the
        ' Color.White used for highlighted text, so a label's text and background colours swap
        ' exactly between selected and unselected.
        LessonLinkLabel1.LinkColor = Color.FromArgb(70, 60, 250)
        LessonLinkLabel1.BackColor = Color.FromArgb(255, 255, 255)

        LessonLinkLabel2.LinkColor = Color.FromArgb(70, 60, 250)
        LessonLinkLabel2.BackColor = Color.FromArgb(255, 255, 255)

        LessonLinkLabel3.LinkColor = Color.FromArgb(70, 60, 250)
        LessonLinkLabel3.BackColor = Color.FromArgb(255, 255, 255)

        LessonLinkLabel4.LinkColor = Color.FromArgb(70, 60, 250)
        LessonLinkLabel4.BackColor = Color.FromArgb(255, 255, 255)

        LessonLinkLabel5.LinkColor = Color.FromArgb(70, 60, 250)
        LessonLinkLabel5.BackColor = Color.FromArgb(255, 255, 255)

        LessonLinkLabel6.LinkColor = Color.FromArgb(70, 60, 250)
        LessonLinkLabel6.BackColor = Color.FromArgb(255, 255, 255)


        ' Labels 7 to 12 take the same two-line reset as 1 to 6. A lesson added to the menu needs
        ' a label reset here and a highlight branch in DisplayLessonTitles, or its highlight would
        ' remain after another lesson is chosen.
        LessonLinkLabel7.LinkColor = Color.FromArgb(70, 60, 250)
        LessonLinkLabel7.BackColor = Color.FromArgb(255, 255, 255)

        LessonLinkLabel8.LinkColor = Color.FromArgb(70, 60, 250)
        LessonLinkLabel8.BackColor = Color.FromArgb(255, 255, 255)

        LessonLinkLabel9.LinkColor = Color.FromArgb(70, 60, 250)
        LessonLinkLabel9.BackColor = Color.FromArgb(255, 255, 255)

        LessonLinkLabel10.LinkColor = Color.FromArgb(70, 60, 250)
        LessonLinkLabel10.BackColor = Color.FromArgb(255, 255, 255)

        LessonLinkLabel11.LinkColor = Color.FromArgb(70, 60, 250)
        LessonLinkLabel11.BackColor = Color.FromArgb(255, 255, 255)

        LessonLinkLabel12.LinkColor = Color.FromArgb(70, 60, 250)
        ' After this last reset all twelve lesson labels look unselected. DisplayLessonTitles
        ' re-highlights one of them right after this method returns.
        LessonLinkLabel12.BackColor = Color.FromArgb(255, 255, 255)

    End Sub

    ''' <summary>
    ''' Titles and the lesson highlight are rebuilt on every activation, so they follow lesson_no
    ''' even if it changed while another form had focus. Button background images are not refreshed
    ''' here; they change only on Enter and Leave.
    ''' </summary>
    Private Sub MenuForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        PlaceTheFormInCenter(MainMDIForm, Me)
        ' On the first activation after Load, this redraws lesson 1 a second time.
        ' DisplayLessonTitles only writes text and colours, so the repeat has no further effect.
        DisplayLessonTitles()
    End Sub

End Class
