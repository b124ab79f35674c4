''' <summary>
''' Declares a public class whose body holds no fields, properties or methods.
''' </summary>
Public Class ImageCollectionForm5

End Class
