''' <summary>
''' The wage inputs are percentages of the module's normal wages; the two labels show what they
''' mean for a troop normally paid 100.
''' </summary>
Public Class ucTroopWages

    ''' <summary>
    ''' The base wage is stored as a divider that DisplayInitialValues shows as
    ''' 25 / divider * 100; this turns the percentage back into that divider.
    ''' </summary>
    Public Function CalcBaseWageModifier() As Decimal
        Return 25 / (numBaseWageModifier.Value / 100)
    End Function

    Private Function DescribeWages() As String
        ' A troop normally paid 100 is paid the base percentage itself.
        Dim baseWage As Decimal = numBaseWageModifier.Value
        Return "A troop normally paid 100 is paid " & Format(baseWage, "0") & _
            "; mounted " & Format(baseWage * numMountedModifier.Value / 100, "0") & _
            "; mercenary " & Format(baseWage * numMercenaryModifier.Value / 100, "0") & _
            "; companion x" & Format(numCompanionMultiplier.Value, "0") & _
            "; in a garrison 1/" & Format(numGarrisonDivider.Value, "0") & _
            " of the wage; each leadership level takes " & Format(numReductionPerLeadership.Value, "0") & "% off."
    End Function

    ''' <summary>
    ''' Called once after a load, so the label keeps the module's values while they are edited.
    ''' </summary>
    Public Sub UpdateLabelsDefault()
        lblDefaultWages.Text = "Module's values: " & DescribeWages()
    End Sub

    Public Sub UpdateLabelsCurrent()
        lblCurrentWages.Text = "With these values: " & DescribeWages()
    End Sub

    Private Sub Wages_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numBaseWageModifier.ValueChanged, numMountedModifier.ValueChanged, numMercenaryModifier.ValueChanged, numCompanionMultiplier.ValueChanged, numGarrisonDivider.ValueChanged, numReductionPerLeadership.ValueChanged
        UpdateLabelsCurrent()
    End Sub
End Class
