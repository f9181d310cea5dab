''' <summary>
''' The program's way to its single instances: the main window and its settings, the Options
''' dialog, the updater, My.Computer and My.Application. ParentProgram and Main() are one host.
''' </summary>
Friend NotInheritable Class AppHost

    Private Shared ReadOnly _host As New AppHost

    Friend Shared ReadOnly Property ParentProgram() As AppHost
        Get
            Return _host
        End Get
    End Property

    Friend Shared Function Main() As AppHost
        Return _host
    End Function

    Friend Shared Function Computer() As Microsoft.VisualBasic.Devices.Computer
        Return My.Computer
    End Function

    Friend Shared Function MyApp() As My.MyApplication
        Return My.Application
    End Function

    ''' <summary>
    ''' The main window, whose Settings field holds the user's settings.
    ''' </summary>
    Friend ReadOnly Property UserSettings() As frmMain
        Get
            Return My.Forms.frmMain
        End Get
    End Property

    Friend ReadOnly Property Updater() As frmUpdater
        Get
            Return My.Forms.frmUpdater
        End Get
    End Property

    Friend Function MainMenu() As frmMain
        Return My.Forms.frmMain
    End Function

    ''' <summary>
    ''' The Options dialog that Tools > Options shows.
    ''' </summary>
    Friend Function ToolStrip() As frmOptions
        Return My.Forms.frmOptions
    End Function

End Class
