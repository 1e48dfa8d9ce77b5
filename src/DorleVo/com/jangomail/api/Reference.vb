' Client proxy for a SOAP web service: each remote operation is exposed as a blocking function
' plus a pair of asynchronous overloads, and a family of AsyncCompletedEventArgs subclasses
' carries results back from asynchronous calls. Blocking calls go through the base class's Invoke,
' which serializes the argument array into a request and returns the deserialized response values
' as an Object array whose first element is the operation's return value. Asynchronous calls go
' through InvokeAsync with a cached callback delegate. When the call ends, that callback wraps the
' outcome in a typed event-args object and raises the matching Completed event. Reading Result on
' those args rethrows any failure or cancellation instead of returning a value.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.jangomail.api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetReplies_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetReplies_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Data.DataSet
            ' Invoke finds the SOAP metadata by this method name, so the string must stay equal to
            ' the function's name. The array must list the arguments in the declared parameter
            ' order, because they are serialized by position.
            Dim results() As Object = Me.Invoke("Reports_GetReplies_DataSet", New Object() {Username, Password, JobID})
            ' Index 0 of the response array holds the return value. CType throws
            ' InvalidCastException if the deserialized object is not a DataSet, and passes Nothing
            ' through unchanged when the response carries no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetReplies_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            ' Passes Nothing as userState, so a handler cannot tell this call apart from other
            ' calls started through this overload.
            Me.Reports_GetReplies_DataSetAsync(Username, Password, JobID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetReplies_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and kept in a field,
            ' so later calls reuse the same instance.
            If (Me.Reports_GetReplies_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetReplies_DataSetOperationCompleted = AddressOf Me.OnReports_GetReplies_DataSetOperationCompleted
            End If
            ' Returns at once without waiting for the response. The outcome is delivered later to
            ' the cached callback together with userState, which is handed back untouched in the
            ' event args.
            Me.InvokeAsync("Reports_GetReplies_DataSet", New Object() {Username, Password, JobID}, Me.Reports_GetReplies_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for InvokeAsync. It turns the base class's untyped outcome into the
        ''' typed args for this operation's event.
        ''' </summary>
        Private Sub OnReports_GetReplies_DataSetOperationCompleted(ByVal arg As Object)
            ' In VB, Reports_GetReplies_DataSetCompletedEvent is the hidden delegate field behind
            ' the event. When no handler is attached it is Nothing, and the args are never built.
            If (Not (Me.Reports_GetReplies_DataSetCompletedEvent) Is Nothing) Then
                ' The argument arrives as Object through the callback delegate, but InvokeAsync
                ' always supplies InvokeCompletedEventArgs, so the cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results may be Nothing when the call failed or was cancelled. Error, Cancelled
                ' and UserState are forwarded so that Result can throw on access instead of
                ' returning a bad value.
                RaiseEvent Reports_GetReplies_DataSetCompleted(Me, New Reports_GetReplies_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetReplies_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetReplies_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' The three delimiter and qualifier strings are sent exactly as given, with no
            ' client-side check. How rows and columns are delimited in the returned text therefore
            ' depends wholly on the values passed here.
            Dim results() As Object = Me.Invoke("Reports_GetReplies_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier})
            ' Returns Nothing if the response has no return element. An empty reply yields an
            ' empty string rather than Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetReplies_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            ' Delegates to the full overload with no userState. All six arguments keep their
            ' order.
            Me.Reports_GetReplies_StringAsync(Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetReplies_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' Reuses the string operation's own cached delegate, kept separate from the DataSet
            ' and XML variants so each callback raises only its own event.
            If (Me.Reports_GetReplies_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetReplies_StringOperationCompleted = AddressOf Me.OnReports_GetReplies_StringOperationCompleted
            End If
            ' The argument array mirrors the blocking call's array; a change to one must be made
            ' in the other.
            Me.InvokeAsync("Reports_GetReplies_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetReplies_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous string request, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnReports_GetReplies_StringOperationCompleted(ByVal arg As Object)
            ' Raising is skipped when nobody has subscribed. A call started with no handler
            ' attached still runs, but its result is dropped.
            If (Not (Me.Reports_GetReplies_StringCompletedEvent) Is Nothing) Then
                ' Gives access to Results, Error, Cancelled and UserState from the base completion
                ' data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string args class casts Results(0) only when Result is read, so a failed
                ' call does not throw here.
                RaiseEvent Reports_GetReplies_StringCompleted(Me, New Reports_GetReplies_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetReplies_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetReplies_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Xml.XmlNode
            ' The XML variant takes the same three arguments as the DataSet variant; only the
            ' operation name and the return type differ.
            Dim results() As Object = Me.Invoke("Reports_GetReplies_XML", New Object() {Username, Password, JobID})
            ' The node comes from the deserialized response element, and the caller receives it as
            ' an XmlNode rather than a typed object.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetReplies_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            ' Delegates to the userState overload with Nothing.
            Me.Reports_GetReplies_XMLAsync(Username, Password, JobID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetReplies_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' Lazily binds the XML callback the first time this operation runs asynchronously.
            If (Me.Reports_GetReplies_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetReplies_XMLOperationCompleted = AddressOf Me.OnReports_GetReplies_XMLOperationCompleted
            End If
            ' Uses the same operation name as the blocking call, so both share the attribute
            ' metadata on Reports_GetReplies_XML.
            Me.InvokeAsync("Reports_GetReplies_XML", New Object() {Username, Password, JobID}, Me.Reports_GetReplies_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the asynchronous XML request. It follows the same pattern as the
        ''' other callbacks, with XML-specific args.
        ''' </summary>
        Private Sub OnReports_GetReplies_XMLOperationCompleted(ByVal arg As Object)
            ' Checks the hidden delegate field behind Reports_GetReplies_XMLCompleted so the args
            ' are only allocated when a handler exists.
            If (Not (Me.Reports_GetReplies_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each event is raised with Me as sender, so one handler can serve several proxy
                ' instances and tell them apart by sender.
                RaiseEvent Reports_GetReplies_XMLCompleted(Me, New Reports_GetReplies_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMassEmailInformation_DataSet(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' BeginDate, EndDate, SortBy and SortOrder travel as plain strings. Nothing here
            ' parses or checks them, so formatting rules are enforced only by the service.
            Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_DataSet", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder})
            ' A DataSet response is rebuilt from the returned schema and data; an absent value
            ' gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String)
            ' Convenience overload. Handlers receive Nothing as UserState.
            Me.Reports_GetMassEmailInformation_DataSetAsync(Username, Password, BeginDate, EndDate, SortBy, SortOrder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' Each operation has its own delegate field, so a change to this method's callback
            ' affects no other operation.
            If (Me.Reports_GetMassEmailInformation_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetMassEmailInformation_DataSetOperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_DataSetOperationCompleted
            End If
            ' The argument order here must match the blocking
            ' Reports_GetMassEmailInformation_DataSet exactly, since both build the same SOAP
            ' request.
            Me.InvokeAsync("Reports_GetMassEmailInformation_DataSet", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder}, Me.Reports_GetMassEmailInformation_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped completion callback to the typed DataSet completion event for this
        ''' operation.
        ''' </summary>
        Private Sub OnReports_GetMassEmailInformation_DataSetOperationCompleted(ByVal arg As Object)
            ' Nothing means no subscriber. Handlers must be attached before the response arrives
            ' or the completion is missed.
            If (Not (Me.Reports_GetMassEmailInformation_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The outcome fields are copied across one to one into the operation-specific
                ' args.
                RaiseEvent Reports_GetMassEmailInformation_DataSetCompleted(Me, New Reports_GetMassEmailInformation_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMassEmailInformation_XML(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            ' Same request shape as the DataSet variant. Only the operation name, and so the
            ' response format, differs.
            Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_XML", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder})
            ' The XmlNode is returned as deserialized, without further parsing.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String)
            ' Forwards with a Nothing userState.
            Me.Reports_GetMassEmailInformation_XMLAsync(Username, Password, BeginDate, EndDate, SortBy, SortOrder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' Lazily creates the callback for the XML mass-email operation and keeps it for later
            ' calls.
            If (Me.Reports_GetMassEmailInformation_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetMassEmailInformation_XMLOperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_XMLOperationCompleted
            End If
            ' Pairs with Reports_GetMassEmailInformation_XML. Both rely on the same name string
            ' matching that method.
            Me.InvokeAsync("Reports_GetMassEmailInformation_XML", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder}, Me.Reports_GetMassEmailInformation_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous XML mass-email request.
        ''' </summary>
        Private Sub OnReports_GetMassEmailInformation_XMLOperationCompleted(ByVal arg As Object)
            ' Skips the cast and allocation when the event has no handler.
            If (Not (Me.Reports_GetMassEmailInformation_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on the new args throws if Error is set or the call was cancelled.
                RaiseEvent Reports_GetMassEmailInformation_XMLCompleted(Me, New Reports_GetMassEmailInformation_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class, which stops the pending request started with this same
            ' userState object. That request's completion then reports Cancelled as True, and
            ' reading Result throws. Calls started without a userState share Nothing as their key.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Reports True only for an absolute URL whose host is localhost, in any letter case, and
        ''' whose port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Null input returns False before the Uri constructor, which would throw on it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw UriFormatException
            ' instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMassEmailInformation_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values from the completed call. Only element 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend restricts creation to this assembly, where the completion callbacks build these
        ''' args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the exception, the cancel flag and the caller's state for
            ' RaiseExceptionIfNecessary and UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws if the call failed, wrapping Error in TargetInvocationException, or
                ' throws InvalidOperationException if it was cancelled. Result is therefore only
                ' readable after a successful call.
                Me.RaiseExceptionIfNecessary
                ' Nothing in results(0) comes back as Nothing rather than an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMassEmailInformation_DataSet2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array is stored as passed, and nothing is read from it until Result is accessed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing the exception to the base lets Error report it to handlers that check it
            ' before reading Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' A value that is not a DataSet raises InvalidCastException here, inside the event
                ' handler, not when the args are built.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMassEmailInformation_XML2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response values for an asynchronous XML call. Index 0 is the returned node.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Cancelled and the exception are fixed at construction, so Result behaves the same on
            ' every read.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Handlers should test Error and Cancelled first, or be ready for the exception
                ' thrown here.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMassEmailInformation_String2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array is kept whole, though Result reads only index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored unvalidated. A Nothing array is only a problem if Result is read after a
            ' successful outcome.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The string is returned as the service sent it, with no trimming or decoding.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the deserialized response for the asynchronous DataSet variant.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-part signature as the other args, matching what the completion callbacks pass.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards the cast: after an error or a cancel, Results may be Nothing, so this
                ' check must come before the indexing below.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the raw response values until a handler reads Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The userState given here is the object supplied to the asynchronous call, available
            ' through UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when the response held no value.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the XML response, read lazily.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Rethrows the stored failure so a handler cannot read a result that was never
                ' received.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_DataSet2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result reads only element 0 of this array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference given by the caller.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' The DataSet is handed out as-is; a handler that changes it changes the instance
                ' any other reader of Result sees.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_String2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response values for an asynchronous call that returns a string.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The check must stay before the cast; after a failure, reading results(0) could
                ' throw IndexOutOfRange or NullReference instead of the real error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_XML2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the XML response until Result is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read returns the same stored node, not a new one.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_DeleteAllMembersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array from an operation whose only return value is a string.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy is made; the args share the array built by the completion callback.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call makes this throw InvalidOperationException even if results
                ' holds data.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_DeleteBulkMembersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response storage for the asynchronous call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned text is passed through unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMember_ByAddress_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the DataSet response for a single-member lookup.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing is returned when the response carried no DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMember_ByAddress_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the XML response for a single-member lookup.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast to XmlNode; any other node type throws InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMember_ByID_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array; only index 0 is used.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Same casting rule as the other DataSet results.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetSentMessageCountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array for an operation returning a whole number.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Unlike the reference-typed results, a Nothing in results(0) converts to 0 here.
                ' CType(Nothing, Integer) yields 0, so a missing value reads as a zero count.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMember_ByID_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML response storage for a lookup by ID.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws first if the call failed or was cancelled, then returns the node.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMembers_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the DataSet for a multi-member request.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' The whole result set arrives at once as one DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMembers_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the string response for a multi-member request.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned text is not split or parsed here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMembers_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the XML response for a multi-member request.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                Me.RaiseExceptionIfNecessary
                ' Returned as one XmlNode for the caller to walk.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PauseMassEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the string response of the pause request.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned status text is given to the handler unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResumeMassEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the string response of the resume request.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing if the service sent no value.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetPageViews_DatasetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the DataSet response for the page-view report.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' The DataSet is cast from results(0) only after the failure check passes.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetPageViews_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the XML response for the page-view report.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored node on each read once the outcome is known to be a success.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
End Namespace
