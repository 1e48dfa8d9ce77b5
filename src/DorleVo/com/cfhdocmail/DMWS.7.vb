' Exposes a remote SOAP service's operations as typed methods on a client that derives from
' SoapHttpClientProtocol. Each synchronous method packs its arguments into an object array, hands
' it to Invoke and casts the first returned element to the declared type. Every operation except
' the template listing also has two async overloads, which go through InvokeAsync to a private
' completion handler that raises a typed Completed event. The completion delegates are stored in
' per-operation fields on the first async call and reused after that. Option Strict Off allows
' implicit narrowing and late binding anywhere in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.cfhdocmail
    
    Partial Public Class DMWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute sets the SOAPAction header to its first argument and places the request
        ''' and response wrapper elements in the given namespace. Wrapped style puts one element
        ''' named after the operation in the body, with the parameters as child elements in
        ''' declaration order. Literal use writes no SOAP-encoding type attributes. The return is
        ''' marked base64Binary, so the serializer decodes the element text into bytes. Every four
        ''' base64 characters carry three bytes, so a 300,000-byte image travels as 400,000
        ''' characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetTemplateImage", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTemplateImage(ByVal Username As String, ByVal Password As String, ByVal TemplateGUID As System.Guid, ByVal PageNumber As Integer, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke looks up the operation's serialization metadata by this name string, so the
            ' string must match the name of the method that carries the attribute. Values are
            ' mapped to parameter elements by position, so the array order must follow the
            ' signature. The call blocks until the response arrives. A SOAP fault surfaces as a
            ' thrown SoapException, not as a return value.
            Dim results() As Object = Me.Invoke("GetTemplateImage", New Object() {Username, Password, TemplateGUID, PageNumber, FailureReturnFormat})
            ' Invoke returns the return value at index 0, followed by any ByRef values, and this
            ' method has none. Because of the base64Binary mapping the element is already a byte
            ' array, so CType only narrows the Object reference.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, which leaves the Completed handler with nothing to
        ''' tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub GetTemplateImageAsync(ByVal Username As String, ByVal Password As String, ByVal TemplateGUID As System.Guid, ByVal PageNumber As Integer, ByVal FailureReturnFormat As String)
            ' Forwards to the six-argument overload, where the real work happens.
            Me.GetTemplateImageAsync(Username, Password, TemplateGUID, PageNumber, FailureReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once while the SOAP exchange runs in the background. The outcome arrives only
        ''' through the GetTemplateImageCompleted event. userState is echoed back in the event args
        ''' and is the key that CancelAsync takes, so overlapping calls should each get their own
        ''' object.
        ''' </summary>
        Public Overloads Sub GetTemplateImageAsync(ByVal Username As String, ByVal Password As String, ByVal TemplateGUID As System.Guid, ByVal PageNumber As Integer, ByVal FailureReturnFormat As String, ByVal userState As Object)
            ' The callback delegate is built on the first async call and cached in this field, so
            ' later calls reuse it. Two threads racing here would both assign a delegate to the
            ' same method, so the outcome does not change.
            If (Me.GetTemplateImageOperationCompleted Is Nothing) Then
                Me.GetTemplateImageOperationCompleted = AddressOf Me.OnGetTemplateImageOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context. In a UI application the
            ' callback, and so the event, therefore runs on the thread that started the call. The
            ' argument array must match the synchronous call's order exactly.
            Me.InvokeAsync("GetTemplateImage", New Object() {Username, Password, TemplateGUID, PageNumber, FailureReturnFormat}, Me.GetTemplateImageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once per async call, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnGetTemplateImageOperationCompleted(ByVal arg As Object)
            ' GetTemplateImageCompletedEvent is the hidden backing delegate that VB creates for
            ' the GetTemplateImageCompleted event. If it is Nothing, no handler is attached, and
            ' the result or error is dropped without any notice.
            If (Not (Me.GetTemplateImageCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs as the callback state, so this
                ' cast matches what arrives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same array that the synchronous Invoke returns. Error holds the
                ' exception when the call failed, and Cancelled is True after CancelAsync. All
                ' four values move into the typed args, so handlers can reach the byte result
                ' alongside them.
                RaiseEvent GetTemplateImageCompleted(Me, New GetTemplateImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the longest parameter list in the class, with fifteen arguments. The serializer
        ''' writes each Boolean as true or false and MaxPriceExVAT as an xs:double, so a value such
        ''' as 12.5 goes out as the text 12.5. Nothing here checks that the price is positive or
        ''' that the strings are non-empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ProcessMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProcessMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CustomerApplication As String, ByVal Submit As Boolean, ByVal PartialProcess As Boolean, ByVal MaxPriceExVAT As Double, ByVal POReference As String, ByVal PaymentMethod As String, ByVal SkipPreviewImageGeneration As Boolean, ByVal EmailSuccessList As String, ByVal EmailErrorList As String, ByVal HttpPostOnSuccess As String, ByVal HttpPostOnError As String, ByVal ReturnFormat As String) As String
            ' Adjacent arguments of the same type can be swapped without a compile error. For
            ' example, exchanging EmailSuccessList and EmailErrorList here would send each list
            ' under the other's element, because position alone decides the mapping.
            Dim results() As Object = Me.Invoke("ProcessMailing", New Object() {Username, Password, MailingGUID, CustomerApplication, Submit, PartialProcess, MaxPriceExVAT, POReference, PaymentMethod, SkipPreviewImageGeneration, EmailSuccessList, EmailErrorList, HttpPostOnSuccess, HttpPostOnError, ReturnFormat})
            ' The string comes back unparsed, and callers interpret its text themselves.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same call without a user state, so completion cannot be matched to a particular request
        ''' by state.
        ''' </summary>
        Public Overloads Sub ProcessMailingAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CustomerApplication As String, ByVal Submit As Boolean, ByVal PartialProcess As Boolean, ByVal MaxPriceExVAT As Double, ByVal POReference As String, ByVal PaymentMethod As String, ByVal SkipPreviewImageGeneration As Boolean, ByVal EmailSuccessList As String, ByVal EmailErrorList As String, ByVal HttpPostOnSuccess As String, ByVal HttpPostOnError As String, ByVal ReturnFormat As String)
            Me.ProcessMailingAsync(Username, Password, MailingGUID, CustomerApplication, Submit, PartialProcess, MaxPriceExVAT, POReference, PaymentMethod, SkipPreviewImageGeneration, EmailSuccessList, EmailErrorList, HttpPostOnSuccess, HttpPostOnError, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as GetTemplateImageAsync, and its result arrives through
        ''' ProcessMailingCompleted.
        ''' </summary>
        Public Overloads Sub ProcessMailingAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CustomerApplication As String, ByVal Submit As Boolean, ByVal PartialProcess As Boolean, ByVal MaxPriceExVAT As Double, ByVal POReference As String, ByVal PaymentMethod As String, ByVal SkipPreviewImageGeneration As Boolean, ByVal EmailSuccessList As String, ByVal EmailErrorList As String, ByVal HttpPostOnSuccess As String, ByVal HttpPostOnError As String, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The delegate is created lazily once and cached for later ProcessMailing async calls.
            If (Me.ProcessMailingOperationCompleted Is Nothing) Then
                Me.ProcessMailingOperationCompleted = AddressOf Me.OnProcessMailingOperationCompleted
            End If
            ' This sixteen-slot call must list the same fifteen values, in the same order, as the
            ' synchronous ProcessMailing, followed by the callback and user state.
            Me.InvokeAsync("ProcessMailing", New Object() {Username, Password, MailingGUID, CustomerApplication, Submit, PartialProcess, MaxPriceExVAT, POReference, PaymentMethod, SkipPreviewImageGeneration, EmailSuccessList, EmailErrorList, HttpPostOnSuccess, HttpPostOnError, ReturnFormat}, Me.ProcessMailingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished ProcessMailing call from the base class, on the captured context.
        ''' </summary>
        Private Sub OnProcessMailingOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to ProcessMailingCompleted, the string result and any error are
            ' lost.
            If (Not (Me.ProcessMailingCompletedEvent) Is Nothing) Then
                ' Same cast as in the other handlers, since the callback state is always the base
                ' class's InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result sits at Results(0), inside the array passed through here.
                RaiseEvent ProcessMailingCompleted(Me, New ProcessMailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the mailing identifier as a System.Guid, which the serializer writes in its
        ''' hyphenated text form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailingDetails", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMailingDetails(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four arguments, with the credentials resent on every call. The client keeps no
            ' session between requests.
            Dim results() As Object = Me.Invoke("GetMailingDetails", New Object() {Username, Password, MailingGUID, ReturnFormat})
            ' Returns the response text as delivered, with no conversion.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without a user state, which forwards Nothing.
        ''' </summary>
        Public Overloads Sub GetMailingDetailsAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String)
            Me.GetMailingDetailsAsync(Username, Password, MailingGUID, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form whose outcome is reported through GetMailingDetailsCompleted.
        ''' </summary>
        Public Overloads Sub GetMailingDetailsAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The delegate is cached after the first async GetMailingDetails call.
            If (Me.GetMailingDetailsOperationCompleted Is Nothing) Then
                Me.GetMailingDetailsOperationCompleted = AddressOf Me.OnGetMailingDetailsOperationCompleted
            End If
            ' The argument order matches the synchronous GetMailingDetails.
            Me.InvokeAsync("GetMailingDetails", New Object() {Username, Password, MailingGUID, ReturnFormat}, Me.GetMailingDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetMailingDetails, invoked by the base class.
        ''' </summary>
        Private Sub OnGetMailingDetailsOperationCompleted(ByVal arg As Object)
            ' Events with no handlers are skipped, so the result is discarded.
            If (Not (Me.GetMailingDetailsCompletedEvent) Is Nothing) Then
                ' Cast of the base class's completion state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState in the operation-specific args
                ' type.
                RaiseEvent GetMailingDetailsCompleted(Me, New GetMailingDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same signature shape as GetMailingDetails, so the two are told apart only by the
        ''' name string and the SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetStatus", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatus(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' The name string "GetStatus" must stay in step with the method name for Invoke's
            ' metadata lookup to succeed.
            Dim results() As Object = Me.Invoke("GetStatus", New Object() {Username, Password, MailingGUID, ReturnFormat})
            ' The string result is returned as is.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub GetStatusAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String)
            Me.GetStatusAsync(Username, Password, MailingGUID, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async status request reports through GetStatusCompleted.
        ''' </summary>
        Public Overloads Sub GetStatusAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The completion delegate is built once and reused.
            If (Me.GetStatusOperationCompleted Is Nothing) Then
                Me.GetStatusOperationCompleted = AddressOf Me.OnGetStatusOperationCompleted
            End If
            ' The array contents must match the synchronous GetStatus in both count and order.
            Me.InvokeAsync("GetStatus", New Object() {Username, Password, MailingGUID, ReturnFormat}, Me.GetStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async GetStatus call ends, on the captured context.
        ''' </summary>
        Private Sub OnGetStatusOperationCompleted(ByVal arg As Object)
            ' Outcomes are dropped when no GetStatusCompleted handler is attached.
            If (Not (Me.GetStatusCompletedEvent) Is Nothing) Then
                ' Cast of the completion state supplied by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw result array and status fields to subscribers.
                RaiseEvent GetStatusCompleted(Me, New GetStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns binary data through the base64Binary mapping, as GetTemplateImage does, and it
        ''' is keyed by mailing rather than template.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetProofFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProofFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The order is Username, Password, MailingGUID, FailureReturnFormat, matching the
            ' parameter list.
            Dim results() As Object = Me.Invoke("GetProofFile", New Object() {Username, Password, MailingGUID, FailureReturnFormat})
            ' Index 0 holds the decoded bytes. The array is handed to the caller without being
            ' copied again here.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Overload without a user state for GetProofFile.
        ''' </summary>
        Public Overloads Sub GetProofFileAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String)
            Me.GetProofFileAsync(Username, Password, MailingGUID, FailureReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async proof file request completes through GetProofFileCompleted.
        ''' </summary>
        Public Overloads Sub GetProofFileAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String, ByVal userState As Object)
            ' Lazy creation of the shared completion delegate.
            If (Me.GetProofFileOperationCompleted Is Nothing) Then
                Me.GetProofFileOperationCompleted = AddressOf Me.OnGetProofFileOperationCompleted
            End If
            ' The same four values as the synchronous call, plus the callback and state.
            Me.InvokeAsync("GetProofFile", New Object() {Username, Password, MailingGUID, FailureReturnFormat}, Me.GetProofFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of an async GetProofFile call.
        ''' </summary>
        Private Sub OnGetProofFileOperationCompleted(ByVal arg As Object)
            ' No subscribers means the bytes and any error are discarded.
            If (Not (Me.GetProofFileCompletedEvent) Is Nothing) Then
                ' Cast of the state object passed by the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The byte array stays inside Results when it is handed to the typed args.
                RaiseEvent GetProofFileCompleted(Me, New GetProofFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' PageNumber is an Integer written as xs:int. No range check happens on this side, so zero
        ''' or negative values go out unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetProofImage", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProofImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PageNumber As Integer, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Five values, with PageNumber fourth, matching the signature.
            Dim results() As Object = Me.Invoke("GetProofImage", New Object() {Username, Password, MailingGUID, PageNumber, FailureReturnFormat})
            ' Returns the decoded image bytes from index 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the state.
        ''' </summary>
        Public Overloads Sub GetProofImageAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PageNumber As Integer, ByVal FailureReturnFormat As String)
            Me.GetProofImageAsync(Username, Password, MailingGUID, PageNumber, FailureReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async page image request, reported through GetProofImageCompleted.
        ''' </summary>
        Public Overloads Sub GetProofImageAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PageNumber As Integer, ByVal FailureReturnFormat As String, ByVal userState As Object)
            ' The delegate is cached on first use.
            If (Me.GetProofImageOperationCompleted Is Nothing) Then
                Me.GetProofImageOperationCompleted = AddressOf Me.OnGetProofImageOperationCompleted
            End If
            ' Keeps the synchronous argument order, with PageNumber fourth.
            Me.InvokeAsync("GetProofImage", New Object() {Username, Password, MailingGUID, PageNumber, FailureReturnFormat}, Me.GetProofImageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of the async GetProofImage call.
        ''' </summary>
        Private Sub OnGetProofImageOperationCompleted(ByVal arg As Object)
            ' The result is skipped when no handler is registered.
            If (Not (Me.GetProofImageCompletedEvent) Is Nothing) Then
                ' Cast of the base class's completion state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs the four completion values into the typed args.
                RaiseEvent GetProofImageCompleted(Me, New GetProofImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AccountType is a free-form string that is sent unchecked. Unlike most operations here,
        ''' it takes no mailing identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetBalance", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBalance(ByVal Username As String, ByVal Password As String, ByVal AccountType As String, ByVal ReturnFormat As String) As String
            ' The argument order is Username, Password, AccountType, ReturnFormat.
            Dim results() As Object = Me.Invoke("GetBalance", New Object() {Username, Password, AccountType, ReturnFormat})
            ' The balance comes back as text. Any numeric parsing is left to the caller.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without a user state.
        ''' </summary>
        Public Overloads Sub GetBalanceAsync(ByVal Username As String, ByVal Password As String, ByVal AccountType As String, ByVal ReturnFormat As String)
            Me.GetBalanceAsync(Username, Password, AccountType, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async balance request completes through GetBalanceCompleted.
        ''' </summary>
        Public Overloads Sub GetBalanceAsync(ByVal Username As String, ByVal Password As String, ByVal AccountType As String, ByVal ReturnFormat As String, ByVal userState As Object)
            ' Lazy, one-time creation of the delegate.
            If (Me.GetBalanceOperationCompleted Is Nothing) Then
                Me.GetBalanceOperationCompleted = AddressOf Me.OnGetBalanceOperationCompleted
            End If
            ' Mirrors the synchronous argument array.
            Me.InvokeAsync("GetBalance", New Object() {Username, Password, AccountType, ReturnFormat}, Me.GetBalanceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of the async GetBalance call.
        ''' </summary>
        Private Sub OnGetBalanceOperationCompleted(ByVal arg As Object)
            ' Results are dropped without subscribers.
            If (Not (Me.GetBalanceCompletedEvent) Is Nothing) Then
                ' Cast of the completion state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data to GetBalanceCompleted handlers.
                RaiseEvent GetBalanceCompleted(Me, New GetBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' OrderRef is a 64-bit Long sent as xs:long. A value such as 5,000,000,000, which exceeds
        ''' Integer's range, is still carried intact.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailingGUIDFromOrderRef", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMailingGUIDFromOrderRef(ByVal Username As String, ByVal Password As String, ByVal OrderRef As Long, ByVal ReturnFormat As String) As String
            ' OrderRef sits third, where the other operations put MailingGUID.
            Dim results() As Object = Me.Invoke("GetMailingGUIDFromOrderRef", New Object() {Username, Password, OrderRef, ReturnFormat})
            ' The identifier comes back as a string, not a Guid. A caller that needs a Guid for
            ' the other operations must convert it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub GetMailingGUIDFromOrderRefAsync(ByVal Username As String, ByVal Password As String, ByVal OrderRef As Long, ByVal ReturnFormat As String)
            Me.GetMailingGUIDFromOrderRefAsync(Username, Password, OrderRef, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async lookup reports through GetMailingGUIDFromOrderRefCompleted.
        ''' </summary>
        Public Overloads Sub GetMailingGUIDFromOrderRefAsync(ByVal Username As String, ByVal Password As String, ByVal OrderRef As Long, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The delegate is created once and kept.
            If (Me.GetMailingGUIDFromOrderRefOperationCompleted Is Nothing) Then
                Me.GetMailingGUIDFromOrderRefOperationCompleted = AddressOf Me.OnGetMailingGUIDFromOrderRefOperationCompleted
            End If
            ' Follows the synchronous argument order.
            Me.InvokeAsync("GetMailingGUIDFromOrderRef", New Object() {Username, Password, OrderRef, ReturnFormat}, Me.GetMailingGUIDFromOrderRefOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of the async order lookup.
        ''' </summary>
        Private Sub OnGetMailingGUIDFromOrderRefOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.GetMailingGUIDFromOrderRefCompletedEvent) Is Nothing) Then
                ' Cast of the state supplied by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data for subscribers.
                RaiseEvent GetMailingGUIDFromOrderRefCompleted(Me, New GetMailingGUIDFromOrderRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same four arguments as CancelMailingApproval, so the two differ on the wire
        ''' only by element name and SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/UserApproveMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserApproveMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' One blocking request, and any fault is thrown as a SoapException.
            Dim results() As Object = Me.Invoke("UserApproveMailing", New Object() {Username, Password, MailingGUID, ReturnFormat})
            ' Returns the response text unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without a user state.
        ''' </summary>
        Public Overloads Sub UserApproveMailingAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String)
            Me.UserApproveMailingAsync(Username, Password, MailingGUID, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form, completed through UserApproveMailingCompleted.
        ''' </summary>
        Public Overloads Sub UserApproveMailingAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The delegate is cached on the first async call.
            If (Me.UserApproveMailingOperationCompleted Is Nothing) Then
                Me.UserApproveMailingOperationCompleted = AddressOf Me.OnUserApproveMailingOperationCompleted
            End If
            ' Matches the synchronous argument order.
            Me.InvokeAsync("UserApproveMailing", New Object() {Username, Password, MailingGUID, ReturnFormat}, Me.UserApproveMailingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of the async approval call.
        ''' </summary>
        Private Sub OnUserApproveMailingOperationCompleted(ByVal arg As Object)
            ' The outcome is dropped when no handler is present.
            If (Not (Me.UserApproveMailingCompletedEvent) Is Nothing) Then
                ' Cast of the completion state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data to subscribers.
                RaiseEvent UserApproveMailingCompleted(Me, New UserApproveMailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Its arguments mirror UserApproveMailing's, so passing the same MailingGUID targets the
        ''' same mailing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CancelMailingApproval", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelMailingApproval(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' The "CancelMailingApproval" string must match this method's name for Invoke's
            ' metadata lookup to succeed.
            Dim results() As Object = Me.Invoke("CancelMailingApproval", New Object() {Username, Password, MailingGUID, ReturnFormat})
            ' Returns the response text.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the state.
        ''' </summary>
        Public Overloads Sub CancelMailingApprovalAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String)
            Me.CancelMailingApprovalAsync(Username, Password, MailingGUID, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form, reported through CancelMailingApprovalCompleted. This is distinct from the
        ''' base class's CancelAsync, which only aborts a pending request.
        ''' </summary>
        Public Overloads Sub CancelMailingApprovalAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal userState As Object)
            ' Lazy creation of the delegate.
            If (Me.CancelMailingApprovalOperationCompleted Is Nothing) Then
                Me.CancelMailingApprovalOperationCompleted = AddressOf Me.OnCancelMailingApprovalOperationCompleted
            End If
            ' Follows the synchronous argument order.
            Me.InvokeAsync("CancelMailingApproval", New Object() {Username, Password, MailingGUID, ReturnFormat}, Me.CancelMailingApprovalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of the async cancel-approval call.
        ''' </summary>
        Private Sub OnCancelMailingApprovalOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.CancelMailingApprovalCompletedEvent) Is Nothing) Then
                ' Cast of the completion state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data for handlers.
                RaiseEvent CancelMailingApprovalCompleted(Me, New CancelMailingApprovalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SubmittedFrom and SubmittedTo are serialized as xs:dateTime, and their Kind decides the
        ''' offset that is written. Unspecified values go out with no offset, while Local values
        ''' carry the machine's offset, so the same clock time can be read differently. PageSize and
        ''' PageNumber select one page of results.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailings", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListMailings(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SubmittedFrom As Date, ByVal SubmittedTo As Date, ByVal SearchText As String, ByVal OutstandingOnly As Boolean, ByVal AllUsers As Boolean, ByVal CanContentApproveOnly As Boolean, ByVal CanBudgetApproveOnly As Boolean, ByVal CustomerApplication As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Seventeen positional values. The Boolean filters sit next to each other, so swapping
            ' any two still compiles but changes the query that is sent.
            Dim results() As Object = Me.Invoke("ListMailings", New Object() {Username, Password, ProductType, SubmittedFrom, SubmittedTo, SearchText, OutstandingOnly, AllUsers, CanContentApproveOnly, CanBudgetApproveOnly, CustomerApplication, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            ' Returns the list text, whose shape is chosen by the ListFormat argument passed in.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all seventeen arguments plus Nothing as the state.
        ''' </summary>
        Public Overloads Sub ListMailingsAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SubmittedFrom As Date, ByVal SubmittedTo As Date, ByVal SearchText As String, ByVal OutstandingOnly As Boolean, ByVal AllUsers As Boolean, ByVal CanContentApproveOnly As Boolean, ByVal CanBudgetApproveOnly As Boolean, ByVal CustomerApplication As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String)
            Me.ListMailingsAsync(Username, Password, ProductType, SubmittedFrom, SubmittedTo, SearchText, OutstandingOnly, AllUsers, CanContentApproveOnly, CanBudgetApproveOnly, CustomerApplication, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async listing, completed through ListMailingsCompleted.
        ''' </summary>
        Public Overloads Sub ListMailingsAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SubmittedFrom As Date, ByVal SubmittedTo As Date, ByVal SearchText As String, ByVal OutstandingOnly As Boolean, ByVal AllUsers As Boolean, ByVal CanContentApproveOnly As Boolean, ByVal CanBudgetApproveOnly As Boolean, ByVal CustomerApplication As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal userState As Object)
            ' The delegate is cached on the first async listing.
            If (Me.ListMailingsOperationCompleted Is Nothing) Then
                Me.ListMailingsOperationCompleted = AddressOf Me.OnListMailingsOperationCompleted
            End If
            ' Must repeat the synchronous order exactly before the callback and state.
            Me.InvokeAsync("ListMailings", New Object() {Username, Password, ProductType, SubmittedFrom, SubmittedTo, SearchText, OutstandingOnly, AllUsers, CanContentApproveOnly, CanBudgetApproveOnly, CustomerApplication, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, Me.ListMailingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of the async listing call.
        ''' </summary>
        Private Sub OnListMailingsOperationCompleted(ByVal arg As Object)
            ' The result is dropped when nothing is subscribed.
            If (Not (Me.ListMailingsCompletedEvent) Is Nothing) Then
                ' Cast of the completion state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the listing result to subscribers.
                RaiseEvent ListMailingsCompleted(Me, New ListMailingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shares ListMailings' filter arguments and PageSize in the same order, but has no
        ''' PageNumber, sort or ListFormat. Passing identical filter and PageSize values to both
        ''' keeps the page count and the pages in step.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailingsPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListMailingsPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SubmittedFrom As Date, ByVal SubmittedTo As Date, ByVal SearchText As String, ByVal OutstandingOnly As Boolean, ByVal AllUsers As Boolean, ByVal CanContentApproveOnly As Boolean, ByVal CanBudgetApproveOnly As Boolean, ByVal CustomerApplication As String, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' Thirteen values, ending with PageSize and ReturnFormat.
            Dim results() As Object = Me.Invoke("ListMailingsPageCount", New Object() {Username, Password, ProductType, SubmittedFrom, SubmittedTo, SearchText, OutstandingOnly, AllUsers, CanContentApproveOnly, CanBudgetApproveOnly, CustomerApplication, PageSize, ReturnFormat})
            ' The count comes back as a string, and the caller must parse it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the state.
        ''' </summary>
        Public Overloads Sub ListMailingsPageCountAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SubmittedFrom As Date, ByVal SubmittedTo As Date, ByVal SearchText As String, ByVal OutstandingOnly As Boolean, ByVal AllUsers As Boolean, ByVal CanContentApproveOnly As Boolean, ByVal CanBudgetApproveOnly As Boolean, ByVal CustomerApplication As String, ByVal PageSize As Integer, ByVal ReturnFormat As String)
            Me.ListMailingsPageCountAsync(Username, Password, ProductType, SubmittedFrom, SubmittedTo, SearchText, OutstandingOnly, AllUsers, CanContentApproveOnly, CanBudgetApproveOnly, CustomerApplication, PageSize, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form, reported through ListMailingsPageCountCompleted.
        ''' </summary>
        Public Overloads Sub ListMailingsPageCountAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SubmittedFrom As Date, ByVal SubmittedTo As Date, ByVal SearchText As String, ByVal OutstandingOnly As Boolean, ByVal AllUsers As Boolean, ByVal CanContentApproveOnly As Boolean, ByVal CanBudgetApproveOnly As Boolean, ByVal CustomerApplication As String, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal userState As Object)
            ' Lazy creation of the delegate.
            If (Me.ListMailingsPageCountOperationCompleted Is Nothing) Then
                Me.ListMailingsPageCountOperationCompleted = AddressOf Me.OnListMailingsPageCountOperationCompleted
            End If
            ' Keeps the synchronous thirteen-value order.
            Me.InvokeAsync("ListMailingsPageCount", New Object() {Username, Password, ProductType, SubmittedFrom, SubmittedTo, SearchText, OutstandingOnly, AllUsers, CanContentApproveOnly, CanBudgetApproveOnly, CustomerApplication, PageSize, ReturnFormat}, Me.ListMailingsPageCountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of the async page-count call.
        ''' </summary>
        Private Sub OnListMailingsPageCountOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.ListMailingsPageCountCompletedEvent) Is Nothing) Then
                ' Cast of the completion state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data for subscribers.
                RaiseEvent ListMailingsPageCountCompleted(Me, New ListMailingsPageCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Paged like ListMailings with PageSize, PageNumber, SortColumn and SortDescending. It
        ''' filters with AddressedDocumentsOnly and Inserts instead of dates.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryTemplates", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListLibraryTemplates(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal AddressedDocumentsOnly As Boolean, ByVal SearchText As String, ByVal Inserts As Boolean, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Twelve values in signature order. Inserts sits between SearchText and PageSize, so
            ' reordering these would misplace the Boolean.
            Dim results() As Object = Me.Invoke("ListLibraryTemplates", New Object() {Username, Password, ProductType, AddressedDocumentsOnly, SearchText, Inserts, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            ' Returns the template list text in the requested ListFormat, unparsed.
            Return CType(results(0),String)
        End Function
    End Class
    
End Namespace
