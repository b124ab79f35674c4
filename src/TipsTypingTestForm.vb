''' <summary>
''' Tip screen whose three buttons all put MenuForm back under MainMDIForm, show it and close this
''' form, with OK also moving focus to MenuButton7. Load and Activated both recentre the form within
''' MainMDIForm.
''' </summary>
Public Class TipsTypingTestForm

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

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        MenuForm.MenuButton7.Focus()
        Me.Close()
    End Sub

    Private Sub TipsTypingTestForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

    Private Sub TipsTypingTestForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Repeats the placement each time the form regains focus, not only when it first loads.
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub
End Class
