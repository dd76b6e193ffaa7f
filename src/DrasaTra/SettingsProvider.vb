Namespace DrasaTra
''' <summary>
''' The saved user settings that the dialogs use.
''' </summary>
Friend Module SettingsProvider
    Friend ReadOnly Property Current As My.MySettings
        Get
            Return My.Settings
        End Get
    End Property
End Module
End Namespace
