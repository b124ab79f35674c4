''' <summary>
''' Congratulates the user on finishing the course, naming them and the product, and keeps itself
''' centred in the MDI parent both when it loads and each time it is activated.
''' </summary>
Public Class CourseCompletedForm

    Private Sub CourseCompletedForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PlaceTheFormInCenter(MainMDIForm, Me)
        LblMessage.Text = "Congratulations " & UserName & " !!!" & vbCrLf & vbCrLf &
                          "You have completed the course of " & ProductNameAndVersion & "."
    End Sub

    Private Sub CourseCompletedForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

    ''' <summary>
    ''' OK, Cancel (also Escape) and Close all go back to the menu.
    ''' </summary>
    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click, BtnCancel.Click, BtnClose.Click
        ' Setting the parent before Show makes the menu open as a child window inside the MDI
        ' parent.
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub
End Class
