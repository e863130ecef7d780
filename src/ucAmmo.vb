''' <summary>
''' Declares the class only; its body holds no code.
''' </summary>
Public Class ucAmmo

End Class
