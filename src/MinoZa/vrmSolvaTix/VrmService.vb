' SOAP client for one operation, VrmLookup, offered three ways: a blocking call through Invoke, a
' Begin/End pair, and VrmLookupAsync, whose outcome reaches handlers through the
' VrmLookupCompleted event. The constructor takes the endpoint from application settings. The
' shadowing Url and UseDefaultCredentials properties share the useDefaultCredentialsSetExplicitly
' flag, so default credentials that were switched on for a localhost endpoint are dropped when the
' address moves elsewhere, unless a caller set them directly.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace vrmSolvaTix

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Web.Services.WebServiceBindingAttribute(Name:="VrmServiceSoap", [Namespace]:="http://tempuri.org/vrm/VrmService")>
    Public Class VrmService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Private VrmLookupOperationCompleted As System.Threading.SendOrPostCallback

        Private useDefaultCredentialsSetExplicitly As Boolean

        Public Sub New()
            Me.Url = My.MySettings.Default.MinoZa_vrmSolvaTix_VrmService
            ' The shadowed UseDefaultCredentials setter marks the flag true, so it is reset to
            ' false afterwards to record that this rule, not a caller, chose the credentials.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        ''' <summary>
        ''' These members use Shadows, so code holding the proxy as SoapHttpClientProtocol reaches
        ''' the base properties and skips this logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: the old URL is localhost on port 8080 with the flag false, and the new
                ' URL names another host. All three tests pass and default credentials are turned
                ' off; if a caller had set them, they stay.
                If (Me.IsLocalFileSystemWebService(MyBase.Url) = true _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false) _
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

        Public Event VrmLookupCompleted As VrmLookupCompletedEventHandler

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/vrm/VrmService/VrmLookup", RequestNamespace:="http://tempuri.org/vrm/VrmService", ResponseNamespace:="http://tempuri.org/vrm/VrmService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function VrmLookup(ByVal RegNo As String, ByVal CustomerId As String, ByVal UserName As String) As String
            ' Invoke finds the SOAP settings by the method name given here, so the string must
            ' match this method's name. The argument array must follow the parameter order.
            Dim results() As Object = Me.Invoke("VrmLookup", New Object() {RegNo, CustomerId, UserName})
            Return CType(results(0), String)
        End Function

        Public Function BeginVrmLookup(ByVal RegNo As String, ByVal CustomerId As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("VrmLookup", New Object() {RegNo, CustomerId, UserName}, callback, asyncState)
        End Function

        Public Function EndVrmLookup(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke needs the IAsyncResult from BeginVrmLookup and rethrows any error the call
            ' raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        Public Overloads Sub VrmLookupAsync(ByVal RegNo As String, ByVal CustomerId As String, ByVal UserName As String)
            Me.VrmLookupAsync(RegNo, CustomerId, UserName, Nothing)
        End Sub

        Public Overloads Sub VrmLookupAsync(ByVal RegNo As String, ByVal CustomerId As String, ByVal UserName As String, ByVal userState As Object)
            ' The callback delegate is created once and then reused for every later call.
            If (Me.VrmLookupOperationCompleted Is Nothing) Then
                Me.VrmLookupOperationCompleted = AddressOf Me.OnVrmLookupOperationCompleted
            End If
            Me.InvokeAsync("VrmLookup", New Object() {RegNo, CustomerId, UserName}, Me.VrmLookupOperationCompleted, userState)
        End Sub

        Private Sub OnVrmLookupOperationCompleted(ByVal arg As Object)
            ' VrmLookupCompletedEvent is the event's hidden backing field; with no handler
            ' attached, the result is dropped without building event arguments.
            If (Not (Me.VrmLookupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VrmLookupCompleted(Me, New VrmLookupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing) _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A string that is not an absolute URI makes the Uri constructor throw
            ' UriFormatException. A default port such as 80 counts as non-local, because only
            ' ports of 1024 and above pass.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024) _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class


End Namespace
