' Holds the main form's load, button and link handlers plus small conversion, logging and stream
' helpers. Loading the form places the panels and then fills the line ID values for both game
' variants. The two load buttons differ only in the shared warbandModule flag they set before
' calling panSettings.LoadModule. The helpers convert between hex and integers, map attribute
' names to codes, append tweak results to the log panel, and skip or copy lines through an open
' reader and writer.
Option Strict On

Partial Public Class frmMain

    ''' <summary>
    ''' All deletions share one Try with an empty Catch, so any exception is swallowed and the
    ''' deletions listed after the failing one are not attempted.
    ''' </summary>
    Public Sub DeleteTempFiles()
        Try

            My.Computer.FileSystem.DeleteFile(modulePath + "\menusTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath + "\conversationTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath + "\party_templatesTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath + "\scriptsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath + "\simple_triggersTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath + "\troopsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath + "\factionsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath + "\item_kinds1TEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath + "\presentationsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath + "\scenesTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath + "\triggersTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath + "\skillsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath + "\mission_templatesTEMP.txt")

        Catch

        End Try

    End Sub

    'Form Objects'
    '------------------------------------------------------------------------------------------------------------------------'
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Panels sit beside the tree, level with its top.
        ucPoint = New Point(treeMenu.Right + 6, treeMenu.Top)
        ' The panels are added only after ucPoint is set above. Both line ID tables are then
        ' filled at load, whichever module type is loaded later.
        AddAllPanels()
        SetLineIDValuesVanilla()
        SetLineIDValuesWarband()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        About.Show(Me)
    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        About.Show(Me)
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Selects the first root node of the tree.
        treeMenu.SelectedNode = treeMenu.Nodes(0)
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        MsgBox("Sorry! The help menu is still a work in progress!", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub btnLoadModule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadModuleVanilla.Click
        ' The flag is set before LoadModule runs, so that call sees the vanilla choice.
        warbandModule = False
        panSettings.LoadModule()
    End Sub
    Private Sub btnLoadModuleWarband_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadModuleWarband.Click
        ' The flag is set before LoadModule runs, so that call sees the Warband choice.
        warbandModule = True
        panSettings.LoadModule()
    End Sub
    '------------------------------------------------------------------------------------------------------------------------'

    'Misc Functions'
    '------------------------------------------------------------------------------------------------------------------------'
    Public Function ConvertHexToDecimal(ByVal hex As String) As Integer
        ' Parses base 16, so "1A" gives 26 and "FFFFFFFF" wraps to -1. Non-hex characters throw a
        ' FormatException.
        Return Convert.ToInt32(hex, 16)
    End Function
    Public Function ConvertDecimalToHex(ByVal int As Integer) As String
        ' Uppercase with no leading zeros: 26 gives "1A" and -1 gives "FFFFFFFF".
        Return int.ToString("X")
    End Function
    ''' <summary>
    ''' Codes 0 to 3 are the four attributes, and 16 to 19 are the same attributes offset by 16. Any
    ''' other string, such as "4" or "00", gives "".
    ''' </summary>
    Public Function ConvertSkillNumToText(ByVal skillNum As String) As String
        If skillNum = "0" Or skillNum = "16" Then
            Return "Strength"
        ElseIf skillNum = "1" Or skillNum = "17" Then
            Return "Agility"
        ElseIf skillNum = "2" Or skillNum = "18" Then
            Return "Intelligence"
        ElseIf skillNum = "3" Or skillNum = "19" Then
            Return "Charisma"
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Reverses ConvertSkillNumToText, adding 16 when isPartySkill is set; for example, "Agility"
    ''' with True gives 17. Unknown text returns 0, the same as non-party Strength.
    ''' </summary>
    Public Function ConvertSkillTextToNum(ByVal skillText As String, ByVal isPartySkill As Boolean) As Integer
        If skillText = "Strength" Then
            If Not isPartySkill Then
                Return 0
            Else
                Return 16
            End If
        ElseIf skillText = "Agility" Then
            If Not isPartySkill Then
                Return 1
            Else
                Return 17
            End If
        ElseIf skillText = "Intelligence" Then
            If Not isPartySkill Then
                Return 2
            Else
                Return 18
            End If
        ElseIf skillText = "Charisma" Then
            If Not isPartySkill Then
                Return 3
            Else
                Return 19
            End If
        Else
            Return 0
        End If
    End Function
    Public Sub UpdateLog(ByVal tweakName As String, ByVal tweakValue As String, ByVal expectedFieldCount As String, ByVal actualFieldCount As String, ByVal isEnabled As String)
        ' The counts are compared as strings, so "5" and "05" count as a mismatch. A mismatched
        ' line is prefixed with "------" to stand out in the log.
        If expectedFieldCount = actualFieldCount Then
            panLog.txtLog.Text = panLog.txtLog.Text + tweakName + ", " + tweakValue + ", " + expectedFieldCount + ", " + actualFieldCount + ", " + isEnabled + vbNewLine
        Else
            panLog.txtLog.Text = panLog.txtLog.Text + "------" + tweakName + ", " + tweakValue + ", " + expectedFieldCount + ", " + actualFieldCount + ", " + isEnabled + vbNewLine
        End If
    End Sub
    ''' <summary>
    ''' This keeps the whole number before the decimals, for example "24.000000" gives "24". Empty
    ''' input gives "".
    ''' </summary>
    Public Function RemoveDecimals(ByVal oldVal As String) As String
        Dim counter As Integer = 0
        RemoveDecimals = ""
        ' AndAlso keeps Substring from running past the end. Input with no "." is returned whole,
        ' "-3.7" gives "-3", and ".5" gives "".
        While counter < Len(oldVal) AndAlso oldVal.Substring(counter, 1) <> "."
            RemoveDecimals += oldVal.Substring(counter, 1)
            counter += 1
        End While
    End Function
    ''' <summary>
    ''' Skips numLines lines and returns the line after them (Nothing at the end of the file).
    ''' </summary>
    Public Function SkipLines(ByVal reader As System.IO.StreamReader, ByVal numLines As Integer) As String
        ' A zero or negative numLines skips nothing. Reads past the end of the stream return
        ' Nothing rather than failing.
        For i As Integer = 1 To numLines
            reader.ReadLine()
        Next
        Return reader.ReadLine()
    End Function
    ''' <summary>
    ''' Writes line, copies the next numLines lines unchanged, and returns the line after them
    ''' unwritten (Nothing at the end of the file).
    ''' </summary>
    Public Function SkipLinesWrite(ByVal reader As System.IO.StreamReader, ByVal writer As System.IO.StreamWriter, ByVal line As String, ByVal numLines As Integer) As String
        ' With numLines 2, this writes three lines and reads three. Lines read past the end come
        ' back as Nothing and are written as empty lines.
        writer.WriteLine(line)
        For i As Integer = 1 To numLines
            writer.WriteLine(reader.ReadLine())
        Next
        Return reader.ReadLine()
    End Function
    '------------------------------------------------------------------------------------------------------------------------'

End Class
