''' <summary>
''' Bubbles typing game. Bubbles rise on Timer1, each holding one key of the lesson; typing a
''' bubble's character pops it and scores. A bubble that reaches the top is missed, and the sixth
''' miss ends the game.
''' </summary>
Public Class BubblesGameForm

    ''' <summary>
    ''' Bubbles that reached the top untyped. Six end the game.
    ''' </summary>
    Dim missedno As Integer
    Dim score As Integer
    ''' <summary>
    ''' Ticks left before the next bubble starts to rise.
    ''' </summary>
    Dim nextbubble As Integer
    ''' <summary>
    ''' The characters the bubbles are drawn from, set on Load from Which_Para.
    ''' </summary>
    Dim lessonkeys As String
    Dim random As New Random()

    Private Function Bubbles() As Label()
        Return New Label() {Bubble1, Bubble2, Bubble3, Bubble4, Bubble5, Bubble6}
    End Function

    ''' <summary>
    ''' The keys of lessons 1 to Which_Para as MenuForm's titles name them. Lesson 5 teaches Shift,
    ''' so from then on the letters come in capitals too.
    ''' </summary>
    Private Function KeysUpToLesson() As String
        Dim added() As String = {"asdfjkl;", "ei", "ru", "to", "", "c,", "gh'""", "vn?", "wm", "qp", "by", "zx"}
        Dim keys As String = ""
        For lesson As Integer = 1 To Math.Min(Math.Max(Which_Para, 1), 12)
            keys &= added(lesson - 1)
        Next
        Dim capitals As String = ""
        If Which_Para >= 5 Then
            For Each key As Char In keys
                If Char.IsLetter(key) Then capitals &= Char.ToUpper(key)
            Next
        End If
        Return keys & capitals
    End Function

    ''' <summary>
    ''' Shows the missed image for missedno, and ends the game at six misses.
    ''' </summary>
    Private Sub missed()
        Dim images() As PictureBox = {ImageCollectionForm3.picMissed0, ImageCollectionForm3.picMissed1, ImageCollectionForm3.picMissed2, ImageCollectionForm3.picMissed3, ImageCollectionForm3.picMissed4, ImageCollectionForm3.picMissed5, ImageCollectionForm3.picMissed6}
        picMissed.Image = images(Math.Min(missedno, 6)).Image
        If missedno >= 6 Then
            Timer1.Enabled = False
            GameOverPicture.Visible = True
            BtnNext.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The timer starts here and not in the designer: MainMDIForm builds this form at start-up, and
    ''' the game must not run unseen.
    ''' </summary>
    Private Sub BubblesGameForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PlaceTheFormInCenter(MainMDIForm, Me)
        ' Off the visible area but still able to take focus, so its KeyPress handler sees the typing.
        BtnEventHandler.Top = -500
        lessonkeys = KeysUpToLesson()
        missedno = 0
        score = 0
        nextbubble = 0
        lblScore.Text = "0"
        picMissed.Image = ImageCollectionForm3.picMissed0.Image
        Timer1.Enabled = True
    End Sub

    Private Sub BubblesGameForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

    ''' <summary>
    ''' Each tick lifts every bubble 10 px; one at the top line is a miss. Every tenth tick a free
    ''' bubble starts from the bottom with a random key of the lesson.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        For Each bubble As Label In Bubbles()
            If bubble.Visible AndAlso Timer1.Enabled Then
                bubble.Top = bubble.Top - 10
                If bubble.Top <= 60 Then
                    bubble.Visible = False
                    missedno = missedno + 1
                    Call missed()
                End If
            End If
        Next

        nextbubble = nextbubble - 1
        If nextbubble <= 0 AndAlso Timer1.Enabled Then
            For Each bubble As Label In Bubbles()
                If Not bubble.Visible Then
                    bubble.Text = lessonkeys(random.Next(lessonkeys.Length))
                    bubble.Left = random.Next(60, 1000)
                    bubble.Top = 680
                    bubble.Visible = True
                    nextbubble = 10
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' All typing arrives here. The typed character pops the lowest bubble that holds it.
    ''' </summary>
    Private Sub BtnEventHandler_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BtnEventHandler.KeyPress
        If Not Timer1.Enabled Then Return
        Dim lowest As Label = Nothing
        For Each bubble As Label In Bubbles()
            If bubble.Visible AndAlso bubble.Text = e.KeyChar AndAlso (lowest Is Nothing OrElse bubble.Top > lowest.Top) Then
                lowest = bubble
            End If
        Next
        If lowest IsNot Nothing Then
            lowest.Visible = False
            score = score + 10
            lblScore.Text = score
        End If
    End Sub

    ''' <summary>
    ''' Close, Cancel (also Escape) and Next all return to the menu.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click, BtnCancel.Click, BtnNext.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

End Class
