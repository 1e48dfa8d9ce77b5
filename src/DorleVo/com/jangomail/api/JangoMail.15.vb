' Exposes remote SOAP operations for unsubscribe and bounce records, groups, a database-backed
' profile and mass email status. Each operation has one blocking call and a pair of event-based
' asynchronous calls. Each blocking function packs its arguments into an object array in parameter
' order, passes them to the inherited Invoke with the operation's name, and casts the first
' element of the reply to String. The short asynchronous overload forwards Nothing as userState.
' The full overload creates a per-operation callback delegate on first use, then calls
' InvokeAsync. On completion that callback wraps the base class's InvokeCompletedEventArgs in an
' operation-specific args object and raises the matching Completed event, but only while a handler
' is attached. Every operation sends the account username and password with its own arguments.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.jangomail.api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Sends a profile name, a database connection string and a SQL query, with the
        ''' credentials, as five wrapped, literal SOAP parameters. The attribute's first argument
        ''' becomes the SOAPAction header, and the two namespaces qualify the request and response
        ''' wrapper elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/CreateLocalDBProfile", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateLocalDBProfile(ByVal Username As String, ByVal Password As String, ByVal ProfileName As String, ByVal ConnectionString As String, ByVal SQLQuery As String) As String
            ' Invoke finds this method's SOAP metadata through the name string, so the string must
            ' stay identical to the method name. Values are written into the wrapper element by
            ' position, so the array order must match the parameter list. A SOAP fault comes back
            ' as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("CreateLocalDBProfile", New Object() {Username, Password, ProfileName, ConnectionString, SQLQuery})
            ' Element 0 of the results array holds the operation's return value. A reference type
            ' in that slot is cast to String with CType and returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. A handler then cannot tell
        ''' overlapping calls of this operation apart.
        ''' </summary>
        Public Overloads Sub CreateLocalDBProfileAsync(ByVal Username As String, ByVal Password As String, ByVal ProfileName As String, ByVal ConnectionString As String, ByVal SQLQuery As String)
            Me.CreateLocalDBProfileAsync(Username, Password, ProfileName, ConnectionString, SQLQuery, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back unchanged as UserState in the completed event. It is also the
        ''' token the inherited CancelAsync takes to cancel this particular request.
        ''' </summary>
        Public Overloads Sub CreateLocalDBProfileAsync(ByVal Username As String, ByVal Password As String, ByVal ProfileName As String, ByVal ConnectionString As String, ByVal SQLQuery As String, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and kept in the field.
            ' Later calls reuse the same instance instead of allocating a new one each time.
            If (Me.CreateLocalDBProfileOperationCompleted Is Nothing) Then
                Me.CreateLocalDBProfileOperationCompleted = AddressOf Me.OnCreateLocalDBProfileOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback later runs through the synchronization
            ' context captured at this call, so in a UI application the Completed event is raised
            ' on the thread that started the request.
            Me.InvokeAsync("CreateLocalDBProfile", New Object() {Username, Password, ProfileName, ConnectionString, SQLQuery}, Me.CreateLocalDBProfileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Has the SendOrPostCallback shape the base class expects, which is why the argument
        ''' arrives typed as Object.
        ''' </summary>
        Private Sub OnCreateLocalDBProfileOperationCompleted(ByVal arg As Object)
            ' CreateLocalDBProfileCompletedEvent is the event's backing delegate and is Nothing
            ' while no handler is attached. In that case the outcome of the request, including any
            ' error, is dropped without notice.
            If (Not (Me.CreateLocalDBProfileCompletedEvent) Is Nothing) Then
                ' The base class hands its completion callback an InvokeCompletedEventArgs, so
                ' this direct cast matches what arrives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across as they stand. A
                ' failed or cancelled request still raises the event, so handlers must check Error
                ' and Cancelled before reading the result.
                RaiseEvent CreateLocalDBProfileCompleted(Me, New CreateLocalDBProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one email address as a string alongside the credentials. The reply is a single
        ''' string whose content is set by the server and is not parsed here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddUnsubscribe", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddUnsubscribe(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String) As String
            ' Uses the same positional packing as the other blocking calls. Transport errors and
            ' SOAP faults reach the caller as exceptions rather than being folded into the
            ' returned string.
            Dim results() As Object = Me.Invoke("AddUnsubscribe", New Object() {Username, Password, EmailAddress})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a null userState, so concurrent calls started through this overload look
        ''' identical in the handler.
        ''' </summary>
        Public Overloads Sub AddUnsubscribeAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String)
            Me.AddUnsubscribeAsync(Username, Password, EmailAddress, Nothing)
        End Sub
        
        Public Overloads Sub AddUnsubscribeAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.AddUnsubscribeOperationCompleted Is Nothing) Then
                Me.AddUnsubscribeOperationCompleted = AddressOf Me.OnAddUnsubscribeOperationCompleted
            End If
            ' The arguments are copied into a fresh array at call time. Reassigning the caller's
            ' variables after this line does not alter the request already queued.
            Me.InvokeAsync("AddUnsubscribe", New Object() {Username, Password, EmailAddress}, Me.AddUnsubscribeOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddUnsubscribeOperationCompleted(ByVal arg As Object)
            ' Checking the backing field first means no event args object is built when nobody
            ' listens.
            If (Not (Me.AddUnsubscribeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object receives the raw results array. Element 0, when present,
                ' is the operation's string reply.
                RaiseEvent AddUnsubscribeCompleted(Me, New AddUnsubscribeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same three string parameters as AddUnsubscribe, so the two differ on the wire
        ''' only by wrapper element name and SOAPAction. Interpreting the reply is left to the
        ''' caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/CheckUnsubscribe", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckUnsubscribe(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String) As String
            ' Blocks the calling thread until the HTTP response arrives or the inherited Timeout
            ' elapses. A timeout surfaces as an exception from Invoke.
            Dim results() As Object = Me.Invoke("CheckUnsubscribe", New Object() {Username, Password, EmailAddress})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CheckUnsubscribeAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String)
            Me.CheckUnsubscribeAsync(Username, Password, EmailAddress, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses the cached CheckUnsubscribeOperationCompleted delegate if one exists. Each call
        ''' still becomes its own asynchronous operation, told apart only by userState.
        ''' </summary>
        Public Overloads Sub CheckUnsubscribeAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.CheckUnsubscribeOperationCompleted Is Nothing) Then
                Me.CheckUnsubscribeOperationCompleted = AddressOf Me.OnCheckUnsubscribeOperationCompleted
            End If
            Me.InvokeAsync("CheckUnsubscribe", New Object() {Username, Password, EmailAddress}, Me.CheckUnsubscribeOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckUnsubscribeOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckUnsubscribeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The client itself is passed as sender, which lets one handler serve several
                ' client instances and find out which one finished.
                RaiseEvent CheckUnsubscribeCompleted(Me, New CheckUnsubscribeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shares its signature with AddUnsubscribe and CheckUnsubscribe. If the operation is
        ''' renamed, the method name, the Invoke string and the attribute's action and namespaces
        ''' must change together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteUnsubscribe", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteUnsubscribe(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String) As String
            ' The operation name here and in DeleteUnsubscribeAsync must be identical, or the
            ' synchronous and asynchronous paths would resolve to different metadata.
            Dim results() As Object = Me.Invoke("DeleteUnsubscribe", New Object() {Username, Password, EmailAddress})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DeleteUnsubscribeAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String)
            Me.DeleteUnsubscribeAsync(Username, Password, EmailAddress, Nothing)
        End Sub
        
        Public Overloads Sub DeleteUnsubscribeAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal userState As Object)
            ' If the field stays Nothing, InvokeAsync would receive no callback and the Completed
            ' event would never fire; this guard prevents that.
            If (Me.DeleteUnsubscribeOperationCompleted Is Nothing) Then
                Me.DeleteUnsubscribeOperationCompleted = AddressOf Me.OnDeleteUnsubscribeOperationCompleted
            End If
            Me.InvokeAsync("DeleteUnsubscribe", New Object() {Username, Password, EmailAddress}, Me.DeleteUnsubscribeOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteUnsubscribeOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteUnsubscribeCompletedEvent) Is Nothing) Then
                ' Only the fields of InvokeCompletedEventArgs are read, so a change to the typed
                ' args constructor affects every handler of this event.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteUnsubscribeCompleted(Me, New DeleteUnsubscribeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one address with the credentials and returns the server's string reply without
        ''' interpreting it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddBounce", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddBounce(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String) As String
            ' Like the unsubscribe operations, the three values are sent in signature order as
            ' elements named after the parameters.
            Dim results() As Object = Me.Invoke("AddBounce", New Object() {Username, Password, EmailAddress})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState; use the four-argument overload when the result must be
        ''' matched to a particular request.
        ''' </summary>
        Public Overloads Sub AddBounceAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String)
            Me.AddBounceAsync(Username, Password, EmailAddress, Nothing)
        End Sub
        
        Public Overloads Sub AddBounceAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal userState As Object)
            ' The delegate is created once per client instance and shared by all later AddBounce
            ' asynchronous calls.
            If (Me.AddBounceOperationCompleted Is Nothing) Then
                Me.AddBounceOperationCompleted = AddressOf Me.OnAddBounceOperationCompleted
            End If
            Me.InvokeAsync("AddBounce", New Object() {Username, Password, EmailAddress}, Me.AddBounceOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddBounceOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a finished AddBounce request leaves no trace, including
            ' any exception it carried.
            If (Not (Me.AddBounceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddBounceCompleted(Me, New AddBounceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as CheckUnsubscribe but posted under its own SOAPAction and wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/CheckBounce", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckBounce(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String) As String
            ' Synchronous: the calling thread waits for the round trip. On a UI thread the
            ' asynchronous overloads avoid freezing the interface.
            Dim results() As Object = Me.Invoke("CheckBounce", New Object() {Username, Password, EmailAddress})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CheckBounceAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String)
            Me.CheckBounceAsync(Username, Password, EmailAddress, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState may be any object. Giving each request its own lets a handler match replies
        ''' when several checks run at once.
        ''' </summary>
        Public Overloads Sub CheckBounceAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.CheckBounceOperationCompleted Is Nothing) Then
                Me.CheckBounceOperationCompleted = AddressOf Me.OnCheckBounceOperationCompleted
            End If
            Me.InvokeAsync("CheckBounce", New Object() {Username, Password, EmailAddress}, Me.CheckBounceOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckBounceOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckBounceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry Cancelled, so a request stopped through CancelAsync with
                ' its userState still arrives here marked as cancelled.
                RaiseEvent CheckBounceCompleted(Me, New CheckBounceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one address with the credentials and returns the server's string reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteBounce", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteBounce(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String) As String
            ' If the server replies with a fault, Invoke throws and the cast below never runs.
            Dim results() As Object = Me.Invoke("DeleteBounce", New Object() {Username, Password, EmailAddress})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DeleteBounceAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String)
            Me.DeleteBounceAsync(Username, Password, EmailAddress, Nothing)
        End Sub
        
        Public Overloads Sub DeleteBounceAsync(ByVal Username As String, ByVal Password As String, ByVal EmailAddress As String, ByVal userState As Object)
            ' Assigning the field before InvokeAsync ensures the callback exists before any
            ' completion can be reported.
            If (Me.DeleteBounceOperationCompleted Is Nothing) Then
                Me.DeleteBounceOperationCompleted = AddressOf Me.OnDeleteBounceOperationCompleted
            End If
            Me.InvokeAsync("DeleteBounce", New Object() {Username, Password, EmailAddress}, Me.DeleteBounceOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteBounceOperationCompleted(ByVal arg As Object)
            ' The same backing-field test is repeated in every completion callback, so behavior on
            ' a missing handler is uniform across operations.
            If (Not (Me.DeleteBounceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteBounceCompleted(Me, New DeleteBounceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation that takes a group name as its single extra argument while creating
        ''' rather than reading; the reply is returned as the server's string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddGroup", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddGroup(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As String
            ' GroupName goes out exactly as given; any validation of the name is left to the
            ' server.
            Dim results() As Object = Me.Invoke("AddGroup", New Object() {Username, Password, GroupName})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.AddGroupAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        Public Overloads Sub AddGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            ' Lazy delegate setup, the same as for the other operations; the
            ' AddGroupOperationCompleted field belongs to this operation alone.
            If (Me.AddGroupOperationCompleted Is Nothing) Then
                Me.AddGroupOperationCompleted = AddressOf Me.OnAddGroupOperationCompleted
            End If
            Me.InvokeAsync("AddGroup", New Object() {Username, Password, GroupName}, Me.AddGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The AddGroupCompleted handler gets the raw results and must check Error before
                ' treating element 0 as the reply.
                RaiseEvent AddGroupCompleted(Me, New AddGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation with a non-string argument. JobID is an Integer, so the XML element
        ''' carries a 32-bit signed value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetMassEmailStatus", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMassEmailStatus(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As String
            ' The Integer is boxed into the Object array and written as a number; for example,
            ' JobID 12345 is sent as an element named JobID whose text is 12345.
            Dim results() As Object = Me.Invoke("GetMassEmailStatus", New Object() {Username, Password, JobID})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The Integer is forwarded unchanged with a null userState.
        ''' </summary>
        Public Overloads Sub GetMassEmailStatusAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.GetMassEmailStatusAsync(Username, Password, JobID, Nothing)
        End Sub
        
        Public Overloads Sub GetMassEmailStatusAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.GetMassEmailStatusOperationCompleted Is Nothing) Then
                Me.GetMassEmailStatusOperationCompleted = AddressOf Me.OnGetMassEmailStatusOperationCompleted
            End If
            ' The boxed JobID travels in the array like the string arguments, so the shared
            ' asynchronous path handles it without special casing.
            Me.InvokeAsync("GetMassEmailStatus", New Object() {Username, Password, JobID}, Me.GetMassEmailStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMassEmailStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMassEmailStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMassEmailStatusCompleted(Me, New GetMassEmailStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up status by a caller-chosen string identifier instead of the numeric JobID. The
        ''' wire operation name includes the underscore suffix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetMassEmailStatus_CustomCampaignID", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMassEmailStatus_CustomCampaignID(ByVal Username As String, ByVal Password As String, ByVal CustomCampaignID As String) As String
            ' The Invoke name must keep the underscore exactly, since it is matched against this
            ' method's name to find the SOAP metadata.
            Dim results() As Object = Me.Invoke("GetMassEmailStatus_CustomCampaignID", New Object() {Username, Password, CustomCampaignID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetMassEmailStatus_CustomCampaignIDAsync(ByVal Username As String, ByVal Password As String, ByVal CustomCampaignID As String)
            Me.GetMassEmailStatus_CustomCampaignIDAsync(Username, Password, CustomCampaignID, Nothing)
        End Sub
        
        Public Overloads Sub GetMassEmailStatus_CustomCampaignIDAsync(ByVal Username As String, ByVal Password As String, ByVal CustomCampaignID As String, ByVal userState As Object)
            If (Me.GetMassEmailStatus_CustomCampaignIDOperationCompleted Is Nothing) Then
                Me.GetMassEmailStatus_CustomCampaignIDOperationCompleted = AddressOf Me.OnGetMassEmailStatus_CustomCampaignIDOperationCompleted
            End If
            ' Uses its own delegate field, separate from GetMassEmailStatus, so completions of the
            ' two lookups raise different events.
            Me.InvokeAsync("GetMassEmailStatus_CustomCampaignID", New Object() {Username, Password, CustomCampaignID}, Me.GetMassEmailStatus_CustomCampaignIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMassEmailStatus_CustomCampaignIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMassEmailStatus_CustomCampaignIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are copied without conversion, so the reply stays whatever string the
                ' server produced.
                RaiseEvent GetMassEmailStatus_CustomCampaignIDCompleted(Me, New GetMassEmailStatus_CustomCampaignIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Requests information about one group by name and returns it as a single string; the
        ''' content is not parsed here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetGroupFieldList", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGroupFieldList(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As String
            ' Only the group name identifies the target; it is sent exactly as given.
            Dim results() As Object = Me.Invoke("GetGroupFieldList", New Object() {Username, Password, GroupName})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetGroupFieldListAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.GetGroupFieldListAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        Public Overloads Sub GetGroupFieldListAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            ' Creates the callback once per client; later asynchronous requests for group fields
            ' reuse it.
            If (Me.GetGroupFieldListOperationCompleted Is Nothing) Then
                Me.GetGroupFieldListOperationCompleted = AddressOf Me.OnGetGroupFieldListOperationCompleted
            End If
            Me.InvokeAsync("GetGroupFieldList", New Object() {Username, Password, GroupName}, Me.GetGroupFieldListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetGroupFieldListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetGroupFieldListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetGroupFieldListCompleted(Me, New GetGroupFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Since is passed as a string with no client-side parsing or validation. The server alone
        ''' decides how it is read.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetUnsubscribeList", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUnsubscribeList(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' The reply is one string, so any list in it arrives serialized inside that string;
            ' splitting it is up to the caller.
            Dim results() As Object = Me.Invoke("GetUnsubscribeList", New Object() {Username, Password, Since})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetUnsubscribeListAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetUnsubscribeListAsync(Username, Password, Since, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full overload; supply a distinct userState when several list requests with different
        ''' Since values may overlap.
        ''' </summary>
        Public Overloads Sub GetUnsubscribeListAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            If (Me.GetUnsubscribeListOperationCompleted Is Nothing) Then
                Me.GetUnsubscribeListOperationCompleted = AddressOf Me.OnGetUnsubscribeListOperationCompleted
            End If
            Me.InvokeAsync("GetUnsubscribeList", New Object() {Username, Password, Since}, Me.GetUnsubscribeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUnsubscribeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUnsubscribeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUnsubscribeListCompleted(Me, New GetUnsubscribeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same arguments as GetUnsubscribeList but is sent under its own SOAPAction and
        ''' wrapper name, so the server routes it as a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetUnsubscribeList2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUnsubscribeList2(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' The string GetUnsubscribeList2 must match both the method name and the attribute's
            ' action suffix for the request to reach this operation.
            Dim results() As Object = Me.Invoke("GetUnsubscribeList2", New Object() {Username, Password, Since})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetUnsubscribeList2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetUnsubscribeList2Async(Username, Password, Since, Nothing)
        End Sub
        
        Public Overloads Sub GetUnsubscribeList2Async(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            If (Me.GetUnsubscribeList2OperationCompleted Is Nothing) Then
                Me.GetUnsubscribeList2OperationCompleted = AddressOf Me.OnGetUnsubscribeList2OperationCompleted
            End If
            ' The callback field and event are separate from GetUnsubscribeList, so handlers on
            ' one never see completions of the other.
            Me.InvokeAsync("GetUnsubscribeList2", New Object() {Username, Password, Since}, Me.GetUnsubscribeList2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUnsubscribeList2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUnsubscribeList2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUnsubscribeList2Completed(Me, New GetUnsubscribeList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Retrieves a list filtered by the Since string and returns it as one string. Like the
        ''' other list calls, it does not interpret the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetBounceListNormal", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBounceListNormal(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' Sends the three strings in order; Since reaches the server exactly as the caller
            ' wrote it.
            Dim results() As Object = Me.Invoke("GetBounceListNormal", New Object() {Username, Password, Since})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetBounceListNormalAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetBounceListNormalAsync(Username, Password, Since, Nothing)
        End Sub
        
        Public Overloads Sub GetBounceListNormalAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            ' The delegate is set up on first use and kept for the instance's lifetime.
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
        
        ''' <summary>
        ''' Same parameters as GetBounceListNormal, under a different operation name. The two differ
        ''' only in what the server returns, not in how the client builds the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetBounceListNormal_IncludePast", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBounceListNormal_IncludePast(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' The underscore in the Invoke name must match the method name exactly, as with the
            ' other suffixed operations.
            Dim results() As Object = Me.Invoke("GetBounceListNormal_IncludePast", New Object() {Username, Password, Since})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetBounceListNormal_IncludePastAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetBounceListNormal_IncludePastAsync(Username, Password, Since, Nothing)
        End Sub
        
        Public Overloads Sub GetBounceListNormal_IncludePastAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            If (Me.GetBounceListNormal_IncludePastOperationCompleted Is Nothing) Then
                Me.GetBounceListNormal_IncludePastOperationCompleted = AddressOf Me.OnGetBounceListNormal_IncludePastOperationCompleted
            End If
            ' Queued under its own callback, so its Completed event fires independently of
            ' GetBounceListNormal requests running at the same time.
            Me.InvokeAsync("GetBounceListNormal_IncludePast", New Object() {Username, Password, Since}, Me.GetBounceListNormal_IncludePastOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBounceListNormal_IncludePastOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBounceListNormal_IncludePastCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBounceListNormal_IncludePastCompleted(Me, New GetBounceListNormal_IncludePastCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A third bounce-list operation with the same three string parameters. The client sends
        ''' each variant the same way and relies on the operation name to choose the server's
        ''' behavior.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetBounceListAll", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBounceListAll(ByVal Username As String, ByVal Password As String, ByVal Since As String) As String
            ' The thread waits here until the response or a timeout. A large reply is read
            ' completely into the one returned string.
            Dim results() As Object = Me.Invoke("GetBounceListAll", New Object() {Username, Password, Since})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetBounceListAllAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String)
            Me.GetBounceListAllAsync(Username, Password, Since, Nothing)
        End Sub
        
        Public Overloads Sub GetBounceListAllAsync(ByVal Username As String, ByVal Password As String, ByVal Since As String, ByVal userState As Object)
            If (Me.GetBounceListAllOperationCompleted Is Nothing) Then
                Me.GetBounceListAllOperationCompleted = AddressOf Me.OnGetBounceListAllOperationCompleted
            End If
            ' Uses the cached GetBounceListAllOperationCompleted callback and returns immediately;
            ' the result comes only through GetBounceListAllCompleted.
            Me.InvokeAsync("GetBounceListAll", New Object() {Username, Password, Since}, Me.GetBounceListAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBounceListAllOperationCompleted(ByVal arg As Object)
            ' As in every completion callback here, the event is raised only when a handler is
            ' attached, so a handler must be attached before starting the request or its result
            ' may be lost.
            If (Not (Me.GetBounceListAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The wrapped args give the handler Error, Cancelled, UserState and the raw
                ' results, from which the string reply in element 0 is read.
                RaiseEvent GetBounceListAllCompleted(Me, New GetBounceListAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
