''' <summary>The options window and the help window (SettsHelp).</summary>
<Collection("Program")>
Public Class OptionsTests
    Implements IDisposable

    ''' <summary>
    ''' The program's shared default settings object, so values written here are the ones the
    ''' program under test reads and writes in the same process.
    ''' </summary>
    Private ReadOnly Settings As C64DebuggerGUI.My.MySettings = C64DebuggerGUI.My.MySettings.Default
    Private Options As SettsHelp

    Public Sub New()
        ' The position (40, 50) and size (700, 500) set before start are the values the first test
        ' expects the options window to open with.
        StartFresh(settings:=Sub()
                                 Settings.SettsPos = New Point(40, 50)
                                 Settings.SettsSize = New Size(700, 500)
                             End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Close()
    End Sub

    ''' <summary>
    ''' Nodes.Find with False searches only the top-level nodes by key, and the (0) throws when no
    ''' node has that key, so page must be a top-level node's name.
    ''' </summary>
    Private Sub SelectPage(page As String)
        Run(Sub() Options.SettsTV.SelectedNode = Options.SettsTV.Nodes.Find(page, False)(0))
    End Sub

    ''' <summary>
    ''' Without an item, the Options menu entry is clicked; help and about pass their own entries,
    ''' and all of them end up in the same default SettsHelp form.
    ''' </summary>
    Private Sub OpenOptions(Optional item As Func(Of ToolStripMenuItem) = Nothing)
        Dim menu = If(item, Function() Program.OptionsToolStripMenuItem)
        Run(Sub() menu().PerformClick())
        Options = [Get](Function() C64DebuggerGUI.My.MyProject.Forms.SettsHelp)
    End Sub

    <Fact>
    Public Sub OptionsOpenAtTheirPlaceAndTheTreeSelectsThePages()
        ' Opening must restore the stored place and size and show the arguments the program was
        ' passed.
        OpenOptions()
        Assert.True([Get](Function() Options.Visible))
        Assert.Equal(New Point(40, 50), [Get](Function() Options.Location))
        Assert.Equal(New Size(700, 500), [Get](Function() Options.Size))
        Assert.Equal(Program.passedClArgs, [Get](Function() Options.CurrCmdLineArgsTB.Text))
        ' Selecting each tree node must bring up the tab page of the same name on the right.
        For Each page In {"Appearance", "Operational", "DebugTP", "General"}
            SelectPage(page)
            Assert.Equal(page, [Get](Function() Options.RightTabControl.SelectedTab.Name))
        Next
    End Sub

    <Fact>
    Public Sub EachControlStoresItsSetting()
        OpenOptions()
        ' All controls are set in one UI call; each change must go straight to the settings
        ' without any save button.
        Run(Sub()
                Options.LogLevelNum.Value = 3
                Options.AdditionalCmdArgsTB.Text = "  -pass  "
                Options.UpdatesAtStartChB.Checked = True
                Options.MuteOnPauseChB.Checked = False
                Options.TSImgScalingSizeNUM.Value = 32
                Options.AutoTidyToolstrips.Checked = False
                Options.KeydownNum.Value = 11
                Options.SetParentNum.Value = 60
                Options.ShowWindowNum.Value = 70
                Options.SupressC64dAtStartupChB.Checked = True
                Options.UseAltDomainChB.Checked = True
            End Sub)
        Assert.Equal(3, Settings.LogLevel)
        Assert.Equal(3, Program.log.LogLevel)
        ' The text box held "  -pass  ", so the stored value is the text trimmed at both ends.
        Assert.Equal("-pass", Settings.AdditionalClArgs)
        Assert.True(Settings.CheckUpdatesAtStart)
        Assert.False(Settings.MuteOnPause)
        Assert.Equal(32, Settings.ToolStripImgScalingSize)
        Assert.False(Settings.AutoTidyToolstrips)
        ' KeydownNum, SetParentNum and ShowWindowNum feed KeyDownWait, SetParentWait and
        ' ShowWindowWait in that order.
        Assert.Equal({11, 60, 70}, {Settings.KeyDownWait, Settings.SetParentWait, Settings.ShowWindowWait})
        Assert.True(Settings.SuppressC64dAtStartup)
        Assert.True(Settings.FTPuseAltDomain)
        ' Checking the alternative-domain box also fills in the alternative FTP domain with a
        ' fixed value.
        Assert.Equal("192.168.1.50", Settings.FTPAltDomain)
    End Sub

    <Fact>
    Public Sub LoadingTheWindowWritesNoSettingBack()
        ' These values are written before the window opens, so the asserts that follow show that
        ' filling the controls from the settings does not write them back.
        Settings.KeyDownWait = 77
        Settings.LogLevel = 2
        OpenOptions()
        ' NumericUpDown.Value is Decimal, so the expected 77 is written as 77D.
        Assert.Equal(77D, [Get](Function() Options.KeydownNum.Value))
        Assert.Equal(2, Settings.LogLevel)
        Assert.Equal(77, Settings.KeyDownWait)
    End Sub

    ''' <summary>
    ''' The click is raised through OnClick rather than PerformClick, and answers reply to the
    ''' dialogs the click opens.
    ''' </summary>
    Private Sub ClickOn(control As Control, ParamArray answers As Object())
        Run(Sub() Raise(control, "OnClick", EventArgs.Empty), answers)
    End Sub

    <Fact>
    Public Sub ColourSwatchesAndFontStoreWhatTheDialogGives()
        Settings.ColNotesTextBoxBG = Color.Red
        OpenOptions()
        ' Answering OK keeps red because the colour dialog opens on the current colour; Cancel
        ' must leave both the setting and the swatch unchanged.
        ClickOn([Get](Function() Options.NotesBG), DialogResult.OK)
        Assert.Equal(Color.Red.ToArgb, Settings.ColNotesTextBoxBG.ToArgb)
        ClickOn([Get](Function() Options.NotesBG), DialogResult.Cancel)
        Assert.Equal(Color.Red.ToArgb, Settings.ColNotesTextBoxBG.ToArgb)
        Assert.Equal(Color.Red.ToArgb, [Get](Function() Options.NotesBG.BackColor.ToArgb))

        Dim font = Settings.FontTextBox
        ' Cancel must keep the very same Font object, while OK must store the dialog's own Font
        ' instance, which Assert.Same checks by reference.
        ClickOn([Get](Function() Options.TextBoxFont), DialogResult.Cancel)
        Assert.Same(font, Settings.FontTextBox)
        ClickOn([Get](Function() Options.TextBoxFont), DialogResult.OK)
        Assert.Same([Get](Function() Options.FD.Font), Settings.FontTextBox)
    End Sub

    <Fact>
    Public Sub ThemesRecolourTheSwatchesAndTheMainWindow()
        OpenOptions()
        SelectPage("Appearance")
        ' The dark theme makes the main background black and the notes background the dark blue
        ' (0, 0, 51), and the tree follows the toolstrip panel colour.
        Run(Sub() Options.DarkTheme.PerformClick())
        Assert.Equal(Color.Black, Settings.ColMainBG)
        Assert.Equal(Color.Black, [Get](Function() Options.ColMainBG.BackColor))
        Assert.Equal(Color.FromArgb(255, 0, 0, 51), [Get](Function() Program.NotesRTB.BackColor))
        Assert.Equal(Settings.ColTSPanelBG, [Get](Function() Options.SettsTV.BackColor))
        ' The default theme puts the notes background back to SystemColors.Control.
        Run(Sub() Options.DefaultThemeBT.PerformClick())
        Assert.Equal(SystemColors.Control, [Get](Function() Program.NotesRTB.BackColor))
        ' The setting is changed behind the window, so only the Update button can carry green to
        ' the notes box.
        Settings.ColNotesTextBoxBG = Color.Green
        Run(Sub() Options.UpdateFormColorsBT.PerformClick())
        Assert.Equal(Color.Green, [Get](Function() Program.NotesRTB.BackColor))
    End Sub

    <Fact>
    Public Sub ToolsGridAddBrowseDeleteAndKeepsItsOwnTools()
        ' A file that exists in the test folder, used as the answer to the browse dialog.
        Dim tool = Path.Combine(Folder, "C64Debugger.exe")
        OpenOptions()
        SelectPage("Operational")
        Dim grid = [Get](Function() Options.ToolsDGV)
        Run(Sub() Options.ToolsAddBT.PerformClick())
        ' Two tools are there at start, so adding one gives three rows in the grid and three
        ' entries in the main window's tool combo.
        Assert.Equal(3, [Get](Function() grid.Rows.Count))
        Assert.Equal(3, [Get](Function() Program.ToolSelectCB.Items.Count))
        Run(Sub()
                Dim browse = grid.Columns("tdgvFileBrowse").Index
                ' The click is raised on the browse column of the new third row (index 2); the
                ' path passed with Run answers the file dialog and must land in that row's File
                ' column.
                Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(browse, 2))
            End Sub, tool)
        Assert.Equal(tool, [Get](Function() Program.MainDb.Tables("Tools").Rows(2)("File")))

        ' Rows 0 and 1 are the program's own tools, so the delete button must leave them and the
        ' grid still has three rows.
        For Each row In {0, 1}
            Run(Sub()
                    grid.ClearSelection()
                    grid.Rows(row).Cells("tdgvName").Selected = True
                    Options.ToolsDelBT.PerformClick()
                End Sub)
        Next
        Assert.Equal(3, [Get](Function() grid.Rows.Count))
        Run(Sub()
                grid.ClearSelection()
                ' Only the added row can be deleted, which leaves the two built-in names in the
                ' grid, in the database and in the combo.
                grid.Rows(2).Cells("tdgvName").Selected = True
                Options.ToolsDelBT.PerformClick()
            End Sub)
        Assert.Equal({"Excal32", "BinCalc"}, [Get](Function() grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("tdgvName").Value).ToList))
        Assert.Equal({"Excal32", "BinCalc"}, Names("Tools"))
        Assert.Equal(2, [Get](Function() Program.ToolSelectCB.Items.Count))
    End Sub

    <Fact>
    Public Sub ClosingKeepsPlaceSizeAndSettings()
        OpenOptions()
        Run(Sub()
                Options.Location = New Point(60, 70)
                Options.Size = New Size(650, 480)
                ' The Close call is made in the same UI call, right after the changes, so closing
                ' itself must store the place, the size and the pending value.
                Options.KeydownNum.Value = 44
                Options.Close()
            End Sub)
        Assert.Equal(New Point(60, 70), Settings.SettsPos)
        Assert.Equal(New Size(650, 480), Settings.SettsSize)
        ' Reload rereads the saved settings, so 44 shows that closing persisted the value and did
        ' not only keep it in memory.
        Settings.Reload()
        Assert.Equal(44, Settings.KeyDownWait)
    End Sub

    <Fact>
    Public Sub HelpAndAboutOpenTheirTabs()
        ' Help opens the left tab at index 1 with the embedded browser showing and the settings
        ' tabs hidden; About opens index 3 and swaps them back.
        OpenOptions(Function() Program.HelpPagesToolStripMenuItem)
        Assert.Equal(1, [Get](Function() Options.LHSTabCtrl.SelectedIndex))
        Assert.True([Get](Function() Options.MainWB.Visible))
        Assert.False([Get](Function() Options.RightTabControl.Visible))
        OpenOptions(Function() Program.AboutToolStripMenuItem)
        Assert.Equal(3, [Get](Function() Options.LHSTabCtrl.SelectedIndex))
        Assert.False([Get](Function() Options.MainWB.Visible))
        Assert.True([Get](Function() Options.RightTabControl.Visible))
    End Sub

    ''' <summary>
    ''' "Open in browser" hands the address to the default browser, and the website always goes
    ''' there; else the embedded browser takes it. The program keeps running.
    ''' </summary>
    <Fact>
    Public Sub LinksOpenInTheDefaultBrowserOrTheEmbeddedOne()
        OpenOptions(Function() Program.HelpPagesToolStripMenuItem)
        ' With the box unchecked, these four links open in the embedded browser, so no
        ' default-browser launch is counted.
        Run(Sub() Options.OpenInBrowserChB.Checked = False)
        For Each link In [Get](Function() {Options.Button3, Options.Button4, Options.Button5, Options.Button7})
            Run(Sub() link.PerformClick())
        Next
        ' The website button goes to the default browser whatever the box says, so it is the
        ' single launch seen so far.
        Run(Sub() Options.Button6.PerformClick())
        Assert.Equal({"https://homepage.example/"}, Browsed(1))
        Run(Sub() Options.OpenInBrowserChB.Checked = True)
        ' Once the box is checked, a help link also goes to the default browser, which makes it
        ' the second launch.
        Run(Sub() Options.Button4.PerformClick())
        Assert.Equal({"https://homepage.example/", "http://project-site.example/forums/index.php?board=15"}, Browsed(2))
        Assert.True([Get](Function() Options.Visible AndAlso Program.Visible))
    End Sub

End Class
