<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.UpdatesGroupBox = New System.Windows.Forms.GroupBox()
        Me.ClearIgnoredLabel = New System.Windows.Forms.Label()
        Me.VersionHintLabel = New System.Windows.Forms.Label()
        Me.CheckUpdateLabel = New System.Windows.Forms.Label()
        Me.TooltipsCheckBox = New System.Windows.Forms.CheckBox()
        Me.CheckUpdatesCheckBox = New System.Windows.Forms.CheckBox()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelOptionsButton = New System.Windows.Forms.Button()
        Me.OptionsTabs = New System.Windows.Forms.TabControl()
        Me.GeneralTabPage = New System.Windows.Forms.TabPage()
        Me.ExportGroupBox = New System.Windows.Forms.GroupBox()
        Me.ExportEmptyFieldsCheckBox = New System.Windows.Forms.CheckBox()
        Me.ExportSystemInfoCheckBox = New System.Windows.Forms.CheckBox()
        Me.ExportBenchmarkCheckBox = New System.Windows.Forms.CheckBox()
        Me.InfoToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.RestoreDefaultsButton = New System.Windows.Forms.Button()
        Me.UpdatesGroupBox.SuspendLayout()
        Me.OptionsTabs.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.ExportGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'UpdatesGroupBox
        '
        Me.UpdatesGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpdatesGroupBox.Controls.Add(Me.ClearIgnoredLabel)
        Me.UpdatesGroupBox.Controls.Add(Me.VersionHintLabel)
        Me.UpdatesGroupBox.Controls.Add(Me.CheckUpdateLabel)
        Me.UpdatesGroupBox.Controls.Add(Me.TooltipsCheckBox)
        Me.UpdatesGroupBox.Controls.Add(Me.CheckUpdatesCheckBox)
        Me.UpdatesGroupBox.Location = New System.Drawing.Point(6, 6)
        Me.UpdatesGroupBox.Name = "UpdatesGroupBox"
        Me.UpdatesGroupBox.Size = New System.Drawing.Size(275, 84)
        Me.UpdatesGroupBox.TabIndex = 2
        Me.UpdatesGroupBox.TabStop = False
        Me.UpdatesGroupBox.Text = "Informational Options"
        '
        'ClearIgnoredLabel
        '
        Me.ClearIgnoredLabel.AutoSize = True
        Me.ClearIgnoredLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearIgnoredLabel.ForeColor = System.Drawing.Color.Blue
        Me.ClearIgnoredLabel.Location = New System.Drawing.Point(101, 60)
        Me.ClearIgnoredLabel.Name = "ClearIgnoredLabel"
        Me.ClearIgnoredLabel.Size = New System.Drawing.Size(113, 13)
        Me.ClearIgnoredLabel.TabIndex = 9
        Me.ClearIgnoredLabel.Text = "restore all"
        Me.InfoToolTip.SetToolTip(Me.ClearIgnoredLabel, "Restore all update versions that you chose to ignore.")
        '
        'VersionHintLabel
        '
        Me.VersionHintLabel.AutoSize = True
        Me.VersionHintLabel.Location = New System.Drawing.Point(90, 60)
        Me.VersionHintLabel.Name = "VersionHintLabel"
        Me.VersionHintLabel.Size = New System.Drawing.Size(9, 13)
        Me.VersionHintLabel.TabIndex = 8
        Me.VersionHintLabel.Text = "/"
        '
        'CheckUpdateLabel
        '
        Me.CheckUpdateLabel.AutoSize = True
        Me.CheckUpdateLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckUpdateLabel.ForeColor = System.Drawing.Color.Blue
        Me.CheckUpdateLabel.Location = New System.Drawing.Point(25, 60)
        Me.CheckUpdateLabel.Name = "CheckUpdateLabel"
        Me.CheckUpdateLabel.Size = New System.Drawing.Size(63, 13)
        Me.CheckUpdateLabel.TabIndex = 7
        Me.CheckUpdateLabel.Text = "check for updates now"
        '
        'TooltipsCheckBox
        '
        Me.TooltipsCheckBox.AutoSize = True
        Me.TooltipsCheckBox.Location = New System.Drawing.Point(9, 19)
        Me.TooltipsCheckBox.Name = "TooltipsCheckBox"
        Me.TooltipsCheckBox.Size = New System.Drawing.Size(195, 17)
        Me.TooltipsCheckBox.TabIndex = 5
        Me.TooltipsCheckBox.Text = "&Enable informational tooltips"
        Me.InfoToolTip.SetToolTip(Me.TooltipsCheckBox, "Enable or disable informational balloon tooltips.")
        Me.TooltipsCheckBox.UseVisualStyleBackColor = True
        '
        'CheckUpdatesCheckBox
        '
        Me.CheckUpdatesCheckBox.AutoSize = True
        Me.CheckUpdatesCheckBox.Location = New System.Drawing.Point(9, 40)
        Me.CheckUpdatesCheckBox.Name = "CheckUpdatesCheckBox"
        Me.CheckUpdatesCheckBox.Size = New System.Drawing.Size(154, 17)
        Me.CheckUpdatesCheckBox.TabIndex = 6
        Me.CheckUpdatesCheckBox.Text = "Check for updates on start"
        Me.InfoToolTip.SetToolTip(Me.CheckUpdatesCheckBox, "Check for updates when the program starts?")
        Me.CheckUpdatesCheckBox.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OkButton.Location = New System.Drawing.Point(131, 227)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(80, 28)
        Me.OkButton.TabIndex = 98
        Me.OkButton.Text = "&OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelOptionsButton
        '
        Me.CancelOptionsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelOptionsButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelOptionsButton.Location = New System.Drawing.Point(217, 227)
        Me.CancelOptionsButton.Name = "CancelOptionsButton"
        Me.CancelOptionsButton.Size = New System.Drawing.Size(80, 28)
        Me.CancelOptionsButton.TabIndex = 99
        Me.CancelOptionsButton.Text = "C&ancel"
        Me.CancelOptionsButton.UseVisualStyleBackColor = True
        '
        'OptionsTabs
        '
        Me.OptionsTabs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionsTabs.Controls.Add(Me.GeneralTabPage)
        Me.OptionsTabs.Location = New System.Drawing.Point(7, 7)
        Me.OptionsTabs.Name = "OptionsTabs"
        Me.OptionsTabs.SelectedIndex = 0
        Me.OptionsTabs.Size = New System.Drawing.Size(296, 211)
        Me.OptionsTabs.TabIndex = 0
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.ExportGroupBox)
        Me.GeneralTabPage.Controls.Add(Me.UpdatesGroupBox)
        Me.GeneralTabPage.Location = New System.Drawing.Point(4, 22)
        Me.GeneralTabPage.Name = "GeneralTabPage"
        Me.GeneralTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.GeneralTabPage.Size = New System.Drawing.Size(288, 185)
        Me.GeneralTabPage.TabIndex = 1
        Me.GeneralTabPage.Text = "General"
        Me.GeneralTabPage.UseVisualStyleBackColor = True
        '
        'ExportGroupBox
        '
        Me.ExportGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExportGroupBox.Controls.Add(Me.ExportEmptyFieldsCheckBox)
        Me.ExportGroupBox.Controls.Add(Me.ExportSystemInfoCheckBox)
        Me.ExportGroupBox.Controls.Add(Me.ExportBenchmarkCheckBox)
        Me.ExportGroupBox.Location = New System.Drawing.Point(6, 96)
        Me.ExportGroupBox.Name = "ExportGroupBox"
        Me.ExportGroupBox.Size = New System.Drawing.Size(275, 85)
        Me.ExportGroupBox.TabIndex = 8
        Me.ExportGroupBox.TabStop = False
        Me.ExportGroupBox.Text = "Export To XML"
        '
        'ExportEmptyFieldsCheckBox
        '
        Me.ExportEmptyFieldsCheckBox.AutoSize = True
        Me.ExportEmptyFieldsCheckBox.Location = New System.Drawing.Point(9, 61)
        Me.ExportEmptyFieldsCheckBox.Name = "ExportEmptyFieldsCheckBox"
        Me.ExportEmptyFieldsCheckBox.Size = New System.Drawing.Size(207, 17)
        Me.ExportEmptyFieldsCheckBox.TabIndex = 8
        Me.ExportEmptyFieldsCheckBox.Text = "Include empty fields from the benchmark"
        Me.InfoToolTip.SetToolTip(Me.ExportEmptyFieldsCheckBox, "Include all fields for a benchmark when exporting? If the field is empty, it will" & _
                " remain blank.")
        Me.ExportEmptyFieldsCheckBox.UseVisualStyleBackColor = True
        '
        'ExportSystemInfoCheckBox
        '
        Me.ExportSystemInfoCheckBox.AutoSize = True
        Me.ExportSystemInfoCheckBox.Location = New System.Drawing.Point(9, 19)
        Me.ExportSystemInfoCheckBox.Name = "ExportSystemInfoCheckBox"
        Me.ExportSystemInfoCheckBox.Size = New System.Drawing.Size(241, 17)
        Me.ExportSystemInfoCheckBox.TabIndex = 5
        Me.ExportSystemInfoCheckBox.Text = "Include information about the system"
        Me.InfoToolTip.SetToolTip(Me.ExportSystemInfoCheckBox, "Include the operating system, processor, and memory of the system?")
        Me.ExportSystemInfoCheckBox.UseVisualStyleBackColor = True
        '
        'ExportBenchmarkCheckBox
        '
        Me.ExportBenchmarkCheckBox.AutoSize = True
        Me.ExportBenchmarkCheckBox.Location = New System.Drawing.Point(9, 40)
        Me.ExportBenchmarkCheckBox.Name = "ExportBenchmarkCheckBox"
        Me.ExportBenchmarkCheckBox.Size = New System.Drawing.Size(247, 17)
        Me.ExportBenchmarkCheckBox.TabIndex = 6
        Me.ExportBenchmarkCheckBox.Text = "Include information about the benchmark"
        Me.InfoToolTip.SetToolTip(Me.ExportBenchmarkCheckBox, "Include information about the benchmark, like its ID, timing taken, notes, etc?")
        Me.ExportBenchmarkCheckBox.UseVisualStyleBackColor = True
        '
        'InfoToolTip
        '
        Me.InfoToolTip.AutoPopDelay = 30000
        Me.InfoToolTip.InitialDelay = 500
        Me.InfoToolTip.IsBalloon = True
        Me.InfoToolTip.ReshowDelay = 100
        Me.InfoToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.InfoToolTip.ToolTipTitle = "Informational tip"
        '
        'RestoreDefaultsButton
        '
        Me.RestoreDefaultsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RestoreDefaultsButton.Location = New System.Drawing.Point(12, 227)
        Me.RestoreDefaultsButton.Name = "RestoreDefaultsButton"
        Me.RestoreDefaultsButton.Size = New System.Drawing.Size(113, 28)
        Me.RestoreDefaultsButton.TabIndex = 97
        Me.RestoreDefaultsButton.Text = "&Restore Defaults"
        Me.RestoreDefaultsButton.UseVisualStyleBackColor = True
        '
        'frmOptions
        '
        Me.AcceptButton = Me.OkButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CancelOptionsButton
        Me.ClientSize = New System.Drawing.Size(309, 267)
        Me.Controls.Add(Me.RestoreDefaultsButton)
        Me.Controls.Add(Me.OptionsTabs)
        Me.Controls.Add(Me.CancelOptionsButton)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.UpdatesGroupBox.ResumeLayout(False)
        Me.UpdatesGroupBox.PerformLayout()
        Me.OptionsTabs.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        Me.ExportGroupBox.ResumeLayout(False)
        Me.ExportGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UpdatesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelOptionsButton As System.Windows.Forms.Button
    Friend WithEvents OptionsTabs As System.Windows.Forms.TabControl
    Friend WithEvents GeneralTabPage As System.Windows.Forms.TabPage
    Friend WithEvents CheckUpdatesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents InfoToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents TooltipsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CheckUpdateLabel As System.Windows.Forms.Label
    Friend WithEvents RestoreDefaultsButton As System.Windows.Forms.Button
    Friend WithEvents ExportGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ExportSystemInfoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ExportBenchmarkCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ExportEmptyFieldsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ClearIgnoredLabel As System.Windows.Forms.Label
    Friend WithEvents VersionHintLabel As System.Windows.Forms.Label
End Class
