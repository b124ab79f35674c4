''' <summary>
''' Declares a public class whose shown body defines no members or behavior.
''' </summary>
Public Class ImageCollectionForm4

End Class
