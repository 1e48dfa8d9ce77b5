''' <summary>
''' Sends add, list and delete requests to the "WIN.NEW.FILE.LIBRARY" program through one clsDmsData
''' instance. Each request is a record whose field 1 holds an action code ("A", "L" or "D") and
''' whose field 2 carries ID, Type and a file name or description. Every request copies ID and Type,
''' so callers set them first, or AddFile derives them in automatic mode. AddFile asks the server
''' for a target path and then uploads the local file's bytes there. DeleteFile can look up a file
''' name in the tab-delimited ListOfFiles text, which the caller fills in, for example from GetList.
''' </summary>
Public Class NewFileLibrary
    Public ID As String
    Public Type As String
    Dim Dms As New clsDmsData
    Private _Dmslist As String 'tab chr delimited
    Public Sub New()

    End Sub
    Public Sub AddFile(filename As String, desc As String, Optional automatic As Boolean = False)
        Dim Datafromfile() As System.Byte 'all data from file uploaded

        If automatic Then
            ' In automatic mode desc must contain an underscore. The prefix picks Type and the
            ' part after the first underscore, minus its extension, becomes ID; for example
            ' "VEH_1234.pdf" gives Type 1 and ID "1234". An unknown prefix leaves Type as it was.
            Select Case desc.Split("_")(0)
                Case "JOB"
                    Type = 4
                Case "PL"
                    Type = 3
                Case "APP"
                    Type = 2
                Case "VEH"
                    Type = 1
                Case "CUS"
                    Type = 0
            End Select
            ID = System.IO.Path.GetFileNameWithoutExtension(desc.Split("_")(1))
        End If

        Dms.CreateRecordOnly("send")
        Dms.data("send", 1, 1, 0) = "A"
        Dms.data("send", 2, 1, 0) = ID
        Dms.data("send", 2, 2, 0) = Type
        Dms.data("send", 2, 3, 0) = filename
        Dms.data("send", 2, 4, 0) = desc
        Dms.data("send", 3, 0, 0) = Dms.navUser

        Dms.CreateRecordOnly("receive")
        Dms.record("receive") = Dms.CallProg("WIN.NEW.FILE.LIBRARY", Dms.record("send"))
        ' A first field of "1" means the server accepted the entry, and field 2 then holds the
        ' server path to write to; any other reply skips the upload silently.
        If Dms.data("receive", 1, 0, 0) = "1" Then
            Try
                Dim SERVERPATHFILE As String = Dms.data("receive", 2, 0, 0)
                Dim ms As New System.IO.MemoryStream
                Using MyFile = IO.File.Open(filename, IO.FileMode.Open)
                    ' The upper bound is Length - 1, so the array holds exactly Length bytes.
                    ReDim Datafromfile(MyFile.Length - 1)
                    MyFile.Read(Datafromfile, 0, MyFile.Length)
                End Using

                Dms.WriteFile(SERVERPATHFILE, Datafromfile)

                Datafromfile = Dms.ReadFile(SERVERPATHFILE)
                ms.Write(Datafromfile, 0, Datafromfile.GetLongLength(0))
                ms.Dispose()
            Catch ex As Exception
                ' Failures are shown to the user rather than rethrown, so callers cannot tell that
                ' the upload failed.
                clsDmsData.DmsMsgbox("ERROR: " & ex.Message & ".Please contact Help Desk.", vbOKOnly, "Error upload file")
            End Try
        End If
    End Sub
    Public Function GetList() As String
        Dms.CreateRecordOnly("send")
        Dms.data("send", 1, 0, 0) = "L"
        Dms.data("send", 2, 1, 0) = ID
        Dms.data("send", 2, 2, 0) = Type

        Dms.CreateRecordOnly("item")
        Dms.record("item") = Dms.CallProg("WIN.NEW.FILE.LIBRARY", Dms.record("send"))

        Return Dms.record("item").StringVal
    End Function

    Public Property ListOfFiles()
        Get
            Return _Dmslist
        End Get
        Set(ByVal value)
            _Dmslist = value
        End Set
    End Property
    Public Sub DeleteFile(ByVal fileID As String, Optional Fnam As String = "")
        Dms.CreateRecordOnly("deleteF")
        If Fnam = "" Then
            Dms.CreateRecordOnly("item")
            Dms.record("item").StringVal = ListOfFiles
            ' fileID is a field number in the list text, and value 1 of that field is taken as the
            ' file name; for example "2" selects the first value of the second field.
            Dms.data("deleteF", 2, 3, 0) = Dms.data("item", CInt(fileID), 1, 0)
        Else
            Dms.data("deleteF", 2, 3, 0) = Fnam
        End If
        Dms.data("deleteF", 1, 0, 0) = "D"

        Dms.data("deleteF", 2, 1, 0) = ID
        Dms.data("deleteF", 2, 2, 0) = Type

        Dms.data("deleteF", 3, 0, 0) = Dms.navUser
        ' The reply is not read, so this method gives no result to its caller.
        Dms.CallProg("WIN.NEW.FILE.LIBRARY", Dms.record("deleteF"))

    End Sub
End Class
