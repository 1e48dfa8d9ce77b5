' Exposes remote SOAP operations as typed methods on a web-service client proxy: group member
' lookups and deletions, unsubscribe and sent-message reports, and pausing and resuming a job.
' Each operation has three parts that work together. A blocking function calls Invoke and casts
' the first returned value. An Async pair forwards to InvokeAsync; its shorter overload supplies a
' Nothing user state. A private completion handler turns the library's InvokeCompletedEventArgs
' into an operation-specific argument and raises the matching Completed event. The only state the
' code keeps is one lazily created callback delegate per operation, and credentials are sent as
' ordinary parameters on every call.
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
        ''' The first argument becomes the SOAPAction header. With Literal use and Wrapped style,
        ''' the seven arguments are written as child elements, in parameter order, inside one
        ''' element named after the operation, and the reply is read from a matching wrapper in the
        ''' response namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesAll_String2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetUnsubscribesAll_String2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Invoke finds this method's SOAP metadata by the name string, so the string must stay
            ' equal to the method name. The array order must match the parameter list, because
            ' arguments are serialized by position. A SOAP fault or transport failure surfaces
            ' here as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesAll_String2", New Object() {Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier})
            ' Element 0 of the results array holds the return value. The proxy does no splitting
            ' on the delimiters it was given, so callers parse the returned text themselves.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the user state, so completion events from overlapping
        ''' calls started this way cannot be told apart by their UserState.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_String2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetUnsubscribesAll_String2Async(Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once without a result. The outcome arrives only through the
        ''' Reports_GetUnsubscribesAll_String2Completed event.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_String2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in its field, so every later
            ' call of this operation reuses the same instance.
            If (Me.Reports_GetUnsubscribesAll_String2OperationCompleted Is Nothing) Then
                Me.Reports_GetUnsubscribesAll_String2OperationCompleted = AddressOf Me.OnReports_GetUnsubscribesAll_String2OperationCompleted
            End If
            ' InvokeAsync serializes the same argument array as the blocking path and later calls
            ' the cached delegate. userState is carried through untouched and is also the token
            ' CancelAsync takes to cancel this particular call.
            Me.InvokeAsync("Reports_GetUnsubscribesAll_String2", New Object() {Username, Password, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetUnsubscribesAll_String2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous call. It is posted through the synchronization
        ''' context captured when InvokeAsync started, so in a UI application the event fires on the
        ''' thread that began the call.
        ''' </summary>
        Private Sub OnReports_GetUnsubscribesAll_String2OperationCompleted(ByVal arg As Object)
            ' Reports_GetUnsubscribesAll_String2CompletedEvent is the hidden delegate field Visual
            ' Basic generates for the event. When it is Nothing, no handler is attached and the
            ' outcome, including any error, is dropped without notice.
            If (Not (Me.Reports_GetUnsubscribesAll_String2CompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, which is why this
                ' cast succeeds. An argument of another type would throw InvalidCastException
                ' here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as they are into the typed
                ' argument, so a handler has to check Error and Cancelled before relying on the
                ' result.
                RaiseEvent Reports_GetUnsubscribesAll_String2Completed(Me, New Reports_GetUnsubscribesAll_String2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the delimited-string report, but it takes only the date range and
        ''' returns the reply as raw XML instead of text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesAll_XML2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetUnsubscribesAll_XML2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Xml.XmlNode
            ' BeginDate and EndDate are sent as strings exactly as given. No date parsing or
            ' format check happens on the client side.
            Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesAll_XML2", New Object() {Username, Password, BeginDate, EndDate})
            ' Because the declared return type is XmlNode, the serializer returns the response
            ' content as an XML node instead of mapping it to a typed object. Callers navigate it
            ' themselves, and a nil reply yields Nothing.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state to the full overload below.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_XML2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String)
            Me.Reports_GetUnsubscribesAll_XML2Async(Username, Password, BeginDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Results come back only through Reports_GetUnsubscribesAll_XML2Completed, so attach a
        ''' handler before calling if the outcome matters.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesAll_XML2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.Reports_GetUnsubscribesAll_XML2OperationCompleted Is Nothing) Then
                Me.Reports_GetUnsubscribesAll_XML2OperationCompleted = AddressOf Me.OnReports_GetUnsubscribesAll_XML2OperationCompleted
            End If
            ' This argument array mirrors the one in the blocking call. Keep the two in step when
            ' adding or reordering parameters, or the asynchronous request will differ from the
            ' synchronous one.
            Me.InvokeAsync("Reports_GetUnsubscribesAll_XML2", New Object() {Username, Password, BeginDate, EndDate}, Me.Reports_GetUnsubscribesAll_XML2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Does not raise the event when no handler is attached, so a handler added only after the
        ''' call finishes never sees this result.
        ''' </summary>
        Private Sub OnReports_GetUnsubscribesAll_XML2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetUnsubscribesAll_XML2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetUnsubscribesAll_XML2Completed(Me, New Reports_GetUnsubscribesAll_XML2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only a group name besides the credentials. The returned string is whatever status
        ''' text the service sends back, and the client does not interpret it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_DeleteAllMembers", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_DeleteAllMembers(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As String
            ' The server performs the whole deletion as one remote call. The client sends no
            ' member list and cannot limit which members are removed.
            Dim results() As Object = Me.Invoke("Groups_DeleteAllMembers", New Object() {Username, Password, GroupName})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shorter form, equivalent to passing Nothing as userState.
        ''' </summary>
        Public Overloads Sub Groups_DeleteAllMembersAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.Groups_DeleteAllMembersAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fire-and-notify variant of the group-wide deletion. Its completion argument carries
        ''' either the status string or the exception that ended the call.
        ''' </summary>
        Public Overloads Sub Groups_DeleteAllMembersAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            If (Me.Groups_DeleteAllMembersOperationCompleted Is Nothing) Then
                Me.Groups_DeleteAllMembersOperationCompleted = AddressOf Me.OnGroups_DeleteAllMembersOperationCompleted
            End If
            ' The three-slot array must match the parameter order of Groups_DeleteAllMembers
            ' above.
            Me.InvokeAsync("Groups_DeleteAllMembers", New Object() {Username, Password, GroupName}, Me.Groups_DeleteAllMembersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Only raises Groups_DeleteAllMembersCompleted. The cached delegate field and this handler
        ''' belong to this operation alone and are not shared with the other operations.
        ''' </summary>
        Private Sub OnGroups_DeleteAllMembersOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_DeleteAllMembersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_DeleteAllMembersCompleted(Me, New Groups_DeleteAllMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EmailAddresses is a single string, so a caller must join any list of addresses into the
        ''' form the service expects. The proxy does no joining, trimming or validation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_DeleteBulkMembers", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_DeleteBulkMembers(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddresses As String) As String
            ' Four arguments in declaration order. An extra or missing slot would make Invoke fail
            ' before anything is sent.
            Dim results() As Object = Me.Invoke("Groups_DeleteBulkMembers", New Object() {Username, Password, GroupName, EmailAddresses})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Groups_DeleteBulkMembersAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddresses As String)
            Me.Groups_DeleteBulkMembersAsync(Username, Password, GroupName, EmailAddresses, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same address string is sent unchanged on the asynchronous path.
        ''' </summary>
        Public Overloads Sub Groups_DeleteBulkMembersAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddresses As String, ByVal userState As Object)
            If (Me.Groups_DeleteBulkMembersOperationCompleted Is Nothing) Then
                Me.Groups_DeleteBulkMembersOperationCompleted = AddressOf Me.OnGroups_DeleteBulkMembersOperationCompleted
            End If
            Me.InvokeAsync("Groups_DeleteBulkMembers", New Object() {Username, Password, GroupName, EmailAddresses}, Me.Groups_DeleteBulkMembersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGroups_DeleteBulkMembersOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_DeleteBulkMembersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_DeleteBulkMembersCompleted(Me, New Groups_DeleteBulkMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A lookup whose reply is deserialized into a DataSet. The tables and rows are rebuilt
        ''' from the schema and data carried in the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetMember_ByAddress_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetMember_ByAddress_DataSet(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("Groups_GetMember_ByAddress_DataSet", New Object() {Username, Password, GroupName, EmailAddress})
            ' The deserialized DataSet is returned directly. A nil reply yields Nothing, so check
            ' for Nothing before touching Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Groups_GetMember_ByAddress_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String)
            Me.Groups_GetMember_ByAddress_DataSetAsync(Username, Password, GroupName, EmailAddress, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion argument exposes the same DataSet once the call finishes without error.
        ''' </summary>
        Public Overloads Sub Groups_GetMember_ByAddress_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.Groups_GetMember_ByAddress_DataSetOperationCompleted Is Nothing) Then
                Me.Groups_GetMember_ByAddress_DataSetOperationCompleted = AddressOf Me.OnGroups_GetMember_ByAddress_DataSetOperationCompleted
            End If
            Me.InvokeAsync("Groups_GetMember_ByAddress_DataSet", New Object() {Username, Password, GroupName, EmailAddress}, Me.Groups_GetMember_ByAddress_DataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGroups_GetMember_ByAddress_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetMember_ByAddress_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetMember_ByAddress_DataSetCompleted(Me, New Groups_GetMember_ByAddress_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML counterpart of the DataSet lookup with identical inputs. Only the operation name and
        ''' the return type differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetMember_ByAddress_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetMember_ByAddress_XML(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("Groups_GetMember_ByAddress_XML", New Object() {Username, Password, GroupName, EmailAddress})
            ' The XmlNode is the raw reply content. No schema-based table mapping is applied on
            ' this path.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub Groups_GetMember_ByAddress_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String)
            Me.Groups_GetMember_ByAddress_XMLAsync(Username, Password, GroupName, EmailAddress, Nothing)
        End Sub
        
        Public Overloads Sub Groups_GetMember_ByAddress_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.Groups_GetMember_ByAddress_XMLOperationCompleted Is Nothing) Then
                Me.Groups_GetMember_ByAddress_XMLOperationCompleted = AddressOf Me.OnGroups_GetMember_ByAddress_XMLOperationCompleted
            End If
            Me.InvokeAsync("Groups_GetMember_ByAddress_XML", New Object() {Username, Password, GroupName, EmailAddress}, Me.Groups_GetMember_ByAddress_XMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGroups_GetMember_ByAddress_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetMember_ByAddress_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetMember_ByAddress_XMLCompleted(Me, New Groups_GetMember_ByAddress_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EmailID is an Integer, so this lookup is by a numeric member id. It is boxed into the
        ''' Object array and written as an xs:int element; for example, 1234 is sent as
        ''' &lt;EmailID&gt;1234&lt;/EmailID&gt;.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetMember_ByID_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetMember_ByID_DataSet(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailID As Integer) As System.Data.DataSet
            ' Boxing the Integer here keeps its value, and the serializer uses the parameter's
            ' declared Integer type to write it.
            Dim results() As Object = Me.Invoke("Groups_GetMember_ByID_DataSet", New Object() {Username, Password, GroupName, EmailID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Groups_GetMember_ByID_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailID As Integer)
            Me.Groups_GetMember_ByID_DataSetAsync(Username, Password, GroupName, EmailID, Nothing)
        End Sub
        
        Public Overloads Sub Groups_GetMember_ByID_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailID As Integer, ByVal userState As Object)
            If (Me.Groups_GetMember_ByID_DataSetOperationCompleted Is Nothing) Then
                Me.Groups_GetMember_ByID_DataSetOperationCompleted = AddressOf Me.OnGroups_GetMember_ByID_DataSetOperationCompleted
            End If
            ' The asynchronous path boxes EmailID the same way, so both paths send identical
            ' requests.
            Me.InvokeAsync("Groups_GetMember_ByID_DataSet", New Object() {Username, Password, GroupName, EmailID}, Me.Groups_GetMember_ByID_DataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGroups_GetMember_ByID_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetMember_ByID_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetMember_ByID_DataSetCompleted(Me, New Groups_GetMember_ByID_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a count as an Integer instead of text. With Wrapped style, parameter names
        ''' become the XML element names on the wire, so BeginningDate and EndingDate must not be
        ''' renamed to match the other reports.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetSentMessageCount", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetSentMessageCount(ByVal Username As String, ByVal Password As String, ByVal BeginningDate As String, ByVal EndingDate As String) As Integer
            Dim results() As Object = Me.Invoke("Reports_GetSentMessageCount", New Object() {Username, Password, BeginningDate, EndingDate})
            ' CType unboxes the Integer held in element 0. For a reply of 42 the array is {42} and
            ' the function returns 42. A Nothing entry would convert to 0, the same value as a
            ' real count of zero.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub Reports_GetSentMessageCountAsync(ByVal Username As String, ByVal Password As String, ByVal BeginningDate As String, ByVal EndingDate As String)
            Me.Reports_GetSentMessageCountAsync(Username, Password, BeginningDate, EndingDate, Nothing)
        End Sub
        
        Public Overloads Sub Reports_GetSentMessageCountAsync(ByVal Username As String, ByVal Password As String, ByVal BeginningDate As String, ByVal EndingDate As String, ByVal userState As Object)
            ' The delegate for the count report is cached separately from all the other
            ' operations' delegates.
            If (Me.Reports_GetSentMessageCountOperationCompleted Is Nothing) Then
                Me.Reports_GetSentMessageCountOperationCompleted = AddressOf Me.OnReports_GetSentMessageCountOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetSentMessageCount", New Object() {Username, Password, BeginningDate, EndingDate}, Me.Reports_GetSentMessageCountOperationCompleted, userState)
        End Sub
        
        Private Sub OnReports_GetSentMessageCountOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetSentMessageCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetSentMessageCountCompleted(Me, New Reports_GetSentMessageCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Numeric-id lookup that returns raw XML. Its inputs are serialized the same way as in the
        ''' DataSet form by id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetMember_ByID_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetMember_ByID_XML(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailID As Integer) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("Groups_GetMember_ByID_XML", New Object() {Username, Password, GroupName, EmailID})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub Groups_GetMember_ByID_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailID As Integer)
            Me.Groups_GetMember_ByID_XMLAsync(Username, Password, GroupName, EmailID, Nothing)
        End Sub
        
        Public Overloads Sub Groups_GetMember_ByID_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailID As Integer, ByVal userState As Object)
            If (Me.Groups_GetMember_ByID_XMLOperationCompleted Is Nothing) Then
                Me.Groups_GetMember_ByID_XMLOperationCompleted = AddressOf Me.OnGroups_GetMember_ByID_XMLOperationCompleted
            End If
            Me.InvokeAsync("Groups_GetMember_ByID_XML", New Object() {Username, Password, GroupName, EmailID}, Me.Groups_GetMember_ByID_XMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGroups_GetMember_ByID_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetMember_ByID_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetMember_ByID_XMLCompleted(Me, New Groups_GetMember_ByID_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches the members of one group in a single reply. The whole result is deserialized
        ''' into memory before the function returns, so a large group means a large response held at
        ''' once.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetMembers_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetMembers_DataSet(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("Groups_GetMembers_DataSet", New Object() {Username, Password, GroupName})
            ' A nil reply converts to Nothing rather than to an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Groups_GetMembers_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.Groups_GetMembers_DataSetAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        Public Overloads Sub Groups_GetMembers_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            If (Me.Groups_GetMembers_DataSetOperationCompleted Is Nothing) Then
                Me.Groups_GetMembers_DataSetOperationCompleted = AddressOf Me.OnGroups_GetMembers_DataSetOperationCompleted
            End If
            Me.InvokeAsync("Groups_GetMembers_DataSet", New Object() {Username, Password, GroupName}, Me.Groups_GetMembers_DataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGroups_GetMembers_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetMembers_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetMembers_DataSetCompleted(Me, New Groups_GetMembers_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RowDelimiter, ColDelimiter and TextQualifier are sent as ordinary string arguments. For
        ''' example, a caller wanting comma-separated lines might pass a line break, a comma and a
        ''' double quote; the layout of the returned text is entirely whatever the service produces.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetMembers_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetMembers_String(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Six arguments, in declaration order, because the serializer pairs array slots with
            ' parameters by position.
            Dim results() As Object = Me.Invoke("Groups_GetMembers_String", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Groups_GetMembers_StringAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Groups_GetMembers_StringAsync(Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delimiters are forwarded unchanged on the asynchronous path as well.
        ''' </summary>
        Public Overloads Sub Groups_GetMembers_StringAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Groups_GetMembers_StringOperationCompleted Is Nothing) Then
                Me.Groups_GetMembers_StringOperationCompleted = AddressOf Me.OnGroups_GetMembers_StringOperationCompleted
            End If
            Me.InvokeAsync("Groups_GetMembers_String", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier}, Me.Groups_GetMembers_StringOperationCompleted, userState)
        End Sub
        
        Private Sub OnGroups_GetMembers_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetMembers_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetMembers_StringCompleted(Me, New Groups_GetMembers_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a whole group's members as XML with only the group name as input. The full reply
        ''' is loaded as a node before the function returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetMembers_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_GetMembers_XML(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("Groups_GetMembers_XML", New Object() {Username, Password, GroupName})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub Groups_GetMembers_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.Groups_GetMembers_XMLAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        Public Overloads Sub Groups_GetMembers_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            If (Me.Groups_GetMembers_XMLOperationCompleted Is Nothing) Then
                Me.Groups_GetMembers_XMLOperationCompleted = AddressOf Me.OnGroups_GetMembers_XMLOperationCompleted
            End If
            Me.InvokeAsync("Groups_GetMembers_XML", New Object() {Username, Password, GroupName}, Me.Groups_GetMembers_XMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGroups_GetMembers_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetMembers_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_GetMembers_XMLCompleted(Me, New Groups_GetMembers_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' JobID is an Integer job number sent as given. The call blocks until the service replies,
        ''' and the returned string is its status text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/PauseMassEmail", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PauseMassEmail(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As String
            ' Three slots: the credentials first, then JobID boxed as an Integer.
            Dim results() As Object = Me.Invoke("PauseMassEmail", New Object() {Username, Password, JobID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub PauseMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.PauseMassEmailAsync(Username, Password, JobID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fire-and-notify variant. The status string comes back only through
        ''' PauseMassEmailCompleted.
        ''' </summary>
        Public Overloads Sub PauseMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.PauseMassEmailOperationCompleted Is Nothing) Then
                Me.PauseMassEmailOperationCompleted = AddressOf Me.OnPauseMassEmailOperationCompleted
            End If
            Me.InvokeAsync("PauseMassEmail", New Object() {Username, Password, JobID}, Me.PauseMassEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion argument is built from this call's own InvokeCompletedEventArgs.
        ''' UserState lets a handler tell which job's pause request finished when several are in
        ''' flight.
        ''' </summary>
        Private Sub OnPauseMassEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.PauseMassEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PauseMassEmailCompleted(Me, New PauseMassEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Counterpart of PauseMassEmail with the same shape. Only the operation name and
        ''' SOAPAction differ, so mixing up the two strings would invoke the opposite remote action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/ResumeMassEmail", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResumeMassEmail(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As String
            ' The name string passed to Invoke must be ResumeMassEmail, matching both this method
            ' and the attribute above.
            Dim results() As Object = Me.Invoke("ResumeMassEmail", New Object() {Username, Password, JobID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ResumeMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.ResumeMassEmailAsync(Username, Password, JobID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own cached delegate, so pause and resume completions are routed to separate
        ''' handlers and events.
        ''' </summary>
        Public Overloads Sub ResumeMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.ResumeMassEmailOperationCompleted Is Nothing) Then
                Me.ResumeMassEmailOperationCompleted = AddressOf Me.OnResumeMassEmailOperationCompleted
            End If
            Me.InvokeAsync("ResumeMassEmail", New Object() {Username, Password, JobID}, Me.ResumeMassEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ResumeMassEmailCompleted only when a handler is attached; otherwise the status
        ''' text or error from the resume request is discarded.
        ''' </summary>
        Private Sub OnResumeMassEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResumeMassEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResumeMassEmailCompleted(Me, New ResumeMassEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
