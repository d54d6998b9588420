' Hosts an external C64Debugger process and user-configured tool programs inside this form, using
' user32 calls to move their main windows into panels and to maximise, hide or focus them. Load
' reads the command-line switches, settings and an XML-backed dataset, sets up the form and then
' launches the debugger. Closing writes the notes, toolstrip layout, dataset and settings back.
' Keyboard shortcuts reach the debugger by bringing it to the foreground and synthesising key
' events, and the wait helper pauses and pumps messages between steps. The resize handlers hide
' and re-maximise the hosted debugger window so it follows the form, and they act only when
' C64DLaunched is set.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.IO
Imports stigzler.utility
Imports System.Runtime.ExceptionServices

Partial Public Class DebuggerMainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Win32 virtual-key codes for F1, F2, right Ctrl and the Alt (menu) key, which ModiferAndKey
    ''' sends to the debugger window.
    ''' </summary>
    Private Const vk_f1 = &H70
    Private Const vk_f2 = &H71
    Private Const VK_RCONTROL = &HA3
    Private Const VK_LALT = &H12
    ''' <summary>
    ''' Created empty in Load; it refers to a running process only after LoadC64DebuggerWindow
    ''' starts it, which C64DLaunched records.
    ''' </summary>
    Private C64Dproc As Process
    ''' <summary>
    ''' Set True straight after Start succeeds; every ShowWindow or SetForegroundWindow call on
    ''' C64Dproc is guarded by it, because MainWindowHandle needs a started process.
    ''' </summary>
    Private C64DLaunched As Boolean
    ''' <summary>
    ''' Main window handles of tools launched by LoadTool, added whether or not the tool was moved
    ''' into ToolsPanel.
    ''' </summary>
    Private ToolHwnds As List(Of IntPtr)
    ''' <summary>
    ''' Command-line arguments left after the ?dm and ?sm switches are removed, joined by single
    ''' spaces and forwarded to C64Debugger.
    ''' </summary>
    Public passedClArgs As String
    ''' <summary>
    ''' Compared in Resize to detect minimise, maximise and restore, which do not raise ResizeBegin
    ''' or ResizeEnd.
    ''' </summary>
    Private LastWindowState As FormWindowState
    ''' <summary>
    ''' db.xml beside the executable; it is read into MainDb at start and written by UpdateExcal32
    ''' and on close.
    ''' </summary>
    Private DBFile As String

    Public log As stigzler.utility.logger.Log

    ''' <summary>
    ''' The order of the entries matters: index 4 is the VHDMemory setting, which MemMapBT_Click
    ''' shows.
    ''' </summary>
    Private VHDList As List(Of String)
    Public version As String

    'variables to handle app start-up behaviour
    Private SafeModeStart As Boolean
    ''' <summary>
    ''' Set by the ?dm switch; LoadC64DebuggerWindow then skips the wait and maximise that follow
    ''' the reparenting.
    ''' </summary>
    Private StopC64DebuggerMaximise As Boolean

    Friend WithEvents SnapshotNoCB As ToolStripComboBox
    Friend WithEvents DocsFavesCB As ToolStripComboBox

    Private WithEvents updater As New stigzler.utility.Updater
    Private GnosticeRegistered As Boolean
    Private FirstDocLoaded As Boolean
    ''' <summary>
    ''' Cleared once the form has first been shown.
    ''' </summary>
    Private FormNotShown As Boolean = True
    ''' <summary>
    ''' Tip lines from the resource, split on CRLF or LF with blank lines dropped.
    ''' </summary>
    Private Totd As List(Of String)
    Private ToolstripLayoutIndex As Integer
    Private VHDCurrent As Integer

    ''' <summary>The program's open forms.</summary>
    Private ReadOnly Property ProjForms As FormCollection
        Get
            Return Application.OpenForms
        End Get
    End Property

    <DllImport("user32.dll")>
    Private Shared Function SetParent(hWndChild As IntPtr, hWndNewParent As IntPtr) As Integer
    End Function
    <DllImport("user32.dll")>
    Private Shared Function ShowWindow(hWnd As IntPtr, nCmdShow As Integer) As Boolean
    End Function
    <DllImport("user32.dll")>
    Private Shared Function SetForegroundWindow(hWnd As IntPtr) As Boolean
    End Function
    <DllImport("user32.dll")>
    Private Shared Function MapVirtualKey(uCode As UInteger, uMapType As UInteger) As UInteger
    End Function
    <DllImport("user32.dll")>
    Private Shared Sub keybd_event(bVk As Byte, bScan As Byte, dwFlags As Integer, dwExtraInfo As Integer)
    End Sub
    ''' <summary>
    ''' With SWP_NOSIZE set, cx and cy are ignored and the window keeps its current size.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function SetWindowPos(hWnd As IntPtr, hWndInsertAfter As IntPtr, X As Integer, Y As Integer, cx As Integer, cy As Integer, uFlags As SetWindowPosFlags) As Boolean
    End Function
    <Flags>
    Private Enum SetWindowPosFlags As UInteger
        SWP_NOSIZE = &H1
    End Enum

    Public Sub New()
        cdbf = Me
        InitializeComponent()
    End Sub

    Private Sub DebuggerMainForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Created first because every later step writes to the log; the level comes from settings.
        log = New stigzler.utility.logger.Log(My.Settings.LogLevel)
        log.Log("Starting C64DebugGUI")
        version = My.Application.Info.Version.ToString

        'the app's own switches are not passed on to C64Debugger
        Dim args As New List(Of String)
        ' Example: arguments "?dm game.prg -x" set StopC64DebuggerMaximise and leave passedClArgs
        ' as "game.prg -x".
        For Each arg As String In My.Application.CommandLineArgs
            If arg = "?dm" Then
                StopC64DebuggerMaximise = True
            ElseIf arg = "?sm" Then
                SafeModeStart = True
            Else
                args.Add(arg)
            End If
        Next
        passedClArgs = String.Join(" ", args)

        C64Dproc = New Process
        ToolHwnds = New List(Of IntPtr)
        ' Indexed by position elsewhere, so new entries must not change the existing order.
        VHDList = New List(Of String) From {My.Settings.VHDAssembly, My.Settings.VHDVicDisplay, My.Settings.VHDVicEditor, My.Settings.VHDMonitor,
                                            My.Settings.VHDMemory, My.Settings.VHDData, My.Settings.VHDBreakpoints, My.Settings.VHDChips}
        Totd = My.Resources.TipOfTheDay.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).ToList

        DBFile = Application.StartupPath & "\db.xml"
        ' If the file is missing, the dataset starts without rows and UpdateExcal32 then adds the
        ' two support tools.
        If IO.File.Exists(DBFile) Then MainDb.ReadXml(DBFile)

        Me.Size = My.Settings.WinSize
        Me.Location = My.Settings.WinPos

        ' Earlier C64Debugger processes are ended before LoadC64DebuggerWindow starts a new one.
        ' UpdateExcal32 runs before SetupForm, which binds ToolSelectCB to the Tools table.
        If My.Settings.KillCBMDebugInstancesStartup Then KillCBM64Debugs()
        UpdateExcal32()
        SetupForm()
        LoadC64DebuggerWindow()

        ' Randomize seeds the Visual Basic random generator from the timer before a tip is picked.
        Randomize()
        RandomiseTip()
        UptimeTM.Start()

        If My.Settings.CheckUpdatesAtStart Then DoUpdate(False)
    End Sub

    Private Sub DebuggerMainForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        FormNotShown = False
    End Sub

    Private Sub DebuggerMainForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Settings.Save comes last, so Notes, and the WinSize and WinPos values stored by
        ' ResizeEnd, reach disk together.
        My.Settings.Notes = NotesRTB.Text
        ToolStripManager.SaveSettings(Me)
        MainDb.WriteXml(DBFile)
        My.Settings.Save()
        log.Log("Closed")
    End Sub

    Private Sub UNSTICKCONTROLKEYToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UNSTICKCONTROLKEYToolStripMenuItem.Click
        UnstickKey(VK_RCONTROL)
    End Sub

    Private Sub UpdateExcal32()

        'updates excal32 to point to the excal32 in the app folder. This prevents exceptions being thrown when a tool is launched without security privs

        log.Log("Updating Excal and BinCalc")

        ' Rewritten on each start so the two support tools point at the SupportApps folder under
        ' the current startup path, even if the application has moved.
        Dim row As DataRow

        'first excal32
        If MainDb.Tables("Tools").Select("Name = 'Excal32'").Count < 1 Then
            row = MainDb.Tables("Tools").NewRow()
            row("File") = Application.StartupPath & "\SupportApps\excal32.exe"
            row("Name") = "Excal32"
            MainDb.Tables("Tools").Rows.Add(row)
        Else
            ' If several rows share the name, only the first row returned by Select is repointed.
            row = MainDb.Tables("Tools").Select("Name = 'Excal32'")(0)
            row("File") = Application.StartupPath & "\SupportApps\excal32.exe"
            row("Name") = "Excal32"
        End If
        'then bincalc
        If MainDb.Tables("Tools").Select("Name = 'BinCalc'").Count < 1 Then
            row = MainDb.Tables("Tools").NewRow()
            row("File") = Application.StartupPath & "\SupportApps\BinCalc.exe"
            row("Name") = "BinCalc"
            MainDb.Tables("Tools").Rows.Add(row)
        Else
            row = MainDb.Tables("Tools").Select("Name = 'BinCalc'")(0)
            row("File") = Application.StartupPath & "\SupportApps\BinCalc.exe"
            row("Name") = "BinCalc"
        End If
        'write the xml file to this directory
        MainDb.WriteXml(DBFile)

        log.Log("Update successful")
    End Sub
    Private Sub KillCBM64Debugs()
        Dim DebuggerProcs() = Process.GetProcessesByName("C64Debugger")
        For Each DebuggerProc In DebuggerProcs
            DebuggerProc.Kill()
        Next
    End Sub
    ''' <summary>
    ''' Layout is suspended on the form and on every ToolStripPanel, so each toolstrip is moved to
    ''' (0,0) without a relayout in between. When the panels resume, they reflow the strips to the
    ''' start of their rows.
    ''' </summary>
    Private Sub TidyToolstrips()

        Me.SuspendLayout()
        Dim tspList = GetAllControls(Me).OfType(Of ToolStripPanel).ToList

        For Each tsp In tspList
            tsp.SuspendLayout()
        Next


        'go through the controls
        Dim toollist As List(Of ToolStrip) = GetAllControls(Me).OfType(Of ToolStrip).ToList
        ' The strips are processed from the end of the collected list to its start.
        toollist.Reverse()

        For Each ctrl In toollist
            ctrl.Parent.SuspendLayout()
            ctrl.Location = New Point(0, 0)
            ctrl.Parent.ResumeLayout()
        Next

        For Each tsp In tspList
            tsp.ResumeLayout()
        Next

        Me.ResumeLayout()

    End Sub
    Private Sub SetupForm()
        log.Log("Setting up form")
        TopMenuStrip.Renderer = New MyRenderer

        AutoLoadInd.Enabled = My.Settings.AutoloadAtClose

        ' Example: a setting of 30 with a container 1000 px wide gives a splitter distance of 300;
        ' the distance is kept while Panel1 is collapsed.
        MainSplitContainer.SplitterDistance = (My.Settings.MainSCSplitterDistPerc / 100) * (MainSplitContainer.Width)

        MainSplitContainer.Panel1Collapsed = True

        ' Index 1 requires SnapshotNoCB to hold at least two items.
        SnapshotNoCB.SelectedIndex = 1

        'load the toolstrip positional settings
        ToolStripManager.LoadSettings(Me)

        'fill the notes window with content from settings
        NotesRTB.Text = My.Settings.Notes

        'update the menuWindow label
        ChangeSidebarNavPanel(InfoTS)

        'update VHD toolstrip 
        VHDTB.Text = My.Settings.VHDAssembly

        'update formappearance calls some necessary control updates for settings
        UpdateFormAppearance()

        'if tidytoolstrips, then tidy them and set the appopriate menu option to checked
        If My.Settings.AutoTidyToolstrips Then
            log.Log("Auto tidy toolstrips selected in settings - tidying. Also setting auto-tidy menu option to true")

            'needs to be double applied...yuck...
            ToolStripManager.LoadSettings(Me)
            ' Two passes with a 100 ms wait between them; wait calls DoEvents, so layout queued by
            ' the first pass runs before the second.
            TidyToolstrips()
            wait(100)
            TidyToolstrips()

            TidyAfterLoad.Checked = True
        Else
            TidyAfterLoad.Checked = False
        End If


        'populate layout cbtsi
        If MainDb.Tables("Layout").Rows.Count > 0 Then

            For Each lrow As DataRow In MainDb.Tables("Layout").Rows
                ' Layout names are added as plain items, once, and are not bound to the table, so
                ' later changes to the table do not appear here.
                LayoutCBTSI.ComboBox.Items.Add(lrow("Name"))
            Next

        End If

        'add control to toolstrip description contextstrips
        ToolstripDescCMS.Items.Insert(0, New ToolStripLabel("Name"))

        'update version in status ribbaahn
        StatusVersionLB.Text = "Version: " & version

        'make the vhd textbox display Dock.Fill
        VHDTB.Dock = DockStyle.Fill

        ' The hosted ComboBox is given the form's BindingContext and its ValueMember before
        ' DataSource, so binding to the Tools rows happens once, with Name already selected as the
        ' value.
        With ToolSelectCB.ComboBox
            .BindingContext = BindingContext
            .ValueMember = "Name"
            .Tag = "ID"
            .DataSource = MainDb.Tables("Tools")
        End With

        With DocsFavesCB.ComboBox
            .BindingContext = BindingContext
            .ValueMember = "Name"
            .Tag = "ID"
            .DataSource = MainDb.Tables("DocsFaves")
        End With

        'update the sidebarinfo panel
        ChangeSidebarNavPanel(InfoTS)

        'update docsfavecb size
        ResizeDocsFaveCB()

        log.Log("Form setup")

    End Sub
    ''' <summary>
    ''' A temporary RichTextBox escapes the plain text into RTF markup; Using disposes it after Rtf
    ''' is read.
    ''' </summary>
    Private Function ConvertTextToRTF(RTFtext As String) As String
        Using rtb As New RichTextBox With {.Text = RTFtext}
            Return rtb.Rtf
        End Using
    End Function
    ''' <summary>
    ''' The debugger is started, given time to create its window, then moved into C64DebuggerPN with
    ''' SetParent and maximised to fill that panel. The configured waits give the debugger's main
    ''' window time to exist before its handle is used.
    ''' </summary>
    Private Sub LoadC64DebuggerWindow()

        'skips if the debugger is suppressed at startup
        If My.Settings.SuppressC64dAtStartup Then Exit Sub

        log.Log("")
        log.Log("Launching C64Debugger window")

        log.Log("Waits:", 2)
        log.Log("SetParent: " & My.Settings.SetParentWait, 2)
        log.Log("ShowWindow: " & My.Settings.ShowWindowWait, 2)
        log.Log("Safemode Start: " & SafeModeStart, 2)
        log.Log("Stop C64Debugger maximise: " & StopC64DebuggerMaximise, 2)

        log.Log("Attempting to launch C64Debugger.exe")

        'check that "c64debugger.exe" exists at startupfolder, and if not then error and exit sub
        If Not IO.File.Exists(Application.StartupPath & "\C64Debugger.exe") Then
            ' The launch is skipped and C64DLaunched stays False, so the resize and key handlers
            ' leave C64Dproc alone.
            MsgBox(My.Resources.strC64DebuggerNotFound, vbExclamation)
            log.Err("User msg: " & My.Resources.strC64DebuggerNotFound)
            Exit Sub
        End If

        log.Log("Passed args: [" & passedClArgs & "]")
        log.Log("Additional args: [" & My.Settings.AdditionalClArgs & "]")

        Try
            Dim PSI As New ProcessStartInfo

            'set up and start the process
            PSI.FileName = Application.StartupPath & "\C64Debugger.exe"
            ' Example: passed "game.prg" and additional "" give "game.prg " and, after the outer
            ' Trim, "game.prg".
            PSI.Arguments = (passedClArgs.Trim & " " & My.Settings.AdditionalClArgs.Trim).Trim
            PSI.WindowStyle = ProcessWindowStyle.Normal

            log.Log("With final arguments of: [" & PSI.Arguments & "]")

            log.Log("Launching...")

            'we start it, wait for entry and then detach it and reattach to our app
            With C64Dproc
                .StartInfo = PSI
                .Start()
                ' Set before the waits, so if a later step throws, the resize handlers still treat
                ' the debugger as running.
                C64DLaunched = True
                log.Log("Process Started", 2)
                ' WaitForInputIdle blocks until the process's message loop is idle; a process with
                ' no GUI makes it throw, which the outer Catch logs.
                .WaitForInputIdle()
                log.Log("Wait for input idle finished", 2)

                log.Log("Finished launch. Now making this app its parent...")

                'longer wait if in SafeModeStart
                If SafeModeStart Then
                    ' Safe mode replaces the configured wait with a fixed 2000 ms.
                    wait(2 * 1000)
                Else
                    wait(My.Settings.SetParentWait)
                End If

                log.Log("Finished SetParentWait", 2)

                'make the C64debugger process a child of this app
                'test for exceptions on SetParent
                Try
                    ' SetParent returns the previous parent handle, or 0 on failure, and that
                    ' value is what gets logged.
                    log.Log("SetParent returns: " & SetParent(C64Dproc.MainWindowHandle, C64DebuggerPN.Handle))
                Catch ex As Exception
                    log.Err("Whilst doing SetParent: " & ex.Message)
                End Try

                log.Log("SetParent finished", 2)

                If StopC64DebuggerMaximise Then
                    log.Log("Maximize C64Debugger window supressed via ?dm command line. Skipping step")
                Else
                    log.Log("Attempting maximise via ShowWindow", 2)

                    'wait
                    If SafeModeStart Then
                        wait(2 * 1000)
                    Else
                        wait(My.Settings.ShowWindowWait)
                    End If

                    log.Log("Finished ShowWindowWait", 2)

                    'show window, maximised
                    Try
                        ' Show code 3 maximises the debugger window, so it fills C64DebuggerPN now
                        ' that it is a child of that panel.
                        log.Log("ShowWindow returns: " & ShowWindow(C64Dproc.MainWindowHandle, 3))
                    Catch ex As Exception
                        log.Err("Whilst doing ShowWindow: " & ex.Message)
                    End Try

                    log.Log("ShowWindow finished", 2)
                    log.Log("Integrate C64Debugger process finished successfully.")

                    log.Log("")
                End If
            End With

        Catch ex As Exception
            log.Err("Whilst launching c64debugger: " & ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Looks up the Tools row for ToolID, starts its file with its Parameters, then applies the
    ''' row's Fix, ToolsWindow and Maximised flags in that order, each after a configured wait. Any
    ''' flag stored as DBNull counts as False.
    ''' </summary>
    Private Sub LoadTool(ToolID As Object)
        log.Log("")
        log.Log("Loading Tool, ID: " & ToolID)

        log.Log("Waits:", 2)
        log.Log("SetParent: " & My.Settings.SetParentWait, 2)
        log.Log("ShowWindow: " & My.Settings.ShowWindowWait, 2)

        ' ToolID is concatenated into the filter, so an ID of 5 gives "ID = 5".
        Dim ToolRows As DataRow() = MainDb.Tables("Tools").Select("ID = " & ToolID)
        ' An unknown ID is only logged and shows no message.
        If ToolRows.Count = 0 Then
            log.Log("Tool of this ID doesn't exist")
            Exit Sub
        End If

        Dim ToolRow As DataRow = ToolRows(0)
        log.Log("Tool Name: " & ToolRow("Name"))

        'check first if file exists at location required
        If Not IO.File.Exists(ToolRow("File")) Then
            'if not, then error
            MsgBox(My.Resources.strToolNotFound, vbExclamation)
            log.Err("Tool file doesn't exist: " & ToolRow("File"))

            Exit Sub

        End If

        'set the focus somewhere else so that the tool tip disappears
        ToolsPanel.Focus()

        Try

            'set up new processStartInfo object
            Dim ToolPSI As New ProcessStartInfo

            'set up and start the processes
            ToolPSI.FileName = ToolRow("File")
            ' A DBNull Parameters value becomes an empty argument string.
            ToolPSI.Arguments = NotNull(ToolRow("Parameters"), "")
            ToolPSI.WindowStyle = ProcessWindowStyle.Normal

            log.Log("Starting tool with arguments: " & ToolPSI.Arguments)

            Dim ToolProc As New Process

            With ToolProc
                .StartInfo = ToolPSI
                .Start()
                log.Log("Process Started", 2)
                .WaitForInputIdle()
                log.Log("Wait for input idle finished", 2)

                If NotNull(ToolRow("Fix"), False) Then
                    log.Log("Fix window selected in settings. Attempting..", 2)
                    wait(My.Settings.ShowWindowWait)
                    ' Show code 1 shows the window in its normal state before any reparenting.
                    ShowWindow(.MainWindowHandle, 1)
                    log.Log("Fix finished", 2)
                End If

                'set as child
                If NotNull(ToolRow("ToolsWindow"), False) Then
                    log.Log("Open in tools window selected in settings. Attempting..", 2)

                    'wait
                    wait(My.Settings.SetParentWait)

                    ' Moves the tool's top-level window into ToolsPanel; the wait before it gives
                    ' the tool time to create that window.
                    SetParent(.MainWindowHandle, ToolsPanel.Handle)

                    log.Log("SetParent finished", 2)
                End If

                If NotNull(ToolRow("Maximised"), False) Then
                    log.Log("Maximise in tools window selected in settings. Attempting..", 2)

                    'wait
                    wait(My.Settings.ShowWindowWait)

                    ShowWindow(.MainWindowHandle, 3)
                    log.Log("ShowWindow finished", 2)
                End If

                ToolHwnds.Add(.MainWindowHandle)
            End With

        Catch ex As Exception
            ' Exit Sub skips the success log, and the handle is not recorded when the failure
            ' happens before it is added.
            log.Err("Error launching tool: " & My.Resources.strErrorLaunchingTool)
            MsgBox(My.Resources.strErrorLaunchingTool & ex.Message, vbExclamation)
            Exit Sub
        End Try

        log.Log("Tool launched successfully")
        log.Log("")

    End Sub
    ''' <summary>
    ''' Example: NotNull(DBNull.Value, "") returns "", and NotNull(True, False) returns True. Both
    ''' Nothing and DBNull count as empty.
    ''' </summary>
    Public Shared Function NotNull(Of T)(Value As T, DefaultValue As T) As T
        If Value Is Nothing OrElse IsDBNull(Value) Then
            Return DefaultValue
        Else
            Return Value
        End If
    End Function
    ''' <summary>
    ''' The UI thread sleeps first, so the form is frozen for the whole period; DoEvents then
    ''' handles the queued messages once, which can run other event handlers before wait returns.
    ''' </summary>
    Private Sub wait(milliseconds As Integer)
        ' set up my waiting and DoEvents stuff.

        ' Make the process sleep for desired time.
        Thread.Sleep(milliseconds)

        ' Allow other events to run while we wait.
        Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Sends a press and release of right Ctrl, then Shift, then Alt, each with no modifiers, so a
    ''' modifier left held down in the debugger is released.
    ''' </summary>
    Private Sub UnstickKey(VK_Code As Integer)
        ModiferAndKey(VK_RCONTROL)
        ModiferAndKey(Keys.ShiftKey)
        ModiferAndKey(VK_LALT)
    End Sub
    ''' <summary>
    ''' The branch depends on which modifiers are non-zero: VK_MOD1 = 0 means a plain key press even
    ''' if VK_MOD2 is set. Modifiers go down in order and come up in reverse. Example: Ctrl+F1 sends
    ''' RCtrl down, F1 down, F1 up, RCtrl up, with KeyDownWait after each event.
    ''' </summary>
    Private Sub ModiferAndKey(VK_Code As Integer, Optional VK_MOD1 As Integer = 0, Optional VK_MOD2 As Integer = 0, Optional Refocus As Boolean = True)

        ' keybd_event feeds whatever window is in the foreground, so the debugger has to be
        ' brought forward before any key is sent. If C64Dproc has no main window or was never
        ' launched, the keys go to whichever window is in front.
        If C64DLaunched Then SetForegroundWindow(C64Dproc.MainWindowHandle)
        wait(My.Settings.KeyDownWait)

        ' Map type 0 turns each virtual-key code into its hardware scan code; only the modifier
        ' events pass these, and the main key passes 0.
        Dim MAP_VCode As Integer = MapVirtualKey(VK_Code, 0)
        Dim MAP_VMOD1 As Integer = MapVirtualKey(VK_MOD1, 0)
        Dim MAP_VMOD2 As Integer = MapVirtualKey(VK_MOD2, 0)

        If VK_MOD1 = 0 Then
            'straight keypress
            'key down and key up
            keybd_event(VK_Code, 0, &H1, 0)
            wait(My.Settings.KeyDownWait)
            keybd_event(VK_Code, 0, &H2, 0)
            wait(My.Settings.KeyDownWait)
        ElseIf VK_MOD2 = 0 Then
            'one modifer key - CTRL, for instance
            keybd_event(VK_MOD1, MAP_VMOD1, 0, 0)
            wait(My.Settings.KeyDownWait)
            keybd_event(VK_Code, 0, &H1, 0)
            wait(My.Settings.KeyDownWait)
            keybd_event(VK_Code, 0, &H2, 0)
            wait(My.Settings.KeyDownWait)
            keybd_event(VK_MOD1, MAP_VMOD1, &H2, 0)
            wait(My.Settings.KeyDownWait)
        Else
            'two modifier keys - CTRL + ALT, for instance
            keybd_event(VK_MOD1, MAP_VMOD1, 0, 0)
            wait(My.Settings.KeyDownWait)
            keybd_event(VK_MOD2, MAP_VMOD2, 0, 0)
            wait(My.Settings.KeyDownWait)
            keybd_event(VK_Code, 0, &H1, 0)
            wait(My.Settings.KeyDownWait)
            keybd_event(VK_Code, 0, &H2, 0)
            wait(My.Settings.KeyDownWait)
            keybd_event(VK_MOD2, MAP_VMOD2, &H2, 0)
            wait(My.Settings.KeyDownWait)
            keybd_event(VK_MOD1, MAP_VMOD1, &H2, 0)
            wait(My.Settings.KeyDownWait)

        End If

        ' Refocus returns keyboard focus to this form after the keys have gone to the debugger.
        If Refocus Then Me.Focus()

    End Sub
    ''' <summary>
    ''' Fades from ocol to col in 25 steps (ci 0 to 96 in steps of 4), then back in 20 steps (0 to
    ''' 95 in steps of 5), and finishes on exactly ocol. Each step's wait calls DoEvents, so the
    ''' control repaints between steps.
    ''' </summary>
    Private Sub FlashBackground(control As Control, col As Color, ocol As Color)

        Dim ci As Integer = 0
        While ci < 100
            control.BackColor = AvgColor(ocol, col, ci, 100)
            ci += 4
            wait(2)
        End While
        ci = 0
        While ci < 100
            control.BackColor = AvgColor(col, ocol, ci, 100)
            ci += 5
            wait(1)
        End While
        control.BackColor = ocol

    End Sub
    ''' <summary>
    ''' Linear blend of each channel. Example: R going from 0 to 200 with colorValue 25 and
    ''' colorCount 100 gives 0 + 5000/100 = 50. The division yields a Double, which is rounded on
    ''' assignment. FromArgb with three arguments gives an opaque colour.
    ''' </summary>
    Private Function AvgColor(startColor As Color, finalColor As Color, colorValue As Integer, colorCount As Integer) As Color

        'uses current colorValue to work out the correct current color between the start and final colors
        '(between RGB bytes)

        Dim startR As Integer = startColor.R
        Dim startG As Integer = startColor.G
        Dim startB As Integer = startColor.B

        Dim finishR As Integer = finalColor.R
        Dim finishG As Integer = finalColor.G
        Dim finishB As Integer = finalColor.B

        Dim afinalR As Integer = startR + (((finishR - startR) * colorValue) / colorCount)
        Dim afinalG As Integer = startG + (((finishG - startG) * colorValue) / colorCount)
        Dim afinalB As Integer = startB + (((finishB - startB) * colorValue) / colorCount)

        Return Color.FromArgb(afinalR, afinalG, afinalB)

    End Function
    ''' <summary>
    ''' Sends Ctrl+F1 to the debugger, from both the button and the menu item.
    ''' </summary>
    Private Sub C64Fullscreen_Click(sender As Object, e As EventArgs) Handles C64Fullscreen.Click, FullC64ToolStripMenuItem.Click

        ModiferAndKey(vk_f1, VK_RCONTROL)

    End Sub
    ''' <summary>
    ''' Re-maximises the hosted window so it fills C64DebuggerPN at the panel's new size; Resize
    ''' passes True so the window is hidden first.
    ''' </summary>
    Private Sub RefreshC64DebugWnd(Optional AlsoHidePriorToMaximise As Boolean = False)

        If Not My.Settings.SuppressC64dAtStartup AndAlso C64DLaunched Then

            If AlsoHidePriorToMaximise Then
                ' Code 0 hides the window and 3 maximises it. Both calls need C64Dproc to have
                ' been started, which is skipped when the debugger is suppressed at startup, missing
                ' or fails to launch.
                ShowWindow(C64Dproc.MainWindowHandle, 0)
            End If

            'maximised
            ShowWindow(C64Dproc.MainWindowHandle, 3)

        End If

    End Sub
    ''' <summary>
    ''' The debugger window is hidden during a drag resize; ResizeEnd maximises it again.
    ''' </summary>
    Private Sub DebuggerMainForm_ResizeBegin(sender As Object, e As EventArgs) Handles Me.ResizeBegin

        If Not My.Settings.SuppressC64dAtStartup AndAlso C64DLaunched Then
            ShowWindow(C64Dproc.MainWindowHandle, 0)
        End If

    End Sub
    Private Sub DebuggerMainForm_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        ' Resize fires on every size change, but only state changes such as minimise to normal
        ' refresh here; drag resizes go through ResizeBegin and ResizeEnd. LastWindowState starts
        ' as Normal, so the first Maximized state triggers a refresh.
        If Me.LastWindowState <> Me.WindowState Then

            RefreshC64DebugWnd(True)

            Me.LastWindowState = Me.WindowState
        End If

    End Sub
    Private Sub DebuggerMainForm_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd

        'save settings on form resize
        RefreshC64DebugWnd()

        ' Kept in memory only; FormClosing writes them to disk with Settings.Save.
        My.Settings.WinSize = Me.Size
        My.Settings.WinPos = Me.Location

    End Sub
    Private Sub MemMapBT_Click(sender As Object, e As EventArgs) Handles MemMapBT.Click, ShowC64DisassemblerMemoryMapAndDataDumpCtrlF2ToolStripMenuItem.Click

        'update VHD toolstrip 
        VHDTB.Text = VHDList(4)


        ModiferAndKey(vk_f2, VK_RCONTROL)
    End Sub
    ''' <summary>
    ''' Applies the colour settings first, then the icons.
    ''' </summary>
    Public Sub UpdateFormAppearance()
        log.Log("Updating Form Appearance")

        'updates form appearance based on settings

        'some updating of control appearance done in controls themselves
        UpdateFormColors()
        UpdateIcons()

        log.Log("Form Appearance update finished.")
    End Sub
    ''' <summary>
    ''' Recolours the navigation pane of DocsViewer: pages of each control whose exact type is
    ''' TabControl (not a subclass) get the button colours, the first child of each control on those
    ''' pages gets the sidebar colours, and every pane control gets the panel background.
    ''' </summary>
    Public Sub UpdateDocViewer()

        With DocsViewer
            Dim backgrd As Color = My.Settings.ColPanleBG
            Dim btSidebar As Color = My.Settings.ToolStripBGColor
            Dim txtSidebarFG As Color = My.Settings.ColMainTextFG
            Dim btSideTabBG As Color = My.Settings.ColButtonBG
            Dim btSideTabFG As Color = My.Settings.ColMainTextFG


            .BackColor = backgrd

            For Each ctrlC As Control In .NavigationPane.Controls

                If ctrlC.GetType Is GetType(TabControl) Then
                    For Each ctrlT As TabPage In DirectCast(ctrlC, TabControl).TabPages

                        ctrlT.BackColor = btSideTabBG
                        ctrlT.ForeColor = btSideTabFG

                        For Each ctrl As Control In ctrlT.Controls
                            ' Only the first child is recoloured; controls with no children are
                            ' left unchanged.
                            If ctrl.Controls.Count > 0 Then
                                ctrl.Controls(0).BackColor = btSidebar
                                ctrl.Controls(0).ForeColor = txtSidebarFG
                            End If
                        Next
                    Next
                End If
                ctrlC.BackColor = backgrd
            Next

        End With
    End Sub

End Class
