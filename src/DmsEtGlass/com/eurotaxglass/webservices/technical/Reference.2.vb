' Client side of the tech SOAP binding: two proxy classes over SoapHttpClientProtocol, plus the
' XML types they exchange. Each proxy reads its endpoint from application settings when built. It
' turns default credentials on for a local endpoint, and off again when the URL moves away from
' local, unless a caller chose them. TechBindingDoc offers each operation as a blocking call, a
' Begin/End pair and an event-based call, all sending the same argument array. ETGHeader travels
' as an in-out SOAP header, so a call refreshes that property from the response header.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.technical

    ''' <summary>
    ''' Declares no web method. It holds the endpoint, the header value and the same credential rule
    ''' as TechBindingDoc, so the comments there on the constructor, Url and UseDefaultCredentials
    ''' apply here too.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="TechBindingRPC", [Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class TechBindingRPC
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Backing store for ETGHeader. Nothing here reads it, since this class has no operation
        ''' that names it as a SOAP header.
        ''' </summary>
        Private eTGHeaderField As ETGHeaderType

        ''' <summary>
        ''' True once a caller has assigned UseDefaultCredentials through this class, or when the
        ''' starting URL was not local. The Url setter reads it to decide whether it may reset the
        ''' base credentials flag on its own.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        Public Sub New()
            MyBase.New
            ' Assigning through the shadowed Me.Url rather than MyBase.Url runs the
            ' local-to-remote credential check as the first URL is stored.
            Me.Url = Global.DmsEtGlass.My.MySettings.Default.DmsEtGlass_com_eurotaxglass_webservices_technical_TechBindingRPC
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The shadowed setter below marks the flag as explicitly set. The next line must
                ' run after it to mark the choice as automatic again. Swapped, the flag would stay
                ' True and a later move to a remote URL would keep default credentials on.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Starting from a non-local URL counts as an explicit choice, so later URL changes
                ' never touch the credentials flag.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        Public Property ETGHeader() As ETGHeaderType
            Get
                Return Me.eTGHeaderField
            End Get
            Set
                Me.eTGHeaderField = value
            End Set
        End Property

        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current URL is local, the credentials were
                ' never chosen explicitly, and the new URL is not local. For example, going from
                ' localhost port 8080 to a remote host turns default credentials off. Going from
                ' localhost port 8080 to localhost port 9090 leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored only after the check, because the check reads the old value from
                ' MyBase.Url.
                MyBase.Url = value
            End Set
        End Property

        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any assignment, even one that keeps the current value, counts as explicit and
                ' disables the automatic switch-off in the Url setter.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        ''' <summary>
        ''' Returns True only when the host text is localhost, in any letter case, and the port is
        ''' 1024 or higher. The host compare is textual, so a loopback IP address does not count.
        ''' Nothing or an empty string returns False. Any other text that System.Uri cannot parse as
        ''' an absolute URI throws UriFormatException to the constructor or Url setter that asked.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            ' A URI with no explicit port gets its scheme's default, for example 80 for http. So
            ' localhost with no port gives False and leaves the credentials as they were.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

    ''' <summary>
    ''' Document/literal binding with two operations. Each operation is offered three ways. The
    ''' blocking form waits for the reply. Begin/End splits the same call over an IAsyncResult. The
    ''' Async form reports through an event on the captured synchronization context. Construction,
    ''' Url and UseDefaultCredentials follow the same rule described on TechBindingRPC.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="TechBindingDoc", [Namespace]:="urn:com:eurotaxglass:tech")>  _
    Public Class TechBindingDoc
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Private eTGHeaderField As ETGHeaderType

        ''' <summary>
        ''' Created on the first GetTechnicalSpecificationAsync call and reused by every later one,
        ''' so each async call of this operation goes through the same completion method.
        ''' </summary>
        Private GetTechnicalSpecificationOperationCompleted As System.Threading.SendOrPostCallback

        Private GetVersionOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Same meaning as in TechBindingRPC: True when a caller set UseDefaultCredentials or when
        ''' the starting URL was not local.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        Public Sub New()
            MyBase.New
            Me.Url = Global.DmsEtGlass.My.MySettings.Default.DmsEtGlass_com_eurotaxglass_webservices_technical_TechBindingDoc
            ' Order matters as in TechBindingRPC. The shadowed UseDefaultCredentials setter sets
            ' the explicit flag, and the following line clears it again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        Public Property ETGHeader() As ETGHeaderType
            Get
                Return Me.eTGHeaderField
            End Get
            Set
                Me.eTGHeaderField = value
            End Set
        End Property

        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Same three-way check as TechBindingRPC. Default credentials are dropped only
                ' when leaving a local URL for a non-local one without an explicit caller choice.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property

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
        ''' Raised by OnGetTechnicalSpecificationOperationCompleted. Only handlers attached by the
        ''' time the call completes receive the result.
        ''' </summary>
        Public Event GetTechnicalSpecificationCompleted As GetTechnicalSpecificationCompletedEventHandler

        Public Event GetVersionCompleted As GetVersionCompletedEventHandler

        ''' <summary>
        ''' Bare literal style sends each parameter as its own body element in the tech namespace.
        ''' The header attribute names the ETGHeader property, so its value is sent with the request
        ''' and refreshed from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("urn:com:eurotaxglass:tech/GetTechnicalSpecification", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Function GetTechnicalSpecification(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:tech")> ByRef Settings As ETGsettingType, <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:tech")> ByVal Vehicle As VehicleType) As <System.Xml.Serialization.XmlElementAttribute("VehicleTechnic", [Namespace]:="urn:com:eurotaxglass:tech")> VehicleTechnicType
            ' Blocks until the reply arrives. In the returned array, position 0 is the
            ' VehicleTechnic result and position 1 is the ByRef Settings as sent back.
            Dim results() As Object = Me.Invoke("GetTechnicalSpecification", New Object() {Settings, Vehicle})
            ' The caller's Settings variable is replaced by the returned object rather than merged
            ' into it. A reply with no settings therefore leaves the caller holding Nothing.
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),VehicleTechnicType)
        End Function

        ''' <summary>
        ''' Settings is ByVal here because the updated value only comes back through
        ''' EndGetTechnicalSpecification.
        ''' </summary>
        Public Function BeginGetTechnicalSpecification(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTechnicalSpecification", New Object() {Settings, Vehicle}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must receive the IAsyncResult returned by the matching Begin call. EndInvoke waits if
        ''' needed and raises the call's failure here, then the array is unpacked exactly as in the
        ''' blocking form.
        ''' </summary>
        Public Function EndGetTechnicalSpecification(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType) As VehicleTechnicType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),VehicleTechnicType)
        End Function

        Public Overloads Sub GetTechnicalSpecificationAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType)
            Me.GetTechnicalSpecificationAsync(Settings, Vehicle, Nothing)
        End Sub

        ''' <summary>
        ''' userState identifies this call for CancelAsync and is handed back in the completion
        ''' arguments. Updated settings reach the handler through those arguments, never through the
        ''' caller's variable.
        ''' </summary>
        Public Overloads Sub GetTechnicalSpecificationAsync(ByVal Settings As ETGsettingType, ByVal Vehicle As VehicleType, ByVal userState As Object)
            If (Me.GetTechnicalSpecificationOperationCompleted Is Nothing) Then
                Me.GetTechnicalSpecificationOperationCompleted = AddressOf Me.OnGetTechnicalSpecificationOperationCompleted
            End If
            ' InvokeAsync returns immediately. The completion delegate runs later through the
            ' synchronization context that was current when the call started.
            Me.InvokeAsync("GetTechnicalSpecification", New Object() {Settings, Vehicle}, Me.GetTechnicalSpecificationOperationCompleted, userState)
        End Sub

        Private Sub OnGetTechnicalSpecificationOperationCompleted(ByVal arg As Object)
            ' Checks the event's hidden backing field, so with no subscriber the completion is
            ' dropped without building any arguments. The incoming object is the base class's
            ' InvokeCompletedEventArgs.
            If (Not (Me.GetTechnicalSpecificationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into typed arguments whose
                ' properties rethrow the error or the cancellation before any result is read.
                RaiseEvent GetTechnicalSpecificationCompleted(Me, New GetTechnicalSpecificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same document/literal shape and in-out header as GetTechnicalSpecification, with
        ''' Settings as the only parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("urn:com:eurotaxglass:tech/GetVersion", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Function GetVersion(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:com:eurotaxglass:tech")> ByRef Settings As ETGsettingType) As <System.Xml.Serialization.XmlElementAttribute("VersionInformation", [Namespace]:="urn:com:eurotaxglass:tech")> ETGversionInformationType
            ' Position 0 of the reply is the version information and position 1 the returned
            ' settings, which overwrite the caller's Settings variable.
            Dim results() As Object = Me.Invoke("GetVersion", New Object() {Settings})
            Settings = CType(results(1),ETGsettingType)
            Return CType(results(0),ETGversionInformationType)
        End Function

        Public Function BeginGetVersion(ByVal Settings As ETGsettingType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetVersion", New Object() {Settings}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Pairs only with an IAsyncResult from BeginGetVersion, and unpacks the reply the same way
        ''' as GetVersion.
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
        ''' Uses the same lazily created delegate pattern as GetTechnicalSpecificationAsync, with
        ''' its own callback field.
        ''' </summary>
        Public Overloads Sub GetVersionAsync(ByVal Settings As ETGsettingType, ByVal userState As Object)
            If (Me.GetVersionOperationCompleted Is Nothing) Then
                Me.GetVersionOperationCompleted = AddressOf Me.OnGetVersionOperationCompleted
            End If
            Me.InvokeAsync("GetVersion", New Object() {Settings}, Me.GetVersionOperationCompleted, userState)
        End Sub

        Private Sub OnGetVersionOperationCompleted(ByVal arg As Object)
            ' With no GetVersionCompleted handler attached, the result of the call is discarded.
            If (Not (Me.GetVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVersionCompleted(Me, New GetVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards to the base class, which cancels the pending async call started with this same
        ''' userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

    ''' <summary>
    ''' SOAP header sent and received as the ETGHeader root element in the tech namespace.
    ''' IsNullable False means a Nothing header produces no element rather than a nil one. The
    ''' request fields and the Response field share one type, so a single object serves both
    ''' directions of the in-out header.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech"),  _
     System.Xml.Serialization.XmlRootAttribute("ETGHeader", [Namespace]:="urn:com:eurotaxglass:tech", IsNullable:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ETGHeaderType
        Inherits System.Web.Services.Protocols.SoapHeader

        Private versionRequestField As VersionType

        Private originatorField As OriginatorType

        ''' <summary>
        ''' Carried in the same header as the request fields. After an in-out call it holds whatever
        ''' the deserialized response header contained.
        ''' </summary>
        Private responseField As ResponseType

        Public Property VersionRequest() As VersionType
            Get
                Return Me.versionRequestField
            End Get
            Set
                Me.versionRequestField = value
            End Set
        End Property

        Public Property Originator() As OriginatorType
            Get
                Return Me.originatorField
            End Get
            Set
                Me.originatorField = value
            End Set
        End Property

        Public Property Response() As ResponseType
            Get
                Return Me.responseField
            End Get
            Set
                Me.responseField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Identifies the caller through a Signature string plus one credential element held in Item.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OriginatorType

        Private signatureField As String

        Private itemField As Object

        Public Property Signature() As String
            Get
                Return Me.signatureField
            End Get
            Set
                Me.signatureField = value
            End Set
        End Property

        ''' <summary>
        ''' The element written depends on the runtime type of Item. A String is written as
        ''' SecurityToken and a LoginDataType as LoginData. Reading reverses this, so callers must
        ''' type-test the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SecurityToken", GetType(String)),  _
         System.Xml.Serialization.XmlElementAttribute("LoginData", GetType(LoginDataType))>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Login credentials placed in OriginatorType.Item when no security token is used.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoginDataType

        Private nameField As String

        Private passwordField As String

        Private returnSecurityTokenField As Boolean

        Private returnSecurityTokenFieldSpecified As Boolean

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property

        Public Property ReturnSecurityToken() As Boolean
            Get
                Return Me.returnSecurityTokenField
            End Get
            Set
                Me.returnSecurityTokenField = value
            End Set
        End Property

        ''' <summary>
        ''' ReturnSecurityToken is written only while this flag is True. Because Boolean has no
        ''' Nothing, leaving the flag False omits the element entirely, whatever ReturnSecurityToken
        ''' holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReturnSecurityTokenSpecified() As Boolean
            Get
                Return Me.returnSecurityTokenFieldSpecified
            End Get
            Set
                Me.returnSecurityTokenFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Date parts kept as three separate strings, so any part can be left Nothing and is then
    ''' omitted.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ETGdateType

        Private dayField As String

        Private monthField As String

        Private yearField As String

        ''' <summary>
        ''' Day, Month and Year map to the XML Schema gDay, gMonth and gYear types. The values stay
        ''' strings, and no .NET date parsing happens in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="gDay")>  _
        Public Property Day() As String
            Get
                Return Me.dayField
            End Get
            Set
                Me.dayField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="gMonth")>  _
        Public Property Month() As String
            Get
                Return Me.monthField
            End Get
            Set
                Me.monthField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear")>  _
        Public Property Year() As String
            Get
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Version details returned by GetVersion, with the data release date split into parts through
    ''' ETGdateType.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ETGversionInformationType

        Private serviceVersionField As String

        Private intelligenceVersionField As String

        Private dataReleaseDateField As ETGdateType

        Public Property ServiceVersion() As String
            Get
                Return Me.serviceVersionField
            End Get
            Set
                Me.serviceVersionField = value
            End Set
        End Property

        Public Property IntelligenceVersion() As String
            Get
                Return Me.intelligenceVersionField
            End Get
            Set
                Me.intelligenceVersionField = value
            End Set
        End Property

        Public Property DataReleaseDate() As ETGdateType
            Get
                Return Me.dataReleaseDateField
            End Get
            Set
                Me.dataReleaseDateField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Front and rear tyre notations are held as free strings and are not parsed here.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class WheelInformationType

        Private frontTyreNotationField As String

        Private rearTyreNotationField As String

        Public Property FrontTyreNotation() As String
            Get
                Return Me.frontTyreNotationField
            End Get
            Set
                Me.frontTyreNotationField = value
            End Set
        End Property

        Public Property RearTyreNotation() As String
            Get
                Return Me.rearTyreNotationField
            End Get
            Set
                Me.rearTyreNotationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups a CO2 measurement with a named treatment system; either may be Nothing and is then
    ''' omitted.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ExhaustType

        Private cO2emissionField As ETGmeasurement

        Private treatmentSystemField As ETGnameType

        Public Property CO2emission() As ETGmeasurement
            Get
                Return Me.cO2emissionField
            End Get
            Set
                Me.cO2emissionField = value
            End Set
        End Property

        Public Property TreatmentSystem() As ETGnameType
            Get
                Return Me.treatmentSystemField
            End Get
            Set
                Me.treatmentSystemField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A numeric value paired with its unit, used by the exhaust, consumption and performance
    ''' types.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ETGmeasurement

        ''' <summary>
        ''' Double is a value type with no Specified flag beside it, so Value is always written, as
        ''' 0 when never set.
        ''' </summary>
        Private valueField As Double

        Private unitField As SIunitType

        Public Property Value() As Double
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property

        Public Property Unit() As SIunitType
            Get
                Return Me.unitField
            End Get
            Set
                Me.unitField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs Name with NameEx; both are plain strings, and either may be omitted.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ETGnameType

        Private nameField As String

        Private nameExField As String

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        Public Property NameEx() As String
            Get
                Return Me.nameExField
            End Get
            Set
                Me.nameExField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Each property is an array written as repeated sibling elements without a wrapper. For
    ''' example, two Urban measurements produce two Urban elements, and Nothing or an empty array
    ''' produces none.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConsumptionType

        Private urbanField() As ETGmeasurement

        Private overLandField() As ETGmeasurement

        Private mixedField() As ETGmeasurement

        <System.Xml.Serialization.XmlElementAttribute("Urban")>  _
        Public Property Urban() As ETGmeasurement()
            Get
                Return Me.urbanField
            End Get
            Set
                Me.urbanField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("OverLand")>  _
        Public Property OverLand() As ETGmeasurement()
            Get
                Return Me.overLandField
            End Get
            Set
                Me.overLandField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Mixed")>  _
        Public Property Mixed() As ETGmeasurement()
            Get
                Return Me.mixedField
            End Get
            Set
                Me.mixedField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Top speed and acceleration time, each as a value with its unit through ETGmeasurement.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:com:eurotaxglass:tech"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PerformanceType

        Private topSpeedField As ETGmeasurement

        Private accelerationTimeField As ETGmeasurement

        Public Property TopSpeed() As ETGmeasurement
            Get
                Return Me.topSpeedField
            End Get
            Set
                Me.topSpeedField = value
            End Set
        End Property

        Public Property AccelerationTime() As ETGmeasurement
            Get
                Return Me.accelerationTimeField
            End Get
            Set
                Me.accelerationTimeField = value
            End Set
        End Property
    End Class
End Namespace
