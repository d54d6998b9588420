Partial Class DebuggerMainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DebuggerMainForm))
        Dim FormatterSettings2 As Gnostice.Documents.FormatterSettings = New Gnostice.Documents.FormatterSettings()
        Dim SpreadSheetFormatterSettings2 As Gnostice.Documents.Spreadsheet.SpreadSheetFormatterSettings = New Gnostice.Documents.Spreadsheet.SpreadSheetFormatterSettings()
        Dim PageSettings2 As Gnostice.Documents.PageSettings = New Gnostice.Documents.PageSettings()
        Dim Margins2 As Gnostice.Documents.Margins = New Gnostice.Documents.Margins()
        Dim SheetOptions2 As Gnostice.Documents.Spreadsheet.SheetOptions = New Gnostice.Documents.Spreadsheet.SheetOptions()
        Dim SheetOptions3 As Gnostice.Documents.Spreadsheet.SheetOptions = New Gnostice.Documents.Spreadsheet.SheetOptions()
        Dim TXTFormatterSettings2 As Gnostice.Documents.TXTFormatterSettings = New Gnostice.Documents.TXTFormatterSettings()
        Dim PageSettings3 As Gnostice.Documents.PageSettings = New Gnostice.Documents.PageSettings()
        Dim Margins5 As Gnostice.Documents.Margins = New Gnostice.Documents.Margins()
        Dim RenderingSettings2 As Gnostice.Graphics.RenderingSettings = New Gnostice.Graphics.RenderingSettings()
        Dim ImageRenderingSettings2 As Gnostice.Graphics.ImageRenderingSettings = New Gnostice.Graphics.ImageRenderingSettings()
        Dim LineArtRenderingSettings2 As Gnostice.Graphics.LineArtRenderingSettings = New Gnostice.Graphics.LineArtRenderingSettings()
        Dim ResolutionSettings2 As Gnostice.Graphics.ResolutionSettings = New Gnostice.Graphics.ResolutionSettings()
        Dim TextRenderingSettings2 As Gnostice.Graphics.TextRenderingSettings = New Gnostice.Graphics.TextRenderingSettings()
        Me.C64DebuggerPN = New System.Windows.Forms.Panel()
        Me.TopMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullC64ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowC64DisassemblerWithHexCodesMemoryMapDataDumpAndVICStateCtrlF3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowC64DisassemblerMemoryMapAndDataDumpCtrlF2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisassemblerMemoryCtrlF6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C64AndDiskDisassemblerMemoryCtrlF4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C64AndDiskDisassemblerCtrlF7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CycleexactDebuggC64ScreenZoomCodeLabelsCtrlShiftF2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoomedC64CtrlShiftF1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VICliteCtrlShiftF4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowVICCtrlShiftF5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VICEditorCtrlShiftF6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonitorConsoleDebugToolsCtrlF8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChipStatesCtrlF5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MainMenuScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SnapshotsScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BreakpointsScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolbarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveLayoutTSI = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadLayoutTSI = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteAboveLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.TidyAfterLoad = New System.Windows.Forms.ToolStripMenuItem()
        Me.TidyToolbarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.LayoutCBTSI = New System.Windows.Forms.ToolStripComboBox()
        Me.IndicatorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetAutoLoadToFalseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoLoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MuteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowToolsetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UNSTICKCONTROLKEYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpPagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripContainer = New System.Windows.Forms.ToolStripContainer()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.PausedInd = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripStatusLabel10 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel12 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MutedInd = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.AutoLoadInd = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CartFreezeInd = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.WarpIndicator = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.KeyboardJoystickLight = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel13 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusVersionLB = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusDebug = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SaveToolbarNumber = New System.Windows.Forms.ToolStripComboBox()
        Me.LoadToolbarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolbarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BreakToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShowDebugWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LayoutsToDGVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveSplitterWidthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetDocsPsplitterWidthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowDocsNavWidthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripStatusLabel11 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.UpdatePB = New System.Windows.Forms.ToolStripDropDownButton()
        Me.StatusTip = New System.Windows.Forms.ToolStripStatusLabel()
        Me.NextTipBT = New System.Windows.Forms.ToolStripDropDownButton()
        Me.MainSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.SideBarBasePanel = New System.Windows.Forms.Panel()
        Me.LHSTabControl = New System.Windows.Forms.TabControl()
        Me.Info = New System.Windows.Forms.TabPage()
        Me.VHDTB = New System.Windows.Forms.RichTextBox()
        Me.Docs = New System.Windows.Forms.TabPage()
        Me.DocsViewer = New Gnostice.Documents.Controls.WinForms.DocumentViewer()
        Me.Tools = New System.Windows.Forms.TabPage()
        Me.ToolsPanel = New System.Windows.Forms.Panel()
        Me.Notes = New System.Windows.Forms.TabPage()
        Me.NotesRTB = New System.Windows.Forms.RichTextBox()
        Me.notesCMS = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HighlightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BookmarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LHSTopPN = New System.Windows.Forms.FlowLayoutPanel()
        Me.InfoTS = New System.Windows.Forms.ToolStrip()
        Me.HelpBackBT = New System.Windows.Forms.ToolStripButton()
        Me.HelpNextBT = New System.Windows.Forms.ToolStripButton()
        Me.ToolsTS = New System.Windows.Forms.ToolStrip()
        Me.ToolSelectCB = New System.Windows.Forms.ToolStripComboBox()
        Me.LaunchToolsBT = New System.Windows.Forms.ToolStripButton()
        Me.FixToolsBT = New System.Windows.Forms.ToolStripButton()
        Me.DocsFileTS = New System.Windows.Forms.ToolStrip()
        Me.DocsSidebarBT = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.DocsOpenBT = New System.Windows.Forms.ToolStripButton()
        Me.DocsFavesCB = New System.Windows.Forms.ToolStripComboBox()
        Me.OpenFavouriteBT = New System.Windows.Forms.ToolStripButton()
        Me.DocsAddFaveBT = New System.Windows.Forms.ToolStripButton()
        Me.DocsDelFavesBT = New System.Windows.Forms.ToolStripButton()
        Me.DocsOpenInDefalutBT = New System.Windows.Forms.ToolStripButton()
        Me.DocsOpsTS = New System.Windows.Forms.ToolStrip()
        Me.DocsPrevPageBT = New System.Windows.Forms.ToolStripButton()
        Me.DocsCurrent = New System.Windows.Forms.ToolStripTextBox()
        Me.DocsTotalPages = New System.Windows.Forms.ToolStripLabel()
        Me.DocsNextPageTS = New System.Windows.Forms.ToolStripButton()
        Me.DocsRotateLBT = New System.Windows.Forms.ToolStripButton()
        Me.DocsRotateRBT = New System.Windows.Forms.ToolStripButton()
        Me.DocsZoomInBT = New System.Windows.Forms.ToolStripButton()
        Me.DocsZoomOutBT = New System.Windows.Forms.ToolStripButton()
        Me.DocsPageFitBT = New System.Windows.Forms.ToolStripButton()
        Me.DocsPageLayoutBT = New System.Windows.Forms.ToolStripButton()
        Me.NotesTS = New System.Windows.Forms.ToolStrip()
        Me.LoadNotesBT = New System.Windows.Forms.ToolStripButton()
        Me.SaveNotesBT = New System.Windows.Forms.ToolStripButton()
        Me.DrawLineBT = New System.Windows.Forms.ToolStripButton()
        Me.HighlightBT = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.BookmarkBT = New System.Windows.Forms.ToolStripButton()
        Me.BookmarkNextBT = New System.Windows.Forms.ToolStripButton()
        Me.ToTopBT = New System.Windows.Forms.ToolStripButton()
        Me.AppConsoleToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolstripDescCMS = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ViewsToolStrip = New System.Windows.Forms.ToolStrip()
        Me.C64Fullscreen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.MemMapBT = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.FileOpsToolbar = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton48 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton49 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton()
        Me.DumpsToolstrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton43 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton44 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton45 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton46 = New System.Windows.Forms.ToolStripButton()
        Me.ActionsToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton28 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton()
        Me.GUIToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton63 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton68 = New System.Windows.Forms.ToolStripButton()
        Me.TogglesToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton37 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton38 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton64 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton59 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton60 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton62 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton66 = New System.Windows.Forms.ToolStripButton()
        Me.DebugToolstrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton32 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton33 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton54 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton34 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton35 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton36 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton65 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton47 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton61 = New System.Windows.Forms.ToolStripButton()
        Me.SnapshotsToolstrip = New System.Windows.Forms.ToolStrip()
        Me.SnapshotNoCB = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton39 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton40 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton41 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton42 = New System.Windows.Forms.ToolStripButton()
        Me.NavToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton50 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton51 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton52 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton53 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton55 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton56 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton57 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton58 = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SFD = New System.Windows.Forms.SaveFileDialog()
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.TopPN = New System.Windows.Forms.Panel()
        Me.TopTLP = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.UptimeTM = New System.Windows.Forms.Timer(Me.components)
        Me.MainDBBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainDb = New C64DebuggerGUI.ToolDatabase()
        Me.TopMenuStrip.SuspendLayout()
        Me.ToolStripContainer.BottomToolStripPanel.SuspendLayout()
        Me.ToolStripContainer.ContentPanel.SuspendLayout()
        Me.ToolStripContainer.LeftToolStripPanel.SuspendLayout()
        Me.ToolStripContainer.RightToolStripPanel.SuspendLayout()
        Me.ToolStripContainer.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        CType(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainSplitContainer.Panel1.SuspendLayout()
        Me.MainSplitContainer.Panel2.SuspendLayout()
        Me.MainSplitContainer.SuspendLayout()
        Me.SideBarBasePanel.SuspendLayout()
        Me.LHSTabControl.SuspendLayout()
        Me.Info.SuspendLayout()
        Me.Docs.SuspendLayout()
        Me.Tools.SuspendLayout()
        Me.Notes.SuspendLayout()
        Me.notesCMS.SuspendLayout()
        Me.LHSTopPN.SuspendLayout()
        Me.InfoTS.SuspendLayout()
        Me.ToolsTS.SuspendLayout()
        Me.DocsFileTS.SuspendLayout()
        Me.DocsOpsTS.SuspendLayout()
        Me.NotesTS.SuspendLayout()
        Me.AppConsoleToolStrip.SuspendLayout()
        Me.ViewsToolStrip.SuspendLayout()
        Me.FileOpsToolbar.SuspendLayout()
        Me.DumpsToolstrip.SuspendLayout()
        Me.ActionsToolStrip.SuspendLayout()
        Me.GUIToolStrip.SuspendLayout()
        Me.TogglesToolStrip.SuspendLayout()
        Me.DebugToolstrip.SuspendLayout()
        Me.SnapshotsToolstrip.SuspendLayout()
        Me.NavToolStrip.SuspendLayout()
        Me.TopPN.SuspendLayout()
        Me.TopTLP.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDBBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'C64DebuggerPN
        Me.C64DebuggerPN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C64DebuggerPN.Location = New System.Drawing.Point(0, 0)
        Me.C64DebuggerPN.Margin = New System.Windows.Forms.Padding(0)
        Me.C64DebuggerPN.Name = "C64DebuggerPN"
        Me.C64DebuggerPN.Size = New System.Drawing.Size(578, 392)
        Me.C64DebuggerPN.TabIndex = 0
        'TopMenuStrip
        Me.TopMenuStrip.BackColor = System.Drawing.SystemColors.Control
        Me.TopMenuStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.TopMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.TopMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.TopMenuStrip.Name = "TopMenuStrip"
        Me.TopMenuStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TopMenuStrip.Size = New System.Drawing.Size(143, 24)
        Me.TopMenuStrip.TabIndex = 1
        Me.TopMenuStrip.Text = "MenuStrip1"
        'ViewToolStripMenuItem
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainToolStripMenuItem, Me.ToolStripSeparator4, Me.ToolbarsToolStripMenuItem, Me.IndicatorsToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        'MainToolStripMenuItem
        Me.MainToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FullC64ToolStripMenuItem, Me.ShowC64DisassemblerWithHexCodesMemoryMapDataDumpAndVICStateCtrlF3ToolStripMenuItem, Me.ShowC64DisassemblerMemoryMapAndDataDumpCtrlF2ToolStripMenuItem, Me.DisassemblerMemoryCtrlF6ToolStripMenuItem, Me.C64AndDiskDisassemblerMemoryCtrlF4ToolStripMenuItem, Me.C64AndDiskDisassemblerCtrlF7ToolStripMenuItem, Me.CycleexactDebuggC64ScreenZoomCodeLabelsCtrlShiftF2ToolStripMenuItem, Me.ZoomedC64CtrlShiftF1ToolStripMenuItem, Me.VICliteCtrlShiftF4ToolStripMenuItem, Me.ShowVICCtrlShiftF5ToolStripMenuItem, Me.VICEditorCtrlShiftF6ToolStripMenuItem, Me.MonitorConsoleDebugToolsCtrlF8ToolStripMenuItem, Me.ChipStatesCtrlF5ToolStripMenuItem, Me.ToolStripSeparator5, Me.MainMenuScreenToolStripMenuItem, Me.SnapshotsScreenToolStripMenuItem, Me.BreakpointsScreenToolStripMenuItem})
        Me.MainToolStripMenuItem.Name = "MainToolStripMenuItem"
        Me.MainToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.MainToolStripMenuItem.Text = "Main"
        'FullC64ToolStripMenuItem
        Me.FullC64ToolStripMenuItem.Name = "FullC64ToolStripMenuItem"
        Me.FullC64ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.FullC64ToolStripMenuItem.Text = "Full C64 (Ctrl + F1)"
        'ShowC64DisassemblerWithHexCodesMemoryMapDataDumpAndVICStateCtrlF3ToolStripMenuItem
        Me.ShowC64DisassemblerWithHexCodesMemoryMapDataDumpAndVICStateCtrlF3ToolStripMenuItem.Name = "ShowC64DisassemblerWithHexCodesMemoryMapDataDumpAndVICStateCtrlF3ToolStripMenuItem"
        Me.ShowC64DisassemblerWithHexCodesMemoryMapDataDumpAndVICStateCtrlF3ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.ShowC64DisassemblerWithHexCodesMemoryMapDataDumpAndVICStateCtrlF3ToolStripMenuItem.Text = "Disassembler, memory, data, VIC (Ctrl + F3)"
        'ShowC64DisassemblerMemoryMapAndDataDumpCtrlF2ToolStripMenuItem
        Me.ShowC64DisassemblerMemoryMapAndDataDumpCtrlF2ToolStripMenuItem.Name = "ShowC64DisassemblerMemoryMapAndDataDumpCtrlF2ToolStripMenuItem"
        Me.ShowC64DisassemblerMemoryMapAndDataDumpCtrlF2ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.ShowC64DisassemblerMemoryMapAndDataDumpCtrlF2ToolStripMenuItem.Text = "Disassembler, memory, data (Ctrl + F2)"
        'DisassemblerMemoryCtrlF6ToolStripMenuItem
        Me.DisassemblerMemoryCtrlF6ToolStripMenuItem.Name = "DisassemblerMemoryCtrlF6ToolStripMenuItem"
        Me.DisassemblerMemoryCtrlF6ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.DisassemblerMemoryCtrlF6ToolStripMenuItem.Text = "Disassembler, memory (Ctrl+F6)"
        'C64AndDiskDisassemblerMemoryCtrlF4ToolStripMenuItem
        Me.C64AndDiskDisassemblerMemoryCtrlF4ToolStripMenuItem.Name = "C64AndDiskDisassemblerMemoryCtrlF4ToolStripMenuItem"
        Me.C64AndDiskDisassemblerMemoryCtrlF4ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.C64AndDiskDisassemblerMemoryCtrlF4ToolStripMenuItem.Text = "C64 and disk Disassembler, memory (Ctrl+F4)"
        'C64AndDiskDisassemblerCtrlF7ToolStripMenuItem
        Me.C64AndDiskDisassemblerCtrlF7ToolStripMenuItem.Name = "C64AndDiskDisassemblerCtrlF7ToolStripMenuItem"
        Me.C64AndDiskDisassemblerCtrlF7ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.C64AndDiskDisassemblerCtrlF7ToolStripMenuItem.Text = "C64 and disk Disassembler (Ctrl+F7)"
        'CycleexactDebuggC64ScreenZoomCodeLabelsCtrlShiftF2ToolStripMenuItem
        Me.CycleexactDebuggC64ScreenZoomCodeLabelsCtrlShiftF2ToolStripMenuItem.Name = "CycleexactDebuggC64ScreenZoomCodeLabelsCtrlShiftF2ToolStripMenuItem"
        Me.CycleexactDebuggC64ScreenZoomCodeLabelsCtrlShiftF2ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.CycleexactDebuggC64ScreenZoomCodeLabelsCtrlShiftF2ToolStripMenuItem.Text = "Cycle-exact debug, C64, labels (Ctrl+Shift+F2)"
        'ZoomedC64CtrlShiftF1ToolStripMenuItem
        Me.ZoomedC64CtrlShiftF1ToolStripMenuItem.Name = "ZoomedC64CtrlShiftF1ToolStripMenuItem"
        Me.ZoomedC64CtrlShiftF1ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.ZoomedC64CtrlShiftF1ToolStripMenuItem.Text = "Zoomed C64 (Ctrl+Shift+F1)"
        'VICliteCtrlShiftF4ToolStripMenuItem
        Me.VICliteCtrlShiftF4ToolStripMenuItem.Name = "VICliteCtrlShiftF4ToolStripMenuItem"
        Me.VICliteCtrlShiftF4ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.VICliteCtrlShiftF4ToolStripMenuItem.Text = "VIC ""lite"" (Ctrl+Shift+F4)"
        'ShowVICCtrlShiftF5ToolStripMenuItem
        Me.ShowVICCtrlShiftF5ToolStripMenuItem.Name = "ShowVICCtrlShiftF5ToolStripMenuItem"
        Me.ShowVICCtrlShiftF5ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.ShowVICCtrlShiftF5ToolStripMenuItem.Text = "VIC (Ctrl+Shift+F5)"
        'VICEditorCtrlShiftF6ToolStripMenuItem
        Me.VICEditorCtrlShiftF6ToolStripMenuItem.Name = "VICEditorCtrlShiftF6ToolStripMenuItem"
        Me.VICEditorCtrlShiftF6ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.VICEditorCtrlShiftF6ToolStripMenuItem.Text = "VIC Editor (Ctrl+Shift+F6)"
        'MonitorConsoleDebugToolsCtrlF8ToolStripMenuItem
        Me.MonitorConsoleDebugToolsCtrlF8ToolStripMenuItem.Name = "MonitorConsoleDebugToolsCtrlF8ToolStripMenuItem"
        Me.MonitorConsoleDebugToolsCtrlF8ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.MonitorConsoleDebugToolsCtrlF8ToolStripMenuItem.Text = "Monitor Console, Debug tools (Ctrl+F8)"
        'ChipStatesCtrlF5ToolStripMenuItem
        Me.ChipStatesCtrlF5ToolStripMenuItem.Name = "ChipStatesCtrlF5ToolStripMenuItem"
        Me.ChipStatesCtrlF5ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.ChipStatesCtrlF5ToolStripMenuItem.Text = "Chip States (Ctrl+F5)"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(313, 6)
        'MainMenuScreenToolStripMenuItem
        Me.MainMenuScreenToolStripMenuItem.Name = "MainMenuScreenToolStripMenuItem"
        Me.MainMenuScreenToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.MainMenuScreenToolStripMenuItem.Text = "Main Menu Screen (F9)"
        'SnapshotsScreenToolStripMenuItem
        Me.SnapshotsScreenToolStripMenuItem.Name = "SnapshotsScreenToolStripMenuItem"
        Me.SnapshotsScreenToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.SnapshotsScreenToolStripMenuItem.Text = "Snapshots Screen (Ctrl+Shift+S)"
        'BreakpointsScreenToolStripMenuItem
        Me.BreakpointsScreenToolStripMenuItem.Name = "BreakpointsScreenToolStripMenuItem"
        Me.BreakpointsScreenToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.BreakpointsScreenToolStripMenuItem.Text = "Breakpoints Screen (Ctrl+B)"
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(155, 6)
        'ToolbarsToolStripMenuItem
        Me.ToolbarsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveLayoutTSI, Me.LoadLayoutTSI, Me.DeleteAboveLayoutToolStripMenuItem, Me.ToolStripSeparator6, Me.TidyAfterLoad, Me.TidyToolbarsToolStripMenuItem, Me.ToolStripSeparator9, Me.LayoutCBTSI})
        Me.ToolbarsToolStripMenuItem.Name = "ToolbarsToolStripMenuItem"
        Me.ToolbarsToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ToolbarsToolStripMenuItem.Text = "Toolbar Layouts"
        'SaveLayoutTSI
        Me.SaveLayoutTSI.Name = "SaveLayoutTSI"
        Me.SaveLayoutTSI.Size = New System.Drawing.Size(181, 22)
        Me.SaveLayoutTSI.Text = "Save to Layout"
        'LoadLayoutTSI
        Me.LoadLayoutTSI.Name = "LoadLayoutTSI"
        Me.LoadLayoutTSI.Size = New System.Drawing.Size(181, 22)
        Me.LoadLayoutTSI.Text = "Load Layout"
        'DeleteAboveLayoutToolStripMenuItem
        Me.DeleteAboveLayoutToolStripMenuItem.Name = "DeleteAboveLayoutToolStripMenuItem"
        Me.DeleteAboveLayoutToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.DeleteAboveLayoutToolStripMenuItem.Text = "Delete Layout"
        'ToolStripSeparator6
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(178, 6)
        'TidyAfterLoad
        Me.TidyAfterLoad.Checked = True
        Me.TidyAfterLoad.CheckOnClick = True
        Me.TidyAfterLoad.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TidyAfterLoad.Name = "TidyAfterLoad"
        Me.TidyAfterLoad.Size = New System.Drawing.Size(181, 22)
        Me.TidyAfterLoad.Text = "Tidy after load"
        'TidyToolbarsToolStripMenuItem
        Me.TidyToolbarsToolStripMenuItem.Name = "TidyToolbarsToolStripMenuItem"
        Me.TidyToolbarsToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.TidyToolbarsToolStripMenuItem.Text = "Tidy toolbars now"
        'ToolStripSeparator9
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(178, 6)
        'LayoutCBTSI
        Me.LayoutCBTSI.AutoSize = False
        Me.LayoutCBTSI.BackColor = System.Drawing.SystemColors.Window
        Me.LayoutCBTSI.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.LayoutCBTSI.Name = "LayoutCBTSI"
        Me.LayoutCBTSI.Size = New System.Drawing.Size(121, 23)
        'IndicatorsToolStripMenuItem
        Me.IndicatorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetAutoLoadToFalseToolStripMenuItem, Me.ResetToolStripMenuItem})
        Me.IndicatorsToolStripMenuItem.Name = "IndicatorsToolStripMenuItem"
        Me.IndicatorsToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.IndicatorsToolStripMenuItem.Text = "Indicators"
        'SetAutoLoadToFalseToolStripMenuItem
        Me.SetAutoLoadToFalseToolStripMenuItem.Name = "SetAutoLoadToFalseToolStripMenuItem"
        Me.SetAutoLoadToFalseToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.SetAutoLoadToFalseToolStripMenuItem.Text = "Reset Auto-Load to false"
        'ResetToolStripMenuItem
        Me.ResetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutoLoadToolStripMenuItem, Me.MuteToolStripMenuItem})
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ResetToolStripMenuItem.Text = "Reset to False"
        'AutoLoadToolStripMenuItem
        Me.AutoLoadToolStripMenuItem.Name = "AutoLoadToolStripMenuItem"
        Me.AutoLoadToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.AutoLoadToolStripMenuItem.Text = "AutoLoad"
        'MuteToolStripMenuItem
        Me.MuteToolStripMenuItem.Name = "MuteToolStripMenuItem"
        Me.MuteToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.MuteToolStripMenuItem.Text = "Mute"
        'ToolsToolStripMenuItem
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowToolsetToolStripMenuItem, Me.UNSTICKCONTROLKEYToolStripMenuItem, Me.ToolStripSeparator8, Me.OptionsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        'ShowToolsetToolStripMenuItem
        Me.ShowToolsetToolStripMenuItem.Name = "ShowToolsetToolStripMenuItem"
        Me.ShowToolsetToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ShowToolsetToolStripMenuItem.Text = "Toggle Toolset"
        'UNSTICKCONTROLKEYToolStripMenuItem
        Me.UNSTICKCONTROLKEYToolStripMenuItem.Name = "UNSTICKCONTROLKEYToolStripMenuItem"
        Me.UNSTICKCONTROLKEYToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.UNSTICKCONTROLKEYToolStripMenuItem.Text = "Unstick Keys"
        'ToolStripSeparator8
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(148, 6)
        'OptionsToolStripMenuItem
        Me.OptionsToolStripMenuItem.Image = CType(resources.GetObject("OptionsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.OptionsToolStripMenuItem.Text = "Settings"
        'HelpToolStripMenuItem
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpPagesToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        'HelpPagesToolStripMenuItem
        Me.HelpPagesToolStripMenuItem.Name = "HelpPagesToolStripMenuItem"
        Me.HelpPagesToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.HelpPagesToolStripMenuItem.Text = "Help Pages"
        'AboutToolStripMenuItem
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        'ToolStripContainer
        'ToolStripContainer.BottomToolStripPanel
        Me.ToolStripContainer.BottomToolStripPanel.Controls.Add(Me.StatusStrip)
        'ToolStripContainer.ContentPanel
        Me.ToolStripContainer.ContentPanel.Controls.Add(Me.MainSplitContainer)
        Me.ToolStripContainer.ContentPanel.Size = New System.Drawing.Size(840, 392)
        Me.ToolStripContainer.Dock = System.Windows.Forms.DockStyle.Fill
        'ToolStripContainer.LeftToolStripPanel
        Me.ToolStripContainer.LeftToolStripPanel.Controls.Add(Me.AppConsoleToolStrip)
        Me.ToolStripContainer.LeftToolStripPanel.Controls.Add(Me.ViewsToolStrip)
        Me.ToolStripContainer.Location = New System.Drawing.Point(0, 30)
        Me.ToolStripContainer.Name = "ToolStripContainer"
        'ToolStripContainer.RightToolStripPanel
        Me.ToolStripContainer.RightToolStripPanel.Controls.Add(Me.FileOpsToolbar)
        Me.ToolStripContainer.RightToolStripPanel.Controls.Add(Me.DumpsToolstrip)
        Me.ToolStripContainer.RightToolStripPanel.Controls.Add(Me.ActionsToolStrip)
        Me.ToolStripContainer.Size = New System.Drawing.Size(896, 539)
        Me.ToolStripContainer.TabIndex = 2
        Me.ToolStripContainer.Text = "ToolStripContainer1"
        'ToolStripContainer.TopToolStripPanel
        Me.ToolStripContainer.TopToolStripPanel.AccessibleName = "FutherMucker"
        Me.ToolStripContainer.TopToolStripPanel.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripContainer.TopToolStripPanel.Controls.Add(Me.GUIToolStrip)
        Me.ToolStripContainer.TopToolStripPanel.Controls.Add(Me.TogglesToolStrip)
        Me.ToolStripContainer.TopToolStripPanel.Controls.Add(Me.DebugToolstrip)
        Me.ToolStripContainer.TopToolStripPanel.Controls.Add(Me.SnapshotsToolstrip)
        Me.ToolStripContainer.TopToolStripPanel.Controls.Add(Me.NavToolStrip)
        Me.ToolStripContainer.TopToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        'StatusStrip
        Me.StatusStrip.AllowItemReorder = True
        Me.StatusStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PausedInd, Me.ToolStripStatusLabel10, Me.ToolStripStatusLabel12, Me.MutedInd, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.AutoLoadInd, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.CartFreezeInd, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel7, Me.WarpIndicator, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel8, Me.KeyboardJoystickLight, Me.ToolStripStatusLabel9, Me.ToolStripStatusLabel13, Me.StatusVersionLB, Me.StatusDebug, Me.ToolStripStatusLabel11, Me.UpdatePB, Me.StatusTip, Me.NextTipBT})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 0)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(896, 22)
        Me.StatusStrip.TabIndex = 0
        'PausedInd
        Me.PausedInd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PausedInd.Enabled = False
        Me.PausedInd.Image = CType(resources.GetObject("PausedInd.Image"), System.Drawing.Image)
        Me.PausedInd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PausedInd.Name = "PausedInd"
        Me.PausedInd.ShowDropDownArrow = False
        Me.PausedInd.Size = New System.Drawing.Size(20, 20)
        Me.PausedInd.Text = "ToolStripDropDownButton1"
        'ToolStripStatusLabel10
        Me.ToolStripStatusLabel10.Name = "ToolStripStatusLabel10"
        Me.ToolStripStatusLabel10.Size = New System.Drawing.Size(45, 17)
        Me.ToolStripStatusLabel10.Text = "Paused"
        'ToolStripStatusLabel12
        Me.ToolStripStatusLabel12.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripStatusLabel12.Name = "ToolStripStatusLabel12"
        Me.ToolStripStatusLabel12.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel12.Text = "| "
        'MutedInd
        Me.MutedInd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MutedInd.Enabled = False
        Me.MutedInd.Image = CType(resources.GetObject("MutedInd.Image"), System.Drawing.Image)
        Me.MutedInd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MutedInd.Name = "MutedInd"
        Me.MutedInd.ShowDropDownArrow = False
        Me.MutedInd.Size = New System.Drawing.Size(20, 20)
        Me.MutedInd.Text = "ToolStripDropDownButton1"
        'ToolStripStatusLabel1
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(42, 17)
        Me.ToolStripStatusLabel1.Text = "Muted"
        'ToolStripStatusLabel2
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel2.Text = "| "
        'AutoLoadInd
        Me.AutoLoadInd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AutoLoadInd.Enabled = False
        Me.AutoLoadInd.Image = CType(resources.GetObject("AutoLoadInd.Image"), System.Drawing.Image)
        Me.AutoLoadInd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AutoLoadInd.Name = "AutoLoadInd"
        Me.AutoLoadInd.ShowDropDownArrow = False
        Me.AutoLoadInd.Size = New System.Drawing.Size(20, 20)
        Me.AutoLoadInd.Text = "ToolStripDropDownButton2"
        'ToolStripStatusLabel3
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(61, 17)
        Me.ToolStripStatusLabel3.Text = "Auto-load"
        Me.ToolStripStatusLabel3.ToolTipText = "Whether auto-load first PRG from disk enabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'ToolStripStatusLabel4
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel4.Text = "| "
        'CartFreezeInd
        Me.CartFreezeInd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CartFreezeInd.Enabled = False
        Me.CartFreezeInd.Image = CType(resources.GetObject("CartFreezeInd.Image"), System.Drawing.Image)
        Me.CartFreezeInd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CartFreezeInd.Name = "CartFreezeInd"
        Me.CartFreezeInd.ShowDropDownArrow = False
        Me.CartFreezeInd.Size = New System.Drawing.Size(20, 20)
        Me.CartFreezeInd.Text = "ToolStripDropDownButton1"
        'ToolStripStatusLabel5
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(65, 17)
        Me.ToolStripStatusLabel5.Text = "Cart Freeze"
        'ToolStripStatusLabel7
        Me.ToolStripStatusLabel7.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel7.Text = "| "
        'WarpIndicator
        Me.WarpIndicator.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.WarpIndicator.Enabled = False
        Me.WarpIndicator.Image = My.Resources.Resources.GreenCirc
        Me.WarpIndicator.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.WarpIndicator.Name = "WarpIndicator"
        Me.WarpIndicator.ShowDropDownArrow = False
        Me.WarpIndicator.Size = New System.Drawing.Size(20, 20)
        Me.WarpIndicator.Text = "ToolStripDropDownButton1"
        'ToolStripStatusLabel6
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(35, 17)
        Me.ToolStripStatusLabel6.Text = "Warp"
        'ToolStripStatusLabel8
        Me.ToolStripStatusLabel8.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel8.Text = "| "
        'KeyboardJoystickLight
        Me.KeyboardJoystickLight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.KeyboardJoystickLight.Enabled = False
        Me.KeyboardJoystickLight.Image = My.Resources.Resources.GreenCirc
        Me.KeyboardJoystickLight.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.KeyboardJoystickLight.Name = "KeyboardJoystickLight"
        Me.KeyboardJoystickLight.ShowDropDownArrow = False
        Me.KeyboardJoystickLight.Size = New System.Drawing.Size(20, 20)
        Me.KeyboardJoystickLight.Text = "ToolStripDropDownButton1"
        'ToolStripStatusLabel9
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Size = New System.Drawing.Size(101, 17)
        Me.ToolStripStatusLabel9.Text = "Keyboard Joystick"
        'ToolStripStatusLabel13
        Me.ToolStripStatusLabel13.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripStatusLabel13.Name = "ToolStripStatusLabel13"
        Me.ToolStripStatusLabel13.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel13.Text = "| "
        'StatusVersionLB
        Me.StatusVersionLB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusVersionLB.Name = "StatusVersionLB"
        Me.StatusVersionLB.Size = New System.Drawing.Size(102, 17)
        Me.StatusVersionLB.Text = "Version: Unknown"
        'StatusDebug
        Me.StatusDebug.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StatusDebug.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolbarNumber, Me.LoadToolbarsToolStripMenuItem, Me.SaveToolbarsToolStripMenuItem, Me.BreakToolStripMenuItem, Me.ToolStripSeparator7, Me.ShowDebugWindowToolStripMenuItem, Me.LayoutsToDGVToolStripMenuItem, Me.SaveSplitterWidthToolStripMenuItem, Me.SetDocsPsplitterWidthToolStripMenuItem, Me.ShowDocsNavWidthToolStripMenuItem})
        Me.StatusDebug.Image = My.Resources.Resources.bug
        Me.StatusDebug.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StatusDebug.Name = "StatusDebug"
        Me.StatusDebug.Size = New System.Drawing.Size(29, 20)
        Me.StatusDebug.Text = "ToolStripDropDownButton1"
        'SaveToolbarNumber
        Me.SaveToolbarNumber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SaveToolbarNumber.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.SaveToolbarNumber.Items.AddRange(New Object() {"One", "Two", "Three"})
        Me.SaveToolbarNumber.Name = "SaveToolbarNumber"
        Me.SaveToolbarNumber.Size = New System.Drawing.Size(121, 23)
        'LoadToolbarsToolStripMenuItem
        Me.LoadToolbarsToolStripMenuItem.Name = "LoadToolbarsToolStripMenuItem"
        Me.LoadToolbarsToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.LoadToolbarsToolStripMenuItem.Text = "Load Toolbars"
        'SaveToolbarsToolStripMenuItem
        Me.SaveToolbarsToolStripMenuItem.Name = "SaveToolbarsToolStripMenuItem"
        Me.SaveToolbarsToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SaveToolbarsToolStripMenuItem.Text = "Save Toolbars"
        'BreakToolStripMenuItem
        Me.BreakToolStripMenuItem.Name = "BreakToolStripMenuItem"
        Me.BreakToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.BreakToolStripMenuItem.Text = "Break"
        'ToolStripSeparator7
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(193, 6)
        'ShowDebugWindowToolStripMenuItem
        Me.ShowDebugWindowToolStripMenuItem.Name = "ShowDebugWindowToolStripMenuItem"
        Me.ShowDebugWindowToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ShowDebugWindowToolStripMenuItem.Text = "Show Debug Window"
        'LayoutsToDGVToolStripMenuItem
        Me.LayoutsToDGVToolStripMenuItem.Name = "LayoutsToDGVToolStripMenuItem"
        Me.LayoutsToDGVToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.LayoutsToDGVToolStripMenuItem.Text = "Layouts to DGV"
        'SaveSplitterWidthToolStripMenuItem
        Me.SaveSplitterWidthToolStripMenuItem.Name = "SaveSplitterWidthToolStripMenuItem"
        Me.SaveSplitterWidthToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SaveSplitterWidthToolStripMenuItem.Text = "Save splitter width"
        'SetDocsPsplitterWidthToolStripMenuItem
        Me.SetDocsPsplitterWidthToolStripMenuItem.Name = "SetDocsPsplitterWidthToolStripMenuItem"
        Me.SetDocsPsplitterWidthToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SetDocsPsplitterWidthToolStripMenuItem.Text = "set docs psplitter width"
        'ShowDocsNavWidthToolStripMenuItem
        Me.ShowDocsNavWidthToolStripMenuItem.Name = "ShowDocsNavWidthToolStripMenuItem"
        Me.ShowDocsNavWidthToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ShowDocsNavWidthToolStripMenuItem.Text = "Show Docs Nav Width"
        'ToolStripStatusLabel11
        Me.ToolStripStatusLabel11.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripStatusLabel11.Name = "ToolStripStatusLabel11"
        Me.ToolStripStatusLabel11.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel11.Text = "| "
        'UpdatePB
        Me.UpdatePB.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UpdatePB.Image = My.Resources.Resources.light_bulb
        Me.UpdatePB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UpdatePB.Name = "UpdatePB"
        Me.UpdatePB.ShowDropDownArrow = False
        Me.UpdatePB.Size = New System.Drawing.Size(20, 20)
        Me.UpdatePB.Text = "ToolStripDropDownButton1"
        'StatusTip
        Me.StatusTip.ForeColor = System.Drawing.Color.Gray
        Me.StatusTip.Name = "StatusTip"
        Me.StatusTip.Size = New System.Drawing.Size(89, 17)
        Me.StatusTip.Text = "Tip of the day..."
        'NextTipBT
        Me.NextTipBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NextTipBT.Image = My.Resources.Resources.control_000_small
        Me.NextTipBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NextTipBT.Name = "NextTipBT"
        Me.NextTipBT.ShowDropDownArrow = False
        Me.NextTipBT.Size = New System.Drawing.Size(20, 20)
        Me.NextTipBT.Text = "Next Tip"
        'MainSplitContainer
        Me.MainSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.MainSplitContainer.Name = "MainSplitContainer"
        'MainSplitContainer.Panel1
        Me.MainSplitContainer.Panel1.Controls.Add(Me.SideBarBasePanel)
        'MainSplitContainer.Panel2
        Me.MainSplitContainer.Panel2.Controls.Add(Me.C64DebuggerPN)
        Me.MainSplitContainer.Size = New System.Drawing.Size(840, 392)
        Me.MainSplitContainer.SplitterDistance = 252
        Me.MainSplitContainer.SplitterWidth = 10
        Me.MainSplitContainer.TabIndex = 1
        'SideBarBasePanel
        Me.SideBarBasePanel.BackColor = System.Drawing.SystemColors.Control
        Me.SideBarBasePanel.Controls.Add(Me.LHSTabControl)
        Me.SideBarBasePanel.Controls.Add(Me.LHSTopPN)
        Me.SideBarBasePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideBarBasePanel.Location = New System.Drawing.Point(0, 0)
        Me.SideBarBasePanel.Name = "SideBarBasePanel"
        Me.SideBarBasePanel.Size = New System.Drawing.Size(252, 392)
        Me.SideBarBasePanel.TabIndex = 1
        'LHSTabControl
        Me.LHSTabControl.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.LHSTabControl.Controls.Add(Me.Info)
        Me.LHSTabControl.Controls.Add(Me.Docs)
        Me.LHSTabControl.Controls.Add(Me.Tools)
        Me.LHSTabControl.Controls.Add(Me.Notes)
        Me.LHSTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LHSTabControl.Location = New System.Drawing.Point(0, 100)
        Me.LHSTabControl.Margin = New System.Windows.Forms.Padding(0)
        Me.LHSTabControl.Name = "LHSTabControl"
        Me.LHSTabControl.Padding = New System.Drawing.Point(0, 0)
        Me.LHSTabControl.SelectedIndex = 0
        Me.LHSTabControl.Size = New System.Drawing.Size(252, 292)
        Me.LHSTabControl.TabIndex = 0
        'Info
        Me.Info.Controls.Add(Me.VHDTB)
        Me.Info.Location = New System.Drawing.Point(4, 4)
        Me.Info.Name = "Info"
        Me.Info.Size = New System.Drawing.Size(244, 266)
        Me.Info.TabIndex = 0
        Me.Info.Text = "Info"
        Me.Info.UseVisualStyleBackColor = True
        'VHDTB
        Me.VHDTB.BackColor = System.Drawing.SystemColors.Control
        Me.VHDTB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VHDTB.Location = New System.Drawing.Point(0, 0)
        Me.VHDTB.Name = "VHDTB"
        Me.VHDTB.ReadOnly = True
        Me.VHDTB.Size = New System.Drawing.Size(244, 266)
        Me.VHDTB.TabIndex = 0
        Me.VHDTB.Text = ""
        Me.VHDTB.WordWrap = False
        'Docs
        Me.Docs.Controls.Add(Me.DocsViewer)
        Me.Docs.Location = New System.Drawing.Point(4, 4)
        Me.Docs.Name = "Docs"
        Me.Docs.Size = New System.Drawing.Size(246, 266)
        Me.Docs.TabIndex = 3
        Me.Docs.Text = "Docs"
        Me.Docs.UseVisualStyleBackColor = True
        'DocsViewer
        Me.DocsViewer.BackColor = System.Drawing.SystemColors.ControlDark
        Me.DocsViewer.BorderWidth = 10
        Me.DocsViewer.CurrentPage = 0
        Me.DocsViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocsViewer.HScrollBar.LargeChange = 40
        Me.DocsViewer.HScrollBar.SmallChange = 20
        Me.DocsViewer.HScrollBar.Value = 0
        Me.DocsViewer.HScrollBar.Visibility = Gnostice.Documents.Controls.WinForms.ScrollBarVisibility.AsRequired
        Me.DocsViewer.Location = New System.Drawing.Point(0, 0)
        Me.DocsViewer.Name = "DocsViewer"
        Me.DocsViewer.NavigationPane.ActivePage = Nothing
        Me.DocsViewer.NavigationPane.Location = New System.Drawing.Point(0, 0)
        Me.DocsViewer.NavigationPane.Name = ""
        Me.DocsViewer.NavigationPane.TabIndex = 0
        Me.DocsViewer.NavigationPane.Visibility = Gnostice.Documents.Controls.WinForms.Visibility.AsRequired
        Me.DocsViewer.NavigationPane.WidthPercentage = 20
        Me.DocsViewer.PageLayout = Nothing
        Me.DocsViewer.PageRotation = Gnostice.Documents.Controls.WinForms.RotationAngle.Rotate0
        SpreadSheetFormatterSettings2.FormattingMode = Gnostice.DOM.FormattingMode.Xls
        SpreadSheetFormatterSettings2.PageOrder = Gnostice.Documents.Spreadsheet.LayoutDirection.OverThenDown
        PageSettings2.Height = 11.6929!
        Margins2.Bottom = 1.0!
        Margins2.Footer = 0!
        Margins2.Header = 0!
        Margins2.Left = 1.0!
        Margins2.Right = 1.0!
        Margins2.Top = 1.0!
        PageSettings2.Margin = Margins2
        PageSettings2.Orientation = Gnostice.Graphics.Orientation.Portrait
        PageSettings2.PageSize = Gnostice.Documents.PageSize.A4
        PageSettings2.Width = 8.2677!
        SpreadSheetFormatterSettings2.PageSettings = PageSettings2
        SheetOptions2.Print = False
        SheetOptions2.View = True
        SpreadSheetFormatterSettings2.ShowGridlines = SheetOptions2
        SheetOptions3.Print = False
        SheetOptions3.View = True
        SpreadSheetFormatterSettings2.ShowHeadings = SheetOptions3
        FormatterSettings2.SpreadSheet = SpreadSheetFormatterSettings2
        TXTFormatterSettings2.Font = New System.Drawing.Font("Calibri", 12.0!)
        PageSettings3.Height = 11.6929!
        Margins5.Bottom = 1.0!
        Margins5.Footer = 0!
        Margins5.Header = 0!
        Margins5.Left = 1.0!
        Margins5.Right = 1.0!
        Margins5.Top = 1.0!
        PageSettings3.Margin = Margins5
        PageSettings3.Orientation = Gnostice.Graphics.Orientation.Portrait
        PageSettings3.PageSize = Gnostice.Documents.PageSize.A4
        PageSettings3.Width = 8.2677!
        TXTFormatterSettings2.PageSettings = PageSettings3
        FormatterSettings2.TXT = TXTFormatterSettings2
        Me.DocsViewer.Preferences.FormatterSettings = FormatterSettings2
        Me.DocsViewer.Preferences.KeyNavigation = True
        ImageRenderingSettings2.CompositingMode = Gnostice.Graphics.CompositingMode.SourceCopy
        ImageRenderingSettings2.CompositingQuality = Gnostice.Graphics.CompositingQuality.HighQuality
        ImageRenderingSettings2.InterpolationMode = Gnostice.Graphics.InterpolationMode.HighQualityBicubic
        ImageRenderingSettings2.PixelOffsetMode = Gnostice.Graphics.PixelOffsetMode.HighQuality
        RenderingSettings2.Image = ImageRenderingSettings2
        LineArtRenderingSettings2.SmoothingMode = Gnostice.Graphics.SmoothingMode.AntiAlias
        RenderingSettings2.LineArt = LineArtRenderingSettings2
        ResolutionSettings2.DpiX = 96.0!
        ResolutionSettings2.DpiY = 96.0!
        ResolutionSettings2.ResolutionMode = Gnostice.Graphics.ResolutionMode.ByDpi
        RenderingSettings2.Resolution = ResolutionSettings2
        TextRenderingSettings2.TextContrast = 3
        TextRenderingSettings2.TextRenderingHint = Gnostice.Graphics.TextRenderingHint.SystemDefault
        RenderingSettings2.Text = TextRenderingSettings2
        Me.DocsViewer.Preferences.RenderingSettings = RenderingSettings2
        Me.DocsViewer.Preferences.Units = Gnostice.Graphics.MeasurementUnit.Inch
        Me.DocsViewer.Size = New System.Drawing.Size(246, 266)
        Me.DocsViewer.TabIndex = 0
        Me.DocsViewer.VScrollBar.LargeChange = 40
        Me.DocsViewer.VScrollBar.SmallChange = 20
        Me.DocsViewer.VScrollBar.Value = 0
        Me.DocsViewer.VScrollBar.Visibility = Gnostice.Documents.Controls.WinForms.ScrollBarVisibility.AsRequired
        Me.DocsViewer.Zoom.ZoomMode = Gnostice.Documents.Controls.WinForms.ZoomMode.FitToPage
        Me.DocsViewer.Zoom.ZoomPercent = 100.0R
        'Tools
        Me.Tools.Controls.Add(Me.ToolsPanel)
        Me.Tools.Location = New System.Drawing.Point(4, 4)
        Me.Tools.Name = "Tools"
        Me.Tools.Size = New System.Drawing.Size(246, 266)
        Me.Tools.TabIndex = 1
        Me.Tools.Text = "Tools"
        Me.Tools.UseVisualStyleBackColor = True
        'ToolsPanel
        Me.ToolsPanel.BackColor = System.Drawing.SystemColors.Control
        Me.ToolsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolsPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolsPanel.Location = New System.Drawing.Point(0, 0)
        Me.ToolsPanel.Name = "ToolsPanel"
        Me.ToolsPanel.Size = New System.Drawing.Size(246, 266)
        Me.ToolsPanel.TabIndex = 0
        'Notes
        Me.Notes.Controls.Add(Me.NotesRTB)
        Me.Notes.Location = New System.Drawing.Point(4, 4)
        Me.Notes.Name = "Notes"
        Me.Notes.Size = New System.Drawing.Size(246, 266)
        Me.Notes.TabIndex = 2
        Me.Notes.Text = "Notes"
        Me.Notes.UseVisualStyleBackColor = True
        'NotesRTB
        Me.NotesRTB.ContextMenuStrip = Me.notesCMS
        Me.NotesRTB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NotesRTB.EnableAutoDragDrop = True
        Me.NotesRTB.Location = New System.Drawing.Point(0, 0)
        Me.NotesRTB.Margin = New System.Windows.Forms.Padding(20)
        Me.NotesRTB.Name = "NotesRTB"
        Me.NotesRTB.Size = New System.Drawing.Size(246, 266)
        Me.NotesRTB.TabIndex = 0
        Me.NotesRTB.Text = ""
        'notesCMS
        Me.notesCMS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HighlightToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.BookmarkToolStripMenuItem, Me.InsertLineToolStripMenuItem})
        Me.notesCMS.Name = "notesCMS"
        Me.notesCMS.Size = New System.Drawing.Size(129, 114)
        'HighlightToolStripMenuItem
        Me.HighlightToolStripMenuItem.Name = "HighlightToolStripMenuItem"
        Me.HighlightToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.HighlightToolStripMenuItem.Text = "Highlight"
        'CopyToolStripMenuItem
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        'PasteToolStripMenuItem
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        'BookmarkToolStripMenuItem
        Me.BookmarkToolStripMenuItem.Name = "BookmarkToolStripMenuItem"
        Me.BookmarkToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.BookmarkToolStripMenuItem.Text = "Bookmark"
        'InsertLineToolStripMenuItem
        Me.InsertLineToolStripMenuItem.Name = "InsertLineToolStripMenuItem"
        Me.InsertLineToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.InsertLineToolStripMenuItem.Text = "Insert Line"
        'LHSTopPN
        Me.LHSTopPN.AutoSize = True
        Me.LHSTopPN.Controls.Add(Me.InfoTS)
        Me.LHSTopPN.Controls.Add(Me.ToolsTS)
        Me.LHSTopPN.Controls.Add(Me.DocsFileTS)
        Me.LHSTopPN.Controls.Add(Me.DocsOpsTS)
        Me.LHSTopPN.Controls.Add(Me.NotesTS)
        Me.LHSTopPN.Dock = System.Windows.Forms.DockStyle.Top
        Me.LHSTopPN.Location = New System.Drawing.Point(0, 0)
        Me.LHSTopPN.Name = "LHSTopPN"
        Me.LHSTopPN.Size = New System.Drawing.Size(252, 100)
        Me.LHSTopPN.TabIndex = 1
        'InfoTS
        Me.InfoTS.AccessibleName = "Help Documents"
        Me.InfoTS.AllowItemReorder = True
        Me.InfoTS.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.InfoTS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpBackBT, Me.HelpNextBT})
        Me.InfoTS.Location = New System.Drawing.Point(0, 0)
        Me.InfoTS.Name = "InfoTS"
        Me.InfoTS.Size = New System.Drawing.Size(49, 25)
        Me.InfoTS.TabIndex = 0
        Me.InfoTS.Text = "ToolStrip1"
        'HelpBackBT
        Me.HelpBackBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpBackBT.Image = My.Resources.Resources.navigation_180_button
        Me.HelpBackBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpBackBT.Name = "HelpBackBT"
        Me.HelpBackBT.Size = New System.Drawing.Size(23, 22)
        Me.HelpBackBT.Text = "Previous text"
        'HelpNextBT
        Me.HelpNextBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpNextBT.Image = My.Resources.Resources.navigation_000_button
        Me.HelpNextBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpNextBT.Name = "HelpNextBT"
        Me.HelpNextBT.Size = New System.Drawing.Size(23, 22)
        Me.HelpNextBT.Text = "Next text"
        'ToolsTS
        Me.ToolsTS.AllowItemReorder = True
        Me.ToolsTS.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolsTS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolSelectCB, Me.LaunchToolsBT, Me.FixToolsBT})
        Me.ToolsTS.Location = New System.Drawing.Point(49, 0)
        Me.ToolsTS.Name = "ToolsTS"
        Me.ToolsTS.Size = New System.Drawing.Size(172, 25)
        Me.ToolsTS.TabIndex = 1
        Me.ToolsTS.Text = "ToolStrip1"
        'ToolSelectCB
        Me.ToolSelectCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolSelectCB.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ToolSelectCB.Name = "ToolSelectCB"
        Me.ToolSelectCB.Size = New System.Drawing.Size(121, 25)
        Me.ToolSelectCB.ToolTipText = "Choose Tool to launch"
        'LaunchToolsBT
        Me.LaunchToolsBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LaunchToolsBT.Image = My.Resources.Resources.paper_plane
        Me.LaunchToolsBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.LaunchToolsBT.Name = "LaunchToolsBT"
        Me.LaunchToolsBT.Size = New System.Drawing.Size(23, 22)
        Me.LaunchToolsBT.Text = "Launch Tool"
        'FixToolsBT
        Me.FixToolsBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FixToolsBT.Image = My.Resources.Resources.bandaid
        Me.FixToolsBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FixToolsBT.Name = "FixToolsBT"
        Me.FixToolsBT.Size = New System.Drawing.Size(23, 22)
        Me.FixToolsBT.Text = "Reposition all tools"
        'DocsFileTS
        Me.DocsFileTS.AllowItemReorder = True
        Me.DocsFileTS.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.DocsFileTS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DocsSidebarBT, Me.ToolStripSeparator12, Me.DocsOpenBT, Me.DocsFavesCB, Me.OpenFavouriteBT, Me.DocsAddFaveBT, Me.DocsDelFavesBT, Me.DocsOpenInDefalutBT})
        Me.DocsFileTS.Location = New System.Drawing.Point(0, 25)
        Me.DocsFileTS.Name = "DocsFileTS"
        Me.DocsFileTS.Size = New System.Drawing.Size(252, 25)
        Me.DocsFileTS.TabIndex = 2
        Me.DocsFileTS.Text = "ToolStrip1"
        'DocsSidebarBT
        Me.DocsSidebarBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocsSidebarBT.Image = My.Resources.Resources.fill
        Me.DocsSidebarBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DocsSidebarBT.Name = "DocsSidebarBT"
        Me.DocsSidebarBT.Size = New System.Drawing.Size(23, 22)
        Me.DocsSidebarBT.Text = "Toggle Sidebar"
        'ToolStripSeparator12
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        'DocsOpenBT
        Me.DocsOpenBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocsOpenBT.Image = My.Resources.Resources.disk
        Me.DocsOpenBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DocsOpenBT.Name = "DocsOpenBT"
        Me.DocsOpenBT.Size = New System.Drawing.Size(23, 22)
        Me.DocsOpenBT.Text = "Open File"
        'DocsFavesCB
        Me.DocsFavesCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DocsFavesCB.Name = "DocsFavesCB"
        Me.DocsFavesCB.Size = New System.Drawing.Size(121, 25)
        Me.DocsFavesCB.ToolTipText = "Favourite Documents"
        'OpenFavouriteBT
        Me.OpenFavouriteBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenFavouriteBT.Image = My.Resources.Resources.document_import
        Me.OpenFavouriteBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenFavouriteBT.Name = "OpenFavouriteBT"
        Me.OpenFavouriteBT.Size = New System.Drawing.Size(23, 22)
        Me.OpenFavouriteBT.Text = "Open Favourite"
        'DocsAddFaveBT
        Me.DocsAddFaveBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocsAddFaveBT.Image = My.Resources.Resources.star__plus
        Me.DocsAddFaveBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DocsAddFaveBT.Name = "DocsAddFaveBT"
        Me.DocsAddFaveBT.Size = New System.Drawing.Size(23, 22)
        Me.DocsAddFaveBT.Text = "Add current to favourites"
        'DocsDelFavesBT
        Me.DocsDelFavesBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocsDelFavesBT.Image = My.Resources.Resources.star__minus
        Me.DocsDelFavesBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DocsDelFavesBT.Name = "DocsDelFavesBT"
        Me.DocsDelFavesBT.Size = New System.Drawing.Size(23, 20)
        Me.DocsDelFavesBT.Text = "Remove current from favourites"
        'DocsOpenInDefalutBT
        Me.DocsOpenInDefalutBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocsOpenInDefalutBT.Image = My.Resources.Resources.document_export
        Me.DocsOpenInDefalutBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DocsOpenInDefalutBT.Name = "DocsOpenInDefalutBT"
        Me.DocsOpenInDefalutBT.Size = New System.Drawing.Size(23, 20)
        Me.DocsOpenInDefalutBT.Text = "Open document externally"
        'DocsOpsTS
        Me.DocsOpsTS.AllowItemReorder = True
        Me.DocsOpsTS.Enabled = False
        Me.DocsOpsTS.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.DocsOpsTS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DocsPrevPageBT, Me.DocsCurrent, Me.DocsTotalPages, Me.DocsNextPageTS, Me.DocsRotateLBT, Me.DocsRotateRBT, Me.DocsZoomInBT, Me.DocsZoomOutBT, Me.DocsPageFitBT, Me.DocsPageLayoutBT})
        Me.DocsOpsTS.Location = New System.Drawing.Point(0, 50)
        Me.DocsOpsTS.Name = "DocsOpsTS"
        Me.DocsOpsTS.Size = New System.Drawing.Size(236, 25)
        Me.DocsOpsTS.TabIndex = 3
        Me.DocsOpsTS.Text = "ToolStrip1"
        'DocsPrevPageBT
        Me.DocsPrevPageBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocsPrevPageBT.Image = My.Resources.Resources.icons8_back
        Me.DocsPrevPageBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DocsPrevPageBT.Name = "DocsPrevPageBT"
        Me.DocsPrevPageBT.Size = New System.Drawing.Size(23, 22)
        Me.DocsPrevPageBT.Text = "Previous page"
        'DocsCurrent
        Me.DocsCurrent.AutoSize = False
        Me.DocsCurrent.Name = "DocsCurrent"
        Me.DocsCurrent.Size = New System.Drawing.Size(30, 25)
        Me.DocsCurrent.ToolTipText = "Current page"
        'DocsTotalPages
        Me.DocsTotalPages.Name = "DocsTotalPages"
        Me.DocsTotalPages.Size = New System.Drawing.Size(17, 22)
        Me.DocsTotalPages.Text = "/?"
        'DocsNextPageTS
        Me.DocsNextPageTS.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocsNextPageTS.Image = My.Resources.Resources.icons8_forward
        Me.DocsNextPageTS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DocsNextPageTS.Name = "DocsNextPageTS"
        Me.DocsNextPageTS.Size = New System.Drawing.Size(23, 22)
        Me.DocsNextPageTS.Text = "Next page"
        'DocsRotateLBT
        Me.DocsRotateLBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocsRotateLBT.Image = My.Resources.Resources.icons8_rotate_left_filled
        Me.DocsRotateLBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DocsRotateLBT.Name = "DocsRotateLBT"
        Me.DocsRotateLBT.Size = New System.Drawing.Size(23, 22)
        Me.DocsRotateLBT.Text = "Rotate Left"
        'DocsRotateRBT
        Me.DocsRotateRBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocsRotateRBT.Image = My.Resources.Resources.icons8_rotate_right_filled
        Me.DocsRotateRBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DocsRotateRBT.Name = "DocsRotateRBT"
        Me.DocsRotateRBT.Size = New System.Drawing.Size(23, 22)
        Me.DocsRotateRBT.Text = "Rotate Right"
        'DocsZoomInBT
        Me.DocsZoomInBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocsZoomInBT.Image = My.Resources.Resources.icons8_zoom_in
        Me.DocsZoomInBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DocsZoomInBT.Name = "DocsZoomInBT"
        Me.DocsZoomInBT.Size = New System.Drawing.Size(23, 22)
        Me.DocsZoomInBT.Text = "Zoom in"
        'DocsZoomOutBT
        Me.DocsZoomOutBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocsZoomOutBT.Image = My.Resources.Resources.icons8_zoom_out
        Me.DocsZoomOutBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DocsZoomOutBT.Name = "DocsZoomOutBT"
        Me.DocsZoomOutBT.Size = New System.Drawing.Size(23, 22)
        Me.DocsZoomOutBT.Text = "Zoom out"
        'DocsPageFitBT
        Me.DocsPageFitBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocsPageFitBT.Image = My.Resources.Resources.icons8_fit_to_width
        Me.DocsPageFitBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DocsPageFitBT.Name = "DocsPageFitBT"
        Me.DocsPageFitBT.Size = New System.Drawing.Size(23, 22)
        Me.DocsPageFitBT.Text = "Page fit"
        'DocsPageLayoutBT
        Me.DocsPageLayoutBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocsPageLayoutBT.Image = My.Resources.Resources.icons8_one_page
        Me.DocsPageLayoutBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DocsPageLayoutBT.Name = "DocsPageLayoutBT"
        Me.DocsPageLayoutBT.Size = New System.Drawing.Size(23, 22)
        Me.DocsPageLayoutBT.Text = "Single/continuous pages"
        'NotesTS
        Me.NotesTS.AllowItemReorder = True
        Me.NotesTS.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.NotesTS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadNotesBT, Me.SaveNotesBT, Me.DrawLineBT, Me.HighlightBT, Me.ToolStripSeparator10, Me.BookmarkBT, Me.BookmarkNextBT, Me.ToTopBT})
        Me.NotesTS.Location = New System.Drawing.Point(0, 75)
        Me.NotesTS.Name = "NotesTS"
        Me.NotesTS.Size = New System.Drawing.Size(170, 25)
        Me.NotesTS.TabIndex = 4
        Me.NotesTS.Text = "ToolStrip1"
        'LoadNotesBT
        Me.LoadNotesBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LoadNotesBT.Image = My.Resources.Resources.disk
        Me.LoadNotesBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.LoadNotesBT.Name = "LoadNotesBT"
        Me.LoadNotesBT.Size = New System.Drawing.Size(23, 22)
        Me.LoadNotesBT.Text = "Load Notes"
        'SaveNotesBT
        Me.SaveNotesBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveNotesBT.Image = My.Resources.Resources.disk__arrow
        Me.SaveNotesBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveNotesBT.Name = "SaveNotesBT"
        Me.SaveNotesBT.Size = New System.Drawing.Size(23, 22)
        Me.SaveNotesBT.Text = "Save Notes"
        'DrawLineBT
        Me.DrawLineBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DrawLineBT.Image = My.Resources.Resources.pencil__arrow
        Me.DrawLineBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DrawLineBT.Name = "DrawLineBT"
        Me.DrawLineBT.Size = New System.Drawing.Size(23, 22)
        Me.DrawLineBT.Text = "Draw Line"
        'HighlightBT
        Me.HighlightBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HighlightBT.Image = My.Resources.Resources.highlighter__arrow
        Me.HighlightBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HighlightBT.Name = "HighlightBT"
        Me.HighlightBT.Size = New System.Drawing.Size(23, 22)
        Me.HighlightBT.Text = "Highlight"
        'ToolStripSeparator10
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        'BookmarkBT
        Me.BookmarkBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BookmarkBT.Image = My.Resources.Resources.bookmark
        Me.BookmarkBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BookmarkBT.Name = "BookmarkBT"
        Me.BookmarkBT.Size = New System.Drawing.Size(23, 22)
        Me.BookmarkBT.Text = "Place Bookmark"
        'BookmarkNextBT
        Me.BookmarkNextBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BookmarkNextBT.Image = My.Resources.Resources.bookmark__arrow
        Me.BookmarkNextBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BookmarkNextBT.Name = "BookmarkNextBT"
        Me.BookmarkNextBT.Size = New System.Drawing.Size(23, 22)
        Me.BookmarkNextBT.Text = "Next Bookmark"
        'ToTopBT
        Me.ToTopBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToTopBT.Image = My.Resources.Resources.fill_090
        Me.ToTopBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToTopBT.Name = "ToTopBT"
        Me.ToTopBT.Size = New System.Drawing.Size(23, 22)
        Me.ToTopBT.Text = "To top of notes"
        'AppConsoleToolStrip
        Me.AppConsoleToolStrip.AccessibleDescription = ""
        Me.AppConsoleToolStrip.AccessibleName = "Dubugger Console"
        Me.AppConsoleToolStrip.AllowItemReorder = True
        Me.AppConsoleToolStrip.BackColor = System.Drawing.Color.LightGray
        Me.AppConsoleToolStrip.ContextMenuStrip = Me.ToolstripDescCMS
        Me.AppConsoleToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.AppConsoleToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton13, Me.ToolStripButton14, Me.ToolStripButton15})
        Me.AppConsoleToolStrip.Location = New System.Drawing.Point(0, 3)
        Me.AppConsoleToolStrip.Name = "AppConsoleToolStrip"
        Me.AppConsoleToolStrip.Size = New System.Drawing.Size(24, 80)
        Me.AppConsoleToolStrip.TabIndex = 2
        'ToolstripDescCMS
        Me.ToolstripDescCMS.Name = "ToolstripDescCMS"
        Me.ToolstripDescCMS.ShowImageMargin = False
        Me.ToolstripDescCMS.ShowItemToolTips = False
        Me.ToolstripDescCMS.Size = New System.Drawing.Size(36, 4)
        'ToolStripButton13
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton13.Text = "Show Main menu screen (F9)"
        'ToolStripButton14
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton14.Text = "Show Snapshots screen (Ctrl+Shift+S)"
        'ToolStripButton15
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton15.Text = "Show Breakpoints screen (Ctrl+B)"
        'ViewsToolStrip
        Me.ViewsToolStrip.AccessibleName = "Views"
        Me.ViewsToolStrip.AllowItemReorder = True
        Me.ViewsToolStrip.BackColor = System.Drawing.Color.LightGray
        Me.ViewsToolStrip.ContextMenuStrip = Me.ToolstripDescCMS
        Me.ViewsToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.ViewsToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C64Fullscreen, Me.ToolStripButton2, Me.MemMapBT, Me.ToolStripButton5, Me.ToolStripButton3, Me.ToolStripButton6, Me.ToolStripButton9, Me.ToolStripButton8, Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripButton7, Me.ToolStripButton4})
        Me.ViewsToolStrip.Location = New System.Drawing.Point(0, 83)
        Me.ViewsToolStrip.Name = "ViewsToolStrip"
        Me.ViewsToolStrip.Size = New System.Drawing.Size(32, 309)
        Me.ViewsToolStrip.TabIndex = 0
        'C64Fullscreen
        Me.C64Fullscreen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.C64Fullscreen.Image = CType(resources.GetObject("C64Fullscreen.Image"), System.Drawing.Image)
        Me.C64Fullscreen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C64Fullscreen.Name = "C64Fullscreen"
        Me.C64Fullscreen.Size = New System.Drawing.Size(30, 20)
        Me.C64Fullscreen.Text = "Show only C64 screen (Ctrl + F1)"
        'ToolStripButton2
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(30, 20)
        Me.ToolStripButton2.Text = "Show C64 disassembler with hex codes, memory map, data dump and VIC state (Ctrl +" & _
    " F3)"
        'MemMapBT
        Me.MemMapBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MemMapBT.Image = CType(resources.GetObject("MemMapBT.Image"), System.Drawing.Image)
        Me.MemMapBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MemMapBT.Name = "MemMapBT"
        Me.MemMapBT.Size = New System.Drawing.Size(30, 20)
        Me.MemMapBT.Text = "Show C64 disassembler, memory map and data dump (Ctrl + F2)"
        'ToolStripButton5
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(30, 20)
        Me.ToolStripButton5.Text = "Show C64 disassembler and a big memory map (Ctrl+F6)"
        'ToolStripButton3
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(30, 20)
        Me.ToolStripButton3.Text = "Show C64 and 1541 disk disassembler and memory maps (Ctrl+F4)"
        'ToolStripButton6
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(30, 20)
        Me.ToolStripButton6.Text = "Show C64 and 1541 disk disassembler (Ctrl+F7)"
        'ToolStripButton9
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(30, 20)
        Me.ToolStripButton9.Text = "Show cycle-exact debugging tools with C64 screen zoom and code labels (Ctrl+Shift+" & _
    "F2)"
        'ToolStripButton8
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(30, 20)
        Me.ToolStripButton8.Text = "Show zoomed C64 screen (Ctrl+Shift+F1)"
        'ToolStripButton10
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(30, 20)
        Me.ToolStripButton10.Text = "Show VIC Display ""lite"" screen (Ctrl+Shift+F4)"
        'ToolStripButton11
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(30, 20)
        Me.ToolStripButton11.Text = "Show VIC Display screen (Ctrl+Shift+F5)"
        'ToolStripButton12
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = My.Resources.Resources.picture__arrow
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(30, 20)
        Me.ToolStripButton12.Text = "Show VIC Editor screen (Ctrl+Shift+F6)"
        'ToolStripButton7
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(30, 20)
        Me.ToolStripButton7.Text = "Show Monitor console and debugging tools (Ctrl+F8)"
        'ToolStripButton4
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton4.Text = "Show states of chips (Ctrl+F5)"
        'FileOpsToolbar
        Me.FileOpsToolbar.AccessibleName = "File Operations"
        Me.FileOpsToolbar.AllowItemReorder = True
        Me.FileOpsToolbar.BackColor = System.Drawing.Color.LightGray
        Me.FileOpsToolbar.ContextMenuStrip = Me.ToolstripDescCMS
        Me.FileOpsToolbar.Dock = System.Windows.Forms.DockStyle.None
        Me.FileOpsToolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripButton48, Me.ToolStripButton49, Me.ToolStripSeparator3, Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripButton21, Me.ToolStripButton22})
        Me.FileOpsToolbar.Location = New System.Drawing.Point(0, 3)
        Me.FileOpsToolbar.Name = "FileOpsToolbar"
        Me.FileOpsToolbar.Size = New System.Drawing.Size(24, 201)
        Me.FileOpsToolbar.TabIndex = 3
        'ToolStripButton17
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"), System.Drawing.Image)
        Me.ToolStripButton17.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton17.Text = "Insert D64 file (Ctrl+8)"
        'ToolStripButton18
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.Image = CType(resources.GetObject("ToolStripButton18.Image"), System.Drawing.Image)
        Me.ToolStripButton18.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton18.Text = "Detach D64 file (Ctrl+Shift+8)"
        'ToolStripButton48
        Me.ToolStripButton48.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton48.Image = My.Resources.Resources.folder_open
        Me.ToolStripButton48.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton48.Name = "ToolStripButton48"
        Me.ToolStripButton48.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton48.Text = "Browse attached disk image (F7)"
        'ToolStripButton49
        Me.ToolStripButton49.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton49.Image = My.Resources.Resources.folder_sticky_note
        Me.ToolStripButton49.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton49.Name = "ToolStripButton49"
        Me.ToolStripButton49.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton49.Text = "Start first PRG from disk image (F3)"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(22, 6)
        'ToolStripButton19
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton19.Image = CType(resources.GetObject("ToolStripButton19.Image"), System.Drawing.Image)
        Me.ToolStripButton19.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton19.Text = "Load PRG file (Ctrl+0)"
        'ToolStripButton20
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton20.Image = CType(resources.GetObject("ToolStripButton20.Image"), System.Drawing.Image)
        Me.ToolStripButton20.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton20.Text = "Reload PRG & Start (Ctrl+L)"
        'ToolStripButton21
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton21.Text = "Attach cartridge (Ctrl+0)"
        'ToolStripButton22
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton22.Image = CType(resources.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton22.Text = "Detach cartridge (Ctrl+Shift+0)"
        'DumpsToolstrip
        Me.DumpsToolstrip.AccessibleName = "Dumps"
        Me.DumpsToolstrip.AllowItemReorder = True
        Me.DumpsToolstrip.BackColor = System.Drawing.Color.LightGray
        Me.DumpsToolstrip.ContextMenuStrip = Me.ToolstripDescCMS
        Me.DumpsToolstrip.Dock = System.Windows.Forms.DockStyle.None
        Me.DumpsToolstrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton43, Me.ToolStripButton44, Me.ToolStripButton45, Me.ToolStripButton46})
        Me.DumpsToolstrip.Location = New System.Drawing.Point(0, 204)
        Me.DumpsToolstrip.Name = "DumpsToolstrip"
        Me.DumpsToolstrip.Size = New System.Drawing.Size(24, 103)
        Me.DumpsToolstrip.TabIndex = 9
        'ToolStripButton43
        Me.ToolStripButton43.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton43.Image = CType(resources.GetObject("ToolStripButton43.Image"), System.Drawing.Image)
        Me.ToolStripButton43.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton43.Name = "ToolStripButton43"
        Me.ToolStripButton43.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton43.Text = "Dump C64's memory to file (Ctrl+U)"
        'ToolStripButton44
        Me.ToolStripButton44.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton44.Image = CType(resources.GetObject("ToolStripButton44.Image"), System.Drawing.Image)
        Me.ToolStripButton44.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton44.Name = "ToolStripButton44"
        Me.ToolStripButton44.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton44.Text = "Dump 1541 Drive's memory to file (Ctrl+Shift+U)"
        'ToolStripButton45
        Me.ToolStripButton45.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton45.Image = CType(resources.GetObject("ToolStripButton45.Image"), System.Drawing.Image)
        Me.ToolStripButton45.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton45.Name = "ToolStripButton45"
        Me.ToolStripButton45.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton45.Text = "Save current screen data to file (Ctrl+Shift+E)"
        'ToolStripButton46
        Me.ToolStripButton46.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton46.Image = My.Resources.Resources.game_pencil
        Me.ToolStripButton46.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton46.Name = "ToolStripButton46"
        Me.ToolStripButton46.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton46.Text = "Save C64 screenshot and sprite bitmaps to PNG files (Ctrl+Shift+P)"
        'ActionsToolStrip
        Me.ActionsToolStrip.AccessibleName = "Actions"
        Me.ActionsToolStrip.AllowItemReorder = True
        Me.ActionsToolStrip.BackColor = System.Drawing.Color.LightGray
        Me.ActionsToolStrip.ContextMenuStrip = Me.ToolstripDescCMS
        Me.ActionsToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.ActionsToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton24, Me.ToolStripButton26, Me.ToolStripButton27, Me.ToolStripButton28, Me.ToolStripButton29})
        Me.ActionsToolStrip.Location = New System.Drawing.Point(0, 307)
        Me.ActionsToolStrip.Name = "ActionsToolStrip"
        Me.ActionsToolStrip.Size = New System.Drawing.Size(24, 85)
        Me.ActionsToolStrip.TabIndex = 4
        'ToolStripButton24
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton24.Image = CType(resources.GetObject("ToolStripButton24.Image"), System.Drawing.Image)
        Me.ToolStripButton24.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton24.Text = "Cartridge freeze button (Ctrl+F)"
        'ToolStripButton26
        Me.ToolStripButton26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton26.Image = CType(resources.GetObject("ToolStripButton26.Image"), System.Drawing.Image)
        Me.ToolStripButton26.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton26.Text = "Soft reset C64 (Ctrl+R)"
        'ToolStripButton27
        Me.ToolStripButton27.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton27.Image = CType(resources.GetObject("ToolStripButton27.Image"), System.Drawing.Image)
        Me.ToolStripButton27.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton27.Text = "Hard reset C64 (Ctrl+Shift+R)"
        'ToolStripButton28
        Me.ToolStripButton28.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton28.Image = CType(resources.GetObject("ToolStripButton28.Image"), System.Drawing.Image)
        Me.ToolStripButton28.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton28.Name = "ToolStripButton28"
        Me.ToolStripButton28.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton28.Text = "Reset 1541 Disk drive (Ctrl+Alt+R)"
        'ToolStripButton29
        Me.ToolStripButton29.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton29.Image = CType(resources.GetObject("ToolStripButton29.Image"), System.Drawing.Image)
        Me.ToolStripButton29.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton29.Name = "ToolStripButton29"
        Me.ToolStripButton29.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton29.Text = "Detach everything (Ctrl+Shift+D)"
        'GUIToolStrip
        Me.GUIToolStrip.AccessibleName = "GUI Functions"
        Me.GUIToolStrip.AllowItemReorder = True
        Me.GUIToolStrip.BackColor = System.Drawing.Color.LightGray
        Me.GUIToolStrip.ContextMenuStrip = Me.ToolstripDescCMS
        Me.GUIToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.GUIToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton25, Me.ToolStripButton63, Me.ToolStripButton68})
        Me.GUIToolStrip.Location = New System.Drawing.Point(8, 0)
        Me.GUIToolStrip.Name = "GUIToolStrip"
        Me.GUIToolStrip.Size = New System.Drawing.Size(81, 25)
        Me.GUIToolStrip.TabIndex = 5
        'ToolStripButton25
        Me.ToolStripButton25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton25.Image = CType(resources.GetObject("ToolStripButton25.Image"), System.Drawing.Image)
        Me.ToolStripButton25.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton25.Text = "C64DebugGUI Settings"
        'ToolStripButton63
        Me.ToolStripButton63.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton63.Image = My.Resources.Resources.application_sidebar_expand
        Me.ToolStripButton63.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton63.Name = "ToolStripButton63"
        Me.ToolStripButton63.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton63.Text = "Show Sidebar"
        'ToolStripButton68
        Me.ToolStripButton68.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton68.Image = My.Resources.Resources.application_table
        Me.ToolStripButton68.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton68.Name = "ToolStripButton68"
        Me.ToolStripButton68.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton68.Text = "Next Toolstrip Layout"
        'TogglesToolStrip
        Me.TogglesToolStrip.AccessibleDescription = ""
        Me.TogglesToolStrip.AccessibleName = "Toggles"
        Me.TogglesToolStrip.AllowItemReorder = True
        Me.TogglesToolStrip.BackColor = System.Drawing.Color.LightGray
        Me.TogglesToolStrip.ContextMenuStrip = Me.ToolstripDescCMS
        Me.TogglesToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.TogglesToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton16, Me.ToolStripButton23, Me.ToolStripButton37, Me.ToolStripButton38, Me.ToolStripButton64, Me.ToolStripButton59, Me.ToolStripButton60, Me.ToolStripButton62, Me.ToolStripButton66})
        Me.TogglesToolStrip.Location = New System.Drawing.Point(3, 25)
        Me.TogglesToolStrip.Name = "TogglesToolStrip"
        Me.TogglesToolStrip.Size = New System.Drawing.Size(242, 25)
        Me.TogglesToolStrip.TabIndex = 1
        'ToolStripButton1
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Mute sound On/Off (Ctrl+T)"
        'ToolStripButton16
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton16.Text = "Toggle memory dump view and Watches view (Ctrl+W)"
        'ToolStripButton23
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton23.Image = CType(resources.GetObject("ToolStripButton23.Image"), System.Drawing.Image)
        Me.ToolStripButton23.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton23.Text = "Toggle auto-load first PRG from inserted disk (Ctrl+Shift+A)"
        'ToolStripButton37
        Me.ToolStripButton37.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton37.Image = CType(resources.GetObject("ToolStripButton37.Image"), System.Drawing.Image)
        Me.ToolStripButton37.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton37.Name = "ToolStripButton37"
        Me.ToolStripButton37.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton37.Text = "Toggle data memory map/dump taken directly from RAM or as-is (Ctrl+M)"
        'ToolStripButton38
        Me.ToolStripButton38.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton38.Image = My.Resources.Resources.target
        Me.ToolStripButton38.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton38.Name = "ToolStripButton38"
        Me.ToolStripButton38.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton38.Text = "Toggle show current raster beam position (Ctrl+E)"
        'ToolStripButton64
        Me.ToolStripButton64.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton64.Image = My.Resources.Resources.target__arrow
        Me.ToolStripButton64.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton64.Name = "ToolStripButton64"
        Me.ToolStripButton64.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton64.Text = "Unfreeze raster beam"
        'ToolStripButton59
        Me.ToolStripButton59.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton59.Image = My.Resources.Resources.Commodore_logo_vector_small
        Me.ToolStripButton59.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton59.Name = "ToolStripButton59"
        Me.ToolStripButton59.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton59.Text = "Change CBM charset (Alt+Shift)"
        'ToolStripButton60
        Me.ToolStripButton60.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton60.Image = My.Resources.Resources.television_test
        Me.ToolStripButton60.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton60.Name = "ToolStripButton60"
        Me.ToolStripButton60.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton60.Text = "Change colour mode on/off for sprites/characters (Ctrl+K"
        'ToolStripButton62
        Me.ToolStripButton62.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton62.Image = My.Resources.Resources.counter
        Me.ToolStripButton62.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton62.Name = "ToolStripButton62"
        Me.ToolStripButton62.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton62.Text = "Toggle tracking of code display by current PC (Space)"
        'ToolStripButton66
        Me.ToolStripButton66.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton66.Image = My.Resources.Resources.joystick
        Me.ToolStripButton66.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton66.Name = "ToolStripButton66"
        Me.ToolStripButton66.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton66.Text = "Toggle keyboard arrows as joystick, Right Alt to fire (Ctrl+Y)"
        'DebugToolstrip
        Me.DebugToolstrip.AccessibleDescription = ""
        Me.DebugToolstrip.AccessibleName = "Debug"
        Me.DebugToolstrip.AllowItemReorder = True
        Me.DebugToolstrip.BackColor = System.Drawing.Color.LightGray
        Me.DebugToolstrip.ContextMenuStrip = Me.ToolstripDescCMS
        Me.DebugToolstrip.Dock = System.Windows.Forms.DockStyle.None
        Me.DebugToolstrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton32, Me.ToolStripButton33, Me.ToolStripButton54, Me.ToolStripButton34, Me.ToolStripButton35, Me.ToolStripButton36, Me.ToolStripButton65, Me.ToolStripSeparator2, Me.ToolStripButton47, Me.ToolStripButton61})
        Me.DebugToolstrip.Location = New System.Drawing.Point(3, 50)
        Me.DebugToolstrip.Name = "DebugToolstrip"
        Me.DebugToolstrip.Size = New System.Drawing.Size(225, 25)
        Me.DebugToolstrip.TabIndex = 7
        'ToolStripButton32
        Me.ToolStripButton32.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton32.Image = CType(resources.GetObject("ToolStripButton32.Image"), System.Drawing.Image)
        Me.ToolStripButton32.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton32.Name = "ToolStripButton32"
        Me.ToolStripButton32.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton32.Text = "Pause code/Step (F10)"
        'ToolStripButton33
        Me.ToolStripButton33.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton33.Image = CType(resources.GetObject("ToolStripButton33.Image"), System.Drawing.Image)
        Me.ToolStripButton33.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton33.Name = "ToolStripButton33"
        Me.ToolStripButton33.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton33.Text = "Run/continue emulation (F11)"
        'ToolStripButton54
        Me.ToolStripButton54.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton54.Image = My.Resources.Resources.control_record
        Me.ToolStripButton54.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton54.Name = "ToolStripButton54"
        Me.ToolStripButton54.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton54.Text = "Add Breakpoint (Tilde)"
        'ToolStripButton34
        Me.ToolStripButton34.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton34.Image = CType(resources.GetObject("ToolStripButton34.Image"), System.Drawing.Image)
        Me.ToolStripButton34.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton34.Name = "ToolStripButton34"
        Me.ToolStripButton34.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton34.Text = "Step (F10)"
        'ToolStripButton35
        Me.ToolStripButton35.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton35.Image = CType(resources.GetObject("ToolStripButton35.Image"), System.Drawing.Image)
        Me.ToolStripButton35.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton35.Name = "ToolStripButton35"
        Me.ToolStripButton35.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton35.Text = "Step to next line - step over JSR (Ctrl+F10)"
        'ToolStripButton36
        Me.ToolStripButton36.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton36.Image = CType(resources.GetObject("ToolStripButton36.Image"), System.Drawing.Image)
        Me.ToolStripButton36.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton36.Name = "ToolStripButton36"
        Me.ToolStripButton36.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton36.Text = "Run one CPU cycle (Shift+F10)"
        'ToolStripButton65
        Me.ToolStripButton65.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton65.Image = My.Resources.Resources.control_double
        Me.ToolStripButton65.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton65.Name = "ToolStripButton65"
        Me.ToolStripButton65.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton65.Text = "Toggle Warp (Ctrl+P)"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        'ToolStripButton47
        Me.ToolStripButton47.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton47.Image = My.Resources.Resources.eraser
        Me.ToolStripButton47.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton47.Name = "ToolStripButton47"
        Me.ToolStripButton47.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton47.Text = "Clear memory markers (Ctrl+Backspace)"
        'ToolStripButton61
        Me.ToolStripButton61.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton61.Image = My.Resources.Resources.clipboard_paste_document_text
        Me.ToolStripButton61.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton61.Name = "ToolStripButton61"
        Me.ToolStripButton61.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton61.Text = "Paste hex codes from clipboard into memory (Ctrl+V)"
        'SnapshotsToolstrip
        Me.SnapshotsToolstrip.AccessibleDescription = ""
        Me.SnapshotsToolstrip.AccessibleName = "Snapshots"
        Me.SnapshotsToolstrip.AllowItemReorder = True
        Me.SnapshotsToolstrip.BackColor = System.Drawing.Color.LightGray
        Me.SnapshotsToolstrip.ContextMenuStrip = Me.ToolstripDescCMS
        Me.SnapshotsToolstrip.Dock = System.Windows.Forms.DockStyle.None
        Me.SnapshotsToolstrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SnapshotNoCB, Me.ToolStripButton39, Me.ToolStripButton40, Me.ToolStripSeparator1, Me.ToolStripButton41, Me.ToolStripButton42})
        Me.SnapshotsToolstrip.Location = New System.Drawing.Point(3, 75)
        Me.SnapshotsToolstrip.Name = "SnapshotsToolstrip"
        Me.SnapshotsToolstrip.Size = New System.Drawing.Size(147, 25)
        Me.SnapshotsToolstrip.TabIndex = 8
        'SnapshotNoCB
        Me.SnapshotNoCB.AutoSize = False
        Me.SnapshotNoCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SnapshotNoCB.DropDownWidth = 30
        Me.SnapshotNoCB.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.SnapshotNoCB.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.SnapshotNoCB.Name = "SnapshotNoCB"
        Me.SnapshotNoCB.Size = New System.Drawing.Size(35, 23)
        'ToolStripButton39
        Me.ToolStripButton39.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton39.Image = CType(resources.GetObject("ToolStripButton39.Image"), System.Drawing.Image)
        Me.ToolStripButton39.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton39.Name = "ToolStripButton39"
        Me.ToolStripButton39.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton39.Text = "Quick store snapshot to slot 1-6 (Shift+Ctrl+1,2..6)"
        'ToolStripButton40
        Me.ToolStripButton40.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton40.Image = CType(resources.GetObject("ToolStripButton40.Image"), System.Drawing.Image)
        Me.ToolStripButton40.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton40.Name = "ToolStripButton40"
        Me.ToolStripButton40.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton40.Text = "Quick Load snapshot to slot 1-6 (Ctrl+1,2..6)"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        'ToolStripButton41
        Me.ToolStripButton41.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton41.Image = CType(resources.GetObject("ToolStripButton41.Image"), System.Drawing.Image)
        Me.ToolStripButton41.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton41.Name = "ToolStripButton41"
        Me.ToolStripButton41.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton41.Text = "Store snapshot to a file (Ctrl+S)"
        'ToolStripButton42
        Me.ToolStripButton42.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton42.Image = CType(resources.GetObject("ToolStripButton42.Image"), System.Drawing.Image)
        Me.ToolStripButton42.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton42.Name = "ToolStripButton42"
        Me.ToolStripButton42.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton42.Text = "Restore snapshot from a file (Ctrl+D)"
        'NavToolStrip
        Me.NavToolStrip.AccessibleDescription = ""
        Me.NavToolStrip.AccessibleName = "Navigation"
        Me.NavToolStrip.AllowItemReorder = True
        Me.NavToolStrip.BackColor = System.Drawing.Color.LightGray
        Me.NavToolStrip.ContextMenuStrip = Me.ToolstripDescCMS
        Me.NavToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.NavToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton50, Me.ToolStripButton51, Me.ToolStripButton52, Me.ToolStripButton53, Me.ToolStripButton55, Me.ToolStripButton56, Me.ToolStripButton57, Me.ToolStripButton58})
        Me.NavToolStrip.Location = New System.Drawing.Point(3, 100)
        Me.NavToolStrip.Name = "NavToolStrip"
        Me.NavToolStrip.Size = New System.Drawing.Size(196, 25)
        Me.NavToolStrip.TabIndex = 10
        'ToolStripButton50
        Me.ToolStripButton50.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton50.Image = My.Resources.Resources.arrow_skip_090
        Me.ToolStripButton50.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton50.Name = "ToolStripButton50"
        Me.ToolStripButton50.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton50.Text = "PageUp"
        'ToolStripButton51
        Me.ToolStripButton51.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton51.Image = My.Resources.Resources.arrow_skip_270
        Me.ToolStripButton51.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton51.Name = "ToolStripButton51"
        Me.ToolStripButton51.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton51.Text = "PageDown"
        'ToolStripButton52
        Me.ToolStripButton52.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton52.Image = My.Resources.Resources.arrow_090
        Me.ToolStripButton52.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton52.Name = "ToolStripButton52"
        Me.ToolStripButton52.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton52.Text = "Up"
        'ToolStripButton53
        Me.ToolStripButton53.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton53.Image = My.Resources.Resources.arrow_270
        Me.ToolStripButton53.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton53.Name = "ToolStripButton53"
        Me.ToolStripButton53.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton53.Text = "Down"
        'ToolStripButton55
        Me.ToolStripButton55.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton55.Image = My.Resources.Resources.arrow_180
        Me.ToolStripButton55.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton55.Name = "ToolStripButton55"
        Me.ToolStripButton55.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton55.Text = "Left"
        'ToolStripButton56
        Me.ToolStripButton56.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton56.Image = My.Resources.Resources.arrow
        Me.ToolStripButton56.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton56.Name = "ToolStripButton56"
        Me.ToolStripButton56.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton56.Text = "Right"
        'ToolStripButton57
        Me.ToolStripButton57.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton57.Image = My.Resources.Resources.arrow_transition_270
        Me.ToolStripButton57.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton57.Name = "ToolStripButton57"
        Me.ToolStripButton57.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton57.Text = "Move cursor to specific address - type into disassembler (Ctrl+G)"
        'ToolStripButton58
        Me.ToolStripButton58.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton58.Image = My.Resources.Resources.arrow_transition
        Me.ToolStripButton58.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton58.Name = "ToolStripButton58"
        Me.ToolStripButton58.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton58.Text = "JMP to current cursor's address - change CPU PC (Ctrl+J)"
        'OFD
        Me.OFD.FileName = "OpenFileDialog1"
        'TopPN
        Me.TopPN.AutoSize = True
        Me.TopPN.Controls.Add(Me.TopTLP)
        Me.TopPN.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopPN.Location = New System.Drawing.Point(0, 0)
        Me.TopPN.Name = "TopPN"
        Me.TopPN.Size = New System.Drawing.Size(896, 30)
        Me.TopPN.TabIndex = 3
        'TopTLP
        Me.TopTLP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TopTLP.AutoSize = True
        Me.TopTLP.ColumnCount = 2
        Me.TopTLP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TopTLP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TopTLP.Controls.Add(Me.TopMenuStrip, 0, 0)
        Me.TopTLP.Controls.Add(Me.PictureBox8, 1, 0)
        Me.TopTLP.Location = New System.Drawing.Point(3, 0)
        Me.TopTLP.Name = "TopTLP"
        Me.TopTLP.RowCount = 1
        Me.TopTLP.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TopTLP.Size = New System.Drawing.Size(890, 27)
        Me.TopTLP.TabIndex = 0
        'PictureBox8
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.FullLogoHorizontal_400Wide
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox8.Location = New System.Drawing.Point(710, 3)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(177, 21)
        Me.PictureBox8.TabIndex = 2
        Me.PictureBox8.TabStop = False
        'UptimeTM
        Me.UptimeTM.Interval = 60000
        'MainDBBS
        Me.MainDBBS.DataSource = Me.MainDb
        Me.MainDBBS.Position = 0
        'MainDb
        Me.MainDb.DataSetName = "db"
        Me.MainDb.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'DebuggerMainForm
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(896, 569)
        Me.Controls.Add(Me.ToolStripContainer)
        Me.Controls.Add(Me.TopPN)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "DebuggerMainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "C64DebugGUI"
        Me.TopMenuStrip.ResumeLayout(False)
        Me.TopMenuStrip.PerformLayout()
        Me.ToolStripContainer.BottomToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer.BottomToolStripPanel.PerformLayout()
        Me.ToolStripContainer.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer.LeftToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer.LeftToolStripPanel.PerformLayout()
        Me.ToolStripContainer.RightToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer.RightToolStripPanel.PerformLayout()
        Me.ToolStripContainer.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer.ResumeLayout(False)
        Me.ToolStripContainer.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.MainSplitContainer.Panel1.ResumeLayout(False)
        Me.MainSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSplitContainer.ResumeLayout(False)
        Me.SideBarBasePanel.ResumeLayout(False)
        Me.SideBarBasePanel.PerformLayout()
        Me.LHSTabControl.ResumeLayout(False)
        Me.Info.ResumeLayout(False)
        Me.Docs.ResumeLayout(False)
        Me.Tools.ResumeLayout(False)
        Me.Notes.ResumeLayout(False)
        Me.notesCMS.ResumeLayout(False)
        Me.LHSTopPN.ResumeLayout(False)
        Me.LHSTopPN.PerformLayout()
        Me.InfoTS.ResumeLayout(False)
        Me.InfoTS.PerformLayout()
        Me.ToolsTS.ResumeLayout(False)
        Me.ToolsTS.PerformLayout()
        Me.DocsFileTS.ResumeLayout(False)
        Me.DocsFileTS.PerformLayout()
        Me.DocsOpsTS.ResumeLayout(False)
        Me.DocsOpsTS.PerformLayout()
        Me.NotesTS.ResumeLayout(False)
        Me.NotesTS.PerformLayout()
        Me.AppConsoleToolStrip.ResumeLayout(False)
        Me.AppConsoleToolStrip.PerformLayout()
        Me.ViewsToolStrip.ResumeLayout(False)
        Me.ViewsToolStrip.PerformLayout()
        Me.FileOpsToolbar.ResumeLayout(False)
        Me.FileOpsToolbar.PerformLayout()
        Me.DumpsToolstrip.ResumeLayout(False)
        Me.DumpsToolstrip.PerformLayout()
        Me.ActionsToolStrip.ResumeLayout(False)
        Me.ActionsToolStrip.PerformLayout()
        Me.GUIToolStrip.ResumeLayout(False)
        Me.GUIToolStrip.PerformLayout()
        Me.TogglesToolStrip.ResumeLayout(False)
        Me.TogglesToolStrip.PerformLayout()
        Me.DebugToolstrip.ResumeLayout(False)
        Me.DebugToolstrip.PerformLayout()
        Me.SnapshotsToolstrip.ResumeLayout(False)
        Me.SnapshotsToolstrip.PerformLayout()
        Me.NavToolStrip.ResumeLayout(False)
        Me.NavToolStrip.PerformLayout()
        Me.TopPN.ResumeLayout(False)
        Me.TopPN.PerformLayout()
        Me.TopTLP.ResumeLayout(False)
        Me.TopTLP.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDBBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
