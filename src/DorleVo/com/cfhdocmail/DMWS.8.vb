' Sends named SOAP operations for library listings and their page counts, mailing filters,
' template and mailing variables and product types, and returns each reply as one string. Each
' blocking function passes an ordered Object array to the base class's Invoke and returns element
' 0. Each pair of Async overloads sends the same array through InvokeAsync and returns at once.
' When a call finishes, the base class runs a private callback stored in a delegate field that is
' filled on first use, and that callback raises the matching Completed event. Username and
' Password go in every request, so the proxy keeps no login state between calls.
Namespace com.cfhdocmail

    Partial Public Class DMWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' This overload forwards every argument unchanged and passes Nothing as userState. Calls
        ''' started this way all carry the same empty state, so a ListLibraryTemplatesCompleted
        ''' handler cannot tell them apart.
        ''' </summary>
        Public Overloads Sub ListLibraryTemplatesAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal AddressedDocumentsOnly As Boolean, ByVal SearchText As String, ByVal Inserts As Boolean, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String)
            Me.ListLibraryTemplatesAsync(Username, Password, ProductType, AddressedDocumentsOnly, SearchText, Inserts, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat, Nothing)
        End Sub

        ''' <summary>
        ''' Starts ListLibraryTemplates without blocking. The reply, or any failure, arrives later
        ''' through the ListLibraryTemplatesCompleted event rather than as a return value or an
        ''' exception from this call.
        ''' </summary>
        Public Overloads Sub ListLibraryTemplatesAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal AddressedDocumentsOnly As Boolean, ByVal SearchText As String, ByVal Inserts As Boolean, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal userState As Object)
            ' The delegate is built on first use and cached in this field. Every later call on the
            ' same proxy instance reuses that delegate object instead of allocating a new one.
            If (Me.ListLibraryTemplatesOperationCompleted Is Nothing) Then
                Me.ListLibraryTemplatesOperationCompleted = AddressOf Me.OnListLibraryTemplatesOperationCompleted
            End If
            ' The operation name tells the base class which attributed method's metadata to use
            ' when it serializes the request. The twelve values are matched to that method's
            ' parameters by position. userState comes back unchanged in the event args, and it is
            ' the key that CancelAsync matches when cancelling a pending call.
            Me.InvokeAsync("ListLibraryTemplates", New Object() {Username, Password, ProductType, AddressedDocumentsOnly, SearchText, Inserts, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, Me.ListLibraryTemplatesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs when the base class finishes an asynchronous ListLibraryTemplates call. arg is the
        ''' completion record the base class built for that call.
        ''' </summary>
        Private Sub OnListLibraryTemplatesOperationCompleted(ByVal arg As Object)
            ' ListLibraryTemplatesCompletedEvent is the backing field that Visual Basic generates
            ' for the ListLibraryTemplatesCompleted event. When no handler is attached it is
            ' Nothing, and the reply is dropped without notice.
            If (Not (Me.ListLibraryTemplatesCompletedEvent) Is Nothing) Then
                ' The base class passes the completion data typed as Object, so it is cast back
                ' here. An argument of any other type would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw result array, with the reply string at index 0. Error carries
                ' any transport or SOAP fault, and Cancelled is set when the call was cancelled,
                ' so handlers should check both before using the reply.
                RaiseEvent ListLibraryTemplatesCompleted(Me, New ListLibraryTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The first string is the SOAP action sent with the request, and both the request and
        ''' response elements live in the given namespace. Literal writes values by their schema
        ''' types instead of SOAP encoding. Wrapped places all parameters inside one element named
        ''' after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryTemplatesPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListLibraryTemplatesPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal AddressedDocumentsOnly As Boolean, ByVal SearchText As String, ByVal Inserts As Boolean, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' Invoke blocks the calling thread until the reply arrives, and it throws on a SOAP
            ' fault or a network error. Compared with the listing call, no page number or sort
            ' options are sent. A single ReturnFormat replaces the ListFormat and
            ' FailureReturnFormat pair.
            Dim results() As Object = Me.Invoke("ListLibraryTemplatesPageCount", New Object() {Username, Password, ProductType, AddressedDocumentsOnly, SearchText, Inserts, PageSize, ReturnFormat})
            ' The wrapped response holds one value, the function's return, at index 0. If that
            ' value is Nothing, CType returns Nothing rather than an empty string.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards with userState set to Nothing. If a second call starts this way while the first
        ''' is still pending, the completed handler cannot tell the two results apart.
        ''' </summary>
        Public Overloads Sub ListLibraryTemplatesPageCountAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal AddressedDocumentsOnly As Boolean, ByVal SearchText As String, ByVal Inserts As Boolean, ByVal PageSize As Integer, ByVal ReturnFormat As String)
            Me.ListLibraryTemplatesPageCountAsync(Username, Password, ProductType, AddressedDocumentsOnly, SearchText, Inserts, PageSize, ReturnFormat, Nothing)
        End Sub

        ''' <summary>
        ''' The base class tracks pending calls by userState. Two overlapping page-count requests
        ''' therefore need distinct state objects to be matched to their results or cancelled one at
        ''' a time.
        ''' </summary>
        Public Overloads Sub ListLibraryTemplatesPageCountAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal AddressedDocumentsOnly As Boolean, ByVal SearchText As String, ByVal Inserts As Boolean, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal userState As Object)
            ' Uses the same caching as the listing call, but in its own field, so each operation's
            ' callback is wired independently of the others.
            If (Me.ListLibraryTemplatesPageCountOperationCompleted Is Nothing) Then
                Me.ListLibraryTemplatesPageCountOperationCompleted = AddressOf Me.OnListLibraryTemplatesPageCountOperationCompleted
            End If
            ' Sends eight values in the same order as ListLibraryTemplatesPageCount's parameters.
            ' PageSize and the two Boolean values are boxed into the Object array.
            Me.InvokeAsync("ListLibraryTemplatesPageCount", New Object() {Username, Password, ProductType, AddressedDocumentsOnly, SearchText, Inserts, PageSize, ReturnFormat}, Me.ListLibraryTemplatesPageCountOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' The completion path for the page-count call. It differs from the listing callback only
        ''' in the event it raises and the event-args type it builds.
        ''' </summary>
        Private Sub OnListLibraryTemplatesPageCountOperationCompleted(ByVal arg As Object)
            ' Checking the backing field first avoids building event args that no handler would
            ' receive.
            If (Not (Me.ListLibraryTemplatesPageCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The page count arrives as a string, like the listing replies, so a caller that
                ' needs a number must parse it.
                RaiseEvent ListLibraryTemplatesPageCountCompleted(Me, New ListLibraryTemplatesPageCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Invoke finds this attribute through the method name it receives. The function's name and
        ''' the string passed to Invoke and InvokeAsync must therefore stay identical.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryBackgrounds", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListLibraryBackgrounds(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Sends ten values: the template listing's layout without AddressedDocumentsOnly and
            ' Inserts. For example, PageSize 20 and PageNumber 3 land at indexes 4 and 5. Both are
            ' Integer, so swapping them still compiles but requests page 20 with a page size of 3.
            Dim results() As Object = Me.Invoke("ListLibraryBackgrounds", New Object() {Username, Password, ProductType, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            ' The reply is returned as received. The proxy does not inspect the string, so
            ' interpreting its content, in whatever format was requested, is left to the caller.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' This overload passes Nothing as userState. All ten listing arguments pass through in the
        ''' same order as in the blocking function.
        ''' </summary>
        Public Overloads Sub ListLibraryBackgroundsAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String)
            Me.ListLibraryBackgroundsAsync(Username, Password, ProductType, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat, Nothing)
        End Sub

        ''' <summary>
        ''' Returns as soon as the request is queued. The result is delivered only through
        ''' ListLibraryBackgroundsCompleted.
        ''' </summary>
        Public Overloads Sub ListLibraryBackgroundsAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal userState As Object)
            If (Me.ListLibraryBackgroundsOperationCompleted Is Nothing) Then
                Me.ListLibraryBackgroundsOperationCompleted = AddressOf Me.OnListLibraryBackgroundsOperationCompleted
            End If
            ' The base class posts the completion callback through its async operation support,
            ' normally to the synchronization context that was current when this method was
            ' called, such as a UI thread.
            Me.InvokeAsync("ListLibraryBackgrounds", New Object() {Username, Password, ProductType, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, Me.ListLibraryBackgroundsOperationCompleted, userState)
        End Sub

        Private Sub OnListLibraryBackgroundsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completed call has no visible effect, including when it
            ' failed.
            If (Not (Me.ListLibraryBackgroundsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListLibraryBackgroundsCompleted(Me, New ListLibraryBackgroundsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryBackgroundsPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListLibraryBackgroundsPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' Sends six values: PageSize at index 4, followed by ReturnFormat. No page number or
            ' sort arguments exist for the count.
            Dim results() As Object = Me.Invoke("ListLibraryBackgroundsPageCount", New Object() {Username, Password, ProductType, SearchText, PageSize, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' This overload passes Nothing as userState and forwards the six count arguments
        ''' unchanged.
        ''' </summary>
        Public Overloads Sub ListLibraryBackgroundsPageCountAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String)
            Me.ListLibraryBackgroundsPageCountAsync(Username, Password, ProductType, SearchText, PageSize, ReturnFormat, Nothing)
        End Sub

        Public Overloads Sub ListLibraryBackgroundsPageCountAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal userState As Object)
            ' This field stays Nothing until the first asynchronous background page-count call
            ' fills it.
            If (Me.ListLibraryBackgroundsPageCountOperationCompleted Is Nothing) Then
                Me.ListLibraryBackgroundsPageCountOperationCompleted = AddressOf Me.OnListLibraryBackgroundsPageCountOperationCompleted
            End If
            Me.InvokeAsync("ListLibraryBackgroundsPageCount", New Object() {Username, Password, ProductType, SearchText, PageSize, ReturnFormat}, Me.ListLibraryBackgroundsPageCountOperationCompleted, userState)
        End Sub

        Private Sub OnListLibraryBackgroundsPageCountOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached, so completion has no effect for a
            ' proxy with no subscribers.
            If (Not (Me.ListLibraryBackgroundsPageCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListLibraryBackgroundsPageCountCompleted(Me, New ListLibraryBackgroundsPageCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryMailPacks", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListLibraryMailPacks(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Uses the same ten-value layout as ListLibraryBackgrounds, element for element. Only
            ' the operation name differs, so the two calls can share argument-building code.
            Dim results() As Object = Me.Invoke("ListLibraryMailPacks", New Object() {Username, Password, ProductType, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' This overload passes Nothing as userState, leaving the event args with no state to
        ''' separate overlapping mail-pack requests.
        ''' </summary>
        Public Overloads Sub ListLibraryMailPacksAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String)
            Me.ListLibraryMailPacksAsync(Username, Password, ProductType, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat, Nothing)
        End Sub

        Public Overloads Sub ListLibraryMailPacksAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal userState As Object)
            If (Me.ListLibraryMailPacksOperationCompleted Is Nothing) Then
                Me.ListLibraryMailPacksOperationCompleted = AddressOf Me.OnListLibraryMailPacksOperationCompleted
            End If
            ' SortDescending is boxed as a Boolean at index 7. Its direction applies to
            ' SortColumn, which the request carries at index 6.
            Me.InvokeAsync("ListLibraryMailPacks", New Object() {Username, Password, ProductType, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, Me.ListLibraryMailPacksOperationCompleted, userState)
        End Sub

        Private Sub OnListLibraryMailPacksOperationCompleted(ByVal arg As Object)
            ' The event args are created only when there is a listener.
            If (Not (Me.ListLibraryMailPacksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled or failed call still raises this event. Cancelled and Error tell
                ' those outcomes apart from a reply.
                RaiseEvent ListLibraryMailPacksCompleted(Me, New ListLibraryMailPacksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryMailPacksPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListLibraryMailPacksPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' Sends six values in the same order as the background count: ProductType and
            ' SearchText first, then PageSize and ReturnFormat.
            Dim results() As Object = Me.Invoke("ListLibraryMailPacksPageCount", New Object() {Username, Password, ProductType, SearchText, PageSize, ReturnFormat})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub ListLibraryMailPacksPageCountAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String)
            Me.ListLibraryMailPacksPageCountAsync(Username, Password, ProductType, SearchText, PageSize, ReturnFormat, Nothing)
        End Sub

        ''' <summary>
        ''' Keeps the same userState rule as the other async calls: overlapping requests need
        ''' different state objects.
        ''' </summary>
        Public Overloads Sub ListLibraryMailPacksPageCountAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.ListLibraryMailPacksPageCountOperationCompleted Is Nothing) Then
                Me.ListLibraryMailPacksPageCountOperationCompleted = AddressOf Me.OnListLibraryMailPacksPageCountOperationCompleted
            End If
            Me.InvokeAsync("ListLibraryMailPacksPageCount", New Object() {Username, Password, ProductType, SearchText, PageSize, ReturnFormat}, Me.ListLibraryMailPacksPageCountOperationCompleted, userState)
        End Sub

        Private Sub OnListLibraryMailPacksPageCountOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListLibraryMailPacksPageCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListLibraryMailPacksPageCountCompleted(Me, New ListLibraryMailPacksPageCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The attribute's action string and the Invoke name must both match the operation expected
        ''' by the service for this call to reach it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryMailingLists", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListLibraryMailingLists(ByVal Username As String, ByVal Password As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Sends nine values. This listing has no ProductType, so SearchText moves to index 2
            ' and every later argument sits one index lower than in the background and mail-pack
            ' layouts.
            Dim results() As Object = Me.Invoke("ListLibraryMailingLists", New Object() {Username, Password, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState and keeps the nine-value order.
        ''' </summary>
        Public Overloads Sub ListLibraryMailingListsAsync(ByVal Username As String, ByVal Password As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String)
            Me.ListLibraryMailingListsAsync(Username, Password, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat, Nothing)
        End Sub

        Public Overloads Sub ListLibraryMailingListsAsync(ByVal Username As String, ByVal Password As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal userState As Object)
            If (Me.ListLibraryMailingListsOperationCompleted Is Nothing) Then
                Me.ListLibraryMailingListsOperationCompleted = AddressOf Me.OnListLibraryMailingListsOperationCompleted
            End If
            ' The array must match ListLibraryMailingLists position for position, because a shift
            ' by one would send SearchText where a ProductType-style layout is expected.
            Me.InvokeAsync("ListLibraryMailingLists", New Object() {Username, Password, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, Me.ListLibraryMailingListsOperationCompleted, userState)
        End Sub

        Private Sub OnListLibraryMailingListsOperationCompleted(ByVal arg As Object)
            ' Without a handler, the reply is discarded.
            If (Not (Me.ListLibraryMailingListsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListLibraryMailingListsCompleted(Me, New ListLibraryMailingListsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryMailingListsPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListLibraryMailingListsPageCount(ByVal Username As String, ByVal Password As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' Sends five values. With no ProductType, PageSize sits at index 3.
            Dim results() As Object = Me.Invoke("ListLibraryMailingListsPageCount", New Object() {Username, Password, SearchText, PageSize, ReturnFormat})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub ListLibraryMailingListsPageCountAsync(ByVal Username As String, ByVal Password As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String)
            Me.ListLibraryMailingListsPageCountAsync(Username, Password, SearchText, PageSize, ReturnFormat, Nothing)
        End Sub

        ''' <summary>
        ''' Uses its own cached callback field, separate from the mailing-list listing, so the two
        ''' calls can be pending at the same time.
        ''' </summary>
        Public Overloads Sub ListLibraryMailingListsPageCountAsync(ByVal Username As String, ByVal Password As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.ListLibraryMailingListsPageCountOperationCompleted Is Nothing) Then
                Me.ListLibraryMailingListsPageCountOperationCompleted = AddressOf Me.OnListLibraryMailingListsPageCountOperationCompleted
            End If
            Me.InvokeAsync("ListLibraryMailingListsPageCount", New Object() {Username, Password, SearchText, PageSize, ReturnFormat}, Me.ListLibraryMailingListsPageCountOperationCompleted, userState)
        End Sub

        Private Sub OnListLibraryMailingListsPageCountOperationCompleted(ByVal arg As Object)
            ' The completion path mirrors the other count callbacks. Only the event and the args
            ' type differ.
            If (Not (Me.ListLibraryMailingListsPageCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListLibraryMailingListsPageCountCompleted(Me, New ListLibraryMailingListsPageCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailingFilterCategories", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListMailingFilterCategories(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' MailingGUID is a System.Guid structure, so it is boxed into the array and can never
            ' be Nothing. The request has no paging or sorting arguments.
            Dim results() As Object = Me.Invoke("ListMailingFilterCategories", New Object() {Username, Password, MailingGUID, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub ListMailingFilterCategoriesAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ListFormat As String, ByVal FailureReturnFormat As String)
            Me.ListMailingFilterCategoriesAsync(Username, Password, MailingGUID, ListFormat, FailureReturnFormat, Nothing)
        End Sub

        ''' <summary>
        ''' Boxing copies the Guid into the array when this method runs. Changing the caller's
        ''' variable afterwards does not alter the pending request.
        ''' </summary>
        Public Overloads Sub ListMailingFilterCategoriesAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal userState As Object)
            If (Me.ListMailingFilterCategoriesOperationCompleted Is Nothing) Then
                Me.ListMailingFilterCategoriesOperationCompleted = AddressOf Me.OnListMailingFilterCategoriesOperationCompleted
            End If
            ' Sends five values: the two credentials, the mailing identifier, then the two format
            ' strings.
            Me.InvokeAsync("ListMailingFilterCategories", New Object() {Username, Password, MailingGUID, ListFormat, FailureReturnFormat}, Me.ListMailingFilterCategoriesOperationCompleted, userState)
        End Sub

        Private Sub OnListMailingFilterCategoriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListMailingFilterCategoriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the reply string and the userState given to the Async call.
                RaiseEvent ListMailingFilterCategoriesCompleted(Me, New ListMailingFilterCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailingFiltersForCategory", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListMailingFiltersForCategory(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CategoryName As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Sends six values. CategoryName, at index 3, is the only addition to the
            ' ListMailingFilterCategories layout.
            Dim results() As Object = Me.Invoke("ListMailingFiltersForCategory", New Object() {Username, Password, MailingGUID, CategoryName, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState and forwards the other arguments unchanged.
        ''' </summary>
        Public Overloads Sub ListMailingFiltersForCategoryAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CategoryName As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String)
            Me.ListMailingFiltersForCategoryAsync(Username, Password, MailingGUID, CategoryName, ListFormat, FailureReturnFormat, Nothing)
        End Sub

        Public Overloads Sub ListMailingFiltersForCategoryAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CategoryName As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal userState As Object)
            If (Me.ListMailingFiltersForCategoryOperationCompleted Is Nothing) Then
                Me.ListMailingFiltersForCategoryOperationCompleted = AddressOf Me.OnListMailingFiltersForCategoryOperationCompleted
            End If
            ' CategoryName is sent as given, including Nothing. The proxy does not check it before
            ' sending.
            Me.InvokeAsync("ListMailingFiltersForCategory", New Object() {Username, Password, MailingGUID, CategoryName, ListFormat, FailureReturnFormat}, Me.ListMailingFiltersForCategoryOperationCompleted, userState)
        End Sub

        Private Sub OnListMailingFiltersForCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListMailingFiltersForCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached. Otherwise the filter list is dropped.
                RaiseEvent ListMailingFiltersForCategoryCompleted(Me, New ListMailingFiltersForCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListTemplateVariables", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListTemplateVariables(ByVal Username As String, ByVal Password As String, ByVal TemplateGUID As System.Guid, ByVal RequiresEntryOnly As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' RequiresEntryOnly is boxed as a Boolean at index 3, between the template identifier
            ' and the two format strings.
            Dim results() As Object = Me.Invoke("ListTemplateVariables", New Object() {Username, Password, TemplateGUID, RequiresEntryOnly, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub ListTemplateVariablesAsync(ByVal Username As String, ByVal Password As String, ByVal TemplateGUID As System.Guid, ByVal RequiresEntryOnly As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String)
            Me.ListTemplateVariablesAsync(Username, Password, TemplateGUID, RequiresEntryOnly, ListFormat, FailureReturnFormat, Nothing)
        End Sub

        Public Overloads Sub ListTemplateVariablesAsync(ByVal Username As String, ByVal Password As String, ByVal TemplateGUID As System.Guid, ByVal RequiresEntryOnly As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal userState As Object)
            If (Me.ListTemplateVariablesOperationCompleted Is Nothing) Then
                Me.ListTemplateVariablesOperationCompleted = AddressOf Me.OnListTemplateVariablesOperationCompleted
            End If
            ' Sends six values keyed by TemplateGUID instead of a mailing identifier, unlike the
            ' neighbouring filter calls.
            Me.InvokeAsync("ListTemplateVariables", New Object() {Username, Password, TemplateGUID, RequiresEntryOnly, ListFormat, FailureReturnFormat}, Me.ListTemplateVariablesOperationCompleted, userState)
        End Sub

        Private Sub OnListTemplateVariablesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListTemplateVariablesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the raw Results array. The variable list is element 0 of
                ' that array.
                RaiseEvent ListTemplateVariablesCompleted(Me, New ListTemplateVariablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailingVariableValues", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListMailingVariableValues(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal VariableName As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' MailingGUID and TemplateGUID are adjacent and both Guid. Passing them in the wrong
            ' order still compiles and sends each identifier in the other's slot, index 2 versus
            ' index 3.
            Dim results() As Object = Me.Invoke("ListMailingVariableValues", New Object() {Username, Password, MailingGUID, TemplateGUID, VariableName, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub ListMailingVariableValuesAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal VariableName As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String)
            Me.ListMailingVariableValuesAsync(Username, Password, MailingGUID, TemplateGUID, VariableName, ListFormat, FailureReturnFormat, Nothing)
        End Sub

        ''' <summary>
        ''' The full overload. Its seven values follow the same order as the blocking function.
        ''' </summary>
        Public Overloads Sub ListMailingVariableValuesAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal VariableName As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal userState As Object)
            If (Me.ListMailingVariableValuesOperationCompleted Is Nothing) Then
                Me.ListMailingVariableValuesOperationCompleted = AddressOf Me.OnListMailingVariableValuesOperationCompleted
            End If
            ' Reuses the cached delegate after the first call, so repeated requests add no
            ' callback allocations.
            Me.InvokeAsync("ListMailingVariableValues", New Object() {Username, Password, MailingGUID, TemplateGUID, VariableName, ListFormat, FailureReturnFormat}, Me.ListMailingVariableValuesOperationCompleted, userState)
        End Sub

        Private Sub OnListMailingVariableValuesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListMailingVariableValuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled pass through unchanged from the base class. Handlers need to
                ' check them before reading the values.
                RaiseEvent ListMailingVariableValuesCompleted(Me, New ListMailingVariableValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListProductTypes", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListProductTypes(ByVal Username As String, ByVal Password As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' The smallest request here: credentials and the two format strings, four values in
            ' all. As with the other blocking functions, a fault surfaces as an exception from
            ' Invoke rather than as a returned string.
            Dim results() As Object = Me.Invoke("ListProductTypes", New Object() {Username, Password, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

    End Class

End Namespace
