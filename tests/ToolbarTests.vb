''' <summary>Notes, layouts, the debug tools, tips and indicators.</summary>
<Collection("Program")>
Public Class ToolbarTests
    Implements IDisposable

    ''' <summary>
    ''' Each test starts its own program with Panel1 of the main split shown.
    ''' </summary>
    Public Sub New()
        StartFresh()
        Run(Sub() Program.MainSplitContainer.Panel1Collapsed = False)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Close()
    End Sub

    ''' <summary>
    ''' Reads the navigation strip's location on the UI thread; the layout and tidy tests compare
    ''' its X with 300.
    ''' </summary>
    Private Function NavAt() As Point
        Return [Get](Function() Program.NavToolStrip.Location)
    End Function

    Private Sub MoveNav(x As Integer, y As Integer)
        Run(Sub() Program.NavToolStrip.Location = New Point(x, y))
    End Sub

    <Fact>
    Public Sub NotesLoadSaveLineAndBookmarks()
        ' The save file name carries the current ticks so each run writes a new file.
        Dim loadFile = Path.Combine(Folder, "notes in.txt"), saveFile = Path.Combine(Folder, "notes out " & Now.Ticks & ".txt")
        File.WriteAllText(loadFile, "first line" & vbLf & "second line")
        Run(Sub() Program.LoadNotesBT.PerformClick(), loadFile)
        Assert.Equal("first line" & vbLf & "second line", [Get](Function() Program.NotesRTB.Text))

        Run(Sub()
                Program.NotesRTB.Select(0, 0)
                ' The caret sits at 0, so the line of equals signs is inserted at the very start
                ' of the text.
                Program.DrawLineBT.PerformClick()
            End Sub)
        Assert.StartsWith("===========================================", [Get](Function() Program.NotesRTB.Text))

        Run(Sub()
                Program.NotesRTB.Select(Program.NotesRTB.TextLength, 0)
                ' A bookmark is put at the end of the text, then the caret goes back to 0.
                Program.BookmarkBT.PerformClick()
                Program.ToTopBT.PerformClick()
            End Sub)
        Assert.Equal(0, [Get](Function() Program.NotesRTB.SelectionStart))
        Dim marker = [Get](Function() Program.NotesRTB.Text.IndexOf("[x]"))
        Assert.True(marker > 0)
        ' With only one "[x]" marker, Next finds it from the top and, pressed again, comes back to
        ' the same place.
        Run(Sub() Program.BookmarkNextBT.PerformClick())
        Assert.Equal(marker, [Get](Function() Program.NotesRTB.SelectionStart))
        Run(Sub() Program.BookmarkNextBT.PerformClick())
        Assert.Equal(marker, [Get](Function() Program.NotesRTB.SelectionStart))

        ' The file path passed with Run answers the save dialog, and the file must hold exactly
        ' the box's text.
        Run(Sub() Program.SaveNotesBT.PerformClick(), saveFile)
        Assert.Equal([Get](Function() Program.NotesRTB.Text), File.ReadAllText(saveFile))
    End Sub

    <Fact>
    Public Sub NotesHighlightTogglesAndCopyPaste()
        Dim s = C64DebuggerGUI.My.MySettings.Default
        Run(Sub()
                Program.NotesRTB.Text = "abc def"
                Program.NotesRTB.Select(0, 3)
                ' The first click colours "abc" with the highlight colour; a second click on the
                ' same selection puts back the normal text colour.
                Program.HighlightBT.PerformClick()
                Program.NotesRTB.Select(0, 3)
            End Sub)
        Assert.Equal(s.ColNotesHighlightFG.ToArgb, [Get](Function() Program.NotesRTB.SelectionColor.ToArgb))
        Run(Sub()
                Program.HighlightBT.PerformClick()
                Program.NotesRTB.Select(0, 3)
            End Sub)
        Assert.Equal(s.ColNotesTextBoxFG.ToArgb, [Get](Function() Program.NotesRTB.SelectionColor.ToArgb))

        Run(Sub()
                ' "abc" is still selected, so copying and pasting at the end gives "abc defabc".
                Program.CopyToolStripMenuItem.PerformClick()
                Program.NotesRTB.Select(Program.NotesRTB.TextLength, 0)
                Program.PasteToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal("abc defabc", [Get](Function() Program.NotesRTB.Text))
    End Sub

    ''' <summary>Mono's ToolStripManager keeps no strip positions, so layouts are followed by their names and tidying.</summary>
    <Fact>
    Public Sub LayoutsSaveOverwriteLoadCycleAndDelete()
        For Each name In {"L1", "L2", "L3"}
            ' Each new name shows one "New Layout created" message, answered with OK.
            Assert.Equal({"New Layout created"}, Run(Sub()
                                                         Program.LayoutCBTSI.Text = name
                                                         Program.SaveLayoutTSI.PerformClick()
                                                     End Sub, DialogResult.OK))
        Next
        Assert.Equal({"L1", "L2", "L3"}, Names("Layout"))
        ' "L3" is still in the combo, so saving again asks to overwrite; No stops there, while Yes
        ' then shows "Layout updated", and the row count stays 3.
        Assert.Equal({"This layout already exists - are you sure you wish to overwrite it?"}, Run(Sub() Program.SaveLayoutTSI.PerformClick(), DialogResult.No))
        Assert.Equal({"This layout already exists - are you sure you wish to overwrite it?", "Layout updated"}, Run(Sub() Program.SaveLayoutTSI.PerformClick(), DialogResult.Yes, DialogResult.OK))
        Assert.Equal(3, [Get](Function() Program.MainDb.Tables("Layout").Rows.Count))

        ' With tidying off, loading a layout leaves the strip where it was moved; with tidying on,
        ' loading moves it to the left.
        Run(Sub() Program.TidyAfterLoad.Checked = False)
        MoveNav(300, 0)
        Run(Sub() Program.LoadLayoutTSI.PerformClick())
        Assert.Equal(300, NavAt().X)
        Run(Sub() Program.TidyAfterLoad.Checked = True)
        Run(Sub() Program.LoadLayoutTSI.PerformClick())
        Assert.True(NavAt().X < 300)

        ' The layout index is a private field, so it is read by reflection after each click.
        Dim index = GetType(DebuggerMainForm).GetField("ToolstripLayoutIndex", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim cycle As New List(Of Integer)
        For i = 1 To 4
            Run(Sub() Program.ToolStripButton68.PerformClick())
            cycle.Add(index.GetValue(Program))
        Next
        ' With three layouts, each click steps the index by one and wraps from 2 back to 0.
        Assert.Equal({1, 2, 0, 1}, cycle)

        Run(Sub()
                Program.LayoutCBTSI.Text = "L1"
                ' Deletes the layout named in the combo, here L1, from the combo and from the
                ' Layout table.
                Program.DeleteAboveLayoutToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal({"L2", "L3"}, [Get](Function() Program.LayoutCBTSI.Items.Cast(Of Object).ToList))
        Assert.Equal(2, [Get](Function() Program.MainDb.Tables("Layout").Rows.Count))
    End Sub

    <Fact>
    Public Sub TidyToolbarsPutsStripsAtTheStartOfTheirRows()
        MoveNav(300, 0)
        ' Tidying must move a strip at X 300 towards the start of its row.
        Run(Sub() Program.TidyToolbarsToolStripMenuItem.PerformClick())
        Assert.True(NavAt().X < 300)
    End Sub

    <Fact>
    Public Sub DebugMenuToolbarsByNumberDebugWindowAndDocsSplitter()
        Run(Sub()
                ' Toolbars are saved under the number "Two" and loaded back in the same call.
                Program.SaveToolbarNumber.Text = "Two"
                Program.SaveToolbarsToolStripMenuItem.PerformClick()
                Program.LoadToolbarsToolStripMenuItem.PerformClick()
            End Sub)

        Run(Sub()
                Program.LayoutCBTSI.Text = "Grid"
                Program.SaveLayoutTSI.PerformClick()
            End Sub, DialogResult.OK)
        Run(Sub()
                Program.ShowDebugWindowToolStripMenuItem.PerformClick()
                ' The debug window must list the saved layouts, with "Grid" in the first cell of
                ' the first row.
                Program.LayoutsToDGVToolStripMenuItem.PerformClick()
            End Sub)
        Assert.True([Get](Function() C64DebuggerGUI.My.MyProject.Forms.DebugWindow.Visible))
        Assert.Equal("Grid", [Get](Function() C64DebuggerGUI.My.MyProject.Forms.DebugWindow.DGV.Rows(0).Cells(0).Value))

        Run(Sub() Program.LHSTabControl.SelectTab("Docs"))
        ' The docs viewer's navigation pane width is stored as text in DocsSplitter; narrowing the
        ' pane to 10 and applying the setting must restore the stored width.
        Run(Sub() Program.SaveSplitterWidthToolStripMenuItem.PerformClick())
        Dim stored = C64DebuggerGUI.My.MySettings.Default.DocsSplitter
        Assert.Equal(CStr([Get](Function() Program.DocsViewer.NavigationPane.Width)), stored)
        Run(Sub()
                Program.DocsViewer.NavigationPane.Width = 10
                Program.SetDocsPsplitterWidthToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal(stored, CStr([Get](Function() Program.DocsViewer.NavigationPane.Width)))
    End Sub

    <Fact>
    Public Sub ToolStripMoveOpensFromTheStatusBarAndMovesStrips()
        Run(Sub() Program.StatusDebug.PerformClick())
        Dim mover = [Get](Function() C64DebuggerGUI.My.MyProject.Forms.ToolStripMove)
        Assert.True([Get](Function() mover.Visible))
        Run(Sub()
                ' Moves the named strip to the typed X and Y; an empty X box then counts as 0.
                mover.NameTB.Text = "NavToolStrip"
                mover.XTextBox.Text = "40"
                mover.YTextBox.Text = "0"
                mover.MoveBT.PerformClick()
            End Sub)
        Assert.Equal(40, NavAt().X)
        Run(Sub()
                mover.XTextBox.Text = ""
                mover.MoveBT.PerformClick()
            End Sub)
        Assert.Equal(0, NavAt().X)
        MoveNav(40, 0)
        ' Button2 puts the strip back at X 0, and Button1 leaves at least one strip in the whole
        ' form at the origin.
        Run(Sub() mover.Button2.PerformClick())
        Assert.Equal(0, NavAt().X)
        MoveNav(40, 0)
        Run(Sub() mover.Button1.PerformClick())
        Assert.True([Get](Function() Program.GetAllControls(Program).OfType(Of ToolStrip).Any(Function(t) t.Location = Point.Empty)))
        ' Afterwards the strips' panels lay out again (Mono's ToolStripPanel raises no Layout).
        Dim laidOut As New List(Of String)
        ' A Layout handler is attached to each panel and PerformLayout is called, so the list
        ' records both panels in order.
        Run(Sub()
                For Each panel As Control In {Program.LHSTopPN, Program.TopTLP}
                    AddHandler panel.Layout, Sub(sender, e) laidOut.Add(sender.Name)
                    panel.PerformLayout()
                Next
            End Sub)
        Assert.Equal({"LHSTopPN", "TopTLP"}, laidOut)
    End Sub

    ''' <summary>The first tip is drawn at random: a few starts show more than one of them.</summary>
    <Fact>
    Public Sub TipsAtStartFromTheTimerTheNextTipButtonAndTheTipIcon()
        ' Tips are split on either line ending and empty lines are dropped, so each entry is one
        ' tip.
        Dim tips = C64DebuggerGUI.My.Resources.TipOfTheDay.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Dim firstTips As New HashSet(Of String) From {[Get](Function() Program.StatusTip.Text)}
        ' Restarts up to eight times and stops as soon as two different first tips have been seen.
        For tries = 1 To 8
            If firstTips.Count > 1 Then Exit For
            Close()
            Start()
            firstTips.Add([Get](Function() Program.StatusTip.Text))
        Next
        Assert.True(firstTips.Count > 1, "every start showed " & firstTips.First)
        ' Every first tip seen must be one of the resource's tips.
        Assert.Subset(New HashSet(Of String)(tips), firstTips)
        ' The timer tick, the next-tip button and the update icon must each fill the emptied tip
        ' with a real tip and leave the timer running.
        For Each show As Action In {Sub() Raise(Program.UptimeTM, "OnTick", EventArgs.Empty), Sub() Program.NextTipBT.PerformClick(), Sub() Program.UpdatePB.PerformClick()}
            Run(Sub() Program.StatusTip.Text = "")
            Run(show)
            Assert.Contains([Get](Function() Program.StatusTip.Text), tips)
            Assert.True([Get](Function() Program.UptimeTM.Enabled))
        Next
        ' The tip timer fires every 60000 ms, once a minute.
        Assert.Equal(60000, [Get](Function() Program.UptimeTM.Interval))
    End Sub

    <Fact>
    Public Sub IndicatorsAutoLoadAndMute()
        Run(Sub()
                Program.AutoLoadInd.Enabled = True
                ' The indicator is enabled first, so the menu click must switch it off and clear
                ' AutoloadAtClose; the mute click must disable the muted indicator.
                Program.AutoLoadToolStripMenuItem.PerformClick()
                Program.MuteToolStripMenuItem.PerformClick()
            End Sub)
        Assert.False([Get](Function() Program.AutoLoadInd.Enabled))
        Assert.False(C64DebuggerGUI.My.MySettings.Default.AutoloadAtClose)
        Assert.False([Get](Function() Program.MutedInd.Enabled))
    End Sub

End Class
