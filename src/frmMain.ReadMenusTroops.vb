' Reads a game module's menus.txt and troops.txt line by line, finds records by id text, and
' copies values at fixed field positions into the shared Tweaks settings. Before copying, it
' compares each record's field count with a number known for that record, and only on a match
' enables the editor controls on the matching panel. On a mismatch most branches disable those
' controls and leave the Tweaks values as they were. The warbandModule flag picks between two
' record layouts for several records. Some values are taken from the string that SkipLines returns
' from the same reader rather than from the matched line, so the order of reads within a branch
' matters.
Imports System.IO

Partial Public Class frmMain
#Region "Initialize"
   ''' <summary>
   ''' Makes one pass over menus.txt, and each line is handled by at most one branch. Which controls
   ''' end up enabled depends on which record ids are present and whether their field counts match,
   ''' so run it before the panels are used for editing.
   ''' </summary>
   Public Sub GetMENUValues()
      ' The path is modulePath plus a backslash and the file name. OpenText throws if the file is
      ' missing, and nothing here catches that.
      Dim mySr As StreamReader = File.OpenText(modulePath & "\menus.txt")
      Dim newString As String
      ' This first line is read but never tested, because the loop reads again before matching;
      ' nothing on line one of the file can be picked up.
      newString = mySr.ReadLine()
      Do While Not (newString Is Nothing)
         ' At end of file ReadLine returns Nothing. InStr returns 0 for a Nothing string, so no
         ' branch runs, and the loop test then ends the pass.
         newString = mySr.ReadLine()
         ' Each id is searched with a trailing space so ids that share a prefix stay apart, e.g.
         ' "menu_town " cannot match a "menu_town_tournament_won" line. Because this is one ElseIf
         ' chain, a line containing several ids is handled only by the first branch that matches.
         If InStr(newString, "menu_tournament_bet ") > 0 Then
            ' The bet fields are read from the string SkipLines returns, not from the line holding
            ' the id.
            newString = SkipLines(mySr, 0)
            Dim expectedFieldCount As Integer = 108
            ' Passing 9999 as the position yields the value used as the field count. It is
            ' converted to an integer and compared with the expected count as a layout check
            ' before any fixed position is trusted.
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panArena.numBet1.Enabled = True
               panArena.numBet2.Enabled = True
               panArena.numBet3.Enabled = True
               panArena.numBet4.Enabled = True
               panArena.numBet5.Enabled = True
               ' The five bets lie 20 positions apart: name at 1+20k, amount 9 after it, display
               ' 10 after it, minimum 15 after it. For bet 3 (k=2) that gives 41, 50, 51 and 56.
               Tweaks.TournamentBets.Bet1Fieldname = DefineFields(newString, 1)
               Tweaks.TournamentBets.Bet1Amount = DefineFields(newString, 10)
               Tweaks.TournamentBets.Bet1Display = DefineFields(newString, 11)
               Tweaks.TournamentBets.Bet1MinimumNeeded = DefineFields(newString, 16)
               Tweaks.TournamentBets.Bet2Fieldname = DefineFields(newString, 21)
               Tweaks.TournamentBets.Bet2Amount = DefineFields(newString, 30)
               Tweaks.TournamentBets.Bet2Display = DefineFields(newString, 31)
               Tweaks.TournamentBets.Bet2MinimumNeeded = DefineFields(newString, 36)
               Tweaks.TournamentBets.Bet3Fieldname = DefineFields(newString, 41)
               Tweaks.TournamentBets.Bet3Amount = DefineFields(newString, 50)
               Tweaks.TournamentBets.Bet3Display = DefineFields(newString, 51)
               Tweaks.TournamentBets.Bet3MinimumNeeded = DefineFields(newString, 56)
               Tweaks.TournamentBets.Bet4Fieldname = DefineFields(newString, 61)
               Tweaks.TournamentBets.Bet4Amount = DefineFields(newString, 70)
               Tweaks.TournamentBets.Bet4Display = DefineFields(newString, 71)
               Tweaks.TournamentBets.Bet4MinimumNeeded = DefineFields(newString, 76)
               Tweaks.TournamentBets.Bet5Fieldname = DefineFields(newString, 81)
               Tweaks.TournamentBets.Bet5Amount = DefineFields(newString, 90)
               Tweaks.TournamentBets.Bet5Display = DefineFields(newString, 91)
               Tweaks.TournamentBets.Bet5MinimumNeeded = DefineFields(newString, 96)
            Else
               ' On a mismatch nothing is read, so the TournamentBets values keep whatever they
               ' held before this call.
               panArena.numBet1.Enabled = False
               panArena.numBet2.Enabled = False
               panArena.numBet3.Enabled = False
               panArena.numBet4.Enabled = False
               panArena.numBet5.Enabled = False
            End If
         ElseIf InStr(newString, "mno_cattle_drive_away ") > 0 Then
            ' This record is checked and read on the matched line itself: 75 fields expected, one
            ' value at position 13.
            Dim expectedFieldCount As Integer = 75
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panCattle.chkCattleMoveType.Enabled = True
               Tweaks.CattleMoveType.MoveType = DefineFields(newString, 13)
            Else
               panCattle.chkCattleMoveType.Enabled = False
            End If
         ElseIf InStr(newString, "menu_town_tournament_won ") > 0 Then
            ' Both arms set the same positions 14, 19 and 26, and only the expected count differs
            ' (90 or 125). The positions are stored in Tweaks and also used for the reads below.
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               expectedFieldCount = 90
               Tweaks.TournamentRenown.RenownForWinField = 14
               Tweaks.TournamentRenown.RelationGainedWithTownField = 19
               Tweaks.TournamentRenown.XPGainedField = 26
            Else
               expectedFieldCount = 125
               Tweaks.TournamentRenown.RenownForWinField = 14
               Tweaks.TournamentRenown.RelationGainedWithTownField = 19
               Tweaks.TournamentRenown.XPGainedField = 26
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panArena.numRenown.Enabled = True
               panArena.numRelationGainedWithTown.Enabled = True
               panArena.numXPGained.Enabled = True
               Tweaks.TournamentRenown.RenownForWin = DefineFields(newString, Tweaks.TournamentRenown.RenownForWinField)
               Tweaks.TournamentRenown.RelationGainedWithTown = DefineFields(newString, Tweaks.TournamentRenown.RelationGainedWithTownField)
               Tweaks.TournamentRenown.XPGained = DefineFields(newString, Tweaks.TournamentRenown.XPGainedField)
            Else
               panArena.numRenown.Enabled = False
               panArena.numRelationGainedWithTown.Enabled = False
               panArena.numXPGained.Enabled = False
            End If
         ElseIf InStr(newString, "menu_center_improve ") > 0 Then
            ' This needs 90 fields. The four values come from positions 55, 59, 41 and 50 of the
            ' matched line, in that order of assignment.
            Dim expectedFieldCount As Integer = 90
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panVillageImprovements.numBuildSpeed.Enabled = True
               panVillageImprovements.numDaysAdded.Enabled = True
               panVillageImprovements.numEngiEffect.Enabled = True
               panVillageImprovements.numEngiSkillLevel.Enabled = True
               Tweaks.VillageImprovementBuildTimes.Divider = DefineFields(newString, 55)
               Tweaks.VillageImprovementBuildTimes.DaysToAdd = DefineFields(newString, 59)
               Tweaks.VillageImprovementBuildTimes.EngiNumToSubtractFrom = DefineFields(newString, 41)
               Tweaks.VillageImprovementBuildTimes.EngiNumDivider = DefineFields(newString, 50)
            Else
               panVillageImprovements.numBuildSpeed.Enabled = False
               panVillageImprovements.numDaysAdded.Enabled = False
               panVillageImprovements.numEngiEffect.Enabled = False
               panVillageImprovements.numEngiSkillLevel.Enabled = False
            End If
         ElseIf InStr(newString, "menu_village ") > 0 Then
            ' Without Warband the record needs 470 fields, with bandit values at 240 and 244 and
            ' farmer values at 248 and 249. With Warband it needs 523, and each of those positions
            ' is 49 higher (289, 293, 297, 298).
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               expectedFieldCount = 470
               Tweaks.BanditInfestations.BanditsMultiplierField = 240
               Tweaks.BanditInfestations.BanditsDividerField = 244
               Tweaks.BanditInfestations.FarmersMinField = 248
               Tweaks.BanditInfestations.FarmersMaxField = 249
            Else
               expectedFieldCount = 523
               Tweaks.BanditInfestations.BanditsMultiplierField = 289
               Tweaks.BanditInfestations.BanditsDividerField = 293
               Tweaks.BanditInfestations.FarmersMinField = 297
               Tweaks.BanditInfestations.FarmersMaxField = 298
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panQuestsVillage.chkAddMeetToMenu.Enabled = True
               panBanditInfestations.numBanditsMultiplier.Enabled = True
               panBanditInfestations.numFarmersMax.Enabled = True
               panBanditInfestations.numFarmersMin.Enabled = True
               If Not warbandModule Then
                  ' AddMeetToMenu is read at the position equal to the expected count (470 here,
                  ' 523 below). The text assigned next is what the following line is later
                  ' searched for.
                  Tweaks.QuestRepeatTimersVillage.AddMeetToMenu = DefineFields(newString, 470)
                  Tweaks.QuestRepeatTimersVillage.AddMeetToMenuText = " mno_village_elder_meeting  3 2147484189 3 144115188075856056 35 2 2147484189 3 144115188075856056 35 1 2147484209 3 144115188075856056 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063394 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856056 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0 . "
               Else
                  Tweaks.QuestRepeatTimersVillage.AddMeetToMenu = DefineFields(newString, 523)
                  Tweaks.QuestRepeatTimersVillage.AddMeetToMenuText = " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063515 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
               End If
               Tweaks.BanditInfestations.BanditsMultiplier = DefineFields(newString, Tweaks.BanditInfestations.BanditsMultiplierField)
               Tweaks.BanditInfestations.BanditsDivider = DefineFields(newString, Tweaks.BanditInfestations.BanditsDividerField)
               Tweaks.BanditInfestations.FarmersMin = DefineFields(newString, Tweaks.BanditInfestations.FarmersMinField)
               Tweaks.BanditInfestations.FarmersMax = DefineFields(newString, Tweaks.BanditInfestations.FarmersMaxField)
               ' If the village quest is already in the menu (highly unlikely), mark it as added. 
               newString = SkipLines(mySr, 0)
               ' The whole stored text, spaces included, must appear in the next line for a match.
               ' The flag is only ever set to True here and never cleared, so a True from an
               ' earlier call stays.
               If InStr(newString, Tweaks.QuestRepeatTimersVillage.AddMeetToMenuText) > 0 Then Tweaks.QuestRepeatTimersVillage.AddMeetToMenuAdded = True
            End If
         ElseIf InStr(newString, "menu_town ") > 0 Then
            ' This needs 446 fields, or 567 with Warband. As in the village branch, AddMeetToMenu
            ' is read at the position equal to that count, and the following line is then searched
            ' for the meeting text.
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               expectedFieldCount = 446
            Else
               expectedFieldCount = 567
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panQuestsMayor.chkAddMeetToMenu.Enabled = True
               If Not warbandModule Then
                  Tweaks.QuestsMayor.AddMeetToMenu = DefineFields(newString, 446)
                  Tweaks.QuestsMayor.AddMeetToMenuText = " mno_guild_master_meeting  1 541 3 144115188075856056 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063394 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856056 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
               Else
                  Tweaks.QuestsMayor.AddMeetToMenu = DefineFields(newString, 567)
                  Tweaks.QuestsMayor.AddMeetToMenuText = " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063515 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
               End If
               ' If the mayor's quest is already in the menu (highly unlikely), mark it as added. 
               newString = SkipLines(mySr, 0)
               If InStr(newString, Tweaks.QuestsMayor.AddMeetToMenuText) > 0 Then Tweaks.QuestsMayor.AddMeetToMenuAdded = True
            End If
         ElseIf InStr(newString, "menu_permanent_damage ") > 0 Then
            ' Both arms are identical: 109 fields and the flag at position 106.
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               expectedFieldCount = 109
               Tweaks.Misc.DisableStatLossFlagField = 106
            Else
               expectedFieldCount = 109
               Tweaks.Misc.DisableStatLossFlagField = 106
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panMisc.chkDisableStatLoss.Enabled = True
               Tweaks.Misc.DisableStatLossFlag = DefineFields(newString, Tweaks.Misc.DisableStatLossFlagField)
            Else
               panMisc.chkDisableStatLoss.Enabled = False
            End If
         ElseIf InStr(newString, "menu_construct_ladders ") > 0 Then
            ' The text value comes from position 34 of the matched line. The divider comes from
            ' position 28 of the next string. The text read must happen before SkipLines, because
            ' SkipLines replaces newString.
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               expectedFieldCount = 57
               Tweaks.Sieges.LadderDividerField = 28
               Tweaks.Sieges.LadderDividerTextField = 34
            Else
               expectedFieldCount = 57
               Tweaks.Sieges.LadderDividerField = 28
               Tweaks.Sieges.LadderDividerTextField = 34
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panSieges.numEngiSkill.Enabled = True
               panSieges.numLadderDivider.Enabled = True
               Tweaks.Sieges.LadderDividerText = DefineFields(newString, Tweaks.Sieges.LadderDividerTextField)
               newString = SkipLines(mySr, 0)
               Tweaks.Sieges.LadderDivider = DefineFields(newString, Tweaks.Sieges.LadderDividerField)
            Else
               panSieges.numEngiSkill.Enabled = False
               panSieges.numLadderDivider.Enabled = False
            End If
         ElseIf InStr(newString, "menu_construct_siege_tower ") > 0 Then
            ' Same pattern as the ladders record: 53 fields, with the text at 30 on the matched
            ' line and the multiplier at 24 on the string SkipLines returns.
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               expectedFieldCount = 53
               Tweaks.Sieges.SiegeTowerMultiplierField = 24
               Tweaks.Sieges.SiegeTowerMultiplierTextField = 30
            Else
               expectedFieldCount = 53
               Tweaks.Sieges.SiegeTowerMultiplierField = 24
               Tweaks.Sieges.SiegeTowerMultiplierTextField = 30
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panSieges.numSiegeTowerMultiplier.Enabled = True
               Tweaks.Sieges.SiegeTowerMultiplierText = DefineFields(newString, Tweaks.Sieges.SiegeTowerMultiplierTextField)
               newString = SkipLines(mySr, 0)
               Tweaks.Sieges.SiegeTowerMultiplier = DefineFields(newString, Tweaks.Sieges.SiegeTowerMultiplierField)
            Else
               panSieges.numSiegeTowerMultiplier.Enabled = False
            End If
         ElseIf InStr(newString, "mno_begin_adventuring ") > 0 Then
            ' This record has a long layout of 1525 fields in both variants, and a single value is
            ' read at position 136.
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               Tweaks.HonorOther.SelectNobleBackgroundField = 136
               expectedFieldCount = 1525
            Else
               Tweaks.HonorOther.SelectNobleBackgroundField = 136
               expectedFieldCount = 1525
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panHonorOther.numSelectNobleBackground.Enabled = True
               Tweaks.HonorOther.SelectNobleBackground = DefineFields(newString, Tweaks.HonorOther.SelectNobleBackgroundField)
            Else
               panHonorOther.numSelectNobleBackground.Enabled = False
            End If
         ElseIf InStr(newString, "menu_village_infestation_removed ") > 0 Then
            ' The count check and the read both use the string after the matched line.
            newString = SkipLines(mySr, 0)
            Dim expectedFieldCount As Integer
            ' Outside Warband the expected count and the position are both 0, so the control is
            ' enabled only when the returned count is 0. With Warband the count must be 36 and the
            ' value is read at 32.
            If Not warbandModule Then
               Tweaks.HonorQuests.DefeatBandits1Field = 0
               expectedFieldCount = 0
            Else
               Tweaks.HonorQuests.DefeatBandits1Field = 32
               expectedFieldCount = 36
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panHonorQuests.numDefeatBandits1.Enabled = True
               Tweaks.HonorQuests.DefeatBandits1 = DefineFields(newString, Tweaks.HonorQuests.DefeatBandits1Field)
            Else
               panHonorQuests.numDefeatBandits1.Enabled = False
            End If
         ElseIf InStr(newString, "menu_train_peasants_against_bandits_success ") > 0 Then
            ' The count check and read use the next string: 35 fields, value at 32, the same in
            ' both variants.
            newString = SkipLines(mySr, 0)
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               Tweaks.HonorQuests.DefeatBandits2Field = 32
               expectedFieldCount = 35
            Else
               Tweaks.HonorQuests.DefeatBandits2Field = 32
               expectedFieldCount = 35
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panHonorQuests.numDefeatBandits2.Enabled = True
               Tweaks.HonorQuests.DefeatBandits2 = DefineFields(newString, Tweaks.HonorQuests.DefeatBandits2Field)
            Else
               panHonorQuests.numDefeatBandits2.Enabled = False
            End If
         ElseIf InStr(newString, "menu_enemy_offer_ransom_for_prisoner ") > 0 Then
            ' This uses the next string as well: 40 fields, value at 33 in both variants.
            newString = SkipLines(mySr, 0)
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               Tweaks.HonorOther.RejectRansomField = 33
               expectedFieldCount = 40
            Else
               Tweaks.HonorOther.RejectRansomField = 33
               expectedFieldCount = 40
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panHonorOther.numRejectRansom.Enabled = True
               Tweaks.HonorOther.RejectRansom = DefineFields(newString, Tweaks.HonorOther.RejectRansomField)
            Else
               panHonorOther.numRejectRansom.Enabled = False
            End If
         ElseIf InStr(newString, "menu_oath_fulfilled ") > 0 Then
            ' This uses the next string: 35 fields, contract length at 21 in both variants.
            newString = SkipLines(mySr, 0)
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               Tweaks.Misc.MercenaryContractLengthRenewField = 21
               expectedFieldCount = 35
            Else
               Tweaks.Misc.MercenaryContractLengthRenewField = 21
               expectedFieldCount = 35
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panMisc.numMercenaryContractLengthRenew.Enabled = True
               Tweaks.Misc.MercenaryContractLengthRenew = DefineFields(newString, Tweaks.Misc.MercenaryContractLengthRenewField)
            Else
               panMisc.numMercenaryContractLengthRenew.Enabled = False
            End If
         ElseIf InStr(newString, "menu_camp_recruit_prisoners ") > 0 Then
            ' This branch has no Else, so on a mismatch numModifier's Enabled state is left as it
            ' was rather than disabled. It needs 211 fields with the modifier at 54.
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               Tweaks.RecruitPrisoners.ModifierField = 54
               expectedFieldCount = 211
            Else
               Tweaks.RecruitPrisoners.ModifierField = 54
               expectedFieldCount = 211
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panRecruitPrisoners.numModifier.Enabled = True
               Tweaks.RecruitPrisoners.Modifier = DefineFields(newString, Tweaks.RecruitPrisoners.ModifierField)
            End If
         ElseIf InStr(newString, "mno_camp_recruit_prisoners ") > 0 Then
            ' The trailing space keeps this id from matching the "_accept" record, which has its
            ' own branch below. This needs 78 fields, or 100 with Warband, with the interval at 12
            ' in both variants. With no Else, a mismatch leaves the control unchanged.
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               Tweaks.RecruitPrisoners.RecruitIntervalField = 12
               expectedFieldCount = 78
            Else
               Tweaks.RecruitPrisoners.RecruitIntervalField = 12
               expectedFieldCount = 100
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panRecruitPrisoners.numRecruitInterval.Enabled = True
               Tweaks.RecruitPrisoners.RecruitInterval = DefineFields(newString, Tweaks.RecruitPrisoners.RecruitIntervalField)
            End If
         ElseIf InStr(newString, "mno_camp_recruit_prisoners_accept ") > 0 Then
            ' This needs 62 fields with the value at 21 in both variants; a mismatch leaves the
            ' control unchanged.
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               Tweaks.RecruitPrisoners.MoraleLostField = 21
               expectedFieldCount = 62
            Else
               Tweaks.RecruitPrisoners.MoraleLostField = 21
               expectedFieldCount = 62
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panRecruitPrisoners.numMoraleLost.Enabled = True
               Tweaks.RecruitPrisoners.MoraleLost = DefineFields(newString, Tweaks.RecruitPrisoners.MoraleLostField)
            End If
         ElseIf InStr(newString, "menu_castle_taken ") > 0 Then
            ' Without Warband this needs 125 fields with the value at 35; with Warband it needs
            ' 160 with the value at 55. A mismatch leaves the control unchanged.
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               Tweaks.ProsperityGeneral.ConqueredPlayerInvolvedField = 35
               expectedFieldCount = 125
            Else
               Tweaks.ProsperityGeneral.ConqueredPlayerInvolvedField = 55
               expectedFieldCount = 160
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panProsperityGeneral.numConqueredPlayerInvolved.Enabled = True
               Tweaks.ProsperityGeneral.ConqueredPlayerInvolved = DefineFields(newString, Tweaks.ProsperityGeneral.ConqueredPlayerInvolvedField)
            End If
         ElseIf InStr(newString, "menu_requested_castle_granted_to_another ") > 0 Then
            ' Both position fields are set to 34 in both variants, and only the first is used for
            ' reading here. The expected count is 35, or 43 with Warband.
            Dim expectedFieldCount As Integer
            If Not warbandModule Then
               Tweaks.HowFiefsAreAwarded.NotAwardedCompensationField = 34
               Tweaks.HowFiefsAreAwarded.NotAwardedCompensationField2 = 34
               expectedFieldCount = 35
            Else
               Tweaks.HowFiefsAreAwarded.NotAwardedCompensationField = 34
               Tweaks.HowFiefsAreAwarded.NotAwardedCompensationField2 = 34
               expectedFieldCount = 43
            End If
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               panHowFiefsAreAwarded.numNotAwardedCompensation.Enabled = True
               Tweaks.HowFiefsAreAwarded.NotAwardedCompensation = DefineFields(newString, Tweaks.HowFiefsAreAwarded.NotAwardedCompensationField)
            End If
         End If
      Loop
      ' The close is reached only if the loop finishes without an exception.
      mySr.Close()
   End Sub
   ''' <summary>
   ''' Makes one pass over troops.txt looking only for the cattle troop record, in the same
   ''' read-then-match loop used for menus.txt.
   ''' </summary>
   Public Sub GetTROOPSValues()
      Dim mySr As StreamReader = File.OpenText(modulePath & "\troops.txt")
      Dim newString As String
      newString = mySr.ReadLine()
      Do While Not (newString Is Nothing)
         newString = mySr.ReadLine()
         ' InStr on the Nothing returned at end of file gives 0, so the last pass matches nothing
         ' and the loop ends.
         If InStr(newString, "trp_cattle ") > 0 Then
            ' CATTLE MOVE SPEED
            Tweaks.CattleMoveSpeed.MoveSpeed = DefineFields(newString, 4)
            ' MoveSpeed has already been taken from position 4 of the matched line, before any
            ' count check, so it is set even when the check below fails. The string SkipLines
            ' returns for 3 then replaces newString for the remaining reads.
            newString = SkipLines(mySr, 3)
            Dim expectedFieldCount As Integer = 6
            ' The later line must have 6 fields; riding and path-finding skills are read at
            ' positions 2 and 4.
            Dim fieldCount As Integer = Convert.ToInt32(DefineFields(newString, 9999))
            If fieldCount = expectedFieldCount Then
               ' With Warband and a matching count, nothing is read and the checkbox keeps its
               ' previous Enabled state; only a mismatch disables it.
               If Not warbandModule Then
                  panCattle.chkCattleMoveSpeed.Enabled = True
                  Tweaks.CattleMoveSpeed.RidingSkill = DefineFields(newString, 2)
                  Tweaks.CattleMoveSpeed.PathFindingSkill = DefineFields(newString, 4)
               End If
            Else
               panCattle.chkCattleMoveSpeed.Enabled = False
            End If
         End If
      Loop
      ' As in GetMENUValues, the reader is closed only after the loop ends normally.
      mySr.Close()
   End Sub
#End Region
End Class
