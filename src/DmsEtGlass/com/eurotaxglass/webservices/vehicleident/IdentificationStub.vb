' Calls a SOAP vehicle identification service for the rest of the program. Each remote operation
' comes in three forms: a blocking call, a Begin/End pair and an event-based Async call. All three
' hand the operation name and an object array of arguments to the SoapHttpClientProtocol base
' class, and cast the reply array back into ByRef parameters or a return value. Every operation
' names ETGHeader as an in/out SOAP header, so that property is state shared by all calls on one
' instance and is replaced by each reply. The endpoint comes from application settings. A flag
' records whether UseDefaultCredentials was the caller's choice or was switched on automatically
' for a localhost address, so a later Url change undoes only the automatic case.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.vehicleident
    
    ''' <summary>
    ''' Document/literal SOAP client for the IdentificationBinding. The base class supplies HTTP
    ''' transport, XML serialization and the asynchronous plumbing. This class only maps each
    ''' operation's typed parameters to and from object arrays. It keeps two per-instance pieces of
    ''' state: the ETGHeader value and the credentials flag. Because ETGHeader is one field
    ''' rewritten after each reply, overlapping calls on a single instance all read and write the
    ''' same header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="IdentificationBinding", [Namespace]:="http://www.eurotax.com/Webservices/Identification/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Class IdentificationStub
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backing store for ETGHeader. Every operation names ETGHeader in an InOut SoapHeader
        ''' attribute. The framework therefore reads this field when it builds each request and
        ''' assigns to it from each response, so its value after a call reflects the reply, not the
        ''' caller's last assignment.
        ''' </summary>
        Private eTGHeaderField As ETGHeaderType
        
        ''' <summary>
        ''' Completion callbacks for InvokeAsync, one field per operation. Each starts as Nothing.
        ''' The matching ...Async method binds it to its On...OperationCompleted method on first
        ''' use, and later calls of that operation reuse it.
        ''' </summary>
        Private GetListMakeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListVehicleTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListModelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListTypeExOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListTypeByCertificateIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListBodyTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListGearBoxTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListDriveTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListFuelTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListImmatriculationYearOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListFuelTypeExOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListCertificateIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListVehicleByRegistrationNumberPlateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListCertificateIDByRegistrationNumberPlateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller has set UseDefaultCredentials through this class, or when the
        ''' constructor found a non-local starting URL. False while default credentials were only
        ''' switched on automatically for a localhost endpoint. The Url setter checks it so that it
        ''' never overrides a choice the caller made.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter below, not straight to the
            ' base, so the local-to-remote credential check already runs; at this point the
            ' explicit flag is still False. The configured value must be an absolute URI, or
            ' IsLocalFileSystemWebService throws while parsing it.
            Me.Url = Global.DmsEtGlass.My.MySettings.Default.DmsEtGlass_com_eurotaxglass_webservices_vehicleident_IdentificationStub
            ' Example: a localhost address on port 8080 passes IsLocalFileSystemWebService, so
            ' this branch runs. A localhost address on the default http port 80, or a named server
            ' on port 8080, takes the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Sends the current security context's default credentials to the local host. This
                ' goes through the shadowed property, whose setter also sets the explicit flag to
                ' True.
                Me.UseDefaultCredentials = true
                ' Must come after the previous line. The property setter has just marked the
                ' choice as explicit; resetting the flag here records it as automatic, so a later
                ' move to a remote Url can turn the credentials back off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting address counts as an explicit choice, so later Url changes
                ' never alter UseDefaultCredentials by themselves.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Header object sent with and returned by each of the sixteen operations. After any call
        ''' it holds what the service sent back, not what the caller assigned. Read it right after
        ''' the call if the reply values matter, and assign it again before the next call if the
        ''' request must carry different values.
        ''' </summary>
        Public Property ETGHeader() As ETGHeaderType
            Get
                Return Me.eTGHeaderField
            End Get
            Set
                Me.eTGHeaderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base Url so that changing the endpoint can also undo credentials that were
        ''' enabled only for a localhost address. Because this is Shadows and not Overrides, code
        ''' that sets Url through a base-class reference writes the base property directly and skips
        ''' the check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current address is local, default
                ' credentials were enabled automatically, and the new address is not local.
                ' Example: moving from localhost on port 8080 to a remote host while the flag is
                ' False turns credentials off. Moving between two localhost ports, or doing
                ' anything while the flag is True, leaves them alone. MyBase.Url is read before it
                ' is replaced, so this test has to stay ahead of the assignment.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays False. Going
                    ' through Me.UseDefaultCredentials would record this automatic reset as a
                    ' caller's choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' AndAlso short-circuits, so the new value is parsed only when the first two
                ' conditions held. In that case a malformed non-empty string throws before this
                ' line and the old address stays in place. Otherwise the value is stored without
                ' any parsing here.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so the class can tell that a caller chose the setting. As with
        ''' Url, a set made through a base-class reference bypasses the flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' From now on the Url setter leaves credentials alone, whichever value was chosen,
                ' including False.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event GetListMakeCompleted As GetListMakeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVersionCompleted As GetVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListVehicleTypeCompleted As GetListVehicleTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListModelCompleted As GetListModelCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListTypeCompleted As GetListTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListTypeExCompleted As GetListTypeExCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListTypeByCertificateIDCompleted As GetListTypeByCertificateIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListBodyTypeCompleted As GetListBodyTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListGearBoxTypeCompleted As GetListGearBoxTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListDriveTypeCompleted As GetListDriveTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListFuelTypeCompleted As GetListFuelTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListImmatriculationYearCompleted As GetListImmatriculationYearCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListFuelTypeExCompleted As GetListFuelTypeExCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListCertificateIDCompleted As GetListCertificateIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListVehicleByRegistrationNumberPlateCompleted As GetListVehicleByRegistrationNumberPlateCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListCertificateIDByRegistrationNumberPlateCompleted As GetListCertificateIDByRegistrationNumberPlateCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListMake", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Sub GetListMake(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlArrayAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/"), System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByRef VehicleList() As Vehicle)
            ' Invoke finds this method by the name string to read its SOAP attributes and
            ' parameter metadata, so the string must match the method name exactly. The array must
            ' list the arguments in declaration order. With the Bare style, Settings and
            ' VehicleList each become a direct child element of the SOAP body. A SOAP fault or an
            ' HTTP failure throws out of Invoke, and the two lines below never run, so both ByRef
            ' arguments keep the caller's values.
            Dim results() As Object = Me.Invoke("GetListMake", New Object() {Settings, VehicleList})
            ' This method has no return value, so the result array holds only the ByRef
            ' parameters, in declaration order. Slot 0 is Settings and slot 1 is VehicleList, and
            ' both replace the caller's variables.
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Function BeginGetListMake(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking. The arguments are ByVal because nothing
            ' can be written back until EndGetListMake is called with the returned IAsyncResult.
            ' asyncState comes back as that result's AsyncState.
            Return Me.BeginInvoke("GetListMake", New Object() {Settings, VehicleList}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndGetListMake(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef VehicleList() As Vehicle)
            ' EndInvoke waits if the request is still running and rethrows any fault or transport
            ' error raised during it. Its result slots match the blocking call: 0 for Settings, 1
            ' for VehicleList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListMakeAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle)
            ' Forwards with no user state. The completed event therefore reports a UserState of
            ' Nothing, and the caller holds no object of its own to pass to CancelAsync for this
            ' call.
            Me.GetListMakeAsync(Settings, VehicleList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListMakeAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal userState As Object)
            ' The delegate is created once per instance and kept in the field, so repeated calls
            ' reuse it instead of allocating a new one.
            If (Me.GetListMakeOperationCompleted Is Nothing) Then
                Me.GetListMakeOperationCompleted = AddressOf Me.OnGetListMakeOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply arrives, the base class calls the cached
            ' delegate through the synchronization context captured here, so in a UI application
            ' the event runs on the starting thread. Errors do not throw from this call; they
            ' reach handlers through the event arguments. userState travels with the request and
            ' is what CancelAsync matches on.
            Me.InvokeAsync("GetListMake", New Object() {Settings, VehicleList}, Me.GetListMakeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped completion callback to the public GetListMakeCompleted event.
        ''' </summary>
        Private Sub OnGetListMakeOperationCompleted(ByVal arg As Object)
            ' GetListMakeCompletedEvent is the hidden delegate field VB creates for the event.
            ' Checking it skips building event arguments when no handler is attached; in that case
            ' the reply is discarded.
            If (Not (Me.GetListMakeCompletedEvent) Is Nothing) Then
                ' The argument is the InvokeCompletedEventArgs the base class built for this
                ' request; the cast only recovers its type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands on the raw Results array, in the same slot order as Invoke, with the
                ' error, the cancelled flag and the caller's userState. When Error is set, the
                ' Results slots do not hold a reply.
                RaiseEvent GetListMakeCompleted(Me, New GetListMakeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetVersion", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetVersion(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByRef Settings As ETGsettingType) As <System.Xml.Serialization.XmlElementAttribute("VersionInformation", Namespace:="http://www.eurotax.com/Webservices/Identification/")> ETGversionInformationType
            ' Only Settings is sent. The reply carries a VersionInformation element as the return
            ' value, plus the updated Settings.
            Dim results() As Object = Me.Invoke("GetVersion", New Object() {Settings})
            ' When a method has a return value, Invoke puts it in slot 0 and shifts the ByRef
            ' parameters up by one. Settings is therefore read from slot 1 here, not from slot 0
            ' as in the list operations that return nothing.
            Settings = CType(results(1),ETGsettingType)
            ' The deserializer matched the return value by the VersionInformation element name
            ' given on the function's return attribute; renaming that attribute would stop the
            ' reply from mapping.
            Return CType(results(0),ETGversionInformationType)
        End Function
        
        '''<remarks/>
        Public Function BeginGetVersion(ByVal Settings As ETGsettingType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of GetVersion. The version and the updated Settings both become
            ' available only through EndGetVersion.
            Return Me.BeginInvoke("GetVersion", New Object() {Settings}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetVersion(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType) As ETGversionInformationType
            ' Uses the same slot layout as the blocking GetVersion: slot 0 holds the version
            ' information and slot 1 holds Settings.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),ETGversionInformationType)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVersionAsync(ByVal Settings As ETGsettingType)
            ' Convenience overload with no user state, so the GetVersionCompleted event reports
            ' UserState as Nothing.
            Me.GetVersionAsync(Settings, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVersionAsync(ByVal Settings As ETGsettingType, ByVal userState As Object)
            If (Me.GetVersionOperationCompleted Is Nothing) Then
                Me.GetVersionOperationCompleted = AddressOf Me.OnGetVersionOperationCompleted
            End If
            ' Only the Settings argument is queued. Handlers of GetVersionCompleted find the
            ' version in slot 0 of Results and Settings in slot 1.
            Me.InvokeAsync("GetVersion", New Object() {Settings}, Me.GetVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached; the check above decides that.
                RaiseEvent GetVersionCompleted(Me, New GetVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListVehicleType", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Sub GetListVehicleType(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlArrayAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/"), System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByRef VehicleList() As Vehicle)
            ' Same request and reply shape as GetListMake: Settings and VehicleList go out and
            ' both come back under the same element names. Only the operation name and the action
            ' URI differ.
            Dim results() As Object = Me.Invoke("GetListVehicleType", New Object() {Settings, VehicleList})
            ' There is no return value, so slot 0 is Settings and slot 1 is VehicleList.
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Function BeginGetListVehicleType(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' With BeginInvoke, the callback runs on whatever thread completes the request rather
            ' than the caller's synchronization context. This differs from
            ' GetListVehicleTypeAsync, whose event is posted back through the context.
            Return Me.BeginInvoke("GetListVehicleType", New Object() {Settings, VehicleList}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndGetListVehicleType(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef VehicleList() As Vehicle)
            ' Must be called once with the IAsyncResult from BeginGetListVehicleType. Only then
            ' are the results received and any error surfaced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListVehicleTypeAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle)
            Me.GetListVehicleTypeAsync(Settings, VehicleList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListVehicleTypeAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal userState As Object)
            ' The callback field is bound only once and then reused for every later
            ' GetListVehicleTypeAsync call on this instance.
            If (Me.GetListVehicleTypeOperationCompleted Is Nothing) Then
                Me.GetListVehicleTypeOperationCompleted = AddressOf Me.OnGetListVehicleTypeOperationCompleted
            End If
            ' A new argument array is built for each call, but the Settings object and the
            ' VehicleList array inside it are the caller's own references.
            Me.InvokeAsync("GetListVehicleType", New Object() {Settings, VehicleList}, Me.GetListVehicleTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListVehicleTypeOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler has subscribed to GetListVehicleTypeCompleted.
            If (Not (Me.GetListVehicleTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListVehicleTypeCompleted(Me, New GetListVehicleTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListModel", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Sub GetListModel(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlArrayAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/"), System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByRef VehicleList() As Vehicle)
            ' The two attributes are listed in the opposite order to GetListMake, which makes no
            ' difference: SoapDocumentMethod and SoapHeader are read independently. As with
            ' GetListMake, both Settings and VehicleList are sent and both are replaced by the
            ' reply.
            Dim results() As Object = Me.Invoke("GetListModel", New Object() {Settings, VehicleList})
            ' Slot 0 is Settings and slot 1 is VehicleList, since GetListModel returns nothing of
            ' its own.
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Function BeginGetListModel(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts GetListModel without blocking. The name string refers to the blocking method
            ' above, whose attributes define the message for this form too.
            Return Me.BeginInvoke("GetListModel", New Object() {Settings, VehicleList}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndGetListModel(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef VehicleList() As Vehicle)
            ' Rethrows a fault from the finished request; otherwise it fills Settings from slot 0
            ' and VehicleList from slot 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListModelAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle)
            ' Convenience overload that passes Nothing as userState.
            Me.GetListModelAsync(Settings, VehicleList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListModelAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal userState As Object)
            If (Me.GetListModelOperationCompleted Is Nothing) Then
                Me.GetListModelOperationCompleted = AddressOf Me.OnGetListModelOperationCompleted
            End If
            ' Queues GetListModel. The result reaches GetListModelCompleted handlers as the
            ' Results array, in the same slot order as the blocking call.
            Me.InvokeAsync("GetListModel", New Object() {Settings, VehicleList}, Me.GetListModelOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListModelOperationCompleted(ByVal arg As Object)
            ' The event is raised only when the GetListModelCompleted backing delegate has a
            ' handler.
            If (Not (Me.GetListModelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListModelCompleted(Me, New GetListModelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListType", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Sub GetListType(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlArrayAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/"), System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByRef VehicleList() As Vehicle)
            ' Sends Settings and VehicleList and receives both back under the same element names.
            ' Renaming the method without changing this string would make Invoke fail to find its
            ' metadata.
            Dim results() As Object = Me.Invoke("GetListType", New Object() {Settings, VehicleList})
            ' This operation returns nothing, so the ByRef parameters fill slots 0 and 1 in
            ' declaration order.
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Function BeginGetListType(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of GetListType. The returned IAsyncResult must be passed to
            ' EndGetListType to obtain Settings and VehicleList.
            Return Me.BeginInvoke("GetListType", New Object() {Settings, VehicleList}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndGetListType(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef VehicleList() As Vehicle)
            ' Blocks until GetListType completes if it has not already, then unpacks the same two
            ' slots as the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListTypeAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle)
            Me.GetListTypeAsync(Settings, VehicleList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListTypeAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal userState As Object)
            ' Binds OnGetListTypeOperationCompleted once per instance and keeps it for later
            ' calls.
            If (Me.GetListTypeOperationCompleted Is Nothing) Then
                Me.GetListTypeOperationCompleted = AddressOf Me.OnGetListTypeOperationCompleted
            End If
            ' Runs GetListType in the background. userState is returned in the completed event and
            ' identifies the call to CancelAsync.
            Me.InvokeAsync("GetListType", New Object() {Settings, VehicleList}, Me.GetListTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetListTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in GetListTypeCompletedEventArgs for handlers; the
                ' Results array keeps slot 0 for Settings and slot 1 for VehicleList.
                RaiseEvent GetListTypeCompleted(Me, New GetListTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListTypeEx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Sub GetListTypeEx(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlArrayAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/"), System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByRef VehicleList() As Vehicle)
            ' Same message shape as GetListType, under its own operation name and action URI:
            ' Settings and VehicleList out, both replaced on return.
            Dim results() As Object = Me.Invoke("GetListTypeEx", New Object() {Settings, VehicleList})
            ' The slot order is fixed by declaration order because there is no return value:
            ' Settings first, then VehicleList.
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Function BeginGetListTypeEx(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start. Arguments are ByVal here and come back only through
            ' EndGetListTypeEx.
            Return Me.BeginInvoke("GetListTypeEx", New Object() {Settings, VehicleList}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndGetListTypeEx(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef VehicleList() As Vehicle)
            ' A fault raised while GetListTypeEx ran surfaces here as an exception rather than at
            ' the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListTypeExAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle)
            Me.GetListTypeExAsync(Settings, VehicleList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListTypeExAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal userState As Object)
            ' The delegate is created lazily, so an instance that never calls GetListTypeExAsync
            ' never creates it.
            If (Me.GetListTypeExOperationCompleted Is Nothing) Then
                Me.GetListTypeExOperationCompleted = AddressOf Me.OnGetListTypeExOperationCompleted
            End If
            ' The event-based form. Exceptions from the request are delivered in the event's Error
            ' property instead of being thrown here.
            Me.InvokeAsync("GetListTypeEx", New Object() {Settings, VehicleList}, Me.GetListTypeExOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListTypeExOperationCompleted(ByVal arg As Object)
            ' Without subscribers to GetListTypeExCompleted, the completion is silently dropped.
            If (Not (Me.GetListTypeExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListTypeExCompleted(Me, New GetListTypeExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListTypeByCertificateID", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Function GetListTypeByCertificateID(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByVal Certification As VehicleHomologationType) As <System.Xml.Serialization.XmlArrayAttribute("VehicleList", Namespace:="http://www.eurotax.com/Webservices/Identification/"), System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> Vehicle()
            ' Certification is ByVal, so it is sent but never written back. The only ByRef
            ' parameter is Settings, and the function returns the vehicle array carried in the
            ' reply's VehicleList element.
            Dim results() As Object = Me.Invoke("GetListTypeByCertificateID", New Object() {Settings, Certification})
            ' With a return value present, slot 0 is the returned vehicle array and Settings moves
            ' to slot 1.
            Settings = CType(results(1),ETGsettingType)
            ' The vehicle array from slot 0 becomes the function result.
            Return CType(results(0),Vehicle())
        End Function
        
        '''<remarks/>
        Public Function BeginGetListTypeByCertificateID(ByVal Settings As ETGsettingType, ByVal Certification As VehicleHomologationType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts GetListTypeByCertificateID. The Certification argument goes into the request
            ' but has no counterpart in EndGetListTypeByCertificateID, which only takes back
            ' Settings.
            Return Me.BeginInvoke("GetListTypeByCertificateID", New Object() {Settings, Certification}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetListTypeByCertificateID(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType) As Vehicle()
            ' Unpacks the reply like the blocking call: slot 1 to Settings, slot 0 returned as the
            ' vehicle array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),Vehicle())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetListTypeByCertificateIDAsync(ByVal Settings As ETGsettingType, ByVal Certification As VehicleHomologationType)
            ' Convenience overload that leaves userState as Nothing.
            Me.GetListTypeByCertificateIDAsync(Settings, Certification, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListTypeByCertificateIDAsync(ByVal Settings As ETGsettingType, ByVal Certification As VehicleHomologationType, ByVal userState As Object)
            If (Me.GetListTypeByCertificateIDOperationCompleted Is Nothing) Then
                Me.GetListTypeByCertificateIDOperationCompleted = AddressOf Me.OnGetListTypeByCertificateIDOperationCompleted
            End If
            ' Queues the request with Settings and Certification. Handlers of
            ' GetListTypeByCertificateIDCompleted receive the vehicle array in slot 0 and Settings
            ' in slot 1 of Results.
            Me.InvokeAsync("GetListTypeByCertificateID", New Object() {Settings, Certification}, Me.GetListTypeByCertificateIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListTypeByCertificateIDOperationCompleted(ByVal arg As Object)
            ' Builds event arguments only when something is listening.
            If (Not (Me.GetListTypeByCertificateIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListTypeByCertificateIDCompleted(Me, New GetListTypeByCertificateIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListBodyType", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Sub GetListBodyType(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlArrayAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/"), System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByRef VehicleList() As Vehicle)
            ' Same shape as GetListMake: Settings and VehicleList are sent as bare body elements
            ' and both are replaced from the reply. A thrown fault leaves the caller's variables
            ' untouched.
            Dim results() As Object = Me.Invoke("GetListBodyType", New Object() {Settings, VehicleList})
            ' There is no return value, so slot 0 is Settings and slot 1 is VehicleList.
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Function BeginGetListBodyType(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asyncState given here is reported back as IAsyncResult.AsyncState when the
            ' request finishes.
            Return Me.BeginInvoke("GetListBodyType", New Object() {Settings, VehicleList}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndGetListBodyType(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef VehicleList() As Vehicle)
            ' Must receive the IAsyncResult returned by BeginGetListBodyType. Only this call
            ' surfaces a fault from the background request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListBodyTypeAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle)
            Me.GetListBodyTypeAsync(Settings, VehicleList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListBodyTypeAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal userState As Object)
            ' One delegate per instance, bound on the first GetListBodyTypeAsync call.
            If (Me.GetListBodyTypeOperationCompleted Is Nothing) Then
                Me.GetListBodyTypeOperationCompleted = AddressOf Me.OnGetListBodyTypeOperationCompleted
            End If
            ' Starts the body-type request without blocking; its result arrives in
            ' GetListBodyTypeCompleted with Results in the same slot order as the blocking call.
            Me.InvokeAsync("GetListBodyType", New Object() {Settings, VehicleList}, Me.GetListBodyTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListBodyTypeOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when GetListBodyTypeCompleted has no handlers.
            If (Not (Me.GetListBodyTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListBodyTypeCompleted(Me, New GetListBodyTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListGearBoxType", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Sub GetListGearBoxType(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlArrayAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/"), System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByRef VehicleList() As Vehicle)
            ' Settings and VehicleList are sent for GetListGearBoxType and both are overwritten
            ' from the reply. Invoke matches the name string to this method's attributes.
            Dim results() As Object = Me.Invoke("GetListGearBoxType", New Object() {Settings, VehicleList})
            ' Slot 0 is Settings and slot 1 is VehicleList, in declaration order, since the
            ' operation returns nothing.
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Function BeginGetListGearBoxType(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts GetListGearBoxType. The callback, if given, runs when the request finishes,
            ' and EndGetListGearBoxType must still be called to get the values.
            Return Me.BeginInvoke("GetListGearBoxType", New Object() {Settings, VehicleList}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndGetListGearBoxType(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef VehicleList() As Vehicle)
            ' Same slot mapping as the blocking form; any fault is rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListGearBoxTypeAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle)
            Me.GetListGearBoxTypeAsync(Settings, VehicleList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListGearBoxTypeAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal userState As Object)
            ' Binds the completion method only once, on first use.
            If (Me.GetListGearBoxTypeOperationCompleted Is Nothing) Then
                Me.GetListGearBoxTypeOperationCompleted = AddressOf Me.OnGetListGearBoxTypeOperationCompleted
            End If
            ' Event-based start of GetListGearBoxType; the error, cancellation and results all
            ' arrive together in the completed event.
            Me.InvokeAsync("GetListGearBoxType", New Object() {Settings, VehicleList}, Me.GetListGearBoxTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListGearBoxTypeOperationCompleted(ByVal arg As Object)
            ' No handler means no event arguments are built and the reply is discarded.
            If (Not (Me.GetListGearBoxTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListGearBoxTypeCompleted(Me, New GetListGearBoxTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListDriveType", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Sub GetListDriveType(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlArrayAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/"), System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByRef VehicleList() As Vehicle)
            ' Same in/out pair as the other list operations, under the GetListDriveType name and
            ' action URI.
            Dim results() As Object = Me.Invoke("GetListDriveType", New Object() {Settings, VehicleList})
            ' Two ByRef parameters and no return value give slot 0 to Settings and slot 1 to
            ' VehicleList.
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Function BeginGetListDriveType(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The BeginInvoke form; it refers to the blocking GetListDriveType method by name for
            ' its message layout.
            Return Me.BeginInvoke("GetListDriveType", New Object() {Settings, VehicleList}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndGetListDriveType(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef VehicleList() As Vehicle)
            ' Waits for completion if needed, then unpacks Settings and VehicleList from slots 0
            ' and 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListDriveTypeAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle)
            Me.GetListDriveTypeAsync(Settings, VehicleList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListDriveTypeAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal userState As Object)
            ' Delegate cached in GetListDriveTypeOperationCompleted after its first assignment.
            If (Me.GetListDriveTypeOperationCompleted Is Nothing) Then
                Me.GetListDriveTypeOperationCompleted = AddressOf Me.OnGetListDriveTypeOperationCompleted
            End If
            ' Queues GetListDriveType. userState comes back in the completed event and is the key
            ' CancelAsync uses.
            Me.InvokeAsync("GetListDriveType", New Object() {Settings, VehicleList}, Me.GetListDriveTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListDriveTypeOperationCompleted(ByVal arg As Object)
            ' Raises GetListDriveTypeCompleted only for attached handlers.
            If (Not (Me.GetListDriveTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListDriveTypeCompleted(Me, New GetListDriveTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListFuelType", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Sub GetListFuelType(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlArrayAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/"), System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByRef VehicleList() As Vehicle)
            ' Sends Settings and VehicleList and replaces both from the reply. On a fault the
            ' assignments below are never reached.
            Dim results() As Object = Me.Invoke("GetListFuelType", New Object() {Settings, VehicleList})
            ' There is no return value, so the ByRef parameters occupy slots 0 and 1 in
            ' declaration order.
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Function BeginGetListFuelType(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of GetListFuelType; its arguments are copied into a new object array for
            ' the request.
            Return Me.BeginInvoke("GetListFuelType", New Object() {Settings, VehicleList}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndGetListFuelType(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef VehicleList() As Vehicle)
            ' Unpacks slot 0 into Settings and slot 1 into VehicleList once the request has
            ' finished.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListFuelTypeAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle)
            Me.GetListFuelTypeAsync(Settings, VehicleList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListFuelTypeAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal userState As Object)
            ' The callback is bound once per instance for GetListFuelTypeAsync.
            If (Me.GetListFuelTypeOperationCompleted Is Nothing) Then
                Me.GetListFuelTypeOperationCompleted = AddressOf Me.OnGetListFuelTypeOperationCompleted
            End If
            ' Starts GetListFuelType in the background. The completed event, not this call,
            ' reports errors.
            Me.InvokeAsync("GetListFuelType", New Object() {Settings, VehicleList}, Me.GetListFuelTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListFuelTypeOperationCompleted(ByVal arg As Object)
            ' Only subscribed handlers trigger construction of GetListFuelTypeCompletedEventArgs.
            If (Not (Me.GetListFuelTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListFuelTypeCompleted(Me, New GetListFuelTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListImmatriculationYear", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Function GetListImmatriculationYear(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByRef Settings As ETGsettingType) As <System.Xml.Serialization.XmlArrayAttribute("ImmatriculationYearList", Namespace:="http://www.eurotax.com/Webservices/Identification/"), System.Xml.Serialization.XmlArrayItemAttribute("ImmatriculationYear", DataType:="gYear", IsNullable:=false)> String()
            ' Only Settings is sent. The reply's ImmatriculationYearList element becomes the
            ' returned String array. Each ImmatriculationYear item is handled as the XSD gYear
            ' type, so the strings hold years in that lexical form, not dates. IsNullable False
            ' means a Nothing entry is not written as an xsi:nil element.
            Dim results() As Object = Me.Invoke("GetListImmatriculationYear", New Object() {Settings})
            ' The return value takes slot 0, so the single ByRef Settings comes from slot 1.
            Settings = CType(results(1),ETGsettingType)
            ' The year strings from slot 0 are returned as they were deserialized; no conversion
            ' to numbers happens here.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Function BeginGetListImmatriculationYear(ByVal Settings As ETGsettingType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form; only Settings is sent, and the year list is obtained from
            ' EndGetListImmatriculationYear.
            Return Me.BeginInvoke("GetListImmatriculationYear", New Object() {Settings}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetListImmatriculationYear(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType) As String()
            ' Same layout as the blocking call: slot 0 holds the year strings and slot 1 holds
            ' Settings.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetListImmatriculationYearAsync(ByVal Settings As ETGsettingType)
            ' Convenience overload with no user state.
            Me.GetListImmatriculationYearAsync(Settings, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListImmatriculationYearAsync(ByVal Settings As ETGsettingType, ByVal userState As Object)
            If (Me.GetListImmatriculationYearOperationCompleted Is Nothing) Then
                Me.GetListImmatriculationYearOperationCompleted = AddressOf Me.OnGetListImmatriculationYearOperationCompleted
            End If
            ' Queues the year-list request. Handlers find the String array in slot 0 of Results
            ' and Settings in slot 1.
            Me.InvokeAsync("GetListImmatriculationYear", New Object() {Settings}, Me.GetListImmatriculationYearOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListImmatriculationYearOperationCompleted(ByVal arg As Object)
            ' The event is raised only if GetListImmatriculationYearCompleted has a handler.
            If (Not (Me.GetListImmatriculationYearCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListImmatriculationYearCompleted(Me, New GetListImmatriculationYearCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListFuelTypeEx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Sub GetListFuelTypeEx(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlArrayAttribute(Namespace:="http://www.eurotax.com/Webservices/Identification/"), System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByRef VehicleList() As Vehicle)
            ' Same shape as GetListFuelType but under its own operation name: Settings and
            ' VehicleList go out and both are replaced on return.
            Dim results() As Object = Me.Invoke("GetListFuelTypeEx", New Object() {Settings, VehicleList})
            ' Without a return value, slot 0 is Settings and slot 1 is VehicleList.
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Function BeginGetListFuelTypeEx(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts GetListFuelTypeEx. Values come back only through EndGetListFuelTypeEx.
            Return Me.BeginInvoke("GetListFuelTypeEx", New Object() {Settings, VehicleList}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndGetListFuelTypeEx(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef VehicleList() As Vehicle)
            ' Rethrows any fault, then fills the two ByRef parameters from slots 0 and 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(0),ETGsettingType)
            VehicleList = CType(results(1),Vehicle())
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListFuelTypeExAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle)
            Me.GetListFuelTypeExAsync(Settings, VehicleList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListFuelTypeExAsync(ByVal Settings As ETGsettingType, ByVal VehicleList() As Vehicle, ByVal userState As Object)
            ' Lazily binds OnGetListFuelTypeExOperationCompleted and keeps it for reuse.
            If (Me.GetListFuelTypeExOperationCompleted Is Nothing) Then
                Me.GetListFuelTypeExOperationCompleted = AddressOf Me.OnGetListFuelTypeExOperationCompleted
            End If
            ' Event-based start; the caller's userState is returned in GetListFuelTypeExCompleted.
            Me.InvokeAsync("GetListFuelTypeEx", New Object() {Settings, VehicleList}, Me.GetListFuelTypeExOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListFuelTypeExOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when nobody handles GetListFuelTypeExCompleted.
            If (Not (Me.GetListFuelTypeExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListFuelTypeExCompleted(Me, New GetListFuelTypeExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListCertificateID", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Function GetListCertificateID(<System.Xml.Serialization.XmlElementAttribute("GetListCertificateID", Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByVal GetListCertificateID1 As GetListCertificateID) As <System.Xml.Serialization.XmlElementAttribute("GetListCertificateIDResponse", Namespace:="http://www.eurotax.com/Webservices/Identification/")> GetListCertificateIDResponse
            ' The whole request is one ByVal object serialized as a GetListCertificateID element,
            ' unlike the earlier operations. The ETGHeader header still goes out and comes back.
            ' No parameter is written back, so the result array holds only the
            ' GetListCertificateIDResponse in slot 0.
            Dim results() As Object = Me.Invoke("GetListCertificateID", New Object() {GetListCertificateID1})
            ' The reply's GetListCertificateIDResponse element, matched by the name on the return
            ' attribute, is the whole result.
            Return CType(results(0),GetListCertificateIDResponse)
        End Function
        
        '''<remarks/>
        Public Function BeginGetListCertificateID(ByVal GetListCertificateID1 As GetListCertificateID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the single request object. Nothing comes back through parameters,
            ' only through EndGetListCertificateID's return value.
            Return Me.BeginInvoke("GetListCertificateID", New Object() {GetListCertificateID1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetListCertificateID(ByVal asyncResult As System.IAsyncResult) As GetListCertificateIDResponse
            ' Slot 0 is the only slot read, because the operation has no ByRef parameters.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetListCertificateIDResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetListCertificateIDAsync(ByVal GetListCertificateID1 As GetListCertificateID)
            ' Convenience overload that passes Nothing as userState.
            Me.GetListCertificateIDAsync(GetListCertificateID1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListCertificateIDAsync(ByVal GetListCertificateID1 As GetListCertificateID, ByVal userState As Object)
            If (Me.GetListCertificateIDOperationCompleted Is Nothing) Then
                Me.GetListCertificateIDOperationCompleted = AddressOf Me.OnGetListCertificateIDOperationCompleted
            End If
            ' Queues the certificate request. Handlers receive the response object in slot 0 of
            ' Results; any updated header is visible afterwards through ETGHeader.
            Me.InvokeAsync("GetListCertificateID", New Object() {GetListCertificateID1}, Me.GetListCertificateIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListCertificateIDOperationCompleted(ByVal arg As Object)
            ' Skipped when GetListCertificateIDCompleted has no subscribers.
            If (Not (Me.GetListCertificateIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListCertificateIDCompleted(Me, New GetListCertificateIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListVehicleByRegistrationNumberPlate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetListVehicleByRegistrationNumberPlate(<System.Xml.Serialization.XmlElementAttribute("GetListVehicleByRegistrationNumberPlate", Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByVal GetListVehicleByRegistrationNumberPlate1 As GetListVehicleByRegistrationNumberPlate) As <System.Xml.Serialization.XmlElementAttribute("VehicleListByRegistrationNumberPlate", Namespace:="http://www.eurotax.com/Webservices/Identification/")> VehicleListByRegistrationNumberPlate
            ' Wraps the whole request in one ByVal object sent as a
            ' GetListVehicleByRegistrationNumberPlate element. The reply is read from the
            ' VehicleListByRegistrationNumberPlate element; only the header comes back besides it.
            Dim results() As Object = Me.Invoke("GetListVehicleByRegistrationNumberPlate", New Object() {GetListVehicleByRegistrationNumberPlate1})
            ' With no ByRef parameters, slot 0 holds the entire reply object.
            Return CType(results(0),VehicleListByRegistrationNumberPlate)
        End Function
        
        '''<remarks/>
        Public Function BeginGetListVehicleByRegistrationNumberPlate(ByVal GetListVehicleByRegistrationNumberPlate1 As GetListVehicleByRegistrationNumberPlate, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the registration-plate lookup without blocking; the result is available only
            ' from the matching End call.
            Return Me.BeginInvoke("GetListVehicleByRegistrationNumberPlate", New Object() {GetListVehicleByRegistrationNumberPlate1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetListVehicleByRegistrationNumberPlate(ByVal asyncResult As System.IAsyncResult) As VehicleListByRegistrationNumberPlate
            ' Waits for the plate lookup, rethrows any fault, and returns the object from slot 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),VehicleListByRegistrationNumberPlate)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetListVehicleByRegistrationNumberPlateAsync(ByVal GetListVehicleByRegistrationNumberPlate1 As GetListVehicleByRegistrationNumberPlate)
            ' Convenience overload with no user state.
            Me.GetListVehicleByRegistrationNumberPlateAsync(GetListVehicleByRegistrationNumberPlate1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListVehicleByRegistrationNumberPlateAsync(ByVal GetListVehicleByRegistrationNumberPlate1 As GetListVehicleByRegistrationNumberPlate, ByVal userState As Object)
            If (Me.GetListVehicleByRegistrationNumberPlateOperationCompleted Is Nothing) Then
                Me.GetListVehicleByRegistrationNumberPlateOperationCompleted = AddressOf Me.OnGetListVehicleByRegistrationNumberPlateOperationCompleted
            End If
            ' Queues the plate lookup. The completed event receives the reply object in slot 0 of
            ' Results together with the caller's userState.
            Me.InvokeAsync("GetListVehicleByRegistrationNumberPlate", New Object() {GetListVehicleByRegistrationNumberPlate1}, Me.GetListVehicleByRegistrationNumberPlateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListVehicleByRegistrationNumberPlateOperationCompleted(ByVal arg As Object)
            ' Raised only when a handler is attached to
            ' GetListVehicleByRegistrationNumberPlateCompleted.
            If (Not (Me.GetListVehicleByRegistrationNumberPlateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListVehicleByRegistrationNumberPlateCompleted(Me, New GetListVehicleByRegistrationNumberPlateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetListCertificateIDByRegistrationNumberPlate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Function GetListCertificateIDByRegistrationNumberPlate(<System.Xml.Serialization.XmlElementAttribute("GetListCertificateIDByRegistrationNumberPlate", Namespace:="http://www.eurotax.com/Webservices/Identification/")> ByVal GetListCertificateIDByRegistrationNumberPlate1 As GetListCertificateIDByRegistrationNumberPlate) As <System.Xml.Serialization.XmlElementAttribute("CertificateIDByRegistrationNumberPlate", Namespace:="http://www.eurotax.com/Webservices/Identification/")> CertificateIDByRegistrationNumberPlate
            ' Same wrapper style as GetListVehicleByRegistrationNumberPlate. One ByVal request
            ' object goes out as a GetListCertificateIDByRegistrationNumberPlate element, and the
            ' reply element CertificateIDByRegistrationNumberPlate is returned. The header is
            ' exchanged as for every other operation.
            Dim results() As Object = Me.Invoke("GetListCertificateIDByRegistrationNumberPlate", New Object() {GetListCertificateIDByRegistrationNumberPlate1})
            ' Only slot 0 exists to read, since nothing is passed ByRef.
            Return CType(results(0),CertificateIDByRegistrationNumberPlate)
        End Function
        
        '''<remarks/>
        Public Function BeginGetListCertificateIDByRegistrationNumberPlate(ByVal GetListCertificateIDByRegistrationNumberPlate1 As GetListCertificateIDByRegistrationNumberPlate, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the certificate-by-plate lookup; asyncState is reported back through
            ' the IAsyncResult.
            Return Me.BeginInvoke("GetListCertificateIDByRegistrationNumberPlate", New Object() {GetListCertificateIDByRegistrationNumberPlate1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetListCertificateIDByRegistrationNumberPlate(ByVal asyncResult As System.IAsyncResult) As CertificateIDByRegistrationNumberPlate
            ' Returns the reply object from slot 0 once the request has finished, or rethrows its
            ' fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),CertificateIDByRegistrationNumberPlate)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetListCertificateIDByRegistrationNumberPlateAsync(ByVal GetListCertificateIDByRegistrationNumberPlate1 As GetListCertificateIDByRegistrationNumberPlate)
            ' Convenience overload that leaves userState as Nothing.
            Me.GetListCertificateIDByRegistrationNumberPlateAsync(GetListCertificateIDByRegistrationNumberPlate1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListCertificateIDByRegistrationNumberPlateAsync(ByVal GetListCertificateIDByRegistrationNumberPlate1 As GetListCertificateIDByRegistrationNumberPlate, ByVal userState As Object)
            If (Me.GetListCertificateIDByRegistrationNumberPlateOperationCompleted Is Nothing) Then
                Me.GetListCertificateIDByRegistrationNumberPlateOperationCompleted = AddressOf Me.OnGetListCertificateIDByRegistrationNumberPlateOperationCompleted
            End If
            ' Queues the certificate-by-plate lookup; handlers find the reply object in slot 0 of
            ' Results.
            Me.InvokeAsync("GetListCertificateIDByRegistrationNumberPlate", New Object() {GetListCertificateIDByRegistrationNumberPlate1}, Me.GetListCertificateIDByRegistrationNumberPlateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListCertificateIDByRegistrationNumberPlateOperationCompleted(ByVal arg As Object)
            ' Event arguments are built only for attached handlers.
            If (Not (Me.GetListCertificateIDByRegistrationNumberPlateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListCertificateIDByRegistrationNumberPlateCompleted(Me, New GetListCertificateIDByRegistrationNumberPlateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class, which looks up a pending ...Async request by the
            ' userState given when it started. A request started with Nothing as userState leaves
            ' the caller no object to pass here.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint is a local test host. The result is True only when the host
        ''' is named localhost, in any letter case, and the port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty string counts as not local, so the constructor and the Url
            ' setter can call this before any address exists without parsing it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Any other string must be an absolute URI. Otherwise New Uri throws
            ' UriFormatException, and neither caller catches it.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Example: localhost on port 8080 gives True. Localhost with no port uses the http
            ' default of 80, which is below 1024, so False. A loopback IP written as digits does
            ' not match the host name localhost, so False as well.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
