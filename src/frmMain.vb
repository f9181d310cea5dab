Option Strict On
Option Explicit On

Imports System.Windows.Forms

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _fixedFramerateALabel As System.Windows.Forms.Label
    Friend WithEvents _processCountALabel As System.Windows.Forms.Label
    Friend WithEvents _mainWindowSizeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _tabControl As System.Windows.Forms.TabControl
    Friend WithEvents _tabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents _tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents _columnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents _groupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents _processCountBLabel As System.Windows.Forms.Label
    Friend WithEvents _label6 As System.Windows.Forms.Label
    Friend WithEvents _memoryBLabel As System.Windows.Forms.Label
    Friend WithEvents _label8 As System.Windows.Forms.Label
    Friend WithEvents _operatingSystemBLabel As System.Windows.Forms.Label
    Friend WithEvents _label10 As System.Windows.Forms.Label
    Friend WithEvents _videoCardBLabel As System.Windows.Forms.Label
    Friend WithEvents _processorBLabel As System.Windows.Forms.Label
    Friend WithEvents _label13 As System.Windows.Forms.Label
    Friend WithEvents _label14 As System.Windows.Forms.Label
    Friend WithEvents _groupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents _fixedFramerateBLabel As System.Windows.Forms.Label
    Friend WithEvents _forceSoftwareFPFilteringBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _colorMipmapsBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _forceSoftwareVertexShaderBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _disablePostProcessingBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _disableHWShadowMappingBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _forceFullPrecisionBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _psProfileBLabel As System.Windows.Forms.Label
    Friend WithEvents _vsProfileBLabel As System.Windows.Forms.Label
    Friend WithEvents _textureFilteringBLabel As System.Windows.Forms.Label
    Friend WithEvents _antiAliasingBLabel As System.Windows.Forms.Label
    Friend WithEvents _resolutionBLabel As System.Windows.Forms.Label
    Friend WithEvents _openResultBMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _exitMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _listViewColumnSizesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _columnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents _closeResultAMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _closeResultBMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _helpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _openResultAButton As System.Windows.Forms.Button
    Friend WithEvents _groupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents _resultFileATextBox As System.Windows.Forms.TextBox
    Friend WithEvents _groupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents _resultFileBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _openResultBButton As System.Windows.Forms.Button
    Friend WithEvents _exportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _exportResultAMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _exportResultBMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _exportResultsContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _contextExportResultAMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _contextExportResultBMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _optionsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _fixedFramerateTitleLabel As System.Windows.Forms.Label
    Friend WithEvents _psProfileTitleLabel As System.Windows.Forms.Label
    Friend WithEvents _vsProfileTitleLabel As System.Windows.Forms.Label
    Friend WithEvents _textureFilteringTitleLabel As System.Windows.Forms.Label
    Friend WithEvents _antiAliasingTitleLabel As System.Windows.Forms.Label
    Friend WithEvents _resolutionTitleLabel As System.Windows.Forms.Label
    Friend WithEvents _label1 As System.Windows.Forms.Label
    Friend WithEvents _label2 As System.Windows.Forms.Label
    Friend WithEvents _label3 As System.Windows.Forms.Label
    Friend WithEvents _label4 As System.Windows.Forms.Label
    Friend WithEvents _label5 As System.Windows.Forms.Label
    Friend WithEvents _label7 As System.Windows.Forms.Label
    Friend WithEvents _documentationMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _aboutMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _exportResultComparisonMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _separator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _separator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _contextExportResultComparisonMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _motherboardALabel As System.Windows.Forms.Label
    Friend WithEvents _motherboardTitleLabel As System.Windows.Forms.Label
    Friend WithEvents _motherboardBLabel As System.Windows.Forms.Label
    Friend WithEvents _label11 As System.Windows.Forms.Label
    Friend WithEvents _onlineDocumentationMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _checkUpdateMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _separator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _feedbackMenu As System.Windows.Forms.ToolStripMenuItem

#Region "Vars/Declares"
    ''' <summary>
    ''' This field is Public and starts as Nothing, so callers must check it before reading
    ''' settings.
    ''' </summary>
    Public Settings As XmlSettings
    ''' <summary>
    ''' This defaults to ResultA, so the list view shows result A until something switches it to the
    ''' other set.
    ''' </summary>
    Private _currentResultSet As ResultSet = ResultSet.ResultA 'control variable for which result set to show in listview
    ''' <summary>
    ''' This starts False, so no load is treated as in progress when the form opens.
    ''' </summary>
    Private IsLoading As Boolean = False
    ''' <summary>
    ''' Neither result is loaded when the form opens. Both flags start False and stay that way until
    ''' a result file is opened.
    ''' </summary>
    Private HasResultA As Boolean = False
    Private HasResultB As Boolean = False
    Private SourceTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' List view columns are indexed from zero, so 1 selects the second column.
    ''' </summary>
    Private ValueColumn As Integer = 1
    Private SummaryLabel As System.Windows.Forms.Label
    Private TypeLabel As System.Windows.Forms.Label
    Private DescriptionLabel As System.Windows.Forms.Label
    Private DimensionsLabel As System.Windows.Forms.Label
    Private WeightLabel As System.Windows.Forms.Label
    Private CountLabel As System.Windows.Forms.Label
    Private FrequencyLabel As System.Windows.Forms.Label
    Private VoltageLabel As System.Windows.Forms.Label
    Private CurrentLabel As System.Windows.Forms.Label
    Private PowerLabel As System.Windows.Forms.Label
    Private EfficiencyLabel As System.Windows.Forms.Label
    Private NoiseLabel As System.Windows.Forms.Label
    Private FeatureOneCheck As System.Windows.Forms.CheckBox
    Private FeatureTwoCheck As System.Windows.Forms.CheckBox
    Private FeatureThreeCheck As System.Windows.Forms.CheckBox
    Private FeatureFourCheck As System.Windows.Forms.CheckBox
    Private FeatureFiveCheck As System.Windows.Forms.CheckBox
    Private FeatureSixCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This is the zero Size until something assigns it, so it cannot be used as a real window size
    ''' before then.
    ''' </summary>
    Private _cachedSize As System.Drawing.Size
    ''' <summary>
    ''' This starts False because Boolean fields default to False.
    ''' </summary>
    Private _centerWindow As Boolean
#End Region

    ''' <summary>
    ''' Every WithEvents control field is Nothing until InitializeComponent assigns it, so any code
    ''' that touches a control has to come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is always disposed, even if disposing the
        ' component container throws.
        Try
            ' _components stays Nothing on forms whose designer added no container-owned
            ' components, so it is checked first. When disposing is False the call comes from the
            ' finalizer, and managed objects must not be touched.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' This runs last so the form's own handle and child controls are released after the
            ' components that may still refer to them.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
