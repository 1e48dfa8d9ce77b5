''' <summary>
''' Declares saving a file from a path, comment and aut flag, plus a path getter.
''' </summary>
Public Interface IScanningFileRepository
    Function SaveFile(path As String, comment As String, aut As Boolean) As Boolean
    Function GetPath() As String
End Interface
