<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdater
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BodyPanel = New System.Windows.Forms.Panel()
        Me.DetailsGroup = New System.Windows.Forms.GroupBox()
        Me.InfoTextBox = New System.Windows.Forms.TextBox()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.IgnoreVersionCheckBox = New System.Windows.Forms.CheckBox()
        Me.DownloadButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.ThisVersionCaption = New System.Windows.Forms.Label()
        Me.NewVersionLabel = New System.Windows.Forms.Label()
        Me.NewVersionCaption = New System.Windows.Forms.Label()
        Me.ThisVersionLabel = New System.Windows.Forms.Label()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.UpdateWorker = New System.ComponentModel.BackgroundWorker()
        Me.BodyPanel.SuspendLayout()
        Me.DetailsGroup.SuspendLayout()
        Me.FooterPanel.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'BodyPanel
        '
        Me.BodyPanel.Controls.Add(Me.DetailsGroup)
        Me.BodyPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyPanel.Location = New System.Drawing.Point(0, 40)
        Me.BodyPanel.Name = ResourceStrings.GetString(2145144819)
        Me.BodyPanel.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.BodyPanel.Size = New System.Drawing.Size(304, 156)
        Me.BodyPanel.TabIndex = 0
        '
        'DetailsGroup
        '
        Me.DetailsGroup.Controls.Add(Me.InfoTextBox)
        Me.DetailsGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailsGroup.Location = New System.Drawing.Point(5, 0)
        Me.DetailsGroup.Name = ResourceStrings.GetString(2145144805)
        Me.DetailsGroup.Size = New System.Drawing.Size(294, 156)
        Me.DetailsGroup.TabIndex = 1
        Me.DetailsGroup.TabStop = False
        Me.DetailsGroup.Text = ResourceStrings.GetString(2145144789)
        '
        'InfoTextBox
        '
        Me.InfoTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InfoTextBox.Location = New System.Drawing.Point(3, 16)
        Me.InfoTextBox.Multiline = True
        Me.InfoTextBox.Name = ResourceStrings.GetString(2145144775)
        Me.InfoTextBox.ReadOnly = True
        Me.InfoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.InfoTextBox.Size = New System.Drawing.Size(288, 137)
        Me.InfoTextBox.TabIndex = 0
        '
        'FooterPanel
        '
        Me.FooterPanel.Controls.Add(Me.IgnoreVersionCheckBox)
        Me.FooterPanel.Controls.Add(Me.DownloadButton)
        Me.FooterPanel.Controls.Add(Me.CancelButton)
        Me.FooterPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FooterPanel.Location = New System.Drawing.Point(0, 196)
        Me.FooterPanel.Name = ResourceStrings.GetString(2145144777)
        Me.FooterPanel.Padding = New System.Windows.Forms.Padding(3)
        Me.FooterPanel.Size = New System.Drawing.Size(304, 46)
        Me.FooterPanel.TabIndex = 0
        '
        'IgnoreVersionCheckBox
        '
        Me.IgnoreVersionCheckBox.AutoSize = True
        Me.IgnoreVersionCheckBox.Location = New System.Drawing.Point(12, 14)
        Me.IgnoreVersionCheckBox.Name = ResourceStrings.GetString(2145144633)
        Me.IgnoreVersionCheckBox.Size = New System.Drawing.Size(112, 17)
        Me.IgnoreVersionCheckBox.TabIndex = 1
        Me.IgnoreVersionCheckBox.Text = ResourceStrings.GetString(2145144594)
        Me.IgnoreVersionCheckBox.UseVisualStyleBackColor = True
        '
        'DownloadButton
        '
        Me.DownloadButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DownloadButton.Location = New System.Drawing.Point(126, 7)
        Me.DownloadButton.Name = ResourceStrings.GetString(2145144584)
        Me.DownloadButton.Size = New System.Drawing.Size(80, 28)
        Me.DownloadButton.TabIndex = 2
        Me.DownloadButton.Text = ResourceStrings.GetString(2145144678)
        Me.DownloadButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(212, 7)
        Me.CancelButton.Name = ResourceStrings.GetString(2145143562)
        Me.CancelButton.Size = New System.Drawing.Size(80, 28)
        Me.CancelButton.TabIndex = 3
        Me.CancelButton.Text = ResourceStrings.GetString(2145143674)
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Controls.Add(Me.ThisVersionCaption)
        Me.HeaderPanel.Controls.Add(Me.NewVersionLabel)
        Me.HeaderPanel.Controls.Add(Me.NewVersionCaption)
        Me.HeaderPanel.Controls.Add(Me.ThisVersionLabel)
        Me.HeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.HeaderPanel.Name = ResourceStrings.GetString(2145144663)
        Me.HeaderPanel.Padding = New System.Windows.Forms.Padding(5)
        Me.HeaderPanel.Size = New System.Drawing.Size(304, 40)
        Me.HeaderPanel.TabIndex = 0
        '
        'ThisVersionCaption
        '
        Me.ThisVersionCaption.AutoSize = True
        Me.ThisVersionCaption.Location = New System.Drawing.Point(3, 6)
        Me.ThisVersionCaption.Name = ResourceStrings.GetString(2145155922)
        Me.ThisVersionCaption.Size = New System.Drawing.Size(68, 13)
        Me.ThisVersionCaption.TabIndex = 1
        Me.ThisVersionCaption.Text = ResourceStrings.GetString(2145144647)
        '
        'NewVersionLabel
        '
        Me.NewVersionLabel.AutoSize = True
        Me.NewVersionLabel.Location = New System.Drawing.Point(77, 20)
        Me.NewVersionLabel.Name = ResourceStrings.GetString(2145144499)
        Me.NewVersionLabel.Size = New System.Drawing.Size(40, 13)
        Me.NewVersionLabel.TabIndex = 4
        Me.NewVersionLabel.Text = ResourceStrings.GetString(2145144495)
        '
        'NewVersionCaption
        '
        Me.NewVersionCaption.AutoSize = True
        Me.NewVersionCaption.Location = New System.Drawing.Point(3, 20)
        Me.NewVersionCaption.Name = ResourceStrings.GetString(2145155909)
        Me.NewVersionCaption.Size = New System.Drawing.Size(70, 13)
        Me.NewVersionCaption.TabIndex = 2
        Me.NewVersionCaption.Text = ResourceStrings.GetString(2145144465)
        '
        'ThisVersionLabel
        '
        Me.ThisVersionLabel.AutoSize = True
        Me.ThisVersionLabel.Location = New System.Drawing.Point(77, 6)
        Me.ThisVersionLabel.Name = ResourceStrings.GetString(2145144462)
        Me.ThisVersionLabel.Size = New System.Drawing.Size(40, 13)
        Me.ThisVersionLabel.TabIndex = 3
        Me.ThisVersionLabel.Text = ResourceStrings.GetString(2145144495)
        '
        'frmUpdater
        '
        Me.AcceptButton = Me.DownloadButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        MyBase.CancelButton = Me.CancelButton
        Me.ClientSize = New System.Drawing.Size(304, 242)
        Me.Controls.Add(Me.BodyPanel)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.FooterPanel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(320, 280)
        Me.Name = ResourceStrings.GetString(2145144569)
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ResourceStrings.GetString(2145144552)
        Me.TopMost = True
        Me.BodyPanel.ResumeLayout(False)
        Me.DetailsGroup.ResumeLayout(False)
        Me.DetailsGroup.PerformLayout()
        Me.FooterPanel.ResumeLayout(False)
        Me.FooterPanel.PerformLayout()
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BodyPanel As System.Windows.Forms.Panel
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents DownloadButton As System.Windows.Forms.Button
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents NewVersionLabel As System.Windows.Forms.Label
    Friend WithEvents ThisVersionLabel As System.Windows.Forms.Label
    Friend WithEvents ThisVersionCaption As System.Windows.Forms.Label
    Friend WithEvents NewVersionCaption As System.Windows.Forms.Label
    Friend WithEvents InfoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents UpdateWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents DetailsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents IgnoreVersionCheckBox As System.Windows.Forms.CheckBox
End Class
