' A partial class that acts as a SOAP client and turns each remote mailing operation into ordinary
' .NET calls, with one synchronous and one asynchronous form per operation. The synchronous
' function packs its arguments into an object array in signature order, passes the operation name
' to the inherited Invoke and casts the first returned value to String. The asynchronous pair
' caches a completion delegate in a per-operation field on first use and hands the same array to
' InvokeAsync. The base class later calls that delegate, which turns the raw result into a typed
' event for whoever subscribed.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.cfhdocmail
    
    Partial Public Class DMWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback passed to InvokeAsync for the AddMailingListFile operation. The base
        ''' class calls it when the request finishes, whether it succeeded, failed or was cancelled,
        ''' and passes the outcome as a single Object argument.
        ''' </summary>
        Private Sub OnAddMailingListFileOperationCompleted(ByVal arg As Object)
            ' AddMailingListFileCompletedEvent is the backing delegate field that Visual Basic
            ' creates for the AddMailingListFileCompleted event. It is Nothing while nobody has
            ' subscribed, and in that case the result, including any error, is dropped without any
            ' sign.
            If (Not (Me.AddMailingListFileCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes an InvokeCompletedEventArgs to this callback, so the
                ' cast holds for any call made through this class. If the method were wired to
                ' some other source, a mismatched argument would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the
                ' operation-specific event arguments. When Error is set, subscribers must check it
                ' before reading the result, because no reply value came back.
                RaiseEvent AddMailingListFileCompleted(Me, New AddMailingListFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListString", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListString(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' Invoke finds the SOAP metadata by the name "AddMailingListString", which must match
            ' the attributed method in this class, then sends the values in array order as child
            ' elements of the wrapped request. Eleven values go in the same order as the
            ' signature. If the name string and the method name drift apart, every call fails, and
            ' an array out of step with the signature puts values under the wrong elements.
            Dim results() As Object = Me.Invoke("AddMailingListString", New Object() {Username, Password, MailingGUID, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            ' Index 0 holds the operation's return value. It is a String here, or Nothing if the
            ' reply carried no value. A SOAP fault or transport failure never reaches this line,
            ' because Invoke has already thrown a SoapException or WebException.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Completions of calls started this
        ''' way cannot be told apart by state, which only matters when several calls run at once.
        ''' </summary>
        Public Overloads Sub AddMailingListStringAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String)
            Me.AddMailingListStringAsync(Username, Password, MailingGUID, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking and returns at once. The outcome arrives later through
        ''' AddMailingListStringCompleted. userState is passed back in the event, and the base
        ''' class's CancelAsync uses it to pick out which pending call to cancel.
        ''' </summary>
        Public Overloads Sub AddMailingListStringAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The delegate is built only on the first asynchronous call and kept in the field.
            ' Every later call through this client reuses the same instance rather than allocating
            ' a new one.
            If (Me.AddMailingListStringOperationCompleted Is Nothing) Then
                Me.AddMailingListStringOperationCompleted = AddressOf Me.OnAddMailingListStringOperationCompleted
            End If
            ' InvokeAsync resolves the operation from this name in the same way as the synchronous
            ' Invoke, because the Async method has no SOAP attribute of its own. A non-Nothing
            ' userState that is already in use by another pending call on this instance is
            ' rejected by the base class.
            Me.InvokeAsync("AddMailingListString", New Object() {Username, Password, MailingGUID, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, Me.AddMailingListStringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an AddMailingListString request ends. It adapts the raw completion into the
        ''' operation's event, so handlers receive typed arguments instead of an Object.
        ''' </summary>
        Private Sub OnAddMailingListStringOperationCompleted(ByVal arg As Object)
            ' Subscribing after the request has finished but before this check runs still delivers
            ' the result, because the field is read only at this point.
            If (Not (Me.AddMailingListStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddMailingListStringCompleted(Me, New AddMailingListStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFromLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingListName As String, ByVal ReturnFormat As String) As String
            ' Five values are sent here. MailingListName is the only input specific to this
            ' operation, and it sits between MailingGUID and ReturnFormat in both the signature
            ' and the array.
            Dim results() As Object = Me.Invoke("AddMailingListFromLibrary", New Object() {Username, Password, MailingGUID, MailingListName, ReturnFormat})
            ' The reply is handled as in the other operations: the first element is cast to
            ' String, and faults surface as exceptions thrown by Invoke.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Delegates to the state-taking overload with userState set to Nothing, so both entry
        ''' points share one code path.
        ''' </summary>
        Public Overloads Sub AddMailingListFromLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingListName As String, ByVal ReturnFormat As String)
            Me.AddMailingListFromLibraryAsync(Username, Password, MailingGUID, MailingListName, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' AddMailingListFromLibraryOperationCompleted is separate from the callback fields of
        ''' other operations. Each operation keeps its own cached delegate, so a completion is
        ''' always routed to the matching handler.
        ''' </summary>
        Public Overloads Sub AddMailingListFromLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingListName As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddMailingListFromLibraryOperationCompleted Is Nothing) Then
                Me.AddMailingListFromLibraryOperationCompleted = AddressOf Me.OnAddMailingListFromLibraryOperationCompleted
            End If
            ' The boxed Guid and strings are sent in the same five positions as in the synchronous
            ' version. Changing one array without the other makes the two forms send different
            ' messages.
            Me.InvokeAsync("AddMailingListFromLibrary", New Object() {Username, Password, MailingGUID, MailingListName, ReturnFormat}, Me.AddMailingListFromLibraryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' When AddMailingListFromLibrary finishes, this either raises the event or does nothing,
        ''' depending on whether any handler is attached.
        ''' </summary>
        Private Sub OnAddMailingListFromLibraryOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddMailingListFromLibraryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed through as given, so a caller can match this event to the
                ' call that started it, for example by passing a Guid or a request object as the
                ' state.
                RaiseEvent AddMailingListFromLibraryCompleted(Me, New AddMailingListFromLibraryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFromOrder", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Integer, ByVal ReturnFormat As String) As String
            ' OrderRef is an Integer and is sent as an xs:int element. For example, OrderRef =
            ' 1234 goes out as the fourth child element holding 1234, between the mailing Guid and
            ' ReturnFormat.
            Dim results() As Object = Me.Invoke("AddMailingListFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState. Several of these calls running at once then
        ''' share that state, so their events can only be told apart by their results.
        ''' </summary>
        Public Overloads Sub AddMailingListFromOrderAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Integer, ByVal ReturnFormat As String)
            Me.AddMailingListFromOrderAsync(Username, Password, MailingGUID, OrderRef, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is queued. Exceptions that happen during sending or on a
        ''' fault are not thrown here but arrive later in the event's Error property.
        ''' </summary>
        Public Overloads Sub AddMailingListFromOrderAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Integer, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddMailingListFromOrderOperationCompleted Is Nothing) Then
                Me.AddMailingListFromOrderOperationCompleted = AddressOf Me.OnAddMailingListFromOrderOperationCompleted
            End If
            Me.InvokeAsync("AddMailingListFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, ReturnFormat}, Me.AddMailingListFromOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for AddMailingListFromOrder. It follows the same check, cast and
        ''' raise steps as every other handler in this class.
        ''' </summary>
        Private Sub OnAddMailingListFromOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddMailingListFromOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddMailingListFromOrderCompleted(Me, New AddMailingListFromOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddAddress", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddAddress(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, ByVal Address6 As String, ByVal UseForProof As Boolean, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal Fullname As String, ByVal JobTitle As String, ByVal CompanyName As String, ByVal Email As String, ByVal Telephone As String, ByVal DirectLine As String, ByVal Mobile As String, ByVal Facsimile As String, ByVal ExtraInfo As String, ByVal Notes As String, ByVal CustomerAddressID As String, ByVal CustomerImportID As String, ByVal StreamPages1 As Integer, ByVal StreamPages2 As Integer, ByVal StreamPages3 As Integer, ByVal Custom1 As String, ByVal Custom2 As String, ByVal Custom3 As String, ByVal Custom4 As String, ByVal Custom5 As String, ByVal Custom6 As String, ByVal Custom7 As String, ByVal Custom8 As String, ByVal Custom9 As String, ByVal Custom10 As String, ByVal ReturnFormat As String) As String
            ' This array holds 39 values in fixed order: credentials and Guid (3), Address1 to
            ' Address6 (9), UseForProof (10), thirteen contact fields ending with Notes (23), two
            ' customer IDs (25), StreamPages1 to 3 (28), Custom1 to Custom10 (38), then
            ' ReturnFormat (39). Most are Strings, so a swapped pair still compiles but sends
            ' values under the wrong elements.
            Dim results() As Object = Me.Invoke("AddAddress", New Object() {Username, Password, MailingGUID, Address1, Address2, Address3, Address4, Address5, Address6, UseForProof, Title, FirstName, Surname, Fullname, JobTitle, CompanyName, Email, Telephone, DirectLine, Mobile, Facsimile, ExtraInfo, Notes, CustomerAddressID, CustomerImportID, StreamPages1, StreamPages2, StreamPages3, Custom1, Custom2, Custom3, Custom4, Custom5, Custom6, Custom7, Custom8, Custom9, Custom10, ReturnFormat})
            ' The server's reply string is returned unchanged. This method does not parse or check
            ' ReturnFormat or the content of the reply.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all 39 values plus Nothing for userState. Any parameter added to AddAddress
        ''' must be added here, in the full overload and in both arrays, at the same position.
        ''' </summary>
        Public Overloads Sub AddAddressAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, ByVal Address6 As String, ByVal UseForProof As Boolean, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal Fullname As String, ByVal JobTitle As String, ByVal CompanyName As String, ByVal Email As String, ByVal Telephone As String, ByVal DirectLine As String, ByVal Mobile As String, ByVal Facsimile As String, ByVal ExtraInfo As String, ByVal Notes As String, ByVal CustomerAddressID As String, ByVal CustomerImportID As String, ByVal StreamPages1 As Integer, ByVal StreamPages2 As Integer, ByVal StreamPages3 As Integer, ByVal Custom1 As String, ByVal Custom2 As String, ByVal Custom3 As String, ByVal Custom4 As String, ByVal Custom5 As String, ByVal Custom6 As String, ByVal Custom7 As String, ByVal Custom8 As String, ByVal Custom9 As String, ByVal Custom10 As String, ByVal ReturnFormat As String)
            Me.AddAddressAsync(Username, Password, MailingGUID, Address1, Address2, Address3, Address4, Address5, Address6, UseForProof, Title, FirstName, Surname, Fullname, JobTitle, CompanyName, Email, Telephone, DirectLine, Mobile, Facsimile, ExtraInfo, Notes, CustomerAddressID, CustomerImportID, StreamPages1, StreamPages2, StreamPages3, Custom1, Custom2, Custom3, Custom4, Custom5, Custom6, Custom7, Custom8, Custom9, Custom10, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' The long signature must stay in step with the synchronous AddAddress, because
        ''' InvokeAsync uses that method's SOAP metadata to serialise this array.
        ''' </summary>
        Public Overloads Sub AddAddressAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, ByVal Address6 As String, ByVal UseForProof As Boolean, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal Fullname As String, ByVal JobTitle As String, ByVal CompanyName As String, ByVal Email As String, ByVal Telephone As String, ByVal DirectLine As String, ByVal Mobile As String, ByVal Facsimile As String, ByVal ExtraInfo As String, ByVal Notes As String, ByVal CustomerAddressID As String, ByVal CustomerImportID As String, ByVal StreamPages1 As Integer, ByVal StreamPages2 As Integer, ByVal StreamPages3 As Integer, ByVal Custom1 As String, ByVal Custom2 As String, ByVal Custom3 As String, ByVal Custom4 As String, ByVal Custom5 As String, ByVal Custom6 As String, ByVal Custom7 As String, ByVal Custom8 As String, ByVal Custom9 As String, ByVal Custom10 As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddAddressOperationCompleted Is Nothing) Then
                Me.AddAddressOperationCompleted = AddressOf Me.OnAddAddressOperationCompleted
            End If
            ' The integers StreamPages1 to 3 and the Boolean UseForProof are boxed into the array.
            ' They are sent as xs:int and xs:boolean, so their own values, including 0 and False,
            ' are always sent rather than left out.
            Me.InvokeAsync("AddAddress", New Object() {Username, Password, MailingGUID, Address1, Address2, Address3, Address4, Address5, Address6, UseForProof, Title, FirstName, Surname, Fullname, JobTitle, CompanyName, Email, Telephone, DirectLine, Mobile, Facsimile, ExtraInfo, Notes, CustomerAddressID, CustomerImportID, StreamPages1, StreamPages2, StreamPages3, Custom1, Custom2, Custom3, Custom4, Custom5, Custom6, Custom7, Custom8, Custom9, Custom10, ReturnFormat}, Me.AddAddressOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns an AddAddress completion into the AddAddressCompleted event. Without a subscriber
        ''' the reply is discarded.
        ''' </summary>
        Private Sub OnAddAddressOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddAddressCompleted(Me, New AddAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddSelf", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddSelf(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' AddSelf sends only credentials, the mailing Guid and ReturnFormat. It has the
            ' smallest request of the operations in this class.
            Dim results() As Object = Me.Invoke("AddSelf", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Uses Nothing as the state object, like the other short overloads.
        ''' </summary>
        Public Overloads Sub AddSelfAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String)
            Me.AddSelfAsync(Username, Password, MailingGUID, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches OnAddSelfOperationCompleted on first use, then starts the request. Calls made
        ''' before the first one finishes share the cached delegate safely, because each call
        ''' carries its own userState through the base class.
        ''' </summary>
        Public Overloads Sub AddSelfAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddSelfOperationCompleted Is Nothing) Then
                Me.AddSelfOperationCompleted = AddressOf Me.OnAddSelfOperationCompleted
            End If
            Me.InvokeAsync("AddSelf", New Object() {Username, Password, MailingGUID, ReturnFormat}, Me.AddSelfOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AddSelfCompleted with the outcome copied from the base class's completion
        ''' arguments.
        ''' </summary>
        Private Sub OnAddSelfOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddSelfCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddSelfCompleted(Me, New AddSelfCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AutoCorrectAddresses", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AutoCorrectAddresses(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CorrectionMethod As String, ByVal ReturnFormat As String) As String
            ' CorrectionMethod is passed through as an opaque string in the fourth position. Any
            ' checking of its value happens on the server, and a rejected value comes back either
            ' in the reply string or as a SOAP fault exception.
            Dim results() As Object = Me.Invoke("AutoCorrectAddresses", New Object() {Username, Password, MailingGUID, CorrectionMethod, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short overload that passes Nothing as userState, so CancelAsync cannot single this call
        ''' out by a state object.
        ''' </summary>
        Public Overloads Sub AutoCorrectAddressesAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CorrectionMethod As String, ByVal ReturnFormat As String)
            Me.AutoCorrectAddressesAsync(Username, Password, MailingGUID, CorrectionMethod, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other operations: lazy delegate, then InvokeAsync with a
        ''' five-element array.
        ''' </summary>
        Public Overloads Sub AutoCorrectAddressesAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CorrectionMethod As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AutoCorrectAddressesOperationCompleted Is Nothing) Then
                Me.AutoCorrectAddressesOperationCompleted = AddressOf Me.OnAutoCorrectAddressesOperationCompleted
            End If
            Me.InvokeAsync("AutoCorrectAddresses", New Object() {Username, Password, MailingGUID, CorrectionMethod, ReturnFormat}, Me.AutoCorrectAddressesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for AutoCorrectAddresses. Because the base class hands the event over
        ''' on the context it captured when the call started, handlers attached from a UI thread can
        ''' usually update controls directly.
        ''' </summary>
        Private Sub OnAutoCorrectAddressesOperationCompleted(ByVal arg As Object)
            If (Not (Me.AutoCorrectAddressesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AutoCorrectAddressesCompleted(Me, New AutoCorrectAddressesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/SetMailingListProofOption", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetMailingListProofOption(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ProofOption As String, ByVal ReturnFormat As String) As String
            ' ProofOption takes the fourth position, where other operations put their own string
            ' argument, so the array must keep it between MailingGUID and ReturnFormat.
            Dim results() As Object = Me.Invoke("SetMailingListProofOption", New Object() {Username, Password, MailingGUID, ProofOption, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing for userState and otherwise adds nothing.
        ''' </summary>
        Public Overloads Sub SetMailingListProofOptionAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ProofOption As String, ByVal ReturnFormat As String)
            Me.SetMailingListProofOptionAsync(Username, Password, MailingGUID, ProofOption, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts SetMailingListProofOption without blocking. Its result arrives through
        ''' SetMailingListProofOptionCompleted.
        ''' </summary>
        Public Overloads Sub SetMailingListProofOptionAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ProofOption As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.SetMailingListProofOptionOperationCompleted Is Nothing) Then
                Me.SetMailingListProofOptionOperationCompleted = AddressOf Me.OnSetMailingListProofOptionOperationCompleted
            End If
            Me.InvokeAsync("SetMailingListProofOption", New Object() {Username, Password, MailingGUID, ProofOption, ReturnFormat}, Me.SetMailingListProofOptionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the event only when a handler exists, which keeps a null event from throwing.
        ''' </summary>
        Private Sub OnSetMailingListProofOptionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetMailingListProofOptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetMailingListProofOptionCompleted(Me, New SetMailingListProofOptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CancelMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' CancelMailing, DeleteMailing, DeleteMailPack and DeleteMailingList all take the same
            ' four values in the same order. Only the operation name string tells them apart, so a
            ' wrong name here silently calls a different operation with valid-looking arguments.
            Dim results() As Object = Me.Invoke("CancelMailing", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without state that delegates to the full form below.
        ''' </summary>
        Public Overloads Sub CancelMailingAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String)
            Me.CancelMailingAsync(Username, Password, MailingGUID, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' CancelMailingAsync and CancelAsync are unrelated. This starts the remote operation,
        ''' while the inherited CancelAsync(userState) stops a pending request on the client side.
        ''' </summary>
        Public Overloads Sub CancelMailingAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.CancelMailingOperationCompleted Is Nothing) Then
                Me.CancelMailingOperationCompleted = AddressOf Me.OnCancelMailingOperationCompleted
            End If
            Me.InvokeAsync("CancelMailing", New Object() {Username, Password, MailingGUID, ReturnFormat}, Me.CancelMailingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CancelMailing. A call stopped on the client reaches here with
        ''' Cancelled set to True.
        ''' </summary>
        Private Sub OnCancelMailingOperationCompleted(ByVal arg As Object)
            If (Not (Me.CancelMailingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CancelMailingCompleted(Me, New CancelMailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/DeleteMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' The first element of the reply is cast to String. If the reply has no return
            ' element, that element is Nothing and so is the result of this method.
            Dim results() As Object = Me.Invoke("DeleteMailing", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short overload, with Nothing as the state.
        ''' </summary>
        Public Overloads Sub DeleteMailingAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String)
            Me.DeleteMailingAsync(Username, Password, MailingGUID, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the DeleteMailing callback once and starts the request with four values.
        ''' </summary>
        Public Overloads Sub DeleteMailingAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.DeleteMailingOperationCompleted Is Nothing) Then
                Me.DeleteMailingOperationCompleted = AddressOf Me.OnDeleteMailingOperationCompleted
            End If
            Me.InvokeAsync("DeleteMailing", New Object() {Username, Password, MailingGUID, ReturnFormat}, Me.DeleteMailingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DeleteMailingCompleted with the copied completion data.
        ''' </summary>
        Private Sub OnDeleteMailingOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteMailingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteMailingCompleted(Me, New DeleteMailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/DeleteTemplate", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteTemplate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' MailingGUID and TemplateGUID are both Guid, so swapping them in the signature or in
            ' this array still compiles but targets the wrong item. The order shown, mailing first
            ' and template second, must hold in all three methods of this operation.
            Dim results() As Object = Me.Invoke("DeleteTemplate", New Object() {Username, Password, MailingGUID, TemplateGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards both Guids in the same order, plus Nothing for userState.
        ''' </summary>
        Public Overloads Sub DeleteTemplateAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal ReturnFormat As String)
            Me.DeleteTemplateAsync(Username, Password, MailingGUID, TemplateGUID, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' The two Guids are boxed into positions three and four of the request array.
        ''' </summary>
        Public Overloads Sub DeleteTemplateAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.DeleteTemplateOperationCompleted Is Nothing) Then
                Me.DeleteTemplateOperationCompleted = AddressOf Me.OnDeleteTemplateOperationCompleted
            End If
            Me.InvokeAsync("DeleteTemplate", New Object() {Username, Password, MailingGUID, TemplateGUID, ReturnFormat}, Me.DeleteTemplateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for DeleteTemplate.
        ''' </summary>
        Private Sub OnDeleteTemplateOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteTemplateCompleted(Me, New DeleteTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/DeleteMailPack", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteMailPack(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Same four-value request as DeleteMailing, under the name "DeleteMailPack".
            Dim results() As Object = Me.Invoke("DeleteMailPack", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DeleteMailPackAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String)
            ' Delegates with Nothing as userState.
            Me.DeleteMailPackAsync(Username, Password, MailingGUID, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily sets the DeleteMailPack callback, then starts the request without blocking.
        ''' </summary>
        Public Overloads Sub DeleteMailPackAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.DeleteMailPackOperationCompleted Is Nothing) Then
                Me.DeleteMailPackOperationCompleted = AddressOf Me.OnDeleteMailPackOperationCompleted
            End If
            Me.InvokeAsync("DeleteMailPack", New Object() {Username, Password, MailingGUID, ReturnFormat}, Me.DeleteMailPackOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DeleteMailPackCompleted if anyone is listening.
        ''' </summary>
        Private Sub OnDeleteMailPackOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteMailPackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteMailPackCompleted(Me, New DeleteMailPackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/DeleteMailingList", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteMailingList(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Sends the four values to the operation named "DeleteMailingList" and returns the
            ' reply string, or throws on a fault.
            Dim results() As Object = Me.Invoke("DeleteMailingList", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short overload, with no state object.
        ''' </summary>
        Public Overloads Sub DeleteMailingListAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String)
            Me.DeleteMailingListAsync(Username, Password, MailingGUID, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts DeleteMailingList asynchronously and reuses its cached completion delegate.
        ''' </summary>
        Public Overloads Sub DeleteMailingListAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.DeleteMailingListOperationCompleted Is Nothing) Then
                Me.DeleteMailingListOperationCompleted = AddressOf Me.OnDeleteMailingListOperationCompleted
            End If
            Me.InvokeAsync("DeleteMailingList", New Object() {Username, Password, MailingGUID, ReturnFormat}, Me.DeleteMailingListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last completion handler in this file. It follows the same check, cast and raise steps as
        ''' the others, so a change to that pattern should be applied to every handler.
        ''' </summary>
        Private Sub OnDeleteMailingListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteMailingListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteMailingListCompleted(Me, New DeleteMailingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
