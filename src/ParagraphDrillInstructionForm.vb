''' <summary>
''' Instruction screen inside MainMDIForm that opens ParagraphDrillForm on OK and returns to
''' MenuForm on Close or Cancel, centring itself over the main window.
''' </summary>
Public Class ParagraphDrillInstructionForm

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        ' Setting MdiParent before Show opens the menu as a child of the main window.
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    Private Sub ParagraphDrillInstructionForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PlaceTheFormInCenter(MainMDIForm, Me)
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()

    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        ' Opens the drill the same way, as a child of MainMDIForm, before this screen closes.
        ParagraphDrillForm.MdiParent = MainMDIForm
        ParagraphDrillForm.Show()
        Me.Close()

    End Sub

    Private Sub ParagraphDrillInstructionForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Repeats the Load centring so the form is re-centred each time it regains focus.
        PlaceTheFormInCenter(MainMDIForm, Me)

    End Sub
End Class
