Imports System.IO

Partial Public Class frmMain

    ''' <summary>
    ''' Scans simple_triggers.txt in the module folder and, for each recognised trigger line, checks
    ''' its layout before reading values into Tweaks and enabling the matching controls. modulePath
    ''' must name an existing folder; File.OpenText throws if the file is missing.
    ''' </summary>
    Sub GetSIMPLE_TRIGGERSValues()

        ' Holds the layout value of the line being examined. Every branch reuses it, and the
        ' branches that log pass it to UpdateLog next to expected.
        Dim currenttest As Integer
        ' Holds the line just read from the file. It becomes Nothing once ReadLine passes the end
        ' of the file, which stops the loop.
        Dim input As String
        ' Each branch sets this before its comparison, so a value left over from an earlier line
        ' never decides the check on a later one.
        Dim expected As Integer

        ' modulePath is joined to the file name with a literal backslash. File.OpenText reads the
        ' file as UTF-8 text, and the reader stays open until the Close call after the loop.
        Dim sr As StreamReader = File.OpenText(modulePath + "\simple_triggers.txt")

        ' This read comes before the loop so that the loop condition has a line to test on its
        ' first pass.
        input = sr.ReadLine()
        ' InStr returns 0 when the line is Nothing, so the Nothing read at end of file matches no
        ' branch and the loop then ends.
        Do While Not input Is Nothing
            ' input is replaced at the top of each pass, so every test below works on the line
            ' just read rather than on the one that passed the loop condition.
            input = sr.ReadLine()

            ' Each line is tested against both the Warband and vanilla IDs. The ElseIf chain means
            ' a line takes only the first branch it matches, so the order of the tests matters.
            If InStr(input, LineIDsWarband.SimpleTriggers.Eating) > 0 Or InStr(input, LineIDsVanilla.SimpleTriggers.Eating) > 0 Then
                ' The layout check uses a different constant per game type (138 vanilla, 173
                ' Warband), but the value fields are 1 and 34 in both.
                If Not warbandModule Then
                    expected = 138
                Else
                    expected = 173
                End If
                ' The value returned for 9999 is compared with the per-line constant. Only on a
                ' match are fields read and controls enabled. A mismatch leaves both the controls
                ' and the Tweaks values as they were.
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                ' Example: in a Warband module, an eating line whose layout value converts to 173
                ' passes. The same line in a vanilla module would need 138, so it would be
                ' skipped.
                If currenttest = expected Then
                    panFoodConsumption.numFoodInterval.Enabled = True
                    panFoodConsumption.numTroopsFed.Enabled = True
                    ' Values come straight from DefineFields. If no eating line passes the check,
                    ' EatingInterval and TroopsFed keep whatever they held before this scan.
                    Tweaks.FoodConsumption.EatingInterval = DefineFields(input, 1)
                    Tweaks.FoodConsumption.TroopsFed = DefineFields(input, 34)
                End If
                ' Only the first value and the first control's state are logged, though two fields
                ' are read.
                UpdateLog("Tweaks.FoodConsumption.EatingInterval", Tweaks.FoodConsumption.EatingInterval, expected, currenttest, panFoodConsumption.numFoodInterval.Enabled)
            ElseIf InStr(input, LineIDsWarband.SimpleTriggers.LordEscapeRates) > 0 Or InStr(input, LineIDsVanilla.SimpleTriggers.LordEscapeRates) > 0 Then
                ' One layout constant serves both game types, so the four field positions are
                ' shared too.
                expected = 36
                ' If DefineFields returns something Convert.ToInt32 cannot turn into an integer,
                ' the exception leaves this method and no later line is read.
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                ' All four escape controls are enabled together from one line, so the panel never
                ' shows some of these rates editable and others locked by this scan.
                If currenttest = expected Then
                    panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Enabled = True
                    panEnemyLordEscapeCaptureRates.numCheckInterval.Enabled = True
                    panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Enabled = True
                    panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Enabled = True
                    ' The check interval is field 1, the same position the single-value timers in
                    ' the branches below read from.
                    Tweaks.EnemyLordEscapeCaptureRates.CheckInterval = DefineFields(input, 1)
                    ' The three escape chances sit at fields 7, 16 and 27 of the same line, in the
                    ' order party, town without tower, town with tower.
                    Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInParty = DefineFields(input, 7)
                    Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownNoTower = DefineFields(input, 16)
                    Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownWithTower = DefineFields(input, 27)
                End If
                ' The log gets the interval, both layout numbers and the interval control's state.
                ' A failed check therefore shows up as expected (36) differing from currenttest,
                ' next to an interval that was not updated.
                UpdateLog("Tweaks.EnemyLordEscapeCaptureRates.CheckInterval", Tweaks.EnemyLordEscapeCaptureRates.CheckInterval, expected, currenttest, panEnemyLordEscapeCaptureRates.numCheckInterval.Enabled)
            ElseIf InStr(input, LineIDsWarband.SimpleTriggers.BanditSpawnTime) > 0 Or InStr(input, LineIDsVanilla.SimpleTriggers.BanditSpawnTime) > 0 Then
                ' Bandit spawn lines need a layout value of 5 in either game type, and only the
                ' spawn time at field 1 is taken.
                expected = 5
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panPartySizeBandits.numSpawnTime.Enabled = True
                    Tweaks.BanditPartySizes.SpawnTime = DefineFields(input, 1)
                End If
                ' Logging runs whether or not the check passed. After a mismatch it records the
                ' SpawnTime held from before, along with the control's current state.
                UpdateLog("Tweaks.BanditPartySizes.SpawnTime", Tweaks.BanditPartySizes.SpawnTime, expected, currenttest, panPartySizeBandits.numSpawnTime.Enabled)
            ElseIf InStr(input, LineIDsWarband.SimpleTriggers.PayTroops) > 0 Or InStr(input, LineIDsVanilla.SimpleTriggers.PayTroops) > 0 Then
                ' Here the vanilla constant (29) is larger than the Warband one (25). The value
                ' itself is field 1 in both.
                If Not warbandModule Then
                    expected = 29
                Else
                    expected = 25
                End If
                ' The layout value is read only after expected has been chosen for the game type,
                ' because the comparison on the next line depends on that choice.
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panPartySize.numPayTroopsTimer.Enabled = True
                    ' PayTroopsTimer takes field 1 in both game types. Only the layout constant
                    ' changes, so a vanilla line read as Warband fails the check (29 against 25).
                    Tweaks.PartySize.PayTroopsTimer = DefineFields(input, 1)
                End If
                UpdateLog("Tweaks.PartySize.PayTroopsTimer", Tweaks.PartySize.PayTroopsTimer, expected, currenttest, panPartySize.numPayTroopsTimer.Enabled)
            ElseIf InStr(input, LineIDsWarband.SimpleTriggers.LordRansomTimer) > 0 Or InStr(input, LineIDsVanilla.SimpleTriggers.LordRansomTimer) > 0 Then
                ' Ransom timer lines need 42 in both game types, and field 1 becomes
                ' PrisonerLordRansomTimer.
                expected = 42
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panPrisoners.numPrisonerLordRansomTimer.Enabled = True
                    Tweaks.Prisoners.PrisonerLordRansomTimer = DefineFields(input, 1)
                End If
                ' As in the other logged branches, the value is logged even when the check failed,
                ' alongside the control's enabled state.
                UpdateLog("Tweaks.Prisoners.PrisonerLordRansomTimer", Tweaks.Prisoners.PrisonerLordRansomTimer, expected, currenttest, panPrisoners.numPrisonerLordRansomTimer.Enabled)
            ElseIf InStr(input, LineIDsWarband.SimpleTriggers.FiefIncome) > 0 Then
                ' The field positions are stored on Tweaks as well as the values. They are set
                ' before the layout check, so they hold even when the check fails.
                Tweaks.FiefIncome.BaseIncomeVillageField = 41
                Tweaks.FiefIncome.BaseIncomeTownField = 65
                Tweaks.FiefIncome.BaseIncomeCastleField = 54
                ' Four positions are read from one line (41, 65, 54, 85). The enabled prosperity
                ' control has no value read here.
                Tweaks.FiefIncome.DividerField = 85
                ' Only the Warband ID is tested for fief income, so a vanilla module's lines never
                ' enter this branch and these controls keep their state.
                expected = 184
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                ' Unlike the branches above, no UpdateLog call follows. The same holds for the
                ' book, mill, farmer and tournament branches below, so their checks leave no log
                ' entry.
                If currenttest = expected Then
                    panFiefIncome.numBaseIncomeVillage.Enabled = True
                    panFiefIncome.numBaseIncomeTown.Enabled = True
                    panFiefIncome.numBaseIncomeCastle.Enabled = True
                    panFiefIncome.numDivider.Enabled = True
                    panFiefIncome.numProsperity.Enabled = True
                    ' Each read uses the position just stored on Tweaks, so changing one of the
                    ' four position assignments above moves both the stored position and the field
                    ' read.
                    Tweaks.FiefIncome.BaseIncomeVillage = DefineFields(input, Tweaks.FiefIncome.BaseIncomeVillageField)
                    Tweaks.FiefIncome.BaseIncomeTown = DefineFields(input, Tweaks.FiefIncome.BaseIncomeTownField)
                    Tweaks.FiefIncome.BaseIncomeCastle = DefineFields(input, Tweaks.FiefIncome.BaseIncomeCastleField)
                    Tweaks.FiefIncome.Divider = DefineFields(input, Tweaks.FiefIncome.DividerField)
                End If
            ElseIf InStr(input, LineIDsWarband.SimpleTriggers.BookRead) > 0 Then
                ' Book reading is also matched on the Warband ID only. Its field position (43) is
                ' stored before the check, as in the fief income branch.
                Tweaks.Misc.HoursToReadBookField = 43
                expected = 190
                ' The book line must give a layout value of 190 before HoursToReadBook is read
                ' from field 43.
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panMisc.numHoursToReadBook.Enabled = True
                    ' The field is read through the stored position rather than the literal 43, so
                    ' the two cannot drift apart.
                    Tweaks.Misc.HoursToReadBook = DefineFields(input, Tweaks.Misc.HoursToReadBookField)
                End If
            ElseIf InStr(input, LineIDsWarband.SimpleTriggers.MillProsperity) > 0 Or InStr(input, LineIDsVanilla.SimpleTriggers.MillProsperity) > 0 Then
                ' Both game types set the same field position (74) and layout constant (78) here.
                If Not warbandModule Then
                    Tweaks.ImprovementEffects.MillInitialProsperityIncreaseField = 74
                    expected = 78
                Else
                    Tweaks.ImprovementEffects.MillInitialProsperityIncreaseField = 74
                    expected = 78
                End If
                ' A mill line passes only when its layout value converts to exactly 78.
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panImprovementEffects.numMillInitialProsperityIncrease.Enabled = True
                    ' Only the initial prosperity increase is read from the mill line. It comes
                    ' from field 74 via the position stored on Tweaks.
                    Tweaks.ImprovementEffects.MillInitialProsperityIncrease = DefineFields(input, Tweaks.ImprovementEffects.MillInitialProsperityIncreaseField)
                End If
            ElseIf InStr(input, LineIDsWarband.SimpleTriggers.SchoolRelation) > 0 Or InStr(input, LineIDsVanilla.SimpleTriggers.SchoolRelation) > 0 Then
                ' In both game types the interval is field 1. The gained value and the layout
                ' constant both move by 5 in Warband (21 to 26, 32 to 37).
                If Not warbandModule Then
                    ' Positions are stored on Tweaks before the check, so they change even when
                    ' the check fails, as in the fief income branch.
                    Tweaks.ImprovementEffects.SchoolRelationGainIntervalField = 1
                    Tweaks.ImprovementEffects.SchoolRelationGainedField = 21
                    expected = 32
                Else
                    Tweaks.ImprovementEffects.SchoolRelationGainIntervalField = 1
                    Tweaks.ImprovementEffects.SchoolRelationGainedField = 26
                    expected = 37
                End If
                ' Example: a Warband school line passes only with 37. If it passes, the gained
                ' value comes from field 26 instead of the vanilla 21.
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panImprovementEffects.numSchoolRelationGainInterval.Enabled = True
                    panImprovementEffects.numSchoolRelationGained.Enabled = True
                    ' The interval and the gained value are both read through their stored
                    ' positions, so they follow the game-type choice made above.
                    Tweaks.ImprovementEffects.SchoolRelationGainInterval = DefineFields(input, Tweaks.ImprovementEffects.SchoolRelationGainIntervalField)
                    Tweaks.ImprovementEffects.SchoolRelationGained = DefineFields(input, Tweaks.ImprovementEffects.SchoolRelationGainedField)
                End If
                ' Only the interval and its control's state are logged, though the gained value
                ' was read too.
                UpdateLog("Tweaks.ImprovementEffects.SchoolRelationGainInterval", Tweaks.ImprovementEffects.SchoolRelationGainInterval, expected, currenttest, panImprovementEffects.numSchoolRelationGainInterval.Enabled)
            ElseIf InStr(input, LineIDsWarband.SimpleTriggers.FarmerProsperity) > 0 Or InStr(input, LineIDsVanilla.SimpleTriggers.FarmerProsperity) > 0 Then

                ' Field positions here differ between game types by different amounts: chance 236
                ' to 209, gain 241 to 214, layout 267 to 244.
                If Not warbandModule Then
                    ' Example, vanilla: chance is field 236 and gain field 241, five apart, with
                    ' layout 267. In Warband the same five-field gap holds (209, 214), while the
                    ' layout value is 244.
                    Tweaks.ProsperityVillage.FarmerGainChanceField = 236
                    Tweaks.ProsperityVillage.FarmerGainField = 241
                    expected = 267
                Else
                    Tweaks.ProsperityVillage.FarmerGainChanceField = 209
                    Tweaks.ProsperityVillage.FarmerGainField = 214
                    expected = 244
                End If
                ' The farmer line's layout value is compared with 267 or 244, depending on the
                ' game type chosen above.
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panProsperityVillage.numFarmerGainChance.Enabled = True
                    panProsperityVillage.numFarmerGain.Enabled = True
                    ' Chance and gain are enabled and read together. A mismatch changes neither
                    ' the controls nor the values, though the stored positions are already
                    ' updated.
                    Tweaks.ProsperityVillage.FarmerGainChance = DefineFields(input, Tweaks.ProsperityVillage.FarmerGainChanceField)
                    Tweaks.ProsperityVillage.FarmerGain = DefineFields(input, Tweaks.ProsperityVillage.FarmerGainField)
                End If
            ElseIf InStr(input, LineIDsWarband.SimpleTriggers.TournamentFrequency) > 0 Or InStr(input, LineIDsVanilla.SimpleTriggers.TournamentFrequency) > 0 Then
                ' Every Warband position here is the vanilla one plus 32. For example, chance is
                ' 300 to 332 and the layout constant is 332 to 364. MinDays and MaxDays sit in
                ' adjacent fields.
                If Not warbandModule Then
                    ' The threshold lies 9 fields before the chance in both game types (291 and
                    ' 300, 323 and 332).
                    Tweaks.TournamentFrequency.ChanceOfGettingTournamentField = 300
                    Tweaks.TournamentFrequency.MaxDaysField = 310
                    Tweaks.TournamentFrequency.MinDaysField = 309
                    Tweaks.TournamentFrequency.ThresholdForAddingTournamentField = 291
                    expected = 332
                Else
                    Tweaks.TournamentFrequency.ChanceOfGettingTournamentField = 332
                    Tweaks.TournamentFrequency.MaxDaysField = 342
                    Tweaks.TournamentFrequency.MinDaysField = 341
                    Tweaks.TournamentFrequency.ThresholdForAddingTournamentField = 323
                    expected = 364
                End If
                ' A tournament line passes only if its layout value matches the constant for the
                ' current game type, 332 or 364.
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panTournamentFrequency.numChanceOfGettingTournament.Enabled = True
                    panTournamentFrequency.numMaxDays.Enabled = True
                    panTournamentFrequency.numMinDays.Enabled = True
                    panTournamentFrequency.numThresholdForAddingTournament.Enabled = True
                    ' The four values are read through the positions stored above, so a Warband
                    ' line is read at the shifted fields.
                    Tweaks.TournamentFrequency.ChanceOfGettingTournament = DefineFields(input, Tweaks.TournamentFrequency.ChanceOfGettingTournamentField)
                    Tweaks.TournamentFrequency.MaxDays = DefineFields(input, Tweaks.TournamentFrequency.MaxDaysField)
                    Tweaks.TournamentFrequency.MinDays = DefineFields(input, Tweaks.TournamentFrequency.MinDaysField)
                    Tweaks.TournamentFrequency.ThresholdForAddingTournament = DefineFields(input, Tweaks.TournamentFrequency.ThresholdForAddingTournamentField)
                End If
            End If
        Loop

        ' The reader is closed only after the whole file has been scanned.
        sr.Close()
    End Sub

    ''' <summary>
    ''' Scans factions.txt and, for each known faction line with the expected layout, reads its
    ''' colour (field 5) and enables the colour labels. Unlike the trigger scan, a mismatch here
    ''' disables the labels explicitly. If a faction ID appears on more than one line, the last
    ''' match decides the final state.
    ''' </summary>
    Sub GetFACTIONSValues()

        ' Holds the layout value of the faction line being examined. Each branch compares it with
        ' expected.
        Dim currenttest As Integer
        Dim input As String
        ' Every branch sets this to 5, so it always holds 5 when compared.
        Dim expected As Integer

        ' Opened the same way as simple_triggers.txt: modulePath must name a folder holding
        ' factions.txt, or File.OpenText throws.
        Dim sr As StreamReader = File.OpenText(modulePath + "\factions.txt")

        ' This read comes before the loop so that the loop condition has a line to test on its
        ' first pass.
        input = sr.ReadLine()
        Do While Not input Is Nothing
            ' The line is replaced before the tests. At end of file input becomes Nothing, InStr
            ' returns 0 for every ID and the loop ends.
            input = sr.ReadLine()
            ' The trailing space in each ID keeps prefixes from matching longer IDs. Without it,
            ' "fac_kingdom_1" would also match "fac_kingdom_10" through "fac_kingdom_19".
            If InStr(input, "fac_outlaws ") > 0 Then
                ' InStr matches the ID anywhere on the line, not only at its start, so any line
                ' containing "fac_outlaws " lands in this branch.
                expected = 5
                ' Every faction line uses the same layout constant (5), and the colour is always
                ' read from field 5.
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                ' The three outlaw labels are switched as a set, so after this line they always
                ' share one enabled state.
                If currenttest = expected Then
                    panFactionColors.lblCurrentColorOutlawsBox.Enabled = True
                    panFactionColors.lblDefaultColorOutlawsBox.Enabled = True
                    panFactionColors.lblDefaultColorOutlawsBox2.Enabled = True
                    ' The colour is written only on a pass. A mismatch disables the labels but
                    ' leaves OutlawsColor as it was.
                    Tweaks.FactionColors.OutlawsColor = DefineFields(input, 5)
                Else
                    panFactionColors.lblCurrentColorOutlawsBox.Enabled = False
                    panFactionColors.lblDefaultColorOutlawsBox.Enabled = False
                    panFactionColors.lblDefaultColorOutlawsBox2.Enabled = False
                End If
            ElseIf InStr(input, "fac_player_faction ") > 0 Then
                ' The player faction branch follows the same pattern: layout value 5, colour from
                ' field 5, three labels.
                expected = 5
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panFactionColors.lblCurrentColorPlayerFactionBox.Enabled = True
                    panFactionColors.lblDefaultColorPlayerFactionBox.Enabled = True
                    panFactionColors.lblDefaultColorPlayerFactionBox2.Enabled = True
                    ' PlayerFactionColor is updated only when the layout check passes.
                    Tweaks.FactionColors.PlayerFactionColor = DefineFields(input, 5)
                Else
                    panFactionColors.lblCurrentColorPlayerFactionBox.Enabled = False
                    panFactionColors.lblDefaultColorPlayerFactionBox.Enabled = False
                    panFactionColors.lblDefaultColorPlayerFactionBox2.Enabled = False
                End If
            ElseIf InStr(input, "fac_player_supporters_faction ") > 0 Then
                ' "fac_player_faction " is not a substring of "fac_player_supporters_faction ", so
                ' the order of these two tests does not decide which branch a line takes.
                expected = 5
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panFactionColors.lblCurrentColorPlayerSupportersBox.Enabled = True
                    panFactionColors.lblDefaultColorPlayerSupportersBox.Enabled = True
                    panFactionColors.lblDefaultColorPlayerSupportersBox2.Enabled = True
                    ' PlayerSupportersColor is written only when the layout check passes.
                    Tweaks.FactionColors.PlayerSupportersColor = DefineFields(input, 5)
                Else
                    panFactionColors.lblCurrentColorPlayerSupportersBox.Enabled = False
                    panFactionColors.lblDefaultColorPlayerSupportersBox.Enabled = False
                    panFactionColors.lblDefaultColorPlayerSupportersBox2.Enabled = False
                End If
            ElseIf InStr(input, "fac_kingdom_1 ") > 0 Then
                ' The numbered kingdom IDs each fill one panel's labels and colour field:
                ' fac_kingdom_1 fills the Swadia ones here, and 2 to 6 follow below.
                expected = 5
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panFactionColors.lblCurrentColorSwadiaBox.Enabled = True
                    panFactionColors.lblDefaultColorSwadiaBox.Enabled = True
                    panFactionColors.lblDefaultColorSwadiaBox2.Enabled = True
                    ' SwadiaColor keeps its earlier value when the check fails.
                    Tweaks.FactionColors.SwadiaColor = DefineFields(input, 5)
                Else
                    panFactionColors.lblCurrentColorSwadiaBox.Enabled = False
                    panFactionColors.lblDefaultColorSwadiaBox.Enabled = False
                    panFactionColors.lblDefaultColorSwadiaBox2.Enabled = False
                End If
            ElseIf InStr(input, "fac_kingdom_2 ") > 0 Then
                ' fac_kingdom_2 sets the Vaegirs labels and VaegirsColor.
                expected = 5
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panFactionColors.lblCurrentColorVaegirsBox.Enabled = True
                    panFactionColors.lblDefaultColorVaegirsBox.Enabled = True
                    panFactionColors.lblDefaultColorVaegirsBox2.Enabled = True
                    Tweaks.FactionColors.VaegirsColor = DefineFields(input, 5)
                Else
                    panFactionColors.lblCurrentColorVaegirsBox.Enabled = False
                    panFactionColors.lblDefaultColorVaegirsBox.Enabled = False
                    panFactionColors.lblDefaultColorVaegirsBox2.Enabled = False
                End If
            ElseIf InStr(input, "fac_kingdom_3 ") > 0 Then
                ' fac_kingdom_3 sets the KhergitKhanate labels and KhergitKhanateColor.
                expected = 5
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panFactionColors.lblCurrentColorKhergitKhanateBox.Enabled = True
                    panFactionColors.lblDefaultColorKhergitKhanateBox.Enabled = True
                    panFactionColors.lblDefaultColorKhergitKhanateBox2.Enabled = True
                    Tweaks.FactionColors.KhergitKhanateColor = DefineFields(input, 5)
                Else
                    panFactionColors.lblCurrentColorKhergitKhanateBox.Enabled = False
                    panFactionColors.lblDefaultColorKhergitKhanateBox.Enabled = False
                    panFactionColors.lblDefaultColorKhergitKhanateBox2.Enabled = False
                End If
            ElseIf InStr(input, "fac_kingdom_4 ") > 0 Then
                ' fac_kingdom_4 sets the Nords labels and NordsColor.
                expected = 5
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panFactionColors.lblCurrentColorNordsBox.Enabled = True
                    panFactionColors.lblDefaultColorNordsBox.Enabled = True
                    panFactionColors.lblDefaultColorNordsBox2.Enabled = True
                    Tweaks.FactionColors.NordsColor = DefineFields(input, 5)
                Else
                    panFactionColors.lblCurrentColorNordsBox.Enabled = False
                    panFactionColors.lblDefaultColorNordsBox.Enabled = False
                    panFactionColors.lblDefaultColorNordsBox2.Enabled = False
                End If
            ElseIf InStr(input, "fac_kingdom_5 ") > 0 Then
                ' fac_kingdom_5 sets the Rhodoks labels and RhodoksColor.
                expected = 5
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panFactionColors.lblCurrentColorRhodoksBox.Enabled = True
                    panFactionColors.lblDefaultColorRhodoksBox.Enabled = True
                    panFactionColors.lblDefaultColorRhodoksBox2.Enabled = True
                    Tweaks.FactionColors.RhodoksColor = DefineFields(input, 5)
                Else
                    panFactionColors.lblCurrentColorRhodoksBox.Enabled = False
                    panFactionColors.lblDefaultColorRhodoksBox.Enabled = False
                    panFactionColors.lblDefaultColorRhodoksBox2.Enabled = False
                End If
            ElseIf InStr(input, "fac_kingdom_6 ") > 0 Then
                ' fac_kingdom_6 sets the SarranidSultanate labels and SarranidSultanateColor.
                expected = 5
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    ' This faction has two labels rather than three, so only those two are
                    ' toggled.
                    panFactionColors.lblCurrentColorSarranidSultanateBox.Enabled = True
                    panFactionColors.lblDefaultColorSarranidSultanateBox.Enabled = True
                    Tweaks.FactionColors.SarranidSultanateColor = DefineFields(input, 5)
                Else
                    ' A mismatch disables the same two labels that a pass enables, keeping the
                    ' pair consistent.
                    panFactionColors.lblCurrentColorSarranidSultanateBox.Enabled = False
                    panFactionColors.lblDefaultColorSarranidSultanateBox.Enabled = False
                End If
            ElseIf InStr(input, "fac_manhunters ") > 0 Then
                ' Manhunter lines use the same layout value and colour field as every other
                ' faction line.
                expected = 5
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panFactionColors.lblCurrentColorManhuntersBox.Enabled = True
                    panFactionColors.lblDefaultColorManhuntersBox.Enabled = True
                    panFactionColors.lblDefaultColorManhuntersBox2.Enabled = True
                    ' ManhuntersColor is written only on a pass.
                    Tweaks.FactionColors.ManhuntersColor = DefineFields(input, 5)
                Else
                    panFactionColors.lblCurrentColorManhuntersBox.Enabled = False
                    panFactionColors.lblDefaultColorManhuntersBox.Enabled = False
                    panFactionColors.lblDefaultColorManhuntersBox2.Enabled = False
                End If
            ElseIf InStr(input, "fac_deserters ") > 0 Then
                ' Deserters is the last test in the chain. A line matching none of the IDs changes
                ' no label and no colour.
                expected = 5
                currenttest = Convert.ToInt32(DefineFields(input, 9999))
                If currenttest = expected Then
                    panFactionColors.lblCurrentColorDesertersBox.Enabled = True
                    panFactionColors.lblDefaultColorDesertersBox.Enabled = True
                    panFactionColors.lblDefaultColorDesertersBox2.Enabled = True
                    ' DesertersColor is written only on a pass. A mismatch disables the three
                    ' deserter labels and keeps the old colour.
                    Tweaks.FactionColors.DesertersColor = DefineFields(input, 5)
                Else
                    panFactionColors.lblCurrentColorDesertersBox.Enabled = False
                    panFactionColors.lblDefaultColorDesertersBox.Enabled = False
                    panFactionColors.lblDefaultColorDesertersBox2.Enabled = False
                End If
            End If
        Loop

        ' Values and control states set during the scan stay in place after the file is closed.
        sr.Close()
    End Sub
End Class
