' Shows one settings panel at a time on the main form and supplies helpers that turn positions in
' space-separated number text into field numbers. AddAllPanels stacks the panels at the shared
' point ucPoint. treeMenu_AfterSelect then raises the panel whose name matches the selected node's
' text, but only once moduleLoaded is True. SetInitialValues turns on okToChangePlayerFactionColor
' and runs the loaders in a fixed order. DefineFields and its variants split text on spaces to
' give a field's value, start or count, and DefineFields3, DefineFields4 and CharCount use those
' counts to turn a matched substring into a 1-based field number.
Partial Public Class frmMain

    ''' <summary>
    ''' okToChangePlayerFactionColor is set to True before any loader runs, so it is already True
    ''' while each one executes; the loaders then run strictly in the order listed.
    ''' </summary>
    Public Sub SetInitialValues()
        okToChangePlayerFactionColor = True
        GetMENUValues()
        GetTROOPSValues()
        GetSCRIPTSValues()
        GetPARTY_TEMPLATESValues()
        GetCONVERSATIONValues()
        GetSIMPLE_TRIGGERSValues()
        GetFACTIONSValues()
        GetITEM_KINDSValues()
        GetPRESENTATIONSValues()
        GetSCENESValues()
        GetTRIGGERSValues()
        GetSKILLSValues()
        GetMISSION_TEMPLATESValues()
    End Sub

    ''' <summary>
    ''' The panels all sit at the same location, so choosing one only changes z-order with
    ''' BringToFront; nothing is hidden or disposed.
    ''' </summary>
    Private Sub treeMenu_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeMenu.AfterSelect
        ' With a module loaded, the node text is compared with fixed captions; text that matches
        ' none of them leaves the current panel on top.
        If moduleLoaded = True Then
            ' The match is on the exact caption, so renaming a tree node without also changing its
            ' string here means that node no longer opens its panel.
            If treeMenu.SelectedNode.Text = "Getting Started" Then
                panGettingStarted.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Cattle Behavior" Then
                panCattle.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Settings" Then
                panSettings.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Bet Amounts & other options" Then
                panArena.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Your Party" Then
                panPartySize.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Bandit Parties" Then
                panPartySizeBandits.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Improvements (build time & cost)" Then
                panVillageImprovements.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Village Elder Quests" Then
                panQuestsVillage.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Guild Master Quests" Then
                panQuestsMayor.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Food Consumption" Then
                panFoodConsumption.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Enemy Lords (Escape Rates)" Then
                panEnemyLordEscapeCaptureRates.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Troop Recruitment" Then
                panTroopRecruitment.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Prisoner Management" Then
                panPrisoners.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Faction Colors" Then
                panFactionColors.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Ammo (arrows, bolts, etc)" Then
                panAmmo.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Troop Wages" Then
                panTroopWages.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Village Reputation" Then
                panReputationVillage.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Town Reputation" Then
                panReputationTown.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Lady Reputation" Then
                panReputationLady.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Lord Reputation (page 1)" Then
                panReputationLord1.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Lord Reputation (page 2)" Then
                panReputationLord2.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Lord Reputation (page 3)" Then
                panReputationLord3.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Tax Inefficiency" Then
                panTaxInefficiency.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Fief Income/Rents" Then
                panFiefIncome.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Assigning Fiefs" Then
                panAssigningFiefs.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Miscellaneous" Then
                panMisc.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Lady Quests" Then
                panQuestsLady.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Lord Quests" Then
                panQuestsLord.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Right to Rule" Then
                panRightToRule.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Sieges" Then
                panSieges.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Map Size (Battles)" Then
                panBattleMapSize.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Quest-related Actions" Then
                panHonorQuests.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Other Actions" Then
                panHonorOther.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Merchants (Money Available)" Then
                panMerchants.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Battle Continuation" Then
                panBattlesContinue.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Skills" Then
                panSkills.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Bandit Infestations" Then
                panBanditInfestations.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Improvements (effects)" Then
                panImprovementEffects.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Recruiting Prisoners" Then
                panRecruitPrisoners.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "AI Lord Parties" Then
                panAILords.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Reinforcements" Then
                panReinforcements.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Prosperity (village-specific)" Then
                panProsperityVillage.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Prosperity (general)" Then
                panProsperityGeneral.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "How Fiefs are Awarded" Then
                panHowFiefsAreAwarded.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Tournament Frequency" Then
                panTournamentFrequency.BringToFront()
            End If
        Else
            ' Without a loaded module, only the Getting Started node may stay selected; any other
            ' choice is undone and explained.
            If treeMenu.SelectedNode.Text <> "Getting Started" Then
                ' Setting SelectedNode from code raises AfterSelect again. That nested call takes
                ' this same branch, and it does nothing more as long as the first root node's text
                ' is Getting Started.
                treeMenu.SelectedNode = treeMenu.Nodes(0)
                MsgBox("No module has been loaded! Please click the ""Load Module"" button in the upper-right of this program and select the module you would like to tweak.", MsgBoxStyle.Critical)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each panel gets the same Location, ucPoint, and is added to the form's Controls, so every
    ''' panel overlaps the same area and treeMenu_AfterSelect decides which one is visible.
    ''' </summary>
    Private Sub AddAllPanels()
        panGettingStarted.Location = ucPoint
        Me.Controls.Add(panGettingStarted)
        panCattle.Location = ucPoint
        Me.Controls.Add(panCattle)
        panArena.Location = ucPoint
        Me.Controls.Add(panArena)
        panPartySize.Location = ucPoint
        Me.Controls.Add(panPartySize)
        panPartySizeBandits.Location = ucPoint
        Me.Controls.Add(panPartySizeBandits)
        panVillageImprovements.Location = ucPoint
        Me.Controls.Add(panVillageImprovements)
        panQuestsVillage.Location = ucPoint
        Me.Controls.Add(panQuestsVillage)
        ' Here the Location and Add calls for panFoodConsumption and panQuestsMayor are
        ' interleaved, but both panels still end up at ucPoint and in Controls.
        panFoodConsumption.Location = ucPoint
        Me.Controls.Add(panQuestsMayor)
        panQuestsMayor.Location = ucPoint
        Me.Controls.Add(panFoodConsumption)
        panEnemyLordEscapeCaptureRates.Location = ucPoint
        Me.Controls.Add(panEnemyLordEscapeCaptureRates)
        panTroopRecruitment.Location = ucPoint
        Me.Controls.Add(panTroopRecruitment)
        panPrisoners.Location = ucPoint
        Me.Controls.Add(panPrisoners)
        panFactionColors.Location = ucPoint
        Me.Controls.Add(panFactionColors)
        panAmmo.Location = ucPoint
        Me.Controls.Add(panAmmo)
        panTroopWages.Location = ucPoint
        Me.Controls.Add(panTroopWages)
        panReputationVillage.Location = ucPoint
        Me.Controls.Add(panReputationVillage)
        panReputationTown.Location = ucPoint
        Me.Controls.Add(panReputationTown)
        panReputationLady.Location = ucPoint
        Me.Controls.Add(panReputationLady)
        panReputationLord1.Location = ucPoint
        Me.Controls.Add(panReputationLord1)
        panReputationLord2.Location = ucPoint
        Me.Controls.Add(panReputationLord2)
        panReputationLord3.Location = ucPoint
        Me.Controls.Add(panReputationLord3)
        panTaxInefficiency.Location = ucPoint
        Me.Controls.Add(panTaxInefficiency)
        panFiefIncome.Location = ucPoint
        Me.Controls.Add(panFiefIncome)
        panAssigningFiefs.Location = ucPoint
        Me.Controls.Add(panAssigningFiefs)
        panMisc.Location = ucPoint
        Me.Controls.Add(panMisc)
        panQuestsLady.Location = ucPoint
        Me.Controls.Add(panQuestsLady)
        panQuestsLord.Location = ucPoint
        Me.Controls.Add(panQuestsLord)
        panRightToRule.Location = ucPoint
        Me.Controls.Add(panRightToRule)
        panSieges.Location = ucPoint
        Me.Controls.Add(panSieges)
        panBattleMapSize.Location = ucPoint
        Me.Controls.Add(panBattleMapSize)
        panHonorQuests.Location = ucPoint
        Me.Controls.Add(panHonorQuests)
        panHonorOther.Location = ucPoint
        Me.Controls.Add(panHonorOther)
        panMerchants.Location = ucPoint
        Me.Controls.Add(panMerchants)
        panBattlesContinue.Location = ucPoint
        Me.Controls.Add(panBattlesContinue)
        panSkills.Location = ucPoint
        Me.Controls.Add(panSkills)
        panBanditInfestations.Location = ucPoint
        Me.Controls.Add(panBanditInfestations)
        panImprovementEffects.Location = ucPoint
        Me.Controls.Add(panImprovementEffects)
        panRecruitPrisoners.Location = ucPoint
        Me.Controls.Add(panRecruitPrisoners)
        panAILords.Location = ucPoint
        Me.Controls.Add(panAILords)
        panReinforcements.Location = ucPoint
        Me.Controls.Add(panReinforcements)
        panProsperityVillage.Location = ucPoint
        Me.Controls.Add(panProsperityVillage)
        panProsperityGeneral.Location = ucPoint
        Me.Controls.Add(panProsperityGeneral)
        panHowFiefsAreAwarded.Location = ucPoint
        Me.Controls.Add(panHowFiefsAreAwarded)
        panTournamentFrequency.Location = ucPoint
        Me.Controls.Add(panTournamentFrequency)
        ' panBlank and panLog are stacked the same way, though the tree handler in this file never
        ' brings either one to the front.
        panBlank.Location = ucPoint
        Me.Controls.Add(panBlank)
        panLog.Location = ucPoint
        Me.Controls.Add(panLog)
    End Sub

    ''' <summary>
    ''' Fills LineIDsVanilla.SimpleTriggers with space-separated integer token strings, the text
    ''' form that DefineFields and CharCount split on spaces; BookRead and FiefIncome are left empty
    ''' in this set.
    ''' </summary>
    Private Sub SetLineIDValuesVanilla()
        LineIDsVanilla.SimpleTriggers.BanditSpawnTime = " 1 1 1 936748722493063455 "
        LineIDsVanilla.SimpleTriggers.BookRead = ""
        LineIDsVanilla.SimpleTriggers.Eating = " 37 31 2 "
        LineIDsVanilla.SimpleTriggers.FarmerProsperity = " 66 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
        LineIDsVanilla.SimpleTriggers.FiefIncome = ""
        LineIDsVanilla.SimpleTriggers.LordEscapeRates = " 9 1 3 "
        LineIDsVanilla.SimpleTriggers.LordRansomTimer = " 10 2147483679 2 144115188075855924 "
        LineIDsVanilla.SimpleTriggers.MillProsperity = " 20 6 3 1224979098644774912 648518346341351443 "
        LineIDsVanilla.SimpleTriggers.PayTroops = " 8 1 1 936748722493063285 2133 "
        LineIDsVanilla.SimpleTriggers.SchoolRelation = " 7 6 3 1224979098644774912 648518346341351501 "
        LineIDsVanilla.SimpleTriggers.TournamentFrequency = " 95 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351443 648518346341351461 "
    End Sub

    ''' <summary>
    ''' Fills the same SimpleTriggers fields on LineIDsWarband; many of the token runs differ in
    ''' length and values from the vanilla set, so the two must not be swapped.
    ''' </summary>
    Private Sub SetLineIDValuesWarband()
        LineIDsWarband.SimpleTriggers.BanditSpawnTime = " 1 1 1 936748722493063587"
        LineIDsWarband.SimpleTriggers.BookRead = " 50 2147483685 0 32 2 144115188075856179 0 "
        LineIDsWarband.SimpleTriggers.Eating = " 48 31 2 144115188075856283 0 "
        LineIDsWarband.SimpleTriggers.FarmerProsperity = " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
        LineIDsWarband.SimpleTriggers.FiefIncome = " 50 6 3 1224979098644774912 648518346341351445 648518346341351625 "
        LineIDsWarband.SimpleTriggers.LordEscapeRates = " 9 1 3 "
        LineIDsWarband.SimpleTriggers.LordRansomTimer = " 10 2147483679 2 144115188075856046 "
        LineIDsWarband.SimpleTriggers.MillProsperity = " 20 6 3 1224979098644774912 648518346341351445 "
        LineIDsWarband.SimpleTriggers.PayTroops = " 7 2133 2 144115188075856165 0 2133 2 144115188075856166 15 "
        LineIDsWarband.SimpleTriggers.SchoolRelation = " 8 6 3 1224979098644774912 648518346341351515 "
        LineIDsWarband.SimpleTriggers.TournamentFrequency = " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
    End Sub

    ''' <summary>
    ''' Returns the targetField-th space-separated token, counting from 1. For " 9 1 3 " with
    ''' targetField 2, leading spaces are skipped, "9" is field 1 and "1" is returned. If there are
    ''' fewer fields than targetField, it returns the number of fields found as a string, which is
    ''' why callers pass 9999 or 99999 to count fields.
    ''' </summary>
    Public Function DefineFields(myText As String, targetField As Integer) As String
        Dim fieldCount As Integer
        fieldCount = 0
        Dim i As Integer
        i = 1
        Dim thisNum As String
        ' An empty myText never enters the loop and gives "0", and so does targetField 0; a string
        ' of only spaces counts as one empty field and gives "1".
        Do Until fieldCount = targetField Or i > Len(myText)
            thisNum = ""
            fieldCount = fieldCount + 1

            ' Mid past the end returns "", so these space-skipping loops stop at the end of the
            ' text without an index error.
            Do While Mid(myText, i, 1) = " "
                i = i + 1
            Loop

            Do Until Mid(myText, i, 1) = " " Or i > Len(myText)
                thisNum = thisNum & Mid(myText, i, 1)
                i = i + 1
            Loop

            ' The token is returned as soon as its number is reached, before the trailing spaces
            ' are consumed.
            If fieldCount = targetField Then
                Return thisNum
            End If

            ' Consuming trailing spaces here lets the outer loop end on i > Len, so a trailing
            ' space does not create an extra empty field.
            Do While Mid(myText, i, 1) = " "
                i = i + 1
            Loop
        Loop

        ' For " 9 1 3 " with targetField 9999, the three tokens are read, i passes the end and "3"
        ' comes back as the field count.
        Return CStr(fieldCount)

    End Function

    ''' <summary>
    ''' Works the same way as DefineFields, but also reports through fieldStart the 1-based
    ''' character index where the field being read begins.
    ''' </summary>
    Public Function DefineFields2(myText As String, targetField As Integer, ByRef fieldStart As Integer) As String

        Dim fieldCount As Integer
        fieldCount = 0
        Dim i As Integer
        i = 1
        Dim thisNum As String
        Do Until fieldCount = targetField Or i > Len(myText)
            thisNum = ""
            fieldCount = fieldCount + 1

            Do While Mid(myText, i, 1) = " "
                i = i + 1
            Loop

            ' fieldStart is updated for every field scanned, so on a miss it holds the start of
            ' the last field read; with an empty myText it keeps the caller's value.
            fieldStart = i
            Do Until Mid(myText, i, 1) = " " Or i > Len(myText)
                thisNum = thisNum & Mid(myText, i, 1)
                i = i + 1
            Loop

            If fieldCount = targetField Then
                Return thisNum
            End If

            Do While Mid(myText, i, 1) = " "
                i = i + 1
            Loop
        Loop

        ' For " 9 1 3 " with targetField 3, the function returns "3" and fieldStart is 6.
        Return CStr(fieldCount)

    End Function

    ''' <summary>
    ''' Returns a 1-based field number found through marker text: the field right after
    ''' textToFindBefore, or else the field right before textToFindAfter. It returns 0 when neither
    ''' text occurs.
    ''' </summary>
    Public Function DefineFields3(myText As String, textToFindBefore As String, textToFindAfter As String) As Integer
        Dim newStartVal1 As Integer
        Dim newStartVal2 As Integer
        Dim newStartVal As Integer
        If InStr(myText, textToFindBefore) > 0 Then
            ' IndexOf is 0-based while DefineFields4 walks 1-based positions, so the fields it
            ' counts are those that start at or before this value.
            newStartVal1 = myText.IndexOf(textToFindBefore)
            ' The field count of the marker plus one makes DefineFields4 step past all the
            ' marker's fields and land on the next field. Example: for myText "5 7 9 1 3 8" and
            ' marker "9 1 3", the index is 4 and the marker has 3 fields, so DefineFields4(myText,
            ' 4, 4) gives 2 + 4 = 6, the field holding "8".
            newStartVal2 = Convert.ToInt32(DefineFields(textToFindBefore, 9999)) + 1
            Return DefineFields4(myText, newStartVal1, newStartVal2)
        ElseIf InStr(myText, textToFindAfter) > 0 Then
            newStartVal = myText.IndexOf(textToFindAfter)
            ' Taking no extra fields returns the number of fields before the match. For "5 7 9 1 3
            ' 8" with "9" this is 2, the field just before the match.
            Return DefineFields4(myText, newStartVal, 0)
        End If
        ' Because field numbers start at 1, a result of 0 marks that neither marker was found.
        Return 0

    End Function

    ''' <summary>
    ''' Counts whole fields, each with its surrounding spaces, while the scan position is still at
    ''' or before targetChar, then adds targetField more fields, and returns the total.
    ''' </summary>
    Public Function DefineFields4(myText As String, targetChar As Integer, targetField As Integer) As Integer
        Dim fieldCount As Integer
        fieldCount = 0
        Dim i As Integer
        Dim currentField As Integer
        i = 1

        ' When targetChar is 0 this loop is skipped, because i starts at 1.
        Do Until i > targetChar
            fieldCount = fieldCount + 1

            Do While Mid(myText, i, 1) = " "
                i = i + 1
            Loop

            Do Until Mid(myText, i, 1) = " " Or i > Len(myText)
                i = i + 1
            Loop

            Do While Mid(myText, i, 1) = " "
                i = i + 1
            Loop
        Loop

        currentField = 0
        ' Past the end of the text these inner loops consume nothing, but the count still rises,
        ' so the result can be larger than the number of fields in myText.
        Do Until currentField = targetField
            fieldCount = fieldCount + 1
            currentField = currentField + 1

            Do While Mid(myText, i, 1) = " "
                i = i + 1
            Loop

            Do Until Mid(myText, i, 1) = " " Or i > Len(myText)
                i = i + 1
            Loop

            Do While Mid(myText, i, 1) = " "
                i = i + 1
            Loop
        Loop

        ' Example: for "5 7 9 1 3 8" with targetChar 4 the first loop counts "5" and "7" and stops
        ' at i = 5; with targetField 4 the result is 6.
        Return fieldCount
    End Function

    ''' <summary>
    ''' Finds the findCount-th occurrence of Chars and returns the field number of the last token it
    ''' touches plus fieldsAfterFound, or 0 if there is no such occurrence.
    ''' </summary>
    Public Function CharCount(ByVal OrigString As String, ByVal Chars As String, ByVal findCount As Integer, ByVal fieldsAfterFound As Integer,
    Optional CaseSensitive As Boolean = False) As Long
        Dim vCompare As Byte
        Dim vOffset As Long
        Dim vLen2 As Long
        Dim vLenOS As Long
        Dim vCount As Long
        Dim vChar As Long
        Dim vStr As String
        Dim vReCalc As Boolean
        Dim LineEnds As Integer
        ' An empty OrigString leaves the function at its default return value of 0.
        If OrigString = vbNullString Then Exit Function
        vLenOS = Len(OrigString)
        vLen2 = Len(Chars)
        ' vOffset is the last start position where Chars still fits; if Chars is longer than
        ' OrigString, no comparison runs and 0 is returned.
        vOffset = vLenOS - vLen2 + 1
        ' By default the comparison ignores case; set CaseSensitive to True for an exact binary
        ' match.
        vCompare = IIf(CaseSensitive = True, vbBinaryCompare, vbTextCompare)
        vChar = 1
        ' The scan advances one character at a time, so overlapping matches are counted; a
        ' findCount of 0 or less skips the scan and returns 0.
        Do While vChar <= vOffset And vCount < findCount
            vStr = Mid$(OrigString, vChar, vLen2)
            If StrComp(vStr, Chars, vCompare) = 0 Then
                vCount = vCount + 1
                If vCount = findCount Then
                    vReCalc = True
                End If
            End If
            ' The increment runs after the final match as well, so when the loop ends vChar is the
            ' match's start plus one.
            vChar = vChar + 1
        Loop
        If vReCalc = True Then
            ' Substring is 0-based, so the prefix ends exactly at the match's last character.
            ' Example: for "5 7 9 1 3 8" with "9 1", vChar is 6, the prefix is "5 7 9 1" (length
            ' 7) and its field count is 4. A match ending inside a longer token still counts that
            ' token.
            LineEnds = DefineFields(OrigString.Substring(0, vChar - 2 + vLen2), 99999)
            ' Continuing the example with fieldsAfterFound 2 gives 6, the field holding "8".
            ' DefineFields returns its count as a string, which is converted to a number here.
            CharCount = LineEnds + fieldsAfterFound
        ElseIf vReCalc = False Then
            ' The result stays 0 when fewer than findCount matches were found.
            CharCount = 0
        End If
    End Function


End Class
