''' <summary>
''' Panel holding collect-taxes inputs that loading fills from conversation.txt or disables.
''' </summary>
Public Class ucReputationLord2

End Class
