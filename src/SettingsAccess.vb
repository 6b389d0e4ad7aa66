Friend Module SettingsAccess

    Function GetSettings() As My.MySettings
        Return My.Settings
    End Function

End Module
