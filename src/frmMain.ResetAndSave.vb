Partial Public Class frmMain

#Region "Functions"

    ''' <summary>
    ''' Sets every listed tweak value back to the string "0". The few Boolean flags are set to False
    ''' instead. Each group reads the same Tweaks field into its own local before assigning.
    ''' </summary>
    Public Sub ResetAllTweakValues()

        'Tweaks values
        Dim t As Tweak = Tweaks
        ' Betting fields come in groups of four per bet, numbered 1 to 5. All twenty are cleared
        ' together.
        t.TournamentBets.Bet1Fieldname = "0"
        t.TournamentBets.Bet1Amount = "0"
        t.TournamentBets.Bet1Display = "0"
        t.TournamentBets.Bet1MinimumNeeded = "0"
        t.TournamentBets.Bet2Fieldname = "0"
        t.TournamentBets.Bet2Amount = "0"
        t.TournamentBets.Bet2Display = "0"
        t.TournamentBets.Bet2MinimumNeeded = "0"
        t.TournamentBets.Bet3Fieldname = "0"
        t.TournamentBets.Bet3Amount = "0"
        t.TournamentBets.Bet3Display = "0"
        t.TournamentBets.Bet3MinimumNeeded = "0"
        t.TournamentBets.Bet4Fieldname = "0"
        t.TournamentBets.Bet4Amount = "0"
        t.TournamentBets.Bet4Display = "0"
        t.TournamentBets.Bet4MinimumNeeded = "0"
        t.TournamentBets.Bet5Fieldname = "0"
        t.TournamentBets.Bet5Amount = "0"
        t.TournamentBets.Bet5Display = "0"
        t.TournamentBets.Bet5MinimumNeeded = "0"

        Dim t1 As Tweak = Tweaks
        t1.ArenaMeleeRewards.Round1Reward = "0"
        ' Display and intro fields hold text shown in game. They are reset to "0" like the numeric
        ' values beside them, not to an empty string.
        t1.ArenaMeleeRewards.Round1RewardDisplayAfterWin = "0"
        t1.ArenaMeleeRewards.Round1RewardDisplayIntro = "0"
        t1.ArenaMeleeRewards.Round1RewardDisplayIntro2 = "0"
        t1.ArenaMeleeRewards.Round1ToDefeat = "0"
        t1.ArenaMeleeRewards.Round1ToDefeatIntro = "0"
        t1.ArenaMeleeRewards.Round1ToDefeatIntro2 = "0"
        t1.ArenaMeleeRewards.Round2Reward = "0"
        t1.ArenaMeleeRewards.Round2RewardDisplayAfterWin = "0"
        t1.ArenaMeleeRewards.Round2RewardDisplayIntro = "0"
        t1.ArenaMeleeRewards.Round2RewardDisplayIntro2 = "0"
        t1.ArenaMeleeRewards.Round2ToDefeat = "0"
        t1.ArenaMeleeRewards.Round2ToDefeatIntro = "0"
        t1.ArenaMeleeRewards.Round2ToDefeatIntro2 = "0"
        t1.ArenaMeleeRewards.Round3Reward = "0"
        t1.ArenaMeleeRewards.Round3RewardDisplayAfterWin = "0"
        t1.ArenaMeleeRewards.Round3RewardDisplayIntro = "0"
        t1.ArenaMeleeRewards.Round3RewardDisplayIntro2 = "0"
        t1.ArenaMeleeRewards.Round3ToDefeat = "0"
        t1.ArenaMeleeRewards.Round3ToDefeatIntro = "0"
        t1.ArenaMeleeRewards.Round3ToDefeatIntro2 = "0"
        t1.ArenaMeleeRewards.Round4Reward = "0"
        t1.ArenaMeleeRewards.Round4RewardDisplayAfterWin = "0"
        t1.ArenaMeleeRewards.Round4RewardDisplayIntro = "0"
        t1.ArenaMeleeRewards.Round4RewardDisplayIntro2 = "0"
        t1.ArenaMeleeRewards.Round4ToDefeat = "0"
        t1.ArenaMeleeRewards.Round4ToDefeatIntro = "0"
        t1.ArenaMeleeRewards.Round4ToDefeatIntro2 = "0"
        t1.ArenaMeleeRewards.Round5Reward = "0"
        t1.ArenaMeleeRewards.Round5RewardDisplayAfterWin = "0"
        t1.ArenaMeleeRewards.Round5RewardDisplayIntro = "0"
        t1.ArenaMeleeRewards.Round5RewardDisplayIntro2 = "0"

        Dim t2 As Tweak = Tweaks
        t2.CattleMoveType.MoveType = "0"

        Dim t3 As Tweak = Tweaks
        t3.CattleMoveSpeed.MoveSpeed = "0"
        t3.CattleMoveSpeed.RidingSkill = "0"
        t3.CattleMoveSpeed.PathFindingSkill = "0"

        Dim t4 As Tweak = Tweaks
        t4.PartyMorale.MoraleNegatedByHeroes = "0"
        t4.PartyMorale.MoraleFromLeadership = "0"
        t4.PartyMorale.MoraleFromLeadershipKing = "0"
        t4.PartyMorale.DisableCompanionInteraction = "0"

        Dim t5 As Tweak = Tweaks
        t5.TournamentRenown.RenownForWin = "0"
        t5.TournamentRenown.RelationGainedWithTown = "0"
        t5.TournamentRenown.XPGained = "0"

        Dim t6 As Tweak = Tweaks
        t6.VillageImprovementBuildTimes.Divider = "0"
        t6.VillageImprovementBuildTimes.DaysToAdd = "0"
        t6.VillageImprovementBuildTimes.EngiNumToSubtractFrom = "0"
        t6.VillageImprovementBuildTimes.EngiNumDivider = "0"

        Dim t7 As Tweak = Tweaks
        t7.PartySize.BasePartySize = "0"
        t7.PartySize.BonusForLeadership = "0"
        t7.PartySize.RenownForMoreTroops = "0"
        t7.PartySize.PayTroopsTimer = "0"
        t7.PartySize.PreventCompanionsFromLeaving = "0"

        Dim t8 As Tweak = Tweaks
        t8.QuestRepeatTimersVillage.GrainDelivery = "0"
        t8.QuestRepeatTimersVillage.CattleDelivery = "0"
        t8.QuestRepeatTimersVillage.TrainVillagers = "0"
        t8.QuestRepeatTimersVillage.EldersRepeat = "0"
        t8.QuestRepeatTimersVillage.AddMeetToMenu = "0"
        ' This flag is Boolean, so it is cleared to False while its string neighbours get "0".
        t8.QuestRepeatTimersVillage.AddMeetToMenuAdded = False
        t8.QuestRepeatTimersVillage.AddMeetToMenuText = "0"

        Dim t9 As Tweak = Tweaks
        t9.QuestsMayor.DeliverWineToTown = "0"
        t9.QuestsMayor.TroublesomeBandits = "0"
        t9.QuestsMayor.KidnappedGirl = "0"
        t9.QuestsMayor.MoveCattle = "0"
        t9.QuestsMayor.PersuadePeace = "0"
        t9.QuestsMayor.DealWithLooters = "0"
        t9.QuestsMayor.DealWithNightBandits = "0"
        t9.QuestsMayor.AddMeetToMenu = "0"
        ' Same split as the village quest group: the Added flag is a Boolean and is reset to
        ' False.
        t9.QuestsMayor.AddMeetToMenuAdded = False
        t9.QuestsMayor.AddMeetToMenuText = "0"

        Dim t10 As Tweak = Tweaks
        t10.QuestsLady.DeliverMessageToPrisonerLord = "0"
        t10.QuestsLady.DuelForLady = "0"
        t10.QuestsLady.RescueLord = "0"

        Dim t11 As Tweak = Tweaks
        t11.QuestsLord.BringBackSerfs = "0"
        t11.QuestsLord.CaptureEnemyLord = "0"
        t11.QuestsLord.CapturePrisoners = "0"
        t11.QuestsLord.CollectDebt = "0"
        t11.QuestsLord.CollectTaxes = "0"
        t11.QuestsLord.DealWithBanditsAtVillage = "0"
        t11.QuestsLord.DeliverMessage = "0"
        t11.QuestsLord.DeliverMessageEnemyLord = "0"
        t11.QuestsLord.EscortLady = "0"
        t11.QuestsLord.FollowSpy = "0"
        t11.QuestsLord.HuntDownFugitive = "0"
        t11.QuestsLord.IncriminateCommander = "0"
        t11.QuestsLord.KillMerchant = "0"
        t11.QuestsLord.LendCompanion = "0"
        t11.QuestsLord.LendSurgeon = "0"
        t11.QuestsLord.MeetSpy = "0"
        t11.QuestsLord.RaidCaravan = "0"
        t11.QuestsLord.TrainTroops = "0"

        Dim t12 As Tweak = Tweaks
        t12.FoodConsumption.EatingInterval = "0"
        t12.FoodConsumption.TroopsFed = "0"

        Dim t13 As Tweak = Tweaks
        t13.EnemyLordEscapeCaptureRates.EscapeChanceAfterBattle = "0"
        t13.EnemyLordEscapeCaptureRates.CheckInterval = "0"
        t13.EnemyLordEscapeCaptureRates.EscapeChanceInParty = "0"
        t13.EnemyLordEscapeCaptureRates.EscapeChanceInTownNoTower = "0"
        t13.EnemyLordEscapeCaptureRates.EscapeChanceInTownWithTower = "0"

        Dim t14 As Tweak = Tweaks
        ' Bandit sizes are stored as Min and Max pairs, both set to "0". After a reset, Min is
        ' never greater than Max.
        t14.BanditPartySizes.LootersMin = "0"
        t14.BanditPartySizes.LootersMax = "0"
        t14.BanditPartySizes.ManhuntersMin = "0"
        t14.BanditPartySizes.ManhuntersMax = "0"
        t14.BanditPartySizes.SteppeBanditsMin = "0"
        t14.BanditPartySizes.SteppeBanditsMax = "0"
        t14.BanditPartySizes.ForestBanditsMin = "0"
        t14.BanditPartySizes.ForestBanditsMax = "0"
        t14.BanditPartySizes.MountainBanditsMin = "0"
        t14.BanditPartySizes.MountainBanditsMax = "0"
        t14.BanditPartySizes.SeaRaidersBanditsMin = "0"
        t14.BanditPartySizes.SeaRaidersBanditsMax = "0"
        t14.BanditPartySizes.TundraBanditsMin = "0"
        t14.BanditPartySizes.TundraBanditsMax = "0"
        t14.BanditPartySizes.DesertBanditsMin = "0"
        t14.BanditPartySizes.DesertBanditsMax = "0"
        t14.BanditPartySizes.DesertBanditsParties = "0"
        t14.BanditPartySizes.ForestBanditsParties = "0"
        t14.BanditPartySizes.LootersParties = "0"
        t14.BanditPartySizes.MountainBanditsParties = "0"
        t14.BanditPartySizes.SeaRaidersParties = "0"
        t14.BanditPartySizes.SteppeBanditsParties = "0"
        t14.BanditPartySizes.TundraBanditsParties = "0"
        t14.BanditPartySizes.SpawnTime = "0"

        Dim t15 As Tweak = Tweaks
        t15.TroopRecruitment.MinRelationForLargeRecruitment = "0"
        t15.TroopRecruitment.MaxTroopsSmallRecruitment = "0"
        t15.TroopRecruitment.MinTroops = "0"
        t15.TroopRecruitment.LargeRecruitmentDivider = "0"
        t15.TroopRecruitment.LargeRecruitmentAdd = "0"
        t15.TroopRecruitment.ChanceOfGettingHigherTier = "0"
        t15.TroopRecruitment.RelationPerTier = "0"

        Dim t16 As Tweak = Tweaks
        t16.Prisoners.PrisonerSellValue = "0"
        t16.Prisoners.PrisonersPerLeadership = "0"
        ' The only Boolean in the prisoner group, so it gets False rather than "0".
        t16.Prisoners.TavernKeepersBuyPrisoners = False
        t16.Prisoners.PrisonerLordRansomChance = "0"
        t16.Prisoners.PrisonerLordRansomTimer = "0"

        Dim t17 As Tweak = Tweaks
        t17.Ammo.ArenaArrows = "0"
        t17.Ammo.ArenaArrows2 = "0"
        t17.Ammo.Arrows = "0"
        t17.Ammo.BarbedArrows = "0"
        t17.Ammo.BodkinArrows = "0"
        t17.Ammo.Bolts = "0"
        t17.Ammo.Darts = "0"
        t17.Ammo.HeavyThrowingAxes = "0"
        t17.Ammo.Jarids = "0"
        t17.Ammo.Javelins = "0"
        t17.Ammo.KhergitArrows = "0"
        t17.Ammo.LightThrowingAxes = "0"
        t17.Ammo.PracticeArrows = "0"
        t17.Ammo.PracticeArrows2 = "0"
        t17.Ammo.PracticeBolts = "0"
        t17.Ammo.PracticeBolts2 = "0"
        t17.Ammo.PracticeDaggers = "0"
        t17.Ammo.PracticeDaggers2 = "0"
        t17.Ammo.PracticeJavelins = "0"
        t17.Ammo.SteelBolts = "0"
        t17.Ammo.ThrowingAxes = "0"
        t17.Ammo.ThrowingDaggers = "0"
        t17.Ammo.ThrowingKnives = "0"
        t17.Ammo.ThrowingSpears = "0"
        t17.Ammo.TutorialArrows = "0"
        t17.Ammo.TutorialBolts = "0"
        t17.Ammo.TutorialDaggers = "0"
        t17.Ammo.WarDarts = "0"
        t17.Ammo.Cartridges = "0"

        Dim t18 As Tweak = Tweaks
        t18.TroopWages.BaseWageDivider = "0"
        t18.TroopWages.CompanionMultiplier = "0"
        t18.TroopWages.GarrisonDivider = "0"
        t18.TroopWages.MercenaryDivider = "0"
        t18.TroopWages.MercenaryMultiplier = "0"
        t18.TroopWages.MountedDivider = "0"
        t18.TroopWages.MountedMuliplier = "0"
        t18.TroopWages.ReductionPerLeadership = "0"

        Dim t19 As Tweak = Tweaks
        t19.ReputationVillage.DeliverCattleAccept = "0"
        t19.ReputationVillage.DeliverCattleSuccess = "0"
        t19.ReputationVillage.DeliverGrainAccept = "0"
        t19.ReputationVillage.DeliverGrainSuccess = "0"
        t19.ReputationVillage.TrainPeasantsAccept = "0"

        Dim t20 As Tweak = Tweaks
        t20.ReputationTown.BringPeaceAcceptMoney = "0"
        t20.ReputationTown.BringPeaceDeclineMoney = "0"
        t20.ReputationTown.BuyDrinks = "0"
        t20.ReputationTown.DeliverWineSuccess = "0"
        t20.ReputationTown.EscortCaravanSuccess = "0"
        t20.ReputationTown.KidnappedGirlSuccess = "0"
        t20.ReputationTown.LootersSuccess = "0"
        t20.ReputationTown.MoveCattleSuccess = "0"
        t20.ReputationTown.NightBanditsSuccess = "0"
        t20.ReputationTown.TroublesomeBanditsSuccess = "0"

        Dim t21 As Tweak = Tweaks
        t21.ReputationLady.DuelAccept = "0"
        t21.ReputationLady.DuelFailed = "0"
        t21.ReputationLady.DuelReject = "0"
        t21.ReputationLady.DuelSuccess = "0"
        t21.ReputationLady.EscortLadySuccess = "0"
        t21.ReputationLady.RescueLordSuccess = "0"

        Dim t22 As Tweak = Tweaks
        t22.ReputationLord.DealWithBanditsAccept = "0"
        t22.ReputationLord.DealWithBanditsFailed = "0"
        t22.ReputationLord.DealWithBanditsSuccess = "0"
        t22.ReputationLord.FollowSpyAccept = "0"
        t22.ReputationLord.FollowSpyCaptureBoth = "0"
        t22.ReputationLord.FollowSpyCaptureFacilitator = "0"
        t22.ReputationLord.FollowSpyCaptureNeither = "0"
        t22.ReputationLord.FollowSpyCaptureSpy = "0"
        t22.ReputationLord.IncriminateCommanderAccept = "0"
        t22.ReputationLord.IncriminateCommanderFailed = "0"
        t22.ReputationLord.IncriminateCommanderReject = "0"
        t22.ReputationLord.IncriminateCommanderSuccess = "0"
        t22.ReputationLord.MeetSpyAccept = "0"
        t22.ReputationLord.MeetSpySuccess = "0"
        t22.ReputationLord.RaidCaravanAccept = "0"
        t22.ReputationLord.RaidCaravanFailed = "0"
        t22.ReputationLord.RaidCaravanSuccess = "0"
        t22.ReputationLord.SerfsFailed = "0"
        t22.ReputationLord.SerfsLetGo = "0"
        t22.ReputationLord.SerfsSuccess = "0"
        t22.ReputationLord.AskForPardonAccept = "0"
        t22.ReputationLord.AskForPardonReject = "0"
        t22.ReputationLord.CaptureLordAccept = "0"
        t22.ReputationLord.CaptureLordSuccess = "0"
        t22.ReputationLord.CollectDebtAccept = "0"
        t22.ReputationLord.CollectDebtSuccess = "0"
        t22.ReputationLord.CollectTaxesAccept = "0"
        t22.ReputationLord.CollectTaxesFailed = "0"
        t22.ReputationLord.CollectTaxesSuccess = "0"
        t22.ReputationLord.DeliverMessageAccept = "0"
        t22.ReputationLord.DeliverMessageEnemySuccess = "0"
        t22.ReputationLord.DeliverMessageFriendSuccess = "0"
        t22.ReputationLord.DeliverMessageReject = "0"
        t22.ReputationLord.KillFugitiveAccept = "0"
        t22.ReputationLord.KillFugitiveFailed = "0"
        t22.ReputationLord.KillFugitiveSuccessNoReward = "0"
        t22.ReputationLord.KillFugitiveSuccessReward = "0"
        t22.ReputationLord.KillMerchantLetGo = "0"
        t22.ReputationLord.KillMerchantSuccess = "0"
        t22.ReputationLord.TrainTroopsAccept = "0"
        t22.ReputationLord.TrainTroopsSuccess = "0"
        t22.ReputationLord.BattleAttackFriend = "0"
        t22.ReputationLord.BattleAvoid = "0"
        t22.ReputationLord.BattleCallOffAttack = "0"
        t22.ReputationLord.BattleSurrenderOrDie = "0"
        t22.ReputationLord.BringCattleAccept = "0"
        t22.ReputationLord.BringCattleSuccess = "0"
        t22.ReputationLord.CaptureLordFree = "0"
        t22.ReputationLord.CaptureLordPrisoner = "0"
        t22.ReputationLord.JoinClaimant = "0"
        t22.ReputationLord.LendCompanion = "0"
        t22.ReputationLord.ReportForCampaign = "0"
        t22.ReputationLord.RescueLordFree = "0"
        t22.ReputationLord.RescueLordPrisoner = "0"
        t22.ReputationLord.ScoutAccept = "0"
        t22.ReputationLord.ScoutSuccess = "0"

        Dim t23 As Tweak = Tweaks
        t23.TaxInefficiency.CentersRequiredAverage = "0"
        t23.TaxInefficiency.CentersRequiredGood = "0"
        t23.TaxInefficiency.CentersRequiredPoor = "0"
        t23.TaxInefficiency.MaxInefficiency = "0"
        t23.TaxInefficiency.PercentInefficiencyAverage = "0"
        t23.TaxInefficiency.PercentInefficiencyGood = "0"
        t23.TaxInefficiency.PercentInefficiencyPoor = "0"

        Dim t24 As Tweak = Tweaks
        t24.FiefIncome.BaseIncomeTown = "0"
        t24.FiefIncome.BaseIncomeVillage = "0"
        t24.FiefIncome.BaseIncomeCastle = "0"
        t24.FiefIncome.Divider = "0"

        Dim t25 As Tweak = Tweaks
        t25.AssigningFiefs.Multiplier1_3 = "0"
        t25.AssigningFiefs.Multiplier16_31 = "0"
        t25.AssigningFiefs.Multiplier32Plus = "0"
        t25.AssigningFiefs.Multiplier4_7 = "0"
        t25.AssigningFiefs.Multiplier8_15 = "0"
        t25.AssigningFiefs.RelationGained = "0"

        Dim t26 As Tweak = Tweaks
        t26.Misc.DisableStatLossFlag = "0"
        t26.Misc.HoursToReadBook = "0"
        t26.Misc.MercenariesAvailableMin = "0"
        t26.Misc.MercenariesAvailableMax = "0"
        t26.Misc.MercenaryContractLengthInitial = "0"
        t26.Misc.MercenaryContractLengthRenew = "0"
        t26.Misc.RunAwayTimer = "0"

        Dim t27 As Tweak = Tweaks
        t27.RightToRule.CompanionReturnsSpreadWord = "0"
        t27.RightToRule.CompanionReturnsWithLetter = "0"
        t27.RightToRule.MakePeace = "0"
        t27.RightToRule.RecruitLord = "0"
        t27.RightToRule.ResolveDisputeAborted = "0"
        t27.RightToRule.GetMarried = "0"

        Dim t28 As Tweak = Tweaks
        t28.Sieges.LadderDivider = "0"
        ' The Text companions of these values are reset to "0" as well, so value and text stay
        ' equal after a reset.
        t28.Sieges.LadderDividerText = "0"
        t28.Sieges.SiegeTowerMultiplier = "0"
        t28.Sieges.SiegeTowerMultiplierText = "0"
        t28.Sieges.SiegeTowerSpeedMultiplier = "0"

        Dim t29 As Tweak = Tweaks
        t29.BattleMapSize.Steppe = "0"
        t29.BattleMapSize.Plain = "0"
        t29.BattleMapSize.Snow = "0"
        t29.BattleMapSize.Desert = "0"
        t29.BattleMapSize.SteppeForest = "0"
        t29.BattleMapSize.PlainForest = "0"
        t29.BattleMapSize.SnowForest = "0"
        t29.BattleMapSize.DesertForest = "0"

        Dim t30 As Tweak = Tweaks
        t30.HonorOther.AbandonCauseOfPretender = "0"
        t30.HonorOther.AllowDefeatedLordFree = "0"
        t30.HonorOther.AllowPrisonerLordFree = "0"
        t30.HonorOther.AttackNoProvocation = "0"
        t30.HonorOther.BreakTruce = "0"
        t30.HonorOther.ConfirmRansomDemand = "0"
        t30.HonorOther.DeclareWar = "0"
        t30.HonorOther.IgnoreProvocation = "0"
        t30.HonorOther.MakePeace = "0"
        t30.HonorOther.RejectRansom = "0"
        t30.HonorOther.SelectNobleBackground = "0"

        Dim t31 As Tweak = Tweaks
        t31.HonorQuests.CauseProvocation = "0"
        t31.HonorQuests.DefeatBandits1 = "0"
        t31.HonorQuests.DefeatBandits2 = "0"
        t31.HonorQuests.DuelFailed = "0"
        t31.HonorQuests.DuelSuccessNoReward = "0"
        t31.HonorQuests.DuelSuccessReward = "0"
        t31.HonorQuests.HuntDownFugitive = "0"
        t31.HonorQuests.IncriminateRefuseSacrifice1 = "0"
        t31.HonorQuests.IncriminateRefuseSacrifice2 = "0"
        t31.HonorQuests.IncriminateReject = "0"
        t31.HonorQuests.IncriminateSuccess = "0"
        t31.HonorQuests.IntrigueAcceptBlame = "0"
        t31.HonorQuests.IntrigueDeflectBlame = "0"
        t31.HonorQuests.JoinFaction = "0"
        t31.HonorQuests.MakePeace = "0"

        Dim t32 As Tweak = Tweaks
        t32.Merchants.ArmorMax = "0"
        t32.Merchants.ArmorMin = "0"
        t32.Merchants.ArmorThreshold = "0"
        t32.Merchants.GoodsMax = "0"
        t32.Merchants.GoodsMin = "0"
        t32.Merchants.GoodsThreshold = "0"
        t32.Merchants.HorseMax = "0"
        t32.Merchants.HorseMin = "0"
        t32.Merchants.HorseThreshold = "0"
        t32.Merchants.WeaponsMax = "0"
        t32.Merchants.WeaponsMin = "0"
        t32.Merchants.WeaponsThreshold = "0"

        Dim t33 As Tweak = Tweaks
        t33.Skills.Athletics = "0"
        t33.Skills.FirstAid = "0"
        t33.Skills.HorseArchery = "0"
        t33.Skills.InventoryManagement = "0"
        t33.Skills.Ironflesh = "0"
        t33.Skills.Leadership = "0"
        t33.Skills.Looting = "0"
        t33.Skills.Pathfinding = "0"
        t33.Skills.Persuasion = "0"
        t33.Skills.PowerDraw = "0"
        t33.Skills.PowerStrike = "0"
        t33.Skills.PowerThrow = "0"
        t33.Skills.PrisonerManagement = "0"
        t33.Skills.Riding = "0"
        t33.Skills.Shield = "0"
        t33.Skills.Spotting = "0"
        t33.Skills.Surgery = "0"
        t33.Skills.Tactics = "0"
        t33.Skills.Tracking = "0"
        t33.Skills.Trade = "0"
        t33.Skills.Trainer = "0"
        t33.Skills.WeaponMaster = "0"
        t33.Skills.WoundTreatment = "0"

        Dim t34 As Tweak = Tweaks
        t34.BanditInfestations.BanditsMultiplier = "0"
        t34.BanditInfestations.BanditsDivider = "0"
        t34.BanditInfestations.ChanceForInfestation = "0"
        t34.BanditInfestations.FarmersMax = "0"
        t34.BanditInfestations.FarmersMin = "0"

        Dim t35 As Tweak = Tweaks
        t35.ImprovementEffects.MillInitialProsperityIncrease = "0"
        t35.ImprovementEffects.MillPermanentProsperityIncrease = "0"
        t35.ImprovementEffects.SchoolRelationGained = "0"
        t35.ImprovementEffects.SchoolRelationGainInterval = "0"
        t35.ImprovementEffects.WatchTowerAdditionalLootingTime = "0"
        t35.ImprovementEffects.WatchTowerAdditionalLootingTimeDivider = "0"
        t35.ImprovementEffects.WatchTowerSpottingDistance = "0"

        Dim t36 As Tweak = Tweaks
        t36.RecruitPrisoners.Modifier = "0"
        t36.RecruitPrisoners.MoraleLost = "0"
        t36.RecruitPrisoners.RecruitInterval = "0"

        Dim t37 As Tweak = Tweaks
        t37.AILords.BasePartySize = "0"
        t37.AILords.BonusSizeForLeader = "0"
        t37.AILords.BonusSizeForMarshall = "0"
        t37.AILords.BonusSizeForEachCastle = "0"
        t37.AILords.Divider = "0"
        t37.AILords.LevelModifier = "0"
        t37.AILords.RenownPerTroop = "0"
        t37.AILords.SizePerLeadership = "0"

        Dim t38 As Tweak = Tweaks
        t38.Reinforcements.SiegeThresholdAttackers = "0"
        t38.Reinforcements.SiegeThresholdDefenders = "0"
        t38.Reinforcements.SiegeWavesAttackers = "0"
        t38.Reinforcements.SiegeWavesDefenders = "0"
        t38.Reinforcements.StandardBattleThresholdAttackers = "0"
        t38.Reinforcements.StandardBattleThresholdDefenders = "0"
        t38.Reinforcements.StandardBattleWavesAttackers = "0"
        t38.Reinforcements.StandardBattleWavesDefenders = "0"
        t38.Reinforcements.VillageRaidThresholdAttackers = "0"
        t38.Reinforcements.VillageRaidThresholdDefenders = "0"
        t38.Reinforcements.VillageRaidWavesAttackers = "0"
        t38.Reinforcements.VillageRaidWavesDefenders = "0"
        t38.Reinforcements.SiegeBelfryThresholdAttackers = "0"
        t38.Reinforcements.SiegeBelfryThresholdDefenders = "0"
        t38.Reinforcements.SiegeBelfryWavesAttackers = "0"
        t38.Reinforcements.SiegeBelfryWavesDefenders = "0"

        Dim t39 As Tweak = Tweaks
        t39.ProsperityVillage.CompleteDeliverCattle = "0"
        t39.ProsperityVillage.CompleteDeliverGrain = "0"
        t39.ProsperityVillage.FarmerGain = "0"
        t39.ProsperityVillage.FarmerGainChance = "0"
        t39.ProsperityVillage.GoldPerIncrease = "0"
        t39.ProsperityVillage.InfestedWithBandits = "0"
        t39.ProsperityVillage.Looted = "0"
        t39.ProsperityVillage.MinimumGold = "0"

        Dim t40 As Tweak = Tweaks
        t40.ProsperityGeneral.CaravanCheck1 = "0"
        t40.ProsperityGeneral.CaravanCheck2 = "0"
        t40.ProsperityGeneral.ConqueredPlayerInvolved = "0"
        t40.ProsperityGeneral.ConqueredPlayerNotInvolved = "0"
        t40.ProsperityGeneral.LossUnderSiege = "0"
        t40.ProsperityGeneral.LossUnderSiegeChance = "0"

        Dim t41 As Tweak = Tweaks
        t41.HowFiefsAreAwarded.Step1Controversy = "0"
        t41.HowFiefsAreAwarded.Step1RelationAssignedToSelf = "0"
        t41.HowFiefsAreAwarded.Step2Controversy = "0"
        t41.HowFiefsAreAwarded.Step2RenownPerCenterPointMultiplier = "0"
        t41.HowFiefsAreAwarded.Step2RenownPerCenterPointDivider = "0"
        t41.HowFiefsAreAwarded.Step3Controversy = "0"
        t41.HowFiefsAreAwarded.Step3MinimumRelationship = "0"
        t41.HowFiefsAreAwarded.Step3RenownPerCenterPointMultiplier = "0"
        t41.HowFiefsAreAwarded.Step3RenownPerCenterPointDivider = "0"
        t41.HowFiefsAreAwarded.Step4Controversy = "0"
        t41.HowFiefsAreAwarded.Step4MinimumRelationship = "0"
        t41.HowFiefsAreAwarded.NotAwardedCompensation = "0"
        t41.HowFiefsAreAwarded.ScoreTown = "0"
        t41.HowFiefsAreAwarded.ScoreVillageCastle = "0"

        Dim t42 As Tweak = Tweaks
        ' MinDays and MaxDays both become "0", so the range they form is empty rather than
        ' inverted.
        t42.TournamentFrequency.ChanceOfGettingTournament = "0"
        t42.TournamentFrequency.MaxDays = "0"
        t42.TournamentFrequency.MinDays = "0"
        t42.TournamentFrequency.ThresholdForAddingTournament = "0"

    End Sub

#End Region

#Region "Save All Files"

    ''' <summary>
    ''' Full save sequence: back up, regenerate every data file as a temp copy, copy the temps over
    ''' the originals, then remove the temps and confirm. The steps run in this order and on the UI
    ''' thread, so the form is unresponsive until the last file is written. An exception from any
    ''' step propagates to the caller, and the success message is skipped.
    ''' </summary>
    Public Sub SaveAllFiles()

        ' The backup comes before anything is written. It is the only copy of the old files once
        ' CopyFilesOver starts replacing them.
        Call BackupFiles()

        ' Every later step depends on continueSave after the backup. When it is False, no temp
        ' file is written, no original is replaced, nothing is deleted and no message appears.
        If continueSave = True Then

            Call CreateMENUS()

            Call CreateCONVERSATION()

            Call CreatePARTY_TEMPLATES()

            Call CreateSCRIPTS()

            Call CreateSIMPLE_TRIGGERS()

            Call CreateTROOPS()

            Call CreateFACTIONS()

            Call CreateITEM_KINDS()

            Call CreatePRESENTATIONS()

            Call CreateSCENES()

            Call CreateTRIGGERS()

            Call CreateSKILLS()

            Call CreateMISSION_TEMPLATES()

            ' All thirteen temp files are generated before any original is touched. An exception
            ' in any Create call ends the sub here, so the module files are left as they were.
            Call CopyFilesOver()

            ' The temp files must outlive the copy because they are its sources. Deleting them
            ' first would leave FileCopy nothing to copy. If a copy throws, this line is never
            ' reached and the temp files stay on disk.
            Call DeleteTempFiles()

            ' Reached only when every create, copy and delete call above returned without an
            ' exception.
            MsgBox("Save completed successfully!", MsgBoxStyle.Exclamation)

        End If

    End Sub

    ''' <summary>
    ''' Replaces each module data file with its regenerated temp copy. Each source is the target
    ''' name with TEMP inserted before ".txt". For example, with modulePath "M", "M\menusTEMP.txt"
    ''' is copied onto "M\menus.txt". There is no rollback here. If one FileCopy throws, for example
    ''' because a source is missing or a target is open, the earlier targets are already replaced
    ''' and the later ones are not. The backup taken at the start of SaveAllFiles is then the way
    ''' back to a consistent set.
    ''' </summary>
    Public Sub CopyFilesOver()

        ' The list of copies must stay in step with the Create calls in SaveAllFiles, one pair per
        ' file. A file regenerated but not listed here would never reach the module. A file listed
        ' here but not regenerated would fail or copy a stale temp.
        FileCopy(modulePath & "\menusTEMP.txt", modulePath & "\menus.txt")

        FileCopy(modulePath & "\conversationTEMP.txt", modulePath & "\conversation.txt")

        FileCopy(modulePath & "\party_templatesTEMP.txt", modulePath & "\party_templates.txt")

        FileCopy(modulePath & "\scriptsTEMP.txt", modulePath & "\scripts.txt")

        FileCopy(modulePath & "\simple_triggersTEMP.txt", modulePath & "\simple_triggers.txt")

        FileCopy(modulePath & "\troopsTEMP.txt", modulePath & "\troops.txt")

        FileCopy(modulePath & "\factionsTEMP.txt", modulePath & "\factions.txt")

        ' The item data file is named item_kinds1 in both the temp and the target name, unlike the
        ' other files.
        FileCopy(modulePath & "\item_kinds1TEMP.txt", modulePath & "\item_kinds1.txt")

        FileCopy(modulePath & "\presentationsTEMP.txt", modulePath & "\presentations.txt")

        FileCopy(modulePath & "\scenesTEMP.txt", modulePath & "\scenes.txt")

        FileCopy(modulePath & "\triggersTEMP.txt", modulePath & "\triggers.txt")

        FileCopy(modulePath & "\skillsTEMP.txt", modulePath & "\skills.txt")

        FileCopy(modulePath & "\mission_templatesTEMP.txt", modulePath & "\mission_templates.txt")

    End Sub

#End Region

End Class
