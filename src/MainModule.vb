' Shared state and helpers used across the forms: public fields hold the current lesson,
' paragraph, button and sound choices and the last session's results as ready-to-display strings.
' Span measures the word around a text position, and PlaceTheFormInCenter centres a child form
' inside a parent.
Option Strict Off
Option Explicit On


Module MainModule

#Region "Public Variables Declarations"

    Public Which_Para As Integer = 1
    Public Which_Button As Integer = 1
    Public lesson_no As Integer = 1
    Public sound_status As Integer = 1
    Public IsRegisteredProduct As Boolean = False
    Public TimeUsed As String = "00:00:00"
    Public TimeUsedInMinutes As Double = 0
    Public GrossSpeed As String = "00 wpm"
    Public Accuracy As String = "00 %"
    Public NetSpeed As String = "00 wpm"
    Public UserName As String = "Student"
    Public ProductNameAndVersion = "Smart English Tying Tutor 1.1"

    Public game_list As Integer
    Public list_option_no As Integer

#End Region

#Region " Word Split Function"

    ''' <summary>
    ''' Returns the length of the run between the Splitter before Position and the next one after
    ''' it; Position must be a valid index or the indexing throws. For "ab cd", ' ' and Position 4,
    ''' Start steps back to the space at 2 then moves to 3, and Finish reaches the end at 5, giving
    ''' 2; if Position is on a splitter, both scans stop there and the result is 0.
    ''' </summary>
    Function Span(ByVal SpanText As String, ByVal Position As Long, ByVal Splitter As Char) As Integer
        Dim Start As Long
        Dim Finish As Long

        If SpanText = "" Then
            Span = 0
            Exit Function
        Else
            If Splitter = "" Then
                Span = SpanText
                Exit Function
            End If
            Finish = Position
            Start = Position
            Do
                If SpanText(Start) = Splitter Then
                    If Start <> Position Then
                        Start = Start + 1
                    End If
                    Exit Do
                End If
                Start = Start - 1
                If Start < 0 Then
                    Start = 0
                    Exit Do
                End If
            Loop
            Do
                If SpanText(Finish) = Splitter Then
                    Exit Do
                End If
                Finish = Finish + 1
                If Finish >= SpanText.Length Then
                    Finish = SpanText.Length
                    Exit Do
                End If
            Loop
            Return SpanText.Substring(Start, Finish - Start).Length
        End If
    End Function

#End Region

#Region " Add show me form in center "

    ''' <summary>
    ''' Halves the size gaps after taking 16 off the width gap and 66 off the height gap, clamping
    ''' at 0. A parent 800 wide with a child 400 wide gives Left 192.
    ''' </summary>
    Sub PlaceTheFormInCenter(ByVal ParentForm As Form, ByVal ChildForm As Form)

        If Int((ParentForm.Width - ChildForm.Width - 16) / 2) < 0 Then
            ChildForm.Left = 0
        Else
            ChildForm.Left = Int((ParentForm.Width - ChildForm.Width - 16) / 2)
        End If

        If Int((ParentForm.Height - ChildForm.Height - 66) / 2) < 0 Then
            ChildForm.Top = 0
        Else
            ChildForm.Top = Int((ParentForm.Height - ChildForm.Height - 66) / 2)
        End If

    End Sub

#End Region

End Module
