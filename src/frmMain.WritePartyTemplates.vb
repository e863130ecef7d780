' Copies party_templates.txt from the module folder into party_templatesTEMP.txt line by line,
' rewriting the two size fields of eight bandit party templates with values from the bandit
' party-size panel. On each matched line, field 8 comes from a Min control and field 9 from a Max
' control, each only when that control is enabled. All other lines pass through unchanged.
Option Explicit On
Option Strict On

Imports System.IO

Partial Public Class frmMain

    Sub CreatePARTY_TEMPLATES()

        Dim sr As StreamReader = File.OpenText(Me.modulePath & "\party_templates.txt")
        ' The StreamWriter replaces any existing temp file, while the source file is only read.
        Dim sw As StreamWriter = New StreamWriter(Me.modulePath & "\party_templatesTEMP.txt")

        Dim fRead As String
        ' The first line is copied without being checked against the template names. On an empty
        ' file ReadLine returns Nothing, and only a blank line is written.
        fRead = sr.ReadLine()
        sw.WriteLine(fRead)

        While Not fRead Is Nothing

            ' Because the read comes at the top of the loop, the read that reaches end of file
            ' still runs through the body once, so the write below has to be guarded.
            fRead = sr.ReadLine

            ' The trailing space in each search text stops a longer id that merely starts with
            ' pt_looters from matching. Only the first matching branch runs, and InStr returns 0
            ' for Nothing, so the final pass falls through every branch.
            If InStr(fRead, "pt_looters ") > 0 Then
                ' Format with "0" writes the control's Value as a whole number, so 12.6 becomes
                ' 13.
                If panPartySizeBandits.numLootersMin.Enabled Then fRead = Me.UpdateFields(fRead, 8, Format(panPartySizeBandits.numLootersMin.Value, "0"))
                If panPartySizeBandits.numLootersMax.Enabled Then fRead = Me.UpdateFields(fRead, 9, Format(panPartySizeBandits.numLootersMax.Value, "0"))
            ElseIf InStr(fRead, "pt_manhunters ") > 0 Then
                If panPartySizeBandits.numManhuntersMin.Enabled Then fRead = Me.UpdateFields(fRead, 8, Format(panPartySizeBandits.numManhuntersMin.Value, "0"))
                If panPartySizeBandits.numManhuntersMax.Enabled Then fRead = Me.UpdateFields(fRead, 9, Format(panPartySizeBandits.numManhuntersMax.Value, "0"))
            ElseIf InStr(fRead, "pt_steppe_bandits ") > 0 Then
                If panPartySizeBandits.numSteppeBanditsMin.Enabled Then fRead = Me.UpdateFields(fRead, 8, Format(panPartySizeBandits.numSteppeBanditsMin.Value, "0"))
                If panPartySizeBandits.numSteppeBanditsMax.Enabled Then fRead = Me.UpdateFields(fRead, 9, Format(panPartySizeBandits.numSteppeBanditsMax.Value, "0"))
            ElseIf InStr(fRead, "pt_forest_bandits ") > 0 Then
                If panPartySizeBandits.numForestBanditsMin.Enabled Then fRead = Me.UpdateFields(fRead, 8, Format(panPartySizeBandits.numForestBanditsMin.Value, "0"))
                If panPartySizeBandits.numForestBanditsMax.Enabled Then fRead = Me.UpdateFields(fRead, 9, Format(panPartySizeBandits.numForestBanditsMax.Value, "0"))
            ElseIf InStr(fRead, "pt_mountain_bandits ") > 0 Then
                If panPartySizeBandits.numMountainBanditsMin.Enabled Then fRead = Me.UpdateFields(fRead, 8, Format(panPartySizeBandits.numMountainBanditsMin.Value, "0"))
                If panPartySizeBandits.numMountainBanditsMax.Enabled Then fRead = Me.UpdateFields(fRead, 9, Format(panPartySizeBandits.numMountainBanditsMax.Value, "0"))
            ElseIf InStr(fRead, "pt_sea_raiders ") > 0 Then
                If panPartySizeBandits.numSeaRaidersMin.Enabled Then fRead = Me.UpdateFields(fRead, 8, Format(panPartySizeBandits.numSeaRaidersMin.Value, "0"))
                If panPartySizeBandits.numSeaRaidersMax.Enabled Then fRead = Me.UpdateFields(fRead, 9, Format(panPartySizeBandits.numSeaRaidersMax.Value, "0"))
            ElseIf InStr(fRead, "pt_taiga_bandits ") > 0 Then
                ' The taiga template takes its values from the Tundra controls.
                If panPartySizeBandits.numTundraBanditsMin.Enabled Then fRead = Me.UpdateFields(fRead, 8, Format(panPartySizeBandits.numTundraBanditsMin.Value, "0"))
                If panPartySizeBandits.numTundraBanditsMax.Enabled Then fRead = Me.UpdateFields(fRead, 9, Format(panPartySizeBandits.numTundraBanditsMax.Value, "0"))
            ElseIf InStr(fRead, "pt_desert_bandits ") > 0 Then
                If panPartySizeBandits.numDesertBanditsMin.Enabled Then fRead = Me.UpdateFields(fRead, 8, Format(panPartySizeBandits.numDesertBanditsMin.Value, "0"))
                If panPartySizeBandits.numDesertBanditsMax.Enabled Then fRead = Me.UpdateFields(fRead, 9, Format(panPartySizeBandits.numDesertBanditsMax.Value, "0"))
            End If

            ' On the last pass fRead is Nothing and nothing is written.
            If Not fRead Is Nothing Then sw.WriteLine(fRead)

        End While
        ' Closing the writer flushes its buffered output, so the temp file is not complete until
        ' this runs.
        sr.Close()
        sw.Close()

    End Sub

End Class
