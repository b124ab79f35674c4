Imports System.IO

<Collection("Program")>
Public Class DrillTests

    ''' <summary>
    ''' Selecting one character makes SelectionColor report that character's colour. ToArgb is
    ''' compared because Color equality also compares names, so Color.Blue and an equal colour built
    ''' from ARGB values would not match.
    ''' </summary>
    Private Shared Function ColorAt(ByVal box As RichTextBox, ByVal start As Integer) As Integer
        box.Select(start, 1)
        Return box.SelectionColor.ToArgb()
    End Function

    <Fact>
    Public Sub WordDrillJudgesWordsOnSpaceAndEndsWithTheResults()
        Run(Sub()
                OpenLesson(1)
                Forms.MenuForm.MenuButton4.PerformClick()
                Dim drill = Forms.WordDrillForm
                WaitForTheClock()
                Dim passage As String = drill.RTBoxExerciseText.Text
                Assert.StartsWith("as as as all", passage)
                ' In "as as as all", blue at index 0 marks the first word as the one to type next.
                Assert.Equal(Color.Blue.ToArgb(), ColorAt(drill.RTBoxExerciseText, 0))

                ' Index 1 types the second word as "x". With 20 words, that gives gross "20 wpm",
                ' net "19 wpm" and accuracy Int(19 / 20 * 100) = "95 %".
                TypeWords(passage, 1)

                ' The space after the last word ends the drill: its form is disposed and the
                ' result screen is shown.
                Assert.True(drill.IsDisposed)
                Assert.True(Forms.ResultForm.Visible)
                Dim words As Integer = passage.Split(" "c).Length
                ' Prints the measured values so a failing assertion can be compared with what the
                ' screen computed.
                Console.WriteLine(GrossSpeed & "|" & NetSpeed & "|" & Accuracy & "|" & TimeUsedInMinutes & "|" & TimeUsed & "|" & words)
                Assert.Equal(words & " wpm", GrossSpeed)
                Assert.Equal(words - 1 & " wpm", NetSpeed)
                Assert.Equal(Int((words - 1) / words * 100) & " %", Accuracy)
            End Sub)
    End Sub

    <Fact>
    Public Sub WordDrillMarksTheWrongTypedWordRedAndTheNextWordBlue()
        Run(Sub()
                OpenLesson(1)
                Forms.MenuForm.MenuButton4.PerformClick()
                Dim drill = Forms.WordDrillForm
                ' The second word is typed wrong ("xy" for "as"), and the third is typed right.
                Type("as xy as ")
                ' In the typed box, index 3 is the "x" of the wrong word, and indexes 0 and 6
                ' start the two right words.
                Assert.Equal(Color.Red.ToArgb(), ColorAt(drill.RTBoxExerciseType, 3))
                Assert.NotEqual(Color.Red.ToArgb(), ColorAt(drill.RTBoxExerciseType, 0))
                Assert.NotEqual(Color.Red.ToArgb(), ColorAt(drill.RTBoxExerciseType, 6))
                ' In "as as as all", index 3 is a judged word and is shown grey. Index 9 starts
                ' "all", the next word to type, which is blue.
                Assert.Equal(Color.FromArgb(200, 200, 200).ToArgb(), ColorAt(drill.RTBoxExerciseText, 3))
                Assert.Equal(Color.Blue.ToArgb(), ColorAt(drill.RTBoxExerciseText, 9))
            End Sub)
    End Sub

    <Fact>
    Public Sub TextDrillKeepsJudgedWordsAndCountsThemOnNext()
        Run(Sub()
                ' Lesson 3 is locked in demo mode, so the screen is opened as the menu opens it.
                Start()
                SignIn("Tester")
                Which_Para = 3
                Forms.TextDrillForm.MdiParent = Forms.MainMDIForm
                Forms.TextDrillForm.Show()
                Dim drill = Forms.TextDrillForm
                WaitForTheClock()
                Assert.StartsWith("auld eddie fulfills", drill.RTBoxExerciseText.Text)

                ' The middle word is typed wrong, so one of three judged words is an error.
                Type("auld xx fulfills ")
                ' Judged words are protected: Backspace takes only the space typed after them.
                Type(ChrW(8) & ChrW(8))
                ' The first Backspace removes the trailing space. The second meets the judged
                ' "fulfills" and removes nothing.
                Assert.Equal("auld xx fulfills", drill.RTBoxExerciseType.Text)
                ' Index 5 is the wrong "xx", and index 8 starts the right "fulfills".
                Assert.Equal(Color.Red.ToArgb(), ColorAt(drill.RTBoxExerciseType, 5))
                Assert.NotEqual(Color.Red.ToArgb(), ColorAt(drill.RTBoxExerciseType, 8))

                ' Next ends the drill with only the judged words. Three words with one wrong give
                ' 3 and 2 wpm, and Int(2 / 3 * 100) truncates 66.67 to "66 %".
                drill.BtnNext.PerformClick()
                Assert.Equal("3 wpm", GrossSpeed)
                Assert.Equal("2 wpm", NetSpeed)
                Assert.Equal("66 %", Accuracy)
            End Sub)
    End Sub

    <Fact>
    Public Sub EscapeInADrillReturnsToTheMenu()
        Run(Sub()
                OpenLesson(2)
                Forms.MenuForm.MenuButton4.PerformClick()
                Dim drill = Forms.WordDrillForm
                ' A marker value: if Escape produced results, GrossSpeed would no longer be
                ' "none".
                GrossSpeed = "none"
                ' ChrW(27) is the Escape key.
                Type(ChrW(27))
                Assert.True(drill.IsDisposed)
                Assert.True(Forms.MenuForm.Visible)
                Assert.Equal("none", GrossSpeed)
            End Sub)
    End Sub

    ''' <summary>Clicks Save As on the free typing screen and answers its dialog with path, or cancels it.</summary>
    Private Shared Sub SaveAs(ByVal free As FreeMindTypingForm, ByVal path As String)
        Answering(Sub() free.BtnSaveAs.PerformClick(),
                  Sub(dialog)
                      ' A path is written only into a box of exactly the ComboBox type whose text
                      ' holds no "*". Subclasses and boxes showing wildcard patterns are skipped.
                      If path IsNot Nothing Then dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso Not c.Text.Contains("*")).Text = path
                      ' The button is found by its caption: Cancel when no path is given,
                      ' otherwise Save.
                      dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = If(path Is Nothing, "Cancel", "Save")).PerformClick()
                  End Sub)
    End Sub

    <Fact>
    Public Sub FreeTypingSavesTheTextThroughSaveAs()
        ' A unique base name with no extension, so the .rtf and .txt saves each land in a file no
        ' earlier run left behind.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Try
            Run(Sub()
                    OpenLesson(1)
                    Forms.MenuForm.MenuButton8.PerformClick()
                    Dim free = Forms.FreeMindTypingForm
                    WaitForTheClock()
                    Type("hello typed world")
                    ' The extension given in the dialog decides the format: the .rtf file must
                    ' start with "{\rtf", and the .txt file must hold exactly the typed text.
                    SaveAs(free, path & ".rtf")
                    SaveAs(free, path & ".txt")
                    Assert.Equal("hello typed world", File.ReadAllText(path & ".txt"))
                    ' A cancelled dialog writes nothing, not even to the last file.
                    File.Delete(path & ".txt")
                    SaveAs(free, Nothing)
                    Assert.False(File.Exists(path & ".txt"))
                    ' Next ends free typing. The three typed words give "3 wpm", and the result
                    ' shows 100 % accuracy.
                    free.BtnNext.PerformClick()
                    Assert.Equal("3 wpm", GrossSpeed)
                    Assert.Equal("100 %", Accuracy)
                End Sub)
            ' The RTF file is checked only after Run has returned.
            Dim saved As String = File.ReadAllText(path & ".rtf")
            Assert.StartsWith("{\rtf", saved)
            Assert.Contains("hello typed world", saved)
        Finally
            File.Delete(path & ".rtf")
            File.Delete(path & ".txt")
        End Try
    End Sub

End Class
