' Turns remote SOAP operations for importing group members and reading job reports into ordinary
' .NET calls on one client object, offering four calling styles for each operation. The blocking
' form packs its arguments into an object array in parameter order, passes it to the base class's
' Invoke, and casts element 0 of the returned array to the declared type. The Begin/End pair
' splits that same exchange across an IAsyncResult, so End must receive the exact object that
' Begin returned. The Async overloads go through a per-operation callback field that is created
' lazily; that callback later raises the matching Completed event with the results, error, cancel
' flag and caller's state. Apart from those callback fields, the members shown here keep no state
' of their own between calls.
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
        ''' The attribute binds this method to its SOAP action and namespaces; literal use with
        ''' wrapped style sends the nine parameters as child elements of one request element named
        ''' after the operation, so renaming a parameter changes the element name the service
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/ImportGroupMembersFromData2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ImportGroupMembersFromData2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal ImportData As String, ByVal UpdateOnly As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String) As String
            ' Invoke looks up this method's metadata by the name string and serializes the array
            ' by position against the parameter list, so the string must equal the method name and
            ' the values must keep declared order; swapping ColumnDelimiter and RowDelimiter in
            ' the array, for example, would send each one under the other's element.
            Dim results() As Object = Me.Invoke("ImportGroupMembersFromData2", New Object() {Username, Password, GroupName, FieldNames, ImportData, UpdateOnly, ColumnDelimiter, RowDelimiter, TextQualifier})
            ' The wrapped response holds a single return value, which lands at index 0; a SOAP
            ' fault never reaches this line because Invoke throws a SoapException for it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking; callback fires when the response arrives, and
        ''' asyncState travels inside the returned IAsyncResult rather than being stored on this
        ''' instance.
        ''' </summary>
        Public Function BeginImportGroupMembersFromData2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal ImportData As String, ByVal UpdateOnly As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke serializes against the metadata of the method named here,
            ' ImportGroupMembersFromData2 with its attribute, so this array must match that
            ' method's parameter order exactly.
            Return Me.BeginInvoke("ImportGroupMembersFromData2", New Object() {Username, Password, GroupName, FieldNames, ImportData, UpdateOnly, ColumnDelimiter, RowDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes only the IAsyncResult from the matching Begin call; EndInvoke blocks until the
        ''' response has been read and rethrows any transport error or SOAP fault here, not inside
        ''' the callback.
        ''' </summary>
        Public Function EndImportGroupMembersFromData2(ByVal asyncResult As System.IAsyncResult) As String
            ' The results array has the same layout as in the blocking call, with the return value
            ' first.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shorthand overload that passes Nothing as user state, so the Completed event will report
        ''' a UserState of Nothing.
        ''' </summary>
        Public Overloads Sub ImportGroupMembersFromData2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal ImportData As String, ByVal UpdateOnly As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String)
            Me.ImportGroupMembersFromData2Async(Username, Password, GroupName, FieldNames, ImportData, UpdateOnly, ColumnDelimiter, RowDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: it returns at once, and the outcome arrives only through
        ''' ImportGroupMembersFromData2Completed; userState comes back unchanged as the event's
        ''' UserState so a handler can match overlapping calls to their results.
        ''' </summary>
        Public Overloads Sub ImportGroupMembersFromData2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal ImportData As String, ByVal UpdateOnly As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The completion delegate is made on first use and cached in the field, so every later
            ' call on this instance reuses one delegate instead of allocating a new one.
            If (Me.ImportGroupMembersFromData2OperationCompleted Is Nothing) Then
                Me.ImportGroupMembersFromData2OperationCompleted = AddressOf Me.OnImportGroupMembersFromData2OperationCompleted
            End If
            ' InvokeAsync captures the synchronization context that is current at this call and
            ' posts the cached delegate back through it, so a call started on a UI thread
            ' completes on that thread.
            Me.InvokeAsync("ImportGroupMembersFromData2", New Object() {Username, Password, GroupName, FieldNames, ImportData, UpdateOnly, ColumnDelimiter, RowDelimiter, TextQualifier}, Me.ImportGroupMembersFromData2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped completion callback to the typed event; it runs once per finished,
        ''' failed or cancelled call.
        ''' </summary>
        Private Sub OnImportGroupMembersFromData2OperationCompleted(ByVal arg As Object)
            ' ImportGroupMembersFromData2CompletedEvent is the hidden delegate field Visual Basic
            ' creates for the event; with no handler attached it is Nothing, and the outcome is
            ' discarded without building event args.
            If (Not (Me.ImportGroupMembersFromData2CompletedEvent) Is Nothing) Then
                ' The cast relies on the base class handing this callback an
                ' InvokeCompletedEventArgs; anything else would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged; when Error is
                ' set or Cancelled is True, the results may not hold a return value, so a handler
                ' checks those two first.
                RaiseEvent ImportGroupMembersFromData2Completed(Me, New ImportGroupMembersFromData2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding rules as the Data2 operation, but with eight parameters: there is no
        ''' UpdateOnly, and FileName takes the place of the inline ImportData text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/ImportGroupMembersFromFile", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ImportGroupMembersFromFile(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal FileName As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String) As String
            ' Eight values in declared order; FileName is fifth, where ImportData sits in the
            ' Data2 call, and ColumnDelimiter still precedes RowDelimiter.
            Dim results() As Object = Me.Invoke("ImportGroupMembersFromFile", New Object() {Username, Password, GroupName, FieldNames, FileName, ColumnDelimiter, RowDelimiter, TextQualifier})
            ' Index 0 holds the single string the service returns for the import.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the file import; it pairs only with EndImportGroupMembersFromFile.
        ''' </summary>
        Public Function BeginImportGroupMembersFromFile(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal FileName As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Array order must match ImportGroupMembersFromFile, whose metadata BeginInvoke uses
            ' to build the request.
            Return Me.BeginInvoke("ImportGroupMembersFromFile", New Object() {Username, Password, GroupName, FieldNames, FileName, ColumnDelimiter, RowDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the file import response arrives and rethrows any fault from it here.
        ''' </summary>
        Public Function EndImportGroupMembersFromFile(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state, so overlapping calls started through this overload cannot
        ''' be told apart by UserState.
        ''' </summary>
        Public Overloads Sub ImportGroupMembersFromFileAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal FileName As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String)
            Me.ImportGroupMembersFromFileAsync(Username, Password, GroupName, FieldNames, FileName, ColumnDelimiter, RowDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result is delivered only through the ImportGroupMembersFromFileCompleted event.
        ''' </summary>
        Public Overloads Sub ImportGroupMembersFromFileAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal FileName As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' Lazily creates and caches this operation's completion delegate; each operation has
            ' its own field, so the delegates never cross.
            If (Me.ImportGroupMembersFromFileOperationCompleted Is Nothing) Then
                Me.ImportGroupMembersFromFileOperationCompleted = AddressOf Me.OnImportGroupMembersFromFileOperationCompleted
            End If
            ' Returns without waiting; the cached delegate later runs on the synchronization
            ' context captured here.
            Me.InvokeAsync("ImportGroupMembersFromFile", New Object() {Username, Password, GroupName, FieldNames, FileName, ColumnDelimiter, RowDelimiter, TextQualifier}, Me.ImportGroupMembersFromFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the base class's completion arguments into the file-import event arguments.
        ''' </summary>
        Private Sub OnImportGroupMembersFromFileOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing has subscribed to ImportGroupMembersFromFileCompleted.
            If (Not (Me.ImportGroupMembersFromFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are forwarded as received, so a failed call still raises the
                ' event, with Error set.
                RaiseEvent ImportGroupMembersFromFileCompleted(Me, New ImportGroupMembersFromFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nine parameters: this operation combines the file source of ImportGroupMembersFromFile
        ''' with the UpdateOnly flag of the Data2 operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/ImportGroupMembersFromFile2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ImportGroupMembersFromFile2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal FileName As String, ByVal UpdateOnly As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String) As String
            ' UpdateOnly sits sixth, after FileName and before the delimiters; it is a string, not
            ' a Boolean, so whatever text the caller passes is sent as is.
            Dim results() As Object = Me.Invoke("ImportGroupMembersFromFile2", New Object() {Username, Password, GroupName, FieldNames, FileName, UpdateOnly, ColumnDelimiter, RowDelimiter, TextQualifier})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; the returned IAsyncResult must be handed to
        ''' EndImportGroupMembersFromFile2 to get the result or the error.
        ''' </summary>
        Public Function BeginImportGroupMembersFromFile2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal FileName As String, ByVal UpdateOnly As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ImportGroupMembersFromFile2", New Object() {Username, Password, GroupName, FieldNames, FileName, UpdateOnly, ColumnDelimiter, RowDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any exception from the request surfaces from this call.
        ''' </summary>
        Public Function EndImportGroupMembersFromFile2(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with no user state.
        ''' </summary>
        Public Overloads Sub ImportGroupMembersFromFile2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal FileName As String, ByVal UpdateOnly As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String)
            Me.ImportGroupMembersFromFile2Async(Username, Password, GroupName, FieldNames, FileName, UpdateOnly, ColumnDelimiter, RowDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through ImportGroupMembersFromFile2Completed, which carries
        ''' userState back.
        ''' </summary>
        Public Overloads Sub ImportGroupMembersFromFile2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal FileName As String, ByVal UpdateOnly As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' First use on this instance stores the delegate; later calls reuse it.
            If (Me.ImportGroupMembersFromFile2OperationCompleted Is Nothing) Then
                Me.ImportGroupMembersFromFile2OperationCompleted = AddressOf Me.OnImportGroupMembersFromFile2OperationCompleted
            End If
            ' Array order matches the synchronous ImportGroupMembersFromFile2, as the shared
            ' operation metadata requires.
            Me.InvokeAsync("ImportGroupMembersFromFile2", New Object() {Username, Password, GroupName, FieldNames, FileName, UpdateOnly, ColumnDelimiter, RowDelimiter, TextQualifier}, Me.ImportGroupMembersFromFile2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed completion event for this operation.
        ''' </summary>
        Private Sub OnImportGroupMembersFromFile2OperationCompleted(ByVal arg As Object)
            ' Builds no event args when the event has no handlers.
            If (Not (Me.ImportGroupMembersFromFile2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ImportGroupMembersFromFile2Completed(Me, New ImportGroupMembersFromFile2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' First report operation: it takes only credentials and a job identifier, and returns the
        ''' recipients as one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetRecipients_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetRecipients_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As String
            ' JobID is boxed as an Integer in the three-element array and serialized as an integer
            ' element.
            Dim results() As Object = Me.Invoke("Reports_GetRecipients_String", New Object() {Username, Password, JobID})
            ' CType takes the string from index 0 as it is; any delimiting inside it is decided by
            ' the service, and the call takes no delimiter arguments.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the recipients string report.
        ''' </summary>
        Public Function BeginReports_GetRecipients_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetRecipients_String", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until completion; it must receive the IAsyncResult from
        ''' BeginReports_GetRecipients_String.
        ''' </summary>
        Public Function EndReports_GetRecipients_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shorthand overload passing Nothing as user state.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipients_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetRecipients_StringAsync(Username, Password, JobID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result arrives through Reports_GetRecipients_StringCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipients_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' Creates the completion delegate once per instance.
            If (Me.Reports_GetRecipients_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetRecipients_StringOperationCompleted = AddressOf Me.OnReports_GetRecipients_StringOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetRecipients_String", New Object() {Username, Password, JobID}, Me.Reports_GetRecipients_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome to handlers of Reports_GetRecipients_StringCompleted.
        ''' </summary>
        Private Sub OnReports_GetRecipients_StringOperationCompleted(ByVal arg As Object)
            ' Returns without building event args if no handler is attached.
            If (Not (Me.Reports_GetRecipients_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetRecipients_StringCompleted(Me, New Reports_GetRecipients_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three parameters as the string variant; only the return shape differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetRecipients_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetRecipients_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Data.DataSet
            ' The request is identical in shape to the string variant's; only the operation name
            ' and its response type differ.
            Dim results() As Object = Me.Invoke("Reports_GetRecipients_DataSet", New Object() {Username, Password, JobID})
            ' The DataSet is rebuilt on the client from the XML response, so it is a local object;
            ' editing it does not change anything on the service.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the recipients DataSet report.
        ''' </summary>
        Public Function BeginReports_GetRecipients_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetRecipients_DataSet", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the deserialized DataSet, or rethrows the call's error.
        ''' </summary>
        Public Function EndReports_GetRecipients_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with no user state.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipients_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetRecipients_DataSetAsync(Username, Password, JobID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result is reported through Reports_GetRecipients_DataSetCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipients_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' Lazy, one-time creation of this operation's completion delegate.
            If (Me.Reports_GetRecipients_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetRecipients_DataSetOperationCompleted = AddressOf Me.OnReports_GetRecipients_DataSetOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetRecipients_DataSet", New Object() {Username, Password, JobID}, Me.Reports_GetRecipients_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the completion to the DataSet report's event.
        ''' </summary>
        Private Sub OnReports_GetRecipients_DataSetOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is subscribed.
            If (Not (Me.Reports_GetRecipients_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetRecipients_DataSetCompleted(Me, New Reports_GetRecipients_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Third shape of the recipients report, returned as raw XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetRecipients_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetRecipients_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Xml.XmlNode
            ' The same three values in the same order as the other two recipients variants.
            Dim results() As Object = Me.Invoke("Reports_GetRecipients_XML", New Object() {Username, Password, JobID})
            ' The result is an XmlNode for the returned content, not a typed object, so the caller
            ' navigates it directly.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the XML recipients report.
        ''' </summary>
        Public Function BeginReports_GetRecipients_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetRecipients_XML", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks for the XmlNode result and rethrows any failure.
        ''' </summary>
        Public Function EndReports_GetRecipients_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with no user state.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipients_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetRecipients_XMLAsync(Username, Password, JobID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result arrives through Reports_GetRecipients_XMLCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipients_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' The delegate is created once and cached for later calls.
            If (Me.Reports_GetRecipients_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetRecipients_XMLOperationCompleted = AddressOf Me.OnReports_GetRecipients_XMLOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetRecipients_XML", New Object() {Username, Password, JobID}, Me.Reports_GetRecipients_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the completion onto the XML recipients event.
        ''' </summary>
        Private Sub OnReports_GetRecipients_XMLOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing is subscribed.
            If (Not (Me.Reports_GetRecipients_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetRecipients_XMLCompleted(Me, New Reports_GetRecipients_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The opens report adds three string options to the credentials and job ID: the sort
        ''' field, the sort direction and which time to report.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetOpens_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetOpens_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String) As System.Data.DataSet
            ' The six values go in declared order; SortBy, SortOrder and WhichTime are not checked
            ' here, so an unrecognized value shows up only in what the service returns or in a
            ' fault it raises.
            Dim results() As Object = Me.Invoke("Reports_GetOpens_DataSet", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime})
            ' The DataSet at index 0 is a local copy built from the response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; the three option strings go into the array in the same positions as
        ''' in the blocking call.
        ''' </summary>
        Public Function BeginReports_GetOpens_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetOpens_DataSet", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks for the opens DataSet and rethrows any error.
        ''' </summary>
        Public Function EndReports_GetOpens_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with no user state.
        ''' </summary>
        Public Overloads Sub Reports_GetOpens_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String)
            Me.Reports_GetOpens_DataSetAsync(Username, Password, JobID, SortBy, SortOrder, WhichTime, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result arrives through Reports_GetOpens_DataSetCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetOpens_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String, ByVal userState As Object)
            ' Caches the completion delegate on first use.
            If (Me.Reports_GetOpens_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetOpens_DataSetOperationCompleted = AddressOf Me.OnReports_GetOpens_DataSetOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetOpens_DataSet", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime}, Me.Reports_GetOpens_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion of the opens DataSet call to its event.
        ''' </summary>
        Private Sub OnReports_GetOpens_DataSetOperationCompleted(ByVal arg As Object)
            ' No handler means no event args are built.
            If (Not (Me.Reports_GetOpens_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetOpens_DataSetCompleted(Me, New Reports_GetOpens_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML variant of the opens report, with the same six parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetOpens_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetOpens_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String) As System.Xml.XmlNode
            ' Order matches Reports_GetOpens_DataSet, so callers can switch between the two
            ' without reordering arguments.
            Dim results() As Object = Me.Invoke("Reports_GetOpens_XML", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime})
            ' Returns the XmlNode at index 0 unchanged.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the opens XML report.
        ''' </summary>
        Public Function BeginReports_GetOpens_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetOpens_XML", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks for the XmlNode result and rethrows any failure.
        ''' </summary>
        Public Function EndReports_GetOpens_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with no user state.
        ''' </summary>
        Public Overloads Sub Reports_GetOpens_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String)
            Me.Reports_GetOpens_XMLAsync(Username, Password, JobID, SortBy, SortOrder, WhichTime, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result arrives through Reports_GetOpens_XMLCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetOpens_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String, ByVal userState As Object)
            ' The one-time delegate creation is shared by all later calls on this instance.
            If (Me.Reports_GetOpens_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetOpens_XMLOperationCompleted = AddressOf Me.OnReports_GetOpens_XMLOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetOpens_XML", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime}, Me.Reports_GetOpens_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the opens XML event from the untyped completion.
        ''' </summary>
        Private Sub OnReports_GetOpens_XMLOperationCompleted(ByVal arg As Object)
            ' Does nothing if no handler is attached.
            If (Not (Me.Reports_GetOpens_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetOpens_XMLCompleted(Me, New Reports_GetOpens_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String variant of the opens report: it adds row, column and text-qualifier arguments
        ''' after the six shared parameters, nine in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetOpens_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetOpens_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' RowDelimiter comes before ColDelimiter here, the reverse of the import calls'
            ' ColumnDelimiter then RowDelimiter order, so code that builds arguments for both must
            ' not reuse one ordering.
            Dim results() As Object = Me.Invoke("Reports_GetOpens_String", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime, RowDelimiter, ColDelimiter, TextQualifier})
            ' The single formatted string comes back at index 0.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The array keeps the same row-before-column order as the blocking call.
        ''' </summary>
        Public Function BeginReports_GetOpens_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetOpens_String", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks for the formatted string and rethrows any error.
        ''' </summary>
        Public Function EndReports_GetOpens_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with no user state.
        ''' </summary>
        Public Overloads Sub Reports_GetOpens_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetOpens_StringAsync(Username, Password, JobID, SortBy, SortOrder, WhichTime, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result is delivered through Reports_GetOpens_StringCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetOpens_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' Creates the completion delegate only once per instance.
            If (Me.Reports_GetOpens_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetOpens_StringOperationCompleted = AddressOf Me.OnReports_GetOpens_StringOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetOpens_String", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetOpens_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion of the opens string call to its event.
        ''' </summary>
        Private Sub OnReports_GetOpens_StringOperationCompleted(ByVal arg As Object)
            ' Builds no event args when nothing listens.
            If (Not (Me.Reports_GetOpens_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetOpens_StringCompleted(Me, New Reports_GetOpens_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The clicks report takes a sort field and direction but, unlike the opens report, no
        ''' WhichTime argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetAllClicks_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetAllClicks_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' Five values; SortBy and SortOrder keep the same relative positions they have in the
            ' opens calls.
            Dim results() As Object = Me.Invoke("Reports_GetAllClicks_DataSet", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' The DataSet at index 0 is built locally from the response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the clicks DataSet report.
        ''' </summary>
        Public Function BeginReports_GetAllClicks_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetAllClicks_DataSet", New Object() {Username, Password, JobID, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks for the clicks DataSet and rethrows any failure.
        ''' </summary>
        Public Function EndReports_GetAllClicks_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with no user state.
        ''' </summary>
        Public Overloads Sub Reports_GetAllClicks_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetAllClicks_DataSetAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result arrives through Reports_GetAllClicks_DataSetCompleted.
        ''' </summary>
        Public Overloads Sub Reports_GetAllClicks_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' Caches this operation's completion delegate on first use.
            If (Me.Reports_GetAllClicks_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetAllClicks_DataSetOperationCompleted = AddressOf Me.OnReports_GetAllClicks_DataSetOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetAllClicks_DataSet", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetAllClicks_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion to the clicks DataSet event.
        ''' </summary>
        Private Sub OnReports_GetAllClicks_DataSetOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.Reports_GetAllClicks_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetAllClicks_DataSetCompleted(Me, New Reports_GetAllClicks_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML variant of the clicks report, with the same five parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetAllClicks_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetAllClicks_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            ' The same five values in the same order as the DataSet variant.
            Dim results() As Object = Me.Invoke("Reports_GetAllClicks_XML", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' Returns the XmlNode from index 0.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the clicks XML report; the IAsyncResult it returns carries
        ''' asyncState back to the caller.
        ''' </summary>
        Public Function BeginReports_GetAllClicks_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke looks up the metadata of Reports_GetAllClicks_XML by this name, so the
            ' string and the five-value order must match that method.
            Return Me.BeginInvoke("Reports_GetAllClicks_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
