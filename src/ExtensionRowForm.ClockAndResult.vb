' Turns elapsed time and counts of typed and correct characters into speed and accuracy figures.
' Each timer tick formats the gap between StartTime and now as hh:mm:ss and stores it as
' fractional minutes. The Next handler divides the character totals by those minutes, shows the
' result form inside the main MDI form and closes this one, while Cancel returns to the menu form
' instead.
Partial Public Class ExtensionRowForm
    Inherits System.Windows.Forms.Form

    Dim TotalRightCharacters As Long
    Dim TotalTypedCharacters As Long

    Dim StartTime As Date
    Dim CurrentTime As Date
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        CurrentTime = Now

        Dim hr As String
        Dim min As String
        Dim sec As String

        ' Pads each part to two digits, so 5 becomes "05"; TimeSpan.Hours leaves out whole days.
        If CStr((CurrentTime - StartTime).Hours).Trim.Length = 1 Then
            hr = "0" & (CurrentTime - StartTime).Hours.ToString
        Else
            hr = (CurrentTime - StartTime).Hours.ToString
        End If

        If CStr((CurrentTime - StartTime).Minutes).Trim.Length = 1 Then
            min = "0" & (CurrentTime - StartTime).Minutes.ToString
        Else
            min = (CurrentTime - StartTime).Minutes.ToString
        End If

        If CStr((CurrentTime - StartTime).Seconds).Trim.Length = 1 Then
            sec = "0" & (CurrentTime - StartTime).Seconds.ToString
        Else
            sec = (CurrentTime - StartTime).Seconds.ToString
        End If

        TimeUsed = hr & ":" & min & ":" & sec
        ' Fractional minutes: 1 min 30 s gives 1.5.
        TimeUsedInMinutes = CDbl(hr) * 60 + CDbl(min) + CDbl(sec) / 60
        ' A run under one minute counts as a full minute, so the speeds computed on Next are never
        ' divided by less than 1.
        If TimeUsedInMinutes < 1 Then
            TimeUsedInMinutes = 1
        End If

        LblTimeUsed.Text = TimeUsed

    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        ' Int truncates, so 250 characters in 2.5 minutes gives 100 cpm.
        GrossSpeed = Int(CDbl(TotalTypedCharacters) / CDbl(TimeUsedInMinutes)).ToString & " cpm"
        NetSpeed = Int(CDbl(TotalRightCharacters) / CDbl(TimeUsedInMinutes)).ToString & " cpm"
        ' Avoids dividing by zero when nothing was typed.
        If TotalTypedCharacters < 1 Then
            Accuracy = "0 %"
        Else
            Accuracy = Int((CDbl(TotalRightCharacters) / CDbl(TotalTypedCharacters)) * 100).ToString & " %"
        End If
        My.Forms.ResultForm.MdiParent = My.Forms.MainMDIForm
        My.Forms.ResultForm.Show()
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        My.Forms.MenuForm.MdiParent = My.Forms.MainMDIForm
        My.Forms.MenuForm.Show()
        Me.Close()
    End Sub

End Class
