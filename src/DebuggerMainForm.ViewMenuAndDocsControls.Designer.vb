Partial Class DebuggerMainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullC64ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowC64DisassemblerWithHexCodesMemoryMapDataDumpAndVICStateCtrlF3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowC64DisassemblerMemoryMapAndDataDumpCtrlF2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisassemblerMemoryCtrlF6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C64AndDiskDisassemblerMemoryCtrlF4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C64AndDiskDisassemblerCtrlF7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CycleexactDebuggC64ScreenZoomCodeLabelsCtrlShiftF2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomedC64CtrlShiftF1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VICliteCtrlShiftF4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowVICCtrlShiftF5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VICEditorCtrlShiftF6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonitorConsoleDebugToolsCtrlF8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChipStatesCtrlF5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MainMenuScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SnapshotsScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BreakpointsScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TidyAfterLoad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton68 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripStatusLabel11 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusTip As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolstripDescCMS As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents UptimeTM As System.Windows.Forms.Timer
    Friend WithEvents UpdatePB As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoLoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MuteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PausedInd As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripStatusLabel10 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel12 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Docs As System.Windows.Forms.TabPage
    Friend WithEvents DocsViewer As Gnostice.Documents.Controls.WinForms.DocumentViewer
    Friend WithEvents LHSTopPN As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents InfoTS As System.Windows.Forms.ToolStrip
    Friend WithEvents HelpBackBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpNextBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolsTS As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolSelectCB As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents LaunchToolsBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents FixToolsBT As System.Windows.Forms.ToolStripButton
End Class
