''' <summary>
''' Declares the class alone, with no code in its body.
''' </summary>
Public Class ucPartySizeBandits

End Class
