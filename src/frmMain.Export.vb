' Builds plain-text exports of benchmark results from what the form is currently showing.
' ExportResults writes one result set; ExportReport writes both sets side by side, plus a fourth
' list column. Both ask for a path with a SaveFileDialog and call BindControls to load a result
' set into the shared labels, check boxes and resultsList. They then read those controls back, so
' each line reflects whichever set was bound when it was read. Settings flags decide which
' sections are written and whether rows without values are kept. Two test-menu handlers show the
' window size and the resultsList column widths.
Option Explicit On
Option Strict On

Imports System.Text

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Export"

    ''' <summary>
    ''' Writes one result set as aligned name/value text. Any Target other than ResultA is treated
    ''' as ResultB. The Finally block restores the cursor on every path, including the Exit Sub
    ''' taken when the dialog is cancelled.
    ''' </summary>
    Private Sub ExportResults(ByVal Target As ResultSet)
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim sfd As New SaveFileDialog
            With sfd
                .Filter = ResourceStrings.vc(2145154827)
                ' Selecting the tab by the enum's numeric value depends on ResultA = 0 and ResultB
                ' = 1 matching the tab order.
                Select Case Target
                    Case ResultSet.ResultA
                        .Title = ResourceStrings.vc(2145154925)
                        tabControl.SelectedIndex = ResultSet.ResultA
                    Case Else
                        .Title = ResourceStrings.vc(2145154887)
                        tabControl.SelectedIndex = ResultSet.ResultB
                End Select
                ' _currentResultSet is shared form state, so after an export the form stays on the
                ' set just exported.
                _currentResultSet = Target
                ' Controls are bound before ResultFileTextBox is read, so the suggested folder and
                ' file name come from the chosen result's source file.
                BindControls(_currentResultSet)
                ' The folder and name are only suggested when the bound result file exists. An
                ' empty or stale path leaves the dialog at its defaults.
                If IO.File.Exists(ResultFileTextBox.Text) Then
                    .InitialDirectory = IO.Path.GetDirectoryName(ResultFileTextBox.Text)
                    .FileName = IO.Path.GetFileNameWithoutExtension(ResultFileTextBox.Text) & ResourceStrings.vc(2145154737)
                End If
                If .ShowDialog <> DialogResult.OK Then Exit Sub
                ' The wait cursor is set again after the dialog closes, so it covers the text
                ' building and the file write that follow.
                Me.Cursor = Cursors.WaitCursor
            End With

            ' The text is built by appending to one string. Each row is a label padded to 32
            ' characters followed by its value. PadRight never truncates, so a label longer than
            ' 32 characters pushes its value further right instead of being cut.
            Dim lines As String = Application.ProductName & ResourceStrings.vc(2145154726)
            If Settings.ExportSystemInformation = True Then
                lines &= ResourceStrings.vc(2145154702)
                lines &= motherboardTitleLabel.Text.PadRight(32) & MotherboardLabel.Text & ResourceStrings.vc(2145155367)
                lines &= videoCardTitleLabel.Text.PadRight(32) & VideoCardLabel.Text & ResourceStrings.vc(2145155367)
                lines &= processorTitleLabel.Text.PadRight(32) & ProcessorLabel.Text & ResourceStrings.vc(2145155367)
                lines &= memoryTitleLabel.Text.PadRight(32) & MemoryLabel.Text & ResourceStrings.vc(2145155367)
                lines &= operatingSystemTitleLabel.Text.PadRight(32) & OperatingSystemLabel.Text & ResourceStrings.vc(2145155367)
                lines &= processCountTitleLabel.Text.PadRight(32) & ProcessCountLabel.Text & ResourceStrings.vc(2145155367)
                lines &= ResourceStrings.vc(2145155367)
            End If

            If Settings.ExportBenchmarkSettings = True Then
                lines &= ResourceStrings.vc(2145154785)
                lines &= resolutionTitleLabel.Text.PadRight(32) & ResolutionLabel.Text & ResourceStrings.vc(2145155367)
                lines &= antiAliasingTitleLabel.Text.PadRight(32) & AntiAliasingLabel.Text & ResourceStrings.vc(2145155367)
                lines &= textureFilteringTitleLabel.Text.PadRight(32) & TextureFilteringLabel.Text & ResourceStrings.vc(2145155367)
                lines &= vsProfileTitleLabel.Text.PadRight(32) & VsProfileLabel.Text & ResourceStrings.vc(2145155367)
                lines &= psProfileTitleLabel.Text.PadRight(32) & PsProfileLabel.Text & ResourceStrings.vc(2145155367)
                lines &= fixedFramerateTitleLabel.Text.PadRight(32) & FixedFramerateLabel.Text & ResourceStrings.vc(2145155367)
                ' Check box rows write Checked.ToString, giving True or False, after the box's own
                ' caption plus a suffix string.
                lines &= (ForceFullPrecisionCheckBox.Text & ResourceStrings.vc(2145154756)).PadRight(32) & ForceFullPrecisionCheckBox.Checked.ToString & ResourceStrings.vc(2145155367)
                lines &= (DisableHWShadowMappingCheckBox.Text & ResourceStrings.vc(2145154756)).PadRight(32) & DisableHWShadowMappingCheckBox.Checked.ToString & ResourceStrings.vc(2145155367)
                lines &= (DisablePostProcessingCheckBox.Text & ResourceStrings.vc(2145154756)).PadRight(32) & DisablePostProcessingCheckBox.Checked.ToString & ResourceStrings.vc(2145155367)
                lines &= (ForceSoftwareVertexShaderCheckBox.Text & ResourceStrings.vc(2145154756)).PadRight(32) & ForceSoftwareVertexShaderCheckBox.Checked.ToString & ResourceStrings.vc(2145155367)
                lines &= (ColorMipmapsCheckBox.Text & ResourceStrings.vc(2145154756)).PadRight(32) & ColorMipmapsCheckBox.Checked.ToString & ResourceStrings.vc(2145155367)
                lines &= (ForceSoftwareFPFilteringCheckBox.Text & ResourceStrings.vc(2145154756)).PadRight(32) & ForceSoftwareFPFilteringCheckBox.Checked.ToString & ResourceStrings.vc(2145155367)
                lines &= ResourceStrings.vc(2145155367)
            End If

            ' A group is written when ExportEmptyFields is on or when at least one item's value
            ' differs from resource string 2145154838. hasValues is reset for each group so one
            ' group's result does not carry into the next.
            Dim hasValues As Boolean = False
            For Each lvg As ListViewGroup In resultsList.Groups
                hasValues = False
                For Each lvi As ListViewItem In lvg.Items
                    If lvi.SubItems(ValueColumn).Text <> ResourceStrings.vc(2145154838) Then hasValues = True : Exit For
                Next
                If Settings.ExportEmptyFields = True OrElse hasValues Then
                    lines &= ResourceStrings.vc(2145154763) & lvg.Header & ResourceStrings.vc(2145154611)
                    For Each lvi As ListViewItem In lvg.Items
                        ' Within a written group, each item is kept or dropped by the same test,
                        ' so with ExportEmptyFields off only items with values appear. For
                        ' example, a group of three items with one value produces a heading and
                        ' one row.
                        If Settings.ExportEmptyFields = True OrElse lvi.SubItems(ValueColumn).Text <> ResourceStrings.vc(2145154838) Then
                            lines &= (lvi.Text & ResourceStrings.vc(2145154617)).PadRight(32) & lvi.SubItems(ValueColumn).Text & ResourceStrings.vc(2145155367)
                        End If
                    Next
                    lines &= ResourceStrings.vc(2145155367)
                End If
            Next

            ' The write has its own handler so a failure to save gets a different message from a
            ' failure while building the text. Trim removes white space at both ends of the text
            ' before it is saved, and the file uses the system's default encoding.
            Try
                IO.File.WriteAllText(sfd.FileName, lines.Trim, Encoding.Default)
            Catch ex As Exception
                MsgBox(ResourceStrings.vc(2145154593) & ex.Message, MsgBoxStyle.Critical)
            End Try
        Catch ex As Exception
            MsgBox(ResourceStrings.vc(2145154672) & ex.Message, MsgBoxStyle.Critical)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Writes both result sets into one report. Columns start at fixed offsets: names at 0, set A
    ''' at 32, set B at 60 and the fourth list column at 88, as long as no entry overflows its
    ''' width.
    ''' </summary>
    Private Sub ExportReport()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim sfd As New SaveFileDialog
            With sfd
                .Filter = ResourceStrings.vc(2145154827)
                .Title = ResourceStrings.vc(2145154629)
                ' Set A is bound only to read its file path. The suggested name joins the A and B
                ' file names without their extensions, but only A's file is checked for existence.
                BindControls(ResultSet.ResultA)
                If IO.File.Exists(ResultFileTextBox.Text) Then
                    .InitialDirectory = IO.Path.GetDirectoryName(ResultFileTextBox.Text)
                    .FileName = IO.Path.GetFileNameWithoutExtension(ResultFileTextBox.Text) & ResourceStrings.vc(2145154470) & IO.Path.GetFileNameWithoutExtension(resultFileBTextBox.Text) & ResourceStrings.vc(2145154737)
                End If
                If .ShowDialog <> DialogResult.OK Then Exit Sub
                Me.Cursor = Cursors.WaitCursor
            End With

            Dim lines As String = Application.ProductName & ResourceStrings.vc(2145154475)

            If Settings.ExportSystemInformation = True Then
                ' The system-information labels hold one set at a time. They are bound to A, read,
                ' then bound to B and read again, so swapping the order of these steps would swap
                ' the blocks.
                BindControls(ResultSet.ResultA)
                lines &= ResourceStrings.vc(2145154553).PadRight(32) & ResourceStrings.vc(2145154526)
                lines &= motherboardTitleLabel.Text.PadRight(32) & MotherboardLabel.Text & ResourceStrings.vc(2145155367)
                lines &= videoCardTitleLabel.Text.PadRight(32) & VideoCardLabel.Text & ResourceStrings.vc(2145155367)
                lines &= processorTitleLabel.Text.PadRight(32) & ProcessorLabel.Text & ResourceStrings.vc(2145155367)
                lines &= memoryTitleLabel.Text.PadRight(32) & MemoryLabel.Text & ResourceStrings.vc(2145155367)
                lines &= operatingSystemTitleLabel.Text.PadRight(32) & OperatingSystemLabel.Text & ResourceStrings.vc(2145155367)
                lines &= processCountTitleLabel.Text.PadRight(32) & ProcessCountLabel.Text & ResourceStrings.vc(2145155367)
                lines &= ResourceStrings.vc(2145155367)

                BindControls(ResultSet.ResultB)
                lines &= ResourceStrings.vc(2145154553).PadRight(32) & ResourceStrings.vc(2145154507)
                lines &= motherboardTitleLabel.Text.PadRight(32) & MotherboardLabel.Text & ResourceStrings.vc(2145155367)
                lines &= videoCardTitleLabel.Text.PadRight(32) & VideoCardLabel.Text & ResourceStrings.vc(2145155367)
                lines &= processorTitleLabel.Text.PadRight(32) & ProcessorLabel.Text & ResourceStrings.vc(2145155367)
                lines &= memoryTitleLabel.Text.PadRight(32) & MemoryLabel.Text & ResourceStrings.vc(2145155367)
                lines &= operatingSystemTitleLabel.Text.PadRight(32) & OperatingSystemLabel.Text & ResourceStrings.vc(2145155367)
                lines &= processCountTitleLabel.Text.PadRight(32) & ProcessCountLabel.Text & ResourceStrings.vc(2145155367)
                lines &= ResourceStrings.vc(2145155367)
            End If

            If Settings.ExportBenchmarkSettings = True Then
                ' Set A is rebound because the earlier block may have left B in the shared labels.
                ' B's values come from their own controls (resolutionBLabel,
                ' forceFullPrecisionBCheckBox and so on), which are read without binding B.
                BindControls(ResultSet.ResultA)
                lines &= ResourceStrings.vc(2145154360).PadRight(32) & ResourceStrings.vc(2145154333).PadRight(28) & ResourceStrings.vc(2145154507)
                lines &= resolutionTitleLabel.Text.PadRight(32) & ResolutionLabel.Text.PadRight(28) & resolutionBLabel.Text & ResourceStrings.vc(2145155367)
                lines &= antiAliasingTitleLabel.Text.PadRight(32) & AntiAliasingLabel.Text.PadRight(28) & antiAliasingBLabel.Text & ResourceStrings.vc(2145155367)
                lines &= textureFilteringTitleLabel.Text.PadRight(32) & TextureFilteringLabel.Text.PadRight(28) & textureFilteringBLabel.Text & ResourceStrings.vc(2145155367)
                lines &= vsProfileTitleLabel.Text.PadRight(32) & VsProfileLabel.Text.PadRight(28) & vsProfileBLabel.Text & ResourceStrings.vc(2145155367)
                lines &= psProfileTitleLabel.Text.PadRight(32) & PsProfileLabel.Text.PadRight(28) & psProfileBLabel.Text & ResourceStrings.vc(2145155367)
                lines &= fixedFramerateTitleLabel.Text.PadRight(32) & FixedFramerateLabel.Text.PadRight(28) & fixedFramerateBLabel.Text & ResourceStrings.vc(2145155367)
                lines &= (ForceFullPrecisionCheckBox.Text & ResourceStrings.vc(2145154756)).PadRight(32) & ForceFullPrecisionCheckBox.Checked.ToString.PadRight(28) & forceFullPrecisionBCheckBox.Checked.ToString & ResourceStrings.vc(2145155367)
                lines &= (DisableHWShadowMappingCheckBox.Text & ResourceStrings.vc(2145154756)).PadRight(32) & DisableHWShadowMappingCheckBox.Checked.ToString.PadRight(28) & disableHWShadowMappingBCheckBox.Checked.ToString & ResourceStrings.vc(2145155367)
                lines &= (DisablePostProcessingCheckBox.Text & ResourceStrings.vc(2145154756)).PadRight(32) & DisablePostProcessingCheckBox.Checked.ToString.PadRight(28) & disablePostProcessingBCheckBox.Checked.ToString & ResourceStrings.vc(2145155367)
                lines &= (ForceSoftwareVertexShaderCheckBox.Text & ResourceStrings.vc(2145154756)).PadRight(32) & ForceSoftwareVertexShaderCheckBox.Checked.ToString.PadRight(28) & forceSoftwareVertexShaderBCheckBox.Checked.ToString & ResourceStrings.vc(2145155367)
                lines &= (ColorMipmapsCheckBox.Text & ResourceStrings.vc(2145154756)).PadRight(32) & ColorMipmapsCheckBox.Checked.ToString.PadRight(28) & colorMipmapsBCheckBox.Checked.ToString & ResourceStrings.vc(2145155367)
                lines &= (ForceSoftwareFPFilteringCheckBox.Text & ResourceStrings.vc(2145154756)).PadRight(32) & ForceSoftwareFPFilteringCheckBox.Checked.ToString.PadRight(28) & forceSoftwareFPFilteringBCheckBox.Checked.ToString & ResourceStrings.vc(2145155367)
                lines &= ResourceStrings.vc(2145155367)
            End If

            Dim hasValues As Boolean = False
            Dim hasHeader As Boolean = False
            ' A group counts as having values when sub-item 1 or sub-item 2 differs from resource
            ' string 2145154838. Sub-item 3 is not tested, so a group whose only text is in that
            ' column is skipped unless ExportEmptyFields is on.
            For Each lvg As ListViewGroup In resultsList.Groups
                hasValues = False
                For Each lvi As ListViewItem In lvg.Items
                    If lvi.SubItems(1).Text = ResourceStrings.vc(2145154838) AndAlso lvi.SubItems(2).Text = ResourceStrings.vc(2145154838) Then Continue For
                    hasValues = True
                    Exit For
                Next
                If Settings.ExportEmptyFields = True OrElse hasValues Then
                    ' The group heading is padded to 32 so that, on the first written group, the
                    ' column header row lines up with the value columns below.
                    lines &= (ResourceStrings.vc(2145154763) & lvg.Header & ResourceStrings.vc(2145154316)).PadRight(32)
                    ' The column header row is written once, after the first heading that is
                    ' written, so a skipped first group does not take it along.
                    If Not hasHeader Then lines &= ResourceStrings.vc(2145154333).PadRight(28) & ResourceStrings.vc(2145154420).PadRight(28) & ResourceStrings.vc(2145154403) : hasHeader = True
                    lines &= ResourceStrings.vc(2145155367)
                    For Each lvi As ListViewItem In lvg.Items
                        ' An item is skipped only when ExportEmptyFields is off and both of its
                        ' value columns match resource string 2145154838. If either column holds a
                        ' value, the whole row is written.
                        If Settings.ExportEmptyFields = False AndAlso lvi.SubItems(1).Text = ResourceStrings.vc(2145154838) Then
                            If lvi.SubItems(2).Text = ResourceStrings.vc(2145154838) Then Continue For
                        End If

                        ' Each row reads sub-items 1 to 3. An item with fewer sub-items throws,
                        ' and the outer handler reports the error before any file is written.
                        lines &= (lvi.Text & ResourceStrings.vc(2145154617)).PadRight(32) & lvi.SubItems(1).Text.PadRight(28) & lvi.SubItems(2).Text.PadRight(28) & lvi.SubItems(3).Text & ResourceStrings.vc(2145155367)
                    Next
                    lines &= ResourceStrings.vc(2145155367)
                End If
            Next

            Try
                ' The report is written like the single-set export: trimmed, in the system's
                ' default encoding, with save errors reported separately.
                IO.File.WriteAllText(sfd.FileName, lines.Trim, Encoding.Default)
            Catch ex As Exception
                MsgBox(ResourceStrings.vc(2145154593) & ex.Message, MsgBoxStyle.Critical)
            End Try
        Catch ex As Exception
            MsgBox(ResourceStrings.vc(2145154672) & ex.Message, MsgBoxStyle.Critical)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "Test Menu"

    ''' <summary>
    ''' Shows the form's current Size as width and height.
    ''' </summary>
    Private Sub ShowFormSize(ByVal sender As Object, ByVal e As EventArgs) Handles mainWindowSizeMenu.Click
        MsgBox(Me.Size.ToString)
    End Sub

    ''' <summary>
    ''' Fills a seven-slot array, with column widths at the even slots and resource string
    ''' 2145155367 between them, then joins it into one message. It reads columns 0 to 3, so
    ''' resultsList needs at least four columns.
    ''' </summary>
    Private Sub ShowColumnWidths(ByVal sender As Object, ByVal e As EventArgs) Handles listViewColumnSizesMenu.Click
        Dim size(6) As String
        size(0) = CStr(resultsList.Columns(0).Width)
        size(1) = ResourceStrings.vc(2145155367)
        size(2) = CStr(resultsList.Columns(1).Width)
        size(3) = ResourceStrings.vc(2145155367)
        size(4) = CStr(resultsList.Columns(2).Width)
        size(5) = ResourceStrings.vc(2145155367)
        size(6) = CStr(resultsList.Columns(3).Width)
        MsgBox(String.Concat(size))
    End Sub

#End Region

    ''' <summary>
    ''' The numeric values double as tab indices in ExportResults, so renumbering them changes which
    ''' tab is selected.
    ''' </summary>
    Public Enum ResultSet
        ResultA = 0
        ResultB = 1
    End Enum

End Class
