''' <summary>
''' Defines a public class with no members, adding no behaviour of its own.
''' </summary>
Public Class ucAssigningFiefs

End Class
