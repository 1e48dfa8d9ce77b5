' Wraps a remote SOAP find operation in a client proxy that takes five strings and returns an
' array of records, each with an Id, a StreetAddress and a Place. The constructor reads the
' endpoint URL from application settings. The Url and UseDefaultCredentials overrides share one
' flag so that default credentials turned on for a local endpoint are dropped again if the URL
' moves elsewhere. Calls can be blocking or asynchronous. The asynchronous path runs through a
' cached callback that raises a completion event whose arguments rethrow any error when Result is
' read.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace uk.co.postcodeanywhere.services
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PostcodeAnywhere_Soap", [Namespace]:="http://services.postcodeanywhere.co.uk/")>  _
    Public Class PostcodeAnywhere
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first asynchronous call and reused by every later one.
        ''' </summary>
        Private PostcodeAnywhere_Interactive_Find_v1_10OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials are still the constructor's automatic choice for a
        ''' local endpoint; any explicit set makes it true.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.DorleVo_uk_co_postcodeanywhere_services_PostcodeAnywhere
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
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
                ' Default credentials are cleared only when the old URL was local, they were never
                ' set explicitly, and the new URL is not local. Moving from localhost:8080 to a
                ' remote host on port 80 clears them; if the caller had set them, they are kept.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base URL is replaced only after the check, because the check reads the old
                ' value.
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Setting the property, even to its current value, stops the Url setter from
                ' changing it later.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event PostcodeAnywhere_Interactive_Find_v1_10Completed As PostcodeAnywhere_Interactive_Find_v1_10CompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.postcodeanywhere.co.uk/PostcodeAnywhere_Interactive_Find_v1_10", RequestNamespace:="http://services.postcodeanywhere.co.uk/", ResponseElementName:="PostcodeAnywhere_Interactive_Find_v1_10_Response", ResponseNamespace:="http://services.postcodeanywhere.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PostcodeAnywhere_Interactive_Find_v1_10(ByVal Key As String, ByVal SearchTerm As String, ByVal PreferredLanguage As String, ByVal Filter As String, ByVal UserName As String) As <System.Xml.Serialization.XmlArrayAttribute("PostcodeAnywhere_Interactive_Find_v1_10_Result"), System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> PostcodeAnywhere_Interactive_Find_v1_10_Results()
            ' The five arguments are sent in this order as the child elements of the wrapped
            ' request. The first element of the returned array holds the deserialized result
            ' array.
            Dim results() As Object = Me.Invoke("PostcodeAnywhere_Interactive_Find_v1_10", New Object() {Key, SearchTerm, PreferredLanguage, Filter, UserName})
            Return CType(results(0),PostcodeAnywhere_Interactive_Find_v1_10_Results())
        End Function
        
        Public Overloads Sub PostcodeAnywhere_Interactive_Find_v1_10Async(ByVal Key As String, ByVal SearchTerm As String, ByVal PreferredLanguage As String, ByVal Filter As String, ByVal UserName As String)
            ' Passes Nothing as userState, so this call cannot be told apart from others in the
            ' completion event or cancelled by a specific state.
            Me.PostcodeAnywhere_Interactive_Find_v1_10Async(Key, SearchTerm, PreferredLanguage, Filter, UserName, Nothing)
        End Sub
        
        Public Overloads Sub PostcodeAnywhere_Interactive_Find_v1_10Async(ByVal Key As String, ByVal SearchTerm As String, ByVal PreferredLanguage As String, ByVal Filter As String, ByVal UserName As String, ByVal userState As Object)
            If (Me.PostcodeAnywhere_Interactive_Find_v1_10OperationCompleted Is Nothing) Then
                Me.PostcodeAnywhere_Interactive_Find_v1_10OperationCompleted = AddressOf Me.OnPostcodeAnywhere_Interactive_Find_v1_10OperationCompleted
            End If
            ' Returns at once; when the call finishes, the cached callback receives an
            ' InvokeCompletedEventArgs carrying the results, the error, the cancellation state and
            ' userState.
            Me.InvokeAsync("PostcodeAnywhere_Interactive_Find_v1_10", New Object() {Key, SearchTerm, PreferredLanguage, Filter, UserName}, Me.PostcodeAnywhere_Interactive_Find_v1_10OperationCompleted, userState)
        End Sub
        
        Private Sub OnPostcodeAnywhere_Interactive_Find_v1_10OperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome, including any error, is discarded.
            If (Not (Me.PostcodeAnywhere_Interactive_Find_v1_10CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are passed through unread, so a failed call surfaces only when the
                ' handler reads Result.
                RaiseEvent PostcodeAnywhere_Interactive_Find_v1_10Completed(Me, New PostcodeAnywhere_Interactive_Find_v1_10CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call that was started with the same userState.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2612.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.postcodeanywhere.co.uk/")>  _
    Public Class PostcodeAnywhere_Interactive_Find_v1_10_Results
        
        Private idField As String
        
        Private streetAddressField As String
        
        Private placeField As String
        
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property StreetAddress() As String
            Get
                Return Me.streetAddressField
            End Get
            Set
                Me.streetAddressField = value
            End Set
        End Property
        
        Public Property Place() As String
            Get
                Return Me.placeField
            End Get
            Set
                Me.placeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PostcodeAnywhere_Interactive_Find_v1_10CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly builds these arguments; the results array is
        ''' stored as received.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PostcodeAnywhere_Interactive_Find_v1_10_Results()
            Get
                ' Throws before results is touched: an InvalidOperationException if the call was
                ' cancelled, or a TargetInvocationException wrapping the error if it failed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PostcodeAnywhere_Interactive_Find_v1_10_Results())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature that handlers of the completion event must match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub PostcodeAnywhere_Interactive_Find_v1_10CompletedEventHandler(ByVal sender As Object, ByVal e As PostcodeAnywhere_Interactive_Find_v1_10CompletedEventArgs)
    
End Namespace
