''' <summary>
''' Declares the class only; no fields or methods are written here.
''' </summary>
Public Class ucFiefIncome

End Class
