''' <summary>
''' Tests the key drills and the result screen they lead to. A key is lit by giving its button the
''' very image object held on an image collection form, so Assert.Same tells which state it shows.
''' The "B" images of ImageCollectionForm1 mark the next key, its plain images an idle key, and
''' ImageCollectionForm2's "R" image a wrong key. Results come from the time used, read from
''' TimeUsed as hh:mm:ss, and from the keystroke counts.
''' </summary>
<Collection("Program")>
Public Class KeyDrillTests

    <Fact>
    Public Sub NewKeysDrillLightsKeysRemovesTypedTextAndEndsWithTheResults()
        Run(Sub()
                OpenLesson(1)
                Forms.MenuForm.MenuButton2.PerformClick()
                Dim drill = Forms.BasicRowForm
                Dim keys = Forms.ImageCollectionForm1
                Dim drillText As String = drill.RTBoxExerciseText.Text
                Assert.StartsWith("asdf jkl;", drillText)
                Assert.Same(keys.BtnAB.BackgroundImage, drill.BtnA.BackgroundImage)

                Type("a")
                ' A correct key removes its character from the front of the exercise text. A moves
                ' back to plain, and S lights as the next key.
                Assert.Equal(drillText.Substring(1), drill.RTBoxExerciseText.Text)
                Assert.Same(keys.BtnSB.BackgroundImage, drill.BtnS.BackgroundImage)
                Assert.Same(keys.BtnA.BackgroundImage, drill.BtnA.BackgroundImage)

                Type("x")
                ' A wrong key leaves the text unchanged, shows X in its wrong state, and keeps S
                ' lit as the next key.
                Assert.Equal(drillText.Substring(1), drill.RTBoxExerciseText.Text)
                Assert.Same(Forms.ImageCollectionForm2.BtnXR.BackgroundImage, drill.BtnX.BackgroundImage)
                Assert.Same(keys.BtnSB.BackgroundImage, drill.BtnS.BackgroundImage)

                ' Speeds divide by the minutes used with their fraction: 1 min 20 s is 1.33, not 1.
                StartedSecondsAgo(drill, 80)
                WaitForTheClock()
                ' Typing the rest ends the drill, with one wrong key among drillText.Length + 1
                ' keystrokes.
                Type(drillText.Substring(1))
                Assert.True(drill.IsDisposed)
                Assert.True(Forms.ResultForm.Visible)
                Assert.Equal("99 %", Accuracy)
                ' Gross speed counts every keystroke, the wrong one included. For example, 100
                ' keystrokes over 1:20 give Int(100 / 1.333) = 75 cpm.
                Assert.Equal(Int((drillText.Length + 1) / TimeSpan.Parse(TimeUsed).TotalMinutes) & " cpm", GrossSpeed)

                ' OK after exercise n (here 1.1 on button 2) focuses the menu's next exercise.
                Forms.ResultForm.BtnOK.PerformClick()
                Assert.True(Forms.MenuForm.Visible)
                ' After exercise 1.1 on button 2, the menu focuses button 3.
                Assert.Same(Forms.MenuForm.MenuButton3, Forms.MenuForm.ActiveControl)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExtensionRowResultsShowNameTimeSpeedsAndAccuracy()
        Run(Sub()
                OpenLesson(2)
                Forms.MenuForm.MenuButton3.PerformClick()
                Dim drill = Forms.ExtensionRowForm
                WaitForTheClock()
                Dim drillText As String = drill.RTBoxExerciseText.Text
                Assert.StartsWith("all lads sell", drillText)
                ' The leading "q" is a wrong key that removes no text, so the typed count is one
                ' more than the text length.
                Type("q" & drillText)

                Dim result = Forms.ResultForm
                Assert.True(result.Visible)
                Assert.Equal("Tester", result.LblUserName.Text)
                ' The drill took under ten seconds, and the time is shown as hh:mm:ss.
                Assert.Matches("^00:00:0\d$", result.LblTimeUsed.Text)
                ' With a 50-character text, gross is 51 cpm, net is 50 cpm and accuracy is Int(50
                ' / 51 * 100) = 98 %.
                Assert.Equal(drillText.Length + 1 & " cpm", result.LblGrossSpeed.Text)
                Assert.Equal(drillText.Length & " cpm", result.LblNetSpeed.Text)
                Assert.Equal(Int(drillText.Length / (drillText.Length + 1) * 100) & " %", result.LblAccuracy.Text)
                ' Int(n / (n + 1) * 100) is below 100 for every n, so one wrong key always shows
                ' less than 100 %.
                Assert.NotEqual("100 %", result.LblAccuracy.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PlusAndEqualsLightThePlusKey()
        Run(Sub()
                Dim keys = Forms.ImageCollectionForm1
                ' Character codes 43 and 61 are "+" and "=". Both must light the plus key on both
                ' drill forms and leave minus plain.
                For Each code As Integer In {43, 61}
                    Forms.BasicRowForm.Blue_Key(code)
                    Assert.Same(keys.BtnPlusB.BackgroundImage, Forms.BasicRowForm.BtnPlus.BackgroundImage)
                    Assert.Same(keys.BtnMinus.BackgroundImage, Forms.BasicRowForm.BtnMinus.BackgroundImage)
                    Forms.ExtensionRowForm.Blue_Key(code)
                    Assert.Same(keys.BtnPlusB.BackgroundImage, Forms.ExtensionRowForm.BtnPlus.BackgroundImage)
                    Assert.Same(keys.BtnMinus.BackgroundImage, Forms.ExtensionRowForm.BtnMinus.BackgroundImage)
                Next
                ' Code 45, "-", lights the minus key instead.
                Forms.BasicRowForm.Blue_Key(45)
                Assert.Same(keys.BtnMinusB.BackgroundImage, Forms.BasicRowForm.BtnMinus.BackgroundImage)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResultOkAfterTheLastExerciseMovesToTheNextLessonBelowLessonTen()
        Run(Sub()
                OpenLesson(1)
                ' Which_Button 9 stands for the last exercise of the lesson, so OK advances to the
                ' next lesson.
                Which_Button = 9
                Forms.ResultForm.Show()
                Forms.ResultForm.BtnOK.PerformClick()
                Assert.Equal(2, lesson_no)
                Assert.Contains("2.1", Forms.MenuForm.MenuButton2.Text)
                Assert.Same(Forms.MenuForm.MenuButton2, Forms.MenuForm.ActiveControl)

                ' On lesson 10, OK after the last exercise stays on lesson 10 and focuses button
                ' 10.
                ClickLink(Forms.MenuForm.LessonLinkLabel10)
                Which_Button = 9
                Forms.ResultForm.Show()
                Forms.ResultForm.BtnOK.PerformClick()
                Assert.Equal(10, lesson_no)
                Assert.Same(Forms.MenuForm.MenuButton10, Forms.MenuForm.ActiveControl)
            End Sub)
    End Sub

End Class
