' Loads two saved debug packages side by side, one into the A controls and one into the B
' controls, and compares their scores. LoadFile checks the file, clears and binds one side through
' ResetControls and BindControls, unpacks the archive into a temporary folder, and fills that side
' from two XML files with PopulateFromXml. It then calls ComputeDifferences. The shared control
' fields and ValueColumn always point at the side last passed to BindControls, so binding must
' happen before anything writes through them. The rows of resultsList must already exist, with
' sub-items 1 and 2 holding the two sides and sub-item 3 holding the difference.
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Debug Info Comparison "

    ''' <summary>
    ''' Loads one package into the side named by _currentResultSet and sets that side's Has flag
    ''' only when loading succeeds. Any exception inside the Try, including a wrong extension,
    ''' clears the side and resets its flag, so a half-filled side is never compared.
    ''' </summary>
    Private Sub LoadFile(ByVal DebugFile As String)

        ' The folder is the system temp directory, a resource separator and the product name. The
        ' Finally block deletes it recursively on every path, so anything already at that location
        ' is removed as well.
        Dim _tempPath As String = _
            My.Computer.FileSystem.SpecialDirectories.Temp & _
            ResourceStrings.vc(2145155314) & _
            Application.ProductName

        Try

            Me.Cursor = Cursors.WaitCursor

            ' The extension check ignores case because of ToLower. When it fails, the exception
            ' goes straight to the Catch, and the Finally still restores the cursor.
            If Not DebugFile.ToLower.EndsWith( _
                ResourceStrings.vc(2145156241)) Then

                Throw New Exception(ResourceStrings.vc(2145156230))

            End If

            ' IsLoading stays True for the whole load and is cleared in Finally whatever the
            ' outcome.
            Me.IsLoading = True

            ' clear the current result set prior to comparison.
            ResetControls(Me._currentResultSet)

            ' show the source filename.
            Me.ResultFileTextBox.Text = DebugFile

            ' create the temp dir if not present.
            If Not Directory.Exists(_tempPath) Then
                ' The folder must exist before extraction, because the archive is unpacked into
                ' it.
                Directory.CreateDirectory(_tempPath)
            End If

            ' extract the file data.
            Call New FastZip().ExtractZip(DebugFile, _tempPath, String.Empty)

            ' load the debug info.
            PopulateFromXml(_tempPath)

            ' register the loaded param.
            If Me._currentResultSet = ResultSet.ResultA Then
                ' The flag is set only after PopulateFromXml returns without throwing.
                Me.HasResultA = True

            Else
                Me.HasResultB = True

            End If

            ' ComputeDifferences returns at once until both sides are loaded, so the first file
            ' loaded leaves the difference column empty.
            ComputeDifferences()

        Catch

            ' The bare Catch takes every exception. PopulateFromXml shows its own message before
            ' rethrowing, so an XML failure produces two message boxes in a row.
            MsgBox(ResourceStrings.vc(2145156349) & _
                   Application.ProductName & _
                   ResourceStrings.vc(2145156297), _
                   MsgBoxStyle.Critical)

            ' clear the current result set.
            ResetControls(Me._currentResultSet)

            ' register the loaded param.
            If Me._currentResultSet = ResultSet.ResultA Then
                ' Clearing the flag stops ComputeDifferences from using this side until a later
                ' load succeeds.
                Me.HasResultA = False

            Else
                Me.HasResultB = False

            End If

        Finally

            ' Recursive delete removes the extracted files whether or not the load worked.
            If Directory.Exists(_tempPath) Then
                Directory.Delete(_tempPath, True)
            End If

            ' Restored last so the UI reflects the end of loading even after an error.
            Me.IsLoading = False
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Points every shared control field at the A controls when Target is ResultA and at the B
    ''' controls for any other value. IIf evaluates both branches, which only reads two fields here.
    ''' </summary>
    Private Sub BindControls(ByVal Target As ResultSet)

        Me.ResultFileTextBox = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.resultFileATextBox, _
                  Me.resultFileBTextBox), _
                  TextBox)

        ' Column 1 holds side A and column 2 holds side B, matching the sub-items that
        ' ComputeDifferences reads.
        Me.ValueColumn = _
            CInt(IIf(Target = _
                     ResultSet.ResultA, _
                     1, _
                     2))

        Me.MotherboardLabel = _
            CType(IIf(Target = _
                      ResultSet.ResultA, _
                      Me.motherboardALabel, _
                      Me.motherboardBLabel), _
                      Label)

        Me.ProcessorLabel = _
            CType(IIf(Target = _
                      ResultSet.ResultA, _
                      Me.processorALabel, _
                      Me.processorBLabel), _
                      Label)

        Me.VideoCardLabel = _
            CType(IIf(Target = _
                      ResultSet.ResultA, _
                      Me.videoCardALabel, _
                      Me.videoCardBLabel), _
                      Label)

        Me.OperatingSystemLabel = _
            CType(IIf(Target = _
                      ResultSet.ResultA, _
                      Me.operatingSystemALabel, _
                      Me.operatingSystemBLabel), _
                      Label)

        Me.MemoryLabel = _
            CType(IIf(Target = _
                      ResultSet.ResultA, _
                      Me.memoryALabel, _
                      Me.memoryBLabel), _
                      Label)

        Me.ProcessCountLabel = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.processCountALabel, _
                  Me.processCountBLabel), _
                  Label)

        Me.ResolutionLabel = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.resolutionALabel, _
                  Me.resolutionBLabel), _
                  Label)

        Me.AntiAliasingLabel = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.antiAliasingALabel, _
                  Me.antiAliasingBLabel), _
                  Label)

        Me.TextureFilteringLabel = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.textureFilteringALabel, _
                  Me.textureFilteringBLabel), _
                  Label)

        Me.VsProfileLabel = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.vsProfileALabel, _
                  Me.vsProfileBLabel), _
                  Label)

        Me.PsProfileLabel = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.psProfileALabel, _
                  Me.psProfileBLabel), _
                  Label)

        Me.FixedFramerateLabel = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.fixedFramerateALabel, _
                  Me.fixedFramerateBLabel), _
                  Label)

        Me.ForceFullPrecisionCheckBox = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.forceFullPrecisionACheckBox, _
                  Me.forceFullPrecisionBCheckBox), _
                  CheckBox)

        Me.DisableHWShadowMappingCheckBox = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.disableHWShadowMappingACheckBox, _
                  Me.disableHWShadowMappingBCheckBox), _
                  CheckBox)

        Me.DisablePostProcessingCheckBox = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.disablePostProcessingACheckBox, _
                  Me.disablePostProcessingBCheckBox), _
                  CheckBox)

        Me.ForceSoftwareVertexShaderCheckBox = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.forceSoftwareVertexShaderACheckBox, _
                  Me.forceSoftwareVertexShaderBCheckBox), _
                  CheckBox)

        Me.ColorMipmapsCheckBox = _
            CType(IIf(Target = _
                ResultSet.ResultA, _
                Me.colorMipmapsACheckBox, _
                Me.colorMipmapsBCheckBox), _
                CheckBox)

        Me.ForceSoftwareFPFilteringCheckBox = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.forceSoftwareFPFilteringACheckBox, _
                  Me.forceSoftwareFPFilteringBCheckBox), _
                  CheckBox)

    End Sub

    ''' <summary>
    ''' Binding comes first so the clearing below, and every later write in PopulateFromXml, goes to
    ''' the intended side.
    ''' </summary>
    Private Sub ResetControls(ByVal Target As ResultSet)

        BindControls(Target)

        Me.ResultFileTextBox.Text = String.Empty
        Me.MotherboardLabel.Text = String.Empty
        Me.ProcessorLabel.Text = String.Empty
        Me.VideoCardLabel.Text = String.Empty
        Me.OperatingSystemLabel.Text = String.Empty
        Me.MemoryLabel.Text = String.Empty
        Me.ProcessCountLabel.Text = String.Empty
        Me.ResolutionLabel.Text = String.Empty
        Me.AntiAliasingLabel.Text = String.Empty
        Me.TextureFilteringLabel.Text = String.Empty
        Me.VsProfileLabel.Text = String.Empty
        Me.PsProfileLabel.Text = String.Empty
        Me.FixedFramerateLabel.Text = String.Empty
        Me.ForceFullPrecisionCheckBox.Checked = False
        Me.DisableHWShadowMappingCheckBox.Checked = False
        Me.DisablePostProcessingCheckBox.Checked = False
        Me.ForceSoftwareVertexShaderCheckBox.Checked = False
        Me.ColorMipmapsCheckBox.Checked = False
        Me.ForceSoftwareFPFilteringCheckBox.Checked = False

        ' Each row loses both this side's value and the difference in column 3, because a
        ' difference is stale once either side changes.
        For Each Item As ListViewItem In Me.resultsList.Items

            Item.SubItems(Me.ValueColumn).Text = String.Empty
            Item.SubItems(3).Text = String.Empty

        Next

    End Sub

    ''' <summary>
    ''' Fills the bound side from two XML files in path_Output, whose names are appended directly to
    ''' the folder path. The info file is read first, then the list file. Each block shows its own
    ''' error and rethrows, so a failure in the first block skips the second.
    ''' </summary>
    Private Sub PopulateFromXml(ByVal path_Output As String)

        Dim path_ListXml As String = _
            path_Output & ResourceStrings.vc(2145156211)

        Dim path_InfoXml As String = _
            path_Output & ResourceStrings.vc(2145156193)

        Try

            Dim dsData As New DataSet

            ' Every lookup below indexes Rows(0). An absent table or empty table throws and lands
            ' in the Catch.
            dsData.ReadXml(path_InfoXml)

            Dim MotherboardRow As DataRow = _
                dsData.Tables(ResourceStrings.vc(2145156179)).Rows(0)

            ' The IIf returns the field text or an empty string, so the label starts with that
            ' field's text.
            Me.MotherboardLabel.Text = _
                CType(IIf(Not MotherboardRow(ResourceStrings.vc(2145156172)).ToString = String.Empty, _
                          MotherboardRow(ResourceStrings.vc(2145156172)).ToString, String.Empty), _
                          String)

            ' Each further field is appended only when non-empty, with its own resource prefix, so
            ' empty fields leave no stray separators in the middle.
            Me.MotherboardLabel.Text += _
                IIf(Not MotherboardRow(ResourceStrings.vc(2145153977)).ToString = String.Empty, _
                    ResourceStrings.vc(2145153965) & MotherboardRow(ResourceStrings.vc(2145153977)).ToString, _
                    String.Empty)

            Me.MotherboardLabel.Text += _
                IIf(Not MotherboardRow(ResourceStrings.vc(2145153948)).ToString = String.Empty, _
                    ResourceStrings.vc(2145153934) & MotherboardRow(ResourceStrings.vc(2145153948)).ToString, _
                    String.Empty)

            Me.MotherboardLabel.Text += _
                IIf(Not MotherboardRow(ResourceStrings.vc(2145154043)).ToString = String.Empty, _
                    ResourceStrings.vc(2145154024) & MotherboardRow(ResourceStrings.vc(2145154043)).ToString, _
                    String.Empty)

            Me.MotherboardLabel.Text += _
                IIf(Not MotherboardRow(ResourceStrings.vc(2145153984)).ToString = String.Empty, _
                    ResourceStrings.vc(2145153848) & MotherboardRow(ResourceStrings.vc(2145153984)).ToString, _
                    String.Empty)

            ' Trimming spaces, then "|" characters, then spaces again removes leading or trailing
            ' separators. For example, " | X | " becomes "| X |", then " X ", then "X".
            Me.MotherboardLabel.Text = Me.MotherboardLabel.Text.Trim
            Me.MotherboardLabel.Text = Me.MotherboardLabel.Text.Trim("|"c)
            Me.MotherboardLabel.Text = Me.MotherboardLabel.Text.Trim

            MotherboardRow = Nothing

            ' CStr on a DBNull column value throws, so a missing processor or video card value
            ' aborts this block.
            Me.ProcessorLabel.Text = _
                CStr(dsData.Tables(ResourceStrings.vc(2145153811)).Rows(0)(ResourceStrings.vc(2145153909)))

            Me.VideoCardLabel.Text = _
                CStr(dsData.Tables(ResourceStrings.vc(2145153912)).Rows(0)(ResourceStrings.vc(2145153875)))

            Dim OperatingSystemRow As DataRow = dsData.Tables(ResourceStrings.vc(2145153857)).Rows(0)

            ' Three operating system fields are joined with resource separators into one label.
            Me.OperatingSystemLabel.Text = _
                CStr(OperatingSystemRow(ResourceStrings.vc(2145153701)) & ResourceStrings.vc(2145153706) & _
                     OperatingSystemRow(ResourceStrings.vc(2145153682)) & ResourceStrings.vc(2145157024) & _
                     OperatingSystemRow(ResourceStrings.vc(2145153948)) & ResourceStrings.vc(2145153672))

            OperatingSystemRow = Nothing

            Dim MemoryRow As DataRow = dsData.Tables(ResourceStrings.vc(2145153776)).Rows(0)

            ' The text is trimmed of spaces, converted, scaled by 1024 and rounded to a whole
            ' number. Example: "0.5000" becomes 0.5 * 1024 = 512, "10" 10240 and "0" 0.
            Me.MemoryLabel.Text = _
                CStr(Math.Round(CSng(MemoryRow.GetChildRows(ResourceStrings.vc(2145153774))(0). _
                GetChildRows(ResourceStrings.vc(2145153590))(0)(ResourceStrings.vc(2145153566)).ToString. _
                Trim) * 1024, 0)) & ResourceStrings.vc(2145153655)

            MemoryRow = Nothing

            ' The memory details table is optional. Without it, the label shows only the scaled
            ' total.
            If dsData.Tables.Contains(ResourceStrings.vc(2145153661)) Then

                Dim MemoryDetailsRow As DataRow = dsData.Tables(ResourceStrings.vc(2145153661)).Rows(0)

                Me.MemoryLabel.Text += _
                    ResourceStrings.vc(2145153642) & MemoryDetailsRow(ResourceStrings.vc(2145153606)).ToString.Trim & _
                    ResourceStrings.vc(2145153460) & MemoryDetailsRow(ResourceStrings.vc(2145153465)) & _
                    ResourceStrings.vc(2145153431) & MemoryDetailsRow(ResourceStrings.vc(2145153437)).ToString.Trim & _
                    ResourceStrings.vc(2145153524)

                MemoryDetailsRow = Nothing

            End If

            ' The process count is the number of rows in the table, not a value read from it.
            Me.ProcessCountLabel.Text = _
                CStr(dsData.Tables(ResourceStrings.vc(2145153508)).Rows.Count)

        Catch e As Exception

            ' The message is shown here and the exception rethrown, so LoadFile's Catch still
            ' resets the side.
            MsgBox(ResourceStrings.vc(2145153494) & e.Message, MsgBoxStyle.Critical)
            Throw e

        End Try

        ' The second file supplies the scores and the marker list.
        Try

            Dim dsData As New DataSet
            dsData.ReadXml(path_ListXml)

            Dim ScoresTable As DataTable = dsData.Tables(ResourceStrings.vc(2145153297))

            Dim RowCount As Integer = 0
            Dim ScoreItem As ListViewItem = Nothing

            ' Scores are matched to list items by position: row n fills item n. A table with more
            ' rows than the list has items throws ArgumentOutOfRange.
            For Each ScoreRow As DataRow In ScoresTable.Rows

                ScoreItem = Me.resultsList.Items(RowCount)
                ' The value and description are combined by FormatValue into the display text that
                ' ComputeDifferences later parses back.
                ScoreItem.SubItems(ValueColumn).Text = _
                    FormatValue( _
                    ScoreRow(ResourceStrings.vc(2145153295)).ToString, _
                    CStr(ScoreRow(ResourceStrings.vc(2145153400))))

                RowCount += 1

            Next

            ScoresTable = Nothing

            Dim MarkerTable As DataTable = _
                dsData.Tables(ResourceStrings.vc(2145153389))

            Dim MarkerRow As DataRow = Nothing

            ' The marker table is a flat list in which a key row is followed by its values. Each
            ' case reads RowIndex + 1 and some also read RowIndex + 3, skipping the row in
            ' between. A key too near the end reads past the last row and throws.
            For RowIndex As Integer = 0 To MarkerTable.Rows.Count - 1

                MarkerRow = MarkerTable.Rows(RowIndex)

                Select Case MarkerRow(ResourceStrings.vc(2145153373)).ToString

                    Case ResourceStrings.vc(2145153357)
                        ' This value is appended to the processor text already set from the info
                        ' file, not replacing it.
                        Me.ProcessorLabel.Text &= _
                            ResourceStrings.vc(2145153189) & _
                            MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString

                    Case ResourceStrings.vc(2145153195)

                        ' The video card text gets the next value appended unless that value
                        ' equals one specific resource string.
                        If Not MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145153164) Then

                            Me.VideoCardLabel.Text &= _
                                ResourceStrings.vc(2145153189) & _
                                MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString

                        End If

                    Case ResourceStrings.vc(2145153264)

                        If Not MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145153164) Then

                            Me.VideoCardLabel.Text &= _
                                ResourceStrings.vc(2145153233) & _
                                MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString

                        End If

                    Case ResourceStrings.vc(2145153230)
                        ' The two values at offsets 1 and 3 are joined with a resource separator.
                        Me.ResolutionLabel.Text = _
                            MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString & _
                            ResourceStrings.vc(2145153074) & _
                            MarkerTable.Rows(RowIndex + 3)(ResourceStrings.vc(2145153373)).ToString

                    Case ResourceStrings.vc(2145153082)

                        Me.AntiAliasingLabel.Text = _
                            MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString

                        ' The second value is appended only when the first character is a digit.
                        ' An empty value makes Text(0) throw.
                        If IsNumeric(Me.AntiAliasingLabel.Text(0)) Then

                            Me.AntiAliasingLabel.Text &= _
                                ResourceStrings.vc(2145153046) & _
                                MarkerTable.Rows(RowIndex + 3)(ResourceStrings.vc(2145153373)).ToString

                        End If

                    Case ResourceStrings.vc(2145153028)

                        Me.TextureFilteringLabel.Text = _
                            MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString

                        ' The extra value at offset 3 is added only when the first value equals
                        ' one specific resource string.
                        If Me.TextureFilteringLabel.Text = ResourceStrings.vc(2145153148) Then

                            Me.TextureFilteringLabel.Text &= _
                                ResourceStrings.vc(2145153706) & _
                                MarkerTable.Rows(RowIndex + 3)(ResourceStrings.vc(2145153373)).ToString & _
                                ResourceStrings.vc(2145153074)

                        End If

                    Case ResourceStrings.vc(2145153130)
                        Me.VsProfileLabel.Text = _
                            MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString

                    Case ResourceStrings.vc(2145153113)
                        Me.PsProfileLabel.Text = _
                            MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString

                    Case ResourceStrings.vc(2145153096)
                        Me.FixedFramerateLabel.Text = _
                            MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString

                    ' Each check box is ticked only when the next value equals one resource string
                    ' exactly. Any other value leaves it unticked.
                    Case ResourceStrings.vc(2145150237)
                        Me.ForceFullPrecisionCheckBox.Checked = _
                            MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145154978)

                    Case ResourceStrings.vc(2145150426)
                        Me.DisableHWShadowMappingCheckBox.Checked = _
                            MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145154978)

                    Case ResourceStrings.vc(2145150361)
                        Me.DisablePostProcessingCheckBox.Checked = _
                            MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145154978)

                    Case ResourceStrings.vc(2145150556)
                        Me.ForceSoftwareVertexShaderCheckBox.Checked = _
                            MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145154978)

                    Case ResourceStrings.vc(2145150468)
                        Me.ColorMipmapsCheckBox.Checked = _
                            MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145154978)

                    Case ResourceStrings.vc(2145150669)
                        Me.ForceSoftwareFPFilteringCheckBox.Checked = _
                            MarkerTable.Rows(RowIndex + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145154978)

                End Select

            Next

        Catch e As Exception

            MsgBox(ResourceStrings.vc(2145154984) & e.Message, MsgBoxStyle.Critical)
            Throw e

        End Try

    End Sub

    ''' <summary>
    ''' Builds the display text for one score. Positive values become the formatted number, a
    ''' separator and the adjusted description. Zero, negative values and values below zero after
    ''' conversion get one placeholder string instead. CDbl throws on non-numeric text, which the
    ''' caller's Catch reports.
    ''' </summary>
    Private Function FormatValue(ByVal NodeValue As String, _
                                 ByVal NodeDescription As String) As String

        Dim Value As Double = CDbl(NodeValue)
        Dim Result As String

        If Value > 0 Then

            ' A description containing any of three resource substrings gets a prefix. The removal
            ' below is applied afterwards.
            If NodeDescription.Contains(ResourceStrings.vc(2145155066)) OrElse _
                NodeDescription.Contains(ResourceStrings.vc(2145155050)) OrElse _
                NodeDescription.Contains(ResourceStrings.vc(2145155035)) Then
                NodeDescription = ResourceStrings.vc(2145155022) & NodeDescription
            End If

            If NodeDescription.Contains(ResourceStrings.vc(2145154870)) Then
                NodeDescription = NodeDescription.Replace(ResourceStrings.vc(2145154870), String.Empty).Trim
            End If

            ' The separator placed after the number is the same resource string that
            ' ComputeDifferences cuts at to recover the number.
            Result = (Format(Value, ResourceStrings.vc(2145154872)) & _
                      ResourceStrings.vc(2145153706) & NodeDescription).Trim

        Else
            ' The placeholder is what ComputeDifferences compares against to skip a row.
            Result = ResourceStrings.vc(2145154838)

        End If

        Return Result

    End Function

    ''' <summary>
    ''' Fills column 3 of each row with the absolute and percentage change from side A to side B, as
    ''' long as both sides are loaded.
    ''' </summary>
    Private Sub ComputeDifferences()

        If Not HasResultA OrElse _
            Not HasResultB Then
            Exit Sub
        End If

        Dim amount_A As String = _
            String.Empty

        Dim amount_B As String = _
            String.Empty

        Dim PercentChange As Double = _
            0

        For Each Item As ListViewItem In _
            Me.resultsList.Items

            amount_A = Item.SubItems(1).Text
            amount_B = Item.SubItems(2).Text

            ' A row is skipped when either side shows the placeholder, so neither a missing score
            ' nor a zero score is used as a divisor.
            If Not amount_A = ResourceStrings.vc(2145154838) AndAlso _
                Not amount_B = ResourceStrings.vc(2145154838) Then

                ' Everything from the first separator onward is removed, leaving only the number
                ' that FormatValue wrote.
                If amount_A.Contains(ResourceStrings.vc(2145153706)) Then
                    amount_A = amount_A.Remove(amount_A.IndexOf(ResourceStrings.vc(2145153706)))
                End If

                If amount_B.Contains(ResourceStrings.vc(2145153706)) Then
                    amount_B = amount_B.Remove(amount_B.IndexOf(ResourceStrings.vc(2145153706)))
                End If

                ' The change is relative to A and rounded to two places. For example, A = 200 and
                ' B = 250 gives (250 − 200) / 200 × 100 = 25.
                PercentChange = Math.Round(((CDbl(amount_B) - CDbl(amount_A)) / CDbl(amount_A)) * 100, 2)

                ' The absolute difference uses the same format string as the displayed values.
                Item.SubItems(3).Text = _
                    Format(CDbl(amount_B) - CDbl(amount_A), ResourceStrings.vc(2145154872))

                ' The percentage is appended inside resource separators after the absolute
                ' difference.
                Item.SubItems(3).Text &= _
                    ResourceStrings.vc(2145157024) & CStr(PercentChange) & ResourceStrings.vc(2145154844)

                ' Only positive changes get the extra prefix. Negative ones already carry a minus
                ' sign from formatting, and a zero change gets none.
                If PercentChange > 0 Then
                    Item.SubItems(3).Text = ResourceStrings.vc(2145154819) & Item.SubItems(3).Text
                End If

            End If

        Next

    End Sub

#End Region

End Class
