' Locks the form's settings editors so the user can no longer change them. It does this by setting
' Enabled to False on each named input control inside the panel members that frmMain holds, one
' panel group after another. Each line only reaches into a panel and turns off one child control.
' So every child control named here must stay reachable from frmMain, and renaming or removing one
' on its panel stops this class from compiling. The panels themselves are left enabled. Nothing
' here turns any control back on, so they stay disabled until other code sets Enabled to True.
Partial Public Class frmMain

#Region "Control Enabling/Disabling"
    ''' <summary>
    ''' Runs as a flat list of independent assignments with no loop, condition or return value, so
    ''' the order of the lines has no effect on the result. It covers only the controls it names. A
    ''' control added to a panel stays editable until a line for it is added here. Calling it again
    ''' when the controls are already disabled changes nothing. Disabling keeps each control's value
    ''' and checked state as it was and only blocks user input. If a panel member is Nothing, the
    ''' first line that touches it throws, and none of the later lines run.
    ''' </summary>
    Public Sub DisableAllControls()
        'Disable - Arena
        panArena.numBet1.Enabled = False
        panArena.numBet2.Enabled = False
        panArena.numBet3.Enabled = False
        panArena.numBet4.Enabled = False
        panArena.numBet5.Enabled = False
        panArena.numMeleeReward1.Enabled = False
        panArena.numMeleeReward2.Enabled = False
        panArena.numMeleeReward3.Enabled = False
        panArena.numMeleeReward4.Enabled = False
        panArena.numMeleeReward5.Enabled = False
        panArena.numMeleeToDefeat1.Enabled = False
        panArena.numMeleeToDefeat2.Enabled = False
        panArena.numMeleeToDefeat3.Enabled = False
        panArena.numMeleeToDefeat4.Enabled = False
        panArena.numRenown.Enabled = False
        panArena.numRelationGainedWithTown.Enabled = False
        panArena.numXPGained.Enabled = False

        'Disable - Cattle
        panCattle.chkCattleMoveType.Enabled = False
        panCattle.chkCattleMoveSpeed.Enabled = False

        'Disable - Lords and Bandits - Escape Capture Rates
        panEnemyLordEscapeCaptureRates.numCheckInterval.Enabled = False
        panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Enabled = False
        panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Enabled = False
        panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Enabled = False
        panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Enabled = False

        'Disable - Food consumption
        panFoodConsumption.numFoodInterval.Enabled = False
        panFoodConsumption.numTroopsFed.Enabled = False

        'Disable - Party size - Player and Companions
        panPartySize.numBasePartySize.Enabled = False
        panPartySize.numMoraleLostPerHero.Enabled = False
        panPartySize.numMoralePerLeadershipKing.Enabled = False
        panPartySize.numMoralePerLeadershipNotKing.Enabled = False
        panPartySize.numRenownPerTroop.Enabled = False
        panPartySize.numSizePerLeadership.Enabled = False
        panPartySize.chkDisableCompanionInteraction.Enabled = False
        panPartySize.numPayTroopsTimer.Enabled = False
        panPartySize.chkPreventCompanionsLeaving.Enabled = False

        'Disable - Party size - Bandits
        panPartySizeBandits.numForestBanditsMax.Enabled = False
        panPartySizeBandits.numForestBanditsMin.Enabled = False
        panPartySizeBandits.numLootersMax.Enabled = False
        panPartySizeBandits.numLootersMin.Enabled = False
        panPartySizeBandits.numManhuntersMax.Enabled = False
        panPartySizeBandits.numManhuntersMin.Enabled = False
        panPartySizeBandits.numMountainBanditsMax.Enabled = False
        panPartySizeBandits.numMountainBanditsMin.Enabled = False
        panPartySizeBandits.numSeaRaidersMax.Enabled = False
        panPartySizeBandits.numSeaRaidersMin.Enabled = False
        panPartySizeBandits.numSteppeBanditsMax.Enabled = False
        panPartySizeBandits.numSteppeBanditsMin.Enabled = False
        panPartySizeBandits.numTundraBanditsMax.Enabled = False
        panPartySizeBandits.numTundraBanditsMin.Enabled = False

        ' This group finishes the bandit panel. It covers the desert pair, then the party-count
        ' inputs for seven bandit types, then the single spawn-time input.
        panPartySizeBandits.numDesertBanditsMax.Enabled = False
        panPartySizeBandits.numDesertBanditsMin.Enabled = False
        panPartySizeBandits.numDesertBanditsParties.Enabled = False
        panPartySizeBandits.numForestBanditsParties.Enabled = False
        panPartySizeBandits.numLootersParties.Enabled = False
        panPartySizeBandits.numMountainBanditsParties.Enabled = False
        panPartySizeBandits.numSeaRaidersParties.Enabled = False
        panPartySizeBandits.numSteppeBanditsParties.Enabled = False
        panPartySizeBandits.numTundraBanditsParties.Enabled = False
        panPartySizeBandits.numSpawnTime.Enabled = False

        'Disable - Quests from the Mayor
        panQuestsMayor.numDealWithLooters.Enabled = False
        panQuestsMayor.numDealWithNightBandits.Enabled = False
        panQuestsMayor.numDeliverWineToTown.Enabled = False
        panQuestsMayor.numKidnappedGirl.Enabled = False
        panQuestsMayor.numMoveCattle.Enabled = False
        panQuestsMayor.numPersuadePeace.Enabled = False
        panQuestsMayor.numTroublesomeBandits.Enabled = False
        panQuestsMayor.chkAddMeetToMenu.Enabled = False

        'Disable - Quests from Village Elders
        panQuestsVillage.numIntervalDeliverCattle.Enabled = False
        panQuestsVillage.numIntervalDeliverGrain.Enabled = False
        panQuestsVillage.numIntervalTrainVillagers.Enabled = False
        panQuestsVillage.chkEldersRepeat.Enabled = False
        panQuestsVillage.chkAddMeetToMenu.Enabled = False

        'Disable - Quests from Lady
        panQuestsLady.numDeliverMessageToPrisonerLord.Enabled = False
        panQuestsLady.numDuelForLady.Enabled = False
        panQuestsLady.numRescueLord.Enabled = False

        'Disable - Quests from Lord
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

        'Disable - Village Improvements
        panVillageImprovements.numBuildSpeed.Enabled = False
        panVillageImprovements.numDaysAdded.Enabled = False
        panVillageImprovements.numEngiEffect.Enabled = False
        panVillageImprovements.numEngiSkillLevel.Enabled = False

        'Disable - Troop Recruitments
        panTroopRecruitment.numLargeRecruitmentAdd.Enabled = False
        panTroopRecruitment.numLargeRecruitmentDivider.Enabled = False
        panTroopRecruitment.numMaxTroopsSmallRecruitment.Enabled = False
        panTroopRecruitment.numMinRelationForLargeRecruitment.Enabled = False
        panTroopRecruitment.numMinTroopRecruitment.Enabled = False
        panTroopRecruitment.numSetVillageRelation.Enabled = False
        panTroopRecruitment.numRelationPerTier.Enabled = False
        panTroopRecruitment.numChanceOfGettingHigherTier.Enabled = False

        'Disable - Prisoners
        panPrisoners.numPrisonerSellValue.Enabled = False
        panPrisoners.numPrisonersPerLeadership.Enabled = False
        panPrisoners.numPrisonerLordRansomChance.Enabled = False
        panPrisoners.numPrisonerLordRansomTimer.Enabled = False

        'Disable - Ammo
        panAmmo.numArenaArrows.Enabled = False
        panAmmo.numArenaArrows2.Enabled = False
        panAmmo.numArrows.Enabled = False
        panAmmo.numBarbedArrows.Enabled = False
        panAmmo.numBodkinArrows.Enabled = False
        panAmmo.numBolts.Enabled = False
        panAmmo.numDarts.Enabled = False
        panAmmo.numHeavyThrowingAxes.Enabled = False
        panAmmo.numJarids.Enabled = False
        panAmmo.numJavelins.Enabled = False
        panAmmo.numKhergitArrows.Enabled = False
        panAmmo.numLightThrowingAxes.Enabled = False
        panAmmo.numPracticeArrows.Enabled = False
        panAmmo.numPracticeArrows2.Enabled = False
        panAmmo.numPracticeBolts.Enabled = False
        panAmmo.numPracticeBolts2.Enabled = False
        panAmmo.numPracticeDaggers.Enabled = False
        panAmmo.numPracticeDaggers2.Enabled = False
        panAmmo.numPracticeJavelins.Enabled = False
        panAmmo.numSteelBolts.Enabled = False
        panAmmo.numThrowingAxes.Enabled = False
        panAmmo.numThrowingDaggers.Enabled = False
        panAmmo.numThrowingKnives.Enabled = False
        panAmmo.numThrowingSpears.Enabled = False
        panAmmo.numTutorialArrows.Enabled = False
        panAmmo.numTutorialBolts.Enabled = False
        panAmmo.numTutorialDaggers.Enabled = False
        panAmmo.numWarDarts.Enabled = False
        panAmmo.numCartridges.Enabled = False

        'Disable - Troop Wages
        panTroopWages.numBaseWageModifier.Enabled = False
        panTroopWages.numCompanionMultiplier.Enabled = False
        panTroopWages.numGarrisonDivider.Enabled = False
        panTroopWages.numMercenaryModifier.Enabled = False
        panTroopWages.numMountedModifier.Enabled = False
        panTroopWages.numReductionPerLeadership.Enabled = False

        'Disable - Reputation grows - Village Quests
        panReputationVillage.numDeliverCattleAccept.Enabled = False
        panReputationVillage.numDeliverCattleSuccess.Enabled = False
        panReputationVillage.numDeliverGrainAccept.Enabled = False
        panReputationVillage.numDeliverGrainSuccess.Enabled = False
        panReputationVillage.numTrainPeasantsAccept.Enabled = False

        'Disable - Reputation grows - Town Quests
        panReputationTown.numBringPeaceAcceptMoney.Enabled = False
        panReputationTown.numBringPeaceDeclineMoney.Enabled = False
        panReputationTown.numBuyDrinks.Enabled = False
        panReputationTown.numDeliverWineSuccess.Enabled = False
        panReputationTown.numEscortCaravanSuccess.Enabled = False
        panReputationTown.numKidnappedGirlSuccess.Enabled = False
        panReputationTown.numLootersSuccess.Enabled = False
        panReputationTown.numMoveCattleSuccess.Enabled = False
        panReputationTown.numNightBanditsSuccess.Enabled = False
        panReputationTown.numTroublesomeBanditsSuccess.Enabled = False

        'Disable - Reputation grows - Lady Quests
        panReputationLady.numDuelAccept.Enabled = False
        panReputationLady.numDuelFailed.Enabled = False
        panReputationLady.numDuelReject.Enabled = False
        panReputationLady.numDuelSuccess.Enabled = False
        panReputationLady.numEscortLadySuccess.Enabled = False
        panReputationLady.numRescueLordSuccess.Enabled = False

        'Disable - Reputation grows - Lord Quests (1 of 3)
        panReputationLord1.numDealWithBanditsAccept.Enabled = False
        panReputationLord1.numDealWithBanditsFailed.Enabled = False
        panReputationLord1.numDealWithBanditsSuccess.Enabled = False
        panReputationLord1.numFollowSpyAccept.Enabled = False
        panReputationLord1.numFollowSpyCaptureBoth.Enabled = False
        panReputationLord1.numFollowSpyCaptureFacilitator.Enabled = False
        panReputationLord1.numFollowSpyCaptureNeither.Enabled = False
        panReputationLord1.numFollowSpyCaptureSpy.Enabled = False
        panReputationLord1.numIncriminateCommanderAccept.Enabled = False
        panReputationLord1.numIncriminateCommanderFailed.Enabled = False
        panReputationLord1.numIncriminateCommanderReject.Enabled = False
        panReputationLord1.numIncriminateCommanderSuccess.Enabled = False
        panReputationLord1.numMeetSpyAccept.Enabled = False
        panReputationLord1.numMeetSpySuccess.Enabled = False
        panReputationLord1.numRaidCaravanSuccess.Enabled = False
        panReputationLord1.numSerfsFailed.Enabled = False
        panReputationLord1.numSerfsLetGo.Enabled = False
        panReputationLord1.numSerfsSuccess.Enabled = False

        'Disable - Reputation grows - Lord Quests (2 of 3)
        panReputationLord2.numAskForPardonAccept.Enabled = False
        panReputationLord2.numAskForPardonReject.Enabled = False
        panReputationLord2.numCaptureLordAccept.Enabled = False
        panReputationLord2.numCaptureLordSuccess.Enabled = False
        panReputationLord2.numCollectDebtAccept.Enabled = False
        panReputationLord2.numCollectDebtSuccess.Enabled = False
        panReputationLord2.numCollectTaxesAccept.Enabled = False
        panReputationLord2.numCollectTaxesFailed.Enabled = False
        panReputationLord2.numCollectTaxesSuccess.Enabled = False
        panReputationLord2.numDeliverMessageEnemySuccess.Enabled = False
        panReputationLord2.numDeliverMessageFriendSuccess.Enabled = False
        panReputationLord2.numDeliverMessageReject.Enabled = False
        panReputationLord2.numKillFugitiveAccept.Enabled = False
        panReputationLord2.numKillFugitiveFailed.Enabled = False
        panReputationLord2.numKillFugitiveSuccessNoReward.Enabled = False
        panReputationLord2.numKillFugitiveSuccessReward.Enabled = False
        panReputationLord2.numKillMerchantLetGo.Enabled = False
        panReputationLord2.numKillMerchantSuccess.Enabled = False
        panReputationLord2.numTrainTroopsAccept.Enabled = False
        panReputationLord2.numTrainTroopsSuccess.Enabled = False

        'Disable - Reputation grows - Lord Quests (3 of 3)
        panReputationLord3.numBattleAttackFriend.Enabled = False
        panReputationLord3.numBattleAvoid.Enabled = False
        panReputationLord3.numBattleCallOffAttack.Enabled = False
        panReputationLord3.numBattleSurrenderOrDie.Enabled = False
        panReputationLord3.numBringCattleAccept.Enabled = False
        panReputationLord3.numBringCattleSuccess.Enabled = False
        panReputationLord3.numCaptureLordFree.Enabled = False
        panReputationLord3.numCaptureLordPrisoner.Enabled = False
        panReputationLord3.numJoinClaimant.Enabled = False
        panReputationLord3.numLendCompanion.Enabled = False
        panReputationLord3.numReportForCampaign.Enabled = False
        panReputationLord3.numRescueLordFree.Enabled = False
        panReputationLord3.numRescueLordPrisoner.Enabled = False
        panReputationLord3.numScoutAccept.Enabled = False
        panReputationLord3.numScoutSuccess.Enabled = False

        'Disable - Tax Collection Inefficiency
        panTaxInefficiency.numCentersRequiredAverage.Enabled = False
        panTaxInefficiency.numCentersRequiredGood.Enabled = False
        panTaxInefficiency.numCentersRequiredPoor.Enabled = False
        panTaxInefficiency.numMaxInefficiency.Enabled = False
        panTaxInefficiency.numPercentInefficiencyAverage.Enabled = False
        panTaxInefficiency.numPercentInefficiencyGood.Enabled = False
        panTaxInefficiency.numPercentInefficiencyPoor.Enabled = False

        'Disable - Fief Income
        panFiefIncome.numBaseIncomeTown.Enabled = False
        panFiefIncome.numBaseIncomeVillage.Enabled = False
        panFiefIncome.numBaseIncomeCastle.Enabled = False
        panFiefIncome.numDivider.Enabled = False
        panFiefIncome.numProsperity.Enabled = False

        'Disable - Assigning fiefs
        panAssigningFiefs.numMultiplier1_3.Enabled = False
        panAssigningFiefs.numMultiplier16_31.Enabled = False
        panAssigningFiefs.numMultiplier32Plus.Enabled = False
        panAssigningFiefs.numMultiplier4_7.Enabled = False
        panAssigningFiefs.numMultiplier8_15.Enabled = False
        panAssigningFiefs.numRelationGained.Enabled = False

        'Disable - Misc
        panMisc.chkDisableStatLoss.Enabled = False
        panMisc.numHoursToReadBook.Enabled = False
        panMisc.numMercenariesAvailableMin.Enabled = False
        panMisc.numMercenariesAvailableMax.Enabled = False
        panMisc.numMercenaryContractLengthInitial.Enabled = False
        panMisc.numMercenaryContractLengthRenew.Enabled = False
        panMisc.numRunAwayTime.Enabled = False

        'Disable - How to gain the right to rule
        panRightToRule.numCompanionReturnsSpreadWord.Enabled = False
        panRightToRule.numCompanionReturnsWithLetter.Enabled = False
        panRightToRule.numMakePeace.Enabled = False
        panRightToRule.numRecruitLord.Enabled = False
        panRightToRule.numResolveDisputeAborted.Enabled = False
        panRightToRule.numGetMarried.Enabled = False

        'Disable - Sieges
        panSieges.numEngiSkill.Enabled = False
        panSieges.numLadderDivider.Enabled = False
        panSieges.numSiegeTowerMultiplier.Enabled = False
        panSieges.numSiegeTowerSpeedMultiplier.Enabled = False

        'Disable - Battle Map Size
        panBattleMapSize.numDesert.Enabled = False
        panBattleMapSize.numDesertForest.Enabled = False
        panBattleMapSize.numPlain.Enabled = False
        panBattleMapSize.numPlainForest.Enabled = False
        panBattleMapSize.numSnow.Enabled = False
        panBattleMapSize.numSnowForest.Enabled = False
        panBattleMapSize.numSteppe.Enabled = False
        panBattleMapSize.numSteppeForest.Enabled = False

        'Disable - Honor restrictions - Other
        panHonorOther.numAbandonCauseOfPretender.Enabled = False
        panHonorOther.numAllowDefeatedLordFree.Enabled = False
        panHonorOther.numAllowPrisonerLordFree.Enabled = False
        panHonorOther.numAttackNoProvocation.Enabled = False
        panHonorOther.numBreakTruce.Enabled = False
        panHonorOther.numConfirmRansomDemand.Enabled = False
        panHonorOther.numDeclareWar.Enabled = False
        panHonorOther.numIgnoreProvocation.Enabled = False
        panHonorOther.numMakePeace.Enabled = False
        panHonorOther.numRejectRansom.Enabled = False
        panHonorOther.numSelectNobleBackground.Enabled = False

        'Disable - Honor restrictions - Quests
        panHonorQuests.numCauseProvocation.Enabled = False
        panHonorQuests.numDefeatBandits1.Enabled = False
        panHonorQuests.numDefeatBandits2.Enabled = False
        panHonorQuests.numDuelFailed.Enabled = False
        panHonorQuests.numDuelSuccessNoReward.Enabled = False
        panHonorQuests.numDuelSuccessReward.Enabled = False
        panHonorQuests.numHuntDownFugitive.Enabled = False
        panHonorQuests.numIncriminateRefuseSacrifice1.Enabled = False
        panHonorQuests.numIncriminateRefuseSacrifice2.Enabled = False
        panHonorQuests.numIncriminateReject.Enabled = False
        panHonorQuests.numIncriminateSuccess.Enabled = False
        panHonorQuests.numIntrigueAcceptBlame.Enabled = False
        panHonorQuests.numIntrigueDeflectBlame.Enabled = False
        panHonorQuests.numJoinFaction.Enabled = False
        panHonorQuests.numMakePeace.Enabled = False

        'Disable - Merchants
        panMerchants.numArmorMax.Enabled = False
        panMerchants.numArmorMin.Enabled = False
        panMerchants.numArmorThreshold.Enabled = False
        panMerchants.numGoodsMax.Enabled = False
        panMerchants.numGoodsMin.Enabled = False
        panMerchants.numGoodsThreshold.Enabled = False
        panMerchants.numHorseMax.Enabled = False
        panMerchants.numHorseMin.Enabled = False
        panMerchants.numHorseThreshold.Enabled = False
        panMerchants.numWeaponsMax.Enabled = False
        panMerchants.numWeaponsMin.Enabled = False
        panMerchants.numWeaponsThreshold.Enabled = False

        'Disable - Skills
        panSkills.numAthletics.Enabled = False
        panSkills.numEngineer.Enabled = False
        panSkills.numFirstAid.Enabled = False
        panSkills.numHorseArchery.Enabled = False
        panSkills.numInventoryManagement.Enabled = False
        panSkills.numIronflesh.Enabled = False
        panSkills.numLeadership.Enabled = False
        panSkills.numLooting.Enabled = False
        panSkills.numPathfinding.Enabled = False
        panSkills.numPersuasion.Enabled = False
        panSkills.numPowerDraw.Enabled = False
        panSkills.numPowerStrike.Enabled = False
        panSkills.numPowerThrow.Enabled = False
        panSkills.numPrisonerManagement.Enabled = False
        panSkills.numRiding.Enabled = False
        panSkills.numShield.Enabled = False
        panSkills.numSpotting.Enabled = False
        panSkills.numSurgery.Enabled = False
        panSkills.numTactics.Enabled = False
        panSkills.numTracking.Enabled = False
        panSkills.numTrade.Enabled = False
        panSkills.numTrainer.Enabled = False
        panSkills.numWeaponMaster.Enabled = False
        panSkills.numWoundTreatment.Enabled = False

        ' The combo counterparts of the skill inputs above, in the same alphabetical order.
        ' Disabling a combo keeps its current selection.
        panSkills.cboAthletics.Enabled = False
        panSkills.cboEngineer.Enabled = False
        panSkills.cboFirstAid.Enabled = False
        panSkills.cboHorseArchery.Enabled = False
        panSkills.cboInventoryManagement.Enabled = False
        panSkills.cboIronflesh.Enabled = False
        panSkills.cboLeadership.Enabled = False
        panSkills.cboLooting.Enabled = False
        panSkills.cboPathfinding.Enabled = False
        panSkills.cboPersuasion.Enabled = False
        panSkills.cboPowerDraw.Enabled = False
        panSkills.cboPowerStrike.Enabled = False
        panSkills.cboPowerThrow.Enabled = False
        panSkills.cboPrisonerManagement.Enabled = False
        panSkills.cboRiding.Enabled = False
        panSkills.cboShield.Enabled = False
        panSkills.cboSpotting.Enabled = False
        panSkills.cboSurgery.Enabled = False
        panSkills.cboTactics.Enabled = False
        panSkills.cboTracking.Enabled = False
        panSkills.cboTrade.Enabled = False
        panSkills.cboTrainer.Enabled = False
        panSkills.cboWeaponMaster.Enabled = False
        panSkills.cboWoundTreatment.Enabled = False

        'Disable - Bandit Infestations
        panBanditInfestations.numBanditsMultiplier.Enabled = False
        panBanditInfestations.numChanceForInfestation.Enabled = False
        panBanditInfestations.numFarmersMax.Enabled = False
        panBanditInfestations.numFarmersMin.Enabled = False

        'Disable - Improvement Effects
        panImprovementEffects.numMillInitialProsperityIncrease.Enabled = False
        panImprovementEffects.numMillPermanentProsperityIncrease.Enabled = False
        panImprovementEffects.numSchoolRelationGained.Enabled = False
        panImprovementEffects.numSchoolRelationGainInterval.Enabled = False
        panImprovementEffects.numWatchTowerAdditionalLootingTime.Enabled = False
        panImprovementEffects.numWatchTowerSpottingDistance.Enabled = False

        'Disable - Recruit Prisoners
        panRecruitPrisoners.numModifier.Enabled = False
        panRecruitPrisoners.numMoraleLost.Enabled = False
        panRecruitPrisoners.numRecruitInterval.Enabled = False

        'Disable - AI Lord Party Size
        panAILords.numBasePartySize.Enabled = False
        panAILords.numBonusSizeForLeader.Enabled = False
        panAILords.numBonusSizeForMarshall.Enabled = False
        panAILords.numBonusSizeForEachCastle.Enabled = False
        panAILords.numDivider.Enabled = False
        panAILords.numLevelModifier.Enabled = False
        panAILords.numRenownPerTroop.Enabled = False
        panAILords.numSizePerLeadership.Enabled = False

        'Disable - Reinforcements
        panReinforcements.numSiegeThresholdAttackers.Enabled = False
        panReinforcements.numSiegeThresholdDefenders.Enabled = False
        panReinforcements.numSiegeWavesAttackers.Enabled = False
        panReinforcements.numSiegeWavesDefenders.Enabled = False
        panReinforcements.numStandardBattleThresholdAttackers.Enabled = False
        panReinforcements.numStandardBattleThresholdDefenders.Enabled = False
        panReinforcements.numStandardBattleWavesAttackers.Enabled = False
        panReinforcements.numStandardBattleWavesDefenders.Enabled = False
        panReinforcements.numVillageRaidThresholdAttackers.Enabled = False
        panReinforcements.numVillageRaidThresholdDefenders.Enabled = False
        panReinforcements.numVillageRaidWavesAttackers.Enabled = False
        panReinforcements.numVillageRaidWavesDefenders.Enabled = False

        ' The belfry siege has its own four threshold and wave inputs, disabled apart from the
        ' plain siege ones above.
        panReinforcements.numSiegeBelfryThresholdAttackers.Enabled = False
        panReinforcements.numSiegeBelfryThresholdDefenders.Enabled = False
        panReinforcements.numSiegeBelfryWavesAttackers.Enabled = False
        panReinforcements.numSiegeBelfryWavesDefenders.Enabled = False

        'Disable - Prosperity village
        panProsperityVillage.numCompleteDeliverCattle.Enabled = False
        panProsperityVillage.numCompleteDeliverGrain.Enabled = False
        panProsperityVillage.numFarmerGain.Enabled = False
        panProsperityVillage.numFarmerGainChance.Enabled = False
        panProsperityVillage.numGoldPerIncrease.Enabled = False
        panProsperityVillage.numInfestedWithBandits.Enabled = False
        panProsperityVillage.numLooted.Enabled = False
        panProsperityVillage.numMinimumGold.Enabled = False

        'Disable - Prosperity general
        panProsperityGeneral.numCaravanCheck1.Enabled = False
        panProsperityGeneral.numCaravanCheck2.Enabled = False
        panProsperityGeneral.numConqueredPlayerInvolved.Enabled = False
        panProsperityGeneral.numConqueredPlayerNotInvolved.Enabled = False
        panProsperityGeneral.numLossUnderSiege.Enabled = False
        panProsperityGeneral.numLossUnderSiegeChance.Enabled = False

        'Disable - How fiefs are awarded
        panHowFiefsAreAwarded.num1Controversy.Enabled = False
        panHowFiefsAreAwarded.num1RelationAssignedToSelf.Enabled = False
        panHowFiefsAreAwarded.num2Controversy.Enabled = False
        panHowFiefsAreAwarded.num2RenownPerCenterPoint.Enabled = False
        panHowFiefsAreAwarded.num3Controversy.Enabled = False
        panHowFiefsAreAwarded.num3MinimumRelationship.Enabled = False
        panHowFiefsAreAwarded.num3RenownPerCenterPoint.Enabled = False
        panHowFiefsAreAwarded.num4Controversy.Enabled = False
        panHowFiefsAreAwarded.num4MinimumRelationship.Enabled = False
        panHowFiefsAreAwarded.numNotAwardedCompensation.Enabled = False
        panHowFiefsAreAwarded.numScoreTown.Enabled = False
        panHowFiefsAreAwarded.numScoreVillageCastle.Enabled = False

        'Disable - Tournament frequency
        panTournamentFrequency.numChanceOfGettingTournament.Enabled = False
        panTournamentFrequency.numMaxDays.Enabled = False
        panTournamentFrequency.numMinDays.Enabled = False
        panTournamentFrequency.numThresholdForAddingTournament.Enabled = False

    End Sub
#End Region

End Class
