Imports System.IO

Partial Public Class frmMain

    ''' <summary>
    ''' Rebuilds scriptsTEMP.txt from scripts.txt in one pass, and scripts.txt itself is only read.
    ''' A line containing a known script name is passed to SkipLinesWrite together with both
    ''' streams. The line it returns then has selected numbered fields replaced through
    ''' UpdateFields, using values from the settings panels, before it is written. Every other line
    ''' is copied unchanged.
    ''' </summary>
    Public Sub CreateSCRIPTS()
        ' Holds the current line. Once scripts.txt is exhausted, ReadLine sets it to Nothing,
        ' which ends the loop and also suppresses the final write.
        Dim strLine As String
        Dim objWriter As StreamWriter
        ' The same reader object is handed to SkipLinesWrite in every branch. Any line that call
        ' reads from it is consumed here too and never reaches this loop's key tests.
        Dim objReader As StreamReader

        ' The reader is opened before the writer. If scripts.txt is missing, the exception comes
        ' before scriptsTEMP.txt is created or overwritten, so no copy is made.
        objReader = System.IO.File.OpenText(modulePath & "\scripts.txt")
        ' New StreamWriter(path) creates the file, or overwrites one that already exists, and
        ' writes UTF-8. Each run therefore rebuilds the copy from scripts.txt alone. Edits from
        ' earlier runs are not carried forward.
        objWriter = New System.IO.StreamWriter(modulePath & "\scriptsTEMP.txt")

        '-----

        strLine = objReader.ReadLine()
        ' The first line is copied before the loop and is never tested against the keys. A header
        ' on the first line would therefore pass through unedited.
        objWriter.WriteLine(strLine)

        ' Each pass reads one line, edits it if a key matches, and writes it at the bottom. Every
        ' line read reaches the copy once, in the original order.
        Do Until strLine Is Nothing

            ' This read continues after any lines SkipLinesWrite took in the previous pass. At end
            ' of file it returns Nothing, and InStr treats that as an empty string and returns 0.
            ' No branch matches then, and the guarded write at the bottom is skipped.
            strLine = objReader.ReadLine
            ' Every key ends in a space, so a script name matches only when a space follows it. It
            ' does not match as the prefix of a longer name. The branches are tested in order and
            ' the first match wins. A line holding two keys gets only the earlier branch's edits.
            If InStr(strLine, "game_get_party_companion_limit ") > 0 Then

                ' The field numbers below refer to the line returned here, not to the header just
                ' matched. That returned line is edited and written at the bottom of the pass. It
                ' is not tested against the keys again.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                ' Each value is written only while its control is enabled. A disabled control
                ' leaves the number in the file exactly as it was read.
                If panPartySize.numBasePartySize.Enabled Then
                    ' Format with "0" turns the value into a whole number with no grouping
                    ' separators, so every replacement is a plain integer string.
                    strLine = UpdateFields(strLine, 9, Format(panPartySize.numBasePartySize.Value, "0"))
                End If
                ' Each UpdateFields call receives the string produced by the call before it. All
                ' enabled edits in a branch therefore build up on one line before it is written
                ' once. In this branch the fields are the literal indexes 9, 23 and 41.
                If panPartySize.numSizePerLeadership.Enabled Then
                    strLine = UpdateFields(strLine, 23, Format(panPartySize.numSizePerLeadership.Value, "0"))
                End If
                If panPartySize.numRenownPerTroop.Enabled Then
                    strLine = UpdateFields(strLine, 41, Format(panPartySize.numRenownPerTroop.Value, "0"))
                End If

            ElseIf InStr(strLine, "get_player_party_morale_values ") > 0 Then

                ' In this branch the field indexes come from constants in Tweaks.PartyMorale, not
                ' literals. Moving one of these fields means changing the constant, not this code.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                ' The three morale controls are tested independently, so any subset can be
                ' changed. With all three disabled, the returned line is written exactly as read.
                If panPartySize.numMoraleLostPerHero.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.PartyMorale.MoraleNegatedByHeroesField, Format(panPartySize.numMoraleLostPerHero.Value, "0"))
                End If
                If panPartySize.numMoralePerLeadershipKing.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.PartyMorale.MoraleFromLeadershipKingField, Format(panPartySize.numMoralePerLeadershipKing.Value, "0"))
                End If
                If panPartySize.numMoralePerLeadershipNotKing.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.PartyMorale.MoraleFromLeadershipField, Format(panPartySize.numMoralePerLeadershipNotKing.Value, "0"))
                End If

            ElseIf InStr(strLine, "get_random_quest ") > 0 Or InStr(strLine, "get_quest ") > 0 Then

                ' Either key leads here. The same field constants are applied whichever one
                ' matched, so both headers get identical edits from the same controls.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                ' Four quest panels (village, mayor, lady and lord) all edit this one returned
                ' line, each through its own field constant. Their edits build up in the order
                ' written here.
                If panQuestsVillage.numIntervalDeliverGrain.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestRepeatTimersVillage.GrainDeliveryField, Format(panQuestsVillage.numIntervalDeliverGrain.Value, "0"))
                End If
                If panQuestsVillage.numIntervalDeliverCattle.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestRepeatTimersVillage.CattleDeliveryField, Format(panQuestsVillage.numIntervalDeliverCattle.Value, "0"))
                End If
                If panQuestsVillage.numIntervalTrainVillagers.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestRepeatTimersVillage.TrainVillagersField, Format(panQuestsVillage.numIntervalTrainVillagers.Value, "0"))
                End If

                ' The mayor quest settings start here. Each is gated only by its own control's
                ' Enabled flag and does not depend on the village settings above.
                If panQuestsMayor.numDeliverWineToTown.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsMayor.DeliverWineToTownField, Format(panQuestsMayor.numDeliverWineToTown.Value, "0"))
                End If
                If panQuestsMayor.numTroublesomeBandits.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsMayor.TroublesomeBanditsField, Format(panQuestsMayor.numTroublesomeBandits.Value, "0"))
                End If
                If panQuestsMayor.numKidnappedGirl.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsMayor.KidnappedGirlField, Format(panQuestsMayor.numKidnappedGirl.Value, "0"))
                End If
                If panQuestsMayor.numMoveCattle.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsMayor.MoveCattleField, Format(panQuestsMayor.numMoveCattle.Value, "0"))
                End If
                If panQuestsMayor.numPersuadePeace.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsMayor.PersuadePeaceField, Format(panQuestsMayor.numPersuadePeace.Value, "0"))
                End If
                If panQuestsMayor.numDealWithLooters.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsMayor.DealWithLootersField, Format(panQuestsMayor.numDealWithLooters.Value, "0"))
                End If
                If panQuestsMayor.numDealWithNightBandits.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsMayor.DealWithNightBanditsField, Format(panQuestsMayor.numDealWithNightBandits.Value, "0"))
                End If

                ' The lady quest intervals follow. Like the rest of this branch, each value is
                ' formatted with "0", so any fractional part is rounded by Format rather than cut
                ' off.
                If panQuestsLady.numDeliverMessageToPrisonerLord.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLady.DeliverMessageToPrisonerLordField, Format(panQuestsLady.numDeliverMessageToPrisonerLord.Value, "0"))
                End If
                If panQuestsLady.numDuelForLady.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLady.DuelForLadyField, Format(panQuestsLady.numDuelForLady.Value, "0"))
                End If
                If panQuestsLady.numRescueLord.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLady.RescueLordField, Format(panQuestsLady.numRescueLord.Value, "0"))
                End If

                ' The lord quest block is the longest run of edits on this line. Every control
                ' writes its own Tweaks.QuestsLord field, so disabling one leaves only that field
                ' as read.
                If panQuestsLord.numBringBackSerfs.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.BringBackSerfsField, Format(panQuestsLord.numBringBackSerfs.Value, "0"))
                End If
                If panQuestsLord.numCaptureEnemyLord.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.CaptureEnemyLordField, Format(panQuestsLord.numCaptureEnemyLord.Value, "0"))
                End If
                If panQuestsLord.numCapturePrisoners.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.CapturePrisonersField, Format(panQuestsLord.numCapturePrisoners.Value, "0"))
                End If
                If panQuestsLord.numCollectDebt.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.CollectDebtField, Format(panQuestsLord.numCollectDebt.Value, "0"))
                End If
                If panQuestsLord.numCollectTaxes.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.CollectTaxesField, Format(panQuestsLord.numCollectTaxes.Value, "0"))
                End If
                If panQuestsLord.numDeliverMessage.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.DeliverMessageField, Format(panQuestsLord.numDeliverMessage.Value, "0"))
                End If
                If panQuestsLord.numEscortLady.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.EscortLadyField, Format(panQuestsLord.numEscortLady.Value, "0"))
                End If
                If panQuestsLord.numFollowSpy.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.FollowSpyField, Format(panQuestsLord.numFollowSpy.Value, "0"))
                End If
                If panQuestsLord.numHuntDownFugitive.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.HuntDownFugitiveField, Format(panQuestsLord.numHuntDownFugitive.Value, "0"))
                End If
                If panQuestsLord.numIncriminateCommander.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.IncriminateCommanderField, Format(panQuestsLord.numIncriminateCommander.Value, "0"))
                End If
                If panQuestsLord.numKillMerchant.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.KillMerchantField, Format(panQuestsLord.numKillMerchant.Value, "0"))
                End If
                If panQuestsLord.numLendCompanion.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.LendCompanionField, Format(panQuestsLord.numLendCompanion.Value, "0"))
                End If
                If panQuestsLord.numLendSurgeon.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.LendSurgeonField, Format(panQuestsLord.numLendSurgeon.Value, "0"))
                End If
                If panQuestsLord.numMeetSpy.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.MeetSpyField, Format(panQuestsLord.numMeetSpy.Value, "0"))
                End If
                If panQuestsLord.numRaidCaravan.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.RaidCaravanField, Format(panQuestsLord.numRaidCaravan.Value, "0"))
                End If
                If panQuestsLord.numTrainTroops.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.QuestsLord.TrainTroopsField, Format(panQuestsLord.numTrainTroops.Value, "0"))
                End If

            ElseIf InStr(strLine, "cf_check_hero_can_escape_from_player ") > 0 Then

                ' Only one setting edits this line, but which field it changes depends on
                ' warbandModule.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                ' When this control is disabled, neither field 42 nor field 75 is touched,
                ' whatever the module type.
                If panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Enabled Then
                    ' The same setting sits at a different field number in Warband and non-Warband
                    ' scripts, so each module type has its own index.
                    If Not warbandModule Then
                        strLine = UpdateFields(strLine, 42, Format(panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Value, "0"))
                    Else
                        strLine = UpdateFields(strLine, 75, Format(panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Value, "0"))
                    End If
                End If

            ElseIf InStr(strLine, "update_volunteer_troops_in_village ") > 0 Then

                ' Seven recruitment settings edit this returned line. Five use literal field
                ' numbers (90, 84, 131, 98 and 102) and two use Tweaks constants. The calls do not
                ' run in field order, and each writes only its own field.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panTroopRecruitment.numMinRelationForLargeRecruitment.Enabled Then
                    strLine = UpdateFields(strLine, 90, Format(panTroopRecruitment.numMinRelationForLargeRecruitment.Value, "0"))
                End If
                If panTroopRecruitment.numMaxTroopsSmallRecruitment.Enabled Then
                    strLine = UpdateFields(strLine, 84, Format(panTroopRecruitment.numMaxTroopsSmallRecruitment.Value, "0"))
                End If
                If panTroopRecruitment.numMinTroopRecruitment.Enabled Then
                    ' Field 131 here indexes the recruitment line. The 131 used for Warband
                    ' modules in the game_start branch belongs to a different returned line, so
                    ' the two never touch the same text.
                    strLine = UpdateFields(strLine, 131, Format(panTroopRecruitment.numMinTroopRecruitment.Value, "0"))
                End If
                If panTroopRecruitment.numLargeRecruitmentDivider.Enabled Then
                    strLine = UpdateFields(strLine, 98, Format(panTroopRecruitment.numLargeRecruitmentDivider.Value, "0"))
                End If
                If panTroopRecruitment.numLargeRecruitmentAdd.Enabled Then
                    strLine = UpdateFields(strLine, 102, Format(panTroopRecruitment.numLargeRecruitmentAdd.Value, "0"))
                End If
                ' The last two recruitment fields come from Tweaks.TroopRecruitment constants
                ' rather than literals, so their positions are kept outside this method.
                If panTroopRecruitment.numRelationPerTier.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.TroopRecruitment.RelationPerTierField, Format(panTroopRecruitment.numRelationPerTier.Value, "0"))
                End If
                If panTroopRecruitment.numChanceOfGettingHigherTier.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.TroopRecruitment.ChanceOfGettingHigherTierField, Format(panTroopRecruitment.numChanceOfGettingHigherTier.Value, "0"))
                End If

            ElseIf InStr(strLine, "game_get_party_prisoner_limit ") > 0 Then

                ' The prisoner limit line takes a single edit, at field 19 of the returned line. A
                ' disabled control leaves it as read.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panPrisoners.numPrisonersPerLeadership.Enabled Then
                    strLine = UpdateFields(strLine, 19, Format(panPrisoners.numPrisonersPerLeadership.Value, "0"))
                End If

            ElseIf InStr(strLine, "game_get_prisoner_price ") > 0 Then

                ' Two independent edits happen here. The sell value goes to field 8 when its
                ' control is enabled. Field 11 gets a fixed value only when the tavern box is
                ' checked.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panPrisoners.numPrisonerSellValue.Enabled Then
                    strLine = UpdateFields(strLine, 8, Format(panPrisoners.numPrisonerSellValue.Value, "0"))
                End If
                ' Only a checked box writes this literal. Unchecking the box writes nothing back,
                ' so the field keeps whatever scripts.txt holds.
                If panPrisoners.chkTavernKeepersBuyPrisoners.Checked Then
                    ' The literal is passed as text rather than through Format, so it reaches
                    ' field 11 exactly as typed, with no rounding or reformatting.
                    strLine = UpdateFields(strLine, 11, "360287970189640302")
                End If

            ElseIf InStr(strLine, "game_start ") > 0 Then

                ' Only the companion interaction checkbox edits this line. Its field depends on
                ' the module type.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                ' Enabled decides whether the field is touched at all. Checked then picks 1 or 0,
                ' so clearing the box writes an explicit 0 rather than leaving the field as read.
                If panPartySize.chkDisableCompanionInteraction.Enabled Then
                    ' Non-Warband lines use field 847 and Warband lines use field 131, in both the
                    ' 1 case and the 0 case.
                    If panPartySize.chkDisableCompanionInteraction.Checked Then
                        If Not warbandModule Then
                            strLine = UpdateFields(strLine, 847, "1")
                        Else
                            strLine = UpdateFields(strLine, 131, "1")
                        End If
                    Else
                        If Not warbandModule Then
                            strLine = UpdateFields(strLine, 847, "0")
                        Else
                            strLine = UpdateFields(strLine, 131, "0")
                        End If
                    End If
                End If

            ElseIf InStr(strLine, "spawn_bandits ") > 0 Then

                ' Seven party-count settings edit this line. The Warband fields for mountain,
                ' forest, sea raiders, steppe, tundra, desert and looters are 85, 112, 139, 166,
                ' 193, 220 and 247, each 27 after the last. The non-Warband fields for mountain,
                ' forest, sea raiders, steppe and looters are 14, 38, 62, 86 and 110, each 24
                ' apart.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                ' For non-Warband modules the branch is empty, so the desert bandit field is left
                ' as read. The tundra block below behaves the same way.
                If panPartySizeBandits.numDesertBanditsParties.Enabled Then
                    If Not warbandModule Then
                    Else
                        strLine = UpdateFields(strLine, 220, Format(panPartySizeBandits.numDesertBanditsParties.Value, "0"))
                    End If
                End If
                If panPartySizeBandits.numForestBanditsParties.Enabled Then
                    If Not warbandModule Then
                        strLine = UpdateFields(strLine, 38, Format(panPartySizeBandits.numForestBanditsParties.Value, "0"))
                    Else
                        strLine = UpdateFields(strLine, 112, Format(panPartySizeBandits.numForestBanditsParties.Value, "0"))
                    End If
                End If
                ' Looters take the highest field for each module type: 110 for non-Warband and 247
                ' for Warband.
                If panPartySizeBandits.numLootersParties.Enabled Then
                    If Not warbandModule Then
                        strLine = UpdateFields(strLine, 110, Format(panPartySizeBandits.numLootersParties.Value, "0"))
                    Else
                        strLine = UpdateFields(strLine, 247, Format(panPartySizeBandits.numLootersParties.Value, "0"))
                    End If
                End If
                If panPartySizeBandits.numMountainBanditsParties.Enabled Then
                    If Not warbandModule Then
                        strLine = UpdateFields(strLine, 14, Format(panPartySizeBandits.numMountainBanditsParties.Value, "0"))
                    Else
                        strLine = UpdateFields(strLine, 85, Format(panPartySizeBandits.numMountainBanditsParties.Value, "0"))
                    End If
                End If
                If panPartySizeBandits.numSeaRaidersParties.Enabled Then
                    If Not warbandModule Then
                        strLine = UpdateFields(strLine, 62, Format(panPartySizeBandits.numSeaRaidersParties.Value, "0"))
                    Else
                        strLine = UpdateFields(strLine, 139, Format(panPartySizeBandits.numSeaRaidersParties.Value, "0"))
                    End If
                End If
                If panPartySizeBandits.numSteppeBanditsParties.Enabled Then
                    If Not warbandModule Then
                        strLine = UpdateFields(strLine, 86, Format(panPartySizeBandits.numSteppeBanditsParties.Value, "0"))
                    Else
                        strLine = UpdateFields(strLine, 166, Format(panPartySizeBandits.numSteppeBanditsParties.Value, "0"))
                    End If
                End If
                If panPartySizeBandits.numTundraBanditsParties.Enabled Then
                    If Not warbandModule Then
                    Else
                        strLine = UpdateFields(strLine, 193, Format(panPartySizeBandits.numTundraBanditsParties.Value, "0"))
                    End If
                End If


            ElseIf InStr(strLine, "offer_ransom_amount_to_player_for_prisoners_in_party ") > 0 Then

                ' A single setting edits this line. With the control disabled, the line is left as
                ' read for both module types.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panPrisoners.numPrisonerLordRansomChance.Enabled Then
                    If Not warbandModule Then
                        strLine = UpdateFields(strLine, 55, Format(panPrisoners.numPrisonerLordRansomChance.Value, "0"))
                    Else
                        strLine = UpdateFields(strLine, 60, Format(panPrisoners.numPrisonerLordRansomChance.Value, "0"))
                    End If
                End If

            ElseIf InStr(strLine, "game_get_troop_wage ") > 0 Then

                ' Five wage settings edit this line. Two of them, mercenary and mounted, write a
                ' computed value and also reset to 100 a second field four indexes lower: 82 with
                ' 78, and 65 with 61.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panTroopWages.numBaseWageModifier.Enabled Then
                    ' This field takes the result of CalcBaseWageModifier rather than the raw
                    ' control value, formatted as a whole number.
                    strLine = UpdateFields(strLine, 50, Format(panTroopWages.CalcBaseWageModifier(), "0"))
                End If
                ' The companion multiplier is written as the control shows it, into field 95, with
                ' no inversion.
                If panTroopWages.numCompanionMultiplier.Enabled Then
                    strLine = UpdateFields(strLine, 95, Format(panTroopWages.numCompanionMultiplier.Value, "0"))
                End If
                ' Enabled gates both the computed field 82 and the reset of field 78, so when the
                ' control is off neither one changes.
                If panTroopWages.numMercenaryModifier.Enabled Then
                    ' The panel value is turned into its inverse percentage, then Fix truncates it
                    ' before formatting. For example, 125 gives 100/125*100 = 80, and 150 gives
                    ' 66.67, written as 66. A value of zero raises DivideByZeroException.
                    strLine = UpdateFields(strLine, 82, Format(Fix((100 / panTroopWages.numMercenaryModifier.Value) * 100), "0"))
                    ' Field 78 is reset to 100 every time field 82 is rewritten, so both fields
                    ' always come from the same setting.
                    strLine = UpdateFields(strLine, 78, "100")
                End If
                ' Fields 65 and 61 change together, or neither changes when the control is
                ' disabled. Zero here raises DivideByZeroException, as with the mercenary
                ' modifier.
                If panTroopWages.numMountedModifier.Enabled Then
                    ' This is the same inversion as the mercenary modifier: 200 gives 50 and 80
                    ' gives 125, and field 61 is reset to 100 alongside it.
                    strLine = UpdateFields(strLine, 65, Format(Fix((100 / panTroopWages.numMountedModifier.Value) * 100), "0"))
                    strLine = UpdateFields(strLine, 61, "100")
                End If
                ' The reduction per leadership is a plain value written to field 106, after the
                ' two inverted modifiers.
                If panTroopWages.numReductionPerLeadership.Enabled Then
                    strLine = UpdateFields(strLine, 106, Format(panTroopWages.numReductionPerLeadership.Value, "0"))
                End If

            ElseIf InStr(strLine, "calculate_player_faction_wage ") > 0 Then

                ' The garrison divider is the only edit on this line and goes to field 105 of the
                ' returned line.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panTroopWages.numGarrisonDivider.Enabled Then
                    strLine = UpdateFields(strLine, 105, Format(panTroopWages.numGarrisonDivider.Value, "0"))
                End If

            ElseIf InStr(strLine, "give_center_to_lord ") > 0 Then

                ' Six fief settings edit this line, each at its own Tweaks.AssigningFiefs
                ' constant. Each of the five multiplier controls writes a separate field.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panAssigningFiefs.numRelationGained.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.AssigningFiefs.RelationGainedField, Format(panAssigningFiefs.numRelationGained.Value, "0"))
                End If
                If panAssigningFiefs.numMultiplier1_3.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.AssigningFiefs.Multiplier1_3Field, Format(panAssigningFiefs.numMultiplier1_3.Value, "0"))
                End If
                If panAssigningFiefs.numMultiplier4_7.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.AssigningFiefs.Multiplier4_7Field, Format(panAssigningFiefs.numMultiplier4_7.Value, "0"))
                End If
                If panAssigningFiefs.numMultiplier8_15.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.AssigningFiefs.Multiplier8_15Field, Format(panAssigningFiefs.numMultiplier8_15.Value, "0"))
                End If
                If panAssigningFiefs.numMultiplier16_31.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.AssigningFiefs.Multiplier16_31Field, Format(panAssigningFiefs.numMultiplier16_31.Value, "0"))
                End If
                If panAssigningFiefs.numMultiplier32Plus.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.AssigningFiefs.Multiplier32PlusField, Format(panAssigningFiefs.numMultiplier32Plus.Value, "0"))
                End If

            ElseIf InStr(strLine, "update_mercenary_units_of_towns ") > 0 Then

                ' There are two mercenary bounds. The minimum is written as shown and the maximum
                ' with one added, so panel values of 5 and 5 write 5 and 6.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panMisc.numMercenariesAvailableMin.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.Misc.MercenariesAvailableMinField, Format(panMisc.numMercenariesAvailableMin.Value, "0"))
                End If
                If panMisc.numMercenariesAvailableMax.Enabled Then
                    ' The file gets one more than the panel shows, so a maximum of 10 is written
                    ' as 11.
                    strLine = UpdateFields(strLine, Tweaks.Misc.MercenariesAvailableMaxField, Format(panMisc.numMercenariesAvailableMax.Value + 1, "0"))
                End If

            ElseIf InStr(strLine, "event_kingdom_make_peace_with_kingdom ") > 0 Then

                ' panRightToRule edits three different lines: this peace event, abort_quest and
                ' the marriage event. Each uses its own field constant.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panRightToRule.numMakePeace.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.RightToRule.MakePeaceField, Format(panRightToRule.numMakePeace.Value, "0"))
                End If

            ElseIf InStr(strLine, "abort_quest ") > 0 Then

                ' The line returned here carries both the aborted dispute field and the join
                ' faction field. A second setting on either one would need its own constant.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panRightToRule.numResolveDisputeAborted.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.RightToRule.ResolveDisputeAbortedField, Format(panRightToRule.numResolveDisputeAborted.Value, "0"))
                End If
                ' Two panels edit the same line here, each in its own field. Either one can be
                ' enabled without the other.
                If panHonorQuests.numJoinFaction.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.HonorQuests.JoinFactionField, Format(panHonorQuests.numJoinFaction.Value, "0"))
                End If

            ElseIf InStr(strLine, "cf_siege_assign_men_to_belfry ") > 0 Then

                ' The siege tower speed multiplier is written unchanged to its Tweaks field. No
                ' other setting edits this line.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panSieges.numSiegeTowerSpeedMultiplier.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.Sieges.SiegeTowerSpeedMultiplierField, Format(panSieges.numSiegeTowerSpeedMultiplier.Value, "0"))
                End If

            ElseIf InStr(strLine, "activate_player_faction ") > 0 And InStr(strLine, "deactivate_player_faction ") <= 0 Then

                ' This is the only branch where SkipLinesWrite runs inside the condition. When
                ' colour changes are off, the header is written unchanged. The lines after it then
                ' go through the loop and the key tests as ordinary lines.
                If okToChangePlayerFactionColor Then
                    ' The condition above excludes lines containing "deactivate_player_faction ".
                    ' That name contains the key "activate_player_faction " and would otherwise
                    ' match here too. This branch is gated by okToChangePlayerFactionColor rather
                    ' than by a control's Enabled flag.
                    strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                    ' The colour is read from the BackColor of the supporters box label and turned
                    ' into an integer by ConvertColorToInt. The inner Format makes it a
                    ' whole-number string before it goes into field 96.
                    strLine = UpdateFields(strLine, 96, Format(Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorPlayerSupportersBox.BackColor), "0"), ""))
                End If

            ElseIf InStr(strLine, "faction_follows_controversial_policy ") > 0 Then

                ' Five honour settings are each written unchanged to their own Tweaks.HonorOther
                ' field. This panel's numMakePeace is separate from panRightToRule's, which edits
                ' the peace event line instead.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panHonorOther.numAttackNoProvocation.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.HonorOther.AttackNoProvocationField, Format(panHonorOther.numAttackNoProvocation.Value, "0"))
                End If
                If panHonorOther.numIgnoreProvocation.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.HonorOther.IgnoreProvocationField, Format(panHonorOther.numIgnoreProvocation.Value, "0"))
                End If
                If panHonorOther.numDeclareWar.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.HonorOther.DeclareWarField, Format(panHonorOther.numDeclareWar.Value, "0"))
                End If
                If panHonorOther.numBreakTruce.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.HonorOther.BreakTruceField, Format(panHonorOther.numBreakTruce.Value, "0"))
                End If
                If panHonorOther.numMakePeace.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.HonorOther.MakePeaceField, Format(panHonorOther.numMakePeace.Value, "0"))
                End If

            ElseIf InStr(strLine, "update_villages_infested_by_bandits ") > 0 Then

                ' The infestation chance is written as shown. The village prosperity value inside
                ' this branch uses a constant from a different Tweaks group,
                ' Tweaks.ProsperityVillage.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panBanditInfestations.numChanceForInfestation.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.BanditInfestations.ChanceForInfestationField, Format(panBanditInfestations.numChanceForInfestation.Value, "0"))
                End If
                ' This line also takes a value from the village prosperity panel, alongside the
                ' infestation chance.
                If panProsperityVillage.numInfestedWithBandits.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.ProsperityVillage.InfestedWithBanditsField, Format(panProsperityVillage.numInfestedWithBandits.Value, "0"))
                End If

            ElseIf InStr(strLine, "get_center_ideal_prosperity ") > 0 Then

                ' The improvement effects panel is split across three lines. The mill goes here,
                ' the watch tower distance into process_alarms, and the watch tower looting time
                ' into process_village_raids.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panImprovementEffects.numMillPermanentProsperityIncrease.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.ImprovementEffects.MillPermanentProsperityIncreaseField, Format(panImprovementEffects.numMillPermanentProsperityIncrease.Value, "0"))
                End If

            ElseIf InStr(strLine, "process_alarms ") > 0 Then

                ' The spotting distance is written as shown. The watch tower looting time in the
                ' next branch is computed instead.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panImprovementEffects.numWatchTowerSpottingDistance.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.ImprovementEffects.WatchTowerSpottingDistanceField, Format(panImprovementEffects.numWatchTowerSpottingDistance.Value, "0"))
                End If

            ElseIf InStr(strLine, "process_village_raids ") > 0 Then

                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panImprovementEffects.numWatchTowerAdditionalLootingTime.Enabled Then
                    ' This is Double division: the divider constant over the panel value, times
                    ' 100, rounded by Format. For example, a divider of 100 with a panel value of
                    ' 50 writes 200, and with 200 it writes 50.
                    strLine = UpdateFields(strLine, Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeField, Format(CDbl(Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeDivider) / System.Convert.ToDouble(panImprovementEffects.numWatchTowerAdditionalLootingTime.Value) * 100, "0"))
                End If

            ElseIf InStr(strLine, "decide_run_away_or_not ") > 0 Then

                ' The run-away timer comes from panMisc, which also edits the mercenary
                ' availability line above.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panMisc.numRunAwayTime.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.Misc.RunAwayTimerField, Format(panMisc.numRunAwayTime.Value, "0"))
                End If

            ElseIf InStr(strLine, "party_get_ideal_size ") > 0 Then

                ' Eight AI lord settings edit this returned line. All except the level modifier
                ' are written exactly as the panel shows them.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panAILords.numBasePartySize.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.AILords.BasePartySizeField, Format(panAILords.numBasePartySize.Value, "0"))
                End If
                If panAILords.numBonusSizeForLeader.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.AILords.BonusSizeForLeaderField, Format(panAILords.numBonusSizeForLeader.Value, "0"))
                End If
                If panAILords.numBonusSizeForMarshall.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.AILords.BonusSizeForMarshallField, Format(panAILords.numBonusSizeForMarshall.Value, "0"))
                End If
                If panAILords.numBonusSizeForEachCastle.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.AILords.BonusSizeForEachCastleField, Format(panAILords.numBonusSizeForEachCastle.Value, "0"))
                End If
                If panAILords.numDivider.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.AILords.DividerField, Format(panAILords.numDivider.Value, "0"))
                End If
                If panAILords.numLevelModifier.Enabled Then
                    ' The file holds the panel value plus 80. For example, a level modifier of -20
                    ' is written as 60, and 0 is written as 80.
                    strLine = UpdateFields(strLine, Tweaks.AILords.LevelModifierField, Format(panAILords.numLevelModifier.Value + 80, "0"))
                End If
                If panAILords.numRenownPerTroop.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.AILords.RenownPerTroopField, Format(panAILords.numRenownPerTroop.Value, "0"))
                End If
                If panAILords.numSizePerLeadership.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.AILords.SizePerLeadershipField, Format(panAILords.numSizePerLeadership.Value, "0"))
                End If

            ElseIf InStr(strLine, "village_set_state ") > 0 Then

                ' The looted value is the only edit here. panProsperityVillage also edits the
                ' infestation line and the merchant inventory line.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panProsperityVillage.numLooted.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.ProsperityVillage.LootedField, Format(panProsperityVillage.numLooted.Value, "0"))
                End If

            ElseIf InStr(strLine, "refresh_village_merchant_inventory ") > 0 Then

                ' Two controls edit this line, but three fields can change, because the
                ' gold-per-increase control writes two fields.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panProsperityVillage.numMinimumGold.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.ProsperityVillage.MinimumGoldField, Format(panProsperityVillage.numMinimumGold.Value, "0"))
                End If
                If panProsperityVillage.numGoldPerIncrease.Enabled Then
                    ' Both gold fields always receive the same value from this one control.
                    strLine = UpdateFields(strLine, Tweaks.ProsperityVillage.GoldPerIncreaseField, Format(panProsperityVillage.numGoldPerIncrease.Value, "0"))
                    strLine = UpdateFields(strLine, Tweaks.ProsperityVillage.GoldPerIncreaseRemovedField, Format(panProsperityVillage.numGoldPerIncrease.Value, "0"))
                End If

            ElseIf InStr(strLine, "process_sieges ") > 0 Then

                ' Two prosperity settings edit this line, and only the chance is transformed
                ' before writing.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panProsperityGeneral.numLossUnderSiegeChance.Enabled Then
                    ' Fix truncates 100 divided by the panel value. For example, 30 gives 3.33,
                    ' written as 3, and any value above 100 gives 0. Zero raises
                    ' DivideByZeroException.
                    strLine = UpdateFields(strLine, Tweaks.ProsperityGeneral.LossUnderSiegeChanceField, Format(Fix(100 / panProsperityGeneral.numLossUnderSiegeChance.Value), "0"))
                End If
                ' The loss amount under siege is written as shown, unlike the chance above, which
                ' is inverted and truncated.
                If panProsperityGeneral.numLossUnderSiege.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.ProsperityGeneral.LossUnderSiegeField, Format(panProsperityGeneral.numLossUnderSiege.Value, "0"))
                End If

            ElseIf InStr(strLine, "game_event_simulate_battle ") > 0 Then

                ' A single setting edits this line. When it is disabled, the battle simulation
                ' line is copied as read.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panProsperityGeneral.numConqueredPlayerNotInvolved.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.ProsperityGeneral.ConqueredPlayerNotInvolvedField, Format(panProsperityGeneral.numConqueredPlayerNotInvolved.Value, "0"))
                End If

            ElseIf InStr(strLine, "do_merchant_town_trade ") > 0 Then

                ' The two caravan checks write separate fields and are enabled independently.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panProsperityGeneral.numCaravanCheck1.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.ProsperityGeneral.CaravanCheck1Field, Format(panProsperityGeneral.numCaravanCheck1.Value, "0"))
                End If
                If panProsperityGeneral.numCaravanCheck2.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.ProsperityGeneral.CaravanCheck2Field, Format(panProsperityGeneral.numCaravanCheck2.Value, "0"))
                End If

            ElseIf InStr(strLine, "npc_decision_checklist_take_stand_on_issue ") > 0 Then

                ' Eleven controls edit this line, and several of them write two fields at once.
                ' Disabling a control leaves every field it would have written as read.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panHowFiefsAreAwarded.num1Controversy.Enabled Then
                    ' Each controversy and minimum relationship setting in this branch is written
                    ' to two fields with the same value, so the two copies always match.
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step1ControversyField, Format(panHowFiefsAreAwarded.num1Controversy.Value, "0"))
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step1ControversyField2, Format(panHowFiefsAreAwarded.num1Controversy.Value, "0"))
                End If
                ' The relation assigned to self writes only one field, unlike the step 1
                ' controversy above.
                If panHowFiefsAreAwarded.num1RelationAssignedToSelf.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step1RelationAssignedToSelfField, Format(panHowFiefsAreAwarded.num1RelationAssignedToSelf.Value, "0"))
                End If
                ' Unlike steps 1, 3 and 4, the step 2 controversy writes a single field.
                If panHowFiefsAreAwarded.num2Controversy.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step2ControversyField, Format(panHowFiefsAreAwarded.num2Controversy.Value, "0"))
                End If
                If panHowFiefsAreAwarded.num2RenownPerCenterPoint.Enabled Then
                    ' The divider is fixed at 40 and the multiplier is derived from the panel
                    ' value. For example, 20 gives 40/20*100 = 200, and 30 gives 133.33, truncated
                    ' to 133. Zero raises DivideByZeroException.
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointDividerField, "40")
                    ' Enabled gates both writes, so the fixed divider and the derived multiplier
                    ' always change together.
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointMultiplierField, Format(Fix(40 / panHowFiefsAreAwarded.num2RenownPerCenterPoint.Value * 100), "0"))
                End If
                If panHowFiefsAreAwarded.num3Controversy.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step3ControversyField, Format(panHowFiefsAreAwarded.num3Controversy.Value, "0"))
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step3ControversyField2, Format(panHowFiefsAreAwarded.num3Controversy.Value, "0"))
                End If
                If panHowFiefsAreAwarded.num3MinimumRelationship.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step3MinimumRelationshipField, Format(panHowFiefsAreAwarded.num3MinimumRelationship.Value, "0"))
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step3MinimumRelationshipField2, Format(panHowFiefsAreAwarded.num3MinimumRelationship.Value, "0"))
                End If
                If panHowFiefsAreAwarded.num3RenownPerCenterPoint.Enabled Then
                    ' Here the divider is fixed at 30 and the multiplier is 30 times the value
                    ' divided by 100. Format rounds this result; Fix does not truncate it. For
                    ' example, 40 gives 12 and 50 gives 15.
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointDividerField, "30")
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointMultiplierField, Format(30 * panHowFiefsAreAwarded.num3RenownPerCenterPoint.Value / 100, "0"))
                End If
                If panHowFiefsAreAwarded.num4Controversy.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step4ControversyField, Format(panHowFiefsAreAwarded.num4Controversy.Value, "0"))
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step4ControversyField2, Format(panHowFiefsAreAwarded.num4Controversy.Value, "0"))
                End If
                If panHowFiefsAreAwarded.num4MinimumRelationship.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step4MinimumRelationshipField, Format(panHowFiefsAreAwarded.num4MinimumRelationship.Value, "0"))
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.Step4MinimumRelationshipField2, Format(panHowFiefsAreAwarded.num4MinimumRelationship.Value, "0"))
                End If

                ' The town score and the village/castle score are written as shown. They do not
                ' depend on any of the four steps above.
                If panHowFiefsAreAwarded.numScoreTown.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.ScoreTownField, Format(panHowFiefsAreAwarded.numScoreTown.Value, "0"))
                End If
                If panHowFiefsAreAwarded.numScoreVillageCastle.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.ScoreVillageCastleField, Format(panHowFiefsAreAwarded.numScoreVillageCastle.Value, "0"))
                End If

            ElseIf InStr(strLine, "courtship_event_bride_marry_groom ") > 0 Then

                ' The marriage event takes one value from panRightToRule, through its own field
                ' constant.
                strLine = SkipLinesWrite(objReader, objWriter, strLine, 0)

                If panRightToRule.numGetMarried.Enabled Then
                    strLine = UpdateFields(strLine, Tweaks.RightToRule.GetMarriedField, Format(panRightToRule.numGetMarried.Value, "0"))
                End If

            End If

            ' The line is written whether or not a branch matched. Lines without a key are copied
            ' exactly as read.
            If Not strLine Is Nothing Then objWriter.WriteLine(strLine)
        Loop

        ' Closing the writer flushes its buffer. Without the close, the end of scriptsTEMP.txt
        ' could be missing.
        objReader.Close()
        ' scriptsTEMP.txt is left beside scripts.txt, and nothing in this method copies it over
        ' the source file.
        objWriter.Close()

    End Sub

End Class
