' Stand-in for AxRichTextLib, the interop wrapper of the VB6 RichTextBox ActiveX control, which
' needs COM and can't be hosted here. It is a System.Windows.Forms.RichTextBox with the members the
' program calls, in the control's own names and types, and RichTextLib's LoadSaveConstants.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace AxRichTextLib

    Public Class DRichTextEvents_KeyPressEvent
        Public keyAscii As Short

        Public Sub New(ByVal keyAscii As Short)
            Me.keyAscii = keyAscii
        End Sub
    End Class

    Public Class DRichTextEvents_KeyDownEvent
        Public keyCode As Short
        Public shift As Short

        Public Sub New(ByVal keyCode As Short, ByVal shift As Short)
            Me.keyCode = keyCode
            Me.shift = shift
        End Sub
    End Class

    Public Delegate Sub DRichTextEvents_KeyPressEventHandler(ByVal sender As Object, ByVal e As DRichTextEvents_KeyPressEvent)
    Public Delegate Sub DRichTextEvents_KeyDownEventHandler(ByVal sender As Object, ByVal e As DRichTextEvents_KeyDownEvent)

    Public Class AxRichTextBox
        Inherits RichTextBox
        Implements ISupportInitialize

        ''' <summary>Raised before the character goes in; keyAscii set to 0 drops it.</summary>
        Public Event KeyPressEvent As DRichTextEvents_KeyPressEventHandler
        Public Event KeyDownEvent As DRichTextEvents_KeyDownEventHandler

        ' The range set by SelProtected = True; keys that would change it are refused.
        Private protectedStart As Integer
        Private protectedEnd As Integer

        Public Property OcxState As AxHost.State

        Public Property SelStart As Integer
            Get
                Return SelectionStart
            End Get
            Set(ByVal value As Integer)
                [Select](Math.Max(0, Math.Min(value, TextLength)), 0)
            End Set
        End Property

        ''' <summary>
        ''' Read from the selected text: Mono's SelectionLength counts one too many when the selection
        ''' runs from the start across a wrapped line.
        ''' </summary>
        Public Property SelLength As Integer
            Get
                Return SelectedText.Length
            End Get
            Set(ByVal value As Integer)
                [Select](SelectionStart, Math.Max(0, Math.Min(value, TextLength - SelectionStart)))
            End Set
        End Property

        Public ReadOnly Property SelText As String
            Get
                Return SelectedText
            End Get
        End Property

        ''' <summary>An OLE colour, as RGB(r, g, b) gives it.</summary>
        Public WriteOnly Property SelColor As Integer
            Set(ByVal value As Integer)
                SelectionColor = ColorTranslator.FromOle(value)
            End Set
        End Property

        Public WriteOnly Property SelAlignment As HorizontalAlignment
            Set(ByVal value As HorizontalAlignment)
                SelectionAlignment = value
            End Set
        End Property

        Public WriteOnly Property SelProtected As Boolean
            Set(ByVal value As Boolean)
                If value Then
                    protectedStart = SelectionStart
                    protectedEnd = SelectionStart + SelLength
                Else
                    protectedEnd = protectedStart
                End If
            End Set
        End Property

        ''' <summary>
        ''' Extends the selection forward from SelStart over the characters that are (negate False)
        ''' or are not (negate True) in characterSet. Only the forward direction is supported.
        ''' </summary>
        Public Sub Span(ByVal characterSet As String, ByVal forward As Boolean, ByVal negate As Boolean)
            Dim content As String = Text
            Dim position As Integer = SelectionStart
            Do While position < content.Length AndAlso (characterSet.IndexOf(content(position)) >= 0) <> negate
                position += 1
            Loop
            [Select](SelectionStart, position - SelectionStart)
        End Sub

        ''' <summary>Writes Rich Text, or plain text with rtfText, whatever the file name ends in.</summary>
        Public Shadows Sub SaveFile(ByVal path As String, Optional ByVal flags As RichTextLib.LoadSaveConstants = RichTextLib.LoadSaveConstants.rtfRTF)
            MyBase.SaveFile(path, If(flags = RichTextLib.LoadSaveConstants.rtfText, RichTextBoxStreamType.PlainText, RichTextBoxStreamType.RichText))
        End Sub

        Private Function ChangesProtectedText(ByVal deleteBefore As Boolean, ByVal deleteAfter As Boolean) As Boolean
            Dim first As Integer = SelectionStart
            Dim last As Integer = SelectionStart + SelLength
            If first = last Then
                If deleteBefore Then first -= 1
                If deleteAfter Then last += 1
            End If
            If first < last Then Return first < protectedEnd AndAlso last > protectedStart
            Return first > protectedStart AndAlso first < protectedEnd
        End Function

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Enter, Keys.Tab, Keys.Up, Keys.Down, Keys.Left, Keys.Right
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            Dim shift As Short = CShort((If(e.Shift, 1, 0)) Or (If(e.Control, 2, 0)) Or (If(e.Alt, 4, 0)))
            RaiseEvent KeyDownEvent(Me, New DRichTextEvents_KeyDownEvent(CShort(e.KeyCode), shift))
            If IsDisposed Then
                e.Handled = True
                Return
            End If
            If (e.KeyCode = Keys.Back AndAlso ChangesProtectedText(True, False)) OrElse
               (e.KeyCode = Keys.Delete AndAlso ChangesProtectedText(False, True)) Then
                e.Handled = True
                e.SuppressKeyPress = True
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            Dim args As New DRichTextEvents_KeyPressEvent(CShort(AscW(e.KeyChar)))
            RaiseEvent KeyPressEvent(Me, args)
            If IsDisposed OrElse args.keyAscii = 0 OrElse ChangesProtectedText(args.keyAscii = 8, False) Then
                e.Handled = True
                Return
            End If
            e.KeyChar = ChrW(args.keyAscii)
            MyBase.OnKeyPress(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace

Namespace RichTextLib

    ''' <summary>The file kinds that the control's SaveFile writes.</summary>
    Public Enum LoadSaveConstants
        rtfRTF = 0
        rtfText = 1
    End Enum

End Namespace
