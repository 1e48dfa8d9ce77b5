' Wraps remote SOAP operations as typed methods on a SoapHttpClientProtocol client, and offers
' each operation in three calling styles: a blocking call, a Begin/End pair and an event-based
' Async call. The blocking and Begin forms pack the arguments into an object array in parameter
' order and hand it, with the operation name, to the base class. The base class builds the request
' from the SoapDocumentMethod attribute on the method of that name. The blocking and End forms
' cast the first element of the reply array to the declared return type. The event-based form
' lazily stores one completion delegate per operation in an instance field and passes it to
' InvokeAsync; that delegate's handler turns the base class's InvokeCompletedEventArgs into the
' operation's own completed-event arguments. No reply is parsed or checked here, and dates,
' delimiters and address lists travel as plain strings.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jangomail_api

    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Event-based entry point: it returns at once, and the outcome arrives later through the
        ''' Reports_GetMassEmailInformation_String2Completed event rather than as a return value.
        ''' userState travels untouched into the event arguments, so a handler can tell overlapping
        ''' calls apart. The base class's CancelAsync takes the same object to cancel a call that is
        ''' still pending.
        ''' </summary>
        Public Overloads Sub Reports_GetMassEmailInformation_String2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and kept in this
            ' field, so later calls reuse the same instance. Nothing here only means no call of
            ' this kind has been made yet on this client.
            If (Me.Reports_GetMassEmailInformation_String2OperationCompleted Is Nothing) Then
                Me.Reports_GetMassEmailInformation_String2OperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_String2OperationCompleted
            End If
            ' The nine arguments are sent by position, so their order must match the parameter
            ' list of the SOAP method with the same name. For example, index 6 carries
            ' RowDelimiter and index 8 carries TextQualifier. InvokeAsync runs the request in the
            ' background and calls the completion delegate when it finishes.
            Me.InvokeAsync("Reports_GetMassEmailInformation_String2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetMassEmailInformation_String2OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion callback handed to InvokeAsync. The base class raises it through the
        ''' synchronization context that was current when the call started, so in a UI application
        ''' the handlers run on the thread that made the call.
        ''' </summary>
        Private Sub OnReports_GetMassEmailInformation_String2OperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field is the backing field VB generates for the event. When no
            ' handler is attached, the result, any error and the cancel flag are dropped without
            ' notice.
            If (Not (Me.Reports_GetMassEmailInformation_String2CompletedEvent) Is Nothing) Then
                ' The callback receives its data typed as Object; this cast recovers the Results
                ' array, Error, Cancelled flag and UserState that the base class filled in.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on; the typed event arguments, not this
                ' method, pick out the return value. A failed request arrives here as an exception
                ' object in Error rather than being thrown.
                RaiseEvent Reports_GetMassEmailInformation_String2Completed(Me, New Reports_GetMassEmailInformation_String2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The attribute sets the SOAPAction value and the request and response namespaces. Literal
        ''' use with Wrapped style places the parameters inside an element named after the
        ''' operation, each as a child element named after the VB parameter, so renaming a parameter
        ''' changes the XML sent on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesAll_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetUnsubscribesAll_DataSet(ByVal Username As String, ByVal Password As String) As System.Data.DataSet
            ' Blocks the calling thread until the reply arrives. The string must equal this
            ' method's name, because the base class uses it to find the attribute above. A SOAP
            ' fault or a transport failure surfaces here as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesAll_DataSet", New Object() {Username, Password})
            ' Element 0 of the reply array holds the return value. CType yields Nothing if that
            ' element is Nothing, and throws InvalidCastException if it holds an object that is
            ' not a DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Starts the same request without blocking and returns an IAsyncResult. The callback runs
        ''' when the reply is ready, and asyncState is exposed on the IAsyncResult. The name string
        ''' links this call to the attribute on Reports_GetUnsubscribesAll_DataSet.
        ''' </summary>
        Public Function BeginReports_GetUnsubscribesAll_DataSet(ByVal Username As String, ByVal Password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetUnsubscribesAll_DataSet", New Object() {Username, Password}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin call. EndInvoke waits if the reply
        ''' has not arrived yet and rethrows any failure of the request.
        ''' </summary>
        Public Function EndReports_GetUnsubscribesAll_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so completions started from it
        ''' reach the handler with no state to tell them apart.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_DataSetAsync(ByVal Username As String, ByVal Password As String)
            Me.Reports_GetUnsubscribesAll_DataSetAsync(Username, Password, Nothing)
        End Sub

        ''' <summary>
        ''' Only the credentials are sent. The DataSet comes back later through
        ''' Reports_GetUnsubscribesAll_DataSetCompleted and not from this call.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            If (Me.Reports_GetUnsubscribesAll_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetUnsubscribesAll_DataSetOperationCompleted = AddressOf Me.OnReports_GetUnsubscribesAll_DataSetOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetUnsubscribesAll_DataSet", New Object() {Username, Password}, Me.Reports_GetUnsubscribesAll_DataSetOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Converts the base class's completion data into
        ''' Reports_GetUnsubscribesAll_DataSetCompletedEventArgs. Failures are not thrown on this
        ''' path, so handlers receive Error and Cancelled alongside the results and need to look at
        ''' them.
        ''' </summary>
        Private Sub OnReports_GetUnsubscribesAll_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetUnsubscribesAll_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetUnsubscribesAll_DataSetCompleted(Me, New Reports_GetUnsubscribesAll_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String form of the unsubscribes report. The three formatting strings are passed through
        ''' unchanged, so the service, not this client, decides the layout of the returned text. A
        ''' caller that splits the reply must use the same RowDelimiter and ColDelimiter it sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesAll_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetUnsubscribesAll_String(ByVal Username As String, ByVal Password As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' The array order is Username, Password, RowDelimiter, ColDelimiter, TextQualifier at
            ' indexes 0 to 4, mirroring the parameter list. Swapping two entries would send each
            ' value under the other's element name.
            Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesAll_String", New Object() {Username, Password, RowDelimiter, ColDelimiter, TextQualifier})
            ' If element 0 is Nothing, CType returns Nothing rather than an empty string, so
            ' callers should check for it before splitting.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Takes the same five strings plus callback and asyncState. The array built here must stay
        ''' in step with the one in the blocking method, or the two forms would send different
        ''' requests.
        ''' </summary>
        Public Function BeginReports_GetUnsubscribesAll_String(ByVal Username As String, ByVal Password As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetUnsubscribesAll_String", New Object() {Username, Password, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the same text the blocking call would, waiting for completion first if it is
        ''' still running.
        ''' </summary>
        Public Function EndReports_GetUnsubscribesAll_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Passes Nothing for userState and forwards the five strings unchanged.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_StringAsync(ByVal Username As String, ByVal Password As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetUnsubscribesAll_StringAsync(Username, Password, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub

        ''' <summary>
        ''' Binds the completion delegate on first use, then queues the request. The call returns
        ''' before any network work is done, so errors appear only in the completed event.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_StringAsync(ByVal Username As String, ByVal Password As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetUnsubscribesAll_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetUnsubscribesAll_StringOperationCompleted = AddressOf Me.OnReports_GetUnsubscribesAll_StringOperationCompleted
            End If
            ' As an example, a comma-separated reply might be requested with a line break as
            ' RowDelimiter, a comma as ColDelimiter and a double quote as TextQualifier. This code
            ' neither checks nor escapes those values.
            Me.InvokeAsync("Reports_GetUnsubscribesAll_String", New Object() {Username, Password, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetUnsubscribesAll_StringOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises Reports_GetUnsubscribesAll_StringCompleted only when a handler is attached; the
        ''' result array is wrapped here, not unpacked.
        ''' </summary>
        Private Sub OnReports_GetUnsubscribesAll_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetUnsubscribesAll_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetUnsubscribesAll_StringCompleted(Me, New Reports_GetUnsubscribesAll_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' XML form of the report. The reply element is deserialized as a raw XmlNode, so the
        ''' caller walks the XML itself, and nothing here checks its structure.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesAll_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetUnsubscribesAll_XML(ByVal Username As String, ByVal Password As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesAll_XML", New Object() {Username, Password})
            ' CType only changes the static type of the reference. The node belongs to the
            ' document built for this reply, so to insert it into another XmlDocument the caller
            ' must import it first.
            Return CType(results(0), System.Xml.XmlNode)
        End Function

        ''' <summary>
        ''' Non-blocking start of the XML report; pair it with EndReports_GetUnsubscribesAll_XML.
        ''' </summary>
        Public Function BeginReports_GetUnsubscribesAll_XML(ByVal Username As String, ByVal Password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetUnsubscribesAll_XML", New Object() {Username, Password}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits if needed, then casts element 0 to XmlNode. Request failures are thrown from here,
        ''' not from the Begin call.
        ''' </summary>
        Public Function EndReports_GetUnsubscribesAll_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Xml.XmlNode)
        End Function

        ''' <summary>
        ''' Overload without userState; it delegates to the three-argument form below.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_XMLAsync(ByVal Username As String, ByVal Password As String)
            Me.Reports_GetUnsubscribesAll_XMLAsync(Username, Password, Nothing)
        End Sub

        ''' <summary>
        ''' Completion is reported through Reports_GetUnsubscribesAll_XMLCompleted. The delegate
        ''' field used here is separate from the ones for the DataSet and String forms, so each
        ''' report form has its own callback.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            If (Me.Reports_GetUnsubscribesAll_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetUnsubscribesAll_XMLOperationCompleted = AddressOf Me.OnReports_GetUnsubscribesAll_XMLOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetUnsubscribesAll_XML", New Object() {Username, Password}, Me.Reports_GetUnsubscribesAll_XMLOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Same conversion as the other handlers, producing
        ''' Reports_GetUnsubscribesAll_XMLCompletedEventArgs from the untyped completion data.
        ''' </summary>
        Private Sub OnReports_GetUnsubscribesAll_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetUnsubscribesAll_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetUnsubscribesAll_XMLCompleted(Me, New Reports_GetUnsubscribesAll_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Date-bounded form of the DataSet report. BeginDate and EndDate are plain strings sent
        ''' without parsing, so their format must be one the service accepts, and only the service
        ''' can reject a bad value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesAll_DataSet2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetUnsubscribesAll_DataSet2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Data.DataSet
            ' Four positional arguments, with BeginDate at index 2 and EndDate at index 3.
            ' Swapping them in the array would swap the range bounds sent on the wire.
            Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesAll_DataSet2", New Object() {Username, Password, BeginDate, EndDate})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin form of the date-bounded DataSet report; its argument array must match the one in
        ''' the blocking method.
        ''' </summary>
        Public Function BeginReports_GetUnsubscribesAll_DataSet2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetUnsubscribesAll_DataSet2", New Object() {Username, Password, BeginDate, EndDate}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Casts element 0 to DataSet after the request completes; it gives Nothing if the reply
        ''' carried no value.
        ''' </summary>
        Public Function EndReports_GetUnsubscribesAll_DataSet2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState and forwards the date strings as given.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String)
            Me.Reports_GetUnsubscribesAll_DataSet2Async(Username, Password, BeginDate, EndDate, Nothing)
        End Sub

        ''' <summary>
        ''' Lazily creates the completion delegate for this operation, then starts the request with
        ''' the four strings in parameter order.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.Reports_GetUnsubscribesAll_DataSet2OperationCompleted Is Nothing) Then
                Me.Reports_GetUnsubscribesAll_DataSet2OperationCompleted = AddressOf Me.OnReports_GetUnsubscribesAll_DataSet2OperationCompleted
            End If
            Me.InvokeAsync("Reports_GetUnsubscribesAll_DataSet2", New Object() {Username, Password, BeginDate, EndDate}, Me.Reports_GetUnsubscribesAll_DataSet2OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Forwards the completion data to Reports_GetUnsubscribesAll_DataSet2Completed only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnReports_GetUnsubscribesAll_DataSet2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetUnsubscribesAll_DataSet2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetUnsubscribesAll_DataSet2Completed(Me, New Reports_GetUnsubscribesAll_DataSet2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Combines the date range with the text-formatting options; all seven arguments are
        ''' strings and none is checked here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesAll_String2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetUnsubscribesAll_String2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Positional mapping: index 0 Username, 1 Password, 2 BeginDate, 3 EndDate, 4
            ' RowDelimiter, 5 ColDelimiter, 6 TextQualifier.
            Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesAll_String2", New Object() {Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' The array here must keep the seven-argument order used by the blocking call above.
        ''' </summary>
        Public Function BeginReports_GetUnsubscribesAll_String2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetUnsubscribesAll_String2", New Object() {Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the formatted text; if element 0 is Nothing, the result is Nothing rather than
        ''' an empty string.
        ''' </summary>
        Public Function EndReports_GetUnsubscribesAll_String2(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Adds Nothing as userState and forwards the seven strings unchanged.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_String2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetUnsubscribesAll_String2Async(Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub

        ''' <summary>
        ''' The delegate stored here is reused by every later call of this operation on the same
        ''' client instance.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_String2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetUnsubscribesAll_String2OperationCompleted Is Nothing) Then
                Me.Reports_GetUnsubscribesAll_String2OperationCompleted = AddressOf Me.OnReports_GetUnsubscribesAll_String2OperationCompleted
            End If
            Me.InvokeAsync("Reports_GetUnsubscribesAll_String2", New Object() {Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetUnsubscribesAll_String2OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Wraps the results for Reports_GetUnsubscribesAll_String2Completed; a failure shows up in
        ''' Error, not as a thrown exception.
        ''' </summary>
        Private Sub OnReports_GetUnsubscribesAll_String2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetUnsubscribesAll_String2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetUnsubscribesAll_String2Completed(Me, New Reports_GetUnsubscribesAll_String2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Date-bounded XML form of the report, returning the reply element as an XmlNode without
        ''' inspecting it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesAll_XML2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetUnsubscribesAll_XML2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Xml.XmlNode
            ' Same four-argument order as the DataSet2 form: credentials first, then BeginDate and
            ' EndDate.
            Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesAll_XML2", New Object() {Username, Password, BeginDate, EndDate})
            Return CType(results(0), System.Xml.XmlNode)
        End Function

        ''' <summary>
        ''' Non-blocking start; the XmlNode is obtained later from
        ''' EndReports_GetUnsubscribesAll_XML2.
        ''' </summary>
        Public Function BeginReports_GetUnsubscribesAll_XML2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetUnsubscribesAll_XML2", New Object() {Username, Password, BeginDate, EndDate}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Rethrows any request failure, otherwise casts element 0 to XmlNode.
        ''' </summary>
        Public Function EndReports_GetUnsubscribesAll_XML2(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Xml.XmlNode)
        End Function

        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_XML2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String)
            Me.Reports_GetUnsubscribesAll_XML2Async(Username, Password, BeginDate, EndDate, Nothing)
        End Sub

        ''' <summary>
        ''' Uses its own delegate field, so completions of this operation never reach the handlers
        ''' of the other report forms.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_XML2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.Reports_GetUnsubscribesAll_XML2OperationCompleted Is Nothing) Then
                Me.Reports_GetUnsubscribesAll_XML2OperationCompleted = AddressOf Me.OnReports_GetUnsubscribesAll_XML2OperationCompleted
            End If
            Me.InvokeAsync("Reports_GetUnsubscribesAll_XML2", New Object() {Username, Password, BeginDate, EndDate}, Me.Reports_GetUnsubscribesAll_XML2OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Builds Reports_GetUnsubscribesAll_XML2CompletedEventArgs from the base class's data when
        ''' a handler is attached.
        ''' </summary>
        Private Sub OnReports_GetUnsubscribesAll_XML2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetUnsubscribesAll_XML2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetUnsubscribesAll_XML2Completed(Me, New Reports_GetUnsubscribesAll_XML2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends the credentials and a group name and returns the service's reply as a string. This
        ''' client does not interpret that string, so success or failure must be read from its
        ''' content or from an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_DeleteAllMembers", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Groups_DeleteAllMembers(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As String
            ' Three positional arguments; GroupName at index 2 is sent exactly as given, with no
            ' trimming or validation.
            Dim results() As Object = Me.Invoke("Groups_DeleteAllMembers", New Object() {Username, Password, GroupName})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Begin form of the same request; the reply string is obtained from
        ''' EndGroups_DeleteAllMembers.
        ''' </summary>
        Public Function BeginGroups_DeleteAllMembers(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Groups_DeleteAllMembers", New Object() {Username, Password, GroupName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits if needed, rethrows any request failure, then casts element 0 to String.
        ''' </summary>
        Public Function EndGroups_DeleteAllMembers(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Overload without userState; it forwards to the four-argument form below.
        ''' </summary>
        Public Overloads Sub Groups_DeleteAllMembersAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.Groups_DeleteAllMembersAsync(Username, Password, GroupName, Nothing)
        End Sub

        ''' <summary>
        ''' Binds the completion delegate on first use and queues the request; the reply reaches
        ''' Groups_DeleteAllMembersCompleted.
        ''' </summary>
        Public Overloads Sub Groups_DeleteAllMembersAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            If (Me.Groups_DeleteAllMembersOperationCompleted Is Nothing) Then
                Me.Groups_DeleteAllMembersOperationCompleted = AddressOf Me.OnGroups_DeleteAllMembersOperationCompleted
            End If
            Me.InvokeAsync("Groups_DeleteAllMembers", New Object() {Username, Password, GroupName}, Me.Groups_DeleteAllMembersOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises Groups_DeleteAllMembersCompleted only if a handler is attached; otherwise the
        ''' reply string is discarded.
        ''' </summary>
        Private Sub OnGroups_DeleteAllMembersOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_DeleteAllMembersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_DeleteAllMembersCompleted(Me, New Groups_DeleteAllMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' EmailAddresses is one string, not a list. Any separation between several addresses must
        ''' already be encoded in it in the form the service expects, because nothing here splits or
        ''' validates it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_DeleteBulkMembers", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Groups_DeleteBulkMembers(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddresses As String) As String
            ' Order is Username, Password, GroupName, EmailAddresses at indexes 0 to 3; the
            ' address string is placed last.
            Dim results() As Object = Me.Invoke("Groups_DeleteBulkMembers", New Object() {Username, Password, GroupName, EmailAddresses})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form; the reply string comes from EndGroups_DeleteBulkMembers.
        ''' </summary>
        Public Function BeginGroups_DeleteBulkMembers(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddresses As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Groups_DeleteBulkMembers", New Object() {Username, Password, GroupName, EmailAddresses}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns element 0 as a string once the request has completed.
        ''' </summary>
        Public Function EndGroups_DeleteBulkMembers(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState and forwards the group and address strings unchanged.
        ''' </summary>
        Public Overloads Sub Groups_DeleteBulkMembersAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddresses As String)
            Me.Groups_DeleteBulkMembersAsync(Username, Password, GroupName, EmailAddresses, Nothing)
        End Sub

        ''' <summary>
        ''' Lazily creates the completion delegate, then starts the request with the four strings in
        ''' parameter order.
        ''' </summary>
        Public Overloads Sub Groups_DeleteBulkMembersAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddresses As String, ByVal userState As Object)
            If (Me.Groups_DeleteBulkMembersOperationCompleted Is Nothing) Then
                Me.Groups_DeleteBulkMembersOperationCompleted = AddressOf Me.OnGroups_DeleteBulkMembersOperationCompleted
            End If
            Me.InvokeAsync("Groups_DeleteBulkMembers", New Object() {Username, Password, GroupName, EmailAddresses}, Me.Groups_DeleteBulkMembersOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Delivers the reply through Groups_DeleteBulkMembersCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnGroups_DeleteBulkMembersOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_DeleteBulkMembersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_DeleteBulkMembersCompleted(Me, New Groups_DeleteBulkMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Looks up a member by group name and address and returns the reply as a DataSet. How a
        ''' missing member is reported is up to the service; no check is made here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetMember_ByAddress_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Groups_GetMember_ByAddress_DataSet(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String) As System.Data.DataSet
            ' EmailAddress here names a single address, unlike the bulk call above, and is sent at
            ' index 3.
            Dim results() As Object = Me.Invoke("Groups_GetMember_ByAddress_DataSet", New Object() {Username, Password, GroupName, EmailAddress})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin form of the member lookup; pair it with EndGroups_GetMember_ByAddress_DataSet.
        ''' </summary>
        Public Function BeginGroups_GetMember_ByAddress_DataSet(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Groups_GetMember_ByAddress_DataSet", New Object() {Username, Password, GroupName, EmailAddress}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Casts element 0 to DataSet; the result is Nothing if the reply carried no value.
        ''' </summary>
        Public Function EndGroups_GetMember_ByAddress_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Overload without userState; it delegates to the five-argument form.
        ''' </summary>
        Public Overloads Sub Groups_GetMember_ByAddress_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String)
            Me.Groups_GetMember_ByAddress_DataSetAsync(Username, Password, GroupName, EmailAddress, Nothing)
        End Sub

        ''' <summary>
        ''' Binds the delegate once per client instance, then queues the lookup with its four
        ''' arguments.
        ''' </summary>
        Public Overloads Sub Groups_GetMember_ByAddress_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.Groups_GetMember_ByAddress_DataSetOperationCompleted Is Nothing) Then
                Me.Groups_GetMember_ByAddress_DataSetOperationCompleted = AddressOf Me.OnGroups_GetMember_ByAddress_DataSetOperationCompleted
            End If
            Me.InvokeAsync("Groups_GetMember_ByAddress_DataSet", New Object() {Username, Password, GroupName, EmailAddress}, Me.Groups_GetMember_ByAddress_DataSetOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Wraps the lookup result for Groups_GetMember_ByAddress_DataSetCompleted when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnGroups_GetMember_ByAddress_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetMember_ByAddress_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetMember_ByAddress_DataSetCompleted(Me, New Groups_GetMember_ByAddress_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' XML form of the member lookup; the caller receives the raw XmlNode and reads the member
        ''' data from it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetMember_ByAddress_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Groups_GetMember_ByAddress_XML(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String) As System.Xml.XmlNode
            ' Same argument order as the DataSet lookup, so both forms send the same four values.
            Dim results() As Object = Me.Invoke("Groups_GetMember_ByAddress_XML", New Object() {Username, Password, GroupName, EmailAddress})
            Return CType(results(0), System.Xml.XmlNode)
        End Function

        ''' <summary>
        ''' Non-blocking start of the XML lookup; pair it with EndGroups_GetMember_ByAddress_XML.
        ''' </summary>
        Public Function BeginGroups_GetMember_ByAddress_XML(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Groups_GetMember_ByAddress_XML", New Object() {Username, Password, GroupName, EmailAddress}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Rethrows any request failure, otherwise casts element 0 to XmlNode.
        ''' </summary>
        Public Function EndGroups_GetMember_ByAddress_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Xml.XmlNode)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Groups_GetMember_ByAddress_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String)
            Me.Groups_GetMember_ByAddress_XMLAsync(Username, Password, GroupName, EmailAddress, Nothing)
        End Sub

        ''' <summary>
        ''' Uses the XML lookup's own delegate field, kept separate from the DataSet lookup's field.
        ''' </summary>
        Public Overloads Sub Groups_GetMember_ByAddress_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.Groups_GetMember_ByAddress_XMLOperationCompleted Is Nothing) Then
                Me.Groups_GetMember_ByAddress_XMLOperationCompleted = AddressOf Me.OnGroups_GetMember_ByAddress_XMLOperationCompleted
            End If
            Me.InvokeAsync("Groups_GetMember_ByAddress_XML", New Object() {Username, Password, GroupName, EmailAddress}, Me.Groups_GetMember_ByAddress_XMLOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises Groups_GetMember_ByAddress_XMLCompleted with the wrapped results when a handler
        ''' is attached; otherwise the completion is ignored.
        ''' </summary>
        Private Sub OnGroups_GetMember_ByAddress_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetMember_ByAddress_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetMember_ByAddress_XMLCompleted(Me, New Groups_GetMember_ByAddress_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

    End Class

End Namespace
