' Exposes remote SOAP web service operations as methods on a client proxy, with each operation
' offered in up to three call styles that all go through the SoapHttpClientProtocol base class.
' The blocking method sends a positional argument array through Invoke and casts the first element
' of the reply. The Begin/End pair does the same work through BeginInvoke and EndInvoke. The Async
' overloads call InvokeAsync and later pass the outcome to a private completion routine, which
' raises a per-operation Completed event. In every style the operation is named by the same
' string, and the base class uses that string to find the blocking method and read its SOAP
' attribute, so that one attribute sets the wire format for all styles of the operation.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jangomail_api

    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Completion routine that is given to InvokeAsync for the Groups_GetList_String operation.
        ''' The base class calls it once per finished call and passes the outcome typed only as
        ''' Object.
        ''' </summary>
        Private Sub OnGroups_GetList_StringOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the routine builds no event arguments, and the outcome
            ' of the call, including any Error, is not passed on from here.
            If (Not (Me.Groups_GetList_StringCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class always passing an InvokeCompletedEventArgs.
                ' Any other object would throw InvalidCastException at this point, inside the
                ' completion callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A handler
                ' should therefore check Error and Cancelled before trusting Results, and can use
                ' UserState to tell overlapping calls apart.
                RaiseEvent Groups_GetList_StringCompleted(Me, New Groups_GetList_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The first argument is the SOAPAction value. Literal use with Wrapped style places each
        ''' parameter as a child element, named after the parameter, inside a wrapper element in the
        ''' given request namespace. Renaming Username, Password or JobID therefore changes the
        ''' message sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesByCampaign_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetUnsubscribesByCampaign_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Data.DataSet
            ' Invoke finds this method through the name string so it can read the attribute above,
            ' and it serializes the array by position. The order must match the parameter list.
            ' Invoke blocks until the reply arrives, and a SOAP fault from the service surfaces as
            ' a SoapException thrown here.
            Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesByCampaign_DataSet", New Object() {Username, Password, JobID})
            ' Element 0 of the returned array holds the operation's return value. If the reply
            ' carries no value, CType of Nothing gives Nothing instead of throwing, so callers may
            ' receive Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Sends the same request without blocking and returns at once. The callback, if one is
        ''' given, runs when the reply arrives, and asyncState is handed back through the AsyncState
        ''' property of the returned IAsyncResult, not sent to the service.
        ''' </summary>
        Public Function BeginReports_GetUnsubscribesByCampaign_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetUnsubscribesByCampaign_DataSet", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must be given the IAsyncResult from BeginReports_GetUnsubscribesByCampaign_DataSet. If
        ''' the call is still running, it waits. Any failure of the call, such as a SOAP fault, is
        ''' thrown here, not from the Begin method.
        ''' </summary>
        Public Function EndReports_GetUnsubscribesByCampaign_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the reply the same way as the blocking method: element 0 is the return
            ' value, and it may be Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Completions of overlapping calls
        ''' made through this overload therefore cannot be told apart by UserState, and CancelAsync
        ''' cannot single one of them out.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesByCampaign_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetUnsubscribesByCampaign_DataSetAsync(Username, Password, JobID, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based form: returns immediately, and the outcome arrives later through the
        ''' Reports_GetUnsubscribesByCampaign_DataSetCompleted event. The userState value is echoed
        ''' back in the event arguments and is never sent over the wire.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesByCampaign_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in the field. Every later
            ' call for this operation reuses the same delegate, so no new one is allocated per
            ' call.
            If (Me.Reports_GetUnsubscribesByCampaign_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetUnsubscribesByCampaign_DataSetOperationCompleted = AddressOf Me.OnReports_GetUnsubscribesByCampaign_DataSetOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context. In a Windows Forms or WPF
            ' application, the completion routine, and with it the Completed event, therefore runs
            ' on the thread that started the call.
            Me.InvokeAsync("Reports_GetUnsubscribesByCampaign_DataSet", New Object() {Username, Password, JobID}, Me.Reports_GetUnsubscribesByCampaign_DataSetOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Same pattern as the Groups completion routine, but it raises this operation's event with
        ''' its own event-argument type, so handlers receive a type specific to this operation.
        ''' </summary>
        Private Sub OnReports_GetUnsubscribesByCampaign_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetUnsubscribesByCampaign_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is passed whole. Element 0 carries the DataSet on success,
                ' while Error is set instead when the call failed.
                RaiseEvent Reports_GetUnsubscribesByCampaign_DataSetCompleted(Me, New Reports_GetUnsubscribesByCampaign_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same request as the DataSet form, plus RowDelimiter, ColDelimiter and TextQualifier,
        ''' which travel as three more wrapped child elements. The reply is one string instead of a
        ''' structured object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesByCampaign_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetUnsubscribesByCampaign_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' The six values must stay in this order to match the parameter list, because Invoke
            ' maps them to elements by position, not by name.
            Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesByCampaign_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier})
            ' A missing return value comes back as Nothing, not as an empty string, so callers
            ' that split the text should check for Nothing first.
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' The six operation values come first, and callback and asyncState come last. Only the
        ''' first six go into the request array.
        ''' </summary>
        Public Function BeginReports_GetUnsubscribesByCampaign_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetUnsubscribesByCampaign_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Pairs only with the IAsyncResult from BeginReports_GetUnsubscribesByCampaign_String.
        ''' Errors from the call are thrown here.
        ''' </summary>
        Public Function EndReports_GetUnsubscribesByCampaign_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing userState, like the other single-call convenience overloads in
        ''' this class.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesByCampaign_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetUnsubscribesByCampaign_StringAsync(Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub

        Public Overloads Sub Reports_GetUnsubscribesByCampaign_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' Lazy, one-time creation of this operation's callback delegate, so repeated calls
            ' share it.
            If (Me.Reports_GetUnsubscribesByCampaign_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetUnsubscribesByCampaign_StringOperationCompleted = AddressOf Me.OnReports_GetUnsubscribesByCampaign_StringOperationCompleted
            End If
            ' The array here must list the same six values in the same order as the blocking
            ' method, or the request would differ between call styles.
            Me.InvokeAsync("Reports_GetUnsubscribesByCampaign_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetUnsubscribesByCampaign_StringOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises the String Completed event only when a handler is attached, handing on the
        ''' outcome unchanged.
        ''' </summary>
        Private Sub OnReports_GetUnsubscribesByCampaign_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetUnsubscribesByCampaign_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetUnsubscribesByCampaign_StringCompleted(Me, New Reports_GetUnsubscribesByCampaign_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Identical request to the DataSet form, but the reply is returned as an XmlNode, so
        ''' callers read the result by walking XML instead of tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesByCampaign_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetUnsubscribesByCampaign_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Xml.XmlNode
            ' The name string must equal this method's name, because Invoke uses it to locate the
            ' attribute above. A mismatch would make every call style of this operation fail.
            Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesByCampaign_XML", New Object() {Username, Password, JobID})
            ' If the reply holds no value, Nothing is returned, so callers should check for it
            ' before walking child nodes.
            Return CType(results(0),System.Xml.XmlNode)
        End Function

        Public Function BeginReports_GetUnsubscribesByCampaign_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three operation values as the blocking form. Callback and asyncState stay local
            ' and are not sent.
            Return Me.BeginInvoke("Reports_GetUnsubscribesByCampaign_XML", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function

        Public Function EndReports_GetUnsubscribesByCampaign_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            ' Waits for the call started by BeginReports_GetUnsubscribesByCampaign_XML and
            ' rethrows any failure before element 0 is cast.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function

        Public Overloads Sub Reports_GetUnsubscribesByCampaign_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            ' Overload with Nothing as userState. Use the four-argument form to pass a token that
            ' tells calls apart.
            Me.Reports_GetUnsubscribesByCampaign_XMLAsync(Username, Password, JobID, Nothing)
        End Sub

        Public Overloads Sub Reports_GetUnsubscribesByCampaign_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' The delegate field for the XML form is separate from those of the DataSet and String
            ' forms, so each operation routes to its own completion routine.
            If (Me.Reports_GetUnsubscribesByCampaign_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetUnsubscribesByCampaign_XMLOperationCompleted = AddressOf Me.OnReports_GetUnsubscribesByCampaign_XMLOperationCompleted
            End If
            ' Returns immediately. The reply is delivered later through
            ' OnReports_GetUnsubscribesByCampaign_XMLOperationCompleted.
            Me.InvokeAsync("Reports_GetUnsubscribesByCampaign_XML", New Object() {Username, Password, JobID}, Me.Reports_GetUnsubscribesByCampaign_XMLOperationCompleted, userState)
        End Sub

        Private Sub OnReports_GetUnsubscribesByCampaign_XMLOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached to
            ' Reports_GetUnsubscribesByCampaign_XMLCompleted.
            If (Not (Me.Reports_GetUnsubscribesByCampaign_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetUnsubscribesByCampaign_XMLCompleted(Me, New Reports_GetUnsubscribesByCampaign_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Bounce report counterpart of the unsubscribe DataSet operation. It takes the same three
        ''' wrapped parameters but has its own SOAPAction and operation name, so the service
        ''' dispatches it separately.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByCampaign_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByCampaign_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Data.DataSet
            ' As elsewhere, the array order Username, Password, JobID must match the parameter
            ' list for positional serialization.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByCampaign_DataSet", New Object() {Username, Password, JobID})
            Return CType(results(0),System.Data.DataSet)
        End Function

        Public Function BeginReports_GetBouncesByCampaign_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the bounce DataSet request without blocking. The returned IAsyncResult must
            ' later be given to EndReports_GetBouncesByCampaign_DataSet.
            Return Me.BeginInvoke("Reports_GetBouncesByCampaign_DataSet", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function

        Public Function EndReports_GetBouncesByCampaign_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure of the call here, then unpacks element 0 as the DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function

        Public Overloads Sub Reports_GetBouncesByCampaign_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetBouncesByCampaign_DataSetAsync(Username, Password, JobID, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based bounce DataSet call. The outcome arrives through
        ''' Reports_GetBouncesByCampaign_DataSetCompleted on the captured synchronization context.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByCampaign_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.Reports_GetBouncesByCampaign_DataSetOperationCompleted Is Nothing) Then
                ' The delegate is created once and reused by later calls.
                Me.Reports_GetBouncesByCampaign_DataSetOperationCompleted = AddressOf Me.OnReports_GetBouncesByCampaign_DataSetOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetBouncesByCampaign_DataSet", New Object() {Username, Password, JobID}, Me.Reports_GetBouncesByCampaign_DataSetOperationCompleted, userState)
        End Sub

        Private Sub OnReports_GetBouncesByCampaign_DataSetOperationCompleted(ByVal arg As Object)
            ' When nobody has subscribed to the bounce DataSet event, the routine builds no event
            ' arguments.
            If (Not (Me.Reports_GetBouncesByCampaign_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetBouncesByCampaign_DataSetCompleted(Me, New Reports_GetBouncesByCampaign_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' XML form of the bounce report. The request matches the DataSet form, but the reply is
        ''' read as an XmlNode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByCampaign_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByCampaign_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Xml.XmlNode
            ' Invoke looks up this method by the string, so the string and the method name must
            ' stay identical.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByCampaign_XML", New Object() {Username, Password, JobID})
            Return CType(results(0),System.Xml.XmlNode)
        End Function

        Public Function BeginReports_GetBouncesByCampaign_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only the three operation values are serialized. Callback and asyncState are handled
            ' locally by the base class.
            Return Me.BeginInvoke("Reports_GetBouncesByCampaign_XML", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function

        Public Function EndReports_GetBouncesByCampaign_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            ' Waits if the call is still running, and rethrows its failure, before casting element
            ' 0 to XmlNode.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function

        Public Overloads Sub Reports_GetBouncesByCampaign_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetBouncesByCampaign_XMLAsync(Username, Password, JobID, Nothing)
        End Sub

        Public Overloads Sub Reports_GetBouncesByCampaign_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' Lazy creation of the delegate for the bounce XML completion routine.
            If (Me.Reports_GetBouncesByCampaign_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByCampaign_XMLOperationCompleted = AddressOf Me.OnReports_GetBouncesByCampaign_XMLOperationCompleted
            End If
            ' Returns immediately. The outcome comes back through the bounce XML Completed event.
            Me.InvokeAsync("Reports_GetBouncesByCampaign_XML", New Object() {Username, Password, JobID}, Me.Reports_GetBouncesByCampaign_XMLOperationCompleted, userState)
        End Sub

        Private Sub OnReports_GetBouncesByCampaign_XMLOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when no handler is attached.
            If (Not (Me.Reports_GetBouncesByCampaign_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetBouncesByCampaign_XMLCompleted(Me, New Reports_GetBouncesByCampaign_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Text form of the bounce report. The three extra string parameters are sent after JobID
        ''' as wrapped elements, and the reply is a single string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByCampaign_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByCampaign_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Six values in declared order. Invoke serializes by position, so reordering the array
            ' without the parameters would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByCampaign_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier})
            Return CType(results(0),String)
        End Function

        Public Function BeginReports_GetBouncesByCampaign_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form passes the same six-element array as the blocking call, so both
            ' styles send identical requests.
            Return Me.BeginInvoke("Reports_GetBouncesByCampaign_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function

        Public Function EndReports_GetBouncesByCampaign_String(ByVal asyncResult As System.IAsyncResult) As String
            ' Element 0 is the string reply and may be Nothing when the response carries no value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        Public Overloads Sub Reports_GetBouncesByCampaign_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetBouncesByCampaign_StringAsync(Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub

        ''' <summary>
        ''' The userState given here is echoed back in the event arguments, which lets a handler
        ''' match a completion to its call.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByCampaign_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetBouncesByCampaign_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByCampaign_StringOperationCompleted = AddressOf Me.OnReports_GetBouncesByCampaign_StringOperationCompleted
            End If
            ' Same six-value array as the other styles of this operation.
            Me.InvokeAsync("Reports_GetBouncesByCampaign_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetBouncesByCampaign_StringOperationCompleted, userState)
        End Sub

        Private Sub OnReports_GetBouncesByCampaign_StringOperationCompleted(ByVal arg As Object)
            ' Builds and raises the bounce String event only when a handler is attached.
            If (Not (Me.Reports_GetBouncesByCampaign_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetBouncesByCampaign_StringCompleted(Me, New Reports_GetBouncesByCampaign_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' A separate remote operation with its own SOAPAction and name. Although its parameters
        ''' match the unnumbered bounce DataSet form, it is dispatched and handled as a different
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByCampaign_DataSet2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByCampaign_DataSet2(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Data.DataSet
            ' The string ends in 2 to match this method's name. Pointing it at the unnumbered name
            ' would make Invoke read the other method's attribute and call the other operation.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByCampaign_DataSet2", New Object() {Username, Password, JobID})
            Return CType(results(0),System.Data.DataSet)
        End Function

        Public Function BeginReports_GetBouncesByCampaign_DataSet2(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the DataSet2 request. Pair it with
            ' EndReports_GetBouncesByCampaign_DataSet2.
            Return Me.BeginInvoke("Reports_GetBouncesByCampaign_DataSet2", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function

        Public Function EndReports_GetBouncesByCampaign_DataSet2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure of the call, then returns element 0 cast to DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function

        Public Overloads Sub Reports_GetBouncesByCampaign_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetBouncesByCampaign_DataSet2Async(Username, Password, JobID, Nothing)
        End Sub

        Public Overloads Sub Reports_GetBouncesByCampaign_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' The DataSet2 form keeps its own delegate field, so completions never reach the
            ' unnumbered DataSet routine.
            If (Me.Reports_GetBouncesByCampaign_DataSet2OperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByCampaign_DataSet2OperationCompleted = AddressOf Me.OnReports_GetBouncesByCampaign_DataSet2OperationCompleted
            End If
            ' Uses the numbered operation name, so every call style of this variant reaches the
            ' same remote operation.
            Me.InvokeAsync("Reports_GetBouncesByCampaign_DataSet2", New Object() {Username, Password, JobID}, Me.Reports_GetBouncesByCampaign_DataSet2OperationCompleted, userState)
        End Sub

        Private Sub OnReports_GetBouncesByCampaign_DataSet2OperationCompleted(ByVal arg As Object)
            ' Raises the DataSet2 event only when a handler is attached.
            If (Not (Me.Reports_GetBouncesByCampaign_DataSet2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetBouncesByCampaign_DataSet2Completed(Me, New Reports_GetBouncesByCampaign_DataSet2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' XML reply for the numbered bounce operation. The request has the same three wrapped
        ''' parameters as the other bounce forms.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByCampaign_XML2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByCampaign_XML2(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Xml.XmlNode
            ' The name string must match this method's name, including the trailing 2, for the
            ' attribute lookup to succeed.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByCampaign_XML2", New Object() {Username, Password, JobID})
            Return CType(results(0),System.Xml.XmlNode)
        End Function

        Public Function BeginReports_GetBouncesByCampaign_XML2(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same three values without blocking. The callback, if given, runs when the
            ' reply arrives.
            Return Me.BeginInvoke("Reports_GetBouncesByCampaign_XML2", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function

        Public Function EndReports_GetBouncesByCampaign_XML2(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            ' Must receive the IAsyncResult from BeginReports_GetBouncesByCampaign_XML2, and
            ' rethrows any failure before the cast.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function

        Public Overloads Sub Reports_GetBouncesByCampaign_XML2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetBouncesByCampaign_XML2Async(Username, Password, JobID, Nothing)
        End Sub

        Public Overloads Sub Reports_GetBouncesByCampaign_XML2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' One-time creation of the delegate for the XML2 completion routine.
            If (Me.Reports_GetBouncesByCampaign_XML2OperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByCampaign_XML2OperationCompleted = AddressOf Me.OnReports_GetBouncesByCampaign_XML2OperationCompleted
            End If
            ' Returns immediately. The result arrives through
            ' Reports_GetBouncesByCampaign_XML2Completed.
            Me.InvokeAsync("Reports_GetBouncesByCampaign_XML2", New Object() {Username, Password, JobID}, Me.Reports_GetBouncesByCampaign_XML2OperationCompleted, userState)
        End Sub

        Private Sub OnReports_GetBouncesByCampaign_XML2OperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.Reports_GetBouncesByCampaign_XML2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetBouncesByCampaign_XML2Completed(Me, New Reports_GetBouncesByCampaign_XML2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Text form of the numbered bounce operation. It sends the three delimiter-related strings
        ''' after JobID and returns a single string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByCampaign_String2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByCampaign_String2(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Six values in the declared order, because Invoke serializes them by position.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByCampaign_String2", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier})
            Return CType(results(0),String)
        End Function

        Public Function BeginReports_GetBouncesByCampaign_String2(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values as the blocking form, with callback and asyncState kept local.
            Return Me.BeginInvoke("Reports_GetBouncesByCampaign_String2", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function

        Public Function EndReports_GetBouncesByCampaign_String2(ByVal asyncResult As System.IAsyncResult) As String
            ' Element 0 is the string reply. It is Nothing when the response has no value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        Public Overloads Sub Reports_GetBouncesByCampaign_String2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            ' Forwards with Nothing as userState.
            Me.Reports_GetBouncesByCampaign_String2Async(Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub

        Public Overloads Sub Reports_GetBouncesByCampaign_String2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' Lazy, one-time creation of the String2 completion delegate.
            If (Me.Reports_GetBouncesByCampaign_String2OperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByCampaign_String2OperationCompleted = AddressOf Me.OnReports_GetBouncesByCampaign_String2OperationCompleted
            End If
            ' The six-value array must stay in step with the blocking and Begin forms.
            Me.InvokeAsync("Reports_GetBouncesByCampaign_String2", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetBouncesByCampaign_String2OperationCompleted, userState)
        End Sub

        Private Sub OnReports_GetBouncesByCampaign_String2OperationCompleted(ByVal arg As Object)
            ' Raises the String2 event only when a handler is attached, passing Results, Error,
            ' Cancelled and UserState through unchanged.
            If (Not (Me.Reports_GetBouncesByCampaign_String2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetBouncesByCampaign_String2Completed(Me, New Reports_GetBouncesByCampaign_String2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwarding report as a DataSet. It uses the same three wrapped parameters and its own
        ''' SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetForwards_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetForwards_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Data.DataSet
            ' Positional array in declared order. The name string must match this method's name.
            Dim results() As Object = Me.Invoke("Reports_GetForwards_DataSet", New Object() {Username, Password, JobID})
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Starts the forwarding DataSet request without blocking. The result is collected with
        ''' EndReports_GetForwards_DataSet.
        ''' </summary>
        Public Function BeginReports_GetForwards_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetForwards_DataSet", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function

        Public Function EndReports_GetForwards_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if needed, rethrows any failure of the call, then casts element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function

        Public Overloads Sub Reports_GetForwards_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            ' Convenience overload with Nothing as userState.
            Me.Reports_GetForwards_DataSetAsync(Username, Password, JobID, Nothing)
        End Sub

        Public Overloads Sub Reports_GetForwards_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' The delegate is created on first use and reused by later calls.
            If (Me.Reports_GetForwards_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetForwards_DataSetOperationCompleted = AddressOf Me.OnReports_GetForwards_DataSetOperationCompleted
            End If
            ' InvokeAsync returns at once. The outcome comes back on the captured synchronization
            ' context through the forwarding DataSet event.
            Me.InvokeAsync("Reports_GetForwards_DataSet", New Object() {Username, Password, JobID}, Me.Reports_GetForwards_DataSetOperationCompleted, userState)
        End Sub

        Private Sub OnReports_GetForwards_DataSetOperationCompleted(ByVal arg As Object)
            ' Builds the event arguments only when a handler is attached.
            If (Not (Me.Reports_GetForwards_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetForwards_DataSetCompleted(Me, New Reports_GetForwards_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' XML form of the forwarding report. The request is the same as the DataSet form, and the
        ''' reply is read as an XmlNode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetForwards_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetForwards_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Xml.XmlNode
            ' Blocks until the reply arrives. A SOAP fault surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("Reports_GetForwards_XML", New Object() {Username, Password, JobID})
            ' Returns Nothing when the reply carries no value.
            Return CType(results(0),System.Xml.XmlNode)
        End Function

        Public Function BeginReports_GetForwards_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the forwarding XML request. Only the three operation values
            ' are serialized, and asyncState returns through IAsyncResult.AsyncState.
            Return Me.BeginInvoke("Reports_GetForwards_XML", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function

    End Class

End Namespace
