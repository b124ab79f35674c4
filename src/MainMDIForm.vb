''' <summary>
''' Main MDI window that hosts the application's forms as children. On load it takes the product
''' title, fills the primary screen's working area and shows WelcomeForm as its first child,
''' centred. Whenever its size changes, it re-centres each listed child form through
''' PlaceTheFormInCenter.
''' </summary>
Public Class MainMDIForm

    Private Sub MainMDIForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = ProductNameAndVersion
        ' Mono does not maximise a window with a fixed border, so the window covers the screen itself.
        Me.Bounds = Screen.PrimaryScreen.WorkingArea

        WelcomeForm.MdiParent = Me
        WelcomeForm.Show()
        PlaceTheFormInCenter(Me, WelcomeForm)

    End Sub

    ''' <summary>
    ''' The list also includes WelcomeForm. A form left out of this list is not re-centred when the
    ''' window is resized.
    ''' </summary>
    Private Sub MainMDIForm_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        PlaceTheFormInCenter(Me, BasicRowForm)
        PlaceTheFormInCenter(Me, BubblesGameForm)
        PlaceTheFormInCenter(Me, BubblesGameInstructionsForm)
        PlaceTheFormInCenter(Me, CloudsGameForm)
        PlaceTheFormInCenter(Me, CloudsGameInstructionsForm)
        PlaceTheFormInCenter(Me, CourseCompletedForm)
        PlaceTheFormInCenter(Me, ErgonomicsForm)
        PlaceTheFormInCenter(Me, ExtensionRowForm)
        PlaceTheFormInCenter(Me, FreeMindTypingForm)
        PlaceTheFormInCenter(Me, MenuForm)
        PlaceTheFormInCenter(Me, NumericKeyPadForm)
        PlaceTheFormInCenter(Me, ParagraphDrillForm)
        PlaceTheFormInCenter(Me, ParagraphDrillInstructionForm)
        PlaceTheFormInCenter(Me, ResultForm)
        PlaceTheFormInCenter(Me, TipsTypingTestForm)
        PlaceTheFormInCenter(Me, TouchTypingBasicForm)
        PlaceTheFormInCenter(Me, WelcomeForm)
        PlaceTheFormInCenter(Me, WordDrillForm)
        PlaceTheFormInCenter(Me, WordTrisGameForm)
        PlaceTheFormInCenter(Me, WordTrisGameInstructionsForm)
    End Sub

End Class
