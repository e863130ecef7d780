''' <summary>
''' Class declared with nothing in its body, adding no behaviour.
''' </summary>
Public Class ucRightToRule

End Class
