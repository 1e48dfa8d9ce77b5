' Wraps a remote SOAP service with one document-literal, wrapped operation that sends one nillable
' string and receives one nillable string. submitLead blocks through Invoke. submitLeadAsync goes
' through InvokeAsync with a completion callback created once; the callback builds typed event
' args and raises submitLeadCompleted only if a handler is attached. The endpoint comes from
' application settings. Default credentials are switched on automatically for a localhost endpoint
' on port 1024 or higher and are switched off again when the URL moves to a non-local address,
' unless UseDefaultCredentials was assigned explicitly.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace reefservices
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="BasicHttpBinding_ISubmitLeadService", [Namespace]:="http://tempuri.org/")>  _
    Public Class SubmitLeadService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for submitLeadAsync. It is created on first use and reused.
        ''' </summary>
        Private submitLeadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while credentials are the constructor's automatic localhost default. The Url
        ''' setter reads it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.DmsManufacturerInterfaces_reefservices_SubmitLeadService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Resets the flag that the shadowed UseDefaultCredentials setter on the previous
                ' line forced to True.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are turned off only when leaving a local URL for a non-local one
                ' while they are still automatic. The check reads the old base URL before it is
                ' overwritten.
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
                ' Any explicit assignment permanently stops the Url setter from changing
                ' credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event submitLeadCompleted As submitLeadCompletedEventHandler
        
        ''' <summary>
        ''' The SOAPAction header and the wrapper element namespaces come from this attribute. A
        ''' Nothing argument is sent as a nil element rather than omitted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ISubmitLeadService/submitLead", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function submitLead(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal data As String) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> String
            ' Blocks until the reply arrives. Element 0 is the returned string, which may be
            ' Nothing.
            Dim results() As Object = Me.Invoke("submitLead", New Object() {data})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub submitLeadAsync(ByVal data As String)
            Me.submitLeadAsync(data, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState identifies this call to CancelAsync and comes back in the event args.
        ''' </summary>
        Public Overloads Sub submitLeadAsync(ByVal data As String, ByVal userState As Object)
            If (Me.submitLeadOperationCompleted Is Nothing) Then
                Me.submitLeadOperationCompleted = AddressOf Me.OnsubmitLeadOperationCompleted
            End If
            ' Returns immediately. The outcome is reported through OnsubmitLeadOperationCompleted.
            Me.InvokeAsync("submitLead", New Object() {data}, Me.submitLeadOperationCompleted, userState)
        End Sub
        
        Private Sub OnsubmitLeadOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the outcome of the call, including any error, is discarded.
            If (Not (Me.submitLeadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and cancellation are carried inside the event args and surface only when
                ' Result is read.
                RaiseEvent submitLeadCompleted(Me, New submitLeadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Same local test as the constructor uses: host localhost in any case and port 1024 or
        ''' higher. Nothing or empty gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL throws here.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class submitLeadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws the stored error wrapped in TargetInvocationException, or
                ' InvalidOperationException if the call was cancelled.
                Me.RaiseExceptionIfNecessary
                Return CStr(Me.results(0))
            End Get
        End Property
    End Class
    
End Namespace
