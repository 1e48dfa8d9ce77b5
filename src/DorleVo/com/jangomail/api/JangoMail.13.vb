Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.jangomail.api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the complaints DataSet query; InvokeAsync calls it once per
        ''' finished call, whether the call succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnReports_GetComplaintsByTransactionalGroup_DataSetOperationCompleted(ByVal arg As Object)
            ' Reads the backing field of the Completed event; with no handler attached, the result
            ' is dropped without building event args, so subscribing after the call has finished
            ' gets nothing.
            If (Not (Me.Reports_GetComplaintsByTransactionalGroup_DataSetCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its outcome as a plain Object, so it is cast back to reach
                ' Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed over unopened, along with any transport or
                ' SOAP error, the cancel flag, and the userState supplied when the call started,
                ' so a handler can match this completion to its request.
                RaiseEvent Reports_GetComplaintsByTransactionalGroup_DataSetCompleted(Me, New Reports_GetComplaintsByTransactionalGroup_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetComplaintsByTransactionalGroup_String", RequestNamespace:="http://api.jangomail.com/",  ResponseNamespace:="http://api.jangomail.com/",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetComplaintsByTransactionalGroup_String(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal GroupID As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' The array order must follow the declared parameter order, because Invoke maps values
            ' to request elements by position, using the metadata of the method whose name is the
            ' first argument; that name must equal this method's own name. Here there are eight
            ' values, so GroupID sits at index 4 and TextQualifier at index 7.
            Dim results() As Object = Me.Invoke("Reports_GetComplaintsByTransactionalGroup_String", New Object() {Username, Password, BeginDate, EndDate, GroupID, RowDelimiter, ColDelimiter, TextQualifier})
            ' Invoke returns one entry for the return value plus one for each ByRef parameter;
            ' with no ByRef parameters, index 0 is the entire response, and a SOAP fault or
            ' network failure has already been thrown by Invoke before this line.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetComplaintsByTransactionalGroup_StringAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal GroupID As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            ' Starts the call with userState Nothing, so the Completed handler sees Nothing in
            ' UserState and cannot tell this call apart from others started through this overload.
            Me.Reports_GetComplaintsByTransactionalGroup_StringAsync(Username, Password, BeginDate, EndDate, GroupID, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetComplaintsByTransactionalGroup_StringAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal GroupID As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call of this operation and
            ' reused by every later one, so all outstanding calls share it.
            If (Me.Reports_GetComplaintsByTransactionalGroup_StringOperationCompleted Is Nothing) Then
                ' Binding the private handler of this instance means the Completed event fires on
                ' the proxy that started the call.
                Me.Reports_GetComplaintsByTransactionalGroup_StringOperationCompleted = AddressOf Me.OnReports_GetComplaintsByTransactionalGroup_StringOperationCompleted
            End If
            ' Returns immediately; when the request finishes, the stored delegate is posted
            ' through the synchronization context captured here (for example a UI thread), with
            ' the outcome packed as InvokeCompletedEventArgs and userState attached.
            Me.InvokeAsync("Reports_GetComplaintsByTransactionalGroup_String", New Object() {Username, Password, BeginDate, EndDate, GroupID, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetComplaintsByTransactionalGroup_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the delimited-string complaints query, structured the same as
        ''' the DataSet one.
        ''' </summary>
        Private Sub OnReports_GetComplaintsByTransactionalGroup_StringOperationCompleted(ByVal arg As Object)
            ' With no subscriber the returned string is discarded, and no error is reported
            ' anywhere.
            If (Not (Me.Reports_GetComplaintsByTransactionalGroup_StringCompletedEvent) Is Nothing) Then
                ' The cast recovers the fields that InvokeAsync filled in for this call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the raw Object array; the string stays at index 0 inside it.
                RaiseEvent Reports_GetComplaintsByTransactionalGroup_StringCompleted(Me, New Reports_GetComplaintsByTransactionalGroup_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetOpens_DataSet", RequestNamespace:="http://api.jangomail.com/",  ResponseNamespace:="http://api.jangomail.com/",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetOpens_DataSet(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Data.DataSet
            ' Seven values in signature order; TransactionalGroupID is boxed as an Integer at
            ' index 2, so it is serialized as a numeric element rather than as text like the
            ' GroupID string of the complaints query.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetOpens_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate})
            ' The response element is deserialized into a DataSet; CType only fails, with
            ' InvalidCastException, if index 0 holds some other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetOpens_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String)
            ' Convenience overload: forwards every argument unchanged and adds Nothing as
            ' userState.
            Me.Reports_Transactional_GetOpens_DataSetAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetOpens_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' The delegate field for the opens DataSet operation is filled once and then left in
            ' place.
            If (Me.Reports_Transactional_GetOpens_DataSetOperationCompleted Is Nothing) Then
                ' Points the field at the matching private handler, which raises the opens DataSet
                ' Completed event.
                Me.Reports_Transactional_GetOpens_DataSetOperationCompleted = AddressOf Me.OnReports_Transactional_GetOpens_DataSetOperationCompleted
            End If
            ' The array here must stay identical in order to the one in the blocking function,
            ' since both feed the same operation name and the same parameter metadata.
            Me.InvokeAsync("Reports_Transactional_GetOpens_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, Me.Reports_Transactional_GetOpens_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each async opens DataSet call, after success, failure or cancellation.
        ''' </summary>
        Private Sub OnReports_Transactional_GetOpens_DataSetOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the DataSet produced by the call is thrown away.
            If (Not (Me.Reports_Transactional_GetOpens_DataSetCompletedEvent) Is Nothing) Then
                ' Recovers the outcome fields from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed back exactly as given to the async starter, possibly
                ' Nothing.
                RaiseEvent Reports_Transactional_GetOpens_DataSetCompleted(Me, New Reports_Transactional_GetOpens_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetOpens_XML", RequestNamespace:="http://api.jangomail.com/",  ResponseNamespace:="http://api.jangomail.com/",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetOpens_XML(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Xml.XmlNode
            ' Same seven values at the same indexes as the DataSet variant; only the operation
            ' name differs, and that name alone selects the XML response shape.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetOpens_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate})
            ' The response comes back as an untyped XmlNode instead of a DataSet, so callers must
            ' navigate the nodes themselves.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetOpens_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String)
            ' Forwards to the full overload with userState Nothing.
            Me.Reports_Transactional_GetOpens_XMLAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetOpens_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' First async call for the opens XML operation creates the callback; later calls reuse
            ' it.
            If (Me.Reports_Transactional_GetOpens_XMLOperationCompleted Is Nothing) Then
                ' Binds the handler that raises the opens XML Completed event.
                Me.Reports_Transactional_GetOpens_XMLOperationCompleted = AddressOf Me.OnReports_Transactional_GetOpens_XMLOperationCompleted
            End If
            ' Queues the request and returns; completion arrives later through the stored
            ' delegate.
            Me.InvokeAsync("Reports_Transactional_GetOpens_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, Me.Reports_Transactional_GetOpens_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the opens XML query.
        ''' </summary>
        Private Sub OnReports_Transactional_GetOpens_XMLOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and a discarded XmlNode.
            If (Not (Me.Reports_Transactional_GetOpens_XMLCompletedEvent) Is Nothing) Then
                ' Cast recovers the fields set by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results in the XML-specific event args together with the error,
                ' cancel flag and userState.
                RaiseEvent Reports_Transactional_GetOpens_XMLCompleted(Me, New Reports_Transactional_GetOpens_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetOpens_String", RequestNamespace:="http://api.jangomail.com/",  ResponseNamespace:="http://api.jangomail.com/",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetOpens_String(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Ten values: the seven query values in the same order as the DataSet and XML
            ' variants, then RowDelimiter, ColDelimiter and TextQualifier at indexes 7 to 9. For
            ' example, a call with group 42, delimiter "|" and qualifier """" sends 42 at index 2,
            ' "|" at index 8 and """" at index 9. The delimiters are sent as given, with no local
            ' check for empty or Nothing.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetOpens_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier})
            ' The whole report arrives as a single string; splitting it on the delimiters sent
            ' above is left to the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetOpens_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            ' Forwards all ten values and adds userState Nothing as the eleventh argument.
            Me.Reports_Transactional_GetOpens_StringAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetOpens_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' Lazily creates the callback for the opens string operation.
            If (Me.Reports_Transactional_GetOpens_StringOperationCompleted Is Nothing) Then
                ' Binds the handler that raises the opens string Completed event.
                Me.Reports_Transactional_GetOpens_StringOperationCompleted = AddressOf Me.OnReports_Transactional_GetOpens_StringOperationCompleted
            End If
            ' The value array must match the blocking function's array position for position,
            ' including the three formatting values at the end.
            Me.InvokeAsync("Reports_Transactional_GetOpens_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_Transactional_GetOpens_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the opens string query.
        ''' </summary>
        Private Sub OnReports_Transactional_GetOpens_StringOperationCompleted(ByVal arg As Object)
            ' The returned string is lost when nobody has subscribed.
            If (Not (Me.Reports_Transactional_GetOpens_StringCompletedEvent) Is Nothing) Then
                ' Cast recovers the outcome of this call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the Results array, error, cancel flag and userState to the string-specific
                ' event args.
                RaiseEvent Reports_Transactional_GetOpens_StringCompleted(Me, New Reports_Transactional_GetOpens_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetClicks_DataSet", RequestNamespace:="http://api.jangomail.com/",  ResponseNamespace:="http://api.jangomail.com/",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetClicks_DataSet(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Data.DataSet
            ' The clicks query takes the same seven parameters in the same order as the opens
            ' query; only the operation name differs.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetClicks_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate})
            ' Index 0 is deserialized as a DataSet; faults have already been thrown by Invoke.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetClicks_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String)
            ' Adds userState Nothing and forwards to the full overload.
            Me.Reports_Transactional_GetClicks_DataSetAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetClicks_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' The clicks DataSet callback field is filled once and then reused.
            If (Me.Reports_Transactional_GetClicks_DataSetOperationCompleted Is Nothing) Then
                ' Binds the handler that raises the clicks DataSet Completed event.
                Me.Reports_Transactional_GetClicks_DataSetOperationCompleted = AddressOf Me.OnReports_Transactional_GetClicks_DataSetOperationCompleted
            End If
            ' Returns without waiting; the outcome reaches the handler through the stored
            ' delegate.
            Me.InvokeAsync("Reports_Transactional_GetClicks_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, Me.Reports_Transactional_GetClicks_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the clicks DataSet query.
        ''' </summary>
        Private Sub OnReports_Transactional_GetClicks_DataSetOperationCompleted(ByVal arg As Object)
            ' Nothing is raised and the DataSet is dropped when no handler is attached.
            If (Not (Me.Reports_Transactional_GetClicks_DataSetCompletedEvent) Is Nothing) Then
                ' Recovers Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the clicks DataSet event on this proxy with the repackaged outcome.
                RaiseEvent Reports_Transactional_GetClicks_DataSetCompleted(Me, New Reports_Transactional_GetClicks_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetClicks_XML", RequestNamespace:="http://api.jangomail.com/",  ResponseNamespace:="http://api.jangomail.com/",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetClicks_XML(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Xml.XmlNode
            ' Seven values in the shared clicks order, with the group id still boxed as an
            ' Integer.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetClicks_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate})
            ' Returns the raw XmlNode of the response element.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetClicks_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String)
            ' Forwards with userState Nothing.
            Me.Reports_Transactional_GetClicks_XMLAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetClicks_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' Creates the clicks XML callback on the first async call only.
            If (Me.Reports_Transactional_GetClicks_XMLOperationCompleted Is Nothing) Then
                ' Binds the handler for the clicks XML Completed event.
                Me.Reports_Transactional_GetClicks_XMLOperationCompleted = AddressOf Me.OnReports_Transactional_GetClicks_XMLOperationCompleted
            End If
            ' The request runs in the background and the method returns straight away.
            Me.InvokeAsync("Reports_Transactional_GetClicks_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, Me.Reports_Transactional_GetClicks_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the clicks XML query.
        ''' </summary>
        Private Sub OnReports_Transactional_GetClicks_XMLOperationCompleted(ByVal arg As Object)
            ' The result is discarded when nobody subscribes.
            If (Not (Me.Reports_Transactional_GetClicks_XMLCompletedEvent) Is Nothing) Then
                ' Cast recovers the outcome fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the clicks XML event with the error, cancel flag and caller's userState.
                RaiseEvent Reports_Transactional_GetClicks_XMLCompleted(Me, New Reports_Transactional_GetClicks_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetClicks_String", RequestNamespace:="http://api.jangomail.com/",  ResponseNamespace:="http://api.jangomail.com/",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetClicks_String(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Ten values: seven query values, then the three formatting values at indexes 7 to 9,
            ' the same layout as the opens string query.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetClicks_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier})
            ' One delimited string holds the whole report.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetClicks_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            ' Forwards all ten values plus userState Nothing.
            Me.Reports_Transactional_GetClicks_StringAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetClicks_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' Creates the clicks string callback once; later calls reuse it.
            If (Me.Reports_Transactional_GetClicks_StringOperationCompleted Is Nothing) Then
                ' Binds the handler for the clicks string Completed event.
                Me.Reports_Transactional_GetClicks_StringOperationCompleted = AddressOf Me.OnReports_Transactional_GetClicks_StringOperationCompleted
            End If
            ' Must pass the same ten values in the same order as the blocking clicks string
            ' function.
            Me.InvokeAsync("Reports_Transactional_GetClicks_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_Transactional_GetClicks_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the clicks string query.
        ''' </summary>
        Private Sub OnReports_Transactional_GetClicks_StringOperationCompleted(ByVal arg As Object)
            ' No subscriber means the string result is silently dropped.
            If (Not (Me.Reports_Transactional_GetClicks_StringCompletedEvent) Is Nothing) Then
                ' Cast recovers the fields InvokeAsync filled in.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in the clicks string event args and raises the event.
                RaiseEvent Reports_Transactional_GetClicks_StringCompleted(Me, New Reports_Transactional_GetClicks_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetRecipients_DataSet", RequestNamespace:="http://api.jangomail.com/",  ResponseNamespace:="http://api.jangomail.com/",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetRecipients_DataSet(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Data.DataSet
            ' The recipients query reuses the seven-parameter layout of opens and clicks, with the
            ' integer group id at index 2.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetRecipients_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate})
            ' Index 0 is deserialized into a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetRecipients_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String)
            ' Adds userState Nothing and forwards.
            Me.Reports_Transactional_GetRecipients_DataSetAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetRecipients_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' The recipients DataSet callback is created lazily and reused.
            If (Me.Reports_Transactional_GetRecipients_DataSetOperationCompleted Is Nothing) Then
                ' Binds the handler for the recipients DataSet Completed event.
                Me.Reports_Transactional_GetRecipients_DataSetOperationCompleted = AddressOf Me.OnReports_Transactional_GetRecipients_DataSetOperationCompleted
            End If
            ' Queues the call; the stored delegate receives its outcome later.
            Me.InvokeAsync("Reports_Transactional_GetRecipients_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, Me.Reports_Transactional_GetRecipients_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the recipients DataSet query.
        ''' </summary>
        Private Sub OnReports_Transactional_GetRecipients_DataSetOperationCompleted(ByVal arg As Object)
            ' Skips raising, and drops the DataSet, when no handler is attached.
            If (Not (Me.Reports_Transactional_GetRecipients_DataSetCompletedEvent) Is Nothing) Then
                ' Cast recovers the outcome fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the recipients DataSet event with the raw Results and the caller's
                ' userState.
                RaiseEvent Reports_Transactional_GetRecipients_DataSetCompleted(Me, New Reports_Transactional_GetRecipients_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetRecipients_XML", RequestNamespace:="http://api.jangomail.com/",  ResponseNamespace:="http://api.jangomail.com/",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetRecipients_XML(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Xml.XmlNode
            ' Same seven values in the same order as the recipients DataSet variant.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetRecipients_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate})
            ' The response comes back as an untyped XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetRecipients_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String)
            ' Forwards with userState Nothing.
            Me.Reports_Transactional_GetRecipients_XMLAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetRecipients_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' Creates the recipients XML callback on the first use only.
            If (Me.Reports_Transactional_GetRecipients_XMLOperationCompleted Is Nothing) Then
                ' Binds the handler for the recipients XML Completed event.
                Me.Reports_Transactional_GetRecipients_XMLOperationCompleted = AddressOf Me.OnReports_Transactional_GetRecipients_XMLOperationCompleted
            End If
            ' Returns immediately; completion is delivered through the stored delegate.
            Me.InvokeAsync("Reports_Transactional_GetRecipients_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, Me.Reports_Transactional_GetRecipients_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the recipients XML query.
        ''' </summary>
        Private Sub OnReports_Transactional_GetRecipients_XMLOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the XmlNode result is lost.
            If (Not (Me.Reports_Transactional_GetRecipients_XMLCompletedEvent) Is Nothing) Then
                ' Cast recovers the outcome of the call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the recipients XML event with the error, cancel flag and userState.
                RaiseEvent Reports_Transactional_GetRecipients_XMLCompleted(Me, New Reports_Transactional_GetRecipients_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByTransactionalGroup_DataSet", RequestNamespace:="http://api.jangomail.com/",  ResponseNamespace:="http://api.jangomail.com/",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByTransactionalGroup_DataSet(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As System.Data.DataSet
            ' The bounces query takes only three values; the group is identified by its GroupName
            ' string rather than a numeric id, and no date range or sort fields are sent.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByTransactionalGroup_DataSet", New Object() {Username, Password, GroupName})
            ' Index 0 is deserialized into a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            ' Forwards the three values plus userState Nothing.
            Me.Reports_GetBouncesByTransactionalGroup_DataSetAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            ' Creates the bounces DataSet callback once for all later calls.
            If (Me.Reports_GetBouncesByTransactionalGroup_DataSetOperationCompleted Is Nothing) Then
                ' Binds the handler for the bounces DataSet Completed event.
                Me.Reports_GetBouncesByTransactionalGroup_DataSetOperationCompleted = AddressOf Me.OnReports_GetBouncesByTransactionalGroup_DataSetOperationCompleted
            End If
            ' The three-value array must match the blocking function's order: Username, Password,
            ' GroupName.
            Me.InvokeAsync("Reports_GetBouncesByTransactionalGroup_DataSet", New Object() {Username, Password, GroupName}, Me.Reports_GetBouncesByTransactionalGroup_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the bounces DataSet query.
        ''' </summary>
        Private Sub OnReports_GetBouncesByTransactionalGroup_DataSetOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and a discarded DataSet.
            If (Not (Me.Reports_GetBouncesByTransactionalGroup_DataSetCompletedEvent) Is Nothing) Then
                ' Cast recovers Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the bounces DataSet event on this proxy.
                RaiseEvent Reports_GetBouncesByTransactionalGroup_DataSetCompleted(Me, New Reports_GetBouncesByTransactionalGroup_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByTransactionalGroup_XML", RequestNamespace:="http://api.jangomail.com/",  ResponseNamespace:="http://api.jangomail.com/",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByTransactionalGroup_XML(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As System.Xml.XmlNode
            ' Same three values as the DataSet variant; the operation name alone selects the XML
            ' response.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByTransactionalGroup_XML", New Object() {Username, Password, GroupName})
            ' Returns the raw XmlNode of the response.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            ' Forwards with userState Nothing.
            Me.Reports_GetBouncesByTransactionalGroup_XMLAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            ' Creates the bounces XML callback lazily.
            If (Me.Reports_GetBouncesByTransactionalGroup_XMLOperationCompleted Is Nothing) Then
                ' Binds the handler for the bounces XML Completed event.
                Me.Reports_GetBouncesByTransactionalGroup_XMLOperationCompleted = AddressOf Me.OnReports_GetBouncesByTransactionalGroup_XMLOperationCompleted
            End If
            ' Queues the request and returns without waiting for the server.
            Me.InvokeAsync("Reports_GetBouncesByTransactionalGroup_XML", New Object() {Username, Password, GroupName}, Me.Reports_GetBouncesByTransactionalGroup_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the bounces XML query.
        ''' </summary>
        Private Sub OnReports_GetBouncesByTransactionalGroup_XMLOperationCompleted(ByVal arg As Object)
            ' The result is dropped when no handler is attached.
            If (Not (Me.Reports_GetBouncesByTransactionalGroup_XMLCompletedEvent) Is Nothing) Then
                ' Cast recovers the outcome fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the bounces XML event with the caller's userState.
                RaiseEvent Reports_GetBouncesByTransactionalGroup_XMLCompleted(Me, New Reports_GetBouncesByTransactionalGroup_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByTransactionalGroup_String", RequestNamespace:="http://api.jangomail.com/",  ResponseNamespace:="http://api.jangomail.com/",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByTransactionalGroup_String(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Six values: GroupName at index 2, followed by RowDelimiter, ColDelimiter and
            ' TextQualifier at indexes 3 to 5, all sent unchanged.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByTransactionalGroup_String", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier})
            ' The report is returned as one delimited string, with any fault already raised by
            ' Invoke.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
