' Exposes operations of a remote SOAP mail service as methods on a client proxy built on
' SoapHttpClientProtocol. Every operation shown takes a username, a password and one more value,
' and returns the single string the service sends back. Each operation has three forms that build
' the same request: a blocking call through Invoke, a Begin/End pair over BeginInvoke and
' EndInvoke, and an event-based Async pair over InvokeAsync. In the event-based form, a completion
' delegate created on first use is handed to InvokeAsync. When the reply arrives, that delegate
' repackages the InvokeCompletedEventArgs into the operation's own completed-event arguments and
' raises the matching event if a handler is attached.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteUnsubscribe", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteUnsubscribe(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String) As String
            ' Invoke finds the SOAP description of the proxy method whose name it is given, so
            ' this string must match the method name exactly. The array elements are serialized in
            ' order as the Username, Password and EmailAddress children of one wrapped
            ' DeleteUnsubscribe element in the service namespace, as literal XML. A fault returned
            ' by the service surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("DeleteUnsubscribe", New Object() {Username, Password, EmailAddress})
            ' The reply has one out value, the operation's string result, so it sits at index 0.
            ' CType from Object to String passes a Nothing result through as Nothing instead of
            ' failing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginDeleteUnsubscribe(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once with the request in flight. The IAsyncResult must later be passed to
            ' EndDeleteUnsubscribe to get the reply. If callback is given, it runs when the
            ' response is in, and asyncState can be read back from the IAsyncResult's AsyncState.
            Return Me.BeginInvoke("DeleteUnsubscribe", New Object() {Username, Password, EmailAddress}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDeleteUnsubscribe(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call has not finished yet. It then either hands back the out
            ' values or rethrows the exception the request met, so a failure of a Begin call only
            ' becomes visible here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteUnsubscribeAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String)
            ' Delegates to the four-argument overload with no caller token. The reply still
            ' arrives through the DeleteUnsubscribeCompleted event, but its UserState will be
            ' Nothing.
            Me.DeleteUnsubscribeAsync(Username, Password, EmailAddress, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteUnsubscribeAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal userState As Object)
            ' The completion delegate is created only on the first async call. Every later
            ' DeleteUnsubscribeAsync call on this instance reuses it, so all of them funnel into
            ' the same handler below.
            If (Me.DeleteUnsubscribeOperationCompleted Is Nothing) Then
                Me.DeleteUnsubscribeOperationCompleted = AddressOf Me.OnDeleteUnsubscribeOperationCompleted
            End If
            ' InvokeAsync returns immediately. The reply, or the exception, is posted to the
            ' completion delegate through the synchronization context captured at this call, so on
            ' a UI thread the handler and the event run back on that thread. userState is the key
            ' CancelAsync takes to cancel this particular call.
            Me.InvokeAsync("DeleteUnsubscribe", New Object() {Username, Password, EmailAddress}, Me.DeleteUnsubscribeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives an InvokeCompletedEventArgs typed as Object, because the callback delegate
        ''' InvokeAsync accepts has a single Object parameter. Turns it into the strongly typed
        ''' completed event for this operation.
        ''' </summary>
        Private Sub OnDeleteUnsubscribeOperationCompleted(ByVal arg As Object)
            ' DeleteUnsubscribeCompletedEvent is the backing field Visual Basic generates for the
            ' DeleteUnsubscribeCompleted event. It is Nothing while no handler is attached, and in
            ' that case the reply, including any error it carries, is dropped without building
            ' arguments.
            If (Not (Me.DeleteUnsubscribeCompletedEvent) Is Nothing) Then
                ' InvokeAsync posts an InvokeCompletedEventArgs to the completion delegate it was
                ' given, which is what this cast relies on.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards all four parts of the reply. Results holds the out values with the
                ' string at index 0, and Error is set when the request failed. Cancelled reports a
                ' CancelAsync for this userState, and UserState returns the caller's token so one
                ' handler can tell concurrent calls apart.
                RaiseEvent DeleteUnsubscribeCompleted(Me, New DeleteUnsubscribeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddBounce", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddBounce(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String) As String
            ' Builds the same request shape as DeleteUnsubscribe under the operation name
            ' AddBounce. EmailAddress goes out exactly as given, with no client-side format check,
            ' so only the returned string tells whether the service accepted it.
            Dim results() As Object = Me.Invoke("AddBounce", New Object() {Username, Password, EmailAddress})
            ' The answer is passed back as one opaque string. Any structure inside it is left for
            ' the caller to interpret.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginAddBounce(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin and End forms must be paired by operation. An IAsyncResult from
            ' BeginAddBounce belongs with EndAddBounce, whose cast assumes the first out value is
            ' a string.
            Return Me.BeginInvoke("AddBounce", New Object() {Username, Password, EmailAddress}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAddBounce(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reached only after EndInvoke has returned without throwing, so a failed request
            ' never gets this far.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddBounceAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String)
            ' Overload for callers that do not need to match replies to requests. Passing Nothing
            ' leaves UserState empty in the AddBounceCompleted arguments.
            Me.AddBounceAsync(Username, Password, EmailAddress, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddBounceAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal userState As Object)
            ' The event is raised only when the reply arrives, not when the call starts. A handler
            ' attached to AddBounceCompleted after this call but before the reply still receives
            ' it.
            If (Me.AddBounceOperationCompleted Is Nothing) Then
                Me.AddBounceOperationCompleted = AddressOf Me.OnAddBounceOperationCompleted
            End If
            ' The argument array must line up with the parameters of the AddBounce method carrying
            ' the SOAP attribute, because InvokeAsync serializes it using that method's
            ' description.
            Me.InvokeAsync("AddBounce", New Object() {Username, Password, EmailAddress}, Me.AddBounceOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddBounceOperationCompleted(ByVal arg As Object)
            ' With no AddBounceCompleted handler attached, a failed AddBounceAsync call is never
            ' reported, since its Error is never read.
            If (Not (Me.AddBounceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Example: AddBounceAsync(user, pass, addr, token) whose request succeeds raises
                ' AddBounceCompleted with Error Nothing, Cancelled False and UserState equal to
                ' token.
                RaiseEvent AddBounceCompleted(Me, New AddBounceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/CheckBounce", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckBounce(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String) As String
            ' Example: CheckBounce("u", "p", "addr") sends a wrapped CheckBounce element with
            ' Username u, Password p and EmailAddress addr. It returns whatever string the service
            ' put in its result element.
            Dim results() As Object = Me.Invoke("CheckBounce", New Object() {Username, Password, EmailAddress})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginCheckBounce(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The credentials and address are captured in a new array at this moment, so
            ' reassigning the caller's string variables afterwards does not change the request in
            ' flight.
            Return Me.BeginInvoke("CheckBounce", New Object() {Username, Password, EmailAddress}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCheckBounce(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Like every End method here, this expects exactly the IAsyncResult its own Begin
            ' method returned.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckBounceAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String)
            Me.CheckBounceAsync(Username, Password, EmailAddress, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckBounceAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal userState As Object)
            ' Each operation has its own completion delegate. CheckBounceAsync and the other Async
            ' methods never share a handler even when calls overlap on one instance.
            If (Me.CheckBounceOperationCompleted Is Nothing) Then
                Me.CheckBounceOperationCompleted = AddressOf Me.OnCheckBounceOperationCompleted
            End If
            ' Several CheckBounceAsync calls can be in flight at once. Give each a distinct
            ' userState to tell their completions apart and to cancel one of them with
            ' CancelAsync.
            Me.InvokeAsync("CheckBounce", New Object() {Username, Password, EmailAddress}, Me.CheckBounceOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckBounceOperationCompleted(ByVal arg As Object)
            ' Checks the generated backing field of CheckBounceCompleted so no event arguments are
            ' allocated when nobody listens.
            If (Not (Me.CheckBounceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender passed to handlers is this proxy instance. A handler can therefore
                ' read its settings or start a follow-up call on it.
                RaiseEvent CheckBounceCompleted(Me, New CheckBounceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteBounce", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteBounce(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String) As String
            ' The request matches CheckBounce in shape and differs only in the operation name. As
            ' with every operation here, the credentials travel again as the first two elements of
            ' each request.
            Dim results() As Object = Me.Invoke("DeleteBounce", New Object() {Username, Password, EmailAddress})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginDeleteBounce(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts DeleteBounce without blocking. Results come only through EndDeleteBounce.
            Return Me.BeginInvoke("DeleteBounce", New Object() {Username, Password, EmailAddress}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDeleteBounce(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the service's reply text for the delete request unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteBounceAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String)
            Me.DeleteBounceAsync(Username, Password, EmailAddress, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteBounceAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal userState As Object)
            ' Runs at most once per instance. After that, DeleteBounceOperationCompleted stays set
            ' for the life of the proxy.
            If (Me.DeleteBounceOperationCompleted Is Nothing) Then
                Me.DeleteBounceOperationCompleted = AddressOf Me.OnDeleteBounceOperationCompleted
            End If
            ' Sends the same three-value array as the blocking DeleteBounce, so the event-based
            ' form sends the same request as the blocking form.
            Me.InvokeAsync("DeleteBounce", New Object() {Username, Password, EmailAddress}, Me.DeleteBounceOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteBounceOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteBounceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied straight across into the
                ' DeleteBounce-specific event arguments.
                RaiseEvent DeleteBounceCompleted(Me, New DeleteBounceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddGroup", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddGroup(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As String
            ' The third value here is GroupName rather than an address. It is serialized as the
            ' GroupName child element in the same wrapped, literal style.
            Dim results() As Object = Me.Invoke("AddGroup", New Object() {Username, Password, GroupName})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginAddGroup(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pass the returned IAsyncResult to EndAddGroup to collect the reply or the error.
            Return Me.BeginInvoke("AddGroup", New Object() {Username, Password, GroupName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAddGroup(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            ' Example: AddGroupAsync(user, pass, name) behaves as AddGroupAsync(user, pass, name,
            ' Nothing).
            Me.AddGroupAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            If (Me.AddGroupOperationCompleted Is Nothing) Then
                Me.AddGroupOperationCompleted = AddressOf Me.OnAddGroupOperationCompleted
            End If
            ' Completion is reported through AddGroupCompleted on the captured synchronization
            ' context instead of through a return value.
            Me.InvokeAsync("AddGroup", New Object() {Username, Password, GroupName}, Me.AddGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds AddGroupCompletedEventArgs from the generic invoke results, so handlers
                ' receive arguments specific to AddGroup.
                RaiseEvent AddGroupCompleted(Me, New AddGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetMassEmailStatus", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMassEmailStatus(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As String
            ' JobID is an Integer and is boxed into the Object array here. The serializer then
            ' writes it as an integer element, so any value in the Int32 range can be sent,
            ' including zero or negative numbers, which the service alone judges.
            Dim results() As Object = Me.Invoke("GetMassEmailStatus", New Object() {Username, Password, JobID})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetMassEmailStatus(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Integer JobID is boxed at this point as well, and the asynchronous request
            ' carries the same three values as the blocking call.
            Return Me.BeginInvoke("GetMassEmailStatus", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetMassEmailStatus(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The status comes back as a string, not a typed structure, so callers parse it
            ' themselves.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMassEmailStatusAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            ' The JobID is passed through unchanged to the four-argument overload along with a
            ' Nothing userState.
            Me.GetMassEmailStatusAsync(Username, Password, JobID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMassEmailStatusAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.GetMassEmailStatusOperationCompleted Is Nothing) Then
                Me.GetMassEmailStatusOperationCompleted = AddressOf Me.OnGetMassEmailStatusOperationCompleted
            End If
            ' The boxed JobID travels with the request and is not echoed in the completed event.
            ' Callers that need it later can carry it in userState.
            Me.InvokeAsync("GetMassEmailStatus", New Object() {Username, Password, JobID}, Me.GetMassEmailStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMassEmailStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMassEmailStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when GetMassEmailStatusAsync was called.
                RaiseEvent GetMassEmailStatusCompleted(Me, New GetMassEmailStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetMassEmailStatus_CustomCampaignID", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMassEmailStatus_CustomCampaignID(ByVal Username As String, ByVal Password As String, ByVal CustomCampaignID As String) As String
            ' Looks up status by a caller-chosen string identifier instead of the numeric JobID.
            ' The underscore is part of the operation name that Invoke matches, so it must stay
            ' exactly as written.
            Dim results() As Object = Me.Invoke("GetMassEmailStatus_CustomCampaignID", New Object() {Username, Password, CustomCampaignID})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetMassEmailStatus_CustomCampaignID(ByVal Username As String, ByVal Password As String, ByVal CustomCampaignID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string identifier goes out as given; an empty one is still sent and is not
            ' rejected on the client side.
            Return Me.BeginInvoke("GetMassEmailStatus_CustomCampaignID", New Object() {Username, Password, CustomCampaignID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetMassEmailStatus_CustomCampaignID(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMassEmailStatus_CustomCampaignIDAsync(ByVal Username As String, ByVal Password As String, ByVal CustomCampaignID As String)
            ' Forwards with a Nothing userState, so handlers see UserState as Nothing for these
            ' calls.
            Me.GetMassEmailStatus_CustomCampaignIDAsync(Username, Password, CustomCampaignID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMassEmailStatus_CustomCampaignIDAsync(ByVal Username As String, ByVal Password As String, ByVal CustomCampaignID As String, ByVal userState As Object)
            If (Me.GetMassEmailStatus_CustomCampaignIDOperationCompleted Is Nothing) Then
                Me.GetMassEmailStatus_CustomCampaignIDOperationCompleted = AddressOf Me.OnGetMassEmailStatus_CustomCampaignIDOperationCompleted
            End If
            ' Uses its own completion delegate, separate from GetMassEmailStatusAsync, so the two
            ' lookups raise different events.
            Me.InvokeAsync("GetMassEmailStatus_CustomCampaignID", New Object() {Username, Password, CustomCampaignID}, Me.GetMassEmailStatus_CustomCampaignIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMassEmailStatus_CustomCampaignIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMassEmailStatus_CustomCampaignIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers of GetMassEmailStatus_CustomCampaignIDCompleted receive the reply
                ' string through these arguments.
                RaiseEvent GetMassEmailStatus_CustomCampaignIDCompleted(Me, New GetMassEmailStatus_CustomCampaignIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetGroupFieldList", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGroupFieldList(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As String
            ' Shares the GroupName parameter shape with AddGroup but asks the service for
            ' information, returned as a single string.
            Dim results() As Object = Me.Invoke("GetGroupFieldList", New Object() {Username, Password, GroupName})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetGroupFieldList(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetGroupFieldList", New Object() {Username, Password, GroupName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetGroupFieldList(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke throws here if the request failed or timed out, instead of returning a
            ' partial result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetGroupFieldListAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.GetGroupFieldListAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetGroupFieldListAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            If (Me.GetGroupFieldListOperationCompleted Is Nothing) Then
                Me.GetGroupFieldListOperationCompleted = AddressOf Me.OnGetGroupFieldListOperationCompleted
            End If
            ' The reply is delivered through GetGroupFieldListCompleted once the service answers.
            Me.InvokeAsync("GetGroupFieldList", New Object() {Username, Password, GroupName}, Me.GetGroupFieldListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetGroupFieldListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetGroupFieldListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetGroupFieldListCompleted(Me, New GetGroupFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetUnsubscribeList", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUnsubscribeList(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' Since is a plain string sent without any parsing or conversion on the client. Its
            ' expected format is whatever the service accepts, and a malformed value only shows up
            ' in the reply or as a SOAP fault.
            Dim results() As Object = Me.Invoke("GetUnsubscribeList", New Object() {Username, Password, Since})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetUnsubscribeList(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Since text is captured here unchanged, exactly as in the blocking
            ' GetUnsubscribeList.
            Return Me.BeginInvoke("GetUnsubscribeList", New Object() {Username, Password, Since}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetUnsubscribeList(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUnsubscribeListAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            ' Forwards the Since string untouched to the overload that does the work.
            Me.GetUnsubscribeListAsync(Username, Password, Since, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUnsubscribeListAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            If (Me.GetUnsubscribeListOperationCompleted Is Nothing) Then
                Me.GetUnsubscribeListOperationCompleted = AddressOf Me.OnGetUnsubscribeListOperationCompleted
            End If
            ' Completion reaches OnGetUnsubscribeListOperationCompleted, which raises
            ' GetUnsubscribeListCompleted.
            Me.InvokeAsync("GetUnsubscribeList", New Object() {Username, Password, Since}, Me.GetUnsubscribeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUnsubscribeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUnsubscribeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUnsubscribeListCompleted(Me, New GetUnsubscribeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetUnsubscribeList2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUnsubscribeList2(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' A separate remote operation from GetUnsubscribeList with an identical parameter
            ' list. Only the operation name passed to Invoke differs, so the two must not be
            ' swapped.
            Dim results() As Object = Me.Invoke("GetUnsubscribeList2", New Object() {Username, Password, Since})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetUnsubscribeList2(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair with EndGetUnsubscribeList2, not EndGetUnsubscribeList; the End method must
            ' match the operation that was started.
            Return Me.BeginInvoke("GetUnsubscribeList2", New Object() {Username, Password, Since}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetUnsubscribeList2(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUnsubscribeList2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetUnsubscribeList2Async(Username, Password, Since, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUnsubscribeList2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            If (Me.GetUnsubscribeList2OperationCompleted Is Nothing) Then
                Me.GetUnsubscribeList2OperationCompleted = AddressOf Me.OnGetUnsubscribeList2OperationCompleted
            End If
            ' Has its own completion delegate and event, so results of GetUnsubscribeList and
            ' GetUnsubscribeList2 never mix.
            Me.InvokeAsync("GetUnsubscribeList2", New Object() {Username, Password, Since}, Me.GetUnsubscribeList2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUnsubscribeList2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUnsubscribeList2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUnsubscribeList2Completed(Me, New GetUnsubscribeList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetBounceListNormal", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBounceListNormal(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' Same Since-filtered request shape as the unsubscribe lists, sent under the operation
            ' name GetBounceListNormal.
            Dim results() As Object = Me.Invoke("GetBounceListNormal", New Object() {Username, Password, Since})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetBounceListNormal(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBounceListNormal", New Object() {Username, Password, Since}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetBounceListNormal(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBounceListNormalAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetBounceListNormalAsync(Username, Password, Since, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBounceListNormalAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            If (Me.GetBounceListNormalOperationCompleted Is Nothing) Then
                Me.GetBounceListNormalOperationCompleted = AddressOf Me.OnGetBounceListNormalOperationCompleted
            End If
            Me.InvokeAsync("GetBounceListNormal", New Object() {Username, Password, Since}, Me.GetBounceListNormalOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBounceListNormalOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBounceListNormalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBounceListNormalCompleted(Me, New GetBounceListNormalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetBounceListNormal_IncludePast", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBounceListNormal_IncludePast(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' Differs from GetBounceListNormal only in the operation name passed to Invoke; the
            ' parameters and the return type are the same.
            Dim results() As Object = Me.Invoke("GetBounceListNormal_IncludePast", New Object() {Username, Password, Since})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetBounceListNormal_IncludePast(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBounceListNormal_IncludePast", New Object() {Username, Password, Since}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetBounceListNormal_IncludePast(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBounceListNormal_IncludePastAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetBounceListNormal_IncludePastAsync(Username, Password, Since, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBounceListNormal_IncludePastAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            If (Me.GetBounceListNormal_IncludePastOperationCompleted Is Nothing) Then
                Me.GetBounceListNormal_IncludePastOperationCompleted = AddressOf Me.OnGetBounceListNormal_IncludePastOperationCompleted
            End If
            ' Routed to its own completion handler and its own
            ' GetBounceListNormal_IncludePastCompleted event.
            Me.InvokeAsync("GetBounceListNormal_IncludePast", New Object() {Username, Password, Since}, Me.GetBounceListNormal_IncludePastOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBounceListNormal_IncludePastOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBounceListNormal_IncludePastCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBounceListNormal_IncludePastCompleted(Me, New GetBounceListNormal_IncludePastCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetBounceListAll", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBounceListAll(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' Another Since-filtered list request with the same three-string shape, sent under the
            ' operation name GetBounceListAll.
            Dim results() As Object = Me.Invoke("GetBounceListAll", New Object() {Username, Password, Since})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetBounceListAll(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns immediately. The list text is obtained only by passing the IAsyncResult to
            ' EndGetBounceListAll.
            Return Me.BeginInvoke("GetBounceListAll", New Object() {Username, Password, Since}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetBounceListAll(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The whole list arrives as one string in the first out value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBounceListAllAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetBounceListAllAsync(Username, Password, Since, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBounceListAllAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            ' Sets GetBounceListAllOperationCompleted on first use, following the same
            ' once-per-instance pattern as the other operations.
            If (Me.GetBounceListAllOperationCompleted Is Nothing) Then
                Me.GetBounceListAllOperationCompleted = AddressOf Me.OnGetBounceListAllOperationCompleted
            End If
            ' Hands the cached delegate and userState to InvokeAsync. The reply is reported
            ' through the handler referenced by that delegate.
            Me.InvokeAsync("GetBounceListAll", New Object() {Username, Password, Since}, Me.GetBounceListAllOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
