' Puts every settings control on the form's panels back to a blank state: numeric fields go to
' zero or to their own Minimum, and check boxes go to unchecked. The single method reaches past
' each panel object held by the form (panArena, panSkills and so on) straight into that panel's
' child controls, so every control named here must be reachable from the form and already built.
' Nothing is read or returned. The work is a flat series of unconditional assignments grouped by
' panel, so the order matters only in that an exception stops all the lines after it.
Partial Public Class frmMain

#Region "Resets"
    ''' <summary>
    ''' Takes no input and keeps no state of its own. The result depends only on what each control
    ''' accepts, so calling it twice leaves the same state as calling it once. If any panel field is
    ''' still Nothing when this runs, the first access to it raises NullReferenceException. Any
    ''' assignment that throws also aborts the rest, which leaves the earlier panels cleared and the
    ''' later ones untouched.
    ''' </summary>
    Public Sub ResetAllControlValues()
        'Arena
        panArena.numBet1.Value = 0
        ' The five numbered bet fields and the five numbered melee reward fields are separate
        ' controls, each reset by its own line. A sixth entry added to that panel needs its own
        ' line here, or it keeps its old value after a reset.
        panArena.numBet2.Value = 0
        panArena.numBet3.Value = 0
        panArena.numBet4.Value = 0
        panArena.numBet5.Value = 0
        panArena.numMeleeReward1.Value = 0
        panArena.numMeleeReward2.Value = 0
        panArena.numMeleeReward3.Value = 0
        panArena.numMeleeReward4.Value = 0
        panArena.numMeleeReward5.Value = 0
        panArena.numRenown.Value = 0
        panArena.numRelationGainedWithTown.Value = 0
        panArena.numXPGained.Value = 0

        'Cattle
        panCattle.chkCattleMoveType.Checked = False
        ' The cattle panel is cleared by check boxes only. Setting Checked to False leaves both
        ' options off, whatever they were before.
        panCattle.chkCattleMoveSpeed.Checked = False

        'Enemy Lord Escape Capture Rates
        panEnemyLordEscapeCaptureRates.numCheckInterval.Value = 0
        ' Zero is written directly, so zero must fall inside each of these controls' allowed
        ' ranges. Otherwise the assignment fails and the reset stops here.
        panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Value = 0
        panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Value = 0
        panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Value = 0
        panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Value = 0

        'Food Consumption
        panFoodConsumption.numFoodInterval.Value = 0
        panFoodConsumption.numTroopsFed.Value = 0

        'Party Size
        panPartySize.numBasePartySize.Value = 0
        ' This panel mixes numeric fields and check boxes. Both companion check boxes are cleared
        ' along with the numbers, so a reset turns those options off too.
        panPartySize.numMoraleLostPerHero.Value = 0
        panPartySize.numMoralePerLeadershipKing.Value = 0
        panPartySize.numMoralePerLeadershipNotKing.Value = 0
        panPartySize.numRenownPerTroop.Value = 0
        panPartySize.numSizePerLeadership.Value = 0
        panPartySize.chkDisableCompanionInteraction.Checked = False
        panPartySize.numPayTroopsTimer.Value = 0
        panPartySize.chkPreventCompanionsLeaving.Checked = False

        'Party Sizes Bandits
        panPartySizeBandits.numForestBanditsMax.Value = 0
        ' Each bandit type has a Min, a Max and a Parties control, and all three go to 0. A
        ' Min/Max pair therefore ends equal (0 and 0) rather than crossed. A new bandit type needs
        ' all three lines, and the Parties lines are kept in their own block below.
        panPartySizeBandits.numForestBanditsMin.Value = 0
        panPartySizeBandits.numLootersMax.Value = 0
        panPartySizeBandits.numLootersMin.Value = 0
        panPartySizeBandits.numManhuntersMax.Value = 0
        panPartySizeBandits.numManhuntersMin.Value = 0
        panPartySizeBandits.numMountainBanditsMax.Value = 0
        panPartySizeBandits.numMountainBanditsMin.Value = 0
        panPartySizeBandits.numSeaRaidersMax.Value = 0
        panPartySizeBandits.numSeaRaidersMin.Value = 0
        panPartySizeBandits.numSteppeBanditsMax.Value = 0
        panPartySizeBandits.numSteppeBanditsMin.Value = 0
        panPartySizeBandits.numTundraBanditsMax.Value = 0
        panPartySizeBandits.numTundraBanditsMin.Value = 0
        panPartySizeBandits.numDesertBanditsMax.Value = 0
        panPartySizeBandits.numDesertBanditsMin.Value = 0
        panPartySizeBandits.numDesertBanditsParties.Value = 0
        panPartySizeBandits.numForestBanditsParties.Value = 0
        panPartySizeBandits.numLootersParties.Value = 0
        panPartySizeBandits.numMountainBanditsParties.Value = 0
        panPartySizeBandits.numSeaRaidersParties.Value = 0
        panPartySizeBandits.numSteppeBanditsParties.Value = 0
        panPartySizeBandits.numTundraBanditsParties.Value = 0
        ' The spawn time belongs to the same panel but is not tied to any bandit type. It is reset
        ' once, after all the per-type fields.
        panPartySizeBandits.numSpawnTime.Value = 0

        'Quests Mayor
        panQuestsMayor.numDealWithLooters.Value = 0
        ' Every mayor quest number is zeroed, then the panel's chkAddMeetToMenu is cleared.
        panQuestsMayor.numDealWithNightBandits.Value = 0
        panQuestsMayor.numDeliverWineToTown.Value = 0
        panQuestsMayor.numKidnappedGirl.Value = 0
        panQuestsMayor.numMoveCattle.Value = 0
        panQuestsMayor.numPersuadePeace.Value = 0
        panQuestsMayor.numTroublesomeBandits.Value = 0
        panQuestsMayor.chkAddMeetToMenu.Checked = False

        'Quests Village
        panQuestsVillage.numIntervalDeliverCattle.Value = 0
        panQuestsVillage.numIntervalDeliverGrain.Value = 0
        panQuestsVillage.numIntervalTrainVillagers.Value = 0
        panQuestsVillage.chkEldersRepeat.Checked = False
        ' This chkAddMeetToMenu belongs to panQuestsVillage and is a different control from the
        ' one on panQuestsMayor with the same name. Both lines are needed to clear both boxes.
        panQuestsVillage.chkAddMeetToMenu.Checked = False

        'Quests Lady
        panQuestsLady.numDeliverMessageToPrisonerLord.Value = 0
        ' The lady quest panel holds three numeric fields and no check boxes.
        panQuestsLady.numDuelForLady.Value = 0
        panQuestsLady.numRescueLord.Value = 0

        'Quests Lord
        panQuestsLord.numBringBackSerfs.Value = 0
        ' Every lord quest field on this panel is reset to 0, one line each.
        panQuestsLord.numCaptureEnemyLord.Value = 0
        panQuestsLord.numCapturePrisoners.Value = 0
        panQuestsLord.numCollectDebt.Value = 0
        panQuestsLord.numCollectTaxes.Value = 0
        panQuestsLord.numDeliverMessage.Value = 0
        panQuestsLord.numEscortLady.Value = 0
        panQuestsLord.numFollowSpy.Value = 0
        panQuestsLord.numHuntDownFugitive.Value = 0
        panQuestsLord.numIncriminateCommander.Value = 0
        panQuestsLord.numKillMerchant.Value = 0
        panQuestsLord.numLendCompanion.Value = 0
        panQuestsLord.numLendSurgeon.Value = 0
        panQuestsLord.numMeetSpy.Value = 0
        panQuestsLord.numRaidCaravan.Value = 0
        panQuestsLord.numTrainTroops.Value = 0

        'Village Improvements
        panVillageImprovements.numBuildSpeed.Value = 0
        ' The four village improvement fields all drop to 0 together.
        panVillageImprovements.numDaysAdded.Value = 0
        panVillageImprovements.numEngiEffect.Value = 0
        panVillageImprovements.numEngiSkillLevel.Value = 0

        'Troop Recruitment
        panTroopRecruitment.numLargeRecruitmentAdd.Value = 0
        ' This field takes the control's own Minimum instead of 0, so the reset value follows
        ' whatever lower bound the control declares. For example, a Minimum of 1 makes the reset
        ' leave 1 here, while its neighbours show 0.
        panTroopRecruitment.numLargeRecruitmentDivider.Value = panTroopRecruitment.numLargeRecruitmentDivider.Minimum
        panTroopRecruitment.numMaxTroopsSmallRecruitment.Value = 0
        panTroopRecruitment.numMinRelationForLargeRecruitment.Value = 0
        panTroopRecruitment.numMinTroopRecruitment.Value = 0
        ' This is the second Minimum-based reset on the recruitment panel. If the control allows
        ' negative relations, say a Minimum of -100, a reset shows -100 rather than 0.
        panTroopRecruitment.numSetVillageRelation.Value = panTroopRecruitment.numSetVillageRelation.Minimum
        panTroopRecruitment.numRelationPerTier.Value = 0
        panTroopRecruitment.numChanceOfGettingHigherTier.Value = 0

        'Prisoners
        panPrisoners.chkTavernKeepersBuyPrisoners.Checked = False
        ' Only the tavern keeper option is a check box on the prisoners panel. The four numeric
        ' fields after it are zeroed.
        panPrisoners.numPrisonerSellValue.Value = 0
        panPrisoners.numPrisonersPerLeadership.Value = 0
        panPrisoners.numPrisonerLordRansomChance.Value = 0
        panPrisoners.numPrisonerLordRansomTimer.Value = 0

        'Ammo
        panAmmo.numArenaArrows.Value = 0
        ' Fields ending in 2 are separate controls from their unnumbered partners, not aliases.
        ' Each pair therefore has two lines, and both must stay when either is renamed.
        panAmmo.numArenaArrows2.Value = 0
        panAmmo.numArrows.Value = 0
        panAmmo.numBarbedArrows.Value = 0
        panAmmo.numBodkinArrows.Value = 0
        panAmmo.numBolts.Value = 0
        panAmmo.numDarts.Value = 0
        panAmmo.numHeavyThrowingAxes.Value = 0
        panAmmo.numJarids.Value = 0
        panAmmo.numJavelins.Value = 0
        panAmmo.numKhergitArrows.Value = 0
        panAmmo.numLightThrowingAxes.Value = 0
        panAmmo.numPracticeArrows.Value = 0
        panAmmo.numPracticeArrows2.Value = 0
        panAmmo.numPracticeBolts.Value = 0
        panAmmo.numPracticeBolts2.Value = 0
        panAmmo.numPracticeDaggers.Value = 0
        panAmmo.numPracticeDaggers2.Value = 0
        panAmmo.numPracticeJavelins.Value = 0
        panAmmo.numSteelBolts.Value = 0
        panAmmo.numThrowingAxes.Value = 0
        panAmmo.numThrowingDaggers.Value = 0
        panAmmo.numThrowingKnives.Value = 0
        panAmmo.numThrowingSpears.Value = 0
        panAmmo.numTutorialArrows.Value = 0
        panAmmo.numTutorialBolts.Value = 0
        panAmmo.numTutorialDaggers.Value = 0
        panAmmo.numWarDarts.Value = 0
        panAmmo.numCartridges.Value = 0

        'Troop Wages
        panTroopWages.numBaseWageModifier.Value = panTroopWages.numBaseWageModifier.Minimum
        ' On the wages panel, four fields are reset to their Minimum and two (the companion
        ' multiplier and the per-leadership reduction) to 0. So a reset does not show a uniform
        ' zero across this panel.
        panTroopWages.numCompanionMultiplier.Value = 0
        panTroopWages.numGarrisonDivider.Value = panTroopWages.numGarrisonDivider.Minimum
        panTroopWages.numMercenaryModifier.Value = panTroopWages.numMercenaryModifier.Minimum
        panTroopWages.numMountedModifier.Value = panTroopWages.numMountedModifier.Minimum
        panTroopWages.numReductionPerLeadership.Value = 0

        'Reputation Village
        panReputationVillage.numDeliverCattleAccept.Value = 0
        ' The village reputation fields are all zeroed, grouped by quest as an accept/success
        ' pair.
        panReputationVillage.numDeliverCattleSuccess.Value = 0
        panReputationVillage.numDeliverGrainAccept.Value = 0
        panReputationVillage.numDeliverGrainSuccess.Value = 0
        panReputationVillage.numTrainPeasantsAccept.Value = 0

        'Reputation Town
        panReputationTown.numBringPeaceAcceptMoney.Value = 0
        ' The town reputation outcomes are reset one field per outcome, all to 0.
        panReputationTown.numBringPeaceDeclineMoney.Value = 0
        panReputationTown.numBuyDrinks.Value = 0
        panReputationTown.numDeliverWineSuccess.Value = 0
        panReputationTown.numEscortCaravanSuccess.Value = 0
        panReputationTown.numKidnappedGirlSuccess.Value = 0
        panReputationTown.numLootersSuccess.Value = 0
        panReputationTown.numMoveCattleSuccess.Value = 0
        panReputationTown.numNightBanditsSuccess.Value = 0
        panReputationTown.numTroublesomeBanditsSuccess.Value = 0

        'Reputation Lady
        panReputationLady.numDuelAccept.Value = 0
        ' The lady reputation fields, including both the failed and rejected duel outcomes, all go
        ' to 0.
        panReputationLady.numDuelFailed.Value = 0
        panReputationLady.numDuelReject.Value = 0
        panReputationLady.numDuelSuccess.Value = 0
        panReputationLady.numEscortLadySuccess.Value = 0
        panReputationLady.numRescueLordSuccess.Value = 0

        'Reputation Lord 1
        panReputationLord1.numDealWithBanditsAccept.Value = 0
        ' The first lord reputation panel covers several outcome branches per quest, for example
        ' four capture results for following a spy. Every branch is zeroed.
        panReputationLord1.numDealWithBanditsFailed.Value = 0
        panReputationLord1.numDealWithBanditsSuccess.Value = 0
        panReputationLord1.numFollowSpyAccept.Value = 0
        panReputationLord1.numFollowSpyCaptureBoth.Value = 0
        panReputationLord1.numFollowSpyCaptureFacilitator.Value = 0
        panReputationLord1.numFollowSpyCaptureNeither.Value = 0
        panReputationLord1.numFollowSpyCaptureSpy.Value = 0
        panReputationLord1.numIncriminateCommanderAccept.Value = 0
        panReputationLord1.numIncriminateCommanderFailed.Value = 0
        panReputationLord1.numIncriminateCommanderReject.Value = 0
        panReputationLord1.numIncriminateCommanderSuccess.Value = 0
        panReputationLord1.numMeetSpyAccept.Value = 0
        panReputationLord1.numMeetSpySuccess.Value = 0
        panReputationLord1.numRaidCaravanSuccess.Value = 0
        panReputationLord1.numSerfsFailed.Value = 0
        panReputationLord1.numSerfsLetGo.Value = 0
        panReputationLord1.numSerfsSuccess.Value = 0

        'Reputation Lord 2
        panReputationLord2.numAskForPardonAccept.Value = 0
        ' The second lord reputation panel is handled the same way: every accept, reject, failed
        ' and success field goes to 0.
        panReputationLord2.numAskForPardonReject.Value = 0
        panReputationLord2.numCaptureLordAccept.Value = 0
        panReputationLord2.numCaptureLordSuccess.Value = 0
        panReputationLord2.numCollectDebtAccept.Value = 0
        panReputationLord2.numCollectDebtSuccess.Value = 0
        panReputationLord2.numCollectTaxesAccept.Value = 0
        panReputationLord2.numCollectTaxesFailed.Value = 0
        panReputationLord2.numCollectTaxesSuccess.Value = 0
        panReputationLord2.numDeliverMessageEnemySuccess.Value = 0
        panReputationLord2.numDeliverMessageFriendSuccess.Value = 0
        panReputationLord2.numDeliverMessageReject.Value = 0
        panReputationLord2.numKillFugitiveAccept.Value = 0
        panReputationLord2.numKillFugitiveFailed.Value = 0
        panReputationLord2.numKillFugitiveSuccessNoReward.Value = 0
        panReputationLord2.numKillFugitiveSuccessReward.Value = 0
        panReputationLord2.numKillMerchantLetGo.Value = 0
        panReputationLord2.numKillMerchantSuccess.Value = 0
        panReputationLord2.numTrainTroopsAccept.Value = 0
        panReputationLord2.numTrainTroopsSuccess.Value = 0

        'Reputation Lord 3
        panReputationLord3.numBattleAttackFriend.Value = 0
        ' The third lord reputation panel is zeroed in full, including the free/prisoner variants
        ' for capturing and rescuing a lord.
        panReputationLord3.numBattleAvoid.Value = 0
        panReputationLord3.numBattleCallOffAttack.Value = 0
        panReputationLord3.numBattleSurrenderOrDie.Value = 0
        panReputationLord3.numBringCattleAccept.Value = 0
        panReputationLord3.numBringCattleSuccess.Value = 0
        panReputationLord3.numCaptureLordFree.Value = 0
        panReputationLord3.numCaptureLordPrisoner.Value = 0
        panReputationLord3.numJoinClaimant.Value = 0
        panReputationLord3.numLendCompanion.Value = 0
        panReputationLord3.numReportForCampaign.Value = 0
        panReputationLord3.numRescueLordFree.Value = 0
        panReputationLord3.numRescueLordPrisoner.Value = 0
        panReputationLord3.numScoutAccept.Value = 0
        panReputationLord3.numScoutSuccess.Value = 0

        'Tax Inefficiency
        panTaxInefficiency.numCentersRequiredAverage.Value = 0
        ' The tax inefficiency thresholds and percentages for the average, good and poor levels
        ' are all set to 0, along with the maximum.
        panTaxInefficiency.numCentersRequiredGood.Value = 0
        panTaxInefficiency.numCentersRequiredPoor.Value = 0
        panTaxInefficiency.numMaxInefficiency.Value = 0
        panTaxInefficiency.numPercentInefficiencyAverage.Value = 0
        panTaxInefficiency.numPercentInefficiencyGood.Value = 0
        panTaxInefficiency.numPercentInefficiencyPoor.Value = 0

        'Fief Income
        panFiefIncome.numBaseIncomeTown.Value = 0
        ' The three base incomes go to 0, but the divider on the next line goes to its Minimum.
        ' After a reset, the incomes read 0 while the divider reads its lower bound.
        panFiefIncome.numBaseIncomeVillage.Value = 0
        panFiefIncome.numBaseIncomeCastle.Value = 0
        panFiefIncome.numDivider.Value = panFiefIncome.numDivider.Minimum

        'Assigning Fiefs
        panAssigningFiefs.numMultiplier1_3.Value = 0
        ' Each multiplier in this group is its own control and is set to 0 independently. Nothing
        ' here keeps them ordered relative to each other.
        panAssigningFiefs.numMultiplier16_31.Value = 0
        panAssigningFiefs.numMultiplier32Plus.Value = 0
        panAssigningFiefs.numMultiplier4_7.Value = 0
        panAssigningFiefs.numMultiplier8_15.Value = 0
        panAssigningFiefs.numRelationGained.Value = 0

        'Misc
        panMisc.chkDisableStatLoss.Checked = False
        ' Only the book-reading hours use the control's Minimum in the misc group. The mercenary
        ' counts, contract lengths and run-away time are zeroed.
        panMisc.numHoursToReadBook.Value = panMisc.numHoursToReadBook.Minimum
        panMisc.numMercenariesAvailableMin.Value = 0
        panMisc.numMercenariesAvailableMax.Value = 0
        panMisc.numMercenaryContractLengthInitial.Value = 0
        panMisc.numMercenaryContractLengthRenew.Value = 0
        panMisc.numRunAwayTime.Value = 0

        'Right To Rule
        panRightToRule.numCompanionReturnsSpreadWord.Value = 0
        ' The right-to-rule fields are plain zero resets.
        panRightToRule.numCompanionReturnsWithLetter.Value = 0
        panRightToRule.numMakePeace.Value = 0
        panRightToRule.numRecruitLord.Value = 0
        panRightToRule.numResolveDisputeAborted.Value = 0
        panRightToRule.numGetMarried.Value = 0

        'Sieges
        panSieges.numLadderDivider.Value = panSieges.numLadderDivider.Minimum
        ' All three siege fields use their own Minimum, so none of them is forced to 0 unless that
        ' is its lower bound.
        panSieges.numSiegeTowerMultiplier.Value = panSieges.numSiegeTowerMultiplier.Minimum
        panSieges.numSiegeTowerSpeedMultiplier.Value = panSieges.numSiegeTowerSpeedMultiplier.Minimum

        'Battle Map Size
        panBattleMapSize.numDesert.Value = panBattleMapSize.numDesert.Minimum
        ' Every battle map size on this panel is reset to its own Minimum. Terrain sizes therefore
        ' never read 0 after a reset unless a control's Minimum is 0.
        panBattleMapSize.numDesertForest.Value = panBattleMapSize.numDesertForest.Minimum
        panBattleMapSize.numPlain.Value = panBattleMapSize.numPlain.Minimum
        panBattleMapSize.numPlainForest.Value = panBattleMapSize.numPlainForest.Minimum
        panBattleMapSize.numSnow.Value = panBattleMapSize.numSnow.Minimum
        panBattleMapSize.numSnowForest.Value = panBattleMapSize.numSnowForest.Minimum
        panBattleMapSize.numSteppe.Value = panBattleMapSize.numSteppe.Minimum
        panBattleMapSize.numSteppeForest.Value = panBattleMapSize.numSteppeForest.Minimum

        'Honor Other
        panHonorOther.numAbandonCauseOfPretender.Value = 0
        ' The honor values for diplomacy and prisoner choices are all set to 0.
        panHonorOther.numAllowDefeatedLordFree.Value = 0
        panHonorOther.numAllowPrisonerLordFree.Value = 0
        panHonorOther.numAttackNoProvocation.Value = 0
        panHonorOther.numBreakTruce.Value = 0
        panHonorOther.numConfirmRansomDemand.Value = 0
        panHonorOther.numDeclareWar.Value = 0
        panHonorOther.numIgnoreProvocation.Value = 0
        panHonorOther.numMakePeace.Value = 0
        panHonorOther.numRejectRansom.Value = 0
        panHonorOther.numSelectNobleBackground.Value = 0

        'Honor Quests
        panHonorQuests.numCauseProvocation.Value = 0
        ' The quest-related honor fields all go to 0. The fields numbered 1 and 2 are distinct
        ' controls.
        panHonorQuests.numDefeatBandits1.Value = 0
        panHonorQuests.numDefeatBandits2.Value = 0
        panHonorQuests.numDuelFailed.Value = 0
        panHonorQuests.numDuelSuccessNoReward.Value = 0
        panHonorQuests.numDuelSuccessReward.Value = 0
        panHonorQuests.numHuntDownFugitive.Value = 0
        panHonorQuests.numIncriminateRefuseSacrifice1.Value = 0
        panHonorQuests.numIncriminateRefuseSacrifice2.Value = 0
        panHonorQuests.numIncriminateReject.Value = 0
        panHonorQuests.numIncriminateSuccess.Value = 0
        panHonorQuests.numIntrigueAcceptBlame.Value = 0
        panHonorQuests.numIntrigueDeflectBlame.Value = 0
        panHonorQuests.numJoinFaction.Value = 0
        panHonorQuests.numMakePeace.Value = 0

        'Merchants
        panMerchants.numArmorMax.Value = 0
        ' Each merchant category (armor, goods, horse, weapons) has Max, Min and Threshold
        ' controls, and all three are zeroed. Min and Max therefore end equal.
        panMerchants.numArmorMin.Value = 0
        panMerchants.numArmorThreshold.Value = 0
        panMerchants.numGoodsMax.Value = 0
        panMerchants.numGoodsMin.Value = 0
        panMerchants.numGoodsThreshold.Value = 0
        panMerchants.numHorseMax.Value = 0
        panMerchants.numHorseMin.Value = 0
        panMerchants.numHorseThreshold.Value = 0
        panMerchants.numWeaponsMax.Value = 0
        panMerchants.numWeaponsMin.Value = 0
        panMerchants.numWeaponsThreshold.Value = 0

        'Skills
        panSkills.numAthletics.Value = 0
        ' Every skill field on the skills panel is set to 0, one line per skill.
        panSkills.numEngineer.Value = 0
        panSkills.numFirstAid.Value = 0
        panSkills.numHorseArchery.Value = 0
        panSkills.numInventoryManagement.Value = 0
        panSkills.numIronflesh.Value = 0
        panSkills.numLeadership.Value = 0
        panSkills.numLooting.Value = 0
        panSkills.numPathfinding.Value = 0
        panSkills.numPersuasion.Value = 0
        panSkills.numPowerDraw.Value = 0
        panSkills.numPowerStrike.Value = 0
        panSkills.numPowerThrow.Value = 0
        panSkills.numPrisonerManagement.Value = 0
        panSkills.numRiding.Value = 0
        panSkills.numShield.Value = 0
        panSkills.numSpotting.Value = 0
        panSkills.numSurgery.Value = 0
        panSkills.numTactics.Value = 0
        panSkills.numTracking.Value = 0
        panSkills.numTrade.Value = 0
        panSkills.numTrainer.Value = 0
        panSkills.numWeaponMaster.Value = 0
        panSkills.numWoundTreatment.Value = 0

        'Bandit Infestations
        panBanditInfestations.numBanditsMultiplier.Value = 0
        ' The farmers Min and Max both go to 0 here, as with the bandit sizes, so the pair stays
        ' consistent after a reset.
        panBanditInfestations.numChanceForInfestation.Value = 0
        panBanditInfestations.numFarmersMax.Value = 0
        panBanditInfestations.numFarmersMin.Value = 0

        'Improvement Effects
        panImprovementEffects.numMillInitialProsperityIncrease.Value = 0
        ' The mill, school and watch tower effect fields are all zeroed.
        panImprovementEffects.numMillPermanentProsperityIncrease.Value = 0
        panImprovementEffects.numSchoolRelationGained.Value = 0
        panImprovementEffects.numSchoolRelationGainInterval.Value = 0
        panImprovementEffects.numWatchTowerAdditionalLootingTime.Value = 0
        panImprovementEffects.numWatchTowerSpottingDistance.Value = 0

        'Prisoner Recruitment
        panRecruitPrisoners.numModifier.Value = 0
        ' The prisoner recruitment modifier, morale loss and interval all reset to 0.
        panRecruitPrisoners.numMoraleLost.Value = 0
        panRecruitPrisoners.numRecruitInterval.Value = 0

        'AI Lords
        panAILords.numBasePartySize.Value = 0
        ' On the AI lords panel, numDivider is set to 0. panFiefIncome.numDivider, by contrast,
        ' takes its Minimum. They are separate controls, and each follows its own line here.
        panAILords.numBonusSizeForLeader.Value = 0
        panAILords.numBonusSizeForMarshall.Value = 0
        panAILords.numBonusSizeForEachCastle.Value = 0
        panAILords.numDivider.Value = 0
        panAILords.numLevelModifier.Value = 0
        panAILords.numRenownPerTroop.Value = 0
        panAILords.numSizePerLeadership.Value = 0

        'Reinforcements
        panReinforcements.numSiegeThresholdAttackers.Value = 0
        ' This group holds four battle kinds (siege, standard battle, village raid, siege belfry),
        ' each with threshold and waves for attackers and defenders. That makes sixteen lines, all
        ' set to 0. A new battle kind needs four lines.
        panReinforcements.numSiegeThresholdDefenders.Value = 0
        panReinforcements.numSiegeWavesAttackers.Value = 0
        panReinforcements.numSiegeWavesDefenders.Value = 0
        panReinforcements.numStandardBattleThresholdAttackers.Value = 0
        panReinforcements.numStandardBattleThresholdDefenders.Value = 0
        panReinforcements.numStandardBattleWavesAttackers.Value = 0
        panReinforcements.numStandardBattleWavesDefenders.Value = 0
        panReinforcements.numVillageRaidThresholdAttackers.Value = 0
        panReinforcements.numVillageRaidThresholdDefenders.Value = 0
        panReinforcements.numVillageRaidWavesAttackers.Value = 0
        panReinforcements.numVillageRaidWavesDefenders.Value = 0
        panReinforcements.numSiegeBelfryThresholdAttackers.Value = 0
        panReinforcements.numSiegeBelfryThresholdDefenders.Value = 0
        panReinforcements.numSiegeBelfryWavesAttackers.Value = 0
        panReinforcements.numSiegeBelfryWavesDefenders.Value = 0

        'Prosperity Village
        panProsperityVillage.numCompleteDeliverCattle.Value = 0
        ' The village prosperity gains, losses, chances and gold values are all zeroed.
        panProsperityVillage.numCompleteDeliverGrain.Value = 0
        panProsperityVillage.numFarmerGain.Value = 0
        panProsperityVillage.numFarmerGainChance.Value = 0
        panProsperityVillage.numGoldPerIncrease.Value = 0
        panProsperityVillage.numInfestedWithBandits.Value = 0
        panProsperityVillage.numLooted.Value = 0
        panProsperityVillage.numMinimumGold.Value = 0

        'Prosperity General
        panProsperityGeneral.numCaravanCheck1.Value = 0
        ' The general prosperity fields go to 0, including both caravan checks and both conquest
        ' cases.
        panProsperityGeneral.numCaravanCheck2.Value = 0
        panProsperityGeneral.numConqueredPlayerInvolved.Value = 0
        panProsperityGeneral.numConqueredPlayerNotInvolved.Value = 0
        panProsperityGeneral.numLossUnderSiege.Value = 0
        panProsperityGeneral.numLossUnderSiegeChance.Value = 0

        'How Fiefs Are Awarded
        panHowFiefsAreAwarded.num1Controversy.Value = 0
        ' The fields with numeric prefixes 1 to 4 are independent controls, each reset to 0. The
        ' prefix does not tie their values together.
        panHowFiefsAreAwarded.num1RelationAssignedToSelf.Value = 0
        panHowFiefsAreAwarded.num2Controversy.Value = 0
        panHowFiefsAreAwarded.num2RenownPerCenterPoint.Value = 0
        panHowFiefsAreAwarded.num3Controversy.Value = 0
        panHowFiefsAreAwarded.num3MinimumRelationship.Value = 0
        panHowFiefsAreAwarded.num3RenownPerCenterPoint.Value = 0
        panHowFiefsAreAwarded.num4Controversy.Value = 0
        panHowFiefsAreAwarded.num4MinimumRelationship.Value = 0
        panHowFiefsAreAwarded.numNotAwardedCompensation.Value = 0
        panHowFiefsAreAwarded.numScoreTown.Value = 0
        panHowFiefsAreAwarded.numScoreVillageCastle.Value = 0

        'Tournament Frequency
        panTournamentFrequency.numChanceOfGettingTournament.Value = 0
        ' The tournament MinDays and MaxDays end equal at 0, as with the other Min/Max pairs. This
        ' is the last panel cleared before the method returns.
        panTournamentFrequency.numMaxDays.Value = 0
        panTournamentFrequency.numMinDays.Value = 0
        panTournamentFrequency.numThresholdForAddingTournament.Value = 0
    End Sub
#End Region

End Class
