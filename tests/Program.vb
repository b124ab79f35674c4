Imports System.IO
Imports System.Reflection

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of UsersFile)
End Class

''' <summary>Keeps Users.txt beside the test host as it was before the tests signed in.</summary>
Public Class UsersFile
    Implements IDisposable

    Public Shared ReadOnly Path As String = IO.Path.Combine(Application.StartupPath, "Users.txt")
    Private ReadOnly before As String = If(File.Exists(Path), File.ReadAllText(Path), Nothing)

    Public Sub Dispose() Implements IDisposable.Dispose
        If before Is Nothing Then File.Delete(Path) Else File.WriteAllText(Path, before)
    End Sub
End Class

''' <summary>Starts the program afresh and walks it as a user does.</summary>
Public Module Program

    ''' <summary>Closes every screen and the main window, then opens the main window anew.</summary>
    Public Sub Start()
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not open.IsDisposed Then open.Close()
        Next
        Pump(50)
        Which_Para = 1
        Which_Button = 1
        lesson_no = 1
        UserName = "Student"
        Forms.MainMDIForm.Show()
        Pump()
    End Sub

    ''' <summary>Signs in on the welcome screen, answering each box with its first button.</summary>
    Public Function SignIn(ByVal name As String) As List(Of String)
        Forms.WelcomeForm.ComBoxUsers.Text = name
        Return MessagesOf(Sub() Forms.WelcomeForm.BtnStart.PerformClick())
    End Function

    ''' <summary>Starts, signs in and opens lesson n on the menu by its link.</summary>
    Public Sub OpenLesson(ByVal lesson As Integer)
        Start()
        SignIn("Tester")
        ClickLink(CType(Forms.MenuForm.Controls("LessonLinkLabel" & lesson), LinkLabel))
    End Sub

    ''' <summary>Types each word of passage and a space; the word at index wrong (if any) is typed as "x".</summary>
    Public Sub TypeWords(ByVal passage As String, ByVal wrong As Integer)
        Dim words() As String = passage.Split(" "c)
        For i As Integer = 0 To words.Length - 1
            Type(If(i = wrong, "x", words(i)) & " ")
        Next
    End Sub

    ''' <summary>Waits for an exercise's clock to tick once, so the time used is known.</summary>
    Public Sub WaitForTheClock()
        TimeUsed = ""
        Assert.True(WaitFor(Function() TimeUsed <> ""))
    End Sub

    ''' <summary>Moves an exercise's start back, as if it had begun that many seconds ago.</summary>
    Public Sub StartedSecondsAgo(ByVal exercise As Form, ByVal seconds As Integer)
        exercise.GetType().GetField("StartTime", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(exercise, Now.AddSeconds(-seconds))
    End Sub

    Public Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

End Module
