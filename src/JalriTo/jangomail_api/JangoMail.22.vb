' Exposes remote SOAP operations for bounce lists and for editing groups, group fields and group
' members as methods on a partial SoapHttpClientProtocol subclass. Each operation can be called in
' up to three styles, and all of them share one operation-name string and one argument order. A
' blocking call goes through Invoke, a Begin/End pair goes through BeginInvoke and EndInvoke, and
' the event-based ...Async overloads go through InvokeAsync. For the event-based style, the longer
' overload lazily creates a cached SendOrPostCallback field and passes it to InvokeAsync. On
' completion that callback reaches a private On...OperationCompleted handler, which repackages the
' outcome into a typed event-args object and raises the public ...Completed event. Every request
' shown puts Username and Password first, and every call returns the first result element as a
' String.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jangomail_api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' InvokeAsync calls this through the cached delegate when the GetBounceListAll request
        ''' finishes. The base class posts it through the AsyncOperation it created at start, so
        ''' when the call began on a thread with a UI synchronization context, this runs back on
        ''' that thread.
        ''' </summary>
        Private Sub OnGetBounceListAllOperationCompleted(ByVal arg As Object)
            ' This reads as Not (field Is Nothing) because Is binds tighter than Not. When no
            ' handler is attached to GetBounceListAllCompleted, the completion is dropped,
            ' including any error it carries, and no event-args object is built.
            If (Not (Me.GetBounceListAllCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs through the untyped
                ' SendOrPostCallback parameter. This cast recovers its Results, Error, Cancelled
                ' and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded unchanged alongside Results, so a subscriber
                ' can tell a fault or a cancellation apart from a real reply. UserState returns
                ' whatever the caller passed to the Async overload.
                RaiseEvent GetBounceListAllCompleted(Me, New GetBounceListAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument becomes the SOAPAction header. Literal use with Wrapped style makes
        ''' the body a single GetBounceListAll2 element in the given namespace. Its children are the
        ''' parameters, named after the declared parameters and in declared order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetBounceListAll2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBounceListAll2(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' Invoke looks up this method's serialization metadata by the name string, so the
            ' string must stay equal to the method name. The array must follow the declared
            ' parameter order. Since is sent exactly as the caller's string; nothing here formats
            ' or checks it as a date. A SOAP fault or transport failure is thrown from this line.
            Dim results() As Object = Me.Invoke("GetBounceListAll2", New Object() {Username, Password, Since})
            ' results(0) holds the deserialized return value. If the reply has no return element
            ' it is Nothing, and CType passes Nothing through rather than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This starts the same request without blocking. asyncState comes back as the AsyncState
        ''' of the returned IAsyncResult. The callback is not marshaled to the caller's
        ''' synchronization context, unlike the event-based path below.
        ''' </summary>
        Public Function BeginGetBounceListAll2(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBounceListAll2", New Object() {Username, Password, Since}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only the IAsyncResult returned by BeginGetBounceListAll2. EndInvoke blocks if the
        ''' call is still running, and it rethrows here any failure that happened after Begin
        ''' returned.
        ''' </summary>
        Public Function EndGetBounceListAll2(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state, so the completion event reports a UserState of
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub GetBounceListAll2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetBounceListAll2Async(Username, Password, Since, Nothing)
        End Sub
        
        Public Overloads Sub GetBounceListAll2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            ' The delegate field is built on the first event-based call and reused afterwards.
            ' Every later call therefore hands InvokeAsync the same callback instance.
            If (Me.GetBounceListAll2OperationCompleted Is Nothing) Then
                Me.GetBounceListAll2OperationCompleted = AddressOf Me.OnGetBounceListAll2OperationCompleted
            End If
            ' Returns at once. InvokeAsync captures the current synchronization context and later
            ' invokes the cached delegate with an InvokeCompletedEventArgs, which leads to
            ' OnGetBounceListAll2OperationCompleted.
            Me.InvokeAsync("GetBounceListAll2", New Object() {Username, Password, Since}, Me.GetBounceListAll2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished GetBounceListAll2Async call. It converts the generic completion
        ''' data into GetBounceListAll2CompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnGetBounceListAll2OperationCompleted(ByVal arg As Object)
            ' Without subscribers, the outcome of GetBounceListAll2Async, including an exception,
            ' is discarded silently.
            If (Not (Me.GetBounceListAll2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across in the same order as
                ' the base event-args constructor expects.
                RaiseEvent GetBounceListAll2Completed(Me, New GetBounceListAll2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from GetBounceListAll2 only in the action string and the wrapper element name.
        ''' The three string parameters and the String result are the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetBounceListNormal2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBounceListNormal2(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' For example, GetBounceListNormal2(u, p, s) sends a GetBounceListNormal2 element
            ' whose children are Username=u, Password=p and Since=s.
            Dim results() As Object = Me.Invoke("GetBounceListNormal2", New Object() {Username, Password, Since})
            ' The reply's first element is returned as a String, or as Nothing when the reply has
            ' no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The name string must match the synchronous method, because BeginInvoke uses that
        ''' method's metadata to build the request.
        ''' </summary>
        Public Function BeginGetBounceListNormal2(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBounceListNormal2", New Object() {Username, Password, Since}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the request started by BeginGetBounceListNormal2 completes, then returns
        ''' its string result or throws its failure.
        ''' </summary>
        Public Function EndGetBounceListNormal2(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that supplies Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetBounceListNormal2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetBounceListNormal2Async(Username, Password, Since, Nothing)
        End Sub
        
        Public Overloads Sub GetBounceListNormal2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            ' Lazy creation means the first GetBounceListNormal2Async call allocates the delegate
            ' and later calls reuse it.
            If (Me.GetBounceListNormal2OperationCompleted Is Nothing) Then
                Me.GetBounceListNormal2OperationCompleted = AddressOf Me.OnGetBounceListNormal2OperationCompleted
            End If
            ' The same operation name and argument order as the blocking call. Only the completion
            ' path differs.
            Me.InvokeAsync("GetBounceListNormal2", New Object() {Username, Password, Since}, Me.GetBounceListNormal2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBounceListNormal2OperationCompleted(ByVal arg As Object)
            ' Raising the event is skipped entirely when GetBounceListNormal2Completed has no
            ' handler attached.
            If (Not (Me.GetBounceListNormal2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object receives the raw result array, so reading the result is
                ' left to GetBounceListNormal2CompletedEventArgs.
                RaiseEvent GetBounceListNormal2Completed(Me, New GetBounceListNormal2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three-string shape as the other bounce-list calls. Only the action string and
        ''' element name GetBounceListNormal_IncludePast2 differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetBounceListNormal_IncludePast2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBounceListNormal_IncludePast2(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' The underscore in the operation name is part of the string Invoke matches against
            ' the method name. Renaming either one alone breaks the lookup.
            Dim results() As Object = Me.Invoke("GetBounceListNormal_IncludePast2", New Object() {Username, Password, Since})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' BeginInvoke validates the method name and builds the request before returning. The
        ''' network exchange then continues in the background.
        ''' </summary>
        Public Function BeginGetBounceListNormal_IncludePast2(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBounceListNormal_IncludePast2", New Object() {Username, Password, Since}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke returns the same result array that Invoke would, so index 0 is again the
        ''' String reply.
        ''' </summary>
        Public Function EndGetBounceListNormal_IncludePast2(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Delegates to the overload with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub GetBounceListNormal_IncludePast2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetBounceListNormal_IncludePast2Async(Username, Password, Since, Nothing)
        End Sub
        
        Public Overloads Sub GetBounceListNormal_IncludePast2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            ' Caching the callback in a field keeps one delegate instance for all
            ' GetBounceListNormal_IncludePast2Async calls on this client.
            If (Me.GetBounceListNormal_IncludePast2OperationCompleted Is Nothing) Then
                Me.GetBounceListNormal_IncludePast2OperationCompleted = AddressOf Me.OnGetBounceListNormal_IncludePast2OperationCompleted
            End If
            ' Completion flows to OnGetBounceListNormal_IncludePast2OperationCompleted via the
            ' cached delegate, not to a caller-supplied callback.
            Me.InvokeAsync("GetBounceListNormal_IncludePast2", New Object() {Username, Password, Since}, Me.GetBounceListNormal_IncludePast2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBounceListNormal_IncludePast2OperationCompleted(ByVal arg As Object)
            ' The check on the event's backing field avoids building event args when nothing
            ' listens.
            If (Not (Me.GetBounceListNormal_IncludePast2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in GetBounceListNormal_IncludePast2CompletedEventArgs
                ' before raising the public event.
                RaiseEvent GetBounceListNormal_IncludePast2Completed(Me, New GetBounceListNormal_IncludePast2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string and wrapper element are DeleteGroupByID. Unlike the bounce calls, the
        ''' third parameter is an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteGroupByID", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteGroupByID(ByVal Username As String, ByVal Password As String, ByVal GroupID As Integer) As String
            ' GroupID is boxed into the object array and serialized as an integer element. For
            ' example, GroupID 42 is sent as a GroupID child with value 42. Zero or negative
            ' values are sent unchanged, because no range check happens here.
            Dim results() As Object = Me.Invoke("DeleteGroupByID", New Object() {Username, Password, GroupID})
            ' The service's reply string is returned unchanged. Interpreting it as success or
            ' failure is left to the caller.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The same boxed argument array as the blocking call, so the element order Username,
        ''' Password, GroupID is preserved.
        ''' </summary>
        Public Function BeginDeleteGroupByID(ByVal Username As String, ByVal Password As String, ByVal GroupID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteGroupByID", New Object() {Username, Password, GroupID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any failure of the delete request surfaces as an exception from this call, not from
        ''' BeginDeleteGroupByID.
        ''' </summary>
        Public Function EndDeleteGroupByID(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub DeleteGroupByIDAsync(ByVal Username As String, ByVal Password As String, ByVal GroupID As Integer)
            Me.DeleteGroupByIDAsync(Username, Password, GroupID, Nothing)
        End Sub
        
        Public Overloads Sub DeleteGroupByIDAsync(ByVal Username As String, ByVal Password As String, ByVal GroupID As Integer, ByVal userState As Object)
            ' The delegate for DeleteGroupByID completions is created only once per client
            ' instance.
            If (Me.DeleteGroupByIDOperationCompleted Is Nothing) Then
                Me.DeleteGroupByIDOperationCompleted = AddressOf Me.OnDeleteGroupByIDOperationCompleted
            End If
            ' The Integer GroupID travels in the same position as in the synchronous call.
            Me.InvokeAsync("DeleteGroupByID", New Object() {Username, Password, GroupID}, Me.DeleteGroupByIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteGroupByIDOperationCompleted(ByVal arg As Object)
            ' With no handler on DeleteGroupByIDCompleted, a failed delete is not reported
            ' anywhere.
            If (Not (Me.DeleteGroupByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw result array to DeleteGroupByIDCompletedEventArgs along with the
                ' error, cancel flag and user state.
                RaiseEvent DeleteGroupByIDCompleted(Me, New DeleteGroupByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six parameters, all strings. The wrapper element is Groups_EditMember_ByAddress, and its
        ''' children follow the declared order from Username to NewFieldValue.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_EditMember_ByAddress", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_EditMember_ByAddress(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldName As String, ByVal NewFieldValue As String) As String
            ' Values are matched to element names by position. Swapping EmailAddress and FieldName
            ' in this array would send each value under the other's element name, and no error
            ' would be raised locally.
            Dim results() As Object = Me.Invoke("Groups_EditMember_ByAddress", New Object() {Username, Password, GroupName, EmailAddress, FieldName, NewFieldValue})
            ' Returns the first reply element, or Nothing when the reply has no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' callback and asyncState follow the six operation arguments. They are not part of the
        ''' SOAP body.
        ''' </summary>
        Public Function BeginGroups_EditMember_ByAddress(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldName As String, ByVal NewFieldValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Groups_EditMember_ByAddress", New Object() {Username, Password, GroupName, EmailAddress, FieldName, NewFieldValue}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the request started by BeginGroups_EditMember_ByAddress and returns its String
        ''' reply.
        ''' </summary>
        Public Function EndGroups_EditMember_ByAddress(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Adds Nothing as the seventh argument, the user state.
        ''' </summary>
        Public Overloads Sub Groups_EditMember_ByAddressAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldName As String, ByVal NewFieldValue As String)
            Me.Groups_EditMember_ByAddressAsync(Username, Password, GroupName, EmailAddress, FieldName, NewFieldValue, Nothing)
        End Sub
        
        Public Overloads Sub Groups_EditMember_ByAddressAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldName As String, ByVal NewFieldValue As String, ByVal userState As Object)
            ' The first call creates the delegate and every later call reuses it.
            If (Me.Groups_EditMember_ByAddressOperationCompleted Is Nothing) Then
                Me.Groups_EditMember_ByAddressOperationCompleted = AddressOf Me.OnGroups_EditMember_ByAddressOperationCompleted
            End If
            ' The argument array must mirror the synchronous call exactly, because InvokeAsync
            ' uses the same method metadata.
            Me.InvokeAsync("Groups_EditMember_ByAddress", New Object() {Username, Password, GroupName, EmailAddress, FieldName, NewFieldValue}, Me.Groups_EditMember_ByAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnGroups_EditMember_ByAddressOperationCompleted(ByVal arg As Object)
            ' The completion is dropped when Groups_EditMember_ByAddressCompleted has no
            ' subscribers.
            If (Not (Me.Groups_EditMember_ByAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the raw results plus the error, cancel flag and the
                ' userState given to the Async call.
                RaiseEvent Groups_EditMember_ByAddressCompleted(Me, New Groups_EditMember_ByAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as the by-address edit, except that the fourth parameter is an Integer
        ''' GroupMemberID instead of an e-mail string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_EditMember_ByID", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_EditMember_ByID(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal GroupMemberID As Integer, ByVal FieldName As String, ByVal NewFieldValue As String) As String
            ' GroupMemberID is boxed at index 3, between the string arguments, matching its
            ' declared position.
            Dim results() As Object = Me.Invoke("Groups_EditMember_ByID", New Object() {Username, Password, GroupName, GroupMemberID, FieldName, NewFieldValue})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The Integer member ID keeps the same position here as in the blocking call.
        ''' </summary>
        Public Function BeginGroups_EditMember_ByID(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal GroupMemberID As Integer, ByVal FieldName As String, ByVal NewFieldValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Groups_EditMember_ByID", New Object() {Username, Password, GroupName, GroupMemberID, FieldName, NewFieldValue}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Throws any failure of the edit request and otherwise returns the reply string.
        ''' </summary>
        Public Function EndGroups_EditMember_ByID(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub Groups_EditMember_ByIDAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal GroupMemberID As Integer, ByVal FieldName As String, ByVal NewFieldValue As String)
            Me.Groups_EditMember_ByIDAsync(Username, Password, GroupName, GroupMemberID, FieldName, NewFieldValue, Nothing)
        End Sub
        
        Public Overloads Sub Groups_EditMember_ByIDAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal GroupMemberID As Integer, ByVal FieldName As String, ByVal NewFieldValue As String, ByVal userState As Object)
            ' Lazily creates the shared completion delegate for Groups_EditMember_ByID.
            If (Me.Groups_EditMember_ByIDOperationCompleted Is Nothing) Then
                Me.Groups_EditMember_ByIDOperationCompleted = AddressOf Me.OnGroups_EditMember_ByIDOperationCompleted
            End If
            ' The request is queued without blocking, and completion arrives through
            ' OnGroups_EditMember_ByIDOperationCompleted.
            Me.InvokeAsync("Groups_EditMember_ByID", New Object() {Username, Password, GroupName, GroupMemberID, FieldName, NewFieldValue}, Me.Groups_EditMember_ByIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGroups_EditMember_ByIDOperationCompleted(ByVal arg As Object)
            ' Skips event construction when nobody listens to Groups_EditMember_ByIDCompleted.
            If (Not (Me.Groups_EditMember_ByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds Groups_EditMember_ByIDCompletedEventArgs from the generic completion
                ' data.
                RaiseEvent Groups_EditMember_ByIDCompleted(Me, New Groups_EditMember_ByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the group by a GroupName string, where DeleteGroupByID uses an Integer;
        ''' otherwise the calls have the same shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteGroupByName", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteGroupByName(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As String
            ' GroupName is sent exactly as given, with no trimming or case change on this side.
            Dim results() As Object = Me.Invoke("DeleteGroupByName", New Object() {Username, Password, GroupName})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the delete-by-name request, and EndDeleteGroupByName must later be called with
        ''' the returned IAsyncResult.
        ''' </summary>
        Public Function BeginDeleteGroupByName(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteGroupByName", New Object() {Username, Password, GroupName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the reply string, or rethrows the failure of the request.
        ''' </summary>
        Public Function EndDeleteGroupByName(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub DeleteGroupByNameAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.DeleteGroupByNameAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        Public Overloads Sub DeleteGroupByNameAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            ' The delegate field for this operation is filled once and then reused.
            If (Me.DeleteGroupByNameOperationCompleted Is Nothing) Then
                Me.DeleteGroupByNameOperationCompleted = AddressOf Me.OnDeleteGroupByNameOperationCompleted
            End If
            ' The argument order Username, Password, GroupName matches the blocking call.
            Me.InvokeAsync("DeleteGroupByName", New Object() {Username, Password, GroupName}, Me.DeleteGroupByNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteGroupByNameOperationCompleted(ByVal arg As Object)
            ' Completion, including any failure, is discarded when DeleteGroupByNameCompleted has
            ' no handlers.
            If (Not (Me.DeleteGroupByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive DeleteGroupByNameCompletedEventArgs built from the generic
                ' completion data.
                RaiseEvent DeleteGroupByNameCompleted(Me, New DeleteGroupByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four string parameters. FieldName is the field added to the group named by GroupName.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddGroupField", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddGroupField(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String) As String
            ' Both GroupName and FieldName are passed through unchanged. Any validation of the
            ' field name is not done on this side.
            Dim results() As Object = Me.Invoke("AddGroupField", New Object() {Username, Password, GroupName, FieldName})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts AddGroupField without blocking. The callback and state are not sent to the
        ''' service.
        ''' </summary>
        Public Function BeginAddGroupField(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddGroupField", New Object() {Username, Password, GroupName, FieldName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes AddGroupField and returns its String reply.
        ''' </summary>
        Public Function EndAddGroupField(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub AddGroupFieldAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String)
            Me.AddGroupFieldAsync(Username, Password, GroupName, FieldName, Nothing)
        End Sub
        
        Public Overloads Sub AddGroupFieldAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String, ByVal userState As Object)
            ' Creates the AddGroupField completion delegate on first use.
            If (Me.AddGroupFieldOperationCompleted Is Nothing) Then
                Me.AddGroupFieldOperationCompleted = AddressOf Me.OnAddGroupFieldOperationCompleted
            End If
            ' Uses the same four-element argument array as the blocking call.
            Me.InvokeAsync("AddGroupField", New Object() {Username, Password, GroupName, FieldName}, Me.AddGroupFieldOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddGroupFieldOperationCompleted(ByVal arg As Object)
            ' No handler on AddGroupFieldCompleted means the result is lost.
            If (Not (Me.AddGroupFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddGroupFieldCompleted(Me, New AddGroupFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same four-string signature as AddGroupField. Only the action string and element name
        ''' AddGroupField_Big differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddGroupField_Big", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddGroupField_Big(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String) As String
            ' The name string includes the _Big suffix and must stay equal to this method's name
            ' for Invoke to find its metadata.
            Dim results() As Object = Me.Invoke("AddGroupField_Big", New Object() {Username, Password, GroupName, FieldName})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts AddGroupField_Big without blocking.
        ''' </summary>
        Public Function BeginAddGroupField_Big(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddGroupField_Big", New Object() {Username, Password, GroupName, FieldName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure of the AddGroupField_Big request.
        ''' </summary>
        Public Function EndAddGroupField_Big(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub AddGroupField_BigAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String)
            Me.AddGroupField_BigAsync(Username, Password, GroupName, FieldName, Nothing)
        End Sub
        
        Public Overloads Sub AddGroupField_BigAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String, ByVal userState As Object)
            ' Creates the completion delegate once per client.
            If (Me.AddGroupField_BigOperationCompleted Is Nothing) Then
                Me.AddGroupField_BigOperationCompleted = AddressOf Me.OnAddGroupField_BigOperationCompleted
            End If
            Me.InvokeAsync("AddGroupField_Big", New Object() {Username, Password, GroupName, FieldName}, Me.AddGroupField_BigOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Marshals the AddGroupField_Big completion into its typed event.
        ''' </summary>
        Private Sub OnAddGroupField_BigOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddGroupField_BigCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddGroupField_BigCompleted(Me, New AddGroupField_BigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes a field from a group. The signature matches AddGroupField, but the action string
        ''' is DeleteGroupField.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteGroupField", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteGroupField(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String) As String
            ' The argument array follows the declared order Username, Password, GroupName,
            ' FieldName.
            Dim results() As Object = Me.Invoke("DeleteGroupField", New Object() {Username, Password, GroupName, FieldName})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts DeleteGroupField without blocking.
        ''' </summary>
        Public Function BeginDeleteGroupField(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteGroupField", New Object() {Username, Password, GroupName, FieldName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the reply of the DeleteGroupField request or throws its failure.
        ''' </summary>
        Public Function EndDeleteGroupField(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub DeleteGroupFieldAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String)
            Me.DeleteGroupFieldAsync(Username, Password, GroupName, FieldName, Nothing)
        End Sub
        
        Public Overloads Sub DeleteGroupFieldAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldName As String, ByVal userState As Object)
            ' Creates the delegate for DeleteGroupField completions on first use.
            If (Me.DeleteGroupFieldOperationCompleted Is Nothing) Then
                Me.DeleteGroupFieldOperationCompleted = AddressOf Me.OnDeleteGroupFieldOperationCompleted
            End If
            Me.InvokeAsync("DeleteGroupField", New Object() {Username, Password, GroupName, FieldName}, Me.DeleteGroupFieldOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteGroupFieldOperationCompleted(ByVal arg As Object)
            ' The completion is skipped when DeleteGroupFieldCompleted has no subscribers.
            If (Not (Me.DeleteGroupFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteGroupFieldCompleted(Me, New DeleteGroupFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends field names and values as two single strings. AddGroupMember below sends them as
        ''' string arrays instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddGroupMemberString", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddGroupMemberString(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldNames As String, ByVal FieldValues As String) As String
            ' FieldNames and FieldValues are sent unchanged. Any splitting or pairing of the two
            ' strings is not done on this side.
            Dim results() As Object = Me.Invoke("AddGroupMemberString", New Object() {Username, Password, GroupName, EmailAddress, FieldNames, FieldValues})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts AddGroupMemberString without blocking, using the same six-element argument array.
        ''' </summary>
        Public Function BeginAddGroupMemberString(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldNames As String, ByVal FieldValues As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddGroupMemberString", New Object() {Username, Password, GroupName, EmailAddress, FieldNames, FieldValues}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes AddGroupMemberString and returns its String reply.
        ''' </summary>
        Public Function EndAddGroupMemberString(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub AddGroupMemberStringAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldNames As String, ByVal FieldValues As String)
            Me.AddGroupMemberStringAsync(Username, Password, GroupName, EmailAddress, FieldNames, FieldValues, Nothing)
        End Sub
        
        Public Overloads Sub AddGroupMemberStringAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldNames As String, ByVal FieldValues As String, ByVal userState As Object)
            ' Creates the AddGroupMemberString completion delegate once and then reuses it.
            If (Me.AddGroupMemberStringOperationCompleted Is Nothing) Then
                Me.AddGroupMemberStringOperationCompleted = AddressOf Me.OnAddGroupMemberStringOperationCompleted
            End If
            Me.InvokeAsync("AddGroupMemberString", New Object() {Username, Password, GroupName, EmailAddress, FieldNames, FieldValues}, Me.AddGroupMemberStringOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddGroupMemberStringOperationCompleted(ByVal arg As Object)
            ' Nothing is raised for AddGroupMemberString when no handler is attached.
            If (Not (Me.AddGroupMemberStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddGroupMemberStringCompleted(Me, New AddGroupMemberStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The last two parameters are string arrays, which XmlSerializer writes as elements
        ''' containing one string child per item.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddGroupMember", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddGroupMember(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldNames() As String, ByVal FieldValues() As String) As String
            ' Nothing here checks that FieldNames and FieldValues are non-Nothing or have equal
            ' lengths. For example, two names and three values are sent as given.
            Dim results() As Object = Me.Invoke("AddGroupMember", New Object() {Username, Password, GroupName, EmailAddress, FieldNames, FieldValues})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes the same array references as the blocking call. Changing the arrays before the
        ''' request is serialized could change what is sent.
        ''' </summary>
        Public Function BeginAddGroupMember(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldNames() As String, ByVal FieldValues() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddGroupMember", New Object() {Username, Password, GroupName, EmailAddress, FieldNames, FieldValues}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes AddGroupMember and returns its String reply, or throws the request's failure.
        ''' </summary>
        Public Function EndAddGroupMember(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload taking a userState, passing Nothing.
        ''' </summary>
        Public Overloads Sub AddGroupMemberAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldNames() As String, ByVal FieldValues() As String)
            Me.AddGroupMemberAsync(Username, Password, GroupName, EmailAddress, FieldNames, FieldValues, Nothing)
        End Sub
        
    End Class
    
End Namespace
