Namespace Updater.Utils

    ''' <summary>
    ''' Layout version of Updater.ini: a file written under another version is deleted at start and
    ''' written again with the defaults.
    ''' </summary>
    Public NotInheritable Class UPDATER_CONFIG

        Public Const CURRENT_UPDATER_CONFIG_VERSION As Integer = 1

        Public NotInheritable Class ENTRIES_DEFAULTS
            Public Const CONFIG_INFO_VERSION As Integer = CURRENT_UPDATER_CONFIG_VERSION
        End Class

    End Class

End Namespace
