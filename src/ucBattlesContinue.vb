' Copies a replacement mission_templates.txt from the application's Extra Files folder into the
' current module folder, and works only when the module is Warband. The click handler first saves
' the module's existing file into a new timestamped folder under TweakMB backups, and only then
' overwrites it.
Imports System.IO

Public Class ucBattlesContinue

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not frmMain.warbandModule Then
            MsgBox("Sorry! This tweak is only enabled for Warband!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If File.Exists(frmMain.panSettings.appPath & "\Extra Files\mission_templates.txt") Then
            ' The backup runs outside the Try, so an error while backing up is not caught by the
            ' copy's error message.
            BackupMissionTemplates()
            Try
                FileCopy(frmMain.panSettings.appPath & "\Extra Files\mission_templates.txt", frmMain.modulePath & "\mission_templates.txt")
                MsgBox("Tweak enabled successfully! If you experience any issues, please restore the backup copy of your mission_templates.txt file.", MsgBoxStyle.Information)
            Catch ex As Exception
                MsgBox("There was an error copying the file.  The tweak has not been enabled.", MsgBoxStyle.Critical)
            End Try
        Else
            MsgBox("mission_templates.txt not found. Please ensure the ""Extra Files"" folder was extracted along with the TweakMB executable.", MsgBoxStyle.Critical)
            Exit Sub
        End If
    End Sub

    Sub BackupMissionTemplates()
        Dim timeNow As String
        Dim backupDir As String
        ' Dots replace slashes and colons so the timestamp is valid as a folder name.
        timeNow = Format(Date.Now, "MM.dd.yy, HH.mm.ss")
        backupDir = frmMain.modulePath & "\TweakMB backups\" & timeNow
        If Not Directory.Exists(backupDir) Then
            Directory.CreateDirectory(backupDir)
        End If
        ' With no existing file, the backup folder is left empty.
        If File.Exists(frmMain.modulePath & "\mission_templates.txt") Then
            ' Overwriting is allowed because two clicks within one second share a folder.
            File.Copy(frmMain.modulePath & "\mission_templates.txt", backupDir & "\mission_templates.txt", True)
        End If
    End Sub
End Class
