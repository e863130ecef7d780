Imports System.IO

Public Class ucSettings

    'folder of the running program; the Extra Files folder sits beside it
    Public appPath As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)

    ''' <summary>
    ''' Asks for the module's folder and loads it. Cancel returns False and changes nothing.
    ''' </summary>
    Public Function LoadModule() As Boolean
        Using dlgFolder As New FolderBrowserDialog
            dlgFolder.Description = "Select the folder of the module you would like to tweak."
            If dlgFolder.ShowDialog() <> DialogResult.OK Then Return False
            Return LoadModuleFolder(dlgFolder.SelectedPath)
        End Using
    End Function

    ''' <summary>
    ''' Loads the module in the chosen folder into every panel. A folder that lacks one of the files
    ''' the readers open is refused with a message naming it, and no module is loaded.
    ''' </summary>
    Public Function LoadModuleFolder(ByVal folder As String) As Boolean
        For Each fileName As String In New String() {"menus.txt", "troops.txt", "scripts.txt", "party_templates.txt", "conversation.txt", "simple_triggers.txt", "factions.txt", "item_kinds1.txt", "presentations.txt", "scenes.txt", "triggers.txt", "skills.txt", "mission_templates.txt"}
            If Not File.Exists(Path.Combine(folder, fileName)) Then
                MsgBox(fileName & " was not found in " & folder & ". Please select the folder of a module.", MsgBoxStyle.Critical)
                Return False
            End If
        Next
        frmMain.modulePath = folder
        frmMain.moduleName = Path.GetFileName(folder.TrimEnd(Path.DirectorySeparatorChar))
        frmMain.moduleLoaded = True
        frmMain.lblCurrentModule.Text = frmMain.moduleName
        frmMain.ResetAllTweakValues()
        frmMain.ResetAllControlValues()
        frmMain.DisableAllControls()
        frmMain.SetInitialValues()
        frmMain.DisplayInitialValues()
        Return True
    End Function
End Class
