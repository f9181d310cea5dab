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
        Me.menuStrip = New System.Windows.Forms.MenuStrip()
        Me.fileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.openResultAMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.openResultBMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.closeResultAMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.closeResultBMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.exportMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.exportResultAMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.exportResultBMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.separator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.exportResultComparisonMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.exitMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.testMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.mainWindowSizeMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.listViewColumnSizesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.optionsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.helpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.documentationMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.onlineDocumentationMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.checkUpdateMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.feedbackMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.separator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.aboutMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.resultsList = New System.Windows.Forms.ListView()
        Me.columnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.exportResultsContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.contextExportResultAMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.contextExportResultBMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.separator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.contextExportResultComparisonMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.motherboardALabel = New System.Windows.Forms.Label()
        Me.motherboardTitleLabel = New System.Windows.Forms.Label()
        Me.processCountALabel = New System.Windows.Forms.Label()
        Me.processCountTitleLabel = New System.Windows.Forms.Label()
        Me.memoryALabel = New System.Windows.Forms.Label()
        Me.memoryTitleLabel = New System.Windows.Forms.Label()
        Me.operatingSystemALabel = New System.Windows.Forms.Label()
        Me.operatingSystemTitleLabel = New System.Windows.Forms.Label()
        Me.videoCardALabel = New System.Windows.Forms.Label()
        Me.processorALabel = New System.Windows.Forms.Label()
        Me.videoCardTitleLabel = New System.Windows.Forms.Label()
        Me.processorTitleLabel = New System.Windows.Forms.Label()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.fixedFramerateTitleLabel = New System.Windows.Forms.Label()
        Me.psProfileTitleLabel = New System.Windows.Forms.Label()
        Me.vsProfileTitleLabel = New System.Windows.Forms.Label()
        Me.textureFilteringTitleLabel = New System.Windows.Forms.Label()
        Me.antiAliasingTitleLabel = New System.Windows.Forms.Label()
        Me.resolutionTitleLabel = New System.Windows.Forms.Label()
        Me.fixedFramerateALabel = New System.Windows.Forms.Label()
        Me.forceSoftwareFPFilteringACheckBox = New System.Windows.Forms.CheckBox()
        Me.colorMipmapsACheckBox = New System.Windows.Forms.CheckBox()
        Me.forceSoftwareVertexShaderACheckBox = New System.Windows.Forms.CheckBox()
        Me.disablePostProcessingACheckBox = New System.Windows.Forms.CheckBox()
        Me.disableHWShadowMappingACheckBox = New System.Windows.Forms.CheckBox()
        Me.forceFullPrecisionACheckBox = New System.Windows.Forms.CheckBox()
        Me.psProfileALabel = New System.Windows.Forms.Label()
        Me.vsProfileALabel = New System.Windows.Forms.Label()
        Me.textureFilteringALabel = New System.Windows.Forms.Label()
        Me.antiAliasingALabel = New System.Windows.Forms.Label()
        Me.resolutionALabel = New System.Windows.Forms.Label()
        Me.tabControl = New System.Windows.Forms.TabControl()
        Me.tabPage1 = New System.Windows.Forms.TabPage()
        Me.groupBox5 = New System.Windows.Forms.GroupBox()
        Me.resultFileATextBox = New System.Windows.Forms.TextBox()
        Me.openResultAButton = New System.Windows.Forms.Button()
        Me.tabPage2 = New System.Windows.Forms.TabPage()
        Me.groupBox6 = New System.Windows.Forms.GroupBox()
        Me.resultFileBTextBox = New System.Windows.Forms.TextBox()
        Me.openResultBButton = New System.Windows.Forms.Button()
        Me.groupBox3 = New System.Windows.Forms.GroupBox()
        Me.motherboardBLabel = New System.Windows.Forms.Label()
        Me.label11 = New System.Windows.Forms.Label()
        Me.processCountBLabel = New System.Windows.Forms.Label()
        Me.label6 = New System.Windows.Forms.Label()
        Me.memoryBLabel = New System.Windows.Forms.Label()
        Me.label8 = New System.Windows.Forms.Label()
        Me.operatingSystemBLabel = New System.Windows.Forms.Label()
        Me.label10 = New System.Windows.Forms.Label()
        Me.videoCardBLabel = New System.Windows.Forms.Label()
        Me.processorBLabel = New System.Windows.Forms.Label()
        Me.label13 = New System.Windows.Forms.Label()
        Me.label14 = New System.Windows.Forms.Label()
        Me.groupBox4 = New System.Windows.Forms.GroupBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.label7 = New System.Windows.Forms.Label()
        Me.fixedFramerateBLabel = New System.Windows.Forms.Label()
        Me.forceSoftwareFPFilteringBCheckBox = New System.Windows.Forms.CheckBox()
        Me.colorMipmapsBCheckBox = New System.Windows.Forms.CheckBox()
        Me.forceSoftwareVertexShaderBCheckBox = New System.Windows.Forms.CheckBox()
        Me.disablePostProcessingBCheckBox = New System.Windows.Forms.CheckBox()
        Me.disableHWShadowMappingBCheckBox = New System.Windows.Forms.CheckBox()
        Me.forceFullPrecisionBCheckBox = New System.Windows.Forms.CheckBox()
        Me.psProfileBLabel = New System.Windows.Forms.Label()
        Me.vsProfileBLabel = New System.Windows.Forms.Label()
        Me.textureFilteringBLabel = New System.Windows.Forms.Label()
        Me.antiAliasingBLabel = New System.Windows.Forms.Label()
        Me.resolutionBLabel = New System.Windows.Forms.Label()
        Me.menuStrip.SuspendLayout()
        Me.exportResultsContextMenu.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        Me.tabControl.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        Me.groupBox5.SuspendLayout()
        Me.tabPage2.SuspendLayout()
        Me.groupBox6.SuspendLayout()
        Me.groupBox3.SuspendLayout()
        Me.groupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'menuStrip
        '
        Me.menuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fileMenu, Me.testMenu, Me.toolsMenu, Me.helpMenu})
        Me.menuStrip.Location = New System.Drawing.Point(0, 0)
        Me.menuStrip.Name = ResourceStrings.vc(2145151203)
        Me.menuStrip.Size = New System.Drawing.Size(552, 24)
        Me.menuStrip.TabIndex = 0
        Me.menuStrip.Text = ResourceStrings.vc(2145151203)
        '
        'fileMenu
        '
        Me.fileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.openResultAMenu, Me.openResultBMenu, Me.separator1, Me.closeResultAMenu, Me.closeResultBMenu, Me.separator2, Me.exportMenu, Me.separator3, Me.exitMenu})
        Me.fileMenu.Name = "mnuFile"
        Me.fileMenu.Size = New System.Drawing.Size(37, 20)
        Me.fileMenu.Text = "&File"
        '
        'openResultAMenu
        '
        Me.openResultAMenu.Image = My.Resources.ImageOpen
        Me.openResultAMenu.Name = "mnuFile_Load"
        Me.openResultAMenu.Size = New System.Drawing.Size(149, 22)
        Me.openResultAMenu.Text = "&Load Level"
        '
        'openResultBMenu
        '
        Me.openResultBMenu.Image = My.Resources.ImageOpen
        Me.openResultBMenu.Name = "mnuFile_ListRecentFiles"
        Me.openResultBMenu.Size = New System.Drawing.Size(149, 22)
        Me.openResultBMenu.Text = "Recent Files"
        '
        'separator1
        '
        Me.separator1.Name = "mnuFile_Seperator00"
        Me.separator1.Size = New System.Drawing.Size(146, 6)
        '
        'closeResultAMenu
        '
        Me.closeResultAMenu.Name = "mnuFile_Save"
        Me.closeResultAMenu.Size = New System.Drawing.Size(149, 22)
        Me.closeResultAMenu.Text = "&Save Level"
        '
        'closeResultBMenu
        '
        Me.closeResultBMenu.Name = "mnuFile_SaveAs"
        Me.closeResultBMenu.Size = New System.Drawing.Size(149, 22)
        Me.closeResultBMenu.Text = "&Save As..."
        '
        'separator2
        '
        Me.separator2.Name = "mnuFile_Seperator01"
        Me.separator2.Size = New System.Drawing.Size(146, 6)
        '
        'exportMenu
        '
        Me.exportMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.exportResultAMenu, Me.exportResultBMenu, Me.separator5, Me.exportResultComparisonMenu})
        Me.exportMenu.Image = My.Resources.ImageMenu
        Me.exportMenu.Name = "mnuFile_ProgramInformation"
        Me.exportMenu.Size = New System.Drawing.Size(149, 22)
        Me.exportMenu.Text = "Program Information"
        '
        'exportResultAMenu
        '
        Me.exportResultAMenu.Name = ResourceStrings.vc(2145152972)
        Me.exportResultAMenu.Size = New System.Drawing.Size(174, 22)
        Me.exportResultAMenu.Text = ResourceStrings.vc(2145152805)
        '
        'exportResultBMenu
        '
        Me.exportResultBMenu.Name = ResourceStrings.vc(2145152789)
        Me.exportResultBMenu.Size = New System.Drawing.Size(174, 22)
        Me.exportResultBMenu.Text = ResourceStrings.vc(2145152782)
        '
        'separator5
        '
        Me.separator5.Name = ResourceStrings.vc(2145152894)
        Me.separator5.Size = New System.Drawing.Size(171, 6)
        '
        'exportResultComparisonMenu
        '
        Me.exportResultComparisonMenu.Name = ResourceStrings.vc(2145152852)
        Me.exportResultComparisonMenu.Size = New System.Drawing.Size(174, 22)
        Me.exportResultComparisonMenu.Text = ResourceStrings.vc(2145152692)
        '
        'separator3
        '
        Me.separator3.Name = "ts"
        Me.separator3.Size = New System.Drawing.Size(146, 6)
        '
        'exitMenu
        '
        Me.exitMenu.Name = "mnuFile_Exit"
        Me.exitMenu.Size = New System.Drawing.Size(149, 22)
        Me.exitMenu.Text = "Exit"
        '
        'testMenu
        '
        Me.testMenu.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.testMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mainWindowSizeMenu, Me.listViewColumnSizesMenu})
        Me.testMenu.Name = "mnuOptions"
        Me.testMenu.Size = New System.Drawing.Size(54, 20)
        Me.testMenu.Text = "Options"
        Me.testMenu.Visible = False
        '
        'mainWindowSizeMenu
        '
        Me.mainWindowSizeMenu.Name = "mnuOptions_EnabledLogging"
        Me.mainWindowSizeMenu.Size = New System.Drawing.Size(191, 22)
        Me.mainWindowSizeMenu.Text = "Enabled Logging"
        '
        'listViewColumnSizesMenu
        '
        Me.listViewColumnSizesMenu.Name = "mnuOptions_ShowProgramOutput"
        Me.listViewColumnSizesMenu.Size = New System.Drawing.Size(191, 22)
        Me.listViewColumnSizesMenu.Text = "Show Program Output"
        '
        'toolsMenu
        '
        Me.toolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.optionsMenu})
        Me.toolsMenu.Name = "mnuPlugins"
        Me.toolsMenu.Size = New System.Drawing.Size(48, 20)
        Me.toolsMenu.Text = "Plugins"
        '
        'optionsMenu
        '
        Me.optionsMenu.Name = "mnuPlugins_ListAllPlugins"
        Me.optionsMenu.Size = New System.Drawing.Size(116, 22)
        Me.optionsMenu.Text = "List All Plugins"
        '
        'helpMenu
        '
        Me.helpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.documentationMenu, Me.onlineDocumentationMenu, Me.separator4, Me.checkUpdateMenu, Me.feedbackMenu, Me.separator7, Me.aboutMenu})
        Me.helpMenu.Name = "mnuAbout"
        Me.helpMenu.Size = New System.Drawing.Size(44, 20)
        Me.helpMenu.Text = "Help"
        '
        'documentationMenu
        '
        Me.documentationMenu.Name = "mnuAbout_AboutProgram"
        Me.documentationMenu.Size = New System.Drawing.Size(195, 22)
        Me.documentationMenu.Text = "&About Program"
        Me.documentationMenu.ToolTipText = "Information About 3D06"
        '
        'onlineDocumentationMenu
        '
        Me.onlineDocumentationMenu.Name = "mnuUnknown"
        Me.onlineDocumentationMenu.Size = New System.Drawing.Size(195, 22)
        Me.onlineDocumentationMenu.Text = "Display Info"
        Me.onlineDocumentationMenu.ToolTipText = "Displays the Info Window"
        Me.onlineDocumentationMenu.Visible = False
        '
        'separator4
        '
        Me.separator4.Name = "ts9"
        Me.separator4.Size = New System.Drawing.Size(192, 6)
        '
        'checkUpdateMenu
        '
        Me.checkUpdateMenu.Name = ResourceStrings.vc(2145152128)
        Me.checkUpdateMenu.Size = New System.Drawing.Size(195, 22)
        Me.checkUpdateMenu.Text = ResourceStrings.vc(2145152251)
        '
        'feedbackMenu
        '
        Me.feedbackMenu.Name = ResourceStrings.vc(2145152208)
        Me.feedbackMenu.Size = New System.Drawing.Size(195, 22)
        Me.feedbackMenu.Text = ResourceStrings.vc(2145152206)
        Me.feedbackMenu.ToolTipText = ResourceStrings.vc(2145152059)
        '
        'separator7
        '
        Me.separator7.Name = ResourceStrings.vc(2145152107)
        Me.separator7.Size = New System.Drawing.Size(192, 6)
        '
        'aboutMenu
        '
        Me.aboutMenu.Name = ResourceStrings.vc(2145152065)
        Me.aboutMenu.Size = New System.Drawing.Size(195, 22)
        Me.aboutMenu.Text = ResourceStrings.vc(2145149874)
        '
        'resultsList
        '
        Me.resultsList.AllowDrop = True
        Me.resultsList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.resultsList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.columnHeader1, Me.columnHeader2, Me.columnHeader3, Me.columnHeader4})
        Me.resultsList.ContextMenuStrip = Me.exportResultsContextMenu
        Me.resultsList.FullRowSelect = True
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
        Me.resultsList.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {lvGeneral_Misc, lvGeneral_Authors, lvGeneral_Legal, lvGeneral_Links, lvGeneral_Thanks, lvGeneral_Not})
        Me.resultsList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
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
        Me.resultsList.Items.AddRange(New System.Windows.Forms.ListViewItem() {LvGeneral_Item, LvGeneral_Item0, LvGeneral_Item1, LvGeneral_Item2, LvGeneral_Item3, LvGeneral_Item4, LvGeneral_Item5, LvGeneral_Item6, LvGeneral_Item7, LvGeneral_Item8, LvGeneral_Item9, LvGeneral_Item10, LvGeneral_Item11, LvGeneral_Item12, LvGeneral_Item13, LvGeneral_Item14, LvGeneral_Item15, LvGeneral_Item16, LvGeneral_Item17, LvGeneral_Item18, LvGeneral_Item19, LvGeneral_Item20, LvGeneral_Item21, LvGeneral_Item22})
        Me.resultsList.Location = New System.Drawing.Point(8, 309)
        Me.resultsList.Name = "lvLevelList"
        Me.resultsList.ShowItemToolTips = True
        Me.resultsList.Size = New System.Drawing.Size(536, 139)
        Me.resultsList.TabIndex = 4
        Me.resultsList.UseCompatibleStateImageBehavior = False
        Me.resultsList.View = System.Windows.Forms.View.Details
        '
        'columnHeader1
        '
        Me.columnHeader1.Text = "ID"
        Me.columnHeader1.Width = 135
        '
        'columnHeader2
        '
        Me.columnHeader2.Text = ResourceStrings.vc(2145149696)
        Me.columnHeader2.Width = 120
        '
        'columnHeader3
        '
        Me.columnHeader3.Text = ResourceStrings.vc(2145149809)
        Me.columnHeader3.Width = 120
        '
        'columnHeader4
        '
        Me.columnHeader4.Text = "Source"
        Me.columnHeader4.Width = 130
        '
        'exportResultsContextMenu
        '
        Me.exportResultsContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextExportResultAMenu, Me.contextExportResultBMenu, Me.separator6, Me.contextExportResultComparisonMenu})
        Me.exportResultsContextMenu.Name = "Server Context Menu"
        Me.exportResultsContextMenu.Size = New System.Drawing.Size(204, 76)
        '
        'contextExportResultAMenu
        '
        Me.contextExportResultAMenu.Image = My.Resources.ImageMenu
        Me.contextExportResultAMenu.Name = "lvLevelListMenu_SelectAll"
        Me.contextExportResultAMenu.ShowShortcutKeys = False
        Me.contextExportResultAMenu.Size = New System.Drawing.Size(203, 22)
        Me.contextExportResultAMenu.Text = "Rename Level"
        '
        'contextExportResultBMenu
        '
        Me.contextExportResultBMenu.Image = My.Resources.ImageMenu
        Me.contextExportResultBMenu.Name = "lvLevelListMenu_SelectNone"
        Me.contextExportResultBMenu.ShowShortcutKeys = False
        Me.contextExportResultBMenu.Size = New System.Drawing.Size(203, 22)
        Me.contextExportResultBMenu.Text = "Unlock For Modifying"
        '
        'separator6
        '
        Me.separator6.Name = "lvLevelListMenu_Seperator01"
        Me.separator6.Size = New System.Drawing.Size(200, 6)
        '
        'contextExportResultComparisonMenu
        '
        Me.contextExportResultComparisonMenu.Image = My.Resources.ImageMenu
        Me.contextExportResultComparisonMenu.Name = "lvLevelListMenu_Refresh"
        Me.contextExportResultComparisonMenu.ShowShortcutKeys = False
        Me.contextExportResultComparisonMenu.Size = New System.Drawing.Size(203, 22)
        Me.contextExportResultComparisonMenu.Text = "(Re)Import from Archive"
        '
        'groupBox1
        '
        Me.groupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox1.Controls.Add(Me.motherboardALabel)
        Me.groupBox1.Controls.Add(Me.motherboardTitleLabel)
        Me.groupBox1.Controls.Add(Me.processCountALabel)
        Me.groupBox1.Controls.Add(Me.processCountTitleLabel)
        Me.groupBox1.Controls.Add(Me.memoryALabel)
        Me.groupBox1.Controls.Add(Me.memoryTitleLabel)
        Me.groupBox1.Controls.Add(Me.operatingSystemALabel)
        Me.groupBox1.Controls.Add(Me.operatingSystemTitleLabel)
        Me.groupBox1.Controls.Add(Me.videoCardALabel)
        Me.groupBox1.Controls.Add(Me.processorALabel)
        Me.groupBox1.Controls.Add(Me.videoCardTitleLabel)
        Me.groupBox1.Controls.Add(Me.processorTitleLabel)
        Me.groupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox1.Location = New System.Drawing.Point(3, 47)
        Me.groupBox1.Name = "grpLevelProperties"
        Me.groupBox1.Size = New System.Drawing.Size(519, 100)
        Me.groupBox1.TabIndex = 2
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Basic Level Properties"
        '
        'motherboardALabel
        '
        Me.motherboardALabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.motherboardALabel.AutoEllipsis = True
        Me.motherboardALabel.Location = New System.Drawing.Point(123, 16)
        Me.motherboardALabel.Name = "lblLevelProperties_Type"
        Me.motherboardALabel.Size = New System.Drawing.Size(390, 13)
        Me.motherboardALabel.TabIndex = 14
        Me.motherboardALabel.Text = "Data"
        '
        'motherboardTitleLabel
        '
        Me.motherboardTitleLabel.AutoSize = True
        Me.motherboardTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.motherboardTitleLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.motherboardTitleLabel.Location = New System.Drawing.Point(6, 16)
        Me.motherboardTitleLabel.Name = "lblLevelProperties_Version"
        Me.motherboardTitleLabel.Size = New System.Drawing.Size(84, 13)
        Me.motherboardTitleLabel.TabIndex = 13
        Me.motherboardTitleLabel.Text = "Data Resource: "
        '
        'processCountALabel
        '
        Me.processCountALabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.processCountALabel.AutoEllipsis = True
        Me.processCountALabel.Location = New System.Drawing.Point(123, 81)
        Me.processCountALabel.Name = "lblLevelProperties_ItemCount3"
        Me.processCountALabel.Size = New System.Drawing.Size(390, 13)
        Me.processCountALabel.TabIndex = 12
        Me.processCountALabel.Text = "0 Items"
        '
        'processCountTitleLabel
        '
        Me.processCountTitleLabel.AutoSize = True
        Me.processCountTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.processCountTitleLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.processCountTitleLabel.Location = New System.Drawing.Point(6, 81)
        Me.processCountTitleLabel.Name = "lblLevelProperties_Revision"
        Me.processCountTitleLabel.Size = New System.Drawing.Size(116, 13)
        Me.processCountTitleLabel.TabIndex = 11
        Me.processCountTitleLabel.Text = "Complete Item Count:"
        '
        'memoryALabel
        '
        Me.memoryALabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memoryALabel.AutoEllipsis = True
        Me.memoryALabel.Location = New System.Drawing.Point(123, 55)
        Me.memoryALabel.Name = "lblLevelProperties_Filesize"
        Me.memoryALabel.Size = New System.Drawing.Size(390, 13)
        Me.memoryALabel.TabIndex = 10
        Me.memoryALabel.Text = "File Size / 1MB"
        '
        'memoryTitleLabel
        '
        Me.memoryTitleLabel.AutoSize = True
        Me.memoryTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.memoryTitleLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.memoryTitleLabel.Location = New System.Drawing.Point(6, 55)
        Me.memoryTitleLabel.Name = "lblLevelProperties_Filetype"
        Me.memoryTitleLabel.Size = New System.Drawing.Size(103, 13)
        Me.memoryTitleLabel.TabIndex = 9
        Me.memoryTitleLabel.Text = "Resource Size:"
        '
        'operatingSystemALabel
        '
        Me.operatingSystemALabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.operatingSystemALabel.AutoEllipsis = True
        Me.operatingSystemALabel.Location = New System.Drawing.Point(123, 68)
        Me.operatingSystemALabel.Name = "lblLevelProperties_FullPath"
        Me.operatingSystemALabel.Size = New System.Drawing.Size(390, 13)
        Me.operatingSystemALabel.TabIndex = 8
        Me.operatingSystemALabel.Text = "c:1\folder1\file.pcf\folder2\example.container.example"
        '
        'operatingSystemTitleLabel
        '
        Me.operatingSystemTitleLabel.AutoSize = True
        Me.operatingSystemTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.operatingSystemTitleLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.operatingSystemTitleLabel.Location = New System.Drawing.Point(6, 68)
        Me.operatingSystemTitleLabel.Name = "lblLevelProperties_Filename"
        Me.operatingSystemTitleLabel.Size = New System.Drawing.Size(112, 13)
        Me.operatingSystemTitleLabel.TabIndex = 7
        Me.operatingSystemTitleLabel.Text = "Compression Type:"
        '
        'videoCardALabel
        '
        Me.videoCardALabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.videoCardALabel.AutoEllipsis = True
        Me.videoCardALabel.Location = New System.Drawing.Point(123, 29)
        Me.videoCardALabel.Name = "lblLevelProperties_Checksum"
        Me.videoCardALabel.Size = New System.Drawing.Size(390, 13)
        Me.videoCardALabel.TabIndex = 6
        Me.videoCardALabel.Text = "This File was modded. It should be downloaded on the StarFLoader Platform."
        '
        'processorALabel
        '
        Me.processorALabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.processorALabel.AutoEllipsis = True
        Me.processorALabel.Location = New System.Drawing.Point(123, 42)
        Me.processorALabel.Name = "lblLevelProperties_Timestamp"
        Me.processorALabel.Size = New System.Drawing.Size(390, 13)
        Me.processorALabel.TabIndex = 5
        Me.processorALabel.Text = "Sunday, November 21, 2010 ~ 8:00 EST"
        '
        'videoCardTitleLabel
        '
        Me.videoCardTitleLabel.AutoSize = True
        Me.videoCardTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.videoCardTitleLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.videoCardTitleLabel.Location = New System.Drawing.Point(6, 29)
        Me.videoCardTitleLabel.Name = "lblLevelProperties_ItemCount1"
        Me.videoCardTitleLabel.Size = New System.Drawing.Size(59, 13)
        Me.videoCardTitleLabel.TabIndex = 4
        Me.videoCardTitleLabel.Text = "Checksum:"
        '
        'processorTitleLabel
        '
        Me.processorTitleLabel.AutoSize = True
        Me.processorTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.processorTitleLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.processorTitleLabel.Location = New System.Drawing.Point(6, 42)
        Me.processorTitleLabel.Name = "lblLevelProperties_ItemCount2"
        Me.processorTitleLabel.Size = New System.Drawing.Size(66, 13)
        Me.processorTitleLabel.TabIndex = 3
        Me.processorTitleLabel.Text = "Edit Date:"
        '
        'groupBox2
        '
        Me.groupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox2.Controls.Add(Me.fixedFramerateTitleLabel)
        Me.groupBox2.Controls.Add(Me.psProfileTitleLabel)
        Me.groupBox2.Controls.Add(Me.vsProfileTitleLabel)
        Me.groupBox2.Controls.Add(Me.textureFilteringTitleLabel)
        Me.groupBox2.Controls.Add(Me.antiAliasingTitleLabel)
        Me.groupBox2.Controls.Add(Me.resolutionTitleLabel)
        Me.groupBox2.Controls.Add(Me.fixedFramerateALabel)
        Me.groupBox2.Controls.Add(Me.forceSoftwareFPFilteringACheckBox)
        Me.groupBox2.Controls.Add(Me.colorMipmapsACheckBox)
        Me.groupBox2.Controls.Add(Me.forceSoftwareVertexShaderACheckBox)
        Me.groupBox2.Controls.Add(Me.disablePostProcessingACheckBox)
        Me.groupBox2.Controls.Add(Me.disableHWShadowMappingACheckBox)
        Me.groupBox2.Controls.Add(Me.forceFullPrecisionACheckBox)
        Me.groupBox2.Controls.Add(Me.psProfileALabel)
        Me.groupBox2.Controls.Add(Me.vsProfileALabel)
        Me.groupBox2.Controls.Add(Me.textureFilteringALabel)
        Me.groupBox2.Controls.Add(Me.antiAliasingALabel)
        Me.groupBox2.Controls.Add(Me.resolutionALabel)
        Me.groupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox2.Location = New System.Drawing.Point(3, 148)
        Me.groupBox2.Name = "grpLevelQueue"
        Me.groupBox2.Size = New System.Drawing.Size(519, 101)
        Me.groupBox2.TabIndex = 3
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Level Options"
        '
        'fixedFramerateTitleLabel
        '
        Me.fixedFramerateTitleLabel.AutoSize = True
        Me.fixedFramerateTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fixedFramerateTitleLabel.Location = New System.Drawing.Point(6, 81)
        Me.fixedFramerateTitleLabel.Name = "lblLevelQueue_Level21"
        Me.fixedFramerateTitleLabel.Size = New System.Drawing.Size(103, 13)
        Me.fixedFramerateTitleLabel.TabIndex = 25
        Me.fixedFramerateTitleLabel.Text = "Top Level Item:"
        '
        'psProfileTitleLabel
        '
        Me.psProfileTitleLabel.AutoSize = True
        Me.psProfileTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.psProfileTitleLabel.Location = New System.Drawing.Point(6, 68)
        Me.psProfileTitleLabel.Name = "lblLevelQueue_Level31"
        Me.psProfileTitleLabel.Size = New System.Drawing.Size(63, 13)
        Me.psProfileTitleLabel.TabIndex = 24
        Me.psProfileTitleLabel.Text = "Source file:"
        '
        'vsProfileTitleLabel
        '
        Me.vsProfileTitleLabel.AutoSize = True
        Me.vsProfileTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vsProfileTitleLabel.Location = New System.Drawing.Point(6, 55)
        Me.vsProfileTitleLabel.Name = "lblLevelQueue_Level32"
        Me.vsProfileTitleLabel.Size = New System.Drawing.Size(63, 13)
        Me.vsProfileTitleLabel.TabIndex = 23
        Me.vsProfileTitleLabel.Text = "Target file:"
        '
        'textureFilteringTitleLabel
        '
        Me.textureFilteringTitleLabel.AutoSize = True
        Me.textureFilteringTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textureFilteringTitleLabel.Location = New System.Drawing.Point(6, 42)
        Me.textureFilteringTitleLabel.Name = "lblLevelQueue_Level41"
        Me.textureFilteringTitleLabel.Size = New System.Drawing.Size(104, 13)
        Me.textureFilteringTitleLabel.TabIndex = 22
        Me.textureFilteringTitleLabel.Text = "File Access Level:"
        '
        'antiAliasingTitleLabel
        '
        Me.antiAliasingTitleLabel.AutoSize = True
        Me.antiAliasingTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.antiAliasingTitleLabel.Location = New System.Drawing.Point(6, 29)
        Me.antiAliasingTitleLabel.Name = "lblLevelQueue_Level42"
        Me.antiAliasingTitleLabel.Size = New System.Drawing.Size(82, 13)
        Me.antiAliasingTitleLabel.TabIndex = 21
        Me.antiAliasingTitleLabel.Text = "Compression:"
        '
        'resolutionTitleLabel
        '
        Me.resolutionTitleLabel.AutoSize = True
        Me.resolutionTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resolutionTitleLabel.Location = New System.Drawing.Point(6, 16)
        Me.resolutionTitleLabel.Name = "lblLevelQueue_Level43"
        Me.resolutionTitleLabel.Size = New System.Drawing.Size(70, 13)
        Me.resolutionTitleLabel.TabIndex = 20
        Me.resolutionTitleLabel.Text = "Description:"
        '
        'fixedFramerateALabel
        '
        Me.fixedFramerateALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fixedFramerateALabel.Location = New System.Drawing.Point(123, 81)
        Me.fixedFramerateALabel.Name = "lblLevelQueue_AllLevels"
        Me.fixedFramerateALabel.Size = New System.Drawing.Size(160, 13)
        Me.fixedFramerateALabel.TabIndex = 19
        '
        'forceSoftwareFPFilteringACheckBox
        '
        Me.forceSoftwareFPFilteringACheckBox.AutoSize = True
        Me.forceSoftwareFPFilteringACheckBox.Location = New System.Drawing.Point(289, 81)
        Me.forceSoftwareFPFilteringACheckBox.Name = "chkLevelQueue_Level21"
        Me.forceSoftwareFPFilteringACheckBox.Size = New System.Drawing.Size(153, 17)
        Me.forceSoftwareFPFilteringACheckBox.TabIndex = 18
        Me.forceSoftwareFPFilteringACheckBox.TabStop = False
        Me.forceSoftwareFPFilteringACheckBox.Text = "Display Contents Level"
        Me.forceSoftwareFPFilteringACheckBox.UseVisualStyleBackColor = True
        '
        'colorMipmapsACheckBox
        '
        Me.colorMipmapsACheckBox.AutoSize = True
        Me.colorMipmapsACheckBox.Location = New System.Drawing.Point(289, 67)
        Me.colorMipmapsACheckBox.Name = "chkLevelQueue_Level31"
        Me.colorMipmapsACheckBox.Size = New System.Drawing.Size(95, 17)
        Me.colorMipmapsACheckBox.TabIndex = 17
        Me.colorMipmapsACheckBox.TabStop = False
        Me.colorMipmapsACheckBox.Text = "Any Level Type"
        Me.colorMipmapsACheckBox.UseVisualStyleBackColor = True
        '
        'forceSoftwareVertexShaderACheckBox
        '
        Me.forceSoftwareVertexShaderACheckBox.AutoSize = True
        Me.forceSoftwareVertexShaderACheckBox.Location = New System.Drawing.Point(289, 53)
        Me.forceSoftwareVertexShaderACheckBox.Name = "chkLevelQueue_Level32"
        Me.forceSoftwareVertexShaderACheckBox.Size = New System.Drawing.Size(170, 17)
        Me.forceSoftwareVertexShaderACheckBox.TabIndex = 16
        Me.forceSoftwareVertexShaderACheckBox.TabStop = False
        Me.forceSoftwareVertexShaderACheckBox.Text = "Display All Levels in Output"
        Me.forceSoftwareVertexShaderACheckBox.UseVisualStyleBackColor = True
        '
        'disablePostProcessingACheckBox
        '
        Me.disablePostProcessingACheckBox.AutoSize = True
        Me.disablePostProcessingACheckBox.Location = New System.Drawing.Point(289, 39)
        Me.disablePostProcessingACheckBox.Name = "chkLevelQueue_Level41"
        Me.disablePostProcessingACheckBox.Size = New System.Drawing.Size(139, 17)
        Me.disablePostProcessingACheckBox.TabIndex = 15
        Me.disablePostProcessingACheckBox.TabStop = False
        Me.disablePostProcessingACheckBox.Text = "Level Compression"
        Me.disablePostProcessingACheckBox.UseVisualStyleBackColor = True
        '
        'disableHWShadowMappingACheckBox
        '
        Me.disableHWShadowMappingACheckBox.AutoSize = True
        Me.disableHWShadowMappingACheckBox.Location = New System.Drawing.Point(289, 25)
        Me.disableHWShadowMappingACheckBox.Name = "chkLevelQueue_Level42"
        Me.disableHWShadowMappingACheckBox.Size = New System.Drawing.Size(163, 17)
        Me.disableHWShadowMappingACheckBox.TabIndex = 14
        Me.disableHWShadowMappingACheckBox.TabStop = False
        Me.disableHWShadowMappingACheckBox.Text = "Allow Level Description"
        Me.disableHWShadowMappingACheckBox.UseVisualStyleBackColor = True
        '
        'forceFullPrecisionACheckBox
        '
        Me.forceFullPrecisionACheckBox.AutoSize = True
        Me.forceFullPrecisionACheckBox.Location = New System.Drawing.Point(289, 11)
        Me.forceFullPrecisionACheckBox.Name = "chkLevelQueue_Level43"
        Me.forceFullPrecisionACheckBox.Size = New System.Drawing.Size(115, 17)
        Me.forceFullPrecisionACheckBox.TabIndex = 4
        Me.forceFullPrecisionACheckBox.TabStop = False
        Me.forceFullPrecisionACheckBox.Text = "Level List Join"
        Me.forceFullPrecisionACheckBox.UseVisualStyleBackColor = True
        '
        'psProfileALabel
        '
        Me.psProfileALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.psProfileALabel.Location = New System.Drawing.Point(123, 68)
        Me.psProfileALabel.Name = "lblLevelQueue_Level11"
        Me.psProfileALabel.Size = New System.Drawing.Size(160, 13)
        Me.psProfileALabel.TabIndex = 7
        '
        'vsProfileALabel
        '
        Me.vsProfileALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vsProfileALabel.Location = New System.Drawing.Point(123, 55)
        Me.vsProfileALabel.Name = "lblLevelQueue_Level12"
        Me.vsProfileALabel.Size = New System.Drawing.Size(160, 13)
        Me.vsProfileALabel.TabIndex = 6
        '
        'textureFilteringALabel
        '
        Me.textureFilteringALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textureFilteringALabel.Location = New System.Drawing.Point(123, 42)
        Me.textureFilteringALabel.Name = "lblLevelQueue_Level13"
        Me.textureFilteringALabel.Size = New System.Drawing.Size(160, 13)
        Me.textureFilteringALabel.TabIndex = 5
        '
        'antiAliasingALabel
        '
        Me.antiAliasingALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.antiAliasingALabel.Location = New System.Drawing.Point(123, 29)
        Me.antiAliasingALabel.Name = "lblLevelQueue_Level14"
        Me.antiAliasingALabel.Size = New System.Drawing.Size(160, 13)
        Me.antiAliasingALabel.TabIndex = 4
        '
        'resolutionALabel
        '
        Me.resolutionALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resolutionALabel.Location = New System.Drawing.Point(123, 16)
        Me.resolutionALabel.Name = "lblLevelQueue_Level01"
        Me.resolutionALabel.Size = New System.Drawing.Size(160, 13)
        Me.resolutionALabel.TabIndex = 3
        '
        'tabControl
        '
        Me.tabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabControl.Controls.Add(Me.tabPage1)
        Me.tabControl.Controls.Add(Me.tabPage2)
        Me.tabControl.Location = New System.Drawing.Point(8, 29)
        Me.tabControl.Name = "TabControl"
        Me.tabControl.SelectedIndex = 0
        Me.tabControl.Size = New System.Drawing.Size(536, 278)
        Me.tabControl.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabControl.TabIndex = 0
        '
        'tabPage1
        '
        Me.tabPage1.AllowDrop = True
        Me.tabPage1.Controls.Add(Me.groupBox5)
        Me.tabPage1.Controls.Add(Me.groupBox1)
        Me.tabPage1.Controls.Add(Me.groupBox2)
        Me.tabPage1.Location = New System.Drawing.Point(4, 22)
        Me.tabPage1.Name = "tabOpenSaveLevel"
        Me.tabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage1.Size = New System.Drawing.Size(528, 252)
        Me.tabPage1.TabIndex = 0
        Me.tabPage1.Text = ResourceStrings.vc(2145149696)
        Me.tabPage1.UseVisualStyleBackColor = True
        '
        'groupBox5
        '
        Me.groupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox5.Controls.Add(Me.resultFileATextBox)
        Me.groupBox5.Controls.Add(Me.openResultAButton)
        Me.groupBox5.Location = New System.Drawing.Point(3, 2)
        Me.groupBox5.Name = "grpLevelSavePath"
        Me.groupBox5.Size = New System.Drawing.Size(519, 44)
        Me.groupBox5.TabIndex = 1
        Me.groupBox5.TabStop = False
        Me.groupBox5.Text = "Other Options"
        '
        'resultFileATextBox
        '
        Me.resultFileATextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.resultFileATextBox.Location = New System.Drawing.Point(30, 17)
        Me.resultFileATextBox.Name = "txtLevelSavePath"
        Me.resultFileATextBox.ReadOnly = True
        Me.resultFileATextBox.Size = New System.Drawing.Size(483, 20)
        Me.resultFileATextBox.TabIndex = 3
        '
        'openResultAButton
        '
        Me.openResultAButton.Image = My.Resources.ImageOpen
        Me.openResultAButton.Location = New System.Drawing.Point(4, 15)
        Me.openResultAButton.Name = "cmdLevelSavebrowse"
        Me.openResultAButton.Size = New System.Drawing.Size(24, 24)
        Me.openResultAButton.TabIndex = 2
        Me.openResultAButton.UseVisualStyleBackColor = True
        '
        'tabPage2
        '
        Me.tabPage2.AllowDrop = True
        Me.tabPage2.Controls.Add(Me.groupBox6)
        Me.tabPage2.Controls.Add(Me.groupBox3)
        Me.tabPage2.Controls.Add(Me.groupBox4)
        Me.tabPage2.Location = New System.Drawing.Point(4, 22)
        Me.tabPage2.Name = "tabOpenSaveModel"
        Me.tabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage2.Size = New System.Drawing.Size(528, 252)
        Me.tabPage2.TabIndex = 1
        Me.tabPage2.Text = ResourceStrings.vc(2145149809)
        Me.tabPage2.UseVisualStyleBackColor = True
        '
        'groupBox6
        '
        Me.groupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox6.Controls.Add(Me.resultFileBTextBox)
        Me.groupBox6.Controls.Add(Me.openResultBButton)
        Me.groupBox6.Location = New System.Drawing.Point(3, 2)
        Me.groupBox6.Name = "grpModelSavePath"
        Me.groupBox6.Size = New System.Drawing.Size(519, 44)
        Me.groupBox6.TabIndex = 1
        Me.groupBox6.TabStop = False
        Me.groupBox6.Text = "Other Options"
        '
        'resultFileBTextBox
        '
        Me.resultFileBTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.resultFileBTextBox.Location = New System.Drawing.Point(30, 17)
        Me.resultFileBTextBox.Name = "txtModelSavePath"
        Me.resultFileBTextBox.ReadOnly = True
        Me.resultFileBTextBox.Size = New System.Drawing.Size(483, 20)
        Me.resultFileBTextBox.TabIndex = 3
        '
        'openResultBButton
        '
        Me.openResultBButton.Image = My.Resources.ImageOpen
        Me.openResultBButton.Location = New System.Drawing.Point(4, 15)
        Me.openResultBButton.Name = "cmdModelSaveBrowse"
        Me.openResultBButton.Size = New System.Drawing.Size(24, 24)
        Me.openResultBButton.TabIndex = 2
        Me.openResultBButton.UseVisualStyleBackColor = True
        '
        'groupBox3
        '
        Me.groupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox3.Controls.Add(Me.motherboardBLabel)
        Me.groupBox3.Controls.Add(Me.label11)
        Me.groupBox3.Controls.Add(Me.processCountBLabel)
        Me.groupBox3.Controls.Add(Me.label6)
        Me.groupBox3.Controls.Add(Me.memoryBLabel)
        Me.groupBox3.Controls.Add(Me.label8)
        Me.groupBox3.Controls.Add(Me.operatingSystemBLabel)
        Me.groupBox3.Controls.Add(Me.label10)
        Me.groupBox3.Controls.Add(Me.videoCardBLabel)
        Me.groupBox3.Controls.Add(Me.processorBLabel)
        Me.groupBox3.Controls.Add(Me.label13)
        Me.groupBox3.Controls.Add(Me.label14)
        Me.groupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox3.Location = New System.Drawing.Point(3, 47)
        Me.groupBox3.Name = "grpGeneral"
        Me.groupBox3.Size = New System.Drawing.Size(519, 100)
        Me.groupBox3.TabIndex = 4
        Me.groupBox3.TabStop = False
        Me.groupBox3.Text = "Basic Level Properties"
        '
        'motherboardBLabel
        '
        Me.motherboardBLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.motherboardBLabel.AutoEllipsis = True
        Me.motherboardBLabel.Location = New System.Drawing.Point(123, 16)
        Me.motherboardBLabel.Name = "TextBox1"
        Me.motherboardBLabel.Size = New System.Drawing.Size(390, 13)
        Me.motherboardBLabel.TabIndex = 16
        Me.motherboardBLabel.Text = "Data"
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label11.Location = New System.Drawing.Point(6, 16)
        Me.label11.Name = "lblGeneral7"
        Me.label11.Size = New System.Drawing.Size(84, 13)
        Me.label11.TabIndex = 15
        Me.label11.Text = "Data Resource: "
        '
        'processCountBLabel
        '
        Me.processCountBLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.processCountBLabel.AutoEllipsis = True
        Me.processCountBLabel.Location = New System.Drawing.Point(123, 81)
        Me.processCountBLabel.Name = "lblGeneral6b"
        Me.processCountBLabel.Size = New System.Drawing.Size(390, 13)
        Me.processCountBLabel.TabIndex = 12
        Me.processCountBLabel.Text = "0 Items"
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label6.Location = New System.Drawing.Point(6, 81)
        Me.label6.Name = "lblGeneral6"
        Me.label6.Size = New System.Drawing.Size(116, 13)
        Me.label6.TabIndex = 11
        Me.label6.Text = "Complete Item Count:"
        '
        'memoryBLabel
        '
        Me.memoryBLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memoryBLabel.AutoEllipsis = True
        Me.memoryBLabel.Location = New System.Drawing.Point(123, 55)
        Me.memoryBLabel.Name = "lblGeneral4b"
        Me.memoryBLabel.Size = New System.Drawing.Size(390, 13)
        Me.memoryBLabel.TabIndex = 10
        Me.memoryBLabel.Text = "File Size / 1MB"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label8.Location = New System.Drawing.Point(6, 55)
        Me.label8.Name = "lblGeneral8b"
        Me.label8.Size = New System.Drawing.Size(103, 13)
        Me.label8.TabIndex = 9
        Me.label8.Text = "Resource Size:"
        '
        'operatingSystemBLabel
        '
        Me.operatingSystemBLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.operatingSystemBLabel.AutoEllipsis = True
        Me.operatingSystemBLabel.Location = New System.Drawing.Point(123, 68)
        Me.operatingSystemBLabel.Name = "lblGeneral5b"
        Me.operatingSystemBLabel.Size = New System.Drawing.Size(390, 13)
        Me.operatingSystemBLabel.TabIndex = 8
        Me.operatingSystemBLabel.Text = "c:1\folder1\file.pcf\folder2\example.container.example"
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label10.Location = New System.Drawing.Point(6, 68)
        Me.label10.Name = "lblGeneral4"
        Me.label10.Size = New System.Drawing.Size(112, 13)
        Me.label10.TabIndex = 7
        Me.label10.Text = "Compression Type:"
        '
        'videoCardBLabel
        '
        Me.videoCardBLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.videoCardBLabel.AutoEllipsis = True
        Me.videoCardBLabel.Location = New System.Drawing.Point(123, 29)
        Me.videoCardBLabel.Name = "lblGeneral1b"
        Me.videoCardBLabel.Size = New System.Drawing.Size(390, 13)
        Me.videoCardBLabel.TabIndex = 6
        Me.videoCardBLabel.Text = "This File was modded. It should be downloaded on the StarFLoader Platform."
        '
        'processorBLabel
        '
        Me.processorBLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.processorBLabel.AutoEllipsis = True
        Me.processorBLabel.Location = New System.Drawing.Point(123, 42)
        Me.processorBLabel.Name = "lblGeneral2b"
        Me.processorBLabel.Size = New System.Drawing.Size(390, 13)
        Me.processorBLabel.TabIndex = 5
        Me.processorBLabel.Text = "Sunday, November 21, 2010 ~ 8:00 EST"
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label13.Location = New System.Drawing.Point(6, 29)
        Me.label13.Name = "lblGeneral1"
        Me.label13.Size = New System.Drawing.Size(59, 13)
        Me.label13.TabIndex = 4
        Me.label13.Text = "Checksum:"
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label14.Location = New System.Drawing.Point(6, 42)
        Me.label14.Name = "lblGeneral3b"
        Me.label14.Size = New System.Drawing.Size(66, 13)
        Me.label14.TabIndex = 3
        Me.label14.Text = "Edit Date:"
        '
        'groupBox4
        '
        Me.groupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox4.Controls.Add(Me.label1)
        Me.groupBox4.Controls.Add(Me.label2)
        Me.groupBox4.Controls.Add(Me.label3)
        Me.groupBox4.Controls.Add(Me.label4)
        Me.groupBox4.Controls.Add(Me.label5)
        Me.groupBox4.Controls.Add(Me.label7)
        Me.groupBox4.Controls.Add(Me.fixedFramerateBLabel)
        Me.groupBox4.Controls.Add(Me.forceSoftwareFPFilteringBCheckBox)
        Me.groupBox4.Controls.Add(Me.colorMipmapsBCheckBox)
        Me.groupBox4.Controls.Add(Me.forceSoftwareVertexShaderBCheckBox)
        Me.groupBox4.Controls.Add(Me.disablePostProcessingBCheckBox)
        Me.groupBox4.Controls.Add(Me.disableHWShadowMappingBCheckBox)
        Me.groupBox4.Controls.Add(Me.forceFullPrecisionBCheckBox)
        Me.groupBox4.Controls.Add(Me.psProfileBLabel)
        Me.groupBox4.Controls.Add(Me.vsProfileBLabel)
        Me.groupBox4.Controls.Add(Me.textureFilteringBLabel)
        Me.groupBox4.Controls.Add(Me.antiAliasingBLabel)
        Me.groupBox4.Controls.Add(Me.resolutionBLabel)
        Me.groupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox4.Location = New System.Drawing.Point(3, 148)
        Me.groupBox4.Name = "grpDataLevel"
        Me.groupBox4.Size = New System.Drawing.Size(519, 101)
        Me.groupBox4.TabIndex = 5
        Me.groupBox4.TabStop = False
        Me.groupBox4.Text = "Level Options"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(6, 81)
        Me.label1.Name = "lblDataLevel12b"
        Me.label1.Size = New System.Drawing.Size(103, 13)
        Me.label1.TabIndex = 25
        Me.label1.Text = "Top Level Item:"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.Location = New System.Drawing.Point(6, 68)
        Me.label2.Name = "lblDataLevel11b"
        Me.label2.Size = New System.Drawing.Size(63, 13)
        Me.label2.TabIndex = 24
        Me.label2.Text = "Source file:"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.Location = New System.Drawing.Point(6, 55)
        Me.label3.Name = "lblDataLevel10b"
        Me.label3.Size = New System.Drawing.Size(63, 13)
        Me.label3.TabIndex = 23
        Me.label3.Text = "Target file:"
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label4.Location = New System.Drawing.Point(6, 42)
        Me.label4.Name = "lblDataLevel9b"
        Me.label4.Size = New System.Drawing.Size(104, 13)
        Me.label4.TabIndex = 22
        Me.label4.Text = "File Access Level:"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label5.Location = New System.Drawing.Point(6, 29)
        Me.label5.Name = "lblDataLevel8b"
        Me.label5.Size = New System.Drawing.Size(82, 13)
        Me.label5.TabIndex = 21
        Me.label5.Text = "Compression:"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label7.Location = New System.Drawing.Point(6, 16)
        Me.label7.Name = "lblDataLevel7b"
        Me.label7.Size = New System.Drawing.Size(70, 13)
        Me.label7.TabIndex = 20
        Me.label7.Text = "Description:"
        '
        'fixedFramerateBLabel
        '
        Me.fixedFramerateBLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fixedFramerateBLabel.Location = New System.Drawing.Point(123, 81)
        Me.fixedFramerateBLabel.Name = "lblDataLevel13"
        Me.fixedFramerateBLabel.Size = New System.Drawing.Size(160, 13)
        Me.fixedFramerateBLabel.TabIndex = 19
        '
        'forceSoftwareFPFilteringBCheckBox
        '
        Me.forceSoftwareFPFilteringBCheckBox.AutoSize = True
        Me.forceSoftwareFPFilteringBCheckBox.Location = New System.Drawing.Point(289, 81)
        Me.forceSoftwareFPFilteringBCheckBox.Name = "lblDataLevel12"
        Me.forceSoftwareFPFilteringBCheckBox.Size = New System.Drawing.Size(153, 17)
        Me.forceSoftwareFPFilteringBCheckBox.TabIndex = 18
        Me.forceSoftwareFPFilteringBCheckBox.TabStop = False
        Me.forceSoftwareFPFilteringBCheckBox.Text = "Display Contents Level"
        Me.forceSoftwareFPFilteringBCheckBox.UseVisualStyleBackColor = True
        '
        'colorMipmapsBCheckBox
        '
        Me.colorMipmapsBCheckBox.AutoSize = True
        Me.colorMipmapsBCheckBox.Location = New System.Drawing.Point(289, 67)
        Me.colorMipmapsBCheckBox.Name = "lblDataLevel11"
        Me.colorMipmapsBCheckBox.Size = New System.Drawing.Size(95, 17)
        Me.colorMipmapsBCheckBox.TabIndex = 17
        Me.colorMipmapsBCheckBox.TabStop = False
        Me.colorMipmapsBCheckBox.Text = "Any Level Type"
        Me.colorMipmapsBCheckBox.UseVisualStyleBackColor = True
        '
        'forceSoftwareVertexShaderBCheckBox
        '
        Me.forceSoftwareVertexShaderBCheckBox.AutoSize = True
        Me.forceSoftwareVertexShaderBCheckBox.Location = New System.Drawing.Point(289, 53)
        Me.forceSoftwareVertexShaderBCheckBox.Name = "lblDataLevel10"
        Me.forceSoftwareVertexShaderBCheckBox.Size = New System.Drawing.Size(170, 17)
        Me.forceSoftwareVertexShaderBCheckBox.TabIndex = 16
        Me.forceSoftwareVertexShaderBCheckBox.TabStop = False
        Me.forceSoftwareVertexShaderBCheckBox.Text = "Display All Levels in Output"
        Me.forceSoftwareVertexShaderBCheckBox.UseVisualStyleBackColor = True
        '
        'disablePostProcessingBCheckBox
        '
        Me.disablePostProcessingBCheckBox.AutoSize = True
        Me.disablePostProcessingBCheckBox.Location = New System.Drawing.Point(289, 39)
        Me.disablePostProcessingBCheckBox.Name = "lblDataLevel9"
        Me.disablePostProcessingBCheckBox.Size = New System.Drawing.Size(139, 17)
        Me.disablePostProcessingBCheckBox.TabIndex = 15
        Me.disablePostProcessingBCheckBox.TabStop = False
        Me.disablePostProcessingBCheckBox.Text = "Level Compression"
        Me.disablePostProcessingBCheckBox.UseVisualStyleBackColor = True
        '
        'disableHWShadowMappingBCheckBox
        '
        Me.disableHWShadowMappingBCheckBox.AutoSize = True
        Me.disableHWShadowMappingBCheckBox.Location = New System.Drawing.Point(289, 25)
        Me.disableHWShadowMappingBCheckBox.Name = "lblDataLevel8"
        Me.disableHWShadowMappingBCheckBox.Size = New System.Drawing.Size(163, 17)
        Me.disableHWShadowMappingBCheckBox.TabIndex = 14
        Me.disableHWShadowMappingBCheckBox.TabStop = False
        Me.disableHWShadowMappingBCheckBox.Text = "Allow Level Description"
        Me.disableHWShadowMappingBCheckBox.UseVisualStyleBackColor = True
        '
        'forceFullPrecisionBCheckBox
        '
        Me.forceFullPrecisionBCheckBox.AutoSize = True
        Me.forceFullPrecisionBCheckBox.Location = New System.Drawing.Point(289, 11)
        Me.forceFullPrecisionBCheckBox.Name = "lblDataLevel7"
        Me.forceFullPrecisionBCheckBox.Size = New System.Drawing.Size(115, 17)
        Me.forceFullPrecisionBCheckBox.TabIndex = 4
        Me.forceFullPrecisionBCheckBox.TabStop = False
        Me.forceFullPrecisionBCheckBox.Text = "Level List Join"
        Me.forceFullPrecisionBCheckBox.UseVisualStyleBackColor = True
        '
        'psProfileBLabel
        '
        Me.psProfileBLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.psProfileBLabel.Location = New System.Drawing.Point(123, 68)
        Me.psProfileBLabel.Name = "chkDataLevel3"
        Me.psProfileBLabel.Size = New System.Drawing.Size(160, 13)
        Me.psProfileBLabel.TabIndex = 7
        '
        'vsProfileBLabel
        '
        Me.vsProfileBLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vsProfileBLabel.Location = New System.Drawing.Point(123, 55)
        Me.vsProfileBLabel.Name = "chkDataLevel5"
        Me.vsProfileBLabel.Size = New System.Drawing.Size(160, 13)
        Me.vsProfileBLabel.TabIndex = 6
        '
        'textureFilteringBLabel
        '
        Me.textureFilteringBLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textureFilteringBLabel.Location = New System.Drawing.Point(123, 42)
        Me.textureFilteringBLabel.Name = "chkDataLevel4"
        Me.textureFilteringBLabel.Size = New System.Drawing.Size(160, 13)
        Me.textureFilteringBLabel.TabIndex = 5
        '
        'antiAliasingBLabel
        '
        Me.antiAliasingBLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.antiAliasingBLabel.Location = New System.Drawing.Point(123, 29)
        Me.antiAliasingBLabel.Name = "chkDataLevel2"
        Me.antiAliasingBLabel.Size = New System.Drawing.Size(160, 13)
        Me.antiAliasingBLabel.TabIndex = 4
        '
        'resolutionBLabel
        '
        Me.resolutionBLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resolutionBLabel.Location = New System.Drawing.Point(123, 16)
        Me.resolutionBLabel.Name = "chkDataLevel1"
        Me.resolutionBLabel.Size = New System.Drawing.Size(160, 13)
        Me.resolutionBLabel.TabIndex = 3
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 455)
        Me.Controls.Add(Me.tabControl)
        Me.Controls.Add(Me.resultsList)
        Me.Controls.Add(Me.menuStrip)
        Me.MainMenuStrip = Me.menuStrip
        Me.MinimumSize = New System.Drawing.Size(560, 493)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "untitled* - 3D06 HR386 Viewer"
        Me.menuStrip.ResumeLayout(False)
        Me.menuStrip.PerformLayout()
        Me.exportResultsContextMenu.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.tabControl.ResumeLayout(False)
        Me.tabPage1.ResumeLayout(False)
        Me.groupBox5.ResumeLayout(False)
        Me.groupBox5.PerformLayout()
        Me.tabPage2.ResumeLayout(False)
        Me.groupBox6.ResumeLayout(False)
        Me.groupBox6.PerformLayout()
        Me.groupBox3.ResumeLayout(False)
        Me.groupBox3.PerformLayout()
        Me.groupBox4.ResumeLayout(False)
        Me.groupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

#End Region

End Class
