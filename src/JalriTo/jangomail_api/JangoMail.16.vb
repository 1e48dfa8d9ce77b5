' Calls the report operations of the JangoMail SOAP service for forwards, replies and mass email
' information, returning each report as a DataSet, an XmlNode or a delimited string, through the
' SoapHttpClientProtocol base class. Every operation offers three calling styles, and all of them
' end in the base class: a blocking call through Invoke, a Begin/End pair through BeginInvoke and
' EndInvoke, and an event-based *Async call through InvokeAsync. The *Async result comes back
' through a private On...OperationCompleted handler, which raises a matching Completed event. Each
' style packs its arguments into an object array in the exact order of the synchronous method's
' parameters and reads the return value from slot zero of the result array. The *Async variants
' share per-operation delegate fields that are filled on first use and reused after that.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jangomail_api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        
        ''' <summary>
        ''' Finishes a call that was begun for the Reports_GetForwards_XML operation. The
        ''' IAsyncResult must be the one that begin call returned, and EndInvoke blocks until the
        ''' response has arrived if it has not come in yet.
        ''' </summary>
        Public Function EndReports_GetForwards_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            ' EndInvoke rethrows here any SOAP fault or transport error raised during the call,
            ' not inside the callback, so callers using the Begin/End style need their own error
            ' handling around this line.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A wrapped response carries the operation's return value in slot zero, and this
            ' operation has no ByRef parameters that would fill further slots.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetForwards_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            ' Passing Nothing as userState leaves UserState empty in the completed event, so
            ' concurrent calls started through this overload cannot be told apart in the handler.
            Me.Reports_GetForwards_XMLAsync(Username, Password, JobID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetForwards_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' The completion delegate is created once per client instance and kept in this field,
            ' so every later Reports_GetForwards_XMLAsync call reuses it instead of building a new
            ' one.
            If (Me.Reports_GetForwards_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetForwards_XMLOperationCompleted = AddressOf Me.OnReports_GetForwards_XMLOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context and later runs the cached
            ' delegate on it, which means a UI caller gets its event on the UI thread. A
            ' non-Nothing userState that is already pending on this client makes the base class
            ' throw InvalidOperationException.
            Me.InvokeAsync("Reports_GetForwards_XML", New Object() {Username, Password, JobID}, Me.Reports_GetForwards_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of every Reports_GetForwards_XMLAsync call on this instance and
        ''' turns the untyped callback argument into the public typed event.
        ''' </summary>
        Private Sub OnReports_GetForwards_XMLOperationCompleted(ByVal arg As Object)
            ' Reports_GetForwards_XMLCompletedEvent is the hidden backing field Visual Basic
            ' creates for the event, and Not applies to the whole Is test. The branch therefore
            ' runs only when a handler is attached; otherwise the result, including any error, is
            ' dropped without notice.
            If (Not (Me.Reports_GetForwards_XMLCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this
                ' narrowing cast holds for the delegate wired up in the *Async method.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, so
                ' handlers should check Error and Cancelled before they use the result.
                RaiseEvent Reports_GetForwards_XMLCompleted(Me, New Reports_GetForwards_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetForwards_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetForwards_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' The wrapped literal style sends one element named after the operation, holding six
            ' children in the order of this array. Swapping RowDelimiter and ColDelimiter here
            ' would still compile, but each value would then travel under the other's element
            ' name.
            Dim results() As Object = Me.Invoke("Reports_GetForwards_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier})
            ' The string is returned as the service produced it. Nothing on the client splits it
            ' on the delimiters, so parsing rows and columns is left to the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginReports_GetForwards_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke returns at once. The optional callback runs when the response is ready,
            ' and asyncState comes back as AsyncState on the returned IAsyncResult.
            Return Me.BeginInvoke("Reports_GetForwards_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReports_GetForwards_String(ByVal asyncResult As System.IAsyncResult) As String
            ' The cast below assumes a string in slot zero, so the IAsyncResult must come from
            ' BeginReports_GetForwards_String and not from a begin call for another operation.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetForwards_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            ' Forwards the call with a Nothing userState; the delimiters and qualifier pass
            ' through untouched.
            Me.Reports_GetForwards_StringAsync(Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetForwards_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The check makes the delegate assignment happen only on the first string-forwards
            ' *Async call on this instance; later calls find the field already set.
            If (Me.Reports_GetForwards_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetForwards_StringOperationCompleted = AddressOf Me.OnReports_GetForwards_StringOperationCompleted
            End If
            ' The operation name given to InvokeAsync must match the synchronous
            ' Reports_GetForwards_String method. The base class looks up that method's SOAP
            ' attribute and parameter list by name to build the request, so renaming only one of
            ' them breaks every calling style.
            Me.InvokeAsync("Reports_GetForwards_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetForwards_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per completed Reports_GetForwards_StringAsync call, on the context that was
        ''' captured when the call started.
        ''' </summary>
        Private Sub OnReports_GetForwards_StringOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completed string and any fault are discarded at this
            ' point.
            If (Not (Me.Reports_GetForwards_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw Results array; the returned string stays in slot
                ' zero as it was in the synchronous path.
                RaiseEvent Reports_GetForwards_StringCompleted(Me, New Reports_GetForwards_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetReplies_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetReplies_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Data.DataSet
            ' The request carries only credentials and the job number, as three children in this
            ' order, and the response is deserialized into a DataSet.
            Dim results() As Object = Me.Invoke("Reports_GetReplies_DataSet", New Object() {Username, Password, JobID})
            ' The tables and columns of the DataSet come from the service's response schema, so
            ' code reading it should look them up by name and cope with a DataSet that holds no
            ' rows.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginReports_GetReplies_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same three-element array as the blocking Reports_GetReplies_DataSet, so
            ' request bodies from both styles are identical.
            Return Me.BeginInvoke("Reports_GetReplies_DataSet", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReports_GetReplies_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any server fault from the begin call is raised here as an exception, not when
            ' BeginInvoke returns.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot zero holds the deserialized DataSet. A caller that receives Nothing here got no
            ' return element from the service.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetReplies_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            ' Nothing as userState means the completion cannot be matched to this particular call
            ' if several replies requests run at once.
            Me.Reports_GetReplies_DataSetAsync(Username, Password, JobID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetReplies_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' The lazily created delegate is shared by every Reports_GetReplies_DataSetAsync call
            ' on this client.
            If (Me.Reports_GetReplies_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetReplies_DataSetOperationCompleted = AddressOf Me.OnReports_GetReplies_DataSetOperationCompleted
            End If
            ' The argument order must stay Username, Password, JobID to line up with the
            ' synchronous method's parameters.
            Me.InvokeAsync("Reports_GetReplies_DataSet", New Object() {Username, Password, JobID}, Me.Reports_GetReplies_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class callback into the Reports_GetReplies_DataSetCompleted event.
        ''' </summary>
        Private Sub OnReports_GetReplies_DataSetOperationCompleted(ByVal arg As Object)
            ' The event is raised only if at least one handler is attached; without one, errors
            ' from this call go unnoticed.
            If (Not (Me.Reports_GetReplies_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new args object is built for each completion, carrying that call's own
                ' UserState so handlers can match concurrent requests.
                RaiseEvent Reports_GetReplies_DataSetCompleted(Me, New Reports_GetReplies_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetReplies_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetReplies_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' The six values go out positionally. For JobID 42 the request element holds Username,
            ' Password, 42 and then the row delimiter, column delimiter and text qualifier, in
            ' that order.
            Dim results() As Object = Me.Invoke("Reports_GetReplies_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier})
            ' The delimited text is returned unparsed; splitting it must use the same delimiters
            ' and qualifier that were sent.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginReports_GetReplies_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array matches the blocking variant entry for entry, so the server sees the same
            ' request whichever style is used.
            Return Me.BeginInvoke("Reports_GetReplies_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReports_GetReplies_String(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the replies string arrives if the call is still running, and rethrows a
            ' fault raised during it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetReplies_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            ' Shorthand for the overload below, with no state object.
            Me.Reports_GetReplies_StringAsync(Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetReplies_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The delegate field starts as Nothing and is filled only on the first call, so the
            ' handler binding happens once per instance.
            If (Me.Reports_GetReplies_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetReplies_StringOperationCompleted = AddressOf Me.OnReports_GetReplies_StringOperationCompleted
            End If
            ' InvokeAsync returns at once; the string result arrives later through
            ' OnReports_GetReplies_StringOperationCompleted and the Completed event.
            Me.InvokeAsync("Reports_GetReplies_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetReplies_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of every Reports_GetReplies_StringAsync call on this instance.
        ''' </summary>
        Private Sub OnReports_GetReplies_StringOperationCompleted(ByVal arg As Object)
            ' The test is against the event's backing field, so removing every handler between
            ' start and completion makes the result vanish silently.
            If (Not (Me.Reports_GetReplies_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded as it is, so a SOAP fault reaches the handler in the event
                ' args instead of being thrown.
                RaiseEvent Reports_GetReplies_StringCompleted(Me, New Reports_GetReplies_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetReplies_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetReplies_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Xml.XmlNode
            ' Returns the response element as an XmlNode, so callers walk the XML themselves
            ' instead of getting a typed object.
            Dim results() As Object = Me.Invoke("Reports_GetReplies_XML", New Object() {Username, Password, JobID})
            ' A wrapped response puts the single return value first; this operation defines
            ' nothing else to return.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Function BeginReports_GetReplies_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three-value request as the blocking XML call. The callback receives the
            ' IAsyncResult that must then go to EndReports_GetReplies_XML.
            Return Me.BeginInvoke("Reports_GetReplies_XML", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReports_GetReplies_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            ' Each IAsyncResult from the begin call should be ended once, and this is where a
            ' failure of that call surfaces.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot zero is cast straight to XmlNode, matching the return type declared on the
            ' synchronous method.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetReplies_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            ' Supplies Nothing as userState to the four-argument overload.
            Me.Reports_GetReplies_XMLAsync(Username, Password, JobID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetReplies_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' The cached delegate avoids a new allocation for every replies XML request on the
            ' same client.
            If (Me.Reports_GetReplies_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetReplies_XMLOperationCompleted = AddressOf Me.OnReports_GetReplies_XMLOperationCompleted
            End If
            ' The operation name must stay in step with Reports_GetReplies_XML, whose attribute
            ' the base class uses to serialize these three values.
            Me.InvokeAsync("Reports_GetReplies_XML", New Object() {Username, Password, JobID}, Me.Reports_GetReplies_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the base class completion into Reports_GetReplies_XMLCompleted.
        ''' </summary>
        Private Sub OnReports_GetReplies_XMLOperationCompleted(ByVal arg As Object)
            ' The event is raised only if someone subscribed before the response came in.
            If (Not (Me.Reports_GetReplies_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState here is the value passed to the four-argument overload, or Nothing
                ' through the shorter one.
                RaiseEvent Reports_GetReplies_XMLCompleted(Me, New Reports_GetReplies_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMassEmailInformation_DataSet(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' The dates and sort settings travel as plain strings. No parsing or range check
            ' happens on the client, so a malformed date or unknown sort column shows up only as a
            ' server fault thrown by Invoke.
            Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_DataSet", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder})
            ' The DataSet arrives with whatever tables the service returned for the date range,
            ' which may hold no rows.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginReports_GetMassEmailInformation_DataSet(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asynchronous request must list the six values in the same order as the
            ' synchronous one, or BeginDate and EndDate would be sent under each other's names.
            Return Me.BeginInvoke("Reports_GetMassEmailInformation_DataSet", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReports_GetMassEmailInformation_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the response if it has not arrived yet, and rethrows any fault from the
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast assumes a DataSet in slot zero, which holds only for an IAsyncResult from
            ' BeginReports_GetMassEmailInformation_DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String)
            ' No state object is attached, so handlers cannot tell this call from other concurrent
            ' ones by UserState.
            Me.Reports_GetMassEmailInformation_DataSetAsync(Username, Password, BeginDate, EndDate, SortBy, SortOrder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' This field belongs to the DataSet variant alone; every operation keeps its own
            ' delegate and event, so completions of different operations never cross.
            If (Me.Reports_GetMassEmailInformation_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetMassEmailInformation_DataSetOperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_DataSetOperationCompleted
            End If
            ' Six positional values plus the cached delegate and userState; the synchronization
            ' context is captured here for the later event.
            Me.InvokeAsync("Reports_GetMassEmailInformation_DataSet", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder}, Me.Reports_GetMassEmailInformation_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the captured context when a Reports_GetMassEmailInformation_DataSetAsync call
        ''' finishes.
        ''' </summary>
        Private Sub OnReports_GetMassEmailInformation_DataSetOperationCompleted(ByVal arg As Object)
            ' Without a handler, the DataSet and any error are discarded.
            If (Not (Me.Reports_GetMassEmailInformation_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array travels inside the new args object, with the DataSet in
                ' slot zero.
                RaiseEvent Reports_GetMassEmailInformation_DataSetCompleted(Me, New Reports_GetMassEmailInformation_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMassEmailInformation_XML(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            ' Same six inputs as the DataSet variant; only the operation name and the XmlNode
            ' return type differ.
            Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_XML", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder})
            ' The returned node is the response content as deserialized XML, so navigation depends
            ' on the element names the service sends.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Function BeginReports_GetMassEmailInformation_XML(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Shares the argument layout of the blocking XML call, so both styles produce the same
            ' request body.
            Return Me.BeginInvoke("Reports_GetMassEmailInformation_XML", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReports_GetMassEmailInformation_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            ' A fault or network error from the begin call is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast to XmlNode to match the synchronous signature.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String)
            ' Hands Nothing as userState to the full overload.
            Me.Reports_GetMassEmailInformation_XMLAsync(Username, Password, BeginDate, EndDate, SortBy, SortOrder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' Filled once, then reused by every mass email information XML request on this client.
            If (Me.Reports_GetMassEmailInformation_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetMassEmailInformation_XMLOperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_XMLOperationCompleted
            End If
            ' Starts the request without blocking; the result comes back through
            ' OnReports_GetMassEmailInformation_XMLOperationCompleted.
            Me.InvokeAsync("Reports_GetMassEmailInformation_XML", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder}, Me.Reports_GetMassEmailInformation_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class callback into Reports_GetMassEmailInformation_XMLCompleted.
        ''' </summary>
        Private Sub OnReports_GetMassEmailInformation_XMLOperationCompleted(ByVal arg As Object)
            ' The event is raised only if a handler is attached when the response arrives.
            If (Not (Me.Reports_GetMassEmailInformation_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is forwarded so a handler can tell a cancelled call apart from one
                ' that failed with an error.
                RaiseEvent Reports_GetMassEmailInformation_XMLCompleted(Me, New Reports_GetMassEmailInformation_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMassEmailInformation_String(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Nine values go out positionally: the four filter and sort strings first, then the
            ' three formatting strings. All of them are sent as given, and empty strings are not
            ' replaced with defaults.
            Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_String", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            ' The delimited report comes back as a single string for the caller to split.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginReports_GetMassEmailInformation_String(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The nine-value array must keep the synchronous order; the callback and state are not
            ' part of the SOAP request.
            Return Me.BeginInvoke("Reports_GetMassEmailInformation_String", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReports_GetMassEmailInformation_String(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks for the response if needed, and surfaces any fault from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot zero holds the returned string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_StringAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            ' Passes Nothing as userState to the ten-argument overload.
            Me.Reports_GetMassEmailInformation_StringAsync(Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_StringAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' This delegate is created once and serves every
            ' Reports_GetMassEmailInformation_StringAsync call on this instance.
            If (Me.Reports_GetMassEmailInformation_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetMassEmailInformation_StringOperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_StringOperationCompleted
            End If
            ' InvokeAsync sends the same nine values as the blocking call and later reports back
            ' on the captured context.
            Me.InvokeAsync("Reports_GetMassEmailInformation_String", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetMassEmailInformation_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of every mass email information string request made through the
        ''' *Async path.
        ''' </summary>
        Private Sub OnReports_GetMassEmailInformation_StringOperationCompleted(ByVal arg As Object)
            ' If nothing subscribed, the string and any error are dropped here.
            If (Not (Me.Reports_GetMassEmailInformation_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry this call's UserState, so handlers can match the result to
                ' its request.
                RaiseEvent Reports_GetMassEmailInformation_StringCompleted(Me, New Reports_GetMassEmailInformation_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_DataSet2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMassEmailInformation_DataSet2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' Takes the same six inputs as Reports_GetMassEmailInformation_DataSet but names a
            ' separate operation, DataSet2, and the server decides what that operation returns.
            Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_DataSet2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder})
            ' The DataSet is returned as the service's response deserializes, with no reshaping on
            ' the client.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginReports_GetMassEmailInformation_DataSet2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same six-value request as the blocking DataSet2 call.
            Return Me.BeginInvoke("Reports_GetMassEmailInformation_DataSet2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReports_GetMassEmailInformation_DataSet2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure of the begin call and otherwise returns its results array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot zero is cast to DataSet, matching the synchronous DataSet2 signature.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String)
            ' Shorthand with Nothing as userState.
            Me.Reports_GetMassEmailInformation_DataSet2Async(Username, Password, BeginDate, EndDate, SortBy, SortOrder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' DataSet2 keeps its own delegate field, apart from the DataSet variant, so each
            ' operation raises only its own completed event.
            If (Me.Reports_GetMassEmailInformation_DataSet2OperationCompleted Is Nothing) Then
                Me.Reports_GetMassEmailInformation_DataSet2OperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_DataSet2OperationCompleted
            End If
            ' The operation name sent is DataSet2, and it must match the synchronous method name
            ' for the base class to find the right SOAP attribute.
            Me.InvokeAsync("Reports_GetMassEmailInformation_DataSet2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder}, Me.Reports_GetMassEmailInformation_DataSet2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers DataSet2 completions to subscribers of
        ''' Reports_GetMassEmailInformation_DataSet2Completed.
        ''' </summary>
        Private Sub OnReports_GetMassEmailInformation_DataSet2OperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.Reports_GetMassEmailInformation_DataSet2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged next to the results.
                RaiseEvent Reports_GetMassEmailInformation_DataSet2Completed(Me, New Reports_GetMassEmailInformation_DataSet2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_XML2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMassEmailInformation_XML2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            ' Same inputs as the first XML variant, sent under the XML2 operation name, with the
            ' response returned as an XmlNode.
            Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_XML2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder})
            ' Slot zero holds the single wrapped return value.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Function BeginReports_GetMassEmailInformation_XML2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same six-value layout as the blocking XML2 call.
            Return Me.BeginInvoke("Reports_GetMassEmailInformation_XML2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReports_GetMassEmailInformation_XML2(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            ' Waits for completion and surfaces any fault from the XML2 call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast assumes the IAsyncResult came from
            ' BeginReports_GetMassEmailInformation_XML2.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_XML2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String)
            ' Forwards to the full overload with no state object.
            Me.Reports_GetMassEmailInformation_XML2Async(Username, Password, BeginDate, EndDate, SortBy, SortOrder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_XML2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' Cached after the first XML2 *Async call and reused for every later one.
            If (Me.Reports_GetMassEmailInformation_XML2OperationCompleted Is Nothing) Then
                Me.Reports_GetMassEmailInformation_XML2OperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_XML2OperationCompleted
            End If
            ' Begins the XML2 request without blocking; the completion arrives through the handler
            ' below.
            Me.InvokeAsync("Reports_GetMassEmailInformation_XML2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder}, Me.Reports_GetMassEmailInformation_XML2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns XML2 completions into the typed Reports_GetMassEmailInformation_XML2Completed
        ''' event.
        ''' </summary>
        Private Sub OnReports_GetMassEmailInformation_XML2OperationCompleted(ByVal arg As Object)
            ' With no handler attached, the XmlNode and any error are discarded.
            If (Not (Me.Reports_GetMassEmailInformation_XML2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new args object wraps this call's raw results and status.
                RaiseEvent Reports_GetMassEmailInformation_XML2Completed(Me, New Reports_GetMassEmailInformation_XML2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_String2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMassEmailInformation_String2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Nine positional values, as for the first string variant, sent under the String2
            ' operation name.
            Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_String2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            ' Returned as delivered; splitting it on the supplied delimiters is left to the
            ' caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginReports_GetMassEmailInformation_String2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback and asyncState stay on the client, and only the nine-value array is
            ' serialized.
            Return Me.BeginInvoke("Reports_GetMassEmailInformation_String2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReports_GetMassEmailInformation_String2(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any fault from the String2 begin call and otherwise yields its results.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot zero holds the String2 text.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reports_GetMassEmailInformation_String2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            ' Calls the ten-argument overload with Nothing as userState, so concurrent String2
            ' requests started this way cannot be told apart in the completed event.
            Me.Reports_GetMassEmailInformation_String2Async(Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
    End Class
    
End Namespace
