Public Module TestHelpers

    ''' <summary>
    ''' The program's main form as My.Application creates it, shown so its Load handler has run.
    ''' </summary>
    Public Function ShownMainForm() As frmMain
        Dim form As frmMain = Global.MB_test.My.MyProject.Forms.frmMain
        If Not form.Visible Then form.Show()
        Application.DoEvents()
        Return form
    End Function

    Public Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "mbtest-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Runs action, closing each message box it shows (and accepting each other dialog when
    ''' acceptDialogs is set), and returns the texts the message boxes showed.
    ''' </summary>
    Public Function ClosingMessageBoxes(ByVal action As Action, Optional ByVal acceptDialogs As Boolean = False) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If f.GetType().Name.Contains("MessageBox") Then
                                            texts.Add(String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)) & " " & f.Text & " " & MessageText(f))
                                            f.Close()
                                        ElseIf acceptDialogs AndAlso f.Modal Then
                                            f.DialogResult = DialogResult.OK
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
            closer.Dispose()
        End Try
        Return texts
    End Function

    Private Function MessageText(ByVal f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If field Is Nothing Then Return ""
        Return CStr(field.GetValue(f))
    End Function
End Module

Public Module ModuleFolders

    ''' <summary>
    ''' A fresh copy of the test module (Vanilla or Warband) that a test may change.
    ''' </summary>
    Public Function CopyOfModule(ByVal kind As String) As String
        Dim folder As String = Path.Combine(NewFolder(), kind)
        Directory.CreateDirectory(folder)
        For Each f As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Module", kind))
            File.Copy(f, Path.Combine(folder, Path.GetFileName(f)))
        Next
        Return folder
    End Function

    ''' <summary>
    ''' Loads the folder as the Load Module buttons do once it is chosen.
    ''' </summary>
    Public Function LoadedForm(ByVal folder As String, ByVal warband As Boolean) As frmMain
        Dim form As frmMain = ShownMainForm()
        form.warbandModule = warband
        Assert.True(form.panSettings.LoadModuleFolder(folder))
        Return form
    End Function

    <System.Runtime.CompilerServices.Extension>
    Public Function Panel(Of T As Control)(ByVal form As frmMain) As T
        Return form.Controls.OfType(Of T)().Single()
    End Function
End Module
