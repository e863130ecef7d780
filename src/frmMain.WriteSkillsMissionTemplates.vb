' Rewrites two text data files in the module folder into TEMP copies, changing fields on chosen
' records to match the skills and reinforcements panels. Each method streams its source line by
' line. The first line is copied as is. Later lines are matched by a record id followed by a
' space, and a matched line passes through UpdateFields once for each enabled control before it is
' written. CreateMISSION_TEMPLATES also hands its reader and writer to SkipLinesWrite to move from
' a template's id line to the lines it edits, with counts chosen by warbandModule. Both methods
' need modulePath and the panels set beforehand.
Imports System.IO

Partial Public Class frmMain

    ''' <summary>
    ''' Builds skillsTEMP.txt from skills.txt, giving each listed skill line a new maximum level and
    ''' base attribute taken from its panel controls. A disabled control leaves its field as read,
    ''' so a skill whose two controls are both disabled is copied unchanged.
    ''' </summary>
    Public Sub CreateSKILLS()


        Dim strFileLine As String

        ' The reader is opened before the writer, so a missing skills.txt makes OpenText throw
        ' before the TEMP file is created. StreamWriter with a path creates the TEMP file or
        ' overwrites an existing one.
        Dim reader As StreamReader = File.OpenText(modulePath & "\skills.txt")
        Dim writer As New StreamWriter(modulePath & "\skillsTEMP.txt")
        ' The first line is copied outside the loop, so it is never tested for a skill id. If the
        ' source is empty, ReadLine gives Nothing, WriteLine writes only a line break, and the
        ' loop body never runs.
        strFileLine = reader.ReadLine
        writer.WriteLine(strFileLine)
        ' At end of file ReadLine returns Nothing. InStr then finds no match, and the WriteLine
        ' below skips it, so the copy ends where the file did.
        Do Until strFileLine Is Nothing
            ' Each pass reads before it matches, so the line handled here is the one after the
            ' line written in the previous pass.
            strFileLine = reader.ReadLine


            ' Each id is searched with its trailing space so that it does not match a longer id
            ' that starts with it, such as skl_trade inside skl_trade_x. The ElseIf chain applies
            ' at most one skill's edits to a line: those of the first id in this order that the
            ' line contains.
            If InStr(strFileLine, "skl_ironflesh ") > 0 Then

                ' UpdateFields gets the whole line, the field to change and the new text, and its
                ' result replaces the line, so the base stat call that follows works on the line
                ' already edited here. Format with "0" writes the control's value as a whole
                ' number with no decimals, e.g. 10 gives "10".
                If panSkills.numIronflesh.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numIronflesh.Value, "0"))
                ' The result of ConvertSkillTextToNum, given the combo box text, is the text
                ' written into the base stat field. Its second argument is set separately in each
                ' branch: False here, True for looting, tracking, tactics, pathfinding, spotting,
                ' wound treatment, surgery, first aid, engineer and trade.
                If panSkills.cboIronflesh.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboIronflesh.Text, False))

            ElseIf InStr(strFileLine, "skl_power_strike ") > 0 Then

                If panSkills.numPowerStrike.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numPowerStrike.Value, "0"))
                If panSkills.cboPowerStrike.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboPowerStrike.Text, False))

            ElseIf InStr(strFileLine, "skl_power_throw ") > 0 Then

                If panSkills.numPowerThrow.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numPowerThrow.Value, "0"))
                If panSkills.cboPowerThrow.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboPowerThrow.Text, False))

            ElseIf InStr(strFileLine, "skl_power_draw ") > 0 Then

                If panSkills.numPowerDraw.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numPowerDraw.Value, "0"))
                If panSkills.cboPowerDraw.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboPowerDraw.Text, False))

            ElseIf InStr(strFileLine, "skl_weapon_master ") > 0 Then

                If panSkills.numWeaponMaster.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numWeaponMaster.Value, "0"))
                If panSkills.cboWeaponMaster.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboWeaponMaster.Text, False))

            ElseIf InStr(strFileLine, "skl_shield ") > 0 Then

                If panSkills.numShield.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numShield.Value, "0"))
                If panSkills.cboShield.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboShield.Text, False))

            ElseIf InStr(strFileLine, "skl_athletics ") > 0 Then

                If panSkills.numAthletics.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numAthletics.Value, "0"))
                If panSkills.cboAthletics.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboAthletics.Text, False))

            ElseIf InStr(strFileLine, "skl_riding ") > 0 Then

                If panSkills.numRiding.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numRiding.Value, "0"))
                If panSkills.cboRiding.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboRiding.Text, False))

            ElseIf InStr(strFileLine, "skl_horse_archery ") > 0 Then

                If panSkills.numHorseArchery.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numHorseArchery.Value, "0"))
                If panSkills.cboHorseArchery.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboHorseArchery.Text, False))

            ElseIf InStr(strFileLine, "skl_looting ") > 0 Then

                If panSkills.numLooting.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numLooting.Value, "0"))
                ' Looting is the first skill in the chain that passes True. The flag changes from
                ' branch to branch, so a new skill needs its own value here.
                If panSkills.cboLooting.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboLooting.Text, True))

            ElseIf InStr(strFileLine, "skl_trainer ") > 0 Then

                If panSkills.numTrainer.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numTrainer.Value, "0"))
                If panSkills.cboTrainer.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboTrainer.Text, False))

            ElseIf InStr(strFileLine, "skl_tracking ") > 0 Then

                If panSkills.numTracking.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numTracking.Value, "0"))
                If panSkills.cboTracking.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboTracking.Text, True))

            ElseIf InStr(strFileLine, "skl_tactics ") > 0 Then

                If panSkills.numTactics.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numTactics.Value, "0"))
                If panSkills.cboTactics.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboTactics.Text, True))

            ElseIf InStr(strFileLine, "skl_pathfinding ") > 0 Then

                If panSkills.numPathfinding.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numPathfinding.Value, "0"))
                If panSkills.cboPathfinding.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboPathfinding.Text, True))

            ElseIf InStr(strFileLine, "skl_spotting ") > 0 Then

                If panSkills.numSpotting.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numSpotting.Value, "0"))
                If panSkills.cboSpotting.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboSpotting.Text, True))

            ElseIf InStr(strFileLine, "skl_inventory_management ") > 0 Then

                ' Inventory management passes False although the skills on either side of it pass
                ' True.
                If panSkills.numInventoryManagement.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numInventoryManagement.Value, "0"))
                If panSkills.cboInventoryManagement.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboInventoryManagement.Text, False))

            ElseIf InStr(strFileLine, "skl_wound_treatment ") > 0 Then

                If panSkills.numWoundTreatment.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numWoundTreatment.Value, "0"))
                If panSkills.cboWoundTreatment.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboWoundTreatment.Text, True))

            ElseIf InStr(strFileLine, "skl_surgery ") > 0 Then

                If panSkills.numSurgery.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numSurgery.Value, "0"))
                If panSkills.cboSurgery.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboSurgery.Text, True))

            ElseIf InStr(strFileLine, "skl_first_aid ") > 0 Then

                If panSkills.numFirstAid.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numFirstAid.Value, "0"))
                If panSkills.cboFirstAid.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboFirstAid.Text, True))

            ElseIf InStr(strFileLine, "skl_engineer ") > 0 Then

                If panSkills.numEngineer.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numEngineer.Value, "0"))
                If panSkills.cboEngineer.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboEngineer.Text, True))


            ElseIf InStr(strFileLine, "skl_persuasion ") > 0 Then

                If panSkills.numPersuasion.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numPersuasion.Value, "0"))
                If panSkills.cboPersuasion.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboPersuasion.Text, False))

            ElseIf InStr(strFileLine, "skl_prisoner_management ") > 0 Then

                If panSkills.numPrisonerManagement.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numPrisonerManagement.Value, "0"))
                If panSkills.cboPrisonerManagement.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboPrisonerManagement.Text, False))

            ElseIf InStr(strFileLine, "skl_leadership ") > 0 Then

                If panSkills.numLeadership.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numLeadership.Value, "0"))
                If panSkills.cboLeadership.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboLeadership.Text, False))

            ElseIf InStr(strFileLine, "skl_trade ") > 0 Then

                If panSkills.numTrade.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.MaxLevelField, Format(panSkills.numTrade.Value, "0"))
                If panSkills.cboTrade.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Skills.BaseStatField, ConvertSkillTextToNum(panSkills.cboTrade.Text, True))


            End If
            ' Every line read in a pass leaves through this one write, whether or not it was
            ' edited.
            If Not strFileLine Is Nothing Then writer.WriteLine(strFileLine)
        Loop

        ' Closing the writer flushes its buffer; until then skillsTEMP.txt may be incomplete on
        ' disk.
        reader.Close()
        writer.Close()
    End Sub
    ''' <summary>
    ''' Builds mission_templatesTEMP.txt from mission_templates.txt, changing reinforcement
    ''' threshold and waves fields for four templates: belfry siege, ladder siege, lead charge and
    ''' village raid. Each template's fields are reached through SkipLinesWrite with counts that
    ''' depend on which of two layouts warbandModule selects.
    ''' </summary>
    Public Sub CreateMISSION_TEMPLATES()


        Dim strFileLine As String

        ' As in CreateSKILLS, a missing source throws before the TEMP file is created or
        ' overwritten.
        Dim reader As StreamReader = File.OpenText(modulePath & "\mission_templates.txt")
        Dim writer As New StreamWriter(modulePath & "\mission_templatesTEMP.txt")

        ' The first line is copied without being matched, as in CreateSKILLS.
        strFileLine = reader.ReadLine
        writer.WriteLine(strFileLine)
        ' As in CreateSKILLS, the read that reaches end of file passes the final WriteLine
        ' without adding a line.
        Do Until strFileLine Is Nothing
            strFileLine = reader.ReadLine

            ' Once the id line matches, the line SkipLinesWrite returns replaces strFileLine. From
            ' then on this method does not write the id line; it and any lines passed over reach
            ' the output only through SkipLinesWrite. The count is 25, or 27 when warbandModule is
            ' set.
            If InStr(strFileLine, "mst_castle_attack_walls_belfry ") > 0 Then
                If Not warbandModule Then
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 25)
                Else
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 27)
                End If
                ' The defender threshold and waves are both edited on the returned line, each only
                ' when its control is enabled.
                If panReinforcements.numSiegeBelfryThresholdDefenders.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.SiegeBelfryThresholdDefendersField, Format(panReinforcements.numSiegeBelfryThresholdDefenders.Value, "0"))
                If panReinforcements.numSiegeBelfryWavesDefenders.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.SiegeBelfryWavesDefendersField, Format(panReinforcements.numSiegeBelfryWavesDefenders.Value, "0"))
                ' Both branches pass 1, so this step is the same in either layout. The attacker
                ' edits below apply to the line it returns.
                If Not warbandModule Then
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 1)
                Else
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 1)
                End If

                If panReinforcements.numSiegeBelfryThresholdAttackers.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.SiegeBelfryThresholdAttackersField, Format(panReinforcements.numSiegeBelfryThresholdAttackers.Value, "0"))
                If panReinforcements.numSiegeBelfryWavesAttackers.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.SiegeBelfryWavesAttackersField, Format(panReinforcements.numSiegeBelfryWavesAttackers.Value, "0"))

            ElseIf InStr(strFileLine, "mst_castle_attack_walls_ladder ") > 0 Then
                ' Ladder sieges use their own threshold and waves controls, not the belfry ones,
                ' on the line reached with 23, or 24 when warbandModule is set.
                If Not warbandModule Then
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 23)
                Else
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 24)
                End If
                If panReinforcements.numSiegeThresholdDefenders.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.SiegeThresholdDefendersField, Format(panReinforcements.numSiegeThresholdDefenders.Value, "0"))
                If panReinforcements.numSiegeWavesDefenders.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.SiegeWavesDefendersField, Format(panReinforcements.numSiegeWavesDefenders.Value, "0"))
                If Not warbandModule Then
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 1)
                Else
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 1)
                End If
                If panReinforcements.numSiegeThresholdAttackers.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.SiegeThresholdAttackersField, Format(panReinforcements.numSiegeThresholdAttackers.Value, "0"))
                If panReinforcements.numSiegeWavesAttackers.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.SiegeWavesAttackersField, Format(panReinforcements.numSiegeWavesAttackers.Value, "0"))

            ElseIf InStr(strFileLine, "mst_lead_charge ") > 0 Then
                ' Here the Warband count is one lower, 13 against 14. The defender threshold also
                ' moves: in the other layout it is edited on the same line as the defender waves,
                ' while for Warband it is edited on the line returned by a further call with count
                ' 2.
                If Not warbandModule Then
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 14)
                Else
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 13)
                End If
                ' Adding And Not warbandModule limits this edit to the non-Warband layout; the
                ' matching check with warbandModule below does it for Warband.
                If panReinforcements.numStandardBattleThresholdDefenders.Enabled And Not warbandModule Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.StandardBattleThresholdDefendersField, Format(panReinforcements.numStandardBattleThresholdDefenders.Value, "0"))
                If panReinforcements.numStandardBattleWavesDefenders.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.StandardBattleWavesDefendersField, Format(panReinforcements.numStandardBattleWavesDefenders.Value, "0"))
                ' The empty first branch leaves strFileLine as it is for the non-Warband layout,
                ' so only Warband takes the extra step of 2.
                If Not warbandModule Then
                Else
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 2)
                End If
                If panReinforcements.numStandardBattleThresholdDefenders.Enabled And warbandModule Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.StandardBattleThresholdDefendersField, Format(panReinforcements.numStandardBattleThresholdDefenders.Value, "0"))
                ' Both branches pass 0. The attacker threshold and waves edits apply to whatever
                ' line SkipLinesWrite returns for that count.
                If Not warbandModule Then
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 0)
                Else
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 0)
                End If
                If panReinforcements.numStandardBattleThresholdAttackers.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.StandardBattleThresholdAttackersField, Format(panReinforcements.numStandardBattleThresholdAttackers.Value, "0"))
                If panReinforcements.numStandardBattleWavesAttackers.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.StandardBattleWavesAttackersField, Format(panReinforcements.numStandardBattleWavesAttackers.Value, "0"))

            ElseIf InStr(strFileLine, "mst_village_raid ") > 0 Then
                ' Village raids are reached with 12, or 13 when warbandModule is set. Like the
                ' ladder branch, they edit defenders on the line returned before a count-0 call
                ' and attackers on the line returned after it.
                If Not warbandModule Then
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 12)
                Else
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 13)
                End If
                If panReinforcements.numVillageRaidThresholdDefenders.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.VillageRaidThresholdDefendersField, Format(panReinforcements.numVillageRaidThresholdDefenders.Value, "0"))
                If panReinforcements.numVillageRaidWavesDefenders.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.VillageRaidWavesDefendersField, Format(panReinforcements.numVillageRaidWavesDefenders.Value, "0"))
                If Not warbandModule Then
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 0)
                Else
                    strFileLine = SkipLinesWrite(reader, writer, strFileLine, 0)
                End If
                If panReinforcements.numVillageRaidThresholdAttackers.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.VillageRaidThresholdAttackersField, Format(panReinforcements.numVillageRaidThresholdAttackers.Value, "0"))
                If panReinforcements.numVillageRaidWavesAttackers.Enabled Then strFileLine = UpdateFields(strFileLine, Tweaks.Reinforcements.VillageRaidWavesAttackersField, Format(panReinforcements.numVillageRaidWavesAttackers.Value, "0"))

            End If
            ' As in CreateSKILLS, each pass writes one line here; lines passed over inside
            ' SkipLinesWrite are not written by this statement.
            If Not strFileLine Is Nothing Then writer.WriteLine(strFileLine)
        Loop

        ' Closing the writer flushes it. Nothing here swaps the TEMP file in for the source.
        reader.Close()
        writer.Close()
    End Sub

End Class
