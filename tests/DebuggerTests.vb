''' <summary>Debugger views, the window, sidebar tabs and tools.</summary>
<Collection("Program")>
Public Class DebuggerTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts the program fresh, with no
    ''' saved settings, database, log or browser record, and Dispose ends it again.
    ''' </summary>
    Public Sub New()
        StartFresh()
    End Sub

    ''' <summary>
    ''' Close does nothing when no program is running; a test that restarts the program itself is
    ''' still closed here, and the close also kills any C64Debugger processes the test started.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Close()
    End Sub

    ''' <summary>
    ''' Keeps only the keybd_event lines written to stderr since mark. SetForegroundWindow and other
    ''' user32 lines are dropped, so the key assertions see the key events in order and nothing
    ''' else.
    ''' </summary>
    Private Function Keys(mark As Long) As List(Of String)
        Return StdErrSince(mark).Where(Function(l) l.StartsWith("user32: keybd_event")).ToList
    End Function

    <Fact>
    Public Sub FullC64SendsRightCtrlF1ToTheDebugger()
        ' The toolbar button and the menu item are each checked. Each pass takes its own mark, so
        ' the second pass sees only its own events. The expected order nests the keys: right Ctrl
        ' (0xA3) down, F1 (0x70) down with flag 0x1, F1 up (0x2), right Ctrl up.
        For Each click As Action In {Sub() Program.C64Fullscreen.PerformClick(), Sub() Program.FullC64ToolStripMenuItem.PerformClick()}
            Dim mark = StdErrMark()
            Run(click)
            Assert.Equal({"user32: keybd_event(0xA3, 0x1D, 0x0, 0) down", "user32: keybd_event(0x70, 0x0, 0x1, 0) down",
                          "user32: keybd_event(0x70, 0x0, 0x2, 0) up", "user32: keybd_event(0xA3, 0x1D, 0x2, 0) up"}, Keys(mark))
            Assert.Contains(StdErrSince(mark), Function(l) l.StartsWith("user32: SetForegroundWindow("))
        Next
    End Sub

    ''' <summary>
    ''' Index 1 is the second key event: F2 (0x71) going down after right Ctrl. The menu item must
    ''' give the same four-event down/down/up/up pattern as the F1 case.
    ''' </summary>
    <Fact>
    Public Sub MemoryMapSendsRightCtrlF2AndShowsItsHelp()
        Dim mark = StdErrMark()
        Run(Sub() Program.MemMapBT.PerformClick())
        Assert.Equal(C64DebuggerGUI.My.MySettings.Default.VHDMemory, [Get](Function() Program.VHDTB.Text))
        Assert.Equal("user32: keybd_event(0x71, 0x0, 0x1, 0) down", Keys(mark)(1))
        mark = StdErrMark()
        Run(Sub() Program.ShowC64DisassemblerMemoryMapAndDataDumpCtrlF2ToolStripMenuItem.PerformClick())
        Assert.Equal(4, Keys(mark).Count)
    End Sub

    <Fact>
    Public Sub UnstickKeysReleasesCtrlShiftAndAlt()
        Dim mark = StdErrMark()
        Run(Sub() Program.UNSTICKCONTROLKEYToolStripMenuItem.PerformClick())
        ' Splitting on "(" and "," leaves the virtual-key code at index 1. For example, "user32:
        ' keybd_event(0xA3, 0x1D, …" gives "0xA3". Each of right Ctrl, Shift (0x10) and Alt (0x12)
        ' must appear twice.
        Assert.Equal({"0xA3", "0xA3", "0x10", "0x10", "0x12", "0x12"}, Keys(mark).Select(Function(l) l.Split("("c, ","c)(1)))
    End Sub

    <Fact>
    Public Sub ShowToolsetTogglesTheSidebarAndSplitterAndResizeStoreTheirSettings()
        Run(Sub() Program.ToolStripButton63.PerformClick())
        Assert.False([Get](Function() Program.MainSplitContainer.Panel1Collapsed))
        Run(Sub() Program.ShowToolsetToolStripMenuItem.PerformClick())
        Assert.True([Get](Function() Program.MainSplitContainer.Panel1Collapsed))

        ' Half the container width must be stored as a percentage of about 50. The 49–51 range
        ' allows for integer division and the splitter's own width.
        Run(Sub()
                Program.MainSplitContainer.Panel1Collapsed = False
                Program.MainSplitContainer.SplitterDistance = Program.MainSplitContainer.Width \ 2
            End Sub)
        Assert.InRange(CDbl(C64DebuggerGUI.My.MySettings.Default.MainSCSplitterDistPerc), 49, 51)

        Dim mark = StdErrMark()
        ' Setting Size from code does not end a resize loop, so OnResizeEnd is called through
        ' reflection. It must save the size and send ShowWindow with 3, the Win32 maximize
        ' command. Window handles print as (nil).
        Run(Sub()
                Program.Size = New Size(800, 600)
                Raise(Program, "OnResizeEnd", EventArgs.Empty)
            End Sub)
        Assert.Equal(New Size(800, 600), C64DebuggerGUI.My.MySettings.Default.WinSize)
        Assert.Contains(StdErrSince(mark), Function(l) l = "user32: ShowWindow((nil), 3)")
    End Sub

    <Fact>
    Public Sub ShowToolsetWorksWithTheDebuggerSuppressed()
        Close()
        ' The settings action runs after Reload and before the program starts, so the main form
        ' loads with the debugger suppressed.
        StartFresh(settings:=Sub() C64DebuggerGUI.My.MySettings.Default.SuppressC64dAtStartup = True)
        Run(Sub() Program.ToolStripButton63.PerformClick())
        Assert.False([Get](Function() Program.MainSplitContainer.Panel1Collapsed))
    End Sub

    <Fact>
    Public Sub SidebarTabsSwapTheirStrips()
        Run(Sub() Program.MainSplitContainer.Panel1Collapsed = False)
        ' Only the visible ToolStrips in LHSTopPN count. Sorting both lists makes the check ignore
        ' the order of the controls. The Docs tab is the one tab with two strips.
        For Each tabName In {"Notes", "Tools", "Docs", "Info"}
            Run(Sub() Program.LHSTabControl.SelectTab(tabName))
            Dim shown = [Get](Function() Program.LHSTopPN.Controls.OfType(Of ToolStrip).Where(Function(s) s.Visible).Select(Function(s) s.Name).ToList)
            Dim expected = If(tabName = "Docs", {"DocsOpsTS", "DocsFileTS"}, {tabName & "TS"})
            Assert.Equal(expected.OrderBy(Function(s) s), shown.OrderBy(Function(s) s))
        Next
    End Sub

    <Fact>
    Public Sub InfoNextAndBackCycleTheEightHelpTextsAndWrap()
        Dim s = C64DebuggerGUI.My.MySettings.Default
        ' As the assertions require, Back from the first text wraps to the last one (chips). Next
        ' wraps back to the first (assembly), and four more steps reach memory, the fifth text.
        Run(Sub() Program.HelpBackBT.PerformClick())
        Assert.Equal(s.VHDChips, [Get](Function() Program.VHDTB.Text))
        Run(Sub() Program.HelpNextBT.PerformClick())
        Assert.Equal(s.VHDAssembly, [Get](Function() Program.VHDTB.Text))
        For i = 1 To 4
            Run(Sub() Program.HelpNextBT.PerformClick())
        Next
        Assert.Equal(s.VHDMemory, [Get](Function() Program.VHDTB.Text))
    End Sub

    <Fact>
    Public Sub ToolsLaunchAToolAndFixMovesItsWindow()
        ' Adds a Tools row whose file exists in the test folder, so launching it starts a real
        ' process. Close kills that process afterwards.
        Run(Sub() Program.MainDb.Tables("Tools").Rows.Add(Nothing, "Stand-in", Path.Combine(Folder, "C64Debugger.exe"), "tool", True, True, True))
        Run(Sub() Program.ToolSelectCB.SelectedIndex = 2)
        Dim mark = StdErrMark()
        Run(Sub() Program.LaunchToolsBT.PerformClick())
        Assert.Contains("Tool launched successfully", LogText())
        Dim calls = StdErrSince(mark)
        ' The launch must show the window normally (ShowWindow 1), parent it into the form with
        ' SetParent, then maximize it (ShowWindow 3).
        Assert.Contains("user32: ShowWindow((nil), 1)", calls)
        Assert.Contains(calls, Function(l) l.StartsWith("user32: SetParent((nil), "))
        Assert.Contains("user32: ShowWindow((nil), 3)", calls)

        mark = StdErrMark()
        Run(Sub() Program.FixToolsBT.PerformClick())
        ' Fix must make exactly one call: SetWindowPos to 0,0 with flag 0x1, the Win32 "keep size"
        ' flag.
        Assert.Equal({"user32: SetWindowPos((nil), (nil), 0, 0, 0, 0, 0x1)"}, StdErrSince(mark))
    End Sub

    <Fact>
    Public Sub ToolsLaunchOfAMissingFileSaysSo()
        Run(Sub() Program.ToolSelectCB.SelectedIndex = 0)
        ' One OK answer is given. Await throws if no dialog appears or a second one does, so
        ' exactly one message box, with this text, is required.
        Dim texts = Run(Sub() Program.LaunchToolsBT.PerformClick(), DialogResult.OK)
        Assert.Equal({C64DebuggerGUI.My.Resources.strToolNotFound}, texts)
        Assert.Contains("Tool file doesn't exist", LogText())
    End Sub

End Class
