<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's own start: the main form is the default instance that My.Application shows.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub MainFormLoadsTreeAndPanels()
        ' Every test gets the same shown default instance, so state such as moduleLoaded carries
        ' over between tests; the assembly attribute keeps the tests from running at the same
        ' time.
        Dim form As frmMain = TestHelpers.ShownMainForm()
        Assert.Equal("Getting Started", form.treeMenu.Nodes(0).Text)
        Assert.Single(form.Controls.OfType(Of ucArena)())
        Assert.Single(form.Controls.OfType(Of ucReinforcements)())
        ' The panel must sit 6 pixels to the right of the tree menu.
        Assert.Equal(form.treeMenu.Right + 6, form.Controls.OfType(Of ucArena)().Single().Left)
    End Sub

    <Fact>
    Public Sub NodeBeforeLoadWarnsAndReturnsToGettingStarted()
        Dim form As frmMain = TestHelpers.ShownMainForm()
        ' Cleared first because an earlier test may have loaded a module on this shared form.
        form.moduleLoaded = False
        ' Choosing the second node without a module shows the warning; the helper closes the
        ' message box and collects its text.
        Dim messages = TestHelpers.ClosingMessageBoxes(Sub() form.treeMenu.SelectedNode = form.treeMenu.Nodes(1))
        Assert.Contains(messages, Function(m) m.Contains("No module has been loaded!"))
        Assert.Same(form.treeMenu.Nodes(0), form.treeMenu.SelectedNode)
    End Sub

    <Fact>
    Public Sub AboutLinkOpensAbout()
        Dim form As frmMain = TestHelpers.ShownMainForm()
        ' OnLinkClicked is protected, so reflection calls it to raise LinkClicked for the first
        ' link as a real click would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.LinkLabel3, {New LinkLabelLinkClickedEventArgs(form.LinkLabel3.Links(0))})
        Dim about As About = Application.OpenForms.OfType(Of About)().Single()
        Assert.StartsWith("Version ", about.lblVersion.Text)
        about.btnOK.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of About)())
    End Sub

    <Fact>
    Public Sub TextFromFilePrintsEachLineOrSaysItIsMissing()
        Dim folder As String = TestHelpers.NewFolder()
        ' The current directory and Console.Out are saved so the Finally block can restore them
        ' for later tests; Main then runs in the new empty folder, where MyFile.txt does not yet
        ' exist.
        Dim oldDir As String = Directory.GetCurrentDirectory()
        Dim oldOut As TextWriter = Console.Out
        Try
            Directory.SetCurrentDirectory(folder)
            Dim output As New StringWriter()
            Console.SetOut(output)
            Module1.TextFromFile.Main()
            Assert.Contains("MyFile.txt does not exist.", output.ToString())

            File.WriteAllLines(Path.Combine(folder, "MyFile.txt"), {"first", "second"})
            output = New StringWriter()
            Console.SetOut(output)
            Module1.TextFromFile.Main()
            ' RemoveEmptyEntries drops the empty piece after the last newline, leaving the two
            ' file lines and the closing message.
            Assert.Equal({"first", "second", "The end of the stream has been reached."}, output.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries))
        Finally
            Console.SetOut(oldOut)
            Directory.SetCurrentDirectory(oldDir)
        End Try
    End Sub
End Class
