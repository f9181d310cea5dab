' Keeps the main window placed sensibly across user drags and records its size in the settings.
' When a drag starts, the ResizeBegin handler stores the current size and whether the window sits
' near the centre of the screen's working area in two shared fields. When the drag ends, the
' ResizeEnd handler reads those fields to decide whether to re-centre, then clamps the window
' inside the working area. The Resize handler copies the size into Settings whenever the window is
' Normal.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuItemZero As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fixedFramerateTitleLabel As System.Windows.Forms.Label
    Friend WithEvents psProfileTitleLabel As System.Windows.Forms.Label
    Friend WithEvents vsProfileTitleLabel As System.Windows.Forms.Label
    Friend WithEvents textureFilteringTitleLabel As System.Windows.Forms.Label
    Friend WithEvents antiAliasingTitleLabel As System.Windows.Forms.Label
    Friend WithEvents resolutionTitleLabel As System.Windows.Forms.Label
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents label4 As System.Windows.Forms.Label
    Friend WithEvents label5 As System.Windows.Forms.Label
    Friend WithEvents label7 As System.Windows.Forms.Label
    Friend WithEvents documentationMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents aboutMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents exportResultComparisonMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents separator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents separator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents contextExportResultComparisonMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents motherboardALabel As System.Windows.Forms.Label
    Friend WithEvents motherboardTitleLabel As System.Windows.Forms.Label
    Friend WithEvents motherboardBLabel As System.Windows.Forms.Label
    Friend WithEvents label11 As System.Windows.Forms.Label
    Friend WithEvents onlineDocumentationMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents checkUpdateMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents separator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents feedbackMenu As System.Windows.Forms.ToolStripMenuItem

    Private Sub UpdateCenteredFlag(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeBegin
        ' Stored so that ResizeEnd can tell a drag that changed the size from one that only moved
        ' the window.
        _cachedSize = Me.Size
        _centerWindow = False
        ' The window counts as centred within 50 pixels either side horizontally, and from 23
        ' above to 33 below vertically. For example, with a working area 1920 wide and a window
        ' 800 wide, the centred Left is (1920-800)*0.5 = 560, so any Left from 510 to 610 sets the
        ' flag.
        If Me.Left >= (My.Computer.Screen.WorkingArea.Width - Me.Width) * 0.5 - 50 And _
           Me.Left <= (My.Computer.Screen.WorkingArea.Width - Me.Width) * 0.5 + 50 And _
           Me.Top >= (My.Computer.Screen.WorkingArea.Height - Me.Height) * 0.5 - 23 And _
           Me.Top <= (My.Computer.Screen.WorkingArea.Height - Me.Height) * 0.5 + 33 Then
            _centerWindow = True
        End If
    End Sub

    ''' <summary>
    ''' A window that sat centred and changed size in the drag is centred again, and the window
    ''' is kept inside the screen's working area.
    ''' </summary>
    Private Sub frmMain_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        If _centerWindow AndAlso _cachedSize <> Me.Size Then Me.CenterToScreen()

        With My.Computer.Screen.WorkingArea
            ' With a working area from 0 to 1920, a window 800 wide at Left 1500 becomes Min(1500,
            ' 1120) = 1120. Max is applied last, so a window wider than the area is pinned to the
            ' area's left edge.
            Me.Left = Math.Max(.Left, Math.Min(Me.Left, .Right - Me.Width))
            Me.Top = Math.Max(.Top, Math.Min(Me.Top, .Bottom - Me.Height))
        End With
    End Sub

    ''' <summary>
    ''' Keeps the size while the window is Normal, so a maximised or minimised window still saves
    ''' the size it is restored to. Settings is Nothing until Load.
    ''' </summary>
    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.Settings IsNot Nothing AndAlso Me.WindowState = FormWindowState.Normal Then
            Me.Settings.WindowSize = Me.Size
        End If
    End Sub
End Class
