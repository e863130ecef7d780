''' <summary>
''' Panel whose numBasePartySize input is read from and written to scripts.txt.
''' </summary>
Public Class ucPartySize

End Class
