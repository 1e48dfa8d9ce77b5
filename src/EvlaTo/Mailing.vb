Partial Public Class Mailing

#Region "Variables"

#Region "Private Constants"
    ''' <summary>
    ''' Default template folder, used whenever the configured folder is blank. It is also the prefix
    ''' on every path GetTemplatesFromServer returns.
    ''' </summary>
    Private _TEMPLATEPATH As String = System.IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.ServerLettersDirectory, "docmail")
    Private _serverTemplatePath As String = String.Empty
    Private Const _MAILSHOTPROG As String = "WIN.MAILSHOT.SEND.DOCMAIL"
    Private Const _DIRLISTPROG As String = "WIN.DIRECTORY.LIST"
    Private Const _RETURNMSGFORMAT As String = "Text"
#End Region

#Region "Private Variables"
    ''' <summary>
    ''' Default extensions, already carrying leading dots. This list is also the filter for server
    ''' listings.
    ''' </summary>
    Private _templateTypes() As String = {".doc", ".docx", ".pdf", ".xps", ".rtf"}
    Private _allowedTemplates() As String
    Private _prodName As String = "Navigator Click-to-Mail"
    Private _defaultImage As System.Drawing.Image
    Private _emailOnSuccess As String
    Private _emailOnError As String
    Private _lastError As String
    Private _docMailUserName As String
    Private _docMailPassword As String
    Private _docMailAppID As String
    Private _templateFormatsOnLoad() As String
    Private _storedTemplates As Collection

    'Defines working directories
    Private _mailGUID As System.Guid
    Private _templateGUID As System.Guid
    Private _maillistGUID As System.Guid

    'Defines priority parameters
    Private _returnFmt As DocMailParameters.ReturnMessageFormats
    Private _mailinglistFmt As DocMailParameters.MailingListFormats

    'Interfaces
    Private _liveDocMailWebService As live.com.cfhdocmail.www.DMWS
    Private _testDocMailWebService As test.com.cfhdocmail.www.DMWS

    'Defines current options
    Private _currentMailingName As String
    Private _currentMailingDesc As String
    Private _currentDocFormat As String
    Private _proofFile As String
    Private _submitMailing As Boolean
    Private _partialProcessing As Boolean
    Private _maxPrice As Double = 0D
    Private _skipImage As Boolean = False
    Private _docmailMode As DocMailParameters.ServiceMode
    Private _paymentMethod As DocMailParameters.PaymentMethods
    Private _strPayMeth As String
    Private _custFields As String
    Private _vehicleFields As String
    Private _staffFields As String
    Private _miscFields As String
    Private _mailshotData() As String
    Private _currentOptions As MailingOptions

    'Defines File Lists
    Private _templates As Collection
    Private _mailinglists As Collection
    Private _savedOpts As Collection

    'Counts
    Private _orderRef As String = String.Empty
    Private _templateCount As Integer = 0
    Private _maillistCount As Integer = 0

#End Region

#Region "Private objects"
    Private _params As New DocMailParameters
    Private _fUtil As New FileUtility
#End Region

#End Region

#Region "Constructors"

    Public Sub New()
        'Gets parameters from sp params table
        Try
            ' Reads the service settings through WIN.DOCMAIL.PARAMS and sets up empty working
            ' state. _mailGUID starts as Guid.Empty, which the add methods treat as no mailing.
            Dim oData As New DorleVo.clsDmsData
            Dim x As Integer
            Try
                'Initialise template pages collection
                _storedTemplates = New Collection
                With oData
                    'Create record areas
                    .CreateRecordOnly("params")
                    .CreateRecordOnly("tmp")

                    'Read the parameters
                    .set_data("tmp", 1, 0, 0, String.Empty)
                    ' Sends an empty "tmp" record and reads the reply by position: 1 user name, 2
                    ' password, 3 error address, 4 success address, 5 template folder, 6 allowed
                    ' extensions, 8 payment method, 9 maximum price. Field 7 is not read.
                    .set_record("params", .CallProg("WIN.DOCMAIL.PARAMS", .get_record("tmp")))

                    'Application
                    _docMailAppID = "DMS Navigator"

                    'Credentials
                    _docMailUserName = oData.get_data("params", 1, 0, 0)
                    _docMailPassword = oData.get_data("params", 2, 0, 0)

                    'Notifications
                    _emailOnError = oData.get_data("params", 3, 0, 0)
                    _emailOnSuccess = oData.get_data("params", 4, 0, 0)

                    _serverTemplatePath = oData.get_data("params", 5, 0, 0)
                    ' A blank folder setting falls back to the default folder.
                    If _serverTemplatePath.Length = 0 Then _serverTemplatePath = _TEMPLATEPATH
                    ' The allowed extensions arrive as one value separated by VM.
                    _allowedTemplates = oData.get_data("params", 6, 0, 0).Split(DorleVo.clsDmsData.VM)
                    If _allowedTemplates.Length = 0 OrElse (_allowedTemplates.Length = 1 AndAlso _allowedTemplates(0).Length = 0) Then
                        _allowedTemplates = Array.ConvertAll(Of String, String)(_templateTypes, Function(s) s.TrimStart("."c))
                    End If

                    'Validate payment method
                    Dim iPayMeth As Integer
                    Integer.TryParse(oData.get_data("params", 8, 0, 0), iPayMeth)
                    _paymentMethod = CType(iPayMeth, DocMailParameters.PaymentMethods)
                    If _paymentMethod <> DocMailParameters.PaymentMethods.Invoice Or _paymentMethod = 0 Then
                        _paymentMethod = DocMailParameters.PaymentMethods.TopUp
                    End If
                    ' IIf returns Object, so the text is converted late. It is "Invoice" only for
                    ' the invoice method.
                    _strPayMeth = IIf(_paymentMethod = DocMailParameters.PaymentMethods.Invoice, "Invoice", "TopUp")

                    'Validate price
                    If Not Double.TryParse(oData.get_data("params", 9, 0, 0), _maxPrice) Then
                        _maxPrice = 0D
                    End If

                    'Reset variables
                    _proofFile = ""
                    _mailshotData = {""}
                    _templates = New Collection
                    _mailinglists = New Collection
                    _savedOpts = New Collection
                    _templateCount = 0
                    _maillistCount = 0

                    'Populate allowable fields
                    SetTemplateFields()
                End With

                'Cleanse file extensions
                For x = 0 To _allowedTemplates.Length - 1
                    ' Prepends a dot and lowercases each configured extension, so "PDF" becomes
                    ' ".pdf", the same form as _templateTypes.
                    _allowedTemplates(x) = "." + _allowedTemplates(x).ToLower
                Next

            Catch ex As Exception
                _lastError = ex.Message
                RaiseEvent Process_Error(_lastError)
                Throw
            End Try

            'Tidy up
            oData = Nothing
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_New - Error: " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Takes credentials and notification addresses directly instead of reading the params record.
    ''' _serverTemplatePath stays empty until GetTemplatesFromServer applies the default folder.
    ''' _allowedTemplates and _storedTemplates stay Nothing, so templateExtensions returns Nothing
    ''' and the stored-template lookups fail and log.
    ''' </summary>
    Public Sub New(ByVal Username As String, ByVal Password As String, ByVal EmailOnError As String, ByVal EmailOnSuccess As String)


        Try
            'store inputs
            _docMailAppID = "DMS Navigator"
            _docMailUserName = Username
            _docMailPassword = Password
            _emailOnError = EmailOnError
            _emailOnSuccess = EmailOnSuccess


            'reset variables
            _proofFile = ""
            _mailshotData = {""}
            _templates = New Collection
            _mailinglists = New Collection
            _savedOpts = New Collection
            _templateCount = 0
            _maillistCount = 0

            'Populate allowable fields
            SetTemplateFields()

        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_New - Error: " + ex.Message)
        End Try

        RaiseEvent Process_Error(_lastError)

    End Sub
#End Region

#Region "Public Properties"

#Region "Interface Info"
    ReadOnly Property ProductName() As String
        Get
            Try
                Return _prodName
            Catch ex As Exception
                frmDmsBase.LogError("DmsDocMail_ProductName - Error: " + ex.Message)
                Return Nothing
            End Try

        End Get

    End Property

    ReadOnly Property applicationID() As String
        Get
            Try
                Return (_docMailAppID)
            Catch ex As Exception
                frmDmsBase.LogError("DmsDocMail_applicationID - Error: " + ex.Message)
                Return Nothing
            End Try

        End Get
    End Property

    ReadOnly Property templateFolder() As String
        Get
            Try
                Return _serverTemplatePath
            Catch ex As Exception
                frmDmsBase.LogError("DmsDocMail_templateFolder - Error: " + ex.Message)
                Return Nothing
            End Try
        End Get

    End Property

    ReadOnly Property getMailshotDataRpc() As String
        Get
            Try
                Return _MAILSHOTPROG
            Catch ex As Exception
                frmDmsBase.LogError("DmsDocMail_getMailshotDataRpc - Error: " + ex.Message)
                Return Nothing
            End Try

        End Get

    End Property

    ReadOnly Property getDirListRpc() As String
        Get
            Try
                Return _DIRLISTPROG
            Catch ex As Exception
                frmDmsBase.LogError("DmsDocMail_getDirListRpc - Error: " + ex.Message)
                Return Nothing
            End Try

        End Get

    End Property

    ReadOnly Property lastErrorMessage() As String
        Get
            lastErrorMessage = _lastError
        End Get
    End Property

    ReadOnly Property mailingGUID() As System.Guid
        Get
            Try
                Return _mailGUID
            Catch ex As Exception
                frmDmsBase.LogError("DmsDocMail_mailingGUID - Error: " + ex.Message)
                Return Nothing
            End Try

        End Get
    End Property

    ReadOnly Property mailingGUIDString() As String
        Get
            ' Guid.Empty is reported as an empty string rather than a string of zeros.
            If _mailGUID.Equals(Nothing) Then
                mailingGUIDString = String.Empty
            Else
                Return _mailGUID.ToString
            End If
        End Get
    End Property

    ReadOnly Property mailingName() As String
        Get
            Return _currentMailingName
        End Get
    End Property

    ReadOnly Property mailingOrderNumber() As String
        Get
            Return _orderRef
        End Get
    End Property

    ReadOnly Property templatesOnServer() As String()
        Get
            'Lists templates on server
            templatesOnServer = GetTemplatesFromServer()
        End Get
    End Property

    ReadOnly Property templateExtensions() As String()
        Get
            'Returns template extensions
            Return _allowedTemplates
        End Get
    End Property
    ReadOnly Property mailshotData As String()
        Get
            'Return mailshot definition data
            Return _mailshotData
        End Get
    End Property

    ReadOnly Property templateStaffFields() As String()
        Get
            ' Split builds a new array on each read.
            Return _staffFields.Split(",")
        End Get
    End Property

    ReadOnly Property templateCustomerFields() As String()
        Get
            Return _custFields.Split(",")
        End Get
    End Property

    ReadOnly Property templateVehicleFields() As String()
        Get
            Return _vehicleFields.Split(",")
        End Get
    End Property

    ReadOnly Property templateMiscFields() As String()
        Get
            Return _miscFields.Split(",")
        End Get
    End Property

    ReadOnly Property templatePath() As String
        Get
            Return _serverTemplatePath
        End Get
    End Property

    ReadOnly Property currentMailingOptions() As MailingOptions
        Get
            Return _currentOptions
        End Get
    End Property
#End Region

#Region "Redirects to global values"
    ReadOnly Property username() As String
        Get
            Return _docMailUserName
        End Get
    End Property

    ReadOnly Property password() As String
        Get
            Return _docMailPassword
        End Get
    End Property

    ReadOnly Property emailOnError() As String
        Get
            Return _emailOnError
        End Get
    End Property

    ReadOnly Property emailOnSuccess() As String
        Get
            Return _emailOnSuccess
        End Get
    End Property

    ReadOnly Property paymentMethod() As String
        Get
            Return _paymentMethod.ToString
        End Get
    End Property

    ReadOnly Property maxPrice() As Double
        Get
            Return _maxPrice
        End Get
    End Property
#End Region

    'Imports Templates Formats On Load
    ReadOnly Property TemplateFormatsOnLoad() As String()
        Get
            Return _templateFormatsOnLoad
        End Get
    End Property

    ReadOnly Property DummyProofImage() As System.Drawing.Image
        Get
            Return _defaultImage
        End Get
    End Property
#End Region

#Region "Functions"

    ''' <summary>
    ''' Holds method to add last known last customer delivery address to the mailing
    ''' </summary>
    ''' <returns>Boolean success</returns>
    ''' <remarks>Has not to date been migrated to a SOAP version</remarks>
    Public Function AddDeliveryAddress() As Boolean
        Try
            Return False
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_AddDeliveryAddress - Error: " + ex.Message)
            Return False
        End Try

    End Function

    Public Function UpdateMailing() As Boolean
        If _mailGUID.Equals(Nothing) Then
            _lastError = "Mailing must be created before updating"
            UpdateMailing = False
        Else
            Return False
        End If
    End Function

    Public Function AddSelfToMailing() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Adds a valid template to the current mailing
    ''' </summary>
    ''' <param name="ThisTemplate"></param>
    ''' <param name="Copies"></param>
    ''' <returns></returns>
    ''' <remarks>Note that the Template object holds  all necessary data on the format and destination for this template. Once added, mailing can be processed.
    ''' This function  calls the addtemplateFile web method and extracts the generated template GUID from the returned hash for record keeping</remarks>
    Public Function AddTemplate(ThisTemplate As Template, Optional Copies As Integer = 0) As Boolean
        Try
            'Declare variables
            Dim sUserName As String
            Dim sPassword As String
            Dim gMailGUID As System.Guid
            Dim sFontCode As String = "Arial 10"
            Dim sTempName As String = Nothing
            Dim sTempFile As String = Nothing
            Dim sTempFormat As String = Nothing
            Dim sTempType As String = Nothing
            Dim sCopyDeliv As String
            Dim sCopyDeliv2 As String = Nothing
            Dim bIncludeAddPan As Boolean
            Dim bIncludeCommsPreference As Boolean = False
            Dim bPreviewOnly As Boolean = False
            Dim bPrintOnDemand As Boolean = False
            Dim iPage As Integer = 1
            Dim oResultHash As Hashtable
            Dim sMessageFmt As String = Nothing
            Dim sEncryptionKey As String
            Dim sProtectionKey As String
            Dim bStaffReplicated As Boolean = False
            Dim oDocMail As Object

            'Get username and password
            sUserName = _docMailUserName
            sPassword = _docMailPassword
            gMailGUID = _mailGUID
            sCopyDeliv = String.Empty

            'Set messageformat
            If Not _currentOptions Is Nothing Then
                sFontCode = _currentOptions.AddressFontCodeString(_currentOptions.FontCode, _currentOptions.FontSize)
                sMessageFmt = _RETURNMSGFORMAT
            End If

            'Populate options directly from Template object
            With ThisTemplate
                sTempFormat = .FormatString
                sTempType = .TemplateTypeString
                sTempName = .Name
                sTempFile = .Filename
                bIncludeAddPan = .IncludeAddressPanel
                sEncryptionKey = .EncryptionPassword
                sProtectionKey = .ProtectionPassword
            End With

            'Create DocMail webservice interface
            If _currentOptions.ServiceMode = DocMailParameters.ServiceMode.Live Then
                oDocMail = _liveDocMailWebService
            Else
                oDocMail = _testDocMailWebService
            End If

            Try
                ' The file is read before the mailing check, so a read failure throws even when no
                ' mailing exists. The outer handler logs it and returns False.
                Dim fData() As Byte = ThisTemplate.ReadFileData

                If Not _mailGUID.Equals(System.Guid.Empty) Then
                    'Results hashtable
                    oResultHash = ResultHashTable(oDocMail.AddTemplateFile(sUserName, sPassword, gMailGUID, sTempName, sTempFile, fData, sTempFormat, bIncludeAddPan, sFontCode, sTempType, sCopyDeliv, bIncludeCommsPreference, bPreviewOnly, sEncryptionKey, sProtectionKey, bPrintOnDemand, Copies, iPage, sCopyDeliv2, bStaffReplicated, sMessageFmt))
                    ' Clears only the local reference. The service object held in the field stays
                    ' available for later calls.
                    oDocMail = Nothing
                    CheckError(oResultHash)
                    Try
                        _templateGUID = GetResultGUID(oResultHash, _params.TemplateGUIDFieldName)
                        ' Only a template that was given a GUID is registered and counted, so
                        ' _templateCount tracks registered templates.
                        If _templateGUID.Equals(Nothing) Then
                        Else
                            ThisTemplate.RegisterGUID(_templateGUID)
                            _templates.Add(ThisTemplate)
                            _templateCount = _templates.Count
                        End If
                    Catch ex As Exception
                        _lastError = ex.Message
                        RaiseEvent Process_Error(_lastError)
                        Throw New Exception("Unable to obtain TemplateGUID from DocMail")
                    End Try
                Else
                    _lastError = "Please cerate a new mailing before attempting to add a template file"
                    RaiseEvent Process_Error("Mailing must be created before adding a template file")
                    Return False
                End If
            Catch ex As Exception
                _lastError = ex.Message
                RaiseEvent Process_Error(_lastError)
                ' Rethrown only as far as the outer handler, which logs it. Callers get False,
                ' never an exception.
                Throw
            End Try

            oDocMail = Nothing
            Return True
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_AddTemplate - Error: " + ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds valid mailing list to current item.
    ''' </summary>
    ''' <param name="ThisList"></param>
    ''' <returns></returns>
    ''' <remarks>Note that the MailingList object holds all information needed for database generation. 
    ''' Youd need to ensure to register usage of the correct data field for the associated mailing list. This information can be held by the parsing form though, as this is usually unique.
    ''' This function calls the AddMailingListFile web method and extracts the generated Maillist GUID from the returned hash for record keeping.</remarks>
    Public Function AddMailingList(ThisList As MailingList) As Boolean
        Try
            'Declare variables
            Dim sUserName As String
            Dim sPassword As String
            Dim gMailGUID As System.Guid
            Dim sFileName As String
            Dim fData() As Byte
            Dim sDataType As String
            Dim bHasHeaders As Boolean
            Dim sDelimiter As String
            Dim sWidths As String
            Dim sSheet As String
            ' Requests the same "Text" reply format as the other calls whose replies go through
            ' ResultHashTable.
            Dim sMessageFmt As String = _RETURNMSGFORMAT
            Dim oResultHash As Hashtable
            Dim sSpecials As String
            Dim oDocMail As Object

            'Create DocMail webservice interface
            If _currentOptions.ServiceMode = DocMailParameters.ServiceMode.Live Then
                oDocMail = _liveDocMailWebService
            Else
                oDocMail = _testDocMailWebService
            End If

            'Check that a mailing has been created in DocMail
            If Not _mailGUID.Equals(Nothing) Then
                'Validate that the mailing list is physically valid 
                If ThisList.isValid Then
                    'Instance has been created
                    'Get username and password
                    gMailGUID = _mailGUID
                    sUserName = _docMailUserName
                    sPassword = _docMailPassword

                    'Get mailing list properties
                    sFileName = ThisList.FileName
                    fData = ThisList.ReadFileData
                    sDataType = ThisList.DataType
                    bHasHeaders = ThisList.HasHeaders
                    sDelimiter = ThisList.Delimiter
                    sWidths = ThisList.FixWidthColWidths
                    sSheet = ThisList.ExcelSheetNumber
                    sSpecials = String.Empty

                    'Add the mailing list to the model
                    'Results hashtable
                    oResultHash = ResultHashTable(oDocMail.AddMailingListFile(sUserName, sPassword, gMailGUID, sFileName, fData, sDataType, bHasHeaders, sSheet, sDelimiter, sWidths, sSpecials, sMessageFmt))
                    CheckError(oResultHash)
                    Try
                        _maillistGUID = GetResultGUID(oResultHash, _params.MailListGUIDFieldName)
                        If _maillistGUID.Equals(Nothing) Then
                        Else
                            ThisList.RegisterGUID(_maillistGUID)
                            _mailinglists.Add(ThisList)
                            ' The count mirrors the collection after each successful add.
                            _maillistCount = _mailinglists.Count
                        End If
                    Catch ex As Exception
                        _lastError = ex.Message
                        Throw New Exception("Unable to obtain TemplateGUID from DocMail")
                    End Try
                Else
                    _lastError = ThisList.ValidationError
                    RaiseEvent Process_Error(_lastError)
                    Return False
                End If
            Else
                _lastError = "Unable to add mailing list to a non-existing mailing.  Please create a new mailing item first"
                RaiseEvent Process_Error(_lastError)
                Return False
            End If


            Return True
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_AddMailingList - Error: " + ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Runs the process mailing web method as a separate thread. 
    ''' </summary>
    ''' <param name="SaveAsProofFile"></param>
    ''' <param name="SubmitForProcessing"></param>
    ''' <param name="IsPartialProcessing"></param>
    ''' <param name="MaxPrice"></param>
    ''' <param name="SkipImage"></param>
    ''' <remarks>This function is called by the form so the UI isnt locked up during processing.
    ''' Two events are raised at the end of this process. On fail, the code raises the ProcessError event.
    ''' On success, this function raises the ProcessMailAsync_Completed event.
    ''' 
    ''' The current priority and some default parameters are set at this stage.
    ''' </remarks>
    Public Sub ProcessMailAsync(Optional ByVal SaveAsProofFile As String = "", Optional ByVal SubmitForProcessing As Boolean = False, Optional ByVal IsPartialProcessing As Boolean = True, Optional ByVal MaxPrice As Double = 0.0, Optional ByVal SkipImage As Boolean = False)

        'Run process mail as a background thread so the system
        'can run asynchronously and raise events accuratley.
        Try
            ' Parameters reach ProcessMail through fields, not thread arguments. Calling this
            ' again before the worker has read them replaces the values the first run sees.
            ' Handlers of any event raised from ProcessMail run on this worker thread, not the UI
            ' thread.
            Dim trProcess As New Threading.Thread(AddressOf ProcessMail)

            'Assign parameters
            _proofFile = SaveAsProofFile
            ' Requires _currentOptions to be set. If it is Nothing, the exception is logged here
            ' and no thread is started.
            _paymentMethod = _currentOptions.PaymentMethod
            _submitMailing = SubmitForProcessing
            _partialProcessing = IsPartialProcessing
            _maxPrice = MaxPrice
            _skipImage = SkipImage

            'Set other defaults required
            If SubmitForProcessing Then
                _skipImage = True
                _partialProcessing = False
            End If

            'Start the thread
            trProcess.IsBackground = True
            trProcess.Start()
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_ProcessMailAsync - Error: " + ex.Message)
        End Try

    End Sub

    Public Sub SaveSubmission(ByVal ID As String, ByVal Data As String)
        Try
            Dim oData As New DorleVo.clsDmsData

            ' Each record is created only if it does not already exist.
            If Not oData.RecordExists("Data") Then
                oData.CreateRecordOnly("Data")
            End If
            If Not oData.RecordExists("Results") Then
                oData.CreateRecordOnly("Results")
            End If
            oData.set_data("Data", 1, 0, 0, ID)
            oData.set_data("Data", 2, 0, 0, Data)

            ' The reply record is not inspected and failures are only logged, so callers cannot
            ' tell whether the submission was stored.
            oData.set_record("Results", oData.CallProg("WIN.DOCMAIL.SAVE.SUBMISSION", oData.get_record("Data")))

            oData = Nothing

        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_SaveSubmission - Error: " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Populates a mailing details class for the specified mailing GUID.
    ''' </summary>
    ''' <param name="MailGUID"></param>
    ''' <returns></returns>
    ''' <remarks>Note that the function considers which fields need to be passed in and parses the output to the class MailingDetails.
    ''' This class is returned and holds selected data fields.</remarks>
    Public Function MailingDetails(ByVal MailGUID As System.Guid) As MailingDetails
        'Declare variables
        Dim sUserName As String
        Dim sPassword As String
        Dim oResultHash As Hashtable
        Dim oDocMail As Object

        'Create DocMail webservice interface
        If _currentOptions.ServiceMode = DocMailParameters.ServiceMode.Live Then
            oDocMail = _liveDocMailWebService
        Else
            oDocMail = _testDocMailWebService
        End If

        sUserName = _docMailUserName
        sPassword = _docMailPassword

        'Results hashtable
        oResultHash = ResultHashTable(oDocMail.GetMailingDetails(sUserName, sPassword, MailGUID, _RETURNMSGFORMAT))

        'Check for errors
        CheckError(oResultHash)

        'Create mailing details class
        Return New MailingDetails(oResultHash)
    End Function

    Public Sub MailingStatus(ByVal MailGUID As System.Guid)

    End Sub

    Public Sub TopUpAccount()
        ' ShowDialog blocks until the top-up form closes.
        Dim frmMe As New frmTopUpDocMail
        frmMe.ShowDialog()
        ' A form shown modally is not disposed when it closes, hence the explicit Dispose. The
        ' collections below run twice, so objects released by finalizers in the first pass are
        ' reclaimed in the second.
        frmMe.Dispose()

        'Release process memory used
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>
    ''' Returns a price estimation class returned from the DocMail web service.
    ''' </summary>
    ''' <param name="StdAddCount"></param>
    ''' <param name="SavedTemplate"></param>
    ''' <param name="NumPages"></param>
    ''' <param name="DelType"></param>
    ''' <returns></returns>
    ''' <remarks>Note that this class is a wrapper exposing only valid price derivations - this derivation can be found in the class constructor. No references to webservice objects are availabe after this return.
    ''' This function relies heavily on information held in the SavedDocumentOptions class. 
    ''' Probably not wise to exchange paymentmethod here as it will be set by the method for sending to aviod conflicts and make the user aware of the payment method used by setting this on the UI.
    ''' If it is to be manipulated later then it would be prudent to set it here though.
    ''' </remarks>
    Public Function PriceEstimate(ByVal StdAddCount As Long, ByVal SavedTemplate As SavedDocumentOptions, ByVal NumPages As Integer, ByVal DelType As String) As Estimation
        'Declare variables
        Dim sUserName As String
        Dim sPassword As String
        Dim sFormat As String
        Dim bYesColour As Boolean
        Dim bDuplex As Boolean
        ' Paper, recipient and the counts below are the same for every estimate. Only format,
        ' colour, duplex, delivery type, page count and address count vary.
        Const sSource As String = ""
        Const sPaper As String = "C5"
        Const sRecipient As String = "DocMail"
        Const iReplace As Integer = 1
        Dim iPage As Long = NumPages
        Const iNoRep As Integer = 0
        Const iNoRev As Integer = 0
        Const iNoNewAddresses As Integer = 0
        Dim sResultHash As Hashtable
        Const ssMessageFmt As String = _RETURNMSGFORMAT
        Dim params As New DocMailParameters
        Dim oDocMail As Object

        'Set password and username
        sUserName = _docMailUserName
        sPassword = _docMailPassword

        'Get format
        If Not SavedTemplate.PopulatedFromServer Then
            ' Loads the saved options only when they are not already populated, so a caller's
            ' populated object is used as is.
            SavedTemplate.ReadFromServer()
        End If

        sFormat = params.TemplateFormatString(SavedTemplate.DocFormat)

        bYesColour = Not SavedTemplate.isColour
        bDuplex = SavedTemplate.isDuplex

        'Create DocMail webservice interface
        If _currentOptions.ServiceMode = DocMailParameters.ServiceMode.Live Then
            oDocMail = _liveDocMailWebService
        Else
            oDocMail = _testDocMailWebService
        End If

        'Results hashtable
        sResultHash = ResultHashTable(oDocMail.GetPriceEstimate(sUserName, sPassword, sFormat, bYesColour, bDuplex, DelType, sSource, sPaper, sRecipient, iReplace, iPage, StdAddCount, iNoRep, iNoNewAddresses, iNoRev, ssMessageFmt))


        'Check for errors
        CheckError(sResultHash)

        'Create price estimate
        Return New Estimation(sResultHash)
    End Function

    Public Function PriceEstimate(ByVal StdAddCount As Long, ByVal TemplateNumber As Integer, ByVal NumPages As Integer, ByVal DelType As String) As Estimation
        ' TemplateNumber is a zero-based index into templatesOnServer. Each read of that property
        ' lists the server folder again and rebuilds _savedOpts, and an index outside the listing
        ' throws to the caller. Only the file name part is used to build the options.
        Dim oSavedOpts As New SavedDocumentOptions(System.IO.Path.GetFileName(templatesOnServer(TemplateNumber)))

        'Declare variables
        Dim sUserName As String
        Dim sPassword As String
        Dim sFormat As String
        Dim bYesColour As Boolean
        Dim bDuplex As Boolean
        Const sSource As String = ""
        Const sPaper As String = "C5"
        Const sRecipient As String = "DocMail"
        Const iReplace As Integer = 1
        Dim iPage As Long = NumPages
        Const iNoRep As Integer = 0
        Const iNoRev As Integer = 0
        Const iNoNewAddresses As Integer = 0
        Dim sResultHash As Hashtable
        Const ssMessageFmt As String = _RETURNMSGFORMAT
        Dim params As New DocMailParameters
        Dim oDocMail As Object

        'get details
        oSavedOpts.ReadFromServer()
        'Get format
        sFormat = params.TemplateFormatString(oSavedOpts.DocFormat)

        'Set password and username
        sUserName = _docMailUserName
        sPassword = _docMailPassword

        bYesColour = Not oSavedOpts.isColour
        bDuplex = oSavedOpts.isDuplex


        'Create DocMail webservice interface
        If _currentOptions.ServiceMode = DocMailParameters.ServiceMode.Live Then
            oDocMail = _liveDocMailWebService
        Else
            oDocMail = _testDocMailWebService
        End If

        'Results hashtable
        sResultHash = ResultHashTable(oDocMail.GetPriceEstimate(sUserName, sPassword, sFormat, bYesColour, bDuplex, DelType, sSource, sPaper, sRecipient, iReplace, iPage, StdAddCount, iNoRep, iNoNewAddresses, iNoRev, ssMessageFmt))


        'Check for errors
        CheckError(sResultHash)

        'Create price estimate
        Return New Estimation(sResultHash)
    End Function

    Public Sub SubmissionApprove()

    End Sub

    Public Sub SubmissionApprovalCancel()

    End Sub
#End Region

#Region "Private Subs"
    ''' <summary>
    '''  Resets the interface
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Dispose()
        'Call private method to reinitiates the interface
        ResetMe()
    End Sub

#End Region

#Region "Private Functions"

    ''' <summary>
    ''' Returns the template names on load as stored by DocMail.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property TemplateNamesOnLoad() As Collection
        Get
            Try
                ' Filled once from the server. An empty cache, including one left by an empty
                ' listing, triggers a fresh listing on the next call. FileIsTemplate shares this
                ' cache.
                If _storedTemplates.Count = 0 Then
                    For Each s As String In templatesOnServer
                        _storedTemplates.Add(s)
                    Next
                End If

                Return _storedTemplates
            Catch ex As Exception
                frmDmsBase.LogError("DmsDocMail_TemplateNamesOnLoad - Error: " + ex.Message)
                Return Nothing
            End Try

        End Get
    End Property


    Public Function FileIsTemplate(ByVal Filename As String) As Boolean
        Dim bIs As Boolean = False
        Try
            If _storedTemplates.Count = 0 Then
                For Each s As String In templatesOnServer
                    _storedTemplates.Add(s)
                Next
            End If

            With _storedTemplates
                ' Collection indexes start at 1. Matching ignores case and the folder part, so
                ' "Offer.DOCX" matches a stored "...\offer.docx".
                For x As Integer = 1 To .Count
                    If Not .Item(x) Is Nothing Then
                        If Filename.ToUpper.Equals(System.IO.Path.GetFileName(.Item(x)).ToUpper) Then
                            bIs = True
                            Exit For
                        End If
                    End If
                Next
            End With
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_FileIsTemplate - Error: " + ex.Message)
        End Try
        Return bIs
    End Function

    Public Function RunMailShotData(ByVal CustomerID As String, ByVal MailShotID As String, ByVal AsProof As Boolean, ByVal StaffNo As String, ByVal StaffName As String, ByVal TemplateName As String) As String()
        ' Runs the mailshot program for one customer, with the mode fixed at "1". The reply is
        ' split on AM into the returned array, which is also kept for mailshotData.
        Dim oData As New DorleVo.clsDmsData
        Dim sProg As String

        'Define the program to run
        sProg = _MAILSHOTPROG

        Try
            'Reset return results
            RunMailShotData = Nothing

            If Not oData.RecordExists("msPars") Then oData.CreateRecordOnly("msPars")

            'Store mailshot definition ID
            oData.set_data("msPars", 1, 0, 0, MailShotID)
            'Store Template name
            oData.set_data("msPars", 2, 0, 0, TemplateName)
            'Store Current authorised staff number
            oData.set_data("msPars", 3, 0, 0, StaffNo)
            'Store Current authorised staff name
            oData.set_data("msPars", 4, 0, 0, StaffName)
            'Store customer number to process
            oData.set_data("msPars", 5, 0, 0, CustomerID)
            'Store Mode
            oData.set_data("msPars", 6, 0, 0, "1")


            If Not oData.RecordExists("msResult") Then oData.CreateRecordOnly("msResult")
            oData.set_record("msResult", oData.CallProg(sProg, oData.get_record("msPars")))

            'Populate return array and store for screen functions
            RunMailShotData = oData.get_record("msResult").StringVal.Split(CType(DorleVo.clsDmsData.AM, Char))
            _mailshotData = RunMailShotData
            oData = Nothing

        Catch ex As Exception
            ' On failure the function returns Nothing. Because it was reset to Nothing first,
            ' _mailshotData also becomes Nothing, so readers of mailshotData must handle that.
            _lastError = ex.Message
            RaiseEvent Process_Error(ex.Message)
            'Used in recent updates to avoid breaking the flow of the screen as this cant be called from a thread
            _mailshotData = RunMailShotData
            ex = Nothing
        End Try
    End Function

    Private Function GetTemplatesFromServer() As String()
        Dim oData As New DorleVo.clsDmsData
        Dim x As Integer = 0
        Dim rec As String
        Dim fld As String
        Dim fName() As String = Nothing

        Try
            fld = "tmp"
            rec = "filelist"
            With oData
                .CreateRecordOnly(rec)
                .CreateRecordOnly(fld)

                If _serverTemplatePath.Length = 0 Then _serverTemplatePath = _TEMPLATEPATH

                .set_data(fld, 1, 0, 0, _serverTemplatePath)

                ' The listing filter is the fixed _templateTypes list, one extension per
                ' multivalue position starting at 1, independent of the allowed list read from
                ' settings.
                For Each sExt In _templateTypes
                    x += 1
                    .set_data(fld, 2, x, 0, sExt)
                Next

                'Exclude directories from listing
                .set_data(fld, 3, 0, 0, "1")
            End With

            oData.set_record(rec, oData.CallProg(_DIRLISTPROG, oData.get_record("tmp")))

            ' Field 1 of the reply holds the file count and field 2 holds the names by position. A
            ' count of 0 leaves fName Nothing, and Nothing is then returned. A blank count makes
            ' Parse throw, which is rethrown with the method name prefixed.
            For y As Integer = 1 To Integer.Parse(oData.get_data("filelist", 1, 0, 0))
                ' Grows the array by one entry per file, and ReDim Preserve copies it each time.
                ReDim Preserve fName(y - 1)
                fName(y - 1) = _TEMPLATEPATH + "\" + oData.get_data("FileList", 2, y, 0)
            Next

            ' Formats come back as one VM-separated value and are exposed through
            ' TemplateFormatsOnLoad.
            _templateFormatsOnLoad = oData.get_data("FileList", 3, 0, 0).ToString.Split(DorleVo.clsDmsData.VM)
        Catch ex1 As Exception
            Throw New Exception("DocMail Error [GetTemplatesFromServer] : " + ex1.Message)
        End Try

        'Create default saved options templates
        _savedOpts = New Collection
        If Not fName Is Nothing Then
            For Each fn In fName
                _savedOpts.Add(GetSavedOptions(_fUtil.FileNameFromPath(fn)))
            Next
        End If
        Return fName
    End Function

    Private Function GetSavedOptions(ByVal TemplateID As String) As SavedDocumentOptions
        Return New SavedDocumentOptions(TemplateID)
    End Function

    Private Sub ResetMe()
        Dim sNullStr As String = String.Empty

        ' Clears mailing state and credentials. _templates and _mailinglists become Nothing and
        ' nothing here recreates them, so later add calls fail and return False. _mailGUID returns
        ' to Guid.Empty, and with _currentOptions Nothing, calls that read the service mode throw.
        Try
            'Reset defined variables
            _templates = Nothing
            _mailinglists = Nothing
            _emailOnError = sNullStr
            _emailOnSuccess = sNullStr
            _lastError = sNullStr
            _docMailUserName = sNullStr
            _docMailPassword = sNullStr
            _mailGUID = Nothing
            _templateGUID = Nothing
            _maillistGUID = Nothing
            _currentMailingName = sNullStr
            _currentMailingDesc = sNullStr
            _proofFile = sNullStr
            _maxPrice = 0D
            _mailshotData = {""}
            _currentOptions = Nothing
            _orderRef = sNullStr
            _templateCount = 0
            _maillistCount = 0
        Catch ex As Exception
            _lastError = ex.Message
            RaiseEvent Process_Error(ex.Message)
            ex = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Parses a service reply made of "Name: Value" lines into a table keyed by name. For example,
    ''' in "VAT rate: 20" the ": " is at index 8, so the key is "VAT rate" and the value is the 12 -
    ''' 8 - 2 = 2 characters from index 10, "20". Empty input gives an empty table.
    ''' </summary>
    Private Function ResultHashTable(ByVal ResultData As String) As Hashtable
        Dim oHashTable As New Hashtable
        Try
            If ResultData <> "" Then
                'Break information into usable structure
                Dim aLines() As String = ResultData.Split(vbNewLine.ToCharArray)
                Dim sLine As String
                Dim iPos As Integer
                Dim sName As String
                Dim sValue As String

                For Each sLine In aLines
                    If sLine <> "" Then
                        ' Only the first ": " splits the line, so a value may itself contain ": ".
                        ' A line without ": " gives -1 here and Substring throws, and a repeated
                        ' name makes Add throw. Either way the catch below raises Process_Error
                        ' and returns the keys parsed up to that point.
                        iPos = sLine.IndexOf(": ")
                        sName = sLine.Substring(0, iPos)
                        sValue = sLine.Substring(iPos + 2, sLine.Length - iPos - 2)
                        'Add new value
                        oHashTable.Add(sName, sValue)
                    End If
                Next
            End If
        Catch ex As Exception
            _lastError = ex.Message
            RaiseEvent Process_Error(ex.Message)
            ex = Nothing
        End Try
        Return oHashTable
    End Function

    Private Sub CheckError(ByVal oResultHash As Hashtable)
        'Checks to see if an error has been generated by DocMail on the 
        'server, and raises an exception if found.
        '
        'This function returns nothing, 
        'raises the Process_Error event if an error is detected as
        'well as throwing an exception
        Dim sErr As String = Nothing
        Try
            If Not CStr(oResultHash("Error code")) Is Nothing Then
                sErr = String.Format("Error {0}: {1} - {2}", oResultHash("Error code"), oResultHash("Error code string"), oResultHash("Error message"))
                RaiseEvent Process_Error(sErr)
            End If
        Catch
            'Do nothing - not in error space
        End Try
        If sErr IsNot Nothing Then Throw New Exception(sErr)
    End Sub

    Private Function GetResultGUID(ByVal oResultHash As Hashtable, ByVal sField As String) As System.Guid
        Try
            'Convenience Function
            GetResultGUID = New System.Guid(CStr(oResultHash(sField)))

            If GetResultGUID.Equals(Guid.Empty) Then
                _lastError = sField + " Contained a blank or invalid GUID"
                RaiseEvent Process_Error(_lastError)
                Throw New Exception(_lastError)
            End If
        Catch
            'Missing field, unreadable or empty GUID
            Throw
        End Try

    End Function

    Private Sub SetTemplateFields()
        'Set template fields
        _custFields = "title,Firstname,Surname,Fullname,CompanyName,JobTitle,Telephone,Mobile,Facsimile,Address 1,Address 2,Address 3,Address 4,Address 5,EmailAddress"
        _vehicleFields = "VehicleReg,VehicleMake,VehicleModel"
        _miscFields = "EventTitle,EventDate,EventTime"
        _staffFields = "BranchName,StaffTitle,StaffName,StaffJobTitle,StaffTelephone,StaffEmail"
    End Sub

    Private Function ValidateOptions(ByVal Opts As MailingOptions) As Boolean
        ' Rules are checked in order and the first failure wins. Courier delivery needs the
        ' business-card format, Deliver To Me needs courier, and the address name prefix may be at
        ' most 30 characters. Only that first message is left in _lastError, and a Nothing prefix
        ' throws.
        Dim bIsOK As Boolean = True
        With Opts
            If .DeliveryType = DocMailParameters.DeliveryTypes.Courier AndAlso .DocumentFormat <> DocMailParameters.DocumentFormat.BusinessCard Then
                _lastError = "Document type must be set to Business Card to use a delivery type of Courier"
                Return False
            ElseIf .DeliverToMe = True AndAlso .DeliveryType <> DocMailParameters.DeliveryTypes.Courier Then
                _lastError = "Delivery type must be Courier in order set  Deliver To Me"
                Return False
            ElseIf .AddressNamePrefix.Length > 30 Then
                _lastError = "Maximum length of the address name prefix is 30 characters"
                Return False
            End If
        End With
        Return bIsOK
    End Function

#End Region

#Region "Events"
    Public Event ProcessMailAsync_Completed()
    Public Event Process_Error(ByVal Message As String)
    Public Event Process_Message(ByVal Message As String, ByVal TimeStamp As Date)
#End Region

#Region "Price estimation class"
    ''' <summary>
    ''' Read-only view over a price reply. An empty ErrorMessage means all four values were read.
    ''' </summary>
    Public Class Estimation
        Private _vatVal As Double = 0.0
        Private _vatRate As String
        Private _incVat As Double = 0.0
        Private _exVat As Double = 0.0
        Private _err As String = String.Empty

        ''' <summary>
        ''' Keys must match the reply text exactly. A missing key converts from Nothing to 0 without
        ''' an error. A value that cannot be converted stops parsing and its message goes into
        ''' ErrorMessage. Fields assigned before that point keep their values, in the order ex VAT,
        ''' inc VAT, rate, VAT. Numbers are converted using the current culture.
        ''' </summary>
        Public Sub New(ByVal DataIn As Hashtable)
            'Parse the data structure
            Try
                _exVat = CType(DataIn("Price ex VAT"), Double)
                _incVat = CType(DataIn("Price inc VAT"), Double)
                _vatRate = CType(DataIn("VAT rate"), String)
                _vatVal = CType(DataIn("VAT"), Double)
            Catch ex As Exception
                _err = ex.Message
            End Try
        End Sub

        Public ReadOnly Property VATRate() As String
            Get
                Return _vatRate
            End Get
        End Property

        Public ReadOnly Property VATValue() As Double
            Get
                Return _vatVal
            End Get
        End Property

        Public ReadOnly Property PrinceIncVAT() As Double
            Get
                Return _incVat
            End Get
        End Property

        Public ReadOnly Property PriceExVAT() As Double
            Get
                Return _exVat
            End Get
        End Property

        Public Property ErrorMessage() As String
            Get
                Return _err
            End Get
            Set(ByVal value As String)
                _err = value
            End Set
        End Property
    End Class
#End Region

End Class
