''' <summary>
''' Runs a free typing session in which the on-screen keyboard images are reset from
''' ImageCollectionForm1 when the form loads. A timer, started on the form's first activation, turns
''' the elapsed time into a clock string and a minutes value held in MainModule. When Next is
''' pressed, the words in the rich text box are counted, and speeds and accuracy are worked out from
''' that minutes value and stored in MainModule before ResultForm is shown. Save falls back to Save
''' As until a file name is remembered in openfile. Close, Cancel and Escape return to MenuForm
''' inside MainMDIForm.
''' </summary>
Public Class FreeMindTypingForm

    ''' <summary>
    ''' Path of the last successful save. While it is empty, Save is routed to Save As, and any
    ''' failed save empties it again.
    ''' </summary>
    Private openfile As String
    ''' <summary>
    ''' Copies each key button's background image from the same-named button on
    ''' ImageCollectionForm1, so every key shows its normal look. It runs once from Load.
    ''' </summary>
    Public Sub ClearKey()
        BtnA.BackgroundImage = ImageCollectionForm1.BtnA.BackgroundImage
        BtnB.BackgroundImage = ImageCollectionForm1.BtnB.BackgroundImage
        BtnC.BackgroundImage = ImageCollectionForm1.BtnC.BackgroundImage
        BtnD.BackgroundImage = ImageCollectionForm1.BtnD.BackgroundImage
        BtnE.BackgroundImage = ImageCollectionForm1.BtnE.BackgroundImage
        BtnF.BackgroundImage = ImageCollectionForm1.BtnF.BackgroundImage
        BtnG.BackgroundImage = ImageCollectionForm1.BtnG.BackgroundImage
        BtnH.BackgroundImage = ImageCollectionForm1.BtnH.BackgroundImage
        BtnI.BackgroundImage = ImageCollectionForm1.BtnI.BackgroundImage
        BtnJ.BackgroundImage = ImageCollectionForm1.BtnJ.BackgroundImage
        BtnK.BackgroundImage = ImageCollectionForm1.BtnK.BackgroundImage
        BtnL.BackgroundImage = ImageCollectionForm1.BtnL.BackgroundImage
        BtnM.BackgroundImage = ImageCollectionForm1.BtnM.BackgroundImage
        BtnN.BackgroundImage = ImageCollectionForm1.BtnN.BackgroundImage
        BtnO.BackgroundImage = ImageCollectionForm1.BtnO.BackgroundImage
        BtnP.BackgroundImage = ImageCollectionForm1.BtnP.BackgroundImage
        BtnQ.BackgroundImage = ImageCollectionForm1.BtnQ.BackgroundImage
        BtnR.BackgroundImage = ImageCollectionForm1.BtnR.BackgroundImage
        BtnS.BackgroundImage = ImageCollectionForm1.BtnS.BackgroundImage
        BtnT.BackgroundImage = ImageCollectionForm1.BtnT.BackgroundImage
        BtnU.BackgroundImage = ImageCollectionForm1.BtnU.BackgroundImage
        BtnV.BackgroundImage = ImageCollectionForm1.BtnV.BackgroundImage
        BtnW.BackgroundImage = ImageCollectionForm1.BtnW.BackgroundImage
        BtnX.BackgroundImage = ImageCollectionForm1.BtnX.BackgroundImage
        BtnY.BackgroundImage = ImageCollectionForm1.BtnY.BackgroundImage
        BtnZ.BackgroundImage = ImageCollectionForm1.BtnZ.BackgroundImage

        Btn0.BackgroundImage = ImageCollectionForm1.Btn0.BackgroundImage
        Btn1.BackgroundImage = ImageCollectionForm1.Btn1.BackgroundImage
        Btn2.BackgroundImage = ImageCollectionForm1.Btn2.BackgroundImage
        Btn3.BackgroundImage = ImageCollectionForm1.Btn3.BackgroundImage
        Btn4.BackgroundImage = ImageCollectionForm1.Btn4.BackgroundImage
        Btn5.BackgroundImage = ImageCollectionForm1.Btn5.BackgroundImage
        Btn6.BackgroundImage = ImageCollectionForm1.Btn6.BackgroundImage
        Btn7.BackgroundImage = ImageCollectionForm1.Btn7.BackgroundImage
        Btn8.BackgroundImage = ImageCollectionForm1.Btn8.BackgroundImage
        Btn9.BackgroundImage = ImageCollectionForm1.Btn9.BackgroundImage
        BtnMinus.BackgroundImage = ImageCollectionForm1.BtnMinus.BackgroundImage
        BtnPlus.BackgroundImage = ImageCollectionForm1.BtnPlus.BackgroundImage
        BtnPipe.BackgroundImage = ImageCollectionForm1.BtnPipe.BackgroundImage
        BtnBS.BackgroundImage = ImageCollectionForm1.BtnBS.BackgroundImage
        BtnQuot.BackgroundImage = ImageCollectionForm1.BtnQuot.BackgroundImage
        BtnColon.BackgroundImage = ImageCollectionForm1.BtnColon.BackgroundImage
        BtnGreaterThan.BackgroundImage = ImageCollectionForm1.BtnGreaterThan.BackgroundImage
        BtnLessThan.BackgroundImage = ImageCollectionForm1.BtnLessThan.BackgroundImage
        BtnQueMark.BackgroundImage = ImageCollectionForm1.BtnQueMark.BackgroundImage
        BtnLeftBress.BackgroundImage = ImageCollectionForm1.BtnLeftBress.BackgroundImage
        BtnRightBress.BackgroundImage = ImageCollectionForm1.BtnRightBress.BackgroundImage
        BtnTab.BackgroundImage = ImageCollectionForm1.BtnTab.BackgroundImage
        BtnTiled.BackgroundImage = ImageCollectionForm1.BtnTiled.BackgroundImage
        BtnSpace.BackgroundImage = ImageCollectionForm1.BtnSpace.BackgroundImage
        BtnEnter.BackgroundImage = ImageCollectionForm1.BtnEnter.BackgroundImage
        BtnCaps.BackgroundImage = ImageCollectionForm1.BtnCaps.BackgroundImage
        BtnLeftShift.BackgroundImage = ImageCollectionForm1.BtnLeftShift.BackgroundImage
        BtnLeftCtrl.BackgroundImage = ImageCollectionForm1.BtnLeftCtrl.BackgroundImage
        BtnLeftWindow.BackgroundImage = ImageCollectionForm1.BtnLeftWindow.BackgroundImage
        BtnLeftAlt.BackgroundImage = ImageCollectionForm1.BtnLeftAlt.BackgroundImage
        BtnRightShift.BackgroundImage = ImageCollectionForm1.BtnRightShift.BackgroundImage
        BtnRightCtrl.BackgroundImage = ImageCollectionForm1.BtnRightCtrl.BackgroundImage
        BtnContextMenu.BackgroundImage = ImageCollectionForm1.BtnContextMenu.BackgroundImage
        BtnRightWindow.BackgroundImage = ImageCollectionForm1.BtnRightWindow.BackgroundImage
        BtnRightAlt.BackgroundImage = ImageCollectionForm1.BtnRightAlt.BackgroundImage
    End Sub
    Private Sub BtnClose_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) Handles BtnClose.Click

        ' Both Close and Cancel hand control back to MenuForm as a child of MainMDIForm before
        ' this form closes.
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    Private Sub FreeMindTypingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        MainModule.PlaceTheFormInCenter(MainMDIForm, Me)
        ' The font file is found under the application's base folder and applied at 20 points.
        Me.RTBoxExerciseType.Font = FontsModule.CreateFont(System.AppDomain.CurrentDomain.BaseDirectory & "Fonts\times.ttf", CSng(20), FontStyle.Regular, GraphicsUnit.Point)
        ClearKey()

    End Sub

    ''' <summary>Writes the typed text to path: plain text for a .txt file, else Rich Text.</summary>
    Private Sub SaveTypedText(ByVal path As String)
        ' ToLower makes the test ignore case, so the ".TXT" choice offered by the Save As filter
        ' also takes this branch.
        If path.ToLower.EndsWith(".txt") Then
            Me.RTBoxExerciseType.SaveFile(path, RichTextLib.LoadSaveConstants.rtfText)
        Else
            Me.RTBoxExerciseType.SaveFile(path)
        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        ' An empty name means nothing has been saved yet, or the last save failed, so the user is
        ' asked for a path instead.
        If openfile = "" Then
            BtnSaveAs.PerformClick()
        Else
            Try
                ' The whole text is selected before the save, and afterwards the caret is moved to
                ' the end so typing resumes where it stopped.
                Me.RTBoxExerciseType.SelStart = 0
                Me.RTBoxExerciseType.SelLength = Len(Me.RTBoxExerciseType.Text)
                SaveTypedText(openfile)
                Me.RTBoxExerciseType.SelStart = Len(Me.RTBoxExerciseType.Text)
                Me.RTBoxExerciseType.Focus()
            Catch ex As Exception
                ' Clearing the name makes the next Save go through Save As rather than retrying a
                ' path that just failed.
                openfile = ""
                MessageBox.Show(ex.Message)
                Me.RTBoxExerciseType.SelStart = Len(Me.RTBoxExerciseType.Text)
                Me.RTBoxExerciseType.Focus()
            End Try

        End If

    End Sub

    Private Sub BtnSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveAs.Click
        Try
            Me.SaveFileDialog1.DefaultExt = "doc"
            Me.SaveFileDialog1.Filter = "Word Document *.Doc|*.doc|Rich Text Format *.Rtf|*.rtf|Text Only *.Txt|*.TXT"
            ' A cancelled dialog leaves openfile unchanged and skips the caret reset.
            If Me.SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            SaveTypedText(Me.SaveFileDialog1.FileName)
            ' The name is stored only after SaveTypedText has returned without throwing, so
            ' openfile never holds a path that failed to save.
            openfile = Me.SaveFileDialog1.FileName
            Me.RTBoxExerciseType.SelStart = Len(Me.RTBoxExerciseType.Text)
            Me.RTBoxExerciseType.Focus()
        Catch ex As Exception
            ' Any failure leaves no remembered file name.
            openfile = ""
            MessageBox.Show(ex.Message)
            Me.RTBoxExerciseType.SelStart = Len(Me.RTBoxExerciseType.Text)
            Me.RTBoxExerciseType.Focus()
        End Try
    End Sub
    ''' <summary>
    ''' This value from form creation is overwritten on the first activation, so time spent before
    ''' the form first becomes active is not counted.
    ''' </summary>
    Dim StartTime As Date = Now
    Dim CurrentTime As Date
    Private Sub FreeMindTypingForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        MainModule.PlaceTheFormInCenter(MainMDIForm, Me)
        ' The clock starts with the timer on the first activation and keeps running across
        ' later ones.
        If Not Me.Timer1.Enabled Then
            Me.Timer1.Enabled = True
            StartTime = Now
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim strhours As String
        Dim strminutes As String
        Dim strseconds As String
        CurrentTime = Now
        ' Each part of the elapsed span is padded to two digits when it has one; for example, 5
        ' seconds becomes "05", so the label reads 00:00:05.
        If (CurrentTime - StartTime).Hours.ToString.Trim.Length = 1 Then
            strhours = "0" & (CurrentTime - StartTime).Hours.ToString
        Else
            strhours = (CurrentTime - StartTime).Hours.ToString
        End If
        If (CurrentTime - StartTime).Minutes.ToString.Trim.Length = 1 Then
            strminutes = "0" & (CurrentTime - StartTime).Minutes.ToString
        Else
            strminutes = (CurrentTime - StartTime).Minutes.ToString
        End If
        If (CurrentTime - StartTime).Seconds.ToString.Trim.Length = 1 Then
            strseconds = "0" & (CurrentTime - StartTime).Seconds.ToString
        Else
            strseconds = (CurrentTime - StartTime).Seconds.ToString
        End If
        ' The clock string goes to MainModule, where LblTimeUsed reads it below.
        TimeUsed = strhours + ":" + strminutes + ":" + strseconds
        ' Option Strict is off, so the strings convert to numbers before the arithmetic. For
        ' example, 00:02:45 gives 0*60 + 2 + 45/60 = 2.75.
        TimeUsedInMinutes = strhours * 60 + strminutes + strseconds / 60
        ' A floor of one minute keeps BtnNext_Click from dividing by zero when Next is pressed
        ' within the first minute.
        If TimeUsedInMinutes < 1 Then TimeUsedInMinutes = 1
        Me.LblTimeUsed.Text = MainModule.TimeUsed
    End Sub
    ''' <summary>
    ''' These counters feed the speed and accuracy figures that BtnNext_Click leaves in MainModule
    ''' for ResultForm.
    ''' </summary>
    Dim TotalRightWords As Long = 0
    Dim TotalTypedWords As Integer = 0
    Dim SelectionStart1 As Long = 0
    Dim SelectionEnd1 As Long
    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        ' The scan restarts from the first character on each press, and the loop bound uses the
        ' trimmed length of the text.
        SelectionStart1 = 0
        While SelectionStart1 < Len(Me.RTBoxExerciseType.Text.Trim)
            Me.RTBoxExerciseType.SelStart = SelectionStart1

            ' Span with these flags extends the selection forward over characters that are not
            ' spaces, so it stops just before the next space or at the end of the text.
            Me.RTBoxExerciseType.Span(" ", True, True)
            SelectionEnd1 = Me.RTBoxExerciseType.SelStart + Me.RTBoxExerciseType.SelLength
            Me.RTBoxExerciseType.SelLength = SelectionEnd1 - SelectionStart1
            ' The next word starts one past the end, skipping the single space. For "ab cd": the
            ' first pass gives end 2, so start becomes 3; the second gives end 5, start 6; the
            ' loop stops with two words counted.
            SelectionStart1 = SelectionEnd1 + 1
            TotalTypedWords = TotalTypedWords + 1
        End While
        ' Every counted word is treated as right, so net speed equals gross speed and accuracy is
        ' 100 % whenever at least one word was counted.
        TotalRightWords = TotalTypedWords
        ' Int drops the fraction: 23 words in 2.75 minutes gives 8.36, shown as "8 wpm". The
        ' timer's one-minute floor keeps the divisor from being zero.
        MainModule.GrossSpeed = Int(TotalTypedWords / TimeUsedInMinutes).ToString + " wpm"
        MainModule.NetSpeed = Int(TotalRightWords / TimeUsedInMinutes).ToString + " wpm"
        ' With empty text the loop never runs, and this branch avoids dividing 0 by 0.
        If TotalTypedWords < 1 Then
            MainModule.Accuracy = "0 " + "%"
        Else
            MainModule.Accuracy = Int(TotalRightWords / TotalTypedWords * 100).ToString + " %"
        End If

        ' ResultForm reads the figures just stored in MainModule. This form closes afterwards, so
        ' its counters and timer do not carry over.
        ResultForm.MdiParent = MainMDIForm
        ResultForm.Show()
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        MenuForm.MdiParent = MainMDIForm
        MenuForm.Show()
        Me.Close()
    End Sub

    Private Sub RTBoxExerciseType_KeyPressEvent(ByVal sender As System.Object, ByVal e As AxRichTextLib.DRichTextEvents_KeyPressEvent) Handles RTBoxExerciseType.KeyPressEvent
        ' Key code 27 is Escape; it acts exactly like pressing Cancel.
        If e.keyAscii = 27 Then
            Me.BtnCancel.PerformClick()
        End If
    End Sub
End Class
