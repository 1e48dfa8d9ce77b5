' Wraps a remote RPC-style SOAP service in one client class. Each public function sends one named
' operation with positional String or Double arguments and returns the single String the service
' sends back. For every operation, the blocking function passes its name and an argument array to
' the inherited Invoke. Its Async pair passes the same array to InvokeAsync, together with a
' per-operation callback that later raises a Completed event on the caller's synchronization
' context. The constructor reads the endpoint from application settings, and the shadowed Url and
' UseDefaultCredentials properties share a private flag that decides whether default credentials
' are sent automatically to a localhost address. The operation name, argument array and parameter
' list of each operation must stay in step across its blocking and asynchronous members.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.bribetor.webservice
    
    ''' <summary>
    ''' This is the SOAP client for the dealer-CRM service. Each operation gets one set of members:
    ''' a blocking function, two Async overloads, a callback field created on first use, and a
    ''' private handler that raises the matching Completed event. Every operation returns a single
    ''' String and takes only String or Double arguments. DebuggerStepThrough makes the debugger
    ''' step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="egmdataxchangev3.cfcSoapBinding", [Namespace]:="http://webservices")>  _
    Public Class egmdataxchangev3Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each callback field stays Nothing until the first async call of its own operation.
        ''' </summary>
        Private getactivityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate to OngetstaffOperationCompleted once getstaffAsync has run, and each
        ''' later getstaffAsync call passes this same instance to InvokeAsync.
        ''' </summary>
        Private getstaffOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Only the userState overload of agencygetstaffAsync writes this field, and it reads it
        ''' back on every later call.
        ''' </summary>
        Private agencygetstaffOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Belongs to postcodelookupAsync. Until that method is called, it stays Nothing and no
        ''' completion path exists for the lookup.
        ''' </summary>
        Private postcodelookupOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points to OnagencygetactivityOperationCompleted after the first agencygetactivityAsync
        ''' call. The blocking agencygetactivity works without it.
        ''' </summary>
        Private agencygetactivityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for getallcustomersAsync. Because it is created once and reused,
        ''' overlapping getallcustomers calls all complete through one handler.
        ''' </summary>
        Private getallcustomersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Created by getmakemodelAsync on first use and bound to this instance, so completions
        ''' reach this client's getmakemodelCompleted event and no other.
        ''' </summary>
        Private getmakemodelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for agencygetcustomerAsync, set on first use and reused for every
        ''' later call of that operation.
        ''' </summary>
        Private agencygetcustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reused by every getcustomerAsync call after the first. It is the only route from
        ''' InvokeAsync to getcustomerCompleted.
        ''' </summary>
        Private getcustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' searchcustomerAsync stores its completion delegate here on its first call. The blocking
        ''' searchcustomer never touches it.
        ''' </summary>
        Private searchcustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shared by every inputcustomerAsync call. The 36 argument values do not pass through it;
        ''' only the completion arguments do.
        ''' </summary>
        Private inputcustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for inputstaffAsync, bound to OninputstaffOperationCompleted on
        ''' first use.
        ''' </summary>
        Private inputstaffOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for inputactivityAsync, created the first time that method runs on
        ''' this instance.
        ''' </summary>
        Private inputactivityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for inputcustomer_v2Async. It stays Nothing in a client that only
        ''' calls the blocking inputcustomer_v2.
        ''' </summary>
        Private inputcustomer_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept apart from the inputtask2 delegate, so inputtask and inputtask2 completions raise
        ''' different events.
        ''' </summary>
        Private inputtaskOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate from the getcustomer delegate even though both operations take identical
        ''' arguments, so each reports through its own event.
        ''' </summary>
        Private getcustomer_audiOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for inputtask2Async. Its results reach inputtask2Completed, never
        ''' inputtaskCompleted.
        ''' </summary>
        Private inputtask2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate from the getallcustomers delegate, so the two operations with identical
        ''' arguments raise separate events.
        ''' </summary>
        Private getallcustomers_seatOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for agencyinputcustomerAsync, created on the first asynchronous call
        ''' of that operation.
        ''' </summary>
        Private agencyinputcustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is False only while default credentials were switched on by the constructor because
        ''' the configured address was localhost. It is True in every other case, and then the Url
        ''' setter leaves UseDefaultCredentials alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint comes from application settings, so the service address can change without
        ''' a code change. A setting that is not an absolute URI makes IsLocalFileSystemWebService
        ''' throw during construction, and the client cannot be created.
        ''' </summary>
        Public Sub New()
            ' VB requires the base constructor as the first statement. It leaves the inherited
            ' protocol settings at their defaults before this constructor adjusts the address and
            ' credentials.
            MyBase.New
            ' This assignment goes through the shadowed Url setter, not straight to the base
            ' property. The flag is still False here, its Boolean default, so the setter's
            ' clearing branch can fire only if the base address before this assignment already
            ' counted as local. Every instance starts at the same configured address; reassign Url
            ' afterwards to target another.
            Me.Url = Global.DmsManufacturerInterfaces.My.MySettings.Default.DmsManufacturerInterfaces_com_bribetor_webservice_egmdataxchangev3Service
            ' The current user's Windows credentials are sent automatically only for a localhost
            ' address on port 1024 or above. The flag is left False so that a later move of Url
            ' away from localhost can switch them off again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed setter, which sets
                ' useDefaultCredentialsSetExplicitly to True as a side effect. With a setting on
                ' localhost port 8080, IsLocalFileSystemWebService returns True and this branch
                ' runs. At localhost with no port over http, the default port 80 is below 1024, so
                ' the Else branch runs instead.
                Me.UseDefaultCredentials = true
                ' This must follow the line above. Swapping them would leave the flag True, and
                ' the Url setter would then never switch the automatic credentials off when the
                ' address later moves away from localhost.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other configured address the flag is True from the start. Default
                ' credentials stay off unless the caller sets them, and the Url setter never
                ' touches them.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This is Shadows, not Overrides: assigning Url through a base-class reference goes
        ''' straight to the base property and skips the credential check in this setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The value lives in the base class, so reading it through this class or through a
                ' base-class reference returns the same address.
                Return MyBase.Url
            End Get
            Set
                ' AndAlso short-circuits, so the new value is parsed only when the old address is
                ' local and the flag is False; in every other case this setter does no URI check
                ' on value. Worked case: old address localhost port 8080, flag False, new address
                ' on another host; all three parts hold and credentials are cleared. Old address
                ' remote, new address localhost port 8080: the first part fails, and credentials
                ' stay as they were.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase directly, so useDefaultCredentialsSetExplicitly stays
                    ' False. Nothing turns default credentials back on if the address later
                    ' returns to localhost, because only the constructor ever enables them
                    ' automatically.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The check above must read MyBase.Url before this line overwrites it, because it
                ' compares the old address with the new one.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is Shadows, not Overrides, so the flag below is set only when the property is
        ''' reached through a variable typed as this class. Setting UseDefaultCredentials through a
        ''' SoapHttpClientProtocol or WebClientProtocol reference changes the credentials but leaves
        ''' the flag False, and the Url setter may then clear them again.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Reads the base value directly, so it reflects assignments made through any
                ' reference, including the one in the constructor.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The constructor calls this setter and then sets the flag back to False. Any
                ' further state this setter starts to change would need the same undo in the
                ' constructor.
                MyBase.UseDefaultCredentials = value
                ' Any explicit assignment, True or False, marks the choice as the caller's. From
                ' then on the Url setter never changes UseDefaultCredentials, whatever addresses
                ' follow.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' These events are raised only for calls started through the matching Async method. The
        ''' blocking functions never raise them.
        ''' </summary>
        Public Event getactivityCompleted As getactivityCompletedEventHandler
        
        ''' <summary>
        ''' Raised from OngetstaffOperationCompleted with arguments built from the finished call's
        ''' results, error, cancel flag and userState.
        ''' </summary>
        Public Event getstaffCompleted As getstaffCompletedEventHandler
        
        ''' <summary>
        ''' Raised only for agencygetstaffAsync calls. Handlers here receive errors as data in the
        ''' arguments, not as thrown exceptions.
        ''' </summary>
        Public Event agencygetstaffCompleted As agencygetstaffCompletedEventHandler
        
        ''' <summary>
        ''' Handlers receive postcodelookupAsync completions on the synchronization context that was
        ''' current when the call started.
        ''' </summary>
        Public Event postcodelookupCompleted As postcodelookupCompletedEventHandler
        
        ''' <summary>
        ''' Raised once for each finished agencygetactivityAsync call that completes while a handler
        ''' is attached, failed calls included.
        ''' </summary>
        Public Event agencygetactivityCompleted As agencygetactivityCompletedEventHandler
        
        ''' <summary>
        ''' Every overlapping getallcustomersAsync call reports here, and the userState in the
        ''' arguments is the only value that tells them apart.
        ''' </summary>
        Public Event getallcustomersCompleted As getallcustomersCompletedEventHandler
        
        ''' <summary>
        ''' getmakemodelAsync completions arrive here, while the blocking getmakemodel returns its
        ''' String directly.
        ''' </summary>
        Public Event getmakemodelCompleted As getmakemodelCompletedEventHandler
        
        ''' <summary>
        ''' Raised for agencygetcustomerAsync calls only; getcustomerAsync has its own event.
        ''' </summary>
        Public Event agencygetcustomerCompleted As agencygetcustomerCompletedEventHandler
        
        ''' <summary>
        ''' Raised for getcustomerAsync. getcustomer_audiAsync takes the same arguments but reports
        ''' through its own event.
        ''' </summary>
        Public Event getcustomerCompleted As getcustomerCompletedEventHandler
        
        ''' <summary>
        ''' searchcustomerAsync completions are raised here by OnsearchcustomerOperationCompleted.
        ''' </summary>
        Public Event searchcustomerCompleted As searchcustomerCompletedEventHandler
        
        ''' <summary>
        ''' Raised when an inputcustomerAsync call finishes. Its arguments are built from the
        ''' returned results, not from the 36 values that were sent.
        ''' </summary>
        Public Event inputcustomerCompleted As inputcustomerCompletedEventHandler
        
        ''' <summary>
        ''' Raised from OninputstaffOperationCompleted after an inputstaffAsync call ends.
        ''' </summary>
        Public Event inputstaffCompleted As inputstaffCompletedEventHandler
        
        ''' <summary>
        ''' Raised for inputactivityAsync calls. Subscribing any time before the call completes is
        ''' enough, because the handler check runs at completion.
        ''' </summary>
        Public Event inputactivityCompleted As inputactivityCompletedEventHandler
        
        ''' <summary>
        ''' Raised for inputcustomer_v2Async; inputcustomerAsync completions go to
        ''' inputcustomerCompleted instead.
        ''' </summary>
        Public Event inputcustomer_v2Completed As inputcustomer_v2CompletedEventHandler
        
        ''' <summary>
        ''' Raised for inputtaskAsync calls and kept separate from inputtask2Completed.
        ''' </summary>
        Public Event inputtaskCompleted As inputtaskCompletedEventHandler
        
        ''' <summary>
        ''' Raised for getcustomer_audiAsync completions, not for getcustomerAsync ones.
        ''' </summary>
        Public Event getcustomer_audiCompleted As getcustomer_audiCompletedEventHandler
        
        ''' <summary>
        ''' Raised for inputtask2Async completions only.
        ''' </summary>
        Public Event inputtask2Completed As inputtask2CompletedEventHandler
        
        ''' <summary>
        ''' Raised for getallcustomers_seatAsync and kept apart from getallcustomersCompleted.
        ''' </summary>
        Public Event getallcustomers_seatCompleted As getallcustomers_seatCompletedEventHandler
        
        ''' <summary>
        ''' Raised for agencyinputcustomerAsync completions.
        ''' </summary>
        Public Event agencyinputcustomerCompleted As agencyinputcustomerCompletedEventHandler
        
        ''' <summary>
        ''' This is an RPC-style SOAP call with an empty SOAPAction value. The namespaces and the
        ''' return element name below must match the service description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getactivity(ByVal username As String, ByVal password As String, ByVal egmcustid As String) As <System.Xml.Serialization.SoapElementAttribute("getactivityReturn")> String
            ' Invoke looks up the operation by this method name and serializes the array against
            ' this method's parameter list. The string must therefore equal the function name, and
            ' the array must list every parameter in declaration order. The call blocks until the
            ' response arrives; made on a Windows Forms UI thread, it freezes the form for that
            ' time. A SOAP fault from the service is thrown as SoapException, and a transport
            ' failure as WebException.
            Dim results() As Object = Me.Invoke("getactivity", New Object() {username, password, egmcustid})
            ' Element 0 holds the single return value. The cast yields Nothing when the service
            ' returns no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This passes Nothing as userState. The completion of such a call cannot be told apart
        ''' from other calls of the same operation that were also started without state.
        ''' </summary>
        Public Overloads Sub getactivityAsync(ByVal username As String, ByVal password As String, ByVal egmcustid As String)
            ' Forwarding with Nothing keeps all callback setup and the InvokeAsync call in the
            ' four-argument overload only.
            Me.getactivityAsync(username, password, egmcustid, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the only extra argument. It is not part of the argument array, so it never
        ''' reaches the service and only tags this call locally.
        ''' </summary>
        Public Overloads Sub getactivityAsync(ByVal username As String, ByVal password As String, ByVal egmcustid As String, ByVal userState As Object)
            ' The delegate is created on the first async call of this operation and reused by
            ' every later one.
            If (Me.getactivityOperationCompleted Is Nothing) Then
                ' Two threads racing past the Nothing check may each assign, but both assign a
                ' delegate to the same handler, so completion reaches the same method either way.
                Me.getactivityOperationCompleted = AddressOf Me.OngetactivityOperationCompleted
            End If
            ' This returns at once. Completion is posted to the SynchronizationContext that is
            ' current when this call is made, so a call started on the UI thread raises
            ' getactivityCompleted on the UI thread. userState identifies the call to CancelAsync
            ' and comes back in the event arguments. A non-Nothing userState that is still in use
            ' by a pending call is rejected.
            Me.InvokeAsync("getactivity", New Object() {username, password, egmcustid}, Me.getactivityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is private and reached only through the delegate stored in
        ''' getactivityOperationCompleted, so outside code cannot trigger it.
        ''' </summary>
        Private Sub OngetactivityOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result is dropped, including any error. With a
            ' handler, errors arrive in the Error property of the event arguments instead of being
            ' thrown.
            If (Not (Me.getactivityCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always hands InvokeCompletedEventArgs to this
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' VB's RaiseEvent repeats the null check itself, so a handler removed between the
                ' check and this line causes no exception. The outer check only avoids building
                ' arguments nobody would read. Whether the call failed is left for the handler to
                ' test.
                RaiseEvent getactivityCompleted(Me, New getactivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends username and password, the pair that every credentialed non-agency operation
        ''' starts with, and blocks until the service's String reply arrives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getstaff(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("getstaffReturn")> String
            ' Invoke names each serialized element after the matching parameter of this method, so
            ' renaming username or password here changes the XML sent even though the array looks
            ' the same.
            Dim results() As Object = Me.Invoke("getstaff", New Object() {username, password})
            ' Invoke reads element 0 from the response element named in this function's return
            ' attribute, getstaffReturn. Changing that attribute value breaks the match with the
            ' service.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload for callers that need no state back from the completion.
        ''' </summary>
        Public Overloads Sub getstaffAsync(ByVal username As String, ByVal password As String)
            ' Passes Nothing so the three-argument overload holds the only InvokeAsync call for
            ' this operation.
            Me.getstaffAsync(username, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is where asynchronous getstaff calls really start. userState stays on this side and
        ''' is not part of the SOAP request.
        ''' </summary>
        Public Overloads Sub getstaffAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            ' Checked on every call, but true only on the first one for this instance.
            If (Me.getstaffOperationCompleted Is Nothing) Then
                ' Binds the handler to this client instance, so completions raise this instance's
                ' getstaffCompleted and not another client's.
                Me.getstaffOperationCompleted = AddressOf Me.OngetstaffOperationCompleted
            End If
            ' Overlapping calls of the same operation share one Completed event. Give each call a
            ' distinct userState to match results to calls.
            Me.InvokeAsync("getstaff", New Object() {username, password}, Me.getstaffOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached only through the delegate created in getstaffAsync.
        ''' </summary>
        Private Sub OngetstaffOperationCompleted(ByVal arg As Object)
            ' The handler check runs at completion, not at start. A handler attached after the
            ' call began, but before it finished, still receives the result.
            If (Not (Me.getstaffCompletedEvent) Is Nothing) Then
                ' The cast is needed because SendOrPostCallback hands its argument over as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run in subscription order. An exception thrown by one handler leaves
                ' this method at once, and the handlers after it do not run.
                RaiseEvent getstaffCompleted(Me, New getstaffCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes agencypassword and dealershipnumber where getstaff takes username and
        ''' password. Both are Strings in the same positions, so passing the wrong pair compiles
        ''' without warning.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function agencygetstaff(ByVal agencypassword As String, ByVal dealershipnumber As String) As <System.Xml.Serialization.SoapElementAttribute("agencygetstaffReturn")> String
            ' The two agency values fill the same slots that username and password take in
            ' getstaff, but they are serialized under their own parameter names.
            Dim results() As Object = Me.Invoke("agencygetstaff", New Object() {agencypassword, dealershipnumber})
            ' Element 0 holds the value read from the agencygetstaffReturn element, returned with
            ' no parsing on this side.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without userState, so its completion cannot be matched to one specific call.
        ''' </summary>
        Public Overloads Sub agencygetstaffAsync(ByVal agencypassword As String, ByVal dealershipnumber As String)
            ' Delegates to the three-argument overload with Nothing as userState.
            Me.agencygetstaffAsync(agencypassword, dealershipnumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once; the reply arrives later through
        ''' agencygetstaffCompleted.
        ''' </summary>
        Public Overloads Sub agencygetstaffAsync(ByVal agencypassword As String, ByVal dealershipnumber As String, ByVal userState As Object)
            ' The completion delegate is still Nothing only on the first call.
            If (Me.agencygetstaffOperationCompleted Is Nothing) Then
                ' Later calls reuse this delegate instead of creating a new one each time.
                Me.agencygetstaffOperationCompleted = AddressOf Me.OnagencygetstaffOperationCompleted
            End If
            ' The array order here must match the order in agencygetstaff, because InvokeAsync
            ' maps values to parameters by position.
            Me.InvokeAsync("agencygetstaff", New Object() {agencypassword, dealershipnumber}, Me.agencygetstaffOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once for each finished agencygetstaffAsync call, through the delegate stored
        ''' above.
        ''' </summary>
        Private Sub OnagencygetstaffOperationCompleted(ByVal arg As Object)
            ' Reads the event's hidden backing field, which VB declares for every event under the
            ' event's name followed by Event.
            If (Not (Me.agencygetstaffCompletedEvent) Is Nothing) Then
                ' Unpacks the standard completion arguments so their four parts can be copied into
                ' the typed event arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed agencygetstaffCompletedEventArgs object is built only here, and only
                ' when a listener exists.
                RaiseEvent agencygetstaffCompleted(Me, New agencygetstaffCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the only operation with no credentials of either kind. The postcode is sent
        ''' exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function postcodelookup(ByVal postcode As String) As <System.Xml.Serialization.SoapElementAttribute("postcodelookupReturn")> String
            ' A single-element array: postcode is the only value sent, with no username, password
            ' or agency values beside it.
            Dim results() As Object = Me.Invoke("postcodelookup", New Object() {postcode})
            ' The reply String is returned as received; this client parses nothing in it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts a lookup with no userState.
        ''' </summary>
        Public Overloads Sub postcodelookupAsync(ByVal postcode As String)
            ' Forwards with Nothing, so the two-argument overload is the only place that calls
            ' InvokeAsync for this operation.
            Me.postcodelookupAsync(postcode, Nothing)
        End Sub
        
        ''' <summary>
        ''' When several lookups may overlap, pass a new object per call as userState to match each
        ''' completion to its request.
        ''' </summary>
        Public Overloads Sub postcodelookupAsync(ByVal postcode As String, ByVal userState As Object)
            ' True only on the first asynchronous lookup of this instance.
            If (Me.postcodelookupOperationCompleted Is Nothing) Then
                Me.postcodelookupOperationCompleted = AddressOf Me.OnpostcodelookupOperationCompleted
            End If
            ' The one-element array must stay in step with the one in postcodelookup.
            Me.InvokeAsync("postcodelookup", New Object() {postcode}, Me.postcodelookupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a postcodelookupAsync call completes, after InvokeAsync has posted the
        ''' completion to the captured context.
        ''' </summary>
        Private Sub OnpostcodelookupOperationCompleted(ByVal arg As Object)
            If (Not (Me.postcodelookupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four completion values pass unchanged into postcodelookupCompletedEventArgs.
                RaiseEvent postcodelookupCompleted(Me, New postcodelookupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is getactivity with agency credentials; egmcustid moves from third to third place
        ''' after the two agency arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function agencygetactivity(ByVal agencypassword As String, ByVal dealershipnumber As String, ByVal egmcustid As String) As <System.Xml.Serialization.SoapElementAttribute("agencygetactivityReturn")> String
            ' egmcustid travels as a String here, while inputactivity and inputtask2 take a Double
            ' of the same name.
            Dim results() As Object = Me.Invoke("agencygetactivity", New Object() {agencypassword, dealershipnumber, egmcustid})
            ' Returns the single value read from agencygetactivityReturn, with no further
            ' processing here.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Three-argument form without userState.
        ''' </summary>
        Public Overloads Sub agencygetactivityAsync(ByVal agencypassword As String, ByVal dealershipnumber As String, ByVal egmcustid As String)
            ' Forwards to the four-argument overload with Nothing.
            Me.agencygetactivityAsync(agencypassword, dealershipnumber, egmcustid, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes after the three service arguments and is never sent to the service.
        ''' </summary>
        Public Overloads Sub agencygetactivityAsync(ByVal agencypassword As String, ByVal dealershipnumber As String, ByVal egmcustid As String, ByVal userState As Object)
            ' Nothing until the first asynchronous agencygetactivity call on this instance.
            If (Me.agencygetactivityOperationCompleted Is Nothing) Then
                Me.agencygetactivityOperationCompleted = AddressOf Me.OnagencygetactivityOperationCompleted
            End If
            ' Same three values, in the same order, as in agencygetactivity.
            Me.InvokeAsync("agencygetactivity", New Object() {agencypassword, dealershipnumber, egmcustid}, Me.agencygetactivityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked through agencygetactivityOperationCompleted once the call finishes.
        ''' </summary>
        Private Sub OnagencygetactivityOperationCompleted(ByVal arg As Object)
            If (Not (Me.agencygetactivityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises agencygetactivityCompleted with the completion values copied across
                ' unchanged.
                RaiseEvent agencygetactivityCompleted(Me, New agencygetactivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This shares its eight-parameter shape with getcustomer, agencygetcustomer,
        ''' getcustomer_audi and getallcustomers_seat; in the non-agency ones only the operation
        ''' name differs. startdate and enddate are plain Strings. No date formatting or range check
        ''' happens on this side, so producing the format the service accepts is the caller's job.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getallcustomers(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String) As <System.Xml.Serialization.SoapElementAttribute("getallcustomersReturn")> String
            ' Eight values in declaration order. startdate and enddate sit third and fourth, and
            ' swapping them compiles because both are Strings.
            Dim results() As Object = Me.Invoke("getallcustomers", New Object() {username, password, startdate, enddate, egmcustid, extdburn, criteria, outputtype})
            ' Whatever layout the service produces is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Eight service arguments and no userState.
        ''' </summary>
        Public Overloads Sub getallcustomersAsync(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String)
            ' Forwards all eight values plus Nothing.
            Me.getallcustomersAsync(username, password, startdate, enddate, egmcustid, extdburn, criteria, outputtype, Nothing)
        End Sub
        
        ''' <summary>
        ''' Nine parameters: the eight service arguments, then userState, which stays local.
        ''' </summary>
        Public Overloads Sub getallcustomersAsync(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String, ByVal userState As Object)
            ' Set once per instance, on the first asynchronous getallcustomers call.
            If (Me.getallcustomersOperationCompleted Is Nothing) Then
                Me.getallcustomersOperationCompleted = AddressOf Me.OngetallcustomersOperationCompleted
            End If
            ' This array must match the eight-value array in getallcustomers, entry for entry.
            Me.InvokeAsync("getallcustomers", New Object() {username, password, startdate, enddate, egmcustid, extdburn, criteria, outputtype}, Me.getallcustomersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called for each completed getallcustomersAsync call.
        ''' </summary>
        Private Sub OngetallcustomersOperationCompleted(ByVal arg As Object)
            If (Not (Me.getallcustomersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four completion values pass unchanged into
                ' getallcustomersCompletedEventArgs.
                RaiseEvent getallcustomersCompleted(Me, New getallcustomersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' countrycode is sent as given, with no check on its form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getmakemodel(ByVal countrycode As String) As <System.Xml.Serialization.SoapElementAttribute("getmakemodelReturn")> String
            ' countrycode is the whole request; no username or password goes with it.
            Dim results() As Object = Me.Invoke("getmakemodel", New Object() {countrycode})
            ' Element 0 is read from the getmakemodelReturn element of the response.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Single-argument form without userState.
        ''' </summary>
        Public Overloads Sub getmakemodelAsync(ByVal countrycode As String)
            ' Forwards with Nothing to the two-argument overload.
            Me.getmakemodelAsync(countrycode, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the second parameter here because the operation itself takes only one.
        ''' </summary>
        Public Overloads Sub getmakemodelAsync(ByVal countrycode As String, ByVal userState As Object)
            If (Me.getmakemodelOperationCompleted Is Nothing) Then
                Me.getmakemodelOperationCompleted = AddressOf Me.OngetmakemodelOperationCompleted
            End If
            ' The one-element array must stay in step with the one in getmakemodel.
            Me.InvokeAsync("getmakemodel", New Object() {countrycode}, Me.getmakemodelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on completion of a getmakemodelAsync call.
        ''' </summary>
        Private Sub OngetmakemodelOperationCompleted(ByVal arg As Object)
            If (Not (Me.getmakemodelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the four completion values into getmakemodelCompletedEventArgs and raises
                ' the event.
                RaiseEvent getmakemodelCompleted(Me, New getmakemodelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same eight parameters as getcustomer, with agencypassword and
        ''' dealershipnumber in the first two places.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function agencygetcustomer(ByVal agencypassword As String, ByVal dealershipnumber As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String) As <System.Xml.Serialization.SoapElementAttribute("agencygetcustomerReturn")> String
            ' The agency values replace username and password in the first two slots, and the
            ' remaining six entries keep getcustomer's order.
            Dim results() As Object = Me.Invoke("agencygetcustomer", New Object() {agencypassword, dealershipnumber, startdate, enddate, egmcustid, extdburn, criteria, outputtype})
            ' Element 0 is the agencygetcustomerReturn value, returned as received.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Eight service arguments, no userState.
        ''' </summary>
        Public Overloads Sub agencygetcustomerAsync(ByVal agencypassword As String, ByVal dealershipnumber As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String)
            ' Forwards the eight values plus Nothing.
            Me.agencygetcustomerAsync(agencypassword, dealershipnumber, startdate, enddate, egmcustid, extdburn, criteria, outputtype, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the ninth parameter and is not part of the request.
        ''' </summary>
        Public Overloads Sub agencygetcustomerAsync(ByVal agencypassword As String, ByVal dealershipnumber As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String, ByVal userState As Object)
            If (Me.agencygetcustomerOperationCompleted Is Nothing) Then
                Me.agencygetcustomerOperationCompleted = AddressOf Me.OnagencygetcustomerOperationCompleted
            End If
            ' Must list the same eight values, in the same order, as agencygetcustomer.
            Me.InvokeAsync("agencygetcustomer", New Object() {agencypassword, dealershipnumber, startdate, enddate, egmcustid, extdburn, criteria, outputtype}, Me.agencygetcustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached through agencygetcustomerOperationCompleted when the call ends.
        ''' </summary>
        Private Sub OnagencygetcustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.agencygetcustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises agencygetcustomerCompleted with the completion values copied unchanged.
                RaiseEvent agencygetcustomerCompleted(Me, New agencygetcustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' criteria and outputtype are passed through unchanged. The layout of the returned String
        ''' depends on what the service does with outputtype.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getcustomer(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String) As <System.Xml.Serialization.SoapElementAttribute("getcustomerReturn")> String
            ' Eight Strings sent in exactly this order. A Nothing argument is handed to Invoke as
            ' Nothing, with no substitution here.
            Dim results() As Object = Me.Invoke("getcustomer", New Object() {username, password, startdate, enddate, egmcustid, extdburn, criteria, outputtype})
            ' Element 0 is read from getcustomerReturn.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without userState.
        ''' </summary>
        Public Overloads Sub getcustomerAsync(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String)
            ' Forwards to the nine-argument overload with Nothing.
            Me.getcustomerAsync(username, password, startdate, enddate, egmcustid, extdburn, criteria, outputtype, Nothing)
        End Sub
        
        ''' <summary>
        ''' The eight service arguments plus userState, which stays local.
        ''' </summary>
        Public Overloads Sub getcustomerAsync(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String, ByVal userState As Object)
            If (Me.getcustomerOperationCompleted Is Nothing) Then
                Me.getcustomerOperationCompleted = AddressOf Me.OngetcustomerOperationCompleted
            End If
            ' Must list the same eight values, in the same order, as getcustomer.
            Me.InvokeAsync("getcustomer", New Object() {username, password, startdate, enddate, egmcustid, extdburn, criteria, outputtype}, Me.getcustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished getcustomerAsync call.
        ''' </summary>
        Private Sub OngetcustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.getcustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getcustomerCompleted, never getcustomer_audiCompleted, even though the
                ' two requests look alike.
                RaiseEvent getcustomerCompleted(Me, New getcustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' searchtype, surname, postcode and address1 are sent as given, with no trimming or check
        ''' here. Which of them the service uses is decided on its side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function searchcustomer(ByVal username As String, ByVal password As String, ByVal searchtype As String, ByVal surname As String, ByVal postcode As String, ByVal address1 As String, ByVal outputtype As String) As <System.Xml.Serialization.SoapElementAttribute("searchcustomerReturn")> String
            ' Seven values: the credential pair, four search fields and outputtype. Unlike the
            ' customer fetches, no dates and no egmcustid are sent.
            Dim results() As Object = Me.Invoke("searchcustomer", New Object() {username, password, searchtype, surname, postcode, address1, outputtype})
            ' Element 0 is read from searchcustomerReturn.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Seven service arguments without userState.
        ''' </summary>
        Public Overloads Sub searchcustomerAsync(ByVal username As String, ByVal password As String, ByVal searchtype As String, ByVal surname As String, ByVal postcode As String, ByVal address1 As String, ByVal outputtype As String)
            ' Forwards the seven values plus Nothing.
            Me.searchcustomerAsync(username, password, searchtype, surname, postcode, address1, outputtype, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState follows the seven service arguments and is not sent.
        ''' </summary>
        Public Overloads Sub searchcustomerAsync(ByVal username As String, ByVal password As String, ByVal searchtype As String, ByVal surname As String, ByVal postcode As String, ByVal address1 As String, ByVal outputtype As String, ByVal userState As Object)
            If (Me.searchcustomerOperationCompleted Is Nothing) Then
                Me.searchcustomerOperationCompleted = AddressOf Me.OnsearchcustomerOperationCompleted
            End If
            ' Must list the same seven values, in the same order, as searchcustomer.
            Me.InvokeAsync("searchcustomer", New Object() {username, password, searchtype, surname, postcode, address1, outputtype}, Me.searchcustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a searchcustomerAsync call completes.
        ''' </summary>
        Private Sub OnsearchcustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.searchcustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises searchcustomerCompleted with the completion values copied unchanged.
                RaiseEvent searchcustomerCompleted(Me, New searchcustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes 36 positional String arguments. agencyinputcustomer takes the same list with
        ''' agencypassword and dealershipnumber in the first two places. inputcustomer_v2 takes this
        ''' list unchanged as its first 36 arguments, so a change here has to be carried into both.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function inputcustomer(ByVal username As String, ByVal password As String, ByVal egmcustid As String, ByVal moc As String, ByVal enqsource As String, ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal town As String, ByVal postcode As String, ByVal tel As String, ByVal workno As String, ByVal mobile As String, ByVal email As String, ByVal fax As String, ByVal website As String, ByVal salesmanname As String, ByVal salesmanid As String, ByVal iscentrallead As String, ByVal budgeted As String, ByVal changemonth As String, ByVal notes As String, ByVal newused As String, ByVal nextmake As String, ByVal nextmodel As String, ByVal nextspec As String, ByVal nextcolour As String, ByVal nextreg As String, ByVal nextcarrequireddate As String, ByVal presmake As String, ByVal presmodel As String, ByVal presmodelspec As String, ByVal extdburn As String) As <System.Xml.Serialization.SoapElementAttribute("inputcustomerReturn")> String
            ' The array order must match the parameter order exactly. With 36 String values, a
            ' misplaced item compiles and is sent to the wrong field.
            Dim results() As Object = Me.Invoke("inputcustomer", New Object() {username, password, egmcustid, moc, enqsource, title, forename, surname, address1, address2, address3, town, postcode, tel, workno, mobile, email, fax, website, salesmanname, salesmanid, iscentrallead, budgeted, changemonth, notes, newused, nextmake, nextmodel, nextspec, nextcolour, nextreg, nextcarrequireddate, presmake, presmodel, presmodelspec, extdburn})
            ' Element 0 is read from the inputcustomerReturn element.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Thirty-six service arguments, no userState.
        ''' </summary>
        Public Overloads Sub inputcustomerAsync(ByVal username As String, ByVal password As String, ByVal egmcustid As String, ByVal moc As String, ByVal enqsource As String, ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal town As String, ByVal postcode As String, ByVal tel As String, ByVal workno As String, ByVal mobile As String, ByVal email As String, ByVal fax As String, ByVal website As String, ByVal salesmanname As String, ByVal salesmanid As String, ByVal iscentrallead As String, ByVal budgeted As String, ByVal changemonth As String, ByVal notes As String, ByVal newused As String, ByVal nextmake As String, ByVal nextmodel As String, ByVal nextspec As String, ByVal nextcolour As String, ByVal nextreg As String, ByVal nextcarrequireddate As String, ByVal presmake As String, ByVal presmodel As String, ByVal presmodelspec As String, ByVal extdburn As String)
            ' Forwards all 36 values plus Nothing. Because every argument is a String, a shifted
            ' or swapped value here still compiles.
            Me.inputcustomerAsync(username, password, egmcustid, moc, enqsource, title, forename, surname, address1, address2, address3, town, postcode, tel, workno, mobile, email, fax, website, salesmanname, salesmanid, iscentrallead, budgeted, changemonth, notes, newused, nextmake, nextmodel, nextspec, nextcolour, nextreg, nextcarrequireddate, presmake, presmodel, presmodelspec, extdburn, Nothing)
        End Sub
        
        ''' <summary>
        ''' Thirty-seven parameters: the 36 of inputcustomer followed by userState.
        ''' </summary>
        Public Overloads Sub inputcustomerAsync(ByVal username As String, ByVal password As String, ByVal egmcustid As String, ByVal moc As String, ByVal enqsource As String, ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal town As String, ByVal postcode As String, ByVal tel As String, ByVal workno As String, ByVal mobile As String, ByVal email As String, ByVal fax As String, ByVal website As String, ByVal salesmanname As String, ByVal salesmanid As String, ByVal iscentrallead As String, ByVal budgeted As String, ByVal changemonth As String, ByVal notes As String, ByVal newused As String, ByVal nextmake As String, ByVal nextmodel As String, ByVal nextspec As String, ByVal nextcolour As String, ByVal nextreg As String, ByVal nextcarrequireddate As String, ByVal presmake As String, ByVal presmodel As String, ByVal presmodelspec As String, ByVal extdburn As String, ByVal userState As Object)
            ' True only on the first asynchronous inputcustomer call of this instance.
            If (Me.inputcustomerOperationCompleted Is Nothing) Then
                Me.inputcustomerOperationCompleted = AddressOf Me.OninputcustomerOperationCompleted
            End If
            ' This array must hold the same 36 values, in the same order, as the one in
            ' inputcustomer.
            Me.InvokeAsync("inputcustomer", New Object() {username, password, egmcustid, moc, enqsource, title, forename, surname, address1, address2, address3, town, postcode, tel, workno, mobile, email, fax, website, salesmanname, salesmanid, iscentrallead, budgeted, changemonth, notes, newused, nextmake, nextmodel, nextspec, nextcolour, nextreg, nextcarrequireddate, presmake, presmodel, presmodelspec, extdburn}, Me.inputcustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached through inputcustomerOperationCompleted when an inputcustomerAsync call ends.
        ''' </summary>
        Private Sub OninputcustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.inputcustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises inputcustomerCompleted with the four completion values copied unchanged.
                RaiseEvent inputcustomerCompleted(Me, New inputcustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userlevelid is a Double and is always sent as a number. A String argument can be passed
        ''' as Nothing, but a Double always carries a value, 0 when unset.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function inputstaff(ByVal username As String, ByVal password As String, ByVal extdburn As String, ByVal salesmanname As String, ByVal userlevelid As Double) As <System.Xml.Serialization.SoapElementAttribute("inputstaffReturn")> String
            ' userlevelid is boxed into the Object array as a Double. An Integer argument such as
            ' 3 widens to 3.0 at the call site.
            Dim results() As Object = Me.Invoke("inputstaff", New Object() {username, password, extdburn, salesmanname, userlevelid})
            ' Element 0 is read from inputstaffReturn.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Five service arguments, no userState.
        ''' </summary>
        Public Overloads Sub inputstaffAsync(ByVal username As String, ByVal password As String, ByVal extdburn As String, ByVal salesmanname As String, ByVal userlevelid As Double)
            ' Forwards the five values plus Nothing.
            Me.inputstaffAsync(username, password, extdburn, salesmanname, userlevelid, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the sixth parameter and stays local.
        ''' </summary>
        Public Overloads Sub inputstaffAsync(ByVal username As String, ByVal password As String, ByVal extdburn As String, ByVal salesmanname As String, ByVal userlevelid As Double, ByVal userState As Object)
            If (Me.inputstaffOperationCompleted Is Nothing) Then
                Me.inputstaffOperationCompleted = AddressOf Me.OninputstaffOperationCompleted
            End If
            ' Must list the same five values, in the same order, as inputstaff, with the Double
            ' last.
            Me.InvokeAsync("inputstaff", New Object() {username, password, extdburn, salesmanname, userlevelid}, Me.inputstaffOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an inputstaffAsync call completes.
        ''' </summary>
        Private Sub OninputstaffOperationCompleted(ByVal arg As Object)
            If (Not (Me.inputstaffCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises inputstaffCompleted with the completion values copied unchanged.
                RaiseEvent inputstaffCompleted(Me, New inputstaffCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' egmcustid is a Double here but a String in most other operations, so callers must
        ''' convert it. A Double holds whole numbers exactly only up to 2^53: 9007199254740993 is
        ''' sent as 9007199254740992. contactnumber is a Double as well, so a number written with
        ''' leading zeros cannot keep them; 0123 is sent as 123.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function inputactivity(ByVal username As String, ByVal password As String, ByVal extdburn As String, ByVal egmcustid As Double, ByVal diarydate As String, ByVal contactnumber As Double, ByVal purpose As String, ByVal visit As String, ByVal telephone As String, ByVal testdrive As String, ByVal appointment As String, ByVal coldcall As String, ByVal sales As String, ByVal delivery As String, ByVal followup As String) As <System.Xml.Serialization.SoapElementAttribute("inputactivityReturn")> String
            ' This array must hold the same 15 values, in the same order, as the parameter list.
            ' The two Double values sit in the fourth and sixth places.
            Dim results() As Object = Me.Invoke("inputactivity", New Object() {username, password, extdburn, egmcustid, diarydate, contactnumber, purpose, visit, telephone, testdrive, appointment, coldcall, sales, delivery, followup})
            ' Element 0 is read from inputactivityReturn.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Fifteen service arguments without userState.
        ''' </summary>
        Public Overloads Sub inputactivityAsync(ByVal username As String, ByVal password As String, ByVal extdburn As String, ByVal egmcustid As Double, ByVal diarydate As String, ByVal contactnumber As Double, ByVal purpose As String, ByVal visit As String, ByVal telephone As String, ByVal testdrive As String, ByVal appointment As String, ByVal coldcall As String, ByVal sales As String, ByVal delivery As String, ByVal followup As String)
            ' Forwards the fifteen values plus Nothing.
            Me.inputactivityAsync(username, password, extdburn, egmcustid, diarydate, contactnumber, purpose, visit, telephone, testdrive, appointment, coldcall, sales, delivery, followup, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the sixteenth parameter and is not sent.
        ''' </summary>
        Public Overloads Sub inputactivityAsync(ByVal username As String, ByVal password As String, ByVal extdburn As String, ByVal egmcustid As Double, ByVal diarydate As String, ByVal contactnumber As Double, ByVal purpose As String, ByVal visit As String, ByVal telephone As String, ByVal testdrive As String, ByVal appointment As String, ByVal coldcall As String, ByVal sales As String, ByVal delivery As String, ByVal followup As String, ByVal userState As Object)
            If (Me.inputactivityOperationCompleted Is Nothing) Then
                Me.inputactivityOperationCompleted = AddressOf Me.OninputactivityOperationCompleted
            End If
            ' Positions four and six carry Doubles, as in inputactivity. Changing either type
            ' means updating this overload, the one above and inputactivity together.
            Me.InvokeAsync("inputactivity", New Object() {username, password, extdburn, egmcustid, diarydate, contactnumber, purpose, visit, telephone, testdrive, appointment, coldcall, sales, delivery, followup}, Me.inputactivityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached through inputactivityOperationCompleted once the call ends.
        ''' </summary>
        Private Sub OninputactivityOperationCompleted(ByVal arg As Object)
            If (Not (Me.inputactivityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises inputactivityCompleted with the completion values copied unchanged.
                RaiseEvent inputactivityCompleted(Me, New inputactivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes 105 positional parameters: the 36 of inputcustomer in the same order, then 69
        ''' more. Eleven are Double: PresCar_abs through PresCar_satnav, plus accdamage, importuk
        ''' and regoutuk. The other 94 are String, so swapping two neighbouring String arguments
        ''' compiles and is sent without any error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function inputcustomer_v2(ByVal username As String, ByVal password As String, ByVal egmcustid As String, ByVal moc As String, ByVal enqsource As String, ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal town As String, ByVal postcode As String, ByVal tel As String, ByVal workno As String, ByVal mobile As String, ByVal email As String, ByVal fax As String, ByVal website As String, ByVal salesmanname As String, ByVal salesmanid As String, ByVal iscentrallead As String, ByVal budgeted As String, ByVal changemonth As String, ByVal notes As String, ByVal newused As String, ByVal nextmake As String, ByVal nextmodel As String, ByVal nextspec As String, ByVal nextcolour As String, ByVal nextreg As String, ByVal nextcarrequireddate As String, ByVal presmake As String, ByVal presmodel As String, ByVal presmodelspec As String, ByVal extdburn As String, ByVal drink As String, ByVal customeragerange As String, ByVal prefcontacttime As String, ByVal whycontact As String, ByVal PresCar_fuel As String, ByVal PresCar_transmission As String, ByVal PresCar_enginesize As String, ByVal PresCar_capcode As String, ByVal PresCar_pricewanted As String, ByVal PresCar_priceagreed As String, ByVal PresCar_VINno As String, ByVal PresCar_engineno As String, ByVal PresCar_abs As Double, ByVal PresCar_alarm As Double, ByVal PresCar_alloywheels As Double, ByVal PresCar_cdplayer As Double, ByVal PresCar_powersteering As Double, ByVal PresCar_sunroof As Double, ByVal PresCar_aircon As Double, ByVal PresCar_satnav As Double, ByVal prestax As String, ByVal presinsure As String, ByVal accdamage As Double, ByVal importuk As Double, ByVal regoutuk As Double, ByVal companyname As String, ByVal comptitle As String, ByVal compforename As String, ByVal compsurname As String, ByVal comptelno As String, ByVal compjobtitle As String, ByVal interest As String, ByVal dpa As String, ByVal cardiagram As String, ByVal compaddress As String, ByVal compemail As String, ByVal compfleetsize As String, ByVal presowners As String, ByVal prescolour As String, ByVal prescar_mileage As String, ByVal presmot As String, ByVal presyear As String, ByVal tiv As String, ByVal presconext As String, ByVal presconint As String, ByVal prescontyres As String, ByVal presconglass As String, ByVal presconlenses As String, ByVal presconexhaust As String, ByVal presconengine As String, ByVal presconbrakes As String, ByVal presconsteering As String, ByVal presconsus As String, ByVal presconelec As String, ByVal presconother As String, ByVal outstandingmonth As String, ByVal outstandingamount As String, ByVal loancompany As String, ByVal prescar_automatic As String, ByVal prescar_tiptronic As String, ByVal prescar_ewindows As String, ByVal prescar_leather As String, ByVal prescar_radio As String, ByVal prescar_metalic As String, ByVal prescar_servicehist As String, ByVal presreg As String, ByVal presspecextra As String, ByVal nextcost As String, ByVal preftelmethod As String) As <System.Xml.Serialization.SoapElementAttribute("inputcustomer_v2Return")> String
            ' This array must mirror all 105 parameters in declaration order. Adding, removing or
            ' reordering a parameter means changing this signature, this array and both Async
            ' overloads together.
            Dim results() As Object = Me.Invoke("inputcustomer_v2", New Object() {username, password, egmcustid, moc, enqsource, title, forename, surname, address1, address2, address3, town, postcode, tel, workno, mobile, email, fax, website, salesmanname, salesmanid, iscentrallead, budgeted, changemonth, notes, newused, nextmake, nextmodel, nextspec, nextcolour, nextreg, nextcarrequireddate, presmake, presmodel, presmodelspec, extdburn, drink, customeragerange, prefcontacttime, whycontact, PresCar_fuel, PresCar_transmission, PresCar_enginesize, PresCar_capcode, PresCar_pricewanted, PresCar_priceagreed, PresCar_VINno, PresCar_engineno, PresCar_abs, PresCar_alarm, PresCar_alloywheels, PresCar_cdplayer, PresCar_powersteering, PresCar_sunroof, PresCar_aircon, PresCar_satnav, prestax, presinsure, accdamage, importuk, regoutuk, companyname, comptitle, compforename, compsurname, comptelno, compjobtitle, interest, dpa, cardiagram, compaddress, compemail, compfleetsize, presowners, prescolour, prescar_mileage, presmot, presyear, tiv, presconext, presconint, prescontyres, presconglass, presconlenses, presconexhaust, presconengine, presconbrakes, presconsteering, presconsus, presconelec, presconother, outstandingmonth, outstandingamount, loancompany, prescar_automatic, prescar_tiptronic, prescar_ewindows, prescar_leather, prescar_radio, prescar_metalic, prescar_servicehist, presreg, presspecextra, nextcost, preftelmethod})
            ' Element 0 is read from inputcustomer_v2Return.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' 105 service arguments without userState. Parameter names go onto the wire as element
        ''' names, so PresCar_abs and prescar_automatic must keep their exact spelling and case.
        ''' </summary>
        Public Overloads Sub inputcustomer_v2Async(ByVal username As String, ByVal password As String, ByVal egmcustid As String, ByVal moc As String, ByVal enqsource As String, ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal town As String, ByVal postcode As String, ByVal tel As String, ByVal workno As String, ByVal mobile As String, ByVal email As String, ByVal fax As String, ByVal website As String, ByVal salesmanname As String, ByVal salesmanid As String, ByVal iscentrallead As String, ByVal budgeted As String, ByVal changemonth As String, ByVal notes As String, ByVal newused As String, ByVal nextmake As String, ByVal nextmodel As String, ByVal nextspec As String, ByVal nextcolour As String, ByVal nextreg As String, ByVal nextcarrequireddate As String, ByVal presmake As String, ByVal presmodel As String, ByVal presmodelspec As String, ByVal extdburn As String, ByVal drink As String, ByVal customeragerange As String, ByVal prefcontacttime As String, ByVal whycontact As String, ByVal PresCar_fuel As String, ByVal PresCar_transmission As String, ByVal PresCar_enginesize As String, ByVal PresCar_capcode As String, ByVal PresCar_pricewanted As String, ByVal PresCar_priceagreed As String, ByVal PresCar_VINno As String, ByVal PresCar_engineno As String, ByVal PresCar_abs As Double, ByVal PresCar_alarm As Double, ByVal PresCar_alloywheels As Double, ByVal PresCar_cdplayer As Double, ByVal PresCar_powersteering As Double, ByVal PresCar_sunroof As Double, ByVal PresCar_aircon As Double, ByVal PresCar_satnav As Double, ByVal prestax As String, ByVal presinsure As String, ByVal accdamage As Double, ByVal importuk As Double, ByVal regoutuk As Double, ByVal companyname As String, ByVal comptitle As String, ByVal compforename As String, ByVal compsurname As String, ByVal comptelno As String, ByVal compjobtitle As String, ByVal interest As String, ByVal dpa As String, ByVal cardiagram As String, ByVal compaddress As String, ByVal compemail As String, ByVal compfleetsize As String, ByVal presowners As String, ByVal prescolour As String, ByVal prescar_mileage As String, ByVal presmot As String, ByVal presyear As String, ByVal tiv As String, ByVal presconext As String, ByVal presconint As String, ByVal prescontyres As String, ByVal presconglass As String, ByVal presconlenses As String, ByVal presconexhaust As String, ByVal presconengine As String, ByVal presconbrakes As String, ByVal presconsteering As String, ByVal presconsus As String, ByVal presconelec As String, ByVal presconother As String, ByVal outstandingmonth As String, ByVal outstandingamount As String, ByVal loancompany As String, ByVal prescar_automatic As String, ByVal prescar_tiptronic As String, ByVal prescar_ewindows As String, ByVal prescar_leather As String, ByVal prescar_radio As String, ByVal prescar_metalic As String, ByVal prescar_servicehist As String, ByVal presreg As String, ByVal presspecextra As String, ByVal nextcost As String, ByVal preftelmethod As String)
            ' Forwards every argument plus Nothing. In the list, the Doubles occupy positions 49
            ' to 56 and 59 to 61, and every other position takes a String.
            Me.inputcustomer_v2Async(username, password, egmcustid, moc, enqsource, title, forename, surname, address1, address2, address3, town, postcode, tel, workno, mobile, email, fax, website, salesmanname, salesmanid, iscentrallead, budgeted, changemonth, notes, newused, nextmake, nextmodel, nextspec, nextcolour, nextreg, nextcarrequireddate, presmake, presmodel, presmodelspec, extdburn, drink, customeragerange, prefcontacttime, whycontact, PresCar_fuel, PresCar_transmission, PresCar_enginesize, PresCar_capcode, PresCar_pricewanted, PresCar_priceagreed, PresCar_VINno, PresCar_engineno, PresCar_abs, PresCar_alarm, PresCar_alloywheels, PresCar_cdplayer, PresCar_powersteering, PresCar_sunroof, PresCar_aircon, PresCar_satnav, prestax, presinsure, accdamage, importuk, regoutuk, companyname, comptitle, compforename, compsurname, comptelno, compjobtitle, interest, dpa, cardiagram, compaddress, compemail, compfleetsize, presowners, prescolour, prescar_mileage, presmot, presyear, tiv, presconext, presconint, prescontyres, presconglass, presconlenses, presconexhaust, presconengine, presconbrakes, presconsteering, presconsus, presconelec, presconother, outstandingmonth, outstandingamount, loancompany, prescar_automatic, prescar_tiptronic, prescar_ewindows, prescar_leather, prescar_radio, prescar_metalic, prescar_servicehist, presreg, presspecextra, nextcost, preftelmethod, Nothing)
        End Sub
        
        ''' <summary>
        ''' 106 parameters: the 105 service arguments with userState last.
        ''' </summary>
        Public Overloads Sub inputcustomer_v2Async(ByVal username As String, ByVal password As String, ByVal egmcustid As String, ByVal moc As String, ByVal enqsource As String, ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal town As String, ByVal postcode As String, ByVal tel As String, ByVal workno As String, ByVal mobile As String, ByVal email As String, ByVal fax As String, ByVal website As String, ByVal salesmanname As String, ByVal salesmanid As String, ByVal iscentrallead As String, ByVal budgeted As String, ByVal changemonth As String, ByVal notes As String, ByVal newused As String, ByVal nextmake As String, ByVal nextmodel As String, ByVal nextspec As String, ByVal nextcolour As String, ByVal nextreg As String, ByVal nextcarrequireddate As String, ByVal presmake As String, ByVal presmodel As String, ByVal presmodelspec As String, ByVal extdburn As String, ByVal drink As String, ByVal customeragerange As String, ByVal prefcontacttime As String, ByVal whycontact As String, ByVal PresCar_fuel As String, ByVal PresCar_transmission As String, ByVal PresCar_enginesize As String, ByVal PresCar_capcode As String, ByVal PresCar_pricewanted As String, ByVal PresCar_priceagreed As String, ByVal PresCar_VINno As String, ByVal PresCar_engineno As String, ByVal PresCar_abs As Double, ByVal PresCar_alarm As Double, ByVal PresCar_alloywheels As Double, ByVal PresCar_cdplayer As Double, ByVal PresCar_powersteering As Double, ByVal PresCar_sunroof As Double, ByVal PresCar_aircon As Double, ByVal PresCar_satnav As Double, ByVal prestax As String, ByVal presinsure As String, ByVal accdamage As Double, ByVal importuk As Double, ByVal regoutuk As Double, ByVal companyname As String, ByVal comptitle As String, ByVal compforename As String, ByVal compsurname As String, ByVal comptelno As String, ByVal compjobtitle As String, ByVal interest As String, ByVal dpa As String, ByVal cardiagram As String, ByVal compaddress As String, ByVal compemail As String, ByVal compfleetsize As String, ByVal presowners As String, ByVal prescolour As String, ByVal prescar_mileage As String, ByVal presmot As String, ByVal presyear As String, ByVal tiv As String, ByVal presconext As String, ByVal presconint As String, ByVal prescontyres As String, ByVal presconglass As String, ByVal presconlenses As String, ByVal presconexhaust As String, ByVal presconengine As String, ByVal presconbrakes As String, ByVal presconsteering As String, ByVal presconsus As String, ByVal presconelec As String, ByVal presconother As String, ByVal outstandingmonth As String, ByVal outstandingamount As String, ByVal loancompany As String, ByVal prescar_automatic As String, ByVal prescar_tiptronic As String, ByVal prescar_ewindows As String, ByVal prescar_leather As String, ByVal prescar_radio As String, ByVal prescar_metalic As String, ByVal prescar_servicehist As String, ByVal presreg As String, ByVal presspecextra As String, ByVal nextcost As String, ByVal preftelmethod As String, ByVal userState As Object)
            ' True only on the first asynchronous inputcustomer_v2 call of this instance.
            If (Me.inputcustomer_v2OperationCompleted Is Nothing) Then
                Me.inputcustomer_v2OperationCompleted = AddressOf Me.Oninputcustomer_v2OperationCompleted
            End If
            ' This array must hold the same 105 values, in the same order, as the one in
            ' inputcustomer_v2.
            Me.InvokeAsync("inputcustomer_v2", New Object() {username, password, egmcustid, moc, enqsource, title, forename, surname, address1, address2, address3, town, postcode, tel, workno, mobile, email, fax, website, salesmanname, salesmanid, iscentrallead, budgeted, changemonth, notes, newused, nextmake, nextmodel, nextspec, nextcolour, nextreg, nextcarrequireddate, presmake, presmodel, presmodelspec, extdburn, drink, customeragerange, prefcontacttime, whycontact, PresCar_fuel, PresCar_transmission, PresCar_enginesize, PresCar_capcode, PresCar_pricewanted, PresCar_priceagreed, PresCar_VINno, PresCar_engineno, PresCar_abs, PresCar_alarm, PresCar_alloywheels, PresCar_cdplayer, PresCar_powersteering, PresCar_sunroof, PresCar_aircon, PresCar_satnav, prestax, presinsure, accdamage, importuk, regoutuk, companyname, comptitle, compforename, compsurname, comptelno, compjobtitle, interest, dpa, cardiagram, compaddress, compemail, compfleetsize, presowners, prescolour, prescar_mileage, presmot, presyear, tiv, presconext, presconint, prescontyres, presconglass, presconlenses, presconexhaust, presconengine, presconbrakes, presconsteering, presconsus, presconelec, presconother, outstandingmonth, outstandingamount, loancompany, prescar_automatic, prescar_tiptronic, prescar_ewindows, prescar_leather, prescar_radio, prescar_metalic, prescar_servicehist, presreg, presspecextra, nextcost, preftelmethod}, Me.inputcustomer_v2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an inputcustomer_v2Async call completes.
        ''' </summary>
        Private Sub Oninputcustomer_v2OperationCompleted(ByVal arg As Object)
            If (Not (Me.inputcustomer_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises inputcustomer_v2Completed with the completion values copied unchanged.
                RaiseEvent inputcustomer_v2Completed(Me, New inputcustomer_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' salesmanid is a Double here, while inputcustomer takes it as a String. isprivate is a
        ''' Double as well.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function inputtask(ByVal username As String, ByVal password As String, ByVal salesmanid As Double, ByVal taskdate As String, ByVal task As String, ByVal isprivate As Double) As <System.Xml.Serialization.SoapElementAttribute("inputtaskReturn")> String
            ' Six values, with the Doubles salesmanid and isprivate third and sixth. Any Double,
            ' such as 0.5 or -1, is accepted here with no range check.
            Dim results() As Object = Me.Invoke("inputtask", New Object() {username, password, salesmanid, taskdate, task, isprivate})
            ' Element 0 is read from inputtaskReturn.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Six service arguments, no userState.
        ''' </summary>
        Public Overloads Sub inputtaskAsync(ByVal username As String, ByVal password As String, ByVal salesmanid As Double, ByVal taskdate As String, ByVal task As String, ByVal isprivate As Double)
            ' Forwards the six values plus Nothing.
            Me.inputtaskAsync(username, password, salesmanid, taskdate, task, isprivate, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the seventh parameter and stays local.
        ''' </summary>
        Public Overloads Sub inputtaskAsync(ByVal username As String, ByVal password As String, ByVal salesmanid As Double, ByVal taskdate As String, ByVal task As String, ByVal isprivate As Double, ByVal userState As Object)
            If (Me.inputtaskOperationCompleted Is Nothing) Then
                Me.inputtaskOperationCompleted = AddressOf Me.OninputtaskOperationCompleted
            End If
            ' Must list the same six values, in the same order, as inputtask.
            Me.InvokeAsync("inputtask", New Object() {username, password, salesmanid, taskdate, task, isprivate}, Me.inputtaskOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an inputtaskAsync call completes.
        ''' </summary>
        Private Sub OninputtaskOperationCompleted(ByVal arg As Object)
            If (Not (Me.inputtaskCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises inputtaskCompleted, not inputtask2Completed.
                RaiseEvent inputtaskCompleted(Me, New inputtaskCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same parameters and return as getcustomer; only the operation name sent to
        ''' the service differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getcustomer_audi(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String) As <System.Xml.Serialization.SoapElementAttribute("getcustomer_audiReturn")> String
            ' The same eight values in the same order as getcustomer; only the operation name
            ' passed to Invoke differs.
            Dim results() As Object = Me.Invoke("getcustomer_audi", New Object() {username, password, startdate, enddate, egmcustid, extdburn, criteria, outputtype})
            ' Element 0 is read from getcustomer_audiReturn rather than getcustomerReturn.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Eight service arguments without userState.
        ''' </summary>
        Public Overloads Sub getcustomer_audiAsync(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String)
            ' Forwards the eight values plus Nothing.
            Me.getcustomer_audiAsync(username, password, startdate, enddate, egmcustid, extdburn, criteria, outputtype, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the ninth parameter and is not sent.
        ''' </summary>
        Public Overloads Sub getcustomer_audiAsync(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String, ByVal userState As Object)
            If (Me.getcustomer_audiOperationCompleted Is Nothing) Then
                Me.getcustomer_audiOperationCompleted = AddressOf Me.Ongetcustomer_audiOperationCompleted
            End If
            ' Must list the same eight values, in the same order, as getcustomer_audi.
            Me.InvokeAsync("getcustomer_audi", New Object() {username, password, startdate, enddate, egmcustid, extdburn, criteria, outputtype}, Me.getcustomer_audiOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a getcustomer_audiAsync call completes.
        ''' </summary>
        Private Sub Ongetcustomer_audiOperationCompleted(ByVal arg As Object)
            If (Not (Me.getcustomer_audiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getcustomer_audiCompleted with the completion values copied unchanged.
                RaiseEvent getcustomer_audiCompleted(Me, New getcustomer_audiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the same arguments as inputtask, with egmcustid appended as a Double.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function inputtask2(ByVal username As String, ByVal password As String, ByVal salesmanid As Double, ByVal taskdate As String, ByVal task As String, ByVal isprivate As Double, ByVal egmcustid As Double) As <System.Xml.Serialization.SoapElementAttribute("inputtask2Return")> String
            ' Seven values: inputtask's six in the same order, then egmcustid as the seventh.
            Dim results() As Object = Me.Invoke("inputtask2", New Object() {username, password, salesmanid, taskdate, task, isprivate, egmcustid})
            ' Element 0 is read from inputtask2Return.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Seven service arguments, no userState.
        ''' </summary>
        Public Overloads Sub inputtask2Async(ByVal username As String, ByVal password As String, ByVal salesmanid As Double, ByVal taskdate As String, ByVal task As String, ByVal isprivate As Double, ByVal egmcustid As Double)
            ' Forwards the seven values plus Nothing.
            Me.inputtask2Async(username, password, salesmanid, taskdate, task, isprivate, egmcustid, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the eighth parameter and stays local.
        ''' </summary>
        Public Overloads Sub inputtask2Async(ByVal username As String, ByVal password As String, ByVal salesmanid As Double, ByVal taskdate As String, ByVal task As String, ByVal isprivate As Double, ByVal egmcustid As Double, ByVal userState As Object)
            If (Me.inputtask2OperationCompleted Is Nothing) Then
                Me.inputtask2OperationCompleted = AddressOf Me.Oninputtask2OperationCompleted
            End If
            ' Must list the same seven values, in the same order, as inputtask2, with Doubles
            ' third, sixth and seventh.
            Me.InvokeAsync("inputtask2", New Object() {username, password, salesmanid, taskdate, task, isprivate, egmcustid}, Me.inputtask2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an inputtask2Async call completes.
        ''' </summary>
        Private Sub Oninputtask2OperationCompleted(ByVal arg As Object)
            If (Not (Me.inputtask2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises inputtask2Completed with the completion values copied unchanged.
                RaiseEvent inputtask2Completed(Me, New inputtask2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same parameters and return as getallcustomers; only the operation name sent
        ''' to the service differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getallcustomers_seat(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String) As <System.Xml.Serialization.SoapElementAttribute("getallcustomers_seatReturn")> String
            ' The same eight values as getallcustomers; only the operation name passed to Invoke
            ' differs.
            Dim results() As Object = Me.Invoke("getallcustomers_seat", New Object() {username, password, startdate, enddate, egmcustid, extdburn, criteria, outputtype})
            ' Element 0 is read from getallcustomers_seatReturn.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Eight service arguments without userState.
        ''' </summary>
        Public Overloads Sub getallcustomers_seatAsync(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String)
            ' Forwards the eight values plus Nothing.
            Me.getallcustomers_seatAsync(username, password, startdate, enddate, egmcustid, extdburn, criteria, outputtype, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the ninth parameter and is not sent.
        ''' </summary>
        Public Overloads Sub getallcustomers_seatAsync(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal egmcustid As String, ByVal extdburn As String, ByVal criteria As String, ByVal outputtype As String, ByVal userState As Object)
            If (Me.getallcustomers_seatOperationCompleted Is Nothing) Then
                Me.getallcustomers_seatOperationCompleted = AddressOf Me.Ongetallcustomers_seatOperationCompleted
            End If
            ' Must list the same eight values, in the same order, as getallcustomers_seat.
            Me.InvokeAsync("getallcustomers_seat", New Object() {username, password, startdate, enddate, egmcustid, extdburn, criteria, outputtype}, Me.getallcustomers_seatOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a getallcustomers_seatAsync call completes.
        ''' </summary>
        Private Sub Ongetallcustomers_seatOperationCompleted(ByVal arg As Object)
            If (Not (Me.getallcustomers_seatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getallcustomers_seatCompleted, never getallcustomersCompleted.
                RaiseEvent getallcustomers_seatCompleted(Me, New getallcustomers_seatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The agency form of inputcustomer: agencypassword and dealershipnumber replace username
        ''' and password, and the other 34 arguments keep the same order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function agencyinputcustomer(ByVal agencypassword As String, ByVal dealershipnumber As String, ByVal egmcustid As String, ByVal moc As String, ByVal enqsource As String, ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal town As String, ByVal postcode As String, ByVal tel As String, ByVal workno As String, ByVal mobile As String, ByVal email As String, ByVal fax As String, ByVal website As String, ByVal salesmanname As String, ByVal salesmanid As String, ByVal iscentrallead As String, ByVal budgeted As String, ByVal changemonth As String, ByVal notes As String, ByVal newused As String, ByVal nextmake As String, ByVal nextmodel As String, ByVal nextspec As String, ByVal nextcolour As String, ByVal nextreg As String, ByVal nextcarrequireddate As String, ByVal presmake As String, ByVal presmodel As String, ByVal presmodelspec As String, ByVal extdburn As String) As <System.Xml.Serialization.SoapElementAttribute("agencyinputcustomerReturn")> String
            ' Thirty-six values, with the agency pair first and the other 34 in inputcustomer's
            ' order.
            Dim results() As Object = Me.Invoke("agencyinputcustomer", New Object() {agencypassword, dealershipnumber, egmcustid, moc, enqsource, title, forename, surname, address1, address2, address3, town, postcode, tel, workno, mobile, email, fax, website, salesmanname, salesmanid, iscentrallead, budgeted, changemonth, notes, newused, nextmake, nextmodel, nextspec, nextcolour, nextreg, nextcarrequireddate, presmake, presmodel, presmodelspec, extdburn})
            ' Element 0 is read from agencyinputcustomerReturn.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Thirty-six service arguments, no userState.
        ''' </summary>
        Public Overloads Sub agencyinputcustomerAsync(ByVal agencypassword As String, ByVal dealershipnumber As String, ByVal egmcustid As String, ByVal moc As String, ByVal enqsource As String, ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal town As String, ByVal postcode As String, ByVal tel As String, ByVal workno As String, ByVal mobile As String, ByVal email As String, ByVal fax As String, ByVal website As String, ByVal salesmanname As String, ByVal salesmanid As String, ByVal iscentrallead As String, ByVal budgeted As String, ByVal changemonth As String, ByVal notes As String, ByVal newused As String, ByVal nextmake As String, ByVal nextmodel As String, ByVal nextspec As String, ByVal nextcolour As String, ByVal nextreg As String, ByVal nextcarrequireddate As String, ByVal presmake As String, ByVal presmodel As String, ByVal presmodelspec As String, ByVal extdburn As String)
            ' Forwards all 36 values plus Nothing. As with inputcustomer, a swapped pair of
            ' Strings here still compiles.
            Me.agencyinputcustomerAsync(agencypassword, dealershipnumber, egmcustid, moc, enqsource, title, forename, surname, address1, address2, address3, town, postcode, tel, workno, mobile, email, fax, website, salesmanname, salesmanid, iscentrallead, budgeted, changemonth, notes, newused, nextmake, nextmodel, nextspec, nextcolour, nextreg, nextcarrequireddate, presmake, presmodel, presmodelspec, extdburn, Nothing)
        End Sub
        
        ''' <summary>
        ''' Thirty-seven parameters: the 36 service arguments followed by userState.
        ''' </summary>
        Public Overloads Sub agencyinputcustomerAsync(ByVal agencypassword As String, ByVal dealershipnumber As String, ByVal egmcustid As String, ByVal moc As String, ByVal enqsource As String, ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal town As String, ByVal postcode As String, ByVal tel As String, ByVal workno As String, ByVal mobile As String, ByVal email As String, ByVal fax As String, ByVal website As String, ByVal salesmanname As String, ByVal salesmanid As String, ByVal iscentrallead As String, ByVal budgeted As String, ByVal changemonth As String, ByVal notes As String, ByVal newused As String, ByVal nextmake As String, ByVal nextmodel As String, ByVal nextspec As String, ByVal nextcolour As String, ByVal nextreg As String, ByVal nextcarrequireddate As String, ByVal presmake As String, ByVal presmodel As String, ByVal presmodelspec As String, ByVal extdburn As String, ByVal userState As Object)
            ' True only on the first asynchronous agencyinputcustomer call of this instance.
            If (Me.agencyinputcustomerOperationCompleted Is Nothing) Then
                Me.agencyinputcustomerOperationCompleted = AddressOf Me.OnagencyinputcustomerOperationCompleted
            End If
            ' This array must hold the same 36 values, in the same order, as the one in
            ' agencyinputcustomer.
            Me.InvokeAsync("agencyinputcustomer", New Object() {agencypassword, dealershipnumber, egmcustid, moc, enqsource, title, forename, surname, address1, address2, address3, town, postcode, tel, workno, mobile, email, fax, website, salesmanname, salesmanid, iscentrallead, budgeted, changemonth, notes, newused, nextmake, nextmodel, nextspec, nextcolour, nextreg, nextcarrequireddate, presmake, presmodel, presmodelspec, extdburn}, Me.agencyinputcustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached through agencyinputcustomerOperationCompleted when the call ends.
        ''' </summary>
        Private Sub OnagencyinputcustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.agencyinputcustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises agencyinputcustomerCompleted with the four completion values copied
                ' unchanged.
                RaiseEvent agencyinputcustomerCompleted(Me, New agencyinputcustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This only forwards to the base method. It cancels the pending call started with this
        ''' userState, and a call started without one cannot be picked out from others here.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows hides the base method only for references typed as this class. A call
            ' through a base reference reaches the same base method, so both paths behave alike.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True exactly when url parses as an absolute URI whose host equals localhost,
        ''' ignoring case, and whose port is 1024 or above. It reads nothing from disk.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and empty addresses return False before reaching the Uri constructor, which
            ' would throw on them.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' False here means the Url setter and the constructor treat a missing address as
                ' not local, so no default credentials are switched on for it.
                Return false
            End If
            ' A relative or malformed address throws UriFormatException here. Nothing in this
            ' class catches it, so it reaches whoever called the constructor or assigned Url.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Both conditions held: a localhost address on an unprivileged port.
                Return true
            End If
            ' Reached for any other host, or for localhost on a port below 1024.
            Return false
        End Function
    End Class
    
End Namespace
