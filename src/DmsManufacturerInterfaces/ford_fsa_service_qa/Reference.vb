' Wraps a remote SOAP service with two RPC-literal operations: one takes a string and returns an
' array of code/description records, the other takes a string and returns a string. Each operation
' has a blocking call through Invoke and an asynchronous pair through InvokeAsync. The async
' completion callback is created once and reused; it turns the base InvokeCompletedEventArgs into
' a typed event-args object and raises the matching event only when a handler is attached. The
' endpoint is read from application settings at construction. Url and UseDefaultCredentials are
' shadowed so that default credentials, switched on automatically for a localhost endpoint on port
' 1024 or higher, are switched off again when the URL moves elsewhere, unless the caller set them.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace ford_fsa_service_qa
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="FSAServiceBinding", [Namespace]:="http://etis.ford.com/services/fsa/1.0")>  _
    Public Class FSAService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for list's asynchronous calls. It is left Nothing until the first
        ''' listAsync call and reused after that.
        ''' </summary>
        Private listOperationCompleted As System.Threading.SendOrPostCallback
        
        Private vehicleModelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials are the automatic localhost choice made by the
        ''' constructor. Once it is True, the Url setter never touches credentials again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigning through the shadowed Url runs the setter below rather than writing the
            ' base property directly.
            Me.Url = My.MySettings.Default.DmsManufacturerInterfaces_ford_fsa_service_qa_FSAService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Going through the shadowed setter sets the flag to True, which is why the next
                ' line puts it back to False.
                Me.UseDefaultCredentials = true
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
                ' All three conditions must hold: the current URL is local, credentials are still
                ' automatic, and the new URL is not local. Moving from localhost:5000 to a remote
                ' host turns default credentials off. Moving from localhost:5000 to localhost:6000
                ' keeps them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base URL is replaced only after the check, because the check has to read the
                ' old URL.
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even False, counts as the caller's choice and stops the Url
                ' setter from overriding it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event listCompleted As listCompletedEventHandler
        
        Public Event vehicleModelCompleted As vehicleModelCompletedEventHandler
        
        ''' <summary>
        ''' The response is read as a "result" array whose items are unqualified "value" elements,
        ''' each deserialized into FSA.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://etis.ford.com/services/fsa/1.0", ResponseNamespace:="http://etis.ford.com/"& _ 
            "services/fsa/1.0", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function list(ByVal String_1 As String) As <System.Xml.Serialization.XmlArrayAttribute("result"), System.Xml.Serialization.XmlArrayItemAttribute("value", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> FSA()
            ' Invoke blocks until the response arrives and returns the deserialized return values.
            ' Element 0 holds the record array.
            Dim results() As Object = Me.Invoke("list", New Object() {String_1})
            Return CType(results(0),FSA())
        End Function
        
        Public Overloads Sub listAsync(ByVal String_1 As String)
            Me.listAsync(String_1, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back in the completion event args and is the key that CancelAsync
        ''' matches on.
        ''' </summary>
        Public Overloads Sub listAsync(ByVal String_1 As String, ByVal userState As Object)
            ' The delegate is created lazily so that every later call shares the same instance.
            If (Me.listOperationCompleted Is Nothing) Then
                Me.listOperationCompleted = AddressOf Me.OnlistOperationCompleted
            End If
            ' Returns at once. OnlistOperationCompleted runs when the call finishes, fails or is
            ' cancelled.
            Me.InvokeAsync("list", New Object() {String_1}, Me.listOperationCompleted, userState)
        End Sub
        
        Private Sub OnlistOperationCompleted(ByVal arg As Object)
            ' Checks the event's implicit backing field. When no handler is attached, the result
            ' is discarded.
            If (Not (Me.listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' An error or cancellation is not thrown here. It is stored and surfaces only when
                ' the handler reads Result.
                RaiseEvent listCompleted(Me, New listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://etis.ford.com/services/fsa/1.0", ResponseNamespace:="http://etis.ford.com/"& _ 
            "services/fsa/1.0", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function vehicleModel(ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("result")> String
            ' The single return element "result" is element 0 of the returned values.
            Dim results() As Object = Me.Invoke("vehicleModel", New Object() {String_1})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub vehicleModelAsync(ByVal String_1 As String)
            Me.vehicleModelAsync(String_1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-callback pattern as listAsync, with its own delegate field.
        ''' </summary>
        Public Overloads Sub vehicleModelAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.vehicleModelOperationCompleted Is Nothing) Then
                Me.vehicleModelOperationCompleted = AddressOf Me.OnvehicleModelOperationCompleted
            End If
            Me.InvokeAsync("vehicleModel", New Object() {String_1}, Me.vehicleModelOperationCompleted, userState)
        End Sub
        
        Private Sub OnvehicleModelOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to vehicleModelCompleted, the outcome is discarded.
            If (Not (Me.vehicleModelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent vehicleModelCompleted(Me, New vehicleModelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call that was started with the same userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for the host name localhost, in any letter case, on a port of 1024 or
        ''' higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing or empty URL counts as not local, so the constructor marks credentials
            ' explicit.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw instead of returning
            ' False.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vinresult.oasis.etis.ford.com/")>  _
    Public Class FSA
        
        Private codeField As String
        
        Private descriptionField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw return values of the call. Result reads element 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FSA()
            Get
                ' Throws the stored error (wrapped in TargetInvocationException) or an
                ' InvalidOperationException after cancellation. In those cases results is never
                ' read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FSA())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class vehicleModelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CStr turns a Nothing element into Nothing rather than throwing.
                Return CStr(Me.results(0))
            End Get
        End Property
    End Class
    
End Namespace
