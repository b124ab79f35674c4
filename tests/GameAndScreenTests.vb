''' <summary>
''' Drives the three games, the paragraph drill and the course-completed screen from the menu, each
''' test first resetting the program through OpenLesson. Bubbles and clouds appear on timer ticks,
''' so the tests poll with WaitFor and shorten Timer1's Interval to hurry the games on instead of
''' waiting in real time. Membership in the "Program" collection makes xUnit run these tests one
''' after another with the other classes that share the users-file fixture.
''' </summary>
<Collection("Program")>
Public Class GameAndScreenTests

    <Fact>
    Public Sub BubblesGameScoresTypedBubblesAndEndsAfterSixMisses()
        Run(Sub()
                OpenLesson(1)
                Forms.MenuForm.MenuButton5.PerformClick()
                Assert.True(Forms.BubblesGameInstructionsForm.Visible)
                Forms.BubblesGameInstructionsForm.BtnNext.PerformClick()
                Dim game = Forms.BubblesGameForm
                Assert.True(game.Visible)
                Dim bubbles = {game.Bubble1, game.Bubble2, game.Bubble3, game.Bubble4, game.Bubble5, game.Bubble6}
                ' Bubbles appear on timer ticks, so the test waits until at least two are showing
                ' before reading them.
                Assert.True(WaitFor(Function() bubbles.Count(Function(b) b.Visible) >= 2))
                ' Assert.Contains(substring, text) checks that each visible bubble's text is part
                ' of "asdfjkl;", so each bubble shows a home-row key.
                Assert.All(bubbles.Where(Function(b) b.Visible), Sub(b) Assert.Contains(b.Text, "asdfjkl;"))

                Dim typed As Label = bubbles.First(Function(b) b.Visible)
                ' Typing a bubble's text scores 10 and hides that bubble.
                Type(typed.Text)
                Assert.Equal("10", game.lblScore.Text)
                Assert.False(typed.Visible)

                ' A 10 ms tick lets bubbles fall and be missed quickly. The game must stop its
                ' timer on the sixth miss.
                game.Timer1.Interval = 10
                Assert.True(WaitFor(Function() game.GameOverPicture.Visible, 30000))
                Assert.False(game.Timer1.Enabled)
                ' The miss counter shows the same image object as the sixth-miss picture in the
                ' image collection.
                Assert.Same(Forms.ImageCollectionForm3.picMissed6.Image, game.picMissed.Image)
                ' After game over, typing any home-row key leaves the score at 10.
                Type("asdfjkl;")
                Assert.Equal("10", game.lblScore.Text)

                game.BtnNext.PerformClick()
                Assert.True(Forms.MenuForm.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub CloudsInstructionsLeadToTheCloudsGameWhereTypingTheSelectedWordScores()
        Run(Sub()
                OpenLesson(1)
                Forms.MenuForm.MenuButton6.PerformClick()
                Dim instructions = Forms.CloudsGameInstructionsForm
                Assert.True(instructions.Visible)
                ' The instructions screen opens as a child of the main window.
                Assert.Same(Forms.MainMDIForm, instructions.MdiParent)
                instructions.BtnNext.PerformClick()
                Dim game = Forms.CloudsGameForm
                Assert.True(game.Visible)
                Assert.True(instructions.IsDisposed)
                ' The first cloud's word is set before the cloud becomes visible.
                Assert.Equal("dg", game.CloudText1.Text)
                Assert.True(WaitFor(Function() game.CloudText1.Visible))
                Type("dg")
                Assert.Equal("10", game.LblScore.Text)
                Assert.Equal("", game.CloudText1.Text)

                ' The selection passes to the next cloud, whose word is matched from its first letter.
                game.Timer1.Interval = 10
                Assert.True(WaitFor(Function() Not game.CloudText1.Visible AndAlso game.CloudText2.Visible))
                Dim nextWord As String = game.CloudText2.Text
                ' The word without its first letter scores nothing. The full word then scores 15,
                ' which takes the total from 10 to 25.
                Type(nextWord.Substring(1))
                Assert.Equal("10", game.LblScore.Text)
                Type(nextWord)
                Assert.Equal("25", game.LblScore.Text)

                ' So is the word after a cloud that leaves half typed.
                Assert.True(WaitFor(Function() Not game.CloudText2.Visible AndAlso game.CloudText3.Visible))
                ' Only part of the third cloud's word is typed before that cloud leaves.
                Type("g")
                Assert.True(WaitFor(Function() Not game.CloudText3.Visible AndAlso game.CloudText4.Visible))
                ' "kj" alone does not score, and ";kj" scores 20, giving 45. Across the three
                ' clouds scored, points rise 10, 15, 20.
                Type("kj")
                Assert.Equal("25", game.LblScore.Text)
                Type(";kj")
                Assert.Equal("45", game.LblScore.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WordTrisAndParagraphDrillOpenFromTheirInstructionScreens()
        Run(Sub()
                OpenLesson(1)
                Forms.MenuForm.MenuButton7.PerformClick()
                Assert.True(Forms.WordTrisGameInstructionsForm.Visible)
                Forms.WordTrisGameInstructionsForm.BtnNext.PerformClick()
                Assert.True(Forms.WordTrisGameForm.Visible)
                ' The first WordTris word for lesson 1 is "dallas". Cancel then leaves the game.
                Assert.Equal("dallas", Forms.WordTrisGameForm.LblType.Text)
                Forms.WordTrisGameForm.BtnCancel.PerformClick()

                Forms.MenuForm.MenuButton9.PerformClick()
                ' Button 9 records itself in Which_Button before showing the paragraph drill's
                ' instructions.
                Assert.Equal(9, Which_Button)
                Assert.True(Forms.ParagraphDrillInstructionForm.Visible)
                Forms.ParagraphDrillInstructionForm.BtnOK.PerformClick()
                Dim drill = Forms.ParagraphDrillForm
                Assert.True(drill.Visible)
                Assert.StartsWith("add ads dad", drill.RTBoxExerciseText.Text)

                WaitForTheClock()
                ' Index -1 matches no word, so every word is typed right and accuracy is 100 %.
                TypeWords(drill.RTBoxExerciseText.Text, -1)
                Assert.True(Forms.ResultForm.Visible)
                Assert.Equal("100 %", Accuracy)
            End Sub)
    End Sub

    <Fact>
    Public Sub CompletedOnLessonTwelveCongratulatesTheLearner()
        Run(Sub()
                OpenLesson(12)
                ' On lesson 12, button 10 is the Completed item.
                Forms.MenuForm.MenuButton10.PerformClick()
                Dim completed = Forms.CourseCompletedForm
                Assert.True(completed.Visible)
                Assert.Same(Forms.MainMDIForm, completed.MdiParent)
                ' The congratulation names both the signed-in user and ProductNameAndVersion.
                Assert.Contains("Tester", completed.LblMessage.Text)
                Assert.Contains(ProductNameAndVersion, completed.LblMessage.Text)
                completed.BtnOK.PerformClick()
                Assert.True(completed.IsDisposed)
                Assert.True(Forms.MenuForm.Visible)
            End Sub)
    End Sub

End Class
