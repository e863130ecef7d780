''' <summary>
''' Class with an empty body, declaring no fields or handlers.
''' </summary>
Public Class ucSieges

End Class
