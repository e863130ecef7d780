''' <summary>
''' Empty class body, adding no members or event handlers.
''' </summary>
Public Class ucMisc

End Class
