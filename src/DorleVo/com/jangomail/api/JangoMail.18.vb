' Exposes remote SOAP operations of a group-list and campaign-report service as methods on the
' partial proxy class, each in a synchronous form and an event-based asynchronous form.
' Synchronous calls go through the base class Invoke, which serializes the argument array into a
' document-literal wrapped request and returns the deserialized reply, whose first element becomes
' the typed result. Asynchronous calls go through InvokeAsync with a callback cached in a
' per-operation field. When the reply arrives, that callback wraps the base class completion data
' in an operation-specific event args object and raises the matching Completed event. Each report
' operation comes in DataSet, XmlNode and delimited-string shapes for one job identifier.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.jangomail.api

    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Starts the group-list call without blocking and returns at once. userState is carried
        ''' untouched to the completion event, so a caller can match replies to requests. In the
        ''' base protocol a non-Nothing userState also identifies the call for CancelAsync, and it
        ''' must not be shared by two calls that are still outstanding, or InvokeAsync throws an
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub Groups_GetList_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in this field, so later calls
            ' on the same proxy instance reuse one delegate instead of allocating a new one each
            ' time.
            If (Me.Groups_GetList_XMLOperationCompleted Is Nothing) Then
                Me.Groups_GetList_XMLOperationCompleted = AddressOf Me.OnGroups_GetList_XMLOperationCompleted
            End If
            ' The base class resolves serialization metadata by this operation name, so it must
            ' match a method of this class that carries the SOAP attribute. The array must follow
            ' that method's parameter order. The callback is later posted through the
            ' synchronization context captured at this call, which is the UI thread when called
            ' from a Windows Forms thread.
            Me.InvokeAsync("Groups_GetList_XML", New Object() {Username, Password}, Me.Groups_GetList_XMLOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs when the base class finishes the request, whether it succeeded, failed or was
        ''' cancelled. The Object argument is the InvokeCompletedEventArgs that InvokeAsync hands to
        ''' its callback, which makes the cast below valid.
        ''' </summary>
        Private Sub OnGroups_GetList_XMLOperationCompleted(ByVal arg As Object)
            ' The test reads the event's hidden backing delegate, which VB names by appending
            ' Event to the event name. With no handler attached, the reply and any error are
            ' discarded without notice.
            If (Not (Me.Groups_GetList_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error holds a transport failure or SOAP fault and Cancelled reflects
                ' CancelAsync. All four values are passed on unchanged, so the handler must check
                ' Error and Cancelled before trusting Results.
                RaiseEvent Groups_GetList_XMLCompleted(Me, New Groups_GetList_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Document-literal wrapped binding: the request body is a single element named after the
        ''' operation in the request namespace, with one child element per parameter in declaration
        ''' order, and the reply is unwrapped the same way. The first argument becomes the
        ''' SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_GetList_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Groups_GetList_String(ByVal Username As String, ByVal Password As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Blocks the calling thread until the reply arrives or the proxy's Timeout expires. A
            ' SOAP fault is thrown from here as a SoapException, and a network failure or timeout
            ' as a WebException.
            Dim results() As Object = Me.Invoke("Groups_GetList_String", New Object() {Username, Password, RowDelimiter, ColDelimiter, TextQualifier})
            ' Element 0 of the reply array is the operation's return value. The three formatting
            ' strings are sent as given, and only the service decides how they shape the returned
            ' text.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' This convenience overload supplies Nothing as userState. Several such calls may
        ''' therefore run at once, but none can be cancelled individually, and their handlers cannot
        ''' tell the replies apart by state.
        ''' </summary>
        Public Overloads Sub Groups_GetList_StringAsync(ByVal Username As String, ByVal Password As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Groups_GetList_StringAsync(Username, Password, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub

        ''' <summary>
        ''' Same asynchronous pattern as the group-list XML call, with the three formatting strings
        ''' added to the request. Because the callback field and event belong to this operation, its
        ''' completion never raises another operation's event.
        ''' </summary>
        Public Overloads Sub Groups_GetList_StringAsync(ByVal Username As String, ByVal Password As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' Lazily creates and stores the callback. A race between two threads here at worst
            ' assigns equal delegates twice, since both point to the same handler.
            If (Me.Groups_GetList_StringOperationCompleted Is Nothing) Then
                Me.Groups_GetList_StringOperationCompleted = AddressOf Me.OnGroups_GetList_StringOperationCompleted
            End If
            ' The five values must stay in the order of the synchronous method's parameters.
            ' Swapping RowDelimiter and ColDelimiter here would silently send them under each
            ' other's element names.
            Me.InvokeAsync("Groups_GetList_String", New Object() {Username, Password, RowDelimiter, ColDelimiter, TextQualifier}, Me.Groups_GetList_StringOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the string list call; it follows the same flow as the XML list
        ''' handler.
        ''' </summary>
        Private Sub OnGroups_GetList_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_GetList_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result in the args object will be the string at Results index 0 when the call
                ' succeeded.
                RaiseEvent Groups_GetList_StringCompleted(Me, New Groups_GetList_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Returns the unsubscribe report for one job as a DataSet. The serializer rebuilds the
        ''' DataSet from the schema and data the service sends, so table and column names come from
        ''' the reply, not from this code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesByCampaign_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetUnsubscribesByCampaign_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Data.DataSet
            ' JobID is an Integer value type, so it is always sent as a number and cannot be
            ' omitted. Zero or a negative value is passed through for the service to judge.
            Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesByCampaign_DataSet", New Object() {Username, Password, JobID})
            ' A nil result comes back as Nothing rather than an empty DataSet, so a caller should
            ' test for Nothing before reading Tables.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards to the state-taking overload with Nothing, with the same limits on cancellation
        ''' and request matching as the other state-less overloads.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesByCampaign_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetUnsubscribesByCampaign_DataSetAsync(Username, Password, JobID, Nothing)
        End Sub

        ''' <summary>
        ''' Queues the unsubscribe DataSet request. The JobID Integer is boxed into the Object
        ''' array, and the serializer writes it back as an int element.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesByCampaign_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            ' The first asynchronous call on this instance sets up the callback field used by
            ' every later one.
            If (Me.Reports_GetUnsubscribesByCampaign_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetUnsubscribesByCampaign_DataSetOperationCompleted = AddressOf Me.OnReports_GetUnsubscribesByCampaign_DataSetOperationCompleted
            End If
            ' The operation name and the argument order must match the synchronous DataSet method
            ' above, because the base class serializes the array against that method's metadata.
            Me.InvokeAsync("Reports_GetUnsubscribesByCampaign_DataSet", New Object() {Username, Password, JobID}, Me.Reports_GetUnsubscribesByCampaign_DataSetOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the unsubscribe DataSet call. It is invoked on the context
        ''' captured when the request was queued.
        ''' </summary>
        Private Sub OnReports_GetUnsubscribesByCampaign_DataSetOperationCompleted(ByVal arg As Object)
            ' Skips building event args when nobody listens, so an unobserved failure produces no
            ' exception on this path.
            If (Not (Me.Reports_GetUnsubscribesByCampaign_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet, if any, sits at Results index 0 and reaches handlers through the
                ' operation-specific args type.
                RaiseEvent Reports_GetUnsubscribesByCampaign_DataSetCompleted(Me, New Reports_GetUnsubscribesByCampaign_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same report as the DataSet form, returned as one block of text. JobID sits between the
        ''' credentials and the formatting strings, and the Object array below must keep that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesByCampaign_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetUnsubscribesByCampaign_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Six values are sent: credentials, job, and the row delimiter, column delimiter and
            ' text qualifier, each written as its own child element of the wrapper.
            Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesByCampaign_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier})
            ' The text's layout is defined by the service from the three formatting arguments;
            ' this method does not split or validate it.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' State-less overload of the unsubscribe string call; it delegates with Nothing as
        ''' userState.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesByCampaign_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetUnsubscribesByCampaign_StringAsync(Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub

        ''' <summary>
        ''' Asynchronous form of the unsubscribe string report. It follows the same
        ''' cache-callback-then-queue sequence as every other operation here.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesByCampaign_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetUnsubscribesByCampaign_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetUnsubscribesByCampaign_StringOperationCompleted = AddressOf Me.OnReports_GetUnsubscribesByCampaign_StringOperationCompleted
            End If
            ' The operation name must match the synchronous string method, and the six-element
            ' array must follow its parameter order.
            Me.InvokeAsync("Reports_GetUnsubscribesByCampaign_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetUnsubscribesByCampaign_StringOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the unsubscribe string call. It converts the base completion data
        ''' into this operation's own event args.
        ''' </summary>
        Private Sub OnReports_GetUnsubscribesByCampaign_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetUnsubscribesByCampaign_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the unsubscribe string event with Results, Error, Cancelled and UserState
                ' from the base class.
                RaiseEvent Reports_GetUnsubscribesByCampaign_StringCompleted(Me, New Reports_GetUnsubscribesByCampaign_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Returns the unsubscribe report as an XmlNode. The result is taken as raw XML content, so
        ''' the node is whatever element the service placed in the reply, and callers navigate it
        ''' themselves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesByCampaign_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetUnsubscribesByCampaign_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Xml.XmlNode
            ' The same three inputs as the DataSet form. Only the operation name, and so the
            ' SOAPAction and reply mapping, differs.
            Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesByCampaign_XML", New Object() {Username, Password, JobID})
            ' The cast yields Nothing when the reply carries no result content.
            Return CType(results(0), System.Xml.XmlNode)
        End Function

        ''' <summary>
        ''' State-less overload of the unsubscribe XML call.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesByCampaign_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetUnsubscribesByCampaign_XMLAsync(Username, Password, JobID, Nothing)
        End Sub

        ''' <summary>
        ''' Queues the unsubscribe XML request with the given state. The same userState may not be
        ''' used for another call still in flight.
        ''' </summary>
        Public Overloads Sub Reports_GetUnsubscribesByCampaign_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.Reports_GetUnsubscribesByCampaign_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetUnsubscribesByCampaign_XMLOperationCompleted = AddressOf Me.OnReports_GetUnsubscribesByCampaign_XMLOperationCompleted
            End If
            ' The array must mirror the synchronous XML method's Username, Password, JobID order.
            Me.InvokeAsync("Reports_GetUnsubscribesByCampaign_XML", New Object() {Username, Password, JobID}, Me.Reports_GetUnsubscribesByCampaign_XMLOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the unsubscribe XML call.
        ''' </summary>
        Private Sub OnReports_GetUnsubscribesByCampaign_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetUnsubscribesByCampaign_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The XmlNode result, or the error, is delivered to subscribers through the
                ' operation-specific args type.
                RaiseEvent Reports_GetUnsubscribesByCampaign_XMLCompleted(Me, New Reports_GetUnsubscribesByCampaign_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Returns the bounce report for one job as a DataSet. It takes the same inputs as the
        ''' unsubscribe DataSet operation but calls a separate remote operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByCampaign_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetBouncesByCampaign_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Data.DataSet
            ' Blocks until the bounce DataSet reply or a fault arrives.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByCampaign_DataSet", New Object() {Username, Password, JobID})
            ' Nothing is returned when the service sends a nil result.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' State-less overload of the bounce DataSet call.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByCampaign_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetBouncesByCampaign_DataSetAsync(Username, Password, JobID, Nothing)
        End Sub

        ''' <summary>
        ''' Asynchronous bounce DataSet request; it reuses or creates this operation's cached
        ''' callback.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByCampaign_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.Reports_GetBouncesByCampaign_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByCampaign_DataSetOperationCompleted = AddressOf Me.OnReports_GetBouncesByCampaign_DataSetOperationCompleted
            End If
            ' The operation name ties this request to the bounce DataSet method's serialization
            ' metadata.
            Me.InvokeAsync("Reports_GetBouncesByCampaign_DataSet", New Object() {Username, Password, JobID}, Me.Reports_GetBouncesByCampaign_DataSetOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the bounce DataSet call.
        ''' </summary>
        Private Sub OnReports_GetBouncesByCampaign_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetBouncesByCampaign_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values into the bounce DataSet event args.
                RaiseEvent Reports_GetBouncesByCampaign_DataSetCompleted(Me, New Reports_GetBouncesByCampaign_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Bounce report as an XmlNode, for callers that want to read the reply's XML directly
        ''' instead of a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByCampaign_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetBouncesByCampaign_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Xml.XmlNode
            ' Credentials and job identifier are sent as three wrapped child elements.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByCampaign_XML", New Object() {Username, Password, JobID})
            ' The first reply element is cast to XmlNode; no further parsing happens here.
            Return CType(results(0), System.Xml.XmlNode)
        End Function

        ''' <summary>
        ''' State-less overload of the bounce XML call.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByCampaign_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetBouncesByCampaign_XMLAsync(Username, Password, JobID, Nothing)
        End Sub

        ''' <summary>
        ''' Queues the bounce XML request.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByCampaign_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.Reports_GetBouncesByCampaign_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByCampaign_XMLOperationCompleted = AddressOf Me.OnReports_GetBouncesByCampaign_XMLOperationCompleted
            End If
            ' The name and array order must stay aligned with the synchronous bounce XML method.
            Me.InvokeAsync("Reports_GetBouncesByCampaign_XML", New Object() {Username, Password, JobID}, Me.Reports_GetBouncesByCampaign_XMLOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the bounce XML call.
        ''' </summary>
        Private Sub OnReports_GetBouncesByCampaign_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetBouncesByCampaign_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the bounce XML event for attached handlers.
                RaiseEvent Reports_GetBouncesByCampaign_XMLCompleted(Me, New Reports_GetBouncesByCampaign_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Bounce report as delimited text. The three formatting strings follow JobID, as in the
        ''' other string reports.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByCampaign_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetBouncesByCampaign_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' The six-element array must match the parameter order of this method.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByCampaign_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier})
            ' Returns the text unchanged; any splitting by delimiter is left to the caller.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' State-less overload of the bounce string call.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByCampaign_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetBouncesByCampaign_StringAsync(Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub

        ''' <summary>
        ''' Queues the bounce string request with all six request values and the caller's state.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByCampaign_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetBouncesByCampaign_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByCampaign_StringOperationCompleted = AddressOf Me.OnReports_GetBouncesByCampaign_StringOperationCompleted
            End If
            ' The operation name must match the synchronous bounce string method for the base
            ' class to find its metadata.
            Me.InvokeAsync("Reports_GetBouncesByCampaign_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetBouncesByCampaign_StringOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the bounce string call.
        ''' </summary>
        Private Sub OnReports_GetBouncesByCampaign_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetBouncesByCampaign_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the bounce string event, passing the text or the error to handlers.
                RaiseEvent Reports_GetBouncesByCampaign_StringCompleted(Me, New Reports_GetBouncesByCampaign_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The 2 suffix names a separate remote operation, with its own SOAPAction, callback field
        ''' and event. It takes the same three inputs as the unsuffixed bounce DataSet form, but the
        ''' content of its reply is defined by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByCampaign_DataSet2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetBouncesByCampaign_DataSet2(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Data.DataSet
            ' Sends the request to the suffixed operation, not to the plain bounce DataSet
            ' operation.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByCampaign_DataSet2", New Object() {Username, Password, JobID})
            ' Nothing when the reply holds no DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' State-less overload of the second bounce DataSet call.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByCampaign_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetBouncesByCampaign_DataSet2Async(Username, Password, JobID, Nothing)
        End Sub

        ''' <summary>
        ''' Queues the second bounce DataSet request. Its callback field is separate from the
        ''' unsuffixed operation's field.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByCampaign_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.Reports_GetBouncesByCampaign_DataSet2OperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByCampaign_DataSet2OperationCompleted = AddressOf Me.OnReports_GetBouncesByCampaign_DataSet2OperationCompleted
            End If
            ' A mismatch between this name and the suffixed method would make the base class fail
            ' to find the operation's metadata.
            Me.InvokeAsync("Reports_GetBouncesByCampaign_DataSet2", New Object() {Username, Password, JobID}, Me.Reports_GetBouncesByCampaign_DataSet2OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the second bounce DataSet call.
        ''' </summary>
        Private Sub OnReports_GetBouncesByCampaign_DataSet2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetBouncesByCampaign_DataSet2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the DataSet2 event, so handlers of the unsuffixed bounce DataSet event
                ' are not notified.
                RaiseEvent Reports_GetBouncesByCampaign_DataSet2Completed(Me, New Reports_GetBouncesByCampaign_DataSet2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Second bounce XML operation. It mirrors the unsuffixed XML form with its own remote name
        ''' and event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByCampaign_XML2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetBouncesByCampaign_XML2(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Xml.XmlNode
            ' Sends credentials and job identifier to the suffixed XML operation.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByCampaign_XML2", New Object() {Username, Password, JobID})
            ' The raw result node is returned as received.
            Return CType(results(0), System.Xml.XmlNode)
        End Function

        ''' <summary>
        ''' State-less overload of the second bounce XML call.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByCampaign_XML2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetBouncesByCampaign_XML2Async(Username, Password, JobID, Nothing)
        End Sub

        ''' <summary>
        ''' Queues the second bounce XML request.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByCampaign_XML2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.Reports_GetBouncesByCampaign_XML2OperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByCampaign_XML2OperationCompleted = AddressOf Me.OnReports_GetBouncesByCampaign_XML2OperationCompleted
            End If
            ' Name and argument order are bound to the suffixed synchronous XML method.
            Me.InvokeAsync("Reports_GetBouncesByCampaign_XML2", New Object() {Username, Password, JobID}, Me.Reports_GetBouncesByCampaign_XML2OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the second bounce XML call.
        ''' </summary>
        Private Sub OnReports_GetBouncesByCampaign_XML2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetBouncesByCampaign_XML2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the XML2 completion event.
                RaiseEvent Reports_GetBouncesByCampaign_XML2Completed(Me, New Reports_GetBouncesByCampaign_XML2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Second bounce string operation. It takes the same six inputs as the unsuffixed string
        ''' form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByCampaign_String2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetBouncesByCampaign_String2(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Sends all six values to the suffixed string operation.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByCampaign_String2", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier})
            ' Text returned as the service formatted it.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' State-less overload of the second bounce string call.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByCampaign_String2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetBouncesByCampaign_String2Async(Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub

        ''' <summary>
        ''' Queues the second bounce string request.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByCampaign_String2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetBouncesByCampaign_String2OperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByCampaign_String2OperationCompleted = AddressOf Me.OnReports_GetBouncesByCampaign_String2OperationCompleted
            End If
            ' The six-value array must track the suffixed string method's parameters.
            Me.InvokeAsync("Reports_GetBouncesByCampaign_String2", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetBouncesByCampaign_String2OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the second bounce string call.
        ''' </summary>
        Private Sub OnReports_GetBouncesByCampaign_String2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetBouncesByCampaign_String2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the String2 completion event.
                RaiseEvent Reports_GetBouncesByCampaign_String2Completed(Me, New Reports_GetBouncesByCampaign_String2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forward report for one job as a DataSet, following the same request and reply pattern as
        ''' the bounce and unsubscribe reports.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetForwards_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetForwards_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Data.DataSet
            ' Blocks until the forward report reply or a fault arrives.
            Dim results() As Object = Me.Invoke("Reports_GetForwards_DataSet", New Object() {Username, Password, JobID})
            ' Nothing when the service returns a nil result.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' State-less overload of the forward DataSet call.
        ''' </summary>
        Public Overloads Sub Reports_GetForwards_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetForwards_DataSetAsync(Username, Password, JobID, Nothing)
        End Sub

        ''' <summary>
        ''' Queues the forward DataSet request with the caller's state.
        ''' </summary>
        Public Overloads Sub Reports_GetForwards_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.Reports_GetForwards_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetForwards_DataSetOperationCompleted = AddressOf Me.OnReports_GetForwards_DataSetOperationCompleted
            End If
            ' The operation name must match the synchronous forward DataSet method.
            Me.InvokeAsync("Reports_GetForwards_DataSet", New Object() {Username, Password, JobID}, Me.Reports_GetForwards_DataSetOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the forward DataSet call.
        ''' </summary>
        Private Sub OnReports_GetForwards_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetForwards_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the forward DataSet event.
                RaiseEvent Reports_GetForwards_DataSetCompleted(Me, New Reports_GetForwards_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forward report as raw XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetForwards_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetForwards_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Xml.XmlNode
            ' Same three inputs as the forward DataSet form.
            Dim results() As Object = Me.Invoke("Reports_GetForwards_XML", New Object() {Username, Password, JobID})
            ' Returns the first reply element cast to XmlNode.
            Return CType(results(0), System.Xml.XmlNode)
        End Function

        ''' <summary>
        ''' State-less overload of the forward XML call.
        ''' </summary>
        Public Overloads Sub Reports_GetForwards_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.Reports_GetForwards_XMLAsync(Username, Password, JobID, Nothing)
        End Sub

        ''' <summary>
        ''' Queues the forward XML request.
        ''' </summary>
        Public Overloads Sub Reports_GetForwards_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.Reports_GetForwards_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetForwards_XMLOperationCompleted = AddressOf Me.OnReports_GetForwards_XMLOperationCompleted
            End If
            ' Name and argument order are tied to the synchronous forward XML method.
            Me.InvokeAsync("Reports_GetForwards_XML", New Object() {Username, Password, JobID}, Me.Reports_GetForwards_XMLOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the forward XML call.
        ''' </summary>
        Private Sub OnReports_GetForwards_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetForwards_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the forward XML event.
                RaiseEvent Reports_GetForwards_XMLCompleted(Me, New Reports_GetForwards_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forward report as delimited text, shaped by the three formatting strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetForwards_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Reports_GetForwards_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Six values, in the same order as this method's parameters.
            Dim results() As Object = Me.Invoke("Reports_GetForwards_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier})
            ' Text returned unchanged.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' State-less overload of the forward string call.
        ''' </summary>
        Public Overloads Sub Reports_GetForwards_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetForwards_StringAsync(Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub

        ''' <summary>
        ''' Queues the forward string request.
        ''' </summary>
        Public Overloads Sub Reports_GetForwards_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetForwards_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetForwards_StringOperationCompleted = AddressOf Me.OnReports_GetForwards_StringOperationCompleted
            End If
            ' Name and the six-value order must match the synchronous forward string method.
            Me.InvokeAsync("Reports_GetForwards_String", New Object() {Username, Password, JobID, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetForwards_StringOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the forward string call.
        ''' </summary>
        Private Sub OnReports_GetForwards_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetForwards_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the forward string event with the reply text or the error.
                RaiseEvent Reports_GetForwards_StringCompleted(Me, New Reports_GetForwards_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

    End Class

End Namespace
