''' <summary>
''' Checks what saving writes into a copied module: edited values land at exact field positions,
''' untouched values stay, a backup of the originals is made, and no temporary files remain. Other
''' tests cover the warning for saving without a module, faction colours picked through the dialog
''' or taken from a default box, meeting options inserted into the village and town menus, replacing
''' one field of a line, and copying the battle-continuation file into Warband modules only.
''' </summary>
Public Class SaveTests

    ''' <summary>
    ''' Field position (from 1) of the line linesAfter lines below the first line holding key.
    ''' </summary>
    Private Shared Function FieldOf(ByVal folder As String, ByVal fileName As String, ByVal key As String, ByVal linesAfter As Integer, ByVal position As Integer) As String
        ' The key is matched as a substring, so callers end it with a space to keep it from
        ' matching longer names that begin with it.
        Dim lines As String() = File.ReadAllLines(Path.Combine(folder, fileName))
        Dim index As Integer = Array.FindIndex(lines, Function(l) l.Contains(key))
        ' Empty entries are dropped, so runs of spaces count as one separator, and position 1 is
        ' the first field.
        Return lines(index + linesAfter).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)(position - 1)
    End Function

    <Fact>
    Public Sub SaveWritesEditedValuesAfterABackup()
        Dim folder As String = CopyOfModule("Vanilla")
        Dim form As frmMain = LoadedForm(folder, False)
        ' Only these five inputs change, so the XP field left at its loaded 250 shows that
        ' untouched values survive.
        form.Panel(Of ucArena)().numRenown.Value = 35
        form.Panel(Of ucPartySize)().numBasePartySize.Value = 40
        form.Panel(Of ucReputationVillage)().numDeliverGrainAccept.Value = 9
        form.Panel(Of ucReinforcements)().numVillageRaidWavesAttackers.Value = 4
        form.Panel(Of ucFoodConsumption)().numFoodInterval.Value = 12

        ' SaveAllFiles reports through message boxes, which the helper closes and returns.
        Dim messages = ClosingMessageBoxes(AddressOf form.SaveAllFiles)

        Assert.Contains(messages, Function(m) m.Contains("Save completed successfully!"))
        Assert.Equal("35", FieldOf(folder, "menus.txt", "menu_town_tournament_won ", 0, 14))
        Assert.Equal("250", FieldOf(folder, "menus.txt", "menu_town_tournament_won ", 0, 26))
        Assert.Equal("40", FieldOf(folder, "scripts.txt", "game_get_party_companion_limit ", 1, 9))
        Assert.Equal("9", FieldOf(folder, "conversation.txt", "deliver_grain_mission_accept:close_window ", 0, 16))
        Assert.Equal("4", FieldOf(folder, "mission_templates.txt", "mst_village_raid ", 14, 8))
        ' The interval is written back with six decimals, the same form the file stored it in.
        Assert.Equal("12.000000", FieldOf(folder, "simple_triggers.txt", " 37 31 2 ", 0, 1))
        Assert.Empty(Directory.GetFiles(folder, "*TEMP.txt"))
        ' Exactly one backup folder is made; it holds 13 files, as many as LoadModuleFolder
        ' requires, and keeps the pre-edit renown of 20.
        Dim backup As String = Directory.GetDirectories(Path.Combine(folder, "TweakMB backups")).Single()
        Assert.Equal(13, Directory.GetFiles(backup).Length)
        Assert.Equal("20", FieldOf(backup, "menus.txt", "menu_town_tournament_won ", 0, 14))
    End Sub

    <Fact>
    Public Sub SaveWithoutAModuleWarns()
        Dim form As frmMain = ShownMainForm()
        form.moduleLoaded = False
        ' The button itself is clicked, so the warning comes from its own handler.
        Dim messages = ClosingMessageBoxes(Sub() form.btnSaveChanges.PerformClick())
        Assert.Contains(messages, Function(m) m.Contains("No module has been loaded!"))
    End Sub

    <Fact>
    Public Sub PickedAndDefaultFactionColorsAreSaved()
        Dim folder As String = CopyOfModule("Vanilla")
        Dim form As frmMain = LoadedForm(folder, False)
        Dim colors As ucFactionColors = form.Panel(Of ucFactionColors)()
        ' The dialog's colour is preset; clicking Swadia's current box opens the dialog and
        ' acceptDialogs answers OK, so that colour is picked.
        colors.FactionColorDialog.Color = Drawing.Color.FromArgb(255, 1, 2, 3)
        ClosingMessageBoxes(Sub() RaiseClick(colors.lblCurrentColorSwadiaBox), acceptDialogs:=True)
        ' Clicking the Vaegirs default box takes that box's colour, which the save must write as
        ' ConvertColorToInt gives it.
        RaiseClick(colors.lblDefaultColorVaegirsBox)

        ClosingMessageBoxes(AddressOf form.SaveAllFiles)

        ' RGB 1, 2, 3 packs to 1*65536 + 2*256 + 3 = 66051; the alpha of 255 is not part of the
        ' stored number.
        Assert.Equal(CStr(&H10203), FieldOf(folder, "factions.txt", "fac_kingdom_1 ", 0, 5))
        Assert.Equal(CStr(colors.ConvertColorToInt(colors.lblDefaultColorVaegirsBox.BackColor)), FieldOf(folder, "factions.txt", "fac_kingdom_2 ", 0, 5))
    End Sub

    ''' <summary>
    ''' The meeting options go into the line after the village and town menus, at the start of
    ''' the line when the option they follow or precede is not there.
    ''' </summary>
    <Fact>
    Public Sub MeetingOptionsAreAddedWhereTheirNeighbourOptionIsMissing()
        Dim folder As String = CopyOfModule("Vanilla")
        ' Appends village and town menus followed only by leave and walk options: 468 twos and
        ' then 3 put the option count at field 470, and 444 twos and then 4 put it at field 446.
        File.AppendAllText(Path.Combine(folder, "menus.txt"),
            "menu_village " & String.Join(" ", Enumerable.Repeat("2", 468)) & " 3 " & vbCrLf & "mno_village_leave 0 Leave. 0 " & vbCrLf &
            "menu_town " & String.Join(" ", Enumerable.Repeat("2", 444)) & " 4 " & vbCrLf & "mno_town_walk 0 Take_a_walk_around. 0 " & vbCrLf)
        Dim form As frmMain = LoadedForm(folder, False)
        form.Panel(Of ucQuestsVillage)().chkAddMeetToMenu.Checked = True
        form.Panel(Of ucQuestsMayor)().chkAddMeetToMenu.Checked = True

        Dim messages = ClosingMessageBoxes(AddressOf form.SaveAllFiles)

        Assert.Contains(messages, Function(m) m.Contains("Save completed successfully!"))
        Dim lines As String() = File.ReadAllLines(Path.Combine(folder, "menus.txt"))
        Dim village As Integer = Array.FindIndex(lines, Function(l) l.StartsWith("menu_village "))
        ' Adding the meeting option raises the village count from 3 to 4, and the town count
        ' likewise goes from 4 to 5.
        Assert.Equal("4", FieldOf(folder, "menus.txt", "menu_village ", 0, 470))
        ' With no neighbour option present, the meeting text goes at the start of the next line,
        ' before the existing option.
        Assert.Equal(form.Tweaks.QuestRepeatTimersVillage.AddMeetToMenuText & "mno_village_leave 0 Leave. 0 ", lines(village + 1))
        Dim town As Integer = Array.FindIndex(lines, Function(l) l.StartsWith("menu_town "))
        Assert.Equal("5", FieldOf(folder, "menus.txt", "menu_town ", 0, 446))
        Assert.Equal(form.Tweaks.QuestsMayor.AddMeetToMenuText & "mno_town_walk 0 Take_a_walk_around. 0 ", lines(town + 1))
    End Sub

    <Fact>
    Public Sub OldFieldUpdateReplacesTheLastField()
        ' Field 3 of "ab cd ef" is "ef", the last one, so only it is replaced.
        Assert.Equal("ab cd X", ShownMainForm().UpdateFieldsOld("ab cd ef", 3, "X"))
    End Sub

    Private Shared Sub RaiseClick(ByVal target As Control)
        ' OnClick is protected, so reflection raises Click as a mouse click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub BattleContinuationCopiesTheFileIntoAWarbandModuleOnly()
        Dim warband As String = CopyOfModule("Warband")
        Dim form As frmMain = LoadedForm(warband, True)
        ' Kept so the test can check that the backup holds the module's own file from before the
        ' copy.
        Dim oldTemplates As String = File.ReadAllText(Path.Combine(warband, "mission_templates.txt"))
        ClosingMessageBoxes(Sub() form.Panel(Of ucBattlesContinue)().Button1.PerformClick())
        ' The module's file must now match the one in the Extra Files folder beside the program.
        Assert.Equal(File.ReadAllText(Path.Combine(form.panSettings.appPath, "Extra Files", "mission_templates.txt")), File.ReadAllText(Path.Combine(warband, "mission_templates.txt")))
        Dim backup As String = Directory.GetDirectories(Path.Combine(warband, "TweakMB backups")).Single()
        Assert.Equal(oldTemplates, File.ReadAllText(Path.Combine(backup, "mission_templates.txt")))

        Dim vanilla As String = CopyOfModule("Vanilla")
        form = LoadedForm(vanilla, False)
        oldTemplates = File.ReadAllText(Path.Combine(vanilla, "mission_templates.txt"))
        ' A Vanilla module is refused: the file stays unchanged and no backup folder is made.
        Dim messages = ClosingMessageBoxes(Sub() form.Panel(Of ucBattlesContinue)().Button1.PerformClick())
        Assert.Contains(messages, Function(m) m.Contains("only enabled for Warband"))
        Assert.Equal(oldTemplates, File.ReadAllText(Path.Combine(vanilla, "mission_templates.txt")))
        Assert.False(Directory.Exists(Path.Combine(vanilla, "TweakMB backups")))

        'a Warband module without its own file gets the copy, with nothing to back up
        warband = CopyOfModule("Warband")
        form = LoadedForm(warband, True)
        ' Deleted after loading, so the button finds nothing to back up yet must still copy the
        ' file.
        File.Delete(Path.Combine(warband, "mission_templates.txt"))
        messages = ClosingMessageBoxes(Sub() form.Panel(Of ucBattlesContinue)().Button1.PerformClick())
        Assert.Contains(messages, Function(m) m.Contains("Tweak enabled successfully!"))
        Assert.True(File.Exists(Path.Combine(warband, "mission_templates.txt")))
    End Sub
End Class
