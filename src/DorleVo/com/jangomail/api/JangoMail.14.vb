' Wraps remote SOAP operations for transactional-group bounce reports, transactional group
' management, transactional sending and account creation, as members of a SoapHttpClientProtocol
' subclass. Each operation follows the same shape. A synchronous function packs its arguments into
' an Object array in declared order, calls Invoke with the operation name, and casts the first
' result element. A short Async overload forwards with a null user state. The full Async overload
' lazily creates a completion delegate and calls InvokeAsync, and a private handler turns the base
' class's InvokeCompletedEventArgs into a typed Completed event. Each operation's delegate field,
' handler, event and event-args class are tied together by name, so renaming one member of a set
' without the others breaks the wiring.
Option Strict On
Option Explicit On


Namespace com.jangomail.api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_StringAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            ' Forwards with userState Nothing, so the completion event for a call made through
            ' this overload reports a UserState of Nothing and cannot be told apart from other
            ' such calls by its state object.
            Me.Reports_GetBouncesByTransactionalGroup_StringAsync(Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_StringAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and cached in this
            ' field, so every later call for this operation reuses the same delegate instead of
            ' allocating a new one.
            If (Me.Reports_GetBouncesByTransactionalGroup_StringOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so completions are routed back to
                ' this client object's own event.
                Me.Reports_GetBouncesByTransactionalGroup_StringOperationCompleted = AddressOf Me.OnReports_GetBouncesByTransactionalGroup_StringOperationCompleted
            End If
            ' The name string must match a method of this class that carries the SOAP attribute,
            ' because InvokeAsync reads that method's metadata to build the request. The array
            ' order must match that method's parameters: Username, Password, GroupName,
            ' RowDelimiter, ColDelimiter, TextQualifier. userState travels with the call and comes
            ' back unchanged in the event arguments.
            Me.InvokeAsync("Reports_GetBouncesByTransactionalGroup_String", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetBouncesByTransactionalGroup_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the asynchronous call. The base class posts it through
        ''' the synchronization context captured when InvokeAsync started, so in a Windows Forms
        ''' application this handler, and the event it raises, run on the UI thread.
        ''' </summary>
        Private Sub OnReports_GetBouncesByTransactionalGroup_StringOperationCompleted(ByVal arg As Object)
            ' Is binds tighter than Not, so this reads as "the event's backing field is not
            ' Nothing". When no handler is attached to the Completed event, the result, including
            ' any error, is silently dropped.
            If (Not (Me.Reports_GetBouncesByTransactionalGroup_StringCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs here; the parameter is typed
                ' Object only because the completion callback delegate takes an Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw Object array of the response, the same array the synchronous
                ' methods index at 0. Error carries any exception from the call, reported here
                ' instead of thrown. Cancelled and UserState pass straight through.
                RaiseEvent Reports_GetBouncesByTransactionalGroup_StringCompleted(Me, New Reports_GetBouncesByTransactionalGroup_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByTransactionalGroup_DataSet2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByTransactionalGroup_DataSet2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Data.DataSet
            ' Invoke serializes the five arguments as child elements of the wrapped, literal
            ' request in this order and blocks until the response arrives. A SOAP fault or
            ' transport error surfaces as an exception from this line. BeginDate and EndDate are
            ' plain strings, sent without any parsing or validation here.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByTransactionalGroup_DataSet2", New Object() {Username, Password, GroupName, BeginDate, EndDate})
            ' results(0) holds the operation's single return value. Option Strict requires the
            ' explicit CType: a Nothing result yields Nothing, and a value of another type raises
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal BeginDate As String, ByVal EndDate As String)
            ' Equivalent to the six-argument form with no user state. Callers running several
            ' DataSet2 queries at once should use the overload with userState so the completions
            ' can be told apart.
            Me.Reports_GetBouncesByTransactionalGroup_DataSet2Async(Username, Password, GroupName, BeginDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' The DataSet2 delegate is created once per client instance and then reused for every
            ' later asynchronous DataSet2 call.
            If (Me.Reports_GetBouncesByTransactionalGroup_DataSet2OperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByTransactionalGroup_DataSet2OperationCompleted = AddressOf Me.OnReports_GetBouncesByTransactionalGroup_DataSet2OperationCompleted
            End If
            ' Sends the same operation name and argument order as the synchronous DataSet2
            ' function, so both paths produce an identical request; only the delivery of the
            ' result differs.
            Me.InvokeAsync("Reports_GetBouncesByTransactionalGroup_DataSet2", New Object() {Username, Password, GroupName, BeginDate, EndDate}, Me.Reports_GetBouncesByTransactionalGroup_DataSet2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's generic completion data into the DataSet2-specific event,
        ''' keeping error and cancellation flags intact.
        ''' </summary>
        Private Sub OnReports_GetBouncesByTransactionalGroup_DataSet2OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completed DataSet and any error are discarded without
            ' notice.
            If (Not (Me.Reports_GetBouncesByTransactionalGroup_DataSet2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet inside Results is not unwrapped here; the typed event-args object
                ' receives the whole array.
                RaiseEvent Reports_GetBouncesByTransactionalGroup_DataSet2Completed(Me, New Reports_GetBouncesByTransactionalGroup_DataSet2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByTransactionalGroup_XML2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByTransactionalGroup_XML2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Xml.XmlNode
            ' Builds the same five-argument request as DataSet2, but the declared return type is
            ' XmlNode, and the base class uses that return type to deserialize the response.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByTransactionalGroup_XML2", New Object() {Username, Password, GroupName, BeginDate, EndDate})
            ' A Nothing response becomes Nothing; any other non-XmlNode value raises
            ' InvalidCastException.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_XML2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal BeginDate As String, ByVal EndDate As String)
            ' Forwards with no user state; the XML2Completed event will report UserState as
            ' Nothing.
            Me.Reports_GetBouncesByTransactionalGroup_XML2Async(Username, Password, GroupName, BeginDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_XML2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' Lazily creates the XML2 completion delegate; later XML2 calls on this instance reuse
            ' it.
            If (Me.Reports_GetBouncesByTransactionalGroup_XML2OperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByTransactionalGroup_XML2OperationCompleted = AddressOf Me.OnReports_GetBouncesByTransactionalGroup_XML2OperationCompleted
            End If
            ' The "Reports_GetBouncesByTransactionalGroup_XML2" name ties this call to the
            ' synchronous XML2 function's SOAP metadata, so changing that function's signature
            ' changes what this call sends.
            Me.InvokeAsync("Reports_GetBouncesByTransactionalGroup_XML2", New Object() {Username, Password, GroupName, BeginDate, EndDate}, Me.Reports_GetBouncesByTransactionalGroup_XML2OperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_GetBouncesByTransactionalGroup_XML2OperationCompleted(ByVal arg As Object)
            ' Drops the XML2 result when nothing listens to XML2Completed.
            If (Not (Me.Reports_GetBouncesByTransactionalGroup_XML2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the XML2-specific event
                ' arguments in the order their constructor expects.
                RaiseEvent Reports_GetBouncesByTransactionalGroup_XML2Completed(Me, New Reports_GetBouncesByTransactionalGroup_XML2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByTransactionalGroup_String2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByTransactionalGroup_String2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal BeginDate As String, ByVal EndDate As String) As String
            ' Combines delimiter arguments with a date range. The eight strings go in positional
            ' order, with RowDelimiter, ColDelimiter and TextQualifier before BeginDate and
            ' EndDate. Because every argument is a String, swapping two entries would compile and
            ' silently send delimiters as dates.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByTransactionalGroup_String2", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier, BeginDate, EndDate})
            ' The delimited text is returned whole; splitting it into rows and columns with the
            ' same delimiters is left to the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_String2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal BeginDate As String, ByVal EndDate As String)
            ' Supplies Nothing as userState so the short overload shares the full overload's
            ' logic.
            Me.Reports_GetBouncesByTransactionalGroup_String2Async(Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier, BeginDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_String2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' Caches the String2 completion delegate on first use.
            If (Me.Reports_GetBouncesByTransactionalGroup_String2OperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByTransactionalGroup_String2OperationCompleted = AddressOf Me.OnReports_GetBouncesByTransactionalGroup_String2OperationCompleted
            End If
            ' The array must list the eight values exactly as the synchronous String2 function
            ' declares them; the two methods share one operation name and therefore one SOAP
            ' description.
            Me.InvokeAsync("Reports_GetBouncesByTransactionalGroup_String2", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier, BeginDate, EndDate}, Me.Reports_GetBouncesByTransactionalGroup_String2OperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_GetBouncesByTransactionalGroup_String2OperationCompleted(ByVal arg As Object)
            ' No String2Completed subscriber means the returned text and any fault are ignored.
            If (Not (Me.Reports_GetBouncesByTransactionalGroup_String2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion in the String2-specific event arguments; a failed call
                ' still raises this event, with Error set.
                RaiseEvent Reports_GetBouncesByTransactionalGroup_String2Completed(Me, New Reports_GetBouncesByTransactionalGroup_String2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteTransactionalGroup", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteTransactionalGroup(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As String
            ' The group is identified by name only. The reply comes back as the String in
            ' results(0), and this method does not inspect it, so a reply describing a failure is
            ' returned like any other.
            Dim results() As Object = Me.Invoke("DeleteTransactionalGroup", New Object() {Username, Password, GroupName})
            ' A Nothing reply is returned as Nothing; other values are converted to String by
            ' CType.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteTransactionalGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            ' No user state is attached, so DeleteTransactionalGroupCompleted reports UserState as
            ' Nothing.
            Me.DeleteTransactionalGroupAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteTransactionalGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            ' Creates the delete completion delegate only once per client instance.
            If (Me.DeleteTransactionalGroupOperationCompleted Is Nothing) Then
                Me.DeleteTransactionalGroupOperationCompleted = AddressOf Me.OnDeleteTransactionalGroupOperationCompleted
            End If
            ' Sends Username, Password and GroupName in that order under the
            ' DeleteTransactionalGroup operation name.
            Me.InvokeAsync("DeleteTransactionalGroup", New Object() {Username, Password, GroupName}, Me.DeleteTransactionalGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteTransactionalGroupOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when DeleteTransactionalGroupCompleted has no handlers.
            If (Not (Me.DeleteTransactionalGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors from the asynchronous delete arrive in the event arguments instead of
                ' being thrown.
                RaiseEvent DeleteTransactionalGroupCompleted(Me, New DeleteTransactionalGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/TransactionalGroups_Rename", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TransactionalGroups_Rename(ByVal Username As String, ByVal Password As String, ByVal OldGroupName As String, ByVal NewGroupName As String) As String
            ' OldGroupName comes before NewGroupName in the array. Both are strings, so reversing
            ' them would compile and send the names in swapped roles.
            Dim results() As Object = Me.Invoke("TransactionalGroups_Rename", New Object() {Username, Password, OldGroupName, NewGroupName})
            ' Returns the service's String reply unchanged; it is not interpreted here.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TransactionalGroups_RenameAsync(ByVal Username As String, ByVal Password As String, ByVal OldGroupName As String, ByVal NewGroupName As String)
            ' Forwards the rename with a Nothing user state.
            Me.TransactionalGroups_RenameAsync(Username, Password, OldGroupName, NewGroupName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TransactionalGroups_RenameAsync(ByVal Username As String, ByVal Password As String, ByVal OldGroupName As String, ByVal NewGroupName As String, ByVal userState As Object)
            ' The rename completion delegate is assigned on the first asynchronous rename and
            ' reused afterwards.
            If (Me.TransactionalGroups_RenameOperationCompleted Is Nothing) Then
                Me.TransactionalGroups_RenameOperationCompleted = AddressOf Me.OnTransactionalGroups_RenameOperationCompleted
            End If
            ' Uses the same four-argument order as the synchronous rename.
            Me.InvokeAsync("TransactionalGroups_Rename", New Object() {Username, Password, OldGroupName, NewGroupName}, Me.TransactionalGroups_RenameOperationCompleted, userState)
        End Sub
        
        Private Sub OnTransactionalGroups_RenameOperationCompleted(ByVal arg As Object)
            ' An unobserved rename completion is dropped, including any exception it carries.
            If (Not (Me.TransactionalGroups_RenameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds TransactionalGroups_RenameCompletedEventArgs from the base class's
                ' completion data.
                RaiseEvent TransactionalGroups_RenameCompleted(Me, New TransactionalGroups_RenameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetTransactionalGroupID", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionalGroupID(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As String
            ' Returns the identifier as a String, while Reports_Transactional_GetRecipients_String
            ' takes TransactionalGroupID as an Integer. A caller chaining the two must convert,
            ' for example "42" parsed to 42 before it is passed on.
            Dim results() As Object = Me.Invoke("GetTransactionalGroupID", New Object() {Username, Password, GroupName})
            ' CType to String leaves a string reply as is; a Nothing reply stays Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTransactionalGroupIDAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            ' Starts the lookup with no user state attached.
            Me.GetTransactionalGroupIDAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTransactionalGroupIDAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            ' Lazily creates the group-ID completion delegate.
            If (Me.GetTransactionalGroupIDOperationCompleted Is Nothing) Then
                Me.GetTransactionalGroupIDOperationCompleted = AddressOf Me.OnGetTransactionalGroupIDOperationCompleted
            End If
            ' The request carries Username, Password and GroupName, in the same order as the
            ' synchronous lookup.
            Me.InvokeAsync("GetTransactionalGroupID", New Object() {Username, Password, GroupName}, Me.GetTransactionalGroupIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionalGroupIDOperationCompleted(ByVal arg As Object)
            ' Without a GetTransactionalGroupIDCompleted handler, the returned identifier is lost.
            If (Not (Me.GetTransactionalGroupIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The identifier remains inside Results; only the typed event arguments are
                ' constructed here.
                RaiseEvent GetTransactionalGroupIDCompleted(Me, New GetTransactionalGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetRecipients_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetRecipients_String(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Ten arguments. TransactionalGroupID is boxed as an Integer and serialized as a
            ' number, while the other nine are strings. SortBy, SortOrder and the dates are sent
            ' as given, with no checks here.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetRecipients_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier})
            ' The recipient report comes back as one delimited String, shaped by the RowDelimiter,
            ' ColDelimiter and TextQualifier sent with the request.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetRecipients_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            ' Passes all ten values through unchanged and adds Nothing as the user state.
            Me.Reports_Transactional_GetRecipients_StringAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_Transactional_GetRecipients_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The recipients-report completion delegate is created once and then reused.
            If (Me.Reports_Transactional_GetRecipients_StringOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetRecipients_StringOperationCompleted = AddressOf Me.OnReports_Transactional_GetRecipients_StringOperationCompleted
            End If
            ' The array order, with the Integer group ID in third place, must match the
            ' synchronous method's parameter list, or values would be serialized into the wrong
            ' elements.
            Me.InvokeAsync("Reports_Transactional_GetRecipients_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_Transactional_GetRecipients_StringOperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_Transactional_GetRecipients_StringOperationCompleted(ByVal arg As Object)
            ' An unobserved recipients-report completion is discarded.
            If (Not (Me.Reports_Transactional_GetRecipients_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw completion data to the recipients-report event arguments.
                RaiseEvent Reports_Transactional_GetRecipients_StringCompleted(Me, New Reports_Transactional_GetRecipients_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SendTransactionalEmail", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendTransactionalEmail(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToEmailAddress As String, ByVal Subject As String, ByVal MessagePlain As String, ByVal MessageHTML As String, ByVal Options As String) As String
            ' MessagePlain and MessageHTML travel together in one request, and this method does
            ' not require either to be non-empty. Options is a single string passed through
            ' untouched.
            Dim results() As Object = Me.Invoke("SendTransactionalEmail", New Object() {Username, Password, FromEmail, FromName, ToEmailAddress, Subject, MessagePlain, MessageHTML, Options})
            ' The service's reply string is returned without interpretation; a send that the
            ' service rejects is not turned into an exception here unless it comes back as a SOAP
            ' fault.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendTransactionalEmailAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToEmailAddress As String, ByVal Subject As String, ByVal MessagePlain As String, ByVal MessageHTML As String, ByVal Options As String)
            ' Forwards all nine message arguments with a Nothing user state.
            Me.SendTransactionalEmailAsync(Username, Password, FromEmail, FromName, ToEmailAddress, Subject, MessagePlain, MessageHTML, Options, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendTransactionalEmailAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToEmailAddress As String, ByVal Subject As String, ByVal MessagePlain As String, ByVal MessageHTML As String, ByVal Options As String, ByVal userState As Object)
            ' Creates the send completion delegate on the first asynchronous send.
            If (Me.SendTransactionalEmailOperationCompleted Is Nothing) Then
                Me.SendTransactionalEmailOperationCompleted = AddressOf Me.OnSendTransactionalEmailOperationCompleted
            End If
            ' Each asynchronous send is an independent request. Passing a distinct userState per
            ' message is the only way the shared SendTransactionalEmailCompleted event can tell
            ' which message finished.
            Me.InvokeAsync("SendTransactionalEmail", New Object() {Username, Password, FromEmail, FromName, ToEmailAddress, Subject, MessagePlain, MessageHTML, Options}, Me.SendTransactionalEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendTransactionalEmailOperationCompleted(ByVal arg As Object)
            ' If no handler listens to SendTransactionalEmailCompleted, both the send result and
            ' any failure go unnoticed.
            If (Not (Me.SendTransactionalEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures of the asynchronous send are reported through Error in these arguments.
                RaiseEvent SendTransactionalEmailCompleted(Me, New SendTransactionalEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SendTransactionalEmailRaw", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendTransactionalEmailRaw(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToEmailAddress As String, ByVal ToHeader As String, ByVal ContentType As String, ByVal Subject As String, ByVal RawMessage As String, ByVal Options As String) As String
            ' In the raw variant, ToHeader and ContentType sit between ToEmailAddress and Subject
            ' in the array, and RawMessage takes the place of the plain and HTML bodies. All ten
            ' values are strings, so the order is checked only by position.
            Dim results() As Object = Me.Invoke("SendTransactionalEmailRaw", New Object() {Username, Password, FromEmail, FromName, ToEmailAddress, ToHeader, ContentType, Subject, RawMessage, Options})
            ' Returns the reply as a String, with the same cast rules as the other String
            ' operations.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendTransactionalEmailRawAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToEmailAddress As String, ByVal ToHeader As String, ByVal ContentType As String, ByVal Subject As String, ByVal RawMessage As String, ByVal Options As String)
            ' The short raw overload differs from the full one only by the Nothing user state.
            Me.SendTransactionalEmailRawAsync(Username, Password, FromEmail, FromName, ToEmailAddress, ToHeader, ContentType, Subject, RawMessage, Options, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendTransactionalEmailRawAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToEmailAddress As String, ByVal ToHeader As String, ByVal ContentType As String, ByVal Subject As String, ByVal RawMessage As String, ByVal Options As String, ByVal userState As Object)
            ' Caches the raw-send completion delegate for reuse.
            If (Me.SendTransactionalEmailRawOperationCompleted Is Nothing) Then
                Me.SendTransactionalEmailRawOperationCompleted = AddressOf Me.OnSendTransactionalEmailRawOperationCompleted
            End If
            ' The operation name "SendTransactionalEmailRaw" selects the synchronous raw method's
            ' metadata, so the ten positions here must mirror its parameters.
            Me.InvokeAsync("SendTransactionalEmailRaw", New Object() {Username, Password, FromEmail, FromName, ToEmailAddress, ToHeader, ContentType, Subject, RawMessage, Options}, Me.SendTransactionalEmailRawOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendTransactionalEmailRawOperationCompleted(ByVal arg As Object)
            ' The raw-send result is dropped when the event has no subscribers.
            If (Not (Me.SendTransactionalEmailRawCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw-send completion into its typed event arguments.
                RaiseEvent SendTransactionalEmailRawCompleted(Me, New SendTransactionalEmailRawCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AddTransactionalGroup", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTransactionalGroup(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As String
            ' Creates a transactional group by name. Like the delete and ID lookup, it sends only
            ' Username, Password and GroupName.
            Dim results() As Object = Me.Invoke("AddTransactionalGroup", New Object() {Username, Password, GroupName})
            ' The reply is returned as a String for the caller to interpret.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddTransactionalGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            ' Forwards with no user state, so several concurrent add calls cannot be distinguished
            ' in the event.
            Me.AddTransactionalGroupAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddTransactionalGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            ' The add-group completion delegate is created once per client instance.
            If (Me.AddTransactionalGroupOperationCompleted Is Nothing) Then
                Me.AddTransactionalGroupOperationCompleted = AddressOf Me.OnAddTransactionalGroupOperationCompleted
            End If
            ' Sends the three arguments under the AddTransactionalGroup operation name.
            Me.InvokeAsync("AddTransactionalGroup", New Object() {Username, Password, GroupName}, Me.AddTransactionalGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTransactionalGroupOperationCompleted(ByVal arg As Object)
            ' No AddTransactionalGroupCompleted handler means the outcome is discarded.
            If (Not (Me.AddTransactionalGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the add-group event arguments from the base class's completion data.
                RaiseEvent AddTransactionalGroupCompleted(Me, New AddTransactionalGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SendTransactionalEmailFromTemplate", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendTransactionalEmailFromTemplate(ByVal Username As String, ByVal Password As String, ByVal CampaignID As Integer, ByVal ToEmailAddress As String, ByVal PersonalizationFields As String, ByVal PersonalizationValues As String, ByVal PersonalizationColDelimiter As String, ByVal Options As String) As String
            ' CampaignID is an Integer. PersonalizationFields and PersonalizationValues are each a
            ' single string, sent alongside PersonalizationColDelimiter. Nothing here splits them
            ' or checks that the field and value counts match.
            Dim results() As Object = Me.Invoke("SendTransactionalEmailFromTemplate", New Object() {Username, Password, CampaignID, ToEmailAddress, PersonalizationFields, PersonalizationValues, PersonalizationColDelimiter, Options})
            ' Returns the service's reply string unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendTransactionalEmailFromTemplateAsync(ByVal Username As String, ByVal Password As String, ByVal CampaignID As Integer, ByVal ToEmailAddress As String, ByVal PersonalizationFields As String, ByVal PersonalizationValues As String, ByVal PersonalizationColDelimiter As String, ByVal Options As String)
            ' Forwards the eight template-send arguments with a Nothing user state.
            Me.SendTransactionalEmailFromTemplateAsync(Username, Password, CampaignID, ToEmailAddress, PersonalizationFields, PersonalizationValues, PersonalizationColDelimiter, Options, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendTransactionalEmailFromTemplateAsync(ByVal Username As String, ByVal Password As String, ByVal CampaignID As Integer, ByVal ToEmailAddress As String, ByVal PersonalizationFields As String, ByVal PersonalizationValues As String, ByVal PersonalizationColDelimiter As String, ByVal Options As String, ByVal userState As Object)
            ' Lazily creates the template-send completion delegate.
            If (Me.SendTransactionalEmailFromTemplateOperationCompleted Is Nothing) Then
                Me.SendTransactionalEmailFromTemplateOperationCompleted = AddressOf Me.OnSendTransactionalEmailFromTemplateOperationCompleted
            End If
            ' Argument order must match the synchronous template method, with the Integer
            ' CampaignID third.
            Me.InvokeAsync("SendTransactionalEmailFromTemplate", New Object() {Username, Password, CampaignID, ToEmailAddress, PersonalizationFields, PersonalizationValues, PersonalizationColDelimiter, Options}, Me.SendTransactionalEmailFromTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendTransactionalEmailFromTemplateOperationCompleted(ByVal arg As Object)
            ' A template-send completion with no subscriber is silently dropped.
            If (Not (Me.SendTransactionalEmailFromTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState into the template-send event
                ' arguments.
                RaiseEvent SendTransactionalEmailFromTemplateCompleted(Me, New SendTransactionalEmailFromTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/CreateAccount", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateAccount(ByVal FirstName As String, ByVal LastName As String, ByVal Username As String, ByVal EmailAddress As String, ByVal PhoneNumber As String, ByVal PrivateLabel As String, ByVal SecretToken As String) As String
            ' Unlike the other operations here, the array does not start with Username and
            ' Password: FirstName leads, and Username is third. SecretToken is sent in the request
            ' body like any other argument.
            Dim results() As Object = Me.Invoke("CreateAccount", New Object() {FirstName, LastName, Username, EmailAddress, PhoneNumber, PrivateLabel, SecretToken})
            ' The account-creation reply is returned as a String; a Nothing reply gives Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateAccountAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Username As String, ByVal EmailAddress As String, ByVal PhoneNumber As String, ByVal PrivateLabel As String, ByVal SecretToken As String)
            ' Forwards the seven account fields with no user state.
            Me.CreateAccountAsync(FirstName, LastName, Username, EmailAddress, PhoneNumber, PrivateLabel, SecretToken, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateAccountAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Username As String, ByVal EmailAddress As String, ByVal PhoneNumber As String, ByVal PrivateLabel As String, ByVal SecretToken As String, ByVal userState As Object)
            ' The account-creation completion delegate is created on first use and kept for later
            ' calls.
            If (Me.CreateAccountOperationCompleted Is Nothing) Then
                Me.CreateAccountOperationCompleted = AddressOf Me.OnCreateAccountOperationCompleted
            End If
            ' Sends the seven values in the same positional order as the synchronous
            ' CreateAccount.
            Me.InvokeAsync("CreateAccount", New Object() {FirstName, LastName, Username, EmailAddress, PhoneNumber, PrivateLabel, SecretToken}, Me.CreateAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateAccountOperationCompleted(ByVal arg As Object)
            ' When CreateAccountCompleted has no handlers, the reply and any error are ignored.
            If (Not (Me.CreateAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Creates CreateAccountCompletedEventArgs from the completion data; an error in
                ' the call shows up in its Error value, not as a thrown exception.
                RaiseEvent CreateAccountCompleted(Me, New CreateAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
