''' <summary>
''' Empty class body, so it adds no members or behaviour.
''' </summary>
Public Class ucEnemyLordEscapeCaptureRates

End Class
