' Client proxy for a SOAP RPC service with two operations, list and vehicleModel, each sent a
' single string. list returns an array of FSA code and description pairs, and vehicleModel returns
' a single string. Synchronous calls go through Invoke. The Async overloads go through InvokeAsync
' with a callback that is cached once, and completion raises a typed event. Url and
' UseDefaultCredentials are shadowed so that default credentials switched on for a localhost
' endpoint are turned off when Url moves to another host, unless the caller set credentials
' explicitly.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ford_fsa_service

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Web.Services.WebServiceBindingAttribute(Name:="FSAServiceBinding", [Namespace]:="http://etis.ford.com/services/fsa/1.0")>
    Public Class FSAService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Created on the first asynchronous call and reused afterwards, so each operation
        ''' allocates only one delegate.
        ''' </summary>
        Private listOperationCompleted As System.Threading.SendOrPostCallback

        Private vehicleModelOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' True once credential handling is taken as decided (by the caller, or because the
        ''' starting endpoint was not local); while True, changing Url never touches
        ''' UseDefaultCredentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter; since the base Url is still unset here, its
            ' credential check does nothing and the settings value is simply stored.
            Me.Url = My.MySettings.Default.DmsManufacturerInterfaces_ford_fsa_service_FSAService
            ' For example, a localhost address on port 8080 passes the check, so default
            ' credentials are switched on but recorded as not chosen by the caller.
            If (Me.IsLocalFileSystemWebService(Me.Url) = True) Then
                Me.UseDefaultCredentials = True
                Me.useDefaultCredentialsSetExplicitly = False
            Else
                ' A non-local endpoint marks the setting as decided, so later Url changes leave
                ' credentials alone.
                Me.useDefaultCredentialsSetExplicitly = True
            End If
        End Sub

        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold. For example, moving from localhost:8080 to a
                ' remote host with the flag False clears default credentials, while moving from
                ' one localhost port to another keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = True) _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = False)) _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = False)) Then
                    MyBase.UseDefaultCredentials = False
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
                ' Any assignment, True or False, counts as the caller's choice and stops Url
                ' changes from overriding it.
                Me.useDefaultCredentialsSetExplicitly = True
            End Set
        End Property

        Public Event listCompleted As listCompletedEventHandler

        Public Event vehicleModelCompleted As vehicleModelCompletedEventHandler

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://etis.ford.com/services/fsa/1.0", ResponseNamespace:="http://etis.ford.com/services/fsa/1.0", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>
        Public Function list(ByVal String_1 As String) As <System.Xml.Serialization.XmlArrayAttribute("result"), System.Xml.Serialization.XmlArrayItemAttribute("value", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> FSA()
            ' Sends "list" as the operation name with one positional argument; the reply's first
            ' element is the FSA array read from the result wrapper's value items.
            Dim results() As Object = Me.Invoke("list", New Object() {String_1})
            Return CType(results(0), FSA())
        End Function

        Public Overloads Sub listAsync(ByVal String_1 As String)
            Me.listAsync(String_1, Nothing)
        End Sub

        Public Overloads Sub listAsync(ByVal String_1 As String, ByVal userState As Object)
            ' The callback is bound on first use and shared by every later listAsync call on this
            ' instance.
            If (Me.listOperationCompleted Is Nothing) Then
                Me.listOperationCompleted = AddressOf Me.OnlistOperationCompleted
            End If
            Me.InvokeAsync("list", New Object() {String_1}, Me.listOperationCompleted, userState)
        End Sub

        Private Sub OnlistOperationCompleted(ByVal arg As Object)
            ' Reads the event's backing field so that no argument object is built when no handler
            ' is attached.
            If (Not (Me.listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results, error, cancellation and userState are all forwarded; a handler
                ' reads Result only after checking Error and Cancelled.
                RaiseEvent listCompleted(Me, New listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://etis.ford.com/services/fsa/1.0", ResponseNamespace:="http://etis.ford.com/services/fsa/1.0", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>
        Public Function vehicleModel(ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("result")> String
            ' The reply's first element is the result element's text, cast to String.
            Dim results() As Object = Me.Invoke("vehicleModel", New Object() {String_1})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub vehicleModelAsync(ByVal String_1 As String)
            Me.vehicleModelAsync(String_1, Nothing)
        End Sub

        Public Overloads Sub vehicleModelAsync(ByVal String_1 As String, ByVal userState As Object)
            ' Same lazy, once-only binding as for list.
            If (Me.vehicleModelOperationCompleted Is Nothing) Then
                Me.vehicleModelOperationCompleted = AddressOf Me.OnvehicleModelOperationCompleted
            End If
            Me.InvokeAsync("vehicleModel", New Object() {String_1}, Me.vehicleModelOperationCompleted, userState)
        End Sub

        Private Sub OnvehicleModelOperationCompleted(ByVal arg As Object)
            ' Skips building the arguments when nothing listens for vehicleModelCompleted.
            If (Not (Me.vehicleModelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent vehicleModelCompleted(Me, New vehicleModelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes the userState straight to the base class, which cancels the pending call started
        ''' with that state object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        ''' <summary>
        ''' Decides whether the endpoint counts as local for the credential rules; Nothing gives
        ''' False before any parsing.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing) _
                        OrElse (url Is String.Empty)) Then
                Return False
            End If
            ' Relative or malformed address text makes the Uri constructor throw here, so a bad
            ' Url surfaces as an exception from the Url setter or constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024) _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return True
            End If
            Return False
        End Function
    End Class

    ''' <summary>
    ''' One code and description pair in the list reply, in its own XML namespace.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vinresult.oasis.etis.ford.com/")>
    Public Class FSA

        Private codeField As String

        Private descriptionField As String

        ''' <summary>
        ''' Unqualified form means the element is matched without a namespace prefix; IsNullable
        ''' turns a nil element into Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)>
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class listCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Rethrows a stored failure or cancellation, then casts element 0 to the FSA array.
        ''' </summary>
        Public ReadOnly Property Result() As FSA()
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), FSA())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class vehicleModelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Rethrows a stored failure or cancellation, then casts element 0 to the model string.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

End Namespace
