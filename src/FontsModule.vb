Option Explicit On

Module FontsModule

#Region "Create Fonts"

    Public PFC As System.Drawing.Text.PrivateFontCollection
    Public NewFont_FF As FontFamily

    Function CreateFont(ByVal name As String, ByVal size As Single, ByVal style As System.Drawing.FontStyle, ByVal unit As GraphicsUnit) As Font
        ' A fresh collection holds only this file, so Families(0) is its family; a missing file
        ' makes AddFontFile throw.
        PFC = New System.Drawing.Text.PrivateFontCollection
        PFC.AddFontFile(name)
        NewFont_FF = PFC.Families(0)
        CreateFont = New Font(NewFont_FF, size, style, unit)
    End Function

#End Region

End Module
