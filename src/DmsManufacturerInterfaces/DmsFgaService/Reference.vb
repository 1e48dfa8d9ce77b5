' Wraps four SOAP operations of a remote dealer and lead service in one client class, plus the
' request type for one of them. Each operation has a blocking method that passes its single
' argument to the base Invoke and casts the first result. Each also has a pair of Async methods
' that start InvokeAsync with a callback created on first use, which turns the base completion
' data into an event for that operation. The constructor reads the endpoint from application
' settings. The shadowed Url and UseDefaultCredentials properties share one flag, so default
' credentials switched on automatically for a localhost endpoint are switched off again when the
' endpoint moves elsewhere, unless the caller set them. FgaLeadMessage is a plain property bag
' serialized as the argument of PhoneNumberUpdate.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DmsFgaService
    
    ''' <summary>
    ''' XmlInclude registers adf and Status with the XML serializer, so objects of those types can
    ''' be written and read in messages even though no operation signature names them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="BasicHttpBinding_IFgaService", [Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(adf)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Status))>  _
    Public Class FgaService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each callback stays Nothing until the first Async call of its operation, then is reused
        ''' for every later call of that operation.
        ''' </summary>
        Private PhoneNumberUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PostLeadOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateDealerParametersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDealerParametersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Becomes true once the caller assigns UseDefaultCredentials, or when the constructor
        ''' finds a non-local endpoint. It stays false only while credentials were switched on
        ''' automatically for localhost, and the Url setter reads it to decide whether it may undo
        ''' that.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' For a local endpoint, default credentials are switched on and marked automatic. For any
        ''' other endpoint the flag is set true, so later Url changes never touch credentials.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.DmsManufacturerInterfaces_DmsFgaService_FgaService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows means this setter runs only when Url is assigned through a reference typed as
        ''' FgaService. Assignments through a SoapHttpClientProtocol reference go straight to the
        ''' base and skip the credential reset.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are cleared only when all three conditions hold. For example, moving
                ' from localhost:8080 to a remote host with no explicit credential setting turns
                ' them off, while a remote-to-remote change leaves them as they are.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly so the explicit flag stays false; a
                    ' later move back to localhost does not switch credentials on again, because
                    ' only the constructor does that.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even one repeating the current value, marks credentials as explicit, and
        ''' from then on the Url setter never resets them.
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
        
        Public Event PhoneNumberUpdateCompleted As PhoneNumberUpdateCompletedEventHandler
        
        Public Event PostLeadCompleted As PostLeadCompletedEventHandler
        
        Public Event UpdateDealerParametersCompleted As UpdateDealerParametersCompletedEventHandler
        
        Public Event GetDealerParametersCompleted As GetDealerParametersCompletedEventHandler
        
        ''' <summary>
        ''' Invoke serializes data as the wrapped request element and returns the response parts.
        ''' The first part is the AdfUpdateResponse, and a Nothing result passes through the cast
        ''' unchanged. SOAP faults and transport failures surface as exceptions from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IFgaService/PhoneNumberUpdate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PhoneNumberUpdate(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal data As FgaLeadMessage) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> AdfUpdateResponse
            Dim results() As Object = Me.Invoke("PhoneNumberUpdate", New Object() {data})
            Return CType(results(0),AdfUpdateResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the state, so handlers get UserState Nothing and cannot tell
        ''' concurrent calls started this way apart.
        ''' </summary>
        Public Overloads Sub PhoneNumberUpdateAsync(ByVal data As FgaLeadMessage)
            Me.PhoneNumberUpdateAsync(data, Nothing)
        End Sub
        
        ''' <summary>
        ''' The base class runs the request in the background and posts completion to the
        ''' synchronization context captured at this call, which is where the event is raised.
        ''' </summary>
        Public Overloads Sub PhoneNumberUpdateAsync(ByVal data As FgaLeadMessage, ByVal userState As Object)
            If (Me.PhoneNumberUpdateOperationCompleted Is Nothing) Then
                Me.PhoneNumberUpdateOperationCompleted = AddressOf Me.OnPhoneNumberUpdateOperationCompleted
            End If
            Me.InvokeAsync("PhoneNumberUpdate", New Object() {data}, Me.PhoneNumberUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' When no handler is attached, the outcome, including any Error, is not observed by
        ''' anything.
        ''' </summary>
        Private Sub OnPhoneNumberUpdateOperationCompleted(ByVal arg As Object)
            ' PhoneNumberUpdateCompletedEvent is the backing field Visual Basic creates for the
            ' event; testing it skips building event arguments when nobody listens.
            If (Not (Me.PhoneNumberUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PhoneNumberUpdateCompleted(Me, New PhoneNumberUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as PhoneNumberUpdate: an FgaLead goes out as the wrapped request and the
        ''' first response part is cast to AdfResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IFgaService/PostLead", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PostLead(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal data As FgaLead) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> AdfResponse
            Dim results() As Object = Me.Invoke("PostLead", New Object() {data})
            Return CType(results(0),AdfResponse)
        End Function
        
        Public Overloads Sub PostLeadAsync(ByVal data As FgaLead)
            Me.PostLeadAsync(data, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is bound once, and the userState given here comes back unchanged in
        ''' PostLeadCompletedEventArgs.UserState.
        ''' </summary>
        Public Overloads Sub PostLeadAsync(ByVal data As FgaLead, ByVal userState As Object)
            If (Me.PostLeadOperationCompleted Is Nothing) Then
                Me.PostLeadOperationCompleted = AddressOf Me.OnPostLeadOperationCompleted
            End If
            Me.InvokeAsync("PostLead", New Object() {data}, Me.PostLeadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This unpacks the base completion data the same way as the other operations, so Results,
        ''' Error and Cancelled reach handlers without change.
        ''' </summary>
        Private Sub OnPostLeadOperationCompleted(ByVal arg As Object)
            If (Not (Me.PostLeadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PostLeadCompleted(Me, New PostLeadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With the wrapped parameter style, the parameter name Modification becomes the child
        ''' element name in the request, so renaming the parameter changes what is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IFgaService/UpdateDealerParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateDealerParameters(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Modification As ServerModification) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ServerModificationResult
            Dim results() As Object = Me.Invoke("UpdateDealerParameters", New Object() {Modification})
            Return CType(results(0),ServerModificationResult)
        End Function
        
        Public Overloads Sub UpdateDealerParametersAsync(ByVal Modification As ServerModification)
            Me.UpdateDealerParametersAsync(Modification, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the base class's pending-call handling with the other operations, so CancelAsync
        ''' can target this call through its userState.
        ''' </summary>
        Public Overloads Sub UpdateDealerParametersAsync(ByVal Modification As ServerModification, ByVal userState As Object)
            If (Me.UpdateDealerParametersOperationCompleted Is Nothing) Then
                Me.UpdateDealerParametersOperationCompleted = AddressOf Me.OnUpdateDealerParametersOperationCompleted
            End If
            Me.InvokeAsync("UpdateDealerParameters", New Object() {Modification}, Me.UpdateDealerParametersOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateDealerParametersOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateDealerParametersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateDealerParametersCompleted(Me, New UpdateDealerParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Because IsNullable is true, a Nothing DealerCode is sent as an explicit nil element
        ''' rather than being left out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IFgaService/GetDealerParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDealerParameters(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> DealerParameters
            Dim results() As Object = Me.Invoke("GetDealerParameters", New Object() {DealerCode})
            Return CType(results(0),DealerParameters)
        End Function
        
        Public Overloads Sub GetDealerParametersAsync(ByVal DealerCode As String)
            Me.GetDealerParametersAsync(DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The dealer code is packed into a one-element array, matching the single parameter of the
        ''' service method.
        ''' </summary>
        Public Overloads Sub GetDealerParametersAsync(ByVal DealerCode As String, ByVal userState As Object)
            If (Me.GetDealerParametersOperationCompleted Is Nothing) Then
                Me.GetDealerParametersOperationCompleted = AddressOf Me.OnGetDealerParametersOperationCompleted
            End If
            Me.InvokeAsync("GetDealerParameters", New Object() {DealerCode}, Me.GetDealerParametersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDealerParametersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDealerParametersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDealerParametersCompleted(Me, New GetDealerParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes straight to the base, which looks up the pending call by the userState supplied
        ''' to its Async method.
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
    ''' Each property only stores and returns its field without checks. The serializer writes each
    ''' one as an element in the DmsNavigator data-contract namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/DmsNavigator")>  _
    Public Class FgaLeadMessage
        
        Private dealerCodeField As String
        
        ''' <summary>
        ''' The password travels as an ordinary string element in the request body, alongside User
        ''' and DealerCode.
        ''' </summary>
        Private passwordField As String
        
        Private updateField() As ShiftUpdate
        
        Private userField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DealerCode() As String
            Get
                Return Me.dealerCodeField
            End Get
            Set
                Me.dealerCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray writes one Update element holding a child per ShiftUpdate. A Nothing array is
        ''' sent as nil, while an empty array gives an empty Update element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property Update() As ShiftUpdate()
            Get
                Return Me.updateField
            End Get
            Set
                Me.updateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
    End Class
    
End Namespace
