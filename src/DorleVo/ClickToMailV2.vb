' Wraps a document-mailing web service for one branch. The constructor asks a host program for
' that branch's settings, and the other members use them to check file extensions, read and write
' template and mailing files, and query the account balance. Settings come from the nested
' ClickToMailParameters class, which loads its lists and credentials once through the clsDmsData
' instance the outer class creates and shares with it. Service replies are plain text made of
' "key: value" lines, and ResultHashTable turns them into a Hashtable before use.
Imports System.IO
Imports DorleVo.com.cfhdocmail

Public Class ClickToMailV2
    Implements IDisposable

    Private _uname As String = String.Empty
    Private _pword As String = String.Empty
    Private _branch As String = String.Empty
    Private _dms As clsDmsData
    Private _params As ClickToMailParameters
    Private _svc As DMWS
    Private _disposed As Boolean = False

    Public ReadOnly Property BranchNumber As String
        Get
            Return _branch
        End Get
    End Property

    ''' <summary>
    ''' Order matters here: _dms must exist before ClickToMailParameters is built, because that
    ''' constructor calls the host program through it. The credentials can only be copied once the
    ''' parameters are loaded.
    ''' </summary>
    Public Sub New(BranchNumber As String)
        _dms = New clsDmsData
        _svc = New DMWS
        _branch = BranchNumber
        _params = New ClickToMailParameters(_dms, BranchNumber)
        _uname = _params.DocMailUsername
        _pword = _params.DocMailPassword
    End Sub

    Public ReadOnly Property RemoteTemplatesDirectory As String
        Get
            Return _params.RemoteTemplateDirectory
        End Get
    End Property

    Public Function IsTemplateFileTypePermissable(FilePath As String) As Boolean
        Dim ext As String
        Try
            ' GetExtension returns the dot plus the extension, so Substring(1) drops the dot and
            ' ToUpper normalises case: "letter.docx" gives "DOCX". A path with no extension yields
            ' an empty string, Substring(1) then throws, and the Catch turns that into False.
            ext = Path.GetExtension(FilePath).Substring(1).ToUpper
            ' ArrayList.Contains compares with Equals, so only entries stored upper-case and
            ' without a dot can match.
            Return _params.PermittedTemplateFileExtensions.Contains(ext)

        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function GetAccountBalance() As Double
        ' Credentials are loaded once in the constructor, so an empty value here stays empty for
        ' the life of the instance.
        If _uname = String.Empty Or _pword = String.Empty Then Throw New Exception("Username/Password not set")

        Dim BalanceHash As Hashtable = ResultHashTable(_svc.GetBalance(_uname, _pword, "Topup", "Text"))
        ' ResultHashTable collects an error reply under this key, so a service-side error surfaces
        ' as an exception carrying the full message text.
        If BalanceHash.ContainsKey("Error message") Then Throw New Exception(CStr(BalanceHash("Error message")))

        Try
            ' A missing key or an unparsable value throws, as does an error reply. The value is
            ' parsed with the invariant culture.
            Return Double.Parse(CStr(BalanceHash("Current balance")), System.Globalization.CultureInfo.InvariantCulture)
        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Function IsMailingFileTypePermissable(FilePath As String) As Boolean
        Dim ext As String
        Try
            ext = Path.GetExtension(FilePath).Substring(1).ToUpper
            Return _params.PermittedMailFileExtensions.Contains(ext)

        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function ReadTemplateFile(FilePath As String, Optional IsRemote As Boolean = False) As Byte()
        ' Unlike the Is...Permissable checks, a path without an extension is not caught here, so
        ' Substring throws instead of the method returning a result.
        Dim ext As String = Path.GetExtension(FilePath).Substring(1).ToUpper

        If Not _params.PermittedTemplateFileExtensions.Contains(ext) Then Throw New Exception("Template file format does not conform to a permissable type")

        ' Remote paths are read through the host data object and skip the File.Exists check, but
        ' the extension check above still applies to them.
        If IsRemote Then
            Return _dms.ReadFile(FilePath)
        End If

        If File.Exists(FilePath) Then
            Dim fs As FileStream = File.OpenRead(FilePath)
            Try
                Dim FileLength As Integer = fs.Length
                ' New Byte(n) declares the upper bound, hence FileLength - 1. An empty file gives
                ' New Byte(-1), which is a zero-length array.
                Dim fileData As Byte() = New Byte((FileLength - 1)) _
                {}
                fs.Read(fileData, 0, FileLength)

                Return fileData
            Finally
                fs.Close()
            End Try
        Else
            Throw New Exception("File does not exist")
        End If
    End Function


    Public Function ReadMailingFile(FilePath As String) As Byte()
        Dim ext As String = Path.GetExtension(FilePath).Substring(1).ToUpper

        If Not _params.PermittedMailFileExtensions.Contains(ext) Then Throw New Exception("Mailing file format does not conform to a permissable type")

        If File.Exists(FilePath) Then
            Dim fs As FileStream = File.OpenRead(FilePath)
            Try
                Dim FileLength As Integer = fs.Length
                Dim fileData As Byte() = New Byte((FileLength - 1)) _
                {}
                fs.Read(fileData, 0, FileLength)

                Return fileData
            Finally
                fs.Close()
            End Try
        Else
            Throw New Exception("File does not exist")
        End If
    End Function

    Public Sub SaveFileFromByteArray(FileData As Byte(), FilePath As String)
        ' FileMode.Create replaces any existing file at FilePath, and the Finally closes the
        ' stream even if Write fails.
        Dim fs As FileStream = New FileStream(FilePath, FileMode.Create)
        Try
            fs.Write(FileData, 0, FileData.Length)
        Finally
            fs.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Once a line with key "Error message" is seen, each later non-empty line is appended to that
    ''' value after a CRLF. So "Error message: Bad login" followed by "Retry" gives "Bad login"
    ''' &amp; vbCrLf &amp; "Retry". An empty reply gives an empty table.
    ''' </summary>
    Private Function ResultHashTable(ResultData As String) As Hashtable
        Dim HasError As Boolean = False
        Dim key As String
        Dim value As String
        Dim pos As Integer
        Dim ht As New Hashtable
        If ResultData = "" Then Return ht

        ' Splitting on CR and LF separately leaves an empty string between each CRLF pair, and the
        ' check below skips those.
        For Each line As String In ResultData.Split(vbCrLf.ToCharArray)
            If line <> "" Then
                If HasError Then
                    key = "Error message"
                    ht(key) = CStr(ht(key)) & vbCrLf & line
                Else
                    pos = line.IndexOf(": ")
                    ' The key is everything before the first ": " and the value is the rest, so
                    ' "Current balance: 12.50" maps "Current balance" to "12.50". A line with no
                    ' ": " makes pos -1, and Substring throws.
                    key = line.Substring(0, pos)
                    value = line.Substring(pos + 2, line.Length - pos - 2)

                    If key = "Error message" Then HasError = True
                    ' Hashtable.Add throws if the same key appears twice before any error line.
                    ht.Add(key, value)
                End If
            End If
        Next

        Return ht
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub


    Protected Overridable Sub Dispose(disposing As Boolean)
        If _disposed Then Exit Sub

        If disposing Then
            If Not IsNothing(_dms) Then
                _dms.Dispose()
                _dms = Nothing
            End If


            If Not IsNothing(_svc) Then
                _svc.Dispose()
                _svc = Nothing
            End If

            If Not IsNothing(_params) Then
                ' Terminate disposes the parameter object's reference to clsDmsData, which is the
                ' instance passed in from the outer constructor. It also sets both extension lists
                ' to Nothing.
                _params.Terminate()
            End If
        End If

        _disposed = True
    End Sub

    Public Sub EnsureDisposed()
    End Sub

    Private Class ClickToMailParameters

        Private _ctmUsername As String = String.Empty
        Private _ctmPassword As String = String.Empty
        Private _dms As clsDmsData
        Private _allowedTemplateExtensionList As ArrayList
        Private _allowedMailfileExtensionList As ArrayList
        Private _remoteDirectory As String = String.Empty

        Public ReadOnly Property DocMailUsername As String
            Get
                Return _ctmUsername
            End Get
        End Property

        Public ReadOnly Property DocMailPassword
            Get
                Return _ctmPassword
            End Get
        End Property

        Public ReadOnly Property PermittedTemplateFileExtensions As ArrayList
            Get
                Return _allowedTemplateExtensionList
            End Get
        End Property

        Public ReadOnly Property PermittedMailFileExtensions As ArrayList
            Get
                Return _allowedMailfileExtensionList
            End Get
        End Property

        Public ReadOnly Property RemoteTemplateDirectory As String
            Get
                Return _remoteDirectory
            End Get
        End Property

        Public Sub New(Dms As clsDmsData, BranchNumber As String)
            Dim rCount As Integer = 0
            Dim fCount As Integer = 0
            Dim i As Integer = 0
            _allowedMailfileExtensionList = New ArrayList
            _allowedTemplateExtensionList = New ArrayList

            _dms = Dms

            With _dms

                .CreateRecordOnly("args")
                .CreateRecordOnly("pars")

                .set_data("args", 1, 0, 0, BranchNumber)

                ' Sends "args", with the branch number in field 1, to WIN.CTM.PARS.GET, then
                ' replaces "pars" with the reply record read below.
                .set_record("pars", .CallProg("WIN.CTM.PARS.GET", .get_record("args")))

                rCount = .get_Dcount("pars", 1, 0) 'Template names
                fCount = .get_Dcount("pars", 2, 0) 'Mailfile names

                ' Values are numbered from 1. With a count of 0 the list stays empty, and every
                ' check against it returns False.
                For i = 1 To rCount
                    _allowedTemplateExtensionList.Add(.get_data("pars", 1, i, 0))
                Next

                For i = 1 To fCount
                    _allowedMailfileExtensionList.Add(.get_data("pars", 2, i, 0))
                Next

                ' Fields 3 to 5 hold single values: the remote template directory, the service
                ' username and the password.
                _remoteDirectory = .get_data("pars", 3, 0, 0)
                _ctmUsername = .get_data("pars", 4, 0, 0)
                _ctmPassword = .get_data("pars", 5, 0, 0)

            End With
        End Sub

        Public Sub Terminate()
            If Not IsNothing(_dms) Then _dms.Dispose()
            _dms = Nothing

            _allowedMailfileExtensionList.Clear()
            _allowedMailfileExtensionList = Nothing

            _allowedTemplateExtensionList.Clear()
            _allowedTemplateExtensionList = Nothing
        End Sub

    End Class

End Class
