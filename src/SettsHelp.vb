' A settings window that loads saved user settings into its controls, writes some of them back as
' the user edits, and saves window position and size on close. Colour swatches are picture boxes
' whose BackColor both shows and edits a stored colour through one shared dialog helper. Theme
' buttons overwrite all of those colours at once, reload the swatches and ask cdbf to recolour the
' forms. A grid bound to the "Tools" table of cdbf.MainDb lets tool rows be added, deleted and
' pointed at a file picked in a dialog. Load runs Initialise before PopulateSettings, and the
' FormNotShown flag, cleared only in the Shown handler, stops the values set during that load from
' being written straight back.
Partial Public Class SettsHelp
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeydownNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents SetParentNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ShowWindowNum As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The tdgv column names are matched as strings in Initialise's order, hidden and read-only
    ''' lists, so renaming a column silently drops it from those rules.
    ''' </summary>
    Friend WithEvents tdgvID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdgvToolsWindow As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents tdgvFix As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents tdgvFileBrowse As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents tdgvName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdgvFile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdgvParameters As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdgvMaximised As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' Swatch for the status bar text colour; like the other swatches its BackColor is filled by
    ''' LoadFormColors and edited on click.
    ''' </summary>
    Friend WithEvents StatusTextFG As System.Windows.Forms.PictureBox

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shown fires after Load, so clearing the flag here means TSImgScalingSizeNUM only writes to
    ''' settings for changes made after PopulateSettings has filled it.
    ''' </summary>
    Private Sub SettsHelp_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        FormNotShown = False
    End Sub

    ''' <summary>
    ''' Location and size are restored first, then Initialise binds the grid and assigns Db, which
    ''' the tool buttons and grid handlers rely on, and only then are the controls filled from
    ''' settings.
    ''' </summary>
    Private Sub SettsHelp_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Location = My.Settings.SettsPos
        Me.Size = My.Settings.SettsSize

        Initialise()

        PopulateSettings()

    End Sub
    Private Sub Initialise()

        ' Db is shared with ToolsAddBT_Click and ToolsDGV_CellClick, so those handlers depend on
        ' Initialise having run.
        Db = cdbf.MainDb

        ToolsBindingSource.DataSource = Db.Tables.Item("Tools")
        'tools datagrid

        With ToolsDGV
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            ' A column's position in this list becomes its DisplayIndex: tdgvFileBrowse gets 1,
            ' tdgvName 2 and tdgvFile 7. The hidden ID column still takes slot 0, and columns not
            ' listed keep their designer position.
            Dim SortOrder As New List(Of String)(New String() {"tdgvID", "tdgvFileBrowse", "tdgvName", "tdgvFix", "tdgvToolsWindow", "tdgvMaximised", "tdgvParameters", "tdgvFile"})
            Dim HiddenFields As New List(Of String)(New String() {"tdgvID"})
            Dim DisabledFields As New List(Of String)(New String() {"tdgvFile"})
            ' With auto-generation off, binding to the Tools table adds no extra columns, so only
            ' the designer columns and their property bindings appear.
            .AutoGenerateColumns = False
            For Each DGVcolumn As DataGridViewColumn In .Columns
                If SortOrder.Contains(DGVcolumn.Name) Then
                    DGVcolumn.DisplayIndex = SortOrder.IndexOf(DGVcolumn.Name)
                End If

                If HiddenFields.Contains(DGVcolumn.Name) Then
                    DGVcolumn.Visible = False
                End If

                If DisabledFields.Contains(DGVcolumn.Name) Then
                    DGVcolumn.ReadOnly = True
                End If
            Next
        End With


        VersionLB.Text = "Version: " & cdbf.version
        ' Flat buttons with a fixed one-pixel item height hide the tab headers, so pages can only
        ' be changed from the tree in SettsTV_AfterSelect.
        With RightTabControl
            .Appearance = TabAppearance.FlatButtons
            .ItemSize = New Size(0, 1)
            .SizeMode = TabSizeMode.Fixed
            .Dock = DockStyle.Fill
        End With

        With MainWB
            .Visible = False
            .Dock = DockStyle.Fill
        End With

        If Debugger.IsAttached Then
            For Each node In SettsTV.Nodes
                If node.Text = "Debug" Then SettsTV.Nodes.Remove(node)
            Next
        End If

    End Sub
    Private Sub PopulateSettings()

        ' If any assignment throws, for example a stored value outside a NumericUpDown's Minimum
        ' to Maximum range, the remaining controls are left unfilled and only the message is
        ' logged.
        Try

            LogLevelNum.Value = My.Settings.LogLevel
            CurrCmdLineArgsTB.Text = cdbf.passedClArgs
            UpdatesAtStartChB.Checked = My.Settings.CheckUpdatesAtStart
            MuteOnPauseChB.Checked = My.Settings.MuteOnPause

            AdditionalCmdArgsTB.Text = My.Settings.AdditionalClArgs

            TSImgScalingSizeNUM.Value = My.Settings.ToolStripImgScalingSize
            AutoTidyToolstrips.Checked = My.Settings.AutoTidyToolstrips

            LoadFormColors()

            KeydownNum.Value = My.Settings.KeyDownWait
            SetParentNum.Value = My.Settings.SetParentWait
            ShowWindowNum.Value = My.Settings.ShowWindowWait
            SupressC64dAtStartupChB.Checked = My.Settings.SuppressC64dAtStartup
            UseAltDomainChB.Checked = My.Settings.FTPuseAltDomain

        Catch ex As Exception

            cdbf.log.Err("Whilst populating settings: " & ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Copies each of the fourteen stored colours onto its swatch. It runs at load and again after
    ''' a theme button, so the swatches always show what is in settings.
    ''' </summary>
    Private Sub LoadFormColors()

        TSBgColorPB.BackColor = My.Settings.ToolStripBGColor
        ColMainBG.BackColor = My.Settings.ColMainBG
        ColTSPanelBG.BackColor = My.Settings.ColTSPanelBG
        ColPanelBG.BackColor = My.Settings.ColPanleBG
        ColMainTextFG.BackColor = My.Settings.ColMainTextFG
        ColTSHighlight.BackColor = My.Settings.ColTSHighlight
        ColTextBoxBG.BackColor = My.Settings.ColVHDTextBoxBG
        ColTextBoxFG.BackColor = My.Settings.ColVHDTextBoxFG
        ColButtonBG.BackColor = My.Settings.ColButtonBG
        NotesBG.BackColor = My.Settings.ColNotesTextBoxBG
        NotesFG.BackColor = My.Settings.ColNotesTextBoxFG
        NotesHighlightBG.BackColor = My.Settings.ColNotesHighlight
        NotesHighlightFG.BackColor = My.Settings.ColNotesHighlightFG
        StatusTextFG.BackColor = My.Settings.colStatusBarText

    End Sub
    ''' <summary>
    ''' A node's name with its spaces removed is used as the tab page name, so a node named "Tool
    ''' Strip" selects the page "ToolStrip". Any failure is swallowed and the current page stays.
    ''' </summary>
    Private Sub SettsTV_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles SettsTV.AfterSelect

        Try
            RightTabControl.SelectTab(e.Node.Name.Replace(" ", ""))
        Catch ex As Exception

        End Try

    End Sub
    Private Sub TSBgColorPB_Click(sender As Object, e As EventArgs) Handles TSBgColorPB.Click
        My.Settings.ToolStripBGColor = GetColorChangeControl(sender)
    End Sub
    ''' <summary>
    ''' Shared by every swatch Click handler: the clicked control's BackColor is both the value the
    ''' dialog opens on and the value it edits, and each caller stores the result in its own
    ''' setting.
    ''' </summary>
    Private Function GetColorChangeControl(sender As Control) As Color
        ' Cancelling the dialog keeps the previous colour: the swatch is left as it is and its
        ' colour is returned, so the caller stores that again.
        ColorDialog.Color = sender.BackColor
        If ColorDialog.ShowDialog() = DialogResult.OK Then
            sender.BackColor = ColorDialog.Color
            Return ColorDialog.Color
        Else
            Return sender.BackColor
        End If
    End Function
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub
    ''' <summary>
    ''' Colour clicks only change settings and swatches. Other forms and the document viewer pick up
    ''' the new colours only when this button or a theme button asks cdbf to reapply them.
    ''' </summary>
    Private Sub UpdateFormColorsBT_Click(sender As Object, e As EventArgs) Handles UpdateFormColorsBT.Click
        cdbf.UpdateFormColors()
        cdbf.UpdateDocViewer()
    End Sub
    ''' <summary>
    ''' Save persists every setting changed while the window was open, including colours, fonts and
    ''' flags, not only the position and size.
    ''' </summary>
    Private Sub SettsHelp_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.SettsPos = Me.Location
        My.Settings.SettsSize = Me.Size
        My.Settings.Save()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Without the FormNotShown check, PopulateSettings setting the value during Load would raise
    ''' this event and write the value it had just read.
    ''' </summary>
    Private Sub TSImgScalingSizeNUM_ValueChanged(sender As Object, e As EventArgs) Handles TSImgScalingSizeNUM.ValueChanged
        If Not FormNotShown Then
            My.Settings.ToolStripImgScalingSize = sender.value
        End If
    End Sub
    Private Sub ColTSPanelBG_Click(sender As Object, e As EventArgs) Handles ColTSPanelBG.Click
        My.Settings.ColTSPanelBG = GetColorChangeControl(sender)
    End Sub
    Private Sub ColPanelBG_Click(sender As Object, e As EventArgs) Handles ColPanelBG.Click
        My.Settings.ColPanleBG = GetColorChangeControl(sender)
    End Sub
    Private Sub ColMainTextFG_Click(sender As Object, e As EventArgs) Handles ColMainTextFG.Click
        My.Settings.ColMainTextFG = GetColorChangeControl(sender)
    End Sub
    Private Sub ColMainBG_Click(sender As Object, e As EventArgs) Handles ColMainBG.Click
        My.Settings.ColMainBG = GetColorChangeControl(sender)
    End Sub
    Private Sub ColTSHighlight_Click(sender As Object, e As EventArgs) Handles ColTSHighlight.Click
        My.Settings.ColTSHighlight = GetColorChangeControl(sender)
    End Sub
    Private Sub KillCBM64StartupChB_CheckedChanged(sender As Object, e As EventArgs)
        My.Settings.KillCBMDebugInstancesStartup = sender.checked
    End Sub
    Private Sub ColTextBoxBG_Click(sender As Object, e As EventArgs) Handles ColTextBoxBG.Click
        My.Settings.ColVHDTextBoxBG = GetColorChangeControl(sender)
    End Sub
    Private Sub ColTextBoxFG_Click(sender As Object, e As EventArgs) Handles ColTextBoxFG.Click
        My.Settings.ColVHDTextBoxFG = GetColorChangeControl(sender)
    End Sub

    Private Sub ColButtonBG_Click(sender As Object, e As EventArgs) Handles ColButtonBG.Click
        My.Settings.ColButtonBG = GetColorChangeControl(sender)
    End Sub

    ''' <summary>
    ''' The font is stored only when the dialog returns OK. There is no swatch for it, so nothing on
    ''' this form changes.
    ''' </summary>
    Private Sub TextBoxFont_Click(sender As Object, e As EventArgs) Handles TextBoxFont.Click
        FD.Font = My.Settings.FontTextBox
        If (FD.ShowDialog() = DialogResult.OK) Then
            My.Settings.FontTextBox = FD.Font
        End If
    End Sub

    Private Sub NotesBG_Click(sender As Object, e As EventArgs) Handles NotesBG.Click
        My.Settings.ColNotesTextBoxBG = GetColorChangeControl(sender)
    End Sub

    Private Sub NotesFG_Click(sender As Object, e As EventArgs) Handles NotesFG.Click
        My.Settings.ColNotesTextBoxFG = GetColorChangeControl(sender)
    End Sub

    Private Sub NotesHighlightBG_Click(sender As Object, e As EventArgs) Handles NotesHighlightBG.Click
        My.Settings.ColNotesHighlight = GetColorChangeControl(sender)
    End Sub

    Private Sub NotesHighlightFG_Click(sender As Object, e As EventArgs) Handles NotesHighlightFG.Click
        My.Settings.ColNotesHighlightFG = GetColorChangeControl(sender)
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub FileCalculatorBT_Click(sender As Object, e As EventArgs)
        With OFD

            .Title = "Please select the exe for the calculator you wish to embed"
            .FileName = My.Settings.FileCalculator
            .Filter = "Executables (*.exe)|*.exe|All Files (*.*)|*.*"

        End With

        If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.FileCalculator = OFD.FileName
        End If
    End Sub

    ''' <summary>
    ''' The row goes straight into the shared table, and the grid shows it through
    ''' ToolsBindingSource. "{Unset}" marks a name and file the user still has to fill in.
    ''' </summary>
    Private Sub ToolsAddBT_Click(sender As Object, e As EventArgs) Handles ToolsAddBT.Click

        Dim NRow As DataRow = Db.Tables.Item("Tools").NewRow()
        NRow.Item("Name") = "{Unset}"
        NRow.Item("File") = "{Unset}"
        NRow.Item("Parameters") = ""
        Db.Tables.Item("Tools").Rows.Add(NRow)

    End Sub

    Private Sub ToolsDelBT_Click(sender As Object, e As EventArgs) Handles ToolsDelBT.Click

        ' The Excal32 and BinCalc rows can never be deleted. Only the row of the first selected
        ' cell is removed, through the binding source, so that its bound DataRow goes too.
        If Not (ToolsDGV.Rows.Count < 1 Or ToolsDGV.SelectedCells.Count < 1) AndAlso ToolsDGV.Rows(ToolsDGV.SelectedCells(0).RowIndex).Cells("tdgvName").Value <> "Excal32" AndAlso ToolsDGV.Rows(ToolsDGV.SelectedCells(0).RowIndex).Cells("tdgvName").Value <> "BinCalc" Then

            ' The grid row index is passed as the binding source position, which removes the bound
            ' row from the Tools table.
            ToolsBindingSource.RemoveAt(ToolsDGV.SelectedCells(0).RowIndex)

        End If

    End Sub

    ''' <summary>
    ''' Only clicks in the column headed "..." open the picker, and header clicks with a negative
    ''' row or column index are ignored. The table row is found by its ID through a Select filter,
    ''' so ID 3 gives "ID = 3", and the first match is taken.
    ''' </summary>
    Private Sub ToolsDGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles ToolsDGV.CellClick

        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            If ToolsDGV.Columns(e.ColumnIndex).HeaderText = "..." Then

                Dim NRow As DataRow = Db.Tables.Item("Tools").Select("ID = " & ToolsDGV.Rows(e.RowIndex).Cells("tdgvID").Value)(0)

                With OFD

                    .Title = "Please select the tool .exe or .bat that you wish to use"
                    Try
                        ' The dialog opens in the folder of the stored file, so
                        ' "C:\Tools\calc.exe" opens C:\Tools. NotNull turns a DBNull file into "",
                        ' and any exception from the path falls back to Program Files.
                        .InitialDirectory = IO.Path.GetDirectoryName(NotNull(Of Object)(NRow.Item("File"), ""))
                    Catch ex As Exception
                        .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.ProgramFiles
                    End Try

                    .Filter = "Executables (*.exe)|*.exe|Bat Files (*.bat)|*.bat|All Files (*.*)|*.*"

                End With

                If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The chosen path is written to the DataRow itself, and the bound grid cell
                    ' updates from it.
                    NRow.Item("File") = OFD.FileName
                End If

            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns DefaultValue when Value is Nothing or DBNull, so a DBNull column read with default
    ''' "" gives "". Any other value is returned unchanged.
    ''' </summary>
    Public Shared Function NotNull(Of T)(Value As T, DefaultValue As T) As T
        If Value Is Nothing OrElse IsDBNull(Value) Then
            Return DefaultValue
        Else
            Return Value
        End If
    End Function

    ''' <summary>
    ''' The flag is stored as soon as the box changes, but it is only written to disk by Save on
    ''' close.
    ''' </summary>
    Private Sub SupressC64dAtStartupChB_CheckedChanged(sender As Object, e As EventArgs) Handles SupressC64dAtStartupChB.CheckedChanged
        My.Settings.SuppressC64dAtStartup = sender.checked
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub ToolsDGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ToolsDGV.CellContentClick

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim pbs As List(Of PictureBox) = GetAllControls(Me).OfType(Of PictureBox)().ToList()
        For Each pb In pbs
            If pb.Name = "NotesBG" Then
                MsgBox("now")
                pb.BackColor = Color.Pink
            End If
        Next

    End Sub
    ''' <summary>
    ''' Walks the control tree recursively and lists each control's descendants before its direct
    ''' children. For a form holding a Panel that contains a Button, the result is Button then
    ''' Panel. The sequence is lazy and is built only when it is enumerated.
    ''' </summary>
    Public Function GetAllControls(ByVal control As Control) As IEnumerable(Of Control)

        Dim controls = control.Controls.Cast(Of Control)()

        Return controls.SelectMany(Function(ctrl) GetAllControls(ctrl)).Concat(controls)

    End Function

    ''' <summary>
    ''' Resets the same fourteen colour settings that LoadFormColors reads to system colours and a
    ''' few fixed ones. It then refreshes the swatches and the other forms but not the document
    ''' viewer, unlike UpdateFormColorsBT.
    ''' </summary>
    Private Sub DefaultThemeBT_Click(sender As Object, e As EventArgs) Handles DefaultThemeBT.Click

        My.Settings.ColMainBG = SystemColors.Control
        My.Settings.ColTSPanelBG = SystemColors.Control
        My.Settings.ColPanleBG = SystemColors.Control
        My.Settings.ColMainTextFG = SystemColors.ControlText
        My.Settings.ColTSHighlight = SystemColors.GradientActiveCaption
        My.Settings.ColVHDTextBoxBG = SystemColors.ControlLight
        My.Settings.ColVHDTextBoxFG = SystemColors.ControlText
        My.Settings.ColButtonBG = SystemColors.Control
        My.Settings.ColNotesTextBoxBG = SystemColors.Control
        My.Settings.ColNotesTextBoxFG = SystemColors.ControlText
        My.Settings.ColNotesHighlight = Color.Yellow
        My.Settings.ColNotesHighlightFG = Color.FromArgb(255, 1, 1, 1)
        My.Settings.ToolStripBGColor = Color.LightGray
        My.Settings.colStatusBarText = Color.DimGray

        LoadFormColors()
        cdbf.UpdateFormColors()

    End Sub

    ''' <summary>
    ''' Overwrites the same fourteen colour settings with dark values and refreshes the swatches and
    ''' forms in the same order as the default theme. Nothing reaches disk until the window closes.
    ''' </summary>
    Private Sub DarkTheme_Click(sender As Object, e As EventArgs) Handles DarkTheme.Click

        My.Settings.ColMainBG = Color.Black
        My.Settings.ColTSPanelBG = Color.FromArgb(255, 56, 56, 56)
        My.Settings.ColPanleBG = Color.FromArgb(255, 37, 37, 37)
        My.Settings.ColMainTextFG = Color.WhiteSmoke
        My.Settings.ColTSHighlight = Color.FromArgb(255, 53, 53, 53)
        My.Settings.ColVHDTextBoxBG = Color.FromArgb(255, 53, 53, 53)
        My.Settings.ColVHDTextBoxFG = Color.FromArgb(255, 228, 228, 228)
        My.Settings.ColButtonBG = Color.FromArgb(255, 130, 130, 130)
        My.Settings.ColNotesTextBoxBG = Color.FromArgb(255, 0, 0, 51)
        My.Settings.ColNotesTextBoxFG = Color.Silver
        My.Settings.ColNotesHighlight = Color.Yellow
        My.Settings.ColNotesHighlightFG = Color.FromArgb(255, 0, 0, 51)
        My.Settings.ToolStripBGColor = Color.FromArgb(255, 92, 92, 92)
        My.Settings.colStatusBarText = Color.FromArgb(255, 192, 192, 192)

        LoadFormColors()
        cdbf.UpdateFormColors()

    End Sub


End Class
