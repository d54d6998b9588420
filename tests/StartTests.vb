''' <summary>What the program does when it starts and keeps when it closes.</summary>
<Collection("Program")>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' Closes the program after each test, so every test in this collection starts from its own
    ''' launch.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Close()
    End Sub

    <Fact>
    Public Sub MainWindowComesUp()
        StartFresh()
        Assert.True([Get](Function() Program.Visible AndAlso Program.IsHandleCreated))
        ' The running main form must be the same object as the My.Forms default instance that
        ' other code reaches it through.
        Assert.Same(Program, [Get](Function() C64DebuggerGUI.My.MyProject.Forms.DebuggerMainForm))
    End Sub

    <Fact>
    Public Sub StartKillsStaleDebuggersStartsOneWithTheArgumentsAndEmbedsIt()
        ' A debugger process already running before start, which the program must end when it
        ' starts.
        Dim stale = Process.Start(Path.Combine(Folder, "C64Debugger.exe"), "stale")
        ' Gives the stale process time to come up before the program looks for it.
        Thread.Sleep(500)
        Dim mark = StdErrMark()
        ' The arguments {"-a", "?dm", "-b"} with the additional " -c " give the final "-a -b -c":
        ' ?dm is taken out and logged as a suppression, and the extra argument is trimmed and
        ' appended.
        StartFresh({"-a", "?dm", "-b"}, Sub() C64DebuggerGUI.My.MySettings.Default.AdditionalClArgs = " -c ")

        Assert.True(stale.WaitForExit(5000), "stale debugger still running")
        Dim log = LogText()
        Assert.Contains("With final arguments of: [-a -b -c]", log)
        Assert.Contains("SetParent returns: 0", log)
        Assert.Contains("supressed via ?dm", log)
        Assert.DoesNotContain("Whilst launching", log)
        ' The embedding call must reach user32's SetParent, as seen on standard error since the
        ' mark.
        Assert.Contains(StdErrSince(mark), Function(l) l.StartsWith("user32: SetParent((nil), "))
        ' After the stale debugger is killed, exactly one debugger, the new one, must be running.
        Assert.Single(Process.GetProcessesByName("C64Debugger"))
        Assert.Equal({"Excal32", "BinCalc"}, Names("Tools"))
        Assert.True(File.Exists(Path.Combine(Folder, "db.xml")))
        Assert.False(String.IsNullOrEmpty([Get](Function() Program.StatusTip.Text)))
    End Sub

    <Fact>
    Public Sub StartMaximisesTheDebuggerUnlessToldNot()
        Dim mark = StdErrMark()
        StartFresh()
        Assert.Contains("ShowWindow returns: False", LogText())
        ' 3 is the maximise command of ShowWindow, so a default start asks to maximise the
        ' debugger window.
        Assert.Contains(StdErrSince(mark), Function(l) l = "user32: ShowWindow((nil), 3)")
    End Sub

    <Fact>
    Public Sub StartWithoutTheDebuggerSaysSo()
        Dim exe = Path.Combine(Folder, "C64Debugger.exe")
        ' The debugger is moved away so the start cannot find it, and the Finally moves it back so
        ' later tests still can.
        File.Move(exe, exe & ".away")
        Try
            ' The single OK answers the one not-found message, which must be the only dialog
            ' shown.
            Dim texts = StartFresh(answers:={DialogResult.OK})
            Assert.Equal({C64DebuggerGUI.My.Resources.strC64DebuggerNotFound}, texts)
            Assert.Empty(Process.GetProcessesByName("C64Debugger"))
        Finally
            File.Move(exe & ".away", exe)
        End Try
    End Sub

    <Fact>
    Public Sub StartWithTheDebuggerSuppressedStartsNone()
        StartFresh(settings:=Sub() C64DebuggerGUI.My.MySettings.Default.SuppressC64dAtStartup = True)
        Assert.Empty(Process.GetProcessesByName("C64Debugger"))
        Assert.DoesNotContain("Launching C64Debugger window", LogText())
    End Sub

    <Fact>
    Public Sub CloseKeepsNotesToolsLayoutsAndWindowForTheNextStart()
        StartFresh()
        Run(Sub()
                Program.NotesRTB.Text = "remember this"
                ' Adding a tool, saving a layout and raising OnResizeEnd all happen before the
                ' close; the OK answers the layout-saved message.
                Program.MainDb.Tables("Tools").Rows.Add(Nothing, "Mine", "/bin/true")
                Program.LayoutCBTSI.Text = "Wide"
                Program.SaveLayoutTSI.PerformClick()
                Program.Size = New Size(900, 650)
                Program.Location = New Point(20, 30)
                Raise(Program, "OnResizeEnd", EventArgs.Empty)
            End Sub, DialogResult.OK)
        Close()
        ' Reload drops anything held only in memory, so the next Start sees just what closing
        ' saved.
        C64DebuggerGUI.My.MySettings.Default.Reload()
        ' Start rather than StartFresh, so the stored notes, tools, layouts and window survive
        ' into the new run.
        Start()
        Assert.Equal("remember this", [Get](Function() Program.NotesRTB.Text))
        Assert.Contains("Mine", Names("Tools"))
        Assert.Contains("Wide", [Get](Function() Program.LayoutCBTSI.Items.Cast(Of Object).ToList))
        Assert.Equal(New Size(900, 650), [Get](Function() Program.Size))
        Assert.Equal(New Point(20, 30), [Get](Function() Program.Location))
    End Sub

End Class
