' Client-side proxy methods that call a remote SOAP web service. Each remote operation is exposed
' in three calling styles that all route through the SoapHttpClientProtocol base class: a blocking
' call, a Begin/End pair for the IAsyncResult pattern, and Async overloads that report completion
' through an event. The blocking method carries the SoapDocumentMethod attribute. The Begin and
' Async forms pass that method's name as a string, so the base class finds the attribute and the
' parameter layout on it. Each Async form lazily creates and keeps a per-operation completion
' delegate field. That delegate points at a private On...Completed handler, which wraps the base
' class's InvokeCompletedEventArgs in an operation-specific EventArgs and raises the matching
' event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jangomail_api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute sets the SOAPAction header and the request and response namespaces, and
        ''' selects document/literal with wrapped parameters, so the arguments are serialized as
        ''' child elements of one element named after the operation. Begin and Async calls reuse
        ''' this metadata by naming this method, so renaming this method without changing those
        ''' strings breaks them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetSurveyResponses_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetSurveyResponses_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String) As System.Xml.XmlNode
            ' Invoke blocks until the HTTP reply arrives and serializes the array by position
            ' against this method's parameter list, so the elements must stay in the same order as
            ' the parameters. A SOAP fault or transport failure surfaces here as an exception, not
            ' as a return value.
            Dim results() As Object = Me.Invoke("Reports_GetSurveyResponses_XML", New Object() {Username, Password, JobID, SortBy})
            ' Element 0 of the results holds the operation's return value and any later elements
            ' would be out parameters. The reply is handed back as a raw XmlNode for the caller to
            ' walk, and a missing return element yields Nothing.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' This starts the same request as the blocking call without waiting. The callback fires
        ''' when the reply is in, and the returned IAsyncResult must later be passed to
        ''' EndReports_GetSurveyResponses_XML to collect the result.
        ''' </summary>
        Public Function BeginReports_GetSurveyResponses_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetSurveyResponses_XML", New Object() {Username, Password, JobID, SortBy}, callback, asyncState)
        End Function
        
        Public Function EndReports_GetSurveyResponses_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            ' EndInvoke waits if the call has not finished yet and rethrows any failure from the
            ' request, so errors from a Begin call appear only at this point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means completion can't be matched to a particular call. The
        ''' base class tracks pending calls by their state object, so starting a second overlapping
        ''' call with the same state is refused.
        ''' </summary>
        Public Overloads Sub Reports_GetSurveyResponses_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String)
            Me.Reports_GetSurveyResponses_XMLAsync(Username, Password, JobID, SortBy, Nothing)
        End Sub
        
        Public Overloads Sub Reports_GetSurveyResponses_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal userState As Object)
            ' The delegate is built once and cached in the field, so repeated Async calls share
            ' one handler instead of allocating a new delegate each time.
            If (Me.Reports_GetSurveyResponses_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetSurveyResponses_XMLOperationCompleted = AddressOf Me.OnReports_GetSurveyResponses_XMLOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply arrives, it posts the cached delegate
            ' through the synchronization context captured at call time, so event handlers run on
            ' the caller's thread where one exists, such as a UI thread.
            Me.InvokeAsync("Reports_GetSurveyResponses_XML", New Object() {Username, Password, JobID, SortBy}, Me.Reports_GetSurveyResponses_XMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_GetSurveyResponses_XMLOperationCompleted(ByVal arg As Object)
            ' The hidden field that VB generates for the event is Nothing while no handler is
            ' attached. In that case the result is discarded and no EventArgs object is built.
            If (Not (Me.Reports_GetSurveyResponses_XMLCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs to this delegate, which
                ' carries the result array, any exception, the cancel flag and the caller's
                ' userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole result array is forwarded rather than element 0 alone, so the
                ' EventArgs type is responsible for extracting and casting the return value. Error
                ' and Cancelled are forwarded too, so handlers should check them before using the
                ' result.
                RaiseEvent Reports_GetSurveyResponses_XMLCompleted(Me, New Reports_GetSurveyResponses_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same report request as the XML variant, but the server is asked for flat text. The
        ''' caller supplies the row separator, column separator and text qualifier, which are sent
        ''' unchanged as parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetSurveyResponses_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetSurveyResponses_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Seven arguments map to array indexes 0 to 6 in declaration order, so Username is
            ' element 0 and TextQualifier is element 6. Inserting a parameter means updating this
            ' array, the Begin array and the Async array identically.
            Dim results() As Object = Me.Invoke("Reports_GetSurveyResponses_String", New Object() {Username, Password, JobID, SortBy, RowDelimiter, ColDelimiter, TextQualifier})
            ' The reply text is returned as one String. Splitting it back into rows and columns is
            ' left to the caller, using the same delimiters it sent.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginReports_GetSurveyResponses_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array here duplicates the blocking call's array and must be kept
            ' identical to it in order and length.
            Return Me.BeginInvoke("Reports_GetSurveyResponses_String", New Object() {Username, Password, JobID, SortBy, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        Public Function EndReports_GetSurveyResponses_String(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until completion and rethrows any request failure before the cast runs.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Reports_GetSurveyResponses_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            ' Delegates with a Nothing state, so only one such call without its own state object
            ' can be pending at a time.
            Me.Reports_GetSurveyResponses_StringAsync(Username, Password, JobID, SortBy, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        Public Overloads Sub Reports_GetSurveyResponses_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The cached delegate is specific to this operation, so completions of different
            ' operations never reach each other's handlers.
            If (Me.Reports_GetSurveyResponses_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetSurveyResponses_StringOperationCompleted = AddressOf Me.OnReports_GetSurveyResponses_StringOperationCompleted
            End If
            ' Returns without waiting, and completion is delivered through
            ' OnReports_GetSurveyResponses_StringOperationCompleted on the captured context.
            Me.InvokeAsync("Reports_GetSurveyResponses_String", New Object() {Username, Password, JobID, SortBy, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetSurveyResponses_StringOperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_GetSurveyResponses_StringOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the completed reply is dropped silently, including any error it
            ' carried.
            If (Not (Me.Reports_GetSurveyResponses_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, so a
                ' failed call still raises the event, with Error set.
                RaiseEvent Reports_GetSurveyResponses_StringCompleted(Me, New Reports_GetSurveyResponses_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Requests a text report covering a date range, with the same three caller-chosen
        ''' delimiters as the survey text report.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetMassEmailReport_Multiple_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMassEmailReport_Multiple_String(ByVal Username As String, ByVal Password As String, ByVal BeginDate As Date, ByVal EndDate As Date, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' BeginDate and EndDate travel as Date values, and the serializer writes them as XML
            ' dateTime values. Swapping their positions in this array would silently swap the
            ' range sent to the server.
            Dim results() As Object = Me.Invoke("GetMassEmailReport_Multiple_String", New Object() {Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier})
            ' A failed request throws from Invoke before this cast, so reaching this line means
            ' the server sent a reply.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetMassEmailReport_Multiple_String(ByVal Username As String, ByVal Password As String, ByVal BeginDate As Date, ByVal EndDate As Date, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The seven-element array must match the blocking call's array exactly, because the
            ' base class serializes it against GetMassEmailReport_Multiple_String's signature.
            Return Me.BeginInvoke("GetMassEmailReport_Multiple_String", New Object() {Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        Public Function EndGetMassEmailReport_Multiple_String(ByVal asyncResult As System.IAsyncResult) As String
            ' A pending call makes this wait. Calling End twice for one IAsyncResult is not
            ' supported by the base pattern.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetMassEmailReport_Multiple_StringAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As Date, ByVal EndDate As Date, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            ' Forwards to the state-taking overload with Nothing, giving up the ability to tell
            ' overlapping calls apart.
            Me.GetMassEmailReport_Multiple_StringAsync(Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        Public Overloads Sub GetMassEmailReport_Multiple_StringAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As Date, ByVal EndDate As Date, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' Lazily created on first Async use and then kept for the object's lifetime.
            If (Me.GetMassEmailReport_Multiple_StringOperationCompleted Is Nothing) Then
                Me.GetMassEmailReport_Multiple_StringOperationCompleted = AddressOf Me.OnGetMassEmailReport_Multiple_StringOperationCompleted
            End If
            ' The userState travels with the request and comes back in the completion arguments,
            ' which lets a caller match events to requests when it starts several.
            Me.InvokeAsync("GetMassEmailReport_Multiple_String", New Object() {Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, Me.GetMassEmailReport_Multiple_StringOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMassEmailReport_Multiple_StringOperationCompleted(ByVal arg As Object)
            ' No EventArgs is built unless at least one handler is attached.
            If (Not (Me.GetMassEmailReport_Multiple_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation-specific EventArgs gets the raw result array, and casting
                ' results(0) to String happens there, not here.
                RaiseEvent GetMassEmailReport_Multiple_StringCompleted(Me, New GetMassEmailReport_Multiple_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only credentials and one IP address string, sent as-is with no local validation,
        ''' so malformed input is reported only by the server's reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SMTPRelay_AddIP", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SMTPRelay_AddIP(ByVal Username As String, ByVal Password As String, ByVal IPAddress As String) As String
            ' Three arguments occupy indexes 0 to 2 in parameter order.
            Dim results() As Object = Me.Invoke("SMTPRelay_AddIP", New Object() {Username, Password, IPAddress})
            ' The server's answer comes back as a plain string, and interpreting it is left to the
            ' caller.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginSMTPRelay_AddIP(ByVal Username As String, ByVal Password As String, ByVal IPAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three-element array as the blocking call, and the callback and asyncState are
            ' not sent to the server.
            Return Me.BeginInvoke("SMTPRelay_AddIP", New Object() {Username, Password, IPAddress}, callback, asyncState)
        End Function
        
        Public Function EndSMTPRelay_AddIP(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any SOAP fault or transport error raised while the request was outstanding.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SMTPRelay_AddIPAsync(ByVal Username As String, ByVal Password As String, ByVal IPAddress As String)
            ' Nothing is used as the state object, so a second overlapping call of this operation
            ' with no state is refused.
            Me.SMTPRelay_AddIPAsync(Username, Password, IPAddress, Nothing)
        End Sub
        
        Public Overloads Sub SMTPRelay_AddIPAsync(ByVal Username As String, ByVal Password As String, ByVal IPAddress As String, ByVal userState As Object)
            ' The field is checked first so the delegate is created only once per proxy instance.
            If (Me.SMTPRelay_AddIPOperationCompleted Is Nothing) Then
                Me.SMTPRelay_AddIPOperationCompleted = AddressOf Me.OnSMTPRelay_AddIPOperationCompleted
            End If
            ' Hands the request to the base class. The caller's thread continues immediately and
            ' the result arrives through the completed event.
            Me.InvokeAsync("SMTPRelay_AddIP", New Object() {Username, Password, IPAddress}, Me.SMTPRelay_AddIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnSMTPRelay_AddIPOperationCompleted(ByVal arg As Object)
            ' Handlers attached after the reply arrived will not see this call's result.
            If (Not (Me.SMTPRelay_AddIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is forwarded as well, so a handler can tell a cancelled call from a
                ' failed one.
                RaiseEvent SMTPRelay_AddIPCompleted(Me, New SMTPRelay_AddIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mirrors SMTPRelay_AddIP in signature and wiring, and differs only in the operation name
        ''' and SOAPAction, which select the remote action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SMTPRelay_DeleteIP", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SMTPRelay_DeleteIP(ByVal Username As String, ByVal Password As String, ByVal IPAddress As String) As String
            ' The operation name string must equal this method's name, because the base class uses
            ' it to look up the SOAP metadata declared above.
            Dim results() As Object = Me.Invoke("SMTPRelay_DeleteIP", New Object() {Username, Password, IPAddress})
            ' The string reply is returned without inspection, so a non-exception reply does not
            ' by itself mean the address was removed.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginSMTPRelay_DeleteIP(ByVal Username As String, ByVal Password As String, ByVal IPAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same argument array layout as the blocking call.
            Return Me.BeginInvoke("SMTPRelay_DeleteIP", New Object() {Username, Password, IPAddress}, callback, asyncState)
        End Function
        
        Public Function EndSMTPRelay_DeleteIP(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the asynchronous request ends and surfaces its exception, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SMTPRelay_DeleteIPAsync(ByVal Username As String, ByVal Password As String, ByVal IPAddress As String)
            ' Forwards with a Nothing state object.
            Me.SMTPRelay_DeleteIPAsync(Username, Password, IPAddress, Nothing)
        End Sub
        
        Public Overloads Sub SMTPRelay_DeleteIPAsync(ByVal Username As String, ByVal Password As String, ByVal IPAddress As String, ByVal userState As Object)
            ' The delegate field is separate from the AddIP field, so add and delete completions
            ' never reach each other's handler.
            If (Me.SMTPRelay_DeleteIPOperationCompleted Is Nothing) Then
                Me.SMTPRelay_DeleteIPOperationCompleted = AddressOf Me.OnSMTPRelay_DeleteIPOperationCompleted
            End If
            ' Completion is posted back through OnSMTPRelay_DeleteIPOperationCompleted.
            Me.InvokeAsync("SMTPRelay_DeleteIP", New Object() {Username, Password, IPAddress}, Me.SMTPRelay_DeleteIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnSMTPRelay_DeleteIPOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is tested directly, the usual VB way to see whether
            ' any handler is attached.
            If (Not (Me.SMTPRelay_DeleteIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the operation-specific EventArgs from the generic completion data.
                RaiseEvent SMTPRelay_DeleteIPCompleted(Me, New SMTPRelay_DeleteIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two list names, and their order matters: the first goes out as SourceEmailList and
        ''' the second as DestinationEmailList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/MergeEmailLists", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MergeEmailLists(ByVal Username As String, ByVal Password As String, ByVal SourceEmailList As String, ByVal DestinationEmailList As String) As String
            ' Swapping the third and fourth array elements would exchange source and destination
            ' on the server side.
            Dim results() As Object = Me.Invoke("MergeEmailLists", New Object() {Username, Password, SourceEmailList, DestinationEmailList})
            ' Returns the server's string reply unchanged.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginMergeEmailLists(ByVal Username As String, ByVal Password As String, ByVal SourceEmailList As String, ByVal DestinationEmailList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must list SourceEmailList before DestinationEmailList, exactly as the blocking call
            ' does.
            Return Me.BeginInvoke("MergeEmailLists", New Object() {Username, Password, SourceEmailList, DestinationEmailList}, callback, asyncState)
        End Function
        
        Public Function EndMergeEmailLists(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for and returns the result of a call started by BeginMergeEmailLists.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub MergeEmailListsAsync(ByVal Username As String, ByVal Password As String, ByVal SourceEmailList As String, ByVal DestinationEmailList As String)
            ' Forwards with Nothing as userState.
            Me.MergeEmailListsAsync(Username, Password, SourceEmailList, DestinationEmailList, Nothing)
        End Sub
        
        Public Overloads Sub MergeEmailListsAsync(ByVal Username As String, ByVal Password As String, ByVal SourceEmailList As String, ByVal DestinationEmailList As String, ByVal userState As Object)
            ' Creates the completion delegate on first use only.
            If (Me.MergeEmailListsOperationCompleted Is Nothing) Then
                Me.MergeEmailListsOperationCompleted = AddressOf Me.OnMergeEmailListsOperationCompleted
            End If
            ' The userState is kept locally by the base class and is not sent to the server.
            Me.InvokeAsync("MergeEmailLists", New Object() {Username, Password, SourceEmailList, DestinationEmailList}, Me.MergeEmailListsOperationCompleted, userState)
        End Sub
        
        Private Sub OnMergeEmailListsOperationCompleted(ByVal arg As Object)
            ' Skips the event when nobody is listening.
            If (Not (Me.MergeEmailListsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion data on to MergeEmailListsCompleted handlers.
                RaiseEvent MergeEmailListsCompleted(Me, New MergeEmailListsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up records by a caller-defined CustomID and returns the answer as an XmlNode
        ''' rather than a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetTransactionalIDsFromCustomID", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionalIDsFromCustomID(ByVal Username As String, ByVal Password As String, ByVal CustomID As String) As System.Xml.XmlNode
            ' Credentials and CustomID fill indexes 0 to 2.
            Dim results() As Object = Me.Invoke("GetTransactionalIDsFromCustomID", New Object() {Username, Password, CustomID})
            ' The XML comes back unparsed, so the caller walks the node itself. A reply with no
            ' return element gives Nothing.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Function BeginGetTransactionalIDsFromCustomID(ByVal Username As String, ByVal Password As String, ByVal CustomID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same request as the blocking call, started without waiting.
            Return Me.BeginInvoke("GetTransactionalIDsFromCustomID", New Object() {Username, Password, CustomID}, callback, asyncState)
        End Function
        
        Public Function EndGetTransactionalIDsFromCustomID(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            ' Returns the XmlNode once the request started by the Begin call completes.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub GetTransactionalIDsFromCustomIDAsync(ByVal Username As String, ByVal Password As String, ByVal CustomID As String)
            ' Forwards with a Nothing userState.
            Me.GetTransactionalIDsFromCustomIDAsync(Username, Password, CustomID, Nothing)
        End Sub
        
        Public Overloads Sub GetTransactionalIDsFromCustomIDAsync(ByVal Username As String, ByVal Password As String, ByVal CustomID As String, ByVal userState As Object)
            ' Lazy creation of the cached completion delegate.
            If (Me.GetTransactionalIDsFromCustomIDOperationCompleted Is Nothing) Then
                Me.GetTransactionalIDsFromCustomIDOperationCompleted = AddressOf Me.OnGetTransactionalIDsFromCustomIDOperationCompleted
            End If
            ' Starts the request, and the result reaches subscribers of
            ' GetTransactionalIDsFromCustomIDCompleted.
            Me.InvokeAsync("GetTransactionalIDsFromCustomID", New Object() {Username, Password, CustomID}, Me.GetTransactionalIDsFromCustomIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionalIDsFromCustomIDOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.GetTransactionalIDsFromCustomIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The XmlNode stays inside the forwarded results array until the EventArgs
                ' extracts it.
                RaiseEvent GetTransactionalIDsFromCustomIDCompleted(Me, New GetTransactionalIDsFromCustomIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here whose first two arguments are not Username and Password. It
        ''' sends personal details plus PrivateLabel and SecretToken as its seven parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/CreateAccount", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateAccount(ByVal FirstName As String, ByVal LastName As String, ByVal Username As String, ByVal EmailAddress As String, ByVal PhoneNumber As String, ByVal PrivateLabel As String, ByVal SecretToken As String) As String
            ' Seven elements in parameter order, with FirstName at index 0 and SecretToken at
            ' index 6, and Username moved to index 2.
            Dim results() As Object = Me.Invoke("CreateAccount", New Object() {FirstName, LastName, Username, EmailAddress, PhoneNumber, PrivateLabel, SecretToken})
            ' Returns the server's string reply unchanged.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginCreateAccount(ByVal FirstName As String, ByVal LastName As String, ByVal Username As String, ByVal EmailAddress As String, ByVal PhoneNumber As String, ByVal PrivateLabel As String, ByVal SecretToken As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order must match CreateAccount's signature, because serialization is positional.
            Return Me.BeginInvoke("CreateAccount", New Object() {FirstName, LastName, Username, EmailAddress, PhoneNumber, PrivateLabel, SecretToken}, callback, asyncState)
        End Function
        
        Public Function EndCreateAccount(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure from the asynchronous request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CreateAccountAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Username As String, ByVal EmailAddress As String, ByVal PhoneNumber As String, ByVal PrivateLabel As String, ByVal SecretToken As String)
            ' Forwards with Nothing, and overlapping stateless calls are refused by the base
            ' class.
            Me.CreateAccountAsync(FirstName, LastName, Username, EmailAddress, PhoneNumber, PrivateLabel, SecretToken, Nothing)
        End Sub
        
        Public Overloads Sub CreateAccountAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Username As String, ByVal EmailAddress As String, ByVal PhoneNumber As String, ByVal PrivateLabel As String, ByVal SecretToken As String, ByVal userState As Object)
            ' The delegate is created once and reused for later CreateAccountAsync calls.
            If (Me.CreateAccountOperationCompleted Is Nothing) Then
                Me.CreateAccountOperationCompleted = AddressOf Me.OnCreateAccountOperationCompleted
            End If
            ' All seven values, including SecretToken, are placed in the SOAP body exactly as
            ' given.
            Me.InvokeAsync("CreateAccount", New Object() {FirstName, LastName, Username, EmailAddress, PhoneNumber, PrivateLabel, SecretToken}, Me.CreateAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateAccountOperationCompleted(ByVal arg As Object)
            ' The reply is discarded when no handler is attached.
            If (Not (Me.CreateAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the reply, the error or the cancel flag through
                ' CreateAccountCompletedEventArgs.
                RaiseEvent CreateAccountCompleted(Me, New CreateAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a profile name together with a connection string and a SQL query as ordinary
        ''' string parameters. Nothing in this method runs the query or opens the connection
        ''' locally.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/CreateLocalDBProfile", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateLocalDBProfile(ByVal Username As String, ByVal Password As String, ByVal ProfileName As String, ByVal ConnectionString As String, ByVal SQLQuery As String) As String
            ' Five arguments at indexes 0 to 4, with ConnectionString at 3 and SQLQuery at 4.
            Dim results() As Object = Me.Invoke("CreateLocalDBProfile", New Object() {Username, Password, ProfileName, ConnectionString, SQLQuery})
            ' Returns the server's string reply unchanged.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginCreateLocalDBProfile(ByVal Username As String, ByVal Password As String, ByVal ProfileName As String, ByVal ConnectionString As String, ByVal SQLQuery As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five-element layout as the blocking call.
            Return Me.BeginInvoke("CreateLocalDBProfile", New Object() {Username, Password, ProfileName, ConnectionString, SQLQuery}, callback, asyncState)
        End Function
        
        Public Function EndCreateLocalDBProfile(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for completion and returns the string result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CreateLocalDBProfileAsync(ByVal Username As String, ByVal Password As String, ByVal ProfileName As String, ByVal ConnectionString As String, ByVal SQLQuery As String)
            ' Forwards with a Nothing state object.
            Me.CreateLocalDBProfileAsync(Username, Password, ProfileName, ConnectionString, SQLQuery, Nothing)
        End Sub
        
        Public Overloads Sub CreateLocalDBProfileAsync(ByVal Username As String, ByVal Password As String, ByVal ProfileName As String, ByVal ConnectionString As String, ByVal SQLQuery As String, ByVal userState As Object)
            ' Creates the cached completion delegate on first use.
            If (Me.CreateLocalDBProfileOperationCompleted Is Nothing) Then
                Me.CreateLocalDBProfileOperationCompleted = AddressOf Me.OnCreateLocalDBProfileOperationCompleted
            End If
            ' Completion is routed through OnCreateLocalDBProfileOperationCompleted on the
            ' captured context.
            Me.InvokeAsync("CreateLocalDBProfile", New Object() {Username, Password, ProfileName, ConnectionString, SQLQuery}, Me.CreateLocalDBProfileOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateLocalDBProfileOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler exists.
            If (Not (Me.CreateLocalDBProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data for CreateLocalDBProfileCompleted subscribers.
                RaiseEvent CreateLocalDBProfileCompleted(Me, New CreateLocalDBProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one email address with the credentials and returns the server's string reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddUnsubscribe", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddUnsubscribe(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String) As String
            ' Three elements in parameter order.
            Dim results() As Object = Me.Invoke("AddUnsubscribe", New Object() {Username, Password, EmailAddress})
            ' A non-exception reply only means the server answered. Its meaning is carried in the
            ' returned text.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginAddUnsubscribe(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking.
            Return Me.BeginInvoke("AddUnsubscribe", New Object() {Username, Password, EmailAddress}, callback, asyncState)
        End Function
        
        Public Function EndAddUnsubscribe(ByVal asyncResult As System.IAsyncResult) As String
            ' Collects the result or rethrows the failure of the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddUnsubscribeAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String)
            ' Forwards with Nothing as userState.
            Me.AddUnsubscribeAsync(Username, Password, EmailAddress, Nothing)
        End Sub
        
        Public Overloads Sub AddUnsubscribeAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal userState As Object)
            ' The delegate is cached so repeated calls share one handler.
            If (Me.AddUnsubscribeOperationCompleted Is Nothing) Then
                Me.AddUnsubscribeOperationCompleted = AddressOf Me.OnAddUnsubscribeOperationCompleted
            End If
            ' Returns at once, and the result arrives through AddUnsubscribeCompleted.
            Me.InvokeAsync("AddUnsubscribe", New Object() {Username, Password, EmailAddress}, Me.AddUnsubscribeOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddUnsubscribeOperationCompleted(ByVal arg As Object)
            ' The reply is dropped when no handler is attached.
            If (Not (Me.AddUnsubscribeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the reply, error, cancel flag and userState to subscribers.
                RaiseEvent AddUnsubscribeCompleted(Me, New AddUnsubscribeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters as AddUnsubscribe, but it targets a different remote action through its
        ''' own SOAPAction and method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/CheckUnsubscribe", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckUnsubscribe(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String) As String
            ' The name string here and in the Begin and Async forms selects this method's
            ' attribute, so it must be updated along with any rename.
            Dim results() As Object = Me.Invoke("CheckUnsubscribe", New Object() {Username, Password, EmailAddress})
            ' The answer is a string, and reading it as a yes or no is left to the caller.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginCheckUnsubscribe(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three-element array as the blocking call.
            Return Me.BeginInvoke("CheckUnsubscribe", New Object() {Username, Password, EmailAddress}, callback, asyncState)
        End Function
        
        Public Function EndCheckUnsubscribe(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for completion and rethrows any request failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CheckUnsubscribeAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String)
            ' Forwards with a Nothing state object.
            Me.CheckUnsubscribeAsync(Username, Password, EmailAddress, Nothing)
        End Sub
        
        Public Overloads Sub CheckUnsubscribeAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal userState As Object)
            ' Creates the completion delegate on first use only.
            If (Me.CheckUnsubscribeOperationCompleted Is Nothing) Then
                Me.CheckUnsubscribeOperationCompleted = AddressOf Me.OnCheckUnsubscribeOperationCompleted
            End If
            ' Starts the request and returns immediately.
            Me.InvokeAsync("CheckUnsubscribe", New Object() {Username, Password, EmailAddress}, Me.CheckUnsubscribeOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckUnsubscribeOperationCompleted(ByVal arg As Object)
            ' Skips building the EventArgs when no handler is attached.
            If (Not (Me.CheckUnsubscribeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards completion data to CheckUnsubscribeCompleted handlers, which should
                ' check Error and Cancelled before reading the result.
                RaiseEvent CheckUnsubscribeCompleted(Me, New CheckUnsubscribeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
