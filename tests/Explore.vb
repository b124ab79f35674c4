Public Class Explore
    <Fact>
    Public Sub Look()
        Run(Sub()
                For Each n In {"times.ttf", "ALGER.TTF", "MFDEV010.TTF"}
                    Dim f = Global.JalvoNor.FontsModule.CreateFont(AppDomain.CurrentDomain.BaseDirectory & "Fonts\" & n, 20, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point)
                    Console.WriteLine(n & " " & f.Height & " " & f.Name & " " & f.Style.ToString)
                Next
            End Sub)
    End Sub
End Class
