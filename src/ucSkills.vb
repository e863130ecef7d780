''' <summary>
''' Declares a class that subscribes to numPowerDraw's ValueChanged event.
''' </summary>
Public Class ucSkills

    Private Sub numPowerDraw_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPowerDraw.ValueChanged

    End Sub
End Class
