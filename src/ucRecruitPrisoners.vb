''' <summary>
''' The label shows what the three recruit inputs mean together.
''' </summary>
Public Class ucRecruitPrisoners

    ''' <summary>
    ''' Rebuilds the whole sentence from the three current input values, each formatted as a whole
    ''' number, and the handler below reruns it whenever any of them changes.
    ''' </summary>
    Public Sub UpdateLabel()
        lblRecruitChance.Text = "Every " & Format(numRecruitInterval.Value, "0") & " day(s) you may recruit prisoners, with the chance changed by " & _
            Format(numModifier.Value, "0") & "; each recruit costs the party " & Format(numMoraleLost.Value, "0") & " morale."
    End Sub

    Private Sub Recruit_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numModifier.ValueChanged, numMoraleLost.ValueChanged, numRecruitInterval.ValueChanged
        UpdateLabel()
    End Sub
End Class
