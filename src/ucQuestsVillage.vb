''' <summary>
''' Panel whose chkAddMeetToMenu box adds a meeting option to the village menu.
''' </summary>
Public Class ucQuestsVillage

End Class
