' Saving support for the main form. The save button checks that a module is loaded and asks for
' confirmation before calling SaveAllFiles. BackupFiles copies the module's known text files into
' a timestamped folder and reports through the shared backupSuccessful and continueSave flags
' instead of a return value. CreateMENUS streams menus.txt line by line into menusTEMP.txt,
' rewriting fields on recognised menu lines from enabled panel controls. It also updates counters
' and flags held in Tweaks, so that state carries from one save to the next.
Imports System.IO 'Input Output for Errors/FileWriting/Reading
Partial Public Class frmMain

	''' <summary>
	''' Draws random whole numbers x and y from 0 to 1000 (Rnd is in [0,1) and the result is
	''' rounded) until (x - 1) / y lies strictly within 0.01 of 1 - valueToFind / 100. For example,
	''' valueToFind = 25 gives a target of 0.75, and x = 76, y = 100 gives 75 / 100 = 0.75, which
	''' ends the loop. The values it finds stay local to the method.
	''' </summary>
	Public Sub FindValue(ByVal valueToFind As Integer)
		Dim ret As Double
		Dim x As Double = 20
		Dim y As Double = 20
		Do
			x = Math.Round(Rnd() * 1000, 0)
			y = Math.Round(Rnd() * 1000, 0)
			ret = (x - 1) / y
			' This increment happens after ret is computed, so it has no effect on the loop test.
			y = y + 1
		Loop Until ret + 0.01 > 1 - valueToFind / 100 And ret - 0.01 < 1 - valueToFind / 100
	End Sub

	Private Sub btnSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveChanges.Click
		' Saving only runs with a module loaded. Otherwise the tree selection goes back to its
		' first node and an error is shown.
		If moduleLoaded Then
			If MsgBox("Are you sure you want to save these changes?" & vbCrLf & vbCrLf & "Backups of your current files will automatically be saved in the ""TweakMB backups"" subfolder of the current module.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
				SaveAllFiles()
			End If
		Else
			treeMenu.SelectedNode = treeMenu.Nodes(0)
			MsgBox("No module has been loaded! Please click the ""Load Module"" button in the upper-right of this program and select the module you would like to tweak.", MsgBoxStyle.Critical)
		End If
	End Sub

	Sub BackupFiles()
		Dim dirname As String
		Dim backupFolder As String

		' With an empty modulePath nothing is copied, and backupSuccessful and continueSave keep
		' whatever values they had from before.
		If modulePath <> "" Then
			Try
				' Dots replace the slashes and colons that a folder name can't contain. Two saves
				' in the same second share one folder, and the overwrite flag on each Copy lets
				' the second save replace the first save's copies.
				dirname = Format(Date.Now, "MM.dd.yy, HH.mm.ss")
				backupFolder = modulePath & "\TweakMB backups\" & dirname

				If IO.Directory.Exists(backupFolder) = False Then
					IO.Directory.CreateDirectory(backupFolder)
				End If

				' Each file is copied only if it exists, so a module missing some of these files
				' still gets a backup of the rest.
				If IO.File.Exists(modulePath & "\menus.txt") Then
					IO.File.Copy(modulePath & "\menus.txt", backupFolder & "\menus.txt", True)
				End If
				If IO.File.Exists(modulePath & "\troops.txt") Then
					IO.File.Copy(modulePath & "\troops.txt", backupFolder & "\troops.txt", True)
				End If
				If IO.File.Exists(modulePath & "\conversation.txt") Then
					IO.File.Copy(modulePath & "\conversation.txt", backupFolder & "\conversation.txt", True)
				End If
				If IO.File.Exists(modulePath & "\scripts.txt") Then
					IO.File.Copy(modulePath & "\scripts.txt", backupFolder & "\scripts.txt", True)
				End If
				If IO.File.Exists(modulePath & "\simple_triggers.txt") Then
					IO.File.Copy(modulePath & "\simple_triggers.txt", backupFolder & "\simple_triggers.txt", True)
				End If
				If IO.File.Exists(modulePath & "\party_templates.txt") Then
					IO.File.Copy(modulePath & "\party_templates.txt", backupFolder & "\party_templates.txt", True)
				End If
				If IO.File.Exists(modulePath & "\factions.txt") Then
					IO.File.Copy(modulePath & "\factions.txt", backupFolder & "\factions.txt", True)
				End If
				If IO.File.Exists(modulePath & "\item_kinds1.txt") Then
					IO.File.Copy(modulePath & "\item_kinds1.txt", backupFolder & "\item_kinds1.txt", True)
				End If
				If IO.File.Exists(modulePath & "\presentations.txt") Then
					IO.File.Copy(modulePath & "\presentations.txt", backupFolder & "\presentations.txt", True)
				End If
				If IO.File.Exists(modulePath & "\scenes.txt") Then
					IO.File.Copy(modulePath & "\scenes.txt", backupFolder & "\scenes.txt", True)
				End If
				If IO.File.Exists(modulePath & "\triggers.txt") Then
					IO.File.Copy(modulePath & "\triggers.txt", backupFolder & "\triggers.txt", True)
				End If
				If IO.File.Exists(modulePath & "\skills.txt") Then
					IO.File.Copy(modulePath & "\skills.txt", backupFolder & "\skills.txt", True)
				End If
				If IO.File.Exists(modulePath & "\mission_templates.txt") Then
					IO.File.Copy(modulePath & "\mission_templates.txt", backupFolder & "\mission_templates.txt", True)
				End If

				' Both flags are set only after every copy has succeeded. Any failure along the
				' way jumps to Catch, and the files already copied stay in the folder.
				backupSuccessful = True
				continueSave = True
			Catch
				backupSuccessful = False
				' The user decides whether saving goes on without a backup. That answer is stored
				' in continueSave.
				If MsgBox("WARNING: Your system will not allow TweakMB to create the necessary backup files. If you are using Windows Vista or Windows 7, right-click on TweakMB.exe and ensure that ""Run as Administrator"" is enabled." & vbCrLf & vbCrLf & "If you continue, the current changes will be saved, but backups will NOT be created.  Are you sure you want to save changes?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
					continueSave = True
				Else
					continueSave = False
				End If
			End Try
		End If
	End Sub

	Sub CreateMENUS()
		Dim i, j, k, l As Integer
		Dim strLine As String

		'Open the file menus.txt for reading
		Dim sr As StreamReader = File.OpenText(modulePath & "\menus.txt")
		'Create file menusTEMP.txt to save changes
		Dim sw As New StreamWriter(modulePath & "\menusTEMP.txt")

		'Add a pointer to the first line of the file
		strLine = sr.ReadLine

		'Write first line to sw (menusTEMP.txt)
		sw.WriteLine(strLine)
		' The first line is written before the loop, and each pass reads one line and then
		' writes it. At end of file strLine is Nothing: InStr matches none of the keys, and
		' nothing more is written. An empty file gives a single empty line.
		Do While Not strLine Is Nothing
			'Move pointer to the next line
			strLine = sr.ReadLine

			'If we're at arenas, begin tourney betting
			If InStr(strLine, "menu_tournament_bet ") > 0 Then
				' The bet fields are edited on the line that SkipLinesWrite returns, not on the
				' line that matched. Each bet uses four fields, and each next bet is offset by 20:
				' bet 1 uses 1, 10, 11 and 16, and bet 3 uses 41, 50, 51 and 56.
				strLine = SkipLinesWrite(sr, sw, strLine, 0)
				If panArena.numBet1.Enabled Then
					' Field 1 is read with DefineFields, its third underscore-separated part is
					' replaced with the bet value, and the rebuilt field is written back. Format
					' with "0" writes the value without decimals.
					strLine = UpdateFields(strLine, 1, UpdateFieldsUnderscore(DefineFields(strLine, 1), 3, Format(panArena.numBet1.Value, "0")))
					strLine = UpdateFields(strLine, 10, Format(panArena.numBet1.Value, "0"))
					strLine = UpdateFields(strLine, 11, UpdateFieldsUnderscore(DefineFields(strLine, 11), 1, Format(panArena.numBet1.Value, "0")))
					strLine = UpdateFields(strLine, 16, Format(panArena.numBet1.Value, "0"))
				End If
				If panArena.numBet2.Enabled Then
					strLine = UpdateFields(strLine, 21, UpdateFieldsUnderscore(DefineFields(strLine, 21), 3, Format(panArena.numBet2.Value, "0")))
					strLine = UpdateFields(strLine, 30, Format(panArena.numBet2.Value, "0"))
					strLine = UpdateFields(strLine, 31, UpdateFieldsUnderscore(DefineFields(strLine, 31), 1, Format(panArena.numBet2.Value, "0")))
					strLine = UpdateFields(strLine, 36, Format(panArena.numBet2.Value, "0"))
				End If
				If panArena.numBet3.Enabled Then
					strLine = UpdateFields(strLine, 41, UpdateFieldsUnderscore(DefineFields(strLine, 41), 3, Format(panArena.numBet3.Value, "0")))
					strLine = UpdateFields(strLine, 50, Format(panArena.numBet3.Value, "0"))
					strLine = UpdateFields(strLine, 51, UpdateFieldsUnderscore(DefineFields(strLine, 51), 1, Format(panArena.numBet3.Value, "0")))
					strLine = UpdateFields(strLine, 56, Format(panArena.numBet3.Value, "0"))
				End If
				If panArena.numBet4.Enabled Then
					strLine = UpdateFields(strLine, 61, UpdateFieldsUnderscore(DefineFields(strLine, 61), 3, Format(panArena.numBet4.Value, "0")))
					strLine = UpdateFields(strLine, 70, Format(panArena.numBet4.Value, "0"))
					strLine = UpdateFields(strLine, 71, UpdateFieldsUnderscore(DefineFields(strLine, 71), 1, Format(panArena.numBet4.Value, "0")))
					strLine = UpdateFields(strLine, 76, Format(panArena.numBet4.Value, "0"))
				End If
				If panArena.numBet5.Enabled Then
					strLine = UpdateFields(strLine, 81, UpdateFieldsUnderscore(DefineFields(strLine, 81), 3, Format(panArena.numBet5.Value, "0")))
					strLine = UpdateFields(strLine, 90, Format(panArena.numBet5.Value, "0"))
					strLine = UpdateFields(strLine, 91, UpdateFieldsUnderscore(DefineFields(strLine, 91), 1, Format(panArena.numBet5.Value, "0")))
					strLine = UpdateFields(strLine, 96, Format(panArena.numBet5.Value, "0"))
				End If
			ElseIf InStr(strLine, "mno_cattle_drive_away ") > 0 Then
				' A checked box writes "10" to field 13, and an unchecked box writes "11".
				If panCattle.chkCattleMoveType.Enabled Then
					If panCattle.chkCattleMoveType.Checked Then
						strLine = UpdateFields(strLine, 13, "10")
					Else
						strLine = UpdateFields(strLine, 13, "11")
					End If
				End If
			ElseIf InStr(strLine, "menu_town_tournament_won ") > 0 Then
				If panArena.numRenown.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.TournamentRenown.RenownForWinField, Format(panArena.numRenown.Value, "0"))
				End If
				If panArena.numRelationGainedWithTown.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.TournamentRenown.RelationGainedWithTownField, Format(panArena.numRelationGainedWithTown.Value, "0"))
				End If
				If panArena.numXPGained.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.TournamentRenown.XPGainedField, Format(panArena.numXPGained.Value, "0"))
				End If
			ElseIf InStr(strLine, "menu_center_improve ") > 0 Then
				If panVillageImprovements.numBuildSpeed.Enabled Then
					strLine = UpdateFields(strLine, 55, Format(panVillageImprovements.numBuildSpeed.Value, "0"))
				End If
				If panVillageImprovements.numDaysAdded.Enabled Then
					strLine = UpdateFields(strLine, 59, Format(panVillageImprovements.numDaysAdded.Value, "0"))
				End If
				If panVillageImprovements.numEngiEffect.Enabled Then
					' This field gets a value computed by the panel, not the control's own Value.
					strLine = UpdateFields(strLine, 41, Format(panVillageImprovements.CalculateNumberToSubtractFrom(), "0"))
				End If
			ElseIf InStr(strLine, "menu_village ") > 0 Then
				If panBanditInfestations.numBanditsMultiplier.Enabled Then
					' The stored value is the control value times BanditsDivider, formatted
					' without decimals.
					strLine = UpdateFields(strLine, Tweaks.BanditInfestations.BanditsMultiplierField, Format(panBanditInfestations.numBanditsMultiplier.Value * Tweaks.BanditInfestations.BanditsDivider, "0"))
				End If
				If panBanditInfestations.numFarmersMin.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.BanditInfestations.FarmersMinField, Format(panBanditInfestations.numFarmersMin.Value, "0"))
				End If
				If panBanditInfestations.numFarmersMax.Enabled Then
					' One is added before writing, so a maximum of 10 is stored as 11.
					strLine = UpdateFields(strLine, Tweaks.BanditInfestations.FarmersMaxField, Format(panBanditInfestations.numFarmersMax.Value + 1, "0"))
				End If
				If panQuestsVillage.chkAddMeetToMenu.Enabled Then
					' The AddMeetToMenuAdded flag makes insertion and removal happen only once
					' each. When the checkbox already matches the flag, the line is left alone, so
					' repeated saves don't add the text twice. The counter is stored as text and
					' parsed on each change, for example "5" becomes "6".
					If panQuestsVillage.chkAddMeetToMenu.Checked And Not Tweaks.QuestRepeatTimersVillage.AddMeetToMenuAdded Then
						Tweaks.QuestRepeatTimersVillage.AddMeetToMenu = Format(Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.AddMeetToMenu) + 1, "0")
						If Not warbandModule Then
							' The counter sits in field 470 for non-Warband modules and in field
							' 523 for Warband modules.
							strLine = UpdateFields(strLine, 470, Format(Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.AddMeetToMenu), "0"))
						Else
							strLine = UpdateFields(strLine, 523, Format(Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.AddMeetToMenu), "0"))
						End If

						' The menu text is inserted into the line after the counter line, which
						' SkipLinesWrite returns.
						strLine = SkipLinesWrite(sr, sw, strLine, 0)

						j = strLine.IndexOf("Door_to_the_village_center. ")
						' This index points just past the 28-character option text, trailing space
						' included. A match at 100 gives 128, but a missing match gives -1 + 28 =
						' 27, which is why the next line resets it.
						i = j + Len("Door_to_the_village_center. ")
						' Without that option the text goes at the start of the line.
						If j < 0 Then i = 0
						strLine = strLine.Insert(i, Tweaks.QuestRepeatTimersVillage.AddMeetToMenuText)
						Tweaks.QuestRepeatTimersVillage.AddMeetToMenuAdded = True
					ElseIf Not panQuestsVillage.chkAddMeetToMenu.Checked And Tweaks.QuestRepeatTimersVillage.AddMeetToMenuAdded Then
						Tweaks.QuestRepeatTimersVillage.AddMeetToMenu = Format(Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.AddMeetToMenu) - 1, "0")
						If Not warbandModule Then
							strLine = UpdateFields(strLine, 470, Format(Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.AddMeetToMenu), "0"))
						Else
							strLine = UpdateFields(strLine, 523, Format(Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.AddMeetToMenu), "0"))
						End If

						strLine = SkipLinesWrite(sr, sw, strLine, 0)

						strLine = strLine.Replace(Tweaks.QuestRepeatTimersVillage.AddMeetToMenuText, "")
						Tweaks.QuestRepeatTimersVillage.AddMeetToMenuAdded = False
					End If
				End If
			ElseIf InStr(strLine, "menu_town ") > 0 Then
				If panQuestsMayor.chkAddMeetToMenu.Enabled Then
					' This is the same add-once scheme as the village menu, using the mayor panel,
					' Tweaks.QuestsMayor, and fields 446 and 567.
					If panQuestsMayor.chkAddMeetToMenu.Checked And Not Tweaks.QuestsMayor.AddMeetToMenuAdded Then
						Tweaks.QuestsMayor.AddMeetToMenu = Format(Convert.ToInt32(Tweaks.QuestsMayor.AddMeetToMenu) + 1, "0")
						If Not warbandModule Then
							strLine = UpdateFields(strLine, 446, Format(Convert.ToInt32(Tweaks.QuestsMayor.AddMeetToMenu), "0"))
						Else
							strLine = UpdateFields(strLine, 567, Format(Convert.ToInt32(Tweaks.QuestsMayor.AddMeetToMenu), "0"))
						End If

						strLine = SkipLinesWrite(sr, sw, strLine, 0)

						l = strLine.IndexOf("mno_castle_wait")
						' One position before the match is used. A match at 0 gives -1 and a
						' missing match gives -2, and both are clamped to 0 below.
						k = l - 1
						' The text goes in one character ahead of "mno_castle_wait", or at the
						' start of the line when that option is missing.
						If k < 0 Then k = 0
						strLine = strLine.Insert(k, Tweaks.QuestsMayor.AddMeetToMenuText)
						Tweaks.QuestsMayor.AddMeetToMenuAdded = True
					ElseIf Not panQuestsMayor.chkAddMeetToMenu.Checked And Tweaks.QuestsMayor.AddMeetToMenuAdded Then
						Tweaks.QuestsMayor.AddMeetToMenu = Format(Convert.ToInt32(Tweaks.QuestsMayor.AddMeetToMenu) - 1, "0")
						If Not warbandModule Then
							strLine = UpdateFields(strLine, 446, Format(Convert.ToInt32(Tweaks.QuestsMayor.AddMeetToMenu), "0"))
						Else
							strLine = UpdateFields(strLine, 567, Format(Convert.ToInt32(Tweaks.QuestsMayor.AddMeetToMenu), "0"))
						End If

						strLine = SkipLinesWrite(sr, sw, strLine, 0)

						strLine = strLine.Replace(Tweaks.QuestsMayor.AddMeetToMenuText, "")
						Tweaks.QuestsMayor.AddMeetToMenuAdded = False
					End If
				End If
			ElseIf InStr(strLine, "menu_permanent_damage ") > 0 Then
				If panMisc.chkDisableStatLoss.Enabled Then
					If panMisc.chkDisableStatLoss.Checked Then
						' A checked box writes "0" to the flag field, and an unchecked box writes
						' "-1".
						strLine = UpdateFields(strLine, Tweaks.Misc.DisableStatLossFlagField, "0")
					Else
						strLine = UpdateFields(strLine, Tweaks.Misc.DisableStatLossFlagField, "-1")
					End If
				End If
			ElseIf InStr(strLine, "menu_construct_ladders ") > 0 Then
				If panSieges.numLadderDivider.Enabled Then
					' The divider is written twice: to a text field on the matched line and to a
					' numeric field on the line after it. The line is skipped only when the
					' control is enabled.
					strLine = UpdateFields(strLine, Tweaks.Sieges.LadderDividerTextField, Format(panSieges.numLadderDivider.Value, "0"))

					strLine = SkipLinesWrite(sr, sw, strLine, 0)

					strLine = UpdateFields(strLine, Tweaks.Sieges.LadderDividerField, Format(panSieges.numLadderDivider.Value, "0"))
				End If
			ElseIf InStr(strLine, "menu_construct_siege_tower ") > 0 Then
				If panSieges.numSiegeTowerMultiplier.Enabled Then
					' As with ladders, the multiplier goes into a text field on this line and a
					' value field on the next.
					strLine = UpdateFields(strLine, Tweaks.Sieges.SiegeTowerMultiplierTextField, Format(panSieges.numSiegeTowerMultiplier.Value, "0"))

					strLine = SkipLinesWrite(sr, sw, strLine, 0)

					strLine = UpdateFields(strLine, Tweaks.Sieges.SiegeTowerMultiplierField, Format(panSieges.numSiegeTowerMultiplier.Value, "0"))
				End If
			ElseIf InStr(strLine, "mno_begin_adventuring ") > 0 Then
				If panHonorOther.numSelectNobleBackground.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.HonorOther.SelectNobleBackgroundField, Format(panHonorOther.numSelectNobleBackground.Value, "0"))
				End If
			ElseIf InStr(strLine, "menu_village_infestation_removed ") > 0 Then
				' Here the skip to the next line happens whether or not the control is enabled.
				' The same holds for the three branches that follow.
				strLine = SkipLinesWrite(sr, sw, strLine, 0)

				If panHonorQuests.numDefeatBandits1.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.HonorQuests.DefeatBandits1Field, Format(panHonorQuests.numDefeatBandits1.Value, "0"))
				End If
			ElseIf InStr(strLine, "menu_train_peasants_against_bandits_success ") > 0 Then
				strLine = SkipLinesWrite(sr, sw, strLine, 0)

				If panHonorQuests.numDefeatBandits2.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.HonorQuests.DefeatBandits2Field, Format(panHonorQuests.numDefeatBandits2.Value, "0"))
				End If
			ElseIf InStr(strLine, "menu_enemy_offer_ransom_for_prisoner ") > 0 Then
				strLine = SkipLinesWrite(sr, sw, strLine, 0)

				If panHonorOther.numRejectRansom.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.HonorOther.RejectRansomField, Format(panHonorOther.numRejectRansom.Value, "0"))
				End If
			ElseIf InStr(strLine, "menu_oath_fulfilled ") > 0 Then
				strLine = SkipLinesWrite(sr, sw, strLine, 0)

				If panMisc.numMercenaryContractLengthRenew.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.Misc.MercenaryContractLengthRenewField, Format(panMisc.numMercenaryContractLengthRenew.Value, "0"))
				End If
			ElseIf InStr(strLine, "menu_camp_recruit_prisoners ") > 0 Then
				If panRecruitPrisoners.numModifier.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.RecruitPrisoners.ModifierField, Format(panRecruitPrisoners.numModifier.Value, "0"))
				End If
			ElseIf InStr(strLine, "mno_camp_recruit_prisoners ") > 0 Then
				If panRecruitPrisoners.numRecruitInterval.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.RecruitPrisoners.RecruitIntervalField, Format(panRecruitPrisoners.numRecruitInterval.Value, "0"))
				End If
			ElseIf InStr(strLine, "mno_camp_recruit_prisoners_accept ") > 0 Then
				If panRecruitPrisoners.numMoraleLost.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.RecruitPrisoners.MoraleLostField, Format(panRecruitPrisoners.numMoraleLost.Value, "0"))
				End If
			ElseIf InStr(strLine, "menu_castle_taken ") > 0 Then
				If panProsperityGeneral.numConqueredPlayerInvolved.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.ProsperityGeneral.ConqueredPlayerInvolvedField, Format(panProsperityGeneral.numConqueredPlayerInvolved.Value, "0"))
				End If
			ElseIf InStr(strLine, "menu_requested_castle_granted_to_another ") > 0 Then
				If panHowFiefsAreAwarded.numNotAwardedCompensation.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.NotAwardedCompensationField, Format(panHowFiefsAreAwarded.numNotAwardedCompensation.Value, "0"))
				End If
			ElseIf InStr(strLine, "menu_requested_castle_granted_to_another_female ") > 0 Then
				' The same compensation control feeds both the plain and the "_female" menu lines,
				' which use different field constants.
				If panHowFiefsAreAwarded.numNotAwardedCompensation.Enabled Then
					strLine = UpdateFields(strLine, Tweaks.HowFiefsAreAwarded.NotAwardedCompensationField2, Format(panHowFiefsAreAwarded.numNotAwardedCompensation.Value, "0"))
				End If
			End If

			'Write line of text to sw (menusTEMP.txt) - always after logic to avoid duplication.
			If Not strLine Is Nothing Then sw.WriteLine(strLine)
		Loop
		'Close the file writer(menusTEMP.txt)
		sr.Close()
		' Closing the writer flushes the buffered lines into menusTEMP.txt. Only that file is
		' written here, and menus.txt stays as it was.
		sw.Close()
	End Sub


End Class
