' Wraps a set of remote SOAP report operations as methods on a client proxy class, each offered as
' a blocking call and as an event-based asynchronous call. A blocking call passes the operation
' name and an argument array to the base class Invoke. Invoke looks up the attribute on the method
' of that name to build the request, and the first element of the result array is returned cast to
' the declared type. An asynchronous call stores a completion callback in a per-operation field on
' first use and starts InvokeAsync. When the reply arrives, that callback repackages the outcome
' into a typed event argument and raises the matching Completed event. Credentials and all filter
' values travel as plain strings and are not checked here.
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
    ''' The first attribute argument becomes the SOAPAction header. With Literal use and Wrapped
    ''' style, the nine arguments are serialized as child elements of one request element named
    ''' after the operation in the given namespace, and the reply is unwrapped the same way.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Reports_GetMassEmailInformation_String(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
        ' Invoke finds this method by the name passed in, so the string must match the method's
        ' own name exactly, and the array must list values in parameter order. A SOAP fault from
        ' the service is thrown as an exception here rather than returned.
        Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_String", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
        ' The response carries its single return value at index zero; a missing or nil return
        ' value comes back as Nothing rather than an empty string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the call with no user state, so a completion handler cannot tell concurrent calls of
    ''' this operation apart by UserState.
    ''' </summary>
    Public Overloads Sub Reports_GetMassEmailInformation_StringAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
        Me.Reports_GetMassEmailInformation_StringAsync(Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once without blocking; the result reaches the caller only through the
    ''' Reports_GetMassEmailInformation_StringCompleted event, so handlers should be attached before
    ''' calling.
    ''' </summary>
    Public Overloads Sub Reports_GetMassEmailInformation_StringAsync(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
        ' The callback delegate is created on first use and kept in the field, so every later call
        ' for this operation reuses the same delegate.
        If (Me.Reports_GetMassEmailInformation_StringOperationCompleted Is Nothing) Then
            Me.Reports_GetMassEmailInformation_StringOperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_StringOperationCompleted
        End If
        ' userState is passed through untouched and returned on the completion event, which is how
        ' replies are matched to calls when several are in flight.
        Me.InvokeAsync("Reports_GetMassEmailInformation_String", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetMassEmailInformation_StringOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled; arg is
    ''' the base class completion object.
    ''' </summary>
    Private Sub OnReports_GetMassEmailInformation_StringOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing when no handler is attached, and in that
        ' case the reply, including any error, is dropped without notice.
        If (Not (Me.Reports_GetMassEmailInformation_StringCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into this operation's own event
            ' argument type. A failure therefore arrives in Error instead of being thrown to the
            ' caller.
            RaiseEvent Reports_GetMassEmailInformation_StringCompleted(Me, New Reports_GetMassEmailInformation_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding as the string form, but only six parameters are sent, with no delimiter or
    ''' qualifier values, and the reply is deserialized into a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_DataSet2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Reports_GetMassEmailInformation_DataSet2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
        ' BeginDate and EndDate are sent exactly as given, with no parsing or range check on the
        ' client, so any format rules are those of the service.
        Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_DataSet2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder})
        ' The cast throws InvalidCastException if the deserialized value is not a DataSet; a
        ' Nothing value passes through as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload below with Nothing as user state.
    ''' </summary>
    Public Overloads Sub Reports_GetMassEmailInformation_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String)
        Me.Reports_GetMassEmailInformation_DataSet2Async(Username, Password, BeginDate, EndDate, SortBy, SortOrder, Nothing)
    End Sub
    
    Public Overloads Sub Reports_GetMassEmailInformation_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
        ' Lazy setup as in the other operations; each operation keeps its own callback field, so
        ' completions of different operations never share a handler.
        If (Me.Reports_GetMassEmailInformation_DataSet2OperationCompleted Is Nothing) Then
            Me.Reports_GetMassEmailInformation_DataSet2OperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_DataSet2OperationCompleted
        End If
        ' The argument array must keep the same order as in the blocking call, because both paths
        ' are serialized against this method's parameter list.
        Me.InvokeAsync("Reports_GetMassEmailInformation_DataSet2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder}, Me.Reports_GetMassEmailInformation_DataSet2OperationCompleted, userState)
    End Sub
    
    Private Sub OnReports_GetMassEmailInformation_DataSet2OperationCompleted(ByVal arg As Object)
        ' No subscriber means the DataSet reply is discarded.
        If (Not (Me.Reports_GetMassEmailInformation_DataSet2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event argument is built even when Error is set or the call was cancelled,
            ' so handlers should check those before reading the result.
            RaiseEvent Reports_GetMassEmailInformation_DataSet2Completed(Me, New Reports_GetMassEmailInformation_DataSet2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the reply element as an XmlNode and leaves parsing to the caller; the parameters
    ''' match the DataSet2 form.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_XML2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Reports_GetMassEmailInformation_XML2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
        ' The operation name here also selects this method's attribute and return type for
        ' deserialization, so renaming the method without changing the string breaks the call.
        Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_XML2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder})
        ' The node is cast directly, with no validation of its shape or content.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub Reports_GetMassEmailInformation_XML2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String)
        ' Same as the userState overload, with Nothing passed for userState.
        Me.Reports_GetMassEmailInformation_XML2Async(Username, Password, BeginDate, EndDate, SortBy, SortOrder, Nothing)
    End Sub
    
    Public Overloads Sub Reports_GetMassEmailInformation_XML2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
        ' Reuses one delegate per client instance for every asynchronous XML2 call.
        If (Me.Reports_GetMassEmailInformation_XML2OperationCompleted Is Nothing) Then
            Me.Reports_GetMassEmailInformation_XML2OperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_XML2OperationCompleted
        End If
        ' Starts the request and returns at once; the XmlNode reaches the caller only through
        ' Reports_GetMassEmailInformation_XML2Completed.
        Me.InvokeAsync("Reports_GetMassEmailInformation_XML2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder}, Me.Reports_GetMassEmailInformation_XML2OperationCompleted, userState)
    End Sub
    
    Private Sub OnReports_GetMassEmailInformation_XML2OperationCompleted(ByVal arg As Object)
        ' Without a handler attached, the node is dropped.
        If (Not (Me.Reports_GetMassEmailInformation_XML2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Reports_GetMassEmailInformation_XML2Completed(Me, New Reports_GetMassEmailInformation_XML2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same nine parameters as Reports_GetMassEmailInformation_String, but a distinct operation
    ''' name and SOAPAction, so the service treats the two as separate operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMassEmailInformation_String2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Reports_GetMassEmailInformation_String2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
        ' RowDelimiter, ColDelimiter and TextQualifier are passed through unchanged; this code
        ' neither applies them nor checks them against the returned text.
        Dim results() As Object = Me.Invoke("Reports_GetMassEmailInformation_String2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub Reports_GetMassEmailInformation_String2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
        Me.Reports_GetMassEmailInformation_String2Async(Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
    End Sub
    
    Public Overloads Sub Reports_GetMassEmailInformation_String2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
        ' Separate callback field from the String operation, so the two never share a completion
        ' path.
        If (Me.Reports_GetMassEmailInformation_String2OperationCompleted Is Nothing) Then
            Me.Reports_GetMassEmailInformation_String2OperationCompleted = AddressOf Me.OnReports_GetMassEmailInformation_String2OperationCompleted
        End If
        ' userState comes back unchanged on the String2 completion event.
        Me.InvokeAsync("Reports_GetMassEmailInformation_String2", New Object() {Username, Password, BeginDate, EndDate, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetMassEmailInformation_String2OperationCompleted, userState)
    End Sub
    
    Private Sub OnReports_GetMassEmailInformation_String2OperationCompleted(ByVal arg As Object)
        ' Checks for subscribers before casting, so an unobserved call costs no event argument
        ' allocation.
        If (Not (Me.Reports_GetMassEmailInformation_String2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Reports_GetMassEmailInformation_String2Completed(Me, New Reports_GetMassEmailInformation_String2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only credentials, with no date range or sort values, and returns the reply as a
    ''' DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesAll_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Reports_GetUnsubscribesAll_DataSet(ByVal Username As String, ByVal Password As String) As System.Data.DataSet
        ' Only two values are sent, in parameter order.
        Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesAll_DataSet", New Object() {Username, Password})
        ' Nothing passes through the cast unchanged; any other non-DataSet value throws.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Reports_GetUnsubscribesAll_DataSetAsync(ByVal Username As String, ByVal Password As String)
        ' Forwards with Nothing as user state.
        Me.Reports_GetUnsubscribesAll_DataSetAsync(Username, Password, Nothing)
    End Sub
    
    Public Overloads Sub Reports_GetUnsubscribesAll_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
        ' Lazy, one-time creation of the callback for this operation.
        If (Me.Reports_GetUnsubscribesAll_DataSetOperationCompleted Is Nothing) Then
            Me.Reports_GetUnsubscribesAll_DataSetOperationCompleted = AddressOf Me.OnReports_GetUnsubscribesAll_DataSetOperationCompleted
        End If
        ' The result comes back only through Reports_GetUnsubscribesAll_DataSetCompleted.
        Me.InvokeAsync("Reports_GetUnsubscribesAll_DataSet", New Object() {Username, Password}, Me.Reports_GetUnsubscribesAll_DataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnReports_GetUnsubscribesAll_DataSetOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the reply is ignored.
        If (Not (Me.Reports_GetUnsubscribesAll_DataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on whatever context the base class uses to deliver the callback;
            ' this code adds no marshalling of its own.
            RaiseEvent Reports_GetUnsubscribesAll_DataSetCompleted(Me, New Reports_GetUnsubscribesAll_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Credentials plus delimiter and qualifier values, with no dates; the reply is a single
    ''' string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesAll_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Reports_GetUnsubscribesAll_String(ByVal Username As String, ByVal Password As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
        ' The three formatting values are sent as given, and an empty or Nothing value is not
        ' replaced with a default here.
        Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesAll_String", New Object() {Username, Password, RowDelimiter, ColDelimiter, TextQualifier})
        ' A missing or nil return value yields Nothing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Reports_GetUnsubscribesAll_StringAsync(ByVal Username As String, ByVal Password As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
        ' Forwards with Nothing as user state.
        Me.Reports_GetUnsubscribesAll_StringAsync(Username, Password, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
    End Sub
    
    Public Overloads Sub Reports_GetUnsubscribesAll_StringAsync(ByVal Username As String, ByVal Password As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
        ' The same delegate serves every asynchronous call of this operation on this instance.
        If (Me.Reports_GetUnsubscribesAll_StringOperationCompleted Is Nothing) Then
            Me.Reports_GetUnsubscribesAll_StringOperationCompleted = AddressOf Me.OnReports_GetUnsubscribesAll_StringOperationCompleted
        End If
        ' Argument order here must match the blocking overload and the parameter list.
        Me.InvokeAsync("Reports_GetUnsubscribesAll_String", New Object() {Username, Password, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetUnsubscribesAll_StringOperationCompleted, userState)
    End Sub
    
    Private Sub OnReports_GetUnsubscribesAll_StringOperationCompleted(ByVal arg As Object)
        ' No subscriber means the string is dropped.
        If (Not (Me.Reports_GetUnsubscribesAll_StringCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Reports_GetUnsubscribesAll_StringCompleted(Me, New Reports_GetUnsubscribesAll_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Credential-only variant that returns the reply element as an XmlNode.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesAll_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Reports_GetUnsubscribesAll_XML(ByVal Username As String, ByVal Password As String) As System.Xml.XmlNode
        ' The name string ties this call to this method's attribute and return type.
        Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesAll_XML", New Object() {Username, Password})
        ' The cast does no further checking of the node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub Reports_GetUnsubscribesAll_XMLAsync(ByVal Username As String, ByVal Password As String)
        ' Forwards with Nothing as user state.
        Me.Reports_GetUnsubscribesAll_XMLAsync(Username, Password, Nothing)
    End Sub
    
    Public Overloads Sub Reports_GetUnsubscribesAll_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
        ' Lazy delegate setup, shared by every later call of this operation.
        If (Me.Reports_GetUnsubscribesAll_XMLOperationCompleted Is Nothing) Then
            Me.Reports_GetUnsubscribesAll_XMLOperationCompleted = AddressOf Me.OnReports_GetUnsubscribesAll_XMLOperationCompleted
        End If
        ' Returns at once; the node arrives through Reports_GetUnsubscribesAll_XMLCompleted.
        Me.InvokeAsync("Reports_GetUnsubscribesAll_XML", New Object() {Username, Password}, Me.Reports_GetUnsubscribesAll_XMLOperationCompleted, userState)
    End Sub
    
    Private Sub OnReports_GetUnsubscribesAll_XMLOperationCompleted(ByVal arg As Object)
        ' Without a handler attached, the reply and any error are dropped.
        If (Not (Me.Reports_GetUnsubscribesAll_XMLCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Reports_GetUnsubscribesAll_XMLCompleted(Me, New Reports_GetUnsubscribesAll_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Adds BeginDate and EndDate to the credential-only DataSet form, sent as strings with no
    ''' client-side parsing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetUnsubscribesAll_DataSet2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Reports_GetUnsubscribesAll_DataSet2(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String) As System.Data.DataSet
        ' Four values are sent in parameter order, and the dates are not checked or reordered, so
        ' a BeginDate after EndDate is sent as is.
        Dim results() As Object = Me.Invoke("Reports_GetUnsubscribesAll_DataSet2", New Object() {Username, Password, BeginDate, EndDate})
        ' A Nothing result passes through; any other non-DataSet value throws
        ' InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Reports_GetUnsubscribesAll_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String)
        ' Forwards with Nothing as user state.
        Me.Reports_GetUnsubscribesAll_DataSet2Async(Username, Password, BeginDate, EndDate, Nothing)
    End Sub
    
    Public Overloads Sub Reports_GetUnsubscribesAll_DataSet2Async(ByVal Username As String, ByVal Password As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal userState As Object)
        ' One-time creation of this operation's callback, reused afterwards.
        If (Me.Reports_GetUnsubscribesAll_DataSet2OperationCompleted Is Nothing) Then
            Me.Reports_GetUnsubscribesAll_DataSet2OperationCompleted = AddressOf Me.OnReports_GetUnsubscribesAll_DataSet2OperationCompleted
        End If
        ' The DataSet arrives only through Reports_GetUnsubscribesAll_DataSet2Completed.
        Me.InvokeAsync("Reports_GetUnsubscribesAll_DataSet2", New Object() {Username, Password, BeginDate, EndDate}, Me.Reports_GetUnsubscribesAll_DataSet2OperationCompleted, userState)
    End Sub
    
    Private Sub OnReports_GetUnsubscribesAll_DataSet2OperationCompleted(ByVal arg As Object)
        ' No subscriber means the reply is discarded.
        If (Not (Me.Reports_GetUnsubscribesAll_DataSet2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are carried across unchanged, so a failed call still raises the
            ' event with its error.
            RaiseEvent Reports_GetUnsubscribesAll_DataSet2Completed(Me, New Reports_GetUnsubscribesAll_DataSet2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class

End Namespace
