''' <summary>
''' Declares the class; its body here holds no fields, methods or behavior.
''' </summary>
Public Class ucReinforcements


End Class
