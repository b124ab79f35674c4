''' <summary>
''' Shows a user's results as a child of MainMDIForm and hands control back to MenuForm when
''' dismissed. Load fills the labels from shared values (UserName, TimeUsed, speeds, accuracy), and
''' Load and Activated both center the form. The key handlers work together so that only a Space
''' pressed on this screen can press OK. OK shows MenuForm and moves its focus according to
''' Which_Button, while Close and Cancel only show MenuForm again before closing.
''' </summary>
Public Class ResultForm

    Private Sub ResultForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = MainMDIForm
        PlaceTheFormInCenter(MainMDIForm, Me)

        LblUserName.Text = UserName
        LblTimeUsed.Text = TimeUsed
        LblGrossSpeed.Text = GrossSpeed
        LblAccuracy.Text = Accuracy
        LblNetSpeed.Text = NetSpeed
    End Sub
    Private Sub ResultForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Centers again each time the form becomes active, not only on first load.
        PlaceTheFormInCenter(MainMDIForm, Me)

    End Sub
    ' Under Mono a focused button is clicked by a Space key-up even when that Space went down
    ' elsewhere, such as the drill's last Space; only a Space pressed on this screen may press OK.
    Private spaceWentDownHere As Boolean

    Private Sub ResultForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Space Then spaceWentDownHere = True
    End Sub

    Private Sub ResultForm_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' True only for a Space key-up with no Space key-down seen here; any other key, or a Space
        ' pressed here, is left unhandled.
        e.Handled = e.KeyCode = Keys.Space And Not spaceWentDownHere
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()

        ' Focuses the menu button one past Which_Button, e.g. 3 focuses MenuButton4.
        If Which_Button = 1 Then
            MenuForm.MenuButton2.Focus()
        ElseIf Which_Button = 2 Then
            MenuForm.MenuButton3.Focus()
        ElseIf Which_Button = 3 Then
            MenuForm.MenuButton4.Focus()
        ElseIf Which_Button = 4 Then
            MenuForm.MenuButton5.Focus()
        ElseIf Which_Button = 5 Then
            MenuForm.MenuButton6.Focus()
        ElseIf Which_Button = 6 Then
            MenuForm.MenuButton7.Focus()
        ElseIf Which_Button = 7 Then
            MenuForm.MenuButton8.Focus()
        ElseIf Which_Button = 8 Then
            MenuForm.MenuButton9.Focus()
        ElseIf Which_Button = 9 Then
            ' For 9 with lesson_no below 10, clicks MenuButton10 and then focuses MenuButton2; a
            ' Which_Button of 10 or any unlisted value changes no focus.
            If lesson_no < 10 Then
                MenuForm.MenuButton10.PerformClick()
                MenuForm.MenuButton2.Focus()
            Else
                MenuForm.MenuButton10.Focus()
            End If
        ElseIf Which_Button = 10 Then

        End If

        Me.Close()
    End Sub
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub
End Class
