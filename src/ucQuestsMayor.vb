''' <summary>
''' Panel whose chkAddMeetToMenu box adds a meeting option to the town menu.
''' </summary>
Public Class ucQuestsMayor

End Class
