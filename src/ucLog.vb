''' <summary>
''' Declares the class only; its body holds no members.
''' </summary>
Public Class ucLog

End Class
