''' <summary>
''' Empty class body, so it adds no methods or fields.
''' </summary>
Public Class ucTournamentFrequency

End Class
