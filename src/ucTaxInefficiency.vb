''' <summary>
''' Declares the class alone, with no members in its body.
''' </summary>
Public Class ucTaxInefficiency

End Class
