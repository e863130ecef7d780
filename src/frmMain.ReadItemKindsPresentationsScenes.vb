' Reads three module text files line by line and picks out the records that the tweak panels edit,
' matching each record by its identifier text. For every matched record, the value DefineFields
' returns for index 9999 is converted to an integer and compared with an expected constant. A
' match enables the panel's numeric control and copies one or more field values into the Tweaks
' settings; a mismatch usually disables that control instead. Each method opens its own
' StreamReader on a file under modulePath, loops until ReadLine returns Nothing, dispatches on
' substring tests and closes the reader. warbandModule selects the expected value and field
' indexes for the budget report record. The kingdom naming record can clear
' okToChangePlayerFactionColor.
Imports System.IO

Partial Public Class frmMain

    ''' <summary>
    ''' Scans item_kinds1.txt for each ammunition and throwing item. Depending on the check, it
    ''' either stores the item's value in the matching Tweaks.Ammo property and enables its control
    ''' on panAmmo, or disables that control. Items that never appear in the file leave their
    ''' control and setting untouched.
    ''' </summary>
    Public Sub GetITEM_KINDSValues()
        ' modulePath and the file name are joined with a backslash, so modulePath must not end in
        ' one. File.OpenText throws if the file is missing.
        Dim sr As StreamReader = File.OpenText(modulePath & "\item_kinds1.txt")
        ' This line only seeds the Nothing test of the loop. The loop reads again before matching,
        ' so the file's first line is never examined, and an empty file skips the loop entirely.
        Dim s As String = sr.ReadLine


        ' Every branch reassigns this before use, so a value left over from an earlier record
        ' never leaks into a later comparison.
        Dim defaultFieldsSetting As Integer
        Dim check As Integer
        Do Until s Is Nothing

            ' At end of file ReadLine returns Nothing. InStr on Nothing returns 0, so no branch
            ' runs on that final pass, and the Until test then ends the loop.
            s = sr.ReadLine
            ' The trailing space in each pattern keeps an identifier from matching a longer one
            ' that starts with it. For example, "itm_practice_arrows " cannot match a line holding
            ' "itm_practice_arrows_10_amount ".
            If InStr(s, "itm_tutorial_arrows ") > 0 Then
                defaultFieldsSetting = 27
                ' Convert.ToInt32 throws if the returned value is not numeric text, which aborts
                ' the whole scan with the reader still open.
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numTutorialArrows.Enabled = True
                    ' For arrow records the check must be 27 and the value comes from index 25,
                    ' two below the check. Daggers, knives and axes use 23 and 21, darts and
                    ' javelins 25 and 23, and most bolts 29 and 27.
                    Tweaks.Ammo.TutorialArrows = DefineFields(s, 25)
                Else
                    panAmmo.numTutorialArrows.Enabled = False
                End If
            ElseIf InStr(s, "itm_practice_arrows ") > 0 Then
                defaultFieldsSetting = 27
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numArenaArrows.Enabled = True
                    Tweaks.Ammo.ArenaArrows = DefineFields(s, 25)
                Else
                    panAmmo.numArenaArrows.Enabled = False
                End If
            ElseIf InStr(s, "itm_practice_arrows_10_amount ") > 0 Then
                defaultFieldsSetting = 27
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numPracticeArrows.Enabled = True
                    Tweaks.Ammo.PracticeArrows = DefineFields(s, 25)
                Else
                    panAmmo.numPracticeArrows.Enabled = False
                End If
            ElseIf InStr(s, "itm_practice_arrows_100_amount ") > 0 Then
                defaultFieldsSetting = 27
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numPracticeArrows2.Enabled = True
                    Tweaks.Ammo.PracticeArrows2 = DefineFields(s, 25)
                Else
                    panAmmo.numPracticeArrows2.Enabled = False
                End If
            ElseIf InStr(s, "itm_arrows Arrows ") > 0 Then
                defaultFieldsSetting = 27
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numArrows.Enabled = True
                    Tweaks.Ammo.Arrows = DefineFields(s, 25)
                Else
                    panAmmo.numArrows.Enabled = False
                End If
            ElseIf InStr(s, "itm_khergit_arrows ") > 0 Then
                defaultFieldsSetting = 27
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numKhergitArrows.Enabled = True
                    Tweaks.Ammo.KhergitArrows = DefineFields(s, 25)
                Else
                    panAmmo.numKhergitArrows.Enabled = False
                End If
            ElseIf InStr(s, "itm_barbed_arrows ") > 0 Then
                defaultFieldsSetting = 27
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numBarbedArrows.Enabled = True
                    Tweaks.Ammo.BarbedArrows = DefineFields(s, 25)
                Else
                    panAmmo.numBarbedArrows.Enabled = False
                End If
            ElseIf InStr(s, "itm_bodkin_arrows ") > 0 Then
                defaultFieldsSetting = 27
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numBodkinArrows.Enabled = True
                    Tweaks.Ammo.BodkinArrows = DefineFields(s, 25)
                Else
                    panAmmo.numBodkinArrows.Enabled = False
                End If
            ElseIf InStr(s, "itm_practice_arrows_2 ") > 0 Then
                defaultFieldsSetting = 27
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numArenaArrows2.Enabled = True
                    Tweaks.Ammo.ArenaArrows2 = DefineFields(s, 25)
                Else
                    panAmmo.numArenaArrows2.Enabled = False
                End If
            ElseIf InStr(s, "itm_tutorial_throwing_daggers ") > 0 Then
                ' Throwing daggers expect 23 from the check and take their value from index 21.
                defaultFieldsSetting = 23
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numTutorialDaggers.Enabled = True
                    Tweaks.Ammo.TutorialDaggers = DefineFields(s, 21)
                Else
                    panAmmo.numTutorialDaggers.Enabled = False
                End If
            ElseIf InStr(s, "itm_practice_throwing_daggers ") > 0 Then
                defaultFieldsSetting = 23
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numPracticeDaggers.Enabled = True
                    Tweaks.Ammo.PracticeDaggers = DefineFields(s, 21)
                Else
                    panAmmo.numPracticeDaggers.Enabled = False
                End If
            ElseIf InStr(s, "itm_practice_throwing_daggers_100_amount ") > 0 Then
                defaultFieldsSetting = 23
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numPracticeDaggers2.Enabled = True
                    Tweaks.Ammo.PracticeDaggers2 = DefineFields(s, 21)
                Else
                    panAmmo.numPracticeDaggers2.Enabled = False
                End If
            ElseIf InStr(s, "itm_throwing_daggers ") > 0 Then
                defaultFieldsSetting = 23
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numThrowingDaggers.Enabled = True
                    Tweaks.Ammo.ThrowingDaggers = DefineFields(s, 21)
                Else
                    panAmmo.numThrowingDaggers.Enabled = False
                End If
            ElseIf InStr(s, "itm_darts ") > 0 Then
                ' Darts differ from daggers: they expect 25 and read index 23, so each item family
                ' keeps its own pair of numbers.
                defaultFieldsSetting = 25
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numDarts.Enabled = True
                    Tweaks.Ammo.Darts = DefineFields(s, 23)
                Else
                    panAmmo.numDarts.Enabled = False
                End If
            ElseIf InStr(s, "itm_war_darts ") > 0 Then
                defaultFieldsSetting = 25
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numWarDarts.Enabled = True
                    Tweaks.Ammo.WarDarts = DefineFields(s, 23)
                Else
                    panAmmo.numWarDarts.Enabled = False
                End If
            ElseIf InStr(s, "itm_throwing_knives ") > 0 Then
                defaultFieldsSetting = 23
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numThrowingKnives.Enabled = True
                    Tweaks.Ammo.ThrowingKnives = DefineFields(s, 21)
                Else
                    panAmmo.numThrowingKnives.Enabled = False
                End If
            ElseIf InStr(s, "itm_practice_bolts ") > 0 Then
                ' Practice, tutorial and plain bolts expect 29 and read index 27.
                defaultFieldsSetting = 29
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numPracticeBolts.Enabled = True
                    Tweaks.Ammo.PracticeBolts = DefineFields(s, 27)
                Else
                    panAmmo.numPracticeBolts.Enabled = False
                End If
            ElseIf InStr(s, "itm_practice_bolts_9_amount ") > 0 Then
                defaultFieldsSetting = 29
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numPracticeBolts2.Enabled = True
                    Tweaks.Ammo.PracticeBolts2 = DefineFields(s, 27)
                Else
                    panAmmo.numPracticeBolts2.Enabled = False
                End If
            ElseIf InStr(s, "itm_tutorial_bolts ") > 0 Then
                defaultFieldsSetting = 29
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numTutorialBolts.Enabled = True
                    Tweaks.Ammo.TutorialBolts = DefineFields(s, 27)
                Else
                    panAmmo.numTutorialBolts.Enabled = False
                End If
            ElseIf InStr(s, "itm_bolts ") > 0 Then
                defaultFieldsSetting = 29
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numBolts.Enabled = True
                    Tweaks.Ammo.Bolts = DefineFields(s, 27)
                Else
                    panAmmo.numBolts.Enabled = False
                End If
            ElseIf InStr(s, "itm_steel_bolts ") > 0 Then
                ' Steel bolts use the arrow numbers, 27 and 25, rather than the other bolts' 29
                ' and 27.
                defaultFieldsSetting = 27
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numSteelBolts.Enabled = True
                    Tweaks.Ammo.SteelBolts = DefineFields(s, 25)
                Else
                    panAmmo.numSteelBolts.Enabled = False
                End If
            ElseIf InStr(s, "itm_light_throwing_axes ") > 0 Then
                defaultFieldsSetting = 23
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numLightThrowingAxes.Enabled = True
                    Tweaks.Ammo.LightThrowingAxes = DefineFields(s, 21)
                Else
                    panAmmo.numLightThrowingAxes.Enabled = False
                End If
            ElseIf InStr(s, "itm_throwing_axes ") > 0 Then
                defaultFieldsSetting = 23
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numThrowingAxes.Enabled = True
                    Tweaks.Ammo.ThrowingAxes = DefineFields(s, 21)
                Else
                    panAmmo.numThrowingAxes.Enabled = False
                End If
            ElseIf InStr(s, "itm_heavy_throwing_axes ") > 0 Then
                defaultFieldsSetting = 23
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numHeavyThrowingAxes.Enabled = True
                    Tweaks.Ammo.HeavyThrowingAxes = DefineFields(s, 21)
                Else
                    panAmmo.numHeavyThrowingAxes.Enabled = False
                End If
            ElseIf InStr(s, "itm_practice_javelin ") > 0 Then
                ' Javelins, throwing spears and jarids all expect 25 and read index 23.
                defaultFieldsSetting = 25
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numPracticeJavelins.Enabled = True
                    Tweaks.Ammo.PracticeJavelins = DefineFields(s, 23)
                Else
                    panAmmo.numPracticeJavelins.Enabled = False
                End If
            ElseIf InStr(s, "itm_javelin ") > 0 Then
                defaultFieldsSetting = 25
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numJavelins.Enabled = True
                    Tweaks.Ammo.Javelins = DefineFields(s, 23)
                Else
                    panAmmo.numJavelins.Enabled = False
                End If
            ElseIf InStr(s, "itm_throwing_spears ") > 0 Then
                defaultFieldsSetting = 25
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numThrowingSpears.Enabled = True
                    Tweaks.Ammo.ThrowingSpears = DefineFields(s, 23)
                Else
                    panAmmo.numThrowingSpears.Enabled = False
                End If
            ElseIf InStr(s, "itm_jarid ") > 0 Then
                defaultFieldsSetting = 25
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldsSetting Then
                    panAmmo.numJarids.Enabled = True
                    Tweaks.Ammo.Jarids = DefineFields(s, 23)
                Else
                    panAmmo.numJarids.Enabled = False
                End If
            ElseIf InStr(s, "itm_cartridges ") > 0 Then
                ' Either value of warbandModule gives an expected value of 23 and a value index of
                ' 21. The index is kept in Tweaks.Ammo.CartridgesField rather than written as a
                ' literal in the read below.
                If warbandModule = False Then
                    defaultFieldsSetting = 23
                    Tweaks.Ammo.CartridgesField = 21
                Else
                    defaultFieldsSetting = 23
                    Tweaks.Ammo.CartridgesField = 21
                End If
                check = Convert.ToInt32(DefineFields(s, 9999))
                ' This branch has no Else, so on a mismatch numCartridges keeps whatever Enabled
                ' state it already had.
                If check = defaultFieldsSetting Then
                    panAmmo.numCartridges.Enabled = True
                    ' With the index set just above, this reads index 21 of the cartridges line.
                    Tweaks.Ammo.Cartridges = DefineFields(s, Tweaks.Ammo.CartridgesField)
                End If
            End If
        Loop
        ' The reader is closed only after the loop ends normally. An exception inside the loop
        ' leaves it open.
        sr.Close()

    End Sub

    ''' <summary>
    ''' Scans presentations.txt for two records. From the budget report it loads seven tax
    ''' inefficiency values. From the kingdom naming record it only decides whether
    ''' okToChangePlayerFactionColor is cleared.
    ''' </summary>
    Public Sub GetPRESENTATIONSValues()
        Dim sr As StreamReader = File.OpenText(modulePath & "\presentations.txt")
        Dim s As String = sr.ReadLine


        Dim defaultFieldSetting As Integer
        Dim check As Integer
        Do Until s Is Nothing

            s = sr.ReadLine
            ' Only the identifier line is matched here. The values are checked on the line
            ' SkipLines hands back.
            If InStr(s, "prsnt_budget_report ") > 0 Then
                ' s is replaced with the line SkipLines returns, so the check and the field reads
                ' below use that line, not the identifier line. The loop's next ReadLine continues
                ' from wherever sr is left.
                s = SkipLines(sr, 0)
                ' Outside a Warband module the expected value is 0 and no field indexes are set
                ' here. A match would therefore read the indexes the seven …Field properties
                ' already hold.
                If warbandModule = False Then
                    defaultFieldSetting = 0
                Else
                    ' For Warband the check must be 2117. The seven indexes are set before the
                    ' reads below, which use them. For example, MaxInefficiency then comes from
                    ' index 1237 of the returned line.
                    defaultFieldSetting = 2117
                    Tweaks.TaxInefficiency.CentersRequiredAverageField = 127
                    Tweaks.TaxInefficiency.CentersRequiredGoodField = 113
                    Tweaks.TaxInefficiency.CentersRequiredPoorField = 141
                    Tweaks.TaxInefficiency.MaxInefficiencyField = 1237
                    Tweaks.TaxInefficiency.PercentInefficiencyAverageField = 131
                    Tweaks.TaxInefficiency.PercentInefficiencyGoodField = 117
                    Tweaks.TaxInefficiency.PercentInefficiencyPoorField = 145
                End If
                ' A single check gates all seven values together, so they are enabled and loaded
                ' as a group or not at all.
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldSetting Then
                    ' This branch has no Else, so on a mismatch the seven tax controls keep their
                    ' previous Enabled state.
                    panTaxInefficiency.numCentersRequiredAverage.Enabled = True
                    panTaxInefficiency.numCentersRequiredGood.Enabled = True
                    panTaxInefficiency.numCentersRequiredPoor.Enabled = True
                    panTaxInefficiency.numMaxInefficiency.Enabled = True
                    panTaxInefficiency.numPercentInefficiencyAverage.Enabled = True
                    panTaxInefficiency.numPercentInefficiencyGood.Enabled = True
                    panTaxInefficiency.numPercentInefficiencyPoor.Enabled = True
                    ' Each value is read through its …Field property, so the same code serves
                    ' whatever indexes were assigned above.
                    Tweaks.TaxInefficiency.CentersRequiredAverage = DefineFields(s, Tweaks.TaxInefficiency.CentersRequiredAverageField)
                    Tweaks.TaxInefficiency.CentersRequiredGood = DefineFields(s, Tweaks.TaxInefficiency.CentersRequiredGoodField)
                    Tweaks.TaxInefficiency.CentersRequiredPoor = DefineFields(s, Tweaks.TaxInefficiency.CentersRequiredPoorField)
                    Tweaks.TaxInefficiency.MaxInefficiency = DefineFields(s, Tweaks.TaxInefficiency.MaxInefficiencyField)
                    Tweaks.TaxInefficiency.PercentInefficiencyAverage = DefineFields(s, Tweaks.TaxInefficiency.PercentInefficiencyAverageField)
                    Tweaks.TaxInefficiency.PercentInefficiencyGood = DefineFields(s, Tweaks.TaxInefficiency.PercentInefficiencyGoodField)
                    Tweaks.TaxInefficiency.PercentInefficiencyPoor = DefineFields(s, Tweaks.TaxInefficiency.PercentInefficiencyPoorField)
                End If
            ElseIf InStr(s, "prsnt_name_kingdom ") > 0 Then
                ' SkipLines is called with 1 here, unlike the 0 used for the budget report, so a
                ' different line is returned for the check.
                s = SkipLines(sr, 1)
                ' The expected value is 38, regardless of warbandModule.
                defaultFieldSetting = 38
                check = Convert.ToInt32(DefineFields(s, 9999))
                ' This method only ever sets the flag to False. A matching record leaves it at
                ' whatever value it already had.
                If check <> defaultFieldSetting Then
                    okToChangePlayerFactionColor = False
                End If
            End If
        Loop
        ' The reader is closed after the scan, on the same terms as in the item scan.
        sr.Close()

    End Sub

    ''' <summary>
    ''' Scans scenes.txt for the eight random battle scenes. Each found scene either stores its map
    ''' size value in Tweaks.BattleMapSize and enables its control on panBattleMapSize, or disables
    ''' that control.
    ''' </summary>
    Public Sub GetSCENESValues()
        Dim sr As StreamReader = File.OpenText(modulePath & "\scenes.txt")
        Dim s As String = sr.ReadLine


        Dim defaultFieldSetting As Integer
        Dim check As Integer
        Do Until s Is Nothing

            s = sr.ReadLine
            ' The trailing space stops this test from matching "scn_random_scene_steppe_forest ",
            ' which has its own branch further down.
            If InStr(s, "scn_random_scene_steppe ") > 0 Then
                defaultFieldSetting = 11
                ' The value index and the expected check are both 11, so on a match the value is
                ' read from index 11 itself, not from two below as in the ammunition records.
                Tweaks.BattleMapSize.SteppeField = 11
                ' Conversion failures here throw just as in the item scan.
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldSetting Then
                    panBattleMapSize.numSteppe.Enabled = True
                    ' The index was stored just above, so this reads index 11 of the steppe line.
                    Tweaks.BattleMapSize.Steppe = DefineFields(s, Tweaks.BattleMapSize.SteppeField)
                Else
                    panBattleMapSize.numSteppe.Enabled = False
                End If
            ElseIf InStr(s, "scn_random_scene_plain ") > 0 Then
                defaultFieldSetting = 11
                Tweaks.BattleMapSize.PlainField = 11
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldSetting Then
                    panBattleMapSize.numPlain.Enabled = True
                    Tweaks.BattleMapSize.Plain = DefineFields(s, Tweaks.BattleMapSize.PlainField)
                Else
                    panBattleMapSize.numPlain.Enabled = False
                End If
            ElseIf InStr(s, "scn_random_scene_snow ") > 0 Then
                defaultFieldSetting = 11
                Tweaks.BattleMapSize.SnowField = 11
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldSetting Then
                    panBattleMapSize.numSnow.Enabled = True
                    Tweaks.BattleMapSize.Snow = DefineFields(s, Tweaks.BattleMapSize.SnowField)
                Else
                    panBattleMapSize.numSnow.Enabled = False
                End If
            ElseIf InStr(s, "scn_random_scene_desert ") > 0 Then
                defaultFieldSetting = 11
                Tweaks.BattleMapSize.DesertField = 11
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldSetting Then
                    panBattleMapSize.numDesert.Enabled = True
                    Tweaks.BattleMapSize.Desert = DefineFields(s, Tweaks.BattleMapSize.DesertField)
                Else
                    panBattleMapSize.numDesert.Enabled = False
                End If
            ElseIf InStr(s, "scn_random_scene_steppe_forest ") > 0 Then
                defaultFieldSetting = 11
                Tweaks.BattleMapSize.SteppeForestField = 11
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldSetting Then
                    panBattleMapSize.numSteppeForest.Enabled = True
                    Tweaks.BattleMapSize.SteppeForest = DefineFields(s, Tweaks.BattleMapSize.SteppeForestField)
                Else
                    panBattleMapSize.numSteppeForest.Enabled = False
                End If
            ElseIf InStr(s, "scn_random_scene_plain_forest ") > 0 Then
                defaultFieldSetting = 11
                Tweaks.BattleMapSize.PlainForestField = 11
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldSetting Then
                    panBattleMapSize.numPlainForest.Enabled = True
                    Tweaks.BattleMapSize.PlainForest = DefineFields(s, Tweaks.BattleMapSize.PlainForestField)
                Else
                    panBattleMapSize.numPlainForest.Enabled = False
                End If
            ElseIf InStr(s, "scn_random_scene_snow_forest ") > 0 Then
                defaultFieldSetting = 11
                Tweaks.BattleMapSize.SnowForestField = 11
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldSetting Then
                    panBattleMapSize.numSnowForest.Enabled = True
                    Tweaks.BattleMapSize.SnowForest = DefineFields(s, Tweaks.BattleMapSize.SnowForestField)
                Else
                    panBattleMapSize.numSnowForest.Enabled = False
                End If
            ElseIf InStr(s, "scn_random_scene_desert_forest ") > 0 Then
                defaultFieldSetting = 11
                Tweaks.BattleMapSize.DesertForestField = 11
                check = Convert.ToInt32(DefineFields(s, 9999))
                If check = defaultFieldSetting Then
                    panBattleMapSize.numDesertForest.Enabled = True
                    Tweaks.BattleMapSize.DesertForest = DefineFields(s, Tweaks.BattleMapSize.DesertForestField)
                Else
                    panBattleMapSize.numDesertForest.Enabled = False
                End If
            End If
        Loop
        ' The reader is closed once every scene line has been scanned.
        sr.Close()

    End Sub
End Class
