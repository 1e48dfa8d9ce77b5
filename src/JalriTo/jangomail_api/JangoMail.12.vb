' Client-side SOAP proxy methods that hand each remote operation to the SoapHttpClientProtocol
' base class in three calling styles: a blocking call, a Begin/End pair built on IAsyncResult, and
' an event-based Async overload that raises a Completed event. Every style packs its arguments
' into an Object array in the parameter order of the blocking method, whose
' SoapDocumentMethodAttribute supplies the SOAPAction, request and response namespaces, and the
' literal, wrapped message shape. Replies come back as an Object array whose first element is cast
' to the declared return type. The event-based style keeps one callback delegate field per
' operation, filled on first use. The base class runs that callback when the reply arrives, and
' the callback raises the matching event only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jangomail_api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the event-based delete-group call, run by the base class once
        ''' the reply, a fault or a cancellation is known. The result array, error, cancellation
        ''' flag and caller's userState are passed through unchanged, so a handler can tell which
        ''' call finished and whether it succeeded.
        ''' </summary>
        Private Sub OnDeleteTransactionalGroupOperationCompleted(ByVal arg As Object)
            ' In VB the field named after the event with an Event suffix is the event's hidden
            ' backing delegate. Nothing means no handler is subscribed, so the event args are not
            ' built at all.
            If (Not (Me.DeleteTransactionalGroupCompletedEvent) Is Nothing) Then
                ' The parameter is typed Object because InvokeAsync takes a SendOrPostCallback.
                ' The base class passes an InvokeCompletedEventArgs, and any other type would fail
                ' this cast with InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call does not throw here. Its exception travels in Error, and a handler
                ' should check Error and Cancelled before reading the result.
                RaiseEvent DeleteTransactionalGroupCompleted(Me, New DeleteTransactionalGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/TransactionalGroups_Rename", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function TransactionalGroups_Rename(ByVal Username As String, ByVal Password As String, ByVal OldGroupName As String, ByVal NewGroupName As String) As String
            ' Blocks until the server replies. The string must equal this method's own name,
            ' because the base class looks up the method by that name to read its SOAP attribute.
            ' The array must follow the parameter list, so the four values become four child
            ' elements of the wrapped request in this order. A SOAP fault surfaces as a
            ' SoapException thrown from Invoke.
            Dim results() As Object = Me.Invoke("TransactionalGroups_Rename", New Object() {Username, Password, OldGroupName, NewGroupName})
            ' The wrapped response carries one return value, so it sits at index 0. Option Strict
            ' Off lets CType convert the Object, and a Nothing element comes back as a Nothing
            ' String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginTransactionalGroups_Rename(ByVal Username As String, ByVal Password As String, ByVal OldGroupName As String, ByVal NewGroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once with an IAsyncResult. The caller must later pass that same object to
            ' EndTransactionalGroups_Rename to get the result. With callback set to Nothing, the
            ' caller can wait on the result's AsyncWaitHandle instead.
            Return Me.BeginInvoke("TransactionalGroups_Rename", New Object() {Username, Password, OldGroupName, NewGroupName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTransactionalGroups_Rename(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke blocks if the call is still running. Any exception from the request is
            ' rethrown here rather than from the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same index-0 extraction as the blocking call, since both paths share the reply
            ' format defined by the attribute on TransactionalGroups_Rename.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TransactionalGroups_RenameAsync(ByVal Username As String, ByVal Password As String, ByVal OldGroupName As String, ByVal NewGroupName As String)
            ' Convenience overload that passes Nothing as userState. Several calls with a Nothing
            ' state may overlap, but their handlers cannot tell them apart through UserState.
            Me.TransactionalGroups_RenameAsync(Username, Password, OldGroupName, NewGroupName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TransactionalGroups_RenameAsync(ByVal Username As String, ByVal Password As String, ByVal OldGroupName As String, ByVal NewGroupName As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous rename and kept in the
            ' field, so every later rename reuses the same delegate instead of allocating a new
            ' one.
            If (Me.TransactionalGroups_RenameOperationCompleted Is Nothing) Then
                Me.TransactionalGroups_RenameOperationCompleted = AddressOf Me.OnTransactionalGroups_RenameOperationCompleted
            End If
            ' InvokeAsync returns immediately. Completion is posted through the synchronization
            ' context captured here, so in a UI application the Completed event is raised on the
            ' calling thread. A non-Nothing userState that is still held by a pending call is
            ' rejected by the base class with an ArgumentException.
            Me.InvokeAsync("TransactionalGroups_Rename", New Object() {Username, Password, OldGroupName, NewGroupName}, Me.TransactionalGroups_RenameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Rename counterpart of the delete callback. It converts the base class's completion args
        ''' into the rename-specific args type before raising the event.
        ''' </summary>
        Private Sub OnTransactionalGroups_RenameOperationCompleted(ByVal arg As Object)
            ' Skipping the work when the backing field is Nothing means an unobserved rename
            ' completes silently, and any error it carried is discarded.
            If (Not (Me.TransactionalGroups_RenameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is whatever object the caller passed to
                ' TransactionalGroups_RenameAsync, or Nothing when the shorter overload was used.
                RaiseEvent TransactionalGroups_RenameCompleted(Me, New TransactionalGroups_RenameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetTransactionalGroupID", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function GetTransactionalGroupID(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As String
            ' Sends three values: credentials and the group name. The return type is String even
            ' though the operation yields an identifier, while the recipients report below takes
            ' TransactionalGroupID as an Integer, so a caller chaining the two must convert the
            ' value itself.
            Dim results() As Object = Me.Invoke("GetTransactionalGroupID", New Object() {Username, Password, GroupName})
            ' The identifier stays in string form here. No parsing happens in the proxy, so a
            ' non-numeric reply reaches the caller unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetTransactionalGroupID(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the group-ID lookup. The method name string routes serialization
            ' through the GetTransactionalGroupID attribute, not through any attribute on this
            ' method.
            Return Me.BeginInvoke("GetTransactionalGroupID", New Object() {Username, Password, GroupName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetTransactionalGroupID(ByVal asyncResult As System.IAsyncResult) As String
            ' Must receive the IAsyncResult returned by BeginGetTransactionalGroupID. A fault
            ' raised during the request is thrown from this line.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTransactionalGroupIDAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            ' Forwards to the four-argument overload with a Nothing userState, so all such calls
            ' share the default state.
            Me.GetTransactionalGroupIDAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTransactionalGroupIDAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            ' Same lazy-creation rule as the other operations: the delegate is built once, then
            ' reused for every asynchronous group-ID lookup made on this proxy instance.
            If (Me.GetTransactionalGroupIDOperationCompleted Is Nothing) Then
                Me.GetTransactionalGroupIDOperationCompleted = AddressOf Me.OnGetTransactionalGroupIDOperationCompleted
            End If
            ' Queues the lookup. The result arrives through
            ' OnGetTransactionalGroupIDOperationCompleted and the GetTransactionalGroupIDCompleted
            ' event, not as a return value.
            Me.InvokeAsync("GetTransactionalGroupID", New Object() {Username, Password, GroupName}, Me.GetTransactionalGroupIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionalGroupIDOperationCompleted(ByVal arg As Object)
            ' With no subscriber the lookup result is dropped. Attach the handler before calling
            ' GetTransactionalGroupIDAsync to be sure of seeing it.
            If (Not (Me.GetTransactionalGroupIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTransactionalGroupIDCompleted(Me, New GetTransactionalGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetRecipients_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function Reports_Transactional_GetRecipients_String(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Ten values travel in this order. TransactionalGroupID at index 2 is a boxed Integer,
            ' and the other nine are strings. The dates and the row, column and qualifier
            ' delimiters are forwarded exactly as given, so any formatting is the caller's job.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetRecipients_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier})
            ' The whole report comes back as one string. Splitting it into rows and columns with
            ' the chosen delimiters is left to the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginReports_Transactional_GetRecipients_String(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the recipients report. It takes the same ten values in the same order
            ' plus callback and state, which suits long reports that should not block the calling
            ' thread.
            Return Me.BeginInvoke("Reports_Transactional_GetRecipients_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReports_Transactional_GetRecipients_String(ByVal asyncResult As System.IAsyncResult) As String
            ' Ends the report call started by BeginReports_Transactional_GetRecipients_String. If
            ' the request is still in flight this blocks, and any fault is rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetRecipients_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            ' Ten-value convenience overload. It appends Nothing as the eleventh argument, the
            ' userState.
            Me.Reports_Transactional_GetRecipients_StringAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetRecipients_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The report callback field is initialised only once. After that, concurrent report
            ' requests on this proxy all complete through the same handler method.
            If (Me.Reports_Transactional_GetRecipients_StringOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetRecipients_StringOperationCompleted = AddressOf Me.OnReports_Transactional_GetRecipients_StringOperationCompleted
            End If
            ' Array order must match the blocking method exactly, because the base class
            ' serializes positionally against Reports_Transactional_GetRecipients_String's
            ' parameter list. Swapping two delimiter strings here would silently swap them on the
            ' wire.
            Me.InvokeAsync("Reports_Transactional_GetRecipients_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_Transactional_GetRecipients_StringOperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_Transactional_GetRecipients_StringOperationCompleted(ByVal arg As Object)
            ' The report args are constructed only when a handler exists, so no args object is
            ' allocated when nobody is listening.
            If (Not (Me.Reports_Transactional_GetRecipients_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array passed on still holds the report string at index 0. The typed
                ' args class is what exposes it to the handler.
                RaiseEvent Reports_Transactional_GetRecipients_StringCompleted(Me, New Reports_Transactional_GetRecipients_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SendTransactionalEmail", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SendTransactionalEmail(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToEmailAddress As String, ByVal Subject As String, ByVal MessagePlain As String, ByVal MessageHTML As String, ByVal Options As String) As String
            ' Nine strings are sent in order: credentials, sender address and name, recipient,
            ' subject, plain body, HTML body and options. Both bodies are passed as given, and the
            ' proxy does not check that either one is filled.
            Dim results() As Object = Me.Invoke("SendTransactionalEmail", New Object() {Username, Password, FromEmail, FromName, ToEmailAddress, Subject, MessagePlain, MessageHTML, Options})
            ' The server's reply string is returned as-is. Interpreting it as success or failure
            ' is up to the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSendTransactionalEmail(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToEmailAddress As String, ByVal Subject As String, ByVal MessagePlain As String, ByVal MessageHTML As String, ByVal Options As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking send. The returned IAsyncResult must later go to
            ' EndSendTransactionalEmail, or the reply and any fault are never observed.
            Return Me.BeginInvoke("SendTransactionalEmail", New Object() {Username, Password, FromEmail, FromName, ToEmailAddress, Subject, MessagePlain, MessageHTML, Options}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSendTransactionalEmail(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any SoapException or transport error from the send started by
            ' BeginSendTransactionalEmail.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendTransactionalEmailAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToEmailAddress As String, ByVal Subject As String, ByVal MessagePlain As String, ByVal MessageHTML As String, ByVal Options As String)
            ' Appends a Nothing userState. Because a Nothing state is never treated as a
            ' duplicate, repeated sends through this overload may run side by side.
            Me.SendTransactionalEmailAsync(Username, Password, FromEmail, FromName, ToEmailAddress, Subject, MessagePlain, MessageHTML, Options, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendTransactionalEmailAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToEmailAddress As String, ByVal Subject As String, ByVal MessagePlain As String, ByVal MessageHTML As String, ByVal Options As String, ByVal userState As Object)
            ' The send callback is created on the first asynchronous send and shared by all later
            ' ones on this instance.
            If (Me.SendTransactionalEmailOperationCompleted Is Nothing) Then
                Me.SendTransactionalEmailOperationCompleted = AddressOf Me.OnSendTransactionalEmailOperationCompleted
            End If
            ' Passing the same non-Nothing userState to two overlapping sends makes the second
            ' call throw. Use a fresh object per send when tracking each one.
            Me.InvokeAsync("SendTransactionalEmail", New Object() {Username, Password, FromEmail, FromName, ToEmailAddress, Subject, MessagePlain, MessageHTML, Options}, Me.SendTransactionalEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendTransactionalEmailOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, a failed asynchronous send leaves no trace, because its
            ' Error is never surfaced.
            If (Not (Me.SendTransactionalEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendTransactionalEmailCompleted(Me, New SendTransactionalEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SendTransactionalEmailRaw", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SendTransactionalEmailRaw(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToEmailAddress As String, ByVal ToHeader As String, ByVal ContentType As String, ByVal Subject As String, ByVal RawMessage As String, ByVal Options As String) As String
            ' Ten strings are sent. ToEmailAddress and ToHeader are separate values, so the
            ' envelope recipient and the header text are passed independently. RawMessage goes
            ' through untouched, apart from XML escaping during serialization.
            Dim results() As Object = Me.Invoke("SendTransactionalEmailRaw", New Object() {Username, Password, FromEmail, FromName, ToEmailAddress, ToHeader, ContentType, Subject, RawMessage, Options})
            ' The raw-send reply is a string read from index 0, in the same way as the plain send.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSendTransactionalEmailRaw(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToEmailAddress As String, ByVal ToHeader As String, ByVal ContentType As String, ByVal Subject As String, ByVal RawMessage As String, ByVal Options As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the raw send. It uses the same ten values and the same order as
            ' SendTransactionalEmailRaw.
            Return Me.BeginInvoke("SendTransactionalEmailRaw", New Object() {Username, Password, FromEmail, FromName, ToEmailAddress, ToHeader, ContentType, Subject, RawMessage, Options}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSendTransactionalEmailRaw(ByVal asyncResult As System.IAsyncResult) As String
            ' Completes the raw send. Any exception from the request surfaces here instead of at
            ' the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendTransactionalEmailRawAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToEmailAddress As String, ByVal ToHeader As String, ByVal ContentType As String, ByVal Subject As String, ByVal RawMessage As String, ByVal Options As String)
            ' Adds a Nothing userState, leaving the ten message values untouched.
            Me.SendTransactionalEmailRawAsync(Username, Password, FromEmail, FromName, ToEmailAddress, ToHeader, ContentType, Subject, RawMessage, Options, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendTransactionalEmailRawAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToEmailAddress As String, ByVal ToHeader As String, ByVal ContentType As String, ByVal Subject As String, ByVal RawMessage As String, ByVal Options As String, ByVal userState As Object)
            ' Each operation keeps its own callback field, so the raw send never shares a
            ' completion path with the plain send even though their signatures look alike.
            If (Me.SendTransactionalEmailRawOperationCompleted Is Nothing) Then
                Me.SendTransactionalEmailRawOperationCompleted = AddressOf Me.OnSendTransactionalEmailRawOperationCompleted
            End If
            ' The raw-send result reaches callers only through SendTransactionalEmailRawCompleted,
            ' raised from OnSendTransactionalEmailRawOperationCompleted.
            Me.InvokeAsync("SendTransactionalEmailRaw", New Object() {Username, Password, FromEmail, FromName, ToEmailAddress, ToHeader, ContentType, Subject, RawMessage, Options}, Me.SendTransactionalEmailRawOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendTransactionalEmailRawOperationCompleted(ByVal arg As Object)
            ' The args object is built only when the raw-send event has at least one subscriber.
            If (Not (Me.SendTransactionalEmailRawCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendTransactionalEmailRawCompleted(Me, New SendTransactionalEmailRawCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddTransactionalGroup", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function AddTransactionalGroup(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As String
            ' Creates a group from three values. The reply string is returned rather than a typed
            ' identifier, so a caller needing the numeric ID can fetch it with
            ' GetTransactionalGroupID.
            Dim results() As Object = Me.Invoke("AddTransactionalGroup", New Object() {Username, Password, GroupName})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginAddTransactionalGroup(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of group creation, with state and callback appended after the three
            ' request values.
            Return Me.BeginInvoke("AddTransactionalGroup", New Object() {Username, Password, GroupName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAddTransactionalGroup(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke for group creation. It must be called with the IAsyncResult from
            ' BeginAddTransactionalGroup.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddTransactionalGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            ' Passes Nothing as userState to the full asynchronous overload.
            Me.AddTransactionalGroupAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddTransactionalGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            ' The group-creation callback is created once and then reused, so its identity stays
            ' the same across calls.
            If (Me.AddTransactionalGroupOperationCompleted Is Nothing) Then
                Me.AddTransactionalGroupOperationCompleted = AddressOf Me.OnAddTransactionalGroupOperationCompleted
            End If
            ' Queues group creation. The outcome arrives through AddTransactionalGroupCompleted.
            Me.InvokeAsync("AddTransactionalGroup", New Object() {Username, Password, GroupName}, Me.AddTransactionalGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTransactionalGroupOperationCompleted(ByVal arg As Object)
            ' The completion is ignored unless AddTransactionalGroupCompleted has a subscriber.
            If (Not (Me.AddTransactionalGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddTransactionalGroupCompleted(Me, New AddTransactionalGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SendTransactionalEmailFromTemplate", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SendTransactionalEmailFromTemplate(ByVal Username As String, ByVal Password As String, ByVal CampaignID As Integer, ByVal ToEmailAddress As String, ByVal PersonalizationFields As String, ByVal PersonalizationValues As String, ByVal PersonalizationColDelimiter As String, ByVal Options As String) As String
            ' Eight values are sent. CampaignID at index 2 is a boxed Integer.
            ' PersonalizationFields and PersonalizationValues each travel as a single string
            ' together with the delimiter that separates their entries, and no splitting or count
            ' check happens in this proxy.
            Dim results() As Object = Me.Invoke("SendTransactionalEmailFromTemplate", New Object() {Username, Password, CampaignID, ToEmailAddress, PersonalizationFields, PersonalizationValues, PersonalizationColDelimiter, Options})
            ' The template-send reply string is taken from index 0 unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSendTransactionalEmailFromTemplate(ByVal Username As String, ByVal Password As String, ByVal CampaignID As Integer, ByVal ToEmailAddress As String, ByVal PersonalizationFields As String, ByVal PersonalizationValues As String, ByVal PersonalizationColDelimiter As String, ByVal Options As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the template send. It keeps CampaignID as an Integer in the same array
            ' position as the blocking call.
            Return Me.BeginInvoke("SendTransactionalEmailFromTemplate", New Object() {Username, Password, CampaignID, ToEmailAddress, PersonalizationFields, PersonalizationValues, PersonalizationColDelimiter, Options}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSendTransactionalEmailFromTemplate(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the template send completes, and rethrows any fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendTransactionalEmailFromTemplateAsync(ByVal Username As String, ByVal Password As String, ByVal CampaignID As Integer, ByVal ToEmailAddress As String, ByVal PersonalizationFields As String, ByVal PersonalizationValues As String, ByVal PersonalizationColDelimiter As String, ByVal Options As String)
            ' Adds a Nothing userState after the eight template-send values.
            Me.SendTransactionalEmailFromTemplateAsync(Username, Password, CampaignID, ToEmailAddress, PersonalizationFields, PersonalizationValues, PersonalizationColDelimiter, Options, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendTransactionalEmailFromTemplateAsync(ByVal Username As String, ByVal Password As String, ByVal CampaignID As Integer, ByVal ToEmailAddress As String, ByVal PersonalizationFields As String, ByVal PersonalizationValues As String, ByVal PersonalizationColDelimiter As String, ByVal Options As String, ByVal userState As Object)
            ' Lazy, one-time creation of the template-send completion delegate, kept for reuse on
            ' later calls.
            If (Me.SendTransactionalEmailFromTemplateOperationCompleted Is Nothing) Then
                Me.SendTransactionalEmailFromTemplateOperationCompleted = AddressOf Me.OnSendTransactionalEmailFromTemplateOperationCompleted
            End If
            ' Argument order mirrors SendTransactionalEmailFromTemplate. Because the base class
            ' serializes positionally, moving PersonalizationColDelimiter would change which XML
            ' element receives it.
            Me.InvokeAsync("SendTransactionalEmailFromTemplate", New Object() {Username, Password, CampaignID, ToEmailAddress, PersonalizationFields, PersonalizationValues, PersonalizationColDelimiter, Options}, Me.SendTransactionalEmailFromTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendTransactionalEmailFromTemplateOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the template-send result is dropped, errors included.
            If (Not (Me.SendTransactionalEmailFromTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendTransactionalEmailFromTemplateCompleted(Me, New SendTransactionalEmailFromTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetGroupMemberCount", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function GetGroupMemberCount(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As Integer
            ' Unlike most operations here, this one returns an Integer, and it sends only
            ' credentials and the group name.
            Dim results() As Object = Me.Invoke("GetGroupMemberCount", New Object() {Username, Password, GroupName})
            ' results(0) holds a boxed Integer, so CType unboxes it. Under VB conversion rules a
            ' Nothing element converts to 0, so a missing value reads as an empty group.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function BeginGetGroupMemberCount(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the member count. It returns an IAsyncResult that must later be passed
            ' to EndGetGroupMemberCount.
            Return Me.BeginInvoke("GetGroupMemberCount", New Object() {Username, Password, GroupName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetGroupMemberCount(ByVal asyncResult As System.IAsyncResult) As Integer
            ' Uses the same Integer conversion as the blocking call, so a Nothing result also
            ' comes back as 0 here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetGroupMemberCountAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            ' Forwards with a Nothing userState.
            Me.GetGroupMemberCountAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetGroupMemberCountAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            ' The member-count callback is created once and shared by all later asynchronous
            ' counts on this instance.
            If (Me.GetGroupMemberCountOperationCompleted Is Nothing) Then
                Me.GetGroupMemberCountOperationCompleted = AddressOf Me.OnGetGroupMemberCountOperationCompleted
            End If
            ' Queues the count. The Integer arrives in the Results array passed to
            ' OnGetGroupMemberCountOperationCompleted.
            Me.InvokeAsync("GetGroupMemberCount", New Object() {Username, Password, GroupName}, Me.GetGroupMemberCountOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetGroupMemberCountOperationCompleted(ByVal arg As Object)
            ' The event args are built only when a handler is attached.
            If (Not (Me.GetGroupMemberCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetGroupMemberCountCompleted(Me, New GetGroupMemberCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/IsMemberInGroup", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function IsMemberInGroup(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String) As Boolean
            ' Four values are sent: credentials, the group name and the address to look up. The
            ' reply is a Boolean.
            Dim results() As Object = Me.Invoke("IsMemberInGroup", New Object() {Username, Password, GroupName, EmailAddress})
            ' CType unboxes the Boolean. A Nothing element would convert to False, which cannot be
            ' told apart from "not a member".
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginIsMemberInGroup(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the membership check. It carries the same four values plus callback
            ' and state.
            Return Me.BeginInvoke("IsMemberInGroup", New Object() {Username, Password, GroupName, EmailAddress}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndIsMemberInGroup(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Completes the membership check. A fault is thrown here rather than being reported as
            ' False.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsMemberInGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String)
            ' Passes Nothing as userState, so overlapping membership checks are not told apart by
            ' UserState.
            Me.IsMemberInGroupAsync(Username, Password, GroupName, EmailAddress, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsMemberInGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal userState As Object)
            ' The membership-check callback is built on first use and then kept in its field.
            If (Me.IsMemberInGroupOperationCompleted Is Nothing) Then
                Me.IsMemberInGroupOperationCompleted = AddressOf Me.OnIsMemberInGroupOperationCompleted
            End If
            ' Queues the membership check. Its Boolean answer is delivered through
            ' IsMemberInGroupCompleted.
            Me.InvokeAsync("IsMemberInGroup", New Object() {Username, Password, GroupName, EmailAddress}, Me.IsMemberInGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsMemberInGroupOperationCompleted(ByVal arg As Object)
            ' The membership result is discarded when IsMemberInGroupCompleted has no subscribers.
            If (Not (Me.IsMemberInGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsMemberInGroupCompleted(Me, New IsMemberInGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/ImportGroupMembersFromData", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function ImportGroupMembersFromData(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal ImportData As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String) As String
            ' Eight strings are sent. ImportData is one delimited block, and the FieldNames,
            ' ColumnDelimiter, RowDelimiter and TextQualifier values travel alongside it unparsed.
            ' Note that the column delimiter comes before the row delimiter here, which is the
            ' reverse of the report call above.
            Dim results() As Object = Me.Invoke("ImportGroupMembersFromData", New Object() {Username, Password, GroupName, FieldNames, ImportData, ColumnDelimiter, RowDelimiter, TextQualifier})
            ' The import reply string is returned as-is from index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginImportGroupMembersFromData(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal ImportData As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the import. It is useful for large ImportData strings, where the
            ' blocking call would hold the thread for the whole upload.
            Return Me.BeginInvoke("ImportGroupMembersFromData", New Object() {Username, Password, GroupName, FieldNames, ImportData, ColumnDelimiter, RowDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndImportGroupMembersFromData(ByVal asyncResult As System.IAsyncResult) As String
            ' Finishes the import started by BeginImportGroupMembersFromData, blocking if it is
            ' still running and rethrowing any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportGroupMembersFromDataAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal ImportData As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String)
            ' Appends a Nothing userState to the eight import values.
            Me.ImportGroupMembersFromDataAsync(Username, Password, GroupName, FieldNames, ImportData, ColumnDelimiter, RowDelimiter, TextQualifier, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportGroupMembersFromDataAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal ImportData As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The import callback is created once and shared by all later asynchronous imports on
            ' this proxy.
            If (Me.ImportGroupMembersFromDataOperationCompleted Is Nothing) Then
                Me.ImportGroupMembersFromDataOperationCompleted = AddressOf Me.OnImportGroupMembersFromDataOperationCompleted
            End If
            ' Same positional order as ImportGroupMembersFromData. The base class maps each array
            ' slot to the parameter in that position of the blocking method.
            Me.InvokeAsync("ImportGroupMembersFromData", New Object() {Username, Password, GroupName, FieldNames, ImportData, ColumnDelimiter, RowDelimiter, TextQualifier}, Me.ImportGroupMembersFromDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportGroupMembersFromDataOperationCompleted(ByVal arg As Object)
            ' The import args are built only when ImportGroupMembersFromDataCompleted has a
            ' subscriber, so without one the import result and any error are lost.
            If (Not (Me.ImportGroupMembersFromDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ImportGroupMembersFromDataCompleted(Me, New ImportGroupMembersFromDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
