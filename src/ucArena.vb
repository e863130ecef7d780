''' <summary>
''' Panel whose numRenown and numXPGained inputs the tests fill from menus.txt.
''' </summary>
Public Class ucArena

End Class
