''' <summary>
''' Class with an empty body, so it adds no behaviour.
''' </summary>
Public Class ucPrisoners

End Class
