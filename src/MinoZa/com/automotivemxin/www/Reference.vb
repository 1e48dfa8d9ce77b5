' Client proxy and XML data classes for a SOAP web service with three operations. MXINLite derives
' from SoapHttpClientProtocol. Each operation has a blocking method that calls Invoke and casts
' the first result. Each also has a pair of Async overloads that send completion through a
' callback, created on first use, into a public event. The endpoint URL comes from application
' settings at construction, and a flag records whether default credentials were chosen by the
' caller or by the localhost check. The other classes are property bags that XmlSerializer maps to
' and from elements in the service namespace, with lists carried beside separate count fields.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.automotivemxin.www
    
    ''' <summary>
    ''' Every SOAP method attribute below reuses this binding namespace for its request and response
    ''' elements. XmlInclude tells the serializer about EnumStore, so instances of it can be written
    ''' and read where a less derived type is declared. DebuggerStepThrough, here and on the data
    ''' classes, makes the debugger step over their members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MXINLiteSoap", [Namespace]:="http://www.automotivemxin.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EnumStore))>  _
    Public Class MXINLite
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' There is one completion callback per operation. It is created on the first async call of
        ''' that operation and reused by every later one.
        ''' </summary>
        Private GetVehicleDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetClientParametersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ApprovedProgramCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is True once the caller has assigned UseDefaultCredentials, or when the constructor
        ''' found a non-local URL. While it is False, the Url setter may turn default credentials
        ''' off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' A localhost URL on port 1024 or above turns default credentials on but records them as
        ''' not explicit, so a later move to a non-local URL can turn them off again. Any other URL
        ''' marks the setting as explicit and leaves the credentials at the base class default.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The assignment goes through the shadowed Url property below, so its credential check
            ' also runs during construction.
            Me.Url = My.MySettings.Default.MinoZa_com_automotivemxin_www_MXINLite
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base property instead of overriding it. The credential logic runs only
        ''' when the proxy is used through an MXINLite reference; code holding it as
        ''' SoapHttpClientProtocol sets the base Url directly and skips the check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: the current URL is localhost on port 8080, the caller never set
                ' credentials, and the new URL names another host, so default credentials are
                ' switched off. If the caller had set them, or the new URL is also local, they
                ' stay as they are.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The assignment must come after the check, because the check reads the old URL
                ' from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning through this shadow marks the choice as explicit. After that, the Url setter
        ''' no longer changes default credentials.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' The flag is set even when the value is unchanged, so any assignment counts as
                ' the caller's choice.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event is raised only by its matching On...OperationCompleted callback, after an
        ''' async call of that operation ends. The same event serves success, failure and
        ''' cancellation.
        ''' </summary>
        Public Event GetVehicleDataCompleted As GetVehicleDataCompletedEventHandler
        
        Public Event GetClientParametersCompleted As GetClientParametersCompletedEventHandler
        
        Public Event ApprovedProgramCheckCompleted As ApprovedProgramCheckCompletedEventHandler
        
        ''' <summary>
        ''' Literal, wrapped document style: the request is one element named after the operation,
        ''' with a child element named after the parameter. Renaming VehicleRegInput therefore
        ''' changes the XML that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.automotivemxin.com/GetVehicleData", RequestNamespace:="http://www.automotivemxin.com/", ResponseNamespace:="http://www.automotivemxin.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVehicleData(ByVal VehicleRegInput As VehicleDataInput) As VehicleDataOutput
            ' Invoke uses this name string to find this method's SOAP attribute, so the string
            ' must stay equal to the method name. Element 0 of the returned array holds the return
            ' value, and a SOAP fault surfaces as a SoapException.
            Dim results() As Object = Me.Invoke("GetVehicleData", New Object() {VehicleRegInput})
            ' CType throws InvalidCastException if the response was read as some other type.
            Return CType(results(0),VehicleDataOutput)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState. To tell concurrent calls apart or to cancel
        ''' one, use the overload that takes a state object.
        ''' </summary>
        Public Overloads Sub GetVehicleDataAsync(ByVal VehicleRegInput As VehicleDataInput)
            Me.GetVehicleDataAsync(VehicleRegInput, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back in the completed event's arguments and is the key CancelAsync uses
        ''' to find this call.
        ''' </summary>
        Public Overloads Sub GetVehicleDataAsync(ByVal VehicleRegInput As VehicleDataInput, ByVal userState As Object)
            ' The delegate is created only once per proxy, so repeated calls do not allocate a new
            ' one.
            If (Me.GetVehicleDataOperationCompleted Is Nothing) Then
                Me.GetVehicleDataOperationCompleted = AddressOf Me.OnGetVehicleDataOperationCompleted
            End If
            ' This returns at once. The result, error or cancellation arrives only through
            ' GetVehicleDataCompleted, so subscribe before calling.
            Me.InvokeAsync("GetVehicleData", New Object() {VehicleRegInput}, Me.GetVehicleDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the request finishes, passing its
        ''' InvokeCompletedEventArgs as a plain Object.
        ''' </summary>
        Private Sub OnGetVehicleDataOperationCompleted(ByVal arg As Object)
            ' GetVehicleDataCompletedEvent is the hidden delegate field that VB declares for the
            ' event. When nobody has subscribed, nothing is raised, and even an error from the
            ' call goes unreported.
            If (Not (Me.GetVehicleDataCompletedEvent) Is Nothing) Then
                ' The cast is needed because SendOrPostCallback delivers its argument as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation-specific args receive Results, Error, Cancelled and the caller's
                ' state unchanged from the base class arguments.
                RaiseEvent GetVehicleDataCompleted(Me, New GetVehicleDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The wire parameter element is named inputBlock after the parameter, in the same wrapped
        ''' literal style as GetVehicleData.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.automotivemxin.com/GetClientParameters", RequestNamespace:="http://www.automotivemxin.com/", ResponseNamespace:="http://www.automotivemxin.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClientParameters(ByVal inputBlock As MXINAuthentication) As ApprovedProgramCheckOutput
            ' The name string must match the method name, as with GetVehicleData.
            Dim results() As Object = Me.Invoke("GetClientParameters", New Object() {inputBlock})
            ' The first result is cast to ApprovedProgramCheckOutput, the return type this method
            ' declares; a mismatch throws InvalidCastException.
            Return CType(results(0),ApprovedProgramCheckOutput)
        End Function
        
        Public Overloads Sub GetClientParametersAsync(ByVal inputBlock As MXINAuthentication)
            Me.GetClientParametersAsync(inputBlock, Nothing)
        End Sub
        
        ''' <summary>
        ''' This works as GetVehicleDataAsync does, with its own callback field and completion
        ''' event.
        ''' </summary>
        Public Overloads Sub GetClientParametersAsync(ByVal inputBlock As MXINAuthentication, ByVal userState As Object)
            If (Me.GetClientParametersOperationCompleted Is Nothing) Then
                Me.GetClientParametersOperationCompleted = AddressOf Me.OnGetClientParametersOperationCompleted
            End If
            ' Completion goes through GetClientParametersOperationCompleted, so a handler on
            ' GetVehicleDataCompleted never sees this call.
            Me.InvokeAsync("GetClientParameters", New Object() {inputBlock}, Me.GetClientParametersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClientParametersOperationCompleted(ByVal arg As Object)
            ' As with the other operations, the event is raised only when a handler is attached.
            If (Not (Me.GetClientParametersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetClientParametersCompleted(Me, New GetClientParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation also sends a child element named inputBlock, but of type
        ''' ApprovedProgramCheckInput.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.automotivemxin.com/ApprovedProgramCheck", RequestNamespace:="http://www.automotivemxin.com/", ResponseNamespace:="http://www.automotivemxin.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ApprovedProgramCheck(ByVal inputBlock As ApprovedProgramCheckInput) As VehicleDataOutput
            ' The string must match the method name for Invoke to find the SOAP attribute.
            Dim results() As Object = Me.Invoke("ApprovedProgramCheck", New Object() {inputBlock})
            ' The first result is cast to VehicleDataOutput, the return type this method declares.
            Return CType(results(0),VehicleDataOutput)
        End Function
        
        Public Overloads Sub ApprovedProgramCheckAsync(ByVal inputBlock As ApprovedProgramCheckInput)
            Me.ApprovedProgramCheckAsync(inputBlock, Nothing)
        End Sub
        
        ''' <summary>
        ''' This follows the same lazy callback and InvokeAsync pattern as the other two operations.
        ''' </summary>
        Public Overloads Sub ApprovedProgramCheckAsync(ByVal inputBlock As ApprovedProgramCheckInput, ByVal userState As Object)
            If (Me.ApprovedProgramCheckOperationCompleted Is Nothing) Then
                Me.ApprovedProgramCheckOperationCompleted = AddressOf Me.OnApprovedProgramCheckOperationCompleted
            End If
            Me.InvokeAsync("ApprovedProgramCheck", New Object() {inputBlock}, Me.ApprovedProgramCheckOperationCompleted, userState)
        End Sub
        
        Private Sub OnApprovedProgramCheckOperationCompleted(ByVal arg As Object)
            ' Nothing is raised if no handler is subscribed to ApprovedProgramCheckCompleted.
            If (Not (Me.ApprovedProgramCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ApprovedProgramCheckCompleted(Me, New ApprovedProgramCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This forwards to the base class, which looks up the pending call by the same userState
        ''' object that was passed to an Async overload.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False here, before the Uri constructor, which would throw on a null
            ' argument.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes this constructor throw UriFormatException, which
            ' reaches whoever called the proxy constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Request body for GetVehicleData, which also carries the members inherited from MXINBase.
    ''' Apart from Documents and PersistedData, every option is a Boolean. XmlSerializer writes each
    ''' of them on every request, False included, except MotVedStatus, which has a Specified
    ''' companion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class VehicleDataInput
        Inherits MXINBase
        
        Private previousSearchRecordsField As Boolean
        
        Private highRiskRecordsField As Boolean
        
        Private stolenVehicleRecordsField As Boolean
        
        Private conditionRecordsField As Boolean
        
        Private plateChangesField As Boolean
        
        Private financeRecordsField As Boolean
        
        Private colourChangesField As Boolean
        
        Private keeperChangesField As Boolean
        
        Private performanceAndConsumptionDataField As Boolean
        
        Private engineAndTechnicalDataField As Boolean
        
        Private weightAndDimensionsDataField As Boolean
        
        ''' <summary>
        ''' Documents is the only string option; when left as Nothing it is left out of the XML
        ''' rather than sent empty.
        ''' </summary>
        Private documentsField As String
        
        Private inlineDocumentsField As Boolean
        
        Private tVIField As Boolean
        
        Private capCodeMultiMatchField As Boolean
        
        Private kCodesField As Boolean
        
        Private boschCodesField As Boolean
        
        Private engineCodesField As Boolean
        
        Private glassShortCodeField As Boolean
        
        ''' <summary>
        ''' PersistedData is nested; when it is Nothing, its element is left out entirely.
        ''' </summary>
        Private persistedDataField As PersistedData
        
        ''' <summary>
        ''' XmlSerializer writes this value only when motVedStatusFieldSpecified is True, so setting
        ''' MotVedStatus alone leaves it out of the request.
        ''' </summary>
        Private motVedStatusField As Boolean
        
        Private motVedStatusFieldSpecified As Boolean
        
        Public Property PreviousSearchRecords() As Boolean
            Get
                Return Me.previousSearchRecordsField
            End Get
            Set
                Me.previousSearchRecordsField = value
            End Set
        End Property
        
        Public Property HighRiskRecords() As Boolean
            Get
                Return Me.highRiskRecordsField
            End Get
            Set
                Me.highRiskRecordsField = value
            End Set
        End Property
        
        Public Property StolenVehicleRecords() As Boolean
            Get
                Return Me.stolenVehicleRecordsField
            End Get
            Set
                Me.stolenVehicleRecordsField = value
            End Set
        End Property
        
        Public Property ConditionRecords() As Boolean
            Get
                Return Me.conditionRecordsField
            End Get
            Set
                Me.conditionRecordsField = value
            End Set
        End Property
        
        Public Property PlateChanges() As Boolean
            Get
                Return Me.plateChangesField
            End Get
            Set
                Me.plateChangesField = value
            End Set
        End Property
        
        Public Property FinanceRecords() As Boolean
            Get
                Return Me.financeRecordsField
            End Get
            Set
                Me.financeRecordsField = value
            End Set
        End Property
        
        Public Property ColourChanges() As Boolean
            Get
                Return Me.colourChangesField
            End Get
            Set
                Me.colourChangesField = value
            End Set
        End Property
        
        Public Property KeeperChanges() As Boolean
            Get
                Return Me.keeperChangesField
            End Get
            Set
                Me.keeperChangesField = value
            End Set
        End Property
        
        Public Property PerformanceAndConsumptionData() As Boolean
            Get
                Return Me.performanceAndConsumptionDataField
            End Get
            Set
                Me.performanceAndConsumptionDataField = value
            End Set
        End Property
        
        Public Property EngineAndTechnicalData() As Boolean
            Get
                Return Me.engineAndTechnicalDataField
            End Get
            Set
                Me.engineAndTechnicalDataField = value
            End Set
        End Property
        
        Public Property WeightAndDimensionsData() As Boolean
            Get
                Return Me.weightAndDimensionsDataField
            End Get
            Set
                Me.weightAndDimensionsDataField = value
            End Set
        End Property
        
        Public Property Documents() As String
            Get
                Return Me.documentsField
            End Get
            Set
                Me.documentsField = value
            End Set
        End Property
        
        Public Property InlineDocuments() As Boolean
            Get
                Return Me.inlineDocumentsField
            End Get
            Set
                Me.inlineDocumentsField = value
            End Set
        End Property
        
        Public Property TVI() As Boolean
            Get
                Return Me.tVIField
            End Get
            Set
                Me.tVIField = value
            End Set
        End Property
        
        Public Property CapCodeMultiMatch() As Boolean
            Get
                Return Me.capCodeMultiMatchField
            End Get
            Set
                Me.capCodeMultiMatchField = value
            End Set
        End Property
        
        Public Property KCodes() As Boolean
            Get
                Return Me.kCodesField
            End Get
            Set
                Me.kCodesField = value
            End Set
        End Property
        
        Public Property BoschCodes() As Boolean
            Get
                Return Me.boschCodesField
            End Get
            Set
                Me.boschCodesField = value
            End Set
        End Property
        
        Public Property EngineCodes() As Boolean
            Get
                Return Me.engineCodesField
            End Get
            Set
                Me.engineCodesField = value
            End Set
        End Property
        
        Public Property GlassShortCode() As Boolean
            Get
                Return Me.glassShortCodeField
            End Get
            Set
                Me.glassShortCodeField = value
            End Set
        End Property
        
        Public Property PersistedData() As PersistedData
            Get
                Return Me.persistedDataField
            End Get
            Set
                Me.persistedDataField = value
            End Set
        End Property
        
        Public Property MotVedStatus() As Boolean
            Get
                Return Me.motVedStatusField
            End Get
            Set
                Me.motVedStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. Its name must stay MotVedStatus plus
        ''' Specified for the serializer to pair the two properties.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MotVedStatusSpecified() As Boolean
            Get
                Return Me.motVedStatusFieldSpecified
            End Get
            Set
                Me.motVedStatusFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A list of name and value string pairs with a count sent beside it. Nothing here keeps
    ''' PersistedDataItemsCount equal to the array length, so whoever fills one must set the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class PersistedData
        
        Private persistedDataItemsField() As PersistedDataElement
        
        Private persistedDataItemsCountField As Integer
        
        ''' <summary>
        ''' With no XmlElement attribute, the array is written as one PersistedDataItems element
        ''' holding one PersistedDataElement child per item.
        ''' </summary>
        Public Property PersistedDataItems() As PersistedDataElement()
            Get
                Return Me.persistedDataItemsField
            End Get
            Set
                Me.persistedDataItemsField = value
            End Set
        End Property
        
        Public Property PersistedDataItemsCount() As Integer
            Get
                Return Me.persistedDataItemsCountField
            End Get
            Set
                Me.persistedDataItemsCountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One name and value pair, both plain strings. No format, emptiness or uniqueness rule is
    ''' applied here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class PersistedDataElement
        
        Private nameField As String
        
        Private valueField As String
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One address with three Boolean options. The options are always serialized, while a Nothing
    ''' address is left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class EmailAddress
        
        Private emailAddress1Field As String
        
        Private opt1Field As Boolean
        
        Private opt2Field As Boolean
        
        Private opt3Field As Boolean
        
        ''' <summary>
        ''' The property has a different name in code because a VB member cannot share its class's
        ''' name. The attribute keeps the XML element named EmailAddress.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("EmailAddress")>  _
        Public Property EmailAddress1() As String
            Get
                Return Me.emailAddress1Field
            End Get
            Set
                Me.emailAddress1Field = value
            End Set
        End Property
        
        Public Property Opt1() As Boolean
            Get
                Return Me.opt1Field
            End Get
            Set
                Me.opt1Field = value
            End Set
        End Property
        
        Public Property Opt2() As Boolean
            Get
                Return Me.opt2Field
            End Get
            Set
                Me.opt2Field = value
            End Set
        End Property
        
        Public Property Opt3() As Boolean
            Get
                Return Me.opt3Field
            End Get
            Set
                Me.opt3Field = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class EmailAddressList
        
        ''' <summary>
        ''' This is a wrapped array: one MessageList element holding EmailAddress children, each
        ''' child named after the item type.
        ''' </summary>
        Private messageListField() As EmailAddress
        
        ''' <summary>
        ''' The count travels separately from MessageList and is never derived from it here.
        ''' </summary>
        Private emailAddressCountField As Integer
        
        Public Property MessageList() As EmailAddress()
            Get
                Return Me.messageListField
            End Get
            Set
                Me.messageListField = value
            End Set
        End Property
        
        Public Property EmailAddressCount() As Integer
            Get
                Return Me.emailAddressCountField
            End Get
            Set
                Me.emailAddressCountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ApprovedProgramCode is plain text, also found on ApprovedProgram. Nothing here links a
    ''' certificate to a program beyond equal strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class TradeCert
        
        Private approvedProgramCodeField As String
        
        Private tradeCertCodeField As String
        
        Private tradeCertDescField As String
        
        Public Property ApprovedProgramCode() As String
            Get
                Return Me.approvedProgramCodeField
            End Get
            Set
                Me.approvedProgramCodeField = value
            End Set
        End Property
        
        Public Property TradeCertCode() As String
            Get
                Return Me.tradeCertCodeField
            End Get
            Set
                Me.tradeCertCodeField = value
            End Set
        End Property
        
        Public Property TradeCertDesc() As String
            Get
                Return Me.tradeCertDescField
            End Get
            Set
                Me.tradeCertDescField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class TradeCertList
        
        ''' <summary>
        ''' This is written as a TradeCerts element wrapping one TradeCert child per item.
        ''' </summary>
        Private tradeCertsField() As TradeCert
        
        ''' <summary>
        ''' The count is set independently of TradeCerts, so a nonzero count does not prove the
        ''' array is present.
        ''' </summary>
        Private tradeCertCountField As Integer
        
        Public Property TradeCerts() As TradeCert()
            Get
                Return Me.tradeCertsField
            End Get
            Set
                Me.tradeCertsField = value
            End Set
        End Property
        
        Public Property TradeCertCount() As Integer
            Get
                Return Me.tradeCertCountField
            End Get
            Set
                Me.tradeCertCountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The indemnity defaults are integers, while IndemnityLevels and IndemnityTerms are single
    ''' strings. Nothing here parses those strings or checks that the defaults appear in them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class ApprovedProgram
        
        Private approvedProgramCodeField As String
        
        Private approvedProgramDescField As String
        
        ''' <summary>
        ''' The three Mandatory flags are stored only; this class does not enforce them on any other
        ''' object.
        ''' </summary>
        Private mandatoryVINField As Boolean
        
        Private mandatoryMileageField As Boolean
        
        Private mandatoryTradeCertField As Boolean
        
        Private defaultIndemnityLevelField As Integer
        
        Private defaultIndemnityTermField As Integer
        
        Private indemnityLevelsField As String
        
        Private indemnityTermsField As String
        
        Private vMCMembershipNoField As String
        
        Public Property ApprovedProgramCode() As String
            Get
                Return Me.approvedProgramCodeField
            End Get
            Set
                Me.approvedProgramCodeField = value
            End Set
        End Property
        
        Public Property ApprovedProgramDesc() As String
            Get
                Return Me.approvedProgramDescField
            End Get
            Set
                Me.approvedProgramDescField = value
            End Set
        End Property
        
        Public Property MandatoryVIN() As Boolean
            Get
                Return Me.mandatoryVINField
            End Get
            Set
                Me.mandatoryVINField = value
            End Set
        End Property
        
        Public Property MandatoryMileage() As Boolean
            Get
                Return Me.mandatoryMileageField
            End Get
            Set
                Me.mandatoryMileageField = value
            End Set
        End Property
        
        Public Property MandatoryTradeCert() As Boolean
            Get
                Return Me.mandatoryTradeCertField
            End Get
            Set
                Me.mandatoryTradeCertField = value
            End Set
        End Property
        
        Public Property DefaultIndemnityLevel() As Integer
            Get
                Return Me.defaultIndemnityLevelField
            End Get
            Set
                Me.defaultIndemnityLevelField = value
            End Set
        End Property
        
        Public Property DefaultIndemnityTerm() As Integer
            Get
                Return Me.defaultIndemnityTermField
            End Get
            Set
                Me.defaultIndemnityTermField = value
            End Set
        End Property
        
        Public Property IndemnityLevels() As String
            Get
                Return Me.indemnityLevelsField
            End Get
            Set
                Me.indemnityLevelsField = value
            End Set
        End Property
        
        Public Property IndemnityTerms() As String
            Get
                Return Me.indemnityTermsField
            End Get
            Set
                Me.indemnityTermsField = value
            End Set
        End Property
        
        Public Property VMCMembershipNo() As String
            Get
                Return Me.vMCMembershipNoField
            End Get
            Set
                Me.vMCMembershipNoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class ApprovedProgramList
        
        ''' <summary>
        ''' ProgramList is a wrapped array of ApprovedProgram children, paired with a separate
        ''' ProgramCount.
        ''' </summary>
        Private programListField() As ApprovedProgram
        
        Private programCountField As Integer
        
        Public Property ProgramList() As ApprovedProgram()
            Get
                Return Me.programListField
            End Get
            Set
                Me.programListField = value
            End Set
        End Property
        
        Public Property ProgramCount() As Integer
            Get
                Return Me.programCountField
            End Get
            Set
                Me.programCountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups three independent lists. Any of them stays Nothing when its element is missing from
    ''' the XML being read, so check each before use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class ApprovedProgramCheckOutput
        
        Private approvedProgramDetailsField As ApprovedProgramList
        
        Private tradeCertDetailsField As TradeCertList
        
        Private emailAddressDetailsField As EmailAddressList
        
        Public Property ApprovedProgramDetails() As ApprovedProgramList
            Get
                Return Me.approvedProgramDetailsField
            End Get
            Set
                Me.approvedProgramDetailsField = value
            End Set
        End Property
        
        Public Property TradeCertDetails() As TradeCertList
            Get
                Return Me.tradeCertDetailsField
            End Get
            Set
                Me.tradeCertDetailsField = value
            End Set
        End Property
        
        Public Property EmailAddressDetails() As EmailAddressList
            Get
                Return Me.emailAddressDetailsField
            End Get
            Set
                Me.emailAddressDetailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The values are stored as text exactly as they are read. TaxDue and MotDue are not parsed
    ''' into dates here. The Boolean MotVedStatus on VehicleDataInput shares this name but does not
    ''' use this class in the code shown here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class MotVedStatus
        
        Private taxDueField As String
        
        Private motDueField As String
        
        Private vehicleStatusField As String
        
        Private messageField As String
        
        Public Property TaxDue() As String
            Get
                Return Me.taxDueField
            End Get
            Set
                Me.taxDueField = value
            End Set
        End Property
        
        Public Property MotDue() As String
            Get
                Return Me.motDueField
            End Get
            Set
                Me.motDueField = value
            End Set
        End Property
        
        Public Property VehicleStatus() As String
            Get
                Return Me.vehicleStatusField
            End Get
            Set
                Me.vehicleStatusField = value
            End Set
        End Property
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One dated valuation with three amounts, all held as strings. Any arithmetic needs parsing by
    ''' the caller, which can fail on empty or non-numeric text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class BlackBookPlusValuation
        
        Private dateField As String
        
        Private cleanField As String
        
        Private averageField As String
        
        Private belowField As String
        
        Private editorialField As String
        
        ''' <summary>
        ''' Date is bracketed because it is a VB keyword; the XML element is still named Date.
        ''' </summary>
        Public Property [Date]() As String
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        Public Property Clean() As String
            Get
                Return Me.cleanField
            End Get
            Set
                Me.cleanField = value
            End Set
        End Property
        
        Public Property Average() As String
            Get
                Return Me.averageField
            End Get
            Set
                Me.averageField = value
            End Set
        End Property
        
        Public Property Below() As String
            Get
                Return Me.belowField
            End Get
            Set
                Me.belowField = value
            End Set
        End Property
        
        Public Property Editorial() As String
            Get
                Return Me.editorialField
            End Get
            Set
                Me.editorialField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class BlackBookPlusRecord
        
        Private messageField As String
        
        ''' <summary>
        ''' ValuationCount is stored independently and may disagree with the number of Valuation
        ''' elements actually read.
        ''' </summary>
        Private valuationCountField As Integer
        
        Private valuationField() As BlackBookPlusValuation
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        Public Property ValuationCount() As Integer
            Get
                Return Me.valuationCountField
            End Get
            Set
                Me.valuationCountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other arrays in this namespace, the XmlElement attribute flattens this one.
        ''' Each item appears as a repeated Valuation element directly inside the record, with no
        ''' wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Valuation")>  _
        Public Property Valuation() As BlackBookPlusValuation()
            Get
                Return Me.valuationField
            End Get
            Set
                Me.valuationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one engine code string per list item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class EngineCodeDetail
        
        Private engineCodeField As String
        
        Public Property EngineCode() As String
            Get
                Return Me.engineCodeField
            End Get
            Set
                Me.engineCodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class EngineCodes
        
        ''' <summary>
        ''' EngineCodeCount is set independently of EngineCodeDetails, so a count above zero does
        ''' not guarantee the array is present.
        ''' </summary>
        Private engineCodeCountField As Integer
        
        ''' <summary>
        ''' This is a wrapped array: an EngineCodeDetails element holding EngineCodeDetail children.
        ''' </summary>
        Private engineCodeDetailsField() As EngineCodeDetail
        
        Private messageField As String
        
        Public Property EngineCodeCount() As Integer
            Get
                Return Me.engineCodeCountField
            End Get
            Set
                Me.engineCodeCountField = value
            End Set
        End Property
        
        Public Property EngineCodeDetails() As EngineCodeDetail()
            Get
                Return Me.engineCodeDetailsField
            End Get
            Set
                Me.engineCodeDetailsField = value
            End Set
        End Property
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one code string per item, the same shape as EngineCodeDetail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.automotivemxin.com/")>  _
    Public Class BoschCodeDetail
        
        Private boschCodeField As String
        
        Public Property BoschCode() As String
            Get
                Return Me.boschCodeField
            End Get
            Set
                Me.boschCodeField = value
            End Set
        End Property
    End Class
    
End Namespace
