''' <summary>
''' Loads fresh copies of the test modules through LoadModuleFolder and checks that panel inputs are
''' filled from each module file, that entries with another layout leave their inputs disabled, and
''' that a folder lacking a required file is refused without changing the form. PanelFormulaTests
''' sets stored numbers, redisplays them as percentages, and checks that the panels' formula methods
''' give those numbers back. Every test reuses the one shown main form, so each test sets the form
''' state it depends on.
''' </summary>
Public Class LoadTests

    ''' <summary>
    ''' Runs once for each test module, and the flag sets form.warbandModule before the load.
    ''' </summary>
    <Theory>
    <InlineData("Vanilla", False)>
    <InlineData("Warband", True)>
    Public Sub LoadingAModuleFillsThePanels(ByVal kind As String, ByVal warband As Boolean)
        Dim form As frmMain = LoadedForm(CopyOfModule(kind), warband)

        Assert.True(form.moduleLoaded)
        Assert.Equal(kind, form.lblCurrentModule.Text)
        'menus
        Assert.Equal(20D, form.Panel(Of ucArena)().numRenown.Value)
        Assert.Equal(250D, form.Panel(Of ucArena)().numXPGained.Value)
        'scripts
        Assert.Equal(30D, form.Panel(Of ucPartySize)().numBasePartySize.Value)
        'simple_triggers: the interval is stored as 24.000000
        Assert.True(form.Panel(Of ucFoodConsumption)().numFoodInterval.Enabled)
        ' Enabled shows that the entry was found, and the stored fraction is read as the whole
        ' number 24.
        Assert.Equal(24D, form.Panel(Of ucFoodConsumption)().numFoodInterval.Value)
        'conversation
        Assert.Equal(5D, form.Panel(Of ucReputationVillage)().numDeliverGrainAccept.Value)
        Assert.Equal(-3D, form.Panel(Of ucReputationLord2)().numCollectTaxesAccept.Value)
        'mission_templates
        Dim reinforcements As ucReinforcements = form.Panel(Of ucReinforcements)()
        Assert.Equal({2D, 6D, 3D, 7D}, {reinforcements.numVillageRaidWavesDefenders.Value, reinforcements.numVillageRaidThresholdDefenders.Value, reinforcements.numVillageRaidWavesAttackers.Value, reinforcements.numVillageRaidThresholdAttackers.Value})
        Assert.False(reinforcements.numSiegeWavesDefenders.Enabled)
        'troops: the cattle speed is read for vanilla only
        Assert.Equal(Not warband, form.Panel(Of ucCattle)().chkCattleMoveSpeed.Checked)
    End Sub

    <Fact>
    Public Sub EntryWithAnotherLayoutLeavesItsInputDisabled()
        Dim form As frmMain = LoadedForm(CopyOfModule("Vanilla"), False)
        'menus: mno_cattle_drive_away has 10 fields, not 75
        Assert.False(form.Panel(Of ucCattle)().chkCattleMoveType.Enabled)
        'conversation: collect_taxes_fail is too short to hold field 12
        Assert.False(form.Panel(Of ucReputationLord2)().numCollectTaxesFailed.Enabled)
    End Sub

    <Fact>
    Public Sub FolderMissingAFileIsRefused()
        Dim folder As String = CopyOfModule("Vanilla")
        ' skills.txt is the twelfth of the thirteen names checked, so the check passes the earlier
        ' names before refusing the folder.
        File.Delete(Path.Combine(folder, "skills.txt"))
        Dim form As frmMain = ShownMainForm()
        ' Cleared so the asserts below show that the refused load set nothing, whatever an earlier
        ' test loaded.
        form.moduleLoaded = False
        form.modulePath = Nothing
        ' Starts as True, so the assert proves the call itself returned False.
        Dim loaded As Boolean = True
        Dim messages = ClosingMessageBoxes(Sub() loaded = form.panSettings.LoadModuleFolder(folder))
        Assert.False(loaded)
        Assert.False(form.moduleLoaded)
        Assert.Null(form.modulePath)
        Assert.Contains(messages, Function(m) m.Contains("skills.txt"))
    End Sub
End Class

Public Class PanelFormulaTests

    ''' <summary>
    ''' The save writes back what these panel methods give, so a load then a save with no edit
    ''' must give back the stored numbers, fractions in the shown value included.
    ''' </summary>
    <Fact>
    Public Sub ShownPercentagesTurnBackIntoTheStoredNumbers()
        Dim form As frmMain = LoadedForm(CopyOfModule("Vanilla"), False)
        ' The stored values are set directly, and DisplayInitialValues recomputes the shown
        ' percentages from them.
        form.Tweaks.TroopWages.BaseWageDivider = "3"
        form.Tweaks.VillageImprovementBuildTimes.EngiNumToSubtractFrom = "30"
        form.Tweaks.VillageImprovementBuildTimes.EngiNumDivider = "30"
        form.DisplayInitialValues()

        ' The base wage is shown as 25 / 3 * 100 = 833.33…, and CalcBaseWageModifier turns it back
        ' into 25 / 8.333… = 3.
        Assert.Equal("3", Format(form.Panel(Of ucTroopWages)().CalcBaseWageModifier(), "0"))
        ' The engineering effect is shown as (1 - (30 - 10) / 30) * 100 = 33.33…, and turning it
        ' back gives 10 + (1 - 0.333…) * 30 = 30.
        Assert.Equal("30", Format(form.Panel(Of ucVillageImprovements)().CalculateNumberToSubtractFrom(), "0"))
    End Sub
End Class
