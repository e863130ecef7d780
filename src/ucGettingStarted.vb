''' <summary>
''' Class with an empty body, holding no code of its own.
''' </summary>
Public Class ucGettingStarted

End Class
