''' <summary>
''' Declares the public class ucReputationLord, whose body is empty and holds no code.
''' </summary>
Public Class ucReputationLord

End Class
