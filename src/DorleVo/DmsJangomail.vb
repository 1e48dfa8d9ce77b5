' Sends JangoMail transactional e-mails built from per-branch HTML templates, using settings that
' DMS RPC calls hold. DmsJangomail loads and saves a branch's JangoMail login and its list of
' transaction groups through the params and args records of a shared clsDmsData.
' DmsHtmlEmailTemplates lists the follow-up templates of a branch and loads each template's stored
' record only when it is first needed. InsertItemFields puts customer, vehicle, staff and branch
' values into that record. SendTransactionalEmail then passes the record to
' JangomailTemplate.AcceptInserts, which rebuilds the header, body and footer, compiles the HTML
' and writes it to a file. It then submits the subject, plain text and HTML to the JangoMail API,
' and a TransactionalEmailResult reports the outcome.
Imports System.IO
Imports Core.Services
Imports Navigator.Core.Common
Imports Navigator.Core.Common.Helpers
Imports Navigator.Packages.Authentication.Jwt

''' <summary>
''' Holds one branch's JangoMail settings. Field 1 of the params record is the group count, fields
''' 2, 3 and 4 are the username, password and unique ID, and fields 5 and 6 hold the multivalued
''' group IDs and names. Most members need Initialise to have run first: the login properties and
''' SaveSettings throw when _initialised is False, and the Group lookups use _groups, which
''' Initialise creates.
''' </summary>
Public Class DmsJangomail
  ''' <summary>
  ''' RPC that Initialise calls with the branch number. Its result record becomes "params".
  ''' </summary>
  Private Const _PARAMSRPC As String = "WIN.JMAIL.PARAMS"
  Private _initialised As Boolean = False
  Private _branch As String = ""
  Private _dms As clsDmsData
  Private _groups As ArrayList
  ''' <summary>
  ''' Lines of the last API response, split on line feeds by CheckProcessError.
  ''' SendTransactionalEmail reads element 2 from it.
  ''' </summary>
  Private _response() As String

  ''' <summary>
  ''' When the branch number is empty, Initialise is skipped, so the caller must set BranchNumber
  ''' and call Initialise before using the login properties, Group or SaveSettings.
  ''' </summary>
  Public Sub New(ByVal BranchNumber As String)
    _branch = BranchNumber
    If _branch.Length > 0 Then Initialise()
  End Sub
  ''' <summary>
  ''' Return's a transaction email result
  ''' </summary>
  ''' <param name="Recipient"></param>
  ''' <param name="Context"></param>
  ''' <param name="Sender"></param>
  ''' <param name="EmailTemplate"></param>
  ''' <param name="DataItem"></param>
  ''' <returns></returns>
  Public Function SendTransactionalEmail(ByVal Recipient As MailRecipient, ByVal Context As MessageContext,
                                         ByVal Sender As MailSender, ByVal EmailTemplate As DmsHtmlTemplate,
                                         ByVal DataItem As NavigatorDataItem) As TransactionalEmailResult
    ' Works only on an initialised instance that has a JangoMail template loaded through
    ' DmsHtmlTemplate.DatabaseRead, and with Recipient.emailOptions set. Any exception, from a
    ' missing template or options object to a response with fewer than three lines, is caught and
    ' the function returns Nothing rather than a result.
    Try
      Dim response As String = String.Empty
      ' AcceptInserts must run before the send: it rebuilds header, body and footer from the
      ' possibly substituted html, so plainText and rawHTML carry the inserted values. The subject
      ' is not taken from that array, so it keeps the text parsed when the template was read.
      Dim jm As com.jangomail.api.JangoMail = New com.jangomail.api.JangoMail()
      ' Insert an AM(chr(254)) delimited string of substitution values into the 
      ' corresponding AM delimited fields of the template (or normal variables) as part of the
      ' immediate submission to compile the template only
      EmailTemplate.JangoMail.AcceptInserts(EmailTemplate.html.Split(clsDmsData.AM))

      ' Sends with the username and password held in params fields 2 and 3. The options string is
      ' built by JangomailTransactionalEmailOptions.OptionsString.
      response = jm.SendTransactionalEmail(_dms.data("params", 2), _dms.data("params", 3), Sender.EmailAddress, Sender.Name,
                                           Recipient.emailAddress, EmailTemplate.JangoMail.subject, EmailTemplate.JangoMail.plainText,
                                           EmailTemplate.JangoMail.rawHTML, Recipient.emailOptions.OptionsString)
      ' The third response line is stored as the error message on failure and as the transaction
      ' ID on success. For example, a response of "0", "x" and "T1" gives success with transaction
      ' ID "T1".
      If Not CheckProcessError(response) Then
        Return New TransactionalEmailResult(Recipient.emailAddress, False, _response(2), "")
      Else
        Return New TransactionalEmailResult(Recipient.emailAddress, True, "", _response(2))
      End If
    Catch ex As Exception
      LogError("DmsJangomail_SendTransactionalEmail - Error: " & ex.Message)
    End Try
    Return Nothing
  End Function

  Private Sub LogError(ByVal Msg As String)

  End Sub
  ''' <summary>
  ''' Returns True only when the first line is exactly "0". Any other text, including a blank first
  ''' line, counts as an error. It also replaces _response, which the caller indexes right
  ''' afterwards.
  ''' </summary>
  Private Function CheckProcessError(ByVal Response As String) As Boolean
    ' RPC should return a code 0 (Zero) if there is no error or 
    ' a negative and the api error message in a following line
    _response = Split(Response, vbLf)
    Return _response(0) = "0"
  End Function
  Public ReadOnly Property Initialised() As Boolean
    Get
      Return _initialised
    End Get
  End Property
  ''' <summary>
  ''' UniqueId, Password and Username read and write params fields 4, 3 and 2 in memory only.
  ''' Changes reach the server only when SaveSettings runs.
  ''' </summary>
  Public Property UniqueId() As String
    Get
      If _initialised Then
        Return _dms.data("params", 4)
      Else
        Throw New Exception("Class must be initialised first")
      End If
    End Get
    Set(ByVal value As String)
      If _initialised Then
        _dms.data("params", 4) = value
      Else
        Throw New Exception("Class must be initialised first")
      End If
    End Set
  End Property
  Public Property Password() As String
    Get
      If _initialised Then
        Return _dms.data("params", 3)
      Else
        Throw New Exception("Class must be initialised first")
      End If
    End Get
    Set(ByVal value As String)
      If _initialised Then
        _dms.data("params", 3) = value
      Else
        Throw New Exception("Class must be initialised first")
      End If
    End Set
  End Property
  Public Property Username() As String
    Get
      If _initialised Then
        Return _dms.data("params", 2)
      Else
        Throw New Exception("Class must be initialised first")
      End If
    End Get
    Set(ByVal value As String)
      If _initialised Then
        _dms.data("params", 2) = value
      Else
        Throw New Exception("Class must be initialised first")
      End If
    End Set
  End Property
  Public Property BranchNumber() As String
    Get
      Return _branch
    End Get
    Set(ByVal value As String)
      _branch = value
    End Set
  End Property
  ''' <summary>
  ''' Rebuilds the settings from scratch. Each call makes new params and args records and a new
  ''' group list, so groups added with AddNewGroup since the last save are lost. The args record
  ''' keeps the branch in field 1 and is reused by SaveSettings.
  ''' </summary>
  Public Sub Initialise()
    Dim paramsRec As Integer
    Dim groupTotal As Integer = 0
    Dim newGroup As TransactionGroup
    _groups = New ArrayList
    _dms = New clsDmsData
    With _dms
      .CreateRecordOnly("params")
      .CreateRecordOnly("args")
      .data("args", 1) = _branch
      .record("params") = .CallProg(_PARAMSRPC, .record("args"))
      ' Length of the whole returned record. It decides _initialised, so an empty RPC result
      ' leaves the instance uninitialised.
      paramsRec = .record("params").StringVal.Length
      Try
        ' A count that does not parse leaves groupTotal at 0, so no groups are loaded, while
        ' _initialised can still become True.
        groupTotal = Int32.Parse(.data("params", 1))
      Catch
      End Try
      ' Multivalue positions are 1-based. Group n takes its ID from params field 5 at position n
      ' and its name from field 6 at position n. TransactionGroup throws on an empty ID or name,
      ' and that exception leaves Initialise before _initialised is set.
      For groupIdx As Integer = 1 To groupTotal
        newGroup = New TransactionGroup(.data("params", 5, groupIdx),
                                        .data("params", 6, groupIdx))
        _groups.Add(newGroup)
      Next
    End With
    _initialised = paramsRec > 0
  End Sub
  ''' <summary>
  ''' Returns 0 before Initialise and after Terminate, when _groups is Nothing.
  ''' </summary>
  Public ReadOnly Property GroupCount() As Integer
    Get
      If Not IsNothing(_groups) Then
        Return _groups.Count
      Else
        Return 0
      End If
    End Get
  End Property
  ''' <summary>
  ''' IDs are compared as strings against GroupId.ToString(), so a stored ID "007" does not match 7.
  ''' Overload resolution picks the Integer overload for an Integer argument, so an ID lookup needs
  ''' a Long, such as 7L.
  ''' </summary>
  Public Function Group(ByVal GroupId As Long) As TransactionGroup
    ' Return group by it's ID
    Dim returnGroup As TransactionGroup = Nothing
    Dim searchGroup As TransactionGroup
    '
    For groupIdx As Integer = 0 To _groups.Count - 1
      searchGroup = _groups.Item(groupIdx)
      If searchGroup.Id.Equals(GroupId.ToString()) Then
        returnGroup = searchGroup
        Exit For
      End If
    Next
    Return returnGroup
  End Function
  ''' <summary>
  ''' Stored names are upper-cased by TransactionGroup, and the argument is upper-cased here as
  ''' well, so "Service" finds a group stored as "SERVICE". The first match in list order wins.
  ''' </summary>
  Public Function Group(ByVal GroupName As String) As TransactionGroup
    ' Return group by it's Name 
    Dim returnGroup As TransactionGroup = Nothing
    Dim searchGroup As TransactionGroup
    ' Uppercase anyway
    GroupName = GroupName.ToUpper()
    '
    For groupIdx As Integer = 0 To _groups.Count - 1
      searchGroup = _groups.Item(groupIdx)
      If searchGroup.Name.Equals(GroupName) Then
        returnGroup = searchGroup
        Exit For
      End If
    Next
    Return returnGroup
  End Function
  ''' <summary>
  ''' Zero-based position in the list, matching the 1-based multivalue position minus one. An
  ''' out-of-range index returns Nothing instead of throwing.
  ''' </summary>
  Public Function Group(ByVal Index As Integer) As TransactionGroup
    ' Return group by index
    If Index >= 0 And Index < _groups.Count Then
      Return _groups.Item(Index)
    Else
      Return Nothing
    End If
  End Function
  ''' <summary>
  ''' Duplicates are judged by an exact, case-sensitive ID comparison only. A new group with an
  ''' existing name but a different ID is still added. The addition stays in memory until
  ''' SaveSettings runs.
  ''' </summary>
  Public Sub AddNewGroup(ByVal Group As TransactionGroup)
    ' Method adds a Transactional E-Mail GroupID
    Dim existingGroup As TransactionGroup
    Dim groupExists As Boolean = False
    '
    ' Do not add if GroupID exists
    For groupIdx As Integer = 0 To _groups.Count - 1
      existingGroup = _groups.Item(groupIdx)
      If existingGroup.Id.Equals(Group.Id) Then
        groupExists = True
        Exit For
      End If
    Next
    If Not groupExists Then
      _groups.Add(Group)
    End If
  End Sub
  ''' <summary>
  ''' Sends the current login values and the whole group list back to the server. List position i
  ''' becomes multivalue position i + 1 of args fields 5 and 6, the reverse of the layout Initialise
  ''' reads.
  ''' </summary>
  Public Sub SaveSettings()
    Dim txGroup As TransactionGroup
    '
    If _initialised Then
      With _dms
        .CreateRecordOnly("tmp")
        .data("args", 1) = _branch
        .data("args", 2) = .data("params", 2)
        .data("args", 3) = .data("params", 3)
        .data("args", 4) = .data("params", 4)
        For groupIdx As Integer = 0 To _groups.Count - 1
          txGroup = _groups.Item(groupIdx)
          .data("args", 5, groupIdx + 1) = txGroup.Id
          .data("args", 6, groupIdx + 1) = txGroup.Name
        Next
        ' The save RPC's reply is stored in "tmp" but not examined, so no outcome is reported to
        ' the caller.
        .record("tmp") = .CallProg("WIN.JMAIL.PARAMS.SAVE", .record("args"))
      End With
    Else
      Throw New Exception("Class must be initialised first")
    End If
  End Sub
  ''' <summary>
  ''' Releases the data object and group list, then waits for finalizers and forces a collection.
  ''' _initialised is left as it was.
  ''' </summary>
  Public Sub Terminate()
    _dms = Nothing
    _groups = Nothing
    GC.WaitForPendingFinalizers()
    GC.Collect()
  End Sub
  ''' <summary>
  ''' An ID and name pair for a transactional e-mail group. Both are fixed at construction.
  ''' </summary>
  Public Class TransactionGroup
    Private _id As String = String.Empty
    Private _name As String = String.Empty
    '
    Public Sub New(ByVal Id As String, ByVal Name As String)
      ' Length is read directly, so a Nothing argument raises NullReferenceException instead of
      ' this message.
      If Id.Length = 0 Then Throw New Exception("ID must not be null")
      If Name.Length = 0 Then Throw New Exception("Name must not be null")
      _id = Id
      ' The name is upper-cased so that the case-insensitive lookup in Group(String) can compare
      ' with Equals.
      _name = Name.ToUpper
    End Sub
    Public ReadOnly Property Id As String
      Get
        Return _id
      End Get
    End Property
    Public ReadOnly Property Name As String
      Get
        Return _name
      End Get
    End Property
  End Class
  Public Class NavigatorDataItem
    ' Class to store customer details to
    ' be used inserts into the email template 
    ' markers. 
    Private _custTit As String = String.Empty
    Private _custFname As String = String.Empty
    Private _custSname As String = String.Empty
    Private _vehMake As String = String.Empty
    Private _vehModel As String = String.Empty
    Private _vehVrm As String = String.Empty
    Private _vehRegDate As String = String.Empty
    Private _staffName As String = String.Empty
    Private _staffEmail As String = String.Empty

    Private _encryptedKey As String = String.Empty

    ''' <summary>
    ''' Keeps only the EncryptedKey produced by an Encrypt built from Key. The plain key is not
    ''' stored in this object.
    ''' </summary>
    Public Sub EncryptThis(Key As String)
      Dim encrypt As Encrypt = New Encrypt(Key)
      _encryptedKey = encrypt.EncryptedKey
    End Sub

    Public ReadOnly Property EncryptedKey As String
      Get
        Return _encryptedKey
      End Get
    End Property

    Public Property StaffEmail() As String
      Get
        Return _staffEmail
      End Get
      Set(ByVal value As String)
        _staffEmail = value
      End Set
    End Property
    Public Property VehicleRegDate() As String
      Get
        Return _vehRegDate
      End Get
      Set(ByVal value As String)
        _vehRegDate = value
      End Set
    End Property
    Public Property StaffName() As String
      Get
        Return _staffName
      End Get
      Set(ByVal value As String)
        _staffName = value
      End Set
    End Property
    Public Property VehicleRegNumber() As String
      Get
        Return _vehVrm
      End Get
      Set(ByVal value As String)
        _vehVrm = value
      End Set
    End Property
    Public Property CustomersTitle() As String
      Get
        Return _custTit
      End Get
      Set(ByVal value As String)
        _custTit = value
      End Set
    End Property
    Public Property CustomersFirstName() As String
      Get
        Return _custFname
      End Get
      Set(ByVal value As String)
        _custFname = value
      End Set
    End Property
    Public Property CustomersLastName() As String
      Get
        Return _custSname
      End Get
      Set(ByVal value As String)
        _custSname = value
      End Set
    End Property
    Public Property VehicleMake() As String
      Get
        Return _vehMake
      End Get
      Set(ByVal value As String)
        _vehMake = value
      End Set
    End Property
    Public Property VehicleModel() As String
      Get
        Return _vehModel
      End Get
      Set(ByVal value As String)
        _vehModel = value
      End Set
    End Property
  End Class
  ''' <summary>
  ''' The recipient's name and address are fixed by the constructor. The options object is not
  ''' created here, so it must be assigned before SendTransactionalEmail reads its OptionsString.
  ''' </summary>
  Public Class MailRecipient
    Private _name As String = String.Empty
    Private _emailAdd As String = String.Empty
    Private _emailOptions As JangomailTransactionalEmailOptions
    Public Sub New(ByVal Name As String, ByVal EmailAddress As String)
      _name = Name
      _emailAdd = EmailAddress
    End Sub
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
      Set(value As JangomailTransactionalEmailOptions)
        _emailOptions = value
      End Set
    End Property
  End Class
  Public Class MailSender
    Private _name, _email As String
    Public Sub New(ByVal Name As String, ByVal EmailAddress As String)
      _name = Name
      _email = EmailAddress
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
  ''' <summary>
  ''' Per-message options. The text forms of encoding and priority are stored as they will appear in
  ''' OptionsString.
  ''' </summary>
  Public Class JangomailTransactionalEmailOptions
    Private _replyto As String = String.Empty
    Private _cc As String = String.Empty
    Private _bcc As String = String.Empty
    Private _clickTrack As Boolean = False
    Private _openTrack As Boolean = False
    Private _readReceipt As Boolean = False
    Private _encoding As String = String.Empty
    Private _priority As String = String.Empty
    Private _grpId As String = String.Empty
    Public Enum Priorities
      low
      medium
      high
    End Enum
    Public Enum EmailEncodings
      Bit7
      Base64
      QuotedPrintable
      None
    End Enum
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
    ''' Text that matches none of the known spellings, including the unset empty string, reads back
    ''' as Base64. Even so, an unset encoding adds no Encoding entry to OptionsString.
    ''' </summary>
    Public Property encoding As EmailEncodings
      Get
        ' Encoding defaults to Base64
        Select Case _encoding.ToUpper()
          Case "7 BIT"
            Return EmailEncodings.Bit7
          Case "BASE 64"
            Return EmailEncodings.Base64
          Case "QUOTED PRINTABLE"
            Return EmailEncodings.QuotedPrintable
          Case Else
            Return EmailEncodings.Base64
        End Select
      End Get
      Set(value As EmailEncodings)
        ' EmailEncodings.None matches no case, so the stored text is left as it was. For example,
        ' setting Bit7 and then None still yields "Encoding=7 Bit".
        Select Case value
          Case EmailEncodings.Bit7
            _encoding = "7 Bit"
          Case EmailEncodings.Base64
            _encoding = "Base 64"
          Case EmailEncodings.QuotedPrintable
            _encoding = "Quoted Printable"
        End Select
      End Set
    End Property
    ''' <summary>
    ''' As with encoding, an unset priority reads back as medium but adds no Priority entry to
    ''' OptionsString.
    ''' </summary>
    Public Property priority As Priorities
      Get
        ' Priority defaults to Medium
        Select Case _priority.ToUpper()
          Case "LOW"
            Return Priorities.low
          Case "MEDIUM"
            Return Priorities.medium
          Case "HIGH"
            Return Priorities.high
          Case Else
            Return Priorities.medium
        End Select
      End Get
      Set(value As Priorities)
        Select Case value
          Case Priorities.low
            _priority = "Low"
          Case Priorities.medium
            _priority = "Medium"
          Case Priorities.high
            _priority = "High"
        End Select
      End Set
    End Property
    ''' <summary>
    ''' Builds comma-separated Key=Value pairs in a fixed order, leaving out empty strings and False
    ''' flags. For example, reply-to "a@b", click tracking on and high priority give
    ''' "ReplyTo=a@b,ClickTrack=True,Priority=High". With nothing set, the result is an empty
    ''' string.
    ''' </summary>
    Public ReadOnly Property OptionsString As String
      Get
        Dim opts As String = String.Empty
        If _replyto.Length > 0 Then opts = "ReplyTo=" & _replyto
        If _cc.Length > 0 Then
          If opts.Length > 0 Then opts &= ","
          opts &= "CC=" & _cc
        End If
        If _bcc.Length > 0 Then
          If opts.Length > 0 Then opts &= ","
          opts &= "BCC=" & _bcc
        End If
        If _clickTrack = True Then
          If opts.Length > 0 Then opts &= ","
          opts &= "ClickTrack=True"
        End If
        If _openTrack = True Then
          If opts.Length > 0 Then opts &= ","
          opts &= "OpenTrack=True"
        End If
        If _readReceipt = True Then
          If opts.Length > 0 Then opts &= ","
          opts &= "Receipt=True"
        End If
        If _encoding.Length > 0 Then
          If opts.Length > 0 Then opts &= ","
          opts &= "Encoding=" & _encoding
        End If
        If _priority.Length > 0 Then
          If opts.Length > 0 Then opts &= ","
          opts &= "Priority=" & _priority
        End If
        Return opts
      End Get
    End Property
  End Class
  ''' <summary>
  ''' The outcome of one send. A failed send has an empty transaction ID, and a successful one has
  ''' an empty error message.
  ''' </summary>
  Public Class TransactionalEmailResult
    Private _success As Boolean = False
    Private _err As String = String.Empty
    Private _transId As String = String.Empty
    Private _emailAddr As String = String.Empty
    Sub New(ByVal addr As String, ByVal flag As Boolean, ByVal eMsg As String, ByVal tid As String)
      _emailAddr = addr
      _success = flag
      _err = eMsg
      _transId = tid
    End Sub
    '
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
  ''' <summary>
  ''' One follow-up template of a branch. Its html and JangoMail template stay empty and Nothing
  ''' until DatabaseRead fetches the stored record.
  ''' </summary>
  Public Class DmsHtmlTemplate

    ''' <summary>
    ''' RPC called with branch number and follow-up code. The record it returns is the AM-delimited
    ''' template that JangomailTemplate parses.
    ''' </summary>
    Private Const _RPC As String = "WIN.JANGOMAIL.GET.TEMPLATE"
    Private Const _RPC_RET_REC As String = "rpcRes"
    Private _fuType As String = String.Empty
    Private _fuName As String = String.Empty
    Private _index As Integer = 0
    Private _templateData As String = String.Empty
    Private _brNo As String = String.Empty
    Private _transGroupID As String = String.Empty
    Private _jangoMailUsername As String = String.Empty
    Private _jangoMailIdNumber As String = String.Empty
    ''' <summary>
    ''' Set only by DatabaseRead. Until then the JangoMail property returns Nothing.
    ''' </summary>
    Private _jmTemplate As JangomailTemplate
    '
    Public Sub New(ByVal FollowUpCode As String, ByVal FollowUpDesc As String, ByVal Ordinal As Integer, ByVal BranchID As String, ByVal GroupID As String, ByVal jmID As String, ByVal IdNo As String)
      _fuType = FollowUpCode
      _fuName = FollowUpDesc
      _transGroupID = GroupID
      _index = Ordinal
      _brNo = BranchID
      _jangoMailUsername = jmID
      _jangoMailIdNumber = IdNo
    End Sub
    Public ReadOnly Property JangoMail As JangomailTemplate
      Get
        Return _jmTemplate
      End Get
    End Property
    Public ReadOnly Property TransactionalGroupID As String
      Get
        Return _transGroupID
      End Get
    End Property
    Public ReadOnly Property FollowUpCode As String
      Get
        Return _fuType
      End Get
    End Property
    Public ReadOnly Property FollowUpDescription As String
      Get
        Return _fuName
      End Get
    End Property
    Public Property html As String
      Get
        Return _templateData
      End Get
      Set(ByVal value As String)
        _templateData = value
      End Set
    End Property
    ''' <summary>
    ''' Overwrites html with a fresh copy on every call, which discards any substitutions made
    ''' earlier. It does nothing when DataClass is Nothing.
    ''' </summary>
    Public Sub DatabaseRead(ByRef DataClass As clsDmsData)
      ' Get Html from database
      ' This should only effect this one instance and not all html
      ' with the same follow-up code within a branch.
      If Not IsNothing(DataClass) Then
        ' Reuses the caller's "tmp" and "res" records when they already exist, so earlier values
        ' in them are overwritten here.
        If Not DataClass.RecordExists("tmp") Then DataClass.CreateRecordOnly("tmp")
        If Not DataClass.RecordExists("res") Then DataClass.CreateRecordOnly("res")
        With DataClass
          .data("tmp", 1) = _brNo
          .data("tmp", 2) = _fuType
          .record("res") = .CallProg(_RPC, .record("tmp"))
          _templateData = .record("res").StringVal
          ' The parsing constructor also compiles the HTML, which makes its own RPC for the image
          ' root. The username is then set after construction, because that constructor clears it.
          _jmTemplate = New JangomailTemplate(_templateData, _jangoMailIdNumber)
          _jmTemplate.jmID = _jangoMailUsername
          _jmTemplate.jangoIdNumber = _jangoMailIdNumber
        End With
      End If
    End Sub

  End Class
  ''' <summary>
  ''' Parses a stored AM-delimited template record into header, body and footer text and styles, and
  ''' compiles them into an XHTML table. Text lines are held with Environment.NewLine in memory. The
  ''' record uses clsDmsData.VM instead, and WriteBackRec converts back to that form.
  ''' </summary>
  Public Class JangomailTemplate
    '
    Private _headerText As String = String.Empty
    Private _bodyText As String = String.Empty
    Private _footerText As String = String.Empty
    Private _headerColour As String = String.Empty
    Private _bodyColour As String = String.Empty
    Private _footerColour As String = String.Empty
    Private _headerFont As String = String.Empty
    Private _bodyFont As String = String.Empty
    Private _footerFont As String = String.Empty
    Private _headerFontSize As String = String.Empty
    Private _bodyFontSize As String = String.Empty
    Private _footerFontSize As String = String.Empty
    Private _hr As Boolean = False
    Private _hdrBold As Boolean = False
    Private _bodyBold As Boolean = False
    Private _footBold As Boolean = False
    Private _jmUserName As String = String.Empty
    Private _jmIdNo As String = String.Empty
    Private _logo As String = String.Empty
    Private _logoUrl As String = "http://img.jangomail.com/Clients/"
    Private _logoAlign As String = "left"
    Private _subject As String = String.Empty
    Private _rawHtml As String = String.Empty
    ''' <summary>
    ''' The code shown never assigns it, so CompileHtml fetches the image root on each compile.
    ''' </summary>
    Private _imgref As String = String.Empty

    Public ReadOnly Property rawHTML() As String
      ' Return complete html with Inserted data
      Get
        Return _rawHtml
      End Get
    End Property
    Public Property jangoIdNumber As String
      Get
        Return _jmIdNo
      End Get
      Set(value As String)
        _jmIdNo = value
      End Set
    End Property

    ''' <summary>
    ''' Joins the three texts with a blank line between each. For example, header "H", body "B" and
    ''' footer "F" give "H", an empty line, "B", an empty line, "F".
    ''' </summary>
    Public ReadOnly Property plainText As String
      Get
        Return _headerText & vbCrLf & vbCrLf & _bodyText & vbCrLf & vbCrLf & footerText
      End Get
    End Property
    ''' <summary>
    ''' Get/Set an integer representating one of the normal alignement constants,
    ''' Left, Right, Center: (JustifyLeft, JustifyRight, JustifyCenter)
    ''' </summary>
    ''' <returns></returns>
    Public Property logoAlign As Integer
      Get
        ' "left" maps to 0 and "middle" to 1. Every other stored value, including "right" and
        ' "center" from server data, maps to 2.
        Select Case _logoAlign.ToLower
          Case "left"
            Return 0
          Case "middle"
            Return 1
          Case Else
            Return 2
        End Select
      End Get
      Set(value As Integer)
        ' Only 0 and 1 have their own values, so 5 or -1 both store "right" and then read back as
        ' 2.
        Select Case value
          Case 0
            _logoAlign = "left"
          Case 1
            _logoAlign = "middle"
          Case Else
            _logoAlign = "right"
        End Select
      End Set
    End Property
    ''' <summary>
    ''' HeaderText is meant to appear to the left of the logo. 
    ''' If no logo is specified, then this text may be centralised
    ''' above the body text. 
    ''' </summary>
    ''' <returns></returns>
    Public Property headerText As String
      Get
        Return _headerText
      End Get
      Set(value As String)
        _headerText = value
      End Set
    End Property

    Public Property headerBold As Boolean
      Get
        Return _hdrBold
      End Get
      Set(value As Boolean)
        _hdrBold = value
      End Set
    End Property
    Public Property headerColour As String
      Get
        Return _headerColour
      End Get
      Set(value As String)
        _headerColour = value
      End Set
    End Property
    Public Property headerFont As String
      Get
        Return _headerFont
      End Get
      Set(value As String)
        _headerFont = value
      End Set
    End Property
    Public Property headerFontSize As String
      Get
        Return _headerFontSize
      End Get
      Set(value As String)
        _headerFontSize = value
      End Set
    End Property
    Public Property useHorizontalRule As Boolean
      ' When set, shows a horizontal rule at the bottom of the header
      ' and the top of the footer
      Get
        Return _hr
      End Get
      Set(value As Boolean)
        _hr = value
      End Set
    End Property

    Public Property bodyText As String
      Get
        Return _bodyText
      End Get
      Set(value As String)
        _bodyText = value
      End Set
    End Property
    Public Property bodyFont As String
      Get
        Return _bodyFont
      End Get
      Set(value As String)
        _bodyFont = value
      End Set
    End Property
    Public Property bodyFontSize As String
      Get
        Return _bodyFontSize
      End Get
      Set(value As String)
        _bodyFontSize = value
      End Set
    End Property
    Public Property bodyColour As String
      Get
        Return _bodyColour
      End Get
      Set(value As String)
        _bodyColour = value
      End Set
    End Property
    Public Property bodyBold As Boolean
      Get
        Return _bodyBold
      End Get
      Set(value As Boolean)
        _bodyBold = value
      End Set
    End Property
    Public Property footerText As String
      Get
        Return _footerText
      End Get
      Set(value As String)
        _footerText = value
      End Set
    End Property
    Public Property footerFont As String
      Get
        Return _footerFont
      End Get
      Set(value As String)
        _footerFont = value
      End Set
    End Property
    Public Property footerFontSize As String
      Get
        Return _footerFontSize
      End Get
      Set(value As String)
        _footerFontSize = value
      End Set
    End Property
    Public Property footerColour As String
      Get
        Return _footerColour
      End Get
      Set(value As String)
        _footerColour = value
      End Set
    End Property
    Public Property footerBold As Boolean
      Get
        Return _footBold
      End Get
      Set(value As Boolean)
        _footBold = value
      End Set
    End Property

    ''' <summary>
    ''' When the HtmlData is obtained from the server, create a local
    ''' copy without substitution values and then substitute this with
    ''' inserts prior to submission to Jangomail. 
    ''' </summary>
    ''' <param name="HtmlData"></param>
    Public Sub AcceptInserts(ByVal HtmlData() As String)
      ' Render header, body and footer without substitution values
      _headerText = HtmlData(1).Replace(clsDmsData.VM, Environment.NewLine)
      ' Uses only elements 1, 7 and 12, the text positions of the constructor layout. The array
      ' must have at least 13 elements, and because nothing is caught here, an
      ' IndexOutOfRangeException reaches the caller.
      _bodyText = HtmlData(7).Replace(clsDmsData.VM, Environment.NewLine)
      _footerText = HtmlData(12).Replace(clsDmsData.VM, Environment.NewLine)
      ' Regenerates rawHTML and rewrites the HTML file. The returned path is not used here.
      GenerateHtml()
    End Sub

    Public Property subject As String
      Get
        Return _subject
      End Get
      Set(value As String)
        _subject = value
      End Set
    End Property
    Public Property logoFilename As String
      Get
        Return _logo
      End Get
      Set(value As String)
        _logo = value
      End Set
    End Property
    Public Property jmID As String
      Get
        Return _jmUserName
      End Get
      Set(value As String)
        _jmUserName = value
      End Set
    End Property

    ''' <summary>
    ''' Returns Am delimted data for local cache of
    ''' template data
    ''' </summary>
    ''' <returns></returns>
    Public Function WriteBackRec() As String
      ' On Windows, Environment.NewLine is vbCrLf, so the Replace calls reverse the constructors'
      ' VM-to-newline conversion.
      Dim result As String
      ' AM delimited Template record string
      Try
        Dim AM As String = clsDmsData.AM
        Dim VM As String = clsDmsData.VM
        ' Nine elements, indices 0 to 8. Element 8 is never set, and String.Join treats Nothing as
        ' empty, so the result ends with one trailing AM separator.
        Dim fields(8) As String
        fields(0) = _subject    ' MIMETO.HTML.SUBJECT
        fields(1) = headerText.Replace(vbCrLf, VM)    ' MIMETO.HTML.HTEXT
        ' Packs the font, size, colour, bold flag and rule flag into one VM-delimited field. This
        ' record layout differs from the nineteen separate AM fields that the constructors read.
        fields(2) = _headerFont & VM & _headerFontSize & VM & _headerColour & VM & IIf(_hdrBold, "1", "0")   ' MIMETO.HTML.HFONT, MIMETO.HTML.HSIZE, MIMETO.HTML.HCOL, MIMETO.HTML.HB
        fields(2) &= VM & IIf(_hr, "1", "0")   ' ADD MIMETO.HTML.HR
        fields(3) = _bodyText.Replace(vbCrLf, VM)     ' MIMETO.HTML.BTEXT
        fields(4) = bodyFont & VM & _bodyFontSize & VM & _bodyColour & VM & IIf(_bodyBold, "1", "0") ' MIMETO.HTML.BFONT, MIMETO.HTML.BSIZE, MIMETO.HTML.BCOL, MIMETO.HTML.BB
        fields(5) = _footerText.Replace(vbCrLf, VM)   ' MIMETO.HTML.FTEXT
        fields(6) = _footerFont & VM & _footerFontSize & VM & _footerColour & VM & IIf(_footBold, "1", "0") ' MIMETO.HTML.FFONT, MIMETO.HTML.FSIZE, MIMETO.HTML.FCOL, MIMETO.HTML.FB
        fields(7) = _logo & VM & _logoAlign ' MIMETO.HTML.LOGO.FILE, IMG.ALIGNMENT
        ' Any exception is caught and Nothing is returned instead of a partial record.
        result = String.Join(AM, fields)
      Catch ex As Exception
        LogError("DmsJangomail_WriteBackRec - Error: " & ex.Message)
        result = Nothing
      End Try
      Return result
    End Function
    ''' <summary>
    ''' Expects at least 19 AM-separated fields: 0 subject, 1, 7 and 12 texts, 2 to 6 header style
    ''' and rule, 8 to 11 body style, 13 to 16 footer style, 17 logo file and 18 alignment. A
    ''' shorter record throws partway through, and the exception is caught, so fields before the
    ''' missing index keep their values and CompileHtml does not run.
    ''' </summary>
    Public Sub New(ByVal ServerData As String)
      Try
        Dim data() As String
        data = ServerData.Split(clsDmsData.AM)
        ' HTML.RECORD.ID
        _subject = data(0)    ' MIMETO.HTML.SUBJECT
        _headerText = data(1).Replace(clsDmsData.VM, Environment.NewLine)   ' MIMETO.HTML.HTEXT
        _bodyText = data(7).Replace(clsDmsData.VM, Environment.NewLine)   ' MIMETO.HTML.BTEXT
        _footerText = data(12).Replace(clsDmsData.VM, Environment.NewLine)    ' MIMETO.HTML.FTEXT
        _headerFont = data(2)     ' MIMETO.HTML.HFONT
        _headerFontSize = data(3) ' MIMETO.HTML.HSIZE
        _headerColour = data(4)   ' MIMETO.HTML.HCOL
        ' Bold and rule flags are True only for the exact text "1". Values such as "Y" or "true"
        ' count as False.
        _hdrBold = (data(5) = "1")    ' MIMETO.HTML.HB
        _hr = (data(6) = "1")     ' ADD MIMETO.HTML.HR
        _bodyFont = data(8)       ' MIMETO.HTML.BFONT
        _bodyFontSize = data(9)   ' MIMETO.HTML.BSIZE
        _bodyColour = data(10)    ' MIMETO.HTML.BCOL
        _bodyBold = data(11) = "1" ' MIMETO.HTML.BB
        _footerFont = data(13)    ' MIMETO.HTML.FFONT
        _footerFontSize = data(14) ' MIMETO.HTML.FSIZE
        _footerColour = data(15)  ' MIMETO.HTML.FCOL
        _footBold = data(16) = "1" ' MIMETO.HTML.FB
        _jmUserName = ""
        _logo = data(17)  ' MIMETO.HTML.LOGO.FILE
        _logoAlign = data(18) ' IMG.ALIGNMENT
        ' Compiles during construction so that rawHTML is ready without calling GenerateHtml.
        Me.CompileHtml()
      Catch ex As Exception
        LogError("DmsJangomail_New - Error: " & ex.Message)
      End Try
    End Sub
    Private Sub LogError(ByVal Msg As String)

    End Sub

    ''' <summary>
    ''' Parses the same 19-field layout as the single-argument constructor, but first keeps JMID as
    ''' the ID number.
    ''' </summary>
    Public Sub New(ByVal ServerData As String, ByVal JMID As String)
      ' Alernative constructor to identify Jangomail Username (ID number)
      Try
        Dim data() As String
        _jmIdNo = JMID
        data = ServerData.Split(clsDmsData.AM)
        ' HTML.RECORD.ID
        _subject = data(0)    ' MIMETO.HTML.SUBJECT
        _headerText = data(1).Replace(clsDmsData.VM, Environment.NewLine)   ' MIMETO.HTML.HTEXT
        _bodyText = data(7).Replace(clsDmsData.VM, Environment.NewLine)   ' MIMETO.HTML.BTEXT
        _footerText = data(12).Replace(clsDmsData.VM, Environment.NewLine)    ' MIMETO.HTML.FTEXT
        _headerFont = data(2)     ' MIMETO.HTML.HFONT
        _headerFontSize = data(3) ' MIMETO.HTML.HSIZE
        _headerColour = data(4)   ' MIMETO.HTML.HCOL
        _hdrBold = (data(5) = "1")    ' MIMETO.HTML.HB
        _hr = (data(6) = "1")     ' ADD MIMETO.HTML.HR
        _bodyFont = data(8)       ' MIMETO.HTML.BFONT
        _bodyFontSize = data(9)   ' MIMETO.HTML.BSIZE
        _bodyColour = data(10)    ' MIMETO.HTML.BCOL
        _bodyBold = data(11) = "1" ' MIMETO.HTML.BB
        _footerFont = data(13)    ' MIMETO.HTML.FFONT
        _footerFontSize = data(14) ' MIMETO.HTML.FSIZE
        _footerColour = data(15)  ' MIMETO.HTML.FCOL
        _footBold = data(16) = "1" ' MIMETO.HTML.FB
        _jmUserName = ""
        _logo = data(17)  ' MIMETO.HTML.LOGO.FILE
        _logoAlign = data(18) ' IMG.ALIGNMENT
        Me.CompileHtml()

      Catch ex As Exception
        LogError("DmsJangomail_New - Error: " & ex.Message)
      End Try

    End Sub
    ''' <summary>
    ''' Every call writes to the same jmail.html in the temp documents folder, so each new variant
    ''' replaces the previous one. It returns the file path, or Nothing after any failure.
    ''' </summary>
    Public Function GenerateHtml() As String
      Dim result As String
      Try
        ' Compile the html and write compiled html to file for jangomail
        ' This method can be called multiple time to re-compile and re-write a variant of the
        ' template with variant inserts.
        CompileHtml()
        ' Write html to file
        Dim path As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "jmail.html")
        ' If Write throws, the exception is caught below and Nothing is returned.
        Dim stream As StreamWriter = New StreamWriter(path)
        stream.Write(_rawHtml)
        stream.Close()
        result = path
      Catch ex As Exception
        LogError("DmsJangomail_GenerateHtml - Error: " & ex.Message)
        result = Nothing
      End Try
      Return result
    End Function
    ''' <summary>
    ''' Builds an XHTML document with a two-column table. It has a spacer row, a logo row or a
    ''' second spacer, the header, an optional rule, a blank row, the body, a blank row and the
    ''' footer. A failure is caught and leaves the previous rawHTML in place.
    ''' </summary>
    Private Sub CompileHtml()
      Try
        Dim imageRef As String = String.Empty
        ' Test to see if the imageUrl root is stored (when the DMS image table is migrated to the server
        ' to start with). 
        If _imgref.Equals(String.Empty) Then
          ' A separate data object asks for the image root with the argument "ALL". The first AM
          ' field of the reply has the logo file name appended, so a root "R/" and logo "a.png"
          ' give src "R/a.png".
          Dim dmsData As clsDmsData = New clsDmsData
          dmsData.CreateRecordOnly("tmp")
          dmsData.CreateRecordOnly("res")
          dmsData.data("tmp", 1) = "ALL"
          dmsData.record("res") = dmsData.CallProg("WIN.MIMETO.GET.JANGOMAIL.IMGREF", dmsData.record("tmp"))
          imageRef = dmsData.record("res").StringVal.Split(clsDmsData.AM)(0) & _logo
          dmsData = Nothing
        End If

        Dim html As String
        Dim blankRow As String = "<tr><td colspan=""2"">&nbsp;</td></tr>"
        html = "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Strict//EN""" & """http://www.w3.org/TR/xhtml1/DTD/xhtml1-strict.dtd"">" &
               "<html xmlns=""http://www.w3.org/1999/xhtml""><body>"
        ' Header font and formatting
        Dim hTextFormat, bTextFormat, fTextFormat As String
        ' Font size is given in em, so a stored size "1.2" becomes "font-size: 1.2em;". An empty
        ' size gives "font-size: em;". The bold flag chooses between bold and normal weight.
        hTextFormat = "style=""font-family: " & _headerFont & "; color:" & _headerColour & "; font-weight: " & IIf(_hdrBold, "bold", "normal") & "; " & "font-size: " & _headerFontSize & "em;" & Chr(34)
        bTextFormat = "style=""font-family: " & _bodyFont & "; color:" & _bodyColour & "; font-weight: " & IIf(_bodyBold, "bold", "normal") & "; " & "font-size: " & _bodyFontSize & "em;" & Chr(34)
        fTextFormat = "style=""font-family: " & _footerFont & "; color:" & _footerColour & "; font-weight: " & IIf(_footBold, "bold", "normal") & "; " & "font-size: " & _footerFontSize & "em;" & Chr(34)
        Dim tableHtml As String
        tableHtml = "<table width=""100%"">"
        tableHtml &= "<tr><td>&nbsp;</td><td>&nbsp;</td></tr>"
        ' When no logo file name is set, the image root from the RPC is not used, and the logo row
        ' is replaced by an empty spacer row.
        If Not _logo.Length = 0 Then
          tableHtml &= "<tr><td colspan=""2"" align=""" & _logoAlign & """><img align=""" & _logoAlign &
                       """ src=""" & imageRef & """ alt=""" & """ /></td></tr>"
        Else
          tableHtml &= "<tr><td>&nbsp;</td><td>&nbsp;</td></tr>"
        End If
        ' Header, body and footer texts are placed without encoding, and CRLF line breaks become
        ' "<br />". Any encoding of inserted values happens earlier, in InsertItemFields.
        tableHtml &= "<tr><td colspan=""2"" " & hTextFormat & ">" & _headerText.Replace(vbCrLf, "<br />") & "</td></tr>"
        ' The rule, when enabled, appears only once, below the header.
        If _hr Then tableHtml &= "<tr><td colspan=""2""><hr></td></tr>"
        tableHtml &= blankRow
        tableHtml &= "<tr><td colspan=""2"" " & bTextFormat & ">" & _bodyText.Replace(vbCrLf, "<br />") & "</td></tr>"
        tableHtml &= blankRow
        tableHtml &= "<tr><td colspan=""2"" " & fTextFormat & ">" & _footerText.Replace(vbCrLf, "<br />") & "</td></tr>"
        tableHtml &= "</table>"
        html &= tableHtml & "</body></html>"
        _rawHtml = html
      Catch ex As Exception
        LogError("DmsJangomail_CompileHtml - Error: " & ex.Message)
      End Try
    End Sub

  End Class
  ''' <summary>
  ''' Lists a branch's follow-up templates and fills one with customer, vehicle, staff and branch
  ''' values. The Collection is 1-based. Template html is fetched from the server on first access
  ''' through the shared _dmsDataClass.
  ''' </summary>
  Public Class DmsHtmlEmailTemplates
    Private Const _INIT_RPC As String = "WIN.EMAIL.CATS.INIT"
    Private Const _INIT_PARS_REC As String = "initPars"
    Private Const _RPC_RET_REC As String = "rpcRes"
    Private _dmsDataClass As clsDmsData
    Private _fuTypes, _fuNames, _jmTransID As String()
    Private _jmUser As String = String.Empty
    Private _jmIdNum As String = String.Empty
    Private _jmPword As String = String.Empty
    Private _templates As Collection
    Private _brNo As String = String.Empty
    Private _coNo As String = "1"
    Public OnlineUrl As String
    Private _custTit As String = String.Empty
    Private _custFname As String = String.Empty
    Private _custSname As String = String.Empty
    Private _vehMake As String = String.Empty
    Private _vehModel As String = String.Empty
    Private _vehVrm As String = String.Empty
    Private _vehRegDate As String = String.Empty
    Private _staffName As String = String.Empty
    Private _staffEmail As String = String.Empty
    Private _encryptedKey As String = String.Empty
    '
    Public Sub New(BranchNumber As String, Optional ByVal CoNo As String = "1")
      ' Any failure in the init RPC or the parsing is caught. If it happens before _templates is
      ' created, count returns 0, but the lookups that index _templates throw.
      _dmsDataClass = New clsDmsData
      Dim index As Integer = 0
      Dim desc As String = String.Empty
      Dim gid As String = String.Empty
      '
      Try
        _brNo = BranchNumber
        _coNo = CoNo
        With _dmsDataClass
          .CreateRecordOnly(_INIT_PARS_REC)
          .CreateRecordOnly(_RPC_RET_REC)
          .CreateRecordOnly("tmp")
          .CreateRecordOnly("res")
          .data(_INIT_PARS_REC, 1) = BranchNumber
          .record(_RPC_RET_REC) = .CallProg(_INIT_RPC, .record(_INIT_PARS_REC))
          ' Fields 1, 2 and 3 are parallel VM lists of codes, descriptions and group IDs. Fields
          ' 4, 5 and 6 hold the ID number, password and username. An empty field 1 still splits
          ' into one empty code, which yields one template.
          _fuTypes = .data(_RPC_RET_REC, 1).Split(clsDmsData.VM)
          _fuNames = .data(_RPC_RET_REC, 2).Split(clsDmsData.VM)
          _jmTransID = .data(_RPC_RET_REC, 3).Split(clsDmsData.VM)
          _jmUser = .data(_RPC_RET_REC, 6)
          _jmIdNum = .data(_RPC_RET_REC, 4)
          _jmPword = .data(_RPC_RET_REC, 5)
          _templates = New Collection
          ' Set up the array of objects of type Dms Html Template
          For Each o As String In _fuTypes
            ' If the description or group-ID list is shorter than the code list, this index
            ' throws, and the templates built so far are kept.
            desc = _fuNames(index)
            gid = _jmTransID(index)
            ' Incremented before construction, so the first template's ordinal is 1, the same as
            ' its Collection position.
            index += 1
            _templates.Add(New DmsHtmlTemplate(o, desc, index, BranchNumber, gid, _jmUser, _jmIdNum))
          Next
        End With
      Catch ex As Exception
        LogError("DmsJangomail_New - Error: " & ex.Message)
      End Try
    End Sub
    Private Sub LogError(ByVal Msg As String)

    End Sub
    Public ReadOnly Property jangoMailIdNumber As String
      Get
        Return _jmIdNum
      End Get
    End Property
    Public ReadOnly Property jangoMailUsername As String
      Get
        Return _jmUser
      End Get
    End Property
    Public ReadOnly Property jangoMailPassword As String
      Get
        Return _jmPword
      End Get
    End Property
    ''' <summary>
    ''' Returns 0 when construction failed before the Collection was created.
    ''' </summary>
    Public ReadOnly Property count As Integer
      Get
        Dim templateCount As Integer = 0
        If Not IsNothing(_templates) Then
          templateCount = _templates.Count
        End If
        Return templateCount
      End Get

    End Property
    Public ReadOnly Property CustomerTitle As String
      Get
        Return _custTit
      End Get
    End Property
    Public ReadOnly Property CustomerForename As String
      Get
        Return _custFname
      End Get
    End Property
    Public ReadOnly Property CustomerSurname As String
      Get
        Return _custSname
      End Get
    End Property
    Public ReadOnly Property VehicleMake As String
      Get
        Return _vehMake
      End Get
    End Property
    Public ReadOnly Property VehicleModel As String
      Get
        Return _vehModel
      End Get
    End Property
    Public ReadOnly Property VehicleRegMark As String
      Get
        Return _vehVrm
      End Get
    End Property
    Public ReadOnly Property StaffName As String
      Get
        Return _staffName
      End Get
    End Property
    Public ReadOnly Property StaffEmail As String
      Get
        Return _staffEmail
      End Get
    End Property

    ''' <summary>
    ''' InsertItemFields
    ''' </summary>
    ''' <param name="FollowUp">String containing follow up code or description</param>
    ''' <param name="Item">Array of strings representing the strings vector from 
    ''' Dms component - clsDmsEmailTool.EmailItem</param>
    ''' <returns></returns>
    ''' <remarks>Method which will add the necessary vector field strings and insert
    ''' them into the html required by each followup</remarks>
    Public Function InsertItemFields(ByVal FollowUp As String, ByVal Item() As String, ByVal UserInf() As String) As DmsHtmlTemplate
      ' Resolves FollowUp by description only, because both helpers compare against
      ' FollowUpDescription. It returns Nothing when no template matches. The customer and staff
      ' fields are still updated in that case.
      Dim dataClass As New clsDmsData
      Dim recordData() As String
      Dim htmlItem As DmsHtmlTemplate
      htmlItem = GetHtmlItemByFollowUpCode(FollowUp)
      ' The code found (empty when no template matches) becomes jobNo in the online-booking
      ' link.
      Dim jobNo As String = GetFollowUpTypeByDesc(FollowUp)
      ' Item positions 0 to 7 are title, forename, surname, make, model, registration,
      ' registration date and encrypted key. UserInf positions 0 and 1 are staff name and e-mail.
      ' Missing positions become empty strings.
      _custTit = GetField(0, Item)
      _custFname = GetField(1, Item)
      _custSname = GetField(2, Item)
      _vehMake = GetField(3, Item)
      _vehModel = GetField(4, Item)
      _vehVrm = GetField(5, Item)
      _vehRegDate = GetField(6, Item)
      _encryptedKey = GetField(7, Item)
      _staffName = GetField(0, UserInf)
      _staffEmail = GetField(1, UserInf)
      dataClass.CreateRecordOnly("tmp")
      dataClass.CreateRecordOnly("res")
      dataClass.data("tmp", 1) = _brNo
      dataClass.data("tmp", 2) = _coNo
      If Not IsNothing(htmlItem) Then
        ' Always re-reads the template, so markers are replaced in a fresh copy every time. The
        ' substituted html then stays on the template object in the Collection.
        htmlItem.DatabaseRead(_dmsDataClass)
        ' Runs before any substitution, so other templates that share this follow-up code receive
        ' the unsubstituted html.
        SetHtml(htmlItem.FollowUpCode, htmlItem.html)
        dataClass.record("res") = dataClass.CallProg("WIN.BRANCH.DETAILS", dataClass.record("tmp"))
        ' Field 0 of the branch details reply is used as the company name and field 1 as the
        ' branch name. A reply with fewer fields leaves those names empty.
        recordData = dataClass.record("res").StringVal.Split(clsDmsData.AM)
        Dim coName As String = GetField(0, recordData)
        Dim brName As String = GetField(1, recordData)
        ' Add field data to the html
        Try
          With htmlItem
            Try
              ' Each inserted value is HTML-encoded. If a replacement throws, the catch removes
              ' that marker so it does not reach the e-mail. Any "&&branchname&&" left after a
              ' failure stays in place.
              .html = .html.Replace("&&customertitle&&", System.Net.WebUtility.HtmlEncode(_custTit))
            Catch
              .html = .html.Replace("&&customertitle&&", String.Empty)
            End Try
            Try
              .html = .html.Replace("&&customerforename&&", System.Net.WebUtility.HtmlEncode(_custFname))
            Catch
              .html = .html.Replace("&&customerforename&&", String.Empty)
            End Try
            Try
              .html = .html.Replace("&&customersurname&&", System.Net.WebUtility.HtmlEncode(_custSname))
            Catch
              .html = .html.Replace("&&customersurname&&", String.Empty)
            End Try
            Try
              ' When both make and model are empty, make becomes "vehicle". The model check that
              ' follows then sees a non-empty make, so the model stays empty: make "" and model ""
              ' produce "vehicle" and "". The changed make is also what VehicleMake returns
              ' afterwards.
              If _vehMake.Length = 0 AndAlso _vehModel.Length = 0 Then _vehMake = "vehicle"
              .html = .html.Replace("&&vehiclemake&&", System.Net.WebUtility.HtmlEncode(_vehMake))
            Catch
              .html = .html.Replace("&&vehiclemake&&", String.Empty)
            End Try
            Try
              If _vehMake.Length = 0 AndAlso _vehModel.Length = 0 Then _vehModel = "vehicle"
              .html = .html.Replace("&&vehiclemodel&&", System.Net.WebUtility.HtmlEncode(_vehModel))
            Catch
              .html = .html.Replace("&&vehiclemodel&&", String.Empty)
            End Try
            Try
              .html = .html.Replace("&&vehiclereg&&", System.Net.WebUtility.HtmlEncode(_vehVrm))
            Catch
              .html = .html.Replace("&&vehiclereg&&", String.Empty)
            End Try
            Try
              .html = .html.Replace("&&registrationdate&&", System.Net.WebUtility.HtmlEncode(_vehRegDate))
            Catch
              .html = .html.Replace("&&registrationdate&&", String.Empty)
            End Try
            Try
              .html = .html.Replace("&&companyname&&", System.Net.WebUtility.HtmlEncode(coName))
            Catch
              .html = .html.Replace("&&companyname&&", String.Empty)
            End Try
            Try
              .html = .html.Replace("&&branchname&&", System.Net.WebUtility.HtmlEncode(brName))
            Catch

            End Try
            Try
              .html = .html.Replace("&&staffname&&", System.Net.WebUtility.HtmlEncode(_staffName))
            Catch
              .html = .html.Replace("&&staffname&&", String.Empty)
            End Try
            Try
              .html = .html.Replace("&&staffemail&&", System.Net.WebUtility.HtmlEncode(_staffEmail))
            Catch
              .html = .html.Replace("&&staffemail&&", String.Empty)
            End Try

            Try
              ' If OnlineUrl was never assigned, reading Length throws, and the catch removes the
              ' marker. An empty URL also replaces the marker with nothing.
              Dim onlineBooking As String = Me.OnlineUrl
              If onlineBooking.Length > 0 Then
                ' The whole URL is HTML-encoded for the href attribute. With URL "U", key "K"
                ' and code "J", the link target is "U?custNo=K&jobNo=J".
                onlineBooking = "<a href=""" & System.Net.WebUtility.HtmlEncode(onlineBooking & "?custNo=" & _encryptedKey & "&jobNo=" & jobNo) & """>Click Here for Online Bookings</a>"
              End If
              .html = .html.Replace("&&online&&", onlineBooking)
            Catch
              .html = .html.Replace("&&online&&", String.Empty)
            End Try
          End With
        Catch ex As Exception
          LogError("DmsJangomail_InsertItemFields - Error: " & ex.Message)
        End Try
      End If
      ' Returns the template with its substituted html. AcceptInserts later splits that html on
      ' clsDmsData.AM, so the markers are expected inside the text fields at positions 1, 7 and
      ' 12.
      dataClass = Nothing
      Return htmlItem
    End Function
    ''' <summary>
    ''' GetField
    ''' </summary>
    ''' <param name="FieldNumber"></param>
    ''' <param name="ArrayList"></param>
    ''' <returns>String</returns>
    ''' <remarks>Attempts to render the string value from the index position specified by
    ''' the ArrayList parameter. If attempt fails, returns empty string</remarks>
    Private Function GetField(ByVal FieldNumber As Integer, ByVal ArrayList() As String) As String
      Dim retVal As String = String.Empty
      Try
        ' An index that is out of range, or an array that is Nothing, throws here and is
        ' swallowed, so the empty string is returned.
        retVal = ArrayList(FieldNumber)
      Catch
      End Try
      Return retVal
    End Function
    ''' <summary>
    ''' Templates
    ''' </summary>
    ''' <param name="TemplateNumber">Integer value which represents the collection index of the template in the collection object of type Collection</param>
    ''' <returns>DmsHtmlTemplate Class</returns>
    ''' <remarks>Provides the templates collection object as an array - where each array item represents 
    ''' an instance of the DmsHtmlTemplate class.</remarks>
    Default Public ReadOnly Property templateHtml(ByVal TemplateNumber As Integer) As DmsHtmlTemplate
      Get
        ' Valid numbers are 1 to count because the Collection is 1-based, so 0 returns Nothing.
        If TemplateNumber > 0 And TemplateNumber <= _templates.Count Then
          Dim template As DmsHtmlTemplate = _templates.Item(TemplateNumber)
          ' Read html from server if not already read
          If Not IsNothing(template) AndAlso template.html.Length = 0 Then
            ' Loads the template only while its html is empty. A template whose stored record is
            ' empty is therefore fetched again on every access.
            template.DatabaseRead(_dmsDataClass)
            SetHtml(template.FollowUpCode, template.html)
          End If
          Return template
        Else
          Return Nothing
        End If
      End Get
    End Property
    ''' <summary>
    ''' Templates
    ''' </summary>
    ''' <param name="FollowUpCode"></param>
    ''' <value>Html read froom Jangomail Html table on the server</value>
    ''' <returns></returns>
    ''' <remarks>Returns a DmsHtml object on request - downloading 
    ''' the html template from the server (connecting to the DMS) as necessary </remarks>
    Default Public ReadOnly Property templateHtml(ByVal FollowUpCode As String) As DmsHtmlTemplate
      Get
        ' Despite the parameter name, the argument is matched case-insensitively against follow-up
        ' descriptions, not codes.
        Dim template As DmsHtmlTemplate = GetHtmlItemByFollowUpCode(FollowUpCode)
        If Not IsNothing(template) AndAlso template.html.Length = 0 Then
          template.DatabaseRead(_dmsDataClass)
          SetHtml(template.FollowUpCode, template.html)
        End If
        Return template
      End Get
    End Property
    ''' <summary>
    ''' Copies the html to every template whose code matches exactly, case-sensitively, so those
    ''' templates are not fetched again. Their JangoMail templates are not set by this copy.
    ''' </summary>
    Private Sub SetHtml(ByVal FollowUpCode As String, ByVal Html As String)
      Dim count As Integer = _templates.Count
      For Ix As Integer = 1 To count
        If DirectCast(_templates.Item(Ix), DmsHtmlTemplate).FollowUpCode.Equals(FollowUpCode) Then
          DirectCast(_templates.Item(Ix), DmsHtmlTemplate).html = Html
        End If
      Next

    End Sub
    ''' <summary>
    ''' Returns the code of the first template whose description matches case-insensitively, or an
    ''' empty string when none matches.
    ''' </summary>
    Private Function GetFollowUpTypeByDesc(ByVal Desc As String) As String
      Dim count As Integer = _templates.Count
      Dim templateObj As DmsHtmlTemplate = Nothing
      For Ix As Integer = 1 To count
        templateObj = _templates.Item(Ix)
        If templateObj.FollowUpDescription.ToUpper.Equals(Desc.ToUpper) Then Return templateObj.FollowUpCode
      Next
      Return String.Empty
    End Function
    ''' <summary>
    ''' GetHTml
    ''' </summary>
    ''' <param name="Code">Possible values -
    ''' 1. Follow up code - derived from the Accounts DMS follow up records
    ''' 2. Follow up description - derived from the description of the above</param>
    ''' <returns>String</returns>
    ''' <remarks>Method takes the String submitted by the calling program and attempts to resolve this as either
    ''' a follow up code or as a description. If a match is found, the corresponding html code is returned. If
    ''' no match is found, then a zero length string is returned as a resultant default</remarks>
    Private Function GetHtmlItemByFollowUpCode(ByVal Code As String) As DmsHtmlTemplate
      ' Compares only descriptions, so a follow-up code passed in finds nothing unless it equals a
      ' description. The first match in Collection order is returned.
      Dim count As Integer = _templates.Count
      Dim templateObj As DmsHtmlTemplate = Nothing
      For Ix As Integer = 1 To count
        templateObj = _templates.Item(Ix)
        If templateObj.FollowUpDescription.ToUpper.Equals(Code.ToUpper) Then Return templateObj
      Next
      Return Nothing
    End Function
  End Class
  ''' <summary>
  ''' The explicit values are 1, 2, 4 and 5, so no member has the value 3.
  ''' </summary>
  Public Enum MessageContext
    MOT = 1
    SERVICE = 2
    VHC = 4
    CSI = 5
  End Enum
End Class
