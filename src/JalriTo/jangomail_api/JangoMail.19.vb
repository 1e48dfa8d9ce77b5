' Gives callers a client for a remote SOAP service that offers mailbox, recipient-action, survey
' and SMTP-log reports, group renaming and a credential check. Each remote operation appears in up
' to three forms: a blocking call through Invoke, a Begin/End pair built on IAsyncResult, and an
' event-based form through InvokeAsync. Every form packs the caller's arguments into an object
' array in the order the remote message expects, and reads the operation's return value from slot
' 0 of the result array. The event-based form uses per-operation delegate fields that are filled
' on first use and send completion through a private handler that raises a typed Completed event.
' A Begin call must be paired with its matching End call on the same IAsyncResult to get the value
' or the failure.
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
        ''' Starts the mailbox-full DataSet report without blocking. The base class matches the
        ''' string name against this class's method of that name carrying the SOAP attribute to
        ''' learn the message shape, so the name and the argument order here must stay in step with
        ''' that method's signature.
        ''' </summary>
        Public Function BeginReports_GetMailboxFull_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback and asyncState are not part of the message. Only the five operation
            ' arguments go into the array.
            Return Me.BeginInvoke("Reports_GetMailboxFull_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call begun by BeginReports_GetMailboxFull_Dataset. If the response has not
        ''' arrived yet, EndInvoke waits for it, and a SOAP fault or transport error surfaces here
        ''' as an exception rather than from the Begin call.
        ''' </summary>
        Public Function EndReports_GetMailboxFull_Dataset(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 of the results array holds the operation's return value. Any out parameters
            ' would follow it, and this operation has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state. Completion handlers
        ''' therefore cannot tell apart two calls made this way.
        ''' </summary>
        Public Overloads Sub Reports_GetMailboxFull_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetMailboxFull_DatasetAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' The base class keys pending event-based calls by userState and rejects a second
        ''' outstanding call with the same state. Callers running several calls at once on one
        ''' instance must pass distinct state objects.
        ''' </summary>
        Public Overloads Sub Reports_GetMailboxFull_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            ' The completion delegate is created on the first event-based call and reused for
            ' every later one on this instance, so calls do not each allocate a new delegate.
            If (Me.Reports_GetMailboxFull_DatasetOperationCompleted Is Nothing) Then
                Me.Reports_GetMailboxFull_DatasetOperationCompleted = AddressOf Me.OnReports_GetMailboxFull_DatasetOperationCompleted
            End If
            ' Returns at once. When the response is done, the base class posts the callback
            ' through the context captured when the call began, which is how UI code receives the
            ' Completed event on its own thread.
            Me.InvokeAsync("Reports_GetMailboxFull_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetMailboxFull_DatasetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs for a finished mailbox-full DataSet
        ''' call and turns it into the typed event for subscribers.
        ''' </summary>
        Private Sub OnReports_GetMailboxFull_DatasetOperationCompleted(ByVal arg As Object)
            ' Tests the event's hidden backing field. With no subscribers, no event args are built
            ' and the outcome, including any error, is dropped without notice.
            If (Not (Me.Reports_GetMailboxFull_DatasetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as received, so a failed call
                ' still raises the event and handlers should check Error before reading the
                ' result.
                RaiseEvent Reports_GetMailboxFull_DatasetCompleted(Me, New Reports_GetMailboxFull_DatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call for the mailbox-full report as XML. The attribute sets the SOAP action,
        ''' literal encoding and wrapped parameters, so each argument becomes a child element named
        ''' after its parameter inside a wrapper element named for the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMailboxFull_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMailboxFull_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            ' Blocks the calling thread for the whole round trip, subject to the Timeout inherited
            ' from the base class. Failures arrive as exceptions from this line.
            Dim results() As Object = Me.Invoke("Reports_GetMailboxFull_XML", New Object() {Username, Password, JobID, SortBy, SortOrder})
            ' A literal XmlNode return hands the caller the response content as a node, with no
            ' mapping onto typed objects, so reading its structure is left to the caller.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' IAsyncResult form of the XML report. The callback may run on a thread other than the
        ''' caller's, and asyncState comes back through IAsyncResult.AsyncState.
        ''' </summary>
        Public Function BeginReports_GetMailboxFull_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetMailboxFull_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call once for each BeginReports_GetMailboxFull_XML result to collect the node or rethrow
        ''' the call's failure.
        ''' </summary>
        Public Function EndReports_GetMailboxFull_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Shorter overload for the XML report; it forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub Reports_GetMailboxFull_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetMailboxFull_XMLAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same event pattern as the DataSet variant but has its own delegate field and
        ''' event, so subscribers of one report form never see completions of the other.
        ''' </summary>
        Public Overloads Sub Reports_GetMailboxFull_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            If (Me.Reports_GetMailboxFull_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetMailboxFull_XMLOperationCompleted = AddressOf Me.OnReports_GetMailboxFull_XMLOperationCompleted
            End If
            ' The argument order matches the XML report's parameters. JobID is an Integer and
            ' cannot be Nothing, so a value is always sent, with 0 when the caller passes none.
            Me.InvokeAsync("Reports_GetMailboxFull_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetMailboxFull_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the XML report. It casts arg to InvokeCompletedEventArgs, which
        ''' is what the base class hands to callbacks registered through InvokeAsync.
        ''' </summary>
        Private Sub OnReports_GetMailboxFull_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetMailboxFull_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw Results array. Reading the node from them is the
                ' subscriber's job.
                RaiseEvent Reports_GetMailboxFull_XMLCompleted(Me, New Reports_GetMailboxFull_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delimited-text form of the mailbox-full report. RowDelimiter, ColDelimiter and
        ''' TextQualifier are sent as plain string elements, so this class neither checks nor
        ''' escapes them, and all shaping of the returned text happens remotely.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetMailboxFull_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetMailboxFull_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' Eight arguments in parameter order. Swapping two strings, such as the two
            ' delimiters, would still compile and be sent without any error raised here.
            Dim results() As Object = Me.Invoke("Reports_GetMailboxFull_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the text report. The two trailing parameters are the standard callback and
        ''' state, so the array still holds only the eight message arguments.
        ''' </summary>
        Public Function BeginReports_GetMailboxFull_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetMailboxFull_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the whole report as one String once the call is done. A Nothing result passes
        ''' through CType as Nothing.
        ''' </summary>
        Public Function EndReports_GetMailboxFull_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload of the text report without user state; forwards to the full overload with
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub Reports_GetMailboxFull_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetMailboxFull_StringAsync(Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based text report. As with the other operations, its delegate field is filled once
        ''' here and reused.
        ''' </summary>
        Public Overloads Sub Reports_GetMailboxFull_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetMailboxFull_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetMailboxFull_StringOperationCompleted = AddressOf Me.OnReports_GetMailboxFull_StringOperationCompleted
            End If
            ' The same eight-element array as the blocking form, so the event and blocking paths
            ' send identical messages.
            Me.InvokeAsync("Reports_GetMailboxFull_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetMailboxFull_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the text report's Completed event only when a handler is attached; otherwise the
        ''' outcome is discarded.
        ''' </summary>
        Private Sub OnReports_GetMailboxFull_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetMailboxFull_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetMailboxFull_StringCompleted(Me, New Reports_GetMailboxFull_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Renames the group named OldGroupName to NewGroupName in one blocking SOAP call. The
        ''' String reply's meaning is set by the service and is not inspected here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Groups_Rename", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_Rename(ByVal Username As String, ByVal Password As String, ByVal OldGroupName As String, ByVal NewGroupName As String) As String
            ' Both names are sent as given, with no trimming or comparison, so passing the same
            ' name twice still makes a round trip.
            Dim results() As Object = Me.Invoke("Groups_Rename", New Object() {Username, Password, OldGroupName, NewGroupName})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the rename. Until EndGroups_Rename is called, any failure stays held
        ''' inside the IAsyncResult.
        ''' </summary>
        Public Function BeginGroups_Rename(ByVal Username As String, ByVal Password As String, ByVal OldGroupName As String, ByVal NewGroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Groups_Rename", New Object() {Username, Password, OldGroupName, NewGroupName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows the rename's failure here. On success it returns the service's String reply.
        ''' </summary>
        Public Function EndGroups_Rename(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Rename without user state; fine when only one rename is pending on this instance at a
        ''' time.
        ''' </summary>
        Public Overloads Sub Groups_RenameAsync(ByVal Username As String, ByVal Password As String, ByVal OldGroupName As String, ByVal NewGroupName As String)
            Me.Groups_RenameAsync(Username, Password, OldGroupName, NewGroupName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based rename. A distinct userState per call lets a handler match each completion
        ''' to the rename that caused it.
        ''' </summary>
        Public Overloads Sub Groups_RenameAsync(ByVal Username As String, ByVal Password As String, ByVal OldGroupName As String, ByVal NewGroupName As String, ByVal userState As Object)
            If (Me.Groups_RenameOperationCompleted Is Nothing) Then
                Me.Groups_RenameOperationCompleted = AddressOf Me.OnGroups_RenameOperationCompleted
            End If
            ' Four-element array: credentials first, then the old and new names, matching the
            ' blocking method's parameter order.
            Me.InvokeAsync("Groups_Rename", New Object() {Username, Password, OldGroupName, NewGroupName}, Me.Groups_RenameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's completion args into Groups_RenameCompletedEventArgs when a
        ''' subscriber exists.
        ''' </summary>
        Private Sub OnGroups_RenameOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_RenameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Groups_RenameCompleted(Me, New Groups_RenameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches the SMTP log for one address within a job as a String. The address is sent
        ''' verbatim, so matching and case rules belong to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetSMTPLog", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetSMTPLog(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal EmailAddress As String) As String
            ' No check is made that EmailAddress is present or well formed before the round trip.
            Dim results() As Object = Me.Invoke("Reports_GetSMTPLog", New Object() {Username, Password, JobID, EmailAddress})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the SMTP log call; pair it with EndReports_GetSMTPLog on the returned
        ''' IAsyncResult.
        ''' </summary>
        Public Function BeginReports_GetSMTPLog(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal EmailAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetSMTPLog", New Object() {Username, Password, JobID, EmailAddress}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the log text from slot 0. A remote fault is thrown here instead.
        ''' </summary>
        Public Function EndReports_GetSMTPLog(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' SMTP log request without user state; forwards with Nothing.
        ''' </summary>
        Public Overloads Sub Reports_GetSMTPLogAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal EmailAddress As String)
            Me.Reports_GetSMTPLogAsync(Username, Password, JobID, EmailAddress, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based SMTP log request, sharing one lazily set delegate across every call on this
        ''' instance.
        ''' </summary>
        Public Overloads Sub Reports_GetSMTPLogAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.Reports_GetSMTPLogOperationCompleted Is Nothing) Then
                Me.Reports_GetSMTPLogOperationCompleted = AddressOf Me.OnReports_GetSMTPLogOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetSMTPLog", New Object() {Username, Password, JobID, EmailAddress}, Me.Reports_GetSMTPLogOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Reports_GetSMTPLogCompleted only for attached handlers, carrying Error and
        ''' Cancelled so they can tell failure from success.
        ''' </summary>
        Private Sub OnReports_GetSMTPLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetSMTPLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetSMTPLogCompleted(Me, New Reports_GetSMTPLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SMTP log variant keyed by a TransactionalID instead of a job and address. It takes three
        ''' message arguments where the job form takes four.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetSMTPLog_Transactional", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetSMTPLog_Transactional(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer) As String
            ' TransactionalID is an Integer and is always sent, so an unset value goes out as 0.
            Dim results() As Object = Me.Invoke("Reports_GetSMTPLog_Transactional", New Object() {Username, Password, TransactionalID})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the transactional log call. The IAsyncResult it returns is the only handle
        ''' for collecting the result.
        ''' </summary>
        Public Function BeginReports_GetSMTPLog_Transactional(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetSMTPLog_Transactional", New Object() {Username, Password, TransactionalID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the transactional log call and returns its text, or throws the remote or
        ''' transport failure.
        ''' </summary>
        Public Function EndReports_GetSMTPLog_Transactional(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Transactional log request without user state.
        ''' </summary>
        Public Overloads Sub Reports_GetSMTPLog_TransactionalAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer)
            Me.Reports_GetSMTPLog_TransactionalAsync(Username, Password, TransactionalID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based transactional log request. Its completion path is separate from the
        ''' job-based SMTP log's.
        ''' </summary>
        Public Overloads Sub Reports_GetSMTPLog_TransactionalAsync(ByVal Username As String, ByVal Password As String, ByVal TransactionalID As Integer, ByVal userState As Object)
            If (Me.Reports_GetSMTPLog_TransactionalOperationCompleted Is Nothing) Then
                Me.Reports_GetSMTPLog_TransactionalOperationCompleted = AddressOf Me.OnReports_GetSMTPLog_TransactionalOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetSMTPLog_Transactional", New Object() {Username, Password, TransactionalID}, Me.Reports_GetSMTPLog_TransactionalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Typed completion for the transactional log; skipped entirely when nobody has subscribed.
        ''' </summary>
        Private Sub OnReports_GetSMTPLog_TransactionalOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetSMTPLog_TransactionalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetSMTPLog_TransactionalCompleted(Me, New Reports_GetSMTPLog_TransactionalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the credentials and returns the service's String reply. The proxy keeps no
        ''' login state, so every other operation here still sends Username and Password itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/AuthenticateUser", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuthenticateUser(ByVal Username As String, ByVal Password As String) As String
            ' Two-element array: the credentials travel as ordinary elements of the SOAP body, as
            ' they do on every operation in this class.
            Dim results() As Object = Me.Invoke("AuthenticateUser", New Object() {Username, Password})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the credential check. The reply is only available through
        ''' EndAuthenticateUser.
        ''' </summary>
        Public Function BeginAuthenticateUser(ByVal Username As String, ByVal Password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuthenticateUser", New Object() {Username, Password}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's String reply. Interpreting it as success or failure is left to the
        ''' caller, since no result is turned into an exception here.
        ''' </summary>
        Public Function EndAuthenticateUser(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Credential check without user state.
        ''' </summary>
        Public Overloads Sub AuthenticateUserAsync(ByVal Username As String, ByVal Password As String)
            Me.AuthenticateUserAsync(Username, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based credential check with its own delegate field and Completed event.
        ''' </summary>
        Public Overloads Sub AuthenticateUserAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            If (Me.AuthenticateUserOperationCompleted Is Nothing) Then
                Me.AuthenticateUserOperationCompleted = AddressOf Me.OnAuthenticateUserOperationCompleted
            End If
            Me.InvokeAsync("AuthenticateUser", New Object() {Username, Password}, Me.AuthenticateUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the credential check's outcome in AuthenticateUserCompletedEventArgs for
        ''' subscribers.
        ''' </summary>
        Private Sub OnAuthenticateUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.AuthenticateUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AuthenticateUserCompleted(Me, New AuthenticateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Recipient-actions report as a DataSet. A literal DataSet return carries schema and data
        ''' together, and the serializer loads them into a new DataSet for the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetRecipientActions_Dataset", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetRecipientActions_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Data.DataSet
            ' SortBy and SortOrder are passed as strings without validation; which values are
            ' accepted is decided remotely.
            Dim results() As Object = Me.Invoke("Reports_GetRecipientActions_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the recipient-actions DataSet report. The argument order must match the
        ''' blocking method's.
        ''' </summary>
        Public Function BeginReports_GetRecipientActions_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetRecipientActions_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts slot 0 to DataSet. The cast fails if the response deserializes to anything else.
        ''' </summary>
        Public Function EndReports_GetRecipientActions_Dataset(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Recipient-actions DataSet request without user state.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipientActions_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetRecipientActions_DatasetAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based recipient-actions DataSet request. Its delegate field is set on first use.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipientActions_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            If (Me.Reports_GetRecipientActions_DatasetOperationCompleted Is Nothing) Then
                Me.Reports_GetRecipientActions_DatasetOperationCompleted = AddressOf Me.OnReports_GetRecipientActions_DatasetOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetRecipientActions_Dataset", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetRecipientActions_DatasetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the recipient-actions DataSet event with the raw outcome when a handler exists.
        ''' </summary>
        Private Sub OnReports_GetRecipientActions_DatasetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetRecipientActions_DatasetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetRecipientActions_DatasetCompleted(Me, New Reports_GetRecipientActions_DatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Recipient-actions report as an XmlNode, taking the same five arguments as the DataSet
        ''' form, so only the response shape differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetRecipientActions_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetRecipientActions_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("Reports_GetRecipientActions_XML", New Object() {Username, Password, JobID, SortBy, SortOrder})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Begin form of the XML recipient-actions report.
        ''' </summary>
        Public Function BeginReports_GetRecipientActions_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetRecipientActions_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the report node or rethrows the failure captured during the asynchronous call.
        ''' </summary>
        Public Function EndReports_GetRecipientActions_XML(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' XML recipient-actions request without user state.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipientActions_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String)
            Me.Reports_GetRecipientActions_XMLAsync(Username, Password, JobID, SortBy, SortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based XML recipient-actions request, separate from the DataSet form's delegate and
        ''' event.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipientActions_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal userState As Object)
            If (Me.Reports_GetRecipientActions_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetRecipientActions_XMLOperationCompleted = AddressOf Me.OnReports_GetRecipientActions_XMLOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetRecipientActions_XML", New Object() {Username, Password, JobID, SortBy, SortOrder}, Me.Reports_GetRecipientActions_XMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the XML recipient-actions report. It builds typed args only when
        ''' subscribed.
        ''' </summary>
        Private Sub OnReports_GetRecipientActions_XMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetRecipientActions_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetRecipientActions_XMLCompleted(Me, New Reports_GetRecipientActions_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Recipient-actions report as delimited text. The three formatting strings are sent
        ''' unchanged, so, for example, a comma column delimiter with a quote qualifier reaches the
        ''' service exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetRecipientActions_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetRecipientActions_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String) As String
            ' The argument order matches the mailbox-full text report, so both can be built from
            ' the same caller-side values.
            Dim results() As Object = Me.Invoke("Reports_GetRecipientActions_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the text recipient-actions report. Only the eight message arguments are
        ''' serialized.
        ''' </summary>
        Public Function BeginReports_GetRecipientActions_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetRecipientActions_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the delimited report text, or Nothing if the response carried none.
        ''' </summary>
        Public Function EndReports_GetRecipientActions_String(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Text recipient-actions request without user state.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipientActions_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String)
            Me.Reports_GetRecipientActions_StringAsync(Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based text recipient-actions request, using its own lazily created completion
        ''' delegate.
        ''' </summary>
        Public Overloads Sub Reports_GetRecipientActions_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal RowDelimiter As String, ByVal ColDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.Reports_GetRecipientActions_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetRecipientActions_StringOperationCompleted = AddressOf Me.OnReports_GetRecipientActions_StringOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetRecipientActions_String", New Object() {Username, Password, JobID, SortBy, SortOrder, RowDelimiter, ColDelimiter, TextQualifier}, Me.Reports_GetRecipientActions_StringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the text recipient-actions Completed event. Results and Error are passed through
        ''' unchanged.
        ''' </summary>
        Private Sub OnReports_GetRecipientActions_StringOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetRecipientActions_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetRecipientActions_StringCompleted(Me, New Reports_GetRecipientActions_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Survey-responses report as a DataSet. Unlike the other report operations here it takes
        ''' SortBy but no SortOrder, so its array has four elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetSurveyResponses_Dataset", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetSurveyResponses_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String) As System.Data.DataSet
            ' Blocks until the survey DataSet arrives or the call fails with an exception.
            Dim results() As Object = Me.Invoke("Reports_GetSurveyResponses_Dataset", New Object() {Username, Password, JobID, SortBy})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the survey report; it sends the same four arguments as the blocking form.
        ''' </summary>
        Public Function BeginReports_GetSurveyResponses_Dataset(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_GetSurveyResponses_Dataset", New Object() {Username, Password, JobID, SortBy}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the survey call and casts slot 0 to DataSet.
        ''' </summary>
        Public Function EndReports_GetSurveyResponses_Dataset(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Survey request without user state.
        ''' </summary>
        Public Overloads Sub Reports_GetSurveyResponses_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String)
            Me.Reports_GetSurveyResponses_DatasetAsync(Username, Password, JobID, SortBy, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based survey request. Distinct userState values are needed for calls that overlap
        ''' on one instance.
        ''' </summary>
        Public Overloads Sub Reports_GetSurveyResponses_DatasetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal userState As Object)
            If (Me.Reports_GetSurveyResponses_DatasetOperationCompleted Is Nothing) Then
                Me.Reports_GetSurveyResponses_DatasetOperationCompleted = AddressOf Me.OnReports_GetSurveyResponses_DatasetOperationCompleted
            End If
            Me.InvokeAsync("Reports_GetSurveyResponses_Dataset", New Object() {Username, Password, JobID, SortBy}, Me.Reports_GetSurveyResponses_DatasetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the survey report; it drops the outcome when no handler is
        ''' attached.
        ''' </summary>
        Private Sub OnReports_GetSurveyResponses_DatasetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reports_GetSurveyResponses_DatasetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the survey call's Results, Error, Cancelled and UserState to subscribers
                ' in typed args.
                RaiseEvent Reports_GetSurveyResponses_DatasetCompleted(Me, New Reports_GetSurveyResponses_DatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
