Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents fixedFramerateALabel As System.Windows.Forms.Label
    Friend WithEvents processCountALabel As System.Windows.Forms.Label
    Friend WithEvents mainWindowSizeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents columnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents groupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents processCountBLabel As System.Windows.Forms.Label
    Friend WithEvents label6 As System.Windows.Forms.Label
    Friend WithEvents memoryBLabel As System.Windows.Forms.Label
    Friend WithEvents label8 As System.Windows.Forms.Label
    Friend WithEvents operatingSystemBLabel As System.Windows.Forms.Label
    Friend WithEvents label10 As System.Windows.Forms.Label
    Friend WithEvents videoCardBLabel As System.Windows.Forms.Label
    Friend WithEvents processorBLabel As System.Windows.Forms.Label
    Friend WithEvents label13 As System.Windows.Forms.Label
    Friend WithEvents label14 As System.Windows.Forms.Label
    Friend WithEvents groupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents fixedFramerateBLabel As System.Windows.Forms.Label
    Friend WithEvents forceSoftwareFPFilteringBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents colorMipmapsBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents forceSoftwareVertexShaderBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents disablePostProcessingBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents disableHWShadowMappingBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents forceFullPrecisionBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents psProfileBLabel As System.Windows.Forms.Label
    Friend WithEvents vsProfileBLabel As System.Windows.Forms.Label
    Friend WithEvents textureFilteringBLabel As System.Windows.Forms.Label

End Class
