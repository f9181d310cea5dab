Imports System.IO.Compression
Imports System.Reflection

''' <summary>
''' Each test runs its body inside a live program from Ui.WithProgram, reaching the window's private
''' state through reflection.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' The window's private HasResultA or HasResultB: whether the slot counts as loaded.
    ''' </summary>
    Private Shared Function Flag(ByVal name As String) As FieldInfo
        ' A name the window lacks gives Nothing, so the SetValue or GetValue after it throws
        ' NullReferenceException.
        Return GetType(frmMain).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
    End Function

    <Fact>
    Public Sub SettingsAreLoadedAtStartAndSavedAtClose()
        ' Ui.SettingsFile points XDG_CONFIG_HOME at the tests' folder first, so the program reads
        ' this file at start.
        Dim saved As New XmlSettings(Ui.SettingsFile())
        saved.WindowSize = New Drawing.Size(700, 560)
        saved.Save()

        Dim sizeAtStart As Drawing.Size
        Ui.WithProgram(Sub(main)
                           sizeAtStart = main.Size
                           ' In Normal state the Resize handler copies this size into
                           ' Settings.WindowSize, which exit writes to the file.
                           main.Size = New Drawing.Size(720, 590)
                           main.exitMenu.PerformClick()
                       End Sub)

        Assert.Equal(New Drawing.Size(700, 560), sizeAtStart)
        ' Load refills the same object from the file, so WindowSize now holds what the program
        ' saved at exit.
        XmlSettings.Load(saved)
        Assert.Equal(New Drawing.Size(720, 590), saved.WindowSize)
        File.Delete(Ui.SettingsFile())

        ' Settings loaded from a file of their own are saved back to it.
        Dim other As String = Path.Combine(Ui.ConfigHome, "other.xml")
        saved = New XmlSettings(other)
        XmlSettings.Load(saved)
        Assert.Equal(other, saved.GetFilePath())
    End Sub

    <Fact>
    Public Sub OpeningResultAReachesTheLoaderWhichClearsTheSlotOnError()
        Dim archive As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".zip")
        Using zip As ZipArchive = ZipFile.Open(archive, ZipArchiveMode.Create)
            ' The archive holds a single empty info.xml entry, and the assertions below show the
            ' loader treats it as an error.
            zip.CreateEntry("info.xml")
        End Using

        Ui.WithProgram(Sub(main)
                           main.tabControl.SelectedIndex = 1
                           main.processorALabel.Text = "sample"
                           Flag("HasResultA").SetValue(main, True)
                           Ui.Answers.Enqueue(Ui.FileAnswer(archive))
                           main.openResultAMenu.PerformClick()

                           Assert.Equal(0, main.tabControl.SelectedIndex)
                           ' Ui.Messages holds the text of each message box Ui answered, so two
                           ' boxes were shown during this open.
                           Assert.Equal(2, Ui.Messages.Count)
                           Assert.Equal(String.Empty, main.processorALabel.Text)
                           Assert.False(CBool(Flag("HasResultA").GetValue(main)))
                       End Sub)
    End Sub

    <Fact>
    Public Sub AFileDroppedOnTheListOpensIntoTheSelectedTabsSlot()
        Ui.WithProgram(Sub(main)
                           main.tabControl.SelectedIndex = 1
                           Flag("HasResultA").SetValue(main, True)
                           Flag("HasResultB").SetValue(main, True)
                           ' Not an archive: the loader's own error message alone.
                           Dim dropped As String = Path.GetTempFileName()
                           File.WriteAllText(dropped, "not an archive")
                           Dim data As New DataObject(DataFormats.FileDrop, New String() {dropped})
                           ' Calling the protected OnDragDrop runs the list's DragDrop handler
                           ' without a real drag, with Copy both allowed and chosen.
                           Ui.Raise(main.resultsList, "OnDragDrop", New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))

                           Assert.Equal(1, Ui.Messages.Count)
                           Assert.True(CBool(Flag("HasResultA").GetValue(main)))
                           ' With tab 1 selected the drop targets slot B, whose failed load clears
                           ' it, while A keeps its flag.
                           Assert.False(CBool(Flag("HasResultB").GetValue(main)))
                       End Sub)
    End Sub

    <Fact>
    Public Sub ClosingResultBClearsOnlyThatSlot()
        Ui.WithProgram(Sub(main)
                           main.processorALabel.Text = "result A"
                           main.processorBLabel.Text = "result B"
                           Flag("HasResultB").SetValue(main, True)
                           ' Only B is flagged loaded, so closing B has a slot to clear while A's
                           ' label stays.
                           main.closeResultBMenu.PerformClick()

                           Assert.Equal(String.Empty, main.processorBLabel.Text)
                           Assert.Equal("result A", main.processorALabel.Text)
                           Assert.False(CBool(Flag("HasResultB").GetValue(main)))
                       End Sub)
    End Sub

    <Fact>
    Public Sub ExportsWriteTheSectionsThatTheSettingsChoose()
        Dim resultFile As String = Path.GetTempFileName()
        Dim comparisonFile As String = Path.GetTempFileName()
        Ui.WithProgram(Sub(main)
                           main.Settings.ExportBenchmarkSettings = False
                           main.Settings.ExportEmptyFields = True
                           Ui.Answers.Enqueue(Ui.FileAnswer(resultFile))
                           main.exportResultAMenu.PerformClick()

                           main.Settings.ExportSystemInformation = False
                           main.Settings.ExportBenchmarkSettings = True
                           main.Settings.ExportEmptyFields = False
                           Ui.Answers.Enqueue(Ui.FileAnswer(comparisonFile))
                           ' The two exports differ in all three settings; the assertions pair
                           ' Data Resource: with system information, Description: with benchmark
                           ' settings and Huge Thanks To with empty fields.
                           main.contextExportResultComparisonMenu.PerformClick()
                       End Sub)

        Dim result As String = File.ReadAllText(resultFile)
        Assert.Contains("Data Resource:", result)
        Assert.DoesNotContain("Description:", result)
        Assert.Contains("Huge Thanks To", result)

        Dim comparison As String = File.ReadAllText(comparisonFile)
        Assert.DoesNotContain("Data Resource:", comparison)
        Assert.Contains("Description:", comparison)
        Assert.DoesNotContain("Huge Thanks To", comparison)
        ' The settings changed above are written when the window closes, so the file is removed
        ' before later tests.
        File.Delete(Ui.SettingsFile())
    End Sub

    <Fact>
    Public Sub TheTestMenuShowsTheWindowAndColumnSizes()
        Dim expected As String = String.Empty
        Ui.WithProgram(Sub(main)
                           main.mainWindowSizeMenu.PerformClick()
                           main.listViewColumnSizesMenu.PerformClick()
                           ' Each click returns once its message box is answered, and nothing
                           ' resizes the window in between, so this matches the first message.
                           expected = main.Size.ToString
                       End Sub)
        Assert.Equal(New String() {expected, "135120120130"}, Ui.Messages.ToArray())
    End Sub

    <Fact>
    Public Sub ACentredWindowIsCentredAgainAndKeptOnTheScreen()
        Ui.WithProgram(Sub(main)
                           Dim area As Drawing.Rectangle = Screen.PrimaryScreen.WorkingArea
                           main.Size = New Drawing.Size(700, 560)
                           ' 40 px right of centre is inside the 50 px band that ResizeBegin
                           ' accepts, and Top is exactly centred, so the flag is set.
                           main.Location = New Drawing.Point((area.Width - 700) \ 2 + 40, (area.Height - 560) \ 2)
                           Ui.Raise(main, "OnResizeBegin", EventArgs.Empty)
                           ' The size now differs from the one cached at ResizeBegin, which lets
                           ' ResizeEnd re-centre the window.
                           main.Size = New Drawing.Size(800, 600)
                           Ui.Raise(main, "OnResizeEnd", EventArgs.Empty)
                           Assert.InRange(main.Left, (area.Width - 800) \ 2 - 1, (area.Width - 800) \ 2 + 1)

                           ' 100 px short of the right edge is outside the band, so only the clamp
                           ' in ResizeEnd applies.
                           main.Location = New Drawing.Point(area.Right - 100, 5)
                           Ui.Raise(main, "OnResizeBegin", EventArgs.Empty)
                           main.Size = New Drawing.Size(700, 560)
                           Ui.Raise(main, "OnResizeEnd", EventArgs.Empty)
                           ' The clamp takes the smaller of Left and Right minus Width: with Right
                           ' at 1920, min(1820, 1220) gives 1220, which is Right minus 700.
                           Assert.Equal(area.Right - 700, main.Left)
                       End Sub)
    End Sub

End Class
