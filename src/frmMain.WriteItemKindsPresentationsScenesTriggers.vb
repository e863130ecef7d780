' Rewrites four module text files (item kinds, presentations, scenes and triggers) from the values
' set on the tweak panels. Each method makes the same pass: it opens the source under modulePath
' and a sibling writer with TEMP added to the name, copies the first line, then reads every
' remaining line. It rewrites chosen fields through UpdateFields on lines picked out by a
' substring, and writes each line out. A field changes only when the panel control holding its
' value is enabled, so disabled tweaks leave the source text as read. The methods share
' modulePath, the panels and the Tweaks field positions, and none depends on another having run
' first.
Option Strict Off
Option Explicit On

Imports System.IO

Partial Public Class frmMain

    ''' <summary>
    ''' Streams item_kinds1.txt into item_kinds1TEMP.txt, replacing one numeric field on each
    ''' recognised ammunition line with the count from the matching panAmmo control. The branches
    ''' form a single ElseIf chain, so a line gets at most one change, from the first pattern it
    ''' contains.
    ''' </summary>
    Sub CreateITEM_KINDS()
        'Copy beginning of file to new file


        Dim s As String
        Dim infile As StreamReader = File.OpenText(modulePath & "\item_kinds1.txt")
        ' The writer creates the TEMP file or overwrites one left from an earlier run; the source
        ' file is only read here.
        Dim tempfile As New StreamWriter(modulePath & "\item_kinds1TEMP.txt")
        'copy headers 
        s = infile.ReadLine
        ' The first line is copied before any matching, so it is never edited. On an empty file
        ' ReadLine gives Nothing, WriteLine writes an empty line, and the loop body never runs.
        tempfile.WriteLine(s)
        While Not s Is Nothing

            ' Reading at the top of the body means the end-of-file Nothing still passes through
            ' the matching once; InStr returns 0 for Nothing, so no branch fires and the write at
            ' the bottom skips it.
            s = infile.ReadLine
            ' Every pattern ends in a space so an id cannot match a longer id that begins with it:
            ' a line holding itm_practice_arrows_10_amount does not contain "itm_practice_arrows "
            ' and falls through to its own branch.
            If InStr(s, "itm_tutorial_arrows ") > 0 Then
                ' Arrow counts go to field 25. The index passed to UpdateFields differs by item
                ' family: 21 for daggers, knives and axes, 23 for darts and javelins, 27 for most
                ' bolts. Format$ with "0" renders the decimal control value as a whole number
                ' without decimals or group separators.
                If panAmmo.numTutorialArrows.Enabled Then s = UpdateFields(s, 25, Format$(panAmmo.numTutorialArrows.Value, "0"))
            ElseIf InStr(s, "itm_practice_arrows ") > 0 Then
                If panAmmo.numArenaArrows.Enabled Then s = UpdateFields(s, 25, Format$(panAmmo.numArenaArrows.Value, "0"))
            ElseIf InStr(s, "itm_practice_arrows_10_amount ") > 0 Then
                If panAmmo.numPracticeArrows.Enabled Then s = UpdateFields(s, 25, Format$(panAmmo.numPracticeArrows.Value, "0"))
            ElseIf InStr(s, "itm_practice_arrows_100_amount ") > 0 Then
                If panAmmo.numPracticeArrows2.Enabled Then s = UpdateFields(s, 25, Format$(panAmmo.numPracticeArrows2.Value, "0"))
            ElseIf InStr(s, "itm_arrows Arrows ") > 0 Then
                ' This pattern includes the word after the id, so only a line with itm_arrows
                ' followed by Arrows is matched.
                If panAmmo.numArrows.Enabled Then s = UpdateFields(s, 25, Format$(panAmmo.numArrows.Value, "0"))
            ElseIf InStr(s, "itm_khergit_arrows ") > 0 Then
                If panAmmo.numKhergitArrows.Enabled Then s = UpdateFields(s, 25, Format$(panAmmo.numKhergitArrows.Value, "0"))
            ElseIf InStr(s, "itm_barbed_arrows ") > 0 Then
                If panAmmo.numBarbedArrows.Enabled Then s = UpdateFields(s, 25, Format$(panAmmo.numBarbedArrows.Value, "0"))
            ElseIf InStr(s, "itm_bodkin_arrows ") > 0 Then
                If panAmmo.numBodkinArrows.Enabled Then s = UpdateFields(s, 25, Format$(panAmmo.numBodkinArrows.Value, "0"))
            ElseIf InStr(s, "itm_practice_arrows_2 ") > 0 Then
                If panAmmo.numArenaArrows2.Enabled Then s = UpdateFields(s, 25, Format$(panAmmo.numArenaArrows2.Value, "0"))
            ElseIf InStr(s, "itm_tutorial_throwing_daggers ") > 0 Then
                If panAmmo.numTutorialDaggers.Enabled Then s = UpdateFields(s, 21, Format$(panAmmo.numTutorialDaggers.Value, "0"))
            ElseIf InStr(s, "itm_practice_throwing_daggers ") > 0 Then
                If panAmmo.numPracticeDaggers.Enabled Then s = UpdateFields(s, 21, Format$(panAmmo.numPracticeDaggers.Value, "0"))
            ElseIf InStr(s, "itm_practice_throwing_daggers_100_amount ") > 0 Then
                If panAmmo.numPracticeDaggers2.Enabled Then s = UpdateFields(s, 21, Format$(panAmmo.numPracticeDaggers2.Value, "0"))
            ElseIf InStr(s, "itm_throwing_daggers ") > 0 Then
                If panAmmo.numThrowingDaggers.Enabled Then s = UpdateFields(s, 21, Format$(panAmmo.numThrowingDaggers.Value, "0"))
            ElseIf InStr(s, "itm_darts ") > 0 Then
                If panAmmo.numDarts.Enabled Then s = UpdateFields(s, 23, Format$(panAmmo.numDarts.Value, "0"))
            ElseIf InStr(s, "itm_war_darts ") > 0 Then
                If panAmmo.numWarDarts.Enabled Then s = UpdateFields(s, 23, Format$(panAmmo.numWarDarts.Value, "0"))
            ElseIf InStr(s, "itm_throwing_knives ") > 0 Then
                If panAmmo.numThrowingKnives.Enabled Then s = UpdateFields(s, 21, Format$(panAmmo.numThrowingKnives.Value, "0"))
            ElseIf InStr(s, "itm_practice_bolts ") > 0 Then
                If panAmmo.numPracticeBolts.Enabled Then s = UpdateFields(s, 27, Format$(panAmmo.numPracticeBolts.Value, "0"))
            ElseIf InStr(s, "itm_practice_bolts_9_amount ") > 0 Then
                If panAmmo.numPracticeBolts2.Enabled Then s = UpdateFields(s, 27, Format$(panAmmo.numPracticeBolts2.Value, "0"))
            ElseIf InStr(s, "itm_tutorial_bolts ") > 0 Then
                If panAmmo.numTutorialBolts.Enabled Then s = UpdateFields(s, 27, Format$(panAmmo.numTutorialBolts.Value, "0"))
            ElseIf InStr(s, "itm_bolts ") > 0 Then
                If panAmmo.numBolts.Enabled Then s = UpdateFields(s, 27, Format$(panAmmo.numBolts.Value, "0"))
            ElseIf InStr(s, "itm_steel_bolts ") > 0 Then
                ' Steel bolts use field 25, not the 27 used by the other bolt entries above.
                If panAmmo.numSteelBolts.Enabled Then s = UpdateFields(s, 25, Format$(panAmmo.numSteelBolts.Value, "0"))
            ElseIf InStr(s, "itm_light_throwing_axes ") > 0 Then
                If panAmmo.numLightThrowingAxes.Enabled Then s = UpdateFields(s, 21, Format$(panAmmo.numLightThrowingAxes.Value, "0"))
            ElseIf InStr(s, "itm_throwing_axes ") > 0 Then
                If panAmmo.numThrowingAxes.Enabled Then s = UpdateFields(s, 21, Format$(panAmmo.numThrowingAxes.Value, "0"))
            ElseIf InStr(s, "itm_heavy_throwing_axes ") > 0 Then
                If panAmmo.numHeavyThrowingAxes.Enabled Then s = UpdateFields(s, 21, Format$(panAmmo.numHeavyThrowingAxes.Value, "0"))
            ElseIf InStr(s, "itm_practice_javelin ") > 0 Then
                If panAmmo.numPracticeJavelins.Enabled Then s = UpdateFields(s, 23, Format$(panAmmo.numPracticeJavelins.Value, "0"))
            ElseIf InStr(s, "itm_javelin ") > 0 Then
                If panAmmo.numJavelins.Enabled Then s = UpdateFields(s, 23, Format$(panAmmo.numJavelins.Value, "0"))
            ElseIf InStr(s, "itm_throwing_spears ") > 0 Then
                If panAmmo.numThrowingSpears.Enabled Then s = UpdateFields(s, 23, Format$(panAmmo.numThrowingSpears.Value, "0"))
            ElseIf InStr(s, "itm_jarid ") > 0 Then
                If panAmmo.numJarids.Enabled Then s = UpdateFields(s, 23, Format$(panAmmo.numJarids.Value, "0"))
            ElseIf InStr(s, "itm_cartridges ") > 0 Then
                ' Cartridges take their field index from Tweaks.Ammo.CartridgesField rather than
                ' from a literal.
                If panAmmo.numCartridges.Enabled Then s = UpdateFields(s, Tweaks.Ammo.CartridgesField, Format$(panAmmo.numCartridges.Value, "0"))
            End If
            ' Unmatched and unchanged lines are written as read, so the TEMP file mirrors the
            ' source apart from the edited fields.
            If Not s Is Nothing Then tempfile.WriteLine(s)
        End While

        infile.Close()
        ' Closing the writer flushes its buffer; without it the tail of the TEMP file may never
        ' reach disk.
        tempfile.Close()
    End Sub
    ''' <summary>
    ''' Streams presentations.txt into presentationsTEMP.txt. Two blocks are touched: the budget
    ''' report, whose tax inefficiency fields come from panTaxInefficiency, and the kingdom naming
    ''' block, whose colour field is rewritten only when okToChangePlayerFactionColor is set.
    ''' </summary>
    Sub CreatePRESENTATIONS()

        Dim s As String
        Dim infile As StreamReader = File.OpenText(modulePath & "\presentations.txt")
        Dim tempfile As New StreamWriter(modulePath & "\presentationsTEMP.txt")
        'copy headers 
        s = infile.ReadLine
        tempfile.WriteLine(s)
        While Not s Is Nothing

            s = infile.ReadLine
            If InStr(s, "prsnt_budget_report ") > 0 Then
                ' SkipLinesWrite receives the reader, the writer, the current line and a count.
                ' The line it returns is the one the field updates below apply to, and the one
                ' written at the bottom of the loop.
                s = SkipLinesWrite(infile, tempfile, s, 0)
                ' All seven inefficiency fields sit on that same returned line. Each update is
                ' applied to the output of the previous UpdateFields call, and a disabled control
                ' leaves its field as read.
                If panTaxInefficiency.numCentersRequiredAverage.Enabled Then
                    s = UpdateFields(s, Tweaks.TaxInefficiency.CentersRequiredAverageField, Format$(panTaxInefficiency.numCentersRequiredAverage.Value, "0"))
                End If
                If panTaxInefficiency.numCentersRequiredGood.Enabled Then
                    s = UpdateFields(s, Tweaks.TaxInefficiency.CentersRequiredGoodField, Format$(panTaxInefficiency.numCentersRequiredGood.Value, "0"))
                End If
                If panTaxInefficiency.numCentersRequiredPoor.Enabled Then
                    s = UpdateFields(s, Tweaks.TaxInefficiency.CentersRequiredPoorField, Format$(panTaxInefficiency.numCentersRequiredPoor.Value, "0"))
                End If
                If panTaxInefficiency.numMaxInefficiency.Enabled Then
                    s = UpdateFields(s, Tweaks.TaxInefficiency.MaxInefficiencyField, Format$(panTaxInefficiency.numMaxInefficiency.Value, "0"))
                End If
                If panTaxInefficiency.numPercentInefficiencyAverage.Enabled Then
                    s = UpdateFields(s, Tweaks.TaxInefficiency.PercentInefficiencyAverageField, Format$(panTaxInefficiency.numPercentInefficiencyAverage.Value, "0"))
                End If
                If panTaxInefficiency.numPercentInefficiencyGood.Enabled Then
                    s = UpdateFields(s, Tweaks.TaxInefficiency.PercentInefficiencyGoodField, Format$(panTaxInefficiency.numPercentInefficiencyGood.Value, "0"))
                End If
                If panTaxInefficiency.numPercentInefficiencyPoor.Enabled Then
                    s = UpdateFields(s, Tweaks.TaxInefficiency.PercentInefficiencyPoorField, Format$(panTaxInefficiency.numPercentInefficiencyPoor.Value, "0"))
                End If
            ElseIf InStr(s, "prsnt_name_kingdom ") > 0 Then
                ' When the flag is off, the prsnt_name_kingdom line is written unchanged and
                ' SkipLinesWrite is not called.
                If okToChangePlayerFactionColor Then
                    s = SkipLinesWrite(infile, tempfile, s, 1)
                    ' Field 29 takes the integer form of the back colour of
                    ' lblCurrentColorPlayerSupportersBox, as given by
                    ' panFactionColors.ConvertColorToInt and formatted as a whole number.
                    s = UpdateFields(s, 29, Format$(Format$(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorPlayerSupportersBox.BackColor), "0"), ""))
                End If
            End If
            If Not s Is Nothing Then tempfile.WriteLine(s)
        End While

        infile.Close()
        tempfile.Close()
    End Sub
    ''' <summary>
    ''' Streams scenes.txt into scenesTEMP.txt. For each of eight random scene ids, it splices the
    ''' hex form of the panBattleMapSize value into a template string from Tweaks.BattleMapSize,
    ''' then writes that template into the field named by the matching Tweaks field index.
    ''' </summary>
    Sub CreateSCENES()

        Dim s As String
        Dim steppe As String
        Dim steppestr As String
        Dim plain As String
        Dim plainstr As String
        Dim snow As String
        Dim snowstr As String
        Dim desert As String
        Dim desertstr As String
        Dim steppeforest As String
        Dim steppeforeststr As String
        Dim plainforest As String
        Dim plainforeststr As String
        Dim snowforest As String
        Dim snowforeststr As String
        Dim desertforest As String
        Dim desertforeststr As String
        ' The eight template and hex variables are set and used only inside their own branch; none
        ' carries a value from one line to the next.
        Dim infile As StreamReader = File.OpenText(modulePath & "\scenes.txt")
        Dim tempfile As New StreamWriter(modulePath & "\scenesTEMP.txt")
        'copy headers 
        s = infile.ReadLine
        tempfile.WriteLine(s)
        While Not s Is Nothing

            s = infile.ReadLine
            ' The trailing space keeps the base and forest ids apart: a
            ' scn_random_scene_steppe_forest line does not contain "scn_random_scene_steppe ", so
            ' it reaches the forest branch further down even though the steppe check comes first.
            If InStr(s, "scn_random_scene_steppe ") > 0 Then
                If panBattleMapSize.numSteppe.Enabled Then
                    steppe = Tweaks.BattleMapSize.Steppe
                    ' Convert.ToInt32 rounds the decimal to the nearest integer, with halves going
                    ' to the even neighbour (2.5 becomes 2), before ConvertDecimalToHex turns it
                    ' into text; StrConv then lowercases that text.
                    steppestr = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numSteppe.Value)), VbStrConv.Lowercase)
                    ' Characters 0 to 20 and 26 to the end of the template are kept, and the five
                    ' characters at 21 to 25 are replaced by the hex text. For a 40-character
                    ' template that gives 21 kept characters, then the hex text, then the last 14.
                    ' The result grows or shrinks when the hex text is not five characters long,
                    ' and a template shorter than 26 characters makes Substring throw.
                    steppe = steppe.Substring(0, 21) + steppestr + steppe.Substring(26, Len(steppe) - 26)
                    s = UpdateFields(s, Tweaks.BattleMapSize.SteppeField, steppe)
                End If
            ElseIf InStr(s, "scn_random_scene_plain ") > 0 Then
                If panBattleMapSize.numPlain.Enabled Then
                    plain = Tweaks.BattleMapSize.Plain
                    plainstr = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numPlain.Value)), VbStrConv.Lowercase)
                    plain = plain.Substring(0, 21) + plainstr + plain.Substring(26, Len(plain) - 26)
                    s = UpdateFields(s, Tweaks.BattleMapSize.PlainField, plain)
                End If
            ElseIf InStr(s, "scn_random_scene_snow ") > 0 Then
                If panBattleMapSize.numSnow.Enabled Then
                    snow = Tweaks.BattleMapSize.Snow
                    snowstr = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numSnow.Value)), VbStrConv.Lowercase)
                    snow = snow.Substring(0, 21) + snowstr + snow.Substring(26, Len(snow) - 26)
                    s = UpdateFields(s, Tweaks.BattleMapSize.SnowField, snow)
                End If
            ElseIf InStr(s, "scn_random_scene_desert ") > 0 Then
                If panBattleMapSize.numDesert.Enabled Then
                    desert = Tweaks.BattleMapSize.Desert
                    desertstr = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numDesert.Value)), VbStrConv.Lowercase)
                    desert = desert.Substring(0, 21) + desertstr + desert.Substring(26, Len(desert) - 26)
                    s = UpdateFields(s, Tweaks.BattleMapSize.DesertField, desert)
                End If
            ElseIf InStr(s, "scn_random_scene_steppe_forest ") > 0 Then
                If panBattleMapSize.numSteppeForest.Enabled Then
                    steppeforest = Tweaks.BattleMapSize.SteppeForest
                    steppeforeststr = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numSteppeForest.Value)), VbStrConv.Lowercase)
                    ' Forest templates keep characters 0 to 12 and 18 onward, replacing the five
                    ' at 13 to 17, so they must be at least 18 characters long.
                    steppeforest = steppeforest.Substring(0, 13) + steppeforeststr + steppeforest.Substring(18, Len(steppeforest) - 18)
                    s = UpdateFields(s, Tweaks.BattleMapSize.SteppeForestField, steppeforest)
                End If
            ElseIf InStr(s, "scn_random_scene_plain_forest ") > 0 Then
                If panBattleMapSize.numPlainForest.Enabled Then
                    plainforest = Tweaks.BattleMapSize.PlainForest
                    plainforeststr = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numPlainForest.Value)), VbStrConv.Lowercase)
                    plainforest = plainforest.Substring(0, 13) + plainforeststr + plainforest.Substring(18, Len(plainforest) - 18)
                    s = UpdateFields(s, Tweaks.BattleMapSize.PlainForestField, plainforest)
                End If
            ElseIf InStr(s, "scn_random_scene_snow_forest ") > 0 Then
                If panBattleMapSize.numSnowForest.Enabled Then
                    snowforest = Tweaks.BattleMapSize.SnowForest
                    snowforeststr = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numSnowForest.Value)), VbStrConv.Lowercase)
                    snowforest = snowforest.Substring(0, 13) + snowforeststr + snowforest.Substring(18, Len(snowforest) - 18)
                    s = UpdateFields(s, Tweaks.BattleMapSize.SnowForestField, snowforest)
                End If
            ElseIf InStr(s, "scn_random_scene_desert_forest ") > 0 Then
                If panBattleMapSize.numDesertForest.Enabled Then
                    desertforest = Tweaks.BattleMapSize.DesertForest
                    desertforeststr = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numDesertForest.Value)), VbStrConv.Lowercase)
                    desertforest = desertforest.Substring(0, 13) + desertforeststr + desertforest.Substring(18, Len(desertforest) - 18)
                    s = UpdateFields(s, Tweaks.BattleMapSize.DesertForestField, desertforest)
                End If
            End If
            If Not s Is Nothing Then tempfile.WriteLine(s)
        End While

        infile.Close()
        tempfile.Close()
    End Sub


    ''' <summary>
    ''' Streams triggers.txt into triggersTEMP.txt and rewrites the threshold, minimum and maximum
    ''' fields for four merchant stock categories. Each category is recognised by either of two
    ''' literal number sequences, and its field indexes come from Tweaks.Merchants.
    ''' </summary>
    Sub CreateTRIGGERS()

        Dim s As String
        Dim infile As StreamReader = File.OpenText(modulePath & "\triggers.txt")
        Dim tempfile As New StreamWriter(modulePath & "\triggersTEMP.txt")
        'copy headers 
        s = infile.ReadLine
        tempfile.WriteLine(s)
        While Not s Is Nothing

            s = infile.ReadLine
            ' The sequences are matched verbatim, including the leading space and the double space
            ' after the first 0. Any difference in spacing or numbers in the source line leaves it
            ' unmatched and written unchanged.
            If InStr(s, " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 ") > 0 _
                Or InStr(s, " 0  31 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711829 ") > 0 Then
                ' The three updates run one after another on the same line, each receiving the
                ' result of the previous one; Format with "0" writes the control value as a whole
                ' number.
                If panMerchants.numGoodsThreshold.Enabled Then s = UpdateFields(s, Tweaks.Merchants.GoodsThresholdField, Format(panMerchants.numGoodsThreshold.Value, "0"))
                If panMerchants.numGoodsMin.Enabled Then s = UpdateFields(s, Tweaks.Merchants.GoodsMinField, Format(panMerchants.numGoodsMin.Value, "0"))
                If panMerchants.numGoodsMax.Enabled Then s = UpdateFields(s, Tweaks.Merchants.GoodsMaxField, Format(panMerchants.numGoodsMax.Value, "0"))
            ElseIf InStr(s, " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640236 ") > 0 _
                Or InStr(s, " 0  14 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640068 ") > 0 Then
                If panMerchants.numArmorThreshold.Enabled Then s = UpdateFields(s, Tweaks.Merchants.ArmorThresholdField, Format(panMerchants.numArmorThreshold.Value, "0"))
                If panMerchants.numArmorMin.Enabled Then s = UpdateFields(s, Tweaks.Merchants.ArmorMinField, Format(panMerchants.numArmorMin.Value, "0"))
                If panMerchants.numArmorMax.Enabled Then s = UpdateFields(s, Tweaks.Merchants.ArmorMaxField, Format(panMerchants.numArmorMax.Value, "0"))
            ElseIf InStr(s, " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640258 ") > 0 _
                Or InStr(s, " 0  19 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640086 ") > 0 Then
                If panMerchants.numWeaponsThreshold.Enabled Then s = UpdateFields(s, Tweaks.Merchants.WeaponsThresholdField, Format(panMerchants.numWeaponsThreshold.Value, "0"))
                If panMerchants.numWeaponsMin.Enabled Then s = UpdateFields(s, Tweaks.Merchants.WeaponsMinField, Format(panMerchants.numWeaponsMin.Value, "0"))
                If panMerchants.numWeaponsMax.Enabled Then s = UpdateFields(s, Tweaks.Merchants.WeaponsMaxField, Format(panMerchants.numWeaponsMax.Value, "0"))
            ElseIf InStr(s, " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640325 ") > 0 _
                Or InStr(s, " 0  11 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640141 ") > 0 Then
                If panMerchants.numHorseThreshold.Enabled Then s = UpdateFields(s, Tweaks.Merchants.HorseThresholdField, Format(panMerchants.numHorseThreshold.Value, "0"))
                If panMerchants.numHorseMin.Enabled Then s = UpdateFields(s, Tweaks.Merchants.HorseMinField, Format(panMerchants.numHorseMin.Value, "0"))
                If panMerchants.numHorseMax.Enabled Then s = UpdateFields(s, Tweaks.Merchants.HorseMaxField, Format(panMerchants.numHorseMax.Value, "0"))

            End If
            If Not s Is Nothing Then tempfile.WriteLine(s)
        End While

        infile.Close()
        ' Both streams are closed only after the loop has written the final line, so the TEMP file
        ' is complete once this method returns normally.
        tempfile.Close()

    End Sub

End Class
