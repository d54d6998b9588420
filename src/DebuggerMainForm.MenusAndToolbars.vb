' Applies themed colours and icon sizes from My.Settings to the forms and their controls, and
' handles the main form's menus and toolbars: switching the sidebar's nav toolstrip, saving,
' loading, cycling and deleting named toolbar layouts, and running the application updater.
' GetAllControls supplies the recursive control list that UpdateFormColors, UpdateIcons and
' SaveToolbars walk, and GetMenues flattens menu trees so each item can be coloured. Layout names
' are kept both in LayoutCBTSI's items and in MainDb's Layout table, and the new-layout and delete
' handlers update both. GnosticeRegistered makes the Docs tab set up the viewer once, and
' FirstDocLoaded does the same for the one-time setup in Updateview.
Imports System.IO
Imports System.Net.NetworkInformation
Imports System.Security.Cryptography
Imports stigzler.utility
Imports System.Xml
Imports Gnostice.Documents
Imports System.Configuration
Imports System.Configuration.ApplicationSettingsBase

Partial Public Class DebuggerMainForm
    Inherits System.Windows.Forms.Form


#Region "Form Utility Methods"

    ''' <summary>
    ''' Walks every form in ProjForms and every nested control of each, and picks a colour setting
    ''' by control type and, for panels and text boxes, by control name. The ElseIf chain tests
    ''' ToolStrip first, then ToolStripPanel, FlowLayoutPanel and TableLayoutPanel, and only then
    ''' Panel. A control that matches an earlier type never reaches a later branch, so the two
    ''' layout panels, which derive from Panel, never get the plain panel colours.
    ''' </summary>
    Public Sub UpdateFormColors()
        StatusVersionLB.ForeColor = My.Settings.colStatusBarText
        StatusTip.ForeColor = My.Settings.colStatusBarText

        DocsFavesCB.BackColor = My.Settings.ToolStripBGColor
        DocsFavesCB.ForeColor = My.Settings.ColMainTextFG

        For Each FormItem As Form In Me.ProjForms
            ' GetAllControls returns a lazy query, so the list is built once per form before any
            ' colour is set.
            Dim allcontrols As List(Of Control) = GetAllControls(FormItem).ToList()
            FormItem.ForeColor = My.Settings.ColMainTextFG
            FormItem.BackColor = My.Settings.ColMainBG
            For Each ctrl As Control In allcontrols
                If TypeOf ctrl Is ToolStrip Then
                    ctrl.BackColor = My.Settings.ToolStripBGColor
                    ctrl.ForeColor = My.Settings.ColMainTextFG
                    'update toolstrip items colors
                    If ctrl.Name = "TopMenuStrip" Then
                        Dim menues As New List(Of ToolStripItem)
                        For Each Item As ToolStripItem In CType(ctrl, ToolStrip).Items
                            GetMenues(Item, menues)
                        Next
                        For Each Item As ToolStripItem In menues
                            If Item.GetType Is GetType(ToolStripComboBox) Then
                                Item.BackColor = My.Settings.ToolStripBGColor
                                Item.ForeColor = My.Settings.ColMainTextFG
                                Item.ForeColor = Color.Green
                            End If

                            If Item.GetType Is GetType(ToolStripSeparator) Then

                            End If

                            ' This runs for every flattened item after the type checks, so each
                            ' item ends up with the main text colour.
                            Item.ForeColor = My.Settings.ColMainTextFG
                        Next
                    End If
                ElseIf TypeOf ctrl Is ToolStripPanel Then
                    ctrl.BackColor = My.Settings.ColTSPanelBG
                ElseIf TypeOf ctrl Is FlowLayoutPanel Then
                    ctrl.BackColor = My.Settings.ColTSPanelBG
                ElseIf TypeOf ctrl Is TableLayoutPanel Then 'only the TopTLP should be changed, but this ensures it gets done!
                    ' Only the TableLayoutPanel named TopTLP is recoloured. Any other keeps its
                    ' colour, but it still stops here and does not fall into the Panel branch.
                    If Not ctrl.Name = "TopTLP" Then
                    Else
                        ctrl.BackColor = My.Settings.ToolStripBGColor
                    End If
                ElseIf TypeOf ctrl Is Panel Then
                    If ctrl.Name = "SidebarTopPanel" Or ctrl.Name = "ViewHelpNavPanel" Then
                        ctrl.BackColor = My.Settings.ColTSPanelBG
                    ElseIf ctrl.Name = "SidebarTopPanel" Then
                        ctrl.BackColor = My.Settings.ColTSPanelBG
                    ElseIf ctrl.Name = "TopPN" Then
                        ctrl.BackColor = My.Settings.ColTSPanelBG
                    ElseIf Not ctrl.BackColor = Color.Transparent Then
                        ctrl.BackColor = My.Settings.ColPanleBG
                    End If
                ElseIf TypeOf ctrl Is TreeView Then
                    ctrl.BackColor = My.Settings.ColTSPanelBG
                ElseIf TypeOf ctrl Is RichTextBox Then
                    ' Every RichTextBox gets the shared text box font, and only VHDTB and NotesRTB
                    ' also get their own colours.
                    ctrl.Font = My.Settings.FontTextBox
                    If ctrl.Name = "VHDTB" Then
                        ctrl.BackColor = My.Settings.ColVHDTextBoxBG
                        ctrl.ForeColor = My.Settings.ColVHDTextBoxFG
                    ElseIf ctrl.Name = "NotesRTB" Then
                        ctrl.BackColor = My.Settings.ColNotesTextBoxBG
                        ctrl.ForeColor = My.Settings.ColNotesTextBoxFG
                    End If
                ElseIf TypeOf ctrl Is Button Then
                    ctrl.BackColor = My.Settings.ColButtonBG
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Depth-first and pre-order: the item is added before its children. Only a ToolStripMenuItem
    ''' is descended into, so File holding Open and Recent, with A under Recent, gives File, Open,
    ''' Recent, A. Separators and combo boxes are added but have no children read. The list grows
    ''' through its shared reference, because only its contents change.
    ''' </summary>
    Public Sub GetMenues(ByVal Current As ToolStripItem, ByRef menues As List(Of ToolStripItem))
        menues.Add(Current)
        If TypeOf (Current) Is ToolStripMenuItem Then
            For Each Subitem As ToolStripItem In CType(Current, ToolStripMenuItem).DropDownItems
                GetMenues(Subitem, menues)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Uses one setting for both width and height, so a value of 24 gives 24x24 images. Unlike
    ''' UpdateFormColors, it reaches only the ToolStrips on this form, not those on the other forms
    ''' in ProjForms.
    ''' </summary>
    Public Sub UpdateIcons()
        'change icon size in toolstrips
        Dim allcontrols As List(Of ToolStrip) = GetAllControls(Me).OfType(Of ToolStrip).ToList()
        For Each ctrl As ToolStrip In allcontrols
            'change icon size
            ctrl.ImageScalingSize = New Size(My.Settings.ToolStripImgScalingSize, My.Settings.ToolStripImgScalingSize)
        Next
    End Sub

#End Region

#Region "Form Main Toolstrip"

    ''' <summary>
    ''' Lazy and recursive: the descendants of each direct child come first, and the direct children
    ''' follow after all of them. A form holding Panel P, which holds Button B, gives B then P. The
    ''' query is evaluated again on each enumeration, so callers take ToList to get a fixed
    ''' snapshot.
    ''' </summary>
    Public Function GetAllControls(ByVal control As Control) As IEnumerable(Of Control)
        Dim controls = control.Controls.Cast(Of Control)()

        Return controls.SelectMany(Function(ctrl) GetAllControls(ctrl)).Concat(controls)
    End Function

    Private Sub GUIToolStrip_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles GUIToolStrip.ItemClicked

    End Sub

    Private Sub ToolStripLayoutsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        SaveToolbars()
    End Sub

    Private Sub SaveToolbars()
        Dim allcontrols As List(Of ToolStrip) = GetAllControls(Me).OfType(Of ToolStrip).ToList()


        For Each tstrip As ToolStrip In allcontrols
            Dim t = tstrip.Parent.Parent
        Next


    End Sub

    Private Sub RestoreToolbars()

    End Sub

    Private Function GetToolStripParentName(toolStrip As ToolStrip) As String
        Dim parentPanel = TryCast(toolStrip.Parent, ToolStripPanel)
        Dim parentName = String.Empty
        If parentPanel Is Nothing Then

        Else
            Dim parentContainer = TryCast(parentPanel.Parent, ToolStripContainer)
            If parentContainer Is Nothing Then
            End If
        End If
        Return parentName
    End Function

    ''' <summary>
    ''' Maps each of the four panel names to that side of the container. Any other name gives
    ''' Nothing, so callers must check the result.
    ''' </summary>
    Private Function GetToolStripParentByName(
      container As ToolStripContainer,
      parentName As String) As ToolStripPanel

        Select Case parentName
            Case "LeftToolStripPanel"
                Return container.LeftToolStripPanel
            Case "RightToolStripPanel"
                Return container.RightToolStripPanel
            Case "TopToolStripPanel"
                Return container.TopToolStripPanel
            Case "BottomToolStripPanel"
                Return container.BottomToolStripPanel
            Case Else
                Return Nothing
        End Select

    End Function

    ''' <summary>
    ''' Toggles the left pane of MainSplitContainer, then calls RefreshC64DebugWnd(True), just as a
    ''' splitter move does, since Panel2's size changes either way.
    ''' </summary>
    Private Sub ToolStripButton63_Click(sender As Object, e As EventArgs) Handles ToolStripButton63.Click, ShowToolsetToolStripMenuItem.Click
        MainSplitContainer.Panel1Collapsed = Not MainSplitContainer.Panel1Collapsed
        RefreshC64DebugWnd(True)
    End Sub

    Private Sub StatusDebug_Click(sender As Object, e As EventArgs) Handles StatusDebug.Click
        ToolStripMove.Show()
    End Sub

    Private Sub TidyToolbarsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TidyToolbarsToolStripMenuItem.Click
        TidyToolstrips()
    End Sub

#End Region

#Region "Form Toolstrip Utility Methods"

    ''' <summary>
    ''' Picks the sidebar nav toolstrip from the selected tab's Name, and any unmatched name falls
    ''' back to InfoTS. On the Docs tab the viewer licence, zoom and scroll modes are set only while
    ''' GnosticeRegistered is False. If activation throws, the flag stays False, so the attempt
    ''' repeats on each later visit, and DocsFileTS is shown either way.
    ''' </summary>
    Private Sub LHSTabControl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LHSTabControl.SelectedIndexChanged

        If LHSTabControl.SelectedTab.Name = "Notes" Then
            ChangeSidebarNavPanel(NotesTS)
        ElseIf LHSTabControl.SelectedTab.Name = "Info" Then
            ChangeSidebarNavPanel(InfoTS)
        ElseIf LHSTabControl.SelectedTab.Name = "Tools" Then
            ChangeSidebarNavPanel(ToolsTS)
        ElseIf LHSTabControl.SelectedTab.Name = "Docs" Then
            If GnosticeRegistered = False Then
                log.Log("Applying gnostice licence and setting up docs viewer")
                Try
                    Gnostice.Documents.Framework.ActivateLicense("YOUR-GNOSTICE-LICENSE-KEY")
                    DocsViewer.Zoom.ZoomMode = Gnostice.Documents.Controls.WinForms.ZoomMode.FitPage
                    DocsViewer.PageLayout.ScrollMode = Gnostice.Documents.Controls.WinForms.ScrollMode.Continuous
                    GnosticeRegistered = True
                Catch ex As Exception
                    log.Err("Whilst applying gnostic licence: " & ex.Message)
                    log.Log("The docs functionality will not work now.")
                End Try
            End If

            ChangeSidebarNavPanel(DocsFileTS)
        Else
            ChangeSidebarNavPanel(InfoTS)
        End If

    End Sub

    ''' <summary>
    ''' Hides the ToolStrips in LHSTopPN and then shows p, with layout suspended so the panel lays
    ''' out once rather than after each visibility change. The loop casts every child to ToolStrip,
    ''' so any other kind of control in LHSTopPN throws InvalidCastException. The exact GetType test
    ''' hides plain ToolStrips only, not subclasses such as MenuStrip.
    ''' </summary>
    Private Sub ChangeSidebarNavPanel(p As ToolStrip)
        LHSTopPN.SuspendLayout()
        For Each Item As ToolStrip In LHSTopPN.Controls
            If Item.GetType Is GetType(System.Windows.Forms.ToolStrip) Then
                Item.Visible = False
            End If
        Next
        p.Visible = True
        'show the file operations toolstrip if needed
        If p Is DocsFileTS Then DocsOpsTS.Visible = True
        LHSTopPN.ResumeLayout()
    End Sub

#End Region

#Region "Form Notes Tab Toolstrip Methods"


    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        Clipboard.SetText(NotesRTB.SelectedText)
    End Sub

    ''' <summary>
    ''' Assigning SelectedText replaces the current selection, or inserts at the caret when nothing
    ''' is selected.
    ''' </summary>
    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
        NotesRTB.SelectedText = Clipboard.GetText
    End Sub

#End Region

#Region "Form Utility Methods"

    ''' <summary>
    ''' Adds 0x7F7F7F to the packed ARGB value and then forces alpha to 255, with carries crossing
    ''' channel boundaries. Black gives (127,127,127) and white gives (127,127,126).
    ''' </summary>
    Private Function GetContrastColor(ByVal backgroundColor As Color) As Color
        Return Color.FromArgb((backgroundColor.ToArgb() + &H7F7F7F) Or (&HFF000000))
    End Function

    ''' <summary>
    ''' Passes a message on only when its LogLevel is at or below My.Settings.LogLevel, so a lower
    ''' setting lets fewer messages through.
    ''' </summary>
    Private Sub UpdaterLog() Handles updater.LogUpdated
        'we have this as the default is actually to log everything, so the following list is not complete
        If updater.LogMessage.LogLevel <= My.Settings.LogLevel Then
            log.Log("UPDATER: " & updater.LogMessage.LogEventType.ToString & " | " & updater.LogMessage.Message)
        End If
    End Sub

    ''' <summary>
    ''' Disables the whole form while the updater runs. The updater is set to prompt and confirm but
    ''' not to restart the app itself. The integer result then picks the message: 0 restarts the
    ''' app, 1 means up to date and is reported only when PromptWhenUpToDate is True, 3 means
    ''' aborted, and any other code is shown after the error text.
    ''' </summary>
    Public Sub DoUpdate(Optional PromptWhenUpToDate As Boolean = True)

        log.Log("")
        log.Log("Starting update process")


        log.Log("UseAltFTDomain: " & My.Settings.FTPuseAltDomain)


        Me.Enabled = False 'controls in here
        With updater
            .PromptUser = True
            .ConfirmUpdate = True
            .Restart = False
            .RemoteConfigUri = "https://updates.example/HPServerPublic/Software/MyApps/C64DebugGUI/Updates/Application/C64DebugGUI/Update.xml"
            .BaseUri = "https://updates.example/HPServerPublic/Software/MyApps/C64DebugGUI/Updates/Application/"
            .Payload = "C64DebugGUI.zip"
            .SecurityToken = "YOUR-SECURITY-TOKEN"
            .FTPUsername = "YOUR-FTP-USERNAME"
            .FTPPassword = "YOUR-FTP-PASSWORD"
            .FTPStatsAddress = "ftp://updates.example/Software/MyApps/C64DebugGUI/Updates/Application/DownloadStats.xml"
            .KeepStatsViaFTP = True
            .FTPUseAltDomain = My.Settings.FTPuseAltDomain
            .FTPDomainAlt = My.Settings.FTPAltDomain
        End With

        ' If Update throws, 99 stays in place, so that case falls to the error branch.
        Dim appupdate As Integer = 99
        Try
            appupdate = updater.Update
        Catch ex As Exception
            log.Err("Error whilst doing update: " & ex.Message)
        End Try
        If appupdate = 0 Then
            MsgBox(My.Resources.xUpdateSuccessfull, vbInformation, "C64DebugGUI Update")
            Application.Restart() 'Only required when updater.Restart = false
            ' Exit ends the process at once after Restart. Because of that, Me.Enabled is restored
            ' only on the other branches.
            Environment.Exit(0)
        ElseIf appupdate = 1 Then
            If PromptWhenUpToDate Then MsgBox(My.Resources.xUpdateUptodate, vbInformation, "C64DebugGUI Update")
        ElseIf appupdate = 3 Then
            MsgBox(My.Resources.xUpdateAborted, vbInformation, "C64DebugGUI Update")
        Else
            MsgBox(My.Resources.xErrorUpdating & appupdate) 'If prompt is disabled and an error occurs then inform the user
        End If
        Me.Enabled = True 'controls in here
    End Sub

#End Region

    Private Sub ShowC64DisassemblerWithHexCodesMemoryMapDataDumpAndVICStateCtrlF3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowC64DisassemblerWithHexCodesMemoryMapDataDumpAndVICStateCtrlF3ToolStripMenuItem.Click

    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        SettsHelp.Show()
    End Sub

    Private Sub HelpPagesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpPagesToolStripMenuItem.Click
        SettsHelp.Show()
        SettsHelp.LHSTabCtrl.SelectedIndex = 1
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        SettsHelp.Show()
        SettsHelp.LHSTabCtrl.SelectedIndex = 3
    End Sub

    Private Sub NavToolStrip_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles NavToolStrip.ItemClicked

    End Sub

    Private Sub SaveToolbarsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolbarsToolStripMenuItem.Click
        ' Stores the position of every ToolStrip on this form under whatever text is in
        ' SaveToolbarNumber, so any string works as a slot key.
        ToolStripManager.SaveSettings(Me, SaveToolbarNumber.Text)
    End Sub

    Private Sub LoadToolbarsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadToolbarsToolStripMenuItem.Click
        ' Reads back the positions stored under the same key that
        ' SaveToolbarsToolStripMenuItem_Click used.
        ToolStripManager.LoadSettings(Me, SaveToolbarNumber.Text)
    End Sub

    ''' <summary>
    ''' A name already in the combo's items is overwritten only when the user answers Yes, and No or
    ''' Cancel leaves it unchanged. A new name is added to the Layout table and to the combo before
    ''' ToolStripManager saves under it. The listed name and the settings key are therefore the same
    ''' text.
    ''' </summary>
    Private Sub SaveLayoutTSI_Click(sender As Object, e As EventArgs) Handles SaveLayoutTSI.Click


        If LayoutCBTSI.Items.Contains(LayoutCBTSI.Text) Then
            If MessageBox.Show("This layout already exists - are you sure you wish to overwrite it?", "Layout already exists", MessageBoxButtons.YesNoCancel) = Windows.Forms.DialogResult.Yes Then
                ToolStripManager.SaveSettings(Me, LayoutCBTSI.Text)
                MsgBox("Layout updated")
            End If
        Else
            MainDb.Tables("Layout").Rows.Add(LayoutCBTSI.Text)
            LayoutCBTSI.Items.Add(LayoutCBTSI.Text)
            ToolStripManager.SaveSettings(Me, LayoutCBTSI.Text)
            MsgBox("New Layout created")
        End If

    End Sub

    ''' <summary>
    ''' A load error is only logged, and the tidy still runs when TidyAfterLoad is checked.
    ''' TidyToolstrips runs twice with wait(100) between them, the same sequence used when cycling
    ''' layouts.
    ''' </summary>
    Private Sub LoadLayoutTSI_Click(sender As Object, e As EventArgs) Handles LoadLayoutTSI.Click

        Try
            ToolStripManager.LoadSettings(Me, LayoutCBTSI.Text)
        Catch ex As Exception
            log.Err("Whilst loading Layout: " & ex.Message)
        End Try
        If TidyAfterLoad.Checked Then
            TidyToolstrips()
            wait(100)
            TidyToolstrips()
        End If
    End Sub

    Private Sub BreakToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BreakToolStripMenuItem.Click


    End Sub

    Private Sub ShowDebugWindowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowDebugWindowToolStripMenuItem.Click
        DebugWindow.Show()
    End Sub

    Private Sub LayoutsToDGVToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LayoutsToDGVToolStripMenuItem.Click
        ' Binds the grid straight to the Layout table, so edits made in the grid change MainDb's
        ' table.
        DebugWindow.DGV.DataSource = MainDb.Tables("Layout")
    End Sub


    Private Sub DeleteAboveLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteAboveLayoutToolStripMenuItem.Click
        ' Single quotes are doubled for the Select filter, so a name such as Dev's view becomes
        ' Name = 'Dev''s view'. Select returns a separate array, which lets rows be removed from
        ' the table inside the loop.
        Dim drr As DataRow() = MainDb.Tables("Layout").Select("Name = '" & LayoutCBTSI.Text.Replace("'", "''") & "'")

        If drr.Count > 0 Then
            For Each d As DataRow In drr
                MainDb.Tables("Layout").Rows.Remove(d)
            Next
        End If

        ' Runs backwards so that RemoveAt does not shift items that have not been checked yet.
        For i As Integer = LayoutCBTSI.Items.Count - 1 To 0 Step -1
            If LayoutCBTSI.Items(i) = LayoutCBTSI.Text Then
                LayoutCBTSI.Items.RemoveAt(i)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Moves ToolstripLayoutIndex to the next layout in the combo and wraps to 0 after the last
    ''' one. With 3 items, index 2 goes to 0. Nothing happens when the combo is empty. The index
    ''' carries on from the last cycle, not from the combo's current selection.
    ''' </summary>
    Private Sub ToolStripButton68_Click(sender As Object, e As EventArgs) Handles ToolStripButton68.Click
        If LayoutCBTSI.Items.Count >= 1 Then
            If ToolstripLayoutIndex + 1 > LayoutCBTSI.Items.Count - 1 Then
                ToolstripLayoutIndex = 0
            Else
                ToolstripLayoutIndex += 1
            End If

            ToolStripManager.LoadSettings(Me, LayoutCBTSI.Items(ToolstripLayoutIndex))
            If TidyAfterLoad.Checked Then
                TidyToolstrips()
                wait(100)
                TidyToolstrips()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the menu on each opening as one label showing the AccessibleName of the control it
    ''' was opened on, reached by late binding through sender. Any exception, such as a Nothing
    ''' AccessibleName, is swallowed and leaves the menu with no items.
    ''' </summary>
    Private Sub ToolstripDescCMS_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ToolstripDescCMS.Opening
        ToolstripDescCMS.Items.Clear()
        Try
            ToolstripDescCMS.Items.Insert(0, New ToolStripLabel(NotNull(sender.sourcecontrol.AccessibleName.ToString, "")))
        Catch ex As Exception

        End Try
    End Sub

#Region "Randomise tips"
    Private Sub RandomiseTip()
        ' Rnd() returns a value in [0,1), so the index runs from 0 to Count-1. With 10 tips and
        ' Rnd giving 0.97, Floor(9.7) is 9.
        Dim RandNum As Integer = Math.Floor(Totd.Count * Rnd())

        UpdatePB.Image = My.Resources.light_bulb
        StatusTip.Text = Totd.Item(RandNum)

    End Sub

    Private Sub UptimeTM_Tick(sender As Object, e As EventArgs) Handles UptimeTM.Tick
        ' Each tick of UptimeTM shows a newly chosen random tip.
        RandomiseTip()

    End Sub
#End Region

    Private Sub MainSplitContainer_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles MainSplitContainer.SplitterMoved
        ' Skipped while FormNotShown is true, so splitter moves during startup neither refresh the
        ' debug window nor overwrite the setting. The stored value is a percentage of the width: a
        ' splitter at 300 in a 1200-wide container stores 25.
        If Not FormNotShown Then
            RefreshC64DebugWnd(True)
            My.Settings.MainSCSplitterDistPerc = MainSplitContainer.SplitterDistance / MainSplitContainer.Width * 100
        End If
    End Sub

    Private Sub AutoLoadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AutoLoadToolStripMenuItem.Click
        ' The setting is copied from the indicator after it is disabled, so AutoloadAtClose is
        ' always saved as False here.
        AutoLoadInd.Enabled = False
        My.Settings.AutoloadAtClose = AutoLoadInd.Enabled
    End Sub

    Private Sub MuteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MuteToolStripMenuItem.Click
        MutedInd.Enabled = False
    End Sub

#Region "DOCS"


    Private Sub ShowDocsNavWidthToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowDocsNavWidthToolStripMenuItem.Click
    End Sub

    Private Sub SetDocsPsplitterWidthToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetDocsPsplitterWidthToolStripMenuItem.Click
        ' Restores the navigation pane to the width last stored by
        ' SaveSplitterWidthToolStripMenuItem_Click.
        DocsViewer.NavigationPane.Width = My.Settings.DocsSplitter
    End Sub

    Private Sub SaveSplitterWidthToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveSplitterWidthToolStripMenuItem.Click
        ' Width is read after WidthPercentage is set to 100, so the stored value is the pane's
        ' width under that percentage.
        DocsViewer.NavigationPane.WidthPercentage = 100
        My.Settings.DocsSplitter = DocsViewer.NavigationPane.Width
    End Sub

#End Region

    ''' <summary>
    ''' Steps to the next entry and wraps from the last back to 0. With 4 entries, index 3 goes to
    ''' 0.
    ''' </summary>
    Private Sub HelpNextBT_Click(sender As Object, e As EventArgs) Handles HelpNextBT.Click
        If VHDCurrent < VHDList.Count - 1 Then
            VHDCurrent += 1
        Else
            VHDCurrent = 0
        End If
        VHDTB.Text = VHDList(VHDCurrent)
    End Sub

    ''' <summary>
    ''' Steps back one entry and wraps from 0 to the last. With 4 entries, index 0 goes to 3.
    ''' </summary>
    Private Sub HelpBackBT_Click(sender As Object, e As EventArgs) Handles HelpBackBT.Click
        If VHDCurrent > 0 Then
            VHDCurrent -= 1
        Else
            VHDCurrent = VHDList.Count - 1
        End If
        VHDTB.Text = VHDList(VHDCurrent)
    End Sub

    Private Sub ToolsLaunch(sender As Object, e As EventArgs) Handles LaunchToolsBT.Click
        ' SelectedItem is late-bound. The id read through its row is resolved at run time and
        ' passed to LoadTool.
        LoadTool(ToolSelectCB.SelectedItem.row.id)
    End Sub

    ''' <summary>
    ''' Moves each window in ToolHwnds to position 0,0 and keeps its size because of SWP_NOSIZE.
    ''' IntPtr.Zero as the insert-after handle is HWND_TOP, and without SWP_NOZORDER each window is
    ''' also raised to the top of the Z order. A failure on one handle is ignored so the rest are
    ''' still moved.
    ''' </summary>
    Private Sub FixTools(sender As Object, e As EventArgs) Handles FixToolsBT.Click

        For Each H As IntPtr In ToolHwnds
            Try
                SetWindowPos(H, IntPtr.Zero, 0, 0, 0, 0, SetWindowPosFlags.SWP_NOSIZE)
            Catch ex As Exception

            End Try
        Next
    End Sub

    Private Sub DocsOpen_Click(sender As Object, e As EventArgs) Handles DocsOpenBT.Click

        With OFD
            .Title = "Please choose the document to open"
            ' Labels and patterns alternate, separated by |, which gives ten file-type choices.
            .Filter = "PDF|*.pdf|DOCX|*.docx|BMP|*.bmp|JPEG|*.jpeg|JPG|*.jpg|PNG|*.png|WMF|*.wmf|EMF|*.emf|TIFF|*.tiff|MTIFF|*.mtiff"
            .FileName = ""
        End With
        Dim ofdr = OFD.ShowDialog
        Try
            If ofdr = System.Windows.Forms.DialogResult.OK Then
                DocsViewer.LoadDocument(OFD.FileName, "")
            End If
            ' Updateview runs even when the dialog is cancelled, so the page labels are refreshed
            ' either way. Load and view errors are logged, not raised.
            Updateview()
        Catch ex As Exception
            log.Err("Whilst trying to open doc in Docs: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The first call enables DocsOpsTS, applies FitPage zoom and continuous scrolling, and calls
    ''' UpdateDocViewer. FirstDocLoaded then keeps these steps from repeating, while the page
    ''' numbers are refreshed on every call.
    ''' </summary>
    Private Sub Updateview()
        If Not FirstDocLoaded Then

            DocsOpsTS.Enabled = True

            DocsViewer.Zoom.ZoomMode = Gnostice.Documents.Controls.WinForms.ZoomMode.FitPage
            DocsViewer.PageLayout.ScrollMode = Gnostice.Documents.Controls.WinForms.ScrollMode.Continuous

            UpdateDocViewer()
            FirstDocLoaded = True
        End If
        PageNumbersUpdate()
    End Sub

    ''' <summary>
    ''' Fills two labels, for example 3 and /12, which read together as 3/12.
    ''' </summary>
    Private Sub PageNumbersUpdate()
        DocsCurrent.Text = DocsViewer.CurrentPage
        DocsTotalPages.Text = "/" & DocsViewer.PageCount
    End Sub
End Class
