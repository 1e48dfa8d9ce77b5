''' <summary>
''' Loads, edits and saves the document settings for one template ID on a server, through two named
''' remote calls on a DorleVo.clsDmsData object. ReadFromServer fetches a "details" record and
''' copies its nine positional fields into typed fields, which callers then change through the
''' properties. ApplyChanges writes the properties back into "details", and SaveToServer sends that
''' record and reloads whatever the server returns. Two string snapshots of the record show whether
''' applied edits differ from the last server copy. Exceptions in the read, assign, save and apply
''' steps are logged, not thrown.
''' </summary>
Public Class SavedDocumentOptions

#Region "Class Variables"
    Const _rpcGet As String = "WIN.DOCMAIL.SETTINGS.LOAD"
    Const _rpcSet As String = "WIN.DOCMAIL.SETTINGS.SAVE"


    Dim _dms As DorleVo.clsDmsData
    Dim _ID As String
    ''' <summary>
    ''' Text of the details record as last received from either remote call; PopulatedFromServer and
    ''' HasChangedLocally both read it.
    ''' </summary>
    Dim _savedData As String
    ''' <summary>
    ''' Set equal to _savedData after each server round trip and replaced only by ApplyChanges, so
    ''' property edits do not count as changes until applied.
    ''' </summary>
    Dim _currentData As String
    Dim _isNew As Boolean

    Dim _colour As Boolean
    Dim _duplex As Boolean
    Dim _dformat As DocMailParameters.DocumentFormat
    Dim _tformat As DocMailParameters.TemplateFormat
    Dim _fontCode As String
    Dim _fontSize As Integer
    Dim _encryptPwd As String
    Dim _protectPwd As String
    Dim _fPath As String


#End Region

#Region "Class Properties"
    Public ReadOnly Property TemplateName() As String
        Get
            Return _ID
        End Get
    End Property

    Public Property isColour() As Boolean
        Get
            Return _colour
        End Get
        Set(ByVal value As Boolean)
            _colour = value
        End Set
    End Property
    Public Property isDuplex() As Boolean
        Get
            Return _duplex
        End Get
        Set(ByVal value As Boolean)
            _duplex = value
        End Set
    End Property
    ''' <summary>
    ''' Exposed as an Integer code; the setter stores any integer into the enum field without a
    ''' range check.
    ''' </summary>
    Public Property DocFormat() As Integer
        Get
            Return Int32.Parse(_dformat)
        End Get
        Set(ByVal value As Integer)
            _dformat = value
        End Set
    End Property
    Public Property TemplateFormat() As Integer
        Get
            Return Int32.Parse(_tformat)
        End Get
        Set(ByVal value As Integer)
            _tformat = value
        End Set
    End Property

    Public Property FontCode() As String
        Get
            Return _fontCode
        End Get
        Set(ByVal value As String)
            _fontCode = value
        End Set
    End Property
    Public Property FontSize() As Integer
        Get
            Return _fontSize
        End Get
        Set(ByVal value As Integer)
            _fontSize = value
        End Set
    End Property

    Public Property FilePath() As String
        Get
            Return _fPath
        End Get
        Set(ByVal value As String)
            _fPath = value
        End Set
    End Property
    Public Property EncryptionPassword() As String
        Get
            Return _encryptPwd
        End Get
        Set(ByVal value As String)
            _encryptPwd = value
        End Set
    End Property
    Public Property ProtectionPassword() As String
        Get
            Return _protectPwd
        End Get
        Set(ByVal value As String)
            _protectPwd = value
        End Set
    End Property

#End Region

#Region "Public Functions And Methods"
    Public Sub New(ByVal id As String)
        _ID = id
        _dms = New DorleVo.clsDmsData()
    End Sub

    ''' <summary>
    ''' Stays false if a remote call failed before assignment or if the server returned an empty
    ''' record.
    ''' </summary>
    Public ReadOnly Property PopulatedFromServer() As Boolean
        Get
            Return Not String.IsNullOrEmpty(_savedData)
        End Get
    End Property

    Public Sub ReadFromServer()
        Try
            If Not _dms.RecordExists("params") Then
                _dms.CreateRecordOnly("params")
            End If
            If Not _dms.RecordExists("details") Then
                _dms.CreateRecordOnly("details")
            End If

            ' The template ID goes in position 1 of "params", which is the only argument of the
            ' load call.
            _dms.data("params", 1, 0, 0) = _ID
            _dms.record("details") = _dms.CallProg(_rpcGet, _dms.record("params"))

            _savedData = _dms.record("details").StringVal
            ' Both snapshots match after a successful load, so HasChangedLocally is false until
            ' ApplyChanges runs.
            _currentData = _savedData
            AssignValuesFromServer()

        Catch e As Exception
            frmDmsBase.LogError("DmsDocMail_ReadFromServer - Error: " & e.Message)
        End Try
    End Sub

    Private Sub AssignValuesFromServer()
        Try
            ' Colour is stored inverted: only the exact text "False" means colour on, so an empty
            ' or any other value means off. Duplex below is true only for the exact text "True".
            _colour = _dms.data("details", 1, 0, 0) = "False" ' Colour Inverted
            ' Fields are assigned in order, so a non-numeric or empty value here throws and leaves
            ' duplex and every later field holding its previous value.
            _dformat = Int32.Parse(_dms.data("details", 2, 0, 0))
            _duplex = _dms.data("details", 3, 0, 0) = "True"
            _tformat = Int32.Parse(_dms.data("details", 4, 0, 0))
            _fontCode = _dms.data("details", 5, 0, 0)
            _fontSize = Int32.Parse(_dms.data("details", 6, 0, 0))
            _fPath = _dms.data("details", 7, 0, 0)
            _encryptPwd = _dms.data("details", 8, 0, 0)
            _protectPwd = _dms.data("details", 9, 0, 0)

        Catch e As Exception
            frmDmsBase.LogError("DmsDocMail_AssignValuesFromServer - Error: " & e.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing until "details" exists, which needs a prior ReadFromServer or ApplyChanges. It
    ''' sends the record as it stands, so property edits must be applied first.
    ''' </summary>
    Public Sub SaveToServer()
        Try
            If Not _dms.RecordExists("details") Then
                Exit Sub
            End If

            If Not _dms.RecordExists("params") Then
                _dms.CreateRecordOnly("params")
            End If
            If Not _dms.RecordExists("save") Then
                _dms.CreateRecordOnly("save")
            End If
            _dms.data("save", 1, 0, 0) = _ID
            ' Fields shift one place to make room for the ID; for example, nine details fields
            ' fill save positions 2 to 10.
            For i As Integer = 1 To _dms.record("details").DCount(DorleVo.clsDmsData.AM)
                _dms.data("save", i + 1, 0, 0) = _dms.data("details", i, 0, 0)
            Next
            ' The server's reply replaces the local record and becomes the new baseline for both
            ' snapshots.
            _dms.record("details") = _dms.CallProg(_rpcSet, _dms.record("save"))
            _savedData = _dms.record("details").StringVal
            _currentData = _savedData
            AssignValuesFromServer()

        Catch e As Exception
            frmDmsBase.LogError("DmsDocMail_SaveToServer - Error: " & e.Message)
        End Try
    End Sub
    Public Sub ApplyChanges()
        Try
            If Not _dms.RecordExists("details") Then
                _dms.CreateRecordOnly("details")
            End If
            With _dms
                ' Writes the inverse so the stored field keeps the inverted meaning that
                ' AssignValuesFromServer reads.
                .data("details", 1, 0, 0) = (Not isColour).ToString
                .data("details", 2, 0, 0) = DocFormat.ToString
                .data("details", 3, 0, 0) = isDuplex.ToString
                .data("details", 4, 0, 0) = TemplateFormat.ToString
                .data("details", 5, 0, 0) = FontCode
                .data("details", 6, 0, 0) = FontSize.ToString
                .data("details", 7, 0, 0) = FilePath
                .data("details", 8, 0, 0) = EncryptionPassword
                .data("details", 9, 0, 0) = ProtectionPassword
            End With
            ' Only the current snapshot changes, so HasChangedLocally reports true until
            ' SaveToServer or UndoChanges reloads.
            _currentData = _dms.record("details").StringVal

        Catch e As Exception
            frmDmsBase.LogError("DmsDocMail_ApplyChanges - Error: " & e.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Drops applied and unapplied edits by reloading from the server; if the load fails, the edits
    ''' stay and the error is only logged.
    ''' </summary>
    Public Sub UndoChanges()
        ReadFromServer()
    End Sub

    Public ReadOnly Property HasChangedLocally() As Boolean
        Get
            Return _savedData <> _currentData
        End Get
    End Property
    ''' <summary>
    ''' Only drops the reference; later read, save or apply calls then fail inside their Try blocks
    ''' and are just logged.
    ''' </summary>
    Public Sub Dispose()
        _dms = Nothing
    End Sub
#End Region


End Class
