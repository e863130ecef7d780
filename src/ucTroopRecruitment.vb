''' <summary>
''' The label at the bottom shows what a village with the relation in numSetVillageRelation offers.
''' </summary>
Public Class ucTroopRecruitment

    Public Sub UpdateLabelsBottom()
        Dim relation As Decimal = numSetVillageRelation.Value
        Dim troops As Decimal
        ' At or above the threshold, the count grows with relation: for example, min troops 5,
        ' relation 50, divider 10 and add 2 give 5 + Fix(5) + 2 = 12; below the threshold, the
        ' flat small maximum is shown instead.
        If relation >= numMinRelationForLargeRecruitment.Value Then
            troops = numMinTroopRecruitment.Value + Fix(relation / numLargeRecruitmentDivider.Value) + numLargeRecruitmentAdd.Value
        Else
            troops = numMaxTroopsSmallRecruitment.Value
        End If
        Dim tiers As Decimal = 0
        ' A zero per-tier value leaves tiers at 0 rather than dividing by zero; Fix truncates, so
        ' relation 45 with 20 per tier gives 2 tiers.
        If numRelationPerTier.Value > 0 Then tiers = Fix(relation / numRelationPerTier.Value)
        lblVillageRecruitment.Text = "With a relation of " & Format(relation, "0") & ", a village offers up to " & Format(troops, "0") & _
            " volunteers, " & Format(tiers, "0") & " tier(s) above the lowest, each with a " & Format(numChanceOfGettingHigherTier.Value, "0") & "% chance of the higher tier."
    End Sub

    Private Sub Recruitment_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSetVillageRelation.ValueChanged, numMinRelationForLargeRecruitment.ValueChanged, numMaxTroopsSmallRecruitment.ValueChanged, numMinTroopRecruitment.ValueChanged, numRelationPerTier.ValueChanged, numChanceOfGettingHigherTier.ValueChanged, numLargeRecruitmentDivider.ValueChanged, numLargeRecruitmentAdd.ValueChanged
        UpdateLabelsBottom()
    End Sub
End Class
