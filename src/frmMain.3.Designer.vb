Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents ModelTab As System.Windows.Forms.TabPage
    Friend WithEvents TextureTab As System.Windows.Forms.TabPage
    Friend WithEvents NameColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents MeshGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents VertexCountLabel As System.Windows.Forms.Label
    Friend WithEvents FaceCountLabel As System.Windows.Forms.Label
    Friend WithEvents BoundsLabel As System.Windows.Forms.Label
    Friend WithEvents NormalsLabel As System.Windows.Forms.Label
    Friend WithEvents UvLabel As System.Windows.Forms.Label
    Friend WithEvents MaterialLabel As System.Windows.Forms.Label
    Friend WithEvents LightLabel As System.Windows.Forms.Label
    Friend WithEvents CameraLabel As System.Windows.Forms.Label
    Friend WithEvents RotationLabel As System.Windows.Forms.Label
    Friend WithEvents ViewGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ZoomLabel As System.Windows.Forms.Label
    Friend WithEvents WireframeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShadedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TexturedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LightingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NormalsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GridCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressLabel As System.Windows.Forms.Label
    Friend WithEvents ErrorLabel As System.Windows.Forms.Label

End Class
