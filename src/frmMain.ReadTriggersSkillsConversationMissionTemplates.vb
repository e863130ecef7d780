Imports System.IO

Partial Public Class frmMain

#Region "GetValues"

    ''' <summary>
    ''' Scans triggers.txt for four merchant triggers and, for each, loads threshold, min and max. A
    ''' trigger that never appears leaves its fields, values and control states as they were before
    ''' the call.
    ''' </summary>
    Public Sub GetTRIGGERSValues()

        ' File.OpenText throws if triggers.txt is absent. That happens before any Tweaks field or
        ' control is touched, so a missing file leaves all merchant state exactly as the previous
        ' call left it.
        Dim objReader As StreamReader
        objReader = File.OpenText(modulePath & "\triggers.txt")

        ' goodRecord holds the count the matched branch expects, and goodRecordsArrayCount holds
        ' the count taken from the current line. All four branches reuse both variables, but each
        ' branch assigns goodRecord before it compares, so a value left over from an earlier line
        ' never decides a later match.
        Dim strReadline As String
        Dim goodRecord As Integer
        Dim goodRecordsArrayCount As Integer

        ' This first line is read here and replaced by the next ReadLine before any test, so a
        ' record on line one is never matched.
        strReadline = objReader.ReadLine

        ' The loop ends only after ReadLine has returned Nothing once. That Nothing still passes
        ' through the tests; InStr treats it as an empty string and returns 0, so no branch fires.
        Do While Not strReadline Is Nothing
            ' The read sits at the top of the body, so the While test checks the previous line
            ' while the branch tests below see this new one. Example: for a three-line file the
            ' tests see lines two and three, then Nothing. The loop exits when that Nothing is
            ' checked again.
            strReadline = objReader.ReadLine

            ' Each trigger is recognised by either of two signature strings. Which field layout
            ' applies depends only on warbandModule, not on which string matched. The leading and
            ' trailing spaces keep a signature from matching inside a longer number. If several
            ' lines match, the last one wins, because each overwrites Tweaks.
            If InStr(strReadline, " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 ") > 0 _
            Or InStr(strReadline, " 0  31 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711829 ") > 0 Then
                ' Goods layout, with the same offsets from the record count in both editions:
                ' threshold at count minus 12, min at minus 8, max at minus 7. Example: 130 - 12 =
                ' 118, 130 - 8 = 122 and 130 - 7 = 123; 140 gives 128, 132 and 133.
                If Not warbandModule Then
                    ' In a non-Warband module, 130 is the only accepted goods count. A goods line
                    ' with 129 or 131 still reaches the count check below and is refused there, so
                    ' the signature alone never unlocks the goods controls.
                    goodRecord = 130
                    ' The field indices are stored even when the count check below fails. After a
                    ' mismatch, Tweaks holds indices for a record whose values were not read.
                    Tweaks.Merchants.GoodsThresholdField = 118
                    Tweaks.Merchants.GoodsMinField = 122
                    Tweaks.Merchants.GoodsMaxField = 123
                Else
                    ' In a Warband module the goods count is 140, which is 10 more than 130. Each
                    ' index is also exactly 10 higher (118 to 128, 122 to 132, 123 to 133). As a
                    ' result, the distance of each field from the end of the record is the same in
                    ' both editions.
                    goodRecord = 140
                    Tweaks.Merchants.GoodsThresholdField = 128
                    Tweaks.Merchants.GoodsMinField = 132
                    Tweaks.Merchants.GoodsMaxField = 133
                End If
                ' Index 9999 is passed instead of a field position. Its result, converted to
                ' Int32, is what gets compared with goodRecord. A result Convert.ToInt32 cannot
                ' parse throws and ends the scan early.
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                ' Values are read only when the record has exactly the expected count. Any other
                ' count disables the three controls and keeps the previous values, so fields are
                ' never read from a shifted layout.
                If goodRecordsArrayCount = goodRecord Then
                    ' The controls are enabled before the three reads, and nothing here tests
                    ' whether the fields are numbers. A non-numeric entry at the threshold, min or
                    ' max position is stored as it is, and the controls are enabled anyway, unlike
                    ' reads done through ReadFieldValue.
                    panMerchants.numGoodsThreshold.Enabled = True : panMerchants.numGoodsMin.Enabled = True : panMerchants.numGoodsMax.Enabled = True
                    ' Each value comes from DefineFields at the index stored in Tweaks just above.
                    ' After a successful read, every goods Field member therefore holds the
                    ' position its value actually came from.
                    Tweaks.Merchants.GoodsThreshold = DefineFields(strReadline, Tweaks.Merchants.GoodsThresholdField)
                    Tweaks.Merchants.GoodsMin = DefineFields(strReadline, Tweaks.Merchants.GoodsMinField)
                    Tweaks.Merchants.GoodsMax = DefineFields(strReadline, Tweaks.Merchants.GoodsMaxField)
                Else
                    ' Only the three goods controls are disabled here. The armor, weapon and horse
                    ' controls are untouched by this branch. The goods controls stay disabled
                    ' until a later call meets a goods line whose count matches.
                    panMerchants.numGoodsThreshold.Enabled = False : panMerchants.numGoodsMin.Enabled = False : panMerchants.numGoodsMax.Enabled = False
                End If
            ElseIf InStr(strReadline, " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640236 ") > 0 _
                Or InStr(strReadline, " 0  14 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640068 ") > 0 Then 'Armorers trigger
                ' Armorers layout: threshold at count minus 13, min at minus 9, max at minus 8.
                ' Example: 64 gives 51, 55 and 56; 82 gives 69, 73 and 74. Min is always threshold
                ' + 4 and max is min + 1.
                If Not warbandModule Then
                    ' In a non-Warband module, armorers need a count of 64. Min sits four places
                    ' after threshold, and max sits right after min.
                    goodRecord = 64
                    Tweaks.Merchants.ArmorThresholdField = 51
                    Tweaks.Merchants.ArmorMinField = 55
                    Tweaks.Merchants.ArmorMaxField = 56
                Else
                    ' The Warband armorer count of 82 is 18 more than 64. Every index moves up by
                    ' the same 18: 51 to 69, 55 to 73 and 56 to 74.
                    goodRecord = 82
                    Tweaks.Merchants.ArmorThresholdField = 69
                    Tweaks.Merchants.ArmorMinField = 73
                    Tweaks.Merchants.ArmorMaxField = 74
                End If
                ' The armorer signatures are tested only after the goods signatures fail. Because
                ' the ElseIf chain stops at the first branch that matches, a line holding both
                ' kinds of signature is read only as goods.
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    ' Min and max are read as separate fields. Nothing checks that min is not
                    ' above max or that threshold lies between them; whatever the record holds is
                    ' copied into Tweaks.
                    panMerchants.numArmorThreshold.Enabled = True : panMerchants.numArmorMin.Enabled = True : panMerchants.numArmorMax.Enabled = True
                    Tweaks.Merchants.ArmorThreshold = DefineFields(strReadline, Tweaks.Merchants.ArmorThresholdField)
                    Tweaks.Merchants.ArmorMin = DefineFields(strReadline, Tweaks.Merchants.ArmorMinField)
                    Tweaks.Merchants.ArmorMax = DefineFields(strReadline, Tweaks.Merchants.ArmorMaxField)
                Else
                    ' A count mismatch here disables only the armor trio. Their earlier values
                    ' stay in Tweaks, together with field indices that now belong to the layout
                    ' just refused.
                    panMerchants.numArmorThreshold.Enabled = False : panMerchants.numArmorMin.Enabled = False : panMerchants.numArmorMax.Enabled = False
                End If
            ElseIf InStr(strReadline, " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640258 ") > 0 _
                Or InStr(strReadline, " 0  19 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640086 ") > 0 Then 'Weapon merchants trigger
                ' Weapon merchants use the same minus 13, minus 9, minus 8 offsets as armorers.
                ' Example: 89 gives 76, 80 and 81; 112 gives 99, 103 and 104.
                If Not warbandModule Then
                    ' Non-Warband weapon merchants need a count of 89, with fields at 76, 80 and
                    ' 81.
                    goodRecord = 89
                    Tweaks.Merchants.WeaponsThresholdField = 76
                    Tweaks.Merchants.WeaponsMinField = 80
                    Tweaks.Merchants.WeaponsMaxField = 81
                Else
                    ' The Warband weapon count of 112 is 23 more than 89, and each index moves up
                    ' by 23: 76 to 99, 80 to 103 and 81 to 104.
                    goodRecord = 112
                    Tweaks.Merchants.WeaponsThresholdField = 99
                    Tweaks.Merchants.WeaponsMinField = 103
                    Tweaks.Merchants.WeaponsMaxField = 104
                End If
                ' The armorer signatures are tested first. A line that happens to hold both an
                ' armorer and a weapon signature is therefore treated as armorers, and the weapon
                ' controls never see it.
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    ' The three weapon controls are switched on together, then filled from the
                    ' three indices just set for the current edition.
                    panMerchants.numWeaponsThreshold.Enabled = True : panMerchants.numWeaponsMin.Enabled = True : panMerchants.numWeaponsMax.Enabled = True
                    Tweaks.Merchants.WeaponsThreshold = DefineFields(strReadline, Tweaks.Merchants.WeaponsThresholdField)
                    Tweaks.Merchants.WeaponsMin = DefineFields(strReadline, Tweaks.Merchants.WeaponsMinField)
                    Tweaks.Merchants.WeaponsMax = DefineFields(strReadline, Tweaks.Merchants.WeaponsMaxField)
                Else
                    ' A count other than 89 or 112, depending on the edition, leaves the weapon
                    ' values as they were and disables their inputs.
                    panMerchants.numWeaponsThreshold.Enabled = False : panMerchants.numWeaponsMin.Enabled = False : panMerchants.numWeaponsMax.Enabled = False
                End If
            ElseIf InStr(strReadline, " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640325 ") > 0 _
                Or InStr(strReadline, " 0  11 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640141 ") > 0 Then 'Horse merchants trigger
                ' Horse merchants use the goods offsets of minus 12, minus 8, minus 7. Example: 48
                ' gives 36, 40 and 41; 63 gives 51, 55 and 56. Note that horse count 63 in one
                ' edition and armor fields 51, 55, 56 in the other are coincidental overlaps
                ' between separate records.
                If Not warbandModule Then
                    ' Non-Warband horse merchants need a count of 48, with fields at 36, 40 and
                    ' 41.
                    goodRecord = 48
                    Tweaks.Merchants.HorseThresholdField = 36
                    Tweaks.Merchants.HorseMinField = 40
                    Tweaks.Merchants.HorseMaxField = 41
                Else
                    ' The Warband horse count of 63 is 15 more than 48, and each index moves up by
                    ' 15: 36 to 51, 40 to 55 and 41 to 56.
                    goodRecord = 63
                    Tweaks.Merchants.HorseThresholdField = 51
                    Tweaks.Merchants.HorseMinField = 55
                    Tweaks.Merchants.HorseMaxField = 56
                End If
                ' The horse signatures are the last test in the chain. A line that matches none of
                ' the four signature pairs changes nothing and is passed over.
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    ' On a match, the horse trio is enabled and read the same way as the other
                    ' merchants. Threshold, min and max come from the three indices set for the
                    ' current edition.
                    panMerchants.numHorseThreshold.Enabled = True : panMerchants.numHorseMin.Enabled = True : panMerchants.numHorseMax.Enabled = True
                    Tweaks.Merchants.HorseThreshold = DefineFields(strReadline, Tweaks.Merchants.HorseThresholdField)
                    Tweaks.Merchants.HorseMin = DefineFields(strReadline, Tweaks.Merchants.HorseMinField)
                    Tweaks.Merchants.HorseMax = DefineFields(strReadline, Tweaks.Merchants.HorseMaxField)
                Else
                    ' Only the horse controls are disabled on a mismatch. Values read by earlier
                    ' calls stay in Tweaks.Merchants.
                    panMerchants.numHorseThreshold.Enabled = False : panMerchants.numHorseMin.Enabled = False : panMerchants.numHorseMax.Enabled = False
                End If
            End If
        Loop

        ' This line is reached only when the whole file was read without an exception.
        objReader.Close()
    End Sub

    ''' <summary>
    ''' Scans skills.txt for each named skill and loads its max level and base stat. The two
    ''' enable-and-read steps per skill follow the same pattern as the merchant triggers.
    ''' </summary>
    Public Sub GetSKILLSValues()

        ' The indices are reset on every call, before any line is read. Both lie below the
        ' expected count of 5, so a record that passes the count check always contains them.
        Tweaks.Skills.MaxLevelField = 4
        ' All 24 skill branches share MaxLevelField and BaseStatField, so changing either one
        ' moves the read position for every skill at once. Example: a record with count 5 has
        ' fields 4 and 3 read. A record with count 6 is refused outright, even though it also
        ' reaches those positions.
        Tweaks.Skills.BaseStatField = 3

        Dim objReader As StreamReader
        ' As with triggers.txt, a missing skills.txt throws before any control or Tweaks value
        ' changes. The two index assignments above have already run by then, though.
        objReader = File.OpenText(modulePath & "\skills.txt")

        Dim strReadline As String
        Dim goodRecord As Integer
        Dim goodRecordsArrayCount As Integer

        strReadline = objReader.ReadLine

        Do While Not strReadline Is Nothing
            ' Every skl_ test below examines the line fetched here. The loop condition only ever
            ' sees the line from the previous pass.
            strReadline = objReader.ReadLine

            ' The trailing space makes a name match only when a space follows it, so a longer
            ' identifier that begins with the same text does not match. The ElseIf chain means a
            ' line is credited to the first name it contains.
            If InStr(strReadline, "skl_ironflesh ") > 0 Then
                ' Both editions expect a count of 5. The edition test is kept so one edition's
                ' count can change without restructuring the branch.
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                ' For skills, the count is converted and compared before any value is taken. A
                ' skill line that carries its name but a count of 4 disables both its controls and
                ' keeps the old values.
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                ' As with the merchants, a count other than 5 disables the skill's two controls
                ' and leaves its previous values in Tweaks.
                If goodRecordsArrayCount = goodRecord Then
                    panSkills.numIronflesh.Enabled = True : panSkills.cboIronflesh.Enabled = True
                    ' The max level comes from field 4 and the base stat from field 3. Example:
                    ' for a record with count 5, fields 3 and 4 are read, and the numeric control
                    ' pairs with max level while the combo box pairs with base stat only by name.
                    Tweaks.Skills.Ironflesh = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.IronfleshBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numIronflesh.Enabled = False : panSkills.cboIronflesh.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_power_strike ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    ' Power strike follows the same fixed pair: max level from field 4 and base
                    ' stat from field 3, each written to its own Tweaks member.
                    panSkills.numPowerStrike.Enabled = True : panSkills.cboPowerStrike.Enabled = True
                    Tweaks.Skills.PowerStrike = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.PowerStrikeBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numPowerStrike.Enabled = False : panSkills.cboPowerStrike.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_power_throw ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panSkills.numPowerThrow.Enabled = True : panSkills.cboPowerThrow.Enabled = True
                    Tweaks.Skills.PowerThrow = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.PowerThrowBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numPowerThrow.Enabled = False : panSkills.cboPowerThrow.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_power_draw ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    ' The numeric control and the combo box of a skill are always enabled or
                    ' disabled together. A skill never ends up with one editable and the other
                    ' locked.
                    panSkills.numPowerDraw.Enabled = True : panSkills.cboPowerDraw.Enabled = True
                    Tweaks.Skills.PowerDraw = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.PowerDrawBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numPowerDraw.Enabled = False : panSkills.cboPowerDraw.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_weapon_master ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    ' Example: a weapon master line whose count converts to 5 passes the check.
                    ' WeaponMaster then receives field 4 and WeaponMasterBaseStat receives field
                    ' 3, while any other count leaves both members unchanged.
                    panSkills.numWeaponMaster.Enabled = True : panSkills.cboWeaponMaster.Enabled = True
                    Tweaks.Skills.WeaponMaster = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.WeaponMasterBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numWeaponMaster.Enabled = False : panSkills.cboWeaponMaster.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_shield ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    ' The trailing space in the shield test means an identifier that continues
                    ' past skl_shield with more characters does not match. Only the exact name
                    ' followed by a space counts.
                    panSkills.numShield.Enabled = True : panSkills.cboShield.Enabled = True
                    Tweaks.Skills.Shield = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.ShieldBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numShield.Enabled = False : panSkills.cboShield.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_athletics ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panSkills.numAthletics.Enabled = True : panSkills.cboAthletics.Enabled = True
                    Tweaks.Skills.Athletics = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.AthleticsBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numAthletics.Enabled = False : panSkills.cboAthletics.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_riding ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    ' skl_riding and skl_horse_archery do not overlap textually, so each riding or
                    ' horse archery line reaches exactly one of these two branches.
                    panSkills.numRiding.Enabled = True : panSkills.cboRiding.Enabled = True
                    Tweaks.Skills.Riding = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.RidingBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numRiding.Enabled = False : panSkills.cboRiding.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_horse_archery ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    ' Horse archery uses the same count of 5 in both editions. A record whose
                    ' count differs disables both horse archery inputs.
                    panSkills.numHorseArchery.Enabled = True : panSkills.cboHorseArchery.Enabled = True
                    Tweaks.Skills.HorseArchery = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.HorseArcheryBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numHorseArchery.Enabled = False : panSkills.cboHorseArchery.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_looting ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panSkills.numLooting.Enabled = True : panSkills.cboLooting.Enabled = True
                    Tweaks.Skills.Looting = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.LootingBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numLooting.Enabled = False : panSkills.cboLooting.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_trainer ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panSkills.numTrainer.Enabled = True : panSkills.cboTrainer.Enabled = True
                    Tweaks.Skills.Trainer = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.TrainerBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numTrainer.Enabled = False : panSkills.cboTrainer.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_tracking ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    ' skl_tracking, skl_tactics, skl_trainer and skl_trade all begin with skl_t.
                    ' The full names with their trailing spaces are what route each line to the
                    ' right branch.
                    panSkills.numTracking.Enabled = True : panSkills.cboTracking.Enabled = True
                    Tweaks.Skills.Tracking = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.TrackingBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numTracking.Enabled = False : panSkills.cboTracking.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_tactics ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panSkills.numTactics.Enabled = True : panSkills.cboTactics.Enabled = True
                    Tweaks.Skills.Tactics = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.TacticsBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numTactics.Enabled = False : panSkills.cboTactics.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_pathfinding ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    ' Pathfinding, like every skill, writes its base stat from field 3 into a
                    ' member named after the skill with BaseStat appended.
                    panSkills.numPathfinding.Enabled = True : panSkills.cboPathfinding.Enabled = True
                    Tweaks.Skills.Pathfinding = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.PathfindingBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numPathfinding.Enabled = False : panSkills.cboPathfinding.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_spotting ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panSkills.numSpotting.Enabled = True : panSkills.cboSpotting.Enabled = True
                    Tweaks.Skills.Spotting = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.SpottingBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numSpotting.Enabled = False : panSkills.cboSpotting.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_inventory_management ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    ' The test string for inventory management is the longest in the chain. It
                    ' still needs its trailing space to avoid matching a longer identifier that
                    ' starts with the same text.
                    panSkills.numInventoryManagement.Enabled = True : panSkills.cboInventoryManagement.Enabled = True
                    Tweaks.Skills.InventoryManagement = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.InventoryManagementBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numInventoryManagement.Enabled = False : panSkills.cboInventoryManagement.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_wound_treatment ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panSkills.numWoundTreatment.Enabled = True : panSkills.cboWoundTreatment.Enabled = True
                    Tweaks.Skills.WoundTreatment = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.WoundTreatmentBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numWoundTreatment.Enabled = False : panSkills.cboWoundTreatment.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_surgery ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    ' Surgery, wound treatment and first aid have separate branches and separate
                    ' Tweaks members. A refused surgery line does not affect the other two.
                    panSkills.numSurgery.Enabled = True : panSkills.cboSurgery.Enabled = True
                    Tweaks.Skills.Surgery = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.SurgeryBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numSurgery.Enabled = False : panSkills.cboSurgery.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_first_aid ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panSkills.numFirstAid.Enabled = True : panSkills.cboFirstAid.Enabled = True
                    Tweaks.Skills.FirstAid = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.FirstAidBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numFirstAid.Enabled = False : panSkills.cboFirstAid.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_engineer ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panSkills.numEngineer.Enabled = True : panSkills.cboEngineer.Enabled = True
                    Tweaks.Skills.Engineer = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.EngineerBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numEngineer.Enabled = False : panSkills.cboEngineer.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_persuasion ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panSkills.numPersuasion.Enabled = True : panSkills.cboPersuasion.Enabled = True
                    Tweaks.Skills.Persuasion = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.PersuasionBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numPersuasion.Enabled = False : panSkills.cboPersuasion.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_prisoner_management ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panSkills.numPrisonerManagement.Enabled = True : panSkills.cboPrisonerManagement.Enabled = True
                    Tweaks.Skills.PrisonerManagement = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.PrisonerManagementBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numPrisonerManagement.Enabled = False : panSkills.cboPrisonerManagement.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_leadership ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panSkills.numLeadership.Enabled = True : panSkills.cboLeadership.Enabled = True
                    Tweaks.Skills.Leadership = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.LeadershipBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numLeadership.Enabled = False : panSkills.cboLeadership.Enabled = False
                End If
            ElseIf InStr(strReadline, "skl_trade ") > 0 Then
                If Not warbandModule Then
                    goodRecord = 5
                Else
                    goodRecord = 5
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    ' Trade is the last name tested. A line containing none of the 24 names falls
                    ' through the whole chain and changes nothing.
                    panSkills.numTrade.Enabled = True : panSkills.cboTrade.Enabled = True
                    Tweaks.Skills.Trade = DefineFields(strReadline, Tweaks.Skills.MaxLevelField)
                    Tweaks.Skills.TradeBaseStat = DefineFields(strReadline, Tweaks.Skills.BaseStatField)
                Else
                    panSkills.numTrade.Enabled = False : panSkills.cboTrade.Enabled = False
                End If
            End If
        Loop

        ' This line is reached only after every line has been scanned. Skills absent from the file
        ' keep whatever enabled state and values they had before the call.
        objReader.Close()
    End Sub

    ''' <summary>
    ''' Reads conversation.txt with the same dialogue ids and field positions as
    ''' CreateCONVERSATION. A value whose entry is missing, too short or not a number leaves its
    ''' input disabled.
    ''' </summary>
    Public Sub GetCONVERSATIONValues()
        ' The reader is declared and opened in one statement here. A missing conversation.txt
        ' throws at this point, before any of the position fields below are reset.
        Dim fileRead As StreamReader = File.OpenText(modulePath & "\conversation.txt")
        Dim line As String

        ' Positions the writer takes from Tweaks; the same in both module types.
        Tweaks.ProsperityVillage.CompleteDeliverGrainField = 38
        Tweaks.ProsperityVillage.CompleteDeliverCattleField = 44
        Tweaks.HonorQuests.MakePeaceField = 20
        Tweaks.HonorQuests.CauseProvocationField = 35
        Tweaks.HonorQuests.IncriminateRejectField = 16
        Tweaks.HonorQuests.IncriminateSuccessField = 44
        Tweaks.HonorQuests.IncriminateRefuseSacrifice1Field = 30
        Tweaks.HonorQuests.HuntDownFugitiveField = 25
        ' Both freed-lord honour positions are 16, but they apply to different dialogue lines,
        ' freed_lord_answer_2 and defeat_lord_answer_2. Each of those lines also yields a
        ' reputation value at 12.
        Tweaks.HonorOther.AllowPrisonerLordFreeField = 16
        Tweaks.HonorOther.AllowDefeatedLordFreeField = 16
        ' Every position from here down is 12. Each of these Field members is used by exactly one
        ' branch, and each of those branches reads only that one value.
        Tweaks.RightToRule.CompanionReturnsSpreadWordField = 12
        Tweaks.RightToRule.CompanionReturnsWithLetterField = 12
        Tweaks.RightToRule.RecruitLordField = 12
        Tweaks.HonorOther.AbandonCauseOfPretenderField = 12
        Tweaks.HonorQuests.IntrigueAcceptBlameField = 12
        Tweaks.HonorQuests.IntrigueDeflectBlameField = 12
        Tweaks.HonorOther.ConfirmRansomDemandField = 12
        Tweaks.HonorQuests.DuelFailedField = 12
        Tweaks.HonorQuests.DuelSuccessRewardField = 12
        Tweaks.HonorQuests.DuelSuccessNoRewardField = 12
        Tweaks.HonorQuests.IncriminateRefuseSacrifice2Field = 12
        Tweaks.Misc.MercenaryContractLengthInitialField = 12

        line = fileRead.ReadLine
        While Not line Is Nothing
            line = fileRead.ReadLine
            ' The elder repeat value goes into a CheckBox passed as a Control. ReadFieldValue can
            ' only enable it and does not set Checked; the text at position 9 ends up in
            ' EldersRepeat.
            If InStr(line, "dlga_village_elder_request_mission_ask:village_elder_pretalk.1 ") > 0 Then
                ReadFieldValue(line, 9, panQuestsVillage.chkEldersRepeat, Tweaks.QuestRepeatTimersVillage.EldersRepeat)
            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.1 ") > 0 Then
                ' On the pre_talk.N lines, round N's opponent count appears on line .N and its
                ' reward on line .N+1. Line .2 holds round 1's reward and round 2's count, line .3
                ' holds round 3's count and round 2's reward, and so on up to .6, which carries
                ' only round 5's reward.
                ReadFieldValue(line, 12, panArena.numMeleeToDefeat1, Tweaks.ArenaMeleeRewards.Round1ToDefeat)
            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.2 ") > 0 Then
                ' The order of the two reads on one line does not matter. Each read uses its own
                ' position and writes its own Tweaks member.
                ReadFieldValue(line, 28, panArena.numMeleeReward1, Tweaks.ArenaMeleeRewards.Round1Reward)
                ReadFieldValue(line, 12, panArena.numMeleeToDefeat2, Tweaks.ArenaMeleeRewards.Round2ToDefeat)
            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.3 ") > 0 Then
                ReadFieldValue(line, 12, panArena.numMeleeToDefeat3, Tweaks.ArenaMeleeRewards.Round3ToDefeat)
                ReadFieldValue(line, 32, panArena.numMeleeReward2, Tweaks.ArenaMeleeRewards.Round2Reward)
            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.4 ") > 0 Then
                ReadFieldValue(line, 12, panArena.numMeleeToDefeat4, Tweaks.ArenaMeleeRewards.Round4ToDefeat)
                ReadFieldValue(line, 28, panArena.numMeleeReward3, Tweaks.ArenaMeleeRewards.Round3Reward)
            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.5 ") > 0 Then
                ' Lines .5 and .6 carry only rewards, at positions 24 and 16. The counts for
                ' rounds 4 and 5 come from .4 or from the training lines.
                ReadFieldValue(line, 24, panArena.numMeleeReward4, Tweaks.ArenaMeleeRewards.Round4Reward)
            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.6 ") > 0 Then
                ReadFieldValue(line, 16, panArena.numMeleeReward5, Tweaks.ArenaMeleeRewards.Round5Reward)
            ElseIf InStr(line, "dlga_arena_training_melee_intro_reward:arena_training_melee_intro_2 ") > 0 Then
                ' The training intro line carries all nine arena values. Counts sit at 8, 16, 24
                ' and 32. Rewards sit 4 places after each count at 12, 20, 28 and 36, with round
                ' 5's reward at 40. These reads overwrite anything taken from the pre_talk lines
                ' earlier in the file.
                ReadFieldValue(line, 12, panArena.numMeleeReward1, Tweaks.ArenaMeleeRewards.Round1Reward)
                ReadFieldValue(line, 8, panArena.numMeleeToDefeat1, Tweaks.ArenaMeleeRewards.Round1ToDefeat)
                ReadFieldValue(line, 20, panArena.numMeleeReward2, Tweaks.ArenaMeleeRewards.Round2Reward)
                ReadFieldValue(line, 16, panArena.numMeleeToDefeat2, Tweaks.ArenaMeleeRewards.Round2ToDefeat)
                ReadFieldValue(line, 28, panArena.numMeleeReward3, Tweaks.ArenaMeleeRewards.Round3Reward)
                ReadFieldValue(line, 24, panArena.numMeleeToDefeat3, Tweaks.ArenaMeleeRewards.Round3ToDefeat)
                ReadFieldValue(line, 36, panArena.numMeleeReward4, Tweaks.ArenaMeleeRewards.Round4Reward)
                ReadFieldValue(line, 32, panArena.numMeleeToDefeat4, Tweaks.ArenaMeleeRewards.Round4ToDefeat)
                ReadFieldValue(line, 40, panArena.numMeleeReward5, Tweaks.ArenaMeleeRewards.Round5Reward)
            ElseIf InStr(line, "dlga_arena_training_melee_explain_reward:arena_master_melee_pretalk ") > 0 Then
                ' This branch uses the same nine positions as the intro branch and writes the same
                ' members. Of all the lines that set one arena value, the one that comes last in
                ' the file decides it.
                ReadFieldValue(line, 12, panArena.numMeleeReward1, Tweaks.ArenaMeleeRewards.Round1Reward)
                ReadFieldValue(line, 8, panArena.numMeleeToDefeat1, Tweaks.ArenaMeleeRewards.Round1ToDefeat)
                ReadFieldValue(line, 20, panArena.numMeleeReward2, Tweaks.ArenaMeleeRewards.Round2Reward)
                ReadFieldValue(line, 16, panArena.numMeleeToDefeat2, Tweaks.ArenaMeleeRewards.Round2ToDefeat)
                ReadFieldValue(line, 28, panArena.numMeleeReward3, Tweaks.ArenaMeleeRewards.Round3Reward)
                ReadFieldValue(line, 24, panArena.numMeleeToDefeat3, Tweaks.ArenaMeleeRewards.Round3ToDefeat)
                ReadFieldValue(line, 36, panArena.numMeleeReward4, Tweaks.ArenaMeleeRewards.Round4Reward)
                ReadFieldValue(line, 32, panArena.numMeleeToDefeat4, Tweaks.ArenaMeleeRewards.Round4ToDefeat)
                ReadFieldValue(line, 40, panArena.numMeleeReward5, Tweaks.ArenaMeleeRewards.Round5Reward)
            ElseIf InStr(line, "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners ") > 0 Then
                ' The entry the save inserts is already there, so the save does not add it again.
                Tweaks.Prisoners.TavernKeepersBuyPrisoners = True
            ElseIf InStr(line, "dlga_companion_quitting_response:companion_quitting_no ") > 0 Then
                ' Like the elder repeat value, this value reads into a CheckBox. The text at
                ' position 8 of companion_quitting_no is stored in PreventCompanionsFromLeaving.
                ReadFieldValue(line, 8, panPartySize.chkPreventCompanionsLeaving, Tweaks.PartySize.PreventCompanionsFromLeaving)
            ElseIf InStr(line, "dlga_village_elder_deliver_grain_mission_accept:close_window ") > 0 Then
                ' The grain, cattle and peasant-training accept lines all take their reputation
                ' value from position 16. Each writes a different ReputationVillage member.
                ReadFieldValue(line, 16, panReputationVillage.numDeliverGrainAccept, Tweaks.ReputationVillage.DeliverGrainAccept)
            ElseIf InStr(line, "dlga_village_elder_deliver_grain_thank:village_elder_deliver_grain_thank_2 ") > 0 Then
                ReadFieldValue(line, 34, panReputationVillage.numDeliverGrainSuccess, Tweaks.ReputationVillage.DeliverGrainSuccess)
                ' The prosperity value comes from the same thank line as the reputation value, at
                ' the position set above (38). Changing CompleteDeliverGrainField therefore moves
                ' only this read.
                ReadFieldValue(line, Tweaks.ProsperityVillage.CompleteDeliverGrainField, panProsperityVillage.numCompleteDeliverGrain, Tweaks.ProsperityVillage.CompleteDeliverGrain)
            ElseIf InStr(line, "dlga_village_elder_deliver_cattle_mission_accept:close_window ") > 0 Then
                ReadFieldValue(line, 16, panReputationVillage.numDeliverCattleAccept, Tweaks.ReputationVillage.DeliverCattleAccept)
            ElseIf InStr(line, "dlga_start:village_elder_deliver_cattle_thank ") > 0 Then
                ReadFieldValue(line, 40, panReputationVillage.numDeliverCattleSuccess, Tweaks.ReputationVillage.DeliverCattleSuccess)
                ' On the cattle thank line, reputation comes from 40 and prosperity from 44. A
                ' line with a count of 42 yields the first value and leaves the prosperity input
                ' as it was.
                ReadFieldValue(line, Tweaks.ProsperityVillage.CompleteDeliverCattleField, panProsperityVillage.numCompleteDeliverCattle, Tweaks.ProsperityVillage.CompleteDeliverCattle)
            ElseIf InStr(line, "dlga_village_elder_train_peasants_against_bandits_mission_accept:close_window ") > 0 Then
                ReadFieldValue(line, 16, panReputationVillage.numTrainPeasantsAccept, Tweaks.ReputationVillage.TrainPeasantsAccept)
            ElseIf InStr(line, "dlga_tavernkeeper_deliver_wine:tavernkeeper_pretalk ") > 0 Then
                ' Position 75 needs a count of at least 75. Example: a record whose count is 74
                ' fails the first check in ReadFieldValue, and DeliverWineSuccess keeps its old
                ' text.
                ReadFieldValue(line, 75, panReputationTown.numDeliverWineSuccess, Tweaks.ReputationTown.DeliverWineSuccess)
            ElseIf InStr(line, "dlga_mayor_begin:lord_deal_with_night_bandits_completed ") > 0 Then
                ReadFieldValue(line, 31, panReputationTown.numNightBanditsSuccess, Tweaks.ReputationTown.NightBanditsSuccess)
            ElseIf InStr(line, "dlga_mayor_looters_quest_destroyed_2:close_window ") > 0 Then
                ReadFieldValue(line, 42, panReputationTown.numLootersSuccess, Tweaks.ReputationTown.LootersSuccess)
            ElseIf InStr(line, "dlga_mayor_begin:mayor_friendly_pretalk ") > 0 Then
                ReadFieldValue(line, 44, panReputationTown.numTroublesomeBanditsSuccess, Tweaks.ReputationTown.TroublesomeBanditsSuccess)
            ElseIf InStr(line, "dlga_mayor_begin:close_window ") > 0 Then
                ' The trailing space after close_window keeps this test from matching a
                ' close_window.1 line. Without it, such a line would land here and the next branch
                ' could never see it.
                ReadFieldValue(line, 46, panReputationTown.numMoveCattleSuccess, Tweaks.ReputationTown.MoveCattleSuccess)
            ElseIf InStr(line, "dlga_mayor_begin:close_window.1 ") > 0 Then
                ' Only a line whose id is exactly close_window.1 followed by a space reaches this
                ' branch, and the kidnapped girl value is read from position 59.
                ReadFieldValue(line, 59, panReputationTown.numKidnappedGirlSuccess, Tweaks.ReputationTown.KidnappedGirlSuccess)
            ElseIf InStr(line, "dlga_start:close_window.36 ") > 0 Then
                ' Position 77 is the highest read in this method. A record whose count is below 77
                ' leaves EscortCaravanSuccess and its input untouched.
                ReadFieldValue(line, 77, panReputationTown.numEscortCaravanSuccess, Tweaks.ReputationTown.EscortCaravanSuccess)
            ElseIf InStr(line, "dlga_tavernkeeper_buy_drinks_end:tavernkeeper_pretalk ") > 0 Then
                ReadFieldValue(line, 16, panReputationTown.numBuyDrinks, Tweaks.ReputationTown.BuyDrinks)
            ElseIf InStr(line, "dlga_lord_persuade_lords_to_make_peace_pay:close_window ") > 0 Then
                ReadFieldValue(line, 22, panReputationTown.numBringPeaceAcceptMoney, Tweaks.ReputationTown.BringPeaceAcceptMoney)
            ElseIf InStr(line, "dlga_lord_persuade_lords_to_make_peace_no_pay:close_window ") > 0 Then
                ReadFieldValue(line, 16, panReputationTown.numBringPeaceDeclineMoney, Tweaks.ReputationTown.BringPeaceDeclineMoney)
                ' The same no-pay line also feeds the honour value, at MakePeaceField (20), after
                ' the reputation value at 16.
                ReadFieldValue(line, Tweaks.HonorQuests.MakePeaceField, panHonorQuests.numMakePeace, Tweaks.HonorQuests.MakePeace)
            ElseIf InStr(line, "dlga_start:lady_escort_lady_succeeded ") > 0 Then
                ReadFieldValue(line, 46, panReputationLady.numEscortLadySuccess, Tweaks.ReputationLady.EscortLadySuccess)
            ElseIf InStr(line, "dlga_start:lady_generic_mission_succeeded ") > 0 Then
                ' Both this branch and the rescue_prisoner branch write RescueLordSuccess, from
                ' positions 42 and 38. Whichever matching line comes last in the file sets the
                ' value.
                ReadFieldValue(line, 42, panReputationLady.numRescueLordSuccess, Tweaks.ReputationLady.RescueLordSuccess)
            ElseIf InStr(line, "dlga_start:rescue_prisoner_succeed_1 ") > 0 Or InStr(line, "dlga_start:rescue_prisoner_succeed_2 ") > 0 Then
                ' Either rescue_prisoner_succeed_1 or _2 matches. Or evaluates both InStr calls,
                ' and the result is the same read at 38 for both.
                ReadFieldValue(line, 38, panReputationLady.numRescueLordSuccess, Tweaks.ReputationLady.RescueLordSuccess)
            ElseIf InStr(line, "dlga_lady_quest_duel_for_lady_3_accepted:close_window ") > 0 Then
                ReadFieldValue(line, 28, panReputationLady.numDuelAccept, Tweaks.ReputationLady.DuelAccept)
            ElseIf InStr(line, "dlga_lady_quest_duel_for_lady_3_rejected:close_window ") > 0 Then
                ReadFieldValue(line, 17, panReputationLady.numDuelReject, Tweaks.ReputationLady.DuelReject)
            ElseIf InStr(line, "dlga_lady_qst_duel_for_lady_succeeded_2:lady_pretalk ") > 0 Then
                ReadFieldValue(line, 12, panReputationLady.numDuelSuccess, Tweaks.ReputationLady.DuelSuccess)
            ElseIf InStr(line, "dlga_lady_qst_duel_for_lady_failed_2:lady_pretalk ") > 0 Then
                ReadFieldValue(line, 12, panReputationLady.numDuelFailed, Tweaks.ReputationLady.DuelFailed)
            ElseIf InStr(line, "dlga_lord_start:lord_pretalk ") > 0 Then
                ' The trailing space keeps lord_pretalk apart from lord_pretalk.1, which is read
                ' separately for the bandits-failed value. This line also supplies the honour
                ' value at CauseProvocationField (35).
                ReadFieldValue(line, 31, panReputationLord1.numRaidCaravanSuccess, Tweaks.ReputationLord.RaidCaravanSuccess)
                ReadFieldValue(line, Tweaks.HonorQuests.CauseProvocationField, panHonorQuests.numCauseProvocation, Tweaks.HonorQuests.CauseProvocation)
            ElseIf InStr(line, "dlga_quest_meet_spy_in_enemy_town_accepted:quest_meet_spy_in_enemy_town_accepted_response ") > 0 Then
                ReadFieldValue(line, 73, panReputationLord1.numMeetSpyAccept, Tweaks.ReputationLord.MeetSpyAccept)
            ElseIf InStr(line, "dlga_quest_meet_spy_in_enemy_town_completed_2:lord_pretalk ") > 0 Then
                ReadFieldValue(line, 12, panReputationLord1.numMeetSpySuccess, Tweaks.ReputationLord.MeetSpySuccess)
            ElseIf InStr(line, "dlga_lord_tell_mission_incriminate_commander_fin:lord_pretalk ") > 0 Then
                ReadFieldValue(line, 32, panReputationLord1.numIncriminateCommanderAccept, Tweaks.ReputationLord.IncriminateCommanderAccept)
            ElseIf InStr(line, "dlga_lord_tell_mission_incriminate_commander_rejected:lord_pretalk ") > 0 Then
                ReadFieldValue(line, 12, panReputationLord1.numIncriminateCommanderReject, Tweaks.ReputationLord.IncriminateCommanderReject)
                ' The rejection line gives reputation at 12 and honour at IncriminateRejectField
                ' (16). Each of the two reads is checked against the count on its own.
                ReadFieldValue(line, Tweaks.HonorQuests.IncriminateRejectField, panHonorQuests.numIncriminateReject, Tweaks.HonorQuests.IncriminateReject)
            ElseIf InStr(line, "dlga_lord_start:lord_generic_mission_completed.1 ") > 0 Then
                ReadFieldValue(line, 40, panReputationLord1.numIncriminateCommanderSuccess, Tweaks.ReputationLord.IncriminateCommanderSuccess)
                ' Reputation comes from 40 and honour from IncriminateSuccessField (44). A count
                ' of 42 passes only the first read.
                ReadFieldValue(line, Tweaks.HonorQuests.IncriminateSuccessField, panHonorQuests.numIncriminateSuccess, Tweaks.HonorQuests.IncriminateSuccess)
            ElseIf InStr(line, "dlga_lord_start:close_window ") > 0 Then
                ReadFieldValue(line, 26, panReputationLord1.numIncriminateCommanderFailed, Tweaks.ReputationLord.IncriminateCommanderFailed)
                ' dlga_lord_start:close_window with its space is tested here. The .1 form further
                ' down reaches its own branch for the kill merchant value.
                ReadFieldValue(line, Tweaks.HonorQuests.IncriminateRefuseSacrifice1Field, panHonorQuests.numIncriminateRefuseSacrifice1, Tweaks.HonorQuests.IncriminateRefuseSacrifice1)
            ElseIf InStr(line, "dlga_lord_mission_deal_with_bandits_accepted:close_window ") > 0 Then
                ReadFieldValue(line, 18, panReputationLord1.numDealWithBanditsAccept, Tweaks.ReputationLord.DealWithBanditsAccept)
            ElseIf InStr(line, "dlga_lord_start:lord_deal_with_bandits_completed ") > 0 Then
                ReadFieldValue(line, 22, panReputationLord1.numDealWithBanditsSuccess, Tweaks.ReputationLord.DealWithBanditsSuccess)
            ElseIf InStr(line, "dlga_lord_start:lord_pretalk.1 ") > 0 Then
                ' This branch sees only lord_pretalk.1 lines, because the test at lord_pretalk
                ' ends with a space and does not match them.
                ReadFieldValue(line, 22, panReputationLord1.numDealWithBanditsFailed, Tweaks.ReputationLord.DealWithBanditsFailed)
            ElseIf InStr(line, "dlga_lord_tell_mission_follow_spy_accepted:close_window ") > 0 Then
                ReadFieldValue(line, 32, panReputationLord1.numFollowSpyAccept, Tweaks.ReputationLord.FollowSpyAccept)
            ElseIf InStr(line, "dlga_lord_start:lord_follow_spy_completed ") > 0 Then
                ReadFieldValue(line, 56, panReputationLord1.numFollowSpyCaptureBoth, Tweaks.ReputationLord.FollowSpyCaptureBoth)
            ElseIf InStr(line, "dlga_lord_start:lord_follow_spy_half_completed ") > 0 Then
                ' Half-completed lines without a suffix land here, and .1 lines fall through to
                ' the next branch. Both read position 51 into different members.
                ReadFieldValue(line, 51, panReputationLord1.numFollowSpyCaptureSpy, Tweaks.ReputationLord.FollowSpyCaptureSpy)
            ElseIf InStr(line, "dlga_lord_start:lord_follow_spy_half_completed.1 ") > 0 Then
                ReadFieldValue(line, 51, panReputationLord1.numFollowSpyCaptureFacilitator, Tweaks.ReputationLord.FollowSpyCaptureFacilitator)
            ElseIf InStr(line, "dlga_lord_start:lord_follow_spy_failed ") > 0 Then
                ReadFieldValue(line, 41, panReputationLord1.numFollowSpyCaptureNeither, Tweaks.ReputationLord.FollowSpyCaptureNeither)
            ElseIf InStr(line, "dlga_lord_start:lord_generic_mission_completed.2 ") > 0 Then
                ReadFieldValue(line, 22, panReputationLord1.numSerfsSuccess, Tweaks.ReputationLord.SerfsSuccess)
            ElseIf InStr(line, "dlga_lord_bring_back_runaway_serfs_failed_1a:lord_pretalk ") > 0 Then
                ReadFieldValue(line, 12, panReputationLord1.numSerfsFailed, Tweaks.ReputationLord.SerfsFailed)
            ElseIf InStr(line, "dlga_lord_bring_back_runaway_serfs_failed_1b:close_window ") > 0 Then
                ReadFieldValue(line, 12, panReputationLord1.numSerfsLetGo, Tweaks.ReputationLord.SerfsLetGo)
            ElseIf InStr(line, "dlga_lord_tell_mission_collect_debt_accepted:close_window ") > 0 Then
                ReadFieldValue(line, 17, panReputationLord2.numCollectDebtAccept, Tweaks.ReputationLord.CollectDebtAccept)
            ElseIf InStr(line, "dlga_lord_collect_debt_pay:lord_pretalk ") > 0 Then
                ReadFieldValue(line, 16, panReputationLord2.numCollectDebtSuccess, Tweaks.ReputationLord.CollectDebtSuccess)
            ElseIf InStr(line, "dlga_lord_start:close_window.1 ") > 0 Then
                ' This branch sees only close_window.1 lines. The plain close_window line on the
                ' same lord_start dialogue was claimed earlier in the chain.
                ReadFieldValue(line, 32, panReputationLord2.numKillMerchantSuccess, Tweaks.ReputationLord.KillMerchantSuccess)
            ElseIf InStr(line, "dlga_lord_kill_local_merchant_let_go_2:lord_pretalk ") > 0 Then
                ReadFieldValue(line, 17, panReputationLord2.numKillMerchantLetGo, Tweaks.ReputationLord.KillMerchantLetGo)
            ElseIf InStr(line, "dlga_lord_mission_deliver_message_rejected_rudely_3:close_window ") > 0 Then
                ReadFieldValue(line, 12, panReputationLord2.numDeliverMessageReject, Tweaks.ReputationLord.DeliverMessageReject)
            ElseIf InStr(line, "dlga_lord_message_delivered:lord_pretalk ") > 0 Then
                ReadFieldValue(line, 30, panReputationLord2.numDeliverMessageFriendSuccess, Tweaks.ReputationLord.DeliverMessageFriendSuccess)
            ElseIf InStr(line, "dlga_lord_message_delivered_enemy:close_window ") > 0 Then
                ReadFieldValue(line, 26, panReputationLord2.numDeliverMessageEnemySuccess, Tweaks.ReputationLord.DeliverMessageEnemySuccess)
            ElseIf InStr(line, "dlga_lord_mission_hunt_down_fugitive_accepted:close_window ") > 0 Then
                ReadFieldValue(line, 17, panReputationLord2.numKillFugitiveAccept, Tweaks.ReputationLord.KillFugitiveAccept)
            ElseIf InStr(line, "dlga_lord_hunt_down_fugitive_reward_accept:lord_pretalk ") > 0 Then
                ReadFieldValue(line, 22, panReputationLord2.numKillFugitiveSuccessReward, Tweaks.ReputationLord.KillFugitiveSuccessReward)
            ElseIf InStr(line, "dlga_lord_hunt_down_fugitive_reward_reject:lord_pretalk ") > 0 Then
                ReadFieldValue(line, 21, panReputationLord2.numKillFugitiveSuccessNoReward, Tweaks.ReputationLord.KillFugitiveSuccessNoReward)
                ' The reward-reject line feeds both a reputation value at 21 and the fugitive
                ' honour value at HuntDownFugitiveField (25).
                ReadFieldValue(line, Tweaks.HonorQuests.HuntDownFugitiveField, panHonorQuests.numHuntDownFugitive, Tweaks.HonorQuests.HuntDownFugitive)
            ElseIf InStr(line, "dlga_lord_hunt_down_fugitive_fail:lord_pretalk ") > 0 Then
                ReadFieldValue(line, 17, panReputationLord2.numKillFugitiveFailed, Tweaks.ReputationLord.KillFugitiveFailed)
            ElseIf InStr(line, "dlga_lord_ask_pardon_after_renounce_peace:lord_pretalk ") > 0 Then
                ' Position 49 needs a record whose count is at least 49. Otherwise
                ' AskForPardonAccept is left unchanged.
                ReadFieldValue(line, 49, panReputationLord2.numAskForPardonAccept, Tweaks.ReputationLord.AskForPardonAccept)
            ElseIf InStr(line, "dlga_lord_ask_pardon_terms_rejected:close_window ") > 0 Then
                ReadFieldValue(line, 16, panReputationLord2.numAskForPardonReject, Tweaks.ReputationLord.AskForPardonReject)
            ElseIf InStr(line, "dlga_lord_tell_mission_capture_enemy_hero_accepted:close_window ") > 0 Then
                ReadFieldValue(line, 37, panReputationLord2.numCaptureLordAccept, Tweaks.ReputationLord.CaptureLordAccept)
            ElseIf InStr(line, "dlga_capture_enemy_hero_thank:capture_enemy_hero_thank_2 ") > 0 Then
                ' Position 69 is read from the capture thank line. A shorter record leaves
                ' CaptureLordSuccess and its input as they were.
                ReadFieldValue(line, 69, panReputationLord2.numCaptureLordSuccess, Tweaks.ReputationLord.CaptureLordSuccess)
            ElseIf InStr(line, "dlga_lord_mission_raise_troops_accepted:close_window ") > 0 Then
                ReadFieldValue(line, 37, panReputationLord2.numTrainTroopsAccept, Tweaks.ReputationLord.TrainTroopsAccept)
            ElseIf InStr(line, "dlga_lord_active_mission_2:lord_raise_troops_thank ") > 0 Then
                ReadFieldValue(line, 61, panReputationLord2.numTrainTroopsSuccess, Tweaks.ReputationLord.TrainTroopsSuccess)
            ElseIf InStr(line, "dlga_lord_mission_collect_taxes_accepted:close_window ") > 0 Then
                ReadFieldValue(line, 17, panReputationLord2.numCollectTaxesAccept, Tweaks.ReputationLord.CollectTaxesAccept)
            ElseIf InStr(line, "dlga_lord_collect_taxes_success:lord_pretalk ") > 0 Then
                ReadFieldValue(line, 44, panReputationLord2.numCollectTaxesSuccess, Tweaks.ReputationLord.CollectTaxesSuccess)
            ElseIf InStr(line, "dlga_lord_collect_taxes_fail:lord_pretalk ") > 0 Then
                ReadFieldValue(line, 12, panReputationLord2.numCollectTaxesFailed, Tweaks.ReputationLord.CollectTaxesFailed)
            ElseIf InStr(line, "dlga_lord_give_conclude_2:close_window ") > 0 Then
                ReadFieldValue(line, 22, panReputationLord3.numJoinClaimant, Tweaks.ReputationLord.JoinClaimant)
            ElseIf InStr(line, "dlga_lord_lend_companion_end:lord_pretalk.1 ") > 0 Then
                ReadFieldValue(line, 22, panReputationLord3.numLendCompanion, Tweaks.ReputationLord.LendCompanion)
            ElseIf InStr(line, "dlga_lord_report_to_army_completed:close_window ") > 0 Then
                ReadFieldValue(line, 21, panReputationLord3.numReportForCampaign, Tweaks.ReputationLord.ReportForCampaign)
            ElseIf InStr(line, "dlga_lord_mission_told_deliver_cattle_to_army_accepted:close_window ") > 0 Then
                ReadFieldValue(line, 41, panReputationLord3.numBringCattleAccept, Tweaks.ReputationLord.BringCattleAccept)
            ElseIf InStr(line, "dlga_lord_start:lord_deliver_cattle_to_army_thank ") > 0 Then
                ReadFieldValue(line, 27, panReputationLord3.numBringCattleSuccess, Tweaks.ReputationLord.BringCattleSuccess)
            ElseIf InStr(line, "dlga_lord_mission_told_scout_waypoints_accepted:close_window ") > 0 Then
                ReadFieldValue(line, 44, panReputationLord3.numScoutAccept, Tweaks.ReputationLord.ScoutAccept)
            ElseIf InStr(line, "dlga_lord_start:lord_scout_waypoints_thank ") > 0 Then
                ReadFieldValue(line, 34, panReputationLord3.numScoutSuccess, Tweaks.ReputationLord.ScoutSuccess)
            ElseIf InStr(line, "dlga_party_encounter_offer_dont_fight:close_window ") > 0 Then
                ReadFieldValue(line, 16, panReputationLord3.numBattleAvoid, Tweaks.ReputationLord.BattleAvoid)
            ElseIf InStr(line, "dlga_party_encounter_lord_hostile_ultimatum_surrender:close_window ") > 0 Then
                ReadFieldValue(line, 28, panReputationLord3.numBattleSurrenderOrDie, Tweaks.ReputationLord.BattleSurrenderOrDie)
            ElseIf InStr(line, "dlga_lord_attack_verify_cancel:close_window ") > 0 Then
                ReadFieldValue(line, 12, panReputationLord3.numBattleCallOffAttack, Tweaks.ReputationLord.BattleCallOffAttack)
            ElseIf InStr(line, "dlga_lord_attack_verify_commit:close_window ") > 0 Then
                ' Position 63 holds the attack-friend value. All the other battle branches read at
                ' 12, 16 or 28.
                ReadFieldValue(line, 63, panReputationLord3.numBattleAttackFriend, Tweaks.ReputationLord.BattleAttackFriend)
            ElseIf InStr(line, "dlga_freed_lord_answer:freed_lord_answer_2 ") > 0 Then
                ReadFieldValue(line, 12, panReputationLord3.numRescueLordFree, Tweaks.ReputationLord.RescueLordFree)
                ' Freed-lord answer 2 gives reputation at 12 and honour at
                ' AllowPrisonerLordFreeField (16).
                ReadFieldValue(line, Tweaks.HonorOther.AllowPrisonerLordFreeField, panHonorOther.numAllowPrisonerLordFree, Tweaks.HonorOther.AllowPrisonerLordFree)
            ElseIf InStr(line, "dlga_freed_lord_answer:freed_lord_answer_1 ") > 0 Then
                ReadFieldValue(line, 26, panReputationLord3.numRescueLordPrisoner, Tweaks.ReputationLord.RescueLordPrisoner)
            ElseIf InStr(line, "dlga_defeat_lord_answer:defeat_lord_answer_1 ") > 0 Then
                ReadFieldValue(line, 22, panReputationLord3.numCaptureLordPrisoner, Tweaks.ReputationLord.CaptureLordPrisoner)
            ElseIf InStr(line, "dlga_defeat_lord_answer:defeat_lord_answer_2 ") > 0 Then
                ReadFieldValue(line, 12, panReputationLord3.numCaptureLordFree, Tweaks.ReputationLord.CaptureLordFree)
                ' Defeated-lord answer 2 mirrors the freed-lord branch. Reputation comes from 12
                ' and honour from AllowDefeatedLordFreeField, which is also 16.
                ReadFieldValue(line, Tweaks.HonorOther.AllowDefeatedLordFreeField, panHonorOther.numAllowDefeatedLordFree, Tweaks.HonorOther.AllowDefeatedLordFree)
            ElseIf InStr(line, "dlga_event_triggered:companion_rejoin_response.1 ") > 0 Then
                ' From here to the end of the chain, each branch reads one value at its
                ' Tweaks-held position, which is 12 for all of them.
                ReadFieldValue(line, Tweaks.RightToRule.CompanionReturnsSpreadWordField, panRightToRule.numCompanionReturnsSpreadWord, Tweaks.RightToRule.CompanionReturnsSpreadWord)
            ElseIf InStr(line, "dlga_companion_embassy_results:companion_rejoin_response ") > 0 Then
                ReadFieldValue(line, Tweaks.RightToRule.CompanionReturnsWithLetterField, panRightToRule.numCompanionReturnsWithLetter, Tweaks.RightToRule.CompanionReturnsWithLetter)
            ElseIf InStr(line, "dlga_lord_recruit_7_decision:lord_recruit_pledge ") > 0 Then
                ReadFieldValue(line, Tweaks.RightToRule.RecruitLordField, panRightToRule.numRecruitLord, Tweaks.RightToRule.RecruitLord)
            ElseIf InStr(line, "dlga_pretender_quit_rebel:close_window ") > 0 Then
                ReadFieldValue(line, Tweaks.HonorOther.AbandonCauseOfPretenderField, panHonorOther.numAbandonCauseOfPretender, Tweaks.HonorOther.AbandonCauseOfPretender)
            ElseIf InStr(line, "dlga_intrigue_quest_state_complaint_failed:intrigue_quest_state_accept_blame ") > 0 Then
                ReadFieldValue(line, Tweaks.HonorQuests.IntrigueAcceptBlameField, panHonorQuests.numIntrigueAcceptBlame, Tweaks.HonorQuests.IntrigueAcceptBlame)
            ElseIf InStr(line, "dlga_intrigue_quest_state_complaint_failed:intrigue_quest_state_deflect_blame ") > 0 Then
                ReadFieldValue(line, Tweaks.HonorQuests.IntrigueDeflectBlameField, panHonorQuests.numIntrigueDeflectBlame, Tweaks.HonorQuests.IntrigueDeflectBlame)
            ElseIf InStr(line, "dlga_lady_captive_confirm:close_window.1 ") > 0 Then
                ReadFieldValue(line, Tweaks.HonorOther.ConfirmRansomDemandField, panHonorOther.numConfirmRansomDemand, Tweaks.HonorOther.ConfirmRansomDemand)
            ElseIf InStr(line, "dlga_lady_duel_lost_flaunt_conventions:close_window ") > 0 Then
                ReadFieldValue(line, Tweaks.HonorQuests.DuelFailedField, panHonorQuests.numDuelFailed, Tweaks.HonorQuests.DuelFailed)
            ElseIf InStr(line, "dlga_lady_qst_duel_for_lady_succeeded_1:lady_qst_duel_for_lady_succeeded_2.1 ") > 0 Then
                ReadFieldValue(line, Tweaks.HonorQuests.DuelSuccessRewardField, panHonorQuests.numDuelSuccessReward, Tweaks.HonorQuests.DuelSuccessReward)
            ElseIf InStr(line, "dlga_lady_qst_duel_for_lady_succeeded_1:lady_qst_duel_for_lady_succeeded_2.2 ") > 0 Then
                ReadFieldValue(line, Tweaks.HonorQuests.DuelSuccessNoRewardField, panHonorQuests.numDuelSuccessNoReward, Tweaks.HonorQuests.DuelSuccessNoReward)
            ElseIf InStr(line, "dlga_sacrificed_messenger_cancel_2:sacrificed_messenger_cancel_3 ") > 0 Then
                ReadFieldValue(line, Tweaks.HonorQuests.IncriminateRefuseSacrifice2Field, panHonorQuests.numIncriminateRefuseSacrifice2, Tweaks.HonorQuests.IncriminateRefuseSacrifice2)
            ElseIf InStr(line, "dlga_lord_mercenary_service_verify_2:lord_mercenary_service_accept_3 ") > 0 Then
                ' The mercenary contract length is the last test. A line matching no dialogue id
                ' passes through unchanged.
                ReadFieldValue(line, Tweaks.Misc.MercenaryContractLengthInitialField, panMisc.numMercenaryContractLengthInitial, Tweaks.Misc.MercenaryContractLengthInitial)
            End If
        End While

        ' The reader is closed only after the last line has been tested.
        fileRead.Close()
    End Sub

    ''' <summary>
    ''' Enables input and reads field position of line into tweakValue when the line holds that
    ''' field and it is a number; otherwise leaves both as they are.
    ''' </summary>
    Private Sub ReadFieldValue(ByVal line As String, ByVal position As Integer, ByVal input As Control, ByRef tweakValue As String)
        ' Two checks are joined with AndAlso, so the second is skipped when the first fails. The
        ' count, as Convert.ToInt32 makes it, must be at least position, and the field must pass
        ' IsNumeric. Example: a count of 16 with position 16 passes the first check, while 15
        ' fails it and nothing changes. IsNumeric accepts signed text such as -5.
        If Convert.ToInt32(DefineFields(line, 9999)) >= position AndAlso IsNumeric(DefineFields(line, position)) Then
            ' This sub only ever sets Enabled to True. A failing read never disables a control
            ' that is already enabled.
            input.Enabled = True
            ' DefineFields is called once more for the same position, and its result is stored
            ' without conversion. Because tweakValue is ByRef, the caller's Tweaks member receives
            ' it when the sub returns.
            tweakValue = DefineFields(line, position)
        End If
    End Sub

    ''' <summary>
    ''' Reads the reinforcement thresholds and waves from mission_templates.txt, passing the same
    ''' lines after each template's header as CreateMISSION_TEMPLATES does. A value whose line is
    ''' too short or not a number leaves its input disabled.
    ''' </summary>
    Public Sub GetMISSION_TEMPLATESValues()
        ' A missing mission_templates.txt throws here, before the sixteen position fields are
        ' reset.
        Dim reader As StreamReader = File.OpenText(modulePath & "\mission_templates.txt")
        Dim strFileLine As String

        ' Each reinforcement line holds its waves at field 8 and its troop threshold at field 12,
        ' in both module types.
        Tweaks.Reinforcements.SiegeBelfryThresholdDefendersField = 12
        Tweaks.Reinforcements.SiegeBelfryWavesDefendersField = 8
        Tweaks.Reinforcements.SiegeBelfryThresholdAttackersField = 12
        Tweaks.Reinforcements.SiegeBelfryWavesAttackersField = 8
        Tweaks.Reinforcements.SiegeThresholdDefendersField = 12
        Tweaks.Reinforcements.SiegeWavesDefendersField = 8
        Tweaks.Reinforcements.SiegeThresholdAttackersField = 12
        Tweaks.Reinforcements.SiegeWavesAttackersField = 8
        Tweaks.Reinforcements.StandardBattleThresholdDefendersField = 12
        Tweaks.Reinforcements.StandardBattleWavesDefendersField = 8
        Tweaks.Reinforcements.StandardBattleThresholdAttackersField = 12
        Tweaks.Reinforcements.StandardBattleWavesAttackersField = 8
        Tweaks.Reinforcements.VillageRaidThresholdDefendersField = 12
        Tweaks.Reinforcements.VillageRaidWavesDefendersField = 8
        Tweaks.Reinforcements.VillageRaidThresholdAttackersField = 12
        Tweaks.Reinforcements.VillageRaidWavesAttackersField = 8

        strFileLine = reader.ReadLine
        Do Until strFileLine Is Nothing
            ' Each header test below examines the line read here. Lines that SkipLines takes from
            ' the reader inside a branch are never tested as headers.
            strFileLine = reader.ReadLine

            ' The trailing space keeps the belfry and ladder tests apart, even though both share
            ' the prefix mst_castle_attack_walls_.
            If InStr(strFileLine, "mst_castle_attack_walls_belfry ") > 0 Then
                If Not warbandModule Then
                    ' SkipLines is passed 25 for a non-Warband module and 27 for a Warband module.
                    ' Both defender values come from the line it returns.
                    strFileLine = SkipLines(reader, 25)
                Else
                    strFileLine = SkipLines(reader, 27)
                End If
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.SiegeBelfryThresholdDefendersField, panReinforcements.numSiegeBelfryThresholdDefenders, Tweaks.Reinforcements.SiegeBelfryThresholdDefenders)
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.SiegeBelfryWavesDefendersField, panReinforcements.numSiegeBelfryWavesDefenders, Tweaks.Reinforcements.SiegeBelfryWavesDefenders)
                ' The attackers' pair comes from the line SkipLines returns for 1. The lead charge
                ' and village raid branches pass 0 instead.
                strFileLine = SkipLines(reader, 1)
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.SiegeBelfryThresholdAttackersField, panReinforcements.numSiegeBelfryThresholdAttackers, Tweaks.Reinforcements.SiegeBelfryThresholdAttackers)
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.SiegeBelfryWavesAttackersField, panReinforcements.numSiegeBelfryWavesAttackers, Tweaks.Reinforcements.SiegeBelfryWavesAttackers)
            ElseIf InStr(strFileLine, "mst_castle_attack_walls_ladder ") > 0 Then
                If Not warbandModule Then
                    ' For the ladder siege, the counts passed are 23 and 24, one apart, while the
                    ' belfry counts differ by two.
                    strFileLine = SkipLines(reader, 23)
                Else
                    strFileLine = SkipLines(reader, 24)
                End If
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.SiegeThresholdDefendersField, panReinforcements.numSiegeThresholdDefenders, Tweaks.Reinforcements.SiegeThresholdDefenders)
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.SiegeWavesDefendersField, panReinforcements.numSiegeWavesDefenders, Tweaks.Reinforcements.SiegeWavesDefenders)
                strFileLine = SkipLines(reader, 1)
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.SiegeThresholdAttackersField, panReinforcements.numSiegeThresholdAttackers, Tweaks.Reinforcements.SiegeThresholdAttackers)
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.SiegeWavesAttackersField, panReinforcements.numSiegeWavesAttackers, Tweaks.Reinforcements.SiegeWavesAttackers)
            ElseIf InStr(strFileLine, "mst_lead_charge ") > 0 Then
                If Not warbandModule Then
                    ' The lead charge branch is the only one where the non-Warband count (14) is
                    ' higher than the Warband one (13).
                    strFileLine = SkipLines(reader, 14)
                    ' The defenders' threshold shares the waves line in a non-Warband module.
                    ReadFieldValue(strFileLine, Tweaks.Reinforcements.StandardBattleThresholdDefendersField, panReinforcements.numStandardBattleThresholdDefenders, Tweaks.Reinforcements.StandardBattleThresholdDefenders)
                Else
                    strFileLine = SkipLines(reader, 13)
                End If
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.StandardBattleWavesDefendersField, panReinforcements.numStandardBattleWavesDefenders, Tweaks.Reinforcements.StandardBattleWavesDefenders)
                ' In a Warband module, the defenders' waves value is read before the threshold. A
                ' non-Warband module reads the threshold first, from the same line as the waves.
                If warbandModule Then
                    ' In a Warband module the defenders' threshold is two lines further on.
                    strFileLine = SkipLines(reader, 2)
                    ReadFieldValue(strFileLine, Tweaks.Reinforcements.StandardBattleThresholdDefendersField, panReinforcements.numStandardBattleThresholdDefenders, Tweaks.Reinforcements.StandardBattleThresholdDefenders)
                End If
                ' The attackers' pair comes from the line SkipLines returns for 0, in both module
                ' types.
                strFileLine = SkipLines(reader, 0)
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.StandardBattleThresholdAttackersField, panReinforcements.numStandardBattleThresholdAttackers, Tweaks.Reinforcements.StandardBattleThresholdAttackers)
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.StandardBattleWavesAttackersField, panReinforcements.numStandardBattleWavesAttackers, Tweaks.Reinforcements.StandardBattleWavesAttackers)
            ElseIf InStr(strFileLine, "mst_village_raid ") > 0 Then
                If Not warbandModule Then
                    ' For a village raid the counts are 12 and 13. Both defender values then come
                    ' from that single line.
                    strFileLine = SkipLines(reader, 12)
                Else
                    strFileLine = SkipLines(reader, 13)
                End If
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.VillageRaidThresholdDefendersField, panReinforcements.numVillageRaidThresholdDefenders, Tweaks.Reinforcements.VillageRaidThresholdDefenders)
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.VillageRaidWavesDefendersField, panReinforcements.numVillageRaidWavesDefenders, Tweaks.Reinforcements.VillageRaidWavesDefenders)
                ' As in the lead charge branch, the attackers' line is taken with 0, and both
                ' attacker values are read from it.
                strFileLine = SkipLines(reader, 0)
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.VillageRaidThresholdAttackersField, panReinforcements.numVillageRaidThresholdAttackers, Tweaks.Reinforcements.VillageRaidThresholdAttackers)
                ReadFieldValue(strFileLine, Tweaks.Reinforcements.VillageRaidWavesAttackersField, panReinforcements.numVillageRaidWavesAttackers, Tweaks.Reinforcements.VillageRaidWavesAttackers)
            End If
        Loop

        ' The reader is closed once the loop has seen Nothing from ReadLine.
        reader.Close()
    End Sub

#End Region

End Class
