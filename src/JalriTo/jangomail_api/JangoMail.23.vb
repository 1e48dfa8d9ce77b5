' Extends the SOAP client proxy with the group-member, mass-email and mass-email report
' operations, and declares typed completion-argument classes for other operations. Each operation
' here can be called three ways: a blocking call through Invoke, a Begin/End pair built on
' IAsyncResult, and event-based Async overloads whose reply goes through a private
' On...OperationCompleted handler into a public Completed event. Every way names the server method
' by the same string and passes its arguments as an object array in parameter order. The reply is
' read from the first element of the returned array. The event-argument classes keep that array
' and expose its first element as a typed Result, after first rethrowing any error or
' cancellation.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jangomail_api

    Partial Public Class JangoMail
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Event-based entry point for AddGroupMember. It returns at once; the reply arrives later
        ''' through the AddGroupMemberCompleted event. FieldNames and FieldValues are sent as two
        ''' separate arrays, exactly as given, and nothing here checks how they line up. A
        ''' non-Nothing userState identifies this call to CancelAsync, and the base class rejects a
        ''' userState that is already in use by a pending call.
        ''' </summary>
        Public Overloads Sub AddGroupMemberAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal FieldNames() As String, ByVal FieldValues() As String, ByVal userState As Object)
            ' The completion delegate is created on the first call and kept in the field, so later
            ' calls reuse one SendOrPostCallback instead of allocating a new one each time.
            If (Me.AddGroupMemberOperationCompleted Is Nothing) Then
                Me.AddGroupMemberOperationCompleted = AddressOf Me.OnAddGroupMemberOperationCompleted
            End If

            ' InvokeAsync looks up the method metadata by this string name, serializes the array
            ' in this order, and later posts the completion delegate. The base class posts it
            ' through the asynchronous operation it records at this call, so handlers normally run
            ' on the caller's synchronization context.
            Me.InvokeAsync("AddGroupMember", New Object() {Username, Password, GroupName, EmailAddress, FieldNames, FieldValues}, Me.AddGroupMemberOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Receives the boxed completion data from the base class and turns it into the typed event
        ''' arguments that AddGroupMemberCompleted subscribers expect.
        ''' </summary>
        Private Sub OnAddGroupMemberOperationCompleted(ByVal arg As Object)
            ' The implicit backing field of the event is Nothing when no handler is attached. In
            ' that case the reply, including any error, is dropped without being surfaced.
            If (Not (Me.AddGroupMemberCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here, so this narrowing
                ' cast keeps the results array, error, cancel flag and userState together.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)

                ' The results array is handed over unopened. Reading Result on the new arguments
                ' is what rethrows a stored error or a cancellation, so a handler that never
                ' touches Result sees no exception.
                RaiseEvent AddGroupMemberCompleted(Me, New AddGroupMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If

        End Sub

        ''' <summary>
        ''' Marks DeleteGroupMember as a document/literal operation. The SOAP action and the request
        ''' and response namespaces given here decide how the body is built. Because the style is
        ''' Wrapped, the four parameters go out as child elements of one element named after the
        ''' method, so renaming a parameter changes the XML sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteGroupMember", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function DeleteGroupMember(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String) As String
            ' Blocks until the server replies. Invoke finds this method by the name string and
            ' reads the attribute above, so the string must match this method's name exactly. A
            ' SOAP fault from the server surfaces here as an exception instead of a returned
            ' value.
            Dim results() As Object = Me.Invoke("DeleteGroupMember", New Object() {Username, Password, GroupName, EmailAddress})
            ' The return value of a wrapped reply is the first element of the results array. The
            ' cast to String fails with an exception if the reply holds a different type.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Starts the same request without blocking and returns the IAsyncResult that must later be
        ''' passed to EndDeleteGroupMember. The callback, when given, runs when the reply arrives,
        ''' and asyncState is passed through to it unchanged.
        ''' </summary>
        Public Function BeginDeleteGroupMember(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteGroupMember", New Object() {Username, Password, GroupName, EmailAddress}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits for the request begun by BeginDeleteGroupMember if it is still running. Any
        ''' transport error or SOAP fault from that request is thrown here, not in Begin.
        ''' </summary>
        Public Function EndDeleteGroupMember(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Calls made this way cannot be
        ''' told apart by CancelAsync, but several of them may be pending at once.
        ''' </summary>
        Public Overloads Sub DeleteGroupMemberAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String)
            Me.DeleteGroupMemberAsync(Username, Password, GroupName, EmailAddress, Nothing)
        End Sub

        ''' <summary>
        ''' Same lazy delegate setup and dispatch as AddGroupMemberAsync. It sends four arguments,
        ''' and completion goes to OnDeleteGroupMemberOperationCompleted.
        ''' </summary>
        Public Overloads Sub DeleteGroupMemberAsync(ByVal Username As String, ByVal Password As String, ByVal GroupName As String, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.DeleteGroupMemberOperationCompleted Is Nothing) Then
                Me.DeleteGroupMemberOperationCompleted = AddressOf Me.OnDeleteGroupMemberOperationCompleted
            End If

            Me.InvokeAsync("DeleteGroupMember", New Object() {Username, Password, GroupName, EmailAddress}, Me.DeleteGroupMemberOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises DeleteGroupMemberCompleted only when a handler exists. The string reply stays
        ''' inside the event arguments until Result is read.
        ''' </summary>
        Private Sub OnDeleteGroupMemberOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteGroupMemberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)

                RaiseEvent DeleteGroupMemberCompleted(Me, New DeleteGroupMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If

        End Sub

        ''' <summary>
        ''' SendMassEmail carries twelve string parameters. With the Wrapped style each one becomes
        ''' its own element in the request, in the order of the signature below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SendMassEmail", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function SendMassEmail(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Subject As String, ByVal MessagePlain As String, ByVal MessageHTML As String, ByVal Options As String) As String
            ' All twelve values are placed in the array in signature order. The serializer matches
            ' the array to the parameters by position, so inserting or swapping a parameter
            ' without changing this array in the same way sends values under the wrong element
            ' names.
            Dim results() As Object = Me.Invoke("SendMassEmail", New Object() {Username, Password, FromEmail, FromName, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Subject, MessagePlain, MessageHTML, Options})
            ' The service's answer is returned as one string. This proxy does not parse it, so
            ' callers decide how to interpret it.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Begin form of SendMassEmail. Its argument array must stay identical in content and order
        ''' to the array in the blocking call, because both are serialized against the same method
        ''' metadata.
        ''' </summary>
        Public Function BeginSendMassEmail(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Subject As String, ByVal MessagePlain As String, ByVal MessageHTML As String, ByVal Options As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SendMassEmail", New Object() {Username, Password, FromEmail, FromName, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Subject, MessagePlain, MessageHTML, Options}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes a BeginSendMassEmail call and rethrows any failure it had. The IAsyncResult
        ''' must come from BeginSendMassEmail on this same instance.
        ''' </summary>
        Public Function EndSendMassEmail(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards to the userState overload with Nothing, keeping all twelve message fields in
        ''' the same order.
        ''' </summary>
        Public Overloads Sub SendMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Subject As String, ByVal MessagePlain As String, ByVal MessageHTML As String, ByVal Options As String)
            Me.SendMassEmailAsync(Username, Password, FromEmail, FromName, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Subject, MessagePlain, MessageHTML, Options, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based SendMassEmail. The first call creates the completion delegate and stores it
        ''' in the field. Every call then dispatches the same twelve-element array that the blocking
        ''' and Begin forms send.
        ''' </summary>
        Public Overloads Sub SendMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Subject As String, ByVal MessagePlain As String, ByVal MessageHTML As String, ByVal Options As String, ByVal userState As Object)
            If (Me.SendMassEmailOperationCompleted Is Nothing) Then
                Me.SendMassEmailOperationCompleted = AddressOf Me.OnSendMassEmailOperationCompleted
            End If

            Me.InvokeAsync("SendMassEmail", New Object() {Username, Password, FromEmail, FromName, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Subject, MessagePlain, MessageHTML, Options}, Me.SendMassEmailOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion path for SendMassEmailAsync. It does nothing when SendMassEmailCompleted has
        ''' no subscribers.
        ''' </summary>
        Private Sub OnSendMassEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendMassEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)

                RaiseEvent SendMassEmailCompleted(Me, New SendMassEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If

        End Sub

        ''' <summary>
        ''' SendMassEmailPrevious takes an Integer JobID where the other send operations take
        ''' message content. Literal encoding writes that value as an XML integer element, not as a
        ''' string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SendMassEmailPrevious", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function SendMassEmailPrevious(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String) As String
            ' JobID is boxed into the argument array as an Integer. The array is typed Object, so
            ' a mismatch with the declared parameter type would show only when serialized.
            Dim results() As Object = Me.Invoke("SendMassEmailPrevious", New Object() {Username, Password, JobID, ToGroups, ToGroupFilter, ToOther, ToWebDatabase})
            ' A single string is read back, just as in the other send operations.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Begin form of SendMassEmailPrevious with the same seven-element argument array.
        ''' </summary>
        Public Function BeginSendMassEmailPrevious(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SendMassEmailPrevious", New Object() {Username, Password, JobID, ToGroups, ToGroupFilter, ToOther, ToWebDatabase}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends a BeginSendMassEmailPrevious call. Errors raised while the request ran are thrown
        ''' here.
        ''' </summary>
        Public Function EndSendMassEmailPrevious(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub SendMassEmailPreviousAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String)
            Me.SendMassEmailPreviousAsync(Username, Password, JobID, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Nothing)
        End Sub

        ''' <summary>
        ''' Sends the seven arguments through InvokeAsync. The completion delegate is created only
        ''' on the first call and reused afterwards.
        ''' </summary>
        Public Overloads Sub SendMassEmailPreviousAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal userState As Object)
            If (Me.SendMassEmailPreviousOperationCompleted Is Nothing) Then
                Me.SendMassEmailPreviousOperationCompleted = AddressOf Me.OnSendMassEmailPreviousOperationCompleted
            End If

            Me.InvokeAsync("SendMassEmailPrevious", New Object() {Username, Password, JobID, ToGroups, ToGroupFilter, ToOther, ToWebDatabase}, Me.SendMassEmailPreviousOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Wraps the finished call in SendMassEmailPreviousCompletedEventArgs before raising the
        ''' event.
        ''' </summary>
        Private Sub OnSendMassEmailPreviousOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendMassEmailPreviousCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)

                RaiseEvent SendMassEmailPreviousCompleted(Me, New SendMassEmailPreviousCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If

        End Sub

        ''' <summary>
        ''' SendMassEmailPrevious2 has the parameters of SendMassEmailPrevious plus a trailing
        ''' Options string. It is a separate server method with its own SOAP action, not an overload
        ''' of the other one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SendMassEmailPrevious2", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function SendMassEmailPrevious2(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Options As String) As String
            ' Options goes last in the array, matching its place in the signature, which makes
            ' eight elements in all.
            Dim results() As Object = Me.Invoke("SendMassEmailPrevious2", New Object() {Username, Password, JobID, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Options})
            ' The reply is cast to String. A reply of another type makes this line throw.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Begin form. The same eight values are sent in the same order as the blocking call.
        ''' </summary>
        Public Function BeginSendMassEmailPrevious2(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Options As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SendMassEmailPrevious2", New Object() {Username, Password, JobID, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Options}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the call begun by BeginSendMassEmailPrevious2 and returns its string reply.
        ''' </summary>
        Public Function EndSendMassEmailPrevious2(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub SendMassEmailPrevious2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Options As String)
            Me.SendMassEmailPrevious2Async(Username, Password, JobID, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Options, Nothing)
        End Sub

        ''' <summary>
        ''' Has its own completion field and handler, so completions of SendMassEmailPrevious and
        ''' SendMassEmailPrevious2 are never mixed up.
        ''' </summary>
        Public Overloads Sub SendMassEmailPrevious2Async(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Options As String, ByVal userState As Object)
            If (Me.SendMassEmailPrevious2OperationCompleted Is Nothing) Then
                Me.SendMassEmailPrevious2OperationCompleted = AddressOf Me.OnSendMassEmailPrevious2OperationCompleted
            End If

            Me.InvokeAsync("SendMassEmailPrevious2", New Object() {Username, Password, JobID, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Options}, Me.SendMassEmailPrevious2OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises SendMassEmailPrevious2Completed only if a handler is attached. Otherwise the
        ''' result is discarded.
        ''' </summary>
        Private Sub OnSendMassEmailPrevious2OperationCompleted(ByVal arg As Object)
            If (Not (Me.SendMassEmailPrevious2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)

                RaiseEvent SendMassEmailPrevious2Completed(Me, New SendMassEmailPrevious2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If

        End Sub

        ''' <summary>
        ''' SendMassEmailRaw replaces the plain-text and HTML bodies of SendMassEmail with
        ''' RawMessage and Boundary. The rest of the parameter list keeps the same positions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/SendMassEmailRaw", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function SendMassEmailRaw(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Subject As String, ByVal RawMessage As String, ByVal Boundary As String, ByVal Options As String) As String
            ' RawMessage and Boundary sit at indexes 9 and 10, where SendMassEmail puts
            ' MessagePlain and MessageHTML. Code that builds both calls must not reuse the same
            ' array layout by mistake.
            Dim results() As Object = Me.Invoke("SendMassEmailRaw", New Object() {Username, Password, FromEmail, FromName, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Subject, RawMessage, Boundary, Options})
            ' The string reply is returned as received.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Begin form with the same twelve-element array as the blocking SendMassEmailRaw.
        ''' </summary>
        Public Function BeginSendMassEmailRaw(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Subject As String, ByVal RawMessage As String, ByVal Boundary As String, ByVal Options As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SendMassEmailRaw", New Object() {Username, Password, FromEmail, FromName, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Subject, RawMessage, Boundary, Options}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Blocks until the raw send started by BeginSendMassEmailRaw completes, then returns its
        ''' string or throws its failure.
        ''' </summary>
        Public Function EndSendMassEmailRaw(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards all twelve values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub SendMassEmailRawAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Subject As String, ByVal RawMessage As String, ByVal Boundary As String, ByVal Options As String)
            Me.SendMassEmailRawAsync(Username, Password, FromEmail, FromName, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Subject, RawMessage, Boundary, Options, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based form. The delegate is cached in the field on first use, and the reply is
        ''' delivered through OnSendMassEmailRawOperationCompleted.
        ''' </summary>
        Public Overloads Sub SendMassEmailRawAsync(ByVal Username As String, ByVal Password As String, ByVal FromEmail As String, ByVal FromName As String, ByVal ToGroups As String, ByVal ToGroupFilter As String, ByVal ToOther As String, ByVal ToWebDatabase As String, ByVal Subject As String, ByVal RawMessage As String, ByVal Boundary As String, ByVal Options As String, ByVal userState As Object)
            If (Me.SendMassEmailRawOperationCompleted Is Nothing) Then
                Me.SendMassEmailRawOperationCompleted = AddressOf Me.OnSendMassEmailRawOperationCompleted
            End If

            Me.InvokeAsync("SendMassEmailRaw", New Object() {Username, Password, FromEmail, FromName, ToGroups, ToGroupFilter, ToOther, ToWebDatabase, Subject, RawMessage, Boundary, Options}, Me.SendMassEmailRawOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Builds SendMassEmailRawCompletedEventArgs from the base-class completion data and raises
        ''' the event when anyone is listening.
        ''' </summary>
        Private Sub OnSendMassEmailRawOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendMassEmailRawCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)

                RaiseEvent SendMassEmailRawCompleted(Me, New SendMassEmailRawCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If

        End Sub

        ''' <summary>
        ''' DeleteMassEmail sends only the credentials and the Integer JobID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/DeleteMassEmail", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function DeleteMassEmail(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As String
            ' The array has three elements: two strings and an Integer.
            Dim results() As Object = Me.Invoke("DeleteMassEmail", New Object() {Username, Password, JobID})
            ' The reply to a delete is a string, as with the other write operations.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Begin form of DeleteMassEmail.
        ''' </summary>
        Public Function BeginDeleteMassEmail(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteMassEmail", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends the delete and returns its string reply.
        ''' </summary>
        Public Function EndDeleteMassEmail(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub DeleteMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.DeleteMassEmailAsync(Username, Password, JobID, Nothing)
        End Sub

        ''' <summary>
        ''' Lazily sets up OnDeleteMassEmailOperationCompleted and dispatches the three arguments.
        ''' </summary>
        Public Overloads Sub DeleteMassEmailAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.DeleteMassEmailOperationCompleted Is Nothing) Then
                Me.DeleteMassEmailOperationCompleted = AddressOf Me.OnDeleteMassEmailOperationCompleted
            End If

            Me.InvokeAsync("DeleteMassEmail", New Object() {Username, Password, JobID}, Me.DeleteMassEmailOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises DeleteMassEmailCompleted with typed arguments when a handler is attached.
        ''' </summary>
        Private Sub OnDeleteMassEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteMassEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)

                RaiseEvent DeleteMassEmailCompleted(Me, New DeleteMassEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If

        End Sub

        ''' <summary>
        ''' GetMassEmailReport is the only operation in this class that returns an array. The
        ''' response element is deserialized into Integer().
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.jangomail.com/GetMassEmailReport", RequestNamespace:="http://api.jangomail.com/", ResponseNamespace:="http://api.jangomail.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function GetMassEmailReport(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer) As Integer()
            ' The request has the same three-element shape as DeleteMassEmail. Only the method
            ' name, and so the SOAP action, differ.
            Dim results() As Object = Me.Invoke("GetMassEmailReport", New Object() {Username, Password, JobID})
            ' The first result element already holds the deserialized Integer array. The cast only
            ' changes its static type and does not copy the array.
            Return CType(results(0), Integer())
        End Function

        ''' <summary>
        ''' Begin form of GetMassEmailReport.
        ''' </summary>
        Public Function BeginGetMassEmailReport(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMassEmailReport", New Object() {Username, Password, JobID}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends the report request and returns the same Integer array that the blocking call would.
        ''' </summary>
        Public Function EndGetMassEmailReport(ByVal asyncResult As System.IAsyncResult) As Integer()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Integer())
        End Function

        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetMassEmailReportAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer)
            Me.GetMassEmailReportAsync(Username, Password, JobID, Nothing)
        End Sub

        ''' <summary>
        ''' Caches the completion delegate on first use, then dispatches the report request.
        ''' </summary>
        Public Overloads Sub GetMassEmailReportAsync(ByVal Username As String, ByVal Password As String, ByVal JobID As Integer, ByVal userState As Object)
            If (Me.GetMassEmailReportOperationCompleted Is Nothing) Then
                Me.GetMassEmailReportOperationCompleted = AddressOf Me.OnGetMassEmailReportOperationCompleted
            End If

            Me.InvokeAsync("GetMassEmailReport", New Object() {Username, Password, JobID}, Me.GetMassEmailReportOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Wraps the completed report call in GetMassEmailReportCompletedEventArgs, whose Result
        ''' exposes the Integer array.
        ''' </summary>
        Private Sub OnGetMassEmailReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMassEmailReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)

                RaiseEvent GetMassEmailReportCompleted(Me, New GetMassEmailReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If

        End Sub

        ''' <summary>
        ''' Shadows the base method with an identical public one that forwards userState. The base
        ''' cancels the pending InvokeAsync call registered under that state, and its Completed
        ''' event then reports Cancelled. A call started with a Nothing userState cannot be picked
        ''' out this way.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        ''' <summary>
        ''' Returns True only for a URL whose host is localhost, compared without regard to case,
        ''' and whose port is 1024 or higher. For example, host localhost on port 8080 gives True,
        ''' while host localhost on the default HTTP port 80 gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing or empty reference returns False before any parsing.
            If ((url Is Nothing) _
                        OrElse (url Is String.Empty)) Then
                Return False
            End If

            ' Constructing the Uri throws if the string is not an absolute URI, so malformed input
            ' raises an exception here instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold. A remote host on a high port, or localhost on a port
            ' below 1024, falls through to False.
            If ((wsUri.Port >= 1024) _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return True
            End If

            Return False
        End Function
    End Class

    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode. The constructor is Friend, so only code in
    ''' this assembly, such as a proxy completion handler, can create one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class GetTransactionalIDsFromRelayIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The raw results array taken from InvokeCompletedEventArgs. Only element 0 is read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Stores the error, cancel flag and userState in the base class, and keeps the results
        ''' array for Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result is the point where a stored failure surfaces.
        ''' </summary>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws a TargetInvocationException wrapping the stored Error if the call failed,
                ' or an InvalidOperationException if it was cancelled. In either case the cast
                ' below is never reached.
                Me.RaiseExceptionIfNecessary()
                ' On success, element 0 holds the deserialized XmlNode. The CType only changes its
                ' static type.
                Return CType(Me.results(0), System.Xml.XmlNode)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for a string-returning operation. They follow the same store-then-check
    ''' pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class GetViewAsWebPageURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Results array as received from the proxy. Only its first element is exposed.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Checks for error or cancellation before returning the string. Reading it on a failed
        ''' call throws instead of returning Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' String-result completion arguments. Error and cancel handling are inherited from
    ''' AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class GetSpamScoreCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The first array element is cast to String only after RaiseExceptionIfNecessary has
        ''' passed.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments carrying a single string reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class UploadAttachmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Throws for a failed or cancelled call, and otherwise returns element 0 as a String.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments carrying a single string reply, built the same way as the classes
    ''' above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class UploadAssetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Throws first if the call failed or was cancelled, then returns the string reply.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' String-result variant of a statistics operation. It sits beside a DataSet variant and an
    ''' XmlNode variant that differ only in the type of Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class Reports_Transactional_GetSingleEmailStats_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns element 0 as a String once no error or cancellation is recorded.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' DataSet-result completion arguments. The DataSet has already been deserialized by the time
    ''' this object is built.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class Reports_Transactional_GetSingleEmailStats_DatasetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the DataSet reference held in the array, after the usual error and cancel check.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary()
                ' The cast fails if element 0 is not a DataSet. The check above runs first, so a
                ' failed call throws its own error instead of this one.
                Return CType(Me.results(0), System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' XmlNode-result variant of the same statistics operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class Reports_Transactional_GetSingleEmailStats_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Checks for error or cancellation, then returns element 0 as an XmlNode.
        ''' </summary>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), System.Xml.XmlNode)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' DataSet-result completion arguments for an opens report.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class Reports_Transactional_GetOpens_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The DataSet is returned only when the call neither failed nor was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' XmlNode-result completion arguments for an opens report.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class Reports_Transactional_GetOpens_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' After the error and cancel check, returns the first result element cast to XmlNode.
        ''' </summary>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), System.Xml.XmlNode)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' String-result completion arguments for an opens report. The same operation also has DataSet
    ''' and XmlNode forms.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class Reports_Transactional_GetOpens_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result on a failed or cancelled call throws. Otherwise it returns element 0 as a
        ''' String.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

End Namespace
