''' <summary>
''' Empty class body, so it adds no fields, methods or handlers.
''' </summary>
Public Class ucHowFiefsAreAwarded

End Class
