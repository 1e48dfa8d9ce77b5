' Checks whether the DMS database and web server can be reached from this machine. The constructor
' finds a per-user Dms folder and reads the first line of serverlocation.ini and weblocation.ini
' into the database and web locations. DatabaseReachable calls two database programs through the
' supplied data object, then stores their replies and the elapsed time. WebAvailable opens the
' configured web address. Both tests clear LastError first. The data object is kept only when both
' ini files were read, so DatabaseReachable cannot return True unless the constructor read both
' files.
Imports System.Net
Imports System.Net.WebException

Public Class DmsNetTest
    Private ReadOnly _DatabaseLocation As String = String.Empty
    Private _WebLocation As String = String.Empty
    Private _dmsDir As String = String.Empty
    ''' <summary>
    ''' Filled in the constructor before GetDmsFolder runs, which walks these drives in the order
    ''' returned.
    ''' </summary>
    Private _logDrives() As String
    Private _err As String = String.Empty
    Private _dbInfo() As String
    ''' <summary>
    ''' Both file names are appended straight to _dmsDir, which always ends in a backslash when
    ''' found.
    ''' </summary>
    Private _serverIni As String = "serverlocation.ini"
    Private _webIni As String = "weblocation.ini"
    Private _datClass As clsDmsData

    '----------------------------------------------------------------------------------------------------
    Public Sub New(DatControl As clsDmsData)
        '----------------------------------------------------------------------------------------------------
        _logDrives = Environment.GetLogicalDrives

        ' Get directory for DMS.ini files
        _dmsDir = GetDmsFolder()

        ' An empty folder means no drive held serverlocation.ini, so both locations stay empty and
        ' _datClass stays Nothing.
        If _dmsDir.Length > 0 Then
            ' Read CorpLocation From ini file
            Try
                Dim sr As New IO.StreamReader(_dmsDir & _serverIni)
                _DatabaseLocation = sr.ReadLine
                ' ReadLine returns Nothing on an empty file, so this keeps the location a non-null
                ' string for later Length checks.
                If IsNothing(_DatabaseLocation) Then _DatabaseLocation = String.Empty
                sr.Close()

                ' Read Web address From ini file
                Dim webReader As New IO.StreamReader(_dmsDir & _webIni)
                _WebLocation = webReader.ReadLine
                If IsNothing(_WebLocation) Then _WebLocation = String.Empty
                webReader.Close()

                ' Define nav calss
                _datClass = DatControl

            Catch ex As Exception
                ' Any failure here, such as a missing weblocation.ini, skips the _datClass
                ' assignment, so DatabaseReachable later returns False.
                _err = ex.Message
            End Try
        End If
    End Sub

    '----------------------------------------------------------------------------------------------------
    Public ReadOnly Property LastError As String
        '----------------------------------------------------------------------------------------------------
        Get
            Return _err
        End Get
    End Property

    '----------------------------------------------------------------------------------------------------
    Public ReadOnly Property RootDrive As String
        '----------------------------------------------------------------------------------------------------
        Get
            Return _dmsDir
        End Get
    End Property

    '----------------------------------------------------------------------------------------------------
    Public ReadOnly Property DatabaseInformation As String()
        '----------------------------------------------------------------------------------------------------
        Get
            'Returns a string array containing 3 elements
            '0 - WIN.VERSION
            '1 - Jbase version
            '2 - Reply time In milliseconds
            Return _dbInfo
        End Get
    End Property

    '----------------------------------------------------------------------------------------------------
    Public Function DatabaseReachable() As Boolean
        '----------------------------------------------------------------------------------------------------
        Dim DmsVersion As String = String.Empty
        Dim JBVerion As String = String.Empty
        _err = String.Empty

        Try
            ' The measured reply time covers record creation and both program calls, not just one
            ' round trip.
            Dim StartTime As Date = Date.Now
            Dim ReplyTime As Integer

            With _datClass
                .CreateRecordOnly("version")
                .CreateRecordOnly("empty")

                DmsVersion = .CallProg("WIN.VERSION", .record("empty")).StringVal
                JBVerion = .CallProg("WIN.JBASE.SYSTEM", .record("empty")).StringVal
            End With

            ' CInt rounds to the nearest whole number, so 41.6 ms is stored as 42.
            ReplyTime = CInt(Date.Now.Subtract(StartTime).TotalMilliseconds)

            ' Joins the three values with the attribute mark and splits them apart again; a reply
            ' that itself contains the mark yields more than three elements.
            _dbInfo = (DmsVersion & clsDmsData.AM & JBVerion & clsDmsData.AM & CStr(ReplyTime)).Split(CChar(clsDmsData.AM))

            ' Split always returns at least one element, so reaching this line gives True; on
            ' failure _dbInfo keeps its earlier value.
            Return _dbInfo.Length > 0

        Catch

            ' Also reached when _datClass is Nothing, and _err is not set on this path.
            Return False

        End Try
    End Function

    '----------------------------------------------------------------------------------------------------
    Public Function WebAvailable() As Boolean
        '----------------------------------------------------------------------------------------------------
        If _WebLocation.Length = 0 Then Return True
        'Since the web connectivity requirement Is not yet known, we will allow the web check To return True
        'If no web address Is provided By the server.ini file.
        'The positive outcome of this test Is based On the dms web server being up And running.

        Dim isWebAvailable As Boolean = False
        Dim webClient As New WebClient
        _err = String.Empty

        Try
            Dim wsAddress As Uri = New Uri(_WebLocation)
            ' Any response that raises no exception counts as available; the stream is closed at
            ' once without being read.
            webClient.OpenRead(wsAddress.ToString).Close()
            isWebAvailable = True
            wsAddress = Nothing

        Catch wex As WebException
            ' Web errors only set LastError, while other failures such as a malformed address are
            ' also logged.
            _err = wex.Message

        Catch ex As Exception
            _err = ex.Message
            clsDmsData.LogError("DmsServerCl_WebAvailable - Error: " & ex.Message)

        End Try

        ' Every exception above is caught, so the client is disposed on each path.
        webClient.Dispose()
        Return isWebAvailable

    End Function

    '----------------------------------------------------------------------------------------------------
    Private Function GetDmsFolder() As String
        '----------------------------------------------------------------------------------------------------
        Try
            Dim folder As String = String.Empty

            'Check if the corpLocation value has been retrieved
            If Not IsNothing(_DatabaseLocation) AndAlso _logDrives.Length > 0 Then
                For Each drive In _logDrives
                    ' For example, drive C:\ gives C:\Dms\<user name>\, ending in a backslash so
                    ' file names can be appended.
                    folder = drive & "Dms\" & Environment.UserName & "\"
                    ' Only serverlocation.ini is tested; the first drive holding it wins, and
                    ' weblocation.ini is read later without a check.
                    If IO.Directory.Exists(folder) AndAlso IO.File.Exists(folder & "serverlocation.ini") Then Return folder
                Next
            End If

            Return String.Empty
        Catch ex As Exception
            clsDmsData.LogError("DmsServerCl_GetDmsFolder - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

End Class
