' Wraps a remote postcode lookup SOAP service so the application can search for addresses, fetch
' single address records and get a map URL, each as either a blocking call or an event-based
' asynchronous call. The client class sends each operation's parameters through the SOAP base
' class, and the reply is deserialized into the plain record classes declared below. Asynchronous
' calls hand their raw results to completion handlers, which wrap them in typed event-args objects
' and raise per-operation events. The client's endpoint URL and its default-credentials flag are
' linked through one private flag, so the order in which callers set them matters.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SimplyPostCode
    
    ''' <summary>
    ''' SOAP client proxy bound to the "WebServiceSoap" binding; every request it sends uses
    ''' document/literal wrapped messages in the service's XML namespace, so parameter and element
    ''' names here must match the remote contract exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WebServiceSoap", [Namespace]:="http://www.simply-postcode-lookup.com/")>  _
    Public Class WebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callbacks for the asynchronous calls, one per operation; each stays Nothing
        ''' until its Async method first runs and then is reused for every later call.
        ''' </summary>
        Private SearchForAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAddressRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUrlforPrefuredMapOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SearchForThoroughfareAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SearchForPostZonDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has chosen UseDefaultCredentials themselves, or once the
        ''' constructor finds a non-local URL; while it is False, changing Url away from a local
        ''' endpoint turns default credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Going through the shadowed Url property, not MyBase.Url, so the credential rule in
            ' its setter runs; at this point the flag is still False.
            Me.Url = My.MySettings.Default.DorleVo_SimplyPostCode_WebService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other URL the credential setting is treated as already decided, so later
                ' Url changes leave UseDefaultCredentials untouched.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base Url so that each change of endpoint can first check whether an
        ''' automatically enabled credential setting must be dropped.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hides the base property only to record that the caller chose a value, so the Url setter
        ''' never overrides an explicit choice.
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
        ''' Raised on the thread context captured by InvokeAsync, once per asynchronous call of the
        ''' matching operation, and only if a handler is attached when the call completes.
        ''' </summary>
        Public Event SearchForAddressCompleted As SearchForAddressCompletedEventHandler
        
        Public Event GetAddressRecordCompleted As GetAddressRecordCompletedEventHandler
        
        Public Event GetUrlforPrefuredMapCompleted As GetUrlforPrefuredMapCompletedEventHandler
        
        Public Event SearchForThoroughfareAddressCompleted As SearchForThoroughfareAddressCompletedEventHandler
        
        Public Event SearchForPostZonDataCompleted As SearchForPostZonDataCompletedEventHandler
        
        ''' <summary>
        ''' Blocking call; any transport failure or SOAP fault comes back as an exception from
        ''' Invoke, while errors that the service reports itself arrive inside the returned record.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.simply-postcode-lookup.com/SearchForAddress", RequestNamespace:="http://www.simply-postcode-lookup.com/", ResponseNamespace:="http://www.simply-postcode-lookup.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchForAddress(ByVal DataKey As String, ByVal Username As String, ByVal SearchType As String, ByVal SearchPrima As PL_SearchPrimaRecord) As PL_AddressesDataReturnedRecord
            ' The array order must match the remote operation's parameter order, because the base
            ' class maps each position to the method parameter with the same index.
            Dim results() As Object = Me.Invoke("SearchForAddress", New Object() {DataKey, Username, SearchType, SearchPrima})
            ' A wrapped response holds one return value at index 0; if the reply carries no result
            ' element it stays Nothing, and CType passes Nothing through.
            Return CType(results(0),PL_AddressesDataReturnedRecord)
        End Function
        
        ''' <summary>
        ''' Convenience overload with no user state; completions from several such calls cannot be
        ''' told apart by UserState.
        ''' </summary>
        Public Overloads Sub SearchForAddressAsync(ByVal DataKey As String, ByVal Username As String, ByVal SearchType As String, ByVal SearchPrima As PL_SearchPrimaRecord)
            Me.SearchForAddressAsync(DataKey, Username, SearchType, SearchPrima, Nothing)
        End Sub
        
        Public Overloads Sub SearchForAddressAsync(ByVal DataKey As String, ByVal Username As String, ByVal SearchType As String, ByVal SearchPrima As PL_SearchPrimaRecord, ByVal userState As Object)
            ' Binds the callback once and keeps it, so repeated asynchronous calls reuse one
            ' delegate rather than allocating a new one each time.
            If (Me.SearchForAddressOperationCompleted Is Nothing) Then
                Me.SearchForAddressOperationCompleted = AddressOf Me.OnSearchForAddressOperationCompleted
            End If
            ' Returns at once; when the reply arrives the base class calls the stored callback
            ' with an InvokeCompletedEventArgs that carries the results, any error, the cancel
            ' flag and userState.
            Me.InvokeAsync("SearchForAddress", New Object() {DataKey, Username, SearchType, SearchPrima}, Me.SearchForAddressOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured at InvokeAsync time; it only converts arguments and raises
        ''' the event, so a failed call never throws here.
        ''' </summary>
        Private Sub OnSearchForAddressOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing delegate field so that, with no subscriber, the arguments
            ' are neither cast nor wrapped.
            If (Not (Me.SearchForAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error and cancel state are passed on unchanged; they only surface as
                ' exceptions when a handler reads Result.
                RaiseEvent SearchForAddressCompleted(Me, New SearchForAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a single full address record by the AddressID string the caller supplies, with
        ''' the same DataKey, Username and SearchType credentials as the search.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.simply-postcode-lookup.com/GetAddressRecord", RequestNamespace:="http://www.simply-postcode-lookup.com/", ResponseNamespace:="http://www.simply-postcode-lookup.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAddressRecord(ByVal DataKey As String, ByVal Username As String, ByVal SearchType As String, ByVal AddressID As String) As PL_AddressRecord
            ' Four parameters in remote order; AddressID replaces the search record sent by
            ' SearchForAddress.
            Dim results() As Object = Me.Invoke("GetAddressRecord", New Object() {DataKey, Username, SearchType, AddressID})
            ' Result is taken from index 0 and cast to the single-record type; a reply of a
            ' different type would make CType throw InvalidCastException.
            Return CType(results(0),PL_AddressRecord)
        End Function
        
        Public Overloads Sub GetAddressRecordAsync(ByVal DataKey As String, ByVal Username As String, ByVal SearchType As String, ByVal AddressID As String)
            Me.GetAddressRecordAsync(DataKey, Username, SearchType, AddressID, Nothing)
        End Sub
        
        Public Overloads Sub GetAddressRecordAsync(ByVal DataKey As String, ByVal Username As String, ByVal SearchType As String, ByVal AddressID As String, ByVal userState As Object)
            ' Same lazy one-time callback binding as the other operations.
            If (Me.GetAddressRecordOperationCompleted Is Nothing) Then
                Me.GetAddressRecordOperationCompleted = AddressOf Me.OnGetAddressRecordOperationCompleted
            End If
            ' The completion arrives later through OnGetAddressRecordOperationCompleted, which
            ' raises GetAddressRecordCompleted.
            Me.InvokeAsync("GetAddressRecord", New Object() {DataKey, Username, SearchType, AddressID}, Me.GetAddressRecordOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAddressRecordOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached, as the other completion methods do.
            If (Not (Me.GetAddressRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results in the typed arguments whose Result property casts to
                ' PL_AddressRecord.
                RaiseEvent GetAddressRecordCompleted(Me, New GetAddressRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations it sends no DataKey or Username, only a postcode and a zoom
        ''' level, both as strings, and returns a plain string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.simply-postcode-lookup.com/GetUrlforPrefuredMap", RequestNamespace:="http://www.simply-postcode-lookup.com/", ResponseNamespace:="http://www.simply-postcode-lookup.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUrlforPrefuredMap(ByVal PostCode As String, ByVal ZoomLevel As String) As String
            ' Both values are sent as strings, so any number for ZoomLevel must be formatted by
            ' the caller before the call.
            Dim results() As Object = Me.Invoke("GetUrlforPrefuredMap", New Object() {PostCode, ZoomLevel})
            ' CType to String passes a missing result through as Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetUrlforPrefuredMapAsync(ByVal PostCode As String, ByVal ZoomLevel As String)
            Me.GetUrlforPrefuredMapAsync(PostCode, ZoomLevel, Nothing)
        End Sub
        
        Public Overloads Sub GetUrlforPrefuredMapAsync(ByVal PostCode As String, ByVal ZoomLevel As String, ByVal userState As Object)
            ' Callback bound on first asynchronous use and kept for later calls.
            If (Me.GetUrlforPrefuredMapOperationCompleted Is Nothing) Then
                Me.GetUrlforPrefuredMapOperationCompleted = AddressOf Me.OnGetUrlforPrefuredMapOperationCompleted
            End If
            ' Two parameters in remote order, followed by the shared callback and the caller's
            ' state.
            Me.InvokeAsync("GetUrlforPrefuredMap", New Object() {PostCode, ZoomLevel}, Me.GetUrlforPrefuredMapOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUrlforPrefuredMapOperationCompleted(ByVal arg As Object)
            ' Raises GetUrlforPrefuredMapCompleted only when a handler is attached.
            If (Not (Me.GetUrlforPrefuredMapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUrlforPrefuredMapCompleted(Me, New GetUrlforPrefuredMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a bare postcode instead of a search record and returns one PL_AddressRecord, not a
        ''' list of matches.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.simply-postcode-lookup.com/SearchForThoroughfareAddress", RequestNamespace:="http://www.simply-postcode-lookup.com/", ResponseNamespace:="http://www.simply-postcode-lookup.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchForThoroughfareAddress(ByVal DataKey As String, ByVal Username As String, ByVal SearchType As String, ByVal Postcode As String) As PL_AddressRecord
            ' Postcode takes the fourth position that GetAddressRecord uses for AddressID.
            Dim results() As Object = Me.Invoke("SearchForThoroughfareAddress", New Object() {DataKey, Username, SearchType, Postcode})
            Return CType(results(0),PL_AddressRecord)
        End Function
        
        Public Overloads Sub SearchForThoroughfareAddressAsync(ByVal DataKey As String, ByVal Username As String, ByVal SearchType As String, ByVal Postcode As String)
            Me.SearchForThoroughfareAddressAsync(DataKey, Username, SearchType, Postcode, Nothing)
        End Sub
        
        Public Overloads Sub SearchForThoroughfareAddressAsync(ByVal DataKey As String, ByVal Username As String, ByVal SearchType As String, ByVal Postcode As String, ByVal userState As Object)
            If (Me.SearchForThoroughfareAddressOperationCompleted Is Nothing) Then
                ' Callback bound on first asynchronous use and kept for later calls.
                Me.SearchForThoroughfareAddressOperationCompleted = AddressOf Me.OnSearchForThoroughfareAddressOperationCompleted
            End If
            ' The completion reaches OnSearchForThoroughfareAddressOperationCompleted and from
            ' there SearchForThoroughfareAddressCompleted.
            Me.InvokeAsync("SearchForThoroughfareAddress", New Object() {DataKey, Username, SearchType, Postcode}, Me.SearchForThoroughfareAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnSearchForThoroughfareAddressOperationCompleted(ByVal arg As Object)
            ' No handler means nothing is raised and the results are dropped.
            If (Not (Me.SearchForThoroughfareAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SearchForThoroughfareAddressCompleted(Me, New SearchForThoroughfareAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a second postcode, HomePostCode, in fifth position after Postcode; the reply uses
        ''' the same record type as the other single-record calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.simply-postcode-lookup.com/SearchForPostZonData", RequestNamespace:="http://www.simply-postcode-lookup.com/", ResponseNamespace:="http://www.simply-postcode-lookup.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchForPostZonData(ByVal DataKey As String, ByVal Username As String, ByVal SearchType As String, ByVal Postcode As String, ByVal HomePostCode As String) As PL_AddressRecord
            ' Five parameters in remote order; swapping Postcode and HomePostCode would still
            ' compile but send them the wrong way round.
            Dim results() As Object = Me.Invoke("SearchForPostZonData", New Object() {DataKey, Username, SearchType, Postcode, HomePostCode})
            Return CType(results(0),PL_AddressRecord)
        End Function
        
        Public Overloads Sub SearchForPostZonDataAsync(ByVal DataKey As String, ByVal Username As String, ByVal SearchType As String, ByVal Postcode As String, ByVal HomePostCode As String)
            Me.SearchForPostZonDataAsync(DataKey, Username, SearchType, Postcode, HomePostCode, Nothing)
        End Sub
        
        Public Overloads Sub SearchForPostZonDataAsync(ByVal DataKey As String, ByVal Username As String, ByVal SearchType As String, ByVal Postcode As String, ByVal HomePostCode As String, ByVal userState As Object)
            If (Me.SearchForPostZonDataOperationCompleted Is Nothing) Then
                ' Callback bound on first asynchronous use and kept for later calls.
                Me.SearchForPostZonDataOperationCompleted = AddressOf Me.OnSearchForPostZonDataOperationCompleted
            End If
            ' The result is delivered later through SearchForPostZonDataCompleted.
            Me.InvokeAsync("SearchForPostZonData", New Object() {DataKey, Username, SearchType, Postcode, HomePostCode}, Me.SearchForPostZonDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnSearchForPostZonDataOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached.
            If (Not (Me.SearchForPostZonDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SearchForPostZonDataCompleted(Me, New SearchForPostZonDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels pending asynchronous calls started with this same userState object; handlers
        ''' then get Cancelled = True, and reading Result throws.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether the endpoint counts as local, which drives the automatic
        ''' default-credentials rule in the constructor and the Url setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the String.Empty instance itself, counts as not local without parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Any other string must be an absolute URI, because the Uri constructor throws on
            ' relative or malformed text, and that exception then escapes from the constructor or
            ' the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Search criteria sent as the SearchPrima argument of SearchForAddress; all seven values are
    ''' strings, and any left Nothing is omitted from the serialized request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.simply-postcode-lookup.com/")>  _
    Public Class PL_SearchPrimaRecord
        
        Private organistaionField As String
        
        Private buildingOrNumberField As String
        
        Private streetField As String
        
        Private townOrVillageField As String
        
        Private countyField As String
        
        Private pOBoxField As String
        
        Private postcodeField As String
        
        ''' <summary>
        ''' The XML element name follows the property name as spelled, so renaming this property
        ''' would change what the service receives.
        ''' </summary>
        Public Property Organistaion() As String
            Get
                Return Me.organistaionField
            End Get
            Set
                Me.organistaionField = value
            End Set
        End Property
        
        Public Property BuildingOrNumber() As String
            Get
                Return Me.buildingOrNumberField
            End Get
            Set
                Me.buildingOrNumberField = value
            End Set
        End Property
        
        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set
                Me.streetField = value
            End Set
        End Property
        
        Public Property TownOrVillage() As String
            Get
                Return Me.townOrVillageField
            End Get
            Set
                Me.townOrVillageField = value
            End Set
        End Property
        
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property
        
        Public Property POBox() As String
            Get
                Return Me.pOBoxField
            End Get
            Set
                Me.pOBoxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Postcode is one criterion among the others; nothing here requires any field to be
        ''' filled.
        ''' </summary>
        Public Property Postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One address as returned by the single-record operations; it carries its own success flag and
    ''' error text next to the address, location and administrative data fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.simply-postcode-lookup.com/")>  _
    Public Class PL_AddressRecord
        
        ''' <summary>
        ''' Holds the service's own success indicator, separate from SOAP faults, which come back as
        ''' exceptions from Invoke instead.
        ''' </summary>
        Private addressRecordGotWithoutErrorField As Boolean
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Typed as Object, unlike the String fields of the same name in
        ''' PL_AddressesDataReturnedRecord, so the deserialized value may not be a String and needs
        ''' checking before a cast.
        ''' </summary>
        Private creditsStatusTextField As Object
        
        Private buyMoreCreditsURLField As Object
        
        Private companyNameField As String
        
        Private line1Field As String
        
        Private line2Field As String
        
        Private line3Field As String
        
        Private townField As String
        
        Private countyStateField As String
        
        Private postZipCodeField As String
        
        Private countryField As String
        
        Private deliveryPointSuffixField As String
        
        Private noHouseHoldsField As String
        
        Private smallOrgField As String
        
        Private mailSortField As String
        
        Private spareField As String
        
        Private uDPRNField As String
        
        Private uniqueField As String
        
        ''' <summary>
        ''' Coordinates and grid values are kept as text exactly as received, so any arithmetic
        ''' needs explicit parsing and handling of Nothing or empty values.
        ''' </summary>
        Private longitude_WGS84Field As String
        
        Private latitude_WGS84Field As String
        
        Private uK_os_referenceField As String
        
        Private uK_OS_grid_eastField As String
        
        Private uK_OS_grid_northField As String
        
        Private uK_NHS_codeField As String
        
        Private uK_NHS_regionField As String
        
        Private uK_countryField As String
        
        ''' <summary>
        ''' Kept as a string; no date parsing happens on deserialization.
        ''' </summary>
        Private uK_IntroductionDateField As String
        
        Private uK_countyField As String
        
        Private uK_districtField As String
        
        Private uK_wardField As String
        
        Private uK_wardstatusField As String
        
        Private uK_gridstatusField As String
        
        ''' <summary>
        ''' Filled from the reply like every other field; as a string, any numeric use needs
        ''' parsing.
        ''' </summary>
        Private geoDistanceToHomePostcodeField As String
        
        ''' <summary>
        ''' Read this flag before trusting the address fields, since a reply can arrive without a
        ''' fault yet still report a failure here.
        ''' </summary>
        Public Property AddressRecordGotWithoutError() As Boolean
            Get
                Return Me.addressRecordGotWithoutErrorField
            End Get
            Set
                Me.addressRecordGotWithoutErrorField = value
            End Set
        End Property
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property CreditsStatusText() As Object
            Get
                Return Me.creditsStatusTextField
            End Get
            Set
                Me.creditsStatusTextField = value
            End Set
        End Property
        
        Public Property BuyMoreCreditsURL() As Object
            Get
                Return Me.buyMoreCreditsURLField
            End Get
            Set
                Me.buyMoreCreditsURLField = value
            End Set
        End Property
        
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address lines are kept separate, with Town, CountyState and PostZipCode in their own
        ''' fields, so joining them for display is left to the caller.
        ''' </summary>
        Public Property Line1() As String
            Get
                Return Me.line1Field
            End Get
            Set
                Me.line1Field = value
            End Set
        End Property
        
        Public Property Line2() As String
            Get
                Return Me.line2Field
            End Get
            Set
                Me.line2Field = value
            End Set
        End Property
        
        Public Property Line3() As String
            Get
                Return Me.line3Field
            End Get
            Set
                Me.line3Field = value
            End Set
        End Property
        
        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set
                Me.townField = value
            End Set
        End Property
        
        Public Property CountyState() As String
            Get
                Return Me.countyStateField
            End Get
            Set
                Me.countyStateField = value
            End Set
        End Property
        
        Public Property PostZipCode() As String
            Get
                Return Me.postZipCodeField
            End Get
            Set
                Me.postZipCodeField = value
            End Set
        End Property
        
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        Public Property DeliveryPointSuffix() As String
            Get
                Return Me.deliveryPointSuffixField
            End Get
            Set
                Me.deliveryPointSuffixField = value
            End Set
        End Property
        
        Public Property NoHouseHolds() As String
            Get
                Return Me.noHouseHoldsField
            End Get
            Set
                Me.noHouseHoldsField = value
            End Set
        End Property
        
        Public Property SmallOrg() As String
            Get
                Return Me.smallOrgField
            End Get
            Set
                Me.smallOrgField = value
            End Set
        End Property
        
        Public Property MailSort() As String
            Get
                Return Me.mailSortField
            End Get
            Set
                Me.mailSortField = value
            End Set
        End Property
        
        Public Property Spare() As String
            Get
                Return Me.spareField
            End Get
            Set
                Me.spareField = value
            End Set
        End Property
        
        Public Property UDPRN() As String
            Get
                Return Me.uDPRNField
            End Get
            Set
                Me.uDPRNField = value
            End Set
        End Property
        
        Public Property Unique() As String
            Get
                Return Me.uniqueField
            End Get
            Set
                Me.uniqueField = value
            End Set
        End Property
        
        Public Property longitude_WGS84() As String
            Get
                Return Me.longitude_WGS84Field
            End Get
            Set
                Me.longitude_WGS84Field = value
            End Set
        End Property
        
        Public Property latitude_WGS84() As String
            Get
                Return Me.latitude_WGS84Field
            End Get
            Set
                Me.latitude_WGS84Field = value
            End Set
        End Property
        
        Public Property UK_os_reference() As String
            Get
                Return Me.uK_os_referenceField
            End Get
            Set
                Me.uK_os_referenceField = value
            End Set
        End Property
        
        Public Property UK_OS_grid_east() As String
            Get
                Return Me.uK_OS_grid_eastField
            End Get
            Set
                Me.uK_OS_grid_eastField = value
            End Set
        End Property
        
        Public Property UK_OS_grid_north() As String
            Get
                Return Me.uK_OS_grid_northField
            End Get
            Set
                Me.uK_OS_grid_northField = value
            End Set
        End Property
        
        Public Property UK_NHS_code() As String
            Get
                Return Me.uK_NHS_codeField
            End Get
            Set
                Me.uK_NHS_codeField = value
            End Set
        End Property
        
        Public Property UK_NHS_region() As String
            Get
                Return Me.uK_NHS_regionField
            End Get
            Set
                Me.uK_NHS_regionField = value
            End Set
        End Property
        
        Public Property UK_country() As String
            Get
                Return Me.uK_countryField
            End Get
            Set
                Me.uK_countryField = value
            End Set
        End Property
        
        Public Property UK_IntroductionDate() As String
            Get
                Return Me.uK_IntroductionDateField
            End Get
            Set
                Me.uK_IntroductionDateField = value
            End Set
        End Property
        
        Public Property UK_county() As String
            Get
                Return Me.uK_countyField
            End Get
            Set
                Me.uK_countyField = value
            End Set
        End Property
        
        Public Property UK_district() As String
            Get
                Return Me.uK_districtField
            End Get
            Set
                Me.uK_districtField = value
            End Set
        End Property
        
        Public Property UK_ward() As String
            Get
                Return Me.uK_wardField
            End Get
            Set
                Me.uK_wardField = value
            End Set
        End Property
        
        Public Property UK_wardstatus() As String
            Get
                Return Me.uK_wardstatusField
            End Get
            Set
                Me.uK_wardstatusField = value
            End Set
        End Property
        
        Public Property UK_gridstatus() As String
            Get
                Return Me.uK_gridstatusField
            End Get
            Set
                Me.uK_gridstatusField = value
            End Set
        End Property
        
        Public Property GeoDistanceToHomePostcode() As String
            Get
                Return Me.geoDistanceToHomePostcodeField
            End Get
            Set
                Me.geoDistanceToHomePostcodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One entry of a search result list, pairing an ID string with an Address string exactly as
    ''' received.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.simply-postcode-lookup.com/")>  _
    Public Class AddressLinesClass
        
        Private idField As String
        
        Private addressField As String
        
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result of SearchForAddress: a list of matched lines plus a success flag, error text and
    ''' credit information.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.simply-postcode-lookup.com/")>  _
    Public Class PL_AddressesDataReturnedRecord
        
        ''' <summary>
        ''' An array of entries; when the reply has no Lines element it stays Nothing, not an empty
        ''' array, so check for Nothing before reading Length.
        ''' </summary>
        Private linesField() As AddressLinesClass
        
        ''' <summary>
        ''' Comes from the reply as its own value; nothing in this class keeps it equal to
        ''' Lines.Length, so loops should be bounded by the array itself.
        ''' </summary>
        Private lineCountField As Long
        
        ''' <summary>
        ''' Service-level success flag; a reply with False still deserializes normally and carries
        ''' ErrorMessage instead of raising a fault.
        ''' </summary>
        Private searchPerformedWithoutErrorField As Boolean
        
        Private errorMessageField As String
        
        Private buyMoreCreditsURLField As String
        
        Private creditsStatusTextField As String
        
        ''' <summary>
        ''' Long value read as received; no check keeps it non-negative.
        ''' </summary>
        Private creditsLeftField As Long
        
        Public Property Lines() As AddressLinesClass()
            Get
                Return Me.linesField
            End Get
            Set
                Me.linesField = value
            End Set
        End Property
        
        Public Property LineCount() As Long
            Get
                Return Me.lineCountField
            End Get
            Set
                Me.lineCountField = value
            End Set
        End Property
        
        Public Property SearchPerformedWithoutError() As Boolean
            Get
                Return Me.searchPerformedWithoutErrorField
            End Get
            Set
                Me.searchPerformedWithoutErrorField = value
            End Set
        End Property
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property BuyMoreCreditsURL() As String
            Get
                Return Me.buyMoreCreditsURLField
            End Get
            Set
                Me.buyMoreCreditsURLField = value
            End Set
        End Property
        
        Public Property CreditsStatusText() As String
            Get
                Return Me.creditsStatusTextField
            End Get
            Set
                Me.creditsStatusTextField = value
            End Set
        End Property
        
        Public Property CreditsLeft() As Long
            Get
                Return Me.creditsLeftField
            End Get
            Set
                Me.creditsLeftField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Typed completion arguments for SearchForAddressAsync, keeping the raw result array until a
    ''' handler asks for Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SearchForAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array from InvokeCompletedEventArgs; for a failed or cancelled call it may hold no
        ''' usable entry, which is why Result checks state first.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only this assembly builds these arguments, from the client's completion
        ''' callback.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PL_AddressesDataReturnedRecord
            Get
                ' Throws a TargetInvocationException that wraps Error when the call failed, or an
                ' InvalidOperationException when it was cancelled, before results is ever indexed.
                Me.RaiseExceptionIfNecessary
                ' Reached only after a successful call; index 0 holds the return value, which may
                ' still be Nothing.
                Return CType(Me.results(0),PL_AddressesDataReturnedRecord)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed completion arguments for GetAddressRecordAsync, built the same way as those for the
    ''' search.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAddressRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result array as received; read only through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Error, cancel flag and user state go to the base class; only the results array is kept
        ''' here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PL_AddressRecord
            Get
                ' Rethrows a failure or cancellation, so reading Result in a handler needs the
                ' same error handling as the blocking GetAddressRecord.
                Me.RaiseExceptionIfNecessary
                ' Cast to the single-record type; a missing result comes back as Nothing.
                Return CType(Me.results(0),PL_AddressRecord)
            End Get
        End Property
    End Class
    
End Namespace
