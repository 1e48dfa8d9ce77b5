Imports System.IO
Imports System.Xml.Serialization
Imports Navigator.Core.Common.Helpers
Imports DorleVo.clsDmsData

''' <summary>
''' PersistentSettings stores and retrieves cross-session settings to/from a file.
''' Data is stored in Local Settings, so per-user, per-computer, not synced in profile.
''' </summary>
''' <remarks></remarks>
Public Class PersistentSettings

    Public Settings As PersistentInnerSettings

    Private Shared ReadOnly Property tmpDirectory As String
        Get
            Try
                Return FolderHelper.AppDataDirectory
            Catch ex As Exception
                LogError("PersistentSettings_tmpDirectory - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    Public Sub New()
        getSettings()
    End Sub

    ''' <summary>
    ''' getSettings reads the settings from file
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub getSettings()
        Try
            ' Defaults come first, so a missing or unreadable file still leaves Settings usable,
            ' never Nothing.
            Settings = New PersistentInnerSettings
            Using _FileReader As New StreamReader(tmpDirectory & "\usersettings.xml")
                Dim _XmlSerializer As New XmlSerializer(Settings.GetType)
                Settings = _XmlSerializer.Deserialize(_FileReader)
                _FileReader.Close()
            End Using
        Catch ex As Exception
            LogError("PersistentSettings_getSettings - Error: " & ex.Message)
        End Try
    End Sub

    Public Shared Sub DeleteSettings()
        Try
            ' File.Delete does not throw when the file is absent.
            File.Delete(tmpDirectory & "\usersettings.xml")
        Catch ex As Exception
            LogError("PersistentSettings_DeleteSettings - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' saveSettings writes the settings to file
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub saveSettings()
        Try
            ' If writing fails after this delete, no file remains, and the next load falls back to
            ' defaults.
            DeleteSettings()
            Using _FileWriter As New StreamWriter(tmpDirectory & "\usersettings.xml")
                ' The serializer uses the runtime type, so that type must stay XML-serializable.
                Dim _XmlSerializer As New XmlSerializer(Settings.GetType)
                _XmlSerializer.Serialize(_FileWriter, Settings)
                _FileWriter.Close()
            End Using
        Catch ex As Exception
            DeleteSettings()
            LogError("PersistentSettings_saveSettings - Error: " & ex.Message)
        End Try
    End Sub

End Class
