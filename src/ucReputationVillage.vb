''' <summary>
''' Panel whose numDeliverGrainAccept input is loaded from and saved to conversation.txt.
''' </summary>
Public Class ucReputationVillage

End Class
