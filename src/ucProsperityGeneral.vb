''' <summary>
''' Declares the class only; no fields or handlers are written.
''' </summary>
Public Class ucProsperityGeneral

End Class
