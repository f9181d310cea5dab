''' <summary>
''' Options dialog that loads the main form's settings into checkboxes and writes them back only
''' when OK is pressed, then saves and closes. Restore Defaults refills the General tab's checkboxes
''' from a newly constructed settings object without saving, so OK is still needed to keep those
''' values. Tooltip activity tracks its checkbox live. Clearing ignored update versions works apart
''' from OK and saves at once.
''' </summary>
Public Class frmOptions
    ''' <summary>
    ''' Shared by all instances; each constructor adds a weak reference under the SyncRoot lock, so
    ''' entries do not keep closed forms alive.
    ''' </summary>
    Shared _Open_Windows As New ArrayList()
    Private _Settings As XmlSettings

    Public Sub New()
        MyBase.New()
        SyncLock _Open_Windows.SyncRoot
            _Open_Windows.Add(New WeakReference(Me))
        End SyncLock

        ' Assigned before InitializeComponent, so the Load and OK handlers both use whatever
        ' object the main form's Settings returned here.
        _Settings = My.Forms.frmMain.Settings
        InitializeComponent()
    End Sub

    Private Sub frmOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.OptionsTabs.Select()

        Me.TooltipsCheckBox.Checked = _Settings.InfoTooltips
        Me.InfoToolTip.Active = _Settings.InfoTooltips

        Me.CheckUpdatesCheckBox.Checked = _Settings.CheckForUpdates

        Me.ExportSystemInfoCheckBox.Checked = _Settings.ExportSystemInformation
        Me.ExportBenchmarkCheckBox.Checked = _Settings.ExportBenchmarkSettings
        Me.ExportEmptyFieldsCheckBox.Checked = _Settings.ExportEmptyFields
    End Sub

    Private Sub OkButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkButton.Click
        Me.Cursor = Cursors.WaitCursor
        ' All five properties are assigned before the single Save call.
        With _Settings

            .InfoTooltips = Me.TooltipsCheckBox.Checked
            .CheckForUpdates = Me.CheckUpdatesCheckBox.Checked
            .ExportSystemInformation = Me.ExportSystemInfoCheckBox.Checked
            .ExportBenchmarkSettings = Me.ExportBenchmarkCheckBox.Checked
            .ExportEmptyFields = Me.ExportEmptyFieldsCheckBox.Checked

            .Save()
            Me.Cursor = Cursors.Default
            Me.Close()
        End With
    End Sub
    Private Sub RestoreDefaultsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RestoreDefaultsButton.Click
        If MsgBox("Are you sure you want to restore the default settings?" & _
                  vbCrLf & vbCrLf & "Currently selected settings will be lost.", _
                  MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Try
                ' A fresh XmlSettings supplies the default values and is never saved.
                Dim defaults As New XmlSettings
                ' Tabs are matched by window handle, and only the General page has a case, so
                ' other tabs leave their controls unchanged.
                Select Case Me.OptionsTabs.SelectedTab.Handle
                    Case Me.GeneralTabPage.Handle
                        Me.TooltipsCheckBox.Checked = defaults.InfoTooltips
                        ' Set directly because CheckedChanged fires only when the checked value
                        ' actually changes.
                        Me.InfoToolTip.Active = defaults.InfoTooltips
                        Me.CheckUpdatesCheckBox.Checked = defaults.CheckForUpdates

                        Me.ExportSystemInfoCheckBox.Checked = defaults.ExportSystemInformation
                        Me.ExportBenchmarkCheckBox.Checked = defaults.ExportBenchmarkSettings
                        Me.ExportEmptyFieldsCheckBox.Checked = defaults.ExportEmptyFields

                End Select
            Catch ex As Exception
                MsgBox("There was a problem restoring the app's default settings." & _
                       vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub TooltipsCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TooltipsCheckBox.CheckedChanged
        ' Lets the user preview the tooltip setting before pressing OK.
        Me.InfoToolTip.Active = Me.TooltipsCheckBox.Checked
    End Sub

    Private Sub CheckUpdateLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckUpdateLabel.Click
        My.Forms.frmUpdater.CheckUpdates(True, False)
    End Sub

    Private Sub ClearIgnoredLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearIgnoredLabel.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            ' An empty string means no versions are ignored, so there is nothing to clear or save.
            If _Settings.IgnoreUpdateVersions = String.Empty Then
                MsgBox("There are currently no update versions being ignored.", MsgBoxStyle.Information)
            Else
                _Settings.IgnoreUpdateVersions = String.Empty
                _Settings.Save()

                MsgBox("Ignored update versions cleared.", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MsgBox("There was an error clearing ignored update versions." & _
                   vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        Finally
            ' Runs even when Save or a message box throws, so the wait cursor is always reset.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
