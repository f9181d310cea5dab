Partial Class frmMain
	Inherits System.Windows.Forms.Form
	Friend WithEvents menuStrip As System.Windows.Forms.MenuStrip
	Friend WithEvents fileMenu As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents openResultAMenu As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents resultsList As System.Windows.Forms.ListView
	Friend WithEvents columnHeader1 As System.Windows.Forms.ColumnHeader
	Friend WithEvents columnHeader2 As System.Windows.Forms.ColumnHeader
	Friend WithEvents groupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents videoCardALabel As System.Windows.Forms.Label
	Friend WithEvents processorALabel As System.Windows.Forms.Label
	Friend WithEvents videoCardTitleLabel As System.Windows.Forms.Label
	Friend WithEvents processorTitleLabel As System.Windows.Forms.Label
	Friend WithEvents operatingSystemALabel As System.Windows.Forms.Label
	Friend WithEvents operatingSystemTitleLabel As System.Windows.Forms.Label
	Friend WithEvents memoryALabel As System.Windows.Forms.Label
	Friend WithEvents memoryTitleLabel As System.Windows.Forms.Label
	Friend WithEvents processCountTitleLabel As System.Windows.Forms.Label
	Friend WithEvents groupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents resolutionALabel As System.Windows.Forms.Label
	Friend WithEvents psProfileALabel As System.Windows.Forms.Label
	Friend WithEvents vsProfileALabel As System.Windows.Forms.Label
	Friend WithEvents textureFilteringALabel As System.Windows.Forms.Label
	Friend WithEvents antiAliasingALabel As System.Windows.Forms.Label
	Friend WithEvents testMenu As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents forceSoftwareFPFilteringACheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents colorMipmapsACheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents forceSoftwareVertexShaderACheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents disablePostProcessingACheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents disableHWShadowMappingACheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents forceFullPrecisionACheckBox As System.Windows.Forms.CheckBox
End Class
