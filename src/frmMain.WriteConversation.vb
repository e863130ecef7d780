Partial Public Class frmMain

    ''' <summary>
    ''' Rewrites conversation.txt into conversationTEMP.txt in modulePath, one line at a time. A
    ''' line whose dialogue id matches a branch below gets values replaced through UpdateFields.
    ''' Every other line is copied unchanged. Each replacement runs only while its control is
    ''' Enabled, so a disabled control leaves that value exactly as it was in the file. Numbers are
    ''' written with Format(Value, "0"), which drops decimals and rounds: 25 gives "25", 12.6 gives
    ''' "13" and -3 gives "-3".
    ''' </summary>
    Public Sub CreateCONVERSATION()
        ' line is the only buffer. Each pass reads into it, and the matching branch may replace
        ' fields in it or swap it for an inserted or following entry. The single write near the
        ' end of the loop then outputs whatever it holds.
        Dim line As String

        ' The reader is opened before the writer, and both are closed only after the loop, so the
        ' two files stay open together for the whole rewrite.
        Dim fileRead As System.IO.StreamReader
        ' OpenText throws if conversation.txt is not in modulePath, and this happens before the
        ' TEMP file is created.
        fileRead = System.IO.File.OpenText(modulePath & "\conversation.txt")
        ' This constructor overwrites any conversationTEMP.txt left from an earlier run rather
        ' than appending to it, and it writes UTF-8 without a byte order mark.
        Dim fileWrite As New System.IO.StreamWriter(modulePath & "\conversationTEMP.txt")
        ' The first line is copied as read and is never tested against the dialogue ids.
        line = fileRead.ReadLine
        ' On an empty conversation.txt, ReadLine gives Nothing. WriteLine then writes just a line
        ' break, and the loop below is skipped because its test already sees Nothing.
        fileWrite.WriteLine(line)

        ' The test looks at the line handled in the previous pass, and the body reads the next
        ' line first. So the pass that receives Nothing from ReadLine still runs once before the
        ' loop ends. InStr gives 0 for Nothing, so no branch matches in that pass.
        While Not line Is Nothing

            ' A pass consumes one input line here, or two when the ransom broker branch skips an
            ' entry. It writes one output line, or two when the insertion branches add an entry.
            line = fileRead.ReadLine
            ' Each search key ends with a space so that it matches only the whole id. For example,
            ' "pre_talk.1 " cannot match an id such as "pre_talk.10", and
            ' "dlga_mayor_begin:close_window " does not match "dlga_mayor_begin:close_window.1 ".
            ' Only the first matching branch of this chain runs for a line. Keep the trailing
            ' space when adding a key.
            If InStr(line, "dlga_village_elder_request_mission_ask:village_elder_pretalk.1 ") > 0 Then
                ' Writes 2 when the box is checked and 1 when it is not, but only while the box is
                ' Enabled.
                If panQuestsVillage.chkEldersRepeat.Enabled Then
                    ' Checked is read only inside the Enabled test, so a disabled box leaves field
                    ' 9 alone whatever its checked state.
                    If panQuestsVillage.chkEldersRepeat.Checked Then
                        ' Field 1 is the dialogue id itself, so position 9 is the eighth
                        ' space-separated value after it. Every literal position in this chain
                        ' must not exceed the entry's field count: when the entry is shorter,
                        ' UpdateFields returns that count as text instead of a line, and that text
                        ' becomes line.
                        line = UpdateFields(line, 9, "2")
                    Else
                        ' Unchecked gives 1 here, not 0. The companion entry further down uses the
                        ' 1 and 0 pair instead.
                        line = UpdateFields(line, 9, "1")
                    End If
                End If

            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.1 ") > 0 Then
                ' The number passed to UpdateFields is a position fixed for this dialogue id. A
                ' position that does not fit the entry's layout changes a different value in that
                ' entry.
                If panArena.numMeleeToDefeat1.Enabled Then line = UpdateFields(line, 12, Format(panArena.numMeleeToDefeat1.Value, "0"))

            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.2 ") > 0 Then
                ' numMeleeReward1 is also written at position 12 of both training reward entries
                ' further down, so this one control value lands in three places in the file.
                If panArena.numMeleeReward1.Enabled Then
                    ' One reward control fills two positions of this entry, 28 and 20.
                    ' numMeleeToDefeat2 is checked separately, so either can be enabled without
                    ' the other.
                    line = UpdateFields(line, 28, Format(panArena.numMeleeReward1.Value, "0"))
                    ' Format with "0" yields only digits and perhaps a minus sign, never a space.
                    ' So each replacement keeps the entry's field count, the write at 28 does not
                    ' shift position 20, and the order of these two calls does not change the
                    ' result.
                    line = UpdateFields(line, 20, Format(panArena.numMeleeReward1.Value, "0"))
                End If
                ' In this series pre_talk.N takes the reward of tier N - 1 and the count of tier
                ' N. Here pre_talk.2 gets numMeleeReward1 and numMeleeToDefeat2; pre_talk.4 gets
                ' numMeleeReward3 and numMeleeToDefeat4.
                If panArena.numMeleeToDefeat2.Enabled Then line = UpdateFields(line, 12, Format(panArena.numMeleeToDefeat2.Value, "0"))

            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.3 ") > 0 Then
                ' In this entry the tier 2 reward sits at 32 instead of 28, while its second copy
                ' stays at 20.
                If panArena.numMeleeReward2.Enabled Then
                    line = UpdateFields(line, 32, Format(panArena.numMeleeReward2.Value, "0"))
                    line = UpdateFields(line, 20, Format(panArena.numMeleeReward2.Value, "0"))
                End If
                ' The count keeps position 12, as in pre_talk.1, pre_talk.2 and pre_talk.4.
                If panArena.numMeleeToDefeat3.Enabled Then line = UpdateFields(line, 12, Format(panArena.numMeleeToDefeat3.Value, "0"))

            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.4 ") > 0 Then
                ' pre_talk.4 returns to the 28 and 20 layout of pre_talk.2 for its reward.
                If panArena.numMeleeReward3.Enabled Then
                    line = UpdateFields(line, 28, Format(panArena.numMeleeReward3.Value, "0"))
                    line = UpdateFields(line, 20, Format(panArena.numMeleeReward3.Value, "0"))
                End If
                ' numMeleeToDefeat4 is the last count written in this series; the two entries
                ' after it take rewards only.
                If panArena.numMeleeToDefeat4.Enabled Then line = UpdateFields(line, 12, Format(panArena.numMeleeToDefeat4.Value, "0"))

            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.5 ") > 0 Then
                ' The tier 4 reward arrives one entry after the tier 4 count, following the N - 1
                ' pattern of the series.
                If panArena.numMeleeReward4.Enabled Then
                    ' This entry and pre_talk.6 carry no count to defeat, and the reward positions
                    ' move down to 24 and 16 here and to 16 and 8 in pre_talk.6.
                    line = UpdateFields(line, 24, Format(panArena.numMeleeReward4.Value, "0"))
                    line = UpdateFields(line, 16, Format(panArena.numMeleeReward4.Value, "0"))
                End If

            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.6 ") > 0 Then
                ' The tier 5 reward closes the series. numMeleeReward5 also lands at position 40
                ' of both training entries below.
                If panArena.numMeleeReward5.Enabled Then
                    line = UpdateFields(line, 16, Format(panArena.numMeleeReward5.Value, "0"))
                    line = UpdateFields(line, 8, Format(panArena.numMeleeReward5.Value, "0"))
                End If

            ElseIf InStr(line, "dlga_arena_training_melee_intro_reward:arena_training_melee_intro_2 ") > 0 Then
                ' This entry and explain_reward below take all five rewards and four counts at
                ' identical positions, each control checked on its own. There is no
                ' numMeleeToDefeat5, so the last tier gets only its reward, at position 40.
                If panArena.numMeleeReward1.Enabled Then line = UpdateFields(line, 12, Format(panArena.numMeleeReward1.Value, "0"))
                ' For tiers 1 to 4, the count is at 8n and the reward at 8n + 4. Tier 1 uses 8 and
                ' 12, and tier 3 uses 24 and 28. The tier 5 reward is at 40, which is 8 × 5.
                If panArena.numMeleeToDefeat1.Enabled Then line = UpdateFields(line, 8, Format(panArena.numMeleeToDefeat1.Value, "0"))
                If panArena.numMeleeReward2.Enabled Then line = UpdateFields(line, 20, Format(panArena.numMeleeReward2.Value, "0"))
                ' Within each tier the reward is written before the count. Because neither value
                ' contains a space, the two writes do not disturb each other's position.
                If panArena.numMeleeToDefeat2.Enabled Then line = UpdateFields(line, 16, Format(panArena.numMeleeToDefeat2.Value, "0"))
                If panArena.numMeleeReward3.Enabled Then line = UpdateFields(line, 28, Format(panArena.numMeleeReward3.Value, "0"))
                If panArena.numMeleeToDefeat3.Enabled Then line = UpdateFields(line, 24, Format(panArena.numMeleeToDefeat3.Value, "0"))
                If panArena.numMeleeReward4.Enabled Then line = UpdateFields(line, 36, Format(panArena.numMeleeReward4.Value, "0"))
                If panArena.numMeleeToDefeat4.Enabled Then line = UpdateFields(line, 32, Format(panArena.numMeleeToDefeat4.Value, "0"))
                ' Position 40 needs an entry with at least 40 fields, the deepest arena position
                ' in this method.
                If panArena.numMeleeReward5.Enabled Then line = UpdateFields(line, 40, Format(panArena.numMeleeReward5.Value, "0"))

            ElseIf InStr(line, "dlga_arena_training_melee_explain_reward:arena_master_melee_pretalk ") > 0 Then
                ' Same positions as training_melee_intro_reward above; a change to one list
                ' applies to the other as well.
                If panArena.numMeleeReward1.Enabled Then line = UpdateFields(line, 12, Format(panArena.numMeleeReward1.Value, "0"))
                ' Keep these calls in step with the intro_2 branch, position for position, so that
                ' both entries carry the same tier values.
                If panArena.numMeleeToDefeat1.Enabled Then line = UpdateFields(line, 8, Format(panArena.numMeleeToDefeat1.Value, "0"))
                If panArena.numMeleeReward2.Enabled Then line = UpdateFields(line, 20, Format(panArena.numMeleeReward2.Value, "0"))
                If panArena.numMeleeToDefeat2.Enabled Then line = UpdateFields(line, 16, Format(panArena.numMeleeToDefeat2.Value, "0"))
                If panArena.numMeleeReward3.Enabled Then line = UpdateFields(line, 28, Format(panArena.numMeleeReward3.Value, "0"))
                If panArena.numMeleeToDefeat3.Enabled Then line = UpdateFields(line, 24, Format(panArena.numMeleeToDefeat3.Value, "0"))
                If panArena.numMeleeReward4.Enabled Then line = UpdateFields(line, 36, Format(panArena.numMeleeReward4.Value, "0"))
                If panArena.numMeleeToDefeat4.Enabled Then line = UpdateFields(line, 32, Format(panArena.numMeleeToDefeat4.Value, "0"))
                If panArena.numMeleeReward5.Enabled Then line = UpdateFields(line, 40, Format(panArena.numMeleeReward5.Value, "0"))

            ElseIf InStr(line, "dlga_tavernkeeper_buy_drinks_2:tavernkeeper_pretalk ") > 0 And Not warbandModule Then
                ' Only when warbandModule is False: the ransom broker entry is inserted directly
                ' after this line. It is inserted only while the box is checked and
                ' Tweaks.Prisoners.TavernKeepersBuyPrisoners is still False.
                If panPrisoners.chkTavernKeepersBuyPrisoners.Checked And Not Tweaks.Prisoners.TavernKeepersBuyPrisoners Then
                    ' The anchor line is written here. line then becomes the new entry, so the
                    ' single write at the end of the loop places it right after the anchor.
                    fileWrite.WriteLine(line)
                    ' The inserted text is written verbatim; its numbers are not taken from any
                    ' control.
                    line = "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 610  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  626  0 "
                    ' Setting the flag stops a second copy from being added later in this run, and
                    ' in any later run while the flag stays True.
                    Tweaks.Prisoners.TavernKeepersBuyPrisoners = True
                End If
            ElseIf InStr(line, "dlga_tavernkeeper_job_result_2:close_window ") > 0 And warbandModule Then
                ' With warbandModule True, the anchor is the tavernkeeper job result entry instead
                ' of buy_drinks_2. Each anchor condition also tests warbandModule, so the other
                ' mode's anchor falls through to the keys below and is copied unchanged unless one
                ' of them matches.
                If panPrisoners.chkTavernKeepersBuyPrisoners.Checked And Not Tweaks.Prisoners.TavernKeepersBuyPrisoners Then
                    ' The anchor is written as read and gets no replacements in this pass.
                    fileWrite.WriteLine(line)
                    ' This entry differs from the other mode's copy in two numbers and in the
                    ' NO_VOICEOVER token at its end. When counting fields the double spaces
                    ' collapse, so 69631 is field 2, 952 is field 3 and the 2 after the double
                    ' space is field 4.
                    line = "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 952  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  972  0 NO_VOICEOVER "
                    ' Both modes share this flag, so an entry inserted in either mode blocks
                    ' further insertion in both until the removal branch clears it.
                    Tweaks.Prisoners.TavernKeepersBuyPrisoners = True
                End If
            ElseIf InStr(line, "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners ") > 0 Then
                ' When the box is checked this branch does nothing, and an entry already in the
                ' file is copied as read. If the entry is the last line, the skip read returns
                ' Nothing, the final write is skipped and the loop ends.
                If Not panPrisoners.chkTavernKeepersBuyPrisoners.Checked Then 'don't add ransom broker
                    ' Reading the next line here discards the ransom broker entry. The following
                    ' line takes its place and is written at the end of this pass without being
                    ' tested against any key, so it gets no replacements even if it matches one.
                    line = fileRead.ReadLine 'skip one line
                    ' Cleared so that checking the box again on a later run inserts the entry
                    ' anew.
                    Tweaks.Prisoners.TavernKeepersBuyPrisoners = False
                End If

            ElseIf InStr(line, "dlga_companion_quitting_response:companion_quitting_no ") > 0 Then
                ' Writes 1 when checked and 0 when not, and only while the box is Enabled.
                If panPartySize.chkPreventCompanionsLeaving.Enabled Then
                    ' Like the elder box, this box is read only under its own Enabled test. It
                    ' writes its 1 or 0 at position 8.
                    If panPartySize.chkPreventCompanionsLeaving.Checked Then
                        line = UpdateFields(line, 8, "1")
                    Else
                        line = UpdateFields(line, 8, "0")
                    End If
                End If

            ElseIf InStr(line, "dlga_village_elder_deliver_grain_mission_accept:close_window ") > 0 Then
                ' Accept entries ending in close_window often take their value at 16, but not all
                ' do (17, 18, 37, 41 and 44 appear further down). Each position belongs to its own
                ' id and cannot be copied from a neighbour.
                If panReputationVillage.numDeliverGrainAccept.Enabled Then line = UpdateFields(line, 16, Format(panReputationVillage.numDeliverGrainAccept.Value, "0"))

            ElseIf InStr(line, "dlga_village_elder_deliver_grain_thank:village_elder_deliver_grain_thank_2 ") > 0 Then
                ' The two values on this line are written in order, success at 34 first. If the
                ' Tweaks position were also 34, the second call would overwrite the first.
                If panReputationVillage.numDeliverGrainSuccess.Enabled Then line = UpdateFields(line, 34, Format(panReputationVillage.numDeliverGrainSuccess.Value, "0"))
                ' Positions read from Tweaks are not literals and can vary between runs. This
                ' method only reads them, so they must already fit this entry's layout when it
                ' runs.
                If panProsperityVillage.numCompleteDeliverGrain.Enabled Then line = UpdateFields(line, Tweaks.ProsperityVillage.CompleteDeliverGrainField, Format(panProsperityVillage.numCompleteDeliverGrain.Value, "0"))

            ElseIf InStr(line, "dlga_village_elder_deliver_cattle_mission_accept:close_window ") > 0 Then
                ' This uses the same position 16 as the grain accept entry above, in a different
                ' entry.
                If panReputationVillage.numDeliverCattleAccept.Enabled Then line = UpdateFields(line, 16, Format(panReputationVillage.numDeliverCattleAccept.Value, "0"))

            ElseIf InStr(line, "dlga_start:village_elder_deliver_cattle_thank ") > 0 Then
                ' Cattle thank takes its success value at 40, where grain thank uses 34. The
                ' Tweaks position written after it follows the same order as for grain.
                If panReputationVillage.numDeliverCattleSuccess.Enabled Then line = UpdateFields(line, 40, Format(panReputationVillage.numDeliverCattleSuccess.Value, "0"))
                If panProsperityVillage.numCompleteDeliverCattle.Enabled Then line = UpdateFields(line, Tweaks.ProsperityVillage.CompleteDeliverCattleField, Format(panProsperityVillage.numCompleteDeliverCattle.Value, "0"))

            ElseIf InStr(line, "dlga_village_elder_train_peasants_against_bandits_mission_accept:close_window ") > 0 Then
                ' Only the accept value is written for this mission; none of the keys in this
                ' chain names a success entry for it.
                If panReputationVillage.numTrainPeasantsAccept.Enabled Then line = UpdateFields(line, 16, Format(panReputationVillage.numTrainPeasantsAccept.Value, "0"))

            ElseIf InStr(line, "dlga_tavernkeeper_deliver_wine:tavernkeeper_pretalk ") > 0 Then
                ' Position 75 lies far into the entry, so this id's entry must hold at least 75
                ' fields.
                If panReputationTown.numDeliverWineSuccess.Enabled Then line = UpdateFields(line, 75, Format(panReputationTown.numDeliverWineSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_mayor_begin:lord_deal_with_night_bandits_completed ") > 0 Then
                ' Several keys share the dlga_mayor_begin prefix. The part after the colon, with
                ' its trailing space, picks out this one.
                If panReputationTown.numNightBanditsSuccess.Enabled Then line = UpdateFields(line, 31, Format(panReputationTown.numNightBanditsSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_mayor_looters_quest_destroyed_2:close_window ") > 0 Then
                If panReputationTown.numLootersSuccess.Enabled Then line = UpdateFields(line, 42, Format(panReputationTown.numLootersSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_mayor_begin:mayor_friendly_pretalk ") > 0 Then
                ' Only the first matching key in the chain runs. So the order of keys matters only
                ' for a line that contains two of them, and the trailing spaces keep these mayor
                ' keys from overlapping.
                If panReputationTown.numTroublesomeBanditsSuccess.Enabled Then line = UpdateFields(line, 44, Format(panReputationTown.numTroublesomeBanditsSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_mayor_begin:close_window ") > 0 Then
                ' Only the trailing space in the key keeps this branch apart from close_window.1
                ' below.
                If panReputationTown.numMoveCattleSuccess.Enabled Then line = UpdateFields(line, 46, Format(panReputationTown.numMoveCattleSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_mayor_begin:close_window.1 ") > 0 Then
                ' Kidnapped girl success sits at 59 in this entry. Swapping this key with
                ' close_window above would not change matching, since the trailing spaces already
                ' keep the two apart.
                If panReputationTown.numKidnappedGirlSuccess.Enabled Then line = UpdateFields(line, 59, Format(panReputationTown.numKidnappedGirlSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_start:close_window.36 ") > 0 Then
                ' With its trailing space, this key cannot match close_window.3 or
                ' close_window.360 of dlga_start.
                If panReputationTown.numEscortCaravanSuccess.Enabled Then line = UpdateFields(line, 77, Format(panReputationTown.numEscortCaravanSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_tavernkeeper_buy_drinks_end:tavernkeeper_pretalk ") > 0 Then
                ' Position 16 here belongs to buy_drinks_end. It has nothing to do with the
                ' buy_drinks_2 anchor above, which serves only as an insertion point.
                If panReputationTown.numBuyDrinks.Enabled Then line = UpdateFields(line, 16, Format(panReputationTown.numBuyDrinks.Value, "0"))

            ElseIf InStr(line, "dlga_lord_persuade_lords_to_make_peace_pay:close_window ") > 0 Then
                ' Paying and not paying for peace are separate ids with separate controls, at 22
                ' and 16.
                If panReputationTown.numBringPeaceAcceptMoney.Enabled Then line = UpdateFields(line, 22, Format(panReputationTown.numBringPeaceAcceptMoney.Value, "0"))

            ElseIf InStr(line, "dlga_lord_persuade_lords_to_make_peace_no_pay:close_window ") > 0 Then
                If panReputationTown.numBringPeaceDeclineMoney.Enabled Then line = UpdateFields(line, 16, Format(panReputationTown.numBringPeaceDeclineMoney.Value, "0"))
                ' The same line can take two values, one at a literal position and one at a
                ' position from Tweaks. The two are checked and written independently.
                If panHonorQuests.numMakePeace.Enabled Then line = UpdateFields(line, Tweaks.HonorQuests.MakePeaceField, Format(panHonorQuests.numMakePeace.Value, "0"))

            ElseIf InStr(line, "dlga_start:lady_escort_lady_succeeded ") > 0 Then
                If panReputationLady.numEscortLadySuccess.Enabled Then line = UpdateFields(line, 46, Format(panReputationLady.numEscortLadySuccess.Value, "0"))

            ElseIf InStr(line, "dlga_start:lady_generic_mission_succeeded ") > 0 Then
                If panReputationLady.numRescueLordSuccess.Enabled Then line = UpdateFields(line, 42, Format(panReputationLady.numRescueLordSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_start:rescue_prisoner_succeed_1 ") > 0 Or InStr(line, "dlga_start:rescue_prisoner_succeed_2 ") > 0 Then
                ' Or covers both rescue_prisoner_succeed ids. numRescueLordSuccess also feeds
                ' lady_generic_mission_succeeded above at position 42, while these entries take it
                ' at 38.
                If panReputationLady.numRescueLordSuccess.Enabled Then line = UpdateFields(line, 38, Format(panReputationLady.numRescueLordSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_lady_quest_duel_for_lady_3_accepted:close_window ") > 0 Then
                ' Accepting and rejecting the duel are separate entries, with values at 28 and 17.
                If panReputationLady.numDuelAccept.Enabled Then line = UpdateFields(line, 28, Format(panReputationLady.numDuelAccept.Value, "0"))

            ElseIf InStr(line, "dlga_lady_quest_duel_for_lady_3_rejected:close_window ") > 0 Then
                If panReputationLady.numDuelReject.Enabled Then line = UpdateFields(line, 17, Format(panReputationLady.numDuelReject.Value, "0"))

            ElseIf InStr(line, "dlga_lady_qst_duel_for_lady_succeeded_2:lady_pretalk ") > 0 Then
                ' Duel success and duel failure both use position 12, each in its own pretalk
                ' entry.
                If panReputationLady.numDuelSuccess.Enabled Then line = UpdateFields(line, 12, Format(panReputationLady.numDuelSuccess.Value, "0")) 'duel success

            ElseIf InStr(line, "dlga_lady_qst_duel_for_lady_failed_2:lady_pretalk ") > 0 Then
                If panReputationLady.numDuelFailed.Enabled Then line = UpdateFields(line, 12, Format(panReputationLady.numDuelFailed.Value, "0")) 'duel failed

            ElseIf InStr(line, "dlga_lord_start:lord_pretalk ") > 0 Then
                ' The trailing space keeps this key from matching lord_start:lord_pretalk.1, which
                ' the deal with bandits failure branch handles further down.
                If panReputationLord1.numRaidCaravanSuccess.Enabled Then line = UpdateFields(line, 31, Format(panReputationLord1.numRaidCaravanSuccess.Value, "0"))
                If panHonorQuests.numCauseProvocation.Enabled Then line = UpdateFields(line, Tweaks.HonorQuests.CauseProvocationField, Format(panHonorQuests.numCauseProvocation.Value, "0"))

            ElseIf InStr(line, "dlga_quest_meet_spy_in_enemy_town_accepted:quest_meet_spy_in_enemy_town_accepted_response ") > 0 Then
                If panReputationLord1.numMeetSpyAccept.Enabled Then line = UpdateFields(line, 73, Format(panReputationLord1.numMeetSpyAccept.Value, "0"))

            ElseIf InStr(line, "dlga_quest_meet_spy_in_enemy_town_completed_2:lord_pretalk ") > 0 Then
                If panReputationLord1.numMeetSpySuccess.Enabled Then line = UpdateFields(line, 12, Format(panReputationLord1.numMeetSpySuccess.Value, "0"))

            ElseIf InStr(line, "dlga_lord_tell_mission_incriminate_commander_fin:lord_pretalk ") > 0 Then
                If panReputationLord1.numIncriminateCommanderAccept.Enabled Then line = UpdateFields(line, 32, Format(panReputationLord1.numIncriminateCommanderAccept.Value, "0"))

            ElseIf InStr(line, "dlga_lord_tell_mission_incriminate_commander_rejected:lord_pretalk ") > 0 Then
                ' Rejecting writes two values, reputation at 12 and then honor at a Tweaks
                ' position, each under its own Enabled test.
                If panReputationLord1.numIncriminateCommanderReject.Enabled Then line = UpdateFields(line, 12, Format(panReputationLord1.numIncriminateCommanderReject.Value, "0"))
                If panHonorQuests.numIncriminateReject.Enabled Then line = UpdateFields(line, Tweaks.HonorQuests.IncriminateRejectField, Format(panHonorQuests.numIncriminateReject.Value, "0"))

            ElseIf InStr(line, "dlga_lord_start:lord_generic_mission_completed.1 ") > 0 Then
                ' lord_generic_mission_completed.1 and .2 differ only by the digit before the
                ' trailing space. Entry .1 takes the incriminate values, and entry .2 takes the
                ' serfs value at 22.
                If panReputationLord1.numIncriminateCommanderSuccess.Enabled Then line = UpdateFields(line, 40, Format(panReputationLord1.numIncriminateCommanderSuccess.Value, "0"))
                If panHonorQuests.numIncriminateSuccess.Enabled Then line = UpdateFields(line, Tweaks.HonorQuests.IncriminateSuccessField, Format(panHonorQuests.numIncriminateSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_lord_start:close_window ") > 0 Then
                ' Only the trailing space keeps this key apart from lord_start:close_window.1,
                ' which takes the kill merchant value.
                If panReputationLord1.numIncriminateCommanderFailed.Enabled Then line = UpdateFields(line, 26, Format(panReputationLord1.numIncriminateCommanderFailed.Value, "0"))
                If panHonorQuests.numIncriminateRefuseSacrifice1.Enabled Then line = UpdateFields(line, Tweaks.HonorQuests.IncriminateRefuseSacrifice1Field, Format(panHonorQuests.numIncriminateRefuseSacrifice1.Value, "0"))

            ElseIf InStr(line, "dlga_lord_mission_deal_with_bandits_accepted:close_window ") > 0 Then
                If panReputationLord1.numDealWithBanditsAccept.Enabled Then line = UpdateFields(line, 18, Format(panReputationLord1.numDealWithBanditsAccept.Value, "0"))

            ElseIf InStr(line, "dlga_lord_start:lord_deal_with_bandits_completed ") > 0 Then
                ' Deal with bandits success and failure both use position 22, in different
                ' entries.
                If panReputationLord1.numDealWithBanditsSuccess.Enabled Then line = UpdateFields(line, 22, Format(panReputationLord1.numDealWithBanditsSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_lord_start:lord_pretalk.1 ") > 0 Then
                If panReputationLord1.numDealWithBanditsFailed.Enabled Then line = UpdateFields(line, 22, Format(panReputationLord1.numDealWithBanditsFailed.Value, "0"))

            ElseIf InStr(line, "dlga_lord_tell_mission_follow_spy_accepted:close_window ") > 0 Then
                If panReputationLord1.numFollowSpyAccept.Enabled Then line = UpdateFields(line, 32, Format(panReputationLord1.numFollowSpyAccept.Value, "0"))

            ElseIf InStr(line, "dlga_lord_start:lord_follow_spy_completed ") > 0 Then
                ' Capturing both is at 56, while the two half_completed entries take theirs at 51
                ' and the failure entry at 41.
                If panReputationLord1.numFollowSpyCaptureBoth.Enabled Then line = UpdateFields(line, 56, Format(panReputationLord1.numFollowSpyCaptureBoth.Value, "0"))

            ElseIf InStr(line, "dlga_lord_start:lord_follow_spy_half_completed ") > 0 Then
                ' half_completed and half_completed.1 share position 51 but are fed by different
                ' controls.
                If panReputationLord1.numFollowSpyCaptureSpy.Enabled Then line = UpdateFields(line, 51, Format(panReputationLord1.numFollowSpyCaptureSpy.Value, "0"))

            ElseIf InStr(line, "dlga_lord_start:lord_follow_spy_half_completed.1 ") > 0 Then
                If panReputationLord1.numFollowSpyCaptureFacilitator.Enabled Then line = UpdateFields(line, 51, Format(panReputationLord1.numFollowSpyCaptureFacilitator.Value, "0"))

            ElseIf InStr(line, "dlga_lord_start:lord_follow_spy_failed ") > 0 Then
                If panReputationLord1.numFollowSpyCaptureNeither.Enabled Then line = UpdateFields(line, 41, Format(panReputationLord1.numFollowSpyCaptureNeither.Value, "0"))

            ElseIf InStr(line, "dlga_lord_start:lord_generic_mission_completed.2 ") > 0 Then
                If panReputationLord1.numSerfsSuccess.Enabled Then line = UpdateFields(line, 22, Format(panReputationLord1.numSerfsSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_lord_bring_back_runaway_serfs_failed_1a:lord_pretalk ") > 0 Then
                ' Failure and letting the serfs go are separate entries, both written at 12.
                If panReputationLord1.numSerfsFailed.Enabled Then line = UpdateFields(line, 12, Format(panReputationLord1.numSerfsFailed.Value, "0"))

            ElseIf InStr(line, "dlga_lord_bring_back_runaway_serfs_failed_1b:close_window ") > 0 Then
                If panReputationLord1.numSerfsLetGo.Enabled Then line = UpdateFields(line, 12, Format(panReputationLord1.numSerfsLetGo.Value, "0"))

            ElseIf InStr(line, "dlga_lord_tell_mission_collect_debt_accepted:close_window ") > 0 Then
                If panReputationLord2.numCollectDebtAccept.Enabled Then line = UpdateFields(line, 17, Format(panReputationLord2.numCollectDebtAccept.Value, "0"))

            ElseIf InStr(line, "dlga_lord_collect_debt_pay:lord_pretalk ") > 0 Then
                If panReputationLord2.numCollectDebtSuccess.Enabled Then line = UpdateFields(line, 16, Format(panReputationLord2.numCollectDebtSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_lord_start:close_window.1 ") > 0 Then
                ' Kill merchant success sits on close_window.1 of lord_start, apart from the
                ' close_window entry handled above.
                If panReputationLord2.numKillMerchantSuccess.Enabled Then line = UpdateFields(line, 32, Format(panReputationLord2.numKillMerchantSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_lord_kill_local_merchant_let_go_2:lord_pretalk ") > 0 Then
                If panReputationLord2.numKillMerchantLetGo.Enabled Then line = UpdateFields(line, 17, Format(panReputationLord2.numKillMerchantLetGo.Value, "0"))

            ElseIf InStr(line, "dlga_lord_mission_deliver_message_rejected_rudely_3:close_window ") > 0 Then
                If panReputationLord2.numDeliverMessageReject.Enabled Then line = UpdateFields(line, 12, Format(panReputationLord2.numDeliverMessageReject.Value, "0"))

            ElseIf InStr(line, "dlga_lord_message_delivered:lord_pretalk ") > 0 Then
                If panReputationLord2.numDeliverMessageFriendSuccess.Enabled Then line = UpdateFields(line, 30, Format(panReputationLord2.numDeliverMessageFriendSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_lord_message_delivered_enemy:close_window ") > 0 Then
                If panReputationLord2.numDeliverMessageEnemySuccess.Enabled Then line = UpdateFields(line, 26, Format(panReputationLord2.numDeliverMessageEnemySuccess.Value, "0"))

            ElseIf InStr(line, "dlga_lord_mission_hunt_down_fugitive_accepted:close_window ") > 0 Then
                If panReputationLord2.numKillFugitiveAccept.Enabled Then line = UpdateFields(line, 17, Format(panReputationLord2.numKillFugitiveAccept.Value, "0"))

            ElseIf InStr(line, "dlga_lord_hunt_down_fugitive_reward_accept:lord_pretalk ") > 0 Then
                If panReputationLord2.numKillFugitiveSuccessReward.Enabled Then line = UpdateFields(line, 22, Format(panReputationLord2.numKillFugitiveSuccessReward.Value, "0"))

            ElseIf InStr(line, "dlga_lord_hunt_down_fugitive_reward_reject:lord_pretalk ") > 0 Then
                ' No-reward success is at 21, while reward accepted is at 22. The honor value for
                ' hunting the fugitive goes only on this no-reward entry.
                If panReputationLord2.numKillFugitiveSuccessNoReward.Enabled Then line = UpdateFields(line, 21, Format(panReputationLord2.numKillFugitiveSuccessNoReward.Value, "0"))
                If panHonorQuests.numHuntDownFugitive.Enabled Then line = UpdateFields(line, Tweaks.HonorQuests.HuntDownFugitiveField, Format(panHonorQuests.numHuntDownFugitive.Value, "0"))

            ElseIf InStr(line, "dlga_lord_hunt_down_fugitive_fail:lord_pretalk ") > 0 Then
                If panReputationLord2.numKillFugitiveFailed.Enabled Then line = UpdateFields(line, 17, Format(panReputationLord2.numKillFugitiveFailed.Value, "0"))

            ElseIf InStr(line, "dlga_lord_ask_pardon_after_renounce_peace:lord_pretalk ") > 0 Then
                If panReputationLord2.numAskForPardonAccept.Enabled Then line = UpdateFields(line, 49, Format(panReputationLord2.numAskForPardonAccept.Value, "0"))

            ElseIf InStr(line, "dlga_lord_ask_pardon_terms_rejected:close_window ") > 0 Then
                ' Pardon accept and pardon reject use different ids, at 49 and 16.
                If panReputationLord2.numAskForPardonReject.Enabled Then line = UpdateFields(line, 16, Format(panReputationLord2.numAskForPardonReject.Value, "0"))

            ElseIf InStr(line, "dlga_lord_tell_mission_capture_enemy_hero_accepted:close_window ") > 0 Then
                If panReputationLord2.numCaptureLordAccept.Enabled Then line = UpdateFields(line, 37, Format(panReputationLord2.numCaptureLordAccept.Value, "0"))

            ElseIf InStr(line, "dlga_capture_enemy_hero_thank:capture_enemy_hero_thank_2 ") > 0 Then
                If panReputationLord2.numCaptureLordSuccess.Enabled Then line = UpdateFields(line, 69, Format(panReputationLord2.numCaptureLordSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_lord_mission_raise_troops_accepted:close_window ") > 0 Then
                ' Capture lord accept and train troops accept both use position 37 in their own
                ' close_window entries.
                If panReputationLord2.numTrainTroopsAccept.Enabled Then line = UpdateFields(line, 37, Format(panReputationLord2.numTrainTroopsAccept.Value, "0"))

            ElseIf InStr(line, "dlga_lord_active_mission_2:lord_raise_troops_thank ") > 0 Then
                If panReputationLord2.numTrainTroopsSuccess.Enabled Then line = UpdateFields(line, 61, Format(panReputationLord2.numTrainTroopsSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_lord_mission_collect_taxes_accepted:close_window ") > 0 Then
                If panReputationLord2.numCollectTaxesAccept.Enabled Then line = UpdateFields(line, 17, Format(panReputationLord2.numCollectTaxesAccept.Value, "0"))

            ElseIf InStr(line, "dlga_lord_collect_taxes_success:lord_pretalk ") > 0 Then
                ' Collect taxes success is at 44 and failure at 12.
                If panReputationLord2.numCollectTaxesSuccess.Enabled Then line = UpdateFields(line, 44, Format(panReputationLord2.numCollectTaxesSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_lord_collect_taxes_fail:lord_pretalk ") > 0 Then
                If panReputationLord2.numCollectTaxesFailed.Enabled Then line = UpdateFields(line, 12, Format(panReputationLord2.numCollectTaxesFailed.Value, "0"))

            ElseIf InStr(line, "dlga_lord_give_conclude_2:close_window ") > 0 Then
                ' The player colour here is written only when numJoinClaimant is Enabled and
                ' okToChangePlayerFactionColor is set. In pretender_quit_rebel below, only
                ' okToChangePlayerFactionColor is checked.
                If panReputationLord3.numJoinClaimant.Enabled Then
                    ' numJoinClaimant goes to 22 first, then the colour to 79. If
                    ' ConvertColorToInt gives a negative number, the written text starts with a
                    ' minus sign but still holds no space, so the field count stays the same.
                    line = UpdateFields(line, 22, Format(panReputationLord3.numJoinClaimant.Value, "0"))
                    ' ConvertColorToInt turns the label's BackColor into an integer, which is
                    ' written as plain digits at position 79.
                    If okToChangePlayerFactionColor Then line = UpdateFields(line, 79, Format(Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorPlayerSupportersBox.BackColor), "0"), "")) 'player color
                End If

            ElseIf InStr(line, "dlga_lord_lend_companion_end:lord_pretalk.1 ") > 0 Then
                If panReputationLord3.numLendCompanion.Enabled Then line = UpdateFields(line, 22, Format(panReputationLord3.numLendCompanion.Value, "0"))

            ElseIf InStr(line, "dlga_lord_report_to_army_completed:close_window ") > 0 Then
                If panReputationLord3.numReportForCampaign.Enabled Then line = UpdateFields(line, 21, Format(panReputationLord3.numReportForCampaign.Value, "0"))

            ElseIf InStr(line, "dlga_lord_mission_told_deliver_cattle_to_army_accepted:close_window ") > 0 Then
                If panReputationLord3.numBringCattleAccept.Enabled Then line = UpdateFields(line, 41, Format(panReputationLord3.numBringCattleAccept.Value, "0"))

            ElseIf InStr(line, "dlga_lord_start:lord_deliver_cattle_to_army_thank ") > 0 Then
                If panReputationLord3.numBringCattleSuccess.Enabled Then line = UpdateFields(line, 27, Format(panReputationLord3.numBringCattleSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_lord_mission_told_scout_waypoints_accepted:close_window ") > 0 Then
                If panReputationLord3.numScoutAccept.Enabled Then line = UpdateFields(line, 44, Format(panReputationLord3.numScoutAccept.Value, "0"))

            ElseIf InStr(line, "dlga_lord_start:lord_scout_waypoints_thank ") > 0 Then
                If panReputationLord3.numScoutSuccess.Enabled Then line = UpdateFields(line, 34, Format(panReputationLord3.numScoutSuccess.Value, "0"))

            ElseIf InStr(line, "dlga_party_encounter_offer_dont_fight:close_window ") > 0 Then
                If panReputationLord3.numBattleAvoid.Enabled Then line = UpdateFields(line, 16, Format(panReputationLord3.numBattleAvoid.Value, "0"))

            ElseIf InStr(line, "dlga_party_encounter_lord_hostile_ultimatum_surrender:close_window ") > 0 Then
                If panReputationLord3.numBattleSurrenderOrDie.Enabled Then line = UpdateFields(line, 28, Format(panReputationLord3.numBattleSurrenderOrDie.Value, "0"))

            ElseIf InStr(line, "dlga_lord_attack_verify_cancel:close_window ") > 0 Then
                If panReputationLord3.numBattleCallOffAttack.Enabled Then line = UpdateFields(line, 12, Format(panReputationLord3.numBattleCallOffAttack.Value, "0"))

            ElseIf InStr(line, "dlga_lord_attack_verify_commit:close_window ") > 0 Then
                If panReputationLord3.numBattleAttackFriend.Enabled Then line = UpdateFields(line, 63, Format(panReputationLord3.numBattleAttackFriend.Value, "0"))

            ElseIf InStr(line, "dlga_freed_lord_answer:freed_lord_answer_2 ") > 0 Then
                If panReputationLord3.numRescueLordFree.Enabled Then line = UpdateFields(line, 12, Format(panReputationLord3.numRescueLordFree.Value, "0"))
                ' Freeing the rescued lord takes a reputation value at 12 and an honor value at a
                ' Tweaks position, in the same way as defeat_lord_answer_2 below.
                If panHonorOther.numAllowPrisonerLordFree.Enabled Then line = UpdateFields(line, Tweaks.HonorOther.AllowPrisonerLordFreeField, Format(panHonorOther.numAllowPrisonerLordFree.Value, "0"))

            ElseIf InStr(line, "dlga_freed_lord_answer:freed_lord_answer_1 ") > 0 Then
                ' Each answer_1 entry takes a Prisoner control and each answer_2 entry a Free
                ' control, in both the freed and the defeat series.
                If panReputationLord3.numRescueLordPrisoner.Enabled Then line = UpdateFields(line, 26, Format(panReputationLord3.numRescueLordPrisoner.Value, "0"))

            ElseIf InStr(line, "dlga_defeat_lord_answer:defeat_lord_answer_1 ") > 0 Then
                If panReputationLord3.numCaptureLordPrisoner.Enabled Then line = UpdateFields(line, 22, Format(panReputationLord3.numCaptureLordPrisoner.Value, "0"))

            ElseIf InStr(line, "dlga_defeat_lord_answer:defeat_lord_answer_2 ") > 0 Then
                If panReputationLord3.numCaptureLordFree.Enabled Then line = UpdateFields(line, 12, Format(panReputationLord3.numCaptureLordFree.Value, "0"))
                If panHonorOther.numAllowDefeatedLordFree.Enabled Then line = UpdateFields(line, Tweaks.HonorOther.AllowDefeatedLordFreeField, Format(panHonorOther.numAllowDefeatedLordFree.Value, "0"))

            ElseIf InStr(line, "dlga_event_triggered:companion_rejoin_response.1 ") > 0 Then
                ' The three right to rule values have no literal position; each one depends on its
                ' Tweaks field alone.
                If panRightToRule.numCompanionReturnsSpreadWord.Enabled Then line = UpdateFields(line, Tweaks.RightToRule.CompanionReturnsSpreadWordField, Format(panRightToRule.numCompanionReturnsSpreadWord.Value, "0"))

            ElseIf InStr(line, "dlga_companion_embassy_results:companion_rejoin_response ") > 0 Then
                If panRightToRule.numCompanionReturnsWithLetter.Enabled Then line = UpdateFields(line, Tweaks.RightToRule.CompanionReturnsWithLetterField, Format(panRightToRule.numCompanionReturnsWithLetter.Value, "0"))

            ElseIf InStr(line, "dlga_lord_recruit_7_decision:lord_recruit_pledge ") > 0 Then
                If panRightToRule.numRecruitLord.Enabled Then line = UpdateFields(line, Tweaks.RightToRule.RecruitLordField, Format(panRightToRule.numRecruitLord.Value, "0"))

            ElseIf InStr(line, "dlga_pretender_quit_rebel:close_window ") > 0 Then
                ' The same colour value as in lord_give_conclude_2 goes here at position 117.
                If okToChangePlayerFactionColor Then line = UpdateFields(line, 117, Format(Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorPlayerSupportersBox.BackColor), "0"), "")) 'player color
                ' The colour write comes first. If the Tweaks position here were 117, this honor
                ' write would replace the colour.
                If panHonorOther.numAbandonCauseOfPretender.Enabled Then line = UpdateFields(line, Tweaks.HonorOther.AbandonCauseOfPretenderField, Format(panHonorOther.numAbandonCauseOfPretender.Value, "0"))

            ElseIf InStr(line, "dlga_intrigue_quest_state_complaint_failed:intrigue_quest_state_accept_blame ") > 0 Then
                ' Accepting and deflecting blame are two ids of the same complaint_failed
                ' dialogue, each with its own Tweaks position.
                If panHonorQuests.numIntrigueAcceptBlame.Enabled Then line = UpdateFields(line, Tweaks.HonorQuests.IntrigueAcceptBlameField, Format(panHonorQuests.numIntrigueAcceptBlame.Value, "0"))

            ElseIf InStr(line, "dlga_intrigue_quest_state_complaint_failed:intrigue_quest_state_deflect_blame ") > 0 Then
                If panHonorQuests.numIntrigueDeflectBlame.Enabled Then line = UpdateFields(line, Tweaks.HonorQuests.IntrigueDeflectBlameField, Format(panHonorQuests.numIntrigueDeflectBlame.Value, "0"))

            ElseIf InStr(line, "dlga_lady_captive_confirm:close_window.1 ") > 0 Then
                If panHonorOther.numConfirmRansomDemand.Enabled Then line = UpdateFields(line, Tweaks.HonorOther.ConfirmRansomDemandField, Format(panHonorOther.numConfirmRansomDemand.Value, "0"))

            ElseIf InStr(line, "dlga_lady_duel_lost_flaunt_conventions:close_window ") > 0 Then
                If panHonorQuests.numDuelFailed.Enabled Then line = UpdateFields(line, Tweaks.HonorQuests.DuelFailedField, Format(panHonorQuests.numDuelFailed.Value, "0"))

            ElseIf InStr(line, "dlga_lady_qst_duel_for_lady_succeeded_1:lady_qst_duel_for_lady_succeeded_2.1 ") > 0 Then
                ' succeeded_2.1 and succeeded_2.2 are kept apart by the digit before the trailing
                ' space.
                If panHonorQuests.numDuelSuccessReward.Enabled Then line = UpdateFields(line, Tweaks.HonorQuests.DuelSuccessRewardField, Format(panHonorQuests.numDuelSuccessReward.Value, "0"))

            ElseIf InStr(line, "dlga_lady_qst_duel_for_lady_succeeded_1:lady_qst_duel_for_lady_succeeded_2.2 ") > 0 Then
                If panHonorQuests.numDuelSuccessNoReward.Enabled Then line = UpdateFields(line, Tweaks.HonorQuests.DuelSuccessNoRewardField, Format(panHonorQuests.numDuelSuccessNoReward.Value, "0"))

            ElseIf InStr(line, "dlga_sacrificed_messenger_cancel_2:sacrificed_messenger_cancel_3 ") > 0 Then
                If panHonorQuests.numIncriminateRefuseSacrifice2.Enabled Then line = UpdateFields(line, Tweaks.HonorQuests.IncriminateRefuseSacrifice2Field, Format(panHonorQuests.numIncriminateRefuseSacrifice2.Value, "0"))

            ElseIf InStr(line, "dlga_lord_mercenary_service_verify_2:lord_mercenary_service_accept_3 ") > 0 Then
                ' This is the last key in the chain. A line that matches no key reaches the write
                ' below untouched.
                If panMisc.numMercenaryContractLengthInitial.Enabled Then line = UpdateFields(line, Tweaks.Misc.MercenaryContractLengthInitialField, Format(panMisc.numMercenaryContractLengthInitial.Value, "0"))

            End If

            ' Every line reaches this one write, whether unchanged, replaced or an inserted entry
            ' set above.
            If Not line Is Nothing Then fileWrite.WriteLine(line)
        End While

        ' Only conversationTEMP.txt is written here; conversation.txt is read and left as it was.
        fileRead.Close()
        ' Closing the writer flushes its buffer, and until then conversationTEMP.txt can be
        ' incomplete.
        fileWrite.Close()
    End Sub

End Class
