''' <summary>
''' Drives the options dialog through the main window's Options menu and checks which choices reach
''' main.Settings and the settings file. Each test queues an action on Ui.Answers, and Ui hands the
''' modal dialog to it. The action sets boxes and presses a button, and the menu click returns once
''' the dialog closes.
''' </summary>
Public Class OptionsTests

    ''' <summary>
    ''' Answers holds actions on Form, so this wraps a typed action for the queue. Its cast throws
    ''' InvalidCastException if the next modal dialog is some other form.
    ''' </summary>
    Private Shared Function Options(ByVal action As Action(Of frmOptions)) As Action(Of Form)
        Return Sub(dialog) action(CType(dialog, frmOptions))
    End Function

    <Fact>
    Public Sub OkSavesTheChoicesAndCancelKeepsNone()
        Dim saved As New XmlSettings(Ui.SettingsFile())
        Ui.WithProgram(Sub(main)
                           Ui.Answers.Enqueue(Options(Sub(dialog)
                                                          dialog.ExportSystemInfoCheckBox.Checked = False
                                                          dialog.OkButton.PerformClick()
                                                      End Sub))
                           main.optionsMenu.PerformClick()
                           Assert.False(main.Settings.ExportSystemInformation)

                           Ui.Answers.Enqueue(Options(Sub(dialog)
                                                          ' The second opening shows the unchecked box that OK
                                                          ' kept.
                                                          Assert.False(dialog.ExportSystemInfoCheckBox.Checked)
                                                          dialog.ExportSystemInfoCheckBox.Checked = True
                                                          dialog.CancelOptionsButton.PerformClick()
                                                      End Sub))
                           main.optionsMenu.PerformClick()
                           ' Cancel left the setting as OK had made it, even though the box was
                           ' checked.
                           Assert.False(main.Settings.ExportSystemInformation)
                       End Sub)
        XmlSettings.Load(saved)
        ' The file read after the program ends also holds OK's choice.
        Assert.False(saved.ExportSystemInformation)
        File.Delete(Ui.SettingsFile())
    End Sub

    <Fact>
    Public Sub RestoreDefaultsResetsTheDialogOnly()
        Dim restored As Boolean = False
        Ui.WithProgram(Sub(main)
                           Ui.Answers.Enqueue(Options(Sub(dialog)
                                                          dialog.CheckUpdatesCheckBox.Checked = False
                                                          dialog.ExportEmptyFieldsCheckBox.Checked = True
                                                          dialog.RestoreDefaultsButton.PerformClick()
                                                          ' Restore defaults turns check updates on and export
                                                          ' empty fields off in the dialog. The result is
                                                          ' taken here, before Cancel, and asserted after the
                                                          ' program ends.
                                                          restored = dialog.CheckUpdatesCheckBox.Checked AndAlso Not dialog.ExportEmptyFieldsCheckBox.Checked
                                                          dialog.CancelOptionsButton.PerformClick()
                                                      End Sub))
                           main.optionsMenu.PerformClick()
                       End Sub)
        Assert.True(restored)
    End Sub

    <Fact>
    Public Sub ClearingIgnoredVersionsSavesAtOnce()
        Dim saved As New XmlSettings(Ui.SettingsFile())
        Ui.WithProgram(Sub(main)
                           main.Settings.IgnoreUpdateVersions = "2.0.0.0"
                           Ui.Answers.Enqueue(Options(Sub(dialog)
                                                          Ui.Raise(dialog.ClearIgnoredLabel, "OnClick", EventArgs.Empty)
                                                          dialog.CancelOptionsButton.PerformClick()
                                                      End Sub))
                           main.optionsMenu.PerformClick()
                           Assert.Equal("Ignored update versions cleared.", Ui.Messages(0))
                       End Sub)
        XmlSettings.Load(saved)
        ' The file read after the program ends has no ignored versions, although the dialog was
        ' cancelled.
        Assert.Equal(String.Empty, saved.IgnoreUpdateVersions)
        File.Delete(Ui.SettingsFile())
    End Sub

    <Fact>
    Public Sub AForcedUpdateCheckDisablesTheHelpItemUntilItEnds()
        Ui.WithProgram(Sub(main)
                           ' An update check at start may have disabled the item, so the test
                           ' waits until it is enabled.
                           Ui.WaitFor(Function() main.checkUpdateMenu.Enabled)
                           ' As an earlier check that found this version current leaves it.
                           GetType(frmUpdater).GetField("blnUpgraderOK", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, True)
                           main.checkUpdateMenu.PerformClick()
                           ' While the forced check runs, both the Help item and the options
                           ' dialog's check-update label stay disabled.
                           Assert.False(main.checkUpdateMenu.Enabled)
                           Assert.False(ThreeD06_Viewer.My.MyProject.Forms.frmOptions.CheckUpdateLabel.Enabled)
                           ' The menu item is enabled again when the check ends.
                           Ui.WaitFor(Function() main.checkUpdateMenu.Enabled)
                           ' "No update information", not "the latest version of 3D06 Viewer".
                           Assert.Equal(New String() {String.Empty}, Ui.Messages.ToArray())
                       End Sub)
    End Sub

    <Fact>
    Public Sub AboutNamesTheVersion()
        ' No answer is queued, so Ui presses the About box's first button and keeps its text.
        Ui.WithProgram(Sub(main) main.aboutMenu.PerformClick())
        Assert.Equal("3D06 Viewer 1.0.0.0", Ui.Messages(0))
    End Sub

End Class
