Partial Class frmMain
	Inherits System.Windows.Forms.Form
	Friend WithEvents GetMainMenu As System.Windows.Forms.MenuStrip
	Friend WithEvents GetFileMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents GetActionMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents GetModelList As System.Windows.Forms.ListView
	Friend WithEvents GetNameColumn As System.Windows.Forms.ColumnHeader
	Friend WithEvents GetValueColumn As System.Windows.Forms.ColumnHeader
	Friend WithEvents GetOptionsGroup As System.Windows.Forms.GroupBox
	Friend WithEvents GetTitleLabel As System.Windows.Forms.Label
	Friend WithEvents GetStatusLabel As System.Windows.Forms.Label
	Friend WithEvents GetInfoLabel As System.Windows.Forms.Label
	Friend WithEvents GetPathLabel As System.Windows.Forms.Label
	Friend WithEvents GetSizeLabel As System.Windows.Forms.Label
	Friend WithEvents GetVertexLabel As System.Windows.Forms.Label
	Friend WithEvents GetFaceLabel As System.Windows.Forms.Label
	Friend WithEvents GetNormalLabel As System.Windows.Forms.Label
	Friend WithEvents GetTextureLabel As System.Windows.Forms.Label
	Friend WithEvents GetRenderGroup As System.Windows.Forms.GroupBox
	Friend WithEvents GetAngleLabel As System.Windows.Forms.Label
	Friend WithEvents GetZoomLabel As System.Windows.Forms.Label
	Friend WithEvents GetPositionLabel As System.Windows.Forms.Label
	Friend WithEvents GetRotationLabel As System.Windows.Forms.Label
	Friend WithEvents GetScaleLabel As System.Windows.Forms.Label
	Friend WithEvents GetExportMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents GetWireframeCheck As System.Windows.Forms.CheckBox
	Friend WithEvents GetShadingCheck As System.Windows.Forms.CheckBox
	Friend WithEvents GetNormalsCheck As System.Windows.Forms.CheckBox
	Friend WithEvents GetGridCheck As System.Windows.Forms.CheckBox
	Friend WithEvents GetAxesCheck As System.Windows.Forms.CheckBox
	Friend WithEvents GetBoundsCheck As System.Windows.Forms.CheckBox
End Class
