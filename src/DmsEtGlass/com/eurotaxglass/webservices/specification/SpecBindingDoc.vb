' Client proxy for a document/literal SOAP service that returns vehicle equipment, historical
' price, package content, image and version data. Each of the eight remote operations comes in
' three forms: a blocking call through Invoke, a Begin/End pair over BeginInvoke and EndInvoke,
' and an event-based Async method whose completion callback raises a typed Completed event. All
' operations share two things: the ETGHeader value, which the SOAP header attribute sends with
' each request and refreshes from each response, and the endpoint URL that the constructor loads
' from application settings. The shadowed Url and UseDefaultCredentials properties work as a pair.
' Default credentials are switched on automatically for a localhost endpoint on a high port, and
' switched off again when the URL moves elsewhere, unless the caller chose them explicitly. Each
' response comes back as an object array: slot 0 holds the operation's result, and the later slots
' hold the ByRef parameters in declaration order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.specification
    
    ''' <summary>
    ''' The binding attribute ties the class to the SpecBindingDoc binding in the service namespace.
    ''' Inheriting SoapHttpClientProtocol supplies XML serialization, HTTP transport, and the
    ''' Invoke, BeginInvoke, EndInvoke and InvokeAsync calls that every method below is built on.
    ''' DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SpecBindingDoc", [Namespace]:="urn:com:eurotaxglass:spec")>  _
    Public Class SpecBindingDoc
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backing field for ETGHeader. Every operation names "ETGHeader" as an InOut SOAP header.
        ''' The base class therefore reads this field when it builds a request and can replace it
        ''' with the header carried by the response, so its value may change after any call.
        ''' </summary>
        Private eTGHeaderField As ETGHeaderType
        
        ''' <summary>
        ''' Completion delegate for GetListEquipmentAsync. It is created on first use and kept, so
        ''' repeated calls reuse one delegate. The other OperationCompleted fields below follow the
        ''' same rule for their own operations.
        ''' </summary>
        Private GetListEquipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListEquipmentExOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListHistoricalPriceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPackageContentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListImageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListIncludableExcludableEquipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListIncludableExcludableEquipmentExOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True when the credential choice belongs to the caller, or when the endpoint was not
        ''' local at construction. The Url setter only switches default credentials off while this
        ''' flag is False, which means it only undoes what the constructor switched on.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Loads the endpoint from the application's settings, then decides on credentials. A
        ''' localhost URL on port 1024 or above gets default credentials automatically. Any other
        ''' URL keeps the base setting and is marked as explicit, so later URL changes never touch
        ''' it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This assignment runs the shadowed Url setter while the explicit flag is still False.
            ' That setter only changes credentials when the current base URL is local, so here it
            ' normally just stores the value.
            Me.Url = Global.DmsEtGlass.My.MySettings.Default.DmsEtGlass_com_eurotaxglass_webservices_specification_SpecBindingDoc
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' The flag is set to True even though no credentials were assigned. This keeps the
                ' Url setter from changing credentials later for a client that started with a
                ' remote endpoint.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP header sent and received with every operation. Set it before a call so the
        ''' request carries it; read it after a call to get the header the service returned.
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
        ''' Shadows the base Url so that moving away from a local endpoint can undo automatically
        ''' enabled default credentials before the new address is stored.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current base URL is localhost on a high
                ' port, the credentials were not set explicitly, and the new URL is not local. For
                ' example, after construction with localhost on port 8080, switching to a remote
                ' host turns default credentials off, while switching to localhost on port 9090
                ' keeps them. A relative or malformed new value makes the Uri parse throw before
                ' anything is stored.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes to MyBase directly rather than through the shadowed property, so the
                    ' explicit flag stays False. Moving back to localhost later does not switch
                    ' credentials on again; only the constructor does that.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The check above reads MyBase.Url before this assignment, so it compares the old
                ' address against the new one.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment by a caller, True or False, counts as
        ''' explicit and shields the value from the Url setter.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by OnGetListEquipmentOperationCompleted when a GetListEquipmentAsync call ends,
        ''' whether it succeeded, failed or was cancelled. Each event below pairs in the same way
        ''' with its own Async method.
        ''' </summary>
        Public Event GetListEquipmentCompleted As GetListEquipmentCompletedEventHandler
        
        Public Event GetListEquipmentExCompleted As GetListEquipmentExCompletedEventHandler
        
        Public Event GetListHistoricalPriceCompleted As GetListHistoricalPriceCompletedEventHandler
        
        Public Event GetPackageContentCompleted As GetPackageContentCompletedEventHandler
        
        Public Event GetListImageCompleted As GetListImageCompletedEventHandler
        
        Public Event GetVersionCompleted As GetVersionCompletedEventHandler
        
        Public Event GetListIncludableExcludableEquipmentCompleted As GetListIncludableExcludableEquipmentCompletedEventHandler
        
        Public Event GetListIncludableExcludableEquipmentExCompleted As GetListIncludableExcludableEquipmentExCompletedEventHandler
        
        ''' <summary>
        ''' With document/literal and Bare parameters, Settings and Vehicle each travel as their own
        ''' element directly in the SOAP body, and the reply's Specification element becomes the
        ''' return value. Settings is ByRef, so the service's updated settings replace the caller's;
        ''' Vehicle is ByVal and is only sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("urn:com:eurotaxglass:spec/GetListEquipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetListEquipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByVal Vehicle As VehicleType) As <System.Xml.Serialization.XmlElementAttribute("Specification", [Namespace]:="urn:com:eurotaxglass:spec")> SpecificationType
            ' Invoke blocks until the response arrives and throws on a SOAP fault or transport
            ' error. The returned array holds the result at index 0 and the ByRef parameters after
            ' it, here Settings at index 1.
            Dim results() As Object = Me.Invoke("GetListEquipment", New Object() {Settings, Vehicle})
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),SpecificationType)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The callback runs on completion, and
        ''' asyncState comes back as IAsyncResult.AsyncState. Settings is ByVal because its updated
        ''' value is only available from EndGetListEquipment.
        ''' </summary>
        Public Function BeginGetListEquipment(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetListEquipment", New Object() {Settings, Vehicle}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult returned by BeginGetListEquipment. EndInvoke waits if the call is
        ''' still running and rethrows any failure; the array is then unpacked exactly as in
        ''' GetListEquipment.
        ''' </summary>
        Public Function EndGetListEquipment(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType) As SpecificationType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),SpecificationType)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so the Completed event cannot tell this call apart
        ''' from other calls started the same way.
        ''' </summary>
        Public Overloads Sub GetListEquipmentAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType)
            Me.GetListEquipmentAsync(Settings, Vehicle, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. Nothing is returned and no argument is updated; the new Settings comes
        ''' back only inside the results array handed to the GetListEquipmentCompleted event args.
        ''' </summary>
        Public Overloads Sub GetListEquipmentAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal userState As Object)
            ' Creates the completion delegate once and reuses it for every later call.
            If (Me.GetListEquipmentOperationCompleted Is Nothing) Then
                Me.GetListEquipmentOperationCompleted = AddressOf Me.OnGetListEquipmentOperationCompleted
            End If
            ' userState identifies this call in the Completed event and in CancelAsync. When the
            ' call ends, the base class invokes the delegate with InvokeCompletedEventArgs.
            Me.InvokeAsync("GetListEquipment", New Object() {Settings, Vehicle}, Me.GetListEquipmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion notice as Object; the cast below depends on InvokeAsync passing
        ''' InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetListEquipmentOperationCompleted(ByVal arg As Object)
            ' GetListEquipmentCompletedEvent is the hidden delegate field that Visual Basic
            ' declares for the event. If no handler is attached the args are never built, and the
            ' result or error of that call is dropped.
            If (Not (Me.GetListEquipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' args. When Error is set or Cancelled is True, the results are not meaningful.
                RaiseEvent GetListEquipmentCompleted(Me, New GetListEquipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same exchange as GetListEquipment, but the reply's ExtendedEquipmentList element is the
        ''' result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("urn:com:eurotaxglass:spec/GetListEquipmentEx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetListEquipmentEx(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByVal Vehicle As VehicleType) As <System.Xml.Serialization.XmlElementAttribute("ExtendedEquipmentList", [Namespace]:="urn:com:eurotaxglass:spec")> ExtendedEquipmentListType
            ' Same layout: result at 0, updated Settings at 1.
            Dim results() As Object = Me.Invoke("GetListEquipmentEx", New Object() {Settings, Vehicle})
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),ExtendedEquipmentListType)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; the extended list and updated Settings are available only from
        ''' EndGetListEquipmentEx.
        ''' </summary>
        Public Function BeginGetListEquipmentEx(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetListEquipmentEx", New Object() {Settings, Vehicle}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the array from BeginGetListEquipmentEx in the same order as the blocking call.
        ''' </summary>
        Public Function EndGetListEquipmentEx(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType) As ExtendedEquipmentListType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),ExtendedEquipmentListType)
        End Function
        
        Public Overloads Sub GetListEquipmentExAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType)
            Me.GetListEquipmentExAsync(Settings, Vehicle, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through GetListEquipmentExCompleted; the shared delegate is
        ''' created on first use.
        ''' </summary>
        Public Overloads Sub GetListEquipmentExAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal userState As Object)
            If (Me.GetListEquipmentExOperationCompleted Is Nothing) Then
                Me.GetListEquipmentExOperationCompleted = AddressOf Me.OnGetListEquipmentExOperationCompleted
            End If
            Me.InvokeAsync("GetListEquipmentEx", New Object() {Settings, Vehicle}, Me.GetListEquipmentExOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event only when a handler is attached.
        ''' </summary>
        Private Sub OnGetListEquipmentExOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetListEquipmentExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListEquipmentExCompleted(Me, New GetListEquipmentExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attributes are listed in a different order here, which has no effect. The request is
        ''' Settings and Vehicle; the reply's HistoricalPriceList element is the result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("urn:com:eurotaxglass:spec/GetListHistoricalPrice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Function GetListHistoricalPrice(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByVal Vehicle As VehicleType) As <System.Xml.Serialization.XmlElementAttribute("HistoricalPriceList", [Namespace]:="urn:com:eurotaxglass:spec")> HistoricalPriceListType
            ' Result at index 0, Settings at 1; Vehicle is not returned.
            Dim results() As Object = Me.Invoke("GetListHistoricalPrice", New Object() {Settings, Vehicle})
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),HistoricalPriceListType)
        End Function
        
        ''' <summary>
        ''' Settings goes out by value; its updated copy comes back through
        ''' EndGetListHistoricalPrice.
        ''' </summary>
        Public Function BeginGetListHistoricalPrice(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetListHistoricalPrice", New Object() {Settings, Vehicle}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows any fault from the call begun above before the casts run.
        ''' </summary>
        Public Function EndGetListHistoricalPrice(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType) As HistoricalPriceListType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),HistoricalPriceListType)
        End Function
        
        Public Overloads Sub GetListHistoricalPriceAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType)
            Me.GetListHistoricalPriceAsync(Settings, Vehicle, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports through GetListHistoricalPriceCompleted, tagged with userState.
        ''' </summary>
        Public Overloads Sub GetListHistoricalPriceAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal userState As Object)
            If (Me.GetListHistoricalPriceOperationCompleted Is Nothing) Then
                Me.GetListHistoricalPriceOperationCompleted = AddressOf Me.OnGetListHistoricalPriceOperationCompleted
            End If
            Me.InvokeAsync("GetListHistoricalPrice", New Object() {Settings, Vehicle}, Me.GetListHistoricalPriceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base completion data in the operation's own args type.
        ''' </summary>
        Private Sub OnGetListHistoricalPriceOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetListHistoricalPriceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListHistoricalPriceCompleted(Me, New GetListHistoricalPriceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' All three inputs are ByRef, so each is sent and each is replaced by the service's
        ''' version. The reply is a PackageContent array of Equipment elements whose items are
        ''' declared non-nullable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("urn:com:eurotaxglass:spec/GetPackageContent", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetPackageContent(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef Vehicle As VehicleType, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef PackageInformation As EquipmentItemType) As <System.Xml.Serialization.XmlArrayItemAttribute("Equipment", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("PackageContent", [Namespace]:="urn:com:eurotaxglass:spec")> EquipmentItemType()
            ' Three values go out, and four come back: the result at 0, then Settings, Vehicle and
            ' PackageInformation at 1 to 3.
            Dim results() As Object = Me.Invoke("GetPackageContent", New Object() {Settings, Vehicle, PackageInformation})
            Settings = CType(results(1),ETGsettingType)
            Vehicle = CType(results(2),VehicleType)
            PackageInformation = CType(results(3),EquipmentItemType)
            Return CType(results(0),EquipmentItemType())
        End Function
        
        ''' <summary>
        ''' All three inputs are ByVal here; the updated Vehicle and PackageInformation are
        ''' available only from EndGetPackageContent.
        ''' </summary>
        Public Function BeginGetPackageContent(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal PackageInformation As EquipmentItemType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPackageContent", New Object() {Settings, Vehicle, PackageInformation}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads indices 1 to 3 in declaration order. Pairing an index with the wrong parameter
        ''' makes CType throw InvalidCastException, because the types differ.
        ''' </summary>
        Public Function EndGetPackageContent(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef Vehicle As VehicleType, ByRef PackageInformation As EquipmentItemType) As EquipmentItemType()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(1),ETGsettingType)
            Vehicle = CType(results(2),VehicleType)
            PackageInformation = CType(results(3),EquipmentItemType)
            Return CType(results(0),EquipmentItemType())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetPackageContentAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal PackageInformation As EquipmentItemType)
            Me.GetPackageContentAsync(Settings, Vehicle, PackageInformation, Nothing)
        End Sub
        
        ''' <summary>
        ''' The updated inputs arrive only inside the results passed to GetPackageContentCompleted.
        ''' </summary>
        Public Overloads Sub GetPackageContentAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal PackageInformation As EquipmentItemType, ByVal userState As Object)
            If (Me.GetPackageContentOperationCompleted Is Nothing) Then
                Me.GetPackageContentOperationCompleted = AddressOf Me.OnGetPackageContentOperationCompleted
            End If
            Me.InvokeAsync("GetPackageContent", New Object() {Settings, Vehicle, PackageInformation}, Me.GetPackageContentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Skips building args when no handler listens.
        ''' </summary>
        Private Sub OnGetPackageContentOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPackageContentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPackageContentCompleted(Me, New GetPackageContentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Request is Settings and Vehicle; the reply's ImageList element is the result, and
        ''' Settings is refreshed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("urn:com:eurotaxglass:spec/GetListImage", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetListImage(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByVal Vehicle As VehicleType) As <System.Xml.Serialization.XmlElementAttribute("ImageList", [Namespace]:="urn:com:eurotaxglass:spec")> ImageListType
            ' Result at 0, Settings at 1.
            Dim results() As Object = Me.Invoke("GetListImage", New Object() {Settings, Vehicle})
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),ImageListType)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; pair it with EndGetListImage.
        ''' </summary>
        Public Function BeginGetListImage(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetListImage", New Object() {Settings, Vehicle}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call if it is unfinished and rethrows its failure.
        ''' </summary>
        Public Function EndGetListImage(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType) As ImageListType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),ImageListType)
        End Function
        
        Public Overloads Sub GetListImageAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType)
            Me.GetListImageAsync(Settings, Vehicle, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through GetListImageCompleted.
        ''' </summary>
        Public Overloads Sub GetListImageAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal userState As Object)
            If (Me.GetListImageOperationCompleted Is Nothing) Then
                Me.GetListImageOperationCompleted = AddressOf Me.OnGetListImageOperationCompleted
            End If
            Me.InvokeAsync("GetListImage", New Object() {Settings, Vehicle}, Me.GetListImageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the event only for attached handlers.
        ''' </summary>
        Private Sub OnGetListImageOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetListImageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListImageCompleted(Me, New GetListImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation that sends Settings alone; the reply's VersionInformation element is
        ''' the result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("urn:com:eurotaxglass:spec/GetVersion", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetVersion(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef Settings As ETGsettingType) As <System.Xml.Serialization.XmlElementAttribute("VersionInformation", [Namespace]:="urn:com:eurotaxglass:spec")> ETGversionInformationType
            ' The request array has one element, but the response still places Settings at index 1
            ' after the result.
            Dim results() As Object = Me.Invoke("GetVersion", New Object() {Settings})
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),ETGversionInformationType)
        End Function
        
        ''' <summary>
        ''' Non-blocking start with only Settings.
        ''' </summary>
        Public Function BeginGetVersion(ByVal Settings As ETGsettingType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetVersion", New Object() {Settings}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same two slots as GetVersion.
        ''' </summary>
        Public Function EndGetVersion(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType) As ETGversionInformationType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),ETGversionInformationType)
        End Function
        
        Public Overloads Sub GetVersionAsync(ByVal Settings As ETGsettingType)
            Me.GetVersionAsync(Settings, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through GetVersionCompleted with the caller's userState.
        ''' </summary>
        Public Overloads Sub GetVersionAsync(ByVal Settings As ETGsettingType, ByVal userState As Object)
            If (Me.GetVersionOperationCompleted Is Nothing) Then
                Me.GetVersionOperationCompleted = AddressOf Me.OnGetVersionOperationCompleted
            End If
            Me.InvokeAsync("GetVersion", New Object() {Settings}, Me.GetVersionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base completion data in the operation's own args type.
        ''' </summary>
        Private Sub OnGetVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVersionCompleted(Me, New GetVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends Settings, Vehicle, DesiredEquipment and EquipmentList. ExcludableEquipmentList and
        ''' MutuallyExclusiveEquipmentGroup are ByRef but never sent, so whatever the caller passes
        ''' in is ignored and overwritten. MutuallyExclusiveEquipmentGroup is jagged: each
        ''' MutuallyExcludableEquipmentList element becomes one inner array, and its Equipment
        ''' children (nesting level 1) become that array's items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("urn:com:eurotaxglass:spec/GetListIncludableExcludableEquipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Function GetListIncludableExcludableEquipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef Vehicle As VehicleType, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef DesiredEquipment As EquipmentItemType, <System.Xml.Serialization.XmlArrayAttribute([Namespace]:="urn:com:eurotaxglass:spec"), System.Xml.Serialization.XmlArrayItemAttribute("Equipment", IsNullable:=false)> ByVal EquipmentList() As EquipmentItemType, <System.Xml.Serialization.XmlArrayAttribute([Namespace]:="urn:com:eurotaxglass:spec"), System.Xml.Serialization.XmlArrayItemAttribute("Equipment", IsNullable:=false)> ByRef ExcludableEquipmentList() As EquipmentItemType, <System.Xml.Serialization.XmlArrayAttribute([Namespace]:="urn:com:eurotaxglass:spec"), System.Xml.Serialization.XmlArrayItemAttribute("Equipment", IsNullable:=false, NestingLevel:=1), System.Xml.Serialization.XmlArrayItemAttribute("MutuallyExcludableEquipmentList", IsNullable:=false)> ByRef MutuallyExclusiveEquipmentGroup()() As EquipmentItemType) As <System.Xml.Serialization.XmlArrayItemAttribute("Equipment", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("IncludableEquipmentList", [Namespace]:="urn:com:eurotaxglass:spec")> EquipmentItemType()
            ' Four values go out. IncludableEquipmentList comes back at index 0 and the five ByRef
            ' values at 1 to 5; EquipmentList is ByVal and is not returned.
            Dim results() As Object = Me.Invoke("GetListIncludableExcludableEquipment", New Object() {Settings, Vehicle, DesiredEquipment, EquipmentList})
            Settings = CType(results(1),ETGsettingType)
            Vehicle = CType(results(2),VehicleType)
            DesiredEquipment = CType(results(3),EquipmentItemType)
            ' Slots 4 and 5 exist only in the response; they have no counterpart in the request
            ' array.
            ExcludableEquipmentList = CType(results(4),EquipmentItemType())
            MutuallyExclusiveEquipmentGroup = CType(results(5),EquipmentItemType()())
            Return CType(results(0),EquipmentItemType())
        End Function
        
        ''' <summary>
        ''' Takes only the four values that are sent. The two output-only arrays appear first in
        ''' EndGetListIncludableExcludableEquipment.
        ''' </summary>
        Public Function BeginGetListIncludableExcludableEquipment(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal DesiredEquipment As EquipmentItemType, ByVal EquipmentList() As EquipmentItemType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetListIncludableExcludableEquipment", New Object() {Settings, Vehicle, DesiredEquipment, EquipmentList}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks indices 1 to 5 in the same order as the blocking call; a change to the response
        ''' layout must be mirrored in both places.
        ''' </summary>
        Public Function EndGetListIncludableExcludableEquipment(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef Vehicle As VehicleType, ByRef DesiredEquipment As EquipmentItemType, ByRef ExcludableEquipmentList() As EquipmentItemType, ByRef MutuallyExclusiveEquipmentGroup()() As EquipmentItemType) As EquipmentItemType()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(1),ETGsettingType)
            Vehicle = CType(results(2),VehicleType)
            DesiredEquipment = CType(results(3),EquipmentItemType)
            ExcludableEquipmentList = CType(results(4),EquipmentItemType())
            MutuallyExclusiveEquipmentGroup = CType(results(5),EquipmentItemType()())
            Return CType(results(0),EquipmentItemType())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetListIncludableExcludableEquipmentAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal DesiredEquipment As EquipmentItemType, ByVal EquipmentList() As EquipmentItemType)
            Me.GetListIncludableExcludableEquipmentAsync(Settings, Vehicle, DesiredEquipment, EquipmentList, Nothing)
        End Sub
        
        ''' <summary>
        ''' The exclusion lists and groups arrive only inside the results passed to
        ''' GetListIncludableExcludableEquipmentCompleted.
        ''' </summary>
        Public Overloads Sub GetListIncludableExcludableEquipmentAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal DesiredEquipment As EquipmentItemType, ByVal EquipmentList() As EquipmentItemType, ByVal userState As Object)
            If (Me.GetListIncludableExcludableEquipmentOperationCompleted Is Nothing) Then
                Me.GetListIncludableExcludableEquipmentOperationCompleted = AddressOf Me.OnGetListIncludableExcludableEquipmentOperationCompleted
            End If
            Me.InvokeAsync("GetListIncludableExcludableEquipment", New Object() {Settings, Vehicle, DesiredEquipment, EquipmentList}, Me.GetListIncludableExcludableEquipmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the typed args only when a handler is attached.
        ''' </summary>
        Private Sub OnGetListIncludableExcludableEquipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetListIncludableExcludableEquipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListIncludableExcludableEquipmentCompleted(Me, New GetListIncludableExcludableEquipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the previous operation, but with no EquipmentList input and no group output: the
        ''' service returns a PropositionalLogicExpression instead. ExcludableEquipmentList and
        ''' PropositionalLogicExpression are ByRef, yet they are not part of the request, so their
        ''' incoming values are ignored.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("urn:com:eurotaxglass:spec/GetListIncludableExcludableEquipmentEx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetListIncludableExcludableEquipmentEx(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef Vehicle As VehicleType, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef DesiredEquipment As EquipmentItemType, <System.Xml.Serialization.XmlArrayAttribute([Namespace]:="urn:com:eurotaxglass:spec"), System.Xml.Serialization.XmlArrayItemAttribute("Equipment", IsNullable:=false)> ByRef ExcludableEquipmentList() As EquipmentItemType, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:spec")> ByRef PropositionalLogicExpression As PropositionalLogicExpressionType) As <System.Xml.Serialization.XmlArrayAttribute("IncludableEquipmentList", [Namespace]:="urn:com:eurotaxglass:spec"), System.Xml.Serialization.XmlArrayItemAttribute("Equipment", IsNullable:=false)> EquipmentItemType()
            ' Three values go out. The result comes back at 0, and Settings, Vehicle,
            ' DesiredEquipment, ExcludableEquipmentList and PropositionalLogicExpression at 1 to
            ' 5.
            Dim results() As Object = Me.Invoke("GetListIncludableExcludableEquipmentEx", New Object() {Settings, Vehicle, DesiredEquipment})
            Settings = CType(results(1),ETGsettingType)
            Vehicle = CType(results(2),VehicleType)
            DesiredEquipment = CType(results(3),EquipmentItemType)
            ExcludableEquipmentList = CType(results(4),EquipmentItemType())
            PropositionalLogicExpression = CType(results(5),PropositionalLogicExpressionType)
            Return CType(results(0),EquipmentItemType())
        End Function
        
        ''' <summary>
        ''' Starts the call with the three sent values; the outputs come from
        ''' EndGetListIncludableExcludableEquipmentEx.
        ''' </summary>
        Public Function BeginGetListIncludableExcludableEquipmentEx(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal DesiredEquipment As EquipmentItemType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetListIncludableExcludableEquipmentEx", New Object() {Settings, Vehicle, DesiredEquipment}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the five returned slots in the same order as the blocking call.
        ''' </summary>
        Public Function EndGetListIncludableExcludableEquipmentEx(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef Vehicle As VehicleType, ByRef DesiredEquipment As EquipmentItemType, ByRef ExcludableEquipmentList() As EquipmentItemType, ByRef PropositionalLogicExpression As PropositionalLogicExpressionType) As EquipmentItemType()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(1),ETGsettingType)
            Vehicle = CType(results(2),VehicleType)
            DesiredEquipment = CType(results(3),EquipmentItemType)
            ExcludableEquipmentList = CType(results(4),EquipmentItemType())
            PropositionalLogicExpression = CType(results(5),PropositionalLogicExpressionType)
            Return CType(results(0),EquipmentItemType())
        End Function
        
        Public Overloads Sub GetListIncludableExcludableEquipmentExAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal DesiredEquipment As EquipmentItemType)
            Me.GetListIncludableExcludableEquipmentExAsync(Settings, Vehicle, DesiredEquipment, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through GetListIncludableExcludableEquipmentExCompleted.
        ''' </summary>
        Public Overloads Sub GetListIncludableExcludableEquipmentExAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal DesiredEquipment As EquipmentItemType, ByVal userState As Object)
            If (Me.GetListIncludableExcludableEquipmentExOperationCompleted Is Nothing) Then
                Me.GetListIncludableExcludableEquipmentExOperationCompleted = AddressOf Me.OnGetListIncludableExcludableEquipmentExOperationCompleted
            End If
            Me.InvokeAsync("GetListIncludableExcludableEquipmentEx", New Object() {Settings, Vehicle, DesiredEquipment}, Me.GetListIncludableExcludableEquipmentExOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base completion data in the operation's own args type.
        ''' </summary>
        Private Sub OnGetListIncludableExcludableEquipmentExOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetListIncludableExcludableEquipmentExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListIncludableExcludableEquipmentExCompleted(Me, New GetListIncludableExcludableEquipmentExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class, which cancels the pending Async call started with the same
        ''' userState; that call's Completed event then reports Cancelled. Only the Async methods
        ''' register a userState that can be matched here.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL returns False before any parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed address;
            ' nothing here catches it, so the exception reaches the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
