Partial Public Class Mailing

#Region "DocMail service calls"

    ''' <summary>
    ''' The DocMail web service for the current options' mode (Live or Test), created on first use
    ''' at the address held in the settings.
    ''' </summary>
    Private Function DocMailService() As Object
        If _currentOptions IsNot Nothing AndAlso _currentOptions.ServiceMode = DocMailParameters.ServiceMode.Live Then
            If _liveDocMailWebService Is Nothing Then _liveDocMailWebService = New live.com.cfhdocmail.www.DMWS With {.Url = My.Settings.EvlaTo_live_com_cfhdocmail_www_DMWS}
            Return _liveDocMailWebService
        End If
        If _testDocMailWebService Is Nothing Then _testDocMailWebService = New test.com.cfhdocmail.www.DMWS With {.Url = My.Settings.EvlaTo_test_com_cfhdocmail_www_DMWS}
        Return _testDocMailWebService
    End Function

    ''' <summary>
    ''' Starts a new mailing with these options (CreateMailing). The mailing GUID and order
    ''' reference it returns are kept for AddTemplate, AddMailingList and ProcessMailAsync. False
    ''' when the options break a rule or the service gives no mailing GUID; lastErrorMessage says
    ''' why.
    ''' </summary>
    Public Function CreateNew(ByVal Opts As MailingOptions, ByVal MailingName As String, ByVal MailingDescription As String) As Boolean
        Try
            If Not ValidateOptions(Opts) Then
                RaiseEvent Process_Error(_lastError)
                Return False
            End If

            _currentOptions = Opts
            _currentMailingName = MailingName
            _currentMailingDesc = MailingDescription
            _currentDocFormat = _params.DocFormatString(Opts.DocumentFormat)
            _mailGUID = Guid.Empty
            _orderRef = String.Empty
            _templates = New Collection
            _mailinglists = New Collection
            _templateCount = 0
            _maillistCount = 0

            Dim oDocMail As Object = DocMailService()
            Dim oResultHash As Hashtable = ResultHashTable(oDocMail.CreateMailing(_docMailUserName, _docMailPassword, _docMailAppID, _currentDocFormat, MailingName, MailingDescription,
                Opts.Monochrome, Opts.Duplex, Opts.DeliveryTypeString, Opts.DeliverToMe, Opts.DespatchASAP, Opts.DespatchDate,
                Opts.AddressNamePrefix, Opts.AddressNameFormatString, Opts.DiscountCode, Opts.MinEnvelopeSizeString, _RETURNMSGFORMAT))
            CheckError(oResultHash)

            _mailGUID = GetResultGUID(oResultHash, _params.MailGUIDFieldName)
            If _mailGUID.Equals(Guid.Empty) Then
                If oResultHash.ContainsKey("Error message") Then
                    _lastError = CStr(oResultHash("Error message"))
                Else
                    _lastError = "Unable to obtain MailingGUID from DocMail"
                End If
                RaiseEvent Process_Error(_lastError)
                Return False
            End If
            _orderRef = CStr(oResultHash("OrderRef"))
            Return True
        Catch ex As Exception
            _lastError = ex.Message
            frmDmsBase.LogError("DmsDocMail_CreateNew - Error: " + ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The account's current balance (GetBalance, "Current balance"); 0 when it cannot be read.
    ''' </summary>
    Public Function GetBalance() As Double
        Try
            Dim sAccount As String = If(_currentOptions IsNot Nothing, _currentOptions.PaymentMethodString, _strPayMeth)
            Dim oResultHash As Hashtable = ResultHashTable(DocMailService().GetBalance(_docMailUserName, _docMailPassword, sAccount, _RETURNMSGFORMAT))
            CheckError(oResultHash)
            Return Double.Parse(CStr(oResultHash("Current balance")), Globalization.CultureInfo.InvariantCulture)
        Catch ex As Exception
            _lastError = ex.Message
            frmDmsBase.LogError("DmsDocMail_GetBalance - Error: " + ex.Message)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Deletes the current mailing at DocMail (used once its proof has been shown) and forgets it.
    ''' </summary>
    Public Sub DeleteLastRequest()
        If _mailGUID.Equals(Guid.Empty) Then Exit Sub
        CheckError(ResultHashTable(DocMailService().DeleteMailing(_docMailUserName, _docMailPassword, _mailGUID, _RETURNMSGFORMAT)))
        _mailGUID = Guid.Empty
    End Sub

    ''' <summary>
    ''' The current mailing's details as DocMail gives them (GetMailingDetails), keyed by
    ''' DocMail's own field names ("Created", "Order ref", "Price inc VAT", ...); a name DocMail
    ''' does not send gives Nothing.
    ''' </summary>
    Public Function GetMailDetails() As Hashtable
        Dim oResultHash As Hashtable = ResultHashTable(DocMailService().GetMailingDetails(_docMailUserName, _docMailPassword, _mailGUID, _RETURNMSGFORMAT))
        CheckError(oResultHash)
        Return oResultHash
    End Function

    ''' <summary>
    ''' Worker of ProcessMailAsync: sends the mailing for processing (ProcessMailing) with the
    ''' settings ProcessMailAsync stored, waits until DocMail reports it processed or submitted
    ''' (GetStatus, once a second; a reply without a status ends it as an error), saves the first
    ''' page's proof image to the proof file when one was asked for, and raises
    ''' ProcessMailAsync_Completed; on any failure Process_Error.
    ''' </summary>
    Private Sub ProcessMail()
        Const _errorInProcessing As String = "Error in processing"
        Dim _finished() As String = {"Mailing submitted", "Mailing processed", "Partial processing complete"}
        Try
            Dim oDocMail As Object = DocMailService()
            RaiseEvent Process_Message("Processing mailing " & _currentMailingName, Now)
            Dim oResultHash As Hashtable = ResultHashTable(oDocMail.ProcessMailing(_docMailUserName, _docMailPassword, _mailGUID, _docMailAppID, _submitMailing, _partialProcessing, _maxPrice,
                _orderRef, _currentOptions.PaymentMethodString, _skipImage, _emailOnSuccess, _emailOnError, String.Empty, String.Empty, _RETURNMSGFORMAT))
            If oResultHash.ContainsKey("Error code") Then
                _lastError = String.Format("Error {0}: {1} - {2}", oResultHash("Error code"), oResultHash("Error code string"), oResultHash("Error message"))
                RaiseEvent Process_Error(_lastError)
                Exit Sub
            End If

            Do
                Dim sStatus As String = CStr(ResultHashTable(oDocMail.GetStatus(_docMailUserName, _docMailPassword, _mailGUID, _RETURNMSGFORMAT))("Status"))
                RaiseEvent Process_Message(sStatus, Now)
                If String.IsNullOrEmpty(sStatus) OrElse sStatus = _errorInProcessing Then
                    _lastError = If(String.IsNullOrEmpty(sStatus), "No status from DocMail", sStatus)
                    RaiseEvent Process_Error(_lastError)
                    Exit Sub
                End If
                If Array.IndexOf(_finished, sStatus) >= 0 Then Exit Do
                Threading.Thread.Sleep(1000)
            Loop

            If Not _skipImage AndAlso _proofFile <> "" Then
                Dim fData() As Byte = oDocMail.GetProofImage(_docMailUserName, _docMailPassword, _mailGUID, 1, _RETURNMSGFORMAT)
                IO.File.WriteAllBytes(_proofFile, fData)
            End If

            RaiseEvent ProcessMailAsync_Completed()
        Catch ex As Exception
            _lastError = ex.Message
            RaiseEvent Process_Error(_lastError)
            frmDmsBase.LogError("DmsDocMail_ProcessMail - Error: " + ex.Message)
        End Try
    End Sub

#End Region

End Class
