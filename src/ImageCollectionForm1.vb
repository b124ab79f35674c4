''' <summary>
''' Declares a public class that defines no members, fields or behavior here.
''' </summary>
Public Class ImageCollectionForm1

End Class
