' Wraps remote SOAP operations that list product and document types, create accounts and users,
' link users to organisation structure levels, record signup data, and add mailing lists,
' templates, backgrounds and mail packs to a library. The synchronous functions put their
' arguments into an Object array in declaration order, call the inherited Invoke, and return the
' first result as a String. Each asynchronous pair funnels into one overload. That overload caches
' a completion delegate on first use and starts InvokeAsync. The outcome later returns through a
' private handler that raises the matching Completed event. The cached delegates and the event
' backing fields are the only state these members share across calls on one instance.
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
        ''' Passes Nothing as userState, so the Completed event cannot tell this call apart from
        ''' others started the same way, and CancelAsync has no token with which to target it.
        ''' </summary>
        Public Overloads Sub ListProductTypesAsync(ByVal Username As String, ByVal Password As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String)
            Me.ListProductTypesAsync(Username, Password, ListFormat, FailureReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' No value is returned. The base class posts the completion to the synchronization context
        ''' that is current at this call, so a call made on a UI thread gets its Completed event
        ''' back on that thread.
        ''' </summary>
        Public Overloads Sub ListProductTypesAsync(ByVal Username As String, ByVal Password As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal userState As Object)
            ' The delegate is built once per instance and reused by every later call, so only the
            ' first call allocates it.
            If (Me.ListProductTypesOperationCompleted Is Nothing) Then
                Me.ListProductTypesOperationCompleted = AddressOf Me.OnListProductTypesOperationCompleted
            End If
            ' The operation name and the array order must line up with the ListProductTypes
            ' operation. The base class serializes the values by position using the SOAP metadata
            ' of the method of that name, so swapping two strings would send each under the
            ' other's element.
            Me.InvokeAsync("ListProductTypes", New Object() {Username, Password, ListFormat, FailureReturnFormat}, Me.ListProductTypesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per started call, whether the request succeeded, failed or was cancelled. arg
        ''' is the InvokeCompletedEventArgs the base class built for that call.
        ''' </summary>
        Private Sub OnListProductTypesOperationCompleted(ByVal arg As Object)
            ' ListProductTypesCompletedEvent is the backing field Visual Basic generates for the
            ' ListProductTypesCompleted event. With no subscriber, the outcome is dropped
            ' silently, including any error.
            If (Not (Me.ListProductTypesCompletedEvent) Is Nothing) Then
                ' The cast would throw InvalidCastException for any argument other than
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged, so a subscriber
                ' has to check Error and Cancelled before it relies on the result.
                RaiseEvent ListProductTypesCompleted(Me, New ListProductTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the parameters travel as child elements of one request
        ''' element named after the operation, in the given namespace. The first string is sent as
        ''' the SOAPAction header that selects the operation on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListDocumentTypes", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListDocumentTypes(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Invoke blocks until the reply arrives. A SOAP fault surfaces as a SoapException and
            ' a transport failure as a WebException, not as a returned string.
            Dim results() As Object = Me.Invoke("ListDocumentTypes", New Object() {Username, Password, ProductType, ListFormat, FailureReturnFormat})
            ' With a String return and no ByRef parameters, the result array holds one element,
            ' the deserialized return value. Under Option Strict Off this CType would still
            ' compile if that element's type changed, and would only fail at run time.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same as the next overload with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub ListDocumentTypesAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String)
            Me.ListDocumentTypesAsync(Username, Password, ProductType, ListFormat, FailureReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' ProductType sits between Password and ListFormat, matching the synchronous function.
        ''' Both paths are serialized from that function's metadata, so the order here must stay
        ''' identical.
        ''' </summary>
        Public Overloads Sub ListDocumentTypesAsync(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal userState As Object)
            ' The completion delegate is created lazily, as for the other operations, and then
            ' kept for the life of the instance.
            If (Me.ListDocumentTypesOperationCompleted Is Nothing) Then
                Me.ListDocumentTypesOperationCompleted = AddressOf Me.OnListDocumentTypesOperationCompleted
            End If
            ' Returns as soon as the request is started. The string result reaches the caller only
            ' through ListDocumentTypesCompleted.
            Me.InvokeAsync("ListDocumentTypes", New Object() {Username, Password, ProductType, ListFormat, FailureReturnFormat}, Me.ListDocumentTypesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's untyped callback to the strongly typed
        ''' ListDocumentTypesCompleted event.
        ''' </summary>
        Private Sub OnListDocumentTypesOperationCompleted(ByVal arg As Object)
            ' Checking the backing field first skips building event arguments when no handler is
            ' attached.
            If (Not (Me.ListDocumentTypesCompletedEvent) Is Nothing) Then
                ' The base class supplies InvokeCompletedEventArgs here, holding the deserialized
                ' result array or the error.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is handed over whole. The typed event arguments are what pull
                ' out the return value for subscribers.
                RaiseEvent ListDocumentTypesCompleted(Me, New ListDocumentTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Username and Password lead the argument list here as in every operation in this class.
        ''' LoginUserID and LoginUserIDPassword are separate values, and all four go into the SOAP
        ''' body as ordinary string elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CreateAccount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateAccount(ByVal Username As String, ByVal Password As String, ByVal AccountName As String, ByVal LoginUserID As String, ByVal LoginUserIDPassword As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal JobTitle As String, ByVal Telephone As String, ByVal Address As String, ByVal EmailAddress As String, ByVal AllowWebServiceAccess As Boolean, ByVal ReferredBy As String, ByVal HowDidYouFindUs As String, ByVal ReturnFormat As String) As String
            ' Sixteen values are sent. AllowWebServiceAccess is boxed into the Object array and
            ' serialized as an XML Schema boolean, written as true or false.
            Dim results() As Object = Me.Invoke("CreateAccount", New Object() {Username, Password, AccountName, LoginUserID, LoginUserIDPassword, Title, FirstName, Surname, JobTitle, Telephone, Address, EmailAddress, AllowWebServiceAccess, ReferredBy, HowDidYouFindUs, ReturnFormat})
            ' The reply text is returned as is. Whether the call succeeded on the server side has
            ' to be read from that text, formatted according to ReturnFormat.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Delegates to the state-taking overload with Nothing, keeping all sixteen arguments in
        ''' the same order.
        ''' </summary>
        Public Overloads Sub CreateAccountAsync(ByVal Username As String, ByVal Password As String, ByVal AccountName As String, ByVal LoginUserID As String, ByVal LoginUserIDPassword As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal JobTitle As String, ByVal Telephone As String, ByVal Address As String, ByVal EmailAddress As String, ByVal AllowWebServiceAccess As Boolean, ByVal ReferredBy As String, ByVal HowDidYouFindUs As String, ByVal ReturnFormat As String)
            Me.CreateAccountAsync(Username, Password, AccountName, LoginUserID, LoginUserIDPassword, Title, FirstName, Surname, JobTitle, Telephone, Address, EmailAddress, AllowWebServiceAccess, ReferredBy, HowDidYouFindUs, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState object comes back in the event arguments, letting one handler match the
        ''' completion to the CreateAccount call that started it.
        ''' </summary>
        Public Overloads Sub CreateAccountAsync(ByVal Username As String, ByVal Password As String, ByVal AccountName As String, ByVal LoginUserID As String, ByVal LoginUserIDPassword As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal JobTitle As String, ByVal Telephone As String, ByVal Address As String, ByVal EmailAddress As String, ByVal AllowWebServiceAccess As Boolean, ByVal ReferredBy As String, ByVal HowDidYouFindUs As String, ByVal ReturnFormat As String, ByVal userState As Object)
            ' Only the first asynchronous CreateAccount call on this instance creates the
            ' delegate; later calls reuse it.
            If (Me.CreateAccountOperationCompleted Is Nothing) Then
                Me.CreateAccountOperationCompleted = AddressOf Me.OnCreateAccountOperationCompleted
            End If
            ' The array duplicates the synchronous call's array exactly. Any parameter added to
            ' one has to be added at the same position in the other, or the values shift onto the
            ' wrong elements.
            Me.InvokeAsync("CreateAccount", New Object() {Username, Password, AccountName, LoginUserID, LoginUserIDPassword, Title, FirstName, Surname, JobTitle, Telephone, Address, EmailAddress, AllowWebServiceAccess, ReferredBy, HowDidYouFindUs, ReturnFormat}, Me.CreateAccountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the captured synchronization context when the CreateAccount request ends.
        ''' </summary>
        Private Sub OnCreateAccountOperationCompleted(ByVal arg As Object)
            ' A Visual Basic event with no handlers has a Nothing backing field, so this test is
            ' what makes an unobserved completion a no-op.
            If (Not (Me.CreateAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled reports a CancelAsync on this call's userState, and in that case the
                ' result should not be read.
                RaiseEvent CreateAccountCompleted(Me, New CreateAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AddUser takes six Boolean flags with AccountRole placed among them. Because the values
        ''' are positional and share a type, the compiler cannot catch two flags swapped in the
        ''' array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddUser", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddUser(ByVal Username As String, ByVal Password As String, ByVal LoginUserID As String, ByVal LoginUserIDPassword As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal JobTitle As String, ByVal Telephone As String, ByVal Address As String, ByVal EmailAddress As String, ByVal AllowWebServiceAccess As Boolean, ByVal AccountDataAdministrator As Boolean, ByVal ApprovingAdministrator As Boolean, ByVal CanSpendCredit As Boolean, ByVal AccountRole As String, ByVal DefaultMailingsToAdvanceMode As Boolean, ByVal DoNotSendEmails As Boolean, ByVal ReturnFormat As String) As String
            ' Nineteen values are sent: eleven strings of user detail and credentials, the six
            ' Booleans, AccountRole, and ReturnFormat last.
            Dim results() As Object = Me.Invoke("AddUser", New Object() {Username, Password, LoginUserID, LoginUserIDPassword, Title, FirstName, Surname, JobTitle, Telephone, Address, EmailAddress, AllowWebServiceAccess, AccountDataAdministrator, ApprovingAdministrator, CanSpendCredit, AccountRole, DefaultMailingsToAdvanceMode, DoNotSendEmails, ReturnFormat})
            ' A server reply without a return element would leave Nothing at index 0, and the cast
            ' would then yield Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload with no state object.
        ''' </summary>
        Public Overloads Sub AddUserAsync(ByVal Username As String, ByVal Password As String, ByVal LoginUserID As String, ByVal LoginUserIDPassword As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal JobTitle As String, ByVal Telephone As String, ByVal Address As String, ByVal EmailAddress As String, ByVal AllowWebServiceAccess As Boolean, ByVal AccountDataAdministrator As Boolean, ByVal ApprovingAdministrator As Boolean, ByVal CanSpendCredit As Boolean, ByVal AccountRole As String, ByVal DefaultMailingsToAdvanceMode As Boolean, ByVal DoNotSendEmails As Boolean, ByVal ReturnFormat As String)
            Me.AddUserAsync(Username, Password, LoginUserID, LoginUserIDPassword, Title, FirstName, Surname, JobTitle, Telephone, Address, EmailAddress, AllowWebServiceAccess, AccountDataAdministrator, ApprovingAdministrator, CanSpendCredit, AccountRole, DefaultMailingsToAdvanceMode, DoNotSendEmails, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Carries the same nineteen parameters plus userState, which travels with the request and
        ''' is never sent to the server.
        ''' </summary>
        Public Overloads Sub AddUserAsync(ByVal Username As String, ByVal Password As String, ByVal LoginUserID As String, ByVal LoginUserIDPassword As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal JobTitle As String, ByVal Telephone As String, ByVal Address As String, ByVal EmailAddress As String, ByVal AllowWebServiceAccess As Boolean, ByVal AccountDataAdministrator As Boolean, ByVal ApprovingAdministrator As Boolean, ByVal CanSpendCredit As Boolean, ByVal AccountRole As String, ByVal DefaultMailingsToAdvanceMode As Boolean, ByVal DoNotSendEmails As Boolean, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The delegate is created once per instance and then cached in
            ' AddUserOperationCompleted.
            If (Me.AddUserOperationCompleted Is Nothing) Then
                Me.AddUserOperationCompleted = AddressOf Me.OnAddUserOperationCompleted
            End If
            ' InvokeAsync returns before the reply arrives, so the argument values are captured in
            ' this array at the time of the call.
            Me.InvokeAsync("AddUser", New Object() {Username, Password, LoginUserID, LoginUserIDPassword, Title, FirstName, Surname, JobTitle, Telephone, Address, EmailAddress, AllowWebServiceAccess, AccountDataAdministrator, ApprovingAdministrator, CanSpendCredit, AccountRole, DefaultMailingsToAdvanceMode, DoNotSendEmails, ReturnFormat}, Me.AddUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the raw completion object into the AddUserCompleted event.
        ''' </summary>
        Private Sub OnAddUserOperationCompleted(ByVal arg As Object)
            ' When no handler has subscribed, a failed AddUser call leaves no trace at all.
            If (Not (Me.AddUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with Me as sender, so one handler can serve several client
                ' instances.
                RaiseEvent AddUserCompleted(Me, New AddUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LinkUserName names the user being linked, while Username and Password come first as for
        ''' every other operation. OrganisationStructureLevel and OrganisationStructureValue are
        ''' plain strings whose allowed values the server decides.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddUserOrganisationStructureLink", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddUserOrganisationStructureLink(ByVal Username As String, ByVal Password As String, ByVal LinkUserName As String, ByVal OrganisationStructureLevel As String, ByVal OrganisationStructureValue As String, ByVal ReturnFormat As String) As String
            ' Six values are sent, in the same order as the function's parameters.
            Dim results() As Object = Me.Invoke("AddUserOrganisationStructureLink", New Object() {Username, Password, LinkUserName, OrganisationStructureLevel, OrganisationStructureValue, ReturnFormat})
            ' Like the other synchronous calls, this returns the reply string unparsed.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub AddUserOrganisationStructureLinkAsync(ByVal Username As String, ByVal Password As String, ByVal LinkUserName As String, ByVal OrganisationStructureLevel As String, ByVal OrganisationStructureValue As String, ByVal ReturnFormat As String)
            Me.AddUserOrganisationStructureLinkAsync(Username, Password, LinkUserName, OrganisationStructureLevel, OrganisationStructureValue, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Giving each concurrent call its own userState lets the Completed handler tell the link
        ''' requests apart.
        ''' </summary>
        Public Overloads Sub AddUserOrganisationStructureLinkAsync(ByVal Username As String, ByVal Password As String, ByVal LinkUserName As String, ByVal OrganisationStructureLevel As String, ByVal OrganisationStructureValue As String, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The handler delegate is created on first use and kept afterwards.
            If (Me.AddUserOrganisationStructureLinkOperationCompleted Is Nothing) Then
                Me.AddUserOrganisationStructureLinkOperationCompleted = AddressOf Me.OnAddUserOrganisationStructureLinkOperationCompleted
            End If
            ' The operation name string must match the synchronous method name exactly, because
            ' the base class looks up the serialization metadata by that name.
            Me.InvokeAsync("AddUserOrganisationStructureLink", New Object() {Username, Password, LinkUserName, OrganisationStructureLevel, OrganisationStructureValue, ReturnFormat}, Me.AddUserOrganisationStructureLinkOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the AddUserOrganisationStructureLink request has finished in any way.
        ''' </summary>
        Private Sub OnAddUserOrganisationStructureLinkOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when AddUserOrganisationStructureLinkCompleted has no subscriber.
            If (Not (Me.AddUserOrganisationStructureLinkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments are built fresh for each completion from the base
                ' class's fields.
                RaiseEvent AddUserOrganisationStructureLinkCompleted(Me, New AddUserOrganisationStructureLinkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one header and value pair per call. Recording several signup fields takes one
        ''' request for each.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddUserSignupData", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddUserSignupData(ByVal Username As String, ByVal Password As String, ByVal SignUpHeader As String, ByVal SignUpValue As String, ByVal ReturnFormat As String) As String
            ' Five values go out: credentials, then SignUpHeader, SignUpValue and ReturnFormat.
            Dim results() As Object = Me.Invoke("AddUserSignupData", New Object() {Username, Password, SignUpHeader, SignUpValue, ReturnFormat})
            ' Returns the server's reply text for this single pair.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same as the next overload without a state object.
        ''' </summary>
        Public Overloads Sub AddUserSignupDataAsync(ByVal Username As String, ByVal Password As String, ByVal SignUpHeader As String, ByVal SignUpValue As String, ByVal ReturnFormat As String)
            Me.AddUserSignupDataAsync(Username, Password, SignUpHeader, SignUpValue, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Several calls can be in flight at once, since each has its own pending operation in the
        ''' base class. Their completions may arrive in any order.
        ''' </summary>
        Public Overloads Sub AddUserSignupDataAsync(ByVal Username As String, ByVal Password As String, ByVal SignUpHeader As String, ByVal SignUpValue As String, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The cached delegate is shared by every AddUserSignupDataAsync call on this instance.
            If (Me.AddUserSignupDataOperationCompleted Is Nothing) Then
                Me.AddUserSignupDataOperationCompleted = AddressOf Me.OnAddUserSignupDataOperationCompleted
            End If
            ' Posts the request and returns immediately; the outcome arrives through
            ' AddUserSignupDataCompleted.
            Me.InvokeAsync("AddUserSignupData", New Object() {Username, Password, SignUpHeader, SignUpValue, ReturnFormat}, Me.AddUserSignupDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked for each finished AddUserSignupData request.
        ''' </summary>
        Private Sub OnAddUserSignupDataOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no visible error.
            If (Not (Me.AddUserSignupDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is echoed back unchanged, so a caller can pass the header name as
                ' state and read it back here.
                RaiseEvent AddUserSignupDataCompleted(Me, New AddUserSignupDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XmlElement attribute makes the byte array serialize as base64 text; for example, the
        ''' bytes 1, 2, 3 go out as AQID. The asynchronous overloads reach this same metadata
        ''' through the operation name, so they encode the same way even though their own parameter
        ''' lacks the attribute.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFileToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingListName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal MailingListData() As Byte, ByVal FileType As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' The whole file is held in memory and grows by about a third once base64-encoded, so
            ' a 3 MB file becomes roughly 4 MB of request text. HasHeaders, SheetName and the
            ' three mapping strings follow the data.
            Dim results() As Object = Me.Invoke("AddMailingListFileToLibrary", New Object() {Username, Password, MailingListName, FileName, MailingListData, FileType, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            ' The reply string is returned without interpretation.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all twelve arguments with Nothing as state.
        ''' </summary>
        Public Overloads Sub AddMailingListFileToLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal MailingListName As String, ByVal FileName As String, ByVal MailingListData() As Byte, ByVal FileType As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String)
            Me.AddMailingListFileToLibraryAsync(Username, Password, MailingListName, FileName, MailingListData, FileType, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' The byte array is referenced from the argument array until serialization runs. Changing
        ''' its contents before the request is written could change what gets sent.
        ''' </summary>
        Public Overloads Sub AddMailingListFileToLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal MailingListName As String, ByVal FileName As String, ByVal MailingListData() As Byte, ByVal FileType As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous upload and cached.
            If (Me.AddMailingListFileToLibraryOperationCompleted Is Nothing) Then
                Me.AddMailingListFileToLibraryOperationCompleted = AddressOf Me.OnAddMailingListFileToLibraryOperationCompleted
            End If
            ' Twelve values, in the same order as the synchronous function. MailingListData must
            ' stay at index 4, after FileName and before FileType.
            Me.InvokeAsync("AddMailingListFileToLibrary", New Object() {Username, Password, MailingListName, FileName, MailingListData, FileType, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, Me.AddMailingListFileToLibraryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once the upload request has completed, failed or been cancelled.
        ''' </summary>
        Private Sub OnAddMailingListFileToLibraryOperationCompleted(ByVal arg As Object)
            ' An upload error goes unnoticed unless AddMailingListFileToLibraryCompleted has a
            ' handler.
            If (Not (Me.AddMailingListFileToLibraryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error, cancellation flag and state are handed on untouched for the
                ' subscriber to inspect.
                RaiseEvent AddMailingListFileToLibraryCompleted(Me, New AddMailingListFileToLibraryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the file variant, MailingListData here is a String sent as XML text, with
        ''' DataFormat in place of the FileName and FileType pair. The remaining options match.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListStringToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListStringToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingListName As String, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' Eleven values are sent. HasHeaders is the only Boolean, placed between DataFormat
            ' and SheetName.
            Dim results() As Object = Me.Invoke("AddMailingListStringToLibrary", New Object() {Username, Password, MailingListName, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            ' Returns the reply text unparsed.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload; passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub AddMailingListStringToLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal MailingListName As String, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String)
            Me.AddMailingListStringToLibraryAsync(Username, Password, MailingListName, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares its parameter order with the synchronous function, which supplies the
        ''' serialization metadata for this call too.
        ''' </summary>
        Public Overloads Sub AddMailingListStringToLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal MailingListName As String, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The delegate is created once per instance and then reused.
            If (Me.AddMailingListStringToLibraryOperationCompleted Is Nothing) Then
                Me.AddMailingListStringToLibraryOperationCompleted = AddressOf Me.OnAddMailingListStringToLibraryOperationCompleted
            End If
            ' The request is queued here, and the reply arrives later through the event below.
            Me.InvokeAsync("AddMailingListStringToLibrary", New Object() {Username, Password, MailingListName, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, Me.AddMailingListStringToLibraryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped completion into AddMailingListStringToLibraryCompleted.
        ''' </summary>
        Private Sub OnAddMailingListStringToLibraryOperationCompleted(ByVal arg As Object)
            ' Returns without effect when no handler is attached.
            If (Not (Me.AddMailingListStringToLibraryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the result, error, cancellation and state exactly as the
                ' base class reported them.
                RaiseEvent AddMailingListStringToLibraryCompleted(Me, New AddMailingListStringToLibraryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the most parameters in this class, twenty in all. Copies and Instances are Integer
        ''' and go out as XML Schema int values. InstancePageNumbers stays a String whose format
        ''' only the server interprets. FileData is base64-encoded like the other file uploads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateFileToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal TemplateName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String) As String
            ' ProtectedAreaPassword and EncryptionPassword travel as ordinary string elements
            ' alongside the file bytes, in the order shown.
            Dim results() As Object = Me.Invoke("AddTemplateFileToLibrary", New Object() {Username, Password, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat})
            ' The reply string is returned as received.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all twenty arguments with Nothing as state.
        ''' </summary>
        Public Overloads Sub AddTemplateFileToLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal TemplateName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String)
            Me.AddTemplateFileToLibraryAsync(Username, Password, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Any parameter added to or reordered in the synchronous function must be changed here, in
        ''' the array below, and in the forwarding overload in step.
        ''' </summary>
        Public Overloads Sub AddTemplateFileToLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal TemplateName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The handler delegate is built lazily on the first template upload.
            If (Me.AddTemplateFileToLibraryOperationCompleted Is Nothing) Then
                Me.AddTemplateFileToLibraryOperationCompleted = AddressOf Me.OnAddTemplateFileToLibraryOperationCompleted
            End If
            ' The five Boolean flags sit at indexes 6, 10, 11, 14 and 18, and a swap among them
            ' would go unnoticed by the compiler.
            Me.InvokeAsync("AddTemplateFileToLibrary", New Object() {Username, Password, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat}, Me.AddTemplateFileToLibraryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a template upload request ends.
        ''' </summary>
        Private Sub OnAddTemplateFileToLibraryOperationCompleted(ByVal arg As Object)
            ' Raises nothing if AddTemplateFileToLibraryCompleted has no subscriber.
            If (Not (Me.AddTemplateFileToLibraryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base class's results for the typed event.
                RaiseEvent AddTemplateFileToLibraryCompleted(Me, New AddTemplateFileToLibraryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DocumentType comes before FileName here, the reverse of the template operation's
        ''' FileName-then-DocumentType order. An argument list copied between the two needs
        ''' reordering.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddBackgroundFileToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddBackgroundFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal BackgroundName As String, ByVal DocumentType As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal EncryptionPassword As String, ByVal ReturnFormat As String) As String
            ' Eight values are sent, with the base64 file data at index 5.
            Dim results() As Object = Me.Invoke("AddBackgroundFileToLibrary", New Object() {Username, Password, BackgroundName, DocumentType, FileName, FileData, EncryptionPassword, ReturnFormat})
            ' Returns the server's reply text.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same as the next overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub AddBackgroundFileToLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal BackgroundName As String, ByVal DocumentType As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal EncryptionPassword As String, ByVal ReturnFormat As String)
            Me.AddBackgroundFileToLibraryAsync(Username, Password, BackgroundName, DocumentType, FileName, FileData, EncryptionPassword, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps the background operation's own parameter order, with DocumentType ahead of
        ''' FileName.
        ''' </summary>
        Public Overloads Sub AddBackgroundFileToLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal BackgroundName As String, ByVal DocumentType As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal EncryptionPassword As String, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The completion delegate is cached after the first call.
            If (Me.AddBackgroundFileToLibraryOperationCompleted Is Nothing) Then
                Me.AddBackgroundFileToLibraryOperationCompleted = AddressOf Me.OnAddBackgroundFileToLibraryOperationCompleted
            End If
            ' Starts the upload and returns; the base class keeps track of this pending operation
            ' by its userState.
            Me.InvokeAsync("AddBackgroundFileToLibrary", New Object() {Username, Password, BackgroundName, DocumentType, FileName, FileData, EncryptionPassword, ReturnFormat}, Me.AddBackgroundFileToLibraryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked when a background upload finishes in any way.
        ''' </summary>
        Private Sub OnAddBackgroundFileToLibraryOperationCompleted(ByVal arg As Object)
            ' No handler means the outcome is discarded.
            If (Not (Me.AddBackgroundFileToLibraryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the outcome on through AddBackgroundFileToLibraryCompleted.
                RaiseEvent AddBackgroundFileToLibraryCompleted(Me, New AddBackgroundFileToLibraryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends no file data, only a name and a document type, so this is the lightest of the
        ''' library operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailPackToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailPackToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailPackName As String, ByVal DocumentType As String, ByVal ReturnFormat As String) As String
            ' Five values: credentials, MailPackName, DocumentType and ReturnFormat.
            Dim results() As Object = Me.Invoke("AddMailPackToLibrary", New Object() {Username, Password, MailPackName, DocumentType, ReturnFormat})
            ' The reply string is returned unparsed.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub AddMailPackToLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal MailPackName As String, ByVal DocumentType As String, ByVal ReturnFormat As String)
            Me.AddMailPackToLibraryAsync(Username, Password, MailPackName, DocumentType, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Supply a distinct userState when starting several mail-pack requests at once, so their
        ''' completions can be told apart.
        ''' </summary>
        Public Overloads Sub AddMailPackToLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal MailPackName As String, ByVal DocumentType As String, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The delegate is created on first use and kept afterwards.
            If (Me.AddMailPackToLibraryOperationCompleted Is Nothing) Then
                Me.AddMailPackToLibraryOperationCompleted = AddressOf Me.OnAddMailPackToLibraryOperationCompleted
            End If
            ' Queues the request and returns at once.
            Me.InvokeAsync("AddMailPackToLibrary", New Object() {Username, Password, MailPackName, DocumentType, ReturnFormat}, Me.AddMailPackToLibraryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the mail-pack request completes, fails or is cancelled.
        ''' </summary>
        Private Sub OnAddMailPackToLibraryOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nobody is listening.
            If (Not (Me.AddMailPackToLibraryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the result and status to subscribers of AddMailPackToLibraryCompleted.
                RaiseEvent AddMailPackToLibraryCompleted(Me, New AddMailPackToLibraryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
