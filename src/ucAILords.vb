''' <summary>
''' Class with an empty body, declaring no fields, methods or handlers.
''' </summary>
Public Class ucAILords

End Class
