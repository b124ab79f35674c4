''' <summary>
''' Instruction screen shown as a child of MainMDIForm. Close and Cancel both reattach MenuForm to
''' the MDI parent, show it and close this form. Next does the same with WordTrisGameForm. The form
''' is recentred through PlaceTheFormInCenter on load and again on every activation.
''' </summary>
Public Class WordTrisGameInstructionsForm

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

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click

        WordTrisGameForm.MdiParent = MainMDIForm
        WordTrisGameForm.Show()
        Me.Close()

    End Sub

    Private Sub WordTrisGameInstructionsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PlaceTheFormInCenter(MainMDIForm, Me)

    End Sub

    Private Sub WordTrisGameInstructionsForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        PlaceTheFormInCenter(MainMDIForm, Me)

    End Sub
End Class
