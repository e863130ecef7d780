''' <summary>
''' Empty class body, declaring no members of its own.
''' </summary>
Public Class ucProsperityVillage

End Class
