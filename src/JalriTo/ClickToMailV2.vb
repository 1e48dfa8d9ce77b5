' Wraps a remote bulk-mailing web service for one branch. The constructor loads that branch's
' settings through a clsDmsData program call into ClickToMailParameters, and the public methods
' then create a mailing, attach template and mailing-list files, price it, submit it and poll its
' status. Every service call goes to the test or the live proxy, chosen afresh from TestMode, and
' sends the DMUser/DMPassword pair copied at construction. Replies are text lines of "key: value"
' that ResultHashTable turns into a Hashtable, from which each method reads its own keys. Other
' calls need the mailing GUID that CreateMailing returns, so it must run first.
Imports System.IO
Imports TalvoTia
Imports DorleVo
Public Class ClickToMailV2
    Implements IDisposable
    ''' <summary>
    ''' Filled in New from _params.DMUser and DMPassword (settings attributes 11 and 12), not from
    ''' the CTMUsername/CTMPassword pair. Every service call sends these two values, and
    ''' GetAccountBalance refuses to call when either is empty.
    ''' </summary>
    Dim _uname As String = String.Empty
    Dim _pword As String = String.Empty
    Dim _branch As String = String.Empty
    ''' <summary>
    ''' The same instance is handed to ClickToMailParameters in New, so both classes read settings
    ''' and files through one object and both dispose it.
    ''' </summary>
    Dim _solrifen As clsDmsData
    Dim _params As ClickToMailParameters
    ''' <summary>
    ''' Both proxies are created in New whatever the mode. Each method picks one by reading TestMode
    ''' at call time.
    ''' </summary>
    Dim _svc As com.cfhdocmail.DMWS
    Dim _testSvc As com.cfhdocmail.test.DMWS
    ''' <summary>
    ''' Most service methods reset this to "Unknown Error" on entry and replace it with the reply's
    ''' "Error message" text or an exception message. It is never cleared on success, so it only
    ''' means something after a failure return.
    ''' </summary>
    Dim _lastErr As String = String.Empty
    Private Sub WriteDiagnostics(ex As String)
    End Sub

    ''' <summary>
    ''' Wraps each campaign field in double quotes and joins them with commas, for example fields
    ''' Name and Town give "Name","Town". If settings attribute 15 was empty, the split yields one
    ''' empty field and the result is just two quote characters.
    ''' </summary>
    Public ReadOnly Property CampaignCsvHeadings() As String
        Get
            Dim strHeadings As String = String.Empty

            ' strHeadings starts empty and only the first field skips the leading comma. Even an
            ' empty first field adds two quote characters, so later fields still get their comma.
            For Each head In _params.campaignFields
                If strHeadings <> "" Then
                    strHeadings &= ","
                End If
                strHeadings &= """" & head & """"
            Next head

            Return strHeadings

        End Get
    End Property

    Public ReadOnly Property NavigatorCampaignFields As String()
        Get
            Return _params.campaignFields
        End Get
    End Property

    Public ReadOnly Property ServerTemplateDirectory As String
        Get
            Return _params.ServerTemplateDirectory
        End Get
    End Property
    Public ReadOnly Property LastErrorMessage As String
        Get
            Return _lastErr
        End Get
    End Property

    Public ReadOnly Property TestMode As Boolean
        Get
            Return _params.TestMode
        End Get
    End Property

    Public ReadOnly Property BranchNumber As String
        Get
            Return _branch
        End Get
    End Property

    ''' <summary>
    ''' Any failure is caught here, so the object is always built. If it fails before _params is
    ''' assigned, every property and method that reads _params throws NullReferenceException later.
    ''' The settings are read once, so a settings change needs a new instance.
    ''' </summary>
    Public Sub New(BranchNumber As String)
        Try
            _solrifen = New clsDmsData
            _svc = New com.cfhdocmail.DMWS
            _testSvc = New com.cfhdocmail.test.DMWS

            _branch = BranchNumber
            ' Loads every branch setting in one program call, and the credentials below are copied
            ' only after it returns.
            _params = New ClickToMailParameters(_solrifen, BranchNumber)
            _uname = _params.DMUser
            _pword = _params.DMPassword
        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.New - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Holds one branch's settings, read from the numbered attributes of the "pars" record that the
    ''' settings program returns. Values are only read in New and never reloaded.
    ''' </summary>
    Private Class ClickToMailParameters
        Inherits TalvoTia.frmDmsBase
        ''' <summary>
        ''' These lists are compared against upper-cased extensions with ArrayList.Contains, which
        ''' is case-sensitive. A settings value only matches if it is stored in capitals, for
        ''' example "PDF".
        ''' </summary>
        Private _allowedTemplateExtensionList As ArrayList
        Private _allowedMailfileExtensionList As ArrayList
        Private _remoteDirectory As String = String.Empty
        Private _testMode As Boolean = False
        Private _emlSucccess As String = String.Empty
        Private _emlError As String = String.Empty
        Private _dmUser As String = String.Empty
        Private _dmPwd As String = String.Empty
        Private _existingTemplates As String()
        Private _dmServerDir As String = String.Empty
        ''' <summary>
        ''' Stays 0.0 when attribute 9 cannot be turned into a number.
        ''' </summary>
        Private _maxSpend As Double = 0.0
        Private _templates As String()
        Private _templateDir As String = String.Empty
        Private _allowedExt As ArrayList

        ''' <summary>
        ''' Public and filled from attribute 15. The outer class exposes it directly and builds
        ''' CampaignCsvHeadings from it.
        ''' </summary>
        Public campaignFields As String()

        ReadOnly Property ExistingTemplates As String()
            Get
                Return _existingTemplates
            End Get
        End Property

        Public ReadOnly Property EmailOnSuccess() As String
            Get
                Return _emlSucccess
            End Get
        End Property

        Public ReadOnly Property EmailOnError() As String
            Get
                Return _emlError
            End Get
        End Property

        Public ReadOnly Property TestMode() As Boolean
            Get
                Return _testMode
            End Get
        End Property

        Public ReadOnly Property DMUser As String
            Get
                Return _dmUser
            End Get
        End Property

        Public ReadOnly Property DMPassword As String
            Get
                Return _dmPwd
            End Get
        End Property

        Private _ctmUsername As String = String.Empty
        Private _ctmPassword As String = String.Empty
        Private _solrifen As clsDmsData
        ''' <summary>
        ''' Attributes 4 and 5 form a second credential pair, separate from DMUser/DMPassword. The
        ''' outer class exposes them as CTMUsername/CTMPassword, and none of its service calls send
        ''' them.
        ''' </summary>
        Public ReadOnly Property DocMailUsername() As String
            Get
                Return _ctmUsername
            End Get
        End Property

        ''' <summary>
        ''' Declared without an As clause, so the property is typed Object even though it returns a
        ''' String.
        ''' </summary>
        Public ReadOnly Property DocMailPassword()
            Get
                Return _ctmPassword
            End Get
        End Property

        Public ReadOnly Property AllowedExtensions() As ArrayList
            Get
                Return _allowedExt
            End Get
        End Property

        Public ReadOnly Property PermittedTemplateFileExtensions() As ArrayList
            Get
                Return _allowedTemplateExtensionList
            End Get
        End Property

        Public ReadOnly Property PermittedMailFileExtensions() As ArrayList
            Get
                Return _allowedMailfileExtensionList
            End Get
        End Property
        Public ReadOnly Property ServerTemplateDirectory As String
            Get
                Return _templateDir
            End Get
        End Property
        Public ReadOnly Property RemoteTemplateDirectory As String
            Get
                Return _remoteDirectory
            End Get
        End Property

        Public ReadOnly Property ServerDirectory As String
            Get
                Return _dmServerDir
            End Get
        End Property

        Public ReadOnly Property MaxSpend As Double
            Get
                Return _maxSpend
            End Get
        End Property

        ''' <summary>
        ''' Maps the settings record by attribute number: 1 template extensions, 2 mailing-file
        ''' extensions, 3 remote template folder, 4-5 CTM credentials, 6 test flag, 7-8 error and
        ''' success emails, 9 max spend, 10 templates, 11-12 service credentials, 13 server template
        ''' folder, 14 extensions, 15 campaign fields.
        ''' </summary>
        Public Sub New(Solrifen As clsDmsData, BranchNumber As String)
            Try
                _allowedMailfileExtensionList = New ArrayList
                _allowedTemplateExtensionList = New ArrayList
                _allowedExt = New ArrayList
                Dim iloop As Integer = 0
                Dim numOfExts As Integer = 0
                '
                _solrifen = Solrifen
                With _solrifen

                    ' "args" carries the input to the settings program and "pars" receives its
                    ' reply. Both must exist before set_data and set_record are used on them.
                    .CreateRecordOnly("args")
                    .CreateRecordOnly("pars")
                    ' The branch number goes into attribute 1 of "args", and that is the only
                    ' input the settings program receives.
                    .set_data("args", 1, 0, 0, BranchNumber)
                    ' Runs "WIN.CTM.PARS.GET" with the "args" record and stores the returned
                    ' record as "pars". Every read below comes from that one reply.
                    .set_record("pars", .CallProg("WIN.CTM.PARS.GET", .get_record("args")))
                    ' The value counts in attributes 1 and 2 bound the two loops. A count of zero
                    ' leaves the list empty, so every extension check then fails.
                    Dim numDocTypes As Integer = .get_Dcount("pars", 1)
                    numOfExts = .get_Dcount("pars", 2)
                    '
                    For iloop = 1 To numDocTypes
                        ' Value positions start at 1, so the loop reads from 1 up to and including
                        ' the count.
                        _allowedTemplateExtensionList.Add(.get_data("pars", 1, iloop))
                    Next iloop
                    '
                    For iloop = 1 To numOfExts
                        _allowedMailfileExtensionList.Add(.get_data("pars", 2, iloop))
                    Next iloop

                    ' Read with no value position, so the whole attribute is taken as one string.
                    _remoteDirectory = .get_data("pars", 3)
                    _ctmUsername = .get_data("pars", 4)
                    _ctmPassword = .get_data("pars", 5)
                    ' Only the exact text "1" selects the test service. Any other value, including
                    ' empty, selects the live one.
                    _testMode = .get_data("pars", 6) = "1"
                    ' String.Split on an empty attribute returns one empty string.
                    ' AllowedExtensions then holds a single "" entry rather than nothing.
                    Dim vinExt As String() = .get_data("pars", 14).Split(clsDmsData.VM)

                    _emlError = .get_data("pars", 7)
                    _emlSucccess = .get_data("pars", 8)
                    ' An empty email setting falls back to a fixed support address. The same
                    ' fallback follows for the success address.
                    If _emlError = "" Then
                        _emlError = "support@helpdesk.example"
                    End If
                    If _emlSucccess = "" Then
                        _emlSucccess = "support@helpdesk.example"
                    End If

                    Try
                        ' The string is converted to Double implicitly. An empty or non-numeric
                        ' value throws here, and the empty Catch keeps the mapping going with
                        ' _maxSpend at 0.0.
                        _maxSpend = .get_data("pars", 9)
                    Catch

                    End Try

                    _templates = .get_data("pars", 10).Split(clsDmsData.VM)

                    _dmUser = .get_data("pars", 11)
                    _dmPwd = .get_data("pars", 12)

                    For Each ext In vinExt
                        _allowedExt.Add(ext)
                    Next

                    _templateDir = .get_data("pars", 13)

                    ' Read through the Solrifen parameter, which is the same object as _solrifen
                    ' inside the With block.
                    campaignFields = Solrifen.get_data("pars", 15).Split(clsDmsData.VM)
                    ' Attribute 10 is split again here and becomes what ExistingTemplates returns.
                    _existingTemplates = .get_data("pars", 10).Split(clsDmsData.VM)

                End With

            Catch ex As Exception
                ' An exception stops the mapping where it occurred. Fields not yet reached keep
                ' their starting values: empty strings, False, 0.0, or Nothing for the arrays and
                ' campaignFields.
                WriteDiagnostics("JalriTo.SolrifenClickToMail.New - Error: " & ex.Message)
            End Try
        End Sub

        ''' <summary>
        ''' Disposes the clsDmsData object and empties the two permitted-extension lists. After
        ''' this, PermittedTemplateFileExtensions and PermittedMailFileExtensions return Nothing, so
        ''' extension checks in the outer class fail.
        ''' </summary>
        Public Sub Terminate()
            Try
                If Not IsNothing(_solrifen) Then _solrifen.Dispose()
                _solrifen = Nothing
                _allowedMailfileExtensionList.Clear()
                _allowedMailfileExtensionList = Nothing
                _allowedTemplateExtensionList.Clear()
                _allowedTemplateExtensionList = Nothing
            Catch ex As Exception
                WriteDiagnostics("JalriTo.SolrifenClickToMail.Terminate - Error: " & ex.Message, Nothing)
            End Try
        End Sub
    End Class
    ''' <summary>
    ''' Holds the order reference and mailing GUID from a successful CreateMailing reply. The outer
    ''' class exposes it through the public Order field.
    ''' </summary>
    Public Class MailingOrderDetails
        Inherits TalvoTia.frmDmsBase
        Private _orderRef As String = String.Empty
        ''' <summary>
        ''' Nothing for a Guid is Guid.Empty, which this keeps until New assigns the real value.
        ''' </summary>
        Private _guid As Guid = Nothing

        Public Sub New(Ref As String, GUID As Guid)
            Try
                _guid = GUID
                _orderRef = Ref
            Catch ex As Exception
                WriteDiagnostics("JalriTo.SolrifenClickToMail.New - Error: " & ex.Message, Nothing)
            End Try
        End Sub

        ReadOnly Property GUID As Guid
            Get
                Return _guid
            End Get
        End Property

        ReadOnly Property RefNumber As String
            Get
                Return _orderRef
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Set by CreateMailing only when the reply holds both MailingGUID and OrderRef. Otherwise it
    ''' keeps whatever an earlier call left, so it can describe a previous mailing.
    ''' </summary>
    Public Order As MailingOrderDetails = Nothing

    ''' <summary>
    ''' Returns the array held by _params, the same instance CurrentTemplateList returns.
    ''' </summary>
    ReadOnly Property ExistingTemplates As String()
        Get
            Return _params.ExistingTemplates
        End Get
    End Property

    ''' <summary>
    ''' Reads the current setting from _params, the same value copied into _uname that the service
    ''' calls send.
    ''' </summary>
    ReadOnly Property DMUsername As String
        Get
            Return _params.DMUser
        End Get
    End Property

    ReadOnly Property DMPassword As String
        Get
            Return _params.DMPassword
        End Get
    End Property

    ReadOnly Property CurrentTemplateList As String()
        Get
            Return _params.ExistingTemplates
        End Get
    End Property

    ReadOnly Property ServerDirectory As String
        Get
            Return _params.ServerDirectory
        End Get
    End Property

    ReadOnly Property MaxSpend As Double
        Get
            Return _params.MaxSpend
        End Get
    End Property

    ReadOnly Property AllowedExtensions As ArrayList
        Get
            Return _params.AllowedExtensions
        End Get
    End Property
    ''' <summary>
    ''' Reads settings attribute 4. The service calls in this class use DMUsername instead.
    ''' </summary>
    ReadOnly Property CTMUsername() As String
        Get
            Return _params.DocMailUsername

        End Get
    End Property

    ReadOnly Property CTMPassword() As String
        Get
            Return _params.DocMailPassword
        End Get
    End Property

    ReadOnly Property RemoteTemplatesDirectory As String
        Get
            Return _params.RemoteTemplateDirectory
        End Get
    End Property

    ReadOnly Property EmailOnError() As String
        Get
            Return _params.EmailOnError
        End Get
    End Property

    ReadOnly Property EmailOnSuccess() As String
        Get
            Return _params.EmailOnSuccess
        End Get
    End Property

    ''' <summary>
    ''' The extension has its dot removed and is upper-cased before lookup. For example
    ''' "C:\mail\letter.docx" is checked as "DOCX" against the attribute 1 list.
    ''' </summary>
    Public Function IsTemplateFileTypePermissable(FilePath As String) As Boolean
        Try
            ' A path with no extension gives an empty string, and Substring(1) throws
            ' ArgumentOutOfRangeException. The Catch turns that into False, as it does for a
            ' Nothing path.
            Dim extension As String = Path.GetExtension(FilePath).Substring(1).ToUpper
            Return _params.PermittedTemplateFileExtensions.Contains(extension)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.IsTemplateFileTypePermissable - Error: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the "Current balance" value from the reply. A reply without a readable balance
    ''' returns 0.999999, and missing credentials or a failed service call return 0.0.
    ''' </summary>
    Public Function GetAccountBalance() As Double
        Try
            ' Or evaluates both sides. The thrown exception goes to the outer Catch, so the method
            ' returns 0.0 without contacting the service.
            If _uname = String.Empty Or _pword = String.Empty Then Throw New Exception("Username/Password not set")

            Dim hshRes As Hashtable
            If TestMode Then
                ' "Topup" and "Text" are passed as fixed arguments in both modes. "Text" is the
                ' reply format the other calls also request and that ResultHashTable parses.
                hshRes = ResultHashTable(_testSvc.GetBalance(_uname, _pword, "Topup", "Text"))
            Else
                hshRes = ResultHashTable(_svc.GetBalance(_uname, _pword, "Topup", "Text"))
            End If

            Try
                ' The reply's decimal point is read with the invariant culture, whatever the
                ' machine's settings.
                Return Double.Parse(hshRes("Current balance"), System.Globalization.CultureInfo.InvariantCulture)

            Catch
                ' Reached when the key is missing, because Double.Parse(Nothing) throws, when the
                ' text is not a number, or when ResultHashTable returned Nothing and the indexer
                ' threw NullReferenceException.
                Return 0.999999

            End Try

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.GetAccountBalance - Error: " & ex.Message)
            Return 0.0

        End Try

    End Function

    ''' <summary>
    ''' Same extension rule as the template check, but against the attribute 2 list. For example
    ''' "list.csv" is checked as "CSV".
    ''' </summary>
    Public Function IsMailingFileTypePermissable(FilePath As String) As Boolean
        Try
            Dim extension As String = Path.GetExtension(FilePath).Substring(1).ToUpper
            Return _params.PermittedMailFileExtensions.Contains(extension)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.IsMailingFileTypePermissable - Error: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Matches case-insensitively by upper-casing first. Unknown extensions get a generic label,
    ''' for example "csv" returns "csv File" with the original casing kept.
    ''' </summary>
    Private Function FileExtensionDescription(Extension As String) As String
        Try
            Select Case Extension.ToUpper
                Case "DOC", "DOCX" : Return "MS Word Files"
                Case "ODT" : Return "Open Doc Text"
                Case "RTF" : Return "Rich Text"
                Case "PDF" : Return "PDF Files"
                Case "XPS" : Return "XML Paper Spec"
                Case "BMP" : Return "Bitmap Files"
                Case "JPG", "JPEG", "PNG" : Return "Image Files"
                Case "TIF", "TIFF" : Return "Tagged Image Files"
                Case Else : Return Extension & " File"
            End Select
        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.FileExtensionDescription - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Builds a file-dialog filter of alternating label|pattern pairs in three groups. The text is
    ''' fixed and is not built from the permitted-extension settings.
    ''' </summary>
    Public Function TemplateFileFilterList() As String
        Try
            Dim str As String = "Doc Files|" & _
                                "*.doc;*.docx;*.rtf;*.pdf;*.odt|" & _
                                "XML Files|*.xps|" & _
                                "Graphics Files|*.bmp;" & _
                                "*.jpg;*.jpeg;*.png;*.tif;*.tiff"
            Return str

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.TemplateFileFilterList - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the whole file as bytes. With IsRemote it reads through clsDmsData.ReadFile,
    ''' otherwise from the local disk.
    ''' </summary>
    Public Function ReadTemplateFile(FilePath As String, Optional ByVal IsRemote As Boolean = False) As Byte()
        Try
            Dim extension As String = Path.GetExtension(FilePath).Substring(1).ToUpper
            ' The extension is checked before any read, so a file of a type that is not permitted
            ' is never opened.
            If Not _params.PermittedTemplateFileExtensions.Contains(extension) Then Throw New CTMException("Template file format does not conform to a permissable type", "Error reading Template file")
            If IsRemote Then
                Dim bytes As Byte()
                bytes = _solrifen.ReadFile(FilePath)
                ' A Nothing or empty result from ReadFile counts as not found, so a zero-byte
                ' remote file is rejected as well.
                If IsNothing(bytes) OrElse bytes.Length = 0 Then
                    Throw New CTMException("File not found", "Unable to locate " & FilePath & " on the server")
                Else
                    Return bytes
                End If
            Else
                If File.Exists(FilePath) Then
                    Try
                        ' The buffer is sized from the stream length and filled by one Read call.
                        ' The stream is closed before the bytes are returned.
                        Dim fs As FileStream = File.OpenRead(FilePath)
                        Dim length As Integer = CInt(fs.Length)
                        Dim templateBytes As Byte() = New Byte(length - 1) {}
                        fs.Read(templateBytes, 0, length)
                        fs.Close()
                        Return templateBytes
                    Catch ex As Exception
                        ' Wraps any open or read failure. The outer Catch below catches this too
                        ' and wraps it again.
                        Throw New CTMException(ex.Message, "Error reading file: " & FilePath)
                    End Try
                Else
                    Throw New CTMException("File not found", "Unable to locate " & FilePath & " on the local machine")
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.ReadTemplateFile - Error: " & ex.Message)
            ' Every failure, including the permitted-type check and the not-found cases, leaves
            ' the method as a CTMException. The earlier message is passed as the first argument
            ' and a fixed root text as the second.
            Throw New CTMException(ex.Message, "Error at Root of ReadTemplateFile")
        End Try
    End Function

    ''' <summary>
    ''' Returns the service's reply text unparsed. It returns String.Empty when the proxy for the
    ''' current mode is missing, and Nothing when the call throws.
    ''' </summary>
    Public Function AddSelfToMailing(MailGuid As Guid) As String
        Try
            If TestMode Then
                If IsNothing(_testSvc) Then Return String.Empty
            Else
                If IsNothing(_svc) Then Return String.Empty
            End If
            Dim strAddSelf As String = String.Empty
            If TestMode Then
                strAddSelf = _testSvc.AddSelf(_uname, _pword, MailGuid, "Text")
            Else
                strAddSelf = _svc.AddSelf(_uname, _pword, MailGuid, "Text")
            End If

            Return strAddSelf
        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.AddSelfToMailing - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Creates a mailing and returns its GUID. On success it also records the order reference in
    ''' Order. A reply without MailingGUID returns Guid.Empty and puts the reply's error text in
    ''' LastErrorMessage.
    ''' </summary>
    Public Function CreateMailing(ProductType As String, MailingName As String, MailingDescription As String, IsMono As Boolean, IsDuplex As Boolean, DeliveryType As String, CourierToSelf As Boolean, ASAP As Boolean, DespatchDate As DateTime, AddressNamePrefix As String, AddressNameFormat As String, DiscountCode As String, MinEnvelopeSize As String) As Guid
        Try
            _lastErr = "Unknown Error"
            If TestMode Then
                ' Returning Nothing from a function typed Guid yields Guid.Empty, so callers must
                ' test for Guid.Empty rather than for Nothing.
                If IsNothing(_testSvc) Then Return Nothing
            Else
                If IsNothing(_svc) Then Return Nothing
            End If

            Dim strMailing As String = String.Empty
            If TestMode Then
                ' The literal "Navigator" is passed as the third argument in both modes, as
                ' SubmitMailing does with ProcessMailing.
                strMailing = _testSvc.CreateMailing(_uname, _pword, "Navigator", ProductType, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, CourierToSelf, ASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, "Text")
            Else
                strMailing = _svc.CreateMailing(_uname, _pword, "Navigator", ProductType, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, CourierToSelf, ASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, "Text")
            End If

            Dim hshRes As Hashtable = ResultHashTable(strMailing)

            ' The GUID text is parsed with New Guid. A malformed value throws FormatException,
            ' which the Catch rethrows as CTMException.
            If hshRes.Contains("MailingGUID") Then
                If hshRes.Contains("OrderRef") Then
                    Order = New MailingOrderDetails(hshRes("OrderRef"), New Guid(CStr(hshRes("MailingGUID"))))
                End If
                Return New Guid(CStr(hshRes("MailingGUID")))

            Else
                If hshRes.Contains("Error message") Then
                    _lastErr = hshRes("Error message")
                End If
                ' Without an "Error message" key, LastErrorMessage keeps the "Unknown Error" set
                ' at entry.
                Return Nothing

            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.CreateMailing - Error: " & ex.Message)
            ' Also reached when ResultHashTable returned Nothing, because hshRes.Contains then
            ' throws NullReferenceException.
            Throw New CTMException(ex.Message, "Error at Root of CreateMailing")

        End Try

    End Function

    ''' <summary>
    ''' Asks the service to price a mailing described only by its parameters, before any mailing
    ''' exists. It returns -1 on failure, with the reason in LastErrorMessage.
    ''' </summary>
    Public Function GetPriceEstimate(DocType As String, IsMono As Boolean, IsDuplex As Boolean, DelType As String,
                                      MinEnvSz As String, EnvGroup As String, Copies As Integer, TotSides As Integer, AddressCount As Integer, _
                                      SurchAddrCount As Integer, EuroAddrCount As Integer, ROWAddrCount As Integer, DiscCode As String) As Double
        Try

            _lastErr = "Unknown Error"

            Dim strPrice As String = String.Empty
            If TestMode Then
                strPrice = _testSvc.GetPriceEstimate(_uname, _pword, DocType, IsMono, IsDuplex, DelType, DiscCode, MinEnvSz, EnvGroup, Copies, TotSides, AddressCount, SurchAddrCount, EuroAddrCount, ROWAddrCount, "Text")
            Else
                ' Live mode sends the same arguments as test mode, including TotSides and
                ' AddressCount.
                strPrice = _svc.GetPriceEstimate(_uname, _pword, DocType, IsMono, IsDuplex, DelType, DiscCode, MinEnvSz, EnvGroup, Copies, TotSides, AddressCount, SurchAddrCount, EuroAddrCount, ROWAddrCount, "Text")
            End If

            Dim hshRes As Hashtable = ResultHashTable(strPrice)

            ' A "MailingPriceEstimate" key in the reply is returned as is.
            If hshRes.Contains("MailingPriceEstimate") Then
                Return Double.Parse((hshRes("MailingPriceEstimate")))

            ElseIf hshRes.Contains("Price inc VAT") Then
                ' Otherwise "Price inc VAT" is multiplied by TotSides. For example 0.55 with
                ' TotSides 4 returns 2.2.
                Return (Double.Parse((hshRes("Price inc VAT"))) * TotSides)
            Else
                If hshRes.Contains("Error message") Then
                    _lastErr = hshRes("Error message")
                End If
                ' No price key returns -1, and the Catch below also returns -1 with the exception
                ' message. Callers treat any negative result as failure.
                Return -1

            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.GetPriceEstimate - Error: " & ex.Message)
            _lastErr = ex.Message
            Return -1

        End Try

    End Function

    ''' <summary>
    ''' Prices an existing mailing identified by its GUID, passing PageCount to the service. It
    ''' reads only "MailingPriceEstimate" from the reply.
    ''' </summary>
    Public Function GetMailingPriceEstimate(MailGuid As Guid, PageCount As Integer) As Double
        Try
            _lastErr = "Unknown Error"


            'Now we will call the Price Estimate Web Service to Give us the Price
            Dim strPrice As String = String.Empty
            If TestMode Then
                ' Unlike CreateMailing there is no check for a missing proxy here. A Nothing proxy
                ' throws and ends in the Catch with -1.
                strPrice = _testSvc.GetMailingPriceEstimate(_uname, _pword, MailGuid, PageCount, "Text")
            Else
                strPrice = _svc.GetMailingPriceEstimate(_uname, _pword, MailGuid, PageCount, "Text")
            End If

            Dim hshRes As Hashtable = ResultHashTable(strPrice)

            If hshRes.Contains("MailingPriceEstimate") Then
                Return Double.Parse((hshRes("MailingPriceEstimate")))

            Else
                If hshRes.Contains("Error message") Then
                    _lastErr = hshRes("Error message")
                End If
                ' -1 when the reply has no estimate, and the Catch returns -1 as well.
                ' LastErrorMessage holds the reason in both cases.
                Return -1

            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.GetMailingPriceEstimate - Error: " & ex.Message)
            _lastErr = ex.Message
            Return -1

        End Try
    End Function

    ''' <summary>
    ''' Uploads a template file to the mailing and returns the new template's GUID. It returns
    ''' Guid.Empty with LastErrorMessage set when the reply has no TemplateGUID.
    ''' </summary>
    Public Function AddTemplate(MailGuid As Guid, TemplateName As String, TemplateFileName As String, _
                                FilePath As String, DocumentType As String, AddressedDocument As Boolean, _
                                AddressFont As String, TemplateType As String, BackgroundName As String, _
                                CanBeginOnBack As Boolean, NextTemplateOnBack As Boolean, ProtectionPassword As String,
                                EncryptionPassword As String, BleedSupplied As Boolean, Copies As Integer, _
                                Instances As Integer, InstancePageNumbers As String, _
                                CycleInstancesOnCopies As Boolean) As Guid
        Try
            _lastErr = "Unknown Error"
            If TestMode Then
                If IsNothing(_testSvc) Then Return Nothing
            Else
                If IsNothing(_svc) Then Return Nothing
            End If
            ' Always read as a remote file through clsDmsData, so FilePath must be a path that
            ' ReadFile understands. An unpermitted or missing file throws CTMException here, and
            ' the Catch below wraps it again.
            Dim tbytes() As Byte = ReadTemplateFile(FilePath, True)
            Dim strTemplate As String = String.Empty
            'Call the AddTemplate Web Service
            If TestMode Then
                strTemplate = _testSvc.AddTemplateFile(_uname, _pword, MailGuid, TemplateName, TemplateFileName, tbytes, DocumentType, AddressedDocument, AddressFont, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateOnBack, ProtectionPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, "Text")
            Else
                strTemplate = _svc.AddTemplateFile(_uname, _pword, MailGuid, TemplateName, TemplateFileName, tbytes, DocumentType, AddressedDocument, AddressFont, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateOnBack, ProtectionPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, "Text")
            End If

            Dim hshRes As Hashtable = ResultHashTable(strTemplate)

            If hshRes.Contains("TemplateGUID") Then
                ' Parsed like the mailing GUID, so a malformed value throws and is rethrown as
                ' CTMException.
                Return New Guid(CStr(hshRes("TemplateGUID")))

            Else
                If hshRes.Contains("Error message") Then
                    _lastErr = hshRes("Error message")
                End If
                Return Nothing

            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.AddTemplate - Error: " & ex.Message)
            Throw New CTMException(ex.Message, "Error at Root in AddTemplate")
        End Try

    End Function

    ''' <summary>
    ''' Uploads a local mailing-list file to the mailing and returns the list's GUID. The format,
    ''' header, sheet and mapping arguments are passed to the service unchanged.
    ''' </summary>
    Public Function AddMailingList(MailGuid As Guid, FileName As String, FilePath As String, DataFormat As String, HasHeaders As Boolean, SheetName As String, MapDelimeter As String, MapFixedWidthChars As String, MapName As String) As Guid
        Try
            _lastErr = "Unknown Error"
            If TestMode Then
                If IsNothing(_testSvc) Then Return Nothing
            Else
                If IsNothing(_svc) Then Return Nothing
            End If

            'Open the selected mailing list file and convert it
            'into an array of bytes that we can pass into the DocMail WebService
            Dim strMailing As String = String.Empty
            ' ReadMailingFile returns Nothing rather than throwing, so a rejected or missing file
            ' is reported through LastErrorMessage and Nothing is returned, as for a failed upload,
            ' instead of being sent to the service.
            Dim tBytes() As Byte = ReadMailingFile(FilePath)
            If IsNothing(tBytes) Then
                _lastErr = "Error reading Mailing List file: " & FilePath
                Return Nothing
            End If

            If TestMode Then
                strMailing = _testSvc.AddMailingListFile(_uname, _pword, MailGuid, FileName, tBytes, DataFormat, HasHeaders, SheetName, MapDelimeter, MapFixedWidthChars, MapName, "Text")
            Else
                strMailing = _svc.AddMailingListFile(_uname, _pword, MailGuid, FileName, tBytes, DataFormat, HasHeaders, SheetName, MapDelimeter, MapFixedWidthChars, MapName, "Text")
            End If

            Dim hshRes As Hashtable = ResultHashTable(strMailing)

            If hshRes.Contains("MailingListGUID") Then
                ' Guid.Empty is returned below when this key is absent.
                Return New Guid(CStr(hshRes("MailingListGUID")))

            Else
                If hshRes.Contains("Error message") Then
                    _lastErr = hshRes("Error message")
                End If
                Return Nothing

            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.AddMailingList - Error: " & ex.Message)
            ' Reached for service or parsing failures. File problems were already turned into a
            ' Guid.Empty return above.
            Throw New CTMException(ex.Message, "Error at Root of AddMailingList")
        End Try
    End Function

    ''' <summary>
    ''' Returns the cancel reply text unparsed, and Nothing if the call throws. LastErrorMessage is
    ''' not touched.
    ''' </summary>
    Public Function CancelMailing(MailGuid As Guid) As String
        Try

            Dim strCancelStatus As String = String.Empty
            If TestMode Then
                strCancelStatus = _testSvc.CancelMailing(_uname, _pword, MailGuid, "Text")
            Else
                strCancelStatus = _svc.CancelMailing(_uname, _pword, MailGuid, "Text")
            End If

            Return strCancelStatus

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.CancelMailing - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the proof bytes exactly as the service sends them, or Nothing if the call throws.
    ''' SaveFileFromByteArray can write them to disk.
    ''' </summary>
    Public Function GetProofFile(MailGuid As Guid) As Byte()
        Try


            Dim strFile As Byte()
            If TestMode Then
                strFile = _testSvc.GetProofFile(_uname, _pword, MailGuid, "Text")
            Else
                strFile = _svc.GetProofFile(_uname, _pword, MailGuid, "Text")
            End If

            Return strFile

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.GetProofFile - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Sends a "GetProcessingError" extended call with one property, MailingGUID, and returns the
    ''' raw reply. On failure it returns the exception message instead, so the result is text either
    ''' way.
    ''' </summary>
    Public Function GetProcessingError(MailGuid As Guid) As String
        Dim strError As String = String.Empty
        Try

            If TestMode Then
                ' The test and live references each define their own ExtendedProperty type, so
                ' each branch builds its array from its own type.
                Dim expro(0) As com.cfhdocmail.test.ExtendedProperty
                Dim ex As com.cfhdocmail.test.ExtendedProperty = New com.cfhdocmail.test.ExtendedProperty
                ex.PropertyName = "MailingGUID"
                ex.PropertyValue = MailGuid
                expro(0) = ex

                strError = _testSvc.ExtendedCall(_uname, _pword, "GetProcessingError", expro, "Text")
            Else
                Dim ex(0) As com.cfhdocmail.ExtendedProperty
                Dim ep As com.cfhdocmail.ExtendedProperty = New com.cfhdocmail.ExtendedProperty
                ep.PropertyName = "MailingGUID"
                ep.PropertyValue = MailGuid
                ex(0) = ep


                strError = _svc.ExtendedCall(_uname, _pword, "GetProcessingError", ex, "Text")
            End If

            Return strError
        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.GetProcessingError - Error: " & ex.Message)
            ' The exception message comes back through the normal return value, and
            ' LastErrorMessage is left unchanged.
            strError = ex.Message
            Return strError
        End Try
    End Function

    ''' <summary>
    ''' Polls the mailing's status once a second and returns the "Status" value from the reply. On
    ''' an exception it returns the exception message instead.
    ''' </summary>
    Public Function GetStatus(MailGuid As Guid) As String
        Dim strStatus As String = String.Empty
        Try
            While True

                If TestMode Then
                    strStatus = _testSvc.GetStatus(_uname, _pword, MailGuid, "Text")
                Else


                    strStatus = _svc.GetStatus(_uname, _pword, MailGuid, "Text")

                End If
                ' If ResultHashTable returns Nothing, the indexer on the next line throws
                ' NullReferenceException and the Catch returns its message.
                Dim hshRes As Hashtable = ResultHashTable(strStatus)
                ' A missing "Status" key gives Nothing, which compares equal to "" in these tests.
                Dim strRes As String = hshRes("Status")
                strStatus = strRes

                If strRes = "Error in processing" OrElse _
                   strRes = "Mailing submitted" OrElse _
                   strRes = "Mailing processed" OrElse _
                   strRes = "Partial processing complete" OrElse _
                   strRes = "Awaiting submitting for processing" OrElse _
                   strRes <> "" Then
                    Exit While

                End If

                ' Waits one second between service calls.
                System.Threading.Thread.Sleep(1000)
                strStatus = hshRes("Status")
            End While

            Return strStatus
        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.GetStatus - Error: " & ex.Message)
            Dim msg As String = ex.Message
            strStatus = msg
            Return strStatus
        End Try
    End Function

    ''' <summary>
    ''' Sends the mailing for processing, then polls its status once a second. It returns "Error"
    ''' with LastErrorMessage set when ProcessMailing replies with an error; otherwise it returns
    ''' the status that ended the polling.
    ''' </summary>
    Public Function SubmitMailing(MailGuid As Guid, Submit As Boolean, IsPartial As Boolean, MaxPrice As Double, PORef As String, PayMethod As String, SkipPreview As Boolean, EmailSuccess As String, EmailError As String, HttpSuccess As String, HttpError As String) As String
        Try
            Dim strStatus As String = "Waiting"
            _lastErr = "Unknown Error"
            'Now Process the Mailing

            Dim strSubmit As String = String.Empty
            If TestMode Then
                ' MaxPrice, the purchase reference, the payment method and the email and HTTP
                ' notification targets are passed to the service unchanged. The EmailOnSuccess and
                ' EmailOnError settings are not applied here unless the caller passes them.
                strSubmit = _testSvc.ProcessMailing(_uname, _pword, MailGuid, "Navigator", Submit, IsPartial, MaxPrice, PORef, PayMethod, SkipPreview, EmailSuccess, EmailError, HttpSuccess, HttpError, "Text")
            Else
                strSubmit = _svc.ProcessMailing(_uname, _pword, MailGuid, "Navigator", Submit, IsPartial, MaxPrice, PORef, PayMethod, SkipPreview, EmailSuccess, EmailError, HttpSuccess, HttpError, "Text")
            End If

            Dim hshRes As Hashtable = ResultHashTable(strSubmit)

            ' Any "Error message" key counts as failure, even when the reply holds other keys, and
            ' no polling happens.
            If hshRes.Contains("Error message") Then
                strStatus = "Error"
                _lastErr = hshRes("Error message")
            Else
                ' Only these four statuses end the loop, plus "Awaiting submitting for processing"
                ' when Submit is False. Any other value keeps polling once a second with no limit.
                ' A reply that fails to parse throws and makes the method return Nothing.
                While True
                    'Now we will look at the result returned
                    Dim strGetStatus As String = String.Empty
                    If TestMode Then
                        ' Each pass makes a new GetStatus call rather than reusing the
                        ' ProcessMailing reply.
                        strGetStatus = _testSvc.GetStatus(_uname, _pword, MailGuid, "Text")
                    Else
                        strGetStatus = _svc.GetStatus(_uname, _pword, MailGuid, "Text")
                    End If
                    Dim hshResStatus As Hashtable = ResultHashTable(strGetStatus)

                    Dim strStatusRes As String = hshResStatus("Status")
                    strStatus = strStatusRes

                    If strStatusRes = "Error in processing" OrElse _
                       strStatusRes = "Mailing submitted" OrElse _
                       strStatusRes = "Mailing processed" OrElse _
                       strStatusRes = "Partial processing complete" OrElse _
                       (Not Submit AndAlso strStatusRes = "Awaiting submitting for processing") Then
                        Exit While

                    End If

                    System.Threading.Thread.Sleep(1000)
                End While

            End If
            ' "Waiting" is only an initial value. Each path that reaches here has replaced it with
            ' "Error" or a status from the polling.
            Return strStatus

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.SubmitMailing - Error: " & ex.Message)
            ' Nothing means the call or reply handling threw, while "Error" means the service
            ' reported an error.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' One status check without polling. It returns "Service Down" when the proxy for the current
    ''' mode is missing, and "Error" when the reply has no Status key.
    ''' </summary>
    Public Function GetMailingStatus(MailGuid As Guid) As String
        Try
            _lastErr = "Unknown Error"
            Dim strGetStatus As String = String.Empty

            If TestMode Then
                If IsNothing(_testSvc) Then Return "Service Down"
                strGetStatus = _testSvc.GetStatus(_uname, _pword, MailGuid, "Text")
            Else
                If IsNothing(_svc) Then Return "Service Down"
                strGetStatus = _svc.GetStatus(_uname, _pword, MailGuid, "Text")

            End If
            Dim hshRes As Hashtable = ResultHashTable(strGetStatus)

            ' Returns the status text as the service gave it, for example "Mailing processed".
            If hshRes.Contains("Status") Then
                Return hshRes("Status")
            Else
                If hshRes.Contains("Error message") Then
                    _lastErr = hshRes("Error message")
                End If
                Return "Error"

            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.GetMailingStatus - Error: " & ex.Message)
            ' Unlike GetStatus, failures here are rethrown as CTMException.
            Throw New CTMException(ex.Message, "Error at Root of GetMailingStatus")
        End Try
    End Function

    ''' <summary>
    ''' Returns the whole file as bytes, or Nothing on any failure. The extension must be in the
    ''' attribute 2 list, and the file must exist on the local disk.
    ''' </summary>
    Public Function ReadMailingFile(FilePath As String) As Byte()
        Try
            Dim extension As String = Path.GetExtension(FilePath).Substring(1).ToUpper

            If Not _params.PermittedMailFileExtensions.Contains(extension) Then
                ' Thrown inside the Try, so it is logged and turned into a Nothing return like the
                ' other failures.
                Throw New Exception("Mailing file format does not conform to a permissable type")
            End If

            If File.Exists(FilePath) Then
                Try
                    Dim fs As FileStream = File.OpenRead(FilePath)
                    Dim length As Integer = CInt(fs.Length)
                    ' Sized from the stream length and filled by a single Read call before the
                    ' stream is closed.
                    Dim templateBytes As Byte() = New Byte(length - 1) {}
                    fs.Read(templateBytes, 0, length)
                    fs.Close()

                    Return templateBytes

                Catch ex As Exception
                    Throw New CTMException(ex.Message, "Error reading file in ReadMailingFile")
                End Try

            Else
                Throw New CTMException("File does not exist", "Error reading Mailing List file: " & FilePath)

            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.ReadMailingFile - Error: " & ex.Message)
            ' AddMailingList relies on this Nothing to report the error through LastErrorMessage.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Writes the bytes to FilePath and returns True. On failure it returns False with the
    ''' exception message in LastErrorMessage.
    ''' </summary>
    Public Function SaveFileFromByteArray(FileData As Byte(), FilePath As String) As Boolean
        Try
            Dim strmTemplate As FileStream

            ' FileMode.Create replaces an existing file, so its old contents are lost even if the
            ' write then fails.
            strmTemplate = New FileStream(FilePath, FileMode.Create)
            Try
                strmTemplate.Write(FileData, 0, FileData.Length)
            Finally
                ' Finally closes the stream even when Write throws. The exception still reaches
                ' the outer Catch.
                strmTemplate.Close()
            End Try

            Return True

        Catch ex As Exception
            _lastErr = ex.Message
            WriteDiagnostics("JalriTo.SolrifenClickToMail.SaveFileFromByteArray - Error: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Turns a reply of "key: value" lines into a Hashtable. It returns an empty table for an empty
    ''' reply and Nothing if any line cannot be parsed.
    ''' </summary>
    Private Function ResultHashTable(ResultData As String) As Hashtable
        Try
            Dim blnErr As Boolean = False
            Dim strVal As String
            Dim strKey As String
            Dim strline As String
            Dim intPos As Integer
            Dim hshTab As Hashtable

            hshTab = New Hashtable

            ' An empty reply gives an empty table, so callers fall through to their missing-key
            ' branch.
            If ResultData = "" Then Return hshTab

            ' Each CR and each LF is a separate separator. "a: 1\r\nb: 2" splits into "a: 1", ""
            ' and "b: 2", and the empty entry is skipped below.
            Dim strResults As String() = ResultData.Split(vbCrLf.ToCharArray)
            For Each strline In strResults

                If strline <> "" Then
                    ' Once an "Error message" line has been seen, every later non-empty line is
                    ' joined onto it with CrLf. For example "Error message: Bad file" followed by
                    ' "line two" stores "Bad file" + CrLf + "line two".
                    If blnErr Then
                        strKey = "Error message"
                        hshTab(strKey) = hshTab(strKey) & vbCrLf & strline
                    Else
                        ' Only the first ": " splits the line, so values may contain ": ". For
                        ' "Status: Mailing submitted", intPos is 6, the key is "Status" and the
                        ' value is "Mailing submitted".
                        intPos = strline.IndexOf(": ")
                        ' A line without ": " gives intPos -1, and Substring throws. The whole
                        ' reply then yields Nothing, and callers fail when they use the table.
                        strKey = strline.Substring(0, intPos)
                        strVal = strline.Substring(intPos + 2, strline.Length - intPos - 2)
                        If strKey = "Error message" Then
                            blnErr = True
                        End If
                        ' Hashtable.Add throws on a repeated key, so a reply with the same key
                        ' twice also yields Nothing. Keys are case-sensitive.
                        hshTab.Add(strKey, strVal)
                    End If
                End If
            Next

            Return hshTab

        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.ResultHashTable - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

#Region "IDisposable Support"
    ''' <summary>
    ''' Guards the protected Dispose so the release steps run only on the first call.
    ''' </summary>
    Private _disposed As Boolean = False
    ''' <summary>
    ''' Calls Dispose(True) and suppresses finalization. It is shadowed by name by Dispose1, which
    ''' the interface maps to.
    ''' </summary>
    Public Sub Dispose()
        Try
            Dispose(True)
            GC.SuppressFinalize(Me)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.Dispose - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Releases the clsDmsData object, both service proxies and the parameter object only when
    ''' disposing is True. A False call just marks the instance disposed.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        Try
            If Not _disposed Then
                If disposing Then
                    ' _params was given this same clsDmsData instance in New, and its
                    ' Terminate also calls Dispose on it.
                    If Not IsNothing(_solrifen) Then _solrifen.Dispose() : _solrifen = Nothing
                    If Not IsNothing(_svc) Then _svc.Dispose() : _svc = Nothing
                    If Not IsNothing(_testSvc) Then _testSvc.Dispose() : _testSvc = Nothing
                    If Not IsNothing(_params) Then _params.Terminate()
                End If
                ' Set even if a step above threw part-way, because the Catch comes after it. In
                ' that case later Dispose calls do nothing.
                _disposed = True
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.SolrifenClickToMail.Dispose - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub EnsureDisposed()
    End Sub

    ''' <summary>
    ''' The IDisposable implementation, so a Using block or an explicit Dispose call on the
    ''' interface runs the release steps through Dispose.
    ''' </summary>
    Public Sub Dispose1() Implements IDisposable.Dispose
        Dispose()
    End Sub
#End Region
End Class
