' Client proxy for a SOAP service with thirteen remote operations, each taking a user name and
' password as its first two arguments and returning a single string. Every synchronous function
' puts its arguments into an object array in declared order and passes it, with the operation
' name, to the inherited Invoke, then casts element 0 of the reply to String. Every asynchronous
' pair funnels into one overload that creates a cached SendOrPostCallback on first use and hands
' it to InvokeAsync. That callback later runs a private handler, which raises the matching
' Completed event only when a handler is attached. The constructor reads the endpoint from
' application settings, and the shadowed Url and UseDefaultCredentials properties share one flag,
' so default credentials switched on for a localhost endpoint are switched off again when the URL
' moves elsewhere, unless the caller chose credentials explicitly.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.bribetor.demowebservice
    
    ''' <summary>
    ''' Binds the proxy to the named SOAP binding, whose namespace must match the one used in every
    ''' operation's request and response. DebuggerStepThrough makes the debugger step over these
    ''' members rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="egmdemologv2.cfcSoapBinding", [Namespace]:="http://webservices")>  _
    Public Class egmdemologv2Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One cached completion delegate per operation. Each starts as Nothing, is assigned on the
        ''' first asynchronous call of that operation, and is reused for every later call, so all
        ''' pending calls of one operation complete through the same handler and only userState
        ''' tells them apart.
        ''' </summary>
        Private getmakemodelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazy pattern as the field above, here for the twelve-argument add or edit call.
        ''' </summary>
        Private addeditvehicleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removevehicleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getdemobookingsbyextdburnOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getmakemodelv2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getdemovehiclesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate from the third-party bookings delegate even though both operations take
        ''' identical arguments, so their completions are never mixed.
        ''' </summary>
        Private getdemobookingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getcoloursOperationCompleted As System.Threading.SendOrPostCallback
        
        Private get3rdpartybookingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removebookingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gettimeslotsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getdemovehiclesv2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the thirteen delegate fields. Adding an operation means adding its own field,
        ''' event, handler and EventArgs type in the same pattern.
        ''' </summary>
        Private adddemobookingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Set False only by the constructor, and only when the initial URL is local. While it is
        ''' False, the Url setter may turn default credentials back off. Once True, credentials are
        ''' left as the caller or constructor set them.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter. MyBase.Url is still Nothing at
            ' this point, so the local check inside the setter returns False and the setter simply
            ' stores the settings value.
            Me.Url = My.MySettings.Default.DmsManufacturerInterfaces_com_bribetor_demowebservice_egmdemologv2Service
            ' A localhost URL on port 1024 or above (for example port 8500) turns on the process's
            ' default credentials. Any other URL leaves the base default in place.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must come after the assignment above, because the shadowed UseDefaultCredentials
                ' setter has just marked the flag True. Resetting it records that this choice was
                ' automatic, so a later move to a non-local URL can undo it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any non-local starting URL the flag is True from the start, so the Url
                ' setter never changes credentials for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadowed so that, before storing a new value, the setter can revoke default credentials
        ''' that were enabled only because the old URL was local.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' AndAlso short-circuits, so the new value is parsed only when the old URL was
                ' local and the flag is False. In that case a value that is not an absolute URI
                ' makes New Uri throw, and the URL is left unchanged.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Example: constructed with localhost on port 8500 (flag False, default
                    ' credentials on), then Url is set to a remote host. All three tests hold, so
                    ' default credentials go off before the URL changes. If the caller had
                    ' assigned UseDefaultCredentials first, the flag would be True and nothing
                    ' would change here.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base property is written directly, so this setter never touches the flag
                ' itself.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that any assignment, whether from the caller or from the constructor, marks
        ''' credentials as explicitly chosen.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' After this, the Url setter leaves credentials alone for the life of the proxy.
                ' Only the constructor sets the flag back to False.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event getmakemodelCompleted As getmakemodelCompletedEventHandler
        
        '''<remarks/>
        Public Event addeditvehicleCompleted As addeditvehicleCompletedEventHandler
        
        '''<remarks/>
        Public Event removevehicleCompleted As removevehicleCompletedEventHandler
        
        '''<remarks/>
        Public Event getdemobookingsbyextdburnCompleted As getdemobookingsbyextdburnCompletedEventHandler
        
        '''<remarks/>
        Public Event getmakemodelv2Completed As getmakemodelv2CompletedEventHandler
        
        '''<remarks/>
        Public Event getdemovehiclesCompleted As getdemovehiclesCompletedEventHandler
        
        '''<remarks/>
        Public Event getdemobookingsCompleted As getdemobookingsCompletedEventHandler
        
        '''<remarks/>
        Public Event getcoloursCompleted As getcoloursCompletedEventHandler
        
        '''<remarks/>
        Public Event get3rdpartybookingsCompleted As get3rdpartybookingsCompletedEventHandler
        
        '''<remarks/>
        Public Event removebookingCompleted As removebookingCompletedEventHandler
        
        '''<remarks/>
        Public Event gettimeslotsCompleted As gettimeslotsCompletedEventHandler
        
        '''<remarks/>
        Public Event getdemovehiclesv2Completed As getdemovehiclesv2CompletedEventHandler
        
        '''<remarks/>
        Public Event adddemobookingCompleted As adddemobookingCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getmakemodel(ByVal username As String, ByVal password As String, ByVal manufacturer As String) As <System.Xml.Serialization.SoapElementAttribute("getmakemodelReturn")> String
            ' Invoke locates this method's SOAP metadata by name, serializes the three strings as
            ' RPC parameters in this order, and blocks until the reply arrives. A SOAP fault or
            ' transport failure surfaces as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("getmakemodel", New Object() {username, password, manufacturer})
            ' The reply carries one value, the element named by the return attribute, at index 0.
            ' CType passes Nothing through unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getmakemodelAsync(ByVal username As String, ByVal password As String, ByVal manufacturer As String)
            ' Passes Nothing as userState, so this call cannot be singled out later by its state,
            ' either in the Completed handler or through CancelAsync.
            Me.getmakemodelAsync(username, password, manufacturer, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getmakemodelAsync(ByVal username As String, ByVal password As String, ByVal manufacturer As String, ByVal userState As Object)
            If (Me.getmakemodelOperationCompleted Is Nothing) Then
                ' The delegate is bound once and kept. Later calls skip this step and reuse the
                ' same instance.
                Me.getmakemodelOperationCompleted = AddressOf Me.OngetmakemodelOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply or an error arrives, the stored callback
            ' is posted through the synchronization context that was current when the call began,
            ' so in a UI application the event fires on the calling thread.
            Me.InvokeAsync("getmakemodel", New Object() {username, password, manufacturer}, Me.getmakemodelOperationCompleted, userState)
        End Sub
        
        Private Sub OngetmakemodelOperationCompleted(ByVal arg As Object)
            ' Reads the hidden backing field that VB declares for the event. It is Nothing when no
            ' handler is attached, and then the outcome, including any error, is silently dropped.
            If (Not (Me.getmakemodelCompletedEvent) Is Nothing) Then
                ' The base class posts an InvokeCompletedEventArgs to this callback for calls
                ' started through InvokeAsync, so the cast holds for those calls.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw object array with the return string at index 0. Failures
                ' travel in Error instead of being thrown here, so handlers see them only by
                ' inspecting the event arguments.
                RaiseEvent getmakemodelCompleted(Me, New getmakemodelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function addeditvehicle(ByVal username As String, ByVal password As String, ByVal vehicleid As Double, ByVal regno As String, ByVal manufcode As String, ByVal colour As String, ByVal fuel As String, ByVal transmission As String, ByVal mileage As String, ByVal enginesize As String, ByVal startdate As String, ByVal enddate As String) As <System.Xml.Serialization.SoapElementAttribute("addeditvehicleReturn")> String
            ' Twelve arguments are sent by position, so their order must match the service's
            ' parameter list. vehicleid goes as a Double, while every other field, including
            ' mileage, engine size and both dates, is a string passed through with no format check
            ' here.
            Dim results() As Object = Me.Invoke("addeditvehicle", New Object() {username, password, vehicleid, regno, manufcode, colour, fuel, transmission, mileage, enginesize, startdate, enddate})
            ' The only outcome reported apart from exceptions is this returned string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addeditvehicleAsync(ByVal username As String, ByVal password As String, ByVal vehicleid As Double, ByVal regno As String, ByVal manufcode As String, ByVal colour As String, ByVal fuel As String, ByVal transmission As String, ByVal mileage As String, ByVal enginesize As String, ByVal startdate As String, ByVal enddate As String)
            ' Forwards all twelve values unchanged, adding Nothing as the thirteenth, userState.
            Me.addeditvehicleAsync(username, password, vehicleid, regno, manufcode, colour, fuel, transmission, mileage, enginesize, startdate, enddate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addeditvehicleAsync(ByVal username As String, ByVal password As String, ByVal vehicleid As Double, ByVal regno As String, ByVal manufcode As String, ByVal colour As String, ByVal fuel As String, ByVal transmission As String, ByVal mileage As String, ByVal enginesize As String, ByVal startdate As String, ByVal enddate As String, ByVal userState As Object)
            If (Me.addeditvehicleOperationCompleted Is Nothing) Then
                Me.addeditvehicleOperationCompleted = AddressOf Me.OnaddeditvehicleOperationCompleted
            End If
            ' The argument array is built exactly as in the synchronous call, so both paths send
            ' identical requests.
            Me.InvokeAsync("addeditvehicle", New Object() {username, password, vehicleid, regno, manufcode, colour, fuel, transmission, mileage, enginesize, startdate, enddate}, Me.addeditvehicleOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddeditvehicleOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, a failed asynchronous add or edit goes unnoticed.
            If (Not (Me.addeditvehicleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addeditvehicleCompleted(Me, New addeditvehicleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function removevehicle(ByVal username As String, ByVal password As String, ByVal vehicleid As Double) As <System.Xml.Serialization.SoapElementAttribute("removevehicleReturn")> String
            ' Only the Double vehicle id selects the vehicle to remove. The reply string is
            ' returned unchanged, with no interpretation.
            Dim results() As Object = Me.Invoke("removevehicle", New Object() {username, password, vehicleid})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub removevehicleAsync(ByVal username As String, ByVal password As String, ByVal vehicleid As Double)
            ' Stateless variant. Use the four-argument overload when several removals may be
            ' pending at once and must be told apart.
            Me.removevehicleAsync(username, password, vehicleid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub removevehicleAsync(ByVal username As String, ByVal password As String, ByVal vehicleid As Double, ByVal userState As Object)
            If (Me.removevehicleOperationCompleted Is Nothing) Then
                Me.removevehicleOperationCompleted = AddressOf Me.OnremovevehicleOperationCompleted
            End If
            ' Three-element request: the two credentials followed by the id.
            Me.InvokeAsync("removevehicle", New Object() {username, password, vehicleid}, Me.removevehicleOperationCompleted, userState)
        End Sub
        
        Private Sub OnremovevehicleOperationCompleted(ByVal arg As Object)
            ' Raises removevehicleCompleted only for subscribed handlers. The EventArgs carry the
            ' same userState that was passed in.
            If (Not (Me.removevehicleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent removevehicleCompleted(Me, New removevehicleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getdemobookingsbyextdburn(ByVal username As String, ByVal password As String, ByVal extdburn As String) As <System.Xml.Serialization.SoapElementAttribute("getdemobookingsbyextdburnReturn")> String
            ' Looks up bookings by the extdburn string rather than by a numeric id. It is the same
            ' value that adddemobooking sends as its last argument.
            Dim results() As Object = Me.Invoke("getdemobookingsbyextdburn", New Object() {username, password, extdburn})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getdemobookingsbyextdburnAsync(ByVal username As String, ByVal password As String, ByVal extdburn As String)
            ' Supplies Nothing for userState and otherwise behaves like the four-argument form.
            Me.getdemobookingsbyextdburnAsync(username, password, extdburn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getdemobookingsbyextdburnAsync(ByVal username As String, ByVal password As String, ByVal extdburn As String, ByVal userState As Object)
            If (Me.getdemobookingsbyextdburnOperationCompleted Is Nothing) Then
                Me.getdemobookingsbyextdburnOperationCompleted = AddressOf Me.OngetdemobookingsbyextdburnOperationCompleted
            End If
            ' The lookup key is sent as the third element, after the credentials.
            Me.InvokeAsync("getdemobookingsbyextdburn", New Object() {username, password, extdburn}, Me.getdemobookingsbyextdburnOperationCompleted, userState)
        End Sub
        
        Private Sub OngetdemobookingsbyextdburnOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the looked-up result of an asynchronous call is discarded.
            If (Not (Me.getdemobookingsbyextdburnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getdemobookingsbyextdburnCompleted(Me, New getdemobookingsbyextdburnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getmakemodelv2(ByVal username As String, ByVal password As String, ByVal manufacturer As String) As <System.Xml.Serialization.SoapElementAttribute("getmakemodelv2Return")> String
            ' Same argument list as getmakemodel but a distinct remote operation name, so the
            ' reply is read from its own return element. Any difference in content is decided by
            ' the service.
            Dim results() As Object = Me.Invoke("getmakemodelv2", New Object() {username, password, manufacturer})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getmakemodelv2Async(ByVal username As String, ByVal password As String, ByVal manufacturer As String)
            ' Stateless overload that delegates to the one below.
            Me.getmakemodelv2Async(username, password, manufacturer, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getmakemodelv2Async(ByVal username As String, ByVal password As String, ByVal manufacturer As String, ByVal userState As Object)
            If (Me.getmakemodelv2OperationCompleted Is Nothing) Then
                Me.getmakemodelv2OperationCompleted = AddressOf Me.Ongetmakemodelv2OperationCompleted
            End If
            ' Uses its own cached delegate, separate from getmakemodel, so completions of the two
            ' operations never cross.
            Me.InvokeAsync("getmakemodelv2", New Object() {username, password, manufacturer}, Me.getmakemodelv2OperationCompleted, userState)
        End Sub
        
        Private Sub Ongetmakemodelv2OperationCompleted(ByVal arg As Object)
            ' Raises only getmakemodelv2Completed, never the event of the older operation.
            If (Not (Me.getmakemodelv2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getmakemodelv2Completed(Me, New getmakemodelv2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getdemovehicles(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("getdemovehiclesReturn")> String
            ' Sends only the credentials as a two-element array.
            Dim results() As Object = Me.Invoke("getdemovehicles", New Object() {username, password})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getdemovehiclesAsync(ByVal username As String, ByVal password As String)
            ' Passes Nothing as userState, as every short overload in this class does.
            Me.getdemovehiclesAsync(username, password, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getdemovehiclesAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.getdemovehiclesOperationCompleted Is Nothing) Then
                Me.getdemovehiclesOperationCompleted = AddressOf Me.OngetdemovehiclesOperationCompleted
            End If
            ' Two-element request, matching the synchronous form.
            Me.InvokeAsync("getdemovehicles", New Object() {username, password}, Me.getdemovehiclesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetdemovehiclesOperationCompleted(ByVal arg As Object)
            ' The results array reaches the handler unconverted, and its string is still at index
            ' 0.
            If (Not (Me.getdemovehiclesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getdemovehiclesCompleted(Me, New getdemovehiclesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getdemobookings(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal vehicleid As Double) As <System.Xml.Serialization.SoapElementAttribute("getdemobookingsReturn")> String
            ' Dates are strings whose format is set by the service. vehicleid comes last here but
            ' third in gettimeslots, so argument order differs between operations and must be
            ' followed per call.
            Dim results() As Object = Me.Invoke("getdemobookings", New Object() {username, password, startdate, enddate, vehicleid})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getdemobookingsAsync(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal vehicleid As Double)
            ' Forwards the five values and a Nothing userState.
            Me.getdemobookingsAsync(username, password, startdate, enddate, vehicleid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getdemobookingsAsync(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal vehicleid As Double, ByVal userState As Object)
            If (Me.getdemobookingsOperationCompleted Is Nothing) Then
                Me.getdemobookingsOperationCompleted = AddressOf Me.OngetdemobookingsOperationCompleted
            End If
            ' Five-element request in the same order as the synchronous call.
            Me.InvokeAsync("getdemobookings", New Object() {username, password, startdate, enddate, vehicleid}, Me.getdemobookingsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetdemobookingsOperationCompleted(ByVal arg As Object)
            ' Handlers must check Error and Cancelled on the event arguments before reading
            ' results.
            If (Not (Me.getdemobookingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getdemobookingsCompleted(Me, New getdemobookingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getcolours(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("getcoloursReturn")> String
            ' Takes only the credentials and returns the service's string unchanged.
            Dim results() As Object = Me.Invoke("getcolours", New Object() {username, password})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getcoloursAsync(ByVal username As String, ByVal password As String)
            ' Stateless overload.
            Me.getcoloursAsync(username, password, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getcoloursAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.getcoloursOperationCompleted Is Nothing) Then
                Me.getcoloursOperationCompleted = AddressOf Me.OngetcoloursOperationCompleted
            End If
            ' Request made up of the credentials alone.
            Me.InvokeAsync("getcolours", New Object() {username, password}, Me.getcoloursOperationCompleted, userState)
        End Sub
        
        Private Sub OngetcoloursOperationCompleted(ByVal arg As Object)
            ' Delivers the colour reply only when a handler is subscribed.
            If (Not (Me.getcoloursCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getcoloursCompleted(Me, New getcoloursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function get3rdpartybookings(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal vehicleid As Double) As <System.Xml.Serialization.SoapElementAttribute("get3rdpartybookingsReturn")> String
            ' Takes exactly the same five arguments, in the same order, as getdemobookings, but
            ' calls a different remote operation and reads a different return element.
            Dim results() As Object = Me.Invoke("get3rdpartybookings", New Object() {username, password, startdate, enddate, vehicleid})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub get3rdpartybookingsAsync(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal vehicleid As Double)
            ' Forwards with a Nothing userState.
            Me.get3rdpartybookingsAsync(username, password, startdate, enddate, vehicleid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub get3rdpartybookingsAsync(ByVal username As String, ByVal password As String, ByVal startdate As String, ByVal enddate As String, ByVal vehicleid As Double, ByVal userState As Object)
            If (Me.get3rdpartybookingsOperationCompleted Is Nothing) Then
                Me.get3rdpartybookingsOperationCompleted = AddressOf Me.Onget3rdpartybookingsOperationCompleted
            End If
            ' Uses its own delegate field, so its completions never reach the getdemobookings
            ' handler.
            Me.InvokeAsync("get3rdpartybookings", New Object() {username, password, startdate, enddate, vehicleid}, Me.get3rdpartybookingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onget3rdpartybookingsOperationCompleted(ByVal arg As Object)
            ' Raises get3rdpartybookingsCompleted only, with the state that was passed to the
            ' call.
            If (Not (Me.get3rdpartybookingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent get3rdpartybookingsCompleted(Me, New get3rdpartybookingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function removebooking(ByVal username As String, ByVal password As String, ByVal bookingid As Double) As <System.Xml.Serialization.SoapElementAttribute("removebookingReturn")> String
            ' The booking is selected by a Double id under the bookingid parameter name. It is not
            ' the extdburn string used by the lookup and add operations.
            Dim results() As Object = Me.Invoke("removebooking", New Object() {username, password, bookingid})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub removebookingAsync(ByVal username As String, ByVal password As String, ByVal bookingid As Double)
            ' Stateless overload.
            Me.removebookingAsync(username, password, bookingid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub removebookingAsync(ByVal username As String, ByVal password As String, ByVal bookingid As Double, ByVal userState As Object)
            If (Me.removebookingOperationCompleted Is Nothing) Then
                Me.removebookingOperationCompleted = AddressOf Me.OnremovebookingOperationCompleted
            End If
            ' Three-element request: the credentials and then the booking id.
            Me.InvokeAsync("removebooking", New Object() {username, password, bookingid}, Me.removebookingOperationCompleted, userState)
        End Sub
        
        Private Sub OnremovebookingOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, an asynchronous removal's result and any error are lost.
            If (Not (Me.removebookingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent removebookingCompleted(Me, New removebookingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function gettimeslots(ByVal username As String, ByVal password As String, ByVal vehicleid As Double, ByVal checkdate As String) As <System.Xml.Serialization.SoapElementAttribute("gettimeslotsReturn")> String
            ' vehicleid precedes checkdate. Swapping them would still compile, because Option
            ' Strict Off allows implicit conversion, but the service would receive the values in
            ' the wrong places.
            Dim results() As Object = Me.Invoke("gettimeslots", New Object() {username, password, vehicleid, checkdate})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub gettimeslotsAsync(ByVal username As String, ByVal password As String, ByVal vehicleid As Double, ByVal checkdate As String)
            ' Forwards both values and a Nothing userState.
            Me.gettimeslotsAsync(username, password, vehicleid, checkdate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gettimeslotsAsync(ByVal username As String, ByVal password As String, ByVal vehicleid As Double, ByVal checkdate As String, ByVal userState As Object)
            If (Me.gettimeslotsOperationCompleted Is Nothing) Then
                Me.gettimeslotsOperationCompleted = AddressOf Me.OngettimeslotsOperationCompleted
            End If
            ' Four-element request, in the same order as the synchronous form.
            Me.InvokeAsync("gettimeslots", New Object() {username, password, vehicleid, checkdate}, Me.gettimeslotsOperationCompleted, userState)
        End Sub
        
        Private Sub OngettimeslotsOperationCompleted(ByVal arg As Object)
            ' Only subscribed handlers see the time-slot reply.
            If (Not (Me.gettimeslotsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gettimeslotsCompleted(Me, New gettimeslotsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function getdemovehiclesv2(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("getdemovehiclesv2Return")> String
            ' Credentials only, like getdemovehicles, but under a separate operation name and
            ' return element.
            Dim results() As Object = Me.Invoke("getdemovehiclesv2", New Object() {username, password})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getdemovehiclesv2Async(ByVal username As String, ByVal password As String)
            ' Stateless overload.
            Me.getdemovehiclesv2Async(username, password, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getdemovehiclesv2Async(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.getdemovehiclesv2OperationCompleted Is Nothing) Then
                Me.getdemovehiclesv2OperationCompleted = AddressOf Me.Ongetdemovehiclesv2OperationCompleted
            End If
            ' Uses its own delegate field, separate from the non-v2 call.
            Me.InvokeAsync("getdemovehiclesv2", New Object() {username, password}, Me.getdemovehiclesv2OperationCompleted, userState)
        End Sub
        
        Private Sub Ongetdemovehiclesv2OperationCompleted(ByVal arg As Object)
            ' Raises only the v2 event.
            If (Not (Me.getdemovehiclesv2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getdemovehiclesv2Completed(Me, New getdemovehiclesv2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservices", ResponseNamespace:="http://webservices")>  _
        Public Function adddemobooking(ByVal username As String, ByVal password As String, ByVal vehicleid As String, ByVal bookingstarttime As String, ByVal bookingendtime As String, ByVal extdburn As String) As <System.Xml.Serialization.SoapElementAttribute("adddemobookingReturn")> String
            ' Unlike the other operations that take a vehicle id, this one declares vehicleid as a
            ' String, so a numeric id must be converted before the call. Start and end times are
            ' also strings, and extdburn is the key that getdemobookingsbyextdburn later searches
            ' by.
            Dim results() As Object = Me.Invoke("adddemobooking", New Object() {username, password, vehicleid, bookingstarttime, bookingendtime, extdburn})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub adddemobookingAsync(ByVal username As String, ByVal password As String, ByVal vehicleid As String, ByVal bookingstarttime As String, ByVal bookingendtime As String, ByVal extdburn As String)
            ' Passes Nothing as the final userState.
            Me.adddemobookingAsync(username, password, vehicleid, bookingstarttime, bookingendtime, extdburn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub adddemobookingAsync(ByVal username As String, ByVal password As String, ByVal vehicleid As String, ByVal bookingstarttime As String, ByVal bookingendtime As String, ByVal extdburn As String, ByVal userState As Object)
            If (Me.adddemobookingOperationCompleted Is Nothing) Then
                Me.adddemobookingOperationCompleted = AddressOf Me.OnadddemobookingOperationCompleted
            End If
            ' Six-element request in declared order, with extdburn last.
            Me.InvokeAsync("adddemobooking", New Object() {username, password, vehicleid, bookingstarttime, bookingendtime, extdburn}, Me.adddemobookingOperationCompleted, userState)
        End Sub
        
        Private Sub OnadddemobookingOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the service's reply to an asynchronous add is discarded.
            If (Not (Me.adddemobookingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent adddemobookingCompleted(Me, New adddemobookingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Delegates to the base class, which cancels the pending call that was started with
            ' this same userState object.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats a URL as local only when its host is the name localhost, compared
        ''' case-insensitively, and its port is 1024 or above.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A null URL returns False without being parsed.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for a relative or malformed URL, so callers get an
            ' exception rather than False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Uri.Port supplies the scheme's default port when none is written, so localhost with
            ' no explicit port (80 for http) fails this test, while localhost with port 8500
            ' passes. A loopback IP address fails on any port, because only the host name is
            ' compared.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
