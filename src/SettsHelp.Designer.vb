Partial Class SettsHelp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("General")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Appearance")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Operational")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Debug")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettsHelp))
        Me.MainSC = New System.Windows.Forms.SplitContainer()
        Me.LHSTLP = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LHSLowerPN = New System.Windows.Forms.Panel()
        Me.LHSTabCtrl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SettsTV = New System.Windows.Forms.TreeView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.OpenInBrowserChB = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.VersionLB = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.RHSPN = New System.Windows.Forms.Panel()
        Me.MainWB = New System.Windows.Forms.WebBrowser()
        Me.RightTabControl = New System.Windows.Forms.TabControl()
        Me.General = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.MuteOnPauseChB = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.LogLevelNum = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.AdditionalCmdArgsTB = New System.Windows.Forms.TextBox()
        Me.CurrCmdLineArgsTB = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckUpdatesBT = New System.Windows.Forms.Button()
        Me.UpdatesAtStartChB = New System.Windows.Forms.CheckBox()
        Me.Appearance = New System.Windows.Forms.TabPage()
        Me.ModelSettsTLP = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.StatusTextFG = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.UpdateFormColorsBT = New System.Windows.Forms.Button()
        Me.DefaultThemeBT = New System.Windows.Forms.Button()
        Me.DarkTheme = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NotesHighlightFG = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NotesHighlightBG = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.NotesFG = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NotesBG = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxFont = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ColButtonBG = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ColTSHighlight = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ColTextBoxFG = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ColTextBoxBG = New System.Windows.Forms.PictureBox()
        Me.MainTextFG = New System.Windows.Forms.Label()
        Me.ColMainTextFG = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ColMainBG = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ColPanelBG = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ColTSPanelBG = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TSBgColorPB = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.AutoTidyToolstrips = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TSImgScalingSizeNUM = New System.Windows.Forms.NumericUpDown()
        Me.Operational = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.KeydownNum = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ShowWindowNum = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.SetParentNum = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolsAddBT = New System.Windows.Forms.Button()
        Me.ToolsDelBT = New System.Windows.Forms.Button()
        Me.ToolsDGV = New System.Windows.Forms.DataGridView()
        Me.tdgvID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdgvToolsWindow = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.tdgvFix = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.tdgvFileBrowse = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.tdgvName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdgvFile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdgvParameters = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdgvMaximised = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ToolsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Db = New C64DebuggerGUI.ToolDatabase()
        Me.ControlsStore = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Blank = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.DebugTP = New System.Windows.Forms.TabPage()
        Me.UseAltDomainChB = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SupressC64dAtStartupChB = New System.Windows.Forms.CheckBox()
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.FD = New System.Windows.Forms.FontDialog()
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.MainSC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainSC.Panel1.SuspendLayout()
        Me.MainSC.Panel2.SuspendLayout()
        Me.MainSC.SuspendLayout()
        Me.LHSTLP.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LHSLowerPN.SuspendLayout()
        Me.LHSTabCtrl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RHSPN.SuspendLayout()
        Me.RightTabControl.SuspendLayout()
        Me.General.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.LogLevelNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Appearance.SuspendLayout()
        Me.ModelSettsTLP.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.StatusTextFG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.NotesHighlightFG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotesHighlightBG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotesFG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotesBG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxFont, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColButtonBG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColTSHighlight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColTextBoxFG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColTextBoxBG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColMainTextFG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColMainBG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColPanelBG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColTSPanelBG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TSBgColorPB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TSImgScalingSizeNUM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Operational.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.KeydownNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ShowWindowNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetParentNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.ToolsDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Db, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ControlsStore.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.Blank.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.DebugTP.SuspendLayout()
        CType(Me.ToolsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainSC
        '
        Me.MainSC.BackColor = System.Drawing.Color.Transparent
        Me.MainSC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainSC.Location = New System.Drawing.Point(0, 0)
        Me.MainSC.Name = "MainSC"
        '
        'MainSC.Panel1
        '
        Me.MainSC.Panel1.Controls.Add(Me.LHSTLP)
        Me.MainSC.Panel1MinSize = 200
        '
        'MainSC.Panel2
        '
        Me.MainSC.Panel2.Controls.Add(Me.RHSPN)
        Me.MainSC.Size = New System.Drawing.Size(645, 475)
        Me.MainSC.SplitterDistance = 220
        Me.MainSC.TabIndex = 0
        '
        'LHSTLP
        '
        Me.LHSTLP.ColumnCount = 1
        Me.LHSTLP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.LHSTLP.Controls.Add(Me.PictureBox2, 0, 0)
        Me.LHSTLP.Controls.Add(Me.LHSLowerPN, 0, 1)
        Me.LHSTLP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LHSTLP.Location = New System.Drawing.Point(0, 0)
        Me.LHSTLP.Name = "LHSTLP"
        Me.LHSTLP.RowCount = 2
        Me.LHSTLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.LHSTLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LHSTLP.Size = New System.Drawing.Size(220, 475)
        Me.LHSTLP.TabIndex = 0
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.ErrorImage = Nothing
        Me.PictureBox2.Image = My.Resources.Resources.FullLogoHorizontal_400Wide
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Padding = New System.Windows.Forms.Padding(3)
        Me.PictureBox2.Size = New System.Drawing.Size(214, 44)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'LHSLowerPN
        '
        Me.LHSLowerPN.Controls.Add(Me.LHSTabCtrl)
        Me.LHSLowerPN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LHSLowerPN.Location = New System.Drawing.Point(3, 53)
        Me.LHSLowerPN.Name = "LHSLowerPN"
        Me.LHSLowerPN.Size = New System.Drawing.Size(214, 419)
        Me.LHSLowerPN.TabIndex = 1
        '
        'LHSTabCtrl
        '
        Me.LHSTabCtrl.Controls.Add(Me.TabPage1)
        Me.LHSTabCtrl.Controls.Add(Me.TabPage2)
        Me.LHSTabCtrl.Controls.Add(Me.TabPage3)
        Me.LHSTabCtrl.Controls.Add(Me.TabPage4)
        Me.LHSTabCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LHSTabCtrl.Location = New System.Drawing.Point(0, 0)
        Me.LHSTabCtrl.Name = "LHSTabCtrl"
        Me.LHSTabCtrl.SelectedIndex = 0
        Me.LHSTabCtrl.Size = New System.Drawing.Size(214, 419)
        Me.LHSTabCtrl.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SettsTV)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(206, 393)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Settings"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SettsTV
        '
        Me.SettsTV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SettsTV.Location = New System.Drawing.Point(3, 3)
        Me.SettsTV.Name = "SettsTV"
        TreeNode1.Name = "General"
        TreeNode1.Text = "General"
        TreeNode2.Name = "Appearance"
        TreeNode2.Text = "Appearance"
        TreeNode3.Name = "Operational"
        TreeNode3.Text = "Operational"
        TreeNode4.Name = "DebugTP"
        TreeNode4.Text = "Debug"
        Me.SettsTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4})
        Me.SettsTV.Size = New System.Drawing.Size(200, 387)
        Me.SettsTV.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(206, 393)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Help"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Button5, 0, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Button3, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label25, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button6, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Button4, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Button7, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label26, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label27, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label28, 1, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label29, 1, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.OpenInBrowserChB, 0, 5)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 6
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(200, 387)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.Beer__Custom_
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(3, 219)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(48, 48)
        Me.Button5.TabIndex = 3
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.documents_flat__Custom_
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(3, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 48)
        Me.Button3.TabIndex = 0
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Location = New System.Drawing.Point(57, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(140, 54)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Documentation"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.Resources.chain_link__Custom_
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Location = New System.Drawing.Point(3, 57)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(48, 48)
        Me.Button6.TabIndex = 4
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.Circle_icons_chat_svg__Custom_
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(3, 111)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(48, 48)
        Me.Button4.TabIndex = 2
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackgroundImage = My.Resources.Resources.bug__Custom_
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Location = New System.Drawing.Point(3, 165)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(48, 48)
        Me.Button7.TabIndex = 5
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(57, 54)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(108, 43)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "Website"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(57, 108)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(108, 43)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "Forum"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(57, 162)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(108, 43)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "Bugs/Requests"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(57, 216)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(108, 43)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "Beer Me"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenInBrowserChB
        '
        Me.OpenInBrowserChB.AutoSize = True
        Me.TableLayoutPanel8.SetColumnSpan(Me.OpenInBrowserChB, 2)
        Me.OpenInBrowserChB.Location = New System.Drawing.Point(3, 273)
        Me.OpenInBrowserChB.Name = "OpenInBrowserChB"
        Me.OpenInBrowserChB.Size = New System.Drawing.Size(158, 17)
        Me.OpenInBrowserChB.TabIndex = 10
        Me.OpenInBrowserChB.Text = "Open Page in Web Browser"
        Me.OpenInBrowserChB.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.RichTextBox1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(5)
        Me.TabPage3.Size = New System.Drawing.Size(206, 393)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Credits"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Location = New System.Drawing.Point(5, 5)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(196, 383)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = "RetroTinkerer" & Global.Microsoft.VisualBasic.ChrW(10) & "Idea + testing" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Pavel Novak" & Global.Microsoft.VisualBasic.ChrW(10) & "C64Debugger" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Lena Hartmann" & Global.Microsoft.VisualBasic.ChrW(10) & "Megatops BinCalc" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Tomas Eklund" & Global.Microsoft.VisualBasic.ChrW(10) & "Excalibur Calc" &
    Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "VICE" & Global.Microsoft.VisualBasic.ChrW(10) & "Vice team" & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.VersionLB)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.PictureBox1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(206, 393)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "About"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'VersionLB
        '
        Me.VersionLB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VersionLB.AutoSize = True
        Me.VersionLB.Location = New System.Drawing.Point(5, 376)
        Me.VersionLB.Name = "VersionLB"
        Me.VersionLB.Size = New System.Drawing.Size(111, 13)
        Me.VersionLB.TabIndex = 2
        Me.VersionLB.Text = "Version: Unobtainable"
        '
        'Label20
        '
        Me.Label20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.Location = New System.Drawing.Point(5, 122)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(196, 104)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "by Fenrevan" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Leveraging C64Debugger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "by Pavel Novak" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and Vice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "by the Vice Team"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.FullLogo_400W
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(3, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(198, 101)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'RHSPN
        '
        Me.RHSPN.Controls.Add(Me.MainWB)
        Me.RHSPN.Controls.Add(Me.RightTabControl)
        Me.RHSPN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RHSPN.Location = New System.Drawing.Point(0, 0)
        Me.RHSPN.Name = "RHSPN"
        Me.RHSPN.Size = New System.Drawing.Size(421, 475)
        Me.RHSPN.TabIndex = 11
        '
        'MainWB
        '
        Me.MainWB.Location = New System.Drawing.Point(367, 12)
        Me.MainWB.MinimumSize = New System.Drawing.Size(20, 20)
        Me.MainWB.Name = "MainWB"
        Me.MainWB.ScriptErrorsSuppressed = True
        Me.MainWB.Size = New System.Drawing.Size(42, 31)
        Me.MainWB.TabIndex = 1
        Me.MainWB.Url = New System.Uri("", System.UriKind.Relative)
        '
        'RightTabControl
        '
        Me.RightTabControl.Controls.Add(Me.General)
        Me.RightTabControl.Controls.Add(Me.Appearance)
        Me.RightTabControl.Controls.Add(Me.Operational)
        Me.RightTabControl.Controls.Add(Me.ControlsStore)
        Me.RightTabControl.Controls.Add(Me.Blank)
        Me.RightTabControl.Controls.Add(Me.DebugTP)
        Me.RightTabControl.Location = New System.Drawing.Point(0, 0)
        Me.RightTabControl.Name = "RightTabControl"
        Me.RightTabControl.SelectedIndex = 0
        Me.RightTabControl.Size = New System.Drawing.Size(372, 475)
        Me.RightTabControl.TabIndex = 0
        '
        'General
        '
        Me.General.Controls.Add(Me.TableLayoutPanel1)
        Me.General.Location = New System.Drawing.Point(4, 22)
        Me.General.Name = "General"
        Me.General.Padding = New System.Windows.Forms.Padding(3)
        Me.General.Size = New System.Drawing.Size(364, 449)
        Me.General.TabIndex = 0
        Me.General.Text = "General"
        Me.General.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(358, 443)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(4, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(350, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "General"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(4, 18)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(350, 421)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.MuteOnPauseChB)
        Me.GroupBox8.Location = New System.Drawing.Point(9, 261)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(330, 49)
        Me.GroupBox8.TabIndex = 20
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Debugging"
        '
        'MuteOnPauseChB
        '
        Me.MuteOnPauseChB.AutoSize = True
        Me.MuteOnPauseChB.Location = New System.Drawing.Point(9, 19)
        Me.MuteOnPauseChB.Name = "MuteOnPauseChB"
        Me.MuteOnPauseChB.Size = New System.Drawing.Size(98, 17)
        Me.MuteOnPauseChB.TabIndex = 0
        Me.MuteOnPauseChB.Text = "Mute on Pause"
        Me.MuteOnPauseChB.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.LogLevelNum)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 10)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(330, 46)
        Me.GroupBox7.TabIndex = 19
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Logging and monitoring"
        '
        'LogLevelNum
        '
        Me.LogLevelNum.Location = New System.Drawing.Point(9, 19)
        Me.LogLevelNum.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LogLevelNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LogLevelNum.Name = "LogLevelNum"
        Me.LogLevelNum.Size = New System.Drawing.Size(42, 20)
        Me.LogLevelNum.TabIndex = 12
        Me.LogLevelNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(57, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(140, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "- Logging Level (5=Verbose)"
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.AdditionalCmdArgsTB)
        Me.GroupBox6.Controls.Add(Me.CurrCmdLineArgsTB)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 62)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 108)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "C64Debugger Command Line"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(182, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Additional Command Line Arguments:"
        Me.ToolTip1.SetToolTip(Me.Label9, "There get appended to any that are sent through on launch")
        '
        'AdditionalCmdArgsTB
        '
        Me.AdditionalCmdArgsTB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AdditionalCmdArgsTB.Location = New System.Drawing.Point(9, 39)
        Me.AdditionalCmdArgsTB.Name = "AdditionalCmdArgsTB"
        Me.AdditionalCmdArgsTB.Size = New System.Drawing.Size(306, 20)
        Me.AdditionalCmdArgsTB.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.AdditionalCmdArgsTB, "There get appended to any that are sent through on launch")
        '
        'CurrCmdLineArgsTB
        '
        Me.CurrCmdLineArgsTB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrCmdLineArgsTB.Location = New System.Drawing.Point(9, 78)
        Me.CurrCmdLineArgsTB.Name = "CurrCmdLineArgsTB"
        Me.CurrCmdLineArgsTB.ReadOnly = True
        Me.CurrCmdLineArgsTB.Size = New System.Drawing.Size(306, 20)
        Me.CurrCmdLineArgsTB.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.CurrCmdLineArgsTB, "There get appended to any that are sent through on launch")
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 62)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(153, 13)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "Those recieved for this launch:"
        Me.ToolTip1.SetToolTip(Me.Label24, "There get appended to any that are sent through on launch")
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.CheckUpdatesBT)
        Me.GroupBox5.Controls.Add(Me.UpdatesAtStartChB)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 176)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 79)
        Me.GroupBox5.TabIndex = 18
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Updates"
        '
        'CheckUpdatesBT
        '
        Me.CheckUpdatesBT.Location = New System.Drawing.Point(6, 46)
        Me.CheckUpdatesBT.Name = "CheckUpdatesBT"
        Me.CheckUpdatesBT.Size = New System.Drawing.Size(106, 23)
        Me.CheckUpdatesBT.TabIndex = 1
        Me.CheckUpdatesBT.Text = "Check for updates"
        Me.CheckUpdatesBT.UseVisualStyleBackColor = True
        '
        'UpdatesAtStartChB
        '
        Me.UpdatesAtStartChB.AutoSize = True
        Me.UpdatesAtStartChB.Location = New System.Drawing.Point(6, 23)
        Me.UpdatesAtStartChB.Name = "UpdatesAtStartChB"
        Me.UpdatesAtStartChB.Size = New System.Drawing.Size(148, 17)
        Me.UpdatesAtStartChB.TabIndex = 0
        Me.UpdatesAtStartChB.Text = "Check for updates at start"
        Me.UpdatesAtStartChB.UseVisualStyleBackColor = True
        '
        'Appearance
        '
        Me.Appearance.Controls.Add(Me.ModelSettsTLP)
        Me.Appearance.Location = New System.Drawing.Point(4, 22)
        Me.Appearance.Name = "Appearance"
        Me.Appearance.Padding = New System.Windows.Forms.Padding(3)
        Me.Appearance.Size = New System.Drawing.Size(364, 449)
        Me.Appearance.TabIndex = 1
        Me.Appearance.Text = "Appearance"
        Me.Appearance.UseVisualStyleBackColor = True
        '
        'ModelSettsTLP
        '
        Me.ModelSettsTLP.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.ModelSettsTLP.ColumnCount = 1
        Me.ModelSettsTLP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ModelSettsTLP.Controls.Add(Me.Label5, 0, 0)
        Me.ModelSettsTLP.Controls.Add(Me.Panel3, 0, 1)
        Me.ModelSettsTLP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ModelSettsTLP.Location = New System.Drawing.Point(3, 3)
        Me.ModelSettsTLP.Name = "ModelSettsTLP"
        Me.ModelSettsTLP.RowCount = 2
        Me.ModelSettsTLP.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ModelSettsTLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ModelSettsTLP.Size = New System.Drawing.Size(358, 443)
        Me.ModelSettsTLP.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label5.Location = New System.Drawing.Point(4, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(350, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Appearance"
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(4, 18)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(350, 421)
        Me.Panel3.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.StatusTextFG)
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.NotesHighlightFG)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.NotesHighlightBG)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.NotesFG)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.NotesBG)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.TextBoxFont)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.ColButtonBG)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.ColTSHighlight)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.ColTextBoxFG)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.ColTextBoxBG)
        Me.GroupBox2.Controls.Add(Me.MainTextFG)
        Me.GroupBox2.Controls.Add(Me.ColMainTextFG)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.ColMainBG)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.ColPanelBG)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.ColTSPanelBG)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TSBgColorPB)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 96)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(341, 315)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Form Colors"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(206, 232)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(87, 13)
        Me.Label33.TabIndex = 41
        Me.Label33.Text = "Status Muted FG"
        '
        'StatusTextFG
        '
        Me.StatusTextFG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusTextFG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StatusTextFG.Location = New System.Drawing.Point(158, 226)
        Me.StatusTextFG.Name = "StatusTextFG"
        Me.StatusTextFG.Size = New System.Drawing.Size(42, 24)
        Me.StatusTextFG.TabIndex = 40
        Me.StatusTextFG.TabStop = False
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.Controls.Add(Me.UpdateFormColorsBT, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.DefaultThemeBT, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.DarkTheme, 2, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(6, 279)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(329, 30)
        Me.TableLayoutPanel7.TabIndex = 37
        '
        'UpdateFormColorsBT
        '
        Me.UpdateFormColorsBT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UpdateFormColorsBT.Location = New System.Drawing.Point(3, 3)
        Me.UpdateFormColorsBT.Name = "UpdateFormColorsBT"
        Me.UpdateFormColorsBT.Size = New System.Drawing.Size(103, 24)
        Me.UpdateFormColorsBT.TabIndex = 2
        Me.UpdateFormColorsBT.Text = "Update Form"
        Me.UpdateFormColorsBT.UseVisualStyleBackColor = True
        '
        'DefaultThemeBT
        '
        Me.DefaultThemeBT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DefaultThemeBT.Location = New System.Drawing.Point(112, 3)
        Me.DefaultThemeBT.Name = "DefaultThemeBT"
        Me.DefaultThemeBT.Size = New System.Drawing.Size(103, 24)
        Me.DefaultThemeBT.TabIndex = 36
        Me.DefaultThemeBT.Text = "Default"
        Me.DefaultThemeBT.UseVisualStyleBackColor = True
        '
        'DarkTheme
        '
        Me.DarkTheme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DarkTheme.Location = New System.Drawing.Point(221, 3)
        Me.DarkTheme.Name = "DarkTheme"
        Me.DarkTheme.Size = New System.Drawing.Size(105, 24)
        Me.DarkTheme.TabIndex = 37
        Me.DarkTheme.Text = "Dark"
        Me.DarkTheme.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(206, 202)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 13)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Notes Highlight FG"
        '
        'NotesHighlightFG
        '
        Me.NotesHighlightFG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesHighlightFG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NotesHighlightFG.Location = New System.Drawing.Point(158, 196)
        Me.NotesHighlightFG.Name = "NotesHighlightFG"
        Me.NotesHighlightFG.Size = New System.Drawing.Size(42, 24)
        Me.NotesHighlightFG.TabIndex = 34
        Me.NotesHighlightFG.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(54, 202)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 13)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Notes Highlight"
        '
        'NotesHighlightBG
        '
        Me.NotesHighlightBG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesHighlightBG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NotesHighlightBG.Location = New System.Drawing.Point(6, 196)
        Me.NotesHighlightBG.Name = "NotesHighlightBG"
        Me.NotesHighlightBG.Size = New System.Drawing.Size(42, 24)
        Me.NotesHighlightBG.TabIndex = 32
        Me.NotesHighlightBG.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(206, 173)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(62, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Freetext FG"
        '
        'NotesFG
        '
        Me.NotesFG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesFG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NotesFG.Location = New System.Drawing.Point(158, 167)
        Me.NotesFG.Name = "NotesFG"
        Me.NotesFG.Size = New System.Drawing.Size(42, 24)
        Me.NotesFG.TabIndex = 30
        Me.NotesFG.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(54, 173)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 13)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "Freetext BG"
        '
        'NotesBG
        '
        Me.NotesBG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesBG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NotesBG.Location = New System.Drawing.Point(6, 167)
        Me.NotesBG.Name = "NotesBG"
        Me.NotesBG.Size = New System.Drawing.Size(42, 24)
        Me.NotesBG.TabIndex = 28
        Me.NotesBG.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(206, 113)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "TextBox Font"
        '
        'TextBoxFont
        '
        Me.TextBoxFont.BackgroundImage = My.Resources.Resources.fonts_8
        Me.TextBoxFont.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TextBoxFont.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxFont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBoxFont.Location = New System.Drawing.Point(158, 107)
        Me.TextBoxFont.Name = "TextBoxFont"
        Me.TextBoxFont.Size = New System.Drawing.Size(42, 24)
        Me.TextBoxFont.TabIndex = 26
        Me.TextBoxFont.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(206, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Button BG"
        '
        'ColButtonBG
        '
        Me.ColButtonBG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColButtonBG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColButtonBG.Location = New System.Drawing.Point(158, 77)
        Me.ColButtonBG.Name = "ColButtonBG"
        Me.ColButtonBG.Size = New System.Drawing.Size(42, 24)
        Me.ColButtonBG.TabIndex = 24
        Me.ColButtonBG.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(206, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 13)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Dropdown Highlight"
        '
        'ColTSHighlight
        '
        Me.ColTSHighlight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColTSHighlight.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColTSHighlight.Location = New System.Drawing.Point(158, 47)
        Me.ColTSHighlight.Name = "ColTSHighlight"
        Me.ColTSHighlight.Size = New System.Drawing.Size(42, 24)
        Me.ColTSHighlight.TabIndex = 22
        Me.ColTSHighlight.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(206, 143)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 13)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "View Help FG"
        '
        'ColTextBoxFG
        '
        Me.ColTextBoxFG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColTextBoxFG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColTextBoxFG.Location = New System.Drawing.Point(158, 137)
        Me.ColTextBoxFG.Name = "ColTextBoxFG"
        Me.ColTextBoxFG.Size = New System.Drawing.Size(42, 24)
        Me.ColTextBoxFG.TabIndex = 18
        Me.ColTextBoxFG.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(54, 143)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "View Help BG"
        '
        'ColTextBoxBG
        '
        Me.ColTextBoxBG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColTextBoxBG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColTextBoxBG.Location = New System.Drawing.Point(6, 137)
        Me.ColTextBoxBG.Name = "ColTextBoxBG"
        Me.ColTextBoxBG.Size = New System.Drawing.Size(42, 24)
        Me.ColTextBoxBG.TabIndex = 16
        Me.ColTextBoxBG.TabStop = False
        '
        'MainTextFG
        '
        Me.MainTextFG.AutoSize = True
        Me.MainTextFG.Location = New System.Drawing.Point(206, 23)
        Me.MainTextFG.Name = "MainTextFG"
        Me.MainTextFG.Size = New System.Drawing.Size(71, 13)
        Me.MainTextFG.TabIndex = 15
        Me.MainTextFG.Text = "Main Text FG"
        '
        'ColMainTextFG
        '
        Me.ColMainTextFG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColMainTextFG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColMainTextFG.Location = New System.Drawing.Point(158, 17)
        Me.ColMainTextFG.Name = "ColMainTextFG"
        Me.ColMainTextFG.Size = New System.Drawing.Size(42, 24)
        Me.ColMainTextFG.TabIndex = 14
        Me.ColMainTextFG.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(54, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Form BG"
        '
        'ColMainBG
        '
        Me.ColMainBG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColMainBG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColMainBG.Location = New System.Drawing.Point(6, 17)
        Me.ColMainBG.Name = "ColMainBG"
        Me.ColMainBG.Size = New System.Drawing.Size(42, 24)
        Me.ColMainBG.TabIndex = 10
        Me.ColMainBG.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(54, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Panels BG"
        '
        'ColPanelBG
        '
        Me.ColPanelBG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColPanelBG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColPanelBG.Location = New System.Drawing.Point(6, 107)
        Me.ColPanelBG.Name = "ColPanelBG"
        Me.ColPanelBG.Size = New System.Drawing.Size(42, 24)
        Me.ColPanelBG.TabIndex = 6
        Me.ColPanelBG.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(54, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Toolbars BG"
        '
        'ColTSPanelBG
        '
        Me.ColTSPanelBG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColTSPanelBG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColTSPanelBG.Location = New System.Drawing.Point(6, 77)
        Me.ColTSPanelBG.Name = "ColTSPanelBG"
        Me.ColTSPanelBG.Size = New System.Drawing.Size(42, 24)
        Me.ColTSPanelBG.TabIndex = 4
        Me.ColTSPanelBG.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(54, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Toolbars Rear BG"
        '
        'TSBgColorPB
        '
        Me.TSBgColorPB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TSBgColorPB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TSBgColorPB.Location = New System.Drawing.Point(6, 47)
        Me.TSBgColorPB.Name = "TSBgColorPB"
        Me.TSBgColorPB.Size = New System.Drawing.Size(42, 24)
        Me.TSBgColorPB.TabIndex = 2
        Me.TSBgColorPB.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.AutoTidyToolstrips)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TSImgScalingSizeNUM)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(344, 87)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Toolbars"
        '
        'AutoTidyToolstrips
        '
        Me.AutoTidyToolstrips.AutoSize = True
        Me.AutoTidyToolstrips.Location = New System.Drawing.Point(9, 45)
        Me.AutoTidyToolstrips.Name = "AutoTidyToolstrips"
        Me.AutoTidyToolstrips.Size = New System.Drawing.Size(111, 17)
        Me.AutoTidyToolstrips.TabIndex = 2
        Me.AutoTidyToolstrips.Text = "Auto tidy toolstrips"
        Me.ToolTip1.SetToolTip(Me.AutoTidyToolstrips, "Auto tidies toolbars on application " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "start and on layout change")
        Me.AutoTidyToolstrips.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(57, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(167, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Icon Scaling Size (requires restart)"
        '
        'TSImgScalingSizeNUM
        '
        Me.TSImgScalingSizeNUM.Location = New System.Drawing.Point(9, 19)
        Me.TSImgScalingSizeNUM.Minimum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.TSImgScalingSizeNUM.Name = "TSImgScalingSizeNUM"
        Me.TSImgScalingSizeNUM.Size = New System.Drawing.Size(42, 20)
        Me.TSImgScalingSizeNUM.TabIndex = 0
        Me.TSImgScalingSizeNUM.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Operational
        '
        Me.Operational.Controls.Add(Me.TableLayoutPanel2)
        Me.Operational.Location = New System.Drawing.Point(4, 22)
        Me.Operational.Name = "Operational"
        Me.Operational.Size = New System.Drawing.Size(364, 449)
        Me.Operational.TabIndex = 2
        Me.Operational.Text = "Operational"
        Me.Operational.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(364, 449)
        Me.TableLayoutPanel2.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label7.Location = New System.Drawing.Point(4, 1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(356, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Operational"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox9)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(4, 18)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(356, 427)
        Me.Panel2.TabIndex = 1
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.KeydownNum)
        Me.GroupBox9.Location = New System.Drawing.Point(3, 298)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(349, 49)
        Me.GroupBox9.TabIndex = 14
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Key Press"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(66, 21)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(166, 13)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Keydown time (ms) [default = 100]"
        '
        'KeydownNum
        '
        Me.KeydownNum.Location = New System.Drawing.Point(6, 19)
        Me.KeydownNum.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.KeydownNum.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.KeydownNum.Name = "KeydownNum"
        Me.KeydownNum.Size = New System.Drawing.Size(51, 20)
        Me.KeydownNum.TabIndex = 0
        Me.KeydownNum.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.ShowWindowNum)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.SetParentNum)
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(349, 278)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tools"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(66, 253)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(188, 13)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "ShowWindow wait (ms) [default = 300]"
        Me.ToolTip1.SetToolTip(Me.Label32, "Time waited before trying to perform" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "any ShowWindow operations (such" &
        " as" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "maximise etc).")
        '
        'ShowWindowNum
        '
        Me.ShowWindowNum.Location = New System.Drawing.Point(6, 251)
        Me.ShowWindowNum.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ShowWindowNum.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.ShowWindowNum.Name = "ShowWindowNum"
        Me.ShowWindowNum.Size = New System.Drawing.Size(51, 20)
        Me.ShowWindowNum.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.ShowWindowNum, "Time waited before trying to perform" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "any ShowWindow operations (such" &
        " as" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "maximise etc).")
        Me.ShowWindowNum.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(66, 227)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(169, 13)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "SetParent wait (ms) [default = 200]"
        Me.ToolTip1.SetToolTip(Me.Label31, "Time waited before C64DubGUI tries" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to bring external application i" &
        "nto its" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "own window.")
        '
        'SetParentNum
        '
        Me.SetParentNum.Location = New System.Drawing.Point(6, 225)
        Me.SetParentNum.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.SetParentNum.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.SetParentNum.Name = "SetParentNum"
        Me.SetParentNum.Size = New System.Drawing.Size(51, 20)
        Me.SetParentNum.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.SetParentNum, "Time waited before C64DubGUI tries" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to bring external application i" &
        "nto its" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "own window.")
        Me.SetParentNum.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.ToolsAddBT, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ToolsDelBT, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ToolsDGV, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(340, 203)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'ToolsAddBT
        '
        Me.ToolsAddBT.AutoSize = True
        Me.ToolsAddBT.Location = New System.Drawing.Point(3, 177)
        Me.ToolsAddBT.Name = "ToolsAddBT"
        Me.ToolsAddBT.Size = New System.Drawing.Size(51, 23)
        Me.ToolsAddBT.TabIndex = 1
        Me.ToolsAddBT.Text = "Add"
        Me.ToolsAddBT.UseVisualStyleBackColor = True
        '
        'ToolsDelBT
        '
        Me.ToolsDelBT.AutoSize = True
        Me.ToolsDelBT.Location = New System.Drawing.Point(60, 177)
        Me.ToolsDelBT.Name = "ToolsDelBT"
        Me.ToolsDelBT.Size = New System.Drawing.Size(48, 23)
        Me.ToolsDelBT.TabIndex = 2
        Me.ToolsDelBT.Text = "Delete"
        Me.ToolsDelBT.UseVisualStyleBackColor = True
        '
        'ToolsDGV
        '
        Me.ToolsDGV.AllowUserToAddRows = False
        Me.ToolsDGV.AllowUserToDeleteRows = False
        Me.ToolsDGV.AutoGenerateColumns = False
        Me.ToolsDGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.ToolsDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ToolsDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tdgvID, Me.tdgvToolsWindow, Me.tdgvFix, Me.tdgvFileBrowse, Me.tdgvName, Me.tdgvFile, Me.tdgvParameters, Me.tdgvMaximised})
        Me.TableLayoutPanel3.SetColumnSpan(Me.ToolsDGV, 3)
        Me.ToolsDGV.DataSource = Me.ToolsBindingSource
        Me.ToolsDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolsDGV.Location = New System.Drawing.Point(3, 3)
        Me.ToolsDGV.MultiSelect = False
        Me.ToolsDGV.Name = "ToolsDGV"
        Me.ToolsDGV.RowHeadersVisible = False
        Me.ToolsDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.ToolsDGV.Size = New System.Drawing.Size(334, 168)
        Me.ToolsDGV.TabIndex = 3
        '
        'tdgvID
        '
        Me.tdgvID.DataPropertyName = "ID"
        Me.tdgvID.HeaderText = "ID"
        Me.tdgvID.Name = "tdgvID"
        Me.tdgvID.Visible = False
        Me.tdgvID.Width = 24
        '
        'tdgvToolsWindow
        '
        Me.tdgvToolsWindow.DataPropertyName = "ToolsWindow"
        Me.tdgvToolsWindow.HeaderText = "In Tools?"
        Me.tdgvToolsWindow.Name = "tdgvToolsWindow"
        Me.tdgvToolsWindow.ToolTipText = "If set will attempt to open this in the tools panel."
        Me.tdgvToolsWindow.Width = 57
        '
        'tdgvFix
        '
        Me.tdgvFix.DataPropertyName = "Fix"
        Me.tdgvFix.HeaderText = "Fix?"
        Me.tdgvFix.Name = "tdgvFix"
        Me.tdgvFix.ToolTipText = "Fix application prior to fetching it"
        Me.tdgvFix.Width = 32
        '
        'tdgvFileBrowse
        '
        Me.tdgvFileBrowse.HeaderText = "..."
        Me.tdgvFileBrowse.Name = "tdgvFileBrowse"
        Me.tdgvFileBrowse.ToolTipText = "Browse for application"
        Me.tdgvFileBrowse.UseColumnTextForButtonValue = True
        Me.tdgvFileBrowse.Width = 22
        '
        'tdgvName
        '
        Me.tdgvName.DataPropertyName = "Name"
        Me.tdgvName.HeaderText = "Name"
        Me.tdgvName.Name = "tdgvName"
        Me.tdgvName.ToolTipText = "Pick a name for you app"
        Me.tdgvName.Width = 60
        '
        'tdgvFile
        '
        Me.tdgvFile.DataPropertyName = "File"
        Me.tdgvFile.HeaderText = "File"
        Me.tdgvFile.Name = "tdgvFile"
        Me.tdgvFile.ReadOnly = True
        Me.tdgvFile.ToolTipText = "File Location"
        Me.tdgvFile.Width = 48
        '
        'tdgvParameters
        '
        Me.tdgvParameters.DataPropertyName = "Parameters"
        Me.tdgvParameters.HeaderText = "Parameters"
        Me.tdgvParameters.Name = "tdgvParameters"
        Me.tdgvParameters.ToolTipText = "cmd line parameters to add to your app launch"
        Me.tdgvParameters.Width = 85
        '
        'tdgvMaximised
        '
        Me.tdgvMaximised.DataPropertyName = "Maximised"
        Me.tdgvMaximised.HeaderText = "Maximise?"
        Me.tdgvMaximised.Name = "tdgvMaximised"
        Me.tdgvMaximised.ToolTipText = "Maximise once run?"
        Me.tdgvMaximised.Width = 62
        '
        'ToolsBindingSource
        '
        Me.ToolsBindingSource.DataMember = "Tools"
        Me.ToolsBindingSource.DataSource = Me.Db
        '
        'Db
        '
        Me.Db.DataSetName = "db"
        Me.Db.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ControlsStore
        '
        Me.ControlsStore.Controls.Add(Me.TableLayoutPanel4)
        Me.ControlsStore.Location = New System.Drawing.Point(4, 22)
        Me.ControlsStore.Name = "ControlsStore"
        Me.ControlsStore.Size = New System.Drawing.Size(364, 449)
        Me.ControlsStore.TabIndex = 3
        Me.ControlsStore.Text = "ControlsStore"
        Me.ControlsStore.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label21, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel4, 0, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(364, 449)
        Me.TableLayoutPanel4.TabIndex = 13
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Location = New System.Drawing.Point(4, 1)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(356, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Operational"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.GroupBox4)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(4, 18)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(356, 427)
        Me.Panel4.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.TableLayoutPanel5)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(349, 197)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Tools"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.Controls.Add(Me.Label22, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.TextBox1, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Button1, 2, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(337, 27)
        Me.TableLayoutPanel5.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Location = New System.Drawing.Point(3, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(57, 27)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Calculator:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Location = New System.Drawing.Point(66, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(232, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(304, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 21)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Blank
        '
        Me.Blank.Controls.Add(Me.TableLayoutPanel6)
        Me.Blank.Location = New System.Drawing.Point(4, 22)
        Me.Blank.Name = "Blank"
        Me.Blank.Size = New System.Drawing.Size(364, 449)
        Me.Blank.TabIndex = 4
        Me.Blank.Text = "Blank"
        Me.Blank.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Label23, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel5, 0, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(364, 449)
        Me.TableLayoutPanel6.TabIndex = 13
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label23.Location = New System.Drawing.Point(4, 1)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(356, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Operational"
        '
        'Panel5
        '
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(4, 18)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(356, 427)
        Me.Panel5.TabIndex = 1
        '
        'DebugTP
        '
        Me.DebugTP.Controls.Add(Me.UseAltDomainChB)
        Me.DebugTP.Controls.Add(Me.Button2)
        Me.DebugTP.Controls.Add(Me.SupressC64dAtStartupChB)
        Me.DebugTP.Location = New System.Drawing.Point(4, 22)
        Me.DebugTP.Name = "DebugTP"
        Me.DebugTP.Size = New System.Drawing.Size(364, 449)
        Me.DebugTP.TabIndex = 5
        Me.DebugTP.Text = "Debug"
        Me.DebugTP.UseVisualStyleBackColor = True
        '
        'UseAltDomainChB
        '
        Me.UseAltDomainChB.AutoSize = True
        Me.UseAltDomainChB.Location = New System.Drawing.Point(3, 60)
        Me.UseAltDomainChB.Name = "UseAltDomainChB"
        Me.UseAltDomainChB.Size = New System.Drawing.Size(97, 17)
        Me.UseAltDomainChB.TabIndex = 2
        Me.UseAltDomainChB.Text = "Use Alt domain"
        Me.UseAltDomainChB.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(3, 31)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(152, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Test Color method"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SupressC64dAtStartupChB
        '
        Me.SupressC64dAtStartupChB.AutoSize = True
        Me.SupressC64dAtStartupChB.Location = New System.Drawing.Point(3, 3)
        Me.SupressC64dAtStartupChB.Name = "SupressC64dAtStartupChB"
        Me.SupressC64dAtStartupChB.Size = New System.Drawing.Size(182, 17)
        Me.SupressC64dAtStartupChB.TabIndex = 0
        Me.SupressC64dAtStartupChB.Text = "Supress C64Debugger at Startup"
        Me.SupressC64dAtStartupChB.UseVisualStyleBackColor = True
        '
        'OFD
        '
        Me.OFD.FileName = "OpenFileDialog1"
        '
        'ToolsBindingSource1
        '
        Me.ToolsBindingSource1.DataMember = "Tools"
        Me.ToolsBindingSource1.DataSource = Me.Db
        '
        'SettsHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(645, 475)
        Me.Controls.Add(Me.MainSC)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(661, 423)
        Me.Name = "SettsHelp"
        Me.Text = "C64DebugGUI Settings"
        Me.MainSC.Panel1.ResumeLayout(False)
        Me.MainSC.Panel2.ResumeLayout(False)
        CType(Me.MainSC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSC.ResumeLayout(False)
        Me.LHSTLP.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LHSLowerPN.ResumeLayout(False)
        Me.LHSTabCtrl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RHSPN.ResumeLayout(False)
        Me.RightTabControl.ResumeLayout(False)
        Me.General.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.LogLevelNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Appearance.ResumeLayout(False)
        Me.ModelSettsTLP.ResumeLayout(False)
        Me.ModelSettsTLP.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.StatusTextFG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel7.ResumeLayout(False)
        CType(Me.NotesHighlightFG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesHighlightBG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesFG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesBG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxFont, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColButtonBG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColTSHighlight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColTextBoxFG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColTextBoxBG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColMainTextFG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColMainBG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColPanelBG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColTSPanelBG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TSBgColorPB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TSImgScalingSizeNUM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Operational.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.KeydownNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ShowWindowNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetParentNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.ToolsDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Db, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlsStore.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.Blank.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.DebugTP.ResumeLayout(False)
        Me.DebugTP.PerformLayout()
        CType(Me.ToolsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
