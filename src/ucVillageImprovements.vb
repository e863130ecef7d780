Public Class ucVillageImprovements

    ''' <summary>
    ''' DisplayInitialValues shows the engineering effect as (1 - (number - 10) / divider) * 100,
    ''' with 10 the skill level in numEngiSkillLevel; this turns the percentage back into that number.
    ''' </summary>
    Public Function CalculateNumberToSubtractFrom() As Decimal
        Return numEngiSkillLevel.Value + (1 - numEngiEffect.Value / 100) * CDec(frmMain.Tweaks.VillageImprovementBuildTimes.EngiNumDivider)
    End Function
End Class
