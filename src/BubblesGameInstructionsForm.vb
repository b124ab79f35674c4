''' <summary>
''' Switches between screens: Close and Cancel both reopen MenuForm, Next opens BubblesGameForm,
''' each as a child of MainMDIForm before this form closes, and the form recenters itself in
''' MainMDIForm on load and on every activation.
''' </summary>
Public Class BubblesGameInstructionsForm

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        ' MdiParent is assigned before Show so the menu opens inside the main window.
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        BubblesGameForm.MdiParent = MainMDIForm
        BubblesGameForm.Show()
        Me.Close()
    End Sub
    Private Sub BubblesGameInstructionsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

    Private Sub BubblesGameInstructionsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

End Class
