Partial Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim lvGeneral_Misc As New System.Windows.Forms.ListViewGroup("3D06 Viewer", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lvGeneral_Authors As New System.Windows.Forms.ListViewGroup("Authors", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lvGeneral_Legal As New System.Windows.Forms.ListViewGroup("Legalese", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lvGeneral_Links As New System.Windows.Forms.ListViewGroup("Helpful Links", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lvGeneral_Thanks As New System.Windows.Forms.ListViewGroup("Huge Thanks To", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lvGeneral_Not As New System.Windows.Forms.ListViewGroup("Not Liable For", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lvLevel_ID As String() = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151821)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font(ResourceStrings.vc(2145151674), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151647)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item0 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151629)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item1 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151719)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item2 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151703)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item3 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151686)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item4 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151527)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item5 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151516)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item6 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151604)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item7 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151596)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item8 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151553)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item9 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151416)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item10 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151365)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item11 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151459)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item12 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151440)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item13 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151283)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item14 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151253)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item15 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151350)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item16 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151339)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item17 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151321)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item18 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151158)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item19 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151138)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item20 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151134)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item21 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        lvLevel_ID = New String(3) {}
        lvLevel_ID(0) = ResourceStrings.vc(2145151113)
        lvLevel_ID(1) = ""
        lvLevel_ID(2) = ""
        lvLevel_ID(3) = ""
        Dim LvGeneral_Item22 As New System.Windows.Forms.ListViewItem(lvLevel_ID, -1)
        Me.GetMainMenu = New System.Windows.Forms.MenuStrip()
        Me.GetFileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetActionMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetOpenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMenuSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GetEditMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetUndoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMenuSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.GetHelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetAboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeparatorTwo = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItemThree = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMenuSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.GetSaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetExportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetPrintMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetContextCloseMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetContextExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetViewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemOne = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemFive = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeparatorOne = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItemSix = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemSeven = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeparatorFour = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItemTwo = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetModelList = New System.Windows.Forms.ListView()
        Me.GetNameColumn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GetValueColumn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.NameColumnHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GetListColumnHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GetTrayContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.GetContextOpenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetContextSaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeparatorThree = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItemFour = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetOptionsGroup = New System.Windows.Forms.GroupBox()
        Me.LabelThirteen = New System.Windows.Forms.Label()
        Me.LabelFourteen = New System.Windows.Forms.Label()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.GetTextureLabel = New System.Windows.Forms.Label()
        Me.GetFaceLabel = New System.Windows.Forms.Label()
        Me.GetNormalLabel = New System.Windows.Forms.Label()
        Me.GetSizeLabel = New System.Windows.Forms.Label()
        Me.GetVertexLabel = New System.Windows.Forms.Label()
        Me.GetTitleLabel = New System.Windows.Forms.Label()
        Me.GetStatusLabel = New System.Windows.Forms.Label()
        Me.GetInfoLabel = New System.Windows.Forms.Label()
        Me.GetPathLabel = New System.Windows.Forms.Label()
        Me.GetRenderGroup = New System.Windows.Forms.GroupBox()
        Me.LabelOne = New System.Windows.Forms.Label()
        Me.LabelTwo = New System.Windows.Forms.Label()
        Me.LabelThree = New System.Windows.Forms.Label()
        Me.LabelFour = New System.Windows.Forms.Label()
        Me.LabelFive = New System.Windows.Forms.Label()
        Me.LabelSix = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.GetWireframeCheck = New System.Windows.Forms.CheckBox()
        Me.GetShadingCheck = New System.Windows.Forms.CheckBox()
        Me.GetNormalsCheck = New System.Windows.Forms.CheckBox()
        Me.GetGridCheck = New System.Windows.Forms.CheckBox()
        Me.GetAxesCheck = New System.Windows.Forms.CheckBox()
        Me.GetBoundsCheck = New System.Windows.Forms.CheckBox()
        Me.GetZoomLabel = New System.Windows.Forms.Label()
        Me.GetPositionLabel = New System.Windows.Forms.Label()
        Me.GetRotationLabel = New System.Windows.Forms.Label()
        Me.GetScaleLabel = New System.Windows.Forms.Label()
        Me.GetAngleLabel = New System.Windows.Forms.Label()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.ModelTab = New System.Windows.Forms.TabPage()
        Me.GetOptionsGroupBox = New System.Windows.Forms.GroupBox()
        Me.GetInputTextBox = New System.Windows.Forms.TextBox()
        Me.GetRunButton = New System.Windows.Forms.Button()
        Me.TextureTab = New System.Windows.Forms.TabPage()
        Me.GetOutputGroupBox = New System.Windows.Forms.GroupBox()
        Me.GetOutputTextBox = New System.Windows.Forms.TextBox()
        Me.GetCloseButton = New System.Windows.Forms.Button()
        Me.MeshGroupBox = New System.Windows.Forms.GroupBox()
        Me.LabelFifteen = New System.Windows.Forms.Label()
        Me.LabelSixteen = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.VertexCountLabel = New System.Windows.Forms.Label()
        Me.FaceCountLabel = New System.Windows.Forms.Label()
        Me.BoundsLabel = New System.Windows.Forms.Label()
        Me.NormalsLabel = New System.Windows.Forms.Label()
        Me.UvLabel = New System.Windows.Forms.Label()
        Me.MaterialLabel = New System.Windows.Forms.Label()
        Me.LightLabel = New System.Windows.Forms.Label()
        Me.CameraLabel = New System.Windows.Forms.Label()
        Me.RotationLabel = New System.Windows.Forms.Label()
        Me.ViewGroupBox = New System.Windows.Forms.GroupBox()
        Me.LabelSeven = New System.Windows.Forms.Label()
        Me.LabelEight = New System.Windows.Forms.Label()
        Me.LabelNine = New System.Windows.Forms.Label()
        Me.LabelTen = New System.Windows.Forms.Label()
        Me.LabelEleven = New System.Windows.Forms.Label()
        Me.LabelTwelve = New System.Windows.Forms.Label()
        Me.ZoomLabel = New System.Windows.Forms.Label()
        Me.WireframeCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShadedCheckBox = New System.Windows.Forms.CheckBox()
        Me.TexturedCheckBox = New System.Windows.Forms.CheckBox()
        Me.LightingCheckBox = New System.Windows.Forms.CheckBox()
        Me.NormalsCheckBox = New System.Windows.Forms.CheckBox()
        Me.GridCheckBox = New System.Windows.Forms.CheckBox()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.ProgressLabel = New System.Windows.Forms.Label()
        Me.ErrorLabel = New System.Windows.Forms.Label()
        Me.GetSecondaryLabel = New System.Windows.Forms.Label()
        Me.GetTertiaryLabel = New System.Windows.Forms.Label()
        Me.GetMainMenu.SuspendLayout()
        Me.GetTrayContextMenu.SuspendLayout()
        Me.GetOptionsGroup.SuspendLayout()
        Me.GetRenderGroup.SuspendLayout()
        Me.MainTabs.SuspendLayout()
        Me.ModelTab.SuspendLayout()
        Me.GetOptionsGroupBox.SuspendLayout()
        Me.TextureTab.SuspendLayout()
        Me.GetOutputGroupBox.SuspendLayout()
        Me.MeshGroupBox.SuspendLayout()
        Me.ViewGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'GetMainMenu
        '
        Me.GetMainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetFileMenuItem, Me.GetExportMenuItem, Me.GetContextCloseMenuItem, Me.GetViewMenuItem})
        Me.GetMainMenu.Location = New System.Drawing.Point(0, 0)
        Me.GetMainMenu.Name = ResourceStrings.vc(2145151203)
        Me.GetMainMenu.Size = New System.Drawing.Size(552, 24)
        Me.GetMainMenu.TabIndex = 0
        Me.GetMainMenu.Text = ResourceStrings.vc(2145151203)
        '
        'GetFileMenuItem
        '
        Me.GetFileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetActionMenuItem, Me.GetOpenMenuItem, Me.GetMenuSeparator1, Me.GetEditMenuItem, Me.GetUndoMenuItem, Me.GetMenuSeparator2, Me.GetHelpMenuItem, Me.GetMenuSeparator3, Me.GetSaveMenuItem})
        Me.GetFileMenuItem.Name = "mnuFile"
        Me.GetFileMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.GetFileMenuItem.Text = "&File"
        '
        'GetActionMenuItem
        '
        Me.GetActionMenuItem.Image = CType(Resources2.ImageOpen, System.Drawing.Image)
        Me.GetActionMenuItem.Name = "mnuFile_Load"
        Me.GetActionMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.GetActionMenuItem.Text = "&Load Level"
        '
        'GetOpenMenuItem
        '
        Me.GetOpenMenuItem.Image = CType(Resources2.ImageOpen, System.Drawing.Image)
        Me.GetOpenMenuItem.Name = "mnuFile_ListRecentFiles"
        Me.GetOpenMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.GetOpenMenuItem.Text = "Recent Files"
        '
        'GetMenuSeparator1
        '
        Me.GetMenuSeparator1.Name = "mnuFile_Seperator00"
        Me.GetMenuSeparator1.Size = New System.Drawing.Size(146, 6)
        '
        'GetEditMenuItem
        '
        Me.GetEditMenuItem.Name = "mnuFile_Save"
        Me.GetEditMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.GetEditMenuItem.Text = "&Save Level"
        '
        'GetUndoMenuItem
        '
        Me.GetUndoMenuItem.Name = "mnuFile_SaveAs"
        Me.GetUndoMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.GetUndoMenuItem.Text = "&Save As..."
        '
        'GetMenuSeparator2
        '
        Me.GetMenuSeparator2.Name = "mnuFile_Seperator01"
        Me.GetMenuSeparator2.Size = New System.Drawing.Size(146, 6)
        '
        'GetHelpMenuItem
        '
        Me.GetHelpMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetAboutMenuItem, Me.GetExitMenuItem, Me.SeparatorTwo, Me.MenuItemThree})
        Me.GetHelpMenuItem.Image = CType(Resources2.ImageMenu, System.Drawing.Image)
        Me.GetHelpMenuItem.Name = "mnuFile_ProgramInformation"
        Me.GetHelpMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.GetHelpMenuItem.Text = "Program Information"
        '
        'GetAboutMenuItem
        '
        Me.GetAboutMenuItem.Name = ResourceStrings.vc(2145152972)
        Me.GetAboutMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.GetAboutMenuItem.Text = ResourceStrings.vc(2145152805)
        '
        'GetExitMenuItem
        '
        Me.GetExitMenuItem.Name = ResourceStrings.vc(2145152789)
        Me.GetExitMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.GetExitMenuItem.Text = ResourceStrings.vc(2145152782)
        '
        'SeparatorTwo
        '
        Me.SeparatorTwo.Name = ResourceStrings.vc(2145152894)
        Me.SeparatorTwo.Size = New System.Drawing.Size(171, 6)
        '
        'MenuItemThree
        '
        Me.MenuItemThree.Name = ResourceStrings.vc(2145152852)
        Me.MenuItemThree.Size = New System.Drawing.Size(174, 22)
        Me.MenuItemThree.Text = ResourceStrings.vc(2145152692)
        '
        'GetMenuSeparator3
        '
        Me.GetMenuSeparator3.Name = "ts"
        Me.GetMenuSeparator3.Size = New System.Drawing.Size(146, 6)
        '
        'GetSaveMenuItem
        '
        Me.GetSaveMenuItem.Name = "mnuFile_Exit"
        Me.GetSaveMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.GetSaveMenuItem.Text = "Exit"
        '
        'GetExportMenuItem
        '
        Me.GetExportMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.GetExportMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem, Me.GetPrintMenuItem})
        Me.GetExportMenuItem.Name = "mnuOptions"
        Me.GetExportMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.GetExportMenuItem.Text = "Options"
        Me.GetExportMenuItem.Visible = False
        '
        'FileMenuItem
        '
        Me.FileMenuItem.Name = "mnuOptions_EnabledLogging"
        Me.FileMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FileMenuItem.Text = "Enabled Logging"
        '
        'GetPrintMenuItem
        '
        Me.GetPrintMenuItem.Name = "mnuOptions_ShowProgramOutput"
        Me.GetPrintMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.GetPrintMenuItem.Text = "Show Program Output"
        '
        'GetContextCloseMenuItem
        '
        Me.GetContextCloseMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetContextExitMenuItem})
        Me.GetContextCloseMenuItem.Name = "mnuPlugins"
        Me.GetContextCloseMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.GetContextCloseMenuItem.Text = "Plugins"
        '
        'GetContextExitMenuItem
        '
        Me.GetContextExitMenuItem.Name = "mnuPlugins_ListAllPlugins"
        Me.GetContextExitMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.GetContextExitMenuItem.Text = "List All Plugins"
        '
        'GetViewMenuItem
        '
        Me.GetViewMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemOne, Me.MenuItemFive, Me.SeparatorOne, Me.MenuItemSix, Me.MenuItemSeven, Me.SeparatorFour, Me.MenuItemTwo})
        Me.GetViewMenuItem.Name = "mnuAbout"
        Me.GetViewMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.GetViewMenuItem.Text = "Help"
        '
        'MenuItemOne
        '
        Me.MenuItemOne.Name = "mnuAbout_AboutProgram"
        Me.MenuItemOne.Size = New System.Drawing.Size(195, 22)
        Me.MenuItemOne.Text = "&About Program"
        Me.MenuItemOne.ToolTipText = "Information About 3D06"
        '
        'MenuItemFive
        '
        Me.MenuItemFive.Name = "mnuUnknown"
        Me.MenuItemFive.Size = New System.Drawing.Size(195, 22)
        Me.MenuItemFive.Text = "Display Info"
        Me.MenuItemFive.ToolTipText = "Displays the Info Window"
        Me.MenuItemFive.Visible = False
        '
        'SeparatorOne
        '
        Me.SeparatorOne.Name = "ts9"
        Me.SeparatorOne.Size = New System.Drawing.Size(192, 6)
        '
        'MenuItemSix
        '
        Me.MenuItemSix.Name = ResourceStrings.vc(2145152128)
        Me.MenuItemSix.Size = New System.Drawing.Size(195, 22)
        Me.MenuItemSix.Text = ResourceStrings.vc(2145152251)
        '
        'MenuItemSeven
        '
        Me.MenuItemSeven.Name = ResourceStrings.vc(2145152208)
        Me.MenuItemSeven.Size = New System.Drawing.Size(195, 22)
        Me.MenuItemSeven.Text = ResourceStrings.vc(2145152206)
        Me.MenuItemSeven.ToolTipText = ResourceStrings.vc(2145152059)
        '
        'SeparatorFour
        '
        Me.SeparatorFour.Name = ResourceStrings.vc(2145152107)
        Me.SeparatorFour.Size = New System.Drawing.Size(192, 6)
        '
        'MenuItemTwo
        '
        Me.MenuItemTwo.Name = ResourceStrings.vc(2145152065)
        Me.MenuItemTwo.Size = New System.Drawing.Size(195, 22)
        Me.MenuItemTwo.Text = ResourceStrings.vc(2145149874)
        '
        'GetModelList
        '
        Me.GetModelList.AllowDrop = True
        Me.GetModelList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetModelList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.GetNameColumn, Me.GetValueColumn, Me.NameColumnHeader, Me.GetListColumnHeader})
        Me.GetModelList.ContextMenuStrip = Me.GetTrayContextMenu
        Me.GetModelList.FullRowSelect = True
        lvGeneral_Misc.Header = "3D06 Viewer"
        lvGeneral_Misc.Name = "ListViewGroup1"
        lvGeneral_Authors.Header = "Authors"
        lvGeneral_Authors.Name = "ListViewGroup2"
        lvGeneral_Legal.Header = "Legalese"
        lvGeneral_Legal.Name = "ListViewGroup3"
        lvGeneral_Links.Header = "Helpful Links"
        lvGeneral_Links.Name = "ListViewGroup4"
        lvGeneral_Thanks.Header = "Huge Thanks To"
        lvGeneral_Thanks.Name = "ListViewGroup5"
        lvGeneral_Not.Header = "Not Liable For"
        lvGeneral_Not.Name = "ListViewGroup6"
        Me.GetModelList.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {lvGeneral_Misc, lvGeneral_Authors, lvGeneral_Legal, lvGeneral_Links, lvGeneral_Thanks, lvGeneral_Not})
        Me.GetModelList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        LvGeneral_Item.Group = lvGeneral_Misc
        LvGeneral_Item0.Group = lvGeneral_Misc
        LvGeneral_Item1.Group = lvGeneral_Misc
        LvGeneral_Item2.Group = lvGeneral_Misc
        LvGeneral_Item3.Group = lvGeneral_Misc
        LvGeneral_Item4.Group = lvGeneral_Authors
        LvGeneral_Item5.Group = lvGeneral_Authors
        LvGeneral_Item6.Group = lvGeneral_Legal
        LvGeneral_Item7.Group = lvGeneral_Legal
        LvGeneral_Item8.Group = lvGeneral_Links
        LvGeneral_Item9.Group = lvGeneral_Links
        LvGeneral_Item10.Group = lvGeneral_Thanks
        LvGeneral_Item11.Group = lvGeneral_Thanks
        LvGeneral_Item12.Group = lvGeneral_Thanks
        LvGeneral_Item13.Group = lvGeneral_Thanks
        LvGeneral_Item14.Group = lvGeneral_Thanks
        LvGeneral_Item15.Group = lvGeneral_Thanks
        LvGeneral_Item16.Group = lvGeneral_Thanks
        LvGeneral_Item17.Group = lvGeneral_Not
        LvGeneral_Item18.Group = lvGeneral_Not
        LvGeneral_Item19.Group = lvGeneral_Not
        LvGeneral_Item20.Group = lvGeneral_Not
        LvGeneral_Item21.Group = lvGeneral_Not
        LvGeneral_Item22.Group = lvGeneral_Not
        Me.GetModelList.Items.AddRange(New System.Windows.Forms.ListViewItem() {LvGeneral_Item, LvGeneral_Item0, LvGeneral_Item1, LvGeneral_Item2, LvGeneral_Item3, LvGeneral_Item4, LvGeneral_Item5, LvGeneral_Item6, LvGeneral_Item7, LvGeneral_Item8, LvGeneral_Item9, LvGeneral_Item10, LvGeneral_Item11, LvGeneral_Item12, LvGeneral_Item13, LvGeneral_Item14, LvGeneral_Item15, LvGeneral_Item16, LvGeneral_Item17, LvGeneral_Item18, LvGeneral_Item19, LvGeneral_Item20, LvGeneral_Item21, LvGeneral_Item22})
        Me.GetModelList.Location = New System.Drawing.Point(8, 309)
        Me.GetModelList.Name = "lvLevelList"
        Me.GetModelList.ShowItemToolTips = True
        Me.GetModelList.Size = New System.Drawing.Size(536, 139)
        Me.GetModelList.TabIndex = 4
        Me.GetModelList.UseCompatibleStateImageBehavior = False
        Me.GetModelList.View = System.Windows.Forms.View.Details
        '
        'GetNameColumn
        '
        Me.GetNameColumn.Text = "ID"
        Me.GetNameColumn.Width = 135
        '
        'GetValueColumn
        '
        Me.GetValueColumn.Text = ResourceStrings.vc(2145149696)
        Me.GetValueColumn.Width = 120
        '
        'NameColumnHeader
        '
        Me.NameColumnHeader.Text = ResourceStrings.vc(2145149809)
        Me.NameColumnHeader.Width = 120
        '
        'GetListColumnHeader
        '
        Me.GetListColumnHeader.Text = "Source"
        Me.GetListColumnHeader.Width = 130
        '
        'GetTrayContextMenu
        '
        Me.GetTrayContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetContextOpenMenuItem, Me.GetContextSaveMenuItem, Me.SeparatorThree, Me.MenuItemFour})
        Me.GetTrayContextMenu.Name = "Server Context Menu"
        Me.GetTrayContextMenu.Size = New System.Drawing.Size(204, 76)
        '
        'GetContextOpenMenuItem
        '
        Me.GetContextOpenMenuItem.Image = CType(Resources2.ImageMenu, System.Drawing.Image)
        Me.GetContextOpenMenuItem.Name = "lvLevelListMenu_SelectAll"
        Me.GetContextOpenMenuItem.ShowShortcutKeys = False
        Me.GetContextOpenMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.GetContextOpenMenuItem.Text = "Rename Level"
        '
        'GetContextSaveMenuItem
        '
        Me.GetContextSaveMenuItem.Image = CType(Resources2.ImageMenu, System.Drawing.Image)
        Me.GetContextSaveMenuItem.Name = "lvLevelListMenu_SelectNone"
        Me.GetContextSaveMenuItem.ShowShortcutKeys = False
        Me.GetContextSaveMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.GetContextSaveMenuItem.Text = "Unlock For Modifying"
        '
        'SeparatorThree
        '
        Me.SeparatorThree.Name = "lvLevelListMenu_Seperator01"
        Me.SeparatorThree.Size = New System.Drawing.Size(200, 6)
        '
        'MenuItemFour
        '
        Me.MenuItemFour.Image = CType(Resources2.ImageMenu, System.Drawing.Image)
        Me.MenuItemFour.Name = "lvLevelListMenu_Refresh"
        Me.MenuItemFour.ShowShortcutKeys = False
        Me.MenuItemFour.Size = New System.Drawing.Size(203, 22)
        Me.MenuItemFour.Text = "(Re)Import from Archive"
        '
        'GetOptionsGroup
        '
        Me.GetOptionsGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetOptionsGroup.Controls.Add(Me.LabelThirteen)
        Me.GetOptionsGroup.Controls.Add(Me.LabelFourteen)
        Me.GetOptionsGroup.Controls.Add(Me.SubtitleLabel)
        Me.GetOptionsGroup.Controls.Add(Me.GetTextureLabel)
        Me.GetOptionsGroup.Controls.Add(Me.GetFaceLabel)
        Me.GetOptionsGroup.Controls.Add(Me.GetNormalLabel)
        Me.GetOptionsGroup.Controls.Add(Me.GetSizeLabel)
        Me.GetOptionsGroup.Controls.Add(Me.GetVertexLabel)
        Me.GetOptionsGroup.Controls.Add(Me.GetTitleLabel)
        Me.GetOptionsGroup.Controls.Add(Me.GetStatusLabel)
        Me.GetOptionsGroup.Controls.Add(Me.GetInfoLabel)
        Me.GetOptionsGroup.Controls.Add(Me.GetPathLabel)
        Me.GetOptionsGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionsGroup.Location = New System.Drawing.Point(3, 47)
        Me.GetOptionsGroup.Name = "grpLevelProperties"
        Me.GetOptionsGroup.Size = New System.Drawing.Size(519, 100)
        Me.GetOptionsGroup.TabIndex = 2
        Me.GetOptionsGroup.TabStop = False
        Me.GetOptionsGroup.Text = "Basic Level Properties"
        '
        'LabelThirteen
        '
        Me.LabelThirteen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelThirteen.AutoEllipsis = True
        Me.LabelThirteen.Location = New System.Drawing.Point(123, 16)
        Me.LabelThirteen.Name = "lblLevelProperties_Type"
        Me.LabelThirteen.Size = New System.Drawing.Size(390, 13)
        Me.LabelThirteen.TabIndex = 14
        Me.LabelThirteen.Text = "Data"
        '
        'LabelFourteen
        '
        Me.LabelFourteen.AutoSize = True
        Me.LabelFourteen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFourteen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelFourteen.Location = New System.Drawing.Point(6, 16)
        Me.LabelFourteen.Name = "lblLevelProperties_Version"
        Me.LabelFourteen.Size = New System.Drawing.Size(84, 13)
        Me.LabelFourteen.TabIndex = 13
        Me.LabelFourteen.Text = "Data Resource: "
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SubtitleLabel.AutoEllipsis = True
        Me.SubtitleLabel.Location = New System.Drawing.Point(123, 81)
        Me.SubtitleLabel.Name = "lblLevelProperties_ItemCount3"
        Me.SubtitleLabel.Size = New System.Drawing.Size(390, 13)
        Me.SubtitleLabel.TabIndex = 12
        Me.SubtitleLabel.Text = "0 Items"
        '
        'GetTextureLabel
        '
        Me.GetTextureLabel.AutoSize = True
        Me.GetTextureLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetTextureLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetTextureLabel.Location = New System.Drawing.Point(6, 81)
        Me.GetTextureLabel.Name = "lblLevelProperties_Revision"
        Me.GetTextureLabel.Size = New System.Drawing.Size(116, 13)
        Me.GetTextureLabel.TabIndex = 11
        Me.GetTextureLabel.Text = "Complete Item Count:"
        '
        'GetFaceLabel
        '
        Me.GetFaceLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetFaceLabel.AutoEllipsis = True
        Me.GetFaceLabel.Location = New System.Drawing.Point(123, 55)
        Me.GetFaceLabel.Name = "lblLevelProperties_Filesize"
        Me.GetFaceLabel.Size = New System.Drawing.Size(390, 13)
        Me.GetFaceLabel.TabIndex = 10
        Me.GetFaceLabel.Text = "File Size / 1MB"
        '
        'GetNormalLabel
        '
        Me.GetNormalLabel.AutoSize = True
        Me.GetNormalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNormalLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetNormalLabel.Location = New System.Drawing.Point(6, 55)
        Me.GetNormalLabel.Name = "lblLevelProperties_Filetype"
        Me.GetNormalLabel.Size = New System.Drawing.Size(103, 13)
        Me.GetNormalLabel.TabIndex = 9
        Me.GetNormalLabel.Text = "Resource Size:"
        '
        'GetSizeLabel
        '
        Me.GetSizeLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetSizeLabel.AutoEllipsis = True
        Me.GetSizeLabel.Location = New System.Drawing.Point(123, 68)
        Me.GetSizeLabel.Name = "lblLevelProperties_FullPath"
        Me.GetSizeLabel.Size = New System.Drawing.Size(390, 13)
        Me.GetSizeLabel.TabIndex = 8
        Me.GetSizeLabel.Text = "c:1\folder1\file.pcf\folder2\example.container.example"
        '
        'GetVertexLabel
        '
        Me.GetVertexLabel.AutoSize = True
        Me.GetVertexLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetVertexLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetVertexLabel.Location = New System.Drawing.Point(6, 68)
        Me.GetVertexLabel.Name = "lblLevelProperties_Filename"
        Me.GetVertexLabel.Size = New System.Drawing.Size(112, 13)
        Me.GetVertexLabel.TabIndex = 7
        Me.GetVertexLabel.Text = "Compression Type:"
        '
        'GetTitleLabel
        '
        Me.GetTitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetTitleLabel.AutoEllipsis = True
        Me.GetTitleLabel.Location = New System.Drawing.Point(123, 29)
        Me.GetTitleLabel.Name = "lblLevelProperties_Checksum"
        Me.GetTitleLabel.Size = New System.Drawing.Size(390, 13)
        Me.GetTitleLabel.TabIndex = 6
        Me.GetTitleLabel.Text = "This File was modded. It should be downloaded on the StarFLoader Platform."
        '
        'GetStatusLabel
        '
        Me.GetStatusLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetStatusLabel.AutoEllipsis = True
        Me.GetStatusLabel.Location = New System.Drawing.Point(123, 42)
        Me.GetStatusLabel.Name = "lblLevelProperties_Timestamp"
        Me.GetStatusLabel.Size = New System.Drawing.Size(390, 13)
        Me.GetStatusLabel.TabIndex = 5
        Me.GetStatusLabel.Text = "Sunday, November 21, 2010 ~ 8:00 EST"
        '
        'GetInfoLabel
        '
        Me.GetInfoLabel.AutoSize = True
        Me.GetInfoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetInfoLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetInfoLabel.Location = New System.Drawing.Point(6, 29)
        Me.GetInfoLabel.Name = "lblLevelProperties_ItemCount1"
        Me.GetInfoLabel.Size = New System.Drawing.Size(59, 13)
        Me.GetInfoLabel.TabIndex = 4
        Me.GetInfoLabel.Text = "Checksum:"
        '
        'GetPathLabel
        '
        Me.GetPathLabel.AutoSize = True
        Me.GetPathLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetPathLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetPathLabel.Location = New System.Drawing.Point(6, 42)
        Me.GetPathLabel.Name = "lblLevelProperties_ItemCount2"
        Me.GetPathLabel.Size = New System.Drawing.Size(66, 13)
        Me.GetPathLabel.TabIndex = 3
        Me.GetPathLabel.Text = "Edit Date:"
        '
        'GetRenderGroup
        '
        Me.GetRenderGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetRenderGroup.Controls.Add(Me.LabelOne)
        Me.GetRenderGroup.Controls.Add(Me.LabelTwo)
        Me.GetRenderGroup.Controls.Add(Me.LabelThree)
        Me.GetRenderGroup.Controls.Add(Me.LabelFour)
        Me.GetRenderGroup.Controls.Add(Me.LabelFive)
        Me.GetRenderGroup.Controls.Add(Me.LabelSix)
        Me.GetRenderGroup.Controls.Add(Me.TitleLabel)
        Me.GetRenderGroup.Controls.Add(Me.GetWireframeCheck)
        Me.GetRenderGroup.Controls.Add(Me.GetShadingCheck)
        Me.GetRenderGroup.Controls.Add(Me.GetNormalsCheck)
        Me.GetRenderGroup.Controls.Add(Me.GetGridCheck)
        Me.GetRenderGroup.Controls.Add(Me.GetAxesCheck)
        Me.GetRenderGroup.Controls.Add(Me.GetBoundsCheck)
        Me.GetRenderGroup.Controls.Add(Me.GetZoomLabel)
        Me.GetRenderGroup.Controls.Add(Me.GetPositionLabel)
        Me.GetRenderGroup.Controls.Add(Me.GetRotationLabel)
        Me.GetRenderGroup.Controls.Add(Me.GetScaleLabel)
        Me.GetRenderGroup.Controls.Add(Me.GetAngleLabel)
        Me.GetRenderGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetRenderGroup.Location = New System.Drawing.Point(3, 148)
        Me.GetRenderGroup.Name = "grpLevelQueue"
        Me.GetRenderGroup.Size = New System.Drawing.Size(519, 101)
        Me.GetRenderGroup.TabIndex = 3
        Me.GetRenderGroup.TabStop = False
        Me.GetRenderGroup.Text = "Level Options"
        '
        'LabelOne
        '
        Me.LabelOne.AutoSize = True
        Me.LabelOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOne.Location = New System.Drawing.Point(6, 81)
        Me.LabelOne.Name = "lblLevelQueue_Level21"
        Me.LabelOne.Size = New System.Drawing.Size(103, 13)
        Me.LabelOne.TabIndex = 25
        Me.LabelOne.Text = "Top Level Item:"
        '
        'LabelTwo
        '
        Me.LabelTwo.AutoSize = True
        Me.LabelTwo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTwo.Location = New System.Drawing.Point(6, 68)
        Me.LabelTwo.Name = "lblLevelQueue_Level31"
        Me.LabelTwo.Size = New System.Drawing.Size(63, 13)
        Me.LabelTwo.TabIndex = 24
        Me.LabelTwo.Text = "Source file:"
        '
        'LabelThree
        '
        Me.LabelThree.AutoSize = True
        Me.LabelThree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelThree.Location = New System.Drawing.Point(6, 55)
        Me.LabelThree.Name = "lblLevelQueue_Level32"
        Me.LabelThree.Size = New System.Drawing.Size(63, 13)
        Me.LabelThree.TabIndex = 23
        Me.LabelThree.Text = "Target file:"
        '
        'LabelFour
        '
        Me.LabelFour.AutoSize = True
        Me.LabelFour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFour.Location = New System.Drawing.Point(6, 42)
        Me.LabelFour.Name = "lblLevelQueue_Level41"
        Me.LabelFour.Size = New System.Drawing.Size(104, 13)
        Me.LabelFour.TabIndex = 22
        Me.LabelFour.Text = "File Access Level:"
        '
        'LabelFive
        '
        Me.LabelFive.AutoSize = True
        Me.LabelFive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFive.Location = New System.Drawing.Point(6, 29)
        Me.LabelFive.Name = "lblLevelQueue_Level42"
        Me.LabelFive.Size = New System.Drawing.Size(82, 13)
        Me.LabelFive.TabIndex = 21
        Me.LabelFive.Text = "Compression:"
        '
        'LabelSix
        '
        Me.LabelSix.AutoSize = True
        Me.LabelSix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSix.Location = New System.Drawing.Point(6, 16)
        Me.LabelSix.Name = "lblLevelQueue_Level43"
        Me.LabelSix.Size = New System.Drawing.Size(70, 13)
        Me.LabelSix.TabIndex = 20
        Me.LabelSix.Text = "Description:"
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(123, 81)
        Me.TitleLabel.Name = "lblLevelQueue_AllLevels"
        Me.TitleLabel.Size = New System.Drawing.Size(160, 13)
        Me.TitleLabel.TabIndex = 19
        '
        'GetWireframeCheck
        '
        Me.GetWireframeCheck.AutoSize = True
        Me.GetWireframeCheck.Location = New System.Drawing.Point(289, 81)
        Me.GetWireframeCheck.Name = "chkLevelQueue_Level21"
        Me.GetWireframeCheck.Size = New System.Drawing.Size(153, 17)
        Me.GetWireframeCheck.TabIndex = 18
        Me.GetWireframeCheck.TabStop = False
        Me.GetWireframeCheck.Text = "Display Contents Level"
        Me.GetWireframeCheck.UseVisualStyleBackColor = True
        '
        'GetShadingCheck
        '
        Me.GetShadingCheck.AutoSize = True
        Me.GetShadingCheck.Location = New System.Drawing.Point(289, 67)
        Me.GetShadingCheck.Name = "chkLevelQueue_Level31"
        Me.GetShadingCheck.Size = New System.Drawing.Size(95, 17)
        Me.GetShadingCheck.TabIndex = 17
        Me.GetShadingCheck.TabStop = False
        Me.GetShadingCheck.Text = "Any Level Type"
        Me.GetShadingCheck.UseVisualStyleBackColor = True
        '
        'GetNormalsCheck
        '
        Me.GetNormalsCheck.AutoSize = True
        Me.GetNormalsCheck.Location = New System.Drawing.Point(289, 53)
        Me.GetNormalsCheck.Name = "chkLevelQueue_Level32"
        Me.GetNormalsCheck.Size = New System.Drawing.Size(170, 17)
        Me.GetNormalsCheck.TabIndex = 16
        Me.GetNormalsCheck.TabStop = False
        Me.GetNormalsCheck.Text = "Display All Levels in Output"
        Me.GetNormalsCheck.UseVisualStyleBackColor = True
        '
        'GetGridCheck
        '
        Me.GetGridCheck.AutoSize = True
        Me.GetGridCheck.Location = New System.Drawing.Point(289, 39)
        Me.GetGridCheck.Name = "chkLevelQueue_Level41"
        Me.GetGridCheck.Size = New System.Drawing.Size(139, 17)
        Me.GetGridCheck.TabIndex = 15
        Me.GetGridCheck.TabStop = False
        Me.GetGridCheck.Text = "Level Compression"
        Me.GetGridCheck.UseVisualStyleBackColor = True
        '
        'GetAxesCheck
        '
        Me.GetAxesCheck.AutoSize = True
        Me.GetAxesCheck.Location = New System.Drawing.Point(289, 25)
        Me.GetAxesCheck.Name = "chkLevelQueue_Level42"
        Me.GetAxesCheck.Size = New System.Drawing.Size(163, 17)
        Me.GetAxesCheck.TabIndex = 14
        Me.GetAxesCheck.TabStop = False
        Me.GetAxesCheck.Text = "Allow Level Description"
        Me.GetAxesCheck.UseVisualStyleBackColor = True
        '
        'GetBoundsCheck
        '
        Me.GetBoundsCheck.AutoSize = True
        Me.GetBoundsCheck.Location = New System.Drawing.Point(289, 11)
        Me.GetBoundsCheck.Name = "chkLevelQueue_Level43"
        Me.GetBoundsCheck.Size = New System.Drawing.Size(115, 17)
        Me.GetBoundsCheck.TabIndex = 4
        Me.GetBoundsCheck.TabStop = False
        Me.GetBoundsCheck.Text = "Level List Join"
        Me.GetBoundsCheck.UseVisualStyleBackColor = True
        '
        'GetZoomLabel
        '
        Me.GetZoomLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetZoomLabel.Location = New System.Drawing.Point(123, 68)
        Me.GetZoomLabel.Name = "lblLevelQueue_Level11"
        Me.GetZoomLabel.Size = New System.Drawing.Size(160, 13)
        Me.GetZoomLabel.TabIndex = 7
        '
        'GetPositionLabel
        '
        Me.GetPositionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetPositionLabel.Location = New System.Drawing.Point(123, 55)
        Me.GetPositionLabel.Name = "lblLevelQueue_Level12"
        Me.GetPositionLabel.Size = New System.Drawing.Size(160, 13)
        Me.GetPositionLabel.TabIndex = 6
        '
        'GetRotationLabel
        '
        Me.GetRotationLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetRotationLabel.Location = New System.Drawing.Point(123, 42)
        Me.GetRotationLabel.Name = "lblLevelQueue_Level13"
        Me.GetRotationLabel.Size = New System.Drawing.Size(160, 13)
        Me.GetRotationLabel.TabIndex = 5
        '
        'GetScaleLabel
        '
        Me.GetScaleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetScaleLabel.Location = New System.Drawing.Point(123, 29)
        Me.GetScaleLabel.Name = "lblLevelQueue_Level14"
        Me.GetScaleLabel.Size = New System.Drawing.Size(160, 13)
        Me.GetScaleLabel.TabIndex = 4
        '
        'GetAngleLabel
        '
        Me.GetAngleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetAngleLabel.Location = New System.Drawing.Point(123, 16)
        Me.GetAngleLabel.Name = "lblLevelQueue_Level01"
        Me.GetAngleLabel.Size = New System.Drawing.Size(160, 13)
        Me.GetAngleLabel.TabIndex = 3
        '
        'MainTabs
        '
        Me.MainTabs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MainTabs.Controls.Add(Me.ModelTab)
        Me.MainTabs.Controls.Add(Me.TextureTab)
        Me.MainTabs.Location = New System.Drawing.Point(8, 29)
        Me.MainTabs.Name = "TabControl"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(536, 278)
        Me.MainTabs.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MainTabs.TabIndex = 0
        '
        'ModelTab
        '
        Me.ModelTab.AllowDrop = True
        Me.ModelTab.Controls.Add(Me.GetOptionsGroupBox)
        Me.ModelTab.Controls.Add(Me.GetOptionsGroup)
        Me.ModelTab.Controls.Add(Me.GetRenderGroup)
        Me.ModelTab.Location = New System.Drawing.Point(4, 22)
        Me.ModelTab.Name = "tabOpenSaveLevel"
        Me.ModelTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ModelTab.Size = New System.Drawing.Size(528, 252)
        Me.ModelTab.TabIndex = 0
        Me.ModelTab.Text = ResourceStrings.vc(2145149696)
        Me.ModelTab.UseVisualStyleBackColor = True
        '
        'GetOptionsGroupBox
        '
        Me.GetOptionsGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetOptionsGroupBox.Controls.Add(Me.GetInputTextBox)
        Me.GetOptionsGroupBox.Controls.Add(Me.GetRunButton)
        Me.GetOptionsGroupBox.Location = New System.Drawing.Point(3, 2)
        Me.GetOptionsGroupBox.Name = "grpLevelSavePath"
        Me.GetOptionsGroupBox.Size = New System.Drawing.Size(519, 44)
        Me.GetOptionsGroupBox.TabIndex = 1
        Me.GetOptionsGroupBox.TabStop = False
        Me.GetOptionsGroupBox.Text = "Other Options"
        '
        'GetInputTextBox
        '
        Me.GetInputTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetInputTextBox.Location = New System.Drawing.Point(30, 17)
        Me.GetInputTextBox.Name = "txtLevelSavePath"
        Me.GetInputTextBox.ReadOnly = True
        Me.GetInputTextBox.Size = New System.Drawing.Size(483, 20)
        Me.GetInputTextBox.TabIndex = 3
        '
        'GetRunButton
        '
        Me.GetRunButton.Image = CType(Resources2.ImageOpen, System.Drawing.Image)
        Me.GetRunButton.Location = New System.Drawing.Point(4, 15)
        Me.GetRunButton.Name = "cmdLevelSavebrowse"
        Me.GetRunButton.Size = New System.Drawing.Size(24, 24)
        Me.GetRunButton.TabIndex = 2
        Me.GetRunButton.UseVisualStyleBackColor = True
        '
        'TextureTab
        '
        Me.TextureTab.AllowDrop = True
        Me.TextureTab.Controls.Add(Me.GetOutputGroupBox)
        Me.TextureTab.Controls.Add(Me.MeshGroupBox)
        Me.TextureTab.Controls.Add(Me.ViewGroupBox)
        Me.TextureTab.Location = New System.Drawing.Point(4, 22)
        Me.TextureTab.Name = "tabOpenSaveModel"
        Me.TextureTab.Padding = New System.Windows.Forms.Padding(3)
        Me.TextureTab.Size = New System.Drawing.Size(528, 252)
        Me.TextureTab.TabIndex = 1
        Me.TextureTab.Text = ResourceStrings.vc(2145149809)
        Me.TextureTab.UseVisualStyleBackColor = True
        '
        'GetOutputGroupBox
        '
        Me.GetOutputGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetOutputGroupBox.Controls.Add(Me.GetOutputTextBox)
        Me.GetOutputGroupBox.Controls.Add(Me.GetCloseButton)
        Me.GetOutputGroupBox.Location = New System.Drawing.Point(3, 2)
        Me.GetOutputGroupBox.Name = "grpModelSavePath"
        Me.GetOutputGroupBox.Size = New System.Drawing.Size(519, 44)
        Me.GetOutputGroupBox.TabIndex = 1
        Me.GetOutputGroupBox.TabStop = False
        Me.GetOutputGroupBox.Text = "Other Options"
        '
        'GetOutputTextBox
        '
        Me.GetOutputTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetOutputTextBox.Location = New System.Drawing.Point(30, 17)
        Me.GetOutputTextBox.Name = "txtModelSavePath"
        Me.GetOutputTextBox.ReadOnly = True
        Me.GetOutputTextBox.Size = New System.Drawing.Size(483, 20)
        Me.GetOutputTextBox.TabIndex = 3
        '
        'GetCloseButton
        '
        Me.GetCloseButton.Image = CType(Resources2.ImageOpen, System.Drawing.Image)
        Me.GetCloseButton.Location = New System.Drawing.Point(4, 15)
        Me.GetCloseButton.Name = "cmdModelSaveBrowse"
        Me.GetCloseButton.Size = New System.Drawing.Size(24, 24)
        Me.GetCloseButton.TabIndex = 2
        Me.GetCloseButton.UseVisualStyleBackColor = True
        '
        'MeshGroupBox
        '
        Me.MeshGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MeshGroupBox.Controls.Add(Me.LabelFifteen)
        Me.MeshGroupBox.Controls.Add(Me.LabelSixteen)
        Me.MeshGroupBox.Controls.Add(Me.StatusLabel)
        Me.MeshGroupBox.Controls.Add(Me.VertexCountLabel)
        Me.MeshGroupBox.Controls.Add(Me.FaceCountLabel)
        Me.MeshGroupBox.Controls.Add(Me.BoundsLabel)
        Me.MeshGroupBox.Controls.Add(Me.NormalsLabel)
        Me.MeshGroupBox.Controls.Add(Me.UvLabel)
        Me.MeshGroupBox.Controls.Add(Me.MaterialLabel)
        Me.MeshGroupBox.Controls.Add(Me.LightLabel)
        Me.MeshGroupBox.Controls.Add(Me.CameraLabel)
        Me.MeshGroupBox.Controls.Add(Me.RotationLabel)
        Me.MeshGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeshGroupBox.Location = New System.Drawing.Point(3, 47)
        Me.MeshGroupBox.Name = "grpGeneral"
        Me.MeshGroupBox.Size = New System.Drawing.Size(519, 100)
        Me.MeshGroupBox.TabIndex = 4
        Me.MeshGroupBox.TabStop = False
        Me.MeshGroupBox.Text = "Basic Level Properties"
        '
        'LabelFifteen
        '
        Me.LabelFifteen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFifteen.AutoEllipsis = True
        Me.LabelFifteen.Location = New System.Drawing.Point(123, 16)
        Me.LabelFifteen.Name = "TextBox1"
        Me.LabelFifteen.Size = New System.Drawing.Size(390, 13)
        Me.LabelFifteen.TabIndex = 16
        Me.LabelFifteen.Text = "Data"
        '
        'LabelSixteen
        '
        Me.LabelSixteen.AutoSize = True
        Me.LabelSixteen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSixteen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSixteen.Location = New System.Drawing.Point(6, 16)
        Me.LabelSixteen.Name = "lblGeneral7"
        Me.LabelSixteen.Size = New System.Drawing.Size(84, 13)
        Me.LabelSixteen.TabIndex = 15
        Me.LabelSixteen.Text = "Data Resource: "
        '
        'StatusLabel
        '
        Me.StatusLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusLabel.AutoEllipsis = True
        Me.StatusLabel.Location = New System.Drawing.Point(123, 81)
        Me.StatusLabel.Name = "lblGeneral6b"
        Me.StatusLabel.Size = New System.Drawing.Size(390, 13)
        Me.StatusLabel.TabIndex = 12
        Me.StatusLabel.Text = "0 Items"
        '
        'VertexCountLabel
        '
        Me.VertexCountLabel.AutoSize = True
        Me.VertexCountLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VertexCountLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VertexCountLabel.Location = New System.Drawing.Point(6, 81)
        Me.VertexCountLabel.Name = "lblGeneral6"
        Me.VertexCountLabel.Size = New System.Drawing.Size(116, 13)
        Me.VertexCountLabel.TabIndex = 11
        Me.VertexCountLabel.Text = "Complete Item Count:"
        '
        'FaceCountLabel
        '
        Me.FaceCountLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FaceCountLabel.AutoEllipsis = True
        Me.FaceCountLabel.Location = New System.Drawing.Point(123, 55)
        Me.FaceCountLabel.Name = "lblGeneral4b"
        Me.FaceCountLabel.Size = New System.Drawing.Size(390, 13)
        Me.FaceCountLabel.TabIndex = 10
        Me.FaceCountLabel.Text = "File Size / 1MB"
        '
        'BoundsLabel
        '
        Me.BoundsLabel.AutoSize = True
        Me.BoundsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoundsLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BoundsLabel.Location = New System.Drawing.Point(6, 55)
        Me.BoundsLabel.Name = "lblGeneral8b"
        Me.BoundsLabel.Size = New System.Drawing.Size(103, 13)
        Me.BoundsLabel.TabIndex = 9
        Me.BoundsLabel.Text = "Resource Size:"
        '
        'NormalsLabel
        '
        Me.NormalsLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NormalsLabel.AutoEllipsis = True
        Me.NormalsLabel.Location = New System.Drawing.Point(123, 68)
        Me.NormalsLabel.Name = "lblGeneral5b"
        Me.NormalsLabel.Size = New System.Drawing.Size(390, 13)
        Me.NormalsLabel.TabIndex = 8
        Me.NormalsLabel.Text = "c:1\folder1\file.pcf\folder2\example.container.example"
        '
        'UvLabel
        '
        Me.UvLabel.AutoSize = True
        Me.UvLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UvLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UvLabel.Location = New System.Drawing.Point(6, 68)
        Me.UvLabel.Name = "lblGeneral4"
        Me.UvLabel.Size = New System.Drawing.Size(112, 13)
        Me.UvLabel.TabIndex = 7
        Me.UvLabel.Text = "Compression Type:"
        '
        'MaterialLabel
        '
        Me.MaterialLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaterialLabel.AutoEllipsis = True
        Me.MaterialLabel.Location = New System.Drawing.Point(123, 29)
        Me.MaterialLabel.Name = "lblGeneral1b"
        Me.MaterialLabel.Size = New System.Drawing.Size(390, 13)
        Me.MaterialLabel.TabIndex = 6
        Me.MaterialLabel.Text = "This File was modded. It should be downloaded on the StarFLoader Platform."
        '
        'LightLabel
        '
        Me.LightLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LightLabel.AutoEllipsis = True
        Me.LightLabel.Location = New System.Drawing.Point(123, 42)
        Me.LightLabel.Name = "lblGeneral2b"
        Me.LightLabel.Size = New System.Drawing.Size(390, 13)
        Me.LightLabel.TabIndex = 5
        Me.LightLabel.Text = "Sunday, November 21, 2010 ~ 8:00 EST"
        '
        'CameraLabel
        '
        Me.CameraLabel.AutoSize = True
        Me.CameraLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CameraLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CameraLabel.Location = New System.Drawing.Point(6, 29)
        Me.CameraLabel.Name = "lblGeneral1"
        Me.CameraLabel.Size = New System.Drawing.Size(59, 13)
        Me.CameraLabel.TabIndex = 4
        Me.CameraLabel.Text = "Checksum:"
        '
        'RotationLabel
        '
        Me.RotationLabel.AutoSize = True
        Me.RotationLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotationLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RotationLabel.Location = New System.Drawing.Point(6, 42)
        Me.RotationLabel.Name = "lblGeneral3b"
        Me.RotationLabel.Size = New System.Drawing.Size(66, 13)
        Me.RotationLabel.TabIndex = 3
        Me.RotationLabel.Text = "Edit Date:"
        '
        'ViewGroupBox
        '
        Me.ViewGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ViewGroupBox.Controls.Add(Me.LabelSeven)
        Me.ViewGroupBox.Controls.Add(Me.LabelEight)
        Me.ViewGroupBox.Controls.Add(Me.LabelNine)
        Me.ViewGroupBox.Controls.Add(Me.LabelTen)
        Me.ViewGroupBox.Controls.Add(Me.LabelEleven)
        Me.ViewGroupBox.Controls.Add(Me.LabelTwelve)
        Me.ViewGroupBox.Controls.Add(Me.ZoomLabel)
        Me.ViewGroupBox.Controls.Add(Me.WireframeCheckBox)
        Me.ViewGroupBox.Controls.Add(Me.ShadedCheckBox)
        Me.ViewGroupBox.Controls.Add(Me.TexturedCheckBox)
        Me.ViewGroupBox.Controls.Add(Me.LightingCheckBox)
        Me.ViewGroupBox.Controls.Add(Me.NormalsCheckBox)
        Me.ViewGroupBox.Controls.Add(Me.GridCheckBox)
        Me.ViewGroupBox.Controls.Add(Me.HintLabel)
        Me.ViewGroupBox.Controls.Add(Me.ProgressLabel)
        Me.ViewGroupBox.Controls.Add(Me.ErrorLabel)
        Me.ViewGroupBox.Controls.Add(Me.GetSecondaryLabel)
        Me.ViewGroupBox.Controls.Add(Me.GetTertiaryLabel)
        Me.ViewGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewGroupBox.Location = New System.Drawing.Point(3, 148)
        Me.ViewGroupBox.Name = "grpDataLevel"
        Me.ViewGroupBox.Size = New System.Drawing.Size(519, 101)
        Me.ViewGroupBox.TabIndex = 5
        Me.ViewGroupBox.TabStop = False
        Me.ViewGroupBox.Text = "Level Options"
        '
        'LabelSeven
        '
        Me.LabelSeven.AutoSize = True
        Me.LabelSeven.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSeven.Location = New System.Drawing.Point(6, 81)
        Me.LabelSeven.Name = "lblDataLevel12b"
        Me.LabelSeven.Size = New System.Drawing.Size(103, 13)
        Me.LabelSeven.TabIndex = 25
        Me.LabelSeven.Text = "Top Level Item:"
        '
        'LabelEight
        '
        Me.LabelEight.AutoSize = True
        Me.LabelEight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEight.Location = New System.Drawing.Point(6, 68)
        Me.LabelEight.Name = "lblDataLevel11b"
        Me.LabelEight.Size = New System.Drawing.Size(63, 13)
        Me.LabelEight.TabIndex = 24
        Me.LabelEight.Text = "Source file:"
        '
        'LabelNine
        '
        Me.LabelNine.AutoSize = True
        Me.LabelNine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNine.Location = New System.Drawing.Point(6, 55)
        Me.LabelNine.Name = "lblDataLevel10b"
        Me.LabelNine.Size = New System.Drawing.Size(63, 13)
        Me.LabelNine.TabIndex = 23
        Me.LabelNine.Text = "Target file:"
        '
        'LabelTen
        '
        Me.LabelTen.AutoSize = True
        Me.LabelTen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTen.Location = New System.Drawing.Point(6, 42)
        Me.LabelTen.Name = "lblDataLevel9b"
        Me.LabelTen.Size = New System.Drawing.Size(104, 13)
        Me.LabelTen.TabIndex = 22
        Me.LabelTen.Text = "File Access Level:"
        '
        'LabelEleven
        '
        Me.LabelEleven.AutoSize = True
        Me.LabelEleven.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEleven.Location = New System.Drawing.Point(6, 29)
        Me.LabelEleven.Name = "lblDataLevel8b"
        Me.LabelEleven.Size = New System.Drawing.Size(82, 13)
        Me.LabelEleven.TabIndex = 21
        Me.LabelEleven.Text = "Compression:"
        '
        'LabelTwelve
        '
        Me.LabelTwelve.AutoSize = True
        Me.LabelTwelve.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTwelve.Location = New System.Drawing.Point(6, 16)
        Me.LabelTwelve.Name = "lblDataLevel7b"
        Me.LabelTwelve.Size = New System.Drawing.Size(70, 13)
        Me.LabelTwelve.TabIndex = 20
        Me.LabelTwelve.Text = "Description:"
        '
        'ZoomLabel
        '
        Me.ZoomLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoomLabel.Location = New System.Drawing.Point(123, 81)
        Me.ZoomLabel.Name = "lblDataLevel13"
        Me.ZoomLabel.Size = New System.Drawing.Size(160, 13)
        Me.ZoomLabel.TabIndex = 19
        '
        'WireframeCheckBox
        '
        Me.WireframeCheckBox.AutoSize = True
        Me.WireframeCheckBox.Location = New System.Drawing.Point(289, 81)
        Me.WireframeCheckBox.Name = "lblDataLevel12"
        Me.WireframeCheckBox.Size = New System.Drawing.Size(153, 17)
        Me.WireframeCheckBox.TabIndex = 18
        Me.WireframeCheckBox.TabStop = False
        Me.WireframeCheckBox.Text = "Display Contents Level"
        Me.WireframeCheckBox.UseVisualStyleBackColor = True
        '
        'ShadedCheckBox
        '
        Me.ShadedCheckBox.AutoSize = True
        Me.ShadedCheckBox.Location = New System.Drawing.Point(289, 67)
        Me.ShadedCheckBox.Name = "lblDataLevel11"
        Me.ShadedCheckBox.Size = New System.Drawing.Size(95, 17)
        Me.ShadedCheckBox.TabIndex = 17
        Me.ShadedCheckBox.TabStop = False
        Me.ShadedCheckBox.Text = "Any Level Type"
        Me.ShadedCheckBox.UseVisualStyleBackColor = True
        '
        'TexturedCheckBox
        '
        Me.TexturedCheckBox.AutoSize = True
        Me.TexturedCheckBox.Location = New System.Drawing.Point(289, 53)
        Me.TexturedCheckBox.Name = "lblDataLevel10"
        Me.TexturedCheckBox.Size = New System.Drawing.Size(170, 17)
        Me.TexturedCheckBox.TabIndex = 16
        Me.TexturedCheckBox.TabStop = False
        Me.TexturedCheckBox.Text = "Display All Levels in Output"
        Me.TexturedCheckBox.UseVisualStyleBackColor = True
        '
        'LightingCheckBox
        '
        Me.LightingCheckBox.AutoSize = True
        Me.LightingCheckBox.Location = New System.Drawing.Point(289, 39)
        Me.LightingCheckBox.Name = "lblDataLevel9"
        Me.LightingCheckBox.Size = New System.Drawing.Size(139, 17)
        Me.LightingCheckBox.TabIndex = 15
        Me.LightingCheckBox.TabStop = False
        Me.LightingCheckBox.Text = "Level Compression"
        Me.LightingCheckBox.UseVisualStyleBackColor = True
        '
        'NormalsCheckBox
        '
        Me.NormalsCheckBox.AutoSize = True
        Me.NormalsCheckBox.Location = New System.Drawing.Point(289, 25)
        Me.NormalsCheckBox.Name = "lblDataLevel8"
        Me.NormalsCheckBox.Size = New System.Drawing.Size(163, 17)
        Me.NormalsCheckBox.TabIndex = 14
        Me.NormalsCheckBox.TabStop = False
        Me.NormalsCheckBox.Text = "Allow Level Description"
        Me.NormalsCheckBox.UseVisualStyleBackColor = True
        '
        'GridCheckBox
        '
        Me.GridCheckBox.AutoSize = True
        Me.GridCheckBox.Location = New System.Drawing.Point(289, 11)
        Me.GridCheckBox.Name = "lblDataLevel7"
        Me.GridCheckBox.Size = New System.Drawing.Size(115, 17)
        Me.GridCheckBox.TabIndex = 4
        Me.GridCheckBox.TabStop = False
        Me.GridCheckBox.Text = "Level List Join"
        Me.GridCheckBox.UseVisualStyleBackColor = True
        '
        'HintLabel
        '
        Me.HintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HintLabel.Location = New System.Drawing.Point(123, 68)
        Me.HintLabel.Name = "chkDataLevel3"
        Me.HintLabel.Size = New System.Drawing.Size(160, 13)
        Me.HintLabel.TabIndex = 7
        '
        'ProgressLabel
        '
        Me.ProgressLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressLabel.Location = New System.Drawing.Point(123, 55)
        Me.ProgressLabel.Name = "chkDataLevel5"
        Me.ProgressLabel.Size = New System.Drawing.Size(160, 13)
        Me.ProgressLabel.TabIndex = 6
        '
        'ErrorLabel
        '
        Me.ErrorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLabel.Location = New System.Drawing.Point(123, 42)
        Me.ErrorLabel.Name = "chkDataLevel4"
        Me.ErrorLabel.Size = New System.Drawing.Size(160, 13)
        Me.ErrorLabel.TabIndex = 5
        '
        'GetSecondaryLabel
        '
        Me.GetSecondaryLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSecondaryLabel.Location = New System.Drawing.Point(123, 29)
        Me.GetSecondaryLabel.Name = "chkDataLevel2"
        Me.GetSecondaryLabel.Size = New System.Drawing.Size(160, 13)
        Me.GetSecondaryLabel.TabIndex = 4
        '
        'GetTertiaryLabel
        '
        Me.GetTertiaryLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetTertiaryLabel.Location = New System.Drawing.Point(123, 16)
        Me.GetTertiaryLabel.Name = "chkDataLevel1"
        Me.GetTertiaryLabel.Size = New System.Drawing.Size(160, 13)
        Me.GetTertiaryLabel.TabIndex = 3
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 455)
        Me.Controls.Add(Me.MainTabs)
        Me.Controls.Add(Me.GetModelList)
        Me.Controls.Add(Me.GetMainMenu)
        Me.MainMenuStrip = Me.GetMainMenu
        Me.MinimumSize = New System.Drawing.Size(560, 493)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "untitled* - 3D06 HR386 Viewer"
        Me.GetMainMenu.ResumeLayout(False)
        Me.GetMainMenu.PerformLayout()
        Me.GetTrayContextMenu.ResumeLayout(False)
        Me.GetOptionsGroup.ResumeLayout(False)
        Me.GetOptionsGroup.PerformLayout()
        Me.GetRenderGroup.ResumeLayout(False)
        Me.GetRenderGroup.PerformLayout()
        Me.MainTabs.ResumeLayout(False)
        Me.ModelTab.ResumeLayout(False)
        Me.GetOptionsGroupBox.ResumeLayout(False)
        Me.GetOptionsGroupBox.PerformLayout()
        Me.TextureTab.ResumeLayout(False)
        Me.GetOutputGroupBox.ResumeLayout(False)
        Me.GetOutputGroupBox.PerformLayout()
        Me.MeshGroupBox.ResumeLayout(False)
        Me.MeshGroupBox.PerformLayout()
        Me.ViewGroupBox.ResumeLayout(False)
        Me.ViewGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

#End Region

End Class
