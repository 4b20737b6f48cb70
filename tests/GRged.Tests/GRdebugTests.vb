Imports System.Runtime.ExceptionServices
Imports System.Xml.Serialization

''' <summary>
''' UI tests that drive the real main and Debug windows by clicking their buttons, using timers to
''' act inside modal dialogs that would otherwise block the test.
''' </summary>
Public Class GRdebugTests
    <Fact>
    Public Sub Start_OpensMainWindow()
        Dim program As New Process
        program.StartInfo.FileName = "mono"
        program.StartInfo.Arguments = """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GRged.exe") & """"
        program.StartInfo.UseShellExecute = False
        program.Start()
        Try
            Dim found As Boolean = False
            ' Polls up to 60 times, 500 ms apart (about 30 seconds); xdotool exits with 0 once a
            ' visible window titled exactly GRged exists.
            For tries As Integer = 1 To 60
                Dim search As Process = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name ^GRged$") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                search.WaitForExit()
                If search.ExitCode = 0 Then
                    found = True
                    Exit For
                End If
                Threading.Thread.Sleep(500)
            Next
            Assert.True(found, "no GRged window")
            ' The program must still be running, not merely have shown a window before exiting;
            ' Finally kills it either way.
            Assert.False(program.HasExited)
        Finally
            program.Kill()
        End Try
    End Sub

    ''' <summary>
    ''' The saved settings always have UseWeb True, yet the Debug window's box is expected checked
    ''' for a GedArchived dump and unchecked for a Cached one.
    ''' </summary>
    <Theory>
    <InlineData(RunSettings.WorkflowStageEnum.GedArchived, True)>
    <InlineData(RunSettings.WorkflowStageEnum.Cached, False)>
    Public Sub LoadDump_FillsMainWindowFromFolder(ByVal stage As RunSettings.WorkflowStageEnum, ByVal useWeb As Boolean)
        Dim folder As String = writeRun(stage)
        Using main As New GRged
            inDebugWindow(main, Sub(debugWindow)
                                    ' The stage list must hold the enum names in declaration order
                                    ' before any dump is loaded.
                                    Assert.Equal([Enum].GetNames(GetType(RunSettings.WorkflowStageEnum)), debugWindow.cboStage.Items.Cast(Of String)())
                                    loadDump(debugWindow, folder)
                                    Assert.Equal(stage.ToString(), debugWindow.cboStage.SelectedItem)
                                    Assert.Equal(useWeb, debugWindow.chkUseWeb.Checked)
                                End Sub)
            ' The main window is checked after the Debug window closes; txtRelativeID takes
            ' RootRelative, while both name boxes show the fixed text Debug, which the saved
            ' settings don't contain.
            Assert.Equal("family.ged", main.txtGedcom.Text)
            Assert.Equal("M1", main.txtMemberID.Text)
            Assert.Equal("R1", main.txtRelativeID.Text)
            Assert.Equal("Debug", main.txtRelativeName.Text)
            Assert.Equal("Debug", main.txtRootRelative.Text)
            Assert.Equal("Owner", main.txtTreeOwner.Text)
            Assert.True(main.chkPreview.Checked)
            Dim exclusions As Exclusion() = main.lstExclusions.Items.Cast(Of Exclusion)().ToArray()
            Assert.Equal({"X1", "X2"}, exclusions.Select(Function(ex) ex.DisplayName))
            Assert.Equal({"X1", "X2"}, exclusions.Select(Function(ex) ex.RelativeID))
            ' Exclusion has no ToString override, so this expects the list to display each item's
            ' DisplayName.
            Assert.Equal("X1", main.lstExclusions.GetItemText(exclusions(0)))
            Assert.Equal(folder & "\GRstubs.js", RunSettings.StubsFileName)
        End Using
    End Sub

    <Fact>
    Public Sub LoadDump_FolderWithoutSettingsThrows()
        Dim folder As String = writeRun(RunSettings.WorkflowStageEnum.Cached)
        ' Without GRged-Settings.xml, Load Dump's FileNotFoundException must reach the test
        ' through inDebugWindow's rethrow.
        File.Delete(Path.Combine(folder, "GRged-Settings.xml"))
        Using main As New GRged
            Assert.Throws(Of FileNotFoundException)(Sub() inDebugWindow(main, Sub(debugWindow) loadDump(debugWindow, folder)))
        End Using
    End Sub

    ''' <summary>
    ''' Applying Cached stores GedArchived with empty People, Spouses, Relationships and Places but
    ''' one Cache row; applying ToDatabase stores Cached with one row in every table; UseWeb is off
    ''' in both cases.
    ''' </summary>
    <Theory>
    <InlineData(RunSettings.WorkflowStageEnum.Cached, RunSettings.WorkflowStageEnum.GedArchived, 0)>
    <InlineData(RunSettings.WorkflowStageEnum.ToDatabase, RunSettings.WorkflowStageEnum.Cached, 1)>
    Public Sub Apply_PastGedArchivedOffline_ReadsDataFile(ByVal stage As RunSettings.WorkflowStageEnum, ByVal previous As RunSettings.WorkflowStageEnum, ByVal rows As Integer)
        Dim before As GRdata = Database.Data
        Dim debugWindow As GRdebug = apply(RunSettings.WorkflowStageEnum.Cached, stage)
        Assert.False(debugWindow.Visible)
        ' Database.Data must be replaced by a new GRdata object, not filled in place.
        Assert.NotSame(before, Database.Data)
        Assert.Equal(previous, RunSettings.Current.WorkflowStage)
        Assert.False(RunSettings.Current.UseWeb)
        Assert.Equal(rows, Database.Data.People.Count)
        Assert.Equal(rows, Database.Data.Spouses.Count)
        Assert.Equal(rows, Database.Data.Relationships.Count)
        Assert.Equal(rows, Database.Data.Places.Count)
        Assert.Equal(1, Database.Data.Cache.Count)
    End Sub

    <Fact>
    Public Sub Apply_UpToGedArchived_KeepsDataAndStoresPreviousStage()
        Dim before As GRdata = Database.Data
        apply(RunSettings.WorkflowStageEnum.GedArchived, RunSettings.WorkflowStageEnum.GedArchived)
        ' Up to GedArchived the same GRdata object stays, the stored stage is the one before it
        ' (Idle), and UseWeb keeps the saved True.
        Assert.Same(before, Database.Data)
        Assert.Equal(RunSettings.WorkflowStageEnum.Idle, RunSettings.Current.WorkflowStage)
        Assert.True(RunSettings.Current.UseWeb)
    End Sub

    <Fact>
    Public Sub Apply_Idle_LeavesCurrentUnchanged()
        Dim current As New RunSettings
        RunSettings.Current = current
        ' Even after a Load Dump, applying Idle leaves Current as the very object set above, still
        ' at Idle.
        apply(RunSettings.WorkflowStageEnum.Cached, RunSettings.WorkflowStageEnum.Idle)
        Assert.Same(current, RunSettings.Current)
        Assert.Equal(RunSettings.WorkflowStageEnum.Idle, current.WorkflowStage)
    End Sub

    <Theory>
    <InlineData(Nothing)>
    <InlineData("Cached")>
    Public Sub Apply_WithoutStageOrDump_WaitsAndChangesNothing(ByVal stage As String)
        ' Without a chosen stage (Nothing), or without a loaded dump, Apply must leave the window
        ' open and Current untouched.
        Dim current As New RunSettings
        RunSettings.Current = current
        Using main As New GRged
            inDebugWindow(main, Sub(debugWindow)
                                    debugWindow.cboStage.SelectedItem = stage
                                    debugWindow.btnApply.PerformClick()
                                    Assert.True(debugWindow.Visible)
                                End Sub)
        End Using
        Assert.Same(current, RunSettings.Current)
    End Sub

    ' Loads a run saved at savedStage, chooses the stage in the Debug window and applies it.
    Private Shared Function apply(ByVal savedStage As RunSettings.WorkflowStageEnum, ByVal stage As RunSettings.WorkflowStageEnum) As GRdebug
        Dim folder As String = writeRun(savedStage)
        ' Set inside the step and returned after the window has closed, so callers get a closed
        ' GRdebug.
        Dim applied As GRdebug = Nothing
        Using main As New GRged
            inDebugWindow(main, Sub(debugWindow)
                                    loadDump(debugWindow, folder)
                                    debugWindow.cboStage.SelectedItem = stage.ToString()
                                    debugWindow.btnApply.PerformClick()
                                    applied = debugWindow
                                End Sub)
        End Using
        Return applied
    End Function

    ' A saved run: GRged-Settings.xml at the stage, and GRged-Data.xml with a row in each table.
    Private Shared Function writeRun(ByVal stage As RunSettings.WorkflowStageEnum) As String
        ' A fresh random folder under the temp path, so runs don't share files.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim settings As New RunSettings
        settings.Filename = "family.ged"
        settings.MemberID = "M1"
        settings.RootRelative = "R1"
        settings.TreeOwner = "Owner"
        settings.IncludeDescendants = True
        settings.UseWeb = True
        settings.Exclusions.Add("X1")
        settings.Exclusions.Add("X2")
        settings.WorkflowStage = stage
        Using writer As New StreamWriter(Path.Combine(folder, "GRged-Settings.xml"))
            Call New XmlSerializer(GetType(RunSettings)).Serialize(writer, settings)
        End Using
        Dim data As New GRdata
        ' Row values fill each table's columns in order; Spouses gets I1 and I2, and Relationships
        ' gets 1, 2 and child.
        data.People.Rows.Add("I1")
        data.Spouses.Rows.Add("I1", "I2")
        data.Relationships.Rows.Add(1, 2, "child")
        data.Places.Rows.Add("York")
        data.Cache.Rows.Add("page", "response")
        data.WriteXml(Path.Combine(folder, "GRged-Data.xml"))
        Return folder
    End Function

    ' Opens the Debug window with the main window's Debug button and runs the steps in it; a step
    ' that fails closes the window and fails the test.
    Private Shared Sub inDebugWindow(ByVal main As GRged, ByVal steps As Action(Of GRdebug))
        Dim failure As ExceptionDispatchInfo = Nothing
        ' A forms timer ticks through the message loop that ShowDialog runs, so the steps execute
        ' while the Debug window is open and PerformClick below is still blocked.
        Dim ticker As New Timer With {.Interval = 100}
        AddHandler ticker.Tick, Sub()
                                    ' Stopped first so that a nested dialog opened by the steps,
                                    ' which also pumps messages, can't trigger the steps again.
                                    ticker.Stop()
                                    ' Single requires exactly one Debug window to be open.
                                    Dim debugWindow As GRdebug = Application.OpenForms.OfType(Of GRdebug)().Single()
                                    Try
                                        steps(debugWindow)
                                    Catch ex As Exception
                                        ' Captured rather than thrown here so the window still
                                        ' closes; Throw below rethrows it on the test thread with
                                        ' its original stack trace.
                                        failure = ExceptionDispatchInfo.Capture(ex)
                                    End Try
                                    ' Closing the window ends ShowDialog, which lets PerformClick
                                    ' return.
                                    debugWindow.Close()
                                End Sub
        main.Show()
        ticker.Start()
        ' Blocks until the Debug window closes.
        main.btnDebug.PerformClick()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ' Load Dump, with the folder dialog preset to the folder and accepted with its OK button.
    Private Shared Sub loadDump(ByVal debugWindow As GRdebug, ByVal folder As String)
        Dim ticker As New Timer With {.Interval = 100}
        AddHandler ticker.Tick, Sub()
                                    ticker.Stop()
                                    ' Takes the most recently opened form as the folder dialog
                                    ' that Load Dump shows, and clicks its OK button.
                                    Dim dialog As Form = Application.OpenForms.Cast(Of Form)().Last()
                                    dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = "OK").PerformClick()
                                End Sub
        ' Preset so the dialog opens on the dump folder and OK accepts it.
        debugWindow.fldBrowse.SelectedPath = folder
        ' Started before the click, because the click blocks until the dialog closes.
        ticker.Start()
        debugWindow.btnLoadDump.PerformClick()
    End Sub
End Class
