' Client-side SOAP proxy members that send transactional reporting requests and a group deletion
' request to a remote web service through the SoapHttpClientProtocol base class. Each call becomes
' a Literal, Wrapped document message, and the first element of the reply is cast back to a
' String, DataSet or XmlNode. An operation is offered as a blocking call over Invoke, a Begin/End
' pair over BeginInvoke and EndInvoke, and two event-based Async overloads over InvokeAsync that
' report back through a Completed event. Every form of one operation passes the same
' operation-name string and the same ordered argument array, so the base class can map them onto
' the attributed method's parameters. The event-based path keeps one completion delegate per
' operation in a field, creates it on the first Async call and reuses it afterwards. Option Strict
' Off lets implicit narrowing conversions compile here, although every result cast in this file is
' an explicit CType.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jangomail_api
    
    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the clicks report for a transactional group without blocking and returns the
        ''' IAsyncResult to pass to the matching End method later. The operation name is resolved
        ''' against a method on this class that carries the SOAP attribute, so it must match that
        ''' method's name exactly. The ten arguments must keep the same order as that method's
        ''' parameters.
        ''' </summary>
        Public Function BeginReports_Transactional_GetClicks_String(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_Transactional_GetClicks_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the same IAsyncResult that the Begin method returned. EndInvoke waits if the call
        ''' is still running and rethrows any fault or transport error from it, so exceptions appear
        ''' here rather than in Begin.
        ''' </summary>
        Public Function EndReports_Transactional_GetClicks_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply carries one return value, so only element 0 is read. A reply with a nil
            ' return value gives Nothing, not an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards to the userState overload with Nothing. Such a call
        ''' cannot be told apart from another one in the completed handler, and it cannot be
        ''' cancelled on its own.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetClicks_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_Transactional_GetClicks_StringAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: the call runs in the background and its outcome arrives through the
        ''' Reports_Transactional_GetClicks_StringCompleted event, which carries this userState back
        ''' unchanged.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetClicks_StringAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            ' The completion delegate is created lazily and then cached in the field, so repeated
            ' calls reuse one delegate instead of allocating a new one each time.
            If (Me.Reports_Transactional_GetClicks_StringOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetClicks_StringOperationCompleted = AddressOf Me.OnReports_Transactional_GetClicks_StringOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response or an error arrives, the base class
            ' calls the cached delegate with an InvokeCompletedEventArgs. It passes userState
            ' through, and CancelAsync on the base class can use that value to cancel the call.
            Me.InvokeAsync("Reports_Transactional_GetClicks_String", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_Transactional_GetClicks_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped callback from InvokeAsync to the typed public event. It receives the
        ''' outcome whether the call succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnReports_Transactional_GetClicks_StringOperationCompleted(ByVal arg As Object)
            ' Checks the compiler-generated backing delegate of the event. With no subscribers the
            ' result is dropped silently, and nothing else reports errors from an Async call.
            If (Not (Me.Reports_Transactional_GetClicks_StringCompletedEvent) Is Nothing) Then
                ' The base class always hands an InvokeCompletedEventArgs to this callback, so the
                ' cast only narrows the declared Object type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, Error, Cancelled flag and UserState are all forwarded
                ' unchanged. The typed event-args class decides how the caller reads the string
                ' result from Results.
                RaiseEvent Reports_Transactional_GetClicks_StringCompleted(Me, New Reports_Transactional_GetClicks_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Marks the recipients report as a document/literal operation with wrapped parameters. The
        ''' request element is named after the operation in the given namespace, and each argument
        ''' becomes a child element named after its parameter. Renaming a parameter therefore
        ''' changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetRecipients_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetRecipients_DataSet(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Data.DataSet
            ' Blocks the calling thread until the server replies. A SOAP fault or HTTP failure
            ' surfaces as an exception from Invoke, so no partial result is returned.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetRecipients_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate})
            ' The server's DataSet is rebuilt from its serialized form. If the reply holds no
            ' data, the cast yields Nothing, so callers should check for it before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the recipients DataSet report. The seven arguments go in the same
        ''' order as in the blocking call: credentials, TransactionalGroupID, the two sort settings,
        ''' then the date range.
        ''' </summary>
        Public Function BeginReports_Transactional_GetRecipients_DataSet(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_Transactional_GetRecipients_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be called once with the IAsyncResult from the matching Begin call. It completes the
        ''' call and rethrows any failure.
        ''' </summary>
        Public Function EndReports_Transactional_GetRecipients_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState, so one handler serves every call started this way.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetRecipients_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String)
            Me.Reports_Transactional_GetRecipients_DataSetAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Results arrive through Reports_Transactional_GetRecipients_DataSetCompleted. Give each
        ''' overlapping call its own userState so the handler can match each DataSet to its request.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetRecipients_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.Reports_Transactional_GetRecipients_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetRecipients_DataSetOperationCompleted = AddressOf Me.OnReports_Transactional_GetRecipients_DataSetOperationCompleted
            End If
            ' Uses the delegate cached just above. The argument array must mirror the blocking
            ' method's parameter list, or values bind to the wrong elements.
            Me.InvokeAsync("Reports_Transactional_GetRecipients_DataSet", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, Me.Reports_Transactional_GetRecipients_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the recipients DataSet call finishes, fails or is cancelled, and converts the
        ''' untyped outcome into the typed completed event.
        ''' </summary>
        Private Sub OnReports_Transactional_GetRecipients_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_Transactional_GetRecipients_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_Transactional_GetRecipients_DataSetCompleted(Me, New Reports_Transactional_GetRecipients_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same recipients report as the DataSet form, but the reply is taken as raw XML. The SOAP
        ''' action and element names follow the XML-suffixed operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_Transactional_GetRecipients_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Transactional_GetRecipients_XML(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Xml.XmlNode
            ' Same seven arguments in the same order as the DataSet variant. Only the operation
            ' name and the result type differ.
            Dim results() As Object = Me.Invoke("Reports_Transactional_GetRecipients_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate})
            ' The returned node is the reply content as deserialized XML, so callers navigate it
            ' with the XmlNode API instead of table rows.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Begin half of the recipients XML report. The callback, if given, runs when the call
        ''' finishes and should call EndReports_Transactional_GetRecipients_XML.
        ''' </summary>
        Public Function BeginReports_Transactional_GetRecipients_XML(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_Transactional_GetRecipients_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the XmlNode from element 0 of the reply, or rethrows the error raised during the
        ''' call.
        ''' </summary>
        Public Function EndReports_Transactional_GetRecipients_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Overload without userState for callers that run at most one recipients XML request at a
        ''' time.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetRecipients_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String)
            Me.Reports_Transactional_GetRecipients_XMLAsync(Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through Reports_Transactional_GetRecipients_XMLCompleted. The
        ''' cached-delegate check below keeps a single handler instance for all calls.
        ''' </summary>
        Public Overloads Sub Reports_Transactional_GetRecipients_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalGroupID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.Reports_Transactional_GetRecipients_XMLOperationCompleted Is Nothing) Then
                Me.Reports_Transactional_GetRecipients_XMLOperationCompleted = AddressOf Me.OnReports_Transactional_GetRecipients_XMLOperationCompleted
            End If
            Me.InvokeAsync("Reports_Transactional_GetRecipients_XML", New Object() {Username, Password, TransactionalGroupID, SortBy, SortOrder, BeginDate, EndDate}, Me.Reports_Transactional_GetRecipients_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The typed event-args wrap the same four values the base class delivered, so Error and
        ''' Cancelled are available there as well as the result.
        ''' </summary>
        Private Sub OnReports_Transactional_GetRecipients_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_Transactional_GetRecipients_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_Transactional_GetRecipients_XMLCompleted(Me, New Reports_Transactional_GetRecipients_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Bounce report for one transactional group, where the group is given by GroupName as a
        ''' string rather than by the integer ID used in the recipients reports.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByTransactionalGroup_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByTransactionalGroup_DataSet(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As System.Data.DataSet
            ' Only three values are sent: credentials and the group name, with no date range,
            ' sorting or delimiters.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByTransactionalGroup_DataSet", New Object() {Username, Password, GroupName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the bounce DataSet report. asyncState is returned on the
        ''' IAsyncResult and is not sent to the server.
        ''' </summary>
        Public Function BeginReports_GetBouncesByTransactionalGroup_DataSet(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetBouncesByTransactionalGroup_DataSet", New Object() {Username, Password, GroupName}, callback, asyncState)
        End Function
        
        Public Function EndReports_GetBouncesByTransactionalGroup_DataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState to the overload below.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.Reports_GetBouncesByTransactionalGroup_DataSetAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array below has the same three elements in the same order as the blocking
        ''' DataSet call.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            If (Me.Reports_GetBouncesByTransactionalGroup_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByTransactionalGroup_DataSetOperationCompleted = AddressOf Me.OnReports_GetBouncesByTransactionalGroup_DataSetOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetBouncesByTransactionalGroup_DataSet", New Object() {Username, Password, GroupName}, Me.Reports_GetBouncesByTransactionalGroup_DataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Reports_GetBouncesByTransactionalGroup_DataSetCompleted only when someone has
        ''' subscribed. Otherwise the outcome, including any error, is discarded.
        ''' </summary>
        Private Sub OnReports_GetBouncesByTransactionalGroup_DataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetBouncesByTransactionalGroup_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetBouncesByTransactionalGroup_DataSetCompleted(Me, New Reports_GetBouncesByTransactionalGroup_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML-returning form of the group bounce report. Its parameters match the DataSet form,
        ''' and only the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByTransactionalGroup_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByTransactionalGroup_XML(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByTransactionalGroup_XML", New Object() {Username, Password, GroupName})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Begin form of the bounce XML report. It needs
        ''' EndReports_GetBouncesByTransactionalGroup_XML to collect the XmlNode or surface the
        ''' failure.
        ''' </summary>
        Public Function BeginReports_GetBouncesByTransactionalGroup_XML(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetBouncesByTransactionalGroup_XML", New Object() {Username, Password, GroupName}, callback, asyncState)
        End Function
        
        Public Function EndReports_GetBouncesByTransactionalGroup_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Overload without userState that forwards Nothing.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.Reports_GetBouncesByTransactionalGroup_XMLAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based bounce XML request. This userState comes back on the completed event so
        ''' overlapping requests can be told apart.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            If (Me.Reports_GetBouncesByTransactionalGroup_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByTransactionalGroup_XMLOperationCompleted = AddressOf Me.OnReports_GetBouncesByTransactionalGroup_XMLOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetBouncesByTransactionalGroup_XML", New Object() {Username, Password, GroupName}, Me.Reports_GetBouncesByTransactionalGroup_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback from InvokeAsync for the bounce XML request. It is the only place that raises
        ''' Reports_GetBouncesByTransactionalGroup_XMLCompleted.
        ''' </summary>
        Private Sub OnReports_GetBouncesByTransactionalGroup_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetBouncesByTransactionalGroup_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetBouncesByTransactionalGroup_XMLCompleted(Me, New Reports_GetBouncesByTransactionalGroup_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delimited-text form of the group bounce report. The caller supplies the row delimiter,
        ''' column delimiter and text qualifier that the server uses to build the returned string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByTransactionalGroup_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByTransactionalGroup_String(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' The three formatting strings follow GroupName in this order: RowDelimiter,
            ' ColDelimiter, TextQualifier. For example, passing vbCrLf, "," and a double quote
            ' character sends exactly those three values as the fourth to sixth elements.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByTransactionalGroup_String", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same six arguments as the blocking string call, followed by the callback and state that
        ''' BeginInvoke takes.
        ''' </summary>
        Public Function BeginReports_GetBouncesByTransactionalGroup_String(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetBouncesByTransactionalGroup_String", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        Public Function EndReports_GetBouncesByTransactionalGroup_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the six report arguments and a Nothing userState.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_StringAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetBouncesByTransactionalGroup_StringAsync(Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' The string result is delivered through
        ''' Reports_GetBouncesByTransactionalGroup_StringCompleted instead of being returned.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_StringAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetBouncesByTransactionalGroup_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByTransactionalGroup_StringOperationCompleted = AddressOf Me.OnReports_GetBouncesByTransactionalGroup_StringOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetBouncesByTransactionalGroup_String", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetBouncesByTransactionalGroup_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's outcome for the bounce string report into its typed completed
        ''' event, but only when a handler is attached.
        ''' </summary>
        Private Sub OnReports_GetBouncesByTransactionalGroup_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetBouncesByTransactionalGroup_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetBouncesByTransactionalGroup_StringCompleted(Me, New Reports_GetBouncesByTransactionalGroup_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Date-bounded bounce DataSet report. It is a separate server operation from the undated
        ''' one, so the name suffix selects which one runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByTransactionalGroup_DataSet2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByTransactionalGroup_DataSet2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Data.DataSet
            ' BeginDate and EndDate are sent as strings exactly as given. The proxy does not parse
            ' or check them, so any format rules come from the server.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByTransactionalGroup_DataSet2", New Object() {Username, Password, GroupName, BeginDate, EndDate})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the dated bounce DataSet report. The five arguments keep the order:
        ''' credentials, group name, start date, end date.
        ''' </summary>
        Public Function BeginReports_GetBouncesByTransactionalGroup_DataSet2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetBouncesByTransactionalGroup_DataSet2", New Object() {Username, Password, GroupName, BeginDate, EndDate}, callback, asyncState)
        End Function
        
        Public Function EndReports_GetBouncesByTransactionalGroup_DataSet2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState for the dated bounce DataSet report.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal BeginDate As String, ByVal EndDate As String)
            Me.Reports_GetBouncesByTransactionalGroup_DataSet2Async(Username, Password, GroupName, BeginDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based dated bounce DataSet report. The completion delegate field is set on first
        ''' use here and reused later.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.Reports_GetBouncesByTransactionalGroup_DataSet2OperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByTransactionalGroup_DataSet2OperationCompleted = AddressOf Me.OnReports_GetBouncesByTransactionalGroup_DataSet2OperationCompleted
            End If
            Me.InvokeAsync("Reports_GetBouncesByTransactionalGroup_DataSet2", New Object() {Username, Password, GroupName, BeginDate, EndDate}, Me.Reports_GetBouncesByTransactionalGroup_DataSet2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Reports_GetBouncesByTransactionalGroup_DataSet2Completed with the outcome.
        ''' Without subscribers the result is dropped.
        ''' </summary>
        Private Sub OnReports_GetBouncesByTransactionalGroup_DataSet2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetBouncesByTransactionalGroup_DataSet2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetBouncesByTransactionalGroup_DataSet2Completed(Me, New Reports_GetBouncesByTransactionalGroup_DataSet2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Date-bounded XML form of the group bounce report. The parameter order matches the dated
        ''' DataSet variant.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByTransactionalGroup_XML2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByTransactionalGroup_XML2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByTransactionalGroup_XML2", New Object() {Username, Password, GroupName, BeginDate, EndDate})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Begin form of the dated bounce XML report. It must be paired with
        ''' EndReports_GetBouncesByTransactionalGroup_XML2.
        ''' </summary>
        Public Function BeginReports_GetBouncesByTransactionalGroup_XML2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetBouncesByTransactionalGroup_XML2", New Object() {Username, Password, GroupName, BeginDate, EndDate}, callback, asyncState)
        End Function
        
        Public Function EndReports_GetBouncesByTransactionalGroup_XML2(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_XML2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal BeginDate As String, ByVal EndDate As String)
            Me.Reports_GetBouncesByTransactionalGroup_XML2Async(Username, Password, GroupName, BeginDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based dated bounce XML report. The outcome arrives through
        ''' Reports_GetBouncesByTransactionalGroup_XML2Completed.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_XML2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.Reports_GetBouncesByTransactionalGroup_XML2OperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByTransactionalGroup_XML2OperationCompleted = AddressOf Me.OnReports_GetBouncesByTransactionalGroup_XML2OperationCompleted
            End If
            Me.InvokeAsync("Reports_GetBouncesByTransactionalGroup_XML2", New Object() {Username, Password, GroupName, BeginDate, EndDate}, Me.Reports_GetBouncesByTransactionalGroup_XML2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback that turns the dated XML outcome into the typed completed event.
        ''' </summary>
        Private Sub OnReports_GetBouncesByTransactionalGroup_XML2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetBouncesByTransactionalGroup_XML2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetBouncesByTransactionalGroup_XML2Completed(Me, New Reports_GetBouncesByTransactionalGroup_XML2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Date-bounded delimited-text bounce report. Here the dates come after the three
        ''' formatting strings, unlike the DataSet2 and XML2 forms, where they follow GroupName
        ''' directly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetBouncesByTransactionalGroup_String2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetBouncesByTransactionalGroup_String2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal BeginDate As String, ByVal EndDate As String) As String
            ' The eight elements go in the order credentials, GroupName, RowDelimiter,
            ' ColDelimiter, TextQualifier, BeginDate, EndDate. Swapping the dates and delimiters
            ' still compiles, because all of them are strings, but it sends the wrong values.
            Dim results() As Object = Me.Invoke("Reports_GetBouncesByTransactionalGroup_String2", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier, BeginDate, EndDate})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form with the same eight ordered arguments, plus the callback and state.
        ''' </summary>
        Public Function BeginReports_GetBouncesByTransactionalGroup_String2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetBouncesByTransactionalGroup_String2", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier, BeginDate, EndDate}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the delimited text from the dated string report, or rethrows the failure raised
        ''' during the call.
        ''' </summary>
        Public Function EndReports_GetBouncesByTransactionalGroup_String2(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without userState; it passes the eight report arguments through unchanged and
        ''' adds Nothing.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_String2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal BeginDate As String, ByVal EndDate As String)
            Me.Reports_GetBouncesByTransactionalGroup_String2Async(Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier, BeginDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based dated bounce string report. The result is reported through
        ''' Reports_GetBouncesByTransactionalGroup_String2Completed.
        ''' </summary>
        Public Overloads Sub Reports_GetBouncesByTransactionalGroup_String2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.Reports_GetBouncesByTransactionalGroup_String2OperationCompleted Is Nothing) Then
                Me.Reports_GetBouncesByTransactionalGroup_String2OperationCompleted = AddressOf Me.OnReports_GetBouncesByTransactionalGroup_String2OperationCompleted
            End If
            ' Uses the same argument order as the blocking String2 call, so the formatting strings
            ' still come before the dates.
            Me.InvokeAsync("Reports_GetBouncesByTransactionalGroup_String2", New Object() {Username, Password, GroupName, RowDelimiter, ColDelimiter, TextQualifier, BeginDate, EndDate}, Me.Reports_GetBouncesByTransactionalGroup_String2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the String2 completed event with the raw outcome when a handler is attached.
        ''' </summary>
        Private Sub OnReports_GetBouncesByTransactionalGroup_String2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetBouncesByTransactionalGroup_String2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetBouncesByTransactionalGroup_String2Completed(Me, New Reports_GetBouncesByTransactionalGroup_String2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes a transactional group named by GroupName on the server. Unlike the report calls,
        ''' it changes server data, and the reply is a status string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteTransactionalGroup", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteTransactionalGroup(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As String
            ' A blocking call. A fault or transport error throws, so reaching the next line only
            ' means a reply was received; the meaning of the returned text is decided by the
            ' server.
            Dim results() As Object = Me.Invoke("DeleteTransactionalGroup", New Object() {Username, Password, GroupName})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the group deletion. The request is sent once; nothing in this proxy
        ''' retries it.
        ''' </summary>
        Public Function BeginDeleteTransactionalGroup(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteTransactionalGroup", New Object() {Username, Password, GroupName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the server's status text for the deletion, or rethrows the failure from the
        ''' call.
        ''' </summary>
        Public Function EndDeleteTransactionalGroup(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing, so the completion handler cannot tell
        ''' which deletion finished if several overlap.
        ''' </summary>
        Public Overloads Sub DeleteTransactionalGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            Me.DeleteTransactionalGroupAsync(Username, Password, GroupName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based group deletion. Passing a distinct userState per group lets the completion
        ''' handler link each status string to its group.
        ''' </summary>
        Public Overloads Sub DeleteTransactionalGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            ' Lazily caches the deletion completion delegate, the same pattern every Async method
            ' in this class uses.
            If (Me.DeleteTransactionalGroupOperationCompleted Is Nothing) Then
                Me.DeleteTransactionalGroupOperationCompleted = AddressOf Me.OnDeleteTransactionalGroupOperationCompleted
            End If
            ' Starts the deletion in the background. The status string or error reaches the caller
            ' only through the completion delegate stored above.
            Me.InvokeAsync("DeleteTransactionalGroup", New Object() {Username, Password, GroupName}, Me.DeleteTransactionalGroupOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
