Imports System.IO.Compression
Imports System.Reflection

Public Class MainWindowTests

    Private Shared Function Loaded(ByVal main As frmMain, ByVal name As String) As Boolean
        Return CBool(GetType(frmMain).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(main))
    End Function

    Private Shared Sub Raise(ByVal main As frmMain, ByVal method As String)
        GetType(Form).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub SettingsAreLoadedAtStartAndSavedAtClose()
        Dim saved As New XmlSettings(Ui.SettingsFile())
        saved.WindowSize = New Drawing.Size(700, 560)
        saved.Save()

        Dim sizeAtStart As Drawing.Size
        Ui.WithProgram(Sub(main)
                           sizeAtStart = main.Size
                           main.Size = New Drawing.Size(720, 590)
                           main.GetSaveMenuItem.PerformClick()
                       End Sub)

        Assert.Equal(New Drawing.Size(700, 560), sizeAtStart)
        XmlSettings.Load(saved)
        Assert.Equal(New Drawing.Size(720, 590), saved.WindowSize)
        File.Delete(Ui.SettingsFile())
    End Sub

    <Fact>
    Public Sub OpeningResultAReachesTheLoaderWhichClearsTheSlotOnError()
        Dim archive As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".zip")
        Using zip As ZipArchive = ZipFile.Open(archive, ZipArchiveMode.Create)
            zip.CreateEntry("info.xml")
        End Using

        Ui.WithProgram(Sub(main)
                           main.MainTabs.SelectedIndex = 1
                           main.GetStatusLabel.Text = "sample"
                           GetType(frmMain).GetField("HasResultA", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(main, True)
                           Ui.Answers.Enqueue(Ui.FileAnswer(archive))
                           main.GetActionMenuItem.PerformClick()

                           Assert.Equal(0, main.MainTabs.SelectedIndex)
                           Assert.Equal(2, Ui.Messages.Count)
                           Assert.Equal(String.Empty, main.GetStatusLabel.Text)
                           Assert.False(Loaded(main, "HasResultA"))
                       End Sub)
    End Sub

    <Fact>
    Public Sub AFileDroppedOnTheListOpensIntoTheSelectedTabsSlot()
        Ui.WithProgram(Sub(main)
                           main.MainTabs.SelectedIndex = 1
                           GetType(frmMain).GetField("HasResultA", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(main, True)
                           GetType(frmMain).GetField("HasResultB", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(main, True)
                           ' Not an archive: the loader's own error message alone.
                           Dim data As New DataObject(DataFormats.FileDrop, New String() {Path.GetTempFileName()})
                           GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.GetModelList, New Object() {New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)})

                           Assert.Equal(1, Ui.Messages.Count)
                           Assert.True(Loaded(main, "HasResultA"))
                           Assert.False(Loaded(main, "HasResultB"))
                       End Sub)
    End Sub

    <Fact>
    Public Sub ClosingResultBClearsOnlyThatSlot()
        Ui.WithProgram(Sub(main)
                           main.GetStatusLabel.Text = "result A"
                           main.LightLabel.Text = "result B"
                           GetType(frmMain).GetField("HasResultB", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(main, True)
                           main.GetUndoMenuItem.PerformClick()

                           Assert.Equal(String.Empty, main.LightLabel.Text)
                           Assert.Equal("result A", main.GetStatusLabel.Text)
                           Assert.False(Loaded(main, "HasResultB"))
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
                           main.GetAboutMenuItem.PerformClick()

                           main.Settings.ExportSystemInformation = False
                           main.Settings.ExportBenchmarkSettings = True
                           main.Settings.ExportEmptyFields = False
                           Ui.Answers.Enqueue(Ui.FileAnswer(comparisonFile))
                           main.MenuItemFour.PerformClick()
                       End Sub)

        Dim result As String = File.ReadAllText(resultFile)
        Assert.Contains("Data Resource:", result)
        Assert.DoesNotContain("Description:", result)
        Assert.Contains("Huge Thanks To", result)

        Dim comparison As String = File.ReadAllText(comparisonFile)
        Assert.DoesNotContain("Data Resource:", comparison)
        Assert.Contains("Description:", comparison)
        Assert.DoesNotContain("Huge Thanks To", comparison)
        File.Delete(Ui.SettingsFile())
    End Sub

    <Fact>
    Public Sub TheTestMenuShowsTheWindowAndColumnSizes()
        Dim expected As String = String.Empty
        Ui.WithProgram(Sub(main)
                           main.FileMenuItem.PerformClick()
                           main.GetPrintMenuItem.PerformClick()
                           expected = main.Size.ToString
                       End Sub)
        Assert.Equal(New String() {expected, "135120120130"}, Ui.Messages.ToArray())
    End Sub

    <Fact>
    Public Sub ACentredWindowIsCentredAgainAndKeptOnTheScreen()
        Ui.WithProgram(Sub(main)
                           Dim area As Drawing.Rectangle = Screen.PrimaryScreen.WorkingArea
                           main.Size = New Drawing.Size(700, 560)
                           main.Location = New Drawing.Point((area.Width - 700) \ 2 + 40, (area.Height - 560) \ 2)
                           Raise(main, "OnResizeBegin")
                           main.Size = New Drawing.Size(800, 600)
                           Raise(main, "OnResizeEnd")
                           Assert.InRange(main.Left, (area.Width - 800) \ 2 - 1, (area.Width - 800) \ 2 + 1)

                           main.Location = New Drawing.Point(area.Right - 100, 5)
                           Raise(main, "OnResizeBegin")
                           main.Size = New Drawing.Size(700, 560)
                           Raise(main, "OnResizeEnd")
                           Assert.Equal(area.Right - 700, main.Left)
                       End Sub)
    End Sub

End Class
