' Scans the module's scripts.txt once, line by line, looking for the header lines of particular
' named scripts. When a header is found, the line returned by SkipLines is checked by comparing
' the count DefineFields reports for index 9999 with an expected number chosen per script, and for
' many scripts also by warbandModule. On a match, the tweak panel controls for that script are
' enabled and values are copied from fixed field positions of that line into the Tweaks settings.
' On a mismatch, most branches disable those controls instead. Where positions depend on the mode,
' they are first stored in the matching ...Field member of Tweaks and then used for the reads, so
' each value and the position it came from are kept together.
Partial Public Class frmMain

    ''' <summary>
    ''' Reads scripts.txt in a single forward pass, with modulePath and warbandModule already set.
    ''' Every matched branch also passes the reader to SkipLines, so the scan carries on from
    ''' wherever the reader stands after that call. A header is recognised only when it is the line
    ''' tested at the top of a loop pass. For a script whose header never turns up, the controls and
    ''' Tweaks values it would set are left as they were before this method ran.
    ''' </summary>
    Public Sub GetSCRIPTSValues()

        ' scriptFieldCount holds the number DefineFields gives for index 9999. checkScriptLine
        ' holds the value it must equal.
        Dim scriptFieldCount As Integer
        ' Set inside each branch before the comparison, either as a literal or per mode, so no
        ' value carries over between branches in a way that matters: each branch assigns it before
        ' comparing.
        Dim checkScriptLine As Integer

        ' One reader is shared by the loop's own ReadLine calls and by every SkipLines call, so
        ' all of them advance the same position in the file.
        Dim fileReader As System.IO.StreamReader
        ' Holds either the line just read and tested for a header or, inside a matched branch, the
        ' line returned by SkipLines; the next loop pass overwrites it with a fresh ReadLine
        ' before any test.
        Dim scriptLine As String

        ' The path is built by plain concatenation onto modulePath, so modulePath must be set
        ' before this runs; File.OpenText raises an exception when the file cannot be opened, and
        ' nothing in this method catches it.
        fileReader = System.IO.File.OpenText(modulePath & "\scripts.txt")


        '---------------------------------------------------
        'mb_warband.exe 1.174
        '---------------------------------------------------
        scriptLine = fileReader.ReadLine

        ' The read just before the loop leaves scriptLine as Nothing only for an empty file, and
        ' then the body never runs. Inside the loop, the next line is read before any test. When
        ' that read reaches the end of the file, InStr gets Nothing and returns 0 for every header
        ' name, so no branch runs and this check ends the loop.
        Do While scriptLine IsNot Nothing

            ' Each pass tests exactly this line against the header names in the order of the
            ' ElseIf chain. Only the first name found is handled, so a line holding two header
            ' names is handled by the earlier branch alone.
            scriptLine = fileReader.ReadLine

            'party size and wages
            If InStr(scriptLine, "game_get_party_companion_limit ") > 0 Then
                ' From here on scriptLine is the line returned by SkipLines with a count of 0, not
                ' the header line, and every DefineFields call in this branch reads from it; every
                ' branch below opens the same way.
                scriptLine = SkipLines(fileReader, 0)
                ' The party-size line is checked against 52 whatever warbandModule holds, unlike
                ' most branches below, which choose a different expected count per mode.
                checkScriptLine = 52 'counts ends of lines                
                ' Only this call's result is converted to Integer for the comparison; the field
                ' reads below assign DefineFields results to the Tweaks members directly.
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                ' An exact match is required. A count of 51 or 53 takes the Else branch, so the
                ' three spinners are disabled and the Tweaks party-size values keep whatever they
                ' already held.
                If scriptFieldCount = checkScriptLine Then
                    panPartySize.numBasePartySize.Enabled = True
                    panPartySize.numSizePerLeadership.Enabled = True
                    panPartySize.numRenownPerTroop.Enabled = True
                    ' Positions 9, 23 and 41 are literal and the same for both modes. They are
                    ' read only after the count has matched, so a line of a different length never
                    ' supplies values from these positions.
                    Tweaks.PartySize.BasePartySize = DefineFields(scriptLine, 9)
                    Tweaks.PartySize.BonusForLeadership = DefineFields(scriptLine, 23)
                    Tweaks.PartySize.RenownForMoreTroops = DefineFields(scriptLine, 41)
                Else
                    ' Disabling the spinners keeps the user from editing values that were not read
                    ' from this file, since the Tweaks members were not updated on this path.
                    panPartySize.numBasePartySize.Enabled = False
                    panPartySize.numSizePerLeadership.Enabled = False
                    panPartySize.numRenownPerTroop.Enabled = False
                End If

                'party morale
            ElseIf InStr(scriptLine, "get_player_party_morale_values ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)
                ' Both the expected count and the positions depend on the mode. Outside Warband
                ' the line must count 166 and leadership morale sits at 57. In Warband it must
                ' count 202, leadership moves to 79, and a separate king value is taken from 72.
                ' The heroes value stays at 28 in both.
                If warbandModule = False Then
                    checkScriptLine = 166 'counts ends of lines
                    ' The positions are stored in Tweaks before the count check, so they are
                    ' updated even when the count does not match and no values are read.
                    Tweaks.PartyMorale.MoraleFromLeadershipField = 57
                    Tweaks.PartyMorale.MoraleNegatedByHeroesField = 28
                Else
                    checkScriptLine = 202 'counts ends of lines
                    Tweaks.PartyMorale.MoraleFromLeadershipField = 79
                    Tweaks.PartyMorale.MoraleFromLeadershipKingField = 72
                    Tweaks.PartyMorale.MoraleNegatedByHeroesField = 28
                End If
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                ' This branch has no Else, so when the count differs the morale spinners keep
                ' whatever Enabled state they already had.
                If scriptFieldCount = checkScriptLine Then
                    panPartySize.numMoralePerLeadershipNotKing.Enabled = True
                    panPartySize.numMoraleLostPerHero.Enabled = True
                    Tweaks.PartyMorale.MoraleNegatedByHeroes = DefineFields(scriptLine, Tweaks.PartyMorale.MoraleNegatedByHeroesField)
                    Tweaks.PartyMorale.MoraleFromLeadership = DefineFields(scriptLine, Tweaks.PartyMorale.MoraleFromLeadershipField)
                    ' The king value and its spinner are handled only in Warband mode. Outside it,
                    ' MoraleFromLeadershipKingField is not assigned here and the king spinner is
                    ' neither enabled nor disabled by this branch.
                    If warbandModule = True Then
                        panPartySize.numMoralePerLeadershipKing.Enabled = True
                        Tweaks.PartyMorale.MoraleFromLeadershipKing = DefineFields(scriptLine, Tweaks.PartyMorale.MoraleFromLeadershipKingField)
                    End If
                End If

                'Quests

            ElseIf InStr(scriptLine, "get_random_quest ") > 0 Or InStr(scriptLine, "get_quest ") > 0 Then
                ' Or evaluates both InStr calls, and the branch runs when either script name
                ' followed by a space appears anywhere on the header line.
                scriptLine = SkipLines(fileReader, 0)

                ' The quest line is the longest checked by count: 3019 outside Warband and 3532 in
                ' Warband, and every quest position moves between modes. The three village repeat
                ' timers sit 45 apart in both layouts: 262, 307 and 352 outside Warband, and 563,
                ' 608 and 653 inside, an offset of 301. Later positions move by other amounts, for
                ' example deliver-wine from 509 to 810 (301) but deal-with-looters from 806 to
                ' 1151 (345), so each position must be listed separately.
                If warbandModule = False Then                    
                    checkScriptLine = 3019 'counts ends of lines
                    Tweaks.QuestRepeatTimersVillage.GrainDeliveryField = 262
                    Tweaks.QuestRepeatTimersVillage.CattleDeliveryField = 307
                    Tweaks.QuestRepeatTimersVillage.TrainVillagersField = 352

                    Tweaks.QuestsMayor.DeliverWineToTownField = 509
                    Tweaks.QuestsMayor.TroublesomeBanditsField = 552
                    Tweaks.QuestsMayor.KidnappedGirlField = 620
                    Tweaks.QuestsMayor.MoveCattleField = 676
                    Tweaks.QuestsMayor.PersuadePeaceField = 747
                    Tweaks.QuestsMayor.DealWithLootersField = 806
                    Tweaks.QuestsMayor.DealWithNightBanditsField = 843

                    ' The lady quest positions are not listed in file order: rescue-lord at 916
                    ' comes before 991 and 1064. Each value is read by its own index, so the order
                    ' of these assignments does not affect the result.
                    Tweaks.QuestsLady.DeliverMessageToPrisonerLordField = 991
                    Tweaks.QuestsLady.DuelForLadyField = 1064
                    Tweaks.QuestsLady.RescueLordField = 916

                    ' The lord quest positions range from 1174 (lend-surgeon) to 2889
                    ' (capture-prisoners) in this layout, all below the expected count of 3019.
                    Tweaks.QuestsLord.BringBackSerfsField = 2052
                    Tweaks.QuestsLord.CaptureEnemyLordField = 2240
                    Tweaks.QuestsLord.CapturePrisonersField = 2889
                    Tweaks.QuestsLord.CollectDebtField = 2529
                    Tweaks.QuestsLord.CollectTaxesField = 1825
                    Tweaks.QuestsLord.EscortLadyField = 1504
                    Tweaks.QuestsLord.FollowSpyField = 2173
                    Tweaks.QuestsLord.HuntDownFugitiveField = 1864
                    Tweaks.QuestsLord.IncriminateCommanderField = 2795
                    Tweaks.QuestsLord.KillMerchantField = 1928
                    Tweaks.QuestsLord.LendCompanionField = 2457
                    Tweaks.QuestsLord.LendSurgeonField = 1174
                    Tweaks.QuestsLord.MeetSpyField = 1262
                    Tweaks.QuestsLord.RaidCaravanField = 1334
                    Tweaks.QuestsLord.TrainTroopsField = 1770
                Else                    
                    ' The Warband layout also has a deliver-message position, 1857, which lies
                    ' between raid-caravan at 1786 and escort-lady at 1978.
                    checkScriptLine = 3532 'counts ends of lines

                    Tweaks.QuestRepeatTimersVillage.GrainDeliveryField = 563
                    Tweaks.QuestRepeatTimersVillage.CattleDeliveryField = 608
                    Tweaks.QuestRepeatTimersVillage.TrainVillagersField = 653

                    Tweaks.QuestsMayor.DeliverWineToTownField = 810
                    Tweaks.QuestsMayor.TroublesomeBanditsField = 853
                    Tweaks.QuestsMayor.KidnappedGirlField = 925
                    Tweaks.QuestsMayor.MoveCattleField = 981
                    Tweaks.QuestsMayor.PersuadePeaceField = 1092
                    Tweaks.QuestsMayor.DealWithLootersField = 1151
                    Tweaks.QuestsMayor.DealWithNightBanditsField = 1188

                    Tweaks.QuestsLady.DeliverMessageToPrisonerLordField = 1422
                    Tweaks.QuestsLady.DuelForLadyField = 1500
                    Tweaks.QuestsLady.RescueLordField = 1339

                    Tweaks.QuestsLord.BringBackSerfsField = 2534
                    Tweaks.QuestsLord.CaptureEnemyLordField = 2730
                    Tweaks.QuestsLord.CapturePrisonersField = 3401
                    Tweaks.QuestsLord.CollectDebtField = 3033
                    Tweaks.QuestsLord.CollectTaxesField = 2303
                    Tweaks.QuestsLord.DeliverMessageField = 1857
                    Tweaks.QuestsLord.EscortLadyField = 1978
                    Tweaks.QuestsLord.FollowSpyField = 2663
                    Tweaks.QuestsLord.HuntDownFugitiveField = 2342
                    Tweaks.QuestsLord.IncriminateCommanderField = 3303
                    Tweaks.QuestsLord.KillMerchantField = 2410
                    Tweaks.QuestsLord.LendCompanionField = 2957
                    Tweaks.QuestsLord.LendSurgeonField = 1610
                    Tweaks.QuestsLord.MeetSpyField = 1706
                    Tweaks.QuestsLord.RaidCaravanField = 1786
                    Tweaks.QuestsLord.TrainTroopsField = 2244
                End If

                ' The count is taken only after all positions for the current mode are set, but
                ' the positions are not used unless this count matches.
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                ' On a match, every quest spinner in the village, mayor, lady and lord panels is
                ' enabled together, with the deliver-message spinner enabled only in Warband mode.
                ' A single differing count disables the whole set in the Else branch.
                If scriptFieldCount = checkScriptLine Then
                    panQuestsVillage.numIntervalDeliverCattle.Enabled = True
                    panQuestsVillage.numIntervalDeliverGrain.Enabled = True
                    panQuestsVillage.numIntervalTrainVillagers.Enabled = True

                    panQuestsMayor.numDealWithLooters.Enabled = True
                    panQuestsMayor.numDealWithNightBandits.Enabled = True
                    panQuestsMayor.numDeliverWineToTown.Enabled = True
                    panQuestsMayor.numKidnappedGirl.Enabled = True
                    panQuestsMayor.numMoveCattle.Enabled = True
                    panQuestsMayor.numPersuadePeace.Enabled = True
                    panQuestsMayor.numTroublesomeBandits.Enabled = True

                    panQuestsLady.numDeliverMessageToPrisonerLord.Enabled = True
                    panQuestsLady.numDuelForLady.Enabled = True
                    panQuestsLady.numRescueLord.Enabled = True

                    panQuestsLord.numBringBackSerfs.Enabled = True
                    panQuestsLord.numCaptureEnemyLord.Enabled = True
                    panQuestsLord.numCapturePrisoners.Enabled = True
                    panQuestsLord.numCollectDebt.Enabled = True
                    panQuestsLord.numCollectTaxes.Enabled = True
                    If warbandModule = True Then
                        panQuestsLord.numDeliverMessage.Enabled = True
                    End If
                    panQuestsLord.numEscortLady.Enabled = True
                    panQuestsLord.numFollowSpy.Enabled = True
                    panQuestsLord.numHuntDownFugitive.Enabled = True
                    panQuestsLord.numIncriminateCommander.Enabled = True
                    panQuestsLord.numKillMerchant.Enabled = True
                    panQuestsLord.numLendCompanion.Enabled = True
                    panQuestsLord.numLendSurgeon.Enabled = True
                    panQuestsLord.numMeetSpy.Enabled = True
                    panQuestsLord.numRaidCaravan.Enabled = True
                    panQuestsLord.numTrainTroops.Enabled = True

                    ' Each value is fetched by the position member set earlier in this branch, so
                    ' a new quest needs its position set in both mode blocks above as well as a
                    ' read here.
                    Tweaks.QuestRepeatTimersVillage.GrainDelivery = DefineFields(scriptLine, Tweaks.QuestRepeatTimersVillage.GrainDeliveryField)
                    Tweaks.QuestRepeatTimersVillage.CattleDelivery = DefineFields(scriptLine, Tweaks.QuestRepeatTimersVillage.CattleDeliveryField)
                    Tweaks.QuestRepeatTimersVillage.TrainVillagers = DefineFields(scriptLine, Tweaks.QuestRepeatTimersVillage.TrainVillagersField)

                    Tweaks.QuestsMayor.DeliverWineToTown = DefineFields(scriptLine, Tweaks.QuestsMayor.DeliverWineToTownField)
                    Tweaks.QuestsMayor.TroublesomeBandits = DefineFields(scriptLine, Tweaks.QuestsMayor.TroublesomeBanditsField)
                    Tweaks.QuestsMayor.KidnappedGirl = DefineFields(scriptLine, Tweaks.QuestsMayor.KidnappedGirlField)
                    Tweaks.QuestsMayor.MoveCattle = DefineFields(scriptLine, Tweaks.QuestsMayor.MoveCattleField)
                    Tweaks.QuestsMayor.PersuadePeace = DefineFields(scriptLine, Tweaks.QuestsMayor.PersuadePeaceField)
                    Tweaks.QuestsMayor.DealWithLooters = DefineFields(scriptLine, Tweaks.QuestsMayor.DealWithLootersField)
                    Tweaks.QuestsMayor.DealWithNightBandits = DefineFields(scriptLine, Tweaks.QuestsMayor.DealWithNightBanditsField)

                    Tweaks.QuestsLady.DeliverMessageToPrisonerLord = DefineFields(scriptLine, Tweaks.QuestsLady.DeliverMessageToPrisonerLordField)
                    Tweaks.QuestsLady.DuelForLady = DefineFields(scriptLine, Tweaks.QuestsLady.DuelForLadyField)
                    Tweaks.QuestsLady.RescueLord = DefineFields(scriptLine, Tweaks.QuestsLady.RescueLordField)

                    Tweaks.QuestsLord.BringBackSerfs = DefineFields(scriptLine, Tweaks.QuestsLord.BringBackSerfsField)
                    Tweaks.QuestsLord.CaptureEnemyLord = DefineFields(scriptLine, Tweaks.QuestsLord.CaptureEnemyLordField)
                    Tweaks.QuestsLord.CapturePrisoners = DefineFields(scriptLine, Tweaks.QuestsLord.CapturePrisonersField)
                    Tweaks.QuestsLord.CollectDebt = DefineFields(scriptLine, Tweaks.QuestsLord.CollectDebtField)
                    Tweaks.QuestsLord.CollectTaxes = DefineFields(scriptLine, Tweaks.QuestsLord.CollectTaxesField)
                    Tweaks.QuestsLord.DealWithBanditsAtVillage = DefineFields(scriptLine, Tweaks.QuestsLord.DealWithBanditsAtVillageField)
                    Tweaks.QuestsLord.DeliverMessage = DefineFields(scriptLine, Tweaks.QuestsLord.DeliverMessageField)
                    Tweaks.QuestsLord.DeliverMessageEnemyLord = DefineFields(scriptLine, Tweaks.QuestsLord.DeliverMessageEnemyLordField)
                    Tweaks.QuestsLord.EscortLady = DefineFields(scriptLine, Tweaks.QuestsLord.EscortLadyField)
                    Tweaks.QuestsLord.FollowSpy = DefineFields(scriptLine, Tweaks.QuestsLord.FollowSpyField)
                    Tweaks.QuestsLord.HuntDownFugitive = DefineFields(scriptLine, Tweaks.QuestsLord.HuntDownFugitiveField)
                    Tweaks.QuestsLord.IncriminateCommander = DefineFields(scriptLine, Tweaks.QuestsLord.IncriminateCommanderField)
                    Tweaks.QuestsLord.KillMerchant = DefineFields(scriptLine, Tweaks.QuestsLord.KillMerchantField)
                    Tweaks.QuestsLord.LendCompanion = DefineFields(scriptLine, Tweaks.QuestsLord.LendCompanionField)
                    Tweaks.QuestsLord.LendSurgeon = DefineFields(scriptLine, Tweaks.QuestsLord.LendSurgeonField)
                    Tweaks.QuestsLord.MeetSpy = DefineFields(scriptLine, Tweaks.QuestsLord.MeetSpyField)
                    Tweaks.QuestsLord.RaidCaravan = DefineFields(scriptLine, Tweaks.QuestsLord.RaidCaravanField)
                    Tweaks.QuestsLord.TrainTroops = DefineFields(scriptLine, Tweaks.QuestsLord.TrainTroopsField)

                Else
                    ' The Else disables every quest spinner in both modes, numDeliverMessage
                    ' included, even though the match branch enables that one only in Warband
                    ' mode.
                    panQuestsVillage.numIntervalDeliverCattle.Enabled = False
                    panQuestsVillage.numIntervalDeliverGrain.Enabled = False
                    panQuestsVillage.numIntervalTrainVillagers.Enabled = False

                    panQuestsMayor.numDealWithLooters.Enabled = False
                    panQuestsMayor.numDealWithNightBandits.Enabled = False
                    panQuestsMayor.numDeliverWineToTown.Enabled = False
                    panQuestsMayor.numKidnappedGirl.Enabled = False
                    panQuestsMayor.numMoveCattle.Enabled = False
                    panQuestsMayor.numPersuadePeace.Enabled = False
                    panQuestsMayor.numTroublesomeBandits.Enabled = False

                    panQuestsLady.numDeliverMessageToPrisonerLord.Enabled = False
                    panQuestsLady.numDuelForLady.Enabled = False
                    panQuestsLady.numRescueLord.Enabled = False

                    panQuestsLord.numBringBackSerfs.Enabled = False
                    panQuestsLord.numCaptureEnemyLord.Enabled = False
                    panQuestsLord.numCapturePrisoners.Enabled = False
                    panQuestsLord.numCollectDebt.Enabled = False
                    panQuestsLord.numCollectTaxes.Enabled = False
                    panQuestsLord.numDeliverMessage.Enabled = False
                    panQuestsLord.numEscortLady.Enabled = False
                    panQuestsLord.numFollowSpy.Enabled = False
                    panQuestsLord.numHuntDownFugitive.Enabled = False
                    panQuestsLord.numIncriminateCommander.Enabled = False
                    panQuestsLord.numKillMerchant.Enabled = False
                    panQuestsLord.numLendCompanion.Enabled = False
                    panQuestsLord.numLendSurgeon.Enabled = False
                    panQuestsLord.numMeetSpy.Enabled = False
                    panQuestsLord.numRaidCaravan.Enabled = False
                    panQuestsLord.numTrainTroops.Enabled = False

                End If

                'Enemy lord escaping and capture

            ElseIf InStr(scriptLine, "cf_check_hero_can_escape_from_player ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)

                ' Expected counts are 42 outside Warband and 95 in Warband. The escape chance is
                ' read from literal position 42 or 75, not through a ...Field member of Tweaks.
                If warbandModule = False Then
                    checkScriptLine = 42 'counts ends of lines
                Else
                    checkScriptLine = 95 'counts ends of lines
                End If

                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    ' Only one spinner depends on this line, and it is enabled before the value is
                    ' read. Both steps sit under the same count check.
                    panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Enabled = True
                    If warbandModule = False Then
                        Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceAfterBattle = DefineFields(scriptLine, 42)
                    Else
                        Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceAfterBattle = DefineFields(scriptLine, 75)
                    End If

                Else
                    panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Enabled = False

                End If

                'Troop recruitment

            ElseIf InStr(scriptLine, "update_volunteer_troops_in_village ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)

                ' Both modes set identical values here (count 142, positions 29 and 43), so
                ' warbandModule does not change the outcome of this branch.
                If warbandModule = False Then
                    checkScriptLine = 142 'counts ends of lines
                    Tweaks.TroopRecruitment.RelationPerTierField = 29
                    Tweaks.TroopRecruitment.ChanceOfGettingHigherTierField = 43
                Else
                    checkScriptLine = 142 'counts ends of lines
                    Tweaks.TroopRecruitment.RelationPerTierField = 29
                    Tweaks.TroopRecruitment.ChanceOfGettingHigherTierField = 43
                End If

                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                ' On a match, eight controls are enabled and seven values are read: five from
                ' literal positions 84, 90, 98, 102 and 131, and two from the stored tier
                ' positions 29 and 43. There is no Else, so a differing count leaves the
                ' recruitment controls as they were.
                If scriptFieldCount = checkScriptLine Then
                    panTroopRecruitment.numLargeRecruitmentAdd.Enabled = True
                    panTroopRecruitment.numLargeRecruitmentDivider.Enabled = True
                    panTroopRecruitment.numMaxTroopsSmallRecruitment.Enabled = True
                    panTroopRecruitment.numMinRelationForLargeRecruitment.Enabled = True
                    panTroopRecruitment.numMinTroopRecruitment.Enabled = True
                    panTroopRecruitment.numSetVillageRelation.Enabled = True
                    panTroopRecruitment.numRelationPerTier.Enabled = True
                    panTroopRecruitment.numChanceOfGettingHigherTier.Enabled = True

                    ' The reads take positions in the order 90, 84, 131, 98, 102. Each read is
                    ' independent, so this order has no effect.
                    Tweaks.TroopRecruitment.MinRelationForLargeRecruitment = DefineFields(scriptLine, 90)
                    Tweaks.TroopRecruitment.MaxTroopsSmallRecruitment = DefineFields(scriptLine, 84)
                    Tweaks.TroopRecruitment.MinTroops = DefineFields(scriptLine, 131)
                    Tweaks.TroopRecruitment.LargeRecruitmentDivider = DefineFields(scriptLine, 98)
                    Tweaks.TroopRecruitment.LargeRecruitmentAdd = DefineFields(scriptLine, 102)
                    Tweaks.TroopRecruitment.RelationPerTier = DefineFields(scriptLine, Tweaks.TroopRecruitment.RelationPerTierField)
                    Tweaks.TroopRecruitment.ChanceOfGettingHigherTier = DefineFields(scriptLine, Tweaks.TroopRecruitment.ChanceOfGettingHigherTierField)

                End If

                'prisoners

            ElseIf InStr(scriptLine, "game_get_party_prisoner_limit ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)
                ' Count 26 and position 19 apply in both modes. Neither this branch nor the
                ' prisoner-price branch that follows consults warbandModule.
                checkScriptLine = 26 'number of + statements
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panPrisoners.numPrisonersPerLeadership.Enabled = True
                    Tweaks.Prisoners.PrisonersPerLeadership = DefineFields(scriptLine, 19)
                Else
                    panPrisoners.numPrisonersPerLeadership.Enabled = False
                End If

            ElseIf InStr(scriptLine, "game_get_prisoner_price ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)
                ' The prisoner-price line must count 40, and the sell value comes from position 8
                ' in both modes.
                checkScriptLine = 40 'number of  statements
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panPrisoners.numPrisonerSellValue.Enabled = True
                    Tweaks.Prisoners.PrisonerSellValue = DefineFields(scriptLine, 8)
                Else
                    panPrisoners.numPrisonerSellValue.Enabled = False
                End If


            ElseIf InStr(scriptLine, "game_start ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)
                ' game_start has the larger expected count outside Warband, 5087 against 2940. The
                ' companion-interaction value moves from position 847 there to 131 in Warband, and
                ' the control toggled is a checkbox rather than a spinner.
                If warbandModule = False Then
                    checkScriptLine = 5087 'number of  statements
                Else
                    checkScriptLine = 2940 'number of  statements
                End If

                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panPartySize.chkDisableCompanionInteraction.Enabled = True
                    If warbandModule = False Then
                        Tweaks.PartyMorale.DisableCompanionInteraction = DefineFields(scriptLine, 847)
                    Else
                        Tweaks.PartyMorale.DisableCompanionInteraction = DefineFields(scriptLine, 131)
                    End If
                Else
                    panPartySize.chkDisableCompanionInteraction.Enabled = False
                End If

            ElseIf InStr(scriptLine, "spawn_bandits ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)
                ' The bandit line supplies five party counts outside Warband (count 252) and seven
                ' in Warband (count 674), where desert and tundra are added.
                If warbandModule = False Then
                    checkScriptLine = 252 'number of  statements
                Else
                    checkScriptLine = 674 'number of  statements
                End If

                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panPartySizeBandits.numForestBanditsParties.Enabled = True
                    panPartySizeBandits.numLootersParties.Enabled = True
                    panPartySizeBandits.numMountainBanditsParties.Enabled = True
                    panPartySizeBandits.numSeaRaidersParties.Enabled = True
                    panPartySizeBandits.numSteppeBanditsParties.Enabled = True
                    ' Outside Warband the positions are 14, 38, 62, 86 and 110, for mountain,
                    ' forest, sea, steppe and looters, each 24 apart. In Warband they run 85, 112,
                    ' 139, 166, 193, 220 and 247, each 27 apart, for mountain, forest, sea,
                    ' steppe, tundra, desert and looters.
                    If warbandModule = False Then
                        Tweaks.BanditPartySizes.ForestBanditsParties = DefineFields(scriptLine, 38)
                        Tweaks.BanditPartySizes.LootersParties = DefineFields(scriptLine, 110)
                        Tweaks.BanditPartySizes.MountainBanditsParties = DefineFields(scriptLine, 14)
                        Tweaks.BanditPartySizes.SeaRaidersParties = DefineFields(scriptLine, 62)
                        Tweaks.BanditPartySizes.SteppeBanditsParties = DefineFields(scriptLine, 86)
                    Else
                        panPartySizeBandits.numDesertBanditsParties.Enabled = True
                        panPartySizeBandits.numTundraBanditsParties.Enabled = True
                        Tweaks.BanditPartySizes.DesertBanditsParties = DefineFields(scriptLine, 220)
                        Tweaks.BanditPartySizes.ForestBanditsParties = DefineFields(scriptLine, 112)
                        Tweaks.BanditPartySizes.LootersParties = DefineFields(scriptLine, 247)
                        Tweaks.BanditPartySizes.MountainBanditsParties = DefineFields(scriptLine, 85)
                        Tweaks.BanditPartySizes.SeaRaidersParties = DefineFields(scriptLine, 139)
                        Tweaks.BanditPartySizes.SteppeBanditsParties = DefineFields(scriptLine, 166)
                        Tweaks.BanditPartySizes.TundraBanditsParties = DefineFields(scriptLine, 193)
                    End If
                Else
                    ' The Else disables all seven bandit spinners in both modes, desert and tundra
                    ' included, while the match branch enables those two only in Warband mode.
                    panPartySizeBandits.numDesertBanditsParties.Enabled = False
                    panPartySizeBandits.numForestBanditsParties.Enabled = False
                    panPartySizeBandits.numLootersParties.Enabled = False
                    panPartySizeBandits.numMountainBanditsParties.Enabled = False
                    panPartySizeBandits.numSeaRaidersParties.Enabled = False
                    panPartySizeBandits.numSteppeBanditsParties.Enabled = False
                    panPartySizeBandits.numTundraBanditsParties.Enabled = False
                End If

            ElseIf InStr(scriptLine, "offer_ransom_amount_to_player_for_prisoners_in_party ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)
                ' Outside Warband the line must count 86 and the lord ransom chance is at position
                ' 55. In Warband it must count 91 and the chance is at 60, so both numbers are 5
                ' higher.
                If warbandModule = False Then
                    checkScriptLine = 86 'number of  statements
                Else
                    checkScriptLine = 91 'number of  statements
                End If
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panPrisoners.numPrisonerLordRansomChance.Enabled = True
                    If warbandModule = False Then
                        Tweaks.Prisoners.PrisonerLordRansomChance = DefineFields(scriptLine, 55)
                    Else
                        Tweaks.Prisoners.PrisonerLordRansomChance = DefineFields(scriptLine, 60)
                    End If
                Else
                    panPrisoners.numPrisonerLordRansomChance.Enabled = False
                End If

                'Wages

            ElseIf InStr(scriptLine, "game_get_troop_wage ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)
                ' Both modes expect 148, so this branch behaves the same either way.
                If warbandModule = False Then
                    checkScriptLine = 148 'counts ends of lines
                Else
                    checkScriptLine = 148 'counts ends of lines
                End If
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                ' Six spinners cover seven values. The mercenary and mounted adjustments are each
                ' a multiplier and divider pair 4 positions apart (78 and 82, 61 and 65), and the
                ' base divider, companion multiplier and leadership reduction are at 50, 95 and
                ' 106. The garrison spinner is enabled here, but its value is read in the
                ' calculate_player_faction_wage branch.
                If scriptFieldCount = checkScriptLine Then

                    panTroopWages.numBaseWageModifier.Enabled = True
                    panTroopWages.numCompanionMultiplier.Enabled = True
                    panTroopWages.numGarrisonDivider.Enabled = True
                    panTroopWages.numMercenaryModifier.Enabled = True
                    panTroopWages.numMountedModifier.Enabled = True
                    panTroopWages.numReductionPerLeadership.Enabled = True
                    Tweaks.TroopWages.BaseWageDivider = DefineFields(scriptLine, 50)
                    Tweaks.TroopWages.CompanionMultiplier = DefineFields(scriptLine, 95)
                    Tweaks.TroopWages.MercenaryDivider = DefineFields(scriptLine, 82)
                    Tweaks.TroopWages.MercenaryMultiplier = DefineFields(scriptLine, 78)
                    Tweaks.TroopWages.MountedDivider = DefineFields(scriptLine, 65)
                    Tweaks.TroopWages.MountedMuliplier = DefineFields(scriptLine, 61)
                    Tweaks.TroopWages.ReductionPerLeadership = DefineFields(scriptLine, 106)

                Else
                    ' The Else disables five spinners and leaves numGarrisonDivider alone. That
                    ' spinner is also enabled or disabled by the calculate_player_faction_wage
                    ' branch, so its final state is set by whichever of the two branches runs
                    ' last.
                    panTroopWages.numBaseWageModifier.Enabled = False
                    panTroopWages.numCompanionMultiplier.Enabled = False
                    panTroopWages.numMercenaryModifier.Enabled = False
                    panTroopWages.numMountedModifier.Enabled = False
                    panTroopWages.numReductionPerLeadership.Enabled = False
                End If

            ElseIf InStr(scriptLine, "calculate_player_faction_wage ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)
                If warbandModule = False Then
                    ' The faction wage line counts 123 in both modes, and the garrison divider
                    ' comes from position 105.
                    checkScriptLine = 123 'counts ends of lines
                Else
                    checkScriptLine = 123 'counts ends of lines
                End If
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panTroopWages.numGarrisonDivider.Enabled = True
                    Tweaks.TroopWages.GarrisonDivider = DefineFields(scriptLine, 105)
                Else
                    panTroopWages.numGarrisonDivider.Enabled = False
                End If

            ElseIf InStr(scriptLine, "give_center_to_lord ") > 0 Then 'assigning fiefs / Honor quests
                scriptLine = SkipLines(fileReader, 0)
                ' One layout serves both modes, and warbandModule is not consulted. The multiplier
                ' positions rise in steps of 11 (421, 432, 443, 454), the 32-plus multiplier is 6
                ' further on at 460, and the relation gain comes before them at 406.
                Tweaks.AssigningFiefs.Multiplier1_3Field = 421
                Tweaks.AssigningFiefs.Multiplier16_31Field = 454
                Tweaks.AssigningFiefs.Multiplier32PlusField = 460
                Tweaks.AssigningFiefs.Multiplier4_7Field = 432
                Tweaks.AssigningFiefs.Multiplier8_15Field = 443
                Tweaks.AssigningFiefs.RelationGainedField = 406

                ' The expected count of 611 leaves the last position read, 460, well inside the
                ' line.
                checkScriptLine = 611 'counts script lines

                    scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                    ' There is no Else here, so a differing count leaves the fief spinners in
                    ' whatever Enabled state they already had.
                    If scriptFieldCount = checkScriptLine Then
                        panAssigningFiefs.numRelationGained.Enabled = True
                        panAssigningFiefs.numMultiplier1_3.Enabled = True
                        panAssigningFiefs.numMultiplier16_31.Enabled = True
                        panAssigningFiefs.numMultiplier32Plus.Enabled = True
                        panAssigningFiefs.numMultiplier4_7.Enabled = True
                        panAssigningFiefs.numMultiplier8_15.Enabled = True

                        Tweaks.AssigningFiefs.RelationGained = DefineFields(scriptLine, Tweaks.AssigningFiefs.RelationGainedField)
                        Tweaks.AssigningFiefs.Multiplier1_3 = DefineFields(scriptLine, Tweaks.AssigningFiefs.Multiplier1_3Field)
                        Tweaks.AssigningFiefs.Multiplier4_7 = DefineFields(scriptLine, Tweaks.AssigningFiefs.Multiplier4_7Field)
                        Tweaks.AssigningFiefs.Multiplier8_15 = DefineFields(scriptLine, Tweaks.AssigningFiefs.Multiplier8_15Field)
                        Tweaks.AssigningFiefs.Multiplier16_31 = DefineFields(scriptLine, Tweaks.AssigningFiefs.Multiplier16_31Field)
                        Tweaks.AssigningFiefs.Multiplier32Plus = DefineFields(scriptLine, Tweaks.AssigningFiefs.Multiplier32PlusField)

                    End If


            ElseIf InStr(scriptLine, "update_mercenary_units_of_towns ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)

                ' The mercenary minimum and maximum sit in adjacent positions, 20 and 21, on a
                ' line that must count 28 in both modes.
                Tweaks.Misc.MercenariesAvailableMinField = 20
                Tweaks.Misc.MercenariesAvailableMaxField = 21

                checkScriptLine = 28 'counts script lines

                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then

                    panMisc.numMercenariesAvailableMin.Enabled = True
                    panMisc.numMercenariesAvailableMax.Enabled = True
                    Tweaks.Misc.MercenariesAvailableMin = DefineFields(scriptLine, Tweaks.Misc.MercenariesAvailableMinField)
                    Tweaks.Misc.MercenariesAvailableMax = DefineFields(scriptLine, Tweaks.Misc.MercenariesAvailableMaxField)
                Else
                    panMisc.numMercenariesAvailableMin.Enabled = False
                    panMisc.numMercenariesAvailableMax.Enabled = False
                End If

            ElseIf InStr(scriptLine, "event_kingdom_make_peace_with_kingdom ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)

                ' The make-peace value at position 170 lies near the end of a line that must count
                ' 172 in both modes.
                Tweaks.RightToRule.MakePeaceField = 170

                checkScriptLine = 172 'counts script lines

                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panRightToRule.numMakePeace.Enabled = True
                    Tweaks.RightToRule.MakePeace = DefineFields(scriptLine, Tweaks.RightToRule.MakePeaceField)
                Else
                    panRightToRule.numMakePeace.Enabled = False
                End If
            ElseIf InStr(scriptLine, "abort_quest ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)

                ' Outside Warband the expected count and both positions are 0, so these spinners
                ' are enabled only when DefineFields reports a count of 0 for this line. In
                ' Warband the line must count 889, and the values come from 685 and 642.
                If warbandModule = False Then
                    Tweaks.RightToRule.ResolveDisputeAbortedField = 0
                    Tweaks.HonorQuests.JoinFactionField = 0
                    checkScriptLine = 0
                Else
                    Tweaks.RightToRule.ResolveDisputeAbortedField = 685
                    Tweaks.HonorQuests.JoinFactionField = 642
                    checkScriptLine = 889 'counts script lines
                End If

                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                ' One line feeds two panels, right-to-rule and honor quests, so both of their
                ' spinners rise or fall together on this single count.
                If scriptFieldCount = checkScriptLine Then
                    panRightToRule.numResolveDisputeAborted.Enabled = True
                    panHonorQuests.numJoinFaction.Enabled = True

                    Tweaks.RightToRule.ResolveDisputeAborted = DefineFields(scriptLine, Tweaks.RightToRule.ResolveDisputeAbortedField)
                    Tweaks.HonorQuests.JoinFaction = DefineFields(scriptLine, Tweaks.HonorQuests.JoinFactionField)
                Else
                    panRightToRule.numResolveDisputeAborted.Enabled = False
                    panHonorQuests.numJoinFaction.Enabled = False
                End If

                'Sieges siege tower

            ElseIf InStr(scriptLine, "cf_siege_assign_men_to_belfry ") > 0 Then

                scriptLine = SkipLines(fileReader, 0)

                ' The siege tower speed multiplier sits at 240 on a line counted 709 outside
                ' Warband, and at 237 on a line counted 631 in Warband.
                If warbandModule = False Then
                    checkScriptLine = 709 'counts script lines
                    Tweaks.Sieges.SiegeTowerSpeedMultiplierField = 240
                Else
                    checkScriptLine = 631 'counts script lines
                    Tweaks.Sieges.SiegeTowerSpeedMultiplierField = 237
                End If

                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))

                If scriptFieldCount = checkScriptLine Then
                    panSieges.numSiegeTowerSpeedMultiplier.Enabled = True
                    Tweaks.Sieges.SiegeTowerSpeedMultiplier = DefineFields(scriptLine, Tweaks.Sieges.SiegeTowerSpeedMultiplierField)
                Else
                    panSieges.numSiegeTowerSpeedMultiplier.Enabled = False
                End If

            ElseIf InStr(scriptLine, "activate_player_faction ") > 0 And InStr(scriptLine, "deactivate_player_faction ") <= 0 Then
                ' The header test rejects lines containing deactivate_player_faction, because that
                ' name contains activate_player_faction followed by a space and would otherwise
                ' match. And evaluates both InStr calls.
                scriptLine = SkipLines(fileReader, 0)
                checkScriptLine = 198
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                ' Only a mismatch changes anything here. okToChangePlayerFactionColor is set to
                ' False and is never set back to True in this method, so one differing occurrence
                ' keeps it False for the rest of the scan. No control or Tweaks value is read from
                ' this line.
                If scriptFieldCount <> checkScriptLine Then
                    okToChangePlayerFactionColor = False

                End If

            ElseIf InStr(scriptLine, "faction_follows_controversial_policy ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)

                ' The five honor positions are 18 apart (47, 65, 83, 101, 119) on a line that must
                ' count 235 in both modes.
                Tweaks.HonorOther.AttackNoProvocationField = 47
                Tweaks.HonorOther.IgnoreProvocationField = 65
                Tweaks.HonorOther.DeclareWarField = 83
                Tweaks.HonorOther.BreakTruceField = 101
                Tweaks.HonorOther.MakePeaceField = 119

                checkScriptLine = 235 'counts script lines

                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panHonorOther.numAttackNoProvocation.Enabled = True
                    panHonorOther.numIgnoreProvocation.Enabled = True
                    panHonorOther.numDeclareWar.Enabled = True
                    panHonorOther.numBreakTruce.Enabled = True
                    panHonorOther.numMakePeace.Enabled = True
                    Tweaks.HonorOther.AttackNoProvocation = DefineFields(scriptLine, Tweaks.HonorOther.AttackNoProvocationField)
                    Tweaks.HonorOther.IgnoreProvocation = DefineFields(scriptLine, Tweaks.HonorOther.IgnoreProvocationField)
                    Tweaks.HonorOther.DeclareWar = DefineFields(scriptLine, Tweaks.HonorOther.DeclareWarField)
                    Tweaks.HonorOther.BreakTruce = DefineFields(scriptLine, Tweaks.HonorOther.BreakTruceField)
                    Tweaks.HonorOther.MakePeace = DefineFields(scriptLine, Tweaks.HonorOther.MakePeaceField)
                Else
                    panHonorOther.numAttackNoProvocation.Enabled = False
                    panHonorOther.numIgnoreProvocation.Enabled = False
                    panHonorOther.numDeclareWar.Enabled = False
                    panHonorOther.numBreakTruce.Enabled = False
                    panHonorOther.numMakePeace.Enabled = False
                End If

                'bandit infestations
            ElseIf InStr(scriptLine, "update_villages_infested_by_bandits ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)
                ' Both modes use the same positions, 110 and 153, but different expected counts,
                ' 172 and 176. This one line supplies both the infestation chance and the village
                ' prosperity loss from infestation.
                If warbandModule = False Then
                    checkScriptLine = 172 'script lines
                    Tweaks.BanditInfestations.ChanceForInfestationField = 110
                    Tweaks.ProsperityVillage.InfestedWithBanditsField = 153
                Else
                    checkScriptLine = 176 'script lines
                    Tweaks.BanditInfestations.ChanceForInfestationField = 110
                    Tweaks.ProsperityVillage.InfestedWithBanditsField = 153
                End If
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                ' There is no Else, so a differing count leaves both spinners as they were.
                If scriptFieldCount = checkScriptLine Then
                    panBanditInfestations.numChanceForInfestation.Enabled = True
                    panProsperityVillage.numInfestedWithBandits.Enabled = True

                    Tweaks.BanditInfestations.ChanceForInfestation = DefineFields(scriptLine, Tweaks.BanditInfestations.ChanceForInfestationField)
                    Tweaks.ProsperityVillage.InfestedWithBandits = DefineFields(scriptLine, Tweaks.ProsperityVillage.InfestedWithBanditsField)

                End If

                'Improvement effects

            ElseIf InStr(scriptLine, "get_center_ideal_prosperity ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)

                ' The mill position drops from 56 outside Warband to 42 in Warband, with expected
                ' counts 88 and 48.
                If warbandModule = False Then
                    checkScriptLine = 88 'script lines
                    Tweaks.ImprovementEffects.MillPermanentProsperityIncreaseField = 56

                Else
                    checkScriptLine = 48 'script lines
                    Tweaks.ImprovementEffects.MillPermanentProsperityIncreaseField = 42
                End If
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panImprovementEffects.numMillPermanentProsperityIncrease.Enabled = True
                    Tweaks.ImprovementEffects.MillPermanentProsperityIncrease = DefineFields(scriptLine, Tweaks.ImprovementEffects.MillPermanentProsperityIncreaseField)
                End If

            ElseIf InStr(scriptLine, "process_alarms ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)

                ' The watch tower spotting distance is at 38 on a line counted 166 outside
                ' Warband, and at 62 on a line counted 572 in Warband.
                If warbandModule = False Then
                    checkScriptLine = 166 'script lines
                    Tweaks.ImprovementEffects.WatchTowerSpottingDistanceField = 38
                Else
                    checkScriptLine = 572 'script lines
                    Tweaks.ImprovementEffects.WatchTowerSpottingDistanceField = 62
                End If
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panImprovementEffects.numWatchTowerSpottingDistance.Enabled = True
                    Tweaks.ImprovementEffects.WatchTowerSpottingDistance = DefineFields(scriptLine, Tweaks.ImprovementEffects.WatchTowerSpottingDistanceField)
                End If
            ElseIf InStr(scriptLine, "process_village_raids ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)

                ' The looting time and its divider are 4 positions apart in both layouts: 133 and
                ' 137 outside Warband, 170 and 174 in Warband.
                If warbandModule = False Then
                    checkScriptLine = 358 'script lines
                    Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeField = 133
                    Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeDividerField = 137
                Else
                    checkScriptLine = 490 'script lines
                    Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeField = 170
                    Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeDividerField = 174
                End If

                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panImprovementEffects.numWatchTowerAdditionalLootingTime.Enabled = True
                    Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTime = DefineFields(scriptLine, Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeField)
                    Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeDivider = DefineFields(scriptLine, Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeDividerField)
                End If

                'misc

            ElseIf InStr(scriptLine, "decide_run_away_or_not ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)
                ' As in the abort_quest branch, the count and position are 0 outside Warband. In
                ' Warband the line must count 180, and the run-away timer is at 73.
                If warbandModule = False Then
                    checkScriptLine = 0 'script lines
                    Tweaks.Misc.RunAwayTimerField = 0
                Else
                    checkScriptLine = 180 'script lines
                    Tweaks.Misc.RunAwayTimerField = 73
                End If
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panMisc.numRunAwayTime.Enabled = True
                    Tweaks.Misc.RunAwayTimer = DefineFields(scriptLine, Tweaks.Misc.RunAwayTimerField)
                End If

            ElseIf InStr(scriptLine, "party_get_ideal_size ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)

                ' Base size 28, size per leadership 42, renown per troop 60 and leader bonus 75
                ' are the same in both modes. The level modifier and divider move from 87 and 96
                ' to 116 and 125, both 29 later, after the Warband-only marshal and castle values
                ' at 88 and 104.
                If warbandModule = False Then
                    checkScriptLine = 100 'script lines
                    Tweaks.AILords.BasePartySizeField = 28
                    Tweaks.AILords.BonusSizeForLeaderField = 75
                    Tweaks.AILords.BonusSizeForMarshallField = 0
                    Tweaks.AILords.BonusSizeForEachCastleField = 0
                    Tweaks.AILords.DividerField = 96
                    Tweaks.AILords.LevelModifierField = 87
                    Tweaks.AILords.RenownPerTroopField = 60
                    Tweaks.AILords.SizePerLeadershipField = 42
                Else
                    checkScriptLine = 129 'script lines
                    Tweaks.AILords.BasePartySizeField = 28
                    Tweaks.AILords.BonusSizeForLeaderField = 75
                    Tweaks.AILords.BonusSizeForMarshallField = 88
                    Tweaks.AILords.BonusSizeForEachCastleField = 104
                    Tweaks.AILords.DividerField = 125
                    Tweaks.AILords.LevelModifierField = 116
                    Tweaks.AILords.RenownPerTroopField = 60
                    Tweaks.AILords.SizePerLeadershipField = 42
                End If
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panAILords.numBasePartySize.Enabled = True
                    panAILords.numBonusSizeForLeader.Enabled = True

                    ' The marshal and per-castle spinners are enabled only in Warband mode.
                    ' Outside it, their positions are 0 and this branch leaves those two spinners
                    ' untouched.
                    If warbandModule = True Then
                        panAILords.numBonusSizeForMarshall.Enabled = True
                        panAILords.numBonusSizeForEachCastle.Enabled = True
                    End If

                    panAILords.numDivider.Enabled = True
                    panAILords.numLevelModifier.Enabled = True
                    panAILords.numRenownPerTroop.Enabled = True
                    panAILords.numSizePerLeadership.Enabled = True

                    Tweaks.AILords.BasePartySize = DefineFields(scriptLine, Tweaks.AILords.BasePartySizeField)
                    Tweaks.AILords.BonusSizeForLeader = DefineFields(scriptLine, Tweaks.AILords.BonusSizeForLeaderField)
                    Tweaks.AILords.BonusSizeForMarshall = DefineFields(scriptLine, Tweaks.AILords.BonusSizeForMarshallField)
                    Tweaks.AILords.BonusSizeForEachCastle = DefineFields(scriptLine, Tweaks.AILords.BonusSizeForEachCastleField)
                    Tweaks.AILords.Divider = DefineFields(scriptLine, Tweaks.AILords.DividerField)
                    Tweaks.AILords.LevelModifier = DefineFields(scriptLine, Tweaks.AILords.LevelModifierField)
                    Tweaks.AILords.RenownPerTroop = DefineFields(scriptLine, Tweaks.AILords.RenownPerTroopField)
                    Tweaks.AILords.SizePerLeadership = DefineFields(scriptLine, Tweaks.AILords.SizePerLeadershipField)

                End If

            ElseIf InStr(scriptLine, "village_set_state ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)

                ' The looted value is at 52 in both modes. Only the expected count differs, 69
                ' against 175.
                If warbandModule = False Then
                    checkScriptLine = 69 'script lines
                    Tweaks.ProsperityVillage.LootedField = 52
                Else
                    checkScriptLine = 175 'script lines
                    Tweaks.ProsperityVillage.LootedField = 52
                End If

                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panProsperityVillage.numLooted.Enabled = True
                    Tweaks.ProsperityVillage.Looted = DefineFields(scriptLine, Tweaks.ProsperityVillage.LootedField)
                End If

            ElseIf InStr(scriptLine, "refresh_village_merchant_inventory ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)

                ' The minimum gold and the gold per increase are 5 positions apart in both
                ' layouts: 101 and 106 outside Warband, 137 and 142 in Warband, 36 later.
                If warbandModule = False Then
                    checkScriptLine = 122 'script lines
                    Tweaks.ProsperityVillage.MinimumGoldField = 101
                    Tweaks.ProsperityVillage.GoldPerIncreaseField = 106
                    Tweaks.ProsperityVillage.GoldPerIncreaseRemovedField = 111
                Else
                    checkScriptLine = 158 'script lines
                    Tweaks.ProsperityVillage.MinimumGoldField = 137
                    Tweaks.ProsperityVillage.GoldPerIncreaseField = 142
                    Tweaks.ProsperityVillage.GoldPerIncreaseRemovedField = 147
                End If

                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panProsperityVillage.numMinimumGold.Enabled = True
                    panProsperityVillage.numGoldPerIncrease.Enabled = True

                    Tweaks.ProsperityVillage.MinimumGold = DefineFields(scriptLine, Tweaks.ProsperityVillage.MinimumGoldField)
                    Tweaks.ProsperityVillage.GoldPerIncrease = DefineFields(scriptLine, Tweaks.ProsperityVillage.GoldPerIncreaseField)
                End If

            ElseIf InStr(scriptLine, "process_sieges ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)
                ' The siege loss chance and amount are at 55 and 64 in both modes. The expected
                ' counts are 238 and 261.
                If warbandModule = False Then
                    checkScriptLine = 238 'script lines
                    Tweaks.ProsperityGeneral.LossUnderSiegeChanceField = 55
                    Tweaks.ProsperityGeneral.LossUnderSiegeField = 64
                Else
                    checkScriptLine = 261 'script lines
                    Tweaks.ProsperityGeneral.LossUnderSiegeChanceField = 55
                    Tweaks.ProsperityGeneral.LossUnderSiegeField = 64
                End If
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panProsperityGeneral.numLossUnderSiegeChance.Enabled = True
                    panProsperityGeneral.numLossUnderSiege.Enabled = True

                    Tweaks.ProsperityGeneral.LossUnderSiegeChance = DefineFields(scriptLine, Tweaks.ProsperityGeneral.LossUnderSiegeChanceField)
                    Tweaks.ProsperityGeneral.LossUnderSiege = DefineFields(scriptLine, Tweaks.ProsperityGeneral.LossUnderSiegeField)
                End If
            ElseIf InStr(scriptLine, "game_event_simulate_battle ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)
                ' The conquered-fief prosperity value is at 654 on a line counted 749 outside
                ' Warband, and at 1115 on a line counted 1463 in Warband.
                If warbandModule = False Then
                    checkScriptLine = 749 'script lines
                    Tweaks.ProsperityGeneral.ConqueredPlayerNotInvolvedField = 654
                Else
                    checkScriptLine = 1463 'script lines
                    Tweaks.ProsperityGeneral.ConqueredPlayerNotInvolvedField = 1115
                End If
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panProsperityGeneral.numConqueredPlayerNotInvolved.Enabled = True
                    Tweaks.ProsperityGeneral.ConqueredPlayerNotInvolved = DefineFields(scriptLine, Tweaks.ProsperityGeneral.ConqueredPlayerNotInvolvedField)
                End If

            ElseIf InStr(scriptLine, "do_merchant_town_trade ") > 0 Then
                scriptLine = SkipLines(fileReader, 0)
                ' As in the other zero-count branches, outside Warband the count and both
                ' positions are 0. In Warband the line must count 183, and the two caravan checks
                ' are at 147 and 177.
                If warbandModule = False Then
                    checkScriptLine = 0 'script lines
                    Tweaks.ProsperityGeneral.CaravanCheck1Field = 0
                    Tweaks.ProsperityGeneral.CaravanCheck2Field = 0
                Else
                    checkScriptLine = 183 'script lines
                    Tweaks.ProsperityGeneral.CaravanCheck1Field = 147
                    Tweaks.ProsperityGeneral.CaravanCheck2Field = 177
                End If
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panProsperityGeneral.numCaravanCheck1.Enabled = True
                    panProsperityGeneral.numCaravanCheck2.Enabled = True
                    Tweaks.ProsperityGeneral.CaravanCheck1 = DefineFields(scriptLine, Tweaks.ProsperityGeneral.CaravanCheck1Field)
                    Tweaks.ProsperityGeneral.CaravanCheck2 = DefineFields(scriptLine, Tweaks.ProsperityGeneral.CaravanCheck2Field)
                End If
            ElseIf InStr(scriptLine, "npc_decision_checklist_take_stand_on_issue ") > 0 Then 'Finding out how fiefs are awarded

                scriptLine = SkipLines(fileReader, 0)
                ' Outside Warband only the expected count is set, to 0, and none of the position
                ' members are assigned here. In Warband the village/castle and town scores come
                ' first (130, 141), the step 2 multiplier and divider are 4 apart (493, 497), and
                ' the step 3 divider precedes its multiplier (523, 527).
                If warbandModule = False Then
                    checkScriptLine = 0
                Else
                    checkScriptLine = 1126 'script lines
                    Tweaks.HowFiefsAreAwarded.Step1ControversyField = 255
                    Tweaks.HowFiefsAreAwarded.Step1ControversyField2 = 316
                    Tweaks.HowFiefsAreAwarded.Step1RelationAssignedToSelfField = 298
                    Tweaks.HowFiefsAreAwarded.Step2ControversyField = 470
                    Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointMultiplierField = 493
                    Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointDividerField = 497
                    Tweaks.HowFiefsAreAwarded.Step3ControversyField = 574
                    Tweaks.HowFiefsAreAwarded.Step3ControversyField2 = 643
                    Tweaks.HowFiefsAreAwarded.Step3MinimumRelationshipField = 569
                    Tweaks.HowFiefsAreAwarded.Step3MinimumRelationshipField2 = 638
                    Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointMultiplierField = 527
                    Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointDividerField = 523
                    Tweaks.HowFiefsAreAwarded.Step4ControversyField = 774
                    Tweaks.HowFiefsAreAwarded.Step4ControversyField2 = 833
                    Tweaks.HowFiefsAreAwarded.Step4MinimumRelationshipField = 759
                    Tweaks.HowFiefsAreAwarded.Step4MinimumRelationshipField2 = 828
                    Tweaks.HowFiefsAreAwarded.ScoreTownField = 141
                    Tweaks.HowFiefsAreAwarded.ScoreVillageCastleField = 130
                End If
                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                ' Eleven spinners are enabled and thirteen values are read, because each of the
                ' two renown-per-center-point spinners covers a multiplier and divider pair.
                If scriptFieldCount = checkScriptLine Then

                    panHowFiefsAreAwarded.num1Controversy.Enabled = True
                    panHowFiefsAreAwarded.num1RelationAssignedToSelf.Enabled = True
                    panHowFiefsAreAwarded.num2Controversy.Enabled = True
                    panHowFiefsAreAwarded.num2RenownPerCenterPoint.Enabled = True
                    panHowFiefsAreAwarded.num3Controversy.Enabled = True
                    panHowFiefsAreAwarded.num3MinimumRelationship.Enabled = True
                    panHowFiefsAreAwarded.num3RenownPerCenterPoint.Enabled = True
                    panHowFiefsAreAwarded.num4Controversy.Enabled = True
                    panHowFiefsAreAwarded.num4MinimumRelationship.Enabled = True
                    panHowFiefsAreAwarded.numScoreTown.Enabled = True
                    panHowFiefsAreAwarded.numScoreVillageCastle.Enabled = True

                    Tweaks.HowFiefsAreAwarded.Step1Controversy = DefineFields(scriptLine, Tweaks.HowFiefsAreAwarded.Step1ControversyField)
                    Tweaks.HowFiefsAreAwarded.Step1RelationAssignedToSelf = DefineFields(scriptLine, Tweaks.HowFiefsAreAwarded.Step1RelationAssignedToSelfField)
                    Tweaks.HowFiefsAreAwarded.Step2Controversy = DefineFields(scriptLine, Tweaks.HowFiefsAreAwarded.Step2ControversyField)
                    Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointDivider = DefineFields(scriptLine, Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointDividerField)
                    Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointMultiplier = DefineFields(scriptLine, Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointMultiplierField)
                    Tweaks.HowFiefsAreAwarded.Step3Controversy = DefineFields(scriptLine, Tweaks.HowFiefsAreAwarded.Step3ControversyField)
                    Tweaks.HowFiefsAreAwarded.Step3MinimumRelationship = DefineFields(scriptLine, Tweaks.HowFiefsAreAwarded.Step3MinimumRelationshipField)
                    Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointDivider = DefineFields(scriptLine, Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointDividerField)
                    Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointMultiplier = DefineFields(scriptLine, Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointMultiplierField)
                    Tweaks.HowFiefsAreAwarded.Step4Controversy = DefineFields(scriptLine, Tweaks.HowFiefsAreAwarded.Step4ControversyField)
                    Tweaks.HowFiefsAreAwarded.Step4MinimumRelationship = DefineFields(scriptLine, Tweaks.HowFiefsAreAwarded.Step4MinimumRelationshipField)
                    Tweaks.HowFiefsAreAwarded.ScoreTown = DefineFields(scriptLine, Tweaks.HowFiefsAreAwarded.ScoreTownField)
                    Tweaks.HowFiefsAreAwarded.ScoreVillageCastle = DefineFields(scriptLine, Tweaks.HowFiefsAreAwarded.ScoreVillageCastleField)

                End If

            ElseIf InStr(scriptLine, "courtship_event_bride_marry_groom ") > 0 Then
                'Get married
                scriptLine = SkipLines(fileReader, 0)

                ' The marriage value follows the zero pattern outside Warband. In Warband the line
                ' must count 344, and the value is at position 199.
                If warbandModule = False Then
                    checkScriptLine = 0
                    Tweaks.RightToRule.GetMarriedField = 0
                Else
                    checkScriptLine = 344
                    Tweaks.RightToRule.GetMarriedField = 199
                End If

                scriptFieldCount = Convert.ToInt32(DefineFields(scriptLine, 9999))
                If scriptFieldCount = checkScriptLine Then
                    panRightToRule.numGetMarried.Enabled = True
                    Tweaks.RightToRule.GetMarried = DefineFields(scriptLine, Tweaks.RightToRule.GetMarriedField)
                End If

            End If

        Loop

        ' Reached once the loop ends at the end of the file, this releases the reader. An
        ' exception raised earlier in the method skips this call.
        fileReader.Close()

    End Sub

End Class
