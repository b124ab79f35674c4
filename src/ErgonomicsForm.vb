''' <summary>
''' Shows a five-page series of ergonomics pictures by replacing the form's own background with
''' images held on ImageCollectionForm4, and the TouchTypingBasicShowNo counter tracks the current
''' page. Load centres the form and sets the counter to 1. Each Next click shows the following
''' image. After the fifth image the button reads OK, and one more click returns to MenuForm inside
''' MainMDIForm. Close and Cancel return early.
''' </summary>
Public Class ErgonomicsForm
    ''' <summary>
    ''' Holds the current page, 1 to 5. Until Load sets it the value is 0, and BtnNext_Click matches
    ''' no branch.
    ''' </summary>
    Dim TouchTypingBasicShowNo As Integer
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        ' Cancel focuses MenuButton10, while finishing the series focuses MenuButton9.
        MenuForm.MenuButton10.Focus()
        Me.Close()
    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        ' Example: with the counter at 2, a click shows ErgonomicsImage3 and sets the counter to
        ' 3.
        If TouchTypingBasicShowNo = 1 Then
            Me.BackgroundImage = ImageCollectionForm4.ErgonomicsImage2.BackgroundImage
            TouchTypingBasicShowNo = 2
        ElseIf TouchTypingBasicShowNo = 2 Then
            Me.BackgroundImage = ImageCollectionForm4.ErgonomicsImage3.BackgroundImage
            TouchTypingBasicShowNo = 3
        ElseIf TouchTypingBasicShowNo = 3 Then
            Me.BackgroundImage = ImageCollectionForm4.ErgonomicsImage4.BackgroundImage
            TouchTypingBasicShowNo = 4
        ElseIf TouchTypingBasicShowNo = 4 Then
            Me.BackgroundImage = ImageCollectionForm4.ErgonomicsImage5.BackgroundImage
            TouchTypingBasicShowNo = 5
            BtnNext.Text = "OK"
        ElseIf TouchTypingBasicShowNo = 5 Then
            MenuForm.MdiParent = MainMDIForm
            MenuForm.Show()
            MenuForm.MenuButton9.Focus()
            Me.Close()
        End If
    End Sub

    Private Sub ErgonomicsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The form is centred again on every activation, not only on load.
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

    Private Sub ErgonomicsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PlaceTheFormInCenter(MainMDIForm, Me)
        TouchTypingBasicShowNo = 1
    End Sub

End Class
