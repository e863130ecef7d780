Imports System.IO

Partial Public Class frmMain

    '********************************************************************************************************
    'CREATE SIMPLE TRIGGER TEXT FILE
    '********************************************************************************************************
    Public Sub CreateSIMPLE_TRIGGERS()

        Dim Line As String
        Dim stWrite As StreamWriter
        Dim stRead As StreamReader

        ' The original file is only read. The rewritten copy goes to a separate TEMP file next to
        ' it.
        stRead = File.OpenText(modulePath & "\simple_triggers.txt")
        ' New StreamWriter with only a path creates the TEMP file, or overwrites one left by an
        ' earlier run, so each run starts again from the unedited original.
        stWrite = New StreamWriter(modulePath & "\simple_triggersTEMP.txt")

        ' The first line is copied before the loop, so it is never tested against any marker.
        Line = stRead.ReadLine
        ' For an empty source, ReadLine gives Nothing here. WriteLine then writes just a line
        ' break, and the loop below does not run.
        stWrite.WriteLine(Line)

        ' The condition tests the line read on the previous pass. The pass that reads Nothing
        ' still runs the body once, and the guard before the write keeps it from adding an extra
        ' line.
        Do While Not (Line Is Nothing)


            ' At end of file ReadLine returns Nothing. InStr gives 0 for it, so no branch matches,
            ' and nothing is written before the loop ends.
            Line = stRead.ReadLine

            ' The branches form one ElseIf chain. A line that holds more than one marker is edited
            ' only by the first branch it matches.
            If InStr(Line, LineIDsWarband.SimpleTriggers.Eating) > 0 Or InStr(Line, LineIDsVanilla.SimpleTriggers.Eating) > 0 Then
                ' A disabled control leaves its field as it was read, so only the settings the
                ' panel enables are written back. Each UpdateFields call receives the line
                ' returned by the call before it, so several edits on one line all survive.
                If panFoodConsumption.numFoodInterval.Enabled Then
                    ' Fix truncates rather than rounds before the fixed ".000000" suffix is added,
                    ' e.g. 23.7 becomes "23.000000". Every interval field below follows this
                    ' pattern.
                    Line = UpdateFields(Line, 1, Format(Fix(panFoodConsumption.numFoodInterval.Value), "0") & ".000000")
                End If
                If panFoodConsumption.numTroopsFed.Enabled Then
                    ' Counts are written with Format "0" alone, which rounds to a whole number
                    ' instead of cutting off the fraction as Fix does for the intervals.
                    Line = UpdateFields(Line, 34, Format(panFoodConsumption.numTroopsFed.Value, "0"))
                End If
            ElseIf InStr(Line, LineIDsWarband.SimpleTriggers.LordEscapeRates) > 0 Or InStr(Line, LineIDsVanilla.SimpleTriggers.LordEscapeRates) > 0 Then
                If panEnemyLordEscapeCaptureRates.numCheckInterval.Enabled Then
                    ' The same field numbers are used whichever of the two markers matched. For
                    ' example, field 7 holds the party escape rate in both layouts.
                    Line = UpdateFields(Line, 1, Format(Fix(panEnemyLordEscapeCaptureRates.numCheckInterval.Value), "0") & ".000000")
                End If
                If panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Enabled Then
                    Line = UpdateFields(Line, 7, Format(panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Value, "0"))
                End If
                If panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Enabled Then
                    Line = UpdateFields(Line, 16, Format(panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Value, "0"))
                End If
                If panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Enabled Then
                    Line = UpdateFields(Line, 27, Format(panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Value, "0"))
                End If
            ElseIf InStr(Line, LineIDsWarband.SimpleTriggers.BanditSpawnTime) > 0 Or InStr(Line, LineIDsVanilla.SimpleTriggers.BanditSpawnTime) > 0 Then
                If panPartySizeBandits.numSpawnTime.Enabled Then
                    Line = UpdateFields(Line, 1, Format(Fix(panPartySizeBandits.numSpawnTime.Value), "0") & ".000000")
                End If
            ElseIf InStr(Line, LineIDsWarband.SimpleTriggers.PayTroops) > 0 Or InStr(Line, LineIDsVanilla.SimpleTriggers.PayTroops) > 0 Then
                If panPartySize.numPayTroopsTimer.Enabled Then
                    Line = UpdateFields(Line, 1, Format(Fix(panPartySize.numPayTroopsTimer.Value), "0") & ".000000")
                End If
            ElseIf InStr(Line, LineIDsWarband.SimpleTriggers.LordRansomTimer) > 0 Or InStr(Line, LineIDsVanilla.SimpleTriggers.LordRansomTimer) > 0 Then
                If panPrisoners.numPrisonerLordRansomTimer.Enabled Then
                    Line = UpdateFields(Line, 1, Format(Fix(panPrisoners.numPrisonerLordRansomTimer.Value), "0") & ".000000")
                End If
            ElseIf InStr(Line, LineIDsWarband.SimpleTriggers.FiefIncome) > 0 Then
                ' Only the Warband marker is tested for fief income, so these panel values are
                ' never written into a file that lacks that marker. The field positions here come
                ' from the Tweaks constants rather than from literals.
                If panFiefIncome.numBaseIncomeVillage.Enabled Then
                    Line = UpdateFields(Line, Tweaks.FiefIncome.BaseIncomeVillageField, Format(panFiefIncome.numBaseIncomeVillage.Value, "0"))
                End If
                If panFiefIncome.numBaseIncomeTown.Enabled Then
                    Line = UpdateFields(Line, Tweaks.FiefIncome.BaseIncomeTownField, Format(panFiefIncome.numBaseIncomeTown.Value, "0"))
                End If
                If panFiefIncome.numBaseIncomeCastle.Enabled Then
                    Line = UpdateFields(Line, Tweaks.FiefIncome.BaseIncomeCastleField, Format(panFiefIncome.numBaseIncomeCastle.Value, "0"))
                End If
                If panFiefIncome.numDivider.Enabled Then
                    ' The file stores 120 divided by the percentage as a fraction, e.g. a setting
                    ' of 100 gives 120, 50 gives 240 and 200 gives 60.
                    Line = UpdateFields(Line, Tweaks.FiefIncome.DividerField, Format((120 / (panFiefIncome.numDivider.Value / 100)), "0"))
                End If
            ElseIf InStr(Line, LineIDsWarband.SimpleTriggers.BookRead) > 0 Then
                ' As with fief income, the book trigger is matched only by its Warband marker.
                If panMisc.numHoursToReadBook.Enabled Then
                    ' The file stores 1000 divided by the hours, with Format "0" rounding to a
                    ' whole number, e.g. 8 hours gives 125 and 3 hours gives 333.
                    Line = UpdateFields(Line, Tweaks.Misc.HoursToReadBookField, Format((1000 / panMisc.numHoursToReadBook.Value), "0"))
                End If
            ElseIf InStr(Line, LineIDsWarband.SimpleTriggers.MillProsperity) > 0 Or InStr(Line, LineIDsVanilla.SimpleTriggers.MillProsperity) > 0 Then
                If panImprovementEffects.numMillInitialProsperityIncrease.Enabled Then
                    Line = UpdateFields(Line, Tweaks.ImprovementEffects.MillInitialProsperityIncreaseField, Format(panImprovementEffects.numMillInitialProsperityIncrease.Value, "0"))
                End If
            ElseIf InStr(Line, LineIDsWarband.SimpleTriggers.SchoolRelation) > 0 Or InStr(Line, LineIDsVanilla.SimpleTriggers.SchoolRelation) > 0 Then
                If panImprovementEffects.numSchoolRelationGained.Enabled Then
                    Line = UpdateFields(Line, Tweaks.ImprovementEffects.SchoolRelationGainedField, Format(panImprovementEffects.numSchoolRelationGained.Value, "0"))
                End If
                If panImprovementEffects.numSchoolRelationGainInterval.Enabled Then
                    ' The gain interval gets the same truncated ".000000" form as the field 1
                    ' intervals, although its position comes from a Tweaks constant.
                    Line = UpdateFields(Line, Tweaks.ImprovementEffects.SchoolRelationGainIntervalField, Format(Fix(panImprovementEffects.numSchoolRelationGainInterval.Value), "0") & ".000000")
                End If
            ElseIf InStr(Line, LineIDsWarband.SimpleTriggers.FarmerProsperity) > 0 Or InStr(Line, LineIDsVanilla.SimpleTriggers.FarmerProsperity) > 0 Then
                If panProsperityVillage.numFarmerGainChance.Enabled Then
                    Line = UpdateFields(Line, Tweaks.ProsperityVillage.FarmerGainChanceField, Format(panProsperityVillage.numFarmerGainChance.Value, "0"))
                End If
                If panProsperityVillage.numFarmerGain.Enabled Then
                    Line = UpdateFields(Line, Tweaks.ProsperityVillage.FarmerGainField, Format(panProsperityVillage.numFarmerGain.Value, "0"))
                End If
            ElseIf InStr(Line, LineIDsWarband.SimpleTriggers.TournamentFrequency) > 0 Or InStr(Line, LineIDsVanilla.SimpleTriggers.TournamentFrequency) > 0 Then
                If panTournamentFrequency.numChanceOfGettingTournament.Enabled Then
                    ' Each of the four tournament values is gated on its own, so any subset of
                    ' them may be written. This method writes max and min separately and does not
                    ' compare them.
                    Line = UpdateFields(Line, Tweaks.TournamentFrequency.ChanceOfGettingTournamentField, Format(panTournamentFrequency.numChanceOfGettingTournament.Value, "0"))
                End If
                If panTournamentFrequency.numMaxDays.Enabled Then
                    ' The stored maximum is one above the panel value, e.g. 10 days is written as
                    ' 11. The minimum below is written as shown.
                    Line = UpdateFields(Line, Tweaks.TournamentFrequency.MaxDaysField, Format(panTournamentFrequency.numMaxDays.Value + 1, "0"))
                End If
                If panTournamentFrequency.numMinDays.Enabled Then
                    Line = UpdateFields(Line, Tweaks.TournamentFrequency.MinDaysField, Format(panTournamentFrequency.numMinDays.Value, "0"))
                End If
                If panTournamentFrequency.numThresholdForAddingTournament.Enabled Then
                    Line = UpdateFields(Line, Tweaks.TournamentFrequency.ThresholdForAddingTournamentField, Format(panTournamentFrequency.numThresholdForAddingTournament.Value, "0"))
                End If

            End If


            ' A blank line is read as an empty string, not Nothing, so it passes this guard and is
            ' kept. Only the end-of-file Nothing is dropped.
            If Not Line Is Nothing Then stWrite.WriteLine(Line)
        Loop

        stRead.Close()
        ' Closing the writer flushes its buffer, so the TEMP file is complete only after this
        ' call.
        stWrite.Close()

    End Sub

    '********************************************************************************************************
    'CREATE TROOPS TEXT FILE
    '********************************************************************************************************
    Public Sub CreateTROOPS()

        Dim Line As String
        Dim stWrite As StreamWriter
        Dim stRead As StreamReader

        ' The same scheme as CreateSIMPLE_TRIGGERS applies: the original is read, a TEMP copy is
        ' written, the first line is copied before the loop, and each later line goes out through
        ' the guarded WriteLine at the loop's end.
        stRead = File.OpenText(modulePath & "\troops.txt")
        stWrite = New StreamWriter(modulePath & "\troopsTEMP.txt")

        Line = stRead.ReadLine
        stWrite.WriteLine(Line)

        Do While Not (Line Is Nothing)
            Line = stRead.ReadLine
            ' The trailing space limits the match to the exact id "trp_cattle", not longer ids
            ' that start with it.
            If InStr(Line, "trp_cattle ") > 0 Then
                ' A disabled checkbox leaves the cattle record as it was read. When the checkbox
                ' is enabled, Checked picks between two value sets that go into the same
                ' positions.
                If panCattle.chkCattleMoveSpeed.Enabled Then
                    If panCattle.chkCattleMoveSpeed.Checked Then
                        ' The line returned by SkipLinesWrite is the one edited next. The fields 2
                        ' and 4 being set belong to a later line of the cattle record, not the
                        ' first line.
                        If warbandModule = False Then
                            ' Field 4 of the trp_cattle line itself must be edited first, because
                            ' after SkipLinesWrite returns, Line no longer holds that line.
                            Line = UpdateFields(Line, 4, "1024")
                            Line = SkipLinesWrite(stRead, stWrite, Line, 3)
                            Line = UpdateFields(Line, 2, "167772160")
                            Line = UpdateFields(Line, 4, "10")
                        Else
                            Line = UpdateFields(Line, 4, "1024")
                            Line = SkipLinesWrite(stRead, stWrite, Line, 2)
                            ' The line returned by the two-line skip is overwritten with this
                            ' literal before any field edit, so the literal replaces it whatever
                            ' it held.
                            Line = " 62 67 60 68 63 72 0"
                            ' A count of 0 is passed along with the literal. The returned value,
                            ' not the literal itself, takes the field 2 and 4 edits and is written
                            ' by the loop's WriteLine.
                            Line = SkipLinesWrite(stRead, stWrite, Line, 0)
                            Line = UpdateFields(Line, 2, "167772160")
                            Line = UpdateFields(Line, 4, "10")
                        End If
                    Else
                        ' Unchecked writes "0" into the same fields and the all-60 line into the
                        ' same position as the checked branch, so switching the option off
                        ' overwrites the values that the checked branch sets.
                        If warbandModule = False Then
                            ' The vanilla path makes the same moves as the checked branch, so the
                            ' zeroed fields land on the same lines.
                            Line = UpdateFields(Line, 4, "0")
                            Line = SkipLinesWrite(stRead, stWrite, Line, 3)
                            Line = UpdateFields(Line, 2, "0")
                            Line = UpdateFields(Line, 4, "0")
                        Else
                            Line = UpdateFields(Line, 4, "0")
                            Line = SkipLinesWrite(stRead, stWrite, Line, 2)
                            Line = " 60 60 60 60 60 60 0"
                            Line = SkipLinesWrite(stRead, stWrite, Line, 0)
                            Line = UpdateFields(Line, 2, "0")
                            Line = UpdateFields(Line, 4, "0")
                        End If
                    End If
                End If
            End If
            ' The last line that a cattle branch returns is written here like any other line.
            If Not Line Is Nothing Then stWrite.WriteLine(Line)
        Loop
        stRead.Close()
        ' Both streams are closed only after the loop, so troopsTEMP.txt is complete only once
        ' this call returns.
        stWrite.Close()

    End Sub

    '********************************************************************************************************
    'CREATE FACTIONS TEXT FILE
    '********************************************************************************************************
    Public Sub CreateFACTIONS()

        Dim Line As String
        Dim stWrite As StreamWriter
        Dim stRead As StreamReader

        ' The same TEMP-copy scheme is used as in the two methods above. Only field 5 of a matched
        ' faction line changes.
        stRead = File.OpenText(modulePath & "\factions.txt")
        stWrite = New StreamWriter(modulePath & "\factionsTEMP.txt")

        Line = stRead.ReadLine
        stWrite.WriteLine(Line)

        Do While Not (Line Is Nothing)
            Line = stRead.ReadLine
            ' The trailing space in each id stops partial matches, e.g. "fac_kingdom_1 " does not
            ' match "fac_kingdom_10". All three bandit factions take the single outlaws colour.
            If InStr(Line, "fac_outlaws ") > 0 Or InStr(Line, "fac_mountain_bandits ") > 0 Or InStr(Line, "fac_forest_bandits ") > 0 Then
                ' Field 5 holds the faction colour as the integer from ConvertColorToInt. A colour
                ' box that is disabled leaves the faction's colour unchanged.
                If panFactionColors.lblCurrentColorOutlawsBox.Enabled Then Line = UpdateFields(Line, 5, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorOutlawsBox.BackColor), "0"))
            ElseIf InStr(Line, "fac_player_faction ") > 0 Then
                ' Each remaining id has its own colour box and its own branch in this ElseIf
                ' chain. Because of the trailing spaces, no id's match text falls inside
                ' another's, so the order of the branches does not decide which colour a faction
                ' line gets.
                If panFactionColors.lblCurrentColorPlayerFactionBox.Enabled Then Line = UpdateFields(Line, 5, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorPlayerFactionBox.BackColor), "0"))
            ElseIf InStr(Line, "fac_player_supporters_faction ") > 0 Then
                If panFactionColors.lblCurrentColorPlayerSupportersBox.Enabled Then Line = UpdateFields(Line, 5, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorPlayerSupportersBox.BackColor), "0"))
            ElseIf InStr(Line, "fac_kingdom_1 ") > 0 Then
                ' fac_kingdom_1 through fac_kingdom_6 each map to one named colour box, with the
                ' same Enabled gate and the same field 5 write as the other factions.
                If panFactionColors.lblCurrentColorSwadiaBox.Enabled Then Line = UpdateFields(Line, 5, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorSwadiaBox.BackColor), "0"))
            ElseIf InStr(Line, "fac_kingdom_2 ") > 0 Then
                If panFactionColors.lblCurrentColorVaegirsBox.Enabled Then Line = UpdateFields(Line, 5, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorVaegirsBox.BackColor), "0"))
            ElseIf InStr(Line, "fac_kingdom_3 ") > 0 Then
                If panFactionColors.lblCurrentColorKhergitKhanateBox.Enabled Then Line = UpdateFields(Line, 5, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorKhergitKhanateBox.BackColor), "0"))
            ElseIf InStr(Line, "fac_kingdom_4 ") > 0 Then
                If panFactionColors.lblCurrentColorNordsBox.Enabled Then Line = UpdateFields(Line, 5, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorNordsBox.BackColor), "0"))
            ElseIf InStr(Line, "fac_kingdom_5 ") > 0 Then
                If panFactionColors.lblCurrentColorRhodoksBox.Enabled Then Line = UpdateFields(Line, 5, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorRhodoksBox.BackColor), "0"))
            ElseIf InStr(Line, "fac_kingdom_6 ") > 0 Then
                If panFactionColors.lblCurrentColorSarranidSultanateBox.Enabled Then Line = UpdateFields(Line, 5, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorSarranidSultanateBox.BackColor), "0"))
            ElseIf InStr(Line, "fac_manhunters ") > 0 Then
                If panFactionColors.lblCurrentColorManhuntersBox.Enabled Then Line = UpdateFields(Line, 5, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorManhuntersBox.BackColor), "0"))
            ElseIf InStr(Line, "fac_deserters ") > 0 Then
                If panFactionColors.lblCurrentColorDesertersBox.Enabled Then Line = UpdateFields(Line, 5, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorDesertersBox.BackColor), "0"))
            End If
            ' Lines with no listed id are written unchanged, as are lines whose colour box is
            ' disabled.
            If Not Line Is Nothing Then stWrite.WriteLine(Line)
        Loop
        stRead.Close()
        ' Closing the writer flushes the remaining lines into factionsTEMP.txt.
        stWrite.Close()

    End Sub

End Class
