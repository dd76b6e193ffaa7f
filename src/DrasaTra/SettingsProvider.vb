Namespace DrasaTra
''' <summary>
''' The saved user settings, under the two names the dialogs use.
''' </summary>
Friend Module SettingsProvider
    Friend ReadOnly Property Current As My.MySettings
        Get
            Return My.Settings
        End Get
    End Property

    Friend ReadOnly Property DBsettings As My.MySettings
        Get
            Return Current
        End Get
    End Property
End Module
End Namespace
