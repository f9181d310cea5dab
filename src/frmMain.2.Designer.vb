Partial Class frmMain
	Inherits System.Windows.Forms.Form
	Friend WithEvents _menuStrip As System.Windows.Forms.MenuStrip
	Friend WithEvents _fileMenu As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents _openResultAMenu As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents _resultsList As System.Windows.Forms.ListView
	Friend WithEvents _columnHeader1 As System.Windows.Forms.ColumnHeader
	Friend WithEvents _columnHeader2 As System.Windows.Forms.ColumnHeader
	Friend WithEvents _groupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents _videoCardALabel As System.Windows.Forms.Label
	Friend WithEvents _processorALabel As System.Windows.Forms.Label
	Friend WithEvents _videoCardTitleLabel As System.Windows.Forms.Label
	Friend WithEvents _processorTitleLabel As System.Windows.Forms.Label
	Friend WithEvents _operatingSystemALabel As System.Windows.Forms.Label
	Friend WithEvents _operatingSystemTitleLabel As System.Windows.Forms.Label
	Friend WithEvents _memoryALabel As System.Windows.Forms.Label
	Friend WithEvents _memoryTitleLabel As System.Windows.Forms.Label
	Friend WithEvents _processCountTitleLabel As System.Windows.Forms.Label
	Friend WithEvents _groupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents _resolutionALabel As System.Windows.Forms.Label
	Friend WithEvents _psProfileALabel As System.Windows.Forms.Label
	Friend WithEvents _vsProfileALabel As System.Windows.Forms.Label
	Friend WithEvents _textureFilteringALabel As System.Windows.Forms.Label
	Friend WithEvents _antiAliasingALabel As System.Windows.Forms.Label
	Friend WithEvents _testMenu As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents _forceSoftwareFPFilteringACheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents _colorMipmapsACheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents _forceSoftwareVertexShaderACheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents _disablePostProcessingACheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents _disableHWShadowMappingACheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents _forceFullPrecisionACheckBox As System.Windows.Forms.CheckBox
End Class
