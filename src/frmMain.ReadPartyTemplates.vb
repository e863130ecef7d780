' Reads the module's party_templates.txt line by line and, for each of eight bandit party
' templates it recognises, loads that template's minimum and maximum party size into
' Tweaks.BanditPartySizes. It also enables or disables the matching pair of numeric controls on
' panPartySizeBandits. A template line is used only when DefineFields(line, 9999) converts to 15;
' otherwise its controls are disabled and its Tweaks values are left unchanged. modulePath must be
' set before this is called.
Imports System.IO

Partial Public Class frmMain

#Region "Party templates tweaks"

    'This function gets party size tweak values for bandit parties customization
    '------------------------------------------------------------------------------------------------------------------------
    Public Sub GetPARTY_TEMPLATESValues()
        ' File.OpenText throws if party_templates.txt is missing from modulePath, so nothing is
        ' loaded or enabled in that case.
        Dim reader As StreamReader = File.OpenText(modulePath & "\party_templates.txt")
        Dim InLine As String
        Dim allFields As Integer
        Dim requiredFields As Integer

        ' This first ReadLine only primes the loop test, because each pass reads again before
        ' matching, so the file's first line is never examined. When the final ReadLine returns
        ' Nothing, InStr on Nothing returns 0, so that last pass matches no branch and the loop
        ' then exits.
        InLine = reader.ReadLine
        Do While Not InLine Is Nothing
            InLine = reader.ReadLine
            ' The trailing space in each search string stops it matching longer identifiers that
            ' begin with the same text. CompareMethod.Binary makes the match case-sensitive.
            ' Because the branches are ElseIf, a line is handled by the first template it contains
            ' and by no other.
            If InStr(InLine, "pt_looters ", CompareMethod.Binary) > 0 Then
                requiredFields = 15
                ' Convert.ToInt32 throws if the value from DefineFields is not numeric, which ends
                ' the read at that line. For example, a result of "15" passes the check, while
                ' "14" takes the Else branch.
                allFields = Convert.ToInt32(DefineFields(InLine, 9999))
                If allFields = requiredFields Then
                    panPartySizeBandits.numLootersMin.Enabled = True
                    panPartySizeBandits.numLootersMax.Enabled = True
                    ' Fields 8 and 9 of the same line become the minimum and maximum respectively.
                    ' Every template below uses the same two positions, so a file whose layout
                    ' differs only loads correctly if its field count is no longer 15.
                    Tweaks.BanditPartySizes.LootersMin = DefineFields(InLine, 8)
                    Tweaks.BanditPartySizes.LootersMax = DefineFields(InLine, 9)
                Else
                    ' Only the controls are disabled here; the Tweaks values keep whatever they
                    ' held before this call.
                    panPartySizeBandits.numLootersMin.Enabled = False
                    panPartySizeBandits.numLootersMax.Enabled = False
                End If
            ElseIf InStr(InLine, "pt_manhunters ", CompareMethod.Binary) > 0 Then
                requiredFields = 15
                allFields = Convert.ToInt32(DefineFields(InLine, 9999))
                If allFields = requiredFields Then
                    panPartySizeBandits.numManhuntersMin.Enabled = True
                    panPartySizeBandits.numManhuntersMax.Enabled = True
                    Tweaks.BanditPartySizes.ManhuntersMin = DefineFields(InLine, 8)
                    Tweaks.BanditPartySizes.ManhuntersMax = DefineFields(InLine, 9)
                Else
                    panPartySizeBandits.numManhuntersMin.Enabled = False
                    panPartySizeBandits.numManhuntersMax.Enabled = False
                End If
            ElseIf InStr(InLine, "pt_steppe_bandits ", CompareMethod.Binary) > 0 Then
                requiredFields = 15
                allFields = Convert.ToInt32(DefineFields(InLine, 9999))
                If allFields = requiredFields Then
                    panPartySizeBandits.numSteppeBanditsMin.Enabled = True
                    panPartySizeBandits.numSteppeBanditsMax.Enabled = True
                    Tweaks.BanditPartySizes.SteppeBanditsMin = DefineFields(InLine, 8)
                    Tweaks.BanditPartySizes.SteppeBanditsMax = DefineFields(InLine, 9)
                Else
                    panPartySizeBandits.numSteppeBanditsMin.Enabled = False
                    panPartySizeBandits.numSteppeBanditsMax.Enabled = False
                End If
            ElseIf InStr(InLine, "pt_forest_bandits ", CompareMethod.Binary) > 0 Then
                requiredFields = 15
                allFields = Convert.ToInt32(DefineFields(InLine, 9999))
                If allFields = requiredFields Then
                    panPartySizeBandits.numForestBanditsMin.Enabled = True
                    panPartySizeBandits.numForestBanditsMax.Enabled = True
                    Tweaks.BanditPartySizes.ForestBanditsMin = DefineFields(InLine, 8)
                    Tweaks.BanditPartySizes.ForestBanditsMax = DefineFields(InLine, 9)
                Else
                    panPartySizeBandits.numForestBanditsMin.Enabled = False
                    panPartySizeBandits.numForestBanditsMax.Enabled = False
                End If
            ElseIf InStr(InLine, "pt_mountain_bandits ", CompareMethod.Binary) > 0 Then
                requiredFields = 15
                allFields = Convert.ToInt32(DefineFields(InLine, 9999))
                If allFields = requiredFields Then
                    panPartySizeBandits.numMountainBanditsMin.Enabled = True
                    panPartySizeBandits.numMountainBanditsMax.Enabled = True
                    Tweaks.BanditPartySizes.MountainBanditsMin = DefineFields(InLine, 8)
                    Tweaks.BanditPartySizes.MountainBanditsMax = DefineFields(InLine, 9)
                Else
                    panPartySizeBandits.numMountainBanditsMin.Enabled = False
                    panPartySizeBandits.numMountainBanditsMax.Enabled = False
                End If
            ElseIf InStr(InLine, "pt_sea_raiders ", CompareMethod.Binary) > 0 Then
                requiredFields = 15
                allFields = Convert.ToInt32(DefineFields(InLine, 9999))
                If allFields = requiredFields Then
                    panPartySizeBandits.numSeaRaidersMin.Enabled = True
                    panPartySizeBandits.numSeaRaidersMax.Enabled = True
                    Tweaks.BanditPartySizes.SeaRaidersBanditsMin = DefineFields(InLine, 8)
                    Tweaks.BanditPartySizes.SeaRaidersBanditsMax = DefineFields(InLine, 9)
                Else
                    panPartySizeBandits.numSeaRaidersMin.Enabled = False
                    panPartySizeBandits.numSeaRaidersMax.Enabled = False
                End If
            ElseIf InStr(InLine, "pt_taiga_bandits ", CompareMethod.Binary) > 0 Then
                requiredFields = 15
                allFields = Convert.ToInt32(DefineFields(InLine, 9999))
                If allFields = requiredFields Then
                    ' The taiga and desert templates load only when warbandModule is True. If the
                    ' count matches but warbandModule is False, neither the controls nor the
                    ' Tweaks values are touched, so they keep their earlier state. The Else branch
                    ' still disables the controls whatever warbandModule holds.
                    If warbandModule = True Then
                        panPartySizeBandits.numTundraBanditsMin.Enabled = True
                        panPartySizeBandits.numTundraBanditsMax.Enabled = True
                        ' Taiga lines feed the Tundra fields and controls, so a template name and
                        ' its Tweaks name need not agree.
                        Tweaks.BanditPartySizes.TundraBanditsMin = DefineFields(InLine, 8)
                        Tweaks.BanditPartySizes.TundraBanditsMax = DefineFields(InLine, 9)
                    End If
                Else
                    panPartySizeBandits.numTundraBanditsMin.Enabled = False
                    panPartySizeBandits.numTundraBanditsMax.Enabled = False
                End If
            ElseIf InStr(InLine, "pt_desert_bandits ", CompareMethod.Binary) > 0 Then
                requiredFields = 15
                allFields = Convert.ToInt32(DefineFields(InLine, 9999))
                If allFields = requiredFields Then
                    If warbandModule = True Then
                        panPartySizeBandits.numDesertBanditsMin.Enabled = True
                        panPartySizeBandits.numDesertBanditsMax.Enabled = True
                        Tweaks.BanditPartySizes.DesertBanditsMin = DefineFields(InLine, 8)
                        Tweaks.BanditPartySizes.DesertBanditsMax = DefineFields(InLine, 9)
                    End If
                Else
                    panPartySizeBandits.numDesertBanditsMin.Enabled = False
                    panPartySizeBandits.numDesertBanditsMax.Enabled = False
                End If
            End If
        Loop
        ' Closed only after the whole file is read, so every recognised template seen before end
        ' of file has been applied by this point.
        reader.Close()
    End Sub
#End Region

End Class
