' A client proxy for a SOAP service with four operations that take strings and return a string.
' Each operation has a blocking form and an asynchronous form. The blocking form calls Invoke and
' casts the first result. The asynchronous form calls InvokeAsync with a callback created on first
' use, and that callback wraps the outcome in per-operation event args and raises the matching
' event. The constructor reads the endpoint from application settings. The shadowed Url and
' UseDefaultCredentials properties share a flag, so that credentials switched on automatically for
' localhost are switched off when the endpoint moves away.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace email.nav
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://tempuri.org/")>  _
	Public Class Service1
		Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
		
		''' <summary>
		''' Each callback delegate stays Nothing until the first asynchronous call of its operation,
		''' then it is reused by later calls.
		''' </summary>
		Private PicOperationCompleted As System.Threading.SendOrPostCallback
		
		Private LinkOperationCompleted As System.Threading.SendOrPostCallback
		
		Private CLOperationCompleted As System.Threading.SendOrPostCallback
		
		Private RLOperationCompleted As System.Threading.SendOrPostCallback
		
		''' <summary>
		''' This is false only when the constructor itself enabled default credentials for a local
		''' endpoint, and that is the one case in which the Url setter may undo them.
		''' </summary>
		Private useDefaultCredentialsSetExplicitly As Boolean
		
		Public Sub New()
			MyBase.New
            ' This goes through the shadowing Url setter below, not straight to the base property.
            Me.Url = My.MySettings.Default.JalriTo_email_nav_Service1
            ' For localhost on port 1024 or higher, the constructor enables credentials through
            ' the shadowed setter, which marks them explicit. The next line then resets the flag
            ' to false, so the choice counts as automatic.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
				Me.UseDefaultCredentials = true
				Me.useDefaultCredentialsSetExplicitly = false
			Else
				' A non-local endpoint leaves credentials at the base default and marks them
				' explicit, so later Url changes never touch them.
				Me.useDefaultCredentialsSetExplicitly = true
			End If
		End Sub
		
		''' <summary>
		''' Example: the proxy is built with a localhost URL on port 8080, so credentials are on and
		''' the flag is false. Setting a remote host then meets all three conditions, and
		''' credentials turn off. If the caller had assigned UseDefaultCredentials, the flag would
		''' be true and they would stay.
		''' </summary>
		Public Shadows Property Url() As String
			Get
				Return MyBase.Url
			End Get
			Set
				If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
							AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
							AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
					' This writes the base property directly so the flag stays false, because the
					' shadowed setter would mark the value as explicit.
					MyBase.UseDefaultCredentials = false
				End If
				MyBase.Url = value
			End Set
		End Property
		
		''' <summary>
		''' Any assignment made here, even of the current value, marks the setting explicit. Because
		''' this is Shadows, code holding the object as its base type bypasses it and leaves the
		''' flag unchanged.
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
		''' Each event carries the result, error, cancellation state and user state of the matching
		''' asynchronous call.
		''' </summary>
		Public Event PicCompleted As PicCompletedEventHandler
		
		Public Event LinkCompleted As LinkCompletedEventHandler
		
		Public Event CLCompleted As CLCompletedEventHandler
		
		Public Event RLCompleted As RLCompletedEventHandler
		
		''' <summary>
		''' The four strings are sent as a wrapped document-literal request, and the call blocks
		''' until the reply arrives. A SOAP fault surfaces as an exception from Invoke. The array
		''' order must match the service's parameter order.
		''' </summary>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Pic", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function Pic(ByVal cust As String, ByVal car As String, ByVal camp As String, ByVal site As String) As String
			Dim results() As Object = Me.Invoke("Pic", New Object() {cust, car, camp, site})
			Return CType(results(0),String)
		End Function
		
		''' <summary>
		''' This overload passes Nothing as the user state.
		''' </summary>
		Public Overloads Sub PicAsync(ByVal cust As String, ByVal car As String, ByVal camp As String, ByVal site As String)
			Me.PicAsync(cust, car, camp, site, Nothing)
		End Sub
		
		''' <summary>
		''' This returns at once. userState is handed back in the completion args and is the key
		''' that CancelAsync uses.
		''' </summary>
		Public Overloads Sub PicAsync(ByVal cust As String, ByVal car As String, ByVal camp As String, ByVal site As String, ByVal userState As Object)
			If (Me.PicOperationCompleted Is Nothing) Then
				Me.PicOperationCompleted = AddressOf Me.OnPicOperationCompleted
			End If
			Me.InvokeAsync("Pic", New Object() {cust, car, camp, site}, Me.PicOperationCompleted, userState)
		End Sub
		
		''' <summary>
		''' This runs when an asynchronous Pic call finishes. The base class passes
		''' InvokeCompletedEventArgs, whose fields are copied into typed args.
		''' </summary>
		Private Sub OnPicOperationCompleted(ByVal arg As Object)
			' PicCompletedEvent is the event's implicit backing delegate. It is Nothing when no
			' handler is attached, and then the outcome is dropped.
			If (Not (Me.PicCompletedEvent) Is Nothing) Then
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				RaiseEvent PicCompleted(Me, New PicCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		''' <summary>
		''' This follows the same blocking pattern as Pic, with a fifth argument, website.
		''' </summary>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Link", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function Link(ByVal cust As String, ByVal car As String, ByVal camp As String, ByVal site As String, ByVal website As String) As String
			Dim results() As Object = Me.Invoke("Link", New Object() {cust, car, camp, site, website})
			Return CType(results(0),String)
		End Function
		
		''' <summary>
		''' This overload passes Nothing as the user state.
		''' </summary>
		Public Overloads Sub LinkAsync(ByVal cust As String, ByVal car As String, ByVal camp As String, ByVal site As String, ByVal website As String)
			Me.LinkAsync(cust, car, camp, site, website, Nothing)
		End Sub
		
		''' <summary>
		''' The callback is created once and reused, and userState comes back in
		''' LinkCompletedEventArgs.
		''' </summary>
		Public Overloads Sub LinkAsync(ByVal cust As String, ByVal car As String, ByVal camp As String, ByVal site As String, ByVal website As String, ByVal userState As Object)
			If (Me.LinkOperationCompleted Is Nothing) Then
				Me.LinkOperationCompleted = AddressOf Me.OnLinkOperationCompleted
			End If
			Me.InvokeAsync("Link", New Object() {cust, car, camp, site, website}, Me.LinkOperationCompleted, userState)
		End Sub
		
		''' <summary>
		''' The event is raised only when LinkCompleted has a subscriber.
		''' </summary>
		Private Sub OnLinkOperationCompleted(ByVal arg As Object)
			If (Not (Me.LinkCompletedEvent) Is Nothing) Then
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				RaiseEvent LinkCompleted(Me, New LinkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		''' <summary>
		''' This follows the same blocking pattern with three strings, sent in the order sit, cust,
		''' campID.
		''' </summary>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function CL(ByVal sit As String, ByVal cust As String, ByVal campID As String) As String
			Dim results() As Object = Me.Invoke("CL", New Object() {sit, cust, campID})
			Return CType(results(0),String)
		End Function
		
		''' <summary>
		''' This overload passes Nothing as the user state.
		''' </summary>
		Public Overloads Sub CLAsync(ByVal sit As String, ByVal cust As String, ByVal campID As String)
			Me.CLAsync(sit, cust, campID, Nothing)
		End Sub
		
		''' <summary>
		''' The callback is created once and reused, and userState comes back in
		''' CLCompletedEventArgs.
		''' </summary>
		Public Overloads Sub CLAsync(ByVal sit As String, ByVal cust As String, ByVal campID As String, ByVal userState As Object)
			If (Me.CLOperationCompleted Is Nothing) Then
				Me.CLOperationCompleted = AddressOf Me.OnCLOperationCompleted
			End If
			Me.InvokeAsync("CL", New Object() {sit, cust, campID}, Me.CLOperationCompleted, userState)
		End Sub
		
		''' <summary>
		''' The event is raised only when CLCompleted has a subscriber.
		''' </summary>
		Private Sub OnCLOperationCompleted(ByVal arg As Object)
			If (Not (Me.CLCompletedEvent) Is Nothing) Then
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				RaiseEvent CLCompleted(Me, New CLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		''' <summary>
		''' This is the single-argument operation and uses the same blocking pattern.
		''' </summary>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function RL(ByVal link As String) As String
			Dim results() As Object = Me.Invoke("RL", New Object() {link})
			Return CType(results(0),String)
		End Function
		
		''' <summary>
		''' This overload passes Nothing as the user state.
		''' </summary>
		Public Overloads Sub RLAsync(ByVal link As String)
			Me.RLAsync(link, Nothing)
		End Sub
		
		''' <summary>
		''' The callback is created once and reused, and userState comes back in
		''' RLCompletedEventArgs.
		''' </summary>
		Public Overloads Sub RLAsync(ByVal link As String, ByVal userState As Object)
			If (Me.RLOperationCompleted Is Nothing) Then
				Me.RLOperationCompleted = AddressOf Me.OnRLOperationCompleted
			End If
			Me.InvokeAsync("RL", New Object() {link}, Me.RLOperationCompleted, userState)
		End Sub
		
		''' <summary>
		''' The event is raised only when RLCompleted has a subscriber.
		''' </summary>
		Private Sub OnRLOperationCompleted(ByVal arg As Object)
			If (Not (Me.RLCompletedEvent) Is Nothing) Then
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				RaiseEvent RLCompleted(Me, New RLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		''' <summary>
		''' A cancelled call still raises its completion event, with Cancelled set, and reading
		''' Result on those args then throws.
		''' </summary>
		Public Shadows Sub CancelAsync(ByVal userState As Object)
			MyBase.CancelAsync(userState)
		End Sub
		
		Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
			If ((url Is Nothing)  _
						OrElse (url Is String.Empty)) Then
				Return false
			End If
            ' A relative or malformed URL makes the Uri constructor throw, and that exception
            ' reaches the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
						AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
				Return true
			End If
			Return false
		End Function
	End Class
	
	''' <summary>
	''' The raw result array of an asynchronous Pic call is kept here. Result checks for an error or
	''' cancellation before returning element 0 as a String.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class PicCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		''' <summary>
		''' Element 0 holds the response value.
		''' </summary>
		Private results() As Object
		
		''' <summary>
		''' This is Friend, so within this assembly these args are built by the proxy's completion
		''' callback.
		''' </summary>
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property Result() As String
			Get
				' This throws when the call failed or was cancelled, so results is read only after
				' success.
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),String)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' This has the same shape as PicCompletedEventArgs, for the Link operation.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class LinkCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		''' <summary>
		''' This rethrows a failure or cancellation before casting element 0.
		''' </summary>
		Public ReadOnly Property Result() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),String)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' This has the same shape as PicCompletedEventArgs, for the CL operation.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class CLCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		''' <summary>
		''' This rethrows a failure or cancellation before casting element 0.
		''' </summary>
		Public ReadOnly Property Result() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),String)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' This has the same shape as PicCompletedEventArgs, for the RL operation.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class RLCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		''' <summary>
		''' This rethrows a failure or cancellation before casting element 0.
		''' </summary>
		Public ReadOnly Property Result() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),String)
			End Get
		End Property
	End Class

End Namespace
