''' <summary>
''' Steps through a five-page touch-typing tutorial by swapping the form's background for images
''' held on ImageCollectionForm4, then returns to the menu. TouchTypingBasicShowNo tracks the page,
''' reset to 1 on Load and advanced by each Next press. Cancel returns with MenuButton1 focused, and
''' Close returns without setting focus.
''' </summary>
Public Class TouchTypingBasicForm
    ''' <summary>
    ''' Page now shown, 1 to 5; any other value makes Next do nothing.
    ''' </summary>
    Dim TouchTypingBasicShowNo As Integer

    Private Sub TouchTypingBasicForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PlaceTheFormInCenter(MainMDIForm, Me)
        TouchTypingBasicShowNo = 1
    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        ' Each branch shows the following page's image and stores its number, e.g. from 2 it shows
        ' TouchTypingBasicImage3 and sets 3.
        If TouchTypingBasicShowNo = 1 Then
            Me.BackgroundImage = ImageCollectionForm4.TouchTypingBasicImage2.BackgroundImage
            TouchTypingBasicShowNo = 2
        ElseIf TouchTypingBasicShowNo = 2 Then
            Me.BackgroundImage = ImageCollectionForm4.TouchTypingBasicImage3.BackgroundImage
            TouchTypingBasicShowNo = 3
        ElseIf TouchTypingBasicShowNo = 3 Then
            Me.BackgroundImage = ImageCollectionForm4.TouchTypingBasicImage4.BackgroundImage
            TouchTypingBasicShowNo = 4
        ElseIf TouchTypingBasicShowNo = 4 Then
            Me.BackgroundImage = ImageCollectionForm4.TouchTypingBasicImage5.BackgroundImage
            TouchTypingBasicShowNo = 5
            ' On page 5 the button becomes OK, so the next press leaves instead of advancing.
            BtnNext.Text = "OK"
        ElseIf TouchTypingBasicShowNo = 5 Then
            ' Finishing the tutorial focuses MenuButton2 rather than MenuButton1.
            MenuForm.MdiParent = MainMDIForm
            MenuForm.Show()
            MenuForm.MenuButton2.Focus()
            Me.Close()
        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        MenuForm.MenuButton1.Focus()
        Me.Close()
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    Private Sub TouchTypingBasicForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub
End Class
