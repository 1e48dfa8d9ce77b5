' Client proxy for a remote SOAP mobile-number validation and code-verification service, together
' with the XML-serialized request and reply types it exchanges. MobileValidation sends each
' operation through the base SoapHttpClientProtocol, either blocking through Invoke or
' non-blocking through InvokeAsync, and takes the first element of the returned object array as
' the typed result. For each asynchronous operation a completion delegate is created on first use.
' When the call ends, that delegate wraps the raw results in an operation-specific
' AsyncCompletedEventArgs subclass and raises the matching event, but only if a handler is
' attached. The Url and UseDefaultCredentials shadows share a flag recording whether credentials
' were chosen explicitly, so that moving away from a local endpoint turns default credentials off
' only when the caller never set them. Both reply types carry a Status object with success, error
' message and remaining credits next to their operation-specific fields.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace uk.co.data8.webservices.mobilevalidation
    
    ''' <summary>
    ''' Each public operation comes as a blocking method plus two asynchronous overloads, and its
    ''' SOAP action and request/response namespaces are fixed by the method attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MobileValidationSoap", [Namespace]:="http://www.data-8.co.uk/integr8")>  _
    Public Class MobileValidation
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Cached completion delegates, one per asynchronous operation; each is assigned on the
        ''' first call of that operation's Async overload and then reused, and the base class calls
        ''' it with an InvokeCompletedEventArgs when the call ends.
        ''' </summary>
        Private IsValidSimpleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsValidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsValidMultipleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CodeVerifySimpleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CodeVerifyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once credentials count as decided, either by a caller assignment or because the
        ''' constructor URL was not local; false only while the constructor's local-endpoint default
        ''' is in force. The Url setter reads it to decide whether to undo that default.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below, not only the base property.
            Me.Url = Global.DorleVo.My.MySettings.Default.DorleVo_uk_co_data8_webservices_mobilevalidation_MobileValidation
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must come after the line above, because the UseDefaultCredentials setter just
                ' set this flag to true; clearing it marks default credentials as an automatic
                ' choice that the Url setter may later reverse.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting endpoint counts as an explicit choice, so later Url changes
                ' never reset UseDefaultCredentials for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base Url so that a change of endpoint can withdraw default credentials that
        ''' were switched on only because the service was local.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: constructed with a localhost URL on port 8080, UseDefaultCredentials
                ' never assigned, then Url set to a remote host; all three tests hold, so default
                ' credentials are turned off before the new URL is stored. Moving from one local
                ' URL to another, or any change after an explicit UseDefaultCredentials
                ' assignment, leaves them unchanged.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit-choice flag stays false;
                    ' setting a local URL again later does not switch default credentials back on.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored only after the checks, so they compare the old URL with the new value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hides the base property so that every assignment made by callers is recorded as an
        ''' explicit choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' From now on the Url setter leaves credentials alone, whatever URLs follow.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Completion events for the asynchronous overloads; each is raised from that operation's
        ''' completion delegate, and only when at least one handler is attached.
        ''' </summary>
        Public Event IsValidSimpleCompleted As IsValidSimpleCompletedEventHandler
        
        Public Event IsValidCompleted As IsValidCompletedEventHandler
        
        Public Event IsValidMultipleCompleted As IsValidMultipleCompletedEventHandler
        
        Public Event CodeVerifySimpleCompleted As CodeVerifySimpleCompletedEventHandler
        
        Public Event CodeVerifyCompleted As CodeVerifyCompletedEventHandler
        
        ''' <summary>
        ''' Sends username, password and number in this order as a wrapped document-literal request;
        ''' a SOAP fault from the service surfaces as an exception thrown from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.data-8.co.uk/integr8/IsValidSimple", RequestNamespace:="http://www.data-8.co.uk/integr8", ResponseNamespace:="http://www.data-8.co.uk/integr8", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsValidSimple(ByVal username As String, ByVal password As String, ByVal number As String) As MobileValidationOutput
            Dim results() As Object = Me.Invoke("IsValidSimple", New Object() {username, password, number})
            ' The reply array holds the return value first; CType throws InvalidCastException if
            ' that slot holds any other type.
            Return CType(results(0),MobileValidationOutput)
        End Function
        
        ''' <summary>
        ''' Overload with no user state; the outcome arrives only through IsValidSimpleCompleted.
        ''' </summary>
        Public Overloads Sub IsValidSimpleAsync(ByVal username As String, ByVal password As String, ByVal number As String)
            Me.IsValidSimpleAsync(username, password, number, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passes the arguments in the same order as IsValidSimple; userState is handed back on the
        ''' event args and is the key that CancelAsync matches.
        ''' </summary>
        Public Overloads Sub IsValidSimpleAsync(ByVal username As String, ByVal password As String, ByVal number As String, ByVal userState As Object)
            If (Me.IsValidSimpleOperationCompleted Is Nothing) Then
                Me.IsValidSimpleOperationCompleted = AddressOf Me.OnIsValidSimpleOperationCompleted
            End If
            Me.InvokeAsync("IsValidSimple", New Object() {username, password, number}, Me.IsValidSimpleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call ends, whether it succeeded, failed or was cancelled.
        ''' With no handler attached, the outcome, including any error, is dropped without notice.
        ''' </summary>
        Private Sub OnIsValidSimpleOperationCompleted(ByVal arg As Object)
            ' IsValidSimpleCompletedEvent is the hidden delegate field behind the event, so this
            ' test checks whether anyone has subscribed.
            If (Not (Me.IsValidSimpleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array is passed on unread; the typed cast happens only when a
                ' handler reads Result.
                RaiseEvent IsValidSimpleCompleted(Me, New IsValidSimpleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like IsValidSimple but adds an options array as the fourth request argument, passed
        ''' through unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.data-8.co.uk/integr8/IsValid", RequestNamespace:="http://www.data-8.co.uk/integr8", ResponseNamespace:="http://www.data-8.co.uk/integr8", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsValid(ByVal username As String, ByVal password As String, ByVal number As String, ByVal options() As [Option]) As MobileValidationOutput
            Dim results() As Object = Me.Invoke("IsValid", New Object() {username, password, number, options})
            Return CType(results(0),MobileValidationOutput)
        End Function
        
        Public Overloads Sub IsValidAsync(ByVal username As String, ByVal password As String, ByVal number As String, ByVal options() As [Option])
            Me.IsValidAsync(username, password, number, options, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as IsValidSimpleAsync, with the options array kept in fourth position.
        ''' </summary>
        Public Overloads Sub IsValidAsync(ByVal username As String, ByVal password As String, ByVal number As String, ByVal options() As [Option], ByVal userState As Object)
            If (Me.IsValidOperationCompleted Is Nothing) Then
                Me.IsValidOperationCompleted = AddressOf Me.OnIsValidOperationCompleted
            End If
            Me.InvokeAsync("IsValid", New Object() {username, password, number, options}, Me.IsValidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same subscriber check and wrapping as OnIsValidSimpleOperationCompleted, raising
        ''' IsValidCompleted.
        ''' </summary>
        Private Sub OnIsValidOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsValidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsValidCompleted(Me, New IsValidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Validates several numbers in one request; the reply is an array of outputs taken as a
        ''' whole from the first reply slot, and its length and order are whatever the service
        ''' returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.data-8.co.uk/integr8/IsValidMultiple", RequestNamespace:="http://www.data-8.co.uk/integr8", ResponseNamespace:="http://www.data-8.co.uk/integr8", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsValidMultiple(ByVal username As String, ByVal password As String, ByVal requests() As String, ByVal options() As [Option]) As MobileValidationOutput()
            Dim results() As Object = Me.Invoke("IsValidMultiple", New Object() {username, password, requests, options})
            Return CType(results(0),MobileValidationOutput())
        End Function
        
        Public Overloads Sub IsValidMultipleAsync(ByVal username As String, ByVal password As String, ByVal requests() As String, ByVal options() As [Option])
            Me.IsValidMultipleAsync(username, password, requests, options, Nothing)
        End Sub
        
        Public Overloads Sub IsValidMultipleAsync(ByVal username As String, ByVal password As String, ByVal requests() As String, ByVal options() As [Option], ByVal userState As Object)
            If (Me.IsValidMultipleOperationCompleted Is Nothing) Then
                Me.IsValidMultipleOperationCompleted = AddressOf Me.OnIsValidMultipleOperationCompleted
            End If
            Me.InvokeAsync("IsValidMultiple", New Object() {username, password, requests, options}, Me.IsValidMultipleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same subscriber check and wrapping as the other completion handlers, raising
        ''' IsValidMultipleCompleted.
        ''' </summary>
        Private Sub OnIsValidMultipleOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsValidMultipleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsValidMultipleCompleted(Me, New IsValidMultipleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the credentials with mobile, sender and template in this order and returns the
        ''' Status and Code carried in the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.data-8.co.uk/integr8/CodeVerifySimple", RequestNamespace:="http://www.data-8.co.uk/integr8", ResponseNamespace:="http://www.data-8.co.uk/integr8", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CodeVerifySimple(ByVal username As String, ByVal password As String, ByVal mobile As String, ByVal sender As String, ByVal template As String) As MobileCodeVerificationOutput
            Dim results() As Object = Me.Invoke("CodeVerifySimple", New Object() {username, password, mobile, sender, template})
            Return CType(results(0),MobileCodeVerificationOutput)
        End Function
        
        Public Overloads Sub CodeVerifySimpleAsync(ByVal username As String, ByVal password As String, ByVal mobile As String, ByVal sender As String, ByVal template As String)
            Me.CodeVerifySimpleAsync(username, password, mobile, sender, template, Nothing)
        End Sub
        
        Public Overloads Sub CodeVerifySimpleAsync(ByVal username As String, ByVal password As String, ByVal mobile As String, ByVal sender As String, ByVal template As String, ByVal userState As Object)
            If (Me.CodeVerifySimpleOperationCompleted Is Nothing) Then
                Me.CodeVerifySimpleOperationCompleted = AddressOf Me.OnCodeVerifySimpleOperationCompleted
            End If
            Me.InvokeAsync("CodeVerifySimple", New Object() {username, password, mobile, sender, template}, Me.CodeVerifySimpleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same subscriber check and wrapping as the other completion handlers, raising
        ''' CodeVerifySimpleCompleted.
        ''' </summary>
        Private Sub OnCodeVerifySimpleOperationCompleted(ByVal arg As Object)
            If (Not (Me.CodeVerifySimpleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CodeVerifySimpleCompleted(Me, New CodeVerifySimpleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CodeVerifySimple plus an options array as the sixth request argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.data-8.co.uk/integr8/CodeVerify", RequestNamespace:="http://www.data-8.co.uk/integr8", ResponseNamespace:="http://www.data-8.co.uk/integr8", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CodeVerify(ByVal username As String, ByVal password As String, ByVal mobile As String, ByVal sender As String, ByVal template As String, ByVal options() As [Option]) As MobileCodeVerificationOutput
            Dim results() As Object = Me.Invoke("CodeVerify", New Object() {username, password, mobile, sender, template, options})
            Return CType(results(0),MobileCodeVerificationOutput)
        End Function
        
        Public Overloads Sub CodeVerifyAsync(ByVal username As String, ByVal password As String, ByVal mobile As String, ByVal sender As String, ByVal template As String, ByVal options() As [Option])
            Me.CodeVerifyAsync(username, password, mobile, sender, template, options, Nothing)
        End Sub
        
        Public Overloads Sub CodeVerifyAsync(ByVal username As String, ByVal password As String, ByVal mobile As String, ByVal sender As String, ByVal template As String, ByVal options() As [Option], ByVal userState As Object)
            If (Me.CodeVerifyOperationCompleted Is Nothing) Then
                Me.CodeVerifyOperationCompleted = AddressOf Me.OnCodeVerifyOperationCompleted
            End If
            Me.InvokeAsync("CodeVerify", New Object() {username, password, mobile, sender, template, options}, Me.CodeVerifyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same subscriber check and wrapping as the other completion handlers, raising
        ''' CodeVerifyCompleted.
        ''' </summary>
        Private Sub OnCodeVerifyOperationCompleted(ByVal arg As Object)
            If (Not (Me.CodeVerifyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CodeVerifyCompleted(Me, New CodeVerifyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call started with this same userState object; its
        ''' completion event then reports Cancelled, and reading Result on those args throws.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats a URL as local when its host is localhost in any letter case and its port is 1024
        ''' or above. A localhost URL on port 8080 gives True. Localhost on the default HTTP port 80
        ''' gives False, as does any other host on any port. Nothing or an empty string gives False
        ''' without parsing. A non-empty string that is not an absolute URI makes the Uri
        ''' constructor throw.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal serviceUrl As String) As Boolean
            If ((serviceUrl Is Nothing)  _
                        OrElse (serviceUrl Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(serviceUrl)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Reply of the three validation operations, filled from XML elements matched to property names
    ''' in the service namespace. Status reports the call outcome, Result holds a
    ''' MobileValidationStatus, and the remaining strings are stored exactly as returned, with no
    ''' checks on this side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2612.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.data-8.co.uk/integr8")>  _
    Public Class MobileValidationOutput
        
        Private statusField As Status
        
        Private resultField As MobileValidationStatus
        
        Private countryISOField As String
        
        Private organisationField As String
        
        Private networkNameField As String
        
        Private networkTypeField As String
        
        ''' <summary>
        ''' Kept as a string, so its value is passed through as text rather than parsed to a
        ''' Boolean.
        ''' </summary>
        Private portedField As String
        
        Private portedFromOrganisationField As String
        
        Private portedFromNetworkField As String
        
        Private locationISOField As String
        
        Public Property Status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Result() As MobileValidationStatus
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
            End Set
        End Property
        
        Public Property CountryISO() As String
            Get
                Return Me.countryISOField
            End Get
            Set
                Me.countryISOField = value
            End Set
        End Property
        
        Public Property Organisation() As String
            Get
                Return Me.organisationField
            End Get
            Set
                Me.organisationField = value
            End Set
        End Property
        
        Public Property NetworkName() As String
            Get
                Return Me.networkNameField
            End Get
            Set
                Me.networkNameField = value
            End Set
        End Property
        
        Public Property NetworkType() As String
            Get
                Return Me.networkTypeField
            End Get
            Set
                Me.networkTypeField = value
            End Set
        End Property
        
        Public Property Ported() As String
            Get
                Return Me.portedField
            End Get
            Set
                Me.portedField = value
            End Set
        End Property
        
        Public Property PortedFromOrganisation() As String
            Get
                Return Me.portedFromOrganisationField
            End Get
            Set
                Me.portedFromOrganisationField = value
            End Set
        End Property
        
        Public Property PortedFromNetwork() As String
            Get
                Return Me.portedFromNetworkField
            End Get
            Set
                Me.portedFromNetworkField = value
            End Set
        End Property
        
        Public Property LocationISO() As String
            Get
                Return Me.locationISOField
            End Get
            Set
                Me.locationISOField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Status block shared by both reply types here; callers should read Success and ErrorMessage
    ''' before relying on the other reply fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2612.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.data-8.co.uk/integr8")>  _
    Public Class Status
        
        Private successField As Boolean
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Single precision keeps whole numbers exact only up to 16,777,216; a count of 16,777,217
        ''' reads back as 16,777,216.
        ''' </summary>
        Private creditsRemainingField As Single
        
        Public Property Success() As Boolean
            Get
                Return Me.successField
            End Get
            Set
                Me.successField = value
            End Set
        End Property
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property CreditsRemaining() As Single
            Get
                Return Me.creditsRemainingField
            End Get
            Set
                Me.creditsRemainingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply of the two code-verification operations: the shared Status plus the Code string
    ''' returned by the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2612.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.data-8.co.uk/integr8")>  _
    Public Class MobileCodeVerificationOutput
        
        Private statusField As Status
        
        Private codeField As String
        
        Public Property Status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Name/value pair; arrays of these carry optional settings into IsValid, IsValidMultiple and
    ''' CodeVerify. The name is bracketed because Option is a Visual Basic keyword.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2612.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.data-8.co.uk/integr8")>  _
    Public Class [Option]
        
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
    ''' Event args for IsValidSimpleCompleted; they hold the raw reply array and delay the cast
    ''' until Result is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IsValidSimpleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, such as the proxy's completion handler, can
        ''' create these args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As MobileValidationOutput
            Get
                ' Throws before any cast if the call failed or was cancelled: a stored error is
                ' rethrown wrapped in a TargetInvocationException, and cancellation raises
                ' InvalidOperationException. Handlers should check Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' Index 0 is the return value, matching what the blocking IsValidSimple returns.
                Return CType(Me.results(0),MobileValidationOutput)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event args for IsValidCompleted, with the same deferred cast and error check as
    ''' IsValidSimpleCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IsValidCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As MobileValidationOutput
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),MobileValidationOutput)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event args for IsValidMultipleCompleted; Result casts the first slot to the whole output
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IsValidMultipleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As MobileValidationOutput()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),MobileValidationOutput())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event args for CodeVerifySimpleCompleted, with the same deferred cast and error check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CodeVerifySimpleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As MobileCodeVerificationOutput
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),MobileCodeVerificationOutput)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event args for CodeVerifyCompleted, with the same deferred cast and error check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CodeVerifyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As MobileCodeVerificationOutput
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),MobileCodeVerificationOutput)
            End Get
        End Property
    End Class
    
End Namespace
