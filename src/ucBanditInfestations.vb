''' <summary>
''' Class with an empty body, adding no members or event handlers.
''' </summary>
Public Class ucBanditInfestations

End Class
