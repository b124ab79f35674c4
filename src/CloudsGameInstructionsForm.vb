''' <summary>
''' Instruction screen for the clouds game: Next opens CloudsGameForm inside MainMDIForm, while
''' Close or Cancel go back to MenuForm, and each route then closes this form. Both loading and
''' every activation recentre it within MainMDIForm.
''' </summary>
Public Class CloudsGameInstructionsForm

    ''' <summary>
    ''' Close and Cancel (also Escape, since Cancel is the form's CancelButton) return to the menu.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click, BtnCancel.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        ' The parent is set before Show so that the game opens as a child window of MainMDIForm.
        CloudsGameForm.MdiParent = MainMDIForm
        CloudsGameForm.Show()
        Me.Close()
    End Sub

    Private Sub CloudsGameInstructionsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

    Private Sub CloudsGameInstructionsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

End Class
