' Exposes the group-member, report and mass-email-job operations of a SOAP web service as methods
' on a client proxy derived from SoapHttpClientProtocol. Each operation comes in three forms, and
' all three send the same positional argument array. The first is a blocking call through Invoke.
' The second is a Begin/End pair through BeginInvoke and EndInvoke. The third is a pair of
' event-based Async overloads that go through InvokeAsync and return through a private completion
' handler, which raises a Completed event. The event-based form relies on one delegate field per
' operation, filled on first use and reused afterwards, and the operation-name string given to the
' base class must match the attributed method's name because the base class looks up serialization
' metadata by that name.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jangomail_api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute supplies the SOAPAction header value and the namespaces of the request and
        ''' response elements. Literal use with Wrapped style serializes the four parameters as
        ''' child elements of one wrapper element named after the operation, so renaming or
        ''' reordering the parameters changes the message on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetMember_ByID_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetMember_ByID_DataSet(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailID As Integer) As System.Data.DataSet
            ' Invoke blocks until the response arrives and matches this array to the method's
            ' parameters by position. It returns the decoded return value at index 0, and a SOAP
            ' fault or transport error is thrown from here, so the next line never runs on
            ' failure.
            Dim results() As Object = Me.Invoke("Groups_GetMember_ByID_DataSet", New Object() {Username, Password, GroupName, EmailID})
            ' The reply is read back as a DataSet. CType throws InvalidCastException if the
            ' deserialized value has another type, and a Nothing result passes through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once. This method has no SOAP
        ''' attribute, so the name string is what points BeginInvoke at the attributed synchronous
        ''' method's serialization rules. The callback runs when the response is ready, and
        ''' asyncState comes back as the result's AsyncState.
        ''' </summary>
        Public Function BeginGroups_GetMember_ByID_DataSet(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must stay identical to the blocking call's array, because the
            ' base class maps entries to parameters by position.
            Return Me.BeginInvoke("Groups_GetMember_ByID_DataSet", New Object() {Username, Password, GroupName, EmailID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginGroups_GetMember_ByID_DataSet. It waits
        ''' if the call has not finished yet.
        ''' </summary>
        Public Function EndGroups_GetMember_ByID_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows any error from the request, so failures of the asynchronous call
            ' surface here rather than in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the return value, as in the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state, so a Completed handler cannot tell this call apart
        ''' from others started the same way.
        ''' </summary>
        Public Overloads Sub Groups_GetMember_ByID_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailID As Integer)
            Me.Groups_GetMember_ByID_DataSetAsync(Username, Password, GroupName, EmailID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: the caller subscribes to Groups_GetMember_ByID_DataSetCompleted first,
        ''' then calls this method, and the result arrives later through that event.
        ''' </summary>
        Public Overloads Sub Groups_GetMember_ByID_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailID As Integer, ByVal userState As Object)
            ' The completion delegate is created only on the first call and then reused by every
            ' later call of this operation, so all of them funnel into the same private handler.
            If (Me.Groups_GetMember_ByID_DataSetOperationCompleted Is Nothing) Then
                Me.Groups_GetMember_ByID_DataSetOperationCompleted = AddressOf Me.OnGroups_GetMember_ByID_DataSetOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the response or an error arrives, the base
            ' class calls the delegate with an InvokeCompletedEventArgs, posted to the
            ' synchronization context that was current when this call was made. userState is also
            ' the key that CancelAsync takes to cancel this pending call.
            Me.InvokeAsync("Groups_GetMember_ByID_DataSet", New Object() {Username, Password, GroupName, EmailID}, Me.Groups_GetMember_ByID_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler shared by every Async call of this operation, whatever user state
        ''' each call carried.
        ''' </summary>
        Private Sub OnGroups_GetMember_ByID_DataSetOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed to the Completed event, the result, including any error,
            ' is dropped silently, and the cast below is skipped.
            If (Not (Me.Groups_GetMember_ByID_DataSetCompletedEvent) Is Nothing) Then
                ' The base class passes its completion data as Object, so it is cast back to reach
                ' Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, the error, the cancelled flag and the user state are
                ' handed on unchanged to the typed event arguments. A handler should check Error
                ' and Cancelled before reading the result.
                RaiseEvent Groups_GetMember_ByID_DataSetCompleted(Me, New Groups_GetMember_ByID_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding settings as the other operations, under its own action. BeginningDate and
        ''' EndingDate are strings, so whatever format the caller supplies goes out unchanged, with
        ''' no date checking on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetSentMessageCount", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetSentMessageCount(ByVal Username As String, ByVal Password As String, ByVal BeginningDate As String, ByVal EndingDate As String) As Integer
            ' The dates sit at positions 2 and 3 after the credentials. Swapping them in this
            ' array would swap them in the request.
            Dim results() As Object = Me.Invoke("Reports_GetSentMessageCount", New Object() {Username, Password, BeginningDate, EndingDate})
            ' The count is unboxed to the value type Integer. A Nothing result would convert to 0
            ' rather than raise an error.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Begin half of the sent-count call. Every call should be paired with
        ''' EndReports_GetSentMessageCount, since that is where the Integer or the exception is
        ''' obtained.
        ''' </summary>
        Public Function BeginReports_GetSentMessageCount(ByVal Username As String, ByVal Password As String, ByVal BeginningDate As String, ByVal EndingDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetSentMessageCount", New Object() {Username, Password, BeginningDate, EndingDate}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure of the request, then unboxes the count the same way as the blocking
        ''' form.
        ''' </summary>
        Public Function EndReports_GetSentMessageCount(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Reports_GetSentMessageCountAsync(ByVal Username As String, ByVal Password As String, ByVal BeginningDate As String, ByVal EndingDate As String)
            Me.Reports_GetSentMessageCountAsync(Username, Password, BeginningDate, EndingDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily wires the shared completion delegate, then starts the request without waiting for
        ''' the reply.
        ''' </summary>
        Public Overloads Sub Reports_GetSentMessageCountAsync(ByVal Username As String, ByVal Password As String, ByVal BeginningDate As String, ByVal EndingDate As String, ByVal userState As Object)
            If (Me.Reports_GetSentMessageCountOperationCompleted Is Nothing) Then
                Me.Reports_GetSentMessageCountOperationCompleted = AddressOf Me.OnReports_GetSentMessageCountOperationCompleted
            End If
            ' Uses the same four-element argument array as the blocking call. The reply comes back
            ' through OnReports_GetSentMessageCountOperationCompleted.
            Me.InvokeAsync("Reports_GetSentMessageCount", New Object() {Username, Password, BeginningDate, EndingDate}, Me.Reports_GetSentMessageCountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler does not unpack the count itself; it passes the whole Results array to the
        ''' event arguments.
        ''' </summary>
        Private Sub OnReports_GetSentMessageCountOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetSentMessageCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetSentMessageCountCompleted(Me, New Reports_GetSentMessageCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same parameter list as Groups_GetMember_ByID_DataSet but is sent under a
        ''' different action, so the reply is deserialized as an XmlNode instead of a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetMember_ByID_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetMember_ByID_XML(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailID As Integer) As System.Xml.XmlNode
            ' Credentials, group name and integer EmailID are sent in that order, matching the
            ' wrapper's child elements.
            Dim results() As Object = Me.Invoke("Groups_GetMember_ByID_XML", New Object() {Username, Password, GroupName, EmailID})
            ' Casts the first result to XmlNode. A reply of another type raises
            ' InvalidCastException here.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the XML member lookup. It must be completed with
        ''' EndGroups_GetMember_ByID_XML.
        ''' </summary>
        Public Function BeginGroups_GetMember_ByID_XML(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Groups_GetMember_ByID_XML", New Object() {Username, Password, GroupName, EmailID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the same XmlNode the blocking form would, or rethrows the request's error.
        ''' </summary>
        Public Function EndGroups_GetMember_ByID_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Groups_GetMember_ByID_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailID As Integer)
            Me.Groups_GetMember_ByID_XMLAsync(Username, Password, GroupName, EmailID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field for this operation is separate from the DataSet variant's, so the two
        ''' variants never share completion handlers.
        ''' </summary>
        Public Overloads Sub Groups_GetMember_ByID_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailID As Integer, ByVal userState As Object)
            If (Me.Groups_GetMember_ByID_XMLOperationCompleted Is Nothing) Then
                Me.Groups_GetMember_ByID_XMLOperationCompleted = AddressOf Me.OnGroups_GetMember_ByID_XMLOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("Groups_GetMember_ByID_XML", New Object() {Username, Password, GroupName, EmailID}, Me.Groups_GetMember_ByID_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Groups_GetMember_ByID_XMLCompleted only when a handler is attached. Otherwise the
        ''' outcome is discarded.
        ''' </summary>
        Private Sub OnGroups_GetMember_ByID_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetMember_ByID_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetMember_ByID_XMLCompleted(Me, New Groups_GetMember_ByID_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Whole-group query that sends only the credentials and GroupName, so the wrapper element
        ''' has three children and no member identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetMembers_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetMembers_DataSet(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As System.Data.DataSet
            ' Three-element argument array. Adding a parameter to the signature without adding it
            ' here would misalign the positional mapping.
            Dim results() As Object = Me.Invoke("Groups_GetMembers_DataSet", New Object() {Username, Password, GroupName})
            ' Returns the deserialized DataSet as is. No rows are inspected or filtered on the
            ' client.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the whole-group DataSet query. callback and asyncState are not sent to the
        ''' service; they only drive local completion.
        ''' </summary>
        Public Function BeginGroups_GetMembers_DataSet(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Groups_GetMembers_DataSet", New Object() {Username, Password, GroupName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and unpacks the DataSet, rethrowing any request error.
        ''' </summary>
        Public Function EndGroups_GetMembers_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Groups_GetMembers_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.Groups_GetMembers_DataSetAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily wires the completion delegate, then starts the request.
        ''' </summary>
        Public Overloads Sub Groups_GetMembers_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            If (Me.Groups_GetMembers_DataSetOperationCompleted Is Nothing) Then
                Me.Groups_GetMembers_DataSetOperationCompleted = AddressOf Me.OnGroups_GetMembers_DataSetOperationCompleted
            End If
            ' Same three arguments as the blocking form, in the same order.
            Me.InvokeAsync("Groups_GetMembers_DataSet", New Object() {Username, Password, GroupName}, Me.Groups_GetMembers_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the untouched Results array to Groups_GetMembers_DataSetCompleted when that event
        ''' has a subscriber.
        ''' </summary>
        Private Sub OnGroups_GetMembers_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetMembers_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetMembers_DataSetCompleted(Me, New Groups_GetMembers_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Text variant of the whole-group query. Besides the credentials and group name, it takes
        ''' three formatting strings, so the wrapper has six children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetMembers_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetMembers_String(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' RowDelimiter, ColDelimiter and TextQualifier are sent exactly as given. The returned
            ' text is not parsed or split here.
            Dim results() As Object = Me.Invoke("Groups_GetMembers_String", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier})
            ' The whole reply is one String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form with all six service arguments followed by the local callback and state,
        ''' which are not serialized.
        ''' </summary>
        Public Function BeginGroups_GetMembers_String(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Groups_GetMembers_String", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the single String reply or rethrows the request's error.
        ''' </summary>
        Public Function EndGroups_GetMembers_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Groups_GetMembers_StringAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Groups_GetMembers_StringAsync(Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' The first call creates the delegate; later calls reuse it.
        ''' </summary>
        Public Overloads Sub Groups_GetMembers_StringAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Groups_GetMembers_StringOperationCompleted Is Nothing) Then
                Me.Groups_GetMembers_StringOperationCompleted = AddressOf Me.OnGroups_GetMembers_StringOperationCompleted
            End If
            ' The three formatting strings keep positions 3 to 5 in this array, matching the
            ' blocking call.
            Me.InvokeAsync("Groups_GetMembers_String", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier}, Me.Groups_GetMembers_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the result, error, cancellation flag and state on to
        ''' Groups_GetMembers_StringCompleted unchanged.
        ''' </summary>
        Private Sub OnGroups_GetMembers_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetMembers_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetMembers_StringCompleted(Me, New Groups_GetMembers_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML variant of the whole-group query, with the same three inputs as the DataSet form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetMembers_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetMembers_XML(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As System.Xml.XmlNode
            ' Only the credentials and group name are sent.
            Dim results() As Object = Me.Invoke("Groups_GetMembers_XML", New Object() {Username, Password, GroupName})
            ' The reply is cast to XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Begin half for the XML group query. It must be matched with EndGroups_GetMembers_XML.
        ''' </summary>
        Public Function BeginGroups_GetMembers_XML(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Groups_GetMembers_XML", New Object() {Username, Password, GroupName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until done if needed, then casts the first result to XmlNode.
        ''' </summary>
        Public Function EndGroups_GetMembers_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Groups_GetMembers_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.Groups_GetMembers_XMLAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Wires the delegate once and starts the request without blocking.
        ''' </summary>
        Public Overloads Sub Groups_GetMembers_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            If (Me.Groups_GetMembers_XMLOperationCompleted Is Nothing) Then
                Me.Groups_GetMembers_XMLOperationCompleted = AddressOf Me.OnGroups_GetMembers_XMLOperationCompleted
            End If
            Me.InvokeAsync("Groups_GetMembers_XML", New Object() {Username, Password, GroupName}, Me.Groups_GetMembers_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Dispatches Groups_GetMembers_XMLCompleted only when there is a subscriber.
        ''' </summary>
        Private Sub OnGroups_GetMembers_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetMembers_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetMembers_XMLCompleted(Me, New Groups_GetMembers_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Acts on a job identified by the integer JobID. The service's reply is a String returned
        ''' as is, so this method makes no judgement of success from its text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/PauseMassEmail", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PauseMassEmail(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As String
            ' Only credentials and JobID are sent. The integer is serialized as an XML int
            ' element.
            Dim results() As Object = Me.Invoke("PauseMassEmail", New Object() {Username, Password, JobID})
            ' Returns the reply text. Failures the service reports as faults arrive instead as
            ' exceptions from Invoke.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the pause request. The pause takes effect only through the
        ''' service; nothing is tracked locally.
        ''' </summary>
        Public Function BeginPauseMassEmail(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PauseMassEmail", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the reply text or rethrows the request's error.
        ''' </summary>
        Public Function EndPauseMassEmail(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub PauseMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.PauseMassEmailAsync(Username, Password, JobID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets the completion delegate on first use, then sends the request.
        ''' </summary>
        Public Overloads Sub PauseMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.PauseMassEmailOperationCompleted Is Nothing) Then
                Me.PauseMassEmailOperationCompleted = AddressOf Me.OnPauseMassEmailOperationCompleted
            End If
            ' Same three arguments as the blocking pause call.
            Me.InvokeAsync("PauseMassEmail", New Object() {Username, Password, JobID}, Me.PauseMassEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises PauseMassEmailCompleted when a handler is attached, carrying the raw results and
        ''' any error.
        ''' </summary>
        Private Sub OnPauseMassEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.PauseMassEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PauseMassEmailCompleted(Me, New PauseMassEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Counterpart of PauseMassEmail with the same inputs and a String reply, sent under its
        ''' own action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/ResumeMassEmail", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResumeMassEmail(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As String
            ' Credentials followed by JobID, in signature order.
            Dim results() As Object = Me.Invoke("ResumeMassEmail", New Object() {Username, Password, JobID})
            ' Returns the reply text as is.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the resume request. It must be finished with EndResumeMassEmail.
        ''' </summary>
        Public Function BeginResumeMassEmail(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ResumeMassEmail", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any request error, otherwise returns the reply text.
        ''' </summary>
        Public Function EndResumeMassEmail(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ResumeMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.ResumeMassEmailAsync(Username, Password, JobID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily wires the delegate, then starts the request.
        ''' </summary>
        Public Overloads Sub ResumeMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.ResumeMassEmailOperationCompleted Is Nothing) Then
                Me.ResumeMassEmailOperationCompleted = AddressOf Me.OnResumeMassEmailOperationCompleted
            End If
            Me.InvokeAsync("ResumeMassEmail", New Object() {Username, Password, JobID}, Me.ResumeMassEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completion data to ResumeMassEmailCompleted when that event has a
        ''' subscriber.
        ''' </summary>
        Private Sub OnResumeMassEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResumeMassEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResumeMassEmailCompleted(Me, New ResumeMassEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Per-job report that also takes SortBy and SortOrder strings. These are sent unchecked,
        ''' so an unsupported value is handled entirely by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetPageViews_Dataset", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetPageViews_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' Five positional arguments: credentials, JobID, then the two sort strings.
            Dim results() As Object = Me.Invoke("Reports_GetPageViews_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' Casts the first result to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with the same five service arguments, then the local callback and state.
        ''' </summary>
        Public Function BeginReports_GetPageViews_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetPageViews_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed, then returns the DataSet or rethrows the request's error.
        ''' </summary>
        Public Function EndReports_GetPageViews_Dataset(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Reports_GetPageViews_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetPageViews_DatasetAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' The first call creates the delegate; later calls reuse it.
        ''' </summary>
        Public Overloads Sub Reports_GetPageViews_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            If (Me.Reports_GetPageViews_DatasetOperationCompleted Is Nothing) Then
                Me.Reports_GetPageViews_DatasetOperationCompleted = AddressOf Me.OnReports_GetPageViews_DatasetOperationCompleted
            End If
            ' Same five arguments as the blocking call.
            Me.InvokeAsync("Reports_GetPageViews_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetPageViews_DatasetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Reports_GetPageViews_DatasetCompleted with the untouched results only when
        ''' someone listens.
        ''' </summary>
        Private Sub OnReports_GetPageViews_DatasetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetPageViews_DatasetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetPageViews_DatasetCompleted(Me, New Reports_GetPageViews_DatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs as Reports_GetPageViews_Dataset under a different action, returning an
        ''' XmlNode instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetPageViews_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetPageViews_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            ' Argument order: credentials, JobID, SortBy, SortOrder.
            Dim results() As Object = Me.Invoke("Reports_GetPageViews_XML", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' Casts the reply to XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the XML page-view report.
        ''' </summary>
        Public Function BeginReports_GetPageViews_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetPageViews_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginReports_GetPageViews_XML.
        ''' </summary>
        Public Function EndReports_GetPageViews_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Reports_GetPageViews_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetPageViews_XMLAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Wires the completion delegate once, then sends the request.
        ''' </summary>
        Public Overloads Sub Reports_GetPageViews_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            If (Me.Reports_GetPageViews_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetPageViews_XMLOperationCompleted = AddressOf Me.OnReports_GetPageViews_XMLOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetPageViews_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetPageViews_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Dispatches Reports_GetPageViews_XMLCompleted only when a handler is present.
        ''' </summary>
        Private Sub OnReports_GetPageViews_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetPageViews_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetPageViews_XMLCompleted(Me, New Reports_GetPageViews_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Text form of the page-view report, with eight inputs. The sort strings come before the
        ''' three formatting strings, and that order must hold in every array below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetPageViews_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetPageViews_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' All eight values are sent positionally; none is validated or defaulted here.
            Dim results() As Object = Me.Invoke("Reports_GetPageViews_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            ' Returns the reply text without splitting it by the supplied delimiters.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form with the eight service arguments, followed by the local callback and state.
        ''' </summary>
        Public Function BeginReports_GetPageViews_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetPageViews_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any request error, otherwise returns the text.
        ''' </summary>
        Public Function EndReports_GetPageViews_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Reports_GetPageViews_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetPageViews_StringAsync(Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the completion delegate on first use, then starts the request.
        ''' </summary>
        Public Overloads Sub Reports_GetPageViews_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetPageViews_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetPageViews_StringOperationCompleted = AddressOf Me.OnReports_GetPageViews_StringOperationCompleted
            End If
            ' Same eight-element array as the blocking call.
            Me.InvokeAsync("Reports_GetPageViews_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetPageViews_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the results to Reports_GetPageViews_StringCompleted when a handler is subscribed.
        ''' </summary>
        Private Sub OnReports_GetPageViews_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetPageViews_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetPageViews_StringCompleted(Me, New Reports_GetPageViews_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Per-job report with the same five inputs as the page-view DataSet report, sent under a
        ''' separate action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMailboxFull_Dataset", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMailboxFull_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' Credentials, JobID and the two sort strings go out in that order, and the blocking
            ' call waits for the reply.
            Dim results() As Object = Me.Invoke("Reports_GetMailboxFull_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' Returns the reply cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
