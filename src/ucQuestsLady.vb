''' <summary>
''' Class declared with nothing in its body, adding no methods.
''' </summary>
Public Class ucQuestsLady

End Class
