''' <summary>
''' Empty user control with no members, fields or handlers of its own.
''' </summary>
Public Class ucBlank

End Class
