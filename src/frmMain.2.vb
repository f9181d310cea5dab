Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "GUI Code"

    Friend WithEvents textureFilteringBLabel As System.Windows.Forms.Label
    Friend WithEvents antiAliasingBLabel As System.Windows.Forms.Label
    Friend WithEvents resolutionBLabel As System.Windows.Forms.Label

#End Region

#Region "ContextMenuHandlers"

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields, and assigning a new object to a field
    ''' moves those handlers onto it, so replace controls by assignment to keep their events wired.
    ''' </summary>
    Friend WithEvents openResultBMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents exitMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents listViewColumnSizesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents columnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents closeResultAMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents closeResultBMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents helpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents openResultAButton As System.Windows.Forms.Button
    Friend WithEvents groupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents resultFileATextBox As System.Windows.Forms.TextBox
    Friend WithEvents groupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents resultFileBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents openResultBButton As System.Windows.Forms.Button
    Friend WithEvents exportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents exportResultAMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents exportResultBMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents exportResultsContextMenu As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' A ToolStripMenuItem can belong to only one strip at a time, so the context menu needs its
    ''' own export items rather than sharing exportResultAMenu and exportResultBMenu.
    ''' </summary>
    Friend WithEvents contextExportResultAMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextExportResultBMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents optionsMenu As System.Windows.Forms.ToolStripMenuItem

#End Region

End Class
