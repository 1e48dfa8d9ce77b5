' Wraps calls to the JangoMail web service for one branch and keeps per-activity settings (code,
' description, transactional group ID). It loads these settings, with the account credentials,
' from a back-end parameters record through a remote program call, and saves them back the same
' way. The JangoMail constructor runs the GET call, builds the settings collection, and then makes
' sure each activity has a transactional group on JangoMail. It creates any missing groups and, if
' it created one, writes the settings back with the SET call. Service replies are split on line
' feeds and held in a shared field, and a first line of "0" means success. The other classes hold
' recipient, sender, send-option, send-result and activity-setting values; the options class turns
' its non-empty fields into a comma-separated option string.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports DorleVo
Imports PrideRel

Public Class JangoMail
    ''' <summary>
    ''' Parameters appends ".GET" or ".SET" to this name to choose the remote operation.
    ''' </summary>
    Private Const _paramsRpcName As String = "WIN.JANGOMAIL.MASTER.PARAMS"
    Private _dms As New clsDmsData

    Private _brNo As String = String.Empty
    Private _uName As String = String.Empty
    Private _uid As String = String.Empty
    Private _pWord As String = String.Empty
    Private _paramsValid As Boolean = False
    ''' <summary>
    ''' A 1-based VB Collection with one JangoMailSettings per activity, filled by the constructor
    ''' and searched linearly; it stays Nothing when the GET call fails, so later lookups log an
    ''' exception and return Nothing.
    ''' </summary>
    Private _settings As Collection
    ''' <summary>
    ''' Holds field 2 of the reply whenever a GET or SET call does not report success in field 1.
    ''' </summary>
    Private _err As String = String.Empty
    ''' <summary>
    ''' Lines of the most recent service reply. Index 0 is the status, and after a successful group
    ''' creation index 2 holds the new group ID. Each call overwrites it, so it reflects only the
    ''' last reply.
    ''' </summary>
    Private _response() As String
    Private _thisServiceGroupID As String = String.Empty
    Private _thisServiceGroupName As String = "Service"
    Private _thisMOTGroupName As String = "MOT"
    Private _thisMOTGroupID As String = String.Empty
    Private _groupFields() As String = {"Name"}

    Public Enum ActivityTypes
        Service
        MOT
        CSI
    End Enum

    Private Enum CallTypes
        getter
        setter
    End Enum

    ''' <summary>
    ''' Raised with the reply lines of a failed service call, or with the parameters record split on
    ''' clsDmsData.AM when the GET call fails.
    ''' </summary>
    Public Event Processing_Error(ByVal ErrorMsg() As String)

    Public ReadOnly Property lastError As String
        Get
            Return _err
        End Get
    End Property

    ''' <summary>
    ''' Becomes True only after the settings are loaded and CheckGroupsExists returns without
    ''' throwing.
    ''' </summary>
    Public ReadOnly Property valid() As Boolean
        Get
            Return _paramsValid
        End Get
    End Property

    Public Property JangomailUsername() As String
        Get
            Return _uName
        End Get
        Set(ByVal Value As String)
            _uName = Value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return _pWord
        End Get
        Set(ByVal Value As String)
            _pWord = Value
        End Set
    End Property

    Public Property UserID() As String
        Get
            Return _uid
        End Get
        Set(ByVal Value As String)
            _uid = Value
        End Set
    End Property

    ''' <summary>
    ''' Activity is compared with each ActivityDescription using case-sensitive Equals. The setter
    ''' changes only the in-memory settings; nothing is written back, since only CheckGroupsExists
    ''' triggers the SET call.
    ''' </summary>
    Public Property GroupId(ByVal Activity As String) As Object
        Get
            Return GetSettingsItem(Activity).jmTransactionGroup
        End Get
        Set(ByVal Value As Object)
            SetSettingsItem(Activity, CStr(Value))
        End Set
    End Property

    ''' <summary>
    ''' The branch number must be stored before Parameters runs, because the GET call sends it as
    ''' its only argument.
    ''' </summary>
    Public Sub New(ByVal BranchNumber As String)
        Try
            If _dms Is Nothing Then Throw New Exception("Unable to instatiate the clsDmsData object")
            _brNo = BranchNumber
            If Me.Parameters(CallTypes.getter) Then
                ' The GET reply layout is: field 1 status, 2 user ID (error text on failure), 3
                ' password, 8 username, and 5, 6, 7 the value-mark separated lists read below.
                _uid = _dms.data("jangomailParameters", 2).Trim()
                _pWord = _dms.data("jangomailParameters", 3).Trim()
                _uName = _dms.data("jangomailParameters", 8).Trim()
                _settings = New Collection
                ' The three lists are parallel: position i in each forms one setting, and the
                ' length of the description list sets how many settings exist.
                Dim DescList As String() = _dms.data("jangomailParameters", 5).Split(clsDmsData.VM)
                Dim FollowupsList As String() = _dms.data("jangomailParameters", 6).Split(clsDmsData.VM)
                Dim GroupList As String() = _dms.data("jangomailParameters", 7).Split(clsDmsData.VM)
                For i As Integer = 0 To DescList.Length - 1
                    Dim Desc As String = String.Empty
                    Dim Code As String = String.Empty
                    Dim GroupID As String = String.Empty
                    Try
                        ' A shorter list makes its index throw, and the empty Catch leaves the
                        ' remaining values empty. For example, descriptions {A,B}, codes {a,b} and
                        ' groups {17} give B the code b and an empty group ID, which
                        ' CheckGroupsExists then creates.
                        Desc = DescList(i) : Code = FollowupsList(i) : GroupID = GroupList(i)
                    Catch
                    End Try
                    ' The follow-up code becomes ActivityCode, and the SET call writes it back as
                    ' field 1.
                    _settings.Add(New JangoMailSettings(Code, Desc, GroupID))
                Next
                ' valid is set after the group check, so it stays False if
                ' CheckGroupsExists throws.
                CheckGroupsExists()
                _paramsValid = True
            Else
                RaiseEvent Processing_Error(_dms.record("jangomailParameters").StringVal.Split(clsDmsData.AM))
            End If
        Catch ex As Exception
            ' Any exception, including the one CheckGroupsExists rethrows, is logged and not
            ' passed on, so the caller sees failure only through valid, lastError or the event.
            frmDmsBase.LogError("JangoMail_New - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Updates every entry whose description matches exactly; with no match nothing changes.
    ''' </summary>
    Private Sub SetSettingsItem(ByVal Desc As String, ByVal GroupID As String)
        Try
            For i As Integer = 1 To _settings.Count
                If _settings(i).ActivityDescription.Equals(Desc) Then
                    _settings(i).jmTransactionGroup = GroupID
                End If
            Next
        Catch ex As Exception
            frmDmsBase.LogError("JangoMail_SetSettingsItem - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the first entry whose description matches exactly, or Nothing.
    ''' </summary>
    Private Function GetSettingsItem(ByVal Desc As String) As JangoMailSettings
        Try
            For i As Integer = 1 To _settings.Count
                If _settings(i).ActivityDescription.Equals(Desc) Then
                    Return _settings(i)
                End If
            Next
        Catch ex As Exception
            frmDmsBase.LogError("JangoMail_GetSettingsItem - Error: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the first entry matching the given follow-up code, or Nothing, and logs any
    ''' exception raised while searching.
    ''' </summary>
    Private Function GetSettings(ByVal Code As String) As JangoMailSettings
        Try
            For i As Integer = 1 To _settings.Count
                If _settings(i).followUpCode.Equals(Code) Then
                    Return _settings(i)
                End If
            Next
        Catch ex As Exception
            frmDmsBase.LogError("JangoMail_GetSettings - Error: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Finds the setting for a follow-up code and asks JangoMail to delete all members of its
    ''' group. A reply other than "0" raises Processing_Error, and any exception (including no
    ''' matching setting) is logged and rethrown naming the description.
    ''' </summary>
    Private Sub RemovePreviousMembers(ByVal FollowUp As String)
        Dim _jm As New jangomail_api.JangoMail
        Dim GroupID As String = String.Empty
        Dim Description As String = String.Empty
        Dim _set As JangoMailSettings = GetSettings(FollowUp)
        Try
            GroupID = _set.jmTransactionGroup
            Description = _set.ActivityDescription
            ' AndAlso stops before the service call when the group ID is empty, so _response
            ' changes only when a request was actually sent.
            If Not _jm Is Nothing AndAlso GroupID.Length <> 0 AndAlso Not CheckProcessError(_jm.Groups_DeleteAllMembers(_uName, _pWord, GroupID)) Then
                RaiseEvent Processing_Error(_response)
            End If
        Catch ex As Exception
            frmDmsBase.LogError("JangoMail_RemovePreviousMembers - Error: " & ex.Message)
            Throw New Exception("Unable to remove members from " & Description & " group")
        End Try
    End Sub

    ''' <summary>
    ''' Only entries with an empty group ID get a new group, so a repeat run against saved settings
    ''' makes no service calls.
    ''' </summary>
    Private Sub CheckGroupsExists()
        Dim _jm As New jangomail_api.JangoMail
        Dim Result As String
        Dim _save As Boolean = False
        Try
            If Not _jm Is Nothing Then
                For i As Integer = 1 To _settings.Count
                    Dim _set As JangoMailSettings = _settings(i)
                    If _set.jmTransactionGroup.Length = 0 Then
                        ' The new group is named after the activity description.
                        Result = _jm.AddTransactionalGroup(_uName, _pWord, _set.ActivityDescription)
                        If Not Me.CheckProcessError(Result) Then
                            RaiseEvent Processing_Error(_response)
                        Else
                            ' A reply split into {"0", x, "123"} stores "123" as this activity's
                            ' group ID.
                            _settings(i).jmTransactionGroup = _response(2)
                            _save = True
                        End If
                    End If
                Next
            End If
            ' Saves once after the loop, and only if at least one group was created. A failed
            ' creation leaves that entry empty but does not block saving the others.
            If _save Then Me.Parameters(CallTypes.setter)
        Catch ex As Exception
            frmDmsBase.LogError("JangoMail_CheckGroupsExists - Error: " & ex.Message)
            ' Rethrowing makes the constructor skip setting _paramsValid.
            Throw New Exception("Unable to determine group status on JangoMail website:" & vbCrLf & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the first reply line is exactly "0". Because the split is on LF only,
    ''' a reply using CRLF would leave "0" plus a carriage return and return False.
    ''' </summary>
    Private Function CheckProcessError(ByVal Response As String) As Boolean
        Try
            _response = Split(Response, vbLf)
        Catch ex As Exception
            frmDmsBase.LogError("JangoMail_CheckProcessError - Error: " & ex.Message)
        End Try
        Return (_response(0) = "0")
    End Function

    ''' <summary>
    ''' Runs the remote GET or SET program and returns True when the reply's field 1 is "1"; on
    ''' exception it logs and returns False.
    ''' </summary>
    Private Function Parameters(ByVal CallType As CallTypes) As Boolean
        Dim _rValue As Boolean
        Dim _prog As String = _paramsRpcName
        Try
            With _dms
                ' Both records must exist before data is read or written. They are created once
                ' and reused by later calls on the same _dms instance.
                If Not .RecordExists("jangomailParameters") Then .CreateRecordOnly("jangomailParameters")
                If Not .RecordExists("jangomailArgs") Then .CreateRecordOnly("jangomailArgs")
                Select Case CallType
                    Case CallTypes.getter
                        _prog &= ".GET"
                        .data("jangomailArgs", 1) = _brNo
                        ' The reply replaces the whole parameters record, which the constructor
                        ' then reads by field position.
                        .record("jangomailParameters") = .CallProg(_prog, .record("jangomailArgs"))
                    Case CallTypes.setter
                        _prog &= ".SET"
                        For i As Integer = 1 To _settings.Count
                            Dim _set As JangoMailSettings = _settings(i)
                            ' Settings go into multi-valued fields 1 to 3 at value position i,
                            ' matching the collection's 1-based index. Credentials go into fields
                            ' 4 to 6 and the branch into field 7, which differs from the GET reply
                            ' layout.
                            .data("jangomailArgs", 1, i) = _set.ActivityCode
                            .data("jangomailArgs", 2, i) = _set.ActivityDescription
                            .data("jangomailArgs", 3, i) = _set.jmTransactionGroup
                        Next
                        .data("jangomailArgs", 7) = _brNo
                        .data("jangomailArgs", 6) = _uid
                        .data("jangomailArgs", 4) = _uName
                        .data("jangomailArgs", 5) = _pWord
                        .record("jangomailParameters") = .CallProg(_prog, .record("jangomailArgs"))
                End Select
            End With
            ' Both operations report success the same way, so this check serves GET and SET alike.
            _rValue = (_dms.data("jangomailParameters", 1) = "1")
            If Not _rValue Then _err = _dms.data("jangomailParameters", 2)
        Catch ex As Exception
            frmDmsBase.LogError("JangoMail_Parameters - Error: " & ex.Message)
            _rValue = False
        End Try
        Return _rValue
    End Function

End Class

''' <summary>
''' Holds a recipient's name and address, fixed at construction, plus changeable send options.
''' </summary>
Public Class DmsJangoMailRecipient

    Private _name As String = String.Empty
    Private _emailAdd As String = String.Empty
    Private _emailOptions As JangomailTransactionalEmailOptions

    Public ReadOnly Property emailAddress As String
        Get
            Return _emailAdd
        End Get
    End Property

    Public ReadOnly Property recipientName As String
        Get
            Return _name
        End Get
    End Property

    Public Property emailOptions As JangomailTransactionalEmailOptions
        Get
            Return _emailOptions
        End Get
        Set(ByVal Value As JangomailTransactionalEmailOptions)
            _emailOptions = Value
        End Set
    End Property

    Public Sub New(ByVal Name As String, ByVal EmailAddress As String)
        Try
            _name = Name
            _emailAdd = EmailAddress
        Catch ex As Exception
            frmDmsBase.LogError("JangoMail_New - Error: " & ex.Message)
        End Try
    End Sub
End Class

''' <summary>
''' Holds a sender's name and address, both fixed at construction.
''' </summary>
Public Class DmsJangoMailSender

    Private _name As String
    Private _email As String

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

    Public Sub New(ByVal Name As String, ByVal EmailAddress As String)
        Try
            _name = Name
            _email = EmailAddress
        Catch ex As Exception
            frmDmsBase.LogError("JangoMail_New - Error: " & ex.Message)
        End Try
    End Sub

End Class

''' <summary>
''' Collects optional send settings and renders them through OptionsString.
''' </summary>
Public Class JangomailTransactionalEmailOptions
    Public Enum EmailEncodings
        Bit7
        Base64
        QuotedPrintable
        None
    End Enum
    Public Enum Priorities
        low
        medium
        high
    End Enum

    Private _replyto As String = String.Empty
    Private _cc As String = String.Empty
    Private _bcc As String = String.Empty
    Private _clickTrack As Boolean = False
    Private _openTrack As Boolean = False
    Private _readReceipt As Boolean = False
    ''' <summary>
    ''' Encoding and priority are stored as display text and stay empty until their setters run;
    ''' empty means the option is left out of OptionsString.
    ''' </summary>
    Private _encoding As String = String.Empty
    Private _priority As String = String.Empty
    Private _grpId As String = String.Empty

    Public Property groupId() As String
        Get
            Return _grpId
        End Get
        Set(ByVal Value As String)
            _grpId = Value
        End Set
    End Property
    Public Property replyToAddress() As String
        Get
            Return _replyto
        End Get
        Set(ByVal Value As String)
            _replyto = Value
        End Set
    End Property

    Public Property cc() As String
        Get
            Return _cc
        End Get
        Set(ByVal Value As String)
            _cc = Value
        End Set
    End Property

    Public Property bcc() As String
        Get
            Return _bcc
        End Get
        Set(ByVal Value As String)
            _bcc = Value
        End Set
    End Property

    Public Property clickTrack() As Boolean
        Get
            Return _clickTrack
        End Get
        Set(ByVal Value As Boolean)
            _clickTrack = Value
        End Set
    End Property

    Public Property openTrack() As Boolean
        Get
            Return _openTrack
        End Get
        Set(ByVal Value As Boolean)
            _openTrack = Value
        End Set
    End Property

    Public Property readReceipt() As Boolean
        Get
            Return _readReceipt
        End Get
        Set(ByVal Value As Boolean)
            _readReceipt = Value
        End Set
    End Property

    ''' <summary>
    ''' The getter maps the stored text back without regard to case, and empty or unknown text reads
    ''' as Bit7 even though no encoding is sent. Setting None leaves the previous text unchanged.
    ''' </summary>
    Public Property encoding() As EmailEncodings
        Get
            Select Case _encoding.ToUpper()
                Case "7 BIT" : Return EmailEncodings.Bit7
                Case "BASE 64" : Return EmailEncodings.Base64
                Case "QUOTED PRINTABLE" : Return EmailEncodings.QuotedPrintable
                Case Else : Return EmailEncodings.Bit7
            End Select
        End Get
        Set(ByVal Value As EmailEncodings)
            Select Case Value
                Case EmailEncodings.Bit7 : _encoding = "7 Bit"
                Case EmailEncodings.Base64 : _encoding = "Base 64"
                Case EmailEncodings.QuotedPrintable : _encoding = "Quoted Printable"
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Empty or unknown text reads as low, though no priority is sent; each enum value is stored as
    ''' its capitalised word.
    ''' </summary>
    Public Property priority() As Priorities
        Get
            Select Case _priority.ToUpper()
                Case "LOW" : Return Priorities.low
                Case "MEDIUM" : Return Priorities.medium
                Case "HIGH" : Return Priorities.high
                Case Else : Return Priorities.low
            End Select
        End Get
        Set(ByVal Value As Priorities)
            Select Case Value
                Case Priorities.low : _priority = "Low"
                Case Priorities.medium : _priority = "Medium"
                Case Priorities.high : _priority = "High"
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Builds Key=Value pairs in a fixed order, adding a comma only when something precedes the
    ''' pair. For example, clickTrack True, Base64 and high give "ClickTrack=True,Encoding=Base
    ''' 64,Priority=High", and with nothing set the result is an empty string.
    ''' </summary>
    Public ReadOnly Property OptionsString() As String
        Get
            Try
                Dim _opts As String = String.Empty
                If _replyto.Length > 0 Then _opts = "ReplyTo=" & _replyto
                If _cc.Length > 0 Then
                    If _opts.Length > 0 Then _opts &= ","
                    _opts &= "CC=" & _cc
                End If
                If _bcc.Length > 0 Then
                    If _opts.Length > 0 Then _opts &= ","
                    _opts &= "BCC=" & _bcc
                End If
                If _clickTrack Then
                    If _opts.Length > 0 Then _opts &= ","
                    _opts &= "ClickTrack=True"
                End If
                If _openTrack Then
                    If _opts.Length > 0 Then _opts &= ","
                    _opts &= "OpenTrack=True"
                End If
                If _readReceipt Then
                    If _opts.Length > 0 Then _opts &= ","
                    _opts &= "Receipt=True"
                End If
                If _encoding.Length > 0 Then
                    If _opts.Length > 0 Then _opts &= ","
                    _opts &= "Encoding=" & _encoding
                End If
                If _priority.Length > 0 Then
                    If _opts.Length > 0 Then _opts &= ","
                    _opts &= "Priority=" & _priority
                End If
                Return _opts
            Catch ex As Exception
                frmDmsBase.LogError("JangoMail_OptionsString - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

End Class

''' <summary>
''' Holds the read-only outcome of one send to one address: success flag, error text and transaction
''' ID.
''' </summary>
Public Class TransactionalEmailResult

    Private _success As Boolean = False
    Private _err As String = String.Empty
    Private _transId As String = String.Empty
    Private _emailAddr As String = String.Empty
    Public ReadOnly Property success() As Boolean
        Get
            Return _success
        End Get
    End Property

    Public ReadOnly Property errorMessage() As String
        Get
            Return _err
        End Get
    End Property

    Public ReadOnly Property transcationID() As String
        Get
            Return _transId
        End Get
    End Property

    Public ReadOnly Property emailAddress() As String
        Get
            Return _emailAddr
        End Get
    End Property

    Public Sub New(ByVal addr As String, ByVal flag As Boolean, ByVal eMsg As String, ByVal tid As String)
        Try
            _emailAddr = addr
            _success = flag
            _err = eMsg
            _transId = tid
        Catch ex As Exception
            frmDmsBase.LogError("JangoMail_New - Error: " & ex.Message)
        End Try
    End Sub

End Class

''' <summary>
''' Holds one activity's settings. Code and description are fixed, while the group ID can change
''' because CheckGroupsExists fills it after creating a group.
''' </summary>
Public Class JangoMailSettings

    Private _actID As String = String.Empty
    Private _actDesc As String = String.Empty
    Private _groupID As String = String.Empty

    Public ReadOnly Property ActivityCode() As String
        Get
            Return _actID
        End Get
    End Property

    Public ReadOnly Property ActivityDescription() As String
        Get
            Return _actDesc
        End Get
    End Property

    Public Property jmTransactionGroup() As String
        Get
            Return _groupID
        End Get
        Set(ByVal Value As String)
            _groupID = Value
        End Set
    End Property

    Public Sub New(ByVal ID As String, ByVal Desc As String, ByVal GroupID As String)
        Try
            _actID = ID : _actDesc = Desc : _groupID = GroupID
        Catch ex As Exception
            frmDmsBase.LogError("JangoMail_New - Error: " & ex.Message)
        End Try
    End Sub

End Class
