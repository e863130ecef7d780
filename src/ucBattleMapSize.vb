''' <summary>
''' Declares the class alone, with nothing inside its body.
''' </summary>
Public Class ucBattleMapSize

End Class
