Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Debug Info Comparison "

    Private Sub LoadFile(ByVal DebugFile As String)

        Dim _tempPath As String = _
            My.Computer.FileSystem.SpecialDirectories.Temp & _
            ResourceStrings.vc(2145155314) & _
            Application.ProductName

        Try

            Me.Cursor = Cursors.WaitCursor

            ' The name is lower-cased before the suffix check, so the suffix string must be lower
            ' case to ever match. A mismatch goes to the generic Catch below.
            If Not DebugFile.ToLower.EndsWith( _
                ResourceStrings.vc(2145156241)) Then

                Throw New Exception(ResourceStrings.vc(2145156230))

            End If

            Me.IsLoading = True

            ' clear the current result set prior to comparison.
            ResetControls(Me._currentResultSet)

            ' show the source filename.
            Me.SourceTextBox.Text = DebugFile

            ' create the temp dir if not present.
            If Not Directory.Exists(_tempPath) Then
                Directory.CreateDirectory(_tempPath)
            End If

            ' extract the file data.
            f.dr(DebugFile, _tempPath, String.Empty)

            ' load the debug info.
            PopulateFromXml(_tempPath)

            ' register the loaded param.
            If Me._currentResultSet = ResultSet.ResultA Then
                Me.HasResultA = True

            Else
                Me.HasResultB = True

            End If

            ComputeDifferences()

        Catch

            ' Only the current slot is cleared and unflagged. The other slot keeps its data, and
            ' the shared difference column is blanked by ResetControls, so no stale difference
            ' remains.
            MsgBox(ResourceStrings.vc(2145156349) & _
                   Application.ProductName & _
                   ResourceStrings.vc(2145156297), _
                   MsgBoxStyle.Critical)

            ' clear the current result set.
            ResetControls(Me._currentResultSet)

            ' register the loaded param.
            If Me._currentResultSet = ResultSet.ResultA Then
                Me.HasResultA = False

            Else
                Me.HasResultB = False

            End If

        Finally

            If Directory.Exists(_tempPath) Then
                ' Runs on success and on failure, so the extracted files never outlive this call.
                ' Each load re-extracts into an emptied folder.
                Directory.Delete(_tempPath, True)
            End If

            Me.IsLoading = False
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Points the working fields at slot A's or slot B's controls, so one set of loading code
    ''' serves both. IIf evaluates both branches, so both getters run on every assignment.
    ''' </summary>
    Private Sub BindControls(ByVal Target As ResultSet)

        Me.SourceTextBox = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.resultFileATextBox, _
                  Me.resultFileBTextBox), _
                  TextBox)

        ' Slot A writes list column 1 and slot B column 2. Column 3 holds the shared difference.
        Me.ValueColumn = _
            CInt(IIf(Target = _
                     ResultSet.ResultA, _
                     1, _
                     2))

        Me.SummaryLabel = _
            CType(IIf(Target = _
                      ResultSet.ResultA, _
                      Me.motherboardALabel, _
                      Me.motherboardBLabel), _
                      Label)

        Me.TypeLabel = _
            CType(IIf(Target = _
                      ResultSet.ResultA, _
                      Me.processorALabel, _
                      Me.processorBLabel), _
                      Label)

        Me.DescriptionLabel = _
            CType(IIf(Target = _
                      ResultSet.ResultA, _
                      Me.videoCardALabel, _
                      Me.videoCardBLabel), _
                      Label)

        Me.DimensionsLabel = _
            CType(IIf(Target = _
                      ResultSet.ResultA, _
                      Me.operatingSystemALabel, _
                      Me.operatingSystemBLabel), _
                      Label)

        Me.WeightLabel = _
            CType(IIf(Target = _
                      ResultSet.ResultA, _
                      Me.memoryALabel, _
                      Me.memoryBLabel), _
                      Label)

        Me.CountLabel = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.processCountALabel, _
                  Me.processCountBLabel), _
                  Label)

        Me.FrequencyLabel = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.resolutionALabel, _
                  Me.resolutionBLabel), _
                  Label)

        Me.VoltageLabel = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.antiAliasingALabel, _
                  Me.antiAliasingBLabel), _
                  Label)

        Me.CurrentLabel = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.textureFilteringALabel, _
                  Me.textureFilteringBLabel), _
                  Label)

        Me.PowerLabel = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.vsProfileALabel, _
                  Me.vsProfileBLabel), _
                  Label)

        Me.EfficiencyLabel = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.psProfileALabel, _
                  Me.psProfileBLabel), _
                  Label)

        Me.NoiseLabel = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.fixedFramerateALabel, _
                  Me.fixedFramerateBLabel), _
                  Label)

        Me.FeatureOneCheck = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.forceFullPrecisionACheckBox, _
                  Me.forceFullPrecisionBCheckBox), _
                  CheckBox)

        Me.FeatureTwoCheck = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.disableHWShadowMappingACheckBox, _
                  Me.disableHWShadowMappingBCheckBox), _
                  CheckBox)

        Me.FeatureThreeCheck = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.disablePostProcessingACheckBox, _
                  Me.disablePostProcessingBCheckBox), _
                  CheckBox)

        Me.FeatureFourCheck = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.forceSoftwareVertexShaderACheckBox, _
                  Me.forceSoftwareVertexShaderBCheckBox), _
                  CheckBox)

        Me.FeatureFiveCheck = _
            CType(IIf(Target = _
                ResultSet.ResultA, _
                Me.colorMipmapsACheckBox, _
                Me.colorMipmapsBCheckBox), _
                CheckBox)

        Me.FeatureSixCheck = _
            CType(IIf(Target = _
                  ResultSet.ResultA, _
                  Me.forceSoftwareFPFilteringACheckBox, _
                  Me.forceSoftwareFPFilteringBCheckBox), _
                  CheckBox)

    End Sub

    Private Sub ResetControls(ByVal Target As ResultSet)

        BindControls(Target)

        Me.SourceTextBox.Text = String.Empty
        Me.SummaryLabel.Text = String.Empty
        Me.TypeLabel.Text = String.Empty
        Me.DescriptionLabel.Text = String.Empty
        Me.DimensionsLabel.Text = String.Empty
        Me.WeightLabel.Text = String.Empty
        Me.CountLabel.Text = String.Empty
        Me.FrequencyLabel.Text = String.Empty
        Me.VoltageLabel.Text = String.Empty
        Me.CurrentLabel.Text = String.Empty
        Me.PowerLabel.Text = String.Empty
        Me.EfficiencyLabel.Text = String.Empty
        Me.NoiseLabel.Text = String.Empty
        Me.FeatureOneCheck.Checked = False
        Me.FeatureTwoCheck.Checked = False
        Me.FeatureThreeCheck.Checked = False
        Me.FeatureFourCheck.Checked = False
        Me.FeatureFiveCheck.Checked = False
        Me.FeatureSixCheck.Checked = False

        ' Every list item must have at least four sub-items. Column 3 is cleared for either slot,
        ' because a difference is meaningless once one side changes.
        For Each Item As ListViewItem In Me.resultsList.Items

            Item.SubItems(Me.ValueColumn).Text = String.Empty
            Item.SubItems(3).Text = String.Empty

        Next

    End Sub

    Private Sub PopulateFromXml(ByVal path_Output As String)

        Dim path_ListXml As String = _
            path_Output & ResourceStrings.vc(2145156211)

        Dim path_InfoXml As String = _
            path_Output & ResourceStrings.vc(2145156193)

        Try

            Dim dsData As New DataSet

            dsData.ReadXml(path_InfoXml)

            ' Only the first row of each table is read. A missing table or an empty one throws,
            ' and the message below is shown before the rethrow.
            Dim FileData As DataRow = _
                dsData.Tables(ResourceStrings.vc(2145156179)).Rows(0)

            Me.SummaryLabel.Text = _
                CType(IIf(Not FileData(ResourceStrings.vc(2145156172)).ToString = String.Empty, _
                          FileData(ResourceStrings.vc(2145156172)).ToString, String.Empty), _
                          String)

            Me.SummaryLabel.Text += _
                IIf(Not FileData(ResourceStrings.vc(2145153977)).ToString = String.Empty, _
                    ResourceStrings.vc(2145153965) & FileData(ResourceStrings.vc(2145153977)).ToString, _
                    String.Empty)

            Me.SummaryLabel.Text += _
                IIf(Not FileData(ResourceStrings.vc(2145153948)).ToString = String.Empty, _
                    ResourceStrings.vc(2145153934) & FileData(ResourceStrings.vc(2145153948)).ToString, _
                    String.Empty)

            Me.SummaryLabel.Text += _
                IIf(Not FileData(ResourceStrings.vc(2145154043)).ToString = String.Empty, _
                    ResourceStrings.vc(2145154024) & FileData(ResourceStrings.vc(2145154043)).ToString, _
                    String.Empty)

            Me.SummaryLabel.Text += _
                IIf(Not FileData(ResourceStrings.vc(2145153984)).ToString = String.Empty, _
                    ResourceStrings.vc(2145153848) & FileData(ResourceStrings.vc(2145153984)).ToString, _
                    String.Empty)

            ' Trimming spaces, then '|', then spaces again removes a separator left at either end
            ' when an edge field is empty, e.g. "| B | C " becomes "B | C".
            Me.SummaryLabel.Text = Me.SummaryLabel.Text.Trim
            Me.SummaryLabel.Text = Me.SummaryLabel.Text.Trim("|"c)
            Me.SummaryLabel.Text = Me.SummaryLabel.Text.Trim

            FileData = Nothing

            Me.TypeLabel.Text = _
                CStr(dsData.Tables(ResourceStrings.vc(2145153811)).Rows(0)(ResourceStrings.vc(2145153909)))

            Me.DescriptionLabel.Text = _
                CStr(dsData.Tables(ResourceStrings.vc(2145153912)).Rows(0)(ResourceStrings.vc(2145153875)))

            Dim HeaderRow As DataRow = dsData.Tables(ResourceStrings.vc(2145153857)).Rows(0)

            Me.DimensionsLabel.Text = _
                CStr(HeaderRow(ResourceStrings.vc(2145153701)) & ResourceStrings.vc(2145153706) & _
                     HeaderRow(ResourceStrings.vc(2145153682)) & ResourceStrings.vc(2145157024) & _
                     HeaderRow(ResourceStrings.vc(2145153948)) & ResourceStrings.vc(2145153672))

            HeaderRow = Nothing

            Dim BlockA As DataRow = dsData.Tables(ResourceStrings.vc(2145153776)).Rows(0)

            ' The text is trimmed of spaces, converted, scaled by 1024 and rounded to a whole
            ' number. Example: "0.5000" becomes 0.5 * 1024 = 512, "10" 10240 and "0" 0.
            Me.WeightLabel.Text = _
                CStr(Math.Round(CSng(BlockA.GetChildRows(ResourceStrings.vc(2145153774))(0). _
                GetChildRows(ResourceStrings.vc(2145153590))(0)(ResourceStrings.vc(2145153566)).ToString. _
                Trim) * 1024, 0)) & ResourceStrings.vc(2145153655)

            BlockA = Nothing

            ' This table is optional. Without it the label keeps only the scaled value.
            If dsData.Tables.Contains(ResourceStrings.vc(2145153661)) Then

                Dim PropertyA As DataRow = dsData.Tables(ResourceStrings.vc(2145153661)).Rows(0)

                Me.WeightLabel.Text += _
                    ResourceStrings.vc(2145153642) & PropertyA(ResourceStrings.vc(2145153606)).ToString.Trim & _
                    ResourceStrings.vc(2145153460) & PropertyA(ResourceStrings.vc(2145153465)) & _
                    ResourceStrings.vc(2145153431) & PropertyA(ResourceStrings.vc(2145153437)).ToString.Trim & _
                    ResourceStrings.vc(2145153524)

                PropertyA = Nothing

            End If

            ' The count shown is the number of rows in the table, not a value read from the file.
            Me.CountLabel.Text = _
                CStr(dsData.Tables(ResourceStrings.vc(2145153508)).Rows.Count)

        Catch e As Exception

            ' The exception is rethrown, so LoadFile's Catch also shows its own message and clears
            ' the slot.
            MsgBox(ResourceStrings.vc(2145153494) & e.Message, MsgBoxStyle.Critical)
            Throw e

        End Try

        Try

            Dim dsData As New DataSet
            dsData.ReadXml(path_ListXml)

            Dim BlockB As DataTable = dsData.Tables(ResourceStrings.vc(2145153297))

            Dim RowCount As Integer = 0
            Dim ItemRow As ListViewItem = Nothing

            ' Rows are matched to list items by position, not by key. The list must already hold
            ' at least as many items as the table has rows, or Items(RowCount) throws.
            For Each ChildRow As DataRow In BlockB.Rows

                ItemRow = Me.resultsList.Items(RowCount)
                ItemRow.SubItems(ValueColumn).Text = _
                    FormatValue( _
                    ChildRow(ResourceStrings.vc(2145153295)).ToString, _
                    CStr(ChildRow(ResourceStrings.vc(2145153400))))

                RowCount += 1

            Next

            BlockB = Nothing

            Dim BlockC As DataTable = _
                dsData.Tables(ResourceStrings.vc(2145153389))

            Dim LevelData As DataRow = Nothing

            ' Markers and their values sit in consecutive rows: a value is read one row after its
            ' marker, and some markers also read three rows after. A marker near the end of the
            ' table without those following rows throws and aborts the load.
            For YCoordOffset As Integer = 0 To BlockC.Rows.Count - 1

                LevelData = BlockC.Rows(YCoordOffset)

                Select Case LevelData(ResourceStrings.vc(2145153373)).ToString

                    Case ResourceStrings.vc(2145153357)
                        Me.TypeLabel.Text &= _
                            ResourceStrings.vc(2145153189) & _
                            BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString

                    Case ResourceStrings.vc(2145153195)

                        If Not BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145153164) Then

                            Me.DescriptionLabel.Text &= _
                                ResourceStrings.vc(2145153189) & _
                                BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString

                        End If

                    Case ResourceStrings.vc(2145153264)

                        If Not BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145153164) Then

                            Me.DescriptionLabel.Text &= _
                                ResourceStrings.vc(2145153233) & _
                                BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString

                        End If

                    Case ResourceStrings.vc(2145153230)
                        Me.FrequencyLabel.Text = _
                            BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString & _
                            ResourceStrings.vc(2145153074) & _
                            BlockC.Rows(YCoordOffset + 3)(ResourceStrings.vc(2145153373)).ToString

                    Case ResourceStrings.vc(2145153082)

                        Me.VoltageLabel.Text = _
                            BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString

                        ' The value must be non-empty, because Text(0) on an empty string throws.
                        ' The second part is appended only when the value starts with a digit.
                        If IsNumeric(Me.VoltageLabel.Text(0)) Then

                            Me.VoltageLabel.Text &= _
                                ResourceStrings.vc(2145153046) & _
                                BlockC.Rows(YCoordOffset + 3)(ResourceStrings.vc(2145153373)).ToString

                        End If

                    Case ResourceStrings.vc(2145153028)

                        Me.CurrentLabel.Text = _
                            BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString

                        If Me.CurrentLabel.Text = ResourceStrings.vc(2145153148) Then

                            Me.CurrentLabel.Text &= _
                                ResourceStrings.vc(2145153706) & _
                                BlockC.Rows(YCoordOffset + 3)(ResourceStrings.vc(2145153373)).ToString & _
                                ResourceStrings.vc(2145153074)

                        End If

                    Case ResourceStrings.vc(2145153130)
                        Me.PowerLabel.Text = _
                            BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString

                    Case ResourceStrings.vc(2145153113)
                        Me.EfficiencyLabel.Text = _
                            BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString

                    Case ResourceStrings.vc(2145153096)
                        Me.NoiseLabel.Text = _
                            BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString

                    ' The box is checked only on an exact, case-sensitive match with the expected
                    ' string. Anything else, including an absent marker, leaves it unchecked after
                    ' the reset.
                    Case ResourceStrings.vc(2145150237)
                        Me.FeatureOneCheck.Checked = _
                            BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145154978)

                    Case ResourceStrings.vc(2145150426)
                        Me.FeatureTwoCheck.Checked = _
                            BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145154978)

                    Case ResourceStrings.vc(2145150361)
                        Me.FeatureThreeCheck.Checked = _
                            BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145154978)

                    Case ResourceStrings.vc(2145150556)
                        Me.FeatureFourCheck.Checked = _
                            BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145154978)

                    Case ResourceStrings.vc(2145150468)
                        Me.FeatureFiveCheck.Checked = _
                            BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145154978)

                    Case ResourceStrings.vc(2145150669)
                        Me.FeatureSixCheck.Checked = _
                            BlockC.Rows(YCoordOffset + 1)(ResourceStrings.vc(2145153373)).ToString = _
                            ResourceStrings.vc(2145154978)

                End Select

            Next

        Catch e As Exception

            MsgBox(ResourceStrings.vc(2145154984) & e.Message, MsgBoxStyle.Critical)
            Throw e

        End Try

    End Sub

    ''' <summary>
    ''' CDbl throws on non-numeric text. Zero or negative values yield the fixed placeholder that
    ''' ComputeDifferences looks for.
    ''' </summary>
    Private Function FormatValue(ByVal NodeValue As String, _
                                 ByVal NodeDescription As String) As String

        Dim Value As Double = CDbl(NodeValue)
        Dim Result As String

        If Value > 0 Then

            ' A description containing any of the three markers gets a fixed prefix before
            ' formatting.
            If NodeDescription.Contains(ResourceStrings.vc(2145155066)) OrElse _
                NodeDescription.Contains(ResourceStrings.vc(2145155050)) OrElse _
                NodeDescription.Contains(ResourceStrings.vc(2145155035)) Then
                NodeDescription = ResourceStrings.vc(2145155022) & NodeDescription
            End If

            If NodeDescription.Contains(ResourceStrings.vc(2145154870)) Then
                NodeDescription = NodeDescription.Replace(ResourceStrings.vc(2145154870), String.Empty).Trim
            End If

            Result = (Format(Value, ResourceStrings.vc(2145154872)) & _
                      ResourceStrings.vc(2145153706) & NodeDescription).Trim

        Else
            Result = ResourceStrings.vc(2145154838)

        End If

        Return Result

    End Function

    ''' <summary>
    ''' Fills column 3 with the absolute difference and the percentage change from A to B. Does
    ''' nothing until both slots have loaded successfully.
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

        Dim clr As Double = _
            0

        For Each Struct As ListViewItem In _
            Me.resultsList.Items

            amount_A = Struct.SubItems(1).Text
            amount_B = Struct.SubItems(2).Text

            ' Rows where either side holds the placeholder are skipped. FormatValue writes the
            ' placeholder for zero or negative values, so those rows never reach the division.
            If Not amount_A = ResourceStrings.vc(2145154838) AndAlso _
                Not amount_B = ResourceStrings.vc(2145154838) Then

                ' Everything from the first separator onward is the description FormatValue
                ' appended, so only the number before it is kept. The number format must never
                ' emit that separator.
                If amount_A.Contains(ResourceStrings.vc(2145153706)) Then
                    amount_A = amount_A.Remove(amount_A.IndexOf(ResourceStrings.vc(2145153706)))
                End If

                If amount_B.Contains(ResourceStrings.vc(2145153706)) Then
                    amount_B = amount_B.Remove(amount_B.IndexOf(ResourceStrings.vc(2145153706)))
                End If

                ' The values are parsed back from the displayed text, not the raw XML, so the
                ' result is only as precise as FormatValue's number format. Example: A = 200, B =
                ' 250 gives (250 - 200) / 200 * 100 = 25.
                clr = Math.Round(((CDbl(amount_B) - CDbl(amount_A)) / CDbl(amount_A)) * 100, 2)

                Struct.SubItems(3).Text = _
                    Format(CDbl(amount_B) - CDbl(amount_A), ResourceStrings.vc(2145154872))

                Struct.SubItems(3).Text &= _
                    ResourceStrings.vc(2145157024) & CStr(clr) & ResourceStrings.vc(2145154844)

                ' Only a strictly positive change gets this prefix. A zero change gets none.
                If clr > 0 Then
                    Struct.SubItems(3).Text = ResourceStrings.vc(2145154819) & Struct.SubItems(3).Text
                End If

            End If

        Next

    End Sub

#End Region

End Class
