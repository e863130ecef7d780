' Fills every editing panel of the form from the shared Tweaks object: each stored setting is
' converted (CInt, CDec, Fix, or a small formula) and written to its NumericUpDown, CheckBox,
' ComboBox or colour label. Almost every read sits in its own Try, so one bad value only disables
' its own control and the load carries on. A group of reads near the top has no Try, and neither
' do the label-refresh calls, so an exception there ends the method and leaves every later control
' as it was. Tweaks must already hold the values when this runs. UpdateLabelsBottom,
' UpdateLabelsDefault, UpdateLabelsCurrent and UpdateLabel are each called only after the controls
' they follow have been set. okToChangePlayerFactionColor is read at the very end to decide
' whether the supporters' colour can be edited.
Partial Public Class frmMain

    'read in initial values from mb native
    Sub DisplayInitialValues()
        ' Nearly every setting below has this same shape: convert the stored value, assign it to
        ' the control, and on any exception disable that control instead of stopping the load. The
        ' exception is thrown away, except for the food interval further down, which writes it to
        ' the log panel. A control disabled this way keeps the value it had before, so the user
        ' sees a number that did not come from Tweaks but cannot edit it.
        Try
            ' CInt rounds a .5 fraction to the nearest even integer, so a stored "2.5" shows as 2
            ' and "3.5" as 4. Text that is not a number raises InvalidCastException. A number
            ' outside the control's Minimum..Maximum makes the NumericUpDown Value setter raise
            ' ArgumentOutOfRangeException. Both cases land in the Catch.
            panArena.numRenown.Value = CInt(Tweaks.TournamentRenown.RenownForWin)
        Catch
            ' Disabling leaves the old Value in place. Code that later reads this control back
            ' gets that old number unless it also looks at Enabled.
            panArena.numRenown.Enabled = False
        End Try

        Try
            panArena.numRelationGainedWithTown.Value = CInt(Tweaks.TournamentRenown.RelationGainedWithTown)
        Catch
            panArena.numRelationGainedWithTown.Enabled = False
        End Try

        Try
            panArena.numXPGained.Value = CInt(Tweaks.TournamentRenown.XPGained)
        Catch
            panArena.numXPGained.Enabled = False
        End Try

        Try
            ' The five bet amounts are read one by one. A bad Bet3 disables only its own spinner,
            ' and Bet1, Bet2, Bet4 and Bet5 are still filled and editable.
            panArena.numBet1.Value = CInt(Tweaks.TournamentBets.Bet1Amount)
        Catch
            panArena.numBet1.Enabled = False
        End Try

        Try
            panArena.numBet2.Value = CInt(Tweaks.TournamentBets.Bet2Amount)
        Catch
            panArena.numBet2.Enabled = False
        End Try

        Try
            panArena.numBet3.Value = CInt(Tweaks.TournamentBets.Bet3Amount)
        Catch
            panArena.numBet3.Enabled = False
        End Try

        Try
            panArena.numBet4.Value = CInt(Tweaks.TournamentBets.Bet4Amount)
        Catch
            panArena.numBet4.Enabled = False
        End Try

        Try
            panArena.numBet5.Value = CInt(Tweaks.TournamentBets.Bet5Amount)
        Catch
            panArena.numBet5.Enabled = False
        End Try

        'party size
        Try
            ' The party-size panel draws on two parts of Tweaks: the base size, leadership bonus
            ' and renown-per-troop come from PartySize, and the three morale spinners further down
            ' come from PartyMorale.
            panPartySize.numBasePartySize.Value = CInt(Tweaks.PartySize.BasePartySize)
        Catch
            panPartySize.numBasePartySize.Enabled = False
        End Try

        Try
            panPartySize.numSizePerLeadership.Value = CInt(Tweaks.PartySize.BonusForLeadership)
        Catch
            panPartySize.numSizePerLeadership.Enabled = False
        End Try

        Try
            panPartySize.numRenownPerTroop.Value = CInt(Tweaks.PartySize.RenownForMoreTroops)
        Catch
            panPartySize.numRenownPerTroop.Enabled = False
        End Try

        Try
            ' These three morale values come from Tweaks.PartyMorale even though their controls
            ' sit on the party-size panel. Renaming or moving members in either place means
            ' changing this mapping by hand.
            panPartySize.numMoraleLostPerHero.Value = CInt(Tweaks.PartyMorale.MoraleNegatedByHeroes)
        Catch
            panPartySize.numMoraleLostPerHero.Enabled = False
        End Try

        Try
            panPartySize.numMoralePerLeadershipKing.Value = CInt(Tweaks.PartyMorale.MoraleFromLeadershipKing)
        Catch
            panPartySize.numMoralePerLeadershipKing.Enabled = False
        End Try

        Try
            panPartySize.numMoralePerLeadershipNotKing.Value = CInt(Tweaks.PartyMorale.MoraleFromLeadership)
        Catch
            panPartySize.numMoralePerLeadershipNotKing.Enabled = False
        End Try

        ' The flag is compared as exact text. Only "0" unticks the box and only "1" ticks it. Any
        ' other text, such as "2" or " 1" with a space, disables the checkbox, so the user cannot
        ' toggle a value the code did not recognise.
        If Tweaks.PartyMorale.DisableCompanionInteraction = "0" Then
            panPartySize.chkDisableCompanionInteraction.Checked = False
        ElseIf Tweaks.PartyMorale.DisableCompanionInteraction = "1" Then
            panPartySize.chkDisableCompanionInteraction.Checked = True
        Else
            panPartySize.chkDisableCompanionInteraction.Enabled = False
        End If

        ' These bandit party sizes are outside any Try. If CInt cannot convert a value, or the
        ' result is outside the field's range, the exception leaves DisplayInitialValues at
        ' once. Every field from here to the end then stays unfilled and is not disabled either,
        ' so nothing placed after this point can rely on having run.
        panPartySizeBandits.numLootersMin.Value = CInt(Tweaks.BanditPartySizes.LootersMin)
        ' Each bandit Min and Max is written on its own. Nothing here checks that Min is not above
        ' Max, so a pair stored as 30 and 10 is shown exactly like that.
        panPartySizeBandits.numLootersMax.Value = CInt(Tweaks.BanditPartySizes.LootersMax)
        panPartySizeBandits.numManhuntersMin.Value = CInt(Tweaks.BanditPartySizes.ManhuntersMin)
        panPartySizeBandits.numManhuntersMax.Value = CInt(Tweaks.BanditPartySizes.ManhuntersMax)
        panPartySizeBandits.numSteppeBanditsMin.Value = CInt(Tweaks.BanditPartySizes.SteppeBanditsMin)
        panPartySizeBandits.numSteppeBanditsMax.Value = CInt(Tweaks.BanditPartySizes.SteppeBanditsMax)
        panPartySizeBandits.numForestBanditsMin.Value = CInt(Tweaks.BanditPartySizes.ForestBanditsMin)
        panPartySizeBandits.numForestBanditsMax.Value = CInt(Tweaks.BanditPartySizes.ForestBanditsMax)
        panPartySizeBandits.numMountainBanditsMin.Value = CInt(Tweaks.BanditPartySizes.MountainBanditsMin)
        panPartySizeBandits.numMountainBanditsMax.Value = CInt(Tweaks.BanditPartySizes.MountainBanditsMax)
        panPartySizeBandits.numSeaRaidersMin.Value = CInt(Tweaks.BanditPartySizes.SeaRaidersBanditsMin)
        panPartySizeBandits.numSeaRaidersMax.Value = CInt(Tweaks.BanditPartySizes.SeaRaidersBanditsMax)

        ' These recruitment values use CDec instead of CInt, so a stored "2.5" reaches the control
        ' as 2.5 without rounding. They are also outside any Try. CDec and CInt read text in the
        ' current culture, so where the comma is the decimal separator, "2.5" is not read as two
        ' and a half.
        panTroopRecruitment.numMinRelationForLargeRecruitment.Value = CDec(Tweaks.TroopRecruitment.MinRelationForLargeRecruitment)
        panTroopRecruitment.numMaxTroopsSmallRecruitment.Value = CDec(Tweaks.TroopRecruitment.MaxTroopsSmallRecruitment)
        panTroopRecruitment.numMinTroopRecruitment.Value = CDec(Tweaks.TroopRecruitment.MinTroops)
        panTroopRecruitment.numRelationPerTier.Value = CDec(Tweaks.TroopRecruitment.RelationPerTier)
        panTroopRecruitment.numChanceOfGettingHigherTier.Value = CDec(Tweaks.TroopRecruitment.ChanceOfGettingHigherTier)
        ' Only the lower bound is clamped. A stored divider below the control's Minimum, for
        ' example 0 against a Minimum of 1, is raised to that Minimum. A divider above Maximum
        ' still reaches the Value setter and throws. The stored text is converted twice, once for
        ' the test and once for the assignment.
        If CDec(Tweaks.TroopRecruitment.LargeRecruitmentDivider) >= panTroopRecruitment.numLargeRecruitmentDivider.Minimum Then
            panTroopRecruitment.numLargeRecruitmentDivider.Value = CDec(Tweaks.TroopRecruitment.LargeRecruitmentDivider)
        Else
            ' Assigning the control's own Minimum is always in range, so this branch cannot throw
            ' from the setter.
            panTroopRecruitment.numLargeRecruitmentDivider.Value = panTroopRecruitment.numLargeRecruitmentDivider.Minimum
        End If

        ' LargeRecruitmentAdd is the last recruitment value set before the labels are refreshed
        ' below, and like the others it has no Try.
        panTroopRecruitment.numLargeRecruitmentAdd.Value = CDec(Tweaks.TroopRecruitment.LargeRecruitmentAdd)

        ' UpdateLabelsBottom runs only after every recruitment control above has been given its
        ' stored value, so whatever it derives from them reflects the loaded numbers. Moving it
        ' above these assignments would compute from the earlier values. It is not in a Try, so an
        ' exception from it ends the method.
        panTroopRecruitment.UpdateLabelsBottom()

        ' The box is ticked only when all three stored strings match these exact texts. Any
        ' difference in just one of them, such as a leading zero or a trailing space, leaves it
        ' unticked. VB's And evaluates all three comparisons every time instead of stopping at the
        ' first mismatch.
        If Tweaks.CattleMoveSpeed.MoveSpeed = "1024" And Tweaks.CattleMoveSpeed.PathFindingSkill = "10" And Tweaks.CattleMoveSpeed.RidingSkill = "167772160" Then
            panCattle.chkCattleMoveSpeed.Checked = True
        Else
            panCattle.chkCattleMoveSpeed.Checked = False
        End If

        ' An exact text match on "10" ticks the box. Every other value, including ones the code
        ' does not know, unticks it. Unlike the companion-interaction flag, this checkbox is never
        ' disabled.
        If Tweaks.CattleMoveType.MoveType = "10" Then
            panCattle.chkCattleMoveType.Checked = True
        Else
            panCattle.chkCattleMoveType.Checked = False
        End If

        'quests
        Try
            ' The build divider and days-added are shown as stored, with CInt rounding any .5
            ' fraction to even.
            panVillageImprovements.numBuildSpeed.Value = CInt(Tweaks.VillageImprovementBuildTimes.Divider)
        Catch
            panVillageImprovements.numBuildSpeed.Enabled = False
        End Try

        Try
            panVillageImprovements.numDaysAdded.Value = CInt(Tweaks.VillageImprovementBuildTimes.DaysToAdd)
        Catch
            panVillageImprovements.numDaysAdded.Enabled = False
        End Try

        Try
            ' The engineering effect is shown as a percentage: subtract 10 from the first stored
            ' number, divide by the second, take the result from 1 and multiply by 100. With 30
            ' and 40: (30 − 10) / 40 = 0.5, then (1 − 0.5) × 100 = 50. A zero divider makes the
            ' Decimal division throw DivideByZeroException. A first number above divider + 10
            ' gives a negative result, which throws from the setter if the control's Minimum is
            ' above it. Either way the Catch disables the control.
            panVillageImprovements.numEngiEffect.Value = (1 - ((CDec(Tweaks.VillageImprovementBuildTimes.EngiNumToSubtractFrom) - 10) / CDec(Tweaks.VillageImprovementBuildTimes.EngiNumDivider))) * 100
        Catch
            panVillageImprovements.numEngiEffect.Enabled = False
        End Try

        Try
            ' This spinner gets the literal 10 rather than anything from Tweaks, so it shows 10
            ' after every load. The Try only matters if 10 falls outside the control's range.
            panVillageImprovements.numEngiSkillLevel.Value = 10
        Catch
            panVillageImprovements.numEngiSkillLevel.Enabled = False
        End Try

        Try
            ' The three village quest intervals are read separately, so one unreadable interval
            ' does not disable the others.
            panQuestsVillage.numIntervalDeliverGrain.Value = CInt(Tweaks.QuestRepeatTimersVillage.GrainDelivery)
        Catch
            panQuestsVillage.numIntervalDeliverGrain.Enabled = False
        End Try

        Try
            panQuestsVillage.numIntervalDeliverCattle.Value = CInt(Tweaks.QuestRepeatTimersVillage.CattleDelivery)
        Catch
            panQuestsVillage.numIntervalDeliverCattle.Enabled = False
        End Try

        Try
            panQuestsVillage.numIntervalTrainVillagers.Value = CInt(Tweaks.QuestRepeatTimersVillage.TrainVillagers)
        Catch
            panQuestsVillage.numIntervalTrainVillagers.Enabled = False
        End Try

        Try
            ' The mayor quest values are assigned to Value with no explicit CInt or CDec, so any
            ' conversion to the control's Decimal happens implicitly. A value that cannot be
            ' converted still throws and falls into the Catch below.
            panQuestsMayor.numDeliverWineToTown.Value = Tweaks.QuestsMayor.DeliverWineToTown
        Catch
            panQuestsMayor.numDeliverWineToTown.Enabled = False
        End Try

        Try
            panQuestsMayor.numTroublesomeBandits.Value = Tweaks.QuestsMayor.TroublesomeBandits
        Catch
            panQuestsMayor.numTroublesomeBandits.Enabled = False
        End Try

        Try
            panQuestsMayor.numKidnappedGirl.Value = Tweaks.QuestsMayor.KidnappedGirl
        Catch
            panQuestsMayor.numKidnappedGirl.Enabled = False
        End Try

        Try
            panQuestsMayor.numMoveCattle.Value = Tweaks.QuestsMayor.MoveCattle
        Catch
            panQuestsMayor.numMoveCattle.Enabled = False
        End Try

        Try
            panQuestsMayor.numPersuadePeace.Value = Tweaks.QuestsMayor.PersuadePeace
        Catch
            panQuestsMayor.numPersuadePeace.Enabled = False
        End Try

        Try
            panQuestsMayor.numDealWithLooters.Value = Tweaks.QuestsMayor.DealWithLooters
        Catch
            panQuestsMayor.numDealWithLooters.Enabled = False
        End Try

        Try
            panQuestsMayor.numDealWithNightBandits.Value = Tweaks.QuestsMayor.DealWithNightBandits
        Catch
            panQuestsMayor.numDealWithNightBandits.Enabled = False
        End Try

        ' This CInt also has no Try: non-numeric text here ends the method, and every control
        ' further down keeps its old value. The test is strictly greater than 1, so a stored 0 or
        ' 1 unticks the box and 2 or more ticks it.
        If CInt(Tweaks.QuestRepeatTimersVillage.EldersRepeat) > 1 Then
            panQuestsVillage.chkEldersRepeat.Checked = True
        Else
            panQuestsVillage.chkEldersRepeat.Checked = False
        End If

        '-----------------------------------------------------------------------
        'food consumption
        'math needs to be done because mb native files give a false representation
        '-----------------------------------------------------------------------
        Try
            ' The interval passes through RemoveDecimals before CDec. This is the only Catch in
            ' the method that keeps the exception: besides disabling the control, it appends the
            ' exception's full text to the log panel.
            panFoodConsumption.numFoodInterval.Value = CDec(RemoveDecimals(Tweaks.FoodConsumption.EatingInterval))
        Catch ex As Exception
            panFoodConsumption.numFoodInterval.Enabled = False
            ' The text is appended to the existing log with a line break before and after, so each
            ' failed load adds another entry rather than replacing the last one.
            panLog.txtLog.Text = panLog.txtLog.Text & vbCrLf & ex.ToString & vbCrLf
        End Try

        Try
            ' TroopsFed uses CInt, unlike the interval above, so a fractional stored value is
            ' rounded to even instead of kept.
            panFoodConsumption.numTroopsFed.Value = CInt(Tweaks.FoodConsumption.TroopsFed)
        Catch
            panFoodConsumption.numTroopsFed.Enabled = False
        End Try

        Try
            ' Lord escape chances and their check interval each have their own Try, so one bad
            ' rate leaves the other spinners in this group editable.
            panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Value = CInt(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceAfterBattle)
        Catch
            panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Enabled = False
        End Try

        Try
            ' Like the food interval, this value goes through RemoveDecimals before CDec. A
            ' failure here only disables the control and writes nothing to the log.
            panEnemyLordEscapeCaptureRates.numCheckInterval.Value = CDec(RemoveDecimals(Tweaks.EnemyLordEscapeCaptureRates.CheckInterval))
        Catch
            panEnemyLordEscapeCaptureRates.numCheckInterval.Enabled = False
        End Try

        Try
            panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Value = CInt(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInParty)
        Catch
            panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Enabled = False
        End Try

        Try
            panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Value = CInt(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownNoTower)
        Catch
            panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Enabled = False
        End Try

        Try
            panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Value = CInt(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownWithTower)
        Catch
            panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Enabled = False
        End Try

        'arena settings
        Try
            ' Arena melee rewards use CDec, so fractional stored values reach the controls
            ' unrounded. There are five reward rounds but only four to-defeat counts below.
            panArena.numMeleeReward1.Value = CDec(Tweaks.ArenaMeleeRewards.Round1Reward)
        Catch
            panArena.numMeleeReward1.Enabled = False
        End Try

        Try
            panArena.numMeleeReward2.Value = CDec(Tweaks.ArenaMeleeRewards.Round2Reward)
        Catch
            panArena.numMeleeReward2.Enabled = False
        End Try

        Try
            panArena.numMeleeReward3.Value = CDec(Tweaks.ArenaMeleeRewards.Round3Reward)
        Catch
            panArena.numMeleeReward3.Enabled = False
        End Try

        Try
            panArena.numMeleeReward4.Value = CDec(Tweaks.ArenaMeleeRewards.Round4Reward)
        Catch
            panArena.numMeleeReward4.Enabled = False
        End Try

        Try
            panArena.numMeleeReward5.Value = CDec(Tweaks.ArenaMeleeRewards.Round5Reward)
        Catch
            panArena.numMeleeReward5.Enabled = False
        End Try

        Try
            ' The to-defeat counts cover rounds 1 to 4 only. No fifth to-defeat control is filled
            ' here, so adding one means adding a matching block.
            panArena.numMeleeToDefeat1.Value = CDec(Tweaks.ArenaMeleeRewards.Round1ToDefeat)
        Catch
            panArena.numMeleeToDefeat1.Enabled = False
        End Try

        Try
            panArena.numMeleeToDefeat2.Value = CDec(Tweaks.ArenaMeleeRewards.Round2ToDefeat)
        Catch
            panArena.numMeleeToDefeat2.Enabled = False
        End Try

        Try
            panArena.numMeleeToDefeat3.Value = CDec(Tweaks.ArenaMeleeRewards.Round3ToDefeat)
        Catch
            panArena.numMeleeToDefeat3.Enabled = False
        End Try

        Try
            panArena.numMeleeToDefeat4.Value = CDec(Tweaks.ArenaMeleeRewards.Round4ToDefeat)
        Catch
            panArena.numMeleeToDefeat4.Enabled = False
        End Try

        'prisoners
        Try
            ' The prisoner sell value and prisoners-per-leadership are read with CDec and disabled
            ' separately on failure.
            panPrisoners.numPrisonerSellValue.Value = CDec(Tweaks.Prisoners.PrisonerSellValue)
        Catch
            panPrisoners.numPrisonerSellValue.Enabled = False
        End Try

        Try
            panPrisoners.numPrisonersPerLeadership.Value = CDec(Tweaks.Prisoners.PrisonersPerLeadership)
        Catch
            panPrisoners.numPrisonersPerLeadership.Enabled = False
        End Try

        ' The stored value is compared with True: anything VB treats as True ticks the box, and
        ' everything else unticks it. There is no disabled state for this flag, even for a value
        ' it cannot interpret.
        If Tweaks.Prisoners.TavernKeepersBuyPrisoners = True Then
            panPrisoners.chkTavernKeepersBuyPrisoners.Checked = True
        Else
            panPrisoners.chkTavernKeepersBuyPrisoners.Checked = False
        End If

        '========================================================================
        'AddMeetToMenuAdded is repurposed surgeon changes, so under village
        '========================================================================
        If Tweaks.QuestRepeatTimersVillage.AddMeetToMenuAdded = True Then
            panQuestsVillage.chkAddMeetToMenu.Checked = True
        Else
            panQuestsVillage.chkAddMeetToMenu.Checked = False
        End If

        ' The mayor flag is independent of the village flag just above. Each drives its own
        ' checkbox, and a failure in one does not affect the other.
        If Tweaks.QuestsMayor.AddMeetToMenuAdded = True Then
            panQuestsMayor.chkAddMeetToMenu.Checked = True
        Else
            panQuestsMayor.chkAddMeetToMenu.Checked = False
        End If

        Try
            ' Unlike the six bandit types set without a Try near the top, the party counts and the
            ' Desert and Tundra sizes below are each guarded. A bad value here disables only its
            ' own spinner.
            panPartySizeBandits.numDesertBanditsParties.Value = CDec(Tweaks.BanditPartySizes.DesertBanditsParties)
        Catch
            panPartySizeBandits.numDesertBanditsParties.Enabled = False
        End Try

        Try
            panPartySizeBandits.numForestBanditsParties.Value = CDec(Tweaks.BanditPartySizes.ForestBanditsParties)
        Catch
            panPartySizeBandits.numForestBanditsParties.Enabled = False
        End Try

        Try
            panPartySizeBandits.numLootersParties.Value = CDec(Tweaks.BanditPartySizes.LootersParties)
        Catch
            panPartySizeBandits.numLootersParties.Enabled = False
        End Try

        Try
            panPartySizeBandits.numMountainBanditsParties.Value = CDec(Tweaks.BanditPartySizes.MountainBanditsParties)
        Catch
            panPartySizeBandits.numMountainBanditsParties.Enabled = False
        End Try

        Try
            panPartySizeBandits.numSeaRaidersParties.Value = CDec(Tweaks.BanditPartySizes.SeaRaidersParties)
        Catch
            panPartySizeBandits.numSeaRaidersParties.Enabled = False
        End Try

        Try
            panPartySizeBandits.numSteppeBanditsParties.Value = CDec(Tweaks.BanditPartySizes.SteppeBanditsParties)
        Catch
            panPartySizeBandits.numSteppeBanditsParties.Enabled = False
        End Try

        Try
            panPartySizeBandits.numTundraBanditsParties.Value = CDec(Tweaks.BanditPartySizes.TundraBanditsParties)
        Catch
            panPartySizeBandits.numTundraBanditsParties.Enabled = False
        End Try

        Try
            ' Desert and Tundra Min and Max are read one by one, with no check that Min is not
            ' above Max.
            panPartySizeBandits.numDesertBanditsMin.Value = CDec(Tweaks.BanditPartySizes.DesertBanditsMin)
        Catch
            panPartySizeBandits.numDesertBanditsMin.Enabled = False
        End Try

        Try
            panPartySizeBandits.numDesertBanditsMax.Value = CDec(Tweaks.BanditPartySizes.DesertBanditsMax)
        Catch
            panPartySizeBandits.numDesertBanditsMax.Enabled = False
        End Try

        Try
            panPartySizeBandits.numTundraBanditsMin.Value = CDec(Tweaks.BanditPartySizes.TundraBanditsMin)
        Catch
            panPartySizeBandits.numTundraBanditsMin.Enabled = False
        End Try

        Try
            panPartySizeBandits.numTundraBanditsMax.Value = CDec(Tweaks.BanditPartySizes.TundraBanditsMax)
        Catch
            panPartySizeBandits.numTundraBanditsMax.Enabled = False
        End Try

        Try
            ' The spawn time passes through RemoveDecimals before CDec, like the other time
            ' intervals in this method.
            panPartySizeBandits.numSpawnTime.Value = CDec(RemoveDecimals(Tweaks.BanditPartySizes.SpawnTime))
        Catch
            panPartySizeBandits.numSpawnTime.Enabled = False
        End Try

        Try
            ' The pay-troops timer goes through RemoveDecimals as well. It is read after the
            ' bandit block, even though its control sits on the party-size panel.
            panPartySize.numPayTroopsTimer.Value = CDec(RemoveDecimals(Tweaks.PartySize.PayTroopsTimer))
        Catch
            panPartySize.numPayTroopsTimer.Enabled = False
        End Try

        ' There is no Else here. A value other than "0" or "1" leaves the checkbox in whatever
        ' state it was and still enabled, which differs from the companion-interaction flag above,
        ' where such a value disables the box.
        If Tweaks.PartySize.PreventCompanionsFromLeaving = "0" Then
            panPartySize.chkPreventCompanionsLeaving.Checked = False
        ElseIf Tweaks.PartySize.PreventCompanionsFromLeaving = "1" Then
            panPartySize.chkPreventCompanionsLeaving.Checked = True
        End If

        Try
            ' The ransom chance is shown as stored. The ransom timer that follows goes through
            ' RemoveDecimals first.
            panPrisoners.numPrisonerLordRansomChance.Value = CDec(Tweaks.Prisoners.PrisonerLordRansomChance)
        Catch
            panPrisoners.numPrisonerLordRansomChance.Enabled = False
        End Try

        Try
            panPrisoners.numPrisonerLordRansomTimer.Value = CDec(RemoveDecimals(Tweaks.Prisoners.PrisonerLordRansomTimer))
        Catch
            panPrisoners.numPrisonerLordRansomTimer.Enabled = False
        End Try

        'faction colors
        panFactionColors.SetDefaultColors()

        ' SetDefaultColors has run just before, so a faction whose read fails keeps whatever that
        ' call left on its labels. The Catch is empty: nothing is disabled or logged.
        ' ConvertIntToColor is called twice with the same integer, once for the box background and
        ' once for the text colour. If the second call throws, the box is already updated and the
        ' text is not.
        Try
            panFactionColors.lblCurrentColorPlayerFactionBox.BackColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.PlayerFactionColor))
            panFactionColors.lblCurrentColorPlayerFactionText.ForeColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.PlayerFactionColor))
        Catch
        End Try

        ' The supporters' colour is loaded the same way here. Whether the user may change it is
        ' decided at the end of the method from okToChangePlayerFactionColor.
        Try
            panFactionColors.lblCurrentColorPlayerSupportersBox.BackColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.PlayerSupportersColor))
            panFactionColors.lblCurrentColorPlayerSupportersText.ForeColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.PlayerSupportersColor))
        Catch
        End Try

        Try
            ' Each kingdom's colour follows the same two-line pattern: a box label takes BackColor
            ' and a text label takes ForeColor, both from one stored integer.
            panFactionColors.lblCurrentColorSwadiaBox.BackColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.SwadiaColor))
            panFactionColors.lblCurrentColorSwadiaText.ForeColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.SwadiaColor))
        Catch
        End Try

        Try
            panFactionColors.lblCurrentColorVaegirsBox.BackColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.VaegirsColor))
            panFactionColors.lblCurrentColorVaegirsText.ForeColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.VaegirsColor))
        Catch
        End Try

        Try
            panFactionColors.lblCurrentColorKhergitKhanateBox.BackColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.KhergitKhanateColor))
            panFactionColors.lblCurrentColorKhergitKhanateText.ForeColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.KhergitKhanateColor))
        Catch
        End Try

        Try
            panFactionColors.lblCurrentColorNordsBox.BackColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.NordsColor))
            panFactionColors.lblCurrentColorNordsText.ForeColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.NordsColor))
        Catch
        End Try

        Try
            panFactionColors.lblCurrentColorRhodoksBox.BackColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.RhodoksColor))
            panFactionColors.lblCurrentColorRhodoksText.ForeColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.RhodoksColor))
        Catch
        End Try

        Try
            panFactionColors.lblCurrentColorSarranidSultanateBox.BackColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.SarranidSultanateColor))
            panFactionColors.lblCurrentColorSarranidSultanateText.ForeColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.SarranidSultanateColor))
        Catch
        End Try

        ' The outlaw, deserter and manhunter colours are handled exactly like the kingdoms. Each
        ' has its own silent Try, so one bad value does not block the rest.
        Try
            panFactionColors.lblCurrentColorOutlawsBox.BackColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.OutlawsColor))
            panFactionColors.lblCurrentColorOutlawsText.ForeColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.OutlawsColor))
        Catch
        End Try

        Try
            panFactionColors.lblCurrentColorDesertersBox.BackColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.DesertersColor))
            panFactionColors.lblCurrentColorDesertersText.ForeColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.DesertersColor))
        Catch
        End Try
        Try
            panFactionColors.lblCurrentColorManhuntersBox.BackColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.ManhuntersColor))
            panFactionColors.lblCurrentColorManhuntersText.ForeColor = panFactionColors.ConvertIntToColor(CInt(Tweaks.FactionColors.ManhuntersColor))
        Catch
        End Try

        'ammo
        'arena arrows
        Try
            ' Every ammo count below is read with CInt, so a fractional stored value is rounded to
            ' even, and text that is not a number disables only that ammo spinner.
            panAmmo.numArenaArrows.Value = CInt(Tweaks.Ammo.ArenaArrows)
        Catch
            panAmmo.numArenaArrows.Enabled = False
        End Try

        'arena arrows2
        Try
            ' Several items have a second value, marked by a "2" in the name, read into a separate
            ' spinner. The two members are independent, and a failure in one leaves the other
            ' enabled.
            panAmmo.numArenaArrows2.Value = CInt(Tweaks.Ammo.ArenaArrows2)
        Catch
            panAmmo.numArenaArrows2.Enabled = False
        End Try

        'arrows
        Try
            panAmmo.numArrows.Value = CInt(Tweaks.Ammo.Arrows)
        Catch
            panAmmo.numArrows.Enabled = False
        End Try

        'barbed arrows
        Try
            panAmmo.numBarbedArrows.Value = CInt(Tweaks.Ammo.BarbedArrows)
        Catch
            panAmmo.numBarbedArrows.Enabled = False
        End Try

        'bodkin arrows
        Try
            panAmmo.numBodkinArrows.Value = CInt(Tweaks.Ammo.BodkinArrows)
        Catch
            panAmmo.numBodkinArrows.Enabled = False
        End Try

        'bolts
        Try
            panAmmo.numBolts.Value = CInt(Tweaks.Ammo.Bolts)
        Catch
            panAmmo.numBolts.Enabled = False
        End Try

        'darts
        Try
            panAmmo.numDarts.Value = CInt(Tweaks.Ammo.Darts)
        Catch
            panAmmo.numDarts.Enabled = False
        End Try

        'heavy throwing axes
        Try
            panAmmo.numHeavyThrowingAxes.Value = CInt(Tweaks.Ammo.HeavyThrowingAxes)
        Catch
            panAmmo.numHeavyThrowingAxes.Enabled = False
        End Try

        'jarids
        Try
            panAmmo.numJarids.Value = CInt(Tweaks.Ammo.Jarids)
        Catch
            panAmmo.numJarids.Enabled = False
        End Try

        'javelins
        Try
            panAmmo.numJavelins.Value = CInt(Tweaks.Ammo.Javelins)
        Catch
            panAmmo.numJavelins.Enabled = False
        End Try

        'khergit arrows
        Try
            panAmmo.numKhergitArrows.Value = CInt(Tweaks.Ammo.KhergitArrows)
        Catch
            panAmmo.numKhergitArrows.Enabled = False
        End Try

        'light throwing axes
        Try
            panAmmo.numLightThrowingAxes.Value = CInt(Tweaks.Ammo.LightThrowingAxes)
        Catch
            panAmmo.numLightThrowingAxes.Enabled = False
        End Try

        'practice arrows
        Try
            panAmmo.numPracticeArrows.Value = CInt(Tweaks.Ammo.PracticeArrows)
        Catch
            panAmmo.numPracticeArrows.Enabled = False
        End Try

        Try
            ' The second practice-arrows value is read from its own member, just like
            ' ArenaArrows2.
            panAmmo.numPracticeArrows2.Value = CInt(Tweaks.Ammo.PracticeArrows2)
        Catch
            panAmmo.numPracticeArrows2.Enabled = False
        End Try

        'practice bolts
        Try
            panAmmo.numPracticeBolts.Value = CInt(Tweaks.Ammo.PracticeBolts)
        Catch
            panAmmo.numPracticeBolts.Enabled = False
        End Try

        Try
            panAmmo.numPracticeBolts2.Value = CInt(Tweaks.Ammo.PracticeBolts2)
        Catch
            panAmmo.numPracticeBolts2.Enabled = False
        End Try

        'practice daggers
        Try
            panAmmo.numPracticeDaggers.Value = CInt(Tweaks.Ammo.PracticeDaggers)
        Catch
            panAmmo.numPracticeDaggers.Enabled = False
        End Try

        Try
            panAmmo.numPracticeDaggers2.Value = CInt(Tweaks.Ammo.PracticeDaggers2)
        Catch
            panAmmo.numPracticeDaggers2.Enabled = False
        End Try

        'practice javelins
        Try
            panAmmo.numPracticeJavelins.Value = CInt(Tweaks.Ammo.PracticeJavelins)
        Catch
            panAmmo.numPracticeJavelins.Enabled = False
        End Try

        'steel bolts
        Try
            panAmmo.numSteelBolts.Value = CInt(Tweaks.Ammo.SteelBolts)
        Catch
            panAmmo.numSteelBolts.Enabled = False
        End Try

        'throwing axes
        Try
            panAmmo.numThrowingAxes.Value = CInt(Tweaks.Ammo.ThrowingAxes)
        Catch
            panAmmo.numThrowingAxes.Enabled = False
        End Try

        'throwing daggers
        Try
            panAmmo.numThrowingDaggers.Value = CInt(Tweaks.Ammo.ThrowingDaggers)
        Catch
            panAmmo.numThrowingDaggers.Enabled = False
        End Try

        'throwing knives
        Try
            panAmmo.numThrowingKnives.Value = CInt(Tweaks.Ammo.ThrowingKnives)
        Catch
            panAmmo.numThrowingKnives.Enabled = False
        End Try

        'throwing spears
        Try
            panAmmo.numThrowingSpears.Value = CInt(Tweaks.Ammo.ThrowingSpears)
        Catch
            panAmmo.numThrowingSpears.Enabled = False
        End Try

        'tutorial arrows
        Try
            panAmmo.numTutorialArrows.Value = CInt(Tweaks.Ammo.TutorialArrows)
        Catch
            panAmmo.numTutorialArrows.Enabled = False
        End Try

        'tutorial bolts
        Try
            panAmmo.numTutorialBolts.Value = CInt(Tweaks.Ammo.TutorialBolts)
        Catch
            panAmmo.numTutorialBolts.Enabled = False
        End Try

        'tutorial daggers
        Try
            panAmmo.numTutorialDaggers.Value = CInt(Tweaks.Ammo.TutorialDaggers)
        Catch
            panAmmo.numTutorialDaggers.Enabled = False
        End Try

        'war darts
        Try
            panAmmo.numWarDarts.Value = CInt(Tweaks.Ammo.WarDarts)
        Catch
            panAmmo.numWarDarts.Enabled = False
        End Try

        'cartridges
        Try
            ' The cartridge count is the last ammo value read. The wage section starts right
            ' after.
            panAmmo.numCartridges.Value = CInt(Tweaks.Ammo.Cartridges)
        Catch
            panAmmo.numCartridges.Enabled = False
        End Try

        'troop wages
        Try
            ' Shown as 25 divided by the stored divider, times 100. A divider of 50 shows 50, and
            ' 20 shows 125. VB's / on integers produces a Double, so a zero divider gives
            ' infinity, which CDec cannot convert (OverflowException), and the control is
            ' disabled. A fractional divider is rounded by CInt before dividing.
            panTroopWages.numBaseWageModifier.Value = CDec(25 / CInt(Tweaks.TroopWages.BaseWageDivider) * 100)
        Catch
            panTroopWages.numBaseWageModifier.Enabled = False
        End Try

        Try
            ' Decimal division, multiplied by 100, then Fix truncates toward zero. A multiplier of
            ' 3 over a divider of 2 shows 150, and 2 over 3 shows 66, not 67. A zero divider
            ' throws DivideByZeroException and disables the control.
            panTroopWages.numMountedModifier.Value = Fix(CDec(Tweaks.TroopWages.MountedMuliplier) / CDec(Tweaks.TroopWages.MountedDivider) * 100)
        Catch
            panTroopWages.numMountedModifier.Enabled = False
        End Try

        Try
            ' The mercenary modifier uses the same multiplier-over-divider, ×100, truncated form
            ' as the mounted modifier: 5 over 4 shows 125.
            panTroopWages.numMercenaryModifier.Value = Fix(CDec(Tweaks.TroopWages.MercenaryMultiplier) / CDec(Tweaks.TroopWages.MercenaryDivider) * 100)
        Catch
            panTroopWages.numMercenaryModifier.Enabled = False
        End Try

        Try
            ' The companion multiplier, garrison divider and reduction-per-leadership go to their
            ' spinners unchanged, with no percentage conversion.
            panTroopWages.numCompanionMultiplier.Value = CDec(Tweaks.TroopWages.CompanionMultiplier)
        Catch
            panTroopWages.numCompanionMultiplier.Enabled = False
        End Try

        Try
            panTroopWages.numGarrisonDivider.Value = CDec(Tweaks.TroopWages.GarrisonDivider)
        Catch
            panTroopWages.numGarrisonDivider.Enabled = False
        End Try

        Try
            panTroopWages.numReductionPerLeadership.Value = CDec(Tweaks.TroopWages.ReductionPerLeadership)
        Catch
            panTroopWages.numReductionPerLeadership.Enabled = False
        End Try

        ' These two label refreshes run only after every wage spinner has been set, so they see
        ' the loaded values. They sit outside any Try, so an exception from either one ends the
        ' method before the reputation, tax, fief and later sections are filled.
        panTroopWages.UpdateLabelsDefault()
        ' UpdateLabelsCurrent runs after UpdateLabelsDefault. Reordering or removing either call
        ' changes what the wage labels show right after a load.
        panTroopWages.UpdateLabelsCurrent()

        'reputation
        'reputation village
        Try
            ' Village reputation values are shown as stored through CDec. Each accept and success
            ' value has its own Try and is disabled on its own.
            panReputationVillage.numDeliverCattleAccept.Value = CDec(Tweaks.ReputationVillage.DeliverCattleAccept)
        Catch
            panReputationVillage.numDeliverCattleAccept.Enabled = False
        End Try

        Try
            panReputationVillage.numDeliverCattleSuccess.Value = CDec(Tweaks.ReputationVillage.DeliverCattleSuccess)
        Catch
            panReputationVillage.numDeliverCattleSuccess.Enabled = False
        End Try

        Try
            panReputationVillage.numDeliverGrainAccept.Value = CDec(Tweaks.ReputationVillage.DeliverGrainAccept)
        Catch
            panReputationVillage.numDeliverGrainAccept.Enabled = False
        End Try

        Try
            panReputationVillage.numDeliverGrainSuccess.Value = CDec(Tweaks.ReputationVillage.DeliverGrainSuccess)
        Catch
            panReputationVillage.numDeliverGrainSuccess.Enabled = False
        End Try

        Try
            panReputationVillage.numTrainPeasantsAccept.Value = CDec(Tweaks.ReputationVillage.TrainPeasantsAccept)
        Catch
            panReputationVillage.numTrainPeasantsAccept.Enabled = False
        End Try

        'reputation town
        Try
            ' Town reputation values follow the same pattern: ten independent reads, each
            ' disabling only its own spinner on failure.
            panReputationTown.numBringPeaceAcceptMoney.Value = CDec(Tweaks.ReputationTown.BringPeaceAcceptMoney)
        Catch
            panReputationTown.numBringPeaceAcceptMoney.Enabled = False
        End Try

        Try
            panReputationTown.numBringPeaceDeclineMoney.Value = CDec(Tweaks.ReputationTown.BringPeaceDeclineMoney)
        Catch
            panReputationTown.numBringPeaceDeclineMoney.Enabled = False
        End Try

        Try
            panReputationTown.numBuyDrinks.Value = CDec(Tweaks.ReputationTown.BuyDrinks)
        Catch
            panReputationTown.numBuyDrinks.Enabled = False
        End Try

        Try
            panReputationTown.numDeliverWineSuccess.Value = CDec(Tweaks.ReputationTown.DeliverWineSuccess)
        Catch
            panReputationTown.numDeliverWineSuccess.Enabled = False
        End Try

        Try
            panReputationTown.numEscortCaravanSuccess.Value = CDec(Tweaks.ReputationTown.EscortCaravanSuccess)
        Catch
            panReputationTown.numEscortCaravanSuccess.Enabled = False
        End Try

        Try
            panReputationTown.numKidnappedGirlSuccess.Value = CDec(Tweaks.ReputationTown.KidnappedGirlSuccess)
        Catch
            panReputationTown.numKidnappedGirlSuccess.Enabled = False
        End Try

        Try
            panReputationTown.numLootersSuccess.Value = CDec(Tweaks.ReputationTown.LootersSuccess)
        Catch
            panReputationTown.numLootersSuccess.Enabled = False
        End Try

        Try
            panReputationTown.numMoveCattleSuccess.Value = CDec(Tweaks.ReputationTown.MoveCattleSuccess)
        Catch
            panReputationTown.numMoveCattleSuccess.Enabled = False
        End Try

        Try
            panReputationTown.numNightBanditsSuccess.Value = CDec(Tweaks.ReputationTown.NightBanditsSuccess)
        Catch
            panReputationTown.numNightBanditsSuccess.Enabled = False
        End Try

        Try
            panReputationTown.numTroublesomeBanditsSuccess.Value = CDec(Tweaks.ReputationTown.TroublesomeBanditsSuccess)
        Catch
            panReputationTown.numTroublesomeBanditsSuccess.Enabled = False
        End Try

        'reputation lady
        Try
            ' Lady reputation: duel accept, failed, reject and success, plus escort and rescue,
            ' each read separately.
            panReputationLady.numDuelAccept.Value = CDec(Tweaks.ReputationLady.DuelAccept)
        Catch
            panReputationLady.numDuelAccept.Enabled = False
        End Try

        Try
            panReputationLady.numDuelFailed.Value = CDec(Tweaks.ReputationLady.DuelFailed)
        Catch
            panReputationLady.numDuelFailed.Enabled = False
        End Try

        Try
            panReputationLady.numDuelReject.Value = CDec(Tweaks.ReputationLady.DuelReject)
        Catch
            panReputationLady.numDuelReject.Enabled = False
        End Try

        Try
            panReputationLady.numDuelSuccess.Value = CDec(Tweaks.ReputationLady.DuelSuccess)
        Catch
            panReputationLady.numDuelSuccess.Enabled = False
        End Try

        Try
            panReputationLady.numEscortLadySuccess.Value = CDec(Tweaks.ReputationLady.EscortLadySuccess)
        Catch
            panReputationLady.numEscortLadySuccess.Enabled = False
        End Try

        Try
            panReputationLady.numRescueLordSuccess.Value = CDec(Tweaks.ReputationLady.RescueLordSuccess)
        Catch
            panReputationLady.numRescueLordSuccess.Enabled = False
        End Try

        'reputation lord part 1
        Try
            ' The lord reputation values are spread over three panels, but all of them come from
            ' the single Tweaks.ReputationLord group. Which control gets which member is fixed
            ' only by these lines.
            panReputationLord1.numDealWithBanditsAccept.Value = CDec(Tweaks.ReputationLord.DealWithBanditsAccept)
        Catch
            panReputationLord1.numDealWithBanditsAccept.Enabled = False
        End Try

        Try
            panReputationLord1.numDealWithBanditsFailed.Value = CDec(Tweaks.ReputationLord.DealWithBanditsFailed)
        Catch
            panReputationLord1.numDealWithBanditsFailed.Enabled = False
        End Try

        Try
            panReputationLord1.numDealWithBanditsSuccess.Value = CDec(Tweaks.ReputationLord.DealWithBanditsSuccess)
        Catch
            panReputationLord1.numDealWithBanditsSuccess.Enabled = False
        End Try

        Try
            panReputationLord1.numFollowSpyAccept.Value = CDec(Tweaks.ReputationLord.FollowSpyAccept)
        Catch
            panReputationLord1.numFollowSpyAccept.Enabled = False
        End Try

        Try
            panReputationLord1.numFollowSpyCaptureBoth.Value = CDec(Tweaks.ReputationLord.FollowSpyCaptureBoth)
        Catch
            panReputationLord1.numFollowSpyCaptureBoth.Enabled = False
        End Try

        Try
            panReputationLord1.numFollowSpyCaptureFacilitator.Value = CDec(Tweaks.ReputationLord.FollowSpyCaptureFacilitator)
        Catch
            panReputationLord1.numFollowSpyCaptureFacilitator.Enabled = False
        End Try

        Try
            panReputationLord1.numFollowSpyCaptureNeither.Value = CDec(Tweaks.ReputationLord.FollowSpyCaptureNeither)
        Catch
            panReputationLord1.numFollowSpyCaptureNeither.Enabled = False
        End Try

        Try
            panReputationLord1.numFollowSpyCaptureSpy.Value = CDec(Tweaks.ReputationLord.FollowSpyCaptureSpy)
        Catch
            panReputationLord1.numFollowSpyCaptureSpy.Enabled = False
        End Try

        Try
            panReputationLord1.numIncriminateCommanderAccept.Value = CDec(Tweaks.ReputationLord.IncriminateCommanderAccept)
        Catch
            panReputationLord1.numIncriminateCommanderAccept.Enabled = False
        End Try

        Try
            panReputationLord1.numIncriminateCommanderFailed.Value = CDec(Tweaks.ReputationLord.IncriminateCommanderFailed)
        Catch
            panReputationLord1.numIncriminateCommanderFailed.Enabled = False
        End Try

        Try
            panReputationLord1.numIncriminateCommanderReject.Value = CDec(Tweaks.ReputationLord.IncriminateCommanderReject)
        Catch
            panReputationLord1.numIncriminateCommanderReject.Enabled = False
        End Try

        Try
            panReputationLord1.numIncriminateCommanderSuccess.Value = CDec(Tweaks.ReputationLord.IncriminateCommanderSuccess)
        Catch
            panReputationLord1.numIncriminateCommanderSuccess.Enabled = False
        End Try

        Try
            panReputationLord1.numMeetSpyAccept.Value = CDec(Tweaks.ReputationLord.MeetSpyAccept)
        Catch
            panReputationLord1.numMeetSpyAccept.Enabled = False
        End Try

        Try
            panReputationLord1.numMeetSpySuccess.Value = CDec(Tweaks.ReputationLord.MeetSpySuccess)
        Catch
            panReputationLord1.numMeetSpySuccess.Enabled = False
        End Try

        Try
            panReputationLord1.numRaidCaravanSuccess.Value = CDec(Tweaks.ReputationLord.RaidCaravanSuccess)
        Catch
            panReputationLord1.numRaidCaravanSuccess.Enabled = False
        End Try

        Try
            panReputationLord1.numSerfsFailed.Value = CDec(Tweaks.ReputationLord.SerfsFailed)
        Catch
            panReputationLord1.numSerfsFailed.Enabled = False
        End Try

        Try
            panReputationLord1.numSerfsLetGo.Value = CDec(Tweaks.ReputationLord.SerfsLetGo)
        Catch
            panReputationLord1.numSerfsLetGo.Enabled = False
        End Try

        Try
            panReputationLord1.numSerfsSuccess.Value = CDec(Tweaks.ReputationLord.SerfsSuccess)
        Catch
            panReputationLord1.numSerfsSuccess.Enabled = False
        End Try

        'reputation lord part 2
        Try
            ' The second lord-reputation panel still reads from Tweaks.ReputationLord, the same
            ' group as the first.
            panReputationLord2.numAskForPardonAccept.Value = CDec(Tweaks.ReputationLord.AskForPardonAccept)
        Catch
            panReputationLord2.numAskForPardonAccept.Enabled = False
        End Try

        Try
            panReputationLord2.numAskForPardonReject.Value = CDec(Tweaks.ReputationLord.AskForPardonReject)
        Catch
            panReputationLord2.numAskForPardonReject.Enabled = False
        End Try

        Try
            panReputationLord2.numCaptureLordAccept.Value = CDec(Tweaks.ReputationLord.CaptureLordAccept)
        Catch
            panReputationLord2.numCaptureLordAccept.Enabled = False
        End Try

        Try
            panReputationLord2.numCaptureLordSuccess.Value = CDec(Tweaks.ReputationLord.CaptureLordSuccess)
        Catch
            panReputationLord2.numCaptureLordSuccess.Enabled = False
        End Try

        Try
            panReputationLord2.numCollectDebtAccept.Value = CDec(Tweaks.ReputationLord.CollectDebtAccept)
        Catch
            panReputationLord2.numCollectDebtAccept.Enabled = False
        End Try

        Try
            panReputationLord2.numCollectDebtSuccess.Value = CDec(Tweaks.ReputationLord.CollectDebtSuccess)
        Catch
            panReputationLord2.numCollectDebtSuccess.Enabled = False
        End Try

        Try
            panReputationLord2.numCollectTaxesAccept.Value = CDec(Tweaks.ReputationLord.CollectTaxesAccept)
        Catch
            panReputationLord2.numCollectTaxesAccept.Enabled = False
        End Try

        Try
            panReputationLord2.numCollectTaxesFailed.Value = CDec(Tweaks.ReputationLord.CollectTaxesFailed)
        Catch
            panReputationLord2.numCollectTaxesFailed.Enabled = False
        End Try

        Try
            panReputationLord2.numCollectTaxesSuccess.Value = CDec(Tweaks.ReputationLord.CollectTaxesSuccess)
        Catch
            panReputationLord2.numCollectTaxesSuccess.Enabled = False
        End Try

        Try
            panReputationLord2.numDeliverMessageEnemySuccess.Value = CDec(Tweaks.ReputationLord.DeliverMessageEnemySuccess)
        Catch
            panReputationLord2.numDeliverMessageEnemySuccess.Enabled = False
        End Try

        Try
            panReputationLord2.numDeliverMessageFriendSuccess.Value = CDec(Tweaks.ReputationLord.DeliverMessageFriendSuccess)
        Catch
            panReputationLord2.numDeliverMessageFriendSuccess.Enabled = False
        End Try

        Try
            panReputationLord2.numDeliverMessageReject.Value = CDec(Tweaks.ReputationLord.DeliverMessageReject)
        Catch
            panReputationLord2.numDeliverMessageReject.Enabled = False
        End Try

        Try
            panReputationLord2.numKillFugitiveAccept.Value = CDec(Tweaks.ReputationLord.KillFugitiveAccept)
        Catch
            panReputationLord2.numKillFugitiveAccept.Enabled = False
        End Try

        Try
            panReputationLord2.numKillFugitiveFailed.Value = CDec(Tweaks.ReputationLord.KillFugitiveFailed)
        Catch
            panReputationLord2.numKillFugitiveFailed.Enabled = False
        End Try

        Try
            panReputationLord2.numKillFugitiveSuccessNoReward.Value = CDec(Tweaks.ReputationLord.KillFugitiveSuccessNoReward)
        Catch
            panReputationLord2.numKillFugitiveSuccessNoReward.Enabled = False
        End Try

        Try
            panReputationLord2.numKillFugitiveSuccessReward.Value = CDec(Tweaks.ReputationLord.KillFugitiveSuccessReward)
        Catch
            panReputationLord2.numKillFugitiveSuccessReward.Enabled = False
        End Try

        Try
            panReputationLord2.numKillMerchantLetGo.Value = CDec(Tweaks.ReputationLord.KillMerchantLetGo)
        Catch
            panReputationLord2.numKillMerchantLetGo.Enabled = False
        End Try

        Try
            panReputationLord2.numKillMerchantSuccess.Value = CDec(Tweaks.ReputationLord.KillMerchantSuccess)
        Catch
            panReputationLord2.numKillMerchantSuccess.Enabled = False
        End Try

        Try
            panReputationLord2.numTrainTroopsAccept.Value = CDec(Tweaks.ReputationLord.TrainTroopsAccept)
        Catch
            panReputationLord2.numTrainTroopsAccept.Enabled = False
        End Try

        Try
            panReputationLord2.numTrainTroopsSuccess.Value = CDec(Tweaks.ReputationLord.TrainTroopsSuccess)
        Catch
            panReputationLord2.numTrainTroopsSuccess.Enabled = False
        End Try

        'reputation lord part 3
        Try
            ' The third lord-reputation panel also reads from Tweaks.ReputationLord.
            panReputationLord3.numBattleAttackFriend.Value = CDec(Tweaks.ReputationLord.BattleAttackFriend)
        Catch
            panReputationLord3.numBattleAttackFriend.Enabled = False
        End Try

        Try
            panReputationLord3.numBattleAvoid.Value = CDec(Tweaks.ReputationLord.BattleAvoid)
        Catch
            panReputationLord3.numBattleAvoid.Enabled = False
        End Try

        Try
            panReputationLord3.numBattleCallOffAttack.Value = CDec(Tweaks.ReputationLord.BattleCallOffAttack)
        Catch
            panReputationLord3.numBattleCallOffAttack.Enabled = False
        End Try

        Try
            panReputationLord3.numBattleSurrenderOrDie.Value = CDec(Tweaks.ReputationLord.BattleSurrenderOrDie)
        Catch
            panReputationLord3.numBattleSurrenderOrDie.Enabled = False
        End Try

        Try
            panReputationLord3.numBringCattleAccept.Value = CDec(Tweaks.ReputationLord.BringCattleAccept)
        Catch
            panReputationLord3.numBringCattleAccept.Enabled = False
        End Try

        Try
            panReputationLord3.numBringCattleSuccess.Value = CDec(Tweaks.ReputationLord.BringCattleSuccess)
        Catch
            panReputationLord3.numBringCattleSuccess.Enabled = False
        End Try

        Try
            panReputationLord3.numCaptureLordFree.Value = CDec(Tweaks.ReputationLord.CaptureLordFree)
        Catch
            panReputationLord3.numCaptureLordFree.Enabled = False
        End Try

        Try
            panReputationLord3.numCaptureLordPrisoner.Value = CDec(Tweaks.ReputationLord.CaptureLordPrisoner)
        Catch
            panReputationLord3.numCaptureLordPrisoner.Enabled = False
        End Try

        Try
            panReputationLord3.numJoinClaimant.Value = CDec(Tweaks.ReputationLord.JoinClaimant)
        Catch
            panReputationLord3.numJoinClaimant.Enabled = False
        End Try

        Try
            panReputationLord3.numLendCompanion.Value = CDec(Tweaks.ReputationLord.LendCompanion)
        Catch
            panReputationLord3.numLendCompanion.Enabled = False
        End Try

        Try
            panReputationLord3.numReportForCampaign.Value = CDec(Tweaks.ReputationLord.ReportForCampaign)
        Catch
            panReputationLord3.numReportForCampaign.Enabled = False
        End Try

        Try
            panReputationLord3.numRescueLordFree.Value = CDec(Tweaks.ReputationLord.RescueLordFree)
        Catch
            panReputationLord3.numRescueLordFree.Enabled = False
        End Try

        Try
            panReputationLord3.numRescueLordPrisoner.Value = CDec(Tweaks.ReputationLord.RescueLordPrisoner)
        Catch
            panReputationLord3.numRescueLordPrisoner.Enabled = False
        End Try

        Try
            panReputationLord3.numScoutAccept.Value = CDec(Tweaks.ReputationLord.ScoutAccept)
        Catch
            panReputationLord3.numScoutAccept.Enabled = False
        End Try

        Try
            panReputationLord3.numScoutSuccess.Value = CDec(Tweaks.ReputationLord.ScoutSuccess)
        Catch
            panReputationLord3.numScoutSuccess.Enabled = False
        End Try

        '-----------------------------------------------------------------------
        'tax inefficiency
        '-----------------------------------------------------------------------
        Try
            ' Tax inefficiency thresholds and percentages are read as stored. No check ties the
            ' poor, average and good values into any order.
            panTaxInefficiency.numCentersRequiredAverage.Value = CDec(Tweaks.TaxInefficiency.CentersRequiredAverage)
        Catch
            panTaxInefficiency.numCentersRequiredAverage.Enabled = False
        End Try

        Try
            panTaxInefficiency.numCentersRequiredGood.Value = CDec(Tweaks.TaxInefficiency.CentersRequiredGood)
        Catch
            panTaxInefficiency.numCentersRequiredGood.Enabled = False
        End Try

        Try
            panTaxInefficiency.numCentersRequiredPoor.Value = CDec(Tweaks.TaxInefficiency.CentersRequiredPoor)
        Catch
            panTaxInefficiency.numCentersRequiredPoor.Enabled = False
        End Try

        Try
            panTaxInefficiency.numMaxInefficiency.Value = CDec(Tweaks.TaxInefficiency.MaxInefficiency)
        Catch
            panTaxInefficiency.numMaxInefficiency.Enabled = False
        End Try

        Try
            panTaxInefficiency.numPercentInefficiencyAverage.Value = CDec(Tweaks.TaxInefficiency.PercentInefficiencyAverage)
        Catch
            panTaxInefficiency.numPercentInefficiencyAverage.Enabled = False
        End Try

        Try
            panTaxInefficiency.numPercentInefficiencyGood.Value = CDec(Tweaks.TaxInefficiency.PercentInefficiencyGood)
        Catch
            panTaxInefficiency.numPercentInefficiencyGood.Enabled = False
        End Try

        Try
            panTaxInefficiency.numPercentInefficiencyPoor.Value = CDec(Tweaks.TaxInefficiency.PercentInefficiencyPoor)
        Catch
            panTaxInefficiency.numPercentInefficiencyPoor.Enabled = False
        End Try

        '-----------------------------------------------------------------------
        'fiefs
        '-----------------------------------------------------------------------
        Try
            ' Village, town and castle base incomes are shown as stored. The divider below is the
            ' only fief value that is transformed.
            panFiefIncome.numBaseIncomeVillage.Value = CDec(Tweaks.FiefIncome.BaseIncomeVillage)
        Catch
            panFiefIncome.numBaseIncomeVillage.Enabled = False
        End Try

        Try
            panFiefIncome.numBaseIncomeTown.Value = CDec(Tweaks.FiefIncome.BaseIncomeTown)
        Catch
            panFiefIncome.numBaseIncomeTown.Enabled = False
        End Try

        Try
            panFiefIncome.numBaseIncomeCastle.Value = CDec(Tweaks.FiefIncome.BaseIncomeCastle)
        Catch
            panFiefIncome.numBaseIncomeCastle.Enabled = False
        End Try

        Try
            ' Shown as 100 divided by the stored divider, times 120. A divider of 100 shows 120,
            ' 80 shows 150, and 150 shows 80. Decimal division by zero throws and disables the
            ' control. A divider that does not divide evenly, such as 70, gives 171.428…, which
            ' the control receives in full and displays according to its DecimalPlaces, or rejects
            ' if above Maximum.
            panFiefIncome.numDivider.Value = (100 / CDec(Tweaks.FiefIncome.Divider) * 120)
        Catch
            panFiefIncome.numDivider.Enabled = False
        End Try
        '-----------------------------------------------------------------------
        'Assigning Fiefs
        '-----------------------------------------------------------------------
        Try
            ' The relation gained when assigning fiefs, and the five multiplier bands that follow,
            ' are each read on their own.
            panAssigningFiefs.numRelationGained.Value = CDec(Tweaks.AssigningFiefs.RelationGained)
        Catch
            panAssigningFiefs.numRelationGained.Enabled = False
        End Try

        Try
            ' The five multipliers are separate stored values, one per band (1–3, 4–7, 8–15,
            ' 16–31, 32+). A failure in one band does not disable the others.
            panAssigningFiefs.numMultiplier1_3.Value = CDec(Tweaks.AssigningFiefs.Multiplier1_3)
        Catch
            panAssigningFiefs.numMultiplier1_3.Enabled = False
        End Try

        Try
            panAssigningFiefs.numMultiplier4_7.Value = CDec(Tweaks.AssigningFiefs.Multiplier4_7)
        Catch
            panAssigningFiefs.numMultiplier4_7.Enabled = False
        End Try

        Try
            panAssigningFiefs.numMultiplier8_15.Value = CDec(Tweaks.AssigningFiefs.Multiplier8_15)
        Catch
            panAssigningFiefs.numMultiplier8_15.Enabled = False
        End Try

        Try
            panAssigningFiefs.numMultiplier16_31.Value = CDec(Tweaks.AssigningFiefs.Multiplier16_31)
        Catch
            panAssigningFiefs.numMultiplier16_31.Enabled = False
        End Try

        Try
            panAssigningFiefs.numMultiplier32Plus.Value = CDec(Tweaks.AssigningFiefs.Multiplier32Plus)
        Catch
            panAssigningFiefs.numMultiplier32Plus.Enabled = False
        End Try

        '-----------------------------------------------------------------------
        'misc
        '-----------------------------------------------------------------------
        If Tweaks.Misc.DisableStatLossFlag = 0 Then
            ' A stored flag of 0 ticks the box and any other value unticks it, so a ticked box
            ' corresponds to a stored 0. This comparison is outside any Try.
            panMisc.chkDisableStatLoss.Checked = True
        Else
            panMisc.chkDisableStatLoss.Checked = False
        End If

        Try
            ' Shown as 1000 divided by the stored hours: 50 shows 20, and 40 shows 25. A stored 3
            ' gives 333.33…, kept as a Decimal and displayed according to the control's
            ' DecimalPlaces, or rejected if above Maximum. Zero throws DivideByZeroException and
            ' disables the control.
            panMisc.numHoursToReadBook.Value = 1000 / CDec(Tweaks.Misc.HoursToReadBook)
        Catch
            panMisc.numHoursToReadBook.Enabled = False
        End Try

        '-----------------------------------------------------------------------
        'quests amounts
        '-----------------------------------------------------------------------

        'social quests

        'deliver message to prisoner lord
        Try
            ' Lady quest amounts are read as stored, each in its own Try.
            panQuestsLady.numDeliverMessageToPrisonerLord.Value = CDec(Tweaks.QuestsLady.DeliverMessageToPrisonerLord)
        Catch
            panQuestsLady.numDeliverMessageToPrisonerLord.Enabled = False
        End Try

        'duel for lady
        Try
            panQuestsLady.numDuelForLady.Value = CDec(Tweaks.QuestsLady.DuelForLady)
        Catch
            panQuestsLady.numDuelForLady.Enabled = False
        End Try

        'rescue lord
        Try
            panQuestsLady.numRescueLord.Value = CDec(Tweaks.QuestsLady.RescueLord)
        Catch
            panQuestsLady.numRescueLord.Enabled = False
        End Try

        'lord quests
        'bring back the serfs
        Try
            ' Each lord quest amount has its own Try. Lend Surgeon is read like the others, from
            ' Tweaks.QuestsLord.
            panQuestsLord.numBringBackSerfs.Value = CDec(Tweaks.QuestsLord.BringBackSerfs)
        Catch
            panQuestsLord.numBringBackSerfs.Enabled = False
        End Try

        'capture enemy lord
        Try
            panQuestsLord.numCaptureEnemyLord.Value = CDec(Tweaks.QuestsLord.CaptureEnemyLord)
        Catch
            panQuestsLord.numCaptureEnemyLord.Enabled = False
        End Try

        'capture prisoners
        Try
            panQuestsLord.numCapturePrisoners.Value = CDec(Tweaks.QuestsLord.CapturePrisoners)
        Catch
            panQuestsLord.numCapturePrisoners.Enabled = False
        End Try

        'collect debt
        Try
            panQuestsLord.numCollectDebt.Value = CDec(Tweaks.QuestsLord.CollectDebt)
        Catch
            panQuestsLord.numCollectDebt.Enabled = False
        End Try

        'collect taxes
        Try
            panQuestsLord.numCollectTaxes.Value = CDec(Tweaks.QuestsLord.CollectTaxes)
        Catch
            panQuestsLord.numCollectTaxes.Enabled = False
        End Try

        'deliver message
        Try
            panQuestsLord.numDeliverMessage.Value = CDec(Tweaks.QuestsLord.DeliverMessage)
        Catch
            panQuestsLord.numDeliverMessage.Enabled = False
        End Try

        'escort a lady
        Try
            panQuestsLord.numEscortLady.Value = CDec(Tweaks.QuestsLord.EscortLady)
        Catch
            panQuestsLord.numEscortLady.Enabled = False
        End Try

        'follow spy
        Try
            panQuestsLord.numFollowSpy.Value = CDec(Tweaks.QuestsLord.FollowSpy)
        Catch
            panQuestsLord.numFollowSpy.Enabled = False
        End Try

        'hunt down fugitive
        Try
            panQuestsLord.numHuntDownFugitive.Value = CDec(Tweaks.QuestsLord.HuntDownFugitive)
        Catch
            panQuestsLord.numHuntDownFugitive.Enabled = False
        End Try

        'incriminate commander
        Try
            panQuestsLord.numIncriminateCommander.Value = CDec(Tweaks.QuestsLord.IncriminateCommander)
        Catch
            panQuestsLord.numIncriminateCommander.Enabled = False
        End Try

        'kill merchant
        Try
            panQuestsLord.numKillMerchant.Value = CDec(Tweaks.QuestsLord.KillMerchant)
        Catch
            panQuestsLord.numKillMerchant.Enabled = False
        End Try

        'lend companion
        Try
            panQuestsLord.numLendCompanion.Value = CDec(Tweaks.QuestsLord.LendCompanion)
        Catch
            panQuestsLord.numLendCompanion.Enabled = False
        End Try

        'lend surgeon
        Try
            panQuestsLord.numLendSurgeon.Value = CDec(Tweaks.QuestsLord.LendSurgeon)
        Catch
            panQuestsLord.numLendSurgeon.Enabled = False
        End Try

        'meet spy
        Try
            panQuestsLord.numMeetSpy.Value = CDec(Tweaks.QuestsLord.MeetSpy)
        Catch
            panQuestsLord.numMeetSpy.Enabled = False
        End Try

        'raid caravan
        Try
            panQuestsLord.numRaidCaravan.Value = CDec(Tweaks.QuestsLord.RaidCaravan)
        Catch
            panQuestsLord.numRaidCaravan.Enabled = False
        End Try

        'train troops
        Try
            panQuestsLord.numTrainTroops.Value = CDec(Tweaks.QuestsLord.TrainTroops)
        Catch
            panQuestsLord.numTrainTroops.Enabled = False
        End Try

        'Mercenaries Sword Mission
        Try
            'mercenaries available min
            panMisc.numMercenariesAvailableMin.Value = CDec(Tweaks.Misc.MercenariesAvailableMin)
        Catch
            panMisc.numMercenariesAvailableMin.Enabled = False
        End Try

        ' The maximum is shown one less than stored: a stored 11 shows 10. For a value to come out
        ' unchanged after being read and written back, the reverse step has to add the 1 again.
        ' The minimum just above has no such offset.
        Try
            'mercenaries available max
            panMisc.numMercenariesAvailableMax.Value = CDec(Tweaks.Misc.MercenariesAvailableMax - 1)
        Catch
            panMisc.numMercenariesAvailableMax.Enabled = False
        End Try

        'Right To Rule
        Try
            'companion returns to spread word of a ruler
            panRightToRule.numCompanionReturnsSpreadWord.Value = CDec(Tweaks.RightToRule.CompanionReturnsSpreadWord)
        Catch
            panRightToRule.numCompanionReturnsSpreadWord.Enabled = False
        End Try

        ' Most Right To Rule values go to the Right To Rule panel as stored. Get Married, further
        ' down, is read from the same Tweaks group onto the same panel.
        Try
            'lord returns with a letter
            panRightToRule.numCompanionReturnsWithLetter.Value = CDec(Tweaks.RightToRule.CompanionReturnsWithLetter)
        Catch
            panRightToRule.numCompanionReturnsWithLetter.Enabled = False
        End Try

        Try
            'make peace
            panRightToRule.numMakePeace.Value = CDec(Tweaks.RightToRule.MakePeace)
        Catch
            panRightToRule.numMakePeace.Enabled = False
        End Try

        Try
            'recruit lord
            panRightToRule.numRecruitLord.Value = CDec(Tweaks.RightToRule.RecruitLord)
        Catch
            panRightToRule.numRecruitLord.Enabled = False
        End Try

        Try
            'resolve dispute aborted
            panRightToRule.numResolveDisputeAborted.Value = CDec(Tweaks.RightToRule.ResolveDisputeAborted)
        Catch
            panRightToRule.numResolveDisputeAborted.Enabled = False
        End Try

        'Get Married
        Try
            'get married
            panRightToRule.numGetMarried.Value = CDec(Tweaks.RightToRule.GetMarried)
        Catch
            ' A failure in the Get Married read disables only that spinner. The siege section
            ' below starts fresh.
            panRightToRule.numGetMarried.Enabled = False
        End Try


        '-----------------------------------------------------------------------
        ' Sieges
        '-----------------------------------------------------------------------

        'Siege tower speed modifier
        Try
            ' The tower speed multiplier, ladder divider and tower height multiplier are shown as
            ' stored, with no percentage or offset conversion.
            panSieges.numSiegeTowerSpeedMultiplier.Value = CDec(Tweaks.Sieges.SiegeTowerSpeedMultiplier)
        Catch
            panSieges.numSiegeTowerSpeedMultiplier.Enabled = False
        End Try

        'ladder height divider
        Try
            panSieges.numLadderDivider.Value = CDec(Tweaks.Sieges.LadderDivider)
        Catch
            panSieges.numLadderDivider.Enabled = False
        End Try

        'siege tower height multiplier
        Try
            panSieges.numSiegeTowerMultiplier.Value = CDec(Tweaks.Sieges.SiegeTowerMultiplier)
        Catch
            panSieges.numSiegeTowerMultiplier.Enabled = False
        End Try

        '-----------------------------------------------------------------------
        'battle map size
        '-----------------------------------------------------------------------
        'steppe
        Try
            ' ConvertHexToDecimal is given the five characters that start at zero-based index 21
            ' of the stored text. A string shorter than 26 characters makes Substring throw
            ' ArgumentOutOfRangeException, and the control is disabled. The four open terrains use
            ' index 21; the forest terrains below use 13.
            panBattleMapSize.numSteppe.Value = CDec(ConvertHexToDecimal(Tweaks.BattleMapSize.Steppe.Substring(21, 5)))
        Catch
            panBattleMapSize.numSteppe.Enabled = False
        End Try

        'plain
        Try
            panBattleMapSize.numPlain.Value = CDec(ConvertHexToDecimal(Tweaks.BattleMapSize.Plain.Substring(21, 5)))
        Catch
            panBattleMapSize.numPlain.Enabled = False
        End Try

        'snow
        Try
            panBattleMapSize.numSnow.Value = CDec(ConvertHexToDecimal(Tweaks.BattleMapSize.Snow.Substring(21, 5)))
        Catch
            panBattleMapSize.numSnow.Enabled = False
        End Try

        'desert
        Try
            panBattleMapSize.numDesert.Value = CDec(ConvertHexToDecimal(Tweaks.BattleMapSize.Desert.Substring(21, 5)))
        Catch
            panBattleMapSize.numDesert.Enabled = False
        End Try

        'steppe forest
        Try
            ' The forest terrains take five characters from index 13, so their stored strings need
            ' at least 18 characters. Changing either offset reads a different part of the text.
            panBattleMapSize.numSteppeForest.Value = CDec(ConvertHexToDecimal(Tweaks.BattleMapSize.SteppeForest.Substring(13, 5)))
        Catch
            panBattleMapSize.numSteppeForest.Enabled = False
        End Try

        'plain forest
        Try
            panBattleMapSize.numPlainForest.Value = CDec(ConvertHexToDecimal(Tweaks.BattleMapSize.PlainForest.Substring(13, 5)))
        Catch
            panBattleMapSize.numPlainForest.Enabled = False
        End Try

        'snow forest
        Try
            panBattleMapSize.numSnowForest.Value = CDec(ConvertHexToDecimal(Tweaks.BattleMapSize.SnowForest.Substring(13, 5)))
        Catch
            panBattleMapSize.numSnowForest.Enabled = False
        End Try

        'desert forest
        Try
            panBattleMapSize.numDesertForest.Value = CDec(ConvertHexToDecimal(Tweaks.BattleMapSize.DesertForest.Substring(13, 5)))
        Catch
            panBattleMapSize.numDesertForest.Enabled = False
        End Try
        '-----------------------------------------------------------------------
        'merchants numbers
        '-----------------------------------------------------------------------

        Try
            ' Merchant Max, Min and Threshold for armour, goods, horses and weapons are read one
            ' by one. Nothing checks that Min is not above Max.
            panMerchants.numArmorMax.Value = CDec(Tweaks.Merchants.ArmorMax)
        Catch
            panMerchants.numArmorMax.Enabled = False
        End Try

        Try
            panMerchants.numArmorMin.Value = CDec(Tweaks.Merchants.ArmorMin)
        Catch
            panMerchants.numArmorMin.Enabled = False
        End Try

        Try
            panMerchants.numArmorThreshold.Value = CDec(Tweaks.Merchants.ArmorThreshold)
        Catch
            panMerchants.numArmorThreshold.Enabled = False
        End Try

        Try
            panMerchants.numGoodsMax.Value = CDec(Tweaks.Merchants.GoodsMax)
        Catch
            panMerchants.numGoodsMax.Enabled = False
        End Try

        Try
            panMerchants.numGoodsMin.Value = CDec(Tweaks.Merchants.GoodsMin)
        Catch
            panMerchants.numGoodsMin.Enabled = False
        End Try

        Try
            panMerchants.numGoodsThreshold.Value = CDec(Tweaks.Merchants.GoodsThreshold)
        Catch
            panMerchants.numGoodsThreshold.Enabled = False
        End Try

        Try
            panMerchants.numHorseMax.Value = CDec(Tweaks.Merchants.HorseMax)
        Catch
            panMerchants.numHorseMax.Enabled = False
        End Try

        Try
            panMerchants.numHorseMin.Value = CDec(Tweaks.Merchants.HorseMin)
        Catch
            panMerchants.numHorseMin.Enabled = False
        End Try

        Try
            panMerchants.numHorseThreshold.Value = CDec(Tweaks.Merchants.HorseThreshold)
        Catch
            panMerchants.numHorseThreshold.Enabled = False
        End Try

        Try
            panMerchants.numWeaponsMax.Value = CDec(Tweaks.Merchants.WeaponsMax)
        Catch
            panMerchants.numWeaponsMax.Enabled = False
        End Try

        Try
            panMerchants.numWeaponsMin.Value = CDec(Tweaks.Merchants.WeaponsMin)
        Catch
            panMerchants.numWeaponsMin.Enabled = False
        End Try

        Try
            panMerchants.numWeaponsThreshold.Value = CDec(Tweaks.Merchants.WeaponsThreshold)
        Catch
            panMerchants.numWeaponsThreshold.Enabled = False
        End Try
        '-----------------------------------------------------------------------
        'enable/disable player kingdom color change
        '-----------------------------------------------------------------------
        If okToChangePlayerFactionColor = True Then
            ' This runs after the faction colours are loaded and only toggles Enabled on the
            ' supporters' current box and its two default boxes, never their colours. The flag is
            ' read as it stands when this method runs.
            panFactionColors.lblCurrentColorPlayerSupportersBox.Enabled = True
            panFactionColors.lblDefaultColorPlayerSupportersBox.Enabled = True
            panFactionColors.lblDefaultColorPlayerSupportersBox2.Enabled = True
        Else
            panFactionColors.lblCurrentColorPlayerSupportersBox.Enabled = False
            panFactionColors.lblDefaultColorPlayerSupportersBox.Enabled = False
            panFactionColors.lblDefaultColorPlayerSupportersBox2.Enabled = False
        End If

        '-----------------------------------------------------------------------
        'traits
        '-----------------------------------------------------------------------

        'honor: other
        Try
            ' Honor values for non-quest actions are read as stored, each in its own Try.
            panHonorOther.numAbandonCauseOfPretender.Value = CDec(Tweaks.HonorOther.AbandonCauseOfPretender)
        Catch
            panHonorOther.numAbandonCauseOfPretender.Enabled = False
        End Try

        Try
            panHonorOther.numAllowDefeatedLordFree.Value = CDec(Tweaks.HonorOther.AllowDefeatedLordFree)
        Catch
            panHonorOther.numAllowDefeatedLordFree.Enabled = False
        End Try

        Try
            panHonorOther.numAllowPrisonerLordFree.Value = CDec(Tweaks.HonorOther.AllowPrisonerLordFree)
        Catch
            panHonorOther.numAllowPrisonerLordFree.Enabled = False
        End Try

        Try
            panHonorOther.numAttackNoProvocation.Value = CDec(Tweaks.HonorOther.AttackNoProvocation)
        Catch
            panHonorOther.numAttackNoProvocation.Enabled = False
        End Try

        Try
            panHonorOther.numBreakTruce.Value = CDec(Tweaks.HonorOther.BreakTruce)
        Catch
            panHonorOther.numBreakTruce.Enabled = False
        End Try

        Try
            panHonorOther.numConfirmRansomDemand.Value = CDec(Tweaks.HonorOther.ConfirmRansomDemand)
        Catch
            panHonorOther.numConfirmRansomDemand.Enabled = False
        End Try

        Try
            panHonorOther.numDeclareWar.Value = CDec(Tweaks.HonorOther.DeclareWar)
        Catch
            panHonorOther.numDeclareWar.Enabled = False
        End Try

        Try
            panHonorOther.numIgnoreProvocation.Value = CDec(Tweaks.HonorOther.IgnoreProvocation)
        Catch
            panHonorOther.numIgnoreProvocation.Enabled = False
        End Try

        Try
            panHonorOther.numMakePeace.Value = CDec(Tweaks.HonorOther.MakePeace)
        Catch
            panHonorOther.numMakePeace.Enabled = False
        End Try

        Try
            panHonorOther.numRejectRansom.Value = CDec(Tweaks.HonorOther.RejectRansom)
        Catch
            panHonorOther.numRejectRansom.Enabled = False
        End Try

        Try
            panHonorOther.numSelectNobleBackground.Value = CDec(Tweaks.HonorOther.SelectNobleBackground)
        Catch
            panHonorOther.numSelectNobleBackground.Enabled = False
        End Try

        'honor quests

        Try
            ' Honor values tied to quests follow the same pattern. The two numbered defeat-bandits
            ' and refuse-sacrifice values are independent members.
            panHonorQuests.numCauseProvocation.Value = CDec(Tweaks.HonorQuests.CauseProvocation)
        Catch
            panHonorQuests.numCauseProvocation.Enabled = False
        End Try

        Try
            panHonorQuests.numDefeatBandits1.Value = CDec(Tweaks.HonorQuests.DefeatBandits1)
        Catch
            panHonorQuests.numDefeatBandits1.Enabled = False
        End Try

        Try
            panHonorQuests.numDefeatBandits2.Value = CDec(Tweaks.HonorQuests.DefeatBandits2)
        Catch
            panHonorQuests.numDefeatBandits2.Enabled = False
        End Try

        Try
            panHonorQuests.numDuelFailed.Value = CDec(Tweaks.HonorQuests.DuelFailed)
        Catch
            panHonorQuests.numDuelFailed.Enabled = False
        End Try

        Try
            panHonorQuests.numDuelSuccessNoReward.Value = CDec(Tweaks.HonorQuests.DuelSuccessNoReward)
        Catch
            panHonorQuests.numDuelSuccessNoReward.Enabled = False
        End Try

        Try
            panHonorQuests.numDuelSuccessReward.Value = CDec(Tweaks.HonorQuests.DuelSuccessReward)
        Catch
            panHonorQuests.numDuelSuccessReward.Enabled = False
        End Try

        Try
            panHonorQuests.numHuntDownFugitive.Value = CDec(Tweaks.HonorQuests.HuntDownFugitive)
        Catch
            panHonorQuests.numHuntDownFugitive.Enabled = False
        End Try

        Try
            panHonorQuests.numIncriminateRefuseSacrifice1.Value = CDec(Tweaks.HonorQuests.IncriminateRefuseSacrifice1)
        Catch
            panHonorQuests.numIncriminateRefuseSacrifice1.Enabled = False
        End Try

        Try
            panHonorQuests.numIncriminateRefuseSacrifice2.Value = CDec(Tweaks.HonorQuests.IncriminateRefuseSacrifice2)
        Catch
            panHonorQuests.numIncriminateRefuseSacrifice2.Enabled = False
        End Try

        Try
            panHonorQuests.numIncriminateReject.Value = CDec(Tweaks.HonorQuests.IncriminateReject)
        Catch
            panHonorQuests.numIncriminateReject.Enabled = False
        End Try

        Try
            panHonorQuests.numIncriminateSuccess.Value = CDec(Tweaks.HonorQuests.IncriminateSuccess)
        Catch
            panHonorQuests.numIncriminateSuccess.Enabled = False
        End Try

        Try
            panHonorQuests.numIntrigueAcceptBlame.Value = CDec(Tweaks.HonorQuests.IntrigueAcceptBlame)
        Catch
            panHonorQuests.numIntrigueAcceptBlame.Enabled = False
        End Try

        Try
            panHonorQuests.numIntrigueDeflectBlame.Value = CDec(Tweaks.HonorQuests.IntrigueDeflectBlame)
        Catch
            panHonorQuests.numIntrigueDeflectBlame.Enabled = False
        End Try

        Try
            panHonorQuests.numJoinFaction.Value = CDec(Tweaks.HonorQuests.JoinFaction)
        Catch
            panHonorQuests.numJoinFaction.Enabled = False
        End Try

        Try
            panHonorQuests.numMakePeace.Value = CDec(Tweaks.HonorQuests.MakePeace)
        Catch
            panHonorQuests.numMakePeace.Enabled = False
        End Try

        '-----------------------------------------------------------------------
        'mercenary contract lengths
        '-----------------------------------------------------------------------
        Try
            ' The initial and renewal contract lengths are read separately. A bad renewal value
            ' does not affect the initial length.
            panMisc.numMercenaryContractLengthInitial.Value = CDec(Tweaks.Misc.MercenaryContractLengthInitial)
        Catch
            panMisc.numMercenaryContractLengthInitial.Enabled = False
        End Try

        Try
            panMisc.numMercenaryContractLengthRenew.Value = CDec(Tweaks.Misc.MercenaryContractLengthRenew)
        Catch
            panMisc.numMercenaryContractLengthRenew.Enabled = False
        End Try

        '-----------------------------------------------------------------------
        'skills
        '-----------------------------------------------------------------------
        'athletics
        Try
            ' The numeric skill values come first. The matching base-stat comboboxes follow in the
            ' same skill order.
            panSkills.numAthletics.Value = CDec(Tweaks.Skills.Athletics)
        Catch
            panSkills.numAthletics.Enabled = False
        End Try

        'engineer
        Try
            panSkills.numEngineer.Value = CDec(Tweaks.Skills.Engineer)
        Catch
            panSkills.numEngineer.Enabled = False
        End Try

        'first aid
        Try
            panSkills.numFirstAid.Value = CDec(Tweaks.Skills.FirstAid)
        Catch
            panSkills.numFirstAid.Enabled = False
        End Try

        'horse archery
        Try
            panSkills.numHorseArchery.Value = CDec(Tweaks.Skills.HorseArchery)
        Catch
            panSkills.numHorseArchery.Enabled = False
        End Try

        'inventory management
        Try
            panSkills.numInventoryManagement.Value = CDec(Tweaks.Skills.InventoryManagement)
        Catch
            panSkills.numInventoryManagement.Enabled = False
        End Try

        'ironflesh
        Try
            panSkills.numIronflesh.Value = CDec(Tweaks.Skills.Ironflesh)
        Catch
            panSkills.numIronflesh.Enabled = False
        End Try

        'leadership
        Try
            panSkills.numLeadership.Value = CDec(Tweaks.Skills.Leadership)
        Catch
            panSkills.numLeadership.Enabled = False
        End Try

        'looting
        Try
            panSkills.numLooting.Value = CDec(Tweaks.Skills.Looting)
        Catch
            panSkills.numLooting.Enabled = False
        End Try

        'pathfinding
        Try
            panSkills.numPathfinding.Value = CDec(Tweaks.Skills.Pathfinding)
        Catch
            panSkills.numPathfinding.Enabled = False
        End Try

        'persuasion
        Try
            panSkills.numPersuasion.Value = CDec(Tweaks.Skills.Persuasion)
        Catch
            panSkills.numPersuasion.Enabled = False
        End Try

        'powerdraw
        Try
            panSkills.numPowerDraw.Value = CDec(Tweaks.Skills.PowerDraw)
        Catch
            panSkills.numPowerDraw.Enabled = False
        End Try

        'powerstrike
        Try
            panSkills.numPowerStrike.Value = CDec(Tweaks.Skills.PowerStrike)
        Catch
            panSkills.numPowerStrike.Enabled = False
        End Try

        'powerthrow
        Try
            panSkills.numPowerThrow.Value = CDec(Tweaks.Skills.PowerThrow)
        Catch
            panSkills.numPowerThrow.Enabled = False
        End Try

        'prisoner management
        Try
            panSkills.numPrisonerManagement.Value = CDec(Tweaks.Skills.PrisonerManagement)
        Catch
            panSkills.numPrisonerManagement.Enabled = False
        End Try

        'riding
        Try
            panSkills.numRiding.Value = CDec(Tweaks.Skills.Riding)
        Catch
            panSkills.numRiding.Enabled = False
        End Try

        'shield
        Try
            panSkills.numShield.Value = CDec(Tweaks.Skills.Shield)
        Catch
            panSkills.numShield.Enabled = False
        End Try

        'spotting
        Try
            panSkills.numSpotting.Value = CDec(Tweaks.Skills.Spotting)
        Catch
            panSkills.numSpotting.Enabled = False
        End Try

        'surgery
        Try
            panSkills.numSurgery.Value = CDec(Tweaks.Skills.Surgery)
        Catch
            panSkills.numSurgery.Enabled = False
        End Try

        'tactics
        Try
            panSkills.numTactics.Value = CDec(Tweaks.Skills.Tactics)
        Catch
            panSkills.numTactics.Enabled = False
        End Try

        'tracking
        Try
            panSkills.numTracking.Value = CDec(Tweaks.Skills.Tracking)
        Catch
            panSkills.numTracking.Enabled = False
        End Try

        'trade
        Try
            panSkills.numTrade.Value = CDec(Tweaks.Skills.Trade)
        Catch
            panSkills.numTrade.Enabled = False
        End Try

        'trainer
        Try
            panSkills.numTrainer.Value = CDec(Tweaks.Skills.Trainer)
        Catch
            panSkills.numTrainer.Enabled = False
        End Try

        'weapon master
        Try
            panSkills.numWeaponMaster.Value = CDec(Tweaks.Skills.WeaponMaster)
        Catch
            panSkills.numWeaponMaster.Enabled = False
        End Try

        'wound treatment
        Try
            panSkills.numWoundTreatment.Value = CDec(Tweaks.Skills.WoundTreatment)
        Catch
            panSkills.numWoundTreatment.Enabled = False
        End Try

        'skill base stat reading
        'athletics
        Try
            ' Each base stat is turned into text by ConvertSkillNumToText and written to the
            ' combobox's Text. If that conversion throws, only this combobox is disabled and the
            ' rest of the skills still load.
            panSkills.cboAthletics.Text = ConvertSkillNumToText(Tweaks.Skills.AthleticsBaseStat)
        Catch
            panSkills.cboAthletics.Enabled = False
        End Try

        'engineer
        Try
            panSkills.cboEngineer.Text = ConvertSkillNumToText(Tweaks.Skills.EngineerBaseStat)
        Catch
            panSkills.cboEngineer.Enabled = False
        End Try

        'first aid
        Try
            panSkills.cboFirstAid.Text = ConvertSkillNumToText(Tweaks.Skills.FirstAidBaseStat)
        Catch
            panSkills.cboFirstAid.Enabled = False
        End Try

        'horse archery
        Try
            panSkills.cboHorseArchery.Text = ConvertSkillNumToText(Tweaks.Skills.HorseArcheryBaseStat)
        Catch
            panSkills.cboHorseArchery.Enabled = False
        End Try

        'inventory management
        Try
            panSkills.cboInventoryManagement.Text = ConvertSkillNumToText(Tweaks.Skills.InventoryManagementBaseStat)
        Catch
            panSkills.cboInventoryManagement.Enabled = False
        End Try

        'ironflesh
        Try
            panSkills.cboIronflesh.Text = ConvertSkillNumToText(Tweaks.Skills.IronfleshBaseStat)
        Catch
            panSkills.cboIronflesh.Enabled = False
        End Try

        'leadership
        Try
            panSkills.cboLeadership.Text = ConvertSkillNumToText(Tweaks.Skills.LeadershipBaseStat)
        Catch
            panSkills.cboLeadership.Enabled = False
        End Try

        'looting
        Try
            panSkills.cboLooting.Text = ConvertSkillNumToText(Tweaks.Skills.LootingBaseStat)
        Catch
            panSkills.cboLooting.Enabled = False
        End Try

        'pathfinding
        Try
            panSkills.cboPathfinding.Text = ConvertSkillNumToText(Tweaks.Skills.PathfindingBaseStat)
        Catch
            panSkills.cboPathfinding.Enabled = False
        End Try

        'persuasion
        Try
            panSkills.cboPersuasion.Text = ConvertSkillNumToText(Tweaks.Skills.PersuasionBaseStat)
        Catch
            panSkills.cboPersuasion.Enabled = False
        End Try

        'powerdraw
        Try
            panSkills.cboPowerDraw.Text = ConvertSkillNumToText(Tweaks.Skills.PowerDrawBaseStat)
        Catch
            panSkills.cboPowerDraw.Enabled = False
        End Try

        'powerstrike
        Try
            panSkills.cboPowerStrike.Text = ConvertSkillNumToText(Tweaks.Skills.PowerStrikeBaseStat)
        Catch
            panSkills.cboPowerStrike.Enabled = False
        End Try

        'powerthrow
        Try
            panSkills.cboPowerThrow.Text = ConvertSkillNumToText(Tweaks.Skills.PowerThrowBaseStat)
        Catch
            panSkills.cboPowerThrow.Enabled = False
        End Try

        'prisoner management
        Try
            panSkills.cboPrisonerManagement.Text = ConvertSkillNumToText(Tweaks.Skills.PrisonerManagementBaseStat)
        Catch
            panSkills.cboPrisonerManagement.Enabled = False
        End Try

        'riding
        Try
            panSkills.cboRiding.Text = ConvertSkillNumToText(Tweaks.Skills.RidingBaseStat)
        Catch
            panSkills.cboRiding.Enabled = False
        End Try

        'shield
        Try
            panSkills.cboShield.Text = ConvertSkillNumToText(Tweaks.Skills.ShieldBaseStat)
        Catch
            panSkills.cboShield.Enabled = False
        End Try

        'spotting
        Try
            panSkills.cboSpotting.Text = ConvertSkillNumToText(Tweaks.Skills.SpottingBaseStat)
        Catch
            panSkills.cboSpotting.Enabled = False
        End Try

        'surgery
        Try
            panSkills.cboSurgery.Text = ConvertSkillNumToText(Tweaks.Skills.SurgeryBaseStat)
        Catch
            panSkills.cboSurgery.Enabled = False
        End Try

        'tactics
        Try
            panSkills.cboTactics.Text = ConvertSkillNumToText(Tweaks.Skills.TacticsBaseStat)
        Catch
            panSkills.cboTactics.Enabled = False
        End Try

        'tracking
        Try
            panSkills.cboTracking.Text = ConvertSkillNumToText(Tweaks.Skills.TrackingBaseStat)
        Catch
            panSkills.cboTracking.Enabled = False
        End Try

        'trade
        Try
            panSkills.cboTrade.Text = ConvertSkillNumToText(Tweaks.Skills.TradeBaseStat)
        Catch
            panSkills.cboTrade.Enabled = False
        End Try

        'trainer
        Try
            panSkills.cboTrainer.Text = ConvertSkillNumToText(Tweaks.Skills.TrainerBaseStat)
        Catch
            panSkills.cboTrainer.Enabled = False
        End Try

        'weapon master
        Try
            panSkills.cboWeaponMaster.Text = ConvertSkillNumToText(Tweaks.Skills.WeaponMasterBaseStat)
        Catch
            panSkills.cboWeaponMaster.Enabled = False
        End Try

        'wound treatment
        Try
            panSkills.cboWoundTreatment.Text = ConvertSkillNumToText(Tweaks.Skills.WoundTreatmentBaseStat)
        Catch
            panSkills.cboWoundTreatment.Enabled = False
        End Try

        '----------------------------'
        'bandit infestations'
        '----------------------------'
        'bandits multiplier'
        Try
            ' Shown as the stored multiplier divided by the stored divider: 3 and 2 show 1.5. A
            ' zero divider raises an exception, either from the division itself or from CDec when
            ' it gets an infinite or undefined result, and the control is disabled.
            panBanditInfestations.numBanditsMultiplier.Value = CDec(Tweaks.BanditInfestations.BanditsMultiplier / Tweaks.BanditInfestations.BanditsDivider)
        Catch
            panBanditInfestations.numBanditsMultiplier.Enabled = False
        End Try

        'chance for infestation'
        Try
            panBanditInfestations.numChanceForInfestation.Value = CDec(Tweaks.BanditInfestations.ChanceForInfestation)
        Catch
            panBanditInfestations.numChanceForInfestation.Enabled = False
        End Try

        'farmers min'
        Try
            panBanditInfestations.numFarmersMin.Value = CDec(Tweaks.BanditInfestations.FarmersMin)
        Catch
            panBanditInfestations.numFarmersMin.Enabled = False
        End Try

        'farmers max'
        Try
            ' The farmers maximum is shown one less than stored, like the mercenary maximum: a
            ' stored 11 shows 10. The farmers minimum above has no offset.
            panBanditInfestations.numFarmersMax.Value = CDec(Tweaks.BanditInfestations.FarmersMax - 1)
        Catch
            panBanditInfestations.numFarmersMax.Enabled = False
        End Try
        '----------------------------'
        'improvement effects'
        '----------------------------'
        'mill initial prosperity'
        Try
            ' Mill, school and watchtower effects are read one by one. Only the relation interval
            ' and the additional looting time are transformed.
            panImprovementEffects.numMillInitialProsperityIncrease.Value = CDec(Tweaks.ImprovementEffects.MillInitialProsperityIncrease)
        Catch
            panImprovementEffects.numMillInitialProsperityIncrease.Enabled = False
        End Try

        'mill permantent prosperity'
        Try
            panImprovementEffects.numMillPermanentProsperityIncrease.Value = CDec(Tweaks.ImprovementEffects.MillPermanentProsperityIncrease)
        Catch
            panImprovementEffects.numMillPermanentProsperityIncrease.Enabled = False
        End Try

        'school relation gained'
        Try
            panImprovementEffects.numSchoolRelationGained.Value = CDec(Tweaks.ImprovementEffects.SchoolRelationGained)
        Catch
            panImprovementEffects.numSchoolRelationGained.Enabled = False
        End Try

        'school relation gain interval'
        Try
            ' The school relation interval goes through RemoveDecimals before CDec, like the other
            ' intervals in this method.
            panImprovementEffects.numSchoolRelationGainInterval.Value = CDec(RemoveDecimals(Tweaks.ImprovementEffects.SchoolRelationGainInterval))
        Catch
            panImprovementEffects.numSchoolRelationGainInterval.Enabled = False
        End Try

        'watchtower spotting distance'
        Try
            panImprovementEffects.numWatchTowerSpottingDistance.Value = CDec(Tweaks.ImprovementEffects.WatchTowerSpottingDistance)
        Catch
            panImprovementEffects.numWatchTowerSpottingDistance.Enabled = False
        End Try

        'watchtower additional looting time'
        Try
            ' Computed as divider ÷ looting time × 100 and held in a Double: 50 and 100 give 50,
            ' while 100 and 50 give 200. A zero looting time gives either an exception or an
            ' infinite value that CDec cannot convert, and the control is disabled.
            Dim TowerLootTime As Double = Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeDivider / Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTime * 100
            panImprovementEffects.numWatchTowerAdditionalLootingTime.Value = CDec(TowerLootTime)
        Catch
            panImprovementEffects.numWatchTowerAdditionalLootingTime.Enabled = False
        End Try

        '----------------------------'
        'recruit prisoners'
        '----------------------------'
        'recruit chance modifier'
        Try
            panRecruitPrisoners.numModifier.Value = CDec(Tweaks.RecruitPrisoners.Modifier)
        Catch
            panRecruitPrisoners.numModifier.Enabled = False
        End Try

        'morale lost'
        Try
            panRecruitPrisoners.numMoraleLost.Value = CDec(Tweaks.RecruitPrisoners.MoraleLost)
        Catch
            panRecruitPrisoners.numMoraleLost.Enabled = False
        End Try

        'days between recruit chance'
        Try
            ' The UpdateLabel call that follows runs after these three values are set, so it works
            ' from the loaded numbers. It has no Try, and an exception from it ends the method.
            panRecruitPrisoners.numRecruitInterval.Value = CDec(Tweaks.RecruitPrisoners.RecruitInterval)
        Catch
            panRecruitPrisoners.numRecruitInterval.Enabled = False
        End Try

        'recruit chance label
        panRecruitPrisoners.UpdateLabel()

        '----------------------------'
        'run away timer'
        '----------------------------'
        Try
            ' The run-away timer is read with CDec and shown as stored, with no RemoveDecimals
            ' step.
            panMisc.numRunAwayTime.Value = CDec(Tweaks.Misc.RunAwayTimer)
        Catch
            panMisc.numRunAwayTime.Enabled = False
        End Try

        '----------------------------'
        'AI Lord findables change'
        '----------------------------'
        'basePartySize'
        Try
            ' The AI lord base size and bonuses are shown as stored. Only the level modifier below
            ' is offset.
            panAILords.numBasePartySize.Value = CDec(Tweaks.AILords.BasePartySize)
        Catch
            panAILords.numBasePartySize.Enabled = False
        End Try
        'bonusSizeForLeader;'
        Try
            panAILords.numBonusSizeForLeader.Value = CDec(Tweaks.AILords.BonusSizeForLeader)
        Catch
            panAILords.numBonusSizeForLeader.Enabled = False
        End Try
        'bonusSizeForMarshall;'
        Try
            panAILords.numBonusSizeForMarshall.Value = CDec(Tweaks.AILords.BonusSizeForMarshall)
        Catch
            panAILords.numBonusSizeForMarshall.Enabled = False
        End Try
        'bonusSizeForEachCastle;'
        Try
            panAILords.numBonusSizeForEachCastle.Value = CDec(Tweaks.AILords.BonusSizeForEachCastle)
        Catch
            panAILords.numBonusSizeForEachCastle.Enabled = False
        End Try

        'Divider
        Try
            panAILords.numDivider.Value = CDec(Tweaks.AILords.Divider)
        Catch
            panAILords.numDivider.Enabled = False
        End Try

        'levelModifier'
        Try
            ' Shown 80 below the stored value: a stored 100 shows 20. A stored 70 gives −10, which
            ' throws from the setter if the control's Minimum is above it, and the control is
            ' disabled.
            panAILords.numLevelModifier.Value = CDec(Tweaks.AILords.LevelModifier - 80)
        Catch
            panAILords.numLevelModifier.Enabled = False
        End Try

        'renownModifier'
        Try
            panAILords.numRenownPerTroop.Value = CDec(Tweaks.AILords.RenownPerTroop)
        Catch
            panAILords.numRenownPerTroop.Enabled = False
        End Try

        'sizeModifier'
        Try
            panAILords.numSizePerLeadership.Value = CDec(Tweaks.AILords.SizePerLeadership)
        Catch
            panAILords.numSizePerLeadership.Enabled = False
        End Try

        '----------------------------'
        'reinforcements'
        '----------------------------'
        'SiegeBelfryThresholdAttackers'
        Try
            ' Reinforcement thresholds and wave counts for sieges with and without belfries,
            ' standard battles and village raids are each read separately, attacker and defender
            ' apart.
            panReinforcements.numSiegeBelfryThresholdAttackers.Value = CDec(Tweaks.Reinforcements.SiegeBelfryThresholdAttackers)
        Catch
            panReinforcements.numSiegeBelfryThresholdAttackers.Enabled = False
        End Try
        'SiegeBelfryThresholdDefenders'
        Try
            panReinforcements.numSiegeBelfryThresholdDefenders.Value = CDec(Tweaks.Reinforcements.SiegeBelfryThresholdDefenders)
        Catch
            panReinforcements.numSiegeBelfryThresholdDefenders.Enabled = False
        End Try
        'SiegeBelfryWavesAttackers'
        Try
            panReinforcements.numSiegeBelfryWavesAttackers.Value = CDec(Tweaks.Reinforcements.SiegeBelfryWavesAttackers)
        Catch
            panReinforcements.numSiegeBelfryWavesAttackers.Enabled = False
        End Try
        'SiegeBelfryWavesDefenders'
        Try
            panReinforcements.numSiegeBelfryWavesDefenders.Value = CDec(Tweaks.Reinforcements.SiegeBelfryWavesDefenders)
        Catch
            panReinforcements.numSiegeBelfryWavesDefenders.Enabled = False
        End Try
        'SiegeThresholdAttackers'
        Try
            panReinforcements.numSiegeThresholdAttackers.Value = CDec(Tweaks.Reinforcements.SiegeThresholdAttackers)
        Catch
            panReinforcements.numSiegeThresholdAttackers.Enabled = False
        End Try
        'SiegeThresholdDefenders'
        Try
            panReinforcements.numSiegeThresholdDefenders.Value = CDec(Tweaks.Reinforcements.SiegeThresholdDefenders)
        Catch
            panReinforcements.numSiegeThresholdDefenders.Enabled = False
        End Try
        'SiegeWavesAttackers'
        Try
            panReinforcements.numSiegeWavesAttackers.Value = CDec(Tweaks.Reinforcements.SiegeWavesAttackers)
        Catch
            panReinforcements.numSiegeWavesAttackers.Enabled = False
        End Try
        'SiegeWavesDefenders'
        Try
            panReinforcements.numSiegeWavesDefenders.Value = CDec(Tweaks.Reinforcements.SiegeWavesDefenders)
        Catch
            panReinforcements.numSiegeWavesDefenders.Enabled = False
        End Try
        'StandardBattleThresholdAttackers'
        Try
            panReinforcements.numStandardBattleThresholdAttackers.Value = CDec(Tweaks.Reinforcements.StandardBattleThresholdAttackers)
        Catch
            panReinforcements.numStandardBattleThresholdAttackers.Enabled = False
        End Try
        'StandardBattleThresholdDefenders'
        Try
            panReinforcements.numStandardBattleThresholdDefenders.Value = CDec(Tweaks.Reinforcements.StandardBattleThresholdDefenders)
        Catch
            panReinforcements.numStandardBattleThresholdDefenders.Enabled = False
        End Try
        'StandardBattleWavesAttackers'
        Try
            panReinforcements.numStandardBattleWavesAttackers.Value = CDec(Tweaks.Reinforcements.StandardBattleWavesAttackers)
        Catch
            panReinforcements.numStandardBattleWavesAttackers.Enabled = False
        End Try
        'StandardBattleWavesDefenders'
        Try
            panReinforcements.numStandardBattleWavesDefenders.Value = CDec(Tweaks.Reinforcements.StandardBattleWavesDefenders)
        Catch
            panReinforcements.numStandardBattleWavesDefenders.Enabled = False
        End Try
        'VillageRaidThresholdAttackers'
        Try
            panReinforcements.numVillageRaidThresholdAttackers.Value = CDec(Tweaks.Reinforcements.VillageRaidThresholdAttackers)
        Catch
            panReinforcements.numVillageRaidThresholdAttackers.Enabled = False
        End Try
        'VillageRaidThresholdDefenders'
        Try
            panReinforcements.numVillageRaidThresholdDefenders.Value = CDec(Tweaks.Reinforcements.VillageRaidThresholdDefenders)
        Catch
            panReinforcements.numVillageRaidThresholdDefenders.Enabled = False
        End Try
        'VillageRaidWavesAttackers'
        Try
            panReinforcements.numVillageRaidWavesAttackers.Value = CDec(Tweaks.Reinforcements.VillageRaidWavesAttackers)
        Catch
            panReinforcements.numVillageRaidWavesAttackers.Enabled = False
        End Try
        'VillageRaidWavesDefenders'
        Try
            panReinforcements.numVillageRaidWavesDefenders.Value = CDec(Tweaks.Reinforcements.VillageRaidWavesDefenders)
        Catch
            panReinforcements.numVillageRaidWavesDefenders.Enabled = False
        End Try

        '----------------------------'
        'prosperity - Village'
        '----------------------------'
        Try
            ' Village prosperity values are read as stored. Each has its own Try, so one bad value
            ' leaves the rest of the panel editable.
            panProsperityVillage.numCompleteDeliverCattle.Value = CDec(Tweaks.ProsperityVillage.CompleteDeliverCattle)
        Catch
            panProsperityVillage.numCompleteDeliverCattle.Enabled = False
        End Try

        Try
            panProsperityVillage.numCompleteDeliverGrain.Value = CDec(Tweaks.ProsperityVillage.CompleteDeliverGrain)
        Catch
            panProsperityVillage.numCompleteDeliverGrain.Enabled = False
        End Try

        Try
            panProsperityVillage.numLooted.Value = CDec(Tweaks.ProsperityVillage.Looted)
        Catch
            panProsperityVillage.numLooted.Enabled = False
        End Try

        Try
            panProsperityVillage.numInfestedWithBandits.Value = CDec(Tweaks.ProsperityVillage.InfestedWithBandits)
        Catch
            panProsperityVillage.numInfestedWithBandits.Enabled = False
        End Try

        Try
            panProsperityVillage.numFarmerGainChance.Value = CDec(Tweaks.ProsperityVillage.FarmerGainChance)
        Catch
            panProsperityVillage.numFarmerGainChance.Enabled = False
        End Try

        Try
            panProsperityVillage.numFarmerGain.Value = CDec(Tweaks.ProsperityVillage.FarmerGain)
        Catch
            panProsperityVillage.numFarmerGain.Enabled = False
        End Try

        Try
            panProsperityVillage.numMinimumGold.Value = CDec(Tweaks.ProsperityVillage.MinimumGold)
        Catch
            panProsperityVillage.numMinimumGold.Enabled = False
        End Try

        Try
            panProsperityVillage.numGoldPerIncrease.Value = CDec(Tweaks.ProsperityVillage.GoldPerIncrease)
        Catch
            panProsperityVillage.numGoldPerIncrease.Enabled = False
        End Try

        '----------------------------'
        'prosperity - General'
        '----------------------------'

        'loss under siege chance'
        Try
            ' Shown as 100 divided by the stored value, truncated by Fix: 4 shows 25, and 3 shows
            ' 33 rather than 33.33. A stored 0 causes an error and disables the control.
            panProsperityGeneral.numLossUnderSiegeChance.Value = CDec(Fix(100 / Tweaks.ProsperityGeneral.LossUnderSiegeChance))
        Catch
            panProsperityGeneral.numLossUnderSiegeChance.Enabled = False
        End Try

        'loss under siege'
        Try
            ' The siege loss, conquest amounts and the two caravan checks are shown as stored,
            ' unlike the chance above.
            panProsperityGeneral.numLossUnderSiege.Value = CDec(Tweaks.ProsperityGeneral.LossUnderSiege)
        Catch
            panProsperityGeneral.numLossUnderSiege.Enabled = False
        End Try

        'conquered player Involved'
        Try
            panProsperityGeneral.numConqueredPlayerInvolved.Value = CDec(Tweaks.ProsperityGeneral.ConqueredPlayerInvolved)
        Catch
            panProsperityGeneral.numConqueredPlayerInvolved.Enabled = False
        End Try

        'conquered player not involved'
        Try
            panProsperityGeneral.numConqueredPlayerNotInvolved.Value = CDec(Tweaks.ProsperityGeneral.ConqueredPlayerNotInvolved)
        Catch
            panProsperityGeneral.numConqueredPlayerNotInvolved.Enabled = False
        End Try

        'caravan check 1'
        Try
            panProsperityGeneral.numCaravanCheck1.Value = CDec(Tweaks.ProsperityGeneral.CaravanCheck1)
        Catch
            panProsperityGeneral.numCaravanCheck1.Enabled = False
        End Try

        'caravan check 2'
        Try
            panProsperityGeneral.numCaravanCheck2.Value = CDec(Tweaks.ProsperityGeneral.CaravanCheck2)
        Catch
            panProsperityGeneral.numCaravanCheck2.Enabled = False
        End Try

        '----------------------------'
        'how fiefs are awarded'
        '----------------------------'
        'step 1 controversey'
        Try
            ' Step 1 values go straight to their spinners. Steps 2 and 3 each have one value
            ' derived from a multiplier and a divider.
            panHowFiefsAreAwarded.num1Controversy.Value = CDec(Tweaks.HowFiefsAreAwarded.Step1Controversy)
        Catch
            panHowFiefsAreAwarded.num1Controversy.Enabled = False
        End Try
        'step 1 relation assigned to self'
        Try
            panHowFiefsAreAwarded.num1RelationAssignedToSelf.Value = CDec(Tweaks.HowFiefsAreAwarded.Step1RelationAssignedToSelf)
        Catch
            panHowFiefsAreAwarded.num1RelationAssignedToSelf.Enabled = False
        End Try
        'step 2 controversey'
        Try
            panHowFiefsAreAwarded.num2Controversy.Value = CDec(Tweaks.HowFiefsAreAwarded.Step2Controversy)
        Catch
            panHowFiefsAreAwarded.num2Controversy.Enabled = False
        End Try
        'step 2 renown per center point'
        Try
            ' Shown as divider ÷ multiplier × 100, truncated: 1 and 3 show 33, and 3 and 2 show
            ' 150. A zero multiplier fails and disables the control.
            panHowFiefsAreAwarded.num2RenownPerCenterPoint.Value = CDec(Fix(Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointDivider / Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointMultiplier * 100))
        Catch
            panHowFiefsAreAwarded.num2RenownPerCenterPoint.Enabled = False
        End Try
        'step 3 controversey'
        Try
            panHowFiefsAreAwarded.num3Controversy.Value = CDec(Tweaks.HowFiefsAreAwarded.Step3Controversy)
        Catch
            panHowFiefsAreAwarded.num3Controversy.Enabled = False
        End Try
        'step3 minimum relationship'
        Try
            panHowFiefsAreAwarded.num3MinimumRelationship.Value = CDec(Tweaks.HowFiefsAreAwarded.Step3MinimumRelationship)
        Catch
            panHowFiefsAreAwarded.num3MinimumRelationship.Enabled = False
        End Try

        'step3 renown per center point'
        Try
            ' Step 3 divides the multiplier by the divider, the reverse of step 2, then multiplies
            ' by 100 and truncates: 3 and 4 show 75. Each step has to be turned back into stored
            ' numbers in its own order.
            panHowFiefsAreAwarded.num3RenownPerCenterPoint.Value = CDec(Fix(Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointMultiplier / Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointDivider * 100))
        Catch
            panHowFiefsAreAwarded.num3RenownPerCenterPoint.Enabled = False
        End Try
        'step 4 controversey'
        Try
            panHowFiefsAreAwarded.num4Controversy.Value = CDec(Tweaks.HowFiefsAreAwarded.Step4Controversy)
        Catch
            panHowFiefsAreAwarded.num4Controversy.Enabled = False
        End Try
        'step 4 minimum relationhsip'
        Try
            panHowFiefsAreAwarded.num4MinimumRelationship.Value = CDec(Tweaks.HowFiefsAreAwarded.Step4MinimumRelationship)
        Catch
            panHowFiefsAreAwarded.num4MinimumRelationship.Enabled = False
        End Try

        'not awarded compensation'
        Try
            ' The compensation and the town and village/castle scores are shown as stored.
            panHowFiefsAreAwarded.numNotAwardedCompensation.Value = CDec(Tweaks.HowFiefsAreAwarded.NotAwardedCompensation)
        Catch
            panHowFiefsAreAwarded.numNotAwardedCompensation.Enabled = False
        End Try
        'score town'
        Try
            panHowFiefsAreAwarded.numScoreTown.Value = CDec(Tweaks.HowFiefsAreAwarded.ScoreTown)
        Catch
            panHowFiefsAreAwarded.numScoreTown.Enabled = False
        End Try

        'score village/castle'
        Try
            panHowFiefsAreAwarded.numScoreVillageCastle.Value = CDec(Tweaks.HowFiefsAreAwarded.ScoreVillageCastle)
        Catch
            panHowFiefsAreAwarded.numScoreVillageCastle.Enabled = False
        End Try

        '----------------------------'
        'tournaments'
        '----------------------------'

        'chance of getting tournament'
        Try
            ' The tournament chance is shown as stored. The max days below is offset and the min
            ' days is not.
            panTournamentFrequency.numChanceOfGettingTournament.Value = CDec(Tweaks.TournamentFrequency.ChanceOfGettingTournament)
        Catch
            panTournamentFrequency.numChanceOfGettingTournament.Enabled = False
        End Try

        'max days'
        Try
            ' The maximum is shown one less than stored: a stored 8 shows 7. The minimum on the
            ' next block has no offset, so a stored min and max that are equal show the max one
            ' below the min.
            panTournamentFrequency.numMaxDays.Value = CDec(Tweaks.TournamentFrequency.MaxDays - 1)
        Catch
            panTournamentFrequency.numMaxDays.Enabled = False
        End Try
        'min days'
        Try
            panTournamentFrequency.numMinDays.Value = CDec(Tweaks.TournamentFrequency.MinDays)
        Catch
            panTournamentFrequency.numMinDays.Enabled = False
        End Try
        'threshold for adding'
        Try
            ' The threshold is the last value read. Nothing runs after it, so a failure here has
            ' no effect on the rest of the form.
            panTournamentFrequency.numThresholdForAddingTournament.Value = CDec(Tweaks.TournamentFrequency.ThresholdForAddingTournament)
        Catch
            panTournamentFrequency.numThresholdForAddingTournament.Enabled = False
        End Try
    End Sub
End Class
