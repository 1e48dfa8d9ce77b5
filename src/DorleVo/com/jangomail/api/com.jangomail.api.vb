' Provides a SOAP client for a remote mail service: starting mass mailings, deleting a job,
' reading job reports and recipient or open lists, checking and counting group members, and
' importing group members. Each operation follows one pattern: a blocking function passes its
' arguments to Invoke and casts element 0 of the reply; an Async pair caches a completion delegate
' and calls InvokeAsync; a private callback wraps the InvokeCompletedEventArgs in an
' operation-specific args object and raises that operation's Completed event. All operations on an
' instance share the base SoapHttpClientProtocol settings, such as Url, Timeout and Credentials,
' so those must be set before any call. A completion handler must be attached before the reply
' arrives, because a result that comes back while no handler is attached is dropped. Every call in
' this class sends Username and Password as its first two arguments.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.jangomail.api

    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Callback handed to InvokeAsync for the SendMassEmailPrevious call. It turns the untyped
        ''' completion argument into the typed event args that subscribers receive.
        ''' </summary>
        Private Sub OnSendMassEmailPreviousOperationCompleted(ByVal arg As Object)
            ' SendMassEmailPreviousCompletedEvent is the backing field Visual Basic creates for
            ' the SendMassEmailPreviousCompleted event. It is Nothing while no handler is
            ' attached, so the cast and the args object are skipped when nobody listens.
            If (Not (Me.SendMassEmailPreviousCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs. Results carries the
                ' deserialized return values, and Error carries the failure when the call did not
                ' succeed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. Under the
                ' event-based pattern this is raised on the synchronization context captured when
                ' the call started, so on a Windows Forms UI thread the handlers run on that
                ' thread.
                RaiseEvent SendMassEmailPreviousCompleted(Me, New SendMassEmailPreviousCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The SOAP action and both namespaces must match the service description exactly. With
        ''' Wrapped parameter style the request element is named after the method and each child
        ''' element after a parameter, so renaming a parameter here changes the message the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SendMassEmailPrevious2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMassEmailPrevious2(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Options As String) As String
            ' The name string must equal this method's name, because Invoke looks up the call
            ' metadata by it. The array must list the arguments in the declared parameter order,
            ' because they are serialized by position. The call blocks until the response arrives;
            ' a SOAP fault surfaces as a SoapException and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("SendMassEmailPrevious2", New Object() {Username, Password, JobID, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Options})
            ' Element 0 holds the operation's return value; any out parameters would follow it.
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing userState, so a completion handler cannot tell this call apart
        ''' from others, and it has no token of its own for CancelAsync.
        ''' </summary>
        Public Overloads Sub SendMassEmailPrevious2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Options As String)
            ' Overload resolution picks the nine-parameter version because Nothing fills the ninth
            ' slot. The first eight values go through in the same order, so a parameter added to
            ' or reordered in one overload must be changed in the other as well.
            Me.SendMassEmailPrevious2Async(Username, Password, JobID, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Options, Nothing)
        End Sub

        ''' <summary>
        ''' When several SendMassEmailPrevious2 calls may run at once, give each one a distinct
        ''' userState. It is the only value in the completion args that links a result back to the
        ''' call that produced it.
        ''' </summary>
        Public Overloads Sub SendMassEmailPrevious2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Options As String, ByVal userState As Object)
            ' The delegate is built on first use and kept in a field, so later calls reuse one
            ' instance instead of allocating a new delegate each time.
            If (Me.SendMassEmailPrevious2OperationCompleted Is Nothing) Then
                ' OnSendMassEmailPrevious2OperationCompleted takes a single Object, which fits the
                ' SendOrPostCallback delegate that InvokeAsync expects. The test and the
                ' assignment are not locked, so two threads making a first call at the same moment
                ' could each build a delegate, but both delegates target the same method.
                Me.SendMassEmailPrevious2OperationCompleted = AddressOf Me.OnSendMassEmailPrevious2OperationCompleted
            End If
            ' Returns at once; the result arrives only through SendMassEmailPrevious2Completed.
            ' userState comes back unchanged in the completion args and is the key CancelAsync
            ' uses to cancel this particular call.
            Me.InvokeAsync("SendMassEmailPrevious2", New Object() {Username, Password, JobID, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Options}, Me.SendMassEmailPrevious2OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Each operation has its own completion delegate and its own event, so handlers for one
        ''' operation never receive another operation's results.
        ''' </summary>
        Private Sub OnSendMassEmailPrevious2OperationCompleted(ByVal arg As Object)
            ' RaiseEvent does its own Nothing test on the backing field, so a handler removed
            ' between this check and the raise leads to no call rather than a
            ' NullReferenceException. This outer check only avoids building args that nobody would
            ' read.
            If (Not (Me.SendMassEmailPrevious2CompletedEvent) Is Nothing) Then
                ' CType on a reference type throws InvalidCastException for any other type. In
                ' this class the callback is reached only through the delegate passed to
                ' InvokeAsync, and InvokeAsync supplies InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should read e.Error and e.Cancelled before anything else, because a
                ' failed or cancelled call does not leave a usable return value in Results.
                RaiseEvent SendMassEmailPrevious2Completed(Me, New SendMassEmailPrevious2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The action URI, the method name and the name string passed to Invoke below must stay in
        ''' step.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SendMassEmailRaw", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMassEmailRaw(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Subject As String, ByVal RawMessage As String, ByVal Boundary As String, ByVal Options As String) As String
            ' Twelve arguments in declared order. Subject and RawMessage are both strings, so
            ' swapping them in this array would still compile but send each value under the other
            ' element.
            Dim results() As Object = Me.Invoke("SendMassEmailRaw", New Object() {Username, Password, FromEmail, FromName, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Subject, RawMessage, Boundary, Options})
            ' CType from Object to String keeps Nothing as Nothing, so a reply that carries no
            ' value gives Nothing here rather than an exception. Callers that work with the string
            ' must allow for that.
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Returns before the service responds. The string that the blocking SendMassEmailRaw would
        ''' return arrives only inside the args of SendMassEmailRawCompleted.
        ''' </summary>
        Public Overloads Sub SendMassEmailRawAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Subject As String, ByVal RawMessage As String, ByVal Boundary As String, ByVal Options As String)
            ' The thirteenth argument, Nothing, becomes the UserState seen by handlers, so calls
            ' started through this overload all look the same at completion.
            Me.SendMassEmailRawAsync(Username, Password, FromEmail, FromName, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Subject, RawMessage, Boundary, Options, Nothing)
        End Sub

        ''' <summary>
        ''' The twelve message arguments mirror the blocking SendMassEmailRaw exactly. userState is
        ''' extra: it is not in the array sent to the service, stays on the client and comes back in
        ''' the completion args.
        ''' </summary>
        Public Overloads Sub SendMassEmailRawAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Subject As String, ByVal RawMessage As String, ByVal Boundary As String, ByVal Options As String, ByVal userState As Object)
            ' While this field is Nothing, the next asynchronous SendMassEmailRaw call builds the
            ' delegate. Later calls on the same instance reuse it.
            If (Me.SendMassEmailRawOperationCompleted Is Nothing) Then
                Me.SendMassEmailRawOperationCompleted = AddressOf Me.OnSendMassEmailRawOperationCompleted
            End If
            ' This parameter array must match the one in SendMassEmailRaw element for element.
            ' Both arrays are written out by hand, so a change in one order must be copied to the
            ' other, or the blocking and asynchronous paths will send different messages.
            Me.InvokeAsync("SendMassEmailRaw", New Object() {Username, Password, FromEmail, FromName, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Subject, RawMessage, Boundary, Options}, Me.SendMassEmailRawOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs once for each SendMassEmailRawAsync call when the exchange ends, whether it
        ''' succeeded, failed or was cancelled. All three outcomes pass through the same raise
        ''' below.
        ''' </summary>
        Private Sub OnSendMassEmailRawOperationCompleted(ByVal arg As Object)
            ' If no handler is attached when the reply arrives, the outcome, including any error,
            ' is discarded and leaves no trace.
            If (Not (Me.SendMassEmailRawCompletedEvent) Is Nothing) Then
                ' Results holds the same array that the blocking path gets from Invoke, so the
                ' send's string result sits at index 0.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array and the three status values are handed over, not just
                ' the string. Unpacking is left to SendMassEmailRawCompletedEventArgs.
                RaiseEvent SendMassEmailRawCompleted(Me, New SendMassEmailRawCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The Wrapped style places Username, Password and JobID, in that order, as child elements
        ''' of a DeleteMassEmail request element. The action URI is the service namespace followed
        ''' by the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteMassEmail", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteMassEmail(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As String
            ' JobID is a value type, so it is always sent. Passing Nothing for it from Visual
            ' Basic sends 0; it does not leave the element out.
            Dim results() As Object = Me.Invoke("DeleteMassEmail", New Object() {Username, Password, JobID})
            ' The reply string is returned unparsed. This method draws no conclusion from its
            ' content, and only SOAP faults or transport errors raise exceptions.
            Return CType(results(0),String)
        End Function

        Public Overloads Sub DeleteMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            ' Nothing becomes the UserState of DeleteMassEmailCompleted. The completion args built
            ' in this class do not echo JobID, so overlapping deletions started this way cannot be
            ' told apart by their handlers.
            Me.DeleteMassEmailAsync(Username, Password, JobID, Nothing)
        End Sub

        Public Overloads Sub DeleteMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.DeleteMassEmailOperationCompleted Is Nothing) Then
                Me.DeleteMassEmailOperationCompleted = AddressOf Me.OnDeleteMassEmailOperationCompleted
            End If
            ' The same three values as the blocking DeleteMassEmail are sent. The call returns at
            ' once, and a failure of the exchange itself shows up in the Error of the completion
            ' args rather than as an exception here.
            Me.InvokeAsync("DeleteMassEmail", New Object() {Username, Password, JobID}, Me.DeleteMassEmailOperationCompleted, userState)
        End Sub

        Private Sub OnDeleteMassEmailOperationCompleted(ByVal arg As Object)
            ' With no subscriber on DeleteMassEmailCompleted at completion time, a failed deletion
            ' goes unreported.
            If (Not (Me.DeleteMassEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is whatever the caller gave DeleteMassEmailAsync, or Nothing when the
                ' three-argument overload was used.
                RaiseEvent DeleteMassEmailCompleted(Me, New DeleteMassEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetMassEmailReport", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMassEmailReport(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As Integer()
            ' Unlike the string operations, this one is declared to return Integer(), so the
            ' serializer reads the reply's repeated int elements into an array. For example, three
            ' values in the reply give an array with Length 3 and indices 0 to 2.
            Dim results() As Object = Me.Invoke("GetMassEmailReport", New Object() {Username, Password, JobID})
            ' The report comes back as a bare Integer array. The meaning of each position is fixed
            ' by the service; this method only casts it.
            Return CType(results(0),Integer())
        End Function

        ''' <summary>
        ''' Starts a report request with no userState. The Integer array arrives only through
        ''' GetMassEmailReportCompleted.
        ''' </summary>
        Public Overloads Sub GetMassEmailReportAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.GetMassEmailReportAsync(Username, Password, JobID, Nothing)
        End Sub

        Public Overloads Sub GetMassEmailReportAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.GetMassEmailReportOperationCompleted Is Nothing) Then
                Me.GetMassEmailReportOperationCompleted = AddressOf Me.OnGetMassEmailReportOperationCompleted
            End If
            ' The completion handler gets the same Integer array as the blocking call. Reading an
            ' index at or beyond its Length throws IndexOutOfRangeException, so check Length
            ' first. A reply with no array casts to Nothing, so test for that before reading
            ' Length.
            Me.InvokeAsync("GetMassEmailReport", New Object() {Username, Password, JobID}, Me.GetMassEmailReportOperationCompleted, userState)
        End Sub

        Private Sub OnGetMassEmailReportOperationCompleted(ByVal arg As Object)
            ' A report that arrives with no handler attached is dropped, and a later subscription
            ' does not replay it.
            If (Not (Me.GetMassEmailReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMassEmailReportCompleted(Me, New GetMassEmailReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetGroupMemberCount", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGroupMemberCount(ByVal Username As String, ByVal Password As String, ByVal GroupName As String) As Integer
            ' GroupName is sent exactly as given. This method does not trim it or check it against
            ' existing groups.
            Dim results() As Object = Me.Invoke("GetGroupMemberCount", New Object() {Username, Password, GroupName})
            ' If results(0) were Nothing, CType would convert it to 0. A missing value would then
            ' read as a group with no members rather than raise an error.
            Return CType(results(0),Integer)
        End Function

        Public Overloads Sub GetGroupMemberCountAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String)
            ' No userState is attached, so a handler counting several groups at once cannot match
            ' each count to its GroupName from the args alone.
            Me.GetGroupMemberCountAsync(Username, Password, GroupName, Nothing)
        End Sub

        Public Overloads Sub GetGroupMemberCountAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal userState As Object)
            If (Me.GetGroupMemberCountOperationCompleted Is Nothing) Then
                Me.GetGroupMemberCountOperationCompleted = AddressOf Me.OnGetGroupMemberCountOperationCompleted
            End If
            ' Three values are sent: Username, Password and GroupName, in the blocking function's
            ' order. The Integer count comes back at index 0 of Results.
            Me.InvokeAsync("GetGroupMemberCount", New Object() {Username, Password, GroupName}, Me.GetGroupMemberCountOperationCompleted, userState)
        End Sub

        Private Sub OnGetGroupMemberCountOperationCompleted(ByVal arg As Object)
            ' The count is delivered only to handlers attached at this moment.
            If (Not (Me.GetGroupMemberCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The numeric count is not unpacked here. GetGroupMemberCountCompletedEventArgs
                ' receives the raw Results array.
                RaiseEvent GetGroupMemberCountCompleted(Me, New GetGroupMemberCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/IsMemberInGroup", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsMemberInGroup(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String) As Boolean
            ' Neither GroupName nor EmailAddress is trimmed or case-folded before sending, so
            ' differences in spacing or letter case reach the service as typed.
            Dim results() As Object = Me.Invoke("IsMemberInGroup", New Object() {Username, Password, GroupName, EmailAddress})
            ' Likewise, a Nothing result converts to False, which cannot be told apart from a real
            ' "not a member" answer.
            Return CType(results(0),Boolean)
        End Function

        Public Overloads Sub IsMemberInGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String)
            ' Passes Nothing as the fifth argument. Handlers for overlapping membership checks
            ' then have no per-call value to tell which address a True or False belongs to.
            Me.IsMemberInGroupAsync(Username, Password, GroupName, EmailAddress, Nothing)
        End Sub

        Public Overloads Sub IsMemberInGroupAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.IsMemberInGroupOperationCompleted Is Nothing) Then
                Me.IsMemberInGroupOperationCompleted = AddressOf Me.OnIsMemberInGroupOperationCompleted
            End If
            ' The four values must stay in the order GroupName then EmailAddress, matching
            ' IsMemberInGroup. Both are strings, so swapping them would compile and send each
            ' value under the other element.
            Me.InvokeAsync("IsMemberInGroup", New Object() {Username, Password, GroupName, EmailAddress}, Me.IsMemberInGroupOperationCompleted, userState)
        End Sub

        Private Sub OnIsMemberInGroupOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the Boolean answer and any error are dropped.
            If (Not (Me.IsMemberInGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsMemberInGroupCompleted(Me, New IsMemberInGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Wrapped style sends the eight parameters as child elements named after them, so
        ''' FieldNames, ImportData and the three delimiters each travel as separate text elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/ImportGroupMembersFromData", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportGroupMembersFromData(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal ImportData As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String) As String
            ' ImportData and the three delimiter strings are sent as given. This method does no
            ' splitting, quoting or validation of them.
            Dim results() As Object = Me.Invoke("ImportGroupMembersFromData", New Object() {Username, Password, GroupName, FieldNames, ImportData, ColumnDelimiter, RowDelimiter, TextQualifier})
            ' The service's reply is returned as a plain string, with no parsing into counts or
            ' errors.
            Return CType(results(0),String)
        End Function

        Public Overloads Sub ImportGroupMembersFromDataAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal ImportData As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String)
            ' Nothing is the userState, so two imports into different groups started through this
            ' overload cannot be told apart in their completion args.
            Me.ImportGroupMembersFromDataAsync(Username, Password, GroupName, FieldNames, ImportData, ColumnDelimiter, RowDelimiter, TextQualifier, Nothing)
        End Sub

        Public Overloads Sub ImportGroupMembersFromDataAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal ImportData As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.ImportGroupMembersFromDataOperationCompleted Is Nothing) Then
                Me.ImportGroupMembersFromDataOperationCompleted = AddressOf Me.OnImportGroupMembersFromDataOperationCompleted
            End If
            ' The eight values must follow the blocking method's order. ColumnDelimiter,
            ' RowDelimiter and TextQualifier are adjacent strings, so a swap among them compiles
            ' but makes the service split the data differently.
            Me.InvokeAsync("ImportGroupMembersFromData", New Object() {Username, Password, GroupName, FieldNames, ImportData, ColumnDelimiter, RowDelimiter, TextQualifier}, Me.ImportGroupMembersFromDataOperationCompleted, userState)
        End Sub

        Private Sub OnImportGroupMembersFromDataOperationCompleted(ByVal arg As Object)
            ' An import result that arrives while no handler is attached is lost, including any
            ' error from the exchange.
            If (Not (Me.ImportGroupMembersFromDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ImportGroupMembersFromDataCompleted(Me, New ImportGroupMembersFromDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/ImportGroupMembersFromData2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportGroupMembersFromData2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal ImportData As String, ByVal UpdateOnly As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String) As String
            ' UpdateOnly sits between ImportData and ColumnDelimiter, not at the end. Code moving
            ' from ImportGroupMembersFromData must insert it there. For example, appending it
            ' after TextQualifier would send ColumnDelimiter as UpdateOnly, RowDelimiter as
            ' ColumnDelimiter, and so on, each shifted by one element.
            Dim results() As Object = Me.Invoke("ImportGroupMembersFromData2", New Object() {Username, Password, GroupName, FieldNames, ImportData, UpdateOnly, ColumnDelimiter, RowDelimiter, TextQualifier})
            ' Like the first import operation, the reply is passed back as an unparsed string.
            Return CType(results(0),String)
        End Function

        Public Overloads Sub ImportGroupMembersFromData2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal ImportData As String, ByVal UpdateOnly As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String)
            ' The UpdateOnly value stays in sixth place when forwarding. Only the trailing
            ' userState, Nothing, is added.
            Me.ImportGroupMembersFromData2Async(Username, Password, GroupName, FieldNames, ImportData, UpdateOnly, ColumnDelimiter, RowDelimiter, TextQualifier, Nothing)
        End Sub

        Public Overloads Sub ImportGroupMembersFromData2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal ImportData As String, ByVal UpdateOnly As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.ImportGroupMembersFromData2OperationCompleted Is Nothing) Then
                Me.ImportGroupMembersFromData2OperationCompleted = AddressOf Me.OnImportGroupMembersFromData2OperationCompleted
            End If
            ' Nine values in the same order as ImportGroupMembersFromData2: Username, Password,
            ' GroupName, FieldNames, ImportData, UpdateOnly, then the three delimiters.
            Me.InvokeAsync("ImportGroupMembersFromData2", New Object() {Username, Password, GroupName, FieldNames, ImportData, UpdateOnly, ColumnDelimiter, RowDelimiter, TextQualifier}, Me.ImportGroupMembersFromData2OperationCompleted, userState)
        End Sub

        Private Sub OnImportGroupMembersFromData2OperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result of this import is discarded.
            If (Not (Me.ImportGroupMembersFromData2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ImportGroupMembersFromData2Completed(Me, New ImportGroupMembersFromData2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/ImportGroupMembersFromFile", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportGroupMembersFromFile(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal FileName As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String) As String
            ' FileName is sent only as a string. This method reads no local file and uploads no
            ' content.
            Dim results() As Object = Me.Invoke("ImportGroupMembersFromFile", New Object() {Username, Password, GroupName, FieldNames, FileName, ColumnDelimiter, RowDelimiter, TextQualifier})
            ' The reply string is returned as is. Whether the named file was processed must be
            ' read from that string by the caller.
            Return CType(results(0),String)
        End Function

        Public Overloads Sub ImportGroupMembersFromFileAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal FileName As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String)
            ' Forwards the eight import values unchanged and adds Nothing as the userState.
            Me.ImportGroupMembersFromFileAsync(Username, Password, GroupName, FieldNames, FileName, ColumnDelimiter, RowDelimiter, TextQualifier, Nothing)
        End Sub

        Public Overloads Sub ImportGroupMembersFromFileAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal FileName As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.ImportGroupMembersFromFileOperationCompleted Is Nothing) Then
                Me.ImportGroupMembersFromFileOperationCompleted = AddressOf Me.OnImportGroupMembersFromFileOperationCompleted
            End If
            ' FileName goes in fifth place, where ImportData sits in the data-based import. Code
            ' switching between the two operations keeps every other position the same.
            Me.InvokeAsync("ImportGroupMembersFromFile", New Object() {Username, Password, GroupName, FieldNames, FileName, ColumnDelimiter, RowDelimiter, TextQualifier}, Me.ImportGroupMembersFromFileOperationCompleted, userState)
        End Sub

        Private Sub OnImportGroupMembersFromFileOperationCompleted(ByVal arg As Object)
            ' A result that comes back with no handler attached is dropped.
            If (Not (Me.ImportGroupMembersFromFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ImportGroupMembersFromFileCompleted(Me, New ImportGroupMembersFromFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/ImportGroupMembersFromFile2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportGroupMembersFromFile2(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal FileName As String, ByVal UpdateOnly As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String) As String
            ' Same position rule as ImportGroupMembersFromData2: UpdateOnly directly follows
            ' FileName and precedes the three delimiters.
            Dim results() As Object = Me.Invoke("ImportGroupMembersFromFile2", New Object() {Username, Password, GroupName, FieldNames, FileName, UpdateOnly, ColumnDelimiter, RowDelimiter, TextQualifier})
            ' Returns the service's string reply without inspecting it.
            Return CType(results(0),String)
        End Function

        Public Overloads Sub ImportGroupMembersFromFile2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal FileName As String, ByVal UpdateOnly As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String)
            ' UpdateOnly keeps its sixth position. Only Nothing is appended as the userState.
            Me.ImportGroupMembersFromFile2Async(Username, Password, GroupName, FieldNames, FileName, UpdateOnly, ColumnDelimiter, RowDelimiter, TextQualifier, Nothing)
        End Sub

        Public Overloads Sub ImportGroupMembersFromFile2Async(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal FieldNames As String, ByVal FileName As String, ByVal UpdateOnly As String, ByVal ColumnDelimiter As String, ByVal RowDelimiter As String, ByVal TextQualifier As String, ByVal userState As Object)
            If (Me.ImportGroupMembersFromFile2OperationCompleted Is Nothing) Then
                Me.ImportGroupMembersFromFile2OperationCompleted = AddressOf Me.OnImportGroupMembersFromFile2OperationCompleted
            End If
            ' The nine-element array must match ImportGroupMembersFromFile2 exactly, with
            ' UpdateOnly between FileName and ColumnDelimiter.
            Me.InvokeAsync("ImportGroupMembersFromFile2", New Object() {Username, Password, GroupName, FieldNames, FileName, UpdateOnly, ColumnDelimiter, RowDelimiter, TextQualifier}, Me.ImportGroupMembersFromFile2OperationCompleted, userState)
        End Sub

        Private Sub OnImportGroupMembersFromFile2OperationCompleted(ByVal arg As Object)
            ' The import result is lost if no handler is attached at this point.
            If (Not (Me.ImportGroupMembersFromFile2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ImportGroupMembersFromFile2Completed(Me, New ImportGroupMembersFromFile2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetRecipients_String", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetRecipients_String(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As String
            ' The three Reports_GetRecipients methods take the same arguments and differ only in
            ' how the result is returned; this one yields a single String.
            Dim results() As Object = Me.Invoke("Reports_GetRecipients_String", New Object() {Username, Password, JobID})
            ' A reply with no value gives Nothing, since CType to String does not throw on
            ' Nothing.
            Return CType(results(0),String)
        End Function

        Public Overloads Sub Reports_GetRecipients_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            ' Starts the string form of the recipient list with Nothing as userState.
            Me.Reports_GetRecipients_StringAsync(Username, Password, JobID, Nothing)
        End Sub

        Public Overloads Sub Reports_GetRecipients_StringAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.Reports_GetRecipients_StringOperationCompleted Is Nothing) Then
                Me.Reports_GetRecipients_StringOperationCompleted = AddressOf Me.OnReports_GetRecipients_StringOperationCompleted
            End If
            ' Same three values as the blocking call. The String result reaches callers only
            ' through Reports_GetRecipients_StringCompleted.
            Me.InvokeAsync("Reports_GetRecipients_String", New Object() {Username, Password, JobID}, Me.Reports_GetRecipients_StringOperationCompleted, userState)
        End Sub

        Private Sub OnReports_GetRecipients_StringOperationCompleted(ByVal arg As Object)
            ' If nobody listens when the list arrives, the string is discarded.
            If (Not (Me.Reports_GetRecipients_StringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetRecipients_StringCompleted(Me, New Reports_GetRecipients_StringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetRecipients_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetRecipients_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Data.DataSet
            ' Sends the same three values as the string form. Only the expected return type, and
            ' so how the reply is deserialized, differs.
            Dim results() As Object = Me.Invoke("Reports_GetRecipients_DataSet", New Object() {Username, Password, JobID})
            ' The DataSet is built from the schema and rows in the response, so its tables and
            ' columns follow what the service sends rather than a fixed shape here.
            Return CType(results(0),System.Data.DataSet)
        End Function

        Public Overloads Sub Reports_GetRecipients_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            ' Forwards with Nothing as the userState, so concurrent DataSet requests for different
            ' JobIDs cannot be matched to their jobs in the completion args.
            Me.Reports_GetRecipients_DataSetAsync(Username, Password, JobID, Nothing)
        End Sub

        Public Overloads Sub Reports_GetRecipients_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.Reports_GetRecipients_DataSetOperationCompleted Is Nothing) Then
                Me.Reports_GetRecipients_DataSetOperationCompleted = AddressOf Me.OnReports_GetRecipients_DataSetOperationCompleted
            End If
            ' Returns at once. The DataSet is built from the reply on completion and handed over
            ' inside the Results array.
            Me.InvokeAsync("Reports_GetRecipients_DataSet", New Object() {Username, Password, JobID}, Me.Reports_GetRecipients_DataSetOperationCompleted, userState)
        End Sub

        Private Sub OnReports_GetRecipients_DataSetOperationCompleted(ByVal arg As Object)
            ' The DataSet is dropped when no handler is attached at completion.
            If (Not (Me.Reports_GetRecipients_DataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetRecipients_DataSetCompleted(Me, New Reports_GetRecipients_DataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetRecipients_XML", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetRecipients_XML(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As System.Xml.XmlNode
            ' Sends the same three values as the other two recipient forms. Only the handling of
            ' the reply differs.
            Dim results() As Object = Me.Invoke("Reports_GetRecipients_XML", New Object() {Username, Password, JobID})
            ' Returns the XmlNode from the response body as is, with no typed mapping. Callers
            ' navigate it themselves.
            Return CType(results(0),System.Xml.XmlNode)
        End Function

        Public Overloads Sub Reports_GetRecipients_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            ' Nothing becomes the userState for this XML request.
            Me.Reports_GetRecipients_XMLAsync(Username, Password, JobID, Nothing)
        End Sub

        Public Overloads Sub Reports_GetRecipients_XMLAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.Reports_GetRecipients_XMLOperationCompleted Is Nothing) Then
                Me.Reports_GetRecipients_XMLOperationCompleted = AddressOf Me.OnReports_GetRecipients_XMLOperationCompleted
            End If
            ' Results(0) in the completion args holds the XmlNode as deserialized. Nothing here
            ' copies or detaches it.
            Me.InvokeAsync("Reports_GetRecipients_XML", New Object() {Username, Password, JobID}, Me.Reports_GetRecipients_XMLOperationCompleted, userState)
        End Sub

        Private Sub OnReports_GetRecipients_XMLOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the XML result is discarded.
            If (Not (Me.Reports_GetRecipients_XMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reports_GetRecipients_XMLCompleted(Me, New Reports_GetRecipients_XMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Wrapped style sends SortBy, SortOrder and WhichTime as three more child elements after
        ''' JobID, six in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/Reports_GetOpens_DataSet", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_GetOpens_DataSet(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String) As System.Data.DataSet
            ' SortBy, SortOrder and WhichTime are passed through as free strings. Nothing here
            ' checks them against allowed values, so an unexpected value reaches the service
            ' unchanged.
            Dim results() As Object = Me.Invoke("Reports_GetOpens_DataSet", New Object() {Username, Password, JobID, SortBy, SortOrder, WhichTime})
            ' Does no sorting or filtering of its own. Any row order in the DataSet comes from the
            ' reply, and a reply with no DataSet gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Returns before the opens report arrives. The DataSet reaches callers only through this
        ''' operation's completion event, with no per-call value to identify the request.
        ''' </summary>
        Public Overloads Sub Reports_GetOpens_DataSetAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal SortBy As String, ByVal SortOrder As String, ByVal WhichTime As String)
            ' Forwards with a Nothing userState, so a completion handler cannot tell this call
            ' apart from others, and it has no token of its own for CancelAsync.
            Me.Reports_GetOpens_DataSetAsync(Username, Password, JobID, SortBy, SortOrder, WhichTime, Nothing)
        End Sub

    End Class

End Namespace
