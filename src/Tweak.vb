''' <summary>
''' Holds every value the readers take from the module's files, one structure per group, so
''' DisplayInitialValues can show them and the writers can put them back. Text read with
''' DefineFields stays a String; a ...Field member holds the position a writer updates.
''' </summary>
Public Class Tweak
    ''' <summary>
    ''' Dim inside a Structure declares a Public member, so any code holding the Tweak instance can
    ''' read or set every member here directly. This group pairs three String values with three
    ''' Integer positions by suffix: RenownForWin goes with RenownForWinField, and the same holds
    ''' for the other two. Until a reader fills them, the Strings are Nothing and the Integers are
    ''' 0, as for any structure field.
    ''' </summary>
    Structure _TournamentRenown
        Dim RenownForWin As String
        Dim RelationGainedWithTown As String
        Dim XPGained As String
        Dim RenownForWinField As Integer
        Dim RelationGainedWithTownField As Integer
        Dim XPGainedField As Integer
    End Structure

    ''' <summary>
    ''' Five bets, each described by four Strings: an amount, a Fieldname, a Display text and a
    ''' MinimumNeeded value. All twenty members are text, and the structure has no Integer ...Field
    ''' members. Any location a writer needs for these values therefore has to come from the text
    ''' members, since nothing else here stores one.
    ''' </summary>
    Structure _TournamentBets
        Dim Bet1Amount As String
        Dim Bet2Amount As String
        Dim Bet3Amount As String
        Dim Bet4Amount As String
        Dim Bet5Amount As String
        Dim Bet1Fieldname As String
        Dim Bet1Display As String
        Dim Bet1MinimumNeeded As String
        Dim Bet2Fieldname As String
        Dim Bet2Display As String
        Dim Bet2MinimumNeeded As String
        Dim Bet3Fieldname As String
        Dim Bet3Display As String
        Dim Bet3MinimumNeeded As String
        Dim Bet4Fieldname As String
        Dim Bet4Display As String
        Dim Bet4MinimumNeeded As String
        Dim Bet5Fieldname As String
        Dim Bet5Display As String
        Dim Bet5MinimumNeeded As String
    End Structure

    ''' <summary>
    ''' Five Strings and no position members. PreventCompanionsFromLeaving is kept as text, not as a
    ''' Boolean the way TavernKeepersBuyPrisoners is in _Prisoners, so any code testing it has to
    ''' compare strings.
    ''' </summary>
    Structure _PartySize
        Dim BasePartySize As String
        Dim BonusForLeadership As String
        Dim RenownForMoreTroops As String
        Dim PayTroopsTimer As String
        Dim PreventCompanionsFromLeaving As String
    End Structure

    ''' <summary>
    ''' Four values but only three positions. Each morale value has a matching ...Field Integer,
    ''' while DisableCompanionInteraction has none, so a writer has no stored position for that one.
    ''' </summary>
    Structure _PartyMorale
        Dim MoraleNegatedByHeroes As String
        Dim MoraleFromLeadershipKing As String
        Dim MoraleFromLeadership As String
        Dim DisableCompanionInteraction As String
        Dim MoraleNegatedByHeroesField As Integer
        Dim MoraleFromLeadershipKingField As Integer
        Dim MoraleFromLeadershipField As Integer
    End Structure

    ''' <summary>
    ''' Twenty-four Strings and no positions: eight Min/Max pairs, seven ...Parties values and
    ''' SpawnTime. Manhunters has a Min and a Max but no Parties entry, so code looping over the
    ''' kinds cannot assume each kind has all three members.
    ''' </summary>
    Structure _BanditPartySizes
        Dim LootersMin As String
        Dim LootersMax As String
        Dim ManhuntersMin As String
        Dim ManhuntersMax As String
        Dim SteppeBanditsMin As String
        Dim SteppeBanditsMax As String
        Dim ForestBanditsMin As String
        Dim ForestBanditsMax As String
        Dim MountainBanditsMin As String
        Dim MountainBanditsMax As String
        Dim SeaRaidersBanditsMin As String
        Dim SeaRaidersBanditsMax As String
        Dim DesertBanditsParties As String
        Dim ForestBanditsParties As String
        Dim LootersParties As String
        Dim MountainBanditsParties As String
        Dim SeaRaidersParties As String
        Dim SteppeBanditsParties As String
        Dim TundraBanditsParties As String
        Dim DesertBanditsMin As String
        Dim DesertBanditsMax As String
        Dim TundraBanditsMin As String
        Dim TundraBanditsMax As String
        Dim SpawnTime As String
    End Structure

    ''' <summary>
    ''' Seven Strings but only two positions, for RelationPerTier and ChanceOfGettingHigherTier. The
    ''' other five recruitment values, such as LargeRecruitmentDivider and LargeRecruitmentAdd,
    ''' carry no stored position.
    ''' </summary>
    Structure _TroopRecruitment
        Dim MinRelationForLargeRecruitment As String
        Dim MaxTroopsSmallRecruitment As String
        Dim MinTroops As String
        Dim RelationPerTier As String
        Dim ChanceOfGettingHigherTier As String
        Dim LargeRecruitmentDivider As String
        Dim LargeRecruitmentAdd As String
        Dim RelationPerTierField As Integer
        Dim ChanceOfGettingHigherTierField As Integer
    End Structure

    ''' <summary>
    ''' Three Strings with no position members. Speed and the two skill values are held side by side
    ''' as text, so any arithmetic on them needs a parse first.
    ''' </summary>
    Structure _CattleMoveSpeed
        Dim MoveSpeed As String
        Dim PathFindingSkill As String
        Dim RidingSkill As String
    End Structure

    ''' <summary>
    ''' A single String, kept as its own structure instead of joining _CattleMoveSpeed, so it is
    ''' read, shown and written on its own.
    ''' </summary>
    Structure _CattleMoveType
        Dim MoveType As String
    End Structure

    ''' <summary>
    ''' Four Strings with no positions: a Divider, DaysToAdd, and two engineer values named
    ''' EngiNumToSubtractFrom and EngiNumDivider, all held as text.
    ''' </summary>
    Structure _VillageImprovementBuildTimes
        Dim Divider As String
        Dim DaysToAdd As String
        Dim EngiNumToSubtractFrom As String
        Dim EngiNumDivider As String
    End Structure

    ''' <summary>
    ''' Four repeat timers, of which GrainDelivery, CattleDelivery and TrainVillagers have positions
    ''' and EldersRepeat has none. The AddMeetToMenu trio (a Boolean flag plus two Strings) follows
    ''' the same pattern as in _QuestsMayor.
    ''' </summary>
    Structure _QuestRepeatTimersVillage
        Dim GrainDelivery As String
        Dim CattleDelivery As String
        Dim TrainVillagers As String
        Dim EldersRepeat As String
        ''' <summary>
        ''' Boolean, so it starts False in a fresh Tweak and stays False until code sets it,
        ''' independent of whether AddMeetToMenu or AddMeetToMenuText hold text.
        ''' </summary>
        Dim AddMeetToMenuAdded As Boolean
        Dim GrainDeliveryField As Integer
        Dim CattleDeliveryField As Integer
        Dim TrainVillagersField As Integer
        Dim AddMeetToMenu As String
        Dim AddMeetToMenuText As String
    End Structure

    ''' <summary>
    ''' Seven mayor quests, each with a String and a matching ...Field position, which makes
    ''' fourteen members. The structure then adds the same AddMeetToMenuAdded, AddMeetToMenu and
    ''' AddMeetToMenuText trio found in _QuestRepeatTimersVillage.
    ''' </summary>
    Structure _QuestsMayor
        Dim DeliverWineToTown As String
        Dim TroublesomeBandits As String
        Dim KidnappedGirl As String
        Dim MoveCattle As String
        Dim PersuadePeace As String
        Dim DealWithLooters As String
        Dim DealWithNightBandits As String
        ''' <summary>
        ''' Separate from the flag of the same name in QuestRepeatTimersVillage. Setting one leaves
        ''' the other unchanged, since each lives in its own structure.
        ''' </summary>
        Dim AddMeetToMenuAdded As Boolean
        Dim DeliverWineToTownField As Integer
        Dim TroublesomeBanditsField As Integer
        Dim KidnappedGirlField As Integer
        Dim MoveCattleField As Integer
        Dim PersuadePeaceField As Integer
        Dim DealWithLootersField As Integer
        Dim DealWithNightBanditsField As Integer
        Dim AddMeetToMenu As String
        Dim AddMeetToMenuText As String
    End Structure

    ''' <summary>
    ''' Two Strings with no positions: the interval and the troop count are kept as text only.
    ''' </summary>
    Structure _FoodConsumption
        Dim EatingInterval As String
        Dim TroopsFed As String
    End Structure

    ''' <summary>
    ''' Five Strings with no positions. One chance after battle, one check interval, and three
    ''' escape chances split by where the lord is held.
    ''' </summary>
    Structure _EnemyLordEscapeCaptureRates
        Dim EscapeChanceAfterBattle As String
        Dim CheckInterval As String
        Dim EscapeChanceInParty As String
        Dim EscapeChanceInTownNoTower As String
        Dim EscapeChanceInTownWithTower As String
    End Structure

    ''' <summary>
    ''' Rewards exist for rounds 1 to 5, but ToDefeat values and ToDefeatIntro/Intro2 texts only for
    ''' rounds 1 to 4. Round 5 has just its reward and its three display texts. No member here is an
    ''' Integer position, so all 32 members are text.
    ''' </summary>
    Structure _ArenaMeleeRewards
        Dim Round1Reward As String
        Dim Round2Reward As String
        Dim Round3Reward As String
        Dim Round4Reward As String
        Dim Round5Reward As String
        Dim Round1ToDefeat As String
        Dim Round2ToDefeat As String
        Dim Round3ToDefeat As String
        Dim Round4ToDefeat As String
        Dim Round1RewardDisplayAfterWin As String
        Dim Round1RewardDisplayIntro As String
        Dim Round1RewardDisplayIntro2 As String
        Dim Round1ToDefeatIntro As String
        Dim Round1ToDefeatIntro2 As String
        Dim Round2RewardDisplayAfterWin As String
        Dim Round2RewardDisplayIntro As String
        Dim Round2RewardDisplayIntro2 As String
        Dim Round2ToDefeatIntro As String
        Dim Round2ToDefeatIntro2 As String
        Dim Round3RewardDisplayAfterWin As String
        Dim Round3RewardDisplayIntro As String
        Dim Round3RewardDisplayIntro2 As String
        Dim Round3ToDefeatIntro As String
        Dim Round3ToDefeatIntro2 As String
        Dim Round4RewardDisplayAfterWin As String
        Dim Round4RewardDisplayIntro As String
        Dim Round4RewardDisplayIntro2 As String
        Dim Round4ToDefeatIntro As String
        Dim Round4ToDefeatIntro2 As String
        Dim Round5RewardDisplayAfterWin As String
        Dim Round5RewardDisplayIntro As String
        Dim Round5RewardDisplayIntro2 As String
    End Structure

    ''' <summary>
    ''' Four Strings and one Boolean. TavernKeepersBuyPrisoners is the only member of this group
    ''' that holds a true/false value rather than text, and it starts False.
    ''' </summary>
    Structure _Prisoners
        Dim PrisonerSellValue As String
        Dim PrisonersPerLeadership As String
        ''' <summary>
        ''' Stored as Boolean, unlike every other member of this structure, so it cannot hold
        ''' partial or unparsed text the way the String members can.
        ''' </summary>
        Dim TavernKeepersBuyPrisoners As Boolean
        Dim PrisonerLordRansomChance As String
        Dim PrisonerLordRansomTimer As String
    End Structure

    ''' <summary>
    ''' Eleven colour values, all Strings with no positions, so their format is whatever text the
    ''' reader took from the file.
    ''' </summary>
    Structure _FactionColors
        Dim PlayerFactionColor As String
        Dim PlayerSupportersColor As String
        Dim SwadiaColor As String
        Dim VaegirsColor As String
        Dim KhergitKhanateColor As String
        Dim NordsColor As String
        Dim RhodoksColor As String
        Dim SarranidSultanateColor As String
        Dim OutlawsColor As String
        Dim DesertersColor As String
        Dim ManhuntersColor As String
    End Structure

    ''' <summary>
    ''' Twenty-nine ammunition Strings, of which only Cartridges has a position member
    ''' (CartridgesField). A writer therefore has a stored location only for that one entry.
    ''' </summary>
    Structure _Ammo
        Dim ArenaArrows As String
        Dim ArenaArrows2 As String
        Dim Arrows As String
        Dim BarbedArrows As String
        Dim BodkinArrows As String
        Dim Bolts As String
        Dim Darts As String
        Dim HeavyThrowingAxes As String
        Dim Jarids As String
        Dim Javelins As String
        Dim KhergitArrows As String
        Dim LightThrowingAxes As String
        Dim PracticeArrows As String
        Dim PracticeArrows2 As String
        Dim PracticeBolts As String
        Dim PracticeBolts2 As String
        Dim PracticeDaggers As String
        Dim PracticeDaggers2 As String
        Dim PracticeJavelins As String
        Dim SteelBolts As String
        Dim ThrowingAxes As String
        Dim ThrowingDaggers As String
        Dim ThrowingKnives As String
        Dim ThrowingSpears As String
        Dim TutorialArrows As String
        Dim TutorialBolts As String
        Dim TutorialDaggers As String
        Dim WarDarts As String
        Dim Cartridges As String
        Dim CartridgesField As Integer
    End Structure

    ''' <summary>
    ''' Eight wage values as Strings with no positions. The multiplier and divider members come in
    ''' pairs for mounted and mercenary troops, while CompanionMultiplier and GarrisonDivider stand
    ''' alone.
    ''' </summary>
    Structure _TroopWages
        Dim BaseWageDivider As String
        Dim MountedMuliplier As String
        Dim MountedDivider As String
        Dim MercenaryMultiplier As String
        Dim MercenaryDivider As String
        Dim CompanionMultiplier As String
        Dim GarrisonDivider As String
        Dim ReductionPerLeadership As String
    End Structure

    ''' <summary>
    ''' Five village reputation values, all Strings, with no position members.
    ''' </summary>
    Structure _ReputationVillage
        Dim DeliverCattleAccept As String
        Dim DeliverCattleSuccess As String
        Dim DeliverGrainAccept As String
        Dim DeliverGrainSuccess As String
        Dim TrainPeasantsAccept As String
    End Structure

    ''' <summary>
    ''' Ten town reputation values, all Strings, with no position members.
    ''' </summary>
    Structure _ReputationTown
        Dim BringPeaceAcceptMoney As String
        Dim BringPeaceDeclineMoney As String
        Dim BuyDrinks As String
        Dim DeliverWineSuccess As String
        Dim EscortCaravanSuccess As String
        Dim KidnappedGirlSuccess As String
        Dim LootersSuccess As String
        Dim MoveCattleSuccess As String
        Dim NightBanditsSuccess As String
        Dim TroublesomeBanditsSuccess As String
    End Structure

    ''' <summary>
    ''' Six lady reputation values, all Strings, with no position members.
    ''' </summary>
    Structure _ReputationLady
        Dim DuelAccept As String
        Dim DuelFailed As String
        Dim DuelReject As String
        Dim DuelSuccess As String
        Dim EscortLadySuccess As String
        Dim RescueLordSuccess As String
    End Structure

    ''' <summary>
    ''' Fifty-six lord reputation values, all Strings and none with a position member. This is the
    ''' largest group in the class, so code that copies it whole through the ReputationLord field
    ''' moves all 56 references at once.
    ''' </summary>
    Structure _ReputationLord
        Dim DealWithBanditsAccept As String
        Dim DealWithBanditsFailed As String
        Dim DealWithBanditsSuccess As String
        Dim FollowSpyAccept As String
        Dim FollowSpyCaptureBoth As String
        Dim FollowSpyCaptureFacilitator As String
        Dim FollowSpyCaptureNeither As String
        Dim FollowSpyCaptureSpy As String
        Dim IncriminateCommanderAccept As String
        Dim IncriminateCommanderFailed As String
        Dim IncriminateCommanderReject As String
        Dim IncriminateCommanderSuccess As String
        Dim MeetSpyAccept As String
        Dim MeetSpySuccess As String
        Dim RaidCaravanSuccess As String
        Dim SerfsFailed As String
        Dim SerfsLetGo As String
        Dim SerfsSuccess As String
        Dim AskForPardonAccept As String
        Dim AskForPardonReject As String
        Dim CaptureLordAccept As String
        Dim CaptureLordSuccess As String
        Dim CollectDebtAccept As String
        Dim CollectDebtSuccess As String
        Dim CollectTaxesFailed As String
        Dim CollectTaxesSuccess As String
        Dim DeliverMessageEnemySuccess As String
        Dim DeliverMessageFriendSuccess As String
        Dim DeliverMessageReject As String
        Dim KillFugitiveAccept As String
        Dim KillFugitiveFailed As String
        Dim KillFugitiveSuccessNoReward As String
        Dim KillFugitiveSuccessReward As String
        Dim KillMerchantLetGo As String
        Dim KillMerchantSuccess As String
        Dim TrainTroopsAccept As String
        Dim TrainTroopsSuccess As String
        Dim BattleAttackFriend As String
        Dim BattleAvoid As String
        Dim BattleCallOffAttack As String
        Dim BattleSurrenderOrDie As String
        Dim BringCattleAccept As String
        Dim BringCattleSuccess As String
        Dim CaptureLordFree As String
        Dim CaptureLordPrisoner As String
        Dim JoinClaimant As String
        Dim LendCompanion As String
        Dim ReportForCampaign As String
        Dim RescueLordFree As String
        Dim RescueLordPrisoner As String
        Dim ScoutAccept As String
        Dim ScoutSuccess As String
        Dim RaidCaravanAccept As String
        Dim RaidCaravanFailed As String
        Dim CollectTaxesAccept As String
        Dim DeliverMessageAccept As String
    End Structure

    ''' <summary>
    ''' Seven values, each with its own ...Field Integer, making fourteen members. The Strings are
    ''' declared first and the positions after them, in matching order.
    ''' </summary>
    Structure _TaxInefficiency
        Dim CentersRequiredAverage As String
        Dim CentersRequiredGood As String
        Dim CentersRequiredPoor As String
        Dim MaxInefficiency As String
        Dim PercentInefficiencyAverage As String
        Dim PercentInefficiencyGood As String
        Dim PercentInefficiencyPoor As String
        Dim CentersRequiredAverageField As Integer
        Dim CentersRequiredGoodField As Integer
        Dim CentersRequiredPoorField As Integer
        Dim MaxInefficiencyField As Integer
        Dim PercentInefficiencyAverageField As Integer
        Dim PercentInefficiencyGoodField As Integer
        Dim PercentInefficiencyPoorField As Integer
    End Structure

    ''' <summary>
    ''' Four income values, each with a matching position, including Divider and DividerField.
    ''' </summary>
    Structure _FiefIncome
        Dim BaseIncomeVillage As String
        Dim BaseIncomeTown As String
        Dim BaseIncomeCastle As String
        Dim Divider As String
        Dim BaseIncomeVillageField As Integer
        Dim BaseIncomeTownField As Integer
        Dim BaseIncomeCastleField As Integer
        Dim DividerField As Integer
    End Structure

    ''' <summary>
    ''' Six values with six positions. The Multiplier names carry their numeric bands in the
    ''' identifier, as in Multiplier1_3 and Multiplier32Plus, and pair with the same name plus
    ''' Field.
    ''' </summary>
    Structure _AssigningFiefs
        Dim RelationGained As String
        Dim Multiplier1_3 As String
        Dim Multiplier4_7 As String
        Dim Multiplier8_15 As String
        Dim Multiplier16_31 As String
        Dim Multiplier32Plus As String
        Dim RelationGainedField As Integer
        Dim Multiplier1_3Field As Integer
        Dim Multiplier4_7Field As Integer
        Dim Multiplier8_15Field As Integer
        Dim Multiplier16_31Field As Integer
        Dim Multiplier32PlusField As Integer
    End Structure

    ''' <summary>
    ''' Seven values and seven positions, but the positions are declared in a different order from
    ''' the Strings. Code must match them by name, e.g. HoursToReadBook with HoursToReadBookField,
    ''' not by declaration order.
    ''' </summary>
    Structure _Misc
        Dim DisableStatLossFlag As String
        Dim HoursToReadBook As String
        Dim MercenariesAvailableMin As String
        Dim MercenariesAvailableMax As String
        Dim MercenaryContractLengthInitial As String
        Dim MercenaryContractLengthRenew As String
        Dim RunAwayTimer As String
        Dim MercenaryContractLengthInitialField As Integer
        Dim MercenariesAvailableMinField As Integer
        Dim MercenariesAvailableMaxField As Integer
        Dim RunAwayTimerField As Integer
        Dim HoursToReadBookField As Integer
        Dim DisableStatLossFlagField As Integer
        Dim MercenaryContractLengthRenewField As Integer
    End Structure

    ''' <summary>
    ''' Three lady quests, each with a String and a matching position.
    ''' </summary>
    Structure _QuestsLady
        Dim DeliverMessageToPrisonerLord As String
        Dim DuelForLady As String
        Dim RescueLord As String
        Dim DeliverMessageToPrisonerLordField As Integer
        Dim DuelForLadyField As Integer
        Dim RescueLordField As Integer
    End Structure

    ''' <summary>
    ''' Eighteen quests, each with a String and a position. DealWithBanditsAtVillage and
    ''' DeliverMessageEnemyLord, with their positions, come after the main block of sixteen pairs,
    ''' so declaration order is not grouped by kind.
    ''' </summary>
    Structure _QuestsLord
        Dim BringBackSerfs As String
        Dim CaptureEnemyLord As String
        Dim CapturePrisoners As String
        Dim CollectDebt As String
        Dim CollectTaxes As String
        Dim DeliverMessage As String
        Dim EscortLady As String
        Dim FollowSpy As String
        Dim HuntDownFugitive As String
        Dim IncriminateCommander As String
        Dim KillMerchant As String
        Dim LendCompanion As String
        Dim LendSurgeon As String
        Dim MeetSpy As String
        Dim RaidCaravan As String
        Dim TrainTroops As String
        Dim BringBackSerfsField As Integer
        Dim CaptureEnemyLordField As Integer
        Dim CapturePrisonersField As Integer
        Dim CollectDebtField As Integer
        Dim CollectTaxesField As Integer
        Dim DeliverMessageField As Integer
        Dim EscortLadyField As Integer
        Dim FollowSpyField As Integer
        Dim HuntDownFugitiveField As Integer
        Dim IncriminateCommanderField As Integer
        Dim KillMerchantField As Integer
        Dim LendCompanionField As Integer
        Dim LendSurgeonField As Integer
        Dim MeetSpyField As Integer
        Dim RaidCaravanField As Integer
        Dim TrainTroopsField As Integer
        Dim DealWithBanditsAtVillage As String
        Dim DeliverMessageEnemyLord As String
        Dim DealWithBanditsAtVillageField As Integer
        Dim DeliverMessageEnemyLordField As Integer
    End Structure

    ''' <summary>
    ''' Six values and six positions. MakePeaceField and RecruitLordField are declared in the
    ''' opposite order to their Strings, so match by name.
    ''' </summary>
    Structure _RightToRule
        Dim CompanionReturnsSpreadWord As String
        Dim CompanionReturnsWithLetter As String
        Dim MakePeace As String
        Dim RecruitLord As String
        Dim ResolveDisputeAborted As String
        Dim GetMarried As String
        Dim CompanionReturnsSpreadWordField As Integer
        Dim CompanionReturnsWithLetterField As Integer
        Dim RecruitLordField As Integer
        Dim MakePeaceField As Integer
        Dim ResolveDisputeAbortedField As Integer
        Dim GetMarriedField As Integer
    End Structure

    ''' <summary>
    ''' Five Strings and five positions. LadderDivider and SiegeTowerMultiplier each have a separate
    ''' ...Text String with its own position, while SiegeTowerSpeedMultiplier has no Text partner.
    ''' </summary>
    Structure _Sieges
        Dim SiegeTowerSpeedMultiplier As String
        Dim LadderDivider As String
        Dim SiegeTowerMultiplier As String
        Dim SiegeTowerSpeedMultiplierField As Integer
        ''' <summary>
        ''' Held apart from LadderDivider with its own LadderDividerTextField, so the value and its
        ''' text form can sit at two different positions.
        ''' </summary>
        Dim LadderDividerText As String
        Dim SiegeTowerMultiplierText As String
        Dim LadderDividerField As Integer
        Dim LadderDividerTextField As Integer
        Dim SiegeTowerMultiplierField As Integer
        Dim SiegeTowerMultiplierTextField As Integer
    End Structure

    ''' <summary>
    ''' Eight terrain values, four open and four forest, each with a matching position.
    ''' </summary>
    Structure _BattleMapSize
        Dim Steppe As String
        Dim Plain As String
        Dim Snow As String
        Dim Desert As String
        Dim SteppeForest As String
        Dim PlainForest As String
        Dim SnowForest As String
        Dim DesertForest As String
        Dim SteppeField As Integer
        Dim PlainField As Integer
        Dim SnowField As Integer
        Dim DesertField As Integer
        Dim SteppeForestField As Integer
        Dim PlainForestField As Integer
        Dim SnowForestField As Integer
        Dim DesertForestField As Integer
    End Structure

    ''' <summary>
    ''' Twelve values, made of a Max, Min and Threshold for each of armor, goods, horse and weapons,
    ''' each with a position. The positions are grouped by kind and start with Threshold, unlike the
    ''' alphabetical Strings.
    ''' </summary>
    Structure _Merchants
        Dim ArmorMax As String
        Dim ArmorMin As String
        Dim ArmorThreshold As String
        Dim GoodsMax As String
        Dim GoodsMin As String
        Dim GoodsThreshold As String
        Dim HorseMax As String
        Dim HorseMin As String
        Dim HorseThreshold As String
        Dim WeaponsMax As String
        Dim WeaponsMin As String
        Dim WeaponsThreshold As String
        Dim GoodsThresholdField As Integer
        Dim GoodsMinField As Integer
        Dim GoodsMaxField As Integer
        Dim ArmorThresholdField As Integer
        Dim ArmorMinField As Integer
        Dim ArmorMaxField As Integer
        Dim WeaponsThresholdField As Integer
        Dim WeaponsMinField As Integer
        Dim WeaponsMaxField As Integer
        Dim HorseThresholdField As Integer
        Dim HorseMinField As Integer
        Dim HorseMaxField As Integer
    End Structure

    ''' <summary>
    ''' Eleven honor values, each with a matching position, with the positions declared in a
    ''' different order from the Strings.
    ''' </summary>
    Structure _HonorOther
        Dim AbandonCauseOfPretender As String
        Dim AllowDefeatedLordFree As String
        Dim AllowPrisonerLordFree As String
        Dim AttackNoProvocation As String
        Dim BreakTruce As String
        Dim ConfirmRansomDemand As String
        Dim DeclareWar As String
        Dim IgnoreProvocation As String
        Dim MakePeace As String
        Dim RejectRansom As String
        Dim SelectNobleBackground As String
        Dim AllowPrisonerLordFreeField As Integer
        Dim AllowDefeatedLordFreeField As Integer
        Dim AbandonCauseOfPretenderField As Integer
        Dim ConfirmRansomDemandField As Integer
        Dim AttackNoProvocationField As Integer
        Dim IgnoreProvocationField As Integer
        Dim DeclareWarField As Integer
        Dim BreakTruceField As Integer
        Dim MakePeaceField As Integer
        Dim SelectNobleBackgroundField As Integer
        Dim RejectRansomField As Integer
    End Structure

    ''' <summary>
    ''' Fifteen quest honor values and fifteen positions. Several names carry a numeric suffix, such
    ''' as DefeatBandits1 and DefeatBandits2 or IncriminateRefuseSacrifice1 and
    ''' IncriminateRefuseSacrifice2, each with its own position.
    ''' </summary>
    Structure _HonorQuests
        Dim CauseProvocation As String
        Dim DefeatBandits1 As String
        Dim DefeatBandits2 As String
        Dim DuelFailed As String
        Dim DuelSuccessNoReward As String
        Dim DuelSuccessReward As String
        Dim HuntDownFugitive As String
        Dim IncriminateRefuseSacrifice1 As String
        Dim IncriminateRefuseSacrifice2 As String
        Dim IncriminateReject As String
        Dim IncriminateSuccess As String
        Dim IntrigueAcceptBlame As String
        Dim IntrigueDeflectBlame As String
        Dim JoinFaction As String
        Dim MakePeace As String
        Dim MakePeaceField As Integer
        Dim CauseProvocationField As Integer
        Dim IncriminateRejectField As Integer
        Dim IncriminateSuccessField As Integer
        Dim IncriminateRefuseSacrifice1Field As Integer
        Dim HuntDownFugitiveField As Integer
        Dim IntrigueAcceptBlameField As Integer
        Dim IntrigueDeflectBlameField As Integer
        Dim DuelFailedField As Integer
        Dim DuelSuccessRewardField As Integer
        Dim DuelSuccessNoRewardField As Integer
        Dim IncriminateRefuseSacrifice2Field As Integer
        Dim JoinFactionField As Integer
        Dim DefeatBandits1Field As Integer
        Dim DefeatBandits2Field As Integer
    End Structure

    ''' <summary>
    ''' Twenty-four skill values and twenty-four matching BaseStat values, all Strings. There are
    ''' only two Integer positions for the whole group.
    ''' </summary>
    Structure _Skills
        Dim Athletics As String
        Dim Engineer As String
        Dim FirstAid As String
        Dim HorseArchery As String
        Dim InventoryManagement As String
        Dim Ironflesh As String
        Dim Leadership As String
        Dim Looting As String
        Dim Pathfinding As String
        Dim Persuasion As String
        Dim PowerDraw As String
        Dim PowerStrike As String
        Dim PowerThrow As String
        Dim PrisonerManagement As String
        Dim Riding As String
        Dim Shield As String
        Dim Spotting As String
        Dim Surgery As String
        Dim Tactics As String
        Dim Tracking As String
        Dim Trade As String
        Dim Trainer As String
        Dim WeaponMaster As String
        Dim WoundTreatment As String
        Dim AthleticsBaseStat As String
        Dim EngineerBaseStat As String
        Dim FirstAidBaseStat As String
        Dim HorseArcheryBaseStat As String
        Dim InventoryManagementBaseStat As String
        Dim IronfleshBaseStat As String
        Dim LeadershipBaseStat As String
        Dim LootingBaseStat As String
        Dim PathfindingBaseStat As String
        Dim PersuasionBaseStat As String
        Dim PowerDrawBaseStat As String
        Dim PowerStrikeBaseStat As String
        Dim PowerThrowBaseStat As String
        Dim PrisonerManagementBaseStat As String
        Dim RidingBaseStat As String
        Dim ShieldBaseStat As String
        Dim SpottingBaseStat As String
        Dim SurgeryBaseStat As String
        Dim TacticsBaseStat As String
        Dim TrackingBaseStat As String
        Dim TradeBaseStat As String
        Dim TrainerBaseStat As String
        Dim WeaponMasterBaseStat As String
        Dim WoundTreatmentBaseStat As String
        ''' <summary>
        ''' One position shared by all 24 skill Strings, not one per skill. Any per-skill location
        ''' has to be derived from it, since no other member stores one.
        ''' </summary>
        Dim MaxLevelField As Integer
        ''' <summary>
        ''' Likewise a single position for all 24 ...BaseStat Strings.
        ''' </summary>
        Dim BaseStatField As Integer
    End Structure

    ''' <summary>
    ''' Five values, each with a matching position. FarmersMin and FarmersMax are kept as separate
    ''' texts, so nothing here ensures Min is not above Max.
    ''' </summary>
    Structure _BanditInfestations
        Dim BanditsMultiplier As String
        Dim BanditsDivider As String
        Dim ChanceForInfestation As String
        Dim FarmersMin As String
        Dim FarmersMax As String
        Dim ChanceForInfestationField As Integer
        Dim BanditsMultiplierField As Integer
        Dim BanditsDividerField As Integer
        Dim FarmersMinField As Integer
        Dim FarmersMaxField As Integer
    End Structure

    ''' <summary>
    ''' Seven values with seven positions: two for the mill, two for the school and three for the
    ''' watch tower. The positions are declared in a different order from the Strings, so match by
    ''' name.
    ''' </summary>
    Structure _ImprovementEffects
        Dim MillInitialProsperityIncrease As String
        Dim MillPermanentProsperityIncrease As String
        Dim SchoolRelationGained As String
        Dim SchoolRelationGainInterval As String
        Dim WatchTowerSpottingDistance As String
        Dim WatchTowerAdditionalLootingTimeDivider As String
        Dim WatchTowerAdditionalLootingTime As String
        Dim MillPermanentProsperityIncreaseField As Integer
        Dim WatchTowerSpottingDistanceField As Integer
        Dim WatchTowerAdditionalLootingTimeField As Integer
        Dim MillInitialProsperityIncreaseField As Integer
        Dim SchoolRelationGainedField As Integer
        Dim SchoolRelationGainIntervalField As Integer
        Dim WatchTowerAdditionalLootingTimeDividerField As Integer
    End Structure

    ''' <summary>
    ''' Three values, each with a matching position.
    ''' </summary>
    Structure _RecruitPrisoners
        Dim Modifier As String
        Dim MoraleLost As String
        Dim RecruitInterval As String
        Dim ModifierField As Integer
        Dim RecruitIntervalField As Integer
        Dim MoraleLostField As Integer
    End Structure

    ''' <summary>
    ''' Eight values and eight positions for lord party sizing, each paired by name plus Field.
    ''' </summary>
    Structure _AILords
        Dim BasePartySize As String
        Dim BonusSizeForLeader As String
        Dim BonusSizeForMarshall As String
        Dim BonusSizeForEachCastle As String
        Dim Divider As String
        Dim LevelModifier As String
        Dim RenownPerTroop As String
        Dim SizePerLeadership As String
        Dim BasePartySizeField As Integer
        Dim BonusSizeForLeaderField As Integer
        Dim BonusSizeForMarshallField As Integer
        Dim BonusSizeForEachCastleField As Integer
        Dim DividerField As Integer
        Dim LevelModifierField As Integer
        Dim RenownPerTroopField As Integer
        Dim SizePerLeadershipField As Integer
    End Structure

    ''' <summary>
    ''' Sixteen values, a Threshold and a Waves value for attackers and defenders in each of four
    ''' battle kinds (siege belfry, siege, standard battle and village raid), each with a position.
    ''' In each battle kind the positions list defenders before attackers.
    ''' </summary>
    Structure _Reinforcements
        Dim SiegeBelfryThresholdAttackers As String
        Dim SiegeBelfryThresholdDefenders As String
        Dim SiegeBelfryWavesAttackers As String
        Dim SiegeBelfryWavesDefenders As String
        Dim SiegeThresholdAttackers As String
        Dim SiegeThresholdDefenders As String
        Dim SiegeWavesAttackers As String
        Dim SiegeWavesDefenders As String
        Dim StandardBattleThresholdAttackers As String
        Dim StandardBattleThresholdDefenders As String
        Dim StandardBattleWavesAttackers As String
        Dim StandardBattleWavesDefenders As String
        Dim VillageRaidThresholdAttackers As String
        Dim VillageRaidThresholdDefenders As String
        Dim VillageRaidWavesAttackers As String
        Dim VillageRaidWavesDefenders As String
        Dim SiegeBelfryThresholdDefendersField As Integer
        Dim SiegeBelfryWavesDefendersField As Integer
        Dim SiegeBelfryThresholdAttackersField As Integer
        Dim SiegeBelfryWavesAttackersField As Integer
        Dim SiegeThresholdDefendersField As Integer
        Dim SiegeWavesDefendersField As Integer
        Dim SiegeThresholdAttackersField As Integer
        Dim SiegeWavesAttackersField As Integer
        Dim StandardBattleThresholdDefendersField As Integer
        Dim StandardBattleWavesDefendersField As Integer
        Dim StandardBattleThresholdAttackersField As Integer
        Dim StandardBattleWavesAttackersField As Integer
        Dim VillageRaidThresholdDefendersField As Integer
        Dim VillageRaidWavesDefendersField As Integer
        Dim VillageRaidThresholdAttackersField As Integer
        Dim VillageRaidWavesAttackersField As Integer
    End Structure

    ''' <summary>
    ''' Eight Strings but nine positions. GoldPerIncreaseRemovedField is the extra one, with no
    ''' String partner here.
    ''' </summary>
    Structure _ProsperityVillage
        Dim CompleteDeliverCattle As String
        Dim CompleteDeliverGrain As String
        Dim Looted As String
        Dim InfestedWithBandits As String
        Dim FarmerGainChance As String
        Dim FarmerGain As String
        Dim MinimumGold As String
        Dim GoldPerIncrease As String
        Dim CompleteDeliverGrainField As Integer
        Dim CompleteDeliverCattleField As Integer
        Dim InfestedWithBanditsField As Integer
        Dim LootedField As Integer
        Dim MinimumGoldField As Integer
        Dim GoldPerIncreaseField As Integer
        ''' <summary>
        ''' Has no matching String in this structure, so it holds a position without any value from
        ''' the readers beside it.
        ''' </summary>
        Dim GoldPerIncreaseRemovedField As Integer
        Dim FarmerGainChanceField As Integer
        Dim FarmerGainField As Integer
    End Structure

    ''' <summary>
    ''' Six values, each with a matching position, covering siege loss, conquest with and without
    ''' the player, and two caravan checks.
    ''' </summary>
    Structure _ProsperityGeneral
        Dim LossUnderSiegeChance As String
        Dim LossUnderSiege As String
        Dim ConqueredPlayerInvolved As String
        Dim ConqueredPlayerNotInvolved As String
        Dim CaravanCheck1 As String
        Dim CaravanCheck2 As String
        Dim LossUnderSiegeChanceField As Integer
        Dim LossUnderSiegeField As Integer
        Dim ConqueredPlayerNotInvolvedField As Integer
        Dim CaravanCheck1Field As Integer
        Dim CaravanCheck2Field As Integer
        Dim ConqueredPlayerInvolvedField As Integer
    End Structure

    ''' <summary>
    ''' Fourteen values but twenty positions. Six of them keep a second position in a ...Field2
    ''' member: Step1Controversy, Step3Controversy, Step3MinimumRelationship, Step4Controversy,
    ''' Step4MinimumRelationship and NotAwardedCompensation. One String may therefore need writing
    ''' at two places.
    ''' </summary>
    Structure _HowFiefsAreAwarded
        Dim Step1Controversy As String
        Dim Step1RelationAssignedToSelf As String
        Dim Step2Controversy As String
        Dim Step2RenownPerCenterPointDivider As String
        Dim Step2RenownPerCenterPointMultiplier As String
        Dim Step3Controversy As String
        Dim Step3MinimumRelationship As String
        Dim Step3RenownPerCenterPointMultiplier As String
        Dim Step3RenownPerCenterPointDivider As String
        Dim Step4Controversy As String
        Dim Step4MinimumRelationship As String
        Dim NotAwardedCompensation As String
        Dim ScoreTown As String
        Dim ScoreVillageCastle As String
        Dim Step1ControversyField As Integer
        ''' <summary>
        ''' Second position for Step1Controversy. Updating only Step1ControversyField leaves this
        ''' one with its old value.
        ''' </summary>
        Dim Step1ControversyField2 As Integer
        Dim Step1RelationAssignedToSelfField As Integer
        Dim Step2ControversyField As Integer
        Dim Step2RenownPerCenterPointDividerField As Integer
        Dim Step2RenownPerCenterPointMultiplierField As Integer
        Dim Step3ControversyField As Integer
        Dim Step3ControversyField2 As Integer
        Dim Step3MinimumRelationshipField As Integer
        Dim Step3MinimumRelationshipField2 As Integer
        Dim Step3RenownPerCenterPointDividerField As Integer
        Dim Step3RenownPerCenterPointMultiplierField As Integer
        Dim Step4ControversyField As Integer
        Dim Step4ControversyField2 As Integer
        Dim Step4MinimumRelationshipField As Integer
        Dim Step4MinimumRelationshipField2 As Integer
        Dim ScoreTownField As Integer
        Dim ScoreVillageCastleField As Integer
        Dim NotAwardedCompensationField As Integer
        Dim NotAwardedCompensationField2 As Integer
    End Structure

    ''' <summary>
    ''' Four values, each with a matching position, for tournament chance, day range and adding
    ''' threshold.
    ''' </summary>
    Structure _TournamentFrequency
        Dim ChanceOfGettingTournament As String
        Dim MaxDays As String
        Dim MinDays As String
        Dim ThresholdForAddingTournament As String
        Dim ChanceOfGettingTournamentField As Integer
        Dim MaxDaysField As Integer
        Dim MinDaysField As Integer
        Dim ThresholdForAddingTournamentField As Integer
    End Structure

    ''' <summary>
    ''' One public field per structure, forty-four in all. Each structure is a value type, so Dim t
    ''' = x.TournamentRenown gives a copy: setting t.XPGained = "5" leaves x unchanged. To change
    ''' the stored value, assign through the field itself, x.TournamentRenown.XPGained = "5", or
    ''' write the modified copy back.
    ''' </summary>
    Public TournamentRenown As _TournamentRenown
    Public TournamentBets As _TournamentBets
    Public PartySize As _PartySize
    Public PartyMorale As _PartyMorale
    Public BanditPartySizes As _BanditPartySizes
    Public TroopRecruitment As _TroopRecruitment
    Public CattleMoveSpeed As _CattleMoveSpeed
    Public CattleMoveType As _CattleMoveType
    Public VillageImprovementBuildTimes As _VillageImprovementBuildTimes
    Public QuestRepeatTimersVillage As _QuestRepeatTimersVillage
    Public QuestsMayor As _QuestsMayor
    Public FoodConsumption As _FoodConsumption
    Public EnemyLordEscapeCaptureRates As _EnemyLordEscapeCaptureRates
    Public ArenaMeleeRewards As _ArenaMeleeRewards
    Public Prisoners As _Prisoners
    Public FactionColors As _FactionColors
    Public Ammo As _Ammo
    Public TroopWages As _TroopWages
    Public ReputationVillage As _ReputationVillage
    Public ReputationTown As _ReputationTown
    Public ReputationLady As _ReputationLady
    Public ReputationLord As _ReputationLord
    Public TaxInefficiency As _TaxInefficiency
    Public FiefIncome As _FiefIncome
    Public AssigningFiefs As _AssigningFiefs
    Public Misc As _Misc
    Public QuestsLady As _QuestsLady
    Public QuestsLord As _QuestsLord
    Public RightToRule As _RightToRule
    Public Sieges As _Sieges
    Public BattleMapSize As _BattleMapSize
    Public Merchants As _Merchants
    Public HonorOther As _HonorOther
    Public HonorQuests As _HonorQuests
    Public Skills As _Skills
    Public BanditInfestations As _BanditInfestations
    Public ImprovementEffects As _ImprovementEffects
    Public RecruitPrisoners As _RecruitPrisoners
    Public AILords As _AILords
    Public Reinforcements As _Reinforcements
    Public ProsperityVillage As _ProsperityVillage
    Public ProsperityGeneral As _ProsperityGeneral
    Public HowFiefsAreAwarded As _HowFiefsAreAwarded
    Public TournamentFrequency As _TournamentFrequency

End Class
