''' <summary>
''' Checks the main window's layout, lesson navigation on the menu, the lock on lesson 3 in demo
''' mode, and the recentring of the menu when the main window resizes. Each test calls Start first,
''' which closes every form and resets Which_Para, Which_Button, lesson_no and UserName, so no test
''' depends on another's state.
''' </summary>
<Collection("Program")>
Public Class StartAndMenuTests

    <Fact>
    Public Sub MainWindowOpensWithTheWelcomeScreenInside()
        Run(Sub()
                Start()
                Assert.Equal(ProductNameAndVersion, Forms.MainMDIForm.Text)
                ' The main window fills the primary screen's working area.
                Assert.Equal(Screen.PrimaryScreen.WorkingArea, Forms.MainMDIForm.Bounds)
                Assert.True(Forms.MainMDIForm.IsMdiContainer)
                Assert.Same(Forms.MainMDIForm, Forms.WelcomeForm.MdiParent)
                Assert.True(Forms.WelcomeForm.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub LessonNavigationChangesTitlesAndHighlight()
        Run(Sub()
                Start()
                SignIn("Tester")
                Dim menu = Forms.MenuForm
                Assert.Contains("1.1    New Keys: Home Row", menu.MenuButton2.Text)
                ' The current lesson's link is white, and every other link uses the colour (70,
                ' 60, 250).
                Assert.Equal(Color.White, menu.LessonLinkLabel1.LinkColor)

                ' On lesson 1, button 10 moves to lesson 2 and retitles every exercise button.
                menu.MenuButton10.PerformClick()
                Assert.Contains("2.1    New Keys: E and I", menu.MenuButton2.Text)
                Assert.Contains("2.8    Paragraph Drill", menu.MenuButton9.Text)
                Assert.Equal(Color.White, menu.LessonLinkLabel2.LinkColor)
                Assert.Equal(Color.FromArgb(70, 60, 250), menu.LessonLinkLabel1.LinkColor)

                menu.MenuButton1.PerformClick()
                Assert.Contains("1.8    Paragraph Drill", menu.MenuButton9.Text)
                ' On lesson 1, button 1 leaves lesson_no at 1 rather than going below it.
                menu.MenuButton1.PerformClick()
                Assert.Equal(1, lesson_no)

                ' Lesson 12 ends with a text drill at button 9 and Completed at button 10.
                ClickLink(menu.LessonLinkLabel12)
                Assert.Contains("12.1    New Keys: Z X", menu.MenuButton2.Text)
                Assert.Contains("12.8    Text Drill", menu.MenuButton9.Text)
                Assert.Contains("Completed", menu.MenuButton10.Text)
                Assert.Equal(Color.FromArgb(70, 60, 250), menu.LessonLinkLabel2.LinkColor)
                Assert.Equal(Color.White, menu.LessonLinkLabel12.LinkColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub DemoModeOpensTheLicenceDialogForLessonThree()
        Run(Sub()
                OpenLesson(3)
                Dim dialogs As New List(Of Form)()
                ' In lesson 3, an exercise button opens exactly one licence dialog instead of the
                ' drill.
                Answering(Sub() Forms.MenuForm.MenuButton2.PerformClick(),
                          Sub(dialog)
                              dialogs.Add(dialog)
                              CType(dialog, LicenceForm).BtnCancel.PerformClick()
                          End Sub)
                Assert.IsType(Of LicenceForm)(Assert.Single(dialogs))
                Assert.False(Forms.BasicRowForm.Visible)

                ' In lesson 2 the same button opens the drill with no dialog.
                ClickLink(Forms.MenuForm.LessonLinkLabel2)
                Forms.MenuForm.MenuButton2.PerformClick()
                Assert.True(Forms.BasicRowForm.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResizingRecentresOpenScreens()
        Run(Sub()
                Start()
                SignIn("Tester")
                Dim main = Forms.MainMDIForm
                Dim menu = Forms.MenuForm
                main.WindowState = FormWindowState.Normal
                ' The expected 100 for Left and Top means the spare client space beside and above
                ' the menu is split evenly on both sides.
                main.Size = New Size(menu.Width + 216, menu.Height + 266)
                Pump()
                Assert.Equal(100, menu.Left)
                Assert.Equal(100, menu.Top)

                ' A window smaller than the screen puts it at the corner, never at a negative offset.
                main.Size = New Size(900, 600)
                Pump()
                Assert.Equal(New Point(0, 0), menu.Location)
            End Sub)
    End Sub

End Class
