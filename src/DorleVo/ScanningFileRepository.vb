' Connects the scanning plugin to NewFileLibrary: each scanned file's path, comment and automatic
' flag go to AddFile, and scans are stored in the temp scanner directory.
Imports Navigator.Plugins.ScanningUtil

public class ScanningFileRepository
    Implements IScanningFileRepository 

    Private ReadOnly _fileSavingService As NewFileLibrary

    Public Sub New()
        _fileSavingService = New NewFileLibrary()
    End Sub

    Public Function SaveFile(ByVal path As String, ByVal comment As String, ByVal aut As Boolean) As Boolean Implements IScanningFileRepository.SaveFile
        _fileSavingService.AddFile(path, comment, aut)
        ' Returns True whenever AddFile returns, since AddFile gives no result.
        Return True
    End Function

    Public Function GetPath() As String Implements IScanningFileRepository.GetPath
        Return Navigator.Core.Common.Helpers.FolderHelper.TempScannerDirectory
    End Function
End Class
