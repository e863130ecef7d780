''' <summary>
''' Panel whose numFoodInterval input is loaded from and saved to simple_triggers.txt.
''' </summary>
Public Class ucFoodConsumption

End Class
