Partial Public Class frmMain

#Region "Functions"

    ''' <summary>
    ''' Sets every listed tweak value back to the string "0". The few Boolean flags are set to False
    ''' instead.
    ''' </summary>
    Public Sub ResetAllTweakValues()

        'Tweaks values
        ' Betting fields come in groups of four per bet, numbered 1 to 5. All twenty are cleared
        ' together.
        Tweaks.TournamentBets.Bet1Fieldname = "0"
        ' Each bet's Amount is a string like the other bet fields, so even a value that holds a
        ' number gets the text "0". Any code that needs a number from it has to parse that text.
        Tweaks.TournamentBets.Bet1Amount = "0"
        Tweaks.TournamentBets.Bet1Display = "0"
        Tweaks.TournamentBets.Bet1MinimumNeeded = "0"
        Tweaks.TournamentBets.Bet2Fieldname = "0"
        Tweaks.TournamentBets.Bet2Amount = "0"
        Tweaks.TournamentBets.Bet2Display = "0"
        Tweaks.TournamentBets.Bet2MinimumNeeded = "0"
        Tweaks.TournamentBets.Bet3Fieldname = "0"
        Tweaks.TournamentBets.Bet3Amount = "0"
        Tweaks.TournamentBets.Bet3Display = "0"
        Tweaks.TournamentBets.Bet3MinimumNeeded = "0"
        Tweaks.TournamentBets.Bet4Fieldname = "0"
        Tweaks.TournamentBets.Bet4Amount = "0"
        Tweaks.TournamentBets.Bet4Display = "0"
        Tweaks.TournamentBets.Bet4MinimumNeeded = "0"
        ' Bet 5 closes the twenty betting fields. The Arena panel clears only one box per bet,
        ' numBet1 to numBet5, while each bet here carries four fields: fieldname, amount, display
        ' and minimum needed.
        Tweaks.TournamentBets.Bet5Fieldname = "0"
        Tweaks.TournamentBets.Bet5Amount = "0"
        Tweaks.TournamentBets.Bet5Display = "0"
        Tweaks.TournamentBets.Bet5MinimumNeeded = "0"

        ' The five melee rounds here line up with the five numMeleeReward boxes that
        ' ResetAllControlValues clears. Rounds 1 to 4 each reset seven fields: the reward, three
        ' reward display texts, the to-defeat value and its two intro texts.
        Tweaks.ArenaMeleeRewards.Round1Reward = "0"
        ' Display and intro fields hold text shown in game. They are reset to "0" like the numeric
        ' values beside them, not to an empty string.
        Tweaks.ArenaMeleeRewards.Round1RewardDisplayAfterWin = "0"
        Tweaks.ArenaMeleeRewards.Round1RewardDisplayIntro = "0"
        Tweaks.ArenaMeleeRewards.Round1RewardDisplayIntro2 = "0"
        Tweaks.ArenaMeleeRewards.Round1ToDefeat = "0"
        Tweaks.ArenaMeleeRewards.Round1ToDefeatIntro = "0"
        Tweaks.ArenaMeleeRewards.Round1ToDefeatIntro2 = "0"
        Tweaks.ArenaMeleeRewards.Round2Reward = "0"
        Tweaks.ArenaMeleeRewards.Round2RewardDisplayAfterWin = "0"
        Tweaks.ArenaMeleeRewards.Round2RewardDisplayIntro = "0"
        Tweaks.ArenaMeleeRewards.Round2RewardDisplayIntro2 = "0"
        Tweaks.ArenaMeleeRewards.Round2ToDefeat = "0"
        Tweaks.ArenaMeleeRewards.Round2ToDefeatIntro = "0"
        Tweaks.ArenaMeleeRewards.Round2ToDefeatIntro2 = "0"
        Tweaks.ArenaMeleeRewards.Round3Reward = "0"
        Tweaks.ArenaMeleeRewards.Round3RewardDisplayAfterWin = "0"
        Tweaks.ArenaMeleeRewards.Round3RewardDisplayIntro = "0"
        Tweaks.ArenaMeleeRewards.Round3RewardDisplayIntro2 = "0"
        Tweaks.ArenaMeleeRewards.Round3ToDefeat = "0"
        Tweaks.ArenaMeleeRewards.Round3ToDefeatIntro = "0"
        Tweaks.ArenaMeleeRewards.Round3ToDefeatIntro2 = "0"
        Tweaks.ArenaMeleeRewards.Round4Reward = "0"
        Tweaks.ArenaMeleeRewards.Round4RewardDisplayAfterWin = "0"
        Tweaks.ArenaMeleeRewards.Round4RewardDisplayIntro = "0"
        Tweaks.ArenaMeleeRewards.Round4RewardDisplayIntro2 = "0"
        Tweaks.ArenaMeleeRewards.Round4ToDefeat = "0"
        Tweaks.ArenaMeleeRewards.Round4ToDefeatIntro = "0"
        Tweaks.ArenaMeleeRewards.Round4ToDefeatIntro2 = "0"
        ' Round 5 resets only its reward and the three reward display texts. This method has no
        ' to-defeat assignments for this round, unlike rounds 1 to 4.
        Tweaks.ArenaMeleeRewards.Round5Reward = "0"
        Tweaks.ArenaMeleeRewards.Round5RewardDisplayAfterWin = "0"
        Tweaks.ArenaMeleeRewards.Round5RewardDisplayIntro = "0"
        Tweaks.ArenaMeleeRewards.Round5RewardDisplayIntro2 = "0"

        ' The Cattle panel shows move type as a check box, which ResetAllControlValues sets to
        ' False. The stored value here is reset to the text "0" instead.
        Tweaks.CattleMoveType.MoveType = "0"

        ' This group holds the move speed together with the riding and pathfinding skill values,
        ' and all three go to "0". The Cattle panel has only a single move speed check box.
        Tweaks.CattleMoveSpeed.MoveSpeed = "0"
        Tweaks.CattleMoveSpeed.RidingSkill = "0"
        Tweaks.CattleMoveSpeed.PathFindingSkill = "0"

        ' DisableCompanionInteraction sits in the morale group and is reset to the text "0". Its
        ' counterpart on the Party Size panel is a check box that is cleared to False.
        Tweaks.PartyMorale.MoraleNegatedByHeroes = "0"
        Tweaks.PartyMorale.MoraleFromLeadership = "0"
        Tweaks.PartyMorale.MoraleFromLeadershipKing = "0"
        Tweaks.PartyMorale.DisableCompanionInteraction = "0"

        ' These three values match the Arena panel boxes numRenown, numRelationGainedWithTown and
        ' numXPGained, which ResetAllControlValues sets to 0.
        Tweaks.TournamentRenown.RenownForWin = "0"
        Tweaks.TournamentRenown.RelationGainedWithTown = "0"
        Tweaks.TournamentRenown.XPGained = "0"

        ' This Divider is cleared to "0" like every other value in this method. This method never
        ' uses a Minimum-based value, unlike several divider controls in ResetAllControlValues.
        Tweaks.VillageImprovementBuildTimes.Divider = "0"
        Tweaks.VillageImprovementBuildTimes.DaysToAdd = "0"
        Tweaks.VillageImprovementBuildTimes.EngiNumToSubtractFrom = "0"
        Tweaks.VillageImprovementBuildTimes.EngiNumDivider = "0"

        Tweaks.PartySize.BasePartySize = "0"
        Tweaks.PartySize.BonusForLeadership = "0"
        Tweaks.PartySize.RenownForMoreTroops = "0"
        Tweaks.PartySize.PayTroopsTimer = "0"
        ' This yes-or-no setting is written as the text "0", not False, like the other entries in
        ' its group.
        Tweaks.PartySize.PreventCompanionsFromLeaving = "0"

        ' The three village quest timers match numIntervalDeliverGrain, numIntervalDeliverCattle
        ' and numIntervalTrainVillagers. EldersRepeat and AddMeetToMenu match the two village
        ' check boxes. All five become the text "0" here.
        Tweaks.QuestRepeatTimersVillage.GrainDelivery = "0"
        Tweaks.QuestRepeatTimersVillage.CattleDelivery = "0"
        Tweaks.QuestRepeatTimersVillage.TrainVillagers = "0"
        Tweaks.QuestRepeatTimersVillage.EldersRepeat = "0"
        Tweaks.QuestRepeatTimersVillage.AddMeetToMenu = "0"
        ' This flag is Boolean, so it is cleared to False while its string neighbours get "0".
        Tweaks.QuestRepeatTimersVillage.AddMeetToMenuAdded = False
        ' The menu text is overwritten with "0", so any wording loaded earlier is gone until the
        ' next load sets it again.
        Tweaks.QuestRepeatTimersVillage.AddMeetToMenuText = "0"

        Tweaks.QuestsMayor.DeliverWineToTown = "0"
        Tweaks.QuestsMayor.TroublesomeBandits = "0"
        Tweaks.QuestsMayor.KidnappedGirl = "0"
        Tweaks.QuestsMayor.MoveCattle = "0"
        Tweaks.QuestsMayor.PersuadePeace = "0"
        Tweaks.QuestsMayor.DealWithLooters = "0"
        Tweaks.QuestsMayor.DealWithNightBandits = "0"
        ' AddMeetToMenu stays a string "0", just as in the village group. Only the separate Added
        ' flag below is cleared with False.
        Tweaks.QuestsMayor.AddMeetToMenu = "0"
        ' Same split as the village quest group: the Added flag is a Boolean and is reset to
        ' False.
        Tweaks.QuestsMayor.AddMeetToMenuAdded = False
        Tweaks.QuestsMayor.AddMeetToMenuText = "0"

        ' These three lady quest values match the three lady quest boxes one for one.
        Tweaks.QuestsLady.DeliverMessageToPrisonerLord = "0"
        Tweaks.QuestsLady.DuelForLady = "0"
        Tweaks.QuestsLady.RescueLord = "0"

        ' The lord quest group has eighteen entries, two more than the sixteen lord quest boxes
        ' that ResetAllControlValues clears. DealWithBanditsAtVillage and DeliverMessageEnemyLord
        ' have no matching box on that panel.
        Tweaks.QuestsLord.BringBackSerfs = "0"
        Tweaks.QuestsLord.CaptureEnemyLord = "0"
        Tweaks.QuestsLord.CapturePrisoners = "0"
        Tweaks.QuestsLord.CollectDebt = "0"
        Tweaks.QuestsLord.CollectTaxes = "0"
        Tweaks.QuestsLord.DealWithBanditsAtVillage = "0"
        Tweaks.QuestsLord.DeliverMessage = "0"
        Tweaks.QuestsLord.DeliverMessageEnemyLord = "0"
        Tweaks.QuestsLord.EscortLady = "0"
        Tweaks.QuestsLord.FollowSpy = "0"
        Tweaks.QuestsLord.HuntDownFugitive = "0"
        Tweaks.QuestsLord.IncriminateCommander = "0"
        Tweaks.QuestsLord.KillMerchant = "0"
        Tweaks.QuestsLord.LendCompanion = "0"
        Tweaks.QuestsLord.LendSurgeon = "0"
        Tweaks.QuestsLord.MeetSpy = "0"
        Tweaks.QuestsLord.RaidCaravan = "0"
        Tweaks.QuestsLord.TrainTroops = "0"

        Tweaks.FoodConsumption.EatingInterval = "0"
        Tweaks.FoodConsumption.TroopsFed = "0"

        ' The five escape values pair with the five boxes on the escape rate panel. The check
        ' interval is reset together with the four chances.
        Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceAfterBattle = "0"
        Tweaks.EnemyLordEscapeCaptureRates.CheckInterval = "0"
        Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInParty = "0"
        Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownNoTower = "0"
        Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownWithTower = "0"

        ' Bandit sizes are stored as Min and Max pairs, both set to "0". After a reset, Min is
        ' never greater than Max.
        Tweaks.BanditPartySizes.LootersMin = "0"
        Tweaks.BanditPartySizes.LootersMax = "0"
        Tweaks.BanditPartySizes.ManhuntersMin = "0"
        Tweaks.BanditPartySizes.ManhuntersMax = "0"
        Tweaks.BanditPartySizes.SteppeBanditsMin = "0"
        Tweaks.BanditPartySizes.SteppeBanditsMax = "0"
        Tweaks.BanditPartySizes.ForestBanditsMin = "0"
        Tweaks.BanditPartySizes.ForestBanditsMax = "0"
        Tweaks.BanditPartySizes.MountainBanditsMin = "0"
        Tweaks.BanditPartySizes.MountainBanditsMax = "0"
        ' The sea raider fields carry "Bandits" in their names here, unlike the numSeaRaidersMin
        ' and numSeaRaidersMax controls. Code that pairs a field with its control has to use each
        ' name exactly as written.
        Tweaks.BanditPartySizes.SeaRaidersBanditsMin = "0"
        Tweaks.BanditPartySizes.SeaRaidersBanditsMax = "0"
        Tweaks.BanditPartySizes.TundraBanditsMin = "0"
        Tweaks.BanditPartySizes.TundraBanditsMax = "0"
        Tweaks.BanditPartySizes.DesertBanditsMin = "0"
        Tweaks.BanditPartySizes.DesertBanditsMax = "0"
        ' Seven party counts follow, one for each bandit type except manhunters. They are the same
        ' seven counts the bandit panel clears, followed by the shared spawn time.
        Tweaks.BanditPartySizes.DesertBanditsParties = "0"
        Tweaks.BanditPartySizes.ForestBanditsParties = "0"
        Tweaks.BanditPartySizes.LootersParties = "0"
        Tweaks.BanditPartySizes.MountainBanditsParties = "0"
        Tweaks.BanditPartySizes.SeaRaidersParties = "0"
        Tweaks.BanditPartySizes.SteppeBanditsParties = "0"
        Tweaks.BanditPartySizes.TundraBanditsParties = "0"
        Tweaks.BanditPartySizes.SpawnTime = "0"

        ' The recruitment group has seven entries. The panel's village relation box, which
        ' ResetAllControlValues sets to its Minimum, has no matching field here.
        Tweaks.TroopRecruitment.MinRelationForLargeRecruitment = "0"
        Tweaks.TroopRecruitment.MaxTroopsSmallRecruitment = "0"
        Tweaks.TroopRecruitment.MinTroops = "0"
        ' Here the divider becomes "0", while its control is set to the control's Minimum. For
        ' example, with a Minimum of 1 the box reads 1 after both resets but the stored text reads
        ' "0", so the two disagree until a load sets them.
        Tweaks.TroopRecruitment.LargeRecruitmentDivider = "0"
        Tweaks.TroopRecruitment.LargeRecruitmentAdd = "0"
        Tweaks.TroopRecruitment.ChanceOfGettingHigherTier = "0"
        Tweaks.TroopRecruitment.RelationPerTier = "0"

        ' The prisoner values are cleared in a different order than on the panel. The order has no
        ' effect, because each assignment stands alone.
        Tweaks.Prisoners.PrisonerSellValue = "0"
        Tweaks.Prisoners.PrisonersPerLeadership = "0"
        ' The only Boolean in the prisoner group, so it gets False rather than "0".
        Tweaks.Prisoners.TavernKeepersBuyPrisoners = False
        Tweaks.Prisoners.PrisonerLordRansomChance = "0"
        Tweaks.Prisoners.PrisonerLordRansomTimer = "0"

        ' The twenty-nine ammo fields match the twenty-nine panAmmo boxes name for name, from
        ' ArenaArrows through Cartridges. Each becomes "0".
        Tweaks.Ammo.ArenaArrows = "0"
        Tweaks.Ammo.ArenaArrows2 = "0"
        Tweaks.Ammo.Arrows = "0"
        Tweaks.Ammo.BarbedArrows = "0"
        Tweaks.Ammo.BodkinArrows = "0"
        Tweaks.Ammo.Bolts = "0"
        Tweaks.Ammo.Darts = "0"
        Tweaks.Ammo.HeavyThrowingAxes = "0"
        Tweaks.Ammo.Jarids = "0"
        Tweaks.Ammo.Javelins = "0"
        Tweaks.Ammo.KhergitArrows = "0"
        Tweaks.Ammo.LightThrowingAxes = "0"
        Tweaks.Ammo.PracticeArrows = "0"
        Tweaks.Ammo.PracticeArrows2 = "0"
        Tweaks.Ammo.PracticeBolts = "0"
        Tweaks.Ammo.PracticeBolts2 = "0"
        Tweaks.Ammo.PracticeDaggers = "0"
        Tweaks.Ammo.PracticeDaggers2 = "0"
        Tweaks.Ammo.PracticeJavelins = "0"
        Tweaks.Ammo.SteelBolts = "0"
        Tweaks.Ammo.ThrowingAxes = "0"
        Tweaks.Ammo.ThrowingDaggers = "0"
        Tweaks.Ammo.ThrowingKnives = "0"
        Tweaks.Ammo.ThrowingSpears = "0"
        Tweaks.Ammo.TutorialArrows = "0"
        Tweaks.Ammo.TutorialBolts = "0"
        Tweaks.Ammo.TutorialDaggers = "0"
        Tweaks.Ammo.WarDarts = "0"
        Tweaks.Ammo.Cartridges = "0"

        ' Wages are stored as divider and multiplier pairs, such as MercenaryDivider with
        ' MercenaryMultiplier and MountedDivider with MountedMuliplier. The wage panel instead
        ' shows single modifier boxes set to their Minimum. Here every wage part is "0" whatever
        ' those Minimums are.
        Tweaks.TroopWages.BaseWageDivider = "0"
        Tweaks.TroopWages.CompanionMultiplier = "0"
        Tweaks.TroopWages.GarrisonDivider = "0"
        Tweaks.TroopWages.MercenaryDivider = "0"
        Tweaks.TroopWages.MercenaryMultiplier = "0"
        Tweaks.TroopWages.MountedDivider = "0"
        Tweaks.TroopWages.MountedMuliplier = "0"
        Tweaks.TroopWages.ReductionPerLeadership = "0"

        ' The five village reputation values match the five village reputation boxes one for one.
        Tweaks.ReputationVillage.DeliverCattleAccept = "0"
        Tweaks.ReputationVillage.DeliverCattleSuccess = "0"
        Tweaks.ReputationVillage.DeliverGrainAccept = "0"
        Tweaks.ReputationVillage.DeliverGrainSuccess = "0"
        Tweaks.ReputationVillage.TrainPeasantsAccept = "0"

        ' The ten town reputation values match the ten town reputation boxes one for one,
        ' including both bring-peace money outcomes.
        Tweaks.ReputationTown.BringPeaceAcceptMoney = "0"
        Tweaks.ReputationTown.BringPeaceDeclineMoney = "0"
        Tweaks.ReputationTown.BuyDrinks = "0"
        Tweaks.ReputationTown.DeliverWineSuccess = "0"
        Tweaks.ReputationTown.EscortCaravanSuccess = "0"
        Tweaks.ReputationTown.KidnappedGirlSuccess = "0"
        Tweaks.ReputationTown.LootersSuccess = "0"
        Tweaks.ReputationTown.MoveCattleSuccess = "0"
        Tweaks.ReputationTown.NightBanditsSuccess = "0"
        Tweaks.ReputationTown.TroublesomeBanditsSuccess = "0"

        ' The six lady reputation values cover the duel outcomes plus escort and rescue success.
        ' They match the lady reputation panel.
        Tweaks.ReputationLady.DuelAccept = "0"
        Tweaks.ReputationLady.DuelFailed = "0"
        Tweaks.ReputationLady.DuelReject = "0"
        Tweaks.ReputationLady.DuelSuccess = "0"
        Tweaks.ReputationLady.EscortLadySuccess = "0"
        Tweaks.ReputationLady.RescueLordSuccess = "0"

        ' One ReputationLord group covers what the form splits across three panels. This first
        ' block lines up with ReputationLord1, the block from AskForPardonAccept with
        ' ReputationLord2, and the block from BattleAttackFriend with ReputationLord3.
        Tweaks.ReputationLord.DealWithBanditsAccept = "0"
        Tweaks.ReputationLord.DealWithBanditsFailed = "0"
        Tweaks.ReputationLord.DealWithBanditsSuccess = "0"
        Tweaks.ReputationLord.FollowSpyAccept = "0"
        Tweaks.ReputationLord.FollowSpyCaptureBoth = "0"
        Tweaks.ReputationLord.FollowSpyCaptureFacilitator = "0"
        Tweaks.ReputationLord.FollowSpyCaptureNeither = "0"
        Tweaks.ReputationLord.FollowSpyCaptureSpy = "0"
        Tweaks.ReputationLord.IncriminateCommanderAccept = "0"
        Tweaks.ReputationLord.IncriminateCommanderFailed = "0"
        Tweaks.ReputationLord.IncriminateCommanderReject = "0"
        Tweaks.ReputationLord.IncriminateCommanderSuccess = "0"
        Tweaks.ReputationLord.MeetSpyAccept = "0"
        Tweaks.ReputationLord.MeetSpySuccess = "0"
        ' RaidCaravanAccept and RaidCaravanFailed have no box on ReputationLord1, which clears
        ' only numRaidCaravanSuccess for this quest.
        Tweaks.ReputationLord.RaidCaravanAccept = "0"
        Tweaks.ReputationLord.RaidCaravanFailed = "0"
        Tweaks.ReputationLord.RaidCaravanSuccess = "0"
        Tweaks.ReputationLord.SerfsFailed = "0"
        Tweaks.ReputationLord.SerfsLetGo = "0"
        Tweaks.ReputationLord.SerfsSuccess = "0"
        Tweaks.ReputationLord.AskForPardonAccept = "0"
        Tweaks.ReputationLord.AskForPardonReject = "0"
        Tweaks.ReputationLord.CaptureLordAccept = "0"
        Tweaks.ReputationLord.CaptureLordSuccess = "0"
        Tweaks.ReputationLord.CollectDebtAccept = "0"
        Tweaks.ReputationLord.CollectDebtSuccess = "0"
        Tweaks.ReputationLord.CollectTaxesAccept = "0"
        Tweaks.ReputationLord.CollectTaxesFailed = "0"
        Tweaks.ReputationLord.CollectTaxesSuccess = "0"
        ' DeliverMessageAccept has no matching box on ReputationLord2, which clears only the enemy
        ' success, friend success and reject outcomes for this quest.
        Tweaks.ReputationLord.DeliverMessageAccept = "0"
        Tweaks.ReputationLord.DeliverMessageEnemySuccess = "0"
        Tweaks.ReputationLord.DeliverMessageFriendSuccess = "0"
        Tweaks.ReputationLord.DeliverMessageReject = "0"
        Tweaks.ReputationLord.KillFugitiveAccept = "0"
        Tweaks.ReputationLord.KillFugitiveFailed = "0"
        Tweaks.ReputationLord.KillFugitiveSuccessNoReward = "0"
        Tweaks.ReputationLord.KillFugitiveSuccessReward = "0"
        Tweaks.ReputationLord.KillMerchantLetGo = "0"
        Tweaks.ReputationLord.KillMerchantSuccess = "0"
        Tweaks.ReputationLord.TrainTroopsAccept = "0"
        Tweaks.ReputationLord.TrainTroopsSuccess = "0"
        ' From here on the fields match ReputationLord3, fifteen in all, from the battle choices
        ' through scouting.
        Tweaks.ReputationLord.BattleAttackFriend = "0"
        Tweaks.ReputationLord.BattleAvoid = "0"
        Tweaks.ReputationLord.BattleCallOffAttack = "0"
        Tweaks.ReputationLord.BattleSurrenderOrDie = "0"
        Tweaks.ReputationLord.BringCattleAccept = "0"
        Tweaks.ReputationLord.BringCattleSuccess = "0"
        Tweaks.ReputationLord.CaptureLordFree = "0"
        Tweaks.ReputationLord.CaptureLordPrisoner = "0"
        Tweaks.ReputationLord.JoinClaimant = "0"
        Tweaks.ReputationLord.LendCompanion = "0"
        Tweaks.ReputationLord.ReportForCampaign = "0"
        Tweaks.ReputationLord.RescueLordFree = "0"
        Tweaks.ReputationLord.RescueLordPrisoner = "0"
        Tweaks.ReputationLord.ScoutAccept = "0"
        Tweaks.ReputationLord.ScoutSuccess = "0"

        ' The three tax tiers (good, average, poor) each have a centers-required value and a
        ' percent, plus one overall maximum. All seven become "0".
        Tweaks.TaxInefficiency.CentersRequiredAverage = "0"
        Tweaks.TaxInefficiency.CentersRequiredGood = "0"
        Tweaks.TaxInefficiency.CentersRequiredPoor = "0"
        Tweaks.TaxInefficiency.MaxInefficiency = "0"
        Tweaks.TaxInefficiency.PercentInefficiencyAverage = "0"
        Tweaks.TaxInefficiency.PercentInefficiencyGood = "0"
        Tweaks.TaxInefficiency.PercentInefficiencyPoor = "0"

        Tweaks.FiefIncome.BaseIncomeTown = "0"
        Tweaks.FiefIncome.BaseIncomeVillage = "0"
        Tweaks.FiefIncome.BaseIncomeCastle = "0"
        ' The fief Divider becomes "0" here, while ResetAllControlValues sets numDivider to its
        ' Minimum. The stored text and the box can therefore differ after both resets.
        Tweaks.FiefIncome.Divider = "0"

        ' The multiplier names give holding-count ranges (1_3, 4_7, 8_15, 16_31, 32Plus). Each one
        ' is reset on its own.
        Tweaks.AssigningFiefs.Multiplier1_3 = "0"
        Tweaks.AssigningFiefs.Multiplier16_31 = "0"
        Tweaks.AssigningFiefs.Multiplier32Plus = "0"
        Tweaks.AssigningFiefs.Multiplier4_7 = "0"
        Tweaks.AssigningFiefs.Multiplier8_15 = "0"
        Tweaks.AssigningFiefs.RelationGained = "0"

        ' DisableStatLossFlag becomes the text "0", while the Misc panel shows this setting as a
        ' check box cleared to False.
        Tweaks.Misc.DisableStatLossFlag = "0"
        ' HoursToReadBook becomes "0", while its control is set to the control's own Minimum. The
        ' two match only when that Minimum is 0.
        Tweaks.Misc.HoursToReadBook = "0"
        Tweaks.Misc.MercenariesAvailableMin = "0"
        Tweaks.Misc.MercenariesAvailableMax = "0"
        Tweaks.Misc.MercenaryContractLengthInitial = "0"
        Tweaks.Misc.MercenaryContractLengthRenew = "0"
        Tweaks.Misc.RunAwayTimer = "0"

        ' The six right-to-rule values match the six right-to-rule boxes one for one.
        Tweaks.RightToRule.CompanionReturnsSpreadWord = "0"
        Tweaks.RightToRule.CompanionReturnsWithLetter = "0"
        Tweaks.RightToRule.MakePeace = "0"
        Tweaks.RightToRule.RecruitLord = "0"
        Tweaks.RightToRule.ResolveDisputeAborted = "0"
        Tweaks.RightToRule.GetMarried = "0"

        ' All three siege values become "0", while ResetAllControlValues sets the three siege
        ' boxes to their Minimums.
        Tweaks.Sieges.LadderDivider = "0"
        ' The Text companions of these values are reset to "0" as well, so value and text stay
        ' equal after a reset.
        Tweaks.Sieges.LadderDividerText = "0"
        Tweaks.Sieges.SiegeTowerMultiplier = "0"
        Tweaks.Sieges.SiegeTowerMultiplierText = "0"
        ' The speed multiplier has no Text companion among these assignments. Only the ladder
        ' divider and the tower multiplier have one.
        Tweaks.Sieges.SiegeTowerSpeedMultiplier = "0"

        ' The eight map sizes, four terrains each with a forest variant, become "0". Their boxes
        ' are set to each control's Minimum instead.
        Tweaks.BattleMapSize.Steppe = "0"
        Tweaks.BattleMapSize.Plain = "0"
        Tweaks.BattleMapSize.Snow = "0"
        Tweaks.BattleMapSize.Desert = "0"
        Tweaks.BattleMapSize.SteppeForest = "0"
        Tweaks.BattleMapSize.PlainForest = "0"
        Tweaks.BattleMapSize.SnowForest = "0"
        Tweaks.BattleMapSize.DesertForest = "0"

        ' The eleven honor values for non-quest actions match the eleven boxes on the matching
        ' honor panel.
        Tweaks.HonorOther.AbandonCauseOfPretender = "0"
        Tweaks.HonorOther.AllowDefeatedLordFree = "0"
        Tweaks.HonorOther.AllowPrisonerLordFree = "0"
        Tweaks.HonorOther.AttackNoProvocation = "0"
        Tweaks.HonorOther.BreakTruce = "0"
        Tweaks.HonorOther.ConfirmRansomDemand = "0"
        Tweaks.HonorOther.DeclareWar = "0"
        Tweaks.HonorOther.IgnoreProvocation = "0"
        Tweaks.HonorOther.MakePeace = "0"
        Tweaks.HonorOther.RejectRansom = "0"
        Tweaks.HonorOther.SelectNobleBackground = "0"

        ' The fifteen honor values for quests match the fifteen boxes on the honor quests panel,
        ' including both numbered variants for bandits and for refusing sacrifice.
        Tweaks.HonorQuests.CauseProvocation = "0"
        Tweaks.HonorQuests.DefeatBandits1 = "0"
        Tweaks.HonorQuests.DefeatBandits2 = "0"
        Tweaks.HonorQuests.DuelFailed = "0"
        Tweaks.HonorQuests.DuelSuccessNoReward = "0"
        Tweaks.HonorQuests.DuelSuccessReward = "0"
        Tweaks.HonorQuests.HuntDownFugitive = "0"
        Tweaks.HonorQuests.IncriminateRefuseSacrifice1 = "0"
        Tweaks.HonorQuests.IncriminateRefuseSacrifice2 = "0"
        Tweaks.HonorQuests.IncriminateReject = "0"
        Tweaks.HonorQuests.IncriminateSuccess = "0"
        Tweaks.HonorQuests.IntrigueAcceptBlame = "0"
        Tweaks.HonorQuests.IntrigueDeflectBlame = "0"
        Tweaks.HonorQuests.JoinFaction = "0"
        Tweaks.HonorQuests.MakePeace = "0"

        ' Each merchant category (armor, goods, horse, weapons) has a Max, a Min and a Threshold,
        ' so twelve fields become "0" with no ordering between them.
        Tweaks.Merchants.ArmorMax = "0"
        Tweaks.Merchants.ArmorMin = "0"
        Tweaks.Merchants.ArmorThreshold = "0"
        Tweaks.Merchants.GoodsMax = "0"
        Tweaks.Merchants.GoodsMin = "0"
        Tweaks.Merchants.GoodsThreshold = "0"
        Tweaks.Merchants.HorseMax = "0"
        Tweaks.Merchants.HorseMin = "0"
        Tweaks.Merchants.HorseThreshold = "0"
        Tweaks.Merchants.WeaponsMax = "0"
        Tweaks.Merchants.WeaponsMin = "0"
        Tweaks.Merchants.WeaponsThreshold = "0"

        ' This list has twenty-three skills, one fewer than the twenty-four skill boxes. There is
        ' no Engineer entry here, yet ResetAllControlValues clears numEngineer.
        Tweaks.Skills.Athletics = "0"
        Tweaks.Skills.FirstAid = "0"
        Tweaks.Skills.HorseArchery = "0"
        Tweaks.Skills.InventoryManagement = "0"
        Tweaks.Skills.Ironflesh = "0"
        Tweaks.Skills.Leadership = "0"
        Tweaks.Skills.Looting = "0"
        Tweaks.Skills.Pathfinding = "0"
        Tweaks.Skills.Persuasion = "0"
        Tweaks.Skills.PowerDraw = "0"
        Tweaks.Skills.PowerStrike = "0"
        Tweaks.Skills.PowerThrow = "0"
        Tweaks.Skills.PrisonerManagement = "0"
        Tweaks.Skills.Riding = "0"
        Tweaks.Skills.Shield = "0"
        Tweaks.Skills.Spotting = "0"
        Tweaks.Skills.Surgery = "0"
        Tweaks.Skills.Tactics = "0"
        Tweaks.Skills.Tracking = "0"
        Tweaks.Skills.Trade = "0"
        Tweaks.Skills.Trainer = "0"
        Tweaks.Skills.WeaponMaster = "0"
        Tweaks.Skills.WoundTreatment = "0"

        Tweaks.BanditInfestations.BanditsMultiplier = "0"
        ' BanditsDivider has no matching box. The infestation panel clears only the multiplier,
        ' the chance and the farmer minimum and maximum.
        Tweaks.BanditInfestations.BanditsDivider = "0"
        Tweaks.BanditInfestations.ChanceForInfestation = "0"
        Tweaks.BanditInfestations.FarmersMax = "0"
        Tweaks.BanditInfestations.FarmersMin = "0"

        Tweaks.ImprovementEffects.MillInitialProsperityIncrease = "0"
        Tweaks.ImprovementEffects.MillPermanentProsperityIncrease = "0"
        Tweaks.ImprovementEffects.SchoolRelationGained = "0"
        Tweaks.ImprovementEffects.SchoolRelationGainInterval = "0"
        Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTime = "0"
        ' The looting time divider sits beside the looting time itself. The improvement panel has
        ' a box only for the looting time.
        Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeDivider = "0"
        Tweaks.ImprovementEffects.WatchTowerSpottingDistance = "0"

        Tweaks.RecruitPrisoners.Modifier = "0"
        Tweaks.RecruitPrisoners.MoraleLost = "0"
        Tweaks.RecruitPrisoners.RecruitInterval = "0"

        ' The AI lord Divider becomes "0" here, and its control also gets a literal 0, so both
        ' sides agree after a reset.
        Tweaks.AILords.BasePartySize = "0"
        Tweaks.AILords.BonusSizeForLeader = "0"
        Tweaks.AILords.BonusSizeForMarshall = "0"
        Tweaks.AILords.BonusSizeForEachCastle = "0"
        Tweaks.AILords.Divider = "0"
        Tweaks.AILords.LevelModifier = "0"
        Tweaks.AILords.RenownPerTroop = "0"
        Tweaks.AILords.SizePerLeadership = "0"

        ' The sixteen reinforcement values come from 4 battle kinds × threshold or waves ×
        ' attackers or defenders = 16. Each matches a box of the same name.
        Tweaks.Reinforcements.SiegeThresholdAttackers = "0"
        Tweaks.Reinforcements.SiegeThresholdDefenders = "0"
        Tweaks.Reinforcements.SiegeWavesAttackers = "0"
        Tweaks.Reinforcements.SiegeWavesDefenders = "0"
        Tweaks.Reinforcements.StandardBattleThresholdAttackers = "0"
        Tweaks.Reinforcements.StandardBattleThresholdDefenders = "0"
        Tweaks.Reinforcements.StandardBattleWavesAttackers = "0"
        Tweaks.Reinforcements.StandardBattleWavesDefenders = "0"
        Tweaks.Reinforcements.VillageRaidThresholdAttackers = "0"
        Tweaks.Reinforcements.VillageRaidThresholdDefenders = "0"
        Tweaks.Reinforcements.VillageRaidWavesAttackers = "0"
        Tweaks.Reinforcements.VillageRaidWavesDefenders = "0"
        Tweaks.Reinforcements.SiegeBelfryThresholdAttackers = "0"
        Tweaks.Reinforcements.SiegeBelfryThresholdDefenders = "0"
        Tweaks.Reinforcements.SiegeBelfryWavesAttackers = "0"
        Tweaks.Reinforcements.SiegeBelfryWavesDefenders = "0"

        ' The eight village prosperity values match the eight village prosperity boxes one for
        ' one.
        Tweaks.ProsperityVillage.CompleteDeliverCattle = "0"
        Tweaks.ProsperityVillage.CompleteDeliverGrain = "0"
        Tweaks.ProsperityVillage.FarmerGain = "0"
        Tweaks.ProsperityVillage.FarmerGainChance = "0"
        Tweaks.ProsperityVillage.GoldPerIncrease = "0"
        Tweaks.ProsperityVillage.InfestedWithBandits = "0"
        Tweaks.ProsperityVillage.Looted = "0"
        Tweaks.ProsperityVillage.MinimumGold = "0"

        ' The six general prosperity values match the six boxes on the general prosperity panel.
        Tweaks.ProsperityGeneral.CaravanCheck1 = "0"
        Tweaks.ProsperityGeneral.CaravanCheck2 = "0"
        Tweaks.ProsperityGeneral.ConqueredPlayerInvolved = "0"
        Tweaks.ProsperityGeneral.ConqueredPlayerNotInvolved = "0"
        Tweaks.ProsperityGeneral.LossUnderSiege = "0"
        Tweaks.ProsperityGeneral.LossUnderSiegeChance = "0"

        ' The Step numbers match the num1 to num4 prefixes on the panel. Steps 2 and 3 store
        ' renown per center point as a separate multiplier and divider, where the panel shows one
        ' box for each.
        Tweaks.HowFiefsAreAwarded.Step1Controversy = "0"
        Tweaks.HowFiefsAreAwarded.Step1RelationAssignedToSelf = "0"
        Tweaks.HowFiefsAreAwarded.Step2Controversy = "0"
        Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointMultiplier = "0"
        Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointDivider = "0"
        Tweaks.HowFiefsAreAwarded.Step3Controversy = "0"
        Tweaks.HowFiefsAreAwarded.Step3MinimumRelationship = "0"
        Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointMultiplier = "0"
        Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointDivider = "0"
        Tweaks.HowFiefsAreAwarded.Step4Controversy = "0"
        Tweaks.HowFiefsAreAwarded.Step4MinimumRelationship = "0"
        Tweaks.HowFiefsAreAwarded.NotAwardedCompensation = "0"
        Tweaks.HowFiefsAreAwarded.ScoreTown = "0"
        Tweaks.HowFiefsAreAwarded.ScoreVillageCastle = "0"

        ' MinDays and MaxDays both become "0", so the range they form is empty rather than
        ' inverted.
        Tweaks.TournamentFrequency.ChanceOfGettingTournament = "0"
        Tweaks.TournamentFrequency.MaxDays = "0"
        Tweaks.TournamentFrequency.MinDays = "0"
        Tweaks.TournamentFrequency.ThresholdForAddingTournament = "0"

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

            ' The thirteen Create calls run in the same order as the thirteen FileCopy calls in
            ' CopyFilesOver, menus first and mission templates last. Keeping that order makes it
            ' easy to check that each generated file has its copy.
            Call CreateMENUS()

            Call CreateCONVERSATION()

            Call CreatePARTY_TEMPLATES()

            Call CreateSCRIPTS()

            Call CreateSIMPLE_TRIGGERS()

            ' Troops come sixth, the same position as the troops FileCopy in CopyFilesOver.
            Call CreateTROOPS()

            Call CreateFACTIONS()

            ' This call pairs with item_kinds1TEMP.txt in CopyFilesOver, even though the Create
            ' name has no "1".
            Call CreateITEM_KINDS()

            Call CreatePRESENTATIONS()

            Call CreateSCENES()

            Call CreateTRIGGERS()

            Call CreateSKILLS()

            ' Mission templates are generated last, and they are also the last file CopyFilesOver
            ' replaces.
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

        ' Each FileCopy is a separate call. When this one runs, menus has already been replaced,
        ' whatever happens to the files after it.
        FileCopy(modulePath & "\conversationTEMP.txt", modulePath & "\conversation.txt")

        FileCopy(modulePath & "\party_templatesTEMP.txt", modulePath & "\party_templates.txt")

        FileCopy(modulePath & "\scriptsTEMP.txt", modulePath & "\scripts.txt")

        FileCopy(modulePath & "\simple_triggersTEMP.txt", modulePath & "\simple_triggers.txt")

        ' Troops is replaced sixth. A failure here leaves the first five targets already
        ' regenerated and the last eight unchanged.
        FileCopy(modulePath & "\troopsTEMP.txt", modulePath & "\troops.txt")

        FileCopy(modulePath & "\factionsTEMP.txt", modulePath & "\factions.txt")

        ' The item data file is named item_kinds1 in both the temp and the target name, unlike the
        ' other files.
        FileCopy(modulePath & "\item_kinds1TEMP.txt", modulePath & "\item_kinds1.txt")

        ' Presentations follows the item file. Changing the order here does not change the result,
        ' because each copy reads and writes its own pair of paths.
        FileCopy(modulePath & "\presentationsTEMP.txt", modulePath & "\presentations.txt")

        FileCopy(modulePath & "\scenesTEMP.txt", modulePath & "\scenes.txt")

        FileCopy(modulePath & "\triggersTEMP.txt", modulePath & "\triggers.txt")

        FileCopy(modulePath & "\skillsTEMP.txt", modulePath & "\skills.txt")

        ' This is the last copy. When it returns, all thirteen targets have been replaced, and
        ' SaveAllFiles goes on to delete the temp files.
        FileCopy(modulePath & "\mission_templatesTEMP.txt", modulePath & "\mission_templates.txt")

    End Sub

#End Region

End Class
