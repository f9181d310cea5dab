' Main window that lets the user load two result files into slots A and B, each shown on its own
' tab, then export either slot or a comparison of both. Files arrive through the open menus and
' buttons or by drag and drop, and every route ends in OpenResult, which makes the slot current,
' selects its tab and passes the file to LoadFile. Closing a slot resets its controls and clears
' its loaded flag. Window size and state are read from XmlSettings at load and written back on
' closing. The Help menu items open a local README, an online address or a mail link through the
' shell.
Option Strict On
Option Explicit On

Imports System.Windows.Forms

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents antiAliasingBLabel As System.Windows.Forms.Label
    Friend WithEvents resolutionBLabel As System.Windows.Forms.Label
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
    Friend WithEvents contextExportResultAMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextExportResultBMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents optionsMenu As System.Windows.Forms.ToolStripMenuItem

#Region "Vars/Declares"
    Public Settings As XmlSettings
    ''' <summary>
    ''' Its value also serves as a tab index: OpenResult writes it to tabControl.SelectedIndex, and
    ''' the drop handler casts the selected index back, so the enum values and the tab order must
    ''' match.
    ''' </summary>
    Private _currentResultSet As ResultSet = ResultSet.ResultA 'control variable for which result set to show in listview
    Private IsLoading As Boolean = False
    Private HasResultA As Boolean = False
    Private HasResultB As Boolean = False
    Private ResultFileTextBox As System.Windows.Forms.TextBox
    Private ValueColumn As Integer = 1
    Private MotherboardLabel As System.Windows.Forms.Label
    Private ProcessorLabel As System.Windows.Forms.Label
    Private VideoCardLabel As System.Windows.Forms.Label
    Private OperatingSystemLabel As System.Windows.Forms.Label
    Private MemoryLabel As System.Windows.Forms.Label
    Private ProcessCountLabel As System.Windows.Forms.Label
    Private ResolutionLabel As System.Windows.Forms.Label
    Private AntiAliasingLabel As System.Windows.Forms.Label
    Private TextureFilteringLabel As System.Windows.Forms.Label
    Private VsProfileLabel As System.Windows.Forms.Label
    Private PsProfileLabel As System.Windows.Forms.Label
    Private FixedFramerateLabel As System.Windows.Forms.Label
    Private ForceFullPrecisionCheckBox As System.Windows.Forms.CheckBox
    Private DisableHWShadowMappingCheckBox As System.Windows.Forms.CheckBox
    Private DisablePostProcessingCheckBox As System.Windows.Forms.CheckBox
    Private ForceSoftwareVertexShaderCheckBox As System.Windows.Forms.CheckBox
    Private ColorMipmapsCheckBox As System.Windows.Forms.CheckBox
    Private ForceSoftwareFPFilteringCheckBox As System.Windows.Forms.CheckBox
    Private _cachedSize As System.Drawing.Size
    Private _centerWindow As Boolean
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Event Handlers"

    ''' <summary>
    ''' Settings is made and loaded here. Both result slots are cleared, so the designer's sample
    ''' texts go, and result A is left current.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Settings must be created here, because FormClosing saves through it and would fail if it
        ' were Nothing.
        Me.Settings = New XmlSettings
        XmlSettings.Load(Me.Settings)
        ' An empty saved size means no size was stored, and the designer's size is kept.
        If Not Me.Settings.WindowSize.IsEmpty Then Me.Size = Me.Settings.WindowSize
        Me.WindowState = Me.Settings.WindowState

        ResetControls(ResultSet.ResultB)
        ResetControls(ResultSet.ResultA)

        If Me.Settings.CheckForUpdates Then My.Forms.frmUpdater.CheckUpdates(False, False)
    End Sub

    ''' <summary>
    ''' A window that is not Normal keeps the size that Resize kept while it was.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Settings.WindowState = Me.WindowState
        ' A maximized or minimized window's Size is not its restored size, so only a Normal window
        ' overwrites the stored size.
        If Me.WindowState = FormWindowState.Normal Then Me.Settings.WindowSize = Me.Size
        ' Save follows both assignments so that the file holds the final state and size.
        Me.Settings.Save()
    End Sub

    Private Sub OpenResult_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles openResultAMenu.Click, openResultBMenu.Click, openResultAButton.Click, openResultBButton.Click
        Dim ofd As New OpenFileDialog
        ' Cancelling leaves both slots and the current slot unchanged.
        If ofd.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        ' Only the A menu item and the A button choose slot A; any other sender of this handler,
        ' meaning the B menu item or the B button, goes to slot B.
        If sender Is Me.openResultAMenu OrElse sender Is Me.openResultAButton Then
            OpenResult(ResultSet.ResultA, ofd.FileName)
        Else
            OpenResult(ResultSet.ResultB, ofd.FileName)
        End If
    End Sub

    Private Sub Result_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles tabPage1.DragEnter, tabPage2.DragEnter, resultsList.DragEnter
        ' Without Copy the effect stays None and no DragDrop is raised, so anything other than
        ' files is refused.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.Copy
    End Sub

    ''' <summary>
    ''' A file dropped on a tab or on the list goes to the selected tab's slot: a tab page takes
    ''' drops only while it is the one shown.
    ''' </summary>
    Private Sub Result_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles tabPage1.DragDrop, tabPage2.DragDrop, resultsList.DragDrop
        ' The control the file was dropped on is ignored, and only the selected tab decides the
        ' slot. When several files are dropped, only the first one, at index 0, is opened.
        OpenResult(CType(Me.tabControl.SelectedIndex, ResultSet), CType(e.Data.GetData(DataFormats.FileDrop), String())(0))
    End Sub

    ''' <summary>
    ''' The slot becomes current and its tab is selected before the file is loaded into it.
    ''' </summary>
    Private Sub OpenResult(ByVal Target As ResultSet, ByVal FileName As String)
        ' LoadFile receives only a file name, so the slot it fills has to be recorded in
        ' _currentResultSet before the call.
        Me._currentResultSet = Target
        Me.tabControl.SelectedIndex = Target
        LoadFile(FileName)
    End Sub

    Private Sub CloseResultA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles closeResultAMenu.Click
        ' Nothing here checks the flag first, so closing a slot that is already empty just resets
        ' its controls again.
        ResetControls(ResultSet.ResultA)
        Me.HasResultA = False
    End Sub

    Private Sub CloseResultB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles closeResultBMenu.Click
        ResetControls(ResultSet.ResultB)
        Me.HasResultB = False
    End Sub

    ''' <summary>
    ''' The main menu and the list's context menu share this handler, as they do for B and for the
    ''' comparison.
    ''' </summary>
    Private Sub ExportResultA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles exportResultAMenu.Click, contextExportResultAMenu.Click
        ExportResults(ResultSet.ResultA)
    End Sub

    Private Sub ExportResultB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles exportResultBMenu.Click, contextExportResultBMenu.Click
        ExportResults(ResultSet.ResultB)
    End Sub

    Private Sub ExportComparison_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles exportResultComparisonMenu.Click, contextExportResultComparisonMenu.Click
        ExportReport()
    End Sub

    Private Sub Exit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitMenu.Click
        Me.Close()
    End Sub

    Private Sub Options_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles optionsMenu.Click
        ' Shown modally with this form as owner, so the main window is blocked until Options
        ' closes.
        My.Forms.frmOptions.ShowDialog(Me)
    End Sub

    Private Sub CheckUpdates_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkUpdateMenu.Click
        My.Forms.frmUpdater.CheckUpdates(True, False)
    End Sub

    ''' <summary>
    ''' Documentation opens the README shipped beside the executable, online documentation the
    ''' address that the update check gave, and feedback a new mail to the contact address.
    ''' </summary>
    Private Sub HelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles documentationMenu.Click, onlineDocumentationMenu.Click, feedbackMenu.Click
        ' README beside the executable is the default target, and the next two lines replace it
        ' for the online documentation and feedback senders.
        Dim Target As String = IO.Path.Combine(Application.StartupPath, "README.md")
        If sender Is Me.onlineDocumentationMenu Then Target = frmUpdater.strOnlineDocumentationURL
        If sender Is Me.feedbackMenu Then Target = "mailto:" & frmUpdater.strContactEmail

        Try
            ' Process.Start hands the path, web address or mailto link to the shell, which opens
            ' it with the associated program.
            Process.Start(Target)
        Catch ex As Exception
            MsgBox("There was a problem opening " & Target & "." & _
                   vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub About_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles aboutMenu.Click
        ' The title and version come from the assembly information.
        MsgBox(My.Application.Info.Title & " " & My.Application.Info.Version.ToString, MsgBoxStyle.Information)
    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Form dispose even if disposing the component container throws.
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
