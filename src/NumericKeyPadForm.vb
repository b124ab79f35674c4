''' <summary>
''' Declares a public class whose body here holds no fields, methods or events.
''' </summary>
Public Class NumericKeyPadForm

End Class
