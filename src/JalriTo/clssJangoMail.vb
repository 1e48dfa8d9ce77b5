' Wraps the mail API client and the back-end parameter store so a branch can send transactional
' follow-up emails. JangoMail loads per-branch credentials and follow-up settings through
' clsDmsData, creates any missing transactional groups through the API, and writes the new group
' IDs back. SendTransactionalEmail then looks up the settings for a follow-up code, fills the
' template's HTML and plain-text bodies, and sends them. API replies are line-feed-separated text
' whose first line is a status; they are parsed into the shared _response array, and failures are
' reported through Processing_Error. The remaining classes carry the recipient, the sender, the
' send options, the authentication result and the result of each send.
Imports DorleVo
Imports DmsObjects

Public Class JangoMailAuthenticatedUser
    Private _success As Boolean = False
    Private _username As String = String.Empty
    Private _password As String = String.Empty
    Private _usernum As String = String.Empty
    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub

    ''' <summary>
    ''' Splits the reply on line feeds only, and does not inspect the first two lines. A three-line
    ''' reply whose third line is "123" gives UserNumber "123" and Success True. Two or four lines,
    ''' an empty third line, or a Nothing reply (caught) leave Success False and UserNumber empty.
    ''' </summary>
    Public Sub New(ApiResult As String)
        Try
            Dim lines As String()
            lines = ApiResult.Split(CChar(vbLf))
            If lines.Length = 3 Then
                _usernum = lines(2)
                _success = Not _usernum.Equals(String.Empty)
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JangoMail.New - Error: " & ex.Message)
        End Try
    End Sub
    Public ReadOnly Property UserNumber As String
        Get
            Return _usernum
        End Get
    End Property
    Public ReadOnly Property Success As Boolean
        Get
            Return _success
        End Get
    End Property
    ''' <summary>
    ''' Username and Password stay empty until AuthenticateUser copies them in after a successful
    ''' reply.
    ''' </summary>
    Public Property Username As String
        Get
            Return _username
        End Get
        Set(value As String)
            _username = value
        End Set
    End Property
    Public Property Password As String
        Get
            Return _password
        End Get
        Set(value As String)
            _password = value
        End Set
    End Property
End Class
Public Class JangoMailBaseClass
    Private _username As String = String.Empty
    Private _password As String = String.Empty
    Private _jangoMailApi As jangomail_api.JangoMail

    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub

    ''' <summary>
    ''' The API client is created once here and reused by every AuthenticateUser call on this
    ''' instance.
    ''' </summary>
    Public Sub New(Username As String, Password As String)
        Try
            _username = Username
            _password = Password
            _jangoMailApi = New jangomail_api.JangoMail()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JangoMail.New - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Passes the stored credentials to the API client and parses its reply, copying the
    ''' credentials into the result only when Success is True. If the API call throws, this returns
    ''' Nothing rather than a failed user, so callers must test for Nothing before reading Success.
    ''' </summary>
    Public Function AuthenticateUser() As JangoMailAuthenticatedUser
        Try
            Dim usr As New JangoMailAuthenticatedUser(_jangoMailApi.AuthenticateUser(_username, _password))
            If usr.Success Then
                usr.Username = _username
                usr.Password = _password
            End If
            Return usr
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JangoMail.AuthenticateUser - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
End Class
Public Class JangoMail
    Private Enum CallTypes
        getter = 0
        setter = 1
    End Enum
    Public Enum FollowUpTypes
        Service = 0
        MOT = 1
    End Enum
    ''' <summary>
    ''' Base name of the back-end program; Parameters appends ".GET" or ".SET" according to the
    ''' CallTypes value.
    ''' </summary>
    Private Const _paramsRpcName As String = "WIN.JANGOMAIL.PARAMS"
    Private _dms As New DorleVo.clsDmsData
    Private _brNo As String = String.Empty
    Private _uName As String = String.Empty
    Private _uid As String = String.Empty
    Private _pWord As String = String.Empty
    Private _paramsValid As Boolean = False
    ''' <summary>
    ''' A 1-based VB Collection of JangoMailSettings, one per follow-up entry, built by the
    ''' constructor. It is left Nothing when the parameter read fails.
    ''' </summary>
    Private _settings As Collection
    Private _err As String = String.Empty
    ''' <summary>
    ''' Holds the lines of the most recent API reply and is overwritten by every CheckProcessError
    ''' call, so index 2 must be read straight after the call that filled it.
    ''' </summary>
    Private _response As String()
    Private _thisServiceGroupID As String = String.Empty
    Private _thisServiceGroupName As String = "ServiceFollowUp"
    Private _thisMOTGroupName As String = "MOTFollowUp"
    Private _thisMOTGroupID As String = String.Empty
    Private _groupFields As String() = {"Name"}
    ''' <summary>
    ''' Carries either the reply lines of a failed API call or the failed parameter record split at
    ''' attribute marks.
    ''' </summary>
    Public Event Processing_Error(ByVal ErrorMsg As String())

    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub
    Public ReadOnly Property Username As String
        Get
            Return _uName
        End Get
    End Property
    Public ReadOnly Property Password As String
        Get
            Return _pWord
        End Get
    End Property
    Public ReadOnly Property UserID As String
        Get
            Return _uid
        End Get
    End Property
    ''' <summary>
    ''' Valid only after a successful load; if the parameter read failed, _settings is Nothing and
    ''' reading this throws.
    ''' </summary>
    Public ReadOnly Property ParameterCount As String
        Get
            Return CStr(_settings.Count)
        End Get
    End Property
    ''' <summary>
    ''' Index is 1-based, as in VB's Collection; an out-of-range index returns Nothing instead of
    ''' throwing.
    ''' </summary>
    Default Public ReadOnly Property Parameter(ByVal Index As Integer) As JangoMailSettings
        Get
            Try
                Return CType(_settings(Index), JangoMailSettings)
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
    End Property
    Public ReadOnly Property lastError() As String
        Get
            Return _err
        End Get
    End Property
    ''' <summary>
    ''' Becomes True only after the GET succeeds and the settings list is built; later failures to
    ''' create groups do not reset it.
    ''' </summary>
    Public ReadOnly Property valid() As Boolean
        Get
            Return _paramsValid
        End Get
    End Property
    ''' <summary>
    ''' All loading happens here: fetch the parameters, build the settings, then create any missing
    ''' groups. Every exception is swallowed, so callers check valid and lastError afterwards
    ''' instead of expecting an exception.
    ''' </summary>
    Public Sub New(ByVal BranchNumber As String)
        Try
            If _dms Is Nothing Then
                Throw New Exception("Unable to instatiate the clsDmsData object")
            End If

            _brNo = BranchNumber
            If Parameters(CallTypes.getter) Then

                ' After a successful GET, field 2 is the user name, field 3 the password and field
                ' 8 the user ID; field 1 was the status that Parameters checked.
                _uName = _dms.data("jangomailParameters", 2, 0, 0).Trim
                _pWord = _dms.data("jangomailParameters", 3, 0, 0).Trim
                _uid = _dms.data("jangomailParameters", 8, 0, 0).Trim
                _settings = New Collection

                ' Fields 5, 6 and 7 are parallel lists separated by value marks, and entry i of
                ' each list feeds fCode, newl and grpId for the i-th setting.
                Dim iArr() As String = _dms.data("jangomailParameters", 5, 0, 0).Split(CChar(clsDmsData.VM))
                Dim nArr() As String = _dms.data("jangomailParameters", 6, 0, 0).Split(CChar(clsDmsData.VM))
                Dim dArr() As String = _dms.data("jangomailParameters", 7, 0, 0).Split(CChar(clsDmsData.VM))

                ' Field 5 sets the count. If field 6 or 7 is shorter, the index error is
                ' swallowed, and every assignment from the failing one onward stays empty. For
                ' example, three codes but only two entries in field 6 leaves the third setting's
                ' newl and grpId both empty, so CheckGroupsExists then creates a group for it. An
                ' empty field 5 still splits into one empty entry, which adds one setting with an
                ' empty code.
                For cntr As Integer = 0 To iArr.Length - 1
                    Dim grpId As String = String.Empty
                    Dim fCode As String = String.Empty
                    Dim newl As String = String.Empty
                    Try
                        fCode = iArr(cntr)
                        newl = nArr(cntr)
                        grpId = dArr(cntr)
                    Catch

                    End Try

                    ' Settings are added without a key, so duplicate codes are allowed and
                    ' GetSettings returns the first of them.
                    _settings.Add(New JangoMailSettings(fCode, newl, grpId), Nothing, Nothing, Nothing)
                Next
                _paramsValid = True
                ' Runs only after the fields above have been copied out, because a SET call
                ' replaces the jangomailParameters record with its own reply.
                CheckGroupsExists()
            Else
                ' On failure, lastError already holds field 2; handlers receive the whole reply
                ' record split at attribute marks.
                RaiseEvent Processing_Error(_dms.record("jangomailParameters").StringVal.Split(CChar(clsDmsData.AM)))
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.JangoMail.New - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Settings are looked up by the FollowUp code. An unknown code makes that lookup return
    ''' Nothing, the member access on the next step throws, and the method returns Nothing. The
    ''' Subject argument is replaced by the template's subject. Recipient.EmailOptions must be
    ''' assigned beforehand, because its OptionsString is sent.
    ''' </summary>
    Public Function SendTransactionalEmail(ByVal Recipient As DmsJangoMailRecipient, ByVal FollowUp As String, ByVal Sender As DmsJangoMailSender, ByVal Subject As String, ByVal EmailTemplate As JangoMailHTMLTemplate, ByVal MimetoItm As MimetoDataItem) As TransactionalEmailResult
        Try
            Dim htmlMessage As String = String.Empty
            Dim txtMessage As String = String.Empty
            Dim reply As String = String.Empty
            Dim api As New jangomail_api.JangoMail
            Dim grpId As String = GetSettings(FollowUp).jmTransactionGroup

            ' get the subject
            Subject = EmailTemplate.Subject

            ' get the Html Content
            htmlMessage = EmailTemplate.InsertFieldsHtml(MimetoItm)

            ' get the plain text content
            txtMessage = EmailTemplate.InsertFieldsPlainText(MimetoItm)

            If Not api Is Nothing Then
                ' Sends using _uid and _pWord as credentials, with the plain-text and HTML bodies
                ' and the recipient's option string.
                reply = api.SendTransactionalEmail(_uid,
                                                   _pWord,
                                                   Sender.EmailAddress,
                                                   Sender.Name,
                                                   Recipient.EmailAddress,
                                                   Subject,
                                                   txtMessage,
                                                   htmlMessage,
                                                   Recipient.EmailOptions.OptionsString)
            End If
            ' A first line of "0" means success, and the third line is then the transaction ID;
            ' otherwise the third line is the error message. For example, a three-line reply "0",
            ' "OK", "T1" gives success with transcationID "T1". A reply shorter than three lines
            ' throws on _response(2) and the method returns Nothing; on the failure path, the
            ' event has already fired by then.
            If Not CheckProcessError(reply) Then
                RaiseEvent Processing_Error(_response)
                Return New TransactionalEmailResult(Recipient.EmailAddress, False, _response(2), "")
            Else
                Return New TransactionalEmailResult(Recipient.EmailAddress, True, "", _response(2))
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JangoMail.SendTransactionalEmail - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Searches linearly with case-sensitive Equals: the first match wins, and no match returns
    ''' Nothing. Items are read late-bound, so each must expose followUpCode; a Nothing _settings
    ''' throws here, the catch handles it, and the result is Nothing.
    ''' </summary>
    Private Function GetSettings(ByVal Code As String) As JangoMailSettings
        Try
            For cntr As Integer = 1 To _settings.Count
                If _settings(cntr).followUpCode.Equals(Code) Then
                    Return CType(_settings(cntr), JangoMailSettings)
                End If
            Next
            Return Nothing
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JangoMail.GetSettings - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Clears every member of the follow-up's group, but only when that setting has a group ID. An
    ''' unknown code leaves jmg as Nothing, and the resulting exception goes to diagnostics rather
    ''' than to the caller.
    ''' </summary>
    Private Sub RemovePreviousMembers(ByVal FollowUp As String)
        Try
            Dim api As New jangomail_api.JangoMail
            Dim grpId As String = String.Empty
            Dim grpNm As String = String.Empty
            Dim jmg As JangoMailSettings = GetSettings(FollowUp)

            grpId = jmg.jmTransactionGroup
            grpNm = jmg.followUpDescription

            If Not api Is Nothing Then
                If grpId.Length <> 0 Then
                    If Not CheckProcessError(api.Groups_DeleteAllMembers(_uName, _pWord, grpId)) Then
                        RaiseEvent Processing_Error(_response)
                    End If
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JangoMail.RemovePreviousMembers - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' For each setting with an empty group ID, this creates a group named after its
    ''' description and takes the third reply line as the new ID. Settings are written back
    ''' once, and only if at least one group was added. A successful reply with fewer than three
    ''' lines throws, which abandons the rest of the loop and the write-back.
    ''' </summary>
    Private Sub CheckGroupsExists()
        Try
            Dim api As New jangomail_api.JangoMail
            Dim updatedId As String
            Dim updated As Boolean = False
            If Not api Is Nothing Then
                For cntr As Integer = 1 To _settings.Count
                    With CType(_settings(cntr), JangoMailSettings)
                        ' Only settings with no group ID reach the API, and each new group is
                        ' named after that setting's followUpDescription.
                        If .jmTransactionGroup.Length = 0 Then
                            updatedId = api.AddTransactionalGroup(_uName, _pWord, .followUpDescription)
                            ' A failed creation raises the event and leaves the group ID empty, so
                            ' the next construction tries to create that group again.
                            If Not CheckProcessError(updatedId) Then
                                RaiseEvent Processing_Error(_response)
                            Else
                                _settings(cntr).jmTransactionGroup = _response(2)
                                updated = True
                            End If
                        End If

                    End With
                Next
            End If
            If updated Then
                ' The Boolean result is discarded here, so a failed write-back shows only in
                ' lastError.
                Parameters(CallTypes.setter)
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.JangoMail.CheckGroupsExists - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Splits the reply on line feeds into _response and reports whether the first line is "0". A
    ''' Nothing or empty reply splits into one empty line and returns False, leaving _response with
    ''' a single element.
    ''' </summary>
    Private Function CheckProcessError(ByVal Response As String) As Boolean
        Try
            _response = Split(Response, vbLf)
            Return _response(0) = "0"
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JangoMail.CheckProcessError - Error: " & ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Both directions share the two scratch records, creating each on first use, and both replace
    ''' jangomailParameters with the program's reply. Success means field 1 equals "1"; otherwise
    ''' field 2 is copied into lastError. This differs from API replies, where "0" means success. An
    ''' exception returns False without setting lastError.
    ''' </summary>
    Private Function Parameters(ByVal CallType As CallTypes) As Boolean
        Try
            Dim api As String = _paramsRpcName
            With _dms
                If Not .RecordExists("jangomailParameters") Then
                    .CreateRecordOnly("jangomailParameters")
                End If
                If Not .RecordExists("jangomailArgs") Then
                    .CreateRecordOnly("jangomailArgs")
                End If
                Select Case CallType
                    Case CallTypes.getter
                        api += ".GET"
                        ' GET sends only the branch number, in field 1.
                        .data("jangomailArgs", 1, 0, 0) = _brNo
                        .record("jangomailParameters") = .callProg(api, .record("jangomailArgs"))
                    Case CallTypes.setter
                        api += ".SET"
                        ' Each setting fills value position cntr (1-based) of fields 1 to 3, which
                        ' keeps the three lists parallel.
                        For cntr As Integer = 1 To _settings.Count
                            Dim jms As JangoMailSettings = CType(_settings(cntr), JangoMailSettings)
                            .data("jangomailArgs", 1, cntr, 0) = jms.followUpCode
                            .data("jangomailArgs", 2, cntr, 0) = jms.followUpDescription
                            .data("jangomailArgs", 3, cntr, 0) = jms.jmTransactionGroup
                        Next
                        ' The SET layout differs from the GET reply: here field 4 is the user
                        ' name, 5 the password, 6 the user ID and 7 the branch, whereas GET
                        ' returns the first three at fields 2, 3 and 8.
                        .data("jangomailArgs", 7, 0, 0) = _brNo
                        .data("jangomailArgs", 6, 0, 0) = _uid
                        .data("jangomailArgs", 4, 0, 0) = _uName
                        .data("jangomailArgs", 5, 0, 0) = _pWord
                        .record("jangomailParameters") = .callProg(api, .record("jangomailArgs"))
                End Select
            End With
            If _dms.data("jangomailParameters", 1, 0, 0) = "1" Then
                Return True
            Else
                _err = _dms.data("jangomailParameters", 2, 0, 0)
                Return False
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JangoMail.Parameters - Error: " & ex.Message)
            Return False
        End Try
    End Function
End Class
Public Class DmsJangoMailRecipient
    Private _name As String = String.Empty
    Private _emailAdd As String = String.Empty
    Private _emailOptions As JangomailTransactionalEmailOptions

    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub
    Public Sub New(Name As String, EmailAddress As String)
        Try
            _name = Name
            _emailAdd = EmailAddress
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JangoMail.New - Error: " & ex.Message)
        End Try
    End Sub
    Public ReadOnly Property EmailAddress As String
        Get
            Return _emailAdd
        End Get
    End Property
    Public ReadOnly Property RecipientName As String
        Get
            Return _name
        End Get
    End Property
    ''' <summary>
    ''' Not set by the constructor, so it stays Nothing until assigned; SendTransactionalEmail reads
    ''' its OptionsString, so assign it before sending.
    ''' </summary>
    Public Property EmailOptions As JangomailTransactionalEmailOptions
        Get
            Return _emailOptions
        End Get
        Set(value As JangomailTransactionalEmailOptions)
            _emailOptions = value
        End Set
    End Property
End Class
''' <summary>
''' SendTransactionalEmail passes Name and EmailAddress from this class as the from fields.
''' </summary>
Public Class DmsJangoMailSender
    Private _name As String
    Private _email As String

    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub
    Public Sub New(Name As String, EmailAddress As String)
        Try
            _name = Name
            _email = EmailAddress
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JangoMail.New - Error: " & ex.Message)
        End Try
    End Sub
    Public ReadOnly Property Name As String
        Get
            Return _name
        End Get

    End Property
    Public ReadOnly Property EmailAddress As String
        Get
            Return _email
        End Get
    End Property

End Class
Public Class JangomailTransactionalEmailOptions
    Public Enum EmailEncodings
        Bit7 = 0
        Base64 = 1
        QuotedPrintable = 2
        None = 3
    End Enum
    Public Enum Priorities
        low = 0
        medium = 1
        high = 2
    End Enum

    Public Sub New()

    End Sub
    Private _replyto As String = String.Empty
    Private _cc As String = String.Empty
    Private _bcc As String = String.Empty
    Private _clickTrack As Boolean = False
    Private _openTrack As Boolean = False
    Private _readReceipt As Boolean = False
    ''' <summary>
    ''' _encoding and _priority hold the text that is sent (such as "Base 64" or "High"), not enum
    ''' values; an empty value means the key is left out of OptionsString.
    ''' </summary>
    Private _encoding As String = String.Empty
    Private _priority As String = String.Empty
    Private _grpId As String = String.Empty

    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub

    Public Property groupId As String
        Get
            Return _grpId
        End Get
        Set(value As String)
            _grpId = value
        End Set
    End Property
    Public Property replyToAddress As String
        Get
            Return _replyto
        End Get
        Set(value As String)
            _replyto = value
        End Set
    End Property
    Public Property cc As String
        Get
            Return _cc
        End Get
        Set(value As String)
            _cc = value
        End Set
    End Property
    Public Property bcc As String
        Get
            Return _bcc
        End Get
        Set(value As String)
            _bcc = value
        End Set
    End Property

    Public Property clickTrack As Boolean
        Get
            Return _clickTrack
        End Get
        Set(value As Boolean)
            _clickTrack = value
        End Set
    End Property
    Public Property openTrack As Boolean
        Get
            Return _openTrack
        End Get
        Set(value As Boolean)
            _openTrack = value
        End Set
    End Property
    Public Property readReceipt As Boolean
        Get
            Return _readReceipt
        End Get
        Set(value As Boolean)
            _readReceipt = value
        End Set
    End Property
    ''' <summary>
    ''' The getter maps the stored text back case-insensitively, and an empty or unknown value reads
    ''' as Bit7 even though nothing is sent. Setting None matches no case, so the previous text is
    ''' kept.
    ''' </summary>
    Public Property encoding As EmailEncodings
        Get
            Try
                Select Case _encoding.ToUpper

                    Case "7 BIT"
                        Return EmailEncodings.Bit7
                    Case "BASE 64"
                        Return EmailEncodings.Base64
                    Case "QUOTED PRINTABLE"
                        Return EmailEncodings.QuotedPrintable
                    Case Else
                        Return EmailEncodings.Bit7
                End Select
            Catch ex As Exception
                WriteDiagnostics("JalriTo.JangoMail.encoding - Error: " & ex.Message)
                Return EmailEncodings.Bit7
            End Try
        End Get
        Set(value As EmailEncodings)
            Try
                Select Case value
                    Case EmailEncodings.Bit7
                        _encoding = "7 Bit"
                    Case EmailEncodings.Base64
                        _encoding = "Base 64"
                    Case EmailEncodings.QuotedPrintable
                        _encoding = "Quoted Printable"
                End Select
            Catch ex As Exception
                WriteDiagnostics("JalriTo.JangoMail.encoding - Error: " & ex.Message)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Works like encoding: an unset value reads as low but is left out of OptionsString, and an
    ''' unlisted value keeps the previous text.
    ''' </summary>
    Public Property priority As Priorities
        Get
            Try
                Select Case _priority.ToUpper
                    Case "LOW"
                        Return Priorities.low
                    Case "MEDIUM"
                        Return Priorities.medium
                    Case "HIGH"
                        Return Priorities.high
                    Case Else
                        Return Priorities.low
                End Select
            Catch ex As Exception
                WriteDiagnostics("JalriTo.JangoMail.priority - Error: " & ex.Message)
                Return Priorities.low
            End Try
        End Get
        Set(value As Priorities)
            Try
                Select Case value
                    Case Priorities.low
                        _priority = "Low"
                    Case Priorities.medium
                        _priority = "Medium"
                    Case Priorities.high
                        _priority = "High"
                End Select
            Catch ex As Exception
                WriteDiagnostics("JalriTo.JangoMail.priority - Error: " & ex.Message)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Joins the options that are set as Key=Value pairs in a fixed order, separated by commas with
    ''' no spaces, and inserts values as they are. For example, clickTrack True, encoding Base64 and
    ''' groupId "42" give "ClickTrack=True,Encoding=Base 64,TransactionalGroupID=42". With no
    ''' options set, the result is an empty string.
    ''' </summary>
    Public ReadOnly Property OptionsString As String
        Get
            Try
                Dim flds As String = String.Empty
                If _replyto.Length > 0 Then
                    flds = "ReplyTo=" & _replyto
                End If
                If _cc.Length > 0 Then
                    If flds.Length > 0 Then
                        flds += ","
                    End If
                    flds += "CC=" & _cc
                End If
                If _bcc.Length > 0 Then
                    If flds.Length > 0 Then
                        flds += ","
                    End If
                    flds += "BCC=" & _bcc
                End If
                If _clickTrack Then
                    If flds.Length > 0 Then
                        flds += ","
                    End If
                    flds += "ClickTrack=True"
                End If
                If _openTrack Then
                    If flds.Length > 0 Then
                        flds += ","
                    End If
                    flds += "OpenTrack=True"
                End If
                If _readReceipt Then
                    If flds.Length > 0 Then
                        flds += ","
                    End If
                    flds += "Receipt=True"
                End If
                If _encoding.Length > 0 Then
                    If flds.Length > 0 Then
                        flds += ","
                    End If
                    flds += "Encoding=" & _encoding
                End If
                If _priority.Length > 0 Then
                    If flds.Length > 0 Then
                        flds += ","
                    End If
                    flds += "Priority=" & _priority
                End If
                If _grpId.Length > 0 Then
                    If flds.Length > 0 Then
                        flds += ","
                    End If
                    flds += "TransactionalGroupID=" & _grpId
                End If
                Return flds
            Catch ex As Exception
                WriteDiagnostics("JalriTo.JangoMail.OptionsString - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

End Class
Public Class TransactionalEmailResult
    Private _success As Boolean = False
    Private _err As String = String.Empty
    Private _transId As String = String.Empty
    Private _emailAddr As String = String.Empty

    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub
    ''' <summary>
    ''' SendTransactionalEmail fills only one of eMsg and tid, choosing by flag, and both come from
    ''' the third reply line.
    ''' </summary>
    Public Sub New(addr As String, flag As Boolean, eMsg As String, tid As String)
        Try
            _emailAddr = addr
            _success = flag
            _err = eMsg
            _transId = tid
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JangoMail.New - Error: " & ex.Message)
        End Try
    End Sub
    Public ReadOnly Property success As Boolean
        Get
            Return _success
        End Get
    End Property
    Public ReadOnly Property errorMessage As String
        Get
            Return _err
        End Get
    End Property
    Public ReadOnly Property transcationID As String
        Get
            Return _transId
        End Get
    End Property
    Public ReadOnly Property emailAddress As String
        Get
            Return _emailAddr
        End Get
    End Property
End Class
