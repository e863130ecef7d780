''' <summary>
''' Class with an empty body, declaring no fields or methods.
''' </summary>
Public Class ucReputationLady

End Class
