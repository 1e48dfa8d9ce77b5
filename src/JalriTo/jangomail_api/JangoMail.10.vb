' Wraps several remote SOAP operations of the web service at api.jangomail.com as methods on a
' client proxy: asset upload and transactional e-mail reports that come back as a delimited
' string, a DataSet or an XmlNode. Each operation is offered in up to four styles. A blocking call
' goes through Invoke. A Begin/End pair uses the IAsyncResult pattern. An event-based Async call
' goes through InvokeAsync. A private handler turns InvokeAsync's completion into a typed event.
' The Async style keeps one completion delegate per operation in an instance field, created on
' first use, and any Begin call must be finished by passing its IAsyncResult to the matching End
' method.
Option Strict On
Option Explicit On


Namespace jangomail_api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion handler for the UploadAttachment event-based call; InvokeAsync runs it
        ''' through the SendOrPostCallback delegate when the request finishes, successfully or not.
        ''' </summary>
        Private Sub OnUploadAttachmentOperationCompleted(ByVal arg As Object)
            ' UploadAttachmentCompletedEvent is the hidden backing field Visual Basic creates for
            ' the UploadAttachmentCompleted event; it is Nothing while no handler is attached, so
            ' no event-args object is built when nobody is listening.
            If (Not (Me.UploadAttachmentCompletedEvent) Is Nothing) Then
                ' The argument is typed Object to fit SendOrPostCallback, but InvokeAsync always
                ' supplies an InvokeCompletedEventArgs, so the narrowing cast required by Option
                ' Strict holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' args, so a handler sees a failure through Error rather than as a thrown
                ' exception, and UserState tells concurrent calls apart.
                RaiseEvent UploadAttachmentCompleted(Me, New UploadAttachmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the SOAPAction header carries the first URI, and the
        ''' parameters are serialized as child elements of an UploadAsset element in the request
        ''' namespace, in declaration order and named after the parameters, so renaming a parameter
        ''' changes the wire format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/UploadAsset", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadAsset(ByVal Username As String, ByVal Password As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal AttachmentData() As Byte, ByVal FileName As String, ByVal OverwriteExistingFile As Boolean) As String
            ' Invoke finds this method by the name string, reads its SOAP attributes and maps the
            ' object array onto its parameters by position, so the string must match the method
            ' name and the array must follow the signature order. For example, five arguments
            ' become five wrapped elements, and the byte array is sent as base64 text because of
            ' the XmlElement DataType.
            Dim results() As Object = Me.Invoke("UploadAsset", New Object() {Username, Password, AttachmentData, FileName, OverwriteExistingFile})
            ' results(0) holds the deserialized return value; a SOAP fault makes Invoke throw
            ' before this line, and a missing return element gives Nothing, which CType passes
            ' through as a Nothing string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same UploadAsset request without blocking; callback runs on completion and
        ''' asyncState comes back as IAsyncResult.AsyncState. The caller must later pass the
        ''' returned IAsyncResult to EndUploadAsset to get the result or the exception.
        ''' </summary>
        Public Function BeginUploadAsset(ByVal Username As String, ByVal Password As String, ByVal AttachmentData() As Byte, ByVal FileName As String, ByVal OverwriteExistingFile As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name and argument order must match UploadAsset exactly, because BeginInvoke
            ' reads the SOAP mapping from that synchronous method's attributes, not from this one.
            Return Me.BeginInvoke("UploadAsset", New Object() {Username, Password, AttachmentData, FileName, OverwriteExistingFile}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if the request is still running, then returns its string result; a fault or
        ''' transport error raised during the call is thrown from here rather than from
        ''' BeginUploadAsset.
        ''' </summary>
        Public Function EndUploadAsset(ByVal asyncResult As System.IAsyncResult) As String
            ' The IAsyncResult must be the one returned by BeginUploadAsset on this same proxy
            ' instance; passing one from another operation gives a result array of a different
            ' shape.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Event-based form without caller state; the result arrives only through
        ''' UploadAssetCompleted, so a handler must be attached before the call.
        ''' </summary>
        Public Overloads Sub UploadAssetAsync(ByVal Username As String, ByVal Password As String, ByVal AttachmentData() As Byte, ByVal FileName As String, ByVal OverwriteExistingFile As Boolean)
            ' Passes Nothing as userState, which leaves the handler unable to tell this call apart
            ' from other UploadAsset calls running at the same time on this proxy.
            Me.UploadAssetAsync(Username, Password, AttachmentData, FileName, OverwriteExistingFile, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately; completion is reported through OnUploadAssetOperationCompleted,
        ''' which InvokeAsync posts to the synchronization context that was current when this method
        ''' was called, such as the UI thread in a forms application.
        ''' </summary>
        Public Overloads Sub UploadAssetAsync(ByVal Username As String, ByVal Password As String, ByVal AttachmentData() As Byte, ByVal FileName As String, ByVal OverwriteExistingFile As Boolean, ByVal userState As Object)
            ' The delegate is created once and kept in the field, so later calls reuse the same
            ' instance instead of allocating a new delegate each time.
            If (Me.UploadAssetOperationCompleted Is Nothing) Then
                Me.UploadAssetOperationCompleted = AddressOf Me.OnUploadAssetOperationCompleted
            End If
            ' The same name string and positional array as the synchronous call; userState travels
            ' with the request and comes back unchanged in the completed event arguments.
            Me.InvokeAsync("UploadAsset", New Object() {Username, Password, AttachmentData, FileName, OverwriteExistingFile}, Me.UploadAssetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges InvokeAsync's untyped completion to the UploadAssetCompleted event; it follows
        ''' the same check-cast-raise steps as the UploadAttachment handler above.
        ''' </summary>
        Private Sub OnUploadAssetOperationCompleted(ByVal arg As Object)
            If (Not (Me.UploadAssetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw Results array; the string result is read from it
                ' there, so nothing is cast here and a failed call still raises the event with
                ' Error set.
                RaiseEvent UploadAssetCompleted(Me, New UploadAssetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding as UploadAsset, under a different SOAPAction; this is the
        ''' string-returning form of the single transactional e-mail statistics report.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetSingleEmailStats_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetSingleEmailStats_String(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' TransactionalID is an Integer and is sent as a numeric element, while ColDelimiter
            ' and TextQualifier go out as plain strings with no local check. An empty delimiter is
            ' therefore sent as an empty element, and what the service does with it is decided
            ' remotely.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetSingleEmailStats_String", New Object() {Username, Password, TransactionalID, ColDelimiter, TextQualifier})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the string statistics request; it must be completed with
        ''' EndReports_Transactional_GetSingleEmailStats_String using the returned IAsyncResult.
        ''' </summary>
        Public Function BeginReports_Transactional_GetSingleEmailStats_String(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_Transactional_GetSingleEmailStats_String", New Object() {Username, Password, TransactionalID, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the response arrives if it has not yet, then returns the string from the
        ''' first result slot; errors from the request surface here.
        ''' </summary>
        Public Function EndReports_Transactional_GetSingleEmailStats_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with a Nothing userState; the outcome is delivered
        ''' only through Reports_Transactional_GetSingleEmailStats_StringCompleted.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetSingleEmailStats_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_Transactional_GetSingleEmailStats_StringAsync(Username, Password, TransactionalID, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is filled lazily and reused, and InvokeAsync returns at once; the
        ''' completion handler later raises the typed event on the captured synchronization context.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetSingleEmailStats_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_Transactional_GetSingleEmailStats_StringOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetSingleEmailStats_StringOperationCompleted = AddressOf Me.OnReports_Transactional_GetSingleEmailStats_StringOperationCompleted
            End If
            ' The array order, Username, Password, TransactionalID, ColDelimiter, TextQualifier,
            ' must match the synchronous method's parameter list, because InvokeAsync maps the
            ' values by position.
            Me.InvokeAsync("Reports_Transactional_GetSingleEmailStats_String", New Object() {Username, Password, TransactionalID, ColDelimiter, TextQualifier}, Me.Reports_Transactional_GetSingleEmailStats_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Reports_Transactional_GetSingleEmailStats_StringCompleted only when a handler is
        ''' attached, forwarding the error, cancellation flag and caller state unchanged.
        ''' </summary>
        Private Sub OnReports_Transactional_GetSingleEmailStats_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_Transactional_GetSingleEmailStats_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_Transactional_GetSingleEmailStats_StringCompleted(Me, New Reports_Transactional_GetSingleEmailStats_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataSet-returning variant of the single e-mail statistics report; it takes only the
        ''' credentials and the ID, since the table structure replaces the delimiter and qualifier
        ''' arguments of the string form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetSingleEmailStats_Dataset", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetSingleEmailStats_Dataset(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetSingleEmailStats_Dataset", New Object() {Username, Password, TransactionalID})
            ' The response element is deserialized into a DataSet before the cast; an empty or
            ' missing response returns Nothing, so callers should check for it before reading
            ' Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the DataSet statistics call; the three-value array must stay in step with
        ''' the synchronous signature.
        ''' </summary>
        Public Function BeginReports_Transactional_GetSingleEmailStats_Dataset(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_Transactional_GetSingleEmailStats_Dataset", New Object() {Username, Password, TransactionalID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the DataSet request started by the matching Begin method and rethrows any
        ''' failure that occurred while it ran.
        ''' </summary>
        Public Function EndReports_Transactional_GetSingleEmailStats_Dataset(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState; use the other overload to correlate overlapping
        ''' requests.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetSingleEmailStats_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer)
            Me.Reports_Transactional_GetSingleEmailStats_DatasetAsync(Username, Password, TransactionalID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each report variant keeps its own delegate field and completion handler, so completions
        ''' of different operations never share an event.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetSingleEmailStats_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer, ByVal userState As Object)
            If (Me.Reports_Transactional_GetSingleEmailStats_DatasetOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetSingleEmailStats_DatasetOperationCompleted = AddressOf Me.OnReports_Transactional_GetSingleEmailStats_DatasetOperationCompleted
            End If
            Me.InvokeAsync("Reports_Transactional_GetSingleEmailStats_Dataset", New Object() {Username, Password, TransactionalID}, Me.Reports_Transactional_GetSingleEmailStats_DatasetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The cast and the event-args construction happen only when the DatasetCompleted event has
        ''' at least one subscriber.
        ''' </summary>
        Private Sub OnReports_Transactional_GetSingleEmailStats_DatasetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_Transactional_GetSingleEmailStats_DatasetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_Transactional_GetSingleEmailStats_DatasetCompleted(Me, New Reports_Transactional_GetSingleEmailStats_DatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XmlNode-returning variant; with literal encoding the response content is handed back as
        ''' a raw XML node instead of being mapped to a typed object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetSingleEmailStats_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetSingleEmailStats_XML(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetSingleEmailStats_XML", New Object() {Username, Password, TransactionalID})
            ' The cast yields the XML node holding the report content; the caller navigates it,
            ' and an absent element gives Nothing.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Starts the XML statistics request asynchronously; callback and asyncState are passed
        ''' straight to BeginInvoke.
        ''' </summary>
        Public Function BeginReports_Transactional_GetSingleEmailStats_XML(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_Transactional_GetSingleEmailStats_XML", New Object() {Username, Password, TransactionalID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the XmlNode from the first result slot once the request has finished, blocking
        ''' until then if needed.
        ''' </summary>
        Public Function EndReports_Transactional_GetSingleEmailStats_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub Reports_Transactional_GetSingleEmailStats_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer)
            Me.Reports_Transactional_GetSingleEmailStats_XMLAsync(Username, Password, TransactionalID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods; the XMLCompleted event carries the
        ''' result back to the caller.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetSingleEmailStats_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer, ByVal userState As Object)
            If (Me.Reports_Transactional_GetSingleEmailStats_XMLOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetSingleEmailStats_XMLOperationCompleted = AddressOf Me.OnReports_Transactional_GetSingleEmailStats_XMLOperationCompleted
            End If
            Me.InvokeAsync("Reports_Transactional_GetSingleEmailStats_XML", New Object() {Username, Password, TransactionalID}, Me.Reports_Transactional_GetSingleEmailStats_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the raw completion data in
        ''' Reports_Transactional_GetSingleEmailStats_XMLCompletedEventArgs and raises the event
        ''' only when someone is subscribed.
        ''' </summary>
        Private Sub OnReports_Transactional_GetSingleEmailStats_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_Transactional_GetSingleEmailStats_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_Transactional_GetSingleEmailStats_XMLCompleted(Me, New Reports_Transactional_GetSingleEmailStats_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Opens report for a transactional group in DataSet form. SortBy, SortOrder, BeginDate and
        ''' EndDate are all strings, so dates and sort keys are passed as written, with no parsing
        ''' or range check on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetOpens_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetOpens_DataSet(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Data.DataSet
            ' Seven values in signature order; TransactionalGroupID is the only non-string
            ' argument. Swapping BeginDate and EndDate in this array would send each value under
            ' the other element name.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetOpens_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult form of the opens DataSet report; the trailing callback and asyncState
        ''' are not part of the SOAP message.
        ''' </summary>
        Public Function BeginReports_Transactional_GetOpens_DataSet(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_Transactional_GetOpens_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, callback, asyncState)
        End Function
        
        Public Function EndReports_Transactional_GetOpens_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the eight-argument overload with Nothing as caller state.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetOpens_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String)
            Me.Reports_Transactional_GetOpens_DataSetAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the completion delegate on first use, then queues the request; the result comes
        ''' back through Reports_Transactional_GetOpens_DataSetCompleted.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetOpens_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.Reports_Transactional_GetOpens_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetOpens_DataSetOperationCompleted = AddressOf Me.OnReports_Transactional_GetOpens_DataSetOperationCompleted
            End If
            Me.InvokeAsync("Reports_Transactional_GetOpens_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, Me.Reports_Transactional_GetOpens_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for the opens DataSet call, with the same subscriber check as the
        ''' other handlers.
        ''' </summary>
        Private Sub OnReports_Transactional_GetOpens_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_Transactional_GetOpens_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_Transactional_GetOpens_DataSetCompleted(Me, New Reports_Transactional_GetOpens_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML form of the opens report, taking the same seven arguments as the DataSet form but
        ''' under a different SOAPAction and returning a raw XML node.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetOpens_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetOpens_XML(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetOpens_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Begin half of the opens XML report; it must be finished with
        ''' EndReports_Transactional_GetOpens_XML.
        ''' </summary>
        Public Function BeginReports_Transactional_GetOpens_XML(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_Transactional_GetOpens_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, callback, asyncState)
        End Function
        
        Public Function EndReports_Transactional_GetOpens_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState to the overload that does the work.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetOpens_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String)
            Me.Reports_Transactional_GetOpens_XMLAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is created lazily and reused; InvokeAsync sends the seven positional values
        ''' and reports through the XMLCompleted event.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetOpens_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.Reports_Transactional_GetOpens_XMLOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetOpens_XMLOperationCompleted = AddressOf Me.OnReports_Transactional_GetOpens_XMLOperationCompleted
            End If
            Me.InvokeAsync("Reports_Transactional_GetOpens_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, Me.Reports_Transactional_GetOpens_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Reports_Transactional_GetOpens_XMLCompleted with the untouched results, error,
        ''' cancellation flag and user state.
        ''' </summary>
        Private Sub OnReports_Transactional_GetOpens_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_Transactional_GetOpens_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_Transactional_GetOpens_XMLCompleted(Me, New Reports_Transactional_GetOpens_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delimited-string form of the opens report. It adds RowDelimiter, ColDelimiter and
        ''' TextQualifier to the seven filter arguments, and all three are sent verbatim for the
        ''' service to use when building the text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetOpens_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetOpens_String(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Ten values in declaration order; the three formatting strings come last, so
            ' inserting a new parameter anywhere but the end means updating every array for this
            ' operation, here and in its Begin and Async forms.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetOpens_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the ten-argument opens string report; callback and asyncState
        ''' follow the SOAP arguments.
        ''' </summary>
        Public Function BeginReports_Transactional_GetOpens_String(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_Transactional_GetOpens_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the delimited text once the request finishes; a fault raised during the call is
        ''' thrown here.
        ''' </summary>
        Public Function EndReports_Transactional_GetOpens_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload passing Nothing for userState; results arrive only through the
        ''' StringCompleted event.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetOpens_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_Transactional_GetOpens_StringAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other event-based calls: a lazily cached delegate, a positional
        ''' argument array and caller state carried through to the completion event.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetOpens_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_Transactional_GetOpens_StringOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetOpens_StringOperationCompleted = AddressOf Me.OnReports_Transactional_GetOpens_StringOperationCompleted
            End If
            Me.InvokeAsync("Reports_Transactional_GetOpens_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_Transactional_GetOpens_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the generic completion into
        ''' Reports_Transactional_GetOpens_StringCompletedEventArgs when a handler is attached.
        ''' </summary>
        Private Sub OnReports_Transactional_GetOpens_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_Transactional_GetOpens_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_Transactional_GetOpens_StringCompleted(Me, New Reports_Transactional_GetOpens_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Clicks report in DataSet form; it takes the same group ID, sort and date-range strings
        ''' as the opens report but uses its own SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetClicks_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetClicks_DataSet(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetClicks_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the clicks DataSet report; the array order matches the synchronous method.
        ''' </summary>
        Public Function BeginReports_Transactional_GetClicks_DataSet(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_Transactional_GetClicks_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, callback, asyncState)
        End Function
        
        Public Function EndReports_Transactional_GetClicks_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Reports_Transactional_GetClicks_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String)
            Me.Reports_Transactional_GetClicks_DataSetAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the clicks DataSet request with a reused completion delegate; the outcome comes
        ''' through Reports_Transactional_GetClicks_DataSetCompleted.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetClicks_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.Reports_Transactional_GetClicks_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetClicks_DataSetOperationCompleted = AddressOf Me.OnReports_Transactional_GetClicks_DataSetOperationCompleted
            End If
            Me.InvokeAsync("Reports_Transactional_GetClicks_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, Me.Reports_Transactional_GetClicks_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the clicks DataSet completion event only for attached handlers, forwarding any
        ''' error instead of throwing it.
        ''' </summary>
        Private Sub OnReports_Transactional_GetClicks_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_Transactional_GetClicks_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_Transactional_GetClicks_DataSetCompleted(Me, New Reports_Transactional_GetClicks_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML form of the clicks report, returning the response content as an XmlNode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetClicks_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetClicks_XML(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetClicks_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Starts the clicks XML request asynchronously; finish it with
        ''' EndReports_Transactional_GetClicks_XML and the same IAsyncResult.
        ''' </summary>
        Public Function BeginReports_Transactional_GetClicks_XML(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_Transactional_GetClicks_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, callback, asyncState)
        End Function
        
        Public Function EndReports_Transactional_GetClicks_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as caller state to the full Async overload.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetClicks_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String)
            Me.Reports_Transactional_GetClicks_XMLAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the clicks XML completion delegate on first use and sends the seven positional
        ''' values through InvokeAsync.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetClicks_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.Reports_Transactional_GetClicks_XMLOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetClicks_XMLOperationCompleted = AddressOf Me.OnReports_Transactional_GetClicks_XMLOperationCompleted
            End If
            Me.InvokeAsync("Reports_Transactional_GetClicks_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, Me.Reports_Transactional_GetClicks_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for the clicks XML call; the cast is safe because InvokeAsync always
        ''' passes InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnReports_Transactional_GetClicks_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_Transactional_GetClicks_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_Transactional_GetClicks_XMLCompleted(Me, New Reports_Transactional_GetClicks_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delimited-string form of the clicks report, carrying the same ten arguments as the opens
        ''' string report.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetClicks_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetClicks_String(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Ten values in declaration order; Invoke maps them by position onto this method's
            ' parameters, found through the name string.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetClicks_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier})
            ' Returns the delimited report text, or Nothing if the response holds no return
            ' element.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
