''' <summary>
''' Declares the class, adding no fields, methods or behaviour of its own here.
''' </summary>
Public Class ucQuestsLord

End Class
