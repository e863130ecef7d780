''' <summary>
''' Declares the class only; its body holds no code.
''' </summary>
Public Class ucReputationLord3

End Class
