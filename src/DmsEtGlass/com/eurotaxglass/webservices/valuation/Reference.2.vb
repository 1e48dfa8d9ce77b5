' Client proxy for the valuation SOAP service, together with the header classes that travel with
' each of its calls. ValuationStub builds on SoapHttpClientProtocol and offers both operations,
' GetVersion and GetValuation, in synchronous, Begin/End and event-based forms. All three forms
' pass the operation name to the base class, which takes the SOAP action, header binding and
' wrapping from the attributes on the synchronous method of that name. The ETGHeaderType held in
' ETGHeader goes out with every request and is refreshed from the reply. It groups a version
' request, an originator (signature plus either a token or login data) and a response part.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.eurotaxglass.webservices.valuation
    
    <System.Web.Services.WebServiceBindingAttribute(Name:="ValuationBinding", [Namespace]:="http://www.eurotax.com/webservices/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValuationStub
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Both operations bind this field by name with direction InOut, so its value is written
        ''' into each request and replaced by the header of that name in the response.
        ''' </summary>
        Private eTGHeaderField As ETGHeaderType
        
        ''' <summary>
        ''' Filled on the first GetVersionAsync call and reused after that, so every asynchronous
        ''' GetVersion reports through one handler.
        ''' </summary>
        Private GetVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetValuationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once UseDefaultCredentials has been set through this class, or when the constructor
        ''' finds a non-local address. While it is False, moving Url from a localhost address to
        ''' another one turns default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The address comes from application settings, and the assignment runs through this
            ' class's Url setter rather than the base one.
            Me.Url = Global.DmsEtGlass.My.MySettings.Default.DmsEtGlass_com_eurotaxglass_webservices_valuation_ValuationStub
            ' A localhost address on port 1024 or higher gets the current Windows credentials. The
            ' flag stays False so that a later Url change away from localhost can undo this.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Every call reads this header and may overwrite it. Callers that share one instance
        ''' across threads therefore also share one header.
        ''' </summary>
        Public Property ETGHeader() As ETGHeaderType
            Get
                Return Me.eTGHeaderField
            End Get
            Set
                Me.eTGHeaderField = value
            End Set
        End Property
        
        Public Overloads Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' MyBase.Url is read before the assignment below, so this compares the old address
                ' with the new one. The new value is parsed only if the first two tests pass, so
                ' only then can a malformed value throw here.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This hides rather than overrides the base property, so the tracking applies only when
        ''' the caller holds a reference typed as ValuationStub.
        ''' </summary>
        Public Overloads Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even of the current value, marks the choice as explicit, so
                ' later Url changes leave it untouched.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event GetVersionCompleted As GetVersionCompletedEventHandler
        
        Public Event GetValuationCompleted As GetValuationCompletedEventHandler
        
        ''' <summary>
        ''' Wrapped style puts both parameters inside one element named after the operation in the
        ''' request namespace. The reply is read from the matching response wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetVersion", RequestNamespace:="http://www.eurotax.com/webservices/", ResponseNamespace:="http://www.eurotax.com/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Sub GetVersion(ByRef Settings As ETGsettingType, ByRef VersionInformation As ETGversionInformationType)
            ' The string must equal this method's name, because Invoke looks up the attributes
            ' above by that name. With no return value, the results hold the ByRef parameters in
            ' declaration order: Settings at 0, VersionInformation at 1.
            Dim results() As Object = Me.Invoke("GetVersion", New Object() {Settings, VersionInformation})
            Settings = CType(results(0),ETGsettingType)
            VersionInformation = CType(results(1),ETGversionInformationType)
        End Sub
        
        Public Function BeginGetVersion(ByVal Settings As ETGsettingType, ByVal VersionInformation As ETGversionInformationType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult must be passed to EndGetVersion on this same instance,
            ' which is the only way to get the updated values.
            Return Me.BeginInvoke("GetVersion", New Object() {Settings, VersionInformation}, callback, asyncState)
        End Function
        
        Public Sub EndGetVersion(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef VersionInformation As ETGversionInformationType)
            ' EndInvoke waits if the call is still running and rethrows any exception the call
            ' raised, including a SoapException for a SOAP fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(0),ETGsettingType)
            VersionInformation = CType(results(1),ETGversionInformationType)
        End Sub
        
        Public Overloads Sub GetVersionAsync(ByVal Settings As ETGsettingType, ByVal VersionInformation As ETGversionInformationType)
            Me.GetVersionAsync(Settings, VersionInformation, Nothing)
        End Sub
        
        Public Overloads Sub GetVersionAsync(ByVal Settings As ETGsettingType, ByVal VersionInformation As ETGversionInformationType, ByVal userState As Object)
            If (Me.GetVersionOperationCompleted Is Nothing) Then
                Me.GetVersionOperationCompleted = AddressOf Me.OnGetVersionOperationCompleted
            End If
            ' The userState passed here is what CancelAsync uses to find this call. The arguments
            ' are not written back; updated values arrive only in the event's Results.
            Me.InvokeAsync("GetVersion", New Object() {Settings, VersionInformation}, Me.GetVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVersionOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the result of the call is dropped, and so is any error it
            ' raised.
            If (Not (Me.GetVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keep the same layout as the synchronous call. When Error is set or
                ' Cancelled is True, they do not come from a successful call.
                RaiseEvent GetVersionCompleted(Me, New GetVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.eurotax.com/GetValuation", RequestNamespace:="http://www.eurotax.com/webservices/", ResponseNamespace:="http://www.eurotax.com/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ETGHeader", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Sub GetValuation(ByRef Settings As ETGsettingType, ByRef Valuation As ValuationType)
            ' The same layout as GetVersion applies. Valuation is sent as input and then replaced
            ' by the service's reply, which is placed at index 1 after Settings at index 0.
            Dim results() As Object = Me.Invoke("GetValuation", New Object() {Settings, Valuation})
            Settings = CType(results(0),ETGsettingType)
            Valuation = CType(results(1),ValuationType)
        End Sub
        
        Public Function BeginGetValuation(ByVal Settings As ETGsettingType, ByVal Valuation As ValuationType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetValuation", New Object() {Settings, Valuation}, callback, asyncState)
        End Function
        
        Public Sub EndGetValuation(ByVal asyncResult As System.IAsyncResult, ByRef Settings As ETGsettingType, ByRef Valuation As ValuationType)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Settings = CType(results(0),ETGsettingType)
            Valuation = CType(results(1),ValuationType)
        End Sub
        
        Public Overloads Sub GetValuationAsync(ByVal Settings As ETGsettingType, ByVal Valuation As ValuationType)
            Me.GetValuationAsync(Settings, Valuation, Nothing)
        End Sub
        
        Public Overloads Sub GetValuationAsync(ByVal Settings As ETGsettingType, ByVal Valuation As ValuationType, ByVal userState As Object)
            If (Me.GetValuationOperationCompleted Is Nothing) Then
                Me.GetValuationOperationCompleted = AddressOf Me.OnGetValuationOperationCompleted
            End If
            ' The delegate created above is shared by every asynchronous GetValuation on this
            ' instance.
            Me.InvokeAsync("GetValuation", New Object() {Settings, Valuation}, Me.GetValuationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetValuationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetValuationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results hold Settings at index 0 and Valuation at index 1.
                RaiseEvent GetValuationCompleted(Me, New GetValuationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only forwards to the base method, which cancels the pending asynchronous call started
        ''' with this same userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing address counts as not local and never reaches the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address throws UriFormatException here instead of returning
            ' False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' For example, localhost with port 8080 gives True, with the host matched regardless
            ' of case. The same host with no port uses the scheme default, 80 for http, and gives
            ' False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Serialized as the root element ETGHeader, which is never written as a nil element. The
    ''' SoapHeader base lets the proxy place it in the SOAP header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/"),  _
     System.Xml.Serialization.XmlRootAttribute("ETGHeader", [Namespace]:="http://www.eurotax.com/webservices/", IsNullable:=false)>  _
    Public Class ETGHeaderType
        Inherits System.Web.Services.Protocols.SoapHeader
        
        Private versionRequestField As VersionType
        
        Private originatorField As OriginatorType
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class OriginatorType
        
        Private signatureField As String
        
        ''' <summary>
        ''' Holds either a String, written as SecurityToken, or a LoginDataType, written as
        ''' LoginData. The serializer chooses the element name from the runtime type, so any other
        ''' type fails when the header is serialized.
        ''' </summary>
        Private itemField As Object
        
        Public Property Signature() As String
            Get
                Return Me.signatureField
            End Get
            Set
                Me.signatureField = value
            End Set
        End Property
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.eurotax.com/webservices/")>  _
    Public Class LoginDataType
        
        Private nameField As String
        
        Private passwordField As String
        
        Private returnSecurityTokenField As Boolean
        
        ''' <summary>
        ''' Follows the serializer's Specified pattern. ReturnSecurityToken is written only while
        ''' this is True, and it is set to True when the element is read from XML.
        ''' </summary>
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
        ''' XmlIgnore keeps the flag itself out of the XML.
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
    
End Namespace
