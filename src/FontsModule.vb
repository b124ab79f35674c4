Option Explicit On

Module FontsModule

#Region "Create Fonts"

    Public PFC As System.Drawing.Text.PrivateFontCollection
    Public NewFont_FF As FontFamily
    Private ReadOnly PFC_List As New System.Collections.Generic.List(Of System.Drawing.Text.PrivateFontCollection)

    Function CreateFont(ByVal name As String, ByVal size As Single, ByVal style As System.Drawing.FontStyle, ByVal unit As GraphicsUnit) As Font
        ' A fresh collection holds only this file, so Families(0) is its family; a missing file
        ' makes AddFontFile throw.
        PFC = New System.Drawing.Text.PrivateFontCollection
        PFC.AddFontFile(name)
        PFC_List.Add(PFC)
        NewFont_FF = PFC.Families(0)
        CreateFont = New Font(NewFont_FF, size, style, unit)
        ' Mono's libgdiplus cannot measure a font of a private collection (its height throws), so
        ' there the installed font of the same family is used instead.
        Try
            CreateFont.GetHeight()
        Catch ex As ArgumentException
            CreateFont = New Font(NewFont_FF.Name, size, style, unit)
        End Try
    End Function

#End Region

End Module
