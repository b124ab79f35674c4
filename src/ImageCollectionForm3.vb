''' <summary>
''' Subscribes to the base Load event, but its handler does nothing on load.
''' </summary>
Public Class ImageCollectionForm3

    Private Sub ImageCollectionForm3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
