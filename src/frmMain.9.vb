Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "GetValues"

    ''' <summary>
    ''' Scans triggers.txt for four merchant triggers and, for each, loads threshold, min and max. A
    ''' trigger that never appears leaves its fields, values and control states as they were before
    ''' the call.
    ''' </summary>
    Public Sub GetTRIGGERSValues()

        Dim objReader As StreamReader
        objReader = File.OpenText(modulePath & "\triggers.txt")

        Dim strReadline As String
        Dim goodRecord As Integer
        Dim goodRecordsArrayCount As Integer

        ' This first line is read here and replaced by the next ReadLine before any test, so a
        ' record on line one is never matched.
        strReadline = objReader.ReadLine

        ' The loop ends only after ReadLine has returned Nothing once. That Nothing still passes
        ' through the tests; InStr treats it as an empty string and returns 0, so no branch fires.
        Do While Not strReadline Is Nothing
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
                    goodRecord = 130
                    ' The field indices are stored even when the count check below fails. After a
                    ' mismatch, Tweaks holds indices for a record whose values were not read.
                    Tweaks.Merchants.GoodsThresholdField = 118
                    Tweaks.Merchants.GoodsMinField = 122
                    Tweaks.Merchants.GoodsMaxField = 123
                Else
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
                    panMerchants.numGoodsThreshold.Enabled = True : panMerchants.numGoodsMin.Enabled = True : panMerchants.numGoodsMax.Enabled = True
                    Tweaks.Merchants.GoodsThreshold = DefineFields(strReadline, Tweaks.Merchants.GoodsThresholdField)
                    Tweaks.Merchants.GoodsMin = DefineFields(strReadline, Tweaks.Merchants.GoodsMinField)
                    Tweaks.Merchants.GoodsMax = DefineFields(strReadline, Tweaks.Merchants.GoodsMaxField)
                Else
                    panMerchants.numGoodsThreshold.Enabled = False : panMerchants.numGoodsMin.Enabled = False : panMerchants.numGoodsMax.Enabled = False
                End If
            ElseIf InStr(strReadline, " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640236 ") > 0 _
                Or InStr(strReadline, " 0  14 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640068 ") > 0 Then 'Armorers trigger
                ' Armorers layout: threshold at count minus 13, min at minus 9, max at minus 8.
                ' Example: 64 gives 51, 55 and 56; 82 gives 69, 73 and 74. Min is always threshold
                ' + 4 and max is min + 1.
                If Not warbandModule Then
                    goodRecord = 64
                    Tweaks.Merchants.ArmorThresholdField = 51
                    Tweaks.Merchants.ArmorMinField = 55
                    Tweaks.Merchants.ArmorMaxField = 56
                Else
                    goodRecord = 82
                    Tweaks.Merchants.ArmorThresholdField = 69
                    Tweaks.Merchants.ArmorMinField = 73
                    Tweaks.Merchants.ArmorMaxField = 74
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panMerchants.numArmorThreshold.Enabled = True : panMerchants.numArmorMin.Enabled = True : panMerchants.numArmorMax.Enabled = True
                    Tweaks.Merchants.ArmorThreshold = DefineFields(strReadline, Tweaks.Merchants.ArmorThresholdField)
                    Tweaks.Merchants.ArmorMin = DefineFields(strReadline, Tweaks.Merchants.ArmorMinField)
                    Tweaks.Merchants.ArmorMax = DefineFields(strReadline, Tweaks.Merchants.ArmorMaxField)
                Else
                    panMerchants.numArmorThreshold.Enabled = False : panMerchants.numArmorMin.Enabled = False : panMerchants.numArmorMax.Enabled = False
                End If
            ElseIf InStr(strReadline, " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640258 ") > 0 _
                Or InStr(strReadline, " 0  19 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640086 ") > 0 Then 'Weapon merchants trigger
                ' Weapon merchants use the same minus 13, minus 9, minus 8 offsets as armorers.
                ' Example: 89 gives 76, 80 and 81; 112 gives 99, 103 and 104.
                If Not warbandModule Then
                    goodRecord = 89
                    Tweaks.Merchants.WeaponsThresholdField = 76
                    Tweaks.Merchants.WeaponsMinField = 80
                    Tweaks.Merchants.WeaponsMaxField = 81
                Else
                    goodRecord = 112
                    Tweaks.Merchants.WeaponsThresholdField = 99
                    Tweaks.Merchants.WeaponsMinField = 103
                    Tweaks.Merchants.WeaponsMaxField = 104
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panMerchants.numWeaponsThreshold.Enabled = True : panMerchants.numWeaponsMin.Enabled = True : panMerchants.numWeaponsMax.Enabled = True
                    Tweaks.Merchants.WeaponsThreshold = DefineFields(strReadline, Tweaks.Merchants.WeaponsThresholdField)
                    Tweaks.Merchants.WeaponsMin = DefineFields(strReadline, Tweaks.Merchants.WeaponsMinField)
                    Tweaks.Merchants.WeaponsMax = DefineFields(strReadline, Tweaks.Merchants.WeaponsMaxField)
                Else
                    panMerchants.numWeaponsThreshold.Enabled = False : panMerchants.numWeaponsMin.Enabled = False : panMerchants.numWeaponsMax.Enabled = False
                End If
            ElseIf InStr(strReadline, " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640325 ") > 0 _
                Or InStr(strReadline, " 0  11 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640141 ") > 0 Then 'Horse merchants trigger
                ' Horse merchants use the goods offsets of minus 12, minus 8, minus 7. Example: 48
                ' gives 36, 40 and 41; 63 gives 51, 55 and 56. Note that horse count 63 in one
                ' edition and armor fields 51, 55, 56 in the other are coincidental overlaps
                ' between separate records.
                If Not warbandModule Then
                    goodRecord = 48
                    Tweaks.Merchants.HorseThresholdField = 36
                    Tweaks.Merchants.HorseMinField = 40
                    Tweaks.Merchants.HorseMaxField = 41
                Else
                    goodRecord = 63
                    Tweaks.Merchants.HorseThresholdField = 51
                    Tweaks.Merchants.HorseMinField = 55
                    Tweaks.Merchants.HorseMaxField = 56
                End If
                goodRecordsArrayCount = Convert.ToInt32(DefineFields(strReadline, 9999))
                If goodRecordsArrayCount = goodRecord Then
                    panMerchants.numHorseThreshold.Enabled = True : panMerchants.numHorseMin.Enabled = True : panMerchants.numHorseMax.Enabled = True
                    Tweaks.Merchants.HorseThreshold = DefineFields(strReadline, Tweaks.Merchants.HorseThresholdField)
                    Tweaks.Merchants.HorseMin = DefineFields(strReadline, Tweaks.Merchants.HorseMinField)
                    Tweaks.Merchants.HorseMax = DefineFields(strReadline, Tweaks.Merchants.HorseMaxField)
                Else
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
        Tweaks.Skills.BaseStatField = 3

        Dim objReader As StreamReader
        objReader = File.OpenText(modulePath & "\skills.txt")

        Dim strReadline As String
        Dim goodRecord As Integer
        Dim goodRecordsArrayCount As Integer

        strReadline = objReader.ReadLine

        Do While Not strReadline Is Nothing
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

#End Region

End Class
