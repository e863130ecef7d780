''' <summary>
''' Panel whose cattle checkboxes the tests see set or disabled on load.
''' </summary>
Public Class ucCattle

End Class
